''' <summary>
''' Lists claims in a grid, filtered by a date range, a search text and optional project and home
''' names, and lets the user start or cancel a satisfaction survey for one claim. Load reads the
''' signed-in user's Division and Classified values, fills the filter combos and calls
''' Get_Data_To_GridView1. Every reload goes through that method: Activated, the two combos, the
''' search button and a cancel. Clicking a cell in the column headed "..." stores that row's CL_ID
''' and QR_ID in fields and pops up ContextMenuStrip1. Its Opening handler rereads the claim and
''' enables its two items from that state and the user's role, and the item handlers then act on the
''' stored IDs. LoadErrorShown is shared by Activated and Get_Data_To_GridView1 to stop repeated
''' reloads after an error.
''' </summary>
Public Class frm_Query_List
    ''' <summary>
    ''' Division and User_Classified are read from the user's account row in Load and checked in
    ''' ContextMenuStrip1_Opening to decide whether the cancel item is enabled.
    ''' </summary>
    Dim Division As String
    Dim User_Classified As String

    ''' <summary>
    ''' Set by DataGridView1_CellContentClick from cells 3 and 12 of the clicked row; the context
    ''' menu and both item handlers read them, so they refer to the last row whose "..." cell was
    ''' clicked.
    ''' </summary>
    Dim CL_ID As String
    Dim QR_ID As String
    ''' <summary>
    ''' Written by Activated (True before a load) and by Get_Data_To_GridView1 (False on success,
    ''' True on failure).
    ''' </summary>
    Dim LoadErrorShown As Boolean = False
    Private Sub frm_Query_List_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor

        ' Quotes in the user name are doubled so it stays one SQL string literal. Rows(0) is read
        ' without a row check, so Load needs an account row for the name shown on Frm_main.
        M_cd.Sql = "select * from tb_User_Account where Username='" & Replace(Frm_main.Lbl_Username.Text, "'", "''") & "'"
        Dim Dt_User As DataTable = M_cd.cmd_excuteTeDataTable()

        Division = Dt_User.Rows(0)("Division").ToString
        User_Classified = Dt_User.Rows(0)("Classified").ToString
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .Columns(0).Width = 40
            .Columns(1).Width = 50
        End With

        ' Loads compare these two values with T1.CL_Date through Between, which includes both ends
        ' of the range.
        DateTimePicker1.Value = GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = GetLastDayOfMonth(Today)

        M_cd.Sql = "select Distinct PJ_Name from TB_Project Order by PJ_Name ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Combo_Project_Name)
        ' The item is added after the database names and then selected; Get_Data_To_GridView1
        ' treats this text as no filter on that field.
        Combo_Project_Name.Items.Add("ทั้งหมด")
        Combo_Project_Name.Text = "ทั้งหมด"

        M_cd.Sql = "select Distinct H_Name from TB_Home Order by H_Name ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Combo_H_Name)
        Combo_H_Name.Items.Add("ทั้งหมด")
        Combo_H_Name.Text = "ทั้งหมด"


        ' On first show the Activated handler runs right after Load and, since a successful load
        ' here leaves LoadErrorShown False, calls Get_Data_To_GridView1 again.
        Get_Data_To_GridView1()
    End Sub

    Private Sub frm_Bil_Claim_List_CheckPay_Load_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Skipped while a load runs or after one failed, so closing its error box does not load
        ' again; the next load that succeeds turns it back on.
        If LoadErrorShown Then Exit Sub
        LoadErrorShown = True
        Get_Data_To_GridView1()
    End Sub

    Private Sub Combo_Project_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Project_Name.SelectedIndexChanged
        ' Only a pick made in the combo itself, which then holds focus, reloads the grid here; the
        ' "ทั้งหมด" item set during Load does not.
        If Combo_Project_Name.ContainsFocus = True Then

            ' Picking the all item restores every home name; any other project narrows the home
            ' list to homes joined to that project by PJ_ID. Either way the home combo is reset to
            ' the all item, and because that combo lacks focus its own handler does not reload,
            ' leaving the single reload below.
            If Combo_Project_Name.Text = "ทั้งหมด" Then
                M_cd.Sql = "select Distinct H_Name from TB_Home Order by H_Name ASC"
                M_cd.cmd_excuteComboBoxAndListBox(Combo_H_Name)
                Combo_H_Name.Items.Add("ทั้งหมด")
                Combo_H_Name.Text = "ทั้งหมด"
            Else
                M_cd.Sql = "select Distinct T2.H_Name from TB_Project T1 inner join TB_Home T2 ON T1.PJ_ID=T2.PJ_ID Where T1.PJ_Name='" & Replace(Combo_Project_Name.Text, "'", "''") & "' Order by T2.H_Name ASC"
                M_cd.cmd_excuteComboBoxAndListBox(Combo_H_Name)
                Combo_H_Name.Items.Add("ทั้งหมด")
                Combo_H_Name.Text = "ทั้งหมด"
            End If

            Get_Data_To_GridView1()
        End If
    End Sub
    Private Sub Combo_H_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_H_Name.SelectedIndexChanged
        ' Same focus check as the project combo, so refilling this combo from code never triggers
        ' a load.
        If Combo_H_Name.ContainsFocus = True Then
            Get_Data_To_GridView1()
        End If
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub
    ''' <summary>
    ''' Rebuilds DataGridView1 from the current filters. The two combos pick one of four queries
    ''' that differ only in added PJ_Name and H_Name conditions; the four =/&lt;&gt; pairs cover
    ''' every case, so M_cd.Sql is always set. An error from any step goes to the Catch, which shows
    ''' the message and sets LoadErrorShown.
    ''' </summary>
    Friend Sub Get_Data_To_GridView1()
        Try
            Cursor.Current = Cursors.WaitCursor
            With DataGridView1
                If Combo_Project_Name.Text = "ทั้งหมด" And Combo_H_Name.Text = "ทั้งหมด" Then
                    ' Both pickers pass through GetdateStart before being quoted into Between.
                    ' Because CS_Search is tested in the WHERE clause, claims with no matching
                    ' TB_Customer row drop out despite the left join, since a NULL never matches
                    ' LIKE. isnull turns a missing TB_Satisfaction row into an empty QR_ID, which
                    ' colours the row red below.
                    M_cd.Sql = "SELECT Format(T1.CL_Date,'dd MMM yy','TH')as CL_DateTH, T1.* , T2.* , (T3.FirstName+' '+T3.LastName)as EM_NameLast, (T4.FirstName+' '+T4.LastName)as EM_NameLast_SV, T5.PJ_Name, T6.H_Name, isnull(T7.QR_ID,'')as QR_ID, T7.QR_User, (T8.FirstName+' '+T8.LastName)as QR_Firt_L_name FROM TB_Claim T1 Left join TB_Customer T2 ON T1.Cus_ID=T2.CS_ID  Left join tb_User_Account T3 ON T1.User_EM=T3.Username Left join tb_User_Account T4 ON T1.User_SV=T4.Username Left join TB_Project T5 ON T1.PJ_ID=T5.PJ_ID Left join TB_Home T6 ON T1.Home_ID=T6.H_ID Left join TB_Satisfaction T7 ON T1.CL_ID=T7.CL_ID Left join tb_User_Account T8 ON T7.QR_User=T8.Username  Where T1.CL_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND T2.CS_Search Like '%" & Replace(Txt_Search.Text, "'", "''") & "%'  ORDER BY T1.CL_Date, T1.CL_ID ASC"
                ElseIf Combo_Project_Name.Text = "ทั้งหมด" And Combo_H_Name.Text <> "ทั้งหมด" Then
                    M_cd.Sql = "SELECT Format(T1.CL_Date,'dd MMM yy','TH')as CL_DateTH, T1.* , T2.* , (T3.FirstName+' '+T3.LastName)as EM_NameLast, (T4.FirstName+' '+T4.LastName)as EM_NameLast_SV, T5.PJ_Name, T6.H_Name, isnull(T7.QR_ID,'')as QR_ID, T7.QR_User, (T8.FirstName+' '+T8.LastName)as QR_Firt_L_name FROM TB_Claim T1 Left join TB_Customer T2 ON T1.Cus_ID=T2.CS_ID  Left join tb_User_Account T3 ON T1.User_EM=T3.Username Left join tb_User_Account T4 ON T1.User_SV=T4.Username Left join TB_Project T5 ON T1.PJ_ID=T5.PJ_ID Left join TB_Home T6 ON T1.Home_ID=T6.H_ID Left join TB_Satisfaction T7 ON T1.CL_ID=T7.CL_ID Left join tb_User_Account T8 ON T7.QR_User=T8.Username  Where T1.CL_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND T2.CS_Search Like '%" & Replace(Txt_Search.Text, "'", "''") & "%' AND T6.H_Name='" & Replace(Combo_H_Name.Text, "'", "''") & "'  ORDER BY T1.CL_Date, T1.CL_ID ASC"
                ElseIf Combo_Project_Name.Text <> "ทั้งหมด" And Combo_H_Name.Text <> "ทั้งหมด" Then
                    M_cd.Sql = "SELECT Format(T1.CL_Date,'dd MMM yy','TH')as CL_DateTH, T1.* , T2.* , (T3.FirstName+' '+T3.LastName)as EM_NameLast, (T4.FirstName+' '+T4.LastName)as EM_NameLast_SV, T5.PJ_Name, T6.H_Name, isnull(T7.QR_ID,'')as QR_ID, T7.QR_User, (T8.FirstName+' '+T8.LastName)as QR_Firt_L_name FROM TB_Claim T1 Left join TB_Customer T2 ON T1.Cus_ID=T2.CS_ID  Left join tb_User_Account T3 ON T1.User_EM=T3.Username Left join tb_User_Account T4 ON T1.User_SV=T4.Username Left join TB_Project T5 ON T1.PJ_ID=T5.PJ_ID Left join TB_Home T6 ON T1.Home_ID=T6.H_ID Left join TB_Satisfaction T7 ON T1.CL_ID=T7.CL_ID Left join tb_User_Account T8 ON T7.QR_User=T8.Username  Where T1.CL_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND T2.CS_Search Like '%" & Replace(Txt_Search.Text, "'", "''") & "%' AND T6.H_Name='" & Replace(Combo_H_Name.Text, "'", "''") & "' AND T5.PJ_Name='" & Replace(Combo_Project_Name.Text, "'", "''") & "'  ORDER BY T1.CL_Date, T1.CL_ID ASC"
                ElseIf Combo_Project_Name.Text <> "ทั้งหมด" And Combo_H_Name.Text = "ทั้งหมด" Then
                    M_cd.Sql = "SELECT Format(T1.CL_Date,'dd MMM yy','TH')as CL_DateTH, T1.* , T2.* , (T3.FirstName+' '+T3.LastName)as EM_NameLast, (T4.FirstName+' '+T4.LastName)as EM_NameLast_SV, T5.PJ_Name, T6.H_Name, isnull(T7.QR_ID,'')as QR_ID, T7.QR_User, (T8.FirstName+' '+T8.LastName)as QR_Firt_L_name FROM TB_Claim T1 Left join TB_Customer T2 ON T1.Cus_ID=T2.CS_ID  Left join tb_User_Account T3 ON T1.User_EM=T3.Username Left join tb_User_Account T4 ON T1.User_SV=T4.Username Left join TB_Project T5 ON T1.PJ_ID=T5.PJ_ID Left join TB_Home T6 ON T1.Home_ID=T6.H_ID Left join TB_Satisfaction T7 ON T1.CL_ID=T7.CL_ID Left join tb_User_Account T8 ON T7.QR_User=T8.Username  Where T1.CL_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND T2.CS_Search Like '%" & Replace(Txt_Search.Text, "'", "''") & "%' AND T5.PJ_Name='" & Replace(Combo_Project_Name.Text, "'", "''") & "'  ORDER BY T1.CL_Date, T1.CL_ID ASC"
                End If

                Dim Dt_Data As DataTable = M_cd.cmd_excuteTeDataTable()

                .Rows.Clear()
                For I As Integer = 0 To Dt_Data.Rows.Count - 1 Step 1

                    .Rows.Add()
                    .Rows(I).Height = 28

                    ' Cell 1 is a running number from 1, not a database value; cell 3 carries
                    ' CL_ID, which CellContentClick reads back.
                    .Rows(I).Cells(1).Value = I + 1
                    .Rows(I).Cells(2).Value = Dt_Data.Rows(I)("CL_DateTH").ToString
                    .Rows(I).Cells(3).Value = Dt_Data.Rows(I)("CL_ID").ToString
                    .Rows(I).Cells(4).Value = Dt_Data.Rows(I)("PJ_Name").ToString
                    .Rows(I).Cells(5).Value = Dt_Data.Rows(I)("H_Name").ToString
                    .Rows(I).Cells(6).Value = Dt_Data.Rows(I)("CS_Name").ToString
                    ' Phone and email are joined with no separator between them.
                    .Rows(I).Cells(7).Value = Dt_Data.Rows(I)("CS_Phone").ToString & Dt_Data.Rows(I)("CS_Email").ToString
                    .Rows(I).Cells(8).Value = Dt_Data.Rows(I)("CL_Remark").ToString


                    Dim Prd_Name As String = ""
                    ' One extra query per listed claim collects its product names. Each name is
                    ' followed by CR LF, so with WrapMode on, a claim with products A and B shows
                    ' them on two lines, and the text ends with a line break. A claim with no
                    ' TB_Claim_Sub rows gets an empty cell.
                    M_cd.Sql = String.Format("SELECT Prd_Name FROM TB_Claim_Sub Where CL_ID='" & Replace(Dt_Data.Rows(I)("CL_ID").ToString, "'", "''") & "' ORDER BY Prd_Name ASC")
                    Dim Dt_Data_Ck As DataTable = M_cd.cmd_excuteTeDataTable()
                    If Dt_Data_Ck.Rows.Count > 0 Then
                        For J As Integer = 0 To Dt_Data_Ck.Rows.Count - 1 Step 1
                            Prd_Name = Prd_Name & Dt_Data_Ck.Rows(J)("Prd_Name").ToString & Chr(13) & Chr(10)
                        Next
                    End If
                    .Rows(I).Cells(9).Value = Prd_Name


                    .Rows(I).Cells(10).Value = Dt_Data.Rows(I)("EM_NameLast").ToString
                    .Rows(I).Cells(11).Value = Dt_Data.Rows(I)("EM_NameLast_SV").ToString
                    ' Cell 12 holds QR_ID, empty when the claim has no satisfaction record;
                    ' CellContentClick copies it into the QR_ID field for the cancel item.
                    .Rows(I).Cells(12).Value = Dt_Data.Rows(I)("QR_ID").ToString
                    .Rows(I).Cells(13).Value = Dt_Data.Rows(I)("QR_Firt_L_name").ToString
                    ' Every column of a row with no TB_Satisfaction record gets red text, so such
                    ' claims stand out in the list.
                    If Dt_Data.Rows(I)("QR_ID").ToString = "" Then
                        'รอสอบถามความพงพอใจ
                        For H As Integer = 0 To .Columns.Count - 1 Step 1
                            .Rows(I).Cells(H).Style.ForeColor = System.Drawing.Color.Red
                        Next
                    End If


                Next
            End With
            LoadErrorShown = False
        Catch ex As Exception
            LoadErrorShown = True
            msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' Runs after both the success and the failure path, so the wait cursor set at the top is
        ' cleared either way.
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        Try
            With DataGridView1
                ' Only clicks in the column whose header text is "..." act. Cell values go into
                ' the String fields by implicit conversion; an empty cell gives Nothing, which VB
                ' compares equal to "", so no menu is shown for it. Any exception here is
                ' swallowed and nothing happens.
                If .Columns(e.ColumnIndex).HeaderText = "..." Then
                    CL_ID = .Rows(e.RowIndex).Cells(3).Value
                    QR_ID = .Rows(e.RowIndex).Cells(12).Value

                    If CL_ID <> "" Then
                        ' MousePosition is in screen coordinates, which is what
                        ' ContextMenuStrip.Show(Point) takes.
                        Dim contextMenuLocation As New Point(MousePosition.X, MousePosition.Y)
                        ContextMenuStrip1.Show(contextMenuLocation)
                    End If
                End If
            End With
        Catch ex As Exception
        End Try

    End Sub
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        Btn_Open_ad.Text = "1. สอบถามความพึงพอใจ"
        Btn_Cancle.Text = "2. ยกเลิกคะแนนความพึงพอใจ"

        ' Rereads the claim from the database rather than using grid cell 12, so the items reflect
        ' the current satisfaction state. Rows(0) needs CL_ID to still name an existing claim.
        M_cd.Sql = String.Format("SELECT T1.CL_ID,T1.Home_ID, isnull(T2.QR_ID,'')as QR_ID  FROM TB_Claim T1 Left join TB_Satisfaction T2 ON T1.CL_ID=T2.CL_ID  Where T1.CL_ID ='" & Replace(CL_ID, "'", "''") & "'")
        Dim Dt_Data As DataTable = M_cd.cmd_excuteTeDataTable()

        ' With a survey already recorded, opening a new one is blocked, and cancelling is allowed
        ' only for the listed Division value or the two listed Classified values. Without a survey
        ' only the first item is enabled. Texts are reset at the top of each opening, so a suffix
        ' from a previous row never sticks.
        If Dt_Data.Rows(0)("QR_ID").ToString <> "" Then
            Btn_Open_ad.Text = "1. สอบถามความพึงพอใจ(ออกใบสอบถามแล้ว)"
            Btn_Open_ad.Enabled = False

            If Division = "ผู้จัดการ" Or User_Classified = "หัวหน้าควบคุมงาน" Or User_Classified = "admin" Then
                Btn_Cancle.Enabled = True
                Btn_Cancle.Text = "2. ยกเลิกคะแนนความพึงพอใจ"
            Else
                Btn_Cancle.Enabled = False
                Btn_Cancle.Text = "2. ยกเลิกคะแนนความพึงพอใจ(จำกัดสิทธิ์)"
            End If
        Else
            Btn_Open_ad.Enabled = True

            Btn_Cancle.Enabled = False
            Btn_Cancle.Text = "2. ยกเลิกคะแนนความพึงพอใจ"
        End If

    End Sub

    Private Sub Btn_Open_ad_Click(sender As Object, e As EventArgs) Handles Btn_Open_ad.Click
        Cursor.Current = Cursors.WaitCursor
        With frm_Query_ad
            ' The join includes TB_Claim_Sub, so a claim with several products returns several
            ' rows; only Rows(0) is read below.
            M_cd.Sql = String.Format("SELECT T1.* , T2.* , (T3.FirstName+' '+T3.LastName)as EM_NameLast, (T4.FirstName+' '+T4.LastName)as EM_NameLast_SV, T5.PJ_Name,T6.H_Name, T6.H_ad1, T6.H_ad2, T6.H_ad3, T6.H_ad4, T6.H_ad5, T6.H_ad6, T6.H_ad7,T6.H_Post_ID, T8.*, T9.* FROM TB_Claim T1 Left join TB_Customer T2 ON T1.Cus_ID=T2.CS_ID  Left join tb_User_Account T3 ON T1.User_EM=T3.Username Left join tb_User_Account T4 ON T1.User_SV=T4.Username Left join TB_Project T5 ON T1.PJ_ID=T5.PJ_ID Left join TB_Home T6 ON T1.Home_ID=T6.H_ID  Left join TB_Claim_Sub T8 ON T1.CL_ID=T8.CL_ID Left join TB_Dealer T9 ON T1.DL_ID=T9.DL_ID Where T1.CL_ID='" & Replace(CL_ID, "'", "''") & "'")
            Dim Dt_Data As DataTable = M_cd.cmd_excuteTeDataTable()
            .DateTimePicker1.Value = Today
            ' The dialog's fields are filled before ShowDialog, and the two ID boxes are disabled
            ' so the user cannot edit them.
            .Txt_Bil_QR_ID.Enabled = False

            .Txt_Cus_ID.Enabled = False
            .Lbl_CL_ID.Text = Dt_Data.Rows(0)("CL_ID").ToString
            .Txt_Home_ID.Text = Dt_Data.Rows(0)("Home_ID").ToString
            .Txt_Home_Name.Text = Dt_Data.Rows(0)("H_Name").ToString
            ' Address parts are joined with single spaces, so empty parts leave extra spaces in
            ' the text.
            .Txt_Home_add.Text = Dt_Data.Rows(0)("H_ad1").ToString & " " & Dt_Data.Rows(0)("H_ad2").ToString & " " & Dt_Data.Rows(0)("H_ad3").ToString & " " & Dt_Data.Rows(0)("H_ad4").ToString & " " & Dt_Data.Rows(0)("H_ad5").ToString & " " & Dt_Data.Rows(0)("H_ad6").ToString & " " & Dt_Data.Rows(0)("H_ad7").ToString & " " & Dt_Data.Rows(0)("H_Post_ID").ToString
            .Txt_Cus_ID.Text = Dt_Data.Rows(0)("Cus_ID").ToString
            .Txt_Cus_Name.Text = Dt_Data.Rows(0)("CS_Name").ToString & " " & Dt_Data.Rows(0)("CS_Phone").ToString
            .Txt_Cus_add.Text = Dt_Data.Rows(0)("CS_ad1").ToString & " " & Dt_Data.Rows(0)("CS_ad2").ToString & " " & Dt_Data.Rows(0)("CS_ad3").ToString & " " & Dt_Data.Rows(0)("CS_ad4").ToString & " " & Dt_Data.Rows(0)("CS_ad5").ToString & " " & Dt_Data.Rows(0)("CS_ad6").ToString & " " & Dt_Data.Rows(0)("CS_ad7").ToString & " " & Dt_Data.Rows(0)("CS_Post_ID").ToString

            ' Detail lines come from the claim's IF_ID limited to the shop shown on Frm_main,
            ' sorted by IF_Detail and numbered from 1 in DataGridView2.
            M_cd.Sql = String.Format("SELECT * FROM TB_infrom_detail Where IF_ID='" & Replace(Dt_Data.Rows(0)("IF_ID").ToString, "'", "''") & "' AND Shop_ID='" & Replace(Frm_main.Lbl_ShopID.Text, "'", "''") & "' ORDER BY IF_Detail ASC")
            Dim Dt_Data1 As DataTable = M_cd.cmd_excuteTeDataTable()
            With .DataGridView2
                .Rows.Clear()
                For I As Integer = 0 To Dt_Data1.Rows.Count - 1 Step 1
                    .Rows.Add()
                    .Rows(I).Height = 25
                    .Rows(I).Cells(0).Value = I + 1
                    .Rows(I).Cells(1).Value = Dt_Data1.Rows(I)("IF_Detail").ToString
                Next
            End With

            ' genarate_ID_Auto runs after all fields are set, then the dialog opens modally. When
            ' it closes and this form is activated again, the Activated handler reloads the grid
            ' unless LoadErrorShown is set.
            .genarate_ID_Auto()
            .ShowDialog()
        End With
    End Sub

    Private Sub Btn_Cancle_Click(sender As Object, e As EventArgs) Handles Btn_Cancle.Click
        ' QR_ID is the value stored by the last "..." click; the menu enables this item only when
        ' the claim already has a survey.
        If confirm("คุณต้องยกเลิกคะแนนความพอใจ ( " & QR_ID & " ) ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub

        ' Nothing is deleted unless TB_Satisfaction_Query has rows for this QR_ID; with a count of
        ' 0 the handler ends with no message and the TB_Satisfaction row stays.
        M_cd.Sql = "select count (*) from TB_Satisfaction_Query Where QR_ID='" & Replace(QR_ID, "'", "''") & "'"
        Dim A_Count As Integer = M_cd.cmd_excuteScalar()
        If A_Count > 0 Then
            Try
                ' Answer rows are deleted before the TB_Satisfaction row, and each delete is
                ' checked by its affected-row count. The two deletes are separate statements, so
                ' if the second reports 0 rows the first has already been done. Any exception is
                ' swallowed without a message.
                M_cd.Sql = "delete from TB_Satisfaction_Query Where QR_ID='" & Replace(QR_ID, "'", "''") & "'"
                Dim a As Integer = M_cd.cmd_excuteNonquery
                If a <= 0 Then
                    msg_confirm("ดำเนินการลบ TB_Satisfaction_Query ไม่สำเร็จ", "แจ้งเตือน")
                    Exit Sub
                Else
                    M_cd.Sql = "delete from TB_Satisfaction Where QR_ID='" & Replace(QR_ID, "'", "''") & "'"
                    Dim a0 As Integer = M_cd.cmd_excuteNonquery
                    If a0 <= 0 Then
                        msg_confirm("ดำเนินการไม่สำเร็จ", "แจ้งเตือน")
                        Exit Sub
                    End If
                End If

                ' The grid is reloaded before the success message, so the claim already shows red
                ' when the message appears.
                Get_Data_To_GridView1()
                msg_ok("ดำเนินการ สำเร็จ", "สำเร็จ")
            Catch ex As Exception

            End Try
        End If
    End Sub
End Class
