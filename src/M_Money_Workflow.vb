' Reads the signed-in user's money permissions and calls the money stored procedures for reading
' and posting rows. Every query identifies the user by the trimmed text of Frm_main.Lbl_Username
' and connects through M_Serial_Claim. MoneyItem builds the "item" elements that MoneyPost
' requires under its items parameter, so a parent element holding MoneyItem results meets
' MoneyPost's check. MoneyFormatGrid prepares a grid so that only checkbox columns can be edited.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Xml.Linq

Friend Module M_Money_Workflow
    Friend Function MoneyAccount() As DataRow
        ' Each Chk_ column becomes a 0/1 flag, so callers can read the flags with CInt. Only a row
        ' whose Status matches the Thai literal and for which fn_SC_Record_Current returns 1
        ' counts.
        Dim t = M_Serial_Claim.ClaimQuery("SELECT Shop_ID,CASE WHEN Chk_11='1' THEN 1 ELSE 0 END AS CanEdit,
            CASE WHEN Chk_12='1' THEN 1 ELSE 0 END AS AllShops,CASE WHEN Chk_18='1' THEN 1 ELSE 0 END AS CanSend,
            CASE WHEN Chk_19='1' THEN 1 ELSE 0 END AS CanReceive,CASE WHEN Chk_24='1' THEN 1 ELSE 0 END AS NotifyClosing
            FROM tb_User_Account WHERE Username=@actor AND Status=N'ทำงาน' AND dbo.fn_SC_Record_Current('USER',Shop_ID,Username)=1",
            "@actor", Frm_main.Lbl_Username.Text.Trim())
        ' Zero rows and duplicate rows are both rejected, so callers can rely on a single
        ' permission row.
        If t.Rows.Count <> 1 Then Throw New InvalidOperationException("ไม่พบสิทธิ์ผู้ใช้งาน กรุณาเข้าสู่ระบบใหม่")
        Return t.Rows(0)
    End Function

    Friend Function MoneyAllShops(account As DataRow) As Boolean
        ' Both conditions are required: a user in another shop with the AllShops flag set still
        ' gets False.
        Return CStr(account("Shop_ID")) = "S01" AndAlso CInt(account("AllShops")) = 1
    End Function

    Friend Function MoneyRead(shop As String, fromDate As Date, toDate As Date, mode As String) As DataTable
        Using cn = New SqlConnection(M_Serial_Claim.ClaimConnectionText()), cmd = New SqlCommand("dbo.sp_AW_Money_Read", cn)
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandTimeout = 120
            cmd.Parameters.Add("@actor", SqlDbType.NVarChar, 100).Value = Frm_main.Lbl_Username.Text.Trim()
            ' A blank, whitespace or Nothing shop is sent as SQL NULL rather than as an empty
            ' string.
            cmd.Parameters.Add("@shop", SqlDbType.NVarChar, 50).Value = If(String.IsNullOrWhiteSpace(shop), CObj(DBNull.Value), shop.Trim())
            ' Only the date part is sent, so a time of day on either bound has no effect.
            cmd.Parameters.Add("@from", SqlDbType.Date).Value = fromDate.Date
            cmd.Parameters.Add("@until", SqlDbType.Date).Value = toDate.Date
            cmd.Parameters.Add("@mode", SqlDbType.VarChar, 12).Value = mode
            cn.Open()
            Dim t As New DataTable()
            Using da = New SqlDataAdapter(cmd)
                da.Fill(t)
            End Using
            Return t
        End Using
    End Function

    Friend Function MoneyPost(shop As String, action As String, items As XElement, request As Guid,
                              reference As String, transferAt As Date?, bank As String, reason As String) As DataRow
        ' Nothing is turned into "" first so the length checks below cannot fail on a null value.
        reference = If(reference, "") : reason = If(reason, "")
        ' Only direct children named "item" count; an element with only other children is
        ' rejected.
        If items Is Nothing OrElse Not items.Elements("item").Any() Then Throw New InvalidOperationException("เลือกอย่างน้อยหนึ่งรายการ")
        ' These limits match the parameter sizes below. The reason is measured before trimming, so
        ' 498 characters plus three trailing spaces is rejected.
        If reason.Length > 500 OrElse reference.Length > 50 Then Throw New InvalidOperationException("เหตุผลไม่เกิน 500 ตัวอักษร และเลขอ้างอิงไม่เกิน 50 ตัวอักษร")
        Using cn = New SqlConnection(M_Serial_Claim.ClaimConnectionText()), cmd = New SqlCommand("dbo.sp_AW_Money_Post", cn)
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandTimeout = 120
            cmd.Parameters.Add("@actor", SqlDbType.NVarChar, 100).Value = Frm_main.Lbl_Username.Text.Trim()
            cmd.Parameters.Add("@shop", SqlDbType.NVarChar, 50).Value = shop.Trim()
            cmd.Parameters.Add("@action", SqlDbType.VarChar, 12).Value = action
            ' The XML is sent without indentation whitespace.
            cmd.Parameters.Add("@items", SqlDbType.Xml).Value = items.ToString(SaveOptions.DisableFormatting)
            cmd.Parameters.Add("@request", SqlDbType.UniqueIdentifier).Value = request
            cmd.Parameters.Add("@reference", SqlDbType.NVarChar, 50).Value = If(reference, "")
            ' A missing transfer time is sent as SQL NULL, while a missing bank and reference are
            ' sent as empty strings.
            cmd.Parameters.Add("@transfer_at", SqlDbType.DateTime).Value = If(transferAt.HasValue, CObj(transferAt.Value), CObj(DBNull.Value))
            cmd.Parameters.Add("@bank", SqlDbType.NVarChar, 50).Value = If(bank, "")
            cmd.Parameters.Add("@reason", SqlDbType.NVarChar, 500).Value = reason.Trim()
            cn.Open()
            Dim t As New DataTable()
            Using da = New SqlDataAdapter(cmd)
                da.Fill(t)
            End Using
            ' A posting is accepted only when the procedure returns exactly one confirmation row.
            If t.Rows.Count <> 1 Then Throw New InvalidOperationException("ไม่พบผลยืนยันการบันทึก กรุณาตรวจรายการก่อนทำซ้ำ")
            Return t.Rows(0)
        End Using
    End Function

    ''' <summary>
    ''' When sending, id is 0 and the amount comes from Sales_Total. Otherwise the id comes from
    ''' Money_Row_ID and the amount from Declared.
    ''' </summary>
    Friend Function MoneyItem(row As DataRow, sending As Boolean) As XElement
        ' Invariant culture keeps the text independent of the user's locale: 1234.5 becomes
        ' "1234.50", with no group separator, and the date becomes yyyy-MM-dd.
        Return New XElement("item",
            New XAttribute("date", CDate(row("Sale_Date")).ToString("yyyy-MM-dd", System.Globalization.CultureInfo.InvariantCulture)),
            New XAttribute("id", If(sending, 0, CInt(row("Money_Row_ID")))),
            New XAttribute("amount", CDec(row(If(sending, "Sales_Total", "Declared"))).ToString("0.00", System.Globalization.CultureInfo.InvariantCulture)),
            New XAttribute("fingerprint", CStr(row("Fingerprint"))))
    End Function

    Friend Sub MoneyFormatGrid(grid As DataGridView)
        grid.AllowUserToAddRows = False : grid.AllowUserToDeleteRows = False : grid.AllowUserToOrderColumns = True : grid.RowHeadersVisible = False
        grid.Font = New Drawing.Font("Tahoma", 10) : grid.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        ' This affects only the columns present at the time of the call, so columns added later
        ' keep their own setting.
        For Each c As DataGridViewColumn In grid.Columns
            c.ReadOnly = Not TypeOf c Is DataGridViewCheckBoxColumn
        Next
    End Sub
End Module
