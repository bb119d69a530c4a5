' Fills a sender block from the shop record whose id is on the main form's status label, lists
' customer names in the sender combo, and fills a receiver block from the customer whose id is in
' lbl_cus_id. It also shows a QR picture kept as a Base64 string in My.Settings.Pic_Qrcode_Shop.
' Picking a name in the sender combo replaces the sender fields with that customer's details.
' Print preview copies the on-screen text and the stored picture into a Print_Preview_Post report,
' which then opens in a modal viewer. The picture buttons save or clear the stored picture that
' both the load and the print steps read.
Imports System.Data.SqlClient
Imports Telerik.Reporting
Imports Telerik.ReportViewer.WinForms
Imports Telerik.Reporting.Drawing
Imports System.Drawing.Printing
Imports Telerik.Reporting.Processing
Imports System.IO


Public Class frm_Post_To_Customer

    ''' <summary>
    ''' Each lookup reads only Rows(0), so a query with no rows throws and is reported. A shop
    ''' failure exits early, so the customer list, the receiver block and the picture are not
    ''' loaded.
    ''' </summary>
    Private Sub frm_Post_To_Customer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor

        'ดืง Data ใส่ ผู้ส่ง
        Try
            ' Single quotes are doubled inside the literal, so O'Neil is sent as O''Neil. Sql is
            ' set first because the helper is called without arguments.
            Sql = "select * from tb_Shop Where Shop_ID='" & Replace(Frm_main.StatusLbl_Shop_ID.Text, "'", "''") & "'"
            Dim Dt As DataTable = cmd_excuteTeDataTable()


            Comb_S_Name.Text = Dt.Rows(0).Item("shop_Name").ToString
            txt_S_Address.Text = Dt.Rows(0).Item("shop_Address").ToString
            txt_S_Address2.Text = Dt.Rows(0).Item("shop_Address2").ToString
            txt_S_Phone.Text = Dt.Rows(0).Item("shop_Phone").ToString
            txt_S_Email.Text = Dt.Rows(0).Item("shop_Email").ToString
            '-----------------------------------------------------------

        Catch ex As Exception
            msg_error("ยังไม่พบข้อมูล Shop ! " & ex.Message, "ผิดพลาด")
            Exit Sub
        End Try

        'ดืง Data ผู้รับ เอาแสดง ComboBox
        Sql = "select Cus_Name_Last from tb_Customer"
        ' Sql has just been set to the customer name query, and the sender combo is passed as the
        ' target for its results.
        cmd_excuteComboBoxAndListBox(Comb_S_Name)

        'ดืง Data ใส่ ชื่อลูกค้า
        Try
            ' lbl_cus_id must already hold the customer id when the form loads, or this lookup
            ' finds no row.
            Sql = "select * from tb_Customer Where Cus_ID='" & Replace(lbl_cus_id.Text, "'", "''") & "'"
            Dim Dt As DataTable = cmd_excuteTeDataTable()

            Comb_C_Name.Text = Dt.Rows(0).Item("Cus_Name_Last").ToString
            txt_C_Address.Text = Dt.Rows(0).Item("Cus_Address").ToString
            txt_C_Address2.Text = Dt.Rows(0).Item("Cus_Address2").ToString
            txt_C_Phone.Text = Dt.Rows(0).Item("Cus_Phone").ToString
            txt_C_Email.Text = Dt.Rows(0).Item("Cus_Email").ToString
            'Show pic 
            Try
                ' A malformed Base64 string or bytes that are not an image throw here, and the
                ' inner Catch ignores the error so the picture box stays as it was.
                If My.Settings.Pic_Qrcode_Shop IsNot Nothing Then
                    Dim image As System.Drawing.Image
                    Dim ms As New System.IO.MemoryStream
                    Dim bytes As Byte() = System.Convert.FromBase64String(My.Settings.Pic_Qrcode_Shop)
                    ' The stream stays open because Image.FromStream needs its stream for as long
                    ' as the image is used.
                    ms = New System.IO.MemoryStream(bytes)
                    image = System.Drawing.Image.FromStream(ms)
                    Pic_Qrcode_Shop.Image = image
                End If
            Catch ex As Exception
                ' Exit Try leaves only the picture block, so the customer fields already filled
                ' are kept.
                Exit Try
            End Try

        Catch ex As Exception

            msg_error("ยังไม่พบข้อมูล ลูกค้า ! " & ex.Message, "ผิดพลาด")
        End Try


    End Sub

    ''' <summary>
    ''' Customers are looked up by Cus_Name_Last, so when several share a name the first returned
    ''' row is used.
    ''' </summary>
    Private Sub Comb_S_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Comb_S_Name.SelectedIndexChanged
        Try
            Sql = "select * from tb_Customer Where Cus_Name_Last='" & Replace(Comb_S_Name.Text, "'", "''") & "'"
            Dim Dt As DataTable = cmd_excuteTeDataTable()


            Comb_S_Name.Text = Dt.Rows(0).Item("Cus_Name_Last").ToString
            txt_S_Address.Text = Dt.Rows(0).Item("Cus_Address").ToString
            txt_S_Address2.Text = Dt.Rows(0).Item("Cus_Address2").ToString
            txt_S_Phone.Text = Dt.Rows(0).Item("Cus_Phone").ToString
            txt_S_Email.Text = Dt.Rows(0).Item("Cus_Email").ToString

            '-----------------------------------------------------------

        Catch ex As Exception

            msg_error("ยังไม่พบข้อมูล ผู้ส่ง ! " & ex.Message, "ผิดพลาด")
        End Try

    End Sub

    Private Sub Btn_Print_Preview_Click(sender As Object, e As EventArgs) Handles Btn_Print_Preview.Click
        Cursor.Current = Cursors.WaitCursor

        ' The receiver is chosen by the name in Comb_C_Name, not by id, so duplicate names give
        ' the report more than one row.
        Dim pCmd_P_ImageShop_A4 As String = "select * from tb_Customer Where Cus_Name_Last='" & Replace(Comb_C_Name.Text, "'", "''") & "'"

        Dim Report1 As New Print_Preview_Post
        Dim reportSource As New Telerik.Reporting.SqlDataSource

        'ดืง Data ใส่ ใบเสร็จ
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            ' When the switch setting is blank, Cn_Report is used; any other value takes the Else
            ' branch and uses Cn_Report2 with the same query.
            reportSource.ConnectionString = Cn_Report
            reportSource.SelectCommand = pCmd_P_ImageShop_A4
        Else
            reportSource.ConnectionString = Cn_Report2
            reportSource.SelectCommand = pCmd_P_ImageShop_A4
        End If


        ' The report fields take the current text on the form, so edits made on screen are printed
        ' even though they were never saved.
        With Report1
            .Txt_S_Name.Value = Comb_S_Name.Text
            .Txt_S_Add.Value = txt_S_Address.Text
            .Txt_S_Add2.Value = txt_S_Address2.Text
            .Txt_S_Phone.Value = txt_S_Phone.Text
            .Txt_S_Email.Value = txt_S_Email.Text


            .Txt_C_Name.Value = Comb_C_Name.Text
            .Txt_C_Add.Value = txt_C_Address.Text
            .Txt_C_Add2.Value = txt_C_Address2.Text
            .Txt_C_Phone.Value = txt_C_Phone.Text
            .Txt_C_Email.Value = txt_C_Email.Text

            'Show pic 
            Try
                ' This is the same decode as in Load; on failure the report prints without the
                ' picture.
                If My.Settings.Pic_Qrcode_Shop IsNot Nothing Then
                    Dim image As System.Drawing.Image
                    Dim ms As New System.IO.MemoryStream
                    Dim bytes As Byte() = System.Convert.FromBase64String(My.Settings.Pic_Qrcode_Shop)
                    ms = New System.IO.MemoryStream(bytes)
                    image = System.Drawing.Image.FromStream(ms)
                    .Pic_Qrcode_Shop.Value = image
                End If
            Catch ex As Exception
                Exit Try
            End Try


        End With

        'ดึง Report มาแสดง 
        Report1.DataSource = reportSource
        frm_Repot_Print_Preview.ReportViewer_PrintPreview.ReportSource = Report1
        frm_Repot_Print_Preview.ReportViewer_PrintPreview.RefreshReport()
        ' ShowDialog blocks until the viewer closes, and only then is the cursor reset.
        frm_Repot_Print_Preview.ShowDialog()
        Cursor.Current = Cursors.Default

    End Sub

    Private Sub btn_Selec_Pic_Click(sender As Object, e As EventArgs) Handles btn_Selec_Pic.Click

        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            Try
                ' Image.FromFile locks the file until the image is disposed, so a Bitmap copy is
                ' kept and the Using block frees the file.
                Using img As Image = Image.FromFile(OpenFileDialog1.FileName)
                    Pic_Qrcode_Shop.Image = New Bitmap(img)
                End Using
                Lbl_Path.Text = OpenFileDialog1.FileName
                Lbl_Name_pic.Text = Path.GetFileName(OpenFileDialog1.FileName)
            Catch ex As Exception
                ' On a failed load the stored setting is left unchanged.
                M_cd.msg_error(ex.Message, "ผิดพลาด")
                Exit Sub
            End Try
        Else
            Exit Sub
        End If
        If Pic_Qrcode_Shop.Image IsNot Nothing Then
            My.Settings.Pic_Qrcode_Shop = Nothing
            My.Settings.Save()
            Dim imgStream As New IO.MemoryStream

            ' The picture is re-encoded as JPEG and stored as Base64, the form that Load and the
            ' print step decode.
            Pic_Qrcode_Shop.Image.Save(imgStream, System.Drawing.Imaging.ImageFormat.Jpeg)

            Dim str_Qrcode_Shop As String = System.Convert.ToBase64String(imgStream.GetBuffer())

            My.Settings.Pic_Qrcode_Shop = str_Qrcode_Shop
        Else
            My.Settings.Pic_Qrcode_Shop = Nothing
        End If

        My.Settings.Save()


    End Sub

    ''' <summary>
    ''' Resets the labels to their placeholder text and removes the stored picture, so later loads
    ''' and prints show no QR image.
    ''' </summary>
    Private Sub btn_Del_Pic_Click(sender As Object, e As EventArgs) Handles btn_Del_Pic.Click

        Pic_Qrcode_Shop.Image = Nothing
        Lbl_Path.Text = "Path"
        Lbl_Name_pic.Text = "Name"

        My.Settings.Pic_Qrcode_Shop = Nothing
        My.Settings.Save()

    End Sub

End Class
