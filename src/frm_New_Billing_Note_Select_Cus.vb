' Lets the user pick a customer with delivery-note sales in the current shop, then copies that
' customer's details into frm_New_Billing_Note and closes. Loading the form and typing in the
' search box each assign the shared Sql string just before calling cmd_excuteTeDataTable. Each
' then rebuilds ListView1 with a row number, customer ID and name, and stripes the rows.
' Double-clicking a row reads that customer from tb_Customer, fills the billing form's labels and
' refreshes that form's own list.
Imports DevExpress.XtraEditors

Public Class frm_New_Billing_Note_Select_Cus
    Private Sub frm_New_Billing_Note_Select_Cus_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Reset_Listview()
    End Sub
    Friend Sub Reset_Listview()
        Cursor.Current = Cursors.WaitCursor
        ' Grouping by ID and name lists each customer once, however many delivery-note sales it
        ' has. Single quotes are doubled so the shop ID stays inside the SQL literal.
        Sql = "select Cus_ID,Cus_Name from tb_Sale where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "' AND SA_Status='DELIVERY NOTE' Group By Cus_ID,Cus_Name"
        Dim dt As DataTable = cmd_excuteTeDataTable()
        ListView1.Items.Clear()
        For i As Integer = 0 To dt.Rows.Count - 1
            Dim item_list(3) As String
            ' The number comes from the count before the add, so rows are numbered 1, 2, 3 in
            ' order.
            item_list(0) = ListView1.Items.Count + 1
            item_list(1) = dt.Rows(i)("Cus_ID")
            item_list(2) = dt.Rows(i)("Cus_Name").ToString
            Dim item As New ListViewItem(item_list)
            ListView1.Items.Add(item)
        Next
        Color_Lisviw1()
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub Color_Lisviw1()
        ' The loop steps by two and stops at Count-2. With 5 items it colours pairs (0,1) and
        ' (2,3), and item 4 keeps its default colour. With 0 or 1 items it does nothing.
        For i As Integer = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items(i).BackColor = Color.White
            ListView1.Items(i + 1).BackColor = Color.LightYellow
        Next
    End Sub
    Private Sub txt_Search_TextChanged(sender As Object, e As EventArgs) Handles txt_Search.TextChanged
        ' The typed text may match anywhere in the name. An empty box matches every name and gives
        ' the same list as Reset_Listview.
        Sql = "select Cus_ID,Cus_Name from tb_Sale where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "' AND Cus_Name like '%" & txt_Search.Text.Replace("'", "''") & "%' AND SA_Status='DELIVERY NOTE' GROUP BY Cus_ID,Cus_Name"
        Dim dt As DataTable = cmd_excuteTeDataTable()
        ListView1.Items.Clear()
        For i As Integer = 0 To dt.Rows.Count - 1
            Dim item_list(3) As String
            item_list(0) = ListView1.Items.Count + 1
            item_list(1) = dt.Rows(i)("Cus_ID")
            item_list(2) = dt.Rows(i)("Cus_Name")
            Dim item As New ListViewItem(item_list)
            ListView1.Items.Add(item)
        Next
        Color_Lisviw1()
    End Sub

    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        GetData_totexbox_New_Billing_Note()
    End Sub
    Private Sub GetData_totexbox_New_Billing_Note()
        Cursor.Current = Cursors.WaitCursor
        Try
            ' If no item is focused, this throws, the catch reports the error and the form stays
            ' open.
            Dim index As Integer = ListView1.FocusedItem.Index
            Dim Cus_ID As String = ListView1.Items(index).SubItems(1).Text
            Sql = "select * from tb_Customer where Cus_ID='" & Cus_ID.Replace("'", "''") & "'"
            Dim dt As DataTable = cmd_excuteTeDataTable()
            With frm_New_Billing_Note
                ' If tb_Customer has no matching row, Rows(0) throws here before any field is set.
                .Lbl_Cus_id.Text = dt.Rows(0)("Cus_ID").ToString
                .Txt_cus_ID.Text = dt.Rows(0)("Cus_ID").ToString
                .Lbl_Cus_Name.Text = dt.Rows(0)("Cus_Name_Last").ToString
                .Lbl_Cus_Address.Text = dt.Rows(0)("Cus_Address").ToString
                .Lbl_Cus_Address2.Text = dt.Rows(0)("Cus_Address2").ToString
                .Lbl_Cus_Email.Text = dt.Rows(0)("Cus_Email").ToString
                .Lbl_Cus_Phone.Text = dt.Rows(0)("Cus_Phone").ToString
                .Lbl_Cus_Tax_ID.Text = dt.Rows(0)("Cus_Tax_ID").ToString
                ' This runs only after every customer field on the billing form has been filled.
                .Reset_Listview()
            End With
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            msg_error(" ผิดพลาด ! " & ex.Message, "ผิดพลาด")
            ' Leaving here skips Me.Close, so the user can choose again.
            Exit Sub
        End Try
        Cursor.Current = Cursors.Default
        Me.Close()
    End Sub

    Private Sub btn_Refrest_Click(sender As Object, e As EventArgs) Handles btn_Refrest.Click
        ' Clearing the box raises TextChanged, which reloads the full unfiltered list.
        txt_Search.Text = ""
    End Sub
End Class
