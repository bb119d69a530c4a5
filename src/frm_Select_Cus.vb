''' <summary>
''' Lets the user search customers and pick one, copying the chosen customer's details into
''' whichever form is named in Lbl_Open's text, or open that customer for editing. Typing in
''' txt_Search reruns Search_Data_Customer, which fills ListView1 with up to 100 matches. A
''' double-click or Enter on a row calls GetData_totexbox, which reloads the full record by the ID
''' in the row's second column, writes it into the target form and then closes. Callers must set
''' Lbl_Open.Text before showing this form, because an unrecognised value shows a warning and leaves
''' the form open. The edit button loads the same record into frm_New_Customer and switches that
''' dialog to update mode.
''' </summary>
Public Class frm_Select_Cus
    ''' <summary>
    ''' Loading runs the search with whatever text is already in the box, so an empty box lists the
    ''' first 100 customers. Focusing and selecting the text lets the user type over it at once.
    ''' </summary>
    Private Sub frm_New_Sale_Select_Cus_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Call Search_Data_Customer()

        txt_Search.Focus()
        txt_Search.SelectAll()

    End Sub

    ''' <summary>
    ''' Every change to the text reruns the query, so the list always matches the current text.
    ''' </summary>
    Private Sub txt_Search_TextChanged(sender As Object, e As EventArgs) Handles txt_Search.TextChanged
        Call Search_Data_Customer()
    End Sub
    Friend Sub Search_Data_Customer()

        ' The text is matched as a substring against ID, last name and phone. Doubling single
        ' quotes keeps a typed quote inside the SQL string literal, so O'Neil becomes O''Neil.
        ' TOP(100) caps the row count, and rows are ordered by ID, then by name.
        M_cd.Sql = String.Format("select TOP(100) * from tb_Customer where Cus_ID like '%{0}%' or Cus_Name_Last like '%{0}%' or Cus_Phone like '%{0}%' Order By Cus_ID,Cus_Name_Last ASC", txt_Search.Text.Replace("'", "''"))
        Dim TB As DataTable = M_cd.cmd_excuteTeDataTable

        ' Clearing first means the list holds only the current results.
        ListView1.Items.Clear()

        For i As Integer = 0 To TB.Rows.Count - 1
            Dim arr(5) As String
            ' Column 0 is a running number taken from the count before each add, so rows read 1,
            ' 2, 3 in query order. The customer ID goes into column 1, which both selection
            ' methods read back.
            arr(0) = ListView1.Items.Count + 1
            arr(1) = TB.Rows(i).Item("Cus_ID")
            arr(2) = TB.Rows(i).Item("Cus_Name_Last")
            arr(3) = TB.Rows(i).Item("Cus_Phone")
            Dim itm As New ListViewItem(arr)
            ListView1.Items.Add(itm)
        Next

        ' Rows are striped in pairs, white then light yellow. Stopping at Count - 2 keeps i + 1
        ' inside the list. With 5 rows, i takes 0 and 2, so rows 0 to 3 are coloured and the odd
        ' last row keeps its default colour.
        For i As Integer = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items(i).BackColor = Color.White              'กำหนดสี backgroupcolor
            ListView1.Items(i + 1).BackColor = Color.LightYellow
        Next

    End Sub

    Private Sub CheckButton2_Click(sender As Object, e As EventArgs) Handles CheckButton2.Click
        PlaySoundEffect_Click()
        ' Setting an empty box to empty does not fire TextChanged, so the explicit search call
        ' makes sure the full list is reloaded either way.
        txt_Search.Text = ""
        Call Search_Data_Customer()
    End Sub

    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick

        Call GetData_totexbox()

    End Sub
    Private Sub GetData_totexbox()

        ' With no focused row there is nothing to copy, so the method returns and the form stays
        ' open.
        If ListView1.FocusedItem Is Nothing Then Exit Sub

        ' nColumn holds the row index of the focused item, not a column number. SubItems(1) is the
        ' customer ID placed there by Search_Data_Customer.
        Dim nColumn As Integer = ListView1.FocusedItem.Index 'ตรวจสอบตำแหน่ง
        Dim s As String
        s = ListView1.Items(nColumn).SubItems(1).Text 'แจ้งตำแหน่ง ไปที่ SubItems(1) คอลัม 1

        ' Each branch requeries the record by ID and fills a different form's controls. The two
        ' report branches copy only the last name.
        If Lbl_Open.Text = "Ad_New_Jumnum" Then
            Try
                ' If no row comes back, Rows(0) throws and the outer Catch shows the error, so
                ' this form stays open.
                M_cd.Sql = "select * from tb_Customer where Cus_ID='" & s.Replace("'", "''") & "'"
                Dim TB As DataTable = M_cd.cmd_excuteTeDataTable

                With Ad_New_Jumnum
                    .txt_Cus_ID.Text = TB.Rows(0).Item("Cus_ID").ToString
                    .txt_Cus_Name.Text = TB.Rows(0).Item("Cus_Name_Last").ToString
                    ' Address, second address and phone are joined with spaces into a single box.
                    .Txt_Cus_Add.Text = TB.Rows(0).Item("Cus_Address") & " " & TB.Rows(0).Item("Cus_Address2") & " " & TB.Rows(0).Item("Cus_Phone")

                    ' The picture is cleared first so a customer without a picture does not keep
                    ' the previous one. The inner Try silently ignores a missing or unreadable
                    ' image. The stream is not closed because Image.FromStream needs it open for
                    ' the life of the image.
                    .PictureBox2_Cus.Image = Nothing
                    Try
                        Dim bytImage() As Byte = TB.Rows(0).Item("Cus_pic")
                        Dim ms As New IO.MemoryStream(bytImage)
                        .PictureBox2_Cus.Image = Image.FromStream(ms)
                    Catch ex As Exception
                    End Try

                End With
            Catch ex As Exception
                ' Exit Sub skips the close at the end, so the user can pick again.
                M_cd.msg_error("เลือก ข้อมูลลูกค้าผิดพลาด ! " & ex.Message, "ผิดพลาด")
                Exit Sub
            End Try

        ElseIf Lbl_Open.Text = "Report_Jumnum1" Then

            Try
                M_cd.Sql = "select * from tb_Customer where Cus_ID='" & s.Replace("'", "''") & "'"
                Dim TB As DataTable = M_cd.cmd_excuteTeDataTable

                With Report_Jumnum1
                    .Txt_Cusname_Search.Text = TB.Rows(0).Item("Cus_Name_Last").ToString
                End With
            Catch ex As Exception
                M_cd.msg_error("เลือก ข้อมูลลูกค้าผิดพลาด ! " & ex.Message, "ผิดพลาด")
                Exit Sub
            End Try

        ElseIf Lbl_Open.Text = "Frm_Receive_New" Then
            Try
                M_cd.Sql = "select * from tb_Customer where Cus_ID='" & s.Replace("'", "''") & "'"
                Dim TB As DataTable = M_cd.cmd_excuteTeDataTable

                With Frm_Receive_New
                    .txt_Cus_ID.Text = TB.Rows(0).Item("Cus_ID").ToString
                    .txt_Cus_Name.Text = TB.Rows(0).Item("Cus_Name_Last").ToString
                    .Txt_Cus_Add.Text = TB.Rows(0).Item("Cus_Address") & " " & TB.Rows(0).Item("Cus_Address2") & " " & TB.Rows(0).Item("Cus_Phone")

                    .PictureBox2_Cus.Image = Nothing
                    Try
                        Dim bytImage() As Byte = TB.Rows(0).Item("Cus_pic")
                        Dim ms As New IO.MemoryStream(bytImage)
                        .PictureBox2_Cus.Image = Image.FromStream(ms)
                    Catch ex As Exception
                    End Try

                End With
            Catch ex As Exception
                M_cd.msg_error("เลือก ข้อมูลลูกค้าผิดพลาด ! " & ex.Message, "ผิดพลาด")
                Exit Sub
            End Try


        ElseIf Lbl_Open.Text = "Frm_Sale_New" Then
            Try
                M_cd.Sql = "select * from tb_Customer where Cus_ID='" & s.Replace("'", "''") & "'"
                Dim TB As DataTable = M_cd.cmd_excuteTeDataTable

                With Frm_Sale_New
                    .txt_Cus_ID.Text = TB.Rows(0).Item("Cus_ID").ToString
                    .txt_Cus_Name.Text = TB.Rows(0).Item("Cus_Name_Last").ToString
                    .Txt_Cus_Add.Text = TB.Rows(0).Item("Cus_Address") & " " & TB.Rows(0).Item("Cus_Address2") & " " & TB.Rows(0).Item("Cus_Phone")

                    .PictureBox2_Cus.Image = Nothing
                    Try
                        Dim bytImage() As Byte = TB.Rows(0).Item("Cus_pic")
                        Dim ms As New IO.MemoryStream(bytImage)
                        .PictureBox2_Cus.Image = Image.FromStream(ms)
                    Catch ex As Exception
                    End Try

                End With
            Catch ex As Exception
                M_cd.msg_error("เลือก ข้อมูลลูกค้าผิดพลาด ! " & ex.Message, "ผิดพลาด")
                Exit Sub
            End Try


        ElseIf Lbl_Open.Text = "Report_Receive_Sale" Then

            Try
                M_cd.Sql = "select * from tb_Customer where Cus_ID='" & s.Replace("'", "''") & "'"
                Dim TB As DataTable = M_cd.cmd_excuteTeDataTable

                ' The label value Report_Receive_Sale targets Frm_Report_Receive_Sale, so the
                ' label text and the form name need not match.
                With Frm_Report_Receive_Sale
                    .Txt_Cusname_Search.Text = TB.Rows(0).Item("Cus_Name_Last").ToString
                End With
            Catch ex As Exception
                M_cd.msg_error("เลือก ข้อมูลลูกค้าผิดพลาด ! " & ex.Message, "ผิดพลาด")
                Exit Sub
            End Try

        Else
            ' Any other caller name ends up here, and the form stays open.
            M_cd.msg_confirm("ชื่อฟรอมผิดพลาด !", "แจ้งเตือน")

            Exit Sub
        End If

        ' This is reached only after a branch copied data, so the form closes only on a successful
        ' pick.
        txt_Search.Focus()
        txt_Search.SelectAll()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Opens frm_New_Customer modally for a new customer. If a group was saved in the settings, it
    ''' is preselected and the remember box is checked.
    ''' </summary>
    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles CheckButton1.Click
        PlaySoundEffect_Click()
        With frm_New_Customer
            .txt_Cus_ID.Focus()
            If My.Settings.Mem_Combo_Grp_Customer <> "" Then
                .Comb_grp_Cus.Text = My.Settings.Mem_Combo_Grp_Customer
                .Chk_Mem_Grp_Cus.Checked = True
            End If

            .ShowDialog()
        End With

    End Sub

    Private Sub txt_Search_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_Search.KeyDown

        ' Down moves focus into the list for arrow-key and Enter selection, and Escape closes
        ' without choosing. Setting Handled stops the text box from also acting on the key.
        If e.KeyCode = Keys.Down Then
            e.Handled = True
            ListView1.Select()
        ElseIf e.KeyCode = Keys.Escape Then
            e.Handled = True
            Me.Close()
        End If
    End Sub

    Private Sub ListView1_KeyDown(sender As Object, e As KeyEventArgs) Handles ListView1.KeyDown
        If e.KeyCode = Keys.Escape Then
            e.Handled = True
            Me.Close()
        ElseIf e.KeyCode = Keys.F5 Then
            e.Handled = True
            txt_Search.Focus()
            txt_Search.SelectAll()
        ElseIf e.KeyCode = Keys.Enter Then
            e.Handled = True
            Call GetData_totexbox()
        End If
    End Sub
    Private Sub Btn_Open_Cus_Edit_Click(sender As Object, e As EventArgs) Handles Btn_Open_Cus_Edit.Click
        Call GetData_totexbox_Customer()
    End Sub
    ''' <summary>
    ''' Unlike GetData_totexbox, this method has no null check. With no focused row,
    ''' FocusedItem.Index throws and the Catch asks the user to choose a customer.
    ''' </summary>
    Private Sub GetData_totexbox_Customer()

        Cursor.Current = Cursors.WaitCursor

        Try
            Dim nColumn As Integer = ListView1.FocusedItem.Index 'ตรวจสอบตำแหน่ง
            Dim s As String
            s = ListView1.Items(nColumn).SubItems(1).Text 'แจ้งตำแหน่ง ไปที่ SubItems(1) คอลัม 1

            M_cd.Sql = "select * from tb_Customer where Cus_ID='" & s.Replace("'", "''") & "'"
            Dim TB As DataTable = M_cd.cmd_excuteTeDataTable

            With frm_New_Customer

                ' The message list is rebuilt on each call so repeated opens do not duplicate
                ' items. It is filled before the stored message is written into the combo text.
                .Comb_Cus_Messages.Items.Clear()
                .Comb_Cus_Messages.Items.Add("-")
                .Comb_Cus_Messages.Items.Add("...ขอขอบคุณท่านที่ใช้บริการ...")
                .Comb_Cus_Messages.Items.Add("ขอขอบคุณท่านที่ใช้บริการ และมีความยินดีเป็นอย่างยิ่งที่จะบริการในครั้งต่อๆไป")

                .txt_Cus_ID.Text = TB.Rows(0).Item("Cus_ID").ToString
                .Comb_grp_Cus.Text = TB.Rows(0).Item("Grp_Cus_Name").ToString
                .txt_Cus_Name_Last.Text = TB.Rows(0).Item("Cus_Name_Last").ToString
                .txt_Cus_Address.Text = TB.Rows(0).Item("Cus_Address").ToString
                .txt_Cus_Address2.Text = TB.Rows(0).Item("Cus_Address2").ToString
                .txt_Cus_Phone.Text = TB.Rows(0).Item("Cus_Phone").ToString
                .txt_Cus_Email.Text = TB.Rows(0).Item("Cus_Email").ToString
                ' Cus_Open_Post is read as a number, and any nonzero value checks the box, so 1
                ' checks it and 0 clears it.
                .Chk_Open_CusPost.Checked = CDbl(TB.Rows(0).Item("Cus_Open_Post")) <> 0
                .Txt_Token_LineID.Text = TB.Rows(0).Item("Cus_Token_ID").ToString
                .Comb_Cus_Messages.Text = TB.Rows(0).Item("Cus_Messages").ToString

                .PictureBox1.Image = Nothing
                Try
                    Dim bytImage() As Byte = TB.Rows(0).Item("Cus_pic")
                    Dim ms As New IO.MemoryStream(bytImage)
                    .PictureBox1.Image = Image.FromStream(ms)
                Catch ex As Exception
                End Try

                ' Locking the ID box and swapping Save for Update makes the dialog edit this
                ' record instead of creating a new one.
                .txt_Cus_ID.Enabled = False

                .btn_Save.Visible = False
                .btn_Update_Cus.Visible = True

            End With
        Catch ex As Exception
            M_cd.msg_error("กรุณาเลือก CustomerID ! " & ex.Message, "ผิดพลาด")
            Exit Sub
        End Try

        ' The dialog is shown only if loading succeeded, because the Catch exits before this line.
        frm_New_Customer.ShowDialog()

    End Sub
End Class
