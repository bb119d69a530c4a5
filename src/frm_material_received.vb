' Records one received raw-material bill. The bill header goes to tbl_material_received, a single
' coil row goes to tbl_material_stock, and an optional resized JPEG goes to
' tbl_material_received_pic. btn_confirm_Click validates the form, then picks Insert_into or
' Update_Table by the button's caption. Both paths run the stock step and then the picture step,
' refresh the list form if it is open, print the bill, clear the fields and close. Every query
' first sets the shared M_cd.Sql and then builds a command from it, so the SQL must always be
' assigned before Create_Param_Command or a new SqlCommand is made.
Imports System.Data.SqlClient
Imports System.IO

Public Class frm_material_received
    Private Sub frm_material_received_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon

        ' Users cannot type into these code fields, so their values must be set by code, such as
        ' the lookup dialogs or the bill number generator.
        txt_supplier_code.ReadOnly = True
        txt_bill_number.ReadOnly = True
        txt_material_code.ReadOnly = True

        Check_Open_Btn_Pic()

        ' Capping the picker at today stops a bill from being dated in the future.
        DateTimePicker1.MaxDate = Date.Today


    End Sub

    ''' <summary>
    ''' Keeps the picture buttons in step with PictureBox1. Select is always enabled, while delete
    ''' and save need a picture. When there is no picture, the stored picture name is also blanked,
    ''' so the picture step inserts no stale name.
    ''' </summary>
    Friend Sub Check_Open_Btn_Pic()
        If PictureBox1.Image Is Nothing Then
            btn_Selec_Pic.Enabled = True
            btn_Del_Pic.Enabled = False
            btn_Sen_Pic.Enabled = False
            lbl_pictrue_name.Text = ""
        Else
            btn_Selec_Pic.Enabled = True
            btn_Del_Pic.Enabled = True
            btn_Sen_Pic.Enabled = True
        End If
    End Sub

    Private Sub btn_Selec_Pic_Click(sender As Object, e As EventArgs) Handles btn_Selec_Pic.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            Try
                ' If loading fails, the error is shown, and the previous picture, name and
                ' button states remain.
                Dim oldImage As Image = PictureBox1.Image
                ' Image.FromFile keeps the file locked while the image lives, so the pixels are
                ' copied into a new Bitmap and the file image is disposed at once.
                Using img As Image = Image.FromFile(OpenFileDialog1.FileName)
                    PictureBox1.Image = New Bitmap(img)
                End Using
                ' The old image is disposed only after the new one is assigned, so the box never
                ' shows a disposed image.
                If oldImage IsNot Nothing Then oldImage.Dispose()


                lbl_pictrue_name.Text = Path.GetFileName(OpenFileDialog1.FileName)

                Check_Open_Btn_Pic()
            Catch ex As Exception
                M_cd.msg_error(ex.Message, "ผิดพลาด")
            End Try
        End If
    End Sub

    Private Sub btn_Del_Pic_Click_1(sender As Object, e As EventArgs) Handles btn_Del_Pic.Click
        ' The image is taken out of the box before it is disposed, so the box never paints a
        ' disposed image.
        Dim oldImage As Image = PictureBox1.Image
        PictureBox1.Image = Nothing
        If oldImage IsNot Nothing Then oldImage.Dispose()
        Check_Open_Btn_Pic()
    End Sub

    Private Sub btn_Sen_Pic_Click_1(sender As Object, e As EventArgs) Handles btn_Sen_Pic.Click
        ' The displayed image is written at its full size as JPEG, whatever format it was loaded
        ' from. It is not resized with the Combo_size values.
        SaveFileDialog1.Filter = "Image File (*.jpg, *.jpeg, *.JPG, *.JPEG)|*.jpg;*.jpeg;*.JPG;*.JPEG"
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            PictureBox1.Image.Save(SaveFileDialog1.FileName, System.Drawing.Imaging.ImageFormat.Jpeg)
            M_cd.msg_ok("OK", "สำเร็จ")
            Return
        End If
    End Sub

    Private Sub txt_supplier_code_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_supplier_code.ButtonClick
        frm_supplier_select.ShowDialog()
    End Sub

    ''' <summary>
    ''' Returns every input to its blank state. The quantity resets to 0.00 and the date to today,
    ''' and the picture is removed without refreshing the picture buttons.
    ''' </summary>
    Friend Sub Clear_TextBox()
        lbl_supplier_id.Text = ""
        lbl_bill_receiv_id.Text = ""
        lbl_material_id.Text = ""

        txt_supplier_code.Text = ""
        txt_supplier_name.Text = ""
        txt_mat_source.Text = ""
        txt_mat_supplier.Text = ""
        txt_supplier_add.Text = ""
        txt_bill_number.Text = ""
        DateTimePicker1.Value = Today
        txt_bill_number.Enabled = True
        txt_delivery_number.Text = ""
        txt_Invoice_number.Text = ""

        txt_material_code.Text = ""
        txt_name.Text = ""
        txt_spec_mat.Text = ""
        txt_size.Text = ""
        txt_width_mm.Text = ""
        txt_coil_number.Text = ""
        txt_quantity_in.Text = "0.00"
        Combo_location.Text = ""

        txt_bill_remark.Text = ""


        PictureBox1.Image = Nothing
        lbl_pictrue_name.Text = ""
    End Sub

    Private Sub txt_bill_number_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_bill_number.ButtonClick
        genarate_Auto_number()
    End Sub

    ''' <summary>
    ''' Builds the next bill number as setting prefix + server yyMM + "-" + a three-digit sequence.
    ''' If the highest matching number ends in "041", its last three characters give 41, adding 1
    ''' gives 42, and padding gives "042". With no match the sequence starts at "001". After "999"
    ''' the sum 1000 is not cut back, because PadLeft never shortens a string.
    ''' </summary>
    Friend Sub genarate_Auto_number()
        Try
            ' The yyMM part comes from the server clock, not from DateTimePicker1. The sequence
            ' counts the bills whose number carries the prefix and that server month.
            M_cd.Sql = "Select material_receiv_bill_number, format(Getdate(),'yyMM','EN') as yyMM, format(Getdate(),'MM','EN') as MM from tbl_setting"
            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
            Dim yyMM As String = dt.Rows(0)("yyMM")
            Dim MM As String = dt.Rows(0)("MM")

            Dim prefix As String = dt.Rows(0)("material_receiv_bill_number").ToString() & yyMM & "-%"
            M_cd.Sql = "select count(bill_number) from tbl_material_received where bill_number like @prefix"
            ' The count query and the TOP(1) query use the same LIKE prefix, so Max_ID is only
            ' read when a match exists. This keeps Substring away from a null value.
            If Create_Param_Command("prefix", prefix).ExecuteScalar() > 0 Then
                M_cd.Sql = "select TOP(1) (bill_number) as Max_ID from tbl_material_received where bill_number like @prefix ORDER BY bill_number DESC"
                Dim Max_ID As String = Create_Param_Command("prefix", prefix).ExecuteScalar()

                txt_bill_number.Text = dt.Rows(0)("material_receiv_bill_number").ToString() & yyMM & "-" & (CInt(Max_ID.Substring(Max_ID.Length - 3)) + 1).ToString().PadLeft(3, "0"c)
            Else
                txt_bill_number.Text = dt.Rows(0)("material_receiv_bill_number").ToString() & yyMM & "-001"
                Return
            End If

        Catch ex As Exception
            M_cd.msg_error("สร้าง Auto number ผิดพลาด! " & ex.Message, "ผิดพลาด")
        End Try
    End Sub

    Private Sub txt_material_code_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_material_code.ButtonClick
        frm_material_raw_select.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens the shared connection and builds a one-parameter command from the current M_cd.Sql. It
    ''' uses Cn when the switch setting is empty and Cn2 otherwise, the same choice the insert and
    ''' update code makes inline. The caller runs the command.
    ''' </summary>
    Private Function Create_Param_Command(paramName As String, value As Object) As SqlCommand
        M_cd.connect()
        Dim command As SqlCommand
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            command = New SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            command = New SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If
        command.Parameters.AddWithValue(paramName, value)
        Return command
    End Function


#Region "INSERT"

    ''' <summary>
    ''' The checks run in a fixed order, and the first one that fails shows its message and stops.
    ''' The picture size must be numeric even when no picture is loaded, because AddImageParameter
    ''' converts both values with CInt.
    ''' </summary>
    Private Sub btn_confirm_Click(sender As Object, e As EventArgs) Handles btn_confirm.Click
        If txt_supplier_code.Text = "" Then
            M_cd.msg_confirm("กรุณาเลือกผู้จำหน่าย !", "แจ้งเตือน")
            Return
        End If

        If txt_bill_number.Text = "" Then
            M_cd.msg_confirm("กรุณารันหมายเลขบิล !", "แจ้งเตือน")
            Return
        End If

        If txt_delivery_number.Text = "" Then
            M_cd.msg_confirm("กรุณาระบุ เลขส่งสินค้า !", "แจ้งเตือน")
            Return
        End If

        If txt_Invoice_number.Text = "" Then
            M_cd.msg_confirm("กรุณาระบุ เลขใบกำกับภาษี !", "แจ้งเตือน")
            Return
        End If

        If txt_material_code.Text = "" Then
            M_cd.msg_confirm("กรุณาเลือกวัตถุดิบ !", "แจ้งเตือน")
            Return
        End If

        If txt_coil_number.Text = "" Then
            M_cd.msg_confirm("กรุณาระบุ เลขที่ Coil !", "แจ้งเตือน")
            Return
        End If

        If Not IsNumeric(txt_quantity_in.Text) Then
            M_cd.msg_confirm("กรุณาระบุน้ำหนักให้ถูกต้อง !", "แจ้งเตือน")
            Return
        End If

        If Combo_location.Text = "" Then
            M_cd.msg_confirm("กรุณาระบุ สถานที่เก็บ !", "แจ้งเตือน")
            Return
        End If

        If Not IsNumeric(Combo_size_X.Text) Or Not IsNumeric(Combo_size_Y.Text) Then
            M_cd.msg_confirm("กรุณาระบุขนาดภาพ ให้ถูกต้อง !", "แจ้งเตือน")
            Return
        End If

        If lbl_supplier_id.Text = "" Then
            M_cd.msg_confirm("ไม่พบข้อมูล lbl_supplier_id !", "แจ้งเตือน")
            Return
        End If

        If lbl_material_id.Text = "" Then
            M_cd.msg_confirm("ไม่พบข้อมูล lbl_material_id !", "แจ้งเตือน")
            Return
        End If

        ' The button caption is the mode switch: one caption inserts a new bill and the other
        ' edits the one named by lbl_bill_receiv_id. Any other caption does nothing after
        ' validation.
        If btn_confirm.Text = "บันทึกข้อมูล" Then
            M_cd.Sql = "select count (*) from tbl_material_received where bill_number=@bill_number"
            If Create_Param_Command("bill_number", txt_bill_number.Text).ExecuteScalar() > 0 Then
                M_cd.msg_confirm("เลขบิลรับเข้าซ้ำ คุณไม่สามารถเพิ่มเลขบิลซ้ำกันได้ !", "แจ้งเตือน")
                Return
            Else


                ' A coil number may be received only once across all stock rows, whichever bill
                ' holds it. The duplicate check runs only in insert mode.
                M_cd.Sql = "select count (*) from tbl_material_stock where coil_number=@coil_number"
                If Create_Param_Command("coil_number", txt_coil_number.Text).ExecuteScalar() > 0 Then
                    M_cd.msg_confirm("เลขที่ coil number ( " & txt_coil_number.Text & " ) คุณเคยมีการรับเข้าแล้ว !" & vbCrLf & vbCrLf & "    ไม่สามารถรัเข้าซ้ำกันได้", "แจ้งเตือน")
                    Return
                Else
                    If M_cd.confirm("คุณต้องการบันทึกข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Return

                    Insert_into()
                End If
            End If
        ElseIf btn_confirm.Text = "แก้ไขข้อมูล" Then
            If lbl_bill_receiv_id.Text = "" Then
                M_cd.msg_confirm("ไม่พบข้อมูล lbl_bill_receiv_id !", "แจ้งเตือน")
                Return
            Else
                If M_cd.confirm("คุณต้องการแก้ไขข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Return

                Update_Table()
            End If
        End If
    End Sub

#Region "Insert"
    ''' <summary>
    ''' The header insert must succeed before the stock and picture rows are written, since both are
    ''' keyed by the same bill number. Printing and closing happen only after all three steps.
    ''' </summary>
    Private Sub Insert_into()
        Try
            Cursor.Current = Cursors.WaitCursor

            M_cd.connect()
            M_cd.Sql = "insert into tbl_material_received (bill_number,supplier_id,bill_date,delivery_number,Invoice_number,bill_remark,bill_user) " &
                        "values(@bill_number,@supplier_id,@bill_date,@delivery_number,@Invoice_number,@bill_remark,@bill_user)"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
            Else
                M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
            End If

            M_cd.cmd.Parameters.Clear()
            M_cd.cmd.Parameters.AddWithValue("bill_number", txt_bill_number.Text)
            M_cd.cmd.Parameters.AddWithValue("supplier_id", lbl_supplier_id.Text)
            M_cd.cmd.Parameters.AddWithValue("bill_date", M_gn.GetdateStart(DateTimePicker1.Value))
            M_cd.cmd.Parameters.AddWithValue("delivery_number", txt_delivery_number.Text)
            M_cd.cmd.Parameters.AddWithValue("Invoice_number", txt_Invoice_number.Text)
            M_cd.cmd.Parameters.AddWithValue("bill_remark", txt_bill_remark.Text)
            M_cd.cmd.Parameters.AddWithValue("bill_user", Frm_main.Lbl_User_Ful_Name.Text)

            ' Zero affected rows is treated as a failure and ends the method before any stock or
            ' picture row is written.
            If M_cd.cmd.ExecuteNonQuery = 0 Then
                M_cd.msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
                Return
            End If

            ' Stock and picture steps catch and report their own errors. A failed stock step is
            ' passed on, and the bill header is removed again. A failed picture step returns
            ' normally, so control still reaches the success message.
            Try
                Insert_update_stock()
            Catch
                M_cd.Sql = "delete from tbl_material_received where bill_number=@bill_number"
                ' A new command is built here, because M_cd.cmd still holds the insert. The delete
                ' matches by bill number, which was checked to be unique before the insert.
                Create_Param_Command("bill_number", txt_bill_number.Text).ExecuteNonQuery()
                Return
            End Try

            Insert_update_picture()

            If frm_material_received_list.Visible Then
                frm_material_received_list.Get_Data_To_GridView1()
            End If

            M_cd.msg_ok("บันทึกข้อมูล สำเร็จ", "สำเร็จ")
            M_bil.Fuc_Print_material_received(txt_bill_number.Text)
            Clear_TextBox()
            Me.Close()
        Catch ex As Exception
            M_cd.msg_confirm("บันทึกข้อมูลผิดพลาด ! (tbl_material_received)" & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

#End Region


#Region "Update_Table"
    ''' <summary>
    ''' An edit depends on whether the coil already appears in tbl_material_stock_processed. If it
    ''' does, only the remark and the picture are written, so edits to supplier, date, numbers,
    ''' quantity or location on that form are discarded. Otherwise the header and stock row are
    ''' rewritten in full.
    ''' </summary>
    Private Sub Update_Table()
        Try
            Cursor.Current = Cursors.WaitCursor

            M_cd.Sql = "select count (*) from tbl_material_stock_processed where coil_number=@coil_number"
            If Create_Param_Command("coil_number", txt_coil_number.Text).ExecuteScalar() > 0 Then
                M_cd.connect()
                M_cd.Sql = "Update tbl_material_received set bill_remark=@bill_remark Where bill_receiv_id=@bill_receiv_id"
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
                Else
                    M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
                End If

                M_cd.cmd.Parameters.Clear()
                M_cd.cmd.Parameters.AddWithValue("bill_receiv_id", lbl_bill_receiv_id.Text)
                M_cd.cmd.Parameters.AddWithValue("bill_remark", txt_bill_remark.Text)

                ' The affected-row count is not checked in this branch, so a missing
                ' bill_receiv_id row still reaches the success message.
                M_cd.cmd.ExecuteNonQuery()

                Insert_update_picture()

                If frm_material_received_list.Visible Then
                    frm_material_received_list.Get_Data_To_GridView1()
                End If

                M_cd.msg_ok("อัพเดตข้อมูลรูปภาพ สำเร็จ", "สำเร็จ")
                M_bil.Fuc_Print_material_received(txt_bill_number.Text)
                Clear_TextBox()
                Me.Close()
            Else
                M_cd.connect()
                M_cd.Sql = "Update tbl_material_received set supplier_id=@supplier_id,bill_date=@bill_date,delivery_number=@delivery_number,Invoice_number=@Invoice_number,bill_remark=@bill_remark,bill_user=@bill_user Where bill_receiv_id=@bill_receiv_id"
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
                Else
                    M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
                End If

                M_cd.cmd.Parameters.Clear()
                M_cd.cmd.Parameters.AddWithValue("bill_receiv_id", lbl_bill_receiv_id.Text)
                M_cd.cmd.Parameters.AddWithValue("supplier_id", lbl_supplier_id.Text)
                M_cd.cmd.Parameters.AddWithValue("bill_date", M_gn.GetdateStart(DateTimePicker1.Value))
                M_cd.cmd.Parameters.AddWithValue("delivery_number", txt_delivery_number.Text)
                M_cd.cmd.Parameters.AddWithValue("Invoice_number", txt_Invoice_number.Text)
                M_cd.cmd.Parameters.AddWithValue("bill_remark", txt_bill_remark.Text)
                M_cd.cmd.Parameters.AddWithValue("bill_user", Frm_main.Lbl_User_Ful_Name.Text)

                If M_cd.cmd.ExecuteNonQuery = 0 Then
                    M_cd.msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
                    Return
                End If

                ' A stock failure here is reported by Insert_update_stock, rethrown, and reported
                ' again by the outer handler. The header update above stays written, and the
                ' picture step is skipped.
                Insert_update_stock()

                Insert_update_picture()
                If frm_material_received_list.Visible Then
                    frm_material_received_list.Get_Data_To_GridView1()
                End If

                M_cd.msg_ok("อัพเดตข้อมูล สำเร็จ", "สำเร็จ")
                M_bil.Fuc_Print_material_received(txt_bill_number.Text)
                Clear_TextBox()
                Me.Close()
            End If
        Catch ex As Exception
            M_cd.msg_confirm("แก้ไขข้อมูลผิดพลาด ! (tbl_material_received)" & ex.Message, "แจ้งเตือน")
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Replaces the bill's stock rows with exactly one row, so a bill always carries one coil with
    ''' quantity_coil_in fixed at 1. quantity_in comes from CDbl on text that btn_confirm_Click
    ''' already checked with IsNumeric.
    ''' </summary>
    Private Sub Insert_update_stock()
        Try
            Cursor.Current = Cursors.WaitCursor

            M_cd.Sql = "select count (*) from tbl_material_stock where bill_receiv_order_number=@bill_receiv_order_number"
            If Create_Param_Command("bill_receiv_order_number", txt_bill_number.Text).ExecuteScalar() > 0 Then
                'delete
                M_cd.Sql = "delete from tbl_material_stock where bill_receiv_order_number=@bill_receiv_order_number"
                Create_Param_Command("bill_receiv_order_number", txt_bill_number.Text).ExecuteNonQuery()
            End If

            M_cd.connect()
            M_cd.Sql = "insert into tbl_material_stock (bill_date,bill_receiv_order_number,material_id,coil_number,location,quantity_in,quantity_coil_in) " &
                        "values(@bill_date,@bill_receiv_order_number,@material_id,@coil_number,@location,@quantity_in,@quantity_coil_in)"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
            Else
                M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
            End If

            M_cd.cmd.Parameters.Clear()
            M_cd.cmd.Parameters.AddWithValue("bill_date", M_gn.GetdateStart_datetime(DateTimePicker1.Value))
            M_cd.cmd.Parameters.AddWithValue("bill_receiv_order_number", txt_bill_number.Text)
            M_cd.cmd.Parameters.AddWithValue("material_id", lbl_material_id.Text)
            M_cd.cmd.Parameters.AddWithValue("coil_number", txt_coil_number.Text)
            M_cd.cmd.Parameters.AddWithValue("location", Combo_location.Text)
            M_cd.cmd.Parameters.AddWithValue("quantity_in", CDbl(txt_quantity_in.Text))
            M_cd.cmd.Parameters.AddWithValue("quantity_coil_in", 1)

            ' Zero affected rows only shows a message and returns normally without throwing, so
            ' Insert_into does not roll back the header in this case.
            If M_cd.cmd.ExecuteNonQuery = 0 Then
                M_cd.msg_confirm("อัพเดทจำนวนสต็อก ไม่สำเร็จ !", "แจ้งเตือน")
                Return
            End If

        Catch ex As Exception
            M_cd.msg_confirm("อัพเดทจำนวนสต็อกผิดพลาด ! (tbl_material_stock)" & ex.Message, "แจ้งเตือน")
            ' Rethrowing after the message lets the callers react. Insert_into uses it to delete
            ' the header, and Update_Table to skip the later steps.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Stretches the whole picture to exactly Combo_size_X by Combo_size_Y pixels without keeping
    ''' its aspect ratio, then stores the JPEG bytes as a parameter. For example, a 4000×3000 source
    ''' with sizes 800 and 800 becomes an 800×800 image squeezed sideways. CInt rounds fractional
    ''' sizes, and a size of zero or less makes the Bitmap constructor throw. The caller's handler
    ''' catches that.
    ''' </summary>
    Private Sub AddImageParameter(cmd As SqlCommand, paramName As String, pic As Image)
        Cursor.Current = Cursors.WaitCursor

        ' Drawing from a Bitmap copy keeps the PictureBox image untouched by the resize.
        Dim bm As New Bitmap(pic)
        Dim newWidth As Integer = CInt(Combo_size_X.Text)
        Dim newHeight As Integer = CInt(Combo_size_Y.Text)

        Dim resizedImage As New Bitmap(newWidth, newHeight)

        Using g As Graphics = Graphics.FromImage(resizedImage)
            g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic

            g.DrawImage(bm, New Rectangle(0, 0, newWidth, newHeight), New Rectangle(0, 0, bm.Width, bm.Height), GraphicsUnit.Pixel)
        End Using
        bm.Dispose()

        Using MS As New MemoryStream()
            resizedImage.Save(MS, Drawing.Imaging.ImageFormat.Jpeg)
            cmd.Parameters.AddWithValue(paramName, MS.ToArray())
        End Using
        resizedImage.Dispose()
    End Sub

    ''' <summary>
    ''' The old picture row is always deleted first, then a row is inserted only if the box holds an
    ''' image. Removing the picture before saving an edit therefore removes the stored picture.
    ''' Errors are shown and swallowed, so the save still completes without a picture.
    ''' </summary>
    Private Sub Insert_update_picture()
        Try
            Cursor.Current = Cursors.WaitCursor

            M_cd.Sql = "select count (*) from tbl_material_received_pic where bill_number=@bill_number"
            If Create_Param_Command("bill_number", txt_bill_number.Text).ExecuteScalar() > 0 Then
                'delete
                M_cd.Sql = "delete from tbl_material_received_pic where bill_number=@bill_number"
                Create_Param_Command("bill_number", txt_bill_number.Text).ExecuteNonQuery()
            End If

            If Not PictureBox1.Image Is Nothing Then
                M_cd.connect()
                M_cd.Sql = "insert into tbl_material_received_pic (bill_number,picture_name,picture) " &
                            "values(@bill_number,@picture_name,@picture)"
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
                Else
                    M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
                End If
                M_cd.cmd.Parameters.Clear()

                M_cd.cmd.Parameters.AddWithValue("bill_number", txt_bill_number.Text)
                M_cd.cmd.Parameters.AddWithValue("picture_name", lbl_pictrue_name.Text)
                ' M_cd.cmd must already hold the insert SQL, because AddImageParameter only
                ' appends the picture parameter to the command it is given.
                AddImageParameter(M_cd.cmd, "picture", PictureBox1.Image)

                If M_cd.cmd.ExecuteNonQuery = 0 Then
                    M_cd.msg_confirm("อัพเดทรูปภาพ ไม่สำเร็จ !", "แจ้งเตือน")
                    Return
                End If
            End If

        Catch ex As Exception
            M_cd.msg_confirm("อัพเดทรูปภาพผิดพลาด ! (tbl_material_received_pic)" & ex.Message, "แจ้งเตือน")
        End Try
    End Sub
#End Region

End Class
