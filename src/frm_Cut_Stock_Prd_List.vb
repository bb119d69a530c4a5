' Lists TB_In_Out_Sub rows whose status is not NEW, joined to their product, out bill, dealer and
' storage location, filtered by a lot-date range, an optional location value and a text match on
' product code or name. Load, Enter in the search box, the search button and reset all go through
' Search_Data. Search_Data rebuilds ListView1 from a query and then calls Calcultor_Total, which
' reads totals back from the freshly filled columns. Printing reads the bill number from column 2
' of the focused row, so it depends on the column order that Search_Data writes. The shared
' M_cd.Sql string is reassigned before each query it runs.
Imports System.ComponentModel
Public Class frm_Cut_Stock_Prd_List
    Private Sub frm_Cut_Stock_Prd_List_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        ' The first load runs with whatever the date pickers, location box and search box hold
        ' when the form opens.
        Search_Data()
    End Sub
    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        If e.KeyChar = Chr(13) Then 'CHR(13)=ENTER
            ' Marking the key handled stops the Enter character from going on to the text box, so
            ' only the search runs.
            e.Handled = True
            Search_Data()
        End If
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_Data()
    End Sub
    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs) Handles Btn_Reset.Click
        ' Writes back the exact literal that Search_Data tests for, which picks the query branch
        ' without a location filter; the date pickers keep their current values.
        Txt_P_LT_Neme.Text = "ทั้งหมด"
        txt_Search.Text = ""
        Search_Data()
    End Sub

    ''' <summary>
    ''' Picks one of two SELECT statements, fills ListView1 with one item per result row, refreshes
    ''' the totals and then applies the row and cell colours; being Friend, other forms in the
    ''' project can call it to refresh the list.
    ''' </summary>
    Friend Sub Search_Data()
        ' Only this exact literal skips the PST7 filter; any other text, including an empty box,
        ' must equal TBL.PST7 exactly in the else branch.
        If Txt_P_LT_Neme.Text = "ทั้งหมด" Then
            ' AND binds tighter than OR, so the WHERE is two complete groups that repeat the
            ' status and date filters and differ only in matching the search text against P_ID or
            ' against P_Name; an empty search gives '%%' and matches every product. Single quotes
            ' are doubled so the typed text stays inside its SQL literal, and both date ends go
            ' through the same M_gn.GetdateStart call.
            M_cd.Sql = "SELECT Format(TBO.Bil_date,'dd MMMM yyyy','TH')as Bil_dateTH, Format(TBIO.P_dateEnd,'dd MMMM yyyy','TH')as P_dateEndTH , TBIO.Bil_ID,TBIO.P_Lotdate,TBIO.P_dateEnd,TBIO.P_Lotid,TBIO.P_ID,TBIO.P_Qtyout,TBIO.P_Price,TBIO.P_T_Price,TBP.P_Name,TBP.P_Unit,TBIO.P_Location,TBIO.P_Storage, TBD.DL_Name,TBD.DL_Phone From TB_In_Out_Sub TBIO inner join TB_Product TBP ON TBP.P_ID=TBIO.P_ID inner join tb_Out TBO ON TBIO.Bil_ID=TBO.Bil_ID inner join TB_Dealer TBD ON TBO.Bil_DL_ID=TBD.DL_ID inner join TB_Location_Store TBL ON TBIO.P_Location=TBL.P_LT_ID Where TBIO.P_Status<>'NEW' AND TBIO.P_Lotdate Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND TBP.P_ID Like '%" & txt_Search.Text.Replace("'", "''") & "%' OR TBIO.P_Status<>'NEW' AND TBIO.P_Lotdate Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND TBP.P_Name Like '%" & txt_Search.Text.Replace("'", "''") & "%' ORDER BY TBIO.P_Lotdate,TBIO.Bil_ID,TBP.P_Name ASC"

        Else
            ' Same statement as the other branch, with TBL.PST7 equal to the location text added
            ' to both OR groups, so the location filter holds whichever of P_ID or P_Name matches.
            M_cd.Sql = "SELECT Format(TBO.Bil_date,'dd MMMM yyyy','TH')as Bil_dateTH, Format(TBIO.P_dateEnd,'dd MMMM yyyy','TH')as P_dateEndTH , TBIO.Bil_ID,TBIO.P_Lotdate,TBIO.P_dateEnd,TBIO.P_Lotid,TBIO.P_ID,TBIO.P_Qtyout,TBIO.P_Price,TBIO.P_T_Price,TBP.P_Name,TBP.P_Unit,TBIO.P_Location,TBIO.P_Storage, TBD.DL_Name,TBD.DL_Phone From TB_In_Out_Sub TBIO inner join TB_Product TBP ON TBP.P_ID=TBIO.P_ID inner join tb_Out TBO ON TBIO.Bil_ID=TBO.Bil_ID inner join TB_Dealer TBD ON TBO.Bil_DL_ID=TBD.DL_ID inner join TB_Location_Store TBL ON TBIO.P_Location=TBL.P_LT_ID Where TBL.PST7='" & Txt_P_LT_Neme.Text.Replace("'", "''") & "' AND TBIO.P_Status<>'NEW' AND TBIO.P_Lotdate Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND TBP.P_ID Like '%" & txt_Search.Text.Replace("'", "''") & "%' OR TBL.PST7='" & Txt_P_LT_Neme.Text.Replace("'", "''") & "' AND TBIO.P_Status<>'NEW' AND TBIO.P_Lotdate Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND TBP.P_Name Like '%" & txt_Search.Text.Replace("'", "''") & "%' ORDER BY TBIO.P_Lotdate,TBIO.Bil_ID,TBP.P_Name ASC"
        End If

        Dim Dt As DataTable = M_cd.cmd_excuteTeDataTable
        ListView1.Items.Clear()
        For i As Integer = 0 To Dt.Rows.Count - 1
            ' The first cell is a 1-based running number taken from the item count before the add,
            ' so the third row gets 3. The array positions fix the column indexes used later: 2
            ' bill number, 7 quantity out, 9 lot id, 11 line total. Numeric fields go through CDbl
            ' and "#,##0.00", so 1234.5 shows as 1,234.50.
            Dim lvt() As String = {ListView1.Items.Count + 1,
                             Dt.Rows(i)("Bil_dateTH").ToString(),
                             Dt.Rows(i)("Bil_ID").ToString(),
                             Dt.Rows(i)("P_ID").ToString(),
                             Dt.Rows(i)("P_Name").ToString(),
                             Dt.Rows(i)("P_Location").ToString(),
                             Dt.Rows(i)("P_Storage").ToString(),
                             CDbl(Dt.Rows(i)("P_Qtyout")).ToString("#,##0.00"),
                             Dt.Rows(i)("P_Unit").ToString(),
                             Dt.Rows(i)("P_Lotid").ToString(),
                             CDbl(Dt.Rows(i)("P_Price")).ToString("#,##0.00"),
                             CDbl(Dt.Rows(i)("P_T_Price")).ToString("#,##0.00"),
                             Dt.Rows(i)("DL_Name").ToString(),
                             Dt.Rows(i)("DL_Phone").ToString(),
                             Nothing}
            Dim lvi As ListViewItem = New ListViewItem(lvt)
            ListView1.Items.Add(lvi)
        Next
        ' Totals are summed from the list cells, so this call must come after the loop has added
        ' every row.
        Calcultor_Total()

        '= = = = = = = = = = = SETTING SUBITEMS BackColor - สีพื้นหลัง = = = = = = = = = =
        '= = = = = = = = = = = SETTING SUBITEMS BackColor - สีพื้นหลัง = = = = = = = = = =
        ' สี ListView แบบสลับสีแถว
        For i = 0 To ListView1.Items.Count - 2 Step 2
            'แถวคู่ แถวที่ 2,4,6,8,10,.........
            ListView1.Items(i).SubItems(0).BackColor = Color.White
            ' The loop steps by two: indexes 0, 2, 4 are painted white and i + 1 (indexes 1, 3, 5)
            ' light yellow. Stopping at Count - 2 keeps i + 1 inside the list. Only sub-items 0 to
            ' 12 are coloured, so the phone cell and the empty trailing cell keep their default
            ' look.
            ListView1.Items(i).SubItems(1).BackColor = Color.White
            ListView1.Items(i).SubItems(2).BackColor = Color.White
            ListView1.Items(i).SubItems(3).BackColor = Color.White
            ListView1.Items(i).SubItems(4).BackColor = Color.White
            ListView1.Items(i).SubItems(5).BackColor = Color.White
            ListView1.Items(i).SubItems(6).BackColor = Color.White
            ListView1.Items(i).SubItems(7).BackColor = Color.White
            ListView1.Items(i).SubItems(8).BackColor = Color.White
            ListView1.Items(i).SubItems(9).BackColor = Color.White
            ListView1.Items(i).SubItems(10).BackColor = Color.White
            ListView1.Items(i).SubItems(11).BackColor = Color.White
            ListView1.Items(i).SubItems(12).BackColor = Color.White

            'แถวคี่ แถวที่ 1,3,5,7,9,...........
            ListView1.Items(i + 1).SubItems(0).BackColor = Color.LightYellow
            ListView1.Items(i + 1).SubItems(1).BackColor = Color.LightYellow
            ListView1.Items(i + 1).SubItems(2).BackColor = Color.LightYellow
            ListView1.Items(i + 1).SubItems(3).BackColor = Color.LightYellow
            ListView1.Items(i + 1).SubItems(4).BackColor = Color.LightYellow
            ListView1.Items(i + 1).SubItems(5).BackColor = Color.LightYellow
            ListView1.Items(i + 1).SubItems(6).BackColor = Color.LightYellow
            ListView1.Items(i + 1).SubItems(7).BackColor = Color.LightYellow
            ListView1.Items(i + 1).SubItems(8).BackColor = Color.LightYellow
            ListView1.Items(i + 1).SubItems(9).BackColor = Color.LightYellow
            ListView1.Items(i + 1).SubItems(10).BackColor = Color.LightYellow
            ListView1.Items(i + 1).SubItems(11).BackColor = Color.LightYellow
            ListView1.Items(i + 1).SubItems(12).BackColor = Color.LightYellow

        Next
        For i As Integer = 0 To ListView1.Items.Count - 1
            ' = = = = = = = = = = = สีของ  SUBITEMS ระดับย่อยใน Listview = = = = = = = = = = = 
            ' = = = = = = = = = = = สีของ  SUBITEMS ระดับย่อยใน Listview = = = = = = = = = = = 

            Me.ListView1.Items(i).UseItemStyleForSubItems = False '=== สีของตัวอักษร SUBITEM = ห้ามลบ ===

            ' These per-cell colours, and the back colours from the loop above, only show because
            ' UseItemStyleForSubItems is False; otherwise every cell takes the item's own style.
            ' Columns 7, 9 and 11 hold quantity out, lot id and line total.
            ListView1.Items(i).SubItems(7).ForeColor = Color.Blue
            ListView1.Items(i).SubItems(9).ForeColor = Color.Blue
            ListView1.Items(i).SubItems(11).ForeColor = Color.Blue
        Next
    End Sub
    ''' <summary>
    ''' Sums column 7 (quantity out) and column 11 (line total) through
    ''' M_listview.Sum_Column_Currency and shows both with thousands separators and two decimals;
    ''' despite their names, T_4 holds the column 7 sum and T_10 the column 11 sum.
    ''' </summary>
    Friend Sub Calcultor_Total()
        Dim T_4 As Double = M_listview.Sum_Column_Currency(ListView1, 7)
        Dim T_10 As Double = M_listview.Sum_Column_Currency(ListView1, 11)


        Txt_Total_Qty.Text = T_4.ToString("#,##0.00")
        Txt_Total_Price.Text = T_10.ToString("#,##0.00")

    End Sub


    Private Sub Btn_Print_Click(sender As Object, e As EventArgs) Handles Btn_Print.Click
        '=============================== Print Preview 

        If ListView1.SelectedItems.Count > 0 Then
            ' Column 2 of the focused item holds the Bil_ID written by Search_Data, and the report
            ' then covers every TB_In_Out_Sub row of that bill, not just the clicked line.
            Dim index = ListView1.FocusedItem.Index
            Dim Receipt = ListView1.Items.Item(index).SubItems.Item(2).Text
            ' My.Forms returns the project's default instance of the preview form, so the same
            ' form object is reused on each print.
            Dim Print_Preview As frm_Repot_Print_Preview = My.Forms.frm_Repot_Print_Preview
            Cursor.Current = Cursors.WaitCursor
            Dim chk_7 As Double
            M_cd.Sql = String.Format("SELECT Format(TB_out.Bil_date, 'dd MMMM yyyy', 'TH') AS Bil_DateTH,TB_out.Line_ID, TB_out.Bil_ID, TB_out.Bil_date, TB_out.Bil_EM_Name, TB_out.Bil_Qty, TB_out.Bil_Price, TB_out.Bil_Remark, TB_out.Bil_Status, TB_In_Out_Sub.P_ID, TB_In_Out_Sub.P_Lotid, TB_In_Out_Sub.P_Lotdate, TB_In_Out_Sub.P_dateEnd, TB_In_Out_Sub.P_Qtyout, TB_In_Out_Sub.P_Price,TB_In_Out_Sub.P_Storage, TB_In_Out_Sub.P_T_Price, TB_Product.P_Name, TB_Product.P_GrName, TB_Product.P_Unit, TB_In_Out_Sub.P_Location, TB_Product.P_Bran, TB_Product.P_Qty, TB_Product.P_Qty_Min, tb_Shop.Shop_Name, tb_Shop.Shop_Detail, tb_Shop.Shop_Address, tb_Shop.Shop_Address2, tb_Shop.Shop_Phone, tb_Shop.Shop_Email, tb_Shop.Pic, tb_Shop.Shop_Taxid, TB_Product.P_Price AS Expr5, TB_out.Bil_DL_ID, TB_out.Shop_ID, TB_Dealer.DL_Name, TB_Dealer.DL_Phone, TB_Dealer.DL_Email, TB_Dealer.DL_ad1, TB_Dealer.DL_ad2, TB_Dealer.DL_ad3, TB_Dealer.DL_ad4, TB_Dealer.DL_ad5, TB_Dealer.DL_ad6, TB_Dealer.DL_ad7, TB_Dealer.DL_Taxid, TB_Dealer.DL_Post_ID FROM TB_Out INNER JOIN TB_In_Out_Sub ON TB_out.Bil_ID = TB_In_Out_Sub.Bil_ID INNER JOIN TB_Product ON TB_In_Out_Sub.P_ID = TB_Product.P_ID INNER JOIN tb_Shop ON TB_out.Shop_ID = tb_Shop.Shop_ID INNER JOIN TB_Dealer ON TB_out.Bil_DL_ID = TB_Dealer.DL_ID Where TB_out.Bil_ID='" & Receipt.Replace("'", "''") & "'")
            Dim rpt As New Report_Print_Preview_Bil_Cut()
            Dim db As New Telerik.Reporting.SqlDataSource()
            ' An empty setting selects Cn_Report and any other value Cn_Report2. Both branches
            ' copy the bill query into SelectCommand now, because M_cd.Sql is overwritten by the
            ' account lookup below.
            If My.Settings.Swicht_ConnectionString_Control = "" Then

                db.ConnectionString = M_cdreport.Cn_Report
                db.SelectCommand = M_cd.Sql
            Else
                db.ConnectionString = M_cdreport.Cn_Report2
                db.SelectCommand = M_cd.Sql
            End If
            ' Hide Field แสดง1บิล 
            rpt.Lbl_From_Day.Visible = False
            ' Hides the date-range labels and the third price and total fields, since this preview
            ' shows a single bill rather than a period.
            rpt.Lbl_To_Day.Visible = False
            rpt.Txt_From_Day.Visible = False
            rpt.Txt_To_Day.Visible = False
            rpt.Lbl_T1.Visible = False
            rpt.Txt_Price3.Visible = False
            rpt.Txt_T1.Visible = False
            rpt.Txt_T_Price3.Visible = False
            '=-====================================-
            '= = = = = = = ซ่อนราคา = = = = = = = =
            '=----------------------------------------------
            M_cd.Sql = "select Chk_7 from tb_User_Account where Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "'"
            chk_7 = M_cd.cmd_excuteScalar
            If chk_7 = 0 Then
                rpt.Txt_Price.Value = "-"
                rpt.Txt_Price2.Value = "-"
                rpt.Txt_Price3.Value = "-"

                rpt.Txt_T_Price.Value = "-"
                rpt.Txt_T_Price2.Value = "-"
                rpt.Txt_T_Price3.Value = "-"

            End If
            ' = = = = = = = = = = = = = = = = = = = = =
            rpt.DataSource = db

            ' The report gets the SqlDataSource only after all field changes, and RefreshReport
            ' then runs the stored bill query.
            Print_Preview.ReportViewer_PrintPreview.ReportSource = rpt
            Print_Preview.ReportViewer_PrintPreview.RefreshReport()
            ' ShowDialog blocks until the preview closes; setting the local to Nothing afterwards
            ' only drops this reference, not the default form instance.
            Print_Preview.ShowDialog()
            Print_Preview = Nothing
            ' ===============================================================

        End If
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening

        ' Enables Btn_Print only when a row is selected as the context menu opens; Btn_Print_Click
        ' also checks the selection before doing anything.
        If ListView1.SelectedItems.Count > 0 Then
            Btn_Print.Enabled = True
        Else
            Btn_Print.Enabled = False
        End If
    End Sub


End Class
