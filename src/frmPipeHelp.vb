''' <summary>
''' Shows help topics from the tbl_pipe_help table. LoadHelpList queries the active rows, filtered
''' by the search box when it has text, and fills ListBox_help with HelpListItem objects that each
''' carry their topic's full text. Selecting an entry makes ShowSelectedHelp copy that item's
''' category, title and content into the labels and the text box, so no second query runs per topic.
''' Loading the form, the refresh button and typing in the search box all lead back to LoadHelpList.
''' </summary>
Public Class frmPipeHelp

    ' =========================
    ' โหลดฟอร์ม
    ' =========================
    Private Sub frmPipeHelp_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Icon = My.Resources.Home_icon

        lbl_search.Text = "รายชื่อฟอร์มใช้งาน / ค้นหาคู่มือ"
        btn_refresh.Text = "โหลด"
        lbl_title.Text = "คู่มือการใช้งาน"
        lbl_category.Text = "รายชื่อฟอร์มใช้งาน"

        txt_content.DetectUrls = True
        ' DetectUrls is turned on before any content is shown so that links in the help text raise
        ' LinkClicked.
        LoadHelpList()

    End Sub

    ' =========================
    ' ค้นหา
    ' =========================
    Private Sub txt_search_TextChanged(sender As Object, e As EventArgs) Handles txt_search.TextChanged
        ' Each keystroke passes the reload to M_gn.StartDelayedAction under one fixed key with
        ' 500, rather than querying directly.
        M_gn.StartDelayedAction("frmPipeHelp_txt_search", 500, Sub()
                                                                   LoadHelpList()
                                                               End Sub)

    End Sub

    ' =========================
    ' เลือกหัวข้อ
    ' =========================
    Private Sub ListBox_help_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox_help.SelectedIndexChanged
        ShowSelectedHelp()
    End Sub

    ' =========================
    ' ปุ่มโหลดซ้ำ
    ' =========================
    Private Sub btn_refresh_Click(sender As Object, e As EventArgs) Handles btn_refresh.Click
        LoadHelpList()
    End Sub

    ' =========================
    ' โหลดรายการคู่มือ
    ' =========================
    Private Sub LoadHelpList()

        Try

            ' Single quotes in the keyword are doubled because it is spliced into the SQL text, so
            ' it's becomes it''s.
            Dim keyword As String = EscapeSql(txt_search.Text.Trim())
            Dim sqlSearch As String = ""

            ' An empty keyword adds no filter, so every active topic is listed. Otherwise a topic
            ' matches if the keyword occurs in its category, title or content.
            If keyword <> "" Then
                sqlSearch = " AND (" &
                            "help_category LIKE N'%" & keyword & "%' " &
                            " OR help_title LIKE N'%" & keyword & "%' " &
                            " OR help_content LIKE N'%" & keyword & "%'" &
                            ")"
            End If

            ' ISNULL turns null text into empty strings, and a null is_active counts as active.
            ' Rows are ordered by category, then help_sort (null counts as 0), then title.
            M_cd.Sql = "
                SELECT
                    help_id,
                    ISNULL(help_category, N'') AS help_category,
                    ISNULL(help_title, N'') AS help_title,
                    ISNULL(help_content, N'') AS help_content,
                    ISNULL(help_sort, 0) AS help_sort
                FROM tbl_pipe_help
                WHERE ISNULL(is_active, 1) = 1
                " & sqlSearch & "
                ORDER BY help_category, help_sort, help_title
            "
            Dim dt As System.Data.DataTable = CType(M_cd.cmd_excuteTeDataTable(), System.Data.DataTable)

            ' The list is cleared before refilling so that repeated loads do not duplicate
            ' entries.
            ListBox_help.Items.Clear()

            For Each row As DataRow In dt.Rows

                Dim item As New frmPipeHelp.HelpListItem With {
                    .HelpID = CInt(row("help_id")),
                    .Category = row("help_category").ToString(),
                    .Title = row("help_title").ToString(),
                    .Content = row("help_content").ToString()
                }

                ListBox_help.Items.Add(item)

            Next

            If ListBox_help.Items.Count > 0 Then
                ' Setting the index raises SelectedIndexChanged, which shows the first topic. With
                ' no rows, the panel is reset here by hand.
                ListBox_help.SelectedIndex = 0
            Else
                lbl_title.Text = "ไม่พบหัวข้อคู่มือ"
                lbl_category.Text = "รายชื่อฟอร์มใช้งาน"
                txt_content.Text = ""
            End If

        Catch ex As Exception
            M_cd.msg_error("โหลดข้อมูลคู่มือผิดพลาด: " & ex.Message, "ผิดพลาด")
        End Try

    End Sub

    ' =========================
    ' แสดงรายละเอียดที่เลือก
    ' =========================
    Private Sub ShowSelectedHelp()

        Dim item As frmPipeHelp.HelpListItem = TryCast(ListBox_help.SelectedItem, frmPipeHelp.HelpListItem)

        ' TryCast gives Nothing when no item is selected, for example after Items.Clear, and the
        ' display is then blanked.
        If item Is Nothing Then
            lbl_title.Text = ""
            lbl_category.Text = ""
            txt_content.Text = ""
            Exit Sub
        End If

        lbl_title.Text = item.Title
        lbl_category.Text = item.Category
        txt_content.Text = item.Content

    End Sub

    ' =========================
    ' คลิกลิ้ง
    ' =========================
    Private Sub txt_content_LinkClicked(sender As Object, e As LinkClickedEventArgs) Handles txt_content.LinkClicked

        Try
            ' Any failure is reported through M_cd.msg_error instead of being thrown.
            Process.Start(e.LinkText)
        Catch ex As Exception
            M_cd.msg_error("Open link error: " & ex.Message, "ผิดพลาด")
        End Try

    End Sub

    ' =========================
    ' กันอักขระพิเศษ
    ' =========================
    Private Function EscapeSql(ByVal value As String) As String
        If value Is Nothing Then Return ""
        Return value.Replace("'", "''")
    End Function

    ' =========================
    ' โมเดลข้อมูลรายการคู่มือ
    ' =========================
    Private Class HelpListItem

        Public Property HelpID As Integer
        Public Property Category As String
        Public Property Title As String
        Public Property Content As String

        ''' <summary>
        ''' The ListBox shows each item through ToString, so only the title appears in the list.
        ''' </summary>
        Public Overrides Function ToString() As String
            Return Title
        End Function

    End Class
End Class
