''' <summary>
''' Loads program settings from the database into the shared AppConfig store and offers a row-count
''' check for any table. Fuc_progrm_config has to run before settings are read, since a missing key
''' reads as "1" and IsEnabled then treats it as on.
''' </summary>
Module M_program_config
    Friend Sub Fuc_progrm_config()
        '--------------------------------------
        Sql = "
        SELECT 
            config_key,
            config_value
        FROM tbl_program_config"

        Dim dt_Config_proc As DataTable = cmd_excuteTeDataTable()
        ' A Nothing or empty result leaves the store unchanged; keys and values are trimmed, and a
        ' repeated key keeps its last value.
        If dt_Config_proc IsNot Nothing AndAlso dt_Config_proc.Rows.Count > 0 Then
            For Each row As DataRow In dt_Config_proc.Rows
                Dim key As String = row("config_key").ToString().Trim()
                Dim value As String = row("config_value").ToString().Trim()

                AppConfig.SetValue(key, value)
            Next
        End If
    End Sub

    Public Class AppConfig
        ' เก็บค่า config ต่าง ๆ
        Private Shared Configs As New Dictionary(Of String, String)

        Public Shared Sub SetValue(key As String, value As String)
            Configs(key) = value
        End Sub

        Public Shared Function GetValue(key As String) As String
            If Configs.ContainsKey(key) Then
                Return Configs(key)
            End If
            ' ค่าดีฟอลต์ถ้าไม่เจอ
            Return "1"
        End Function

        ' ตรวจว่า key นั้นเปิดใช้งานหรือไม่ (เช็คเป็น "1" หรือ "true")
        Public Shared Function IsEnabled(key As String) As Boolean
            ' Key lookup is case-sensitive; values "1" or "TRUE" count as enabled, while "0" or
            ' "yes" do not.
            Dim val = GetValue(key).ToLower()
            Return val = "1" OrElse val = "true"
        End Function
    End Class

    Function check_value_intable(valueName As String, tbl_name As String, keyName As String) As Boolean
        Sql = $"SELECT COUNT(*) FROM [{tbl_name}] WHERE [{keyName}] = '{valueName.Replace("'", "''")}'"
        Return cmd_excuteScalar() > 0
    End Function
End Module
