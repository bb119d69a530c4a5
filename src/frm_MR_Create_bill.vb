' Builds and saves a material requisition bill: header fields for project, home, request and
' approval sit above a grid of item lines, with a grand-total row kept at the bottom. Item lines
' arrive through a selection dialog. Each valid edit of quantity, price or service cost reruns
' Calcultor_Total, which drops the old total row, reformats every line and appends a fresh total.
' The save button's caption picks the mode: insert creates the header, reads its new key and
' writes the lines, while edit updates the header found by header_id and rewrites its lines. Both
' paths check the detail_saved flag set by Insert_into_detail before their success step, then
' refresh the bill list if it is open, show the print preview and close the form.
Imports System.ComponentModel
Imports DevExpress.XtraEditors.Menu
Imports DevExpress.Utils.Extensions

Public Class frm_MR_Create_bill
    Dim MaxID As Integer = 0
    ''' <summary>
    ''' tbleName, docType and prefix are always passed together to the running-number calls, so the
    ''' generated number and the counter update refer to the same series.
    ''' </summary>
    Dim tbleName As String = "tbl_MR_Header"
    Dim docType As String = "ใบเบิกวัสดุ"
    Dim prefix As String = "MR"
    ''' <summary>
    ''' Key of the header being edited. Update_Table uses it as mr_id, btn_Save_Click refuses to
    ''' update when it is zero or less, and FormClosing resets it to 0.
    ''' </summary>
    Public header_id As Integer
    ''' <summary>
    ''' Hold the summed quantity and the summed line subtotal from the last Calcultor_Total run.
    ''' </summary>
    Dim Total_qty_net As Double = 0
    Dim Total_price_net As Double = 0
    ''' <summary>
    ''' Row picked by the last content click, where -1 means none. Btn_Delete_Click resets it to -1
    ''' after deleting, so a repeated click cannot remove a different row.
    ''' </summary>
    Dim selectedRowIndex As Integer = -1
    ''' <summary>
    ''' PrdIdSelect decides whether the delete menu item is enabled, and PrdNameSelect is shown in
    ''' the delete confirmation.
    ''' </summary>
    Dim PrdIdSelect, PrdNameSelect As String
    ''' <summary>
    ''' Cleared at the start of Insert_into_detail and set only after every line has been written.
    ''' Both save paths test it before their success step.
    ''' </summary>
    Dim detail_saved As Boolean = False

    Private Sub frm_Purchase_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        Cursor.Current = Cursors.WaitCursor
        With Me.DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)             '<----DataGridViewRow
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter   '<----HearderText
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill             '<----Coler Fill
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect '== Select ทั้งแถว
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            ' Column 1 holds the running line number that Btn_Delete_Click rewrites after a
            ' removal.
            .Columns(0).Width = 40

            .Columns(1).Width = 40
            ' Columns 6 to 8 are unit price, unit service cost and line subtotal, the same indices
            ' CellEndEdit and Calcultor_Total use. Without the chk_40 permission those money
            ' columns are hidden.
            For i As Integer = 0 To .Columns.Count - 1
                If M_permiss.HasPermission("chk_40") = False Then
                    If i >= 6 AndAlso i <= 8 Then
                        .Columns(i).Visible = False
                    End If
                End If
            Next
        End With
    End Sub
    ''' <summary>
    ''' Clears the header key, re-enables the home ID box and empties the fields and grid, so the
    ''' next opening starts in insert mode with nothing left from the last bill. Assigning Nothing
    ''' to an Integer stores 0.
    ''' </summary>
    Private Sub frm_MR_Create_bill_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        header_id = Nothing
        Txt_Home_ID.Enabled = True
        Txt_Project_ID.Text = ""
        Txt_Project_Name.Text = ""
        Clear_TextBox()
    End Sub
    Private Sub Txt_Bill_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_bill_number.ButtonClick
        Bill_AutoNumber()
    End Sub
    ''' <summary>
    ''' Asks the running-number generator for the next number in this document series. The new
    ''' number replaces whatever is in the box.
    ''' </summary>
    Friend Sub Bill_AutoNumber()
        Txt_bill_number.Text = M_bill_running_number.GenerateNewBillNumber(docType, prefix)
    End Sub
    ''' <summary>
    ''' Swallows every key press. The status can then change only by picking from the list, and the
    ''' bill number only through the button.
    ''' </summary>
    Private Sub Txt_Status_KeyPress(sender As Object, e As KeyPressEventArgs) Handles combo_Status.KeyPress, Txt_bill_number.KeyPress
        e.Handled = True
    End Sub
    ''' <summary>
    ''' The status tested in the first branch is shown in red; any other status is shown in blue.
    ''' </summary>
    Private Sub Txt_Status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_Status.SelectedIndexChanged
        If combo_Status.Text = "รออนุมัติ" Then
            combo_Status.ForeColor = Color.Red
        Else
            combo_Status.ForeColor = Color.Blue
        End If
    End Sub
    ''' <summary>
    ''' Keeps a single total row at the bottom. The total row leaves column 2 empty, so a last row
    ''' with an empty column 2 is treated as the old total and removed before summing. Without that
    ''' step the old totals would be summed as a line and total rows would pile up.
    ''' </summary>
    Friend Sub Calcultor_Total()
        Dim dataGridView As DataGridView = DataGridView1 ' หรือ DataGridView1 ตามชื่อที่ใช้

        ' ตรวจสอบว่ามีแถวอยู่แล้ว
        If dataGridView.Rows.Count > 0 Then
            Dim lastRowIndex As Integer = dataGridView.Rows.Count - 1 ' แถวสุดท้าย
            Dim lastRowCellValue = dataGridView.Rows(lastRowIndex).Cells(2).Value ' ค่าที่อยู่ในคอลัมน์ที่ 2

            ' ตรวจสอบถ้าค่าคอลัมน์ที่ 2 เป็นค่าว่าง ให้ลบแถว
            If lastRowCellValue Is Nothing OrElse String.IsNullOrWhiteSpace(lastRowCellValue.ToString()) Then
                dataGridView.Rows.RemoveAt(lastRowIndex)
            End If
        End If


        ' Example: quantity 3, unit price 100 and service cost 20 give a subtotal of 3*100 + 3*20
        ' = 360. The cells are written back as "3", "100.00", "20.00" and "360.00".
        For R = 0 To DataGridView1.Rows.Count - 1
            Dim Qty As Double = DataGridView1.Rows(R).Cells(4).Value
            Dim Cost_per_unit As Double = DataGridView1.Rows(R).Cells(6).Value
            Dim Service_cost_R As Double = DataGridView1.Rows(R).Cells(7).Value
            Dim subtotal As Double = (Qty * Cost_per_unit) + (Qty * Service_cost_R)

            ' Cells get formatted text back, not the Double, so later reads convert strings such
            ' as "1,250.00". Qty keeps up to two decimals, so a later recompute reads the fraction.
            DataGridView1.Rows(R).Cells(4).Value = Qty.ToString("#,##0.##")
            DataGridView1.Rows(R).Cells(6).Value = Cost_per_unit.ToString("#,##0.00")
            DataGridView1.Rows(R).Cells(7).Value = Service_cost_R.ToString("#,##0.00")
            DataGridView1.Rows(R).Cells(8).Value = subtotal.ToString("#,##0.00")
        Next
        ' Sums are taken from columns 4, 6, 7 and 8 after the loop has reformatted every line, and
        ' before the new total row is added, so that row is not counted.
        Dim Tot_qty As Double = M_listview.Sum_Column_DataGridView(DataGridView1, 4)
        Dim Tot_Price_qty As Double = M_listview.Sum_Column_DataGridView(DataGridView1, 6)
        Dim Tot_Service_cost_qty As Double = M_listview.Sum_Column_DataGridView(DataGridView1, 7)
        Dim subtotal_qty_price As Double = M_listview.Sum_Column_DataGridView(DataGridView1, 8)
        ' Total_price_net takes the sum of line subtotals, not the sum of unit prices.
        Total_qty_net = Tot_qty
        Total_price_net = subtotal_qty_price
        ' N equals the row count before the add, so it indexes the row that Rows.Add(1) appends.
        ' For example, with 3 lines N is 3.
        Dim N As Integer = Me.DataGridView1.Rows.Count
        Me.DataGridView1.Rows.Add(1)
        Me.DataGridView1.Rows(N).Height = 25  '<-----สามารถปรับความสูงของDataGridViewได้
        Me.DataGridView1.Rows(N).Cells(3).Value = "ยอดรวม"
        ' The quantity total is shown without decimals, so lines of 1.25 and 1 show a total of
        ' "2".
        Me.DataGridView1.Rows(N).Cells(4).Value = Tot_qty.ToString("#,##0")
        Me.DataGridView1.Rows(N).Cells(6).Value = Tot_Price_qty.ToString("#,##0.00")
        Me.DataGridView1.Rows(N).Cells(7).Value = Tot_Service_cost_qty.ToString("#,##0.00")
        Me.DataGridView1.Rows(N).Cells(8).Value = subtotal_qty_price.ToString("#,##0.00")
        ' Styling starts at column 1 and marks the total cells read-only, so the total row cannot
        ' be edited as if it were a line.
        For N1 As Integer = 1 To Me.DataGridView1.Columns.Count - 1
            Me.DataGridView1.Rows(N).Cells(N1).Style.BackColor = Color.LightGray
            Me.DataGridView1.Rows(N).Cells(N1).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
            Me.DataGridView1.Rows(N).Cells(N1).ReadOnly = True
        Next
    End Sub
    ''' <summary>
    ''' Only edits in columns 4, 6 and 7 are checked. A non-numeric entry is replaced by 1 with a
    ''' warning and totals are not recomputed, so typing "abc" as a quantity leaves 1 in the cell. A
    ''' numeric entry reruns Calcultor_Total, which reformats the row and rebuilds the total row.
    ''' </summary>
    Private Sub DataGridView1_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        '<<1:เลือกเฉพาะคอลัมน์ที่ต้องการตรวจสอบ>>
        Dim requiredQtyColumnIndex As Integer = 4        ' คอลัมน์จำนวน (Qty)
        Dim unitCostColumnIndex As Integer = 6           ' คอลัมน์ราคาต่อหน่วย
        Dim unitServiceCostColumnIndex As Integer = 7     ' คอลัมน์ค่าแรงต่อหน่วย (Service Cost)


        '<<2:ตรวจสอบแถวที่ถูกแก้ไข>>
        If e.RowIndex < 0 OrElse e.RowIndex >= DataGridView1.Rows.Count Then
            Return ' ตรวจสอบว่าแถวอยู่ในช่วงที่ถูกต้อง
        End If

        Dim row As DataGridViewRow = DataGridView1.Rows(e.RowIndex)

        '<<3:ตรวจสอบค่าในเซลล์ที่ผ่านการแก้ไข>>
        If e.RowIndex < 0 Then
            Return
        End If

        Select Case e.ColumnIndex
            Case requiredQtyColumnIndex, unitCostColumnIndex, unitServiceCostColumnIndex

                If Not IsNumeric(row.Cells(e.ColumnIndex).Value) Then
                    row.Cells(e.ColumnIndex).Value = 1

                    Dim errorMessage As String

                    Select Case e.ColumnIndex
                        Case requiredQtyColumnIndex
                            errorMessage = "กรุณากรอกจำนวนตัวเลขเท่านั้น"
                        Case unitCostColumnIndex
                            errorMessage = "กรุณากรอกราคาเป็นตัวเลขเท่านั้น"
                        Case Else
                            errorMessage = "กรุณากรอกค่าแรงช่างเป็นตัวเลขเท่านั้น"
                    End Select

                    MessageBox.Show(errorMessage, "ข้อมูลไม่ถูกต้อง", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Else

                    Calcultor_Total()
                End If

        End Select
    End Sub
    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then

            With Me.DataGridView1

                ' Every content click records the row and its ID and name for the delete menu, but
                ' the menu opens only when the clicked column's header text is "...".
                selectedRowIndex = e.RowIndex
                PrdIdSelect = ""

                ' When the row has no column 2 value, as with the total row, the stored ID is
                ' empty and the delete item stays disabled.
                PrdIdSelect = .Rows(e.RowIndex).Cells(2).Value '<--ID
                PrdNameSelect = .Rows(e.RowIndex).Cells(3).Value '<--ชื่อวัสดุ
                '<<<==== สำหรับเมนูลบแถว
                Dim menuLocation = New Point(MousePosition.X, MousePosition.Y)
                If .Columns(e.ColumnIndex).HeaderText = "..." Then
                    ContextMenuStrip1.Show(menuLocation)
                End If

            End With
        End If
    End Sub
    ''' <summary>
    ''' Asks for confirmation by item name, removes the chosen row, renumbers the lines and rebuilds
    ''' the totals.
    ''' </summary>
    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click
        With Me.DataGridView1
            If selectedRowIndex >= 0 AndAlso selectedRowIndex < .Rows.Count Then
                If MsgBox("คุณต้องการลบรายการ ( " & PrdNameSelect & " ) ใช่หรือไม่ ?", vbQuestion + vbYesNo) = vbNo Then
                    Exit Sub
                End If
                .Rows.RemoveAt(selectedRowIndex)

                For i As Integer = 0 To .Rows.Count - 1
                    .Rows(i).Cells(1).Value = i + 1
                Next
                selectedRowIndex = -1
                Calcultor_Total()
            End If
        End With
    End Sub
    ''' <summary>
    ''' Delete is enabled only when the last clicked row had a non-empty ID.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        Btn_Delete.Enabled = False
        If Not String.IsNullOrEmpty(PrdIdSelect) Then
            Btn_Delete.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' In edit mode, an approved bill refuses new lines. Otherwise the selection dialog receives
    ''' the project name, home name and home ID. Its add-product button is shown only with the chk_7
    ''' permission, and ShowDialog blocks until the dialog closes.
    ''' </summary>
    Private Sub btn_open_ad_Click(sender As Object, e As EventArgs) Handles btn_open_ad.Click
        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        If btn_Save.Text = "แก้ไขข้อมูล" Then
            If combo_Status.Text = "อนุมัติ" Then
                Call M_cd.msg_confirm("อนุมัติแล้วไม่สามารถเพิ่มได้ แนะนำให้เปิดบิลใหม่ !", "แจ้งเตือน")
                Exit Sub
            End If
        End If

        With frm_MR_Select_prd
            .Text = "เลือกรายการวัสดุสำหรับเบิก"
            .txt_projectName.Text = Txt_Project_Name.Text
            .txt_home.Text = Txt_Home_Name.Text
            .Lbl_H_ID.Text = Txt_Home_ID.Text

            If M_permiss.HasPermission("chk_7") = True Then
                .Btn_Open_adPrd.Visible = True
            Else
                .Btn_Open_adPrd.Visible = False
            End If
            .ShowDialog()
        End With
    End Sub
    ''' <summary>
    ''' Returns the form to insert mode: btn_Save_Click matches the caption set here for insert, and
    ''' the status defaults to its approved value. The grid is emptied, including the total row.
    ''' </summary>
    Private Sub Clear_TextBox()
        Txt_Remark.Text = ""
        combo_request_by.Text = ""
        combo_approved_by.Text = ""
        combo_Status.Text = "อนุมัติ"
        DateTimePicker1_bill.Value = Today
        DateTimePicker2_request_date.Value = Today
        DateTimePicker3_approved_date.Value = Today
        btn_Save.Text = "บันทึกข้อมูล"
        btn_Save.ForeColor = Color.Blue

        DataGridView1.Rows.Clear()
    End Sub
    ''' <summary>
    ''' Checks run in order and stop at the first failure, focusing the field concerned.
    ''' </summary>
    Private Function ValidateForm() As Boolean
        If String.IsNullOrWhiteSpace(Txt_bill_number.Text) Then
            Call M_cd.msg_confirm("กรุณา รันเลขบิลเอกสาร !", "แจ้งเตือน")
            Txt_bill_number.Focus()
            Return False
        End If

        If String.IsNullOrWhiteSpace(Txt_Home_ID.Text) Then
            Call M_cd.msg_confirm("กรุณา ระบุรหัสประจำตัวบ้าน !", "แจ้งเตือน")
            Txt_Home_ID.Focus()
            Return False
        End If

        If String.IsNullOrWhiteSpace(combo_approved_by.Text) Then
            Call M_cd.msg_confirm("กรุณา ระบุชื่อผู้อนุมัติ !", "แจ้งเตือน")
            combo_approved_by.Focus()
            Return False
        End If

        ' The request date must fall strictly after the bill date, comparing dates only. A bill on
        ' the 10th with a request on the 10th fails, and a request on the 11th passes.
        If DateTimePicker2_request_date.Value.Date <= DateTimePicker1_bill.Value.Date Then
            Call M_cd.msg_confirm("วันที่ต้องการวัสดุ ไม่ควรเป็นวันเดียวกันกับวันเบิก !", "แจ้งเตือน")
            DateTimePicker2_request_date.Focus()
            Return False
        End If


        ' A grid holding only a total row has a count of 1 and passes here;
        ' ValidateDataGridViewRows catches that case.
        If DataGridView1.Rows.Count = 0 Then
            Call M_cd.msg_confirm("กรุณา ใส่ข้อมูล รายการวัสดุ !", "แจ้งเตือน")
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Counts headers with this bill number, and any count above zero is a duplicate. Only the
    ''' insert path calls it.
    ''' </summary>
    Private Function IsDuplicateBillNumber(billNumber As String) As Boolean
        Call M_cd.connect()
        M_cd.Sql = "SELECT COUNT(*) FROM tbl_MR_Header WHERE mr_number=@mr_number"
        cmd = New SqlClient.SqlCommand(M_cd.Sql, If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2))
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@mr_number", billNumber)
        Dim count As Integer = cmd.ExecuteScalar()
        Return count > 0 ' หากนับ > 0 แสดงว่าซ้ำ
    End Function

    ''' <summary>
    ''' Every row except the new-row placeholder and total rows must have a column 2 ID plus a
    ''' numeric quantity and price, and the first bad row stops with a message. Validate_co counts
    ''' rows that pass, so a grid with only a total row fails at the end.
    ''' </summary>
    Private Function ValidateDataGridViewRows() As Boolean
        Dim Validate_co As Integer = 0

        For Each row As DataGridViewRow In DataGridView1.Rows
            If row.IsNewRow Then Continue For ' ข้ามแถวใหม่

            Dim isTotalRow As Boolean = False
            For Each cell As DataGridViewCell In row.Cells
                ' Any row with a cell containing this text is skipped, and the total row written
                ' by Calcultor_Total carries it in column 3.
                If cell.Value IsNot Nothing AndAlso cell.Value.ToString().Trim().Contains("รวม") Then
                    isTotalRow = True
                    Exit For
                End If
            Next

            If isTotalRow Then Continue For ' ข้ามแถวสรุปยอดรวม

            If IsNothing(row.Cells(2).Value) OrElse String.IsNullOrWhiteSpace(row.Cells(2).Value.ToString()) Then
                Call M_cd.msg_confirm("ไม่พบรายการ กรุณาตรวจสอบข้อมูลในตาราง", "แจ้งเตือน")
                Return False
            End If

            Dim qtyValue = row.Cells(4).Value?.ToString()
            Dim qtyNumber As Double = 0
            ' Double.TryParse uses the current culture and allows thousands separators, so
            ' formatted text such as "1,250.00" parses. An empty or missing cell fails.
            If Not Double.TryParse(qtyValue, qtyNumber) Then
                Call M_cd.msg_confirm("พบรายการที่มีจำนวนไม่ถูกต้อง กรุณาตรวจสอบข้อมูลในตารางต้องเป็นตัวเลข", "แจ้งเตือน")
                Return False
            End If

            Dim PriceValue = row.Cells(6).Value?.ToString()
            Dim PriceNumber As Double = 0
            If Not Double.TryParse(PriceValue, PriceNumber) Then
                Call M_cd.msg_confirm("พบรายการที่มีราคาไม่ถูกต้อง กรุณาตรวจสอบข้อมูลในตารางต้องเป็นตัวเลข", "แจ้งเตือน")
                Return False
            End If

            Validate_co += 1
        Next

        If Validate_co = 0 Then
            Call M_cd.msg_confirm("ไม่มีรายการสินค้า กรุณาเพิ่มข้อมูลก่อนบันทึก", "แจ้งเตือน")
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' The save caption selects insert or edit. Both validations run first for either mode; the
    ''' duplicate-number check runs only for insert.
    ''' </summary>
    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        If Not ValidateForm() Then
            Exit Sub
        End If

        If Not ValidateDataGridViewRows() Then
            Exit Sub
        End If

        If btn_Save.Text = "บันทึกข้อมูล" Then
            If IsDuplicateBillNumber(Txt_bill_number.Text) Then
                Call M_cd.msg_confirm("เลขที่เอกสารซ้ำ เลขนี้มีอยู่แล้ว กรุณากดรับเลขใหม่ !", "แจ้งเตือน")
                Txt_bill_number.Focus()
                Return
            End If
            If M_cd.confirm("คุณต้องการบันทึกข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            End If
            Call Insert_into()
        ElseIf btn_Save.Text = "แก้ไขข้อมูล" Then
            If header_id <= 0 Then
                Call M_cd.msg_confirm("ไม่พบรหัสหัวบิล (header_id) ที่จะทำการอัปเดต", "แจ้งเตือน")
                Exit Sub
            End If
            If M_cd.confirm("คุณต้องการแก้ไขข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            End If
            Call Update_Table()
        End If
    End Sub

    ''' <summary>
    ''' Inserts the header and reads its new key in the same batch, writes the lines under that key,
    ''' and advances the running number. On success it shows a message, refreshes the bill list,
    ''' opens the preview and closes the form.
    ''' </summary>
    Private Sub Insert_into()
        Cursor.Current = Cursors.WaitCursor
        Call M_cd.connect()

        ' 1) บันทึกข้อมูลลงในตาราง header (tbl_MR_Header)
        M_cd.Sql = "insert into tbl_MR_Header (
            mr_number,
            mr_date,
            pj_id,
            h_id,
            request_by,
            request_date,
            approved_by,
            approved_date,
            mr_status,
            mr_remark
        ) values(
            @mr_number,
            @mr_date,
            @pj_id,
            @h_id,
            @request_by,
            @request_date,
            @approved_by,
            @approved_date,
            @mr_status,
            @mr_remark
        );
        SELECT SCOPE_IDENTITY();"

        ' SELECT SCOPE_IDENTITY() จะได้ค่า ID ล่าสุดของแถวที่เพิ่ม
        cmd = New SqlClient.SqlCommand(M_cd.Sql, If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2))

        With cmd
            .Parameters.Clear()
            .Parameters.AddWithValue("@mr_number", Txt_bill_number.Text)
            .Parameters.AddWithValue("@mr_date", GetdateStart(DateTimePicker1_bill.Value))
            .Parameters.AddWithValue("@pj_id", Txt_Project_ID.Text)
            .Parameters.AddWithValue("@h_id", Txt_Home_ID.Text)
            .Parameters.AddWithValue("@request_by", combo_request_by.Text)
            .Parameters.AddWithValue("@request_date", GetdateStart(DateTimePicker2_request_date.Value))
            .Parameters.AddWithValue("@approved_by", combo_approved_by.Text)
            .Parameters.AddWithValue("@approved_date", GetdateStart(DateTimePicker3_approved_date.Value))
            .Parameters.AddWithValue("@mr_status", combo_Status.Text)
            .Parameters.AddWithValue("@mr_remark", Txt_Remark.Text)

            ' รันคำสั่ง และคืน ID ล่าสุด
            Dim resultID As Object = .ExecuteScalar()

            ' แปลง resultID เป็น Integer (header_id)
            Dim newHeaderID As Integer
            ' SCOPE_IDENTITY comes back as a decimal such as 57, whose text parses to 57. A null
            ' or unparseable result reports failure and stops, so no lines are written and the
            ' running number is not advanced.
            If resultID Is Nothing OrElse Not Integer.TryParse(resultID.ToString(), newHeaderID) Then
                ' แปลงไม่สำเร็จ
                Call M_cd.msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
                Exit Sub
            End If

            ' 2) บันทึกรายละเอียดการเบิกวัสดุ (Detail) ลงตาราง tbl_MR_item
            Insert_into_detail(newHeaderID)
            ' The saved header holds this number, so the numbering moves on even when its lines fail.
            If Not detail_saved Then
                ' Insert_into_detail has already shown its failure message, so the form stays open
                ' with the grid intact.
                M_bill_running_number.UpdateBillRunning(tbleName, docType, prefix, Txt_bill_number.Text)
                Exit Sub
            End If

            Call M_cd.msg_ok("บันทึกข้อมูลสำเร็จ", "สำเร็จ")

            ' 3) เพิ่มเลขของให้ ไปอัปเดต Doc ถัดไป
            M_bill_running_number.UpdateBillRunning(tbleName, docType, prefix, Txt_bill_number.Text)

            ' 4) Save_data ให้กับ ListView ในหน้า billlist
            If frm_MR_bill_list.Visible Then
                frm_MR_bill_list.Get_Data_To_GridView1()
            End If

            ' 5) สร้าง PDF
            M_bill_document.Fuc_Print_Preview_bill_MR(CStr(newHeaderID))

            ' 6) Clear Value หลังกดบันทึกเสร็จ
            Call Clear_TextBox()
            ' A fresh number is drawn and Calcultor_Total runs on the empty grid, adding a zero
            ' total row. Then Close fires FormClosing, which clears everything again.
            Call Bill_AutoNumber()
            Call Calcultor_Total()

            Me.Close()
        End With
    End Sub

    ''' <summary>
    ''' Updates the header whose mr_id equals header_id. The bill number is not in the SET list, so
    ''' it keeps its saved value.
    ''' </summary>
    Private Sub Update_Table()
        Cursor.Current = Cursors.WaitCursor

        Call M_cd.connect()

        ' 1) นำข้อมูลตาราง header มา แก้ไข ลงใน tbl_MR_Header
        M_cd.Sql = "UPDATE tbl_MR_Header SET 
            mr_date=@mr_date,
            pj_id=@pj_id,
            h_id=@h_id,
            request_by=@request_by,
            request_date=@request_date,
            approved_by=@approved_by,
            approved_date=@approved_date,
            mr_status=@mr_status,
            mr_remark=@mr_remark
            WHERE mr_id=@mr_id"
        cmd = New SqlClient.SqlCommand(M_cd.Sql, If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2))

        With cmd
            .Parameters.Clear()
            .Parameters.AddWithValue("@mr_id", header_id)
            .Parameters.AddWithValue("@mr_date", GetdateStart(DateTimePicker1_bill.Value))
            .Parameters.AddWithValue("@pj_id", Txt_Project_ID.Text)
            .Parameters.AddWithValue("@h_id", Txt_Home_ID.Text)
            .Parameters.AddWithValue("@request_by", combo_request_by.Text)
            .Parameters.AddWithValue("@request_date", GetdateStart(DateTimePicker2_request_date.Value))
            .Parameters.AddWithValue("@approved_by", combo_approved_by.Text)
            .Parameters.AddWithValue("@approved_date", GetdateStart(DateTimePicker3_approved_date.Value))
            .Parameters.AddWithValue("@mr_status", combo_Status.Text)
            .Parameters.AddWithValue("@mr_remark", Txt_Remark.Text)

            ' ExecuteNonQuery returns the affected row count. A count of 0 means no header has
            ' this key, and the lines are left untouched.
            If cmd.ExecuteNonQuery() = 0 Then
                Call M_cd.msg_confirm("แก้ไขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
                Exit Sub
            End If

            ' Lines are replaced, not merged: Insert_into_detail deletes every existing line of
            ' this header before writing the grid.
            Insert_into_detail(header_id)
            If Not detail_saved Then Exit Sub

            ' 2) Save_data ให้กับ ListView ในหน้า billlist
            If frm_MR_bill_list.Visible = True Then
                frm_MR_bill_list.Get_Data_To_GridView1()
            End If

            Call M_cd.msg_ok("แก้ไขข้อมูล สำเร็จ", "สำเร็จ")

            '3) สร้าง PDF
            Call M_bill_document.Fuc_Print_Preview_bill_MR(CStr(header_id))

            Call Clear_TextBox()
            Me.Close()
        End With
    End Sub

    ''' <summary>
    ''' Rewrites all lines of one header. Existing lines for mr_id are deleted first, so saving the
    ''' same bill again does not duplicate them. This delete runs before the Try block, outside its
    ''' failure handling.
    ''' </summary>
    Private Sub Insert_into_detail(mr_id As Integer)
        ' ตรวจสอบความซ้ำซ้อน (ถ้ามี record เก่าของ mr_id นี้ก็ลบก่อน)
        M_cd.Sql = "select count (*) from tbl_MR_item Where mr_id='" & mr_id & "'"
        If M_cd.cmd_excuteScalar() > 0 Then
            M_cd.Sql = "delete from tbl_MR_item Where mr_id='" & mr_id & "'"
            M_cd.cmd_excuteNonquery()
        End If

        ' จากนั้นใส่รายการใหม่เข้าไป
        detail_saved = False
        Try
            Call M_cd.connect()
            With DataGridView1
                For R As Integer = 0 To .Rows.Count - 1

                    Dim Product_ID As String = .Rows(R).Cells(2).Value
                    ' Rows without an ID are skipped, which also leaves out the total row.
                    If String.IsNullOrEmpty(Product_ID) Then
                        Continue For ' ข้ามแถวนี้ไปหากค่าในแถวว่างเปล่า
                    End If

                    Dim Product_Name As String = .Rows(R).Cells(3).Value
                    Dim mr_qty As Double = .Rows(R).Cells(4).Value
                    Dim mr_qty_per_unit As String = .Rows(R).Cells(5).Value
                    Dim mr_cost_unit As Double = .Rows(R).Cells(6).Value
                    Dim mr_service_cost_unit As Double = .Rows(R).Cells(7).Value

                    M_cd.Sql = "insert into tbl_MR_item (
                                mr_id,
                                product_id,
                                quantity,
                                unit_price,
                                unit_service_cost
                            ) values(
                                @mr_id,
                                @product_id,
                                @quantity,
                                @unit_price,
                                @unit_service_cost
                            )"
                    ' A new command is built for each line, so each grid row becomes one insert
                    ' under the same mr_id.
                    cmd = New SqlClient.SqlCommand(M_cd.Sql, If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2))
                    With cmd
                        .Parameters.Clear()
                        .Parameters.AddWithValue("@mr_id", mr_id)
                        .Parameters.AddWithValue("@product_id", Product_ID)
                        .Parameters.AddWithValue("@quantity", mr_qty)
                        .Parameters.AddWithValue("@unit_price", mr_cost_unit)
                        .Parameters.AddWithValue("@unit_service_cost", mr_service_cost_unit)
                        .ExecuteNonQuery()
                    End With
                Next
            End With
            detail_saved = True
        Catch ex As Exception
            ' A failure on any line is reported here. Lines already inserted stay, and the
            ' caller stops before its success message.
            Call M_cd.msg_confirm("ไม่สามารถบันทึกข้อมูล tbl_MR_item ได้ ! " & ex.Message, "แจ้งเตือน")
        End Try

    End Sub

End Class
