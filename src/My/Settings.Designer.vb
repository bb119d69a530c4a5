Option Strict On
Option Explicit On


Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "16.10.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        If My.Application.SaveMySettingsOnExit Then
            My.Settings.Save()
        End If
    End Sub
#End If
#End Region
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                
#If _MyType = "WindowsForms" Then
               If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ServerName_Cn_Control() As String
            Get
                Return CType(Me("ServerName_Cn_Control"),String)
            End Get
            Set
                Me("ServerName_Cn_Control") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Databass_Cn_Control() As String
            Get
                Return CType(Me("Databass_Cn_Control"),String)
            End Get
            Set
                Me("Databass_Cn_Control") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property UserName_Cn_Control() As String
            Get
                Return CType(Me("UserName_Cn_Control"),String)
            End Get
            Set
                Me("UserName_Cn_Control") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Password_Cn_Control() As String
            Get
                Return CType(Me("Password_Cn_Control"),String)
            End Get
            Set
                Me("Password_Cn_Control") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Mem_username() As String
            Get
                Return CType(Me("Mem_username"),String)
            End Get
            Set
                Me("Mem_username") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Sounds_Click() As String
            Get
                Return CType(Me("Sounds_Click"),String)
            End Get
            Set
                Me("Sounds_Click") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Sounds_Delete() As String
            Get
                Return CType(Me("Sounds_Delete"),String)
            End Get
            Set
                Me("Sounds_Delete") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Sounds_Complete() As String
            Get
                Return CType(Me("Sounds_Complete"),String)
            End Get
            Set
                Me("Sounds_Complete") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Sounds_Select() As String
            Get
                Return CType(Me("Sounds_Select"),String)
            End Get
            Set
                Me("Sounds_Select") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Number_of_active() As Integer
            Get
                Return CType(Me("Number_of_active"),Integer)
            End Get
            Set
                Me("Number_of_active") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Logo_to_Bill() As String
            Get
                Return CType(Me("Logo_to_Bill"),String)
            End Get
            Set
                Me("Logo_to_Bill") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Swicht_ConnectionString_Control() As String
            Get
                Return CType(Me("Swicht_ConnectionString_Control"),String)
            End Get
            Set
                Me("Swicht_ConnectionString_Control") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Mem_Combo_Grp_Customer() As String
            Get
                Return CType(Me("Mem_Combo_Grp_Customer"),String)
            End Get
            Set
                Me("Mem_Combo_Grp_Customer") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Menu_Skin() As String
            Get
                Return CType(Me("Menu_Skin"),String)
            End Get
            Set
                Me("Menu_Skin") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property AutoNumber() As String
            Get
                Return CType(Me("AutoNumber"),String)
            End Get
            Set
                Me("AutoNumber") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Date_instal() As String
            Get
                Return CType(Me("Date_instal"),String)
            End Get
            Set
                Me("Date_instal") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date_Exit() As Date
            Get
                Return CType(Me("Date_Exit"),Date)
            End Get
            Set
                Me("Date_Exit") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Date_Program_Model_Control() As String
            Get
                Return CType(Me("Date_Program_Model_Control"),String)
            End Get
            Set
                Me("Date_Program_Model_Control") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Open_Date() As String
            Get
                Return CType(Me("Open_Date"),String)
            End Get
            Set
                Me("Open_Date") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("C:\Cyvivel_ControlM\db_costcontrolM.mdf")>  _
        Public Property CN_Parth() As String
            Get
                Return CType(Me("CN_Parth"),String)
            End Get
            Set
                Me("CN_Parth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Picture_Camera() As String
            Get
                Return CType(Me("Picture_Camera"),String)
            End Get
            Set
                Me("Picture_Camera") = value
            End Set
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=devpc.example\SQLEXPRESS;Initial Catalog=db_costcontrolM;Integrate"& _ 
            "d Security=True")>  _
        Public ReadOnly Property DatabaseCostM() As String
            Get
                Return CType(Me("DatabaseCostM"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=(LocalDB)\v11.0;AttachDbFilename=|DataDirectory|\db_costcontrolM.mdf"& _ 
            ";Integrated Security=True")>  _
        Public ReadOnly Property Database_ControlMConnectionString() As String
            Get
                Return CType(Me("Database_ControlMConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Check_Refesh_AutoFrm() As Integer
            Get
                Return CType(Me("Check_Refesh_AutoFrm"),Integer)
            End Get
            Set
                Me("Check_Refesh_AutoFrm") = value
            End Set
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=devpc.example\SQLEXPRESS;Initial Catalog=Database_ControlM_eip;Integ"& _ 
            "rated Security=True")>  _
        Public ReadOnly Property DatabaseControlMeip() As String
            Get
                Return CType(Me("DatabaseControlMeip"),String)
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property hash() As String
            Get
                Return CType(Me("hash"),String)
            End Get
            Set
                Me("hash") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property linetoken() As String
            Get
                Return CType(Me("linetoken"),String)
            End Get
            Set
                Me("linetoken") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ip() As String
            Get
                Return CType(Me("ip"),String)
            End Get
            Set
                Me("ip") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property db() As String
            Get
                Return CType(Me("db"),String)
            End Get
            Set
                Me("db") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property us() As String
            Get
                Return CType(Me("us"),String)
            End Get
            Set
                Me("us") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ps() As String
            Get
                Return CType(Me("ps"),String)
            End Get
            Set
                Me("ps") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Loca_Backgroud_Organiz() As String
            Get
                Return CType(Me("Loca_Backgroud_Organiz"),String)
            End Get
            Set
                Me("Loca_Backgroud_Organiz") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("400")>  _
        Public Property ImageHome_Width() As Integer
            Get
                Return CType(Me("ImageHome_Width"),Integer)
            End Get
            Set
                Me("ImageHome_Width") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("300")>  _
        Public Property ImageHome_Height() As Integer
            Get
                Return CType(Me("ImageHome_Height"),Integer)
            End Get
            Set
                Me("ImageHome_Height") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("400")>  _
        Public Property videoHome_Width() As Integer
            Get
                Return CType(Me("videoHome_Width"),Integer)
            End Get
            Set
                Me("videoHome_Width") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("300")>  _
        Public Property videoHome_Height() As Integer
            Get
                Return CType(Me("videoHome_Height"),Integer)
            End Get
            Set
                Me("videoHome_Height") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("640")>  _
        Public Property SizeImage_Width() As Integer
            Get
                Return CType(Me("SizeImage_Width"),Integer)
            End Get
            Set
                Me("SizeImage_Width") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("480")>  _
        Public Property SizeImage_Height() As Integer
            Get
                Return CType(Me("SizeImage_Height"),Integer)
            End Get
            Set
                Me("SizeImage_Height") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property imgInspection_Width() As Integer
            Get
                Return CType(Me("imgInspection_Width"),Integer)
            End Get
            Set
                Me("imgInspection_Width") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property imgInspection_Height() As Integer
            Get
                Return CType(Me("imgInspection_Height"),Integer)
            End Get
            Set
                Me("imgInspection_Height") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Bill_Heath_Recipe() As String
            Get
                Return CType(Me("Bill_Heath_Recipe"),String)
            End Get
            Set
                Me("Bill_Heath_Recipe") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Bil_Title() As String
            Get
                Return CType(Me("Bil_Title"),String)
            End Get
            Set
                Me("Bil_Title") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Button_Color_PST6() As String
            Get
                Return CType(Me("Button_Color_PST6"),String)
            End Get
            Set
                Me("Button_Color_PST6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Chk_Print_Reclipe_PK() As String
            Get
                Return CType(Me("Chk_Print_Reclipe_PK"),String)
            End Get
            Set
                Me("Chk_Print_Reclipe_PK") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Close_prd_Detail_Reclipe() As String
            Get
                Return CType(Me("Close_prd_Detail_Reclipe"),String)
            End Get
            Set
                Me("Close_prd_Detail_Reclipe") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Connect_Chk() As String
            Get
                Return CType(Me("Connect_Chk"),String)
            End Get
            Set
                Me("Connect_Chk") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Frm_Maximized() As String
            Get
                Return CType(Me("Frm_Maximized"),String)
            End Get
            Set
                Me("Frm_Maximized") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Frm_Sale_FullScreen() As String
            Get
                Return CType(Me("Frm_Sale_FullScreen"),String)
            End Get
            Set
                Me("Frm_Sale_FullScreen") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Open_Print_NumberBook() As String
            Get
                Return CType(Me("Open_Print_NumberBook"),String)
            End Get
            Set
                Me("Open_Print_NumberBook") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Panal1_Kung() As String
            Get
                Return CType(Me("Panal1_Kung"),String)
            End Get
            Set
                Me("Panal1_Kung") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Panal1_Room() As String
            Get
                Return CType(Me("Panal1_Room"),String)
            End Get
            Set
                Me("Panal1_Room") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Pic_Qrcode_Shop() As String
            Get
                Return CType(Me("Pic_Qrcode_Shop"),String)
            End Get
            Set
                Me("Pic_Qrcode_Shop") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PipeProductImageRootPath() As String
            Get
                Return CType(Me("PipeProductImageRootPath"),String)
            End Get
            Set
                Me("PipeProductImageRootPath") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Print_qty_Receipe() As String
            Get
                Return CType(Me("Print_qty_Receipe"),String)
            End Get
            Set
                Me("Print_qty_Receipe") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Print_RECEIPT() As String
            Get
                Return CType(Me("Print_RECEIPT"),String)
            End Get
            Set
                Me("Print_RECEIPT") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Print_Remark_to_Receipe() As String
            Get
                Return CType(Me("Print_Remark_to_Receipe"),String)
            End Get
            Set
                Me("Print_Remark_to_Receipe") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Print_Titon() As String
            Get
                Return CType(Me("Print_Titon"),String)
            End Get
            Set
                Me("Print_Titon") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Print_Type_Receipe() As String
            Get
                Return CType(Me("Print_Type_Receipe"),String)
            End Get
            Set
                Me("Print_Type_Receipe") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Print_Waranty_in_Reciepe() As String
            Get
                Return CType(Me("Print_Waranty_in_Reciepe"),String)
            End Get
            Set
                Me("Print_Waranty_in_Reciepe") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Remark_Receipe() As String
            Get
                Return CType(Me("Remark_Receipe"),String)
            End Get
            Set
                Me("Remark_Receipe") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Shop_image() As String
            Get
                Return CType(Me("Shop_image"),String)
            End Get
            Set
                Me("Shop_image") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Sinager_Name() As String
            Get
                Return CType(Me("Sinager_Name"),String)
            End Get
            Set
                Me("Sinager_Name") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Title_Bill_Receipe() As String
            Get
                Return CType(Me("Title_Bill_Receipe"),String)
            End Get
            Set
                Me("Title_Bill_Receipe") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("TH")>  _
        Public Property Formatday_TH_EN() As String
            Get
                Return CType(Me("Formatday_TH_EN"),String)
            End Get
            Set
                Me("Formatday_TH_EN") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Ful_Sc_frm_New_Sale() As String
            Get
                Return CType(Me("Ful_Sc_frm_New_Sale"),String)
            End Get
            Set
                Me("Ful_Sc_frm_New_Sale") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property FlowDirection() As Integer
            Get
                Return CType(Me("FlowDirection"),Integer)
            End Get
            Set
                Me("FlowDirection") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property NameBox() As Integer
            Get
                Return CType(Me("NameBox"),Integer)
            End Get
            Set
                Me("NameBox") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property Button_Width() As Integer
            Get
                Return CType(Me("Button_Width"),Integer)
            End Get
            Set
                Me("Button_Width") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("30")>  _
        Public Property Button_Heigth() As Integer
            Get
                Return CType(Me("Button_Heigth"),Integer)
            End Get
            Set
                Me("Button_Heigth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("12")>  _
        Public Property Button_Font_Size() As Integer
            Get
                Return CType(Me("Button_Font_Size"),Integer)
            End Get
            Set
                Me("Button_Font_Size") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property Button_Width2() As Integer
            Get
                Return CType(Me("Button_Width2"),Integer)
            End Get
            Set
                Me("Button_Width2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("30")>  _
        Public Property Button_Heigth2() As Integer
            Get
                Return CType(Me("Button_Heigth2"),Integer)
            End Get
            Set
                Me("Button_Heigth2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("12")>  _
        Public Property Button_Font_Size2() As Integer
            Get
                Return CType(Me("Button_Font_Size2"),Integer)
            End Get
            Set
                Me("Button_Font_Size2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("557")>  _
        Public Property frm_Storage_Panal_Pal6_Width() As Integer
            Get
                Return CType(Me("frm_Storage_Panal_Pal6_Width"),Integer)
            End Get
            Set
                Me("frm_Storage_Panal_Pal6_Width") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("300")>  _
        Public Property frm_Storage_Panal_Pal7_Width() As Integer
            Get
                Return CType(Me("frm_Storage_Panal_Pal7_Width"),Integer)
            End Get
            Set
                Me("frm_Storage_Panal_Pal7_Width") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("251")>  _
        Public Property frm_Storage_Panal_GroupZ6_Heigth() As Integer
            Get
                Return CType(Me("frm_Storage_Panal_GroupZ6_Heigth"),Integer)
            End Get
            Set
                Me("frm_Storage_Panal_GroupZ6_Heigth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("268")>  _
        Public Property frm_Storage_Panal_Pal2_Heigth() As Integer
            Get
                Return CType(Me("frm_Storage_Panal_Pal2_Heigth"),Integer)
            End Get
            Set
                Me("frm_Storage_Panal_Pal2_Heigth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("249")>  _
        Public Property frm_Storage_Panal_Pal3_Heigth() As Integer
            Get
                Return CType(Me("frm_Storage_Panal_Pal3_Heigth"),Integer)
            End Get
            Set
                Me("frm_Storage_Panal_Pal3_Heigth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("557")>  _
        Public Property frm_Storage_Panal_Pal6_Width2() As Integer
            Get
                Return CType(Me("frm_Storage_Panal_Pal6_Width2"),Integer)
            End Get
            Set
                Me("frm_Storage_Panal_Pal6_Width2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("300")>  _
        Public Property frm_Storage_Panal_Pal7_Width2() As Integer
            Get
                Return CType(Me("frm_Storage_Panal_Pal7_Width2"),Integer)
            End Get
            Set
                Me("frm_Storage_Panal_Pal7_Width2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("268")>  _
        Public Property frm_Storage_Panal_GroupZ6_Heigth2() As Integer
            Get
                Return CType(Me("frm_Storage_Panal_GroupZ6_Heigth2"),Integer)
            End Get
            Set
                Me("frm_Storage_Panal_GroupZ6_Heigth2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("268")>  _
        Public Property frm_Storage_Panal_Pal2_Heigth2() As Integer
            Get
                Return CType(Me("frm_Storage_Panal_Pal2_Heigth2"),Integer)
            End Get
            Set
                Me("frm_Storage_Panal_Pal2_Heigth2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("268")>  _
        Public Property frm_Storage_Panal_Pal3_Heigth2() As Integer
            Get
                Return CType(Me("frm_Storage_Panal_Pal3_Heigth2"),Integer)
            End Get
            Set
                Me("frm_Storage_Panal_Pal3_Heigth2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://notify-api.line.me/api/notify")>  _
        Public Property Line_Notify_Url() As String
            Get
                Return CType(Me("Line_Notify_Url"),String)
            End Get
            Set
                Me("Line_Notify_Url") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://registration.example/reg/line_messaging_api.php")>  _
        Public Property Line_Messaging_Url() As String
            Get
                Return CType(Me("Line_Messaging_Url"),String)
            End Get
            Set
                Me("Line_Messaging_Url") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.ElvoVio._0._0.My.MySettings
            Get
                Return Global.ElvoVio._0._0.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
