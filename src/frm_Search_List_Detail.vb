' Lists the distinct Detail values from tb_Book_Bank whose Type matches Lbl_type and whose Detail
' contains the search text, numbered, with alternating row colours. Loading the form, typing, the
' clear button and the search button all rerun Search_Data. A double-clicked row, or the raw
' search text from the menu item, goes into frm_insert_Mouney's Combo_Detail; focus then moves to
' its Txt_Qty and this form closes.
Imports DevExpress.XtraEditors

Public Class frm_Search_List_Detail
    Private Sub frm_Search_List_Detail_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Search_Data()

        ' The colour uses the same Type test as Search_Data: green for the first type value, red
        ' otherwise.
        If Lbl_type.Text = "รายรับ" Then
            Lbl_Detail.ForeColor = Color.Green
        Else
            Lbl_Detail.ForeColor = Color.Red
        End If
    End Sub

    Private Sub txt_Search_TextChanged(sender As Object, e As EventArgs) Handles txt_Search.TextChanged
        Search_Data()
    End Sub

    Private Sub CheckButton2_Click(sender As Object, e As EventArgs) Handles CheckButton2.Click
        txt_Search.Text = ""
        Search_Data()
    End Sub

    Friend Sub Search_Data()
        ' Doubling single quotes stops a typed quote from ending the SQL literal that this text is
        ' joined into.
        Dim searchText As String = txt_Search.Text.Replace("'", "''")

        If Lbl_type.Text = "รายรับ" Then
            ' Grouping on Detail and Type returns each Detail once.
            Sql = String.Format("select Detail,Type from tb_Book_Bank Where Detail like '%" & searchText & "%' AND Type='รายรับ' Group By Detail,Type Order By Detail ASC")
        Else
            Sql = String.Format("select Detail,Type from tb_Book_Bank Where Detail like '%" & searchText & "%' AND Type='รายจ่าย' Group By Detail,Type Order By Detail ASC")
        End If

        Dim Dt As DataTable = cmd_excuteTeDataTable()

        ListView1.Items.Clear()
        For i As Integer = 0 To Dt.Rows.Count - 1
            Dim arr(2) As String

            ' Numbering follows query order: 1, 2, 3.
            arr(0) = ListView1.Items.Count + 1
            arr(1) = Dt.Rows(i).Item("Detail")

            Dim lsvitem As New ListViewItem(arr)
            ListView1.Items.Add(lsvitem)
        Next

        ' With 5 items, S takes 0 and 2, so item 4 keeps its default colour.
        For S As Integer = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items(S).BackColor = Color.White
            ListView1.Items(S + 1).BackColor = Color.LightYellow
        Next
    End Sub

    Private Sub frm_Search_Book_ACC_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        txt_Search.Text = ""
    End Sub

    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        Dim index As Integer = ListView1.FocusedItem.Index

        Dim Name As String = ListView1.Items(index).SubItems(1).Text

        With frm_insert_Mouney
            .Combo_Detail.Text = Name

            ' Clearing the box raises TextChanged, so Search_Data runs once more before the form
            ' closes.
            txt_Search.Text = ""

            .Txt_Qty.Focus()
            .Txt_Qty.SelectAll()
            Me.Close()
        End With

    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_Data()
    End Sub

    Private Sub Btn_Search_ArrowButtonClick(sender As Object, e As EventArgs) Handles Btn_Search.ArrowButtonClick
        ContextMenuStrip1.Show(Btn_Search, 0, Btn_Search.Height)
    End Sub

    Private Sub CealNewToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CealNewToolStripMenuItem.Click

        With frm_insert_Mouney
            .Combo_Detail.Text = txt_Search.Text

            txt_Search.Text = ""

            .Txt_Qty.Focus()
            .Txt_Qty.SelectAll()
            Me.Close()
        End With
    End Sub
End Class
