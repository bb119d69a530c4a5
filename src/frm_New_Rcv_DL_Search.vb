''' <summary>
''' Lets the user pick a dealer from tb_Dealer and copies that dealer's details into
''' frm_New_Recive_Prd. Each query assigns the shared Sql text and then calls cmd_excuteTeDataTable,
''' which takes no arguments, so Sql must be set right before each call. Loading the form and the
''' reset button list every dealer, and typing filters the list by name. Double-clicking or the save
''' button looks up the focused row by DL_ID, fills the receiving form if it is open, and closes
''' this form.
''' </summary>
Public Class frm_New_Rcv_DL_Search

    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles CheckButton1.Click
        PlaySoundEffect_Click()
        If frm_Dealer.Visible = True Then
            frm_Dealer.Close()
        End If
        ' A visible frm_Dealer is closed first because ShowDialog throws on a form that is already
        ' visible.
        frm_Dealer.ShowDialog()

    End Sub

    Private Sub frm_New_Rcv_DL_Search_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Reset_Listview()
    End Sub

    ''' <summary>
    ''' Column 0 holds a running 1-based number, column 1 holds the DL_ID that GetData_totexbox
    ''' reads back, and column 2 holds the name.
    ''' </summary>
    Friend Sub Reset_Listview()
        Dim Dt As DataTable
        Sql = "select * from tb_Dealer"
        Dt = Module_database.cmd_excuteTeDataTable()
        ListView1.Items.Clear()
        For row As Integer = 0 To Dt.Rows.Count - 1
            Dim myrow(5) As String
            myrow(0) = ListView1.Items.Count + 1
            myrow(1) = Dt.Rows(row)("DL_ID")
            myrow(2) = Dt.Rows(row)("DL_Name")
            Dim myitem As ListViewItem
            myitem = New ListViewItem(myrow)
            ListView1.Items.Add(myitem)
        Next row
        ' Rows are striped in pairs. With 5 items, i takes 0 and 2, so items 0 to 3 are colored
        ' and item 4 keeps the default color.
        For i = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items(i).BackColor = Color.White
            ListView1.Items(i + 1).BackColor = Color.LightYellow
        Next i
    End Sub


    Private Sub txt_Search_TextChanged(sender As Object, e As EventArgs) Handles txt_Search.TextChanged
        Dim Dt As DataTable
        ' Quotes are doubled so the typed text stays inside the string literal. Empty text gives
        ' '%%', which matches every non-null name.
        Sql = "select * from tb_Dealer where DL_Name like N'%" & txt_Search.Text.Replace("'", "''") & "%'"
        Dt = Module_database.cmd_excuteTeDataTable()
        ListView1.Items.Clear()
        For row As Integer = 0 To Dt.Rows.Count - 1
            Dim myrow(5) As String
            myrow(0) = ListView1.Items.Count + 1
            myrow(1) = Dt.Rows(row)("DL_ID")
            myrow(2) = Dt.Rows(row)("DL_Name")
            Dim myitem As ListViewItem
            myitem = New ListViewItem(myrow)
            ListView1.Items.Add(myitem)
        Next row
        For i = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items(i).BackColor = Color.White
            ListView1.Items(i + 1).BackColor = Color.LightYellow
        Next i
    End Sub

    Private Sub CheckButton2_Click(sender As Object, e As EventArgs) Handles CheckButton2.Click
        PlaySoundEffect_Click()
        Reset_Listview()
        ' Clearing non-empty text raises TextChanged, which runs the name query again with an
        ' empty pattern.
        txt_Search.Text = ""
    End Sub

    Private Sub btn_Ad_Save_Click(sender As Object, e As EventArgs) Handles btn_Ad_Save.Click
        PlaySoundEffect_Click()
        GetData_totexbox()
    End Sub

    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        GetData_totexbox()
    End Sub

    Private Sub GetData_totexbox()
        Cursor.Current = Cursors.WaitCursor
        Try
            ' This throws when no item is focused, and Rows(0) throws when no row matches. In both
            ' cases the catch shows an error and exits with the wait cursor still set and the form
            ' still open.
            Dim i As Integer = ListView1.FocusedItem.Index
            Dim strData As String = ListView1.Items(i).SubItems(1).Text
            Dim Dt As DataTable
            Sql = "select * from tb_Dealer where DL_ID='" & strData.Replace("'", "''") & "'"
            Dt = Module_database.cmd_excuteTeDataTable()

            ' Details are copied only when the receiving form is visible. Either way, this form
            ' then closes.
            If frm_New_Recive_Prd.Visible = True Then
                With frm_New_Recive_Prd
                    .txt_DL_ID.Text = Dt.Rows(0)("DL_ID").ToString
                    .txt_DL_Name.Text = Dt.Rows(0)("DL_Name").ToString
                    .Lbl_DL_id.Text = Dt.Rows(0)("DL_ID").ToString
                    .Lbl_DL_Name.Text = Dt.Rows(0)("DL_Name").ToString
                    .Lbl_DL_Address.Text = Dt.Rows(0)("DL_Address").ToString
                    .Lbl_DL_Address2.Text = Dt.Rows(0)("DL_Address2").ToString
                    .Lbl_DL_Phone.Text = Dt.Rows(0)("DL_Phone").ToString
                    .Lbl_DL_Email.Text = Dt.Rows(0)("DL_Email").ToString
                    .Lbl_Dl_Tax_ID.Text = Dt.Rows(0)("DL_Tax_ID").ToString

                End With
            End If
        Catch ex As Exception
            msg_error("กรุณาเลือก ผู้จำหน่าย ! " & ex.Message, "ผิดพลาด")
            Exit Sub
        End Try
        Cursor.Current = Cursors.Default
        Me.Close()
    End Sub

    Private Sub ListView1_Click(sender As Object, e As EventArgs) Handles ListView1.Click
        PlaySoundEffect_Click()
    End Sub

End Class
