''' <summary>
''' Lists user accounts from tb_User_Account in a grid, filtered by division and by a name search,
''' and sends the link detail and link name typed on the form as a Line message to each ticked user.
''' Each name is coloured by whether its Line settings look complete. Load fills the division combo
''' and sizes the columns; picking a division, pressing Enter in the search box or clicking search
''' all rebuild the grid through Getdatato_DataGridView. Btn_post_Click counts ticked rows, checks
''' connectivity and asks for confirmation, then re-reads each ticked user by the Username held in
''' hidden column 0 before sending. The query helpers take no query argument, so the shared Sql
''' variable is assigned just before each call.
''' </summary>
Public Class frm_image_link_post_toEM
    Private Sub frm_image_link_post_toEM_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon

        Sql = "SELECT Distinct Division from tb_User_Account Order by Division ASC"
        ' The divisions come first and the "all" entry is appended after them, so it sits at the
        ' end of the list; selecting it by text leaves the division filter off.
        cmd_excuteComboBoxAndListBox(Combo_Division)
        Combo_Division.Items.Add("ทั้งหมด")

        Combo_Division.Text = "ทั้งหมด"

        With Me.DataGridView1
            .Font = New System.Drawing.Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New System.Drawing.Font("Tahoma", 10, FontStyle.Regular)

            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True

            ' Column 0 keeps the Username that Btn_post_Click reads back, so it stays hidden;
            ' column 4 holds the tick that marks a row for sending.
            .Columns(0).Visible = False
            .Columns(1).Width = 50
            .Columns(2).Width = 120
            .Columns(4).Width = 90
        End With

    End Sub
    Private Sub Combo_Division_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Division.SelectedIndexChanged
        ' The Focused check ignores index changes made by code, such as the Text assignment in
        ' Load, so the grid is queried only when the user picks a division.
        If Combo_Division.Focused = True Then
            Getdatato_DataGridView()
        End If
    End Sub
    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        If e.KeyChar = Chr(Keys.Enter) Then
            e.Handled = True

            Getdatato_DataGridView()
        End If
    End Sub
    Private Sub btn_search_Click(sender As Object, e As EventArgs) Handles btn_search.Click
        Getdatato_DataGridView()
    End Sub


    Friend Sub Getdatato_DataGridView()

        ' The name filter matches anywhere in "FirstName LastName"; an empty search gives '%%', so
        ' only the division filter narrows the result.
        Dim where_ext As String = "CONCAT_WS(' ', FirstName, LastName) Like '%" & CleanTextinput(Txt_Search.Text) & "%'"
        Dim division As String = ""
        If Not String.IsNullOrEmpty(Combo_Division.Text) _
            AndAlso Combo_Division.Text <> "ทั้งหมด" Then
            ' The fragment starts with AND so it appends to the name condition; quotes are doubled
            ' so a division containing an apostrophe stays inside the literal.
            division = "AND Division = '" & Combo_Division.Text.Replace("'", "''") & "'"

        End If

        Sql = String.Format("SELECT Username,CONCAT_WS(' ', FirstName, LastName)AS FullName,
            Division,Line_Post_ON_OFF,Line_Userid,Line_Token 
            FROM tb_User_Account WHERE {0} {1} ORDER BY Division, FullName", where_ext, division)


        Dim da As DataTable = cmd_excuteTeDataTable()

        With DataGridView1

            ' Rows are cleared on every call, so any ticks are lost whenever the grid is rebuilt.
            .Rows.Clear()
            If da.Rows.Count > 0 Then

                For index As Integer = 0 To da.Rows.Count - 1
                    .Rows.Add()
                    .Rows(index).Height = 28
                    .Rows(index).Cells(0).Value = da.Rows(index).Item("Username").ToString
                    ' Cell 1 is a 1-based running number, not a database value: the third row
                    ' shows 3.
                    .Rows(index).Cells(1).Value = index + 1
                    .Rows(index).Cells(2).Value = da.Rows(index).Item("Division").ToString
                    .Rows(index).Cells(3).Value = da.Rows(index).Item("FullName").ToString

                    ' A name turns blue only when posting is "1", the user id is longer than 20
                    ' characters and the token longer than 30; a 20-character id or a null column,
                    ' which ToString turns into an empty string, gives orange-red.
                    Dim LinePostONOFF = da.Rows(index).Item("Line_Post_ON_OFF").ToString
                    Dim LineUserid = da.Rows(index).Item("Line_Userid").ToString
                    Dim LineToken = da.Rows(index).Item("Line_Token").ToString

                    'Line connected
                    If LinePostONOFF = "1" AndAlso Not String.IsNullOrEmpty(LineUserid) AndAlso LineUserid.Length > 20 _
                        AndAlso Not String.IsNullOrEmpty(LineToken) AndAlso LineToken.Length > 30 Then

                        .Rows(index).Cells(3).Style.ForeColor = Color.Blue
                    Else
                        .Rows(index).Cells(3).Style.ForeColor = Color.OrangeRed
                    End If
                Next
            End If
        End With

    End Sub

    Private Sub Btn_post_Click(sender As Object, e As EventArgs) Handles Btn_post.Click

        Dim countCheckbox As Integer = 0
        Dim countSend As Integer = 0
        Dim columnIndextoCheckbox As Integer = 4

        With DataGridView1
            If .Rows.Count > 0 Then

                For index As Integer = 0 To .Rows.Count - 1
                    ' Only cells whose value is True count, so unticked or never-edited cells are
                    ' skipped.
                    If .Rows(index).Cells(columnIndextoCheckbox).Value = True Then
                        countCheckbox += 1
                    End If
                Next

                If countCheckbox < 1 Then
                    msg_confirm("กรุณาเช็คเลือกรายการที่ต้องการส่ง !", "แจ้งเตือน")
                    Exit Sub
                End If
                ' Connectivity is checked only after at least one row is ticked.
                If Not InternetConnecttion(My.Settings.Line_Messaging_Url) Then
                    msg_confirm("กรุณาเชื่อต่ออินเทอร์เน็ต !", "แจ้งเตือน")
                    Exit Sub
                End If

            Else
                msg_confirm("ไม่มีรายการ !", "แจ้งเตือน")
                Exit Sub
            End If
        End With

        If confirm("มีจำนวนรายการ (" & countCheckbox & ")" & vbNewLine & " คุณต้องการส่งลิงค์ไปทางไลน์ ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If

        Cursor.Current = Cursors.WaitCursor

        With DataGridView1
            For index As Integer = 0 To .Rows.Count - 1

                If .Rows(index).Cells(columnIndextoCheckbox).Value = True Then

                    Try

                        Dim Username As String = .Rows(index).Cells(0).Value
                        ' The user is re-read from the table, so the send uses the stored settings
                        ' rather than what the grid showed; a username no longer present returns
                        ' no rows and is skipped without a message.
                        Sql = String.Format("SELECT Username,
                                CONCAT_WS(' ', FirstName, LastName)AS FullName,
                                Division,Line_Post_ON_OFF,Line_Userid,Line_Token 
                                FROM tb_User_Account WHERE Username = '" & Username.Replace("'", "''") & "'")
                        Dim da As DataTable = cmd_excuteTeDataTable()

                        If da.Rows.Count > 0 Then

                            Dim r As DataRow = da.Rows(0)

                            Dim FullName As String = r.Item("FullName").ToString
                            If r.Item("Line_Post_ON_OFF").ToString = "1" Then

                                Dim LineToken = r.Item("Line_Token").ToString
                                Dim LineUserid = r.Item("Line_Userid").ToString
                                Dim LinkDetail = txt_linkDetail.Text
                                Dim LinkName = txt_linkName.Text

                                ' Unlike the grid colouring, this check does not test the token
                                ' length.
                                If Not String.IsNullOrEmpty(r.Item("Line_Userid").ToString) _
                                    AndAlso r.Item("Line_Userid").ToString.Length > 20 Then

                                    Dim msgToLine = String.Format("{0}", "(ลิงค์ข้อมูล)" & Environment.NewLine _
                                                                  & "รายละเอียดลิงค์ : " & LinkDetail & Environment.NewLine _
                                                                  & "คลิกลิงค์ดูข้อมูล : " & LinkName)

                                    Dim resp = line_messaging_api(LineUserid, msgToLine, LineToken)
                                    ' countSend counts each send whose call returned without
                                    ' throwing.
                                    countSend += 1
                                    msg_ok("ส่งลิงค์ (" & FullName & ") สำเร็จ " & vbNewLine &
                                       msgToLine, "สำเร็จ")

                                Else
                                    msg_confirm("พนง. (" & FullName & ") ไม่พบ Line_Userid", "แจ้งเตือน")
                                End If

                            Else
                                msg_confirm("พนง. (" & FullName & ") ไม่ได้ถูกเปิดให้ส่ง", "แจ้งเตือน")
                            End If
                        End If
                    Catch ex As Exception
                        ' Any exception ends the whole loop: users already sent stay sent, the
                        ' remaining ticked rows are skipped and the grid is not refreshed.
                        Cursor.Current = Cursors.Default
                        msg_error("เกิดความผิดพลาดในการส่งข้อมูลทางไลน์! " & ex.Message, "ผิดพลาด")
                        Exit Sub
                    End Try
                End If
            Next

            If countSend > 0 Then
                ' The refresh runs only after at least one send, and it clears every tick.
                Getdatato_DataGridView()
            End If
        End With

    End Sub
End Class
