' Validates the product form and saves a new product with its linked items, or validates an edit
' before passing it to Update_Product. On Save, the field checks run in screen order. The first
' failure shows an error, focuses the control and stops. Then an ID already used by a package is
' rejected, and Insert_into_tb_Product rejects a duplicate product ID, asks for confirmation, runs
' a parameterized insert and on success calls Sav_ProductID_Link and Confirm_Sav_Price_Sale_IF.
' The shared Sql and cmd fields carry each statement, so Sql is assigned before every
' argument-less cmd_excuteScalar or cmd_excuteNonquery call.
Imports System.Data.SqlClient
Imports System.IO
Partial Public Class frm_New_Product
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Each check below returns on its first failure, so nothing reaches the database until every
    ''' field passes. ValidateProductIdLength runs only once the ID is known to be non-empty.
    ''' </summary>
    Private Sub btn_Ad_Save_Click(sender As Object, e As EventArgs) Handles btn_Ad_Save.Click
        M_gn.PlaySoundEffect_Click()
        If txt_Prd_ID.Text = "" Then
            msg_error("กรุณกรอกข้อมูล " & " หมายเลขสินค้า" & " !", "ผิดพลาด")
            txt_Prd_ID.Focus()
            Exit Sub
        End If

        If ValidateProductIdLength() = False Then
            Exit Sub
        End If

        If txt_Prd_Name.Text = "" Then
            msg_error("กรุณกรอกข้อมูล " & " ชื่อสินค้า" & " !", "ผิดพลาด")
            txt_Prd_Name.Focus()
            Exit Sub
        End If

        If Cmb_Unit.Text = "" Then
            msg_error("กรุณกรอกข้อมูล" & " หน่วยนับ" & " !", "ผิดพลาด")
            Cmb_Unit.Focus()
            Exit Sub
        End If

        ' OrElse short-circuits, so CDbl only sees text that IsNumeric accepted. A cost of 0
        ' passes and any negative cost is rejected.
        If txt_Price_Cos.Text = "" OrElse IsNumeric(txt_Price_Cos.Text) = False OrElse CDbl(txt_Price_Cos.Text) < 0 Then
            msg_error("กรุณกรอกข้อมูล" & " ราคาต้นทุน" & " !", "ผิดพลาด")
            txt_Price_Cos.Focus()
            Exit Sub
        End If
        ' The sale price may equal the cost but not fall below it. With cost 10, a sale of 10
        ' passes and 9.99 fails. The cost was already checked above, so its conversion here only
        ' sees numeric text.
        If txt_Price_Sale.Text = "" OrElse IsNumeric(txt_Price_Sale.Text) = False OrElse CDbl(txt_Price_Sale.Text) < CDbl(txt_Price_Cos.Text) Then
            msg_error("กรุณกรอกข้อมูล" & " ราคาขาย" & " หรือ" & " ต้องมากกว่าราคาต้นทุน" & " !", "ผิดพลาด")
            txt_Price_Sale.Focus()
            Exit Sub
        End If

        If Combo_Grub_Name.Text = "" Then
            msg_error("กรุณใส่ข้อมูล" & " กลุ่มสินค้า" & " !", "ผิดพลาด")
            Combo_Grub_Name.Focus()
            Exit Sub
        End If

        ' Only emptiness and numeric form are tested, so a negative low-stock count is accepted.
        ' Both operands are plain tests, so Or evaluating both sides converts nothing.
        If txt_Prd_Low.Text = "" Or IsNumeric(txt_Prd_Low.Text) = False Then
            msg_error("กรุณกรอกข้อมูล" & " จำนวนเตือน" & " สินค้าใกล้หมด" & ".... " & "หรือเป็นตัวเลขเท่านั้น" & " !", "ผิดพลาด")
            txt_Prd_Low.Focus()
            Exit Sub
        End If

        If txt_Prd_Discount.Text = "" Or IsNumeric(txt_Prd_Discount.Text) = False Then
            msg_error("กรุณกรอกข้อมูล" & " ส่วนลด" & "..." & " หรือเป็นตัวเลขเท่านั้น" & " !", "ผิดพลาด")
            txt_Prd_Discount.Focus()
            Exit Sub
        End If

        If txt_Prd_Point.Text = "" Or IsNumeric(txt_Prd_Point.Text) = False Then
            msg_error("กรุณกรอกข้อมูล" & " จำนวนแต้ม" & "...." & " หรือเป็นตัวเลขเท่านั้น" & " !", "ผิดพลาด")
            txt_Prd_Point.Focus()
            Exit Sub
        End If

        ' The box quantity and unit price are only checked when Chk_Prd_Stock_Min is unchecked.
        ' The stock-keeping types check it in Combo_Type_Prd_SelectedIndexChanged, so for those
        ' types these checks are skipped.
        If Chk_Prd_Stock_Min.Checked = False Then
            ' The literal label text in the box is rejected along with any non-numeric text.
            If Txt_Qty_Inbox.Text = "จำนวนภายใน" Or IsNumeric(Txt_Qty_Inbox.Text) = False Then
                msg_error("กรุณกรอกข้อมูล" & " จำนวนภายใน" & "...." & " หรือเป็นตัวเลขเท่านั้น" & " !", "ผิดพลาด")
                Txt_Qty_Inbox.Focus()
                Txt_Qty_Inbox.SelectAll()
                Exit Sub
            End If

            If IsNumeric(Txt_Price_Sale_Unit.Text) = False Then
                msg_error("กรุณาระบุเป็นตัวเลข !", "ผิดพลาด")
                Txt_Price_Sale_Unit.Focus()
                Exit Sub
            End If

            ' The unit price must be at least 1. For example, 0.5 is rejected while 1 passes.
            If CDbl(Txt_Price_Sale_Unit.Text) < 1 Then
                msg_error("ตัวเลขไม่ควรน้อยกว่า 1 !", "ผิดพลาด")
                Txt_Price_Sale_Unit.Focus()
                Exit Sub
            End If

            ' A box quantity below 1 is raised to 1. Values of 1 or more are kept as typed.
            If CDbl(Txt_Qty_Inbox.Text) < 1 Then
                Txt_Qty_Inbox.Text = "1"
            End If
        End If

        ' The product ID must not match a package ID in the same shop. Single quotes in the ID are
        ' doubled, so an ID such as A'1 stays one string literal inside the query.
        Sql = "select count (*) from tb_Package where Shop_ID=N'" & Frm_main.StatusLbl_Shop_ID.Text & "' AND PK_ID=N'" & Replace(txt_Prd_ID.Text, "'", "''") & "'"
        ' Any count above zero stops the save. msg_confirm is used here only to show the notice.
        If cmd_excuteScalar() > 0 Then
            msg_confirm("หมายเลขสินค้า ไม่ควรไปช้ำกันกัน รหัสแพ็คเกจ !", "แจ้งเตือน")
            txt_Prd_ID.Focus()
            txt_Prd_ID.SelectAll()
            Exit Sub
        End If

        ' A non-empty link list forces the link flag on, so the insert stores Prd_Link as True.
        If ListView1.Items.Count > 0 Then
            Chk_Prd_Link.Checked = True
        End If
        Insert_into_tb_Product()
    End Sub

    ''' <summary>
    ''' Runs only after btn_Ad_Save_Click has validated every field, so the implicit
    ''' String-to-Double conversions below only see numeric text.
    ''' </summary>
    Private Sub Insert_into_tb_Product()
        ' This second duplicate check runs against tb_Product itself, scoped to the current shop.
        Sql = "select count (*) from tb_Product" & " Where Shop_ID=N'" & Frm_main.StatusLbl_Shop_ID.Text & "' AND prd_ID=N'" & Replace(txt_Prd_ID.Text, "'", "''") & "'"
        If cmd_excuteScalar() > 0 Then
            msg_error("หมายเลขสินค้านี้มีอยู่แล้ว" & " คุณไม่สามารถเพิ่มหมายเลขซ้ำกันได้" & " !", "ผิดพลาด")
            Exit Sub
        End If
        ' Answering No leaves the database untouched, because no write has happened yet.
        If confirm("คุณต้องการเพิ่มรายการสินค้า ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If
        Cursor.Current = Cursors.WaitCursor
        ' The connection is opened here because ExecuteNonQuery further down is called directly on
        ' cmd.
        connect()
        ' The insert has two shapes. Without a picture it names its columns and leaves out
        ' Prd_Pic. With a picture it has no column list, so its values must follow the table's
        ' column order, with @Prd_Pic sitting between @Prd_Low and @Prd_Discount. A column added
        ' to tb_Product must therefore also go into that second statement.
        If PictureBox1.Image Is Nothing Then
            Sql = "insert into tb_Product" & " (Prd_Date,Prd_ID,prd_Name,Prd_Detail,Prd_Qty,Prd_Unit,Prd_Cos,Prd_Sale,Prd_Grp_ID,Prd_Grp_Name,Prd_Srv,Prd_Low,Prd_Discount,Prd_Point,Prd_Link,Prd_Chk_Stock,Prd_SN,Prd_Open_Price_Sale_IF,Shop_ID,Prd_QtyInbox,Prd_CosAVG,Price_Unit)" & _
            " values(@Prd_Date,@Prd_ID,@prd_Name,@Prd_Detail,@Prd_Qty,@Prd_Unit,@Prd_Cos,@Prd_Sale,@Prd_Grp_ID,@Prd_Grp_Name,@Prd_Srv,@Prd_Low,@Prd_Discount,@Prd_Point,@Prd_Link,@Prd_Chk_Stock,@Prd_SN,@Prd_Open_Price_Sale_IF,@Shop_ID,@Prd_QtyInbox,@Prd_CosAVG,@Price_Unit)"

        Else
            Sql = "insert into tb_Product" & " values(@Prd_Date,@Prd_ID,@prd_Name,@Prd_Detail,@Prd_Qty,@Prd_Unit,@Prd_Cos,@Prd_Sale,@Prd_Grp_ID,@Prd_Grp_Name,@Prd_Srv,@Prd_Low,@Prd_Pic,@Prd_Discount,@Prd_Point,@Prd_Link,@Prd_Chk_Stock,@Prd_SN,@Prd_Open_Price_Sale_IF,@Shop_ID,@Prd_QtyInbox,@Prd_CosAVG,@Price_Unit)"
        End If
        ' An empty setting selects Cn, and any other value selects Cn2. The same rule is repeated
        ' wherever a command is built.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        ' The date is stored as zero-padded year-month-day text, not as a DateTime value.
        Dim mydate As String = Format(Date.Now, "yyyy-MM-dd")
        Dim prd_cost As Double = txt_Price_Cos.Text
        Dim prd_sale As Double = txt_Price_Sale.Text
        Dim Prd_Discount As Double = txt_Prd_Discount.Text
        Dim Prd_Point As Double = txt_Prd_Point.Text

        cmd.Parameters.AddWithValue("prd_Date", mydate)
        cmd.Parameters.AddWithValue("prd_ID", txt_Prd_ID.Text)
        cmd.Parameters.AddWithValue("prd_Name", txt_Prd_Name.Text)
        cmd.Parameters.AddWithValue("prd_Detail", txt_Prd_Detail.Text)
        ' A new product always starts with a stock quantity of 0.
        cmd.Parameters.AddWithValue("prd_Qty", "0")
        cmd.Parameters.AddWithValue("Prd_Unit", Cmb_Unit.Text)
        cmd.Parameters.AddWithValue("prd_Cos", prd_cost)
        cmd.Parameters.AddWithValue("prd_Sale", prd_sale)
        cmd.Parameters.AddWithValue("Prd_Grp_ID", lBL_Grub_ID.Text)
        cmd.Parameters.AddWithValue("Prd_Grp_Name", Combo_Grub_Name.Text)

        ' Prd_Srv is 0 for the two stock-keeping types and 1 for any other text, including an
        ' empty selection.
        If Combo_Type_Prd.Text = "เป็นสินค้า (เก็บสต็อก)" Or Combo_Type_Prd.Text = "เป็นสินค้า (เก็บสต็อก SerialNumber)" Then
            cmd.Parameters.AddWithValue("Prd_Srv", "0")
        Else
            cmd.Parameters.AddWithValue("Prd_Srv", "1")
        End If

        cmd.Parameters.AddWithValue("Prd_Low", txt_Prd_Low.Text)
        ' Discount and points are sent as formatted text with a thousands separator and two
        ' decimals. For example, 1234.5 becomes "1,234.50".
        cmd.Parameters.AddWithValue("Prd_Discount", Prd_Discount.ToString("#,##0.00"))
        cmd.Parameters.AddWithValue("Prd_Point", Prd_Point.ToString("#,##0.00"))
        cmd.Parameters.AddWithValue("Prd_Link", Chk_Prd_Link.Checked)
        cmd.Parameters.AddWithValue("Prd_Chk_Stock", Chk_Prd_Stock_Min.Checked)

        ' Prd_SN is 1 only for the serial-number stock type.
        If Combo_Type_Prd.Text = "เป็นสินค้า (เก็บสต็อก SerialNumber)" Then
            cmd.Parameters.AddWithValue("Prd_SN", "1")
        Else
            cmd.Parameters.AddWithValue("Prd_SN", "0")
        End If

        cmd.Parameters.AddWithValue("Prd_Open_Price_Sale_IF", Chk_Open_Price_Sale_IF.Checked)
        cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
        ' The average cost starts out equal to the entered cost.
        cmd.Parameters.AddWithValue("prd_CosAVG", prd_cost)
        cmd.Parameters.AddWithValue("Price_Unit", Txt_Price_Sale_Unit.Text)

        ' When the stock checkbox is ticked, the box quantity is always 1 and the textbox is
        ' ignored. Otherwise the validated value is used, which the Save handler already raised to
        ' at least 1.
        If Chk_Prd_Stock_Min.Checked = True Then
            cmd.Parameters.AddWithValue("Prd_QtyInbox", "1")
        Else
            cmd.Parameters.AddWithValue("Prd_QtyInbox", CDbl(Txt_Qty_Inbox.Text))
        End If


        ' The picture is redrawn to the width and height typed in ComboBox1 and ComboBox2 with
        ' bicubic interpolation, then stored as BMP bytes. The whole source is stretched to fill
        ' the target, so an 800x600 image saved at 200x200 loses its aspect ratio.
        If PictureBox1.Image IsNot Nothing Then
            Cursor.Current = Cursors.WaitCursor
            Dim img As Image = PictureBox1.Image
            Dim bm As Bitmap = New Bitmap(img)
            Dim imgWidth As Integer = ComboBox1.Text
            Dim imgHeight As Integer = ComboBox2.Text
            Dim UniString As String
            UniString = ComboBox3.SelectedItem
            Dim wid As Integer = Val(CInt(imgWidth))
            Dim hgt As Integer = Val(CInt(imgHeight))
            Dim newBitMap As Bitmap = New Bitmap(wid, hgt)
            Dim gr As Graphics = Graphics.FromImage(newBitMap)
            gr.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
            gr.DrawImage(bm, New Rectangle(0, 0, wid, hgt), New Rectangle(0, 0, bm.Width, bm.Height), GraphicsUnit.Pixel)

            Dim ms As New MemoryStream
            newBitMap.Save(ms, System.Drawing.Imaging.ImageFormat.Bmp)

            ' The bytes are copied out with ToArray before the stream and bitmaps are disposed, so
            ' the parameter still holds them after disposal.
            Dim arrImage() As Byte = ms.ToArray()
            gr.Dispose()
            newBitMap.Dispose()
            bm.Dispose()
            ms.Dispose()

            cmd.Parameters.AddWithValue("Prd_Pic", arrImage)
        End If


        ' When no row is inserted, the links, the conditional-price step and the list refresh are
        ' all skipped.
        If cmd.ExecuteNonQuery = 0 Then
            Cursor.Current = Cursors.Default
            msg_error("ไม่สามารถ" & " insert into tb_Product" & " ได้" & " !", "ผิดพลาด")
        Else
            ''============sav======ProductID_Link=============
            Sav_ProductID_Link()

            Confirm_Sav_Price_Sale_IF()

            ' The product list is only re-searched while it shows fewer than 50 rows. At 49 rows
            ' it refreshes, and at 50 it does not.
            If frm_Product.ListView1.Items.Count < 50 Then
                frm_Product.Search_Product()
            End If

            Cursor.Current = Cursors.Default
            msg_ok("เพิ่มรายการสินค้า สำเร็จ", "สำเร็จ")
            ' The form is cleared only after a successful insert, so a failed attempt keeps the
            ' typed values for retry.
            Clear_Texbox()
        End If
    End Sub

    ''' <summary>
    ''' Does nothing when the link list is empty. Otherwise it deletes this product's existing link
    ''' rows for the shop, inserts one row per list item and then sets Prd_Link on the product.
    ''' </summary>
    Private Sub Sav_ProductID_Link()

        If ListView1.Items.Count > 0 Then

            Sql = "delete from tb_Product_Link where Shop_ID=N'" & Frm_main.StatusLbl_Shop_ID.Text & "' AND prd_ID=N'" & Replace(txt_Prd_ID.Text, "'", "''") & "'"
            ' The delete's row count is ignored, because finding no earlier links is normal for a
            ' new product.
            If cmd_excuteNonquery() = 0 Then
            End If

            For i As Integer = 0 To ListView1.Items.Count - 1

                ' Each list row supplies its own product ID in subitem 1, and the link fields in
                ' subitems 2 to 5. The amount in subitem 5 must be numeric, since it is converted
                ' to Double.
                Dim ProductID As String = ListView1.Items(i).SubItems(1).Text
                Dim prd_ID_link As String = ListView1.Items(i).SubItems(2).Text
                Dim prd_Name_link As String = ListView1.Items(i).SubItems(3).Text
                Dim prd_Unit_link As String = ListView1.Items(i).SubItems(4).Text
                Dim prd_Amount_link As Double = ListView1.Items(i).SubItems(5).Text
                Dim shop_ID As String = Frm_main.StatusLbl_Shop_ID.Text

                Sql = "insert into tb_Product_Link" & " (Prd_ID,prd_ID_link,prd_Name_link,prd_Unit_link,prd_Amount_link,prd_Status_Link,Shop_ID)" & " values " & "(@Prd_ID,@prd_ID_link,@prd_Name_link,@prd_Unit_link,@prd_Amount_link,@prd_Status_Link,@Shop_ID)"

                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    cmd = New SqlCommand(Sql, Cn)
                Else
                    cmd = New SqlCommand(Sql, Cn2)
                End If
                cmd.Parameters.AddWithValue("Prd_ID", ProductID)
                cmd.Parameters.AddWithValue("prd_ID_link", prd_ID_link)
                cmd.Parameters.AddWithValue("prd_Name_link", prd_Name_link)
                cmd.Parameters.AddWithValue("prd_Unit_link", prd_Unit_link)
                ' The amount goes through Double and back to text, so "2.50" is stored as "2.5".
                cmd.Parameters.AddWithValue("prd_Amount_link", CStr(prd_Amount_link))
                cmd.Parameters.AddWithValue("prd_Status_Link", "link")
                cmd.Parameters.AddWithValue("Shop_ID", shop_ID)

                ' The loop stops at the first failed insert. Rows already inserted stay, and the
                ' Prd_Link update below does not run.
                If cmd.ExecuteNonQuery = 0 Then
                    msg_error("ไม่สามารถบันทึกรายการ" & " ได้" & " !", "ผิดพลาด")
                    Exit Sub
                End If

            Next

            ' Chk_Prd_Link was forced on in the Save handler whenever the list has rows, so this
            ' normally stores True.
            Sql = "Update tb_Product" & " Set Prd_Link=@Prd_Link" & " where Shop_ID=N'" & Frm_main.StatusLbl_Shop_ID.Text & "' AND prd_ID=@prd_ID"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(Sql, Cn)
            Else
                cmd = New SqlCommand(Sql, Cn2)
            End If
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("Prd_Link", Chk_Prd_Link.Checked)
            cmd.Parameters.AddWithValue("prd_ID", txt_Prd_ID.Text)

            If PictureBox1.Image IsNot Nothing Then
                Dim ms As New MemoryStream
                PictureBox1.Image.Save(ms, System.Drawing.Imaging.ImageFormat.Bmp)
                Dim arrImage() As Byte = ms.ToArray()
                cmd.Parameters.AddWithValue("Prd_Pic", arrImage)
            End If

            If cmd.ExecuteNonQuery = 0 Then
                msg_error("บันทึก" & " Prd_Link" & " ไม่สำเร็จ" & " !", "ผิดพลาด")
                Exit Sub
            End If
            ''============End=== sav======ProductID_Link=============
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Choosing a stock-keeping type enables the low-stock field and ticks Chk_Prd_Stock_Min, which
    ''' makes Save skip the box and unit-price checks. Any other type disables low stock, sets it to
    ''' 0, unticks the box and moves focus to the cost.
    ''' </summary>
    Private Sub Combo_Type_Prd_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Type_Prd.SelectedIndexChanged

        If Combo_Type_Prd.Text = "เป็นสินค้า (เก็บสต็อก)" Or Combo_Type_Prd.Text = "เป็นสินค้า (เก็บสต็อก SerialNumber)" Then

            Combo_Type_Prd.ForeColor = Color.DarkRed
            txt_Prd_Low.Enabled = True
            Chk_Prd_Stock_Min.Checked = True
            ' Both branches reset the box quantity to 1, so switching type never leaves an older
            ' box size behind.
            Txt_Qty_Inbox.Text = "1"


        Else

            Combo_Type_Prd.ForeColor = Color.Black
            txt_Prd_Low.Enabled = False
            txt_Prd_Low.Text = "0"
            Txt_Qty_Inbox.Text = "1"
            Chk_Prd_Stock_Min.Checked = False
            txt_Price_Cos.Focus()
            txt_Price_Cos.SelectAll()

        End If

        ' Only the serial-number type also resets the unit price to 1.
        If Combo_Type_Prd.Text = "เป็นสินค้า (เก็บสต็อก SerialNumber)" Then
            Txt_Price_Sale_Unit.Text = "1"
        End If
    End Sub

    ''' <summary>
    ''' Uses the same checks as saving, with two differences. A product detail is also required, and
    ''' the box checks split on the checkbox: unchecked tests the box quantity, checked tests the
    ''' unit price. Unlike saving, a box quantity below 1 is not raised here.
    ''' </summary>
    Private Sub btn_Edit_Click(sender As Object, e As EventArgs) Handles btn_Edit.Click
        M_gn.PlaySoundEffect_Click()
        If txt_Prd_ID.Text = "" Then
            msg_error("กรุณกรอกข้อมูล " & " หมายเลขสินค้า" & " !", "ผิดพลาด")
            txt_Prd_ID.Focus()
            Exit Sub
        End If

        If ValidateProductIdLength() = False Then
            Exit Sub
        End If

        If txt_Prd_Name.Text = "" Then
            msg_error("กรุณกรอกข้อมูล " & " ชื่อสินค้า" & " !", "ผิดพลาด")
            txt_Prd_Name.Focus()
            Exit Sub
        End If

        If txt_Prd_Detail.Text = "" Then
            msg_error("กรุณกรอกข้อมูล" & " รายละเอียดสินค้า" & " !", "ผิดพลาด")
            txt_Prd_Detail.Focus()
            Exit Sub
        End If

        If Cmb_Unit.Text = "" Then
            msg_error("กรุณกรอกข้อมูล" & " หน่วยนับ" & " !", "ผิดพลาด")
            Cmb_Unit.Focus()
            Exit Sub
        End If

        If txt_Price_Cos.Text = "" OrElse IsNumeric(txt_Price_Cos.Text) = False OrElse CDbl(txt_Price_Cos.Text) < 0 Then
            msg_error("กรุณกรอกข้อมูล" & " ราคาต้นทุน" & " !", "ผิดพลาด")
            txt_Price_Cos.Focus()
            Exit Sub
        End If
        If txt_Price_Sale.Text = "" OrElse IsNumeric(txt_Price_Sale.Text) = False OrElse CDbl(txt_Price_Sale.Text) < CDbl(txt_Price_Cos.Text) Then
            msg_error("กรุณกรอกข้อมูล" & " ราคาขาย" & " หรือ" & " ต้องมากกว่าราคาต้นทุน" & " !", "ผิดพลาด")
            txt_Price_Sale.Focus()
            Exit Sub
        End If

        If Combo_Grub_Name.Text = "" Then
            msg_error("กรุณใส่ข้อมูล" & " กลุ่มสินค้า" & " !", "ผิดพลาด")
            Combo_Grub_Name.Focus()
            Exit Sub
        End If

        If txt_Prd_Low.Text = "" Or IsNumeric(txt_Prd_Low.Text) = False Then
            msg_error("กรุณกรอกข้อมูล" & " จำนวนเตือน" & " สินค้าใกล้หมด" & ".... " & "หรือเป็นตัวเลขเท่านั้น" & " !", "ผิดพลาด")
            txt_Prd_Low.Focus()
            Exit Sub
        End If

        If txt_Prd_Discount.Text = "" Or IsNumeric(txt_Prd_Discount.Text) = False Then
            msg_error("กรุณกรอกข้อมูล" & " ส่วนลด" & "..." & " หรือเป็นตัวเลขเท่านั้น" & " !", "ผิดพลาด")
            txt_Prd_Discount.Focus()
            Exit Sub
        End If

        If txt_Prd_Point.Text = "" Or IsNumeric(txt_Prd_Point.Text) = False Then
            msg_error("กรุณกรอกข้อมูล" & " จำนวนแต้ม" & "...." & " หรือเป็นตัวเลขเท่านั้น" & " !", "ผิดพลาด")
            txt_Prd_Point.Focus()
            Exit Sub
        End If

        If Chk_Prd_Stock_Min.Checked = False Then
            If Txt_Qty_Inbox.Text = "จำนวนภายใน" Or IsNumeric(Txt_Qty_Inbox.Text) = False Then
                msg_error("กรุณกรอกข้อมูล" & " จำนวนภายใน" & "...." & " หรือเป็นตัวเลขเท่านั้น" & " !", "ผิดพลาด")
                Txt_Qty_Inbox.Focus()
                Txt_Qty_Inbox.SelectAll()
                Exit Sub
            End If
        Else

            If IsNumeric(Txt_Price_Sale_Unit.Text) = False Then
                msg_error("กรุณาระบุเป็นตัวเลข !", "ผิดพลาด")
                Txt_Price_Sale_Unit.Focus()
                Exit Sub
            End If

            If CDbl(Txt_Price_Sale_Unit.Text) < 1 Then
                msg_error("ตัวเลขไม่ควรน้อยกว่า 1 !", "ผิดพลาด")
                Txt_Price_Sale_Unit.Focus()
                Exit Sub
            End If
        End If

        ' Switching to a type without serial numbers is blocked while this product still has
        ' serial rows with status RECIVE in the shop. The first matching row stops the edit before
        ' Update_Product runs.
        If Combo_Type_Prd.Text = "เป็นสินค้า (เก็บสต็อก)" Or Combo_Type_Prd.Text = "เป็นค่าแรง/บริการ (ไม่เก็บสต็อก)" Then
            Sql = "Select Count (*) from tb_Product_Serieal where Shop_ID=N'" & Frm_main.StatusLbl_Shop_ID.Text & "' AND prd_ID=N'" & Replace(txt_Prd_ID.Text, "'", "''") & "' AND prd_SN_Status=N'RECIVE'"
            If cmd_excuteScalar() > 0 Then
                msg_confirm("คุณไม่สามารถ" & " ยกเลิกการเก็บสินค้าแบบมี Serial ได้" & " เนื่องจากมีรายการชีเรียลของหมายเลขสินค้านี้ คงค้างสต็อกอยู่" & " แนะนำให้ดำเนินการขายสินค้าจนหมดก่อน !", "แจ้งเตือน")
                Exit Sub
            End If
        End If

        ' As when saving, a non-empty link list forces the link flag on before the update.
        If ListView1.Items.Count > 0 Then
            Chk_Prd_Link.Checked = True
        End If
        Update_Product()

    End Sub
End Class
