' Stand-in for DevExpress WinForms (DevExpress.XtraGrid and its views), built on a plain DataGridView.
Imports System.Collections.ObjectModel
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid

    Public Class ControlNavigator
        Public Property Margin As Padding
    End Class

    Public Class ViewRepositoryCollection
        Inherits Collection(Of BaseView)
        Public Sub AddRange(views As BaseView())
            For Each v In views
                Add(v)
            Next
        End Sub
    End Class

    ''' <summary>
    ''' The grid control: a DataGridView that its MainView fills from DataSource (a DataTable or
    ''' DataView). A GridView is made for it when none is given.
    ''' </summary>
    Public Class GridControl
        Inherits Panel
        Implements ISupportInitialize
        Public Const InvalidRowHandle As Integer = Integer.MinValue
        Friend ReadOnly Grid As New DataGridView
        Private _mainView As BaseView
        Private _dataSource As Object
        Public ReadOnly Property ViewCollection As New ViewRepositoryCollection
        Public ReadOnly Property EmbeddedNavigator As New ControlNavigator
        Public ReadOnly Property RepositoryItems As New DevExpress.XtraEditors.Repository.RepositoryItemCollection

        Public Sub New()
            Grid.Dock = DockStyle.Fill
            Controls.Add(Grid)
        End Sub

        Public Property MainView As BaseView
            Get
                Return _mainView
            End Get
            Set(value As BaseView)
                If value Is _mainView Then Return
                _mainView = value
                If value IsNot Nothing Then
                    If Not ViewCollection.Contains(value) Then ViewCollection.Add(value)
                    value.GridControl = Me
                End If
            End Set
        End Property

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                If _mainView Is Nothing Then MainView = New GridView()
                _mainView.OnDataSourceChanged()
            End Set
        End Property

        Protected Overrides Sub OnCursorChanged(e As EventArgs)
            MyBase.OnCursorChanged(e)
            Grid.Cursor = Cursor
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            _mainView?.Invalidate()
        End Sub

        ''' <summary>
        ''' BeginInit and EndInit do nothing here, so setting properties between them takes effect
        ''' at once. In DevExpress they suspend the grid's updates until EndInit.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Base

    ''' <summary>A view of a GridControl's data.</summary>
    Public MustInherit Class BaseView
        Inherits Component
        Implements ISupportInitialize
        Private _grid As GridControl
        Public Property Name As String = ""

        Public Property GridControl As GridControl
            Get
                Return _grid
            End Get
            Set(value As GridControl)
                If value Is _grid Then Return
                If _grid IsNot Nothing Then Detach(_grid)
                _grid = value
                If value IsNot Nothing Then
                    Attach(value)
                    If value.MainView Is Nothing Then value.MainView = Me
                End If
            End Set
        End Property

        Friend MustOverride Sub Attach(grid As GridControl)
        Friend MustOverride Sub Detach(grid As GridControl)
        Friend MustOverride Sub OnDataSourceChanged()
        Friend MustOverride Sub Invalidate()

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Asks for (IsGetData) the value of an unbound column in one data-source row.</summary>
    Public Class CustomColumnDataEventArgs
        Inherits EventArgs
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property ListSourceRowIndex As Integer
        Public ReadOnly Property IsGetData As Boolean
        Public ReadOnly Property IsSetData As Boolean
        Public Property Value As Object
        Public Sub New(column As GridColumn, listSourceRowIndex As Integer, value As Object, isGetData As Boolean)
            Me.Column = column : Me.ListSourceRowIndex = listSourceRowIndex
            Me.Value = value : Me.IsGetData = isGetData : IsSetData = Not isGetData
        End Sub
    End Class

    ''' <summary>Lets a handler set the colours and font of one cell before it is shown.</summary>
    Public Class RowCellCustomDrawEventArgs
        Inherits EventArgs
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Appearance As DevExpress.Utils.AppearanceObject
        Public ReadOnly Property CellValue As Object
        Public Property DisplayText As String
        Public Property Handled As Boolean
        Public Sub New(rowHandle As Integer, column As GridColumn, appearance As DevExpress.Utils.AppearanceObject, cellValue As Object, displayText As String)
            Me.RowHandle = rowHandle : Me.Column = column : Me.Appearance = appearance
            Me.CellValue = cellValue : Me.DisplayText = displayText
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Columns

    Public Class OptionsColumn
        Friend Owner As GridColumn
        Private _allowEdit As Boolean = True
        Public Property AllowEdit As Boolean
            Get
                Return _allowEdit
            End Get
            Set(value As Boolean)
                _allowEdit = value
                Owner?.Changed()
            End Set
        End Property
        Public Property AllowSort As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
        Public Property [ReadOnly] As Boolean
    End Class

    ''' <summary>
    ''' A column of a grid view: shown while Visible (VisibleIndex >= 0), rows grouped by it while
    ''' GroupIndex >= 0. A column with UnboundType other than Bound gets its values from the
    ''' view's CustomUnboundColumnData event.
    ''' </summary>
    Public Class GridColumn
        Inherits Component
        Private _caption As String
        Private _fieldName As String = ""
        Private _visibleIndex As Integer = -1
        Private _groupIndex As Integer = -1
        Private _width As Integer = 75
        Private _unbound As DevExpress.Data.UnboundColumnType = DevExpress.Data.UnboundColumnType.Bound
        Private _edit As DevExpress.XtraEditors.Repository.RepositoryItem
        Friend View As GridView
        Public Property Name As String = ""
        Public Property MinWidth As Integer
        Public Property MaxWidth As Integer
        Public ReadOnly Property OptionsColumn As New OptionsColumn
        Public ReadOnly Property DisplayFormat As New DevExpress.Utils.FormatInfo
        Public ReadOnly Property AppearanceHeader As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property AppearanceCell As New DevExpress.Utils.AppearanceObject

        Public Sub New()
            OptionsColumn.Owner = Me
            AddHandler AppearanceHeader.Changed, Sub() Changed()
            AddHandler AppearanceCell.Changed, Sub() Changed()
        End Sub

        Friend Sub Changed()
            View?.Invalidate()
        End Sub

        Public Property Caption As String
            Get
                Return If(_caption, _fieldName)
            End Get
            Set(value As String)
                _caption = value : Changed()
            End Set
        End Property

        Public Property FieldName As String
            Get
                Return _fieldName
            End Get
            Set(value As String)
                _fieldName = If(value, "") : Changed()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visibleIndex >= 0
            End Get
            Set(value As Boolean)
                If value = Visible Then Return
                If value Then
                    _visibleIndex = If(View Is Nothing, Integer.MaxValue, View.Columns.Where(Function(c) c IsNot Me AndAlso c.Visible).Select(Function(c) c._visibleIndex + 1).DefaultIfEmpty(0).Max())
                Else
                    _visibleIndex = -1
                End If
                Changed()
            End Set
        End Property

        Public Property VisibleIndex As Integer
            Get
                Return _visibleIndex
            End Get
            Set(value As Integer)
                _visibleIndex = Math.Max(-1, value) : Changed()
            End Set
        End Property

        Public Property GroupIndex As Integer
            Get
                Return _groupIndex
            End Get
            Set(value As Integer)
                _groupIndex = Math.Max(-1, value)
                If View IsNot Nothing Then View.LayoutChanged()
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return _width
            End Get
            Set(value As Integer)
                _width = value : Changed()
            End Set
        End Property

        Public Property UnboundType As DevExpress.Data.UnboundColumnType
            Get
                Return _unbound
            End Get
            Set(value As DevExpress.Data.UnboundColumnType)
                _unbound = value : Changed()
            End Set
        End Property

        Public Property ColumnEdit As DevExpress.XtraEditors.Repository.RepositoryItem
            Get
                Return _edit
            End Get
            Set(value As DevExpress.XtraEditors.Repository.RepositoryItem)
                _edit = value : Changed()
            End Set
        End Property
    End Class

    ''' <summary>Columns of a view; Item(fieldName) is Nothing when no column has that field.</summary>
    Public Class GridColumnCollection
        Inherits Collection(Of GridColumn)
        Private ReadOnly _view As GridView
        Friend Sub New(view As GridView)
            _view = view
        End Sub

        Default Public Overloads ReadOnly Property Item(fieldName As String) As GridColumn
            Get
                Return Me.FirstOrDefault(Function(c) String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property

        Public Function ColumnByFieldName(fieldName As String) As GridColumn
            Return Item(fieldName)
        End Function

        Public Sub AddRange(columns As GridColumn())
            For Each c In columns
                Add(c)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As GridColumn)
            MyBase.InsertItem(index, item)
            item.View = _view
            If item.VisibleIndex = Integer.MaxValue Then ' made visible before it joined: goes last
                item.VisibleIndex = -1
                item.Visible = True
            End If
            _view.LayoutChanged()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Me(index).View = Nothing
            MyBase.RemoveItem(index)
            _view.LayoutChanged()
        End Sub

        Protected Overrides Sub ClearItems()
            For Each c In Me
                c.View = Nothing
            Next
            MyBase.ClearItems()
            _view.LayoutChanged()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid.ViewInfo

    Public Class GridHitInfo
        Public Property RowHandle As Integer = GridControl.InvalidRowHandle
        Public Property Column As GridColumn
        Public Property InRowCell As Boolean
        Public Property InGroupRow As Boolean
        Public Property InColumn As Boolean
        Public ReadOnly Property InRow As Boolean
            Get
                Return InRowCell OrElse InGroupRow
            End Get
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    Public Class GridOptionsBehavior
        Friend Owner As GridView
        Private _editable As Boolean = True
        Public Property Editable As Boolean
            Get
                Return _editable
            End Get
            Set(value As Boolean)
                _editable = value
                Owner?.Invalidate()
            End Set
        End Property
    End Class

    Public Class GridOptionsView
        Friend Owner As GridView
        Private _autoWidth As Boolean = True
        ''' <summary>
        ''' ShowGroupPanel is stored but never read here, and no group panel is drawn. In DevExpress
        ''' a GridView shows its group panel above the column headers by default.
        ''' </summary>
        Public Property ShowGroupPanel As Boolean = True
        Public Property ColumnAutoWidth As Boolean
            Get
                Return _autoWidth
            End Get
            Set(value As Boolean)
                _autoWidth = value
                Owner?.Invalidate()
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Neither option is read by the stub, which has no find panel. In DevExpress, AlwaysVisible
    ''' keeps the view's find panel open.
    ''' </summary>
    Public Class ColumnViewOptionsFind
        Public Property AlwaysVisible As Boolean
        Public Property AllowFindPanel As Boolean = True
    End Class

    Public Class GridViewAppearances
        Public ReadOnly Property HeaderPanel As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property Row As New DevExpress.Utils.AppearanceObject
        ''' <summary>
        ''' GroupRow and FocusedRow are never read by this stub: group rows are always drawn bold on
        ''' ControlLight, and the selected row uses the DataGridView's own selection colours.
        ''' DevExpress applies these appearances to those rows.
        ''' </summary>
        Public ReadOnly Property GroupRow As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property FocusedRow As New DevExpress.Utils.AppearanceObject
    End Class

    Public Class RowClickEventArgs
        Inherits MouseEventArgs
        Public ReadOnly Property RowHandle As Integer
        Public Property Handled As Boolean
        Public Sub New(e As MouseEventArgs, rowHandle As Integer)
            MyBase.New(e.Button, e.Clicks, e.X, e.Y, e.Delta)
            Me.RowHandle = rowHandle
        End Sub
    End Class

    Public Delegate Sub RowClickEventHandler(sender As Object, e As RowClickEventArgs)
    Public Delegate Sub RowCellCustomDrawEventHandler(sender As Object, e As RowCellCustomDrawEventArgs)
    Public Delegate Sub CustomColumnDataEventHandler(sender As Object, e As CustomColumnDataEventArgs)

    ''' <summary>
    ''' A table view of the grid's data. Data rows have handles 0, 1, ... in the order shown (rows
    ''' sorted by their group values when columns are grouped); group rows have handles -1, -2, ...
    ''' A group row opens or closes on a click. Columns are made from the data source's fields
    ''' when the view has none.
    ''' </summary>
    Public Class GridView
        Inherits BaseView
        Private _source As DataView
        Private _handleToList As New List(Of Integer)
        Private _groups As New List(Of GroupRow)
        Private _shown As New List(Of Integer)
        Private _expanded As New HashSet(Of String)
        Private _focused As Integer = GridControl.InvalidRowHandle
        Private _layoutDirty As Boolean
        Private _gridDirty As Boolean
        Private _posted As Boolean
        Private _building As Boolean
        Private _groupFormat As String = "{0}: [#image]{1} {2}"
        Public ReadOnly Property Columns As GridColumnCollection
        Public ReadOnly Property OptionsBehavior As New GridOptionsBehavior
        Public ReadOnly Property OptionsView As New GridOptionsView
        Public ReadOnly Property OptionsFind As New ColumnViewOptionsFind
        Public ReadOnly Property Appearance As New GridViewAppearances
        Public Event RowClick As RowClickEventHandler
        Public Event CustomDrawCell As RowCellCustomDrawEventHandler
        Public Event CustomUnboundColumnData As CustomColumnDataEventHandler
        Public Event MouseMove As MouseEventHandler

        Private Class GroupRow
            Public Handle As Integer
            Public Level As Integer
            Public Key As String
            Public Text As String
            Public Parent As GroupRow
            Public ReadOnly Items As New List(Of Object) ' GroupRow or data handle (Integer)
        End Class

        Public Sub New()
            Columns = New GridColumnCollection(Me)
            OptionsBehavior.Owner = Me
            OptionsView.Owner = Me
            AddHandler Appearance.HeaderPanel.Changed, Sub() Invalidate()
            AddHandler Appearance.Row.Changed, Sub() Invalidate()
        End Sub

        Public Property GroupFormat As String
            Get
                Return _groupFormat
            End Get
            Set(value As String)
                _groupFormat = If(value, "") : Invalidate()
            End Set
        End Property

#Region "attaching to the grid control"
        Friend Overrides Sub Attach(grid As GridControl)
            Dim g = grid.Grid
            g.AllowUserToAddRows = False
            g.AllowUserToDeleteRows = False
            g.AllowUserToResizeRows = False
            ' The stub's grid is always read-only, so no cell can be edited in place and
            ' CustomUnboundColumnData is never raised with IsSetData. In DevExpress, cells of a
            ' GridView can be edited in place while OptionsBehavior.Editable and the column's
            ' AllowEdit are true.
            g.ReadOnly = True
            g.MultiSelect = False
            g.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            g.RowHeadersWidth = 24
            g.BackgroundColor = SystemColors.Window
            AddHandler g.CellMouseClick, AddressOf OnCellMouseClick
            AddHandler g.CellContentClick, AddressOf OnCellContentClick
            AddHandler g.CurrentCellChanged, AddressOf OnCurrentCellChanged
            AddHandler g.MouseMove, AddressOf OnGridMouseMove
            AddHandler g.RowPostPaint, AddressOf OnRowPostPaint
            AddHandler g.VisibleChanged, AddressOf OnGridVisibleChanged
            LayoutChanged()
        End Sub

        Friend Overrides Sub Detach(grid As GridControl)
            Dim g = grid.Grid
            RemoveHandler g.CellMouseClick, AddressOf OnCellMouseClick
            RemoveHandler g.CellContentClick, AddressOf OnCellContentClick
            RemoveHandler g.CurrentCellChanged, AddressOf OnCurrentCellChanged
            RemoveHandler g.MouseMove, AddressOf OnGridMouseMove
            RemoveHandler g.RowPostPaint, AddressOf OnRowPostPaint
            RemoveHandler g.VisibleChanged, AddressOf OnGridVisibleChanged
        End Sub

        Private ReadOnly Property Grid As DataGridView
            Get
                Return GridControl?.Grid
            End Get
        End Property
#End Region

#Region "data and layout"
        Friend Overrides Sub OnDataSourceChanged()
            Dim ds = GridControl?.DataSource
            If _source IsNot Nothing Then RemoveHandler _source.ListChanged, AddressOf OnListChanged
            _source = If(TryCast(ds, DataView), TryCast(ds, DataTable)?.DefaultView)
            If _source IsNot Nothing Then AddHandler _source.ListChanged, AddressOf OnListChanged
            If _source IsNot Nothing AndAlso Columns.Count = 0 Then
                Dim i = 0
                For Each dc As DataColumn In _source.Table.Columns
                    Columns.Add(New GridColumn With {.FieldName = dc.ColumnName, .Name = "col" & dc.ColumnName, .VisibleIndex = i})
                    i += 1
                Next
            End If
            _expanded.Clear()
            LayoutChanged()
            _focused = If(_shown.Count > 0, _shown(0), GridControl.InvalidRowHandle)
        End Sub

        Private Sub OnListChanged(sender As Object, e As ListChangedEventArgs)
            LayoutChanged()
        End Sub

        ''' <summary>Grouping, columns or rows changed: handles are made anew, then the grid is refilled.</summary>
        Friend Sub LayoutChanged()
            _layoutDirty = True
            Invalidate()
        End Sub

        ''' <summary>Something shown changed: the grid is refilled once the current work is done.</summary>
        Friend Overrides Sub Invalidate()
            _gridDirty = True
            Dim gc = GridControl
            If gc IsNot Nothing AndAlso gc.IsHandleCreated AndAlso Not _posted Then
                _posted = True
                gc.BeginInvoke(New MethodInvoker(Sub()
                                                     _posted = False
                                                     EnsureBuilt()
                                                 End Sub))
            End If
        End Sub

        Private ReadOnly Property GroupColumns As List(Of GridColumn)
            Get
                Return Columns.Where(Function(c) c.GroupIndex >= 0).OrderBy(Function(c) c.GroupIndex).ToList()
            End Get
        End Property

        Private Sub EnsureLayout()
            If Not _layoutDirty Then Return
            _layoutDirty = False
            _handleToList.Clear()
            _groups.Clear()
            Dim n = If(_source Is Nothing, 0, _source.Count)
            Dim order = Enumerable.Range(0, n).ToList()
            Dim groupCols = GroupColumns.Where(Function(c) _source IsNot Nothing AndAlso _source.Table.Columns.Contains(c.FieldName)).ToList()
            If groupCols.Count > 0 Then
                ' Rows are ordered by their group values joined into text and compared as strings
                ' in the current culture. So a numeric group value of 10 sorts before 9, because
                ' "10" < "9" as text. DevExpress sorts groups by the column values themselves,
                ' which puts 9 before 10.
                order = order.OrderBy(Function(i) GroupKey(i, groupCols, groupCols.Count), StringComparer.CurrentCulture).ToList()
            End If
            _handleToList.AddRange(order)
            ' build the group tree over the sorted rows
            Dim roots As New List(Of Object)
            Dim open(groupCols.Count - 1) As GroupRow
            For h = 0 To order.Count - 1
                Dim parentItems = roots
                Dim parent As GroupRow = Nothing
                For level = 0 To groupCols.Count - 1
                    Dim key = GroupKey(order(h), groupCols, level + 1)
                    If open(level) Is Nothing OrElse open(level).Key <> key Then
                        Dim g As New GroupRow With {.Handle = -(_groups.Count + 1), .Level = level, .Key = key, .Parent = parent,
                            .Text = GroupText(groupCols(level), _source(order(h))(groupCols(level).FieldName))}
                        _groups.Add(g)
                        parentItems.Add(g)
                        open(level) = g
                        For deeper = level + 1 To groupCols.Count - 1
                            open(deeper) = Nothing
                        Next
                    End If
                    parent = open(level)
                    parentItems = parent.Items
                Next
                parentItems.Add(h)
            Next
            _shown.Clear()
            AddShown(roots)
            _gridDirty = True
        End Sub

        Private Sub AddShown(items As List(Of Object))
            For Each it In items
                Dim g = TryCast(it, GroupRow)
                If g Is Nothing Then
                    _shown.Add(CInt(it))
                Else
                    _shown.Add(g.Handle)
                    If _expanded.Contains(g.Key) Then AddShown(g.Items)
                End If
            Next
        End Sub

        Private Sub ReShow()
            _shown.Clear()
            AddShown(_groups.Where(Function(g) g.Parent Is Nothing).Cast(Of Object).ToList())
            If _groups.Count = 0 Then _shown.AddRange(Enumerable.Range(0, _handleToList.Count))
            _gridDirty = True
            Invalidate()
        End Sub

        Private Function GroupKey(listIndex As Integer, cols As List(Of GridColumn), levels As Integer) As String
            Dim parts As New List(Of String)
            For i = 0 To levels - 1
                Dim v = _source(listIndex)(cols(i).FieldName)
                parts.Add(If(v Is Nothing OrElse IsDBNull(v), "", v.ToString()))
            Next
            Return String.Join(ChrW(1), parts)
        End Function

        Private Function GroupText(col As GridColumn, value As Object) As String
            Dim shown = FormatCell(col, value)
            ' The [#image] token is removed and {2} is always given an empty string, so group rows
            ' show neither a glyph nor summary text. For example, with the default format, a
            ' column captioned Status and the value Open gives "Status: Open". In DevExpress, {2}
            ' carries the group summary.
            Return String.Format(_groupFormat.Replace("[#image]", ""), col.Caption, shown, "").Trim()
        End Function

        Private Function FormatCell(col As GridColumn, value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If col.DisplayFormat.FormatType <> DevExpress.Utils.FormatType.None AndAlso col.DisplayFormat.FormatString <> "" Then
                Try
                    Return col.DisplayFormat.GetDisplayText(value)
                Catch ex As FormatException
                End Try
            End If
            Return value.ToString()
        End Function

        Public Sub ExpandAllGroups()
            EnsureLayout()
            For Each g In _groups
                _expanded.Add(g.Key)
            Next
            ReShow()
        End Sub

        Public Sub CollapseAllGroups()
            EnsureLayout()
            _expanded.Clear()
            ReShow()
        End Sub
#End Region

#Region "reading values"
        Public ReadOnly Property RowCount As Integer
            Get
                EnsureLayout()
                Return _shown.Count
            End Get
        End Property

        ''' <summary>Index in the data source of a data row handle, or -1.</summary>
        Public Function GetDataSourceRowIndex(rowHandle As Integer) As Integer
            EnsureLayout()
            Return If(rowHandle >= 0 AndAlso rowHandle < _handleToList.Count, _handleToList(rowHandle), -1)
        End Function

        Public Function GetDataRow(rowHandle As Integer) As DataRow
            Dim i = GetDataSourceRowIndex(rowHandle)
            Return If(i < 0, Nothing, _source(i).Row)
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, fieldName As String) As Object
            Dim col = Columns(fieldName)
            If col IsNot Nothing Then Return GetRowCellValue(rowHandle, col)
            Dim i = GetDataSourceRowIndex(rowHandle)
            If i < 0 OrElse Not _source.Table.Columns.Contains(fieldName) Then Return Nothing
            Return _source(i)(fieldName)
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, column As GridColumn) As Object
            Dim i = GetDataSourceRowIndex(rowHandle)
            If i < 0 Then Return Nothing
            Return CellValue(i, column)
        End Function

        Private Function CellValue(listIndex As Integer, column As GridColumn) As Object
            Dim bound = _source.Table.Columns.Contains(column.FieldName)
            ' A column marked Bound whose FieldName is not in the table still raises
            ' CustomUnboundColumnData here. In DevExpress only columns whose UnboundType is not
            ' Bound get their values from that event.
            If bound AndAlso column.UnboundType = DevExpress.Data.UnboundColumnType.Bound Then Return _source(listIndex)(column.FieldName)
            Dim e As New CustomColumnDataEventArgs(column, listIndex, Nothing, True)
            RaiseEvent CustomUnboundColumnData(Me, e)
            Return e.Value
        End Function

        Public Property FocusedRowHandle As Integer
            Get
                EnsureBuilt()
                Return _focused
            End Get
            Set(value As Integer)
                EnsureBuilt()
                _focused = value
                SelectFocused()
            End Set
        End Property

        Public Function CalcHitInfo(pt As Point) As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo
            EnsureBuilt()
            Dim info As New DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo
            If Grid Is Nothing Then Return info
            Dim ht = Grid.HitTest(pt.X, pt.Y)
            If ht.RowIndex >= 0 AndAlso ht.RowIndex < _shown.Count Then
                info.RowHandle = _shown(ht.RowIndex)
                info.InGroupRow = info.RowHandle < 0
                info.InRowCell = info.RowHandle >= 0 AndAlso ht.Type = DataGridViewHitTestType.Cell
            End If
            If ht.ColumnIndex >= 0 Then
                info.Column = CType(Grid.Columns(ht.ColumnIndex).Tag, GridColumn)
                info.InColumn = ht.Type = DataGridViewHitTestType.ColumnHeader
            End If
            Return info
        End Function
#End Region

#Region "filling the DataGridView"
        Private Sub EnsureBuilt()
            If _building Then Return
            EnsureLayout()
            If Not _gridDirty OrElse Grid Is Nothing OrElse Grid.IsDisposed Then Return
            _building = True
            Try
                Build()
            Finally
                _building = False
                _gridDirty = False
            End Try
            SelectFocused()
        End Sub

        Private Function IsEditable(col As GridColumn) As Boolean
            Return OptionsBehavior.Editable AndAlso col.OptionsColumn.AllowEdit
        End Function

        Private Sub Build()
            Dim g = Grid
            g.SuspendLayout()
            g.Rows.Clear()
            g.Columns.Clear()
            Dim autoWidth = OptionsView.ColumnAutoWidth
            g.AutoSizeColumnsMode = If(autoWidth, DataGridViewAutoSizeColumnsMode.Fill, DataGridViewAutoSizeColumnsMode.None)
            If Appearance.Row.Font IsNot Nothing Then g.DefaultCellStyle.Font = Appearance.Row.Font
            If Appearance.HeaderPanel.Font IsNot Nothing Then
                g.EnableHeadersVisualStyles = False
                g.ColumnHeadersDefaultCellStyle.Font = Appearance.HeaderPanel.Font
            End If
            Dim shownCols = Columns.Where(Function(c) c.Visible AndAlso c.GroupIndex < 0).OrderBy(Function(c) c.VisibleIndex).ToList()
            For Each col In shownCols
                Dim btn = TryCast(col.ColumnEdit, DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit)
                Dim dc As DataGridViewColumn
                If btn IsNot Nothing Then
                    Dim caption = If(btn.Buttons.Count > 0, btn.Buttons(0).Caption, "")
                    ' A ButtonEdit column becomes a plain button cell labelled with its first
                    ' button's caption, or "..." when there is none, with no text box beside it.
                    ' In DevExpress a ButtonEdit shows an editable value next to its buttons.
                    dc = New DataGridViewButtonColumn With {.Text = If(String.IsNullOrEmpty(caption), "...", caption), .UseColumnTextForButtonValue = True}
                Else
                    dc = New DataGridViewTextBoxColumn()
                End If
                dc.Name = If(col.Name <> "", col.Name, col.FieldName)
                dc.HeaderText = col.Caption
                dc.Tag = col
                ' Clicking a header never sorts here, and OptionsColumn.AllowSort is not read. In
                ' DevExpress, clicking a GridView column header sorts by that column by default.
                dc.SortMode = DataGridViewColumnSortMode.NotSortable
                dc.MinimumWidth = Math.Max(2, col.MinWidth)
                ' MaxWidth is never applied in this stub, so a column can grow past it. DevExpress
                ' keeps a column no wider than a MaxWidth greater than zero.
                If autoWidth Then dc.FillWeight = Math.Max(1, col.Width) Else dc.Width = Math.Max(dc.MinimumWidth, col.Width)
                ApplyAppearance(dc.DefaultCellStyle, col.AppearanceCell)
                ApplyAppearance(dc.HeaderCell.Style, col.AppearanceHeader)
                g.Columns.Add(dc)
            Next
            If shownCols.Count = 0 Then
                g.ResumeLayout()
                Return
            End If
            For Each handle In _shown
                Dim r = g.Rows(g.Rows.Add())
                If handle < 0 Then
                    r.DefaultCellStyle.BackColor = SystemColors.ControlLight
                    r.DefaultCellStyle.Font = New Font(If(g.DefaultCellStyle.Font, g.Font), FontStyle.Bold)
                    Continue For
                End If
                Dim listIndex = _handleToList(handle)
                For c = 0 To shownCols.Count - 1
                    Dim col = shownCols(c)
                    If TypeOf g.Columns(c) Is DataGridViewButtonColumn Then Continue For
                    Dim value = CellValue(listIndex, col)
                    Dim text = FormatCell(col, value)
                    Dim cell = r.Cells(c)
                    Dim look As New DevExpress.Utils.AppearanceObject
                    Dim e As New RowCellCustomDrawEventArgs(handle, col, look, value, text)
                    ' CustomDrawCell is raised once per cell while the rows are filled, not while
                    ' painting. Its Appearance starts blank rather than holding the cell's current
                    ' look, and only DisplayText and Appearance are used afterwards, so setting
                    ' Handled has no effect. In DevExpress, setting Handled skips the default
                    ' drawing of that cell.
                    RaiseEvent CustomDrawCell(Me, e)
                    cell.Value = e.DisplayText
                    ApplyAppearance(cell.Style, look)
                Next
            Next
            g.ResumeLayout()
        End Sub

        Private Shared Sub ApplyAppearance(style As DataGridViewCellStyle, look As DevExpress.Utils.AppearanceObject)
            If look.Font IsNot Nothing Then style.Font = look.Font
            If Not look.ForeColor.IsEmpty Then style.ForeColor = look.ForeColor
            If Not look.BackColor.IsEmpty AndAlso look.BackColor.A = 255 Then style.BackColor = look.BackColor
            Select Case look.TextOptions.HAlignment
                Case DevExpress.Utils.HorzAlignment.Near : style.Alignment = DataGridViewContentAlignment.MiddleLeft
                Case DevExpress.Utils.HorzAlignment.Center : style.Alignment = DataGridViewContentAlignment.MiddleCenter
                Case DevExpress.Utils.HorzAlignment.Far : style.Alignment = DataGridViewContentAlignment.MiddleRight
            End Select
        End Sub

        Private Sub SelectFocused()
            Dim g = Grid
            If g Is Nothing OrElse _gridDirty OrElse g.Columns.Count = 0 Then Return
            Dim index = _shown.IndexOf(_focused)
            If index < 0 Then
                _focused = If(_shown.Count > 0, _shown(0), GridControl.InvalidRowHandle)
                index = If(_shown.Count > 0, 0, -1)
            End If
            If index < 0 Then Return
            _building = True
            Try
                g.CurrentCell = g.Rows(index).Cells(0)
            Catch ex As InvalidOperationException ' inside a grid event: try again once it is over
                If g.IsHandleCreated Then g.BeginInvoke(New MethodInvoker(AddressOf SelectFocused))
            Finally
                _building = False
            End Try
        End Sub
#End Region

#Region "what the user does"
        Private Sub OnGridVisibleChanged(sender As Object, e As EventArgs)
            If Grid.Visible Then EnsureBuilt()
        End Sub

        Private Sub OnCurrentCellChanged(sender As Object, e As EventArgs)
            If _building OrElse _gridDirty Then Return
            Dim r = Grid.CurrentCell?.RowIndex
            If r.HasValue AndAlso r.Value >= 0 AndAlso r.Value < _shown.Count Then _focused = _shown(r.Value)
        End Sub

        Private Sub OnCellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs)
            If _building OrElse e.RowIndex < 0 OrElse e.RowIndex >= _shown.Count Then Return
            Dim handle = _shown(e.RowIndex)
            _focused = handle
            Dim cellBounds = Grid.GetCellDisplayRectangle(Math.Max(0, e.ColumnIndex), e.RowIndex, False)
            Dim args As New RowClickEventArgs(New MouseEventArgs(e.Button, e.Clicks, cellBounds.X + e.X, cellBounds.Y + e.Y, e.Delta), handle)
            RaiseEvent RowClick(Me, args)
            If handle < 0 AndAlso Not args.Handled Then
                Dim grp = _groups(-handle - 1)
                ' A single click on a group row toggles it unless a RowClick handler sets Handled.
                ' In DevExpress a single click on a group row's body only focuses it; the row
                ' opens or closes through its expand button or a double-click.
                If Not _expanded.Remove(grp.Key) Then _expanded.Add(grp.Key)
                ReShow()
            End If
        End Sub

        Private Sub OnCellContentClick(sender As Object, e As DataGridViewCellEventArgs)
            If _building OrElse e.RowIndex < 0 OrElse e.RowIndex >= _shown.Count OrElse e.ColumnIndex < 0 Then Return
            Dim handle = _shown(e.RowIndex)
            Dim col = CType(Grid.Columns(e.ColumnIndex).Tag, GridColumn)
            Dim btn = TryCast(col.ColumnEdit, DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit)
            If handle < 0 OrElse btn Is Nothing OrElse Not IsEditable(col) Then Return
            _focused = handle
            btn.RaiseButtonClick(btn, New DevExpress.XtraEditors.Controls.ButtonPressedEventArgs(If(btn.Buttons.Count > 0, btn.Buttons(0), Nothing)))
        End Sub

        Private Sub OnGridMouseMove(sender As Object, e As MouseEventArgs)
            RaiseEvent MouseMove(Me, e)
        End Sub

        ''' <summary>A group row shows its text across the whole row, with [+] or [-] before it.</summary>
        Private Sub OnRowPostPaint(sender As Object, e As DataGridViewRowPostPaintEventArgs)
            If _gridDirty OrElse e.RowIndex < 0 OrElse e.RowIndex >= _shown.Count OrElse _shown(e.RowIndex) >= 0 Then Return
            Dim grp = _groups(-_shown(e.RowIndex) - 1)
            Dim r = e.RowBounds
            Dim x = r.X + If(Grid.RowHeadersVisible, Grid.RowHeadersWidth, 0) - Grid.HorizontalScrollingOffset
            Dim area As New Rectangle(x, r.Y, Math.Max(0, r.Right - x), r.Height - 1)
            Using back As New SolidBrush(SystemColors.ControlLight)
                e.Graphics.FillRectangle(back, area)
            End Using
            Dim text = New String(" "c, grp.Level * 4) & If(_expanded.Contains(grp.Key), "[-] ", "[+] ") & grp.Text
            TextRenderer.DrawText(e.Graphics, text, If(Grid.Rows(e.RowIndex).DefaultCellStyle.Font, Grid.Font), area, SystemColors.ControlText, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left)
        End Sub
#End Region
    End Class

End Namespace
