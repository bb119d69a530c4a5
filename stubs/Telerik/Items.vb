' Stand-in for Telerik Reporting: report items (text boxes, pictures, tables, panels, shapes, barcodes ...).
Imports Telerik.Reporting.Drawing

Namespace Telerik.Reporting

    Public Enum DockingStyle
        None
        Left
        Right
        Top
        Bottom
        Fill
    End Enum

    <Flags>
    Public Enum AnchoringStyles
        None = 0
        Top = 1
        Bottom = 2
        Left = 4
        Right = 8
    End Enum

    ''' <summary>Every item of a report (sections and the report itself too); holds child items, style and place.</summary>
    Public MustInherit Class ReportItemBase
        Inherits System.ComponentModel.Component

        Private _items As ItemCollection
        Friend Parent As ReportItemBase

        Public Property Name As String = ""
        Public Property StyleName As String = ""
        Public Property Visible As Boolean = True
        Public Property Location As PointU
        Public Property Size As SizeU
        Public ReadOnly Property Style As New Style
        Public ReadOnly Property Bindings As New BindingCollection

        Public ReadOnly Property Items As ItemCollection
            Get
                If _items Is Nothing Then _items = New ItemCollection(Me)
                Return _items
            End Get
        End Property

        Friend ReadOnly Property Report As Report
            Get
                Dim p = Me
                While p IsNot Nothing AndAlso TypeOf p IsNot Report
                    p = p.Parent
                End While
                Return DirectCast(p, Report)
            End Get
        End Property
    End Class

    Public Class ItemCollection
        Inherits ObjectModel.Collection(Of ReportItemBase)
        Private ReadOnly _owner As ReportItemBase
        Friend Sub New(owner As ReportItemBase)
            _owner = owner
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As ReportItemBase)
            If item IsNot Nothing Then item.Parent = _owner
            MyBase.InsertItem(index, item)
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As ReportItemBase)
            If item IsNot Nothing Then item.Parent = _owner
            MyBase.SetItem(index, item)
        End Sub

        Public Sub AddRange(items As IEnumerable(Of ReportItemBase))
            For Each i In items
                Add(i)
            Next
        End Sub

        Public Function Find(name As String, recursive As Boolean) As ReportItemBase()
            Return FindAll(Function(i) String.Equals(i.Name, name, StringComparison.OrdinalIgnoreCase), recursive).ToArray
        End Function

        Public Function Find(type As Type, recursive As Boolean) As ReportItemBase()
            Return FindAll(Function(i) type.IsInstanceOfType(i), recursive).ToArray
        End Function

        Private Function FindAll(match As Func(Of ReportItemBase, Boolean), recursive As Boolean) As List(Of ReportItemBase)
            Dim found As New List(Of ReportItemBase)
            For Each i In Me
                If match(i) Then found.Add(i)
                If recursive Then found.AddRange(i.Items.FindAll(match, True))
            Next
            Return found
        End Function
    End Class

    Public Class Binding
        Public Sub New(propertyPath As String, expression As String)
            Me.PropertyPath = propertyPath
            Me.Expression = expression
        End Sub
        Public Property PropertyPath As String
        Public Property Expression As String
    End Class

    Public Class BindingCollection
        Inherits List(Of Binding)
    End Class

    Public MustInherit Class ReportItem
        Inherits ReportItemBase
        Public Property Docking As DockingStyle
        ''' <summary>
        ''' Stored only: the layout in this stub never reads it, so an item keeps its design size
        ''' when its section or panel grows. In Telerik, anchored edges move or stretch with the
        ''' container.
        ''' </summary>
        Public Property Anchoring As AnchoringStyles = AnchoringStyles.Top Or AnchoringStyles.Left
    End Class

    ''' <summary>Value is literal text, or an expression when it starts with "=".</summary>
    Public MustInherit Class TextItemBase
        Inherits ReportItem
        Public Property Value As String = ""
        Public Property CanGrow As Boolean = True
        ''' <summary>
        ''' Never read by this stub's layout, so a text item is never made shorter than its design
        ''' height. In Telerik, CanShrink lets the item shrink to fit its text.
        ''' </summary>
        Public Property CanShrink As Boolean
        Public Property Format As String = ""
        Public Property Culture As Globalization.CultureInfo
    End Class

    Public Class TextBox
        Inherits TextItemBase
        Public Property Angle As Double
        ''' <summary>False keeps the text on one line.</summary>
        Public Property Multiline As Boolean = True
    End Class

    ''' <summary>Shown as its text with the tags taken out.</summary>
    Public Class HtmlTextBox
        Inherits TextItemBase
    End Class

    ''' <summary>Value is an Image, image bytes, or an expression giving either.</summary>
    Public Class PictureBox
        Inherits ReportItem
        Public Property Value As Object
        Public Property Sizing As ImageSizeMode = ImageSizeMode.Normal
        Public Property MimeType As String = ""
    End Class

    Public Class CheckBox
        Inherits ReportItem
        Public Property Value As Object
        Public Property Text As String = ""
        Public Property TrueValue As Object
        Public Property FalseValue As Object
    End Class

    Public Class Barcode
        Inherits ReportItem

        Public Enum SymbologyType
            Code128
            Code128A
            Code128B
        End Enum

        Public Property Value As String = ""
        Public Property Symbology As SymbologyType = SymbologyType.Code128
        Public Property Encoder As Object
    End Class

    Public Class Shape
        Inherits ReportItem
        Public Property ShapeType As Drawing.Shapes.LineShape
        Public Property Stretch As Boolean
    End Class

    Public Class Panel
        Inherits ReportItem
    End Class

    ''' <summary>Marks a line drawn across sections; kept, not drawn.</summary>
    Public Class CrossSectionItem
        Inherits ReportItem
    End Class

    Public Class Table
        Inherits ReportItem
        Public ReadOnly Property Body As New TableBody
        Public ReadOnly Property ColumnGroups As New TableGroupCollection
        Public ReadOnly Property RowGroups As New TableGroupCollection
        Public Property DataSource As Object
        ''' <summary>
        ''' Neither this flag nor the next one is read when this stub lays out pages, so a table's
        ''' header rows are placed only once. In Telerik, the headers repeat on each page the table
        ''' runs onto.
        ''' </summary>
        Public Property ColumnHeadersPrintOnEveryPage As Boolean
        Public Property RowHeadersPrintOnEveryPage As Boolean
    End Class

    Public Class TableBody
        Friend ReadOnly Cells As New Dictionary(Of Integer, ReportItemBase)
        Public ReadOnly Property Columns As New TableBodyColumnCollection
        Public ReadOnly Property Rows As New TableBodyRowCollection
        Public Sub SetCellContent(rowIndex As Integer, columnIndex As Integer, item As ReportItemBase)
            Cells(rowIndex * 1000 + columnIndex) = item
        End Sub
        Friend Function Cell(row As Integer, col As Integer) As ReportItemBase
            Dim i As ReportItemBase = Nothing
            Cells.TryGetValue(row * 1000 + col, i)
            Return i
        End Function
    End Class

    Public Class TableBodyColumn
        Public Sub New(width As Unit)
            Me.Width = width
        End Sub
        Public Property Width As Unit
    End Class

    Public Class TableBodyRow
        Public Sub New(height As Unit)
            Me.Height = height
        End Sub
        Public Property Height As Unit
    End Class

    Public Class TableBodyColumnCollection
        Inherits List(Of TableBodyColumn)
    End Class

    Public Class TableBodyRowCollection
        Inherits List(Of TableBodyRow)
    End Class

    ''' <summary>A row or column group of a table: header item, groupings (Nothing = one per data row), child groups.</summary>
    Public Class TableGroup
        Public Property Name As String = ""
        Public Property ReportItem As ReportItemBase
        Public ReadOnly Property Groupings As New GroupingCollection
        Public ReadOnly Property ChildGroups As New TableGroupCollection
    End Class

    Public Class TableGroupCollection
        Inherits List(Of TableGroup)
    End Class

End Namespace

Namespace Telerik.Reporting.Barcodes
    Public Class Code128Encoder
    End Class
End Namespace
