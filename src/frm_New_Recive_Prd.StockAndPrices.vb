' Takes a goods-receive list held in ListView1, writes it into the product tables and opens the
' edit dialogs for a single line. In each row, sub-item 1 is the product ID, 2 the name, 3 the
' unit, 4 the quantity, 5 the cost, 6 the sale price and 8 the average cost, and every query is
' scoped to the shop shown in Frm_main.StatusLbl_Shop_ID. Update_Stock_tb_Product adds the
' received quantities to stock, spreads them onto linked products, copies staged serial numbers
' into two permanent tables and then clears the staging rows. Update_PriceCos and Update_PriceSale
' overwrite the cost and sale fields. Every command runs on cn when
' My.Settings.Swicht_ConnectionString_Control is empty and on cn2 otherwise, and Get_Table handles
' the parameterised reads.
Imports System.Data.SqlClient

Partial Public Class frm_New_Recive_Prd
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Runs five passes over ListView1 and then a cleanup, and the order matters: existence check,
    ''' stock increment, linked-product increment, two serial-number copies, and last the delete of
    ''' the staging serial rows that the copies read. The wait cursor set here is not reset in this
    ''' method.
    ''' </summary>
    Private Sub Update_Stock_tb_Product()
        Cursor.Current = Cursors.WaitCursor
        Dim i As Integer
        ' Every line is checked before anything is written, so a missing product stops the method
        ' with no stock changed. After this loop no transaction wraps the writes, so a failure in
        ' a later pass leaves the earlier writes in place.
        For i = 0 To (ListView1.Items.Count - 1)
            connect()
            Sql = "select prd_ID from tb_Product where Shop_ID=@p0 AND prd_ID=@p1"
            If Get_Table(Sql, Frm_main.StatusLbl_Shop_ID.Text, ListView1.Items(i).SubItems(1).Text).Rows.Count = 0 Then
                msg_error("เพิ่ม Update_Stock_tb_Product สินค้าไม่สำเร็จ", "ผิดพลาด")
                Exit Sub
            End If
        Next
        For i = 0 To (ListView1.Items.Count - 1)
            connect()
            ' "Prd_Qty+=" adds the received amount to the current stock instead of replacing it,
            ' so running this twice for the same receive counts the goods twice.
            Sql = "update tb_product set Prd_Qty+=@Prd_Qty where Shop_ID=@Shop_ID AND prd_id=@Prd_ID"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(Sql, cn)
            Else
                cmd = New SqlCommand(Sql, cn2)
            End If
            cmd.Parameters.AddWithValue("@Prd_Qty", CDbl(ListView1.Items(i).SubItems(4).Text))
            cmd.Parameters.AddWithValue("@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
            cmd.Parameters.AddWithValue("@Prd_ID", ListView1.Items(i).SubItems(1).Text)
            ' Zero affected rows means no product matched. The lines before this one have already
            ' been incremented when the method stops.
            If cmd.ExecuteNonQuery = 0 Then
                msg_error("เพิ่ม Update_Stock_tb_Product สินค้าไม่สำเร็จ", "ผิดพลาด")
                Exit Sub
            End If
        Next

        Dim i03 As Integer
        For i03 = 0 To (ListView1.Items.Count - 1)
            connect()
            Dim prdID As String = ListView1.Items(i03).SubItems(1).Text  'รหัสสินค้า
            Dim prdQtyNew As Double = CDbl(ListView1.Items(i03).SubItems(4).Text)  'จำนวน
            '---------- link Prd
            Sql = "select * from tb_Product where Shop_ID=@p0 AND prd_ID=@p1"
            Dim dt As DataTable = Get_Table(Sql, Frm_main.StatusLbl_Shop_ID.Text, prdID)
            ' Only a prd_Link value of 1 marks a product whose stock also drives linked products.
            ' Rows(0) relies on the first pass having confirmed that the product exists.
            Dim Priduct_Type_Link As Double = CDbl(dt.Rows(0)("prd_Link").ToString)
            If Priduct_Type_Link = 1 Then
                '----------- Link Product
                Sql = "select * from tb_Product_Link where Shop_ID=@p0 AND prd_ID=@p1"
                ' Binding the result to DataGridView1 lets the loop read cells by position: cell 1
                ' is the linked product ID and cell 4 its ratio per unit received.
                DataGridView1.DataSource = Get_Table(Sql, Frm_main.StatusLbl_Shop_ID.Text, prdID)
                Dim il As Integer
                For il = 0 To (DataGridView1.Rows.Count - 1)
                    Dim prdID_link As String = (DataGridView1.Rows(il).Cells(1).Value) ' รหัสสินค้า
                    Dim Unit As Double = (DataGridView1.Rows(il).Cells(4).Value) ' สดส่วน
                    ' For example, receiving 3 of a product with a link ratio of 12 adds 3 * 12 =
                    ' 36 to the linked product's stock.
                    Dim total_link As Double = Unit * prdQtyNew ' รวม
                    Sql = "update tb_product set Prd_Qty+=@Prd_Qty where Shop_ID=@Shop_ID AND prd_id=@Prd_ID"
                    If My.Settings.Swicht_ConnectionString_Control = "" Then
                        cmd = New SqlCommand(Sql, cn)
                    Else
                        cmd = New SqlCommand(Sql, cn2)
                    End If
                    cmd.Parameters.AddWithValue("@Prd_Qty", total_link)
                    cmd.Parameters.AddWithValue("@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
                    cmd.Parameters.AddWithValue("@Prd_ID", prdID_link)
                    ' The affected-row count is read, but no branch acts on it, so a linked
                    ' product that matches no row is passed over without a message.
                    Dim n_Link = cmd.ExecuteNonQuery
                    If n_Link = 0 Then

                    End If
                Next
            End If
        Next
        '------------------------------------------------------------------Saved prd Seriealnumber
        Dim i1 As Integer
        For i1 = 0 To (ListView1.Items.Count - 1)
            connect()
            Dim prdID As String = ListView1.Items(i1).SubItems(1).Text
            Sql = "select * from tb_Product where Shop_ID=@p0 AND prd_ID=@p1"
            Dim dt As DataTable = Get_Table(Sql, Frm_main.StatusLbl_Shop_ID.Text, prdID)
            ' prd_SN = 1 marks a serial-tracked product. Only those products have rows staged in
            ' tb_Recive_Prd_SN for this receive.
            Dim Priduct_Prd_SN As Double = CDbl(dt.Rows(0)("prd_SN").ToString)
            If Priduct_Prd_SN = 1 Then
                Sql = "select * from tb_Recive_Prd_SN where Rcv_ID=@p0 AND prd_ID=@p1"
                DataGridView2_SN.DataSource = Get_Table(Sql, txt_Recive_ID.Text, prdID)
                Dim s As Integer
                For s = 0 To (DataGridView2_SN.Rows.Count) - 2
                    Dim Prd_ID As String = DataGridView2_SN.Rows(s).Cells(1).Value
                    Dim prd_Name As String = DataGridView2_SN.Rows(s).Cells(2).Value
                    Dim Prd_SN As String = DataGridView2_SN.Rows(s).Cells(3).Value
                    Dim ShopID As String = Frm_main.StatusLbl_Shop_ID.Text
                    ' Each staged serial becomes a stock serial with the fixed status 'RECIVE',
                    ' scoped to the current shop.
                    Sql = "insert into tb_Product_Serieal (Prd_ID,prd_Name,Prd_SN,Prd_SN_Status,Shop_ID) values (@Prd_ID,@prd_Name,@Prd_SN,'RECIVE',@Shop_ID)"
                    If My.Settings.Swicht_ConnectionString_Control = "" Then
                        cmd = New SqlCommand(Sql, cn)
                    Else
                        cmd = New SqlCommand(Sql, cn2)
                    End If
                    cmd.Parameters.AddWithValue("@Prd_ID", Prd_ID)
                    cmd.Parameters.AddWithValue("@prd_Name", prd_Name)
                    cmd.Parameters.AddWithValue("@Prd_SN", Prd_SN)
                    cmd.Parameters.AddWithValue("@Shop_ID", ShopID)
                    If cmd.ExecuteNonQuery = 0 Then
                        msg_error("ไม่สามารถบันทึกรายการได้ tb_Product_Serieal !", "ผิดพลาด")
                        Exit Sub
                    End If
                Next '-  End DataGridView2 SN  -------------------------------------
            End If
        Next
        ' Queries and binds the same staging rows as the previous pass, this time recording them
        ' against the receive ID with a date.
        Dim i2 As Integer
        For i2 = 0 To (ListView1.Items.Count - 1)
            connect()
            Dim prdID As String = ListView1.Items(i2).SubItems(1).Text
            Sql = "select * from tb_Product where Shop_ID=@p0 AND prd_ID=@p1"
            Dim dt As DataTable = Get_Table(Sql, Frm_main.StatusLbl_Shop_ID.Text, prdID)
            Dim Priduct_Prd_SN As Double = CDbl(dt.Rows(0)("prd_SN").ToString)
            If Priduct_Prd_SN = 1 Then
                Sql = "select * from tb_Recive_Prd_SN where Rcv_ID=@p0 AND prd_ID=@p1"
                DataGridView2_SN.DataSource = Get_Table(Sql, txt_Recive_ID.Text, prdID)
                Dim s As Integer
                For s = 0 To (DataGridView2_SN.Rows.Count) - 2
                    Dim Prd_ID As String = DataGridView2_SN.Rows(s).Cells(1).Value
                    Dim prd_Name As String = DataGridView2_SN.Rows(s).Cells(2).Value
                    Dim Prd_SN As String = DataGridView2_SN.Rows(s).Cells(3).Value
                    ' FT_Date comes from M_gn.GetdateStart applied to DateTimePicker1 and is
                    ' passed to the insert as a string.
                    Dim FT_Date As String = M_gn.GetdateStart(DateTimePicker1.Value)
                    Dim ShopID As String = Frm_main.StatusLbl_Shop_ID.Text
                    Sql = "insert into tb_Recive_Prd_Serieal (Rcv_ID,Prd_ID,prd_Name,Prd_SN,FT_Date,Shop_ID) values (@Rcv_ID,@Prd_ID,@prd_Name,@Prd_SN,@FT_Date,@Shop_ID)"
                    If My.Settings.Swicht_ConnectionString_Control = "" Then
                        cmd = New SqlCommand(Sql, cn)
                    Else
                        cmd = New SqlCommand(Sql, cn2)
                    End If
                    cmd.Parameters.AddWithValue("@Rcv_ID", txt_Recive_ID.Text)
                    cmd.Parameters.AddWithValue("@Prd_ID", Prd_ID)
                    cmd.Parameters.AddWithValue("@prd_Name", prd_Name)
                    cmd.Parameters.AddWithValue("@Prd_SN", Prd_SN)
                    cmd.Parameters.AddWithValue("@FT_Date", FT_Date)
                    cmd.Parameters.AddWithValue("@Shop_ID", ShopID)
                    If cmd.ExecuteNonQuery = 0 Then
                        msg_error("ไม่สามารถบันทึกรายการได้ tb_Recive_Prd_Serieal !", "ผิดพลาด")
                        Exit Sub
                    End If
                Next '-  End DataGridView2 SN  -------------------------------------
            End If
        Next
        '-------- Delete
        Try
            connect()
            ' This delete must run after both serial passes, because they read these rows;
            ' deleting first would leave nothing to copy. Any exception here is swallowed, and a
            ' zero count is not treated as an error.
            Sql = "delete from tb_Recive_Prd_SN where Shop_ID=@Shop_ID AND Rcv_ID=@Rcv_ID"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(Sql, cn)
            Else
                cmd = New SqlCommand(Sql, cn2)
            End If
            cmd.Parameters.AddWithValue("@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
            cmd.Parameters.AddWithValue("@Rcv_ID", txt_Recive_ID.Text)
            Dim nn3 = cmd.ExecuteNonQuery
            If nn3 = 0 Then
            Else
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Function Get_Table(sqlText As String, ParamArray values() As Object) As DataTable
        Dim c As SqlCommand
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            c = New SqlCommand(sqlText, cn)
        Else
            c = New SqlCommand(sqlText, cn2)
        End If
        For p As Integer = 0 To values.Length - 1
            c.Parameters.AddWithValue("@p" & p, values(p))
        Next
        Dim t As New DataTable
        Using da As New SqlDataAdapter(c)
            da.Fill(t)
        End Using
        Return t
    End Function
    ''' <summary>
    ''' Overwrites Prd_Cos with the line cost, then Prd_CosAVG with the average cost from sub-item
    ''' 8, in two separate passes.
    ''' </summary>
    Private Sub Update_PriceCos()
        Dim i As Integer
        For i = 0 To (ListView1.Items.Count - 1)
            connect()
            Sql = "update tb_product set Prd_Cos=@Prd_Cos where Shop_ID=@Shop_ID AND prd_id=@Prd_ID"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(Sql, cn)
            Else
                cmd = New SqlCommand(Sql, cn2)
            End If
            cmd.Parameters.AddWithValue("@Prd_Cos", CDbl(ListView1.Items(i).SubItems(5).Text))
            cmd.Parameters.AddWithValue("@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
            cmd.Parameters.AddWithValue("@Prd_ID", ListView1.Items(i).SubItems(1).Text)
            If cmd.ExecuteNonQuery = 0 Then
                msg_error("เพิ่ม Update_ราคาต้นทุน สินค้าไม่สำเร็จ", "ผิดพลาด")
                ' Exit Sub here also skips the whole average-cost pass, so no Prd_CosAVG is
                ' written after a cost failure.
                Exit Sub
            End If
        Next
        '------ Save AVG Cost
        Dim i2 As Integer
        For i2 = 0 To (ListView1.Items.Count - 1)
            connect()
            Sql = "update tb_product set Prd_CosAVG=@Prd_CosAVG where Shop_ID=@Shop_ID AND prd_id=@Prd_ID"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(Sql, cn)
            Else
                cmd = New SqlCommand(Sql, cn2)
            End If
            cmd.Parameters.AddWithValue("@Prd_CosAVG", CDbl(ListView1.Items(i2).SubItems(8).Text))
            cmd.Parameters.AddWithValue("@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
            cmd.Parameters.AddWithValue("@Prd_ID", ListView1.Items(i2).SubItems(1).Text)
            If cmd.ExecuteNonQuery = 0 Then
                msg_error("เพิ่ม Update_ราคาต้นทุนAVG สินค้าไม่สำเร็จ", "ผิดพลาด")
                ' Exit For ends the pass, and since this is the last step it has the same effect
                ' as leaving the method.
                Exit For
            End If
        Next
    End Sub
    Private Sub Update_PriceSale()
        Dim i As Integer
        For i = 0 To (ListView1.Items.Count - 1)
            connect()
            Sql = "update tb_product set Prd_Sale=@Prd_Sale where Shop_ID=@Shop_ID AND prd_id=@Prd_ID"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(Sql, cn)
            Else
                cmd = New SqlCommand(Sql, cn2)
            End If
            ' Replaces the sale price outright with sub-item 6. A line whose update matches no row
            ' stops the remaining lines.
            cmd.Parameters.AddWithValue("@Prd_Sale", CDbl(ListView1.Items(i).SubItems(6).Text))
            cmd.Parameters.AddWithValue("@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
            cmd.Parameters.AddWithValue("@Prd_ID", ListView1.Items(i).SubItems(1).Text)
            If cmd.ExecuteNonQuery = 0 Then
                msg_error("เพิ่ม Update_ราคาขาย สินค้าไม่สำเร็จ", "ผิดพลาด")
                Exit For
            End If
        Next
    End Sub

    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        Get_to_frm_New_sale_prd_selec()
    End Sub
    ''' <summary>
    ''' Opens one of two modal editors for the focused line: the serial-number form for
    ''' serial-tracked products, and otherwise the price and quantity form in edit mode.
    ''' </summary>
    Private Sub Get_to_frm_New_sale_prd_selec()
        M_gn.PlaySoundEffect_Click()
        Cursor.Current = Cursors.WaitCursor
        Dim kk = ListView1.FocusedItem.Index
        Dim Prd_ID As String = ListView1.Items(kk).SubItems(1).Text
        Dim prd_Name As String = ListView1.Items(kk).SubItems(2).Text
        Dim Prd_Unit As String = ListView1.Items(kk).SubItems(3).Text
        ' Assigning sub-item text to a Double converts it implicitly using the current culture,
        ' and text that does not parse throws.
        Dim Prd_Qty As Double = ListView1.Items(kk).SubItems(4).Text
        Dim Prd_Cos As Double = ListView1.Items(kk).SubItems(5).Text
        Dim prd_CosAvg As Double = ListView1.Items(kk).SubItems(8).Text
        Dim Prd_Sale As Double = ListView1.Items(kk).SubItems(6).Text


        Sql = "select Prd_ID,Prd_Name,Prd_SN from tb_Product Where Shop_ID=@p0 AND prd_ID=@p1"
        Dim dt As DataTable = Get_Table(Sql, Frm_main.StatusLbl_Shop_ID.Text, Prd_ID)
        ' Rows(0) assumes the product exists for this shop.
        Dim Prd_SN_Status As Integer = dt.Rows(0)("Prd_SN")
        '------------------------------------------------------ ยืนยันการ Dim  Product Seriealnumber
        If Prd_SN_Status = 1 Then
            ' If the user declines, the method returns at once without showing either form.
            If confirm(" Product Seriealnumber สินค้ามีหมายเลขซีเรียลประจำตัว " & vbCrLf & "      คุณต้องการดำเนินการ ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
                Exit Sub
            Else
                ' Any error while loading the staged serials is swallowed, and the form still
                ' opens with whatever the list holds after Clear.
                Try
                    Sql = "select * from tb_Recive_Prd_SN where Rcv_ID=@p0 AND Prd_ID=@p1"
                    Dim dt2 As DataTable = Get_Table(Sql, txt_Recive_ID.Text, Prd_ID)
                    With frm_New_Recive_Prd_SN
                        .ListView1.Items.Clear()
                        Dim i01 As Integer
                        For i01 = 0 To (dt2.Rows.Count - 1)
                            ' Column 0 is a running number (1, 2, 3 …) taken from the list count
                            ' before each Add. The trailing Nothing leaves the last column blank.
                            Dim strData As String() = {.ListView1.Items.Count + 1, dt2.Rows(i01)("Prd_ID"), dt2.Rows(i01)("Prd_Name"), dt2.Rows(i01)("Prd_SN"), Nothing}
                            Dim lvt As ListViewItem = New ListViewItem(strData)
                            .ListView1.Items.Add(lvt)
                        Next
                        .Color_Listview1()
                    End With
                Catch ex As Exception
                End Try
                With frm_New_Recive_Prd_SN
                    .Txt_Prd_Id.Text = Prd_ID
                    .Txt_Prd_Name.Text = prd_Name
                    .LbL_Rcv_ID.Text = txt_Recive_ID.Text
                    .txt_Scan_Barcode.Focus()
                    .ShowDialog()
                End With
            End If
            ' Serial-tracked products never reach the price form below, and on this path the wait
            ' cursor is left as it is.
            Exit Sub
        End If
        Try
            ' The totals cover every receive of this product in the shop, not just the current
            ' one. With no matching rows, SUM returns one row of NULLs; converting DBNull to
            ' Double throws, which sends control to the Catch branch.
            Dim dt3 As DataTable = Get_Table("select SUM (Prd_Qty)as Total_Prd_Qty,SUM (Total_Prd_Cos)as Total_Prd_Cos from tb_Recive_Detail Where Shop_ID=@p0 AND Prd_ID=@p1", Frm_main.StatusLbl_Shop_ID.Text, Prd_ID)
            Dim Total_Prd_Qty As Double = dt3.Rows(0)("Total_Prd_Qty")
            Dim Total_Prd_Cos As Double = dt3.Rows(0)("Total_Prd_Cos")
            With frm_New_Rcv_Prc_Selec
                Sql = "select prd_ID, prd_Name, prd_Unit, prd_Sale, Prd_Cos from tb_Product where Shop_ID=@p0 AND Prd_ID=@p1"
                Dim dtPrd As DataTable = Get_Table(Sql, Frm_main.StatusLbl_Shop_ID.Text, Prd_ID)
                .txt_Prd_ID.Text = dtPrd.Rows(0)("prd_ID").ToString
                .Lbl_Prd_Name.Text = dtPrd.Rows(0)("prd_Name").ToString
                .Lbl_Unit.Text = dtPrd.Rows(0)("prd_Unit").ToString
                ' "#,##0.00" formats, for example, 1234.5 as "1,234.50".
                .txt_Prc_Sale.Text = CDbl(dtPrd.Rows(0)("prd_Sale")).ToString("#,##0.00")
                .Txt_New_Qty.Text = Prd_Qty
                .Txt_New_Cos.Text = Prd_Cos.ToString("#,##0.00")
                .txt_AVG_Prc_Cos.Text = prd_CosAvg.ToString("#,##0.00")
                .Txt_New_Qty.Focus()
                .Txt_Total_Oln_Qty.Text = Total_Prd_Qty.ToString("#,##0.00")
                .Txt_Total_Oln_Cos.Text = Total_Prd_Cos.ToString("#,##0.00")
                ' Hiding btn_Confirm and showing btn_Confirm_Edit puts the shared form in edit
                ' mode for an existing line.
                .btn_Confirm.Visible = False
                .btn_Confirm_Edit.Visible = True
                .ShowDialog()
            End With
        Catch ex As Exception
            ' Same setup as the Try branch, but both prior totals are shown as zero, as for a
            ' product with no earlier receive rows.
            Dim Total_Prd_Qty As Double = 0
            Dim Total_Prd_Cos As Double = 0
            With frm_New_Rcv_Prc_Selec
                Sql = "select prd_ID,prd_Name,prd_Unit,prd_Sale,Prd_Cos from tb_Product where Shop_ID=@p0 AND Prd_ID=@p1"
                Dim dtPrd As DataTable = Get_Table(Sql, Frm_main.StatusLbl_Shop_ID.Text, Prd_ID)
                .txt_Prd_ID.Text = dtPrd.Rows(0)("prd_ID").ToString
                .Lbl_Prd_Name.Text = dtPrd.Rows(0)("prd_Name").ToString
                .Lbl_Unit.Text = dtPrd.Rows(0)("prd_Unit").ToString
                .txt_Prc_Sale.Text = CDbl(dtPrd.Rows(0)("prd_Sale")).ToString("#,##0.00")
                .Txt_New_Qty.Text = Prd_Qty
                .Txt_New_Cos.Text = Prd_Cos.ToString("#,##0.00")
                .txt_AVG_Prc_Cos.Text = prd_CosAvg.ToString("#,##0.00")
                .Txt_New_Qty.Focus()
                .Txt_Total_Oln_Cos.Text = Total_Prd_Cos.ToString("#,##0.00")
                .Txt_Total_Oln_Qty.Text = Total_Prd_Qty.ToString("#,##0.00")
                .btn_Confirm.Visible = False
                .btn_Confirm_Edit.Visible = True
                .ShowDialog()
            End With
        End Try
        ' Reached only on the non-serial path.
        Cursor.Current = Cursors.Default


    End Sub
End Class '-  End Class  -----------------------------------
