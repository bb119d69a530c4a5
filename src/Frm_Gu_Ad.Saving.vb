' Saves a guarantee contract from this form to TB_Gumoney, along with one TB_Gumoney_Sub row per
' schedule line in DataGridView1, and prints the contract through a Telerik report. Insert_into
' and Update_Table write the header row and then call inser_TB_Gumoney_Sub, which replaces the
' schedule rows. That method reports success back through the Gumoney_Sub_Saved field, so each
' caller checks the field before showing its success message. All database work goes through the
' shared M_cd module, whose Sql and cmd members are overwritten by each step. A connection-string
' setting chooses between the Cn and Cn2 connections, and between Cn_Report and Cn_Report2 for the
' report. Key handlers limit what can be typed and rerun Calculator whenever the discount or net
' price changes.
Imports System.Data.SqlClient
Imports ElvoVio._0._0.M_gn

Partial Public Class Frm_Gu_Ad
    Inherits DevExpress.XtraEditors.XtraForm

#Region "SQL Function"
    ''' <summary>
    ''' Shared result flag for inser_TB_Gumoney_Sub. It is reset to False at the start of each call
    ''' and set to True only after every grid row has been inserted without an exception, so a
    ''' caller that reads it straight after the call knows whether the schedule was saved.
    ''' </summary>
    Private Gumoney_Sub_Saved As Boolean

    ''' <summary>
    ''' Inserts a new contract header. If no row is affected it warns and stops. Otherwise it writes
    ''' the schedule rows and shows success only when the schedule step set Gumoney_Sub_Saved. It
    ''' then refreshes Frm_Gu_List when that form is open.
    ''' </summary>
    Private Sub Insert_into()

        Cursor.Current = Cursors.WaitCursor

        M_cd.connect()

        M_cd.Sql = "insert into TB_Gumoney (RowsID,GF_ID,GF_AddID,GF_Date,GF_Date2,GF_Bath_Day,GF_CusID,GF_SaleID,GF_SaleID2,GF_SaleID3,GF_Product,GF_Prd_Detail,GF_Type_Pay,GF_PriceS_Net,GF_Type_Cycle,GF_Amount_Day,GF_Cycle,GF_Price_Cycle,UserName,GF_TypeDok,GF_DokPersen,Shop_ID,GF_Channel,GF_SlipID) values(@RowsID,@GF_ID,@GF_AddID,@GF_Date,@GF_Date2,@GF_Bath_Day,@GF_CusID, @GF_SaleID,@GF_SaleID2,@GF_SaleID3,@GF_Product,@GF_Prd_Detail,@GF_Type_Pay,@GF_PriceS_Net,@GF_Type_Cycle,@GF_Amount_Day,@GF_Cycle,@GF_Price_Cycle,@UserName,@GF_TypeDok,@GF_DokPersen,@Shop_ID,@GF_Channel,@GF_SlipID)"

        ' An empty connection-string setting selects M_cd.Cn, and any other value selects
        ' M_cd.Cn2. The same test is repeated for every command and for the report data source.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If

        M_cd.cmd.Parameters.Clear()

        M_cd.cmd.Parameters.AddWithValue("RowsID", RowsID)
        M_cd.cmd.Parameters.AddWithValue("GF_ID", Txt_Bil_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("GF_AddID", Txt_Add_ID.Text)
        ' Both dates go through GetdateStart before they are stored. The schedule dates below are
        ' converted the same way.
        M_cd.cmd.Parameters.AddWithValue("GF_Date", GetdateStart(DateTimePicker1.Value))
        M_cd.cmd.Parameters.AddWithValue("GF_Date2", GetdateStart(DateTimePicker2.Value))
        M_cd.cmd.Parameters.AddWithValue("GF_Bath_Day", Txt_Bath_Day.Text)
        M_cd.cmd.Parameters.AddWithValue("GF_CusID", Txt_Cus_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("GF_SaleID", Txt_EM_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("GF_SaleID2", Txt_EM_ID2.Text)
        M_cd.cmd.Parameters.AddWithValue("GF_SaleID3", Txt_EM_ID3.Text)
        M_cd.cmd.Parameters.AddWithValue("GF_Product", Txt_Product_Name.Text)
        M_cd.cmd.Parameters.AddWithValue("GF_Prd_Detail", Txt_Product_Detail.Text)
        M_cd.cmd.Parameters.AddWithValue("GF_Type_Pay", Combo_Type_Pay.Text)
        ' CDbl on the text boxes throws on empty or non-numeric text. That exception is not caught
        ' here, so the insert is never attempted.
        M_cd.cmd.Parameters.AddWithValue("GF_PriceS_Net", CDbl(Txt_PriceS_Net.Text))
        M_cd.cmd.Parameters.AddWithValue("GF_Type_Cycle", ComboBo1_Type_Cycle.Text)
        ' The stored day count depends on the cycle type. The first option takes the user's value
        ' from Combo3_Amout_Day, the second fixes it at "30", and the third at "365". Any other
        ' cycle text adds no GF_Amount_Day parameter, although the SQL still names one.
        If ComboBo1_Type_Cycle.Text = "รายวัน" Then
            M_cd.cmd.Parameters.AddWithValue("GF_Amount_Day", Combo3_Amout_Day.Text)
        ElseIf ComboBo1_Type_Cycle.Text = "รายเดือน" Then
            M_cd.cmd.Parameters.AddWithValue("GF_Amount_Day", "30")
        ElseIf ComboBo1_Type_Cycle.Text = "รายปี" Then
            M_cd.cmd.Parameters.AddWithValue("GF_Amount_Day", "365")
        End If
        M_cd.cmd.Parameters.AddWithValue("GF_Cycle", CDbl(ComboBox2_Cycle.Text))
        M_cd.cmd.Parameters.AddWithValue("GF_Price_Cycle", CDbl(Txt_Price_Cycle.Text))
        M_cd.cmd.Parameters.AddWithValue("UserName", Frm_main.Lbl_User_Ful_Name.Text)
        M_cd.cmd.Parameters.AddWithValue("GF_TypeDok", Combo_Type_Dok.Text)
        M_cd.cmd.Parameters.AddWithValue("GF_DokPersen", Combo_Dok_Persen.Text)
        M_cd.cmd.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)
        M_cd.cmd.Parameters.AddWithValue("GF_Channel", Combo_Channel.Text)
        M_cd.cmd.Parameters.AddWithValue("GF_SlipID", Txt_Slip_Bilid.Text)

        ' ExecuteNonQuery returns the number of rows inserted. Zero means the header was not
        ' written, so the schedule must not be written either.
        Dim dr As Integer = M_cd.cmd.ExecuteNonQuery
        If dr = 0 Then
            M_cd.msg_confirm("เพิ่มข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Exit Sub
        Else
            inser_TB_Gumoney_Sub()
            ' Returns without the success message or the list refresh when the schedule insert
            ' failed. inser_TB_Gumoney_Sub has already shown its own error by then.
            If Not Gumoney_Sub_Saved Then Exit Sub
            M_cd.msg_ok("ดำเนินการ สำเร็จ", "สำเร็จ")
            If Frm_Gu_List.Visible Then
                Frm_Gu_List.Search_Data()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Updates the existing header matched by GF_ID and Shop_ID, and then rewrites its schedule.
    ''' GF_ID and Shop_ID appear only in the WHERE clause, so they cannot be changed this way.
    ''' Returns False when no row matched or when the schedule step failed, and True only after the
    ''' success message.
    ''' </summary>
    Private Function Update_Table() As Boolean

        Cursor.Current = Cursors.WaitCursor

        M_cd.connect()

        M_cd.Sql = "Update TB_Gumoney SET GF_AddID=@GF_AddID,GF_Date=@GF_Date,GF_Date2=@GF_Date2,GF_Bath_Day=@GF_Bath_Day,GF_CusID=@GF_CusID,GF_SaleID=@GF_SaleID,GF_SaleID2=@GF_SaleID2,GF_SaleID3=@GF_SaleID3,GF_Product=@GF_Product,GF_Prd_Detail=@GF_Prd_Detail,GF_Type_Pay=@GF_Type_Pay,GF_PriceS_Net=@GF_PriceS_Net,GF_Type_Cycle=@GF_Type_Cycle,GF_Amount_Day=@GF_Amount_Day,GF_Cycle=@GF_Cycle,GF_Price_Cycle=@GF_Price_Cycle,UserName=@UserName,GF_TypeDok=@GF_TypeDok,GF_DokPersen=@GF_DokPersen,GF_Channel=@GF_Channel,GF_SlipID=@GF_SlipID Where GF_ID=@GF_ID And Shop_ID=@Shop_ID"

        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If

        M_cd.cmd.Parameters.Clear()

        ' GF_ID is bound only to select the row. If the bill number text was edited, no row
        ' matches and the update reports failure.
        M_cd.cmd.Parameters.AddWithValue("GF_ID", Txt_Bil_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("GF_AddID", Txt_Add_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("GF_Date", GetdateStart(DateTimePicker1.Value))
        M_cd.cmd.Parameters.AddWithValue("GF_Date2", GetdateStart(DateTimePicker2.Value))
        M_cd.cmd.Parameters.AddWithValue("GF_Bath_Day", Txt_Bath_Day.Text)
        M_cd.cmd.Parameters.AddWithValue("GF_CusID", Txt_Cus_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("GF_SaleID", Txt_EM_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("GF_SaleID2", Txt_EM_ID2.Text)
        M_cd.cmd.Parameters.AddWithValue("GF_SaleID3", Txt_EM_ID3.Text)
        M_cd.cmd.Parameters.AddWithValue("GF_Product", Txt_Product_Name.Text)
        M_cd.cmd.Parameters.AddWithValue("GF_Prd_Detail", Txt_Product_Detail.Text)
        M_cd.cmd.Parameters.AddWithValue("GF_Type_Pay", Combo_Type_Pay.Text)
        M_cd.cmd.Parameters.AddWithValue("GF_Type_Cycle", ComboBo1_Type_Cycle.Text)
        ' Same day-count rule as the insert: the user's value for the first cycle type, "30" for
        ' the second, and "365" for the third.
        If ComboBo1_Type_Cycle.Text = "รายวัน" Then
            M_cd.cmd.Parameters.AddWithValue("GF_Amount_Day", Combo3_Amout_Day.Text)
        ElseIf ComboBo1_Type_Cycle.Text = "รายเดือน" Then
            M_cd.cmd.Parameters.AddWithValue("GF_Amount_Day", "30")
        ElseIf ComboBo1_Type_Cycle.Text = "รายปี" Then
            M_cd.cmd.Parameters.AddWithValue("GF_Amount_Day", "365")
        End If
        M_cd.cmd.Parameters.AddWithValue("GF_PriceS_Net", CDbl(Txt_PriceS_Net.Text))
        M_cd.cmd.Parameters.AddWithValue("GF_Cycle", CDbl(ComboBox2_Cycle.Text))
        M_cd.cmd.Parameters.AddWithValue("GF_Price_Cycle", CDbl(Txt_Price_Cycle.Text))
        M_cd.cmd.Parameters.AddWithValue("UserName", Frm_main.Lbl_User_Ful_Name.Text)
        M_cd.cmd.Parameters.AddWithValue("GF_TypeDok", Combo_Type_Dok.Text)
        M_cd.cmd.Parameters.AddWithValue("GF_DokPersen", Combo_Dok_Persen.Text)
        M_cd.cmd.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)
        M_cd.cmd.Parameters.AddWithValue("GF_Channel", Combo_Channel.Text)
        M_cd.cmd.Parameters.AddWithValue("GF_SlipID", Txt_Slip_Bilid.Text)

        Dim dr As Integer = M_cd.cmd.ExecuteNonQuery
        If dr = 0 Then
            M_cd.msg_confirm("แก้ใขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Return False
        Else
            ' The schedule is deleted and written again in full on every update, so edited grid
            ' rows replace the stored ones instead of being merged with them.
            inser_TB_Gumoney_Sub()
            If Not Gumoney_Sub_Saved Then Return False
            M_cd.msg_ok("แก้ใขข้อมูล สำเร็จ", "สำเร็จ")
        End If
        Return True
    End Function

#End Region

#Region "Clear Funtion"
    ''' <summary>
    ''' Resets the entry fields for a new contract. Money fields go back to "0.00", the schedule
    ''' grid is emptied, and cycle reset is allowed again. genarate_ID_Auto is called before the
    ''' save button is set back to its save state. Txt_Bil_ID is not blanked here.
    ''' </summary>
    Private Sub Clear_TextBox()

        Txt_Add_ID.Text = ""
        Txt_Cus_ID.Text = ""
        Txt_EM_ID.Text = ""
        Txt_EM_Name.Text = ""
        Txt_EM_ID2.Text = ""
        Txt_EM_Name2.Text = ""
        Txt_EM_ID3.Text = ""
        Txt_EM_Name3.Text = ""
        Txt_Product_Name.Text = ""
        Txt_Product_Detail.Text = ""
        Txt_PriceS_Net.Text = "0.00"
        Combo_Dok_Persen.Text = "0.00"
        Txt_Add_Name.Text = ""
        Txt_Cus_Name.Text = ""
        Txt_Bath_Day.Text = "0.00"
        DataGridView1.Rows.Clear()
        Btn_Reset_Cycle.Enabled = True

        genarate_ID_Auto()
        btn_Save.Text = "บันทึกข้อมูล"
        btn_Save.ForeColor = Color.Blue
        btn_Save.Enabled = True

        ' The integer 1 is converted to the text "1". Because the cycle type is set to the second
        ' option, the next save stores a day count of "30" unless the user changes it.
        Combo3_Amout_Day.Text = 1
        ComboBo1_Type_Cycle.Text = "รายเดือน"
        Txt_Slip_Bilid.Text = ""

    End Sub
#End Region

#Region "inser_TB_Gumoney_Sub"

    ''' <summary>
    ''' Rewrites every schedule row for the current bill and shop. It deletes any stored rows first
    ''' and then inserts one row for each grid line. On full success it sets Gumoney_Sub_Saved and
    ''' continues to Sen_insert_to_TB_BOOK_Sub.
    ''' </summary>
    Private Sub inser_TB_Gumoney_Sub()

        Cursor.Current = Cursors.WaitCursor
        Gumoney_Sub_Saved = False

        ' Shop and bill values are concatenated into the SQL with single quotes doubled. For
        ' example, a bill text of A'1 becomes 'A''1' inside the literal.
        M_cd.Sql = "select count (*) from TB_Gumoney_Sub Where Shop_ID='" & Replace(Frm_main.Lbl_ShopID.Text, "'", "''") & "' AND GFS_ID='" & Replace(Txt_Bil_ID.Text, "'", "''") & "'"
        If M_cd.cmd_excuteScalar > 0 Then
            ' Errors from the delete are reported, and the inserts below are skipped.
            Try
                M_cd.Sql = "delete from TB_Gumoney_Sub Where Shop_ID='" & Replace(Frm_main.Lbl_ShopID.Text, "'", "''") & "' AND GFS_ID='" & Replace(Txt_Bil_ID.Text, "'", "''") & "'"
                Dim dr As Integer = M_cd.cmd_excuteNonquery
                ' A result of -1 leaves the method with Gumoney_Sub_Saved still False, so the
                ' caller stops before its success message.
                If dr = -1 Then Exit Sub

            Catch ex As Exception

            End Try

        End If

        ' Any exception in this loop shows the message and leaves the flag False. Examples are a
        ' non-numeric cell, a cell that cannot convert to a date, and a database error. Rows
        ' inserted earlier in the loop are not removed here.
        Try
            M_cd.connect()
            ' The grid columns map to fields by index: 1 cycle number, 2 cycle date, 3 price, 5
            ' discount, 6 principal cut, 7 cycle price, 8 net, and 9 status. Rows whose cell 4
            ' holds the marker text are skipped and not stored.
            For i = 0 To DataGridView1.Rows.Count - 1
                Dim itF1 As String = DataGridView1.Rows(i).Cells(4).Value
                If itF1 <> "ยอดรวม" Then
                    Dim itF2 As String = DataGridView1.Rows(i).Cells(9).Value

                    M_cd.Sql = "Insert into TB_Gumoney_Sub(GFS_ID,GFS_Cycle,GFS_CycleDate,GFS_PriceS,GFS_PriceCycle,GFS_PriceS_Net,GFS_Status,GFS_DokPersen,GFS_Dok,GFS_CutTon,Shop_ID) Values (@GFS_ID,@GFS_Cycle,@GFS_CycleDate,@GFS_PriceS,@GFS_PriceCycle,@GFS_PriceS_Net,@GFS_Status,@GFS_DokPersen,@GFS_Dok,@GFS_CutTon,@Shop_ID)"
                    ' A new SqlCommand is built for each row, so the parameters of one row never
                    ' carry over to the next.
                    If My.Settings.Swicht_ConnectionString_Control = "" Then
                        M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
                    Else
                        M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
                    End If
                    M_cd.cmd.Parameters.Clear()
                    M_cd.cmd.Parameters.AddWithValue("GFS_ID", Txt_Bil_ID.Text)
                    M_cd.cmd.Parameters.AddWithValue("GFS_Cycle", CDbl(DataGridView1.Rows(i).Cells(1).Value))
                    Dim CycleDate As Date = DataGridView1.Rows(i).Cells(2).Value
                    M_cd.cmd.Parameters.AddWithValue("GFS_CycleDate", GetdateStart(CycleDate))
                    M_cd.cmd.Parameters.AddWithValue("GFS_PriceS", CDbl(DataGridView1.Rows(i).Cells(3).Value))
                    M_cd.cmd.Parameters.AddWithValue("GFS_PriceCycle", CDbl(DataGridView1.Rows(i).Cells(7).Value))
                    M_cd.cmd.Parameters.AddWithValue("GFS_PriceS_Net", CDbl(DataGridView1.Rows(i).Cells(8).Value))
                    M_cd.cmd.Parameters.AddWithValue("GFS_Status", itF2)
                    ' The discount percentage comes from the form, not the grid, so every schedule
                    ' row of the bill gets the same value.
                    M_cd.cmd.Parameters.AddWithValue("GFS_DokPersen", CDbl(Combo_Dok_Persen.Text))
                    M_cd.cmd.Parameters.AddWithValue("GFS_Dok", CDbl(DataGridView1.Rows(i).Cells(5).Value))
                    M_cd.cmd.Parameters.AddWithValue("GFS_CutTon", CDbl(DataGridView1.Rows(i).Cells(6).Value))
                    M_cd.cmd.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)

                    Dim id As Integer = M_cd.cmd.ExecuteNonQuery
                    If id = 0 Then
                    Else
                    End If

                End If
            Next
        Catch ex As Exception
            MessageBox.Show("เกิดความผิดพลาด Insert into TB_Gumoney_Sub =>" & ex.Message)
            Exit Sub
        End Try

        Gumoney_Sub_Saved = True
        ' Called only after every row was inserted, and only after the flag is set, so a failure
        ' inside it does not undo the flag the callers read.
        Sen_insert_to_TB_BOOK_Sub()

    End Sub


#End Region

#Region "Print Function"

    ''' <summary>
    ''' Builds the contract printout from three queries. Header fields come from the contract joined
    ''' to its customer, three salespeople and address. Two price fields come from the schedule
    ''' rows. The report's own data source lists the schedule lines. The preview form is shown
    ''' modally.
    ''' </summary>
    Private Sub Print_Preview_Guarantee_Ful()

        Dim frm As frm_Repot_Print_Preview = My.Forms.frm_Repot_Print_Preview
        Cursor.Current = Cursors.WaitCursor

        ' Every join is an inner join. If the customer, any of the three employee IDs or the
        ' address ID has no match, the query returns no rows and dt.Rows(0) below throws.
        Dim report As New Print_Preview_Gu_M
        ' Format with culture 'TH' renders Thai month names. Ages count full years, one less
        ' while this year's birthday is still ahead.
        M_cd.Sql = String.Format("select * , Format(GF_Date,'dd MMMM yyyy','TH')as GF_DateTH, " &
                                 "DATEDIFF(YEAR, TEM.EM_Birthday , GETDATE()) - CASE WHEN DATEADD(YEAR, DATEDIFF(YEAR, TEM.EM_Birthday , GETDATE()), TEM.EM_Birthday) > GETDATE() THEN 1 ELSE 0 END AS EM_Ege, DATEDIFF(YEAR, TCS.CS_Birthday , GETDATE()) - CASE WHEN DATEADD(YEAR, DATEDIFF(YEAR, TCS.CS_Birthday , GETDATE()), TCS.CS_Birthday) > GETDATE() THEN 1 ELSE 0 END AS CS_Ege, " &
                                 "(TEM2.EM_ID)as EM_ID2 , (TEM2.EM_Name)as EM_Name2, (TEM3.EM_Name)as EM_Name3 " &
                                 "from TB_Gumoney TGUR " &
                                 "inner join TB_Customer TCS ON TGUR.GF_CusID=TCS.CS_ID " &
                                 "inner join TB_Emproyee TEM ON TGUR.GF_SaleID=TEM.EM_ID " &
                                 "inner join TB_Emproyee TEM2 ON TGUR.GF_SaleID2=TEM2.EM_ID " &
                                 "inner join TB_Emproyee TEM3 ON TGUR.GF_SaleID3=TEM3.EM_ID " &
                                 "inner join TB_AddPurchase TAdd ON TGUR.GF_AddID=TAdd.AD_ID " &
                                 "Where TGUR.Shop_ID='" & Replace(Frm_main.Lbl_ShopID.Text, "'", "''") & "' AND TGUR.GF_ID='" & Replace(Txt_Bil_ID.Text, "'", "''") & "'")
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable

        ' Each value is prefixed with a space before it is placed in its report field.
        report.T1_ID.Value = " " & dt.Rows(0)("GF_ID").ToString
        ' The purchase address is joined into one line. Its seven parts and postcode are separated
        ' by fixed Thai labels.
        report.T2_Add.Value = " " & dt.Rows(0)("AD_ad1").ToString & " หมู่ที่ " & dt.Rows(0)("AD_ad2").ToString & " ซอย " & dt.Rows(0)("AD_ad3").ToString & " ถนน " & dt.Rows(0)("AD_ad4").ToString & " ตำบล " & dt.Rows(0)("AD_ad5").ToString & " อำเภอ " & dt.Rows(0)("AD_ad6").ToString & " จังหวัด " & dt.Rows(0)("AD_ad7").ToString & " " & dt.Rows(0)("AD_Post_ID").ToString
        report.T3_Date.Value = " " & dt.Rows(0)("GF_DateTH").ToString
        report.T4.Value = " " & dt.Rows(0)("CS_Name").ToString
        report.T5.Value = " " & dt.Rows(0)("CS_Ege").ToString
        report.T6.Value = " " & dt.Rows(0)("CS_ad1").ToString ' บ้านเลขที่
        report.T7.Value = " " & dt.Rows(0)("CS_ad2").ToString 'หมู่ที่
        report.T8.Value = " " & dt.Rows(0)("CS_ad3").ToString
        report.T9.Value = " " & dt.Rows(0)("CS_ad4").ToString
        report.T10.Value = " " & dt.Rows(0)("CS_ad5").ToString
        report.T11.Value = " " & dt.Rows(0)("CS_ad6").ToString
        report.T12.Value = " " & dt.Rows(0)("CS_ad7").ToString
        report.T13.Value = " " & dt.Rows(0)("EM_Name").ToString
        report.T14.Value = " " & dt.Rows(0)("EM_Ege").ToString
        report.T15.Value = " " & dt.Rows(0)("EM_ad1").ToString ' บ้านเลขที่
        report.T16.Value = " " & dt.Rows(0)("EM_ad2").ToString ' หมู่ที่
        report.T17.Value = " " & dt.Rows(0)("EM_ad3").ToString
        report.T18.Value = " " & dt.Rows(0)("EM_ad4").ToString
        report.T19.Value = " " & dt.Rows(0)("EM_ad5").ToString
        report.T20.Value = " " & dt.Rows(0)("EM_ad6").ToString
        report.T21.Value = " " & dt.Rows(0)("EM_ad7").ToString
        ' The net price is formatted with thousands separators and two decimals, so 12345.5 prints
        ' as "12,345.50". The next lines send the same number to MoneyExt.NumberToThaiWord and
        ' wrap the words in parentheses.
        report.T22.Value = " " & CDbl(dt.Rows(0)("GF_PriceS_Net")).ToString("#,##0.00") & ""
        Dim Mn As New MoneyExt
        Dim MntH As String = "( " & Mn.NumberToThaiWord(CDbl(dt.Rows(0)("GF_PriceS_Net").ToString)) & " )"
        report.T23.Value = " " & MntH & ""
        report.T24.Value = " " & dt.Rows(0)("GF_DokPersen").ToString

        ' Schedule rows are sorted newest first. Row 0 therefore gives the latest cycle date, and
        ' row 1 gives the cycle price of the second-latest row.
        M_cd.Sql = String.Format("select Format(GFS_CycleDate,'dd MMMM yyyy','TH')as GFS_CycleDateTH, GFS_PriceCycle " &
                                 "From TB_Gumoney_Sub " &
                                 "Where Shop_ID='" & Replace(Frm_main.Lbl_ShopID.Text, "'", "''") & "' AND GFS_ID='" & Replace(Txt_Bil_ID.Text, "'", "''") & "' " &
                                 "Order By GFS_CycleDate DESC ")
        Dim dts As DataTable = M_cd.cmd_excuteTeDataTable

        report.T25.Value = " " & dts.Rows(0)("GFS_CycleDateTH").ToString ' วันที่ ดอกเบี้ยงวดสุดท้าย
        ' dts.Rows(1) throws when the bill has fewer than two schedule rows.
        report.T26.Value = " " & CDbl(dts.Rows(1)("GFS_PriceCycle")).ToString("#,##0.00")
        Dim MnS As New MoneyExt
        Dim MntS As String = "( " & Mn.NumberToThaiWord(CDbl(dts.Rows(1)("GFS_PriceCycle").ToString)) & " )"
        report.T27.Value = " " & MntS ' ราคา

        report.T28.Value = " ( " & dt.Rows(0)("GF_Product").ToString & " )"
        report.T29.Value = "  " & dt.Rows(0)("GF_Prd_Detail").ToString & " "
        report.T30.Value = " ( " & dt.Rows(0)("CS_Name").ToString & " )"
        report.T30_2.Value = " " & dt.Rows(0)("CS_Phone").ToString & ""
        report.T31.Value = " " & dt.Rows(0)("EM_Name").ToString & ""
        report.T32.Value = " ( " & dt.Rows(0)("EM_Name2").ToString & " )"
        report.T33.Value = " ( " & dt.Rows(0)("EM_Name3").ToString & " )"
        report.T34.Value = "อ้างอิงสัญญาเลขที่  " & dt.Rows(0)("GF_ID").ToString


        ' Selects the contract joined to all its schedule rows, oldest cycle date first, with a
        ' short month-name format. The report runs this query itself through the data source
        ' below, not through M_cd.
        M_cd.Sql = String.Format("select * , Format(TGURS.GFS_CycleDate,'dd MMM yyyy','TH')as GFS_CycleDateTH " &
                                 "from TB_Gumoney TGUR " &
                                 "inner join TB_Gumoney_Sub TGURS ON TGUR.GF_ID=TGURS.GFS_ID " &
                                 "Where TGUR.Shop_ID='" & Replace(Frm_main.Lbl_ShopID.Text, "'", "''") & "' AND TGUR.GF_ID='" & Replace(Txt_Bil_ID.Text, "'", "''") & "' ORDER BY TGURS.GFS_CycleDate ASC")
        Dim objDataSource As New Telerik.Reporting.SqlDataSource()
        ' The report connection follows the same setting as the commands, so the printout reads
        ' from the database the rows were saved to.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            objDataSource.ConnectionString = M_cd.Cn_Report
            objDataSource.SelectCommand = M_cd.Sql
        Else
            objDataSource.ConnectionString = M_cd.Cn_Report2
            objDataSource.SelectCommand = M_cd.Sql
        End If
        report.DataSource = objDataSource
        frm.ReportViewer_PrintPreview.ReportSource = report
        frm.ReportViewer_PrintPreview.RefreshReport()
        ' ShowDialog blocks until the preview closes. frm is the My.Forms default instance, so
        ' clearing the local variable only drops this reference.
        frm.ShowDialog()
        frm = Nothing
    End Sub

#End Region


#Region "Event Controll"

    Private Sub Txt_Product_Name_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Product_Name.KeyPress
        ' Marking Enter as handled stops the control from processing it further.
        If e.KeyChar = Chr(13) Then 'ถ้าพิมพ์ Enter จะไม่มี เสียง ติ๊ดๆ
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Enter moves focus to Btn_Reset_Cycle. Other keys are limited to digits 0 to 9, backspace (8)
    ''' and the period (46), so the cycle count can be typed as a decimal. Enter never reaches the
    ''' later code 13 test because it returns first.
    ''' </summary>
    Private Sub ComboBox2_Cycle_Persen_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ComboBox2_Cycle.KeyPress

        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Btn_Reset_Cycle.Focus()
            Exit Sub
        End If

        Dim A As Integer = Asc(e.KeyChar) '65 - 90   97 - 122   48  - 57
        If (A >= 48 And A <= 57) Then ' 0 - 9
            e.Handled = False
        ElseIf A = 8 Or A = 13 Or A = 46 Then
            e.Handled = False
        Else
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Every keystroke is swallowed, so this combo can only be changed by picking from its list.
    ''' </summary>
    Private Sub Combo_Type_Dok_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Combo_Type_Dok.KeyPress
        e.Handled = True
    End Sub

    Private Sub Combo_Type_Dok_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Type_Dok.SelectedIndexChanged
        ' Changing the discount type reruns Calculator so the schedule figures follow the new
        ' type.
        Calculator()
    End Sub

    ''' <summary>
    ''' Same filter as the cycle box: Enter jumps to Btn_Reset_Cycle, and only digits, backspace and
    ''' the period get through. This keeps the text convertible by CDbl when the schedule is saved.
    ''' </summary>
    Private Sub Combo_Dok_Persen_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Combo_Dok_Persen.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Btn_Reset_Cycle.Focus()
            Exit Sub
        End If

        Dim A As Integer = Asc(e.KeyChar) '65 - 90   97 - 122   48  - 57
        If (A >= 48 And A <= 57) Then ' 0 - 9
            e.Handled = False
        ElseIf A = 8 Or A = 13 Or A = 46 Then
            e.Handled = False
        Else
            e.Handled = True
        End If

    End Sub

    Private Sub Combo_Dok_Persen_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Dok_Persen.SelectedIndexChanged
        ' Both this handler and the TextChanged handler below call Calculator. Picking an item
        ' from the list can raise both events, so Calculator may run twice for one change.
        Calculator()
    End Sub

    Private Sub Combo_Dok_Persen_TextChanged(sender As Object, e As EventArgs) Handles Combo_Dok_Persen.TextChanged
        ' Recalculates on every typed character, so the schedule tracks the percentage while it is
        ' being entered.
        Calculator()
    End Sub

    ''' <summary>
    ''' Enter recalculates and then moves focus away. Moving focus raises Leave on this box, so
    ''' Calculator runs a second time in that path.
    ''' </summary>
    Private Sub Txt_PriceS_Net_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_PriceS_Net.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Calculator()
            Btn_Reset_Cycle.Focus()
            Exit Sub

        End If
    End Sub

    Private Sub Txt_PriceS_Net_Leave(sender As Object, e As EventArgs) Handles Txt_PriceS_Net.Leave
        ' Recalculates when focus leaves by any route, such as Tab or a mouse click, so the net
        ' price cannot be changed without the figures being refreshed.
        Calculator()
    End Sub

    Private Sub Txt_Bath_Day_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_Bath_Day.ButtonClick
        ' Opens Frm_Gu_IF_Dok modally from the button on the per-day amount field. Its default
        ' instance is used, so repeated clicks reuse the same form.
        Frm_Gu_IF_Dok.ShowDialog()
    End Sub

#End Region

End Class
