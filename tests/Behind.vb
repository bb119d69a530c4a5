Imports System.Data.SqlClient

''' <summary>
''' Test data made through SqlClient on the test's own catalog, and Frm_main opened as frm_Login
''' opens it after a successful licence check.
''' </summary>
Public Module Behind
    Public Const ShopID As String = "S01"
    Public Const UserName As String = "admin"

    Public Function Connect() As SqlConnection
        Dim cn As New SqlConnection(String.Format("Data Source=127.0.0.1,{0};Initial Catalog=ElvoVio;user id=sa;password=test", AppFixture.Port))
        cn.Open()
        Return cn
    End Function

    ''' <summary>Runs one statement with @p0, @p1 ... and returns the first column of the first row.</summary>
    Public Function Scalar(sql As String, ParamArray values() As Object) As Object
        Using cn = Connect(), cmd As New SqlCommand(sql, cn)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, If(values(i), DBNull.Value))
            Next
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Private seeded As Boolean

    ''' <summary>The settings row, a shop and a user with every permission.</summary>
    Public Sub Seed()
        If seeded Then Return
        Scalar("insert into tb_Setting (DB_Version, LimitImage_inspection, imgto_servername) values (@p0, 10, @p1)", "", AppFixture.MediaUrl)
        Scalar("insert into tb_Shop (Shop_ID, Shop_Name) values (@p0, @p1)", ShopID, "บริษัท ทดสอบ")
        Dim id = Scalar("insert into tb_User_Account (Username, Password, Shop_ID, FirstName, LastName, Division, admin, manage) values (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7); select SCOPE_IDENTITY()",
                        UserName, "1234", ShopID, "ผู้ดูแล", "ระบบ", "กรรมการบริหาร", "1", "1")
        For n = 1 To 65
            Scalar("insert into tb_User_Permission_access (user_id, permiss_code, permiss_value) values (@p0, @p1, 1)", CInt(id), CStr(n))
        Next
        seeded = True
    End Sub

    ''' <summary>Frm_main with the user's shop, name and permissions, as frm_Login shows it.</summary>
    Public Function OpenMain() As Frm_main
        Seed()
        Return Ui.Run(Function()
                          Dim main = ElvoVio._0._0.My.MyProject.Forms.Frm_main
                          If Not main.Visible Then
                              main.Lbl_ShopID.Text = ShopID
                              main.Lbl_Username.Text = UserName
                              main.Lbl_User_Ful_Name.Text = "ผู้ดูแล ระบบ"
                              M_permiss.LoadUserPermissions(ShopID, UserName)
                              main.Show()
                          End If
                          Return main
                      End Function)
    End Function
End Module
