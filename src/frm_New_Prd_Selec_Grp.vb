' Lets the user pick a product group from tb_Gruop_Product and copies the chosen group's ID and
' name into frm_New_Product's label and combo box. On load and on every change to the search box,
' Search_Data refills the list. The reset button calls Reset_Listview, which loads all groups
' sorted by name. Double-clicking a row looks that group up again by its ID, fills the other form
' and closes this one. Each loader assigns the shared Sql variable before calling
' cmd_excuteTeDataTable, which takes no arguments, so the query must be set first.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors

Public Class frm_New_Prd_Selec_Grp
    Private Sub CheckButton2_Click(sender As Object, e As EventArgs) Handles CheckButton2.Click
        PlaySoundEffect_Click()
        Reset_Listview()
        txt_Search.Text = ""
        txt_Search.Focus()
    End Sub
    Private Sub frm_New_Prd_Selec_Grp_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call Search_Data()
        txt_Search.Focus()
        txt_Search.SelectAll()
    End Sub
    Friend Sub Reset_Listview()
        Sql = "select * from tb_Gruop_Product ORDER BY Grp_prd_Name ASC "
        Dim dt As DataTable = cmd_excuteTeDataTable()
        ListView_Grp_Prd.Items.Clear()
        For i = 0 To dt.Rows.Count - 1 'ส่งฐานข้อมูลเข้าlistview
            Dim items(5) As String
            ' Column 0 is a running row number taken from the current item count, so after the
            ' clear it counts 1, 2, 3 and so on.
            items(0) = ListView_Grp_Prd.Items.Count + 1
            items(1) = dt.Rows(i)("Grp_prd_ID")
            items(2) = dt.Rows(i)("Grp_prd_Name")
            items(3) = dt.Rows(i)("Grp_prd_Remark")
            Dim lvtems As New ListViewItem(items)
            ListView_Grp_Prd.Items.Add(lvtems)
        Next
        ' Rows are striped in pairs, and the loop stops at Count - 2 so that nub2 + 1 stays in
        ' range. With 5 rows it colours rows 0 to 3, and row 4 keeps its default colour.
        For nub2 As Integer = 0 To ListView_Grp_Prd.Items.Count - 2 Step 2               'loop ถมสีตารางใหม่
            ListView_Grp_Prd.Items.Item(nub2).BackColor = Color.White
            ListView_Grp_Prd.Items.Item(nub2 + 1).BackColor = Color.LightYellow
        Next
    End Sub
    Private Sub txt_Search_TextChanged(sender As Object, e As EventArgs) Handles txt_Search.TextChanged
        Call Search_Data()
    End Sub
    Private Sub Search_Data()
        ' The search text is matched anywhere within the ID, name or remark. Single quotes are
        ' doubled so the text stays inside the string literal.
        Sql = String.Format("select * from tb_Gruop_Product where Grp_prd_ID like '%{0}%' or Grp_prd_Name like '%{0}%' or Grp_prd_Remark like '%{0}%'", txt_Search.Text.Replace("'", "''"))
        Dim dt As DataTable = cmd_excuteTeDataTable()
        ListView_Grp_Prd.Items.Clear()
        For i = 0 To dt.Rows.Count - 1 'ส่งฐานข้อมูลเข้าlistview
            Dim items(5) As String
            items(0) = ListView_Grp_Prd.Items.Count + 1
            items(1) = dt.Rows(i)("Grp_prd_ID")
            items(2) = dt.Rows(i)("Grp_prd_Name")
            items(3) = dt.Rows(i)("Grp_prd_Remark")
            Dim lvtems As New ListViewItem(items)
            ListView_Grp_Prd.Items.Add(lvtems)
        Next
        For nub2 As Integer = 0 To ListView_Grp_Prd.Items.Count - 2 Step 2               'loop ถมสีตารางใหม่
            ListView_Grp_Prd.Items.Item(nub2).BackColor = Color.White
            ListView_Grp_Prd.Items.Item(nub2 + 1).BackColor = Color.LightYellow
        Next
    End Sub
    Private Sub ListView_Grp_Prd_DoubleClick(sender As Object, e As EventArgs) Handles ListView_Grp_Prd.DoubleClick
        GetData_totexbox()
    End Sub
    Private Sub GetData_totexbox()
        Try
            ' FocusedItem is Nothing when no row has focus, which throws here and lands in the
            ' Catch. dt.Rows(0) also throws if no row comes back for the ID.
            Dim indexeset As Integer = ListView_Grp_Prd.FocusedItem.Index
            Dim ID_select As String = ListView_Grp_Prd.Items(indexeset).SubItems(1).Text

            Sql = "select * from tb_Gruop_Product where Grp_prd_ID='" & ID_select.Replace("'", "''") & "'"
            Dim dt As DataTable = cmd_excuteTeDataTable()


            With frm_New_Product
                .lBL_Grub_ID.Text = dt.Rows(0)("Grp_prd_ID").ToString()
                .Combo_Grub_Name.Text = dt.Rows(0)("Grp_prd_Name").ToString()

            End With

        Catch ex As Exception
            msg_error("กรุณาเลือก GroupID ! " & ex.Message, "ผิดพลาด")
            Return
        End Try
        ' Reached only on success, because the Catch returns early and leaves the picker open.
        txt_Search.Focus()
        txt_Search.SelectAll()
        Me.Close()
    End Sub

    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles CheckButton1.Click
        PlaySoundEffect_Click()
        frm_New_Grp_Prd.btn_Save.Visible = True

        ' Opens the group-entry dialog modally; this handler resumes only after it closes.
        frm_New_Grp_Prd.ShowDialog()
    End Sub

    Private Sub ListView_Grp_Prd_Click(sender As Object, e As EventArgs) Handles ListView_Grp_Prd.Click
        PlaySoundEffect_Click()
    End Sub
End Class
