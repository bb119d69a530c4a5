''' <summary>
''' Lets the user pick a car colour for frm_Ad_New_Car. Search_Data fills ListView1 from
''' tb_Car_Color, filtered by that form's brand combo and txt_Search. A double-click or btn_Ad_Save
''' copies the chosen colour into that form's colour combo and closes this form. CheckButton1 opens
''' frm_Car_Color modally, and CheckButton2 clears the search and reloads the list.
''' </summary>
Public Class frm_Car_Select_Color
    Private Sub frm_Car_Select_Color_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    Private Sub txt_Search_TextChanged(sender As Object, e As EventArgs) Handles txt_Search.TextChanged
        Search_Data()
    End Sub

    Friend Sub Search_Data()

        ' With no brand selected, every colour is loaded and the search text is ignored.
        If frm_Ad_New_Car.Comb_Car_New_Brand.Text = "" Then
            M_cn.Sql = "select * from tb_Car_Color"
        Else
            M_cn.Sql = String.Format("select * from tb_Car_Color where Car_Bran= '" & frm_Ad_New_Car.Comb_Car_New_Brand.Text.Replace("'", "''") & "' AND Car_Color like '%{0}%'", txt_Search.Text.Replace("'", "''"))

        End If

        Dim dt As DataTable = M_cn.cmd_excuteTeDataTable()

        ListView1.Items.Clear()

        Dim i As Integer
        For i = 0 To dt.Rows.Count - 1
            Dim arr(5) As String

            ' Row numbers count from 1, so the third row added gets "3".
            arr(0) = ListView1.Items.Count + 1
            arr(1) = dt.Rows(i).Item("Car_Bran")
            arr(2) = dt.Rows(i).Item("Car_Color")
            Dim lvt As New ListViewItem(arr)
            ListView1.Items.Add(lvt)
        Next
        ' Rows are shaded in pairs, so with 5 rows the fifth keeps its default colour.
        For seg = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items.Item(seg).BackColor = Color.White
            ListView1.Items.Item(seg + 1).BackColor = Color.LightYellow
        Next
    End Sub

    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        GetData_totexbox()
    End Sub

    Private Sub GetData_totexbox()

        Try
            ' If nothing is focused, or the colour is no longer in the table, an exception lands
            ' in the Catch, which shows an error and leaves this form open.
            Dim row As Integer = ListView1.FocusedItem.Index
            Dim Car_Color As String = ListView1.Items.Item(row).SubItems(2).Text
            M_cn.Sql = "select * from tb_Car_Color where Car_Color='" & Car_Color.Replace("'", "''") & "'"
            Dim dt As DataTable = M_cn.cmd_excuteTeDataTable()
            With frm_Ad_New_Car
                .Comb_Car_New_Color.Text = dt.Rows(0).Item("Car_Color").ToString
            End With
        Catch ex As Exception
            M_cn.msg_error("กรุณาเลือก สีรถยนต์ ! " & ex.Message, "ผิดพลาด")
            Exit Sub

        End Try
        ' Reached only after a colour has been copied.
        Me.Close()

    End Sub

    Private Sub btn_Ad_Save_Click(sender As Object, e As EventArgs) Handles btn_Ad_Save.Click
        M_gn.PlaySoundEffect_Click()
        GetData_totexbox()
    End Sub

    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles CheckButton1.Click
        M_gn.PlaySoundEffect_Click()
        frm_New_Grp_Prd.btn_Save.Visible = True
        frm_Car_Color.ShowDialog()
    End Sub

    Private Sub CheckButton2_Click(sender As Object, e As EventArgs) Handles CheckButton2.Click
        txt_Search.Clear()
        Search_Data()
    End Sub
End Class
