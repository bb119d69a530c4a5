' Lists buy-in receipts from tb_Receive for the current shop within a date range, filtered by
' status and free text, in DataGridView1. Each receipt is shown with its customer and any matching
' tb_sale row, and a bold totals row is added at the end. A click on the "..." column stores that
' row's bill ID and status in form fields and opens ContextMenuStrip1; its items act on the stored
' ID to open the receipt in Frm_Receive_New, print-preview it or delete it. Chk_4 is read from the
' user's account at Load and decides whether edit and delete are allowed and whether a new
' receipt's employee name can be changed. The grid can also be copied cell by cell into a new
' Excel workbook through COM interop. Searcth_Listview is the one refresh path: activation, a
' status change, Enter in the search box, the search button and a successful delete all go through
' it.
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Data.SqlTypes

Public Class Frm_Receive_List
    ''' <summary>
    ''' Holds the logged-in user's Chk_4 column as text; only the value "1" enables editing,
    ''' deleting and changing the employee name on a new receipt.
    ''' </summary>
    Dim Chk_4 As String
    ''' <summary>
    ''' Bil_R_ID and Status are filled from cells 3 and 14 of the last row clicked in the "..."
    ''' column, so every menu action works on that row, not on the grid's current selection.
    ''' </summary>
    Dim Bil_R_ID As String
    Dim Status As String
    ''' <summary>
    ''' Blocks a second refresh from Activated while one is running; Searcth_Listview sets it back
    ''' to False at its end. If a search throws before then, the flag stays True and later
    ''' activations skip the refresh.
    ''' </summary>
    Dim LoadErrorShown As Boolean = False
    Private Sub Frm_Receive_List_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Check permission
        M_cd.Sql = "select (FirstName+' '+LastName)as Name_Lastname , * from tb_User_Account where Username='" & Replace(Frm_main.StatusLabel_Username.Text, "'", "''") & "'"
        Dim Dt_Employee As DataTable = M_cd.cmd_excuteTeDataTable
        ' Rows(0) requires the username to match an account; an empty result throws here and the
        ' form fails to load.
        Chk_4 = Dt_Employee.Rows(0)("Chk_4").ToString

        'First Open Form
        DateTimePicker1.Value = M_gn.GetFirstDayOfYear(Today)
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today)
        'Combo Status
        Combo_Status.Items.Clear()
        ' "ทั้งหมด" is the no-filter choice: Searcth_Listview adds a status condition only for the
        ' other two values.
        Combo_Status.Items.Add("รับซื้อ")
        Combo_Status.Items.Add("ขายแล้ว")
        Combo_Status.Items.Add("ทั้งหมด")
        Combo_Status.Text = "รับซื้อ"
        'DataGridView1
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            ' Only the first three columns get fixed widths; the rest size to their displayed
            ' cells.
            .Columns(0).Width = 40
            .Columns(1).Width = 40
            .Columns(2).Width = 100
        End With
    End Sub
    ''' <summary>
    ''' Activated fires each time the form regains focus, including when a dialog opened from it
    ''' closes, so the list refreshes after editing.
    ''' </summary>
    Private Sub Frm_Receive_List_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        If LoadErrorShown Then Exit Sub
        LoadErrorShown = True
        Searcth_Listview()
    End Sub
    Private Sub Btn_Open_New_Click(sender As Object, e As EventArgs) Handles Btn_Open_New.Click
        open_create_reciveproduct()
    End Sub
    ''' <summary>
    ''' Prepares the shared Frm_Receive_New instance for a new receipt: it gets a generated ID,
    ''' saving is re-enabled and the status is fixed to "รับซื้อ". The employee name is prefilled
    ''' from the logged-in user and is editable only when Chk_4 is "1". ShowDialog blocks until the
    ''' dialog closes.
    ''' </summary>
    Friend Sub open_create_reciveproduct()
        With Frm_Receive_New
            .genarate_ID_Auto()
            .Btn_Save.Enabled = True
            .txt_Bil_ID_2.Enabled = True
            .Txt_Status.Text = "รับซื้อ"
            .Txt_Status.Enabled = False
            'Employee
            M_cd.Sql = "select (FirstName+' '+LastName)as Name_Lastname , * from tb_User_Account where Username='" & Replace(Frm_main.StatusLabel_Username.Text, "'", "''") & "'"
            Dim Dt_Employee As DataTable = M_cd.cmd_excuteTeDataTable
            .Txt_EM_Name.Text = Dt_Employee.Rows(0)("Name_Lastname").ToString
            If Chk_4 = "1" Then
                .Txt_EM_Name.Enabled = True
            Else
                .Txt_EM_Name.Enabled = False
            End If
            .ShowDialog()
        End With
    End Sub
    ''' <summary>
    ''' Despite its name, this handler is wired to Combo_Status, so every status choice reruns the
    ''' search.
    ''' </summary>
    Private Sub Txt_Status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Status.SelectedIndexChanged
        Searcth_Listview()
    End Sub
    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        ' Chr(13) is Enter; setting Handled stops the key from reaching the text box, and the text
        ' is reselected so the next search can be typed over it.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Searcth_Listview()
            txt_Search.Focus()
            txt_Search.SelectAll()
        End If
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Searcth_Listview()
    End Sub
    ''' <summary>
    ''' Builds one SQL query from the date pickers, shop ID, status and search text, refills the
    ''' grid from its result and, if any rows came back, appends a totals row for cost, sale price
    ''' and profit.
    ''' </summary>
    Friend Sub Searcth_Listview()
        ' Set the Cursor to Hour Glass
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        With DataGridView1
            Dim Date1 As String = M_gn.GetdateStart(DateTimePicker1.Value)
            Dim Date2 As String = M_gn.GetdateStart(DateTimePicker2.Value)
            Dim Shop_ID As String = Replace(Frm_main.StatusLbl_Shop_ID.Text, "'", "''")
            Dim SearchDB As String = Replace(txt_Search.Text, "'", "''")
            Dim Status_condt As String = ""
            Dim Search_Text As String = ""
            If Combo_Status.Text <> "ทั้งหมด" Then
                ' The status condition compares against the combo text as shown, so the list items
                ' must match the stored Bil_Status values exactly.
                Status_condt = " AND T1.Bil_Status = '" & Replace(Combo_Status.Text, "'", "''") & "' "
            End If
            ' The text filter is always added. With an empty search box the pattern is '%%', which
            ' matches any non-null value, so a row stays whenever one of the four columns is
            ' non-null.
            Search_Text = " AND ( T1.Bil_R_ID Like '%" & SearchDB & "%' " & " OR T3.Cus_Name_Last Like '%" & SearchDB & "%' " & " OR T1.Prd_Name Like '%" & SearchDB & "%' " & " OR T3.Cus_ID Like '%" & SearchDB & "%' ) "

            ' LEFT JOIN keeps receipts with no sale, and ISNULL turns their sale fields into ''
            ' and 0. INNER JOIN drops receipts whose customer row is missing. A receipt with
            ' several tb_sale rows appears once per sale row. Date_BilTH is formatted with the
            ' Thai culture.
            M_cd.Sql = "SELECT 
        format(T1.Date_Bil,'dd MMMM yyyy','TH') AS Date_BilTH,
        T1.Cus_ID, T1.Bil_R_ID, T1.Date_Bil, T1.Bil_R_ID2, T1.Bil_J_ID,
        T1.Prd_IMEI, T1.Prd_Name, T1.Prd_Bran, T1.Prd_Type, T1.Prd_Stock, T1.Prd_Remark,
        T1.EM_Name, T1.EM_Name2, T1.Bil_DateTime_at, T1.Bil_Status,
        T1.Prd_Price_rcv, T1.Prd_Price_sale,
        T3.Cus_Name_Last, T3.Cus_Address, T3.Cus_Address2, T3.Cus_Phone, 
        T3.Cus_Email, T3.Cus_Lineid, T3.Cus_Facebook,
        ISNULL(T2.Bil_S_ID,'') AS Bil_S_ID,
        ISNULL(T2.Prd_Price_cost,0) AS Prd_Price_cost,
        ISNULL(T2.Prd_Price_sale,0) AS Bil_Prd_Price_sale,
        ISNULL((T2.Prd_Price_sale-T2.Prd_Price_cost),0) AS Bil_Sale_Profit
    FROM tb_Receive T1
    LEFT JOIN tb_sale T2 ON T1.Bil_R_ID = T2.Bil_R_ID
    INNER JOIN tb_Customer T3 ON T1.Cus_ID = T3.Cus_ID
    WHERE 
        T1.Date_Bil BETWEEN '" & Date1 & "' AND '" & Date2 & "'
        AND T1.Shop_ID = '" & Shop_ID & "'" & Status_condt & Search_Text & " ORDER BY T1.Bil_R_ID ASC"
            Dim Da As DataTable = M_cd.cmd_excuteTeDataTable()
            ' Clearing first removes both the previous result and its totals row, so the row just
            ' added in the loop below is always at index i.
            .Rows.Clear()
            If Da.Rows.Count > 0 Then
                For i As Integer = 0 To Da.Rows.Count - 1
                    .Rows.Add()
                    .Rows(i).Height = 25
                    ' Cell 1 is a running number starting at 1, not a database value.
                    .Rows(i).Cells(1).Value = i + 1
                    .Rows(i).Cells(2).Value = Da.Rows(i)("Date_BilTH").ToString

                    .Rows(i).Cells(3).Value = Da.Rows(i)("Bil_R_ID").ToString
                    .Rows(i).Cells(4).Value = Da.Rows(i)("Prd_Type").ToString
                    .Rows(i).Cells(5).Value = Da.Rows(i)("Prd_Bran").ToString
                    .Rows(i).Cells(6).Value = Da.Rows(i)("Prd_Name").ToString
                    .Rows(i).Cells(7).Value = Da.Rows(i)("Prd_IMEI").ToString
                    .Rows(i).Cells(8).Value = Da.Rows(i)("Prd_Remark").ToString
                    .Rows(i).Cells(9).Value = Da.Rows(i)("Prd_Stock").ToString
                    .Rows(i).Cells(10).Value = Da.Rows(i)("Cus_Name_Last").ToString
                    .Rows(i).Cells(11).Value = Da.Rows(i)("Cus_Phone").ToString
                    ' CDbl requires a non-null price; a DBNull here would throw and leave the grid
                    ' half filled.
                    .Rows(i).Cells(12).Value = CDbl(Da.Rows(i)("Prd_Price_rcv")).ToString("#,##0.00")
                    .Rows(i).Cells(13).Value = CDbl(Da.Rows(i)("Prd_Price_sale")).ToString("#,##0.00")
                    .Rows(i).Cells(14).Value = Da.Rows(i)("Bil_Status").ToString
                    ' Sold receipts show their ID and status in green and all others in red.
                    If Da.Rows(i)("Bil_Status").ToString = "ขายแล้ว" Then
                        .Rows(i).Cells(3).Style.ForeColor = Color.Green
                        .Rows(i).Cells(14).Style.ForeColor = Color.Green
                    Else
                        .Rows(i).Cells(3).Style.ForeColor = Color.Red
                        .Rows(i).Cells(14).Style.ForeColor = Color.Red
                    End If
                    .Rows(i).Cells(15).Value = Da.Rows(i)("Bil_S_ID").ToString
                    .Rows(i).Cells(16).Value = CDbl(Da.Rows(i)("Prd_Price_cost")).ToString("#,##0.00")
                    .Rows(i).Cells(17).Value = CDbl(Da.Rows(i)("Bil_Prd_Price_sale")).ToString("#,##0.00")
                    .Rows(i).Cells(18).Value = CDbl(Da.Rows(i)("Bil_Sale_Profit")).ToString("#,##0.00")
                    ' The markup percent is profit over cost, written only for sold rows with a
                    ' nonzero cost. For example, cost 1,000 and sale 1,200 give a profit of 200
                    ' and "20.00 %". Unsold rows leave cell 19 empty.
                    If CDbl(Da.Rows(i)("Bil_Prd_Price_sale")) > 0 AndAlso CDbl(Da.Rows(i)("Prd_Price_cost")) <> 0 Then
                        Dim Profit As Double = (CDbl(Da.Rows(i)("Bil_Sale_Profit")) / CDbl(Da.Rows(i)("Prd_Price_cost"))) * 100
                        .Rows(i).Cells(19).Value = Profit.ToString("#,##0.00") & " %"
                    End If
                    .Rows(i).Cells(20).Value = Da.Rows(i)("Bil_J_ID").ToString
                    .Rows(i).Cells(21).Value = Da.Rows(i)("EM_Name").ToString
                    .Rows(i).Cells(22).Value = Da.Rows(i)("Bil_DateTime_at").ToString()
                    .Rows(i).Cells(16).Style.ForeColor = Color.Red
                    .Rows(i).Cells(17).Style.ForeColor = Color.Blue
                Next


                ' The totals are read back from grid columns 16 to 18 after the loop and before
                ' the totals row exists, so they cover exactly the listed rows.
                Dim Sum17 As Double = M_listview.Sum_Column_DataGridView(DataGridView1, 16)
                Dim Sum18 As Double = M_listview.Sum_Column_DataGridView(DataGridView1, 17)
                Dim MySumProfit As Double = M_listview.Sum_Column_DataGridView(DataGridView1, 18)


                Dim Format_Num As String = "###,###,##0.00"

                ' The count is taken before Rows.Add, so it equals the index the totals row
                ' receives.
                Dim ROW_Cellcolor As Integer = .Rows.Count
                .Rows.Add()
                .Rows(ROW_Cellcolor).Height = 25
                .Rows(ROW_Cellcolor).Cells(15).Value = "ยอดรวม"
                .Rows(ROW_Cellcolor).Cells(15).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Rows(ROW_Cellcolor).Cells(16).Value = Format(CDbl(Sum17), Format_Num)
                .Rows(ROW_Cellcolor).Cells(17).Value = Format(CDbl(Sum18), Format_Num)
                .Rows(ROW_Cellcolor).Cells(18).Value = Format(CDbl(MySumProfit), Format_Num)
                ' The overall percent uses the summed profit and summed cost; for example, a cost
                ' total of 3,000 and a profit total of 450 give "15.00 %". Unsold rows add 0 to
                ' both.
                If Sum17 <> 0 Then
                    Dim SumPercent As Double = (MySumProfit / Sum17) * 100
                    .Rows(ROW_Cellcolor).Cells(19).Value = SumPercent.ToString("#,##0.00") & " %"
                End If
                .Rows(ROW_Cellcolor).Cells(15).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                .Rows(ROW_Cellcolor).Cells(16).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                .Rows(ROW_Cellcolor).Cells(17).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                .Rows(ROW_Cellcolor).Cells(18).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                .Rows(ROW_Cellcolor).Cells(19).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                .Rows(ROW_Cellcolor).Cells(16).Style.ForeColor = Color.Red
                .Rows(ROW_Cellcolor).Cells(17).Style.ForeColor = Color.Blue
            End If
        End With
        LoadErrorShown = False
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub
    ''' <summary>
    ''' Reacts only to clicks in the column headed "...". The totals row has no value in cell 3, and
    ''' Nothing compares equal to "" in VB, so no menu opens for it. Any exception, for example from
    ''' an unexpected cell value, is shown as a message.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        Try
            With DataGridView1
                If .Columns(e.ColumnIndex).HeaderText = "..." Then
                    Bil_R_ID = .Rows(e.RowIndex).Cells(3).Value
                    Status = .Rows(e.RowIndex).Cells(14).Value
                    If Bil_R_ID <> "" Then
                        Dim mp = New System.Drawing.Point(MousePosition.X, MousePosition.Y)
                        ContextMenuStrip1.Show(mp)
                    End If
                End If
            End With
        Catch ex As Exception
            M_cd.msg_confirm("ผิดพลาด ! " & ex.Message, "แจ้งเตือน")
        End Try

    End Sub
    Private Sub Btn_Open_Bill_Click(sender As Object, e As EventArgs) Handles Btn_Open_Bill.Click
        Select_List_OK()
    End Sub
    ''' <summary>
    ''' Reloads the receipt chosen from the menu by the stored Bil_R_ID, limited to the current
    ''' shop, fills Frm_Receive_New with it and opens it as a dialog. Rows(0) throws if the receipt
    ''' was deleted after the list was loaded.
    ''' </summary>
    Private Sub Select_List_OK()
        ' Set the Cursor to Hour Glass
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        With Frm_Receive_New
            M_cd.Sql = "SELECT * FROM  tb_Receive A INNER JOIN tb_Customer B ON A.Cus_ID = B.Cus_ID Where A.Bil_R_ID ='" & Replace(Bil_R_ID, "'", "''") & "' AND A.Shop_ID ='" & Replace(Frm_main.StatusLbl_Shop_ID.Text, "'", "''") & "'"
            Dim Da_As_Receive_new As DataTable = M_cd.cmd_excuteTeDataTable
            .txt_Bil_ID.Text = Da_As_Receive_new.Rows(0)("Bil_R_ID").ToString
            ' The date text is converted back to a Date implicitly when it is assigned to the
            ' picker.
            .DateTimePicker1.Value = Da_As_Receive_new.Rows(0)("Date_Bil").ToString
            .txt_Bil_ID_2.Text = Da_As_Receive_new.Rows(0)("Bil_R_ID2").ToString
            .txt_Cus_ID.Text = Da_As_Receive_new.Rows(0)("Cus_ID").ToString
            .txt_Cus_Name.Text = Da_As_Receive_new.Rows(0)("Cus_Name_Last").ToString
            .Txt_Cus_Add.Text = Da_As_Receive_new.Rows(0)("Cus_Address") & " " & Da_As_Receive_new.Rows(0)("Cus_Address2") & " " & Da_As_Receive_new.Rows(0)("Cus_Phone")
            .Txt_Prd_id.Text = Da_As_Receive_new.Rows(0)("Prd_ID").ToString
            .Txt_Prd_IMEI_Serieal.Text = Da_As_Receive_new.Rows(0)("Prd_IMEI").ToString
            .Txt_Prd_Name_Model.Text = Da_As_Receive_new.Rows(0)("Prd_Name").ToString
            .Txt_Prd_Bran.Text = Da_As_Receive_new.Rows(0)("Prd_Bran").ToString
            .Txt_Prd_Type.Text = Da_As_Receive_new.Rows(0)("Prd_Type").ToString
            .Txt_Unlong.Text = Da_As_Receive_new.Rows(0)("Prd_Wieth").ToString
            .Txt_Prd_Stock.Text = Da_As_Receive_new.Rows(0)("Prd_Stock").ToString
            .Txt_Prd_Remark.Text = Da_As_Receive_new.Rows(0)("Prd_Remark").ToString
            .Txt_Price_RCV.Text = CDbl(Da_As_Receive_new.Rows(0)("Prd_Price_rcv")).ToString("#,##0.00")
            .Txt_Price_Sale.Text = CDbl(Da_As_Receive_new.Rows(0)("Prd_Price_sale")).ToString("#,##0.00")
            .Txt_EM_Name.Text = Da_As_Receive_new.Rows(0)("EM_Name").ToString
            .Txt_Status.Text = Da_As_Receive_new.Rows(0)("Bil_Status").ToString
            .Lbl_Bil_jumnum_ID.Text = Da_As_Receive_new.Rows(0)("Bil_J_ID").ToString
            ' A sold receipt opens read-only: the status box and Save are disabled and Lbl_Aret is
            ' shown.
            If Da_As_Receive_new.Rows(0)("Bil_Status").ToString = "ขายแล้ว" Then
                .Txt_Status.Enabled = False
                .Lbl_Aret.Visible = True
                .Btn_Save.Enabled = False
            End If
            ' Both pictures are cleared first so that a receipt without images does not show the
            ' previous receipt's images on the reused form.
            .PictureBox2_Cus.Image = Nothing
            .PictureBox1.Image = Nothing
            ' A DBNull or non-image value makes the cast or decoding fail, and the empty Catch
            ' leaves the picture blank. The MemoryStream is left open because Image.FromStream
            ' needs its stream for as long as the image lives.
            Try
                Dim pics As Byte() = DirectCast(Da_As_Receive_new.Rows(0)("Cus_pic"), Byte())
                Dim ms As New MemoryStream(pics)
                .PictureBox2_Cus.Image = Image.FromStream(ms)
            Catch ex As Exception

            End Try
            Try
                Dim pics As Byte() = DirectCast(Da_As_Receive_new.Rows(0)("Prd_image"), Byte())
                Dim ms As New MemoryStream(pics)
                .PictureBox1.Image = Image.FromStream(ms)
            Catch ex As Exception

            End Try
            .ShowDialog()
        End With
    End Sub
    ''' <summary>
    ''' The labels are reset on every opening because this handler may have appended a restriction
    ''' note the last time. Without Chk_4 = "1" both actions are disabled; with it, only sold
    ''' receipts cannot be deleted.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        Btn_Open_Bill.Text = "1. Edit แก้ไขใบสั่งซื้อ"
        Btn_Delete.Text = "4. Delete ลบใบสั่งซื้อ"
        If Chk_4 = "1" Then
            Btn_Open_Bill.Enabled = True
            If Status = "ขายแล้ว" Then
                Btn_Delete.Enabled = False
                Btn_Delete.Text = "4. Delete ลบใบสั่งซื้อ(ขายแล้ว)"
            Else
                Btn_Delete.Enabled = True
            End If
        Else
            Btn_Open_Bill.Enabled = False
            Btn_Delete.Enabled = False
            Btn_Open_Bill.Text = "1. Edit แก้ไขใบสั่งซื้อ(จำกัดรับสิทธิ์)"
            Btn_Delete.Text = "4. Delete ลบใบสั่งซื้อ(จำกัดสิทธิ์)"
        End If
    End Sub
    Private Sub Btn_Print_Preview_Click(sender As Object, e As EventArgs) Handles Btn_Print_Preview.Click
        ' Uses the bill ID stored by the last "..." click.
        M_bil.Print_Preview_Bill_Receive(Bil_R_ID)
    End Sub
    ''' <summary>
    ''' The dialog stores the chosen path in SaveFileDialog1.FileName, which Export_To_Excel reads.
    ''' </summary>
    Private Sub Btn_Export_Excel_Click(sender As Object, e As EventArgs) Handles Btn_Export_Excel.Click
        SaveFileDialog1.Title = "Save Excel File"
        SaveFileDialog1.Filter = "Excel files (*.xlsx)|*.xlsx|Excel Files (*.xls)|*.xls"
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Export_To_Excel()
        End If
    End Sub
    ''' <summary>
    ''' Starts a new Excel instance, writes every grid header into row 1 and the rows, including the
    ''' totals row, from row 2 down, then saves to the chosen file and releases the COM objects.
    ''' Excel cells are 1-based, so grid column k goes to sheet column k+1 and lines up with its
    ''' header; only grid cells 1 to 21 are copied.
    ''' </summary>
    Private Sub Export_To_Excel()
        Dim ExcelApp As Excel.Application = Nothing
        Dim xlWb As Excel.Workbook = Nothing
        Dim xlWs As Excel.Worksheet = Nothing
        Try
            With DataGridView1
                SaveFileDialog1.Title = "Save Excel File"
                SaveFileDialog1.Filter = "Excel files (*.xlsx)|*.xlsx|Excel Files (*.xls)|*.xls"
                ' An empty file name ends the export before Excel is started.
                If SaveFileDialog1.FileName = "" Then Exit Try
                ' Set the Cursor to Hour Glass
                System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
                ' Create a new instance of Excel.
                ExcelApp = New Excel.Application
                ' Create a new Workbook
                ExcelApp.Workbooks.Add()
                ' Connect to the Sheet once it's created
                xlWb = ExcelApp.ActiveWorkbook
                ' The worksheet is cast because ActiveSheet is returned as Object.
                xlWs = CType(xlWb.ActiveSheet, Excel.Worksheet)
                Dim intRow As Integer = 1
                Dim intCol As Integer = 1
                ' Write Headers (column names)
                Dim col As Integer
                For col = 0 To .Columns.Count - 1
                    xlWs.Cells(1, intCol) = .Columns(col).HeaderText.ToString()
                    intCol = intCol + 1
                Next
                ' here we have to write throw each row
                Dim r As Integer
                For r = 0 To .Rows.Count - 1
                    xlWs.Cells(r + 2, 2) = .Rows(r).Cells(1).Value
                    xlWs.Cells(r + 2, 3) = .Rows(r).Cells(2).Value
                    xlWs.Cells(r + 2, 4) = .Rows(r).Cells(3).Value
                    xlWs.Cells(r + 2, 5) = .Rows(r).Cells(4).Value
                    xlWs.Cells(r + 2, 6) = .Rows(r).Cells(5).Value
                    xlWs.Cells(r + 2, 7) = .Rows(r).Cells(6).Value
                    xlWs.Cells(r + 2, 8) = .Rows(r).Cells(7).Value
                    xlWs.Cells(r + 2, 9) = .Rows(r).Cells(8).Value
                    xlWs.Cells(r + 2, 10) = .Rows(r).Cells(9).Value
                    xlWs.Cells(r + 2, 11) = .Rows(r).Cells(10).Value
                    xlWs.Cells(r + 2, 12) = .Rows(r).Cells(11).Value
                    xlWs.Cells(r + 2, 13) = .Rows(r).Cells(12).Value
                    xlWs.Cells(r + 2, 14) = .Rows(r).Cells(13).Value
                    xlWs.Cells(r + 2, 15) = .Rows(r).Cells(14).Value
                    xlWs.Cells(r + 2, 16) = .Rows(r).Cells(15).Value
                    xlWs.Cells(r + 2, 17) = .Rows(r).Cells(16).Value
                    xlWs.Cells(r + 2, 18) = .Rows(r).Cells(17).Value
                    xlWs.Cells(r + 2, 19) = .Rows(r).Cells(18).Value
                    xlWs.Cells(r + 2, 20) = .Rows(r).Cells(19).Value
                    xlWs.Cells(r + 2, 21) = .Rows(r).Cells(20).Value
                    xlWs.Cells(r + 2, 22) = .Rows(r).Cells(21).Value
                Next
                ' Save Excel File
                xlWb.SaveAs(SaveFileDialog1.FileName)
                ' terminate Excel application
                ExcelApp.Workbooks.Close()
                ' Excel is quit before its objects are released, from sheet to workbook to
                ' application.
                ExcelApp.Quit()
                releaseObject(xlWs)
                releaseObject(xlWb)
                releaseObject(ExcelApp)
                ExcelApp = Nothing
                ' Set the Cursor to Default
                System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
                M_cd.msg_ok("ระบบได้ Export to Excel  ส่งออกสำเร็จ " & vbCrLf & "( " & SaveFileDialog1.FileName & " )", "สำเร็จ")
            End With
        Catch ex As Exception
            ' On failure the three references, any of which may still be Nothing, are passed with
            ' releaseObject to Quit_Excel.
            Quit_Excel(ExcelApp, xlWb, xlWs, AddressOf releaseObject)
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
            M_cd.msg_confirm("ผิดพลาด ! " & ex.Message, "แจ้งเตือน")
        End Try
    End Sub
    ''' <summary>
    ''' Asks for confirmation, then deletes the stored bill from tb_Receive for the current shop
    ''' only. If no row was affected it reports failure; otherwise it refreshes the list and then
    ''' reports success.
    ''' </summary>
    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click
        ' ถามเพื่อยืนยัน
        If M_cd.confirm("คุณต้องการลบใบสั่งซื้อ ( " & Bil_R_ID & " ) ใช่หรือไม่ ? ", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        Else
            '  ลบใบสั่งซื้อ
            M_cd.Sql = "delete from tb_Receive Where Bil_R_ID='" & Replace(Bil_R_ID, "'", "''") & "' AND Shop_ID ='" & Replace(Frm_main.StatusLbl_Shop_ID.Text, "'", "''") & "'"
            ' A count of 0 means no row matched the ID and shop.
            If M_cd.cmd_excuteNonquery = 0 Then
                M_cd.msg_confirm("ไม่สามารถลบได้ !", "แจ้งเตือน")
            Else
                Searcth_Listview()
                M_cd.msg_ok("ดำเนินการลบสำเร็จ", "สำเร็จ")
            End If
        End If
    End Sub
    ''' <summary>
    ''' ReleaseComObject lowers the reference count on the COM object. Setting obj to Nothing
    ''' changes only this ByVal copy, so Export_To_Excel clears ExcelApp itself. The Finally block
    ''' forces a collection whether or not the release succeeded.
    ''' </summary>
    Private Sub releaseObject(ByVal obj As Object)
        Try
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            GC.Collect()
        End Try
    End Sub
End Class
