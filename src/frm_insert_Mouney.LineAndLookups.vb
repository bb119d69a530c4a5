' Sends a chat notification when money is recorded against a shop's account book, and handles the
' lookups and menus around the save button. The shop id in Frm_main.StatusLbl_Shop_ID scopes the
' token lookup and the balance totals, and the selected Combo_BK_Name item names the book. Opening
' the save button's drop-down menu checks whether the current bill number already exists, and that
' check decides whether the notify item can be clicked. Selecting a book fills its id and short
' name. Three combos reject typed keys.
Imports System.ComponentModel
Imports System.IO
Imports System.Net

Partial Public Class frm_insert_Mouney
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The shop's token is read from Tb_Program_Setting. A stored token of "-" means none is
    ''' registered, so only an error message is shown. Otherwise the book's totals are summed, a
    ''' multi-line message is built and it is posted to the URL in the Line_Notify_Url setting.
    ''' </summary>
    Private Sub Token_Line_Sen()
        Sql = "select * from Tb_Program_Setting Where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "'"
        Dim dt As DataTable = cmd_excuteTeDataTable()
        Dim Token As String = dt.Rows(0)("Token")
        If Token = "-" Then
            msg_error("ยังไม่มีการสมัครรหัส Token Line !", "ผิดพลาด")
        Else
            Try
                Dim dttl As New DataTable
                ' The connection is Cn_Report when the Swicht_ConnectionString_Control setting is
                ' empty, otherwise Cn_Report2. The shop id goes in as a parameter, and the book
                ' name is quote-doubled into the text.
                Using da As New SqlClient.SqlDataAdapter("select sum(T_M_RCV)as Total_RCV,sum(T_M_Pay)as Total_Pay from tb_Book_Bank Where Book_Name ='" & Combo_BK_Name.Text.Replace("'", "''") & "' AND Shop_ID=@Shop_ID", If(My.Settings.Swicht_ConnectionString_Control = "", Cn_Report, Cn_Report2))
                    da.SelectCommand.Parameters.AddWithValue("@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
                    da.Fill(dttl)
                End Using
                ' If no rows match, SUM gives NULL and CDbl throws. The Catch below then reports
                ' it as a send error.
                Dim T_Monney_RCV = CDbl(dttl(0)("Total_RCV"))
                Dim Total_Monney_Pay = CDbl(dttl(0)("Total_Pay"))
                ' The balance is everything the shop's book received minus everything it paid. For
                ' example, 5000 received and 1200 paid gives 3800, shown as "3,800.00".
                Dim Total_ALL_Monney = T_Monney_RCV - Total_Monney_Pay

                Dim request As HttpWebRequest = WebRequest.Create(My.Settings.Line_Notify_Url)
                ' The body is one form field, message=, holding the sender, record type, book,
                ' amount, receiver, payer and remaining balance on separate lines. Formatting with
                ' "{0}" returns the string unchanged.
                Dim postData As String = String.Format("{0}", "message=ผู้ส่ง> " & Frm_main.Lbl_User_Ful_Name.Text & " มีการบันทึกข้อมูล> " & Lbl_Type.Text _
                                                       & Environment.NewLine & " ชื่อบัญชี> " & Combo_BK_Name.Text & Environment.NewLine & _
                                                       "ยอดเงิน> " & Txt_Total_Monney.Text & " บาท " & Environment.NewLine & "ผู้รับเงิน> " & Combo_EM_RCV.Text & Environment.NewLine & _
                                                       "ผู้จ่ายเงิน> " & Combo_EM_Pay.Text & Environment.NewLine & _
                                                       "ยอดเงินคงเหลือ> " & Total_ALL_Monney.ToString("#,##0.00") & " บาท")
                ' ContentLength must be the UTF-8 byte count, not the character count, because
                ' each Thai character takes several bytes.
                Dim postBytes As Byte() = System.Text.Encoding.UTF8.GetBytes(postData)

                request.Method = "POST"
                request.ContentType = "application/x-www-form-urlencoded"
                request.ContentLength = postBytes.Length
                ' The token is sent as a Bearer authorization header.
                Dim Token_Xtra = "Bearer " & Token
                request.Headers.Add("Authorization", Token_Xtra)
                Using requestStream As Stream = request.GetRequestStream()
                    requestStream.Write(postBytes, 0, postBytes.Length)
                End Using
                ' A non-success HTTP status makes GetResponse throw, which lands in the Catch.
                Dim response As HttpWebResponse = request.GetResponse()

                Dim responseStr As String = (New StreamReader(response.GetResponseStream())).ReadToEnd()
            Catch ex As Exception
                Cursor.Current = Cursors.Default
                msg_error("เกิดความผิดพลาดในการส่งข้อมูลทางไลน์ ! กรุณาตรวจสอบการเชื่อมต่ออินเทอร์เน็ต " & ex.Message, "ผิดพลาด")
            End Try
        End If

    End Sub

    Private Sub Btn_Save_ArrowButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Save.ArrowButtonClick
        ' The menu opens directly under the button, aligned to its left edge.
        ContextMenuStrip2.Show(Me.Btn_Save, 0, Me.Btn_Save.Height)
    End Sub

    Private Sub Save_Monney_ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
      Save_Monney_ToolStripMenuItem.Click
        ' This item only sends the notification. It does not write any record.
        Token_Line_Sen()
    End Sub

    Private Sub ContextMenuStrip2_Opening(ByVal sender As System.Object, ByVal e As CancelEventArgs) Handles ContextMenuStrip2.Opening
        ' The item is enabled only when some tb_Book_Bank row already carries this bill number, so
        ' a notification follows a saved bill. The count is not filtered by shop.
        Sql = "select count (Bills) from tb_Book_Bank where Bills='" & Txt_Bills.Text.Replace("'", "''") & "'"
        If cmd_excuteScalar() > 0 Then
            Save_Monney_ToolStripMenuItem.Enabled = True
        Else
            Save_Monney_ToolStripMenuItem.Enabled = False
        End If
    End Sub

    Private Sub CheckButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckButton1.Click
        PlaySoundEffect_Click()
        frm_Search_Book_Bank.ShowDialog()
    End Sub

    Private Sub CheckButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckButton3.Click
        ' The record type is copied into the dialog's label before the dialog is shown modally.
        Dim frm As frm_Search_List_Detail = frm_Search_List_Detail
        Txt_Qty.Focus()
        frm.Lbl_type.Text = Lbl_Type.Text
        frm.ShowDialog()
    End Sub

    Private Sub Combo_Detail_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Detail.SelectedIndexChanged
        Txt_Qty.Focus()
        Txt_Qty.SelectAll()
    End Sub

    Private Sub Btn_AdPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_AdPic.Click
        Try
            Cursor.Current = Cursors.WaitCursor
            ' Search_Pic runs after the bill number is set and before the dialog opens. Any
            ' exception here shows a "not ready yet" message instead.
            Dim frm As frm_Ad_Pic = frm_Ad_Pic
            frm.Lbl_Bills.Text = Txt_Bills.Text
            frm.Search_Pic()
            frm.ShowDialog()
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            msg_error("ฟังชั่นนี้ ยังไม่พร้อมใช้งาน !", "ผิดพลาด")
        End Try
    End Sub

    Private Sub Combo_BK_Name_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo_BK_Name.SelectedIndexChanged
        Try
            ' The id and short name come from the first matching row. If nothing matches, Rows(0)
            ' throws, the short name becomes the fixed "all account books" text, and Txt_Book_ID
            ' keeps its previous value.
            Sql = "select * from tb_Book_Bank where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "'AND Book_Name='" & Combo_BK_Name.Text.Replace("'", "''") & "'"
            Dim dt As DataTable = cmd_excuteTeDataTable()
            Txt_Book_ID.Text = dt.Rows(0)("Book_ID").ToString
            Txt_Book_Name_s.Text = dt.Rows(0)("Book_S").ToString
        Catch ex As Exception
            Txt_Book_Name_s.Text = "สมุดบัญชีทั้งหมด"
        End Try
    End Sub

    Private Sub Combo_BK_Name_KeyPress(ByVal sender As Object,
                                                ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Combo_BK_Name.KeyPress
        ' Marking every key handled blocks typing, so the value can change only by picking from
        ' the list. The next two handlers do the same.
        e.Handled = True
    End Sub

    Private Sub Combo_Book_Name_Search_KeyPress(ByVal sender As Object,
                                                ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Combo_Book_Name_Search.KeyPress
        e.Handled = True
    End Sub

    Private Sub Combo_Type_KeyPress(ByVal sender As Object,
                                         ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Combo_Type.KeyPress
        e.Handled = True
    End Sub

End Class
