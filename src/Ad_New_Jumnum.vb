' Declares part of the Ad_New_Jumnum DevExpress form: designer-managed labels, a combo box, list
' column headers, a remark text box and a few form-level state fields.
Imports DevExpress.XtraSplashScreen
Imports System.Drawing.Imaging
Imports Telerik.Reporting
Imports Telerik.Reporting.Processing
Imports ElvoVio._0._0.Form
Imports Newtonsoft.Json
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Ad_New_Jumnum
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets handlers in this class attach to these controls through Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents LabelControl26 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Type_pay As ComboBox
    Friend WithEvents LabelControl28 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ColumnHeader20 As ColumnHeader
    Friend WithEvents ColumnHeader21 As ColumnHeader
    Friend WithEvents Txt_Prd_Remark As System.Windows.Forms.TextBox

#Region "Declare"

    ''' <summary>
    ''' Until assigned, storedContract starts as False and the Chk strings as Nothing.
    ''' </summary>
    Dim storedContract As Boolean
    Dim Chk_4 As String
    Dim Chk_5 As String
    Dim chk_11 As String

#End Region

End Class
