' Runs a stock count that records results but never changes stock. The user picks a shop and a
' scope, scans product codes or serial numbers into DataGridView1, and compares them with a
' reference snapshot of stock balances and the serial registry. The count is saved as a set of
' count tables. BeginCount takes the snapshot on the first scan or compare, and Sum_Check_Balacn
' compares only against that in-memory snapshot. SaveCountDocument re-reads the database under a
' per-shop application lock and refuses to save if anything has moved. LoadSavedCount,
' ReadCountReport and PrintCountDocument rebuild a saved document from the stored tables. The
' snapshot fields and scannedRegistry form one count session, which RestartClick clears.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports System.Data.SqlClient
Imports System.Globalization
Imports Telerik.Reporting

Imports Telerik.ReportViewer.WinForms

Public Class frm_Bil_Check_Stock_Ad
    ''' <summary>
    ''' Per-product balances read by ReadStock when the count starts. Nothing means no session has
    ''' started, and BeginCount, genarate_ID_Auto, ChooseShop and shop enabling all test this.
    ''' </summary>
    Private stockSnapshot As DataTable
    ''' <summary>
    ''' Every registry row of the shop at count start, including serials that are not ready to
    ''' count. The save compares it position by position with a fresh read, so its row order
    ''' matters.
    ''' </summary>
    Private serialSnapshot As DataTable
    ''' <summary>
    ''' Shop the snapshot belongs to. Scans, checks and inserts use this value rather than the
    ''' textbox, and the save refuses if the textbox no longer matches it.
    ''' </summary>
    Private snapshotShop As String = ""
    ''' <summary>
    ''' Cycle_ID returned by CheckCountAccess at count start. The save aborts when the shop's
    ''' current cycle has a different ID.
    ''' </summary>
    Private snapshotCycle As Long
    ''' <summary>
    ''' Database server time read inside the snapshot transaction. It is stored as Bil_DateTime and
    ''' shown as the reference time.
    ''' </summary>
    Private snapshotAt As DateTime
    ''' <summary>
    ''' True after a successful save or after LoadSavedCount. It makes BeginCount throw and keeps
    ''' every editing path disabled.
    ''' </summary>
    Private savedBill As Boolean
    ''' <summary>
    ''' Set while LoadSavedCount fills the grids, so that RowsRemoved and genarate_ID_Auto ignore
    ''' the changes it makes in code.
    ''' </summary>
    Private loading As Boolean
    ''' <summary>
    ''' Computed once in CountLoaded and reused by RestartClick when it re-enables shop selection.
    ''' </summary>
    Private shopSelectionAllowed As Boolean
    ''' <summary>
    ''' Registry rows read when each serial was scanned, keyed case-insensitively by serial. The
    ''' save compares each one with the current registry to detect a change of status or shop
    ''' between scan and save.
    ''' </summary>
    Private ReadOnly scannedRegistry As New Dictionary(Of String, DataTable)(StringComparer.OrdinalIgnoreCase)
    ''' <summary>
    ''' These two values must equal TB_Product.P_Type exactly. ReadStock repeats the same literals
    ''' in SQL to limit counting to these two product types.
    ''' </summary>
    Private Const GeneralType As String = "สต็อกทั่วไป"
    Private Const SerialType As String = "สต็อกซีเรียลนัมเบอร์"

    ''' <summary>
    ''' Lets callers find out whether this form holds a saved, read-only document.
    ''' </summary>
    Friend ReadOnly Property HasSavedCount As Boolean
        Get
            Return savedBill
        End Get
    End Property

    ''' <summary>
    ''' Requires exactly one active account row for the logged-in user. Any failure disables save
    ''' and scan and shows the error instead of leaving a half-usable form. Shop selection is
    ''' allowed only when the user's Shop_ID is "S01" and Chk_12 is set. Both enable rules also
    ''' check savedBill and stockSnapshot, so a form already filled by LoadSavedCount stays locked.
    ''' </summary>
    Private Sub CountLoaded(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.Icon = My.Resources.Home_icon
            ' The CASE expressions turn each flag into 1 or 0, so the CStr comparisons with "1"
            ' below see only those two values.
            Dim actor As DataTable = ClaimQuery("SELECT Shop_ID,CASE WHEN Chk_12='1' THEN 1 ELSE 0 END AS Chk_12,CASE WHEN Chk_11='1' THEN 1 ELSE 0 END AS Chk_11 FROM tb_User_Account WHERE Username=@actor AND Status=N'ทำงาน'", "@actor", Frm_main.Lbl_Username.Text.Trim())
            If actor.Rows.Count <> 1 Then Throw New InvalidOperationException("ไม่พบสิทธิ์ผู้ใช้งาน กรุณาเข้าสู่ระบบใหม่")
            shopSelectionAllowed = CStr(actor.Rows(0)("Shop_ID")) = "S01" AndAlso CStr(actor.Rows(0)("Chk_12")) = "1"
            Txt_Shop_ID.Enabled = Not savedBill AndAlso stockSnapshot Is Nothing AndAlso shopSelectionAllowed
            Txt_EM_1.Enabled = Not savedBill AndAlso CStr(actor.Rows(0)("Chk_11")) = "1"
            ConfigureGrids()
            ' Index 0 means only the scanned products are compared and index 1 means the whole
            ' shop. Index 0 is the default when nothing is chosen.
            If ComboCountScope.SelectedIndex < 0 Then ComboCountScope.SelectedIndex = 0
            If savedBill Then
                SetReadOnly()
            Else
                LblCountInfo.Text = "เลือกขอบเขตก่อนสแกน · เก็บยอดอ้างอิงเมื่อสแกนครั้งแรก · บันทึกผลนับเท่านั้น ไม่ปรับสต็อก"
            End If
        Catch ex As Exception
            btn_Save.Enabled = False
            txt_Scan.Enabled = False
            msg_error(ex.Message, "ผิดพลาด")
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Columns are created only while a grid has none, so repeated calls from AddCountScan and
    ''' LoadSavedCount keep existing rows. Other methods rely on fixed indexes. In DataGridView1, 1
    ''' is the product, 3 the type, 4 the serial and 6 the quantity. In DataGridView2, 3 is the
    ''' system balance, 5 the counted total and 6 the difference.
    ''' </summary>
    Friend Sub ConfigureGrids()
        If DataGridView1.Columns.Count = 0 Then
            DataGridView1.ColumnCount = 7
            Dim headers = {"ลำดับ", "รหัสสินค้า", "ชื่อสินค้า", "การเก็บสต็อก", "Serial", "หน่วย", "จำนวนที่นับ"}
            For i = 0 To headers.Length - 1
                DataGridView1.Columns(i).Name = headers(i)
                ' Only the quantity column (index 6) is editable, and AddCountScan further locks
                ' it on serial rows.
                DataGridView1.Columns(i).ReadOnly = i <> 6
            Next
            DataGridView1.Columns(2).Width = 220
            DataGridView1.Columns(4).Width = 150
        End If
        If DataGridView2.Columns.Count = 0 Then
            DataGridView2.ColumnCount = 8
            Dim headers = {"ลำดับ", "รหัสสินค้า", "ชื่อสินค้า", "ยอดระบบ", "หน่วย", "นับได้", "ขาด/เกิน", "ผลตรวจ"}
            For i = 0 To headers.Length - 1
                DataGridView2.Columns(i).Name = headers(i)
            Next
            DataGridView2.Columns(2).Width = 210
            DataGridView2.Columns(7).Width = 240
        End If
        ' The whole-number format affects display only: a cell holding 1.25 shows 1 but keeps its
        ' decimals for validation and totals.
        DataGridView1.Columns(6).DefaultCellStyle.Format = "#,##0"
        For Each i In {3, 5, 6}
            DataGridView2.Columns(i).DefaultCellStyle.Format = "#,##0"
        Next
        For Each grid In {DataGridView1, DataGridView2, SerialCountGrid}
            grid.AllowUserToAddRows = False
            ' Rows can be deleted only from the count grid and only while unsaved. CountRowRemoved
            ' then clears any comparison that no longer matches.
            grid.AllowUserToDeleteRows = ReferenceEquals(grid, DataGridView1) AndAlso Not savedBill
            grid.AllowUserToOrderColumns = True
            grid.RowHeadersVisible = False
            grid.RowTemplate.Height = 27
        Next
        DataGridView2.ReadOnly = True
    End Sub

    ''' <summary>
    ''' Updates only the help text for the chosen scope. The null guard returns when the label does
    ''' not yet exist, because the combo's event can fire before that.
    ''' </summary>
    Private Sub CountScopeChanged(sender As Object, e As EventArgs) Handles ComboCountScope.SelectedIndexChanged
        If LblCountScopeHelp Is Nothing Then Return
        If ComboCountScope.SelectedIndex = 1 Then
            LblCountScopeHelp.ForeColor = Color.SaddleBrown
            LblCountScopeHelp.Text = "สินค้าทั้งสาขา: ตรวจสินค้าที่มียอดคงเหลือหรือมี Serial พร้อมนับทั้งสาขา ตามยอดอ้างอิงเมื่อเริ่มนับ" & vbCrLf &
                "ตัวอย่าง: ระบบมี A, B, C แต่สแกนเฉพาะ A → สินค้า B และ C ที่มียอดจะนับได้เป็น 0 และแสดงว่าขาด" & vbCrLf &
                "ใช้เมื่อตรวจครบทั้งร้าน ต้องนับสินค้าทั่วไปและ Serial ให้ครบก่อนบันทึก"
        Else
            LblCountScopeHelp.ForeColor = Color.DarkSlateBlue
            LblCountScopeHelp.Text = "เฉพาะสินค้าที่นับ: ตรวจเทียบเฉพาะรหัสสินค้าที่สแกนเข้ามา รหัสอื่นไม่ถูกนำมาคิดขาด/เกิน" & vbCrLf &
                "ตัวอย่าง: สแกนสินค้า A อย่างเดียว → ตรวจเฉพาะ A; สินค้า B และ C ที่ไม่ได้สแกนไม่ถือว่าขาด" & vbCrLf &
                "สินค้า Serial: เมื่อสแกนหนึ่งเลข ต้องนับ Serial ให้ครบของรหัสสินค้านั้น เลขที่ยังไม่สแกนจะแสดงว่ายังไม่พบ"
        End If
    End Sub

    ''' <summary>
    ''' Colours the difference column (counted minus system): negative red, positive blue, zero
    ''' green. For example, -2 shows red. SelectionForeColor is set too, so the colour stays visible
    ''' on a selected row.
    ''' </summary>
    Private Sub DifferenceFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DataGridView2.CellFormatting
        If e.ColumnIndex <> 6 OrElse e.Value Is Nothing OrElse IsDBNull(e.Value) Then Return
        Dim value As Decimal
        If Not Decimal.TryParse(Convert.ToString(e.Value), value) Then Return
        Dim colour = If(value < 0, Color.Red, If(value > 0, Color.Blue, Color.Green))
        e.CellStyle.ForeColor = colour
        e.CellStyle.SelectionForeColor = colour
    End Sub

    ''' <summary>
    ''' Takes args as name/value pairs: even positions are parameter names and odd positions are
    ''' their values, so the count must be even. A Nothing value is sent as DBNull. tx may be
    ''' Nothing for reads outside a transaction.
    ''' </summary>
    Private Function CountCommand(db As SqlConnection, tx As SqlTransaction, text As String, ParamArray args() As Object) As SqlCommand
        Dim cmd As New SqlCommand(text, db, tx) With {.CommandTimeout = 120}
        For i = 0 To args.Length - 1 Step 2
            cmd.Parameters.AddWithValue(CStr(args(i)), If(args(i + 1), DBNull.Value))
        Next
        Return cmd
    End Function

    ''' <summary>
    ''' Runs a query through CountCommand into a new DataTable and disposes the command and adapter
    ''' before returning.
    ''' </summary>
    Private Function CountTable(db As SqlConnection, tx As SqlTransaction, text As String, ParamArray args() As Object) As DataTable
        Using cmd = CountCommand(db, tx, text, args), adapter As New SqlDataAdapter(cmd)
            Dim table As New DataTable()
            adapter.Fill(table)
            Return table
        End Using
    End Function

    ''' <summary>
    ''' The caller owns and disposes the returned connection. If opening or ApplyShopCycleScope
    ''' fails, the connection is disposed here and the error rethrown, so no half-prepared
    ''' connection escapes.
    ''' </summary>
    Private Function OpenCountConnection() As SqlConnection
        Dim db As New SqlConnection(ClaimConnectionText())
        Try
            db.Open()
            ApplyShopCycleScope(db, ResolveCycleActor(db), False)
            Return db
        Catch
            db.Dispose()
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Re-reads the user on every call, so rights revoked during a session take effect at the next
    ''' scan or save. A user may always count their own shop, but another shop only with Shop_ID
    ''' "S01" and Chk_12 set. For example, a user of S03 asking for S05 is refused. The shop needs
    ''' exactly one current cycle, and forWrite also needs Status OPEN. The Cycle_ID is returned.
    ''' </summary>
    Private Function CheckCountAccess(db As SqlConnection, tx As SqlTransaction, shop As String, forWrite As Boolean) As Long
        Dim actor = CountTable(db, tx, "SELECT Shop_ID,CASE WHEN Chk_12='1' THEN 1 ELSE 0 END AS Chk_12 FROM tb_User_Account WHERE Username=@actor AND Status=N'ทำงาน'", "@actor", Frm_main.Lbl_Username.Text.Trim())
        If actor.Rows.Count <> 1 Then Throw New InvalidOperationException("ไม่พบสิทธิ์ผู้ใช้งาน")
        Dim ownShop = CStr(actor.Rows(0)("Shop_ID"))
        If ownShop <> shop AndAlso (ownShop <> "S01" OrElse CStr(actor.Rows(0)("Chk_12")) <> "1") Then
            Throw New InvalidOperationException("ไม่มีสิทธิ์ตรวจนับสาขานี้")
        End If
        Dim cycle = CountTable(db, tx, "SELECT Cycle_ID,Status FROM TB_Shop_Cycle WHERE Shop_ID=@shop AND Is_Current=1", "@shop", shop)
        If cycle.Rows.Count <> 1 Then Throw New InvalidOperationException("ไม่พบรอบร้านปัจจุบัน")
        If forWrite AndAlso CStr(cycle.Rows(0)("Status")) <> "OPEN" Then Throw New InvalidOperationException("ร้านไม่ได้เปิดใช้งาน ไม่สามารถสร้างใบตรวจนับใหม่ได้")
        Return CLng(cycle.Rows(0)("Cycle_ID"))
    End Function

    ''' <summary>
    ''' Sums Bils_Qty_Balacn per product over all movement rows of the shop and drops products whose
    ''' sum is exactly zero. Negative sums are kept. The decimal(28,6) cast matches the six-decimal
    ''' rule on counted quantities. The ORDER BY keeps rows in a stable order for SameSnapshot.
    ''' </summary>
    Private Function ReadStock(db As SqlConnection, tx As SqlTransaction, shop As String) As DataTable
        Return CountTable(db, tx, "SELECT l.BilS_Prd_ID AS Product_ID,p.P_Name,p.P_Type,p.P_Unit,
            CAST(SUM(ISNULL(l.Bils_Qty_Balacn,0)) AS decimal(28,6)) AS Quantity
            FROM TB_BilS_in_Out l JOIN TB_Product p ON p.P_ID=l.BilS_Prd_ID
            WHERE l.BilS_Shop_ID=@shop AND p.P_Type IN(N'สต็อกทั่วไป',N'สต็อกซีเรียลนัมเบอร์')
            GROUP BY l.BilS_Prd_ID,p.P_Name,p.P_Type,p.P_Unit
            HAVING SUM(ISNULL(l.Bils_Qty_Balacn,0))<>0 ORDER BY l.BilS_Prd_ID", "@shop", shop)
    End Function

    ''' <summary>
    ''' With an empty serial, returns every registry row of the shop. With a serial, returns every
    ''' row for that number in any shop, so a serial in another shop or registered twice is still
    ''' found and reported. Pending_Transfer and Active_Claim are 1/0 flags. Active_Claim is the
    ''' constant 0 when warranty features are off. The ORDER BY gives SameSnapshot a deterministic
    ''' row order.
    ''' </summary>
    Private Function ReadRegistry(db As SqlConnection, tx As SqlTransaction, shop As String, Optional serial As String = "") As DataTable
        ' Chooses one of two fixed SQL fragments for the Active_Claim column depending on
        ' M_Stock_Read.WarrantyFeaturesEnabled.
        Dim claimReservation = If(M_Stock_Read.WarrantyFeaturesEnabled(db.Database), "CASE WHEN EXISTS(SELECT 1 FROM TB_AW_Claim_Serial c WHERE c.Product_ID=s.PSN_P_ID AND
                ((c.Old_Serial=s.PSN_SN AND c.Status IN('OPEN','APPROVED')) OR (c.Prepared_Serial=s.PSN_SN AND c.Reservation_Active=1))) THEN 1 ELSE 0 END", "0")
        Return CountTable(db, tx, "SELECT s.PSN_P_ID AS Product_ID,s.PSN_SN AS Serial_No,s.PSN_Shop_ID,s.PSN_Status,p.P_Name,p.P_Type,p.P_Unit,
            CASE WHEN EXISTS(SELECT 1 FROM TB_Bil_Tranfer_Sub l JOIN TB_Bil_Tranfer h ON h.Bil_ID=l.BilS_ID AND h.Bil_Shop_ID1=l.BilS_Shop_ID1
                WHERE l.BilS_Prd_ID=s.PSN_P_ID AND l.BilS_SN=s.PSN_SN AND h.Bil_Status=N'โอนสินค้า') THEN 1 ELSE 0 END AS Pending_Transfer,
            " & claimReservation & " AS Active_Claim
            FROM TB_Product_SN s JOIN TB_Product p ON p.P_ID=s.PSN_P_ID
            WHERE ((@sn=N'' AND s.PSN_Shop_ID=@shop) OR (@sn<>N'' AND s.PSN_SN=@sn))
            ORDER BY s.PSN_P_ID,s.PSN_SN,s.PSN_Shop_ID,s.PSN_Status", "@shop", shop, "@sn", serial)
    End Function

    ''' <summary>
    ''' A serial is expected in the count only if all five conditions hold: its product is a
    ''' serial-type product, it is registered to this shop, its status equals the receive status
    ''' literal, and it is neither pending transfer nor held by a claim.
    ''' </summary>
    Private Function ReadySerial(row As DataRow, shop As String) As Boolean
        Return CStr(row("P_Type")) = SerialType AndAlso CStr(row("PSN_Shop_ID")) = shop AndAlso CStr(row("PSN_Status")) = "รับเข้า" AndAlso CInt(row("Pending_Transfer")) = 0 AndAlso CInt(row("Active_Claim")) = 0
    End Function

    ''' <summary>
    ''' Does nothing once a snapshot exists, so every scan and compare can call it. Access, stock,
    ''' registry and server clock are read in one serializable transaction, giving a snapshot that
    ''' is consistent with itself. The fields are assigned only after the commit, so a failure
    ''' leaves no partial session.
    ''' </summary>
    Friend Sub BeginCount()
        If savedBill Then Throw New InvalidOperationException("ใบที่บันทึกแล้วเปิดดูได้อย่างเดียว")
        If stockSnapshot IsNot Nothing Then Return
        If Txt_Shop_ID.Text.Trim = "" Then Throw New InvalidOperationException("เลือกสาขาก่อนเริ่มนับ")
        Using db = OpenCountConnection()
            Using tx = db.BeginTransaction(IsolationLevel.Serializable)
                snapshotCycle = CheckCountAccess(db, tx, Txt_Shop_ID.Text.Trim, True)
                Dim stock = ReadStock(db, tx, Txt_Shop_ID.Text.Trim)
                Dim registry = ReadRegistry(db, tx, Txt_Shop_ID.Text.Trim)
                ' Two ready serial rows with the same number, compared ignoring case (for example
                ' "ab12" and "AB12"), would make matching ambiguous, so the count is refused.
                Dim duplicated = registry.AsEnumerable().Where(Function(r) ReadySerial(r, Txt_Shop_ID.Text.Trim)) _
                    .GroupBy(Function(r) CStr(r("Serial_No")), StringComparer.OrdinalIgnoreCase).Any(Function(g) g.Count > 1)
                If duplicated Then Throw New InvalidOperationException("ทะเบียน Serial ในสาขามีเลขซ้ำ กรุณาตรวจสอบก่อนเริ่มนับ")
                ' Uses database server time rather than the client clock for the reference
                ' timestamp.
                Dim clock = CountTable(db, tx, "SELECT GETDATE() AS SnapshotAt")
                tx.Commit()
                stockSnapshot = stock
                serialSnapshot = registry
                snapshotAt = CDate(clock.Rows(0)(0))
                snapshotShop = Txt_Shop_ID.Text.Trim
            End Using
        End Using
        ' The shop, number and scope are frozen because the snapshot and ScopeProducts assume they
        ' cannot change until RestartClick.
        Txt_Shop_ID.Enabled = False
        Txt_Bil_ID.Properties.ReadOnly = True
        ComboCountScope.Enabled = False
        LblCountInfo.Text = "ยอดอ้างอิง " & snapshotAt.ToString("dd/MM/yyyy HH:mm") & " · " & ComboCountScope.Text & " · หากยอดเปลี่ยนต้องเริ่มนับใหม่"
    End Sub

    ''' <summary>
    ''' Shows a preview number made of the shop, "-CKT" and seven digits, from CycleNumberMax plus
    ''' one. For example, MaxID 41 for shop S02 gives S02-CKT0000042, and a null MaxID gives 1. It
    ''' stays quiet while loading, after saving, during a session or without a shop. Errors are
    ''' shown, not thrown.
    ''' </summary>
    Friend Sub genarate_ID_Auto()
        If loading OrElse savedBill OrElse stockSnapshot IsNot Nothing OrElse String.IsNullOrWhiteSpace(Txt_Shop_ID.Text) Then Return
        Try
            Dim dt_rc As DataTable = M_Shop_Cycle.CycleNumberMax("CHECK_STOCK", Txt_Shop_ID.Text.Trim())
            Dim Newid As Integer = If(dt_rc.Rows(0).IsNull("MaxID"), 1, CInt(dt_rc.Rows(0)("MaxID")) + 1)
            Txt_Bil_ID.Text = Txt_Shop_ID.Text.Trim() & "-CKT" & Newid.ToString("0000000")
        Catch ex As Exception
            msg_error("สร้างเลขใบตรวจนับไม่สำเร็จ: " & ex.Message, "ผิดพลาด")
        End Try

    End Sub

    ''' <summary>
    ''' Keeps the preview number in step with the selected shop.
    ''' </summary>
    Private Sub ShopChanged(sender As Object, e As EventArgs) Handles Txt_Shop_ID.EditValueChanged
        genarate_ID_Auto()
    End Sub

    ''' <summary>
    ''' Opens the default instance of frm_Select_Shop as a modal dialog owned by this form, but only
    ''' before a session starts.
    ''' </summary>
    Private Sub ChooseShop(sender As Object, e As ButtonPressedEventArgs) Handles Txt_Shop_ID.ButtonClick
        If stockSnapshot IsNot Nothing OrElse savedBill Then Return
        frm_Select_Shop.Text = "เลือกข้อมูลหน้าร้าน(เช็คสต๊อก)"
        frm_Select_Shop.ShowDialog(Me)
    End Sub

    Private Sub GenerateNumber(sender As Object, e As ButtonPressedEventArgs) Handles Txt_Bil_ID.ButtonClick
        genarate_ID_Auto()
    End Sub

    ''' <summary>
    ''' Validates the input first. The scan must be 1–50 characters, and the quantity must be
    ''' between 0 and 999,999,999 with at most six decimals. BeginCount then runs, so the first scan
    ''' takes the snapshot even if the code later proves invalid. Each scan re-checks write access
    ''' against an open cycle. Afterwards the total is recomputed and both comparison grids are
    ''' cleared, because their results no longer match the count.
    ''' </summary>
    Friend Sub AddCountScan(scan As String, serialMode As Boolean, quantity As Decimal)
        scan = scan.Trim()
        If scan.Length = 0 OrElse scan.Length > 50 Then Throw New InvalidOperationException("ระบุรหัสสินค้า / Serial ไม่เกิน 50 ตัวอักษร")
        ' Rounding to six places catches extra precision. For example, 1.2345678 rounds to
        ' 1.234568, which differs from the input, so it is rejected.
        If quantity < 0 OrElse quantity > 999999999D OrElse Decimal.Round(quantity, 6) <> quantity Then
            Throw New InvalidOperationException("จำนวนต้องเป็นศูนย์หรือจำนวนบวก ไม่เกิน 999,999,999 และทศนิยมไม่เกิน 6 ตำแหน่ง")
        End If
        BeginCount()
        ConfigureGrids()
        Dim line As DataRow
        Dim rowIndex As Integer
        Using db = OpenCountConnection()
            ' The returned cycle ID is not compared here; a cycle change is caught only when
            ' saving.
            CheckCountAccess(db, Nothing, snapshotShop, True)
            If serialMode Then
                ' The registry is looked up by serial across all shops, so a serial in the wrong
                ' shop is still added to the grid, flagged with its problem.
                Dim registry = ReadRegistry(db, Nothing, snapshotShop, scan)
                If registry.Rows.Count <> 1 Then Throw New InvalidOperationException("ไม่พบ Serial หรือพบทะเบียนซ้ำ ต้องตรวจสอบก่อน: " & scan)
                line = registry.Rows(0)
                If CStr(line("P_Type")) <> SerialType Then Throw New InvalidOperationException("รายการนี้ไม่ได้เป็นสินค้าสต็อก Serial")
                ' Rejects a second scan of the same serial, ignoring case. General rows hold "-"
                ' in this column and never match a real serial.
                For Each row As DataGridViewRow In DataGridView1.Rows
                    If String.Equals(CStr(row.Cells(4).Value), scan, StringComparison.OrdinalIgnoreCase) Then Throw New InvalidOperationException("สแกน Serial นี้แล้ว: " & scan)
                Next
                ' Each serial row gets quantity 1, and the cell is locked so the row always counts
                ' as one piece.
                rowIndex = DataGridView1.Rows.Add(DataGridView1.Rows.Count + 1, line("Product_ID"), line("P_Name"), line("P_Type"), scan, line("P_Unit"), 1D)
                DataGridView1.Rows(rowIndex).Cells(6).ReadOnly = True
                ' The Tag holds an empty string for a ready serial, or RegistryProblem's text.
                ' ShowSerialComparison later appends that text to serials found outside the
                ' reference.
                DataGridView1.Rows(rowIndex).Tag = If(ReadySerial(line, snapshotShop), "", RegistryProblem(line))
                ' A copy of the scan-time registry rows is kept so the save can detect any change
                ' made after the scan.
                scannedRegistry(scan) = registry.Copy()
                If Not ReadySerial(line, snapshotShop) Then DataGridView1.Rows(rowIndex).DefaultCellStyle.ForeColor = Color.Firebrick
            Else
                Dim product = CountTable(db, Nothing, "SELECT P_ID,P_Name,P_Type,P_Unit FROM TB_Product WHERE P_ID=@id", "@id", scan)
                If product.Rows.Count <> 1 Then Throw New InvalidOperationException("ไม่พบรหัสสินค้าหรือรหัสซ้ำ")
                line = product.Rows(0)
                If CStr(line("P_Type")) <> GeneralType Then Throw New InvalidOperationException("สินค้านี้ต้องเลือกโหมด Serial แล้วสแกนเป็นรายชิ้น")
                ' A general product may be scanned several times. Each scan adds a row, and
                ' Sum_Check_Balacn adds their quantities together.
                DataGridView1.Rows.Add(DataGridView1.Rows.Count + 1, line("P_ID"), line("P_Name"), line("P_Type"), "-", line("P_Unit"), quantity)
            End If
        End Using
        Calcultor_Total()
        DataGridView2.Rows.Clear()
        SerialCountGrid.Rows.Clear()
    End Sub

    ''' <summary>
    ''' Checks the reasons in a fixed order and returns the first that applies: wrong shop, then
    ''' pending transfer, then claim, then the raw status. It is called only for rows that fail
    ''' ReadySerial.
    ''' </summary>
    Private Function RegistryProblem(row As DataRow) As String
        If CStr(row("PSN_Shop_ID")) <> snapshotShop Then Return "อยู่ผิดสาขา: " & CStr(row("PSN_Shop_ID"))
        If CInt(row("Pending_Transfer")) <> 0 Then Return "อยู่ระหว่างโอน"
        If CInt(row("Active_Claim")) <> 0 Then Return "อยู่ในกระบวนการเคลม / กันชิ้นทดแทน"
        Return "สถานะไม่พร้อมนับ: " & CStr(row("PSN_Status"))
    End Function

    ''' <summary>
    ''' In serial mode the quantity box is ignored and 1 is used. The scan box is cleared only on
    ''' success, so a rejected code stays for correction. Either way focus returns to the scan box
    ''' with its text selected, ready for the next scan.
    ''' </summary>
    Friend Sub Get_Data_To_GridView1()
        Try
            Dim quantity As Decimal = 1D
            ' Decimal.TryParse uses the current culture here.
            If Not RadioButton2_SN.Checked AndAlso Not Decimal.TryParse(Txt_x_Qty.Text, quantity) Then
                Throw New InvalidOperationException("กรอกจำนวนที่นับเป็นตัวเลข")
            End If
            AddCountScan(txt_Scan.Text, RadioButton2_SN.Checked, quantity)
            txt_Scan.Clear()
            Txt_x_Qty.Text = "1"
        Catch ex As Exception
            msg_confirm(ex.Message, "แจ้งเตือน")
        Finally
            Cursor.Current = Cursors.Default
            txt_Scan.Focus()
            txt_Scan.SelectAll()
        End Try
    End Sub

    ''' <summary>
    ''' Enter submits the scan. Left jumps to the quantity box in product mode only.
    ''' SuppressKeyPress stops the key from also acting inside the textbox.
    ''' </summary>
    Private Sub ScanEnter(sender As Object, e As KeyEventArgs) Handles txt_Scan.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            Get_Data_To_GridView1()
        ElseIf e.KeyCode = Keys.Left AndAlso Not RadioButton2_SN.Checked Then
            e.SuppressKeyPress = True
            Txt_x_Qty.Focus()
            Txt_x_Qty.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Enter here does not submit; it returns to the scan box, and the typed quantity applies to
    ''' the next product scan.
    ''' </summary>
    Private Sub QuantityEnter(sender As Object, e As KeyEventArgs) Handles Txt_x_Qty.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            txt_Scan.Focus()
            txt_Scan.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Switching mode resets the quantity to 1 and leaves the box enabled only for unsaved
    ''' product-mode counting.
    ''' </summary>
    Private Sub SerialModeChanged(sender As Object, e As EventArgs) Handles RadioButton2_SN.CheckedChanged
        Txt_x_Qty.Text = "1"
        Txt_x_Qty.Enabled = Not RadioButton2_SN.Checked AndAlso Not savedBill
    End Sub

    ''' <summary>
    ''' EndEdit commits any open cell edit first; if QuantityValidating rejects it, this method
    ''' throws instead of reading a stale value. The grid becomes a typed table, and the first bad
    ''' row stops the read with its 1-based row number. A serial row needs quantity exactly 1 and a
    ''' unique real serial, ignoring case, so "X1" followed by "x1" fails. A general row must show
    ''' "-".
    ''' </summary>
    Private Function ReadCountLines() As DataTable
        If Not DataGridView1.EndEdit() Then Throw New InvalidOperationException("แก้ไขจำนวนที่ไม่ถูกต้องก่อนดำเนินการต่อ")
        Dim lines As New DataTable()
        For Each c As String In {"Product_ID", "P_Name", "P_Type", "Serial_No", "P_Unit"}
            lines.Columns.Add(c, GetType(String))
        Next
        lines.Columns.Add("Quantity", GetType(Decimal))
        Dim serials As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
        For Each row As DataGridViewRow In DataGridView1.Rows
            Dim quantity As Decimal
            If Not Decimal.TryParse(Convert.ToString(row.Cells(6).Value), quantity) OrElse quantity < 0 OrElse quantity > 999999999D _
                OrElse Decimal.Round(quantity, 6) <> quantity Then Throw New InvalidOperationException("จำนวนไม่ถูกต้องที่แถว " & (row.Index + 1))
            Dim serial = Convert.ToString(row.Cells(4).Value).Trim()
            Dim kind = Convert.ToString(row.Cells(3).Value)
            If kind = SerialType Then
                If quantity <> 1D OrElse serial = "" OrElse serial = "-" OrElse Not serials.Add(serial) Then Throw New InvalidOperationException("Serial ต้องไม่ซ้ำและมีจำนวนหนึ่งชิ้นต่อเลข: " & serial)
            ElseIf kind <> GeneralType OrElse serial <> "-" Then
                Throw New InvalidOperationException("ประเภทสินค้าหรือ Serial ไม่ถูกต้อง")
            End If
            lines.Rows.Add(row.Cells(1).Value, row.Cells(2).Value, kind, serial, row.Cells(5).Value, quantity)
        Next
        Return lines
    End Function

    ''' <summary>
    ''' Adds up the quantity cells that parse as decimals and skips any that do not. The total is
    ''' shown without decimals, so a fractional sum appears rounded.
    ''' </summary>
    Friend Sub Calcultor_Total()
        Dim total As Decimal
        For Each row As DataGridViewRow In DataGridView1.Rows
            Dim qty As Decimal
            If Decimal.TryParse(Convert.ToString(row.Cells(6).Value), qty) Then total += qty
        Next
        Txt_Total_Qty.Text = total.ToString("#,##0")
    End Sub

    ''' <summary>
    ''' Counted products are always in scope. In whole-shop scope, every product with a nonzero
    ''' snapshot balance and every product with a ready serial is added as well. For example,
    ''' counting only A while the snapshot holds A and B and a ready serial of C gives {A} for scope
    ''' 0 and {A,B,C} for scope 1.
    ''' </summary>
    Private Function ScopeProducts(lines As DataTable) As HashSet(Of String)
        Dim products As New HashSet(Of String)(lines.AsEnumerable().Select(Function(r) CStr(r("Product_ID"))), StringComparer.OrdinalIgnoreCase)
        If ComboCountScope.SelectedIndex = 1 Then
            For Each row As DataRow In stockSnapshot.Rows
                products.Add(CStr(row("Product_ID")))
            Next
            For Each row As DataRow In serialSnapshot.Rows
                If ReadySerial(row, snapshotShop) Then products.Add(CStr(row("Product_ID")))
            Next
        End If
        Return products
    End Function

    ''' <summary>
    ''' A tab separates the two parts so different pairs cannot collide, as ("AB","1") and
    ''' ("A","B1") would if simply joined.
    ''' </summary>
    Private Function SerialKey(product As String, serial As String) As String
        Return product & vbTab & serial
    End Function

    ''' <summary>
    ''' The first pass lists each expected serial of an in-scope product as found (green) or not yet
    ''' found (firebrick) and remembers its key. The second pass lists counted serial lines missing
    ''' from that set in orange, as outside the reference. The live view appends the scan-time
    ''' problem from the row Tag; the historical view skips this because loaded rows carry no Tag.
    ''' </summary>
    Private Sub ShowSerialComparison(lines As DataTable, expected As DataTable, scope As HashSet(Of String), historical As Boolean)
        SerialCountGrid.Rows.Clear()
        Dim expectedKeys As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
        For Each row As DataRow In expected.Rows
            Dim product = CStr(row("Product_ID"))
            Dim serial = CStr(row("Serial_No"))
            If Not scope.Contains(product) Then Continue For
            Dim found = lines.AsEnumerable().Any(Function(line) CStr(line("Product_ID")) = product AndAlso
                                                  String.Equals(CStr(line("Serial_No")), serial, StringComparison.OrdinalIgnoreCase))
            Dim rowIndex = SerialCountGrid.Rows.Add(product, row("P_Name"), serial, If(found, "พบตรงรายการ", "ยังไม่พบ"))
            SerialCountGrid.Rows(rowIndex).DefaultCellStyle.ForeColor = If(found, Color.ForestGreen, Color.Firebrick)
            expectedKeys.Add(SerialKey(product, serial))
        Next
        For Each line As DataRow In lines.Rows
            If CStr(line("P_Type")) <> SerialType OrElse expectedKeys.Contains(SerialKey(CStr(line("Product_ID")), CStr(line("Serial_No")))) Then Continue For
            Dim reason = "พบนอกยอดอ้างอิง"
            If Not historical Then
                ' Finds the grid row whose serial text equals the line's serial exactly, to read
                ' the problem stored in its Tag.
                Dim countRow = DataGridView1.Rows.Cast(Of DataGridViewRow)().FirstOrDefault(Function(r) CStr(r.Cells(4).Value) = CStr(line("Serial_No")))
                If countRow IsNot Nothing AndAlso Convert.ToString(countRow.Tag) <> "" Then reason &= " · " & CStr(countRow.Tag)
            End If
            Dim rowIndex = SerialCountGrid.Rows.Add(line("Product_ID"), line("P_Name"), line("Serial_No"), reason)
            SerialCountGrid.Rows(rowIndex).DefaultCellStyle.ForeColor = Color.DarkOrange
        Next
    End Sub

    ''' <summary>
    ''' Clone copies only the schema, so the result holds just the snapshot rows that pass
    ''' ReadySerial, in snapshot order.
    ''' </summary>
    Private Function ExpectedSerials() As DataTable
        Dim ready As DataTable = serialSnapshot.Clone()
        For Each row As DataRow In serialSnapshot.Rows
            If ReadySerial(row, snapshotShop) Then ready.ImportRow(row)
        Next
        Return ready
    End Function

    ''' <summary>
    ''' Builds one comparison row per in-scope product, ordered by ID. The system balance comes from
    ''' the snapshot, or 0 if the product is absent there. The counted total adds every line of the
    ''' product, and the difference is counted minus system. For example, a balance of 10 with count
    ''' rows of 4 and 5 gives 9 and a difference of -1, shown red. It calls BeginCount, so comparing
    ''' without any scan still starts a session.
    ''' </summary>
    Friend Sub Sum_Check_Balacn()
        If savedBill Then Return
        BeginCount()
        Dim lines = ReadCountLines()
        Dim scope = ScopeProducts(lines)
        Dim expected = ExpectedSerials()
        DataGridView2.Rows.Clear()
        For Each productId In scope.OrderBy(Function(id) id)
            Dim stock = stockSnapshot.AsEnumerable().FirstOrDefault(Function(r) CStr(r("Product_ID")) = productId)
            Dim countRow = lines.AsEnumerable().FirstOrDefault(Function(r) CStr(r("Product_ID")) = productId)
            Dim serialRow = serialSnapshot.AsEnumerable().FirstOrDefault(Function(r) CStr(r("Product_ID")) = productId)
            ' Name and unit come from the stock row first, then a count line, then a serial row.
            ' Every scope ID came from one of these three sources, so product is never Nothing.
            Dim product = If(stock, countRow)
            product = If(product, serialRow)
            Dim old = If(stock Is Nothing, Decimal.Zero, CDec(stock("Quantity")))
            Dim countedTotal = lines.AsEnumerable().Where(Function(r) CStr(r("Product_ID")) = productId).Sum(Function(r) CDec(r("Quantity")))
            Dim difference = countedTotal - old
            Dim note = If(difference = 0D, "จำนวนตรง", "จำนวนขาด / เกิน")
            ' For serial products, any expected serial not counted, or counted serial not
            ' expected, replaces the note. A ready-serial count that differs from the balance adds
            ' a suffix; for example, a balance of 3 with only 2 ready serials.
            If CStr(product("P_Type")) = SerialType Then
                Dim expectedRows = expected.AsEnumerable().Where(Function(r) CStr(r("Product_ID")) = productId).Select(Function(r) CStr(r("Serial_No"))).ToArray()
                Dim countedRows = lines.AsEnumerable().Where(Function(r) CStr(r("Product_ID")) = productId).Select(Function(r) CStr(r("Serial_No"))).ToArray()
                If expectedRows.Except(countedRows, StringComparer.OrdinalIgnoreCase).Any() OrElse countedRows.Except(expectedRows, StringComparer.OrdinalIgnoreCase).Any() Then note = "Serial ขาด / นอกยอดอ้างอิง"
                If expectedRows.Length <> old Then note &= " · ยอดระบบกับทะเบียน Serial ไม่ตรง"
            End If
            Dim rowIndex = DataGridView2.Rows.Add(DataGridView2.Rows.Count + 1, productId, product("P_Name"), old, product("P_Unit"), countedTotal, difference, note)
            ' Only the exact-match note turns the row green; every other note is firebrick.
            DataGridView2.Rows(rowIndex).DefaultCellStyle.ForeColor = If(note = "จำนวนตรง", Color.ForestGreen, Color.Firebrick)
        Next
        ShowSerialComparison(lines, expected, scope, False)
        Calcultor_Total()
    End Sub

    ''' <summary>
    ''' Surfaces any error from building the comparison as a message instead of letting it escape
    ''' the click handler.
    ''' </summary>
    Private Sub CompareClick(sender As Object, e As EventArgs) Handles Btn_Sum_List.Click
        Try
            Sum_Check_Balacn()
        Catch ex As Exception
            msg_error(ex.Message, "ผิดพลาด")
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Compares the tables position by position as invariant-culture text. Both sides must come
    ''' from the same ordered query. An extra, missing or reordered row, or any changed field,
    ''' returns False.
    ''' </summary>
    Private Function SameSnapshot(left As DataTable, right As DataTable, fields() As String) As Boolean
        If left.Rows.Count <> right.Rows.Count Then Return False
        For i = 0 To left.Rows.Count - 1
            For Each field In fields
                If Convert.ToString(left.Rows(i)(field), CultureInfo.InvariantCulture) <> Convert.ToString(right.Rows(i)(field), CultureInfo.InvariantCulture) Then Return False
            Next
        Next
        Return True
    End Function

    ''' <summary>
    ''' Checks the preconditions, then rebuilds the comparison from the current grid so that what is
    ''' saved matches what is shown. An empty count is allowed only in whole-shop scope, where it
    ''' records everything as short. In one serializable transaction it takes the shop lock,
    ''' revalidates the cycle, snapshot, product types and scanned serials, and then writes the
    ''' header and the three line tables. The form is marked saved only after the commit.
    ''' </summary>
    Friend Function SaveCountDocument() As String
        If savedBill OrElse Not btn_Save.Enabled Then Throw New InvalidOperationException("ใบตรวจนับที่บันทึกแล้วไม่สามารถแก้ไขได้")
        If stockSnapshot Is Nothing OrElse Txt_Shop_ID.Text.Trim <> snapshotShop Then Throw New InvalidOperationException("เริ่มตรวจนับและเลือกสาขาให้ถูกต้องก่อน")
        Dim lines = ReadCountLines()
        If lines.Rows.Count = 0 AndAlso ComboCountScope.SelectedIndex <> 1 Then Throw New InvalidOperationException("ยังไม่มีรายการตรวจนับ")
        If Txt_EM_1.Text.Length > 50 OrElse Txt_EM_2.Text.Length > 50 OrElse Txt_Remark.Text.Length > 500 Then Throw New InvalidOperationException("ชื่อผู้ทำรายการไม่เกิน 50 ตัวอักษร และหมายเหตุไม่เกิน 500 ตัวอักษร")
        Sum_Check_Balacn()
        If DataGridView2.Rows.Count = 0 Then Throw New InvalidOperationException("ไม่มีสินค้าในขอบเขตตรวจนับ")
        Dim scope = ScopeProducts(lines)
        Dim expected = ExpectedSerials()
        Using db = OpenCountConnection()
            Using tx = db.BeginTransaction(IsolationLevel.Serializable)
                Try
                    ' The exclusive application lock, owned by the transaction, is released at
                    ' commit or rollback. Saves for the same shop are therefore serialized, and a
                    ' wait over 10 seconds or any other negative lock result raises a database
                    ' error.
                    Using lock = CountCommand(db, tx, "DECLARE @result int; EXEC @result=sys.sp_getapplock @Resource=@resource,@LockMode='Exclusive',@LockOwner='Transaction',@LockTimeout=10000; IF @result<0 THROW 51000,N'มีผู้บันทึกใบตรวจนับ กรุณาลองใหม่',1;", "@resource", "APHONE:CHECK_STOCK:" & snapshotShop)
                        lock.ExecuteNonQuery()
                    End Using
                    ' A cycle closed and reopened since the snapshot yields a new Cycle_ID, so the
                    ' count must restart.
                    If CheckCountAccess(db, tx, snapshotShop, True) <> snapshotCycle Then Throw New InvalidOperationException("รอบร้านเปลี่ยนแล้ว กรุณาเริ่มตรวจนับใหม่")
                    Dim currentStock = ReadStock(db, tx, snapshotShop)
                    Dim currentRegistry = ReadRegistry(db, tx, snapshotShop)
                    ' Any movement since the snapshot fails this check. For example, a sale that
                    ' changes one product's balance by 1 alters that row's Quantity, so the user
                    ' must restart and count again.
                    If Not SameSnapshot(stockSnapshot, currentStock, {"Product_ID", "P_Type", "Quantity"}) OrElse Not SameSnapshot(serialSnapshot, currentRegistry, {"Product_ID", "Serial_No", "PSN_Shop_ID", "PSN_Status", "Pending_Transfer", "Active_Claim"}) Then Throw New InvalidOperationException("สต็อกหรือสถานะ Serial เปลี่ยนระหว่างนับ กรุณากดเริ่มนับใหม่ แล้วตรวจนับอีกครั้ง")
                    For Each line As DataRow In lines.Rows
                        Dim product = CountTable(db, tx, "SELECT P_Type FROM TB_Product WHERE P_ID=@id", "@id", line("Product_ID"))
                        ' Each counted product must still exist once with the same type it had
                        ' when scanned.
                        If product.Rows.Count <> 1 OrElse CStr(product.Rows(0)(0)) <> CStr(line("P_Type")) Then Throw New InvalidOperationException("ประเภทสินค้าหรือรหัสสินค้าเปลี่ยนระหว่างนับ")
                        If CStr(line("P_Type")) = SerialType Then
                            Dim serial = ReadRegistry(db, tx, snapshotShop, CStr(line("Serial_No")))
                            If serial.Rows.Count <> 1 OrElse CStr(serial.Rows(0)("Product_ID")) <> CStr(line("Product_ID")) Then Throw New InvalidOperationException("ทะเบียน Serial ไม่ถูกต้องหรือซ้ำ: " & CStr(line("Serial_No")))
                            Dim scanned As DataTable = Nothing
                            ' Besides the exact match, a serial line with no stored scan-time copy
                            ' also fails this check.
                            If Not scannedRegistry.TryGetValue(CStr(line("Serial_No")), scanned) OrElse Not SameSnapshot(scanned, serial, {"Product_ID", "Serial_No", "PSN_Shop_ID", "PSN_Status", "Pending_Transfer", "Active_Claim"}) Then Throw New InvalidOperationException("Serial ที่สแกนเปลี่ยนสถานะหรือสาขาแล้ว กรุณาเริ่มตรวจนับใหม่")
                        End If
                    Next
                    ' The number is taken inside the lock, so it can differ from the preview in
                    ' Txt_Bil_ID, which is overwritten after the commit.
                    Dim maxBill = CountTable(db, tx, "EXEC dbo.sp_SC_Number_Max @kind='CHECK_STOCK',@shop=@shop", "@shop", snapshotShop)
                    Dim newId = If(maxBill.Rows(0).IsNull("MaxID"), 1, CInt(maxBill.Rows(0)("MaxID")) + 1)
                    Dim billId = snapshotShop & "-CKT" & newId.ToString("0000000")
                    ' LoadSavedCount and ReadCountReport look for these exact substrings: the "v2"
                    ' prefix and the whole-shop text. Changing the wording breaks how saved
                    ' documents are read back.
                    Dim status = If(ComboCountScope.SelectedIndex = 1, "ตรวจนับ v2 · ทั้งสาขา", "ตรวจนับ v2 · เฉพาะสินค้า")
                    Dim total = lines.AsEnumerable().Sum(Function(r) CDec(r("Quantity")))
                    ' The header stores the snapshot server time as Bil_DateTime and the picker's
                    ' date as Bil_Date. Bil_T_Qty is the sum of the counted quantities.
                    Using docCommand = CountCommand(db, tx, "IF EXISTS(SELECT 1 FROM TB_Bil_Check_Stock WHERE Bil_ID=@bill AND Bil_Shop_ID=@shop) THROW 51000,N'เลขใบตรวจนับซ้ำ กรุณาลองใหม่',1;
                    INSERT INTO TB_Bil_Check_Stock(RowsID,Bil_Shop_ID,Bil_DateTime,Bil_Date,Bil_ID,Bil_EM1,Bil_EM2,Bil_Remark,Bil_Status,Bil_T_Qty)
                    VALUES(@id,@shop,@at,@date,@bill,@em1,@em2,@note,@status,@qty)", "@id", newId, "@shop", snapshotShop, "@at", snapshotAt, "@date", DateTimePicker1.Value.Date, "@bill", billId, "@em1", Txt_EM_1.Text, "@em2", Txt_EM_2.Text, "@note", Txt_Remark.Text, "@status", status, "@qty", total)
                        docCommand.ExecuteNonQuery()
                    End Using
                    For Each item As DataRow In lines.Rows
                        InsertCountLine(db, tx, "TB_Bil_Check_Stock_Sub", billId, CStr(item("Product_ID")), CStr(item("Serial_No")), CDec(item("Quantity")))
                    Next
                    ' Stores the expected serial set of in-scope products so the serial comparison
                    ' can be rebuilt later without the in-memory snapshot.
                    For Each item As DataRow In expected.Rows
                        If scope.Contains(CStr(item("Product_ID"))) Then InsertCountLine(db, tx, "TB_Bil_Check_Stock_Sub_SumSet", billId, CStr(item("Product_ID")), CStr(item("Serial_No")), 1D)
                    Next
                    For Each row As DataGridViewRow In DataGridView2.Rows
                        ' Stores the system balance and counted total for each comparison row.
                        ' LoadSavedCount and the report recompute the difference as counted minus
                        ' system.
                        Using item = CountCommand(db, tx, "INSERT INTO TB_Bil_Check_Stock_Sub_Bakup(BilS_Shop_ID,BilS_ID,BilS_Prd_ID,BilS_Qty_Old,BilS_Qty_Check) VALUES(@shop,@bill,@product,@old,@qty)", "@shop", snapshotShop, "@bill", billId, "@product", row.Cells(1).Value, "@old", row.Cells(3).Value, "@qty", row.Cells(5).Value)
                            item.ExecuteNonQuery()
                        End Using
                    Next
                    tx.Commit()
                    Txt_Bil_ID.Text = billId
                    savedBill = True
                    SetReadOnly()
                    Return billId
                Catch
                    ' Connection is Nothing when the transaction has already ended, for example
                    ' after the server rolled it back. Rollback is attempted only while it is
                    ' still attached.
                    If tx.Connection IsNot Nothing Then tx.Rollback()
                    Throw
                End Try
            End Using
        End Using
    End Function

    ''' <summary>
    ''' The table name is concatenated into the SQL, so only the two count line tables are accepted;
    ''' any other name throws before a command is built.
    ''' </summary>
    Private Sub InsertCountLine(db As SqlConnection, tx As SqlTransaction, table As String, bill As String, product As String, serial As String, quantity As Decimal)
        If table <> "TB_Bil_Check_Stock_Sub" AndAlso table <> "TB_Bil_Check_Stock_Sub_SumSet" Then Throw New ArgumentException("Unknown count table")
        Using cmd = CountCommand(db, tx, "INSERT INTO " & table & "(BilS_Shop_ID,BilS_ID,BilS_Prd_ID,BilS_SN,BilS_Qty) VALUES(@shop,@bill,@p,@sn,@qty)", "@shop", snapshotShop, "@bill", bill, "@p", product, "@sn", serial, "@qty", quantity)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Re-runs the comparison so the user confirms against current results. Printing runs in its
    ''' own Try, so a print failure is reported as such and not as a failed save. The Return in the
    ''' Catch skips printing when the save fails.
    ''' </summary>
    Private Sub SaveClick(sender As Object, e As EventArgs) Handles btn_Save.Click
        Try
            Sum_Check_Balacn()
            If confirm("ยืนยันบันทึกผลตรวจนับ? เก็บผลขาด/เกินและ Serial เท่านั้น ไม่ปรับยอดสต็อกจริง ใบที่บันทึกแล้วแก้ไขไม่ได้", "ยืนยัน") = MsgBoxResult.No Then Return
            Dim bill = SaveCountDocument()
            msg_ok("บันทึกผลตรวจนับสำเร็จ " & bill, "สำเร็จ")
        Catch ex As Exception
            msg_error("บันทึกผลตรวจนับไม่สำเร็จ: " & ex.Message, "ผิดพลาด")
            Return
        Finally
            Cursor.Current = Cursors.Default
        End Try
        Try
            PrintCountDocument(Txt_Bil_ID.Text, snapshotShop)
        Catch ex As Exception
            msg_error("บันทึกแล้ว แต่เปิดพิมพ์ไม่สำเร็จ สามารถพิมพ์จากรายการใบตรวจนับ: " & ex.Message, "ผิดพลาด")
        End Try
    End Sub

    ''' <summary>
    ''' Disables every input that could change the count. It is used after a save and after loading
    ''' a saved document.
    ''' </summary>
    Private Sub SetReadOnly()
        btn_Save.Enabled = False
        Btn_Sum_List.Enabled = False
        txt_Scan.Enabled = False
        Txt_x_Qty.Enabled = False
        Txt_Shop_ID.Enabled = False
        Txt_Bil_ID.Properties.ReadOnly = True
        Txt_EM_1.Enabled = False
        Txt_EM_2.Enabled = False
        Txt_Remark.ReadOnly = True
        DateTimePicker1.Enabled = False
        ComboCountScope.Enabled = False
        DataGridView1.ReadOnly = True
        DataGridView1.AllowUserToDeleteRows = False
        RadioButton1_Prd_ID.Enabled = False
        RadioButton2_SN.Enabled = False
        BtnRestartCount.Enabled = False
        LblCountInfo.Text = "ใบตรวจนับที่บันทึกแล้ว · แสดงยอดอ้างอิงและผลตรวจขณะนับ · ไม่ได้ปรับสต็อกจริง"
    End Sub

    ''' <summary>
    ''' Asks for confirmation only when a session exists. It clears the session and all grids, so
    ''' the next scan takes a fresh snapshot. snapshotCycle and snapshotAt are left as they are; the
    ''' next BeginCount overwrites them. Shop selection returns only for users allowed it at load.
    ''' </summary>
    Private Sub RestartClick(sender As Object, e As EventArgs) Handles BtnRestartCount.Click
        If savedBill Then Return
        If stockSnapshot IsNot Nothing AndAlso confirm("เริ่มนับใหม่จะล้างเฉพาะรายการบนหน้าจอนี้ และใช้ยอดอ้างอิงล่าสุด ยืนยันหรือไม่?", "ยืนยัน") = MsgBoxResult.No Then Return
        stockSnapshot = Nothing
        serialSnapshot = Nothing
        snapshotShop = ""
        scannedRegistry.Clear()
        DataGridView1.Rows.Clear()
        DataGridView2.Rows.Clear()
        SerialCountGrid.Rows.Clear()
        ComboCountScope.Enabled = True
        Txt_Shop_ID.Enabled = shopSelectionAllowed
        genarate_ID_Auto()
        Calcultor_Total()
        LblCountInfo.Text = "เลือกขอบเขตก่อนสแกน · เริ่มนับใหม่แล้ว · เก็บยอดอ้างอิงเมื่อสแกนครั้งแรก"
    End Sub

    ''' <summary>
    ''' Setting e.Cancel keeps the cell in edit mode until the value is fixed. The rules match
    ''' ReadCountLines: 0 to 999,999,999, at most six decimals, and exactly 1 on serial rows.
    ''' </summary>
    Private Sub QuantityValidating(sender As Object, e As DataGridViewCellValidatingEventArgs) Handles DataGridView1.CellValidating
        If e.ColumnIndex <> 6 OrElse savedBill Then Return
        Dim qty As Decimal
        e.Cancel = Not Decimal.TryParse(Convert.ToString(e.FormattedValue), qty) OrElse qty < 0 OrElse qty > 999999999D OrElse Decimal.Round(qty, 6) <> qty
        ' After a failed parse qty is 0, so serial rows are cancelled here too.
        If CStr(DataGridView1.Rows(e.RowIndex).Cells(3).Value) = SerialType AndAlso qty <> 1D Then e.Cancel = True
        DataGridView1.Rows(e.RowIndex).ErrorText = If(e.Cancel, "จำนวนต้องถูกต้อง และ Serial ต้องเป็น 1 ชิ้น", "")
    End Sub

    ''' <summary>
    ''' Any edited quantity makes the shown comparison stale, so both result grids are cleared.
    ''' </summary>
    Private Sub CountEdited(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        Calcultor_Total()
        DataGridView2.Rows.Clear()
        SerialCountGrid.Rows.Clear()
    End Sub

    ''' <summary>
    ''' Skipped while LoadSavedCount clears the grid. A saved document keeps its stored comparison.
    ''' </summary>
    Private Sub CountRowRemoved(sender As Object, e As DataGridViewRowsRemovedEventArgs) Handles DataGridView1.RowsRemoved
        If loading Then Return
        Calcultor_Total()
        If Not savedBill Then
            DataGridView2.Rows.Clear()
            SerialCountGrid.Rows.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Asks only when the user closes the form with unsaved rows; closes started by the system or
    ''' the application go ahead without asking.
    ''' </summary>
    Private Sub CountClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If Not savedBill AndAlso DataGridView1.Rows.Count > 0 AndAlso e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = confirm("ยังไม่ได้บันทึกผลตรวจนับ ต้องการปิดและทิ้งรายการที่นับบนหน้าจอนี้หรือไม่?", "ยืนยัน") = MsgBoxResult.No
        End If
    End Sub

    ''' <summary>
    ''' The access check passes forWrite False, so a document can be viewed even when its shop's
    ''' current cycle is not OPEN, though a current cycle must still exist. savedBill is set before
    ''' the grids are filled so grid events treat the form as saved. stockSnapshot stays Nothing.
    ''' The scope is inferred from the status text written by SaveCountDocument. The loading flag
    ''' resets in Finally even if the load fails.
    ''' </summary>
    Friend Sub LoadSavedCount(bill As String, shop As String)
        loading = True
        Try
            Using db = OpenCountConnection()
                CheckCountAccess(db, Nothing, shop, False)
                Dim header = CountTable(db, Nothing, "SELECT h.*,s.Shop_Name FROM TB_Bil_Check_Stock h OUTER APPLY dbo.fn_SC_Document_Shop('CHECK_STOCK',h.Bil_Shop_ID,h.Bil_ID)s WHERE h.Bil_ID=@bill AND h.Bil_Shop_ID=@shop", "@bill", bill, "@shop", shop)
                If header.Rows.Count <> 1 Then Throw New InvalidOperationException("ไม่พบใบตรวจนับในรอบร้านที่มีสิทธิ์ดู")
                savedBill = True
                snapshotShop = shop
                ConfigureGrids()
                Txt_Shop_ID.Text = shop
                Txt_Shop_Name.Text = Convert.ToString(header.Rows(0)("Shop_Name"))
                Txt_Bil_ID.Text = bill
                DateTimePicker1.Value = CDate(header.Rows(0)("Bil_Date"))
                Txt_EM_1.Text = Convert.ToString(header.Rows(0)("Bil_EM1"))
                Txt_EM_2.Text = Convert.ToString(header.Rows(0)("Bil_EM2"))
                Txt_Remark.Text = Convert.ToString(header.Rows(0)("Bil_Remark"))
                ComboCountScope.SelectedIndex = If(Convert.ToString(header.Rows(0)("Bil_Status")).Contains("ทั้งสาขา"), 1, 0)
                Dim lines = CountTable(db, Nothing, "SELECT l.BilS_Prd_ID AS Product_ID,p.P_Name,p.P_Type,l.BilS_SN AS Serial_No,p.P_Unit,CAST(l.BilS_Qty AS decimal(28,6)) AS Quantity FROM TB_Bil_Check_Stock_Sub l JOIN TB_Product p ON p.P_ID=l.BilS_Prd_ID WHERE l.BilS_ID=@bill AND l.BilS_Shop_ID=@shop ORDER BY p.P_Name,l.BilS_SN", "@bill", bill, "@shop", shop)
                DataGridView1.Rows.Clear()
                For Each row As DataRow In lines.Rows
                    DataGridView1.Rows.Add(DataGridView1.Rows.Count + 1, row("Product_ID"), row("P_Name"), row("P_Type"), row("Serial_No"), row("P_Unit"), row("Quantity"))
                Next
                Dim comparison = CountTable(db, Nothing, "SELECT l.*,p.P_Name,p.P_Unit,CAST(ISNULL(l.BilS_Qty_Check,0) AS decimal(28,6))-CAST(ISNULL(l.BilS_Qty_Old,0) AS decimal(28,6)) AS CountDifference FROM TB_Bil_Check_Stock_Sub_Bakup l JOIN TB_Product p ON p.P_ID=l.BilS_Prd_ID WHERE l.BilS_ID=@bill AND l.BilS_Shop_ID=@shop ORDER BY p.P_Name", "@bill", bill, "@shop", shop)
                DataGridView2.Rows.Clear()
                For Each row As DataRow In comparison.Rows
                    DataGridView2.Rows.Add(DataGridView2.Rows.Count + 1, row("BilS_Prd_ID"), row("P_Name"), row("BilS_Qty_Old"), row("P_Unit"), row("BilS_Qty_Check"), row("CountDifference"), "ผลตรวจที่บันทึกไว้")
                Next
                SerialCountGrid.Rows.Clear()
                ' Only documents whose status starts with the "v2" prefix have a stored serial
                ' set. The scope is rebuilt from the products saved in the comparison table.
                If Convert.ToString(header.Rows(0)("Bil_Status")).StartsWith("ตรวจนับ v2") Then
                    Dim serialSet = CountTable(db, Nothing, "SELECT l.BilS_Prd_ID AS Product_ID,l.BilS_SN AS Serial_No,p.P_Name FROM TB_Bil_Check_Stock_Sub_SumSet l JOIN TB_Product p ON p.P_ID=l.BilS_Prd_ID WHERE l.BilS_ID=@bill AND l.BilS_Shop_ID=@shop", "@bill", bill, "@shop", shop)
                    Dim scope = New HashSet(Of String)(comparison.AsEnumerable().Select(Function(r) CStr(r("BilS_Prd_ID"))), StringComparer.OrdinalIgnoreCase)
                    ShowSerialComparison(lines, serialSet, scope, True)
                Else
                    SerialCountGrid.Rows.Add("", "ใบเดิมไม่มีชุด Serial อ้างอิง จึงไม่สามารถสรุป Serial ที่ขาดย้อนหลังได้", "", "ข้อมูลเดิม")
                    LblCountScopeHelp.Text = "ใบตรวจนับจากระบบเดิมไม่ได้บันทึกขอบเขตการนับ แสดงผลตามข้อมูลที่บันทึกไว้เท่านั้น"
                End If
                ' Rebuilds each result note. A serial row for the product that is not a match,
                ' whether missing or outside the reference, takes precedence over a quantity
                ' difference; otherwise the note depends on the stored difference.
                For Each row As DataGridViewRow In DataGridView2.Rows
                    Dim different = CDec(row.Cells(6).Value) <> 0D
                    Dim absentSerial = SerialCountGrid.Rows.Cast(Of DataGridViewRow)().Any(Function(r) Convert.ToString(r.Cells(0).Value) = CStr(row.Cells(1).Value) AndAlso Convert.ToString(r.Cells(3).Value) <> "พบตรงรายการ")
                    row.Cells(7).Value = If(absentSerial, "Serial ขาด / นอกยอดอ้างอิง", If(different, "จำนวนขาด / เกิน", "จำนวนตรง"))
                    row.DefaultCellStyle.ForeColor = If(different OrElse absentSerial, Color.Firebrick, Color.ForestGreen)
                Next
                Calcultor_Total()
                SetReadOnly()
            End Using
        Finally
            loading = False
        End Try
    End Sub

    ''' <summary>
    ''' Returns one row per stored comparison product, joined with the header, the document's shop
    ''' details and the product. The difference is counted minus system, with NULL treated as 0. An
    ''' empty table is returned as is, and PrintCountDocument then refuses to print. Edits to P_Name
    ''' and Bil_Remark change only the returned DataTable.
    ''' </summary>
    Friend Function ReadCountReport(bill As String, shop As String) As DataTable
        Using db = OpenCountConnection()
            CheckCountAccess(db, Nothing, shop, False)
            Dim report = CountTable(db, Nothing, "SELECT FORMAT(h.Bil_Date,'dd MMM yyyy','TH') AS Bil_DateTH,h.Bil_Shop_ID,h.Bil_Date,h.Bil_ID,h.Bil_EM1,h.Bil_EM2,h.Bil_Remark,h.Bil_Status,h.Bil_DateTime,
                l.BilS_Shop_ID,l.BilS_Prd_ID,l.BilS_Qty_Old,l.BilS_Qty_Check,CAST(ISNULL(l.BilS_Qty_Check,0) AS decimal(28,6))-CAST(ISNULL(l.BilS_Qty_Old,0) AS decimal(28,6)) AS BilS_Qty_Balacn,
                s.Shop_ID,s.Shop_Name,s.Shop_Address,s.Shop_Address2,s.Shop_Phone,N'' AS Shop_Detail,p.P_ID,p.P_Name,p.P_GrName,p.P_Unit,p.P_Type
                FROM TB_Bil_Check_Stock h JOIN TB_Bil_Check_Stock_Sub_Bakup l ON l.BilS_ID=h.Bil_ID AND l.BilS_Shop_ID=h.Bil_Shop_ID
                OUTER APPLY dbo.fn_SC_Document_Shop('CHECK_STOCK',h.Bil_Shop_ID,h.Bil_ID)s
                JOIN TB_Product p ON p.P_ID=l.BilS_Prd_ID WHERE h.Bil_ID=@bill AND h.Bil_Shop_ID=@shop ORDER BY p.P_Name", "@bill", bill, "@shop", shop)
            If report.Rows.Count = 0 Then Return report
            If Convert.ToString(report.Rows(0)("Bil_Status")).StartsWith("ตรวจนับ v2") Then
                Dim all = CountTable(db, Nothing, "SELECT l.BilS_Prd_ID,l.BilS_SN,1 AS Expected FROM TB_Bil_Check_Stock_Sub_SumSet l WHERE l.BilS_Shop_ID=@shop AND l.BilS_ID=@bill
                    UNION ALL SELECT l.BilS_Prd_ID,l.BilS_SN,0 FROM TB_Bil_Check_Stock_Sub l WHERE l.BilS_Shop_ID=@shop AND l.BilS_ID=@bill AND NULLIF(NULLIF(l.BilS_SN,N'-'),N'') IS NOT NULL", "@shop", shop, "@bill", bill)
                For Each row As DataRow In report.Rows
                    If CStr(row("P_Type")) = SerialType Then
                        Dim product = CStr(row("P_ID"))
                        Dim expectedRows = all.AsEnumerable().Where(Function(r) CStr(r("BilS_Prd_ID")) = product AndAlso CInt(r("Expected")) = 1).Select(Function(r) CStr(r("BilS_SN"))).ToArray()
                        Dim countedRows = all.AsEnumerable().Where(Function(r) CStr(r("BilS_Prd_ID")) = product AndAlso CInt(r("Expected")) = 0).Select(Function(r) CStr(r("BilS_SN"))).ToArray()
                        ' Appends counts to the product name. For example, expected {S1,S2,S3} and
                        ' counted {S2,S3,S9} give 2 matched, 1 missing and 1 outside.
                        row("P_Name") = CStr(row("P_Name")) & vbCrLf & "Serial ตรง " & expectedRows.Intersect(countedRows, StringComparer.OrdinalIgnoreCase).Count() &
                            " / ขาด " & expectedRows.Except(countedRows, StringComparer.OrdinalIgnoreCase).Count() &
                            " / นอกยอด " & countedRows.Except(expectedRows, StringComparer.OrdinalIgnoreCase).Count()
                    End If
                    ' Prefixes the remark with the saved status and, when present, the reference
                    ' time, followed by the user's own remark.
                    row("Bil_Remark") = "ผลตรวจนับเท่านั้น ไม่ปรับสต็อก · " & CStr(row("Bil_Status")) &
                        If(row.IsNull("Bil_DateTime"), "", " · อ้างอิง " & CDate(row("Bil_DateTime")).ToString("dd/MM/yyyy HH:mm")) & vbCrLf & Convert.ToString(row("Bil_Remark"))
                Next
            End If
            Return report
        End Using
    End Function

    ''' <summary>
    ''' Throws when the document has no comparison rows. Otherwise it binds the table to
    ''' Print_Preview_Check_Stock and shows it modally in the frm_Repot_Print_Preview viewer.
    ''' </summary>
    Friend Sub PrintCountDocument(bill As String, shop As String)
        Dim report = ReadCountReport(bill, shop)
        If report.Rows.Count = 0 Then Throw New InvalidOperationException("ไม่พบข้อมูลใบตรวจนับสำหรับพิมพ์")
        Dim document As New Print_Preview_Check_Stock() With {.DataSource = report}
        With frm_Repot_Print_Preview
            .ReportViewer_PrintPreview.ReportSource = New InstanceReportSource() With {.ReportDocument = document}
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()
        End With
    End Sub
End Class
