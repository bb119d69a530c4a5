' Prepares the pipe-cut form when it loads, then either fills it from a saved record or clears it.
' It sets up the header fields, time pickers, combos and the input and output grids. Machine, mold
' and location lists come from database tables, filtered to active rows, and machines and molds
' are also filtered to the cut work type. All of this runs before LoadProductionCut or
' Clear_TextBox, so the combos and grid columns already hold their items and value types when data
' is placed in them. Loading locations also refills LocationWarehouseMap, a lookup from location
' id to warehouse id.
Partial Public Class frmPipeCut
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmPipeCut_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        SetupControls()
        SetupDataGridView()

        ' Only Edit mode with a positive EditID loads a saved cut. Any other mode, or an ID of
        ' zero or less, starts a blank form.
        If FormMode = "Edit" AndAlso EditID > 0 Then
            LoadProductionCut(EditID)
        Else
            Clear_TextBox()
        End If
    End Sub

    Private Sub SetupControls()
        txt_production_number.ReadOnly = True
        txt_customer_order_number.ReadOnly = True

        ' Both pickers show only the time and use spin buttons instead of a calendar drop-down.
        DateTime_start_time.Format = DateTimePickerFormat.Time
        DateTime_start_time.ShowUpDown = True
        DateTime_end_time.Format = DateTimePickerFormat.Time
        DateTime_end_time.ShowUpDown = True

        ' Status items come from M_pipe_production_process, while process type offers a single
        ' fixed item.
        SetupComboBox(Combo_production_status, M_pipe_production_process.GetPipeCutProductionStatuses())
        SetupComboBox(Combo_process_type, New Object() {"ตัด"})
        SetupComboBox(combo_order_source, New Object() {OrderSourceCustomerOrder, OrderSourceStock})
        ' With OwnerDrawFixed the combo paints no item text itself, so its items appear only
        ' through DrawItem event handling.
        combo_order_source.DrawMode = DrawMode.OwnerDrawFixed
        combo_order_source.FlatStyle = FlatStyle.Flat

        Combo_machine_id.DropDownStyle = ComboBoxStyle.DropDownList
        Combo_mold_id.DropDownStyle = ComboBoxStyle.DropDownList
        LoadMachineCombo()
        LoadMoldCombo()

        Combo_production_status.DrawMode = DrawMode.OwnerDrawFixed
        Combo_production_status.FlatStyle = FlatStyle.Flat
    End Sub

    ''' <summary>
    ''' Clearing first means a repeated call replaces the items instead of appending duplicates, and
    ''' DropDownList stops free-text entry.
    ''' </summary>
    Private Sub SetupComboBox(combo As ComboBox, items As Object())
        combo.Items.Clear()
        combo.Items.AddRange(items)
        combo.DropDownStyle = ComboBoxStyle.DropDownList
    End Sub

    Private Sub SetupDataGridView()
        SetupInputGrid()
        SetupOutputGrid()
    End Sub

    Private Sub SetupInputGrid()
        With DataGridView1_pipe_production_input
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

            ' Sorting is turned off on every column, so rows stay in the order they were added.
            For Each dgvColumn As DataGridViewColumn In .Columns
                dgvColumn.SortMode = DataGridViewColumnSortMode.NotSortable
            Next

            .Columns(0).Width = 40
            .Columns(1).Width = 45

            ' Among columns 0 to 6, only column 2 is editable. Column 7 keeps its designer
            ' setting, and columns 8 to 10 are hidden and read-only.
            .Columns(0).ReadOnly = True
            .Columns(1).ReadOnly = True
            .Columns(2).ReadOnly = False
            .Columns(3).ReadOnly = True
            .Columns(4).ReadOnly = True
            .Columns(5).ReadOnly = True
            .Columns(6).ReadOnly = True
            .Columns(8).ReadOnly = True
            .Columns(9).ReadOnly = True
            .Columns(10).ReadOnly = True
            .Columns(8).Visible = False
            .Columns(9).Visible = False
            .Columns(10).Visible = False

            ApplyEditableColumnDefaultColor(DataGridView1_pipe_production_input, InputEditableColumns)
            ' These colours are set after ApplyEditableColumnDefaultColor, so column 3 keeps the
            ' source-link colours whatever that call applied.
            .Columns(3).DefaultCellStyle.BackColor = SourceLinkColumnColor
            .Columns(3).DefaultCellStyle.ForeColor = SourceLinkColumnForeColor

            ' If column 2 is not a combo column, the cast yields Nothing and the settings are
            ' skipped. An Integer value type makes cell values match integer item values.
            Dim inputQtyColumn = TryCast(.Columns(2), DataGridViewComboBoxColumn)
            If inputQtyColumn IsNot Nothing Then
                inputQtyColumn.ValueType = GetType(Integer)
                inputQtyColumn.DisplayStyle = DataGridViewComboBoxDisplayStyle.DropDownButton
                inputQtyColumn.FlatStyle = FlatStyle.Flat
            End If
        End With
    End Sub

    Private Sub SetupOutputGrid()
        With DataGridView2_pipe_production_output
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

            For Each dgvColumn As DataGridViewColumn In .Columns
                dgvColumn.SortMode = DataGridViewColumnSortMode.NotSortable
            Next

            .Columns(0).Width = 40
            .Columns(1).Width = 45

            .Columns(0).ReadOnly = True
            .Columns(1).ReadOnly = True
            ' Columns 3 and 8 are left without a ReadOnly setting here, and columns 9 and 10 are
            ' hidden.
            .Columns(2).ReadOnly = True
            .Columns(4).ReadOnly = True
            .Columns(4).DefaultCellStyle.ForeColor = SourceLinkColumnForeColor
            .Columns(5).ReadOnly = True
            .Columns(6).ReadOnly = True
            .Columns(7).ReadOnly = True
            .Columns(9).Visible = False
            .Columns(10).Visible = False

            ApplyEditableColumnDefaultColor(DataGridView2_pipe_production_output, OutputEditableColumns)
            ' Re-applying column 4's fore colour after ApplyEditableColumnDefaultColor keeps the
            ' source-link colour from being replaced.
            .Columns(4).DefaultCellStyle.ForeColor = SourceLinkColumnForeColor

            Dim sourceColumn = .Columns(2)
            If sourceColumn IsNot Nothing Then
                sourceColumn.HeaderText = "รหัสต้นทาง"
                sourceColumn.DefaultCellStyle.BackColor = SourceLinkColumnColor
                sourceColumn.DefaultCellStyle.ForeColor = SourceLinkColumnForeColor
            End If

            Dim locationColumn = TryCast(.Columns(3), DataGridViewComboBoxColumn)
            If locationColumn IsNot Nothing Then
                LoadLocationItems(locationColumn)
            End If
        End With
    End Sub

    Private Sub LoadMachineCombo()
        Combo_machine_id.Items.Clear()
        ' A row counts as active when is_active is 1 or NULL, and a NULL machine_type compares as
        ' an empty string. Single quotes in ProductionWorkTypeCut are doubled so the value stays
        ' inside the SQL literal.
        M_cd.Sql = "
            SELECT machine_name
            FROM tbl_pipe_machine
            WHERE ISNULL(is_active, 1) = 1
              AND ISNULL(machine_type, N'') = N'" & ProductionWorkTypeCut.Replace("'", "''") & "'
            ORDER BY machine_name
        "
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        For Each row As DataRow In dt.Rows
            Combo_machine_id.Items.Add(row("machine_name").ToString())
        Next
        ' The first machine is preselected, and an empty result leaves the combo blank.
        If Combo_machine_id.Items.Count > 0 Then
            Combo_machine_id.SelectedIndex = 0
        Else
            Combo_machine_id.Text = ""
        End If
    End Sub

    Private Sub LoadMoldCombo()
        Combo_mold_id.Items.Clear()
        ' Uses the same active and work-type filter as the machine query, applied to molds.
        M_cd.Sql = "
            SELECT mold_name
            FROM tbl_pipe_mold
            WHERE ISNULL(is_active, 1) = 1
              AND ISNULL(mold_type, N'') = N'" & ProductionWorkTypeCut.Replace("'", "''") & "'
            ORDER BY mold_name
        "
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        For Each row As DataRow In dt.Rows
            Combo_mold_id.Items.Add(row("mold_name").ToString())
        Next
        ' The first mold is preselected, and an empty result leaves the combo blank.
        If Combo_mold_id.Items.Count > 0 Then
            Combo_mold_id.SelectedIndex = 0
        Else
            Combo_mold_id.Text = ""
        End If
    End Sub

    Private Sub LoadLocationItems(locationColumn As DataGridViewComboBoxColumn)
        ' Clearing first drops entries for locations that are no longer returned.
        LocationWarehouseMap.Clear()
        ' The LEFT JOIN keeps locations that have no warehouse. For example, warehouse "A" with
        ' location "L1" displays as "A / L1", and an empty or missing warehouse name shows just
        ' the location name.
        M_cd.Sql = "
            SELECT lct.location_id,
                   lct.warehouse_id,
                   CASE
                       WHEN ISNULL(wh.warehouse_name, N'') = N'' THEN ISNULL(lct.location_name, N'')
                       ELSE wh.warehouse_name + N' / ' + ISNULL(lct.location_name, N'')
                   END AS location_display
            FROM tbl_pipe_location lct
            LEFT JOIN tbl_pipe_warehouse wh ON lct.warehouse_id = wh.warehouse_id
            WHERE ISNULL(lct.is_active, 1) = 1
            ORDER BY wh.warehouse_name, lct.location_name
        "

        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()

        ' Cells store location_id as an Integer while the grid shows location_display.
        locationColumn.ValueType = GetType(Integer)
        locationColumn.DataSource = dt
        locationColumn.ValueMember = "location_id"
        locationColumn.DisplayMember = "location_display"
        locationColumn.DisplayStyle = DataGridViewComboBoxDisplayStyle.DropDownButton

        For Each row As DataRow In dt.Rows
            ' Rows without an id are skipped. A missing warehouse is stored as DBNull.Value, so a
            ' known location with no warehouse differs from an unknown key, and a repeated id
            ' overwrites the earlier entry.
            If IsDBNull(row("location_id")) Then Continue For

            Dim locationId As Integer = CInt(row("location_id"))
            LocationWarehouseMap(locationId) = If(IsDBNull(row("warehouse_id")), DBNull.Value, row("warehouse_id"))
        Next
    End Sub

End Class
