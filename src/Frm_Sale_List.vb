' Lists the current shop's sales bills in a grid, filtered by a date range and a free-text key,
' and lets the user open, print, delete or export a chosen bill. Load reads the logged-in user's
' permission columns and sets the date pickers to the current month, and Activated then runs the
' search. Every query sets M_cd.Sql first, calls New_Command to build M_cd.cmd, adds its
' parameters and then runs through Get_DataTable or ExecuteNonQuery, so that order must be kept.
' Clicking the "..." column stores the row's bill IDs in Bil_S_ID and Bil_R_ID and shows the
' context menu, whose open, print and delete handlers act on those fields.
Imports System.ComponentModel
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.IO
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Interop
Imports Telerik.Reporting
Imports Telerik.Reporting.Processing

Public Class Frm_Sale_List
    ''' <summary>
    ''' Permission flag from the user's account row; ContextMenuStrip1_Opening enables the open and
    ''' delete items only when it is "1".
    ''' </summary>
    Dim Chk_4 As String
    Dim Chk_8 As String
    ''' <summary>
    ''' Sale bill ID of the row last picked through the "..." column. It is Nothing until then,
    ''' which is why the queries pass If(Bil_S_ID, "").
    ''' </summary>
    Dim Bil_S_ID As String
    ''' <summary>
    ''' Receive bill ID from column 17 of that same row, used by delete to reset the linked
    ''' tb_Receive row.
    ''' </summary>
    Dim Bil_R_ID As String
    ''' <summary>
    ''' Activated sets this to True before searching, and Searcth_Listview resets it to False only
    ''' on its last lines. If a search throws, the flag stays True and later activations skip the
    ''' search.
    ''' </summary>
    Dim LoadErrorShown As Boolean = False
    Private Sub Frm_Sale_List_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim s As String
        s = ""
        ' Row 0 is read with no count check, so the username shown on the main form's status label
        ' must exist in tb_User_Account.
        s &= "select (FirstName+' '+LastName)as Name_Lastname , * from tb_User_Account "
        s &= "where Username=@Username"
        M_cd.Sql = s
        New_Command()
        M_cd.cmd.Parameters.AddWithValue("Username", Frm_main.StatusLabel_Username.Text)
        Dim dt As DataTable
        dt = Get_DataTable()
        Chk_4 = dt.Rows(0)("Chk_4").ToString
        Chk_8 = dt.Rows(0)("Chk_8").ToString

        ' The default range is the whole current month, computed by the M_gn helpers.
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today)

        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            ' The first three columns get fixed widths, and the rest autosize to their displayed
            ' cells. Column 1 holds the running number and column 2 the Thai-format date.
            .Columns(0).Width = 40
            .Columns(1).Width = 40
            .Columns(2).Width = 100
        End With
    End Sub
    ''' <summary>
    ''' Opens the connection through M_cd.connect, then builds the command on Cn when the
    ''' Swicht_ConnectionString_Control setting is empty and on Cn2 otherwise. Parameters are
    ''' cleared so each caller starts with none.
    ''' </summary>
    Private Sub New_Command()
        M_cd.connect()
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If
        M_cd.cmd.Parameters.Clear()
    End Sub
    ''' <summary>
    ''' Runs whatever M_cd.cmd holds at the moment, so it must come after New_Command and the
    ''' parameter adds. It returns every result row in a new table.
    ''' </summary>
    Private Function Get_DataTable() As DataTable
        Dim dt As New DataTable
        Dim da As New SqlClient.SqlDataAdapter(M_cd.cmd)
        da.Fill(dt)
        Return dt
    End Function
    ''' <summary>
    ''' The form activates again when a modal child dialog closes, so the list reloads after a bill
    ''' is added or edited.
    ''' </summary>
    Private Sub Frm_Receive_List_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        If LoadErrorShown Then Exit Sub
        LoadErrorShown = True
        Searcth_Listview()
    End Sub
    ''' <summary>
    ''' Prepares Frm_Sale_New for a new bill: it generates the ID, enables saving and locks the
    ''' status box to a fixed status literal before showing the form modally. The list refreshes
    ''' through Activated once this form regains focus.
    ''' </summary>
    Private Sub Btn_Open_New_Click(sender As Object, e As EventArgs) Handles Btn_Open_New.Click
        With Frm_Sale_New
            .genarate_ID_Auto()
            .Btn_Save.Enabled = True
            .txt_Bil_ID_2.Enabled = True
            .Txt_Status.Text = "รับซื้อ"
            .Txt_Status.Enabled = False
            .ShowDialog()
        End With
    End Sub
    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        ' Enter runs the search, and Handled stops the key from reaching the text box. The text is
        ' then selected so the next typed key replaces the old key.
        If e.KeyChar = Chr(Keys.Enter) Then
            e.Handled = True
            Searcth_Listview()
            txt_Search.Focus()
            txt_Search.SelectAll()
        End If
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Searcth_Listview()
    End Sub
    Friend Sub Searcth_Listview()
        Cursor.Current = Cursors.WaitCursor
        With DataGridView1
            ' Both bounds go through the same M_gn.GetdateStart helper and are passed as strings
            ' to BETWEEN, which includes both ends.
            Dim DateA As String = M_gn.GetdateStart(DateTimePicker1.Value)
            Dim DateB As String = M_gn.GetdateStart(DateTimePicker2.Value)
            Dim Shop_ID = Frm_main.StatusLbl_Shop_ID.Text
            Dim _key = txt_Search.Text

            Dim Search As String
            ' The key is bound as a parameter and wrapped in % on both sides. An empty key becomes
            ' '%' and matches any non-null value, so an empty box keeps every row in the date and
            ' shop range.
            Search = " AND ( A.Bil_S_ID Like '%' + @key + '%' " & _
                               " OR B.Cus_Name_Last Like '%' + @key + '%' " & _
                               " OR A.Prd_Name Like '%' + @key + '%' " & _
                               " OR B.Cus_ID Like '%' + @key + '%' ) "

            ' FORMAT with the 'TH' culture gives Thai month names for display. The inner join
            ' drops sales with no matching customer, and the rows are ordered by bill ID.
            Dim sql As String = "SELECT 
        FORMAT(A.Date_Bil,'dd MMMM yyyy','TH') AS Date_BilTH,
        A.Cus_ID, A.Bil_S_ID, A.Date_Bil, A.Bil_S_ID2,
        A.Prd_IMEI, A.Prd_Name, A.Prd_Bran, A.Prd_Type,
        A.Prd_Stock, A.Prd_Remark, A.EM_Name, A.EM_Name2,
        A.Bil_DateTime_at, A.Bil_Status, A.Bil_R_ID,
        A.Prd_Price_cost, A.Prd_Price_sale, A.Bil_Sale_Profit,
        B.Cus_Name_Last, B.Cus_Address, B.Cus_Address2,
        B.Cus_Phone, B.Cus_Email, B.Cus_Lineid, B.Cus_Facebook
    FROM tb_Sale A
    INNER JOIN tb_Customer B ON A.Cus_ID = B.Cus_ID
    WHERE
        A.Date_Bil BETWEEN @DateA AND @DateB
        AND A.Shop_ID = @Shop_ID" & Search & " ORDER BY A.Bil_S_ID ASC"
            M_cd.Sql = sql
            New_Command()
            M_cd.cmd.Parameters.AddWithValue("DateA", DateA)
            M_cd.cmd.Parameters.AddWithValue("DateB", DateB)
            M_cd.cmd.Parameters.AddWithValue("Shop_ID", Shop_ID)
            M_cd.cmd.Parameters.AddWithValue("key", _key)
            Dim dt As DataTable
            dt = Get_DataTable()

            ' The grid is unbound, so rows are cleared and added by hand. Grid row i matches dt
            ' row i, and the totals row goes after them.
            .Rows.Clear()
            If dt.Rows.Count > 0 Then
                For i = 0 To dt.Rows.Count - 1
                    .Rows.Add()
                    .Rows(i).Height = 25
                    ' Cell 1 is a 1-based running number. Cells 3 and 17 are read back by the
                    ' "..." click, and cells 1 to 17 are read by the export, so moving a column
                    ' means changing those places too.
                    .Rows(i).Cells(1).Value = i + 1
                    .Rows(i).Cells(2).Value = dt.Rows(i)("Date_BilTH").ToString
                    .Rows(i).Cells(3).Value = dt.Rows(i)("Bil_S_ID").ToString
                    .Rows(i).Cells(4).Value = dt.Rows(i)("Prd_Type").ToString
                    .Rows(i).Cells(5).Value = dt.Rows(i)("Prd_Bran").ToString
                    .Rows(i).Cells(6).Value = dt.Rows(i)("Prd_Name").ToString
                    .Rows(i).Cells(7).Value = dt.Rows(i)("Prd_IMEI").ToString
                    .Rows(i).Cells(8).Value = dt.Rows(i)("Prd_Remark").ToString
                    .Rows(i).Cells(9).Value = dt.Rows(i)("Prd_Stock").ToString
                    .Rows(i).Cells(10).Value = dt.Rows(i)("Cus_Name_Last").ToString
                    .Rows(i).Cells(11).Value = dt.Rows(i)("Cus_Phone").ToString
                    .Rows(i).Cells(12).Value = dt.Rows(i)("Bil_Status").ToString
                    ' CDbl needs numeric values in the price and profit columns. The format adds
                    ' thousands separators and two decimals, so 12500 becomes "12,500.00".
                    .Rows(i).Cells(13).Value = CDbl(dt.Rows(i)("Prd_Price_cost")).ToString("#,##0.00")
                    .Rows(i).Cells(14).Value = CDbl(dt.Rows(i)("Prd_Price_sale")).ToString("#,##0.00")
                    .Rows(i).Cells(15).Value = CDbl(dt.Rows(i)("Bil_Sale_Profit")).ToString("#,##0.00")
                    ' Profit as a percentage of cost: a cost of 10,000 with a profit of 1,500
                    ' gives "15.00 %".
                    Dim Revenue = (CDbl(dt.Rows(i)("Bil_Sale_Profit")) / CDbl(dt.Rows(i)("Prd_Price_cost"))) * 100
                    .Rows(i).Cells(16).Value = Revenue.ToString("#,##0.00") & " %"
                    .Rows(i).Cells(17).Value = dt.Rows(i)("Bil_R_ID").ToString
                    .Rows(i).Cells(18).Value = dt.Rows(i)("EM_Name").ToString
                    .Rows(i).Cells(19).Value = dt.Rows(i)("Bil_DateTime_at").ToString

                    .Rows(i).Cells(13).Style.ForeColor = Color.Red
                    .Rows(i).Cells(14).Style.ForeColor = Color.Blue
                Next
                '== Sum  Column===
                Dim Sum3 = CDbl(M_listview.Sum_Column_DataGridView(DataGridView1, 13))
                Dim Sum4 = CDbl(M_listview.Sum_Column_DataGridView(DataGridView1, 14))
                Dim Sum5 = CDbl(M_listview.Sum_Column_DataGridView(DataGridView1, 15))
                Dim F = "###,###,##0.00"
                ' n is the row count before Add, so after Add it indexes the new totals row.
                Dim n = .Rows.Count
                .Rows.Add()
                .Rows(n).Height = 25
                .Rows(n).Cells(12).Value = "ยอดรวม"
                .Rows(n).Cells(12).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Rows(n).Cells(13).Value = Format(Sum3, F)
                .Rows(n).Cells(14).Value = Format(Sum4, F)
                .Rows(n).Cells(15).Value = Format(Sum5, F)
                ' The overall percentage is total profit over total cost, not an average of the
                ' row percentages. Rows with cost 100 and profit 50 (50%) and cost 900 and profit
                ' 90 (10%) give 140/1000 = "14.00 %".
                Dim Revenue2 = (Sum5 / Sum3) * 100
                .Rows(n).Cells(16).Value = Revenue2.ToString("#,##0.00") & " %"
                .Rows(n).Cells(12).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                .Rows(n).Cells(13).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                .Rows(n).Cells(14).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                .Rows(n).Cells(15).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                .Rows(n).Cells(16).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                .Rows(n).Cells(13).Style.ForeColor = Color.Red
                .Rows(n).Cells(14).Style.ForeColor = Color.Blue
            End If
        End With
        ' Reached only when nothing above threw; see the Activated handler.
        LoadErrorShown = False
        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Only the column whose header text is "..." reacts. Any exception here is shown as a message
    ''' instead of escaping the handler.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        Try
            With DataGridView1
                Dim name As String = .Columns(e.ColumnIndex).HeaderText
                If name = "..." Then
                    Bil_S_ID = .Rows(e.RowIndex).Cells(3).Value
                    Bil_R_ID = .Rows(e.RowIndex).Cells(17).Value
                    ' On the totals row cell 3 is empty, and VB treats Nothing as equal to "", so
                    ' no menu appears for that row.
                    If Bil_S_ID <> "" Then
                        ' The menu opens at the cursor's screen position.
                        Dim aPoint As Point = New Point(MousePosition.X, MousePosition.Y)
                        ContextMenuStrip1.Show(aPoint)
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
    ''' Loads the chosen bill and its customer by bill ID and current shop, copies the fields into
    ''' Frm_Sale_New and shows that form modally. Row 0 is read directly, so the bill must exist for
    ''' this shop.
    ''' </summary>
    Private Sub Select_List_OK()
        Cursor.Current = Cursors.WaitCursor
        With Frm_Sale_New
            M_cd.Sql = "SELECT * FROM  tb_Sale A INNER JOIN tb_Customer B ON A.Cus_ID = B.Cus_ID Where A.Bil_S_ID =@Bil_S_ID AND A.Shop_ID =@Shop_ID"
            New_Command()
            M_cd.cmd.Parameters.AddWithValue("Bil_S_ID", If(Bil_S_ID, ""))
            M_cd.cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
            Dim dt As DataTable = Get_DataTable()
            .txt_Bil_ID.Text = dt.Rows(0)("Bil_S_ID").ToString
            .Txt_R_id.Text = dt.Rows(0)("Bil_R_ID").ToString
            ' A string is assigned to a DateTime property, so VB converts it implicitly using the
            ' current culture.
            .DateTimePicker1.Value = dt.Rows(0)("Date_Bil").ToString
            .txt_Bil_ID_2.Text = dt.Rows(0)("Bil_S_ID2").ToString
            .txt_Cus_ID.Text = dt.Rows(0)("Cus_ID").ToString
            .txt_Cus_Name.Text = dt.Rows(0)("Cus_Name_Last").ToString
            .Txt_Cus_Add.Text = dt.Rows(0)("Cus_Address") & " " & dt.Rows(0)("Cus_Address2") & " " & dt.Rows(0)("Cus_Phone")
            .Txt_Prd_id.Text = dt.Rows(0)("Prd_ID").ToString
            .Txt_Prd_IMEI_Serieal.Text = dt.Rows(0)("Prd_IMEI").ToString
            .Txt_Prd_Name_Model.Text = dt.Rows(0)("Prd_Name").ToString
            .Txt_Prd_Bran.Text = dt.Rows(0)("Prd_Bran").ToString
            .Txt_Prd_Type.Text = dt.Rows(0)("Prd_Type").ToString
            .Txt_Unlong.Text = dt.Rows(0)("Prd_Wieth").ToString
            .Txt_Prd_Stock.Text = dt.Rows(0)("Prd_Stock").ToString
            .Txt_Prd_Remark.Text = dt.Rows(0)("Prd_Remark").ToString
            .Txt_Price_Cost.Text = CDbl(dt.Rows(0)("Prd_Price_cost")).ToString("#,##0.00")
            .Txt_Price_Sale.Text = CDbl(dt.Rows(0)("Prd_Price_sale")).ToString("#,##0.00")
            .Txt_EM_Name.Text = dt.Rows(0)("EM_Name").ToString
            .Txt_Status.Text = dt.Rows(0)("Bil_Status").ToString

            ' Both pictures are cleared first so an earlier bill's images never stay on screen.
            ' The Try blocks leave a picture empty when its column is DBNull, which makes
            ' DirectCast fail, or when the bytes are not an image.
            .PictureBox2_Cus.Image = Nothing
            .PictureBox1.Image = Nothing

            Try
                Dim imageData As Byte() = DirectCast(dt.Rows(0)("Cus_pic"), Byte())
                .PictureBox2_Cus.Image = Image.FromStream(New MemoryStream(imageData))
            Catch ex As Exception
            End Try
            Try
                Dim imageData As Byte() = DirectCast(dt.Rows(0)("Prd_image"), Byte())
                .PictureBox1.Image = Image.FromStream(New MemoryStream(imageData))
            Catch ex As Exception
            End Try

            .ShowDialog()
        End With
    End Sub
    ''' <summary>
    ''' The texts are reset each time the menu opens. Open and delete are enabled only when Chk_4 is
    ''' "1"; otherwise they are disabled and relabelled with a restriction suffix. The print item is
    ''' not touched.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        Btn_Open_Bill.Text = "1. Edit แก้ไขใบขาย"
        Btn_Delete.Text = "4. Delete ลบบิลขาย"

        If Chk_4 = "1" Then
            Btn_Open_Bill.Text = "1. Open เปิดบิลเอกสาร"
            Btn_Open_Bill.Enabled = True
            Btn_Delete.Enabled = True
        Else
            Btn_Open_Bill.Enabled = False
            Btn_Delete.Enabled = False
            Btn_Open_Bill.Text = "1. Edit แก้ไขใบขาย(จำกัดสิทธิ์)"
            Btn_Delete.Text = "4. Delete ลบบิลขาย(จำกัดสิทธิ์)"
        End If
    End Sub
    Private Sub Btn_Print_Preview_Click(sender As Object, e As EventArgs) Handles Btn_Print_Preview.Click
        Print_Preview_Bill_Sale()
    End Sub
    ''' <summary>
    ''' Builds one select that joins the sale, customer and shop rows and gives it to a Telerik
    ''' SqlDataSource. The Print_Titon setting picks the layout: empty gives
    ''' Print_Preview_Bil_SaleA5, "1" gives Print_Preview_Bil_Sale and "2" gives
    ''' Print_Preview_Bil_SaleLable80. Any other value opens no preview.
    ''' </summary>
    Private Sub Print_Preview_Bill_Sale()
        Dim d As String
        d = ""
        d &= "SELECT  "
        d &= " format(A.Date_Bil,'dd MMMM yyyy','TH')as Date_BilTH,"
        d &= " A.Bil_S_ID, A.Bil_S_ID2, A.Date_Bil, A.Bil_R_ID, A.Cus_ID, "
        d &= " A.Prd_ID, A.Prd_IMEI, A.Prd_Name, A.Prd_Bran, A.Prd_Type, "
        d &= " A.Prd_Wieth, A.Prd_Stock, A.Prd_Remark,A.Prd_Price_sale, "
        d &= " A.EM_Name, A.EM_Name2, A.Shop_ID,  A.Bil_Status, A.Bil_DateTime_at, "
        d &= " B.Cus_Date, B.Grp_Cus_Name, B.Cus_Name_Last, B.Cus_Address, "
        d &= " B.Cus_Address2, B.Cus_Phone, B.Cus_Email, B.Cus_Open_Post, "
        d &= " B.Cus_Token_ID, B.Cus_Messages, B.Cus_Print_Post, B.Cus_Pic, "
        d &= " B.Cus_Lineid, B.Cus_Facebook, B.Cus_Datetime_at, "
        d &= " C.Shop_Name, C.Shop_Detail, C.Shop_Address, C.Shop_Address2, "
        d &= " C.Shop_Phone, C.Shop_Email, C.Shop_Tax_ID, C.BK_Name, "
        d &= " C.BK_Number, C.Pic "
        d &= " FROM  dbo.tb_Sale AS A "
        d &= " INNER JOIN dbo.tb_Customer AS B ON A.Cus_ID = B.Cus_ID "
        d &= " INNER JOIN dbo.tb_Shop AS C ON A.Shop_ID = C.Shop_ID "
        d &= " Where A.Bil_S_ID =@Bil_S_ID "
        d &= " AND A.Shop_ID =@Shop_ID"
        M_cd.Sql = d
        If My.Settings.Print_Titon = "" Then
            Dim Print As New Print_Preview_Bil_SaleA5
            Dim datasource As New Telerik.Reporting.SqlDataSource()
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                ' The report connection follows the same setting as New_Command: Cn_Report when it
                ' is empty, Cn_Report2 otherwise.
                datasource.ConnectionString = M_cd.Cn_Report
                datasource.SelectCommand = M_cd.Sql
            Else
                datasource.ConnectionString = M_cd.Cn_Report2
                datasource.SelectCommand = M_cd.Sql
            End If
            datasource.Parameters.Add("@Bil_S_ID", System.Data.DbType.String, If(Bil_S_ID, ""))
            datasource.Parameters.Add("@Shop_ID", System.Data.DbType.String, Frm_main.StatusLbl_Shop_ID.Text)
            Print.DataSource = datasource
            ' The report is set on the viewer of Print_Preview1_jumnum and refreshed, then the
            ' viewer is shown modally. The cursor is reset only after that dialog closes.
            Print_Preview1_jumnum.ReportViewer_PrintPreview.ReportSource = Print
            Print_Preview1_jumnum.ReportViewer_PrintPreview.RefreshReport()
            Print_Preview1_jumnum.ShowDialog()
            Cursor.Current = Cursors.Default
        ElseIf My.Settings.Print_Titon = "1" Then
            Dim Print As New Print_Preview_Bil_Sale
            Dim datasource As New Telerik.Reporting.SqlDataSource()
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                datasource.ConnectionString = M_cd.Cn_Report
                datasource.SelectCommand = M_cd.Sql
            Else
                datasource.ConnectionString = M_cd.Cn_Report2
                datasource.SelectCommand = M_cd.Sql
            End If
            datasource.Parameters.Add("@Bil_S_ID", System.Data.DbType.String, If(Bil_S_ID, ""))
            datasource.Parameters.Add("@Shop_ID", System.Data.DbType.String, Frm_main.StatusLbl_Shop_ID.Text)
            Print.DataSource = datasource
            Print_Preview1_jumnum.ReportViewer_PrintPreview.ReportSource = Print
            Print_Preview1_jumnum.ReportViewer_PrintPreview.RefreshReport()
            Print_Preview1_jumnum.ShowDialog()
            Cursor.Current = Cursors.Default
        ElseIf My.Settings.Print_Titon = "2" Then
            Dim Print As New Print_Preview_Bil_SaleLable80
            Dim datasource As New Telerik.Reporting.SqlDataSource()
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                datasource.ConnectionString = M_cd.Cn_Report
                datasource.SelectCommand = M_cd.Sql
            Else
                datasource.ConnectionString = M_cd.Cn_Report2
                datasource.SelectCommand = M_cd.Sql
            End If
            datasource.Parameters.Add("@Bil_S_ID", System.Data.DbType.String, If(Bil_S_ID, ""))
            datasource.Parameters.Add("@Shop_ID", System.Data.DbType.String, Frm_main.StatusLbl_Shop_ID.Text)
            Print.DataSource = datasource
            Print_Preview1_jumnum.ReportViewer_PrintPreview.ReportSource = Print
            Print_Preview1_jumnum.ReportViewer_PrintPreview.RefreshReport()
            Print_Preview1_jumnum.ShowDialog()
            Cursor.Current = Cursors.Default
        End If
    End Sub
    ''' <summary>
    ''' Only the file is chosen here. Export_To_Excel reads SaveFileDialog1.FileName afterwards, so
    ''' it must run after OK.
    ''' </summary>
    Private Sub Btn_Export_Excel_Click(sender As Object, e As EventArgs) Handles Btn_Export_Excel.Click
        SaveFileDialog1.Title = "Save Excel File"
        SaveFileDialog1.Filter = "Excel files (*.xlsx)|*.xlsx|Excel Files (*.xls)|*.xls"
        If SaveFileDialog1.ShowDialog = DialogResult.OK Then
            Export_To_Excel()
        End If
    End Sub
    ''' <summary>
    ''' Asks for confirmation, then deletes the sale row matching the bill and shop. If a row was
    ''' removed, it sets the linked tb_Receive row's Bil_Status to the same status literal given to
    ''' new bills, reloads the list and reports success. When either step affects zero rows, a
    ''' message is shown and the method stops before reloading.
    ''' </summary>
    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click
        Dim confirm = M_cd.confirm("คุณต้องการลบบิลขาย ( " & Bil_S_ID & " ) ใช่หรือไม่ ? ", "ยืนยัน")
        If confirm = MsgBoxResult.No Then
            Exit Sub
        End If
        M_cd.Sql = "delete from tb_Sale Where Bil_S_ID=@Bil_S_ID AND Shop_ID =@Shop_ID"
        New_Command()
        M_cd.cmd.Parameters.AddWithValue("Bil_S_ID", If(Bil_S_ID, ""))
        M_cd.cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
        ' ExecuteNonQuery returns the number of affected rows, so 0 means this shop has no bill
        ' with that ID.
        Dim cmd_excuteNonquery = M_cd.cmd.ExecuteNonQuery()
        If cmd_excuteNonquery = 0 Then
            M_cd.msg_confirm("ไม่สามารถลบได้ !", "แจ้งเตือน")
            Exit Sub
        End If

        ' The command is built inline here, using the same Cn or Cn2 choice as New_Command.
        M_cd.connect()
        M_cd.Sql = "Update tb_Receive set Bil_Status=@Bil_Status Where Shop_ID=@Shop_ID AND Bil_R_ID=@Bil_R_ID"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If
        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("Bil_R_ID", Bil_R_ID)
        M_cd.cmd.Parameters.AddWithValue("Bil_Status", "รับซื้อ")
        If M_cd.cmd.ExecuteNonQuery = 0 Then
            M_cd.msg_error("ไม่สามารถ Update Status tb_Receive ได้ !", "ผิดพลาด")
            Exit Sub
        End If
        Searcth_Listview()
        M_cd.msg_ok("ดำเนินการลบสำเร็จ", "สำเร็จ")
    End Sub
    ''' <summary>
    ''' Starts Excel through COM interop, writes every grid column's header into row 1 and copies
    ''' grid cells 1 to 17 of each row into sheet columns 2 to 18, starting at row 2. The export
    ''' includes the totals row. It saves to the chosen file, closes Excel and releases the COM
    ''' objects from worksheet to application. On error, Quit_Excel receives the objects and
    ''' releaseObject to clean up.
    ''' </summary>
    Private Sub Export_To_Excel()
        Dim excel As Microsoft.Office.Interop.Excel.Application = Nothing
        Dim workbook As Microsoft.Office.Interop.Excel.Workbook = Nothing
        Dim worksheet As Microsoft.Office.Interop.Excel.Worksheet = Nothing
        Try
            With DataGridView1
                SaveFileDialog1.Title = "Save Excel File"
                SaveFileDialog1.Filter = "Excel files (*.xlsx)|*.xlsx|Excel Files (*.xls)|*.xls"
                ' An empty file name means no file was chosen, so the method exits before Excel
                ' starts.
                If SaveFileDialog1.FileName = "" Then
                    Exit Sub
                End If
                Cursor.Current = Cursors.WaitCursor
                excel = New Microsoft.Office.Interop.Excel.Application()
                excel.Workbooks.Add(System.Reflection.Missing.Value)
                workbook = excel.ActiveWorkbook
                worksheet = workbook.ActiveSheet
                Dim rowcount As Integer = 1
                Dim colcount As Integer = 1
                ' Grid column i is written to sheet column i + 1, and the data loop uses the same
                ' offset. Headers for columns 0, 18 and 19 are written with no data under them.
                For i = 0 To .Columns.Count - 1
                    worksheet.Cells(1, colcount) = .Columns(i).HeaderText.ToString
                    colcount += 1
                Next
                For i = 0 To .Rows.Count - 1
                    worksheet.Cells(i + 2, 2) = .Rows(i).Cells(1).Value
                    worksheet.Cells(i + 2, 3) = .Rows(i).Cells(2).Value
                    worksheet.Cells(i + 2, 4) = .Rows(i).Cells(3).Value
                    worksheet.Cells(i + 2, 5) = .Rows(i).Cells(4).Value
                    worksheet.Cells(i + 2, 6) = .Rows(i).Cells(5).Value
                    worksheet.Cells(i + 2, 7) = .Rows(i).Cells(6).Value
                    worksheet.Cells(i + 2, 8) = .Rows(i).Cells(7).Value
                    worksheet.Cells(i + 2, 9) = .Rows(i).Cells(8).Value
                    worksheet.Cells(i + 2, 10) = .Rows(i).Cells(9).Value
                    worksheet.Cells(i + 2, 11) = .Rows(i).Cells(10).Value
                    worksheet.Cells(i + 2, 12) = .Rows(i).Cells(11).Value
                    worksheet.Cells(i + 2, 13) = .Rows(i).Cells(12).Value
                    worksheet.Cells(i + 2, 14) = .Rows(i).Cells(13).Value
                    worksheet.Cells(i + 2, 15) = .Rows(i).Cells(14).Value
                    worksheet.Cells(i + 2, 16) = .Rows(i).Cells(15).Value
                    worksheet.Cells(i + 2, 17) = .Rows(i).Cells(16).Value
                    worksheet.Cells(i + 2, 18) = .Rows(i).Cells(17).Value
                Next
                workbook.SaveAs(SaveFileDialog1.FileName)
                excel.Workbooks.Close()
                excel.Quit()
                releaseObject(worksheet)
                releaseObject(workbook)
                releaseObject(excel)
                Cursor.Current = Cursors.Default
                M_cd.msg_ok("ระบบได้ Export to Excel  ส่งออกสำเร็จ " & vbCrLf & "( " & SaveFileDialog1.FileName & " )", "สำเร็จ")
            End With
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            Quit_Excel(excel, workbook, worksheet, AddressOf releaseObject)
            M_cd.msg_confirm("ผิดพลาด ! " & ex.Message, "แจ้งเตือน")
        End Try
    End Sub
    ''' <summary>
    ''' Releases the COM reference through Marshal.ReleaseComObject and ignores any error. It then
    ''' forces a garbage collection so the Excel process can exit once no references remain.
    ''' </summary>
    Private Sub releaseObject(obj As Object)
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
