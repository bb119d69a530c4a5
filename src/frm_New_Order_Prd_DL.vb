''' <summary>
''' Lets the user pick a dealer from tb_Dealer for frm_New_order_prd. Reset_Listview loads every
''' dealer into ListView1, and the search box reloads it with rows whose ID or name contains the
''' typed text. Both number the rows from 1 and stripe them. Each query is put in the shared Sql
''' variable just before cmd_excuteTeDataTable is called with no arguments, so that order must be
''' kept. Double-clicking a row reads that dealer again by ID, copies its fields onto the order form
''' and closes this form.
''' </summary>
Public Class frm_New_Order_Prd_DL
    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles CheckButton1.Click
        M_gn.PlaySoundEffect_Click()
        frm_Dealer.ShowDialog()
    End Sub

    Private Sub frm_New_Rcv_DL_Search_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Reset_Listview()
    End Sub

    Friend Sub Reset_Listview()
        '============= เชื่อกับฐานข้อมูล =====================================
        Sql = "select * from tb_Dealer"
        Dim DT1 As DataTable = cmd_excuteTeDataTable()
        ListView1.Items.Clear()
        For i As Integer = 0 To DT1.Rows.Count - 1

            Dim Str1(5) As String
            ' Running row number starting at 1, taken from the list count before the add; only
            ' slots 0 to 2 of the six are filled.
            Str1(0) = ListView1.Items.Count + 1
            Str1(1) = DT1.Rows(i)("DL_ID")
            Str1(2) = DT1.Rows(i)("DL_Name")
            Dim Lvi1 As New ListViewItem(Str1)
            ListView1.Items.Add(Lvi1)
        Next

        ' Colors rows in pairs; with five rows i takes 0 and 2, so rows 0 to 3 are set and row 4
        ' keeps its default color.
        For i As Integer = 0 To (ListView1.Items.Count - 2) Step +2
            ListView1.Items(i).BackColor = Color.White
            ListView1.Items(i + 1).BackColor = Color.LightYellow
        Next

    End Sub

    ''' <summary>
    ''' Doubling single quotes keeps the typed text inside the SQL string literal; each keystroke
    ''' reruns the query and rebuilds the list.
    ''' </summary>
    Private Sub txt_Search_TextChanged(sender As Object, e As EventArgs) Handles txt_Search.TextChanged

        '============= เชื่อกับฐานข้อมูล =====================================

        Sql = String.Format("select * from tb_Dealer where DL_ID like '%{0}%' or DL_Name like '%{0}%'", txt_Search.Text.Replace("'", "''"))
        Dim DT1 As DataTable = cmd_excuteTeDataTable()

        ListView1.Items.Clear()
        For i As Integer = 0 To DT1.Rows.Count - 1

            Dim Str1(5) As String
            Str1(0) = ListView1.Items.Count + 1
            Str1(1) = DT1.Rows(i)("DL_ID")
            Str1(2) = DT1.Rows(i)("DL_Name")
            Dim Lvi1 As New ListViewItem(Str1)
            ListView1.Items.Add(Lvi1)
        Next

        For i As Integer = 0 To (ListView1.Items.Count - 2) Step +2
            ListView1.Items(i).BackColor = Color.White
            ListView1.Items(i + 1).BackColor = Color.LightYellow
        Next
    End Sub

    Private Sub CheckButton2_Click(sender As Object, e As EventArgs) Handles CheckButton2.Click
        M_gn.PlaySoundEffect_Click()
        Reset_Listview()
        ' Clearing the box raises TextChanged when it held text, which reloads the list a second
        ' time with an empty filter.
        txt_Search.Text = ""
    End Sub

    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        M_gn.PlaySoundEffect_Click()
        GetData_totexbox()
    End Sub
    Private Sub GetData_totexbox()
        Try
            ' With no focused item or no matching row, the exception is caught, an error is shown
            ' and the form stays open; Close is reached only after every field is copied.
            Dim index As Integer = ListView1.FocusedItem.Index
            ' Column 1 holds DL_ID; the full dealer row is read again because the list shows only
            ' ID and name.
            Dim DL_ID As String = ListView1.Items(index).SubItems(1).Text
            '============= เชื่อกับฐานข้อมูล =====================================
            Sql = "select * from tb_Dealer where DL_ID='" & DL_ID.Replace("'", "''") & "'"
            Dim DT1 As DataTable = cmd_excuteTeDataTable()

            With frm_New_order_prd
                .txt_DL_ID.Text = DT1.Rows(0)("DL_ID").ToString
                .txt_DL_Name.Text = DT1.Rows(0)("DL_Name").ToString

                '==========  ข้อมูลของผู้รับ  ==================================
                .Lbl_DL_id.Text = DT1.Rows(0)("DL_ID").ToString
                .Lbl_DL_Name.Text = DT1.Rows(0)("DL_Name").ToString
                .Lbl_DL_Address.Text = DT1.Rows(0)("DL_Address").ToString
                .Lbl_DL_Address2.Text = DT1.Rows(0)("DL_Address2").ToString
                .Lbl_DL_TaxID.Text = DT1.Rows(0)("DL_Tax_ID").ToString
                .Lbl_DL_Phone.Text = DT1.Rows(0)("DL_Phone").ToString
                .Lbl_DL_Email.Text = DT1.Rows(0)("DL_Email").ToString
            End With
        Catch ex As Exception
            msg_error("กรุณาเลือก ผู้จำหน่าย ! " & ex.Message, "ผิดพลาด")
            Exit Sub
        End Try
        Me.Close()
    End Sub
End Class
