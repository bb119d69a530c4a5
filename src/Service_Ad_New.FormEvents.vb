' Drives a service-bill entry form that stores its records in tb_Myservice for the current shop.
' On load, the user's CHK_5 flag decides whether cost figures are shown, the picture buttons are
' set, and the dropdowns are filled from earlier entries. The shared CHK_3 flag later decides
' whether grid rows may be deleted. The bill ID, the customer and the picture are filled only
' through buttons and dialogs, and Enter moves focus through the product fields in a fixed order.
' Saving checks the required fields, asks for confirmation according to the Btn_Save caption, then
' calls Save_Update. Clear_texbox restores the defaults and always leaves one blank item row.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Drawing.Text
Imports System.IO
Imports System.Windows.Forms.ListView
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

Partial Public Class Service_Ad_New
    Inherits DevExpress.XtraEditors.XtraForm

    Private WithEvents SplashScreenManager1 As DevExpress.XtraSplashScreen.SplashScreenManager
    Private WithEvents ColumnHeader5 As ColumnHeader

    ''' <summary>
    ''' Reads the permission flags of the user named on Frm_main and applies them before the pickers
    ''' and dropdowns are prepared.
    ''' </summary>
    Private Sub Service_Ad_New_Load(sender As Object, e As EventArgs)
        M_cd.Sql = "select * from tb_User_Account where Username='" & Frm_main.Lbl_Username.Text & "'"
        Dim dt_CHK_3 As DataTable = M_cd.cmd_excuteTeDataTable
        ' Both flags start at "0", so when no account row matches, cost stays hidden and rows
        ' cannot be deleted.
        CHK_3 = "0"
        CHK_5 = "0"
        If dt_CHK_3.Rows.Count > 0 Then
            CHK_3 = dt_CHK_3.Rows(0)("CHK_3").ToString
            CHK_5 = dt_CHK_3.Rows(0)("CHK_5").ToString
        End If
        ' Only the exact value "1" grants the cost view. It widens ListView column 5 to 140 and
        ' shows the grid's ColumnCost. Any other value sets that column's width to 0 and shows the
        ' not-permitted label in its place.
        If CHK_5 = "1" Then
            Txt_Cost_Not_permiss.Visible = False
            ListView1.Columns(5).Width = 140
            DataGridView1.Columns("ColumnCost").Visible = True
        Else
            ListView1.Columns(5).Width = 0
            Txt_Cost_Not_permiss.Visible = True
            DataGridView1.Columns("ColumnCost").Visible = False
        End If

        Check_Open_Btn_Pic()
        Get_Combobox_List()
        Btn_Exit.Enabled = True
    End Sub

    ''' <summary>
    ''' Swallowing every keystroke makes the bill ID read-only to typing, so it can only come from
    ''' genarate_ID_Auto through the editor's button.
    ''' </summary>
    Private Sub txt_Bil_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Bil_ID.KeyPress
        e.Handled = True
    End Sub
    Private Sub txt_Bil_ID_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txt_Bil_ID.ButtonClick
        genarate_ID_Auto()
    End Sub
    ''' <summary>
    ''' Runs only while the ID box is empty, so a bill that already has an ID keeps it. The ID is
    ''' the shop ID, then "SV", then a six-digit counter padded with zeros. The counter is one more
    ''' than the highest number already stored for this shop, or 000001 when the shop has no bills
    ''' yet.
    ''' </summary>
    Friend Sub genarate_ID_Auto()

        If txt_Bil_ID.Text = "" Then
            Try
                M_cd.Sql = "select count(Bil_ID) from tb_Myservice Where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "'"
                If M_cd.cmd_excuteScalar > 0 Then
                    ' Maxid is the text after the first 'V' in Bil_ID and is ordered as text,
                    ' which matches numeric order while every counter is zero-padded to the same
                    ' width. For example, a top Bil_ID of S01SV000041 gives Maxid 000041.
                    M_cd.Sql = "select TOP(1) getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd, Bil_ID,SUBSTRING(Bil_ID,CHARINDEX('V',Bil_ID)+1,14)as Maxid from tb_Myservice Where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' Order by Maxid DESC"
                    Dim dt_Max As DataTable = M_cd.cmd_excuteTeDataTable
                    ' The text Maxid is converted to a number and incremented, so 000041 becomes
                    ' 42, and PadLeft then produces S01SV000042. PadLeft never truncates, so a
                    ' counter past 999999 simply gets more digits.
                    Dim M1 As Integer = dt_Max.Rows(0)("Maxid") + 1
                    txt_Bil_ID.Text = Frm_main.StatusLbl_Shop_ID.Text + "SV" + M1.ToString.PadLeft(6, "0"c)
                Else
                    M_cd.Sql = "select getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd"
                    Dim dt_Max As DataTable = M_cd.cmd_excuteTeDataTable
                    txt_Bil_ID.Text = Frm_main.StatusLbl_Shop_ID.Text + "SV" + "000001"
                End If
            Catch ex As Exception
                ' On any database or conversion failure the error is shown and the ID box is left
                ' empty, so the user can press the button again.
                M_cd.msg_error("ไม่สามารถเชื่อมต่อฐานข้อมูล รันหมายเลขผิดพลาด !" + ex.Message, "ผิดพลาด")
            End Try
        End If

    End Sub
    ''' <summary>
    ''' Selecting a picture is always allowed. Deleting or saving the picture is allowed only while
    ''' PictureBox1 holds an image, which keeps btn_Sen_Pic from saving a missing image.
    ''' </summary>
    Friend Sub Check_Open_Btn_Pic()
        If PictureBox1.Image Is Nothing Then
            btn_Selec_Pic.Enabled = True
            btn_Del_Pic.Enabled = False
            btn_Sen_Pic.Enabled = False
        Else
            btn_Selec_Pic.Enabled = True
            btn_Del_Pic.Enabled = True
            btn_Sen_Pic.Enabled = True
        End If
    End Sub
    Private Sub Btn_Open_CamCapture_Click(sender As Object, e As EventArgs) Handles Btn_Open_CamCapture.Click
        With CamCapture
            ' Lbl_Open carries this form's name so that CamCapture can tell which form opened it.
            .Lbl_Open.Text = "Service_Ad_New"
            .Show()
        End With
    End Sub

    Private Sub btn_Selec_Pic_Click(sender As Object, e As EventArgs) Handles btn_Selec_Pic.Click
        ContextMenuStrip1_Ad_Picture.Show(btn_Selec_Pic, 0, btn_Selec_Pic.Height)
    End Sub

    Private Sub Btn_Open_FileLocation_Click(sender As Object, e As EventArgs) Handles Btn_Open_FileLocation.Click
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Try
                ' The file is copied into a new Bitmap, and the Using block disposes the image
                ' loaded by Image.FromFile. This releases the file lock that FromFile holds, so
                ' the file is not kept open for as long as the picture is shown.
                Using img As Image = Image.FromFile(OpenFileDialog1.FileName)
                    PictureBox1.Image = New Bitmap(img)
                End Using
                ' The buttons are refreshed only after a successful load. A file that cannot be
                ' read goes to the error message and leaves the previous picture in place.
                Check_Open_Btn_Pic()
            Catch ex As Exception
                M_cd.msg_error(ex.Message, "ผิดพลาด")
            End Try
        End If
    End Sub

    Private Sub btn_Del_Pic_Click_1(sender As Object, e As EventArgs) Handles btn_Del_Pic.Click
        PictureBox1.Image = Nothing
        Check_Open_Btn_Pic()
    End Sub

    Private Sub btn_Sen_Pic_Click_1(sender As Object, e As EventArgs) Handles btn_Sen_Pic.Click
        ' The image is always written in JPEG format, whatever file name or extension the user
        ' types in the dialog.
        SaveFileDialog1.Filter = "Image File (*.jpg, *.jpeg, *.JPG, *.JPEG)|*.jpg;*.jpeg;*.JPG;*.JPEG"
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            PictureBox1.Image.Save(SaveFileDialog1.FileName, System.Drawing.Imaging.ImageFormat.Jpeg)
            M_cd.msg_ok("OK", "สำเร็จ")
        End If
    End Sub

    Private Sub txt_Cus_ID_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txt_Cus_ID.ButtonClick
        Open_Cus()
    End Sub

    ''' <summary>
    ''' Blocking typed input means the customer ID can only be set through the picker opened by
    ''' Open_Cus.
    ''' </summary>
    Private Sub txt_Cus_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Cus_ID.KeyPress
        e.Handled = True
    End Sub

    Private Sub BtnSearch_Click(sender As Object, e As EventArgs) Handles BtnSearch.Click
        Open_Cus()
    End Sub
    ''' <summary>
    ''' Opens the customer picker as a modal dialog with its search box focused and selected, and
    ''' sets Lbl_Open so the picker knows which form called it.
    ''' </summary>
    Private Sub Open_Cus()

        With frm_Select_Cus
            .Lbl_Open.Text = "Service_Ad_New"
            .ActiveControl = .txt_Search
            .txt_Search.SelectAll()
            .ShowDialog()
        End With

    End Sub

    Private Sub Txt_Prd_id_KeyPress(sender As Object, e As KeyPressEventArgs)
        ' Chr(Keys.Return) is character 13, so this matches the Enter key in a KeyPress event. The
        ' KeyDown handlers below compare Keys.Enter instead.
        If e.KeyChar = Chr(Keys.Return) Then
            e.Handled = True
            Txt_Prd_IMEI_Serieal.Focus()
            Txt_Prd_IMEI_Serieal.SelectAll()
        End If
    End Sub

    Private Sub Txt_Prd_Name_Model_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Prd_Name_Model.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
            Txt_Prd_IMEI_Serieal.Focus()
            Txt_Prd_IMEI_Serieal.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' The Enter key moves focus along fixed chains. One chain runs type, brand, model, serial and
    ''' then symptom. Another runs storage, colour, staff name and then serial. Remark jumps to
    ''' Btn_Search_List. Changing one handler changes where that chain leads.
    ''' </summary>
    Private Sub Txt_Prd_IMEI_Serieal_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Prd_IMEI_Serieal.KeyPress
        If e.KeyChar = Chr(Keys.Return) Then
            e.Handled = True
            Txt_Reaction.Focus()
            Txt_Reaction.SelectAll()
        End If
    End Sub

    Private Sub Txt_Prd_Bran_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Prd_Bran.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
            Txt_Prd_Name_Model.Focus()
            Txt_Prd_Name_Model.SelectAll()
        End If
    End Sub


    Private Sub Txt_Prd_Type_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Prd_Type.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
            Txt_Prd_Bran.Focus()
            Txt_Prd_Bran.SelectAll()
        End If
    End Sub
    Private Sub Txt_Prd_Color_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Prd_Color.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
            Txt_EM_Name.Focus()
            Txt_EM_Name.SelectAll()
        End If
    End Sub

    Private Sub Txt_Prd_Stock_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Prd_Stock.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
            Txt_Prd_Color.Focus()
            Txt_Prd_Color.SelectAll()
        End If
    End Sub

    Private Sub Txt_Prd_Remark_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Prd_Remark.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
            Btn_Search_List.Focus()
        End If
    End Sub

    Private Sub Txt_EM_Name_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_EM_Name.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
            Txt_Prd_IMEI_Serieal.Focus()
            Txt_Prd_IMEI_Serieal.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Fills each suggestion box with the distinct values already stored in that column for the
    ''' current shop. Each list is sorted ascending and capped by TOP: 500 for most fields, 200 for
    ''' type, colour and storage, and 100 for warranty days.
    ''' </summary>
    Private Sub Get_Combobox_List()
        Cursor.Current = Cursors.WaitCursor

        M_cd.Sql = "select Distinct TOP(500)  Prd_Name from tb_Myservice Where Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "' Order by Prd_Name ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_Prd_Name_Model)
        M_cd.Sql = "select Distinct TOP(500)  Prd_Bran from tb_Myservice Where Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "' Order by Prd_Bran ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_Prd_Bran)
        M_cd.Sql = "select Distinct TOP(200)  Prd_Type from tb_Myservice Where Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "' Order by Prd_Type ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_Prd_Type)
        M_cd.Sql = "select Distinct TOP(200)  Prd_Color from tb_Myservice Where Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "' Order by Prd_Color ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_Prd_Color)
        M_cd.Sql = "select Distinct TOP(200)  Prd_Stock from tb_Myservice Where Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "' Order by Prd_Stock ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_Prd_Stock)
        M_cd.Sql = "select Distinct TOP(500)  Prd_Remark from tb_Myservice Where Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "' Order by Prd_Remark ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_Prd_Remark)
        M_cd.Sql = "select Distinct TOP(500)  EM_Name from tb_Myservice Where Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "' Order by EM_Name ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_EM_Name)
        M_cd.Sql = "select Distinct TOP(500)  Reaction from tb_Myservice Where Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "' Order by Reaction ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_Reaction)
        M_cd.Sql = "select Distinct TOP(100)  Qty_Waranty from tb_Myservice Where Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "' Order by Qty_Waranty ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_Qty_Day_Waranty)
        M_cd.Sql = "select Distinct TOP(500)  Bil_Remark from tb_Myservice Where Shop_ID ='" & Frm_main.StatusLbl_Shop_ID.Text & "' Order by Bil_Remark ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_Bil_Remark)
        Cursor.Current = Cursors.Default

    End Sub
    ''' <summary>
    ''' Resets the form and re-enables the bill-level controls, so the next time the form opens it
    ''' starts as a new entry. It then refreshes Service_List_Bil through
    ''' Searcth_DataGridView(False) only when that list is on screen.
    ''' </summary>
    Private Sub Service_Ad_New_FormClosing(sender As Object, e As FormClosingEventArgs)
        Clear_texbox()
        Btn_Ad_List.Enabled = True
        Txt_Bil_Remark.Enabled = True
        Txt_Status_Bil.Enabled = True
        Txt_Type_Vat.Enabled = True
        Txt_Discount.Enabled = True
        If Service_List_Bil.Visible Then
            Service_List_Bil.Searcth_DataGridView(False)
        End If

    End Sub
    ''' <summary>
    ''' Product fields are reset to "-" rather than empty, so they already pass the empty checks in
    ''' Btn_Save_Update_Click unless the user clears them. Warranty defaults to 30 days. The method
    ''' ends with add_new_row, so the grid never stays empty after a reset.
    ''' </summary>
    Friend Sub Clear_texbox()
        txt_Bil_ID.Text = ""
        DateTimePicker1_Bil.Value = Today
        DateTimePicker2_Recive_Prd.Enabled = True
        DateTimePicker2_Recive_Prd.Value = Today
        txt_Cus_ID.Text = ""
        txt_Cus_Name.Text = ""
        Txt_Cus_Add.Text = ""
        Txt_Prd_IMEI_Serieal.Text = "-"
        Txt_Prd_Name_Model.Text = "-"
        Txt_Prd_Bran.Text = "-"
        Txt_Prd_Type.Text = "-"
        Txt_Prd_Color.Text = "-"
        Txt_Prd_Stock.Text = "-"
        Txt_Prd_Remark.Text = "-"
        Txt_EM_Name.Text = "-"
        DataGridView1.Rows.Clear()
        ListView1.Items.Clear()
        PictureBox1.Image = Nothing
        Txt_Reaction.Text = ""
        Txt_Unlog_phone.Text = ""
        Txt_Qty_Day_Waranty.Text = "30"
        Txt_Status_Waranty.Text = "อยู่ในประกัน"
        Txt_Status_Bil.Text = "อยู่ระหว่างการซ่อม"
        Txt_Type_List.Text = ""
        Txt_Prd_ID_List_Sub.Text = ""
        Txt_Detail_List.Text = ""
        Txt_Qty.Text = "1"
        Txt_Cost.Text = "0"
        Txt_Price.Text = "0.00"
        DataGridView1.Rows.Clear()
        ListView1.Items.Clear()
        add_new_row()
        Txt_Total_Price.Text = "0.00"
        Txt_Discount.Text = "0.00"
        Txt_Total_Price_Next.Text = "0.00"
        Txt_Vat.Text = "0.00"
        Txt_Total_Price_Vat_Next.Text = "0.00"
        Txt_Bil_Remark.Text = ""
    End Sub

    Private Sub add_new_row()
        ' The new row holds Nothing, three empty strings, a quantity of "1.00" and three "0.00"
        ' amounts, in the grid's column order. FormatServiceItemRow is then applied to the row by
        ' its index.
        Dim newRowIndex As Integer = DataGridView1.Rows.Add(New Object() {Nothing, "", "", "", "1.00", "0.00", "0.00", "0.00"})
        FormatServiceItemRow(DataGridView1.Rows(newRowIndex))
    End Sub

    ''' <summary>
    ''' Just before the menu opens, the add item copies Btn_Ad_List's enabled state. The delete item
    ''' needs both a current row and CHK_3 equal to "1".
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1_Delete_List.Opening
        Btn_Add_List.Enabled = Btn_Ad_List.Enabled
        Btn_Delete_List.Enabled = (DataGridView1.CurrentRow IsNot Nothing AndAlso CHK_3 = "1")
    End Sub

    Private Sub Btn_Add_List_Click(sender As Object, e As EventArgs) Handles Btn_Add_List.Click
        OpenServiceItemSearch()
    End Sub

    ''' <summary>
    ''' After the user confirms, the row is removed, ListView1 is rebuilt from the grid, recoloured
    ''' and re-totalled, in that order, so the totals match the remaining rows. If this removed the
    ''' last row, a blank row is added back.
    ''' </summary>
    Private Sub Btn_Delete_List_Click(sender As Object, e As EventArgs) Handles Btn_Delete_List.Click
        If DataGridView1.CurrentRow IsNot Nothing Then
            Dim prd_id_ As String = Convert.ToString(DataGridView1.CurrentRow.Cells("ColumnDetailList").Value)
            If M_cd.confirm("คุณต้องการลบรายการ " & prd_id_ & " " & vbCrLf & " คุณต้องการดำเนินการใช่หรือไม่ ? ", "ยืนยัน") = vbNo Then
                Return
            End If
            DataGridView1.Rows.Remove(DataGridView1.CurrentRow)
            M_gn.PlaySoundEffect_Delete()
            SyncListViewFromGrid()
            Color_Listview1()
            Call_Total()
            If DataGridView1.Rows.Count = 0 Then
                add_new_row()
            End If
        End If
    End Sub


    Private Sub Btn_Exit_Click(sender As Object, e As EventArgs) Handles Btn_Exit.Click
        If M_cd.confirm("คุณต้องการ ออกจากหน้านี้ ใช่หรือไม่ ? ", "ยืนยัน") = vbNo Then
            Return
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Both the arrow and the main part of the split button only open the save/print menu. Saving
    ''' itself starts from Btn_Save_Update.
    ''' </summary>
    Private Sub Btn_Save_ArrowButtonClick(sender As Object, e As EventArgs) Handles Btn_Save.ArrowButtonClick
        ContextMenuStrip2_Save_Print.Show(Btn_Save, 0, Btn_Save.Height)
    End Sub

    Private Sub Btn_Save_Click(sender As Object, e As EventArgs) Handles Btn_Save.Click
        ContextMenuStrip2_Save_Print.Show(Btn_Save, 0, Btn_Save.Height)
    End Sub

    ''' <summary>
    ''' The fields are checked in a fixed order, and the first empty one gets focus and stops the
    ''' save. Only then does the Btn_Save caption choose a confirmation prompt, where No cancels.
    ''' Any caption other than the two shown goes straight to Save_Update without asking.
    ''' </summary>
    Private Sub Btn_Save_Update_Click(sender As Object, e As EventArgs) Handles Btn_Save_Update.Click
        If txt_Cus_ID.Text = "" Then
            txt_Cus_ID.Focus()
            M_cd.msg_confirm("กรุณาระบุ ข้อมูลลูกค้า !", "แจ้งเตือน")
            Exit Sub
        ElseIf Txt_Prd_IMEI_Serieal.Text = "" Then
            Txt_Prd_IMEI_Serieal.Focus()
            M_cd.msg_confirm("กรุณาระบุ หมายเลขประจำตัว (Serieal id) สินค้า !", "แจ้งเตือน")
            Exit Sub
        ElseIf Txt_Prd_Name_Model.Text = "" Then
            Txt_Prd_Name_Model.Focus()
            M_cd.msg_confirm("กรุณาระบุ ชื่อสินค้าหรือรุ่น !", "แจ้งเตือน")
            Exit Sub
        ElseIf Txt_Prd_Bran.Text = "" Then
            Txt_Prd_Bran.Focus()
            M_cd.msg_confirm("กรุณาระบุ ยี่ห้อ !", "แจ้งเตือน")
            Exit Sub
        ElseIf Txt_Prd_Color.Text = "" Then
            Txt_Prd_Color.Focus()
            M_cd.msg_confirm("กรุณาระบุ สี !", "แจ้งเตือน")
            Exit Sub
        ElseIf Txt_Prd_Type.Text = "" Then
            Txt_Prd_Type.Focus()
            M_cd.msg_confirm("กรุณาระบุ ประเภททรัพย์สิน !", "แจ้งเตือน")
            Exit Sub
        ElseIf Txt_Prd_Stock.Text = "" Then
            Txt_Prd_Stock.Focus()
            M_cd.msg_confirm("กรุณาระบุ สถานที่เก็บ !", "แจ้งเตือน")
            Exit Sub
        ElseIf Txt_EM_Name.Text = "" Then
            Txt_EM_Name.Focus()
            M_cd.msg_confirm("กรุณาระบุ ผู้ทำรายการ !", "แจ้งเตือน")
            Exit Sub
        ElseIf Txt_Reaction.Text = "" Then
            Txt_Reaction.Focus()
            M_cd.msg_confirm("กรุณาระบุ อาการเสีย !", "แจ้งเตือน")
            Exit Sub
        ElseIf Btn_Save.Text = "บันทึกข้อมูล-พิมพ์" Then
            If M_cd.confirm("คุณต้องการ บันทึกข้อมูล ใช่หรือไม่ ? ", "ยืนยัน") = vbNo Then
                Return
            End If
        ElseIf Btn_Save.Text = "แก้ไขข้อมูล-พิมพ์" Then
            If M_cd.confirm("คุณต้องการ แก้ไขข้อมูล ใช่หรือไม่ ? ", "ยืนยัน") = vbNo Then
                Return
            End If
        End If
        Save_Update()
    End Sub


End Class
