''' <summary>
''' Lists up to 100 dealers from TB_Dealer, filtered by group and by a name-or-phone search, and
''' passes the chosen one to another form. Load fills the group combo and picks a default group.
''' Each group change or keystroke in the search box reruns Search_Data, which rebuilds ListView1.
''' Double-clicking a row runs Get_Dat_Listview, where the form's Text decides whether the
''' purchase-order form or the claim form is filled before this form closes. The add button opens
''' frm_Dealer_ad as a dialog with its own copy of the group list.
''' </summary>
Public Class frm_Dealer_Select

    Private Sub frm_Dealer_Select_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        M_cd.Sql = "SELECT Distinct TOP(100) DL_Group FROM TB_Dealer ORDER BY DL_Group ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Combo_Group_DL)
        ' The all-groups entry is appended after the groups loaded from the database, so it
        ' appears last in the combo.
        Combo_Group_DL.Items.Add("ทั้งหมด")
        If Text = "เลือกเจ้าหนี้เพื่อจ่ายการเคลม" Then
            Combo_Group_DL.Text = "เจ้าหนี้งานเคลม"
        Else
            Combo_Group_DL.Text = "ทั้งหมด"
        End If
        ' Searching here fills the list for the default group as soon as the form opens.
        Search_Data()
    End Sub
    'เพิ่ม ผู้จำหน่าย
    Private Sub Btn_Open_Click(sender As Object, e As EventArgs) Handles Btn_Open.Click
        With frm_Dealer_ad
            M_cd.Sql = "SELECT Distinct TOP(100) DL_Group FROM TB_Dealer ORDER BY DL_Group ASC"
            M_cd.cmd_excuteComboBoxAndListBox(.Combo_Group_DL)
            .Combo_Group_DL.Items.Add("ทั้งหมด")
            .ShowDialog()
        End With
    End Sub
    'Combo หมวดหมู่
    Private Sub Combo_Group_DL_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Group_DL.SelectedIndexChanged
        Search_Data()
    End Sub
    'ค้นหา
    Private Sub txt_Search_KeyUp(sender As Object, e As KeyEventArgs) Handles txt_Search.KeyUp
        Search_Data()
    End Sub
    Friend Sub Search_Data()
        Try
            ' The all-groups entry drops the group condition, while any other choice must match
            ' DL_Group exactly. Both branches match the search text anywhere in the name or phone,
            ' so an empty box returns the first 100 rows.
            If Combo_Group_DL.Text = "ทั้งหมด" Then
                M_cd.Sql = $"select TOP(100) DL_ID,DL_Name,DL_ad1,DL_ad2,DL_ad3,DL_ad4,DL_ad5,DL_ad6,DL_ad7,DL_Phone from TB_Dealer 
                    where (DL_Name LIKE '%" & M_gn.real_escape_string(txt_Search.Text) & "%' OR DL_Phone LIKE '%" & M_gn.real_escape_string(txt_Search.Text) & "%')"
            Else
                M_cd.Sql = $"select TOP(100) DL_ID, DL_Name, DL_ad1, DL_ad2, DL_ad3, DL_ad4, DL_ad5, DL_ad6, DL_ad7, DL_Phone from TB_Dealer WHERE DL_Group = '{M_gn.real_escape_string(Combo_Group_DL.Text)}' AND (DL_Name LIKE '%{M_gn.real_escape_string(txt_Search.Text)}%' OR DL_Phone LIKE '%{M_gn.real_escape_string(txt_Search.Text)}%')"
            End If
            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
            Me.ListView1.Items.Clear()
            For i As Integer = 0 To dt.Rows.Count - 1
                Dim item(6) As String
                ' The list was just cleared, so the count plus one gives a 1-based row number; the
                ' third row shows 3.
                item(0) = ListView1.Items.Count + 1
                item(1) = dt.Rows(i).Item("DL_ID").ToString
                item(2) = dt.Rows(i).Item("DL_Name").ToString
                ' The seven address parts are joined with single spaces, and empty parts still
                ' leave their spaces.
                item(3) = dt.Rows(i).Item("DL_ad1").ToString & " " & dt.Rows(i).Item("DL_ad2").ToString & " " & dt.Rows(i).Item("DL_ad3").ToString & " " & dt.Rows(i).Item("DL_ad4").ToString & " " & dt.Rows(i).Item("DL_ad5").ToString & " " & dt.Rows(i).Item("DL_ad6").ToString & " " & dt.Rows(i).Item("DL_ad7").ToString
                item(4) = dt.Rows(i).Item("DL_Phone").ToString
                Dim Lvt As New ListViewItem(item)
                ListView1.Items.Add(Lvt)
            Next
            ' Rows are striped in pairs. With 5 rows, i takes 0 and 2, which colours rows 0 to 3,
            ' and row 4 keeps its default colour.
            For i As Integer = 0 To ListView1.Items.Count - 2 Step +2
                ListView1.Items.Item(i).BackColor = Color.White
                ListView1.Items.Item(i + 1).BackColor = Color.LightYellow
            Next
        Catch ex As Exception
            ' A failure in the query or the fill shows a message instead of throwing, and the list
            ' may be left empty or partly filled.
            M_cd.msg_confirm("เรียกข้อมูลผิดพลาด " & ex.Message, "แจ้งเตือน")
        End Try
    End Sub
    'เลือกผู้จำหน่าย
    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        Get_Dat_Listview()
    End Sub
    Private Sub Get_Dat_Listview()
        Cursor.Current = Cursors.WaitCursor

        If ListView1.SelectedItems.Count > 0 Then
            ' The row is taken from the focused item, and the ID and name are read from columns 1
            ' and 2 as Search_Data filled them.
            Dim i As Integer = ListView1.FocusedItem.Index
            Dim DL_ID As String = ListView1.Items(i).SubItems(1).Text
            Dim DL_Name As String = ListView1.Items(i).SubItems(2).Text
            ' The full dealer row is read again by ID, but only the claim branch uses it.
            M_cd.Sql = "select * from TB_Dealer Where DL_ID='" & M_gn.real_escape_string(DL_ID) & "'"
            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable

            If Text = "เลือกเจ้าหนี้เพื่ออกใบสั่งซื้อ" Then
                With frm_PO_Create_bill
                    .supplier_id = DL_ID
                    .Txt_Bil_DL_ID.Text = DL_ID
                    .txt_dl_Name.Text = DL_Name
                    .ShowName_project_home()
                End With
            ElseIf Text = "เลือกเจ้าหนี้เพื่อจ่ายการเคลม" Then
                With frm_Bil_Claim_ad
                    .Txt_DL_ID.Text = DL_ID
                    ' If no row comes back, only the ID is set on the claim form.
                    If dt.Rows.Count > 0 Then
                        .Txt_DL_Name.Text = dt.Rows(0)("DL_Name").ToString
                        .Txt_DL_Add.Text = dt.Rows(0)("DL_ad1").ToString & " " & dt.Rows(0)("DL_ad2").ToString & " " & dt.Rows(0)("DL_ad3").ToString & " " & dt.Rows(0)("DL_ad4").ToString & " " & dt.Rows(0)("DL_ad5").ToString & " " & dt.Rows(0)("DL_ad6").ToString & " " & dt.Rows(0)("DL_ad7").ToString
                    End If
                End With
            End If
            ' The form closes for any title, including one that matches neither branch, in which
            ' case nothing is passed on.
            Close()

        Else
            M_cd.msg_confirm("กรุณาเลือกรายการ !", "แจ้งเตือน")
        End If
    End Sub

End Class
