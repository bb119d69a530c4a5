' Supports the roll production form with row holders for input and output lines, fixed column
' positions for its three grids, and lookups between the machine and mold names shown in the
' combos and their IDs. Each lookup writes its query into M_cd.Sql and then runs it, so a call
' replaces any query M_cd held before. A lookup that finds nothing returns DBNull.Value for IDs or
' an empty string for names. Warehouse resolution reads LocationWarehouseMap and falls back to a
' value the caller supplies.
Imports System.Data.OleDb
Imports DevExpress.XtraEditors.Controls
Imports System.Net.Http
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports DevExpress.XtraEditors
Imports System.Runtime.Hosting
Imports System.Drawing.Drawing2D
Imports System.Security
Imports DevExpress.XtraCharts

Partial Public Class frmPipeRoll
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Object-typed keys default to DBNull.Value so an unset key can go straight into a database
    ''' value without a null check, while weight starts at 0.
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
    ''' SourceInputRowNo starts at 0 and AllowAutoSourceInput starts as True until the caller sets
    ''' them.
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
    ''' These positions must match the input grid's column order, running from ActionButton at 0 to
    ''' Qty at 12.
    ''' </summary>
    Public Class InputGridColumnIndex
        Public Const ActionButton As Integer = 0
        Public Const RowNo As Integer = 1
        Public Const LocationName As Integer = 2
        Public Const ProductCode As Integer = 3
        Public Const ProductName As Integer = 4
        Public Const Tolerance As Integer = 5
        Public Const WeightStd As Integer = 6
        Public Const WeightActual As Integer = 7
        Public Const PipeJoint As Integer = 8
        Public Const PipeBroken As Integer = 9
        Public Const PipeDefective As Integer = 10
        Public Const Remark As Integer = 11
        Public Const Qty As Integer = 12
    End Class

    ''' <summary>
    ''' SourceInput sits at 2, so each later shared column is one higher than in the input grid; for
    ''' example WeightActual is 7 there and 8 here.
    ''' </summary>
    Public Class OutputGridColumnIndex
        Public Const ActionButton As Integer = 0
        Public Const RowNo As Integer = 1
        Public Const SourceInput As Integer = 2
        Public Const LocationName As Integer = 3
        Public Const ProductCode As Integer = 4
        Public Const ProductName As Integer = 5
        Public Const PipeType As Integer = 6
        Public Const WeightStd As Integer = 7
        Public Const WeightActual As Integer = 8
        Public Const PipeJoint As Integer = 9
        Public Const PipeBroken As Integer = 10
        Public Const PipeDefective As Integer = 11
        Public Const Remark As Integer = 12
        Public Const Qty As Integer = 13
    End Class

    Private Class RollDetailGridColumnIndex
        Public Const AddButton As Integer = 0
        Public Const DeleteButton As Integer = 1
        Public Const RowNo As Integer = 2
        Public Const Detail As Integer = 3
    End Class

    ''' <summary>
    ''' A Nothing or DBNull location returns the fallback without touching the map, so a row with no
    ''' location keeps the warehouse it was given.
    ''' </summary>
    Private Function GetWarehouseIDByLocation(locationID As Object, fallbackWarehouseID As Object) As Object

        If locationID Is Nothing OrElse IsDBNull(locationID) Then
            Return fallbackWarehouseID
        End If

        ' CInt throws if the location value cannot convert to an integer.
        Dim locationKey As Integer = CInt(locationID)

        ' ตรวจว่าตำแหน่งนี้ผูกกับคลังไหน
        If LocationWarehouseMap.ContainsKey(locationKey) Then
            Return LocationWarehouseMap(locationKey)
        End If

        ' A numeric location that the map does not hold, such as 5 with no entry, also yields the
        ' fallback.
        Return fallbackWarehouseID

    End Function

    Private Function GetMachineID() As Object

        ' An empty combo or the "ทั้งหมด" entry means no specific machine, so no query runs.
        If Combo_machine_id.Text.Trim() = "" OrElse
           Combo_machine_id.Text.Trim() = "ทั้งหมด" Then
            Return DBNull.Value
        End If

        ' Single quotes are doubled to keep the name inside the literal, and a NULL machine_type
        ' compares as an empty string. If several machines share a name, ORDER BY with TOP(1)
        ' returns the lowest machine_id.
        M_cd.Sql =
    "
            SELECT TOP(1) machine_id
            FROM tbl_pipe_machine
            WHERE machine_name = N'" & Combo_machine_id.Text.Replace("'", "''") & "'
              AND ISNULL(machine_type, N'') = N'" & ProductionWorkTypeRoll.Replace("'", "''") & "'
            ORDER BY machine_id
        "

        Dim CMMachine As DataTable = M_cd.cmd_excuteTeDataTable()

        If CMMachine.Rows.Count = 0 Then
            Return DBNull.Value
        End If

        Return CMMachine.Rows(0)("machine_id")

    End Function

    ''' <summary>
    ''' Mirrors GetMachineID against tbl_pipe_mold, using the same blank and "ทั้งหมด" rules and the
    ''' same type filter.
    ''' </summary>
    Private Function GetMoldID() As Object

        If Combo_mold_id.Text.Trim() = "" OrElse
           Combo_mold_id.Text.Trim() = "ทั้งหมด" Then
            Return DBNull.Value
        End If

        M_cd.Sql =
    "
            SELECT TOP(1) mold_id
            FROM tbl_pipe_mold
            WHERE mold_name = N'" & Combo_mold_id.Text.Replace("'", "''") & "'
              AND ISNULL(mold_type, N'') = N'" & ProductionWorkTypeRoll.Replace("'", "''") & "'
            ORDER BY mold_id
        "

        Dim CMMold As DataTable = M_cd.cmd_excuteTeDataTable()

        If CMMold.Rows.Count = 0 Then
            Return DBNull.Value
        End If

        Return CMMold.Rows(0)("mold_id")

    End Function

    ''' <summary>
    ''' Reverse lookup that compares the ID as a quoted string. It has no type filter, so it returns
    ''' the name of a machine of any type.
    ''' </summary>
    Private Function GetMachineName(machineIDValue As Object) As String

        If machineIDValue Is Nothing OrElse
           IsDBNull(machineIDValue) Then
            Return ""
        End If

        M_cd.Sql =
            "SELECT TOP(1) machine_name " &
            "FROM tbl_pipe_machine " &
            "WHERE machine_id = '" & machineIDValue.ToString().Replace("'", "''") & "'"

        Dim CMMachine As DataTable = M_cd.cmd_excuteTeDataTable()

        If CMMachine.Rows.Count = 0 Then
            Return ""
        End If

        Return CMMachine.Rows(0)("machine_name").ToString()

    End Function

    ''' <summary>
    ''' Same reverse lookup for molds, returning an empty string for a missing or unknown ID.
    ''' </summary>
    Private Function GetMoldName(moldIDValue As Object) As String

        If moldIDValue Is Nothing OrElse
           IsDBNull(moldIDValue) Then
            Return ""
        End If

        M_cd.Sql =
            "SELECT TOP(1) mold_name " &
            "FROM tbl_pipe_mold " &
            "WHERE mold_id = '" & moldIDValue.ToString().Replace("'", "''") & "'"

        Dim CMMold As DataTable = M_cd.cmd_excuteTeDataTable()

        If CMMold.Rows.Count = 0 Then
            Return ""
        End If

        Return CMMold.Rows(0)("mold_name").ToString()

    End Function

    ''' <summary>
    ''' Refreshes the header list grid only while frmPipeRollList is enabled.
    ''' </summary>
    Private Sub reset_list_bil_header()
        'รีเซ็ต จะ Refresh ใน list bil header
        If frmPipeRollList.Enabled Then
            Call frmPipeRollList.Search_data_to_dataGridView1()
        End If
    End Sub

End Class
