''' <summary>
''' A chat form where the signed-in user picks another user and exchanges messages with them. On
''' load it stores the current username and fills FlowLayoutPanel1 with one button per matching
''' account; the search box refreshes that list. Clicking a button puts the partner's username and
''' full name into two labels, then getdata_message draws the conversation in
''' FlowLayoutPanel2_message as date separators and rounded bubbles. btnSend inserts a row from
''' user_sender to lbl_chatWithUser.Text and then redraws, so a partner must be chosen before
''' sending.
''' </summary>
Public Class frm_target_Chat
    ''' <summary>
    ''' Trimmed username captured once at load; it keeps the sender out of the search list and is
    ''' the sender on insert, while getdata_message rereads the label instead.
    ''' </summary>
    Dim user_sender As String

    Private Sub frm_target_Chat_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        ' Must be set before get_user runs, because the search condition uses it.
        user_sender = Frm_main.Lbl_Username.Text.Trim
        get_user()
    End Sub

    Private Sub SearchControl1_KeyUp(sender As Object, e As KeyEventArgs) Handles SearchControl1.KeyUp
        M_gn.StartDelayedAction("frm_target_Chat_SearchControl1", 1500, Sub()
                                                                            get_user()
                                                                        End Sub)
    End Sub

    Private Sub SearchControl1_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles SearchControl1.ButtonClick
        ' The button reruns the search at once, while key-up goes through the delayed helper under
        ' its own key.
        get_user()
    End Sub
    Private Sub get_user()
        Cursor.Current = Cursors.WaitCursor
        ' Quotes are doubled because the keyword is spliced into SQL text, so O'Neil becomes
        ' O''Neil; an empty keyword gives LIKE '%%', which matches every non-null name.
        Dim keyword As String = M_gn.CleanTextinput(SearchControl1.Text).Replace("'", "''")

        ' A row whose FirstName and LastName are both NULL fails both LIKE tests and is never
        ' listed.
        Dim condition As String = "(FirstName LIKE '%" & keyword & "%' OR LastName LIKE '%" & keyword & "%') AND Username<>'" & user_sender.Replace("'", "''") & "'"

        ' Cleared before the query, so old buttons are gone even when nothing matches.
        FlowLayoutPanel1.Controls.Clear()
        M_cd.Sql = String.Format("SELECT TOP(200)
                            Username, 
                            CONCAT_WS(' ', FirstName, LastName) AS FullName
                            from tb_User_Account WHERE {0}", condition)
        Dim dt As DataTable = CType(M_cd.cmd_excutedatatable(), DataTable)

        For i As Integer = 0 To dt.Rows.Count - 1
            Dim btn As New Button
            ' The button's Name carries the username and its Text the full name;
            ' select_user_receiver reads both back from the clicked button.
            btn.Name = dt(i)("Username").ToString
            btn.Text = dt(i)("FullName").ToString
            btn.Height = 40
            ' Width is fixed when the button is built, so it does not follow later resizes of
            ' PanelControl1.
            btn.Width = PanelControl1.Width - 20
            btn.Font = New Font("LilyUPC", 20, FontStyle.Bold)
            btn.ForeColor = Color.Blue
            btn.TextAlign = ContentAlignment.MiddleLeft

            FlowLayoutPanel1.Controls.Add(btn)
            btn.Cursor = Cursors.Hand
            AddHandler btn.Click, AddressOf select_user_receiver
        Next

        M_cd.Cn.Close()
        Cursor.Current = Cursors.Default
    End Sub
    Sub select_user_receiver(sender As Object, e As EventArgs)
        Cursor.Current = Cursors.WaitCursor
        ' Late-bound NAME and TEXT work on whichever control raised Click; lbl_chatWithUser then
        ' serves as the receiver for both loading and sending.
        lbl_chatWithUser.Text = sender.NAME
        lblChatWith.Text = sender.TEXT

        getdata_message()
    End Sub

    Private Sub getdata_message()
        Dim username1 As String = Frm_main.Lbl_Username.Text.Trim ' คนที่ใช้งานระบบ
        Dim username2 As String = lbl_chatWithUser.Text.Trim ' คนที่ต้องการส่งข้อความหา

        ' ป้องกัน SQL Injection เบื้องต้น
        username1 = username1.Replace("'", "''")
        username2 = username2.Replace("'", "''")

        ' SQL พร้อมใส่เส้นคั่นวันที่
        M_cd.Sql = String.Format("
        SELECT TOP(1000)
            CAST(m.message_datetime AS DATE) AS group_date,
            NULL AS tg_id,
            NULL AS message_id,
            NULL AS user_sender,
            NULL AS user_receiver,
            NULL AS FullName,
            NULL AS message_text,
            CAST(m.message_datetime AS DATE) AS message_datetime,
            NULL AS is_read,
            0 AS sort_order
        FROM TB_taget_chat_msg m
                WHERE 
                    (m.user_sender = '{0}' AND m.user_receiver = '{1}')
                    OR
                    (m.user_sender = '{1}' AND m.user_receiver = '{0}')
        GROUP BY CAST(m.message_datetime AS DATE)

        UNION ALL

        SELECT 
            CAST(m.message_datetime AS DATE) AS group_date,
            m.tg_id,
            m.message_id,
            m.user_sender,
            m.user_receiver,
            CONCAT_WS(' ', u1.FirstName, u1.LastName) AS FullName,
            m.message_text,
            m.message_datetime,
            m.is_read,
            1 AS sort_order
        FROM TB_taget_chat_msg m
        JOIN tb_User_Account u1 ON m.user_sender = u1.Username
        JOIN tb_User_Account u2 ON m.user_receiver = u2.Username
                WHERE 
                    (m.user_sender = '{0}' AND m.user_receiver = '{1}')
                    OR
                    (m.user_sender = '{1}' AND m.user_receiver = '{0}')
        ORDER BY group_date, sort_order, message_datetime", username1, username2)

        Dim dt As DataTable = CType(M_cd.cmd_excutedatatable(), DataTable)

        FlowLayoutPanel2_message.FlowDirection = FlowDirection.TopDown
        FlowLayoutPanel2_message.AutoScroll = True
        FlowLayoutPanel2_message.WrapContents = False
        Clear_Panel(FlowLayoutPanel2_message)

        Dim count As Integer = dt.Rows.Count
        Dim index As Integer = 0
        ' Starting empty means the first row always emits a date label; after that, a label
        ' appears only when the day changes. For example, rows (1 Jan marker, 1 Jan message, 2 Jan
        ' marker) give two labels.
        Dim lastDate As String = ""

        For Each row As DataRow In dt.Rows
            index += 1

            Dim rawDate As String = Convert.ToDateTime(row("group_date")).ToString("dd MMM yy")
            Dim fullname As String = row("FullName").ToString()
            Dim senderName As String = row("user_sender").ToString()
            Dim messageText As String = row("message_text").ToString()
            ' Marker rows hold only a date, so this gives 00:00 for them, but they are never drawn
            ' as bubbles.
            Dim messageTime As String = Convert.ToDateTime(row("message_datetime")).ToString("HH:mm")
            Dim isMe As Boolean = (senderName = Frm_main.Lbl_Username.Text.Trim)

            If rawDate <> lastDate Then
                Dim lblDate As New Label()
                lblDate.Text = rawDate
                lblDate.AutoSize = True
                lblDate.Font = New Font("Tahoma", 9, FontStyle.Bold)
                lblDate.ForeColor = Color.White
                lblDate.BackColor = Color.LightSkyBlue
                lblDate.Padding = New Padding(10, 5, 10, 5)
                lblDate.Margin = New Padding(0, 10, 0, 10)
                lblDate.TextAlign = ContentAlignment.MiddleCenter
                lblDate.Anchor = AnchorStyles.Top
                lblDate.MaximumSize = New Size(FlowLayoutPanel2_message.Width - 20, 0)
                lblDate.MinimumSize = New Size(200, 0)
                lblDate.Left = (FlowLayoutPanel2_message.Width - lblDate.Width) \ 2
                FlowLayoutPanel2_message.Controls.Add(lblDate)
                lastDate = rawDate
            End If

            ' Marker rows have a NULL user_sender, which ToString turns into an empty string, so
            ' they add only the date label.
            If Not String.IsNullOrEmpty(senderName) Then
                ' A name line is shown only above the other person's messages.
                If isMe = False Then
                    Dim senderNameLabel As New Label()
                    senderNameLabel.Text = fullname
                    senderNameLabel.AutoSize = True
                    senderNameLabel.Font = New Font("Tahoma", 9, FontStyle.Bold)
                    senderNameLabel.ForeColor = Color.DarkBlue
                    senderNameLabel.Margin = New Padding(0, 0, 0, 0)
                    FlowLayoutPanel2_message.Controls.Add(senderNameLabel)
                End If

                Dim msgPanel As New Panel()
                msgPanel.BackColor = If(isMe, Color.LightGreen, Color.LightGray)
                msgPanel.Padding = New Padding(10)
                msgPanel.AutoSize = True
                msgPanel.MaximumSize = New Size(FlowLayoutPanel2_message.Width - 100, 0)

                Dim lblMessage As New Label()
                lblMessage.Text = messageText & vbCrLf & messageTime
                lblMessage.AutoSize = True
                lblMessage.Font = New Font("Tahoma", 10)
                lblMessage.ForeColor = Color.Black
                ' The bubble may reach the panel width minus 100 and its text that minus 240; with
                ' an 800-pixel panel that is 700 and 460.
                lblMessage.MaximumSize = New Size(msgPanel.MaximumSize.Width - 240, 0)
                msgPanel.Controls.Add(lblMessage)

                ' กำหนด margin ให้ข้อความอยู่ถัดจากชื่อ และเว้นระยะท้าย
                If index = count Then
                    msgPanel.Margin = New Padding(If(isMe, FlowLayoutPanel2_message.Width \ 2, msgPanel.Margin.Left), 0, 10, 20)
                ElseIf isMe Then
                    msgPanel.Margin = New Padding(FlowLayoutPanel2_message.Width \ 2, 0, 10, 10)
                End If

                ' The bubble shape is rebuilt on every size change, so it follows the panel's
                ' AutoSize changes after the label wraps; isMe and msgPanel are declared inside the
                ' loop, so each handler keeps its own values.
                Dim applyShape As EventHandler = Sub(senderObj As Object, eArgs As EventArgs)
                                                     Dim rect As Rectangle = msgPanel.ClientRectangle
                                                     Dim radius As Integer = 15
                                                     Using path As Drawing2D.GraphicsPath = GetChatBubblePath(rect, radius, isMe)
                                                         ' The old region is disposed only after the new one
                                                         ' is assigned, so the panel never holds a disposed
                                                         ' region.
                                                         Dim oldShape As Region = msgPanel.Region
                                                         msgPanel.Region = New Region(path)
                                                         If oldShape IsNot Nothing Then oldShape.Dispose()
                                                     End Using
                                                 End Sub
                AddHandler msgPanel.SizeChanged, applyShape
                ' Applied once right away so the bubble is shaped even if no size change follows.
                applyShape(msgPanel, EventArgs.Empty)

                FlowLayoutPanel2_message.Controls.Add(msgPanel)
                ' Scrolling after each bubble leaves the view at the newest message.
                FlowLayoutPanel2_message.ScrollControlIntoView(msgPanel)
            End If
        Next
    End Sub
    ''' <summary>
    ''' AddArc takes radius as the box size, so each corner is a quarter circle of diameter radius.
    ''' The user's bubble has rounded top and bottom-left corners and a tail drawn out to (Width+10,
    ''' Height+5) at the bottom right. The other person's bubble has three rounded corners and a
    ''' tail drawn out to (-10, -5) at the top left. CloseAllFigures joins the last point back to
    ''' the first.
    ''' </summary>
    Private Function GetChatBubblePath(bounds As Rectangle, radius As Integer, isMe As Boolean) As Drawing2D.GraphicsPath
        Dim path As New Drawing2D.GraphicsPath
        If isMe Then
            path.AddArc(0, 0, radius, radius, 180, 90)
            path.AddArc(bounds.Width - radius, 0, radius, radius, 270, 90)
            path.AddLine(bounds.Width, bounds.Height - radius, bounds.Width + 10, bounds.Height + 5)
            path.AddLine(bounds.Width + 10, bounds.Height + 5, bounds.Width - radius, bounds.Height)
            path.AddArc(0, bounds.Height - radius, radius, radius, 90, 90)
        Else
            path.AddArc(bounds.Width - radius, 0, radius, radius, 270, 90)
            path.AddArc(bounds.Width - radius, bounds.Height - radius, radius, radius, 0, 90)
            path.AddArc(0, bounds.Height - radius, radius, radius, 90, 90)
            path.AddLine(0, radius, -10, -5)
            path.AddLine(-10, -5, radius, 0)
        End If
        path.CloseAllFigures()
        Return path
    End Function


    Private Sub btnSend_Click(sender As Object, e As EventArgs) Handles btnSend.Click

        ' Sends only when the trimmed text has at least six characters, so "hello" is rejected
        ' with the warning.
        If Not (String.IsNullOrWhiteSpace(txtMessage.Text) OrElse txtMessage.Text.Trim().Length <= 5) Then
            Cursor.Current = Cursors.WaitCursor
            M_cd.connect()
            M_cd.Sql = "insert into TB_taget_chat_msg (
                tg_id,
                user_sender,
                user_receiver,
                message_text
            ) values(
                @tg_id,
                @user_sender,
                @user_receiver,
                @message_text
            )"
            ' An empty setting sends the insert through Cn; any other value sends it through Cn2.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                M_cd.cmd = New Data.SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
            Else
                M_cd.cmd = New Data.SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
            End If

            ' Values are bound as parameters here, so no quote doubling is needed, unlike in the
            ' two queries above. The insert supplies no message_datetime or is_read.
            M_cd.cmd.Parameters.Clear()
            M_cd.cmd.Parameters.AddWithValue("@tg_id", lbl_tg_id.Text)
            M_cd.cmd.Parameters.AddWithValue("@user_sender", user_sender)
            M_cd.cmd.Parameters.AddWithValue("@user_receiver", lbl_chatWithUser.Text)
            M_cd.cmd.Parameters.AddWithValue("@message_text", M_gn.CleanTextinput(txtMessage.Text))

            ' X is the number of affected rows; any positive count reloads the conversation so the
            ' new message shows.
            Dim X As Integer = M_cd.cmd.ExecuteNonQuery
            If X > 0 Then
                getdata_message()
            Else
                M_cd.msg_confirm("ส่ง ไม่สำเร็จ", "แจ้งเตือน")
            End If
        Else
            M_cd.msg_confirm("ข้อความต้องมีอักษรมากกว่า 5", "แจ้งเตือน")
        End If
    End Sub

End Class
