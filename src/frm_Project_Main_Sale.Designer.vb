<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Project_Main_Sale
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
        Me.Lbl_PJ_Name = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_Open_Num_instalment = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Purchase_agreement = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Pu_Create = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Pu_Print = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Pu_Edit = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Pu_Delete = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Reservation = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Re_Create = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Re_Print = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Re_Edit = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Re_Delete = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Sale = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Sale_Create = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Sale_Delete = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.RadioButton3_BottomUp = New System.Windows.Forms.RadioButton()
        Me.RadioButton2_Top_Dow = New System.Windows.Forms.RadioButton()
        Me.RadioButton1_Left_Ligth = New System.Windows.Forms.RadioButton()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.GroupControl_Home = New DevExpress.XtraEditors.GroupControl()
        Me.Btn_Search_Project = New DevExpress.XtraEditors.CheckButton()
        Me.Txt_Search_Project = New System.Windows.Forms.TextBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Lbl_PJ_ID = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.Lbl_Title = New System.Windows.Forms.Label()
        Me.SplitterControl1 = New DevExpress.XtraEditors.SplitterControl()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.GroupControl_Home, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl_Home.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Lbl_PJ_Name
        '
        Me.Lbl_PJ_Name.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lbl_PJ_Name.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_PJ_Name.Appearance.ForeColor = System.Drawing.Color.White
        Me.Lbl_PJ_Name.Appearance.Options.UseBackColor = True
        Me.Lbl_PJ_Name.Appearance.Options.UseFont = True
        Me.Lbl_PJ_Name.Appearance.Options.UseForeColor = True
        Me.Lbl_PJ_Name.Location = New System.Drawing.Point(363, 4)
        Me.Lbl_PJ_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_PJ_Name.Name = "Lbl_PJ_Name"
        Me.Lbl_PJ_Name.Size = New System.Drawing.Size(5, 16)
        Me.Lbl_PJ_Name.TabIndex = 239
        Me.Lbl_PJ_Name.Text = "-"
        '
        'Btn_Open_Num_instalment
        '
        Me.Btn_Open_Num_instalment.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold)
        Me.Btn_Open_Num_instalment.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_Open_Num_instalment.Image = My.Resources.Resources.issue_32x32
        Me.Btn_Open_Num_instalment.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Open_Num_instalment.Name = "Btn_Open_Num_instalment"
        Me.Btn_Open_Num_instalment.Size = New System.Drawing.Size(269, 38)
        Me.Btn_Open_Num_instalment.Text = "3. รับชำระเงินผ่อนดาวน์"
        '
        'Btn_Purchase_agreement
        '
        Me.Btn_Purchase_agreement.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Pu_Create, Me.Btn_Pu_Print, Me.Btn_Pu_Edit, Me.Btn_Pu_Delete})
        Me.Btn_Purchase_agreement.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold)
        Me.Btn_Purchase_agreement.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Purchase_agreement.Image = My.Resources.Resources.edit_32x32
        Me.Btn_Purchase_agreement.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Purchase_agreement.Name = "Btn_Purchase_agreement"
        Me.Btn_Purchase_agreement.Size = New System.Drawing.Size(269, 38)
        Me.Btn_Purchase_agreement.Text = "2. ทำสัญญา ซื้อขาย"
        '
        'Btn_Pu_Create
        '
        Me.Btn_Pu_Create.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Pu_Create.Image = My.Resources.Resources.next_32x32
        Me.Btn_Pu_Create.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Pu_Create.Name = "Btn_Pu_Create"
        Me.Btn_Pu_Create.Size = New System.Drawing.Size(314, 38)
        Me.Btn_Pu_Create.Text = "2.1 เปิดใบสัญญา ซื้อขาย"
        '
        'Btn_Pu_Print
        '
        Me.Btn_Pu_Print.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Pu_Print.Image = My.Resources.Resources.next_32x32
        Me.Btn_Pu_Print.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Pu_Print.Name = "Btn_Pu_Print"
        Me.Btn_Pu_Print.Size = New System.Drawing.Size(314, 38)
        Me.Btn_Pu_Print.Text = "2.2 พิมพ์ใบสัญญา ซื้อขาย"
        '
        'Btn_Pu_Edit
        '
        Me.Btn_Pu_Edit.ForeColor = System.Drawing.Color.Red
        Me.Btn_Pu_Edit.Image = My.Resources.Resources.next_32x32
        Me.Btn_Pu_Edit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Pu_Edit.Name = "Btn_Pu_Edit"
        Me.Btn_Pu_Edit.Size = New System.Drawing.Size(314, 38)
        Me.Btn_Pu_Edit.Text = "2.3 แก้ไขใบสัญญา ซื้อขาย"
        '
        'Btn_Pu_Delete
        '
        Me.Btn_Pu_Delete.ForeColor = System.Drawing.Color.Red
        Me.Btn_Pu_Delete.Image = My.Resources.Resources.next_32x32
        Me.Btn_Pu_Delete.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Pu_Delete.Name = "Btn_Pu_Delete"
        Me.Btn_Pu_Delete.Size = New System.Drawing.Size(314, 38)
        Me.Btn_Pu_Delete.Text = "2.4 ลบ/ยกเลิกสัญญา ซื้อขาย"
        '
        'Btn_Reservation
        '
        Me.Btn_Reservation.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Re_Create, Me.Btn_Re_Print, Me.Btn_Re_Edit, Me.Btn_Re_Delete})
        Me.Btn_Reservation.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold)
        Me.Btn_Reservation.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Reservation.Image = My.Resources.Resources.boresume_32x32
        Me.Btn_Reservation.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Reservation.Name = "Btn_Reservation"
        Me.Btn_Reservation.Size = New System.Drawing.Size(269, 38)
        Me.Btn_Reservation.Text = "1. การจองบ้าน"
        '
        'Btn_Re_Create
        '
        Me.Btn_Re_Create.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Re_Create.Image = My.Resources.Resources.next_32x32
        Me.Btn_Re_Create.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Re_Create.Name = "Btn_Re_Create"
        Me.Btn_Re_Create.Size = New System.Drawing.Size(285, 38)
        Me.Btn_Re_Create.Text = "1.1 เปิดใบจองบ้าน"
        '
        'Btn_Re_Print
        '
        Me.Btn_Re_Print.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Re_Print.Image = My.Resources.Resources.next_32x32
        Me.Btn_Re_Print.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Re_Print.Name = "Btn_Re_Print"
        Me.Btn_Re_Print.Size = New System.Drawing.Size(285, 38)
        Me.Btn_Re_Print.Text = "1.2 พิมพ์ใบจองบ้าน"
        '
        'Btn_Re_Edit
        '
        Me.Btn_Re_Edit.ForeColor = System.Drawing.Color.Red
        Me.Btn_Re_Edit.Image = My.Resources.Resources.next_32x32
        Me.Btn_Re_Edit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Re_Edit.Name = "Btn_Re_Edit"
        Me.Btn_Re_Edit.Size = New System.Drawing.Size(285, 38)
        Me.Btn_Re_Edit.Text = "1.3 แก้ไขใบจองบ้าน"
        '
        'Btn_Re_Delete
        '
        Me.Btn_Re_Delete.ForeColor = System.Drawing.Color.Red
        Me.Btn_Re_Delete.Image = My.Resources.Resources.next_32x32
        Me.Btn_Re_Delete.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Re_Delete.Name = "Btn_Re_Delete"
        Me.Btn_Re_Delete.Size = New System.Drawing.Size(285, 38)
        Me.Btn_Re_Delete.Text = "1.4 ลบ/ยกเลิกใบจองบ้าน"
        '
        'Btn_Sale
        '
        Me.Btn_Sale.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Sale_Create, Me.Btn_Sale_Delete})
        Me.Btn_Sale.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold)
        Me.Btn_Sale.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_Sale.Image = My.Resources.Resources.Sale1_32
        Me.Btn_Sale.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Sale.Name = "Btn_Sale"
        Me.Btn_Sale.Size = New System.Drawing.Size(269, 38)
        Me.Btn_Sale.Text = "4. ปิดการขายบ้าน"
        '
        'Btn_Sale_Create
        '
        Me.Btn_Sale_Create.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Sale_Create.Image = My.Resources.Resources.next_32x32
        Me.Btn_Sale_Create.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Sale_Create.Name = "Btn_Sale_Create"
        Me.Btn_Sale_Create.Size = New System.Drawing.Size(285, 38)
        Me.Btn_Sale_Create.Text = "4.1 เปิดใบขายบ้าน"
        '
        'Btn_Sale_Delete
        '
        Me.Btn_Sale_Delete.ForeColor = System.Drawing.Color.Red
        Me.Btn_Sale_Delete.Image = My.Resources.Resources.next_32x32
        Me.Btn_Sale_Delete.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Sale_Delete.Name = "Btn_Sale_Delete"
        Me.Btn_Sale_Delete.Size = New System.Drawing.Size(285, 38)
        Me.Btn_Sale_Delete.Text = "4.2 ลบ/ยกเลิกใบขายบ้าน"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Reservation, Me.Btn_Purchase_agreement, Me.Btn_Open_Num_instalment, Me.Btn_Sale})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(270, 156)
        '
        'RadioButton3_BottomUp
        '
        Me.RadioButton3_BottomUp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadioButton3_BottomUp.AutoSize = True
        Me.RadioButton3_BottomUp.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton3_BottomUp.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3_BottomUp.ForeColor = System.Drawing.Color.Navy
        Me.RadioButton3_BottomUp.Location = New System.Drawing.Point(660, 2)
        Me.RadioButton3_BottomUp.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton3_BottomUp.Name = "RadioButton3_BottomUp"
        Me.RadioButton3_BottomUp.Size = New System.Drawing.Size(108, 21)
        Me.RadioButton3_BottomUp.TabIndex = 253
        Me.RadioButton3_BottomUp.Text = "เรียง(ล่าง-บน)"
        Me.RadioButton3_BottomUp.UseVisualStyleBackColor = False
        '
        'RadioButton2_Top_Dow
        '
        Me.RadioButton2_Top_Dow.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadioButton2_Top_Dow.AutoSize = True
        Me.RadioButton2_Top_Dow.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton2_Top_Dow.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2_Top_Dow.ForeColor = System.Drawing.Color.Navy
        Me.RadioButton2_Top_Dow.Location = New System.Drawing.Point(506, 2)
        Me.RadioButton2_Top_Dow.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton2_Top_Dow.Name = "RadioButton2_Top_Dow"
        Me.RadioButton2_Top_Dow.Size = New System.Drawing.Size(108, 21)
        Me.RadioButton2_Top_Dow.TabIndex = 252
        Me.RadioButton2_Top_Dow.Text = "เรียง(บน-ล่าง)"
        Me.RadioButton2_Top_Dow.UseVisualStyleBackColor = False
        '
        'RadioButton1_Left_Ligth
        '
        Me.RadioButton1_Left_Ligth.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadioButton1_Left_Ligth.AutoSize = True
        Me.RadioButton1_Left_Ligth.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton1_Left_Ligth.Checked = True
        Me.RadioButton1_Left_Ligth.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1_Left_Ligth.ForeColor = System.Drawing.Color.Navy
        Me.RadioButton1_Left_Ligth.Location = New System.Drawing.Point(345, 2)
        Me.RadioButton1_Left_Ligth.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RadioButton1_Left_Ligth.Name = "RadioButton1_Left_Ligth"
        Me.RadioButton1_Left_Ligth.Size = New System.Drawing.Size(115, 21)
        Me.RadioButton1_Left_Ligth.TabIndex = 251
        Me.RadioButton1_Left_Ligth.TabStop = True
        Me.RadioButton1_Left_Ligth.Text = "เรียง(ซ้าย-ขวา)"
        Me.RadioButton1_Left_Ligth.UseVisualStyleBackColor = False
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.AutoScroll = True
        Me.FlowLayoutPanel2.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(2, 24)
        Me.FlowLayoutPanel2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(776, 572)
        Me.FlowLayoutPanel2.TabIndex = 3
        '
        'GroupControl_Home
        '
        Me.GroupControl_Home.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl_Home.AppearanceCaption.Options.UseFont = True
        Me.GroupControl_Home.Controls.Add(Me.RadioButton3_BottomUp)
        Me.GroupControl_Home.Controls.Add(Me.RadioButton2_Top_Dow)
        Me.GroupControl_Home.Controls.Add(Me.RadioButton1_Left_Ligth)
        Me.GroupControl_Home.Controls.Add(Me.FlowLayoutPanel2)
        Me.GroupControl_Home.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl_Home.Location = New System.Drawing.Point(473, 25)
        Me.GroupControl_Home.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupControl_Home.Name = "GroupControl_Home"
        Me.GroupControl_Home.Size = New System.Drawing.Size(780, 598)
        Me.GroupControl_Home.TabIndex = 237
        Me.GroupControl_Home.Text = " จุดก่อสร้างหรือตัวบ้าน"
        '
        'Btn_Search_Project
        '
        Me.Btn_Search_Project.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Search_Project.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Search_Project.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Search_Project.Appearance.Options.UseFont = True
        Me.Btn_Search_Project.Appearance.Options.UseForeColor = True
        Me.Btn_Search_Project.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Search_Project.ImageOptions.Image = My.Resources.Resources.refresh_16x16
        Me.Btn_Search_Project.Location = New System.Drawing.Point(400, 28)
        Me.Btn_Search_Project.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Search_Project.Name = "Btn_Search_Project"
        Me.Btn_Search_Project.Size = New System.Drawing.Size(64, 27)
        Me.Btn_Search_Project.TabIndex = 231
        Me.Btn_Search_Project.Text = "ค้นหา"
        '
        'Txt_Search_Project
        '
        Me.Txt_Search_Project.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Search_Project.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Search_Project.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Search_Project.Location = New System.Drawing.Point(83, 28)
        Me.Txt_Search_Project.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Search_Project.Name = "Txt_Search_Project"
        Me.Txt_Search_Project.Size = New System.Drawing.Size(311, 27)
        Me.Txt_Search_Project.TabIndex = 9
        Me.Txt_Search_Project.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(10, 34)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(71, 16)
        Me.LabelControl1.TabIndex = 10
        Me.LabelControl1.Text = "ชื่อโครงการ :"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoScroll = True
        Me.FlowLayoutPanel1.AutoSize = True
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(2, 61)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(469, 535)
        Me.FlowLayoutPanel1.TabIndex = 2
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.Btn_Search_Project)
        Me.GroupControl1.Controls.Add(Me.Txt_Search_Project)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(469, 59)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "ค้นหาโครงการ"
        '
        'Lbl_PJ_ID
        '
        Me.Lbl_PJ_ID.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lbl_PJ_ID.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_PJ_ID.Appearance.ForeColor = System.Drawing.Color.White
        Me.Lbl_PJ_ID.Appearance.Options.UseBackColor = True
        Me.Lbl_PJ_ID.Appearance.Options.UseFont = True
        Me.Lbl_PJ_ID.Appearance.Options.UseForeColor = True
        Me.Lbl_PJ_ID.Location = New System.Drawing.Point(217, 4)
        Me.Lbl_PJ_ID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_PJ_ID.Name = "Lbl_PJ_ID"
        Me.Lbl_PJ_ID.Size = New System.Drawing.Size(5, 16)
        Me.Lbl_PJ_ID.TabIndex = 238
        Me.Lbl_PJ_ID.Text = "-"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.FlowLayoutPanel1)
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl1.Location = New System.Drawing.Point(0, 25)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(473, 598)
        Me.PanelControl1.TabIndex = 235
        '
        'Lbl_Title
        '
        Me.Lbl_Title.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lbl_Title.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lbl_Title.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title.ForeColor = System.Drawing.Color.LavenderBlush
        Me.Lbl_Title.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Lbl_Title.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Size = New System.Drawing.Size(1253, 25)
        Me.Lbl_Title.TabIndex = 234
        Me.Lbl_Title.Text = "เมนูการขายบ้าน"
        '
        'SplitterControl1
        '
        Me.SplitterControl1.Location = New System.Drawing.Point(473, 25)
        Me.SplitterControl1.Name = "SplitterControl1"
        Me.SplitterControl1.Size = New System.Drawing.Size(6, 598)
        Me.SplitterControl1.TabIndex = 240
        Me.SplitterControl1.TabStop = False
        '
        'frm_Project_Main_Sale
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1253, 623)
        Me.Controls.Add(Me.SplitterControl1)
        Me.Controls.Add(Me.Lbl_PJ_Name)
        Me.Controls.Add(Me.GroupControl_Home)
        Me.Controls.Add(Me.Lbl_PJ_ID)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "frm_Project_Main_Sale"
        Me.Text = "เมนูการขายบ้าน"
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.GroupControl_Home, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl_Home.ResumeLayout(False)
        Me.GroupControl_Home.PerformLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Lbl_PJ_Name As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Btn_Open_Num_instalment As ToolStripMenuItem
    Friend WithEvents Btn_Purchase_agreement As ToolStripMenuItem
    Friend WithEvents Btn_Reservation As ToolStripMenuItem
    Friend WithEvents Btn_Sale As ToolStripMenuItem
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents RadioButton3_BottomUp As RadioButton
    Friend WithEvents RadioButton2_Top_Dow As RadioButton
    Friend WithEvents RadioButton1_Left_Ligth As RadioButton
    Friend WithEvents FlowLayoutPanel2 As FlowLayoutPanel
    Friend WithEvents GroupControl_Home As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Btn_Search_Project As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Txt_Search_Project As TextBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Lbl_PJ_ID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Lbl_Title As Label
    Friend WithEvents SplitterControl1 As DevExpress.XtraEditors.SplitterControl
    Friend WithEvents Btn_Re_Create As ToolStripMenuItem
    Friend WithEvents Btn_Re_Edit As ToolStripMenuItem
    Friend WithEvents Btn_Re_Delete As ToolStripMenuItem
    Friend WithEvents Btn_Re_Print As ToolStripMenuItem
    Friend WithEvents Btn_Pu_Create As ToolStripMenuItem
    Friend WithEvents Btn_Pu_Print As ToolStripMenuItem
    Friend WithEvents Btn_Pu_Edit As ToolStripMenuItem
    Friend WithEvents Btn_Pu_Delete As ToolStripMenuItem
    Friend WithEvents Btn_Sale_Create As ToolStripMenuItem
    Friend WithEvents Btn_Sale_Delete As ToolStripMenuItem
End Class
