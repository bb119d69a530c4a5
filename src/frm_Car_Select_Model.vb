' Lists car models from tb_Car_Model in a ListView, filtered by the brand chosen on frm_Ad_New_Car
' and by the search text, and writes the picked model back to that form's model combo.
' Reset_Listview and Search_data fill the same numbered, striped rows. Double-click and the save
' button both pick through GetData_totexbox. Every query sets the shared M_cn.Sql before calling
' cmd_excuteTeDataTable, so that order must be kept.
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraEditors

Public Class frm_Car_Select_Model

    Private Sub frm_Car_Select_Model_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Friend Sub Reset_Listview()
        If frm_Ad_New_Car.Comb_Car_New_Brand.Text = "" Then
            M_cn.Sql = "select * from tb_Car_Model"
        Else
            ' Doubling single quotes keeps a brand such as O'Neil inside the SQL string literal.
            M_cn.Sql =
                "select * from tb_Car_Model where Car_Bran= '" & frm_Ad_New_Car.Comb_Car_New_Brand.Text.Replace("'", "''") & "'"
        End If
        Dim C_Dat As DataTable = M_cn.cmd_excuteTeDataTable
        ListView1.Items.Clear()

        For i As Integer = 0 To C_Dat.Rows.Count - 1

            Dim itm(5) As String
            ' The first column is a 1-based row number, because Count grows with each Add.
            itm(0) = ListView1.Items.Count + 1
            itm(1) = C_Dat.Rows(i)("Car_Bran")
            itm(2) = C_Dat.Rows(i)("Car_Model")

            Dim lvi As ListViewItem = New ListViewItem(itm)
            ListView1.Items.Add(lvi)

        Next
        ' Rows are striped in pairs, and the bound Count - 2 keeps x + 1 in range. With 4 items, x
        ' is 0 and then 2, which colors items 0 to 3. With 0 or 1 items the loop does not run.
        For x As Integer = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items(x).BackColor = Color.White
            ListView1.Items(x + 1).BackColor = Color.LightYellow
        Next
    End Sub

    Private Sub txt_Search_TextChanged(sender As Object, e As EventArgs) Handles txt_Search.TextChanged
        Search_data()
    End Sub

    Friend Sub Search_data()
        If frm_Ad_New_Car.Comb_Car_New_Brand.Text = "" Then
            M_cn.Sql = "select * from tb_Car_Model"
        Else
            M_cn.Sql = String.Format(
                "select * from tb_Car_Model where Car_Bran= '" & frm_Ad_New_Car.Comb_Car_New_Brand.Text.Replace("'", "''").Replace("{", "{{").Replace("}", "}}") & "' AND Car_Model like '%{0}%'",
                txt_Search.Text.Replace("'", "''"))
        End If

        Dim C_Dat As DataTable = M_cn.cmd_excuteTeDataTable
        ListView1.Items.Clear()

        For i As Integer = 0 To C_Dat.Rows.Count - 1

            Dim itm(5) As String
            itm(0) = ListView1.Items.Count + 1
            itm(1) = C_Dat.Rows(i)("Car_Bran")
            itm(2) = C_Dat.Rows(i)("Car_Model")

            Dim lvi As ListViewItem = New ListViewItem(itm)
            ListView1.Items.Add(lvi)
        Next
        For x As Integer = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items(x).BackColor = Color.White
            ListView1.Items(x + 1).BackColor = Color.LightYellow
        Next
    End Sub

    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        GetData_totexbox()
    End Sub

    Private Sub GetData_totexbox()
        Try
            ' When no item is focused, or the query returns no rows, an exception is raised. The
            ' catch shows the error and returns before Close, so the form stays open.
            Dim n As Integer = ListView1.FocusedItem.Index
            Dim s1 As String = ListView1.Items(n).SubItems(2).Text
            M_cn.Sql = "select * from tb_Car_Model where Car_Model='" & s1.Replace("'", "''") & "'"
            Dim C_Dat As DataTable = M_cn.cmd_excuteTeDataTable
            With frm_Ad_New_Car
                .Comb_Car_New_Model.Text = C_Dat.Rows(0)("Car_Model").ToString()
            End With
        Catch ex As Exception
            M_cn.msg_error("กรุณาเลือก รุ่นห้อรถยนต์ ! " & ex.Message, "ผิดพลาด")
            Return
        End Try
        Close()
    End Sub

    Private Sub btn_Ad_Save_Click(sender As Object, e As EventArgs) Handles btn_Ad_Save.Click
        M_gn.PlaySoundEffect_Click()
        GetData_totexbox()
    End Sub

    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles CheckButton1.Click
        M_gn.PlaySoundEffect_Click()
        ' The save button on frm_New_Grp_Prd is shown before frm_Car_Model opens modally.
        frm_New_Grp_Prd.btn_Save.Visible = True
        frm_Car_Model.ShowDialog()
    End Sub

    Private Sub CheckButton2_Click(sender As Object, e As EventArgs) Handles CheckButton2.Click
        Reset_Listview()
        ' When the box held text, clearing it raises TextChanged, which runs Search_data again.
        txt_Search.Clear()
    End Sub
End Class
