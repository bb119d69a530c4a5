' Lists the principal-adjustment records of one bill and lets the user edit, delete or print them.
' Reset_Lisview fills ListView1 from tb_Reduction joined to tb_Jumnum for the bill in Lbl_Bil_id,
' and the edit, delete and print handlers then read the focused row's columns by fixed subitem
' index. The load handler caches two permission flags from the user's account row, and the context
' menu's opening handler uses them to label and enable the edit and delete items. Edit and delete
' proceed only on the last row. Delete restores tb_Jumnum_Sub.Prd_Price before removing the
' tb_Reduction row, then refreshes this list and Ad_New_Jumnum when that form is visible.
Imports System.IO
Public Class frm_Reduction_List
    ''' <summary>
    ''' Chk_4 and Chk_11 are set once in the Load handler and compared with "1" each time the
    ''' context menu opens.
    ''' </summary>
    Private Chk_4 As String
    Private Chk_11 As String

    Private Sub frm_Reduction_List_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Reads the logged-in user's account row in the current shop; Rows(0) below assumes the
        ' query returns at least one row.
        M_cd.Sql = "select * from tb_User_Account where Username='" & M_gn.real_escape_string(Frm_main.StatusLabel_Username.Text) & "' AND Shop_ID ='" & M_gn.real_escape_string(Frm_main.StatusLbl_Shop_ID.Text) & "'"
        Dim Dt_User As DataTable = M_cd.cmd_excuteTeDataTable()
        Chk_4 = Dt_User.Rows(0)("Chk_4").ToString
        Chk_11 = Dt_User.Rows(0)("Chk_11").ToString

    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' With no selection both items are disabled, but their captions keep whatever text was
        ' last set.
        If ListView1.SelectedItems.Count > 0 Then
            ' Chk_11 decides which caption the items get; only when it is "1" does Chk_4 decide
            ' whether they are enabled. When Chk_11 is not "1", the items stay disabled whatever
            ' Chk_4 holds.
            If Chk_11 = "1" Then
                Btn_Reduction_Edit.Text = "3. แก้ไขบิลปรับลดเงินต้น"
                Btn_Reduction_Delete.Text = "4. ลบรายการออก"
                If Chk_4 = "1" Then
                    Btn_Reduction_Edit.Enabled = True
                    Btn_Reduction_Delete.Enabled = True
                Else
                    Btn_Reduction_Edit.Enabled = False
                    Btn_Reduction_Delete.Enabled = False
                End If

            Else
                Btn_Reduction_Edit.Enabled = False
                Btn_Reduction_Delete.Enabled = False
                Btn_Reduction_Edit.Text = "3. แก้ไขบิลปรับลดเงินต้น(คุณไม่ได้รับสิทธิ์ !)"
                Btn_Reduction_Delete.Text = "4. ลบรายการออก(คุณไม่ได้รับสิทธิ์ !)"
            End If

        Else
            Btn_Reduction_Edit.Enabled = False
            Btn_Reduction_Delete.Enabled = False
        End If

    End Sub

    Private Sub Btn_Reduction_Edit_Click(sender As Object, e As EventArgs) Handles Btn_Reduction_Edit.Click
        If ListView1.SelectedItems.Count > 0 Then
            ' The row is taken from FocusedItem, not from SelectedItems, so the focused row is the
            ' one acted on.
            Dim index As Integer = ListView1.FocusedItem.Index
            ' Column 0 holds the 1-based row number written by Reset_Lisview, so it equals
            ' Items.Count only on the last row. For example, with 3 rows and row 2 picked, 2 <> 3,
            ' so the warning shows "( 3 )" and nothing opens.
            Dim Level_ID As Integer = CType(ListView1.Items(index).SubItems(0).Text, Integer)
            Dim Bil_ID_Re As String = ListView1.Items(index).SubItems(3).Text
            Dim Count_Level_ID As Integer = ListView1.Items.Count()

            If Level_ID <> Count_Level_ID Then
                M_cd.msg_confirm("กระรุณาดำเนินการจากบันทัดรายการงวดล่างสุดก่อน ! ( " & Count_Level_ID & " )", "แจ้งเตือน")
                Exit Sub
            End If

            'ตรวจสอบ Select
            Dim Sql As String = "select * from tb_Reduction Where Bil_ID_Re='" & M_gn.real_escape_string(Bil_ID_Re) & "' AND Shop_ID ='" & M_gn.real_escape_string(Frm_main.StatusLbl_Shop_ID.Text) & "'"
            M_cd.Sql = Sql
            ' Rows(0) is read below, so the bill number must still exist for this shop.
            Dim Dt_Reduction As DataTable = M_cd.cmd_excuteTeDataTable()

            With frm_Reduction
                .txt_Bil_ID.Text = Dt_Reduction.Rows(0)("Bil_ID").ToString
                .txt_Bil_ID_Re.Text = Dt_Reduction.Rows(0)("Bil_ID_Re").ToString
                ' Re_Date passes through its string form and CDate, so the parse follows the
                ' current culture.
                .DateTimePicker1.Value = CDate(Dt_Reduction.Rows(0)("Re_Date").ToString)
                .txt_Count_Level_ID.Text = Dt_Reduction.Rows(0)("Re_Level_id").ToString

                .Txt_Prd_Price.Text = CType(Dt_Reduction.Rows(0)("Re_Price_befor"), Double).ToString("#,##0.00")
                ' Clearing first keeps repeated openings from adding the two entries again.
                .Combo_Type.Items.Clear()
                .Combo_Type.Items.Add("ปรับลด")
                .Combo_Type.Items.Add("ปรับเพิ่ม")

                ' A positive Re_Price_after marks a reduction, and the amount comes from it.
                ' Otherwise the record shows as an increase with Re_Price_after_ad, so 0 in both
                ' shows as an increase of 0.00.
                If CType(Dt_Reduction.Rows(0)("Re_Price_after"), Double) > 0 Then
                    .Combo_Type.Text = "ปรับลด"
                    .Txt_Prd_Price_Reduction.Text = CType(Dt_Reduction.Rows(0)("Re_Price_after"), Double).ToString("#,##0.00")
                Else
                    .Combo_Type.Text = "ปรับเพิ่ม"
                    .Txt_Prd_Price_Reduction.Text = CType(Dt_Reduction.Rows(0)("Re_Price_after_ad"), Double).ToString("#,##0.00")
                End If

                .Txt_Remark.Text = Dt_Reduction.Rows(0)("Re_Remark").ToString
                .Txt_EM_Name.Text = Dt_Reduction.Rows(0)("Re_EM_Name").ToString

                ' The caption and red colour put frm_Reduction into edit mode for this dialog;
                ' ShowDialog blocks until it closes.
                .Btn_OK.Text = "แก้ไขรายการ"
                .Btn_OK.ForeColor = Color.Red
                .ShowDialog()
            End With
        End If
    End Sub

    Private Sub Btn_Print_Click(sender As Object, e As EventArgs) Handles Btn_Print.Click
        ' Stays empty when nothing is selected; Print_Preview_Reduction then reports a missing
        ' bill number and returns.
        Dim Bil_ID As String = ""
        If ListView1.SelectedItems.Count > 0 Then
            Dim index As Integer = ListView1.FocusedItem.Index
            Bil_ID = ListView1.Items(index).SubItems(3).Text
        End If

        ' Only "2" selects the 80mm slip; an empty or any other value prints A5.
        If My.Settings.Print_Titon = "" Then
            Print_Preview_Reduction(Bil_ID, "A5")
        ElseIf My.Settings.Print_Titon = "2" Then
            Print_Preview_Reduction(Bil_ID, "80mm")
        Else
            Print_Preview_Reduction(Bil_ID, "A5")

        End If

    End Sub

    Public Sub Print_Preview_Reduction(Bil_ID As String, PaperSize As String)
        Try
            Cursor.Current = Cursors.WaitCursor
            If String.IsNullOrWhiteSpace(Bil_ID) Then
                M_cd.msg_confirm("ไม่พบเลขที่บิล", "แจ้งเตือน")
                Return
            End If
            ' The escaped value is used both in the query and in the not-found message.
            Bil_ID = M_gn.real_escape_string(Bil_ID)

            ' COALESCE(NULLIF(...)) uses Bil_ID3 as the contract number unless it is null or
            ' empty, and then falls back to Bil_ID2. Because all joins are inner joins, a
            ' reduction without matching bill, shop or customer rows returns nothing.
            M_cd.Sql = "
SELECT 
    FORMAT(T2.Re_Date, 'dd MMMM yyyy', 'TH') AS Re_DateTH,
    T2.Bil_ID_Re,
    T1.Bil_ID2, COALESCE(NULLIF(T1.Bil_ID3, N''), T1.Bil_ID2) AS Contract_Number,
    T2.Re_Date,
    T2.Re_Datetime,
    T2.Re_Level_id,
    T2.Re_Price_befor,
    T2.Re_Price_after,
    T2.Re_Price_after_ad,
    T2.Re_Remark,
    T2.Re_EM_Name,
    T3.Shop_Name,
    T3.Shop_Address,
    T3.Shop_Address2,
    T3.Shop_Phone,
    T3.Shop_Tax_ID,
    T3.Pic,
    T4.Cus_Name_Last,
    T4.Cus_Address,
    T4.Cus_Address2,
    T4.Cus_Phone,
    T1.Bil_ID,
    T1.Shop_ID,
    T1.Prd_IMEI,
    T1.Prd_Name,
    T2.Re_Balanch
FROM dbo.tb_Jumnum AS T1
INNER JOIN dbo.tb_Reduction AS T2 
    ON T1.Bil_ID = T2.Bil_ID
INNER JOIN dbo.tb_Shop AS T3 
    ON T1.Shop_ID = T3.Shop_ID
INNER JOIN dbo.tb_Customer AS T4 
    ON T1.Cus_ID = T4.Cus_ID
WHERE T2.Bil_ID_Re = '" & Bil_ID & "'
  AND T1.Shop_ID = '" & M_gn.real_escape_string(Frm_main.StatusLbl_Shop_ID.Text) & "'
"

            ' The query runs here to check for data and to read the price fields. The same SQL
            ' text is then given to the report's SqlDataSource, which runs it again when the
            ' report renders.
            Dim Dt_Invoice As DataTable = M_cd.cmd_excuteTeDataTable()
            If Dt_Invoice.Rows.Count = 0 Then
                M_cd.msg_confirm("ไม่พบข้อมูลบิล: " & Bil_ID, "แจ้งเตือน")
                Return
            End If

            ' ===== DB =====
            Dim sqlDS As New Telerik.Reporting.SqlDataSource()
            ' Uses the same setting that chooses Cn or Cn2 for the update in the delete handler.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                sqlDS.ConnectionString = M_cd.Cn_Report
            Else
                sqlDS.ConnectionString = M_cd.Cn_Report2
            End If
            sqlDS.SelectCommand = M_cd.Sql

            ' ===== เลือก Report =====
            Dim Reduction_Report As Telerik.Reporting.Report = Nothing
            ' An unsupported size returns early, and the Finally block still restores the cursor.
            If PaperSize = "80mm" Then
                Reduction_Report = New Preview_Reduction_Bil_80mm()
            ElseIf PaperSize = "A5" Then
                Reduction_Report = New Preview_Reduction_Bil_A5()
            Else
                M_cd.msg_confirm("ยังไม่รองรับขนาดกระดาษ: " & PaperSize, "แจ้งเตือน")
                Return
            End If

            ' ===== Txt_Price_Reduction FORMAT  - ลด + บวก =====
            Dim Price_Reduction As Double = CDbl(Dt_Invoice.Rows(0)("Re_Price_after"))
            Dim Price_Reduction_ad As Double = CDbl(Dt_Invoice.Rows(0)("Re_Price_after_ad"))
            ' Find with True also searches nested sections. TryCast gives Nothing when the item is
            ' missing or is not a TextBox, and the report's own value is then left unchanged.
            Dim txtPrice As Telerik.Reporting.TextBox =
            TryCast(Reduction_Report.Items.Find("Txt_Price_Reduction", True).FirstOrDefault(),
                     Telerik.Reporting.TextBox)

            If txtPrice IsNot Nothing Then
                ' Uses the same sign rule as the edit dialog. For example, Re_Price_after 500
                ' prints "- 500.00", while 0 with Re_Price_after_ad 200 prints "+ 200.00".
                If Price_Reduction > 0 Then
                    txtPrice.Value = "- " & Price_Reduction.ToString("#,##0.00")
                Else
                    txtPrice.Value = "+ " & Price_Reduction_ad.ToString("#,##0.00")
                End If
            End If

            ' ===== Logo (เฉพาะ A5 ) =====
            If PaperSize = "A5" Then
                Try
                    If Not IsDBNull(Dt_Invoice.Rows(0)("Pic")) Then
                        Dim logoBytes As Byte() = DirectCast(Dt_Invoice.Rows(0)("Pic"), Byte())
                        Dim pb As Telerik.Reporting.PictureBox =
                        TryCast(Reduction_Report.Items.Find("PictureBox1", True).FirstOrDefault(),
                                 Telerik.Reporting.PictureBox)
                        If pb IsNot Nothing Then
                            pb.Value = Image.FromStream(New MemoryStream(logoBytes))
                        End If
                    End If
                Catch ex As Exception
                End Try
            End If
            ' The data source is bound after the text box and picture are set, and the viewer is
            ' refreshed before it is shown modally.
            Reduction_Report.DataSource = sqlDS
            Print_Preview1_jumnum.ReportViewer_PrintPreview.ReportSource = Reduction_Report
            Print_Preview1_jumnum.ReportViewer_PrintPreview.RefreshReport()
            Print_Preview1_jumnum.ShowDialog()
        Catch ex As Exception
            M_cd.msg_confirm("พิมพ์เอกสารผิดพลาด: " & ex.Message, "แจ้งเตือน")

        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub


    Private Sub Btn_Reduction_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Reduction_Delete.Click

        If ListView1.SelectedItems.Count > 0 Then

            Dim index As Integer = ListView1.FocusedItem.Index
            Dim Level_ID As Integer = CType(ListView1.Items(index).SubItems(0).Text, Integer)
            Dim Bil_ID As String = ListView1.Items(index).SubItems(1).Text

            Dim Bil_ID_Re As String = ListView1.Items(index).SubItems(3).Text
            ' Column 6 is Re_Level_id and column 7 is Re_Price_befor formatted with thousands
            ' separators, which CType parses back under the current culture.
            Dim Re_Level_id As Integer = CType(ListView1.Items(index).SubItems(6).Text, Integer)

            Dim Re_Price_befor As Double = CType(ListView1.Items(index).SubItems(7).Text, Double)
            Dim PayRegis_maxID As Integer = ListView1.Items.Count()

            ' Same last-row rule as editing, so records are removed newest first.
            If Level_ID <> PayRegis_maxID Then
                M_cd.msg_confirm("กระรุณาดำเนินการจากบันทัดรายการงวดล่างสุดก่อน ! ( " & PayRegis_maxID & " )", "แจ้งเตือน")
                Exit Sub
            End If

            If M_cd.confirm("คุณต้องการลบรายการเลขบิลที่ " & Bil_ID_Re & "  งวดที่ ( " & Re_Level_id & " ) " & vbCrLf &
                            " คุณต้องการดำเนินการใช่หรือไม่ ใช่หรือไม่ ? ", "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            End If

            ''คืนยอดเงินต้น------

            Try
                ' Puts Re_Price_befor back as Prd_Price on installment Re_Level_id + 1. For
                ' example, Re_Level_id 3 with 1,500.00 sets Level_ID 4 to 1500. If this step
                ' throws, the handler exits before the delete, so the record remains.
                M_cd.connect()
                M_cd.Sql = "Update tb_Jumnum_Sub Set Prd_Price=@Prd_Price Where Shop_ID=@Shop_ID And Bil_ID=@Bil_ID And Level_ID=@Level_ID"
                ' Cn or Cn2 is chosen by the same setting the report uses for Cn_Report or
                ' Cn_Report2.
                If My.Settings.Swicht_ConnectionString_Control = "" Then M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn) Else M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
                With M_cd.cmd
                    .Parameters.Clear()
                    .Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
                    .Parameters.AddWithValue("Bil_ID", Lbl_Bil_id.Text)
                    .Parameters.AddWithValue("Level_ID", (CType(Re_Level_id, Integer) + 1))
                    .Parameters.AddWithValue("Prd_Price", Re_Price_befor)
                    .ExecuteNonQuery()
                End With
            Catch ex As Exception
                M_cd.msg_confirm("กระบวนการ ลบข้อมูล ผิดพลาด ! " & ex.Message, "แจ้งเตือน")
                Exit Sub
            End Try

            ' The row is matched on bill, bill number, level and shop. A count of 0 means nothing
            ' matched, and the list is then not refreshed.
            M_cd.Sql = "delete from tb_Reduction Where Bil_ID='" & M_gn.real_escape_string(Lbl_Bil_id.Text) & "' AND Bil_ID_Re='" & M_gn.real_escape_string(Bil_ID_Re) & "' AND Re_Level_id='" & CType(Re_Level_id, Integer) & "' AND Shop_ID ='" & M_gn.real_escape_string(Frm_main.StatusLbl_Shop_ID.Text) & "'"
            Dim ret As Integer = M_cd.cmd_excuteNonquery()
            If ret = 0 Then
                M_cd.msg_confirm("กระบวนการ ลบข้อมูล ผิดพลาด !", "แจ้งเตือน")
                Exit Sub
            End If
            ' Reloading renumbers the rows, so the new last row becomes the one that can be edited
            ' or deleted.
            Reset_Lisview()

            ' Keeps Ad_New_Jumnum's list in step when that form is open.
            If Ad_New_Jumnum.Visible = True Then Ad_New_Jumnum.Reset_Listview()
            M_cd.msg_ok(" ลบข้อมูล สำเร็จ", "สำเร็จ")
        End If
    End Sub

    Friend Sub Reset_Lisview()
        ' Reads Lbl_Bil_id, so callers must set it first. The ascending Bil_ID_Re order fixes
        ' which row is numbered last.
        M_cd.Sql = "select format(T2.Re_Date,'dd MMM yy','TH')as Re_DateTH , T1.Prd_ID, T1.Prd_IMEI,T1.Prd_Name, T2.* from tb_Jumnum T1 inner join tb_Reduction T2 ON T1.Bil_ID=T2.Bil_ID Where T2.Bil_ID='" & M_gn.real_escape_string(Lbl_Bil_id.Text) & "' AND T2.Shop_ID ='" & M_gn.real_escape_string(Frm_main.StatusLbl_Shop_ID.Text) & "' Order by T2.Bil_ID_Re ASC"
        Dim Dt_Listview As DataTable = M_cd.cmd_excuteTeDataTable()
        ListView1.Items.Clear()
        For I As Integer = 0 To Dt_Listview.Rows.Count - 1
            ' itm1(10) gives 11 slots, indices 0 to 10, in the column order the handlers read: 0
            ' row number, 1 bill, 3 bill number, 6 level, 7 price before.
            Dim itm1(10) As String
            ' Because the list was just cleared, Items.Count + 1 numbers the rows 1 to n.
            itm1(0) = ListView1.Items.Count + 1
            itm1(1) = Dt_Listview.Rows(I)("Bil_ID").ToString
            itm1(2) = Dt_Listview.Rows(I)("Re_DateTH").ToString
            itm1(3) = Dt_Listview.Rows(I)("Bil_ID_Re").ToString
            itm1(4) = Dt_Listview.Rows(I)("Prd_IMEI").ToString
            itm1(5) = Dt_Listview.Rows(I)("Prd_Name").ToString
            itm1(6) = Dt_Listview.Rows(I)("Re_Level_id").ToString
            itm1(7) = CType(Dt_Listview.Rows(I)("Re_Price_befor"), Double).ToString("#,##0.00")
            itm1(8) = CType(Dt_Listview.Rows(I)("Re_Price_after"), Double).ToString("#,##0.00")
            itm1(9) = CType(Dt_Listview.Rows(I)("Re_Price_after_ad"), Double).ToString("#,##0.00")

            itm1(10) = CType(Dt_Listview.Rows(I)("Re_Balanch"), Double).ToString("#,##0.00")
            Dim lvtm As New ListViewItem(itm1)

            ListView1.Items.Add(lvtm)
        Next

        'เกลี่ยสี listview
        For I As Integer = 0 To ListView1.Items.Count - 2 Step 2
            For s As Integer = 0 To ListView1.Columns.Count - 1
                ListView1.Items(I).SubItems(s).BackColor = Color.White
            Next
            For s As Integer = 0 To ListView1.Columns.Count - 1
                ListView1.Items(I + 1).SubItems(s).BackColor = Color.LightYellow
            Next
        Next

    End Sub


End Class
