' Brings the database schema up to the version shown on the login form, runs each time it is
' called, and records that version in tb_Setting once done. A matching stored version skips all
' the work.
Imports DevExpress.Sparkline.Core
Imports DevExpress.XtraEditors
Imports DevExpress.XtraExport.Helpers
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Net.Http
Module M_chtable3
    Friend Sub CHECK_CREATE_Table3()
        Cursor.Current = Cursors.WaitCursor
        Try
            Sql = "select * from tb_Setting"
            Dim k As DataTable = cmd_excuteTeDataTable()
            ' Only the first row is read. An empty tb_Setting throws here and falls to the error
            ' message below.
            If IsDBNull(k.Rows(0)("DB_Version")) OrElse k.Rows(0)("DB_Version") <> frm_Login.LBL_V_Date.Text Then
                ' The sys.columns check means the column is added only once, so repeating this is
                ' harmless.
                Sql = "
                IF NOT EXISTS (
                    SELECT 1 
                    FROM sys.columns 
                    WHERE Name = 'imgto_servername' 
                      AND Object_ID = Object_ID('tb_Setting')
                )
                BEGIN
                    ALTER TABLE tb_Setting 
                    ADD imgto_servername NVARCHAR(50)
                END
                "
                cmd_excuteNonquery()

                Try
                    connect()
                    ' With no WHERE clause, every settings row gets the new version.
                    Sql = "Update tb_Setting Set DB_Version=@DB_Version"
                    ' An empty setting picks Cn; any other value picks Cn2.
                    If My.Settings.Swicht_ConnectionString_Control = "" Then
                        cmd = New SqlCommand(Sql, Cn)
                    Else
                        cmd = New SqlCommand(Sql, Cn2)
                    End If
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("DB_Version", frm_Login.LBL_V_Date.Text)
                    ' A failed stamp is ignored, so the migration check runs again next time.
                    Dim re As Integer = cmd.ExecuteNonQuery
                    If re = 0 Then
                    End If
                Catch ex As Exception
                End Try

            End If


        Catch ex As Exception
            msg_error("ไม่สามารถเชื่อมต่อข้อมูลได้ !", "ผิดพลาด")
        End Try
    End Sub


End Module
