' Handles stock receipt bills: creating a new bill (a header in TB_Bil_RCV, stock lines in
' TB_BilS_in_Out and serial registry rows in TB_Product_SN) and editing an existing one. New bills
' are written by Insert_into through the shared Sql/cmd globals. Edits follow a strict order.
' BeginReceiptEditLoad or CaptureReceiptEdit fingerprints the stored header and lines, the Shown
' handler re-reads them and locks the form if anything differs, and SaveReceiptEditCore re-checks
' everything inside one serializable transaction before it writes. The receiptEdit* fields carry
' that state from load to save, and Clear_TextBox wipes it through ResetReceiptEditState.
' ListView1 holds product rows and ListView2 holds serial rows.
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports System.Globalization
Imports System.Security.Cryptography
Imports System.Text

Public Class frm_Bil_Recive_Ad

    ''' <summary>
    ''' Running number for the next bill, set by genarate_ID_Auto and written as RowsID by
    ''' Insert_into, so it must be generated for the current shop before a new bill is saved.
    ''' </summary>
    Dim RowsID As Integer = 0
    ''' <summary>
    ''' VAT rate used only by the on-screen totals in Calcultor_Total; SaveReceiptEditCore uses its
    ''' own literal 7 when it recomputes the stored totals.
    ''' </summary>
    Dim VatPersen As Double = 7
    Dim TotalDiscount As Double = 0

    ''' <summary>
    ''' Display totals recomputed by Calcultor_Total as Double; the edit save ignores them and
    ''' recalculates in Decimal.
    ''' </summary>
    Dim TotalQTY As Double
    Dim TotalPrice As Double
    Dim TotalPriceNext As Double
    Dim TotalExVat As Double
    Dim TotalVat As Double
    Dim TotalNextvat As Double

    ''' <summary>
    ''' Shop and bill of the bill being edited, taken from the stored header when it is captured;
    ''' the save rejects the edit if the textboxes no longer match them.
    ''' </summary>
    Dim receiptEditShop As String = ""
    Dim receiptEditBill As String = ""
    ''' <summary>
    ''' SHA-256 fingerprint of the header and line rows at capture time; empty means nothing was
    ''' captured, and every edit check then refuses.
    ''' </summary>
    Dim receiptEditVersion As String = ""
    ''' <summary>
    ''' Non-empty text means editing is refused; it holds the reason, which is shown as the tooltip
    ''' and used as the save error.
    ''' </summary>
    Dim receiptEditBlocked As String = ""
    ''' <summary>
    ''' Re-entry guard so a second save click while one is running returns at once.
    ''' </summary>
    Dim receiptEditSaving As Boolean
    ''' <summary>
    ''' Shop box enabled state saved by the Shown handler, so the reset can restore exactly what the
    ''' load handler set.
    ''' </summary>
    Dim receiptShopWasEnabled As Boolean
    Dim receiptEditWasShown As Boolean

    ''' <summary>
    ''' One bill line in a comparable form: Serial is "-" for general stock, and serial lines always
    ''' carry Qty 1.
    ''' </summary>
    Private Class ReceiptEditLine
        Public Product As String
        Public Serial As String
        Public Qty As Decimal
        Public Cost As Decimal
    End Class

    ''' <summary>
    ''' An empty switch setting means the shared Cn connection string is used; otherwise the string
    ''' is built from the stored server settings. Callers open their own connection with it,
    ''' separate from the shared Cn/Cn2 objects.
    ''' </summary>
    Private Function ReceiptConnectionText() As String
        If My.Settings.Swicht_ConnectionString_Control = "" Then Return Cn.ConnectionString
        Dim builder As New SqlConnectionStringBuilder With {.DataSource = My.Settings.ServerName_Cn_Control, .InitialCatalog = My.Settings.Databass_Cn_Control, .UserID = My.Settings.UserName_Cn_Control, .Password = My.Settings.Password_Cn_Control}
        Return builder.ConnectionString
    End Function

    ''' <summary>
    ''' Arguments come in name/value pairs (name at even index, value right after), so an odd count
    ''' fails on the missing value. AddWithValue takes each parameter type from the value passed.
    ''' </summary>
    Private Function ReceiptCommand(db As SqlConnection, tx As SqlTransaction, sqlText As String, ParamArray args() As Object) As SqlCommand
        Dim cmd As New SqlCommand(sqlText, db, tx) With {.CommandTimeout = 120}
        For i = 0 To args.Length - 1 Step 2
            cmd.Parameters.AddWithValue(CStr(args(i)), args(i + 1))
        Next
        Return cmd
    End Function

    ''' <summary>
    ''' The ParamArray is passed on as it is, so the same name/value pairs reach ReceiptCommand.
    ''' </summary>
    Private Function ReceiptTable(db As SqlConnection, tx As SqlTransaction, sqlText As String, ParamArray args() As Object) As DataTable
        Using cmd = ReceiptCommand(db, tx, sqlText, args), da As New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            da.Fill(dt)
            Return dt
        End Using
    End Function

    ''' <summary>
    ''' A query that returns no row gives Nothing, which Convert.ToInt32 turns into 0; callers only
    ''' send COUNT or 0/1 style queries.
    ''' </summary>
    Private Function ReceiptScalar(db As SqlConnection, tx As SqlTransaction, sqlText As String, ParamArray args() As Object) As Integer
        Using cmd = ReceiptCommand(db, tx, sqlText, args)
            Return Convert.ToInt32(cmd.ExecuteScalar())
        End Using
    End Function

    ''' <summary>
    ''' Returns the affected row count; the callers require exactly 1 for single-row writes and
    ''' throw otherwise.
    ''' </summary>
    Private Function ReceiptWrite(db As SqlConnection, tx As SqlTransaction, sqlText As String, ParamArray args() As Object) As Integer
        Using cmd = ReceiptCommand(db, tx, sqlText, args)
            Return cmd.ExecuteNonQuery()
        End Using
    End Function

    ''' <summary>
    ''' Builds a text image of every row and hashes it, so any change to any column value, row count
    ''' or added row changes the result.
    ''' </summary>
    Private Function ReceiptFingerprint(ParamArray tables() As DataTable) As String
        Dim sb As New StringBuilder
        For Each dt In tables
            Dim rows As New List(Of String)
            For Each r As DataRow In dt.Rows
                Dim rowText As New StringBuilder
                For Each c As DataColumn In dt.Columns
                    ' Each value becomes text that does not depend on the machine culture: DBNull
                    ' as NULL, bytes as Base64, dates in round-trip "O" form, everything else
                    ' through the invariant culture.
                    Dim v = r(c)
                    Dim t As String
                    If IsDBNull(v) Then
                        t = "NULL"
                    ElseIf TypeOf v Is Byte() Then
                        t = Convert.ToBase64String(DirectCast(v, Byte()))
                    ElseIf TypeOf v Is Date Then
                        t = DirectCast(v, Date).ToString("O", CultureInfo.InvariantCulture)
                    Else
                        t = Convert.ToString(v, CultureInfo.InvariantCulture)
                    End If
                    ' Each value is written as name:length:text; the length prefix keeps
                    ' neighbouring values from blurring, e.g. Bil_ID "S1-RV0000001" gives
                    ' "Bil_ID:12:S1-RV0000001;".
                    rowText.Append(c.ColumnName).Append(":"c).Append(t.Length).Append(":"c).Append(t).Append(";"c)
                Next
                rows.Add(rowText.ToString())
            Next
            ' Ordinal sorting makes the hash independent of the order the server returns rows in;
            ' the row count is prefixed so tables stay separated.
            rows.Sort(StringComparer.Ordinal)
            sb.Append(dt.Rows.Count).Append("|"c).Append(String.Join(vbLf, rows)).Append(vbCrLf)
        Next
        ' The fingerprint depends on the full SELECT * column list, so every caller must read the
        ' same two tables with the same filter for the hashes to be comparable.
        Using sha = SHA256.Create()
            Return Convert.ToBase64String(sha.ComputeHash(Encoding.UTF8.GetBytes(sb.ToString())))
        End Using
    End Function

    ''' <summary>
    ''' True when the bill appears as a web document or as its reversal code for that shop; when the
    ''' web table does not exist the query returns 0, so the bill counts as not web-managed.
    ''' </summary>
    Private Function ReceiptWebManaged(db As SqlConnection, tx As SqlTransaction, shop As String, bill As String) As Boolean
        Return ReceiptScalar(db, tx, "IF OBJECT_ID('dbo.TB_AW_Web_Document','U') IS NULL SELECT 0 ELSE SELECT COUNT(*) FROM TB_AW_Web_Document WHERE Shop_ID=@shop AND (Document_Code=@bill OR Reversal_Code=@bill)", "@shop", shop, "@bill", bill) > 0
    End Function

    ''' <summary>
    ''' Entry point used before showing the form in edit mode. It clears the old state, then
    ''' captures on a private connection after the shop cycle scope is applied. Failures do not
    ''' throw: they become the blocked reason, and the Shown handler then disables editing.
    ''' </summary>
    Friend Sub BeginReceiptEditLoad(bill As String)
        receiptEditShop = ""
        ' Shop is cleared here and only refilled by a successful capture, so a failed load leaves
        ' no shop for the save check to match.
        receiptEditBill = bill.Trim()
        receiptEditVersion = ""
        receiptEditBlocked = ""
        Try
            Using db As New SqlConnection(ReceiptConnectionText)
                db.Open()
                M_Shop_Cycle.ApplyShopCycleScope(db, M_Shop_Cycle.ResolveCycleActor(db), False)
                CaptureReceiptEdit(db, receiptEditBill)
            End Using
        Catch ex As Exception
            receiptEditBlocked = "ตรวจสอบบิลรับเข้าไม่สำเร็จ กรุณาเปิดใหม่: " & ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Can also be called by other code on an open connection; it fills shop, bill and fingerprint
    ''' and throws when the header is missing or ambiguous.
    ''' </summary>
    Friend Sub CaptureReceiptEdit(db As SqlConnection, bill As String)
        receiptEditBill = bill.Trim()
        receiptEditVersion = ""
        receiptEditBlocked = ""
        ' The header is found by bill number alone and must be unique; the shop is then read from
        ' that row rather than from the form.
        Dim headers = ReceiptTable(db, Nothing, "SELECT * FROM TB_Bil_RCV WHERE Bil_ID=@bill", "@bill", receiptEditBill)
        If headers.Rows.Count <> 1 Then Throw New InvalidOperationException("เลขบิลไม่ชัดเจนหรือไม่พบข้อมูล กรุณาเปิดบิลใหม่")
        receiptEditShop = CStr(headers.Rows(0)("Bil_Shop_ID"))
        ' A web-managed bill is marked blocked but the fingerprint is still taken, so it can still
        ' be opened, viewed and printed.
        If ReceiptWebManaged(db, Nothing, receiptEditShop, receiptEditBill) Then
            receiptEditBlocked = "บิลรับเข้าจากเว็บไซต์: เปิดดูและพิมพ์ได้ แต่แก้ไขผ่านโปรแกรมเดิมไม่ได้ กรุณาจัดการที่หน้าเอกสารรับเข้าบนเว็บไซต์"
        End If
        Dim lines = ReceiptTable(db, Nothing, "SELECT * FROM TB_BilS_in_Out WHERE BilS_Shop_ID=@shop AND BilS_ID=@bill", "@shop", receiptEditShop, "@bill", receiptEditBill)
        receiptEditVersion = ReceiptFingerprint(headers, lines)
    End Sub

    ''' <summary>
    ''' Only runs in edit mode, recognised by the save button text. It re-reads header and lines by
    ''' shop and bill and compares the fingerprint with the one taken at load, so a bill changed
    ''' between load and display is locked.
    ''' </summary>
    Private Sub ReceiptEditShown(sender As Object, e As EventArgs) Handles MyBase.Shown
        If btn_Save.Text <> "แก้ไขข้อมูล" Then Return
        ' Remembered before the shop box is forced off, so ResetReceiptEditState can put back the
        ' state the load handler chose from the user's rights.
        receiptShopWasEnabled = Txt_Shop_ID.Enabled
        receiptEditWasShown = True
        Try
            ' The bill box must still show the captured bill and a fingerprint must exist,
            ' otherwise the form was not opened through the capture path.
            If receiptEditBill <> Txt_Bil_ID.Text.Trim() OrElse receiptEditVersion = "" Then Throw New InvalidOperationException("กรุณาปิดแล้วเปิดบิลจากรายการรับเข้าใหม่")
            Using db As New SqlConnection(ReceiptConnectionText)
                db.Open()
                M_Shop_Cycle.ApplyShopCycleScope(db, M_Shop_Cycle.ResolveCycleActor(db), False)
                Dim headers = ReceiptTable(db, Nothing, "SELECT * FROM TB_Bil_RCV WHERE Bil_Shop_ID=@shop AND Bil_ID=@bill", "@shop", receiptEditShop, "@bill", receiptEditBill)
                Dim lines = ReceiptTable(db, Nothing, "SELECT * FROM TB_BilS_in_Out WHERE BilS_Shop_ID=@shop AND BilS_ID=@bill", "@shop", receiptEditShop, "@bill", receiptEditBill)
                If ReceiptFingerprint(headers, lines) <> receiptEditVersion Then Throw New InvalidOperationException("บิลเปลี่ยนระหว่างโหลด กรุณาปิดแล้วเปิดใหม่")
            End Using
        Catch ex As Exception
            ' Any failure here, including a database error, only blocks the edit; the form still
            ' opens for viewing.
            receiptEditBlocked = ex.Message
        End Try
        ' Shop and bill are locked in edit mode because the save compares them with the captured
        ' values.
        Txt_Bil_ID.Enabled = False
        Txt_Shop_ID.Enabled = False
        If receiptEditBlocked <> "" Then
            btn_Save.Enabled = False
            Btn_Ad_Prd.Enabled = False
            Btn_Delete.Enabled = False
            ' The web-managed reason from CaptureReceiptEdit contains the web-site word, which
            ' picks the web message; every other reason gets the generic "close and reopen" text.
            Lbl_Arert.Text = If(receiptEditBlocked.Contains("เว็บไซต์"), "บิลจากเว็บ: เปิดดู/พิมพ์ได้ กรุณาจัดการที่เว็บไซต์", "ไม่สามารถแก้ไขบิลนี้ได้ กรุณาปิดแล้วเปิดใหม่")
            Lbl_Arert.ToolTip = receiptEditBlocked
            Lbl_Arert.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Returns the form to new-bill state; the alert label text is set back to the serial-movement
    ''' message it had before.
    ''' </summary>
    Private Sub ResetReceiptEditState()
        receiptEditShop = "" : receiptEditBill = "" : receiptEditVersion = "" : receiptEditBlocked = ""
        Txt_Bil_ID.Enabled = True : Btn_Ad_Prd.Enabled = True : Btn_Delete.Enabled = True
        Lbl_Arert.Text = "ไม่สามารถแก้ไขได้ เนื่องจาก Serial มีการเคลื่อนไหวต่อแล้ว" : Lbl_Arert.ToolTip = ""
        ' Only restores the shop box if the Shown handler saved its state, otherwise it keeps what
        ' the load handler set.
        If receiptEditWasShown Then Txt_Shop_ID.Enabled = receiptShopWasEnabled
        receiptEditWasShown = False
    End Sub

    ''' <summary>
    ''' Parses with the current culture and NumberStyles.Number, so "1,234.50" is accepted.
    ''' Negatives always fail, and with positive True zero fails too, e.g. a quantity of "0".
    ''' </summary>
    Private Function ReceiptNumber(text As String, label As String, positive As Boolean) As Decimal
        Dim parsed As Decimal
        If Not Decimal.TryParse(text, NumberStyles.Number, CultureInfo.CurrentCulture, parsed) OrElse parsed < 0 OrElse (positive AndAlso parsed = 0) Then Throw New InvalidOperationException(label & " ไม่ถูกต้อง")
        Return parsed
    End Function

    ''' <summary>
    ''' Runs the edit in its own connection with the shop cycle scope applied. It returns True only
    ''' after a commit. On any error the user is told nothing was saved, because SaveReceiptEditCore
    ''' has rolled back, and False is returned.
    ''' </summary>
    Private Function SaveReceiptEditAtomic() As Boolean
        If receiptEditSaving Then Return False
        receiptEditSaving = True
        Cursor.Current = Cursors.WaitCursor
        Try
            Using db As New SqlConnection(ReceiptConnectionText)
                db.Open()
                M_Shop_Cycle.ApplyShopCycleScope(db, M_Shop_Cycle.ResolveCycleActor(db), False)
                SaveReceiptEditCore(db)
            End Using
            Return True
        Catch ex As Exception
            M_cd.msg_confirm("ไม่สามารถแก้ไขบิลรับเข้าได้ ข้อมูลการแก้ไขครั้งนี้ไม่ได้ถูกบันทึก: " & ex.Message, "แจ้งเตือน")
            Return False
        Finally
            ' Reset in Finally so a failed save does not leave the guard set and block later
            ' saves.
            receiptEditSaving = False
            Cursor.Current = Cursors.Default
        End Try
    End Function

    ''' <summary>
    ''' Writes the edited bill in one serializable transaction. Inside it: take the app locks,
    ''' re-verify the bill against the captured fingerprint, build the wanted lines from the two
    ''' list views, diff them against the stored lines, check serial and stock rules, then update,
    ''' delete and insert lines and registry rows, rewrite the header and refresh stock balances.
    ''' Any exception rolls everything back.
    ''' </summary>
    Friend Sub SaveReceiptEditCore(db As SqlConnection)
        Using tx = db.BeginTransaction(IsolationLevel.Serializable)
            Try
                ' Two exclusive app locks owned by the transaction are taken in the same order
                ' each time, waiting up to 10 seconds each. A negative result raises error 51001,
                ' which aborts the save. Both locks are released at commit or rollback.
                ReceiptWrite(db, tx, "DECLARE @r INT; EXEC @r=sp_getapplock @Resource=N'ralsania.serial.units',@LockMode='Exclusive',@LockOwner='Transaction',@LockTimeout=10000; IF @r<0 THROW 51001,N'มีผู้ใช้งานกำลังบันทึก Serial กรุณาลองใหม่',1; EXEC @r=sp_getapplock @Resource=N'ralsania.serial.posting',@LockMode='Exclusive',@LockOwner='Transaction',@LockTimeout=10000; IF @r<0 THROW 51001,N'มีผู้ใช้งานกำลังบันทึกสต็อก กรุณาลองใหม่',1;")
                Dim shop As String = Txt_Shop_ID.Text.Trim(), bill As String = Txt_Bil_ID.Text.Trim()
                ' The document guard check, the web check, the blocked reason and the captured
                ' shop/bill are all checked again inside the transaction, after the locks are
                ' held.
                M_Serial_Document_Guard.AssertSerialDocumentEditable("RCV", shop, bill, db, tx)
                If ReceiptWebManaged(db, tx, shop, bill) Then Throw New InvalidOperationException("บิลจากเว็บไซต์แก้ไขผ่านโปรแกรมเดิมไม่ได้ กรุณาจัดการที่หน้าเอกสารรับเข้าบนเว็บไซต์")
                If receiptEditBlocked <> "" Then Throw New InvalidOperationException(receiptEditBlocked)
                If receiptEditVersion = "" OrElse shop <> receiptEditShop OrElse bill <> receiptEditBill Then Throw New InvalidOperationException("ข้อมูลต้นทางไม่ตรงกับบิลที่เปิด กรุณาเปิดบิลใหม่")

                ' UPDLOCK,HOLDLOCK keeps the header and line rows locked until commit, so nobody
                ' else can change them between the fingerprint check and the writes.
                Dim headers = ReceiptTable(db, tx, "SELECT * FROM TB_Bil_RCV WITH(UPDLOCK,HOLDLOCK) WHERE Bil_Shop_ID=@shop AND Bil_ID=@bill", "@shop", shop, "@bill", bill)
                Dim lines = ReceiptTable(db, tx, "SELECT * FROM TB_BilS_in_Out WITH(UPDLOCK,HOLDLOCK) WHERE BilS_Shop_ID=@shop AND BilS_ID=@bill", "@shop", shop, "@bill", bill)
                If headers.Rows.Count <> 1 OrElse Convert.ToString(headers.Rows(0)("Bil_Status")) <> "รับเข้า" Then Throw New InvalidOperationException("บิลไม่อยู่ในสถานะรับเข้า")
                ' Optimistic concurrency check: any difference from the rows seen at load means
                ' another change happened, and the save stops.
                If ReceiptFingerprint(headers, lines) <> receiptEditVersion Then Throw New InvalidOperationException("บิลถูกแก้ไขโดยผู้ใช้อื่น กรุณาปิดแล้วเปิดใหม่")
                If ListView1.Items.Count = 0 OrElse Txt_DL_ID.Text.Trim() = "" Then Throw New InvalidOperationException("ระบุสินค้าและผู้จำหน่ายก่อนบันทึก")

                ' Product id to wanted line from ListView1 (column 1 product, 3 quantity, 5 cost);
                ' keys ignore case, so "a1" and "A1" count as duplicates.
                Dim desired As New Dictionary(Of String, ReceiptEditLine)(StringComparer.OrdinalIgnoreCase)
                Dim typeByProduct As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                For Each item As ListViewItem In ListView1.Items
                    Dim product = item.SubItems(1).Text.Trim()
                    If desired.ContainsKey(product) Then Throw New InvalidOperationException("รหัสสินค้าในบิลซ้ำ: " & product)
                    ' Each product row is locked and must exist exactly once with one of the two
                    ' supported stock types; quantity must be above zero and cost zero or more.
                    Dim products = ReceiptTable(db, tx, "SELECT P_Type FROM TB_Product WITH(UPDLOCK,HOLDLOCK) WHERE P_ID=@id", "@id", product)
                    If products.Rows.Count <> 1 Then Throw New InvalidOperationException("ไม่พบรหัสสินค้า หรือรหัสซ้ำ: " & product)
                    Dim productType = CStr(products.Rows(0)("P_Type"))
                    If productType <> "สต็อกทั่วไป" AndAlso productType <> "สต็อกซีเรียลนัมเบอร์" Then Throw New InvalidOperationException("ประเภทสินค้าไม่รองรับ: " & product)
                    desired.Add(product, New ReceiptEditLine With {.Product = product, .Qty = ReceiptNumber(item.SubItems(3).Text, "จำนวน " & product, True), .Cost = ReceiptNumber(item.SubItems(5).Text, "ต้นทุน " & product, False)})
                    typeByProduct.Add(product, productType)
                Next

                ' Wanted stock lines keyed as product, tab, serial, built from ListView2 (column 1
                ' product, 3 serial, 4 cost).
                Dim desiredLines As New Dictionary(Of String, ReceiptEditLine)(StringComparer.OrdinalIgnoreCase)
                Dim usedSerials As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
                For Each item As ListViewItem In ListView2.Items
                    Dim product = item.SubItems(1).Text.Trim(), serial = item.SubItems(3).Text.Trim()
                    ' A serial must belong to a serial-type product present in ListView1, must be
                    ' non-empty, not "-" and at most 50 characters, must be unique within the
                    ' bill, and its cost must equal the product's cost.
                    If Not desired.ContainsKey(product) OrElse typeByProduct(product) <> "สต็อกซีเรียลนัมเบอร์" Then Throw New InvalidOperationException("Serial ไม่มีสินค้าในบิล: " & serial)
                    If serial = "" OrElse serial = "-" OrElse serial.Length > 50 OrElse Not usedSerials.Add(serial) Then Throw New InvalidOperationException("Serial ว่าง ยาวเกินกำหนด หรือซ้ำ: " & serial)
                    If ReceiptNumber(item.SubItems(4).Text, "ต้นทุน Serial", False) <> desired(product).Cost Then Throw New InvalidOperationException("ต้นทุน Serial ไม่ตรงกับรายการสินค้า: " & serial)
                    desiredLines.Add(product & vbTab & serial, New ReceiptEditLine With {.Product = product, .Serial = serial, .Qty = 1D, .Cost = desired(product).Cost})
                Next
                ' A general product becomes one line keyed with "-". For a serial product the
                ' quantity must equal the number of its serials, e.g. quantity 3 with only 2
                ' serials throws.
                For Each line In desired.Values
                    If typeByProduct(line.Product) = "สต็อกทั่วไป" Then
                        desiredLines.Add(line.Product & vbTab & "-", New ReceiptEditLine With {.Product = line.Product, .Serial = "-", .Qty = line.Qty, .Cost = line.Cost})
                    Else
                        Dim count = desiredLines.Values.Where(Function(l) String.Equals(l.Product, line.Product, StringComparison.OrdinalIgnoreCase)).Count()
                        If line.Qty <> count Then Throw New InvalidOperationException("จำนวนสินค้าไม่ตรงกับ Serial: " & line.Product)
                    End If
                Next

                ' Stored lines keyed the same way as the wanted lines. existingProducts starts
                ' with the wanted products so that every product on either side gets the stock
                ' check and balance refresh.
                Dim existing As New Dictionary(Of String, ReceiptEditLine)(StringComparer.OrdinalIgnoreCase)
                Dim existingProducts As New HashSet(Of String)(desired.Keys, StringComparer.OrdinalIgnoreCase)
                For Each r As DataRow In lines.Rows
                    Dim product = CStr(r("BilS_Prd_ID")), serial = Convert.ToString(r("BilS_SN")), key = product & vbTab & serial
                    ' A stored line with an empty serial, a repeated key or any issued quantity is
                    ' treated as corrupt and stops the edit.
                    If serial = "" OrElse existing.ContainsKey(key) OrElse Convert.ToDecimal(If(IsDBNull(r("BilS_Qty_Out")), 0, r("BilS_Qty_Out"))) <> 0D Then Throw New InvalidOperationException("รายการเดิมผิดปกติ ต้องให้ผู้ดูแลตรวจสอบก่อนแก้")
                    Dim oldLine As New ReceiptEditLine With {.Product = product, .Serial = serial, .Qty = Convert.ToDecimal(r("BilS_Qty_in")), .Cost = Convert.ToDecimal(r("BilS_PriceC"))}
                    Dim productType As String
                    ' A product that was removed from the form is not in typeByProduct, so its
                    ' type is read and locked here.
                    If typeByProduct.ContainsKey(product) Then
                        productType = typeByProduct(product)
                    Else
                        Dim products = ReceiptTable(db, tx, "SELECT P_Type FROM TB_Product WITH(UPDLOCK,HOLDLOCK) WHERE P_ID=@id", "@id", product)
                        If products.Rows.Count <> 1 Then Throw New InvalidOperationException("ข้อมูลสินค้าเดิมไม่ครบ: " & product)
                        productType = CStr(products.Rows(0)("P_Type"))
                    End If
                    ' A stored line's serial form must still match its product type: "-" only for
                    ' general stock, real serials only for serial stock, and the quantity must be
                    ' positive.
                    If oldLine.Qty <= 0 OrElse (serial <> "-" AndAlso productType <> "สต็อกซีเรียลนัมเบอร์") OrElse (serial = "-" AndAlso productType <> "สต็อกทั่วไป") Then Throw New InvalidOperationException("ประเภทหรือจำนวนสินค้าเดิมเปลี่ยนแปลง ต้องให้ผู้ดูแลตรวจสอบ: " & product)
                    ' ห้ามจำนวน > 1 เพื่อไม่ให้ composite key
                    ' (product\tserial) ทับ Serial เดียวกันแบบเงียบๆ
                    ' จนสต็อก/หัวบิลผิด (Serial ซ้ำ = ของชิ้นเดียว)
                    If serial <> "-" AndAlso oldLine.Qty <> 1D Then Throw New InvalidOperationException("จำนวนต่อ Serial เดิมไม่เท่ากับหนึ่ง")
                    existing.Add(key, oldLine) : existingProducts.Add(product)
                    ' Every stored serial, kept or removed, is re-checked so that a serial that
                    ' has moved on since receipt blocks the edit.
                    If serial <> "-" Then ValidateReceiptSerial(db, tx, shop, bill, product, serial)
                Next
                ' The stored lines must add up to the header quantity, e.g. lines of 2 and 3
                ' against a header of 5; a mismatch or a bill without lines is refused.
                If lines.Rows.Count = 0 OrElse existing.Values.Sum(Function(line) line.Qty) <> Convert.ToDecimal(headers.Rows(0)("Bil_T_Qty")) Then Throw New InvalidOperationException("จำนวนหัวบิลเดิมไม่ตรงกับรายการสต็อก ต้องให้ผู้ดูแลตรวจสอบก่อนแก้")

                ' Only new keys are checked. A serial already used anywhere, including on this
                ' bill under another product, is rejected, as is any serial known to the web
                ' serial table.
                For Each pair In desiredLines
                    Dim line = pair.Value
                    If existing.ContainsKey(pair.Key) Then Continue For
                    If line.Serial <> "-" AndAlso (ReceiptScalar(db, tx, "SELECT COUNT(*) FROM TB_Product_SN WITH(UPDLOCK,HOLDLOCK) WHERE PSN_SN=@sn", "@sn", line.Serial) <> 0 OrElse ReceiptScalar(db, tx, "SELECT COUNT(*) FROM TB_BilS_in_Out WITH(UPDLOCK,HOLDLOCK) WHERE BilS_SN=@sn", "@sn", line.Serial) <> 0) Then Throw New InvalidOperationException("Serial ถูกใช้ในระบบแล้ว: " & line.Serial)
                    If line.Serial <> "-" AndAlso ReceiptScalar(db, tx, "IF OBJECT_ID('dbo.TB_AW_Serial_Unit','U') IS NULL SELECT 0 ELSE SELECT COUNT(*) FROM TB_AW_Serial_Unit WITH(UPDLOCK,HOLDLOCK) WHERE Serial_No=@sn", "@sn", line.Serial) > 0 Then Throw New InvalidOperationException("Serial จากระบบเว็บต้องรับเข้าผ่านเว็บไซต์: " & line.Serial)
                Next
                ' Shop balance per product across all bills, minus this bill's stored quantity
                ' plus the new one, must stay at or above zero. For example, balance 3 with stored
                ' 6 and new 2 gives -1 and throws.
                For Each product In existingProducts
                    Dim old = ReceiptTable(db, tx, "SELECT COALESCE(SUM(COALESCE(BilS_Qty_in,0)-COALESCE(BilS_Qty_Out,0)),0) AS Qty FROM TB_BilS_in_Out WITH(UPDLOCK,HOLDLOCK) WHERE BilS_Shop_ID=@shop AND BilS_Prd_ID=@id", "@shop", shop, "@id", product)
                    Dim oldQty = existing.Values.Where(Function(line) String.Equals(line.Product, product, StringComparison.OrdinalIgnoreCase)).Sum(Function(line) line.Qty)
                    Dim newQty = desiredLines.Values.Where(Function(line) String.Equals(line.Product, product, StringComparison.OrdinalIgnoreCase)).Sum(Function(line) line.Qty)
                    If Convert.ToDecimal(old.Rows(0)("Qty")) - oldQty + newQty < 0 Then Throw New InvalidOperationException("แก้จำนวนแล้วสต็อกติดลบ: " & product)
                Next

                ' Totals are recomputed here in Decimal from the validated lines, not read from
                ' the display boxes; the discount may not exceed the subtotal.
                Dim totalQty = desired.Values.Sum(Function(line) line.Qty), subtotal = desired.Values.Sum(Function(line) line.Qty * line.Cost), discount = ReceiptNumber(Txt_Discount.Text, "ส่วนลด", False)
                If discount > subtotal Then Throw New InvalidOperationException("ส่วนลดเกินยอดสินค้า")
                Dim nextTotal = subtotal - discount, vat As Decimal = 0D, exVat = nextTotal, nextVat = nextTotal
                Select Case Txt_Vat_Type.Text
                    Case "Non-Vat"
                    Case "in-Vat"
                        ' in-Vat takes VAT out of the net total: 1070 gives VAT 70.00 and ex-VAT
                        ' 1000, and the grand total stays 1070.
                        vat = Decimal.Round(nextTotal * 7D / 107D, 2, MidpointRounding.AwayFromZero) : exVat = nextTotal - vat
                    Case "Ex-Vat"
                        ' Ex-Vat adds 7% on top: 1000 gives VAT 70.00 and a grand total of 1070.
                        ' Both cases round to 2 places, away from zero.
                        vat = Decimal.Round(nextTotal * 7D / 100D, 2, MidpointRounding.AwayFromZero) : nextVat = nextTotal + vat
                    Case Else
                        Throw New InvalidOperationException("กรุณาเลือกรูปแบบ VAT")
                End Select

                ' Stored lines that are still wanted get the new cost and quantity. Removed ones
                ' are deleted, and their registry rows are deleted only if they are still in the
                ' in-stock status for this shop and product. Each write must hit exactly one row.
                For Each pair In existing
                    Dim line = pair.Value
                    If desiredLines.ContainsKey(pair.Key) Then
                        Dim newLine = desiredLines(pair.Key)
                        If ReceiptWrite(db, tx, "UPDATE TB_BilS_in_Out SET BilS_PriceC=@cost,BilS_Qty_in=@qty WHERE BilS_Shop_ID=@shop AND BilS_ID=@bill AND BilS_Prd_ID=@id AND BilS_SN=@sn", "@cost", newLine.Cost, "@qty", newLine.Qty, "@shop", shop, "@bill", bill, "@id", line.Product, "@sn", line.Serial) <> 1 Then Throw New InvalidOperationException("รายการสต็อกเปลี่ยนระหว่างบันทึก")
                    Else
                        If ReceiptWrite(db, tx, "DELETE FROM TB_BilS_in_Out WHERE BilS_Shop_ID=@shop AND BilS_ID=@bill AND BilS_Prd_ID=@id AND BilS_SN=@sn", "@shop", shop, "@bill", bill, "@id", line.Product, "@sn", line.Serial) <> 1 Then Throw New InvalidOperationException("ลบรายการสต็อกไม่สำเร็จ")
                        If line.Serial <> "-" AndAlso ReceiptWrite(db, tx, "DELETE FROM TB_Product_SN WHERE PSN_Shop_ID=@shop AND PSN_P_ID=@id AND PSN_SN=@sn AND PSN_Status=N'รับเข้า'", "@shop", shop, "@id", line.Product, "@sn", line.Serial) <> 1 Then Throw New InvalidOperationException("Serial ไม่พร้อมนำออกจากบิล")
                    End If
                Next
                ' New lines are inserted with zero issued quantity, and serial lines also get a
                ' registry row in the in-stock status.
                For Each pair In desiredLines
                    If existing.ContainsKey(pair.Key) Then Continue For
                    Dim line = pair.Value
                    If ReceiptWrite(db, tx, "INSERT INTO TB_BilS_in_Out(BilS_Shop_ID,BilS_ID,BilS_Prd_ID,BilS_SN,BilS_PriceC,BilS_Qty_in,BilS_Qty_Out) VALUES(@shop,@bill,@id,@sn,@cost,@qty,0)", "@shop", shop, "@bill", bill, "@id", line.Product, "@sn", line.Serial, "@cost", line.Cost, "@qty", line.Qty) <> 1 Then Throw New InvalidOperationException("เพิ่มรายการสต็อกไม่สำเร็จ")
                    If line.Serial <> "-" AndAlso ReceiptWrite(db, tx, "INSERT INTO TB_Product_SN(PSN_Shop_ID,PSN_P_ID,PSN_SN,PSN_Status) VALUES(@shop,@id,@sn,N'รับเข้า')", "@shop", shop, "@id", line.Product, "@sn", line.Serial) <> 1 Then Throw New InvalidOperationException("เพิ่ม Serial ไม่สำเร็จ")
                Next

                ' The header is rewritten with the date part only and the recomputed totals; it
                ' must match exactly one row for this shop and bill.
                If ReceiptWrite(db, tx, "UPDATE TB_Bil_RCV SET Bil_Date=@date,Bil_DL_ID=@supplier,Bil_EM1=@em1,Bil_EM2=@em2,Bil_Remark=@remark,Bil_Vat_Type=@vatType,Bil_T_Qty=@qty,Bil_T_PriceC=@subtotal,Bil_Discount=@discount,Bil_T_PriceCNext=@next,Bil_T_PriceCExvat=@exvat,Bil_Vat=@vat,Bil_T_PriceCNext_Vat=@total WHERE Bil_Shop_ID=@shop AND Bil_ID=@bill", "@date", DateTimePicker1.Value.Date, "@supplier", Txt_DL_ID.Text.Trim(), "@em1", Txt_EM_1.Text, "@em2", Txt_EM_2.Text, "@remark", Txt_Remark.Text, "@vatType", Txt_Vat_Type.Text, "@qty", totalQty, "@subtotal", subtotal, "@discount", discount, "@next", nextTotal, "@exvat", exVat, "@vat", vat, "@total", nextVat, "@shop", shop, "@bill", bill) <> 1 Then Throw New InvalidOperationException("แก้ไขหัวบิลไม่สำเร็จ")
                ' When the balance table exists, each touched product's totals are recomputed from
                ' all its TB_BilS_in_Out rows for the shop and then updated or inserted.
                For Each product In existingProducts
                    ReceiptWrite(db, tx, "IF OBJECT_ID('dbo.TB_Stock_Balance_Current','U') IS NOT NULL BEGIN DECLARE @qi FLOAT,@qo FLOAT; SELECT @qi=COALESCE(SUM(COALESCE(BilS_Qty_in,0)),0),@qo=COALESCE(SUM(COALESCE(BilS_Qty_Out,0)),0) FROM TB_BilS_in_Out WHERE BilS_Shop_ID=@shop AND BilS_Prd_ID=@id; IF EXISTS(SELECT 1 FROM TB_Stock_Balance_Current WITH(UPDLOCK,HOLDLOCK) WHERE Shop_ID=@shop AND P_ID=@id) UPDATE TB_Stock_Balance_Current SET T_Qty_in=@qi,T_Qty_Out=@qo,T_Qty_Balacn=@qi-@qo,UpdatedAt=GETDATE() WHERE Shop_ID=@shop AND P_ID=@id ELSE INSERT INTO TB_Stock_Balance_Current(Shop_ID,P_ID,T_Qty_in,T_Qty_Out,T_Qty_Balacn,UpdatedAt) VALUES(@shop,@id,@qi,@qo,@qi-@qo,GETDATE()); END", "@shop", shop, "@id", product)
                Next
                tx.Commit()
            Catch
                Try
                    tx.Rollback()
                Catch
                End Try
                Throw
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Throws unless the serial is exactly one in-stock registry row for this shop and product and
    ''' has no line on any other bill. It must also have no transfer rows, no claim rows (only
    ''' checked when warranty features are on) and no web serial unit. Missing optional tables count
    ''' as zero.
    ''' </summary>
    Private Sub ValidateReceiptSerial(db As SqlConnection, tx As SqlTransaction, shop As String, bill As String, product As String, serial As String)
        Dim map = ReceiptTable(db, tx, "SELECT PSN_Shop_ID,PSN_P_ID,PSN_Status FROM TB_Product_SN WITH(UPDLOCK,HOLDLOCK) WHERE PSN_SN=@sn", "@sn", serial)
        If map.Rows.Count <> 1 OrElse CStr(map.Rows(0)("PSN_Shop_ID")) <> shop OrElse CStr(map.Rows(0)("PSN_P_ID")) <> product OrElse CStr(map.Rows(0)("PSN_Status")) <> "รับเข้า" Then Throw New InvalidOperationException("Serial หาย ซ้ำ หรือไม่อยู่ในสาขาต้นทาง: " & serial)
        If ReceiptScalar(db, tx, "SELECT COUNT(*) FROM TB_BilS_in_Out WITH(UPDLOCK,HOLDLOCK) WHERE BilS_SN=@sn AND NOT(BilS_Shop_ID=@shop AND BilS_ID=@bill)", "@sn", serial, "@shop", shop, "@bill", bill) > 0 Then Throw New InvalidOperationException("Serial มีรายการเคลื่อนไหวต่อแล้ว: " & serial)
        If ReceiptScalar(db, tx, "IF OBJECT_ID('dbo.TB_Bil_Tranfer_Sub','U') IS NULL SELECT 0 ELSE SELECT COUNT(*) FROM TB_Bil_Tranfer_Sub WITH(UPDLOCK,HOLDLOCK) WHERE BilS_SN=@sn", "@sn", serial) > 0 Then Throw New InvalidOperationException("Serial มีรายการโอนแล้ว: " & serial)
        If M_Stock_Read.WarrantyFeaturesEnabled(db.Database) AndAlso
           ReceiptScalar(db, tx, "IF OBJECT_ID('dbo.TB_Bil_Claim_head_sub','U') IS NULL SELECT 0 ELSE SELECT COUNT(*) FROM TB_Bil_Claim_head_sub WITH(UPDLOCK,HOLDLOCK) WHERE BilS_SN=@sn", "@sn", serial) > 0 Then Throw New InvalidOperationException("Serial มีรายการเคลมแล้ว: " & serial)
        If ReceiptScalar(db, tx, "IF OBJECT_ID('dbo.TB_AW_Serial_Unit','U') IS NULL SELECT 0 ELSE SELECT COUNT(*) FROM TB_AW_Serial_Unit WITH(UPDLOCK,HOLDLOCK) WHERE Serial_No=@sn", "@sn", serial) > 0 Then Throw New InvalidOperationException("Serial ผูกระบบเว็บ แก้ไขบิลผ่านโปรแกรมเดิมไม่ได้: " & serial)
    End Sub

    Private Sub frm_Bil_Recive_Ad_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon

        ' Reads the logged-in user's account; Chk_12 equal to "1" lets that user pick a shop, and
        ' any other value locks the shop box. The lookup expects the account row to exist.
        Sql = "select * from tb_User_Account where Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "'"
        Dim dtt As DataTable = cmd_excuteTeDataTable()
        If dtt.Rows(0)("Chk_12") = "1" Then
            Txt_Shop_ID.Enabled = True
        Else
            Txt_Shop_ID.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' A new shop gives a new bill number for that shop.
    ''' </summary>
    Private Sub Txt_Shop_ID_EditValueChanged(sender As Object, e As EventArgs) Handles Txt_Shop_ID.EditValueChanged
        genarate_ID_Auto()
    End Sub

    Private Sub Txt_Bil_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_Bil_ID.ButtonClick
        genarate_ID_Auto()
    End Sub

    ''' <summary>
    ''' Builds the next number as shop, "-RV" and a 7-digit running number, e.g. shop S1 with max 41
    ''' gives S1-RV0000042. Cycle numbering is used when it is ready; an error there ends the method
    ''' without trying the table-based path.
    ''' </summary>
    Friend Sub genarate_ID_Auto()
        Try
            If Txt_Shop_ID.Text <> "" AndAlso M_Shop_Cycle.CycleNumberingReady() Then
                Dim n = M_Shop_Cycle.CycleNumberMax("RCV", Txt_Shop_ID.Text)
                ' A null MaxID means no bill in the cycle yet, so numbering starts at 1.
                RowsID = If(n.Rows(0).IsNull("MaxID"), 1, Convert.ToInt32(n.Rows(0)("MaxID")) + 1)
                Txt_Bil_ID.Text = Txt_Shop_ID.Text & "-RV" & Convert.ToInt32(RowsID).ToString("0000000")
                Return
            End If
        Catch ex As Exception
            msg_error("สร้างเลขเอกสารไม่สำเร็จ: " & ex.Message, "ผิดพลาด")
            Return
        End Try
        ' Fallback path: the next number comes from the largest RowsID of this shop in TB_Bil_RCV,
        ' or 1 when the shop has no bills. Nothing happens when no shop is chosen.
        If Txt_Shop_ID.Text <> "" Then
            Try
                Sql = "select count(RowsID) from TB_Bil_RCV Where Bil_Shop_ID='" & Txt_Shop_ID.Text.Replace("'", "''") & "'"
                If (cmd_excuteScalar() > 0) Then
                    Sql = "select Max(RowsID)as MaxID,getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd from TB_Bil_RCV Where Bil_Shop_ID='" & Txt_Shop_ID.Text.Replace("'", "''") & "'"
                    Dim DT As DataTable = cmd_excuteTeDataTable()
                    RowsID = DT.Rows(0)("Maxid") + 1
                    Txt_Bil_ID.Text = Txt_Shop_ID.Text & "-RV" & RowsID.ToString.PadLeft(7, "0"c)
                Else
                    RowsID = 1
                    Sql = "select getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd"
                    Dim DT As DataTable = cmd_excuteTeDataTable()
                    Txt_Bil_ID.Text = Txt_Shop_ID.Text & "-RV" & "0000001"
                End If

            Catch ex As Exception
                msg_error(" รันหมายเลขผิดพลาด !" & ex.Message, "ผิดพลาด")
                Exit Sub
            End Try
        End If

    End Sub

    Private Sub Btn_Ad_Prd_Click(sender As Object, e As EventArgs) Handles Btn_Ad_Prd.Click


        ' The dialog gets the shop name and a title before it opens modally.
        frm_Product_Select_AdNew_Qty.Lbl_Shop_Name.Text = Txt_Shop_Name.Text
        frm_Product_Select_AdNew_Qty.Text = "เปิดบิลรับเข้าสินค้า"
        frm_Product_Select_AdNew_Qty.ShowDialog()
    End Sub

    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click
        ' A selected product row wins over a selected serial row. Removing a product also removes
        ' its serial rows, then both lists are renumbered from 1 and the totals recomputed.
        If ListView1.SelectedItems.Count > 0 Then
            Dim dd1 = ListView1.SelectedItems(0).SubItems(1).Text
            Dim dd2 = ListView1.SelectedItems(0).SubItems(2).Text
            If (confirm("  เอารายการ ( " & dd1 & " " & dd2 & " ) ออก ใช่หรือไม่ !", "ยืนยัน") = vbYes) Then
                ListView1.SelectedItems(0).Remove()

                Dim i As Integer
                For i = 0 To ListView1.Items.Count - 1
                    ListView1.Items(i).Text = i + (1.ToString)
                Next

                For Each ListViewItem As ListViewItem In ListView2.Items
                    If ListViewItem.SubItems(1).Text = dd1 Then
                        ListViewItem.Remove()
                    End If

                    For i = 0 To ListView2.Items.Count - 1
                        ListView2.Items(i).Text = i + (1.ToString)
                    Next
                Next
                Calcultor_Total()
            Else
                Exit Sub
            End If
        ElseIf ListView2.SelectedItems.Count > 0 Then
            Dim ddd1 = ListView2.SelectedItems(0).SubItems(1).Text
            Dim ddd2 = ListView2.SelectedItems(0).SubItems(3).Text
            If (confirm("  เอารายการ ( " & ddd2 & " ) ออก ใช่หรือไม่ !", "ยืนยัน") = vbYes) Then
                ListView2.SelectedItems(0).Remove()
                Dim i As Integer
                For i = 0 To ListView2.Items.Count - 1
                    ListView2.Items(i).Text = i + (1.ToString)
                Next
                Dim S As Integer = 0
                For i = 0 To ListView2.Items.Count - 1
                    If ListView2.Items(i).SubItems(1).Text = ddd1 Then
                        S = S + 1
                    End If
                Next

                If S >= 1 Then
                    For i = 0 To ListView1.Items.Count - 1
                        If ListView1.Items(i).SubItems(1).Text = ddd1 Then
                            ListView1.Items(i).SubItems(3).Text = S.ToString("#,##0.00")
                            Dim l = CDbl(ListView1.Items(i).SubItems(5).Text) * S
                            ListView1.Items(i).SubItems(6).Text = l.ToString("#,##0.00")
                        End If
                    Next
                Else
                    For i = 0 To ListView1.Items.Count - 1
                        Try
                            If ListView1.Items(i).SubItems(1).Text = ddd1 Then
                                ListView1.Items(i).Remove()
                            End If
                        Catch ex As Exception

                        End Try
                    Next

                    For i = 0 To ListView1.Items.Count - 1
                        ListView1.Items(i).Text = i + (1.ToString)
                    Next
                End If

                S = 0
                Calcultor_Total()
            Else
                Exit Sub
            End If

        End If
    End Sub

    ''' <summary>
    ''' Closing empties the shop first, so the ID regeneration inside Clear_TextBox does nothing. It
    ''' then clears the product picker grid and refreshes the receipt list form.
    ''' </summary>
    Private Sub frm_Bil_Recive_Ad_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Txt_Shop_ID.Text = ""
        Txt_Shop_Name.Text = ""
        Clear_TextBox()
        frm_Product_Select.DataGridView1.Rows.Clear()

        frm_Bil_Recive_List.Search_Data()

    End Sub

    ''' <summary>
    ''' Puts the form back into new-bill mode: button text "บันทึกข้อมูล", empty lists and a cleared
    ''' edit state. This is also what ends an edit after saving.
    ''' </summary>
    Private Sub Clear_TextBox()
        DateTimePicker1.Value = Today
        Txt_Bil_ID.Text = ""
        genarate_ID_Auto()
        Txt_DL_ID.Text = ""
        Txt_DL_Name.Text = ""
        Txt_EM_1.Text = ""
        Txt_EM_2.Text = ""
        Txt_Remark.Text = ""

        ListView1.Items.Clear()
        ListView2.Items.Clear()

        Calcultor_Total()

        Lbl_Arert.Visible = False
        btn_Save.Enabled = True
        btn_Save.Text = "บันทึกข้อมูล"
        btn_Save.ForeColor = Color.Blue
        ResetReceiptEditState()
    End Sub

    ''' <summary>
    ''' Display totals in Double: quantity from ListView1 column 3 and amount from column 6. A
    ''' discount that fails to convert counts as 0.
    ''' </summary>
    Friend Sub Calcultor_Total()
        TotalQTY = Sum_Column_Currency(ListView1, 3)
        TotalPrice = Sum_Column_Currency(ListView1, 6)

        Txt_Total_Qty.Text = TotalQTY.ToString("#,##0.00")
        Txt_Total_Price.Text = TotalPrice.ToString("#,##0.00")

        Try
            TotalDiscount = Txt_Discount.Text
        Catch ex As Exception
            TotalDiscount = 0.0
        End Try

        TotalPriceNext = TotalPrice - TotalDiscount

        If Txt_Vat_Type.Text = "Non-Vat" Then
            TotalVat = 0.0
            TotalExVat = TotalPriceNext
            TotalNextvat = TotalExVat + TotalVat
            Txt_Total_PriceNext.Text = TotalExVat.ToString("#,##0.00")
            Txt_Total_Ex_Vat.Text = TotalExVat.ToString("#,##0.00")
            Txt_Vat.Text = TotalVat.ToString("#,##0.00")
            Txt_Total_Next_vat.Text = TotalNextvat.ToString("#,##0.00")

        ElseIf Txt_Vat_Type.Text = "in-Vat" Then
            ' in-Vat shows VAT as 7/107 of the net total, e.g. 1070 shows 70.00.
            TotalVat = TotalPriceNext * (VatPersen / 107)
            TotalExVat = TotalPriceNext - TotalVat
            TotalNextvat = TotalExVat + TotalVat
            Txt_Total_PriceNext.Text = TotalPriceNext.ToString("#,##0.00")
            Txt_Total_Ex_Vat.Text = TotalExVat.ToString("#,##0.00")
            Txt_Vat.Text = TotalVat.ToString("#,##0.00")
            Txt_Total_Next_vat.Text = TotalNextvat.ToString("#,##0.00")

        ElseIf Txt_Vat_Type.Text = "Ex-Vat" Then
            TotalVat = TotalPriceNext * VatPersen / 100
            TotalExVat = TotalPriceNext - TotalVat
            TotalNextvat = TotalPriceNext + TotalVat
            Txt_Total_PriceNext.Text = TotalPriceNext.ToString("#,##0.00")
            ' For Ex-Vat the ex-VAT box shows the net total before VAT is added.
            Txt_Total_Ex_Vat.Text = TotalPriceNext.ToString("#,##0.00")
            Txt_Vat.Text = TotalVat.ToString("#,##0.00")
            Txt_Total_Next_vat.Text = TotalNextvat.ToString("#,##0.00")
        End If

        ' Rows are coloured in pairs, white then light yellow; with an odd count the last row
        ' keeps its earlier colour.
        For i As Integer = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items(i).BackColor = Color.White
            ListView1.Items(i + 1).BackColor = Color.LightYellow
        Next
        For i As Integer = 0 To ListView2.Items.Count - 2 Step 2
            ListView2.Items(i).BackColor = Color.White
            ListView2.Items(i + 1).BackColor = Color.LightYellow
        Next

    End Sub

    ''' <summary>
    ''' Text that is not numeric only gives a warning and leaves the totals as they were.
    ''' </summary>
    Private Sub Txt_Discount_TextChanged(sender As Object, e As EventArgs) Handles Txt_Discount.TextChanged
        If IsNumeric(Txt_Discount.Text) = False Then
            msg_confirm("กรุณา ใส่ข้อมูล ให้ถูกต้อง !", "แจ้งเตือน")

            Exit Sub
        Else
            Calcultor_Total()
        End If
    End Sub

    Private Sub Txt_Vat_Type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Txt_Vat_Type.SelectedIndexChanged
        Calcultor_Total()
    End Sub

    ''' <summary>
    ''' Typing is blocked, so the VAT type can only come from the list selection.
    ''' </summary>
    Private Sub Txt_Vat_Type_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Vat_Type.KeyPress
        e.Handled = True
    End Sub

    Private Sub Txt_Shop_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_Shop_ID.ButtonClick
        frm_Select_Shop.Text = "เลือกข้อมูลหน้าร้าน(รับเข้า)"
        frm_Select_Shop.ShowDialog()
    End Sub

    ''' <summary>
    ''' These boxes cannot be typed into; their values come from the selection dialogs or the number
    ''' generator.
    ''' </summary>
    Private Sub Txt_Shop_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Shop_ID.KeyPress, Txt_Bil_ID.KeyPress, Txt_EM_2.KeyPress, Txt_EM_1.KeyPress, Txt_DL_ID.KeyPress
        e.Handled = True
    End Sub

    Private Sub Txt_DL_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_DL_ID.ButtonClick
        frm_Dealer_Select.Text = "เลือกรายชื่อผู้จำหน่าย(รับเข้าจำนวนสินค้า)"
        frm_Dealer_Select.Lbl_Title.Text = "เลือกรายชื่อผู้จำหน่าย"
        frm_Dealer_Select.ShowDialog()
    End Sub

    Private Sub Check_Serial_Show_CheckedChanged(sender As Object, e As EventArgs) Handles Check_Serial_Show.CheckedChanged
        If Check_Serial_Show.Checked = True Then
            GroupControl2.Visible = True
        Else
            GroupControl2.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Required fields are checked first. The button text then picks the mode: new bill, which also
    ''' checks that the bill number is unused for this shop, or edit, which goes through the
    ''' transactional save.
    ''' </summary>
    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click

        If Txt_Shop_ID.Text = "" Then
            msg_confirm("กรุณา ใส่รหัสหน้าร้าน !", "แจ้งเตือน")
            Txt_Shop_ID.Focus()
            Exit Sub
        End If
        If Txt_DL_ID.Text = "" Then
            msg_confirm("กรุณา ใส่รหัสผู้จำหน่าย !", "แจ้งเตือน")
            Txt_DL_ID.Focus()
            Exit Sub
        End If
        If Txt_Bil_ID.Text = "" Then
            msg_confirm("กรุณา ระบุเลขบิล !", "แจ้งเตือน")
            Txt_Bil_ID.Focus()
            Exit Sub
        End If
        If ListView1.Items.Count = 0 Then
            msg_confirm("กรุณา เพิ่มรายการสินค้า !", "แจ้งเตือน")
            Exit Sub
        End If

        If btn_Save.Text = "บันทึกข้อมูล" Then
            Sql = "select count (*) from TB_Bil_RCV where Bil_ID='" & Txt_Bil_ID.Text.Replace("'", "''") & "' AND Bil_Shop_ID='" & Txt_Shop_ID.Text.Replace("'", "''") & "'"
            If cmd_excuteScalar() > 0 Then
                msg_confirm("รหัสซ้ำ คุณไม่สามารถเพิ่ม ID บิล ซ้ำกันได้ !", "แจ้งเตือน")
                Txt_Bil_ID.Select()
                Exit Sub
            End If
            If confirm("คุณต้องการเพิ่มข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
                Exit Sub
            Else
                Insert_into()
            End If
        ElseIf btn_Save.Text = "แก้ไขข้อมูล" Then
            If confirm("คุณต้องการแก้ไขข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
                Exit Sub
            End If
            Update_Table()
        End If

    End Sub

    ''' <summary>
    ''' Inserts the header on the shared Cn or Cn2 (picked by the switch setting) using the display
    ''' totals from the textboxes, parsed with CDbl, and RowsID from the last number generation.
    ''' Then it writes the lines.
    ''' </summary>
    Private Sub Insert_into()
        Cursor.Current = Cursors.WaitCursor
        connect()
        Sql = "insert into TB_Bil_RCV (RowsID,Bil_Shop_ID,Bil_Date,Bil_ID,Bil_DL_ID,Bil_EM1,Bil_EM2,Bil_Remark,Bil_Status,Bil_Vat_Type,Bil_T_Qty,Bil_T_PriceC,Bil_Discount,Bil_T_PriceCNext,Bil_T_PriceCExvat,Bil_Vat,Bil_T_PriceCNext_Vat) values(@RowsID,@Bil_Shop_ID,@Bil_Date,@Bil_ID,@Bil_DL_ID,@Bil_EM1,@Bil_EM2,@Bil_Remark,@Bil_Status,@Bil_Vat_Type,@Bil_T_Qty,@Bil_T_PriceC,@Bil_Discount,@Bil_T_PriceCNext,@Bil_T_PriceCExvat,@Bil_Vat, @Bil_T_PriceCNext_Vat)"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("RowsID", RowsID)
        cmd.Parameters.AddWithValue("Bil_Shop_ID", CStr(Txt_Shop_ID.Text))
        cmd.Parameters.AddWithValue("Bil_Date", GetdateStart(DateTimePicker1.Value))
        cmd.Parameters.AddWithValue("Bil_ID", CStr(Txt_Bil_ID.Text))
        cmd.Parameters.AddWithValue("Bil_DL_ID", CStr(Txt_DL_ID.Text))
        cmd.Parameters.AddWithValue("Bil_EM1", CStr(Txt_EM_1.Text))
        cmd.Parameters.AddWithValue("Bil_EM2", CStr(Txt_EM_2.Text))
        cmd.Parameters.AddWithValue("Bil_Remark", CStr(Txt_Remark.Text))
        cmd.Parameters.AddWithValue("Bil_Status", CStr("รับเข้า"))
        cmd.Parameters.AddWithValue("Bil_Vat_Type", CStr(Txt_Vat_Type.Text))
        cmd.Parameters.AddWithValue("Bil_T_Qty", CDbl(Txt_Total_Qty.Text))
        cmd.Parameters.AddWithValue("Bil_T_PriceC", CDbl(Txt_Total_Price.Text))
        cmd.Parameters.AddWithValue("Bil_Discount", CDbl(Txt_Discount.Text))
        cmd.Parameters.AddWithValue("Bil_T_PriceCNext", CDbl(Txt_Total_PriceNext.Text))
        cmd.Parameters.AddWithValue("Bil_T_PriceCExvat", CDbl(Txt_Total_Ex_Vat.Text))
        cmd.Parameters.AddWithValue("Bil_Vat", CDbl(Txt_Vat.Text))
        cmd.Parameters.AddWithValue("Bil_T_PriceCNext_Vat", CDbl(Txt_Total_Next_vat.Text))

        ' No affected row means the header was not written, so the lines are not attempted.
        Dim i As Integer = cmd.ExecuteNonQuery
        If i = 0 Then
            msg_confirm("เพิ่มข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Exit Sub
        Else
            Try
                Insert_into_TB_BilS_in_Out()
            Catch ex As Exception
                ' The stock lines could not all be written, so the header and the lines written
                ' so far are removed and the form is kept as it is.
                Try
                    Sql = "delete from TB_BilS_in_Out Where BilS_ID='" & Txt_Bil_ID.Text.Replace("'", "''") & "' AND BilS_Shop_ID='" & Txt_Shop_ID.Text.Replace("'", "''") & "'"
                    cmd_excuteNonquery()
                    Sql = "delete from TB_Bil_RCV Where Bil_ID='" & Txt_Bil_ID.Text.Replace("'", "''") & "' AND Bil_Shop_ID='" & Txt_Shop_ID.Text.Replace("'", "''") & "'"
                    cmd_excuteNonquery()
                Catch
                End Try
                Exit Sub
            End Try
            msg_ok("บันทึกข้อมูล สำเร็จ", "สำเร็จ")
            Print_Preview_RCV()
            Clear_TextBox()
        End If

    End Sub

    ''' <summary>
    ''' Any lines already stored for this bill are deleted first. General products then get one "-"
    ''' line each, and serial products are written only through their ListView2 rows. A failure
    ''' shows a message and is rethrown so Insert_into can remove the partial bill.
    ''' </summary>
    Private Sub Insert_into_TB_BilS_in_Out()

        Sql = "select count (*) from TB_BilS_in_Out Where BilS_ID='" & Txt_Bil_ID.Text.Replace("'", "''") & "' AND BilS_Shop_ID='" & Txt_Shop_ID.Text.Replace("'", "''") & "'"
        If cmd_excuteScalar() > 0 Then
            Try
                Sql = "delete from TB_BilS_in_Out Where BilS_ID='" & Txt_Bil_ID.Text.Replace("'", "''") & "' AND BilS_Shop_ID='" & Txt_Shop_ID.Text.Replace("'", "''") & "'"
                cmd_excuteNonquery()
            Catch ex As Exception
            End Try
        End If

        Try
            For v As Integer = 0 To ListView1.Items.Count - 1
                Dim BilS_Prd_ID = ListView1.Items(v).SubItems(1).Text
                Sql = "select P_Type from TB_Product where P_ID='" & BilS_Prd_ID.Replace("'", "''") & "'"
                Dim dt1 As DataTable = cmd_excuteTeDataTable()
                ' Only general-stock products get a line here; serial-stock rows are skipped in
                ' this loop, and an empty type only warns.
                If dt1.Rows(0)("P_Type").ToString = "สต็อกทั่วไป" Then

                    Dim BilS_SN = "-"
                    Dim BilS_Qty_in = CDbl(ListView1.Items(v).SubItems(3).Text)
                    Dim BilS_PriceC = CDbl(ListView1.Items(v).SubItems(5).Text)
                    connect()
                    Sql = "insert into TB_BilS_in_Out (BilS_Shop_ID,BilS_ID,BilS_Prd_ID,BilS_SN,BilS_PriceC,BilS_Qty_in) values(@BilS_Shop_ID,@BilS_ID,@BilS_Prd_ID,@BilS_SN,@BilS_PriceC,@BilS_Qty_in)"
                    If My.Settings.Swicht_ConnectionString_Control = "" Then
                        cmd = New SqlClient.SqlCommand(Sql, Cn)
                    Else
                        cmd = New SqlClient.SqlCommand(Sql, Cn2)
                    End If
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("BilS_Shop_ID", CStr(Txt_Shop_ID.Text))
                    cmd.Parameters.AddWithValue("BilS_ID", CStr(Txt_Bil_ID.Text))
                    cmd.Parameters.AddWithValue("BilS_Prd_ID", CStr(BilS_Prd_ID))
                    cmd.Parameters.AddWithValue("BilS_SN", CStr(BilS_SN))
                    cmd.Parameters.AddWithValue("BilS_PriceC", CDbl(BilS_PriceC))
                    cmd.Parameters.AddWithValue("BilS_Qty_in", CDbl(BilS_Qty_in))

                    Dim V2 As Integer = cmd.ExecuteNonQuery
                    If V2 = 0 Then
                        msg_confirm("ไม่สามารถบันทึกข้อมูลรหัส " & BilS_Prd_ID & "  !", "แจ้งเตือน")
                    End If

                ElseIf dt1.Rows(0)("P_Type").ToString = "" Then
                    msg_confirm("ข้อมูลรหัส " & BilS_Prd_ID & " ไม่พบรูปแบบการเก็บสต็อก !", "แจ้งเตือน")
                End If
            Next
        Catch ex As Exception
            msg_confirm("ไม่สามารถบันทึกข้อมูลTB_BilS_in_Out_Prd ได้ ! " & ex.Message, "แจ้งเตือน")
            Throw
        End Try

        Try
            If ListView2.Items.Count > 0 Then
                ' Each serial becomes one line with quantity 1 and the cost from ListView2 column
                ' 4.
                For a As Integer = 0 To ListView2.Items.Count - 1
                    Dim BilS_Prd_ID = ListView2.Items(a).SubItems(1).Text
                    Dim BilS_SN = ListView2.Items(a).SubItems(3).Text
                    Dim BilS_Qty_in = 1.0
                    Dim BilS_PriceC As Double = CDbl(ListView2.Items(a).SubItems(4).Text)

                    connect()
                    Sql = "insert into TB_BilS_in_Out (BilS_Shop_ID,BilS_ID,BilS_Prd_ID,BilS_SN,BilS_PriceC,BilS_Qty_in) values(@BilS_Shop_ID,@BilS_ID,@BilS_Prd_ID,@BilS_SN,@BilS_PriceC,@BilS_Qty_in)"
                    If My.Settings.Swicht_ConnectionString_Control = "" Then
                        cmd = New SqlClient.SqlCommand(Sql, Cn)
                    Else
                        cmd = New SqlClient.SqlCommand(Sql, Cn2)
                    End If
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("BilS_Shop_ID", CStr(Txt_Shop_ID.Text))
                    cmd.Parameters.AddWithValue("BilS_ID", CStr(Txt_Bil_ID.Text))
                    cmd.Parameters.AddWithValue("BilS_Prd_ID", CStr(BilS_Prd_ID))
                    cmd.Parameters.AddWithValue("BilS_SN", CStr(BilS_SN))
                    cmd.Parameters.AddWithValue("BilS_PriceC", CDbl(BilS_PriceC))
                    cmd.Parameters.AddWithValue("BilS_Qty_in", CDbl(BilS_Qty_in))

                    cmd.ExecuteNonQuery()
                Next

                For b As Integer = 0 To ListView2.Items.Count - 1
                    Dim BilS_Prd_ID = ListView2.Items(b).SubItems(1).Text
                    Dim BilS_SN = ListView2.Items(b).SubItems(3).Text

                    ' Any registry row for this product and serial, in any shop, is deleted before
                    ' the new one is inserted with this shop and the in-stock status.
                    Sql = "select count (*) from TB_Product_SN Where PSN_P_ID='" & BilS_Prd_ID.Replace("'", "''") & "' AND PSN_SN='" & BilS_SN.Replace("'", "''") & "'"
                    If cmd_excuteScalar() > 0 Then
                        Try
                            Sql = "delete from TB_Product_SN Where PSN_P_ID='" & BilS_Prd_ID.Replace("'", "''") & "' AND PSN_SN='" & BilS_SN.Replace("'", "''") & "'"
                            cmd_excuteNonquery()
                        Catch ex As Exception
                        End Try
                    End If

                    connect()
                    Sql = "insert into TB_Product_SN (PSN_Shop_ID,PSN_P_ID,PSN_SN,PSN_Status) values(@PSN_Shop_ID,@PSN_P_ID,@PSN_SN,@PSN_Status)"
                    If My.Settings.Swicht_ConnectionString_Control = "" Then
                        cmd = New SqlClient.SqlCommand(Sql, Cn)
                    Else
                        cmd = New SqlClient.SqlCommand(Sql, Cn2)
                    End If
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("PSN_Shop_ID", CStr(Txt_Shop_ID.Text))
                    cmd.Parameters.AddWithValue("PSN_P_ID", CStr(BilS_Prd_ID))
                    cmd.Parameters.AddWithValue("PSN_SN", CStr(BilS_SN))
                    cmd.Parameters.AddWithValue("PSN_Status", CStr("รับเข้า"))

                    cmd.ExecuteNonQuery()
                Next
            End If
        Catch ex As Exception
            msg_confirm("ไม่สามารถบันทึกข้อมูลTB_BilS_in_Out_SN ได้ ! " & ex.Message, "แจ้งเตือน")
            Throw
        End Try


    End Sub

    ''' <summary>
    ''' Print and clear happen only after a committed save. A print failure is reported on its own
    ''' because the data is already saved, and the form is cleared in every case.
    ''' </summary>
    Private Sub Update_Table()
        If Not SaveReceiptEditAtomic() Then Return
        msg_ok("แก้ไขข้อมูล สำเร็จ", "สำเร็จ")
        Try
            Print_Preview_RCV()
        Catch ex As Exception
            msg_confirm("บันทึกบิลสำเร็จแล้ว แต่เปิดพิมพ์ไม่สำเร็จ: " & ex.Message, "แจ้งเตือน")
        Finally
            Clear_TextBox()
        End Try
    End Sub

    ''' <summary>
    ''' Loads the report rows and shows the preview dialog modally.
    ''' </summary>
    Private Sub Print_Preview_RCV()
        Cursor.Current = Cursors.WaitCursor


        ' Only lines with a received quantity above zero are printed, ordered by product, cost and
        ' serial. The EXISTS clause returns rows only when the logged-in user is active and
        ' belongs to the bill's shop or has Chk_12 set to 1.
        Dim sqlText As String = "SELECT FORMAT(h.Bil_Date,'dd MMMM yyyy','TH') AS Bil_dateTH,h.*,l.*,p.*,d.*,s.* FROM TB_Bil_RCV h " &
              "JOIN TB_BilS_in_Out l ON l.BilS_ID=h.Bil_ID AND l.BilS_Shop_ID=h.Bil_Shop_ID " &
              "JOIN TB_Product p ON p.P_ID=l.BilS_Prd_ID " &
              "JOIN TB_Dealer d ON d.DL_ID=h.Bil_DL_ID " &
              "JOIN tb_Shop s ON s.Shop_ID=h.Bil_Shop_ID " &
              "WHERE h.Bil_ID=@bill AND l.BilS_Qty_in>0 AND EXISTS(SELECT 1 FROM tb_User_Account a WHERE a.Username=@actor AND a.Status=N'ทำงาน' AND (a.Shop_ID=h.Bil_Shop_ID OR a.Chk_12=N'1')) " &
              "ORDER BY l.BilS_Prd_ID,l.BilS_PriceC,l.BilS_SN"

        Dim report As New Report_Print_Preview_RCV

        ' The quantity and cost column names are passed to M_Print_Serial.ReadSerialPrintData
        ' together with the bill and user parameters.
        Dim DT = M_Print_Serial.ReadSerialPrintData(sqlText, "BilS_Qty_in", "BilS_PriceC", "@bill", Txt_Bil_ID.Text.Trim(), "@actor", Frm_main.Lbl_Username.Text)
        report.DataSource = DT

        frm_Repot_Print_Preview.ReportViewer_PrintPreview.ReportSource = report
        frm_Repot_Print_Preview.ReportViewer_PrintPreview.RefreshReport()
        frm_Repot_Print_Preview.ShowDialog()
    End Sub


End Class
