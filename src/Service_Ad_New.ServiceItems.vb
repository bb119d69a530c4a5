' Manages the item lines of a service bill and saves the bill. Items are entered through text
' boxes into ListView1, or picked from other dialogs into DataGridView1, and the Sync calls keep
' the two lists in step. Update_tb_Myservice rewrites the bill's header row in tb_Myservice. Only
' when that update hits a row does it replace the bill's rows in tb_Myservice_Sub from ListView1.
' Every query goes through the shared Sql and cmd fields, on Cn or Cn2 as a setting picks.
' Customer fields can also be filled from a Thai national ID card by matching its citizen ID
' against tb_Customer.
Imports System.Data.SqlClient
Imports System.IO
Imports DevExpress.XtraEditors
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Partial Public Class Service_Ad_New
    Inherits XtraForm

    Private Sub insert_into_tb_Myservice_Sub()
        ' Counts the rows already stored for this bill and shop. Doubling single quotes keeps an
        ' apostrophe in either ID inside the SQL string literal.
        Sql = "select count(Bil_ID) from tb_Myservice_Sub Where Bil_ID='" & txt_Bil_ID.Text.Replace("'", "''") & "' AND Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "'"
        If cmd_excuteScalar() > 0 Then
            Try
                ' Existing rows are deleted so the loop below can insert the whole current
                ' ListView1 content without duplicates. A return of -1 ends the method before any
                ' insert, while an exception here is swallowed and the inserts still run.
                Sql = "delete from tb_Myservice_Sub Where Bil_ID='" & txt_Bil_ID.Text.Replace("'", "''") & "' AND Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "'"
                If cmd_excuteNonquery() = -1 Then Exit Sub
            Catch ex As Exception
            End Try
        End If

        ' One INSERT per ListView1 row, in display order. The subitems are read by position: 1
        ' type, 2 product ID, 3 detail, 4 quantity, 5 cost, 6 price, 7 line sale total.
        For e As Integer = 0 To ListView1.Items.Count - 1
            Sql = "insert into tb_Myservice_Sub values(@Bil_ID,@Type_List,@Prd_ID,@Detail_List, @Qty_List, @Price_Cost, @Price_Cost_Next,@Price_Sale,@Price_Sale_Next,@Shop_ID)"

            ' An empty connection setting selects Cn and any other value selects Cn2.
            ' Update_tb_Myservice repeats the same choice.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(Sql, Cn)
            Else
                cmd = New SqlCommand(Sql, Cn2)
            End If

            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("Bil_ID", CStr(txt_Bil_ID.Text))
            cmd.Parameters.AddWithValue("Type_List", CStr(ListView1.Items(e).SubItems(1).Text))
            cmd.Parameters.AddWithValue("Prd_ID", CStr(ListView1.Items(e).SubItems(2).Text))
            cmd.Parameters.AddWithValue("Detail_List", CStr(ListView1.Items(e).SubItems(3).Text))
            ' CDbl reads the "#,##0.00" text written by Ad_New_List, so "1,500.00" becomes 1500.
            ' Text that can't be converted throws, and rows inserted before it stay in the table.
            cmd.Parameters.AddWithValue("Qty_List", CDbl(ListView1.Items(e).SubItems(4).Text))
            cmd.Parameters.AddWithValue("Price_Cost", CDbl(ListView1.Items(e).SubItems(5).Text))
            ' Line cost is quantity times unit cost, e.g. 2 × 1,500.00 = 3000. The sale total in
            ' column 7 is stored as already computed when the line was added.
            Dim Price_Cost_Next As Double = CDbl(ListView1.Items(e).SubItems(4).Text) * CDbl(ListView1.Items(e).SubItems(5).Text)
            cmd.Parameters.AddWithValue("Price_Cost_Next", Price_Cost_Next)
            cmd.Parameters.AddWithValue("Price_Sale", CDbl(ListView1.Items(e).SubItems(6).Text))
            cmd.Parameters.AddWithValue("Price_Sale_Next", CDbl(ListView1.Items(e).SubItems(7).Text))
            cmd.Parameters.AddWithValue("Shop_ID", CStr(Frm_main.StatusLbl_Shop_ID.Text))

            If cmd.ExecuteNonQuery() = 0 Then
            End If
        Next
    End Sub

    Private Sub Update_tb_Myservice()
        ' The total cost is gathered before the connection is opened and is stored in Total_Cost
        ' below.
        Dim Total_Cost As Double = GetTotalServiceCost()
        connect()
        ' Two statements differ only in Prd_image: with no picture the column is set to null,
        ' otherwise it takes @Prd_image, which is added below only in that case.
        If PictureBox1.Image Is Nothing Then
            ' The CASE keeps the stored Date_Rcv once the row's current status equals the fixed
            ' status text, so later edits don't overwrite that date.
            Sql = "Update tb_Myservice Set Date_Bil=@Date_Bil,Date_Rcv=CASE WHEN Status_Bil=N'รับสินค้ากลับแล้ว' THEN Date_Rcv ELSE @Date_Rcv END, Cus_ID=@Cus_ID, Prd_ID=@Prd_ID, Prd_IMEI=@Prd_IMEI,Prd_Name=@Prd_Name,Prd_Bran=@Prd_Bran,Prd_Type=@Prd_Type,Prd_Color=@Prd_Color,Prd_Stock=@Prd_Stock,Prd_Remark=@Prd_Remark,Prd_image = null ,EM_Name=@EM_Name,Reaction=@Reaction,Unlong_Phone=@Unlong_Phone,Status_Waranty=@Status_Waranty,Qty_Waranty=@Qty_Waranty,Date_End_Waranty=@Date_End_Waranty,Bil_Remark=@Bil_Remark,Type_Vat=@Type_Vat,Total_Cost=@Total_Cost,Total_Price=@Total_Price,Total_Discount=@Total_Discount,Total_Price_Next=@Total_Price_Next,Total_Vat=@Total_Vat,Total_Price_Vat_Next=@Total_Price_Vat_Next,Status_Bil=@Status_Bil Where Bil_ID=@Where_Bil_ID AND Shop_ID =@Where_Shop_ID"
        Else
            Sql = "Update tb_Myservice Set Date_Bil=@Date_Bil,Date_Rcv=CASE WHEN Status_Bil=N'รับสินค้ากลับแล้ว' THEN Date_Rcv ELSE @Date_Rcv END, Cus_ID=@Cus_ID, Prd_ID=@Prd_ID, Prd_IMEI=@Prd_IMEI,Prd_Name=@Prd_Name,Prd_Bran=@Prd_Bran,Prd_Type=@Prd_Type,Prd_Color=@Prd_Color,Prd_Stock=@Prd_Stock,Prd_Remark=@Prd_Remark,Prd_image=@Prd_image ,EM_Name=@EM_Name,Reaction=@Reaction,Unlong_Phone=@Unlong_Phone,Status_Waranty=@Status_Waranty,Qty_Waranty=@Qty_Waranty,Date_End_Waranty=@Date_End_Waranty,Bil_Remark=@Bil_Remark,Type_Vat=@Type_Vat,Total_Cost=@Total_Cost,Total_Price=@Total_Price,Total_Discount=@Total_Discount,Total_Price_Next=@Total_Price_Next,Total_Vat=@Total_Vat,Total_Price_Vat_Next=@Total_Price_Vat_Next,Status_Bil=@Status_Bil Where Bil_ID=@Where_Bil_ID AND Shop_ID =@Where_Shop_ID"
        End If

        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("Where_Bil_ID", CStr(txt_Bil_ID.Text))
        cmd.Parameters.AddWithValue("Where_Shop_ID", CStr(Frm_main.StatusLbl_Shop_ID.Text))
        cmd.Parameters.AddWithValue("Date_Bil", GetdateStart(DateTimePicker1_Bil.Value))
        cmd.Parameters.AddWithValue("Date_Rcv", GetdateStart(DateTimePicker2_Recive_Prd.Value))
        cmd.Parameters.AddWithValue("Cus_ID", CStr(txt_Cus_ID.Text))
        ' Prd_ID is always written as "-" for the header row.
        cmd.Parameters.AddWithValue("Prd_ID", CStr("-"))
        cmd.Parameters.AddWithValue("Prd_IMEI", CStr(Txt_Prd_IMEI_Serieal.Text))
        cmd.Parameters.AddWithValue("Prd_Name", CStr(Txt_Prd_Name_Model.Text))
        cmd.Parameters.AddWithValue("Prd_Bran", CStr(Txt_Prd_Bran.Text))
        cmd.Parameters.AddWithValue("Prd_Type", CStr(Txt_Prd_Type.Text))
        cmd.Parameters.AddWithValue("Prd_Color", CStr(Txt_Prd_Color.Text))
        cmd.Parameters.AddWithValue("Prd_Stock", CStr(Txt_Prd_Stock.Text))
        cmd.Parameters.AddWithValue("Prd_Remark", CStr(Txt_Prd_Remark.Text))
        ' The picture is copied, drawn onto a fixed 500 × 500 bitmap with bicubic interpolation
        ' and saved as BMP bytes. The whole source rectangle is stretched to the square, so a 1000
        ' × 500 photo is squeezed to half its width.
        If PictureBox1.Image IsNot Nothing Then
            Cursor.Current = Cursors.WaitCursor
            Dim img As System.Drawing.Image = PictureBox1.Image
            Dim original As Bitmap = New Bitmap(img)

            Dim reSize = 500
            Dim reSize2 = 500
            Dim imageAmount2 As String = ComboBox3.SelectedItem

            Dim resized As Bitmap = New Bitmap(CInt(Val(reSize)), CInt(Val(reSize2)))
            Dim g As Graphics = Graphics.FromImage(resized)
            g.InterpolationMode = InterpolationMode.HighQualityBicubic
            g.DrawImage(original, New Rectangle(0, 0, CInt(Val(reSize)), CInt(Val(reSize2))), New Rectangle(0, 0, original.Width, original.Height), GraphicsUnit.Pixel)

            Dim ms As New MemoryStream()
            resized.Save(ms, ImageFormat.Bmp)

            Dim bytes As Byte() = ms.ToArray()
            ' The stream, graphics and bitmaps are disposed once the bytes are taken. The image
            ' shown in PictureBox1 itself is left alone.
            ms.Dispose()
            g.Dispose()
            resized.Dispose()
            original.Dispose()
            cmd.Parameters.AddWithValue("Prd_image", CType(bytes, Byte()))

        End If
        cmd.Parameters.AddWithValue("EM_Name", CStr(Txt_EM_Name.Text))
        cmd.Parameters.AddWithValue("Reaction", CStr(Txt_Reaction.Text))
        cmd.Parameters.AddWithValue("Unlong_Phone", CStr(Txt_Unlog_phone.Text))
        cmd.Parameters.AddWithValue("Status_Waranty", CStr(Txt_Status_Waranty.Text))
        cmd.Parameters.AddWithValue("Qty_Waranty", CStr(Txt_Qty_Day_Waranty.Text))
        cmd.Parameters.AddWithValue("Date_End_Waranty", GetdateStart(DateTimePicker3_End_Waranty.Value))

        cmd.Parameters.AddWithValue("Bil_Remark", CStr(Txt_Bil_Remark.Text))

        cmd.Parameters.AddWithValue("Type_Vat", CStr(Txt_Type_Vat.Text))
        cmd.Parameters.AddWithValue("Total_Cost", CDbl(Total_Cost))
        cmd.Parameters.AddWithValue("Total_Price", CDbl(Txt_Total_Price.Text))
        cmd.Parameters.AddWithValue("Total_Discount", CDbl(Txt_Discount.Text))
        cmd.Parameters.AddWithValue("Total_Price_Next", CDbl(Txt_Total_Price_Next.Text))
        cmd.Parameters.AddWithValue("Total_Vat", CDbl(Txt_Vat.Text))
        cmd.Parameters.AddWithValue("Total_Price_Vat_Next", CDbl(Txt_Total_Price_Vat_Next.Text))
        cmd.Parameters.AddWithValue("Status_Bil", CStr(Txt_Status_Bil.Text))

        ' If the update touched no row (no header with this bill and shop), an error is shown and
        ' the item rows are left unchanged. Otherwise the items are rewritten and success is
        ' reported.
        If cmd.ExecuteNonQuery() = 0 Then
            msg_error("ไม่สามารถ Update tb_Myservice ได้ !", "ผิดพลาด")
        Else
            insert_into_tb_Myservice_Sub()
            msg_ok("แก้ไขข้อมูล สำเร็จ", "สำเร็จ")
        End If
    End Sub

    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles CheckButton1.Click
        ' The IMEI field is focused and selected before the modal product dialog opens, so it is
        ' ready when the dialog closes. The dialog's list is reset first so earlier results are
        ' not shown again.
        Txt_Prd_IMEI_Serieal.Focus()
        Txt_Prd_IMEI_Serieal.SelectAll()
        With Ad_New_Service_Product
            .LabelControl3.Visible = True
            .Reset_Listview1()
            .ShowDialog()
        End With
    End Sub
    Private Sub BtnSearch_ArrowButtonClick(sender As Object, e As EventArgs) Handles BtnSearch.ArrowButtonClick
        ContextMenuStrip1_Scan_Card.Show(BtnSearch, 0, BtnSearch.Height)
    End Sub

    ''' <summary>
    ''' Returns True only when the card library returns a non-null reader list. An exception shows a
    ''' warning and returns False.
    ''' </summary>
    Public Function GetReader() As Boolean
        Try
            Dim objThaiIDCard As New ThaiNationalIDCard.ThaiIDCard
            Dim readers() As String = objThaiIDCard.GetReaders
            If readers Is Nothing Then
                Return False
            Else
                Return True
            End If

        Catch ex As Exception
            MessageBox.Show("Smart Card Reader not found !", "ไม่พบเครื่องอ่านการ์ด !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        End Try
    End Function
    Private Sub Btn_Scan_Card_Click(sender As Object, e As EventArgs) Handles Btn_Scan_Card.Click
        ' Each branch below closes the wait form opened here, including the not-found exit and the
        ' exception handler.
        If GetReader() Then
            Cursor.Current = Cursors.WaitCursor
            SplashScreenManager1.ShowWaitForm()
            Try
                Dim objThaiIDCard As New ThaiNationalIDCard.ThaiIDCard
                Dim person As ThaiNationalIDCard.Personal

                Me.Refresh()
                ' Reads the card data, photo included. A null result is then told apart by the
                ' library's ErrorCode: above zero means a read failure with its message, anything
                ' else falls to the generic message.
                person = objThaiIDCard.readAllPhoto()

                If Not IsNothing(person) Then
                    With person
                        ' The card's citizen ID is matched against Cus_ID. When no customer
                        ' matches, the form fields stay unchanged and the user is sent to search
                        ' or add the customer by hand.
                        Sql = "select * from tb_Customer where Cus_ID='" & CStr(.Citizenid).Replace("'", "''") & "'"

                        Dim dt_Customer As DataTable = cmd_excuteTeDataTable()
                        If dt_Customer.Rows.Count = 0 Then
                            SplashScreenManager1.CloseWaitForm()
                            msg_confirm("ไม่พบข้อมูล !" & vbNewLine & " คุณสามารถคลิ๊กปุ่มค้นหา-ปุ่มเพิ่มข้อมูลลูกค้า" & vbNewLine, "แจ้งเตือน")
                            Exit Sub
                        Else
                            txt_Cus_ID.Text = CStr(dt_Customer.Rows(0).Item("Cus_ID").ToString)
                            txt_Cus_Name.Text = CStr(dt_Customer.Rows(0).Item("Cus_Name_Last").ToString)

                            ' The address line joins both address columns and the phone number
                            ' with single spaces.
                            Txt_Cus_Add.Text = dt_Customer.Rows(0).Item("Cus_Address") & " " & dt_Customer.Rows(0).Item("Cus_Address2") & " " & dt_Customer.Rows(0).Item("Cus_Phone")
                        End If

                    End With
                    SplashScreenManager1.CloseWaitForm()
                ElseIf objThaiIDCard.ErrorCode > 0 Then
                    SplashScreenManager1.CloseWaitForm()
                    msg_confirm("ไม่สามารถอ่านข้อมูลได้ !" & vbNewLine & " กรุณาตรวจสอบบัตร " & vbNewLine & objThaiIDCard.Error, "แจ้งเตือน")
                Else
                    SplashScreenManager1.CloseWaitForm()
                    MessageBox.Show("Catch All", "ความผิดพลาด ! ", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End If
            Catch ex As Exception
                SplashScreenManager1.CloseWaitForm()
                msg_confirm("ไม่สามารถอ่านข้อมูลได้ !" & vbNewLine & " กรุณาตรวจสอบบัตร " & vbNewLine & ex.Message, "แจ้งเตือน")
            End Try
        End If

    End Sub
    Private Sub Btn_Ad_List_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_Ad_List.Click

        ' The checks run in order and only the first failing one is reported, with focus moved to
        ' the field or button that fixes it.
        If txt_Cus_ID.Text = "" Then
            txt_Cus_ID.Focus()
            msg_confirm("กรุณาระบุข้อมูลลูกค้า !", "แจ้งเตือน")

        ElseIf Txt_Reaction.Text = "" Then
            Txt_Reaction.Focus()
            msg_confirm("กรุณาระบุ อาการเสีย !", "แจ้งเตือน")

        ElseIf Txt_Type_List.Text = "" Then
            Btn_Search_List.Focus()
            msg_confirm("กรุณาระบุประเภท !", "แจ้งเตือน")

        ElseIf Txt_Prd_ID_List_Sub.Text = "" Then
            Btn_Search_List.Focus()
            msg_confirm("กรุณาระบุ รหัสสินค้า-บริการ !", "แจ้งเตือน")

        ElseIf Txt_Detail_List.Text = "" Then
            Btn_Search_List.Focus()
            msg_confirm("กรุณาระบุรายการ !", "แจ้งเตือน")

        ElseIf Not IsNumeric(Txt_Qty.Text) Then
            msg_confirm("กรุณาใส่ จำนวน ให้ถูกต้อง !", "แจ้งเตือน")
            Txt_Qty.Focus()
            Txt_Qty.SelectAll()

        ElseIf Not IsNumeric(Txt_Cost.Text) Then
            msg_confirm("กรุณาใส่ ต้นทุน ให้ถูกต้อง !", "แจ้งเตือน")
            Txt_Cost.Focus()
            Txt_Cost.SelectAll()

        ElseIf Not IsNumeric(Txt_Price.Text) Then
            msg_confirm("กรุณาใส่ ราคาขาย ให้ถูกต้อง !", "แจ้งเตือน")
            Txt_Price.Focus()
            Txt_Price.SelectAll()

        Else
            Dim Item As ListViewItem = Nothing
            ' A line with the same product ID (subitem 2) is replaced, not added again. Its
            ' quantity is overwritten, not summed: an existing 2 with 3 entered becomes 3.00.
            For Each Existing As ListViewItem In ListView1.Items
                If Existing.SubItems(2).Text = Txt_Prd_ID_List_Sub.Text Then
                    Item = Existing
                    Exit For
                End If
            Next
            If ListView1.Items.Count = 0 Then
                Ad_New_List()
            Else
                If Item Is Nothing Then
                    Ad_New_List()
                Else
                    Me.ListView1.Items.Item(Item.Index).SubItems(4).Text = CDbl(Txt_Qty.Text).ToString("#,##0.00")
                    Me.ListView1.Items.Item(Item.Index).SubItems(5).Text = CDbl(Txt_Cost.Text).ToString("#,##0.00")
                    Me.ListView1.Items.Item(Item.Index).SubItems(6).Text = CDbl(Txt_Price.Text).ToString("#,##0.00")
                    ' The line total is quantity times sale price, e.g. 3 × 150 = "450.00".
                    Dim Price_Sale_Next = CDbl(Txt_Qty.Text) * CDbl(Txt_Price.Text)
                    Me.ListView1.Items.Item(Item.Index).SubItems(7).Text = Price_Sale_Next.ToString("#,##0.00")
                End If
            End If

            ' The input fields are reset to the defaults for the next line (quantity 1, cost and
            ' price zero). The grid is then rebuilt from ListView1 and the totals recalculated.
            Txt_Type_List.Text = ""
            Txt_Prd_ID_List_Sub.Text = ""
            Txt_Detail_List.Text = ""
            Txt_Qty.Text = "1"
            Txt_Cost.Text = "0"
            Txt_Price.Text = "0.00"
            SyncGridFromListView()
            Color_Listview1()

            Btn_Search_List.Focus()
            Call Call_Total()
        End If
    End Sub
    Private Sub Ad_New_List()
        Dim arr(8 - 1) As String
        ' The row number is the count before adding plus one, so the first line gets 1. Existing
        ' numbers are not renumbered here.
        arr(0) = ListView1.Items.Count + 1
        arr(1) = Txt_Type_List.Text
        arr(2) = Txt_Prd_ID_List_Sub.Text
        arr(3) = Txt_Detail_List.Text
        arr(4) = CDbl(Txt_Qty.Text).ToString("#,##0.00")
        arr(5) = CDbl(Txt_Cost.Text).ToString("#,##0.00")
        arr(6) = CDbl(Txt_Price.Text).ToString("#,##0.00")
        Dim Price_Sale_Next = CDbl(Txt_Qty.Text) * CDbl(Txt_Price.Text)
        arr(7) = Price_Sale_Next.ToString("#,##0.00")
        Dim lvi As New ListViewItem(arr)
        ListView1.Items.Add(lvi)
    End Sub

    ''' <summary>
    ''' Entry point for other forms to add a picked product. Editing is allowed only while
    ''' Btn_Ad_List is enabled, which serves as the permission flag.
    ''' </summary>
    Friend Sub AddSelectedProduct(ByVal typeList As String, ByVal productId As String, ByVal detailList As String, ByVal priceCost As Double, ByVal priceSale As Double)
        If Not Btn_Ad_List.Enabled Then
            msg_confirm("คุณไม่มีสิทธิ์เพิ่มหรือแก้ไขรายการ !", "แจ้งเตือน")
            Exit Sub
        End If

        Dim Row As DataGridViewRow = Nothing
        For Each R As DataGridViewRow In DataGridView1.Rows
            If Convert.ToString(R.Cells("ColumnPrdID").Value) = productId Then
                Row = R
                Exit For
            End If
        Next

        If Row Is Nothing Then
            ' A new row starts with quantity 1, so its line total equals the sale price. The first
            ' cell is left empty.
            Dim Index As Integer = DataGridView1.Rows.Add(Nothing, typeList, productId, detailList, 1.0, priceCost, priceSale, priceSale)
            Row = DataGridView1.Rows(Index)
        Else
            ' For an existing product the type, detail, cost and price are replaced but the
            ' entered quantity is kept, and the line total is recomputed from it.
            Row.Cells("ColumnTypeList").Value = typeList
            Row.Cells("ColumnDetailList").Value = detailList
            Row.Cells("ColumnCost").Value = priceCost
            Row.Cells("ColumnPrice").Value = priceSale
            RecalculateServiceItemRow(Row)
        End If

        FormatServiceItemRow(Row)
        ' Moving the current cell to quantity lets the user type the amount next. ListView1 is
        ' then rebuilt from the grid so saving sees the change.
        DataGridView1.CurrentCell = Row.Cells("ColumnQty")
        SyncListViewFromGrid()
        Call Call_Total()
    End Sub

    ''' <summary>
    ''' Requires the same customer and fault fields as Btn_Ad_List before opening the item picker.
    ''' </summary>
    Private Sub OpenServiceItemSearch()
        If txt_Cus_ID.Text = "" Then
            txt_Cus_ID.Focus()
            msg_confirm("กรุณาระบุ ข้อมูลลูกค้า !", "แจ้งเตือน")
        ElseIf Txt_Reaction.Text = "" Then
            Txt_Reaction.Focus()
            msg_confirm("กรุณาระบุ อาการเสีย !", "แจ้งเตือน")
        Else
            Ad_New_Prd_List_sub.ShowDialog()
        End If
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' Only clicks on a button column open the delete menu. The row is selected first so the
        ' menu acts on the clicked line, and the menu is placed at that cell's top-left corner.
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 AndAlso TypeOf DataGridView1.Columns(e.ColumnIndex) Is DataGridViewButtonColumn Then
            DataGridView1.CurrentCell = DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex)
            DataGridView1.Rows(e.RowIndex).Selected = True
            ContextMenuStrip1_Delete_List.Show(DataGridView1, DataGridView1.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, True).Location)
        End If
    End Sub

    Private Sub DataGridView1_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        ' A right click selects the row under the pointer, so a context menu opened afterwards
        ' targets it.
        If e.Button = Windows.Forms.MouseButtons.Right AndAlso e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            DataGridView1.CurrentCell = DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex)
            DataGridView1.Rows(e.RowIndex).Selected = True
        End If
    End Sub

    Private Sub DataGridView1_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        ' isSyncingServiceItems stops this handler from reacting to cell writes made during a
        ' sync. Negative row indexes (header) are ignored.
        If isSyncingServiceItems OrElse e.RowIndex < 0 Then Exit Sub

        Dim CurrentRow As DataGridViewRow = DataGridView1.Rows(e.RowIndex)
        ' Only quantity, cost or price edits change the line total. Every edit is still copied
        ' back to ListView1 and the totals refreshed.
        If e.ColumnIndex = DataGridView1.Columns("ColumnQty").Index OrElse _
            e.ColumnIndex = DataGridView1.Columns("ColumnCost").Index OrElse _
            e.ColumnIndex = DataGridView1.Columns("ColumnPrice").Index Then
            RecalculateServiceItemRow(CurrentRow)
        End If

        SyncListViewFromGrid()
        Call Call_Total()
    End Sub

    Private Sub DataGridView1_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles DataGridView1.CellBeginEdit
        ' Without permission (Btn_Ad_List disabled) every cell edit is cancelled before it starts.
        If Not Btn_Ad_List.Enabled Then e.Cancel = True
    End Sub

    Private Sub DataGridView1_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        ' Bad cell values are swallowed here instead of raising. The next recalculation then
        ' replaces them with defaults.
        e.ThrowException = False
    End Sub

    ''' <summary>
    ''' Missing or unparsable quantity falls back to 1, cost and price to 0. For example, quantity
    ''' "abc" and price "250" give quantity "1.00" and total "250.00".
    ''' </summary>
    Private Sub RecalculateServiceItemRow(ByVal row As DataGridViewRow)
        Dim Qty As Double = GetGridNumber(row, "ColumnQty", 1)
        Dim Cost As Double = GetGridNumber(row, "ColumnCost", 0)
        Dim Price As Double = GetGridNumber(row, "ColumnPrice", 0)

        row.Cells("ColumnQty").Value = Qty.ToString("#,##0.00")
        row.Cells("ColumnCost").Value = Cost.ToString("#,##0.00")
        row.Cells("ColumnPrice").Value = Price.ToString("#,##0.00")
        row.Cells("ColumnTotalPrice").Value = (Qty * Price).ToString("#,##0.00")
    End Sub

    Private Function GetGridNumber(ByVal row As DataGridViewRow, ByVal columnName As String, ByVal defaultValue As Double) As Double
        Dim Value As Double
        ' Parsing uses the current culture with default number styles, so text already formatted
        ' as "1,234.50" parses back to 1234.5.
        If Double.TryParse(Convert.ToString(row.Cells(columnName).Value), Value) Then
            Return Value
        End If

        ' The default is written back into the cell as formatted text, so the grid shows the value
        ' actually used.
        row.Cells(columnName).Value = defaultValue.ToString("#,##0.00")
        Return defaultValue
    End Function

    Private Sub FormatServiceItemRow(ByVal row As DataGridViewRow)
        ' Rows alternate white and light yellow by index (even rows white), and the cost cell is
        ' always red.
        row.DefaultCellStyle.BackColor = If(row.Index Mod 2 = 0, Color.White, Color.LightYellow)
        row.Cells("ColumnCost").Style.ForeColor = Color.Red
    End Sub
End Class
