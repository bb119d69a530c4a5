<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmPipeReport
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim XyDiagram3 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim Series3 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim SideBySideBarSeriesView3 As DevExpress.XtraCharts.SideBySideBarSeriesView = New DevExpress.XtraCharts.SideBySideBarSeriesView()
        Dim Series4 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim XyDiagram4 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim Series5 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim SideBySideBarSeriesView4 As DevExpress.XtraCharts.SideBySideBarSeriesView = New DevExpress.XtraCharts.SideBySideBarSeriesView()
        Dim Series6 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim XyDiagram5 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim Series7 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim SideBySideBarSeriesView5 As DevExpress.XtraCharts.SideBySideBarSeriesView = New DevExpress.XtraCharts.SideBySideBarSeriesView()
        Dim Series8 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim XyDiagram6 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim Series9 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim SideBySideBarSeriesView6 As DevExpress.XtraCharts.SideBySideBarSeriesView = New DevExpress.XtraCharts.SideBySideBarSeriesView()
        Dim Series10 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim XyDiagram7 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim Series11 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim SideBySideBarSeriesView7 As DevExpress.XtraCharts.SideBySideBarSeriesView = New DevExpress.XtraCharts.SideBySideBarSeriesView()
        Dim Series12 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Me.FluentDesignFormContainer1 = New DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormContainer()
        Me.NavigationFrame1 = New DevExpress.XtraBars.Navigation.NavigationFrame()
        Me.NavigationPage1 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.GroupControl_report_receive = New DevExpress.XtraEditors.GroupControl()
        Me.ChartControl_report_receive = New DevExpress.XtraCharts.ChartControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btn_current_recieve = New DevExpress.XtraEditors.SimpleButton()
        Me.ComboBox_qty_price_receive = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.FluentFormDefaultManager1 = New DevExpress.XtraBars.FluentDesignSystem.FluentFormDefaultManager(Me.components)
        Me.Label_title_report_receive = New DevExpress.XtraEditors.LabelControl()
        Me.btn_Next_report_receive = New DevExpress.XtraEditors.SimpleButton()
        Me.btn_Previous_report_receive = New DevExpress.XtraEditors.SimpleButton()
        Me.NavigationPage2 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.GroupControl_report_cut = New DevExpress.XtraEditors.GroupControl()
        Me.ChartControl_report_cut = New DevExpress.XtraCharts.ChartControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.btn_current_cut = New DevExpress.XtraEditors.SimpleButton()
        Me.ComboBox_qty_input_out_cut = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label_title_report_cut = New DevExpress.XtraEditors.LabelControl()
        Me.btn_Next_report_cut = New DevExpress.XtraEditors.SimpleButton()
        Me.btn_Previous_report_cut = New DevExpress.XtraEditors.SimpleButton()
        Me.NavigationPage3 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.GroupControl_report_roll = New DevExpress.XtraEditors.GroupControl()
        Me.ChartControl_report_roll = New DevExpress.XtraCharts.ChartControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.btn_current_roll = New DevExpress.XtraEditors.SimpleButton()
        Me.ComboBox_qty_input_out_roll = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label_title_report_roll = New DevExpress.XtraEditors.LabelControl()
        Me.btn_Next_report_roll = New DevExpress.XtraEditors.SimpleButton()
        Me.btn_Previous_report_roll = New DevExpress.XtraEditors.SimpleButton()
        Me.NavigationPage4 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.GroupControl_report_sale = New DevExpress.XtraEditors.GroupControl()
        Me.ChartControl_report_sale = New DevExpress.XtraCharts.ChartControl()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.btn_current_sale = New DevExpress.XtraEditors.SimpleButton()
        Me.ComboBox_qty_price_sale = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label_title_report_sale = New DevExpress.XtraEditors.LabelControl()
        Me.btn_Next_report_sale = New DevExpress.XtraEditors.SimpleButton()
        Me.btn_Previous_report_sale = New DevExpress.XtraEditors.SimpleButton()
        Me.NavigationPage5 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.GroupControl_report_invoice = New DevExpress.XtraEditors.GroupControl()
        Me.ChartControl_report_invoice = New DevExpress.XtraCharts.ChartControl()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.btn_current_invoice = New DevExpress.XtraEditors.SimpleButton()
        Me.ComboBox_price_invoice = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label_title_report_invoice = New DevExpress.XtraEditors.LabelControl()
        Me.btn_Next_report_invoice = New DevExpress.XtraEditors.SimpleButton()
        Me.btn_Previous_report_invoice = New DevExpress.XtraEditors.SimpleButton()
        Me.SplitterControl1 = New DevExpress.XtraEditors.SplitterControl()
        Me.AccordionControl1 = New DevExpress.XtraBars.Navigation.AccordionControl()
        Me.AccordionControlElement1 = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_report_receive = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_report_cut = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_report_roll = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_report_sale = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_report_invoice = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.FluentDesignFormControl1 = New DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormControl()
        Me.FluentDesignFormContainer1.SuspendLayout()
        CType(Me.NavigationFrame1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavigationFrame1.SuspendLayout()
        Me.NavigationPage1.SuspendLayout()
        CType(Me.GroupControl_report_receive, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl_report_receive.SuspendLayout()
        CType(Me.ChartControl_report_receive, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.ComboBox_qty_price_receive.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FluentFormDefaultManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavigationPage2.SuspendLayout()
        CType(Me.GroupControl_report_cut, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl_report_cut.SuspendLayout()
        CType(Me.ChartControl_report_cut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.ComboBox_qty_input_out_cut.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavigationPage3.SuspendLayout()
        CType(Me.GroupControl_report_roll, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl_report_roll.SuspendLayout()
        CType(Me.ChartControl_report_roll, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.ComboBox_qty_input_out_roll.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavigationPage4.SuspendLayout()
        CType(Me.GroupControl_report_sale, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl_report_sale.SuspendLayout()
        CType(Me.ChartControl_report_sale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesView6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.ComboBox_qty_price_sale.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavigationPage5.SuspendLayout()
        CType(Me.GroupControl_report_invoice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl_report_invoice.SuspendLayout()
        CType(Me.ChartControl_report_invoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesView7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.ComboBox_price_invoice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccordionControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FluentDesignFormControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FluentDesignFormContainer1
        '
        Me.FluentDesignFormContainer1.Controls.Add(Me.NavigationFrame1)
        Me.FluentDesignFormContainer1.Controls.Add(Me.SplitterControl1)
        Me.FluentDesignFormContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FluentDesignFormContainer1.Location = New System.Drawing.Point(163, 26)
        Me.FluentDesignFormContainer1.Margin = New System.Windows.Forms.Padding(2)
        Me.FluentDesignFormContainer1.Name = "FluentDesignFormContainer1"
        Me.FluentDesignFormContainer1.Size = New System.Drawing.Size(1137, 540)
        Me.FluentDesignFormContainer1.TabIndex = 0
        '
        'NavigationFrame1
        '
        Me.NavigationFrame1.Controls.Add(Me.NavigationPage1)
        Me.NavigationFrame1.Controls.Add(Me.NavigationPage2)
        Me.NavigationFrame1.Controls.Add(Me.NavigationPage3)
        Me.NavigationFrame1.Controls.Add(Me.NavigationPage4)
        Me.NavigationFrame1.Controls.Add(Me.NavigationPage5)
        Me.NavigationFrame1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavigationFrame1.Location = New System.Drawing.Point(6, 0)
        Me.NavigationFrame1.Name = "NavigationFrame1"
        Me.NavigationFrame1.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.NavigationPage1, Me.NavigationPage2, Me.NavigationPage3, Me.NavigationPage4, Me.NavigationPage5})
        Me.NavigationFrame1.SelectedPage = Me.NavigationPage1
        Me.NavigationFrame1.Size = New System.Drawing.Size(1131, 540)
        Me.NavigationFrame1.TabIndex = 2
        Me.NavigationFrame1.Text = "NavigationFrame1"
        '
        'NavigationPage1
        '
        Me.NavigationPage1.Controls.Add(Me.GroupControl_report_receive)
        Me.NavigationPage1.Name = "NavigationPage1"
        Me.NavigationPage1.Size = New System.Drawing.Size(1131, 540)
        '
        'GroupControl_report_receive
        '
        Me.GroupControl_report_receive.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl_report_receive.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl_report_receive.AppearanceCaption.Options.UseFont = True
        Me.GroupControl_report_receive.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl_report_receive.CaptionImageOptions.Image = My.Resources.Resources.newsales_16x16
        Me.GroupControl_report_receive.Controls.Add(Me.ChartControl_report_receive)
        Me.GroupControl_report_receive.Controls.Add(Me.PanelControl1)
        Me.GroupControl_report_receive.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl_report_receive.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl_report_receive.Name = "GroupControl_report_receive"
        Me.GroupControl_report_receive.Size = New System.Drawing.Size(1131, 540)
        Me.GroupControl_report_receive.TabIndex = 0
        Me.GroupControl_report_receive.Text = "GroupControl1"
        '
        'ChartControl_report_receive
        '
        XyDiagram3.AxisX.VisibleInPanesSerializable = "-1"
        XyDiagram3.AxisY.VisibleInPanesSerializable = "-1"
        Me.ChartControl_report_receive.Diagram = XyDiagram3
        Me.ChartControl_report_receive.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChartControl_report_receive.Legend.Name = "Default Legend"
        Me.ChartControl_report_receive.Location = New System.Drawing.Point(2, 73)
        Me.ChartControl_report_receive.Name = "ChartControl_report_receive"
        Series3.Name = "Series 1"
        SideBySideBarSeriesView3.ColorEach = True
        Series3.View = SideBySideBarSeriesView3
        Series4.Name = "Series 2"
        Me.ChartControl_report_receive.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series3, Series4}
        Me.ChartControl_report_receive.Size = New System.Drawing.Size(1127, 465)
        Me.ChartControl_report_receive.TabIndex = 2
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.btn_current_recieve)
        Me.PanelControl1.Controls.Add(Me.ComboBox_qty_price_receive)
        Me.PanelControl1.Controls.Add(Me.Label_title_report_receive)
        Me.PanelControl1.Controls.Add(Me.btn_Next_report_receive)
        Me.PanelControl1.Controls.Add(Me.btn_Previous_report_receive)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(2, 25)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1127, 48)
        Me.PanelControl1.TabIndex = 0
        '
        'btn_current_recieve
        '
        Me.btn_current_recieve.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_current_recieve.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_current_recieve.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_current_recieve.Appearance.Options.UseFont = True
        Me.btn_current_recieve.Appearance.Options.UseForeColor = True
        Me.btn_current_recieve.ImageOptions.Image = My.Resources.Resources.switchtimescalesto_32x32
        Me.btn_current_recieve.Location = New System.Drawing.Point(923, 5)
        Me.btn_current_recieve.Name = "btn_current_recieve"
        Me.btn_current_recieve.Size = New System.Drawing.Size(95, 36)
        Me.btn_current_recieve.TabIndex = 4
        Me.btn_current_recieve.Text = "ปัจจุบัน"
        '
        'ComboBox_qty_price_receive
        '
        Me.ComboBox_qty_price_receive.Location = New System.Drawing.Point(22, 12)
        Me.ComboBox_qty_price_receive.MenuManager = Me.FluentFormDefaultManager1
        Me.ComboBox_qty_price_receive.Name = "ComboBox_qty_price_receive"
        Me.ComboBox_qty_price_receive.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_qty_price_receive.Properties.Appearance.Options.UseFont = True
        Me.ComboBox_qty_price_receive.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_qty_price_receive.Properties.AppearanceDisabled.Options.UseFont = True
        Me.ComboBox_qty_price_receive.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_qty_price_receive.Properties.AppearanceDropDown.Options.UseFont = True
        Me.ComboBox_qty_price_receive.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBox_qty_price_receive.Size = New System.Drawing.Size(220, 24)
        Me.ComboBox_qty_price_receive.TabIndex = 3
        '
        'FluentFormDefaultManager1
        '
        Me.FluentFormDefaultManager1.DockingEnabled = False
        Me.FluentFormDefaultManager1.Form = Me
        '
        'Label_title_report_receive
        '
        Me.Label_title_report_receive.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_title_report_receive.Appearance.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label_title_report_receive.Appearance.Options.UseFont = True
        Me.Label_title_report_receive.Appearance.Options.UseForeColor = True
        Me.Label_title_report_receive.Location = New System.Drawing.Point(320, 7)
        Me.Label_title_report_receive.Name = "Label_title_report_receive"
        Me.Label_title_report_receive.Size = New System.Drawing.Size(276, 25)
        Me.Label_title_report_receive.TabIndex = 2
        Me.Label_title_report_receive.Text = "Label_title_report_receive"
        '
        'btn_Next_report_receive
        '
        Me.btn_Next_report_receive.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Next_report_receive.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Next_report_receive.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Next_report_receive.Appearance.Options.UseFont = True
        Me.btn_Next_report_receive.Appearance.Options.UseForeColor = True
        Me.btn_Next_report_receive.ImageOptions.Image = My.Resources.Resources.forward_32x32
        Me.btn_Next_report_receive.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.RightCenter
        Me.btn_Next_report_receive.Location = New System.Drawing.Point(1024, 5)
        Me.btn_Next_report_receive.Name = "btn_Next_report_receive"
        Me.btn_Next_report_receive.Size = New System.Drawing.Size(95, 36)
        Me.btn_Next_report_receive.TabIndex = 1
        Me.btn_Next_report_receive.Text = "ถัดไป"
        '
        'btn_Previous_report_receive
        '
        Me.btn_Previous_report_receive.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Previous_report_receive.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Previous_report_receive.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Previous_report_receive.Appearance.Options.UseFont = True
        Me.btn_Previous_report_receive.Appearance.Options.UseForeColor = True
        Me.btn_Previous_report_receive.ImageOptions.Image = My.Resources.Resources.backward_32x32
        Me.btn_Previous_report_receive.Location = New System.Drawing.Point(822, 5)
        Me.btn_Previous_report_receive.Name = "btn_Previous_report_receive"
        Me.btn_Previous_report_receive.Size = New System.Drawing.Size(95, 36)
        Me.btn_Previous_report_receive.TabIndex = 0
        Me.btn_Previous_report_receive.Text = "ก่อนหน้า"
        '
        'NavigationPage2
        '
        Me.NavigationPage2.Controls.Add(Me.GroupControl_report_cut)
        Me.NavigationPage2.Name = "NavigationPage2"
        Me.NavigationPage2.Size = New System.Drawing.Size(1131, 540)
        '
        'GroupControl_report_cut
        '
        Me.GroupControl_report_cut.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl_report_cut.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl_report_cut.AppearanceCaption.Options.UseFont = True
        Me.GroupControl_report_cut.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl_report_cut.CaptionImageOptions.Image = My.Resources.Resources.cut_16x16
        Me.GroupControl_report_cut.Controls.Add(Me.ChartControl_report_cut)
        Me.GroupControl_report_cut.Controls.Add(Me.PanelControl2)
        Me.GroupControl_report_cut.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl_report_cut.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl_report_cut.Name = "GroupControl_report_cut"
        Me.GroupControl_report_cut.Size = New System.Drawing.Size(1131, 540)
        Me.GroupControl_report_cut.TabIndex = 1
        Me.GroupControl_report_cut.Text = "GroupControl2"
        '
        'ChartControl_report_cut
        '
        XyDiagram4.AxisX.VisibleInPanesSerializable = "-1"
        XyDiagram4.AxisY.VisibleInPanesSerializable = "-1"
        Me.ChartControl_report_cut.Diagram = XyDiagram4
        Me.ChartControl_report_cut.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChartControl_report_cut.Legend.Name = "Default Legend"
        Me.ChartControl_report_cut.Location = New System.Drawing.Point(2, 73)
        Me.ChartControl_report_cut.Name = "ChartControl_report_cut"
        Series5.Name = "Series 1"
        SideBySideBarSeriesView4.ColorEach = True
        Series5.View = SideBySideBarSeriesView4
        Series6.Name = "Series 2"
        Me.ChartControl_report_cut.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series5, Series6}
        Me.ChartControl_report_cut.Size = New System.Drawing.Size(1127, 465)
        Me.ChartControl_report_cut.TabIndex = 3
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.btn_current_cut)
        Me.PanelControl2.Controls.Add(Me.ComboBox_qty_input_out_cut)
        Me.PanelControl2.Controls.Add(Me.Label_title_report_cut)
        Me.PanelControl2.Controls.Add(Me.btn_Next_report_cut)
        Me.PanelControl2.Controls.Add(Me.btn_Previous_report_cut)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(2, 25)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1127, 48)
        Me.PanelControl2.TabIndex = 1
        '
        'btn_current_cut
        '
        Me.btn_current_cut.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_current_cut.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_current_cut.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_current_cut.Appearance.Options.UseFont = True
        Me.btn_current_cut.Appearance.Options.UseForeColor = True
        Me.btn_current_cut.ImageOptions.Image = My.Resources.Resources.switchtimescalesto_32x32
        Me.btn_current_cut.Location = New System.Drawing.Point(926, 7)
        Me.btn_current_cut.Name = "btn_current_cut"
        Me.btn_current_cut.Size = New System.Drawing.Size(95, 36)
        Me.btn_current_cut.TabIndex = 8
        Me.btn_current_cut.Text = "ปัจจุบัน"
        '
        'ComboBox_qty_input_out_cut
        '
        Me.ComboBox_qty_input_out_cut.Location = New System.Drawing.Point(20, 12)
        Me.ComboBox_qty_input_out_cut.MenuManager = Me.FluentFormDefaultManager1
        Me.ComboBox_qty_input_out_cut.Name = "ComboBox_qty_input_out_cut"
        Me.ComboBox_qty_input_out_cut.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_qty_input_out_cut.Properties.Appearance.Options.UseFont = True
        Me.ComboBox_qty_input_out_cut.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_qty_input_out_cut.Properties.AppearanceDisabled.Options.UseFont = True
        Me.ComboBox_qty_input_out_cut.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_qty_input_out_cut.Properties.AppearanceDropDown.Options.UseFont = True
        Me.ComboBox_qty_input_out_cut.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBox_qty_input_out_cut.Size = New System.Drawing.Size(220, 24)
        Me.ComboBox_qty_input_out_cut.TabIndex = 7
        '
        'Label_title_report_cut
        '
        Me.Label_title_report_cut.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_title_report_cut.Appearance.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label_title_report_cut.Appearance.Options.UseFont = True
        Me.Label_title_report_cut.Appearance.Options.UseForeColor = True
        Me.Label_title_report_cut.Location = New System.Drawing.Point(315, 10)
        Me.Label_title_report_cut.Name = "Label_title_report_cut"
        Me.Label_title_report_cut.Size = New System.Drawing.Size(235, 25)
        Me.Label_title_report_cut.TabIndex = 5
        Me.Label_title_report_cut.Text = "Label_title_report_cut"
        '
        'btn_Next_report_cut
        '
        Me.btn_Next_report_cut.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Next_report_cut.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Next_report_cut.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Next_report_cut.Appearance.Options.UseFont = True
        Me.btn_Next_report_cut.Appearance.Options.UseForeColor = True
        Me.btn_Next_report_cut.ImageOptions.Image = My.Resources.Resources.forward_32x32
        Me.btn_Next_report_cut.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.RightCenter
        Me.btn_Next_report_cut.Location = New System.Drawing.Point(1027, 5)
        Me.btn_Next_report_cut.Name = "btn_Next_report_cut"
        Me.btn_Next_report_cut.Size = New System.Drawing.Size(95, 36)
        Me.btn_Next_report_cut.TabIndex = 4
        Me.btn_Next_report_cut.Text = "ถัดไป"
        '
        'btn_Previous_report_cut
        '
        Me.btn_Previous_report_cut.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Previous_report_cut.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Previous_report_cut.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Previous_report_cut.Appearance.Options.UseFont = True
        Me.btn_Previous_report_cut.Appearance.Options.UseForeColor = True
        Me.btn_Previous_report_cut.ImageOptions.Image = My.Resources.Resources.backward_32x32
        Me.btn_Previous_report_cut.Location = New System.Drawing.Point(825, 7)
        Me.btn_Previous_report_cut.Name = "btn_Previous_report_cut"
        Me.btn_Previous_report_cut.Size = New System.Drawing.Size(95, 36)
        Me.btn_Previous_report_cut.TabIndex = 3
        Me.btn_Previous_report_cut.Text = "ก่อนหน้า"
        '
        'NavigationPage3
        '
        Me.NavigationPage3.Controls.Add(Me.GroupControl_report_roll)
        Me.NavigationPage3.Name = "NavigationPage3"
        Me.NavigationPage3.Size = New System.Drawing.Size(1131, 540)
        '
        'GroupControl_report_roll
        '
        Me.GroupControl_report_roll.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl_report_roll.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl_report_roll.AppearanceCaption.Options.UseFont = True
        Me.GroupControl_report_roll.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl_report_roll.CaptionImageOptions.Image = My.Resources.Resources.design_16x16
        Me.GroupControl_report_roll.Controls.Add(Me.ChartControl_report_roll)
        Me.GroupControl_report_roll.Controls.Add(Me.PanelControl3)
        Me.GroupControl_report_roll.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl_report_roll.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl_report_roll.Name = "GroupControl_report_roll"
        Me.GroupControl_report_roll.Size = New System.Drawing.Size(1131, 540)
        Me.GroupControl_report_roll.TabIndex = 1
        Me.GroupControl_report_roll.Text = "GroupControl3"
        '
        'ChartControl_report_roll
        '
        XyDiagram5.AxisX.VisibleInPanesSerializable = "-1"
        XyDiagram5.AxisY.VisibleInPanesSerializable = "-1"
        Me.ChartControl_report_roll.Diagram = XyDiagram5
        Me.ChartControl_report_roll.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChartControl_report_roll.Legend.Name = "Default Legend"
        Me.ChartControl_report_roll.Location = New System.Drawing.Point(2, 73)
        Me.ChartControl_report_roll.Name = "ChartControl_report_roll"
        Series7.Name = "Series 1"
        SideBySideBarSeriesView5.ColorEach = True
        Series7.View = SideBySideBarSeriesView5
        Series8.Name = "Series 2"
        Me.ChartControl_report_roll.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series7, Series8}
        Me.ChartControl_report_roll.Size = New System.Drawing.Size(1127, 465)
        Me.ChartControl_report_roll.TabIndex = 3
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.btn_current_roll)
        Me.PanelControl3.Controls.Add(Me.ComboBox_qty_input_out_roll)
        Me.PanelControl3.Controls.Add(Me.Label_title_report_roll)
        Me.PanelControl3.Controls.Add(Me.btn_Next_report_roll)
        Me.PanelControl3.Controls.Add(Me.btn_Previous_report_roll)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(2, 25)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1127, 48)
        Me.PanelControl3.TabIndex = 1
        '
        'btn_current_roll
        '
        Me.btn_current_roll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_current_roll.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_current_roll.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_current_roll.Appearance.Options.UseFont = True
        Me.btn_current_roll.Appearance.Options.UseForeColor = True
        Me.btn_current_roll.ImageOptions.Image = My.Resources.Resources.switchtimescalesto_32x32
        Me.btn_current_roll.Location = New System.Drawing.Point(926, 7)
        Me.btn_current_roll.Name = "btn_current_roll"
        Me.btn_current_roll.Size = New System.Drawing.Size(95, 36)
        Me.btn_current_roll.TabIndex = 9
        Me.btn_current_roll.Text = "ปัจจุบัน"
        '
        'ComboBox_qty_input_out_roll
        '
        Me.ComboBox_qty_input_out_roll.Location = New System.Drawing.Point(21, 15)
        Me.ComboBox_qty_input_out_roll.MenuManager = Me.FluentFormDefaultManager1
        Me.ComboBox_qty_input_out_roll.Name = "ComboBox_qty_input_out_roll"
        Me.ComboBox_qty_input_out_roll.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_qty_input_out_roll.Properties.Appearance.Options.UseFont = True
        Me.ComboBox_qty_input_out_roll.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_qty_input_out_roll.Properties.AppearanceDisabled.Options.UseFont = True
        Me.ComboBox_qty_input_out_roll.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_qty_input_out_roll.Properties.AppearanceDropDown.Options.UseFont = True
        Me.ComboBox_qty_input_out_roll.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBox_qty_input_out_roll.Size = New System.Drawing.Size(220, 24)
        Me.ComboBox_qty_input_out_roll.TabIndex = 7
        '
        'Label_title_report_roll
        '
        Me.Label_title_report_roll.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_title_report_roll.Appearance.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label_title_report_roll.Appearance.Options.UseFont = True
        Me.Label_title_report_roll.Appearance.Options.UseForeColor = True
        Me.Label_title_report_roll.Location = New System.Drawing.Point(311, 9)
        Me.Label_title_report_roll.Name = "Label_title_report_roll"
        Me.Label_title_report_roll.Size = New System.Drawing.Size(236, 25)
        Me.Label_title_report_roll.TabIndex = 5
        Me.Label_title_report_roll.Text = "Label_title_report_roll"
        '
        'btn_Next_report_roll
        '
        Me.btn_Next_report_roll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Next_report_roll.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Next_report_roll.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Next_report_roll.Appearance.Options.UseFont = True
        Me.btn_Next_report_roll.Appearance.Options.UseForeColor = True
        Me.btn_Next_report_roll.ImageOptions.Image = My.Resources.Resources.forward_32x32
        Me.btn_Next_report_roll.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.RightCenter
        Me.btn_Next_report_roll.Location = New System.Drawing.Point(1027, 5)
        Me.btn_Next_report_roll.Name = "btn_Next_report_roll"
        Me.btn_Next_report_roll.Size = New System.Drawing.Size(95, 36)
        Me.btn_Next_report_roll.TabIndex = 4
        Me.btn_Next_report_roll.Text = "ถัดไป"
        '
        'btn_Previous_report_roll
        '
        Me.btn_Previous_report_roll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Previous_report_roll.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Previous_report_roll.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Previous_report_roll.Appearance.Options.UseFont = True
        Me.btn_Previous_report_roll.Appearance.Options.UseForeColor = True
        Me.btn_Previous_report_roll.ImageOptions.Image = My.Resources.Resources.backward_32x32
        Me.btn_Previous_report_roll.Location = New System.Drawing.Point(825, 7)
        Me.btn_Previous_report_roll.Name = "btn_Previous_report_roll"
        Me.btn_Previous_report_roll.Size = New System.Drawing.Size(95, 36)
        Me.btn_Previous_report_roll.TabIndex = 3
        Me.btn_Previous_report_roll.Text = "ก่อนหน้า"
        '
        'NavigationPage4
        '
        Me.NavigationPage4.Controls.Add(Me.GroupControl_report_sale)
        Me.NavigationPage4.Name = "NavigationPage4"
        Me.NavigationPage4.Size = New System.Drawing.Size(1131, 540)
        '
        'GroupControl_report_sale
        '
        Me.GroupControl_report_sale.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl_report_sale.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl_report_sale.AppearanceCaption.Options.UseFont = True
        Me.GroupControl_report_sale.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl_report_sale.CaptionImageOptions.Image = My.Resources.Resources.bosale_16x16
        Me.GroupControl_report_sale.Controls.Add(Me.ChartControl_report_sale)
        Me.GroupControl_report_sale.Controls.Add(Me.PanelControl4)
        Me.GroupControl_report_sale.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl_report_sale.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl_report_sale.Name = "GroupControl_report_sale"
        Me.GroupControl_report_sale.Size = New System.Drawing.Size(1131, 540)
        Me.GroupControl_report_sale.TabIndex = 1
        Me.GroupControl_report_sale.Text = "GroupControl4"
        '
        'ChartControl_report_sale
        '
        XyDiagram6.AxisX.VisibleInPanesSerializable = "-1"
        XyDiagram6.AxisY.VisibleInPanesSerializable = "-1"
        Me.ChartControl_report_sale.Diagram = XyDiagram6
        Me.ChartControl_report_sale.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChartControl_report_sale.Legend.Name = "Default Legend"
        Me.ChartControl_report_sale.Location = New System.Drawing.Point(2, 72)
        Me.ChartControl_report_sale.Name = "ChartControl_report_sale"
        Series9.Name = "Series 1"
        SideBySideBarSeriesView6.ColorEach = True
        Series9.View = SideBySideBarSeriesView6
        Series10.Name = "Series 2"
        Me.ChartControl_report_sale.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series9, Series10}
        Me.ChartControl_report_sale.Size = New System.Drawing.Size(1127, 466)
        Me.ChartControl_report_sale.TabIndex = 3
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.btn_current_sale)
        Me.PanelControl4.Controls.Add(Me.ComboBox_qty_price_sale)
        Me.PanelControl4.Controls.Add(Me.Label_title_report_sale)
        Me.PanelControl4.Controls.Add(Me.btn_Next_report_sale)
        Me.PanelControl4.Controls.Add(Me.btn_Previous_report_sale)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Location = New System.Drawing.Point(2, 25)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(1127, 47)
        Me.PanelControl4.TabIndex = 1
        '
        'btn_current_sale
        '
        Me.btn_current_sale.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_current_sale.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_current_sale.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_current_sale.Appearance.Options.UseFont = True
        Me.btn_current_sale.Appearance.Options.UseForeColor = True
        Me.btn_current_sale.ImageOptions.Image = My.Resources.Resources.switchtimescalesto_32x32
        Me.btn_current_sale.Location = New System.Drawing.Point(926, 6)
        Me.btn_current_sale.Name = "btn_current_sale"
        Me.btn_current_sale.Size = New System.Drawing.Size(95, 36)
        Me.btn_current_sale.TabIndex = 10
        Me.btn_current_sale.Text = "ปัจจุบัน"
        '
        'ComboBox_qty_price_sale
        '
        Me.ComboBox_qty_price_sale.Location = New System.Drawing.Point(14, 15)
        Me.ComboBox_qty_price_sale.MenuManager = Me.FluentFormDefaultManager1
        Me.ComboBox_qty_price_sale.Name = "ComboBox_qty_price_sale"
        Me.ComboBox_qty_price_sale.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_qty_price_sale.Properties.Appearance.Options.UseFont = True
        Me.ComboBox_qty_price_sale.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_qty_price_sale.Properties.AppearanceDisabled.Options.UseFont = True
        Me.ComboBox_qty_price_sale.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_qty_price_sale.Properties.AppearanceDropDown.Options.UseFont = True
        Me.ComboBox_qty_price_sale.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBox_qty_price_sale.Size = New System.Drawing.Size(220, 24)
        Me.ComboBox_qty_price_sale.TabIndex = 6
        '
        'Label_title_report_sale
        '
        Me.Label_title_report_sale.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_title_report_sale.Appearance.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label_title_report_sale.Appearance.Options.UseFont = True
        Me.Label_title_report_sale.Appearance.Options.UseForeColor = True
        Me.Label_title_report_sale.Location = New System.Drawing.Point(289, 9)
        Me.Label_title_report_sale.Name = "Label_title_report_sale"
        Me.Label_title_report_sale.Size = New System.Drawing.Size(244, 25)
        Me.Label_title_report_sale.TabIndex = 5
        Me.Label_title_report_sale.Text = "Label_title_report_sale"
        '
        'btn_Next_report_sale
        '
        Me.btn_Next_report_sale.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Next_report_sale.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Next_report_sale.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Next_report_sale.Appearance.Options.UseFont = True
        Me.btn_Next_report_sale.Appearance.Options.UseForeColor = True
        Me.btn_Next_report_sale.ImageOptions.Image = My.Resources.Resources.forward_32x32
        Me.btn_Next_report_sale.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.RightCenter
        Me.btn_Next_report_sale.Location = New System.Drawing.Point(1027, 5)
        Me.btn_Next_report_sale.Name = "btn_Next_report_sale"
        Me.btn_Next_report_sale.Size = New System.Drawing.Size(95, 36)
        Me.btn_Next_report_sale.TabIndex = 4
        Me.btn_Next_report_sale.Text = "ถัดไป"
        '
        'btn_Previous_report_sale
        '
        Me.btn_Previous_report_sale.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Previous_report_sale.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Previous_report_sale.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Previous_report_sale.Appearance.Options.UseFont = True
        Me.btn_Previous_report_sale.Appearance.Options.UseForeColor = True
        Me.btn_Previous_report_sale.ImageOptions.Image = My.Resources.Resources.backward_32x32
        Me.btn_Previous_report_sale.Location = New System.Drawing.Point(825, 7)
        Me.btn_Previous_report_sale.Name = "btn_Previous_report_sale"
        Me.btn_Previous_report_sale.Size = New System.Drawing.Size(95, 36)
        Me.btn_Previous_report_sale.TabIndex = 3
        Me.btn_Previous_report_sale.Text = "ก่อนหน้า"
        '
        'NavigationPage5
        '
        Me.NavigationPage5.Controls.Add(Me.GroupControl_report_invoice)
        Me.NavigationPage5.Name = "NavigationPage5"
        Me.NavigationPage5.Size = New System.Drawing.Size(1131, 540)
        '
        'GroupControl_report_invoice
        '
        Me.GroupControl_report_invoice.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl_report_invoice.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl_report_invoice.AppearanceCaption.Options.UseFont = True
        Me.GroupControl_report_invoice.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl_report_invoice.CaptionImageOptions.Image = My.Resources.Resources.richeditbookmark_16x16
        Me.GroupControl_report_invoice.Controls.Add(Me.ChartControl_report_invoice)
        Me.GroupControl_report_invoice.Controls.Add(Me.PanelControl5)
        Me.GroupControl_report_invoice.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl_report_invoice.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl_report_invoice.Name = "GroupControl_report_invoice"
        Me.GroupControl_report_invoice.Size = New System.Drawing.Size(1131, 540)
        Me.GroupControl_report_invoice.TabIndex = 2
        Me.GroupControl_report_invoice.Text = "GroupControl5"
        '
        'ChartControl_report_invoice
        '
        XyDiagram7.AxisX.VisibleInPanesSerializable = "-1"
        XyDiagram7.AxisY.VisibleInPanesSerializable = "-1"
        Me.ChartControl_report_invoice.Diagram = XyDiagram7
        Me.ChartControl_report_invoice.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChartControl_report_invoice.Legend.Name = "Default Legend"
        Me.ChartControl_report_invoice.Location = New System.Drawing.Point(2, 72)
        Me.ChartControl_report_invoice.Name = "ChartControl_report_invoice"
        Series11.Name = "Series 1"
        SideBySideBarSeriesView7.ColorEach = True
        Series11.View = SideBySideBarSeriesView7
        Series12.Name = "Series 2"
        Me.ChartControl_report_invoice.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series11, Series12}
        Me.ChartControl_report_invoice.Size = New System.Drawing.Size(1127, 466)
        Me.ChartControl_report_invoice.TabIndex = 3
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.btn_current_invoice)
        Me.PanelControl5.Controls.Add(Me.ComboBox_price_invoice)
        Me.PanelControl5.Controls.Add(Me.Label_title_report_invoice)
        Me.PanelControl5.Controls.Add(Me.btn_Next_report_invoice)
        Me.PanelControl5.Controls.Add(Me.btn_Previous_report_invoice)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl5.Location = New System.Drawing.Point(2, 25)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(1127, 47)
        Me.PanelControl5.TabIndex = 1
        '
        'btn_current_invoice
        '
        Me.btn_current_invoice.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_current_invoice.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_current_invoice.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_current_invoice.Appearance.Options.UseFont = True
        Me.btn_current_invoice.Appearance.Options.UseForeColor = True
        Me.btn_current_invoice.ImageOptions.Image = My.Resources.Resources.switchtimescalesto_32x32
        Me.btn_current_invoice.Location = New System.Drawing.Point(926, 6)
        Me.btn_current_invoice.Name = "btn_current_invoice"
        Me.btn_current_invoice.Size = New System.Drawing.Size(95, 36)
        Me.btn_current_invoice.TabIndex = 10
        Me.btn_current_invoice.Text = "ปัจจุบัน"
        '
        'ComboBox_price_invoice
        '
        Me.ComboBox_price_invoice.Location = New System.Drawing.Point(14, 15)
        Me.ComboBox_price_invoice.MenuManager = Me.FluentFormDefaultManager1
        Me.ComboBox_price_invoice.Name = "ComboBox_price_invoice"
        Me.ComboBox_price_invoice.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_price_invoice.Properties.Appearance.Options.UseFont = True
        Me.ComboBox_price_invoice.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_price_invoice.Properties.AppearanceDisabled.Options.UseFont = True
        Me.ComboBox_price_invoice.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_price_invoice.Properties.AppearanceDropDown.Options.UseFont = True
        Me.ComboBox_price_invoice.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBox_price_invoice.Size = New System.Drawing.Size(220, 24)
        Me.ComboBox_price_invoice.TabIndex = 6
        '
        'Label_title_report_invoice
        '
        Me.Label_title_report_invoice.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_title_report_invoice.Appearance.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label_title_report_invoice.Appearance.Options.UseFont = True
        Me.Label_title_report_invoice.Appearance.Options.UseForeColor = True
        Me.Label_title_report_invoice.Location = New System.Drawing.Point(289, 9)
        Me.Label_title_report_invoice.Name = "Label_title_report_invoice"
        Me.Label_title_report_invoice.Size = New System.Drawing.Size(275, 25)
        Me.Label_title_report_invoice.TabIndex = 5
        Me.Label_title_report_invoice.Text = "Label_title_report_invoice"
        '
        'btn_Next_report_invoice
        '
        Me.btn_Next_report_invoice.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Next_report_invoice.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Next_report_invoice.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Next_report_invoice.Appearance.Options.UseFont = True
        Me.btn_Next_report_invoice.Appearance.Options.UseForeColor = True
        Me.btn_Next_report_invoice.ImageOptions.Image = My.Resources.Resources.forward_32x32
        Me.btn_Next_report_invoice.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.RightCenter
        Me.btn_Next_report_invoice.Location = New System.Drawing.Point(1027, 5)
        Me.btn_Next_report_invoice.Name = "btn_Next_report_invoice"
        Me.btn_Next_report_invoice.Size = New System.Drawing.Size(95, 36)
        Me.btn_Next_report_invoice.TabIndex = 4
        Me.btn_Next_report_invoice.Text = "ถัดไป"
        '
        'btn_Previous_report_invoice
        '
        Me.btn_Previous_report_invoice.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Previous_report_invoice.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Previous_report_invoice.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Previous_report_invoice.Appearance.Options.UseFont = True
        Me.btn_Previous_report_invoice.Appearance.Options.UseForeColor = True
        Me.btn_Previous_report_invoice.ImageOptions.Image = My.Resources.Resources.backward_32x32
        Me.btn_Previous_report_invoice.Location = New System.Drawing.Point(825, 7)
        Me.btn_Previous_report_invoice.Name = "btn_Previous_report_invoice"
        Me.btn_Previous_report_invoice.Size = New System.Drawing.Size(95, 36)
        Me.btn_Previous_report_invoice.TabIndex = 3
        Me.btn_Previous_report_invoice.Text = "ก่อนหน้า"
        '
        'SplitterControl1
        '
        Me.SplitterControl1.Location = New System.Drawing.Point(0, 0)
        Me.SplitterControl1.Name = "SplitterControl1"
        Me.SplitterControl1.Size = New System.Drawing.Size(6, 540)
        Me.SplitterControl1.TabIndex = 1
        Me.SplitterControl1.TabStop = False
        '
        'AccordionControl1
        '
        Me.AccordionControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.AccordionControl1.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.AccordionControlElement1})
        Me.AccordionControl1.Location = New System.Drawing.Point(0, 26)
        Me.AccordionControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.AccordionControl1.Name = "AccordionControl1"
        Me.AccordionControl1.ScrollBarMode = DevExpress.XtraBars.Navigation.ScrollBarMode.Touch
        Me.AccordionControl1.Size = New System.Drawing.Size(163, 540)
        Me.AccordionControl1.TabIndex = 1
        Me.AccordionControl1.ViewType = DevExpress.XtraBars.Navigation.AccordionControlViewType.HamburgerMenu
        '
        'AccordionControlElement1
        '
        Me.AccordionControlElement1.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccordionControlElement1.Appearance.Hovered.Options.UseFont = True
        Me.AccordionControlElement1.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccordionControlElement1.Appearance.Normal.Options.UseFont = True
        Me.AccordionControlElement1.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.btn_report_receive, Me.btn_report_cut, Me.btn_report_roll, Me.btn_report_sale, Me.btn_report_invoice})
        Me.AccordionControlElement1.Expanded = True
        Me.AccordionControlElement1.ImageOptions.Image = My.Resources.Resources.bar_16x16
        Me.AccordionControlElement1.Name = "AccordionControlElement1"
        Me.AccordionControlElement1.Text = "แสดงรายงาน"
        '
        'btn_report_receive
        '
        Me.btn_report_receive.Appearance.Hovered.BackColor = System.Drawing.Color.Honeydew
        Me.btn_report_receive.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_report_receive.Appearance.Hovered.ForeColor = System.Drawing.Color.Blue
        Me.btn_report_receive.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_report_receive.Appearance.Hovered.Options.UseFont = True
        Me.btn_report_receive.Appearance.Hovered.Options.UseForeColor = True
        Me.btn_report_receive.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_report_receive.Appearance.Normal.Options.UseFont = True
        Me.btn_report_receive.ImageOptions.Image = My.Resources.Resources.newsales_16x16
        Me.btn_report_receive.Name = "btn_report_receive"
        Me.btn_report_receive.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.btn_report_receive.Text = "1.การรับเข้า PRC"
        '
        'btn_report_cut
        '
        Me.btn_report_cut.Appearance.Hovered.BackColor = System.Drawing.Color.Honeydew
        Me.btn_report_cut.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_report_cut.Appearance.Hovered.ForeColor = System.Drawing.Color.Blue
        Me.btn_report_cut.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_report_cut.Appearance.Hovered.Options.UseFont = True
        Me.btn_report_cut.Appearance.Hovered.Options.UseForeColor = True
        Me.btn_report_cut.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_report_cut.Appearance.Normal.Options.UseFont = True
        Me.btn_report_cut.ImageOptions.Image = My.Resources.Resources.cut_16x16
        Me.btn_report_cut.Name = "btn_report_cut"
        Me.btn_report_cut.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.btn_report_cut.Text = "2.การตัด CUT"
        '
        'btn_report_roll
        '
        Me.btn_report_roll.Appearance.Hovered.BackColor = System.Drawing.Color.Honeydew
        Me.btn_report_roll.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_report_roll.Appearance.Hovered.ForeColor = System.Drawing.Color.Blue
        Me.btn_report_roll.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_report_roll.Appearance.Hovered.Options.UseFont = True
        Me.btn_report_roll.Appearance.Hovered.Options.UseForeColor = True
        Me.btn_report_roll.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_report_roll.Appearance.Normal.Options.UseFont = True
        Me.btn_report_roll.ImageOptions.Image = My.Resources.Resources.design_16x16
        Me.btn_report_roll.Name = "btn_report_roll"
        Me.btn_report_roll.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.btn_report_roll.Text = "3.การรีด RM"
        '
        'btn_report_sale
        '
        Me.btn_report_sale.Appearance.Hovered.BackColor = System.Drawing.Color.Honeydew
        Me.btn_report_sale.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_report_sale.Appearance.Hovered.ForeColor = System.Drawing.Color.Blue
        Me.btn_report_sale.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_report_sale.Appearance.Hovered.Options.UseFont = True
        Me.btn_report_sale.Appearance.Hovered.Options.UseForeColor = True
        Me.btn_report_sale.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_report_sale.Appearance.Normal.Options.UseFont = True
        Me.btn_report_sale.ImageOptions.Image = My.Resources.Resources.bosale_16x16
        Me.btn_report_sale.Name = "btn_report_sale"
        Me.btn_report_sale.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.btn_report_sale.Text = "4.การขาย IS"
        '
        'btn_report_invoice
        '
        Me.btn_report_invoice.Appearance.Hovered.BackColor = System.Drawing.Color.Honeydew
        Me.btn_report_invoice.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_report_invoice.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_report_invoice.Appearance.Hovered.Options.UseFont = True
        Me.btn_report_invoice.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_report_invoice.Appearance.Normal.Options.UseFont = True
        Me.btn_report_invoice.ImageOptions.Image = My.Resources.Resources.richeditbookmark_16x16
        Me.btn_report_invoice.Name = "btn_report_invoice"
        Me.btn_report_invoice.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.btn_report_invoice.Text = "5.การแจ้งหนี้ IV"
        '
        'FluentDesignFormControl1
        '
        Me.FluentDesignFormControl1.FluentDesignForm = Me
        Me.FluentDesignFormControl1.Location = New System.Drawing.Point(0, 0)
        Me.FluentDesignFormControl1.Manager = Me.FluentFormDefaultManager1
        Me.FluentDesignFormControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.FluentDesignFormControl1.Name = "FluentDesignFormControl1"
        Me.FluentDesignFormControl1.Size = New System.Drawing.Size(1300, 26)
        Me.FluentDesignFormControl1.TabIndex = 2
        Me.FluentDesignFormControl1.TabStop = False
        '
        'frmPipeReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1300, 566)
        Me.ControlContainer = Me.FluentDesignFormContainer1
        Me.Controls.Add(Me.FluentDesignFormContainer1)
        Me.Controls.Add(Me.AccordionControl1)
        Me.Controls.Add(Me.FluentDesignFormControl1)
        Me.FluentDesignFormControl = Me.FluentDesignFormControl1
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "frmPipeReport"
        Me.NavigationControl = Me.AccordionControl1
        Me.Text = "รายงานกราฟ"
        Me.FluentDesignFormContainer1.ResumeLayout(False)
        CType(Me.NavigationFrame1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavigationFrame1.ResumeLayout(False)
        Me.NavigationPage1.ResumeLayout(False)
        CType(Me.GroupControl_report_receive, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl_report_receive.ResumeLayout(False)
        CType(XyDiagram3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBarSeriesView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartControl_report_receive, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.ComboBox_qty_price_receive.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FluentFormDefaultManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavigationPage2.ResumeLayout(False)
        CType(Me.GroupControl_report_cut, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl_report_cut.ResumeLayout(False)
        CType(XyDiagram4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBarSeriesView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartControl_report_cut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.ComboBox_qty_input_out_cut.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavigationPage3.ResumeLayout(False)
        CType(Me.GroupControl_report_roll, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl_report_roll.ResumeLayout(False)
        CType(XyDiagram5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBarSeriesView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartControl_report_roll, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.ComboBox_qty_input_out_roll.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavigationPage4.ResumeLayout(False)
        CType(Me.GroupControl_report_sale, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl_report_sale.ResumeLayout(False)
        CType(XyDiagram6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBarSeriesView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartControl_report_sale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        Me.PanelControl4.PerformLayout()
        CType(Me.ComboBox_qty_price_sale.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavigationPage5.ResumeLayout(False)
        CType(Me.GroupControl_report_invoice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl_report_invoice.ResumeLayout(False)
        CType(XyDiagram7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBarSeriesView7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartControl_report_invoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        Me.PanelControl5.PerformLayout()
        CType(Me.ComboBox_price_invoice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccordionControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FluentDesignFormControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents FluentDesignFormContainer1 As DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormContainer
    Friend WithEvents AccordionControl1 As DevExpress.XtraBars.Navigation.AccordionControl
    Friend WithEvents AccordionControlElement1 As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents FluentDesignFormControl1 As DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormControl
    Friend WithEvents FluentFormDefaultManager1 As DevExpress.XtraBars.FluentDesignSystem.FluentFormDefaultManager
    Friend WithEvents btn_report_receive As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents btn_report_cut As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents btn_report_roll As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents btn_report_sale As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents NavigationFrame1 As DevExpress.XtraBars.Navigation.NavigationFrame
    Friend WithEvents NavigationPage1 As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents NavigationPage2 As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents SplitterControl1 As DevExpress.XtraEditors.SplitterControl
    Friend WithEvents NavigationPage3 As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents NavigationPage4 As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents GroupControl_report_receive As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl_report_cut As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl_report_roll As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl_report_sale As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btn_Next_report_receive As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn_Previous_report_receive As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label_title_report_receive As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label_title_report_cut As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btn_Next_report_cut As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn_Previous_report_cut As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label_title_report_roll As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btn_Next_report_roll As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn_Previous_report_roll As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label_title_report_sale As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btn_Next_report_sale As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn_Previous_report_sale As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ChartControl_report_receive As DevExpress.XtraCharts.ChartControl
    Friend WithEvents ComboBox_qty_price_receive As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ChartControl_report_sale As DevExpress.XtraCharts.ChartControl
    Friend WithEvents ComboBox_qty_price_sale As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBox_qty_input_out_cut As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBox_qty_input_out_roll As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ChartControl_report_cut As DevExpress.XtraCharts.ChartControl
    Friend WithEvents ChartControl_report_roll As DevExpress.XtraCharts.ChartControl
    Friend WithEvents btn_current_recieve As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn_current_cut As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn_current_roll As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn_current_sale As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn_report_invoice As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents NavigationPage5 As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents GroupControl_report_invoice As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ChartControl_report_invoice As DevExpress.XtraCharts.ChartControl
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btn_current_invoice As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ComboBox_price_invoice As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label_title_report_invoice As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btn_Next_report_invoice As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn_Previous_report_invoice As DevExpress.XtraEditors.SimpleButton
End Class
