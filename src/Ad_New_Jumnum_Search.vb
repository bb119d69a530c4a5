''' <summary>
''' Searches customer records and their linked tb_Jumnum entries by a text fragment and lists up to
''' 100 matches, then copies a double-clicked match into the Ad_New_Jumnum form and closes this one.
''' Searching runs from the button or from Enter in the search box. Both queries go through the
''' shared Sql variable and cmd_excuteTeDataTable, so Sql must be set right before each call.
''' </summary>
Public Class Ad_New_Jumnum_Search
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Call Search_Data_Customer()
    End Sub

    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        If e.KeyChar = Chr(13) Then
            ' Marking the key handled stops the Enter character from reaching the text box.
            e.Handled = True
            Call Search_Data_Customer()
        End If
    End Sub
    Friend Sub Search_Data_Customer()
        ' The same text fills all seven LIKE patterns, and doubling single quotes keeps it inside
        ' the string literals; empty text gives '%%', which matches every joined row up to the 100
        ' cap.
        Sql = String.Format("SELECT TOP(100) * From tb_Jumnum TBJ inner join tb_Customer TBC ON TBJ.Cus_ID=TBC.Cus_ID where TBC.Cus_ID like '%{0}%' or TBC.Cus_Name_Last like '%{0}%' or TBC.Cus_Phone like '%{0}%' or TBJ.Prd_ID like '%{0}%' or TBJ.Prd_IMEI like '%{0}%' or TBJ.Prd_Name like '%{0}%' or TBJ.Prd_Bran like '%{0}%'", txt_Search.Text.Replace("'", "''"))
        Dim dt As DataTable = cmd_excuteTeDataTable()
        ListView1.Items.Clear()
        For i As Integer = 0 To dt.Rows.Count - 1

            ' n(7) holds eight columns, indexes 0 to 7; GetData_totexbox reads subitems 1, 2 and 5
            ' by these positions.
            Dim n(7) As String
            Dim itm As ListViewItem

            ' The list was cleared first, so this numbers rows 1, 2, 3 and so on.
            n(0) = ListView1.Items.Count + 1
            n(1) = dt.Rows(i)("Prd_ID").ToString
            n(2) = dt.Rows(i)("Prd_IMEI").ToString
            n(3) = dt.Rows(i)("Prd_Name").ToString
            n(4) = dt.Rows(i)("Prd_Bran").ToString

            n(5) = dt.Rows(i)("Cus_ID").ToString
            n(6) = dt.Rows(i)("Cus_Name_Last").ToString
            n(7) = dt.Rows(i)("Cus_Phone").ToString

            itm = New ListViewItem(n)
            ListView1.Items.Add(itm)
        Next

        ' Stripes rows in pairs: with 5 items the loop runs for 0 and 2, colouring items 0 to 3,
        ' while item 4 keeps its default colour.
        For Back_Color As Integer = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items(Back_Color).BackColor = Color.White
            ListView1.Items(Back_Color + 1).BackColor = Color.LightYellow
        Next
    End Sub


    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        Call GetData_totexbox()

    End Sub

    Private Sub GetData_totexbox()
        Dim i As Integer
        i = ListView1.FocusedItem.Index

        Dim P_ID = ListView1.Items(i).SubItems(1).Text
        Dim P_IMEI = ListView1.Items(i).SubItems(2).Text

        Dim Cus_Id = ListView1.Items(i).SubItems(5).Text
        Try
            ' Re-queries by product ID, IMEI and customer ID to fetch columns the list lacks, such
            ' as address, picture, type and stock.
            Sql = "SELECT * From tb_Jumnum TBJ inner join tb_Customer TBC ON TBJ.Cus_ID=TBC.Cus_ID where TBJ.Prd_ID='" & P_ID.Replace("'", "''") & "'" & " AND TBJ.Prd_IMEI='" & P_IMEI.Replace("'", "''") & "' AND TBC.Cus_ID='" & Cus_Id.Replace("'", "''") & "'"
            Dim dt As DataTable = cmd_excuteTeDataTable()
            With Ad_New_Jumnum
                ' With no matching row, Rows(0) throws, so the outer Catch shows the error and
                ' this form stays open.
                .txt_Cus_ID.Text = dt.Rows(0)("Cus_ID").ToString
                .txt_Cus_Name.Text = dt.Rows(0)("Cus_Name_Last").ToString
                .Txt_Cus_Add.Text = dt.Rows(0)("Cus_Address") & " " & dt.Rows(0)("Cus_Address2") & " " & dt.Rows(0)("Cus_Phone")

                .PictureBox2_Cus.Image = Nothing
                ' A missing or unreadable picture is ignored, leaving the picture box cleared.
                Try
                    Dim BiData As Byte() = dt.Rows(0)("Cus_pic")
                    Dim BiStream As New IO.MemoryStream(BiData)
                    .PictureBox2_Cus.Image = Image.FromStream(BiStream)
                Catch ex As Exception
                End Try

                .Txt_Prd_Type.Text = dt.Rows(0)("Prd_Type").ToString
                .Txt_Prd_Bran.Text = dt.Rows(0)("Prd_Bran").ToString
                .Txt_Prd_Name_Model.Text = dt.Rows(0)("Prd_Name").ToString
                .Txt_Prd_Stock.Text = dt.Rows(0)("Prd_Stock").ToString

                .Txt_Prd_id.Text = dt.Rows(0)("Prd_ID").ToString
                .Txt_Prd_IMEI_Serieal.Text = dt.Rows(0)("Prd_IMEI").ToString
                .Txt_Prd_Remark.Focus()
            End With
        Catch ex As Exception
            msg_error("เลือก ข้อมูลลูกค้าผิดพลาด ! " & ex.Message, "ผิดพลาด")
            Exit Sub
        End Try


        txt_Search.Focus()
        txt_Search.SelectAll()
        Me.Close()
    End Sub
End Class
