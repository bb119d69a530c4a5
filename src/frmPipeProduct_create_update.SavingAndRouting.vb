' Saves a pipe product together with its routing steps and roll template in one database
' transaction, and manages the routing grid and the product-type lock on the form. Insert_into and
' Update_Table pick the connection through GetActiveConnection, bind the product fields through
' AddProductParameters, then pass the same connection and transaction to SaveRoutingData and
' SaveRollTemplateData before committing. The product image is saved only after the commit. The
' routing grid is built by SetupRoutingGrid from machine and mold lists, then filled from the
' database in edit mode or given one default row in add mode. In edit mode, the product type is
' locked once the product is referenced by any receive, stock, order, production or transform
' table.
Imports System.Data.OleDb
Imports System.Data.SqlClient

Partial Public Class frmPipeProduct_create_update
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Creates a new product. The pipe_id returned by the insert becomes the key for the routing
    ''' and template rows. If saving the image fails after the commit, the form is switched to edit
    ''' that committed row, because the product, routing and template already exist at that point.
    ''' </summary>
    Private Sub Insert_into()
        Cursor.Current = Cursors.WaitCursor

        Try
            M_cd.connect()

            ' The code is regenerated right before the insert, and AddProductParameters binds this
            ' text as @pipe_code. Any value shown earlier in the box is therefore replaced by the
            ' latest preview.
            txt_code.Text = M_pipe_global.PreviewPipeCode("tbl_pipe_product", "pipe_code", "PIPE")

            ' OUTPUT INSERTED.pipe_id makes the insert return the new identity value as a one-cell
            ' result, so ExecuteScalar gives the ID without a second query.
            M_cd.Sql = "
            INSERT INTO tbl_pipe_product
            (
                type_id,
                category_id,
                location_id,
                pipe_code,
                pipe_name,
                pipe_size,
                pipe_grade,
                pipe_thickness,
                pipe_length,
                pipe_weight_std_kg,
                pipe_weight_actual_kg,
                pipe_tolerance,
                pipe_unit,
                pipe_remark,
                pipe_joints,
                pipe_broken,
                pipe_defective,
                price_cos,
                price_sale,
                is_active
            )
            OUTPUT INSERTED.pipe_id
            VALUES
            (
                @type_id,
                @category_id,
                @location_id,
                @pipe_code,
                @pipe_name,
                @pipe_size,
                @pipe_grade,
                @pipe_thickness,
                @pipe_length,
                @pipe_weight_std_kg,
                @pipe_weight_actual_kg,
                @pipe_tolerance,
                @pipe_unit,
                @pipe_remark,
                @pipe_joints,
                @pipe_broken,
                @pipe_defective,
                @price_cos,
                @price_sale,
                @is_active
            )
        "

            ' The transaction is opened on the same connection that every command in the block
            ' uses. SqlClient refuses to run a command on a connection with a pending local
            ' transaction unless that command is enlisted in it, so SaveRoutingData and
            ' SaveRollTemplateData must receive tx as well.
            Dim activeConnection As SqlConnection = GetActiveConnection()
            Dim tx As SqlTransaction = activeConnection.BeginTransaction()
            Dim pipeID As Integer = 0

            Try

                ' insert tbl_pipe_product
                M_cd.cmd = New SqlCommand(M_cd.Sql, activeConnection, tx)

                ' Passing True clears any parameters left on the shared command and also adds
                ' @pipe_code, which only the insert statement uses.
                AddProductParameters(True)

                ' ExecuteScalar returns Object, and the assignment converts it implicitly to
                ' Integer.
                pipeID = M_cd.cmd.ExecuteScalar()

                '  save routing
                SaveRoutingData(pipeID, activeConnection, tx)

                ' save template
                SaveRollTemplateData(pipeID, activeConnection, tx)

                ' The commit comes only after both the routing and the template are written, so
                ' the product row and its child rows are kept or discarded together.
                tx.Commit()

            Catch
                ' Any failure in the product insert, the routing save or the template save undoes
                ' all of them. The exception is then rethrown, so the outer Catch shows the
                ' message and the Finally block closes the connection.
                tx.Rollback()
                Throw
            End Try

            ' The image is handled outside the transaction. An image failure therefore leaves the
            ' committed product in place instead of rolling it back.
            If Not SaveProductImageIfChanged(pipeID) Then
                EditID = pipeID
                FormMode = "Edit"
                txt_code.Enabled = False
                btn_confirm.Text = "Edit"
                btn_confirm.ForeColor = Color.Red
                Exit Sub
            End If

            ' The list form is refreshed only when it is open, so a closed list is not reloaded
            ' needlessly.
            If frmPipeProduct.Visible Then
                frmPipeProduct.Search_data_To_DataGridView1(True, True)
            End If

            M_cd.msg_ok("บันทึกข้อมูลสำเร็จ", "สำเร็จ")
            ' After an insert the form stays open and is cleared for the next entry. Update_Table
            ' closes the form instead.
            Clear_TextBox()

        Catch ex As Exception
            M_cd.msg_confirm("การบันทึกผิดพลาด !: " & ex.Message, "แจ้งเตือน")
        Finally
            M_cd.CloseConnect()
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Updates the product identified by EditID using the same transaction pattern as the insert.
    ''' pipe_code is not in the SET list, so a product's code never changes here.
    ''' </summary>
    Private Sub Update_Table()
        Cursor.Current = Cursors.WaitCursor

        Try
            M_cd.connect()
            M_cd.Sql = "
            UPDATE tbl_pipe_product SET
                type_id = @type_id,
                category_id = @category_id,
                location_id = @location_id,
                pipe_name = @pipe_name,
                pipe_size = @pipe_size,
                pipe_grade = @pipe_grade,
                pipe_thickness = @pipe_thickness,
                pipe_length = @pipe_length,
                pipe_weight_std_kg = @pipe_weight_std_kg,
                pipe_weight_actual_kg = @pipe_weight_actual_kg,
                pipe_tolerance = @pipe_tolerance,
                pipe_unit = @pipe_unit,
                pipe_remark = @pipe_remark,
                pipe_joints = @pipe_joints,
                pipe_broken = @pipe_broken,
                pipe_defective = @pipe_defective,
                price_cos = @price_cos,
                price_sale = @price_sale,
                is_active = @is_active,
                updated_at = GETDATE()
            WHERE pipe_id = @pipe_id
        "
            Dim activeConnection As SqlConnection = GetActiveConnection()
            Dim tx As SqlTransaction = activeConnection.BeginTransaction()

            Try
                ' update tbl_pipe_product
                M_cd.cmd = New SqlCommand(M_cd.Sql, activeConnection, tx)

                ' @pipe_id is added before AddProductParameters(False). That call skips its own
                ' Parameters.Clear, so this parameter survives, and it omits @pipe_code, which the
                ' UPDATE does not reference.
                M_cd.cmd.Parameters.Clear()
                M_cd.cmd.Parameters.AddWithValue("@pipe_id", EditID)

                AddProductParameters(False)


                ' Zero affected rows means no product has this pipe_id. The transaction is rolled
                ' back and the method leaves early; the Finally block still closes the connection
                ' and restores the cursor.
                If M_cd.cmd.ExecuteNonQuery = 0 Then
                    M_cd.msg_confirm("ไม่สามารถอัพเดตได้ !", "แจ้งเตือน")
                    tx.Rollback()
                    Exit Sub
                End If

                ' routing
                SaveRoutingData(EditID, activeConnection, tx)

                '  save template
                SaveRollTemplateData(EditID, activeConnection, tx)

                tx.Commit()

            Catch
                tx.Rollback()
                Throw
            End Try

            ' If the image cannot be saved, the form stays open with its data, even though the
            ' product row is already committed.
            If Not SaveProductImageIfChanged(EditID) Then
                Exit Sub
            End If

            If frmPipeProduct.Visible Then
                frmPipeProduct.Search_data_To_DataGridView1(True, True)
            End If

            M_cd.msg_ok("แก้ไขข้อมูลสำเร็จ", "สำเร็จ")
            Clear_TextBox()
            Me.Close()

        Catch ex As Exception
            M_cd.msg_error("การอัพเดตข้อมูลผิดพลาด !: " & ex.Message, "ผิดพลาด")
        Finally
            M_cd.CloseConnect()
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub AddProductParameters(Optional includeCode As Boolean = True)

        If includeCode Then
            M_cd.cmd.Parameters.Clear()
        End If

        M_cd.cmd.Parameters.AddWithValue("@type_id", TypeID)
        M_cd.cmd.Parameters.AddWithValue("@category_id", CategoryID)
        M_cd.cmd.Parameters.AddWithValue("@location_id", LocationID)

        If includeCode Then
            M_cd.cmd.Parameters.AddWithValue("@pipe_code", txt_code.Text.Trim)
        End If

        M_cd.cmd.Parameters.AddWithValue("@pipe_name", txt_name.Text.Trim)
        M_cd.cmd.Parameters.AddWithValue("@pipe_size", txt_size.Text.Trim)
        M_cd.cmd.Parameters.AddWithValue("@pipe_grade", txt_grade.Text.Trim)
        M_cd.cmd.Parameters.AddWithValue("@pipe_thickness", CDec(txt_thickness.Text.Trim))
        M_cd.cmd.Parameters.AddWithValue("@pipe_length", CDec(txt_length.Text.Trim))
        M_cd.cmd.Parameters.AddWithValue("@pipe_weight_std_kg", CDec(txt_weight_std.Text.Trim))
        M_cd.cmd.Parameters.AddWithValue("@pipe_weight_actual_kg", CDec(txt_weight_actual.Text.Trim))
        M_cd.cmd.Parameters.AddWithValue("@pipe_tolerance", txt_tolerance.Text.Trim)
        M_cd.cmd.Parameters.AddWithValue("@pipe_unit", txt_unit.Text.Trim)
        M_cd.cmd.Parameters.AddWithValue("@pipe_remark", txt_remark.Text.Trim)
        M_cd.cmd.Parameters.AddWithValue("@pipe_joints", txt_joints.Text.Trim)
        M_cd.cmd.Parameters.AddWithValue("@pipe_broken", txt_broken.Text.Trim)
        M_cd.cmd.Parameters.AddWithValue("@pipe_defective", txt_defective.Text.Trim)
        M_cd.cmd.Parameters.AddWithValue("@price_cos", txt_price_cos.Text.Trim)
        M_cd.cmd.Parameters.AddWithValue("@price_sale", txt_price_sale.Text.Trim)
        M_cd.cmd.Parameters.AddWithValue("@is_active", ToggleSwitch1.IsOn)
    End Sub

    ''' <summary>
    ''' An empty connection-switch setting selects M_cd.Cn; any other value selects M_cd.Cn2.
    ''' </summary>
    Private Function GetActiveConnection() As SqlConnection
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            Return M_cd.Cn
        Else
            Return M_cd.Cn2
        End If
    End Function

    ''' <summary>
    ''' Decides whether the product type may be edited. It is always unlocked outside edit mode or
    ''' when there is no valid EditID. OriginalTypeID is read from the database only the first time,
    ''' while it is still zero or less. The Tag marker records that the lock comes from existing
    ''' transactions.
    ''' </summary>
    Friend Sub ApplyProductTypeEditLock()
        If FormMode <> "Edit" OrElse EditID <= 0 Then
            combo_type.Enabled = True
            ClearProductTypeAlert()
            Exit Sub
        End If

        If OriginalTypeID <= 0 Then
            OriginalTypeID = GetCurrentProductTypeID(EditID)
        End If

        If ProductHasTransaction(EditID) Then
            combo_type.Enabled = False
            combo_type.Tag = "LOCKED_BY_TRANSACTION"
            ApplySelectedPipeTypeComboStyle()

            ShowProductTypeAlert()
        Else
            combo_type.Enabled = True
            combo_type.Tag = Nothing
            ClearProductTypeAlert()
        End If
    End Sub

    ''' <summary>
    ''' Returns False when the user picked a type that differs from the type stored in the database
    ''' and the product is already used elsewhere. In that case the selection is reverted, the combo
    ''' is locked and an alert is shown. Example: stored type 3, combo set to 5, product has a
    ''' receive item, so TypeID becomes 3 again and the combo returns to 3 if 3 is in its list.
    ''' Keeping the same type always passes.
    ''' </summary>
    Private Function ValidateTypeChangeAllowed() As Boolean
        If FormMode <> "Edit" OrElse EditID <= 0 Then
            Return True
        End If

        Dim currentTypeID As Integer = GetCurrentProductTypeID(EditID)

        If OriginalTypeID <= 0 Then
            OriginalTypeID = currentTypeID
        End If

        Dim selectedTypeID As Integer = TypeID

        ' When the combo has no numeric selection, the comparison falls back to the TypeID field.
        If combo_type.SelectedValue IsNot Nothing AndAlso IsNumeric(combo_type.SelectedValue.ToString) Then
            selectedTypeID = CInt(combo_type.SelectedValue)
        End If

        If selectedTypeID <> currentTypeID AndAlso ProductHasTransaction(EditID) Then
            TypeID = currentTypeID

            If ComboHasValue(combo_type, currentTypeID) Then
                combo_type.SelectedValue = currentTypeID
            End If

            combo_type.Enabled = False
            ApplySelectedPipeTypeComboStyle()

            ShowProductTypeAlert("ไม่สามารถเปลี่ยนประเภทสินค้าได้ เพราะสินค้านี้ถูกนำไปใช้ในเอกสารหรือสต็อกแล้ว หากต้องการเปลี่ยนขั้นตอนสินค้า ให้สร้างรหัสสินค้าใหม่แทน")
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' With no message, or a blank one, the default locked-type explanation is shown instead.
    ''' </summary>
    Private Sub ShowProductTypeAlert(Optional messageText As String = "")
        If messageText.Trim = "" Then
            messageText = "สินค้านี้ถูกนำไปใช้ในเอกสารหรือสต็อกแล้ว ระบบจึงล็อกประเภทสินค้าไว้ เพื่อป้องกันประวัติและรายงานย้อนหลังเพี้ยน"
        End If

        lbl_alert_type.Text = messageText
        lbl_alert_type.ForeColor = Color.FromArgb(192, 0, 0)
        lbl_alert_type.Visible = True
    End Sub

    Private Sub ClearProductTypeAlert()
        lbl_alert_type.Text = ""
        lbl_alert_type.Visible = False
    End Sub

    ''' <summary>
    ''' The OrElse chain stops at the first table that references the product. The transform table
    ''' is checked twice, because a product can appear there as either the input or the output.
    ''' </summary>
    Private Function ProductHasTransaction(pipeID As Integer) As Boolean
        Return M_pipe_global.DataIsUsed("tbl_pipe_receive_item", "pipe_id", pipeID) _
            OrElse M_pipe_global.DataIsUsed("tbl_pipe_stock_movement", "pipe_id", pipeID) _
            OrElse M_pipe_global.DataIsUsed("tbl_pipe_stock_balance", "pipe_id", pipeID) _
            OrElse M_pipe_global.DataIsUsed("tbl_pipe_customer_order_item", "pipe_id", pipeID) _
            OrElse M_pipe_global.DataIsUsed("tbl_pipe_production_input", "pipe_id", pipeID) _
            OrElse M_pipe_global.DataIsUsed("tbl_pipe_production_output", "pipe_id", pipeID) _
            OrElse M_pipe_global.DataIsUsed("tbl_pipe_product_transform", "input_pipe_id", pipeID) _
            OrElse M_pipe_global.DataIsUsed("tbl_pipe_product_transform", "output_pipe_id", pipeID)
    End Function

    ''' <summary>
    ''' Returns 0 both when the stored type is NULL (through ISNULL) and when no row matches.
    ''' Callers treat 0 or less as "not known yet".
    ''' </summary>
    Private Function GetCurrentProductTypeID(pipeID As Integer) As Integer
        M_cd.Sql = "SELECT ISNULL(type_id, 0) FROM tbl_pipe_product WHERE pipe_id = '" & pipeID & "'"
        Dim result As Object = M_cd.cmd_excuteScalar()

        If result IsNot Nothing AndAlso Not IsDBNull(result) AndAlso IsNumeric(result.ToString) Then
            Return CInt(result)
        End If

        Return 0
    End Function

    ''' <summary>
    ''' The combo data is loaded first because the machine and mold columns bind to MachineTable and
    ''' MoldTable. Columns are cleared and rebuilt on every call. The other methods look cells up by
    ''' these column names, so a name change must be made everywhere. AllowUserToAddRows leaves a
    ''' placeholder row, which the other routines skip through IsNewRow.
    ''' </summary>
    Private Sub SetupRoutingGrid()
        LoadRoutingComboData()

        With DataGridView1
            .ReadOnly = False
            .AllowUserToAddRows = True
            ' Keyboard deletion is turned off, so rows are removed only through the button column
            ' added below.
            .AllowUserToDeleteRows = False
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .EditMode = DataGridViewEditMode.EditOnEnter
            .AutoGenerateColumns = False

            .RowTemplate.Height = RoutingGridRowHeight
            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None

            .Columns.Clear()

            Dim colStepNo As New DataGridViewTextBoxColumn()
            colStepNo.Name = "step_no"
            colStepNo.HeaderText = "ลำดับ"
            colStepNo.FillWeight = 45
            colStepNo.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns.Add(colStepNo)

            Dim colMachine As New DataGridViewComboBoxColumn()
            colMachine.Name = "machine_id"
            colMachine.HeaderText = "เครื่องจักร"
            colMachine.DataSource = MachineTable
            colMachine.DisplayMember = "machine_display"
            colMachine.ValueMember = "machine_id"
            colMachine.DisplayStyle = DataGridViewComboBoxDisplayStyle.ComboBox
            colMachine.FillWeight = 140
            .Columns.Add(colMachine)

            Dim colMold As New DataGridViewComboBoxColumn()
            colMold.Name = "mold_id"
            colMold.HeaderText = "แม่พิมพ์/เครื่องมือ"
            colMold.DataSource = MoldTable
            colMold.DisplayMember = "mold_display"
            colMold.ValueMember = "mold_id"
            colMold.DisplayStyle = DataGridViewComboBoxDisplayStyle.ComboBox
            colMold.FillWeight = 140
            .Columns.Add(colMold)

            Dim colRemark As New DataGridViewTextBoxColumn()
            colRemark.Name = "routing_remark"
            colRemark.HeaderText = "หมายเหตุ"
            colRemark.FillWeight = 120
            .Columns.Add(colRemark)

            Dim colDelete As New DataGridViewButtonColumn()
            colDelete.Name = "delete_row"
            colDelete.HeaderText = "ลบ"
            colDelete.Text = "ลบ"
            colDelete.UseColumnTextForButtonValue = True
            colDelete.FillWeight = 45
            colDelete.ReadOnly = True
            .Columns.Add(colDelete)
        End With
    End Sub

    ''' <summary>
    ''' Loads only active machines and molds; a NULL is_active counts as active. The display text is
    ''' "code - name", or the name alone when the code is empty; for example code M01 and name
    ''' Cutter show as "M01 - Cutter". The type columns are kept so GetFirstRoutingDefaultID can
    ''' find defaults by work type.
    ''' </summary>
    Private Sub LoadRoutingComboData()
        M_cd.Sql = "
            SELECT
                machine_id,
                ISNULL(machine_type, N'') AS machine_type,
                CASE
                    WHEN machine_code IS NULL OR machine_code = '' THEN machine_name
                    ELSE machine_code + N' - ' + machine_name
                END AS machine_display
            FROM tbl_pipe_machine
            WHERE ISNULL(is_active, 1) = 1
            ORDER BY machine_type, machine_name
        "
        MachineTable = M_cd.cmd_excuteTeDataTable()

        M_cd.Sql = "
            SELECT
                mold_id,
                ISNULL(mold_type, N'') AS mold_type,
                CASE
                    WHEN mold_code IS NULL OR mold_code = '' THEN mold_name
                    ELSE mold_code + N' - ' + mold_name
                END AS mold_display
            FROM tbl_pipe_mold
            WHERE ISNULL(is_active, 1) = 1
            ORDER BY mold_type, mold_name
        "
        MoldTable = M_cd.cmd_excuteTeDataTable()
    End Sub

    ''' <summary>
    ''' Rebuilds the grid and then loads the saved steps. A new product, with EditID of 0 or less,
    ''' gets an empty grid. Steps are ordered by step_no and then routing_id, so duplicate step
    ''' numbers keep a stable order.
    ''' </summary>
    Friend Sub LoadRoutingData()
        SetupRoutingGrid()
        DataGridView1.Rows.Clear()

        If EditID <= 0 Then
            Exit Sub
        End If

        M_cd.Sql = "
            SELECT step_no, machine_id, mold_id, routing_remark
            FROM tbl_pipe_product_routing
            WHERE pipe_id = " & EditID & "
            ORDER BY step_no, routing_id
        "
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()

        For Each dr As DataRow In dt.Rows
            Dim rowIndex As Integer = DataGridView1.Rows.Add()
            With DataGridView1.Rows(rowIndex)
                .Height = RoutingGridRowHeight
                .Cells("step_no").Value = dr("step_no")
                ' DBNull is turned into Nothing so the combo cell shows blank instead of holding a
                ' database null.
                .Cells("machine_id").Value = If(IsDBNull(dr("machine_id")), Nothing, dr("machine_id"))
                .Cells("mold_id").Value = If(IsDBNull(dr("mold_id")), Nothing, dr("mold_id"))
                .Cells("routing_remark").Value = dr("routing_remark").ToString
            End With
        Next
    End Sub

    ''' <summary>
    ''' Checks only rows that have content, and stops at the first bad row. It switches to the
    ''' routing tab and opens that cell for editing. The checks run in order: step, then machine,
    ''' then mold. The step must parse as a whole number above zero, so "0", "-2", "1.5" and text
    ''' are all rejected.
    ''' </summary>
    Private Function ValidateRoutingRows() As Boolean
        For Each row As DataGridViewRow In DataGridView1.Rows
            If row.IsNewRow Then
                Continue For
            End If

            If Not IsRoutingRowUsed(row) Then
                Continue For
            End If

            Dim stepObj As Object = row.Cells("step_no").Value
            Dim machineObj As Object = row.Cells("machine_id").Value
            Dim moldObj As Object = row.Cells("mold_id").Value

            Dim stepNo As Integer
            If stepObj Is Nothing OrElse Not Integer.TryParse(stepObj.ToString, stepNo) OrElse stepNo <= 0 Then
                M_cd.msg_confirm("กรุณาระบุเลขลำดับการสร้าง", "แจ้งเตือน")
                XtraTabControl1.SelectedTabPage = XtraTabPage2
                DataGridView1.CurrentCell = row.Cells("step_no")
                DataGridView1.BeginEdit(True)
                Return False
            End If

            If machineObj Is Nothing OrElse Not IsNumeric(machineObj.ToString) Then
                M_cd.msg_confirm("กรุณาระบุชื่อเครื่องจักร", "แจ้งเตือน")
                XtraTabControl1.SelectedTabPage = XtraTabPage2
                DataGridView1.CurrentCell = row.Cells("machine_id")
                DataGridView1.BeginEdit(True)
                Return False
            End If

            If moldObj Is Nothing OrElse Not IsNumeric(moldObj.ToString) Then
                M_cd.msg_confirm("กรุณาระบุแม่แบบ/แม่พิมพ์", "แจ้งเตือน")
                XtraTabControl1.SelectedTabPage = XtraTabPage2
                DataGridView1.CurrentCell = row.Cells("mold_id")
                DataGridView1.BeginEdit(True)
                Return False
            End If
        Next

        Return True
    End Function

    ''' <summary>
    ''' Adds a single default step only when all of these hold: the form is in add mode, the type
    ''' needs routing, the grid has no used rows, the grid columns exist and both lookup tables are
    ''' loaded. Existing or user-entered steps are therefore never overwritten.
    ''' </summary>
    Private Sub ApplyDefaultRoutingByProductType()
        If FormMode <> "AddNew" Then
            Exit Sub
        End If

        If Not IsRoutingRequiredProductType() Then
            Exit Sub
        End If

        If HasRoutingRows() Then
            Exit Sub
        End If

        If Not DataGridView1.Columns.Contains("machine_id") OrElse Not DataGridView1.Columns.Contains("mold_id") Then
            Exit Sub
        End If

        If MachineTable Is Nothing OrElse MoldTable Is Nothing Then
            Exit Sub
        End If

        Dim workType As String = GetRoutingWorkTypeForSelectedProductType()

        If workType = "" Then
            Exit Sub
        End If

        ' Each default is the first row of its type in the table. Because of the ORDER BY in
        ' LoadRoutingComboData, that is the alphabetically first name.
        Dim machineDefaultID As Object = GetFirstRoutingDefaultID(MachineTable, "machine_type", "machine_id", workType)
        Dim moldDefaultID As Object = GetFirstRoutingDefaultID(MoldTable, "mold_type", "mold_id", workType)

        ' A row is still added when only one of the two defaults is found. ValidateRoutingRows
        ' will then require the user to fill the missing cell.
        If machineDefaultID Is Nothing AndAlso moldDefaultID Is Nothing Then
            Exit Sub
        End If

        Dim rowIndex As Integer = DataGridView1.Rows.Add()

        With DataGridView1.Rows(rowIndex)
            .Height = RoutingGridRowHeight
            .Cells("step_no").Value = 1

            If machineDefaultID IsNot Nothing Then
                .Cells("machine_id").Value = machineDefaultID
            End If

            If moldDefaultID IsNot Nothing Then
                .Cells("mold_id").Value = moldDefaultID
            End If
        End With
    End Sub

    ''' <summary>
    ''' Returns the ID of the first row whose type column equals the given name. It returns Nothing
    ''' when the table or columns are missing, when nothing matches, or when the ID is DBNull.
    ''' Single quotes are doubled because DataTable.Select parses a quoted string expression.
    ''' </summary>
    Private Function GetFirstRoutingDefaultID(sourceTable As DataTable, typeColumnName As String, idColumnName As String, productTypeName As String) As Object
        If sourceTable Is Nothing Then
            Return Nothing
        End If

        If Not sourceTable.Columns.Contains(typeColumnName) OrElse Not sourceTable.Columns.Contains(idColumnName) Then
            Return Nothing
        End If

        Dim safeTypeName As String = productTypeName.Replace("'", "''")
        Dim rows() As DataRow = sourceTable.Select(typeColumnName & " = '" & safeTypeName & "'")

        If rows.Length = 0 Then
            Return Nothing
        End If

        If IsDBNull(rows(0)(idColumnName)) Then
            Return Nothing
        End If

        Return rows(0)(idColumnName)
    End Function

    ''' <summary>
    ''' Maps the selected type code to the work-type text stored in machine_type and mold_type. CUT
    ''' maps to "งานตัด", ROLL and FIN both map to "งานรีด", and any other code maps to "", which
    ''' means no default row.
    ''' </summary>
    Private Function GetRoutingWorkTypeForSelectedProductType() As String
        Select Case GetSelectedPipeTypeCode()
            Case "CUT"
                Return "งานตัด"
            Case "ROLL", "FIN"
                Return "งานรีด"
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' Requires at least one used routing row for the routing types. The individual fields of each
    ''' row are checked separately by ValidateRoutingRows.
    ''' </summary>
    Private Function ValidateRequiredRoutingByProductType() As Boolean
        If Not IsRoutingRequiredProductType() Then
            Return True
        End If

        If HasRoutingRows() Then
            Return True
        End If

        M_cd.msg_confirm("สินค้าประเภทตัด รีดลดขนาด หรือพร้อมขาย ต้องระบุเครื่องจักร/แม่แบบ อย่างน้อย 1 ขั้นตอน ก่อนบันทึกข้อมูล", "แจ้งเตือน")
        XtraTabControl1.SelectedTabPage = XtraTabPage2
        DataGridView1.Focus()
        Return False
    End Function

    ''' <summary>
    ''' Only CUT, ROLL and FIN require routing. The comparison uses the trimmed, upper-cased code
    ''' from GetSelectedPipeTypeCode.
    ''' </summary>
    Private Function IsRoutingRequiredProductType() As Boolean
        Dim typeCode As String = GetSelectedPipeTypeCode()
        Return typeCode = "CUT" OrElse typeCode = "ROLL" OrElse typeCode = "FIN"
    End Function

    ''' <summary>
    ''' Reads type_code from the bound DataRowView when available. Otherwise it queries
    ''' tbl_pipe_type by the selected numeric value, and returns "" if neither works. The result is
    ''' trimmed and upper-cased, so " cut" becomes "CUT".
    ''' </summary>
    Private Function GetSelectedPipeTypeCode() As String
        If combo_type.SelectedItem IsNot Nothing AndAlso TypeOf combo_type.SelectedItem Is DataRowView Then
            Dim drv As DataRowView = CType(combo_type.SelectedItem, DataRowView)

            If drv.Row.Table.Columns.Contains("type_code") Then
                Return drv("type_code").ToString.Trim.ToUpper
            End If
        End If

        If combo_type.SelectedValue IsNot Nothing AndAlso IsNumeric(combo_type.SelectedValue.ToString) Then
            M_cd.Sql = "
                SELECT TOP (1) ISNULL(type_code, N'') AS type_code
                FROM tbl_pipe_type
                WHERE type_id = " & CInt(combo_type.SelectedValue) & "
            "
            Dim dtType As DataTable = M_cd.cmd_excuteTeDataTable()

            If dtType.Rows.Count > 0 Then
                Return dtType.Rows(0)("type_code").ToString.Trim.ToUpper
            End If
        End If

        Return ""
    End Function

    ''' <summary>
    ''' Skips the placeholder row and returns True at the first row that has any content.
    ''' </summary>
    Private Function HasRoutingRows() As Boolean
        For Each row As DataGridViewRow In DataGridView1.Rows
            If row.IsNewRow Then
                Continue For
            End If

            If IsRoutingRowUsed(row) Then
                Return True
            End If
        Next

        Return False
    End Function

    ''' <summary>
    ''' A row counts as used if any cell other than the delete button holds non-blank text. A row
    ''' with only a remark therefore counts, and ValidateRoutingRows will then demand a step,
    ''' machine and mold for it.
    ''' </summary>
    Private Function IsRoutingRowUsed(row As DataGridViewRow) As Boolean
        For Each cell As DataGridViewCell In row.Cells
            If cell.OwningColumn.Name = "delete_row" Then
                Continue For
            End If

            If cell.Value IsNot Nothing AndAlso cell.Value.ToString.Trim <> "" Then
                Return True
            End If
        Next

        Return False
    End Function

End Class
