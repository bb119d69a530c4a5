' Declares the controls of a Telerik report as fields: text boxes and panels, plus a single table.
' Inheriting Telerik.Reporting.Report gives the class its sections, rendering and data binding,
' while these declarations add only typed references and no logic. Every field starts as Nothing,
' so code that reads a control before it is assigned gets a NullReferenceException.
Partial Public Class Print_preview_Roll
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Unlike the controls, this field is Private and has no WithEvents. Other classes in the
    ''' assembly cannot reach it, and no Handles clause can bind to it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Friend WithEvents lets any code in the assembly reach each control and lets a Handles clause
    ''' attach to its events. Assigning a new object to such a field moves those handlers from the
    ''' old control to the new one.
    ''' </summary>
    Friend WithEvents TextBox65 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' A panel groups the text boxes placed inside it so they move together. The order of these
    ''' declarations does not set nesting or position, because that comes from how items are added
    ''' to one another.
    ''' </summary>
    Friend WithEvents Panel11 As Telerik.Reporting.Panel
    Friend WithEvents Panel9 As Telerik.Reporting.Panel
    Friend WithEvents TextBox49 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox53 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox56 As Telerik.Reporting.TextBox
    Friend WithEvents Panel10 As Telerik.Reporting.Panel
    Friend WithEvents TextBox57 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox58 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox59 As Telerik.Reporting.TextBox
    Friend WithEvents Panel15 As Telerik.Reporting.Panel
    Friend WithEvents TextBox47 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox48 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox66 As Telerik.Reporting.TextBox
    Friend WithEvents Panel16 As Telerik.Reporting.Panel
    Friend WithEvents TextBox46 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox67 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Table5 is the only Table among the fields. Unlike a text box, it holds its own rows, columns
    ''' and cells.
    ''' </summary>
    Friend WithEvents Table5 As Telerik.Reporting.Table
    Friend WithEvents Panel17 As Telerik.Reporting.Panel
    Friend WithEvents TextBox68 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox69 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox70 As Telerik.Reporting.TextBox
    Friend WithEvents Panel18 As Telerik.Reporting.Panel
    Friend WithEvents TextBox71 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox73 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox74 As Telerik.Reporting.TextBox
    Friend WithEvents Panel19 As Telerik.Reporting.Panel
    Friend WithEvents TextBox75 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox76 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox77 As Telerik.Reporting.TextBox
    Friend WithEvents Panel20 As Telerik.Reporting.Panel
    Friend WithEvents Panel21 As Telerik.Reporting.Panel
    Friend WithEvents TextBox78 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox79 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox80 As Telerik.Reporting.TextBox
    Friend WithEvents Panel22 As Telerik.Reporting.Panel
    Friend WithEvents TextBox81 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox82 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox83 As Telerik.Reporting.TextBox
    Friend WithEvents Panel23 As Telerik.Reporting.Panel
    Friend WithEvents Panel24 As Telerik.Reporting.Panel
    Friend WithEvents TextBox84 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox85 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox86 As Telerik.Reporting.TextBox
    Friend WithEvents Panel25 As Telerik.Reporting.Panel
    Friend WithEvents TextBox87 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox88 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox89 As Telerik.Reporting.TextBox
    Friend WithEvents Panel26 As Telerik.Reporting.Panel
    Friend WithEvents TextBox90 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox91 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox92 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox93 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox94 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox95 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox96 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox97 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox98 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The numbering jumps, from Panel26 to Panel37 and from TextBox98 to TextBox129, so the
    ''' numbers do not count how many controls exist.
    ''' </summary>
    Friend WithEvents Panel37 As Telerik.Reporting.Panel
    Friend WithEvents TextBox129 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox130 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox131 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' txt_remark is the one field with a descriptive name instead of a number. Renaming any field
    ''' means updating every reference and Handles clause that names it, since they bind by name.
    ''' </summary>
    Friend WithEvents txt_remark As Telerik.Reporting.TextBox
End Class
