' Manages the list of levels for one contract on this form. It clears the contract fields, reloads
' ListView1 from tb_Jumnum_Sub joined to tb_Jumnum, colours rows by status and remaining days, and
' sets which context-menu items are enabled from the permission flags Chk_4 and chk_11 and from
' database counts. It also fills the Ad_New_Jumnum_Level dialog for editing one row and checks how
' many levels are in the "ขายฝาก" status. Every query works the same way: the shared Sql string is
' assigned, then cmd_excuteScalar or cmd_excuteTeDataTable is called with no argument, so Sql must
' be set immediately before each call. The contract is always identified by txt_Bil_ID together
' with Frm_main.StatusLbl_Shop_ID.
Imports DevExpress.XtraEditors
Imports Newtonsoft.Json
Imports System.IO.Ports
Imports System.Threading.Thread

Partial Public Class Ad_New_Jumnum
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub Clear_texbox()

        ' Dropping storedContract along with the visible fields means no later action can act on
        ' the previous contract once the form is blank.
        storedContract = Nothing
        Text_bill_number.ToolTip = ""
        ' The bill number field goes back to read-only. Only the bill ID, customer and product
        ' fields are emptied here, not the shop.
        Text_bill_number.Properties.ReadOnly = True
        txt_Bil_ID.Text = ""
        Text_bill_number.Text = ""
        DateTimePicker1.Value = Today
        txt_Cus_ID.Text = ""
        txt_Cus_Name.Text = ""
        Txt_Cus_Add.Text = ""
        ' Product fields reset to "-" as a visible placeholder, while entry fields such as
        ' Txt_Unlong reset to an empty string.
        Txt_Prd_id.Text = "-"
        Txt_Prd_IMEI_Serieal.Text = "-"
        Txt_Prd_Name_Model.Text = "-"
        Txt_Prd_Bran.Text = "-"
        Txt_Prd_Type.Text = "-"
        Txt_Unlong.Text = ""
        Txt_Prd_Stock.Text = "-"
        Txt_Prd_Remark.Text = "-"
        ' Clearing the list here leaves Reset_Listview with nothing to show until txt_Bil_ID is
        ' filled again.
        ListView1.Items.Clear()
        PictureBox1.Image = Nothing
        PictureBox2_Cus.Image = Nothing
        Btn_New_Level.Enabled = True

        Lbl_Code_ID.Text = "-"
        Txt_Qty_Day.Text = ""
        Txt_Persen_Price.Text = ""
        Txt_Bath_Day.Text = ""
        ' Money and size fields get default display values instead of blanks, so later CDbl-style
        ' parsing of these boxes sees a number.
        Txt_Prd_Price.Text = "0.00"
        ComboBox_SizeX.Text = "200"
        ComboBox_SizeY.Text = "200"
    End Sub

    ''' <summary>
    ''' Doubles each single quote so the value can sit inside a quoted SQL literal, e.g. O'Neil
    ''' becomes O''Neil. Nothing becomes "", so the query still gets an empty literal.
    ''' </summary>
    Private Function Sql_Text(value As String) As String
        If value Is Nothing Then Return ""
        Return value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' สำหรับรีเซ็ตลิสจาก บิลล์ไอดี
    ''' </summary>
    Friend Sub Reset_Listview()
        ' The wait cursor covers the query and the row loop below.
        Cursor.Current = Cursors.WaitCursor
        ' Amount_Day is the number of days from now until Date_END, negative once overdue, and
        ' Over_Qty_Day is its opposite. The three Day_ columns are Thai-formatted dates used only
        ' for display. Rows come oldest Date_Start first, so the running number follows the
        ' contract order.
        Sql = "select T1.* , format(Date_Service,'dd MMMM yyyy','TH')as Day_Service, format(Date_Start,'dd MMMM yyyy','TH')as Day_Start, format(Date_END,'dd MMMM yyyy','TH')as Day_END, DATEDIFF(DAY, Date_END,getdate()) AS Over_Qty_Day, DATEDIFF(DAY, getdate(),Date_END) AS Amount_Day,T2.Bil_type_Dok from tb_Jumnum_Sub T1 inner join tb_Jumnum T2 ON T1.Bil_ID=T2.Bil_ID where T1.Bil_ID='" & Sql_Text(txt_Bil_ID.Text) & "' AND T1.Shop_ID ='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "' Order By T1.Date_Start ASC"
        Dim storedata As DataTable = cmd_excuteTeDataTable()
        ListView1.Items.Clear()
        For X As Integer = 0 To storedata.Rows.Count - 1
            ' A 22-slot array, indices 0–21, maps one-to-one onto list columns. Later code reads
            ' SubItems(1), (5), (6) and (17) by these positions. Slots 19–20 are filled only for
            ' rows that are not in the two closed statuses below.
            Dim storelistv(21) As String

            ' Column 0 is a 1-based running number taken from how many items are already added,
            ' not from the database.
            storelistv(0) = ListView1.Items.Count + 1
            storelistv(1) = storedata.Rows(X).Item("Level_ID").ToString
            storelistv(2) = storedata.Rows(X).Item("Day_Start").ToString
            storelistv(3) = storedata.Rows(X).Item("Day_END").ToString
            storelistv(4) = storedata.Rows(X).Item("Bil_type_Dok").ToString & "  (" & storedata.Rows(X).Item("Qty_Day").ToString & ")"
            storelistv(5) = storedata.Rows(X).Item("Alert_Day").ToString
            ' Remaining days are clamped to 0 for display, e.g. Date_END yesterday gives -1 and is
            ' shown as 0. The status branch below can overwrite this.
            If storedata.Rows(X).Item("Amount_Day") <= 0 Then 'แก้ระยะเวลาถอนเกินกำหนด
                storelistv(6) = 0
            Else
                storelistv(6) = storedata.Rows(X).Item("Amount_Day").ToString
            End If
            storelistv(7) = CDbl((storedata.Rows(X).Item("Prd_Price"))).ToString("#,##0.00")
            storelistv(8) = CDbl((storedata.Rows(X).Item("Persen_Price"))).ToString("#,##0.00")
            storelistv(9) = CDbl((storedata.Rows(X).Item("Dok_Bath"))).ToString("#,##0.00")
            storelistv(10) = CDbl((storedata.Rows(X).Item("Bath_Day"))).ToString("#,##0.00")
            storelistv(11) = CDbl((storedata.Rows(X).Item("Over_Day"))).ToString("#,##0")
            storelistv(12) = CDbl((storedata.Rows(X).Item("Over_day_Bath"))).ToString("#,##0.00")
            storelistv(13) = storedata.Rows(X).Item("Orther_detail").ToString
            storelistv(14) = CDbl((storedata.Rows(X).Item("Orther_bath"))).ToString("#,##0.00")
            storelistv(15) = CDbl((storedata.Rows(X).Item("Total_Price"))).ToString("#,##0.00")
            storelistv(16) = storedata.Rows(X).Item("EM_Money").ToString
            storelistv(17) = storedata.Rows(X).Item("Status").ToString
            storelistv(18) = storedata.Rows(X).Item("Day_Service").ToString

            ' For "ขายฝาก" and "หลุดสัญญา" the raw Amount_Day is restored, so it may be negative.
            ' The fee and total columns show 0.00, and employee, service date, remark and
            ' timestamp are left blank.
            If storedata.Rows(X).Item("Status") = "ขายฝาก" Or storedata.Rows(X).Item("Status") = "หลุดสัญญา" Then
                storelistv(6) = storedata.Rows(X).Item("Amount_Day").ToString
                storelistv(8) = "0.00"
                storelistv(9) = "0.00"
                storelistv(10) = "0.00"
                storelistv(15) = "0.00"
                storelistv(16) = ""
                storelistv(18) = ""
            Else
                storelistv(19) = storedata.Rows(X).Item("Remark").ToString
                storelistv(20) = storedata.Rows(X).Item("DateTime_at").ToString
            End If


            Dim itm As System.Windows.Forms.ListViewItem
            itm = New System.Windows.Forms.ListViewItem(storelistv)

            ListView1.Items.Add(itm)

        Next

        ' A second pass colours rows from the text already placed in the list, so it depends on
        ' column 17 holding the status and columns 5 and 6 holding numbers.
        Dim Statusvalue As String
        For X As Integer = 0 To ListView1.Items.Count - 1
            Statusvalue = ListView1.Items(X).SubItems(17).Text

            If Statusvalue = "ขายฝาก" Then
                ' Without turning off UseItemStyleForSubItems, the per-cell BackColor set below
                ' would be ignored and only the row colour would show.
                ListView1.Items(X).UseItemStyleForSubItems = False
                ListView1.Items(X).BackColor = Color.White
                ' A cell turns yellow when remaining days are at or below Alert_Day, and
                ' orange-red when overdue. Example: Alert_Day 3 and 2 days left gives yellow,
                ' while -5 gives orange-red. Negative values only reach here for "ขายฝาก" rows,
                ' because only they keep the raw Amount_Day.
                If CDbl(ListView1.Items(X).SubItems(6).Text) <= CDbl(ListView1.Items(X).SubItems(5).Text) Then
                    ListView1.Items(X).SubItems(2).BackColor = Color.Yellow
                    ListView1.Items(X).SubItems(3).BackColor = Color.Yellow
                    ListView1.Items(X).SubItems(6).BackColor = Color.Yellow
                    If CDbl(ListView1.Items(X).SubItems(6).Text) <= -1 Then
                        ListView1.Items(X).SubItems(2).BackColor = Color.OrangeRed
                        ListView1.Items(X).SubItems(3).BackColor = Color.OrangeRed
                        ListView1.Items(X).SubItems(6).BackColor = Color.OrangeRed
                    End If
                End If
            Else
                ' Every other status is shown as a grey row, with no date highlighting.
                ListView1.Items(X).BackColor = Color.LightGray
            End If

        Next

    End Sub

    Private Sub ContextMenuStrip1_Btn_Out_OFF_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1_Btn_Out_OFF.Opening
        ' When Chk_4 is "0", all four contract-level actions are disabled without any query.
        If Chk_4 = "0" Then
            Btn_Out_OFF_Print.Enabled = False
            Btn_Save_Update.Enabled = False
            Btn_Out_OFF.Enabled = False
            Btn_Cancel_Contract.Enabled = False
        Else
            Btn_Save_Update.Enabled = True
            ' Printing needs the bill header row to exist in tb_Jumnum for this shop.
            Sql = "select count(Bil_ID) from tb_Jumnum Where Bil_ID='" & Sql_Text(txt_Bil_ID.Text) & "' AND Shop_ID ='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "'"
            If cmd_excuteScalar() > 0 Then
                Btn_Out_OFF_Print.Enabled = True
            Else
                Btn_Out_OFF_Print.Enabled = False
            End If

            ' The out action needs at least one level still in "ขายฝาก".
            Sql = "select count(Bil_ID) from tb_Jumnum_Sub Where Bil_ID='" & Sql_Text(txt_Bil_ID.Text) & "' AND Shop_ID ='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "' AND Status='ขายฝาก'"
            If cmd_excuteScalar() > 0 Then
                Btn_Out_OFF.Enabled = True
            Else
                Btn_Out_OFF.Enabled = False
            End If

            Dim countAll As Integer
            ' นับจำนวนทั้งหมด
            Sql = "select count(Bil_ID) from tb_Jumnum_Sub Where Bil_ID='" & Sql_Text(txt_Bil_ID.Text) & "' AND Shop_ID ='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "'"
            countAll = Convert.ToInt32(cmd_excuteScalar())
            ' นับเฉพาะสถานะขายฝาก
            Dim countKaifak As Integer
            Sql = "select count(Bil_ID) from tb_Jumnum_Sub Where Bil_ID='" & Sql_Text(txt_Bil_ID.Text) & "' AND Shop_ID ='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "' AND Status='ขายฝาก'"
            countKaifak = Convert.ToInt32(cmd_excuteScalar())

            ' เงื่อนไข Btn_Cancel_Contract
            If countAll = 1 AndAlso countKaifak = 1 Then
                Btn_Cancel_Contract.Enabled = True
            Else
                Btn_Cancel_Contract.Enabled = False
            End If
        End If

    End Sub

    'ร้องขอสิทธิ์แอดมิน
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Btn_Reduction is re-enabled on every opening, because a previous opening may have
        ' disabled it at the end of this method.
        If ListView1.SelectedItems.Count > 0 Then
            Btn_Reduction.Enabled = True
            ' The row used is the focused item, read for its level number (column 1) and status
            ' (column 17).
            Dim currentItemIndex As Integer = ListView1.FocusedItem.Index
            Dim bilID As String = txt_Bil_ID.Text
            Dim levelID As String = ListView1.Items(currentItemIndex).SubItems(1).Text
            Dim Levelvalue As String = ListView1.Items(currentItemIndex).SubItems(17).Text

            ' Delete starts enabled and is turned off below for non-"ขายฝาก" rows or when Chk_4 is
            ' "0", so only "ขายฝาก" levels can be deleted.
            Btn_Delete_List_Level.Enabled = True
            If Chk_4 = "0" Then
                Btn_Open_Edit.Enabled = False
                Btn_Delete_List_Level.Enabled = False
                Btn_Print_Reciepet.Enabled = False
            Else
                If Levelvalue = "ขายฝาก" Then
                    Btn_Open_Edit.Enabled = True
                    Btn_Print_Reciepet.Enabled = False
                Else
                    Btn_Open_Edit.Enabled = True
                    Btn_Delete_List_Level.Enabled = False
                    Btn_Print_Reciepet.Enabled = True
                End If
            End If

            If chk_11 = "1" Then
                ' The reduction rule comes from the first row of tb_Version. Only the two literal
                ' values tested below keep the menu active, and any other value disables it.
                Sql = "select Reduction_Type from tb_Version"
                Dim storedata As DataTable = cmd_excuteTeDataTable()
                ' This restores the label that an earlier opening may have changed to the
                ' "stopped" text.
                Btn_Reduction.Text = "4. การปรับเงินต้น"
                If storedata.Rows(0)("Reduction_Type").ToString = "หลังชำระดอกเบี้ยประจำงวด" Then
                    If Levelvalue = "ขายฝาก" Then
                        Btn_Reduction_ad.Enabled = False
                        Btn_Reduction_ad.Text = "4.1 ปรับเงินต้น(ต้องเป็นสถานะ ต่อดอก และชำระดอกเบี้ยประจำงวดก่อนเท่านั้น)"
                    ElseIf Levelvalue = "ต่อดอก" Then
                        Try
                            ' Finds the latest "ต่อดอก" level by numeric Level_ID, breaking ties
                            ' by DateTime_at. TRY_CONVERT returns NULL for a non-numeric ID, so
                            ' such rows are not picked ahead of numeric ones.
                            Sql = "SELECT TOP(1) Level_ID FROM tb_Jumnum_Sub WHERE Bil_ID='" & Sql_Text(bilID) & "' AND Shop_ID ='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "' AND Status=N'ต่อดอก' ORDER BY TRY_CONVERT(int, Level_ID) DESC, DateTime_at DESC"
                            Dim dataLevelCheck As DataTable = cmd_excuteTeDataTable()


                            If dataLevelCheck.Rows.Count > 0 Then
                                Dim CheckLatestLevel As Integer = dataLevelCheck.Rows(0)("Level_ID")


                                ' Reduction is offered only on the latest "ต่อดอก" level, and only
                                ' once per level as counted in tb_Reduction. Example: levels 1–3
                                ' are all "ต่อดอก" and the user opens the menu on level 2, so the
                                ' button is disabled with the "latest only" text.
                                If CDbl(levelID) = CheckLatestLevel Then
                                    Sql = "select count(Re_Level_id) from tb_Reduction Where Shop_ID='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "' AND Bil_ID='" & Sql_Text(bilID) & "' AND Re_Level_id='" & Sql_Text(levelID) & "'"
                                    If cmd_excuteScalar() > 0 Then
                                        Btn_Reduction_ad.Enabled = False
                                        Btn_Reduction_ad.Text = "4.1 ปรับเงินต้น(งวดนี้มีการปรับเงินต้นไปแล้ว)"

                                    Else
                                        Btn_Reduction_ad.Enabled = True
                                        Btn_Reduction_ad.Text = "4.1 ปรับเงินต้น"

                                    End If
                                Else
                                    Btn_Reduction_ad.Enabled = False
                                    Btn_Reduction_ad.Text = "4.1 ปรับเงินต้น(ต้องเป็นงวดที่ต่อดอกล่าสุดเท่านั้น)"

                                End If
                            Else
                                Btn_Reduction_ad.Enabled = False
                                Btn_Reduction_ad.Text = "4.1 ปรับเงินต้น(รายการข้อมูลงวดไม่สมบูรณ์)"

                            End If
                        Catch ex As Exception

                        End Try
                    Else
                        Btn_Reduction_ad.Enabled = False
                        Btn_Reduction_ad.Text = "4.1 ปรับเงินต้น(ไม่สารถดำเนินการได้)"
                    End If
                ElseIf storedata.Rows(0)("Reduction_Type").ToString = "ไม่กำหนด" Then
                    If Levelvalue = "ต่อดอก" Then
                        Sql = "SELECT TOP(1) Level_ID FROM tb_Jumnum_Sub WHERE Bil_ID='" & Sql_Text(bilID) & "' AND Shop_ID ='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "' AND Status=N'ต่อดอก' ORDER BY TRY_CONVERT(int, Level_ID) DESC, DateTime_at DESC"
                        Dim dataLevelCheck As DataTable = cmd_excuteTeDataTable()


                        If dataLevelCheck.Rows.Count > 0 Then
                            Dim CheckLatestLevel As Integer = dataLevelCheck.Rows(0)("Level_ID")


                            If CDbl(levelID) = CheckLatestLevel Then
                                Sql = "select count(Re_Level_id) from tb_Reduction Where Shop_ID='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "' AND Bil_ID='" & Sql_Text(bilID) & "' AND Re_Level_id='" & Sql_Text(levelID) & "'"
                                If cmd_excuteScalar() > 0 Then
                                    Btn_Reduction_ad.Enabled = False
                                    Btn_Reduction_ad.Text = "4.1 ปรับเงินต้น(งวดนี้มีการปรับเงินต้นไปแล้ว)"

                                Else
                                    Btn_Reduction_ad.Enabled = True
                                    Btn_Reduction_ad.Text = "4.1 ปรับเงินต้น"

                                End If
                            Else
                                Btn_Reduction_ad.Enabled = False
                                Btn_Reduction_ad.Text = "4.1 ปรับเงินต้น(ต้องเป็นงวดที่ต่อดอกล่าสุดเท่านั้น)"

                            End If
                        Else
                            Btn_Reduction_ad.Enabled = False
                            Btn_Reduction_ad.Text = "4.1 ปรับเงินต้น(รายการข้อมูลงวดไม่สมบูรณ์)"

                        End If
                    ElseIf Levelvalue = "ขายฝาก" Then
                        Btn_Reduction_ad.Enabled = True
                        Btn_Reduction_ad.Text = "4.1 ปรับเงินต้น"
                    Else
                        Btn_Reduction_ad.Enabled = False
                        Btn_Reduction_ad.Text = "4.1 ปรับเงินต้น(ไม่สารถดำเนินการได้)"
                    End If
                Else
                    Btn_Reduction.Enabled = False
                    Btn_Reduction.Text = "4. การปรับเงินต้น(หยุดใช้งาน)"
                End If
            Else
                ' Without chk_11 = "1", only the sub-item is disabled, with a no-permission label.
                ' The parent reduction menu stays enabled.
                Btn_Reduction_ad.Enabled = False
                Btn_Reduction_ad.Text = "4.1 ปรับเงินต้น(คุณไม่ได้รับสิทธิ์ !)"
            End If

        Else
            ' With nothing selected, every row-level action is turned off.
            Btn_Reduction_ad.Enabled = False
            Btn_Open_Edit.Enabled = False
            Btn_Delete_List_Level.Enabled = False
            Btn_Print_Reciepet.Enabled = False
            Btn_Reduction.Enabled = False
        End If
    End Sub

    Private Sub Btn_Open_Edit_Click(sender As Object, e As EventArgs) Handles Btn_Open_Edit.Click
        Open_Edit_jumnum_Level()
    End Sub

    Private Sub Open_Edit_jumnum_Level()
        If ListView1.SelectedItems.Count > 0 Then
            ' The row is looked up again by bill, level and shop, so the dialog shows database
            ' values rather than the formatted list text.
            Dim currentItemIndex As Integer = ListView1.FocusedItem.Index
            Dim levelID As String = ListView1.Items(currentItemIndex).SubItems(1).Text

            With Ad_New_Jumnum_Level
                .Txt_Status.Enabled = True
                .DateTimePicker1_Start.Enabled = True 'แก้เปลี่ยนวันใส่หลัง
                Sql = "select * from tb_Jumnum_Sub Where Bil_ID ='" & Sql_Text(txt_Bil_ID.Text) & "' AND Level_ID ='" & Sql_Text(levelID) & "' AND Shop_ID ='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "'"
                ' Rows(0) assumes the level still exists. A row deleted in the meantime would fail
                ' here.
                Dim storedata As DataTable = cmd_excuteTeDataTable()
                .txt_Count_Level_ID.Text = storedata.Rows(0).Item("Level_ID").ToString
                .Txt_Status.Text = storedata.Rows(0).Item("Status").ToString
                .Txt_Prd_Price.Text = CDbl(storedata.Rows(0).Item("Prd_Price")).ToString("#,##0.00")
                .DateTimePicker1_Start.Value = storedata.Rows(0).Item("Date_Start").ToString
                .DateTimePicker3_Service.Value = storedata.Rows(0).Item("Date_Service").ToString
                .Txt_Qty_Day.Text = storedata.Rows(0).Item("Qty_Day").ToString
                ' The end date is recomputed as start plus Qty_Day rather than read from Date_END,
                ' e.g. a start on the 1st with 30 days gives the 31st.
                .DateTimePicker2_END.Value = .DateTimePicker1_Start.Value.AddDays(CDbl(storedata.Rows(0).Item("Qty_Day")))

                .Txt_Persen_Price.Text = CDbl(storedata.Rows(0).Item("Persen_Price")).ToString("#,##0.00")

                .Txt_Prd_PriceNext.Text = CDbl(storedata.Rows(0).Item("Prd_Price_Next")).ToString("#,##0.00") 'แก้เปลี่ยนวันใส่หลัง
                .Txt_Bath_Day.Text = CDbl(storedata.Rows(0).Item("Bath_Day")).ToString("#,##0.00")
                .Txt_Prd_Alert.Text = storedata.Rows(0).Item("Alert_Day").ToString

                .Txt_Dok_Bath.Text = CDbl(storedata.Rows(0).Item("Dok_Bath")).ToString("#,##0.00")
                .Txt_Over_Day.Text = storedata.Rows(0).Item("Over_Day").ToString
                .Txt_Total_Price.Text = CDbl(storedata.Rows(0).Item("Total_Price")).ToString("#,##0.00")
                .Txt_EM_Reciev_Money.Text = storedata.Rows(0).Item("EM_Money").ToString
                .Txt_Remark.Text = storedata.Rows(0).Item("Remark").ToString

                ' A stored detail text becomes the label only when the extra charge is at least 1.
                ' Otherwise the generic label is used.
                If CDbl(storedata.Rows(0).Item("Orther_bath")) >= 1 Then
                    .Lbl_Orther_Bath.Text = storedata.Rows(0).Item("Orther_detail").ToString
                Else
                    .Lbl_Orther_Bath.Text = "ค่าอื่นๆ.. :"
                End If
                .Txt_Orther_Bath.Text = CDbl(storedata.Rows(0).Item("Orther_bath")).ToString("#,##0.00")
                ' The red "แก้ไขข้อมูล" caption puts the shared dialog into edit mode. ShowDialog
                ' blocks until the user closes it.
                .Btn_Confirm.Text = "แก้ไขข้อมูล"
                .Btn_Confirm.ForeColor = Color.Red
                .ShowDialog()
            End With
        Else
            M_cd.msg_confirm("กรุณาเลือกรายการที่จะเอาออก !", "แจ้งเตือน")
        End If
    End Sub

    ''' <summary>
    ''' Returns False and shows a message only when more than one level is "ขายฝาก". Zero or one
    ''' such level returns True, so callers can stop an action on a contract whose level statuses
    ''' are inconsistent.
    ''' </summary>
    Private Function CanContinueWithSinglePawnedLevel() As Boolean
        Sql = "SELECT COUNT(*) FROM tb_Jumnum_Sub WHERE Bil_ID='" & Sql_Text(txt_Bil_ID.Text) & "' AND Shop_ID='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "' AND Status=N'ขายฝาก'"
        Dim pawnedCount As Integer = Convert.ToInt32(cmd_excuteScalar())
        If pawnedCount > 1 Then
            M_cd.msg_confirm("ไม่สามารถดำเนินการได้ !" & vbCrLf & "พบรายการงวดสถานะขายฝากมากกว่า 1 รายการ" & vbCrLf & "กรุณาตรวจสอบและแก้ไขสถานะรายการงวดให้ถูกต้องก่อน", "แจ้งเตือน")
            Return False
        End If
        Return True
    End Function

End Class
