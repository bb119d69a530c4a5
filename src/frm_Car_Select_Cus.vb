''' <summary>
''' Lets the user pick a customer for a car record. The list is filled on load and on every change
''' of the search box, matching customer ID or last name and showing at most 200 rows.
''' Double-clicking a row or pressing the save button looks that customer up again by ID, copies its
''' fields into two sets of boxes on frm_Ad_New_Car, then closes this form. Each query goes through
''' the shared Sql variable, which is set just before the cmd_excute call that runs it.
''' </summary>
Public Class frm_Car_Select_Cus
    Private Sub frm_Car_Select_Cus_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Search_data()
    End Sub

    Private Sub txt_Search_TextChanged(sender As Object, e As EventArgs) Handles txt_Search.TextChanged
        Search_data()
    End Sub

    Friend Sub Search_data()

        ' Doubling single quotes stops a typed apostrophe from ending the SQL string literal. An
        ' empty box gives '%%', which matches every customer.
        Dim search_text As String = txt_Search.Text.Replace("'", "''")
        Sql = "select TOP(200) * from tb_Customer where Cus_ID like '%" & search_text & "%'" &
        " or Cus_Name_Last like '%" & search_text & "%'"
        Dim tb As DataTable = cmd_excuteTeDataTable()
        ListView1.Items.Clear()

        Dim S As ListViewItem
        For i = 0 To tb.Rows.Count - 1
            Dim add_data(5) As String
            ' The row number is the running item count plus one, so rows read 1, 2, 3 in the order
            ' returned.
            add_data(0) = ListView1.Items.Count + 1
            add_data(1) = tb.Rows(i).Item("Cus_ID")
            add_data(2) = tb.Rows(i).Item("Cus_Name_Last")
            S = New ListViewItem(add_data)
            Me.ListView1.Items.Add(S)
        Next

        ' Steps over pairs and stops at Count-2, so i+1 stays in range. With 5 rows it colors
        ' (0,1) and (2,3) and leaves the last row at its default color.
        For i = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items(i).BackColor = Color.White
            ListView1.Items(i + 1).BackColor = Color.LightYellow
        Next
    End Sub

    Private Sub CheckButton2_Click(sender As Object, e As EventArgs) Handles CheckButton2.Click
        PlaySoundEffect_Click()
        txt_Search.Text = ""
        Call Search_data()
    End Sub

    Private Sub btn_Ad_Save_Click(sender As Object, e As EventArgs) Handles btn_Ad_Save.Click
        PlaySoundEffect_Click()
        GetData_totexbox()
    End Sub

    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        GetData_totexbox()
    End Sub

    Private Sub GetData_totexbox()
        Try

            Dim Index As Integer
            ' FocusedItem is Nothing when no row has focus; the resulting exception goes to the
            ' Catch, which shows the error and keeps this form open.
            Index = ListView1.FocusedItem.Index

            Dim get_ID As String

            get_ID = ListView1.Items(Index).SubItems(1).Text

            Sql = "select * from tb_Customer where Cus_ID='" & get_ID.Replace("'", "''") & "'"
            Dim tb As DataTable = cmd_excuteTeDataTable()

            With frm_Ad_New_Car
                .txt_Cus_New_ID.Text = tb.Rows(0)("Cus_ID").ToString
                .txt_Cus_New_Name.Text = tb.Rows(0)("Cus_Name_Last").ToString

                .txt_Cus_New_Add1.Text = tb.Rows(0)("Cus_Address").ToString
                .txt_Cus_New_Add2.Text = tb.Rows(0)("Cus_Address2").ToString
                .txt_Cus_New_Phone.Text = tb.Rows(0)("Cus_Phone").ToString

                .txt_Cus_ID.Text = tb.Rows(0)("Cus_ID").ToString
                .txt_Cus_Name_Last.Text = tb.Rows(0)("Cus_Name_Last").ToString
                .txt_Cus_Address.Text = tb.Rows(0)("Cus_Address").ToString
                .txt_Cus_Address2.Text = tb.Rows(0)("Cus_Address2").ToString
                .txt_Cus_Phone.Text = tb.Rows(0)("Cus_Phone").ToString
                .txt_Cus_Tax_ID.Text = tb.Rows(0)("Cus_Tax_ID").ToString
                .txt_Cus_Email.Text = tb.Rows(0)("Cus_Email").ToString
                ' Shows the points with thousands separators and two decimals, for example 1234.5
                ' becomes 1,234.50.
                .txt_Cus_Point.Text = CDbl(tb.Rows(0)("Cus_Point")).ToString("#,##0.00")
            End With

        Catch ex As Exception

            msg_error("กรุณาเลือก ข้อมูลลูกค้า ! " & ex.Message, "ผิดพลาด")
            Exit Sub
        End Try
        ' Reached only when every field was copied, so the form closes only after a successful
        ' pick.
        Me.Close()
    End Sub

    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles CheckButton1.Click
        PlaySoundEffect_Click()

        With frm_New_Customer
            ' Fills the customer-group combo box on frm_New_Customer before that form opens
            ' modally.
            Sql = "select Grp_Cus_Name from tb_Customer_Group"
            cmd_excuteComboBoxAndListBox(.Comb_grp_Cus)
            .ShowDialog()
        End With

    End Sub
End Class
