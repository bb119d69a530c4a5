<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_target_Chat
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.lblChatWith = New DevExpress.XtraEditors.LabelControl()
        Me.txtMessage = New DevExpress.XtraEditors.MemoEdit()
        Me.btnSend = New DevExpress.XtraEditors.SimpleButton()
        Me.tmrRefresh = New System.Windows.Forms.Timer(Me.components)
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lbl_tg_id = New System.Windows.Forms.Label()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.FlowLayoutPanel2_message = New System.Windows.Forms.FlowLayoutPanel()
        Me.SplitterControl2 = New DevExpress.XtraEditors.SplitterControl()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lbl_chatWithUser = New System.Windows.Forms.Label()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.SplitterControl1 = New DevExpress.XtraEditors.SplitterControl()
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.SearchControl1 = New DevExpress.XtraEditors.SearchControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.txtMessage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.SearchControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblChatWith
        '
        Me.lblChatWith.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChatWith.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblChatWith.Appearance.Options.UseFont = True
        Me.lblChatWith.Appearance.Options.UseForeColor = True
        Me.lblChatWith.Location = New System.Drawing.Point(24, 7)
        Me.lblChatWith.Name = "lblChatWith"
        Me.lblChatWith.Size = New System.Drawing.Size(74, 16)
        Me.lblChatWith.TabIndex = 0
        Me.lblChatWith.Text = "lblChatWith"
        '
        'txtMessage
        '
        Me.txtMessage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtMessage.Location = New System.Drawing.Point(2, 2)
        Me.txtMessage.Name = "txtMessage"
        Me.txtMessage.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMessage.Properties.Appearance.Options.UseFont = True
        Me.txtMessage.Size = New System.Drawing.Size(448, 82)
        Me.txtMessage.TabIndex = 0
        '
        'btnSend
        '
        Me.btnSend.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btnSend.Appearance.Options.UseForeColor = True
        Me.btnSend.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSend.ImageOptions.Image = My.Resources.previouscomment_32x32
        Me.btnSend.Location = New System.Drawing.Point(3, 3)
        Me.btnSend.Name = "btnSend"
        Me.btnSend.Size = New System.Drawing.Size(118, 35)
        Me.btnSend.TabIndex = 2
        Me.btnSend.Text = "ส่งข้อความ"
        '
        'tmrRefresh
        '
        Me.tmrRefresh.Interval = 1000
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.FlowLayoutPanel1)
        Me.PanelControl1.Controls.Add(Me.Panel2)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(318, 773)
        Me.PanelControl1.TabIndex = 4
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoScroll = True
        Me.FlowLayoutPanel1.AutoSize = True
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(2, 37)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(314, 734)
        Me.FlowLayoutPanel1.TabIndex = 3
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.LabelControl1)
        Me.Panel2.Controls.Add(Me.SearchControl1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(2, 2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(314, 35)
        Me.Panel2.TabIndex = 0
        '
        'lbl_tg_id
        '
        Me.lbl_tg_id.AutoSize = True
        Me.lbl_tg_id.Location = New System.Drawing.Point(501, 7)
        Me.lbl_tg_id.Name = "lbl_tg_id"
        Me.lbl_tg_id.Size = New System.Drawing.Size(56, 16)
        Me.lbl_tg_id.TabIndex = 4
        Me.lbl_tg_id.Text = "lbl_tg_id"
        Me.lbl_tg_id.Visible = False
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.FlowLayoutPanel2_message)
        Me.PanelControl2.Controls.Add(Me.SplitterControl2)
        Me.PanelControl2.Controls.Add(Me.Panel1)
        Me.PanelControl2.Controls.Add(Me.PanelControl3)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(318, 0)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(580, 773)
        Me.PanelControl2.TabIndex = 5
        '
        'FlowLayoutPanel2_message
        '
        Me.FlowLayoutPanel2_message.AutoScroll = True
        Me.FlowLayoutPanel2_message.AutoSize = True
        Me.FlowLayoutPanel2_message.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel2_message.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel2_message.Location = New System.Drawing.Point(2, 37)
        Me.FlowLayoutPanel2_message.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.FlowLayoutPanel2_message.Name = "FlowLayoutPanel2_message"
        Me.FlowLayoutPanel2_message.Padding = New System.Windows.Forms.Padding(10)
        Me.FlowLayoutPanel2_message.Size = New System.Drawing.Size(576, 642)
        Me.FlowLayoutPanel2_message.TabIndex = 9
        '
        'SplitterControl2
        '
        Me.SplitterControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SplitterControl2.Location = New System.Drawing.Point(2, 679)
        Me.SplitterControl2.Name = "SplitterControl2"
        Me.SplitterControl2.Size = New System.Drawing.Size(576, 6)
        Me.SplitterControl2.TabIndex = 10
        Me.SplitterControl2.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.lblChatWith)
        Me.Panel1.Controls.Add(Me.lbl_tg_id)
        Me.Panel1.Controls.Add(Me.lbl_chatWithUser)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(2, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(576, 35)
        Me.Panel1.TabIndex = 7
        '
        'lbl_chatWithUser
        '
        Me.lbl_chatWithUser.AutoSize = True
        Me.lbl_chatWithUser.Location = New System.Drawing.Point(4, 7)
        Me.lbl_chatWithUser.Name = "lbl_chatWithUser"
        Me.lbl_chatWithUser.Size = New System.Drawing.Size(84, 16)
        Me.lbl_chatWithUser.TabIndex = 6
        Me.lbl_chatWithUser.Text = "chatWithUser"
        Me.lbl_chatWithUser.Visible = False
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.txtMessage)
        Me.PanelControl3.Controls.Add(Me.TableLayoutPanel1)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl3.Location = New System.Drawing.Point(2, 685)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(576, 86)
        Me.PanelControl3.TabIndex = 6
        '
        'SplitterControl1
        '
        Me.SplitterControl1.Location = New System.Drawing.Point(318, 0)
        Me.SplitterControl1.Name = "SplitterControl1"
        Me.SplitterControl1.Size = New System.Drawing.Size(6, 773)
        Me.SplitterControl1.TabIndex = 7
        Me.SplitterControl1.TabStop = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.btnSend, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(450, 2)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(124, 82)
        Me.TableLayoutPanel1.TabIndex = 3
        '
        'SearchControl1
        '
        Me.SearchControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SearchControl1.Location = New System.Drawing.Point(52, 5)
        Me.SearchControl1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.SearchControl1.Name = "SearchControl1"
        Me.SearchControl1.Properties.Appearance.BackColor = System.Drawing.SystemColors.Info
        Me.SearchControl1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchControl1.Properties.Appearance.Options.UseBackColor = True
        Me.SearchControl1.Properties.Appearance.Options.UseFont = True
        Me.SearchControl1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Repository.ClearButton(), New DevExpress.XtraEditors.Repository.SearchButton()})
        Me.SearchControl1.Size = New System.Drawing.Size(248, 24)
        Me.SearchControl1.TabIndex = 246
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(10, 8)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(30, 16)
        Me.LabelControl1.TabIndex = 7
        Me.LabelControl1.Text = "ค้นหา"
        '
        'frm_target_Chat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(898, 773)
        Me.Controls.Add(Me.SplitterControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "frm_target_Chat"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frm_target_Chat"
        CType(Me.txtMessage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.SearchControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblChatWith As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtMessage As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents btnSend As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tmrRefresh As Timer
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SplitterControl1 As DevExpress.XtraEditors.SplitterControl
    Friend WithEvents Panel1 As Panel
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents lbl_tg_id As Label
    Friend WithEvents lbl_chatWithUser As Label
    Friend WithEvents ToolTipController1 As DevExpress.Utils.ToolTipController
    Friend WithEvents FlowLayoutPanel2_message As FlowLayoutPanel
    Friend WithEvents SplitterControl2 As DevExpress.XtraEditors.SplitterControl
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SearchControl1 As DevExpress.XtraEditors.SearchControl
End Class
