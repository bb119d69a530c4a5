' Runs the actions on the sale bill selected in ListView1: reopening it in frm_New_Sale,
' reprinting it, changing its status and returning it. The handlers read the focused row's status
' from sub-item 11 and either send it to a loader or refuse it with a message. The loaders take
' the bill or customer ID from the row or from shared variables, set the shared Sql text, and run
' it through cmd_excuteTeDataTable or cmd_excuteComboBoxAndListBox. They then fill the target form
' before showing it. Get_Tofrm_New_Sale relies on Cus_ID, SA_ID and Status_Bill already holding
' the bill's values, and on the shop ID shown in Frm_main's status bar.
Partial Public Class frm_Sale
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Rebuilds a saved sale in frm_New_Sale in four stages: customer header, bill totals, product
    ''' lines and package lines. It then recalculates and shows the form. Only a failure in the bill
    ''' stage leaves the method early. Failures in the customer, product or package stage just show
    ''' a message and carry on, so the form can open partly filled.
    ''' </summary>
    Private Sub Get_Tofrm_New_Sale()
        Cursor.Current = Cursors.WaitCursor
        Try
            ' Single quotes are doubled so the ID stays inside the SQL literal. Rows(0) assumes at
            ' least one match, so an empty result throws into the Catch.
            Sql = "select * from tb_Customer where Cus_ID='" & Replace(Cus_ID, "'", "''") & "'"
            Dim dt As DataTable = cmd_excuteTeDataTable()
            With frm_New_Sale
                .txt_Cus_ID.Text = dt.Rows(0)("Cus_ID").ToString()
                .txt_Cus_Name.Text = dt.Rows(0)("Cus_Name_Last").ToString()
                .Lbl_Cus_id.Text = dt.Rows(0)("Cus_ID").ToString()
                .Lbl_Cus_Name.Text = dt.Rows(0)("Cus_Name_Last").ToString()
                .Lbl_Cus_Address.Text = dt.Rows(0)("Cus_Address").ToString()
                .Lbl_Cus_Address2.Text = dt.Rows(0)("Cus_Address2").ToString()
                .Lbl_Cus_Phone.Text = dt.Rows(0)("Cus_Phone").ToString()
                .Lbl_Cus_Email.Text = dt.Rows(0)("Cus_Email").ToString()
                .Lbl_Cus_Point.Text = CDbl(dt.Rows(0)("Cus_Point")).ToString("#,##0.00")
                .Lbl_Cus_Point_Show.Text = CDbl(dt.Rows(0)("Cus_Point")).ToString("#,##0.00")

                ' The stored Cus_Credit value is assigned straight to Checked, relying on VB's
                ' implicit conversion to Boolean.
                .Chk_Credit.Checked = dt.Rows(0)("Cus_Credit")
                .Lbl_Taxinvoice.Text = dt.Rows(0)("Cus_Tax_ID").ToString
                .txt_Scan_Barcode.Focus()
                .txt_Money_Credit.Text = CDbl(dt.Rows(0)("Cus_Mouney")).ToString("#,##0.00")
                .Lbl_Cus_Group.Text = dt.Rows(0)("Grp_Cus_Name").ToString
                ' Credit customers keep the credit amount editable and get a freshly filled card
                ' list. Other customers have both amounts zeroed and the card picker hidden.
                If .Chk_Credit.Checked = True Then
                    .txt_Money_Cas.Text = "0.00"
                    .txt_Money_Credit.Enabled = True


                    ' cmd_excuteComboBoxAndListBox reads the shared Sql variable, so the query
                    ' must be set just before the call.
                    Sql = "select Card_Name from tb_Credit_Card_Name Group By Card_Name ORDER BY Card_Name ASC "
                    cmd_excuteComboBoxAndListBox(.Combo_Credit_Card)
                    .Combo_Credit_Card.Text = ""
                    .Combo_Credit_Card.Visible = True
                Else
                    .txt_Money_Cas.Text = "0.00"
                    .txt_Money_Credit.Text = "0.00"
                    .txt_Money_Credit.Enabled = False
                    .Combo_Credit_Card.Text = ""
                    .Combo_Credit_Card.Visible = False
                End If
            End With
        Catch ex As Exception
            msg_confirm("บิลนี้ข้อมูล กลู่ม ลูกค้าผิดพลาด" & ex.Message, "แจ้งเตือน")
        End Try

        Try
            Sql = "select * from tb_Sale where Shop_ID='" & Replace(Frm_main.StatusLbl_Shop_ID.Text, "'", "''") & "' AND SA_ID='" & Replace(SA_ID, "'", "''") & "'"
            Dim dtm As DataTable = cmd_excuteTeDataTable()
            With frm_New_Sale
                .txt_SA_ID.Text = dtm.Rows(0)("SA_ID").ToString()
                .Combo_Remark.Text = dtm.Rows(0)("SA_Remark").ToString()
                .Txt_DiscouBil_Baht.Text = CDbl(dtm.Rows(0)("SA_Discou_Bill")).ToString("#,##0.00")
                Dim SA_Total_Sale As Double = CDbl(dtm.Rows(0)("SA_Total_Sale").ToString())
                .Txt_Total_Price.Text = SA_Total_Sale.ToString("#,##0.00")
                Dim Totoal_M_DiscouBill As Double = CDbl(dtm.Rows(0)("SA_Discou_Bill").ToString())
                ' The saved bill discount is passed to the form's own discount handling together
                ' with a second argument of 0.
                .SetManualBillDiscount(Totoal_M_DiscouBill, 0)
                Dim SA_Total_SaleNex_Ex_Vat As Double = CDbl(dtm.Rows(0)("SA_Total_SaleNex").ToString())
                .txt_Total_SaleNex_Ex_Vat.Text = SA_Total_SaleNex_Ex_Vat.ToString("#,##0.00")
                ' The tax ID stored on the bill replaces the one just copied from the customer
                ' record.
                .Lbl_Taxinvoice.Text = dtm.Rows(0)("CuS_Tax_ID")
                ' Only delivery-note bills show the amount already received, in brackets, on both
                ' forms. For example, 1500 appears as "( 1,500.00 )"; every other status hides the
                ' label.
                If Status_Bill = "DELIVERY NOTE" Then
                    .Lbl_Old_Recive_Money_Cas.Visible = True
                    Frm_Show_Mornitor.Lbl_Old_Recive_Money_Cas.Visible = True
                    Dim SA_Recive_Money = CDbl(dtm.Rows(0)("SA_Recive_Money").ToString())
                    .Lbl_Old_Recive_Money_Cas.Text = "( " & SA_Recive_Money.ToString("#,##0.00") & " )"
                    Frm_Show_Mornitor.Lbl_Old_Recive_Money_Cas.Text = "( " & SA_Recive_Money.ToString("#,##0.00") & " )"
                Else
                    .Lbl_Old_Recive_Money_Cas.Visible = False
                    Frm_Show_Mornitor.Lbl_Old_Recive_Money_Cas.Visible = False
                End If
                Sql = "select Username from tb_User_Account Where Shop_ID='" & Replace(Frm_main.StatusLbl_Shop_ID.Text, "'", "''") & "'"
                cmd_excuteComboBoxAndListBox(.Combo_Username)
                .Combo_Username.Text = Frm_main.StatusLabel_Username.Text
            End With
        Catch ex As Exception
            msg_error("ข้อมูลบิล Sale ผิดพลาด  " & ex.Message, "ผิดพลาด")
            ' Without the bill header the later stages have nothing to match, so the method stops
            ' and the form is not shown.
            Exit Sub
        End Try

        Try
            Sql = "select * from tb_Sale_Detail where Shop_ID='" & Replace(Frm_main.StatusLbl_Shop_ID.Text, "'", "''") & "' AND SA_ID='" & Replace(SA_ID, "'", "''") & "' ORDER BY prd_name ASC"
            Dim dt As DataTable = cmd_excuteTeDataTable()
            With frm_New_Sale
                .ListView1.Items.Clear()

                For i As Integer = 0 To dt.Rows.Count - 1
                    ' The 17 slots map to columns: 0 row number, 1–3 product id, name and unit, 4
                    ' quantity, 5 unit price, 6 gross, 7 discount percent, 8 discount amount, 9
                    ' net, 10 package id, 11 unit points, 12 total points, 13 unit cost, 14 total
                    ' cost, 15 status. Slot 16 stays empty.
                    Dim aritem(16) As String
                    ' The row number is one more than the rows already added, so it counts 1, 2, 3
                    ' in query order.
                    aritem(0) = .ListView1.Items.Count + 1
                    aritem(1) = dt.Rows(i)("prd_id")
                    aritem(2) = dt.Rows(i)("prd_name")
                    aritem(3) = dt.Rows(i)("prd_unit")
                    aritem(4) = CDbl(dt.Rows(i)("prd_Qty")).ToString("#,##0.00")
                    aritem(5) = CDbl(dt.Rows(i)("Prd_Sale")).ToString("#,##0.00")
                    aritem(13) = CDbl(dt.Rows(i)("Prd_Cos")).ToString("#,##0.00")

                    ' Columns 4 and 5 hold formatted strings, and VB converts them back to Double
                    ' for the product. For example, "2.00" × "1,250.00" gives 2500, stored as
                    ' "2,500.00".
                    Dim Pice As Double = aritem(4) * aritem(5)
                    aritem(6) = Pice.ToString("#,##0.00")
                    aritem(7) = dt.Rows(i)("prd_Discount")

                    ' prd_Discount is a percentage of the gross. With 2500 and 10 the discount is
                    ' 250.
                    Dim Discount As Double = Pice * aritem(7) / 100
                    aritem(8) = Discount.ToString("#,##0.00")

                    ' The net subtracts the discount string already rounded to two decimals, so
                    ' 2500 − "250.00" gives 2250.
                    Dim Price_Next As Double = Pice - aritem(8)
                    aritem(9) = Price_Next.ToString("#,##0.00")

                    aritem(10) = dt.Rows(i)("PK_ID")
                    Dim Prd_Point As Double = CDbl(dt.Rows(i)("Prd_Point"))
                    aritem(11) = Prd_Point.ToString("#,##0.00")
                    ' Total points and total cost are quantity times the per-unit value, both read
                    ' back from the formatted columns.
                    Dim Pice_Point As Double = aritem(4) * aritem(11)
                    aritem(12) = Pice_Point.ToString("#,##0.00")

                    Dim Pice_Cos As Double = aritem(4) * aritem(13)
                    aritem(14) = Pice_Cos.ToString("#,##0.00")

                    aritem(15) = dt.Rows(i)("prd_Status")

                    Dim satrow As New ListViewItem(aritem)
                    .ListView1.Items.Add(satrow)
                Next
                .Color_Listview1()
            End With
        Catch ex As Exception
            msg_error("บิลนี้ยังไม่มีข้อมูล รายการสินค้า ", "ผิดพลาด")
        End Try

        Try
            ' Package lines are matched by SA_ID alone, with no shop filter, unlike the product
            ' query above.
            Sql = "select * from tb_Sale_Detail_PK where SA_ID='" & Replace(SA_ID, "'", "''") & "' ORDER BY PK_name ASC"
            Dim dtPK As DataTable = cmd_excuteTeDataTable()
            With frm_New_Sale
                .ListView2.Items.Clear()
                For j As Integer = 0 To dtPK.Rows.Count - 1
                    ' The 9 slots hold row number, package id, name, quantity, product quantity,
                    ' price, discount and net price. Slot 8 stays empty.
                    Dim aritemPK(8) As String
                    aritemPK(0) = .ListView2.Items.Count + 1
                    aritemPK(1) = dtPK.Rows(j)("PK_id")
                    aritemPK(2) = dtPK.Rows(j)("PK_name")
                    aritemPK(3) = CDbl(dtPK.Rows(j)("PK_Qty")).ToString("#,##0.00")
                    aritemPK(4) = CDbl(dtPK.Rows(j)("PK_Prdqty")).ToString("#,##0.00")
                    aritemPK(5) = CDbl(dtPK.Rows(j)("PK_Price")).ToString("#,##0.00")
                    aritemPK(6) = CDbl(dtPK.Rows(j)("PK_Discount")).ToString("#,##0.00")
                    aritemPK(7) = CDbl(dtPK.Rows(j)("PK_Price_Next")).ToString("#,##0.00")
                    Dim satrow As New ListViewItem(aritemPK)
                    .ListView2.Items.Add(satrow)
                Next
            End With
        Catch ex As Exception
            msg_error("ไม่มีข้อมูล Package", "ผิดพลาด")
        End Try
        ' This block sits outside any Try, so the cash and credit reset and the recalculation
        ' still run when the customer, product or package stage failed.
        With frm_New_Sale
            .Color_Listview2()
            If .Chk_Credit.Checked = True Then
                .txt_Money_Cas.Text = "0.00"
                .txt_Money_Credit.Enabled = True
            Else
                .txt_Money_Cas.Text = "0.00"
                .txt_Money_Credit.Text = "0.00"
                .txt_Money_Credit.Enabled = False
            End If
            ' Call_Total runs only after both lists are filled, and Call_Mouney_Chang follows it.
            .Call_Total()

            .Call_Mouney_Chang()
            .txt_Scan_Barcode.Focus()
            .txt_Scan_Barcode.Select()
            ' A setting value of "1" opens the sale form modally. Any other value hands it to
            ' Frm_main.showform.
            If My.Settings.Ful_Sc_frm_New_Sale = "1" Then
                frm_New_Sale.ShowDialog()
            Else
                Frm_main.showform(frm_New_Sale)
            End If
        End With

        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' BILLING bills load through GetData_totexbox and DELIVERY NOTE bills reopen in frm_New_Sale.
    ''' TAXINVOICE/DELIVERY NOTE and every other status get a message instead. If no row is focused,
    ''' FocusedItem is Nothing and the empty Catch ends the click silently.
    ''' </summary>
    Private Sub ToolStrip_New_Vat_Click(sender As Object, e As EventArgs) Handles ToolStrip_RECEIPET.Click
        PlaySoundEffect_Click()
        Try
            Dim selectionIndex As Integer = Me.ListView1.FocusedItem.Index
            Dim Status As String = ListView1.Items(selectionIndex).SubItems(11).Text
            If Status = "TAXINVOICE/DELIVERY NOTE" Then
                msg_confirm("รายการนี้ ไม่สามารถดำเนินการได้ !  คุณจำเป็นต้องไปออก ใบวางบิลก่อน ", "แจ้งเตือน")
                Exit Sub
            ElseIf Status = "BILLING" Then
                Call GetData_totexbox()
            ElseIf Status = "DELIVERY NOTE" Then
                Call Get_Tofrm_New_Sale()
            Else
                msg_confirm("รายการนี้ ไม่สามารถดำเนินการได้ !", "แจ้งเตือน")
                Exit Sub
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Reprinting goes through GetData_totexbox for BILLING, RECEIPET, TAXINVOICE/RECEIPET and
    ''' TAXINVOICE/DELIVERY NOTE. DELIVERY NOTE is refused with a message, as is any other status.
    ''' </summary>
    Private Sub ToolStrip_Reprint_Eclipe_Click(sender As Object, e As EventArgs) Handles ToolStrip_Reprint.Click
        PlaySoundEffect_Click()
        Try
            Dim selectionIndex As Integer = Me.ListView1.FocusedItem.Index
            Dim Status As String = ListView1.Items(selectionIndex).SubItems(11).Text
            If Status = "TAXINVOICE/DELIVERY NOTE" Then
                Call GetData_totexbox()
            ElseIf Status = "BILLING" Then
                Call GetData_totexbox()
            ElseIf Status = "DELIVERY NOTE" Then
                msg_confirm("รายการนี้ ไม่สามารถดำเนินการได้ !  คุณจำเป็นต้องไปออก ใบกำกับภาษี/ใบส่งของ", "แจ้งเตือน")
                Exit Sub
            ElseIf Status = "RECEIPET" Then
                Call GetData_totexbox()
            ElseIf Status = "TAXINVOICE/RECEIPET" Then
                Call GetData_totexbox()
            Else
                msg_confirm("รายการนี้ ไม่สามารถดำเนินการได้ !", "แจ้งเตือน")
                Exit Sub
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' A status change is offered only for RECEIPET, BILLING, TAXINVOICE/RECEIPET and
    ''' TAXINVOICE/DELIVERY NOTE. Every other status, DELIVERY NOTE included, gets an error message.
    ''' </summary>
    Private Sub เปลยนสถานะบลขายสนคาToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ToolStrip_Return_Status.Click
        Try
        Dim selectionIndex As Integer = Me.ListView1.FocusedItem.Index
        Dim Status As String = ListView1.Items(selectionIndex).SubItems(11).Text
        If Status = "RECEIPET" Then
            Call Getdata_frm_Confrim_Retun_Bil_Sale()
        ElseIf Status = "BILLING" Then
            Call Getdata_frm_Confrim_Retun_Bil_Sale()
        ElseIf Status = "TAXINVOICE/RECEIPET" Then
            Call Getdata_frm_Confrim_Retun_Bil_Sale()
        ElseIf Status = "TAXINVOICE/DELIVERY NOTE" Then
            Call Getdata_frm_Confrim_Retun_Bil_Sale()
        Else
            msg_error("รายการนี้ไม่สามารถ ดำเนินการได้ !", "ผิดพลาด")
            Exit Sub
        End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Loads the focused bill's ID, date and status, plus its customer's ID and name, into
    ''' frm_Confrim_Retun_Sale and shows it modally. Any failure, including a bill or customer with
    ''' no matching row, ends in one error message with the exception text.
    ''' </summary>
    Private Sub Getdata_frm_Confrim_Retun_Bil_Sale()
        Try
            Dim selectionIndex As Integer = Me.ListView1.FocusedItem.Index
            ' These locals come from sub-items 2 and 3 of the row. The local SA_ID hides the SA_ID
            ' that Get_Tofrm_New_Sale reads, leaving that one unchanged.
            Dim SA_ID As String = ListView1.Items(selectionIndex).SubItems(2).Text
            Dim CUs As String = ListView1.Items(selectionIndex).SubItems(3).Text
            Sql = "select * from tb_Sale where Shop_ID='" & Replace(Frm_main.StatusLbl_Shop_ID.Text, "'", "''") & "' AND SA_ID='" & Replace(SA_ID, "'", "''") & "'"
            Dim dt As DataTable = cmd_excuteTeDataTable()
            With frm_Confrim_Retun_Sale
                .txt_SA_ID.Text = dt.Rows(0)("SA_ID").ToString()
                ' FT_Date is turned into a string and then assigned to the Date property, relying
                ' on VB's implicit string-to-Date conversion.
                .DateTimePicker1.Value = dt.Rows(0)("FT_Date").ToString()
                .Txt_Status.Text = dt.Rows(0)("SA_Status").ToString()
            End With

            Sql = "select * from tb_Customer where Cus_ID='" & Replace(CUs, "'", "''") & "'"
            Dim dtc As DataTable = cmd_excuteTeDataTable()
            With frm_Confrim_Retun_Sale
                .txt_CUS_ID.Text = dtc.Rows(0)("Cus_ID").ToString()
                .txt_CUS_Name.Text = dtc.Rows(0)("Cus_Name_Last").ToString()
                .ShowDialog()
            End With
        Catch ex As Exception
            msg_error("ผิดพลาด ! " & ex.Message, "ผิดพลาด")
        End Try

    End Sub
    Private Sub ReturnบลขายToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ToolStrip_Return_Bill.Click
        Call Return_Bill()
    End Sub
    ''' <summary>
    ''' Only bills whose status is already RETURN can open the return detail. Any other status is
    ''' refused with a message, so the status must first be changed through the status menu.
    ''' </summary>
    Private Sub Return_Bill()
        Try
            Dim selectionIndex As Integer = Me.ListView1.FocusedItem.Index
            Dim Status As String = ListView1.Items(selectionIndex).SubItems(11).Text
            If Status = "RETURN" Then
                Call GetData_frm_Sale_Detail_Return_Bill()
            Else
                msg_error("รายการนี้ไม่สามารถ ดำเนินการได้ ! คุณต้องเปลี่ยนสถานะบิลขายเป็น RETURN ก่อน", "ผิดพลาด")
                Exit Sub
            End If
        Catch ex As Exception
        End Try
    End Sub

End Class
