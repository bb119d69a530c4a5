' Lets the user search pipe products, pick one, and push it into whichever calling form is named
' in FormMode. On load, the grid's extra columns and the pipe-type and category filters are built
' first. The pipe-type filter then gets a default from SearchContext, PreferredPipeType or
' FormMode, and only after that is the grid filled. Every search reruns one SQL query and repaints
' all rows. Each row's Tag holds a (pipe_id, pipe_name) tuple, and the click handler reads it to
' either fill the receive or customer-order grid directly or pass the id to another form's loader.
' The form then closes.
Imports System.Windows.Forms

''' <summary>
''' The caller is expected to set FormMode, and optionally SearchContext and PreferredPipeType,
''' before showing the form, because Load reads them to choose the default filter.
''' </summary>
Public Class frmPipeProduct_search_select
    ''''##############ตัวแปรส่งค่า#####################################
    Friend FormMode As String = ""
    ''' <summary>
    ''' Caller-supplied key such as "PipeRollInput". It takes precedence over FormMode when choosing
    ''' the default pipe type, and it is cleared on close, so each opening must set it again.
    ''' </summary>
    Friend SearchContext As String = ""
    ''' <summary>
    ''' Pipe-type display name that overrides the context mapping. It is replaced whenever the
    ''' context also yields a type code that is found in tbl_pipe_type, and it is cleared on close.
    ''' </summary>
    Friend PreferredPipeType As String = ""
    ''' <summary>
    ''' Fallback display names for the raw, cut and reduced pipe types, used when the type-code
    ''' lookup finds no active row.
    ''' </summary>
    Private Const PipeTypeRaw As String = "ท่อวัตถุดิบ"
    Private Const PipeTypeCut As String = "ท่อที่ตัด"
    Private Const PipeTypeRoll As String = "ท่อที่ลดขนาด"
    '####################################################
    Private _id           As String         'ตัวแปร ข้อมูลที่จะส่งกลับ
    ''' <summary>
    ''' Set on every cell click from the clicked row's Tag tuple (Item1 is pipe_id, Item2 is
    ''' pipe_name), and reset to Nothing when the row has no such tuple.
    ''' </summary>
    Private _name         As String         'ตัวแปร ข้อมูลที่จะส่งกลับ
    '###################################################
    Private Sub frmPipeProduct_search_select_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The order matters: both extra columns must exist before any data load writes into them
        ' by name, and the pipe-type combo must be filled before a default can be selected in it.
        Me.Icon = My.Resources.Home_icon

        With DataGridView1

            ' Setting the font for DataGridViewTa
            .Font = New Font("Tahoma", 10, FontStyle.Regular)

            ' Setting the font for the header
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)

            ' Center the header text
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            'เลือกทั้งแถว
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect

            ' With Fill mode the designer columns share the width; the weight column opts out with
            ' its own AutoSizeMode of None.
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

        End With

        ' The transform-pair column is inserted before Column1, which shifts that column and later
        ' ones, so this runs before any rows exist.
        SetupTransformPairColumn()
        SetupWeightActualColumn()
        ' Applied here and again after every reload, so the pair column follows the checkbox from
        ' the start.
        ApplyExtraColumnVisibility()
        LoadActivePipeTypeComboBox()

        'pipe
        M_pipe_global.LoadComboBox(Combo_category, "tbl_pipe_category", "category_name", "", "ทั้งหมด", True)
        ' Selecting the default type here does not trigger a reload, because the combo's change
        ' handler only reacts while the combo has focus.
        ApplyDefaultPipeTypeFilter()
        Get_Data_To_GridView1()

        ' In a receive context where the type-filtered first load found nothing, the filter is
        ' widened to all types and the grid is loaded a second time.
        If ShouldFallbackToAllForEmptyReceiveList() Then
            SelectComboBoxTextIfExists(Combo_pipe_type, GetAllFilterText())
            Get_Data_To_GridView1()
        End If

    End Sub

    ''' <summary>
    ''' Clears only the two hint fields; FormMode is left as it was.
    ''' </summary>
    Private Sub frmPipeProduct_search_select_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        SearchContext = ""
        PreferredPipeType = ""
    End Sub
    Private Sub Combo_group_name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_category.SelectedIndexChanged
        ' The focus checks keep programmatic selections made during Load from firing extra
        ' queries; only user changes reload the grid.
        If Combo_category.ContainsFocus Then Get_Data_To_GridView1()
    End Sub
    Private Sub Combo_pipe_type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_pipe_type.SelectedIndexChanged
        If Combo_pipe_type.Focused Then Get_Data_To_GridView1()
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_search.KeyPress
        ' Enter runs the search, and marking the key handled keeps the character out of the
        ' textbox.
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub

    ''' <summary>
    ''' Friend, so other code can refresh the list. Every call rebuilds the whole grid from a fresh
    ''' query using the current text, type and category filters.
    ''' </summary>
    Friend Sub Get_Data_To_GridView1()
        Try
            ' The cursor is reset after the Try block, so it returns to default whether the load
            ' succeeds or fails.
            Cursor.Current = Cursors.WaitCursor

            With DataGridView1
                ' Single quotes are doubled so the text can sit inside the SQL string literals
                ' built below.
                Dim search As String = M_gn.CleanTextinput(txt_search.Text).Replace("'", "''")
                ' The term is matched as a substring against code, name, size, grade, type name
                ' and short type name; an empty term matches every row through LIKE '%%'.
                Dim whereClause As String = _
                    "(prd.pipe_code LIKE '%" & search & "%' " & _
                    "OR prd.pipe_name LIKE '%" & search & "%' " & _
                    "OR prd.pipe_size LIKE '%" & search & "%' " & _
                    "OR prd.pipe_grade LIKE '%" & search & "%' " & _
                    "OR ty.type_name LIKE '%" & search & "%' " & _
                    "OR ISNULL(ty.type_short_name, '') LIKE '%" & search & "%')"

                ' Types with a NULL is_active count as active, so products of inactive types are
                ' hidden but products with no type row are kept.
                whereClause &= " AND ISNULL(ty.is_active, 1) = 1"

                If Not IsAllFilterText(Combo_pipe_type.Text) Then
                    ' The comparison uses the same short-name-or-name expression that fills the
                    ' combo, so the selected text matches exactly.
                    whereClause &= " AND ISNULL(NULLIF(ty.type_short_name, ''), ty.type_name) = '" & Combo_pipe_type.Text.Replace("'", "''") & "'"
                End If

                If Not IsAllFilterText(Combo_category.Text) Then
                    whereClause &= " AND cat.category_name = '" & Combo_category.Text.Replace("'", "''") & "'"
                End If

                ' TOP(200) caps the rows shown, so broad searches display only the first 200 in
                ' type, category and name order.
                M_cd.Sql = String.Format("SELECT TOP(200)
                    prd.pipe_id,
                    prd.location_id,
                    prd.category_id,
                    cat.category_name,
                    prd.pipe_code,
                    prd.pipe_name,
                    prd.pipe_size,
                    prd.pipe_grade,
                    prd.pipe_thickness,
                    prd.pipe_length,
                    prd.pipe_weight_std_kg,
                    prd.pipe_weight_actual_kg,
                    prd.pipe_unit,
                    ISNULL(bal.quantity_balance, 0) AS quantity_balance,
                    prd.pipe_remark,
                    prd.is_active,
                    prd.created_at,
                    prd.updated_at,
                    ty.type_name,
                    ty.type_code,
                    ISNULL(NULLIF(ty.type_short_name, ''), ty.type_name) AS type_display,
                    ISNULL(tr.process_group_display, '') AS process_group_display,
                    ISNULL(pair.transform_pair_display, '') AS transform_pair_display,
                    CASE
                        WHEN wh.warehouse_name IS NULL OR wh.warehouse_name = '' THEN lct.location_name
                        ELSE wh.warehouse_name + ' / ' + lct.location_name
                    END AS location_display
                    FROM tbl_pipe_product prd
                    LEFT JOIN tbl_pipe_category cat ON prd.category_id = cat.category_id
                    LEFT JOIN tbl_pipe_type ty ON prd.type_id = ty.type_id
                    LEFT JOIN tbl_pipe_location lct ON prd.location_id = lct.location_id
                    LEFT JOIN tbl_pipe_warehouse wh ON lct.warehouse_id = wh.warehouse_id
                    LEFT JOIN (
                        SELECT pipe_id, SUM(ISNULL(quantity_balance, 0)) AS quantity_balance
                        FROM tbl_pipe_stock_balance
                        GROUP BY pipe_id
                    ) bal ON prd.pipe_id = bal.pipe_id
                    OUTER APPLY (
                        SELECT ISNULL(STUFF((
                            SELECT CHAR(10) + process_groups.process_group_name
                            FROM (
                                SELECT DISTINCT
                                    ISNULL(NULLIF(LTRIM(RTRIM(process_group_name)), ''), process_group_code) AS process_group_name
                                FROM tbl_pipe_product_transform tr_group
                                WHERE tr_group.input_pipe_id = prd.pipe_id
                                  AND ISNULL(tr_group.is_active, 1) = 1
                            ) process_groups
                            WHERE ISNULL(process_groups.process_group_name, '') <> ''
                            ORDER BY process_groups.process_group_name
                            FOR XML PATH(''), TYPE
                        ).value('.', 'NVARCHAR(MAX)'), 1, 1, ''), '') AS process_group_display
                    ) tr
                    OUTER APPLY (
                        SELECT ISNULL(STUFF((
                            SELECT N' | ' + transform_pairs.pair_text
                            FROM (
                                SELECT DISTINCT
                                    N'ไป ' +
                                    ISNULL(NULLIF(LTRIM(RTRIM(tr_out.process_group_name)), ''), tr_out.process_group_code) +
                                    N': ' + ISNULL(outp.pipe_code, '') AS pair_text
                                FROM tbl_pipe_product_transform tr_out
                                LEFT JOIN tbl_pipe_product outp ON tr_out.output_pipe_id = outp.pipe_id
                                WHERE tr_out.input_pipe_id = prd.pipe_id
                                  AND ISNULL(tr_out.is_active, 1) = 1

                                UNION ALL

                                SELECT DISTINCT
                                    N'จาก ' +
                                    ISNULL(NULLIF(LTRIM(RTRIM(tr_in.process_group_name)), ''), tr_in.process_group_code) +
                                    N': ' + ISNULL(inp.pipe_code, '') AS pair_text
                                FROM tbl_pipe_product_transform tr_in
                                LEFT JOIN tbl_pipe_product inp ON tr_in.input_pipe_id = inp.pipe_id
                                WHERE tr_in.output_pipe_id = prd.pipe_id
                                  AND ISNULL(tr_in.is_active, 1) = 1
                            ) transform_pairs
                            WHERE ISNULL(transform_pairs.pair_text, '') <> ''
                            ORDER BY transform_pairs.pair_text
                            FOR XML PATH(''), TYPE
                        ).value('.', 'NVARCHAR(MAX)'), 1, 3, ''), '') AS transform_pair_display
                    ) pair
                    WHERE {0}
                    ORDER BY ty.type_name,cat.category_name,prd.pipe_name", whereClause)

                ' Reads the result of the statement just placed in M_cd.Sql; the Sql assignment
                ' must come first.
                Dim tb As DataTable = CType(M_cd.cmd_excuteTeDataTable(), DataTable)
                ' Old rows are cleared before refilling, so row index R matches table row R and
                ' the running number in Cells(0) starts again at 1.
                .Rows.Clear()
                If tb.Rows.Count > 0 Then
                    For R As Integer = 0 To tb.Rows.Count - 1 Step 1
                        .Rows.Add()
                        .Rows(R).Height = 28
                        'เก็บไอดีสินค้า เพื่อใช้เช็คในกรณีสินค้าซ้ำ
                        .Rows(R).Tag = Tuple.Create(tb.Rows(R)("pipe_id").ToString(), tb.Rows(R)("pipe_name").ToString())
                        .Rows(R).Cells(0).Value = (R + 1)
                        Dim pipeTypeName As String = tb.Rows(R)("type_display").ToString()
                        .Rows(R).Cells(1).Value = pipeTypeName
                        ' Colours are chosen from type_code such as "RAW", not from the display
                        ' text, so renaming a type's short name does not change its colour.
                        ApplyPipeTypeCellStyle(.Rows(R).Cells(1), tb.Rows(R)("type_code").ToString())
                        .Rows(R).Cells(2).Value = tb.Rows(R)("category_name").ToString
                        .Rows(R).Cells(3).Value = tb.Rows(R)("pipe_code").ToString
                        .Rows(R).Cells(4).Value = tb.Rows(R)("pipe_name").ToString
                        ' Addressed by name because this column was appended at the end of the
                        ' collection and only moved visually, so its numeric index differs from
                        ' its display position.
                        .Rows(R).Cells("ColumnWeightActual").Value = tb.Rows(R)("pipe_weight_actual_kg")
                        ' Cells(5) shows the stock balance summed across every
                        ' tbl_pipe_stock_balance row of the pipe. A pipe with no balance rows
                        ' shows 0.
                        .Rows(R).Cells(5).Value = FormatNumberValue(tb.Rows(R)("quantity_balance"))
                        ' The colour is based on the parsed decimal, so a balance of 0 or below
                        ' turns red.
                        ApplyQuantityBalanceCellStyle(.Rows(R).Cells(5), SafeToDecimal(tb.Rows(R)("quantity_balance")))
                        .Rows(R).Cells(6).Value = tb.Rows(R)("process_group_display").ToString
                        ' This call overwrites the value set on the line above with a trimmed copy
                        ' and styles it by process-group keywords.
                        ApplyTransformProcessGroupCell(.Rows(R).Cells(6), tb.Rows(R)("process_group_display").ToString())

                        ' Guards against a grid without the pair column; SetupTransformPairColumn
                        ' normally adds it during Load.
                        If .Columns.Contains("ColumnTransformPair") Then
                            .Rows(R).Cells("ColumnTransformPair").Value = tb.Rows(R)("transform_pair_display").ToString()
                            ApplyTransformPairCell(.Rows(R).Cells("ColumnTransformPair"), tb.Rows(R)("transform_pair_display").ToString())
                        End If
                    Next
                End If

                ' Reapplied after each load so the pair column's visibility always follows the
                ' checkbox.
                ApplyExtraColumnVisibility()

            End With

        Catch ex As Exception
            ' Any failure in the query or the row filling is reported in a message box, and the
            ' grid keeps whatever rows were added before the error.
            M_cd.msg_confirm("แสดงรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        Cursor.Current = Cursors.[Default]
    End Sub
    ''' <summary>
    ''' Idempotent: when the column already exists, nothing is changed.
    ''' </summary>
    Private Sub SetupWeightActualColumn()
        If DataGridView1.Columns.Contains("ColumnWeightActual") Then Return

        Dim ColumnWeightActual As New DataGridViewTextBoxColumn()
        ColumnWeightActual.Name = "ColumnWeightActual"
        ColumnWeightActual.HeaderText = "น้ำหนักจริง (กก.)"
        ColumnWeightActual.HeaderCell.ToolTipText = "น้ำหนักจริงต่อหน่วยจากข้อมูลสินค้า"
        ColumnWeightActual.ReadOnly = True
        ColumnWeightActual.ValueType = GetType(Decimal)
        ColumnWeightActual.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        ' The Decimal ValueType lets this format apply to the raw database value, so 1234.5
        ' displays as "1,234.5" and 12 as "12".
        ColumnWeightActual.DefaultCellStyle.Format = "#,##0.##"
        ColumnWeightActual.AutoSizeMode = DataGridViewAutoSizeColumnMode.None
        ColumnWeightActual.Width = 125
        DataGridView1.Columns.Add(ColumnWeightActual)
        ' Only DisplayIndex changes, placing the column right after Column7 on screen while its
        ' index stays last in the collection.
        ColumnWeightActual.DisplayIndex = DataGridView1.Columns("Column7").DisplayIndex + 1
    End Sub
    ''' <summary>
    ''' Adds the read-only pair column once. Its high FillWeight gives it the largest share of the
    ''' fill width.
    ''' </summary>
    Private Sub SetupTransformPairColumn()
        If DataGridView1.Columns.Contains("ColumnTransformPair") Then Return

        Dim column As New DataGridViewTextBoxColumn()
        column.Name = "ColumnTransformPair"
        column.HeaderText = "จับคู่สินค้า"
        column.ReadOnly = True
        column.FillWeight = 220
        column.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        column.DefaultCellStyle.WrapMode = DataGridViewTriState.[False]

        Dim buttonColumnIndex As Integer = DataGridView1.Columns("Column1").Index
        ' Insert places the column at Column1's index, moving Column1 and every later column one
        ' position to the right, so numeric cell indexes past this point refer to the shifted
        ' layout.
        DataGridView1.Columns.Insert(buttonColumnIndex, column)
    End Sub
    Private Sub ApplyExtraColumnVisibility()
        If Not DataGridView1.Columns.Contains("ColumnTransformPair") Then Return

        ' The checkbox alone decides whether the pair column is shown.
        DataGridView1.Columns("ColumnTransformPair").Visible = CheckEdit_Ex_colum.Checked
    End Sub
    Private Sub CheckEdit_Ex_colum_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit_Ex_colum.CheckedChanged

        ApplyExtraColumnVisibility()
    End Sub
    ''' <summary>
    ''' Returns 0 for Nothing, DBNull or text that is not a number, because TryParse leaves the
    ''' result at 0 on failure; for example "abc" gives 0.
    ''' </summary>
    Private Function SafeToDecimal(value As Object) As Decimal
        If value Is Nothing OrElse IsDBNull(value) Then
            Return 0D
        End If

        Dim result As Decimal = 0D
        Decimal.TryParse(value.ToString(), result)
        Return result
    End Function
    ''' <summary>
    ''' Zero and negative balances show red and positive ones dark green. Selection colours are set
    ''' to the same values so a highlighted row keeps the signal.
    ''' </summary>
    Private Sub ApplyQuantityBalanceCellStyle(cell As DataGridViewCell, quantityBalance As Decimal)
        If cell Is Nothing Then Exit Sub

        cell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        cell.Style.Font = New Font(DataGridView1.Font, FontStyle.Bold)

        If quantityBalance <= 0D Then
            cell.Style.ForeColor = Color.Red
            cell.Style.SelectionForeColor = Color.Red
        Else
            cell.Style.ForeColor = Color.DarkGreen
            cell.Style.SelectionForeColor = Color.DarkGreen
        End If
    End Sub
    Private Sub ApplyTransformProcessGroupCell(cell As DataGridViewCell, processGroupDisplay As String)
        If cell Is Nothing Then Exit Sub

        ' A Nothing input becomes an empty string, and the trimmed text is written back as both
        ' the value and the tooltip.
        Dim value As String = (If(processGroupDisplay, "")).Trim()
        cell.Value = value
        cell.ToolTipText = value

        cell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        cell.Style.Font = New Font(DataGridView1.Font, FontStyle.Regular)

        If value = "" Then
            cell.Style.BackColor = Color.White
            cell.Style.ForeColor = Color.Gray
            cell.Style.SelectionBackColor = Color.White
            cell.Style.SelectionForeColor = Color.Gray
            Exit Sub
        End If

        ' ROLL is tested before CUT, so a cell listing both groups (for example "CUT" and "ROLL"
        ' on separate lines) gets the roll colours.
        If value.Contains("ROLL") OrElse value.Contains("รีด") Then
            cell.Style.BackColor = Color.Lavender
            cell.Style.ForeColor = Color.DarkMagenta
            cell.Style.SelectionBackColor = Color.Lavender
            cell.Style.SelectionForeColor = Color.DarkMagenta
        ElseIf value.Contains("CUT") OrElse value.Contains("ตัด") Then
            cell.Style.BackColor = Color.LightCyan
            cell.Style.ForeColor = Color.DarkBlue
            cell.Style.SelectionBackColor = Color.LightCyan
            cell.Style.SelectionForeColor = Color.DarkBlue
        Else
            cell.Style.BackColor = Color.AliceBlue
            cell.Style.ForeColor = Color.DarkSlateGray
            cell.Style.SelectionBackColor = Color.AliceBlue
            cell.Style.SelectionForeColor = Color.DarkSlateGray
        End If
    End Sub
    Private Sub ApplyTransformPairCell(cell As DataGridViewCell, transformPairDisplay As String)
        If cell Is Nothing Then Exit Sub

        Dim value As String = (If(transformPairDisplay, "")).Trim()
        cell.Value = value
        ' An empty pair list still gets a fixed tooltip, while a non-empty list shows its full
        ' text for cells too narrow to display it.
        cell.ToolTipText = If(value = "", "ยังไม่มีการจับคู่สินค้า", value)

        cell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
        cell.Style.Font = New Font(DataGridView1.Font, FontStyle.Regular)

        If value = "" Then
            cell.Style.BackColor = Color.White
            cell.Style.ForeColor = Color.Gray
            cell.Style.SelectionBackColor = Color.White
            cell.Style.SelectionForeColor = Color.Gray
        Else
            cell.Style.BackColor = Color.Honeydew
            cell.Style.ForeColor = Color.DarkBlue
            cell.Style.SelectionBackColor = Color.Honeydew
            cell.Style.SelectionForeColor = Color.DarkBlue
        End If
    End Sub
    ''' <summary>
    ''' DBNull or Nothing becomes an empty string, and numbers are formatted with grouping and up to
    ''' two decimals (1500.50 becomes "1,500.5", 2 becomes "2"). Text that does not parse is
    ''' returned unchanged.
    ''' </summary>
    Private Function FormatNumberValue(value As Object) As String
        If value Is Nothing OrElse IsDBNull(value) Then
            Return ""
        End If

        Dim result As Decimal
        If Decimal.TryParse(value.ToString(), result) Then
            Return result.ToString("#,##0.##")
        End If

        Return value.ToString()
    End Function
    Private Function FormatQuantity(value As Object) As String
        If IsDBNull(value) OrElse Convert.ToDouble(value) = 0.0 Then
            Return "0.00" ' Replace empty or zero values with 0.00
        Else
            Return CDbl(value).ToString("#,##0.00") ' Format the number with commas and two decimal places
        End If
    End Function
    ''' <summary>
    ''' Blank text, the localized all label, or "ALL" in any letter case all mean no filter should
    ''' be applied.
    ''' </summary>
    Private Function IsAllFilterText(value As String) As Boolean
        Dim text As String = If(value, "").Trim()
        If text = "" Then Return True

        Return text = GetAllFilterText() OrElse text.Equals("ALL", StringComparison.OrdinalIgnoreCase)
    End Function
    ''' <summary>
    ''' This is the single source of the all label; it must match the first item added to the combo
    ''' and the text checked by IsAllFilterText.
    ''' </summary>
    Private Function GetAllFilterText() As String
        Return "ทั้งหมด"
    End Function
    ''' <summary>
    ''' SearchContext is used when it is not blank; otherwise FormMode is used.
    ''' </summary>
    Private Function ShouldFallbackToAllForEmptyReceiveList() As Boolean
        Dim context As String = SearchContext.Trim()
        If context = "" Then context = FormMode.Trim()

        ' True only for the receive contexts, and only when the grid is empty and a specific type
        ' was applied.
        Return (context = "PipeReceive" OrElse context = "frmPipeReceive") AndAlso
               DataGridView1.Rows.Count = 0 AndAlso
               Not IsAllFilterText(Combo_pipe_type.Text)
    End Function
    Private Sub LoadActivePipeTypeComboBox()
        ' Uses the same short-name-or-name expression as type_display in the grid query, so
        ' selecting an item yields text that the grid filter matches exactly.
        M_cd.Sql = "
            SELECT ISNULL(NULLIF(type_short_name, N''), type_name) AS type_display
            FROM tbl_pipe_type
            WHERE ISNULL(is_active, 1) = 1
            ORDER BY sort_order, type_name
        "
        Dim tb As DataTable = CType(M_cd.cmd_excuteTeDataTable(), DataTable)

        ' Items are rebuilt from scratch with the all label first, followed by active types in
        ' sort_order.
        Combo_pipe_type.Items.Clear()
        Combo_pipe_type.Items.Add(GetAllFilterText())
        For Each row As DataRow In tb.Rows
            Combo_pipe_type.Items.Add(row("type_display").ToString())
        Next

        SelectComboBoxTextIfExists(Combo_pipe_type, GetAllFilterText())
    End Sub
    Private Sub ApplyDefaultPipeTypeFilter()
        ' The name derived from context is only the fallback. When the context also maps to a type
        ' code, the live display name found in the database for that code replaces it.
        Dim defaultType As String = GetDefaultPipeTypeByContext()
        Dim defaultTypeCode As String = GetDefaultPipeTypeCodeByContext()
        ' For example, SearchContext "PipeRollInput" gives the name PipeTypeCut and the code
        ' "CUT"; the lookup by "CUT" then supplies the display name that is actually used.
        If Not String.IsNullOrWhiteSpace(defaultTypeCode) Then
            defaultType = GetPipeTypeNameByCode(defaultTypeCode, defaultType)
        End If
        If String.IsNullOrWhiteSpace(defaultType) Then
            SelectComboBoxTextIfExists(Combo_pipe_type, GetAllFilterText())
            Exit Sub
        End If

        ' If the chosen name is not among the combo items, the filter falls back to all types
        ' rather than being left unchanged.
        If Not SelectComboBoxTextIfExists(Combo_pipe_type, defaultType) Then
            SelectComboBoxTextIfExists(Combo_pipe_type, GetAllFilterText())
        End If
    End Sub
    ''' <summary>
    ''' PreferredPipeType wins here. After it, SearchContext is checked (trimmed), and FormMode is
    ''' compared untrimmed only when SearchContext matches no case.
    ''' </summary>
    Private Function GetDefaultPipeTypeByContext() As String
        If Not String.IsNullOrWhiteSpace(PreferredPipeType) Then
            Return PreferredPipeType.Trim()
        End If

        Dim searchContextKey As String = SearchContext.Trim()
        Select Case searchContextKey
            Case "PipeProductionCut"
                Return PipeTypeCut
            Case "PipeProductionRoll"
                Return PipeTypeRoll
            Case "PipeReceive", "PipeCutInput"
                Return PipeTypeRaw
            Case "PipeCutOutput"
                Return PipeTypeCut
            Case "PipeRollInput"
                Return PipeTypeCut
            Case "PipeRollOutput"
                Return PipeTypeRoll
        End Select

        Select Case FormMode
            Case "frmPipeReceive"
                Return PipeTypeRaw
            Case "frmPipeCutInput"
                Return PipeTypeRaw
            Case "frmPipeCutOutput"
                Return PipeTypeCut
            Case Else
                Return ""
        End Select
    End Function
    ''' <summary>
    ''' Mirrors the mapping in GetDefaultPipeTypeByContext case for case, so any new context must be
    ''' added to both functions to keep name and code in step.
    ''' </summary>
    Private Function GetDefaultPipeTypeCodeByContext() As String
        Dim searchContextKey As String = SearchContext.Trim()
        Select Case searchContextKey
            Case "PipeProductionCut"
                Return "CUT"
            Case "PipeProductionRoll"
                Return "ROLL"
            Case "PipeReceive", "PipeCutInput"
                Return "RAW"
            Case "PipeCutOutput"
                Return "CUT"
            Case "PipeRollInput"
                Return "CUT"
            Case "PipeRollOutput"
                Return "ROLL"
        End Select

        Select Case FormMode
            Case "frmPipeReceive"
                Return "RAW"
            Case "frmPipeCutInput"
                Return "RAW"
            Case "frmPipeCutOutput"
                Return "CUT"
            Case Else
                Return ""
        End Select
    End Function
    Private Function GetPipeTypeNameByCode(typeCode As String, fallbackTypeName As String) As String
        If String.IsNullOrWhiteSpace(typeCode) Then
            Return fallbackTypeName
        End If

        ' Both sides are upper-cased, so the code match ignores letter case. The input is trimmed
        ' and has its quotes doubled before being embedded.
        M_cd.Sql = "
            SELECT TOP (1) ISNULL(NULLIF(type_short_name, N''), type_name) AS type_display
            FROM tbl_pipe_type
            WHERE UPPER(ISNULL(type_code, N'')) = N'" & typeCode.Trim().Replace("'", "''").ToUpper() & "'
              AND ISNULL(is_active, 1) = 1
            ORDER BY sort_order, type_name
        "
        Dim tb As DataTable = CType(M_cd.cmd_excuteTeDataTable(), DataTable)
        ' With several active types sharing a code, TOP (1) with the sort_order ordering picks the
        ' first; when there is no row, the fallback name is returned.
        If tb.Rows.Count > 0 Then
            Return tb.Rows(0)("type_display").ToString()
        End If

        Return fallbackTypeName
    End Function
    ''' <summary>
    ''' Returns whether a selection was made, and callers use False to fall back to the all label.
    ''' </summary>
    Private Function SelectComboBoxTextIfExists(combo As ComboBox, textValue As String) As Boolean
        If combo Is Nothing OrElse String.IsNullOrWhiteSpace(textValue) Then
            Return False
        End If

        ' FindStringExact matches the whole item text without regard to letter case; -1 means no
        ' item matched.
        Dim index As Integer = combo.FindStringExact(textValue)
        If index >= 0 Then
            ' Setting SelectedIndex raises SelectedIndexChanged, which only reloads the grid when
            ' the combo has focus.
            combo.SelectedIndex = index
            Return True
        End If

        Return False
    End Function
    ''' <summary>
    ''' Receives a type code from the grid load. It also accepts Thai or English type names, so
    ''' codes and names both map to the same three colour schemes.
    ''' </summary>
    Private Sub ApplyPipeTypeCellStyle(cell As DataGridViewCell, pipeTypeName As String)
        Dim backColor As Color = Color.White
        Dim foreColor As Color = Color.Black

        Dim typeName As String = (If(pipeTypeName, "")).Trim()
        If typeName.Equals("RAW", StringComparison.OrdinalIgnoreCase) OrElse typeName.Contains("วัตถุดิบ") OrElse typeName.Equals("Raw Pipe", StringComparison.OrdinalIgnoreCase) Then
            backColor = Color.FromArgb(255, 242, 204)
            foreColor = Color.FromArgb(126, 87, 0)
        ElseIf typeName.Equals("CUT", StringComparison.OrdinalIgnoreCase) OrElse typeName.Contains("ตัด") OrElse typeName.Equals("Cut Pipe", StringComparison.OrdinalIgnoreCase) Then
            backColor = Color.FromArgb(221, 235, 247)
            foreColor = Color.FromArgb(31, 78, 121)
        ElseIf typeName.Equals("ROLL", StringComparison.OrdinalIgnoreCase) OrElse typeName.Equals("RM", StringComparison.OrdinalIgnoreCase) OrElse typeName.Contains("ลดขนาด") OrElse typeName.Contains("รีด") OrElse typeName.Equals("Roll Pipe", StringComparison.OrdinalIgnoreCase) Then
            backColor = Color.FromArgb(226, 239, 218)
            foreColor = Color.FromArgb(55, 86, 35)
        End If

        cell.Style.BackColor = backColor
        cell.Style.ForeColor = foreColor
        cell.Style.SelectionBackColor = backColor
        cell.Style.SelectionForeColor = foreColor
        cell.Style.Font = New Font(DataGridView1.Font, FontStyle.Bold)
        cell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
    End Sub
    ''' <summary>
    ''' Checks a target grid for an existing row with the same pipe_id in its Tag tuple. The new-row
    ''' placeholder and rows without that tuple type are skipped.
    ''' </summary>
    Private Function ProductAlreadyExists(dgv As DataGridView, pipeID As String) As Boolean
        For Each r As DataGridViewRow In dgv.Rows
            If r.IsNewRow Then Continue For

            If r.Tag IsNot Nothing Then
                Dim tuple = TryCast(r.Tag, Tuple(Of String, String))
                ' This is an exact, case-sensitive string comparison of pipe_id values.
                If tuple IsNot Nothing AndAlso tuple.Item1 = pipeID Then
                    Return True
                End If
            End If

        Next r

        Return False
    End Function

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Header clicks (row -1) and row-header clicks (column -1) are ignored; any other cell
        ' click updates _id and _name.
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            Dim currentRow As DataGridViewRow = DataGridView1.Rows(e.RowIndex)
            If currentRow.Tag IsNot Nothing Then
                Dim tuple = TryCast(currentRow.Tag, Tuple(Of String, String))
                If tuple IsNot Nothing Then
                    _id = tuple.Item1
                    _name = tuple.Item2
                Else
                    _id = Nothing
                    _name = Nothing
                End If
            Else
                _id = Nothing
                _name = Nothing
            End If
            ' Only the column with this header text triggers a pick; clicks elsewhere just record
            ' the current row.
            If DataGridView1.Columns(e.ColumnIndex).HeaderText = "เลือก" Then
                If String.IsNullOrWhiteSpace(_id) Then
                    M_cd.msg_confirm("ไม่พบรหัสสินค้าที่เลือก !", "แจ้งเตือน")
                    Exit Sub
                End If

                ' Every early Exit Sub below skips Me.Close, so after an error or a duplicate the
                ' search form stays open for another choice.
                If FormMode = "" Then
                    M_cd.msg_confirm("ไม่พบชื่อปลายทาง !", "แจ้งเตือน")
                    Exit Sub
                ElseIf FormMode = "frmPipeReceive" Then
                    With frmPipeReceive
                        'ลบช่องเพิ่มข้อมูลใหม่
                        .delete_rows_entry()

                        If Me.ProductAlreadyExists(.DataGridView1, _id) Then
                            M_cd.msg_confirm("สินค้า (" & _name & ") มีอยู่ในรายการแล้ว ไม่สามารถเพิ่มซ้ำได้ !", "แจ้งเตือน")
                            Exit Sub
                        End If

                        With frmPipeReceive.DataGridView1
                            'ดึงข้อมูลสินค้าล่าสุดก่อนใส่ Grid รับเข้า
                            M_cd.Sql = "
                SELECT TOP (1)
                    pipe_id,
                    pipe_code,
                    pipe_name,
                    pipe_size,
                    pipe_grade,
                    pipe_weight_std_kg,
                    ISNULL(NULLIF(pipe_weight_actual_kg, 0), pipe_weight_std_kg) AS pipe_weight_actual_kg,
                    pipe_unit,
                    location_id,
                    pipe_joints,
                    pipe_broken,
                    pipe_defective,
                    price_cos
                FROM tbl_pipe_product
                WHERE pipe_id = '" & _id.Replace("'", "''") & "'
            "
                            Dim dr As DataTable = CType(M_cd.cmd_excuteTeDataTable(), DataTable)

                            If dr.Rows.Count = 0 Then
                                M_cd.msg_confirm("ไม่พบข้อมูลสินค้าที่เลือก !", "แจ้งเตือน")
                                Exit Sub
                            End If

                            Dim rowData = dr.Rows(0)

                            ' Rows.Add returns the new row's index, which also drives the 1-based
                            ' number placed in Cells(1).
                            Dim rowIndex As Integer = .Rows.Add()
                            .Rows(rowIndex).Height = 28
                            'เก็บรหัส สินค้า
                            .Rows(rowIndex).Tag = Tuple.Create(rowData("pipe_id").ToString(), rowData("pipe_name").ToString())
                            .Rows(rowIndex).Cells(0).Value = "..."

                            .Rows(rowIndex).Cells(1).Value = rowIndex + 1
                            'ที่เก็บแบบชื่อ
                            If Not IsDBNull(rowData("location_id")) Then
                                ' The location id goes into the cell as an Integer and is left
                                ' empty when it is NULL in the database.
                                .Rows(rowIndex).Cells(2).Value = CInt(rowData("location_id"))
                            End If

                            .Rows(rowIndex).Cells(3).Value = rowData("pipe_code").ToString()
                            .Rows(rowIndex).Cells(4).Value = rowData("pipe_name").ToString()
                            .Rows(rowIndex).Cells(5).Value = rowData("pipe_size").ToString()
                            .Rows(rowIndex).Cells(6).Value = rowData("pipe_grade").ToString()
                            .Rows(rowIndex).Cells(7).Value = FormatNumberValue(rowData("pipe_weight_std_kg"))
                            .Rows(rowIndex).Cells(8).Value = FormatNumberValue(rowData("pipe_weight_actual_kg"))
                            ' The formatted string goes to Value and the numeric weight goes to
                            ' Tag, so later calculations can read a decimal without reparsing
                            ' display text.
                            .Rows(rowIndex).Cells(8).Tag = SafeToDecimal(rowData("pipe_weight_actual_kg"))

                            .Rows(rowIndex).Cells(9).Value = FormatNumberValue(rowData("pipe_joints"))
                            .Rows(rowIndex).Cells(10).Value = FormatNumberValue(rowData("pipe_broken"))
                            .Rows(rowIndex).Cells(11).Value = FormatNumberValue(rowData("pipe_defective"))
                            ' Cells(13) starts at 1 and Cells(15) at 0; Cells(12) is not set here.
                            .Rows(rowIndex).Cells(13).Value = 1
                            'ข้อมูลท่อ
                            .Rows(rowIndex).Cells(14).Value = FormatNumberValue(rowData("price_cos"))
                            .Rows(rowIndex).Cells(15).Value = 0 'ข้อมูลท่อ    

                        End With

                        ' Renumbering and totals run only after the row is complete, so the
                        ' receive form's totals include the new line.
                        .Rows_level()
                        .CalculateTotal()
                    End With

                ElseIf FormMode = "frmPipeStockMovement" Then
                    ' Each of these modes hands only the pipe id to the target form's own loader,
                    ' which fills its fields.
                    frmPipeStockMovement.get_pipe_product(_id)

                ElseIf FormMode = "frmPipeAdjust" Then
                    frmPipeAdjust.get_pipe_product(_id)

                ElseIf FormMode = "frmPipeProductTransformInput" Then
                    frmPipeProductTransform_create_update.get_pipe_product_input(_id)

                ElseIf FormMode = "frmPipeProductTransformOutput" Then
                    frmPipeProductTransform_create_update.get_pipe_product_output(_id)

                ElseIf FormMode = "frmPipeCutInput" Then
                    frmPipeCut.get_pipe_product_input(_id, Nothing, Nothing, Nothing)

                ElseIf FormMode = "frmPipeCutOutput" Then
                    frmPipeCut.get_pipe_product_output(_id)

                ElseIf FormMode = "frmPipeRollInput" Then
                    frmPipeRoll.get_pipe_product_input(_id, Nothing, Nothing, Nothing)

                ElseIf FormMode = "frmPipeRollOutput" Then
                    frmPipeRoll.get_pipe_product_output(_id)

                ElseIf FormMode = "frmPipeCustomerOrder" Then
                    With frmPipeCustomerOrder
                        'ลบช่องเพิ่มข้อมูลใหม่
                        .delete_rows_entry()

                        If Me.ProductAlreadyExists(.DataGridView1, _id) Then
                            M_cd.msg_confirm("สินค้า (" & _name & ") มีอยู่ในรายการแล้ว ไม่สามารถเพิ่มซ้ำได้ !", "แจ้งเตือน")
                            Exit Sub
                        End If

                        With frmPipeCustomerOrder.DataGridView1
                            ' A customer id that is not positive becomes "0", so the quotation
                            ' lookup runs with 0 and the list price applies.
                            Dim customerId As String = If(frmPipeCustomerOrder.CustomerID > 0, frmPipeCustomerOrder.CustomerID.ToString(), "0")
                            ' The latest positive quotation price for this customer and pipe wins
                            ' over price_sale, and cancelled quotations are excluded. For example,
                            ' a last quotation at 120 with a list price of 100 gives 120; with no
                            ' quotation it gives 100.
                            M_cd.Sql = "
                SELECT TOP (1)
                    prd.pipe_id,
                    prd.pipe_code,
                    prd.pipe_name,
                    prd.pipe_size,
                    prd.pipe_grade,
                    prd.pipe_weight_std_kg,
                    ISNULL(NULLIF(prd.pipe_weight_actual_kg, 0), prd.pipe_weight_std_kg) AS pipe_weight_actual_kg,
                    prd.pipe_unit,
                    prd.location_id,
                    prd.pipe_joints,
                    prd.pipe_broken,
                    prd.pipe_defective,
                    prd.price_cos,
                    ISNULL(prd.price_sale, 0) AS price_sale,
                    ISNULL(last_quotation.unit_price, 0) AS last_customer_quotation_price_sale,
                    CASE
                        WHEN ISNULL(last_quotation.unit_price, 0) > 0 THEN ISNULL(last_quotation.unit_price, 0)
                        ELSE ISNULL(prd.price_sale, 0)
                    END AS effective_price_sale
                FROM tbl_pipe_product prd
                OUTER APPLY
                (
                    SELECT TOP (1)
                        ISNULL(qit.unit_price, 0) AS unit_price
                    FROM tbl_pipe_quotation_item qit
                    INNER JOIN tbl_pipe_quotation_header qh ON qit.quotation_id = qh.quotation_id
                    WHERE qh.customer_id = " & customerId & "
                      AND qit.pipe_id = prd.pipe_id
                      AND ISNULL(qit.unit_price, 0) > 0
                      AND ISNULL(qh.quotation_status, N'') <> N'ยกเลิก'
                    ORDER BY
                        qh.quotation_date DESC,
                        qh.quotation_id DESC,
                        qit.quotation_item_id DESC
                ) last_quotation
                WHERE prd.pipe_id = '" & _id.Replace("'", "''") & "'
            "
                            Dim dr As DataTable = CType(M_cd.cmd_excuteTeDataTable(), DataTable)

                            If dr.Rows.Count = 0 Then
                                M_cd.msg_confirm("ไม่พบข้อมูลสินค้าที่เลือก !", "แจ้งเตือน")
                                Exit Sub
                            End If

                            Dim rowData = dr.Rows(0)

                            Dim rowIndex As Integer = .Rows.Add()
                            .Rows(rowIndex).Height = 28
                            .Rows(rowIndex).Tag = Tuple.Create(rowData("pipe_id").ToString(), rowData("pipe_name").ToString())
                            .Rows(rowIndex).Cells(0).Value = "..."
                            .Rows(rowIndex).Cells(1).Value = rowIndex + 1
                            .Rows(rowIndex).Cells(2).Value = rowData("pipe_code").ToString()
                            .Rows(rowIndex).Cells(3).Value = rowData("pipe_name").ToString()
                            .Rows(rowIndex).Cells(4).Value = rowData("pipe_size").ToString()
                            .Rows(rowIndex).Cells(5).Value = FormatNumberValue(rowData("pipe_weight_std_kg"))
                            ' Cells(8) starts at 1, Cells(9) and Cells(12) at 0, and Cells(10)
                            ' holds the effective sale price as formatted text.
                            .Rows(rowIndex).Cells(8).Value = 1
                            .Rows(rowIndex).Cells(9).Value = 0
                            .Rows(rowIndex).Cells(10).Value = FormatNumberValue(rowData("effective_price_sale"))
                            .Rows(rowIndex).Cells(12).Value = 0
                            ' The customer-order form evaluates production need for the new row
                            ' before the rows are renumbered and the totals recalculated.
                            frmPipeCustomerOrder.ApplyProductionRequiredForRow(.Rows(rowIndex))
                        End With

                        .Rows_level()
                        .CalculateTotal()
                    End With

                ElseIf FormMode = "frmPipeSale" Then
                    frmPipeSale.get_pipe_product(_id)

                ElseIf FormMode = "frmPipeQuotation" Then
                    frmPipeQuotation.get_pipe_product(_id)

                End If
                ' Reached after any handled mode, and also for a non-empty FormMode that matches
                ' no branch, in which case nothing is handed over before the form closes.
                Me.Close()
            End If
        End If
    End Sub

End Class
