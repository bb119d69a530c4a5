' Builds a stock-withdrawal bill: header fields plus a ListView of product lines filled by barcode
' scans, the product picker and the line-edit dialog. List rows hold, by column, row number,
' product ID, name, storage location ID, location text, quantity, unit, lot ID, unit price and
' line total (columns 0 to 9). Scans check that the product is active and has a positive lot
' balance in View1_TBLS_TBIO_TBP_Group before adding or merging a row, and Calcultor_Total
' refreshes the totals and flags rows that exceed their location balance. Saving first checks the
' summed quantities per product and location, then either opens a menu whose items set Status_Bill
' and reach Clik_OK, or, when editing, reads the stored status and calls Clik_OK at once. Clik_OK
' writes the TB_Out header and rewrites the TB_In_Out_Sub rows in one transaction. The cmd_excute
' helpers take no query argument and run whatever the shared Sql field holds, so each Sql
' assignment must come directly before its call.
Imports System.IO
Imports System.Data
Imports System.Data.SqlClient
Public Class frm_Cut_Stock_ad
    ''' <summary>
    ''' Set by the save-menu handlers before Clik_OK, or read from the stored bill on the edit path.
    ''' It is stored as Bil_Status on the header and P_Status on every detail row.
    ''' </summary>
    Dim Status_Bill As String = ""
    ''' <summary>
    ''' Holds the phone number found for the chosen delivery person so the confirm text in
    ''' Btn_Edit_Phone_Click can show the old value. It stays Nothing until a delivery name with
    ''' stored bills is selected.
    ''' </summary>
    Dim Phone_Old As String
    ''' <summary>
    ''' Fills four combo boxes with distinct values already used in TB_Out as suggestions, and
    ''' defaults the operator name to the label on the main form.
    ''' </summary>
    Private Sub frm_Cut_Stock_ad_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon

        ' Each Sql assignment here is consumed by the fill call on the next line, so the pairs
        ' must stay together and in this order.
        Sql = "select Distinct Bil_EM_Name from TB_Out Order by Bil_EM_Name ASC"
        cmd_excuteComboBoxAndListBox(Txt_EM_Name)
        Txt_EM_Name.Text = Frm_main.Lbl_User_Ful_Name.Text

        Sql = "select Distinct Bil_Remark from TB_Out Order by Bil_Remark ASC"
        cmd_excuteComboBoxAndListBox(Txt_Remark)

        Sql = "select Distinct Bil_EM_Delivery from TB_Out Order by Bil_EM_Delivery ASC"
        cmd_excuteComboBoxAndListBox(Txt_EM_Delivery)

        Sql = "select Distinct Bil_EM_Delivery_Phone from TB_Out Order by Bil_EM_Delivery_Phone ASC"
        cmd_excuteComboBoxAndListBox(Txt_EM_Delivery_Phone)

    End Sub

    ''' <summary>
    ''' Doubles each single quote so a value can sit inside a '...' literal in the concatenated SQL
    ''' below, and turns Nothing into an empty string. Example: O'Neil becomes O''Neil.
    ''' </summary>
    Private Function Sql_Text(ByVal value As String) As String
        Return If(value, "").Replace("'", "''")
    End Function

    ''' <summary>
    ''' Resets the controls so the next time this form instance opens it starts with a fresh bill.
    ''' Clear_Textbox also generates a new bill ID, so closing queries the database once more.
    ''' </summary>
    Private Sub frm_Cut_Stock_ad_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Txt_EM_Name.Text = ""
        Clear_Textbox()

        ' Refreshes the bill list when it is open so a bill saved or edited here shows up there.
        If frm_Cut_Stock_List.Visible = True Then
            frm_Cut_Stock_List.Search_Data()
        End If
    End Sub

    ''' <summary>
    ''' The button on the bill ID box regenerates the number from the database.
    ''' </summary>
    Private Sub Txt_Bil_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_Bil_ID.ButtonClick
        genarate_ID_Auto()
    End Sub

    Private Sub Txt_Bil_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Bil_ID.KeyPress
        ' Discards every typed character, so the bill ID changes only through code.
        e.Handled = True
    End Sub

    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs) Handles Btn_Reset.Click
        Clear_Textbox()
    End Sub

    ' Gen ID BillSale
    Friend Sub genarate_ID_Auto()
        ' Reads the bill prefix from column Bil_CutStoct of the first tb_Setting row, then builds
        ' prefix, today's date as yyMMdd, a dash and the next Line_ID padded to six digits.
        ' Example: highest Line_ID 41 gives Lbl_Line_ID 42 and a suffix of -000042. The settings
        ' read sits outside the Try, so its exceptions reach the caller.
        connect()
        Sql = "select * from tb_Setting"
        Dim dt As DataTable = cmd_excuteTeDataTable()
        Dim Bil_CutStoct As String = dt.Rows(0)("Bil_CutStoct").ToString

        Try
            Sql = "select count(Bil_ID) from TB_Out"
            ' The count guard avoids reading Rows(0) of an empty result when TB_Out has no bills
            ' yet.
            If cmd_excuteScalar() > 0 Then
                Sql = "select TOP(1) Line_ID from TB_Out Order by Line_ID DESC"
                Dim dt1 As DataTable = cmd_excuteTeDataTable()
                ' Line_ID is a running number over all bills, not per day, so the six-digit suffix
                ' keeps growing across dates.
                Dim LineID As Integer = dt1.Rows(0)("Line_ID") + 1
                Lbl_Line_ID.Text = LineID
                Txt_Bil_ID.Text = Bil_CutStoct & Format(Today, "yyMMdd") & "-" & LineID.ToString.PadLeft(6, "0")
            Else
                ' The very first bill gets Line_ID 1 and suffix 000001.
                Lbl_Line_ID.Text = 1
                Txt_Bil_ID.Text = Bil_CutStoct & Format(Today, "yyMMdd") & "-" & "000001"
            End If
        Catch ex As Exception
            msg_confirm(" รันหมายเลขบิลผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

    Private Sub Txt_DL_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_DL_ID.KeyPress
        ' Dealer ID cannot be typed; it is set only through code.
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Resets the form to a new bill in insert mode. The operator name is not cleared here, so the
    ''' same operator carries over to the next bill.
    ''' </summary>
    Friend Sub Clear_Textbox()
        DateTimePicker1.Value = Today

        Txt_Bil_ID.Text = ""
        Txt_DL_ID.Text = ""
        Txt_DL_Name.Text = ""
        ListView1.Items.Clear()
        Txt_Remark.Text = ""

        ' Run after the list is emptied, so both totals show 0.00 and no row is flagged.
        Calcultor_Total()

        ' This exact caption is what btn_Save_Click, ContextMenuStrip2_Opening and Clik_OK compare
        ' against to choose the insert path.
        btn_Save.Text = "บันทึกข้อมูล"
        btn_Save.ForeColor = Color.Blue

        ' Called after the fields are cleared so the new bill gets a fresh ID and Lbl_Line_ID.
        genarate_ID_Auto()

        Txt_EM_Delivery.Text = ""
        Txt_EM_Delivery_Phone.Text = ""
        ' Phone editing stays off until Txt_EM_Delivery_SelectedIndexChanged finds a stored phone
        ' for the chosen name.
        Btn_Edit_Phone.Enabled = False
    End Sub
    ''' <summary>
    ''' Sums quantity column 5 and line-total column 9, shows both with two decimals, then re-marks
    ''' rows over their location balance. Example: rows with 2.00 and 3.50 give a total quantity of
    ''' 5.50.
    ''' </summary>
    Friend Sub Calcultor_Total()
        Dim QtySum As Double = Sum_Column_Currency(ListView1, 5)
        Dim PriceSum As Double = Sum_Column_Currency(ListView1, 9)

        Txt_Total_Qty.Text = QtySum.ToString("#,##0.00")
        Txt_Total_Price.Text = PriceSum.ToString("#,##0.00")

        Check_Qty_Balanch()
    End Sub

    Friend Function Change_Barcode(ByVal barcode As String) As String
        Dim CwKW As String = ""
        ' Replaces each character listed in the Select Case with the digit or letter paired with
        ' it and passes every other character through unchanged. Example: a scan of "ๅ23" becomes
        ' "123", which is then used as P_ID.
        For Each c As Char In barcode
            Select Case c
                Case "ๅ"
                    CwKW += "1"
                Case "ภ"
                    CwKW += "4"
                Case "ถ"
                    CwKW += "5"
                Case "ุ"
                    CwKW += "6"
                Case "ึ"
                    CwKW += "7"
                Case "ค"
                    CwKW += "8"
                Case "ต"
                    CwKW += "9"
                Case "จ"
                    CwKW += "0"
                Case "ย"
                    CwKW += "P"
                Case "า"
                    CwKW += "K"
                Case Else
                    CwKW += c
            End Select
        Next
        Return CwKW
    End Function

    Private Sub Txt_Qty_Scan_Leave(sender As Object, e As EventArgs) Handles Txt_Qty_Scan.Leave
        ' Keeps focus in the quantity box until its text is numeric; only then does focus move on
        ' to the scan box.
        If Not IsNumeric(Txt_Qty_Scan.Text) Then
            Txt_Qty_Scan.Focus()
            Txt_Qty_Scan.SelectAll()
            msg_confirm("กรุณาใส่จำนวนเป็นตัวเลข !", "แจ้งเตือน")
            Return
        End If
        Txt_Scan.Focus()
        Txt_Scan.SelectAll()
    End Sub

    Private Sub Txt_Qty_Scan_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Qty_Scan.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            ' Swallowing Enter keeps the key from reaching the control; the same numeric check as
            ' on Leave then decides whether focus moves to the scan box.
            e.Handled = True
            If Not IsNumeric(Txt_Qty_Scan.Text) Then
                Txt_Qty_Scan.SelectAll()
                msg_confirm("กรุณาใส่จำนวนเป็นตัวเลข !", "แจ้งเตือน")
                Return
            End If
            Txt_Scan.Focus()
            Txt_Scan.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Handles a scan on Enter. The product must exist and be active, and must have a lot with
    ''' positive balance. The earliest P_Lotid row supplies the location, lot and balance. The three
    ''' branches below are an empty list, a product not yet listed (both add the same row) and a
    ''' product already listed (its quantity is merged). Any quantity over the balance is refused or
    ''' sent to the storage-location picker.
    ''' </summary>
    Private Sub Txt_Scan_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Scan.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            ' A lone "*" is a shortcut back to the quantity box without a lookup.
            If Txt_Scan.Text = "*" Then
                Txt_Scan.Text = ""
                Txt_Qty_Scan.Focus()
                Txt_Qty_Scan.SelectAll()
                Return
            End If
            ' The lookups below all use the converted ID, not the raw scan text.
            Dim P_ID_B As String = Change_Barcode(Txt_Scan.Text)
            ' Only products whose P_ON_OFF equals the enabled text are counted, so a disabled
            ' product is treated as not found.
            Sql = "select count (P_ID) from TB_Product Where P_ON_OFF='เปิดใช้งาน' AND P_ID='" & Sql_Text(P_ID_B) & "'"
            If cmd_excuteScalar() = 0 Then
                Txt_Scan.Focus()
                Txt_Scan.SelectAll()
                msg_confirm("ไม่พบหมายเลขสินค้า ( " & P_ID_B & " ) กรุณาตรวจสอบรายการสินค้า !", "แจ้งเตือน")
                Return
            End If

            ' Only checks that at least one row for the product has a positive balance; the lot
            ' actually used is read by the query below.
            Sql = "select P_Lotid from View1_TBLS_TBIO_TBP_Group Where P_ID='" & Sql_Text(P_ID_B) & "' AND QtyBalanch>0 Order by P_Lotid ASC"
            Dim dtX As DataTable = cmd_excuteTeDataTable()
            If dtX.Rows.Count = 0 Then
                msg_confirm("สินค้า ( " & P_ID_B & " ) ยังไม่มีเลขล็อตการนำเข้า กรุณารับเข้าจำนวนก่อน !", "แจ้งเตือน")
                Return
            End If

            ' The first row whose product column equals P_ID_B. A match sends the scan down the
            ' merge branch below instead of adding a new row.
            Dim FindItem As ListViewItem = ListView1.Items.Cast(Of ListViewItem)().FirstOrDefault(Function(lv) String.Equals(lv.SubItems(1).Text, P_ID_B, StringComparison.OrdinalIgnoreCase))

            ' Sum_Buffer is 0 here, so on the two add branches Check_Qty is just the scanned
            ' quantity; only the merge branch loads the row's existing quantity into it.
            Dim Sum_Buffer As Double = 0.0
            Dim Qty_Add As Double
            ' The text-to-Double conversion is implicit, so this line depends on Txt_Qty_Scan
            ' holding a number.
            Dim Txt_Qty As Double = Txt_Qty_Scan.Text + Sum_Buffer
            Qty_Add = Txt_Qty

            Sql = "select P_Lotid,V1_G.P_ID,P_LT_ID,PST1,PST2,PST7,QtyBalanch, TBP.P_Qty_Min from View1_TBLS_TBIO_TBP_Group V1_G inner join TB_Product TBP ON V1_G.P_ID=TBP.P_ID Where QtyBalanch>0 AND V1_G.P_ID='" & Sql_Text(P_ID_B) & "' ORDER BY P_Lotid ASC"
            Dim dtLot As DataTable = cmd_excuteTeDataTable()
            If dtLot.Rows.Count = 0 Then
                msg_confirm("รหัสบาร์โค้ด ( " & P_ID_B & " ) ยังไม่เคยมีการรับเข้าจำนวน !" & vbCrLf & vbCrLf & "กรุณารับเข้าจำนวนสินค้าก่อน..", "แจ้งเตือน")
                Return
            End If
            Txt_Scan.Focus()
            Txt_Scan.SelectAll()
            ' Only the first row's balance is compared, meaning one lot at one location, not the
            ' product's total. Example: balances of 3 at one location and 10 at another, scanning
            ' 5, gives 5 > 3 and the shortage prompt, though 13 exist in all.
            Dim Qty_Balanch As Double = dtLot.Rows(0)("QtyBalanch")
            Sql = "select * from TB_Product Where P_ID='" & Sql_Text(P_ID_B) & "'"
            Dim dt As DataTable = cmd_excuteTeDataTable()
            ' An empty list and a product missing from the list run identical code; only an
            ' existing match takes the merge path.
            If ListView1.Items.Count = 0 Then
                Dim sData(10) As String
                Dim Check_Qty As Double = Qty_Add + Sum_Buffer
                If Check_Qty > Qty_Balanch Then
                    ' More than one positive-balance row means another lot or location could
                    ' supply the goods, so the user may pick a storage location; with a single row
                    ' the scan is refused.
                    If dtLot.Rows.Count > 1 Then
                        If (confirm("จำนวนสินค้าไม่เพียงพอ ! " & vbCrLf & vbCrLf & "สถานที่เก็บ " & dtLot.Rows(0)("PST1") & dtLot.Rows(0)("PST2") & "-" & dtLot.Rows(0)("PST7") & vbCrLf & vbCrLf & "มีจำนวนคงเหลือ ( " & Qty_Balanch & " )" & vbCrLf & vbCrLf & "คุณต้องการเลือกช่องเก็บสินค้าใหม่ ใช่หรือไม่ ? ", "ยืนยัน") = MsgBoxResult.No) Then
                            Return
                        End If

                        With frm_Storage_Panal_Ad_Cut
                            .Text = "เลือกตำแหน่งช่องเก็บสินค้า(ตัดเบิก)"
                            .Lbl_Prd_ID.Text = P_ID_B
                            .Lbl_Prd_Name.Text = dt.Rows(0)("P_Name").ToString

                            ' The picker loads its locations before being shown modally; this
                            ' handler adds no row after it closes.
                            .Search_Data_Store()
                            .ShowDialog()

                        End With
                        Return
                    Else
                        msg_confirm("จำนวนสินค้าไม่เพียงพอ ! " & vbCrLf & vbCrLf & "สถานที่เก็บ " & dtLot.Rows(0)("PST1") & dtLot.Rows(0)("PST2") & "-" & dtLot.Rows(0)("PST7") & vbCrLf & vbCrLf & "มีจำนวนคงเหลือ ( " & Qty_Balanch & " ) ไม่สามารถตัดเบิกเกินได้ !", "แจ้งเตือน")
                        Return
                    End If
                Else
                    ' Row numbers are one-based, so the first row shows 1.
                    sData(0) = ListView1.Items.Count + 1
                    sData(1) = dt.Rows(0)("P_ID").ToString
                    sData(2) = dt.Rows(0)("P_Name").ToString
                    sData(3) = dtLot.Rows(0)("P_LT_ID").ToString
                    ' The location text is read again by P_LT_ID so it shows that location's PST1,
                    ' PST2 and PST7 fields.
                    Sql = "select * from View1_TBLS_TBIO_TBP_Group Where P_LT_ID='" & Sql_Text(dtLot.Rows(0)("P_LT_ID").ToString) & "'"
                    Dim Dt1 As DataTable = cmd_excuteTeDataTable()
                    ' Location text is PST1 and PST2 joined, a dash, then PST7. Example: "A", "1"
                    ' and "3" give "A1-3".
                    sData(4) = Dt1.Rows(0)("PST1").ToString & Dt1.Rows(0)("PST2").ToString & "-" & Dt1.Rows(0)("PST7").ToString
                    sData(5) = Txt_Qty.ToString("#,##0.00")
                    sData(6) = dt.Rows(0)("P_Unit").ToString
                    sData(7) = dtLot.Rows(0)("P_Lotid").ToString
                    sData(8) = CDbl(dt.Rows(0)("P_Price")).ToString("#,##0.00")

                    ' Line total is scanned quantity times the product price. Example: 2 × 15.50
                    ' gives 31.00 in column 9.
                    Dim Total_Price As Double = Qty_Add * CDbl(dt.Rows(0)("P_Price"))
                    sData(9) = Total_Price.ToString("#,##0.00")

                    Dim lvItem As ListViewItem = New ListViewItem(sData)
                    ListView1.Items.Add(lvItem)

                End If
            ElseIf FindItem Is Nothing Then
                Dim sData(10) As String
                Dim Check_Qty As Double = Qty_Add + Sum_Buffer
                If Check_Qty > Qty_Balanch Then
                    If dtLot.Rows.Count > 1 Then
                        If (confirm("จำนวนสินค้าไม่เพียงพอ ! " & vbCrLf & vbCrLf & "สถานที่เก็บ " & dtLot.Rows(0)("PST1") & dtLot.Rows(0)("PST2") & "-" & dtLot.Rows(0)("PST7") & vbCrLf & vbCrLf & "มีจำนวนคงเหลือ ( " & Qty_Balanch & " )" & vbCrLf & vbCrLf & "คุณต้องการเลือกช่องเก็บสินค้าใหม่ ใช่หรือไม่ ? ", "ยืนยัน") = MsgBoxResult.No) Then
                            Return
                        End If

                        With frm_Storage_Panal_Ad_Cut
                            .Text = "เลือกตำแหน่งช่องเก็บสินค้า(ตัดเบิก)"
                            .Lbl_Prd_ID.Text = P_ID_B
                            .Lbl_Prd_Name.Text = dt.Rows(0)("P_Name").ToString

                            .Search_Data_Store()
                            .ShowDialog()

                        End With
                        Return
                    Else
                        msg_confirm("จำนวนสินค้าไม่เพียงพอ ! " & vbCrLf & vbCrLf & "สถานที่เก็บ " & dtLot.Rows(0)("PST1") & dtLot.Rows(0)("PST2") & "-" & dtLot.Rows(0)("PST7") & vbCrLf & vbCrLf & "มีจำนวนคงเหลือ ( " & Qty_Balanch & " ) ไม่สามารถตัดเบิกเกินได้ !", "แจ้งเตือน")
                        Return
                    End If
                Else
                    sData(0) = ListView1.Items.Count + 1
                    sData(1) = dt.Rows(0)("P_ID").ToString
                    sData(2) = dt.Rows(0)("P_Name").ToString
                    sData(3) = dtLot.Rows(0)("P_LT_ID").ToString
                    Sql = "select * from View1_TBLS_TBIO_TBP_Group Where P_LT_ID='" & Sql_Text(dtLot.Rows(0)("P_LT_ID").ToString) & "'"
                    Dim Dt1 As DataTable = cmd_excuteTeDataTable()
                    sData(4) = Dt1.Rows(0)("PST1").ToString & Dt1.Rows(0)("PST2").ToString & "-" & Dt1.Rows(0)("PST7").ToString
                    sData(5) = Txt_Qty.ToString("#,##0.00")
                    sData(6) = dt.Rows(0)("P_Unit").ToString
                    sData(7) = dtLot.Rows(0)("P_Lotid").ToString
                    sData(8) = CDbl(dt.Rows(0)("P_Price")).ToString("#,##0.00")

                    Dim Total_Price As Double = Qty_Add * CDbl(dt.Rows(0)("P_Price"))
                    sData(9) = Total_Price.ToString("#,##0.00")

                    Dim lvItem As ListViewItem = New ListViewItem(sData)
                    ListView1.Items.Add(lvItem)

                End If
            Else
                ' Reads the listed quantity, such as "2.00", so the check covers the row's
                ' existing quantity plus the new scan. Example: 2.00 listed, 3 scanned, balance 4
                ' gives 5 > 4 and the shortage prompt.
                Sum_Buffer = ListView1.Items(FindItem.Index).SubItems(5).Text

                Dim Check_Qty As Double = Qty_Add + Sum_Buffer
                If Check_Qty > Qty_Balanch Then
                    If dtLot.Rows.Count > 1 Then
                        If (confirm("จำนวนสินค้าไม่เพียงพอ ! " & vbCrLf & vbCrLf & "สถานที่เก็บ " & dtLot.Rows(0)("PST1") & dtLot.Rows(0)("PST2") & "-" & dtLot.Rows(0)("PST7") & vbCrLf & vbCrLf & "มีจำนวนคงเหลือ ( " & Qty_Balanch & " )" & vbCrLf & vbCrLf & "คุณต้องการเลือกช่องเก็บสินค้าใหม่ ใช่หรือไม่ ? ", "ยืนยัน") = MsgBoxResult.No) Then
                            Return
                        End If

                        With frm_Storage_Panal_Ad_Cut
                            .Text = "เลือกตำแหน่งช่องเก็บสินค้า(ตัดเบิก)"
                            .Lbl_Prd_ID.Text = P_ID_B
                            .Lbl_Prd_Name.Text = dt.Rows(0)("P_Name").ToString

                            .Search_Data_Store()
                            .ShowDialog()

                        End With
                        Return
                    Else
                        msg_confirm("จำนวนสินค้าไม่เพียงพอ ! " & vbCrLf & vbCrLf & "สถานที่เก็บ " & dtLot.Rows(0)("PST1") & dtLot.Rows(0)("PST2") & "-" & dtLot.Rows(0)("PST7") & vbCrLf & vbCrLf & "มีจำนวนคงเหลือ ( " & Qty_Balanch & " ) ไม่สามารถตัดเบิกเกินได้ !", "แจ้งเตือน")
                        Return
                    End If
                Else
                    ' The merged quantity replaces column 5, and the total is recalculated from
                    ' that new text. Location, lot and location text keep the values from when the
                    ' row was first added.
                    ListView1.Items(FindItem.Index).SubItems(5).Text = (Qty_Add + Sum_Buffer).ToString("#,##0.00")
                    Dim Price_P As Double = CDbl(dt.Rows(0)("P_Price"))
                    Dim Total_Price As Double = CDbl(dt.Rows(0)("P_Price")) * ListView1.Items(FindItem.Index).SubItems(5).Text
                    ListView1.Items(FindItem.Index).SubItems(8).Text = Price_P.ToString("#,##0.00")
                    ListView1.Items(FindItem.Index).SubItems(9).Text = Total_Price.ToString("#,##0.00")

                End If
            End If

            ' Stripes rows white and light yellow in pairs. With an odd count the last row is not
            ' touched by this loop.
            For x As Integer = 0 To ListView1.Items.Count - 2 Step 2
                ListView1.Items(x).BackColor = Color.White
                ListView1.Items(x + 1).BackColor = Color.LightYellow
            Next
            ' Recomputes totals and row flags, then resets the quantity to 1 so the next scan
            ' defaults to one unit.
            Calcultor_Total()
            Txt_Qty_Scan.Text = 1

            Txt_Scan.Text = ""
            Txt_Scan.Focus()

        End If
    End Sub

    Private Sub ContextMenuStrip1_Confirm_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Edit and delete are offered only while a row is selected.
        If ListView1.SelectedItems.Count > 0 Then
            Btn_Open_Edit.Enabled = True
            Btn_Delete_List.Enabled = True
        Else
            Btn_Open_Edit.Enabled = False
            Btn_Delete_List.Enabled = False
        End If
    End Sub

    Private Sub Btn_Open_Edit_Click(sender As Object, e As EventArgs) Handles Btn_Open_Edit.Click
        Open_Edit_List()
    End Sub

    Private Sub ListView1_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles ListView1.MouseDoubleClick
        Open_Edit_List()
    End Sub
    ''' <summary>
    ''' Loads the focused row into frm_Product_Select_ad_Cut for editing. Product details come from
    ''' TB_Product, and the lot box lists positive-balance lots but is disabled. Location, quantity
    ''' and price are copied from the row, and the dialog's OK caption becomes the edit text in red
    ''' before it is shown modally.
    ''' </summary>
    Private Sub Open_Edit_List()
        If ListView1.SelectedItems.Count > 0 Then
            Dim Select_Item As Integer = ListView1.FocusedItem.Index
            Dim P_ID As String = ListView1.Items(Select_Item).SubItems(1).Text
            Dim P_LT_ID As String = ListView1.Items(Select_Item).SubItems(3).Text

            With frm_Product_Select_ad_Cut
                Sql = "select * from TB_Product Where P_ID='" & Sql_Text(P_ID) & "'"
                Dim dt As DataTable = cmd_excuteTeDataTable()
                .Txt_Prd_ID.Text = dt.Rows(0)("P_ID").ToString
                .Txt_Prd_Name.Text = dt.Rows(0)("P_Name").ToString
                .Lbl_Unit.Text = dt.Rows(0)("P_Unit").ToString
                .PictureBox1.Image = Nothing
                ' An image that is missing or cannot be decoded leaves the picture box empty
                ' instead of stopping the dialog.
                Try
                    Dim Picc As Byte() = DirectCast(dt.Rows(0)("P_Pic"), Byte())
                    .PictureBox1.Image = Image.FromStream(New MemoryStream(Picc))
                Catch ex As Exception

                End Try
                Cursor.Current = Cursors.WaitCursor

                Sql = "select * from View1_TBLS_TBIO_TBP_Group Where QtyBalanch>0 AND P_ID='" & Sql_Text(dt.Rows(0)("P_ID").ToString) & "' ORDER BY P_Lotid ASC"
                cmd_excuteComboBoxAndListBox(.Txt_Lot_ID)
                .Txt_Lot_ID.Text = ListView1.Items(Select_Item).SubItems(7).Text
                .Txt_P_LT_ID.Text = ListView1.Items(Select_Item).SubItems(3).Text
                .Txt_P_LT_Name.Text = ListView1.Items(Select_Item).SubItems(4).Text

                ' Rows whose location column is "0" get no balance lookup, and the dialog shows a
                ' balance of "1".
                If Not P_LT_ID = "0" Then

                    ' Sums the balance of every lot at that location, so the dialog shows the
                    ' location's full stock of the product.
                    Sql = "Select P_LT_ID, P_ID,PSTLimit, SUM(QtyBalanch)as QtyBalanch from View1_TBLS_TBIO_TBP_Group Where P_LT_ID='" & Sql_Text(.Txt_P_LT_ID.Text) & "' GROUP BY P_LT_ID, P_ID,PSTLimit"
                    Dim dtS As DataTable = cmd_excuteTeDataTable()
                    Dim Qty_Balanch As Double = dtS.Rows(0)("Qtybalanch")

                    .Txt_Qty_Balanch.Text = Qty_Balanch.ToString("#,##0.00")
                Else
                    .Txt_Qty_Balanch.Text = "1"
                End If

                .Txt_Qty.Text = CDbl(ListView1.Items(Select_Item).SubItems(5).Text).ToString("#,##0.00")
                .Txt_Price.Text = CDbl(ListView1.Items(Select_Item).SubItems(8).Text).ToString("#,##0.00")

                .btn_OK.Text = "แก้ใข"
                .btn_OK.ForeColor = Color.Red

                .Txt_Lot_ID.Enabled = False

                .ShowDialog()

                ' These run only after the modal dialog has closed.
                .Txt_Price.Focus()
                .Txt_Price.SelectAll()
            End With
        End If
    End Sub

    ''' <summary>
    ''' Removes the focused row after confirmation and also deletes the product's TB_In_Out_Sub rows
    ''' for this bill that have P_Status 'NEW'.
    ''' </summary>
    Private Sub Btn_Delete_List_Click(sender As Object, e As EventArgs) Handles Btn_Delete_List.Click
        If ListView1.SelectedItems.Count > 0 Then
            Dim Select_Item As Integer = ListView1.FocusedItem.Index
            Dim P_ID As String = ListView1.Items(Select_Item).SubItems(1).Text
            If confirm("เอารายการ ( " & ListView1.Items(Select_Item).SubItems(1).Text & " " & ListView1.Items(Select_Item).SubItems(2).Text & " ) ออก " & vbCrLf & vbCrLf & "คุณต้องการดำเนินการใช่หรือไม่ !", "ยืนยัน") = MsgBoxResult.Yes Then
                Try
                    Sql = "delete from TB_In_Out_Sub where Bil_ID= '" & Sql_Text(Txt_Bil_ID.Text) & "' AND P_ID='" & Sql_Text(P_ID) & "' AND P_Status='NEW'"
                    ' Database errors and a zero-row delete are ignored, so the row leaves the
                    ' list whatever the database result.
                    If cmd_excuteNonquery() = 0 Then

                    End If
                Catch ex As Exception

                End Try

                ListView1.Items.Remove(ListView1.FocusedItem)

                ' Renumbers rows one-based after the removal. Example: removing row 2 of 3 turns
                ' the old row 3 into "2".
                For aa As Integer = 0 To ListView1.Items.Count - 1
                    ListView1.Items(aa).Text = aa + 1.ToString
                Next
                Calcultor_Total()
            End If
        End If
    End Sub

    Private Sub Btn_Search_prd_Click(sender As Object, e As EventArgs) Handles Btn_Search_prd.Click
        Cursor.Current = Cursors.WaitCursor
        ' Loads the product grid only once, when it is still empty, then shows columns 8 and 9 and
        ' the bottom panel before opening the picker modally.
        With frm_Product_Select_Cut
            .btn_OK.Visible = True

            If .DataGridView1.Rows.Count = 0 Then
                .Get_Data_To_GridView1()
            End If
            .DataGridView1.Columns(8).Visible = True
            .DataGridView1.Columns(9).Visible = True

            .PanelControl2_Bottom.Visible = True
            .Lbl_Title.Text = "เลือกรายการสินค้าตัดเบิก"
            .ShowDialog()
        End With

        Txt_Scan.Focus()
        Txt_Scan.SelectAll()
    End Sub

    Private Sub Txt_DL_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_DL_ID.ButtonClick
        Open_frm_Dealer_Select()
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Open_frm_Dealer_Select()
    End Sub

    Private Sub Open_frm_Dealer_Select()
        ' Opens the dealer picker modally, with its title set, for both the button on Txt_DL_ID
        ' and Btn_Search.
        With frm_Dealer_Select
            .Lbl_Title.Text = "เลือกรายชื่อผู้รับสินค้าหรือปลายทาง"
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Checks the required fields and stock, then either opens the insert menu or saves the edit.
    ''' Nothing is written until every stock check has passed.
    ''' </summary>
    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click

        If Txt_Bil_ID.Text = "" Then
            Txt_Bil_ID.Focus()
            msg_confirm("กรุณาใส่หมายเลขบิล !", "แจ้งเตือน")
            Return
        ElseIf Txt_DL_ID.Text = "" Then
            Txt_DL_ID.Focus()
            msg_confirm("กรุณาใส่ข้อมูลให้ครบ !", "แจ้งเตือน")
            Return

        ElseIf Txt_EM_Name.Text = "" Then
            Txt_EM_Name.Focus()
            msg_confirm("กรุณาใส่ผู้ดำเนินการ !", "แจ้งเตือน")
            Return

        ElseIf ListView1.Items.Count = 0 Then
            msg_confirm("ยังไม่มีรายการสินค้า !", "แจ้งเตือน")
            Return

        ElseIf Txt_EM_Name.Text = "" Then
            Txt_EM_Name.Focus()
            msg_confirm("กรุณาระบุผู้ดำเนินการ !", "แจ้งเตือน")
            Return

        Else
            ' Rows for the same product and location are summed before checking, because several
            ' rows can draw on one location. Example: two rows of P1 at L5 with 2 and 3 give key
            ' "P1|L5" with 5, which is compared with the location's balance.
            Dim productQuantitiesPerLocation As New Dictionary(Of String, Decimal)

            For i As Integer = 0 To ListView1.Items.Count - 1
                Dim P_ID As String = ListView1.Items(i).SubItems(1).Text
                Dim P_LT_ID As String = ListView1.Items(i).SubItems(3).Text
                ' CDec keeps the two decimals the list holds, so "2.50" counts as 2.5.
                Dim Qty_out As Decimal = CDec(ListView1.Items(i).SubItems(5).Text)

                ' Rows with location "0" are left out of the stock check.
                If P_LT_ID <> "0" Then
                    Dim key As String = P_ID & "|" & P_LT_ID
                    If productQuantitiesPerLocation.ContainsKey(key) Then
                        productQuantitiesPerLocation(key) += Qty_out
                    Else
                        productQuantitiesPerLocation.Add(key, Qty_out)
                    End If
                End If
            Next

            For Each key In productQuantitiesPerLocation.Keys
                Dim parts() As String = key.Split("|"c)
                Dim P_ID As String = parts(0)
                Dim P_LT_ID As String = parts(1)
                Dim totalOutQuantity As Decimal = productQuantitiesPerLocation(key)

                ' Balances are rounded to two decimals per view row before summing, matching the
                ' two decimals shown in the list.
                Sql = "SELECT P_LT_ID, P_ID, SUM(ROUND(QtyBalanch, 2)) as QtyBalanch FROM View1_TBLS_TBIO_TBP_Group WHERE P_LT_ID='" & Sql_Text(P_LT_ID) & "' AND P_ID='" & Sql_Text(P_ID) & "' GROUP BY P_LT_ID, P_ID"
                Dim dtCheck As DataTable = cmd_excuteTeDataTable()
                If dtCheck.Rows.Count > 0 Then
                    ' The view balance is rounded to 2 decimals per row, summed, then converted
                    ' with CDec, so a fractional balance keeps its decimals.
                    Dim availableQuantity As Decimal = CDec(dtCheck.Rows(0)("QtyBalanch"))

                    ' Any single shortage aborts the whole save before anything is written.
                    If totalOutQuantity > availableQuantity Then
                        msg_confirm("จำนวนคงเหลือภายในช่องเก็บ ( " & P_LT_ID & " ) ไม่เพียงพอ ! " & vbCrLf & vbCrLf & " กรุณาตรวจสอบจำนวนสินค้าภายในช่องเก็บ ", "แจ้งเตือน")
                        Return
                    End If
                Else
                    ' A product and location with no balance row at all also stops the save.
                    msg_confirm("ไม่พบข้อมูลคงเหลือสำหรับ P_ID: " & P_ID & " ในช่องเก็บ " & P_LT_ID, "แจ้งเตือน")
                    Return
                End If
            Next

            If btn_Save.Text = "บันทึกข้อมูล" Then

                ' The bill ID may have been taken since it was generated. If so the user is warned
                ' and, when the Line_ID is taken too, genarate_ID_Auto rebuilds both the label and
                ' the ID.
                Sql = "select count (*) from TB_Out where Bil_ID='" & Sql_Text(Txt_Bil_ID.Text) & "'"
                If cmd_excuteScalar() > 0 Then
                    msg_confirm("รหัสซ้ำ คุณไม่สามารถเพิ่ม ID ซ้ำกันได้ ! " & vbCrLf & vbCrLf & " ( ระบบจะรันเลขบิลใหม่ ) ", "แจ้งเตือน")
                    Txt_Bil_ID.Select()
                    Sql = "select count (*) from TB_Out where Line_ID='" & Sql_Text(Lbl_Line_ID.Text) & "'"
                    If cmd_excuteScalar() > 0 Then
                        Sql = "select TOP(1) Line_ID from TB_Out Order by Line_ID DESC"
                        Dim dt1 As DataTable = cmd_excuteTeDataTable()
                        Dim LineID As Integer = dt1.Rows(0)("Line_ID") + 1
                        Lbl_Line_ID.Text = LineID
                        ' This call recomputes Lbl_Line_ID from the database, replacing the value
                        ' set on the line above.
                        genarate_ID_Auto()
                    End If
                End If

                ' No Return comes before this, so the save menu opens even after a duplicate
                ' warning, then showing the regenerated number. The actual save happens in the
                ' menu item handlers.
                ContextMenuStrip2.Show(btn_Save, 0, btn_Save.Height)

            Else
                ' The edit path saves straight away without the menu. Status_Bill is taken from
                ' the bill's stored status.
                If (confirm("คุณต้องการแก้ไขข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No) Then
                    Return
                Else
                    connect()
                    ' Reads the stored status with a parameter; if no row is found, Status_Bill
                    ' keeps whatever value it already held.
                    Sql = "select Bil_Status from TB_Out where Bil_ID=@Bil_ID"
                    If My.Settings.Swicht_ConnectionString_Control = "" Then
                        cmd = New SqlCommand(Sql, Cn)
                    Else
                        cmd = New SqlCommand(Sql, Cn2)
                    End If
                    cmd.Parameters.AddWithValue("Bil_ID", Txt_Bil_ID.Text)
                    Dim Stored_Status = cmd.ExecuteScalar()
                    If Stored_Status IsNot Nothing Then Status_Bill = Stored_Status.ToString
                    ' Clik_OK takes the update path only when the button caption exactly equals
                    ' the edit text.
                    Clik_OK()
                End If

            End If
        End If

    End Sub
    Private Sub ContextMenuStrip2_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip2.Opening

        ' Item captions follow the save button's mode: insert captions for the insert text, edit
        ' captions otherwise.
        If btn_Save.Text = "บันทึกข้อมูล" Then
            Btn_Save_1.Text = "1.บันทึกข้อมูลตัดเบิก - ออกใบส่งสินค้า"
            Btn_Save_2.Text = "2.บันทึกข้อมูลตัดเบิก - ออกใบส่งสินค้า/ใบแจ้งหนี้"
            Btn_Save_3.Text = "3.บันทึกข้อมูลตัดเบิก - ออกใบเสร็จรับเงิน"
        Else
            Btn_Save_1.Text = "1.แก้ใขข้อมูลตัดเบิก - ออกใบส่งสินค้า"
            Btn_Save_2.Text = "2.แก้ใขข้อมูลตัดเบิก - ออกใบส่งสินค้า/ใบแจ้งหนี้"
            Btn_Save_3.Text = "3.แก้ใขข้อมูลตัดเบิก - ออกใบเสร็จรับเงิน"
        End If
    End Sub
    ''' <summary>
    ''' Chooses insert or update by exact button text and returns whether the bill was saved. Any
    ''' other text saves nothing and returns False.
    ''' </summary>
    Friend Function Clik_OK() As Boolean
        If btn_Save.Text = "บันทึกข้อมูล" Then
            Return Insert_into()
        ElseIf btn_Save.Text = "แก้ใขข้อมูล" Then
            Return Update_Table()
        End If
        Return False
    End Function

    Private Sub Btn_Save_1_Click(sender As Object, e As EventArgs) Handles Btn_Save_1.Click
        ' Saves with the delivery-note status and prints only when the save succeeds. The print
        ' must run before Clear_Textbox, which replaces the bill ID.
        If (confirm("คุณต้องการ " & Btn_Save_1.Text & "  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No) Then
            Return
        Else
            Status_Bill = "ส่งออก"
            If Not Clik_OK() Then Return
            Fuc_Print_Cutstock(Txt_Bil_ID.Text)
            Clear_Textbox()
        End If
    End Sub

    Private Sub Btn_Save_2_Click(sender As Object, e As EventArgs) Handles Btn_Save_2.Click
        ' Passes the bill ID to the invoice form. Status_Bill is not set here; Create_invoice sets
        ' it when it is called.
        With frm_cut_to_invoice
            .Lbl_sale_id.Text = Txt_Bil_ID.Text
            .genarate_ID_Auto()
            .ShowDialog()
        End With
    End Sub
    ''' <summary>
    ''' Sets the invoice status, saves, then clears the form. A failed save leaves the form as it was.
    ''' </summary>
    Friend Sub Create_invoice()
        Status_Bill = "ใบแจ้งหนี้"
        If Not Clik_OK() Then Return
        Clear_Textbox()
    End Sub

    Private Sub Btn_Save_3_Click(sender As Object, e As EventArgs) Handles Btn_Save_3.Click
        ' The status is set before the payment dialog opens, so a later Clik_OK call stores the
        ' receipt status. This handler itself saves nothing.
        Status_Bill = "ใบเสร็จรับเงิน"
        With frm_RCV_Money
            .Lbl_Bil_id.Text = Txt_Bil_ID.Text
            .txt_Show_Price.Text = Txt_Total_Price.Text
            .GroupControl1.Text = " รับชำระเงินจาก ( " & Txt_DL_Name.Text & " )"
            .Auto_genid()
            .ShowDialog()

        End With
    End Sub
    ''' <summary>
    ''' For every row with a location other than "0", compares the row's quantity with the summed
    ''' balance of that product at that location and colours columns 4 and 5 yellow and red when it
    ''' is larger. Each row is checked alone, unlike the save check. Example: two rows of 3 against
    ''' a balance of 5 are not flagged, yet saving refuses because 6 &gt; 5.
    ''' </summary>
    Private Sub Check_Qty_Balanch()


        If ListView1.Items.Count > 0 Then
            For x As Integer = 0 To ListView1.Items.Count - 1

                Dim P_ID As String = ListView1.Items(x).SubItems(1).Text
                Dim F_LT_ID As String = ListView1.Items(x).SubItems(7).Text
                Dim P_LT_ID As String = ListView1.Items(x).SubItems(3).Text
                Dim Qty As Double = ListView1.Items(x).SubItems(5).Text


                If Not P_LT_ID = "0" Then
                    Sql = "Select P_LT_ID, P_ID, SUM(QtyBalanch)as QtyBalanch from View1_TBLS_TBIO_TBP_Group Where P_LT_ID='" & Sql_Text(P_LT_ID) & "' AND P_ID='" & Sql_Text(P_ID) & "' GROUP BY P_LT_ID, P_ID"

                    Dim dt As DataTable = cmd_excuteTeDataTable()
                    If dt.Rows.Count > 0 Then
                        Dim QtyBa As Double = dt.Rows(0)("QtyBalanch").ToString

                        If Qty > QtyBa Then
                            ' Sub-item colours are shown only when UseItemStyleForSubItems is
                            ' False.
                            ListView1.Items(x).UseItemStyleForSubItems = False
                            ListView1.Items(x).SubItems(4).BackColor = Color.Yellow
                            ListView1.Items(x).SubItems(5).BackColor = Color.Yellow
                            ListView1.Items(x).SubItems(4).ForeColor = Color.Red
                            ListView1.Items(x).SubItems(5).ForeColor = Color.Red
                        Else
                            ' Setting it back to True makes the row's own item style apply again,
                            ' so the white and black sub-item colours below are not the ones
                            ' displayed.
                            ListView1.Items(x).UseItemStyleForSubItems = True
                            ListView1.Items(x).SubItems(4).BackColor = Color.White
                            ListView1.Items(x).SubItems(5).BackColor = Color.White
                            ListView1.Items(x).SubItems(4).ForeColor = Color.Black
                            ListView1.Items(x).SubItems(5).ForeColor = Color.Black
                        End If
                    End If

                End If

            Next
        End If

    End Sub


    ''' <summary>
    ''' Rewrites every detail row of the bill. Existing rows for Txt_Bil_ID are deleted first, then
    ''' one row is inserted per list item. Calling it again for the same bill does not duplicate
    ''' lines. Every statement joins the caller's transaction tran. On a failure the connection is
    ''' closed, which rolls back the header and the old rows too, and False is returned.
    ''' </summary>
    Private Function Insert_into_Table_Sub(tran As SqlTransaction) As Boolean
        connect()
        Sql = "select count (*) from TB_In_Out_Sub where Bil_ID='" & Sql_Text(Txt_Bil_ID.Text) & "'"
        ' The count runs inside the caller's transaction, so it sees the header written moments
        ' before and not yet committed.
        If New SqlCommand(Sql, tran.Connection, tran).ExecuteScalar() > 0 Then

            Try
                Sql = "delete from TB_In_Out_Sub where Bil_ID = '" & Sql_Text(Txt_Bil_ID.Text) & "'"
                If New SqlCommand(Sql, tran.Connection, tran).ExecuteNonQuery() = -1 Then
                    CloseConnect()
                    Return False
                End If
            Catch ex As Exception
                CloseConnect()
                msg_confirm("การบันทึกข้อมูลผิดพลาด ! " & ex.Message, "แจ้งเตือน")
                Return False
            End Try

        End If

        Try

            For i As Integer = 0 To ListView1.Items.Count - 1
                Dim P_ID As String = ListView1.Items(i).SubItems(1).Text

                Sql = "select P_Type,P_Price from TB_Product Where P_ID='" & Sql_Text(P_ID) & "'"
                Dim TBPro As New DataTable
                ' Product type and list price are read per row through the transaction's
                ' connection.
                Call New SqlDataAdapter(New SqlCommand(Sql, tran.Connection, tran)).Fill(TBPro)
                Dim P_Type As String = TBPro.Rows(0)("P_Type").ToString
                Dim Qty_out As Double = ListView1.Items(i).SubItems(5).Text
                Dim P_LT_ID As String = ListView1.Items(i).SubItems(3).Text
                Dim LocalTabl As String = ListView1.Items(i).SubItems(4).Text
                Dim P_LOT_ID As String = ListView1.Items(i).SubItems(7).Text
                Dim PriceS As Double = CDbl(ListView1.Items(i).SubItems(8).Text)
                Dim P_T_PriceS As Double = CDbl(ListView1.Items(i).SubItems(9).Text)


                connect()
                Sql = "insert into TB_In_Out_Sub (Line_ID,Bil_ID,P_ID,P_Lotdate,P_dateEnd,P_Lotid,P_Location,P_Storage,P_Qtyin,P_Qtyout,P_Price,P_T_Price,P_Status,P_PriceS,P_T_PriceS) values(@Line_ID,@Bil_ID,@P_ID,@P_Lotdate,@P_dateEnd,@P_Lotid,@P_Location,@P_Storage,@P_Qtyin,@P_Qtyout,@P_Price,@P_T_Price,@P_Status,@P_PriceS,@P_T_PriceS)"
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    cmd = New SqlCommand(Sql, Cn)
                Else
                    cmd = New SqlCommand(Sql, Cn2)
                End If
                ' SqlClient rejects a command on a connection with a pending local transaction
                ' unless the command joins it, so this assignment is required.
                cmd.Transaction = tran


                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("Line_ID", Lbl_Line_ID.Text)
                cmd.Parameters.AddWithValue("Bil_ID", Txt_Bil_ID.Text)
                cmd.Parameters.AddWithValue("P_ID", P_ID)
                cmd.Parameters.AddWithValue("P_Lotdate", GetdateStart(DateTimePicker1.Value)).ToString
                cmd.Parameters.AddWithValue("P_dateEnd", GetdateStart(DateTimePicker1.Value)).ToString
                cmd.Parameters.AddWithValue("P_Lotid", P_LOT_ID)
                cmd.Parameters.AddWithValue("P_Location", P_LT_ID)
                cmd.Parameters.AddWithValue("P_Storage", LocalTabl)
                ' Products whose P_Type equals the stock-kept text record no incoming quantity;
                ' other products record the same quantity in and out. Example: 4 units of a
                ' non-stock product store 4 in and 4 out.
                If P_Type = "เก็บสต็อก" Then
                    cmd.Parameters.AddWithValue("P_Qtyin", 0)
                Else
                    cmd.Parameters.AddWithValue("P_Qtyin", Qty_out)
                End If
                cmd.Parameters.AddWithValue("P_Qtyout", Qty_out)
                ' P_Price and P_T_Price come from the product table, while P_PriceS and P_T_PriceS
                ' come from the list and may have been edited. Example: list price 10, quantity 3,
                ' edited price 12 stores P_T_Price 30 and whatever total the list shows, such as
                ' 36.
                cmd.Parameters.AddWithValue("P_Price", CDbl(TBPro.Rows(0)("P_Price")))
                cmd.Parameters.AddWithValue("P_T_Price", CDbl(TBPro.Rows(0)("P_Price")) * Qty_out)
                cmd.Parameters.AddWithValue("P_Status", Status_Bill)
                cmd.Parameters.AddWithValue("P_PriceS", PriceS)
                cmd.Parameters.AddWithValue("P_T_PriceS", P_T_PriceS)
                ' A row that inserts nothing stops the loop with a message. Rows already written
                ' for this bill are rolled back with the header.
                If cmd.ExecuteNonQuery = 0 Then
                    CloseConnect()
                    msg_confirm("ไม่สามารถบันทึกข้อมูลรายการได้ ! ", "แจ้งเตือน")
                    Return False
                End If


            Next
        Catch ex As Exception
            CloseConnect()
            msg_confirm("การบันทึกข้อมูลผิดพลาด ! " & ex.Message, "แจ้งเตือน")
            Return False
        End Try
        Return True
    End Function
    ''' <summary>
    ''' The header row in TB_Out is written first. Detail rows are written only when the header
    ''' insert affected a row. Header and rows share one transaction, committed only when every row
    ''' is written, and True is returned then.
    ''' </summary>
    Private Function Insert_into() As Boolean
        Cursor.Current = Cursors.WaitCursor
        If Not connect() Then Return False
        Sql = "insert into TB_Out (Line_ID,Bil_ID,Bil_date,Bil_DL_ID,Bil_EM_Name,Bil_Qty,Bil_Price,Bil_Remark,Bil_Status,Shop_ID,Bil_EM_Delivery,Bil_EM_Delivery_Phone) values(@Line_ID,@Bil_ID,@Bil_date,@Bil_DL_ID,@Bil_EM_Name,@Bil_Qty,@Bil_Price,@Bil_Remark,@Bil_Status,@Shop_ID,@Bil_EM_Delivery,@Bil_EM_Delivery_Phone)"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If
        ' The transaction is begun on the command's connection, which
        ' Swicht_ConnectionString_Control selects as Cn or Cn2; the detail rows run on that same
        ' transaction.
        Dim tran As SqlTransaction = cmd.Connection.BeginTransaction()
        cmd.Transaction = tran
        Try
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("Line_ID", Lbl_Line_ID.Text)
        cmd.Parameters.AddWithValue("Bil_ID", Txt_Bil_ID.Text)
        cmd.Parameters.AddWithValue("Bil_date", GetdateStart(DateTimePicker1.Value)).ToString
        cmd.Parameters.AddWithValue("Bil_DL_ID", Txt_DL_ID.Text)
        cmd.Parameters.AddWithValue("Bil_EM_Name", Txt_EM_Name.Text)
        cmd.Parameters.AddWithValue("Bil_Qty", CDbl(Txt_Total_Qty.Text))
        cmd.Parameters.AddWithValue("Bil_Price", CDbl(Txt_Total_Price.Text))
        cmd.Parameters.AddWithValue("Bil_Remark", Txt_Remark.Text)
        cmd.Parameters.AddWithValue("Bil_Status", Status_Bill)
        cmd.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)
        cmd.Parameters.AddWithValue("Bil_EM_Delivery", Txt_EM_Delivery.Text)
        cmd.Parameters.AddWithValue("Bil_EM_Delivery_Phone", Txt_EM_Delivery_Phone.Text)
        ' A header insert that affects no row closes the connection and returns False without
        ' writing any detail rows.
        If cmd.ExecuteNonQuery = 0 Then
            CloseConnect()
            msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Return False
        Else
            ' When the detail write fails, the commit is skipped and False is returned, so nothing
            ' from this save is kept.
            If Not Insert_into_Table_Sub(tran) Then Return False
            tran.Commit()
        End If
        Catch ex As Exception
            ' The connection is closed before the exception is rethrown. Clik_OK does not catch
            ' it, so it reaches the menu handler that started the save.
            CloseConnect()
            Throw
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Updates the TB_Out header matched by Bil_ID, leaving Line_ID and Shop_ID unchanged, then
    ''' rewrites the bill's detail rows inside the same transaction. On success it commits, shows a
    ''' message and closes the form, whose FormClosing handler clears the fields and refreshes the
    ''' list, and it then returns True.
    ''' </summary>
    Private Function Update_Table() As Boolean
        Cursor.Current = Cursors.WaitCursor
        If Not connect() Then Return False
        Sql = "Update TB_Out Set Bil_date=@Bil_date,Bil_DL_ID=@Bil_DL_ID,Bil_EM_Name=@Bil_EM_Name,Bil_Qty=@Bil_Qty,Bil_Price=@Bil_Price,Bil_Remark=@Bil_Remark,Bil_Status=@Bil_Status,Bil_EM_Delivery=@Bil_EM_Delivery,Bil_EM_Delivery_Phone=@Bil_EM_Delivery_Phone Where Bil_ID=@Bil_ID"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If
        Dim tran As SqlTransaction = cmd.Connection.BeginTransaction()
        cmd.Transaction = tran
        Try
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("Bil_ID", Txt_Bil_ID.Text)
        cmd.Parameters.AddWithValue("Bil_date", GetdateStart(DateTimePicker1.Value)).ToString
        cmd.Parameters.AddWithValue("Bil_DL_ID", Txt_DL_ID.Text)
        cmd.Parameters.AddWithValue("Bil_EM_Name", Txt_EM_Name.Text)
        cmd.Parameters.AddWithValue("Bil_Qty", CDbl(Txt_Total_Qty.Text))
        cmd.Parameters.AddWithValue("Bil_Price", CDbl(Txt_Total_Price.Text))
        cmd.Parameters.AddWithValue("Bil_Remark", Txt_Remark.Text)
        cmd.Parameters.AddWithValue("Bil_Status", Status_Bill)
        cmd.Parameters.AddWithValue("Bil_EM_Delivery", Txt_EM_Delivery.Text)
        cmd.Parameters.AddWithValue("Bil_EM_Delivery_Phone", Txt_EM_Delivery_Phone.Text)
        ' Zero affected rows means no header has this Bil_ID, so the save stops before the detail
        ' rows are touched.
        If cmd.ExecuteNonQuery = 0 Then
            CloseConnect()
            msg_confirm("แก้ใขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Return False
        Else
            If Not Insert_into_Table_Sub(tran) Then Return False
            tran.Commit()
            msg_ok("แก้ใขข้อมูล สำเร็จ", "สำเร็จ")
            ' Closing here triggers FormClosing, which runs Clear_Textbox before
            ' Btn_Save_1_Click's own print and clear steps run.
            Me.Close()
        End If
        Catch ex As Exception
            CloseConnect()
            Throw
        End Try
        Return True
    End Function


    ''' <summary>
    ''' Fills the phone from the first stored phone for that delivery name, ordered by number, and
    ''' remembers it in Phone_Old for the edit confirmation. A name with no bills disables the edit
    ''' button, and lookup errors are ignored.
    ''' </summary>
    Private Sub Txt_EM_Delivery_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Txt_EM_Delivery.SelectedIndexChanged
        Try
            If Txt_EM_Delivery.Text <> "" Then
                Sql = "select Distinct Bil_EM_Delivery_Phone from TB_Out Where Bil_EM_Delivery='" & Sql_Text(Txt_EM_Delivery.Text) & "' Order by Bil_EM_Delivery_Phone ASC"
                Dim dt As DataTable = cmd_excuteTeDataTable()
                If dt.Rows.Count > 0 Then
                    Txt_EM_Delivery_Phone.Text = dt.Rows(0)("Bil_EM_Delivery_Phone").ToString

                    Phone_Old = dt.Rows(0)("Bil_EM_Delivery_Phone").ToString

                    Btn_Edit_Phone.Enabled = True
                Else
                    Btn_Edit_Phone.Enabled = False
                End If
            End If
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Changes the phone on every TB_Out row with this delivery name, not only the current bill,
    ''' outside any transaction. Example: five earlier bills for that person all get the new number.
    ''' Zero affected rows means no bill has this name yet.
    ''' </summary>
    Private Sub Btn_Edit_Phone_Click(sender As Object, e As EventArgs) Handles Btn_Edit_Phone.Click

        If (confirm("คุณต้องการแก้ใขเบอร์โทร ( " & Phone_Old & " ) => " & Txt_EM_Delivery_Phone.Text & "  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No) Then
            Return
        End If

        Cursor.Current = Cursors.WaitCursor
        connect()
        Sql = "Update TB_Out Set Bil_EM_Delivery_Phone=@Bil_EM_Delivery_Phone Where Bil_EM_Delivery=@Bil_EM_Delivery"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("Bil_EM_Delivery", Txt_EM_Delivery.Text)
        cmd.Parameters.AddWithValue("Bil_EM_Delivery_Phone", Txt_EM_Delivery_Phone.Text)
        If cmd.ExecuteNonQuery = 0 Then
            msg_confirm("แก้ใขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
        Else

            msg_ok("แก้ใขข้อมูล สำเร็จ", "สำเร็จ")

        End If
    End Sub
End Class
