''' <summary>
''' Keeps the signed-in user's shop and account fields, and a map of their rights, as module-wide
''' state. LoadUserPermissions fills both from the database and has to run before any check, because
''' Permissions starts empty and an empty map denies everything. HasPermission reads the map by key.
''' The pipe factory helpers turn an action name into a numeric code, check the key "chk_" plus that
''' code, and use the result to enable menu items or to warn the user.
''' </summary>
Module M_permiss
    Public Show_ShopID As String
    Public Show_ShopName As String
    Public Login_userid As String
    Public Login_username As String
    Public Login_Fullname As String
    Public Supervisor_name As String
    Public Division As String
    Public Classified As String
    Public Admin As String
    Public Manage As String
    Public Permissions As New Dictionary(Of String, Boolean)

    ''' <summary>
    ''' Fills the module fields from the shop/user row, then rebuilds Permissions for that user.
    ''' Errors are only shown in a message box and never raised to the caller, which gets False
    ''' when no row matched or an error was shown.
    ''' </summary>
    Function LoadUserPermissions(shopID As String, username As String) As Boolean
        Try
            '' โหลดบัญชีผู้ใช้งาน
            Sql = String.Format("SELECT 
                Tus.Shop_ID,Ts.Shop_Name , Tus.user_id, Tus.Username, 
                (Tus.FirstName+' '+Tus.LastName)as Fullname,
                Tus.Supervisor_name , Tus.Division, Tus.Classified, 
                Tus.admin, Tus.manage
                FROM dbo.tb_Shop AS Ts 
                INNER JOIN dbo.tb_User_Account AS Tus ON Ts.Shop_ID = Tus.Shop_ID 
                WHERE Ts.Shop_ID = '" & If(shopID, "").Replace("'", "''") & "' AND Tus.Username = '" & If(username, "").Replace("'", "''") & "'")
            ' Both queries are put into Sql before cmd_excuteTeDataTable is called; quotes in the
            ' inputs are doubled, and Nothing becomes an empty string.
            Dim dt_User As DataTable = cmd_excuteTeDataTable()

            ' Only a matched row overwrites the fields; when none matches they keep an earlier
            ' user's values, while Permissions is emptied below.
            If dt_User.Rows.Count > 0 Then
                Dim rowUser = dt_User.Rows(0)
                Show_ShopID = rowUser("Shop_ID").ToString()
                Show_ShopName = rowUser("Shop_Name").ToString()
                Login_userid = rowUser("user_id").ToString()
                Login_username = rowUser("Username").ToString()
                Login_Fullname = rowUser("Fullname").ToString()
                Supervisor_name = rowUser("Supervisor_name").ToString()
                Division = rowUser("Division").ToString()
                Classified = rowUser("Classified").ToString()
                Admin = rowUser("Admin").ToString()
                Manage = rowUser("Manage").ToString()
            End If

            If dt_User.Rows.Count = 0 Then
                Permissions.Clear()
                Return False
            End If
            Dim userId = dt_User.Rows(0)("user_id").ToString()
            ' โหลดสิทธิ์การใช้งาน
            Sql = String.Format("select 
                user_id,
                permiss_code,
                permiss_value 
                from tb_User_Permission_access 
                WHERE user_id = '" & userId.Replace("'", "''") & "'")
            Dim dt As DataTable = cmd_excuteTeDataTable()

            ' Permissions is cleared here once the permission query returns, or in the Catch when
            ' either query throws, so no earlier rights stay in place.
            Permissions.Clear()
            For Each row As DataRow In dt.Rows
                ' Each row becomes one entry: permiss_code 122 with permiss_value " True " gives
                ' Permissions("chk_122") = True. A code that appears twice keeps the value from
                ' its last row.
                Dim key As String = "chk_" & row("permiss_code").ToString()
                Dim value As String = row("permiss_value").ToString().Trim()
                ' Only "1", or "true" in any letter case, counts as granted; "0", "yes" or an
                ' empty value give False.
                Permissions(key) = (value = "1" OrElse value.ToLower() = "true")
            Next
            Return True
        Catch ex As Exception
            Permissions.Clear()
            MessageBox.Show("เกิดข้อผิดพลาด: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
    End Function

    ' สถาณะการทำงานแต่ละหน้า
    Function HasPermission(permissionKey As String) As Boolean
        ' Keys are compared trimmed and lower-cased by scanning every entry, so " CHK_122" finds
        ' "chk_122"; a key not in the map gives False.
        permissionKey = permissionKey.Trim().ToLower()
        For Each key In Permissions.Keys
            If key.Trim().ToLower() = permissionKey Then
                Return Permissions(key)
            End If
        Next
        Return False
    End Function

    ' PipeFactory: สิทธิ์ตามรหัสที่ M_check_pipe_table บันทึกไว้ (permiss_detail -> permiss_code)
    Private ReadOnly PipePermissCodes As New Dictionary(Of String, Integer)(StringComparer.OrdinalIgnoreCase) From {
        {"pipe_factory_edit", 122}, {"pipe_factory_delete", 123}, {"pipe_phase2_post_iv", 135},
        {"pipe_phase2_cancel_iv", 136}, {"pipe_phase2_post_receipt", 137}, {"pipe_phase2_cancel_document", 138}}

    Private Function HasPipePermission(permissDetail As String) As Boolean
        ' A name missing from PipePermissCodes is denied without a lookup; "pipe_factory_delete"
        ' becomes a check of "chk_123".
        Return PipePermissCodes.ContainsKey(permissDetail) AndAlso HasPermission("chk_" & PipePermissCodes(permissDetail))
    End Function

    Sub ApplyPipeFactoryEditPermission(editItem As ToolStripItem, caption As String)
        ' The caption is set whether or not the item ends up enabled.
        editItem.Text = caption
        editItem.Enabled = HasPipePermission("pipe_factory_edit")
    End Sub

    Sub ApplyPipeFactoryEditDeletePermission(editItem As ToolStripItem, deleteItem As ToolStripItem)
        editItem.Enabled = HasPipePermission("pipe_factory_edit")
        deleteItem.Enabled = HasPipePermission("pipe_factory_delete")
    End Sub

    ' คืน False และแจ้งเตือนเมื่อผู้ใช้ไม่มีสิทธิ์ทำรายการนั้น
    Function RequirePipePhase2Permission(permissDetail As String, actionName As String) As Boolean
        ' The caller can stop the action on False, because the warning has already been shown by
        ' then.
        If HasPipePermission(permissDetail) Then Return True
        MessageBox.Show("ไม่มีสิทธิ์ : " & actionName, "แจ้งเตือน", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Return False
    End Function
End Module
