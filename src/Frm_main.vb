' Main ribbon window of the program, acting as the MDI host for the other screens. Skins are
' registered before the designer controls are built, and the skin gallery is filled after them.
' Menu handlers either open a screen as a maximized MDI child through showform or show a modal
' dialog. Load fills the status bar and loads permissions and program settings for the shop and
' user named in the labels. Other screens call ShowProductWait and CloseProductWait as a pair
' around long work.
Imports System.Windows.Forms
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports DevExpress.XtraBars.Helpers
Imports DevExpress.UserSkins
Imports DevExpress.Skins
Imports DevExpress.XtraEditors


Partial Public Class Frm_main
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Sub New()

        ' Skins are enabled and the bonus skins registered before InitializeComponent, so the
        ' controls it creates pick them up. InitSkinGallery has to come afterwards because it
        ' needs the gallery item that the designer creates.
        InitSkins()

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        InitSkinGallery()

    End Sub
    Public Sub InitSkins()
        SkinManager.EnableFormSkins()
        BonusSkins.Register()

    End Sub
    Private Sub InitSkinGallery()
        ' Initializes the Ribbon gallery with available skins
        SkinHelper.InitSkinGallery(SkinRibbonGalleryBarItem2, True)
    End Sub
    ''' <summary>
    ''' Each caller passes a VB default form instance, so opening a menu again reuses the same form
    ''' object rather than creating a new one.
    ''' </summary>
    Public Sub showform(ByVal formtoopen As DevExpress.XtraEditors.XtraForm)
        formtoopen = formtoopen
        ' Making the child's MDI parent the form that owns the tabbed MDI manager lets the manager
        ' show the screen as a tab inside this window.
        formtoopen.MdiParent = XtraTabbedMdiManager1.MdiParent
        formtoopen.WindowState = FormWindowState.Maximized
        formtoopen.Show()
    End Sub
    ''' <summary>
    ''' Long loads of the pipe screens: a wait cursor, and the step in the status bar.
    ''' </summary>
    Friend Sub ShowProductWait(caption As String, description As String)
        ' The status text is built as "caption : description".
        UseWaitCursor = True
        StatusLabel_xxx.Text = caption & " : " & description
        ' DoEvents lets the cursor and label repaint before the caller's long work blocks the UI
        ' thread.
        Application.DoEvents()
    End Sub
    ''' <summary>
    ''' This undoes ShowProductWait, clearing the cursor flag and blanking the status label, so
    ''' every call to ShowProductWait needs a matching call here.
    ''' </summary>
    Friend Sub CloseProductWait()
        UseWaitCursor = False
        StatusLabel_xxx.Text = ""
    End Sub
    Private Sub Frm_main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        Me.WindowState = FormWindowState.Maximized

        ' Converting with CType formats the current time in the current culture's date format.
        StatusLabel_Login_Date.Text = CType(DateTime.Now, String)
        ' An empty switch setting shows the CN_Parth path. Any other value labels the connection
        ' as SQL Server and shows Databass_Cn_Control.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            StatusLbl_CN_Path.Text = " " & My.Settings.CN_Parth
        Else
            StatusLbl_CN_Path.Text = " (Sql server) " & My.Settings.Databass_Cn_Control
        End If

        ' A failure while loading permissions or settings only shows a message, and the rest of
        ' loading carries on.
        Try

            ' The shop id and user name are read from the labels, so they must be set before Load
            ' fires.
            M_permiss.LoadUserPermissions(Lbl_ShopID.Text, Lbl_Username.Text)
            M_program_config.Fuc_progrm_config()
            Me.Text = "( " & M_permiss.Show_ShopName & " )"
            Lbl_ShopName.Text = " " & M_permiss.Show_ShopName


        Catch ex As Exception
            M_cd.msg_confirm("ผิดพลาด ! " & ex.Message, "แจ้งเตือน")
        End Try
        ' This runs outside the Try block, so an exception thrown here is not caught by this
        ' handler.
        M_chtable3.CHECK_CREATE_Table3()

    End Sub


    Private Sub Frm_main_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing

        Cursor.Current = Cursors.WaitCursor
        ' Answering No cancels the close and returns early, leaving the program running.
        If (M_cd.confirm("คุณต้องการออกจากโปรแกรม ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No) Then
            e.Cancel = True
            Return
        End If
        Cursor.Current = Cursors.WaitCursor
        ' ExitThread ends the message loop of the UI thread once the user has confirmed.
        Windows.Forms.Application.ExitThread()
        Try
            ' WaitToComplete plays the sound synchronously. Any error, such as a missing file, is
            ' swallowed so that it cannot block the exit.
            My.Computer.Audio.Play("C:\Windows\Media\Windows Shutdown.wav", AudioPlayMode.WaitToComplete)
        Catch ex As Exception
        End Try

    End Sub

    Private Sub Btn_ConnectDatabase_Click(sender As Object, e As EventArgs) Handles Btn_ConnectDatabase.Click
        ' ShowDialog makes this screen modal instead of an MDI tab, and the same applies to the
        ' other dialog handlers.
        frm_connect_database.ShowDialog()
    End Sub

    Private Sub Btn_Prd_Click(sender As Object, e As EventArgs) Handles btn_manage_product.Click

        showform(frm_Product_List)
    End Sub

    Private Sub AccordionControlElement12_Click(sender As Object, e As EventArgs) Handles btn_suppiler.Click
        ' The title colour is set on the default instance before it is shown, so the colour stays
        ' for later openings too.
        frm_Dealer_List.Lbl_Title.BackColor = Color.LightCoral
        showform(frm_Dealer_List)
    End Sub

    Private Sub AccordionControlElement16_Click(sender As Object, e As EventArgs) Handles btn_manage_project.Click
        showform(frm_Project_List)

    End Sub


    Private Sub AccordionControlElement17_Click(sender As Object, e As EventArgs) Handles btn_manage_home.Click
        showform(frm_Home_List)

    End Sub


    Private Sub Btn_UserLogin_Click(sender As Object, e As EventArgs) Handles Btn_UserLogin.Click
        frm_user_list.ShowDialog()
    End Sub

    Private Sub Btn_OpenShop_Click(sender As Object, e As EventArgs) Handles Btn_OpenShop.Click
        frm_Shop.ShowDialog()
    End Sub

    Private Sub Btn_ProgramSetting_Click(sender As Object, e As EventArgs) Handles Btn_ProgramSetting.Click
        frm_program_config.ShowDialog()
    End Sub
    Private Sub btn_youtube_Click(sender As Object, e As EventArgs) Handles btn_youtube.Click
        System.Diagnostics.Process.Start("https://www.youtube.com/playlist?list=PLAYLIST_ID")
    End Sub
    Private Sub btn_open_help_menu_Click(sender As Object, e As EventArgs) Handles btn_open_help_menu.Click
        showform(frm_help_menu)
    End Sub
    Private Sub Btn_Register_Click(sender As Object, e As EventArgs) Handles btn_register_program.Click
        frm_Register.ShowDialog()
    End Sub


    Private Sub AccordionControlElement19_Click(sender As Object, e As EventArgs) Handles btn_Customer_interested.Click
        ' MousePosition is in screen coordinates, which is what ContextMenuStrip.Show(Point)
        ' expects, so the menu appears at the cursor.
        Dim point = New System.Drawing.Point(MousePosition.X, MousePosition.Y)
        ContextMenuStrip9_Interested.Show(point)
    End Sub

    Private Sub btn_Interested_Theme_Click(sender As Object, e As EventArgs) Handles btn_Interested_Theme.Click
        frm_interested_Theme.ShowDialog()
    End Sub

    Private Sub btn_Interested_Click(sender As Object, e As EventArgs) Handles btn_Interested.Click
        showform(frm_interested_in_Home_List_ALL)
    End Sub

    Private Sub AccordionControlElement20_Click(sender As Object, e As EventArgs) Handles btn_menu_sale.Click
        showform(frm_Project_Main_Sale)
    End Sub

    Private Sub AccordionControlElement21_Click(sender As Object, e As EventArgs) Handles Btn_Project_Profit.Click
        showform(frm_Money_Total_Project)

    End Sub

    Private Sub AccordionControlElement28_Click(sender As Object, e As EventArgs) Handles Btn_Home_Profit.Click
        showform(frm_Money_Total_Home)

    End Sub

    Private Sub AccordionControlElement22_Click(sender As Object, e As EventArgs) Handles btn_menu_forman.Click
        showform(frm_Project_Main)

    End Sub

    Private Sub AccordionControlElement30_Click(sender As Object, e As EventArgs) Handles AccordionControlElement30.Click
        showform(frm_Calendar_Work)

    End Sub

    Private Sub AccordionControlElement31_Click(sender As Object, e As EventArgs) Handles AccordionControlElement31.Click
        showform(frm_Work_Plan_List)
    End Sub

    Private Sub AccordionControlElement32_Click(sender As Object, e As EventArgs) Handles btn_carlandar_horiday.Click
        showform(frm_Calendar_Vacation)

    End Sub

    Private Sub AccordionControlElement33_Click(sender As Object, e As EventArgs) Handles btn_approve_horiday.Click
        showform(frm_Vacation_List)
    End Sub

    Private Sub Btn_Customer_Click(sender As Object, e As EventArgs) Handles btn_customer.Click
        showform(frm_customer_list)

    End Sub



    ''' <summary>
    ''' Friend lets other screens open the reservation list as a tab of this window.
    ''' </summary>
    Friend Sub Reservation_Open_list()
        showform(frm_Reservation_list)
    End Sub
End Class
