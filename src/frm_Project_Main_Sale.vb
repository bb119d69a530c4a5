' Runs a sales screen that lists projects as buttons, lists the houses of the chosen project as
' picture buttons, and gives each house a context menu. The menu leads to reservation, contract,
' down-payment instalment and sale-closing forms. Project_Name fills FlowLayoutPanel1 from a
' summary query. Clicking a project puts its ID in Lbl_PJ_ID, and Home_Name reads that label to
' fill FlowLayoutPanel2. Clicking a house stores its ID in Btn_H_ID, which every menu handler puts
' into its query. The menu's Opening handler enables items according to whether a reservation, a
' contract and a sale bill exist, and according to HasPermission checks.
Imports System.IO
Public Class frm_Project_Main_Sale
    ''' <summary>
    ''' Set by Get_Btn_Project from the clicked button's Name and Text. The name keeps the "n. "
    ''' numbering prefix that Project_Name adds to each caption.
    ''' </summary>
    Dim Btn_Project_ID As String
    Dim Btn_Project_Name As String

    ''' <summary>
    ''' Key of the last clicked house, set by Get_Btn_Home. Every context-menu handler below builds
    ''' its query from Btn_H_ID, so a house must be clicked before any menu item is used.
    ''' </summary>
    Dim Btn_H_ID As String
    Dim Btn_H_Name As String
    ''' <summary>
    ''' Re-entry guard for the Activated reload. It is set True while that reload runs and set back
    ''' to False at the end of Home_Name. If Home_Name fails partway, the flag stays True and later
    ''' activations skip the reload.
    ''' </summary>
    Dim LoadErrorShown As Boolean = False
#Region "Project Panel และ Home Layve"

    ''' <summary>
    ''' Blanks the selected-project labels before the first fill, so Home_Name gets an empty project
    ''' ID until a project button is clicked.
    ''' </summary>
    Private Sub frm_Project_Main_Sale_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Lbl_PJ_ID.Text = ""
        Lbl_PJ_Name.Text = ""
        Project_Name()
    End Sub

    Private Sub Txt_Search_Project_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search_Project.KeyPress
        ' Only Enter (character 13) starts a search. Setting Handled stops the key from being
        ' processed any further by the text box.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            ' The house panel and its caption are cleared because they belong to the previous
            ' selection, and Project_Name also blanks Lbl_PJ_ID.
            Clear_Panel(FlowLayoutPanel2)
            GroupControl_Home.Text = ""

            Project_Name()
        End If
    End Sub

    Private Sub Btn_Search_Project_Click(sender As Object, e As EventArgs) Handles Btn_Search_Project.Click
        Clear_Panel(FlowLayoutPanel2)
        GroupControl_Home.Text = ""

        Project_Name()
    End Sub

    ''' <summary>
    ''' Reloads the list because each project button's width is fixed when it is created, from
    ''' PanelControl1.Width - 10.
    ''' </summary>
    Private Sub GroupControl1_SizeChanged(sender As Object, e As EventArgs) Handles GroupControl1.SizeChanged
        Project_Name()
    End Sub

    ''' <summary>
    ''' Rebuilds the project list from the summary query for the logged-in user, filtered by the
    ''' search box. Each row becomes a numbered button, and permission-gated money labels are docked
    ''' on its right edge. It clears the selection labels first, so whoever needs the old selection
    ''' must save it beforehand, as the Activated handler does.
    ''' </summary>
    Sub Project_Name()
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        Lbl_PJ_ID.Text = ""
        Lbl_PJ_Name.Text = ""
        Clear_Panel(FlowLayoutPanel1)

        ' The search text is passed as typed; an empty box is handed to GetProjectSummarySQL as an
        ' empty filter.
        Sql = M_home_sale.GetProjectSummarySQL(Login_username, Txt_Search_Project.Text)
        Dim tbp As DataTable = cmd_excutedatatable()

        For i As Integer = 0 To tbp.Rows.Count - 1
            Dim Btn_new As New Button
            ' The button's Name carries PJ_ID so that Get_Btn_Project can read it back. The
            ' caption is numbered from 1, so row 0 reads "1. " followed by the project name.
            Btn_new.Name = tbp(i)("PJ_ID").ToString
            Btn_new.Text = i + 1 & ". " & tbp(i)("PJ_Name").ToString
            Btn_new.Height = 70
            Btn_new.Width = PanelControl1.Width - 10
            Btn_new.Font = New Font("LilyUPC", 24, FontStyle.Bold)
            Btn_new.ForeColor = Color.Blue
            Btn_new.TextAlign = ContentAlignment.MiddleLeft
            FlowLayoutPanel1.Controls.Add(Btn_new)

            Btn_new.Cursor = Cursors.Hand
            AddHandler Btn_new.Click, AddressOf Me.Get_Btn_Project
#Region "Lbl-H"
            ' A transparent 140-pixel label docked right inside the button acts as a container for
            ' the figure labels, so they sit on the button's right side.
            Dim Pnl_Home As New Label
            Btn_new.Controls.Add(Pnl_Home)
            Pnl_Home.BackColor = Color.Transparent
            Pnl_Home.Dock = DockStyle.Right
            Pnl_Home.Width = 140

            ' With chk_8, the budget is docked at the top of the container and the net expenses at
            ' the bottom.
            If HasPermission("chk_8") = True Then
#Region "Lbl-Hayment_Home"
                Dim Lbl_Hayment_Home As New Label
                Pnl_Home.Controls.Add(Lbl_Hayment_Home)
                Lbl_Hayment_Home.Text = "งบ " & SafeToDoubleString(tbp.Rows(i)("Construction_budget"), "#,##0.00")
                Lbl_Hayment_Home.Font = New Font("Tahoma", 10, FontStyle.Regular)
                Lbl_Hayment_Home.ForeColor = Color.DarkRed
                Lbl_Hayment_Home.TextAlign = ContentAlignment.TopRight
                Lbl_Hayment_Home.BackColor = Color.Transparent
                Lbl_Hayment_Home.Dock = DockStyle.Top
#End Region
#Region "Lbl-Construction-Budget-Home "
                Dim Lbl_Construction_Budget_Home As New Label
                Pnl_Home.Controls.Add(Lbl_Construction_Budget_Home)
                Lbl_Construction_Budget_Home.Text = "จ่าย " & SafeToDoubleString(tbp.Rows(i)("Total_net_expenses"), "#,##0.00")
                Lbl_Construction_Budget_Home.Font = New Font("Tahoma", 10, FontStyle.Regular)
                Lbl_Construction_Budget_Home.ForeColor = Color.Red
                Lbl_Construction_Budget_Home.TextAlign = ContentAlignment.TopRight
                Lbl_Construction_Budget_Home.BackColor = Color.Transparent
                Lbl_Construction_Budget_Home.Dock = DockStyle.Bottom
#End Region
            End If
            ' With chk_16, net income is also docked at the bottom. It therefore stacks alongside
            ' the expenses label when both permissions are present.
            If HasPermission("chk_16") = True Then
#Region "Lbl-Total-Home "
                Dim Lbl_Total_Home As New Label
                Pnl_Home.Controls.Add(Lbl_Total_Home)
                Lbl_Total_Home.Text = "รวมรับ " & SafeToDoubleString(tbp.Rows(i)("Total_net_income"), "#,##0.00")
                Lbl_Total_Home.Font = New Font("Tahoma", 10, FontStyle.Regular)
                Lbl_Total_Home.ForeColor = Color.Blue
                Lbl_Total_Home.TextAlign = ContentAlignment.TopRight
                Lbl_Total_Home.BackColor = Color.Transparent
                Lbl_Total_Home.Dock = DockStyle.Bottom
#End Region
            End If

#End Region
        Next i
        ' Closes the shared connection Cn after all rows have been turned into buttons.
        Cn.Close()

        System.Windows.Forms.Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Click handler shared by all project buttons. It reads Name and Text from sender through late
    ''' binding, stores them, shows them in the labels and loads that project's houses.
    ''' </summary>
    Sub Get_Btn_Project(sender As Object, e As EventArgs)
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        Btn_Project_ID = ""
        Btn_Project_ID = sender.NAME
        Btn_Project_Name = ""
        Btn_Project_Name = sender.TEXT

        Lbl_PJ_ID.Text = Btn_Project_ID
        Lbl_PJ_Name.Text = Btn_Project_Name
        ' Home_Name reads the ID from Lbl_PJ_ID, so the label must be set before the call.
        GroupControl_Home.Text = "( " & Btn_Project_Name & " )"
        Home_Name()
    End Sub

    ''' <summary>
    ''' The three radio handlers only redraw the houses when their button ends up checked. Home_Name
    ''' reads the radios itself to pick the flow direction.
    ''' </summary>
    Private Sub RadioButton1_Left_Ligth_Click(sender As Object, e As EventArgs) Handles RadioButton1_Left_Ligth.Click
        If RadioButton1_Left_Ligth.Checked Then
            Home_Name()
        End If
    End Sub

    Private Sub RadioButton2_Top_Dow_Click(sender As Object, e As EventArgs) Handles RadioButton2_Top_Dow.Click
        If RadioButton2_Top_Dow.Checked Then
            Home_Name()
        End If
    End Sub

    Private Sub RadioButton3_BottomUp_Click(sender As Object, e As EventArgs) Handles RadioButton3_BottomUp.Click
        If RadioButton3_BottomUp.Checked Then
            Home_Name()
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the house buttons for the project in Lbl_PJ_ID. Each button shows a picture,
    ''' permission-gated cost figures and a sale-status caption; that caption gets a balloon tooltip
    ''' once a booking amount exists.
    ''' </summary>
    Sub Home_Name()
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        ' BottomUp is the fallback whenever neither of the first two radios is checked.
        If RadioButton1_Left_Ligth.Checked Then
            FlowLayoutPanel2.FlowDirection = FlowDirection.LeftToRight
        ElseIf RadioButton2_Top_Dow.Checked Then
            FlowLayoutPanel2.FlowDirection = FlowDirection.TopDown
        Else
            FlowLayoutPanel2.FlowDirection = FlowDirection.BottomUp
        End If

        Clear_Panel(FlowLayoutPanel2)

        ' The two empty strings leave the extra filters of GetHomeSummarySQL unset.
        ' Btn_Sale_Create_Click reuses this query with a house name to get one house.
        Sql = M_home_sale.GetHomeSummarySQL(Login_username, Lbl_PJ_ID.Text, "", "")
        Dim Tb As DataTable = cmd_excutedatatable()

        ' Bundled picture used whenever a house has no usable H_Pic.
        Dim IMG_No_Pic As Image = My.Resources.Pic_Home

        For i As Integer = 0 To Tb.Rows.Count - 1

            Dim Btn_new As New Button
            ' Name holds H_ID for Get_Btn_Home, and the caption is numbered from 1 as in the
            ' project list.
            Btn_new.Name = Tb(i)("H_ID").ToString
            Btn_new.Text = i + 1 & ". " & Tb(i)("H_Name").ToString
            Btn_new.Height = 180
            Btn_new.Width = 200

            ' Three fallbacks lead to the default picture: a null or DBNull column, an empty byte
            ' array, or bytes that fail to convert or decode (caught below).
            If Not IsDBNull(Tb(i)("H_Pic")) AndAlso Tb(i)("H_Pic") IsNot Nothing Then
                Try
                    Dim image_data_bytes As Byte() = Tb(i)("H_Pic")
                    If image_data_bytes.Length > 0 Then
                        ' The decoded image and its stream are disposed when the Using blocks end,
                        ' so the button keeps only the image ResizeImage returned.
                        Using ms As New MemoryStream(image_data_bytes)
                            Using IMG As Image = Image.FromStream(ms)
                                Btn_new.Image = ResizeImage(IMG, 150, 100)
                            End Using
                        End Using
                    Else
                        Btn_new.Image = ResizeImage(IMG_No_Pic, 150, 100)
                    End If
                Catch ex As Exception
                    Btn_new.Image = ResizeImage(IMG_No_Pic, 150, 100)
                End Try
            Else
                Btn_new.Image = ResizeImage(IMG_No_Pic, 150, 100)
            End If
            Btn_new.BackgroundImageLayout = ImageLayout.Stretch

            Btn_new.Font = New Font("LilyUPC", 18, FontStyle.Bold)
            Btn_new.ForeColor = Color.Blue
            Btn_new.TextAlign = ContentAlignment.BottomCenter
            FlowLayoutPanel2.Controls.Add(Btn_new)

            Btn_new.Cursor = Cursors.Hand
            AddHandler Btn_new.Click, AddressOf Me.Get_Btn_Home


#Region "Lbl-Construction-Budget-Top-Home "
            ' The label is always created so that later labels can be docked in it. It only gets
            ' text with chk_9 and when expenses are above zero; a house with 0 expenses shows an
            ' empty top line.
            Dim Lbl_Construction_Budget_Top_Home As New Label
            Btn_new.Controls.Add(Lbl_Construction_Budget_Top_Home)
            If HasPermission("chk_9") = True Then
                Dim Pay_Total_Home As Double = Tb.Rows(i)("Total_net_expenses")
                If Pay_Total_Home > 0 Then
                    Lbl_Construction_Budget_Top_Home.Text = "จ่าย " & SafeToDoubleString(Pay_Total_Home, "#,##0.00")
                End If
            End If

            Lbl_Construction_Budget_Top_Home.Font = New Font("Tahoma", 9, FontStyle.Regular)
            Lbl_Construction_Budget_Top_Home.ForeColor = Color.Red
            Lbl_Construction_Budget_Top_Home.TextAlign = ContentAlignment.TopLeft
            Lbl_Construction_Budget_Top_Home.BackColor = Color.Transparent
            Lbl_Construction_Budget_Top_Home.Dock = DockStyle.Top
#End Region
#Region "Lbl-Hayment-Total-Home "
            ' The budget line is docked Top as well and also needs chk_9. Its label is the parent
            ' of the status caption below.
            Dim Lbl_Hayment_Total_Home As New Label
            Btn_new.Controls.Add(Lbl_Hayment_Total_Home)
            If HasPermission("chk_9") = True Then
                Lbl_Hayment_Total_Home.Text = "งบ " & SafeToDoubleString(Tb.Rows(i)("Construction_budget"), "#,##0.00")
            End If
            Lbl_Hayment_Total_Home.Font = New Font("Tahoma", 9, FontStyle.Regular)
            Lbl_Hayment_Total_Home.ForeColor = Color.DarkRed
            Lbl_Hayment_Total_Home.TextAlign = ContentAlignment.MiddleLeft
            Lbl_Hayment_Total_Home.BackColor = Color.Transparent
            Lbl_Hayment_Total_Home.Dock = DockStyle.Top
#End Region

#Region "Lbl-Sale-Total-Home "
            ' The status caption is a child of the budget label, docked right, so status and
            ' budget share one row.
            Dim Lbl_Sale_Total_Home As New Label
            Lbl_Hayment_Total_Home.Controls.Add(Lbl_Sale_Total_Home)
            Lbl_Sale_Total_Home.Font = New Font("Tahoma", 10, FontStyle.Regular)
            Lbl_Sale_Total_Home.TextAlign = ContentAlignment.MiddleRight
            Lbl_Sale_Total_Home.BackColor = Color.Transparent
            Lbl_Sale_Total_Home.Dock = DockStyle.Right

            ' By default the caption shows H_Status in black. Only a positive Total_bookings
            ' switches it to the booking, contract or closed states below.
            Lbl_Sale_Total_Home.Text = CStr(Tb.Rows(i)("H_Status").ToString)
            Lbl_Sale_Total_Home.ForeColor = Color.Black
            ' Booked state: red caption plus a tooltip with the customer name and phone in the
            ' title and the income breakdown in the body.
            If Tb.Rows(i)("Total_bookings") > 0 Then
                Lbl_Sale_Total_Home.Text = "จองแล้ว"
                Lbl_Sale_Total_Home.ForeColor = Color.Red
                Dim AddToolTip As New ToolTip()
                ' The tooltip is kept in the label's Tag, so each booked label holds a reference
                ' to its own ToolTip.
                Lbl_Sale_Total_Home.Tag = AddToolTip
                AddToolTip.ToolTipTitle = "ลูกค้า " + vbCrLf + CStr(Tb.Rows(i)("CS_Name").ToString) & " " & CStr(Tb.Rows(i)("CS_Phone").ToString)
                ' The breakdown text is built once and reused if the contract branch below sets
                ' the tooltip again.
                Dim CreateText = "รับค่าจอง " & SafeToDoubleString(Tb.Rows(i)("Total_bookings"), "#,##0.00") & vbCrLf & "รับค่าทำสัญญา " & SafeToDoubleString(Tb.Rows(i)("Total_Contract"), "#,##0.00") & vbCrLf & "รวมรับชำระประจำงวด " & SafeToDoubleString(Tb.Rows(i)("Total_Installment_Payment"), "#,##0.00") & vbCrLf & "ปิดยอดใบขาย " & SafeToDoubleString(Tb.Rows(i)("Sales_Closing"), "#,##0.00") & vbCrLf & "รวมรับสุทธิ " & SafeToDoubleString(Tb.Rows(i)("Total_net_income"), "#,##0.00") & vbCrLf & ""
                AddToolTip.UseFading = True
                AddToolTip.UseAnimation = True
                AddToolTip.IsBalloon = True
                AddToolTip.ShowAlways = True
                AddToolTip.AutoPopDelay = 5000
                AddToolTip.InitialDelay = 500
                AddToolTip.ReshowDelay = 200
                AddToolTip.BackColor = Color.White
                AddToolTip.ForeColor = Color.Blue
                AddToolTip.SetToolTip(Lbl_Sale_Total_Home, CreateText)

                ' A positive Total_Contract moves the caption on to the contract state in green,
                ' with the same tooltip content.
                If Tb.Rows(i)("Total_Contract") > 0 Then
                    Lbl_Sale_Total_Home.Text = "ทำสัญญาแล้ว"
                    Lbl_Sale_Total_Home.ForeColor = Color.Green
                    AddToolTip.ToolTipTitle = "ลูกค้า " + vbCrLf + CStr(Tb.Rows(i)("CS_Name").ToString) & " " & CStr(Tb.Rows(i)("CS_Phone").ToString)
                    AddToolTip.SetToolTip(Lbl_Sale_Total_Home, CreateText)
                End If
                ' Checked last, so a house whose H_Status equals this closing text shows that
                ' status in green, overriding the booking and contract captions.
                If Tb.Rows(i)("H_Status").ToString = "ปิดการขาย" Then
                    Lbl_Sale_Total_Home.ForeColor = Color.Green
                    Lbl_Sale_Total_Home.Text = CStr(Tb.Rows(i)("H_Status").ToString)
                End If

            End If
#End Region

            ' With chk_16, net income is docked right inside the top expenses label.
            If HasPermission("chk_16") = True Then
#Region "Lbl-Total-Home "
                Dim Lbl_Total_Home As New Label
                Lbl_Construction_Budget_Top_Home.Controls.Add(Lbl_Total_Home)
                Lbl_Total_Home.Font = New Font("Tahoma", 9, FontStyle.Regular)
                Lbl_Total_Home.ForeColor = Color.Blue
                Lbl_Total_Home.TextAlign = ContentAlignment.TopRight
                Lbl_Total_Home.BackColor = Color.Transparent
                Lbl_Total_Home.Dock = DockStyle.Right
                Lbl_Total_Home.Text = SafeToDoubleString(Tb.Rows(i)("Total_net_income"), "#,##0.00")
#End Region
            End If


        Next i
        Cn.Close()
        ' Clearing the flag here lets the next activation reload again; a failure earlier in this
        ' method leaves it set.
        LoadErrorShown = False
    End Sub

    ''' <summary>
    ''' Click handler shared by all house buttons. It stores the house ID and caption and pops up
    ''' the action menu, whose Opening handler reads Btn_H_ID.
    ''' </summary>
    Sub Get_Btn_Home(sender As Object, e As EventArgs)
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        Btn_H_ID = ""
        Btn_H_ID = sender.NAME
        Btn_H_Name = ""
        Btn_H_Name = sender.TEXT

        ContextMenuStrip1.Show()
        ' The menu is shown first and then moved to the current mouse position on screen.
        ContextMenuStrip1.Location = New System.Drawing.Point(Control.MousePosition.X, Control.MousePosition.Y)

    End Sub

    ''' <summary>
    ''' Runs each time the menu opens, and enables items step by step. With no reservation, only
    ''' creating one is possible. A reservation unlocks printing and, by permission, the contract
    ''' and reservation edit/delete. A contract locks reservation edits and unlocks the instalment
    ''' and sale items. A sale bill locks contract edits and instalments.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        ' Captions are reset first because an earlier opening may have appended a restriction or
        ' state suffix to them.
        Btn_Re_Edit.Text = "1.3 แก้ไขใบจองบ้าน"
        Btn_Re_Delete.Text = "1.4 ลบ/ยกเลิกใบจองบ้าน"
        Btn_Purchase_agreement.Text = "2. ทำสัญญา ซื้อขาย"
        Btn_Open_Num_instalment.Text = "3. รับชำระเงินผ่อนดาวน์"
        Btn_Sale.Text = "4. ปิดการขายบ้าน"
        Btn_Pu_Edit.Text = "2.3 แก้ไขใบสัญญา ซื้อขาย"
        Btn_Pu_Delete.Text = "2.4 ลบ/ยกเลิกสัญญา ซื้อขาย"


        ' The left joins give a row even for a house with no documents, and isnull turns missing
        ' IDs into empty strings, which the checks below compare against. Only the first row
        ' returned is read.
        Sql = "select TH.H_ID, TH.H_Status, isnull(TRe.Re_ID,'')as Re_ID, " _
            & " isnull(TP.Pu_ID,'')as Pu_ID ," _
            & " isnull(THS.S_Bil_ID,'')as S_Bil_ID" _
            & " from TB_Home TH" _
            & " Left join TB_Reservation TRe" _
            & " ON TH.H_ID=TRe.Home_ID" _
            & " Left join TB_Purchase_agreement TP" _
            & " ON TH.H_ID=TP.Home_ID" _
            & " Left join TB_Home_Sale THS" _
            & " ON TP.Pu_ID=THS.S_Pu_ID" _
            & " where TH.H_ID='" & Replace(Btn_H_ID, "'", "''") & "'"
        Dim tb As DataTable = cmd_excuteTeDataTable()

        ' chk_18 gates the reservation item as a whole.
        If HasPermission("chk_18") = True Then
            Btn_Reservation.Enabled = True
        Else
            Btn_Reservation.Text = "1. การจองบ้าน(จำกัดสิทธิ์)"
            Btn_Reservation.Enabled = False
        End If

        ' No reservation: only creating one is allowed. Contract, instalment and sale stay
        ' disabled, and the contract caption states that no reservation exists yet.
        If tb.Rows(0)("Re_ID").ToString = "" Then
            Btn_Re_Create.Enabled = True
            Btn_Re_Print.Enabled = False
            Btn_Re_Edit.Enabled = False
            Btn_Re_Delete.Enabled = False
            Btn_Purchase_agreement.Text = "2. ทำสัญญา ซื้อขาย(ยังไม่มีใบจอง)"
            Btn_Purchase_agreement.Enabled = False
            Btn_Open_Num_instalment.Enabled = False
            Btn_Sale.Enabled = False
        Else
            ' A reservation exists: it can be printed. Opening a contract needs chk_19.
            Btn_Re_Create.Enabled = False
            Btn_Re_Print.Enabled = True

            If HasPermission("chk_19") = True Then
                Btn_Purchase_agreement.Enabled = True
            Else
                Btn_Purchase_agreement.Text = "2. ทำสัญญา ซื้อขาย(จำกัดสิทธิ์)"
                Btn_Purchase_agreement.Enabled = False
            End If

            ' Editing and deleting the reservation start locked, with restricted captions. chk_64
            ' unlocks edit and chk_65 unlocks delete.
            Btn_Re_Edit.Enabled = False
            Btn_Re_Delete.Enabled = False
            Btn_Re_Edit.Text = "1.3 แก้ไขใบจอง(จำกัดสิทธื์)"
            Btn_Re_Delete.Text = "1.4 ลบ/ยกเลิกใบจอง(จำกัดสิทธื์)"
            If HasPermission("chk_64") = True Then
                Btn_Re_Edit.Enabled = True
                Btn_Re_Edit.Text = "1.3 แก้ไขใบจอง"
            End If
            If HasPermission("chk_65") = True Then
                Btn_Re_Delete.Enabled = True
                Btn_Re_Delete.Text = "1.4 ลบ/ยกเลิกใบจอง"
            End If

        End If


        ' No contract yet: contract create is enabled, and printing, editing, deleting,
        ' instalments and sale closing stay off.
        If tb.Rows(0)("Pu_ID").ToString = "" Then
            Btn_Pu_Create.Enabled = True

            Btn_Pu_Print.Enabled = False
            Btn_Pu_Edit.Enabled = False
            Btn_Pu_Delete.Enabled = False

            Btn_Open_Num_instalment.Enabled = False
            Btn_Sale.Enabled = False
        Else
            ' Once a contract exists, the reservation is locked with a caption saying it has been
            ' used for a contract. This overrides any chk_64/chk_65 unlock granted above.
            Btn_Re_Edit.Text = "1.3 แก้ไขใบจอง(ถูกนำไปเปิดสัญญาแล้ว)"
            Btn_Re_Delete.Text = "1.4 ลบ/ยกเลิกใบจอง(ถูกนำไปเปิดสัญญาแล้ว)"
            Btn_Re_Edit.Enabled = False
            Btn_Re_Delete.Enabled = False

            Btn_Pu_Create.Enabled = False
            Btn_Pu_Print.Enabled = True
            Btn_Sale.Enabled = True

            ' Instalments start locked and need chk_16; the sale-closing item is enabled whenever
            ' a contract exists.
            Btn_Open_Num_instalment.Enabled = False
            Btn_Open_Num_instalment.Text = "3. รับชำระเงินผ่อนดาวน์(จำกัดสิทธื์)"
            If HasPermission("chk_16") = True Then
                Btn_Open_Num_instalment.Enabled = True
                Btn_Open_Num_instalment.Text = "3. รับชำระเงินผ่อนดาวน์"
            End If

            ' Contract without a sale bill: sale creation needs chk_20, and contract edit/delete
            ' use the same chk_64/chk_65 pair as the reservation.
            If tb.Rows(0)("S_Bil_ID").ToString = "" Then
                Btn_Sale_Delete.Enabled = False
                If HasPermission("chk_20") = True Then
                    Btn_Sale_Create.Enabled = True
                Else
                    Btn_Sale_Create.Text = "4.1 เปิดใบขายบ้าน(จำกัดสิทธิ์)"
                    Btn_Sale_Create.Enabled = False
                End If
                Btn_Pu_Edit.Enabled = False
                Btn_Pu_Delete.Enabled = False
                Btn_Pu_Edit.Text = "2.3 แก้ไขใบสัญญา ซื้อขาย(จำกัดสิทธิ์)"
                Btn_Pu_Delete.Text = "2.4 ลบ/ยกเลิกสัญญา ซื้อขาย(จำกัดสิทธิ์)"
                If HasPermission("chk_64") = True Then
                    Btn_Pu_Edit.Enabled = True
                    Btn_Pu_Edit.Text = "2.3 แก้ไขใบสัญญา ซื้อขาย"

                End If
                If HasPermission("chk_65") = True Then
                    Btn_Pu_Delete.Enabled = True
                    Btn_Pu_Delete.Text = "2.4 ลบ/ยกเลิกสัญญา ซื้อขาย"

                End If
            Else
                ' A sale bill exists: contract edits, instalments and a new sale bill are all
                ' locked with a sale-closed caption. Only deleting the sale bill remains, and it
                ' needs chk_65.
                Btn_Pu_Edit.Enabled = False
                Btn_Pu_Delete.Enabled = False
                Btn_Open_Num_instalment.Enabled = False
                Btn_Sale_Create.Enabled = False
                Btn_Pu_Edit.Text = "2.3 แก้ไขใบสัญญา ซื้อขาย(ปิดการขายแล้ว)"
                Btn_Pu_Delete.Text = "2.4 ลบ/ยกเลิกสัญญา ซื้อขาย(ปิดการขายแล้ว)"
                Btn_Open_Num_instalment.Text = "3. รับชำระเงินผ่อนดาวน์(ปิดการขายแล้ว)"
                Btn_Sale_Delete.Enabled = False
                Btn_Sale_Delete.Text = "4.2 ลบ/ยกเลิกใบขายบ้าน(จำกัดสิทธิ์)"
                If HasPermission("chk_65") = True Then
                    Btn_Sale_Delete.Enabled = True
                    Btn_Sale_Delete.Text = "4.2 ลบ/ยกเลิกใบขายบ้าน"
                End If


            End If


        End If

    End Sub



#End Region

    ''' <summary>
    ''' Loads the house and its project and prefills frm_Reservation_ad for a new reservation dated
    ''' today. The query expects a row for Btn_H_ID, since Rows(0) is read directly.
    ''' </summary>
    Private Sub Btn_Re_Create_Click(sender As Object, e As EventArgs) Handles Btn_Re_Create.Click
        Sql = String.Format("SELECT TPJ.PJ_ID, TPJ.PJ_Name, TH.H_ID, TH.H_Name, TH.H_Detail, TH.H_ad1, TH.H_ad2, TH.H_ad3, TH.H_ad4, TH.H_ad5, TH.H_ad6, TH.H_ad7, TH.H_Post_ID, TH.H_Status, TH.H_Price_Sale, TH.H_Foman FROM  dbo.TB_Home AS TH INNER JOIN dbo.TB_Project AS TPJ ON TH.PJ_ID = TPJ.PJ_ID Where TH.H_ID='" & Replace(Btn_H_ID, "'", "''") & "'")
        Dim dt As DataTable = cmd_excuteTeDataTable()

        With frm_Reservation_ad
            .DateTimePicker1.Value = Today()
            .Txt_Bil_Re_ID.Enabled = True
            .Txt_Home_Name.Text = dt.Rows(0)("H_Name").ToString
            .Txt_Project_Name.Text = dt.Rows(0)("PJ_Name").ToString
            .Txt_Home_Detail.Text = dt.Rows(0)("H_Detail").ToString
            .Txt_Home_ID.Text = dt.Rows(0)("H_ID").ToString
            ' The address parts are joined with single spaces, so empty parts leave runs of spaces
            ' in the text.
            .Txt_Home_add.Text = dt.Rows(0)("H_ad1").ToString & " " & dt.Rows(0)("H_ad2").ToString & " " & dt.Rows(0)("H_ad3").ToString & " " & dt.Rows(0)("H_ad4").ToString & " " & dt.Rows(0)("H_ad5").ToString & " " & dt.Rows(0)("H_ad6").ToString & " " & dt.Rows(0)("H_ad7").ToString & " " & dt.Rows(0)("H_Post_ID").ToString & ""

            ' The reservation form generates its own document ID after the house fields are
            ' filled.
            .genarate_ID_Auto()
            .Btn_Reset.Enabled = True
            .CheckEdit_Create_invoice.Checked = True
            .CheckEdit_Create_invoice.Visible = True

            ' Fills the salesperson list with full names of users whose Division contains either
            ' of the two words. The current user's name is then preselected.
            Sql = "select CONCAT_WS(' ', FirstName, LastName) AS FullName from tb_User_Account" _
                & " Where Division like '%ขาย%' OR Division like '%การตลาด%' Order by FullName ASC"
            cmd_excuteComboBoxAndListBox(.Combo_EM_Name)
            .Combo_EM_Name.Text = Frm_main.Lbl_User_Ful_Name.Text
            .Lbl_User_EM.Text = Frm_main.Lbl_Username.Text

            ' Only the listed divisions, or the listed Classified value, may choose another
            ' salesperson; everyone else is fixed to themselves.
            If Division = "กรรมการบริหาร" Or Division = "ผู้ช่วยกรรมการบริหาร" Or Division = "ผู้จัดการ" Or Classified = "หัวหน้าควบคุมงาน" Then
                .Combo_EM_Name.Enabled = True
            Else
                .Combo_EM_Name.Enabled = False
            End If

            'Set Detail
            With .DataGridView1
                ' The detail grid is cleared and given one starter row. Its running number in cell
                ' 2 is ROWNUM + 1, so an empty grid starts at 1, with a false checkbox, an empty
                ' description and an amount of 0.00.
                .Rows.Clear()
                Dim ROWNUM As Integer = .Rows.Count
                .Rows.Add()
                .Rows(ROWNUM).Height = 25
                .Rows(ROWNUM).Cells(2).Value = ROWNUM + 1
                .Rows(ROWNUM).Cells(3).Value = False
                .Rows(ROWNUM).Cells(4).Value = ""
                .Rows(ROWNUM).Cells(5).Value = "0.00"

            End With

            ' Shown modally. Closing it reactivates this form, which triggers the Activated
            ' reload.
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Looks up the house's reservation ID and prints it. The isnull yields an empty ID if the
    ''' house has none, and that empty value is passed on.
    ''' </summary>
    Private Sub Btn_Re_Print_Click(sender As Object, e As EventArgs) Handles Btn_Re_Print.Click
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        Sql = "select isnull(TRe.Re_ID,'')as Re_ID from TB_Home TH" _
                  & " Left join TB_Reservation TRe" _
                  & " ON TH.H_ID=TRe.Home_ID" _
                  & " where TH.H_ID='" & Replace(Btn_H_ID, "'", "''") & "'"
        Dim Tb_Re As DataTable = cmd_excuteTeDataTable()
        Call Fuc_Print_Re(Tb_Re.Rows(0)("Re_ID").ToString)
    End Sub

    ''' <summary>
    ''' Refreshes both panels whenever the form regains focus, such as after a modal dialog closes,
    ''' so the buttons reflect any saved changes.
    ''' </summary>
    Private Sub frm_Project_Main_Sale_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        If LoadErrorShown Then Exit Sub
        LoadErrorShown = True
        ' Project_Name blanks the selection labels, so they are saved here and restored before
        ' Home_Name, which reads Lbl_PJ_ID.
        Dim Sel_PJ_ID As String = Lbl_PJ_ID.Text
        Dim Sel_PJ_Name As String = Lbl_PJ_Name.Text
        Project_Name()
        Lbl_PJ_ID.Text = Sel_PJ_ID
        Lbl_PJ_Name.Text = Sel_PJ_Name
        Home_Name()
    End Sub

    ''' <summary>
    ''' Resolves the reservation ID from the house key and opens it for editing.
    ''' </summary>
    Private Sub Btn_Re_Edit_Click(sender As Object, e As EventArgs) Handles Btn_Re_Edit.Click
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        Sql = "select isnull(Tre.Re_ID,'')as Re_ID from TB_Home TH" _
                  & " Left join TB_Reservation TRe" _
                  & " ON TH.H_ID=TRe.Home_ID" _
                  & " where TH.H_ID='" & Replace(Btn_H_ID, "'", "''") & "'"
        Dim Tb_Re As DataTable = cmd_excuteTeDataTable()
        Call Fuc_Open_Edit_Re(Tb_Re.Rows(0)("Re_ID").ToString)
    End Sub

    ''' <summary>
    ''' The reservation, contract and sale-bill delete items all call Fuc_Cancle_Bil with the house
    ''' ID, not with a document ID.
    ''' </summary>
    Private Sub Btn_Re_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Re_Delete.Click
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        Call Fuc_Cancle_Bil(Btn_H_ID)

    End Sub

    ''' <summary>
    ''' Loads the house, its project and, through left joins, its reservation and customer, then
    ''' prefills frm_Purchase_Agreement_ad for a new contract.
    ''' </summary>
    Private Sub Btn_Pu_Create_Click(sender As Object, e As EventArgs) Handles Btn_Pu_Create.Click
        Sql = String.Format("SELECT  TPJ.PJ_ID, TPJ.PJ_Name, TH.H_ID, TH.H_Name, TH.H_Detail, TH.H_ad1, TH.H_ad2, TH.H_ad3, TH.H_ad4, TH.H_ad5, TH.H_ad6, TH.H_ad7, TH.H_Post_ID, TH.H_Status, TH.H_Price_Sale, TH.H_Foman, ISNULL(TRe.Re_ID, N'') AS Re_ID, TC.CS_Name, TC.CS_ad1, TC.CS_ad2, TC.CS_ad3, TC.CS_ad4, TC.CS_ad5," _
                            & " TC.CS_ad6, TC.CS_ad7, TC.CS_Post_ID, TC.CS_Phone, TRe.Cus_ID, TRe.Re_Price" _
                            & " FROM    dbo.TB_Home AS TH" _
                            & " INNER JOIN dbo.TB_Project AS TPJ ON TH.PJ_ID = TPJ.PJ_ID" _
                            & " LEFT OUTER JOIN dbo.TB_Reservation AS TRe ON TH.H_ID = TRe.Home_ID" _
                            & " LEFT OUTER JOIN dbo.TB_Customer AS TC ON TRe.Cus_ID = TC.CS_ID Where TH.H_ID='" & Replace(Btn_H_ID, "'", "''") & "'")
        Dim dt As DataTable = cmd_excuteTeDataTable()

        With frm_Purchase_Agreement_ad
            .DateTimePicker1.Value = Today()
            .Txt_Bil_ID.Enabled = True
            .Txt_Home_Name.Text = dt.Rows(0)("H_Name").ToString
            .Txt_Project_Name.Text = dt.Rows(0)("PJ_Name").ToString
            .Txt_Home_Detail.Text = dt.Rows(0)("H_Detail").ToString
            .Txt_Home_ID.Text = dt.Rows(0)("H_ID").ToString
            .Txt_Home_add.Text = dt.Rows(0)("H_ad1").ToString & " " & dt.Rows(0)("H_ad2").ToString & " " & dt.Rows(0)("H_ad3").ToString & " " & dt.Rows(0)("H_ad4").ToString & " " & dt.Rows(0)("H_ad5").ToString & " " & dt.Rows(0)("H_ad6").ToString & " " & dt.Rows(0)("H_ad7").ToString & " " & dt.Rows(0)("H_Post_ID").ToString & ""

            frm_Purchase_Agreement_ad.Txt_Re_ID.Text = dt.Rows(0)("Re_ID").ToString
            .Txt_Cus_ID.Text = dt.Rows(0)("Cus_ID").ToString
            .Txt_Cus_Name.Text = dt.Rows(0)("CS_Name").ToString
            .Txt_Cus_add.Text = dt.Rows(0)("CS_ad1").ToString & " " & dt.Rows(0)("CS_ad2").ToString & " " & dt.Rows(0)("CS_ad3").ToString & " " & dt.Rows(0)("CS_ad4").ToString & " " & dt.Rows(0)("CS_ad5").ToString & " " & dt.Rows(0)("CS_ad6").ToString & " " & dt.Rows(0)("CS_ad7").ToString & " " & dt.Rows(0)("CS_Post_ID").ToString & ""

            ' The price is formatted with #,##0.00, so 1234567.5 reads 1,234,567.50.
            .Txt_H_Price.Text = CDbl(dt.Rows(0)("H_Price_Sale")).ToString("#,##0.00")
            .Txt_Reservation_Price.Text = CDbl(dt.Rows(0)("Re_Price")).ToString("#,##0.00")

            'Combo pay service
            Sql = "select Distinct TOP(50) Pu_Pay_Service from TB_Purchase_agreement Order by Pu_Pay_Service ASC"
            ' Offers up to 50 distinct payment-service values already used on earlier contracts.
            cmd_excuteComboBoxAndListBox(.Combo_Pay_Service)
            .genarate_ID_Auto()
            .CheckEdit_Create_invoice.Checked = True
            .CheckEdit_Create_invoice.Visible = True


            ' The contract form always starts on its first page, with the save caption and colour
            ' for a new record.
            .NavigationFrame1.SelectedPage = .NavigationPage1
            .btn_Save.Text = "บันทึกข้อมูล"
            .btn_Save.ForeColor = Color.Blue

            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Resolves the contract ID from the house key and prints it; an empty ID is passed if no
    ''' contract exists.
    ''' </summary>
    Private Sub Btn_Pu_Print_Click(sender As Object, e As EventArgs) Handles Btn_Pu_Print.Click
        Sql = "select TH.H_Status, isnull(TP.Pu_ID,'')as Pu_ID from TB_Home TH" _
                  & " Left join TB_Purchase_agreement TP" _
                  & " ON TH.H_ID=TP.Home_ID" _
                  & " where TH.H_ID='" & Replace(Btn_H_ID, "'", "''") & "'"
        Dim Tb_Pu As DataTable = cmd_excuteTeDataTable()
        Call Fuc_Prin_Pu(Tb_Pu.Rows(0)("Pu_ID").ToString)
    End Sub

    ''' <summary>
    ''' Same lookup as printing, but opens the contract for editing.
    ''' </summary>
    Private Sub Btn_Pu_Edit_Click(sender As Object, e As EventArgs) Handles Btn_Pu_Edit.Click
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        Sql = "select TH.H_Status, isnull(TP.Pu_ID,'')as Pu_ID from TB_Home TH" _
                  & " Left join TB_Purchase_agreement TP" _
                  & " ON TH.H_ID=TP.Home_ID" _
                  & " where TH.H_ID='" & Replace(Btn_H_ID, "'", "''") & "'"
        Dim Tb_Pu As DataTable = cmd_excuteTeDataTable()
        Call Fuc_Open_Edit_Pu(Tb_Pu.Rows(0)("Pu_ID").ToString)
    End Sub


    Private Sub Btn_Pu_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Pu_Delete.Click
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        Call Fuc_Cancle_Bil(Btn_H_ID)

    End Sub

    ''' <summary>
    ''' Opens a new receipt for the house's contract customer. The inner join means a house without
    ''' a contract, or whose contract has no matching customer, gets the warning instead.
    ''' </summary>
    Private Sub Btn_Open_Num_instalment_Click(sender As Object, e As EventArgs) Handles Btn_Open_Num_instalment.Click
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        Sql = String.Format("SELECT T1.*, T2.* FROM  dbo.TB_Purchase_agreement AS T1 INNER JOIN dbo.TB_Customer AS T2 ON T1.Cus_ID = T2.CS_ID Where T1.Home_ID='" & Replace(Btn_H_ID, "'", "''") & "'")

        Dim TbIn As DataTable = cmd_excuteTeDataTable()

        If TbIn.Rows.Count > 0 Then
            With frm_receipt_create
                .DateTimePicker1.Value = Today()
                .Txt_Bil_ID.Enabled = True
                .Txt_Bil_ID_Form_Service.Enabled = True
                .Combo_EM_Money.Text = Frm_main.Lbl_User_Ful_Name.Text
                .Txt_Cus_ID.Text = TbIn.Rows(0)("CS_ID").ToString
                .Txt_CusName.Text = TbIn.Rows(0)("CS_Name").ToString
                .Txt_CusAdd.Text = TbIn.Rows(0)("CS_ad1").ToString & " " & TbIn.Rows(0)("CS_ad2").ToString & " " & TbIn.Rows(0)("CS_ad3").ToString & " " & TbIn.Rows(0)("CS_ad4").ToString & " " & TbIn.Rows(0)("CS_ad5").ToString & " " & TbIn.Rows(0)("CS_ad6").ToString & " " & TbIn.Rows(0)("CS_ad7").ToString & " " & TbIn.Rows(0)("CS_Post_ID").ToString & ""

                'Set Combo M and V 
                .Combo_Type_M.Items.Clear()
                ' The payment type and VAT choices are rebuilt each time, so repeated openings do
                ' not duplicate items; the first entry of each is preselected.
                .Combo_Type_M.Items.Add("เงินสด")
                .Combo_Type_M.Items.Add("โอน")
                .Combo_Type_M.Text = "เงินสด"

                .Combo_Type_Vat.Items.Clear()
                .Combo_Type_Vat.Items.Add("ราคารวมภาษี")
                .Combo_Type_Vat.Items.Add("ราคาไม่รวมภาษี")
                .Combo_Type_Vat.Text = "ราคารวมภาษี"

                ' Only bank books with the open status and Activate3 = '1' are offered, each shown
                ' as name plus location.
                Sql = "select Distinct (Book_Name+' '+Book_Loca)as Book_Name from TB_Book_Bank" _
                & " Where Book_Status='เปิดใช้' AND Activate3='1' Order by Book_Name ASC"
                cmd_excuteComboBoxAndListBox(.Combo_Book_Name)

                Dim dgv As DataGridView = .DataGridView1
                ' The starter row is appended to whatever the grid already holds. Its running
                ' number is the prior row count + 1, with quantity "1" and zero amounts.
                Dim rownum As Integer = dgv.Rows.Count
                dgv.Rows.Add()
                dgv.Rows(rownum).Height = 30
                dgv.Rows(rownum).Cells(2).Value = rownum + 1
                dgv.Rows(rownum).Cells(3).Value = ""
                dgv.Rows(rownum).Cells(4).Value = "1"
                dgv.Rows(rownum).Cells(5).Value = "-"
                dgv.Rows(rownum).Cells(6).Value = "0.00"
                dgv.Rows(rownum).Cells(7).Value = "0.00"
                dgv.Rows(rownum).Cells(8).Value = "0.00"

                .genarate_ID_Auto()
                .btn_Save.Text = "บันทึกข้อมูล"
                .btn_Save.ForeColor = Color.Blue
                .ShowDialog()
            End With
        Else
            msg_confirm("ไม่พบใบสัญญา ซื้อขาย !", "แจ้งเตือน")

        End If

    End Sub

    ''' <summary>
    ''' Opens the sale-closing form once a contract exists and no sale bill has been issued. If a
    ''' sale bill already exists, neither branch runs and nothing happens.
    ''' </summary>
    Private Sub Btn_Sale_Create_Click(sender As Object, e As EventArgs) Handles Btn_Sale_Create.Click
        Sql = String.Format("SELECT T1.* , isnull(T2.Pu_ID,'')as Pu_ID , T2.Pu_H_Remaining_balance," _
            & "  isnull(T4.S_Bil_ID,'')as S_Bil_ID , T3.* , T4.*, T5.PJ_Name FROM  dbo.TB_Home AS T1" _
            & " Left JOIN dbo.TB_Purchase_agreement AS T2 ON T1.H_ID = T2.Home_ID" _
            & " Left JOIN dbo.TB_Customer AS T3 ON T2.Cus_ID = T3.CS_ID" _
            & " Left join TB_Home_Sale T4 ON T1.H_ID=T4.S_H_ID" _
            & " Left join TB_Project T5 ON T1.PJ_ID=T5.PJ_ID " _
            & " Where T1.H_ID='" & Replace(Btn_H_ID, "'", "''") & "'")
        Dim dt As DataTable = cmd_excuteTeDataTable()

        ' An empty Pu_ID, from the isnull in the query, means the house has no contract yet.
        If dt.Rows(0)("Pu_ID").ToString = "" Then
            M_cd.msg_confirm("ยังไม่ผ่านการออกใบสัญญาจะซื้อจะขาย !", "แจ้งเตือน")
        ElseIf dt.Rows(0)("S_Bil_ID").ToString = "" Then

            ' Both the text boxes and the labels on frm_Home_Sale receive the house ID and name.
            With frm_Home_Sale
                .Txt_Project_ID.Text = dt.Rows(0)("PJ_ID").ToString
                .Txt_Project_Name.Text = dt.Rows(0)("PJ_Name").ToString
                .Txt_Home_ID.Text = dt.Rows(0)("H_ID").ToString
                .Lbl_H_ID.Text = dt.Rows(0)("H_ID").ToString
                .Txt_Home_Name.Text = dt.Rows(0)("H_Name").ToString
                .Lbl_H_Name.Text = dt.Rows(0)("H_Name").ToString
                .Txt_Cus_ID.Text = dt.Rows(0)("CS_ID").ToString
                .Txt_Cus_Name.Text = dt.Rows(0)("CS_Name").ToString
                .Txt_Cus_add.Text = dt.Rows(0)("CS_ad1").ToString & " " & dt.Rows(0)("CS_ad2").ToString & " " & dt.Rows(0)("CS_ad3").ToString & " " & dt.Rows(0)("CS_ad4").ToString & " " & dt.Rows(0)("CS_ad5").ToString & " " & dt.Rows(0)("CS_ad6").ToString & " " & dt.Rows(0)("CS_ad7").ToString & " " & dt.Rows(0)("CS_Post_ID").ToString & ""

                .PictureBox1.Image = Nothing
                ' The stream is left open because an image made with Image.FromStream needs its
                ' stream for as long as the image is used. Null or undecodable H_Pic data falls
                ' back to the bundled picture.
                Try
                    Dim image_data_bytes As Byte() = dt.Rows(0)("H_Pic")
                    Dim ms As New MemoryStream(image_data_bytes)
                    Dim IMG As Image = Image.FromStream(ms)
                    .PictureBox1.Image = IMG
                Catch ex As Exception
                    Dim IMG_No_Pic As Image = My.Resources.Pic_Home
                    .PictureBox1.Image = ResizeImage(IMG_No_Pic, 150, 100)
                    .PictureBox1.BackgroundImageLayout = ImageLayout.Stretch
                End Try
                .Txt_Pu_ID.Text = dt.Rows(0)("Pu_ID").ToString

                Try
                    ' Reuses the house summary query, narrowed to this project and house name, to
                    ' get the price and income totals.
                    M_cd.Sql = M_home_sale.GetHomeSummarySQL(Login_username, M_gn.CleanTextinput(dt.Rows(0)("PJ_ID").ToString), dt.Rows(0)("H_Name").ToString, "")
                    Dim dtt As DataTable = M_cd.cmd_excuteTeDataTable()
                    If dtt.Rows.Count > 0 Then
                        ' The remaining balance is sale price minus net income received, so
                        ' 2,500,000 minus 800,000 shows 1,700,000.00.
                        Dim Total_Sale_bel As Double = dtt.Rows(0)("Home_price_sale") - dtt.Rows(0)("Total_net_income")
                        .Txt_H_Price_Sale.Text = SafeToDoubleString(Total_Sale_bel, "#,##0.00")

                        .genarate_ID_Auto()
                        .btn_Save.Text = "บันทึกข้อมูล"
                        .btn_Save.ForeColor = Color.Blue
                        .ShowDialog()
                    Else
                        ' No summary row means no remaining balance can be worked out, so the form
                        ' is not shown.
                        M_cd.msg_confirm("ไม่พพยอดราคาบ้านคงเหลือ", "แจ้งเตือน")
                    End If

                Catch ex As Exception
                    M_cd.msg_confirm("ผิดพลาด  " & ex.Message, "แจ้งเตือน")

                End Try
            End With
        End If

    End Sub

    ''' <summary>
    ''' Deletes through the same Fuc_Cancle_Bil call with the house ID, like the reservation and
    ''' contract delete items.
    ''' </summary>
    Private Sub Btn_Sale_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Sale_Delete.Click
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        Call Fuc_Cancle_Bil(Btn_H_ID)

    End Sub


End Class
