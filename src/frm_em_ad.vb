' Holds the controls of an XtraForm-based form as fields of a partial class, plus one integer
' counter. Every control field is declared WithEvents, so a method with a Handles clause naming
' one is attached when the field is assigned and detached when it is replaced. Because the fields
' are Friend, any code in the assembly that replaces one also moves that event wiring.
Imports System.Data.SqlClient
Imports System.Net.Http
Imports Newtonsoft.Json
Imports DirectShowLib

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm_em_ad
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer

    Friend WithEvents DataGridView3 As DataGridView
    ''' <summary>
    ''' btn_Save is also a CheckButton, so each click toggles its Checked state as well as raising
    ''' Click.
    ''' </summary>
    Friend WithEvents btn_Save As DevExpress.XtraEditors.CheckButton
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' TextBox.Text is never Nothing, so an empty bank or book box yields an empty string; checks
    ''' on these fields must test length, not Nothing.
    ''' </summary>
    Friend WithEvents Txt_Bank_Name As TextBox
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Book_Number As TextBox
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Book_Name As TextBox
    Friend WithEvents Combo_category_Division As ComboBox
    ''' <summary>
    ''' Button columns raise no Click of their own; a press on one of their cells reaches code only
    ''' through the owning DataGridView's CellContentClick or CellClick, with the column index
    ''' telling which button was pressed.
    ''' </summary>
    Friend WithEvents Column12 As DataGridViewButtonColumn
    Friend WithEvents Column3 As DataGridViewButtonColumn
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents Column6 As DataGridViewTextBoxColumn
    Friend WithEvents Column13 As DataGridViewTextBoxColumn
    Friend WithEvents Column7 As DataGridViewTextBoxColumn
    Friend WithEvents Column4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewButtonColumn2 As DataGridViewButtonColumn
    Friend WithEvents Column8 As DataGridViewButtonColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_remark As TextBox
    ''' <summary>
    ''' A ComboBox with nothing chosen has SelectedIndex -1 and SelectedItem Nothing, so code
    ''' reading Combo_status or Combo_category_Division must handle that case.
    ''' </summary>
    Friend WithEvents Combo_status As ComboBox
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl26 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextBox7 As TextBox
    Friend WithEvents TextBox6 As TextBox
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl28 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ComboBox3 As ComboBox
    ''' <summary>
    ''' Like btn_Save, these picture buttons are CheckButtons, so every click flips Checked; after
    ''' the first, third and later odd clicks each stays drawn as pressed.
    ''' </summary>
    Friend WithEvents btn_Selec_Pic As DevExpress.XtraEditors.CheckButton
    Friend WithEvents ComboBox2 As ComboBox
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents btn_Sen_Pic As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btn_Del_Pic As DevExpress.XtraEditors.CheckButton
    ''' <summary>
    ''' ShowDialog returns a DialogResult, and FileName should be read only when it is OK, because a
    ''' cancelled dialog keeps its earlier FileName.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    ''' <summary>
    ''' Despite the Btn prefix, this is a ToolStripMenuItem. Its Click comes from the menu item, not
    ''' from a button on the form.
    ''' </summary>
    Friend WithEvents Btn_Open_Smart_Card As ToolStripMenuItem
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents DataGridViewButtonColumn1 As DataGridViewButtonColumn
    Friend WithEvents Column5 As DataGridViewButtonColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' LabelControl.Text is a string, so an id shown in lbl_category_id must be parsed before
    ''' numeric use.
    ''' </summary>
    Friend WithEvents lbl_category_id As DevExpress.XtraEditors.LabelControl

    ''' <summary>
    ''' Dim at class level makes this field Private. Each new form instance starts it at 0, and it
    ''' is not shared between instances.
    ''' </summary>
    Dim Maxid As Integer
End Class
