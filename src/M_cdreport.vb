' Runs a SQL text query and returns the rows as a new DataTable. It picks one of two connection
' strings built from application settings. Each call opens its own connection and disposes it
' before returning, so callers share no connection state.
Namespace M_cdreport ' Its own namespace: unqualified names go to M_cd, and M_cdreport.X still reaches this module.
Module M_cdreport
    ''' <summary>
    ''' Both strings are built once, when the module is first used, so settings changed later in the
    ''' session are not picked up.
    ''' </summary>
    Public Cn_Report2 As String = "Data Source=" & My.Settings.ServerName_Cn_Control &
                           ";Initial Catalog=" & My.Settings.Databass_Cn_Control &
                           ";user id=" & My.Settings.UserName_Cn_Control &
                           ";password=" & My.Settings.Password_Cn_Control
    Public Cn_Report As String = "Data Source=(LocalDB)\MSSQLLocalDB;AttachDbFilename=" & My.Settings.CN_Parth & ";Integrated Security=True;Connect Timeout=30"
    Public Function executeSql(ByVal Sql As String) As DataTable
        ' An empty switch setting selects the local database file string. Any other value selects
        ' the server string with its user credentials.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            Dim Cn_Ads As New SqlClient.SqlConnection
            Dim da As SqlClient.SqlDataAdapter
            Dim Rs_Report As New DataTable
            Cn_Ads.ConnectionString = Cn_Report
            ' If Open or Fill throws, the Using blocks still dispose the adapter and the
            ' connection, and the exception passes to the caller.
            Using Cn_Ads
                Cn_Ads.Open()
                da = New SqlClient.SqlDataAdapter(Sql, Cn_Ads)
                Using da
                    da.Fill(Rs_Report)
                End Using
            End Using
            Cn_Ads = Nothing
            Return Rs_Report
        Else
            Dim Cn_Ads As New SqlClient.SqlConnection
            Dim da As SqlClient.SqlDataAdapter
            Dim Rs_Report As New DataTable
            Cn_Ads.ConnectionString = Cn_Report2
            Using Cn_Ads
                Cn_Ads.Open()
                da = New SqlClient.SqlDataAdapter(Sql, Cn_Ads)
                Using da
                    da.Fill(Rs_Report)
                End Using
            End Using
            Cn_Ads = Nothing
            Return Rs_Report
        End If
    End Function
End Module
End Namespace
