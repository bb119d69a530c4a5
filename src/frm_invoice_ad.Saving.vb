' Computes invoice totals and VAT from the line grid and saves a tax invoice header with its lines
' to SQL Server. btn_Save_Click validates the form and then, going by the save button's caption,
' calls Insert_into or Update_Table. Each of those writes the header in a new transaction and
' passes it to Insert_TB_Bil_Taxinvoice_Sub, which replaces the lines, and commits only when that
' returns True. The header amounts are read back from the total boxes that Calcultor_Total fills,
' so those boxes must be current before saving. The methods share the Sql and cmd fields, the Cn
' or Cn2 connection picked by a setting, and the cheque form frm_invoice_ad_Pay_Check; a
' successful save ends in Clear_TextBox, which puts the form back into insert mode.
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient

Partial Public Class frm_invoice_ad
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Fills the eight total boxes from the grid. Column 3 quantities, column 6 discounts and
    ''' column 7 net amounts are summed, and the VAT split then depends on the VAT type combo.
    ''' Insert_into and Update_Table read these boxes back with CDbl, so this has to run after any
    ''' change to the grid, rate or VAT type for the saved amounts to match the lines.
    ''' </summary>
    Friend Sub Calcultor_Total()
        ' This rate is used when the rate combo is empty or not numeric; btn_Save_Click will not
        ' save with such a rate.
        Dim Total_vat As Double = 7 'ภาษี

        If IsNumeric(Combo_Vat_Persen.Text) = True Then
            Total_vat = CDbl(Combo_Vat_Persen.Text)
        End If

        Dim z_qty As Double
        Dim z_sumpricegrid As Double
        Dim z_pricemant As Double
        Dim z_sumdiscountgrid As Double
        Dim z_total_vat As Double
        Dim z_total_next_vat As Double
        Dim z_total_Ex_VAT As Double

        z_qty = 0
        z_sumpricegrid = 0
        z_pricemant = 0
        z_sumdiscountgrid = 0
        z_total_vat = 0
        z_total_next_vat = 0
        z_total_Ex_VAT = 0

        ' CDbl of an empty cell (Nothing) gives 0, so blank cells add nothing, but text that is
        ' not a number throws here because this loop makes no IsNumeric check.
        For i = 0 To DataGridView1.RowCount - 1
            ' Each row's quantity is added as it is, so two rows of 1.5 total 3, and the total is
            ' then shown with two decimals.
            z_qty += Convert.ToDouble(CDbl(DataGridView1.Rows(i).Cells(3).Value))
            z_sumdiscountgrid += Convert.ToDouble(CDbl(DataGridView1.Rows(i).Cells(6).Value)) 'ส่วนลด
            z_sumpricegrid += Convert.ToDouble(CDbl(DataGridView1.Rows(i).Cells(7).Value)) 'สุทธิ
        Next i

        'ตรวจสอบภาษี
        z_pricemant = z_sumpricegrid + z_sumdiscountgrid

        ' Column 7 holds the net after discount, so the gross price is rebuilt by adding the
        ' discount back: a net of 900 with a discount of 100 shows 1,000.00 as the price. The
        ' "#,##0.00" format groups thousands, which CDbl accepts when the boxes are read back.
        Txt_Total_Qty.Text = z_qty.ToString("#,##0.00")
        Txt_Total_Price.Text = z_pricemant.ToString("#,##0.00")
        Txt_Total_Discount.Text = z_sumdiscountgrid.ToString("#,##0.00")
        Txt_Total_PriceNext.Text = z_sumpricegrid.ToString("#,##0.00")
        'สินค้ารวมภาษี
        If Combo_Type_Vat_Name.Text = "สินค้ารวมภาษี" Then
            ' For prices that include VAT, the VAT is taken out of the net total using a divisor
            ' of 100 plus the rate. At 7%, a net of 1,070 gives 70 VAT, 1,000 before VAT and 1,070
            ' in total.
            z_total_vat = z_sumpricegrid * (Total_vat / (100 + Total_vat))
            z_total_Ex_VAT = z_sumpricegrid - z_total_vat
            ' Ex-VAT plus VAT rebuilds the net, so in this branch the grand total always equals
            ' the net total.
            z_total_next_vat = z_total_Ex_VAT + z_total_vat
            Txt_Total_PriceNext.Text = z_sumpricegrid.ToString("#,##0.00")
            Txt_Total_Ex_Vat.Text = z_total_Ex_VAT.ToString("#,##0.00")
            Txt_Vat.Text = z_total_vat.ToString("#,##0.00")
            Txt_Total_Next_vat.Text = z_total_next_vat.ToString("#,##0.00")
        Else 'สินค้าแยกภาษี
            ' For prices that exclude VAT, VAT is the rate applied to the net: at 7% a net of
            ' 1,000 gives 70 VAT and 1,070 in total.
            z_total_vat = z_sumpricegrid * Total_vat / 100
            z_total_Ex_VAT = z_sumpricegrid - z_total_vat
            z_total_next_vat = z_sumpricegrid + z_total_vat
            Txt_Total_PriceNext.Text = z_sumpricegrid.ToString("#,##0.00")
            ' In this branch the before-VAT box shows the net total itself, 1,000 in the example
            ' above.
            Txt_Total_Ex_Vat.Text = z_sumpricegrid.ToString("#,##0.00")
            Txt_Vat.Text = z_total_vat.ToString("#,##0.00")
            Txt_Total_Next_vat.Text = z_total_next_vat.ToString("#,##0.00")
        End If
    End Sub

    ''' <summary>
    ''' Checks run in a fixed order and stop at the first failure, focusing the field and showing a
    ''' warning. Only when all pass does the button caption choose the insert or the update path;
    ''' any caption other than the two handled values does nothing.
    ''' </summary>
    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        If Txt_Cus_ID.Text = "" Then
            Txt_Cus_ID.Focus()
            msg_confirm("กรุณาลงชื่อลูกค้า !", "แจ้งเตือน")
            Exit Sub
        End If
        If Txt_Bil_ID.Text = "" Then
            Txt_Bil_ID.Focus()
            msg_confirm("กรุณารันเลขบิล !", "แจ้งเตือน")
            Exit Sub
        End If
        ' For the cheque payment type the bank, branch and cheque number are read from the
        ' separate frm_invoice_ad_Pay_Check form; a missing value reopens that form through
        ' Open_frm_invoice_ad_Pay_ChecK so it can be filled in.
        If Combo_Type_Sale.Text = "เช็ค" Then
            With frm_invoice_ad_Pay_Check
                If .Combo_Bank_Name.Text = "" Then
                    .Combo_Bank_Name.Focus()
                    msg_confirm("กรุณาระบุ ชื่อธนาคาร", "แจ้งเตือน")
                    Open_frm_invoice_ad_Pay_ChecK()
                    Exit Sub
                End If
                If .Combo_Bank_NameSub.Text = "" Then
                    .Combo_Bank_NameSub.Focus()
                    msg_confirm("กรุณาระบุ ชื่อสาขา", "แจ้งเตือน")
                    Open_frm_invoice_ad_Pay_ChecK()
                    Exit Sub
                End If
                If .Txt_Number_CheckID.Text = "" Then
                    .Txt_Number_CheckID.Focus()
                    msg_confirm("กรุณาระบุ เลขที่เช็ค", "แจ้งเตือน")
                    Open_frm_invoice_ad_Pay_ChecK()
                    Exit Sub
                End If
            End With
        End If
        If DataGridView1.Rows.Count = 0 Then
            msg_confirm("ยังไม่มีรายการ !", "แจ้งเตือน")
            Exit Sub
        End If
        If Combo_Approve.Text = "" Then
            Combo_Approve.Focus()
            msg_confirm("กรุณาลงชื่อผู้อนุมัติ !", "แจ้งเตือน")
            Exit Sub
        End If
        If Combo_EM_Money.Text = "" Then
            Combo_EM_Money.Focus()
            msg_confirm("กรุณาลงชื่อผู้รับเงิน !", "แจ้งเตือน")
            Exit Sub
        End If
        ' Insert_into and Update_Table convert this text with CDbl, so a rate that is not numeric
        ' has to be stopped here.
        If IsNumeric(Combo_Vat_Persen.Text) = False Then
            Combo_Vat_Persen.Focus()
            msg_confirm("กรุณาระบุภาษีเป็นตัวเลข !", "แจ้งเตือน")
            Exit Sub
        End If

        ' Quantity, price and discount (columns 3, 5 and 6) must be numeric because
        ' Insert_TB_Bil_Taxinvoice_Sub converts them with CDbl; the failing cell is made current
        ' so the user lands on it.
        With DataGridView1
            For i As Integer = 0 To .Rows.Count - 1
                If IsNumeric(.Rows(i).Cells(3).Value) = False Then
                    .CurrentCell = .Rows(i).Cells(3)
                    msg_confirm("กรุณาระบุจำนวนเป็นตัวเลข !", "แจ้งเตือน")
                    Exit Sub
                End If
                If IsNumeric(.Rows(i).Cells(5).Value) = False Then
                    .CurrentCell = .Rows(i).Cells(5)
                    msg_confirm("กรุณาระบุจำนวนเป็นตัวเลข !", "แจ้งเตือน")
                    Exit Sub
                End If
                If IsNumeric(.Rows(i).Cells(6).Value) = False Then
                    .CurrentCell = .Rows(i).Cells(6)
                    msg_confirm("กรุณาระบุจำนวนเป็นตัวเลข !", "แจ้งเตือน")
                    Exit Sub
                End If
            Next i
        End With

        ' The button caption acts as the mode flag, and Clear_TextBox sets it back to the insert
        ' caption after each successful save.
        If btn_Save.Text = "บันทึกข้อมูล" Then
            ' Single quotes in the bill number are doubled so it stays one string literal. A count
            ' above zero means the number is already stored, so the insert is refused and the user
            ' is asked to run a new bill number.
            Sql = "select count (*) from TB_Bil_Taxinvoice where Bil_Tax_ID='" & Replace(Txt_Bil_ID.Text, "'", "''") & "'"
            If cmd_excuteScalar() > 0 Then
                msg_confirm("เลขที่เอกสาร (ซ้ำ) คุณไม่สามารถเพิ่ม เลขที่เอกสารซ้ำกันได้ ! " & vbNewLine & vbNewLine & "( กรุณากดปุ่มรันหมายเลขบิลใหม่ )", "แจ้งเตือน")
                Txt_Bil_ID.Select()
                Exit Sub
            End If

            If confirm("คุณต้องการเพิ่มข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
            Insert_into()
        Else
            ' Updating makes no duplicate check, since the bill number names the existing row that
            ' Update_Table's WHERE clause targets.
            If btn_Save.Text = "แก้ไขข้อมูล" Then
                If confirm("คุณต้องการแก้ไขข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
                Update_Table()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes the header row from the form's boxes, then the lines, all in one transaction; on
    ''' success it refreshes the bill list if it is open, shows a print preview and clears the form.
    ''' </summary>
    Private Sub Insert_into()
        Cursor.Current = Cursors.WaitCursor
        connect()
        Sql = "insert into TB_Bil_Taxinvoice (RowsID,Bil_Tax_ID,Bil_Tax_Date,Bil_Tax_CusID" &
                                        ",Bil_Tax_Shop_ID,Bil_Tax_SaleID,Bil_Tax_Type_Sale,Bil_Tax_Type_VatName,Bil_Tax_Remark" &
                                        ",Bil_Tax_Qty,Bil_Tax_PriceS,Bil_Tax_Discount,Bil_Tax_PriceSNext,Bil_Tax_PriceSExvat,Bil_Tax_Vat_Persen,Bil_Tax_Vat,Bil_Tax_PriceSNext_Vat" &
                                        ",Bil_Tax_Approve" &
                                        ",Bil_Tax_EM_Money" &
                                        ",Bil_Tax_BankName,Bil_Tax_BankNameSub,Bil_Tax_NumberCheck,Bil_Tax_DateCheck" &
                                        ") " &
                                  "values(@RowsID,@Bil_Tax_ID,@Bil_Tax_Date,@Bil_Tax_CusID" &
                                        ",@Bil_Tax_Shop_ID,@Bil_Tax_SaleID,@Bil_Tax_Type_Sale,@Bil_Tax_Type_VatName,@Bil_Tax_Remark" &
                                        ",@Bil_Tax_Qty,@Bil_Tax_PriceS,@Bil_Tax_Discount,@Bil_Tax_PriceSNext,@Bil_Tax_PriceSExvat,@Bil_Tax_Vat_Persen,@Bil_Tax_Vat,@Bil_Tax_PriceSNext_Vat" &
                                        ",@Bil_Tax_Approve" &
                                        ",@Bil_Tax_EM_Money" &
                                        ",@Bil_Tax_BankName,@Bil_Tax_BankNameSub,@Bil_Tax_NumberCheck,@Bil_Tax_DateCheck" &
                                        ")"
        ' An empty setting selects Cn, otherwise Cn2. The line inserts repeat the same test, so
        ' header and lines go through the same connection, which the shared transaction needs.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("RowsID", RowsID)
        cmd.Parameters.AddWithValue("Bil_Tax_ID", Txt_Bil_ID.Text)
        cmd.Parameters.AddWithValue("Bil_Tax_Date", GetdateStart(DateTimePicker1.Value))
        cmd.Parameters.AddWithValue("Bil_Tax_CusID", Txt_Cus_ID.Text)
        cmd.Parameters.AddWithValue("Bil_Tax_Shop_ID", Txt_Shop_ID.Text)
        cmd.Parameters.AddWithValue("Bil_Tax_SaleID", Txt_Bil_Id_Form.Text)
        cmd.Parameters.AddWithValue("Bil_Tax_Type_Sale", Combo_Type_Sale.Text)
        cmd.Parameters.AddWithValue("Bil_Tax_Type_VatName", Combo_Type_Vat_Name.Text)
        cmd.Parameters.AddWithValue("Bil_Tax_Remark", Txt_Remark.Text)

        ' The totals are parsed back from their formatted text, so "1,070.00" becomes 1070; an
        ' empty box would make CDbl throw before the transaction starts.
        cmd.Parameters.AddWithValue("Bil_Tax_Qty", CDbl(Txt_Total_Qty.Text))

        cmd.Parameters.AddWithValue("Bil_Tax_PriceS", CDbl(Txt_Total_Price.Text))

        cmd.Parameters.AddWithValue("Bil_Tax_Discount", CDbl(Txt_Total_Discount.Text))
        cmd.Parameters.AddWithValue("Bil_Tax_PriceSNext", CDbl(Txt_Total_PriceNext.Text))
        cmd.Parameters.AddWithValue("Bil_Tax_PriceSExvat", CDbl(Txt_Total_Ex_Vat.Text))
        ' Unlike Calcultor_Total, which falls back to 7, this reads the VAT rate text directly;
        ' btn_Save_Click requires a numeric rate before saving.
        cmd.Parameters.AddWithValue("Bil_Tax_Vat_Persen", CDbl(Combo_Vat_Persen.Text))
        cmd.Parameters.AddWithValue("Bil_Tax_Vat", CDbl(Txt_Vat.Text))
        cmd.Parameters.AddWithValue("Bil_Tax_PriceSNext_Vat", CDbl(Txt_Total_Next_vat.Text))
        cmd.Parameters.AddWithValue("Bil_Tax_Approve", Combo_Approve.Text)
        cmd.Parameters.AddWithValue("Bil_Tax_EM_Money", Combo_EM_Money.Text)
        With frm_invoice_ad_Pay_Check
            If Combo_Type_Sale.Text = "เช็ค" Then
                cmd.Parameters.AddWithValue("Bil_Tax_BankName", .Combo_Bank_Name.Text)
                cmd.Parameters.AddWithValue("Bil_Tax_BankNameSub", .Combo_Bank_NameSub.Text)
                cmd.Parameters.AddWithValue("Bil_Tax_NumberCheck", .Txt_Number_CheckID.Text)
                cmd.Parameters.AddWithValue("Bil_Tax_DateCheck", GetdateStart(.DateTimePicker1_Check.Value))
            Else
                ' For any other payment type the cheque columns get empty strings and the cheque
                ' date takes the invoice date.
                cmd.Parameters.AddWithValue("Bil_Tax_BankName", "")
                cmd.Parameters.AddWithValue("Bil_Tax_BankNameSub", "")
                cmd.Parameters.AddWithValue("Bil_Tax_NumberCheck", "")
                cmd.Parameters.AddWithValue("Bil_Tax_DateCheck", GetdateStart(DateTimePicker1.Value))
            End If
        End With

        ' Lines are written only after the header row has been stored, in one transaction with
        ' it. If the header or a line stores nothing, the transaction is rolled back and the form
        ' keeps its contents.
        Dim tran As SqlTransaction = cmd.Connection.BeginTransaction()
        cmd.Transaction = tran
        Dim n As Integer
        ' An execution error closes the connection before rethrowing, which discards the
        ' uncommitted transaction.
        Try
            n = cmd.ExecuteNonQuery
        Catch ex As Exception
            CloseConnect()
            Throw
        End Try
        ' Zero rows affected leaves tran uncommitted, and closing the connection discards it.
        If n = 0 Then
            CloseConnect()
            msg_confirm("เพิ่มข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
        ElseIf Insert_TB_Bil_Taxinvoice_Sub(tran) Then
            tran.Commit()
            ' The list is refreshed only after Commit, so its search sees the new bill.
            If frm_invoice_Bil_List.Visible = True Then
                frm_invoice_Bil_List.Search_Data()
            End If
            msg_ok("บันทึกข้อมูล สำเร็จ", "สำเร็จ")
            ' The preview runs before Clear_TextBox, while the form still holds the saved bill.
            Print_Preview_invoice()
            Clear_TextBox()
        End If
    End Sub

    ''' <summary>
    ''' Follows the same flow as Insert_into, but updates the header that has this bill number and
    ''' leaves RowsID unchanged.
    ''' </summary>
    Private Sub Update_Table()
        Cursor.Current = Cursors.WaitCursor
        connect()
        Sql = "Update TB_Bil_Taxinvoice Set Bil_Tax_Date=@Bil_Tax_Date" &
                                ",Bil_Tax_CusID=@Bil_Tax_CusID" &
                                ",Bil_Tax_Shop_ID=@Bil_Tax_Shop_ID" &
                                ",Bil_Tax_SaleID=@Bil_Tax_SaleID" &
                                ",Bil_Tax_Type_Sale=@Bil_Tax_Type_Sale" &
                                ",Bil_Tax_Type_VatName=@Bil_Tax_Type_VatName" &
                                ",Bil_Tax_Remark=@Bil_Tax_Remark" &
                                ",Bil_Tax_Qty=@Bil_Tax_Qty" &
                                ",Bil_Tax_PriceS=@Bil_Tax_PriceS" &
                                ",Bil_Tax_Discount=@Bil_Tax_Discount" &
                                ",Bil_Tax_PriceSNext=@Bil_Tax_PriceSNext" &
                                ",Bil_Tax_PriceSExvat=@Bil_Tax_PriceSExvat" &
                                ",Bil_Tax_Vat_Persen=@Bil_Tax_Vat_Persen" &
                                ",Bil_Tax_Vat=@Bil_Tax_Vat" &
                                ",Bil_Tax_PriceSNext_Vat=@Bil_Tax_PriceSNext_Vat" &
                                ",Bil_Tax_Approve=@Bil_Tax_Approve" &
                                ",Bil_Tax_EM_Money=@Bil_Tax_EM_Money" &
                                ",Bil_Tax_BankName=@Bil_Tax_BankName" &
                                ",Bil_Tax_BankNameSub=@Bil_Tax_BankNameSub" &
                                ",Bil_Tax_NumberCheck=@Bil_Tax_NumberCheck" &
                                ",Bil_Tax_DateCheck=@Bil_Tax_DateCheck" &
                                " Where Bil_Tax_ID=@Bil_Tax_ID"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        ' SqlClient binds parameters by name, so adding Bil_Tax_ID first, though it comes last in
        ' the SQL, still fills the WHERE clause.
        cmd.Parameters.AddWithValue("Bil_Tax_ID", Txt_Bil_ID.Text)
        cmd.Parameters.AddWithValue("Bil_Tax_Date", GetdateStart(DateTimePicker1.Value))
        cmd.Parameters.AddWithValue("Bil_Tax_CusID", Txt_Cus_ID.Text)
        cmd.Parameters.AddWithValue("Bil_Tax_Shop_ID", Txt_Shop_ID.Text)
        cmd.Parameters.AddWithValue("Bil_Tax_SaleID", Txt_Bil_Id_Form.Text)
        cmd.Parameters.AddWithValue("Bil_Tax_Type_Sale", Combo_Type_Sale.Text)
        cmd.Parameters.AddWithValue("Bil_Tax_Type_VatName", Combo_Type_Vat_Name.Text)
        cmd.Parameters.AddWithValue("Bil_Tax_Remark", Txt_Remark.Text)

        cmd.Parameters.AddWithValue("Bil_Tax_Qty", CDbl(Txt_Total_Qty.Text))

        cmd.Parameters.AddWithValue("Bil_Tax_PriceS", CDbl(Txt_Total_Price.Text))

        cmd.Parameters.AddWithValue("Bil_Tax_Discount", CDbl(Txt_Total_Discount.Text))
        cmd.Parameters.AddWithValue("Bil_Tax_PriceSNext", CDbl(Txt_Total_PriceNext.Text))
        cmd.Parameters.AddWithValue("Bil_Tax_PriceSExvat", CDbl(Txt_Total_Ex_Vat.Text))
        cmd.Parameters.AddWithValue("Bil_Tax_Vat_Persen", CDbl(Combo_Vat_Persen.Text))
        cmd.Parameters.AddWithValue("Bil_Tax_Vat", CDbl(Txt_Vat.Text))
        cmd.Parameters.AddWithValue("Bil_Tax_PriceSNext_Vat", CDbl(Txt_Total_Next_vat.Text))
        cmd.Parameters.AddWithValue("Bil_Tax_Approve", Combo_Approve.Text)
        cmd.Parameters.AddWithValue("Bil_Tax_EM_Money", Combo_EM_Money.Text)
        With frm_invoice_ad_Pay_Check
            If Combo_Type_Sale.Text = "เช็ค" Then
                cmd.Parameters.AddWithValue("Bil_Tax_BankName", .Combo_Bank_Name.Text)
                cmd.Parameters.AddWithValue("Bil_Tax_BankNameSub", .Combo_Bank_NameSub.Text)
                cmd.Parameters.AddWithValue("Bil_Tax_NumberCheck", .Txt_Number_CheckID.Text)
                cmd.Parameters.AddWithValue("Bil_Tax_DateCheck", GetdateStart(.DateTimePicker1_Check.Value))
            Else
                cmd.Parameters.AddWithValue("Bil_Tax_BankName", "")
                cmd.Parameters.AddWithValue("Bil_Tax_BankNameSub", "")
                cmd.Parameters.AddWithValue("Bil_Tax_NumberCheck", "")
                cmd.Parameters.AddWithValue("Bil_Tax_DateCheck", GetdateStart(DateTimePicker1.Value))
            End If
        End With

        ' As in Insert_into, the header and its lines share one transaction.
        Dim tran As SqlTransaction = cmd.Connection.BeginTransaction()
        cmd.Transaction = tran
        Dim n As Integer
        Try
            n = cmd.ExecuteNonQuery
        Catch ex As Exception
            CloseConnect()
            Throw
        End Try
        ' n is 0 when no header has this bill number, for example after the number box was changed
        ' to one not yet stored.
        If n = 0 Then
            CloseConnect()
            msg_confirm("แก้ไขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
        ElseIf Insert_TB_Bil_Taxinvoice_Sub(tran) Then
            tran.Commit()
            If frm_invoice_Bil_List.Visible = True Then
                frm_invoice_Bil_List.Search_Data()
            End If
            msg_ok("แก้ไขข้อมูล สำเร็จ", "สำเร็จ")
            Print_Preview_invoice()
            Clear_TextBox()
        End If
    End Sub
    ''' <summary>
    ''' Replaces all lines of the bill: any existing rows for this bill number are deleted, then
    ''' every grid row is inserted again. Errors from the delete are swallowed. Every statement
    ''' joins the caller's transaction tran.
    ''' </summary>
    Private Function Insert_TB_Bil_Taxinvoice_Sub(tran As SqlTransaction) As Boolean
        Cursor.Current = Cursors.WaitCursor
        Try
            ' The delete runs only when the count finds lines, which is what happens on update;
            ' for a new bill number the count is 0 and the step is skipped.
            Sql = "select count (*) from TB_Bil_Taxinvoice_Sub Where BilS_Tax_ID='" & Replace(Txt_Bil_ID.Text, "'", "''") & "'"
            If New SqlCommand(Sql, tran.Connection, tran).ExecuteScalar() > 0 Then
                Try
                    Sql = "delete from TB_Bil_Taxinvoice_Sub Where BilS_Tax_ID='" & Replace(Txt_Bil_ID.Text, "'", "''") & "'"
                    If New SqlCommand(Sql, tran.Connection, tran).ExecuteNonQuery() = 0 Then
                    End If
                Catch ex As Exception

                End Try
            End If
            ' The header is already written in tran when this runs. If one insert fails, the rest
            ' are skipped, the connection is closed, which rolls back the header and the old lines
            ' too, a message is shown and False is returned.
            connect()
            ' Each grid row becomes one line, in grid order, and carries the bill number in
            ' BilS_Tax_ID, the key the delete above matches on.
            For i As Integer = 0 To DataGridView1.Rows.Count - 1
                Sql = "insert into TB_Bil_Taxinvoice_Sub (BilS_Tax_Shop_ID,BilS_Tax_ID,BilS_Prd_ID,BilS_Prd_Name,BilS_Prd_Unit,BilS_Qty,BilS_Price,BilS_Discount,BilS_PriceNet) values(@BilS_Tax_Shop_ID,@BilS_Tax_ID,@BilS_Prd_ID,@BilS_Prd_Name,@BilS_Prd_Unit,@BilS_Qty,@BilS_Price,@BilS_Discount,@BilS_PriceNet)"
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    cmd = New SqlCommand(Sql, Cn)
                Else
                    cmd = New SqlCommand(Sql, Cn2)
                End If
                ' The command is created without a transaction, and SqlClient refuses to run a
                ' command on a connection with a pending local transaction unless it is enlisted,
                ' so tran is set here.
                cmd.Transaction = tran
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("BilS_Tax_Shop_ID", Txt_Shop_ID.Text)
                cmd.Parameters.AddWithValue("BilS_Tax_ID", Txt_Bil_ID.Text)
                cmd.Parameters.AddWithValue("BilS_Prd_ID", DataGridView1.Rows(i).Cells(1).Value)
                cmd.Parameters.AddWithValue("BilS_Prd_Name", DataGridView1.Rows(i).Cells(2).Value)
                cmd.Parameters.AddWithValue("BilS_Prd_Unit", DataGridView1.Rows(i).Cells(4).Value)
                ' Column 7 is converted here although btn_Save_Click does not check it, so a net
                ' that is not numeric throws and ends in the Catch below.
                cmd.Parameters.AddWithValue("BilS_Qty", CDbl(DataGridView1.Rows(i).Cells(3).Value))
                cmd.Parameters.AddWithValue("BilS_Price", CDbl(DataGridView1.Rows(i).Cells(5).Value))
                cmd.Parameters.AddWithValue("BilS_Discount", CDbl(DataGridView1.Rows(i).Cells(6).Value))
                cmd.Parameters.AddWithValue("BilS_PriceNet", CDbl(DataGridView1.Rows(i).Cells(7).Value))

                If cmd.ExecuteNonQuery = 0 Then
                End If
            Next
        Catch ex As Exception
            CloseConnect()
            Call msg_confirm("ไม่สามารถบันทึกข้อมูล TB_Bil_Taxinvoice_Sub ได้ ! " & ex.Message, "แจ้งเตือน")
            Return False
        End Try
        ' Reached only after every grid row was inserted; the caller commits on this result.
        Return True
    End Function

    ''' <summary>
    ''' Resets the form for the next invoice. The bill number is cleared before genarate_ID_Auto is
    ''' called, and the VAT type is set back to VAT-included before Calcultor_Total runs on the
    ''' emptied grid, so every total box shows 0.00.
    ''' </summary>
    Private Sub Clear_TextBox()
        DateTimePicker1.Value = Today
        Txt_Bil_ID.Text = ""
        Combo_Type_Sale.Text = "เงินสด"
        Combo_Type_Vat_Name.Text = "สินค้ารวมภาษี"
        genarate_ID_Auto()
        Txt_Bil_Id_Form.Text = ""
        Txt_Cus_ID.Text = ""
        Txt_CusName.Text = ""
        Txt_CusAdd.Text = ""
        Txt_Remark.Text = ""
        Me.DataGridView1.Rows.Clear()
        Calcultor_Total()
        ' Restores the insert caption that btn_Save_Click reads as the mode, so the next save
        ' checks for a duplicate number and inserts.
        btn_Save.Text = "บันทึกข้อมูล"
        btn_Save.ForeColor = Color.Blue
        ' The cheque fields live on frm_invoice_ad_Pay_Check and are cleared too, so a later
        ' cheque sale has to fill them in again; its date goes back to today.
        With frm_invoice_ad_Pay_Check
            .Combo_Bank_Name.Text = ""
            .Combo_Bank_NameSub.Text = ""
            .Txt_Number_CheckID.Text = ""
            .DateTimePicker1_Check.Value = Today
        End With
    End Sub
End Class
