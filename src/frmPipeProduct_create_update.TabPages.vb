' Backs three tab areas of the pipe product form: the routing grid, the ROLL-only spec and step
' template grids, and the product image. The routing and template save methods run on the caller's
' connection and transaction. Each deletes the pipe's stored rows and then inserts the current
' grid rows, so the database ends up matching the grids. The template grids are shown, loaded and
' saved only while the selected pipe type code is ROLL. The image code shares EditID,
' SelectedImageID, SelectedImagePath and ProductImageChanged: LoadProductImage resets them,
' picking a file sets the changed flag, and SaveProductImageIfChanged writes the file and replaces
' the database row.
Imports System.Data.SqlClient
Imports System.IO

Partial Public Class frmPipeProduct_create_update
    Inherits DevExpress.XtraEditors.XtraForm


#Region "product routing grid"

    ''' <summary>
    ''' Replaces every routing row for the pipe: it deletes the old rows, then inserts one row per
    ''' used grid row. Every command uses the caller's transaction, so whether the delete survives a
    ''' failed insert depends on how the caller commits or rolls back.
    ''' </summary>
    Private Sub SaveRoutingData(pipeID As Integer, activeConnection As SqlConnection, transaction As SqlTransaction)
        Using cmd As New SqlClient.SqlCommand("DELETE FROM tbl_pipe_product_routing WHERE pipe_id = @pipe_id", activeConnection, transaction)
            cmd.Parameters.AddWithValue("@pipe_id", pipeID)
            cmd.ExecuteNonQuery()
        End Using

        ' Looked up once before the loop, so every inserted routing row gets the same process type
        ' values.
        Dim processTypeInfo = GetDefaultRoutingProcessType(activeConnection, transaction)

        For Each row As DataGridViewRow In DataGridView1.Rows
            ' Skips the uncommitted placeholder row and any row that IsRoutingRowUsed rejects, so
            ' those rows get no database record.
            If row.IsNewRow OrElse Not IsRoutingRowUsed(row) Then Continue For

            Using cmdInsert As New SqlClient.SqlCommand("
                INSERT INTO tbl_pipe_product_routing
                (
                    pipe_id,
                    process_type,
                    process_type_id,
                    process_type_code,
                    machine_id,
                    mold_id,
                    step_no,
                    routing_remark,
                    is_active
                )
                VALUES
                (
                    @pipe_id,
                    @process_type,
                    @process_type_id,
                    @process_type_code,
                    @machine_id,
                    @mold_id,
                    @step_no,
                    @routing_remark,
                    @is_active
                )
            ", activeConnection, transaction)
                cmdInsert.Parameters.AddWithValue("@pipe_id", pipeID)
                ' Item3 is the type name and Item1 is the id, which is DBNull.Value when no active
                ' next type was found. process_type stores the name text and process_type_id
                ' stores the id or NULL.
                cmdInsert.Parameters.AddWithValue("@process_type", processTypeInfo.Item3)
                cmdInsert.Parameters.AddWithValue("@process_type_id", processTypeInfo.Item1)
                cmdInsert.Parameters.AddWithValue("@process_type_code", processTypeInfo.Item2)
                ' CInt throws on a non-numeric text cell, and the exception leaves this method in
                ' the middle of the transaction.
                cmdInsert.Parameters.AddWithValue("@machine_id", CInt(row.Cells("machine_id").Value))
                cmdInsert.Parameters.AddWithValue("@mold_id", CInt(row.Cells("mold_id").Value))
                cmdInsert.Parameters.AddWithValue("@step_no", CInt(row.Cells("step_no").Value))
                ' If(value, "") turns an empty remark cell into an empty string, so the column
                ' gets "" and not NULL.
                cmdInsert.Parameters.AddWithValue("@routing_remark", If(row.Cells("routing_remark").Value, "").ToString().Trim())
                cmdInsert.Parameters.AddWithValue("@is_active", True)
                cmdInsert.ExecuteNonQuery()
            End Using
        Next
    End Sub

    ''' <summary>
    ''' Finds the type that the routing is stored under. It reads the code of the currently selected
    ''' type, moves it one stage forward with GetNextPipeTypeCode, and returns (type_id, type_code,
    ''' type_name) of the first active row with that code. Example: the selected type has code " raw
    ''' ", which is normalised to "RAW", which maps to "CUT", so the CUT row is returned. When no
    ''' active row matches, the result is (DBNull, "", combo text).
    ''' </summary>
    Private Function GetDefaultRoutingProcessType(activeConnection As SqlConnection, transaction As SqlTransaction) As Tuple(Of Object, String, String)
        ' Pipe product creation stores the product flow starting from the next process.
        ' If RAW was selected, the first product-flow step is CUT. If CUT was selected, the first step is ROLL.
        Dim currentTypeID As Integer = TypeID
        ' A numeric combo selection overrides TypeID; otherwise TypeID is used as the current
        ' type.
        If combo_type.SelectedValue IsNot Nothing AndAlso IsNumeric(combo_type.SelectedValue.ToString()) Then
            currentTypeID = CInt(combo_type.SelectedValue)
        End If

        Dim currentTypeCode As String = ""
        Using cmdCurrentType As New SqlClient.SqlCommand("
            SELECT TOP (1) ISNULL(type_code, N'') AS type_code
            FROM tbl_pipe_type
            WHERE type_id = @type_id
        ", activeConnection, transaction)
            cmdCurrentType.Parameters.AddWithValue("@type_id", currentTypeID)
            Dim currentValue = cmdCurrentType.ExecuteScalar()
            ' With no matching row, currentTypeCode stays "". The next code is then also "", and
            ' the second query searches for an empty type_code.
            If currentValue IsNot Nothing AndAlso Not IsDBNull(currentValue) Then
                currentTypeCode = currentValue.ToString().Trim().ToUpper()
            End If
        End Using

        Dim nextTypeCode As String = GetNextPipeTypeCode(currentTypeCode)

        Using cmdNextType As New SqlClient.SqlCommand("
            SELECT TOP (1)
                type_id,
                ISNULL(type_code, N'') AS type_code,
                ISNULL(type_name, N'') AS type_name
            FROM tbl_pipe_type
            WHERE type_code = @type_code
              AND ISNULL(is_active, 1) = 1
            ORDER BY sort_order, type_id
        ", activeConnection, transaction)
            cmdNextType.Parameters.AddWithValue("@type_code", nextTypeCode)
            Using reader As SqlClient.SqlDataReader = cmdNextType.ExecuteReader()
                If reader.Read() Then
                    Return Tuple.Create(Of Object, String, String)(reader("type_id"), reader("type_code").ToString(), reader("type_name").ToString())
                End If
            End Using
        End Using

        ' Fallback when nothing matched: there is no id or code, and the visible combo text is the
        ' name.
        Return Tuple.Create(Of Object, String, String)(DBNull.Value, "", combo_type.Text.Trim())
    End Function

    ''' <summary>
    ''' Moves the flow one stage forward: RAW to CUT, CUT to ROLL, ROLL to FIN. Any other code,
    ''' including FIN and "", comes back trimmed and upper-cased, so a FIN product's routing is
    ''' stored under FIN itself.
    ''' </summary>
    Private Function GetNextPipeTypeCode(sourceTypeCode As String) As String
        Select Case sourceTypeCode.Trim().ToUpper()
            Case "RAW"
                Return "CUT"
            Case "CUT"
                Return "ROLL"
            Case "ROLL"
                Return "FIN"
            Case Else
                Return sourceTypeCode.Trim().ToUpper()
        End Select
    End Function

    Private Sub DataGridView1_DefaultValuesNeeded(sender As Object, e As DataGridViewRowEventArgs) Handles DataGridView1.DefaultValuesNeeded
        e.Row.Height = RoutingGridRowHeight
        ' Rows.Count includes the placeholder row being filled. With two committed rows the new
        ' row gets step 3, which continues the 1..n sequence.
        e.Row.Cells("step_no").Value = DataGridView1.Rows.Count
    End Sub

    Private Sub DataGridView1_RowsAdded(sender As Object, e As DataGridViewRowsAddedEventArgs) Handles DataGridView1.RowsAdded
        ' Sets the height on each row in the added range. The bounds check skips any index that is
        ' outside the collection.
        For rowIndex = e.RowIndex To e.RowIndex + e.RowCount - 1
            If rowIndex >= 0 AndAlso rowIndex < DataGridView1.Rows.Count Then
                DataGridView1.Rows(rowIndex).Height = RoutingGridRowHeight
            End If
        Next
    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Reacts only to data cells in the delete_row column. Header clicks have negative indexes
        ' and are ignored.
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub
        If DataGridView1.Columns(e.ColumnIndex).Name <> "delete_row" Then Exit Sub
        ' The uncommitted new row cannot be removed, because RemoveAt throws for it, so clicks on
        ' it are ignored.
        If DataGridView1.Rows(e.RowIndex).IsNewRow Then Exit Sub

        DataGridView1.Rows.RemoveAt(e.RowIndex)
        ' Renumbers after the removal so steps stay 1..n with no gap. Example: removing step 2 of
        ' 4 leaves steps 1, 2, 3.
        RecalculateRoutingStepNo()
    End Sub

    Private Sub DataGridView1_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        ' Handling DataError at all replaces the grid's default error dialog. ThrowException =
        ' False also stops the error from being thrown, so bad cell values fail silently.
        e.ThrowException = False
    End Sub

    ''' <summary>
    ''' Gives each committed row its 1-based position as step_no, skipping the placeholder row.
    ''' </summary>
    Private Sub RecalculateRoutingStepNo()
        Dim stepNo As Integer = 1
        For Each row As DataGridViewRow In DataGridView1.Rows
            If row.IsNewRow Then Continue For
            row.Cells("step_no").Value = stepNo
            stepNo += 1
        Next
    End Sub

#End Region

#Region "roll template tabs"

    ''' <summary>
    ''' Columns 0 to 2 hold the add marker, the remove marker and the row number, so they are
    ''' read-only with fixed widths. Sorting is disabled because row order becomes the saved row_no.
    ''' </summary>
    Private Sub SetupRollTemplateGrid(grid As DataGridView)
        With grid
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

            For Each column As DataGridViewColumn In .Columns
                column.SortMode = DataGridViewColumnSortMode.NotSortable
            Next

            .Columns(0).Width = 35
            .Columns(1).Width = 35
            .Columns(2).Width = 45
            .Columns(0).ReadOnly = True
            .Columns(1).ReadOnly = True
            .Columns(2).ReadOnly = True
        End With
    End Sub

    ''' <summary>
    ''' Enables the template group boxes and tab page only for ROLL products. When enabled, each
    ''' grid gets at least one row so its + and - cells can be clicked. When disabled, both grids
    ''' are cleared, which drops any unsaved template text.
    ''' </summary>
    Private Sub ApplyRollTemplateTabState()
        Dim rollEnabled As Boolean = IsRollProductType()

        GroupBox6.Enabled = rollEnabled
        GroupBox7.Enabled = rollEnabled

        ' Any exception from setting PageEnabled is swallowed, so the group boxes and grids are
        ' still updated.
        Try
            XtraTabPage4.PageEnabled = rollEnabled
        Catch
        End Try

        If rollEnabled Then
            If DataGridView_roll_spec.Rows.Count = 0 Then AddRollTemplateRow(DataGridView_roll_spec)
            If DataGridView_roll_step.Rows.Count = 0 Then AddRollTemplateRow(DataGridView_roll_step)
        Else
            DataGridView_roll_spec.Rows.Clear()
            DataGridView_roll_step.Rows.Clear()
        End If
    End Sub

    Private Function IsRollProductType() As Boolean
        Return GetSelectedPipeTypeCode() = "ROLL"
    End Function

    ''' <summary>
    ''' Empties both grids, then seeds one blank row in each if the type is ROLL, leaving the same
    ''' state ApplyRollTemplateTabState produces.
    ''' </summary>
    Private Sub ClearRollTemplateRows()
        DataGridView_roll_spec.Rows.Clear()
        DataGridView_roll_step.Rows.Clear()

        If IsRollProductType() Then
            AddRollTemplateRow(DataGridView_roll_spec)
            AddRollTemplateRow(DataGridView_roll_step)
        End If
    End Sub

    ''' <summary>
    ''' The marker columns act as buttons. Column 0 inserts a blank row below the clicked row.
    ''' Column 1 removes the clicked row and adds a blank one back if the grid becomes empty, so a
    ''' grid is never left without a row to click.
    ''' </summary>
    Private Sub RollTemplateGrid_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView_roll_spec.CellClick, DataGridView_roll_step.CellClick
        If e.RowIndex < 0 Then Exit Sub

        Dim grid As DataGridView = TryCast(sender, DataGridView)
        ' A disabled grid, meaning a non-ROLL type, ignores clicks.
        If grid Is Nothing OrElse Not grid.Enabled Then Exit Sub

        If e.ColumnIndex = 0 Then
            ' Example: clicking + on row index 1 of three rows inserts at index 2, and the
            ' renumbering below gives 1, 2, 3, 4.
            AddRollTemplateRow(grid, "", e.RowIndex + 1)
        ElseIf e.ColumnIndex = 1 Then
            If grid.Rows.Count > 0 Then
                grid.Rows.RemoveAt(e.RowIndex)
            End If

            If grid.Rows.Count = 0 Then
                AddRollTemplateRow(grid)
            End If
        End If

        RefreshRollTemplateRowNo(grid)
    End Sub

    ''' <summary>
    ''' An insertIndex in 0..Count inserts at that position. The default -1, or any index past the
    ''' end, appends. The whole grid is renumbered afterwards because an insert shifts the numbers
    ''' of the rows below it. Returns the new row.
    ''' </summary>
    Private Function AddRollTemplateRow(grid As DataGridView, Optional detailText As String = "", Optional insertIndex As Integer = -1) As DataGridViewRow
        Dim rowIndex As Integer
        If insertIndex >= 0 AndAlso insertIndex <= grid.Rows.Count Then
            grid.Rows.Insert(insertIndex, 1)
            rowIndex = insertIndex
        Else
            rowIndex = grid.Rows.Add()
        End If

        With grid.Rows(rowIndex)
            .Height = RoutingGridRowHeight
            .Cells(0).Value = "+"
            .Cells(1).Value = "-"
            ' Provisional number; RefreshRollTemplateRowNo overwrites it with the row's final
            ' position.
            .Cells(2).Value = rowIndex + 1
            .Cells(3).Value = detailText
        End With

        RefreshRollTemplateRowNo(grid)
        Return grid.Rows(rowIndex)
    End Function

    ''' <summary>
    ''' Rewrites both markers and the 1-based number on every row by position, so inserted and
    ''' removed rows never leave gaps.
    ''' </summary>
    Private Sub RefreshRollTemplateRowNo(grid As DataGridView)
        For rowIndex = 0 To grid.Rows.Count - 1
            grid.Rows(rowIndex).Cells(0).Value = "+"
            grid.Rows(rowIndex).Cells(1).Value = "-"
            grid.Rows(rowIndex).Cells(2).Value = rowIndex + 1
        Next
    End Sub

    ''' <summary>
    ''' Prepares both grids and clears them. A product that is not yet saved (EditID &lt;= 0) only
    ''' gets the tab state, which seeds blank rows for ROLL. Otherwise both template tables are
    ''' loaded first. ApplyRollTemplateTabState then adds a blank row only to a grid that loaded
    ''' nothing, or clears both grids when the type is not ROLL.
    ''' </summary>
    Friend Sub LoadRollTemplateData()
        SetupRollTemplateGrid(DataGridView_roll_spec)
        SetupRollTemplateGrid(DataGridView_roll_step)

        DataGridView_roll_spec.Rows.Clear()
        DataGridView_roll_step.Rows.Clear()

        If EditID <= 0 Then
            ApplyRollTemplateTabState()
            Exit Sub
        End If

        LoadRollTemplateGridData(DataGridView_roll_spec, "tbl_pipe_product_roll_spec_template", "spec_detail")
        LoadRollTemplateGridData(DataGridView_roll_step, "tbl_pipe_product_roll_step_template", "step_detail")
        ApplyRollTemplateTabState()
    End Sub

    Private Sub LoadRollTemplateGridData(grid As DataGridView, tableName As String, detailColumnName As String)
        ' The table name, column name and EditID are joined into the SQL text. NULL row_no values
        ' sort last as 9999, with ordinal 1 (row_no) as the tie-breaker.
        M_cd.Sql = "
            SELECT row_no, " & detailColumnName & " AS detail_text
            FROM " & tableName & "
            WHERE pipe_id = " & EditID & "
              AND ISNULL(is_active, 1) = 1
            ORDER BY ISNULL(row_no, 9999), 1
        "

        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        For Each row As DataRow In dt.Rows
            ' Rows are appended in query order and renumbered by position, so stored row_no values
            ' with gaps, such as 2 and 5, reload as 1 and 2.
            AddRollTemplateRow(grid, row("detail_text").ToString())
        Next
    End Sub

    ''' <summary>
    ''' Deletes both template tables' rows for the pipe on every save. It reinserts only for ROLL,
    ''' so a product switched away from ROLL loses its templates when saved.
    ''' </summary>
    Private Sub SaveRollTemplateData(pipeID As Integer, activeConnection As SqlClient.SqlConnection, transaction As SqlClient.SqlTransaction)
        DeleteRollTemplateRows(pipeID, "tbl_pipe_product_roll_spec_template", activeConnection, transaction)
        DeleteRollTemplateRows(pipeID, "tbl_pipe_product_roll_step_template", activeConnection, transaction)

        If Not IsRollProductType() Then Exit Sub

        InsertRollTemplateGridRows(pipeID, DataGridView_roll_spec, "tbl_pipe_product_roll_spec_template", "spec_detail", activeConnection, transaction)
        InsertRollTemplateGridRows(pipeID, DataGridView_roll_step, "tbl_pipe_product_roll_step_template", "step_detail", activeConnection, transaction)
    End Sub

    Private Sub DeleteRollTemplateRows(pipeID As Integer, tableName As String, activeConnection As SqlClient.SqlConnection, transaction As SqlClient.SqlTransaction)
        Using cmd As New SqlClient.SqlCommand("DELETE FROM " & tableName & " WHERE pipe_id = @pipe_id", activeConnection, transaction)
            cmd.Parameters.AddWithValue("@pipe_id", pipeID)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Saves the detail text from column 3. Blank rows are skipped and row_no counts only the rows
    ''' that are saved. Example: grid texts "a", "", "b" are stored as row_no 1 and 2.
    ''' </summary>
    Private Sub InsertRollTemplateGridRows(pipeID As Integer, grid As DataGridView, tableName As String, detailColumnName As String, activeConnection As SqlClient.SqlConnection, transaction As SqlClient.SqlTransaction)
        Dim rowNo As Integer = 1
        For Each row As DataGridViewRow In grid.Rows
            If row.IsNewRow Then Continue For

            Dim detailText As String = If(row.Cells(3).Value, "").ToString().Trim()
            If detailText = "" Then Continue For

            Using cmdInsert As New SqlClient.SqlCommand("
                INSERT INTO " & tableName & "
                (
                    pipe_id,
                    row_no,
                    " & detailColumnName & ",
                    is_active,
                    created_at
                )
                VALUES
                (
                    @pipe_id,
                    @row_no,
                    @detail_text,
                    @is_active,
                    GETDATE()
                )
            ", activeConnection, transaction)
                cmdInsert.Parameters.AddWithValue("@pipe_id", pipeID)
                cmdInsert.Parameters.AddWithValue("@row_no", rowNo)
                cmdInsert.Parameters.AddWithValue("@detail_text", detailText)
                cmdInsert.Parameters.AddWithValue("@is_active", True)
                cmdInsert.ExecuteNonQuery()
            End Using

            rowNo += 1
        Next
    End Sub

#End Region

#Region "product image"

    Private Sub SetupProductImagePanel()
        ' Fixed layout for the image panel. The alert group starts hidden, and its label fills the
        ' group so long multi-line messages can wrap.
        SplitContainerControl1.SplitterPosition = 160

        GroupBox5.Dock = DockStyle.Top
        GroupBox5.Height = 135

        btn_selec_image.Location = New Point(6, 23)
        btn_selec_image.Size = New Size(85, 25)

        btn_delete_image.Location = New Point(6, 57)
        btn_delete_image.Size = New Size(85, 25)

        btn_export_image.Location = New Point(6, 91)
        btn_export_image.Size = New Size(85, 25)

        Group_alert.Visible = False

        lbl_alert.AutoSize = False
        lbl_alert.Dock = DockStyle.Fill
        lbl_alert.Padding = New Padding(6)
    End Sub

    Private Sub ShowProductImageAlert(messageText As String)
        lbl_alert.Text = messageText
        Group_alert.Visible = True
        ' Brought to the front so the alert is drawn above the picture area.
        Group_alert.BringToFront()
    End Sub

    Private Sub ClearProductImageAlert()
        lbl_alert.Text = ""
        Group_alert.Visible = False
    End Sub

    ''' <summary>
    ''' Builds a multi-line alert with the reason, the path and a fixed hint. The Detail line is
    ''' added only when detailText is not blank.
    ''' </summary>
    Private Function ProductImageLoadAlert(reasonText As String, imagePath As String, Optional detailText As String = "") As String
        Dim alertMessage As String = "Cannot display product image."
        alertMessage &= Environment.NewLine & reasonText
        alertMessage &= Environment.NewLine & "Path: " & imagePath
        alertMessage &= Environment.NewLine & "Please check the image path, shared folder permission, or whether the image file was deleted/corrupted."

        If detailText.Trim() <> "" Then
            alertMessage &= Environment.NewLine & "Detail: " & detailText
        End If

        Return alertMessage
    End Function


    Friend Sub control_btn_image()
        btn_selec_image.Enabled = True
        ' Delete is also enabled when a saved image id exists but its file failed to display, so a
        ' broken record can still be removed. Export needs an image that is actually shown.
        btn_delete_image.Enabled = (PictureBox1.Image IsNot Nothing) OrElse SelectedImageID > 0
        btn_export_image.Enabled = (PictureBox1.Image IsNot Nothing)
    End Sub

    ''' <summary>
    ''' Only loads the chosen file into the picture box and sets ProductImageChanged; nothing is
    ''' written until SaveProductImageIfChanged. On failure a message is shown, and the previous
    ''' image and flag stay unchanged.
    ''' </summary>
    Private Sub open_dialog_image()
        OpenFileDialog1.Filter = "Image File|*.jpg;*.jpeg;*.png;*.bmp;*.gif"
        OpenFileDialog1.Multiselect = False

        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            Try
                PictureBox1.Image = M_pipe_product_image.LoadImageWithoutLock(OpenFileDialog1.FileName)
                ProductImageChanged = True
                ClearProductImageAlert()
                control_btn_image()
            Catch ex As Exception
                M_cd.msg_confirm("โหลดรูปภาพ ผิดพลาด !: " & ex.Message, "แจ้งเตือน")
            End Try
        End If
    End Sub

    Private Sub btn_selec_image_Click(sender As Object, e As EventArgs) Handles btn_selec_image.Click
        open_dialog_image()
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        open_dialog_image()
    End Sub

    ''' <summary>
    ''' Handles three cases. A pending unsaved pick is discarded: the saved image is reloaded if
    ''' there is one, otherwise the box is cleared. With no saved image the box is just cleared.
    ''' Otherwise the user confirms and the stored image is deleted.
    ''' </summary>
    Private Sub btn_delete_image_Click(sender As Object, e As EventArgs) Handles btn_delete_image.Click
        If ProductImageChanged Then
            ProductImageChanged = False

            If SelectedImageID > 0 Then
                LoadProductImage()
            Else
                PictureBox1.Image = Nothing
                control_btn_image()
            End If

            Exit Sub
        End If

        If SelectedImageID <= 0 Then
            PictureBox1.Image = Nothing
            control_btn_image()
            Exit Sub
        End If

        If M_cd.confirm("ต้องการลบรูปภาพ ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub

        DeleteSelectedProductImage()
    End Sub

    Private Sub btn_export_image_Click(sender As Object, e As EventArgs) Handles btn_export_image.Click
        If PictureBox1.Image Is Nothing Then Exit Sub

        SaveFileDialog1.Filter = "Image File (*.jpg)|*.jpg|PNG File (*.png)|*.png|Bitmap File (*.bmp)|*.bmp"

        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            Dim exportFormats() As System.Drawing.Imaging.ImageFormat = {System.Drawing.Imaging.ImageFormat.Jpeg, System.Drawing.Imaging.ImageFormat.Png, System.Drawing.Imaging.ImageFormat.Bmp}
            ' FilterIndex is 1-based while the array is 0-based and ordered like the filter
            ' entries. Example: choosing the PNG entry gives FilterIndex 2, so exportFormats(1),
            ' Png, is used.
            PictureBox1.Image.Save(SaveFileDialog1.FileName, exportFormats(SaveFileDialog1.FilterIndex - 1))
            M_cd.msg_ok("OK", "สำเร็จ")
        End If
    End Sub

    ''' <summary>
    ''' Resets all image state, then shows one active image row: the main image first, then the
    ''' highest image_id. SelectedImageID is set even when the file is missing or unreadable, so
    ''' Delete stays enabled for that record. Each failure case shows its own alert.
    ''' </summary>
    Friend Sub LoadProductImage()
        SelectedImageID = 0
        SelectedImagePath = ""
        ProductImageChanged = False
        PictureBox1.Image = Nothing

        If EditID <= 0 Then
            control_btn_image()
            Exit Sub
        End If

        M_cd.Sql = "
            SELECT TOP 1 image_id, image_file_name, image_path, is_main
            FROM tbl_pipe_product_image
            WHERE pipe_id = " & EditID & "
            AND ISNULL(is_active, 1) = 1
            ORDER BY is_main DESC, image_id DESC
        "
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()

        ' With no image row, any earlier alert is cleared and the box stays empty.
        If dt.Rows.Count > 0 Then
            Dim row = dt.Rows(0)

            SelectedImageID = CInt(row("image_id"))
            SelectedImagePath = row("image_path").ToString()

            If SelectedImagePath.Trim() = "" Then
                ShowProductImageAlert(ProductImageLoadAlert("Image path is empty.", SelectedImagePath))
            ElseIf Not File.Exists(SelectedImagePath) Then
                ShowProductImageAlert(ProductImageLoadAlert("Image file was not found at the saved path.", SelectedImagePath))
            Else
                Try
                    PictureBox1.Image = M_pipe_product_image.LoadImageWithoutLock(SelectedImagePath)

                    If PictureBox1.Image Is Nothing Then
                        ShowProductImageAlert(ProductImageLoadAlert("Image file could not be loaded.", SelectedImagePath))
                    Else
                        ClearProductImageAlert()
                    End If
                Catch ex As Exception
                    ShowProductImageAlert(ProductImageLoadAlert("Image file could not be loaded.", SelectedImagePath, ex.Message))
                End Try
            End If
        Else
            ClearProductImageAlert()
        End If

        control_btn_image()
    End Sub

    ''' <summary>
    ''' Returns True when there is nothing to save: no pipe id, no pending change, or no image.
    ''' Returns False, after showing an alert, only when the storage check fails or a step throws.
    ''' Steps run in order: validate the folder, gather old paths, write the new file, replace the
    ''' database row, then remove the old files.
    ''' </summary>
    Private Function SaveProductImageIfChanged(pipeID As Integer) As Boolean
        If pipeID <= 0 Then Return True
        If Not ProductImageChanged Then Return True
        If PictureBox1.Image Is Nothing Then Return True

        Dim imageStorageAlert As String = ""
        If Not ValidateProductImageStorage(pipeID, imageStorageAlert) Then
            ShowProductImageAlert(imageStorageAlert)
            Return False
        End If

        Try
            ' Collected before the database rows are deleted; afterwards those paths could no
            ' longer be read.
            Dim oldPaths = GetProductImagePaths(pipeID)

            Dim savedPath As String = M_pipe_product_image.SavePipeProductImage(
                PictureBox1.Image,
                pipeID,
                txt_code.Text.Trim(),
                1280,
                1280,
                85
            )

            Dim fileName As String = Path.GetFileName(savedPath)

            'ลบข้อมูลรูปเก่าใน database
            M_cd.connect()
            ' These commands get no transaction, so the delete and the insert commit separately.
            Dim activeConnection As SqlConnection = GetActiveConnection()

            ' Removes every image row for the pipe, inactive ones included, although only paths
            ' from active rows were collected for file cleanup.
            Using cmdDelete As New SqlClient.SqlCommand("
            DELETE FROM tbl_pipe_product_image
            WHERE pipe_id = @pipe_id
        ", activeConnection)
                cmdDelete.Parameters.AddWithValue("@pipe_id", pipeID)
                cmdDelete.ExecuteNonQuery()
            End Using

            Using cmdInsert As New SqlClient.SqlCommand("
            INSERT INTO tbl_pipe_product_image
            (
                pipe_id,
                image_file_name,
                image_path,
                image_remark,
                is_main,
                is_active
            )
            OUTPUT INSERTED.image_id
            VALUES
            (
                @pipe_id,
                @image_file_name,
                @image_path,
                @image_remark,
                @is_main,
                @is_active
            )
        ", activeConnection)
                cmdInsert.Parameters.AddWithValue("@pipe_id", pipeID)
                cmdInsert.Parameters.AddWithValue("@image_file_name", fileName)
                cmdInsert.Parameters.AddWithValue("@image_path", savedPath)
                cmdInsert.Parameters.AddWithValue("@image_remark", "")
                cmdInsert.Parameters.AddWithValue("@is_main", True)
                cmdInsert.Parameters.AddWithValue("@is_active", True)

                ' OUTPUT INSERTED.image_id makes ExecuteScalar return the new row's id.
                SelectedImageID = CInt(cmdInsert.ExecuteScalar())
            End Using

            For Each oldPath In oldPaths
                ' A path equal to the new file is skipped so the new image is not deleted.
                ' Failures deleting other old files are swallowed, so the save still succeeds.
                If oldPath <> savedPath Then
                    Try
                        M_pipe_product_image.DeletePipeProductImageFile(oldPath)
                    Catch
                    End Try
                End If
            Next

            SelectedImagePath = savedPath
            ProductImageChanged = False
            ClearProductImageAlert()
            control_btn_image()

            Return True
        Catch ex As Exception
            ' The alert includes the configured root folder to help locate a share or permission
            ' problem.
            ShowProductImageAlert("Cannot save product image." & Environment.NewLine & "Image folder: " & M_pipe_product_image.GetPipeProductImageRootPath() & Environment.NewLine & "Detail: " & ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Checks, in order, that the root path is configured, that it exists, that the pipe's folder
    ''' exists (creating it if needed), and that a temporary file can be written there and deleted.
    ''' alertMessage is assigned only on failure.
    ''' </summary>
    Private Function ValidateProductImageStorage(pipeID As Integer, ByRef alertMessage As String) As Boolean
        Dim imageRootPath As String = M_pipe_product_image.GetPipeProductImageRootPath()

        If String.IsNullOrWhiteSpace(imageRootPath) Then
            alertMessage = "Product image folder is not configured." & Environment.NewLine & Environment.NewLine &
                           "Please set PipeProductImageRootPath, for example:" & Environment.NewLine &
                           "\\SERVER\ImagesPipeFactory\ProductImages"
            Return False
        End If

        If Not Directory.Exists(imageRootPath) Then
            alertMessage = "Product image shared folder was not found." & Environment.NewLine & Environment.NewLine &
                           imageRootPath & Environment.NewLine & Environment.NewLine &
                           "Create/share ImagesPipeFactory\ProductImages on the server and allow read/write permission."
            Return False
        End If

        Try
            Dim pipeFolder As String = M_pipe_product_image.GetPipeProductImageFolder(pipeID)
            If Not Directory.Exists(pipeFolder) Then
                Directory.CreateDirectory(pipeFolder)
            End If

            Dim testFilePath As String = Path.Combine(pipeFolder, ".write_test.tmp")
            ' Writing and deleting a real file proves write and delete access in a way that
            ' Directory.Exists alone does not.
            File.WriteAllText(testFilePath, "ok")
            File.Delete(testFilePath)
        Catch ex As Exception
            alertMessage = "Product image folder is not ready or is not writable." & Environment.NewLine & Environment.NewLine &
                           "Folder: " & imageRootPath & Environment.NewLine & Environment.NewLine &
                           "Please check folder sharing and read/write permission." & Environment.NewLine & Environment.NewLine &
                           "Detail: " & ex.Message
            Return False
        End Try

        Return True
    End Function
    ''' <summary>
    ''' Collects the non-blank image_path values of the pipe's active image rows. The SQL is built
    ''' by joining pipeID into the text.
    ''' </summary>
    Private Function GetProductImagePaths(pipeID As Integer) As List(Of String)
        Dim result As New List(Of String)

        M_cd.Sql = "
            SELECT image_path
            FROM tbl_pipe_product_image
            WHERE pipe_id = " & pipeID & "
            AND ISNULL(is_active, 1) = 1
        "
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()

        For Each row As DataRow In dt.Rows
            Dim imagePath As String = row("image_path").ToString()
            If imagePath.Trim() <> "" Then result.Add(imagePath)
        Next

        Return result
    End Function

#End Region

End Class
