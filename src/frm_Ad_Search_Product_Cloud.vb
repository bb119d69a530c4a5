''' <summary>
''' Searches tb_Product_AD for up to 20 products whose ID or name contains the typed text and lists
''' them. A double-clicked row then becomes either filled fields on frm_New_Product, or a new
''' tb_Product record plus a sale line on frm_New_Sale. Enter in txt_Search and CheckButton1 both
''' run Search_Listview, which fills ListView1 with number, ID, name, unit, cost and sale price. The
''' double-click handler reads those same column positions back, so both methods must keep one
''' layout. The form's caption picks the double-click path, and the form closes after either path.
''' </summary>
Public Class frm_Ad_Search_Product_Cloud
    Private Sub frm_Ad_Search_Product_Cloud_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        ' Character code 13 is Enter; marking it handled stops the textbox from processing the key
        ' itself before the search runs.
        If Asc(e.KeyChar) = 13 Then
            e.Handled = True
            Search_Listview()
        End If
    End Sub

    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles CheckButton1.Click
        Search_Listview()
    End Sub

    Friend Sub Search_Listview()
        Cursor.Current = Cursors.WaitCursor
        Try

            ' Keeps the first 20 rows whose ID or name contains the text, with single quotes
            ' doubled so the literal stays closed; empty text gives like N'%%', which matches
            ' every row. The query goes into the shared SqlR before cmd_excuteTeDataTableR returns
            ' the table read below.
            SqlR = "select TOP(" & "20" & ") * from tb_Product_AD where Prd_ID like N'%" & txt_Search.Text.Replace("'", "''") & "%'" & " OR Prd_Name like N'%" & txt_Search.Text.Replace("'", "''") & "%'"
            Dim dt As DataTable
            dt = cmd_excuteTeDataTableR()
            ListView1.Items.Clear()
            For i As Integer = 0 To dt.Rows.Count - 1
                ' Seven slots, indices 0 to 6; the double-click handler reads positions 1 to 5
                ' back.
                Dim str() As String = New String(6) {}
                ' The list was just cleared, so numbering runs 1, 2, 3 down the results.
                str(0) = ListView1.Items.Count + 1
                str(1) = dt.Rows(i)("Prd_ID")
                str(2) = dt.Rows(i)("Prd_Name")
                str(3) = dt.Rows(i)("Prd_Unit")
                ' Prices become grouped text with two decimals, e.g. 1234.5 shows as 1,234.50;
                ' later code converts this text back to Double.
                str(4) = CDbl(dt.Rows(i)("Prd_Cos")).ToString("#,##0.00")
                str(5) = CDbl(dt.Rows(i)("Prd_Sale")).ToString("#,##0.00")
                Dim lvt As New ListViewItem(str)
                ListView1.Items.Add(lvt)
            Next
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            msg_confirm("ป้อนข้อมูลผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        Cursor.Current = Cursors.WaitCursor
        If ListView1.SelectedItems.Count > 0 Then
            Dim count As Integer = ListView1.FocusedItem.Index

            Dim Prd_ID As String = ListView1.Items.Item(count).SubItems(1).Text
            If Me.Text = "สร้างรายการสินค้าใหม่จากหน้าเพิ่มรายการ" Then '--- มาจากการใช้ปุ่ม + รายการ
                ' Only fills frm_New_Product's fields; nothing is written to the database on this
                ' path.
                With frm_New_Product
                    .txt_Prd_ID.Text = Prd_ID.ToString
                    .txt_Prd_Name.Text = ListView1.Items.Item(count).SubItems(2).Text
                    .Cmb_Unit.Text = ListView1.Items.Item(count).SubItems(3).Text
                    ' Parses the shown text, e.g. 1,234.50, back to 1234.5 and reformats it the
                    ' same way.
                    .txt_Price_Cos.Text = CDbl(ListView1.Items.Item(count).SubItems(4).Text).ToString("#,##0.00")
                    .txt_Price_Sale.Text = CDbl(ListView1.Items.Item(count).SubItems(5).Text).ToString("#,##0.00")
                End With
            Else '--- มาจากการใช้ปุ่ม + สินค้า
                Me.Text = "สร้างรายการสินค้าใหม่จากหน้าขาย"
                Sql = "insert into tb_Product (Prd_Date,Prd_ID,prd_Name,Prd_Detail,Prd_Qty,Prd_Unit,Prd_Cos,Prd_Sale,Prd_Grp_ID,Prd_Grp_Name,Prd_Srv,Prd_Low,Prd_Discount,Prd_Point,Prd_Link,Prd_Chk_Stock,Prd_SN,Prd_Open_Price_Sale_IF,Shop_ID,Prd_QtyInbox,Prd_CosAVG,Price_Unit) values(@Prd_Date,@Prd_ID,@prd_Name,@Prd_Detail,@Prd_Qty,@Prd_Unit,@Prd_Cos,@Prd_Sale,@Prd_Grp_ID,@Prd_Grp_Name,@Prd_Srv,@Prd_Low,@Prd_Discount,@Prd_Point,@Prd_Link,@Prd_Chk_Stock,@Prd_SN,@Prd_Open_Price_Sale_IF,@Shop_ID,@Prd_QtyInbox,@Prd_CosAVG,@Price_Unit)"
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    cmd = New SqlClient.SqlCommand(Sql, Cn)
                Else
                    cmd = New SqlClient.SqlCommand(Sql, Cn2)
                End If
                cmd.Parameters.Clear()
                Dim prd_Date As String = Format(Date.Now, "yyyy-MM-dd")
                ' Column 4 holds cost and column 5 sale price; costxx feeds both Prd_Cos and
                ' Prd_CosAVG.
                Dim costxx As Double = ListView1.Items.Item(count).SubItems(4).Text
                Dim cosxx As Double = ListView1.Items.Item(count).SubItems(5).Text
                Dim discountx As Double = 0
                Dim priont As Double = 0
                cmd.Parameters.AddWithValue("prd_Date", prd_Date)
                cmd.Parameters.AddWithValue("prd_ID", Prd_ID)
                cmd.Parameters.AddWithValue("prd_Name", ListView1.Items.Item(count).SubItems(2).Text)
                cmd.Parameters.AddWithValue("prd_Detail", "-")
                ' The new record starts with zero quantity and fixed defaults for group, flags,
                ' discount and points, tied to the shop ID shown on frm_main.
                cmd.Parameters.AddWithValue("prd_Qty", "0")
                cmd.Parameters.AddWithValue("Prd_Unit", ListView1.Items.Item(count).SubItems(3).Text)
                cmd.Parameters.AddWithValue("prd_Cos", costxx)
                cmd.Parameters.AddWithValue("prd_Sale", cosxx)
                cmd.Parameters.AddWithValue("Prd_Grp_ID", "GRP-2566-01")
                cmd.Parameters.AddWithValue("Prd_Grp_Name", "สินค้าทั่วไป")
                cmd.Parameters.AddWithValue("Prd_Srv", "0")
                cmd.Parameters.AddWithValue("Prd_Low", "0")
                cmd.Parameters.AddWithValue("Prd_Discount", discountx.ToString("#,##0.00"))
                cmd.Parameters.AddWithValue("Prd_Point", priont.ToString("#,##0.00"))
                cmd.Parameters.AddWithValue("Prd_Link", "0")
                cmd.Parameters.AddWithValue("Prd_Chk_Stock", "1")
                cmd.Parameters.AddWithValue("Prd_SN", "0")
                cmd.Parameters.AddWithValue("Prd_Open_Price_Sale_IF", "0")
                cmd.Parameters.AddWithValue("Shop_ID", frm_main.StatusLbl_Shop_ID.Text)
                cmd.Parameters.AddWithValue("prd_CosAVG", costxx)
                cmd.Parameters.AddWithValue("Price_Unit", "1")
                cmd.Parameters.AddWithValue("Prd_QtyInbox", "1")

                ' A sale line is added only when the insert reports an affected row; otherwise
                ' nothing more happens before closing.
                If cmd.ExecuteNonQuery > 0 Then
                    ' Reads the new record back by shop and product ID to get its stored point and
                    ' average cost values.
                    Sql = "select Prd_Point,Prd_Sale,Prd_CosAVG,Price_Unit from tb_Product where Shop_ID='" & frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "'" & " AND Prd_ID='" & Prd_ID.Replace("'", "''") & "'"
                    Dim dt As DataTable = cmd_excuteTeDataTable()
                    Dim str(15) As String
                    With frm_New_Sale
                        str(0) = .ListView1.Items.Count + 1
                        str(1) = Prd_ID
                        str(2) = ListView1.Items.Item(count).SubItems(2).Text
                        str(3) = ListView1.Items.Item(count).SubItems(3).Text
                        str(4) = 1.ToString("#,##0.00")
                        str(5) = cosxx.ToString("#,##0.00")
                        ' Quantity is fixed at 1, so a sale price of 25.50 gives an amount of
                        ' 25.5; the discount percentage is 0, so the discount is 0 and the net is
                        ' 25.50.
                        Dim amou As Double = str(4) * str(5)
                        str(6) = amou.ToString("#,##0.00")
                        Dim dis As Double = 0
                        str(7) = dis.ToString("#,##0.00")
                        Dim amou_dis As Double = amou * str(7) / 100
                        str(8) = amou_dis.ToString("#,##0.00")
                        Dim net As Double = amou - str(8)
                        str(9) = net.ToString("#,##0.00")
                        str(10) = "NO"
                        str(11) = CDbl(dt.Rows(0)("Prd_Point")).ToString("#,##0.00")
                        ' Point and average-cost totals are each multiplied by the quantity of 1,
                        ' so they equal the stored values.
                        Dim poid As Double = str(4) * str(11)
                        str(12) = poid.ToString("#,##0.00")
                        str(13) = CDbl(dt.Rows(0)("Prd_CosAVG")).ToString("#,##0.00")
                        Dim cosavg As Double = str(4) * str(13)
                        str(14) = cosavg.ToString("#,##0.00")
                        str(15) = "NEW"
                    End With
                    Dim lvt As New ListViewItem(str)
                    frm_New_Sale.ListView1.Items.Add(lvt)

                Else
                End If
            End If
            ' Both paths close the form, which raises the FormClosing handler below.
            Me.Close()

        End If
    End Sub

    Private Sub frm_Ad_Search_Product_Cloud_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Runs on every close, so Title_Aret gets this text and colour whichever path closed the
        ' form.
        Title_Aret.Text = "เพิ่มรายการสินค้าจากภายนอก"
        Title_Aret.BackColor = Color.CornflowerBlue
    End Sub
End Class
