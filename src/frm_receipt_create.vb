' Runs a receipt entry form. It loads the current shop, lets the user pick a customer and a
' referenced service bill, and lets them type line items into DataGridView1, recomputing row
' amounts and VAT totals whenever cells, the VAT mode or the VAT rate change. Totals flow one way:
' Calcurator_Gridview formats each row and then calls Calcultor_Total, which fills the summary
' text boxes that Insert_into and Update_Table later read back with CDbl. Saving validates the
' form, then either inserts or updates one tbl_receipt header and rewrites its tbl_receipt_detail
' rows, then previews the printed receipt. Transfer payment details are held on the shared
' frm_receipt_ad_Pay_Check instance, which is read at save time and reset by Clear_TextBox.
Imports DevExpress.XtraEditors.Controls
Imports System.Data.SqlClient
Imports Telerik.Reporting
Imports Telerik.Reporting.Processing
Imports System.Drawing.Printing
Public Class frm_receipt_create
    Dim MaxID As Integer = 0     'MaxID dataGridview
    ''' <summary>
    ''' Table, document type and prefix are passed together to M_bill_running_number, both to
    ''' generate the next bill number and to record the used number after a successful insert.
    ''' </summary>
    Dim tbleName As String = "tbl_receipt" ' ชื่อตาราง
    Dim docType As String = "ใบเสร็จรับเงิน" ' ชื่อประเภทเอกสาร
    Dim prefix As String = "RC" ' ตัวอักษร นำหน้าเลขที่เอกสาร
    ''' <summary>
    ''' Sent as the RowsID column value by Insert_into.
    ''' </summary>
    Dim RowsID As Integer = 0   'นับจำนวน แถว dataGridview
    Dim Qty As Double ' จำนวนสินค้ารวม
    Dim Price As Double ' ราคาสินค้า/หน่วย
    Dim T_Price As Double ' ราคารวม
    Dim Discount As Double ' ส่วนลด
    Dim PriceNet As Double ' สุทธิ
    ''' <summary>
    ''' Upper bound of the print loop in Print_Preview_invoice: 0 gives one preview, 1 gives two.
    ''' </summary>
    Dim Count_Print As Integer
    Private Sub frm_invoice_ad_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor
        Me.Icon = My.Resources.Home_icon
        ' These two boxes are filled only through their buttons. The KeyPress handler also
        ' swallows typing in Txt_Bil_ID.
        Txt_Bil_ID.ReadOnly = True
        Txt_Bil_ID_Form_Service.ReadOnly = True
        'Set Font DtaGridView
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            ' Column 2 holds the row number that the add and delete logic maintain. Column 3 is
            ' the item text, which must be non-empty before another row can be added.
            .Columns(0).Width = 40
            .Columns(1).Width = 40
            .Columns(2).Width = 40
            .Columns(3).Width = 400
        End With
        ' The shop comes from the ID shown on Frm_main, with quotes doubled so it can sit inside
        ' the SQL literal. Rows(0) below requires that shop row to exist, or loading throws.
        M_cd.Sql = "select * from tb_Shop where Shop_ID='" & Replace(Frm_main.Lbl_ShopID.Text, "'", "''") & "'"
        Dim dt_shop As DataTable = M_cd.cmd_excuteTeDataTable()
        Txt_Shop_ID.Text = dt_shop.Rows(0).Item("Shop_ID").ToString
        Txt_Shop_Name.Text = dt_shop.Rows(0).Item("Shop_Name").ToString
        Txt_Shop_Add.Text = dt_shop.Rows(0).Item("Shop_Address").ToString + " " + dt_shop.Rows(0).Item("Shop_Phone").ToString
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub frm_invoice_ad_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Resets the fields and the shared payment form so the next opening starts blank. This
        ' also runs after Insert_into and Update_Table have already cleared the form and called
        ' Me.Close.
        Clear_TextBox()
    End Sub
    Private Sub Txt_Shop_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Bil_ID.KeyPress, Txt_Shop_ID.KeyPress, Txt_Cus_ID.KeyPress, Combo_Type_M.KeyPress, Combo_Type_Vat.KeyPress
        ' Marks every key press as handled, so these five controls take no typed text and change
        ' only through code, buttons or list selection.
        e.Handled = True
    End Sub
    Private Sub Txt_Bil_ID_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles Txt_Bil_ID.ButtonClick
        genarate_ID_Auto()
    End Sub
    Friend Sub genarate_ID_Auto() ' Run no bill
        ' Without a shop ID no number is generated, and Txt_Bil_ID keeps its current text.
        If Txt_Shop_ID.Text <> "" Then
            Dim autoNo_Bill As String = M_bill_running_number.GenerateNewBillNumber(docType, prefix)
            Txt_Bil_ID.Text = autoNo_Bill
        End If
    End Sub
    Private Sub Txt_Cus_ID_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles Txt_Cus_ID.ButtonClick
        ' Opens the default instance of the customer picker modally, with a receipt-specific
        ' title.
        With frm_customer_select
            .Text = "เลือกรายชื่อลูกค้าออกใบเสร็จรับเงิน"
            .ShowDialog()
        End With
    End Sub
    Private Sub Txt_Bil_Id_Form_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles Txt_Bil_ID_Form_Service.ButtonClick
        ' A customer is required first because the bill picker's header shows Txt_CusName.
        If Txt_Cus_ID.Text = "" Then
            M_cd.msg_confirm("กรุณาเลือกรายชื่อลูกค้าก่อน !", "แจ้งเตือน")
            Exit Sub
        End If
        With frm_receipt_selece_fom_Bil
            .AccordionControlElement1.Expanded = True
            .Lbl_Header_Reservation.Text = "เลือกรายการบิลอ้างอิงบริการ  ( " + Txt_CusName.Text + " )"
            .ShowDialog()
        End With
    End Sub
    Private Sub DataGridView1_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        Calcurator_Gridview()
    End Sub
    ''' <summary>
    ''' Recomputes every row from column 4 (quantity), 6 (unit price) and 7 (discount) into column 8
    ''' as quantity × price − discount, then rewrites all four cells as "#,##0.00" strings. For
    ''' example, 2, 150 and 20 become "2.00", "150.00", "20.00" and net "280.00". A cell that will
    ''' not convert stops the loop with a message, leaving earlier rows already reformatted and
    ''' skipping Calcultor_Total.
    ''' </summary>
    Friend Sub Calcurator_Gridview() ' คำนวณ ใน dataGridView
        Try
            Dim rowCount = DataGridView1.Rows.Count
            For i As Integer = 0 To rowCount - 1
                ' Assigning the cell's Object to a Double parses formatted text such as "1,234.00"
                ' back to a number under the current culture; non-numeric text throws into the
                ' Catch.
                Dim qty_Item As Double = DataGridView1.Rows.Item(i).Cells(4).Value
                Dim price_Item As Double = DataGridView1.Rows.Item(i).Cells(6).Value
                Dim discount_Item As Double = DataGridView1.Rows.Item(i).Cells(7).Value
                Dim NetVaule_Item As Double = (qty_Item * price_Item) - discount_Item
                DataGridView1.Rows.Item(i).Cells(4).Value = qty_Item.ToString("#,##0.00")
                DataGridView1.Rows.Item(i).Cells(6).Value = price_Item.ToString("#,##0.00")
                DataGridView1.Rows.Item(i).Cells(7).Value = discount_Item.ToString("#,##0.00")
                DataGridView1.Rows.Item(i).Cells(8).Value = NetVaule_Item.ToString("#,##0.00")
            Next
        Catch ex As Exception
            M_cd.msg_confirm("การคำนวผิดพลาด กรุณาระบุข้อมูลให้ถูต้อง !", "แจ้งเตือน")
            Exit Sub
        End Try
        ' Placed after the Try so totals are refreshed only when every row converted.
        Calcultor_Total()
    End Sub
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Clicks on the column header row (RowIndex −1) or the row header (ColumnIndex −1) are
        ' ignored.
        If e.RowIndex >= 0 Then
            If e.ColumnIndex >= 0 Then
                With DataGridView1
                    ' nRow is read before Rows.Add, so it is the index of the appended row. With
                    ' three rows, for example, the new row is index 3 and shows number 4.
                    Dim nRow = .Rows.Count
                    Try
                        If .Columns(e.ColumnIndex).HeaderText = "เพิ่ม" Then
                            If DataGridView1.Rows(e.RowIndex).Cells(3).Value <> "" Then
                                .Rows.Add()
                                .Rows(nRow).Height = 30
                                .Rows(nRow).Cells(2).Value = (nRow + 1)
                                .Rows(nRow).Cells(3).Value = ""
                                ' Defaults of quantity 1, unit "-" and zero amounts let the new
                                ' row compute to 0.00 and pass the numeric checks in
                                ' btn_Save_Click.
                                .Rows(nRow).Cells(4).Value = "1"
                                .Rows(nRow).Cells(5).Value = "-"
                                .Rows(nRow).Cells(6).Value = "0.00"
                                .Rows(nRow).Cells(7).Value = "0.00"
                                .Rows(nRow).Cells(8).Value = "0.00"
                            End If
                        ElseIf .Columns(e.ColumnIndex).HeaderText = "ลบ" Then
                            ' Delete works only while more than one row exists, so the grid never
                            ' drops below one row through this button.
                            If nRow > 1 Then
                                ' Removes DataGridView1.CurrentRow, then renumbers column 2 from 1
                                ' so the numbers stay contiguous after the gap.
                                DataGridView1.Rows.RemoveAt(DataGridView1.CurrentRow.Index)
                                Dim rowCount As Integer = DataGridView1.Rows.Count - 1
                                For i As Integer = 0 To rowCount
                                    DataGridView1.Rows(i).Cells(2).Value = i + 1
                                Next
                                Calcultor_Total()
                            End If
                        End If
                        ' Runs after either branch and after clicks in any other column, so every
                        ' click reformats all rows and refreshes the totals.
                        Calcurator_Gridview()
                    Catch ex As Exception
                        M_cd.msg_confirm("เกิดข้อผิดพลาด ! " & ex.Message, "แจ้งเตือน")
                    End Try
                End With
            End If
        End If
    End Sub
    Private Sub Combo_Type_Vat_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Type_Vat.SelectedIndexChanged
        Calcultor_Total()
    End Sub
    Private Sub Combo_Vat_Persen_TextChanged(sender As Object, e As EventArgs) Handles Combo_Vat_Persen.TextChanged
        ' Text that does not parse, such as an empty box while typing, leaves the totals as they
        ' were.
        If IsNumeric(Combo_Vat_Persen.Text) Then
            Calcultor_Total()
        End If
    End Sub
    ''' <summary>
    ''' Sums quantity, discount and net amount over all grid rows, then derives the VAT figures
    ''' according to Combo_Type_Vat. With an empty grid the loop does not run and every box shows
    ''' 0.00.
    ''' </summary>
    Friend Sub Calcultor_Total()
        ' Falls back to 7 when the rate text is not numeric, so totals can still be shown.
        Dim Persen_Value As Double = 7
        If IsNumeric(Combo_Vat_Persen.Text) Then
            Persen_Value = CDbl(Combo_Vat_Persen.Text)
        End If
        Dim V_Y_PriceS As Double = 0
        Dim V_S_PriceS As Double = 0
        Dim V_PriceS As Double = 0
        Dim V_Discount As Double = 0
        Dim V_PriceSNext As Double = 0
        Dim V_PriceSNext_Vat As Double = 0
        Dim V_PriceSExvat As Double = 0
        Dim Rows As Integer = DataGridView1.RowCount - 1
        For i As Integer = 0 To Rows
            ' Each row's quantity is summed as a Double, so fractional quantities count in full in
            ' the total quantity.
            V_Y_PriceS = V_Y_PriceS + Convert.ToDouble(CDbl(DataGridView1.Rows.Item(i).Cells(4).Value)) ' จำนวน
            V_S_PriceS = V_S_PriceS + Convert.ToDouble(CDbl(DataGridView1.Rows.Item(i).Cells(7).Value)) ' ส่วนลดสินค้า
            V_PriceSNext = V_PriceSNext + Convert.ToDouble(CDbl(DataGridView1.Rows.Item(i).Cells(8).Value)) ' ราคารวม เป็นเงิน
        Next
        ' Gross before discounts is rebuilt as net plus discounts; for example, net 280 and
        ' discount 20 give 300.00.
        V_PriceS = V_PriceSNext + V_S_PriceS
        Txt_Total_Qty.Text = V_Y_PriceS.ToString("#,##0.00") 'จำนวนทั้งหมด
        Txt_Total_Price.Text = V_PriceS.ToString("#,##0.00") ' รวมเป็นเงินทั้งหมดไม่รวมส่วนลด
        Txt_Total_Discount.Text = V_S_PriceS.ToString("#,##0.00") ' ส่วนลดสินค้าทั้งหมด
        Txt_Total_PriceNext.Text = V_PriceSNext.ToString("#,##0.00") ' รวมเป็นเงินทั้งหมด หัก ส่วนลด
        ' When prices already include VAT, the tax is extracted as net × rate / (100 + rate). For
        ' example, 1,070 at 7% gives VAT 70.00 and ex-VAT 1,000.00, and the grand total stays
        ' 1,070.00.
        If Combo_Type_Vat.Text = "ราคารวมภาษี" Then
            V_PriceSNext_Vat = V_PriceSNext * (Persen_Value / (100 + Persen_Value))
            V_PriceSExvat = V_PriceSNext - V_PriceSNext_Vat
            Dim V_NetVaule As Double = V_PriceSExvat + V_PriceSNext_Vat
            Txt_Total_PriceNext.Text = V_PriceSNext.ToString("#,##0.00")
            Txt_Total_Ex_Vat.Text = V_PriceSExvat.ToString("#,##0.00")
            Txt_Vat.Text = V_PriceSNext_Vat.ToString("#,##0.00") 'ภาษี
            Txt_Total_Next_vat.Text = V_NetVaule.ToString("#,##0.00")
        Else
            ' Otherwise VAT is added on top: 1,000 at 7% gives VAT 70.00 and a total of 1,070.00,
            ' and Txt_Total_Ex_Vat shows the net amount itself.
            V_PriceSNext_Vat = V_PriceSNext * Persen_Value / 100
            V_PriceSExvat = V_PriceSNext - V_PriceSNext_Vat
            Dim V_NetVaule As Double = V_PriceSNext + V_PriceSNext_Vat
            Txt_Total_PriceNext.Text = V_PriceSNext.ToString("#,##0.00")
            Txt_Total_Ex_Vat.Text = V_PriceSNext.ToString("#,##0.00")
            Txt_Vat.Text = V_PriceSNext_Vat.ToString("#,##0.00") 'ภาษี
            Txt_Total_Next_vat.Text = V_NetVaule.ToString("#,##0.00") 'รวมมูลค่าที่รวม VAT
        End If
    End Sub
    ''' <summary>
    ''' Checks run in a fixed order and stop at the first failure: customer, bill number, service
    ''' bill, transfer details when paying by "โอน", at least one row, receiver, numeric VAT rate,
    ''' numeric row cells, then account book. The button caption then chooses insert, after a
    ''' duplicate-number check, or update.
    ''' </summary>
    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        If Txt_Cus_ID.Text = "" Then
            Txt_Cus_ID.Focus()
            M_cd.msg_confirm("กรุณาลงชื่อลูกค้า !", "แจ้งเตือน")
        ElseIf Txt_Bil_ID.Text = "" Then
            Txt_Bil_ID.Focus()
            M_cd.msg_confirm("กรุณารันเลขบิล !", "แจ้งเตือน")
        ElseIf Txt_Bil_ID_Form_Service.Text = "" Then
            Txt_Bil_ID_Form_Service.Focus()
            M_cd.msg_confirm("กรุณาเลือกเลขอ้างอิงบิลบริการ !", "แจ้งเตือน")
        Else
            ' Transfer details are read from the shared pay form. When one is missing, the dialog
            ' reopens after the message and the save stops, so the user can complete it.
            If Combo_Type_M.Text = "โอน" Then
                With frm_receipt_ad_Pay_Check
                    If .Combo_Bank_Name.Text = "" Then
                        .Combo_Bank_Name.Focus()
                        M_cd.msg_confirm("กรุณาระบุ ชื่อธนาคาร", "แจ้งเตือน")
                        Open_frm_invoice_ad_Pay_ChecK()
                        Exit Sub
                    ElseIf .Combo_Bank_NameSub.Text = "" Then
                        .Combo_Bank_NameSub.Focus()
                        M_cd.msg_confirm("กรุณาระบุ ชื่อสาขา", "แจ้งเตือน")
                        Open_frm_invoice_ad_Pay_ChecK()
                        Exit Sub
                    ElseIf .Txt_Number_CheckID.Text = "" Then
                        .Txt_Number_CheckID.Focus()
                        M_cd.msg_confirm("กรุณาระบุ เลขที่โอน", "แจ้งเตือน")
                        Open_frm_invoice_ad_Pay_ChecK()
                        Exit Sub
                    End If
                End With
            End If
            If DataGridView1.Rows.Count = 0 Then M_cd.msg_confirm("ยังไม่มีรายการ !", "แจ้งเตือน") : Exit Sub
            If Combo_EM_Money.Text = "" Then
                Combo_EM_Money.Focus()
                M_cd.msg_confirm("กรุณาลงชื่อผู้รับเงิน !", "แจ้งเตือน")
                Exit Sub
            End If
            ' Calcultor_Total would quietly use 7 for non-numeric text, so the rate that gets
            ' stored is checked here.
            If IsNumeric(Combo_Vat_Persen.Text) = False Then
                Combo_Vat_Persen.Focus()
                M_cd.msg_confirm("กรุณาระบุภาษีเป็นตัวเลข !", "แจ้งเตือน")
                Exit Sub
            End If
            'Check Cell Number
            With Me.DataGridView1
                Dim rowCount_ As Integer = (.Rows.Count - 1)
                For i As Integer = 0 To rowCount_
                    ' The grid can still hold typed text that Calcurator_Gridview rejected. The
                    ' first bad cell is made current so the user lands on it.
                    If IsNumeric(.Rows(i).Cells(4).Value) = False Then
                        .CurrentCell = .Rows(i).Cells(4)
                        M_cd.msg_confirm("กรุณาระบุจำนวนเป็นตัวเลข !", "แจ้งเตือน")
                        Exit Sub
                    ElseIf IsNumeric(.Rows(i).Cells(6).Value) = False Then
                        .CurrentCell = .Rows(i).Cells(6)
                        M_cd.msg_confirm("กรุณาระบุราคาเป็นตัวเลข !", "แจ้งเตือน")
                        Exit Sub
                    ElseIf IsNumeric(.Rows(i).Cells(7).Value) = False Then
                        .CurrentCell = .Rows(i).Cells(7)
                        M_cd.msg_confirm("กรุณาระบุส่วนลดเป็นตัวเลข !", "แจ้งเตือน")
                        Exit Sub
                    End If
                Next
            End With
            ' With no book name only a message is shown, and nothing is saved.
            If Combo_Book_Name.Text = "" Then
                M_cd.msg_confirm("กรุณาระบุชื่อบัญชี !", "แจ้งเตือน")
            Else
                ' The button caption serves as the form's mode, and Clear_TextBox resets it to
                ' "บันทึกข้อมูล".
                If btn_Save.Text = "บันทึกข้อมูล" Then
                    ' An existing header with the same Bil_Tax_ID blocks the insert, and the user
                    ' must generate a new number through the Txt_Bil_ID button.
                    M_cd.Sql = "select count (*) from tbl_receipt where Bil_Tax_ID='" & Replace(Txt_Bil_ID.Text, "'", "''") & "'"
                    If M_cd.cmd_excuteScalar > 0 Then
                        M_cd.msg_confirm("เลขที่เอกสาร (ซ้ำ) คุณไม่สามารถเพิ่ม เลขที่เอกสารซ้ำกันได้ ! " & vbNewLine & vbNewLine & "( กรุณากดปุ่มรันหมายเลขบิลใหม่ )", "แจ้งเตือน")
                        Txt_Bil_ID.Select()
                    Else
                        If M_cd.confirm("คุณต้องการเพิ่มข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
                        Insert_into()
                    End If
                ElseIf btn_Save.Text = "แก้ไขข้อมูล" Then
                    If M_cd.confirm("คุณต้องการแก้ไขข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
                    Update_Table()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Writes the header from the form's controls and totals. On success it rewrites the detail
    ''' rows, refreshes the list forms that are open, records the used running number, previews the
    ''' print, then clears and closes the form. If no row is affected it shows a message and leaves
    ''' the form open with its data.
    ''' </summary>
    Private Sub Insert_into()
        Cursor.Current = Cursors.WaitCursor
        M_cd.connect()
        M_cd.Sql = "insert into tbl_receipt (RowsID,Bil_Tax_ID,Bil_Tax_Date,Bil_Tax_CusID,Bil_Tax_Shop_ID,Bil_Tax_SaleID,Bil_Tax_Type_Sale,Bil_Tax_Type_VatName,Bil_Tax_Remark,Bil_Tax_Qty,Bil_Tax_PriceS,Bil_Tax_Discount,Bil_Tax_PriceSNext,Bil_Tax_PriceSExvat,Bil_Tax_Vat_Persen,Bil_Tax_Vat,Bil_Tax_PriceSNext_Vat,Bil_Tax_Approve,Bil_Tax_EM_Money,Bil_Tax_BankName,Bil_Tax_BankNameSub,Bil_Tax_NumberCheck,Bil_Tax_DateCheck,Bil_Book_ID) values(@RowsID,@Bil_Tax_ID,@Bil_Tax_Date,@Bil_Tax_CusID,@Bil_Tax_Shop_ID,@Bil_Tax_SaleID,@Bil_Tax_Type_Sale,@Bil_Tax_Type_VatName,@Bil_Tax_Remark,@Bil_Tax_Qty,@Bil_Tax_PriceS,@Bil_Tax_Discount,@Bil_Tax_PriceSNext,@Bil_Tax_PriceSExvat,@Bil_Tax_Vat_Persen,@Bil_Tax_Vat,@Bil_Tax_PriceSNext_Vat,@Bil_Tax_Approve,@Bil_Tax_EM_Money,@Bil_Tax_BankName,@Bil_Tax_BankNameSub,@Bil_Tax_NumberCheck,@Bil_Tax_DateCheck,@Bil_Book_ID)"
        ' An empty setting selects Cn, otherwise Cn2. Print_Preview_invoice pairs these with
        ' Cn_Report and Cn_Report2, so each pair must reach the same database for the preview to
        ' find the saved row.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If
        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("RowsID", RowsID)
        M_cd.cmd.Parameters.AddWithValue("Bil_Tax_ID", Txt_Bil_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("Bil_Tax_Date", M_gn.GetdateStart(DateTimePicker1.Value))
        M_cd.cmd.Parameters.AddWithValue("Bil_Tax_CusID", Txt_Cus_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("Bil_Tax_Shop_ID", Txt_Shop_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("Bil_Tax_SaleID", Txt_Bil_ID_Form_Service.Text)
        M_cd.cmd.Parameters.AddWithValue("Bil_Tax_Type_Sale", Combo_Type_M.Text)
        M_cd.cmd.Parameters.AddWithValue("Bil_Tax_Type_VatName", Combo_Type_Vat.Text)
        M_cd.cmd.Parameters.AddWithValue("Bil_Tax_Remark", Txt_Remark.Text)
        ' Totals are read back from the formatted text boxes, so they reflect the last
        ' Calcultor_Total run rather than the grid itself.
        M_cd.cmd.Parameters.AddWithValue("Bil_Tax_Qty", CDbl(Txt_Total_Qty.Text))
        M_cd.cmd.Parameters.AddWithValue("Bil_Tax_PriceS", CDbl(Txt_Total_Price.Text))
        M_cd.cmd.Parameters.AddWithValue("Bil_Tax_Discount", CDbl(Txt_Total_Discount.Text))
        M_cd.cmd.Parameters.AddWithValue("Bil_Tax_PriceSNext", CDbl(Txt_Total_PriceNext.Text))
        M_cd.cmd.Parameters.AddWithValue("Bil_Tax_PriceSExvat", CDbl(Txt_Total_Ex_Vat.Text))
        ' This line has no fallback to 7; btn_Save_Click requires a numeric rate before saving.
        M_cd.cmd.Parameters.AddWithValue("Bil_Tax_Vat_Persen", CDbl(Combo_Vat_Persen.Text))
        M_cd.cmd.Parameters.AddWithValue("Bil_Tax_Vat", CDbl(Txt_Vat.Text))
        M_cd.cmd.Parameters.AddWithValue("Bil_Tax_PriceSNext_Vat", CDbl(Txt_Total_Next_vat.Text))
        ' Approval is written as "-" here and in Update_Table.
        M_cd.cmd.Parameters.AddWithValue("Bil_Tax_Approve", "-")
        M_cd.cmd.Parameters.AddWithValue("Bil_Tax_EM_Money", Combo_EM_Money.Text)
        Dim frm As frm_receipt_ad_Pay_Check = My.Forms.frm_receipt_ad_Pay_Check
        ' For payments other than "โอน", the bank fields are empty strings and the cheque date
        ' falls back to the receipt date.
        If Combo_Type_M.Text = "โอน" Then 'enter value
            M_cd.cmd.Parameters.AddWithValue("Bil_Tax_BankName", frm.Combo_Bank_Name.Text)
            M_cd.cmd.Parameters.AddWithValue("Bil_Tax_BankNameSub", frm.Combo_Bank_NameSub.Text)
            M_cd.cmd.Parameters.AddWithValue("Bil_Tax_NumberCheck", frm.Txt_Number_CheckID.Text)
            M_cd.cmd.Parameters.AddWithValue("Bil_Tax_DateCheck", M_gn.GetdateStart(frm.DateTimePicker1_Check.Value))
        Else 'enter empty
            M_cd.cmd.Parameters.AddWithValue("Bil_Tax_BankName", "")
            M_cd.cmd.Parameters.AddWithValue("Bil_Tax_BankNameSub", "")
            M_cd.cmd.Parameters.AddWithValue("Bil_Tax_NumberCheck", "")
            M_cd.cmd.Parameters.AddWithValue("Bil_Tax_DateCheck", M_gn.GetdateStart(DateTimePicker1.Value))
        End If
        ' Clears only the local variable; the default form instance keeps its values until
        ' Clear_TextBox resets them.
        frm = Nothing
        M_cd.cmd.Parameters.AddWithValue("Bil_Book_ID", Lbl_Book_ID.Text)
        If M_cd.cmd.ExecuteNonQuery() = 0 Then
            M_cd.msg_confirm("เพิ่มข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
        Else
            ' Runs only after the header insert affected a row. Errors in the detail step are
            ' reported there without removing the header.
            Insert_tbl_receipt_detail()
            '--------------
            If frm_receipt_Bil_List.Visible = True Then
                frm_receipt_Bil_List.Search_Data()
            End If
            ' The running-number update that follows also happens only on this success path, so a
            ' failed insert does not use up the number.
            If frm_instalment_NumOfpay.Visible = True Then
                frm_instalment_NumOfpay.Get_Data_To_GridView1()
            End If
            'Update Running
            M_bill_running_number.UpdateBillRunning(tbleName, docType, prefix, Txt_Bil_ID.Text)
            '----------------
            M_cd.msg_ok("บันทึกข้อมูล สำเร็จ", "สำเร็จ")
            ' The preview must come before Clear_TextBox because it queries by Txt_Bil_ID.
            Print_Preview_invoice()
            Clear_TextBox()
            ' Closing raises FormClosing, which runs Clear_TextBox once more.
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Uses the same parameters as Insert_into except RowsID, and matches on Bil_Tax_ID, so an
    ''' update cannot change the bill number. Unlike insert, it leaves the running number and the
    ''' instalment form untouched.
    ''' </summary>
    Private Sub Update_Table()
        Cursor.Current = Cursors.WaitCursor
        M_cd.connect()
        M_cd.Sql = "Update tbl_receipt Set Bil_Tax_Date=@Bil_Tax_Date,Bil_Tax_CusID=@Bil_Tax_CusID,Bil_Tax_Shop_ID=@Bil_Tax_Shop_ID,Bil_Tax_SaleID=@Bil_Tax_SaleID,Bil_Tax_Type_Sale=@Bil_Tax_Type_Sale,Bil_Tax_Type_VatName=@Bil_Tax_Type_VatName,Bil_Tax_Remark=@Bil_Tax_Remark,Bil_Tax_Qty=@Bil_Tax_Qty,Bil_Tax_PriceS=@Bil_Tax_PriceS,Bil_Tax_Discount=@Bil_Tax_Discount,Bil_Tax_PriceSNext=@Bil_Tax_PriceSNext,Bil_Tax_PriceSExvat=@Bil_Tax_PriceSExvat,Bil_Tax_Vat_Persen=@Bil_Tax_Vat_Persen,Bil_Tax_Vat=@Bil_Tax_Vat,Bil_Tax_PriceSNext_Vat=@Bil_Tax_PriceSNext_Vat,Bil_Tax_Approve=@Bil_Tax_Approve,Bil_Tax_EM_Money=@Bil_Tax_EM_Money,Bil_Tax_BankName=@Bil_Tax_BankName,Bil_Tax_BankNameSub=@Bil_Tax_BankNameSub,Bil_Tax_NumberCheck=@Bil_Tax_NumberCheck,Bil_Tax_DateCheck=@Bil_Tax_DateCheck,Bil_Book_ID=@Bil_Book_ID Where Bil_Tax_ID=@Bil_Tax_ID"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If
        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("Bil_Tax_ID", Txt_Bil_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("Bil_Tax_Date", M_gn.GetdateStart(DateTimePicker1.Value))
        M_cd.cmd.Parameters.AddWithValue("Bil_Tax_CusID", Txt_Cus_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("Bil_Tax_Shop_ID", Txt_Shop_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("Bil_Tax_SaleID", Txt_Bil_ID_Form_Service.Text)
        M_cd.cmd.Parameters.AddWithValue("Bil_Tax_Type_Sale", Combo_Type_M.Text)
        M_cd.cmd.Parameters.AddWithValue("Bil_Tax_Type_VatName", Combo_Type_Vat.Text)
        M_cd.cmd.Parameters.AddWithValue("Bil_Tax_Remark", Txt_Remark.Text)
        M_cd.cmd.Parameters.AddWithValue("Bil_Tax_Qty", CDbl(Txt_Total_Qty.Text))
        M_cd.cmd.Parameters.AddWithValue("Bil_Tax_PriceS", CDbl(Txt_Total_Price.Text))
        M_cd.cmd.Parameters.AddWithValue("Bil_Tax_Discount", CDbl(Txt_Total_Discount.Text))
        M_cd.cmd.Parameters.AddWithValue("Bil_Tax_PriceSNext", CDbl(Txt_Total_PriceNext.Text))
        M_cd.cmd.Parameters.AddWithValue("Bil_Tax_PriceSExvat", CDbl(Txt_Total_Ex_Vat.Text))
        M_cd.cmd.Parameters.AddWithValue("Bil_Tax_Vat_Persen", CDbl(Combo_Vat_Persen.Text))
        M_cd.cmd.Parameters.AddWithValue("Bil_Tax_Vat", CDbl(Txt_Vat.Text))
        M_cd.cmd.Parameters.AddWithValue("Bil_Tax_PriceSNext_Vat", CDbl(Txt_Total_Next_vat.Text))
        M_cd.cmd.Parameters.AddWithValue("Bil_Tax_Approve", "-")
        M_cd.cmd.Parameters.AddWithValue("Bil_Tax_EM_Money", Combo_EM_Money.Text)
        Dim frm As frm_receipt_ad_Pay_Check = My.Forms.frm_receipt_ad_Pay_Check
        If Combo_Type_M.Text = "โอน" Then 'enter value
            M_cd.cmd.Parameters.AddWithValue("Bil_Tax_BankName", frm.Combo_Bank_Name.Text)
            M_cd.cmd.Parameters.AddWithValue("Bil_Tax_BankNameSub", frm.Combo_Bank_NameSub.Text)
            M_cd.cmd.Parameters.AddWithValue("Bil_Tax_NumberCheck", frm.Txt_Number_CheckID.Text)
            M_cd.cmd.Parameters.AddWithValue("Bil_Tax_DateCheck", M_gn.GetdateStart(frm.DateTimePicker1_Check.Value))
        Else 'enter empty
            M_cd.cmd.Parameters.AddWithValue("Bil_Tax_BankName", "")
            M_cd.cmd.Parameters.AddWithValue("Bil_Tax_BankNameSub", "")
            M_cd.cmd.Parameters.AddWithValue("Bil_Tax_NumberCheck", "")
            M_cd.cmd.Parameters.AddWithValue("Bil_Tax_DateCheck", M_gn.GetdateStart(DateTimePicker1.Value))
        End If
        frm = Nothing
        M_cd.cmd.Parameters.AddWithValue("Bil_Book_ID", Lbl_Book_ID.Text)
        If M_cd.cmd.ExecuteNonQuery() = 0 Then
            M_cd.msg_confirm("แก้ไขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
        Else
            ' Detail rows are fully replaced: the bill's old rows are deleted before the grid is
            ' inserted again.
            Insert_tbl_receipt_detail()
            If frm_receipt_Bil_List.Visible = True Then
                frm_receipt_Bil_List.Search_Data()
            End If
            M_cd.msg_ok("แก้ไขข้อมูล สำเร็จ", "สำเร็จ")
            Print_Preview_invoice()
            Clear_TextBox()
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Rewrites the bill's detail lines to match the grid, in two phases: it deletes any existing
    ''' rows for Txt_Bil_ID, then inserts one row per grid row. This lets the same method serve both
    ''' insert and update.
    ''' </summary>
    Private Sub Insert_tbl_receipt_detail()
        Cursor.Current = Cursors.WaitCursor
        M_cd.Sql = "select count (*) from tbl_receipt_detail Where BilS_Tax_ID='" & Replace(Txt_Bil_ID.Text, "'", "''") & "'"
        If M_cd.cmd_excuteScalar > 0 Then
            Try
                ' Errors from the delete are swallowed, and insertion continues regardless.
                M_cd.Sql = "delete from tbl_receipt_detail Where BilS_Tax_ID='" & Replace(Txt_Bil_ID.Text, "'", "''") & "'"
                If M_cd.cmd_excuteNonquery = 0 Then
                End If
            Catch ex As Exception

            End Try
        End If
        Try
            ' The connection is opened once, and each row gets its own new command.
            M_cd.connect()
            Dim Row As Integer = DataGridView1.Rows.Count - 1
            For i As Integer = 0 To Row
                M_cd.Sql = "insert into tbl_receipt_detail (BilS_Tax_Shop_ID,BilS_Tax_ID,BilS_Prd_ID,BilS_Prd_Name,BilS_Prd_Unit,BilS_Qty,BilS_Price,BilS_Discount) values(@BilS_Tax_Shop_ID,@BilS_Tax_ID,@BilS_Prd_ID,@BilS_Prd_Name,@BilS_Prd_Unit,@BilS_Qty,@BilS_Price,@BilS_Discount)"
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
                Else
                    M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
                End If
                M_cd.cmd.Parameters.Clear()
                M_cd.cmd.Parameters.AddWithValue("BilS_Tax_Shop_ID", Txt_Shop_ID.Text)
                M_cd.cmd.Parameters.AddWithValue("BilS_Tax_ID", Txt_Bil_ID.Text)
                ' The product ID is fixed at "-" and the item is free text from column 3. Only
                ' quantity, price and discount are stored; the net amount in column 8 is not.
                M_cd.cmd.Parameters.AddWithValue("BilS_Prd_ID", "-")
                M_cd.cmd.Parameters.AddWithValue("BilS_Prd_Name", DataGridView1.Rows.Item(i).Cells(3).Value)
                M_cd.cmd.Parameters.AddWithValue("BilS_Prd_Unit", DataGridView1.Rows.Item(i).Cells(5).Value)
                M_cd.cmd.Parameters.AddWithValue("BilS_Qty", CDbl(DataGridView1.Rows.Item(i).Cells(4).Value))
                M_cd.cmd.Parameters.AddWithValue("BilS_Price", CDbl(DataGridView1.Rows.Item(i).Cells(6).Value))
                M_cd.cmd.Parameters.AddWithValue("BilS_Discount", CDbl(DataGridView1.Rows.Item(i).Cells(7).Value))
                If M_cd.cmd.ExecuteNonQuery() = 0 Then
                End If
            Next
        Catch ex As Exception
            ' A failing row ends the loop, and rows inserted before it stay in the table.
            M_cd.msg_confirm("ไม่สามารถบันทึกข้อมูล tbl_receipt_detail ได้ ! " & ex.Message, "แจ้งเตือน")
        End Try
    End Sub
    ''' <summary>
    ''' Returns the form to a blank insert state: today's date, cash payment, VAT-inclusive pricing,
    ''' a fresh bill number, no customer or rows, zero totals, and an empty shared payment form.
    ''' </summary>
    Private Sub Clear_TextBox()
        DateTimePicker1.Value = Today
        Txt_Bil_ID.Text = ""
        Combo_Type_M.Text = "เงินสด"
        Combo_Type_Vat.Text = "ราคารวมภาษี"
        ' The number is blanked and then regenerated, so after clearing the box holds a new number
        ' whenever a shop is loaded.
        genarate_ID_Auto()
        Txt_Bil_ID_Form_Service.Text = ""
        Txt_Cus_ID.Text = ""
        Txt_CusName.Text = ""
        Txt_CusAdd.Text = ""
        Txt_Remark.Text = ""
        Combo_Book_Name.Text = ""
        Combo_Book_Name.Enabled = True
        Lbl_Book_ID.Text = "-"
        ' With the grid emptied, the following Calcultor_Total sets every total to 0.00.
        DataGridView1.Rows.Clear()
        Calcultor_Total()
        btn_Save.Text = "บันทึกข้อมูล"
        btn_Save.ForeColor = Color.Blue

        With frm_receipt_ad_Pay_Check
            .Combo_Bank_Name.Text = ""
            .Combo_Bank_NameSub.Text = ""
            .Txt_Number_CheckID.Text = ""
            .DateTimePicker1_Check.Value = Today
        End With
    End Sub
    Private Sub Combo_Book_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Book_Name.SelectedIndexChanged
        ' Only changes made while the combo has focus look up the book, so programmatic text
        ' changes leave Lbl_Book_ID as set elsewhere.
        If Combo_Book_Name.Focused Then
            ' Matches on name, a space and location joined, which is the same shape as the combo's
            ' text.
            M_cd.Sql = "select Book_ID from TB_Book_Bank where (Book_Name+' '+Book_Loca)='" & Replace(Combo_Book_Name.Text, "'", "''") & "'"
            Lbl_Book_ID.Text = M_cd.cmd_excuteScalar()
        End If
    End Sub
    ''' <summary>
    ''' Shows a modal report preview of the saved receipt once, or twice when CheckEdit_Print_Poppy
    ''' is checked. Each pass builds a fresh report bound to a SQL data source for the current bill
    ''' number.
    ''' </summary>
    Private Sub Print_Preview_invoice()
        If CheckEdit_Print_Poppy.Checked = True Then
            Count_Print = 1
        Else
            Count_Print = 0
        End If
        For i As Integer = 0 To Count_Print
            With frm_Repot_Print_Preview
                Cursor.Current = Cursors.WaitCursor
                ' The join returns one row per detail line, with shop and customer columns, and
                ' Thai-formatted receipt and cheque dates.
                M_cd.Sql = String.Format("Select FORMAT(TIV.Bil_Tax_Date,'dd MMMM yyyy','TH')as Bil_DateTH,FORMAT(TIV.Bil_Tax_DateCheck,'dd MMMM yyyy','TH')as DateCheckTH,* from tbl_receipt TIV inner join tb_Shop TSH ON TIV.Bil_Tax_Shop_ID=TSH.Shop_ID inner join tb_Customer TC ON TIV.Bil_Tax_CusID=TC.CS_ID inner join tbl_receipt_detail TIVS ON TIV.Bil_Tax_ID=TIVS.BilS_Tax_ID Where TIV.Bil_Tax_ID='" & Replace(Txt_Bil_ID.Text, "'", "''") & "'")
                Dim Report_bill As New Print_Preview_Bil_receipt()
                Dim _source As Telerik.Reporting.SqlDataSource = New Telerik.Reporting.SqlDataSource()
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    _source.ConnectionString = M_cnreport.Cn_Report
                    _source.SelectCommand = M_cd.Sql
                Else
                    _source.ConnectionString = M_cnreport.Cn_Report2
                    _source.SelectCommand = M_cd.Sql
                End If
                Dim E_Money As New M_gn.MoneyExt
                ' The same SQL also runs directly so the grand total can be written in Thai words.
                ' Rows(0) needs the inner joins to return a row, which requires at least one
                ' detail row plus a matching shop and customer.
                Dim dt_Preview As DataTable = M_cd.cmd_excuteTeDataTable
                Dim Print_N_Receiptprice As Double = dt_Preview.Rows(0)("Bil_Tax_PriceSNext_Vat")
                Report_bill.Txt_Money_TH.Value = "( " + E_Money.NumberToThaiWord(Print_N_Receiptprice) + " )"
                ' For cash receipts the cheque date text on the report is cleared.
                If dt_Preview.Rows(0)("Bil_Tax_Type_Sale").ToString = "เงินสด" Then
                    Report_bill.Txt_DateCheckTH.Value = ""
                End If
                ' The first pass is labelled "ต้นฉบับ" and the second "สำเนา".
                If i = 0 Then
                    Report_bill.Txt_Mater_Coppy.Value = "ต้นฉบับ"
                Else
                    Report_bill.Txt_Mater_Coppy.Value = "สำเนา"
                End If
                Report_bill.DataSource = _source
                .ReportViewer_PrintPreview.ReportSource = Report_bill
                .ReportViewer_PrintPreview.RefreshReport()
                ' The preview is modal, so the second preview opens only after the first closes.
                .ShowDialog()
            End With
        Next
    End Sub
    Private Sub Combo_Type_Sale_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Type_M.SelectedIndexChanged
        Open_frm_invoice_ad_Pay_ChecK()
    End Sub
    Private Sub Open_frm_invoice_ad_Pay_ChecK()
        ' Shows the payment dialog only while this form is visible, so value changes made while it
        ' is hidden open nothing.
        If Me.Visible = True Then
            If Combo_Type_M.Text = "โอน" Then
                With frm_receipt_ad_Pay_Check
                    .ShowDialog()
                End With
            End If
        End If
    End Sub
End Class
