' Saves a contract's per-cycle schedule, reloads it into the grid, and handles keyboard entry for
' the form's input fields. On save, inser_TB_Guarantee_Ful_Sub replaces the stored cycle rows for
' the current shop and bill ID with the grid rows, then calls Sen_insert_to_TB_BOOK_Sub to update
' or add the matching expense row in the book ledger table. Reset_Datgridview1 reads the same
' table back, colors rows by status and appends a bold summary row, whose column-4 label the save
' loop uses to skip it. Enter moves focus along a fixed chain of fields, numeric fields accept
' only digits, backspace and period, and the deduction combos call Calculator whenever they
' change.
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Partial Public Class Frm_Guarantee_Ful_Ad
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Gen_Code"
    ''' <summary>
    ''' Rebuilds the stored schedule for this shop and bill ID from the grid. Old rows are deleted
    ''' first, so saving an edited contract does not leave stale cycles next to the new ones.
    ''' </summary>
    Private Sub inser_TB_Guarantee_Ful_Sub()
        Cursor.Current = Cursors.WaitCursor

        'TB_Guarantee_Ful_Sub
        M_cd.Sql = "select count (*) from TB_Guarantee_Ful_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND GFS_ID='" & Txt_Bil_ID.Text.Replace("'", "''") & "'"
        ' For a new bill the count is 0, so no delete is run and the insert loop starts directly.
        If M_cd.cmd_excuteScalar > 0 Then
            Try

                ' A failed delete stops the save, so no rows are inserted on top of the rows that
                ' remain.
                M_cd.Sql = "delete from TB_Guarantee_Ful_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND GFS_ID='" & Txt_Bil_ID.Text.Replace("'", "''") & "'"
                If M_cd.cmd_excuteNonquery = -1 Then Exit Sub

            Catch ex As Exception

            End Try
        End If

        Try
            M_cd.connect()

            ' Each grid row becomes one insert. The loop also reaches the summary row that
            ' Reset_Datgridview1 appends, so that row has to be filtered out by its label.
            For i As Integer = 0 To DataGridView1.Rows.Count - 1
                Dim PlanGrid001 As String = DataGridView1.Rows(i).Cells(4).Value
                ' Only the summary row carries this text in cell 4. Data rows hold the percentage
                ' text there, so they fall through to the insert.
                If PlanGrid001 = "ยอดรวม" Then

                Else

                    Dim GFC_Status As String = DataGridView1.Rows(i).Cells(9).Value
                    M_cd.Sql = "Insert into TB_Guarantee_Ful_Sub(GFS_ID,GFS_Cycle,GFS_CycleDate,GFS_PriceS,GFS_PriceCycle,GFS_PriceS_Net,GFS_Status,GFS_DokPersen,GFS_Dok,GFS_CutTon,Shop_ID) Values (@GFS_ID,@GFS_Cycle,@GFS_CycleDate,@GFS_PriceS,@GFS_PriceCycle,@GFS_PriceS_Net,@GFS_Status,@GFS_DokPersen,@GFS_Dok,@GFS_CutTon,@Shop_ID)"
                    ' The connection is chosen by this setting: an empty value uses Cn, any other
                    ' value uses Cn2. Every command built in this file repeats the same choice.
                    If My.Settings.Swicht_ConnectionString_Control = "" Then
                        M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
                    Else
                        M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
                    End If
                    M_cd.cmd.Parameters.Clear()

                    M_cd.cmd.Parameters.AddWithValue("GFS_ID", Txt_Bil_ID.Text)
                    ' The grid cells hold formatted text such as "1,250.00", which CDbl parses
                    ' with its group separators. An empty or non-numeric cell throws, and the
                    ' Catch below then reports the error and ends the save.
                    M_cd.cmd.Parameters.AddWithValue("GFS_Cycle", CDbl(DataGridView1.Rows(i).Cells(1).Value))
                    M_cd.cmd.Parameters.AddWithValue("GFS_CycleDate", M_gn.GetdateStart(DataGridView1.Rows(i).Cells(2).Value))
                    M_cd.cmd.Parameters.AddWithValue("GFS_PriceS", CDbl(DataGridView1.Rows(i).Cells(3).Value))
                    M_cd.cmd.Parameters.AddWithValue("GFS_PriceCycle", CDbl(DataGridView1.Rows(i).Cells(7).Value))
                    M_cd.cmd.Parameters.AddWithValue("GFS_PriceS_Net", CDbl(DataGridView1.Rows(i).Cells(8).Value))
                    M_cd.cmd.Parameters.AddWithValue("GFS_Status", GFC_Status)
                    ' The deduction percent comes from the combo box, not from the grid. Every
                    ' inserted row therefore gets the same percent, even if column 4 showed
                    ' different values per row.
                    M_cd.cmd.Parameters.AddWithValue("GFS_DokPersen", CDbl(Combo_Dok_Persen.Text))
                    M_cd.cmd.Parameters.AddWithValue("GFS_Dok", CDbl(DataGridView1.Rows(i).Cells(5).Value))
                    M_cd.cmd.Parameters.AddWithValue("GFS_CutTon", CDbl(DataGridView1.Rows(i).Cells(6).Value))
                    M_cd.cmd.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)

                    If M_cd.cmd.ExecuteNonQuery = 0 Then

                    Else

                    End If
                End If
            Next
        Catch ex As Exception
            ' Because of this exit, Sen_insert_to_TB_BOOK_Sub runs only when every row insert
            ' finished without an exception.
            MessageBox.Show("เกิดความผิดพลาด Insert into TB_Guarantee_Ful_Sub =>" & ex.Message)
            Exit Sub
        End Try
        'SSS บันทึกยอดรถจ่าย-------------------------------------''
        Call Sen_insert_to_TB_BOOK_Sub()
        'EEE บันทึกยอดรถจ่าย-------------------------------------''
    End Sub

    ''' <summary>
    ''' Passes the bill ID to two report routines, one after the other.
    ''' </summary>
    Private Sub Print_Preview_Guarantee_Ful()
        M_bil.Guarantee_Ful(Txt_Bil_ID.Text)
        M_bil.Guarantee_Delivery_Ful(Txt_Bil_ID.Text)
    End Sub

    ''' <summary>
    ''' Enter moves on to the price field and selects its text, so typing replaces the old value.
    ''' Setting Handled keeps the box from processing the Enter character itself.
    ''' </summary>
    Private Sub Txt_Product_Name_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Product_Name.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True

            Txt_PriceC.Focus()
            Txt_PriceC.SelectAll()
        End If
    End Sub

    Private Sub Txt_PriceC_Leave(sender As Object, e As EventArgs) Handles Txt_PriceC.Leave
        ' The text is rebuilt from PriceC, not from what was typed. For example, a PriceC of 12500
        ' shows as "12,500.00".
        Txt_PriceC.Text = PriceC.ToString("#,##0.00")
    End Sub

    Private Sub Txt_PriceC_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_PriceC.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            ComboBox1_Persen.Focus()
            ComboBox1_Persen.SelectAll()
        Else
            ' Codes 48 to 57 are the digits, 8 is backspace and 46 is the period. Enter (13) is
            ' already caught above, so its case is not reached here. Minus, comma and letters are
            ' rejected.
            Select Case Asc(e.KeyChar)
                Case 48 To 57
                    e.Handled = False
                Case 8, 13, 46
                    e.Handled = False
                Case Else
                    e.Handled = True
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Continues the Enter chain: product name, price, percent, down payment, cycle count, then the
    ''' reset-cycle button. The same character filter is applied at each step.
    ''' </summary>
    Private Sub ComboBox1_Persen_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ComboBox1_Persen.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True

            Txt_Money_Dow.Focus()
            Txt_Money_Dow.SelectAll()
        Else
            Select Case Asc(e.KeyChar)
                Case 48 To 57
                    e.Handled = False
                Case 8, 13, 46
                    e.Handled = False
                Case Else
                    e.Handled = True
            End Select
        End If
    End Sub

    Private Sub Txt_Money_Dow_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Money_Dow.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True

            ComboBox2_Cycle.Focus()
            ComboBox2_Cycle.SelectAll()
        Else
            Select Case Asc(e.KeyChar)
                Case 48 To 57
                    e.Handled = False
                Case 8, 13, 46
                    e.Handled = False
                Case Else
                    e.Handled = True
            End Select
        End If
    End Sub

    ''' <summary>
    ''' This is the end of the chain, so focus goes to the reset-cycle button without selecting any
    ''' text.
    ''' </summary>
    Private Sub ComboBox2_Cycle_Persen_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ComboBox2_Cycle.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True

            Btn_Reset_Cycle.Focus()
        Else
            Select Case Asc(e.KeyChar)
                Case 48 To 57
                    e.Handled = False
                Case 8, 13, 46
                    e.Handled = False
                Case Else
                    e.Handled = True
            End Select
        End If
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' The return-status item is enabled only while the save button shows the edit caption.
        ' Nothing here disables it again, so it stays enabled on later openings.
        If btn_Save.Text = "แก้ใขข้อมูล" Then
            Btn_Return_Status.Enabled = True
        End If
    End Sub

    Private Sub Combo_Type_Dok_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Combo_Type_Dok.KeyPress
        ' Every keystroke is discarded, so the value can change only by picking from the list.
        ' That selection then triggers Calculator.
        e.Handled = True
    End Sub

    Private Sub Combo_Type_Dok_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Type_Dok.SelectedIndexChanged
        Calculator()
    End Sub

    ''' <summary>
    ''' Uses the same digit filter as the other numeric fields, and Enter jumps to the reset-cycle
    ''' button.
    ''' </summary>
    Private Sub Combo_Dok_Persen_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Combo_Dok_Persen.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True

            Btn_Reset_Cycle.Focus()
        Else
            Select Case Asc(e.KeyChar)
                Case 48 To 57
                    e.Handled = False
                Case 8, 13, 46
                    e.Handled = False
                Case Else
                    e.Handled = True
            End Select
        End If
    End Sub

    Private Sub Combo_Dok_Persen_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Dok_Persen.SelectedIndexChanged
        Calculator()
    End Sub

    ''' <summary>
    ''' Picking a list item changes both the selection and the text, so Calculator may run more than
    ''' once for a single pick.
    ''' </summary>
    Private Sub Combo_Dok_Persen_TextChanged(sender As Object, e As EventArgs) Handles Combo_Dok_Persen.TextChanged
        Calculator()
    End Sub

    ''' <summary>
    ''' Reloads the grid from the stored cycles, oldest cycle date first, numbering column 0 from 1.
    ''' It then appends a summary row of totals.
    ''' </summary>
    Friend Sub Reset_Datgridview1()
        M_cd.Sql = String.Format("select Format(GFS_CycleDate,'dd MMM yyyy','TH')as GFS_CycleDateTH, * from TB_Guarantee_Ful_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND GFS_ID='" & Txt_Bil_ID.Text.Replace("'", "''") & "' Order By GFS_CycleDate ASC")
        Dim tb As DataTable = M_cd.cmd_excuteTeDataTable
        With DataGridView1

            ' The grid is cleared first, so repeated reloads do not duplicate data rows or stack
            ' extra summary rows.
            .Rows.Clear()
            For i As Integer = 0 To tb.Rows.Count - 1
                .Rows.Add(1)
                .Font = New Font("Tahoma", 11, FontStyle.Regular)
                .Rows(i).Height = 25
                .Rows(i).Cells(0).Value = i + 1
                .Rows(i).Cells(1).Value = tb.Rows(i)("GFS_Cycle").ToString()
                .Rows(i).Cells(2).Value = tb.Rows(i)("GFS_CycleDateTH").ToString()
                .Rows(i).Cells(3).Value = CDbl(tb.Rows(i)("GFS_PriceS")).ToString("#,##0.00")

                .Rows(i).Cells(4).Value = CDbl(tb.Rows(i)("GFS_DokPersen")).ToString("#,##0.00") & " %"
                .Rows(i).Cells(5).Value = CDbl(tb.Rows(i)("GFS_Dok")).ToString("#,##0.00")
                .Rows(i).Cells(6).Value = CDbl(tb.Rows(i)("GFS_CutTon")).ToString("#,##0.00")
                .Rows(i).Cells(7).Value = CDbl(tb.Rows(i)("GFS_PriceCycle")).ToString("#,##0.00")
                .Rows(i).Cells(8).Value = CDbl(tb.Rows(i)("GFS_PriceS_Net")).ToString("#,##0.00")
                .Rows(i).Cells(9).Value = tb.Rows(i)("GFS_Status").ToString()
                ' Rows with the first status are drawn green and rows with the second status red.
                ' Any other status keeps the default color.
                If tb.Rows(i)("GFS_Status").ToString() = "ชำระแล้ว" Then
                    .Rows(i).Cells(0).Style.ForeColor = Color.Green
                    .Rows(i).Cells(1).Style.ForeColor = Color.Green
                    .Rows(i).Cells(2).Style.ForeColor = Color.Green
                    .Rows(i).Cells(3).Style.ForeColor = Color.Green
                    .Rows(i).Cells(4).Style.ForeColor = Color.Green
                    .Rows(i).Cells(5).Style.ForeColor = Color.Green
                    .Rows(i).Cells(6).Style.ForeColor = Color.Green
                    .Rows(i).Cells(7).Style.ForeColor = Color.Green
                    .Rows(i).Cells(8).Style.ForeColor = Color.Green
                    .Rows(i).Cells(9).Style.ForeColor = Color.Green
                ElseIf tb.Rows(i)("GFS_Status").ToString() = "รับสภาพหนี้" Then
                    .Rows(i).Cells(0).Style.ForeColor = Color.Red
                    .Rows(i).Cells(1).Style.ForeColor = Color.Red
                    .Rows(i).Cells(2).Style.ForeColor = Color.Red
                    .Rows(i).Cells(3).Style.ForeColor = Color.Red
                    .Rows(i).Cells(4).Style.ForeColor = Color.Red
                    .Rows(i).Cells(5).Style.ForeColor = Color.Red
                    .Rows(i).Cells(6).Style.ForeColor = Color.Red
                    .Rows(i).Cells(7).Style.ForeColor = Color.Red
                    .Rows(i).Cells(8).Style.ForeColor = Color.Red
                    .Rows(i).Cells(9).Style.ForeColor = Color.Red
                End If

            Next
        End With

        'โหลดสรุปยอดรวม
        Dim Sum_format As String = "###,###,##0.00"

        ' The sums are taken before the summary row is added, so the totals never include
        ' themselves. Only columns 5, 6 and 7 are totaled; the net column 8 is not.
        Dim Sum5 As Double = CDbl(M_listview.Sum_Column_DataGridView(DataGridView1, 5))
        Dim Sum6 As Double = CDbl(M_listview.Sum_Column_DataGridView(DataGridView1, 6))
        Dim Sum7 As Double = CDbl(M_listview.Sum_Column_DataGridView(DataGridView1, 7))
        With DataGridView1
            ' The current row count is the index the new row will get. For example, 12 data rows
            ' put the summary row at index 12.
            Dim i1 As Integer = .Rows.Count
            .Rows.Add(1)
            .Rows(i1).Height = 25
            ' inser_TB_Guarantee_Ful_Sub checks for this exact label to skip the row when saving.
            .Rows(i1).Cells(4).Value = "ยอดรวม"
            .Rows(i1).Cells(5).Value = Format(Sum5, Sum_format)
            .Rows(i1).Cells(6).Value = Format(Sum6, Sum_format)
            .Rows(i1).Cells(7).Value = Format(Sum7, Sum_format)

            .Rows(i1).Cells(4).Style.Font = New Font("Tahoma", 11, FontStyle.Bold)
            .Rows(i1).Cells(5).Style.Font = New Font("Tahoma", 11, FontStyle.Bold)
            .Rows(i1).Cells(6).Style.Font = New Font("Tahoma", 11, FontStyle.Bold)
            .Rows(i1).Cells(7).Style.Font = New Font("Tahoma", 11, FontStyle.Bold)

        End With
        Exit Sub
    End Sub
    Private Sub ComboBo1_Type_Cycle_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBo1_Type_Cycle.SelectedIndexChanged
        ' The day-count controls are shown only for the daily cycle type. For any other type they
        ' are hidden and reset to 1, so the hidden field still holds a usable value.
        If ComboBo1_Type_Cycle.Text = "รายวัน" Then
            Lbl_Amout_Day.Visible = True
            Combo3_Amout_Day.Visible = True
        Else
            Lbl_Amout_Day.Visible = False
            Combo3_Amout_Day.Visible = False

            Combo3_Amout_Day.Text = 1
        End If
    End Sub


    Private Sub Combo_BookNameControl_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Combo_BookNameControl.KeyPress
        ' Typing is blocked so that only listed book names can be chosen.
        ' Sen_insert_to_TB_BOOK_Sub uses this text to look up the ledger book.
        e.Handled = True
    End Sub
#Region "LineMessage Post"
    ''' <summary>
    ''' Builds a multi-line summary of the contract from one joined query and sends it through
    ''' M_gn.Line_Message_Post_ShopToken. Every join is an inner join, so the contract needs a
    ''' matching row in each joined table. If any is missing, the query returns no row and reading
    ''' Rows(0) throws.
    ''' </summary>
    Private Sub Line_Message_Post()
        M_cd.Sql = "select * , (TEM2.EM_ID)as EM_ID2 , (TEM2.EM_Name)as EM_Name2, (TEM3.EM_Name)as EM_Name3, Format(GF_Date,'dd MMM yyyy','TH')as GF_DateTH from TB_Guarantee_Ful TGUR inner join TB_Customer TCS ON TGUR.GF_CusID=TCS.CS_ID inner join TB_Emproyee TEM ON TGUR.GF_SaleID=TEM.EM_ID inner join TB_Emproyee TEM2 ON TGUR.GF_SaleID2=TEM2.EM_ID inner join TB_Emproyee TEM3 ON TGUR.GF_SaleID3=TEM3.EM_ID inner join TB_AddPurchase TAdd ON TGUR.GF_AddID=TAdd.AD_ID inner join TB_Type TY ON TGUR.GF_TypeID=TY.TY_ID Where TGUR.Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND TGUR.GF_ID='" & Txt_Bil_ID.Text.Replace("'", "''") & "'"
        Dim tb As DataTable = M_cd.cmd_excuteTeDataTable
        ' The total payable is the per-cycle price times the cycle count, for example 1,500 × 12 =
        ' 18,000. It is shown as the message's last line.
        Dim SumPirceS As Double = tb.Rows(0)("GF_Price_Cycle") * tb.Rows(0)("GF_Cycle")
        Dim Msg1 As String
        Msg1 = (Environment.NewLine _
                          & "**เปิดสัญาซื้อขาย**" & Environment.NewLine _
                          & "เลขที่สัญญา : " & tb.Rows(0)("GF_ID").ToString() & Environment.NewLine _
                          & "วันที่ : " & tb.Rows(0)("GF_DateTH").ToString() & Environment.NewLine _
                          & "ลูกค้า : " & tb.Rows(0)("CS_Name").ToString() & Environment.NewLine _
                          & "สินค้า : " & tb.Rows(0)("GF_Product").ToString() & Environment.NewLine _
                          & "ราคาขาย : " & CDbl(tb.Rows(0)("GF_PriceS")).ToString("#,##0.00") & Environment.NewLine _
                          & "เงินดาว์ : " & CDbl(tb.Rows(0)("GF_Money_Dow")).ToString("#,##0.00") & Environment.NewLine _
                          & "เงินต้น : " & CDbl(tb.Rows(0)("GF_PriceS_Net")).ToString("#,##0.00") & Environment.NewLine _
                          & "จำนวนงวด : " & tb.Rows(0)("GF_Cycle").ToString() & Environment.NewLine _
                          & "ชำระงวดละ : " & CDbl(tb.Rows(0)("GF_Price_Cycle")).ToString("#,##0.00") & Environment.NewLine _
                          & "การชำระ : " & tb.Rows(0)("GF_Type_Cycle").ToString() & Environment.NewLine _
                          & "รวมยอดชำระ : " & SumPirceS.ToString("#,##0.00"))
        'LineMessage Post --------------------------------------------------
        M_gn.Line_Message_Post_ShopToken(Msg1)
    End Sub
#End Region
    ''' <summary>
    ''' Records the contract's net price as an expense row in the book ledger. An existing row for
    ''' the same shop and bill number is updated, otherwise a new row is inserted with the shop's
    ''' next running number.
    ''' </summary>
    Private Sub Sen_insert_to_TB_BOOK_Sub()
        Dim Bil_ID As String
        ' The book is found by its control type and by the name picked in Combo_BookNameControl.
        ' If nothing matches, Rows(0) throws, and there is no handler for that here.
        M_cd.Sql = "select Distinct Book_ID from TB_Book_Bank Where Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND Book_Control='สัญญาซื้อขาย' AND Book_Name='" & Combo_BookNameControl.Text.Replace("'", "''") & "'"
        Dim TB_Book_Bank As DataTable = M_cd.cmd_excuteTeDataTable
        Dim BookCode As String
        BookCode = TB_Book_Bank.Rows(0)("Book_ID").ToString()

        M_cd.Sql = "select count(Bil_Number) from TB_Book_Bank_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND Bil_Number='" & Txt_Bil_ID.Text.Replace("'", "''") & "'"
        ' The bill number is the link to the contract. A match means the contract was saved
        ' before, so only its date, book, customer and amount are refreshed.
        If M_cd.cmd_excuteScalar > 0 Then

            M_cd.connect()
            'update-------------
            M_cd.Sql = "Update TB_Book_Bank_Sub Set Date1=@Date1, Book_ID=@Book_ID,Cus_ID=@Cus_ID,PAY=@PAY Where Shop_ID=@Shop_ID AND Bil_Number=@Bil_Number"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
            Else
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
            End If
            M_cd.cmd.Parameters.Clear()
            M_cd.cmd.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)
            M_cd.cmd.Parameters.AddWithValue("Date1", M_gn.GetdateStart(DateTimePicker1.Value))
            M_cd.cmd.Parameters.AddWithValue("Book_ID", BookCode)
            M_cd.cmd.Parameters.AddWithValue("Cus_ID", Txt_Cus_ID.Text)
            M_cd.cmd.Parameters.AddWithValue("Bil_Number", Txt_Bil_ID.Text)
            ' Both branches store the same amount, the net price parsed from Txt_PriceS_Net.
            M_cd.cmd.Parameters.AddWithValue("PAY", CDbl(Txt_PriceS_Net.Text))
            If M_cd.cmd.ExecuteNonQuery = 0 Then
                M_cd.msg_confirm("อัพเดทยอดรายจ่าย ไม่สำเร็จ", "แจ้งเตือน")
            Else
            End If
        Else
            'Insert
            'TB_Book_Bank_Sub
            Try
                ' Running numbers are counted per shop: the next RowsID is the shop's current
                ' maximum plus 1. For example, a maximum of 41 gives 42 and a bill ID ending in
                ' "/000042", with the server's date in yyMMdd form in the middle.
                M_cd.Sql = "select count(RowsID) from TB_Book_Bank_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "'"
                If M_cd.cmd_excuteScalar > 0 Then
                    'SSS RowsID---------------------
                    M_cd.Sql = "select Max(RowsID)as MaxID,getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd from TB_Book_Bank_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "'"
                    Dim tb As DataTable = M_cd.cmd_excuteTeDataTable
                    Dim YYMMdd As String = tb.Rows(0)("YYMMdd")
                    RowsID = tb.Rows(0)("Maxid") + 1
                    Bil_ID = Frm_main.Lbl_ShopID.Text & "/MP" & YYMMdd & "/" & RowsID.ToString.PadLeft(6, "0")
                    'EEE RowsID---------------------
                Else
                    ' For a shop's first ledger row, the number starts at 1. The literal suffix
                    ' "000001" matches the six-digit padding used in the other branch.
                    RowsID = 1
                    M_cd.Sql = "select getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd"
                    Dim tb As DataTable = M_cd.cmd_excuteTeDataTable
                    Dim YYMMdd As String = tb.Rows(0)("YYMMdd")
                    Bil_ID = Frm_main.Lbl_ShopID.Text & "/MP" & YYMMdd & "/" & "000001"
                End If
            Catch ex As Exception
                M_cd.msg_error(" รันหมายเลข TB_Book_Bank_Sub ผิดพลาด !" & ex.Message, "ผิดพลาด")
                Exit Sub
            End Try
            M_cd.connect()

            ' The entry type and detail are fixed text for every contract. Bil_Number stores the
            ' contract ID, which the update branch above uses as its key.
            M_cd.Sql = "insert into TB_Book_Bank_Sub(Shop_ID,Date1,Type1,Book_ID,Cus_ID,Bil_ID,Bil_Number,Bil_Detail,PAY) values(@Shop_ID,@Date1,@Type1,@Book_ID,@Cus_ID,@Bil_ID,@Bil_Number,@Bil_Detail,@PAY)"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
            Else
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
            End If
            M_cd.cmd.Parameters.Clear()
            M_cd.cmd.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)
            M_cd.cmd.Parameters.AddWithValue("Date1", M_gn.GetdateStart(DateTimePicker1.Value))
            M_cd.cmd.Parameters.AddWithValue("Type1", "รายจ่าย")
            M_cd.cmd.Parameters.AddWithValue("Book_ID", BookCode)
            M_cd.cmd.Parameters.AddWithValue("Cus_ID", Txt_Cus_ID.Text)

            M_cd.cmd.Parameters.AddWithValue("Bil_ID", Bil_ID)
            M_cd.cmd.Parameters.AddWithValue("Bil_Number", Txt_Bil_ID.Text)
            M_cd.cmd.Parameters.AddWithValue("Bil_Detail", "สัญญาซื้อขาย")
            M_cd.cmd.Parameters.AddWithValue("PAY", CDbl(Txt_PriceS_Net.Text))
            ' When no row is written, only a warning is shown and the save is not retried.
            If M_cd.cmd.ExecuteNonQuery = 0 Then
                M_cd.msg_confirm("บันทึกยอดรายจ่าย ไม่สำเร็จ", "แจ้งเตือน")
            Else

            End If
        End If
    End Sub

#End Region

End Class
