Partial Class frmPipeRoll
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents Lbl_Title As Label
    Friend WithEvents Group_pipe_production_input As DevExpress.XtraEditors.GroupControl
    Friend WithEvents DataGridView1_pipe_production_input As DataGridView

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl_ProductionSummary As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents txt_input_qty_total As TextBox
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_input_weight_actual_total As TextBox
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_input_weight_std_total As TextBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents txt_output_joints_qty_total As TextBox
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_output_product_qty_total As TextBox
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_output_defective_qty_total As TextBox
    Friend WithEvents txt_weight_difference As TextBox
    Friend WithEvents txt_output_broken_qty_total As TextBox
    Friend WithEvents txt_output_product_weight_total As TextBox
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_remark As TextBox
    Friend WithEvents btn_confirm As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Group_pipe_production_output As DevExpress.XtraEditors.GroupControl
    Friend WithEvents DataGridView2_pipe_production_output As DataGridView
    Friend WithEvents ContextMenuStrip1_production_input As ContextMenuStrip
    Friend WithEvents btn_ad_item_input As ToolStripMenuItem
    Friend WithEvents btn_delete_item_input As ToolStripMenuItem
    Friend WithEvents ContextMenuStrip2_production_output As ContextMenuStrip
    Friend WithEvents btn_ad_item_output As ToolStripMenuItem
    Friend WithEvents btn_delete_item_output As ToolStripMenuItem
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupBox5 As GroupBox


    Friend WithEvents combo_order_source As ComboBox
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbl_customer_order_number As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_customer_name As TextBox
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_production_number As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Combo_mold_id As ComboBox
    Friend WithEvents txt_customer_order_number As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_machine_id As ComboBox
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_operator_name As TextBox
    Friend WithEvents Combo_production_status As ComboBox
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
End Class
