' Form for choosing items to receipt, laid out as four navigation pages, each with a status filter
' combo and a grid. On load it sets two date ranges from Today, gives every status combo the same
' three options with the first as default, styles the four grids, fills a home-name combo from the
' database for the customer ID held on frm_receipt_create, and then fills all four grids. The side
' buttons only switch pages. The search button and a user change of the reservation status refresh
' only the first grid.
Imports DevExpress.Utils.Internal
Imports Telerik.Reporting.Processing
Partial Public Class frm_receipt_selece_fom_Bil
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frm_invoice_selece_fom_Bil_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon

        ' The bounds are computed from Today by M_gn, so each opening of the form starts from the
        ' current date, not from the last values the user chose.
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today) 'ตั้งค่าเริ่มต้นให้กับวันที่จอง
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today) 'ตั้งค่าเริ่มต้นวันที่จอง
        DateTimePicker3.Value = M_gn.GetFirstDayOfMonth(Today) 'ตั้งค่าเริ่มต้นวันที่ขาย
        DateTimePicker4.Value = M_gn.GetLastDayOfMonth(Today) 'ตั้งค่าเริ่มต้นวันที่ขาย

        'สำหรับการจอง
        Combo_Status_Reservation.Items.Clear() 'ล้างข้อมูลใน combo
        Combo_Status_Reservation.Items.Add("ยังไม่ออกใบเสร็จรับเงิน") 'สถานะเป็นหนี้ยังไม่ได้จ่าย
        Combo_Status_Reservation.Items.Add("ออกใบเสร็จรับเงินแล้ว") 'สถานะชำระแล้ว
        Combo_Status_Reservation.Items.Add("แสดงทั้งหมด") 'แสดงทั้งหมด
        ' Setting Text to a string that matches an item selects that item, which raises
        ' SelectedIndexChanged; the handler at the end of this form ignores this case because the
        ' combo does not have focus.
        Combo_Status_Reservation.Text = "ยังไม่ออกใบเสร็จรับเงิน" 'กำหนดค่าเริ่มต้นให้เป็นเป็นหนี้

        'สำหรับงวดดาวน์
        Combo_Status_Purchase.Items.Clear() 'ล้างข็อมูลใน combo 
        Combo_Status_Purchase.Items.Add("ยังไม่ออกใบเสร็จรับเงิน") 'สถานะเป็นหนี้ยังไม่ได้จ่าย
        Combo_Status_Purchase.Items.Add("ออกใบเสร็จรับเงินแล้ว") 'สถานะชำระแล้ว
        Combo_Status_Purchase.Items.Add("แสดงทั้งหมด") 'แสดงทั้งหมด
        Combo_Status_Purchase.Text = "ยังไม่ออกใบเสร็จรับเงิน" 'กำหนดค่าเริ่มต้นให้เป็นเป็นหนี้

        'สำหรับขายฝาก
        Combo_Status_Num_Of_Pay.Items.Clear() 'ล้างข็อมูลใน combo 
        Combo_Status_Num_Of_Pay.Items.Add("ยังไม่ออกใบเสร็จรับเงิน") 'สถานะเป็นหนี้ยังไม่ได้จ่าย
        Combo_Status_Num_Of_Pay.Items.Add("ออกใบเสร็จรับเงินแล้ว") 'สถานะชำระแล้ว
        Combo_Status_Num_Of_Pay.Items.Add("แสดงทั้งหมด") 'แสดงทั้งหมด
        Combo_Status_Num_Of_Pay.Text = "ยังไม่ออกใบเสร็จรับเงิน" 'กำหนดค่าเริ่มต้นให้เป็นเป็นหนี้


        Combo_Status_Sale.Items.Clear() 'ล้างข็อมูลใน combo 
        Combo_Status_Sale.Items.Add("ยังไม่ออกใบเสร็จรับเงิน") 'สถานะเป็นหนี้ยังไม่ได้จ่าย
        Combo_Status_Sale.Items.Add("ออกใบเสร็จรับเงินแล้ว") 'สถานะชำระแล้ว
        Combo_Status_Sale.Items.Add("แสดงทั้งหมด") 'แสดงทั้งหมด
        Combo_Status_Sale.Text = "ยังไม่ออกใบเสร็จรับเงิน" 'กำหนดค่าเริ่มต้นให้เป็นเป็นหนี้

        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter  'จัดกลาง
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            ' These fixed column indexes need the columns to exist in the designer before Load
            ' runs; a grid with fewer columns throws here.
            .Columns(0).Width = 30
            .Columns(1).Width = 100
            .Columns(5).Width = 140
        End With
        With DataGridView2
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter  'จัดกลาง
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .Columns(0).Width = 30
            .Columns(7).Width = 100
            .Columns(8).Width = 100
            .Columns(9).Width = 120
        End With
        'ทำให้ comboin Gridview
        M_cd.Sql = "SELECT Distinct T5.H_Name  FROM TB_Purchase_agreement T1 inner join TB_Customer T2 ON T1.Cus_ID=T2.CS_ID " &
            "inner join TB_Purchase_numofpay T3 ON T1.Pu_ID=T3.Pu_ID Left join tbl_receipt T4 ON (T3.Pu_ID+'-'+ T3.Num_of_Pay)=T4.Bil_Tax_SaleID " &
            "inner join TB_Home T5 ON T1.Home_ID=T5.H_ID Where T1.Cus_ID='" & Replace(frm_receipt_create.Txt_Cus_ID.Text, "'", "''") & "' ORDER BY T5.H_Name ASC"

        M_cd.cmd_excuteComboBoxAndListBox(Combo_Home_Name)
        ' The "all" entry is added after the query results, so it is placed after the home names,
        ' and it is set as the default text.
        Combo_Home_Name.Items.Add("ทั้งหมด")
        Combo_Home_Name.Text = "ทั้งหมด"

        With DataGridView3
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter  'จัดกลาง
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .Columns(0).Width = 30
            .Columns(8).Width = 140
            .Columns(9).Width = 140
            .Columns(10).Width = 80
        End With

        With DataGridView4
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter  'จัดกลาง
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .Columns(0).Width = 30
            .Columns(8).Width = 140
            .Columns(9).Width = 140
            .Columns(10).Width = 80
        End With
        ' These calls run last, after the date pickers, status combos and grid styles have their
        ' startup values.
        Get_Data_To_GridView1()
        Get_Data_To_GridView2()
        Get_Data_To_GridView3()
        Get_Data_To_GridView4()
    End Sub

    ''' <summary>
    ''' Each accordion element or button shows one of the four pages; no grid is reloaded when the
    ''' page changes.
    ''' </summary>
    Private Sub AccordionControlElement2_Click(sender As Object, e As EventArgs) Handles AccordionControlElement2.Click
        NavigationFrame1.SelectedPage = NavigationPage1

    End Sub

    Private Sub AccordionControlElement3_Click(sender As Object, e As EventArgs) Handles AccordionControlElement3.Click
        NavigationFrame1.SelectedPage = NavigationPage2
    End Sub

    Private Sub Btn_instalment_Price_Click(sender As Object, e As EventArgs) Handles Btn_instalment_Price.Click
        NavigationFrame1.SelectedPage = NavigationPage3
    End Sub

    Private Sub Btn_Bil_Sale_Click(sender As Object, e As EventArgs) Handles Btn_Bil_Sale.Click
        NavigationFrame1.SelectedPage = NavigationPage4
    End Sub

    ''' <summary>
    ''' Only the first grid is refreshed; the other grids keep the rows they were given at load.
    ''' </summary>
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub

    Private Sub Combo_Status_Reservation_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Status_Reservation.SelectedIndexChanged
        ' The Focused check lets only a user's choice trigger a reload; the change raised by
        ' setting Text during Load is skipped, so the grid is not filled twice.
        If Combo_Status_Reservation.Focused = True Then
            Get_Data_To_GridView1()
        End If
    End Sub


End Class
