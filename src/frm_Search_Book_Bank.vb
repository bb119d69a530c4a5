''' <summary>
''' Lets the user search book-bank entries by name and send the chosen entry's ID and name to
''' whichever calling form is open. Search_Data rebuilds the list on load, on each keystroke and on
''' either button. It sets the shared Sql field, then calls cmd_excuteTeDataTable to get the rows as
''' a DataTable. A double-click copies the row into frm_insert_Mouney and/or frm_Sum_Listdetail,
''' then closes this form.
''' </summary>
Public Class frm_Search_Book_Bank
    Private Sub frm_Search_Book_ACC_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Search_Data()
    End Sub

    Private Sub txt_Search_TextChanged(sender As Object, e As EventArgs) Handles txt_Search.TextChanged
        Search_Data()
    End Sub

    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles CheckButton1.Click
        Search_Data()
    End Sub

    Private Sub CheckButton2_Click(sender As Object, e As EventArgs) Handles CheckButton2.Click
        txt_Search.Text = ""
        Search_Data()
    End Sub
    Friend Sub Search_Data()
        ' Doubling single quotes keeps an apostrophe in a name inside the LIKE literal, and an
        ' empty box matches every name.
        Sql = "select Book_ID,Book_Name,Book_S from tb_Book_Bank Where Book_Name like '%" & txt_Search.Text.Replace("'", "''") & "%' Group By Book_ID,Book_Name,Book_S Order By Book_Name ASC"
        Dim dssu As DataTable = cmd_excuteTeDataTable()
        ListView1.Items.Clear()
        For i As Integer = 0 To dssu.Rows.Count - 1
            Dim str(4) As String
            ' Column 0 is a 1-based running row number, because Count grows as each item is added.
            str(0) = ListView1.Items.Count + 1
            str(1) = dssu.Rows(i).Item("Book_ID")
            str(2) = dssu.Rows(i).Item("Book_Name")
            str(3) = dssu.Rows(i).Item("Book_s")
            Dim lvi = New ListViewItem(str) 'ตัวแปรเเทน Listview

            ListView1.Items.Add(lvi)
        Next
        ' Rows are coloured in pairs, and stopping at Count-2 keeps i+1 in range. With 5 rows, i
        ' is 0 then 2, colouring rows 0–3, while row 4 keeps its default colour.
        For i As Integer = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items(i).BackColor = Color.White ' ค่าที่ต้องการเปลี่ยนสีเเถว
            ListView1.Items(i + 1).BackColor = Color.LightYellow ' เปลี่ยนสีเเถว
        Next
    End Sub

    Private Sub frm_Search_Book_ACC_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        txt_Search.Text = ""
    End Sub

    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        Dim index As Integer = ListView1.FocusedItem.Index
        Dim ect1 As String = ListView1.Items(index).SubItems(1).Text
        Dim ect2 As String = ListView1.Items(index).SubItems(2).Text
        Dim ect3 As String = ListView1.Items(index).SubItems(3).Text
        ' The two checks are independent, so when both forms are visible, both receive the
        ' selection.
        If frm_insert_Mouney.Visible Then
            With frm_insert_Mouney
                .Txt_Book_ID.Text = ect1
                .Txt_Book_Name_s.Text = ect2 & " " & ect3
                .Combo_BK_Name.Text = ect2
                txt_Search.Text = ""
                .Combo_Detail.Focus()
                .Combo_Detail.SelectAll()
                Me.Close()
            End With
        End If
        If frm_Sum_Listdetail.Visible Then
            With frm_Sum_Listdetail
                .Lbl_Book_ID.Text = ect1
                .Lbl_Book_Name.Text = ect2 & " " & ect3
                .Combo_Book_Name_Search.Text = ect2
                txt_Search.Text = ""
                Me.Close()
            End With
        End If
    End Sub

End Class
