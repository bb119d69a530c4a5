' Searches service records joined to their customers and lists up to 100 matches, then hands a
' chosen record to the Service_Ad_New form. The list is rebuilt on load, on the search button, on
' Enter in the search box, and when CheckButton2 clears the box. Double-clicking a row re-queries
' that record by its IMEI, copies its product fields and image into Service_Ad_New, and closes
' this form. Each query sets M_cd.Sql immediately before calling cmd_excuteTeDataTable, which
' returns the rows for that statement.
Imports System.IO

Public Class Ad_New_Myservice_Search
    Private Sub Ad_New_Myservice_Search_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Search_Data_Customer()
    End Sub

    Private Sub CheckButton2_Click(sender As Object, e As EventArgs) Handles CheckButton2.Click
        ' An empty search gives patterns like '%%', which match any non-null value, so the first
        ' 100 joined rows are listed.
        txt_Search.Text = ""
        Search_Data_Customer()
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_Data_Customer()
    End Sub
    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        'กด enter
        If e.KeyChar = ChrW(13) Then
            ' Marking the key handled stops the Enter character from reaching the text box.
            e.Handled = True
            Search_Data_Customer()
        End If

    End Sub
    Friend Sub Search_Data_Customer()
        ' Doubling single quotes keeps the typed text inside the SQL string literals.
        Dim searchText As String = txt_Search.Text.Replace("'", "''")
        M_cd.Sql = $"SELECT TOP(100) * From tb_Myservice A inner join tb_Customer B ON A.Cus_ID=B.Cus_ID where B.Cus_ID like '%{searchText}%' or B.Cus_Name_Last like '%{searchText}%' or B.Cus_Phone like '%{searchText}%' or A.Prd_ID like '%{searchText}%' or A.Prd_IMEI like '%{searchText}%' or A.Prd_Name like '%{searchText}%' or A.Prd_Bran like '%{searchText}%'"
        Dim dbtable As DataTable = CType(M_cd.cmd_excuteTeDataTable(), DataTable)
        ListView1.Items.Clear()
        For i As Integer = 0 To dbtable.Rows.Count - 1 Step +1
            Dim xItems As String() = New String(7) {}
            ' The row number counts from 1, since the list holds the rows added so far.
            xItems(0) = ListView1.Items.Count + 1
            xItems(1) = dbtable.Rows(i).Item("Prd_IMEI").ToString
            xItems(2) = dbtable.Rows(i).Item("Prd_Name").ToString
            xItems(3) = dbtable.Rows(i).Item("Prd_Bran").ToString
            xItems(4) = dbtable.Rows(i).Item("Prd_Color").ToString

            xItems(5) = dbtable.Rows(i).Item("Cus_ID").ToString
            xItems(6) = dbtable.Rows(i).Item("Cus_Name_Last").ToString
            xItems(7) = dbtable.Rows(i).Item("Cus_Phone").ToString


            Dim x As ListViewItem = New ListViewItem(xItems)
            ListView1.Items.Add(x)

        Next
        ' Rows are coloured in pairs, so with 5 rows the loop runs for i = 0 and 2 and row 4 keeps
        ' its default colour.
        For i As Integer = 0 To ListView1.Items.Count - 2 Step +2
            ListView1.Items(i).BackColor = Color.White
            ListView1.Items(i + 1).BackColor = Color.LightYellow
        Next
    End Sub

    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        GetData_totexbox()

    End Sub
    Private Sub GetData_totexbox()
        ' Sub-item 1 holds the IMEI placed in xItems(1).
        Dim index As Integer = ListView1.FocusedItem.Index
        Dim p_Num As String = ListView1.Items(index).SubItems(1).Text

        Try


            ' Only Rows(0) is read, so the first record for a shared IMEI wins, and no match
            ' throws into the outer Catch, which leaves this form open.
            M_cd.Sql = "SELECT * From tb_Myservice A inner join tb_Customer B ON A.Cus_ID=B.Cus_ID where A.Prd_IMEI='" & p_Num.Replace("'", "''") & "'"
            Dim Dbtable As DataTable = CType(M_cd.cmd_excuteTeDataTable(), DataTable)

            With Service_Ad_New

                .PictureBox1.Image = Nothing
                ' A null or unreadable image leaves the picture empty without stopping the other
                ' fields.
                Try
                    Dim b As Byte() = Dbtable.Rows(0).Item("Prd_image")
                    .PictureBox1.Image = Image.FromStream(New IO.MemoryStream(b))
                Catch ex As Exception
                End Try

                .Txt_Prd_Type.Text = Dbtable.Rows(0).Item("Prd_Type").ToString
                .Txt_Prd_Bran.Text = Dbtable.Rows(0).Item("Prd_Bran").ToString
                .Txt_Prd_Name_Model.Text = Dbtable.Rows(0).Item("Prd_Name").ToString
                .Txt_Prd_Stock.Text = Dbtable.Rows(0).Item("Prd_Stock").ToString
                .Txt_Prd_Color.Text = Dbtable.Rows(0).Item("Prd_Color").ToString

                .Txt_Prd_IMEI_Serieal.Text = Dbtable.Rows(0).Item("Prd_IMEI").ToString
                .Txt_Prd_Remark.Focus()
            End With

        Catch ex As Exception
            M_cd.msg_error("เลือก ข้อมูลลูกค้าผิดพลาด ! " & ex.Message, "ผิดพลาด")
            Exit Sub
        End Try

        Me.txt_Search.Focus()
        Me.txt_Search.SelectAll()
        Me.Close() ''''ปิดฟอร์มของฉัน
    End Sub
End Class
