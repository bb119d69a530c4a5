' Issues running document numbers per document type and Buddhist-era year-month, stored as
' counters in tbl_bill_running. GenerateNewBillNumber reads the server's year-month and the stored
' counter, then returns prefix + yyyyMM + "-" + a five-digit number without writing anything.
' UpdateBillRunning parses such an ID back into its month and counter and saves that counter,
' inserting the row the first time a type/month pair appears. The expected order is generate, save
' the document, then update with the same prefix. Both methods share M_cd.Sql and M_cd.cmd, so
' each overwrites the other's command text.
Imports System.Data.SqlClient

Module M_bill_running_number
    Friend Function GenerateNewBillNumber(docType As String, prefix As String) As String
        Try
            ' อ่านปีเดือน พ.ศ.จาก SQL
            M_cd.Sql = "SELECT FORMAT(DATEADD(YEAR, 543, GETDATE()), 'yyyyMM') AS year_month_th"
            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable

            Dim currentYearMonth As String = dt.Rows(0)("year_month_th").ToString()
            ' With no row for this type and month, numbering starts at 1, so each new month
            ' restarts at 00001.
            Dim lastNumber As Integer = 1 ' กำหนดค่าเริ่มต้น
            M_cd.Sql = "SELECT last_number FROM tbl_bill_running WHERE doc_type='" & Replace(docType, "'", "''") _
                       & "' AND year_month='" & currentYearMonth & "'"
            Dim dtRun As DataTable = M_cd.cmd_excuteTeDataTable

            If dtRun.Rows.Count > 0 Then
                ' The stored value is the last number used, so the next one is one higher, e.g. 41
                ' becomes 42.
                lastNumber = Convert.ToInt32(dtRun.Rows(0)("last_number")) + 1
            End If

            ' Counter 42 gives prefix + month + "-00042"; PadLeft never truncates, so 123456 stays
            ' six digits.
            Return prefix & currentYearMonth & "-" & lastNumber.ToString.PadLeft(5, "0"c)
        Catch ex As Exception
            msg_error("เกิดข้อผิดพลาดในการสร้างเลขเอกสาร: " & ex.Message, "ผิดพลาด")
            ' On failure the caller gets an empty string after the message box and must check for
            ' it.
            Return ""
        End Try
    End Function

    Friend Sub UpdateBillRunning(tableName As String, docType As String, prefix As String, fullBillID As String)
        Try
            ' Relies on the layout built above: the six month characters sit right after the
            ' prefix; an ID shorter than that throws and lands in the Catch.
            Dim year_Month As String = fullBillID.Substring(prefix.Length, 6) ' ดึง YYYYMM
            ' The counter is whatever follows the last hyphen, so a prefix containing hyphens
            ' still parses.
            Dim lastNumberStr As String = fullBillID.Substring(fullBillID.LastIndexOf("-") + 1) ' ดึงเลขท้าย
            Dim lastNumber As Integer = Convert.ToInt32(lastNumberStr)

            M_cd.Sql = "SELECT last_number FROM tbl_bill_running WHERE doc_type='" & Replace(docType, "'", "''") & "' AND year_month='" & Replace(year_Month, "'", "''") & "'"
            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable

            ' The connection is opened here because the insert and update commands below run
            ' directly on Cn or Cn2.
            M_cd.connect()
            If dt.Rows.Count = 0 Then
                M_cd.Sql = "INSERT INTO tbl_bill_running (table_name,doc_type, pre_fix, year_month, last_number) " &
                           "VALUES (@table_name,@doc_type, @pre_fix, @year_Month, @last_Number)"
                ' An empty Swicht_ConnectionString_Control setting selects Cn; any other value
                ' selects Cn2.
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2))
                M_cd.cmd.Parameters.Clear()
                M_cd.cmd.Parameters.AddWithValue("@table_name", tableName)
                M_cd.cmd.Parameters.AddWithValue("@doc_type", docType)
                M_cd.cmd.Parameters.AddWithValue("@pre_fix", prefix)
                M_cd.cmd.Parameters.AddWithValue("@year_Month", year_Month)
                M_cd.cmd.Parameters.AddWithValue("@last_Number", lastNumber)
                M_cd.cmd.ExecuteNonQuery()
            Else
                ' The counter is set to the number parsed from the ID, not incremented, so the row
                ' ends up holding the number of the ID passed in; table_name and pre_fix are
                ' written only on insert.
                M_cd.Sql = "UPDATE tbl_bill_running SET last_number = @last_Number WHERE doc_type = @doc_Type AND year_month = @year_Month"
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2))
                M_cd.cmd.Parameters.Clear()
                M_cd.cmd.Parameters.AddWithValue("@last_Number", lastNumber)
                M_cd.cmd.Parameters.AddWithValue("@doc_Type", docType)
                M_cd.cmd.Parameters.AddWithValue("@year_Month", year_Month)
                M_cd.cmd.ExecuteNonQuery()
            End If
        Catch ex As Exception
            msg_error("อัปเดตเลขรันผิดพลาด: " & ex.Message, "ผิดพลาด")
        End Try
    End Sub
End Module
