' Draws single lines of print text in fixed Cordia New styles and sets up the form's save/print
' context menu, Enter-key focus moves and the serial-field button. Each drawing helper builds its
' own font and StringFormat, draws once on the given Graphics and disposes both, so callers only
' pass a position and an alignment. The menu handler reads Btn_Save's caption and CHK_3 when the
' menu opens, so the captions match whatever state the form is in at that moment.
Imports DirectShowLib

Partial Public Class Service_Ad_New
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Print format sentence"
    ''' <summary>
    ''' Draws with regular 14-point Cordia New, the same output as FormatString and
    ''' FormatString_mini_TH.
    ''' </summary>
    Sub FormatString_total(ByVal g As Graphics, ByVal printString As String, ByVal xPos As Integer, ByVal yPos As Integer, ByVal align As StringAlignment)
        Dim SampleFont As Font = New Font("cordia new", 14)
        Dim sf As StringFormat = New StringFormat()
        sf.Alignment = align

        ' With a point origin, the alignment is taken relative to xPos: Near starts the text at
        ' xPos, Center centres it on xPos, and Far ends it at xPos, so a total drawn Far at x =
        ' 700 finishes exactly at 700.
        g.DrawString(printString, SampleFont, Brushes.Black, xPos, yPos, sf)
        ' The font and format are created on every call, so they are released here to avoid
        ' leaking GDI handles across many printed lines.
        sf.Dispose()
        SampleFont.Dispose()
    End Sub
    Sub FormatString(ByVal g As Graphics, ByVal printString As String, ByVal xPos As Integer, ByVal yPos As Integer, ByVal align As StringAlignment)
        Dim SampleFont As Font = New Font("cordia new", 14)
        Dim sf As StringFormat = New StringFormat()
        sf.Alignment = align

        g.DrawString(printString, SampleFont, Brushes.Black, xPos, yPos, sf)
        sf.Dispose()
        SampleFont.Dispose()
    End Sub
    Sub FormatString_14_Bold(ByVal g As Graphics, ByVal printString As String, ByVal xPos As Integer, ByVal yPos As Integer, ByVal align As StringAlignment)
        Dim SampleFont As Font = New Font("cordia new", 14, FontStyle.Bold)
        Dim sf As StringFormat = New StringFormat()
        sf.Alignment = align

        g.DrawString(printString, SampleFont, Brushes.Black, xPos, yPos, sf)
        sf.Dispose()
        SampleFont.Dispose()
    End Sub
    Sub FormatString_mini_TH(ByVal g As Graphics, ByVal printString As String, ByVal xPos As Integer, ByVal yPos As Integer, ByVal align As StringAlignment)
        Dim SampleFont As Font = New Font("cordia new", 14)
        Dim sf As StringFormat = New StringFormat()
        sf.Alignment = align

        g.DrawString(printString, SampleFont, Brushes.Black, xPos, yPos, sf)
        sf.Dispose()
        SampleFont.Dispose()
    End Sub
    ''' <summary>
    ''' This is the only helper with 12-point text, so it gives smaller lines than the 14-point
    ''' helpers.
    ''' </summary>
    Sub FormatString_mini_EN(ByVal g As Graphics, ByVal printString As String, ByVal xPos As Integer, ByVal yPos As Integer, ByVal align As StringAlignment)
        Dim SampleFont As Font = New Font("cordia new", 12)
        Dim sf As StringFormat = New StringFormat()
        sf.Alignment = align

        g.DrawString(printString, SampleFont, Brushes.Black, xPos, yPos, sf)
        sf.Dispose()
        SampleFont.Dispose()
    End Sub
#End Region

#Region "Save Format top-right panel"
    ''' <summary>
    ''' The captions are reset on each opening, so the menu always follows Btn_Save's current
    ''' caption. If that caption matches neither string, the previous captions stay.
    ''' </summary>
    Private Sub ContextMenuStrip2_Save_Print_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip2_Save_Print.Opening
        If Btn_Save.Text = "บันทึกข้อมูล-พิมพ์" Then
            Btn_Save_Update.Text = "1. บันทึก - Save"
            Btn_Print_Job.Text = "2. บันทึก - Print ใบรับซ่อม"
            Btn_Quation.Text = "3. บันทึก - Print ใบเสนอราคา"
            Btn_Receipte.Text = "4. บันทึก - Print ใบเสร็จรับเงิน"
        ElseIf Btn_Save.Text = "แก้ไขข้อมูล-พิมพ์" Then

            ' When CHK_3 is "0", the update entry is disabled and the print entries lose their
            ' edit prefix. Nothing here enables it again, so it stays disabled on later openings.
            If CHK_3 = "0" Then
                Btn_Save_Update.Enabled = False
                Btn_Save_Update.Text = "1. แก้ไขข้อมูล - Update"
                Btn_Print_Job.Text = "2. Print ใบรับซ่อม"
                Btn_Quation.Text = "3. Print ใบเสนอราคา"
                Btn_Receipte.Text = "4. Print ใบเสร็จรับเงิน"
            Else
                Btn_Save_Update.Text = "1. แก้ไขข้อมูล - Update"
                Btn_Print_Job.Text = "2. แก้ไขข้อมูล - Print ใบรับซ่อม"
                Btn_Quation.Text = "3. แก้ไขข้อมูล - Print ใบเสนอราคา"
                Btn_Receipte.Text = "4. แก้ไขข้อมูล - Print ใบเสร็จรับเงิน"
            End If
        End If

    End Sub
#End Region

#Region "Txt_Reaction จำนวน"
    Private Sub Txt_Reaction_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Reaction.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Marks Enter as handled before moving focus and selecting all text, so the next value
            ' can be typed over at once.
            e.Handled = True
            Txt_Unlog_phone.Focus()
            Txt_Unlog_phone.SelectAll()
        End If
    End Sub
#End Region

#Region "btn เลือก Unit จาก Warrenty"

    Private Sub Txt_Prd_IMEI_Serieal_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_Prd_IMEI_Serieal.ButtonClick
        Ad_New_Myservice_Search.ShowDialog()
    End Sub
#End Region

#Region "Txt_Unlog_phone Focus กด enter ไปที่  Txt_Prd_Remark"
    Private Sub Txt_Unlog_phone_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Unlog_phone.KeyPress
        ' Chr(13) is the carriage return that Enter produces in KeyPress. Handling it stops the
        ' character reaching the phone field before focus moves to the remark field.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Prd_Remark.Focus()
            Txt_Prd_Remark.SelectAll()
        End If
    End Sub
#End Region
End Class
