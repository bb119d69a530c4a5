' Edits an existing product from the product form and manages the list of products linked to it.
' Update_Product confirms that the row exists for the current shop and ID, asks the user, and
' writes every product field. The picture is either resized and stored as bitmap bytes or set to
' NULL. It then pushes sale price, discount and points into package and quotation detail rows and
' calls the link and price helpers before refreshing and closing. The link section loads a second
' product by ID on Enter, adds it to ListView1 with an amount, and deletes rows from
' tb_Product_Link singly or all at once. All methods reuse the same sql and cmd variables, so each
' statement must be built and run before the next one replaces them.
Option Explicit On
Imports System.Data.SqlClient
Imports System.IO
Partial Public Class frm_New_Product
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub Update_Product()

        ' Shop_Prd_Command binds Shop_ID from the main form's status label and prd_ID from
        ' txt_Prd_ID. A count of 0 ends the edit before the user is asked to confirm anything.
        sql = "select count (*) from tb_Product Where Shop_ID=@Shop_ID AND prd_ID=@prd_ID"
        If CInt(Shop_Prd_Command(sql, txt_Prd_ID.Text).ExecuteScalar()) = 0 Then
            msg_error("ไม่พบ หมายเลขสินค้า ที่คุณต้องการแก้ไข !", "ผิดพลาด")
            Exit Sub
        Else
            If confirm("คุณต้องการแก้ไขรายการสินค้า ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
                Exit Sub
            End If
            ' The wait cursor is set only after the user confirms. A "No" answer leaves the cursor
            ' unchanged.
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        End If
        ' Runs before cmd is built directly on Cn or Cn2 below, just as Shop_Prd_Command calls
        ' connect() for its own commands.
        connect()
        ' The two statements differ only in Prd_Pic. The no-picture text writes NULL and never
        ' uses @Prd_Pic, which matches that parameter being added only in the picture branch
        ' further down. Any column change has to be made in both texts.
        If PictureBox1.Image Is Nothing Then

            sql = "Update tb_Product Set Prd_Name=@prd_Name,Prd_Detail=@Prd_Detail,Prd_Unit=@Prd_Unit,Prd_Cos=@Prd_Cos,Prd_Sale=@Prd_Sale,Prd_Grp_ID=@Prd_Grp_ID,Prd_Grp_Name=@Prd_Grp_Name,Prd_Srv=@Prd_Srv,Prd_Low=@Prd_Low,prd_Pic = Null,Prd_Discount=@Prd_Discount,Prd_point=@Prd_Point,Prd_Link=@Prd_Link,Prd_Chk_Stock=@Prd_Chk_Stock,Prd_SN=@Prd_SN,Prd_Open_Price_Sale_IF=@Prd_Open_Price_Sale_IF,Shop_ID=@Shop_ID,Prd_QtyInbox=@Prd_QtyInbox,Price_Unit=@Price_Unit where Shop_ID=@Shop_ID AND prd_ID=@prd_ID"
        Else

            sql = "Update tb_Product Set Prd_Name=@prd_Name,Prd_Detail=@Prd_Detail,Prd_Unit=@Prd_Unit,Prd_Cos=@Prd_Cos,Prd_Sale=@Prd_Sale,Prd_Grp_ID=@Prd_Grp_ID,Prd_Grp_Name=@Prd_Grp_Name,Prd_Srv=@Prd_Srv,Prd_Low=@Prd_Low,Prd_Pic=@Prd_Pic,Prd_Discount=@Prd_Discount,Prd_point=@Prd_Point,Prd_Link=@Prd_Link,Prd_Chk_Stock=@Prd_Chk_Stock,Prd_SN=@Prd_SN,Prd_Open_Price_Sale_IF=@Prd_Open_Price_Sale_IF,Shop_ID=@Shop_ID,Prd_QtyInbox=@Prd_QtyInbox,Price_Unit=@Price_Unit where Shop_ID=@Shop_ID AND prd_ID=@prd_ID"

        End If

        ' An empty setting selects Cn and any other value selects Cn2. Every command in this class
        ' follows this same rule.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(sql, Cn)
        Else
            cmd = New SqlCommand(sql, Cn2)
        End If

        cmd.Parameters.Clear()

        ' These implicit String-to-Double conversions throw on non-numeric text, so bad cost,
        ' sale, discount or point input stops the method before anything is written.
        Dim Cost As Double = txt_Price_Cos.Text
        Dim Sale As Double = txt_Price_Sale.Text
        Dim disc As Double = txt_Prd_Discount.Text
        Dim Point As Double = txt_Prd_Point.Text

        ' Parameter names are given without the "@" prefix and in different letter case from the
        ' SQL text.
        cmd.Parameters.AddWithValue("prd_Name", txt_Prd_Name.Text)
        cmd.Parameters.AddWithValue("prd_Detail", txt_Prd_Detail.Text)
        cmd.Parameters.AddWithValue("Prd_Unit", Cmb_Unit.Text)
        cmd.Parameters.AddWithValue("prd_Cos", Cost)
        cmd.Parameters.AddWithValue("prd_Sale", Sale)
        cmd.Parameters.AddWithValue("Prd_Grp_ID", lBL_Grub_ID.Text)
        cmd.Parameters.AddWithValue("Prd_Grp_Name", Combo_Grub_Name.Text)
        ' Prd_Srv is "0" for either of the two stock-keeping type entries compared here. Any other
        ' type text, including an empty one, gives "1".
        If Combo_Type_Prd.Text = "เป็นสินค้า (เก็บสต็อก)" Or Combo_Type_Prd.Text = "เป็นสินค้า (เก็บสต็อก SerialNumber)" Then
            cmd.Parameters.AddWithValue("Prd_Srv", "0")
        Else
            cmd.Parameters.AddWithValue("Prd_Srv", "1")

        End If
        cmd.Parameters.AddWithValue("Prd_Low", txt_Prd_Low.Text)
        ' Discount and points are sent as formatted strings, so 1234.5 is sent as "1,234.50". Cost
        ' and sale are sent as Double values.
        cmd.Parameters.AddWithValue("Prd_Discount", disc.ToString("#,##0.00"))
        cmd.Parameters.AddWithValue("Prd_Point", Point.ToString("#,##0.00"))
        cmd.Parameters.AddWithValue("Prd_Link", Chk_Prd_Link.Checked)
        cmd.Parameters.AddWithValue("Prd_Chk_Stock", Chk_Prd_Stock_Min.Checked)
        ' Prd_SN is "1" only for the serial-number stock type. Every other type gives "0".
        If Combo_Type_Prd.Text = "เป็นสินค้า (เก็บสต็อก SerialNumber)" Then
            cmd.Parameters.AddWithValue("Prd_SN", "1")
        Else
            cmd.Parameters.AddWithValue("Prd_SN", "0")
        End If
        cmd.Parameters.AddWithValue("Prd_Open_Price_Sale_IF", Chk_Open_Price_Sale_IF.Checked)
        cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
        ' When Chk_Prd_Stock_Min is checked, the quantity per box is forced to "1" and
        ' Txt_Qty_Inbox is not read. Otherwise CDbl throws on non-numeric text.
        If Chk_Prd_Stock_Min.Checked = True Then
            cmd.Parameters.AddWithValue("Prd_QtyInbox", "1")
        Else
            cmd.Parameters.AddWithValue("Prd_QtyInbox", CDbl(Txt_Qty_Inbox.Text))
        End If
        cmd.Parameters.AddWithValue("prd_ID", txt_Prd_ID.Text)
        cmd.Parameters.AddWithValue("Price_Unit", Txt_Price_Sale_Unit.Text)
        ' The target width and height come from the text of ComboBox1 and ComboBox2. The image is
        ' stretched to exactly that size without keeping its aspect ratio, so an 800x600 image
        ' sent to 200x200 is squeezed horizontally.
        If PictureBox1.Image IsNot Nothing Then
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
            Dim img As Image = PictureBox1.Image
            Dim sorce_Img As New System.Drawing.Bitmap(img)
            Dim tw As Integer = ComboBox1.Text
            Dim th As Integer = ComboBox2.Text
            Dim Scm As String = ComboBox3.SelectedItem
            Dim wNew As Integer = Val(tw)
            Dim hNew As Integer = Val(th)
            Dim resized_Img As New Bitmap(wNew, hNew)
            Dim gh As Graphics = Graphics.FromImage(resized_Img)

            gh.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
            ' The source rectangle covers the whole image and the destination covers the whole new
            ' bitmap, so nothing is cropped.
            gh.DrawImage(sorce_Img, New Rectangle(0, 0, wNew, hNew), New Rectangle(0, 0, sorce_Img.Width, sorce_Img.Height), GraphicsUnit.Pixel)

            Dim ms As New MemoryStream

            ' The image is always stored in BMP format, whatever format it was loaded from.
            resized_Img.Save(ms, System.Drawing.Imaging.ImageFormat.Bmp)

            ' The byte array is copied out before the stream and the bitmaps are disposed, so the
            ' parameter does not depend on those objects.
            Dim arrImage() As Byte = ms.ToArray()
            gh.Dispose()
            resized_Img.Dispose()
            sorce_Img.Dispose()
            ms.Dispose()
            cmd.Parameters.AddWithValue("Prd_Pic", arrImage)
        End If
        Dim n As Integer
        ' n is the number of rows affected. If it is 0, the method stops before any follow-up
        ' update, so package and quotation rows are never changed for a product that was not
        ' saved.
        n = cmd.ExecuteNonQuery()
        If n = 0 Then
            System.Windows.Forms.Cursor.Current = Cursors.Default
            msg_error("แก้ไขข้อมูลรายการสินค้า ไม่สำเร็จ !", "ผิดพลาด")
            Exit Sub
        End If

        ' These calls run in sequence after the main update because each one reassigns sql and
        ' cmd. An error message shown by one helper does not stop the helpers after it.
        Update_Package_Detail_Price_Sale()
        Update_Package_Detail_Discount()
        Update_Package_Point()
        Sav_ProductID_Link()
        Update_Quotation_Point()
        Confirm_Sav_Price_Sale_IF()
        ' The product list is searched again only while it holds fewer than 50 items.
        If frm_Product.ListView1.Items.Count < 50 Then
            frm_Product.Search_Product()
        End If

        System.Windows.Forms.Cursor.Current = Cursors.Default
        msg_ok("แก้ไขข้อมูลรายการสินค้า สำเร็จ", "สำเร็จ")

        ' Clear_Texbox also runs in FormClosing, so closing here triggers a second reset.
        Call Clear_Texbox()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Counts package detail rows for this shop and product. Only when at least one exists does it
    ''' copy the current sale price into all of them. With no rows it returns without a message, so
    ''' the error appears only when rows existed but none were updated.
    ''' </summary>
    Private Sub Update_Package_Detail_Price_Sale()
        sql = "select count (*) from tb_Package_Detail where Shop_ID=@Shop_ID AND prd_ID=@prd_ID"
        If CInt(Shop_Prd_Command(sql, txt_Prd_ID.Text).ExecuteScalar()) >= 1 Then
            sql = "Update tb_Package_Detail Set Prd_Sale=@Prd_Sale where Shop_ID=@Shop_ID AND prd_ID=@prd_ID"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(sql, Cn)
            Else
                cmd = New SqlCommand(sql, Cn2)
            End If

            cmd.Parameters.Clear()

            Dim Sale As Double = txt_Price_Sale.Text

            ' Unlike the main update, which sends a Double, the sale price here is sent as a
            ' formatted string, for example 99 becomes "99.00".
            cmd.Parameters.AddWithValue("prd_Sale", Sale.ToString("#,##0.00"))
            cmd.Parameters.AddWithValue("prd_ID", txt_Prd_ID.Text)
            cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
            Dim u As Integer = cmd.ExecuteNonQuery()
            If u = 0 Then
                msg_error("แก้ไขข้อ Point tb_Package_Detail ราคาขาย ไม่สำเร็จ !", "ผิดพลาด")
                Exit Sub
            Else
            End If
        Else
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Same count-then-update pattern as the sale price helper, applied to the discount column of
    ''' tb_Package_Detail.
    ''' </summary>
    Private Sub Update_Package_Detail_Discount()
        sql = "select count (*) from tb_Package_Detail where Shop_ID=@Shop_ID AND prd_ID=@prd_ID"
        If CInt(Shop_Prd_Command(sql, txt_Prd_ID.Text).ExecuteScalar()) >= 1 Then
            sql = "Update tb_Package_Detail Set Prd_Discount=@Prd_Discount where Shop_ID=@Shop_ID AND prd_ID=@prd_ID"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(sql, Cn)
            Else
                cmd = New SqlCommand(sql, Cn2)
            End If

            cmd.Parameters.Clear()

            Dim disc As Double = txt_Prd_Discount.Text

            cmd.Parameters.AddWithValue("prd_Discount", disc.ToString("#,##0.00"))
            cmd.Parameters.AddWithValue("prd_ID", txt_Prd_ID.Text)
            cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
            Dim u As Integer = cmd.ExecuteNonQuery()
            If u = 0 Then
                msg_error("แก้ไขข้อ Point tb_Package_Detail ส่วนลด ไม่สำเร็จ !", "ผิดพลาด")
                Exit Sub
            Else
            End If
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Same count-then-update pattern, writing the current points into tb_Package_Detail.
    ''' </summary>
    Private Sub Update_Package_Point()
        sql = "select count (*) from tb_Package_Detail where Shop_ID=@Shop_ID AND prd_ID=@prd_ID"
        If CInt(Shop_Prd_Command(sql, txt_Prd_ID.Text).ExecuteScalar()) >= 1 Then
            sql = "Update tb_Package_Detail Set Prd_Point=@Prd_Point where Shop_ID=@Shop_ID AND prd_ID=@prd_ID"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(sql, Cn)
            Else
                cmd = New SqlCommand(sql, Cn2)
            End If

            cmd.Parameters.Clear()

            Dim Point As Double = txt_Prd_Point.Text

            cmd.Parameters.AddWithValue("prd_Point", Point.ToString("#,##0.00"))
            cmd.Parameters.AddWithValue("prd_ID", txt_Prd_ID.Text)
            cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
            Dim u As Integer = cmd.ExecuteNonQuery()
            If u = 0 Then
                msg_error("แก้ไขข้อ Point tb_Package_Detail ไม่สำเร็จ !", "ผิดพลาด")
                Exit Sub
            Else
            End If
        Else
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Same pattern applied to tb_Quotation_Detail, so existing quotation lines take the product's
    ''' new points.
    ''' </summary>
    Private Sub Update_Quotation_Point()
        sql = "select count (*) from tb_Quotation_Detail where Shop_ID=@Shop_ID AND prd_ID=@prd_ID"
        If CInt(Shop_Prd_Command(sql, txt_Prd_ID.Text).ExecuteScalar()) >= 1 Then
            sql = "Update tb_Quotation_Detail Set Prd_Point=@Prd_Point where Shop_ID=@Shop_ID AND prd_ID=@prd_ID"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(sql, Cn)
            Else
                cmd = New SqlCommand(sql, Cn2)
            End If

            cmd.Parameters.Clear()

            Dim Point As Double = txt_Prd_Point.Text

            cmd.Parameters.AddWithValue("prd_Point", Point.ToString("#,##0.00"))
            cmd.Parameters.AddWithValue("prd_ID", txt_Prd_ID.Text)
            cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
            Dim u As Integer = cmd.ExecuteNonQuery()
            If u = 0 Then
                msg_error("แก้ไขข้อ Point tb_Quotation_Detail ไม่สำเร็จ !", "ผิดพลาด")
                Exit Sub
            Else
            End If
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Resets the form to add mode: the save button is shown, edit is hidden, the ID box is
    ''' editable again, the link flags and list are cleared, and the quantity group is disabled. The
    ''' next opening therefore starts as a new entry.
    ''' </summary>
    Private Sub frm_New_Product_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Call Clear_Texbox()
        btn_Ad_Save.Visible = True
        btn_Edit.Visible = False
        txt_Prd_ID.Enabled = True
        Chk_Prd_Link.Checked = False
        Chk_Open_Price_Sale_IF.Checked = False
        ListView1.Items.Clear()
        Group_Edit_Qty.Enabled = False
    End Sub
    ''' <summary>
    ''' Resets the link input boxes, puts the amount back to "0.00" and returns focus to the
    ''' linked-ID box for the next entry.
    ''' </summary>
    Friend Sub Cear_Txtbox_Prd_Link()
        Txt_Prd_ID_Link.Text = ""
        Txt_Prd_Name_Link.Text = ""
        Txt_Prd_Unit_Link.Text = ""
        Txt_Prd_Amount_Link.Text = "0.00"
        Txt_Prd_ID_Link.Focus()
        Txt_Amount_Cal.Text = ""
        Txt_Amount_Show.Text = ""
    End Sub
    Private Sub Txt_Prd_ID_Link_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Prd_ID_Link.KeyPress
        ' Only the Enter key is handled. Setting Handled stops the key from reaching the text box.
        If e.KeyChar = Chr(13) Then
            e.Handled = True

            If Txt_Prd_ID_Link.Text = "" Then
                Txt_Prd_ID_Link.Focus()
                Exit Sub
            End If
            Try
                ' When no product matches, dt.Rows(0) throws and the Catch shows the not-found
                ' message. Any other exception during the lookup shows the same message.
                sql = "select * from tb_Product where Shop_ID=@Shop_ID AND Prd_ID=@prd_ID"
                Dim dt As New DataTable()
                Using da As New SqlDataAdapter(Shop_Prd_Command(sql, Txt_Prd_ID_Link.Text))
                    da.Fill(dt)
                End Using
                ' The box is refilled with the ID text stored in the database for the matched row.
                Txt_Prd_ID_Link.Text = dt.Rows(0)("Prd_ID").ToString
                Txt_Prd_Name_Link.Text = dt.Rows(0)("Prd_Name").ToString
                Txt_Prd_Unit_Link.Text = dt.Rows(0)("Prd_Unit").ToString
                Txt_Prd_Amount_Link.Text = "0.00"
                Txt_Prd_Amount_Link.Focus()
                Txt_Prd_Amount_Link.SelectAll()
            Catch ex As Exception

                msg_confirm("ไม่พบรายการสินค้าในระบบ !", "แจ้งเตือน")
                Exit Sub

            End Try

        End If
        ' This self-link check runs after a successful lookup. An ID equal to the main product's
        ' ID is loaded first and then cleared by Cear_Txtbox_Prd_Link.
        If e.KeyChar = Chr(13) AndAlso Txt_Prd_ID_Link.Text = txt_Prd_ID.Text Then
            msg_confirm("หมายเลขสินค้าที่จะมาเชื่อมโยง ไม่สามารใช้หมายเลขเดียวกันกับ หมายเลขสินค้าหลัก !", "แจ้งเตือน")
            Call Cear_Txtbox_Prd_Link()
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' A row is added only when a linked ID is present and the amount is numeric. Both checks exit
    ''' before the list is touched.
    ''' </summary>
    Private Sub Btn_Prd_Link_OK_Click(sender As Object, e As EventArgs) Handles Btn_Prd_Link_OK.Click
        If Txt_Prd_ID_Link.Text = "" Then
            msg_confirm("กรุณาหมายเลขการเชื่อมโยงการตัดสต็อก ! ", "แจ้งเตือน")
            Exit Sub
        End If
        If Not IsNumeric(Txt_Prd_Amount_Link.Text) Then
            Txt_Prd_Amount_Link.Focus()
            msg_confirm("กรุณากรอกข้อมูลเป็นตัวเลขเท่านั้น ! ", "แจ้งเตือน")
            Exit Sub
        End If
        ' A line with the same linked ID blocks the add, so each linked product appears only once.
        Dim lst As ListViewItem = ListView1.Items.Cast(Of ListViewItem)().FirstOrDefault(Function(lv) lv.SubItems(2).Text = Txt_Prd_ID_Link.Text)
        If ListView1.Items.Count = 0 Then
            ' Columns are row number, main ID, linked ID, name, unit and amount. The amount goes
            ' through CDbl and back to text, so "2.50" is shown as "2.5".
            Dim lItems() As String = {ListView1.Items.Count + 1, txt_Prd_ID.Text, Txt_Prd_ID_Link.Text, Txt_Prd_Name_Link.Text, Txt_Prd_Unit_Link.Text, CDbl(Txt_Prd_Amount_Link.Text)}
            Dim itm = New ListViewItem(lItems)
            ListView1.Items.Add(itm)
        Else
            If lst Is Nothing Then
                Dim lItems() As String = {ListView1.Items.Count + 1, txt_Prd_ID.Text, Txt_Prd_ID_Link.Text, Txt_Prd_Name_Link.Text, Txt_Prd_Unit_Link.Text, CDbl(Txt_Prd_Amount_Link.Text)}
                Dim itm = New ListViewItem(lItems)
                ListView1.Items.Add(itm)
            Else
                msg_confirm("หมายเลขหรือรายการนี้มีอยู่แล้ว กรุณาลบออกแล้วเลือกใหม่ !", "แจ้งเตือน")
                Exit Sub
            End If

        End If
        ' Recolors the rows for the new count, then clears the inputs for the next link.
        Call Color_Listview1()
        Call Cear_Txtbox_Prd_Link()

    End Sub
    Private Sub Txt_Prd_Amount_Link_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Prd_Amount_Link.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True

            ' Enter only moves focus to the OK button. The user still has to press it to add the
            ' row.
            Btn_Prd_Link_OK.Focus()


        End If
    End Sub

    Private Sub btn_Del_All_Click(sender As Object, e As EventArgs) Handles btn_Del_All.Click
        PlaySoundEffect_Click()
        If confirm("คุณต้องการยกเลิกรายการทั้งหมด ใช่หรือไม่ !", "ยืนยัน") = vbNo Then
            Exit Sub
        End If
        ' Deletes every tb_Product_Link row for this product right away, before any save. The row
        ' count is not checked, so an empty result still clears the list and unchecks the link
        ' flag.
        sql = "delete from tb_Product_Link where Shop_ID=@Shop_ID AND prd_ID=@prd_ID"
        If Shop_Prd_Command(sql, txt_Prd_ID.Text).ExecuteNonQuery() = 0 Then
        End If

        ListView1.Items.Clear()
        Chk_Prd_Link.Checked = False
        PlaySoundEffect_Delete()
    End Sub

    Private Sub btn_del_Click(sender As Object, e As EventArgs) Handles btn_del.Click
        PlaySoundEffect_Click()
        Dim i As Integer
        If ListView1.SelectedItems.Count > 0 Then
            Dim PrdID As String
            Dim PrdIDlink As String
            Dim PrdName As String
            ' Only the first selected row is used: column 1 holds the main ID and column 2 the
            ' linked ID.
            PrdID = ListView1.SelectedItems(0).SubItems(1).Text
            PrdIDlink = ListView1.SelectedItems(0).SubItems(2).Text
            PrdName = ListView1.SelectedItems(0).SubItems(3).Text
            If confirm("  รายการสินค้า " + PrdID + "  " + PrdName + "   " & vbCrLf & vbCrLf & "คุณต้องการลบรายการสินค้านี้ ใช่หรือไม่ !", "ยืนยัน") = MsgBoxResult.Yes Then
                sql = "delete from tb_Product_Link where Shop_ID=@Shop_ID AND prd_ID = @prd_ID AND prd_ID_link = @prd_ID_link"
                Dim delCmd As SqlCommand = Shop_Prd_Command(sql, PrdID)
                ' Shop_Prd_Command supplies Shop_ID and prd_ID. The linked ID is the third
                ' parameter the delete needs.
                delCmd.Parameters.AddWithValue("prd_ID_link", PrdIDlink)
                If delCmd.ExecuteNonQuery() = 0 Then
                    msg_error("ไม่สามารถลบข้อมูลได้ !", "ผิดพลาด")
                    Exit Sub
                End If
                ' The list row is removed only after the database delete reports at least one
                ' affected row.
                ListView1.Items.Remove(ListView1.SelectedItems(0))
                PlaySoundEffect_Delete()
                PlaySoundEffect_Delete()
            End If

        Else
            msg_error("กรุณาเลือกรายการที่จะลบ !", "ผิดพลาด")
        End If
        ' "1.ToString" is evaluated first, and i + "1" becomes numeric addition, so rows are
        ' renumbered 1, 2, 3 and so on. This also runs when nothing was deleted.
        For i = 0 To ListView1.Items.Count - 1
            ListView1.Items(i).Text = i + 1.ToString
        Next
        Call Color_Listview1()
    End Sub
    ''' <summary>
    ''' Colors rows in pairs, white then light yellow. With 5 items the loop handles indexes 0 to 3,
    ''' and the odd-count check below makes item 4 white.
    ''' </summary>
    Friend Sub Color_Listview1()
        Dim h As Integer
        For h = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items(h).BackColor = Color.White
            ListView1.Items(h + 1).BackColor = Color.LightYellow
        Next
        If ListView1.Items.Count Mod 2 = 1 Then
            ListView1.Items(ListView1.Items.Count - 1).BackColor = Color.White
        End If
    End Sub

    Private Function Shop_Prd_Command(query As String, prdId As String) As SqlCommand
        connect()
        Dim c As SqlCommand
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            c = New SqlCommand(query, Cn)
        Else
            c = New SqlCommand(query, Cn2)
        End If
        c.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
        c.Parameters.AddWithValue("prd_ID", prdId)
        Return c
    End Function

End Class
