''' <summary>
''' A Windows form that lists user accounts joined to their shop and filters them by first name. It
''' opens the shared frm_User_Account_Ad dialog in add or edit mode, and deletes the selected
''' account. Every query is passed through the shared sql variable before calling
''' cmd_excuteTeDataTable, cmd_excuteScalar or cmd_excuteNonquery, so each query string must be
''' assigned just before its call. Deletion either removes the account for good or, when other
''' tables still refer to the user in created_by or updated_by, only changes its Status. The
''' username and Firstname fields hold the last row read from the list and are shared by the click,
''' edit and delete handlers.
''' </summary>
Public Class frm_User_Account
    ''' <summary>
    ''' Filled from list column 2 and used as the lookup key for the edit and delete queries.
    ''' </summary>
    Dim username As String
    ''' <summary>
    ''' Despite its name, this holds list column 1, which is FirstName and LastName joined by a
    ''' space, so it holds the full name.
    ''' </summary>
    Dim Firstname As String

    Private Sub frm_User_Account_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Icon = My.Resources.Home_icon
        ' The wait cursor covers the first database load of the list.
        Cursor.Current = Cursors.WaitCursor
        Call Reset_Listview_UserAccount()
    End Sub
    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            ' Marking the key as handled stops Enter from reaching the textbox after the search
            ' has run.
            e.Handled = True
            Reset_Listview_UserAccount()
        End If
    End Sub
    Friend Sub Reset_Listview_UserAccount()
        ' The search text has its quotes doubled by SqlText and is matched anywhere inside
        ' FirstName. Because of the INNER JOIN, accounts whose Shop_ID has no row in tbl_shop are
        ' never listed. The password column is selected but is not shown.
        sql = "select Shop_Name,FirstName,LastName,username,password,Status,Remark from tbl_account INNER JOIN tbl_shop ON tbl_account.Shop_ID = tbl_shop.Shop_ID Where FirstName Like '%" & SqlText(txt_Search.Text) & "%'"
        Dim dt As DataTable = cmd_excuteTeDataTable()
        Listview1.Items.Clear()
        For i = 0 To dt.Rows.Count - 1
            ' Eight slots are allocated but only indexes 0 to 5 are filled, giving six ListView
            ' columns.
            Dim str(7) As String
            ' The list was just cleared, so the running count gives a 1-based row number.
            str(0) = Listview1.Items.Count + 1
            str(1) = dt.Rows(i).Item("FirstName").ToString & " " & dt.Rows(i).Item("LastName").ToString
            str(2) = dt.Rows(i).Item("username").ToString
            ' Each password is shown as eight asterisks whatever its real length.
            str(3) = New String("*"c, 8)
            str(4) = dt.Rows(i).Item("Status").ToString
            str(5) = dt.Rows(i).Item("Remark").ToString
            Dim lsv As New ListViewItem(str)
            Listview1.Items.Add(lsv)
        Next
        ' Rows are coloured in pairs. With an odd count the last row is left out, for example with
        ' 5 rows i takes 0 and 2, colouring rows 0 to 3 and leaving row 4 at its default colour.
        For i As Integer = 0 To Listview1.Items.Count - 2 Step 2
            Listview1.Items(i).BackColor = Color.White
            Listview1.Items(i + 1).BackColor = Color.LightYellow
        Next
    End Sub

    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles CheckButton1.Click
        PlaySoundEffect_Click()
        ' The dialog is opened in add mode with the username box enabled, and ShowDialog blocks
        ' until it closes.
        With frm_User_Account_Ad
            .txt_Username.Enabled = True
            .btn_Save.Text = "บันทึกข้อมูล"
            .btn_Save.ForeColor = Color.Blue
            .ShowDialog()
        End With
    End Sub

    Private Sub Listview_UserAccount_Click(sender As Object, e As EventArgs) Handles Listview1.Click
        ' The clicked row is cached only when something is selected, and it is read through
        ' FocusedItem.
        If Listview1.SelectedItems.Count > 0 Then 'ตรวจสอบว่าได้เลือกจาก listview ไหม
            Dim index As Integer
            index = Listview1.FocusedItem.Index
            Firstname = Listview1.Items(index).SubItems(1).Text
            username = Listview1.Items(index).SubItems(2).Text
        End If
    End Sub
    Private Sub btn_edit_Click(sender As Object, e As EventArgs) Handles btn_edit.Click
        GetData_totexbox()
    End Sub
    Private Sub Listview1_DoubleClick(sender As Object, e As EventArgs) Handles Listview1.DoubleClick
        GetData_totexbox()
    End Sub
    ''' <summary>
    ''' Reloads the focused account from the database by username rather than trusting the list
    ''' text, then opens the dialog in edit mode.
    ''' </summary>
    Private Sub GetData_totexbox()
        If Listview1.FocusedItem Is Nothing Then
            msg_confirm("กรุณาเลือกรายการ !", "แจ้งเตือน")
            Exit Sub
        End If
        Dim index As Integer
        index = Listview1.FocusedItem.Index
        Firstname = Listview1.Items(index).SubItems(1).Text
        username = Listview1.Items(index).SubItems(2).Text
        Try
            ' If the username no longer exists, Rows(0) throws and the Catch below shows the
            ' exception text.
            sql = "select * from tbl_account INNER JOIN tbl_shop ON tbl_account.Shop_ID = tbl_shop.Shop_ID where username='" & SqlText(username) & "'"
            Dim dt As DataTable = cmd_excuteTeDataTable()
            With frm_User_Account_Ad
                .user_id = dt.Rows(0).Item("user_id").ToString
                .txt_Username.Text = dt.Rows(0).Item("username").ToString
                .txt_password.Text = dt.Rows(0).Item("password").ToString
                .txt_first_name.Text = dt.Rows(0).Item("Firstname").ToString
                .txt_Last_name.Text = dt.Rows(0).Item("Lastname").ToString
                .Txt_Status.Text = dt.Rows(0).Item("Status").ToString
                .txt_Remark.Text = dt.Rows(0).Item("Remark").ToString
                ' The username is locked in edit mode because this form finds the account by that
                ' value.
                .txt_Username.Enabled = False
                .btn_Save.Text = "แก้ใขข้อมูล"
                .btn_Save.ForeColor = Color.Red
                .ShowDialog()
            End With
        Catch ex As Exception
            msg_error("กรุณาเลือก รายการ !" & ex.Message, "ผิดพลาด")
        End Try
    End Sub
    Private Sub btn_Edit_User_Acount_Click(sender As Object, e As EventArgs) Handles btn_Edit_User_Acount.Click
        PlaySoundEffect_Click()
        GetData_totexbox()
    End Sub

    Private Sub btn_Delete_User_Account_Click(sender As Object, e As EventArgs) Handles btn_Delete_User_Account.Click
        Call Delete()
    End Sub
    Private Sub btn_delete_Click(sender As Object, e As EventArgs) Handles btn_delete.Click
        Call Delete()
    End Sub
    ''' <summary>
    ''' The checks run in this order: the admin name is protected, the row is fetched again, the
    ''' logged-in user is blocked, the user confirms, then usage decides between deactivating and a
    ''' real delete.
    ''' </summary>
    Private Sub Delete()
        PlaySoundEffect_Click()
        If Listview1.SelectedItems.Count > 0 Then
            Dim index As Integer
            index = Listview1.FocusedItem.Index
            Firstname = Listview1.Items(index).SubItems(1).Text
            username = Listview1.Items(index).SubItems(2).Text
            Listview1.Focus()
            If username = "admin" Then
                msg_confirm("username " & username & "ไม่สามารถลบได้ !", "แจ้งเตือน")
            Else
                ' The account is fetched again because it may have changed or been removed since
                ' the list was loaded.
                Dim accountInfo As DataRow = GetSelectedAccountInfo(username)

                If accountInfo Is Nothing Then
                    msg_confirm("ไม่พบข้อมูลผู้ใช้งานที่เลือก กรุณาโหลดรายการใหม่", "แจ้งเตือน")
                    Call Reset_Listview_UserAccount()
                    Exit Sub
                End If

                Dim userId As Integer = 0
                ' If user_id does not parse, userId stays 0, and that skips the logged-in-user
                ' check below.
                Integer.TryParse(accountInfo("user_id").ToString(), userId)

                ' A blank Login_userid also skips this check, so deletion goes on.
                If userId > 0 AndAlso
                    Login_userid.Trim <> "" AndAlso
                    userId.ToString = Login_userid.Trim Then
                    msg_confirm("ไม่สามารถลบหรือหยุดใช้งานผู้ใช้ที่กำลังล็อกอินอยู่ได้", "แจ้งเตือน")
                    Exit Sub
                End If

                If confirm("คุณต้องการลบข้อมูล username   " & username & vbNewLine & vbNewLine & " ชื่อ  " & Firstname & "    ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                    Exit Sub
                End If

                Dim usageMessage As String = ""
                ' Any created_by or updated_by reference found elsewhere turns the delete into a
                ' Status update.
                Dim hasBusinessUsage As Boolean = IsAccountUsedInBusinessData(accountInfo, usageMessage)

                If hasBusinessUsage Then
                    ' Zero affected rows means the account was not updated, so nothing is reported
                    ' as done.
                    If DeactivateUserAccount(username) = 0 Then
                        msg_error("ไม่สามารถหยุดใช้งานผู้ใช้นี้ได้ !", "ผิดพลาด")
                        Exit Sub
                    End If

                    msg_ok("ผู้ใช้นี้มีประวัติการใช้งานในระบบ จึงไม่ลบข้อมูลจริง" & vbNewLine &
                        "ระบบเปลี่ยนสถานะเป็น หยุดใช้งาน แล้ว" & vbNewLine &
                        usageMessage, "สำเร็จ")
                    Call Reset_Listview_UserAccount()
                    Exit Sub
                End If

                ' Permission rows are deleted first, then the account, in one transaction. @n
                ' takes @@ROWCOUNT from the account delete only. If that is 0, the rollback also
                ' undoes the permission delete. Any error sets @n to 0, and SELECT @n returns the
                ' result as the scalar.
                sql = "
                    DECLARE @n INT
                    SET @n = 0
                    BEGIN TRY
                        BEGIN TRAN
                        DELETE FROM tbl_account_permiss_access WHERE user_id = " & userId.ToString & "
                        delete from tbl_account where user_id = " & userId.ToString & "
                        SET @n = @@ROWCOUNT
                        IF @n = 0 ROLLBACK TRAN ELSE COMMIT TRAN
                    END TRY
                    BEGIN CATCH
                        SET @n = 0
                        IF @@TRANCOUNT > 0 ROLLBACK TRAN
                    END CATCH
                    SELECT @n
                "
                Dim deletedCount As Integer = 0
                ' A result that does not parse leaves deletedCount at 0, which is reported as a
                ' failure.
                Integer.TryParse(cmd_excuteScalar().ToString(), deletedCount)
                If deletedCount = 0 Then
                    msg_error("ไม่สามารถลบข้อมูลได้ !", "ผิดพลาด")
                Else
                    PlaySoundEffect_Delete()
                    msg_ok("ลบข้อมูล User Accout สำเร็จ", "สำเร็จ")
                    Call Reset_Listview_UserAccount()
                    Exit Sub
                End If
            End If
        Else
            msg_confirm("กรุณาเลือกรายการ !", "แจ้งเตือน")
        End If
    End Sub

    ''' <summary>
    ''' Returns the first row for the username, or Nothing when no row is found. ISNULL makes
    ''' missing names come back as empty text, so the later full-name join never mixes in NULL.
    ''' </summary>
    Private Function GetSelectedAccountInfo(selectedUsername As String) As DataRow
        sql = "
            SELECT TOP 1
                user_id,
                username,
                ISNULL(FirstName, N'') AS FirstName,
                ISNULL(LastName, N'') AS LastName,
                ISNULL(Status, N'') AS Status
            FROM tbl_account
            WHERE username = N'" & SqlText(selectedUsername) & "'
        "
        Dim dt As DataTable = cmd_excuteTeDataTable()
        If dt.Rows.Count = 0 Then
            Return Nothing
        End If

        Return dt.Rows(0)
    End Function

    Private Function IsAccountUsedInBusinessData(accountInfo As DataRow, ByRef usageMessage As String) As Boolean
        Dim userId As Integer = 0
        Integer.TryParse(accountInfo("user_id").ToString(), userId)
        Dim selectedUsername As String = accountInfo("username").ToString()
        ' If both names are empty, fullName is "" and only the username is searched.
        Dim fullName As String = (accountInfo("FirstName").ToString() & " " & accountInfo("LastName").ToString()).Trim()
        Dim usageList As New List(Of String)
        Dim createdByUsage As List(Of String) = FindCreatedByUsage(selectedUsername, fullName)

        For Each usage As String In createdByUsage
            usageList.Add(usage)
            ' At most 5 findings go into the message. FindCreatedByUsage has already queried every
            ' matching column, so this limit only shortens the text.
            If usageList.Count >= 5 Then
                Exit For
            End If
        Next

        If usageList.Count = 0 Then
            usageMessage = ""
            Return False
        End If

        usageMessage = "ข้อมูลที่พบ: " & String.Join(", ", usageList.ToArray())
        Return True
    End Function

    ''' <summary>
    ''' Counts, per created_by or updated_by column in every table except tbl_account, the rows
    ''' whose value equals the username or the full name. It returns one "table.column=count" entry
    ''' for each column with at least one match.
    ''' </summary>
    Private Function FindCreatedByUsage(selectedUsername As String, fullName As String) As List(Of String)
        Dim usageList As New List(Of String)
        Dim userValues As New List(Of String)

        If selectedUsername.Trim() <> "" Then
            userValues.Add("N'" & SqlText(selectedUsername.Trim()) & "'")
        End If

        ' The full name is skipped when it equals the username ignoring case, so the same value is
        ' not listed twice in the IN list.
        If fullName.Trim() <> "" AndAlso fullName.Trim().ToLower() <> selectedUsername.Trim().ToLower() Then
            userValues.Add("N'" & SqlText(fullName.Trim()) & "'")
        End If

        If userValues.Count = 0 Then
            Return usageList
        End If

        sql = "
            SELECT TABLE_SCHEMA, TABLE_NAME, COLUMN_NAME
            FROM INFORMATION_SCHEMA.COLUMNS
            WHERE COLUMN_NAME IN (N'created_by', N'updated_by')
              AND TABLE_NAME <> N'tbl_account'
            ORDER BY TABLE_NAME, COLUMN_NAME
        "

        ' The schema rows are read fully before sql is reused inside the loop.
        Dim dt As DataTable = cmd_excuteTeDataTable()

        For Each dr As DataRow In dt.Rows
            Dim tableSchema As String = dr("TABLE_SCHEMA").ToString()
            Dim tableName As String = dr("TABLE_NAME").ToString()
            Dim columnName As String = dr("COLUMN_NAME").ToString()

            sql = "
                SELECT COUNT(*)
                FROM " & QuoteSqlName(tableSchema) & "." & QuoteSqlName(tableName) & "
                WHERE CONVERT(NVARCHAR(250), " & QuoteSqlName(columnName) & ") IN (" & String.Join(",", userValues.ToArray()) & ")
            "

            Dim useCount As Integer = 0
            Integer.TryParse(cmd_excuteScalar().ToString(), useCount)

            If useCount > 0 Then
                ' With "#,##0", a count of 1234 appears as "1,234".
                usageList.Add(tableName & "." & columnName & "=" & useCount.ToString("#,##0"))
            End If
        Next

        Return usageList
    End Function

    Private Function DeactivateUserAccount(selectedUsername As String) As Integer
        sql = "
            UPDATE tbl_account
            SET Status = N'หยุดใช้งาน'
            WHERE username = N'" & SqlText(selectedUsername) & "'
        "
        ' Returns the number of affected rows; the caller treats 0 as failure.
        Return cmd_excuteNonquery()
    End Function

    Private Function SqlText(value As String) As String
        If value Is Nothing Then
            Return ""
        End If

        ' Doubling single quotes keeps the value inside its SQL literal, so "a'b" becomes "a''b".
        ' Nothing becomes empty text.
        Return value.Replace("'", "''")
    End Function

    Private Function QuoteSqlName(name As String) As String
        ' Wraps an identifier in brackets and doubles any closing bracket, so "a]b" becomes
        ' "[a]]b]" and Nothing becomes "[]".
        Return "[" & (If(name, "")).Replace("]", "]]") & "]"
    End Function
End Class
