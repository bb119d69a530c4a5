' Runs the new-order screen for the shop whose ID sits in Frm_main's status label. On load it
' fills the group combo, shows the shop's details, reads the VAT type and computes totals. Product
' searches put quoted text into the shared Sql variable and then call helpers that take no query
' argument, so Sql must be set just before each call. Results fill either ListView_Prd (up to 100
' rows) or the picture view (up to 40), followed by row striping and low-stock marking.
' genarate_ID builds the next order number, and Call_Total sums the order lines in ListView1 and
' applies VAT.
Imports System.Data.OleDb

Partial Public Class frm_New_order_prd
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Doubles each single quote so the value can sit inside a '...' SQL literal, e.g. it's becomes
    ''' it''s.
    ''' </summary>
    Private Function Sql_Quote(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function

    Private Sub frm_New_order_prd_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The order matters: the combo and shop labels come first, then the settings row sets
        ' Vat_Type, which Call_Total reads.
        Sql = "select Grp_prd_Name from tb_Gruop_Product"
        cmd_excuteComboBoxAndListBox(Comb_grp)

        Get_data_Shop_totexbox()

        Check_Amount_Low_Stock_Color()

        Sql = "select * from Tb_Program_Setting Where Shop_ID='" & Sql_Quote(Frm_main.StatusLbl_Shop_ID.Text) & "'"
        Dim dt As DataTable
        dt = cmd_excuteTeDataTable()

        ' Rows(0) assumes a settings row exists for the shop; nothing here catches its absence.
        Vat_Type.Text = dt.Rows(0).Item("Vat_Ount")
        Call Call_Total()

    End Sub
    ''btn checkbox Grp prd ID
    Private Sub txt_Grp_Prd_ID_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_DL_ID.ButtonClick
        PlaySoundEffect_Click()
        frm_New_Order_Prd_DL.ShowDialog()
    End Sub

    ''*******************************SUB PROGRAM ***************************************
    Friend Sub genarate_ID()

        ''find Order_ID
        Sql = "select * from Tb_Program_Setting Where Shop_ID='" & Sql_Quote(Frm_main.StatusLbl_Shop_ID.Text) & "'"
        Dim dt As DataTable
        dt = cmd_excuteTeDataTable()

        ' OD holds the document-number prefix, and "-" marks it as not yet set.
        Dim Number_Order As String = dt.Rows(0).Item("OD")

        If Number_Order = "-" Then
            ' With no prefix, the settings dialog opens and txt_Order_ID is left unchanged.
            msg_confirm("กรุณาตั้งค่า อักษรนำหน้าหมายเลขเอกสาร !", "แจ้งเตือน")
            With frm_Program_Setting
                .Txt_Number_Order.Focus()
                .ShowDialog()
            End With
        Else
            Sql = "select max(LineID) from tb_Order Where Shop_ID='" & Sql_Quote(Frm_main.StatusLbl_Shop_ID.Text) & "'"
            Try
                ' Adding 543 turns the Gregorian year into a Buddhist-era year, and Mid keeps its
                ' third and fourth digits, e.g. 2030 gives 2573 and then "73".
                Dim Year_Mid As String = Mid(DateTime.Now.Year + 543, 3, 2)
                ' The next number is the shop's max LineID plus one; if reading or converting that
                ' scalar fails, the Catch below starts the count at 000001.
                Dim runID As Integer = cmd_excuteScalar() + 1
                ' For example, shop S1, prefix PO, year digits 73 and runID 42 give S1-PO73000042;
                ' PadLeft only fills, so past 999999 the number grows longer.
                txt_Order_ID.Text = Frm_main.StatusLbl_Shop_ID.Text & "-" & Number_Order & Year_Mid & runID.ToString.PadLeft(6, "0")

            Catch ex As Exception
                Dim Year_Mid As String = Mid(DateTime.Now.Year + 543, 3, 2)
                txt_Order_ID.Text = Frm_main.StatusLbl_Shop_ID.Text & "-" & Number_Order & Year_Mid & "000001"
            End Try
        End If

    End Sub

    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles CheckButton1.Click
        PlaySoundEffect_Click()
        Call Clear_texbox()
    End Sub
    ''' <summary>
    ''' Resets the date and dealer fields only; the order lines in ListView1 and the totals stay.
    ''' </summary>
    Private Sub Clear_texbox()
        Me.DateTimePicker1.Value = Today()
        txt_Order_ID.Text = ""
        txt_DL_ID.Text = ""
        txt_DL_Name.Text = ""
        Lbl_DL_id.Text = ""
        Lbl_DL_Name.Text = ""
        Lbl_DL_Address.Text = ""
        Lbl_DL_Phone.Text = ""
        Lbl_DL_Email.Text = ""
    End Sub

    Private Sub Get_data_Shop_totexbox()
        Try

            ' If the shop row is missing or a column is absent, the Catch shows the message and
            ' the labels keep their old text.
            Sql = "select * from tb_Shop Where Shop_ID='" & Sql_Quote(Frm_main.StatusLbl_Shop_ID.Text) & "'"
            Dim dt As DataTable
            dt = cmd_excuteTeDataTable()

            Lbl_shp_ID.Text = dt.Rows(0).Item("Shop_ID").ToString
            Lbl_shp_Name.Text = dt.Rows(0).Item("shop_Name").ToString
            Lbl_shp_Address.Text = dt.Rows(0).Item("shop_Address").ToString
            Lbl_shp_Address2.Text = dt.Rows(0).Item("shop_Address2").ToString
            Lbl_Shp_TaxID.Text = dt.Rows(0).Item("shop_Tax_ID").ToString
            Lbl_shp_Phone.Text = dt.Rows(0).Item("shop_Phone").ToString
            Lbl_shp_Email.Text = dt.Rows(0).Item("shop_Email").ToString

        Catch ex As Exception
            msg_error("ยังไม่พบข้อมูล Shop ! " & ex.Message, "ผิดพลาด")
        End Try
    End Sub

    ''' <summary>
    ''' Totals of the order lines (column 4 quantity, 7 line cost) and their VAT by Vat_Type at the
    ''' shop's Vat_Per: "Ex vat" adds it, "in vat" takes it out of the cost, "No vat" has none.
    ''' </summary>
    Friend Sub Call_Total()
        ' connect() runs before Cn or Cn2 is used; an empty Swicht setting picks Cn, anything else
        ' Cn2.
        connect()
        ' Stays at 7 when the shop has no settings row or Vat_Per is NULL.
        Dim Vat_Per As Double = 7
        Using c As New SqlClient.SqlCommand("select Vat_Per from Tb_Program_Setting Where Shop_ID=@Shop_ID", If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2))
            c.Parameters.AddWithValue("@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
            Dim o As Object = c.ExecuteScalar()
            If o IsNot Nothing AndAlso Not IsDBNull(o) Then Vat_Per = CDbl(o)
        End Using
        ' Column 7 is each line's cost. For a 1070 total at 7%, "Ex vat" gives VAT 74.90 and a
        ' grand total of 1144.90, while "in vat" gives 1070 - 1000 = 70 and the total stays 1070.
        ' Any other Vat_Type text leaves VAT at 0.
        Dim Total_Cos As Double = Sum_Column_Currency(ListView1, 7), Vat As Double = 0
        If Vat_Type.Text = "Ex vat" Then Vat = Total_Cos * Vat_Per / 100
        If Vat_Type.Text = "in vat" Then Vat = Total_Cos - Total_Cos / (1 + Vat_Per / 100)
        txt_Total_Qty.Text = Sum_Column_Currency(ListView1, 4).ToString("#,##0.00")
        txt_Total_Cos.Text = Total_Cos.ToString("#,##0.00")
        Txt_Vat.Text = Vat.ToString("#,##0.00")
        txt_Total_Cos_Vat.Text = (If(Vat_Type.Text = "Ex vat", Total_Cos + Vat, Total_Cos)).ToString("#,##0.00")
    End Sub

    Friend Sub Color_Listview_Prd()
        For i As Integer = 0 To ListView_Prd.Items.Count - 1
            ' Even indexes get white and odd ones light yellow.
            ListView_Prd.Items(i).BackColor = If(i Mod 2 = 0, Color.White, Color.LightYellow)
        Next
    End Sub

    ''' <summary>
    ''' Compares column 3 (stock quantity) with column 7 (low level), following the layout
    ''' Search_product builds.
    ''' </summary>
    Friend Sub Check_Amount_Low_Stock_Color()
        Try
            Dim int_num As Integer = 0
            For int_num = 0 To ListView_Prd.Items.Count - 1
                ' For example, qty 5.00 against low 10.00 marks the cell, and so does an equal
                ' value. A cell that CDbl can't parse ends the whole loop in the empty Catch,
                ' leaving later rows unmarked.
                If CDbl(ListView_Prd.Items(int_num).SubItems(3).Text) <= CDbl(ListView_Prd.Items(int_num).SubItems(7).Text) Then
                    ' Turning off the item style lets only the quantity cell turn yellow, over the
                    ' row stripe.
                    ListView_Prd.Items(int_num).UseItemStyleForSubItems = False
                    ListView_Prd.Items(int_num).SubItems(3).BackColor = Color.Yellow ' หรือสีที่ต้องการ
                Else
                    ListView_Prd.Items(int_num).UseItemStyleForSubItems = True
                End If
            Next int_num
        Catch ex As Exception

        End Try
    End Sub

    Sub Reset_Listview_Prd_Pic()

        ' The interpolation writes a literal 0, so only rows with Prd_Srv = '0' are listed, at
        ' most 40.
        Sql = $"select TOP(40) prd_id, prd_name, prd_pic, Prd_Sale from tb_product where Shop_ID='{Sql_Quote(Frm_main.StatusLbl_Shop_ID.Text)}' AND Prd_Srv='{0}'"
        Dim dt As DataTable
        dt = cmd_excuteTeDataTable()

        Call Load_Sale_item_frm_Sale(ImageList1, ListView_prd_Pic, dt, My.Resources.icon_nopicture, "prd_pic", "prd_id", "prd_name", "prd_Sale")

    End Sub

    Private Sub Chk_Show_Pic_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_Show_Pic.CheckedChanged

        ' Exactly one of the two product views is visible at a time.
        If Chk_Show_Pic.Checked = True Then
            ListView_prd_Pic.Visible = True
            ListView_Prd.Visible = False
        Else
            ListView_prd_Pic.Visible = False
            ListView_Prd.Visible = True
        End If

    End Sub

    Private Sub CheckButton3_Click(sender As Object, e As EventArgs) Handles CheckButton3.Click

        PlaySoundEffect_Click()
        ' With both texts empty, every pattern is '%%', so the list shows the shop's first 100
        ' products whose id or name is non-NULL.
        Comb_grp.Text = ""
        txt_Search.Text = ""
        Call Search_product()
        Call Check_Amount_Low_Stock_Color()

    End Sub

    Private Sub Comb_grp_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Comb_grp.SelectedIndexChanged

        PlaySoundEffect_Click()
        Cursor.Current = Cursors.WaitCursor
        Call Search_product()

    End Sub

    Private Sub txt_Search_TextChanged(sender As Object, e As EventArgs) Handles txt_Search.TextChanged

        ' Typing only searches once a group is chosen; with no group, Btn_Search has to be
        ' pressed.
        If Not Comb_grp.Text = "" Then

            Call Search_product()
            Call Search_product_Pic()

        End If

    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Cursor.Current = Cursors.WaitCursor
        Call Search_product()
        Call Search_product_Pic()

    End Sub
    Private Sub Search_product_Pic()

        ' The picture view is only reloaded while it is shown.
        If Chk_Show_Pic.Checked Then
            Cursor.Current = Cursors.WaitCursor
            If Comb_grp.Text = "" Then
                ' AND binds tighter than OR, so this reads (shop AND id match) OR (shop AND name
                ' match), and both branches stay within the shop.
                Sql = $"select TOP(40) prd_id, prd_name, prd_pic, Prd_Sale from tb_product where Shop_ID='{Sql_Quote(Frm_main.StatusLbl_Shop_ID.Text)}' AND prd_ID like '%{Sql_Quote(txt_Search.Text)}%' OR Shop_ID='{Sql_Quote(Frm_main.StatusLbl_Shop_ID.Text)}' AND prd_Name like '%{Sql_Quote(txt_Search.Text)}%'"

            Else
                Sql = $"select TOP(40) prd_id, prd_name, prd_pic, Prd_Sale from tb_product where Shop_ID='{Sql_Quote(Frm_main.StatusLbl_Shop_ID.Text)}' AND Prd_Grp_Name like '%{Sql_Quote(Comb_grp.Text)}%' AND prd_ID like '%{Sql_Quote(txt_Search.Text)}%' OR Shop_ID='{Sql_Quote(Frm_main.StatusLbl_Shop_ID.Text)}' AND Prd_Grp_Name like '%{Sql_Quote(Comb_grp.Text)}%' AND prd_Name like '%{Sql_Quote(txt_Search.Text)}%'"

            End If

            Dim dt As DataTable
            dt = cmd_excuteTeDataTable()

            Call Load_Sale_item_frm_Sale(ImageList1, ListView_prd_Pic, dt, My.Resources.icon_nopicture, "prd_pic", "prd_id", "prd_name", "prd_Sale")

            Cursor.Current = Cursors.Default
        Else
        End If
    End Sub

    Friend Sub Search_product()

        ''*************SQL ****
        If Comb_grp.Text = "" Then
            ' The same two-branch filter as the picture search, but it returns up to 100 rows with
            ' stock columns.
            Sql = $"select TOP(100) prd_ID,prd_Name,prd_Qty,prd_Unit,prd_Cos,prd_Sale,Prd_Low from tb_product where Shop_ID='{Sql_Quote(Frm_main.StatusLbl_Shop_ID.Text)}' AND prd_ID like '%{Sql_Quote(txt_Search.Text)}%' OR Shop_ID='{Sql_Quote(Frm_main.StatusLbl_Shop_ID.Text)}' AND prd_Name like '%{Sql_Quote(txt_Search.Text)}%'"

        Else
            Sql = $"select TOP(100) prd_ID,prd_Name,prd_Qty,prd_Unit,prd_Cos,prd_Sale,Prd_Low from tb_product where Shop_ID='{Sql_Quote(Frm_main.StatusLbl_Shop_ID.Text)}' AND Prd_Grp_Name like '%{Sql_Quote(Comb_grp.Text)}%' AND prd_ID like '%{Sql_Quote(txt_Search.Text)}%' OR Shop_ID='{Sql_Quote(Frm_main.StatusLbl_Shop_ID.Text)}' AND Prd_Grp_Name like '%{Sql_Quote(Comb_grp.Text)}%' AND prd_Name like '%{Sql_Quote(txt_Search.Text)}%'"

        End If

        Dim dt As DataTable
        dt = cmd_excuteTeDataTable()

        ' The list is rebuilt from scratch, so array(0) numbers the rows 1, 2, 3 in the order they
        ' are added.
        ListView_Prd.Items.Clear()
        Dim i As Integer = 0
        For i = 0 To dt.Rows.Count - 1
            ' Upper bound 7 gives eight cells: no., id, name, qty, unit, cost, sale, low level.
            Dim array(7) As String
            array(0) = ListView_Prd.Items.Count + 1
            array(1) = dt.Rows(i).Item("prd_id")
            array(2) = dt.Rows(i).Item("prd_name")
            ' These numeric columns go through CDbl, which raises on a NULL value.
            array(3) = CDbl(dt.Rows(i).Item("prd_Qty")).ToString("#,##0.00")
            array(4) = dt.Rows(i).Item("prd_unit")
            array(5) = CDbl(dt.Rows(i).Item("prd_cos")).ToString("#,##0.00")
            array(6) = CDbl(dt.Rows(i).Item("prd_Sale")).ToString("#,##0.00")
            array(7) = CDbl(dt.Rows(i).Item("Prd_Low")).ToString("#,##0.00")
            Dim row As ListViewItem = New ListViewItem(array)
            ListView_Prd.Items.Add(row)
        Next

        ' The stripes are applied before the low-stock check, so the yellow quantity cell shows
        ' over them.
        Call Color_Listview_Prd()

        Call Check_Amount_Low_Stock_Color()

    End Sub


    Private Sub txt_Search_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_Search.ButtonClick

        PlaySoundEffect_Click()
        ' Chk_2 of the logged-in user acts as the permission; only a value of exactly 1 opens the
        ' product form.
        Sql = "select Chk_2 from tb_User_Account where Username='" & Sql_Quote(Frm_main.StatusLabel_Username.Text) & "'"
        Dim Authorized_Val As Double = cmd_excuteScalar()
        If Authorized_Val = 1 Then
            ' An already open product form is closed and then shown again as a dialog.
            If frm_Product.Visible Then
                frm_Product.Close()
                frm_Product.ShowDialog()
            Else
                frm_Product.ShowDialog()
            End If
        Else
            msg_confirm("คุณยังไม่ได้รับสิทธิ์ในการดำเนินงานนี้ !", "แจ้งเตือน")
        End If

    End Sub

    Private Sub btn_Del_All_Click(sender As Object, e As EventArgs) Handles btn_Del_All.Click

        PlaySoundEffect_Click()
        ' Answering no leaves the order lines untouched.
        If confirm("คุณต้องการยกเลิกรายการทั้งหมด ใช่หรือไม่ !", "ยืนยัน") = vbNo Then Return
        ListView1.Items.Clear()
        ' Recomputing after the clear sets every total back to 0.00.
        Call Call_Total()
        PlaySoundEffect_Delete()

    End Sub

End Class
