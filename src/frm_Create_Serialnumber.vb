''' <summary>
''' Collects serial numbers for one product into ListView1, then on confirmation copies them into
''' frm_Bil_Recive_Ad. Pressing Enter in the text box and clicking Btn_Ad both go through
''' Ad_New_Serial. It rejects a serial that is already in the bill's ListView2, already in
''' TB_Product_SN, or already in the local list. Btn_OK adds one ListView2 row per serial and one
''' summary row to the bill's ListView1, then calls Calcultor_Total. Product id, name, price and
''' unit come from Txt_Prd_ID, Txt_Prd_Name, Lbl_Price and Lbl_Unit, which this code never sets.
''' </summary>
Public Class frm_Create_Serialnumber
    Private Sub frm_Create_Serialnumber_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        Txt_AdNew_Serial.Text = ""
        Txt_AdNew_Serial.Focus()
        Change_LANG_English()
    End Sub

    Private Sub Txt_AdNew_Serial_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_AdNew_Serial.KeyPress
        ' An empty box returns before the Enter check, so Enter on an empty box is left unhandled.
        If Txt_AdNew_Serial.Text = "" Then Exit Sub
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Ad_New_Serial()
        End If
    End Sub
    Private Sub Btn_Ad_Click(sender As Object, e As EventArgs) Handles Btn_Ad.Click
        If Txt_AdNew_Serial.Text <> "" Then Ad_New_Serial()
        Txt_AdNew_Serial.Focus()
    End Sub
    Private Sub Ad_New_Serial()
        Dim Typ_SNS As String = Txt_AdNew_Serial.Text
        Dim Lis As ListViewItem
        '-----------------------------------------------------------------

        '----------------ตรวจซ้ำจากบิล
        For i As Integer = 0 To frm_Bil_Recive_Ad.ListView2.Items.Count - 1
            ' Column 3 of the bill rows holds the serial, as Btn_OK writes it.
            If frm_Bil_Recive_Ad.ListView2.Items(i).SubItems(3).Text = Typ_SNS Then
                Txt_AdNew_Serial.Focus()
                Txt_AdNew_Serial.SelectAll()
                msg_confirm("Serialnumber ( " & Typ_SNS & " ) นี้มีอยู่ในบิลแล้ว (ซ้ำ) คุณไม่สามารถดำเนินการได้ !", "แจ้งเตือน")
                Exit Sub
            End If
        Next
        ' Doubling single quotes keeps a quote in the serial inside the SQL literal, and
        ' cmd_excuteScalar takes no arguments, so Sql must be set first.
        Sql = "select count (*) from TB_Product_SN where PSN_SN='" & Replace(Typ_SNS, "'", "''") & "'"
        If cmd_excuteScalar() > 0 Then
            msg_confirm("Serialnumber ( " & Typ_SNS & " ) นี้มีอยู่ในระบบแล้ว (ซ้ำ) คุณไม่สามารถดำเนินการได้ !", "แจ้งเตือน")
            Txt_AdNew_Serial.Focus()
            Txt_AdNew_Serial.SelectAll()
            Exit Sub
        End If
        '---------------------------------------------------------------
        Lis = ListView1.Items.Cast(Of ListViewItem)().FirstOrDefault(Function(lv) String.Equals(lv.SubItems(1).Text, Typ_SNS, StringComparison.OrdinalIgnoreCase))
        ' Both branches add the same row, and on an empty list Lis is already Nothing.
        If ListView1.Items.Count = 0 Then
            ' Column 0 is the 1-based row number and column 2 is left empty.
            Dim items_1() As String = {CStr(ListView1.Items.Count + 1), Typ_SNS, Nothing}
            Dim itm1 As New ListViewItem(items_1)
            ListView1.Items.Add(itm1)
        Else
            If Lis Is Nothing Then
                Dim items_1() As String = {CStr(ListView1.Items.Count + 1), Typ_SNS, Nothing}
                Dim itm1 As New ListViewItem(items_1)
                ListView1.Items.Add(itm1)
            Else
                Txt_AdNew_Serial.Focus()
                Txt_AdNew_Serial.SelectAll()
                msg_confirm(" Serial number ( " & Typ_SNS & " ) มีแล้วในรายการ (ซ้ำ) !", "แจ้งเตือน")
                Exit Sub
            End If
        End If
        ' Rows are coloured in pairs, so with 3 rows only rows 0 and 1 are set and the last odd
        ' row keeps its colour.
        For i As Integer = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items(i).BackColor = Color.White
            ListView1.Items(i + 1).BackColor = Color.LightYellow
        Next
        Txt_AdNew_Serial.Text = ""
        Txt_AdNew_Serial.Focus()
    End Sub

    Private Sub Btn_OK_Click(sender As Object, e As EventArgs) Handles Btn_OK.Click
        Txt_AdNew_Serial.Focus()
        Dim P_Cu As Integer = ListView1.Items.Count
        ' CDbl runs before the empty-list check, so a non-numeric price label throws even when
        ' there are no serials.
        Dim P_Pr As Double = CDbl(Lbl_Price.Text)
        If ListView1.Items.Count = 0 Then
            msg_confirm("กรุณาสร้างหมายเลข Serialnumber !", "แจ้งเตือน")
            Exit Sub
        End If
        '-----------------------------------
        If confirm("คุณต้องการเพิ่มข้อมูล Serial จำนวน ( " & P_Cu & " )  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
        With frm_Bil_Recive_Ad
            For i As Integer = 0 To ListView1.Items.Count - 1
                Dim Key_Code As String = ListView1.Items(i).SubItems(1).Text
                ' Numbering continues from the bill's existing rows, so with 4 rows already there
                ' the next one is numbered 5.
                Dim Items_Pri() As String = {CStr(.ListView2.Items.Count + 1), Txt_Prd_ID.Text, Txt_Prd_Name.Text, Key_Code, CDbl(Lbl_Price.Text).ToString("#,##0.00")}
                Dim itm_listView2 As New ListViewItem(Items_Pri)
                .ListView2.Items.Add(itm_listView2)
            Next
            '----------------------------
            Dim Items() As String = {CStr(.ListView1.Items.Count + 1), Txt_Prd_ID.Text, Txt_Prd_Name.Text, P_Cu.ToString("#,##0.00"), Lbl_Unit.Text, P_Pr.ToString("#,##0.00"), (P_Cu * P_Pr).ToString("#,##0.00"), Nothing}
            Dim itm As New ListViewItem(Items)
            .ListView1.Items.Add(itm)
            .Calcultor_Total()
        End With
        Me.Close()
    End Sub
    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click
        If ListView1.SelectedItems.Count > 0 Then
            Dim PSN_SN As String = ListView1.SelectedItems(0).SubItems(1).Text
            If confirm("  เอารายการ ( " & PSN_SN & " ) ออก ใช่หรือไม่ !", "ยืนยัน") = MsgBoxResult.Yes Then
                ListView1.SelectedItems(0).Remove()
                For i As Integer = 0 To ListView1.Items.Count - 1
                    ' Renumbers the remaining rows 1 to n after a removal, so the gap is closed.
                    ListView1.Items(i).Text = i + 1.ToString
                Next
            End If
        End If
    End Sub

    Private Sub frm_Create_Serialnumber_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' The list is emptied on every close, including right after Btn_OK has copied it.
        ListView1.Items.Clear()
    End Sub

End Class
