''' <summary>
''' Loads every shop from tb_Shop, sorted by name, into ListView1 as numbered rows with alternating
''' white and light-yellow backgrounds; double-clicking a row only plays a click sound and shows an
''' error message.
''' </summary>
Public Class frm_Shop_Select
    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick

        M_gn.PlaySoundEffect_Click()

        msg_error("ฟังชั่นนี้ยังไม่เปิดให้ใช้งาน แนะนำให้ปิดโปรแกรม แล้วล็อกอินด้วย ยูเชอร์ผู้ใช้งานประจำชื่อร้าน !", "ผิดพลาด")
    End Sub

    Private Sub frm_Shop_Select_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Sql = "select * from tb_Shop ORDER BY Shop_Name ASC"
        Dim ds_Shop As DataTable = cmd_excuteTeDataTable()

        ListView1.Items.Clear()
        For i = 0 To ds_Shop.Rows.Count - 1
            Dim vary(10) As String
            ' Column 0 is a 1-based row number taken from the current item count.
            vary(0) = ListView1.Items.Count + 1
            vary(1) = ds_Shop.Rows(i)("Shop_ID")
            vary(2) = ds_Shop.Rows(i)("Shop_Name")
            vary(3) = ds_Shop.Rows(i)("Shop_Detail")
            vary(4) = ds_Shop.Rows(i)("Shop_Address")
            vary(5) = ds_Shop.Rows(i)("Shop_Phone")
            vary(6) = ds_Shop.Rows(i)("Shop_Email")

            Dim ls As New ListViewItem(vary)
            ListView1.Items.Add(ls)

        Next

        ' The upper bound Count - 2 keeps x + 1 in range; with 5 rows x runs 0 and 2, so row 5
        ' keeps its default colour.
        For x = 0 To ListView1.Items.Count - 2 Step +2
            ListView1.Items(x).BackColor = Color.White
            ListView1.Items(x + 1).BackColor = Color.LightYellow
        Next
    End Sub
End Class
