' Shows the signed-in user's projects as a column of buttons and, once one is picked, that
' project's houses as picture buttons, each with budget, expense and status labels gated by
' permission codes. Project_Name fills FlowLayoutPanel1 and Home_Name fills FlowLayoutPanel2; each
' sets the shared Sql variable right before calling the argument-less execute function that
' returns a DataTable. Clicking a project puts its ID in Lbl_PJ_ID, which Home_Name uses as its
' filter. Clicking a house stores its ID and name in Btn_H_ID and Btn_H_Name and opens
' ContextMenuStrip1, whose Opening handler enables items by house status, and the menu handlers
' read Btn_H_ID again to load the house into the matching dialog.
Imports System.ComponentModel

Public Class frm_Project_Main
    ''' <summary>
    ''' Set from the clicked button's Name and Text, so the ID is the database key and the name
    ''' carries the "n. " position prefix added when the button was built.
    ''' </summary>
    Dim Btn_Project_ID, Btn_Project_Name As String
    Dim Btn_H_ID, Btn_H_Name As String
    ''' <summary>
    ''' Guards the Activated refresh: it is set to True there and cleared only at the very end of
    ''' Home_Name, so if Home_Name stops early the flag stays True and later activations skip the
    ''' refresh.
    ''' </summary>
    Dim LoadErrorShown As Boolean = False

    Private Sub frm_Project_Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Resources.Home_icon
        Lbl_PJ_ID.Text = ""
        Lbl_PJ_Name.Text = ""
        ' Runs the project query with whatever is in Txt_Search_Project, which is normally empty
        ' on first load.
        Project_Name()
    End Sub
    Private Sub frm_Project_Main_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        If LoadErrorShown Then Exit Sub
        LoadErrorShown = True
        ' Project_Name blanks both labels, so the current project is saved here and restored
        ' afterwards so that Home_Name still filters by the project the user had open.
        Dim pjId As String = Lbl_PJ_ID.Text
        Dim pjName As String = Lbl_PJ_Name.Text
        Project_Name()
        Lbl_PJ_ID.Text = pjId
        Lbl_PJ_Name.Text = pjName
        Home_Name()
    End Sub


    Private Sub Txt_Search_Project_KeyUp(sender As Object, e As KeyEventArgs) Handles Txt_Search_Project.KeyUp
        ' Every key release reruns the project query, so the list narrows as the user types; it
        ' also clears the selected project labels.
        Project_Name()
    End Sub
    Private Sub Btn_Search_Project_Click(sender As Object, e As EventArgs) Handles Btn_Search_Project.Click
        ' Clears the house panel and its header as well, since a new search leaves no project
        ' selected.
        Clear_Panel(FlowLayoutPanel2)
        GroupControl_Home.Text = ""
        Project_Name()
    End Sub
    Private Sub GroupControl1_SizeChanged(sender As Object, e As EventArgs) Handles GroupControl1.SizeChanged
        ' Button widths are fixed from PanelControl1.Width when they are created, so the list is
        ' rebuilt to pick up the new size.
        Project_Name()
    End Sub
#Region "Project"
    ''' <summary>
    ''' Rebuilds the project button list from GetProjectSummarySQL for the logged-in user and the
    ''' search text; with no matching rows the panel is simply left empty.
    ''' </summary>
    Sub Project_Name()
        Cursor.Current = Cursors.WaitCursor
        ' Clearing these means no project stays selected after a reload until a button is clicked
        ' or a caller restores them.
        Lbl_PJ_ID.Text = ""
        Lbl_PJ_Name.Text = ""

        Clear_Panel(FlowLayoutPanel1)
        Sql = GetProjectSummarySQL(Login_username, Txt_Search_Project.Text)
        Dim dtp As DataTable = cmd_excutedatatable()
        ' One button per row; the number shown is the row position plus one, so the first row "A"
        ' shows as "1. A".
        For i = 0 To dtp.Rows.Count - 1
            Dim Btp As New Button
            ' The button Name carries PJ_ID so Get_Btn_Project can read it back from the sender.
            Btp.Name = dtp(i)("PJ_ID").ToString
            Btp.Text = i + 1 & ". " & dtp(i)("PJ_Name").ToString
            Btp.Height = 50
            ' Fills the panel width less a margin, e.g. a 400-pixel panel gives 390-pixel buttons.
            Btp.Width = PanelControl1.Width - 10
            Btp.Font = New Font("LilyUPC", 24, FontStyle.Bold)
            Btp.ForeColor = Color.Blue
            Btp.TextAlign = ContentAlignment.MiddleLeft
            FlowLayoutPanel1.Controls.Add(Btp)
            Btp.Cursor = Cursors.Hand
            AddHandler Btp.Click, AddressOf Get_Btn_Project

            ' A 140-pixel strip docked to the right inside the button; it holds the budget and
            ' expense totals when they are allowed.
            Dim Lbl_Show_total_Project As New Label
            Btp.Controls.Add(Lbl_Show_total_Project)
            Lbl_Show_total_Project.BackColor = Color.Transparent
            Lbl_Show_total_Project.Dock = DockStyle.Right
            Lbl_Show_total_Project.Width = 140

            ' Budget and expense figures are added only for users holding chk_8; without it the
            ' right strip stays blank.
            If M_permiss.HasPermission("chk_8") Then
                Dim Lbl_Show_total_Budget As New Label
                Lbl_Show_total_Project.Controls.Add(Lbl_Show_total_Budget)
                Lbl_Show_total_Budget.Text = "งบ " & SafeToDoubleString(dtp.Rows(i)("Construction_budget"), "#,##0.00")
                Lbl_Show_total_Budget.Font = New Font("Tahoma", 10, FontStyle.Regular)
                Lbl_Show_total_Budget.ForeColor = Color.DarkRed
                Lbl_Show_total_Budget.TextAlign = ContentAlignment.MiddleRight
                Lbl_Show_total_Budget.BackColor = Color.Transparent
                Lbl_Show_total_Budget.Dock = DockStyle.Top

                Dim Lbl_Show_total_Expenses As New Label
                Lbl_Show_total_Project.Controls.Add(Lbl_Show_total_Expenses)
                Lbl_Show_total_Expenses.Text = "จ่าย " & SafeToDoubleString(dtp.Rows(i)("Total_net_expenses"), "#,##0.00")
                Lbl_Show_total_Expenses.Font = New Font("Tahoma", 10, FontStyle.Regular)
                Lbl_Show_total_Expenses.ForeColor = Color.Red
                Lbl_Show_total_Expenses.TextAlign = ContentAlignment.MiddleRight
                Lbl_Show_total_Expenses.BackColor = Color.Transparent
                Lbl_Show_total_Expenses.Dock = DockStyle.Bottom

            End If

        Next
        ' Closes the shared connection once the rows have been read.
        cn.Close()
        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Click handler attached to every project button; sender is read late-bound, so it depends on
    ''' the sender being the Button built in Project_Name.
    ''' </summary>
    Sub Get_Btn_Project(ByVal sender As Object, ByVal e As EventArgs)
        Cursor.Current = Cursors.WaitCursor

        Btn_Project_ID = sender.NAME
        Lbl_PJ_ID.Text = sender.NAME
        Btn_Project_Name = sender.TEXT
        Lbl_PJ_Name.Text = sender.TEXT
        ' The header shows the numbered text, e.g. " ( 1. A )".
        GroupControl_Home.Text = " ( " & Btn_Project_Name & " )"
        ' Lbl_PJ_ID was set just above, so the house list loads for this project.
        Home_Name()
    End Sub
#End Region

#Region "Home"
    Private Sub RadioButton1_Left_Ligth_Click(sender As Object, e As EventArgs) Handles RadioButton1_Left_Ligth.Click
        ' Each radio handler reloads only when its button ends up checked, then Home_Name reads
        ' the radios to set the flow direction.
        If RadioButton1_Left_Ligth.Checked = True Then
            Home_Name()
        End If
    End Sub
    Private Sub RadioButton2_Top_Dow_Click(sender As Object, e As EventArgs) Handles RadioButton2_Top_Dow.Click
        If RadioButton2_Top_Dow.Checked = True Then
            Home_Name()
        End If
    End Sub
    Private Sub RadioButton3_BottomUp_Click(sender As Object, e As EventArgs) Handles RadioButton3_BottomUp.Click
        If RadioButton3_BottomUp.Checked = True Then
            Home_Name()
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the house buttons for the project in Lbl_PJ_ID, sets the layout direction from the
    ''' radio buttons, and attaches per-house labels for expenses, budget, booking or contract
    ''' status and, for closed sales, net income.
    ''' </summary>
    Friend Sub Home_Name()
        If RadioButton1_Left_Ligth.Checked = True Then
            FlowLayoutPanel2.FlowDirection = FlowDirection.LeftToRight
        ElseIf RadioButton2_Top_Dow.Checked = True Then
            FlowLayoutPanel2.FlowDirection = FlowDirection.TopDown
        Else
            FlowLayoutPanel2.FlowDirection = FlowDirection.BottomUp
        End If

        Clear_Panel(FlowLayoutPanel2)
        Sql = GetHomeSummarySQL(Login_username, Lbl_PJ_ID.Text, "", "")
        Dim dth As DataTable = cmd_excutedatatable()
        ' Default picture used whenever a house has no stored image or its bytes cannot be read.
        Dim Pic_Home As Image = My.Resources.Pic_Home
        For i = 0 To dth.Rows.Count - 1
            Dim Btb As New Button
            Btb.Name = dth(i)("H_ID").ToString
            Btb.Text = i + 1 & ". " & dth(i)("H_Name").ToString
            Btb.Height = 180
            Btb.Width = 200

            ' Three fallbacks share the default picture: a null value, a zero-length array, and
            ' any exception from the cast or from decoding the bytes.
            If Not IsDBNull(dth(i)("H_Pic")) AndAlso dth(i)("H_Pic") IsNot Nothing Then
                Try
                    Dim imageData As Byte() = DirectCast(CObj(dth(i)("H_Pic")), Byte())

                    If imageData.Length > 0 Then
                        ' Image.FromStream needs its stream to stay open for the image's lifetime,
                        ' so both are kept only while the image is resized.
                        Using ms As New IO.MemoryStream(imageData), img As Image = Image.FromStream(ms)
                            Btb.Image = ResizeImage(img, 150, 100)
                        End Using
                    Else
                        Btb.Image = ResizeImage(Pic_Home, 150, 100)
                    End If
                Catch ex As Exception
                    Btb.Image = ResizeImage(Pic_Home, 150, 100)
                End Try
            Else
                Btb.Image = ResizeImage(Pic_Home, 150, 100)
            End If

            Btb.BackgroundImageLayout = ImageLayout.Stretch
            Btb.Font = New Font("LilyUPC", 18, FontStyle.Bold)
            Btb.ForeColor = Color.Blue
            Btb.TextAlign = ContentAlignment.BottomCenter
            FlowLayoutPanel2.Controls.Add(Btb)
            Btb.Cursor = Cursors.Hand
            AddHandler Btb.Click, AddressOf Get_Btn_Home

            ' The label is always added, but it gets text only for chk_9 holders and only when
            ' expenses are above zero, e.g. 0 leaves it blank while 1500 shows "1,500.00".
            Dim Lbl_Show_total_Expenses As New Label
            Btb.Controls.Add(Lbl_Show_total_Expenses)
            If M_permiss.HasPermission("chk_9") Then
                Dim Total_net_expenses As Double = dth.Rows(i)("Total_net_expenses")
                If Total_net_expenses > 0 Then
                    Lbl_Show_total_Expenses.Text = "จ่าย " & SafeToDoubleString(Total_net_expenses, "#,##0.00")
                End If
            End If
            Lbl_Show_total_Expenses.Font = New Font("Tahoma", 9, FontStyle.Regular)
            Lbl_Show_total_Expenses.ForeColor = Color.Red
            Lbl_Show_total_Expenses.TextAlign = ContentAlignment.TopLeft
            Lbl_Show_total_Expenses.BackColor = Color.Transparent
            Lbl_Show_total_Expenses.Dock = DockStyle.Top

            Dim Lbl_Show_total_Budget As New Label
            Btb.Controls.Add(Lbl_Show_total_Budget)
            ' Budget text is likewise limited to chk_9; the label itself is added regardless so
            ' the docking layout stays the same.
            If M_permiss.HasPermission("chk_9") Then Lbl_Show_total_Budget.Text = "งบ " & SafeToDoubleString(dth.Rows(i)("Construction_budget"), "#,##0.00")
            Lbl_Show_total_Budget.Font = New Font("Tahoma", 9, FontStyle.Regular)
            Lbl_Show_total_Budget.ForeColor = Color.DarkRed
            Lbl_Show_total_Budget.TextAlign = ContentAlignment.MiddleLeft
            Lbl_Show_total_Budget.BackColor = Color.Transparent
            Lbl_Show_total_Budget.Dock = DockStyle.Top

            ' Docked to the right inside the budget label; it starts with H_Status in black and
            ' may be overridden by the booking checks below.
            Dim Lbl_Show_Status As New Label
            Lbl_Show_total_Budget.Controls.Add(Lbl_Show_Status)
            Lbl_Show_Status.Font = New Font("Tahoma", 10, FontStyle.Regular)
            Lbl_Show_Status.TextAlign = ContentAlignment.MiddleRight
            Lbl_Show_Status.BackColor = Color.Transparent
            Lbl_Show_Status.Dock = DockStyle.Right
            Lbl_Show_Status.Text = dth.Rows(i)("H_Status").ToString
            Lbl_Show_Status.ForeColor = Color.Black

            ' Overrides apply in order: any booking shows red booked text, any contract then turns
            ' it green, and a closed-sale status then restores the status text in green. A house
            ' with one booking, no contract and a construction status ends up red with the booked
            ' text.
            If dth.Rows(i)("Total_bookings") > 0 Then
                Lbl_Show_Status.Text = "จองแล้ว"
                Lbl_Show_Status.ForeColor = Color.Red
                Dim toolTip1 As New ToolTip()
                ' Keeping the tooltip in the label's Tag ties it to that label, since each house
                ' gets its own ToolTip instance.
                Lbl_Show_Status.Tag = toolTip1

                ' The balloon title carries the customer name and phone from the same row.
                toolTip1.ToolTipTitle = "ลูกค้า " & vbCr & vbLf & dth.Rows(i)("CS_Name").ToString & " " & dth.Rows(i)("CS_Phone").ToString
                toolTip1.UseFading = True
                toolTip1.UseAnimation = True
                toolTip1.IsBalloon = True
                toolTip1.ShowAlways = True
                toolTip1.AutoPopDelay = 5000
                toolTip1.InitialDelay = 500
                toolTip1.ReshowDelay = 200
                toolTip1.BackColor = Color.White
                toolTip1.ForeColor = Color.Blue
                toolTip1.SetToolTip(Lbl_Show_Status, "(จองแล้ว)")
                If dth.Rows(i)("Total_Contract") > 0 Then
                    Lbl_Show_Status.Text = "ทำสัญญาแล้ว"
                    Lbl_Show_Status.ForeColor = Color.Green
                    toolTip1.ToolTipTitle = "ลูกค้า " & vbCr & vbLf & dth.Rows(i)("CS_Name").ToString & " " & dth.Rows(i)("CS_Phone").ToString
                    toolTip1.SetToolTip(Lbl_Show_Status, "(ทำสัญญาแล้ว)")
                End If
                ' This check sits inside the bookings branch, so a closed-sale house with no
                ' bookings keeps the default black status text.
                If dth.Rows(i)("H_Status").ToString = "ปิดการขาย" Then
                    Lbl_Show_Status.ForeColor = Color.Green
                    Lbl_Show_Status.Text = dth.Rows(i)("H_Status").ToString
                End If

            End If

            ' Net income appears only for closed-sale houses and only for chk_20 holders, docked
            ' right inside the expenses label.
            If dth.Rows(i)("H_Status").ToString = "ปิดการขาย" Then
                If M_permiss.HasPermission("chk_20") Then
                    Dim Lbl_Show_total_net_income As New Label
                    Lbl_Show_total_Expenses.Controls.Add(Lbl_Show_total_net_income)
                    Lbl_Show_total_net_income.Font = New Font("Tahoma", 9, FontStyle.Regular)
                    Lbl_Show_total_net_income.ForeColor = Color.Blue
                    Lbl_Show_total_net_income.TextAlign = ContentAlignment.TopRight
                    Lbl_Show_total_net_income.BackColor = Color.Transparent
                    Lbl_Show_total_net_income.Dock = DockStyle.Right
                    Lbl_Show_total_net_income.Text = SafeToDoubleString(dth.Rows(i)("Total_net_income"), "#,##0.00")
                End If
            End If

        Next
        cn.Close()
        ' Clearing the flag here re-enables the Activated refresh only after a full pass through
        ' the house list.
        LoadErrorShown = False
    End Sub
    ''' <summary>
    ''' Click handler attached to every house button; the ID and name must be stored before Show,
    ''' because Show fires the Opening handler that reads them.
    ''' </summary>
    Sub Get_Btn_Home(ByVal sender As Object, ByVal e As EventArgs)
        Cursor.Current = Cursors.WaitCursor
        Btn_H_ID = ""
        Btn_H_ID = sender.NAME
        Btn_H_Name = ""
        Btn_H_Name = sender.TEXT

        ContextMenuStrip1.Show()
        ' The menu is moved to the pointer after it is shown rather than being shown at that
        ' point.
        ContextMenuStrip1.Location = New Point(Control.MousePosition.X, Control.MousePosition.Y)

    End Sub
    ''' <summary>
    ''' Starts with every item disabled and labelled as restricted, then enables items from the
    ''' house's current status and the user's permissions.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        Btn_Open1.Text = "1. สร้างใบเบิกวัสดุ ( " & Btn_H_Name & " )"
        Btn_Open2.Text = "2. งบประมาณต้นทุน ( " & Btn_H_Name & " )(จำกัดสิทธิ์ผู้ดูแลตัวบ้าน-ยอดจ่าย-งบประมาณ)"
        Btn_Open3_Edit_Status.Text = "3. เปลี่ยนสถานะบ้าน ( " & Btn_H_Name & " )(จำกัดสิทธิ์ผู้ดูแลตัวบ้าน-ยอดจ่าย-งบประมาณ)"
        btn_Home_inspection.Text = "5. การตรวจสอบก่อนส่งมอบบ้าน(จำกัดสิทธิ์)"
        btn_Home_inspection.Enabled = False
        Btn_Edit_Pic.Enabled = False
        Btn_Open1.Enabled = False
        Btn_Open2.Enabled = False
        Btn_Open3_Edit_Status.Enabled = False

        Cursor.Current = Cursors.WaitCursor
        ' Single quotes are doubled so the ID can sit inside the SQL string literal.
        Sql = "select H_Status from TB_Home where H_ID='" & Replace(Btn_H_ID, "'", "''") & "'"
        Dim dth As DataTable = cmd_excuteTeDataTable()
        ' If the house row is not found, every item stays disabled, including the inspection item.
        If dth.Rows.Count > 0 Then
            ' Under construction: picture editing is open to all, items 2 and 3 need chk_9, and
            ' item 1 needs chk_1.
            If dth.Rows(0)("H_Status").ToString = "ก่อสร้าง" Then
                Btn_Edit_Pic.Enabled = True
                If M_permiss.HasPermission("chk_9") Then
                    Btn_Open2.Enabled = True
                    Btn_Open3_Edit_Status.Enabled = True
                    Btn_Open2.Text = "2. งบประมาณต้นทุน ( " & Btn_H_Name & " )"
                    Btn_Open3_Edit_Status.Text = "3. เปลี่ยนสถานะบ้าน ( " & Btn_H_Name & " )"
                End If
                If M_permiss.HasPermission("chk_1") Then Btn_Open1.Enabled = True

            ElseIf dth.Rows(0)("H_Status").ToString = "สร้างเสร็จ" Then
                Btn_Open1.Enabled = False
                Btn_Open2.Enabled = False
                Btn_Open1.Text = "1. สร้างใบเบิกวัสดุ ( " & Btn_H_Name & " )(สร้างเสร็จแล้ว)"
                Btn_Open2.Text = "2. งบประมาณต้นทุน ( " & Btn_H_Name & " )(สร้างเสร็จแล้ว)"
                If M_permiss.HasPermission("chk_9") Then
                    Btn_Open3_Edit_Status.Enabled = True
                    Btn_Open3_Edit_Status.Text = "3. เปลี่ยนสถานะบ้าน ( " & Btn_H_Name & " )"
                End If
            ElseIf dth.Rows(0)("H_Status").ToString = "ปิดการขาย" Then
                Btn_Open1.Enabled = False
                Btn_Open2.Enabled = False
                Btn_Edit_Pic.Enabled = False
                Btn_Open1.Text = "1. สร้างใบเบิกวัสดุ ( " & Btn_H_Name & " )(ปิดการขาย)"
                Btn_Open2.Text = "2. งบประมาณต้นทุน ( " & Btn_H_Name & " )(ปิดการขาย)"
                If M_permiss.HasPermission("chk_9") Then
                    Btn_Open3_Edit_Status.Enabled = True
                    Btn_Open3_Edit_Status.Text = "3. เปลี่ยนสถานะบ้าน ( " & Btn_H_Name & " )"
                End If
            End If

            ' The inspection item depends only on chk_2 and the house row being found, not on the
            ' status.
            If M_permiss.HasPermission("chk_2") Then
                btn_Home_inspection.Text = "5. การตรวจสอบก่อนส่งมอบบ้าน"
                btn_Home_inspection.Enabled = True
            End If

        End If

    End Sub

#End Region
#Region "เมนู"
    ''' <summary>
    ''' Wired to Btn_Open2, the budget item, and hands off to frm_main to open the cost form.
    ''' </summary>
    Private Sub Btn_Open1_Click(sender As Object, e As EventArgs) Handles Btn_Open2.Click
        Cursor.Current = Cursors.WaitCursor
        frm_main.Open_frm_Home_cost()
    End Sub
    ''' <summary>
    ''' Wired to Btn_Open1, the material requisition item; fills the requisition bill form for the
    ''' selected house and shows it modally.
    ''' </summary>
    Private Sub Btn_Open2_Click(sender As Object, e As EventArgs) Handles Btn_Open1.Click
        '''''''''''''''''''''''''''''''''''''       กรอบเบิกวัสดุ
        Cursor.Current = Cursors.WaitCursor


        Try
            With frm_MR_Create_bill

                ' The inner join with tbl_home_budget returns no row for a house without budget
                ' lines; Rows(0) then throws and the Catch shows the no-materials warning with the
                ' exception text.
                Sql = String.Format("SELECT TOP(1) * 
                    FROM TB_Project TPJ 
                    Inner join TB_Home TH ON TPJ.PJ_ID=TH.PJ_ID 
                    inner join tbl_home_budget THS ON TH.H_ID=THS.H_ID 
                    Where TH.H_ID='" & Replace(Btn_H_ID, "'", "''") & "'")
                Dim DtW As DataTable = cmd_excuteTeDataTable()

                .Txt_Project_ID.Text = DtW.Rows(0)("PJ_ID").ToString
                .Txt_Project_Name.Text = DtW.Rows(0)("PJ_Name").ToString
                .Txt_Home_ID.Text = DtW.Rows(0)("H_ID").ToString
                .Txt_Home_Name.Text = DtW.Rows(0)("H_Name").ToString
                .DateTimePicker1_bill.Value = Today
                .Bill_AutoNumber()

                .btn_Save.Text = "บันทึกข้อมูล"
                .btn_Save.ForeColor = Color.Blue
                .combo_Status.Items.Clear()
                .combo_Status.Items.Add("รออนุมัติ")
                .combo_Status.Items.Add("อนุมัติ")
                .combo_Status.Text = "อนุมัติ"

                ' Requester choices come from users in one division and approver choices from
                ' users with one classification; both lists are then locked.
                Sql = "select (FirstName+' '+LastName) As FullName from tb_User_Account where Division='โฟร์แมน' Order by FullName"
                cmd_excuteComboBoxAndListBox(.combo_request_by)

                Sql = "select (FirstName+' '+LastName) As FullName from tb_User_Account where Classified='หัวหน้าควบคุมงาน' Order by FullName"
                cmd_excuteComboBoxAndListBox(.combo_approved_by)

                .combo_Status.Enabled = False
                .combo_request_by.Enabled = False
                .combo_approved_by.Enabled = False
                .DateTimePicker3_approved_date.Enabled = False

                ' The logged-in user is appended and selected as requester, so a locked form still
                ' records who made the request.
                .combo_request_by.Items.Add(Login_Fullname)
                .combo_request_by.Text = Login_Fullname
                ' chk_40 holders can change the status, requester, approver and approval date.
                If M_permiss.HasPermission("chk_40") Then
                    .combo_Status.Text = "อนุมัติ"
                    .combo_Status.Enabled = True
                    .combo_request_by.Enabled = True
                    .combo_approved_by.Enabled = True
                    .DateTimePicker3_approved_date.Enabled = True
                End If

                ' Totals are calculated before the dialog opens so the form starts with current
                ' figures.
                .Calcultor_Total()
                .Txt_bill_number.Enabled = True
                .ShowDialog()
            End With
        Catch ex As Exception
            msg_confirm("บ้านหลังนี้ยังไม่มีรายการวัสดุต้นทุนสำหรับก่อสร้าง !" & ex.Message, "แจ้งเตือน")
        End Try

    End Sub
    ''' <summary>
    ''' Opens the house edit form in status mode: only the construction and finished statuses are
    ''' listed, the picture group is locked, and the row's current status is written into the combo
    ''' text even if it is not one of the listed items.
    ''' </summary>
    Private Sub Btn_Open3_Edit_Status_Click(sender As Object, e As EventArgs) Handles Btn_Open3_Edit_Status.Click
        '''''''''''''''''''''''''''''''''''''      สถานะบ้าน เปลี่ยนสถานะบ้าน
        Cursor.Current = Cursors.WaitCursor

        With frm_Home_Edit_Pic
            .PictureBox1.Image = Nothing

            .Txt_H_Status.Items.Clear()
            .Txt_H_Status.Items.Add("ก่อสร้าง")
            .Txt_H_Status.Items.Add("สร้างเสร็จ")

            Sql = String.Format("SELECT H_ID,H_Name,H_Pic,H_Status FROM TB_Home Where H_ID='" & Replace(Btn_H_ID, "'", "''") & "'")
            Dim dtb As DataTable = cmd_excuteTeDataTable()

            ' Rows(0) assumes the house exists; it was found when the menu opened.
            .Txt_H_ID.Text = dtb.Rows(0)("H_ID").ToString
            .Txt_H_Name.Text = dtb.Rows(0)("H_Name").ToString
            .Txt_H_Status.Text = dtb.Rows(0)("H_Status").ToString

            .Txt_H_Status.Enabled = True
            .GroupBox2_pic.Enabled = False
            .Text = "เปลี่ยนสถานะบ้าน"

            ' Any failure to read the picture, including a null value, is ignored and leaves the
            ' picture box empty.
            Try
                Dim imageData As Byte() = DirectCast(CObj(dtb.Rows(0)("H_Pic")), Byte())
                ' The MemoryStream is not disposed here, so it stays open for as long as the
                ' displayed image uses it.
                .PictureBox1.Image = Image.FromStream(New IO.MemoryStream(imageData))
            Catch ex As Exception

            End Try
            ' Called after the fields are filled so the form can set its picture buttons from the
            ' loaded state.
            .Check_Open_Btn_Pic()
            .ShowDialog()
        End With
    End Sub
    ''' <summary>
    ''' Same form in picture mode: the status combo is locked and the picture group unlocked; the
    ''' status list is not reset, so it keeps whatever items it last held.
    ''' </summary>
    Private Sub Btn_Edit_Pic_Click(sender As Object, e As EventArgs) Handles Btn_Edit_Pic.Click
        '''''''''''''''''''''''''''''''''''''      สถานะบ้าน เปลี่ยนรูปภาพบ้าน
        Cursor.Current = Cursors.WaitCursor

        With frm_Home_Edit_Pic

            .PictureBox1.Image = Nothing
            Sql = String.Format("SELECT H_ID,H_Name,H_Pic,H_Status FROM TB_Home Where H_ID='" & Replace(Btn_H_ID, "'", "''") & "'")
            Dim dtb As DataTable = cmd_excuteTeDataTable()

            .Txt_H_ID.Text = dtb.Rows(0)("H_ID").ToString
            .Txt_H_Name.Text = dtb.Rows(0)("H_Name").ToString
            .Txt_H_Status.Text = dtb.Rows(0)("H_Status").ToString

            .Txt_H_Status.Enabled = False

            .GroupBox2_pic.Enabled = True
            .Text = "เปลี่ยนรูปภาพบ้าน"

            Try
                Dim imageData As Byte() = DirectCast(CObj(dtb.Rows(0)("H_Pic")), Byte())
                .PictureBox1.Image = Image.FromStream(New IO.MemoryStream(imageData))
            Catch ex As Exception

            End Try
            .Check_Open_Btn_Pic()
            .ShowDialog()
        End With
    End Sub
    Private Sub btn_Home_inspection_Click(sender As Object, e As EventArgs) Handles btn_Home_inspection.Click
        Cursor.Current = Cursors.WaitCursor
        With frm_Home_inspection
            ' Joins the project table so the project name can be shown with the house details.
            Sql = String.Format("select Th.* , Tpj.PJ_Name from TB_Home Th INNER JOIN TB_Project Tpj ON Th.PJ_ID=Tpj.PJ_ID Where Th.H_ID='" & Replace(Btn_H_ID, "'", "''") & "'")
            Dim DtW As DataTable = cmd_excuteTeDataTable()
            ' The form is cleared first because it may still hold the previous house's values.
            .Clear_textbox()
            .Lbl_Home_ID.Text = DtW.Rows(0)("H_ID").ToString
            .txt_HomeName.Text = DtW.Rows(0)("H_Name").ToString & "  " & DtW.Rows(0)("H_Detail").ToString
            ' The seven address parts are joined with single spaces; empty parts still add their
            ' space.
            .txt_HomeAdd.Text = DtW.Rows(0)("H_ad1").ToString & " " & DtW.Rows(0)("H_ad2").ToString & " " & DtW.Rows(0)("H_ad3").ToString & " " & DtW.Rows(0)("H_ad4").ToString & " " & DtW.Rows(0)("H_ad5").ToString & " " & DtW.Rows(0)("H_ad6").ToString & " " & DtW.Rows(0)("H_ad7").ToString
            .txt_ProjectName.Text = DtW.Rows(0)("PJ_Name").ToString
            ' The inspection list is opened through frm_main only when it is not already visible,
            ' before this dialog blocks the thread.
            If Not frm_Home_inspection_List.Visible Then
                frm_main.Open_frm_Home_inspection_List()
            End If
            .ShowDialog()
        End With

    End Sub
#End Region

End Class
