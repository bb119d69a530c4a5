' The SMS credit and cloud product queries (SqlR): run on M_cd's connection.
Module M_cdr
    Friend SqlR As String = String.Empty
    Friend Function cmd_excuteTeDataTableR() As DataTable
        Return M_cd.QueryAsDataTable(SqlR)
    End Function
End Module
