' Declares part of a DevExpress XtraForm as a partial class, holding label, grid column and menu
' item fields marked WithEvents so that Handles clauses can attach event handlers to them.
Imports System.Data.OleDb
Imports System.Net.Http
Imports DevExpress.XtraEditors
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_user_create
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn4 As DataGridViewCheckBoxColumn
    Friend WithEvents btn_check_colorBlack As ToolStripMenuItem
    Friend WithEvents btn_check_colorRed As ToolStripMenuItem
    Friend WithEvents btn_check_All As ToolStripMenuItem

    ''' <summary>
    ''' Dim at class level makes this field Private to the form, and it stays Nothing until some
    ''' code assigns it.
    ''' </summary>
    Dim permiss_code As String
End Class
