' Lists receipts for a date range in a grid with a total row, and offers opening, editing,
' deleting and printing one receipt from a context menu. Search_Data builds a WHERE clause from
' the date pickers, the search box and the payment-type combo, runs the query and fills
' DataGridView1. Clicking the "..." column stores the receipt number in Bil_ID, which Open_Bil,
' Btn_Delete_Click and Btn_Print_Preview_Click then read. New and edit both fill
' frm_receipt_create and show it modally, differing in enabled fields and in the save button's
' text and colour. Each query is assigned to the shared Sql variable right before the
' parameterless helper call that follows it, so that order matters.
Imports System.Data.OleDb
Imports Telerik.Reporting
Imports DevExpress.XtraBars
Imports System.ComponentModel

Public Class frm_receipt_Bil_List
    ''' <summary>
    ''' Bil_ID holds the receipt number of the row last chosen through the "..." column. The edit,
    ''' delete and print handlers all act on this value, and it stays the same until another row is
    ''' chosen.
    ''' </summary>
    Dim Bil_ID, Cus_name As String
    ''' <summary>
    ''' Guard for the Activated handler: set True there before each load and set False again only
    ''' when Search_Data reaches its end.
    ''' </summary>
    Dim LoadErrorShown As Boolean = False
    ''' <summary>
    ''' Fills the payment filter with cash, transfer and all, defaulting to all. It styles the grid
    ''' and sets the date range to the current month. The list itself is first loaded by the
    ''' Activated handler.
    ''' </summary>
    Private Sub frm_invoice_Bil_List_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'การชำระ
        Combo_Type_pay.Items.Clear()
        Combo_Type_pay.Items.Add("เงินสด")
        Combo_Type_pay.Items.Add("เงินโอน")
        Combo_Type_pay.Items.Add("ทั้งหมด")
        Combo_Type_pay.Text = "ทั้งหมด"

        'Style Gridview
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            ' Columns 0 and 1 stay in view during horizontal scrolling; column 1 holds the running
            ' row number set by Search_Data.
            .Columns(0).Frozen = True
            .Columns(1).Frozen = True
        End With

        'วันที่
        DateTimePicker1.Value = GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = GetLastDayOfMonth(Today)

    End Sub
    Private Sub frm_invoice_Bil_List_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Skipped while a load runs or after one failed, so closing an error box does not load
        ' again; the next load that succeeds turns it back on.
        If LoadErrorShown Then Exit Sub
        LoadErrorShown = True
        Search_Data()
    End Sub
    ''' <summary>
    ''' Prepares frm_receipt_create for a new receipt and shows it modally. It sets today's date,
    ''' enables the ID fields and picks cash and VAT-inclusive defaults. It also adds one blank line
    ''' to the grid, generates the document number and loads the active bank books.
    ''' </summary>
    Private Sub Btn_Open_Click(sender As Object, e As EventArgs) Handles Btn_Open.Click

        Cursor.Current = Cursors.WaitCursor
        With frm_receipt_create

            'ตั้งค่าฟอร์ม
            .DateTimePicker1.Value = Today
            .Txt_Bil_ID.Enabled = True
            .Txt_Bil_ID_Form_Service.Enabled = True

            'ดึงพนักงานขายทั้งหมด เพราะ ผู้จัดการ,กรรมการ ต้องสามารถเข้าได้ทุกคน
            If M_permiss.Division = "กรรมการบริหาร" OrElse M_permiss.Classified = "หัวหน้าควบคุมงาน" _
                OrElse M_permiss.Classified = "ผู้จัดการ" Then
                Sql = "select CONCAT_WS(' ', FirstName, LastName) AS FullName from tb_User_Account Order by FullName ASC"
                cmd_excuteComboBoxAndListBox(.Combo_EM_Money)
                .Combo_EM_Money.Enabled = True
            Else
                .Combo_EM_Money.Text = M_permiss.Login_Fullname
                .Combo_EM_Money.Enabled = False
            End If

            'ประเภทการขาย
            .Combo_Type_M.Items.Clear()
            ' Open_Bil loads Bil_Tax_Type_Sale back into this combo, and Search_Data filters that
            ' column on these same two texts.
            .Combo_Type_M.Items.Add("เงินสด")
            .Combo_Type_M.Items.Add("โอน")
            .Combo_Type_M.Text = "เงินสด"

            .Combo_Type_Vat.Items.Clear()
            .Combo_Type_Vat.Items.Add("ราคารวมภาษี")
            .Combo_Type_Vat.Items.Add("ราคาไม่รวมภาษี")
            .Combo_Type_Vat.Text = "ราคารวมภาษี"

            'สร้าง Gridview
            With .DataGridView1
                ' Rows is the count taken before Add; it is used as the new row's index, and the
                ' row is numbered one higher. With an empty grid, the row is index 0 and shows 1.
                Dim Rows As Integer = .Rows.Count
                .Rows.Add()
                .Rows(Rows).Height = 30
                .Rows(Rows).Cells(2).Value = Rows + 1
                .Rows(Rows).Cells(3).Value = "" 'รหัสสินค้า
                .Rows(Rows).Cells(4).Value = "1" 'จำนวน
                .Rows(Rows).Cells(5).Value = "-" 'หน่วย
                .Rows(Rows).Cells(6).Value = "0.00" 'ราคา
                .Rows(Rows).Cells(7).Value = "0.00" 'ส่วนลด
                .Rows(Rows).Cells(8).Value = "0.00" 'ราคารวม
            End With

            'รันเลขที่เอกสารอัตโนมัติ
            .genarate_ID_Auto()

            'Combo Bankname
            Sql = "select Distinct (Book_Name+' '+Book_Loca)as Book_Name from TB_Book_Bank 
                Where Book_Status='เปิดใช้' AND (Activate1='1' OR Activate2='1' OR Activate3='1' OR Activate4='1')
                Order by Book_Name ASC"
            ' The list shows book name and location joined by one space, for books marked open
            ' with at least one of the four activation flags set. Open_Bil builds the same joined
            ' text to select an entry.
            cmd_excuteComboBoxAndListBox(.Combo_Book_Name)

            'ปุ่มบันทีก
            .btn_Save.Text = "บันทึกข้อมูล"
            ' New mode uses this blue label, while Open_Bil sets a different text in red, so the
            ' label tells the user which mode the form is in.
            .btn_Save.ForeColor = Color.Blue

            .ShowDialog()
        End With
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_Data()
    End Sub
    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        ' Enter (character 13) runs the search; marking the key handled stops the text box from
        ' processing it itself.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Search_Data()
        End If
    End Sub
    Private Sub Combo_Type_pay_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Type_pay.SelectedIndexChanged
        ' The Focused check limits searching to the user's own choices. Selection changes made
        ' from code while the combo lacks focus do not start a query.
        If Combo_Type_pay.Focused = True Then
            Search_Data()
        End If
    End Sub
    ''' <summary>
    ''' Called from Activated, the search button, Enter in the search box, the payment combo and
    ''' after a delete. Each call rebuilds the grid from scratch and adds a gray total row when any
    ''' rows come back.
    ''' </summary>
    Friend Sub Search_Data()

        Cursor.Current = Cursors.WaitCursor

        ' Single quotes are doubled because the text goes inside quoted SQL literals: A'B becomes
        ' A''B.
        Dim txt_Sql As String = Replace(txt_Search.Text.Trim, "'", "''")
        Dim txt_where As String = "TIV.Bil_Tax_Date BETWEEN '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "'"

        'ค้นหาข้อมูล
        If txt_Search.Text.Trim <> "" Then
            ' Matches the text anywhere in the customer name or the receipt number; an empty box
            ' adds no condition.
            txt_where &= " AND (TC.CS_Name LIKE '%" & txt_Sql & "%' OR TIV.Bil_Tax_ID LIKE '%" & txt_Sql & "%')"
        End If

        ' The cash option matches the stored cash text directly. The transfer option maps to the
        ' shorter stored transfer text, and the all option adds no condition.
        If Combo_Type_pay.Text = "เงินสด" Then
            txt_where &= " AND TIV.Bil_Tax_Type_Sale = 'เงินสด'"
        ElseIf Combo_Type_pay.Text = "เงินโอน" Then
            txt_where &= " AND TIV.Bil_Tax_Type_Sale = 'โอน'"
        End If

        'ดึงข้อมูล
        Sql = "
        SELECT 
            TIV.Bil_Tax_ID, 
            TIV.Bil_Tax_SaleID,
            TIV.Bil_Tax_Date,
            FORMAT(TIV.Bil_Tax_Date, 'dd MMM yyyy', 'TH') AS Bil_DateTH,
            TC.CS_Name,
            TIV.Bil_Tax_Type_Sale,
            TIV.Bil_Tax_Type_VatName,
            TIV.Bil_Tax_Qty,
            TIV.Bil_Tax_PriceS,
            TIV.Bil_Tax_Discount,
            TIV.Bil_Tax_PriceSNext,
            TIV.Bil_Tax_PriceSExvat,
            TIV.Bil_Tax_Vat_Persen,
            TIV.Bil_Tax_Vat,
            TIV.Bil_Tax_PriceSNext_Vat,
            TIV.Bil_Tax_Remark,
            TIV.Bil_Book_ID,
            TBB.Book_Name,
            TBB.Book_Bank_Name,
            TBB.Book_Loca,
            TIV.Bil_Tax_EM_Money
        FROM 
            tbl_receipt TIV
            INNER JOIN tb_Shop TSH ON TIV.Bil_Tax_Shop_ID = TSH.Shop_ID
            INNER JOIN tb_Customer TC ON TIV.Bil_Tax_CusID = TC.CS_ID
            LEFT JOIN TB_Book_Bank TBB ON TIV.Bil_Book_ID = TBB.Book_ID
        WHERE
            " & txt_where & "
        ORDER BY 
            TIV.Bil_Tax_ID ASC
        "
        ' Shop and customer are inner joins, so a receipt without a matching shop or customer row
        ' is left out. The bank book is a left join, and missing book columns give empty text in
        ' column 16. FORMAT with the TH culture gives the Thai date text for column 2.
        Dim Dt As DataTable = cmd_excuteTeDataTable()

        With DataGridView1
            ' Clearing first makes each search replace the grid rather than append to it; with no
            ' rows the grid stays empty and no total row is added.
            .Rows.Clear()
            If Dt.Rows.Count > 0 Then
                For i As Integer = 0 To Dt.Rows.Count - 1
                    Cursor.Current = Cursors.WaitCursor
                    .Rows.Add()
                    .Rows(i).Height = 28
                    ' Layout: 1 running number, 2 date, 3 receipt number, 4 customer, 5 payment
                    ' type, 6 to 13 amounts, 14 sale ID, 15 book ID, 16 book text, 17 remark, 18
                    ' collector. CellContentClick reads columns 3 and 4 by these indexes.
                    .Rows(i).Cells(1).Value = i + 1
                    .Rows(i).Cells(2).Value = Dt.Rows(i)("Bil_DateTH").ToString
                    .Rows(i).Cells(3).Value = Dt.Rows(i)("Bil_Tax_ID").ToString
                    .Rows(i).Cells(4).Value = Dt.Rows(i)("CS_Name").ToString
                    .Rows(i).Cells(5).Value = Dt.Rows(i)("Bil_Tax_Type_Sale").ToString
                    .Rows(i).Cells(6).Value = SafeToDoubleString(Dt.Rows(i)("Bil_Tax_Qty"), "#,##0.00")
                    .Rows(i).Cells(7).Value = SafeToDoubleString(Dt.Rows(i)("Bil_Tax_PriceS"), "#,##0.00")
                    .Rows(i).Cells(8).Value = SafeToDoubleString(Dt.Rows(i)("Bil_Tax_Discount"), "#,##0.00")
                    .Rows(i).Cells(9).Value = SafeToDoubleString(Dt.Rows(i)("Bil_Tax_PriceSNext"), "#,##0.00")
                    ' Column 10 carries a trailing percent sign and is left out of the totals
                    ' below.
                    .Rows(i).Cells(10).Value = SafeToDoubleString(Dt.Rows(i)("Bil_Tax_Vat_Persen"), "#,##0.00") & " %"
                    .Rows(i).Cells(11).Value = SafeToDoubleString(Dt.Rows(i)("Bil_Tax_PriceSExvat"), "#,##0.00")
                    .Rows(i).Cells(12).Value = SafeToDoubleString(Dt.Rows(i)("Bil_Tax_Vat"), "#,##0.00")
                    .Rows(i).Cells(13).Value = SafeToDoubleString(Dt.Rows(i)("Bil_Tax_PriceSNext_Vat"), "#,##0.00")
                    .Rows(i).Cells(14).Value = Dt.Rows(i)("Bil_Tax_SaleID").ToString
                    .Rows(i).Cells(15).Value = Dt.Rows(i)("Bil_Book_ID").ToString
                    .Rows(i).Cells(16).Value = Dt.Rows(i)("Book_Name").ToString & " " & Dt.Rows(i)("Book_Bank_Name").ToString & " " & Dt.Rows(i)("Book_Loca").ToString 'Book_Name , Book_Bank_Name , Book_Loca
                    .Rows(i).Cells(17).Value = Dt.Rows(i)("Bil_Tax_Remark").ToString
                    .Rows(i).Cells(18).Value = Dt.Rows(i)("Bil_Tax_EM_Money").ToString

                    'สีเอกสาร Recoding
                    .Rows(i).Cells(3).Style.ForeColor = Color.Blue
                Next

                'รวมราคา
                Dim Day_Sum As Double = Sum_Column_DataGridView(DataGridView1, 6)
                Dim PriceS_Sum As Double = Sum_Column_DataGridView(DataGridView1, 7)
                Dim Discount_Sum As Double = Sum_Column_DataGridView(DataGridView1, 8)
                Dim PriceSNext_Sum As Double = Sum_Column_DataGridView(DataGridView1, 9)
                Dim PriceSExvat_Sum As Double = Sum_Column_DataGridView(DataGridView1, 11)
                Dim Vat_Sum As Double = Sum_Column_DataGridView(DataGridView1, 12)
                Dim PriceSNext_Vat_Sum As Double = Sum_Column_DataGridView(DataGridView1, 13)

                ' Example: a sum of 1234567.5 is shown as 1,234,567.50.
                Dim Format_Number As String = "###,###,##0.00"
                Dim Rows As Integer = .Rows.Count()
                .Rows.Add()
                .Rows(Rows).Height = 25
                .Rows(Rows).Cells(5).Value = "ยอดรวม"
                .Rows(Rows).Cells(5).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Rows(Rows).Cells(6).Value = Format(Day_Sum, Format_Number)
                .Rows(Rows).Cells(7).Value = Format(PriceS_Sum, Format_Number)
                .Rows(Rows).Cells(8).Value = Format(Discount_Sum, Format_Number)
                .Rows(Rows).Cells(9).Value = Format(PriceSNext_Sum, Format_Number)
                .Rows(Rows).Cells(11).Value = Format(PriceSExvat_Sum, Format_Number)
                .Rows(Rows).Cells(12).Value = Format(Vat_Sum, Format_Number)
                .Rows(Rows).Cells(13).Value = Format(PriceSNext_Vat_Sum, Format_Number)
                ' Every cell of the total row is painted gray so it stands apart from the data
                ' rows.
                For j As Integer = 0 To .Columns.Count - 1
                    .Rows(Rows).Cells(j).Style.BackColor = Color.LightGray
                Next
            End If

        End With
        LoadErrorShown = False

        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Only clicks in the column titled "..." count. The receipt number and customer name are
    ''' copied into the form fields, and the menu opens at the mouse position. Exceptions are caught
    ''' and ignored; a click on the header gives row index -1, and that lookup is caught here.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        Try
            With DataGridView1
                If .Columns(e.ColumnIndex).HeaderText = "..." Then

                    Bil_ID = .Rows(e.RowIndex).Cells(3).Value 'เลขที่เอกสาร
                    Cus_name = .Rows(e.RowIndex).Cells(4).Value 'ชื่อลูกค้า

                    ' The total row has no receipt number, so its Bil_ID compares equal to empty
                    ' text and no menu appears.
                    If Bil_ID <> "" Then
                        Dim pos As Point = New Point(MousePosition.X, MousePosition.Y)
                        ContextMenuStrip1.Show(pos)
                    End If
                End If
            End With
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Runs every time the menu opens. Both items start disabled with the restricted label, and
    ''' each is turned on only by its matching permission key, so a permission change shows the next
    ''' time the menu opens.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        Btn_Open_Edit.Enabled = False
        Btn_Delete.Enabled = False

        Btn_Open_Edit.Text = "2. แก้ไขใบเสร็จรับเงิน(จำกัดสิทธิ์)"
        Btn_Delete.Text = "3. ลบ/ยกเลิกใบเสร็จ(จำกัดสิทธิ์)"

        If M_permiss.HasPermission("chk_64") Then '2. แก้ไขใบเสร็จรับเงิน
            Btn_Open_Edit.Enabled = True
            Btn_Open_Edit.Text = "2. แก้ไขใบเสร็จรับเงิน"
        End If

        If M_permiss.HasPermission("chk_65") Then '3. ลบ/ยกเลิกใบเสร็จ
            Btn_Delete.Enabled = True
            Btn_Delete.Text = "3. ลบ/ยกเลิกใบเสร็จ"
        End If
    End Sub
    Private Sub Btn_Open_Bill_Click(sender As Object, e As EventArgs) Handles Btn_Open_Edit.Click
        Open_Bil()
    End Sub
    ''' <summary>
    ''' Loads the receipt in Bil_ID with its shop, customer and bank book. It fills
    ''' frm_receipt_create and the check details on frm_receipt_ad_Pay_Check for editing, then shows
    ''' the create form modally.
    ''' </summary>
    Private Sub Open_Bil()
        Cursor.Current = Cursors.WaitCursor
        With frm_receipt_create

            'ดึงข้อมูล
            Sql = "Select T1.* , T2.Shop_Name,T2.Shop_Address,T2.Shop_Address2 , T3.* , isnull(T4.Book_Name,'')as Book_Name,isnull(T4.Book_Loca,'')as Book_Loca from tbl_receipt T1 inner join tb_Shop T2 ON T1.Bil_Tax_Shop_ID=T2.Shop_ID inner join tb_Customer T3 ON T1.Bil_Tax_CusID=T3.CS_ID Left join TB_Book_Bank T4 ON T1.Bil_Book_ID=T4.Book_ID Where T1.Bil_Tax_ID='" & Replace(Bil_ID, "'", "''") & "'"
            ' Dt.Rows(0) expects the query to return the receipt; with no match, the indexing
            ' throws before the form is shown.
            Dim Dt As DataTable = cmd_excuteTeDataTable()
            .Txt_Bil_ID.Text = Dt.Rows(0)("Bil_Tax_ID").ToString
            .DateTimePicker1.Value = Dt.Rows(0)("Bil_Tax_Date").ToString
            .Txt_Shop_ID.Text = Dt.Rows(0)("Bil_Tax_Shop_ID").ToString
            .Txt_Shop_Name.Text = Dt.Rows(0)("Shop_Name").ToString
            .Txt_Shop_Add.Text = Dt.Rows(0)("Shop_Address").ToString & " " & Dt.Rows(0)("Shop_Address2").ToString
            .Txt_Bil_ID_Form_Service.Text = Dt.Rows(0)("Bil_Tax_SaleID").ToString

            ' Options are rebuilt before the stored text is set, so a stored cash or transfer
            ' value matches a listed entry.
            .Combo_Type_M.Items.Clear()
            .Combo_Type_M.Items.Add("เงินสด")
            .Combo_Type_M.Items.Add("โอน")
            .Combo_Type_M.Text = Dt.Rows(0)("Bil_Tax_Type_Sale").ToString

            .Combo_Type_Vat.Items.Clear()
            .Combo_Type_Vat.Items.Add("ราคารวมภาษี")
            .Combo_Type_Vat.Items.Add("ราคาไม่รวมภาษี")
            .Combo_Type_Vat.Text = Dt.Rows(0)("Bil_Tax_Type_VatName").ToString

            ' The stored rate is shown with two decimals: 7 becomes 7.00.
            .Combo_Vat_Persen.Text = CType(Dt.Rows(0)("Bil_Tax_Vat_Persen"), Double).ToString("#,##0.00")

            .Txt_Remark.Text = Dt.Rows(0)("Bil_Tax_Remark").ToString
            .Combo_EM_Money.Text = Dt.Rows(0)("Bil_Tax_EM_Money").ToString

            .Txt_Cus_ID.Text = Dt.Rows(0)("CS_ID").ToString
            .Txt_CusName.Text = Dt.Rows(0)("CS_Name")
            .Txt_CusAdd.Text = Dt.Rows(0)("CS_ad1").ToString & " " & Dt.Rows(0)("CS_ad2").ToString & " " & Dt.Rows(0)("CS_ad3").ToString & " " & Dt.Rows(0)("CS_ad4").ToString & " " & Dt.Rows(0)("CS_ad5").ToString & " " & Dt.Rows(0)("CS_ad6").ToString & " " & Dt.Rows(0)("CS_ad7").ToString & " " & Dt.Rows(0)("CS_Post_ID").ToString

            'เช็ค
            With frm_receipt_ad_Pay_Check
                ' Check details are written into frm_receipt_ad_Pay_Check, which this method does
                ' not display, so that form already holds this receipt's check data.
                .Combo_Bank_Name.Text = Dt.Rows(0)("Bil_Tax_BankName").ToString 'ธนาคาร
                .Combo_Bank_NameSub.Text = Dt.Rows(0)("Bil_Tax_BankNameSub").ToString 'ธนาคารสาขา
                .Txt_Number_CheckID.Text = Dt.Rows(0)("Bil_Tax_NumberCheck").ToString 'เลขที่เช็ค
                .DateTimePicker1_Check.Value = Dt.Rows(0)("Bil_Tax_DateCheck").ToString

            End With

            'เอกสารการรับเงิน
            Sql = "select Distinct (Book_Name+' '+Book_Loca)as Book_Name from TB_Book_Bank 
Where Book_Status='เปิดใช้' AND (Activate1='1' OR Activate2='1' OR Activate3='1' OR Activate4='1')
Order by Book_Name ASC"
            ' The book list is reloaded, and the entry is chosen by the same name-and-location
            ' text the list query builds. The combo is then locked so an edit cannot move the
            ' receipt to another book; Lbl_Book_ID keeps the stored book ID.
            cmd_excuteComboBoxAndListBox(.Combo_Book_Name)
            .Combo_Book_Name.Text = Dt.Rows(0)("Book_Name").ToString & " " & Dt.Rows(0)("Book_Loca").ToString
            .Lbl_Book_ID.Text = Dt.Rows(0)("Bil_Book_ID").ToString
            .Combo_Book_Name.Enabled = False

            'รายการสินค้า
            With .DataGridView1
                ' Detail lines come from joining the header to tbl_receipt_detail on the receipt
                ' number. The grid is cleared first so lines from an earlier opening do not
                ' remain.
                Sql = "Select * from tbl_receipt TIV inner join tbl_receipt_detail TIVS ON TIV.Bil_Tax_ID=TIVS.BilS_Tax_ID Where TIV.Bil_Tax_ID='" & Replace(Bil_ID, "'", "''") & "'"
                Dim Dt3 As DataTable = cmd_excuteTeDataTable()
                .Rows.Clear()

                For i As Integer = 0 To Dt3.Rows.Count - 1
                    Cursor.Current = Cursors.WaitCursor
                    .Rows.Add()
                    .Rows(i).Height = 30
                    ' Line numbers restart at 1. Product text goes in column 3, and quantity,
                    ' unit, price, discount and net amount go in columns 4 to 8, the same layout
                    ' Btn_Open_Click uses for its blank line.
                    .Rows(i).Cells(2).Value = i + 1
                    .Rows(i).Cells(3).Value = Dt3.Rows(i)("BilS_Prd_Name").ToString 'รหัส
                    .Rows(i).Cells(4).Value = CType(Dt3.Rows(i)("BilS_Qty"), Double).ToString("#,##0.00")
                    .Rows(i).Cells(5).Value = Dt3.Rows(i)("BilS_Prd_Unit").ToString
                    .Rows(i).Cells(6).Value = CType(Dt3.Rows(i)("BilS_Price"), Double).ToString("#,##0.00")
                    .Rows(i).Cells(7).Value = CType(Dt3.Rows(i)("BilS_Discount"), Double).ToString("#,##0.00")
                    .Rows(i).Cells(8).Value = CType(Dt3.Rows(i)("BilS_PriceNet"), Double).ToString("#,##0.00")
                Next
            End With

            ' Runs after all lines are in the grid, so its calculation covers them.
            .Calcurator_Gridview()

            ' The receipt number is locked in edit mode, and the red button label marks the form
            ' as editing.
            .Txt_Bil_ID.Enabled = False

            .btn_Save.Text = "แก้ไขข้อมูล"
            .btn_Save.ForeColor = Color.Red

            .ShowDialog()
        End With
    End Sub
    ''' <summary>
    ''' After confirmation, deletes the detail lines and then the header for Bil_ID, both limited to
    ''' the shop in Frm_main.Lbl_ShopID. It then refreshes this list and any of the three related
    ''' forms that are visible.
    ''' </summary>
    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click
        Dim result = confirm("คุณต้องการลบใบเสร็จเลขที่ (" & Bil_ID & ")   ใช่หรือไม่ ?", "ยืนยัน")
        If result = vbNo Then
            Return
        End If
        Cursor.Current = Cursors.WaitCursor

        'ลบข้อมูล
        Sql = "delete FROM tbl_receipt_detail Where BilS_Tax_ID='" & Replace(Bil_ID, "'", "''") & "' AND BilS_Tax_Shop_ID='" & Replace(Frm_main.Lbl_ShopID.Text, "'", "''") & "'"
        ' Detail lines go first. If this removes zero rows, the method stops with an error before
        ' the header is touched, so a receipt with no detail lines for this shop is not deleted
        ' here.
        Dim resultDT As Integer = cmd_excuteNonquery()
        If resultDT = 0 Then
            msg_error("ไม่สามารถลบข้อมูล tbl_receipt_detail ได้ !", "ผิดพลาด")
            Return
        End If

        Sql = "delete FROM tbl_receipt Where Bil_Tax_ID='" & Replace(Bil_ID, "'", "''") & "' AND Bil_Tax_Shop_ID='" & Replace(Frm_main.Lbl_ShopID.Text, "'", "''") & "'"
        Dim resultDP As Integer = cmd_excuteNonquery()
        ' Zero affected rows here means no header matched both the receipt number and the shop.
        If resultDP = 0 Then
            msg_error("ไม่สามารถลบข้อมูลได้ !", "ผิดพลาด")
            Return
        End If

        PlaySoundEffect_Delete()

        'refresh
        Search_Data()

        ' Only forms that are already visible are refreshed.
        If frm_Money_Total_Home.Visible = True Then
            frm_Money_Total_Home.Search_Data_To_Gridview()
        End If
        If frm_Money_Total_Project.Visible = True Then
            frm_Money_Total_Project.Search_Data()
        End If
        If frm_Book_Bank_Lis.Visible = True Then
            frm_Book_Bank_Lis.Get_Data_To_GridView1()
        End If

        'ผลลัพท์
        msg_ok("ลบข้อมูล สำเร็จ", "สำเร็จ")
    End Sub
    ''' <summary>
    ''' Builds one query for the receipt with its shop, customer and detail lines and hands it to a
    ''' Telerik SqlDataSource for the report. It also runs the same query locally to read the total
    ''' and payment type for report text boxes.
    ''' </summary>
    Private Sub Btn_Print_Preview_Click(sender As Object, e As EventArgs) Handles Btn_Print_Preview.Click
        Cursor.Current = Cursors.WaitCursor
        With frm_Repot_Print_Preview
            Cursor.Current = Cursors.WaitCursor

            'คิวรี่ข้อมูล
            Sql = String.Format("Select FORMAT(TIV.Bil_Tax_Date,'dd MMMM yyyy','TH')as Bil_DateTH,FORMAT(TIV.Bil_Tax_DateCheck,'dd MMMM yyyy','TH')as DateCheckTH,* from tbl_receipt " &
                   "TIV inner join tb_Shop TSH ON TIV.Bil_Tax_Shop_ID=TSH.Shop_ID " &
                   "inner join tb_Customer TC ON TIV.Bil_Tax_CusID=TC.CS_ID " &
                   "inner join tbl_receipt_detail TIVS ON TIV.Bil_Tax_ID=TIVS.BilS_Tax_ID " &
                   "Where TIV.Bil_Tax_ID='" & Replace(Bil_ID, "'", "''") & "'")

            'Telerik
            Dim Print_Preview_Bil_receipt As New Print_Preview_Bil_receipt()
            Dim sqlDataSource1 As New SqlDataSource()
            ' Cn_Report is used while the connection switch setting is blank, Cn_Report2
            ' otherwise; both branches use the same query.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                sqlDataSource1.ConnectionString = Cn_Report
                sqlDataSource1.SelectCommand = Sql
            Else
                sqlDataSource1.ConnectionString = Cn_Report2
                sqlDataSource1.SelectCommand = Sql
            End If

            'เงื่อนไข
            Dim G1 As New MoneyExt()

            ' The inner join to detail lines yields one row per line, each carrying the same
            ' header columns, so Rows(0) gives the receipt total. A receipt without detail lines
            ' returns no rows, and this indexing throws.
            Dim Dt As DataTable = cmd_excuteTeDataTable()
            Dim Money As Double = CType(Dt.Rows(0)("Bil_Tax_PriceSNext_Vat"), Double)
            ' MoneyExt spells out the VAT-inclusive total in Thai words, and the result is wrapped
            ' in parentheses.
            Dim MoneyNum As String = G1.NumberToThaiWord(Money)
            Print_Preview_Bil_receipt.Txt_Money_TH.Value = "( " & MoneyNum & " )"

            'ถ้าเป็นเงินสด จะซ่อน วันที่เช็ค
            If Dt.Rows(0)("Bil_Tax_Type_Sale").ToString = "เงินสด" Then
                Print_Preview_Bil_receipt.Txt_DateCheckTH.Value = ""
            End If


            ' The report is labelled as a copy.
            Print_Preview_Bil_receipt.Txt_Mater_Coppy.Value = "สำเนา"

            'เปิดรายงาน
            Print_Preview_Bil_receipt.DataSource = sqlDataSource1
            .ReportViewer_PrintPreview.ReportSource = Print_Preview_Bil_receipt
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()
        End With
    End Sub
End Class
