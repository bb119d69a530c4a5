Imports DevExpress.BarCodes
Imports DevExpress.CodeParser
Imports DevExpress.Utils.Gesture
Imports DevExpress.Utils.Frames
Imports DevExpress.XtraBars.Customization
Imports System.ComponentModel
Imports System.Net.Http
Imports Newtonsoft.Json.Linq

Partial Public Class frmPipeRoll
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Control Event"
    Private Sub frmPipeRoll_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        ' Combos and grids are set up before a record is loaded or the fields are cleared, so
        ' their items and columns already exist when values are put into them.
        SetupControls()
        SetupDataGridView()

        ' Edit mode needs both the flag and a positive ID; an Edit request with an ID of 0 or less
        ' opens as a blank new entry instead.
        If FormMode = "Edit" AndAlso EditID > 0 Then
            LoadProductionRoll(EditID)
        Else
            Clear_TextBox()
        End If
    End Sub
#End Region

#Region "Setup Control"
    Private Sub SetupControls()
        '' <<< Disable bởi vì hình thức nhập tự động
        txt_production_number.ReadOnly = True               '' <<< Read Only ?
        txt_customer_order_number.ReadOnly = True           '' <<< Read Only ?

        ' Time-only display with spin buttons instead of a calendar drop-down; only the clock part
        ' is chosen in these two pickers.
        DateTime_start_time.Format = DateTimePickerFormat.Time      ''Giờ
        DateTime_start_time.ShowUpDown = True
        DateTime_end_time.Format = DateTimePickerFormat.Time        '' Giờ
        DateTime_end_time.ShowUpDown = True

        '' << --- CẤU HÌNH TẠI ĐÂY  --- >>
        SetupComboBox(Combo_production_status, M_pipe_production_process.GetPipeRollProductionStatuses())           '' << Trạng Thái >>
        ' Process type has a single choice, so the list only ever offers RollProcessType.
        SetupComboBox(Combo_process_type, {RollProcessType})       '' << Hình Thức >>

        SetupComboBox(combo_order_source, {OrderSourceCustomerOrder, OrderSourceStock})             '' << Nguồn gốc đơn hàng >>>

        ' With OwnerDrawFixed the control does not paint item text itself; a DrawItem handler has
        ' to draw each item, and that is where the text alignment is applied.
        combo_order_source.DrawMode = DrawMode.OwnerDrawFixed            ''' << Change Style TextHAli
        combo_order_source.FlatStyle = FlatStyle.Flat

        '' << End >
                                            ''' << Machine ID >>
        Combo_machine_id.DropDownStyle = ComboBoxStyle.DropDownList
        ' Both lists are DropDownList before loading, so a machine or mold can only be picked from
        ' the loaded rows, never typed in.
        Combo_mold_id.DropDownStyle = ComboBoxStyle.DropDownList
        LoadMachineCombo()          ''' << Load Machine from DB>>
        LoadMoldCombo()             ''' << Load Mold from DB >>

        ''' <<<< KHỐI Input Output
        Combo_production_status.DrawMode = DrawMode.OwnerDrawFixed            ''' << Change Style TextHAli
        Combo_production_status.FlatStyle = FlatStyle.Flat

        ''' <<< End >>>
    End Sub

    ''' <summary>
    ''' Fills a combo with a fixed set of choices, shown by each item's ToString and limited to
    ''' those choices by DropDownList.
    ''' </summary>
    Private Sub SetupComboBox(combo As ComboBox, items As Object())
        ' Clearing first makes a repeat call replace the items rather than append duplicates.
        combo.Items.Clear()
        combo.Items.AddRange(items)
        combo.DropDownStyle = ComboBoxStyle.DropDownList
    End Sub
#End Region

#Region "Setup DataGridView"
    Private Sub SetupDataGridView()
        '' << INPUT TORCH CUT >>
        SetupInputGrid()

        '' <<< OUTPUT MATERIAL >>
        SetupOutputGrid()

        '' >>> ROLL DETAILS <<< ''
        SetupRollDetailGrid(DataGridView3_roll_spec)        '' << Roll Specs >>
        ' Both roll grids go through the same setup routine, so a change there affects specs and
        ' steps alike.
        SetupRollDetailGrid(DataGridView4_roll_step)        '' << Roll Step >>
    End Sub

#End Region
End Class
