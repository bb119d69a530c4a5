' Lists up to 100 TB_Type rows that match the search box, and lets the user pick, edit, add or
' copy a type through other forms. Each query is written into the shared Sql variable just before
' cmd_excuteTeDataTable is called, so the two must stay paired in that order. A double-click
' copies the focused type's ID and name into Frm_Guarantee_Ful_Ad and closes this form. The other
' buttons prepare Frm_Type_Ad, or Frm_Copy_Type_Ad, and show it modally.
Imports System.Data.SqlClient
Imports System.Windows.Forms.ListView
Imports DevExpress.Utils.StyleFormatConditions
Public Class Frm_Type_Select
    Private Sub Frm_Type_Select_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        ' Runs the search with the current box text, so the first 100 types by TY_ID appear as
        ' soon as the form opens.
        Call Search_Data()
    End Sub

    Private Sub Btn_Open_Click(sender As Object, e As EventArgs) Handles Btn_Open.Click
        With Frm_Type_Ad
            .genarate_ID_Auto()
            .btn_Save.Text = "บันทึกข้อมูล"
            .btn_Save.ForeColor = Color.Blue
            .ShowDialog()
        End With
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Call Search_Data()
    End Sub

    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs) Handles Btn_Reset.Click
        txt_Search.Text = ""
        Call Search_Data()
    End Sub
    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        ' Marking Enter as handled keeps the key from reaching the text box while it triggers the
        ' search.
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            Call Search_Data()
        End If
    End Sub
    Friend Sub Search_Data()
        Cursor.Current = Cursors.WaitCursor
        ' Doubling single quotes keeps the search text inside the SQL string literal. The same
        ' text is matched as a substring of either ID or name, so typing ab finds rows whose ID or
        ' name contains ab.
        Sql = String.Format("select TOP(100) * from TB_Type where TY_ID like '%{0}%' or TY_Name like '%{0}%' Order By TY_ID ASC ", txt_Search.Text.Replace("'", "''"))
        Dim tbs As DataTable = cmd_excuteTeDataTable()
        ListView1.Items.Clear()
        For i As Integer = 0 To tbs.Rows.Count - 1
            Dim ar(3) As String
            ' Because the list was just cleared, Count+1 gives a 1-based row number equal to i+1.
            ar(0) = ListView1.Items.Count + 1
            ar(1) = tbs.Rows(i).Item("TY_ID").ToString
            ar(2) = tbs.Rows(i).Item("TY_Name").ToString
            Dim lv As New ListViewItem(ar)
            ListView1.Items.Add(lv)
        Next
        ' Rows are coloured in pairs. With 5 rows, k takes 0 and 2, so rows 0 to 3 are striped and
        ' the last row keeps its default colour.
        For k As Integer = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items(k).BackColor = Color.White
            ListView1.Items(k + 1).BackColor = Color.LightYellow
        Next
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        Call Get_Dat_Listview()
    End Sub
    Private Sub Get_Dat_Listview()
        Cursor.Current = Cursors.WaitCursor
        If ListView1.SelectedItems.Count > 0 Then
            Dim indexx As New Integer
            ' The focused item, not SelectedItems(0), decides which row is returned.
            indexx = ListView1.FocusedItem.Index
            Dim Ty_ID As String = ListView1.Items(indexx).SubItems(1).Text
            Dim Ty_Name As String = ListView1.Items(indexx).SubItems(2).Text
            With Frm_Guarantee_Ful_Ad
                .Txt_Type_ID.Text = Ty_ID
                .Txt_Type_Name.Text = Ty_Name
            End With
            Me.Close()
        Else
            msg_confirm("กรุณาเลือกรายการ !", "แจ้งเตือน")
        End If
    End Sub

    Private Sub Btn_Open_Bill_Click(sender As Object, e As EventArgs) Handles Btn_Open_Bill.Click
        Cursor.Current = Cursors.WaitCursor
        If ListView1.SelectedItems.Count > 0 Then
            Dim ID_index As New Integer
            ID_index = ListView1.FocusedItem.Index

            Dim TY_ID As String = ListView1.Items(ID_index).SubItems(1).Text

            With Frm_Type_Ad
                Sql = "select * from TB_Type Where TY_ID='" & TY_ID.Replace("'", "''") & "'"
                Dim tb_Data As DataTable = cmd_excuteTeDataTable()
                .Txt_Bil_ID.Text = tb_Data.Rows(0).Item("TY_ID").ToString
                .Txt_Type_Name.Text = tb_Data.Rows(0).Item("TY_Name").ToString

                With .DataGridView1

                    ' The grid layout is rebuilt on every open, and only column 2, which holds
                    ' TYS_Detail, is editable.
                    .ColumnCount = 3
                    .Columns(0).Name = "ลำดับ"
                    .Columns(1).Name = "จุดหัวข้อ"
                    .Columns(2).Name = "ข้อมูลตีพิพม์เอกสาร"
                    .AllowUserToResizeColumns = True
                    .AllowUserToResizeRows = True
                    .AllowUserToAddRows = False
                    .AllowUserToDeleteRows = False
                    .Font = New Font("Tahoma", 12, FontStyle.Regular)
                    .Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                    .Columns(0).Width = 50
                    .Columns(1).Width = 100
                    .Columns(2).Width = 1500
                    .Columns(0).ReadOnly = True
                    .Columns(1).ReadOnly = True
                    .Columns(2).ReadOnly = False

                    Sql = String.Format("Select * From TB_Type_Sub Where TY_ID='" & TY_ID.Replace("'", "''") & "'")
                    Dim T_Sub As DataTable = cmd_excuteTeDataTable()
                    ' Clearing first drops rows left from an earlier open of the same Frm_Type_Ad
                    ' instance. Row X then gets TYS_ID, a red label numbered X+1, and TYS_Detail.
                    .Rows.Clear()
                    For X As Integer = 0 To T_Sub.Rows.Count - 1
                        .Rows.Add()
                        .Rows(X).Height = 50
                        .Rows(X).Cells(0).Value = T_Sub.Rows(X).Item("TYS_ID").ToString
                        .Rows(X).Cells(1).Value = "จุด " & X + 1
                        .Rows(X).Cells(2).Value = T_Sub.Rows(X).Item("TYS_Detail").ToString
                        .Rows(X).Cells(1).Style.ForeColor = Color.Red
                    Next
                End With

                .btn_Save.Text = "แก้ใขข้อมูล"
                .btn_Save.ForeColor = Color.Red

                Sql = "select * from tb_User_Account where Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "'"
                Dim DT_Use As DataTable = cmd_excuteTeDataTable()
                ' Saving is enabled only when the Chk_12 column equals "1" for the user named in
                ' Frm_main's username label.
                If DT_Use.Rows(0).Item("Chk_12") = "1" Then
                    .btn_Save.Enabled = True
                Else
                    .btn_Save.Enabled = False
                End If

                .ShowDialog()
            End With
        Else
            msg_confirm("กรุณาเลือกรายการ !", "แจ้งเตือน")
        End If
    End Sub

    Private Sub Btn_Coppy_Type_Click(sender As Object, e As EventArgs) Handles Btn_Coppy_Type.Click
        If ListView1.SelectedItems.Count > 0 Then
            Dim ID_index As New Integer
            ID_index = ListView1.FocusedItem.Index

            Dim TY_ID As String = ListView1.Items(ID_index).SubItems(1).Text
            With Frm_Copy_Type_Ad
                .Lbl_OLD_Bil_ID.Text = TY_ID
                ' Passes the source ID through a label and blanks the new name before opening the
                ' copy form. Nothing happens when no row is selected.
                .Txt_Type_Name.Text = ""
                .ShowDialog()
            End With
        End If
    End Sub
End Class
