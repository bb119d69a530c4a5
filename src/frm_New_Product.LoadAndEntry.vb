' Sets up and drives a product entry form. On load it fills the unit and group combo boxes; if a
' product ID is already in the box, it also loads that product's stored picture, its linked
' products into ListView1 and its quantity-based prices into ListView2. Enter-key handlers move
' focus from field to field, format prices and reject an ID that matches a package ID.
' genarate_AutoID builds a date-based ID, and Confirm_Sav_Price_Sale_IF rewrites tb_Price_Sale_IF
' from ListView2. Every query is first assigned to the shared Sql field and then run by a helper
' call, so that order must be kept.
Partial Public Class frm_New_Product
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' A generated ID is 10 characters (six date digits plus a four-digit suffix), so it fits
    ''' within this cap.
    ''' </summary>
    Private Const MaxProductIdLength As Integer = 13

    Private Sub frm_New_Product_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Set maximum length for Product ID
        txt_Prd_ID.Properties.MaxLength = MaxProductIdLength
        ' The helper called next reads the shared Sql field, so the assignment has to come before
        ' the call.
        Sql = "select Unit from tb_Unit ORDER BY Unit ASC "
        cmd_excuteComboBoxAndListBox(Cmb_Unit)
        Sql = "select Grp_prd_Name from tb_Gruop_Product ORDER BY Grp_prd_Name ASC "
        cmd_excuteComboBoxAndListBox(Combo_Grub_Name)

        ' The ID box is filled at this point only if it was set before the form loaded; only then
        ' is stored data for that product shown.
        If txt_Prd_ID.Text <> "" Then
            Try
                ' Single quotes are doubled so the shop ID and product ID stay inside the N'...'
                ' literals. Rows are also limited to the shop shown in the main form's status
                ' label.
                Sql = "select prd_pic from tb_Product where Shop_ID=N'" & Replace(Frm_main.StatusLbl_Shop_ID.Text, "'", "''") & "'" &
                                " AND prd_ID=N'" & Replace(txt_Prd_ID.Text, "'", "''") & "'"
                Dim dr As DataTable = cmd_excuteTeDataTable()
                ' If no row comes back or prd_pic is DBNull, this line throws, and the empty Catch
                ' leaves PictureBox1 as it was.
                Dim buff() As Byte = CType(dr.Rows(0).Item("prd_pic"), Byte())
                ' The stream is not disposed, because Image.FromStream needs its stream to stay
                ' open while the image is in use.
                Dim stram As New IO.MemoryStream(buff)
                PictureBox1.Image = Image.FromStream(stram)
            Catch ex As Exception

            End Try

            Try
                Sql = "select * from tb_Product_Link where Shop_ID=N'" & Replace(Frm_main.StatusLbl_Shop_ID.Text, "'", "''") & "'" &
                                " AND Prd_ID=N'" & Replace(txt_Prd_ID.Text, "'", "''") & "'"
                Dim dr As DataTable = cmd_excuteTeDataTable()
                ListView1.Items.Clear()

                For x = 0 To dr.Rows.Count - 1
                    Dim arr(6) As String
                    ' Column 0 is a running number taken from the current item count, so rows read
                    ' 1, 2, 3 and so on.
                    arr(0) = ListView1.Items.Count + 1
                    arr(1) = dr.Rows(x).Item("Prd_ID")
                    arr(2) = dr.Rows(x).Item("prd_ID_link")
                    arr(3) = dr.Rows(x).Item("prd_Name_link")
                    arr(4) = dr.Rows(x).Item("prd_Unit_link")
                    ' CDbl drops the database formatting before the value is stored as text, so
                    ' 2.50 is shown as "2.5".
                    arr(5) = CDbl(dr.Rows(x).Item("prd_Amount_link"))
                    Dim itm = New ListViewItem(arr)
                    ListView1.Items.Add(itm)
                Next

                ' Rows are coloured in pairs. With 5 items, x takes 0 and 2, so items 0 to 3 are
                ' coloured and item 4 keeps its default colour.
                For x = 0 To ListView1.Items.Count - 2 Step 2
                    ListView1.Items.Item(x).BackColor = Color.White
                    ListView1.Items.Item(x + 1).BackColor = Color.LightYellow
                Next
            Catch ex As Exception

            End Try
        End If

        ' The checkbox only enables or disables the list; ListView2 is filled on the next line
        ' either way.
        If Chk_Open_Price_Sale_IF.Checked = True Then
            ListView2.Enabled = True
        Else
            ListView2.Enabled = False
        End If
        Get_Dat_Form_tb_Price_Sale_IF()

        If Chk_Prd_Link.Checked = True Then
            ListView1.Enabled = True
            Txt_Prd_ID_Link.Enabled = True

        Else
            ListView1.Enabled = False
            Txt_Prd_ID_Link.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Refills ListView2 from tb_Price_Sale_IF for the current shop and product. Subitems 1 to 7
    ''' hold the columns that Confirm_Sav_Price_Sale_IF reads back by index. Nothing is done when
    ''' the ID box is empty, and an error partway through leaves only the rows added so far.
    ''' </summary>
    Friend Sub Get_Dat_Form_tb_Price_Sale_IF()
        Try
            If txt_Prd_ID.Text <> "" Then

                Sql = "select * from tb_Price_Sale_IF where Shop_ID=N'" & Replace(Frm_main.StatusLbl_Shop_ID.Text, "'", "''") & "'" &
                                " AND Prd_ID=N'" & Replace(txt_Prd_ID.Text, "'", "''") & "'"
                Dim dr As DataTable = cmd_excuteTeDataTable()
                ListView2.Items.Clear()

                For x = 0 To dr.Rows.Count - 1
                    Dim arr(7) As String
                    arr(0) = ListView2.Items.Count + 1
                    arr(1) = dr.Rows(x).Item("Prd_ID")
                    arr(2) = dr.Rows(x).Item("prd_Name")
                    arr(3) = dr.Rows(x).Item("prd_Unit")
                    arr(4) = dr.Rows(x).Item("Qty_Min")
                    arr(5) = dr.Rows(x).Item("Qty_Max")
                    ' A price of 1234.5 is shown as "1,234.50"; the save routine removes the comma
                    ' again before parsing.
                    arr(6) = CDbl(dr.Rows(x).Item("Price_sale_IF")).ToString("#,##0.00")
                    arr(7) = dr.Rows(x).Item("Detail")
                    Dim itm = New ListViewItem(arr)
                    ListView2.Items.Add(itm)
                Next

                For x = 0 To ListView2.Items.Count - 2 Step 2
                    ListView2.Items.Item(x).BackColor = Color.White
                    ListView2.Items.Item(x + 1).BackColor = Color.LightYellow
                Next
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>Replaces the quantity-based prices stored for the product with the rows of ListView2.</summary>
    Private Sub Confirm_Sav_Price_Sale_IF()
        ' Without a product ID there is no key for the delete and the inserts, so nothing is
        ' written.
        If txt_Prd_ID.Text = "" Then Return
        connect()
        ' connect() runs first; an empty Swicht_ConnectionString_Control setting selects Cn, and
        ' any other value selects Cn2.
        Dim Cn_Use As SqlClient.SqlConnection = If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2)
        ' All stored rows for this shop and product are deleted and then each list row is
        ' inserted, so the list replaces the stored set. An empty ListView2 leaves the product
        ' with no rows.
        Using c As New SqlClient.SqlCommand("delete from tb_Price_Sale_IF where Shop_ID=@Shop_ID AND Prd_ID=@Prd_ID", Cn_Use)
            c.Parameters.AddWithValue("@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
            c.Parameters.AddWithValue("@Prd_ID", txt_Prd_ID.Text)
            c.ExecuteNonQuery()
        End Using
        For Each Row As ListViewItem In ListView2.Items
            Using c As New SqlClient.SqlCommand("insert into tb_Price_Sale_IF (Prd_ID,Shop_ID,Detail,prd_Name,prd_Unit,Price_sale_IF,Qty_Max,Qty_Min) values(@Prd_ID,@Shop_ID,@Detail,@prd_Name,@prd_Unit,@Price_sale_IF,@Qty_Max,@Qty_Min)", Cn_Use)
                c.Parameters.AddWithValue("@Prd_ID", txt_Prd_ID.Text)
                c.Parameters.AddWithValue("@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
                ' These subitem indexes follow the column layout built in
                ' Get_Dat_Form_tb_Price_Sale_IF: 7 detail, 2 name, 3 unit, 6 price, 5 max, 4 min.
                c.Parameters.AddWithValue("@Detail", Row.SubItems(7).Text)
                c.Parameters.AddWithValue("@prd_Name", Row.SubItems(2).Text)
                c.Parameters.AddWithValue("@prd_Unit", Row.SubItems(3).Text)
                ' Val stops at the first character that is not numeric, so "1,234.50" would parse
                ' as 1. With the comma removed, it parses as 1234.5.
                c.Parameters.AddWithValue("@Price_sale_IF", Val(Row.SubItems(6).Text.Replace(",", "")))
                c.Parameters.AddWithValue("@Qty_Max", Val(Row.SubItems(5).Text.Replace(",", "")))
                c.Parameters.AddWithValue("@Qty_Min", Val(Row.SubItems(4).Text.Replace(",", "")))
                c.ExecuteNonQuery()
            End Using
        Next
    End Sub

    Private Sub txt_Prd_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_Prd_ID.ButtonClick
        ' MousePosition is in screen coordinates, which is what ContextMenuStrip.Show(Point)
        ' expects.
        Dim location As Point = New Point(MousePosition.X, MousePosition.Y)

        ContextMenuStrip1.Show(location)
    End Sub

    Private Sub Btn_CreateID_Click(sender As Object, e As EventArgs) Handles Btn_CreateID.Click
        PlaySoundEffect_Click()
        genarate_AutoID()
    End Sub

    Public Sub genarate_AutoID()
        Try
            ' The server date gives the yyMMdd prefix. Only this shop's 10-character IDs that
            ' start with today's prefix and end in four numeric characters count toward the
            ' maximum suffix. If the highest suffix is 7, the new ID is the prefix followed by
            ' 0008; with no match, isnull gives 0 and the suffix is 0001.
            Sql = "select format(Getdate(),'yyMMdd') as YYmmdd, isnull(max(cast(right(Prd_ID,4) as int)),0) as Maxid from " &
                "tb_Product Where Shop_ID=N'" & Replace(Frm_main.StatusLbl_Shop_ID.Text, "'", "''") & "' AND left(Prd_ID,6)=format(Getdate(),'yyMMdd') AND len(Prd_ID)=10 AND isnumeric(right(Prd_ID,4))=1"
            Dim Dr As DataTable = cmd_excuteTeDataTable()
            Dim YYmmdd As String = Dr.Rows(0).Item("YYmmdd")
            Dim getMaxid As Integer = Dr.Rows(0).Item("Maxid") + 1
            ' PadLeft keeps the suffix four digits wide, so 8 becomes "0008".
            Dim genarateProductId As String = YYmmdd & getMaxid.ToString.PadLeft(4, "0"c)
            txt_Prd_ID.Text = LimitProductIdLength(genarateProductId)
        Catch ex As Exception
            ' This fallback does the same work as the Try block in two queries, one for the date
            ' prefix and one scalar for the maximum suffix. An exception raised here goes back to
            ' the caller.
            Sql = "select getdate()as To_day,format(Getdate(),'yyMMdd')as YYmmdd"
            Dim Dr As DataTable = cmd_excuteTeDataTable()
            Dim YYmmdd As String = Dr.Rows(0).Item("YYmmdd")
            Sql = "select isnull(max(cast(right(Prd_ID,4) as int)),0) from " &
                "tb_Product Where Shop_ID=N'" & Replace(Frm_main.StatusLbl_Shop_ID.Text, "'", "''") & "' AND left(Prd_ID,6)=format(Getdate(),'yyMMdd') AND len(Prd_ID)=10 AND isnumeric(right(Prd_ID,4))=1"
            Dim getMaxid As Integer = cmd_excuteScalar() + 1
            Dim genarateProductId As String = YYmmdd & getMaxid.ToString.PadLeft(4, "0"c)
            txt_Prd_ID.Text = LimitProductIdLength(genarateProductId)
        End Try
    End Sub

    Private Sub txt_Prd_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Prd_ID.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            ' Marking the key as handled keeps the editor from processing the Enter character
            ' itself.
            e.Handled = True

            If Not ValidateProductIdLength() Then Return

            ' A product ID may not equal a package ID (PK_ID) of the same shop. On a match the
            ' user is warned and the ID text is selected again.
            Sql = "select count (*) from tb_Package where Shop_ID=N'" & Replace(Frm_main.StatusLbl_Shop_ID.Text, "'", "''") & "' " &
                    "AND PK_ID=N'" & Replace(txt_Prd_ID.Text, "'", "''") & "'"
            If cmd_excuteScalar() > 0 Then
                msg_confirm("หมายเลขสินค้า ไม่ควรไปช้ำกันกัน รหัสแพ็คเกจ !", "แจ้งเตือน")
                txt_Prd_ID.Focus()
                txt_Prd_ID.SelectAll()
                Exit Sub
            End If
            ' The Enter chain runs ID, name, detail, unit, cost (reached through the unit
            ' selection), sale price and then group.
            txt_Prd_Name.Focus()
        End If
    End Sub

    Private Sub txt_Prd_Name_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Prd_Name.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            e.Handled = True
            txt_Prd_Detail.Focus()
        End If
    End Sub


    Private Sub txt_Prd_Detail_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Prd_Detail.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            e.Handled = True
            Cmb_Unit.Focus()
        End If
    End Sub

    Private Sub txt_Price_Cos_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Price_Cos.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            e.Handled = True

            If IsNumeric(txt_Price_Cos.Text) = False Then
                msg_error("ราคาต้นทุน ต้องเป็นตัวเลขเท่านั้น !", "ผิดพลาด")
                txt_Price_Cos.Focus()
                txt_Price_Cos.SelectAll()
                Exit Sub
            End If

            ' After a valid entry the box is reformatted with thousands separators, so 1234.5
            ' becomes "1,234.50".
            Dim Price_Cos As Double = CDbl(txt_Price_Cos.Text)
            txt_Price_Cos.Text = Price_Cos.ToString("#,##0.00")
            txt_Price_Sale.Focus()
            txt_Price_Sale.SelectAll()
        End If
    End Sub

    Private Sub txt_Price_Sale_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Price_Sale.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            e.Handled = True

            If IsNumeric(txt_Price_Sale.Text) = False Then
                msg_error("ราคาขาย ต้องเป็นตัวเลขเท่านั้น !", "ผิดพลาด")
                txt_Price_Sale.Focus()
                txt_Price_Sale.SelectAll()
                Exit Sub
            End If

            ' This variable holds the sale price, even though it has the same name as the variable
            ' used in the cost handler.
            Dim Price_Cos As Double = CDbl(txt_Price_Sale.Text)
            txt_Price_Sale.Text = Price_Cos.ToString("#,##0.00")
            Combo_Grub_Name.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Choosing a unit continues the Enter chain by moving focus to the cost box.
    ''' </summary>
    Private Sub Cmb_Unit_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Cmb_Unit.SelectedIndexChanged
        PlaySoundEffect_Click()
        txt_Price_Cos.Focus()
        txt_Price_Cos.SelectAll()
    End Sub

    Private Sub txt_Price_Sale_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_Price_Sale.ButtonClick
        PlaySoundEffect_Click()
        If txt_Prd_ID.Text = "" Then
            msg_error("กรุณากรอกหมายเลขสินค้าก่อน !", "ผิดพลาด")
            Exit Sub
        End If
        ' The dialog receives this form's ID, name and cost, and its sale and GP fields are reset.
        ' Because ShowDialog is modal, the Focus call that follows runs only after the dialog has
        ' closed.
        With frm_New_Prd_Cal_Sale
            .txt_Prd_ID.Text = txt_Prd_ID.Text
            .txt_Prd_Name.Text = txt_Prd_Name.Text
            .txt_Total_Cos.Text = txt_Price_Cos.Text
            .txt_Price_Sale.Text = "0"
            .txt_Price_GP1.Text = "0"
            .txt_Price_GP2.Text = "0 %"
            .ShowDialog()
            .txt_Price_Detail.Focus()
        End With
    End Sub

    ''' <summary>
    ''' Returns the entry fields to their starting values and empties the price-tier list.
    ''' </summary>
    Private Sub Clear_Texbox()
        txt_Prd_ID.Text = ""
        txt_Prd_Name.Text = ""
        txt_Prd_Detail.Text = ""
        Cmb_Unit.Text = ""
        txt_Price_Cos.Text = "0.00"
        txt_Price_Sale.Text = "0.00"
        lBL_Grub_ID.Text = ""
        Combo_Grub_Name.Text = ""
        txt_Prd_Low.Text = "0"
        txt_Prd_Point.Text = "0"
        PictureBox1.Image = Nothing
        Lbl_Path.Text = "Path"
        Lbl_Name_pic.Text = "Name"
        Combo_Type_Prd.Text = "เป็นสินค้า (เก็บสต็อก)"
        txt_Qty_Min.Text = "1"
        txt_Qty_Max.Text = "1"
        Txt_Price_Sale_IF.Text = "0.00"
        ' The grey colour marks this text as a hint rather than an entered quantity.
        Txt_Qty_Inbox.Text = "จำนวนภายใน"
        Txt_Qty_Inbox.ForeColor = System.Drawing.Color.Gray

        Txt_Price_Sale_Unit.Text = "1"
        ListView2.Items.Clear()
    End Sub

End Class
