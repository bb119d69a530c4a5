' A customer picker for the invoice form. On load, and on each change to the search box, it lists
' up to 100 customers whose ID, last name or phone contains the typed text. Choosing a row by
' double-click or Enter looks the customer up again by ID, copies the details into frm_invoice_ad
' and closes the picker. The edit button loads the full record into frm_New_Customer in update
' mode, and the new-customer button opens that form for a fresh entry. Each query is placed in the
' shared Sql variable just before cmd_excuteTeDataTable runs it.
Imports System.IO
Public Class frm_invoice_Select_Cus
    Private Sub frm_invoice_Select_Cus_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call Search_Data_Customer()
        txt_Search.Focus()
        txt_Search.SelectAll()
    End Sub

    Private Sub txt_Search_TextChanged(sender As Object, e As EventArgs) Handles txt_Search.TextChanged
        Call Search_Data_Customer()
    End Sub

    Sub Search_Data_Customer()
        ' Single quotes are doubled so the text stays inside the N'...' literal, and the same
        ' value fills all three {0} slots. An empty box gives like '%%', which matches every row
        ' up to the TOP(100) cap.
        Sql = String.Format("select TOP(100) * from tb_Customer where Cus_ID like N'%{0}%' or Cus_Name_Last like N'%{0}%' or Cus_Phone like N'%{0}%'", txt_Search.Text.Replace("'", "''"))
        Dim ST_tb_Customer As DataTable = cmd_excuteTeDataTable()

        ListView1.Items.Clear()
        For I As Integer = 0 To ST_tb_Customer.Rows.Count - 1
            Dim Sub_ST_tb_Customer() As String = New String(5) {}
            ' The list was just cleared, so numbering starts at 1; the integer is converted to
            ' String on assignment.
            Sub_ST_tb_Customer(0) = (ListView1.Items.Count + 1)
            Sub_ST_tb_Customer(1) = (ST_tb_Customer.Rows(I).Item("Cus_ID"))
            Sub_ST_tb_Customer(2) = (ST_tb_Customer.Rows(I).Item("Cus_Name_Last"))
            Sub_ST_tb_Customer(3) = (ST_tb_Customer.Rows(I).Item("Cus_Phone"))

            Dim LV As ListViewItem = New ListViewItem(Sub_ST_tb_Customer)
            ListView1.Items.Add(LV)
        Next
        For I As Integer = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items.Item(I).BackColor = Color.White
            ListView1.Items.Item((I + 1)).BackColor = Color.LightYellow
        Next
    End Sub

    Private Sub CheckButton2_Click(sender As Object, e As EventArgs) Handles CheckButton2.Click
        Call PlaySoundEffect_Click()
        ' Clearing non-empty text raises TextChanged, which already searches. The explicit call
        ' also covers a box that was already empty.
        txt_Search.Text = ""
        Call Search_Data_Customer()
    End Sub

    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        Call GetData_totexbox()
    End Sub

    Private Sub GetData_totexbox()
        Try
            ' With no focused row, FocusedItem is Nothing, and a lookup that returns no rows makes
            ' Rows(0) throw. Either error lands in the Catch, which reports it and keeps the
            ' picker open.
            Dim item As Integer = ListView1.FocusedItem.Index
            Dim Names As String = ListView1.Items(item).SubItems(1).Text
            Sql = "select * from tb_Customer where Cus_ID='" & Names.Replace("'", "''") & "'"
            Dim ST_tb_Customer As DataTable = cmd_excuteTeDataTable()
            With frm_invoice_ad
                .Txt_Cus_ID.Text = (ST_tb_Customer.Rows(0).Item("Cus_ID")).ToString
                .Txt_CusName.Text = (ST_tb_Customer.Rows(0).Item("Cus_Name_Last")).ToString
                ' Both address lines and the phone are joined into one box, separated by single
                ' spaces.
                .Txt_CusAdd.Text = (ST_tb_Customer.Rows(0).Item("Cus_Address")).ToString & " " & (ST_tb_Customer.Rows(0).Item("Cus_Address2")).ToString & " " & (ST_tb_Customer.Rows(0).Item("Cus_Phone")).ToString
            End With
        Catch ex As Exception
            msg_error("กรุณาเลือก ข้อมูลลูกค้า ! " & ex.Message, "ผิดพลาด")
            Exit Sub
        End Try
        ' This line is reached only on success, because the Catch exits first.
        Me.Close()
    End Sub

    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles CheckButton1.Click
        Call PlaySoundEffect_Click()
        With frm_New_Customer
            .txt_Cus_ID.Focus()
            ' A remembered customer group is preset and its checkbox ticked.
            If My.Settings.Mem_Combo_Grp_Customer <> "" Then
                .Comb_grp_Cus.Text = My.Settings.Mem_Combo_Grp_Customer
                .Chk_Mem_Grp_Cus.Checked = True
            End If
            .GroupBox2_Credit.Visible = True
            .ShowDialog()
        End With
    End Sub


    Private Sub ListView1_KeyDown(sender As Object, e As KeyEventArgs) Handles ListView1.KeyDown
        If e.KeyCode = Keys.Escape Then
            ' Marking the key handled stops the ListView's default processing of it.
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
    Private Sub GetData_totexbox_Customer()
        Cursor.Current = Cursors.WaitCursor
        Try
            Dim item As Integer = ListView1.FocusedItem.Index
            Dim Names As String = ListView1.Items(item).SubItems(1).Text
            Sql = "select * from tb_Customer where Cus_ID='" & Names.Replace("'", "''") & "'"
            Dim ST_tb_Customer As DataTable = cmd_excuteTeDataTable()
            With frm_New_Customer
                .txt_Cus_ID.Text = (ST_tb_Customer.Rows(0).Item("Cus_ID")).ToString
                .Comb_grp_Cus.Text = (ST_tb_Customer.Rows(0).Item("Grp_Cus_Name")).ToString
                .txt_Cus_Name_Last.Text = (ST_tb_Customer.Rows(0).Item("Cus_Name_Last")).ToString
                .txt_Cus_Address.Text = (ST_tb_Customer.Rows(0).Item("Cus_Address")).ToString
                .txt_Cus_Address2.Text = (ST_tb_Customer.Rows(0).Item("Cus_Address2")).ToString
                .txt_Cus_Phone.Text = (ST_tb_Customer.Rows(0).Item("Cus_Phone")).ToString
                .txt_Cus_Email.Text = (ST_tb_Customer.Rows(0).Item("Cus_Email")).ToString
                .txt_Cus_Tax_ID.Text = (ST_tb_Customer.Rows(0).Item("Cus_Tax_ID")).ToString
                ' CDbl throws on a null value, which aborts the whole load into the outer Catch.
                ' The format turns 1234.5 into "1,234.50".
                .txt_Cus_Point.Text = CDbl(ST_tb_Customer.Rows(0).Item("Cus_Point")).ToString("#,##0.00")
                .Chk_Credit.Checked = CDbl(ST_tb_Customer.Rows(0).Item("Cus_Credit")) <> 0
                .Txt_Credit_Date.Text = (ST_tb_Customer.Rows(0).Item("Cus_Credit_date")).ToString
                .Txt_Cus_Point_value.Text = CDbl(ST_tb_Customer.Rows(0).Item("Cus_Point_Value")).ToString("#,##0.00")
                .Txt_Mouney_Bath.Text = CDbl(ST_tb_Customer.Rows(0).Item("Cus_Mouney")).ToString("#,##0.00")
                .Chk_Print_Post.Checked = CDbl(ST_tb_Customer.Rows(0).Item("Cus_Print_Post")) <> 0
                .PictureBox1.Image = Nothing
                ' A missing or unreadable picture is ignored, so the PictureBox stays cleared by
                ' the line above.
                Try
                    Dim MyData_pic As Byte() = ST_tb_Customer.Rows(0).Item("Cus_pic")
                    .PictureBox1.Image = Image.FromStream(New MemoryStream(MyData_pic))
                Catch ex As Exception
                End Try
                ' This puts the form in edit mode: the ID is locked, Save is swapped for Update,
                ' and the credit group is hidden, unlike the new-customer path.
                .txt_Cus_ID.Enabled = False
                .btn_Save.Visible = False
                .btn_Update_Cus.Visible = True
                .GroupBox2_Credit.Visible = False
            End With
        Catch ex As Exception
            msg_error("กรุณาเลือก CustomerID ! " & ex.Message, "ผิดพลาด")
            Exit Sub
        End Try
        ' The dialog opens only after a complete fill, because the Catch exits before this line.
        frm_New_Customer.ShowDialog()
    End Sub
End Class
