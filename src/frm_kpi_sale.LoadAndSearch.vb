' Loads the sales KPI form and refreshes its five result grids. On load, the date pickers are set
' to the first and last day of the current month and the employee and status combo boxes are
' filled. The employee list depends on the user's division: the two executive divisions can choose
' any name, while everyone else is locked to their own name. The grids are then styled and the
' first search runs. Search_data_kpi reloads all five grids. The follow-up grid can also be
' refreshed on its own from its button or status combo.
Imports System.ComponentModel
Imports System.IO.Directory
Imports System.Net.NetworkInformation
Imports System.Security.Permissions
Imports DevExpress
Imports DevExpress.Export
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrintingLinks
Imports DevExpress.XtraSpreadsheet.Model
Imports Telerik.Reporting
Imports Telerik.Reporting.Expressions
Imports ElvoVio._0._0.frm_ConditionPipeline

Partial Public Class frm_kpi_sale
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Order matters here: the dates and both combo boxes must hold their starting values before
    ''' Search_data_kpi runs at the end, because the searches start from these controls.
    ''' </summary>
    Private Sub frm_kpi_sale_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor
        PanelControl3_Size.Height = 1500
        ' The starting range comes from GetFirstDayOfMonth and GetLastDayOfMonth applied to today.
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today)

        ' Only these two exact division strings get the open name list; any other division value,
        ' including an empty one, falls to the locked branch.
        If M_permiss.Division = "กรรมการบริหาร" Or M_permiss.Division = "ผู้ช่วยกรรมการบริหาร" Then
            M_cd.Sql = "SELECT DISTINCT
            (FirstName+' '+LastName)AS FullName 
            FROM TB_Home_Interested 
            LEFT JOIN tb_User_Account ON IR_user_id = user_id
	        ORDER BY FullName"
            M_cd.cmd_excuteComboBoxAndListBox(Combo_EM_Name)
            ' The "all" entry is added after the database rows, so it sits at the end of the list.
            ' It is also set as the starting text, so the first search is not limited to one name.
            Combo_EM_Name.Items.Add("ทั้งหมด")
            Combo_EM_Name.Text = "ทั้งหมด"
            Combo_EM_Name.Enabled = True
        Else
            ' With the combo disabled, the user cannot pick another employee, so every search for
            ' this user runs with the logged-in full name.
            Combo_EM_Name.Items.Add(M_permiss.Login_Fullname)
            Combo_EM_Name.Text = M_permiss.Login_Fullname
            Combo_EM_Name.Enabled = False
        End If

        ' The status list is built the same way as the name list: distinct values from the
        ' database, then the "all" entry, which is selected at the start.
        M_cd.Sql = "select Distinct follo_Status from TB_Home_Interested_Detail Order by follo_Status ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Combo_Status)
        Combo_Status.Items.Add("ทั้งหมด")
        Combo_Status.Text = "ทั้งหมด"

        ' These width settings use column indexes, so the grid's columns must already exist before
        ' load. If there are fewer than seven columns, the Columns(6) lookup throws.
        With DataGridView_count_folloDay
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .Columns(0).Width = 40
            .Columns(1).Width = 70
            .Columns(2).Width = 110
            .Columns(4).Width = 60
            .Columns(5).Width = 60
            .Columns(6).Width = 120
            .ReadOnly = True
        End With

        With DataGridView1_Interested
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .DefaultCellStyle.ForeColor = Color.Black
            .Columns(0).Width = 50
            ' Column 3 stays in the grid but is hidden from view.
            .Columns(3).Visible = False
        End With

        With DataGridView2_Interested
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .DefaultCellStyle.ForeColor = Color.Black
            .RowTemplate.Height = 25
        End With

        With DataGridView3_Reservation
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .DefaultCellStyle.ForeColor = Color.Black
            .Columns(0).Width = 50
            .Columns(1).Width = 80
            .Columns(2).Width = 250
        End With

        With DataGridView4_Agreement
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .DefaultCellStyle.ForeColor = Color.Black
            .Columns(0).Width = 50
            .Columns(1).Width = 80
            .Columns(2).Width = 250
        End With
        ' This first search runs only after every grid has been set up, so results land in grids
        ' that are already styled.
        Search_data_kpi()
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_data_kpi()
    End Sub

    Private Sub Combo_EM_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_EM_Name.SelectedIndexChanged
        ' SelectedIndexChanged can also fire when code sets the selection, for example while the
        ' form loads. The focus check limits the reload to changes the user makes.
        If Combo_EM_Name.Focused = True Then
            Search_data_kpi()
        End If
    End Sub

    ''' <summary>
    ''' Runs the five loaders one after another in a fixed order: follow-up, interested, name
    ''' summary, reservation, agreement.
    ''' </summary>
    Private Sub Search_data_kpi()
        Get_Data_To_GridView_count_folloDay()           'ติดตามงาน
        Get_datagridview_Interested()                   'Interested
        Get_datagridview2_Em_Name()                     'สรุปสวมแทน
        Get_datagridview_Reservation()                  'Reservation
        Get_datagridview_Agreement()                    'Agreement
    End Sub


    '/////////////////////ติดตามงาน////////////////////////////////////////////

    Private Sub Btn_Search_folloDay_Click(sender As Object, e As EventArgs) Handles Btn_Search_folloDay.Click
        ' This refreshes only the follow-up grid; the other four grids keep their current results.
        Get_Data_To_GridView_count_folloDay()
    End Sub

    Private Sub Combo_Status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Status.SelectedIndexChanged
        ' Uses the same focus guard as the employee combo, so setting the starting status text
        ' during load does not start an extra refresh.
        If Combo_Status.Focused = True Then
            Get_Data_To_GridView_count_folloDay()
        End If
    End Sub
End Class
