' Lets the user find an employee by name or phone, optionally narrowed to one category, and pass
' the chosen employee to another form. Get_Data_To_GridView1 fills the grid on every activation,
' on Enter in the search box, on the search button and on a category picked by the user.
' skipNextActivated is set only when that query fails, and it lets exactly one activation pass
' without querying again. A click in the select column reads the employee ID from column 2, then
' uses this form's caption text to decide which target form receives the data, and finally closes
' this form.
Imports System.Security.Cryptography
Imports DevExpress.XtraEditors

Public Class frm_em_select
    ''' <summary>
    ''' Set in Get_Data_To_GridView1's error handler and cleared by the next Activated event. A
    ''' failed query therefore runs again only on a later activation, not on the reactivation right
    ''' after its error notice.
    ''' </summary>
    Private skipNextActivated As Boolean = False
    ''' <summary>
    ''' Styles the grid before Get_combo fills the category list. Get_combo runs here, before the
    ''' combo can hold focus, so its list changes never start a query through SelectedIndexChanged.
    ''' </summary>
    Private Sub frm_em_select_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        Me.Icon = My.Resources.Resources.Home_icon

        With DataGridView1
            .Font = New System.Drawing.Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.False
            .Columns(0).Width = 50
        End With
        Get_combo()
    End Sub
    ''' <summary>
    ''' Discards every typed character. The combo text can then only come from a list pick, which
    ''' keeps it equal to a real category name or to the no-filter entry.
    ''' </summary>
    Private Sub Combo_Division_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Combo_Division.KeyPress
        e.Handled = True
    End Sub

    ''' <summary>
    ''' The distinct category names come back sorted, and the no-filter entry is appended after
    ''' them, so it is always the last item. Calling this again would add a second copy of that
    ''' entry.
    ''' </summary>
    Private Sub Get_combo()
        M_cd.Sql = "select Distinct category_name from TB_Emproyee_Category Order by category_name ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Combo_Division)
        Combo_Division.Items.Add("ทั้งหมด")
        ' The no-filter entry is shown only when nothing is selected yet. Get_Data_To_GridView1
        ' treats that text as "no category condition".
        If Combo_Division.Text = "" Then Combo_Division.Text = "ทั้งหมด"
    End Sub
    ''' <summary>
    ''' This runs on every activation, not just the first, so the grid is rebuilt whenever the form
    ''' regains focus, except for the one activation that follows a load error message.
    ''' </summary>
    Private Sub frm_interested_in_Home_List_ALL_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If skipNextActivated Then
            skipNextActivated = False
            Exit Sub
        End If
        Get_Data_To_GridView1()
    End Sub
    Private Sub Combo_Project_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Division.SelectedIndexChanged
        ' Only a pick made in the combo itself, which then holds focus, starts a query. Filling
        ' the list during Load does not.
        If Combo_Division.ContainsFocus Then
            Get_Data_To_GridView1()
        End If

    End Sub
    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        ' Enter runs the search, and Handled stops the Enter key from reaching the text box.
        If e.KeyChar = CChar(ChrW(Keys.Enter)) Then
            e.Handled = True
            Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub

    ''' <summary>
    ''' Friend, so other forms in the project can refresh this list. Each call replaces all grid
    ''' rows with the result of one parameterised query.
    ''' </summary>
    Friend Sub Get_Data_To_GridView1()
        Try
            Cursor.Current = Cursors.WaitCursor
            With DataGridView1
                ' The search text always becomes the @key parameter. When it is empty, the LIKE
                ' pattern reduces to '%%', which matches every row whose name or phone is not
                ' NULL.
                Dim key As String = M_gn.CleanTextinput(Txt_Search.Text)

                ' รวมเงื่อนไขทั้งหมดก่อน
                Dim filters As New List(Of String)

                ' เงื่อนไข key
                filters.Add("(em.Em_Name LIKE '%' + @key + '%' OR em.Em_Phone LIKE '%' + @key + '%')")

                ' เงื่อนไขหมวด
                Dim useCategory As Boolean = False
                ' A blank combo or the no-filter entry adds no category condition. Any other text
                ' adds an exact match on category_name, and the @category_name parameter is bound
                ' only in that case.
                If Combo_Division.Text.Trim() <> "" AndAlso Combo_Division.Text <> "ทั้งหมด" Then
                    filters.Add("cat.category_name= @category_name")
                    useCategory = True
                End If

                ' รวม where
                Dim whereFilter As String = String.Join(" AND ", filters)
                ' The INNER JOIN leaves out any employee whose category_id has no row in
                ' TB_Emproyee_Category. Such employees never appear here, whatever the filters
                ' are.
                M_cd.Sql = $"SELECT em.* , cat.category_name 
                from TB_Emproyee em 
                INNER JOIN TB_Emproyee_Category cat ON em.category_id=cat.category_id 
                WHERE {whereFilter};"

                M_cd.connect()
                Dim cmdSearch As SqlClient.SqlCommand
                ' An empty Swicht_ConnectionString_Control setting selects Cn, and any other value
                ' selects Cn2. The same switch is repeated before every command this form builds
                ' by hand.
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    cmdSearch = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
                Else
                    cmdSearch = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
                End If
                cmdSearch.Parameters.AddWithValue("key", key)
                If useCategory Then
                    cmdSearch.Parameters.AddWithValue("category_name", Combo_Division.Text)
                End If

                Dim Tb As New DataTable
                Using da As New SqlClient.SqlDataAdapter(cmdSearch)
                    da.Fill(Tb)
                End Using
                ' The grid is cleared only after the query succeeds. If Fill throws, the previous
                ' rows stay visible.
                .Rows.Clear()
                If Tb.Rows.Count > 0 Then
                    For i = 0 To Tb.Rows.Count - 1
                        .Rows.Add()
                        .Rows(i).Height = 28
                        ' Column 0 holds a running number starting at 1, not a database value.
                        ' Column 2 holds Em_ID, which DataGridView1_CellClick reads back to
                        ' identify the pick.
                        .Rows(i).Cells(0).Value = i + 1
                        .Rows(i).Cells(1).Value = Tb.Rows(i)("category_name").ToString
                        .Rows(i).Cells(2).Value = Tb.Rows(i)("Em_ID").ToString
                        .Rows(i).Cells(3).Value = Tb.Rows(i)("Em_Name").ToString
                        ' The seven address parts are joined with single spaces, including empty
                        ' parts. For example, parts "12", "", "Road" and four empty parts become
                        ' "12  Road" followed by four trailing spaces.
                        .Rows(i).Cells(4).Value = Tb.Rows(i)("Em_ad1").ToString & " " & Tb.Rows(i)("Em_ad2").ToString & " " & Tb.Rows(i)("Em_ad3").ToString & " " & Tb.Rows(i)("Em_ad4").ToString & " " & Tb.Rows(i)("Em_ad5").ToString & " " & Tb.Rows(i)("Em_ad6").ToString & " " & Tb.Rows(i)("Em_ad7").ToString
                        .Rows(i).Cells(5).Value = Tb.Rows(i)("Em_Phone").ToString & " " & Tb.Rows(i)("Em_Email").ToString
                        .Rows(i).Cells(6).Value = Tb.Rows(i)("Em_Remark").ToString
                    Next
                End If

            End With
        Catch ex As Exception
            ' The flag is raised before the notice is shown, so the Activated event that follows
            ' the notice skips the reload.
            skipNextActivated = True
            M_cd.msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' Placed after Try so the cursor is reset on both the success path and the error path.
        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Clicks on the header row or the row-header column give an index of -1 and are ignored.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex >= 0 Then
            If e.ColumnIndex >= 0 Then
                With DataGridView1
                    Dim RowCount As Integer = .Rows.Count
                    ' Only the column whose header text matches this caption acts on a click.
                    ' Clicks on other cells do nothing.
                    If .Columns(e.ColumnIndex).HeaderText = "เลือก" Then
                        Dim Em_id As String = CStr(.Rows(e.RowIndex).Cells(2).Value)

                        ' The caption of this form chooses the target form and which fields are
                        ' copied. A caption matching no branch still reaches Me.Close without
                        ' copying anything.
                        If Me.Text = "เลือกรายชื่อพนักงาน/ให้คะแนน" Then
                            With My.Forms.frm_Emproyee_ad_score
                                M_cd.Sql = "select em.*, us.user_id,cat.category_name from TB_Emproyee em 
                                LEFT JOIN tb_User_Account us ON em.Em_ID=us.EM_ID
                                LEFT JOIN TB_Emproyee_Category cat ON em.category_id=cat.category_id
                                where em.EM_id = '" & Em_id.Replace("'", "''") & "'"
                                Dim Tb As DataTable = M_cd.cmd_excuteTeDataTable()
                                If Tb.Rows.Count > 0 Then
                                    ' The LEFT JOIN yields a NULL user_id when the employee has no
                                    ' linked login account. ToString turns that into "", so the
                                    ' pick is refused and this form stays open.
                                    If String.IsNullOrEmpty(Tb.Rows(0)("user_id").ToString) Then
                                        M_cd.msg_confirm("รายชื่อนี้ยังไม่มีการสร้างยูเชอร์สำหรับล็อกอินเข้าระบบ ไม่สามารถให้คะแนนได้ !", "แจ้งเตือน")
                                        Exit Sub
                                    End If
                                    ' The target form gets a fresh ID first, then the employee
                                    ' fields, then reloads its own grid through Get_datagridview.
                                    ' If the query returns no row, none of this happens, yet this
                                    ' form still closes.
                                    .genarate_ID_Auto()
                                    .Lbl_Em_id.Text = Tb.Rows(0)("Em_id").ToString
                                    .lbl_user_id.Text = Tb.Rows(0)("user_id").ToString
                                    .txt_Name_Last.Text = Tb.Rows(0)("Em_name").ToString
                                    .txt_category.Text = Tb.Rows(0)("category_name").ToString
                                    .Txt_add.Text = Tb.Rows(0)("Em_ad1").ToString & " " & Tb.Rows(0)("Em_ad2").ToString & " " & Tb.Rows(0)("Em_ad3").ToString & " " & Tb.Rows(0)("Em_ad4").ToString & " " & Tb.Rows(0)("Em_ad5").ToString & " " & Tb.Rows(0)("Em_ad6").ToString & " " & Tb.Rows(0)("Em_ad7").ToString
                                    .Txt_Phone.Text = Tb.Rows(0)("Em_phone").ToString
                                    .Get_datagridview()
                                End If

                            End With
                        ElseIf Me.Text = "เลือกรายชื่อพนักงาน/เริ่มเงินเดือนพนักงาน" Then
                            With My.Forms.frm_em_salary_start
                                M_cd.Sql = "SELECT em.*, cat.category_name FROM TB_Emproyee em
                                INNER JOIN TB_Emproyee_Category cat ON em.category_id=cat.category_id 
                                where em.EM_id = '" & Em_id.Replace("'", "''") & "'"
                                Dim Tb As DataTable = M_cd.cmd_excuteTeDataTable()
                                .Lbl_Em_id.Text = Tb.Rows(0)("Em_id").ToString
                                .txt_Name_Last.Text = Tb.Rows(0)("Em_name").ToString
                                .Txt_Division.Text = Tb.Rows(0)("category_name").ToString
                                .Txt_Phone.Text = Tb.Rows(0)("Em_Phone").ToString
                                .Txt_add.Text = Tb.Rows(0)("Em_ad1").ToString & " " & Tb.Rows(0)("Em_ad2").ToString & " " & Tb.Rows(0)("Em_ad3").ToString & " " & Tb.Rows(0)("Em_ad4").ToString & " " & Tb.Rows(0)("Em_ad5").ToString & " " & Tb.Rows(0)("Em_ad6").ToString & " " & Tb.Rows(0)("Em_ad7").ToString
                                .Txt_Phone.Text = Tb.Rows(0)("Em_phone").ToString
                                .Reset_gridview()
                            End With

                        ElseIf Me.Text = "เลือกรายชื่อพนักงาน/ออกใบสลิปเงินเดือน" Then
                            ' Copies the same fields as the salary-start branch, and also the bank
                            ' book details and the employee photo.
                            With My.Forms.frm_em_salary_slip_ad
                                M_cd.Sql = "SELECT em.*, cat.category_name FROM TB_Emproyee em
                                INNER JOIN TB_Emproyee_Category cat ON em.category_id=cat.category_id 
                                where em.EM_id = '" & Em_id.Replace("'", "''") & "'"
                                Dim Tb As DataTable = M_cd.cmd_excuteTeDataTable()
                                .Lbl_Em_id.Text = Tb.Rows(0)("Em_id").ToString
                                .txt_Name_Last.Text = Tb.Rows(0)("Em_name").ToString
                                .Txt_Division.Text = Tb.Rows(0)("category_name").ToString
                                .Txt_Phone.Text = Tb.Rows(0)("Em_Phone").ToString
                                .Txt_add.Text = Tb.Rows(0)("Em_ad1").ToString & " " & Tb.Rows(0)("Em_ad2").ToString & " " & Tb.Rows(0)("Em_ad3").ToString & " " & Tb.Rows(0)("Em_ad4").ToString & " " & Tb.Rows(0)("Em_ad5").ToString & " " & Tb.Rows(0)("Em_ad6").ToString & " " & Tb.Rows(0)("Em_ad7").ToString
                                .Txt_Phone.Text = Tb.Rows(0)("Em_phone").ToString
                                .Txt_Em_Book_number.Text = Tb.Rows(0)("Em_BookNumber").ToString & " " & Tb.Rows(0)("Em_BookName").ToString & " " & Tb.Rows(0)("Em_BankName").ToString
                                ' The picture is cleared first so an earlier employee's photo
                                ' never stays on screen. Any failure while loading the new one
                                ' leaves it blank without stopping the selection, for example when
                                ' no TB_Emproyee_pic row exists or the bytes are not an image.
                                .PictureBox1.Image = Nothing
                                Try

                                    M_cd.Sql = String.Format("select * from TB_Emproyee_pic Where Em_ID='" & Em_id.Replace("'", "''") & "'")
                                    Dim Tb_pic = M_cd.cmd_excuteTeDataTable
                                    Dim mByteName() As Byte = CType(Tb_pic.Rows(0)("Em_Pic"), Byte())
                                    Dim mstreamName As New System.IO.MemoryStream(mByteName)
                                    .PictureBox1.Image = Image.FromStream(mstreamName)
                                Catch ex As Exception

                                End Try

                                .Reset_gridview()
                            End With
                        ElseIf Me.Text = "เลือกรายชื่อเพื่อบันทึกไปยังแผนผังองค์กร" Then
                            ' Assigns the position text held in lbl_Name_Click, a label on this
                            ' form, to the picked employee. First every employee currently holding
                            ' that text is cleared, then the picked employee gets it, so
                            ' afterwards only that employee holds it.
                            With My.Forms.frm_Organization
                                M_cd.connect()
                                M_cd.Sql = "Update TB_Emproyee set Em_Organiz=@Em_Organiz Where Em_Organiz=@Old_Organiz"

                                If My.Settings.Swicht_ConnectionString_Control = "" Then
                                    M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
                                Else
                                    M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
                                End If

                                M_cd.cmd.Parameters.Clear()
                                M_cd.cmd.Parameters.AddWithValue("Em_Organiz", "") 'ล้างค่าของชื่อที่ซ้ำ (คนเดียว)
                                M_cd.cmd.Parameters.AddWithValue("Old_Organiz", lbl_Name_Click.Text)
                                M_cd.cmd.ExecuteNonQuery()

                                ' กำหนดค่า Parameterส่วนมากของชื่อลงใน name ที่ส่ง
                                M_cd.Sql = "Update TB_Emproyee set Em_Organiz=@Em_Organiz Where EM_id=@EM_id"
                                ' Builds a new command on the same connection switch, so the
                                ' clearing parameters from the first update do not carry over.
                                If My.Settings.Swicht_ConnectionString_Control = "" Then
                                    M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
                                Else
                                    M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
                                End If

                                M_cd.cmd.Parameters.Clear()
                                M_cd.cmd.Parameters.AddWithValue("EM_id", Em_id)
                                M_cd.cmd.Parameters.AddWithValue("Em_Organiz", lbl_Name_Click.Text)
                                Dim rowsAffected = M_cd.cmd.ExecuteNonQuery()

                                ' Zero rows means no employee has this Em_ID. The notice is shown
                                ' and Exit Sub keeps this form open, and the target form is not
                                ' refreshed.
                                If rowsAffected = 0 Then
                                    M_cd.msg_confirm("อัพเดทรายชื่อ ไม่สำเร็จ !", "แจ้งเตือน")
                                    Exit Sub
                                End If
                                .Get_data()
                            End With
                        ElseIf Me.Text = "เลือกรายชื่อพนักงาน/เชื่อมต่อกับยูเชอร์สำหรับล็อกอิน" Then
                            With My.Forms.frm_user_create
                                ' The employee name is copied into both the employee-name box and
                                ' the first-name box of the user form.
                                M_cd.Sql = "select * from TB_Emproyee where EM_id = '" & Em_id.Replace("'", "''") & "'"
                                Dim Tb As DataTable = M_cd.cmd_excuteTeDataTable()
                                .lbl_em_id.Text = Tb.Rows(0)("Em_id").ToString
                                .txt_Emproyee_Name.Text = Tb.Rows(0)("Em_name").ToString
                                .txt_first_name.Text = Tb.Rows(0)("Em_name").ToString
                            End With
                        End If

                        ' Reached after every branch that does not exit early, including captions
                        ' that matched no branch. The early exits are the missing-login refusal
                        ' and the failed organisation update.
                        Me.Close()
                    End If
                End With
            End If
        End If
    End Sub
End Class
