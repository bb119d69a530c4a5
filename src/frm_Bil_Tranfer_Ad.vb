' Builds, edits and receives stock transfer bills that move goods from a source shop to a
' destination shop. Scans and picker selections are staged in two lists. ListView1 holds one
' summary row per product (index, id, name, quantity, unit, cost, total) and ListView2 holds one
' row per serial. On save, the button caption chooses NEW, EDIT or RECEIVE, and SaveTransferAtomic
' rebuilds the lines from both lists and checks them against product master and stock in one
' serializable transaction. It then writes the header, detail, serial statuses and, on receipt,
' the stock movement rows and balance cache. EDIT and RECEIVE also need the fingerprint taken in
' the Shown handler, so the bill fields must be filled before the form is shown.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Text.RegularExpressions
Imports DevExpress.XtraEditors

Public Class frm_Bil_Tranfer_Ad
    ''' <summary>
    ''' Set by btn_Save_Click for the length of a save, so that a second click while a save is
    ''' running returns at once.
    ''' </summary>
    Dim transferSaving As Boolean
    ''' <summary>
    ''' Fingerprint of the stored header and detail, taken by CaptureTransferSnapshot. It is reset
    ''' to Nothing on every Shown, and Nothing makes SaveTransferAtomic refuse EDIT and RECEIVE.
    ''' </summary>
    Dim transferSnapshot As String
    ''' <summary>
    ''' Source shop, destination shop and bill id as they were when the fingerprint was taken. A
    ''' save refuses to run if the text boxes no longer hold these values.
    ''' </summary>
    Dim snapshotSource As String
    Dim snapshotDestination As String
    Dim snapshotBill As String
    ''' <summary>
    ''' One transfer line with a per-unit cost. A serial line carries a real serial and quantity 1.
    ''' A general line carries "-" as its serial and the whole quantity.
    ''' </summary>
    Private Class TransferPiece
        Public Product As String
        Public Serial As String
        Public Quantity As Decimal
        Public Cost As Decimal
    End Class
    ''' <summary>
    ''' Adds serial rows to ListView2 and creates or updates the product's summary row, keeping the
    ''' summary quantity equal to the number of serial rows for that product. Every check runs
    ''' before either list is touched, and a failure during the update restores both lists. Problems
    ''' are raised as InvalidOperationException for the caller to show.
    ''' </summary>
    Friend Sub AddTransferSerialSelection(ByVal product As String, ByVal name As String, ByVal unit As String, ByVal cost As Decimal, ByVal serials As IEnumerable(Of String))
        product = product.Trim() : If product = "" OrElse cost < 0D Then Throw New InvalidOperationException("รหัสสินค้าหรือต้นทุนไม่ถูกต้อง")
        ' Collects every serial already staged, compared case-insensitively, so a new serial
        ' clashing with an old one is caught too. existingQty counts the staged rows of this
        ' product only.
        Dim existing As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase), existingQty As Integer = 0
        For Each row As ListViewItem In ListView2.Items
            Dim serial As String = row.SubItems(3).Text.Trim()
            ' A blank or repeated serial already in the list stops the add, because the quantity
            ' computed below would count it.
            If serial = "" OrElse Not existing.Add(serial) Then Throw New InvalidOperationException("รายการโอนเดิมมี Serial ว่างหรือซ้ำ")
            If String.Equals(row.SubItems(1).Text.Trim(), product, StringComparison.OrdinalIgnoreCase) Then existingQty += 1
        Next
        Dim pending As New List(Of ListViewItem)
        For Each item In serials
            Dim serial As String = item.Trim()
            If serial = "" OrElse Not existing.Add(serial) Then Throw New InvalidOperationException("Serial ว่าง ซ้ำ หรือมีในรายการโอนแล้ว: " & serial)
            ' Numbering continues from the staged rows: with 3 rows staged and 2 new serials, the
            ' new rows get 4 and 5.
            pending.Add(New ListViewItem({(ListView2.Items.Count + pending.Count + 1).ToString(), product, name, serial, cost.ToString("#,##0.00")}))
        Next
        If pending.Count = 0 Then Throw New InvalidOperationException("กรุณาเลือก Serial อย่างน้อยหนึ่งเลข")
        ' Summary rows are matched by product id ignoring case. Two or more matches are refused
        ' because it would be unclear which one to update.
        Dim summaries As ListViewItem() = ListView1.Items.Cast(Of ListViewItem)().Where(Function(item) String.Equals(item.SubItems(1).Text.Trim(), product, StringComparison.OrdinalIgnoreCase)).ToArray()
        If summaries.Length > 1 Then Throw New InvalidOperationException("สินค้ารหัสนี้มีหลายแถว กรุณาตรวจรายการโอน")
        Dim summary As ListViewItem = summaries.FirstOrDefault(), oldSummary As ListViewItem = Nothing
        ' When a summary row already exists, its shown cost (column 5) replaces the cost argument
        ' so the total keeps its earlier price. The clone is kept to restore the row's texts if
        ' the update fails.
        If summary IsNot Nothing Then oldSummary = CType(summary.Clone(), ListViewItem) : If Not Decimal.TryParse(summary.SubItems(5).Text, cost) OrElse cost < 0D Then Throw New InvalidOperationException("ต้นทุนในรายการโอนไม่ถูกต้อง")
        ListView1.BeginUpdate() : ListView2.BeginUpdate()
        Try
            ListView2.Items.AddRange(pending.ToArray())
            If summary Is Nothing Then summary = New ListViewItem({(ListView1.Items.Count + 1).ToString(), product, name, "0", unit, cost.ToString("#,##0.00"), "0"}) : ListView1.Items.Add(summary)
            ' The quantity is recomputed rather than incremented: with 2 serials staged and 1 new,
            ' it becomes 3.00, and the total becomes 3 × 150 = 450.00 for a cost of 150.
            summary.SubItems(3).Text = (existingQty + pending.Count).ToString("#,##0.00")
            summary.SubItems(6).Text = ((existingQty + pending.Count) * cost).ToString("#,##0.00")
            Calcultor_Total()
        Catch
            For Each row In pending
                If ReferenceEquals(row.ListView, ListView2) Then ListView2.Items.Remove(row)
            Next
            If oldSummary Is Nothing Then
                If summary IsNot Nothing AndAlso ReferenceEquals(summary.ListView, ListView1) Then ListView1.Items.Remove(summary)
            Else
                For i = 0 To oldSummary.SubItems.Count - 1
                    summary.SubItems(i).Text = oldSummary.SubItems(i).Text
                Next
            End If
            Throw
        Finally
            ListView1.EndUpdate() : ListView2.EndUpdate()
        End Try
    End Sub
    ''' <summary>
    ''' With a blank switch setting the shared Cn connection string is used. Otherwise the string is
    ''' built from the control server, database, user and password settings.
    ''' </summary>
    Private Function TransferConnectionText() As String
        If My.Settings.Swicht_ConnectionString_Control = "" Then Return Cn.ConnectionString
        Return New SqlConnectionStringBuilder With {.DataSource = My.Settings.ServerName_Cn_Control, .InitialCatalog = My.Settings.Databass_Cn_Control, .UserID = My.Settings.UserName_Cn_Control, .Password = My.Settings.Password_Cn_Control}.ConnectionString
    End Function
    ''' <summary>
    ''' Arguments come as name/value pairs: an even index holds the parameter name and the next
    ''' index holds its value, so the array must have an even length. Nothing becomes DBNull.
    ''' Commands time out after 120 seconds.
    ''' </summary>
    Private Function TransferCommand(ByVal db As SqlConnection, ByVal tx As SqlTransaction, ByVal text As String, ByVal ParamArray args() As Object) As SqlCommand
        Dim command As New SqlCommand(text, db, tx) With {.CommandTimeout = 120}
        For i = 0 To args.Length - 1 Step 2 : command.Parameters.AddWithValue(CStr(args(i)), If(args(i + 1), DBNull.Value)) : Next
        Return command
    End Function
    ''' <summary>
    ''' Runs the query into a new DataTable and disposes the command and adapter. The connection and
    ''' transaction stay open for the caller.
    ''' </summary>
    Private Function TransferTable(ByVal db As SqlConnection, ByVal tx As SqlTransaction, ByVal text As String, ByVal ParamArray args() As Object) As DataTable
        Using command = TransferCommand(db, tx, text, args)
            Using adapter As New SqlDataAdapter(command)
                Dim table As New DataTable()
                adapter.Fill(table)
                Return table
            End Using
        End Using
    End Function
    Private Sub TransferExec(ByVal db As SqlConnection, ByVal tx As SqlTransaction, ByVal text As String, ByVal ParamArray args() As Object)
        Using command = TransferCommand(db, tx, text, args)
            command.ExecuteNonQuery()
        End Using
    End Sub
    ''' <summary>
    ''' Serializes the bill's header row and its detail rows as XML text joined by '|'. Detail rows
    ''' are ordered by product, serial and cost, so equal contents give equal strings. A change to
    ''' any column of either table changes the result, which is how a save detects edits made after
    ''' the form was opened.
    ''' </summary>
    Private Function TransferFingerprint(ByVal db As SqlConnection, ByVal tx As SqlTransaction, ByVal source As String, ByVal bill As String) As String
        Dim table = TransferTable(db, tx, "SELECT CONVERT(NVARCHAR(MAX),(SELECT * FROM TB_Bil_Tranfer WHERE Bil_Shop_ID1=@shop AND Bil_ID=@bill FOR XML RAW,BINARY BASE64)) + N'|' + CONVERT(NVARCHAR(MAX),(SELECT * FROM TB_Bil_Tranfer_Sub WHERE BilS_Shop_ID1=@shop AND BilS_ID=@bill ORDER BY BilS_Prd_ID,BilS_SN,BilS_PriceC FOR XML RAW,BINARY BASE64)) AS Fingerprint", "@shop", source, "@bill", bill)
        Return Convert.ToString(table.Rows(0)("Fingerprint"))
    End Function
    ''' <summary>
    ''' Records the current keys and fingerprint on its own connection, outside any transaction. It
    ''' applies the same shop cycle scope call that SaveTransferAtomic makes, so both fingerprints
    ''' are read from connections prepared the same way.
    ''' </summary>
    Friend Sub CaptureTransferSnapshot()
        snapshotSource = Txt_Shop_ID1.Text.Trim() : snapshotDestination = Txt_Shop_ID2.Text.Trim() : snapshotBill = Txt_Bil_ID.Text.Trim()
        Using db As New SqlConnection(TransferConnectionText())
            db.Open() : M_Shop_Cycle.ApplyShopCycleScope(db, M_Shop_Cycle.ResolveCycleActor(db), False)
            transferSnapshot = TransferFingerprint(db, Nothing, snapshotSource, snapshotBill)
        End Using
    End Sub
    ''' <summary>
    ''' Only the edit and confirm-receipt captions take a snapshot. If the capture fails the save
    ''' button is disabled, so neither mode can run without a fingerprint to compare.
    ''' </summary>
    Private Sub TransferShown(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Shown
        btn_Save.Enabled = True : transferSnapshot = Nothing
        If btn_Save.Text <> "แก้ไขข้อมูล" AndAlso btn_Save.Text <> "ยืนยันรับสินค้า" Then Exit Sub
        Try
            CaptureTransferSnapshot()
        Catch ex As Exception
            btn_Save.Enabled = False : msg_confirm("ตรวจข้อมูลใบโอนก่อนเปิดแก้ไขไม่สำเร็จ กรุณาเปิดใบโอนใหม่: " & ex.Message, "แจ้งเตือน")
        End Try
    End Sub
    ''' <summary>
    ''' Turns the two lists into TransferPiece lines, checking each product against TB_Product
    ''' inside the save transaction. Cost is always taken from the master P_PriceC, not from the
    ''' list's cost column. A serial-type product yields one piece per serial row, a general product
    ''' yields one piece with serial "-", and any other type is refused.
    ''' </summary>
    Private Function TransferUiLines(ByVal db As SqlConnection, ByVal tx As SqlTransaction) As List(Of TransferPiece)
        If ListView1.Items.Count = 0 Then Throw New InvalidOperationException("กรุณาเพิ่มรายการสินค้า")
        Dim products As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase), serials As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase), result As New List(Of TransferPiece)
        For Each row As ListViewItem In ListView1.Items
            Dim product As String = row.SubItems(1).Text.Trim(), requested As Decimal
            ' Column 3 is parsed as the requested quantity, so "2.00" becomes 2. A blank or
            ' repeated product id, an unparsable value or a quantity of zero or less stops the
            ' save.
            If product = "" OrElse Not products.Add(product) OrElse Not Decimal.TryParse(row.SubItems(3).Text, requested) OrElse requested <= 0D Then Throw New InvalidOperationException("รหัสสินค้าซ้ำ หรือจำนวนโอนไม่ถูกต้อง: " & product)
            Dim meta = TransferTable(db, tx, "SELECT P_Type,P_PriceC FROM TB_Product WHERE P_ID=@p AND P_ON_OFF=N'เปิดใช้งาน'", "@p", product)
            If meta.Rows.Count <> 1 Then Throw New InvalidOperationException("สินค้าไม่พร้อมใช้งาน: " & product)
            ' rows holds the ListView2 serial rows for this product, matched ignoring case.
            Dim lineType = Convert.ToString(meta.Rows(0)("P_Type")), masterCost = CDec(meta.Rows(0)("P_PriceC")), rows = ListView2.Items.Cast(Of ListViewItem)().Where(Function(sn) String.Equals(sn.SubItems(1).Text.Trim(), product, StringComparison.OrdinalIgnoreCase)).ToArray()
            If lineType = "สต็อกซีเรียลนัมเบอร์" Then
                ' For a serial product the summary quantity must equal the number of its serial
                ' rows: 3.00 with only 2 serial rows is refused.
                If requested <> rows.Length Then Throw New InvalidOperationException("จำนวนโอนไม่ตรงกับรายการ Serial: " & product)
                For Each sn In rows
                    Dim serial As String = sn.SubItems(3).Text.Trim()
                    ' "-" is refused as a real serial because it marks general lines in
                    ' TransferPiece and in the detail table.
                    If serial = "" OrElse serial = "-" OrElse Not serials.Add(serial) Then Throw New InvalidOperationException("Serial ว่างหรือซ้ำในใบโอน: " & serial)
                    result.Add(New TransferPiece With {.Product = product, .Serial = serial, .Quantity = 1D, .Cost = masterCost})
                Next
            ElseIf lineType = "สต็อกทั่วไป" Then
                If rows.Length <> 0 Then Throw New InvalidOperationException("สินค้าทั่วไปต้องไม่มีรายการ Serial: " & product)
                result.Add(New TransferPiece With {.Product = product, .Serial = "-", .Quantity = requested, .Cost = masterCost})
            Else
                Throw New InvalidOperationException("โอนได้เฉพาะสินค้าที่เก็บสต็อก: " & product)
            End If
        Next
        ' serials only counts rows matched to a summary product. If ListView2 holds more rows than
        ' that, some serial belongs to a product that has no summary row.
        If serials.Count <> ListView2.Items.Count Then Throw New InvalidOperationException("มี Serial ที่ไม่มีรหัสสินค้าในตารางโอน")
        Return result
    End Function
    ''' <summary>
    ''' Reads stored detail rows into pieces under the same rules as the UI lines: the serial is not
    ''' blank, the quantity is positive, a serial line has quantity exactly 1, and each
    ''' product/serial pair appears once. ChrW(31) separates the two parts of the pair key. An empty
    ''' detail is refused.
    ''' </summary>
    Private Function StoredTransferLines(ByVal table As DataTable) As List(Of TransferPiece)
        Dim result As New List(Of TransferPiece), identity As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
        For Each row As DataRow In table.Rows
            Dim line As New TransferPiece With {.Product = Convert.ToString(row("BilS_Prd_ID")), .Serial = Convert.ToString(row("BilS_SN")), .Quantity = CDec(row("BilS_Qty")), .Cost = CDec(row("BilS_PriceC"))}
            If line.Serial = "" OrElse line.Quantity <= 0D OrElse (line.Serial <> "-" AndAlso line.Quantity <> 1D) OrElse Not identity.Add(line.Product & ChrW(31) & line.Serial) Then Throw New InvalidOperationException("รายละเอียดใบโอนเดิมไม่สมบูรณ์ กรุณาให้ผู้ดูแลตรวจสอบ")
            result.Add(line)
        Next
        If result.Count = 0 Then Throw New InvalidOperationException("ใบโอนเดิมไม่มีรายละเอียดสินค้า")
        Return result
    End Function
    Private Sub MatchTransferLines(ByVal current As List(Of TransferPiece), ByVal stored As List(Of TransferPiece))
        ' Requires equal counts, and every current line must have a stored line with the same
        ' product, serial and quantity; cost is not compared. Strings are compared here with plain
        ' case-sensitive equality, unlike the case-insensitive sets used elsewhere.
        If current.Count <> stored.Count OrElse current.Any(Function(line) Not stored.Any(Function(old) old.Product = line.Product AndAlso old.Serial = line.Serial AndAlso old.Quantity = line.Quantity)) Then Throw New InvalidOperationException("รายการรับสินค้าไม่ตรงกับใบโอน กรุณาเปิดเอกสารใหม่ ห้ามเปลี่ยนจำนวนหรือ Serial ขณะรับโอน")
    End Sub
    ''' <summary>
    ''' Checks that each line can still leave the source shop. oldLines lets serials already on this
    ''' bill be in their transit statuses instead of the received status.
    ''' </summary>
    Private Sub AssertTransferStock(ByVal db As SqlConnection, ByVal tx As SqlTransaction, ByVal lines As List(Of TransferPiece), ByVal source As String, ByVal bill As String, ByVal oldLines As List(Of TransferPiece))
        Dim oldSerials = New HashSet(Of String)(oldLines.Where(Function(line) line.Serial <> "-").Select(Function(line) line.Serial), StringComparer.OrdinalIgnoreCase)
        For Each line In lines
            If line.Serial <> "-" Then
                ' UPDLOCK and HOLDLOCK keep the serial row locked until commit, so another save
                ' cannot move it between this check and the later update.
                Dim table = TransferTable(db, tx, "SELECT * FROM TB_Product_SN WITH(UPDLOCK,HOLDLOCK) WHERE PSN_SN=@sn", "@sn", line.Serial)
                If table.Rows.Count <> 1 Then Throw New InvalidOperationException("Serial หายหรือซ้ำ: " & line.Serial)
                Dim row = table.Rows(0), status = Convert.ToString(row("PSN_Status"))
                ' The serial must belong to the line's product and sit at the source shop. The
                ' received status is always accepted. The two transfer statuses are accepted only
                ' for serials already on this bill.
                If Convert.ToString(row("PSN_P_ID")) <> line.Product OrElse Convert.ToString(row("PSN_Shop_ID")) <> source OrElse (status <> "รับเข้า" AndAlso (Not oldSerials.Contains(line.Serial) OrElse (status <> "ระหว่างโอน" AndAlso status <> "โอนสินค้า"))) Then Throw New InvalidOperationException("Serial ไม่พร้อมโอนหรือไม่ได้อยู่ต้นทาง: " & line.Serial)
                ' The ledger balance (in minus out) for this serial at the source must be exactly
                ' one unit.
                Dim stockTable = TransferTable(db, tx, "SELECT COALESCE(SUM(COALESCE(BilS_Qty_in,0)-COALESCE(BilS_Qty_Out,0)),0) AS Qty FROM TB_BilS_in_Out WHERE BilS_Shop_ID=@shop AND BilS_Prd_ID=@p AND BilS_SN=@sn", "@shop", source, "@p", line.Product, "@sn", line.Serial) : If CDec(stockTable.Rows(0)("Qty")) <> 1D Then Throw New InvalidOperationException("ยอดสต็อกของ Serial ไม่ตรงกับหนึ่งชิ้น: " & line.Serial)
                Dim warrantyFilter = If(WarrantyFeaturesEnabled(db.Database), " + (SELECT COUNT(*) FROM TB_Bil_Claim_head_sub WHERE BilS_SN=@sn AND BilS_Status IN(N'ส่งเคลม',N'รับเคลม',N'เคลมลูกค้า'))", "")
                ' Counts other pending transfer bills holding this serial, excluding this bill
                ' itself. When warranty features are on it also counts claim rows in the listed
                ' statuses. Any non-zero count refuses the line.
                Dim otherTable = TransferTable(db, tx, "SELECT (SELECT COUNT(*) FROM TB_Bil_Tranfer h JOIN TB_Bil_Tranfer_Sub d ON d.BilS_ID=h.Bil_ID AND d.BilS_Shop_ID1=h.Bil_Shop_ID1 WHERE h.Bil_Status=N'โอนสินค้า' AND d.BilS_SN=@sn AND NOT(h.Bil_ID=@bill AND h.Bil_Shop_ID1=@shop))" & warrantyFilter & " AS Qty", "@sn", line.Serial, "@bill", bill, "@shop", source) : If CInt(otherTable.Rows(0)("Qty")) <> 0 Then Throw New InvalidOperationException("Serial ติดใบโอนอื่นหรือใบเคลม: " & line.Serial)
            Else
                Dim doneFilter = If(WarrantyFeaturesEnabled(db.Database), " - (SELECT COALESCE(SUM(BilS_Qty),0) FROM TB_Bil_Claim_head_sub WHERE BilS_Shop_ID=@shop AND BilS_Prd_ID=@p AND BilS_Status=N'ส่งเคลม')", "")
                ' Available general stock is the ledger balance minus quantities on other pending
                ' transfers from this shop, minus quantities sent to claim when warranty features
                ' are on. With a ledger of 10, 3 pending elsewhere and 2 in claims, 5 remain, so a
                ' request for 6 is refused. This bill is excluded so an edit does not count its
                ' own quantity.
                Dim stockTable = TransferTable(db, tx, "SELECT (SELECT COALESCE(SUM(COALESCE(BilS_Qty_in,0)-COALESCE(BilS_Qty_Out,0)),0) FROM TB_BilS_in_Out WHERE BilS_Shop_ID=@shop AND BilS_Prd_ID=@p) - (SELECT COALESCE(SUM(d.BilS_Qty),0) FROM TB_Bil_Tranfer h JOIN TB_Bil_Tranfer_Sub d ON d.BilS_ID=h.Bil_ID AND d.BilS_Shop_ID1=h.Bil_Shop_ID1 WHERE h.Bil_Shop_ID1=@shop AND h.Bil_Status=N'โอนสินค้า' AND d.BilS_Prd_ID=@p AND h.Bil_ID<>@bill)" & doneFilter & " AS Qty", "@shop", source, "@p", line.Product, "@bill", bill) : If CDec(stockTable.Rows(0)("Qty")) < line.Quantity Then Throw New InvalidOperationException("สต็อกทั่วไปไม่พอหลังหักใบโอนและเคลมอื่น: " & line.Product)
            End If
        Next
    End Sub
    ''' <summary>
    ''' For a bill already received, the ledger must hold exactly two rows per line for this bill
    ''' id. Each line needs one row that moves its quantity out at the source and one that moves it
    ''' in at the destination, and each must match exactly once. For example, 3 lines need 6 rows.
    ''' </summary>
    Private Sub VerifyReceivedTransfer(ByVal db As SqlConnection, ByVal tx As SqlTransaction, ByVal lines As List(Of TransferPiece), ByVal source As String, ByVal destination As String, ByVal bill As String)
        Dim stockTable = TransferTable(db, tx, "SELECT * FROM TB_BilS_in_Out WHERE BilS_ID=@bill", "@bill", bill)
        If stockTable.Rows.Count <> lines.Count * 2 Then Throw New InvalidOperationException("ใบโอนระบุว่ารับแล้ว แต่รายการสต็อกไม่ครบหรือซ้ำ กรุณาตรวจสอบ ห้ามรับซ้ำอัตโนมัติ")
        For Each line In lines
            For Each shop In {source, destination}
                If stockTable.Rows.Cast(Of DataRow)().Where(Function(row) Convert.ToString(row("BilS_Shop_ID")) = shop AndAlso Convert.ToString(row("BilS_Prd_ID")) = line.Product AndAlso Convert.ToString(row("BilS_SN")) = line.Serial AndAlso CDec(row("BilS_Qty_in")) = If(shop = destination, line.Quantity, 0D) AndAlso CDec(row("BilS_Qty_Out")) = If(shop = source, line.Quantity, 0D)).Count <> 1 Then Throw New InvalidOperationException("รายการรับโอนเดิมไม่ตรงกับรายละเอียดใบโอน กรุณาตรวจสอบ")
            Next
        Next
    End Sub
    ''' <summary>
    ''' Recomputes in, out and balance totals from the ledger for every shop and distinct product
    ''' pair. It then updates or inserts the row in TB_Stock_Balance_Current, only when that table
    ''' exists. Two products give four statements.
    ''' </summary>
    Private Sub RefreshTransferCache(ByVal db As SqlConnection, ByVal tx As SqlTransaction, ByVal source As String, ByVal destination As String, ByVal lines As List(Of TransferPiece))
        For Each shop In {source, destination}
            For Each productId In lines.Select(Function(line) line.Product).Distinct()
                TransferExec(db, tx, "IF OBJECT_ID('dbo.TB_Stock_Balance_Current','U') IS NOT NULL BEGIN DECLARE @qi FLOAT,@qo FLOAT; SELECT @qi=COALESCE(SUM(COALESCE(BilS_Qty_in,0)),0),@qo=COALESCE(SUM(COALESCE(BilS_Qty_Out,0)),0) FROM TB_BilS_in_Out WHERE BilS_Shop_ID=@shop AND BilS_Prd_ID=@p; IF EXISTS(SELECT 1 FROM TB_Stock_Balance_Current WHERE Shop_ID=@shop AND P_ID=@p) UPDATE TB_Stock_Balance_Current SET T_Qty_in=@qi,T_Qty_Out=@qo,T_Qty_Balacn=@qi-@qo,UpdatedAt=GETDATE() WHERE Shop_ID=@shop AND P_ID=@p; ELSE INSERT TB_Stock_Balance_Current(Shop_ID,P_ID,T_Qty_in,T_Qty_Out,T_Qty_Balacn,UpdatedAt) VALUES(@shop,@p,@qi,@qo,@qi-@qo,GETDATE()); END", "@shop", shop, "@p", productId)
            Next
        Next
    End Sub
    ''' <summary>
    ''' Returns "SAVED" or "ALREADY_RECEIVED". Any failure rolls the transaction back and rethrows,
    ''' so nothing is partly written.
    ''' </summary>
    Friend Function SaveTransferAtomic(ByVal mode As String) As String
        If mode <> "NEW" AndAlso mode <> "EDIT" AndAlso mode <> "RECEIVE" Then Throw New InvalidOperationException("โหมดบันทึกไม่ถูกต้อง")
        Dim source As String = Txt_Shop_ID1.Text.Trim(), destination As String = Txt_Shop_ID2.Text.Trim(), bill As String = Txt_Bil_ID.Text.Trim()
        If source = "" OrElse destination = "" OrElse source = destination OrElse bill = "" Then Throw New InvalidOperationException("ระบุต้นทาง ปลายทาง และเลขใบโอนให้ครบ ต้นทางต้องต่างจากปลายทาง")
        ' EDIT and RECEIVE need a snapshot, and the shops and bill id must still equal the values
        ' captured with it.
        If mode <> "NEW" AndAlso (transferSnapshot Is Nothing OrElse source <> snapshotSource OrElse destination <> snapshotDestination OrElse bill <> snapshotBill) Then Throw New InvalidOperationException("กรุณาเปิดใบโอนใหม่ก่อนแก้ไขหรือรับสินค้า ห้ามเปลี่ยนต้นทาง ปลายทาง หรือเลขบิล")
        Using db As New SqlConnection(TransferConnectionText())
            db.Open() : M_Shop_Cycle.ApplyShopCycleScope(db, M_Shop_Cycle.ResolveCycleActor(db), False)
            Using tx = db.BeginTransaction(IsolationLevel.Serializable)
                Try
                    ' Takes two exclusive application locks owned by the transaction, so saves
                    ' that take them run one at a time until commit or rollback. Each waits up to
                    ' 10 seconds and then throws error 51004 with a retry message.
                    TransferExec(db, tx, "DECLARE @r INT; EXEC @r=sp_getapplock @Resource=N'ralsania.serial.units',@LockMode='Exclusive',@LockOwner='Transaction',@LockTimeout=10000; IF @r<0 THROW 51004,N'มีรายการ Serial กำลังบันทึก กรุณาลองใหม่',1; EXEC @r=sp_getapplock @Resource=N'ralsania.serial.posting',@LockMode='Exclusive',@LockOwner='Transaction',@LockTimeout=10000; IF @r<0 THROW 51004,N'มีรายการสต็อกกำลังบันทึก กรุณาลองใหม่',1;")
                    Dim header = TransferTable(db, tx, "SELECT * FROM TB_Bil_Tranfer WITH(UPDLOCK,HOLDLOCK) WHERE Bil_Shop_ID1=@shop AND Bil_ID=@bill", "@shop", source, "@bill", bill)
                    ' NEW needs the bill id to be unused. EDIT and RECEIVE need exactly one
                    ' existing header, locked until commit.
                    If (mode = "NEW" AndAlso header.Rows.Count <> 0) OrElse (mode <> "NEW" AndAlso header.Rows.Count <> 1) Then Throw New InvalidOperationException("เลขใบโอนถูกใช้แล้ว หรือไม่พบใบโอน กรุณาเปิดข้อมูลใหม่")
                    ' True only when warranty features are on, the claim-transfer table exists and
                    ' it references this bill. Such bills can only be received on this form.
                    Dim warrantyLinked As Boolean = CBool(WarrantyFeaturesEnabled(db.Database) AndAlso TransferTable(db, tx, "IF OBJECT_ID('dbo.TB_AW_Claim_Transfer','U') IS NULL SELECT 0 AS Qty ELSE SELECT COUNT(*) AS Qty FROM TB_AW_Claim_Transfer WHERE Source_Shop_ID=@shop AND Transfer_Bill=@bill", "@shop", source, "@bill", bill).Rows(0)("Qty") > 0)
                    If warrantyLinked AndAlso mode <> "RECEIVE" Then Throw New InvalidOperationException("ใบโอนชิ้นทดแทนผูกกับงานเคลม ไม่สามารถแก้ไขรายการผ่านหน้าบิลโอนได้")
                    If mode = "EDIT" Then M_Serial_Document_Guard.AssertSerialDocumentEditable("TRF", source, bill, db, tx)
                    ' Lines are built from the lists in every mode. oldLines stays empty for NEW.
                    Dim lines = TransferUiLines(db, tx), oldLines As New List(Of TransferPiece)
                    If mode <> "NEW" Then
                        If Convert.ToString(header.Rows(0)("Bil_Shop_ID2")) <> destination Then Throw New InvalidOperationException("ปลายทางไม่ตรงกับใบโอนเดิม")
                        oldLines = StoredTransferLines(TransferTable(db, tx, "SELECT * FROM TB_Bil_Tranfer_Sub WITH(UPDLOCK,HOLDLOCK) WHERE BilS_Shop_ID1=@shop AND BilS_ID=@bill", "@shop", source, "@bill", bill))
                        Dim oldStatus = Convert.ToString(header.Rows(0)("Bil_Status"))
                        If mode = "RECEIVE" Then
                            ' Receipt may not change any line. After the match, the stored lines
                            ' with their stored costs are posted instead of the master costs.
                            MatchTransferLines(lines, oldLines) : lines = oldLines
                            If warrantyLinked Then
                                ' A warranty-linked receipt is handed to the stored procedure and
                                ' committed. Its Already_Saved flag picks the return value. The
                                ' fingerprint is skipped when the bill is already received.
                                If oldStatus <> "รับสินค้า" AndAlso TransferFingerprint(db, tx, source, bill) <> transferSnapshot Then Throw New InvalidOperationException("ใบโอนถูกเปลี่ยนหลังเปิดหน้าจอ กรุณาเปิดใหม่")
                                Dim result = TransferTable(db, tx, "EXEC dbo.sp_AW_Claim_Receive_Transfer @shop,@bill,@actor,@date", "@shop", source, "@bill", bill, "@actor", Frm_main.Lbl_Username.Text, "@date", DateTimePicker2_RCV.Value.Date)
                                tx.Commit() : Return If(Convert.ToBoolean(result.Rows(0)("Already_Saved")), "ALREADY_RECEIVED", "SAVED")
                            ElseIf oldStatus = "รับสินค้า" Then
                                ' A repeat receipt of a normal bill only verifies the existing
                                ' ledger rows and commits without writing anything.
                                VerifyReceivedTransfer(db, tx, lines, source, destination, bill) : tx.Commit() : Return "ALREADY_RECEIVED"
                            End If
                        End If
                        ' From here on only bills still in the pending transfer status may be
                        ' edited or received.
                        If oldStatus <> "โอนสินค้า" Then Throw New InvalidOperationException("แก้ไขหรือรับได้เฉพาะใบโอนที่ยังรอรับสินค้า")
                        If TransferFingerprint(db, tx, source, bill) <> transferSnapshot Then Throw New InvalidOperationException("ใบโอนถูกเปลี่ยนหลังเปิดหน้าจอ กรุณาเปิดใหม่ก่อนทำรายการ")
                    End If
                    ' A pending bill must have no ledger rows under its id. Any found are reported
                    ' rather than deleted or posted again.
                    If TransferTable(db, tx, "SELECT BilS_ID FROM TB_BilS_in_Out WHERE BilS_ID=@bill", "@bill", bill).Rows.Count <> 0 Then Throw New InvalidOperationException("ใบโอนที่ยังไม่รับมีรายการตัดหรือรับสต็อกอยู่แล้ว กรุณาตรวจสอบก่อน ไม่ลบหรือรับซ้ำอัตโนมัติ")
                    ' Stored lines are checked first, so an edit or receipt also fails if the
                    ' bill's current content is no longer valid. The new lines are then checked
                    ' with the same oldLines allowance.
                    If oldLines.Count > 0 Then AssertTransferStock(db, tx, oldLines, source, bill, oldLines)
                    AssertTransferStock(db, tx, lines, source, bill, oldLines)
                    ' Lines (2 × 50) and (1 × 300) give a total quantity of 3 and a total cost of
                    ' 400.
                    Dim requestedQty As Decimal = lines.Sum(Function(line) line.Quantity), requestedCost As Decimal = lines.Sum(Function(line) line.Quantity * line.Cost)
                    If mode = "NEW" Then
                        ' RowsID comes from genarate_ID_Auto. If another save has already used it,
                        ' the user must generate a new bill number.
                        If TransferTable(db, tx, "SELECT RowsID FROM TB_Bil_Tranfer WITH(UPDLOCK,HOLDLOCK) WHERE RowsID=@row", "@row", RowsID).Rows.Count <> 0 Then Throw New InvalidOperationException("เลขเอกสารถูกใช้แล้ว กรุณากดสร้างเลขใบโอนใหม่")
                        ' Creates the header in the pending transfer status. Bil_DateRCV gets
                        ' today's date here and is overwritten on receipt.
                        TransferExec(db, tx, "INSERT TB_Bil_Tranfer(RowsID,Bil_Shop_ID1,Bil_Shop_ID2,Bil_Date,Bil_ID,Bil_EM1,Bil_EM2,Bil_EM3,Bil_Remark,Bil_Status,Bil_T_Qty,Bil_DateRCV,Bil_T_PriceC) VALUES(@row,@shop,@dest,@date,@bill,@em1,@em2,@em3,@remark,N'โอนสินค้า',@qty,@rcv,@cost)", "@row", RowsID, "@shop", source, "@dest", destination, "@date", DateTimePicker1.Value.Date, "@bill", bill, "@em1", Txt_EM_1.Text, "@em2", Txt_EM_2.Text, "@em3", Txt_EM_3.Text, "@remark", Txt_Remark.Text, "@qty", requestedQty, "@rcv", Date.Today, "@cost", requestedCost)
                    ElseIf mode = "EDIT" Then
                        ' Updates the date, employees, remark and totals only. Shops, bill id and
                        ' status stay unchanged.
                        TransferExec(db, tx, "UPDATE TB_Bil_Tranfer SET Bil_Date=@date,Bil_EM1=@em1,Bil_EM2=@em2,Bil_EM3=@em3,Bil_Remark=@remark,Bil_T_Qty=@qty,Bil_T_PriceC=@cost WHERE Bil_Shop_ID1=@shop AND Bil_ID=@bill", "@shop", source, "@bill", bill, "@date", DateTimePicker1.Value.Date, "@em1", Txt_EM_1.Text, "@em2", Txt_EM_2.Text, "@em3", Txt_EM_3.Text, "@remark", Txt_Remark.Text, "@qty", requestedQty, "@cost", requestedCost)
                    End If
                    If mode = "RECEIVE" Then
                        For Each line In lines
                            For Each shop In {source, destination}
                                ' Each line posts a pair of ledger rows: quantity out at the
                                ' source and the same quantity in at the destination. This is the
                                ' shape VerifyReceivedTransfer later checks.
                                TransferExec(db, tx, "INSERT TB_BilS_in_Out(BilS_Shop_ID,BilS_ID,BilS_Prd_ID,BilS_SN,BilS_PriceC,BilS_Qty_in,BilS_Qty_Out) VALUES(@shop,@bill,@p,@sn,@cost,@qin,@qout)", "@shop", shop, "@bill", bill, "@p", line.Product, "@sn", line.Serial, "@cost", line.Cost, "@qin", If(shop = destination, line.Quantity, 0D), "@qout", If(shop = source, line.Quantity, 0D))
                            Next
                            ' Moves the serial to the destination in the received status. Unless
                            ' exactly one row changes, the throw rolls back the whole receipt.
                            If line.Serial <> "-" Then TransferExec(db, tx, "UPDATE TB_Product_SN SET PSN_Shop_ID=@dest,PSN_Status=N'รับเข้า' WHERE PSN_SN=@sn AND PSN_P_ID=@p AND PSN_Shop_ID=@shop AND PSN_Status IN(N'ระหว่างโอน',N'โอนสินค้า'); IF @@ROWCOUNT<>1 THROW 51004,N'Serial เปลี่ยนก่อนรับโอน',1;", "@dest", destination, "@sn", line.Serial, "@p", line.Product, "@shop", source)
                        Next
                        ' Marks the header received with the receipt date and receiving employee,
                        ' then refreshes the balance cache for both shops.
                        TransferExec(db, tx, "UPDATE TB_Bil_Tranfer SET Bil_Status=N'รับสินค้า',Bil_DateRCV=@date,Bil_EM3=@em3 WHERE Bil_Shop_ID1=@shop AND Bil_ID=@bill", "@date", DateTimePicker2_RCV.Value.Date, "@em3", Txt_EM_3.Text, "@shop", source, "@bill", bill)
                        RefreshTransferCache(db, tx, source, destination, lines)
                    Else
                        ' Serials removed from the bill during an edit return to the received
                        ' status at the source.
                        For Each line In oldLines.Where(Function(old) old.Serial <> "-" AndAlso Not lines.Any(Function(current) current.Serial = old.Serial))
                            TransferExec(db, tx, "UPDATE TB_Product_SN SET PSN_Status=N'รับเข้า' WHERE PSN_Shop_ID=@shop AND PSN_P_ID=@p AND PSN_SN=@sn AND PSN_Status IN(N'ระหว่างโอน',N'โอนสินค้า'); IF @@ROWCOUNT<>1 THROW 51004,N'คืนสถานะ Serial ที่นำออกจากใบโอนไม่สำเร็จ',1;", "@shop", source, "@p", line.Product, "@sn", line.Serial)
                        Next
                        ' The detail is rewritten in full: the old rows are deleted and the
                        ' current lines inserted.
                        TransferExec(db, tx, "DELETE TB_Bil_Tranfer_Sub WHERE BilS_Shop_ID1=@shop AND BilS_ID=@bill", "@shop", source, "@bill", bill)
                        For Each line In lines
                            TransferExec(db, tx, "INSERT TB_Bil_Tranfer_Sub(BilS_Shop_ID1,BilS_ID,BilS_Prd_ID,BilS_SN,BilS_Qty,BilS_PriceC) VALUES(@shop,@bill,@p,@sn,@qty,@cost)", "@shop", source, "@bill", bill, "@p", line.Product, "@sn", line.Serial, "@qty", line.Quantity, "@cost", line.Cost)
                            ' Puts each serial of the bill in transit. Newly added serials come
                            ' from the received status; those already on the bill may already be
                            ' in a transfer status.
                            If line.Serial <> "-" Then TransferExec(db, tx, "UPDATE TB_Product_SN SET PSN_Status=N'ระหว่างโอน' WHERE PSN_Shop_ID=@shop AND PSN_P_ID=@p AND PSN_SN=@sn AND PSN_Status IN(N'รับเข้า',N'ระหว่างโอน',N'โอนสินค้า'); IF @@ROWCOUNT<>1 THROW 51004,N'พัก Serial สำหรับโอนไม่สำเร็จ',1;", "@shop", source, "@p", line.Product, "@sn", line.Serial)
                        Next
                    End If
                    tx.Commit() : Return "SAVED"
                Catch
                    ' An error during rollback is ignored so that the original exception is the
                    ' one rethrown.
                    Try
                        tx.Rollback()
                    Catch
                    End Try
                    Throw
                End Try
            End Using
        End Using
    End Function
    ''' <summary>
    ''' Reads the current user's permission flags. Chk_11 "1" enables employee fields 1 and 3.
    ''' Chk_15 "1" shows the cost and total columns; any other value sets their width to 0.
    ''' </summary>
    Private Sub frm_Bil_Tranfer_Ad_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        Sql = "select * from tb_User_Account where Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "'"
        Dim TB_Permission As DataTable = cmd_excuteTeDataTable()
        Chk_11 = TB_Permission.Rows(0)("Chk_11").ToString
        Chk_15 = TB_Permission.Rows(0)("Chk_15").ToString

        If Chk_11 = "1" Then
            Txt_EM_1.Enabled = True
            Txt_EM_3.Enabled = True
        Else
            Txt_EM_1.Enabled = False
            Txt_EM_3.Enabled = False
        End If

        If Chk_15 = "1" Then
            ListView1.Columns(5).Width = 100
            ListView1.Columns(6).Width = 120
        Else
            ListView1.Columns(5).Width = 0
            ListView1.Columns(6).Width = 0
        End If
    End Sub

    ''' <summary>
    ''' Changing the source shop regenerates the bill number.
    ''' </summary>
    Private Sub Txt_Shop_ID_EditValueChanged(sender As Object, e As EventArgs) Handles Txt_Shop_ID1.EditValueChanged
        genarate_ID_Auto()
    End Sub

    Private Sub Txt_Bil_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_Bil_ID.ButtonClick
        genarate_ID_Auto()
    End Sub
    ''' <summary>
    ''' Prefers per-shop cycle numbering: the next number is the cycle maximum plus 1, or 1 when
    ''' none exists. The bill id is the shop id, "-TF" and seven digits, so a maximum of 41 gives
    ''' "S01-TF0000042". Errors are shown and the method returns.
    ''' </summary>
    Friend Sub genarate_ID_Auto()
        Try
            If Txt_Shop_ID1.Text <> "" AndAlso M_Shop_Cycle.CycleNumberingReady() Then
                Dim Last = M_Shop_Cycle.CycleNumberMax("TRF", Txt_Shop_ID1.Text)
                RowsID = If(Last.Rows(0).IsNull("MaxID"), 1, Convert.ToInt32(Last.Rows(0)("MaxID")) + 1)
                Txt_Bil_ID.Text = Txt_Shop_ID1.Text & "-TF" & Convert.ToInt32(RowsID).ToString("0000000")
                Exit Sub
            End If
        Catch ex As Exception
            msg_error("สร้างเลขเอกสารไม่สำเร็จ: " & ex.Message, "ผิดพลาด")
            Exit Sub
        End Try
        ' Used when cycle numbering is not ready. The maximum RowsID is taken over the whole
        ' table, across all shops.
        If Txt_Shop_ID1.Text <> "" Then
            Try
                Sql = "select count(RowsID) from TB_Bil_Tranfer"

                If cmd_excuteScalar() > 0 Then
                    Sql = "select Max(RowsID)as MaxID,getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd from TB_Bil_Tranfer"

                    Dim TB_Orders_Generate_Auto As DataTable = cmd_excuteTeDataTable()
                    ' Only MaxID is used from this query. The next RowsID is that value plus 1.
                    RowsID = TB_Orders_Generate_Auto.Rows(0).Item("Maxid") + 1
                    Txt_Bil_ID.Text = Txt_Shop_ID1.Text & "-TF" & RowsID.ToString.PadLeft(7, "0")

                Else

                    ' With an empty table, numbering starts at 1.
                    RowsID = 1

                    Sql = "select getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd"

                    Dim TB_Orders_Generate_Auto As DataTable = cmd_excuteTeDataTable()

                    Txt_Bil_ID.Text = Txt_Shop_ID1.Text & "-TF0000001"

                End If
            Catch ex As Exception
                msg_error(" รันหมายเลขผิดพลาด !" & ex.Message, "ผิดพลาด")
                Exit Sub
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Opens the product selection dialog for the source shop and its name.
    ''' </summary>
    Private Sub Btn_Ad_Prd_Click(sender As Object, e As EventArgs) Handles Btn_Ad_Prd.Click

        With frm_Product_Select
            .Text = "เปิดบิลโอนสินค้า"

            .shop_id = Txt_Shop_ID1.Text
            .Lbl_Shop_Name.Text = Txt_Shop_Name1.Text

            .ShowDialog()

        End With


    End Sub

    ''' <summary>
    ''' Resets the form and clears the selection dialog's grid, so the next opening starts empty.
    ''' </summary>
    Private Sub frm_Bil_Recive_Ad_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Clear_TextBox()

        Txt_Shop_ID1.Enabled = True
        Txt_Shop_ID2.Enabled = True

        frm_Product_Select.DataGridView1.Rows.Clear()

    End Sub
    ''' <summary>
    ''' Returns the form to the new-bill state. Resetting the caption makes the next save run in NEW
    ''' mode.
    ''' </summary>
    Private Sub Clear_TextBox()
        btn_Save.Enabled = True
        Txt_Shop_ID1.Text = ""
        Txt_Shop_Name1.Text = ""
        DateTimePicker1.Value = Today()

        Txt_Bil_ID.Text = ""

        Txt_Shop_ID2.Text = ""
        Txt_Shop_Name2.Text = ""

        Txt_EM_1.Text = ""
        Txt_EM_2.Text = ""
        Txt_EM_3.Text = ""

        Txt_Remark.Text = ""

        ListView1.Items.Clear()
        ListView2.Items.Clear()
        Calcultor_Total()

        btn_Save.Text = "บันทึกข้อมูล"
        btn_Save.ForeColor = System.Drawing.Color.Blue
        Btn_Ad_Prd.Enabled = True
    End Sub
    ''' <summary>
    ''' RowsID holds the next document number from genarate_ID_Auto and is written as the header
    ''' RowsID in NEW mode.
    ''' </summary>
    Dim RowsID As Integer = 0, TotalQTY As Double, TotalPrice As Double
    Dim Chk_11, Chk_15 As String
    ''' <summary>
    ''' Totals quantity from column 3 and cost from column 6 of ListView1. It then shades rows in
    ''' alternating pairs; with an odd row count, the last row keeps its color. The column widths
    ''' follow Chk_15 again.
    ''' </summary>
    Friend Sub Calcultor_Total()

        TotalQTY = Sum_Column_Currency(ListView1, 3)
        TotalPrice = Sum_Column_Currency(ListView1, 6)

        Txt_Total_Qty.Text = TotalQTY.ToString("#,##0.00")
        Txt_Total_Price.Text = TotalPrice.ToString("#,##0.00")

        For i = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items(i).BackColor = Color.White
            ListView1.Items(i + 1).BackColor = Color.LightYellow
        Next

        For i = 0 To ListView2.Items.Count - 2 Step 2
            ListView2.Items(i).BackColor = Color.White
            ListView2.Items(i + 1).BackColor = Color.LightYellow
        Next

        For i As Integer = 0 To (ListView1.Items.Count) - 1

            If Chk_15 = "1" Then
                ListView1.Columns(5).Width = 100
                ListView1.Columns(6).Width = 120
            Else
                ListView1.Columns(5).Width = 0
                ListView1.Columns(6).Width = 0
            End If
        Next

    End Sub
    ''' <summary>
    ''' Removes the selected summary row together with all its serial rows, or removes one selected
    ''' serial row and updates its product's summary. Rows are renumbered and totals recomputed
    ''' afterwards.
    ''' </summary>
    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click

        If ListView1.SelectedItems.Count > 0 Then

            Dim P_IDx = ListView1.SelectedItems(0).SubItems(1).Text

            Dim P_Namex = ListView1.SelectedItems(0).SubItems(2).Text


            If confirm("  เอารายการ ( " & P_IDx & " " & P_Namex & " ) ออก ใช่หรือไม่ !", "ยืนยัน") = vbYes Then

                ListView1.SelectedItems(0).Remove()

                For i As Integer = 0 To (ListView1.Items.Count) - 1
                    ListView1.Items(i).Text = i + 1.ToString

                Next


                For Each itmX As ListViewItem In ListView2.Items

                    If itmX.SubItems(1).Text = P_IDx Then

                        itmX.Remove()

                    End If

                    For i As Integer = 0 To (ListView2.Items.Count) - 1
                        ListView2.Items(i).Text = i + 1.ToString

                    Next

                Next

                Calcultor_Total()
            End If

        ElseIf ListView2.SelectedItems.Count > 0 Then

            Dim P_List = ListView2.SelectedItems(0).SubItems(1).Text
            Dim S_N_List = ListView2.SelectedItems(0).SubItems(3).Text
            If confirm("  เอารายการ ( " & S_N_List & " ) ออก ใช่หรือไม่ !", "ยืนยัน") = vbYes Then

                ListView2.SelectedItems(0).Remove()

                For i As Integer = 0 To (ListView2.Items.Count) - 1
                    ListView2.Items(i).Text = i + 1.ToString
                Next

                ' SS counts the serial rows still left for the product of the removed serial.
                Dim SS As Integer = 0

                For i As Integer = 0 To (ListView2.Items.Count) - 1
                    If ListView2.Items(i).SubItems(1).Text = P_List Then

                        SS = SS + 1

                    End If
                Next

                If SS >= 1 Then

                    For i As Integer = 0 To (ListView1.Items.Count) - 1

                        If ListView1.Items(i).SubItems(1).Text = P_List Then

                            ' With 3 serials and one removed, the quantity becomes 2.00 and the
                            ' total 2 × column 5 cost, such as 2 × 150 = 300.00.
                            ListView1.Items(i).SubItems(3).Text = SS.ToString("#,##0.00")

                            ListView1.Items(i).SubItems(6).Text = (SS * CDec(ListView1.Items(i).SubItems(5).Text)).ToString("#,##0.00")

                        End If

                    Next
                Else
                    ' With no serial rows left, the product's summary row is removed as well.
                    For i As Integer = 0 To (ListView1.Items.Count) - 1
                        Try
                            If ListView1.Items(i).SubItems(1).Text = P_List Then
                                ListView1.Items(i).Remove()

                            End If
                        Catch ex As Exception
                        End Try
                    Next
                    For i As Integer = 0 To (ListView1.Items.Count) - 1
                        ListView1.Items(i).Text = i + 1.ToString

                    Next
                End If
                SS = 0

                Calcultor_Total()

            End If

        End If

    End Sub

    ''' <summary>
    ''' Opens the shop picker for the source shop.
    ''' </summary>
    Private Sub Txt_Shop_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_Shop_ID1.ButtonClick

        With frm_Select_Shop
            .Text = "เลือกข้อมูลหน้าร้าน(หน้าโอนสินค้า)"

            .ShowDialog()

        End With

    End Sub

    ''' <summary>
    ''' Discards typed keys, so these fields are filled only by the pickers and by code.
    ''' </summary>
    Private Sub Txt_Shop_ID1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Shop_ID2.KeyPress, Txt_Shop_ID1.KeyPress, Txt_EM_2.KeyPress, Txt_EM_1.KeyPress, Txt_Bil_ID.KeyPress
        e.Handled = True

    End Sub

    ''' <summary>
    ''' Opens the shop picker for the destination shop.
    ''' </summary>
    Private Sub Txt_DL_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_Shop_ID2.ButtonClick

        With frm_Select_Shop
            .Text = "เลือกข้อมูลหน้าร้าน(หน้าโอนสินค้าปลายทาง)"

            .ShowDialog()

        End With

    End Sub

    ''' <summary>
    ''' The pre-checks repeat those in SaveTransferAtomic so common input errors are shown before
    ''' any connection opens. The mode comes from the button caption, and an unknown caption does
    ''' nothing.
    ''' </summary>
    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        If transferSaving Then Exit Sub
        If Txt_Shop_ID1.Text.Trim() = "" OrElse Txt_Shop_ID2.Text.Trim() = "" OrElse Txt_Bil_ID.Text.Trim() = "" OrElse Txt_Shop_ID1.Text.Trim() = Txt_Shop_ID2.Text.Trim() Then msg_confirm("ระบุต้นทาง ปลายทาง และเลขใบโอนให้ครบ ต้นทางต้องต่างจากปลายทาง", "แจ้งเตือน") : Exit Sub
        If ListView1.Items.Count = 0 Then msg_confirm("กรุณาเพิ่มรายการสินค้า", "แจ้งเตือน") : Exit Sub
        Dim mode = If(btn_Save.Text = "บันทึกข้อมูล", "NEW", If(btn_Save.Text = "แก้ไขข้อมูล", "EDIT", If(btn_Save.Text = "ยืนยันรับสินค้า", "RECEIVE", "")))
        If mode = "" Then Exit Sub
        If confirm("ยืนยัน" & btn_Save.Text & "? ระบบจะตรวจจำนวนสินค้าและ Serial อีกครั้งก่อนบันทึก", "ยืนยัน") = vbNo Then Exit Sub
        transferSaving = True : btn_Save.Enabled = False : Cursor.Current = Cursors.WaitCursor
        Dim saved As Boolean = False
        Try
            ' saved becomes true only after the transaction commits. A later failure in the list
            ' refresh or print preview is then reported as saved, with the report step failing.
            Dim status = SaveTransferAtomic(mode) : saved = True
            msg_ok(If(status = "ALREADY_RECEIVED", "ใบโอนนี้รับสินค้าแล้ว ไม่มีการตัดหรือรับสต็อกซ้ำ", "บันทึกข้อมูล สำเร็จ"), "สำเร็จ")
            If frm_Bil_Tranfer_List.Visible Then frm_Bil_Tranfer_List.Search_Data()
            If frm_Bil_Tranfer_List2.Visible Then frm_Bil_Tranfer_List2.Search_Data()
            Me.Print_Preview_TRF()
        Catch ex As Exception
            msg_confirm(If(saved, "บันทึกสำเร็จแล้ว แต่เปิดรายงานไม่สำเร็จ: ", "บันทึกไม่สำเร็จ ไม่มีการยืนยันข้อมูลโอน: ") & ex.Message, "แจ้งเตือน")
        Finally
            transferSaving = False : btn_Save.Enabled = True : Cursor.Current = Cursors.Default
            ' After a successful save the form is cleared and closed; after a failure it stays
            ' open for another attempt.
            If saved Then Clear_TextBox() : Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Deleting is disabled while confirming receipt, because receipt must post the bill's lines
    ''' unchanged.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening

        If btn_Save.Text = "ยืนยันรับสินค้า" Then
            Btn_Delete.Enabled = False

        Else
            Btn_Delete.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' The last argument tells the preview whether it is for a receipt.
    ''' </summary>
    Private Sub Print_Preview_TRF()
        frm_Bil_Tranfer_List.PrintTransferPreview(Txt_Bil_ID.Text.Trim(), Me, btn_Save.Text = "ยืนยันรับสินค้า")
    End Sub

    ''' <summary>
    ''' On Enter, accepts only letters, digits and hyphens. The scan is first looked up as a serial
    ''' in the received status at the source shop. Failing that, it is looked up as a product id in
    ''' the shop's stock view.
    ''' </summary>
    Private Sub Txt_Scan_Barcode_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Scan_Barcode.KeyPress

        If e.KeyChar = ChrW(Keys.Enter) Then


            e.Handled = True

            Change_LANG_English()

            Dim result = Regex.IsMatch(Txt_Scan_Barcode.Text, "^[0-9A-Za-z\-]+$")

            If Not result Then
                MessageBox.Show("กรุณาสแกนบาร์โค้ดสินค้าเท่านั้น", "ผิดพลาด", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Txt_Scan_Barcode.Focus()
                Txt_Scan_Barcode.SelectAll()
                Exit Sub

            End If

            Dim chk_Barcode As String = Txt_Scan_Barcode.Text


            ' Looks up the scan as a serial with its product details, limited to active products
            ' at the source shop.
            Sql = "select TP.P_ID,TP.P_Name,TP.P_Unit,TP.P_Type,TP.P_Bran,TP.P_PriceC,TPSN.PSN_SN,TPSN.PSN_Status,TPSN.PSN_Shop_ID from TB_Product TP inner join TB_Product_SN TPSN ON TP.P_ID=TPSN.PSN_P_ID Where TP.P_ON_OFF='เปิดใช้งาน' AND TPSN.PSN_Status='รับเข้า' AND TPSN.PSN_Shop_ID='" & Txt_Shop_ID1.Text.Replace("'", "''") & "' AND TPSN.PSN_SN='" & chk_Barcode & "'"

            Dim SN As DataTable = cmd_excuteTeDataTable()

            If SN.Rows.Count > 0 Then

                Check_Serial_Show.Checked = True

                GroupControl2.Visible = True

                Try
                    ' Only the first matching row is added. Errors from the add are shown and the
                    ' scan text is kept.
                    AddTransferSerialSelection(SN.Rows(0)("P_ID").ToString(), SN.Rows(0)("P_Name").ToString(), SN.Rows(0)("P_Unit").ToString(), CDec(SN.Rows(0)("P_PriceC")), {SN.Rows(0)("PSN_SN").ToString()})
                Catch ex As Exception
                    msg_confirm(ex.Message, "แจ้งเตือน")
                    Exit Sub
                End Try

            Else

                ' Looks up the scan as a product id stocked at the source shop.
                Sql = "SELECT TPrd.P_ID,TPrd.P_Name,TPrd.P_Unit,TPrd.P_PriceC,TPrd.P_GrName,TPrd.P_Bran,TPrd.P_ON_OFF,VST.Shop_Name,VST.T_Qty_Balacn,TPrd.P_Type FROM TB_Product TPrd inner join View_Stock_Prd VST ON TPrd.P_ID=VST.BilS_Prd_ID Where TPrd.P_ON_OFF='เปิดใช้งาน' AND VST.Shop_ID='" & Txt_Shop_ID1.Text.Replace("'", "''") & "' AND TPrd.P_ID='" & chk_Barcode & "'"

                Dim dt As DataTable = cmd_excuteTeDataTable()

                Select Case dt.Rows.Count
                    Case > 0
                        Dim Data_Type As String = dt.Rows(0)("P_Type").ToString

                        ' Serial-type products cannot be added by product id; the user is told to
                        ' scan a serial.
                        If Data_Type <> "สต็อกซีเรียลนัมเบอร์" Then

                            Dim scannedID As String = dt.Rows(0)("P_ID").ToString
                            ' Finds an existing summary row for this product, ignoring case.
                            Dim item As ListViewItem = ListView1.Items.Cast(Of ListViewItem)().FirstOrDefault(Function(row) String.Equals(row.SubItems(1).Text.Trim(), scannedID, StringComparison.OrdinalIgnoreCase))

                            If ListView1.Items.Count = 0 Then


                                Dim ary(6) As String
                                ary(0) = (ListView1.Items.Count + 1)
                                ary(1) = dt.Rows(0)("P_ID").ToString
                                ary(2) = dt.Rows(0)("P_Name").ToString
                                ary(3) = 1.ToString("#,##0.00")
                                ary(4) = dt.Rows(0)("P_Unit").ToString


                                If Chk_15 = "1" Then
                                    ListView1.Columns(5).Width = 100
                                    ListView1.Columns(6).Width = 120

                                    ary(5) = CDbl(dt.Rows(0)("P_PriceC")).ToString("#,##0.00")
                                    ary(6) = CDbl(dt.Rows(0)("P_PriceC")).ToString("#,##0.00")

                                Else
                                    ListView1.Columns(5).Width = 0
                                    ListView1.Columns(6).Width = 0

                                    ' With costs hidden, the cost and total columns hold 0. The
                                    ' save takes cost from the product master regardless.
                                    ary(5) = 0
                                    ary(6) = 0
                                End If


                                Dim lvi As New ListViewItem(ary)

                                ListView1.Items.Add(lvi)

                            Else

                                If item Is Nothing Then
                                    ' Does not exist, add it now
                                    Dim ary(6) As String
                                    ary(0) = (ListView1.Items.Count + 1)
                                    ary(1) = dt.Rows(0)("P_ID").ToString
                                    ary(2) = dt.Rows(0)("P_Name").ToString
                                    ary(3) = 1.ToString("#,##0.00")
                                    ary(4) = dt.Rows(0)("P_Unit").ToString

                                    If Chk_15 = "1" Then
                                        ListView1.Columns(5).Width = 100
                                        ListView1.Columns(6).Width = 120

                                        ary(5) = CDbl(dt.Rows(0)("P_PriceC")).ToString("#,##0.00")
                                        ary(6) = CDbl(dt.Rows(0)("P_PriceC")).ToString("#,##0.00")

                                    Else
                                        ListView1.Columns(5).Width = 0
                                        ListView1.Columns(6).Width = 0

                                        ary(5) = 0
                                        ary(6) = 0
                                    End If

                                    Dim lvi As New ListViewItem(ary)

                                    ListView1.Items.Add(lvi)

                                Else

                                    ' Adds one unit to the existing row: "2.00" becomes 3.00. The
                                    ' total is recomputed only when costs are visible.
                                    Dim iitell As Double = ListView1.Items(item.Index).SubItems(3).Text

                                    ListView1.Items(item.Index).SubItems(3).Text = (1.0 + iitell).ToString("#,##0.00")

                                    If Chk_15 = "1" Then


                                        Dim Price_C2 = CDbl(dt.Rows(0)("P_PriceC")) * ListView1.Items(item.Index).SubItems(3).Text

                                        ListView1.Items(item.Index).SubItems(6).Text = Price_C2.ToString("#,##0.00")
                                    End If


                                End If


                            End If

                        Else

                            Txt_Scan_Barcode.Focus()
                            Txt_Scan_Barcode.SelectAll()

                            msg_confirm("สินค้ารหัส  ( " & chk_Barcode & " ) ชนิดเก็บสต็อก Serialnumber ! " & vbNewLine & vbNewLine & " กรุณาสแกน Serial.... !", "แจ้งเตือน")

                            Exit Sub

                        End If

                    Case Else

                        Txt_Scan_Barcode.Focus()
                        Txt_Scan_Barcode.SelectAll()

                        msg_confirm("ไม่พบ ( " & chk_Barcode & " ) ! " & vbNewLine & vbNewLine & " กรุณาตรวจสอบ !", "แจ้งเตือน")

                        Exit Sub

                End Select

            End If

            ' Recomputes totals, then clears the scan box and returns focus for the next scan.
            Calcultor_Total()

            Txt_Scan_Barcode.Clear()
            Txt_Scan_Barcode.Focus()

        End If

    End Sub

    ''' <summary>
    ''' Shows or hides the serial list group to match the check box.
    ''' </summary>
    Private Sub Check_Serial_Show_CheckedChanged(sender As Object, e As EventArgs) Handles Check_Serial_Show.CheckedChanged
        If Check_Serial_Show.Checked = True Then

            GroupControl2.Visible = True

        Else

            GroupControl2.Visible = False

        End If

    End Sub

End Class
