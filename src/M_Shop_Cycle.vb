' Shop-cycle database operations for the claim application: resolving the acting user, scoping
' each connection, and calling the dbo.sp_SC_* procedures and fn_SC_* functions for numbering,
' close previews, close actions, finance review, history and opening the next cycle. Most members
' first check OBJECT_ID so that they degrade quietly when the cycle objects are absent. Each
' procedure call that opens its own connection runs ApplyShopCycleScope on that same connection
' first, so the scope set there is in place when the procedure executes. Version and fingerprint
' tokens arrive as hex text and pass through CycleHex before being sent as binary.
Imports System.Data.SqlClient

Module M_Shop_Cycle
    ''' <summary>
    ''' When not blank, ResolveCycleActor returns this value as is, skipping both the main form
    ''' username and the account check.
    ''' </summary>
    Friend SessionCycleActor As String = ""

    ''' <summary>
    ''' The connection must already be open. An empty string means no actor: the username label is
    ''' blank, or it does not match exactly one account row with the required status.
    ''' </summary>
    Friend Function ResolveCycleActor(db As SqlConnection) As String
        If Not String.IsNullOrWhiteSpace(SessionCycleActor) Then Return SessionCycleActor
        Dim code = Frm_main.Lbl_Username.Text.Trim
        If code = "" Then Return ""
        Using ucmd As New SqlCommand("SELECT COUNT(*) FROM tb_User_Account WHERE Username=@actor AND Status=N'ทำงาน'", db)
            ucmd.Parameters.Add("@actor", SqlDbType.NVarChar, 100).Value = code
            ' COUNT(*) must be exactly 1. Zero or several matching rows both yield "".
            Return If(Convert.ToInt32(ucmd.ExecuteScalar()) = 1, code, "")
        End Using
    End Function
    ''' <summary>
    ''' The returned fragment is spliced into a caller's FROM clause, and the result columns are
    ''' reached through aliasName. The OUTER APPLY form is used only while the inline function
    ''' exists. Otherwise the fragment falls back to a plain LEFT JOIN on tb_Shop, and kind and
    ''' keyExpression are ignored.
    ''' </summary>
    Friend Function DocumentShopJoin(kind As String, shopExpression As String, keyExpression As String, aliasName As String) As String
        If Not ClaimQuery("SELECT OBJECT_ID('dbo.fn_SC_Document_Shop','IF') AS Ready").Rows(0).IsNull("Ready") Then Return " OUTER APPLY dbo.fn_SC_Document_Shop('" & kind & "'," & shopExpression & "," & keyExpression & ") " & aliasName & " "
        Return " LEFT JOIN tb_Shop " & aliasName & " ON " & aliasName & ".Shop_ID=" & shopExpression & " "
    End Function
    ''' <summary>
    ''' When the procedure is absent this does nothing, so callers continue unscoped. A blank actor
    ''' is sent as NULL.
    ''' </summary>
    Friend Sub ApplyShopCycleScope(db As SqlConnection, actor As String, Optional historyForHQ As Boolean = False)
        Using scmd As New SqlCommand("SELECT OBJECT_ID('dbo.sp_SC_Set_Scope','P')", db)
            If IsDBNull(scmd.ExecuteScalar()) Then Exit Sub
        End Using
        Using cmd As New SqlCommand("dbo.sp_SC_Set_Scope", db)
            cmd.CommandType = CommandType.StoredProcedure
            cmd.Parameters.Add("@Actor", SqlDbType.NVarChar, 100).Value = If(String.IsNullOrWhiteSpace(actor), DirectCast(DBNull.Value, Object), actor)
            ' historyForHQ True sends NULL. False sends a bit 0.
            cmd.Parameters.Add("@History", SqlDbType.Bit).Value = If(historyForHQ, DirectCast(DBNull.Value, Object), False)
            cmd.ExecuteNonQuery()
        End Using
    End Sub
    ''' <summary>
    ''' Opens its own connection, so the scope is applied with the actor resolved on that
    ''' connection, and the procedure's first result set is returned.
    ''' </summary>
    Friend Function CycleNumberMax(kind As String, shop As String) As DataTable
        Using db As New SqlConnection(ClaimConnectionText)
            db.Open()
            ApplyShopCycleScope(db, ResolveCycleActor(db), False)
            Using cmd As New SqlCommand("dbo.sp_SC_Number_Max", db)
                cmd.CommandType = CommandType.StoredProcedure
                cmd.Parameters.Add("@kind", SqlDbType.VarChar, 16).Value = kind
                cmd.Parameters.Add("@shop", SqlDbType.NVarChar, 50).Value = shop
                Dim t As New DataTable
                Using da As New SqlDataAdapter(cmd)
                    da.Fill(t)
                End Using
                Return t
            End Using
        End Using
    End Function
    Friend Function CycleNumberingReady() As Boolean
        Return Not ClaimQuery("SELECT OBJECT_ID('dbo.sp_SC_Number_Max','P') AS Ready").Rows(0).IsNull("Ready")
    End Function
    ''' <summary>
    ''' If the state function is missing, the answer is always False. For a shop whose state is
    ''' anything but "OPEN", the answer is True whatever the bill is.
    ''' </summary>
    Friend Function ShopNeedsHQCustomerService(shop As String, Optional saleBill As String = "") As Boolean
        If ClaimQuery("SELECT OBJECT_ID('dbo.fn_SC_Shop_State','FN') AS Ready").Rows(0).IsNull("Ready") Then Return False
        Dim state = ClaimQuery("SELECT dbo.fn_SC_Shop_State(@shop) AS State", "@shop", shop)
        If Convert.ToString(state.Rows(0)!State) <> "OPEN" Then Return True
        ' With a bill and numbering installed, the answer is True only when fn_SC_Record_Current
        ' returns 0. For example, 0 gives True and 1 gives False.
        If saleBill <> "" AndAlso CycleNumberingReady() Then Return Convert.ToInt32(ClaimQuery("SELECT dbo.fn_SC_Record_Current('SALE',@shop,@bill)", "@shop", shop, "@bill", saleBill).Rows(0)(0)) = 0
        Return False
    End Function
    ''' <summary>
    ''' True only when the closed-shop claim table exists and holds exactly one row for this claim
    ''' ID.
    ''' </summary>
    Friend Function ClaimUsesHQCustomerService(id As Long) As Boolean
        If ClaimQuery("SELECT OBJECT_ID('dbo.TB_Shop_Closed_Customer_Claim','U') AS Ready").Rows(0).IsNull("Ready") Then Return False
        Return ClaimQuery("SELECT Claim_ID FROM TB_Shop_Closed_Customer_Claim WHERE Claim_ID=@id", "@id", id).Rows.Count = 1
    End Function
    Friend Function CanUseShopClosePreview(actor As String) As Boolean
        Try
            Return ClaimQuery("SELECT Username FROM tb_User_Account WHERE Username=@actor AND Status=N'ทำงาน' AND Shop_ID=N'S01' AND Chk_9='1'", "@actor", actor).Rows.Count = 1
        Catch
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Returns nine named tables. The shop must be non-blank, and it is trimmed before being sent.
    ''' </summary>
    Friend Function ReadShopClosePreview(shop As String, actor As String) As DataSet
        If String.IsNullOrWhiteSpace(shop) Then Throw New InvalidOperationException("เลือกร้านก่อนตรวจสอบ")
        Using db As New SqlConnection(ClaimConnectionText)
            db.Open()
            ApplyShopCycleScope(db, actor, False)
            Using scmd As New SqlCommand("SELECT OBJECT_ID('dbo.sp_SC_Preview_Close','P')", db)
                ' Checked after scoping, so a missing procedure still leaves the scope applied on
                ' this short-lived connection.
                If IsDBNull(scmd.ExecuteScalar()) Then Throw New InvalidOperationException("ยังไม่ได้ติดตั้งระบบรอบร้าน กรุณาติดตั้ง migration 20261017_shop_cycles")
            End Using
            Using cmd As New SqlCommand("dbo.sp_SC_Preview_Close", db)
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandTimeout = 120
                cmd.Parameters.Add("@Shop_ID", SqlDbType.NVarChar, 50).Value = shop.Trim
                cmd.Parameters.Add("@Actor", SqlDbType.NVarChar, 100).Value = actor
                Dim ds As New DataSet
                Using da As New SqlDataAdapter(cmd) : da.Fill(ds) : End Using
                Dim names = {"Shop", "Summary", "Stock", "Serials", "Transfers", "Claims", "Finance", "Users", "Issues"}
                ' The procedure must return exactly nine result sets, and the first must hold one
                ' row. If only eight come back, this throws instead of naming the tables.
                If ds.Tables.Count <> names.Length OrElse ds.Tables(0).Rows.Count <> 1 Then Throw New InvalidOperationException("ข้อมูลตรวจสอบร้านไม่ครบ กรุณาลองใหม่")
                ' The tables are renamed by position, so callers can use names such as "Issues" or
                ' "Finance". The procedure's result-set order must match this array.
                For i = 0 To names.Length - 1 : ds.Tables(i).TableName = names(i) : Next
                Return ds
            End Using
        End Using
    End Function
    ''' <summary>
    ''' Any exception from loading or showing the dialog is reported through msg_confirm rather than
    ''' propagated. The Using block disposes the form after the modal dialog closes.
    ''' </summary>
    Friend Sub OpenShopClosePreview(shop As String, owner As Form)
        Try
            Using frm As New frm_Shop_Close
                frm.LoadPreview(shop, Frm_main.Lbl_Username.Text)
                frm.ShowDialog(owner)
            End Using
        Catch ex As Exception
            msg_confirm("เปิดตรวจสอบก่อนปิดร้านไม่สำเร็จ: " & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

    ''' <summary>
    ''' Turns an even-length hex string into bytes, two characters per byte. For example, "0A1B"
    ''' gives {10, 27}. Null, empty or odd-length input throws the reload message, and non-hex
    ''' characters make Convert.ToByte throw.
    ''' </summary>
    Private Function CycleHex(value As String) As Byte()
        If String.IsNullOrEmpty(value) OrElse value.Length Mod 2 <> 0 Then Throw New InvalidOperationException("กรุณาโหลดตรวจข้อมูลล่าสุด")
        Dim s = value
        Return Enumerable.Range(0, s.Length \ 2).Select(Function(i) Convert.ToByte(s.Substring(i * 2, 2), 16)).ToArray
    End Function
    ''' <summary>
    ''' CycleHex runs while the parameters are being built, before db.Open. A malformed version
    ''' therefore fails without connecting.
    ''' </summary>
    Friend Sub ExecuteShopCloseAction(shop As String, actor As String, action As String, version As String, reason As String, request As Guid, product As String, quantity As Decimal?)
        Using db As New SqlConnection(ClaimConnectionText), cmd As New SqlCommand("dbo.sp_SC_Close_Action", db)
            cmd.CommandType = CommandType.StoredProcedure : cmd.CommandTimeout = 120
            cmd.Parameters.Add("@shop", SqlDbType.NVarChar, 50).Value = shop
            cmd.Parameters.Add("@actor", SqlDbType.NVarChar, 100).Value = actor
            cmd.Parameters.Add("@action", SqlDbType.VarChar, 24).Value = action
            cmd.Parameters.Add("@version", SqlDbType.Binary, 8).Value = CycleHex(version)
            cmd.Parameters.Add("@reason", SqlDbType.NVarChar, 500).Value = reason
            cmd.Parameters.Add("@physical", SqlDbType.Bit).Value = True
            ' The confirmation value is always the shop ID itself.
            cmd.Parameters.Add("@confirmation", SqlDbType.NVarChar, 50).Value = shop
            cmd.Parameters.Add("@request", SqlDbType.UniqueIdentifier).Value = request
            ' A Nothing product is sent as NULL. An empty string is sent as is.
            cmd.Parameters.Add("@product", SqlDbType.NVarChar, 50).Value = If(product Is Nothing, DirectCast(DBNull.Value, Object), product)
            ' The decimal is declared as (28,6), so quantities keep up to six fractional digits.
            ' No value is sent as NULL.
            Dim q = cmd.Parameters.Add("@expected_quantity", SqlDbType.Decimal) : q.Precision = 28 : q.Scale = 6 : q.Value = If(quantity.HasValue, DirectCast(quantity.Value, Object), DirectCast(DBNull.Value, Object))
            ' The scope must be applied on this connection before the procedure runs, which is why
            ' the three calls share one line in this order.
            db.Open() : ApplyShopCycleScope(db, actor, False) : cmd.ExecuteNonQuery()
        End Using
    End Sub
    ''' <summary>
    ''' Only the date part of saleDate is sent. The fingerprint hex becomes varbinary of at most 32
    ''' bytes, and the review is always marked as confirmed.
    ''' </summary>
    Friend Sub ReviewShopCloseFinance(shop As String, actor As String, saleDate As Date, fingerprint As String, reason As String)
        Using db As New SqlConnection(ClaimConnectionText), cmd As New SqlCommand("dbo.sp_SC_Review_Finance", db)
            cmd.CommandType = CommandType.StoredProcedure : cmd.CommandTimeout = 120
            cmd.Parameters.Add("@shop", SqlDbType.NVarChar, 50).Value = shop
            cmd.Parameters.Add("@actor", SqlDbType.NVarChar, 100).Value = actor
            cmd.Parameters.Add("@date", SqlDbType.Date).Value = saleDate.Date
            cmd.Parameters.Add("@reason", SqlDbType.NVarChar, 500).Value = reason
            cmd.Parameters.Add("@confirmed", SqlDbType.Bit).Value = True
            cmd.Parameters.Add("@expected_fingerprint", SqlDbType.VarBinary, 32).Value = CycleHex(fingerprint)
            db.Open() : ApplyShopCycleScope(db, actor, False) : cmd.ExecuteNonQuery()
        End Using
    End Sub
    ''' <summary>
    ''' True only when the release table exists and row ID 1 has Allow_Reopen equal to 1.
    ''' </summary>
    Friend Function CanOpenNextCycle() As Boolean
        If ClaimQuery("SELECT OBJECT_ID('dbo.TB_Shop_Cycle_Release','U') AS Ready").Rows(0).IsNull("Ready") Then Return False
        Return Convert.ToInt32(ClaimQuery("SELECT CAST(Allow_Reopen AS INT) FROM TB_Shop_Cycle_Release WHERE ID=1").Rows(0)(0)) = 1
    End Function
    ''' <summary>
    ''' A cycle with no value is sent as NULL. The procedure must return exactly two result sets, or
    ''' the call throws.
    ''' </summary>
    Friend Function ReadCycleHistory(shop As String, actor As String, cycle As Long?, kind As String, search As String) As DataSet
        Using db As New SqlConnection(ClaimConnectionText), cmd As New SqlCommand("dbo.sp_SC_Read_History", db)
            db.Open() : ApplyShopCycleScope(db, actor, False) : cmd.CommandType = CommandType.StoredProcedure : cmd.CommandTimeout = 120
            cmd.Parameters.Add("@shop", SqlDbType.NVarChar, 50).Value = shop
            cmd.Parameters.Add("@actor", SqlDbType.NVarChar, 100).Value = actor
            cmd.Parameters.Add("@cycle", SqlDbType.BigInt).Value = If(cycle.HasValue, DirectCast(cycle.Value, Object), DirectCast(DBNull.Value, Object))
            cmd.Parameters.Add("@kind", SqlDbType.VarChar, 16).Value = kind
            cmd.Parameters.Add("@search", SqlDbType.NVarChar, 100).Value = search
            Dim ds As New DataSet
            Using da As New SqlDataAdapter(cmd) : da.Fill(ds) : End Using
            If ds.Tables.Count <> 2 Then Throw New InvalidOperationException("ข้อมูลประวัติรอบร้านไม่ครบ")
            Return ds
        End Using
    End Function
    ''' <summary>
    ''' Unlike the close action, this opens and scopes the connection before CycleHex runs. A bad
    ''' version therefore fails after connecting. All text fields are read from the form and
    ''' trimmed, and the request key comes from form.RequestKey.
    ''' </summary>
    Friend Sub ExecuteOpenNextCycle(shop As String, actor As String, version As String, form As frm_Shop_Cycle_Open)
        Using db As New SqlConnection(ClaimConnectionText), cmd As New SqlCommand("dbo.sp_SC_Open_Next", db)
            db.Open() : ApplyShopCycleScope(db, actor, False) : cmd.CommandType = CommandType.StoredProcedure : cmd.CommandTimeout = 120
            cmd.Parameters.Add("@shop", SqlDbType.NVarChar, 50).Value = shop
            cmd.Parameters.Add("@actor", SqlDbType.NVarChar, 100).Value = actor
            cmd.Parameters.Add("@version", SqlDbType.Binary, 8).Value = CycleHex(version)
            cmd.Parameters.Add("@request", SqlDbType.UniqueIdentifier).Value = form.RequestKey
            cmd.Parameters.Add("@name", SqlDbType.NVarChar, 200).Value = form.TxtShopName.Text.Trim
            cmd.Parameters.Add("@owner", SqlDbType.NVarChar, 200).Value = form.TxtOwner.Text.Trim
            cmd.Parameters.Add("@reason", SqlDbType.NVarChar, 500).Value = form.TxtReason.Text.Trim
            cmd.Parameters.Add("@confirmation", SqlDbType.NVarChar, 50).Value = form.TxtConfirmation.Text.Trim
            cmd.Parameters.Add("@physical", SqlDbType.Bit).Value = form.ChkPhysical.Checked
            cmd.Parameters.Add("@address", SqlDbType.NVarChar, 200).Value = form.TxtAddress.Text.Trim
            cmd.Parameters.Add("@address2", SqlDbType.NVarChar, 200).Value = form.TxtAddress2.Text.Trim
            cmd.Parameters.Add("@phone", SqlDbType.NVarChar, 200).Value = form.TxtPhone.Text.Trim
            cmd.Parameters.Add("@email", SqlDbType.NVarChar, 200).Value = form.TxtEmail.Text.Trim
            cmd.Parameters.Add("@tax", SqlDbType.NVarChar, 50).Value = form.TxtTax.Text.Trim
            cmd.ExecuteNonQuery()
        End Using
    End Sub
End Module
