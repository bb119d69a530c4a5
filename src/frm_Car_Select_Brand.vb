''' <summary>
''' Lists the car brands stored in tb_Car_Bran so the user can filter them and pick one. Loading and
''' searching fill the ListView the same way: each sets M_cn.Sql, fetches a DataTable, numbers the
''' rows and shades every other one. A double-click looks the chosen brand up again, writes it into
''' frm_Ad_New_Car's brand combo box and closes this form.
''' </summary>
Public Class frm_Car_Select_Brand
    Private Sub frm_Car_Select_Brand_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call Reset_Listview()
    End Sub
    Friend Sub Reset_Listview()
        M_cn.Sql = "select * from tb_Car_Bran"
        Dim tb As DataTable = M_cn.cmd_excuteTeDataTable()
        ListView1.Items.Clear()
        For i = 0 To tb.Rows.Count - 1
            Dim DDD(5) As String
            ' Row numbers come from the current item count, so they run 1, 2, 3 in the order the
            ' rows are added.
            DDD(0) = ListView1.Items.Count + 1
            DDD(1) = tb.Rows(i)("Car_Bran")
            Dim lvi As New ListViewItem(DDD)
            ListView1.Items.Add(lvi)
        Next

        ' Rows are colored in pairs, so with an odd count such as 5, a takes 0 and 2 and the last
        ' row keeps its default color.
        For a As Integer = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items(a).BackColor = Color.White
            ListView1.Items(a + 1).BackColor = Color.LightYellow
        Next
    End Sub
    Private Sub txt_Search_TextChanged(sender As Object, e As EventArgs) Handles txt_Search.TextChanged
        Call Search_data()
    End Sub
    Friend Sub Search_data()
        ' Doubling single quotes lets names containing an apostrophe match, and empty text gives
        ' '%%', which lists every brand.
        M_cn.Sql = "select * from tb_Car_Bran where Car_Bran like '%" & txt_Search.Text.Replace("'", "''") & "%'"
        Dim tb As DataTable = M_cn.cmd_excuteTeDataTable()
        ListView1.Items.Clear()
        For i = 0 To tb.Rows.Count - 1
            Dim DDD(5) As String
            DDD(0) = ListView1.Items.Count + 1
            DDD(1) = tb.Rows(i)("Car_Bran")
            Dim lvi As New ListViewItem(DDD)
            ListView1.Items.Add(lvi)
        Next

        For a As Integer = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items(a).BackColor = Color.White
            ListView1.Items(a + 1).BackColor = Color.LightYellow
        Next
    End Sub
    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        GetData_totexbox()
    End Sub
    Private Sub GetData_totexbox()
        Try

            ' With no focused item this throws, so the Catch shows the message and the form stays
            ' open.
            Dim i As Integer = ListView1.FocusedItem.Index
            Dim refno As String
            refno = ListView1.Items(i).SubItems.Item(1).Text

            M_cn.Sql = "select * from tb_Car_Bran where Car_Bran='" & refno.Replace("'", "''") & "'"
            Dim tb As DataTable = M_cn.cmd_excuteTeDataTable()
            With frm_Ad_New_Car
                .Comb_Car_New_Brand.Text = tb.Rows(0)("Car_Bran").ToString
            End With
        Catch ex As Exception
            M_cn.msg_error("กรุณาเลือก ยี่ห้อรถยนต์ ! " & ex.Message, "ผิดพลาด")
            Return
        End Try

        ' The form closes only after the brand is copied without error.
        Me.Close()
    End Sub

    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles CheckButton1.Click
        M_gn.PlaySoundEffect_Click()
        frm_New_Grp_Prd.btn_Save.Visible = True
        frm_Car_Brand.ShowDialog()
    End Sub

    Private Sub CheckButton2_Click(sender As Object, e As EventArgs) Handles CheckButton2.Click
        Call Reset_Listview()
        ' Clearing non-empty text raises TextChanged, which runs Search_data again with empty text
        ' and relists every brand.
        txt_Search.Clear()
    End Sub
End Class
