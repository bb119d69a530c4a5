''' <summary>
''' Shows one shared yellow hint panel, with a message and an optional link, near the mouse pointer
''' on whichever form asks for it. InitializeTooltip builds the panel and its three timers once and
''' must run first, since ShowTooltip does nothing until then. ShowTooltip sizes and places the
''' panel, then starts a fade-in, which is followed by a 2-second wait and then a fade-out that
''' hides the panel. Fading only changes the alpha of the panel's BackColor through the shared
''' tooltipOpacity, and hovering the panel stops all timers until the pointer leaves.
''' </summary>
Module M_Tooltip
    Private tooltipPanel As Panel
    Private tooltipLabel As Label
    Private tooltipLink As LinkLabel
    Private toolTipTimer As Timer
    Private fadeInTimer As Timer
    Private fadeOutTimer As Timer

    Private tooltipOpacity As Double = 0

    Sub InitializeTooltip(parentForm As Form)
        ' Only the first form passed in receives the panel. Later calls return here, and
        ' ShowTooltip moves the panel to the form of the control that asks for a tip.
        If tooltipPanel IsNot Nothing Then Exit Sub

        tooltipPanel = New Panel() With {
            .Size = New Size(280, 30),
            .BackColor = Color.LightYellow,
            .BorderStyle = BorderStyle.FixedSingle,
            .Visible = False,
            .Padding = New Padding(10)
        }

        tooltipLabel = New Label() With {
            .AutoSize = True
        }

        tooltipLink = New LinkLabel() With {
            .AutoSize = True,
            .LinkColor = Color.Blue,
            .Cursor = Cursors.Hand
        }
        AddHandler tooltipLink.Click, AddressOf TooltipLink_Click

        tooltipPanel.Controls.Add(tooltipLabel)
        tooltipPanel.Controls.Add(tooltipLink)
        parentForm.Controls.Add(tooltipPanel)

        ' จัดกึ่งกลางแนวตั้ง
        Dim panelHeight = tooltipPanel.Height
        Dim labelHeight = tooltipLabel.PreferredHeight
        Dim linkHeight = tooltipLink.PreferredHeight

        ' Integer division centers each control vertically in the 30-pixel panel; a preferred
        ' height of 15 gives a top of (30 - 15) \ 2 = 7.
        tooltipLabel.Location = New Point(10, (panelHeight - labelHeight) \ 2)
        tooltipLink.Location = New Point(tooltipLabel.Right + 10, (panelHeight - linkHeight) \ 2)

        fadeInTimer = New Timer() With {.Interval = 30}
        AddHandler fadeInTimer.Tick, AddressOf FadeInTooltip

        fadeOutTimer = New Timer() With {.Interval = 30}
        AddHandler fadeOutTimer.Tick, AddressOf FadeOutTooltip

        toolTipTimer = New Timer() With {.Interval = 2000}
        AddHandler toolTipTimer.Tick, AddressOf ToolTipWaitTimer_Tick

        AddHandler tooltipPanel.MouseEnter, AddressOf TooltipPanel_MouseEnter
        AddHandler tooltipPanel.MouseLeave, AddressOf TooltipPanel_MouseLeave
        AddHandler tooltipLabel.MouseLeave, AddressOf TooltipPanel_MouseLeave
        AddHandler tooltipLink.MouseLeave, AddressOf TooltipPanel_MouseLeave
    End Sub

    Sub ShowTooltip(targetControl As Control, message As String, Optional link As String = Nothing, Optional txtName As String = Nothing)
        If tooltipPanel Is Nothing Then Exit Sub
        Dim parentForm = targetControl.FindForm()
        ' A panel disposed with the form it sat on is built again on the target's form. Its timers
        ' are stopped first, as new ones replace them.
        If tooltipPanel.IsDisposed Then
            fadeInTimer.Stop() : fadeOutTimer.Stop() : toolTipTimer.Stop()
            tooltipPanel = Nothing
            InitializeTooltip(parentForm)
        End If
        ' Adding the panel to another form's Controls moves it there, so one panel serves every
        ' form.
        If tooltipPanel.Parent IsNot parentForm Then parentForm.Controls.Add(tooltipPanel)

        tooltipLabel.Text = "❓ " & message

        If String.IsNullOrEmpty(link) OrElse String.IsNullOrEmpty(txtName) Then
            tooltipLink.Visible = False
            ' Width never falls below 280 and otherwise follows the text; a label ending at x =
            ' 350 gives a width of 360.
            tooltipPanel.Width = Math.Max(280, tooltipLabel.Right + 10)
        Else
            tooltipLink.Visible = True
            tooltipLink.Text = txtName
            tooltipLink.Tag = link
            tooltipLink.Left = tooltipLabel.Right + 5
            tooltipPanel.Width = Math.Max(280, tooltipLink.Right + 10)
        End If

        Dim screenPos = Cursor.Position
        Dim relativePos = parentForm.PointToClient(screenPos)

        ' The 5-pixel offset puts the panel's corner beside the cursor rather than under it.
        tooltipPanel.Location = New Point(relativePos.X + 5, relativePos.Y + 5)

        tooltipOpacity = 0
        tooltipPanel.BackColor = Color.LightYellow ' reset
        tooltipPanel.BringToFront()
        tooltipPanel.Visible = True

        ' Stopping the wait and fade-out lets a new tip interrupt one that is fading, and the new
        ' tip starts again from opacity 0.
        toolTipTimer.Stop()
        fadeOutTimer.Stop()
        fadeInTimer.Start()
    End Sub

    Private Sub FadeInTooltip(sender As Object, e As EventArgs)
        If tooltipOpacity < 1 Then
            ' Ten steps of 0.1 add up to just under 1, so an eleventh step reaches about 1.1; Min
            ' caps the alpha at 255 instead of 280, which FromArgb would reject.
            tooltipOpacity += 0.1
            Dim alpha As Integer = Math.Min(255, CInt(tooltipOpacity * 255))
            tooltipPanel.BackColor = Color.FromArgb(alpha, Color.LightYellow)
        Else
            fadeInTimer.Stop()
            toolTipTimer.Start()
        End If
    End Sub

    Private Sub ToolTipWaitTimer_Tick(sender As Object, e As EventArgs)
        toolTipTimer.Stop()
        fadeOutTimer.Start()
    End Sub

    Private Sub FadeOutTooltip(sender As Object, e As EventArgs)
        If tooltipOpacity > 0 Then
            tooltipOpacity -= 0.1
            ' Max stops a last step below zero from giving a negative alpha.
            Dim alpha As Integer = Math.Max(0, CInt(tooltipOpacity * 255))
            tooltipPanel.BackColor = Color.FromArgb(alpha, Color.LightYellow)
        Else
            fadeOutTimer.Stop()
            tooltipPanel.Visible = False
        End If
    End Sub

    Private Sub TooltipPanel_MouseEnter(sender As Object, e As EventArgs)
        fadeInTimer.Stop()
        toolTipTimer.Stop()
        fadeOutTimer.Stop()
    End Sub

    Private Sub TooltipPanel_MouseLeave(sender As Object, e As EventArgs)
        ' MouseLeave also fires when the pointer moves from the panel onto the label or link; this
        ' check ignores a leave that still ends inside the panel.
        If tooltipPanel.ClientRectangle.Contains(tooltipPanel.PointToClient(Cursor.Position)) Then Exit Sub
        toolTipTimer.Start()
    End Sub

    Private Sub TooltipLink_Click(sender As Object, e As EventArgs)
        Dim url As String = CStr(tooltipLink.Tag)
        If Not String.IsNullOrEmpty(url) Then
            ' The Tag holds the target set in ShowTooltip; UseShellExecute lets the system open it
            ' with its default handler.
            Process.Start(New ProcessStartInfo(url) With {.UseShellExecute = True})
        End If
    End Sub
End Module
