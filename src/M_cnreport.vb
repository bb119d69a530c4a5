' The report helpers the Car screens name M_cnreport: M_cd's connection under that name. Its own
' namespace keeps them out of unqualified lookup, where M_cd answers.
Namespace M_cnreport
    Module M_cnreport
        Friend Cn_Report As String = M_cd.Cn_Report, Cn_Report2 As String = M_cd.Cn_Report2
        Friend Function executeSql(Sql As String) As DataTable
            Return M_cd.executeSql(Sql)
        End Function
    End Module
End Namespace
