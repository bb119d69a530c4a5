' Sends a shop's daily sales totals to a receiving bank account under one reference number. When
' the form's caption is the edit title, it instead cancels sends that have not yet been confirmed
' as received. On load it checks permissions, resolves the shop, fills the bank list in send mode
' and loads sale-date rows into the grid, where ticking rows updates the total. Btn_2 posts the
' ticked rows as XML together with the per-load request Guid. The saving flag blocks reloads, row
' toggles and repeat clicks while a post runs.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Security.Cryptography.X509Certificates
Imports Newtonsoft.Json
Public Class frm_Bil_Transfer_ad
    ''' <summary>
    ''' Holds the Batch_Code returned by MoneyPost; Line_Post_Messege uses it to find the saved
    ''' transfer row.
    ''' </summary>
    Dim Trf_Numberid_at As String
    ''' <summary>
    ''' Passed to MoneyPost as the request id; it stays the same across retries on one loaded set of
    ''' rows and is renewed by every grid reload.
    ''' </summary>
    Dim request As Guid = Guid.NewGuid
    ''' <summary>
    ''' True only from after confirmation until the Finally block of SaveClick.
    ''' </summary>
    Dim saving As Boolean
    Private loadedRows As DataTable
    Private editing As Boolean
    ''' <summary>
    ''' Set when loading fails, so Get_datagridview keeps Btn_2 disabled on every later reload.
    ''' </summary>
    Private openFailed As Boolean

    Private Sub MoneySendLoaded(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.Icon = My.Resources.Home_icon
            DataGridView1.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None
            DataGridView1.RowTemplate.Height = 28
            ' The mode comes only from the caption at load time; any caption other than the edit
            ' title means send mode.
            editing = Text = "แก้ไขการโอนยอดเงินประจำวัน"

            Dim account = M_Money_Workflow.MoneyAccount()
            ' CanSend must be 1 in both modes, and cancel mode also needs CanEdit to be 1.
            If CInt(account("CanSend")) <> 1 OrElse (editing AndAlso CInt(account("CanEdit")) <> 1) Then
                Throw New InvalidOperationException("ไม่มีสิทธิ์ส่งยอดหรือยกเลิกรายการ")
            End If

            LoadSendShop(account)
            Lbl_Title.Text = If(editing, "ยกเลิกเฉพาะรายการที่ยังไม่ยืนยันรับเงิน", "ส่งยอดเงินประจำวัน · หนึ่งเลขอ้างอิงเลือกได้หลายวัน")
            TxtMoneyReason.Enabled = editing
            DateTimePicker3.Value = Now
            DateTimePicker3.CustomFormat = "dd/MM/yyyy HH:mm"
            DateTimePicker3.Format = DateTimePickerFormat.Custom
            Txt_Bil_Trf_Number.MaxLength = 50
            Txt_Bil_Trf_Number.Clear()
            M_Money_Workflow.MoneyFormatGrid(DataGridView1)
            If Not editing Then
                ' Only in send mode is a bank list needed. An account is preselected only when
                ' exactly one exists, otherwise the user must choose.
                Dim banks = M_Money_Workflow.MoneyRead(Lbl_Shop_id.Text, Today, Today, "BANK")
                If banks.Rows.Count = 0 Then
                    Throw New InvalidOperationException("ไม่มีบัญชีรับโอน กรุณาตั้งค่าบัญชีรับเงินก่อน")
                End If
                ComboBank.DisplayMember = "Book_Name"
                ComboBank.ValueMember = "Book_ID"
                ComboBank.DataSource = banks
                ComboBank.SelectedIndex = If(banks.Rows.Count = 1, 0, -1)
            End If
            '-รายการวันขาย-
            Get_datagridview()
        Catch ex As Exception
            ' The form stays open but cannot post.
            openFailed = True
            Btn_2.Enabled = False
            M_cd.msg_error("เปิดหน้าส่งยอดไม่สำเร็จ: " & ex.Message, "ผิดพลาด")
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' A blank label or the literal placeholder "Shop_id" falls back to the account's own shop.
    ''' Users without the all-shops right are held to their own shop. The shop must match exactly
    ''' one tb_Shop row.
    ''' </summary>
    Friend Sub LoadSendShop(account As DataRow)
        Dim shopId = Lbl_Shop_id.Text.Trim()
        If shopId = "" OrElse String.Equals(shopId, "Shop_id", StringComparison.OrdinalIgnoreCase) Then
            shopId = Convert.ToString(account("Shop_ID")).Trim()
        End If

        Txt_Shop_name.Clear()
        '-กัน user ส่ง shop_id ของสาขาอื่น จนข้ามสิทธิ์ไปทำรายการแทน-
        If Not M_Money_Workflow.MoneyAllShops(account) AndAlso shopId <> Convert.ToString(account("Shop_ID")).Trim() Then
            Throw New InvalidOperationException("ไม่มีสิทธิ์ทำรายการของสาขานี้")
        End If

        '-เช็คว่ามีชื่อตัวแทนในระบบจริงไหม-
        Dim shop = M_Serial_Claim.ClaimQuery("SELECT Shop_ID,Shop_Name FROM tb_Shop WHERE Shop_ID=@shop", New Object() {"@shop", shopId})
        If shop.Rows.Count <> 1 Then
            Throw New InvalidOperationException("ไม่พบข้อมูลสาขาที่ทำรายการ " & shopId)
        End If

        ' Rewritten from the database value so later queries and posts use the stored Shop_ID, and
        ' the name falls back to the ID when blank.
        Lbl_Shop_id.Text = Convert.ToString(shop.Rows(0)("Shop_ID"))
        Dim shopName = Convert.ToString(shop.Rows(0)("Shop_Name")).Trim()
        Txt_Shop_name.Text = If(shopName = "", Lbl_Shop_id.Text, shopName)
    End Sub

    ''' <summary>
    ''' Clears the labels and disposes the previous QR image before showing the new account. A
    ''' SelectedIndex of -1 leaves everything cleared.
    ''' </summary>
    Private Sub BankChanged(sender As Object, e As EventArgs) Handles ComboBank.SelectedIndexChanged
        Dim account = TryCast(ComboBank.SelectedItem, DataRowView)
        Lbl_Book_id.Text = ""
        Lbl_Book_Name.Text = ""
        Lbl_Book_Bank.Text = ""
        If PictureBox1.Image IsNot Nothing Then
            PictureBox1.Image.Dispose()
        End If
        PictureBox1.Image = Nothing
        If account Is Nothing Then Exit Sub

        Lbl_Book_id.Text = Convert.ToString(account("Book_ID"))
        Lbl_Book_Name.Text = Convert.ToString(account("Book_Name"))
        Lbl_Book_Bank.Text = Convert.ToString(account("Book_Bank"))
        If Not IsDBNull(account("Book_Pic_QR")) Then
            Try
                Using memory As New MemoryStream(CType(account("Book_Pic_QR"), Byte()))
                    Using qrPicture As Image = Image.FromStream(memory)
                        ' Copies into a new Bitmap so the picture does not depend on the stream
                        ' after both Using blocks dispose it.
                        PictureBox1.Image = New Bitmap(qrPicture)
                    End Using
                End Using
            Catch
                ' Unreadable QR bytes leave the picture empty instead of failing the selection.
                PictureBox1.Image = Nothing
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Does nothing while saving. Loads CANCEL rows in cancel mode or SEND rows in send mode for
    ''' the picked dates. It resets to page 1, renews the request id and recalculates the total.
    ''' </summary>
    Friend Sub Get_datagridview()
        If saving Then
            Exit Sub
        End If

        loadedRows = M_Money_Workflow.MoneyRead(
            Lbl_Shop_id.Text,
            DateTimePicker1.Value,
            DateTimePicker2.Value,
            If(editing, "CANCEL", "SEND"))
        DataGridView1.Rows.Clear()
        For Each dr As DataRow In loadedRows.Rows
            ' The running number is the row count before Add, so rows are numbered 1, 2, 3. Column
            ' 6 holds Declared in cancel mode and Sales_Total in send mode, and that column is
            ' what Calcula sums.
            Dim index = DataGridView1.Rows.Add(True, DataGridView1.Rows.Count + 1, CDate(dr("Sale_Date")).ToString("dd/MM/yyyy"), dr("Gross"), dr("Discount"), dr("Net"), dr(If(editing, "Declared", "Sales_Total")), If(editing, dr("Money_Row_ID"), DBNull.Value), If(editing, dr("Reference"), ""), If(editing, dr("Transfer_Date"), DBNull.Value))
            DataGridView1.Rows(index).Cells(0).Value = False
            ' SelectedMoneyItems reads the source DataRow back from the Tag, so the Tag must stay
            ' set.
            DataGridView1.Rows(index).Tag = dr
            For Each moneyCell In {3, 4, 5, 6}
                DataGridView1.Columns(moneyCell).DefaultCellStyle.Format = "N2"
            Next
        Next
        MoneyReference.Visible = editing
        MoneyTransferDate.Visible = editing
        request = Guid.NewGuid
        NavigationFrame1.SelectedPage = NavigationPage1
        Btn_1.Text = "ยกเลิก"
        Btn_2.Text = If(editing, "ยกเลิกส่งยอดที่เลือก", "ดำเนินการต่อไป >")
        Btn_2.Enabled = Not openFailed
        Calcula()
    End Sub

    Private Sub SearchClick(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Try
            Get_datagridview()
        Catch ex As Exception
            M_cd.msg_error(ex.Message, "ผิดพลาด")
        End Try
    End Sub

    ''' <summary>
    ''' Sums column 6 of ticked rows only; for example, ticked rows of 1200.50 and 800 give
    ''' "2,000.50", and no ticks give "0.00".
    ''' </summary>
    Private Sub Calcula()
        Dim total As Decimal
        For Each row As DataGridViewRow In DataGridView1.Rows
            If Convert.ToBoolean(row.Cells(0).Value) Then
                total += CDec(row.Cells(6).Value)
            End If
        Next
        Txt_Total_Trf.Text = total.ToString("N2")
    End Sub

    ''' <summary>
    ''' Commits the checkbox immediately so the total changes on the click rather than when the cell
    ''' loses focus.
    ''' </summary>
    Private Sub CheckEdited(sender As Object, e As EventArgs) Handles DataGridView1.CurrentCellDirtyStateChanged
        If TypeOf DataGridView1.CurrentCell Is DataGridViewCheckBoxCell Then
            DataGridView1.CommitEdit(DataGridViewDataErrorContexts.Commit)
            Calcula()
        End If
    End Sub

    ''' <summary>
    ''' A double-click anywhere on a row toggles its tick, while header clicks (row -1) are ignored.
    ''' </summary>
    Private Sub RowDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseDoubleClick
        If e.RowIndex < 0 OrElse saving Then
            Exit Sub
        End If

        With DataGridView1.Rows(e.RowIndex).Cells(0)
            .Value = Not Convert.ToBoolean(.Value)
        End With
        Calcula()
    End Sub

    ''' <summary>
    ''' EndEdit runs first so a checkbox still being edited is counted. MoneyItem receives each
    ''' ticked row's DataRow, with True in send mode. It throws when nothing is ticked.
    ''' </summary>
    Friend Function SelectedMoneyItems() As XElement
        DataGridView1.EndEdit()
        Dim xml As New XElement("items")
        For Each row As DataGridViewRow In DataGridView1.Rows
            If Convert.ToBoolean(row.Cells(0).Value) Then
                xml.Add(M_Money_Workflow.MoneyItem(DirectCast(row.Tag, DataRow), Not editing))
            End If
        Next

        If Not xml.Elements().Any() Then
            Throw New InvalidOperationException("เช็กเลือกรายการที่ต้องการดำเนินการ")
        End If
        Return xml
    End Function

    Private Sub BackClick(sender As Object, e As EventArgs) Handles Btn_1.Click
        If saving Then
            Exit Sub
        End If

        If NavigationFrame1.SelectedPage Is NavigationPage2 Then
            NavigationFrame1.SelectedPage = NavigationPage1
            Btn_1.Text = "ยกเลิก"
            Btn_2.Text = "ดำเนินการต่อไป >"
        Else
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Validation runs in order: ticked rows, then the cancel reason of at least 5 trimmed
    ''' characters, then the page step in send mode, then the reference and bank, then the
    ''' confirmation. Only after all of these does it post.
    ''' </summary>
    Private Sub SaveClick(sender As Object, e As EventArgs) Handles Btn_2.Click
        If saving Then
            Exit Sub
        End If

        Try
            Dim items = SelectedMoneyItems()
            Calcula()
            If editing AndAlso TxtMoneyReason.Text.Trim().Length < 5 Then
                Throw New InvalidOperationException("ระบุเหตุผลยกเลิกส่งยอดอย่างน้อย 5 ตัวอักษร")
            End If

            ' The first click in send mode only switches to page 2, and nothing is posted.
            If Not editing AndAlso NavigationFrame1.SelectedPage Is NavigationPage1 Then
                NavigationFrame1.SelectedPage = NavigationPage2
                Btn_1.Text = "< ย้อนกลับ"
                Btn_2.Text = "ยืนยันการส่งยอด"
                Exit Sub
            End If
            ' For example, a 9-character reference is rejected, and so is an empty bank selection.
            If Not editing AndAlso (Txt_Bil_Trf_Number.Text.Trim().Length < 10 OrElse ComboBank.SelectedValue Is Nothing) Then
                Throw New InvalidOperationException("ระบุเลขอ้างอิงอย่างน้อย 10 ตัวอักษร และเลือกบัญชีรับเงิน")
            End If

            Dim message = If(editing,
                "ยกเลิกส่งยอดที่เลือก? เก็บรายการเดิมและเหตุผลไว้ในประวัติ ยกเลิกได้เฉพาะที่ยังไม่ยืนยันรับเงิน",
                "ยืนยันส่งยอด " & Txt_Total_Trf.Text & " บาท จำนวน " & items.Elements().Count() & " วัน? กรุณาตรวจยอดกับหลักฐานโอนจริง")
            If M_cd.confirm(message, "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            End If

            ' Set before posting so searches, double-clicks, back clicks and repeat saves are
            ' ignored until Finally.
            saving = True
            Btn_2.Enabled = False
            Btn_Search.Enabled = False
            ' Cancel mode passes an empty reference, no transfer date and an empty bank. Send mode
            ' passes the trimmed reference, the DateTimePicker3 time and the selected Book_ID, and
            ' the reason is passed in both modes.
            Dim row = M_Money_Workflow.MoneyPost(Lbl_Shop_id.Text, If(editing, "CANCEL", "SEND"), items, request, If(editing, "", Txt_Bil_Trf_Number.Text.Trim()), If(editing, CType(Nothing, DateTime?), DateTimePicker3.Value), If(editing, "", Convert.ToString(ComboBank.SelectedValue)), TxtMoneyReason.Text)
            Trf_Numberid_at = CStr(row("Batch_Code"))
            ' The notification goes out only for a new send, and its errors are swallowed so a
            ' saved send is still reported as successful.
            If Not editing AndAlso Not CBool(row("Already_Completed")) Then
                Try
                    Line_Post_Messege()
                Catch
                End Try
            End If

            M_cd.msg_ok(If(editing, "ยกเลิกส่งยอดสำเร็จ เก็บประวัติไว้แล้ว", "บันทึกส่งยอดสำเร็จ " & Trf_Numberid_at), "สำเร็จ")
            Me.Close()

        Catch ex As Exception
            M_cd.msg_error("ดำเนินการไม่สำเร็จ: " & ex.Message, "ผิดพลาด")
        Finally
            ' Runs after Close on success too, and on failure it lets the user retry with the same
            ' request id.
            saving = False
            Btn_2.Enabled = True
            Btn_Search.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Posts a LINE message only when internet is available, both Shop_Line_Post and
    ''' Shop_Post_Trf_money are "1" and the token is not empty. It reads the transfer back by shop
    ''' and batch code.
    ''' </summary>
    Private Sub Line_Post_Messege()
        If M_gn.InternetConnecttion() = True Then
            Dim dt = M_Serial_Claim.ClaimQuery("select * from tb_Shop Where Shop_ID=@shop", New Object() {"@shop", Lbl_Shop_id.Text})
            If dt.Rows(0)("Shop_Line_Post") = "1" Then
                If dt.Rows(0)("Shop_Post_Trf_money") = "1" Then
                    Dim Shop_Token_Line As String = dt.Rows(0)("Shop_Token_Line").ToString
                    Dim Shop_Userid_Line As String = dt.Rows(0)("Shop_Userid_Line").ToString
                    Dim Shop_Name As String = dt.Rows(0)("Shop_Name").ToString
                    If Shop_Token_Line <> "" Then
                        Try
                            Dim dt2 = M_Serial_Claim.ClaimQuery("select FORMAT(Trf_Date,'dd MMM yy HH:mm','TH')as Trf_DateTH ,* from TB_Transfer_Money Where Trf_Shop_ID=@shop AND Trf_Numberid_at=@batch", New Object() {"@shop", Lbl_Shop_id.Text, "@batch", Trf_Numberid_at})
                            ' The amount comes from Txt_Total_Trf as set by Calcula before
                            ' posting, so "2,000.50" is parsed to 2000.5 and printed again as
                            ' "2,000.50".
                            Dim MessageLine As String = $"{Environment.NewLine}โอนยอดเงินประจำวัน{Environment.NewLine}{Shop_Name}{Environment.NewLine}เลขอ้างอิง : {dt2.Rows(0)("Trf_Number").ToString}{Environment.NewLine}วันเวลาโอน : {dt2.Rows(0)("Trf_DateTH").ToString}{Environment.NewLine}ยอดโอน : {CDbl(Txt_Total_Trf.Text).ToString("#,##0.00") }"
                            Dim Line_response As String = M_gn.line_messaging_api(Shop_Userid_Line, MessageLine, Shop_Token_Line)
                        Catch ex As Exception
                            Cursor.Current = Cursors.Default
                        End Try
                    End If
                End If
            End If
        End If
    End Sub

End Class
