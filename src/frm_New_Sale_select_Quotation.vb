''' <summary>
''' Lists the current shop's quotations from tb_Quotation in ListView1 and copies the chosen one
''' into frm_New_Sale. Every query is built into the shared Sql variable, and the following
''' cmd_excuteTeDataTable or cmd_excuteScalar call runs it, so Sql must be set right before each
''' call. Reset_Listview and Search_Data fill the same eleven columns, stripe the rows, then mark
''' statuses through Color_Listview1_Status. Picking a row by button or double-click runs
''' GetData_totexbox, which loads the customer, the quotation header, its detail lines and its PK
''' rows into frm_New_Sale, has that form recalculate, refreshes frm_Sale's bill search and closes
''' this form.
''' </summary>
Public Class frm_New_Sale_select_Quotation
    Private Sub frm_New_Sale_select_Quotation_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call Reset_Listview()
    End Sub

    Friend Sub Reset_Listview()
        ' Only quotations whose status is exactly 'New Quotation' are listed here, for the shop ID
        ' read from Frm_main's status label.
        Sql = "select * from tb_Quotation where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND Qt_Status='New Quotation'"
        Dim dt As DataTable = cmd_excuteTeDataTable()
        ListView1.Items.Clear()


        For i As Integer = 0 To dt.Rows.Count - 1
            Dim str(10) As String
            ' The list was just cleared, so Count + 1 gives 1-based row numbers.
            str(0) = ListView1.Items.Count + 1
            str(1) = dt.Rows(i)("Qt_Date")
            str(2) = dt.Rows(i)("Qt_ID")
            str(3) = dt.Rows(i)("Cus_ID")
            str(4) = dt.Rows(i)("Cus_Name")
            str(5) = CDbl(dt.Rows(i)("Qt_Qty")).ToString("#,##0.00")
            str(6) = CDbl(dt.Rows(i)("Qt_Total_Sale")).ToString("#,##0.00")
            str(7) = CDbl(dt.Rows(i)("Qt_Discount")).ToString("#,##0.00")
            ' The amounts are parsed back from their formatted strings. For example, a total of
            ' 1,200.00 less a discount of 200.00 gives 1,000.00 in column 9. Column 8 is then 7
            ' percent of that, 70.00, so it must be filled after column 9.
            Dim T_All As Double = CDbl(str(6)) - CDbl(str(7))
            str(9) = T_All.ToString("#,##0.00")
            Dim total2 As Double = CDbl(str(9)) * 7 / 100
            str(8) = total2.ToString("#,##0.00")
            str(10) = dt.Rows(i)("Qt_Status")

            Dim lvt As New ListViewItem(str)
            Me.ListView1.Items.Add(lvt)
        Next i
        ' Rows are coloured in pairs. With 5 rows, pairs 0/1 and 2/3 are set and row 4 keeps its
        ' default colour. With no rows the loop does not run.
        For i As Integer = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items(i).BackColor = Color.White
            ListView1.Items(i + 1).BackColor = Color.LightYellow
        Next

        ' Runs after the striping so the status cell highlight is applied last.
        Call Color_Listview1_Status()
    End Sub

    Private Sub txt_Search_TextChanged(sender As Object, e As EventArgs) Handles txt_Search.TextChanged
        Call Search_Data()
    End Sub
    Private Sub Search_Data()

        ' Show-all matches the text against Qt_ID, Cus_ID or Cus_Name in any status. Otherwise
        ' only Cus_Name is matched, and only for statuses containing 'New Quotation'. Single
        ' quotes in the search text are doubled before being placed into all three {0} slots.
        If Chk_ShowAll_Status.Checked = True Then
            Sql = String.Format("select * from tb_Quotation where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND (Qt_ID like '%{0}%' or Cus_ID like '%{0}%' or Cus_Name like '%{0}%')", txt_Search.Text.Replace("'", "''"))
        Else
            Sql = String.Format("select * from tb_Quotation where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND Cus_Name like '%{0}%' and Qt_Status like '%New Quotation%'", txt_Search.Text.Replace("'", "''"))
        End If

        Dim dt As DataTable = cmd_excuteTeDataTable()
        ListView1.Items.Clear()


        For i As Integer = 0 To dt.Rows.Count - 1
            Dim str(10) As String
            str(0) = ListView1.Items.Count + 1
            str(1) = dt.Rows(i)("Qt_Date")
            str(2) = dt.Rows(i)("Qt_ID")
            str(3) = dt.Rows(i)("Cus_ID")
            str(4) = dt.Rows(i)("Cus_Name")
            str(5) = CDbl(dt.Rows(i)("Qt_Qty")).ToString("#,##0.00")
            str(6) = CDbl(dt.Rows(i)("Qt_Total_Sale")).ToString("#,##0.00")
            str(7) = CDbl(dt.Rows(i)("Qt_Discount")).ToString("#,##0.00")
            Dim T_All As Double = CDbl(str(6)) - CDbl(str(7))
            str(9) = T_All.ToString("#,##0.00")
            Dim total2 As Double = CDbl(str(9)) * 7 / 100
            str(8) = total2.ToString("#,##0.00")
            str(10) = dt.Rows(i)("Qt_Status")

            Dim lvt As New ListViewItem(str)
            Me.ListView1.Items.Add(lvt)
        Next i
        For i As Integer = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items(i).BackColor = Color.White
            ListView1.Items(i + 1).BackColor = Color.LightYellow
        Next
        Call Color_Listview1_Status()
    End Sub
    Friend Sub Color_Listview1_Status()
        For i As Integer = 0 To ListView1.Items.Count - 1
            ' Column 10 holds Qt_Status.
            Dim bo_ID As String = ListView1.Items(i).SubItems(10).Text
            Dim bo_id2 As String
            bo_id2 = bo_ID
            ' Only an exact 'New Quotation' keeps the row's uniform style. Any other status gets
            ' its own yellow status cell.
            Select Case bo_id2
                Case "New Quotation"
                    ListView1.Items(i).UseItemStyleForSubItems = True
                Case Else
                    ListView1.Items(i).UseItemStyleForSubItems = False
                    ListView1.Items(i).SubItems(10).BackColor = Color.Yellow
            End Select
        Next
    End Sub
    Private Sub btn_Refrest_Click(sender As Object, e As EventArgs) Handles btn_Refrest.Click
        PlaySoundEffect_Click()
        Call Reset_Listview()
        ' If the box held text, clearing it raises TextChanged, so Search_Data reruns with the
        ' current checkbox state and replaces the list just loaded.
        txt_Search.Text = ""
    End Sub

    Private Sub CheckButton5_Click(sender As Object, e As EventArgs) Handles CheckButton5.Click
        PlaySoundEffect_Click()
        Call GetData_totexbox()
    End Sub
    Private Sub ListView1_DoubleClick_1(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        Call GetData_totexbox()
    End Sub

    Private Sub Chk_ShowAll_Status_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_ShowAll_Status.CheckedChanged
        Call Search_Data()
    End Sub

    Private Sub GetData_totexbox()
        Cursor.Current = Cursors.WaitCursor
        Try
            Dim y As Integer
            ' With no focused row, FocusedItem is Nothing and the exception lands in the Catch
            ' below.
            y = ListView1.FocusedItem.Index
            Dim Qt_id As String = ListView1.Items.Item(y).SubItems(2).Text
            Dim Cus_ID As String = ListView1.Items.Item(y).SubItems(3).Text

            ' Rows(0) throws if no customer matches, which also ends in the Catch.
            Sql = "select * from tb_Customer where Cus_ID='" & Cus_ID.Replace("'", "''") & "'"
            Dim dts As DataTable = cmd_excuteTeDataTable()
            With frm_New_Sale
                .Lbl_Cus_id.Text = dts.Rows(0)("Cus_ID").ToString
                ' The name label is filled from the Cus_Name_Last column.
                .Lbl_Cus_Name.Text = dts.Rows(0)("Cus_Name_Last").ToString
                .Lbl_Cus_Address.Text = dts.Rows(0)("Cus_Address").ToString
                .Lbl_Cus_Address2.Text = dts.Rows(0)("Cus_Address2").ToString
                .Lbl_Cus_Phone.Text = dts.Rows(0)("Cus_Phone").ToString
                .Lbl_Cus_Email.Text = dts.Rows(0)("Cus_Email").ToString
            End With


            'list Quotation
            Sql = "select * from tb_Quotation where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND Qt_ID='" & Qt_id.Replace("'", "''") & "'"
            Dim dt As DataTable = cmd_excuteTeDataTable()
            With frm_New_Sale
                .txt_Qt_ID.Text = dt.Rows(0)("Qt_ID").ToString
                .txt_Cus_ID.Text = dt.Rows(0)("Cus_ID").ToString
                .txt_Cus_Name.Text = dt.Rows(0)("Cus_Name").ToString
            End With

            Sql = "select * from tb_Quotation_Detail where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND Qt_ID='" & Qt_id.Replace("'", "''") & "'"
            Dim dt2 As DataTable = cmd_excuteTeDataTable()

            ' Both target lists are emptied first, so row i of ListView1 matches detail row i
            ' later in the loop.
            frm_New_Sale.ListView1.Items.Clear()
            frm_New_Sale.ListView2.Items.Clear()

            For i As Integer = 0 To dt2.Rows.Count - 1
                Dim str(16) As String
                ' Example line: qty 3 at price 100 gives 300.00. A prd_Discount of 10 is a
                ' percent, giving 30.00 off and 270.00 total. Points and cost are likewise
                ' multiplied by qty.
                str(0) = frm_New_Sale.ListView1.Items.Count + 1
                str(1) = dt2.Rows(i)("prd_id")
                Dim prd_id As String = dt2.Rows(i)("prd_id")
                str(2) = dt2.Rows(i)("prd_name")
                str(3) = dt2.Rows(i)("prd_unit")
                str(4) = dt2.Rows(i)("prd_Qty")
                str(5) = dt2.Rows(i)("Prd_Sale")
                Dim Ncal As Double = CDbl(str(4)) * CDbl(str(5))
                str(6) = Ncal.ToString("#,##0.00")
                str(7) = dt2.Rows(i)("prd_Discount")
                Dim Disc As Double = Ncal * CDbl(str(7)) / 100
                str(8) = Disc.ToString("#,##0.00")
                Dim Total1 As Double = Ncal - CDbl(str(8))
                str(9) = Total1.ToString("#,##0.00")
                str(10) = dt2.Rows(i)("PK_ID")
                Dim Prd_Point As Double = dt2.Rows(i)("Prd_Point")
                str(11) = Prd_Point.ToString("#,##0.00")
                Dim Total_Point As Double = CDbl(str(4)) * CDbl(str(11))
                str(12) = Total_Point.ToString("#,##0.00")
                '--find
                Sql = "select Prd_Cos from tb_Product where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND Prd_ID='" & prd_id.Replace("'", "''") & "'"
                ' Looks up the product's current Prd_Cos, so cost comes from tb_Product rather
                ' than the quotation.
                Dim Prd_Cost As Double = cmd_excuteScalar()
                str(13) = Prd_Cost.ToString("#,##0.00")
                Dim Nsum_cost As Double = CDbl(str(4)) * CDbl(str(13))
                str(14) = Nsum_cost.ToString("#,##0.00")
                ' Column 15 tags each loaded line as "NEW".
                str(15) = "NEW"
                Dim lvt As New ListViewItem(str)
                frm_New_Sale.ListView1.Items.Add(lvt)

                'เช็คเรื่องสินค้าใกล้หมด
                Sql = "select * from tb_product where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND prd_id='" & prd_id.Replace("'", "''") & "'"
                Dim dtprocut As DataTable = cmd_excuteTeDataTable()
                Dim Prd_Srv As Integer = dtprocut.Rows(0)("Prd_Srv")
                Dim Prd_Qty As Integer = dtprocut.Rows(0)("Prd_Qty")
                Dim Prd_Low As Integer = dtprocut.Rows(0)("Prd_Low")
                ' Only applies when Prd_Srv is 0. The ordered qty plus Prd_Low is compared with
                ' stock: qty 5 and low 10 give 15, which warns when stock is 14 but not when it is
                ' 16.
                If Prd_Srv = 0 Then
                    Dim cx_low As Integer = CDbl(frm_New_Sale.ListView1.Items(i).SubItems(4).Text) + Prd_Low
                    If cx_low >= Prd_Qty Then
                        Call msg_confirm("  รายการ  " & prd_id & "  " & str(2) & "   " & vbCrLf & vbCrLf &
                           "      => จำนวนสินค้าใกล้หมด !", "แจ้งเตือน")
                    End If
                End If
            Next i

            '-----------------------------------------------------------------------------------------------------
            'list qt pk


            Sql = "select * from tb_Quotation_Detail_PK where Qt_ID='" & Qt_id.Replace("'", "''") & "'"
            Dim dt_pk As DataTable = cmd_excuteTeDataTable()
            frm_New_Sale.ListView2.Items.Clear()
            For i As Integer = 0 To dt_pk.Rows.Count - 1
                Dim str_pk(7) As String
                str_pk(0) = frm_New_Sale.ListView2.Items.Count + 1
                str_pk(1) = dt_pk.Rows(i)("PK_id")
                str_pk(2) = dt_pk.Rows(i)("PK_name")

                Dim lvt As New ListViewItem(str_pk)
                frm_New_Sale.ListView2.Items.Add(lvt)

            Next i
            ' Totals and ListView2 colours are computed only after both lists are filled.
            With frm_New_Sale
                .Call_Total()
                .Color_Listview2()
            End With

        Catch ex As Exception
            ' On any failure the message is shown and the method exits. frm_Sale is not refreshed,
            ' this form stays open, and the wait cursor is not reset here.
            msg_error("กรุณาเลือกรายการ หรือไม่พบ ข้อมูลลูกค้าที่คุณเลือก ! " & ex.Message, "ผิดพลาด")
            Exit Sub
        End Try
        ' Reached only when every step above succeeded.
        frm_Sale.Search_data_bill()
        Cursor.Current = Cursors.Default
        Me.Close()
    End Sub

    Private Sub frm_New_Sale_select_Quotation_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' If the box was checked, unchecking it raises CheckedChanged and reruns Search_Data, so
        ' the form reopens in the status-filtered mode.
        Chk_ShowAll_Status.Checked = False
    End Sub
End Class
