' Reloads a saved sale into the New Sale form and writes status changes for that sale back to
' tb_Sale. Each of the two loaders reads the sale and customer IDs from the focused row of a list
' view. Each then runs four separate guarded queries in turn: customer, sale header, sale lines
' and packages. A failure in one block is reported and the next block still runs. Both loaders
' finish by colouring the lists, recomputing totals and setting the cash and credit boxes. The
' four Friend update methods stamp SA_Status with fixed text plus a date, time and user on the row
' matched by shop and txt_SA_ID, so a sale must already be loaded before they run.
Imports System.Data.SqlClient
Partial Public Class frm_New_Sale
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Loads the sale focused in ListView3, taking the sale ID from sub-item 1 and the customer ID
    ''' from sub-item 2. FocusedItem is read outside any Try, so with no focused row the exception
    ''' reaches the caller.
    ''' </summary>
    Private Sub Get_Data_ID_Sale()
        Dim IndexOfData As Integer = ListView3.FocusedItem.Index
        Dim IOD_Sa_ID As String = ListView3.Items(IndexOfData).SubItems(1).Text
        Dim IOD_Cus_ID As String = ListView3.Items(IndexOfData).SubItems(2).Text
        Cursor.Current = Cursors.WaitCursor
        Try
            ' Single quotes are doubled, so an ID such as A'B stays one SQL literal. The query is
            ' passed through the shared Sql field, which must be assigned right before each
            ' parameterless cmd_excuteTeDataTable call.
            Sql = "select * from tb_Customer where Cus_ID='" & Replace(IOD_Cus_ID, "'", "''") & "'"
            Dim dt_a As DataTable = cmd_excuteTeDataTable()

            ' Rows(0) throws when no customer matches, and control goes to the Catch. A column
            ' that fails partway leaves the earlier labels filled and skips the rest.
            txt_Cus_ID.Text = dt_a.Rows(0)("Cus_ID").ToString
            txt_Cus_Name.Text = dt_a.Rows(0)("Cus_Name_Last").ToString
            Lbl_Cus_id.Text = dt_a.Rows(0)("Cus_ID").ToString
            Lbl_Cus_Name.Text = dt_a.Rows(0)("Cus_Name_Last").ToString

            Lbl_Cus_Address.Text = dt_a.Rows(0)("Cus_Address").ToString
            Lbl_Cus_Address2.Text = dt_a.Rows(0)("Cus_Address2").ToString

            Lbl_Cus_Phone.Text = dt_a.Rows(0)("Cus_Phone").ToString
            Lbl_Cus_Email.Text = dt_a.Rows(0)("Cus_Email").ToString

            ' The point balance is shown twice with two decimals and a thousands separator, so
            ' 1234.5 becomes "1,234.50". A DBNull here throws into the Catch.
            Lbl_Cus_Point.Text = CDbl(dt_a.Rows(0)("Cus_Point")).ToString("#,##0.00")
            Lbl_Cus_Point_Show.Text = CDbl(dt_a.Rows(0)("Cus_Point")).ToString("#,##0.00")
            ' This flag later decides whether txt_Money_Credit keeps the Cus_Mouney amount loaded
            ' below or is zeroed and disabled.
            Chk_Credit.Checked = CBool(dt_a.Rows(0)("Cus_Credit"))
            ' This value is provisional. The sale block overwrites Lbl_Taxinvoice with the tax ID
            ' stored on the sale, so when both rows load, the bill's value wins.
            Lbl_Taxinvoice.Text = dt_a.Rows(0)("Cus_Tax_ID").ToString

            txt_Money_Credit.Text = CDbl(dt_a.Rows(0)("Cus_Mouney")).ToString("#,##0.00")

            Lbl_Cus_Group.Text = dt_a.Rows(0)("Grp_Cus_Name").ToString

        Catch ex As Exception
            ' When the customer block fails, Clear_texbox runs and loading continues with the sale
            ' header.
            Call Clear_texbox()
            Call msg_confirm("บิลนี้ยังไม่มีข้อมูล ลูกค้า", "แจ้งเตือน")
        End Try

        Dim Discount_Bill_Sale As Double
        Try
            ' The sale header is matched on both the current shop, read from frm_main's status
            ' label, and the sale ID.
            Sql = "select * from tb_Sale where Shop_ID='" & Replace(frm_main.StatusLbl_Shop_ID.Text, "'", "''") & "' AND SA_ID='" & Replace(IOD_Sa_ID, "'", "''") & "'"
            Dim dt_b As DataTable = cmd_excuteTeDataTable()
            txt_SA_ID.Text = dt_b.Rows(0)("SA_ID").ToString
            Combo_Remark.Text = dt_b.Rows(0)("SA_Remark").ToString
            Discount_Bill_Sale = CDbl(dt_b.Rows(0)("SA_Discou_Bill"))
            ' Both loaders reapply the stored bill discount.
            Call SetManualBillDiscount(Discount_Bill_Sale, 0)
            ' The date strings convert implicitly to Date. A null or unparsable value throws here
            ' and skips every later line of this block, including the totals.
            DateTimePicker1_Sale.Value = dt_b.Rows(0)("SA_Date").ToString
            DateTimePicker2_Receipet.Value = dt_b.Rows(0)("Receipet_Date").ToString
            ' Each total is read as text, converted to Double and reformatted, so 12500 shows as
            ' "12,500.00".
            Dim dc_A As Double = dt_b.Rows(0)("SA_Total_Sale").ToString
            Txt_Total_Price.Text = dc_A.ToString("#,##0.00")

            Dim dc_B As Double = dt_b.Rows(0)("SA_Discount").ToString
            Txt_Total_Discou_List.Text = dc_B.ToString("#,##0.00")

            Dim dc_C As Double = dt_b.Rows(0)("SA_Total_SaleNex").ToString
            txt_Total_SaleNex_Ex_Vat.Text = dc_C.ToString("#,##0.00")

            ' This line has no ToString, so a DBNull tax ID throws and ends the block.
            Lbl_Taxinvoice.Text = dt_b.Rows(0)("CuS_Tax_ID")
            Dim Cus_Credit As String = dt_b.Rows(0)("Cus_Credit")

        Catch ex As Exception
            ' The exception message is appended, so the user sees the cause.
            Call msg_error("ไม่มีข้อมูล บิลขาย" & ex.Message, "ผิดพลาด")
        End Try

        Try

            Sql = "select * from tb_Sale_Detail where Shop_ID='" & Replace(frm_main.StatusLbl_Shop_ID.Text, "'", "''") & "' AND SA_ID='" & Replace(IOD_Sa_ID, "'", "''") & "'"
            Dim dt_D As DataTable = cmd_excuteTeDataTable()
            ' The list is cleared before filling so a reload does not add rows. If the query
            ' throws first, the previous lines stay.
            ListView1.Items.Clear()
            For i As Integer = 0 To dt_D.Rows.Count - 1
                ' The array has 17 slots. Slot 0 is a running number, 1–3 are ID, name and unit, 4
                ' is qty and 5 is price. Slot 6 is gross, 7 is discount percent, 8 is discount
                ' amount and 9 is net. Slot 10 is the package ID, 11 is points per unit, 12 is
                ' line points, 13 is unit cost, 14 is line cost and 15 is status. Slot 16 stays
                ' empty.
                Dim row() As String = New String(16) {}
                row(0) = ListView1.Items.Count + 1
                row(1) = dt_D.Rows(i)("prd_id")
                row(2) = dt_D.Rows(i)("prd_name")
                row(3) = dt_D.Rows(i)("prd_unit")
                row(4) = CDbl(dt_D.Rows(i)("prd_Qty")).ToString("#,##0.00")
                row(5) = CDbl(dt_D.Rows(i)("Prd_Sale")).ToString("#,##0.00")
                row(13) = CDbl(dt_D.Rows(i)("Prd_Cos")).ToString("#,##0.00")
                ' The formatted strings are multiplied through implicit conversion. Qty "2.00" at
                ' price "150.00" gives 300, shown as "300.00".
                Dim fn_a As Double = row(4) * row(5)
                row(6) = fn_a.ToString("#,##0.00")
                row(7) = dt_D.Rows(i)("prd_Discount")
                ' Column 7 is a percentage, so with 10 the discount is 300 * 10 / 100 = 30.
                Dim fn_b As Double = fn_a * row(7) / 100

                row(8) = fn_b.ToString("#,##0.00")
                ' The net subtracts the two-decimal text in column 8, not fn_b, so it agrees with
                ' the shown discount: 300 - 30.00 = 270.00.
                Dim fn_c As Double = fn_a - row(8)
                row(9) = fn_c.ToString("#,##0.00")
                row(10) = dt_D.Rows(i)("PK_ID")
                '----ข้อมูลคะเเนน----
                Dim fn_d As Double = CDbl(dt_D.Rows(i)("Prd_Point"))
                row(11) = fn_d.ToString("#,##0.00")
                ' Line points are quantity times points per unit, so 2 x 5.00 gives 10.00.
                Dim fn_e As Double = row(4) * row(11)
                row(12) = fn_e.ToString("#,##0.00")

                ' Line cost is quantity times unit cost, so 2 x 80.00 puts 160.00 in column 14.
                Dim fn_f As Double = CDbl(row(4)) * CDbl(row(13))
                row(14) = fn_f.ToString("#,##0.00")
                row(15) = dt_D.Rows(i)("prd_Status")
                Dim itm As ListViewItem
                itm = New ListViewItem(row)
                ListView1.Items.Add(itm)
            Next

        Catch ex As Exception
            Call msg_error("ไม่มีข้อมูล รายการสินค้า" & ex.Message, "ผิดพลาด")
        End Try

        Try
            ' Package lines are selected by SA_ID alone, while the detail query also matches
            ' Shop_ID.
            Sql = "select * from tb_Sale_Detail_PK where SA_ID='" & Replace(IOD_Sa_ID, "'", "''") & "'"
            Dim dt_PK As DataTable = cmd_excuteTeDataTable()
            ListView2.Items.Clear()
            For i As Integer = 0 To dt_PK.Rows.Count - 1
                ' The array has eight slots, but only 0 to 3 are filled: running number, package
                ' ID, name and quantity.
                Dim row() As String = New String(7) {}
                row(0) = ListView2.Items.Count + 1
                row(1) = dt_PK.Rows(i)("PK_id")
                row(2) = dt_PK.Rows(i)("PK_name")
                row(3) = CDbl(dt_PK.Rows(i)("PK_Qty")).ToString("#,##0.00")
                Dim itm As ListViewItem
                itm = New ListViewItem(row)
                ListView2.Items.Add(itm)
            Next
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            Call msg_error("ไม่มีข้อมูล Package", "ผิดพลาด")
        End Try
        ' These calls run whichever blocks failed, so they work on whatever ListView1 and
        ' ListView2 now hold.
        Call Reset_Listview5_SN_tb_Sale_Prd_serieal()
        Call Color_Listview1()
        Call Color_Listview2()
        Call Call_Total()
        ' Cash always resets to 0.00. A credit customer keeps the loaded Cus_Mouney amount in an
        ' editable box; otherwise credit is zeroed and locked. Call_Mouney_Chang runs only after
        ' both boxes are set.
        If Chk_Credit.Checked = True Then
            txt_Money_Cas.Text = "0.00"
            txt_Money_Credit.Enabled = True
        Else
            txt_Money_Cas.Text = "0.00"
            txt_Money_Credit.Text = "0.00"
            txt_Money_Credit.Enabled = False
        End If
        Call Call_Mouney_Chang()
        Call Reset_Listview4()
        ' Focusing and selecting all in the barcode box lets the next scan replace its text.
        txt_Scan_Barcode.Focus()
        txt_Scan_Barcode.SelectAll()

        XtraTabControl1.SelectedTabPage = XtraTabPage1
        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Double-clicking a ListView4 row loads that sale through the second loader.
    ''' </summary>
    Private Sub ListView4_DoubleClick_1(sender As Object, e As EventArgs) Handles ListView4.DoubleClick
        Call Get_Data_ID_Sale_To_Duble_click_Listview4()
    End Sub
    ''' <summary>
    ''' Runs the same four guarded loads as Get_Data_ID_Sale, but for ListView4's focused row. That
    ''' row must exist, because the read sits outside any Try.
    ''' </summary>
    Private Sub Get_Data_ID_Sale_To_Duble_click_Listview4()
        Dim IndexOfData As Integer = ListView4.FocusedItem.Index
        ' This list keeps the sale ID in sub-item 5 and the customer ID in sub-item 6. Unlike
        ' Get_Data_ID_Sale, this path does not reset ListView4 or switch tabs.
        Dim IOD_Sa_ID As String = ListView4.Items(IndexOfData).SubItems(5).Text
        Dim IOD_Cus_ID As String = ListView4.Items(IndexOfData).SubItems(6).Text
        Cursor.Current = Cursors.WaitCursor
        Try
            Sql = "select * from tb_Customer where Cus_ID='" & Replace(IOD_Cus_ID, "'", "''") & "'"
            Dim dt_a As DataTable = cmd_excuteTeDataTable()

            txt_Cus_ID.Text = dt_a.Rows(0)("Cus_ID").ToString
            txt_Cus_Name.Text = dt_a.Rows(0)("Cus_Name_Last").ToString
            Lbl_Cus_id.Text = dt_a.Rows(0)("Cus_ID").ToString
            Lbl_Cus_Name.Text = dt_a.Rows(0)("Cus_Name_Last").ToString

            Lbl_Cus_Address.Text = dt_a.Rows(0)("Cus_Address").ToString
            Lbl_Cus_Address2.Text = dt_a.Rows(0)("Cus_Address2").ToString

            Lbl_Cus_Phone.Text = dt_a.Rows(0)("Cus_Phone").ToString
            Lbl_Cus_Email.Text = dt_a.Rows(0)("Cus_Email").ToString

            Lbl_Cus_Point.Text = CDbl(dt_a.Rows(0)("Cus_Point")).ToString("#,##0.00")
            Lbl_Cus_Point_Show.Text = CDbl(dt_a.Rows(0)("Cus_Point")).ToString("#,##0.00")
            ' As in the first loader, this flag later decides whether the credit amount loaded
            ' below is kept.
            Chk_Credit.Checked = CBool(dt_a.Rows(0)("Cus_Credit"))
            Lbl_Taxinvoice.Text = dt_a.Rows(0)("Cus_Tax_ID").ToString

            txt_Money_Credit.Text = CDbl(dt_a.Rows(0)("Cus_Mouney")).ToString("#,##0.00")

            Lbl_Cus_Group.Text = dt_a.Rows(0)("Grp_Cus_Name").ToString


        Catch ex As Exception
            Call Clear_texbox()
            Call msg_confirm("บิลนี้ยังไม่มีข้อมูล ลูกค้า", "แจ้งเตือน")
        End Try
        Try
            Sql = "select * from tb_Sale where Shop_ID='" & Replace(frm_main.StatusLbl_Shop_ID.Text, "'", "''") & "' AND SA_ID='" & Replace(IOD_Sa_ID, "'", "''") & "'"
            Dim dt_b As DataTable = cmd_excuteTeDataTable()
            txt_SA_ID.Text = dt_b.Rows(0)("SA_ID").ToString
            Combo_Remark.Text = dt_b.Rows(0)("SA_Remark").ToString
            ' CDbl on SA_Discou_Bill throws on DBNull, which skips the dates and totals that
            ' follow.
            Call SetManualBillDiscount(CDbl(dt_b.Rows(0)("SA_Discou_Bill")), 0)

            ' An unparsable or null date throws here and leaves the three total boxes unset.
            DateTimePicker1_Sale.Value = dt_b.Rows(0)("SA_Date").ToString
            DateTimePicker2_Receipet.Value = dt_b.Rows(0)("Receipet_Date").ToString
            Dim dc_A As Double = dt_b.Rows(0)("SA_Total_Sale").ToString
            Txt_Total_Price.Text = dc_A.ToString("#,##0.00")

            Dim dc_B As Double = dt_b.Rows(0)("SA_Discount").ToString
            Txt_Total_Discou_List.Text = dc_B.ToString("#,##0.00")

            Dim dc_C As Double = dt_b.Rows(0)("SA_Total_SaleNex").ToString
            txt_Total_SaleNex_Ex_Vat.Text = dc_C.ToString("#,##0.00")

            ' This replaces the customer's tax ID loaded above with the one saved on the sale.
            Lbl_Taxinvoice.Text = dt_b.Rows(0)("CuS_Tax_ID")
            Dim Cus_Credit As String = dt_b.Rows(0)("Cus_Credit")

        Catch ex As Exception
            Call msg_error("ไม่มีข้อมูล บิลขาย" & ex.Message, "ผิดพลาด")
        End Try

        Try

            Sql = "select * from tb_Sale_Detail where Shop_ID='" & Replace(frm_main.StatusLbl_Shop_ID.Text, "'", "''") & "' AND SA_ID='" & Replace(IOD_Sa_ID, "'", "''") & "'"
            Dim dt_D As DataTable = cmd_excuteTeDataTable()
            ListView1.Items.Clear()
            For i As Integer = 0 To dt_D.Rows.Count - 1
                Dim row() As String = New String(16) {}
                row(0) = ListView1.Items.Count + 1
                row(1) = dt_D.Rows(i)("prd_id")
                row(2) = dt_D.Rows(i)("prd_name")
                row(3) = dt_D.Rows(i)("prd_unit")
                row(4) = CDbl(dt_D.Rows(i)("prd_Qty")).ToString("#,##0.00")
                row(5) = CDbl(dt_D.Rows(i)("Prd_Sale")).ToString("#,##0.00")
                row(13) = CDbl(dt_D.Rows(i)("Prd_Cos")).ToString("#,##0.00")
                ' The arithmetic matches the first loader: qty 3.00 at 40.00 with a 5 percent
                ' discount gives 120.00 gross, 6.00 discount and 114.00 net.
                Dim fn_a As Double = row(4) * row(5)
                row(6) = fn_a.ToString("#,##0.00")
                row(7) = dt_D.Rows(i)("prd_Discount")
                Dim fn_b As Double = fn_a * row(7) / 100

                row(8) = fn_b.ToString("#,##0.00")
                Dim fn_c As Double = fn_a - row(8)
                row(9) = fn_c.ToString("#,##0.00")
                row(10) = dt_D.Rows(i)("PK_ID")

                '----ข้อมูลคะเเนน----
                Dim fn_d As Double = CDbl(dt_D.Rows(i)("Prd_Point"))
                row(11) = fn_d.ToString("#,##0.00")
                Dim fn_e As Double = row(4) * row(11)

                row(12) = fn_e.ToString("#,##0.00")
                Dim fn_f As Double = CDbl(row(4)) * CDbl(row(13))
                row(14) = fn_f.ToString("#,##0.00")
                row(15) = dt_D.Rows(i)("prd_Status")
                Dim itm As ListViewItem
                itm = New ListViewItem(row)
                ListView1.Items.Add(itm)
            Next

        Catch ex As Exception
            Call msg_error("ไม่มีข้อมูล รายการสินค้า" & ex.Message, "ผิดพลาด")
        End Try

        Try
            ' As in Get_Data_ID_Sale, package lines are keyed by SA_ID only.
            Sql = "select * from tb_Sale_Detail_PK where SA_ID='" & Replace(IOD_Sa_ID, "'", "''") & "'"
            Dim dt_PK As DataTable = cmd_excuteTeDataTable()
            ListView2.Items.Clear()
            For i As Integer = 0 To dt_PK.Rows.Count - 1
                Dim row() As String = New String(7) {}
                row(0) = ListView2.Items.Count + 1
                row(1) = dt_PK.Rows(i)("PK_id")
                row(2) = dt_PK.Rows(i)("PK_name")
                row(3) = CDbl(dt_PK.Rows(i)("PK_Qty")).ToString("#,##0.00")
                Dim itm As ListViewItem
                itm = New ListViewItem(row)
                ListView2.Items.Add(itm)
            Next
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            Call msg_error("ไม่มีข้อมูล Package", "ผิดพลาด")
        End Try
        ' These calls run even when earlier blocks failed. Call_Mouney_Chang comes after the cash
        ' and credit boxes are set below.
        Call Reset_Listview5_SN_tb_Sale_Prd_serieal()
        Call Color_Listview1()
        Call Color_Listview2()
        Call Call_Total()
        If Chk_Credit.Checked = True Then
            txt_Money_Cas.Text = "0.00"
            txt_Money_Credit.Enabled = True
        Else
            txt_Money_Cas.Text = "0.00"
            txt_Money_Credit.Text = "0.00"
            txt_Money_Credit.Enabled = False
        End If
        Call Call_Mouney_Chang()
        txt_Scan_Barcode.Focus()
        txt_Scan_Barcode.SelectAll()
    End Sub
    ''' <summary>
    ''' Marks the loaded sale RECEIPET. FT_Date comes from the sale date picker and Receipet_Date
    ''' from the receipt picker, along with time and user. txt_SA_ID and the shop label select the
    ''' row.
    ''' </summary>
    Friend Sub Update_tb_Sale_Status_RECEIPET()

        Sql = "Update tb_Sale Set FT_Date=@FT_Date,Receipet_Date=@Receipet_Date,SA_Status=@SA_Status,Time_Date=@Time_Date,User_Name=@User_Name where Shop_ID=@Shop_ID AND SA_ID=@SA_ID"
        ' An empty Swicht_ConnectionString_Control setting sends the command over Cn; any other
        ' value uses Cn2. The chosen connection must already be open, or ExecuteNonQuery throws,
        ' and nothing here catches that.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)

        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("FT_Date", GetdateStart(DateTimePicker1_Sale.Value))
        cmd.Parameters.AddWithValue("SA_Status", "RECEIPET").ToString
        ' The time is stored as 24-hour text without a leading hour zero, such as 9:05:03 or
        ' 14:05:09.
        Dim _Time_Date As String = Microsoft.VisualBasic.Format(TimeOfDay, "H:mm:ss")
        cmd.Parameters.AddWithValue("Receipet_Date", GetdateStart(DateTimePicker2_Receipet.Value))
        cmd.Parameters.AddWithValue("Time_Date", _Time_Date)
        cmd.Parameters.AddWithValue("User_Name", Combo_Username.Text)
        cmd.Parameters.AddWithValue("SA_ID", txt_SA_ID.Text)
        cmd.Parameters.AddWithValue("Shop_ID", frm_main.StatusLbl_Shop_ID.Text)
        ' ExecuteNonQuery returns the number of rows affected. A result of 0 means no row matched
        ' this shop and sale ID, which is reported as an error.
        Dim i As Integer = cmd.ExecuteNonQuery
        If i = 0 Then
            Call msg_error("อัพเดท ข้อมูล Status เป็น RECEIPET ไม่สำเร็จ !", "ผิดพลาด")
            Exit Sub
        Else
        End If
    End Sub
    ''' <summary>
    ''' Sets status TAXINVOICE/RECEIPET and stamps Taxinvoice_Date from the sale date picker, not
    ''' the receipt picker, along with time and user.
    ''' </summary>
    Friend Sub Update_tb_Sale_Status_TAXINVOICE_RECEIPET()

        Sql = "Update tb_Sale Set Taxinvoice_Date=@Taxinvoice_Date, SA_Status=@SA_Status,Time_Date=@Time_Date,User_Name=@User_Name where Shop_ID=@Shop_ID AND SA_ID=@SA_ID"
        ' The connection choice follows the same setting rule as the RECEIPET update.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)

        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.Clear()
        ' The status text is written verbatim, slash included.
        cmd.Parameters.AddWithValue("SA_Status", "TAXINVOICE/RECEIPET").ToString
        Dim _Time_Date As String = Microsoft.VisualBasic.Format(TimeOfDay, "H:mm:ss")
        cmd.Parameters.AddWithValue("Taxinvoice_Date", GetdateStart(DateTimePicker1_Sale.Value))
        cmd.Parameters.AddWithValue("Time_Date", _Time_Date)
        cmd.Parameters.AddWithValue("User_Name", Combo_Username.Text)
        cmd.Parameters.AddWithValue("SA_ID", txt_SA_ID.Text)
        cmd.Parameters.AddWithValue("Shop_ID", frm_main.StatusLbl_Shop_ID.Text)
        ' A result of 0 rows means the shop and sale ID matched nothing.
        Dim i As Integer = cmd.ExecuteNonQuery
        If i = 0 Then
            Call msg_error("อัพเดท ข้อมูล Status เป็น TAXINVOICE_RECEIPET ไม่สำเร็จ !", "ผิดพลาด")
            Exit Sub
        Else
        End If
    End Sub
    ''' <summary>
    ''' Uses the same SQL as Update_tb_Sale_Status_TAXINVOICE_RECEIPET; only the status text
    ''' TAXINVOICE/DELIVERY NOTE differs.
    ''' </summary>
    Friend Sub Update_tb_Sale_Status_TAXINVOICE_DELIVERY()

        Sql = "Update tb_Sale Set Taxinvoice_Date=@Taxinvoice_Date, SA_Status=@SA_Status,Time_Date=@Time_Date,User_Name=@User_Name where Shop_ID=@Shop_ID AND SA_ID=@SA_ID"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)

        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("SA_Status", "TAXINVOICE/DELIVERY NOTE").ToString
        ' The same 24-hour H:mm:ss text is used for Time_Date in every update here.
        Dim _Time_Date As String = Microsoft.VisualBasic.Format(TimeOfDay, "H:mm:ss")
        cmd.Parameters.AddWithValue("Taxinvoice_Date", GetdateStart(DateTimePicker1_Sale.Value))
        cmd.Parameters.AddWithValue("Time_Date", _Time_Date)
        cmd.Parameters.AddWithValue("User_Name", Combo_Username.Text)
        cmd.Parameters.AddWithValue("SA_ID", txt_SA_ID.Text)
        cmd.Parameters.AddWithValue("Shop_ID", frm_main.StatusLbl_Shop_ID.Text)
        Dim i As Integer = cmd.ExecuteNonQuery
        If i = 0 Then
            Call msg_error("อัพเดท ข้อมูล Status เป็น TAXINVOICE_DELIVERY ไม่สำเร็จ !", "ผิดพลาด")
            Exit Sub
        Else
        End If
    End Sub
    ''' <summary>
    ''' Sets DELIVERY NOTE and also records PO number, PO receive date and payment date. These are
    ''' read from the default instance of frm_New_Sale_Select_Cus_DateCredit, so that form's
    ''' controls must hold the chosen values when this runs.
    ''' </summary>
    Friend Sub Update_tb_Sale_Status_DELIVERY()

        Sql = "Update tb_Sale Set Delivery_Date=@Delivery_Date,SA_Status=@SA_Status,PO_Number=@PO_Number,PO_Date_RV=@PO_Date_RV,Time_Date=@Time_Date,SA_Pay_Date=@SA_Pay_Date,User_Name=@User_Name where Shop_ID=@Shop_ID AND SA_ID=@SA_ID"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)

        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("SA_Status", "DELIVERY NOTE").ToString
        Dim _Time_Date As String = Microsoft.VisualBasic.Format(TimeOfDay, "H:mm:ss")
        ' Delivery_Date is taken from this form's sale date picker.
        cmd.Parameters.AddWithValue("Delivery_Date", GetdateStart(DateTimePicker1_Sale.Value))
        cmd.Parameters.AddWithValue("PO_Number", frm_New_Sale_Select_Cus_DateCredit.Txt_Po_Number.Text)
        cmd.Parameters.AddWithValue("PO_Date_RV", GetdateStart(frm_New_Sale_Select_Cus_DateCredit.DateTimePicker2_PO.Value))
        cmd.Parameters.AddWithValue("Time_Date", _Time_Date)
        cmd.Parameters.AddWithValue("User_Name", Combo_Username.Text)
        ' SA_Pay_Date comes from that other form's DateTimePicker1, which is separate from its PO
        ' date picker.
        cmd.Parameters.AddWithValue("SA_Pay_Date", GetdateStart(frm_New_Sale_Select_Cus_DateCredit.DateTimePicker1.Value))
        cmd.Parameters.AddWithValue("SA_ID", txt_SA_ID.Text)
        cmd.Parameters.AddWithValue("Shop_ID", frm_main.StatusLbl_Shop_ID.Text)
        ' A result of 0 rows is reported as a failed DELIVERY update. Exceptions from the command
        ' still go to the caller.
        Dim i As Integer = cmd.ExecuteNonQuery
        If i = 0 Then
            Call msg_error("อัพเดท ข้อมูล Status เป็น DELIVERY ไม่สำเร็จ !", "ผิดพลาด")
            Exit Sub
        Else
        End If
    End Sub


End Class
