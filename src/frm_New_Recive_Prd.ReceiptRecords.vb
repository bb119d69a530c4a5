' Handles the receipt form's database work. It opens the quantity-and-price editor or the
' serial-number dialog for a product picked in ListView_Prd, computes quantity, discount and VAT
' totals from ListView1, and writes the receipt header (tb_Recive), its detail lines
' (tb_Recive_Detail) and the status of the receipt and its linked order. Each database step builds
' its command on Cn when My.Settings.Swicht_ConnectionString_Control is empty and on Cn2
' otherwise, reusing the shared Sql and cmd variables, so every step replaces the previous
' command. Call_Total fills the text boxes that the header insert and update read back with CDbl,
' so it has to run before them. A failed detail insert deletes both the details and the header for
' the receipt ID.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports Telerik.ReportViewer.WinForms

Partial Public Class frm_New_Recive_Prd
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Opens the entry dialog for the product focused in ListView_Prd. Serial products (Prd_SN = 1)
    ''' get frm_New_Recive_Prd_SN, and all others get frm_New_Rcv_Prc_Selec in add mode. A focused
    ''' item is required, and the product must exist for the current shop, because Rows(0) is read
    ''' without a check.
    ''' </summary>
    Private Sub Get_to_frm_New_Rcv_Prc_Selec_Add()
        Cursor.Current = Cursors.WaitCursor


        Dim numSelectRow As Integer = ListView_Prd.FocusedItem.Index
        Dim Prd_ID As String = ListView_Prd.Items(numSelectRow).SubItems(1).Text

        ' cmd_excuteTeDataTable is called with no arguments right after Sql is set, so the query
        ' reaches it through the shared Sql variable, and the two must stay together.
        Sql = "select Prd_ID,Prd_Name,Prd_SN from tb_Product Where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND prd_ID='" & Prd_ID & "'"
        Dim DtP As DataTable
        DtP = cmd_excuteTeDataTable()
        Dim Prd_Name As String = DtP.Rows(0).Item("Prd_Name")
        ' This is an implicit conversion to Integer, so a NULL Prd_SN throws here.
        Dim Prd_SN As Integer = DtP.Rows(0).Item("Prd_SN")
        If Prd_SN = 1 Then


            If confirm(" Product Seriealnumber สินค้ามีหมายเลขซีเรียลประจำตัว " & vbCrLf & "      คุณต้องการดำเนินการ ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            End If

            ' Unlike the non-serial branch, a failure while loading the staging serials shows a
            ' message and returns without opening the dialog.
            Try
                Sql = "select * from tb_Recive_Prd_SN where Shop_ID=@Shop_ID AND Rcv_ID=@Rcv_ID AND Prd_ID=@Prd_ID"
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    cmd = New SqlClient.SqlCommand(Sql, Cn)
                Else
                    cmd = New SqlClient.SqlCommand(Sql, Cn2)
                End If
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
                cmd.Parameters.AddWithValue("Rcv_ID", txt_Recive_ID.Text)
                cmd.Parameters.AddWithValue("Prd_ID", Prd_ID)
                Dim dt As New DataTable
                Using da As New SqlClient.SqlDataAdapter(cmd)
                    da.Fill(dt)
                End Using
                ' The dialog's list is rebuilt from tb_Recive_Prd_SN for this receipt and product,
                ' so serials already scanned for the same receipt appear again. The first column
                ' is a running number that starts at 1.
                With frm_New_Recive_Prd_SN
                    .ListView1.Items.Clear()
                    For i As Integer = 0 To dt.Rows.Count - 1
                        Dim Value() As String = New String() {.ListView1.Items.Count() + 1, dt.Rows(i)("Prd_ID"), dt.Rows(i)("Prd_Name"), dt.Rows(i)("Prd_SN"), Nothing}
                        Dim lvwItem As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(Value)
                        .ListView1.Items.Add(lvwItem)
                    Next

                    .Color_Listview1()

                End With
            Catch ex As Exception
                MessageBox.Show("เกิดความผิดพลาด Get_to_frm_New_Rcv_Prc_Selec_Add() =>" & ex.Message)
                Exit Sub
            End Try


            With frm_New_Recive_Prd_SN
                .Txt_Prd_Id.Text = Prd_ID
                .Txt_Prd_Name.Text = Prd_Name
                .LbL_Rcv_ID.Text = txt_Recive_ID.Text
                .txt_Scan_Barcode.Focus()
                .ShowDialog()

            End With
        Else
            Cursor.Current = Cursors.WaitCursor

            Try


                ' These totals cover every receipt line of this product in the shop, across all
                ' receipts. With no rows, SUM returns NULL, the Double conversion below throws,
                ' and the Catch opens the same editor with both totals at 0.
                Dim DtT As DataTable = executeSql("select SUM (Prd_Qty)as Total_Prd_Qty,SUM (Total_Prd_Cos)as Total_Prd_Cos from tb_Recive_Detail Where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND Prd_ID='" & Prd_ID & "'")

                Dim Total_Prd_Qty As Double = DtT.Rows(0).Item("Total_Prd_Qty")
                Dim Total_Prd_Cos As Double = DtT.Rows(0).Item("Total_Prd_Cos")
                With frm_New_Rcv_Prc_Selec
                    Sql = "select prd_ID, prd_Name, prd_Unit, prd_Sale, Prd_Cos from tb_Product where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND Prd_ID='" & Prd_ID & "'"
                    Dim dt As DataTable
                    dt = cmd_excuteTeDataTable()
                    .txt_Prd_ID.Text = dt.Rows(0).Item("prd_ID").ToString
                    .Lbl_Prd_Name.Text = dt.Rows(0).Item("prd_Name").ToString
                    .Lbl_Unit.Text = dt.Rows(0).Item("prd_Unit").ToString
                    .txt_Prc_Sale.Text = CDbl(dt.Rows(0).Item("prd_Sale")).ToString("#,##0.00")
                    ' A new line starts at quantity 1 with the product's stored cost as its cost.
                    .Txt_New_Qty.Text = 1
                    .Txt_New_Cos.Text = CDbl(dt.Rows(0).Item("Prd_Cos")).ToString("#,##0.00")
                    .Txt_New_Qty.Focus()
                    .Txt_Total_Oln_Qty.Text = Total_Prd_Qty.ToString("#,##0.00")
                    .Txt_Total_Oln_Cos.Text = Total_Prd_Cos.ToString("#,##0.00")
                    ' Showing btn_Confirm opens the editor in add mode.
                    .btn_Confirm.Visible = True
                    .ShowDialog()

                End With

            Catch ex As Exception
                ' This repeats the Try body with zero totals. An error raised in here, such as a
                ' missing product row, is not caught.
                Dim Total_Prd_Qty As Double = 0.0
                Dim Total_Prd_Cos As Double = 0.0
                With frm_New_Rcv_Prc_Selec
                    Sql = "select prd_ID,prd_Name,prd_Unit,prd_Sale,Prd_Cos from tb_Product where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND Prd_ID='" & Prd_ID & "'"
                    Dim dt As DataTable
                    dt = cmd_excuteTeDataTable()
                    .txt_Prd_ID.Text = dt.Rows(0).Item("prd_ID").ToString
                    .Lbl_Prd_Name.Text = dt.Rows(0).Item("prd_Name").ToString
                    .Lbl_Unit.Text = dt.Rows(0).Item("prd_Unit").ToString
                    .txt_Prc_Sale.Text = CDbl(dt.Rows(0).Item("prd_Sale")).ToString("#,##0.00")
                    .Txt_New_Qty.Text = 1
                    .Txt_New_Cos.Text = CDbl(dt.Rows(0).Item("Prd_Cos")).ToString("#,##0.00")
                    .Txt_New_Qty.Focus()
                    .Txt_Total_Oln_Qty.Text = Total_Prd_Qty.ToString("#,##0.00")
                    .Txt_Total_Oln_Cos.Text = Total_Prd_Cos.ToString("#,##0.00")
                    .btn_Confirm.Visible = True
                    .ShowDialog()

                End With


            End Try


            ' Only this branch puts the cursor back to Default. The serial branch leaves it as a
            ' wait cursor.
            Cursor.Current = Cursors.Default
        End If

    End Sub


    Private Sub ListView_Prd_DragEnter(sender As Object, e As DragEventArgs) Handles ListView_Prd.DragEnter
        If sender Is Nothing OrElse Not TypeOf sender Is ListView Then Exit Sub

        ' Only a ListViewItem payload gets the Copy effect. Any other data keeps the default
        ' effect, so it cannot be dropped.
        If e.Data.GetDataPresent(GetType(ListViewItem)) Then
            e.Effect = DragDropEffects.Copy
        End If
    End Sub

    ''' <summary>
    ''' Starts a copy drag that carries the ListViewItem itself, which is the type DragEnter checks
    ''' for.
    ''' </summary>
    Private Sub ListView_Prd_ItemDrag(sender As Object, e As ItemDragEventArgs) Handles ListView_Prd.ItemDrag
        If sender Is Nothing OrElse Not TypeOf sender Is ListView Then Exit Sub

        With DirectCast(sender, ListView)
            .DoDragDrop(e.Item, DragDropEffects.Copy)
        End With
    End Sub


    ''' <summary>
    ''' Recomputes the summary boxes from ListView1: column 4 summed as quantity and column 7 as
    ''' cost, less the discount, with VAT applied by the Vat_Type choice at the shop's Vat_Per.
    ''' Insert_into_tb_Recive and Update_tb_Recive read these boxes back, so this must run after any
    ''' change to the lines or the discount.
    ''' </summary>
    Friend Sub Call_Total()
        Sql = "select * from Tb_Program_Setting Where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "'"
        Dim dt As DataTable
        dt = cmd_excuteTeDataTable()
        ' Rows(0) needs a Tb_Program_Setting row for the current shop.
        Dim Vat_Per As Double = dt.Rows(0).Item("Vat_Per")

        Dim C_Total_Qty As Double = Sum_Column_Currency(ListView1, 4)
        Dim C_Total_Cos As Double = Sum_Column_Currency(ListView1, 7)


        ' This converts the box text implicitly, so an empty or non-numeric discount throws.
        Dim Dis As Double = Txt_Discount.Text
        Dim Ex_Vat As Double = C_Total_Cos - Dis
        txt_Total_Qty.Text = C_Total_Qty.ToString("#,##0.00")
        txt_Total_Cos.Text = C_Total_Cos.ToString("#,##0.00")


        ' Ex vat adds VAT on top. A cost of 1,000 with a discount of 100 and Vat_Per 7 gives
        ' 900.00 before VAT, 63.00 VAT and 963.00 in total.
        If Vat_Type.Text = "Ex vat" Then


            Txt_Cos_Ex_Vat.Text = Ex_Vat.ToString("#,##0.00")
            Dim Caltax As Double = Ex_Vat * Vat_Per / 100
            Txt_Vat.Text = Caltax.ToString("#,##0.00")
            Dim Cal_C_Vat As Double = Ex_Vat + Caltax
            txt_Total_Cos_Vat.Text = Cal_C_Vat.ToString("#,##0.00")
        ElseIf Vat_Type.Text = "in vat" Then

            ' In vat treats the discounted amount as already including VAT. With the same numbers,
            ' 900 / 1.07 gives 841.12 before VAT and 58.88 VAT, and the total stays 900.00.
            Dim Cal_Cos_Ex_Vat As Double = Ex_Vat / (1 + Vat_Per / 100)
            Txt_Cos_Ex_Vat.Text = Cal_Cos_Ex_Vat.ToString("#,##0.00")
            Dim Caltax As Double = Ex_Vat - Cal_Cos_Ex_Vat
            Txt_Vat.Text = Caltax.ToString("#,##0.00")
            txt_Total_Cos_Vat.Text = Ex_Vat.ToString("#,##0.00")
        Else
            ' Any other Vat_Type text, including an empty one, means no VAT is charged.
            Dim Cal_Cos_Ex_Vat As Double = Ex_Vat
            Txt_Cos_Ex_Vat.Text = Cal_Cos_Ex_Vat.ToString("#,##0.00")
            Txt_Vat.Text = "0.00"
            txt_Total_Cos_Vat.Text = Ex_Vat.ToString("#,##0.00")
        End If

    End Sub


    ''' <summary>
    ''' Inserts the receipt header with status NEW. The insert names no columns, so the parameter
    ''' order must match the column order of tb_Recive exactly. Rcv_Total_Cos is summed again from
    ''' column 7, while the quantity, discount, ex-VAT and VAT values come from the boxes filled by
    ''' Call_Total.
    ''' </summary>
    Private Sub Insert_into_tb_Recive()
        Cursor.Current = Cursors.WaitCursor
        ' connect() runs before the command is built. The update and delete methods below do not
        ' call it and rely on the connection already being usable.
        connect()

        Dim C_Total_Cos As Double = Sum_Column_Currency(ListView1, 7)
        Sql = "insert into tb_Recive values(@Rcv_Date,@FT_Date,@Rcv_ID,@DL_ID,@DL_Name,@Rcv_Qty,@Rcv_Total_Cos,@Rcv_Status,@Rcv_OrderID,@Rcv_DL_inv_ID,@Shop_ID,@Discount,@Ex_Vat,@C_Vat,@RCV_Remark)"

        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        ' Rcv_Date is stored as a yyyy-MM-dd string, while FT_Date comes from GetdateStart for the
        ' same picker value.
        Dim Last_Date As String = Format(DateTimePicker1.Value, "yyyy-MM-dd")
        cmd.Parameters.AddWithValue("Rcv_Date", Last_Date)
        cmd.Parameters.AddWithValue("FT_Date", GetdateStart(DateTimePicker1.Value))
        cmd.Parameters.AddWithValue("Rcv_ID", txt_Recive_ID.Text)
        cmd.Parameters.AddWithValue("DL_ID", txt_DL_ID.Text)
        cmd.Parameters.AddWithValue("DL_Name", txt_DL_Name.Text)
        ' CDbl throws on empty or non-numeric box text, which stops the insert before it runs.
        cmd.Parameters.AddWithValue("Rcv_Qty", CDbl(txt_Total_Qty.Text))
        cmd.Parameters.AddWithValue("Rcv_Total_Cos", C_Total_Cos)
        cmd.Parameters.AddWithValue("Rcv_Status", "NEW").ToString()
        cmd.Parameters.AddWithValue("Rcv_OrderID", txt_Order_ID.Text)
        cmd.Parameters.AddWithValue("Rcv_DL_inv_ID", Txt_DL_Invoice_ID.Text).ToString()
        cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text).ToString()
        cmd.Parameters.AddWithValue("Discount", CDbl(Txt_Discount.Text))
        cmd.Parameters.AddWithValue("Ex_Vat", CDbl(Txt_Cos_Ex_Vat.Text))
        cmd.Parameters.AddWithValue("C_Vat", CDbl(Txt_Vat.Text))
        cmd.Parameters.AddWithValue("Rcv_Remark", Txt_RCV_Remark.Text)
        Dim Result As Integer = cmd.ExecuteNonQuery()
        ' When no row is affected, this only shows an error. Nothing is undone, and the caller has
        ' no way to tell.
        If Result = 0 Then
            msg_error("เพิ่มข้อมูล Insert_into_tb_Recive ไม่สำเร็จ !", "ผิดพลาด")
            Exit Sub
        Else
        End If

    End Sub


    ''' <summary>
    ''' Rewrites every header field of the existing receipt found by Shop_ID and Rcv_ID, and sets
    ''' its status back to NEW. Because the parameters are named, their order here does not matter,
    ''' unlike in the positional insert.
    ''' </summary>
    Friend Sub Update_tb_Recive()
        Cursor.Current = Cursors.WaitCursor

        Dim C_Total_Cos As Double = Sum_Column_Currency(ListView1, 7)
        Sql = "Update tb_Recive Set Rcv_Date=@Rcv_Date,FT_Date=@FT_Date,DL_ID=@DL_ID,DL_Name=@DL_Name,Rcv_Qty=@Rcv_Qty,Rcv_Total_Cos=@Rcv_Total_Cos,Rcv_Status=@Rcv_Status,Rcv_OrderID=@Rcv_OrderID,Rcv_DL_inv_ID=@Rcv_DL_inv_ID,Discount=@Discount,Ex_Vat=@Ex_Vat,C_Vat=@C_Vat,RCV_Remark=@RCV_Remark where Shop_ID=@Shop_ID AND Rcv_ID=@Rcv_ID"

        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        Dim Last_Date As String = Format(DateTimePicker1.Value, "yyyy-MM-dd")
        cmd.Parameters.AddWithValue("Rcv_Date", Last_Date)
        cmd.Parameters.AddWithValue("FT_Date", GetdateStart(DateTimePicker1.Value))
        cmd.Parameters.AddWithValue("Rcv_ID", txt_Recive_ID.Text)
        cmd.Parameters.AddWithValue("DL_ID", txt_DL_ID.Text)
        cmd.Parameters.AddWithValue("DL_Name", txt_DL_Name.Text)
        cmd.Parameters.AddWithValue("Rcv_Qty", CDbl(txt_Total_Qty.Text))
        cmd.Parameters.AddWithValue("Rcv_Total_Cos", C_Total_Cos)
        cmd.Parameters.AddWithValue("Rcv_Status", "NEW").ToString()
        cmd.Parameters.AddWithValue("Rcv_OrderID", txt_Order_ID.Text)
        cmd.Parameters.AddWithValue("Rcv_DL_inv_ID", Txt_DL_Invoice_ID.Text).ToString()
        cmd.Parameters.AddWithValue("Discount", CDbl(Txt_Discount.Text))
        cmd.Parameters.AddWithValue("Ex_Vat", CDbl(Txt_Cos_Ex_Vat.Text))
        cmd.Parameters.AddWithValue("C_Vat", CDbl(Txt_Vat.Text))
        cmd.Parameters.AddWithValue("RCV_Remark", Txt_RCV_Remark.Text)
        cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
        Dim Result As Integer = cmd.ExecuteNonQuery()
        If Result = 0 Then
            msg_error("เพิ่มข้อมูล Update_tb_Recive ไม่สำเร็จ !", "ผิดพลาด")
            Exit Sub
        Else
        End If

    End Sub

    ''' <summary>
    ''' Marks the receipt as received by setting Rcv_Status to RECIVE.
    ''' </summary>
    Private Sub Update_tb_Recive_Status()


        Sql = "Update tb_Recive Set Rcv_Status=@Rcv_Status where Shop_ID=@Shop_ID AND Rcv_ID=@Rcv_ID"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()

        cmd.Parameters.AddWithValue("Rcv_Status", "RECIVE")
        cmd.Parameters.AddWithValue("Rcv_ID", txt_Recive_ID.Text)
        cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)

        Dim Result As Integer = cmd.ExecuteNonQuery()
        If Result = 0 Then
            msg_error("อัพเดท ข้อมูล Status เป็น หมายเลขรับสินค้า ไม่สำเร็จ !", "ผิดพลาด")
            Exit Sub
        Else
        End If

    End Sub

    ''' <summary>
    ''' Writes the receipt ID into the linked order's Order_Status, so that status holds the receipt
    ''' that filled the order. When no order matches, for example with an empty txt_Order_ID,
    ''' nothing changes and no message is shown.
    ''' </summary>
    Private Sub Update_tb_Order_Status()


        Sql = "Update tb_Order Set Order_Status=@Order_Status where Shop_ID=@Shop_ID AND Order_ID=@Order_ID"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()

        cmd.Parameters.AddWithValue("Order_Status", txt_Recive_ID.Text)
        cmd.Parameters.AddWithValue("Order_ID", txt_Order_ID.Text)
        cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)

        Dim Result As Integer = cmd.ExecuteNonQuery()
        If Result = 0 Then
            Exit Sub
        Else
        End If

    End Sub

    ''' <summary>
    ''' Inserts one tb_Recive_Detail row per ListView1 line and then records stock on each. When any
    ''' line fails, including a CDbl on a non-numeric cell, all detail rows and the header for this
    ''' receipt ID are deleted. The header therefore has to exist already and is lost as well, and
    ''' Insert_Prd_Qty_After does not run.
    ''' </summary>
    Private Sub Insert_into_tb_Recive_Detail()
        Cursor.Current = Cursors.WaitCursor
        Try


            For i As Integer = 0 To ListView1.Items.Count - 1
                Sql = "Insert into tb_Recive_Detail(FT_Date,Rcv_ID,Prd_ID,Prd_Name,Prd_Unit,Prd_Qty,Prd_Cos,Prd_Sale,Total_Prd_Cos,Prd_AVG_Cos,Shop_ID) Values (@FT_Date,@Rcv_ID,@Prd_ID,@Prd_Name,@Prd_Unit,@Prd_Qty,@Prd_Cos,@Prd_Sale,@Total_Prd_Cos,@Prd_AVG_Cos,@Shop_ID)"
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    cmd = New SqlClient.SqlCommand(Sql, Cn)
                Else
                    cmd = New SqlClient.SqlCommand(Sql, Cn2)
                End If

                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("FT_Date", GetdateStart(DateTimePicker1.Value))
                cmd.Parameters.AddWithValue("Rcv_ID", txt_Recive_ID.Text)
                cmd.Parameters.AddWithValue("Prd_ID", ListView1.Items(i).SubItems(1).Text)
                cmd.Parameters.AddWithValue("Prd_Name", ListView1.Items(i).SubItems(2).Text)
                cmd.Parameters.AddWithValue("Prd_Unit", ListView1.Items(i).SubItems(3).Text)
                cmd.Parameters.AddWithValue("Prd_Qty", CDbl(ListView1.Items(i).SubItems(4).Text))
                cmd.Parameters.AddWithValue("Prd_Cos", CDbl(ListView1.Items(i).SubItems(5).Text))
                cmd.Parameters.AddWithValue("Prd_Sale", CDbl(ListView1.Items(i).SubItems(6).Text))
                ' Column 7 holds the line's total cost, the same column Call_Total sums.
                cmd.Parameters.AddWithValue("Total_Prd_Cos", CDbl(ListView1.Items(i).SubItems(7).Text))
                cmd.Parameters.AddWithValue("Prd_AVG_Cos", CDbl(ListView1.Items(i).SubItems(8).Text))
                cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
                Dim Result As Integer = cmd.ExecuteNonQuery()


                ' A row count of zero is ignored here. Only an exception starts the cleanup.
                If Result = 0 Then
                End If
            Next
        Catch ex As Exception
            MessageBox.Show("เกิดความผิดพลาด Insert_into_tb_Recive_Detail() =>" & ex.Message)
            Delete_tb_Recive_Detail()
            Delete_tb_Recive()
            Exit Sub
        End Try

        Insert_Prd_Qty_After()


    End Sub

    ''' <summary>
    ''' For each line, reads the product's current Prd_Qty and stores it as Prd_Qty_After on this
    ''' receipt's detail rows for that product. The value is the stock at the moment of the call, so
    ''' it includes this receipt only if the stock has already been added. A product listed twice
    ''' gets the same value on both rows.
    ''' </summary>
    Private Sub Insert_Prd_Qty_After()
        For i As Integer = 0 To ListView1.Items.Count - 1
            Dim Prd_ID As String = ListView1.Items(i).SubItems(1).Text
            Sql = "select Prd_Qty from tb_Product where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND prd_id='" & Prd_ID & "'"
            Dim Prd_Qty As Double = cmd_excuteScalar()
            Sql = "update tb_Recive_Detail set Prd_Qty_After=@Prd_Qty_After where Shop_ID=@Shop_ID AND Rcv_ID=@Rcv_ID AND prd_id=@Prd_ID"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlClient.SqlCommand(Sql, Cn)
            Else
                cmd = New SqlClient.SqlCommand(Sql, Cn2)
            End If
            ' Each pass builds a new command, so no Parameters.Clear is needed before the values
            ' are added.
            cmd.Parameters.AddWithValue("Prd_Qty_After", Prd_Qty)
            cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
            cmd.Parameters.AddWithValue("Rcv_ID", txt_Recive_ID.Text)
            cmd.Parameters.AddWithValue("Prd_ID", Prd_ID)
            connect()

            ' Zero affected rows, such as a product with no detail row, passes silently.
            Dim Result As Integer = cmd.ExecuteNonQuery()
            If Result = 0 Then
            Else
            End If

        Next
    End Sub


    ''' <summary>
    ''' Removes every detail row of the current receipt. Errors are shown but not rethrown, so in
    ''' the cleanup path Delete_tb_Recive still runs afterwards.
    ''' </summary>
    Friend Sub Delete_tb_Recive_Detail()
        Cursor.Current = Cursors.WaitCursor

        Try
            Sql = "delete from tb_Recive_Detail where Shop_ID=@Shop_ID AND Rcv_ID=@Rcv_ID"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlClient.SqlCommand(Sql, Cn)
            Else
                cmd = New SqlClient.SqlCommand(Sql, Cn2)
            End If
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
            cmd.Parameters.AddWithValue("Rcv_ID", txt_Recive_ID.Text)
            If cmd.ExecuteNonQuery() = 0 Then
                Exit Sub
            End If
        Catch ex As Exception
            MessageBox.Show("เกิดความผิดพลาด Delete_tb_Recive_Detail() =>" & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Removes the receipt header. The cleanup path calls it after the details are deleted, and a
    ''' delete that removes no rows is not reported.
    ''' </summary>
    Friend Sub Delete_tb_Recive()
        Cursor.Current = Cursors.WaitCursor
        Try
            Sql = "delete from tb_Recive where Shop_ID=@Shop_ID AND Rcv_ID=@Rcv_ID"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlClient.SqlCommand(Sql, Cn)
            Else
                cmd = New SqlClient.SqlCommand(Sql, Cn2)
            End If
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
            cmd.Parameters.AddWithValue("Rcv_ID", txt_Recive_ID.Text)
            If cmd.ExecuteNonQuery() = 0 Then
                Exit Sub
            End If
        Catch ex As Exception
            MessageBox.Show("เกิดความผิดพลาด Delete_tb_Recive() =>" & ex.Message)
        End Try

    End Sub


End Class
