' Edits one PR document: a header saved to tbl_PR_Header and a grid of item lines saved to
' tbl_PR_item. Lookup buttons open modal picker forms. Grid edits recompute each line total and
' rebuild a gray sum row through Calcultor_Total. btn_Save_Click validates the header and the
' rows, then picks insert or update from its own caption. Both paths write the header, then call
' Insert_into_detail to replace the lines inside one SqlTransaction and commit. After the commit
' they refresh the list form, preview the bill, clear the form and close it.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

Public Class frm_PR_Create_bill
    Private MaxID As Integer = 0
    ''' <summary>
    ''' docType and prefix go to GenerateNewBillNumber. tbleName, docType and prefix all go to
    ''' UpdateBillRunning after an insert, so the number drawn and the number recorded use the same
    ''' keys.
    ''' </summary>
    Private tbleName As String = "tbl_PR_Header"
    Private docType As String = "ใบขอซื้อ"
    Private prefix As String = "PR"

    ''' <summary>
    ''' These are public so they can be set from outside the form. Saving needs supplier_id and
    ''' division_id above zero, and the edit path also needs header_id above zero.
    ''' </summary>
    Public header_id As Integer
    Public division_id As Integer = 0
    Public supplier_id As Integer = 0
    ''' <summary>
    ''' category_id and productName hold column 0 and column 5 of the last clicked grid row. The
    ''' context menu and the delete confirmation read them.
    ''' </summary>
    Private category_id As String
    Private productName As String
    Private Sub frm_Create_Request_Dealer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        Txt_bill_Number.ReadOnly = True
        txt_suppiler_code.ReadOnly = True
        txt_division_name.ReadOnly = True
        ' Column layout used by the whole form: 0 category id and 1 item id (both hidden), 3
        ' sequence, 5 product name, 6 unit, 7 remark or sum label, 8 quantity, 9 unit price, 10
        ' service cost per unit (hidden), 11 line total.
        With DataGridView1_insertPR
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .Columns(0).Visible = False
            .Columns(1).Visible = False
            .Columns(2).Width = 40
            .Columns(5).Width = 400
            .Columns(6).Width = 80
            .Columns(10).Visible = False
            ' Sorting is switched off so rows keep their order, because Calcultor_Total appends
            ' the sum row last and numbers rows by position.
            For Each column As DataGridViewColumn In .Columns
                column.SortMode = DataGridViewColumnSortMode.NotSortable
            Next
        End With
    End Sub

    ''' <summary>
    ''' With the ids reset on close, the above-zero checks in ValidateForm and btn_Save_Click fail
    ''' until new ids are assigned.
    ''' </summary>
    Private Sub frm_Create_Request_Dealer_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        header_id = 0
        division_id = 0
        supplier_id = 0

    End Sub

    ''' <summary>
    ''' Shows the supplier picker modally through its default form instance. Only its title is set
    ''' here.
    ''' </summary>
    Private Sub Txt_Bil_DL_ID_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txt_suppiler_code.ButtonClick
        With frm_PR_suppiler_select
            .Lbl_Title.Text = "เลือรายชื่อผู้จำหน่าย-ขอซื้อ"
            .ShowDialog()
        End With
    End Sub

    Private Sub ButtonEdit1_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txt_division_name.ButtonClick
        With frm_division_select
            .Lbl_Title.Text = "เลือกฝ่าย/แผนก-ขอซื้อ"
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' A click on the read-only number box draws a fresh number. ValidateForm rejects a blank
    ''' number, and the insert path also checks the number against tbl_PR_Header.
    ''' </summary>
    Private Sub Txt_Bill_ID_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles Txt_bill_Number.ButtonClick
        Call Bill_AutoNumber()
    End Sub

    ''' <summary>
    ''' Puts the form back into insert mode: btn_Save_Click uses the caption restored here to choose
    ''' insert. The grid is emptied, a new number is drawn, and Calcultor_Total adds a zero sum row,
    ''' so the grid ends with that row even when it has no items.
    ''' </summary>
    Friend Sub Clear_TextBox()
        supplier_id = 0
        division_id = 0
        Txt_bill_Number.Text = ""
        Txt_Remark.Text = ""
        Combo_EM_Name.Text = ""
        txt_suppiler_code.Text = ""
        txt_suppiler_name.Text = ""
        txt_division_name.Text = ""
        DateTimePicker1.Value = Today
        DateTimePicker2_Required.Value = Today
        DateTimePicker3_approved_date.Value = Today
        btn_Save.Text = "บันทึกข้อมูล"
        btn_Save.ForeColor = Color.Blue

        DataGridView1_insertPR.Rows.Clear()
        Call Bill_AutoNumber()
        Call Calcultor_Total()
    End Sub

    ''' <summary>
    ''' Reacts only to columns 8, 9 and 10. Line total = qty*unitPrice + qty*serviceCost. For
    ''' example, qty 2, price 50 and service 5 give 100 + 10 = 110, stored as "110.00". All three
    ''' cells must parse, so a blank service cost also blanks the total and shows the warning.
    ''' </summary>
    Private Sub DataGridView1_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1_insertPR.CellEndEdit
        ' ตรวจสอบว่าผู้ใช้แก้ไขคอลัมน์จำนวน (8), ราคา/หน่วย (9) หรือ ค่าบริการ/หน่วย (10) หรือไม่
        Dim grid As DataGridView = CType(sender, DataGridView)
        If e.ColumnIndex = 8 OrElse e.ColumnIndex = 9 OrElse e.ColumnIndex = 10 Then
            Try
                Dim row = grid.Rows(e.RowIndex)

                Dim qtyObj = row.Cells(8).Value?.ToString()
                Dim unitPriceObj = row.Cells(9).Value?.ToString()
                Dim serviceCostObj = row.Cells(10).Value?.ToString()

                Dim qty As Double
                Dim unitPrice As Double
                Dim serviceCost As Double

                If Double.TryParse(qtyObj, qty) AndAlso
               Double.TryParse(unitPriceObj, unitPrice) AndAlso
               Double.TryParse(serviceCostObj, serviceCost) Then

                    ' คำนวณราคาใหม่
                    Dim totalPrice As Double = qty * unitPrice + qty * serviceCost

                    ' ใส่ค่าในคอลัมน์รวมราคา (Column9)
                    row.Cells(11).Value = SafeToDoubleString(totalPrice, "#,##0.00")
                Else
                    row.Cells(11).Value = ""
                    msg_confirm("กรุณากรอก 'จำนวน' และ 'ราคาต่อหน่วย' ให้ถูกต้อง (ต้องเป็นตัวเลข)", "แจ้งเตือน")
                End If
                ' Runs after both branches, so a blanked line total is also reflected in the sum
                ' row.
                Calcultor_Total()

            Catch ex As Exception
                msg_confirm("เกิดข้อผิดพลาดขณะคำนวณราคา: " & ex.Message, "แจ้งเตือน")
            End Try

        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the sum row from nothing. It removes every old sum row, renumbers the rows, adds up
    ''' quantity (column 8) and line total (column 11), and appends a new read-only gray row tagged
    ''' SUM_ROW. The old row is gone before the sums are taken, so it never counts toward them, and
    ''' repeated calls leave just one sum row.
    ''' </summary>
    Friend Sub Calcultor_Total()
        Try
            Dim dgv = Me.DataGridView1_insertPR

            Dim sum_column8 As Double
            Dim sum_column9 As Double

            ' --- 1. ลบแถวรวมเดิมทั้งหมด ---
            For i = dgv.Rows.Count - 1 To 0 Step -1
                ' The loop walks backward so RemoveAt does not shift rows it has not yet visited.
                ' Either the tag or the column 7 label marks a row as a sum row.
                Dim row = dgv.Rows(i)
                If row.IsNewRow Then Continue For

                If row.Tag IsNot Nothing AndAlso row.Tag.ToString() = "SUM_ROW" Then
                    dgv.Rows.RemoveAt(i)
                ElseIf row.Cells(7).Value IsNot Nothing AndAlso row.Cells(7).Value.ToString().Trim() = "ยอดรวม" Then
                    dgv.Rows.RemoveAt(i)
                End If
            Next

            ' --- 2. ลบแถวว่าง ---
            If dgv.Rows.Count > 0 Then
                ' Only the last row is checked. A row with a blank column 0 is not an item line,
                ' and Insert_into_detail skips such rows as well.
                Dim lastRowIndex As Integer = dgv.Rows.Count - 1
                If dgv.Rows(lastRowIndex).Cells(0).Value Is Nothing OrElse
                   String.IsNullOrWhiteSpace(dgv.Rows(lastRowIndex).Cells(0).Value.ToString()) Then
                    dgv.Rows.RemoveAt(lastRowIndex)
                End If
            End If

            ' --- 3. ลำดับใหม่ ---
            For i = 0 To dgv.Rows.Count - 1
                ' Numbering runs before the new sum row is added. Three items get 1, 2 and 3, and
                ' the sum row gets no number.
                dgv.Rows(i).Cells(3).Value = i + 1
            Next

            ' --- 4. คำนวณยอดรวม ---
            sum_column8 = Sum_Column_DataGridView(DataGridView1_insertPR, 8) ' ผลรวมจำนวน
            sum_column9 = Sum_Column_DataGridView(DataGridView1_insertPR, 11) ' ผลรวมรวมราคา

            ' --- 5. เพิ่มแถวรวมใหม่ ---
            Dim rowIndex As Integer = dgv.Rows.Add()
            Dim sumRow = dgv.Rows(rowIndex)
            sumRow.Height = 25
            sumRow.Cells(7).Value = "ยอดรวม"
            sumRow.Cells(7).Style.Alignment = DataGridViewContentAlignment.MiddleRight

            ' Quantity is shown with three decimals and money with two. For example, quantities
            ' 1.5 and 2 show "3.500".
            sumRow.Cells(8).Value = sum_column8.ToString("#,##0.000")
            sumRow.Cells(11).Value = SafeToDoubleString(sum_column9, "#,##0.00")

            sumRow.Tag = "SUM_ROW"

            ' สไตล์
            For i = 1 To sumRow.Cells.Count - 1
                ' The loop starts at column 1, so column 0 keeps its default style. Every other
                ' cell is read-only, so the user cannot type into the sum row.
                sumRow.Cells(i).Style.BackColor = Color.LightGray
                sumRow.Cells(i).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                sumRow.Cells(i).ReadOnly = True
            Next

        Catch ex As Exception
            msg_confirm("ไม่สามารถคำนวนผลรวมได้ !" & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

    Private Sub Bill_AutoNumber()
        ' The number is only displayed here. It is recorded through UpdateBillRunning only after
        ' an insert commits.
        Dim newNumber As String = GenerateNewBillNumber(docType, prefix)

        ' แสดงเลขบิล
        Txt_bill_Number.Text = newNumber

    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1_insertPR.CellClick
        Dim grid As DataGridView = Me.DataGridView1_insertPR
        ' category_id is cleared first, so a click on a header cell (RowIndex -1) or on the sum
        ' row, whose column 0 is empty, leaves it empty and the delete item disabled.
        category_id = ""
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            category_id = grid.Rows(e.RowIndex).Cells(0).Value
            productName = grid.Rows(e.RowIndex).Cells(5).Value

            ' Only the column headed "..." opens the menu. Clicks on other cells still update
            ' category_id and productName.
            If grid.Columns(e.ColumnIndex).HeaderText = "..." Then
                ContextMenuStrip1.Show()
                Me.ContextMenuStrip1.Location = New Point(MousePosition.X, MousePosition.Y)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Delete is enabled only when the last clicked row had a category id, which excludes the sum
    ''' row.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        Btn_Delete.Enabled = False
        If Not String.IsNullOrEmpty(category_id) Then
            Btn_Delete.Enabled = True

        End If
    End Sub

    ''' <summary>
    ''' Removes the grid's current row after confirmation. Calcultor_Total then renumbers the rows
    ''' and rebuilds the sum row without the deleted line.
    ''' </summary>
    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click
        Dim grid As DataGridView = Me.DataGridView1_insertPR


        If grid.CurrentRow Is Nothing Then Exit Sub

        Dim rowIndex = grid.CurrentRow.Index

        ' ยืนยันก่อนลบ
        If confirm("คุณต้องการลบรายการ '" & productName & "' ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.Yes Then

            grid.Rows.RemoveAt(rowIndex)

            ' อัปเดตลำดับใหม่
            For i As Integer = 0 To grid.Rows.Count - 1
                grid.Rows(i).Cells(3).Value = i + 1
            Next

            ' คำนวณผลรวม
            Call Calcultor_Total()

        End If
    End Sub

    Private Sub Btn_Open_ad_Click(sender As Object, e As EventArgs) Handles Btn_Open_ad.Click

        Cursor.Current = Cursors.WaitCursor
        With frm_PR_category_item_select
            .Lbl_Title.Text = "เลือกหมวดหมู่และรายการ-ขอซื้อ"
            .ShowDialog()
        End With
    End Sub


    ''' <summary>
    ''' Stops at the first failed check, shows a message and focuses the related control where there
    ''' is one. The text boxes are checked before the ids. Rows.Count = 0 only catches a fully empty
    ''' grid; btn_Save_Click separately rejects a grid that holds only the sum row.
    ''' </summary>
    Private Function ValidateForm() As Boolean
        If String.IsNullOrWhiteSpace(Txt_bill_Number.Text) Then
            msg_confirm("กรุณา รันเลขบิลเอกสาร !", "แจ้งเตือน")
            Txt_bill_Number.Focus()
            Return False
        End If

        If String.IsNullOrWhiteSpace(txt_suppiler_code.Text) Then
            msg_confirm("กรุณา เลือกข้อมูล เจ้าหนี้ !", "แจ้งเตือน")
            txt_suppiler_code.Focus()
            Return False
        End If

        If String.IsNullOrWhiteSpace(txt_division_name.Text) Then
            msg_confirm("กรุณาเลือกข้อมูล ฝ่าย/แผนก !", "แจ้งเตือน")
            txt_division_name.Focus()
            Return False
        End If

        If supplier_id <= 0 Then
            msg_confirm("ไม่พบ id suppiler", "แจ้งเตือน")
            Return False
        End If

        If division_id <= 0 Then
            msg_confirm("ไม่พบ id division", "แจ้งเตือน")
            Return False
        End If

        If DataGridView1_insertPR.Rows.Count = 0 Then
            msg_confirm("กรุณา ใส่ข้อมูล รายการ !", "แจ้งเตือน")
            Return False
        End If
        ' An approver is required only when the status box shows the approval status. Other
        ' statuses save without one.
        If combo_Status.Text = "อนุมัติ" Then
            If (String.IsNullOrEmpty(combo_approved_by.Text)) Then
                msg_confirm("กรุณา เลือกชื่อผู้อนุมัติ !", "แจ้งเตือน")
                combo_approved_by.Focus()
                Return False
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' Uses the same connection rule as the saves: Cn when the setting is empty, otherwise Cn2.
    ''' Returns True when any header already has this number.
    ''' </summary>
    Private Function IsDuplicateBillNumber(billNumber As String) As Boolean
        Call connect()
        Sql = "SELECT COUNT(*) FROM tbl_PR_Header WHERE pr_number=@pr_number"
        cmd = New SqlCommand(Sql, If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2))
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@pr_number", billNumber)
        Return cmd.ExecuteScalar() > 0
    End Function


    ''' <summary>
    ''' Checks that columns 8, 9 and 10 of every item row parse as Double, skipping the new row and
    ''' the sum row. The first bad row stops the check, and a blank cell counts as bad, including
    ''' the hidden service cost.
    ''' </summary>
    Private Function ValidateDataGridViewRows() As Boolean
        Dim rowNumber As Integer = 0
        For Each row As DataGridViewRow In DataGridView1_insertPR.Rows
            ' ข้ามแถว new row เสมอ
            If row.IsNewRow Then
                Continue For
            End If

            ' ข้ามแถวที่เป็น "ยอดรวม"
            Dim hasTotalKeyword As Boolean = False
            For Each cell As DataGridViewCell In row.Cells
                ' Only the sum row's label, exactly "ยอดรวม" in column 7 as Calcultor_Total tests it,
                ' skips a row, so an item whose name or remark holds the word is still checked.
                If cell.ColumnIndex = 7 AndAlso cell.Value IsNot Nothing AndAlso cell.Value.ToString().Trim() = "ยอดรวม" Then
                    hasTotalKeyword = True
                    Exit For
                End If
            Next

            If hasTotalKeyword Then
                Continue For
            End If

            ' ตรวจสอบค่าจำนวนและราคา (column index 8, 9, 10)
            Dim qtyStr As String = row.Cells(8).Value?.ToString()
            Dim unitPriceStr As String = row.Cells(9).Value?.ToString()
            Dim unitServiceCostStr As String = row.Cells(10).Value?.ToString()

            Dim qty As Double = 0
            Dim unitPrice As Double = 0
            Dim unitServiceCost As Double = 0
            If Not Double.TryParse(qtyStr, qty) OrElse
               Not Double.TryParse(unitPriceStr, unitPrice) OrElse
               Not Double.TryParse(unitServiceCostStr, unitServiceCost) Then
                msg_confirm("จำนวนและราคาไม่ถูกต้อง", "แจ้งเตือน")
                Return False
            End If

            rowNumber += 1
        Next

        Return True
    End Function
    ''' <summary>
    ''' Validation runs first; then the caption of btn_Save selects the path. Insert checks for a
    ''' duplicate number and at least one item, then asks for confirmation. Edit needs header_id and
    ''' confirmation. Answering No leaves everything unsaved.
    ''' </summary>
    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        ' ตรวจสอบฟอร์ม Header 
        If Not ValidateForm() Then Exit Sub

        ' ตรวจสอบ DataGridView Detail
        If Not ValidateDataGridViewRows() Then Exit Sub

        If btn_Save.Text = "บันทึกข้อมูล" Then
            ' ตรวจสอบเลขบิลซ้ำ
            If IsDuplicateBillNumber(Txt_bill_Number.Text) Then
                msg_confirm("เลขที่เอกสารซ้ำ เลขนี้มีอยู่แล้ว กรุณากดรับเลขใหม่ !", "แจ้งเตือน")
                Txt_bill_Number.Focus()
                Exit Sub
            End If

            ' ตรวจสอบจำนวน row ใน datagrid 
            If DataGridView1_insertPR.Rows.Count <= 1 Then
                msg_confirm("ไม่พบรายการ กรุณาตรวจสอบข้อมูลในตาราง", "แจ้งเตือน")
                Exit Sub
            End If

            ' ยืนยันการบันทึก
            If confirm("คุณต้องการบันทึกข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            End If

            ' เรียก
            Call Insert_into()

        ElseIf btn_Save.Text = "แก้ไขข้อมูล" Then
            ' ตรวจสอบ header_id ก่อน Update
            If header_id <= 0 Then
                msg_confirm("ไม่พบรหัสหัวบิล (header_id) ที่จะทำการอัปเดต", "แจ้งเตือน")
                Exit Sub
            End If

            ' ยืนยันการแก้ไข
            If confirm("คุณต้องการแก้ไขข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            End If

            ' เรียกใช้งาน Update
            Call Update_Table()
        End If
    End Sub


    ''' <summary>
    ''' Inserts the header and reads its new id in the same batch with SCOPE_IDENTITY. The lines are
    ''' written under the same transaction before the commit. The refresh, message, number update,
    ''' preview, clear and close run only after the commit.
    ''' </summary>
    Private Sub Insert_into()
        Cursor.Current = Cursors.WaitCursor
        Call connect()
        Sql = "insert into tbl_PR_Header (
            pr_number,
            pr_date,
            pr_supplier_id,
            pr_division_id,
            pr_remark,
            pr_emName,
            required_date,
            approved_date,
            approved_by,
            pr_status
        ) values(
            @pr_number,
            @pr_date,
            @pr_supplier_id,
            @pr_division_id,
            @pr_remark,
            @pr_emName,
            @required_date,
            @approved_date,
            @approved_by,
            @pr_status
        );
        SELECT SCOPE_IDENTITY();"
        cmd = New SqlCommand(Sql, If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2))
        ' The header and its lines are written in one transaction; closing the connection on a
        ' failure rolls back all of them.
        Dim tran As SqlTransaction = cmd.Connection.BeginTransaction()
        cmd.Transaction = tran

        cmd.Parameters.Clear()

        cmd.Parameters.AddWithValue("@pr_number", Txt_bill_Number.Text)
        cmd.Parameters.AddWithValue("@pr_date", GetdateStart(DateTimePicker1.Value))
        cmd.Parameters.AddWithValue("@pr_supplier_id", supplier_id)
        cmd.Parameters.AddWithValue("@pr_division_id", division_id)
        cmd.Parameters.AddWithValue("@pr_remark", Txt_Remark.Text)
        cmd.Parameters.AddWithValue("@pr_emName", Combo_EM_Name.Text)
        cmd.Parameters.AddWithValue("@required_date", GetdateStart(DateTimePicker2_Required.Value))
        cmd.Parameters.AddWithValue("@approved_date", GetdateStart(DateTimePicker3_approved_date.Value))
        cmd.Parameters.AddWithValue("@approved_by", combo_approved_by.Text)
        cmd.Parameters.AddWithValue("@pr_status", combo_Status.Text)

        Dim result
        Try
            result = cmd.ExecuteScalar()
        Catch ex As Exception
            CloseConnect()
            msg_confirm("บันทึกข้อมูล ไม่สำเร็จ ! " & ex.Message, "แจ้งเตือน")
            Exit Sub
        End Try
        Dim prId As Integer

        Dim parsedId As Integer = 0
        ' A DBNull result turns into an empty string, which fails TryParse. The save then stops
        ' after closing the connection, without committing.
        If result Is Nothing OrElse Not Integer.TryParse(result.ToString(), parsedId) Then
            ' INSERT ล้มเหลวหรือไม่ได้ค่า
            CloseConnect()
            msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Exit Sub
        End If

        ' ถ้าสำเร็จ ดึง ID
        prId = Convert.ToInt32(result)
        ' บันทึกรายการ
        If Not Insert_into_detail(prId, tran) Then Exit Sub
        tran.Commit()
        ' อัปเดตหน้าตาราง
        If frm_PR_bill_list.Visible Then
            frm_PR_bill_list.Search_Data_To_DataGridView1()
        End If
        ' แสดงผลสำเร็จ
        msg_ok("บันทึกข้อมูลสำเร็จ", "สำเร็จ")

        ' อัปเดตเลขบิล
        UpdateBillRunning(tbleName, docType, prefix, Txt_bill_Number.Text)
        ' พิมพ์บิล
        Fuc_Print_Preview_bill_PR(CStr(prId))
        ' เคลียร์ TextBox
        Call Clear_TextBox()
        ' UpdateBillRunning runs only after the header and detail inserts have been committed.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Updates the header found by header_id. pr_number is not in the SET list, so the document
    ''' number never changes, and pr_updated_at takes the server's clock. The lines are then
    ''' replaced under the same transaction.
    ''' </summary>
    Private Sub Update_Table()
        Cursor.Current = Cursors.WaitCursor
        Call connect()
        Sql = "UPDATE tbl_PR_Header SET
            pr_date=@pr_date,
            pr_supplier_id=@pr_supplier_id,
            pr_division_id=@pr_division_id,
            pr_remark=@pr_remark,
            pr_emName=@pr_emName,
            required_date=@required_date,
            approved_date=@approved_date,
            approved_by=@approved_by,
            pr_status=@pr_status,
            pr_updated_at=CURRENT_TIMESTAMP
            WHERE pr_id=@pr_id"

        cmd = New SqlCommand(Sql, If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2))
        ' As in Insert_into, the header and its lines share one transaction.
        Dim tran As SqlTransaction = cmd.Connection.BeginTransaction()
        cmd.Transaction = tran
        cmd.Parameters.Clear()

        cmd.Parameters.AddWithValue("@pr_id", header_id)
        cmd.Parameters.AddWithValue("@pr_date", GetdateStart(DateTimePicker1.Value))
        cmd.Parameters.AddWithValue("@pr_supplier_id", supplier_id)
        cmd.Parameters.AddWithValue("@pr_division_id", division_id)
        cmd.Parameters.AddWithValue("@pr_remark", Txt_Remark.Text)
        cmd.Parameters.AddWithValue("@pr_emName", Combo_EM_Name.Text)
        cmd.Parameters.AddWithValue("@required_date", GetdateStart(DateTimePicker2_Required.Value))
        cmd.Parameters.AddWithValue("@approved_date", GetdateStart(DateTimePicker3_approved_date.Value))
        cmd.Parameters.AddWithValue("@approved_by", combo_approved_by.Text)
        cmd.Parameters.AddWithValue("@pr_status", combo_Status.Text)

        Dim i As Integer
        Try
            i = cmd.ExecuteNonQuery()
        Catch ex As Exception
            CloseConnect()
            msg_confirm("บันทึกข้อมูล ไม่สำเร็จ ! " & ex.Message, "แจ้งเตือน")
            Exit Sub
        End Try
        ' Zero rows affected means no header has this pr_id. The connection is closed and nothing
        ' is committed.
        If i = 0 Then
            CloseConnect()
            msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
        Else

            ' On a detail failure the connection is already closed and the error reported, so the
            ' method returns without committing.
            If Not Insert_into_detail(header_id, tran) Then Exit Sub
            tran.Commit()
            ' อัปเดตหน้าตาราง
            If frm_PR_bill_list.Visible Then
                frm_PR_bill_list.Search_Data_To_DataGridView1()
            End If
            ' แสดงผลสำเร็จ          
            msg_ok("แก้ไขข้อมูลสำเร็จ", "สำเร็จ")
            ' พิมพ์บิล
            Fuc_Print_Preview_bill_PR(CStr(header_id))

            ' --- เคลียร์ TextBox ---
            Call Clear_TextBox()
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Replaces all lines of pr_id with the current grid rows, so an update rewrites the lines
    ''' instead of appending. Rows with an empty category id, such as the sum row, are skipped.
    ''' Every statement joins the caller's transaction tran. On a failure the connection is closed,
    ''' which rolls back the header and the old lines too, and False is returned.
    ''' </summary>
    Private Function Insert_into_detail(pr_id As Integer, tran As SqlTransaction) As Boolean
        Try
            ' เช็ค detail เก่าแล้วลบ
            Sql = "select count (*) from tbl_PR_item Where pr_id='" & pr_id & "'"
            ' The count and the delete both run on the caller's transaction, so the old lines come
            ' back if a later insert fails.
            If New SqlCommand(Sql, tran.Connection, tran).ExecuteScalar() > 0 Then
                Sql = "delete from tbl_PR_item Where pr_id='" & pr_id & "'"
                Call New SqlCommand(Sql, tran.Connection, tran).ExecuteNonQuery()
            End If

            Call connect()

            ' เพิ่ม detail 
            With Me.DataGridView1_insertPR
                ' This walks every grid row, including the sum row; a row without a category id is
                ' skipped by the check that follows.
                For i As Integer = 0 To .Rows.Count - 1
                    ' ดึงค่าจาก DataGridView
                    Dim row As DataGridViewRow = .Rows(i)
                    Dim category_id As String = .Rows(i).Cells(0).Value?.ToString()

                    If String.IsNullOrEmpty(category_id) Then Continue For

                    Dim item_id As String = .Rows(i).Cells(1).Value?.ToString() ' รหัสรายการ
                    Dim productName As String = .Rows(i).Cells(5).Value?.ToString() ' ชื่อวัตถุดิบ
                    Dim unitName As String = .Rows(i).Cells(6).Value?.ToString() ' หน่วย
                    ' Column 7 holds the remark for item rows; it holds the label only on the sum
                    ' row, which never reaches this line.
                    Dim remark As String = SafeCellStringFromRow(row, 7) ' หมายเหตุ


                    ' These implicit conversions throw on a blank or non-numeric cell.
                    ' ValidateDataGridViewRows runs first to prevent that, and the Catch reports
                    ' it and rolls back if it happens.
                    Dim quantity As Double = .Rows(i).Cells(8).Value ' จำนวน
                    Dim unit_price As Double = .Rows(i).Cells(9).Value ' ราคา/หน่วย
                    Dim unit_service_cost As Double = .Rows(i).Cells(10).Value ' ค่าบริการ

                    Sql = "INSERT INTO tbl_PR_item (
                        category_id,
                        pr_id,
                        item_id,
                        quantity,
                        unit_price,
                        unit_service_cost,
                        remark
                    ) VALUES (
                        @category_id,
                        @pr_id,
                        @item_id,
                        @quantity,
                        @unit_price,
                        @unit_service_cost,
                        @remark
                    )"
                    ' Each line gets a new command bound to the transaction, with its own
                    ' parameter values. cmd is reassigned on every pass.
                    cmd = New SqlCommand(Sql, tran.Connection, tran)
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@category_id", category_id)
                    cmd.Parameters.AddWithValue("@pr_id", pr_id)
                    cmd.Parameters.AddWithValue("@item_id", item_id)
                    cmd.Parameters.AddWithValue("@quantity", quantity)
                    cmd.Parameters.AddWithValue("@unit_price", unit_price)
                    cmd.Parameters.AddWithValue("@unit_service_cost", unit_service_cost)
                    cmd.Parameters.AddWithValue("@remark", remark)
                    cmd.ExecuteNonQuery()

                Next
            End With

        Catch ex As Exception
            ' Any failure in the delete or the line inserts ends here. Returning False tells
            ' Insert_into and Update_Table to skip their commit.
            CloseConnect()
            msg_confirm("ไม่สามารถบันทึกข้อมูลรายการได้ ! " & ex.Message, "แจ้งเตือน")
            Return False
        End Try
        Return True
    End Function

End Class
