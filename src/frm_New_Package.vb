''' <summary>
''' One product package of Frm_Package (tb_Package with its lines in tb_Package_Detail). A product
''' code typed in Txt_Prd_ID and Enter adds one of it (or one more); Btn_Delete_Item removes the
''' selected line; btn_Save replaces the package and its lines.
''' </summary>
Public Class frm_New_Package

    Private Sub frm_New_Package_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
    End Sub

    Private Sub frm_New_Package_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        txt_PK_ID.Text = ""
        txt_PK_Name.Text = ""
        txt_PK_Remark.Text = ""
        Txt_Prd_ID.Text = ""
        ListView1.Items.Clear()
        txt_PK_ID.Enabled = True
        ' With the list empty, both totals show 0.00.
        Call_Total()
    End Sub

    Private Function New_Command(query As String) As SqlClient.SqlCommand
        connect()
        Dim c As New SqlClient.SqlCommand(query, If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2))
        ' Every command carries @Shop_ID from the main form's status label, so each lookup, delete
        ' and insert is scoped to the current shop.
        c.Parameters.AddWithValue("@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
        Return c
    End Function

    Friend Sub Call_Total()
        Dim qty As Double = 0, total As Double = 0
        For i As Integer = 0 To ListView1.Items.Count - 1
            ListView1.Items(i).Text = CStr(i + 1)
            qty += CDbl(ListView1.Items(i).SubItems(4).Text)
            total += CDbl(ListView1.Items(i).SubItems(7).Text)
        Next
        Lbl_Total_Qty.Text = qty.ToString("#,##0.00")
        Lbl_Total_Sale.Text = total.ToString("#,##0.00")
    End Sub

    ''' <summary>
    ''' Stripes are reapplied after each add or remove because the row indexes shift.
    ''' </summary>
    Friend Sub Color_Listview1()
        For i As Integer = 0 To ListView1.Items.Count - 1
            ListView1.Items(i).BackColor = If(i Mod 2 = 0, Color.White, Color.LightYellow)
        Next
    End Sub

    Private Sub Txt_Prd_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Prd_ID.KeyPress
        If e.KeyChar <> Chr(13) OrElse Txt_Prd_ID.Text = "" Then Exit Sub
        e.Handled = True
        ' A code already in the list adds one to that line. The line total is then recomputed as
        ' qty × price − discount, so 2 × 25.00 − 5 gives 45.00.
        For Each item As ListViewItem In ListView1.Items
            If item.SubItems(1).Text = Txt_Prd_ID.Text Then
                Dim qty As Double = CDbl(item.SubItems(4).Text) + 1
                item.SubItems(4).Text = qty.ToString("#,##0.00")
                item.SubItems(7).Text = (qty * CDbl(item.SubItems(5).Text) - CDbl(item.SubItems(6).Text)).ToString("#,##0.00")
                Txt_Prd_ID.Text = ""
                Call_Total()
                Exit Sub
            End If
        Next
        Dim command = New_Command("select Prd_ID, Prd_Name, Prd_Unit, Prd_Sale from tb_Product where Shop_ID=@Shop_ID AND Prd_ID=@Prd_ID")
        command.Parameters.AddWithValue("@Prd_ID", Txt_Prd_ID.Text)
        Dim dt As New DataTable
        dt.Load(command.ExecuteReader())
        ' An unknown code is left in the box so that it can be corrected.
        If dt.Rows.Count = 0 Then
            msg_confirm("ไม่พบรหัสสินค้านี้ !", "แจ้งเตือน")
            Exit Sub
        End If
        Dim sale As Double = Val(dt.Rows(0)("Prd_Sale").ToString)
        ' A new line starts at quantity 1 with zero discount, so its total equals the sale price.
        ListView1.Items.Add(New ListViewItem({"", dt.Rows(0)("Prd_ID").ToString, dt.Rows(0)("Prd_Name").ToString, dt.Rows(0)("Prd_Unit").ToString,
                                               "1.00", sale.ToString("#,##0.00"), "0.000", sale.ToString("#,##0.00")}))
        Txt_Prd_ID.Text = ""
        Call_Total()
        Color_Listview1()
    End Sub

    Private Sub Btn_Delete_Item_Click(sender As Object, e As EventArgs) Handles Btn_Delete_Item.Click
        If ListView1.SelectedItems.Count = 0 Then Exit Sub
        ' Only the first selected line is removed.
        ListView1.Items.Remove(ListView1.SelectedItems(0))
        Call_Total()
        Color_Listview1()
    End Sub

    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        If txt_PK_ID.Text = "" OrElse txt_PK_Name.Text = "" OrElse ListView1.Items.Count = 0 Then
            msg_confirm("กรุณาระบุรหัส ชื่อแพ็คเกจ และรายการสินค้า !", "แจ้งเตือน")
            Exit Sub
        End If
        ' An enabled ID field marks a new package, and only then is the ID checked for duplicates.
        If txt_PK_ID.Enabled Then
            Dim check = New_Command("select count(*) from tb_Package where Shop_ID=@Shop_ID AND PK_ID=@PK_ID")
            check.Parameters.AddWithValue("@PK_ID", txt_PK_ID.Text)
            If CInt(check.ExecuteScalar()) > 0 Then
                msg_confirm("รหัสแพ็คเกจนี้มีแล้วในระบบ !", "แจ้งเตือน")
                Exit Sub
            End If
        End If
        If confirm("คุณต้องการบันทึกข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
        ' Saving replaces the package. The header and lines with this ID in this shop are deleted,
        ' then everything is inserted again from the list.
        For Each table In {"tb_Package", "tb_Package_Detail"}
            Dim del = New_Command("delete from " & table & " where Shop_ID=@Shop_ID AND PK_ID=@PK_ID")
            del.Parameters.AddWithValue("@PK_ID", txt_PK_ID.Text)
            del.ExecuteNonQuery()
        Next
        ' The header's discount is the sum of column 6 over all lines.
        Dim discount As Double = 0
        For Each item As ListViewItem In ListView1.Items
            discount += CDbl(item.SubItems(6).Text)
            ' Prd_Point is copied from the product at save time, and it becomes 0 if the product
            ' no longer exists in this shop.
            Dim line = New_Command("insert into tb_Package_Detail (PK_ID, prd_ID, prd_name, prd_unit, prd_Qty, Prd_Sale, prd_Discount, Prd_Point, Shop_ID) " &
                "select @PK_ID, @prd_ID, @prd_name, @prd_unit, @prd_Qty, @Prd_Sale, @prd_Discount, ISNULL((select TOP 1 Prd_Point from tb_Product where Shop_ID=@Shop_ID AND Prd_ID=@prd_ID), 0), @Shop_ID")
            line.Parameters.AddWithValue("@PK_ID", txt_PK_ID.Text)
            line.Parameters.AddWithValue("@prd_ID", item.SubItems(1).Text)
            line.Parameters.AddWithValue("@prd_name", item.SubItems(2).Text)
            line.Parameters.AddWithValue("@prd_unit", item.SubItems(3).Text)
            line.Parameters.AddWithValue("@prd_Qty", CDec(item.SubItems(4).Text))
            line.Parameters.AddWithValue("@Prd_Sale", CDec(item.SubItems(5).Text))
            line.Parameters.AddWithValue("@prd_Discount", CDec(item.SubItems(6).Text))
            line.ExecuteNonQuery()
        Next
        Dim head = New_Command("insert into tb_Package (PK_Date, PK_ID, PK_Name, PK_Remark, PK_Total_Sale, PK_Discount, PK_Qty, Shop_ID) values (@PK_Date, @PK_ID, @PK_Name, @PK_Remark, @PK_Total_Sale, @PK_Discount, @PK_Qty, @Shop_ID)")
        head.Parameters.AddWithValue("@PK_Date", Today)
        head.Parameters.AddWithValue("@PK_ID", txt_PK_ID.Text)
        head.Parameters.AddWithValue("@PK_Name", txt_PK_Name.Text)
        head.Parameters.AddWithValue("@PK_Remark", txt_PK_Remark.Text)
        ' The header's totals are read back from the labels that Call_Total last set.
        head.Parameters.AddWithValue("@PK_Total_Sale", CDec(Lbl_Total_Sale.Text))
        head.Parameters.AddWithValue("@PK_Discount", CDec(discount))
        head.Parameters.AddWithValue("@PK_Qty", CDec(Lbl_Total_Qty.Text))
        head.ExecuteNonQuery()
        msg_ok("บันทึกข้อมูลสำเร็จ", "สำเร็จ")
        ' The package list is refreshed only when it is open.
        If Frm_Package.Visible Then Frm_Package.searth()
        Me.Close()
    End Sub
End Class
