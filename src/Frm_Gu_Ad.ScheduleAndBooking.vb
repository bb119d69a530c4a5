' Loads a loan contract's installment schedule into a grid with a totals row, shows a day-count
' picker for one cycle type, posts a contract summary through Line_Message_Post_ShopToken, and
' records the loan payout as a ledger entry in TB_Book_Bank_Sub. Every query is placed in the
' shared sql field and then run by cmd_excuteTeDataTable or cmd_excuteScalar. Writes call
' connect() and pick Cn or Cn2 depending on whether My.Settings.Swicht_ConnectionString_Control is
' empty. All methods key on Frm_main.Lbl_ShopID and Txt_Bil_ID, so both must hold the current shop
' and contract before any of them runs.
Partial Public Class Frm_Gu_Ad
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Clears and refills DataGridView1 from TB_Gumoney_Sub for the current shop and contract, one
    ''' row per installment, then appends a totals row.
    ''' </summary>
    Friend Sub Reset_Datgridview1()
        ' Single quotes are doubled so the embedded text stays inside the SQL literal. The date is
        ' also formatted in SQL Server with the 'TH' culture for display. String.Format has no
        ' placeholders here, so it returns the text unchanged.
        sql = String.Format("select Format(GFS_CycleDate,'dd MMM yyyy','TH')as GFS_CycleDateTH, * from TB_Gumoney_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND GFS_ID='" & Txt_Bil_ID.Text.Replace("'", "''") & "' Order By GFS_CycleDate ASC")
        Dim dt As DataTable = cmd_excuteTeDataTable()
        With DataGridView1
            .Rows.Clear()
            For a As Integer = 0 To dt.Rows.Count - 1
                .Rows.Add(1)
                .Font = New Font("Tahoma", 11, FontStyle.Regular)
                .Rows(a).Height = 25
                ' Column 0 is a 1-based running number, not a database value.
                .Rows(a).Cells(0).Value = a + 1
                .Rows(a).Cells(1).Value = dt.Rows(a)("GFS_Cycle").ToString
                .Rows(a).Cells(2).Value = dt.Rows(a)("GFS_CycleDateTH").ToString
                ' CDbl throws on a DBNull, so a schedule row with a null amount in any of these
                ' columns stops the refill partway.
                .Rows(a).Cells(3).Value = CDbl(dt.Rows(a)("GFS_PriceS")).ToString("#,##0.00")
                .Rows(a).Cells(4).Value = CDbl(dt.Rows(a)("GFS_DokPersen")).ToString("#,##0.00") & " %"
                .Rows(a).Cells(5).Value = CDbl(dt.Rows(a)("GFS_Dok")).ToString("#,##0.00")
                .Rows(a).Cells(6).Value = CDbl(dt.Rows(a)("GFS_CutTon")).ToString("#,##0.00")
                .Rows(a).Cells(7).Value = CDbl(dt.Rows(a)("GFS_PriceCycle")).ToString("#,##0.00")
                .Rows(a).Cells(8).Value = CDbl(dt.Rows(a)("GFS_PriceS_Net")).ToString("#,##0.00")
                .Rows(a).Cells(9).Value = dt.Rows(a)("GFS_Status").ToString
                ' Rows with the first status text are coloured green across all ten cells, and
                ' rows with the second are coloured red. Any other status keeps the default
                ' colour.
                If dt.Rows(a)("GFS_Status").ToString = "ชำระแล้ว" Then
                    .Rows(a).Cells(0).Style.ForeColor = Color.Green
                    .Rows(a).Cells(1).Style.ForeColor = Color.Green
                    .Rows(a).Cells(2).Style.ForeColor = Color.Green
                    .Rows(a).Cells(3).Style.ForeColor = Color.Green
                    .Rows(a).Cells(4).Style.ForeColor = Color.Green
                    .Rows(a).Cells(5).Style.ForeColor = Color.Green
                    .Rows(a).Cells(6).Style.ForeColor = Color.Green
                    .Rows(a).Cells(7).Style.ForeColor = Color.Green
                    .Rows(a).Cells(8).Style.ForeColor = Color.Green
                    .Rows(a).Cells(9).Style.ForeColor = Color.Green
                ElseIf dt.Rows(a)("GFS_Status").ToString = "รับสภาพหนี้" Then
                    .Rows(a).Cells(0).Style.ForeColor = Color.Red
                    .Rows(a).Cells(1).Style.ForeColor = Color.Red
                    .Rows(a).Cells(2).Style.ForeColor = Color.Red
                    .Rows(a).Cells(3).Style.ForeColor = Color.Red
                    .Rows(a).Cells(4).Style.ForeColor = Color.Red
                    .Rows(a).Cells(5).Style.ForeColor = Color.Red
                    .Rows(a).Cells(6).Style.ForeColor = Color.Red
                    .Rows(a).Cells(7).Style.ForeColor = Color.Red
                    .Rows(a).Cells(8).Style.ForeColor = Color.Red
                    .Rows(a).Cells(9).Style.ForeColor = Color.Red
                End If

            Next


            Dim titleColumn As String = "###,###,##0.00"
            Dim Sum_Dok As Double
            Dim Sum_CutTon As Double
            Dim SumPriceCycle As Double

            ' Sums are taken after the data rows are added but before the totals row exists, so
            ' the totals are not counted twice.
            Sum_Dok = Sum_Column_DataGridView(DataGridView1, 5)
            Sum_CutTon = Sum_Column_DataGridView(DataGridView1, 6)
            SumPriceCycle = Sum_Column_DataGridView(DataGridView1, 7)

            ' The new row's index equals the count taken just before Rows.Add. For example, with
            ' three schedule rows, i is 3.
            Dim i As Integer = .Rows.Count
            .Rows.Add(1)
            .Rows(i).Height = 25
            ' Only columns 4 to 7 of the totals row are filled: the label plus the three summed
            ' amounts.
            .Rows(i).Cells(4).Value = "ยอดรวม"
            .Rows(i).Cells(5).Value = Format(Sum_Dok, titleColumn)
            .Rows(i).Cells(6).Value = Format(Sum_CutTon, titleColumn)
            .Rows(i).Cells(7).Value = Format(SumPriceCycle, titleColumn)

            .Rows(i).Cells(4).Style.Font = New Font("Tahoma", 11, FontStyle.Bold)
            .Rows(i).Cells(5).Style.Font = New Font("Tahoma", 11, FontStyle.Bold)
            .Rows(i).Cells(6).Style.Font = New Font("Tahoma", 11, FontStyle.Bold)
            .Rows(i).Cells(7).Style.Font = New Font("Tahoma", 11, FontStyle.Bold)
        End With
    End Sub
    Private Sub ComboBo1_Type_Cycle_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBo1_Type_Cycle.SelectedIndexChanged
        ' The day-count label and combo are visible only when this exact cycle-type text is
        ' selected.
        If ComboBo1_Type_Cycle.Text = "รายวัน" Then
            Lbl_Amout_Day.Visible = True
            Combo3_Amout_Day.Visible = True
        Else
            Lbl_Amout_Day.Visible = False
            Combo3_Amout_Day.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Reads the contract header joined to the customer, three employee records and TB_AddPurchase.
    ''' Because every join is an inner join, a missing related record yields no rows, and Rows(0)
    ''' then throws.
    ''' </summary>
    Private Sub Line_Message_Post()
        sql = "select * , (TEM2.EM_ID)as EM_ID2 , (TEM2.EM_Name)as EM_Name2, (TEM3.EM_Name)as EM_Name3,Format(GF_Date,'dd MMM yyyy','TH')as GF_DateTH from TB_Gumoney TGUR inner join TB_Customer TCS ON TGUR.GF_CusID=TCS.CS_ID inner join TB_Emproyee TEM ON TGUR.GF_SaleID=TEM.EM_ID inner join TB_Emproyee TEM2 ON TGUR.GF_SaleID2=TEM2.EM_ID inner join TB_Emproyee TEM3 ON TGUR.GF_SaleID3=TEM3.EM_ID inner join TB_AddPurchase TAdd ON TGUR.GF_AddID=TAdd.AD_ID Where TGUR.Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND TGUR.GF_ID='" & Txt_Bil_ID.Text.Replace("'", "''") & "'"
        Dim dt As DataTable = cmd_excuteTeDataTable()
        ' Total repayment is per-cycle payment × number of cycles + net loan. For example, 1,000 ×
        ' 10 + 5,000 gives 15,000. The Object values are combined by late binding.
        Dim SUMPriceTotal As Double = dt.Rows(0)("GF_Price_Cycle") * dt.Rows(0)("GF_Cycle") + dt.Rows(0)("GF_PriceS_Net")
        ' The message starts with a line break and puts each field on its own line. Wrapping it in
        ' "{0}" adds nothing to the text.
        Dim Msg As String = String.Format("{0}", Environment.NewLine & "**เปิดสัญาเงินกู้**" & Environment.NewLine & "เลขที่สัญญา : " & (dt.Rows(0)("GF_ID").ToString) & Environment.NewLine &
                                            "วันที่ : " & (dt.Rows(0)("GF_DateTH").ToString) & Environment.NewLine &
                                            "ลูกค้า : " & (dt.Rows(0)("CS_Name").ToString) & Environment.NewLine &
                                            "เงินกู้ : " & CDbl(dt.Rows(0)("GF_PriceS_Net")).ToString("#,##0.00") & Environment.NewLine &
                                            "จำนวนงวด : " & (dt.Rows(0)("GF_Cycle").ToString) & Environment.NewLine &
                                            "ชำระงวดละ : " & CDbl(dt.Rows(0)("GF_Price_Cycle")).ToString("#,##0.00") & Environment.NewLine &
                                            "การชำระ : " & (dt.Rows(0)("GF_Type_Cycle").ToString) & Environment.NewLine &
                                            "รวมยอดชำระ : " & SUMPriceTotal.ToString("#,##0.00"))
        Line_Message_Post_ShopToken(Msg)
    End Sub

    ''' <summary>
    ''' Writes the contract's net amount as an expense ledger entry. The entry is matched by
    ''' Bil_Number equal to the contract id: an existing entry is updated, otherwise a new one is
    ''' inserted with a generated Bil_ID.
    ''' </summary>
    Private Sub Sen_insert_to_TB_BOOK_Sub()
        Dim Bil_ID As String
        Dim Book_ID As String
        ' The book is the loan-contract book whose name is selected in Combo_BookNameControl. If
        ' none matches, Rows(0) throws before anything is written.
        sql = "select Distinct Book_ID from TB_Book_Bank Where Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND Book_Control='สัญญาเงินกู้' AND Book_Name='" & Combo_BookNameControl.Text.Replace("'", "''") & "'"
        Dim dt As DataTable = cmd_excuteTeDataTable()
        Book_ID = dt.Rows(0)("Book_ID").ToString

        sql = "select count(Bil_Number) from TB_Book_Bank_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND Bil_Number='" & Txt_Bil_ID.Text.Replace("'", "''") & "'"
        ' A count above zero means this contract already has a ledger entry, so the existing entry
        ' is rewritten instead of being duplicated.
        If cmd_excuteScalar() > 0 Then      'Update
            connect()
            sql = "Update TB_Book_Bank_Sub Set Date1=@Date1, Book_ID=@Book_ID,Cus_ID=@Cus_ID,PAY=@PAY Where Shop_ID=@Shop_ID AND Bil_Number=@Bil_Number"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlClient.SqlCommand(sql, Cn)
            Else
                cmd = New SqlClient.SqlCommand(sql, Cn2)
            End If
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)
            cmd.Parameters.AddWithValue("Date1", GetdateStart(DateTimePicker1.Value))
            cmd.Parameters.AddWithValue("Book_ID", Book_ID)      'BOOK_ID
            cmd.Parameters.AddWithValue("Cus_ID", Txt_Cus_ID.Text)
            cmd.Parameters.AddWithValue("Bil_Number", Txt_Bil_ID.Text)
            ' CDbl throws if Txt_PriceS_Net is empty or not numeric.
            cmd.Parameters.AddWithValue("PAY", CDbl(Txt_PriceS_Net.Text))
            ' Zero affected rows shows a warning and stops without retrying.
            If cmd.ExecuteNonQuery = 0 Then
                msg_confirm("อัพเดทยอดรายจ่าย ไม่สำเร็จ", "แจ้งเตือน")
                Exit Sub
            End If
        Else                                'Insert
            Try
                ' The document number continues the shop's existing RowsID sequence, or starts at
                ' 1 for the shop's first entry.
                sql = "select count(RowsID) from TB_Book_Bank_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "'"
                If cmd_excuteScalar() > 0 Then
                    sql = "select Max(RowsID)as MaxID,getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd from TB_Book_Bank_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "'"
                    Dim dt1 As DataTable = cmd_excuteTeDataTable()
                    Dim YYMMdd1 As String = dt1.Rows(0)("YYMMdd")
                    ' The next number is the current maximum plus one, stored in the shared RowsID
                    ' field. For example, shop S01 with a maximum of 41 gets S01/MP + today's
                    ' yyMMdd + /000042. Numbers above six digits are not truncated by PadLeft.
                    RowsID = dt1.Rows(0)("Maxid") + 1
                    Bil_ID = Frm_main.Lbl_ShopID.Text & "/" & "MP" & YYMMdd1 & "/" & RowsID.ToString.PadLeft(6, "0")
                Else
                    RowsID = 1
                    ' Today's date comes from the database server, not the client, in both
                    ' branches.
                    sql = "select getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd"
                    Dim dt2 As DataTable = cmd_excuteTeDataTable()
                    Dim yymmdd2 As String = dt2.Rows(0)("YYMMdd")
                    Bil_ID = Frm_main.Lbl_ShopID.Text & "/" & "MP" & yymmdd2 & "/" & "000001"
                End If
            Catch ex As Exception
                ' Any failure while generating the number shows the error and exits before the
                ' insert, so no ledger row is written.
                msg_error(" รันหมายเลข TB_Book_Bank_Sub ผิดพลาด !" & ex.Message, "ผิดพลาด")
                Exit Sub
            End Try
            connect()
            sql = "insert into TB_Book_Bank_Sub(Shop_ID,Date1,Type1,Book_ID,Cus_ID,Bil_ID,Bil_Number,Bil_Detail,PAY) values(@Shop_ID,@Date1,@Type1,@Book_ID,@Cus_ID,@Bil_ID,@Bil_Number,@Bil_Detail,@PAY)"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlClient.SqlCommand(sql, Cn)
            Else
                cmd = New SqlClient.SqlCommand(sql, Cn2)
            End If
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)
            cmd.Parameters.AddWithValue("Date1", GetdateStart(DateTimePicker1.Value))
            ' Type1 and Bil_Detail are fixed texts that mark the entry as a loan-contract expense.
            cmd.Parameters.AddWithValue("Type1", "รายจ่าย")
            cmd.Parameters.AddWithValue("Book_ID", Book_ID)      'BOOK_ID
            cmd.Parameters.AddWithValue("Cus_ID", Txt_Cus_ID.Text)
            cmd.Parameters.AddWithValue("Bil_ID", Bil_ID)
            cmd.Parameters.AddWithValue("Bil_Number", Txt_Bil_ID.Text)
            cmd.Parameters.AddWithValue("Bil_Detail", "สัญญาเงินกู้")
            cmd.Parameters.AddWithValue("PAY", CDbl(Txt_PriceS_Net.Text))
            ' As with the update, zero affected rows only shows a warning.
            If cmd.ExecuteNonQuery = 0 Then
                msg_confirm("บันทึกยอดรายจ่าย ไม่สำเร็จ", "แจ้งเตือน")
                Exit Sub
            End If

        End If
    End Sub
End Class
