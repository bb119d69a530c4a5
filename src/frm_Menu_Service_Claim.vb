' Shows the current user's projects as a column of buttons and, when one is clicked, that
' project's homes as image buttons with budget, expense, booking and profit labels; clicking a
' home opens a context menu that can start a repair-request form. Project_Name and Home_Name each
' put a query into the shared Sql variable, run it with cmd_excutedatatable and rebuild a
' FlowLayoutPanel from the rows. The selected project travels through Lbl_PJ_ID, which Home_Name
' reads, and the selected home travels through Btn_H_ID, which the menu item reads. HasPermission
' checks decide which money figures appear and whether the repair item is enabled.
Imports System.ComponentModel

Public Class frm_Menu_Service_Claim
    ''' <summary>
    ''' Re-entry guard for the Activated handler: set before the refresh and cleared only at the end
    ''' of Home_Name, so an activation that fires while a refresh is running does nothing, and if
    ''' Home_Name fails before its end, later activations skip the refresh.
    ''' </summary>
    Dim LoadErrorShown As Boolean = False
    Private Sub frm_Project_Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        Lbl_PJ_ID.Text = ""
        Lbl_PJ_Name.Text = ""
        Project_Name()
    End Sub
    Private Sub frm_Project_Main_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Project_Name blanks both labels, so the current selection is saved first and written
        ' back before Home_Name reloads the homes of that same project.
        If LoadErrorShown Then Exit Sub
        LoadErrorShown = True
        Dim Sel_PJ_ID As String = Lbl_PJ_ID.Text
        Dim Sel_PJ_Name As String = Lbl_PJ_Name.Text
        Project_Name()
        Lbl_PJ_ID.Text = Sel_PJ_ID
        Lbl_PJ_Name.Text = Sel_PJ_Name
        Home_Name()
    End Sub

    Private Sub Txt_Search_Project_KeyUp(sender As Object, e As KeyEventArgs) Handles Txt_Search_Project.KeyUp
        Project_Name()
    End Sub


    Private Sub Btn_Search_Project_Click(sender As Object, e As EventArgs) Handles Btn_Search_Project.Click
        ' The home panel and its title are cleared because Project_Name also blanks the selected
        ' project, so homes of an old project would otherwise stay on screen.
        Clear_Panel(FlowLayoutPanel2)
        GroupControl_Home.Text = ""
        Project_Name()
    End Sub

    ''' <summary>
    ''' Project buttons get their width from PanelControl1 when they are created, so the list is
    ''' rebuilt on resize to follow the new width.
    ''' </summary>
    Private Sub GroupControl1_SizeChanged(sender As Object, e As EventArgs) Handles GroupControl1.SizeChanged
        Project_Name()
    End Sub
    Public Sub Project_Name()
        Cursor.Current = Cursors.WaitCursor
        Lbl_PJ_ID.Text = ""
        Lbl_PJ_Name.Text = ""
        Clear_Panel(FlowLayoutPanel1)
        ' Each project row gives one button: Name carries PJ_ID so the click handler can recover
        ' the ID, and Text gets a 1-based prefix, so the second row of the result shows as "2. "
        ' followed by its name.
        Sql = M_home_sale.GetProjectSummarySQL(Login_username, Txt_Search_Project.Text)
        Dim DT_Proj = cmd_excutedatatable()
        For i = 0 To DT_Proj.Rows.Count - 1
            Dim Bq_name As New Button
            Bq_name.Name = DT_Proj.Rows(i)("PJ_ID").ToString
            Bq_name.Text = (i + 1) & ". " & DT_Proj.Rows(i)("PJ_Name").ToString
            Bq_name.Height = 50
            Bq_name.Width = PanelControl1.Width - 10
            Bq_name.Font = New Font("LilyUPC", 24, FontStyle.Bold)
            Bq_name.ForeColor = Color.Blue
            Bq_name.TextAlign = ContentAlignment.MiddleLeft
            FlowLayoutPanel1.Controls.Add(Bq_name)
            Bq_name.Cursor = Cursors.Hand
            AddHandler Bq_name.Click, AddressOf Get_Btn_Project

            ' A transparent label docked right inside the button, 140 wide, holds the budget label
            ' at the top and the paid label at the bottom; it stays empty when the user lacks
            ' chk_8.
            Dim LLv_Pj As New Label
            Bq_name.Controls.Add(LLv_Pj)
            LLv_Pj.BackColor = Color.Transparent
            LLv_Pj.Dock = DockStyle.Right
            LLv_Pj.Width = 140
            If HasPermission("chk_8") = True Then
                Dim Lbl_budget As New Label
                LLv_Pj.Controls.Add(Lbl_budget)
                Lbl_budget.Text = "งบ " & SafeToDoubleString(DT_Proj.Rows(i)("Construction_budget"), "#,##0.00")
                Lbl_budget.Font = New Font("Tahoma", 10, FontStyle.Regular)
                Lbl_budget.ForeColor = Color.DarkRed
                Lbl_budget.TextAlign = ContentAlignment.MiddleRight
                Lbl_budget.BackColor = Color.Transparent
                Lbl_budget.Dock = DockStyle.Top

                Dim Lbl_0_sale As New Label
                LLv_Pj.Controls.Add(Lbl_0_sale)
                Lbl_0_sale.Text = "จ่าย " & SafeToDoubleString(DT_Proj.Rows(i)("Total_net_expenses"), "#,##0.00")
                Lbl_0_sale.Font = New Font("Tahoma", 10, FontStyle.Regular)
                Lbl_0_sale.ForeColor = Color.Red
                Lbl_0_sale.TextAlign = ContentAlignment.MiddleRight
                Lbl_0_sale.BackColor = Color.Transparent
                Lbl_0_sale.Dock = DockStyle.Bottom
            End If



        Next
        ' The connection is closed here, after the rows have been read, and it is closed again at
        ' the end of Home_Name.
        Cn.Close()
        Cursor.Current = Cursors.Default
    End Sub
    Dim Btn_Project_ID As String
    Dim Btn_Project_Name As String
    Public Sub Get_Btn_Project(sender As Object, e As EventArgs)
        Cursor.Current = Cursors.WaitCursor
        ' sender is late-bound, so NAME and TEXT resolve to the button's Name (the PJ_ID) and
        ' Text; the stored name therefore keeps the numbered prefix added in Project_Name.
        Btn_Project_ID = sender.NAME
        Lbl_PJ_ID.Text = sender.NAME
        Btn_Project_Name = sender.TEXT
        Lbl_PJ_Name.Text = sender.TEXT
        GroupControl_Home.Text = " ( " & Btn_Project_Name & " )"
        ' Loads the homes of the project just chosen, using the Lbl_PJ_ID value set above.
        Home_Name()
    End Sub

    Private Sub RadioButton1_Left_Ligth_Click(sender As Object, e As EventArgs) Handles RadioButton1_Left_Ligth.Click
        ' These handlers only refresh when the radio button ends up checked; Home_Name reads the
        ' radio state to choose the flow direction.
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

    Friend Sub Home_Name()
        ' If neither of the first two radio buttons is checked, homes are laid out bottom-up.
        If RadioButton1_Left_Ligth.Checked = True Then
            FlowLayoutPanel2.FlowDirection = System.Windows.Forms.FlowDirection.LeftToRight
        ElseIf RadioButton2_Top_Dow.Checked = True Then
            FlowLayoutPanel2.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Else
            FlowLayoutPanel2.FlowDirection = System.Windows.Forms.FlowDirection.BottomUp
        End If
        Clear_Panel(FlowLayoutPanel2)
        ' The query is filtered by the project ID held in Lbl_PJ_ID, so the label must be set
        ' before this call; the two empty strings are passed as the remaining arguments.
        Sql = M_home_sale.GetHomeSummarySQL(Login_username, Lbl_PJ_ID.Text, "", "")
        Dim DT_Home = cmd_excutedatatable()
        Dim Preview As Image = My.Resources.Pic_Home
        For i = 0 To DT_Home.Rows.Count - 1
            Dim Bq_name As New Button
            Bq_name.Name = DT_Home.Rows(i)("H_ID").ToString
            Bq_name.Text = (i + 1) & ". " & DT_Home.Rows(i)("H_Name").ToString
            Bq_name.Height = 180
            Bq_name.Width = 200

            ' Stored pictures are decoded from the byte array; the default picture is used when
            ' the field is null, holds zero bytes, or cannot be read as an image, so a bad picture
            ' does not stop the loop.
            If IsDBNull(DT_Home.Rows(i)("H_Pic")) = False AndAlso DT_Home.Rows(i)("H_Pic") IsNot Nothing Then
                Try
                    Dim byte_array = CType(DT_Home.Rows(i)("H_Pic"), Byte())
                    If byte_array.Length > 0 Then
                        ' Using disposes the decoded image when the block ends, after ResizeImage
                        ' has been called on it.
                        Using img As Image = Image.FromStream(New IO.MemoryStream(byte_array))
                            Bq_name.Image = ResizeImage(img, 150, 100)
                        End Using
                    Else
                        Bq_name.Image = ResizeImage(Preview, 150, 100)
                    End If
                Catch ex As Exception
                    Bq_name.Image = ResizeImage(Preview, 150, 100)
                End Try
            Else
                Bq_name.Image = ResizeImage(Preview, 150, 100)
            End If


            Bq_name.BackgroundImageLayout = ImageLayout.Stretch

            Bq_name.Font = New Font("LilyUPC", 18, FontStyle.Bold)
            Bq_name.ForeColor = Color.Blue
            Bq_name.TextAlign = ContentAlignment.BottomCenter
            FlowLayoutPanel2.Controls.Add(Bq_name)
            Bq_name.Cursor = Cursors.Hand
            AddHandler Bq_name.Click, AddressOf Get_Btn_Home

            ' The paid label is always added so the layout is the same for every home, but its
            ' text is filled only with chk_9 and a total above zero; for example, 0 leaves it
            ' blank.
            Dim Lbl_0_sale As New Label
            Bq_name.Controls.Add(Lbl_0_sale)
            If HasPermission("chk_9") = True Then
                Dim Net_Ex As Double = DT_Home.Rows(i)("Total_net_expenses")
                If Net_Ex > 0 Then
                    Lbl_0_sale.Text = "จ่าย " & SafeToDoubleString(Net_Ex, "#,##0.00")
                End If
            End If
            Lbl_0_sale.Font = New Font("Tahoma", 9, FontStyle.Regular)
            Lbl_0_sale.ForeColor = Color.Red
            Lbl_0_sale.TextAlign = ContentAlignment.TopLeft
            Lbl_0_sale.BackColor = Color.Transparent
            Lbl_0_sale.Dock = DockStyle.Top

            Dim Lbl_0_st As New Label
            Bq_name.Controls.Add(Lbl_0_st)
            If HasPermission("chk_9") = True Then
                Lbl_0_st.Text = "งบ " & SafeToDoubleString(DT_Home.Rows(i)("Construction_budget"), "#,##0.00")
            End If
            Lbl_0_st.Font = New Font("Tahoma", 9, FontStyle.Regular)
            Lbl_0_st.ForeColor = Color.DarkRed
            Lbl_0_st.TextAlign = ContentAlignment.MiddleLeft
            Lbl_0_st.BackColor = Color.Transparent
            Lbl_0_st.Dock = DockStyle.Top

            ' The status label sits inside the budget label, docked right. Its text starts as
            ' H_Status, a booking count above zero replaces it with the booked text in red, a
            ' contract count above zero then overrides that in green, and a closing status finally
            ' puts H_Status back in green.
            Dim Lbl_1 As New Label
            Lbl_0_st.Controls.Add(Lbl_1)
            Lbl_1.Font = New Font("Tahoma", 10, FontStyle.Regular)
            Lbl_1.TextAlign = ContentAlignment.MiddleRight
            Lbl_1.BackColor = Color.Transparent
            Lbl_1.Dock = DockStyle.Right
            Lbl_1.Text = DT_Home.Rows(i)("H_Status").ToString
            Lbl_1.ForeColor = Color.Black
            If DT_Home.Rows(i)("Total_bookings") > 0 Then
                Lbl_1.Text = "จองแล้ว"
                Lbl_1.ForeColor = Color.Red

                Dim info As New ToolTip
                ' The ToolTip is kept in the label's Tag, and its title shows the customer name
                ' and phone from the same row.
                Lbl_1.Tag = info
                info.ToolTipTitle = "ลูกค้า " & vbNewLine & DT_Home.Rows(i)("CS_Name").ToString & " " & DT_Home.Rows(i)("CS_Phone").ToString
                info.UseFading = True
                info.UseAnimation = True
                info.IsBalloon = True
                info.ShowAlways = True
                info.AutoPopDelay = 5000
                info.InitialDelay = 500
                info.ReshowDelay = 200
                info.BackColor = Color.White
                info.ForeColor = Color.Blue
                info.SetToolTip(Lbl_1, "(จองแล้ว)")
                If DT_Home.Rows(i)("Total_Contract") > 0 Then
                    Lbl_1.Text = "ทำสัญญาแล้ว"
                    Lbl_1.ForeColor = Color.Green
                    info.ToolTipTitle = "ลูกค้า " & vbNewLine & DT_Home.Rows(i)("CS_Name").ToString & " " & DT_Home.Rows(i)("CS_Phone").ToString
                    info.SetToolTip(Lbl_1, "(ทำสัญญาแล้ว)")
                End If
                If DT_Home.Rows(i)("H_Status").ToString = "ปิดการขาย" Then
                    Lbl_1.ForeColor = Color.Green
                    Lbl_1.Text = DT_Home.Rows(i)("H_Status").ToString
                End If

            End If
            ' เช็คเงื่อนไขการแสดงกำไร/ขาดทุน
            If DT_Home.Rows(i)("H_Status").ToString = "ปิดการขาย" Then
                If HasPermission("chk_20") = True Then
                    'และ เช็คเงื่อนไข user จะต้องได้รับอนุญาต
                    Dim Lbl_2 As New Label
                    Lbl_0_sale.Controls.Add(Lbl_2)
                    Lbl_2.Font = New Font("Tahoma", 9, FontStyle.Regular)
                    Lbl_2.ForeColor = Color.Blue
                    Lbl_2.TextAlign = ContentAlignment.TopRight
                    Lbl_2.BackColor = Color.Transparent
                    Lbl_2.Dock = DockStyle.Right
                    Lbl_2.Text = SafeToDoubleString(DT_Home.Rows(i)("Total_net_income"), "#,##0.00")
                End If
            End If

        Next
        Cn.Close()
        ' Clears the re-entry guard so the next activation refreshes again.
        LoadErrorShown = False
    End Sub
    Dim Btn_H_ID As String
    Dim Btn_H_Name As String

    Public Sub Get_Btn_Home(sender As Object, e As EventArgs)
        Cursor.Current = Cursors.WaitCursor
        ' The home's ID and numbered text come from the clicked button in the same way as for
        ' projects; the repair menu item later reads Btn_H_ID.
        Btn_H_ID = ""
        Btn_H_ID = sender.NAME
        Btn_H_Name = ""
        Btn_H_Name = sender.TEXT
        ContextMenuStrip1.Show()
        ' The menu is shown first and then moved to the current mouse position.
        ContextMenuStrip1.Location = New Point(MousePosition.X, MousePosition.Y)
    End Sub
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' The several assignments collapse to one outcome: the item ends disabled with the
        ' limited-rights text unless HasPermission("chk_22") enables it and restores the plain
        ' text.
        Btn_Create_infrom.Text = "1. สร้างใบแจ้งซ่อม"
        Cursor.Current = Cursors.WaitCursor
        Btn_Create_infrom.Text = "1. สร้างใบแจ้งซ่อม (บ้านยังไม่ผ่านการซื้อขาย)"
        Btn_Create_infrom.Enabled = False
        Btn_Create_infrom.Enabled = False
        Btn_Create_infrom.Text = "1. สร้างใบแจ้งซ่อม (จำกัดสิทธ์)"
        If HasPermission("chk_22") = True Then
            Btn_Create_infrom.Enabled = True
            Btn_Create_infrom.Text = "1. สร้างใบแจ้งซ่อม"
        End If
    End Sub

    Private Sub Btn_Create_infrom_Click(sender As Object, e As EventArgs) Handles Btn_Create_infrom.Click
        ' Looks up the chosen home with its project and any reservation and customer; the outer
        ' joins keep a home that has no booking, with its customer fields left null. Single quotes
        ' in the ID are doubled before it is placed in the SQL text.
        Sql = String.Format("
        SELECT  
            pj.PJ_ID, pj.PJ_Name, h.H_ID, h.H_Name, h.H_Detail, 
            h.H_ad1, h.H_ad2, h.H_ad3, h.H_ad4, h.H_ad5, h.H_ad6, 
            h.H_ad7, h.H_Post_ID, h.H_Status, 
            h.H_Price_Sale, h.H_Foman, ISNULL(re.Re_ID, N'') AS Re_ID, cus.CS_Name, 
            cus.CS_ad1, cus.CS_ad2, cus.CS_ad3, cus.CS_ad4, cus.CS_ad5, cus.CS_ad6, cus.CS_ad7, 
            cus.CS_Post_ID, cus.CS_Phone, re.Cus_ID, re.Re_Price 
        FROM TB_Home AS h 
        INNER JOIN TB_Project AS pj ON h.PJ_ID = pj.PJ_ID 
        LEFT OUTER JOIN dbo.TB_Reservation AS re ON h.H_ID = re.Home_ID 
        LEFT OUTER JOIN dbo.TB_Customer AS cus ON re.Cus_ID = cus.CS_ID 
        Where h.H_ID='" & Replace(Btn_H_ID, "'", "''") & "'")
        ' Only the first row is used; if the home has more than one reservation row, the others
        ' are ignored.
        Dim DT As DataTable = cmd_excuteTeDataTable()
        With frm_Bil_infrom_ad
            .DateTimePicker1.Value = Today
            .Txt_Bil_IF_ID.Enabled = True
            .Txt_PJ_ID.Text = DT.Rows(0)("PJ_ID").ToString
            .Txt_Project_Name.Text = DT.Rows(0)("PJ_Name").ToString

            .Txt_Home_ID.Text = DT.Rows(0)("H_ID").ToString
            .Txt_Home_Name.Text = DT.Rows(0)("H_Name").ToString
            .Txt_Home_add.Text = DT.Rows(0)("H_ad1").ToString & " " & DT.Rows(0)("H_ad2").ToString & " " & DT.Rows(0)("H_ad3").ToString & " " & DT.Rows(0)("H_ad4").ToString & " " & DT.Rows(0)("H_ad5").ToString & " " & DT.Rows(0)("H_ad6").ToString & " " & DT.Rows(0)("H_ad7").ToString & " " & DT.Rows(0)("H_Post_ID").ToString

            ' For a home with no reservation these fields are null, and ToString turns them into
            ' empty text.
            .Txt_Cus_ID.Text = DT.Rows(0)("Cus_ID").ToString
            .Txt_Cus_Name.Text = DT.Rows(0)("CS_Name").ToString
            .Txt_Cus_add.Text = DT.Rows(0)("CS_ad1").ToString & " " & DT.Rows(0)("CS_ad2").ToString & " " & DT.Rows(0)("CS_ad3").ToString & " " & DT.Rows(0)("CS_ad4").ToString & " " & DT.Rows(0)("CS_ad5").ToString & " " & DT.Rows(0)("CS_ad6").ToString & " " & DT.Rows(0)("CS_ad7").ToString & " " & DT.Rows(0)("CS_Post_ID").ToString

            ' The form's own routine is called before the employee list is loaded.
            Call .genarate_ID_Auto()

            'ผู้เพิ่มข้อมูล ชื่อ
            Sql = "select CONCAT_WS(' ', FirstName, LastName) AS FullName from tb_User_Account Order by FullName ASC"
            Call cmd_excuteComboBoxAndListBox(.Combo_EM_Name)
            .Combo_EM_Name.Text = Frm_main.Lbl_User_Ful_Name.Text
            .Lbl_User_EM.Text = Frm_main.Lbl_Username.Text
            ' Only the listed Division values or the listed Classified value may pick another
            ' employee; everyone else is fixed to the logged-in user's name set just above.
            If Division = "กรรมการบริหาร" OrElse Division = "ผู้ช่วยกรรมการบริหาร" OrElse Division = "ผู้จัดการ" OrElse Classified = "หัวหน้าควบคุมงาน" Then
                .Combo_EM_Name.Enabled = True
            Else
                .Combo_EM_Name.Enabled = False
            End If
            With .DataGridView1
                ' After Clear the row count is 0, so R is 0: the single new row gets height 30 and
                ' the value 1 in cell 2, and cell 3 is blank.
                .Rows.Clear()
                Dim R As Integer = .Rows.Count
                .Rows.Add()
                .Rows(R).Height = 30
                .Rows(R).Cells(2).Value = R + 1
                .Rows(R).Cells(3).Value = ""
            End With
            .btn_Save.Text = "บันทึกข้อมูล"
            .btn_Save.ForeColor = Color.Blue
            ' Opened as a modal dialog, so this handler waits until the repair form closes.
            .ShowDialog()
        End With
    End Sub
End Class
