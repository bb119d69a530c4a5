Public Class Frm_Guarantee_Extran_Select_CS
    Private Sub Frm_Guarantee_Extran_Select_CS_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor
        Me.Icon = My.Resources.Home_icon
        Call Search_Data()
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Call Search_Data()
    End Sub

    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs) Handles Btn_Reset.Click
        Me.txt_Search.Text = ""
        Call Search_Data()
    End Sub

    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            Call Search_Data()
        End If
    End Sub

    ''' <summary>
    ''' Lists guarantee contracts for the current shop that have sub-rows in one fixed status and
    ''' match the search box by customer name or product, then fills ListView1. It is called on
    ''' load, on search, on reset and when Enter is pressed.
    ''' </summary>
    Friend Sub Search_Data()
        Cursor.Current = Cursors.WaitCursor

        ' Single quotes are doubled so the search text cannot end the SQL string literal early.
        Dim Search_Text As String = Replace(Me.txt_Search.Text, "'", "''")
        ' AND binds tighter than OR, so the shop and status filters are repeated in both branches.
        ' Each row is one contract per distinct GFS_PriceCycle: COUNT_Status counts its sub-rows
        ' and Total_PriceCycle sums them. An empty search gives '%%', which matches every non-null
        ' name.
        Sql = String.Format("Select Format(TGUR.GF_Date,'dd MMM yyyy','TH')as GF_DateTH,TGUR.GF_ID, TCS.CS_Name, TGUR.GF_Product, TGUR.GF_PriceS, COUNT(TGURS.GFS_Status)as COUNT_Status, TGURS.GFS_PriceCycle , SUM(TGURS.GFS_PriceCycle)as Total_PriceCycle, TGURS.GFS_Status from TB_Guarantee_Ful TGUR inner join TB_Guarantee_Ful_Sub TGURS ON TGUR.GF_ID=TGURS.GFS_ID inner join TB_Customer TCS ON TGUR.GF_CusID=TCS.CS_ID Where TGURS.Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND TGURS.GFS_Status='ค้างชำระ' AND TCS.CS_Name like '%" & Search_Text & "%' OR TGURS.Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND TGURS.GFS_Status='ค้างชำระ' AND TGUR.GF_Product like '%" & Search_Text & "%' GROUP BY Format(TGUR.GF_Date,'dd MMM yyyy','TH'),TGUR.GF_ID, TCS.CS_Name, TGUR.GF_Product, TGUR.GF_PriceS, TGURS.GFS_Status, TGURS.GFS_PriceCycle ORDER BY TGUR.GF_ID ASC")
        ' Takes no arguments, so the shared Sql must be assigned first.
        Dim sqlReport As DataTable = cmd_excuteTeDataTable()
        ListView1.Items.Clear()
        For ii As Integer = 0 To sqlReport.Rows.Count - 1
            Dim row(8) As String
            ' The running row number is one-based because it is read before the item is added.
            row(0) = ListView1.Items.Count + 1
            row(1) = sqlReport.Rows(ii).Item("GF_DateTH").ToString
            row(2) = sqlReport.Rows(ii).Item("GF_ID").ToString
            row(3) = sqlReport.Rows(ii).Item("CS_Name").ToString
            row(4) = sqlReport.Rows(ii).Item("GF_Product").ToString
            ' CDbl throws on a DBNull price, and that exception is not caught here.
            row(5) = CDbl(sqlReport.Rows(ii).Item("GF_PriceS")).ToString("#,##0.00")
            row(6) = CDbl(sqlReport.Rows(ii).Item("COUNT_Status")).ToString("#,##0")
            row(7) = CDbl(sqlReport.Rows(ii).Item("GFS_PriceCycle")).ToString("#,##0.00")
            row(8) = CDbl(sqlReport.Rows(ii).Item("Total_PriceCycle")).ToString("#,##0.00")

            Dim LvItem As New ListViewItem(row)
            ListView1.Items.Add(LvItem)
        Next

        ' Rows are coloured in pairs up to Count - 2. With 5 rows, ii takes 0 and 2, so rows 0 to
        ' 3 are coloured and row 4 keeps its default colour.
        For ii As Integer = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items(ii).BackColor = System.Drawing.Color.White
            ListView1.Items(ii + 1).BackColor = System.Drawing.Color.LightYellow
        Next
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        Call Calcurator()
    End Sub

    Private Sub ListView1_ItemChecked(sender As Object, e As ItemCheckedEventArgs) Handles ListView1.ItemChecked
        Call Calcurator()
    End Sub

    ''' <summary>
    ''' Sums column 8 (Total_PriceCycle) of the checked rows into Txt_T_Price_Cycle. For example,
    ''' checked totals "1,200.00" and "300.50" give 1,500.50. If any text fails to parse, the
    ''' exception is swallowed and the textbox keeps its old value.
    ''' </summary>
    Private Sub Calcurator()
        Dim Total_Price As Double = 0
        Try
            For ii As Integer = 0 To ListView1.Items.Count - 1
                If ListView1.Items(ii).Checked = True Then
                    Total_Price += CDbl(ListView1.Items(ii).SubItems(8).Text)
                End If
            Next
            Me.Txt_T_Price_Cycle.Text = Total_Price.ToString("#,##0.00")
        Catch ex As Exception

        End Try
    End Sub


    Private Sub btn_OK_Click(sender As Object, e As EventArgs) Handles btn_OK.Click

        Dim Total_Checked As Double = 0
        For ii As Integer = 0 To ListView1.Items.Count - 1
            If ListView1.Items(ii).Checked Then
                Total_Checked += 1
            End If
        Next

        ' Nothing is handed over unless at least one row is checked.
        If Total_Checked <= 0 Then
            Call msg_confirm("กรุณาเช็กบ๊อกเลือกรายการ !", "แจ้งเตือน")
            Exit Sub
        End If

        Call Calcurator()


        ' Resets the target form, then copies every checked row into its ListView2. All checked
        ' rows must belong to one customer.
        With Frm_Guarantee_Extran_Ad
            .Txt_Cus_Name.Text = ""
            .ListView1.Items.Clear()
            .ListView2.Items.Clear()
            For ii As Integer = 0 To ListView1.Items.Count - 1
                Dim Code_ID As String = ListView1.Items(ii).SubItems(2).Text
                If ListView1.Items(ii).Checked = True Then

                    ' The first checked row sets the customer. Each later row is compared with the
                    ' name loaded from the database for the previous match.
                    If .Txt_Cus_Name.Text = "" Then
                        .Txt_Cus_Name.Text = ListView1.Items(ii).SubItems(3).Text
                    End If

                    If .Txt_Cus_Name.Text = ListView1.Items(ii).SubItems(3).Text Then

                        ' Re-reads the contract and its customer for this shop. Rows(0) assumes
                        ' the contract still exists.
                        Sql = String.Format("Select * from TB_Guarantee_Ful TGUR inner join TB_Customer TCS ON TGUR.GF_CusID=TCS.CS_ID Where TGUR.Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND TGUR.GF_ID='" & Replace(Code_ID, "'", "''") & "'")
                        Dim SQLREPORT As DataTable = cmd_excuteTeDataTable()
                        .Txt_Cus_ID.Text = SQLREPORT.Rows(0).Item("CS_ID").ToString
                        .Txt_Cus_Name.Text = SQLREPORT.Rows(0).Item("CS_Name").ToString

                        Dim str_Item(4) As String
                        Dim lvwItemID As ListViewItem

                        ' The copied columns are the contract ID, product, price and the total
                        ' cycle price from column 8.
                        str_Item(0) = .ListView2.Items.Count + 1
                        str_Item(1) = ListView1.Items(ii).SubItems(2).Text
                        str_Item(2) = ListView1.Items(ii).SubItems(4).Text
                        str_Item(3) = ListView1.Items(ii).SubItems(5).Text
                        str_Item(4) = ListView1.Items(ii).SubItems(8).Text

                        lvwItemID = New ListViewItem(str_Item)
                        .ListView2.Items.Add(lvwItemID)


                    Else
                        ' A second customer name clears the whole target form and leaves this form
                        ' open.
                        .Txt_Cus_ID.Text = ""
                        .Txt_Cus_Name.Text = ""
                        .ListView1.Items.Clear()
                        .ListView2.Items.Clear()
                        Call msg_confirm("ไม่สามารถเลือกชื่อลูกค้าได้มากกว่า 1 ชื่อ !", "แจ้งเตือน")
                        Exit Sub
                    End If
                End If
            Next

            Dim Sum_Price_Cycle As Double
            ' Column 4 of ListView2 holds the copied totals, so this matches the sum Calcurator
            ' just wrote here.
            Sum_Price_Cycle = Sum_Column_Currency(.ListView2, 4)
            .Txt_T_Price_Cycle.Text = Sum_Price_Cycle.ToString("#,##0.00")
            .Calculator()
        End With

        ' The form closes only after a transfer has completed.
        Me.Close()

    End Sub


End Class
