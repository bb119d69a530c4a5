''' <summary>
''' Lets the user pick a customer for a quotation. The list is loaded from tb_Customer, filtered by
''' the search box, and a chosen row's full record is copied into the frm_New_Quotation_prd form
''' before this form closes. Each query sets the shared Sql variable first and then calls
''' cmd_excuteTeDataTable, so those two steps must stay in that order. Load, the reset button and
''' the search box all rebuild the same three-column list.
''' </summary>
Public Class frm_New_Quotation_Prd_Cus

    Private Sub frm_New_Quotation_Prd_Cus_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Reset_Listview()

    End Sub
    ''' <summary>
    ''' Reloads every customer. Column 0 is a 1-based running number taken from the current item
    ''' count, so it always starts from 1 after the Clear.
    ''' </summary>
    Friend Sub Reset_Listview()
        Sql = "select * from tb_Customer"
        Dim dt As DataTable = cmd_excuteTeDataTable()

        ListView1.Items.Clear()
        For Row = 0 To dt.Rows.Count - 1
            Dim row_dt(5) As String
            row_dt(0) = ListView1.Items.Count + 1
            row_dt(1) = dt.Rows(Row).Item("Cus_ID")
            row_dt(2) = dt.Rows(Row).Item("Cus_Name_Last")
            Dim list_item As New ListViewItem(row_dt)
            ListView1.Items.Add(list_item)
        Next
        For I = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items(I).BackColor = Color.White
            ListView1.Items(I + 1).BackColor = Color.LightYellow
        Next
    End Sub
    Private Sub txt_Search_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txt_Search.TextChanged
        ' Typed single quotes are doubled, so they match as literal characters inside the quoted
        ' LIKE pattern. The text is matched against either the ID or the last name.
        Sql = String.Format("select * from tb_Customer where Cus_ID like '%{0}%' or Cus_Name_Last like '%{0}%'", Replace(txt_Search.Text, "'", "''"))

        Dim dt As DataTable = cmd_excuteTeDataTable()

        ListView1.Items.Clear()
        For Row = 0 To dt.Rows.Count - 1
            Dim row_dt(5) As String
            row_dt(0) = ListView1.Items.Count + 1
            row_dt(1) = dt.Rows(Row).Item("Cus_ID")
            row_dt(2) = dt.Rows(Row).Item("Cus_Name_Last")
            Dim list_item As New ListViewItem(row_dt)
            ListView1.Items.Add(list_item)
        Next
        For I = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items(I).BackColor = Color.White
            ListView1.Items(I + 1).BackColor = Color.LightYellow
        Next
    End Sub

    Private Sub CheckButton2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CheckButton2.Click
        PlaySoundEffect_Click()
        Reset_Listview()
        txt_Search.Text = ""
    End Sub

    Private Sub btn_Ad_Save_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_Ad_Save.Click
        PlaySoundEffect_Click()
        GetData_totexbox()
    End Sub
    Private Sub ListView1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles ListView1.DoubleClick
        GetData_totexbox()
    End Sub

    Private Sub GetData_totexbox()
        Try
            ' FocusedItem is Nothing when no row was chosen. The resulting exception is caught
            ' below, which shows an error message and returns without closing the form.
            Dim nIndex = ListView1.FocusedItem.Index
            Dim Voucher_ID = ListView1.Items(nIndex).SubItems(1).Text
            ' Only the ID is taken from the list, and the full record is queried again. If no row
            ' comes back, dt.Rows(0) throws and the same handler reports it.
            Sql = "select * from tb_Customer where Cus_ID='" & Replace(Voucher_ID, "'", "''") & "'"
            Dim dt As DataTable = cmd_excuteTeDataTable()

            With frm_New_Quotation_prd
                .txt_Cus_ID.Text = dt.Rows(0).Item("Cus_ID").ToString
                .txt_Cus_Name.Text = dt.Rows(0).Item("Cus_Name_Last").ToString

                .Lbl_Cus_id.Text = dt.Rows(0).Item("Cus_ID").ToString
                .Lbl_Cus_Name.Text = dt.Rows(0).Item("Cus_Name_Last").ToString
                .Lbl_Cus_Address.Text = dt.Rows(0).Item("Cus_Address").ToString
                .Lbl_Cus_Address2.Text = dt.Rows(0).Item("Cus_Address2").ToString
                .Lbl_Cus_Phone.Text = dt.Rows(0).Item("Cus_Phone").ToString
                .Lbl_Cus_Email.Text = dt.Rows(0).Item("Cus_Email").ToString


                ' The column value is converted implicitly to Boolean. A value that cannot convert
                ' throws and is caught as well.
                .Chk_Credit.Checked = dt.Rows(0).Item("Cus_Credit")
                .Lbl_CusTaxID.Text = dt.Rows(0).Item("Cus_Tax_ID").ToString


            End With
        Catch ex As Exception
            msg_error("กรุณาเลือก ข้อมูลลูกค้า ! " & ex.Message, "ผิดพลาด")
            Return
        End Try
        ' This line is reached only after every field has been copied without error.
        Me.Close()
    End Sub

    Private Sub CheckButton1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CheckButton1.Click
        PlaySoundEffect_Click()
        frm_Customer.ShowDialog()
    End Sub
End Class
