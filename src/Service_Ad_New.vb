' Declares the fields of a partial DevExpress XtraForm: two print documents with a preview and
' print dialog, a combo box, a text box, the columns of a grid (one button column and seven text
' columns), two string fields and a Boolean flag.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Controls
Imports Newtonsoft.Json
Imports System.Drawing.Imaging
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Service_Ad_New
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these are declared WithEvents, methods of this class can handle their events through
    ''' Handles clauses.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PrintDocument2 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Txt_Cost_Not_permiss As System.Windows.Forms.TextBox
    Friend WithEvents ColumnMenu As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents ColumnTypeList As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPrdID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnDetailList As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnQty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnCost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnTotalPrice As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' At class level, Dim makes these private fields, and each starts as Nothing until assigned.
    ''' </summary>
    Dim CHK_3 As String
    Dim CHK_5 As String
    ''' <summary>
    ''' Starts as False until code in the class sets it.
    ''' </summary>
    Private isSyncingServiceItems As Boolean
End Class
