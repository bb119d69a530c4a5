' Designer half of an XtraForm that declares its controls and two context menus as WithEvents
' fields, frees the designer container on disposal, and builds the controls in the constructor
' before any field is read. Three plain fields hold per-form values shared with the rest of the
' class.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Storage_Panal
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only managed disposal releases the container, and it stays Nothing when no designer
        ' component required one.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on every path, so the form's own handle and controls are released
        ' too.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ColumnHeader6 As ColumnHeader
    Friend WithEvents Txt_PST1 As ComboBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_PST2 As ComboBox
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Btn_Setting As DevExpress.XtraEditors.CheckButton
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents Btn_Open_Adstore As ToolStripMenuItem
    Friend WithEvents Btn_Open_Setting_But As ToolStripMenuItem
    Friend WithEvents ContextMenuStrip2 As ContextMenuStrip
    Friend WithEvents Btn_Open_Prd_in_Store As ToolStripMenuItem
    Friend WithEvents Btn_Hist_RCV As ToolStripMenuItem
    Friend WithEvents Btn_Hist_Cut As ToolStripMenuItem
    Friend WithEvents RadioButton2_Top_Dow As RadioButton
    Friend WithEvents RadioButton1_Left_Ligth As RadioButton
    Friend WithEvents RadioButton3_BottomUp As RadioButton
    Friend WithEvents Txt_PST3_Zone As ComboBox
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Radio1_BoxCodeName As RadioButton
    Friend WithEvents Radio1_BoxPrdName As RadioButton

    ''' <summary>
    ''' Starts at zero, while P_LT_ID and PST7_Name below start as Nothing until the class assigns
    ''' them.
    ''' </summary>
    Dim Count_To As Integer = 0
    Dim P_LT_ID As String
    Dim PST7_Name As String

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
