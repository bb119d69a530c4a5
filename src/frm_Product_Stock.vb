' Shows the selected shop's products in a ListView, filters them by group and search text, and
' checks recorded stock against stock worked out from receipts, sales and quotations.
' Reset_Listview and Search_Product fill the same 26 subitem columns. Columns 21 to 25 start at 0,
' and Chk_Amount_Click or the adjustment menu item later overwrite them with received, sold,
' quoted, computed balance and difference. Call_Total reads the filled grid to set the footer
' totals. The Excel export and the Telerik report take their data from the grid or from
' Search_Product_Sql, so both follow the grid's layout and filters. Every data command is built by
' New_Command, which picks Cn or Cn2 from a setting.
Imports Telerik
Imports Telerik.Reporting
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices


Public Class frm_Product_Stock

    ''' <summary>
    ''' Assigns the group query to the shared sql variable right before the helper call that fills
    ''' Comb_grp, so the call must stay directly after the assignment.
    ''' </summary>
    Private Sub frm_Product_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        sql = ("select Grp_prd_Name from tb_Gruop_Product")
        Call cmd_excuteComboBoxAndListBox(Comb_grp)
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from the database with no text or group filter. It lists only rows whose
    ''' Prd_Chk_Stock is '1', sorted by name, and then refreshes the footer totals.
    ''' Check_Amount_Low_Stock_Color is not applied here.
    ''' </summary>
    Friend Sub Reset_Listview()
        ' The shop id comes from the main form's status label and is bound as a parameter, not
        ' concatenated into the SQL.
        Dim command As SqlCommand = New_Command("select * from tb_Product Where Shop_ID=@Shop_ID AND Prd_Chk_Stock=N'1' ORDER BY Prd_Name ASC ")
        command.Parameters.AddWithValue("@Shop_ID", frm_main.StatusLbl_Shop_ID.Text)
        Dim tb As DataTable = Query_Table(command)
        ListView1.Items.Clear()
        For i = 0 To tb.Rows.Count - 1
            ' New String(25) makes 26 slots, indexes 0 to 25, one for each ListView column.
            ' Chk_Amount_Click, the export and the adjustment handler all rely on these fixed
            ' indexes.
            Dim row As String() = New String(25) {}

            ' The running number is taken from the item count before this row is added, so
            ' numbering starts at 1.
            row(0) = ListView1.Items.Count + 1
            ' Unlike Search_Product, this passes the date through GetdateStart before showing it.
            row(1) = GetdateStart(tb.Rows(i).Item("Prd_Date"))
            row(2) = tb.Rows(i).Item("Prd_ID")
            row(3) = tb.Rows(i).Item("Prd_Name")
            row(4) = tb.Rows(i).Item("Prd_Detail")
            row(5) = CDbl(tb.Rows(i).Item("Prd_Qty")).ToString("#,##0.00")
            row(6) = CDbl(tb.Rows(i).Item("Prd_QtyInbox")).ToString("#,##0")
            ' Multiplies the formatted strings parsed back to Double. For example, quantity 12 and
            ' 6 per box show as "12.00" and "6" and give column 7 as "72".
            Dim total_Box As Double = CDbl(row(5)) * CDbl(row(6))
            row(7) = CDbl(total_Box).ToString("#,##0")
            row(8) = tb.Rows(i).Item("Prd_Unit")
            row(9) = CDbl(tb.Rows(i).Item("Prd_Cos")).ToString("#,##0.00")
            row(10) = CDbl(tb.Rows(i).Item("Prd_Sale")).ToString("#,##0.00")
            ' Columns 11 and 12 are quantity times cost and quantity times sale price. For
            ' example, 12 units at cost 5.50 give "66.00".
            Dim total_Cos_by_unit As Double = CDbl(row(5)) * CDbl(row(9))
            row(11) = total_Cos_by_unit.ToString("#,##0.00")
            Dim total_Sal_by_unit As Double = CDbl(row(5)) * CDbl(row(10))
            row(12) = total_Sal_by_unit.ToString("#,##0.00")
            row(13) = tb.Rows(i).Item("Prd_Grp_ID")
            row(14) = tb.Rows(i).Item("Prd_Grp_Name")
            row(15) = tb.Rows(i).Item("Prd_Srv")
            ' Prd_Srv 0 shows the "product" label and any other number shows the "service" label.
            ' The same 0-versus-other rule maps Prd_Chk_Stock and Prd_SN below.
            If CDbl(row(15)) = 0 Then
                row(15) = "สินค้า"
            Else
                row(15) = "บริการ"
            End If
            row(16) = tb.Rows(i).Item("Prd_Low")
            row(17) = CDbl(tb.Rows(i).Item("Prd_Discount")).ToString("#,##0.00")
            row(18) = CDbl(tb.Rows(i).Item("Prd_Point")).ToString("#,##0.00")
            row(19) = tb.Rows(i).Item("Prd_Chk_Stock")
            If CDbl(row(19)) = 0 Then
                row(19) = "หน่วย ลัง/แพ็ค"
            Else
                row(19) = "หน่วยย่อยสุด(ใช้คำนวนสต็อก)"
            End If

            row(20) = tb.Rows(i).Item("Prd_SN")
            If CDbl(row(20)) = 0 Then
                row(20) = "ไม่มี SerialNumber"
            Else
                row(20) = "มี SerialNumber"
            End If

            ' Columns 21 to 25 start at 0 here. Only the stock check and the adjustment handler
            ' fill them, so the footer balance and difference stay at "0" until one of those runs.
            row(21) = 0
            row(22) = 0
            row(23) = 0
            row(24) = 0
            row(25) = 0
            Dim lvi As ListViewItem
            lvi = New ListViewItem(row)
            ListView1.Items.Add(lvi)
        Next
        ' Stripes rows in pairs and stops at Count - 2 so that i + 1 stays in range. When the
        ' count is odd, the last item keeps its default colour.
        For i As Integer = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items(i).BackColor = Color.White
            ListView1.Items(i + 1).BackColor = Color.LightYellow
        Next
        ' The totals are read from the grid text, so this call must come after all items are
        ' added.
        Call Call_Total()
    End Sub

    ''' <summary>
    ''' Marks each row whose quantity (column 5) is at or below its low-stock threshold (column 16)
    ''' with a yellow quantity cell. Search_Product calls it only while Chk_Prd_Low is checked.
    ''' </summary>
    Friend Sub Check_Amount_Low_Stock_Color()
        Cursor.Current = Cursors.WaitCursor
        Try
            Dim Column_Qty_Index As Integer
            Column_Qty_Index = 5
            For i As Integer = 0 To ListView1.Items.Count - 1 'Loop each Row  Listview
                ' Both values are parsed from display text. If any conversion throws, the empty
                ' Catch ends the loop at that row, later rows stay unstyled, and the cursor is
                ' still reset afterwards.
                If CDbl(ListView1.Items.Item(i).SubItems(Column_Qty_Index).Text) <= CDbl(ListView1.Items.Item(i).SubItems(16).Text) Then
                    ' A ListView item ignores subitem back colours unless UseItemStyleForSubItems
                    ' is False. Setting it back to True for rows above the threshold drops any
                    ' earlier yellow marking.
                    ListView1.Items(i).UseItemStyleForSubItems = False
                    ListView1.Items(i).SubItems(Column_Qty_Index).BackColor = Color.Yellow
                Else
                    ListView1.Items(i).UseItemStyleForSubItems = True
                End If

            Next
        Catch ex As Exception

        End Try

        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Opens the new-product dialog modally. Because ShowDialog blocks, the edit button is made
    ''' visible only after the dialog has closed.
    ''' </summary>
    Private Sub btn_Ad_Save_Click(sender As Object, e As EventArgs)
        Call PlaySoundEffect_Click()
        frm_New_Product.ShowDialog()
        frm_New_Product.btn_Edit.Visible = True
    End Sub

    ''' <summary>
    ''' Puts both placeholders back, unchecks the low-stock filter, and reloads the unfiltered list
    ''' through Reset_Listview.
    ''' </summary>
    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles CheckButton1.Click
        Call PlaySoundEffect_Click()
        Cursor.Current = Cursors.WaitCursor
        Comb_grp.Text = "กลุ่มสินค้า"
        txt_Search.Text = "หมายเลข/รหัสบาร์โค้ด/ชื่อสินค้า"
        txt_Search.Focus()
        Chk_Prd_Low.Checked = False
        Reset_Listview()
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Cursor.Current = Cursors.WaitCursor
        Call Search_Product()
    End Sub

    ''' <summary>
    ''' Shows the search placeholder in gray and real text in black. The focus handlers below clear
    ''' and restore the placeholder.
    ''' </summary>
    Private Sub txt_Search_TextChanged(sender As Object, e As EventArgs) Handles txt_Search.TextChanged
        If txt_Search.Text = "หมายเลข/รหัสบาร์โค้ด/ชื่อสินค้า" Then
            txt_Search.ForeColor = Color.Gray
        Else
            txt_Search.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Each change of the low-stock box reruns the search, because the box changes both the sort
    ''' column in Search_Product_Sql and whether rows get highlighted.
    ''' </summary>
    Private Sub Chk_Prd_Low_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_Prd_Low.CheckedChanged
        Cursor.Current = Cursors.WaitCursor
        Call Search_Product()
    End Sub

    ''' <summary>
    ''' Loads the grid with the current group and search filters. It exits early, after showing the
    ''' shop picker, while the main form shows "ALL Shop".
    ''' </summary>
    Private Sub Search_Product()
        ' -----------------Check Shop_ID------------------------
        If frm_main.StatusLbl_Shop_ID.Text = "ALL Shop" Then
            Call msg_confirm("กรุณาเลือกชื่อหน้าร้านก่อน !", "แจ้งเตือน")
            frm_Shop_Select.ShowDialog()
            Exit Sub
        End If
        ' Clears the placeholders before they are bound as parameters, so placeholder text is
        ' never searched for. An empty value becomes '%%' in the LIKE and matches every non-null
        ' value.
        If Comb_grp.Text = "กลุ่มสินค้า" Then
            Comb_grp.Text = ""
        End If
        If txt_Search.Text = "หมายเลข/รหัสบาร์โค้ด/ชื่อสินค้า" Then
            txt_Search.Text = ""
        End If
        '-------------------------------------
        Dim command As SqlCommand = New_Command(Search_Product_Sql())
        ' The three parameter names must match those used in Search_Product_Sql. The report in
        ' CheckButton2_Click_1 binds the same three names.
        command.Parameters.AddWithValue("@Shop_ID", frm_main.StatusLbl_Shop_ID.Text)
        command.Parameters.AddWithValue("@Grp_Text", Comb_grp.Text)
        command.Parameters.AddWithValue("@Search_Text", txt_Search.Text)

        ' The row-building code below mirrors Reset_Listview column for column. A change to one
        ' column layout must be made in both places and in the export mapping.
        Dim tb As DataTable = Query_Table(command)
        ListView1.Items.Clear()
        For i = 0 To tb.Rows.Count - 1
            Dim row As String() = New String(25) {}

            row(0) = ListView1.Items.Count + 1
            ' The date goes into the row as it comes from the database, without GetdateStart.
            row(1) = tb.Rows(i).Item("Prd_Date")
            row(2) = tb.Rows(i).Item("Prd_ID")
            row(3) = tb.Rows(i).Item("Prd_Name")
            row(4) = tb.Rows(i).Item("Prd_Detail")
            row(5) = CDbl(tb.Rows(i).Item("Prd_Qty")).ToString("#,##0.00")
            row(6) = CDbl(tb.Rows(i).Item("Prd_QtyInbox")).ToString("#,##0")
            Dim total_Box As Double = CDbl(row(5)) * CDbl(row(6))
            row(7) = CDbl(total_Box).ToString("#,##0")
            row(8) = tb.Rows(i).Item("Prd_Unit")
            row(9) = CDbl(tb.Rows(i).Item("Prd_Cos")).ToString("#,##0.00")
            row(10) = CDbl(tb.Rows(i).Item("Prd_Sale")).ToString("#,##0.00")
            Dim total_Cos_by_unit As Double = CDbl(row(5)) * CDbl(row(9))
            row(11) = total_Cos_by_unit.ToString("#,##0.00")
            Dim total_Sal_by_unit As Double = CDbl(row(5)) * CDbl(row(10))
            row(12) = total_Sal_by_unit.ToString("#,##0.00")
            row(13) = tb.Rows(i).Item("Prd_Grp_ID")
            row(14) = tb.Rows(i).Item("Prd_Grp_Name")
            row(15) = tb.Rows(i).Item("Prd_Srv")
            If CDbl(row(15)) = 0 Then
                row(15) = "สินค้า"
            Else
                row(15) = "บริการ"
            End If
            row(16) = tb.Rows(i).Item("Prd_Low")
            row(17) = CDbl(tb.Rows(i).Item("Prd_Discount")).ToString("#,##0.00")
            row(18) = CDbl(tb.Rows(i).Item("Prd_Point")).ToString("#,##0.00")
            row(19) = tb.Rows(i).Item("Prd_Chk_Stock")
            If CDbl(row(19)) = 0 Then
                row(19) = "หน่วย ลัง/แพ็ค"
            Else
                row(19) = "หน่วยย่อยสุด(ใช้คำนวนสต็อก)"
            End If

            row(20) = tb.Rows(i).Item("Prd_SN")
            If CDbl(row(20)) = 0 Then
                row(20) = "ไม่มี SerialNumber"
            Else
                row(20) = "มี SerialNumber"
            End If

            row(21) = 0
            row(22) = 0
            row(23) = 0
            row(24) = 0
            row(25) = 0
            Dim lvi As ListViewItem
            lvi = New ListViewItem(row)
            ListView1.Items.Add(lvi)
        Next
        For i As Integer = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items(i).BackColor = Color.White
            ListView1.Items(i + 1).BackColor = Color.LightYellow
        Next
        Call Call_Total()
        ' Highlighting runs after Call_Total and only in low-stock mode. In that mode the SQL also
        ' sorts by Prd_Qty, so the lowest quantities come first.
        If Chk_Prd_Low.Checked = True Then
            Call Check_Amount_Low_Stock_Color()
        End If
        '----------------------- Text search --------------------------------
        If Comb_grp.Text = "" Then
            ' Restores the placeholders after the query. Callers that need the real filter values,
            ' such as the report handler, must clear them again.
            Comb_grp.Text = "กลุ่มสินค้า"
        End If
        If txt_Search.Text = "" Then
            txt_Search.Text = "หมายเลข/รหัสบาร์โค้ด/ชื่อสินค้า"
        End If
        '-----------------------------------------------------------------
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Applies the same shop guard as Search_Product before exporting.
    ''' </summary>
    Private Sub btn_Exprot_Excel_Click(sender As Object, e As EventArgs) Handles btn_Exprot_Excel.Click
        ' -----------------Check Shop_ID------------------------
        If frm_main.StatusLbl_Shop_ID.Text = "ALL Shop" Then
            Call msg_confirm("กรุณาเลือกชื่อหน้าร้านก่อน !", "แจ้งเตือน")
            frm_Shop_Select.ShowDialog()
            Exit Sub
        End If
        Call Export_Excell()
    End Sub

    ''' <summary>
    ''' Writes the grid to a new Excel workbook through COM interop and saves it to the path the
    ''' user picks.
    ''' </summary>
    Private Sub Export_Excell()
        Call PlaySoundEffect_Click()
        Dim excel As Microsoft.Office.Interop.Excel.Application = Nothing
        Dim workbook As Microsoft.Office.Interop.Excel.Workbook = Nothing
        Dim worksheet As Microsoft.Office.Interop.Excel.Worksheet = Nothing
        Try
            SaveFileDialog1.Title = "Save Excel File"
            ' The save format follows the extension the user picks, because SaveAs receives only
            ' the file name.
            SaveFileDialog1.Filter = "Excel files (*.xls)|*.xls|Excel Files (*.xlsx)|*.xlsx"
            SaveFileDialog1.FileName = ""
            SaveFileDialog1.ShowDialog()

            ' FileName is cleared before the dialog opens, so an empty name here means the dialog
            ' was cancelled.
            If SaveFileDialog1.FileName = "" Then
                Exit Sub
            End If
            Cursor.Current = Cursors.WaitCursor
            ' Excel is started only after a file name is chosen, so cancelling never creates the
            ' COM server.
            excel = New Microsoft.Office.Interop.Excel.Application()
            excel.Workbooks.Add()
            workbook = excel.ActiveWorkbook
            worksheet = workbook.ActiveSheet
            Dim row As Integer = 1
            Dim column As Integer = 1
            ' Row 1 holds the header text of every ListView column, starting at cell column 1.
            For j As Integer = 0 To ListView1.Columns.Count - 1
                worksheet.Cells(1, column) = ListView1.Columns(j).Text.ToString
                column += 1
            Next

            ' Data starts at row 2. Cell columns 1 to 22 take subitems 0 to 21, and cell column 23
            ' takes subitem 24, the computed balance. Subitems 22, 23 and 25 are not written.
            For i As Integer = 0 To ListView1.Items.Count - 1
                worksheet.Cells(i + 2, 1) = ListView1.Items(i).Text.ToString
                worksheet.Cells(i + 2, 2) = ListView1.Items(i).SubItems(1).Text
                worksheet.Cells(i + 2, 3) = ListView1.Items(i).SubItems(2).Text
                worksheet.Cells(i + 2, 4) = ListView1.Items(i).SubItems(3).Text
                worksheet.Cells(i + 2, 5) = ListView1.Items(i).SubItems(4).Text
                worksheet.Cells(i + 2, 6) = ListView1.Items(i).SubItems(5).Text
                worksheet.Cells(i + 2, 7) = ListView1.Items(i).SubItems(6).Text
                worksheet.Cells(i + 2, 8) = ListView1.Items(i).SubItems(7).Text
                worksheet.Cells(i + 2, 9) = ListView1.Items(i).SubItems(8).Text
                worksheet.Cells(i + 2, 10) = ListView1.Items(i).SubItems(9).Text
                worksheet.Cells(i + 2, 11) = ListView1.Items(i).SubItems(10).Text
                worksheet.Cells(i + 2, 12) = ListView1.Items(i).SubItems(11).Text
                worksheet.Cells(i + 2, 13) = ListView1.Items(i).SubItems(12).Text
                worksheet.Cells(i + 2, 14) = ListView1.Items(i).SubItems(13).Text
                worksheet.Cells(i + 2, 15) = ListView1.Items(i).SubItems(14).Text
                worksheet.Cells(i + 2, 16) = ListView1.Items(i).SubItems(15).Text
                worksheet.Cells(i + 2, 17) = ListView1.Items(i).SubItems(16).Text
                worksheet.Cells(i + 2, 18) = ListView1.Items(i).SubItems(17).Text
                worksheet.Cells(i + 2, 19) = ListView1.Items(i).SubItems(18).Text
                worksheet.Cells(i + 2, 20) = ListView1.Items(i).SubItems(19).Text
                worksheet.Cells(i + 2, 21) = ListView1.Items(i).SubItems(20).Text
                worksheet.Cells(i + 2, 22) = ListView1.Items(i).SubItems(21).Text
                worksheet.Cells(i + 2, 23) = ListView1.Items(i).SubItems(24).Text

            Next

            ' The workbook is saved before the workbooks are closed and Excel quits, so closing
            ' does not prompt about unsaved changes.
            workbook.SaveAs(SaveFileDialog1.FileName)
            excel.Workbooks.Close()
            excel.Quit()

            ' Releases the worksheet, then the workbook, then the application, from inner objects
            ' to outer.
            releaseObject(worksheet)
            releaseObject(workbook)
            releaseObject(excel)

            Cursor.Current = Cursors.Default
            Call msg_ok("ระบบได้ Export to Excel ส่งออกสำเร็จ", "สำเร็จ")
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            ' Quit_Excel receives whichever objects were created before the failure, along with
            ' releaseObject for freeing them.
            Quit_Excel(excel, workbook, worksheet, AddressOf releaseObject)
            Call msg_confirm("ผิดพลาด ! " & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

    ''' <summary>
    ''' Releases the runtime callable wrapper of a COM object. Every path ends with a forced garbage
    ''' collection.
    ''' </summary>
    Private Sub releaseObject(ByVal obj As Object)
        Try
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            ' obj is passed ByVal, so setting it to Nothing clears only this local copy. The
            ' caller's variable keeps its reference.
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            ' Finally runs after both the success path and the Catch, so a collection happens even
            ' when the release throws.
            GC.Collect()
        End Try
    End Sub

    ''' <summary>
    ''' Every query on this form goes through this factory. An empty switch setting selects Cn, and
    ''' any other value selects Cn2.
    ''' </summary>
    Private Function New_Command(ByVal query As String) As SqlCommand
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            Return New SqlCommand(query, Cn)
        Else
            Return New SqlCommand(query, Cn2)
        End If
    End Function

    ''' <summary>
    ''' SqlDataAdapter.Fill opens the connection if it is closed and restores its earlier state
    ''' afterwards. Read queries therefore work whether or not Cn or Cn2 is open.
    ''' </summary>
    Private Function Query_Table(ByVal command As SqlCommand) As DataTable
        Dim tb As New DataTable
        Using adapter As New SqlDataAdapter(command)
            adapter.Fill(tb)
        End Using
        Return tb
    End Function

    Private Function Query_Product_Table(ByVal query As String, ByVal Prd_ID As String) As DataTable
        Dim command As SqlCommand = New_Command(query)
        command.Parameters.AddWithValue("@Shop_ID", frm_main.StatusLbl_Shop_ID.Text)
        command.Parameters.AddWithValue("@Prd_ID", Prd_ID)
        Return Query_Table(command)
    End Function

    ''' <summary>
    ''' Counts this shop's rows for the product whose Prd_Link is '0'. Only such products take part
    ''' in the stock check and in the database update.
    ''' </summary>
    Private Function Is_Unlinked_Product(ByVal Prd_ID As String) As Boolean
        Dim tb As DataTable = Query_Product_Table("select count (*) from tb_product where Shop_ID=@Shop_ID AND Prd_ID=@Prd_ID AND Prd_Link=N'0'", Prd_ID)
        ' COUNT(*) always returns exactly one row, so Rows(0) exists even when the product is
        ' missing, and the result is then False.
        Return CInt(tb.Rows(0)(0)) > 0
    End Function

    ''' <summary>
    ''' Builds the search SQL shared by the grid and the report, so both return the same rows in the
    ''' same order.
    ''' </summary>
    Private Function Search_Product_Sql() As String
        Dim Order_Column As String = "Prd_Name"
        If Chk_Prd_Low.Checked = True Then
            Order_Column = "Prd_Qty"
        End If
        ' AND binds tighter than OR, so this reads as (shop, group and id match) OR (shop, group
        ' and name match). The search text hits either the product id or the name. Only one of two
        ' fixed column names is concatenated; every user value stays a parameter.
        Return "select * from tb_product where Shop_ID=@Shop_ID AND Prd_Grp_Name like '%' + @Grp_Text + '%' AND prd_ID like '%' + @Search_Text + '%' OR Shop_ID=@Shop_ID AND Prd_Grp_Name like '%' + @Grp_Text + '%' AND prd_Name like '%' + @Search_Text + '%' ORDER BY " & Order_Column & " ASC "
    End Function


    ''' <summary>
    ''' Sums the quantity, total-units, cost-total and sale-total columns of the grid into the
    ''' footer boxes.
    ''' </summary>
    Friend Sub Call_Total()

        Dim Total_Prd_Qty As Double = CDbl(Sum_Column_Currency(ListView1, 5))
        Dim Total_Prd_QtyInbox As Double = CDbl(Sum_Column_Currency(ListView1, 7))
        Dim Total_Prd_Cos As Double = CDbl(Sum_Column_Currency(ListView1, 11))
        Dim Total_Prd_Sale As Double = CDbl(Sum_Column_Currency(ListView1, 12))

        txt_Total_Qty_Main.Text = Total_Prd_Qty.ToString("#,##0.00")
        txt_Total_Qty.Text = Total_Prd_QtyInbox.ToString("#,##0.00")
        txt_Total_Cos.Text = Total_Prd_Cos.ToString("#,##0.00")
        txt_Total_Sale.Text = Total_Prd_Sale.ToString("#,##0.00")
        ' The balance and difference totals reset to "0" because every reload zeroes columns 24
        ' and 25. The stock check recomputes them.
        Txt_Total_Balanc.Text = "0"
        Txt_Total_Exten.Text = "0"
    End Sub

    ''' <summary>
    ''' Selecting a group updates the placeholder colour and then reruns the search at once.
    ''' </summary>
    Private Sub Comb_grp_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Comb_grp.SelectedIndexChanged
        If Comb_grp.Text = "กลุ่มสินค้า" Then
            Comb_grp.ForeColor = Color.Gray
        Else
            Comb_grp.ForeColor = Color.Black
        End If

        Cursor.Current = Cursors.WaitCursor
        Call Search_Product()
    End Sub

    ''' <summary>
    ''' Opens the product Excel import dialog modally.
    ''' </summary>
    Private Sub CheckButton2_Click(sender As Object, e As EventArgs)
        frm_Prd_Import_Excel.ShowDialog()
    End Sub

    Private Sub ImportExcelToolStripMenuItem_Click(sender As Object, e As EventArgs)
        frm_Prd_Import_Excel.ShowDialog()
    End Sub

    Private Sub ExportExcelToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Export_Excell()
    End Sub

    Private Sub PointSettingกำหนดแตใหกบรายการสนคาToolStripMenuItem_Click(sender As Object, e As EventArgs)
        frm_Product_Setting.ShowDialog()
    End Sub

    ''' <summary>
    ''' Enter runs the search. Setting Handled stops the key from being processed further by the
    ''' text box.
    ''' </summary>
    Private Sub txt_Search_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_Search.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
            ' Enter on the untouched placeholder does nothing, so an empty search never reloads
            ' the list from this key.
            If txt_Search.Text = "หมายเลข/รหัสบาร์โค้ด/ชื่อสินค้า" Then Exit Sub
            Cursor.Current = Cursors.WaitCursor
            Call Search_Product()
            Cursor.Current = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Clears the group placeholder when the box gains focus, so typing starts from empty.
    ''' </summary>
    Private Sub Comb_grp_GotFocus(sender As Object, e As EventArgs) Handles Comb_grp.GotFocus
        If Comb_grp.Text = "กลุ่มสินค้า" Then
            Comb_grp.Text = ""
            Comb_grp.ForeColor = Color.Black
        End If
    End Sub

    Private Sub Comb_grp_Leave(sender As Object, e As EventArgs) Handles Comb_grp.Leave
        If Comb_grp.Text = "" Then
            Comb_grp.Text = "กลุ่มสินค้า"
            Comb_grp.ForeColor = Color.Gray
        Else
            Comb_grp.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' On focus the placeholder is removed, and on leave an empty box gets it back. Search_Product
    ''' temporarily clears it too, and the comparisons elsewhere rely on this exact string.
    ''' </summary>
    Private Sub txt_Search_GotFocus(sender As Object, e As EventArgs) Handles txt_Search.GotFocus
        If txt_Search.Text = "หมายเลข/รหัสบาร์โค้ด/ชื่อสินค้า" Then
            txt_Search.Text = ""
            txt_Search.ForeColor = Color.Gray
        Else
            txt_Search.ForeColor = Color.Black
        End If
    End Sub

    Private Sub txt_Search_Leave(sender As Object, e As EventArgs) Handles txt_Search.Leave
        If txt_Search.Text = "" Then
            txt_Search.Text = "หมายเลข/รหัสบาร์โค้ด/ชื่อสินค้า"
            txt_Search.ForeColor = Color.Gray
        Else
            txt_Search.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Compares recorded stock with stock worked out from movements. The mode comes from two check
    ''' boxes that the handlers below keep from both being checked. When neither is checked, only
    ''' the shop guard runs.
    ''' </summary>
    Private Sub Chk_Amount_Click(sender As Object, e As EventArgs) Handles Chk_Amount.Click
        ' -----------------Check Shop_ID------------------------
        If frm_main.StatusLbl_Shop_ID.Text = "ALL Shop" Then
            Call msg_confirm("กรุณาเลือกชื่อหน้าร้านก่อน !", "แจ้งเตือน")
            frm_Shop_Select.ShowDialog()
            Exit Sub
        End If
        '-----------------------------------------------------
        If CHK_Stock_Balance.Checked = True Then
            ' The grid is reloaded first, so columns 21 to 25 start at 0 and only products
            ' currently listed are checked.
            Cursor.Current = Cursors.WaitCursor
            Call Search_Product()
            ' Declining after the reload keeps the fresh list and runs no movement queries.
            If confirm("การตรวจสอบจำนวนสต็อก เข้าและออก จะเช็กได้เฉพราะรายการสินค้าที่ไม่เกี่ยวข้องกับการตัดสต็อกแบบ ลัง แพ็ค ชิ้น คุณยังต้องการตรวจสอบ ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub
            Cursor.Current = Cursors.WaitCursor
            ' Products that are not unlinked are skipped and keep 0 in columns 21 to 25, which
            ' still count toward the totals below.
            For i As Integer = 0 To ListView1.Items.Count - 1
                Dim ID_STOCK_Current_NeedToChk As String = ListView1.Items(i).SubItems(2).Text
                'Check_rows_SN_Link
                If Is_Unlinked_Product(ID_STOCK_Current_NeedToChk) Then
                    ' จำนวนที่มีการรับเข้า
                    Try
                        ' SUM over no rows returns NULL. Assigning DBNull to a Double throws, and
                        ' the Catch shows 0 instead. For example, a product never received shows 0
                        ' in column 21.
                        Dim Get_TB_Acount_Recive_ID_Detail As DataTable = Query_Product_Table("select SUM (Prd_Qty)as Total_Prd_Qty from tb_Recive_Detail Where Shop_ID=@Shop_ID AND Prd_ID=@Prd_ID", ID_STOCK_Current_NeedToChk)
                        Dim Prd_Qty As Double = Get_TB_Acount_Recive_ID_Detail.Rows(0)("Total_Prd_Qty")
                        ListView1.Items(i).SubItems(21).Text = Prd_Qty.ToString("#,##0.00")

                    Catch ex As Exception
                        ListView1.Items(i).SubItems(21).Text = 0
                    End Try
                    ' จำนวนตัดยอดขาย
                    Try
                        ' Only sales whose header status is not 'NEW' count as stock leaving.
                        Dim Get_TB_Acount_Sale_ID_Detail As DataTable = Query_Product_Table("select SUM (Prd_Qty)as Total_Prd_Qty from tb_Sale INNER JOIN tb_Sale_Detail ON tb_Sale.SA_ID = tb_Sale_Detail.SA_ID Where tb_Sale.Shop_ID=@Shop_ID AND Prd_ID=@Prd_ID AND tb_Sale.SA_Status<>'NEW'", ID_STOCK_Current_NeedToChk)
                        Dim Prd_Qty As Double = Get_TB_Acount_Sale_ID_Detail.Rows(0)("Total_Prd_Qty")
                        ListView1.Items(i).SubItems(22).Text = Prd_Qty.ToString("#,##0.00")

                    Catch ex As Exception
                        ListView1.Items(i).SubItems(22).Text = 0
                    End Try
                    ' จำนวนตัดใบเสนอราคา
                    Try
                        Dim Get_TB_Acount_Quotation_ID_Detail As DataTable = Query_Product_Table("select SUM (Prd_Qty)as Total_Prd_Qty from tb_Quotation_Detail Where Shop_ID=@Shop_ID AND Prd_ID=@Prd_ID", ID_STOCK_Current_NeedToChk)
                        Dim Prd_Qty As Double = Get_TB_Acount_Quotation_ID_Detail.Rows(0)("Total_Prd_Qty")
                        ListView1.Items(i).SubItems(23).Text = Prd_Qty.ToString("#,##0.00")
                    Catch ex As Exception
                        ListView1.Items(i).SubItems(23).Text = 0
                    End Try
                    ' Sold plus quoted quantities are both counted as stock sent out.
                    Dim TotalAll_Send As Double = CDbl(ListView1.Items(i).SubItems(22).Text) + CDbl(ListView1.Items(i).SubItems(23).Text)
                    ' For example, 100 received, 30 sold and 5 quoted give a computed balance of
                    ' 65. If column 5 shows 70, the difference in column 25 is 5.
                    Dim AS_Qty As Double = ListView1.Items(i).SubItems(21).Text - TotalAll_Send
                    ' จำนวนคงเหลือ (คำนวน) จากการเข้าและออก
                    ListView1.Items(i).SubItems(24).Text = AS_Qty.ToString("#,##0.00")
                    ' ผลต่าง
                    ListView1.Items(i).SubItems(25).Text = CDbl(ListView1.Items(i).SubItems(5).Text) - CDbl(ListView1.Items(i).SubItems(24).Text)

                    Dim Prd_amount As Double = CDbl(ListView1.Items(i).SubItems(5).Text)
                    ' Only rows whose recorded quantity differs from the computed balance get
                    ' highlighted: yellow for the quantity and difference, light green for the
                    ' computed balance.
                    If AS_Qty <> Prd_amount Then
                        ListView1.Items(i).UseItemStyleForSubItems = False
                        ListView1.Items(i).SubItems(5).BackColor = Color.Yellow
                        ListView1.Items(i).SubItems(24).BackColor = Color.LightGreen
                        ListView1.Items(i).SubItems(25).BackColor = Color.Yellow
                    End If
                End If
            Next
            ' The footer totals are taken after the loop, over every row, including skipped rows
            ' that still show 0.
            Dim Total_Prd_Accont As Double = CDbl(Sum_Column_Currency(ListView1, 24))
            Dim Total_Prd_Extend As Double = CDbl(Sum_Column_Currency(ListView1, 25))
            Txt_Total_Balanc.Text = Total_Prd_Accont.ToString("#,##0.00")
            Txt_Total_Exten.Text = Total_Prd_Extend.ToString("#,##0.00")
            msg_ok("ตรวจสอบการ เข้า - ออก ของจำนวน สำเร็จ", "สำเร็จ")
        ElseIf CHK_Stock_END_Date.Checked = True Then
            Cursor.Current = Cursors.WaitCursor
            Call Search_Product()
            If confirm("การตรวจสอบจำนวนสต็อก เข้าและออก จะเช็กได้เฉพราะรายการสินค้าที่ไม่เกี่ยวข้องกับการตัดสต็อกแบบ ลัง แพ็ค ชิ้น คุณยังต้องการตรวจสอบ ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub
            Cursor.Current = Cursors.WaitCursor
            For i As Integer = 0 To ListView1.Items.Count - 1
                Dim ID_STOCK_Current_NeedToChk As String = ListView1.Items(i).SubItems(2).Text
                'Check_rows_SN_Link
                If Is_Unlinked_Product(ID_STOCK_Current_NeedToChk) Then
                    ' จำนวนที่มีการรับเข้า
                    Try
                        ' The end date is concatenated into the SQL as text from GetdateStart,
                        ' while the shop and product still go in as parameters.
                        Dim Get_TB_Acount_Recive_ID_Detail As DataTable = Query_Product_Table("select SUM (Prd_Qty)as Total_Prd_Qty from tb_Recive_Detail Where Shop_ID=@Shop_ID AND FT_Date Between '2018-01-01' AND '" & GetdateStart(DateTimePicker1.Value) & "' AND Prd_ID=@Prd_ID", ID_STOCK_Current_NeedToChk)
                        Dim Prd_Qty As Double = Get_TB_Acount_Recive_ID_Detail.Rows(0)("Total_Prd_Qty")
                        ListView1.Items(i).SubItems(21).Text = Prd_Qty.ToString("#,##0.00")
                    Catch ex As Exception
                        ListView1.Items(i).SubItems(21).Text = 0
                    End Try
                    ' จำนวนตัดยอดขาย
                    Try
                        Dim Get_TB_Acount_Sale_ID_Detail As DataTable = Query_Product_Table("select SUM (Prd_Qty)as Total_Prd_Qty from tb_Sale INNER JOIN tb_Sale_Detail ON tb_Sale.SA_ID = tb_Sale_Detail.SA_ID Where tb_Sale.Shop_ID=@Shop_ID AND tb_Sale_Detail.FT_Date Between '2018-01-01' AND '" & GetdateStart(DateTimePicker1.Value) & "' AND tb_Sale_Detail.Prd_ID=@Prd_ID AND tb_Sale.SA_Status<>'" & "NEW" & "'", ID_STOCK_Current_NeedToChk)
                        Dim Prd_Qty As Double = Get_TB_Acount_Sale_ID_Detail.Rows(0)("Total_Prd_Qty")
                        ListView1.Items(i).SubItems(22).Text = Prd_Qty.ToString("#,##0.00")

                    Catch ex As Exception
                        ListView1.Items(i).SubItems(22).Text = 0
                    End Try
                    ' จำนวนตัดใบเสนอราคา
                    Try
                        Dim Get_TB_Acount_Quotation_ID_Detail As DataTable = Query_Product_Table("select SUM (Prd_Qty)as Total_Prd_Qty from tb_Quotation_Detail Where Shop_ID=@Shop_ID AND FT_Date Between '2018-01-01' AND '" & GetdateStart(DateTimePicker1.Value) & "' AND Prd_ID=@Prd_ID", ID_STOCK_Current_NeedToChk)
                        Dim Prd_Qty As Double = Get_TB_Acount_Quotation_ID_Detail.Rows(0)("Total_Prd_Qty")
                        ListView1.Items(i).SubItems(23).Text = Prd_Qty.ToString("#,##0.00")

                    Catch ex As Exception
                        ListView1.Items(i).SubItems(23).Text = 0
                    End Try
                    Dim TotalAll_Send As Double = CDbl(ListView1.Items(i).SubItems(22).Text) + CDbl(ListView1.Items(i).SubItems(23).Text)
                    Dim AS_Qty As Double = ListView1.Items(i).SubItems(21).Text - TotalAll_Send
                    ' จำนวนคงเหลือ (คำนวน) จากการเข้าและออก
                    ListView1.Items(i).SubItems(24).Text = AS_Qty.ToString("#,##0.00")
                    ' ผลต่าง
                    ListView1.Items(i).SubItems(25).Text = CDbl(ListView1.Items(i).SubItems(5).Text) - CDbl(ListView1.Items(i).SubItems(24).Text)

                    ' In this mode every checked row is coloured light green, whether or not its
                    ' numbers match.
                    ListView1.Items(i).UseItemStyleForSubItems = False
                    ListView1.Items(i).SubItems(5).BackColor = Color.LightGreen
                    ListView1.Items(i).SubItems(24).BackColor = Color.LightGreen
                    ListView1.Items(i).SubItems(25).BackColor = Color.LightGreen
                End If


            Next
            Dim Total_Prd_Accont As Double = CDbl(Sum_Column_Currency(ListView1, 24))
            Dim Total_Prd_Extend As Double = CDbl(Sum_Column_Currency(ListView1, 25))
            Txt_Total_Balanc.Text = Total_Prd_Accont.ToString("#,##0.00")
            Txt_Total_Exten.Text = Total_Prd_Extend.ToString("#,##0.00")
            msg_ok("เช็คจำนวนสินค้าคงเหลือ ณ วันที่ สำเร็จ", "สำเร็จ")
        End If
    End Sub

    ''' <summary>
    ''' Enables the stock adjustment menu item only when the current user's Chk_5 value equals 1. If
    ''' the user has no row, the value stays 0 and the item is disabled.
    ''' </summary>
    Private Sub ContextMenuStrip2_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip2.Opening

        Dim command As SqlCommand = New_Command("select Chk_5 from tb_User_Account where Username=@Username")
        command.Parameters.AddWithValue("@Username", frm_main.StatusLabel_Username.Text)
        Dim tb As DataTable = Query_Table(command)
        Dim Num_5 As Double = 0
        If tb.Rows.Count > 0 Then
            Num_5 = tb.Rows(0)(0)
        End If
        If Num_5 = 1 Then
            ToolStrip_Chk_Balance_RePaer.Enabled = True
        Else
            ToolStrip_Chk_Balance_RePaer.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Writes the computed balance into tb_product.Prd_Qty for listed products whose recorded
    ''' quantity differs from it.
    ''' </summary>
    Private Sub ToolStrip_Chk_Balance_RePaer_Click(sender As Object, e As EventArgs) Handles ToolStrip_Chk_Balance_RePaer.Click
        If confirm("การปรับปรุงสต็อก จะสามารถปรับได้เฉพาะที่เป็นรายการสินค้า หน่วยย่อยสุด(ใช้คำนวนสต็อก) เท่านั้น ! " & vbCrLf & " ระบบจะทำการนำจำนวนในคอลัมท์ จำนวนคงเหลือ(ที่คำนวนได้) ไปเป็นจำนวนคงเหลือในสต็อก คุณยืยยันการดำเนินการ ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub
        Cursor.Current = Cursors.WaitCursor
        ' The movement totals are recomputed for every listed row, linked or not, before the
        ' unlinked check that guards the update.
        For i As Integer = 0 To ListView1.Items.Count - 1
            Dim ID_STOCK_Current_NeedToChk As String = ListView1.Items(i).SubItems(2).Text
            Dim Unit As String = ListView1.Items(i).SubItems(19).Text

            ' จำนวนที่มีการรับเข้า
            Try
                Dim Get_TB_Acount_Recive_ID_Detail As DataTable = Query_Product_Table("select SUM (Prd_Qty)as Total_Prd_Qty from tb_Recive_Detail Where Shop_ID=@Shop_ID AND Prd_ID=@Prd_ID", ID_STOCK_Current_NeedToChk)
                Dim Prd_Qty As Double = Get_TB_Acount_Recive_ID_Detail.Rows(0)("Total_Prd_Qty")
                ListView1.Items(i).SubItems(21).Text = Prd_Qty.ToString("#,##0.00")

            Catch ex As Exception
                ListView1.Items(i).SubItems(21).Text = 0
            End Try
            ' จำนวนตัดยอดขาย
            Try
                Dim Get_TB_Acount_Sale_ID_Detail As DataTable = Query_Product_Table("select SUM (Prd_Qty)as Total_Prd_Qty from tb_Sale INNER JOIN tb_Sale_Detail ON tb_Sale.SA_ID = tb_Sale_Detail.SA_ID Where tb_Sale.Shop_ID=@Shop_ID AND Prd_ID=@Prd_ID AND tb_Sale.SA_Status<>'NEW'", ID_STOCK_Current_NeedToChk)

                Dim Prd_Qty As Double = Get_TB_Acount_Sale_ID_Detail.Rows(0)("Total_Prd_Qty")
                ListView1.Items(i).SubItems(22).Text = Prd_Qty.ToString("#,##0.00")

            Catch ex As Exception
                ListView1.Items(i).SubItems(22).Text = 0
            End Try
            ' จำนวนตัดใบเสนอราคา
            Try
                Dim Get_TB_Acount_Quotation_ID_Detail As DataTable = Query_Product_Table("select SUM (Prd_Qty)as Total_Prd_Qty from tb_Quotation_Detail Where Shop_ID=@Shop_ID AND Prd_ID=@Prd_ID", ID_STOCK_Current_NeedToChk)
                Dim Prd_Qty As Double = Get_TB_Acount_Quotation_ID_Detail.Rows(0)("Total_Prd_Qty")
                ListView1.Items(i).SubItems(23).Text = Prd_Qty.ToString("#,##0.00")
            Catch ex As Exception
                ListView1.Items(i).SubItems(23).Text = 0
            End Try
            ' The computed balance and difference use the same arithmetic as Chk_Amount_Click:
            ' received minus (sold plus quoted).
            Dim TotalAll_Send As Double = CDbl(ListView1.Items(i).SubItems(22).Text) + CDbl(ListView1.Items(i).SubItems(23).Text)
            Dim AS_Qty As Double = ListView1.Items(i).SubItems(21).Text - TotalAll_Send
            ' จำนวนคงเหลือ (คำนวน) จากการเข้าและออก
            ListView1.Items(i).SubItems(24).Text = AS_Qty.ToString("#,##0.00")
            ' ผลต่าง
            ListView1.Items(i).SubItems(25).Text = CDbl(ListView1.Items(i).SubItems(5).Text) - CDbl(ListView1.Items(i).SubItems(24).Text)

            Dim Prd_amount As Double = CDbl(ListView1.Items(i).SubItems(5).Text)
            ' Only mismatched rows are highlighted and considered for the update, so rows that
            ' already match are never written.
            If AS_Qty <> Prd_amount Then
                ListView1.Items(i).UseItemStyleForSubItems = False
                ListView1.Items(i).SubItems(5).BackColor = Color.Yellow
                ListView1.Items(i).SubItems(24).BackColor = Color.LightGreen
                '--------------Update DB-------------------------
                ' Check_rows_SN_Link
                If Is_Unlinked_Product(ID_STOCK_Current_NeedToChk) Then
                    ' Uses the shared sql and cmd variables. Unlike the adapter reads,
                    ' ExecuteNonQuery does not open the connection, so Cn or Cn2 must already be
                    ' open here.
                    sql = "update tb_product set Prd_Qty=@Prd_Qty where Shop_ID=@Shop_ID AND prd_id=@Prd_ID"
                    If My.Settings.Swicht_ConnectionString_Control = "" Then
                        cmd = New SqlClient.SqlCommand(sql, Cn)
                    Else
                        cmd = New SqlClient.SqlCommand(sql, Cn2)
                    End If
                    ' The new quantity is parsed back from column 24's formatted text, so it
                    ' carries the two decimals shown there.
                    cmd.Parameters.AddWithValue("@Prd_Qty", CDbl(ListView1.Items(i).SubItems(24).Text))
                    cmd.Parameters.AddWithValue("@Shop_ID", frm_main.StatusLbl_Shop_ID.Text)
                    cmd.Parameters.AddWithValue("@Prd_ID", ID_STOCK_Current_NeedToChk)
                    cmd.ExecuteNonQuery()
                End If
            End If
        Next
        ' The grid is not reloaded after the updates, so column 5 still shows the earlier
        ' quantities until the next search.
        Dim Total_Prd_Accont As Double = CDbl(Sum_Column_Currency(ListView1, 24))
        Dim Total_Prd_Extend As Double = CDbl(Sum_Column_Currency(ListView1, 25))
        Txt_Total_Balanc.Text = Total_Prd_Accont.ToString("#,##0.00")
        Txt_Total_Exten.Text = Total_Prd_Extend.ToString("#,##0.00")
        msg_ok("ระบบได้ปรับปรุงสำเร็จ", "สำเร็จ")

    End Sub

    ''' <summary>
    ''' Checking either mode box unchecks the other, so at most one is checked. Both can be
    ''' unchecked.
    ''' </summary>
    Private Sub CHK_Stock_Balance_CheckedChanged(sender As Object, e As EventArgs) Handles CHK_Stock_Balance.CheckedChanged
        If CHK_Stock_Balance.Checked = True Then
            CHK_Stock_END_Date.Checked = False
        End If
    End Sub

    Private Sub CHK_Stock_END_Date_CheckedChanged(sender As Object, e As EventArgs) Handles CHK_Stock_END_Date.CheckedChanged
        If CHK_Stock_END_Date.Checked = True Then
            CHK_Stock_Balance.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Refreshes the grid and then previews a Telerik report built from the same SQL and filters.
    ''' </summary>
    Private Sub CheckButton2_Click_1(sender As Object, e As EventArgs) Handles CheckButton2.Click
        Cursor.Current = Cursors.WaitCursor
        Call Search_Product()


        ' Search_Product put the placeholders back at its end, so they are cleared again before
        ' being bound as report parameters.
        If Comb_grp.Text = "กลุ่มสินค้า" Then
            Comb_grp.Text = ""
        End If
        If txt_Search.Text = "หมายเลข/รหัสบาร์โค้ด/ชื่อสินค้า" Then
            txt_Search.Text = ""
        End If
        '-------------------------------------
        Dim Report_Sql As String = Search_Product_Sql()


        ' The report queries the database itself through a SqlDataSource on the report connection
        ' string that matches the switch used by New_Command.
        Dim Report As New Report_Stock_Qty
        Dim source As New SqlDataSource
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            source.ConnectionString = Cn_Report
            source.SelectCommand = Report_Sql
        Else
            source.ConnectionString = Cn_Report2
            source.SelectCommand = Report_Sql
        End If
        ' These parameter names match those in Search_Product_Sql, so the report returns the same
        ' rows as the grid.
        source.Parameters.Add(New SqlDataSourceParameter("@Shop_ID", System.Data.DbType.String, frm_main.StatusLbl_Shop_ID.Text))
        source.Parameters.Add(New SqlDataSourceParameter("@Grp_Text", System.Data.DbType.String, Comb_grp.Text))
        source.Parameters.Add(New SqlDataSourceParameter("@Search_Text", System.Data.DbType.String, txt_Search.Text))

        ' The report's quantity total is copied from the footer that the Search_Product call above
        ' has just refreshed.
        Report.Txt_Total_Qty.Value = txt_Total_Qty_Main.Text

        Report.DataSource = source
        frm_Repot_Print_Preview.ReportViewer_PrintPreview.ReportSource = Report
        frm_Repot_Print_Preview.ReportViewer_PrintPreview.RefreshReport()
        frm_Repot_Print_Preview.ShowDialog()

        Cursor.Current = Cursors.Default
    End Sub
End Class
