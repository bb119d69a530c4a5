''' <summary>
''' Shows received product lot lines in ListView1 with totals, filtered by a date range, a search
''' text and an optional location, and previews the bill of a chosen row. Load, typing in the search
''' box, the search button and the reset button all lead to Search_Data. Search_Data builds the SQL
''' in M_cd.Sql, fills the list, calls Calcultor_Total and then colours the rows. The print handler
''' reads the bill ID from column 2 of the focused row, so it depends on the column order
''' Search_Data writes. M_cd.Sql is a shared slot that each query overwrites before its execute
''' call.
''' </summary>
Public Class frm_Recive_Prd_List
    ''' <summary>
    ''' Load runs a first search so the list is filled when the form opens.
    ''' </summary>
    Private Sub frm_Recive_Prd_List_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        Call Search_Data()
    End Sub

    ''' <summary>
    ''' Re-queries on every key release, so the list follows the search text as it is typed.
    ''' </summary>
    Private Sub txt_Search_KeyUp(sender As Object, e As KeyEventArgs) Handles txt_Search.KeyUp
        Call Search_Data()
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Call Search_Data()
    End Sub

    ''' <summary>
    ''' Puts the location box back to the same literal that Search_Data treats as no location
    ''' filter, clears the search text, then reloads.
    ''' </summary>
    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs) Handles Btn_Reset.Click
        Txt_P_LT_Neme.Text = "ทั้งหมด"
        txt_Search.Text = ""
        Call Search_Data()
    End Sub

    Friend Sub Search_Data()
        ' Single quotes are doubled so the typed text stays inside the quoted SQL literals it is
        ' concatenated into.
        Dim _Search As String = txt_Search.Text.Replace("'", "''")
        Dim _Location As String = Txt_P_LT_Neme.Text.Replace("'", "''")
        ' When the location box holds the reset literal, the query skips the TB_Location_Store
        ' PST7 filter, though the join to that table still applies.
        If Txt_P_LT_Neme.Text = "ทั้งหมด" Then

            ' AND binds tighter than OR, so the WHERE reads as (status, date range and P_ID match)
            ' OR (status, date range and P_Name match). The status and date terms are repeated on
            ' both sides so neither branch drops them. An empty search gives Like '%%', which
            ' matches every non-null value.
            M_cd.Sql = "SELECT Format(TBI.Bil_date,'dd MMMM yyyy','TH')as Bil_dateTH, Format(TBIO.P_dateEnd,'dd MMMM yyyy','TH')as P_dateEndTH , TBIO.Bil_ID,TBIO.P_Lotdate,TBIO.P_dateEnd,TBIO.P_Lotid," &
            "TBIO.P_ID,TBIO.P_Qtyin,TBIO.P_Price,TBIO.P_T_Price,TBP.P_Name,TBP.P_Unit,TBIO.P_Location,TBIO.P_Storage, TBD.DL_Name,TBD.DL_Phone " &
                "From TB_In_Out_Sub TBIO inner join TB_Product TBP ON TBP.P_ID=TBIO.P_ID inner join tb_in TBi ON TBIO.Bil_ID=TBi.Bil_ID inner join TB_Dealer TBD ON TBi.Bil_DL_ID=TBD.DL_ID " &
                "inner join TB_Location_Store TBL ON TBIO.P_Location=TBL.P_LT_ID " &
                "Where TBIO.P_Status='รับเข้า' AND TBIO.P_Lotdate Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) &
                "' AND TBP.P_ID Like '%" & _Search & "%' OR TBIO.P_Status='รับเข้า' " &
                "AND TBIO.P_Lotdate Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND " &
                "TBP.P_Name Like '%" & _Search & "%' ORDER BY TBIO.P_Lotdate,TBIO.Bil_ID,TBP.P_Name ASC"
        Else

            ' Same query with TBL.PST7 equal to the location text added to both OR branches.
            M_cd.Sql = "SELECT Format(TBI.Bil_date,'dd MMMM yyyy','TH')as Bil_dateTH, Format(TBIO.P_dateEnd,'dd MMMM yyyy','TH')as P_dateEndTH , TBIO.Bil_ID,TBIO.P_Lotdate,TBIO.P_dateEnd,TBIO.P_Lotid," &
            "TBIO.P_ID,TBIO.P_Qtyin,TBIO.P_Price,TBIO.P_T_Price,TBP.P_Name,TBP.P_Unit,TBIO.P_Location,TBIO.P_Storage, TBD.DL_Name,TBD.DL_Phone " &
                "From TB_In_Out_Sub TBIO inner join TB_Product TBP ON TBP.P_ID=TBIO.P_ID inner join tb_in TBi ON TBIO.Bil_ID=TBi.Bil_ID inner join TB_Dealer TBD ON TBi.Bil_DL_ID=TBD.DL_ID " &
                "inner join TB_Location_Store TBL ON TBIO.P_Location=TBL.P_LT_ID " &
                "Where TBL.PST7='" & _Location & "' AND TBIO.P_Status='รับเข้า' AND TBIO.P_Lotdate Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) &
                "' AND TBP.P_ID Like '%" & _Search & "%' OR TBL.PST7='" & _Location & "' AND TBIO.P_Status='รับเข้า' " &
                "AND TBIO.P_Lotdate Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND " &
                "TBP.P_Name Like '%" & _Search & "%' ORDER BY TBIO.P_Lotdate,TBIO.Bil_ID,TBP.P_Name ASC"
        End If


        ' Executes whatever M_cd.Sql now holds, and the list is cleared only after the query
        ' returns.
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
        ListView1.Items.Clear()

        Dim i As Integer
        For i = 0 To dt.Rows.Count - 1
            ' Fifteen cells, in the column order that the print handler and Calcultor_Total rely
            ' on: 2 is Bil_ID, 7 is quantity and 12 is the line total.
            Dim array(14) As String
            ' Running number starting at 1, because the list was just cleared and each row is
            ' added before the next is built.
            array(0) = ListView1.Items.Count + 1
            array(1) = dt.Rows(i)("Bil_dateTH").ToString
            array(2) = dt.Rows(i)("Bil_ID").ToString
            array(3) = dt.Rows(i)("P_ID").ToString
            array(4) = dt.Rows(i)("P_Name").ToString
            array(5) = dt.Rows(i)("P_Location").ToString
            array(6) = dt.Rows(i)("P_Storage").ToString
            ' Numeric cells are stored as formatted text; for example, 1234.5 becomes 1,234.50.
            array(7) = CDbl(dt.Rows(i)("P_Qtyin")).ToString("#,##0.00")
            array(8) = dt.Rows(i)("P_Unit").ToString
            array(9) = dt.Rows(i)("P_Lotid").ToString
            array(10) = dt.Rows(i)("P_dateEndTH").ToString
            array(11) = CDbl(dt.Rows(i)("P_Price")).ToString("#,##0.00")
            array(12) = CDbl(dt.Rows(i)("P_T_Price")).ToString("#,##0.00")
            array(13) = dt.Rows(i)("DL_Name").ToString
            array(14) = dt.Rows(i)("DL_Phone").ToString

            Dim lvt As New ListViewItem(array)
            ListView1.Items.Add(lvt)
        Next

        ' Totals are read from the list cells just filled, so this call must come after the fill
        ' loop.
        Call Calcultor_Total()
        ' Paints rows in pairs, white then light yellow, on cells 0 to 12 only. With five rows
        ' MyRows is 3, so i2 takes 0 and 2, rows 0 to 3 are painted and row 4 keeps its default.
        ' With zero or one row the loop does not run.
        Dim MyRows As Integer = ListView1.Items.Count - 2
        For i2 = 0 To MyRows Step 2
            ListView1.Items.Item(i2).SubItems(0).BackColor = Color.White
            ListView1.Items.Item(i2).SubItems(1).BackColor = Color.White
            ListView1.Items.Item(i2).SubItems(2).BackColor = Color.White
            ListView1.Items.Item(i2).SubItems(3).BackColor = Color.White
            ListView1.Items.Item(i2).SubItems(4).BackColor = Color.White
            ListView1.Items.Item(i2).SubItems(5).BackColor = Color.White
            ListView1.Items.Item(i2).SubItems(6).BackColor = Color.White
            ListView1.Items.Item(i2).SubItems(7).BackColor = Color.White
            ListView1.Items.Item(i2).SubItems(8).BackColor = Color.White
            ListView1.Items.Item(i2).SubItems(9).BackColor = Color.White
            ListView1.Items.Item(i2).SubItems(10).BackColor = Color.White
            ListView1.Items.Item(i2).SubItems(11).BackColor = Color.White
            ListView1.Items.Item(i2).SubItems(12).BackColor = Color.White

            ListView1.Items.Item(i2 + 1).SubItems(0).BackColor = Color.LightYellow
            ListView1.Items.Item(i2 + 1).SubItems(1).BackColor = Color.LightYellow
            ListView1.Items.Item(i2 + 1).SubItems(2).BackColor = Color.LightYellow
            ListView1.Items.Item(i2 + 1).SubItems(3).BackColor = Color.LightYellow
            ListView1.Items.Item(i2 + 1).SubItems(4).BackColor = Color.LightYellow
            ListView1.Items.Item(i2 + 1).SubItems(5).BackColor = Color.LightYellow
            ListView1.Items.Item(i2 + 1).SubItems(6).BackColor = Color.LightYellow
            ListView1.Items.Item(i2 + 1).SubItems(7).BackColor = Color.LightYellow
            ListView1.Items.Item(i2 + 1).SubItems(8).BackColor = Color.LightYellow
            ListView1.Items.Item(i2 + 1).SubItems(9).BackColor = Color.LightYellow
            ListView1.Items.Item(i2 + 1).SubItems(10).BackColor = Color.LightYellow
            ListView1.Items.Item(i2 + 1).SubItems(11).BackColor = Color.LightYellow
            ListView1.Items.Item(i2 + 1).SubItems(12).BackColor = Color.LightYellow
        Next

        ' Turning off UseItemStyleForSubItems on each row lets the per-cell back colours above and
        ' the blue text on the quantity, lot and total cells show.
        Dim MyRows2 As Integer = ListView1.Items.Count - 1
        For i2 = 0 To MyRows2

            ListView1.Items.Item(i2).UseItemStyleForSubItems = False
            ListView1.Items.Item(i2).SubItems(7).ForeColor = Color.Blue
            ListView1.Items.Item(i2).SubItems(9).ForeColor = Color.Blue
            ListView1.Items.Item(i2).SubItems(12).ForeColor = Color.Blue

        Next

    End Sub


    Friend Sub Calcultor_Total()
        ' Sums column 7 (quantity) and column 12 (line total) from the ListView cells, not from
        ' the DataTable.
        Dim _Qty As Double = M_listview.Sum_Column_Currency(ListView1, 7)
        Dim _Total As Double = M_listview.Sum_Column_Currency(ListView1, 12)

        Txt_Total_Qty.Text = _Qty.ToString("#,##0.00")
        Txt_Total_Price.Text = _Total.ToString("#,##0.00")
    End Sub

    Private Sub Btn_Print_Click(sender As Object, e As EventArgs) Handles Btn_Print.Click
        Dim _Id As String
        ' Nothing happens unless a row is selected; the bill ID then comes from column 2 of the
        ' focused row.
        If ListView1.SelectedItems.Count > 0 Then
            Dim i As Integer = ListView1.FocusedItem.Index
            _Id = ListView1.Items(i).SubItems(2).Text
            With frm_Repot_Print_Preview

                Cursor.Current = Cursors.WaitCursor
                ' Fetches every line of the chosen bill together with shop and dealer data for the
                ' report.
                M_cd.Sql = String.Format("SELECT TOP (100) Format(TB_In.Bil_date, 'dd MMMM yyyy', 'TH') AS Bil_DateTH, TB_In.Line_ID, TB_In.Bil_ID, TB_In.Bil_date, TB_In.Bil_EM_Name, TB_In.Bil_Qty, TB_In.Bil_Price, TB_In.Bil_Remark, TB_In.Bil_Status, TB_In.Bil_NumRef, TB_In_Out_Sub.P_ID, TB_In_Out_Sub.P_Lotid, TB_In_Out_Sub.P_Lotdate, TB_In_Out_Sub.P_dateEnd, TB_In_Out_Sub.P_Qtyin, TB_In_Out_Sub.P_Price, TB_In_Out_Sub.P_T_Price, TB_Product.P_Name, TB_Product.P_GrName, TB_Product.P_Unit, TB_In_Out_Sub.P_Location, TB_Product.P_Bran, TB_Product.P_Qty, TB_Product.P_Qty_Min, tb_Shop.Shop_Name, tb_Shop.Shop_Detail, tb_Shop.Shop_Address, tb_Shop.Shop_Address2, tb_Shop.Shop_Phone, tb_Shop.Shop_Email, tb_Shop.Pic, tb_Shop.Shop_Taxid, TB_Product.P_Price AS Expr5, TB_In.Bil_DL_ID, TB_In.Shop_ID, TB_Dealer.DL_Name, TB_Dealer.DL_Phone, TB_Dealer.DL_Email, TB_Dealer.DL_ad1, TB_Dealer.DL_ad2, TB_Dealer.DL_ad3, TB_Dealer.DL_ad4, TB_Dealer.DL_ad5, TB_Dealer.DL_ad6, TB_Dealer.DL_ad7, TB_Dealer.DL_Taxid, TB_Dealer.DL_Post_ID, TB_In_Out_Sub.P_Storage " &
                                                      "FROM     TB_In INNER JOIN TB_In_Out_Sub ON TB_In.Bil_ID = TB_In_Out_Sub.Bil_ID INNER JOIN TB_Product ON TB_In_Out_Sub.P_ID = TB_Product.P_ID INNER JOIN tb_Shop ON TB_In.Shop_ID = tb_Shop.Shop_ID INNER JOIN TB_Dealer ON TB_In.Bil_DL_ID = TB_Dealer.DL_ID " &
                                                      "Where TB_in.Bil_ID='" & _Id.Replace("'", "''") & "'")
                Dim vReport As New Report_Print_Preview_Bil
                Dim dt = New Telerik.Reporting.SqlDataSource()

                ' An empty Swicht_ConnectionString_Control setting selects Cn_Report and any other
                ' value selects Cn_Report2; both branches use the bill query.
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    dt.ConnectionString = M_cdreport.Cn_Report
                    ' SelectCommand must copy M_cd.Sql here, before the user-permission query
                    ' below overwrites it.
                    dt.SelectCommand = M_cd.Sql
                Else
                    dt.ConnectionString = M_cdreport.Cn_Report2
                    dt.SelectCommand = M_cd.Sql
                End If

                ' The date-range labels and fields and the third price column are turned off for
                ' this single-bill preview.
                vReport.Lbl_From_Day.Visible = False
                vReport.Lbl_To_Day.Visible = False
                vReport.Txt_From_Day.Visible = False
                vReport.Txt_To_Day.Visible = False

                vReport.Lbl_T1.Visible = False
                vReport.Txt_Price3.Visible = False
                vReport.Txt_T1.Visible = False
                vReport.Txt_T_Price3.Visible = False

                ' Chk_7 of the logged-in user decides whether prices print; a value of 0 replaces
                ' every price field with a dash.
                M_cd.Sql = "select Chk_7 from tb_User_Account where Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "'"
                Dim _Chk_7 As Double = M_cd.cmd_excuteScalar
                If _Chk_7 = 0 Then
                    vReport.Txt_Price.Value = "-"
                    vReport.Txt_Price2.Value = "-"
                    vReport.Txt_Price3.Value = "-"
                    vReport.Txt_T_Price.Value = "-"
                    vReport.Txt_T_Price2.Value = "-"
                    vReport.Txt_T_Price3.Value = "-"

                End If

                vReport.DataSource = dt
                .ReportViewer_PrintPreview.ReportSource = vReport
                .ReportViewer_PrintPreview.RefreshReport()
                .ShowDialog()
            End With
        End If

    End Sub

    ''' <summary>
    ''' Print is enabled only if a row is selected when the menu opens.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        If ListView1.SelectedItems.Count > 0 Then
            Btn_Print.Enabled = True
        Else
            Btn_Print.Enabled = False
        End If
    End Sub
End Class
