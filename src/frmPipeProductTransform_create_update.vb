' Maintains a pairing recipe for one source pipe product within a chosen process group (cut or
' roll-down). Each recipe lists target products, each with a quantity ratio, machine and mold. The
' input grid holds at most one source row. The output grid holds target rows whose Tag is a
' TransformRowInfo, or else a single untagged placeholder row that prompts the user to pick.
' Products arrive through get_pipe_product_input and get_pipe_product_output after the search
' dialog is shown, and the source must be chosen before any target. Saving validates the grids,
' checks the database for a loop back to the source, then deletes and reinserts the source's rows
' for the group inside one transaction.
Imports System.Data.SqlClient
Imports System.Text

Public Class frmPipeProductTransform_create_update

    ' ตารางช่วยเลือกกระบวนการ
    ' จับคู่สินค้าต้นทาง-ปลายทางที่เหมาะกับเส้นทางพิมพ์ใบตัด และ ใบรีดลดขนาด
    Private Class InputGridColumnIndex
        ''' <summary>
        ''' These positions must match the designer's column order for the input grid. Every cell
        ''' read and write here goes through these constants, so reordering the columns without
        ''' updating them would put values into the wrong cells.
        ''' </summary>
        Public Const ActionButton As Integer = 0
        Public Const RowNo As Integer = 1
        Public Const ProductCode As Integer = 2
        Public Const ProductName As Integer = 3
        Public Const PipeType As Integer = 4
        Public Const InputQty As Integer = 5
    End Class

    'เก็บ index ของคอลัมน์ใน DataGridView สำหรับส่วนปลายทาง (Output Grid)
    Private Class OutputGridColumnIndex
        ''' <summary>
        ''' Machine and Mold must be DataGridViewComboBoxColumn columns. Otherwise
        ''' BindRoutingComboColumns skips them without error and their cells hold no machine or mold
        ''' ids.
        ''' </summary>
        Public Const ActionButton As Integer = 0
        Public Const RowNo As Integer = 1
        Public Const ProductCode As Integer = 2
        Public Const ProductName As Integer = 3
        Public Const PipeType As Integer = 4
        Public Const OutputQty As Integer = 5
        Public Const Machine As Integer = 6
        Public Const Mold As Integer = 7
    End Class

    '  เก็บข้อมูลของแต่ละแถว (Row) ในตารางปลายทาง (Output Grid)
    '  สูตรจับคู่ TransForm (PipeID_master) ข้อมูลสินค้าปลายทาง (PipeID เลขที่ใบตัด-ใบรีดลดขนาด (routing_)
    Private Class TransformRowInfo
        ''' <summary>
        ''' Stored in each row's Tag. Having a TransformRowInfo in the Tag is what marks a row as a
        ''' real product row rather than the placeholder. TransformID stays 0 for rows added in this
        ''' session and carries the database id for rows loaded by LoadTransformData.
        ''' </summary>
        Public Property TransformID As Integer = 0
        Public Property PipeID As Integer = 0
        ''' <summary>
        ''' Kept as Object and defaulting to DBNull so that database nulls from the routing and
        ''' transform tables pass through unchanged.
        ''' </summary>
        Public Property RoutingID As Object = DBNull.Value
        Public Property MachineID As Object = DBNull.Value
        Public Property MoldID As Object = DBNull.Value
    End Class

    ' รับค่า PipeID ของสินค้าต้นทาง จาก frmPipeProduct_search_select
    Friend InputPipeID As Integer = 0
    ' กำหนบ ไกด์ไลน์
    Private Const ProcessGroupCutName As String = "งานตัด"
    ''' <summary>
    ''' These display names are the only combo items. GetSelectedProcessGroupCode maps the roll name
    ''' to ROLL and every other text to CUT.
    ''' </summary>
    Private Const ProcessGroupRollName As String = "งานรีดลดขนาด"
    Private Const ProcessGroupCutCode As String = "CUT"
    Private Const ProcessGroupRollCode As String = "ROLL"
    ''' <summary>
    ''' This text also identifies the placeholder row: IsOutputPickerRow checks for it together with
    ''' an empty code cell and a null Tag.
    ''' </summary>
    Private Const OutputPickerRowText As String = "คลิกปุ่ม ... เพื่อเลือกสินค้าปลายทาง"

    ' ทำให้คลิกขา Program แล้วจำ Cell/Grid ปัจจุบัน
    Private CurrentMenuRowIndex As Integer = -1
    ''' <summary>
    ''' ValidateBeforeSave sets this to True when the output grid has no product rows and the user
    ''' agrees to clear the recipe. The save then skips the second confirmation and shows the
    ''' clearing message.
    ''' </summary>
    Private IsClearingTransforms As Boolean = False

    ''' <summary>
    ''' Filled once on load and used as the DataSource of the Machine and Mold combo columns, so any
    ''' id a cell holds must appear here to display.
    ''' </summary>
    Private MachineTable As DataTable
    Private MoldTable As DataTable

    ''' <summary>
    ''' The order of steps matters. The combo is filled first so the selected group defaults to cut.
    ''' The lookup tables are loaded before being bound to the columns. ClearRows leaves only the
    ''' placeholder row. Only then is a preset source loaded, so its rows go into bound combo
    ''' columns.
    ''' </summary>
    Private Sub frmPipeProductTransform_create_update_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        ' setting กระบวนการ
        SetupComboBox(Combo_process_group, New Object() {ProcessGroupCutName, ProcessGroupRollName})
        ' settingการ แสดงผลใน Data grid และ ปิดระบบ Sort DataGridViewColumnSortMode.NotSortable
        SetupDataGridViews()
        ' Tabke Combox MachineTable และ MoldTable
        LoadRoutingComboData()
        ' Use Table MachineTable และ MoldTable Bind Data
        BindRoutingComboColumns()
        ' Rows_level, reached through ClearRows, adds the placeholder row because the output grid
        ' is empty at this point.
        ClearRows()

        ' InputPipeID is above 0 here only when the caller assigned it before the form loaded.
        If InputPipeID > 0 Then

            get_pipe_product_input(InputPipeID.ToString())
            LoadTransformData()


        End If

        ' Fill mode shares the grid width among the visible columns, so column widths follow the
        ' window size rather than the content.
        With DataGridView1_pipe_production_input
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            'Auto-Fit Columns
            ' 3. ปรับให้คอลัมน์ขยายเต็มความกว้างของ DataGridView
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        End With

        With DataGridView2_pipe_production_output
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            'Auto-Fit Columns
            ' 3. ปรับให้คอลัมน์ขยายเต็มความกว้างของ DataGridView
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

        End With


        ' Refreshes the guidance text last so it reflects whichever source and targets were loaded
        ' above.
        UpdateContextMessage()


    End Sub

    ''' <summary>
    ''' DropDownList restricts the combo's Text to one of the supplied items, and the first item is
    ''' selected so a group is always set. With an empty item array, nothing is selected.
    ''' </summary>
    Private Sub SetupComboBox(combo As ComboBox, items As Object())
        combo.Items.Clear()
        combo.Items.AddRange(items)
        combo.DropDownStyle = ComboBoxStyle.DropDownList
        If combo.Items.Count > 0 Then combo.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Rows can only be added or removed through the menus and search dialog, not directly in the
    ''' grid. EditOnEnter makes a single click open the quantity editor or the combo. The DataError
    ''' handler is attached only to the output grid, the one with combo columns.
    ''' </summary>
    Private Sub SetupDataGridViews()
        With DataGridView1_pipe_production_input

            .ReadOnly = False
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .EditMode = DataGridViewEditMode.EditOnEnter
            .RowTemplate.Height = 28
            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None
            DisableGridSort(DataGridView1_pipe_production_input)


        End With
        With DataGridView2_pipe_production_output
            .ReadOnly = False
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .EditMode = DataGridViewEditMode.EditOnEnter
            .RowTemplate.Height = 28
            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None
            AddHandler .DataError, AddressOf DataGridView_DataError
            DisableGridSort(DataGridView2_pipe_production_output)

        End With
    End Sub

    ''' <summary>
    ''' Sorting is turned off so row order stays as added. Row 0 must remain the source row, and the
    ''' row numbers assigned by Rows_level must stay in sequence.
    ''' </summary>
    Private Sub DisableGridSort(dgv As DataGridView)
        For Each col As DataGridViewColumn In dgv.Columns
            col.SortMode = DataGridViewColumnSortMode.NotSortable
        Next
    End Sub

    ''' <summary>
    ''' Loads only machines and molds whose is_active is 1 or null. Names are coalesced to empty so
    ''' the display member is never null. A saved recipe that points at an inactive machine or mold
    ''' has no matching item, and the resulting grid error is swallowed by DataGridView_DataError.
    ''' </summary>
    Private Sub LoadRoutingComboData()
        M_cd.Sql = "
            SELECT machine_id, ISNULL(machine_name, N'') AS machine_display
            FROM tbl_pipe_machine
            WHERE ISNULL(is_active, 1) = 1
            ORDER BY machine_type, machine_name
        "
        MachineTable = M_cd.cmd_excuteTeDataTable()

        M_cd.Sql = "
            SELECT mold_id, ISNULL(mold_name, N'') AS mold_display
            FROM tbl_pipe_mold
            WHERE ISNULL(is_active, 1) = 1
            ORDER BY mold_type, mold_name
        "
        MoldTable = M_cd.cmd_excuteTeDataTable()
    End Sub

    ''' <summary>
    ''' ValueMember is the id column, so a combo cell's Value is the id itself. GetGridInteger later
    ''' reads that id back for validation and saving.
    ''' </summary>
    Private Sub BindRoutingComboColumns()
        Dim machineColumn = TryCast(DataGridView2_pipe_production_output.Columns(OutputGridColumnIndex.Machine), DataGridViewComboBoxColumn)
        If machineColumn IsNot Nothing Then
            machineColumn.DataSource = MachineTable
            machineColumn.ValueMember = "machine_id"
            machineColumn.DisplayMember = "machine_display"
            machineColumn.DisplayStyle = DataGridViewComboBoxDisplayStyle.ComboBox
            machineColumn.HeaderText = "เครื่องจักร"
        End If

        Dim moldColumn = TryCast(DataGridView2_pipe_production_output.Columns(OutputGridColumnIndex.Mold), DataGridViewComboBoxColumn)
        If moldColumn IsNot Nothing Then
            moldColumn.DataSource = MoldTable
            moldColumn.ValueMember = "mold_id"
            moldColumn.DisplayMember = "mold_display"
            moldColumn.DisplayStyle = DataGridViewComboBoxDisplayStyle.ComboBox
            moldColumn.HeaderText = "แม่พิมพ์"
        End If
    End Sub

    ''' <summary>
    ''' Rows_level runs after the clear so the placeholder row comes back and the guidance text is
    ''' reset.
    ''' </summary>
    Private Sub ClearRows()
        DataGridView1_pipe_production_input.Rows.Clear()
        DataGridView2_pipe_production_output.Rows.Clear()
        txt_transform_name.Clear()
        Rows_level()
    End Sub

    ''' <summary>
    ''' The source name is shown only when row 0 is tagged. The target count skips the placeholder
    ''' row. For example, 1234 targets are shown as "1,234".
    ''' </summary>
    Private Sub UpdateContextMessage()
        Dim processGroupName As String = Combo_process_group.Text.Trim
        If processGroupName = "" Then processGroupName = "ยังไม่ได้เลือกกระบวนการ"

        Dim inputName As String = "ยังไม่ได้เลือกสินค้าต้นทาง"
        If DataGridView1_pipe_production_input.Rows.Count > 0 AndAlso IsTransformRow(DataGridView1_pipe_production_input.Rows(0)) Then
            inputName = Convert.ToString(DataGridView1_pipe_production_input.Rows(0).Cells(InputGridColumnIndex.ProductCode).Value) & " - " & Convert.ToString(DataGridView1_pipe_production_input.Rows(0).Cells(InputGridColumnIndex.ProductName).Value)
        End If

        Dim outputCount As Integer = GetTransformOutputCount()

        Dim message As New Text.StringBuilder
        message.AppendLine("คำแนะนำการตั้งค่าสูตรจับคู่สินค้า")
        If IsCutProcessGroup() Then
            message.AppendLine("- งานตัด: สินค้าต้นทาง 1 รายการ สามารถจับคู่กับสินค้าปลายทางได้หลายรายการ")
        Else
            message.AppendLine("- งานรีดลดขนาด: เปิดให้ตั้งสูตร 1 ต้นทาง ต่อหลายปลายทางได้")
        End If
        message.AppendLine("- เลือกกลุ่มกระบวนการให้ตรงกับงานที่จะใช้ เช่น งานตัด หรือ งานรีดลดขนาด")
        message.AppendLine("- สูตรนี้เปิดให้จับคู่ข้ามประเภทสินค้าได้ตามงานจริง แต่ผู้ใช้ต้องตรวจสอบความถูกต้องของกระบวนการเอง")
        message.AppendLine("- ใช้กำหนดว่าสินค้าต้นทาง 1 รายการ เมื่อนำเข้า " & processGroupName & " แล้ว จะได้สินค้าปลายทางรายการใด")
        message.AppendLine("- ระบบจะนำสูตรนี้ไปช่วยเติมรายการในใบตัด และใบรีดลดขนาด ทั้งกรณีเลือกต้นทางก่อน หรือเลือกปลายทางก่อน")
        message.AppendLine("- จำนวนต้นทางและจำนวนปลายทางเป็นอัตราส่วนต่อสูตร เช่น ต้นทาง 1 ได้ปลายทาง 10 เมื่อผู้ใช้เปลี่ยนจำนวน ระบบจะคำนวณตามอัตราส่วนนี้")
        message.AppendLine("- เครื่องจักรและแม่พิมพ์จะอ้างอิงจาก Routing ของสินค้าปลายทาง ถ้าไม่มี Routing ผู้ใช้ควรกลับไปตั้งค่าที่ข้อมูลสินค้าให้ครบก่อน")
        message.AppendLine("- ระบบป้องกันการจับคู่วนกลับ เช่น A ไป B แล้ว B กลับมา A เพื่อป้องกันสูตรทำงานผิดทิศทางในอนาคต")
        message.AppendLine("- เมื่อสินค้าถูกนำไปตั้งสูตรแล้ว ระบบจะล็อกการเปลี่ยนประเภทสินค้าที่หน้าข้อมูลสินค้า")
        message.AppendLine("- ถ้าต้องการยกเลิกสูตร ให้ลบรายการปลายทางออกแล้วกดบันทึก")
        message.AppendLine()
        message.AppendLine("สถานะปัจจุบัน: " & inputName & " | ปลายทาง " & outputCount.ToString("#,##0") & " รายการ")

        txt_ContextMessage.Text = message.ToString()
    End Sub

    ''' <summary>
    ''' Depends on the combo text: any text other than the roll name, including empty, counts as
    ''' cut.
    ''' </summary>
    Private Function IsCutProcessGroup() As Boolean
        Return GetSelectedProcessGroupCode() = ProcessGroupCutCode
    End Function

    ''' <summary>
    ''' Only tagged rows count. A grid holding just the placeholder gives 0.
    ''' </summary>
    Private Function GetTransformOutputCount() As Integer
        Dim count As Integer = 0
        For Each row As DataGridViewRow In DataGridView2_pipe_production_output.Rows
            If IsTransformRow(row) Then count += 1
        Next
        Return count
    End Function

    ' Procedure: เลือกรายการ สินค้าต้นทาง
    Friend Sub get_pipe_product_input(pipeID As String)

        Dim productTable As DataTable = GetPipeProductData(pipeID)
        ' When no product is found, the current source row, InputPipeID and targets are left
        ' unchanged.
        If productTable.Rows.Count = 0 Then
            M_cd.msg_confirm("ไม่พบข้อมูลสินค้าต้นทางที่เลือก !", "แจ้งเตือน")
            Exit Sub
        End If

        DataGridView1_pipe_production_input.Rows.Clear()
        AddInputRow(productTable.Rows(0), 1)
        InputPipeID = CInt(productTable.Rows(0)("pipe_id"))
        ApplyLatestProcessGroupForInput()
        LoadTransformData()
    End Sub

    ' Procedure: เลือกรายการ สินค้าปลายทาง
    Friend Sub get_pipe_product_output(pipeID As String)

        If InputPipeID <= 0 Then
            M_cd.msg_confirm("กรุณาเลือกสินค้าต้นทางก่อนเลือกสินค้าปลายทาง !", "แจ้งเตือน")
            Exit Sub
        End If

        Dim productTable As DataTable = GetPipeProductData(pipeID)
        If productTable.Rows.Count = 0 Then
            M_cd.msg_confirm("ไม่พบข้อมูลสินค้าปลายทางที่เลือก !", "แจ้งเตือน")
            Exit Sub
        End If

        ' ValidateBeforeSave checks this rule again, because the source can be replaced after
        ' targets have been added.
        If CInt(productTable.Rows(0)("pipe_id")) = InputPipeID Then
            M_cd.msg_confirm("สินค้าต้นทางและสินค้าปลายทางต้องไม่เป็นรายการเดียวกัน !", "แจ้งเตือน")
            Exit Sub
        End If

        If ProductAlreadyExistsInOutput(CInt(productTable.Rows(0)("pipe_id"))) Then
            M_cd.msg_confirm("สินค้าปลายทางนี้มีอยู่ในรายการแล้ว ไม่สามารถเพิ่มซ้ำได้ !", "แจ้งเตือน")
            Exit Sub
        End If

        ' When the product has no active routing, all three values are DBNull. The machine and
        ' mold cells then stay blank, and validation asks the user to choose them before saving.
        Dim routingInfo As Tuple(Of Object, Object, Object) = GetDefaultRoutingForPipe(CInt(productTable.Rows(0)("pipe_id")))
        AddOutputRow(productTable.Rows(0), 1, routingInfo.Item1, routingInfo.Item2, routingInfo.Item3, 0)
        ' AddOutputRow has already removed the placeholder row. This call renumbers the rows,
        ' colours the editable cells and refreshes the guidance text.
        Rows_level()
    End Sub

    ''' <summary>
    ''' SafeSqlNumber turns the id text into an integer, so non-numeric input becomes 0. The type
    ''' label uses the short name unless it is null or empty. The LEFT JOIN still returns a product
    ''' with no type; its null label shows as an empty string.
    ''' </summary>
    Private Function GetPipeProductData(pipeID As String) As DataTable
        M_cd.Sql = "
            SELECT TOP (1)
                prd.pipe_id,
                prd.pipe_code,
                prd.pipe_name,
                ISNULL(NULLIF(ty.type_short_name, N''), ty.type_name) AS type_name
            FROM tbl_pipe_product prd
            LEFT JOIN tbl_pipe_type ty ON prd.type_id = ty.type_id
            WHERE prd.pipe_id = " & SafeSqlNumber(pipeID) & "
        "
        Return M_cd.cmd_excuteTeDataTable()
    End Function

    ''' <summary>
    ''' The qty is formatted with "#,##0.##", so 1 shows as "1" and 1234.5 as "1,234.5".
    ''' GetGridDecimal removes the commas when reading the value back.
    ''' </summary>
    Private Sub AddInputRow(row As DataRow, inputQty As Decimal)
        Dim index As Integer = DataGridView1_pipe_production_input.Rows.Add()
        With DataGridView1_pipe_production_input.Rows(index)
            .Height = 28
            .Tag = New TransformRowInfo With {.PipeID = CInt(row("pipe_id"))}
            .Cells(InputGridColumnIndex.ActionButton).Value = "..."
            .Cells(InputGridColumnIndex.ProductCode).Value = row("pipe_code").ToString
            .Cells(InputGridColumnIndex.ProductName).Value = row("pipe_name").ToString
            .Cells(InputGridColumnIndex.PipeType).Value = row("type_name").ToString
            .Cells(InputGridColumnIndex.InputQty).Value = inputQty.ToString("#,##0.##")
        End With
        Rows_level()
    End Sub

    ''' <summary>
    ''' The placeholder row is removed first so it never sits alongside product rows. Machine and
    ''' mold cells are set only for non-null ids, converted with CInt so the cell value is an
    ''' Integer for the bound combo columns.
    ''' </summary>
    Private Sub AddOutputRow(row As DataRow, outputQty As Decimal, routingID As Object, machineID As Object, moldID As Object, transformID As Integer)
        RemoveOutputPickerRows()

        Dim index As Integer = DataGridView2_pipe_production_output.Rows.Add()
        With DataGridView2_pipe_production_output.Rows(index)
            .Height = 28
            .Tag = New TransformRowInfo With {
                .TransformID = transformID,
                .PipeID = CInt(row("pipe_id")),
                .RoutingID = If(IsDBNull(routingID), DBNull.Value, routingID),
                .MachineID = If(IsDBNull(machineID), DBNull.Value, machineID),
                .MoldID = If(IsDBNull(moldID), DBNull.Value, moldID)
            }
            .Cells(OutputGridColumnIndex.ActionButton).Value = "..."
            .Cells(OutputGridColumnIndex.ProductCode).Value = row("pipe_code").ToString
            .Cells(OutputGridColumnIndex.ProductName).Value = row("pipe_name").ToString
            .Cells(OutputGridColumnIndex.PipeType).Value = row("type_name").ToString
            .Cells(OutputGridColumnIndex.OutputQty).Value = outputQty.ToString("#,##0.##")
            If Not IsDBNull(machineID) Then .Cells(OutputGridColumnIndex.Machine).Value = CInt(machineID)
            If Not IsDBNull(moldID) Then .Cells(OutputGridColumnIndex.Mold).Value = CInt(moldID)
        End With
    End Sub

    ''' <summary>
    ''' Clears the output grid and rebuilds it from the active recipe rows for the current source
    ''' and selected group. The source ratio and recipe name are read from the first row only,
    ''' because the save writes the same ratio and name on every row. When nothing is saved, the
    ''' ratio resets to 1 and the name is cleared.
    ''' </summary>
    Friend Sub LoadTransformData()
        If InputPipeID <= 0 Then
            UpdateContextMessage()
            Exit Sub
        End If

        DataGridView2_pipe_production_output.Rows.Clear()

        M_cd.Sql = "
            SELECT
                tr.transform_id,
                ISNULL(tr.transform_name, N'') AS transform_name,
                tr.output_pipe_id AS pipe_id,
                tr.routing_id,
                tr.machine_id,
                tr.mold_id,
                tr.input_qty_ratio,
                tr.output_qty_ratio,
                prd.pipe_code,
                prd.pipe_name,
                ISNULL(NULLIF(ty.type_short_name, N''), ty.type_name) AS type_name
            FROM tbl_pipe_product_transform tr
            LEFT JOIN tbl_pipe_product prd ON tr.output_pipe_id = prd.pipe_id
            LEFT JOIN tbl_pipe_type ty ON prd.type_id = ty.type_id
            WHERE tr.input_pipe_id = " & InputPipeID & "
              AND tr.process_group_code = N'" & GetSelectedProcessGroupCode().Replace("'", "''") & "'
              AND ISNULL(tr.is_active, 1) = 1
            ORDER BY tr.transform_id
        "
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()

        Dim inputQty As Decimal = 1
        txt_transform_name.Text = ""
        If dt.Rows.Count > 0 Then
            ' For example, a saved ratio of 1 to 10 puts "1" in the source qty cell and "10" in
            ' each target row loaded from that recipe.
            inputQty = ToDecimal(dt.Rows(0)("input_qty_ratio"))
            txt_transform_name.Text = dt.Rows(0)("transform_name").ToString
        End If

        If DataGridView1_pipe_production_input.Rows.Count > 0 Then
            DataGridView1_pipe_production_input.Rows(0).Cells(InputGridColumnIndex.InputQty).Value = inputQty.ToString("#,##0.##")
        End If

        ' Loaded rows keep their database transform_id and stored routing, machine and mold.
        ' Values that are null in the database pass through as DBNull.
        For Each row As DataRow In dt.Rows
            AddOutputRow(row, ToDecimal(row("output_qty_ratio")), row("routing_id"), row("machine_id"), row("mold_id"), CInt(row("transform_id")))
        Next

        Rows_level()
    End Sub

    ''' <summary>
    ''' The newest active recipe row for this source, by highest transform_id, decides the group.
    ''' When the source has no active rows, the combo keeps its current selection.
    ''' </summary>
    Private Sub ApplyLatestProcessGroupForInput()
        If InputPipeID <= 0 Then Exit Sub

        M_cd.Sql = "
            SELECT TOP (1)
                ISNULL(process_group_code, N'') AS process_group_code,
                ISNULL(process_group_name, N'') AS process_group_name
            FROM tbl_pipe_product_transform
            WHERE input_pipe_id = " & InputPipeID & "
              AND ISNULL(is_active, 1) = 1
            ORDER BY transform_id DESC
        "
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        If dt.Rows.Count = 0 Then Exit Sub

        ' The code is trimmed and upper-cased, so a stored " roll" still matches ROLL. An unknown
        ' code falls back to the stored name, and only if that name is one of the combo items.
        Select Case dt.Rows(0)("process_group_code").ToString.Trim.ToUpper
            Case ProcessGroupRollCode
                ' Setting Text on a DropDownList selects the matching item and fires
                ' SelectedIndexChanged. Because the combo has no focus, that handler only
                ' refreshes the message.
                Combo_process_group.Text = ProcessGroupRollName
            Case ProcessGroupCutCode
                Combo_process_group.Text = ProcessGroupCutName
            Case Else
                Dim savedGroupName As String = dt.Rows(0)("process_group_name").ToString.Trim
                If savedGroupName <> "" AndAlso Combo_process_group.Items.Contains(savedGroupName) Then
                    Combo_process_group.Text = savedGroupName
                End If
        End Select
    End Sub

    ''' <summary>
    ''' The flag is reset before validation because only ValidateBeforeSave sets it. The clearing
    ''' path has already asked the user inside validation, so the general confirmation is skipped
    ''' for it.
    ''' </summary>
    Private Sub btn_confirm_Click(sender As Object, e As EventArgs) Handles btn_confirm.Click

        IsClearingTransforms = False
        If Not ValidateBeforeSave() Then Exit Sub

        If Not IsClearingTransforms Then
            If M_cd.confirm("ต้องการบันทึกสูตรจับคู่สินค้าต้นทาง-ปลายทาง ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            End If
        End If

        SaveTransformData()
    End Sub

    ''' <summary>
    ''' Stops at the first failed rule, shows a message and, where a cell is at fault, puts that
    ''' cell into edit mode. Quantities that are blank or cannot be parsed read as 0 and fail.
    ''' Machine and mold are read from the combo cells, so a blank choice gives 0. The database
    ''' cycle check runs only after every row passes.
    ''' </summary>
    Private Function ValidateBeforeSave() As Boolean
        If Combo_process_group.Text.Trim = "" Then
            M_cd.msg_confirm("กรุณาเลือกกระบวนการ !", "แจ้งเตือน")
            Combo_process_group.Focus()
            Return False
        End If

        If DataGridView1_pipe_production_input.Rows.Count = 0 OrElse Not IsTransformRow(DataGridView1_pipe_production_input.Rows(0)) Then
            M_cd.msg_confirm("กรุณาเลือกสินค้าต้นทาง !", "แจ้งเตือน")
            Return False
        End If

        If GetInputQty() <= 0 Then
            M_cd.msg_confirm("จำนวนต้นทางต้องมากกว่า 0 !", "แจ้งเตือน")
            DataGridView1_pipe_production_input.CurrentCell = DataGridView1_pipe_production_input.Rows(0).Cells(InputGridColumnIndex.InputQty)
            DataGridView1_pipe_production_input.BeginEdit(True)
            Return False
        End If

        Dim transformCount As Integer = 0
        Dim outputPipeIDs As New List(Of Integer)
        For Each row As DataGridViewRow In DataGridView2_pipe_production_output.Rows
            If Not IsTransformRow(row) Then Continue For

            transformCount += 1
            Dim info As TransformRowInfo = GetRowInfo(row)
            ' Catches a target that equals a source chosen after the targets were added.
            If info.PipeID = InputPipeID Then
                M_cd.msg_confirm("สินค้าต้นทางและสินค้าปลายทางต้องไม่เป็นรายการเดียวกัน !", "แจ้งเตือน")
                Return False
            End If

            ' Duplicates are checked among the grid rows. The list built here is also what
            ' HasTransformCycle walks.
            If outputPipeIDs.Contains(info.PipeID) Then
                M_cd.msg_confirm("มีสินค้าปลายทางซ้ำในรายการ กรุณาตรวจสอบ !", "แจ้งเตือน")
                Return False
            End If
            outputPipeIDs.Add(info.PipeID)

            If GetGridDecimal(row, OutputGridColumnIndex.OutputQty) <= 0 Then
                M_cd.msg_confirm("จำนวนปลายทางต้องมากกว่า 0 !", "แจ้งเตือน")
                DataGridView2_pipe_production_output.CurrentCell = row.Cells(OutputGridColumnIndex.OutputQty)
                DataGridView2_pipe_production_output.BeginEdit(True)
                Return False
            End If

            ' GetGridInteger reads the id held by the combo cell, so an unselected machine gives 0
            ' and fails this check.
            If GetGridInteger(row, OutputGridColumnIndex.Machine) <= 0 Then
                M_cd.msg_confirm("กรุณาเลือกเครื่องจักรของสินค้าปลายทาง !", "แจ้งเตือน")
                DataGridView2_pipe_production_output.CurrentCell = row.Cells(OutputGridColumnIndex.Machine)
                DataGridView2_pipe_production_output.BeginEdit(True)
                Return False
            End If

            If GetGridInteger(row, OutputGridColumnIndex.Mold) <= 0 Then
                M_cd.msg_confirm("กรุณาเลือกแม่พิมพ์/เครื่องมือของสินค้าปลายทาง !", "แจ้งเตือน")
                DataGridView2_pipe_production_output.CurrentCell = row.Cells(OutputGridColumnIndex.Mold)
                DataGridView2_pipe_production_output.BeginEdit(True)
                Return False
            End If

        Next

        ' An output grid with only the placeholder row, or no rows, means the save will only
        ' delete this source's recipe for the group. The user confirms that here, and the cycle
        ' check is not needed.
        If transformCount = 0 Then
            If M_cd.confirm("ไม่มีรายการสินค้าปลายทางในตาราง" & vbCrLf &
                                       "ต้องการยกเลิก/ล้างสูตรจับคู่ของสินค้าต้นทางนี้ ในกระบวนการ " & Combo_process_group.Text.Trim & " ใช่หรือไม่ ?",
                                       "ยืนยัน") = MsgBoxResult.No Then
                Return False
            End If

            IsClearingTransforms = True
            Return True
        End If

        ' Runs only when there is at least one target row, and queries the database once for each
        ' target.
        If HasTransformCycle(outputPipeIDs) Then
            M_cd.msg_confirm("ไม่สามารถบันทึกสูตรนี้ได้ เพราะจะทำให้เกิดวงวนของสูตรสินค้า" & vbCrLf &
                                       "ตัวอย่างวงวน: สินค้า A -> สินค้า B และมีเส้นทางย้อนกลับ B -> A อยู่แล้ว", "แจ้งเตือน")
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Returns at the first target that can reach the source. Ids of 0 or less are skipped because
    ''' they cannot start a path.
    ''' </summary>
    Private Function HasTransformCycle(outputPipeIDs As List(Of Integer)) As Boolean
        If InputPipeID <= 0 OrElse outputPipeIDs Is Nothing OrElse outputPipeIDs.Count = 0 Then Return False

        For Each outputPipeID In outputPipeIDs
            If outputPipeID <= 0 Then Continue For
            If HasPathBackToInput(outputPipeID) Then Return True
        Next

        Return False
    End Function

    ''' <summary>
    ''' Builds a recursive query over the edge set the database would hold after saving. Saved
    ''' active edges for this source and group are replaced by the grid's edges. From the start
    ''' product it follows edges while recording visited ids as ",5,9,". Example: source 1, grid
    ''' target 2, saved edge 2→1; starting at 2 reaches 1, so the count is 1 and a cycle is found.
    ''' </summary>
    Private Function HasPathBackToInput(startOutputPipeID As Integer) As Boolean
        M_cd.Sql = "
            ;WITH TransformEdges AS
            (
                SELECT input_pipe_id, output_pipe_id
                FROM tbl_pipe_product_transform
                WHERE ISNULL(is_active, 1) = 1
                  AND NOT (
                      input_pipe_id = " & InputPipeID & "
                      AND process_group_code = N'" & GetSelectedProcessGroupCode().Replace("'", "''") & "'
                  )
                UNION ALL
        "
        ' Each grid target becomes a literal SELECT row in the form source → target, joined to the
        ' saved edges with UNION ALL.
        Dim currentEdges As New List(Of String)
        For Each row As DataGridViewRow In DataGridView2_pipe_production_output.Rows
            If Not IsTransformRow(row) Then Continue For
            Dim info As TransformRowInfo = GetRowInfo(row)
            If info.PipeID <= 0 Then Continue For
            currentEdges.Add("SELECT " & InputPipeID & " AS input_pipe_id, " & info.PipeID & " AS output_pipe_id")
        Next

        ' The SQL is only half built at this point. Returning early means it is never run.
        If currentEdges.Count = 0 Then Return False
        ' The CHARINDEX test on the comma-delimited path stops a product being revisited, so
        ' recursion depth is limited by the number of distinct products reached. Going deeper than
        ' 100 levels makes SQL Server end the query with an error.
        M_cd.Sql &= String.Join(" UNION ALL ", currentEdges) & "
            ),
            PathCheck AS
            (
                SELECT output_pipe_id, CAST(',' + CAST(output_pipe_id AS NVARCHAR(MAX)) + ',' AS NVARCHAR(MAX)) AS visited_path
                FROM TransformEdges
                WHERE input_pipe_id = " & startOutputPipeID & "

                UNION ALL

                SELECT e.output_pipe_id, CAST(pc.visited_path + CAST(e.output_pipe_id AS NVARCHAR(MAX)) + ',' AS NVARCHAR(MAX))
                FROM PathCheck pc
                INNER JOIN TransformEdges e ON pc.output_pipe_id = e.input_pipe_id
                WHERE CHARINDEX(',' + CAST(e.output_pipe_id AS NVARCHAR(MAX)) + ',', pc.visited_path) = 0
            )
            SELECT COUNT(*)
            FROM PathCheck
            WHERE output_pipe_id = " & InputPipeID & "
            OPTION (MAXRECURSION 100)
        "

        ' A count above zero means some path from the start product reaches the source.
        Return CInt(M_cd.cmd_excuteScalar()) > 0
    End Function

    ''' <summary>
    ''' The delete and every insert share one transaction. An error in any row, such as a routing
    ''' mismatch, rolls everything back and is rethrown to the outer Catch. That Catch shows the
    ''' message and leaves the form open with the user's grid intact.
    ''' </summary>
    Private Sub SaveTransformData()
        Cursor.Current = Cursors.WaitCursor
        Try
            M_cd.connect()
            Dim activeConnection As SqlConnection = GetActiveConnection()

            Dim transaction As SqlTransaction = activeConnection.BeginTransaction

            Try
                ' Deletes every row for this source and group whether or not it is active. Each
                ' save therefore replaces the whole recipe, and new transform ids are generated;
                ' the ids held in the row Tags are not reused.
                Using deleteCmd As New SqlCommand("
                    DELETE FROM tbl_pipe_product_transform
                    WHERE input_pipe_id = @input_pipe_id
                      AND process_group_code = @process_group_code
                ", activeConnection, transaction)
                    deleteCmd.Parameters.AddWithValue("@input_pipe_id", InputPipeID)
                    deleteCmd.Parameters.AddWithValue("@process_group_code", GetSelectedProcessGroupCode())
                    deleteCmd.ExecuteNonQuery()
                End Using

                ' The placeholder row has no Tag and is skipped, so a clearing save inserts
                ' nothing.
                For Each row As DataGridViewRow In DataGridView2_pipe_production_output.Rows
                    If Not IsTransformRow(row) Then Continue For
                    InsertTransformRow(row, activeConnection, transaction)
                Next

                transaction.Commit()
            Catch
                transaction.Rollback()
                Throw
            End Try

            ' Runs only after a successful commit. The main product form's list is refreshed, then
            ' this form's grid is rebuilt from what was just saved, before the form closes.
            frmPipeProduct.Search_data_To_DataGridView1(True, True)
            LoadTransformData()
            If IsClearingTransforms Then
                M_cd.msg_ok("ยกเลิกสูตรจับคู่สินค้าเรียบร้อย", "สำเร็จ")
            Else
                M_cd.msg_ok("บันทึกสูตรจับคู่สินค้าเรียบร้อย", "สำเร็จ")
            End If
            Me.Close()
        Catch ex As Exception
            M_cd.msg_confirm("บันทึกสูตรจับคู่สินค้าผิดพลาด: " & ex.Message, "แจ้งเตือน")
        Finally
            M_cd.CloseConnect()
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Machine and mold come from the current combo cells, not from the Tag, because the user may
    ''' have changed them. The routing is looked up again inside the same transaction. Every row is
    ''' written with the same group, source ratio and recipe name, which LoadTransformData depends
    ''' on.
    ''' </summary>
    Private Sub InsertTransformRow(row As DataGridViewRow, activeConnection As SqlConnection, transaction As SqlTransaction)
        Dim info As TransformRowInfo = GetRowInfo(row)
        Dim machineID As Integer = GetGridInteger(row, OutputGridColumnIndex.Machine)
        Dim moldID As Integer = GetGridInteger(row, OutputGridColumnIndex.Mold)
        Dim routingID As Object = GetRoutingID(info.PipeID, machineID, moldID, activeConnection, transaction)

        ' For example, when a product's active routings pair machine 3 only with mold 8 and the
        ' user picked machine 3 with mold 7, no routing matches. The throw then rolls back the
        ' whole save and names the product code.
        If routingID Is Nothing OrElse IsDBNull(routingID) Then
            Throw New Exception("เครื่องจักร/แม่พิมพ์ที่เลือก ไม่ตรงกับ Routing ของสินค้าปลายทาง: " & GetGridText(row, OutputGridColumnIndex.ProductCode))
        End If
        ' เพิ่มข้อมูลในตาราง Product transform

        Using insertCmd As New SqlCommand("
            INSERT INTO tbl_pipe_product_transform
            (
                process_group_code,
                process_group_name,
                input_pipe_id,
                output_pipe_id,
                routing_id,
                machine_id,
                mold_id,
                input_qty_ratio,
                output_qty_ratio,
                is_active,
                transform_name,
                created_at
            )
            VALUES
            (
                @process_group_code,
                @process_group_name,
                @input_pipe_id,
                @output_pipe_id,
                @routing_id,
                @machine_id,
                @mold_id,
                @input_qty_ratio,
                @output_qty_ratio,
                @is_active,
                @transform_name,
                GETDATE()
            )
        ", activeConnection, transaction)
            insertCmd.Parameters.AddWithValue("@process_group_code", GetSelectedProcessGroupCode())
            insertCmd.Parameters.AddWithValue("@process_group_name", Combo_process_group.Text.Trim)
            insertCmd.Parameters.AddWithValue("@input_pipe_id", InputPipeID)
            insertCmd.Parameters.AddWithValue("@output_pipe_id", info.PipeID)
            insertCmd.Parameters.AddWithValue("@routing_id", routingID)
            insertCmd.Parameters.AddWithValue("@machine_id", machineID)
            insertCmd.Parameters.AddWithValue("@mold_id", moldID)
            insertCmd.Parameters.AddWithValue("@input_qty_ratio", GetInputQty())
            insertCmd.Parameters.AddWithValue("@output_qty_ratio", GetGridDecimal(row, OutputGridColumnIndex.OutputQty))
            insertCmd.Parameters.AddWithValue("@is_active", True)
            insertCmd.Parameters.AddWithValue("@transform_name", txt_transform_name.Text.Trim)
            insertCmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Returns the first active routing for the product with exactly this machine and mold, ordered
    ''' by step_no and then routing_id. When there is no row or the value is null, the result is
    ''' DBNull.
    ''' </summary>
    Private Function GetRoutingID(pipeID As Integer, machineID As Integer, moldID As Integer, activeConnection As SqlConnection, transaction As SqlTransaction) As Object
        Using cmd As New SqlCommand("
            SELECT TOP (1) routing_id
            FROM tbl_pipe_product_routing
            WHERE pipe_id = @pipe_id
              AND machine_id = @machine_id
              AND mold_id = @mold_id
              AND ISNULL(is_active, 1) = 1
            ORDER BY step_no, routing_id
        ", activeConnection, transaction)
            cmd.Parameters.AddWithValue("@pipe_id", pipeID)
            cmd.Parameters.AddWithValue("@machine_id", machineID)
            cmd.Parameters.AddWithValue("@mold_id", moldID)
            Dim result As Object = cmd.ExecuteScalar()
            If result Is Nothing OrElse IsDBNull(result) Then
                Return DBNull.Value
            Else
                Return result
            End If
        End Using
    End Function

    ''' <summary>
    ''' Chooses the product's first active routing by step_no and then routing_id. It returns three
    ''' DBNulls when there is none, and DBNull for each null column otherwise, so callers can test
    ''' each value with IsDBNull.
    ''' </summary>
    Private Function GetDefaultRoutingForPipe(pipeID As Integer) As Tuple(Of Object, Object, Object)
        M_cd.Sql = "
            SELECT TOP (1)
                routing_id,
                machine_id,
                mold_id
            FROM tbl_pipe_product_routing
            WHERE pipe_id = " & pipeID & "
              AND ISNULL(is_active, 1) = 1
            ORDER BY step_no, routing_id
        "
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        If dt.Rows.Count = 0 Then Return Tuple.Create(CType(DBNull.Value, Object), CType(DBNull.Value, Object), CType(DBNull.Value, Object))
        Return Tuple.Create(If(IsDBNull(dt.Rows(0)("routing_id")), DBNull.Value, dt.Rows(0)("routing_id")),
                            If(IsDBNull(dt.Rows(0)("machine_id")), DBNull.Value, dt.Rows(0)("machine_id")),
                            If(IsDBNull(dt.Rows(0)("mold_id")), DBNull.Value, dt.Rows(0)("mold_id")))
    End Function

    ''' <summary>
    ''' Focus tells a user's change apart from one made in code. A user's change reloads the saved
    ''' recipe for the new group, and that reload discards any unsaved rows in the output grid.
    ''' </summary>
    Private Sub Combo_process_group_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_process_group.SelectedIndexChanged
        If Combo_process_group.Focused Then
            LoadTransformData()
        Else
            UpdateContextMessage()
        End If
    End Sub

    Private Sub DataGridView1_pipe_production_input_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1_pipe_production_input.CellClick
        ' Only the action column of a data row opens the menu. Clicks on headers (row -1) and on
        ' other cells are ignored.
        If e.RowIndex < 0 OrElse e.ColumnIndex <> InputGridColumnIndex.ActionButton Then Exit Sub
        CurrentMenuRowIndex = e.RowIndex
        ' Delete is enabled only for a tagged source row. The menu opens just below the clicked
        ' cell.
        btn_delete_item_input.Enabled = IsTransformRow(DataGridView1_pipe_production_input.Rows(e.RowIndex))
        ' ตำแหน่งแสดงเมนู
        Dim pos As Rectangle = DataGridView1_pipe_production_input.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, True)
        ContextMenuStrip1_production_input.Show(DataGridView1_pipe_production_input, New Point(pos.Left, pos.Bottom))
    End Sub

    Private Sub DataGridView2_pipe_production_output_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2_pipe_production_output.CellClick
        If e.RowIndex < 0 OrElse e.ColumnIndex <> OutputGridColumnIndex.ActionButton Then Exit Sub
        CurrentMenuRowIndex = e.RowIndex
        ' The placeholder row also shows "...", so clicking it opens the menu with delete
        ' disabled, leaving only the add action useful.
        btn_delete_item_output.Enabled = IsTransformRow(DataGridView2_pipe_production_output.Rows(e.RowIndex))
        ' ตำแหน่งแสดงเมนู
        Dim pos As Rectangle = DataGridView2_pipe_production_output.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, True)
        ContextMenuStrip2_production_output.Show(DataGridView2_pipe_production_output, New Point(pos.Left, pos.Bottom))
    End Sub

    Private Sub btn_ad_item_input_Click(sender As Object, e As EventArgs) Handles btn_ad_item_input.Click
        ' FormMode is assigned on the search form's default instance before ShowDialog, so it is
        ' set when the modal dialog opens.
        frmPipeProduct_search_select.FormMode = "frmPipeProductTransformInput"
        frmPipeProduct_search_select.ShowDialog()
    End Sub

    Private Sub btn_ad_item_output_Click(sender As Object, e As EventArgs) Handles btn_ad_item_output.Click


        ' Same rule as get_pipe_product_output, applied before the dialog opens so the user is not
        ' sent into the search first.
        If InputPipeID <= 0 Then
            M_cd.msg_confirm("กรุณาเลือกสินค้าต้นทางก่อน !", "แจ้งเตือน")
            Exit Sub
        End If

        frmPipeProduct_search_select.FormMode = "frmPipeProductTransformOutput"
        frmPipeProduct_search_select.ShowDialog()
    End Sub

    ''' <summary>
    ''' Clears only the grids and InputPipeID, and nothing is deleted from the database. With no
    ''' source afterwards, validation blocks saving until a new source is picked.
    ''' </summary>
    Private Sub btn_delete_item_input_Click(sender As Object, e As EventArgs) Handles btn_delete_item_input.Click
        If DataGridView1_pipe_production_input.Rows.Count = 0 Then Exit Sub
        If M_cd.confirm("ต้องการลบสินค้าต้นทาง และล้างรายการปลายทางทั้งหมด ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If

        ' Zero means no source is selected, which blocks adding targets and loading recipes until
        ' a new source is chosen.
        InputPipeID = 0
        DataGridView1_pipe_production_input.Rows.Clear()
        DataGridView2_pipe_production_output.Rows.Clear()
        Rows_level()
    End Sub

    Private Sub btn_delete_item_output_Click(sender As Object, e As EventArgs) Handles btn_delete_item_output.Click
        ' The stored index may come from the input grid or from a row that has since been removed,
        ' so it is checked against the current output row count. The placeholder row cannot be
        ' deleted.
        If CurrentMenuRowIndex < 0 OrElse CurrentMenuRowIndex >= DataGridView2_pipe_production_output.Rows.Count Then Exit Sub
        If Not IsTransformRow(DataGridView2_pipe_production_output.Rows(CurrentMenuRowIndex)) Then Exit Sub
        If M_cd.confirm("ต้องการลบสินค้าปลายทางรายการนี้ ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If

        ' After the last product row is removed, Rows_level puts the placeholder row back.
        DataGridView2_pipe_production_output.Rows.RemoveAt(CurrentMenuRowIndex)
        CurrentMenuRowIndex = -1
        Rows_level()
    End Sub

    ''' <summary>
    ''' The placeholder row is settled first so the loops below see the final set of rows. Product
    ''' rows are numbered among tagged rows only, and their editable cells are coloured green. The
    ''' placeholder row gets its text back and white cells.
    ''' </summary>
    Private Sub Rows_level()
        EnsureOutputPickerRow()

        For i = 0 To DataGridView1_pipe_production_input.Rows.Count - 1
            DataGridView1_pipe_production_input.Rows(i).Height = 28
            DataGridView1_pipe_production_input.Rows(i).Cells(InputGridColumnIndex.RowNo).Value = i + 1
            DataGridView1_pipe_production_input.Rows(i).Cells(InputGridColumnIndex.InputQty).Style.BackColor = Color.PaleGreen
        Next

        For i = 0 To DataGridView2_pipe_production_output.Rows.Count - 1
            DataGridView2_pipe_production_output.Rows(i).Height = 28
            If IsTransformRow(DataGridView2_pipe_production_output.Rows(i)) Then
                DataGridView2_pipe_production_output.Rows(i).Cells(OutputGridColumnIndex.RowNo).Value = GetTransformOutputRowNo(DataGridView2_pipe_production_output.Rows(i))
                DataGridView2_pipe_production_output.Rows(i).Cells(OutputGridColumnIndex.OutputQty).Style.BackColor = Color.PaleGreen
                DataGridView2_pipe_production_output.Rows(i).Cells(OutputGridColumnIndex.Machine).Style.BackColor = Color.PaleGreen
                DataGridView2_pipe_production_output.Rows(i).Cells(OutputGridColumnIndex.Mold).Style.BackColor = Color.PaleGreen
            Else
                DataGridView2_pipe_production_output.Rows(i).Cells(OutputGridColumnIndex.ActionButton).Value = "..."
                DataGridView2_pipe_production_output.Rows(i).Cells(OutputGridColumnIndex.RowNo).Value = ""
                DataGridView2_pipe_production_output.Rows(i).Cells(OutputGridColumnIndex.ProductName).Value = OutputPickerRowText
                DataGridView2_pipe_production_output.Rows(i).Cells(OutputGridColumnIndex.OutputQty).Style.BackColor = Color.White
                DataGridView2_pipe_production_output.Rows(i).Cells(OutputGridColumnIndex.Machine).Style.BackColor = Color.White
                DataGridView2_pipe_production_output.Rows(i).Cells(OutputGridColumnIndex.Mold).Style.BackColor = Color.White
            End If
        Next
        UpdateContextMessage()

    End Sub

    ''' <summary>
    ''' Gives the 1-based position of the row among tagged rows only. For rows [tagged, tagged,
    ''' tagged], the third gets 3. A row that is not found gets the tagged count plus one.
    ''' </summary>
    Private Function GetTransformOutputRowNo(targetRow As DataGridViewRow) As Integer
        Dim rowNo As Integer = 1
        For Each row As DataGridViewRow In DataGridView2_pipe_production_output.Rows
            If Not IsTransformRow(row) Then Continue For
            If row Is targetRow Then Return rowNo
            rowNo += 1
        Next
        Return rowNo
    End Function

    ''' <summary>
    ''' Real rows remove the placeholder, and an empty grid gets one. A grid holding only the
    ''' placeholder is left alone, so the placeholder is never duplicated.
    ''' </summary>
    Private Sub EnsureOutputPickerRow()
        If HasOutputTransformRows() Then
            RemoveOutputPickerRows()
        ElseIf DataGridView2_pipe_production_output.Rows.Count = 0 Then
            AddOutputPickerRow()
        End If
    End Sub

    ''' <summary>
    ''' The Nothing Tag is what keeps this row out of every count, check and save. The gray text
    ''' marks it as a prompt.
    ''' </summary>
    Private Sub AddOutputPickerRow()
        Dim index As Integer = DataGridView2_pipe_production_output.Rows.Add()
        With DataGridView2_pipe_production_output.Rows(index)
            .Height = 28
            .Tag = Nothing
            .Cells(OutputGridColumnIndex.ActionButton).Value = "..."
            .Cells(OutputGridColumnIndex.ProductName).Value = OutputPickerRowText
            .DefaultCellStyle.ForeColor = Color.Gray
        End With
    End Sub

    Private Sub RemoveOutputPickerRows()
        ' The loop runs backwards so that RemoveAt does not shift rows that have not been checked
        ' yet.
        For i = DataGridView2_pipe_production_output.Rows.Count - 1 To 0 Step -1
            If IsOutputPickerRow(DataGridView2_pipe_production_output.Rows(i)) Then
                DataGridView2_pipe_production_output.Rows.RemoveAt(i)
            End If
        Next
    End Sub

    Private Function HasOutputTransformRows() As Boolean
        For Each row As DataGridViewRow In DataGridView2_pipe_production_output.Rows
            If IsTransformRow(row) Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' A row counts as the placeholder only when it has no Tag, an empty code cell and the prompt
    ''' text.
    ''' </summary>
    Private Function IsOutputPickerRow(row As DataGridViewRow) As Boolean
        If row Is Nothing OrElse row.IsNewRow Then Return False
        If row.Tag IsNot Nothing Then Return False
        Return GetGridText(row, OutputGridColumnIndex.ProductCode) = "" AndAlso
               GetGridText(row, OutputGridColumnIndex.ProductName) = OutputPickerRowText
    End Function

    ''' <summary>
    ''' Only the rows in the grid are checked. Saved recipes are not consulted until save time
    ''' replaces them.
    ''' </summary>
    Private Function ProductAlreadyExistsInOutput(pipeID As Integer) As Boolean
        For Each row As DataGridViewRow In DataGridView2_pipe_production_output.Rows
            If Not IsTransformRow(row) Then Continue For
            If GetRowInfo(row).PipeID = pipeID Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' Row type is decided by the Tag alone. The grid's new-row line and null rows are never
    ''' product rows.
    ''' </summary>
    Private Function IsTransformRow(row As DataGridViewRow) As Boolean
        If row Is Nothing OrElse row.IsNewRow Then Return False
        Return TypeOf row.Tag Is TransformRowInfo
    End Function

    ''' <summary>
    ''' Never returns Nothing. An untagged row gives a fresh object with PipeID 0, which the callers
    ''' treat as no product.
    ''' </summary>
    Private Function GetRowInfo(row As DataGridViewRow) As TransformRowInfo
        Dim info As TransformRowInfo = TryCast(row.Tag, TransformRowInfo)
        If info Is Nothing Then info = New TransformRowInfo
        Return info
    End Function

    ''' <summary>
    ''' Reads the ratio from row 0 because the input grid holds at most one row. An empty grid gives
    ''' 0, which fails validation.
    ''' </summary>
    Private Function GetInputQty() As Decimal
        If DataGridView1_pipe_production_input.Rows.Count = 0 Then Return 0
        Return GetGridDecimal(DataGridView1_pipe_production_input.Rows(0), InputGridColumnIndex.InputQty)
    End Function

    ''' <summary>
    ''' Null rows, indexes out of range, Nothing and DBNull all give an empty string, so callers
    ''' never handle null. Text is trimmed.
    ''' </summary>
    Private Function GetGridText(row As DataGridViewRow, cellIndex As Integer) As String
        If row Is Nothing OrElse cellIndex < 0 OrElse cellIndex >= row.Cells.Count Then Return ""
        Dim value As Object = row.Cells(cellIndex).Value
        If value Is Nothing OrElse IsDBNull(value) Then Return ""
        Return value.ToString.Trim
    End Function

    Private Function GetGridDecimal(row As DataGridViewRow, cellIndex As Integer) As Decimal
        Dim result As Decimal = 0D
        ' Thousands separators are removed before parsing, so "1,234.5" gives 1234.5. Text that
        ' cannot be parsed leaves 0, which validation treats as a missing quantity.
        Decimal.TryParse(GetGridText(row, cellIndex).Replace(",", ""), result)
        Return result
    End Function

    Private Function GetGridInteger(row As DataGridViewRow, cellIndex As Integer) As Integer
        Dim result As Integer = 0
        ' For combo cells, Value is the bound id, whose text is parsed here. A blank cell gives 0.
        Integer.TryParse(GetGridText(row, cellIndex), result)
        Return result
    End Function

    ''' <summary>
    ''' Null and DBNull give 0, and so does any value whose text cannot be parsed.
    ''' </summary>
    Private Function ToDecimal(value As Object) As Decimal
        If value Is Nothing OrElse IsDBNull(value) Then Return 0D
        Dim result As Decimal = 0D
        Decimal.TryParse(value.ToString, result)
        Return result
    End Function

    ''' <summary>
    ''' Text that is not an integer becomes "0", so only an integer's digits, with an optional minus
    ''' sign, reach the SQL text.
    ''' </summary>
    Private Function SafeSqlNumber(value As String) As String
        Dim result As Integer = 0
        Integer.TryParse(value, result)
        Return result.ToString
    End Function

    ' คืนค่ารหัสกระบวนการ CUT หรือ ROLL ตามกระบวนการที่เลือก
    Private Function GetSelectedProcessGroupCode() As String
        ' Empty or unexpected text falls to CUT, so loading, deleting and inserting always use one
        ' of the two codes.
        Select Case Combo_process_group.Text.Trim
            Case ProcessGroupRollName
                Return ProcessGroupRollCode
            Case Else
                Return ProcessGroupCutCode
        End Select
    End Function

    ' เลือกให้เชื่อม DB Server 1 หรือ 2 ตาม Swicht_ConnectionString_Steel
    Private Function GetActiveConnection() As SqlConnection
        ' SaveTransformData calls M_cd.connect before this and begins its transaction on the
        ' connection returned here.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            Return M_cd.Cn
        Else
            Return M_cd.Cn2
        End If
    End Function

    Private Sub DataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs)
        ' Suppresses grid exceptions, for example when a loaded machine or mold id is missing from
        ' the combo's data source. The cell then keeps its value without a dialog.
        e.ThrowException = False
    End Sub

End Class
