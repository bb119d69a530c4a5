' Lists tb_Jumnum products whose tb_Jumnum_Sub status equals the literal in the query and that
' have no matching tb_Receive row, filtered by the search box. Loading, typing and the clear
' button all rerun Search_Data, which rebuilds the ListView from scratch. Double-clicking a row
' passes its Bil_ID column to GetDataToReceive, which loads that bill with its customer into
' Frm_Receive_New's controls before this form closes. Each query is assigned to Sql just before
' the parameterless cmd_excuteTeDataTable call.
Imports System.IO

Public Class Frm_Receive_Select_Product

    Private Sub Frm_Receive_Select_Product_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Search_Data()
    End Sub

    Private Sub txt_Search_TextChanged(sender As Object, e As EventArgs) Handles txt_Search.TextChanged
        Search_Data()
    End Sub

    Private Sub CheckButton2_Click(sender As Object, e As EventArgs) Handles CheckButton2.Click
        ' Clearing a non-empty box also fires TextChanged, so the list is queried twice here.
        txt_Search.Text = ""
        Search_Data()
    End Sub

    Friend Sub Search_Data()
        ' The LEFT JOIN with C.Bil_J_ID is Null keeps only bills not yet received. The status and
        ' null tests repeat in every OR branch because AND binds tighter than OR, so a match on
        ' IMEI, name or brand all qualify. Single quotes are doubled to escape them inside the
        ' LIKE literal.
        Sql = String.Format("Select A.Bil_ID,A.Prd_Bran,A.Prd_ID,A.Prd_IMEI,A.Prd_Name,A.Prd_Remark,A.Prd_Stock,A.Prd_Type,B.Prd_Price,B.Status, C.Bil_J_ID from tb_Jumnum A inner join tb_Jumnum_Sub B ON A.Bil_ID=B.Bil_ID Left join tb_Receive C ON A.Bil_ID=C.Bil_J_ID where B.Status='หลุดสัญญา' AND C.Bil_J_ID is Null AND A.Prd_IMEI like '%" & Replace(txt_Search.Text, "'", "''") & "%' OR B.Status='หลุดสัญญา' AND C.Bil_J_ID is Null AND A.Prd_Name like '%" & Replace(txt_Search.Text, "'", "''") & "%' OR B.Status='หลุดสัญญา' AND C.Bil_J_ID is Null AND A.Prd_Bran like '%" & Replace(txt_Search.Text, "'", "''") & "%' Order By A.Prd_Type,A.Prd_Bran,A.Prd_Name ASC")

        Dim Dt As DataTable = CType(cmd_excuteTeDataTable(), DataTable)
        ListView1.Items.Clear()
        For i As Integer = 0 To Dt.Rows.Count - 1
            Dim arr(9) As String
            ' Numbers come from the current item count, so after the Clear above they run 1, 2, 3.
            arr(0) = ListView1.Items.Count + 1
            arr(1) = Dt.Rows(i)("Prd_Type").ToString
            arr(2) = Dt.Rows(i)("Prd_Bran").ToString
            arr(3) = Dt.Rows(i)("Prd_ID").ToString
            arr(4) = Dt.Rows(i)("Prd_IMEI").ToString
            arr(5) = Dt.Rows(i)("Prd_Name").ToString
            arr(6) = Dt.Rows(i)("Prd_Stock").ToString
            arr(7) = CDbl(Dt.Rows(i)("Prd_Price")).ToString("#,##0.00")
            arr(8) = Dt.Rows(i)("Status").ToString
            ' Column 9 holds Bil_ID, which the double-click handler reads back from SubItems(9).
            arr(9) = Dt.Rows(i)("Bil_ID").ToString

            Dim Itm As New ListViewItem(arr)
            ListView1.Items.Add(Itm)
        Next
        ' Stripes rows in pairs: with 5 items, i takes 0 and 2, so item 4 keeps its default color.
        For i As Integer = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items(i).BackColor = Color.White
            ListView1.Items(i + 1).BackColor = Color.LightYellow
        Next
    End Sub

    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        With Frm_Receive_New
            If ListView1.SelectedItems.Count > 0 Then
                Cursor.Current = Cursors.WaitCursor

                Dim intRowSelected As Integer = ListView1.FocusedItem.Index
                Dim strValue As String = ListView1.Items(intRowSelected).SubItems(9).Text

                GetDataToReceive(strValue)
            Else
                msg_confirm("เลือกรายการ ผิดพลาด!", "แจ้งเตือน")
                Exit Sub
            End If
            ' Runs even when GetDataToReceive found no row and showed its message, so the form
            ' closes either way.
            Me.Close()
        End With
    End Sub
    Friend Sub GetDataToReceive(Bil_ID As String)
        With Frm_Receive_New
            Sql = $"
            SELECT 
                A.Bil_ID, A.Prd_Bran, A.Prd_ID, A.Prd_IMEI, A.Prd_Name, A.Prd_Remark,
                A.Prd_Stock, A.Prd_Type,
                B.Prd_Price, B.Status,
                C.*
            FROM tb_Jumnum A
            INNER JOIN tb_Jumnum_Sub B ON A.Bil_ID = B.Bil_ID
            LEFT JOIN tb_Customer C ON A.Cus_ID = C.Cus_ID
            WHERE A.Bil_ID = '{Replace(Bil_ID, "'", "''")}'
              AND B.Status = 'หลุดสัญญา'
        "

            Dim dt As DataTable = CType(cmd_excuteTeDataTable(), DataTable)

            ' The WHERE repeats the status test, so a bill whose status changed after listing
            ' yields no row.
            If dt.Rows.Count = 0 Then
                MsgBox("ไม่พบข้อมูลสำหรับ Bil_ID : " & Bil_ID, vbExclamation)
                Exit Sub
            End If

            Dim row As DataRow = dt.Rows(0)

            .Txt_Prd_Type.Text = row("Prd_Type").ToString()
            .Txt_Prd_Bran.Text = row("Prd_Bran").ToString()
            .Txt_Prd_Name_Model.Text = row("Prd_Name").ToString()
            .Txt_Prd_IMEI_Serieal.Text = row("Prd_IMEI").ToString()
            .Txt_Prd_Stock.Text = row("Prd_Stock").ToString()
            .Txt_Prd_id.Text = row("Prd_ID").ToString()
            .Txt_Price_RCV.Text = CDbl(row("Prd_Price")).ToString("#,##0.00")
            .Lbl_Bil_jumnum_ID.Text = row("Bil_ID").ToString()
            .txt_Cus_ID.Text = row("Cus_ID").ToString()
            ' These columns come from C.*. When no customer matches, the LEFT JOIN makes them
            ' DBNull, and ToString gives an empty string.
            .txt_Cus_Name.Text = row("Cus_Name_Last").ToString()
            .Txt_Cus_Add.Text = row("Cus_Address").ToString() & " " &
                            row("Cus_Address2").ToString() & " " &
                            row("Cus_Phone").ToString()

            ' This is cleared first so a previous customer's photo never remains when this one has
            ' none. The empty Catch also leaves the picture blank if decoding fails.
            .PictureBox2_Cus.Image = Nothing
            Try
                If Not IsDBNull(row("Cus_pic")) Then
                    Dim imgData As Byte() = CType(row("Cus_pic"), Byte())
                    ' The stream stays open, since Image.FromStream requires it for as long as the
                    ' image is used.
                    Dim ms As New MemoryStream(imgData)
                    .PictureBox2_Cus.Image = Image.FromStream(ms)
                End If
            Catch ex As Exception
            End Try

            .Txt_Prd_id.Focus()
        End With
    End Sub

End Class
