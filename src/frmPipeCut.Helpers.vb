' Helpers for the pipe-cut form's input and output grids and its machine and mold lookups. Each
' grid row carries an InputRowInfo or OutputRowInfo object in its Tag, and GetInputRowInfo and
' GetOutputRowInfo read it back and never return Nothing. Cell and text box values are turned into
' Decimal tolerantly, so bad or empty text becomes 0 instead of raising an error. Machine and mold
' IDs are found by setting M_cd.Sql and calling cmd_excuteTeDataTable, filtered by the combo text
' and ProductionWorkTypeCut. Location IDs are mapped to warehouses through LocationWarehouseMap.
Imports System.Data.SqlClient
Imports DevExpress.Utils.Menu

Partial Public Class frmPipeCut
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Metadata for one input-grid row, held in the row's Tag. Nullable IDs are Object and default
    ''' to DBNull.Value rather than Nothing, and the helpers test them with IsDBNull.
    ''' </summary>
    Private Class InputRowInfo
        Public Property InputID As Object = DBNull.Value
        Public Property PipeID As Integer
        Public Property SourceDocumentID As Integer
        Public Property SourceItemID As Object = DBNull.Value
        Public Property WarehouseID As Object = DBNull.Value
        Public Property LocationID As Object = DBNull.Value
        Public Property PipeStage As String = ""
        Public Property WeightActualUnit As Decimal = 0D
    End Class

    ''' <summary>
    ''' Metadata for one output-grid row, held in the row's Tag. A non-null SourceItemID makes
    ''' IsSourceLockedOutputRow treat the row as locked.
    ''' </summary>
    Private Class OutputRowInfo
        Public Property SourceInputID As Object = DBNull.Value
        Public Property SourceInputRowNo As Integer = 0
        Public Property AllowAutoSourceInput As Boolean = True
        Public Property PipeID As Integer
        Public Property SourceDocumentID As Integer
        Public Property SourceItemID As Object = DBNull.Value
        Public Property WarehouseID As Object = DBNull.Value
        Public Property LocationID As Object = DBNull.Value
        Public Property PipeStage As String = ""
        Public Property OutputQtyBeforeDefective As Decimal = 0D
        Public Property InputQtyRatio As Decimal = 0D
        Public Property OutputQtyRatio As Decimal = 0D
        Public Property WeightActualUnit As Decimal = 0D
    End Class

    ''' <summary>
    ''' These indices must match the input grid's column order. The output grid adds SourceInput and
    ''' Tolerance columns, so the same field has a different index in each grid: WeightActual is 7
    ''' here and 8 in the output grid.
    ''' </summary>
    Public Class InputGridColumnIndex
        Public Const ActionButton As Integer = 0
        Public Const RowNo As Integer = 1
        Public Const LocationName As Integer = 2
        Public Const ProductCode As Integer = 3
        Public Const ProductName As Integer = 4
        Public Const PipeType As Integer = 5
        Public Const WeightStd As Integer = 6
        Public Const WeightActual As Integer = 7
        Public Const PipeJoint As Integer = 8
        Public Const PipeBroken As Integer = 9
        Public Const PipeDefective As Integer = 10
        Public Const Remark As Integer = 11
        Public Const Qty As Integer = 12
    End Class

    Public Class OutputGridColumnIndex
        Public Const ActionButton As Integer = 0
        Public Const RowNo As Integer = 1
        Public Const SourceInput As Integer = 2
        Public Const LocationName As Integer = 3
        Public Const ProductCode As Integer = 4
        Public Const ProductName As Integer = 5
        Public Const Tolerance As Integer = 6
        Public Const WeightStd As Integer = 7
        Public Const WeightActual As Integer = 8
        Public Const PipeJoint As Integer = 9
        Public Const PipeBroken As Integer = 10
        Public Const PipeDefective As Integer = 11
        Public Const Remark As Integer = 12
        Public Const Qty As Integer = 13
    End Class

    ''' <summary>
    ''' Only the Tag is checked, not its type, so any tagged row counts. The grid's placeholder new
    ''' row is always excluded.
    ''' </summary>
    Private Function IsOutputRow(row As DataGridViewRow) As Boolean
        Return row IsNot Nothing AndAlso Not row.IsNewRow AndAlso row.Tag IsNot Nothing
    End Function

    Private Function IsSourceLockedOutputRow(row As DataGridViewRow) As Boolean
        If Not IsOutputRow(row) Then Return False
        Dim info = GetOutputRowInfo(row)
        ' A Nothing or DBNull SourceItemID leaves the row unlocked.
        Return info.SourceItemID IsNot Nothing AndAlso Not IsDBNull(info.SourceItemID)
    End Function

    Private Function GetInputRowInfo(row As DataGridViewRow) As InputRowInfo
        Dim info = TryCast(row.Tag, InputRowInfo)
        ' An untagged row gets a fresh default object that is not stored back on the row, so
        ' changes made to it are lost unless the caller assigns it to row.Tag.
        If info Is Nothing Then info = New InputRowInfo()
        Return info
    End Function

    Private Function GetOutputRowInfo(row As DataGridViewRow) As OutputRowInfo
        Dim info = TryCast(row.Tag, OutputRowInfo)
        If info Is Nothing Then info = New OutputRowInfo()
        Return info
    End Function

    ''' <summary>
    ''' Returns the SourceItemID of the first output row, in grid order, that has one, or
    ''' DBNull.Value if no row has one.
    ''' </summary>
    Private Function GetDefaultOutputSourceItemID() As Object
        For Each row As DataGridViewRow In DataGridView2_pipe_production_output.Rows
            If Not IsOutputRow(row) Then Continue For
            Dim info = GetOutputRowInfo(row)
            If Not IsDBNull(info.SourceItemID) Then
                Return info.SourceItemID
            End If
        Next
        Return DBNull.Value
    End Function

    Private Function GetGridText(row As DataGridViewRow, columnIndex As Integer) As String
        ' The column index is not range-checked here, unlike in GetGridDisplayText.
        If row Is Nothing OrElse row.Cells(columnIndex).Value Is Nothing Then Return ""
        Return row.Cells(columnIndex).Value.ToString().Trim()
    End Function

    ''' <summary>
    ''' Prefers the cell's formatted text, such as a combo's display member. It falls back to the
    ''' raw value when the formatted value is null, and returns "" for a missing row or an
    ''' out-of-range column.
    ''' </summary>
    Private Function GetGridDisplayText(row As DataGridViewRow, columnIndex As Integer) As String
        If row Is Nothing OrElse columnIndex < 0 OrElse columnIndex >= row.Cells.Count Then Return ""
        If row.Cells(columnIndex).FormattedValue Is Nothing OrElse IsDBNull(row.Cells(columnIndex).FormattedValue) Then
            Return GetGridText(row, columnIndex)
        End If

        Return row.Cells(columnIndex).FormattedValue.ToString().Trim()
    End Function

    Private Function GetGridDecimal(row As DataGridViewRow, columnIndex As Integer) As Decimal
        ' Thousands separators are stripped first, so "1,234.50" parses as 1234.50. Text that does
        ' not parse leaves value at 0.
        Dim txt = GetGridText(row, columnIndex).Replace(",", "")
        Dim value As Decimal = 0D
        Decimal.TryParse(txt, value)
        Return value
    End Function

    Private Function GetTextBoxDecimal(textBox As TextBox) As Decimal
        If textBox Is Nothing Then Return 0D

        ' Same rule as GetGridDecimal: commas are stripped, and empty or unparsable text gives 0.
        Dim txt = textBox.Text.Trim().Replace(",", "")
        Dim value As Decimal = 0D
        Decimal.TryParse(txt, value)
        Return value
    End Function

    Private Function SafeToDecimal(value As Object) As Decimal
        If value Is Nothing OrElse IsDBNull(value) Then Return 0D

        Dim converted As Decimal = 0D
        ' Parsing goes through the value's text, and a failed parse leaves converted at 0.
        Decimal.TryParse(value.ToString(), converted)
        Return converted
    End Function

    Private Function CombineProductionDateAndTime(timeValue As DateTime) As DateTime
        ' Only the time of day is kept from timeValue. For example, 14:30 from a time picker
        ' becomes 14:30 on whatever date DateTime_production_date shows.
        Return DateTime_production_date.Value.Date.Add(timeValue.TimeOfDay)
    End Function

    Private Function IsBlankOrAll(value As String) As Boolean
        ' Treats the combo's "ทั้งหมด" entry like an empty selection.
        Return value Is Nothing OrElse value.Trim() = "" OrElse value.Trim() = "ทั้งหมด"
    End Function

    Private Sub RollbackTransactionIfActive(transaction As SqlTransaction)
        If transaction Is Nothing Then Return
        ' A SqlTransaction whose Connection is Nothing has already been committed or rolled back,
        ' so it is skipped.
        If transaction.Connection Is Nothing Then Return

        Try
            ' Any exception from Rollback is swallowed, so a caller in a Catch block keeps its own
            ' error handling.
            transaction.Rollback()
        Catch
        End Try
    End Sub

    Private Function GetOutputLocationID(row As DataGridViewRow) As Object
        ' The location cell's value holds the location ID, not the name shown in the cell.
        Dim locationValue = row.Cells(OutputGridColumnIndex.LocationName).Value
        If locationValue Is Nothing OrElse IsDBNull(locationValue) OrElse locationValue.ToString().Trim() = "" Then
            Return DBNull.Value
        End If

        Dim locationId As Integer = 0
        ' A value that is not an integer, such as "abc", gives DBNull.Value, the same as an empty
        ' cell.
        If Integer.TryParse(locationValue.ToString(), locationId) Then
            Return locationId
        End If

        Return DBNull.Value
    End Function

    Private Function GetWarehouseIDByLocation(locationID As Object, fallbackWarehouseID As Object) As Object
        If locationID IsNot Nothing AndAlso Not IsDBNull(locationID) Then
            ' CInt expects a numeric ID, which is what GetOutputLocationID returns.
            Dim locationKey As Integer = CInt(locationID)
            If LocationWarehouseMap.ContainsKey(locationKey) Then
                Return LocationWarehouseMap(locationKey)
            End If
        End If

        ' Used when the location is null or is not a key in LocationWarehouseMap.
        Return fallbackWarehouseID
    End Function

    Private Function GetMachineID() As Object
        ' No machine is selected when the combo is blank or shows "ทั้งหมด".
        If Combo_machine_id.Text.Trim() = "" OrElse Combo_machine_id.Text.Trim() = "ทั้งหมด" Then Return DBNull.Value

        ' Single quotes are doubled inside the N'' literals. ISNULL makes a null machine_type
        ' compare as empty. When names repeat, TOP(1) with ORDER BY returns the lowest machine_id.
        M_cd.Sql = "
            SELECT TOP(1) machine_id
            FROM tbl_pipe_machine
            WHERE machine_name = N'" & Combo_machine_id.Text.Replace("'", "''") & "'
              AND ISNULL(machine_type, N'') = N'" & ProductionWorkTypeCut.Replace("'", "''") & "'
            ORDER BY machine_id
        "
        Dim tb As DataTable = M_cd.cmd_excuteTeDataTable()
        ' An unknown name gives DBNull.Value rather than an error.
        If tb.Rows.Count = 0 Then Return DBNull.Value
        Return tb.Rows(0)("machine_id")
    End Function

    Private Function GetMoldID() As Object
        ' Mirrors GetMachineID, using tbl_pipe_mold and mold_type.
        If Combo_mold_id.Text.Trim() = "" OrElse Combo_mold_id.Text.Trim() = "ทั้งหมด" Then Return DBNull.Value

        M_cd.Sql = "
            SELECT TOP(1) mold_id
            FROM tbl_pipe_mold
            WHERE mold_name = N'" & Combo_mold_id.Text.Replace("'", "''") & "'
              AND ISNULL(mold_type, N'') = N'" & ProductionWorkTypeCut.Replace("'", "''") & "'
            ORDER BY mold_id
        "
        Dim tb As DataTable = M_cd.cmd_excuteTeDataTable()
        If tb.Rows.Count = 0 Then Return DBNull.Value
        Return tb.Rows(0)("mold_id")
    End Function

    ''' <summary>
    ''' Reverse lookup of GetMachineID. A null ID or a missing row gives "".
    ''' </summary>
    Private Function GetMachineName(machineIDValue As Object) As String
        If machineIDValue Is Nothing OrElse IsDBNull(machineIDValue) Then Return ""
        M_cd.Sql = "SELECT TOP(1) machine_name FROM tbl_pipe_machine WHERE machine_id = '" & machineIDValue.ToString().Replace("'", "''") & "'"
        Dim tb As DataTable = M_cd.cmd_excuteTeDataTable()
        If tb.Rows.Count = 0 Then Return ""
        Return tb.Rows(0)("machine_name").ToString()
    End Function

    ''' <summary>
    ''' Reverse lookup of GetMoldID. A null ID or a missing row gives "".
    ''' </summary>
    Private Function GetMoldName(moldIDValue As Object) As String
        If moldIDValue Is Nothing OrElse IsDBNull(moldIDValue) Then Return ""
        M_cd.Sql = "SELECT TOP(1) mold_name FROM tbl_pipe_mold WHERE mold_id = '" & moldIDValue.ToString().Replace("'", "''") & "'"
        Dim tb As DataTable = M_cd.cmd_excuteTeDataTable()
        If tb.Rows.Count = 0 Then Return ""
        Return tb.Rows(0)("mold_name").ToString()
    End Function

    Private Sub reset_list_bil_header()
        ' The list form's grid is searched again only while that form is Enabled.
        If frmPipeCutList.Enabled Then
            frmPipeCutList.Search_data_to_dataGridView1()
        End If
    End Sub
End Class
