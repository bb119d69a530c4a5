' Records a goods-receipt bill: on load and on date change it derives a lot ID and an end date
' from the first row of tb_Setting, and each scanned code becomes a ListView row once the product
' exists and its storage location has room. Rows with the same product code are merged into one,
' and totals are recomputed after every change. Saving validates the whole bill, writes every row
' to TB_In_Out_Sub while raising product stock, then inserts or updates the TB_In header, previews
' the bill report and resets the form. The btn_Save caption chooses insert or update, Lbl_Line_ID
' carries the header key, and every query is placed in the shared Sql variable just before a
' cmd_excute helper is called without arguments. ListView sub-items are positional: 0 row number,
' 1 product ID, 3 location ID, 4 location label, 5 quantity, 7 lot, 8 end date, 9 unit price, 10
' line total.
Imports System.Drawing.Printing
Imports System.IO
Imports System.Windows.Forms.ListView
Imports System.Reflection.Emit
Imports System.Threading.Thread
Imports System.Data
Imports System.Data.OleDb
Imports DevExpress.XtraEditors.Controls
Imports System.ComponentModel
Imports DevExpress.XtraPrinting.Native.ExportOptionsPropertiesNames
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports Telerik.ReportViewer.WinForms
Imports System.Net.Mail
Public Class frm_Recive_ad

    ''' <summary>
    ''' Fills the lot, operator and remark combos with distinct values already in the database, then
    ''' sets the operator to the logged-in user's full name from the main form. Sql is reassigned
    ''' before each helper call because the helper takes no query argument, so each pair must stay
    ''' together. Gener_Lotid runs last so that the lot ID and end date match the default bill date.
    ''' </summary>
    Private Sub frm_Recive_ad_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        Sql = "select Distinct P_Lotid from TB_In_Out_Sub Order by P_Lotid DESC"
        cmd_excuteComboBoxAndListBox(Txt_Lot_ID)
        Sql = "select Distinct Bil_EM_Name from TB_In Order by Bil_EM_Name ASC"
        cmd_excuteComboBoxAndListBox(Txt_EM_Name)
        Txt_EM_Name.Text = Frm_main.Lbl_User_Ful_Name.Text
        Sql = "select Distinct Bil_Remark from TB_In Order by Bil_Remark ASC"
        cmd_excuteComboBoxAndListBox(Txt_Remark)

        Gener_Lotid()
    End Sub
    ''' <summary>
    ''' Reads only the first row of tb_Setting, so that table must have at least one row or Rows(0)
    ''' throws. The end date is the bill date plus Prd_Amount_Day; for example, a setting of 30 puts
    ''' DateTimePicker2_End 30 days after DateTimePicker1.
    ''' </summary>
    Private Sub Gener_Lotid()
        Sql = "select * from tb_Setting"
        Dim dt As DataTable = cmd_excuteTeDataTable()
        DateTimePicker2_End.Value = DateTimePicker1.Value.AddDays((dt.Rows(0)("Prd_Amount_Day")))
        Dim t As DateTime
        ' When GetdateStart's result for the new end date parses as a date, the plain offset is
        ' kept; otherwise one extra day is added, so a setting of 30 becomes 31 days.
        If DateTime.TryParse(GetdateStart(DateTimePicker2_End.Value), t) Then
            DateTimePicker2_End.Value = DateTimePicker1.Value.AddDays((dt.Rows(0)("Prd_Amount_Day")))
        Else
            DateTimePicker2_End.Value = DateTimePicker1.Value.AddDays((dt.Rows(0)("Prd_Amount_Day") + 1))
        End If

        ' The first Lot_Type value gives a six-digit lot of two-digit year, month and day, the
        ' second gives four digits of year and month, and any other value gives "0". The lot ID
        ' therefore follows the bill date and not today.
        If dt.Rows(0)("Lot_Type").ToString = "ปีเดือนวัน" Then
            Txt_Lot_ID.Text = Format(DateTimePicker1.Value, "yyMMdd").ToString
        ElseIf dt.Rows(0)("Lot_Type").ToString = "ปีเดือน" Then
            Txt_Lot_ID.Text = Format(DateTimePicker1.Value, "yyMM").ToString
        Else
            Txt_Lot_ID.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Swallowing every key makes the bill ID untypable; it only changes through the editor button,
    ''' which calls genarate_ID_Auto, or through Clear_Textbox.
    ''' </summary>
    Private Sub Txt_Bil_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Bil_ID.KeyPress
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Clear_Textbox also generates a fresh bill ID, so the next opening of this form starts as a
    ''' new bill. The list form is refreshed only when it is on screen, so that a bill saved here
    ''' appears there.
    ''' </summary>
    Private Sub frm_Recive_ad_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Clear_Textbox()
        Txt_EM_Name.Text = ""
        If frm_Recive_List.Visible = True Then
            frm_Recive_List.Search_Data()
        End If

    End Sub

    ''' <summary>
    ''' The lot ID and end date both derive from DateTimePicker1, so any change of bill date
    ''' recomputes them, including the change made by Clear_Textbox.
    ''' </summary>
    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged
        Gener_Lotid()
    End Sub

    Private Sub Txt_Bil_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_Bil_ID.ButtonClick
        genarate_ID_Auto()
    End Sub
    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs) Handles Btn_Reset.Click
        Clear_Textbox()
    End Sub
    ''' <summary>
    ''' Builds the bill ID as the Bil_Recive prefix from tb_Setting, today's date as yyMMdd, a dash
    ''' and the next Line_ID padded to six digits. For example, prefix RC with a highest Line_ID of
    ''' 41 sets Lbl_Line_ID to 42 and the ID to RC, the date digits, then -000042. The date part
    ''' uses today, not the bill date picker.
    ''' </summary>
    Friend Sub genarate_ID_Auto()
        Sql = "select * from tb_Setting"
        Dim Dt As DataTable = cmd_excuteTeDataTable()
        Dim Rdefault As String = Dt.Rows(0)("Bil_Recive").ToString

        Try
            Sql = "select count(Bil_ID) from TB_In"
            ' An empty TB_In starts numbering at 1; otherwise the next number is the largest
            ' Line_ID plus one, which is also kept in Lbl_Line_ID as the header key used when
            ' saving.
            If cmd_excuteScalar() > 0 Then
                Sql = "select TOP(1) Line_ID from TB_In Order by Line_ID DESC"
                Dim dttb As DataTable = cmd_excuteTeDataTable()
                Dim count_ads As Integer = dttb.Rows(0)("Line_ID") + 1
                Lbl_Line_ID.Text = count_ads
                Txt_Bil_ID.Text = Rdefault & Format(Today, "yyMMdd") & "-" & count_ads.ToString.PadLeft(6, "0")
            Else
                Lbl_Line_ID.Text = 1
                Txt_Bil_ID.Text = Rdefault & Format(Today, "yyMMdd") & "-000001"
            End If
        Catch ex As Exception
            msg_confirm(" รันหมายเลขบิลผิดพลาด !" & ex.Message, "แจ้งเตือน")
            Exit Sub
        End Try


        Gener_Lotid()

    End Sub
    ''' <summary>
    ''' Swallows every key so the dealer ID can only be filled by the dealer selection dialog.
    ''' </summary>
    Private Sub Txt_DL_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_DL_ID.KeyPress
        e.Handled = True
    End Sub
    ''' <summary>
    ''' Returns the form to a blank new bill. The reference "NO" is the value that btn_Save_Click
    ''' treats as having no reference, and Calcultor_Total runs on the empty list to zero both
    ''' totals.
    ''' </summary>
    Private Sub Clear_Textbox()
        DateTimePicker1.Value = Today
        Txt_Bil_ID.Text = ""
        Txt_Number_Reference.Text = "NO"
        Txt_DL_ID.Text = ""
        Txt_DL_Name.Text = ""
        Txt_Lot_ID.Text = ""
        ListView1.Items.Clear()
        Txt_Remark.Text = ""
        Calcultor_Total()

        ' btn_Save_Click compares this exact caption to decide on an insert, so this string and
        ' the one in btn_Save_Click must stay identical.
        btn_Save.Text = "บันทึกข้อมูล"
        btn_Save.ForeColor = Color.Blue

        ' A new ID is generated last, and genarate_ID_Auto also recomputes the lot for the reset
        ' date.
        genarate_ID_Auto()
    End Sub

    Private Sub Txt_DL_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_DL_ID.ButtonClick
        Open_frm_Dealer_Select()
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Open_frm_Dealer_Select()
    End Sub
    ''' <summary>
    ''' Shared by the dealer button and the dealer editor button; the title is set before ShowDialog
    ''' so the modal dialog opens with it.
    ''' </summary>
    Private Sub Open_frm_Dealer_Select()
        With frm_Dealer_Select
            .Lbl_Title.Text = "เลือกรายชื่อผู้จำหน่าย"
            .ShowDialog()
        End With
    End Sub

    '========================================================================================================
    '========================================================================================================
    '========================================================================================================
    '========================================================================================================
    Private Sub Btn_Search_prd_Click(sender As Object, e As EventArgs) Handles Btn_Search_prd.Click
        ' The product grid is loaded only when it has at most one row, so later openings reuse
        ' rows loaded earlier. Focus then returns to the scan box so the next scan or Enter goes
        ' there.
        With frm_Product_Select
            .Btn_Open_adnew_Prd.Enabled = True
            .Lbl_Title.Text = "ค้นหาเลือกรายการสินค้ารับเข้า"
            If .DataGridView1.Rows.Count > 1 Then
            Else
                .Get_Data_To_GridView1()
            End If
            .ShowDialog()
        End With
        Txt_Scan.Focus()
        Txt_Scan.SelectAll()
    End Sub

    ''' <summary>
    ''' Builds a new string character by character: each listed character is replaced by its fixed
    ''' digit or letter and every other character is copied unchanged. For example, the input ค, จ,
    ''' A gives "80A". The scan handler and Open_frm_Storage_Panal_Ad_Cut both apply it, so both
    ''' look up the same product code.
    ''' </summary>
    Friend Function Change_Barcode(barcode As String) As String
        Dim Intext As String = ""
        For Each c As Char In barcode
            Select Case c
                Case "ๅ"
                    Intext &= "1"
                Case "ภ"
                    Intext &= "4"
                Case "ถ"
                    Intext &= "5"
                Case "ุ"
                    Intext &= "6"
                Case "ึ"
                    Intext &= "7"
                Case "ค"
                    Intext &= "8"
                Case "ต"
                    Intext &= "9"
                Case "จ"
                    Intext &= "0"
                Case "ย"
                    Intext &= "P"
                Case "า"
                    Intext &= "K"
                Case Else
                    Intext &= c
            End Select
        Next
        Return Intext
    End Function
    ''' <summary>
    ''' The quantity box keeps focus until its text is numeric, because the scan handler converts it
    ''' with CDbl when the next code is entered.
    ''' </summary>
    Private Sub Txt_Qty_Scan_Leave(sender As Object, e As EventArgs) Handles Txt_Qty_Scan.Leave
        If Not IsNumeric(Txt_Qty_Scan.Text) Then
            Txt_Qty_Scan.Focus()
            Txt_Qty_Scan.SelectAll()
            msg_confirm("กรุณาใส่จำนวนเป็นตัวเลข !", "แจ้งเตือน")
        Else
            Txt_Scan.Focus()
            Txt_Scan.SelectAll()
        End If
    End Sub

    Private Sub Txt_Qty_Scan_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Qty_Scan.KeyPress
        ' Enter is consumed so the box does not beep or insert a line; a numeric quantity sends
        ' focus back to the scan box.
        If e.KeyChar = ChrW(13) Then
            e.Handled = True
            If Not IsNumeric(Txt_Qty_Scan.Text) Then
                Txt_Qty_Scan.SelectAll()
                msg_confirm("กรุณาใส่จำนวนเป็นตัวเลข !", "แจ้งเตือน")
                Exit Sub
            Else
                Txt_Scan.Focus()
                Txt_Scan.SelectAll()
            End If
        End If
    End Sub
    Private Sub Txt_Scan_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Scan.KeyPress
        ' Only Enter (character 13) triggers processing; other keys type normally into the scan
        ' box.
        If e.KeyChar = ChrW(13) Then
            e.Handled = True
            ' A lone "*" followed by Enter clears the scan and moves to the quantity box, so the
            ' quantity can be changed from the keyboard between scans.
            If Txt_Scan.Text = "*" Then
                Txt_Scan.Text = ""
                Txt_Qty_Scan.Focus()
                Txt_Qty_Scan.SelectAll()
                Exit Sub
            End If

            Dim b_cd As String = Change_Barcode(Txt_Scan.Text)

            ' The product must exist and have P_ON_OFF equal to the enabled value; single quotes
            ' in the scanned text are doubled before it goes into the literal.
            Sql = "select count (P_ID) from TB_Product Where P_ON_OFF='เปิดใช้งาน' AND P_ID='" & b_cd.Replace("'", "''") & "'"
            If cmd_excuteScalar() = 0 Then
                Txt_Scan.Focus()
                Txt_Scan.SelectAll()
                msg_confirm("ไม่พบหมายเลขสินค้า ( " & b_cd & " ) กรุณาตรวจสอบรายการสินค้า !", "แจ้งเตือน")
                Exit Sub
            End If
            ' The first row whose product code column equals b_cd.
            Dim foundItem As ListViewItem = ListView1.Items.Cast(Of ListViewItem)().FirstOrDefault(Function(lv) String.Equals(lv.SubItems(1).Text, b_cd, StringComparison.OrdinalIgnoreCase))
            ' This stays 0 except in the merge branch, so before the branches Txt_Qty_Import_data
            ' simply equals the scanned quantity.
            Dim myRowTB_In_out_Sub As Double = 0
            Dim Txt_Qty_Import_data As Double = CDbl(Txt_Qty_Scan.Text) + myRowTB_In_out_Sub
            ' Rows are ordered by ascending QtyBalanch, so Rows(0) is the product's location
            ' holding the least stock, and that location receives the scan.
            Sql = "Select * from View1_TBLS_TBIO_TBP_in_Store_Scan V1_Scan " &
                          "inner join TB_Location_Store TBLS ON V1_Scan.P_LT_ID=TBLS.P_LT_ID " &
                          "Where V1_Scan.P_ID='" & b_cd.Replace("'", "''") & "' ORDER BY QtyBalanch ASC"
            Dim dt As DataTable = cmd_excuteTeDataTable()
            ' With no location the storage dialog is opened, and the scan text is left in place
            ' because that dialog rereads it. The scan is not added; Enter must be pressed again
            ' afterwards.
            If dt.Rows.Count = 0 Then
                msg_confirm("รหัสบาร์โค้ด ( " & b_cd & " ) ยังไม่มีตำแหน่งสถานที่เก็บ !" & vbCrLf & vbCrLf & "กรุณาเลือกตำแหน่งที่เก็บ...", "แจ้งเตือน")
                Open_frm_Storage_Panal_Ad_Cut()
                Exit Sub
            Else
                Txt_Scan.Focus()
                Txt_Scan.SelectAll()
            End If
            ' Capacity and current stock of the chosen location; every capacity test below
            ' compares their sum with the incoming quantity.
            Dim Qty_Limit As Double = dt.Rows(0)("PSTLimit")
            Dim BT_Qty_BALANCE As Double = dt.Rows(0)("QtyBalanch")

            Sql = "select * from TB_Product Where P_ID='" & b_cd.Replace("'", "''") & "'"
            Dim dtp As DataTable = cmd_excuteTeDataTable()
            ' This is a new ListView entry.
            If ListView1.Items.Count = 0 Then
                ' Rejects when scanned quantity plus current stock exceeds the limit, while
                ' equality is allowed. For example, with limit 100 and stock 90, a scan of 15
                ' gives 105 and is refused, whereas a scan of 10 gives 100 and is added.
                Dim Qty_Sum_1 As Double = Txt_Qty_Import_data + myRowTB_In_out_Sub + BT_Qty_BALANCE
                If Qty_Sum_1 > Qty_Limit Then
                    msg_confirm("จำนวนสินค้าเกินความจุ ! " & vbCrLf & vbCrLf & "สถานที่เก็บ " & dt.Rows(0)("PST1") & dt.Rows(0)("PST2") & "-" & dt.Rows(0)("PST7") & " ( " _
                                & CDbl(BT_Qty_BALANCE).ToString("#,##0") & " ) " & vbCrLf _
                                & vbCrLf _
                                & "จุได้ไม่เกิน ( " & Qty_Limit & " ) กรุณาเลือกช่องเก็บใหม่ !", "แจ้งเตือน")
                    Open_frm_Storage_Panal_Ad_Cut()
                    Exit Sub
                Else
                    Dim BT_Qty_Add As Double = Txt_Qty_Import_data
                    ' Eleven strings fill sub-items 0 to 10; their positions are what every other
                    ' method reads, so the order cannot change without updating those readers.
                    Dim Product(10) As String
                    Product(0) = ListView1.Items.Count + 1
                    Product(1) = dtp.Rows(0)("P_ID").ToString
                    Product(2) = dtp.Rows(0)("P_Name").ToString
                    Product(3) = dt.Rows(0)("P_LT_ID").ToString
                    ' The location label is built as PST1 and PST2, a dash, then PST7 from the
                    ' group view; that view must contain the location or Rows(0) throws.
                    Sql = "select * from View1_TBLS_TBIO_TBP_Group Where P_LT_ID='" & dt.Rows(0)("P_LT_ID").ToString.Replace("'", "''") & "'"
                    Dim dtl As DataTable = cmd_excuteTeDataTable()
                    Product(4) = dtl.Rows(0)("PST1").ToString & dtl.Rows(0)("PST2").ToString & "-" & dtl.Rows(0)("PST7").ToString
                    ' The quantity is stored as text with thousands separators and two decimals,
                    ' and later code converts it back to a number.
                    Product(5) = CDbl(BT_Qty_Add).ToString("#,##0.00")
                    Product(6) = dtp.Rows(0)("P_Unit").ToString
                    Product(7) = Txt_Lot_ID.Text
                    Product(8) = Format(DateTimePicker2_End.Value, "yyyy-MM-dd")
                    Product(9) = CDbl(dtp.Rows(0)("P_Price")).ToString("#,##0.00")
                    ' The line total is quantity times the product's current P_Price, for example
                    ' 3 × 12.50 = 37.50.
                    Dim P_Price_single As Double = CDbl(BT_Qty_Add) * CDbl(dtp.Rows(0)("P_Price"))
                    Product(10) = P_Price_single.ToString("#,##0.00")
                    Dim item As New ListViewItem(Product)
                    ListView1.Items.Add(item)
                End If
            Else
                Dim Qty_Sum_1 As Double
                If foundItem Is Nothing Then 'ถ้าไม่เจอ
                    ' The list already has rows but none for this product, so this repeats the
                    ' first-row path and the row number becomes the current count plus one.
                    Qty_Sum_1 = Txt_Qty_Import_data + myRowTB_In_out_Sub + BT_Qty_BALANCE
                    If Qty_Sum_1 > Qty_Limit Then
                        msg_confirm("จำนวนสินค้าเกินความจุ ! " & vbCrLf & vbCrLf & "สถานที่เก็บ " & dt.Rows(0)("PST1") & dt.Rows(0)("PST2") & "-" & dt.Rows(0)("PST7") & " ( " _
                                    & CDbl(BT_Qty_BALANCE).ToString("#,##0") & " ) " & vbCrLf _
                                    & vbCrLf _
                                    & "จุได้ไม่เกิน ( " & Qty_Limit & " ) กรุณาเลือกช่องเก็บใหม่ !", "แจ้งเตือน")

                        Open_frm_Storage_Panal_Ad_Cut()
                        Exit Sub
                    Else
                        Dim BT_Qty_Add As Double = Txt_Qty_Import_data
                        Dim Product(10) As String
                        Product(0) = ListView1.Items.Count + 1
                        Product(1) = dtp.Rows(0)("P_ID").ToString
                        Product(2) = dtp.Rows(0)("P_Name").ToString
                        Product(3) = dt.Rows(0)("P_LT_ID").ToString
                        Sql = "select * from View1_TBLS_TBIO_TBP_Group Where P_LT_ID='" & dt.Rows(0)("P_LT_ID").ToString.Replace("'", "''") & "'"
                        Dim dtl As DataTable = cmd_excuteTeDataTable()
                        Product(4) = dtl.Rows(0)("PST1").ToString & dtl.Rows(0)("PST2").ToString & "-" & dtl.Rows(0)("PST7").ToString
                        Product(5) = CDbl(BT_Qty_Add).ToString("#,##0.00")
                        Product(6) = dtp.Rows(0)("P_Unit").ToString
                        Product(7) = Txt_Lot_ID.Text
                        Product(8) = Format(DateTimePicker2_End.Value, "yyyy-MM-dd")
                        Product(9) = CDbl(dtp.Rows(0)("P_Price")).ToString("#,##0.00")
                        Dim P_Price_single As Double = CDbl(BT_Qty_Add) * CDbl(dtp.Rows(0)("P_Price"))
                        Product(10) = P_Price_single.ToString("#,##0.00")
                        Dim item As New ListViewItem(Product)
                        ListView1.Items.Add(item)
                    End If
                Else
                    ' Merge: the row's existing quantity joins the test. For example, a row
                    ' holding 20, a scan of 5 and stock of 70 gives 95, which fits a limit of 100,
                    ' and the row becomes 25.00.
                    myRowTB_In_out_Sub = myRowTB_In_out_Sub + ListView1.Items.Item(foundItem.Index).SubItems(5).Text
                    Qty_Sum_1 = Txt_Qty_Import_data + myRowTB_In_out_Sub + BT_Qty_BALANCE
                    If Qty_Sum_1 > Qty_Limit Then
                        msg_confirm("จำนวนสินค้าเกินความจุ ! " & vbCrLf & vbCrLf & "สถานที่เก็บ " & dt.Rows(0)("PST1") & dt.Rows(0)("PST2") & "-" & dt.Rows(0)("PST7") & " ( " _
                                    & CDbl(BT_Qty_BALANCE).ToString("#,##0") & " ) " & vbCrLf _
                                    & vbCrLf _
                                    & "จุได้ไม่เกิน ( " & Qty_Limit & " ) กรุณาเลือกช่องเก็บใหม่ !", "แจ้งเตือน")

                        Open_frm_Storage_Panal_Ad_Cut()
                        Exit Sub
                    Else
                        ' The merged quantity is written first, because the line total on the next
                        ' lines is computed from that rewritten text.
                        ListView1.Items(foundItem.Index).SubItems(5).Text = (Txt_Qty_Import_data + myRowTB_In_out_Sub).ToString("#,##0.00")
                        Dim P_Price_one As Double = CDbl(dtp.Rows(0)("P_Price"))
                        Dim P_Price_single As Double = CDbl(dtp.Rows(0)("P_Price")) * CDbl(ListView1.Items(foundItem.Index).SubItems(5).Text)
                        ' The unit price is refreshed from P_Price, so a price changed in
                        ' TB_Product since the row was added applies to the whole merged row.
                        ListView1.Items(foundItem.Index).SubItems(9).Text = P_Price_one.ToString("#,##0.00")
                        ListView1.Items(foundItem.Index).SubItems(10).Text = P_Price_single.ToString("#,##0.00")
                    End If
                End If
            End If
            ' Rows are colored in pairs, so with an odd count the last row keeps its earlier
            ' color; for example, with 5 rows only rows 0 to 3 are set.
            For i As Integer = 0 To ListView1.Items.Count - 2 Step 2
                ListView1.Items(i).BackColor = Color.White
                ListView1.Items(i + 1).BackColor = Color.LightYellow
            Next
            ' Totals and over-capacity highlights are refreshed, the quantity resets to 1 and the
            ' scan box is emptied for the next code.
            Calcultor_Total()
            Txt_Qty_Scan.Text = 1
            Txt_Scan.Text = ""
            Txt_Scan.Focus()
        End If 'enter 
    End Sub

    ''' <summary>
    ''' Precondition: Txt_Scan still holds the scanned text and its mapped text is an existing
    ''' P_ID, otherwise Rows(0) fails. The scan box is cleared only after a successful add.
    ''' </summary>
    Private Sub Open_frm_Storage_Panal_Ad_Cut()
        ' The mapped product code and name are copied into the dialog before Search_Data_Store, so
        ' the dialog lists locations for that product. The product must exist in TB_Product
        ' because Rows(0) is read without a check.
        With frm_Storage_Panal_Ad_Cut
            Sql = "select * from TB_Product Where P_ID='" & Change_Barcode(Txt_Scan.Text).Replace("'", "''") & "'"
            Dim dtp As DataTable = cmd_excuteTeDataTable()
            .Text = "เลือกตำแหน่งช่องเก็บสินค้า(รับเข้า)"
            .Lbl_Prd_ID.Text = Change_Barcode(Txt_Scan.Text)
            .Lbl_Prd_Name.Text = dtp.Rows(0)("P_Name").ToString
            .Search_Data_Store()
            .ShowDialog()
        End With
    End Sub
    Private Sub ContextMenuStrip1_Confirm_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Edit and delete act on the focused row, so both are enabled only while something is
        ' selected.
        If ListView1.SelectedItems.Count > 0 Then
            Btn_Open_Edit.Enabled = True
            Btn_Delete_List.Enabled = True
        Else
            Btn_Open_Edit.Enabled = False
            Btn_Delete_List.Enabled = False
        End If
    End Sub

    '=========================================================  Btn_Open_Edit_Click
    Private Sub Btn_Open_Edit_Click(sender As Object, e As EventArgs) Handles Btn_Open_Edit.Click
        ' Both the menu item and a double click open the same row editor.
        Open_Edit_List()
    End Sub

    Private Sub ListView1_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles ListView1.MouseDoubleClick
        Open_Edit_List()
    End Sub
    ''' <summary>
    ''' Fills the edit dialog for the focused row from TB_Product and from the row's own columns.
    ''' The row is found through FocusedItem, and the lot box is filled with the product's lots and
    ''' then set to the row's lot.
    ''' </summary>
    Private Sub Open_Edit_List()
        If ListView1.SelectedItems.Count > 0 Then
            Dim i As Integer = ListView1.FocusedItem.Index
            Dim P_ID As String = ListView1.Items(i).SubItems(1).Text
            With frm_Product_Select_ad
                Sql = "select * from TB_Product Where P_ID='" & P_ID.Replace("'", "''") & "'"
                Dim dtp As DataTable = cmd_excuteTeDataTable()
                .Txt_Prd_ID.Text = dtp.Rows(0)("P_ID").ToString
                .Txt_Prd_Name.Text = dtp.Rows(0)("P_Name").ToString
                .Lbl_Unit.Text = dtp.Rows(0)("P_Unit").ToString
                ' The picture is cleared first and any error while reading or decoding P_Pic is
                ' ignored, so a product without a usable image shows an empty box.
                .PictureBox1.Image = Nothing
                Try
                    Dim bytImg As Byte() = dtp.Rows(0)("P_Pic")
                    .PictureBox1.Image = Image.FromStream((New MemoryStream(bytImg)))
                Catch ex As Exception
                End Try

                Cursor.Current = Cursors.WaitCursor
                Sql = "Select P_Lotid from View1_TBLS_TBIO_TBP_Group Where P_ID='" & dtp.Rows(0)("P_ID").ToString.Replace("'", "''") & "'Order by P_Lotid DESC"
                cmd_excuteComboBoxAndListBox(.Txt_Lot_ID)

                .Txt_Lot_ID.Text = ListView1.Items(i).SubItems(7).Text
                .Txt_P_LT_ID.Text = ListView1.Items(i).SubItems(3).Text

                ' QtyBalanch is summed over all rows of the row's location, and that total is
                ' shown as the location's current stock.
                Sql = "Select P_LT_ID, P_ID,PSTLimit, SUM(QtyBalanch)as QtyBalanch from View1_TBLS_TBIO_TBP_Group Where P_LT_ID='" & .Txt_P_LT_ID.Text.Replace("'", "''") & "' GROUP BY P_LT_ID, P_ID,PSTLimit"
                Dim dtw As DataTable = cmd_excuteTeDataTable()
                Dim Qty_Limit As Double = dtw.Rows(0)("Qtybalanch")
                .Txt_Qty_Balanch.Text = Qty_Limit.ToString("#,##0.00")

                .Txt_P_LT_Name.Text = ListView1.Items(i).SubItems(4).Text

                Sql = "select count (*) from TB_In_Out_Sub Where P_ID='" & P_ID.Replace("'", "''") & "' AND Bil_ID='" & Txt_Bil_ID.Text.Replace("'", "''") & "'"
                ' When this bill already saved the product, its stored P_dateEnd is used;
                ' otherwise the end date comes from column 8 of the row.
                If cmd_excuteScalar() > 0 Then
                    Sql = "SELECT * From TB_In_Out_Sub Where P_ID='" & P_ID.Replace("'", "''") & "' AND Bil_ID='" & Txt_Bil_ID.Text.Replace("'", "''") & "'"
                    Dim dto As DataTable = cmd_excuteTeDataTable()
                    .DateTimePicker1_End.Value = CDate(dto.Rows(0)("P_dateEnd").ToString)
                Else
                    Dim date_ As Date = CDate(ListView1.Items(i).SubItems(8).Text)
                    .DateTimePicker1_End.Value = CDate(Format(date_, "yyyy/MM/dd").ToString)
                End If
                .Txt_Qty.Text = CDbl(ListView1.Items(i).SubItems(5).Text).ToString("#,##0.00")
                .Txt_Price.Text = CDbl(ListView1.Items(i).SubItems(9).Text).ToString("#,##0.00")

                ' The red caption puts the dialog in edit mode, and the lot box is disabled so the
                ' row's lot cannot be changed there.
                .btn_OK.Text = "แก้ใข"
                .btn_OK.ForeColor = Color.Red
                .Txt_Lot_ID.Enabled = False
                ' ShowDialog blocks, so the focus calls after it run only once the dialog has
                ' closed.
                .ShowDialog()
                .Txt_Price.Focus()
                .Txt_Price.SelectAll()
            End With
        End If 'CheckFocusItem
    End Sub
    ''' <summary>
    ''' After confirmation, any TB_In_Out_Sub rows for this bill and product with P_Status 'NEW' are
    ''' deleted, and database errors are ignored. The list row is removed either way, and the rows
    ''' are renumbered from 1 so column 0 stays consecutive.
    ''' </summary>
    Private Sub Btn_Delete_List_Click(sender As Object, e As EventArgs) Handles Btn_Delete_List.Click
        If ListView1.SelectedItems.Count > 0 Then
            Dim i As Integer = ListView1.FocusedItem.Index
            Dim P_ID As String = ListView1.Items(i).SubItems(1).Text

            If confirm("เอารายการ ( " & ListView1.Items(i).SubItems(1).Text & " " & ListView1.Items(i).SubItems(2).Text & " ) ออก " & vbCrLf & vbCrLf & "คุณต้องการดำเนินการใช่หรือไม่ !", "ยืนยัน") = vbYes Then
                Try
                    Sql = "delete from TB_In_Out_Sub where Bil_ID= '" & Txt_Bil_ID.Text.Replace("'", "''") & "' AND P_ID='" & P_ID.Replace("'", "''") & "' AND P_Status='NEW'"
                    If cmd_excuteNonquery() = 0 Then
                    End If
                Catch ex As Exception

                End Try

                ListView1.Items.Remove(ListView1.FocusedItem)
                For id = 0 To ListView1.Items.Count - 1 Step 1
                    ListView1.Items(id).Text = id + 1.ToString
                Next
                Calcultor_Total()
            Else
                Exit Sub
            End If
        End If
    End Sub

    ''' <summary>
    ''' Totals sum columns 5 and 10 through Sum_Column_Currency, then Check_Qty_Balanch recolors
    ''' rows that overflow their location. The user's Chk_7 flag then decides whether money is
    ''' visible: 0 hides the price total and sets price columns 9 and 10 to zero width, and any
    ''' other value shows them at 120 pixels.
    ''' </summary>
    Friend Sub Calcultor_Total()
        Dim TotalQty As Double = Sum_Column_Currency(ListView1, 5)
        Dim TotalPrice As Double = Sum_Column_Currency(ListView1, 10)
        Txt_Total_Qty.Text = TotalQty.ToString("#,##0.00")
        Txt_Total_Price.Text = TotalPrice.ToString("#,##0.00")
        Check_Qty_Balanch()
        Sql = "select Chk_7 from tb_User_Account where Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "'"
        Dim c7 As Double = cmd_excuteScalar
        If c7 = 0 Then
            Lbl_Total_Price.Visible = False
            Txt_Total_Price.Visible = False
            For c As Integer = 0 To ListView1.Columns.Count - 1 Step 1
                ListView1.Columns(9).Width = 0
                ListView1.Columns(10).Width = 0
            Next
        Else
            Lbl_Total_Price.Visible = True
            Txt_Total_Price.Visible = True
            For c As Integer = 0 To ListView1.Columns.Count - 1 Step 1
                ListView1.Columns(9).Width = 120
                ListView1.Columns(10).Width = 120
            Next
        End If
    End Sub
    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        ' Checks run in this order: bill ID, dealer, operator, at least one row, unique reference,
        ' then per-row capacity. Each failure shows a message and stops before anything is
        ' written.
        If Txt_Bil_ID.Text = "" Then
            Txt_Bil_ID.Focus()
            msg_confirm("กรุณาใส่หมายเลขบิล !", "แจ้งเตือน")
            Exit Sub
        End If
        If Txt_DL_ID.Text = "" Then
            Txt_DL_ID.Focus()
            msg_confirm("กรุณาใส่ข้อมูลให้ครบ !", "แจ้งเตือน")
            Exit Sub
        End If
        If Txt_EM_Name.Text = "" Then
            Txt_EM_Name.Focus()
            msg_confirm("กรุณาใส่ผู้ดำเนินการ !", "แจ้งเตือน")
            Exit Sub
        End If
        If ListView1.Items.Count = 0 Then
            msg_confirm("ยังไม่มีรายการสินค้า !", "แจ้งเตือน")
            Exit Sub
        End If
        ' "NO" is the value meaning no reference; any other reference must not already appear in
        ' TB_In.
        If Not Txt_Number_Reference.Text = "NO" Then
            Sql = "select count (*) from TB_In where Bil_NumRef='" & Txt_Number_Reference.Text.Replace("'", "''") & "'"
            If cmd_excuteScalar() > 0 Then
                msg_confirm("หมายเลขอ้างอิงซ้ำ คุณไม่สามารถใส่เลขซ้ำกันได้ !", "แจ้งเตือน")
                Txt_Number_Reference.SelectAll()
                Exit Sub
            End If
        End If

        If Txt_EM_Name.Text = "" Then
            Txt_EM_Name.Focus()
            msg_confirm("กรุณาระบุผู้ดำเนินการ !", "แจ้งเตือน")
            Exit Sub
        End If
        ' Each row's quantity is added to the location's summed stock from the group view. For
        ' example, limit 50 with stock 45 and a row of 8 gives 53, which blocks the whole save and
        ' states that at most 5 more fit. Locations with no group rows are skipped.
        If ListView1.Items.Count > 0 Then
            For i As Integer = 0 To ListView1.Items.Count - 1 Step 1
                Dim P_ID As String = ListView1.Items(i).SubItems(1).Text
                Dim Lot_ID As String = ListView1.Items(i).SubItems(7).Text
                Dim P_LT_ID As String = ListView1.Items(i).SubItems(3).Text
                Dim P_LT_Name As String = ListView1.Items(i).SubItems(4).Text

                Sql = "Select P_LT_ID,PSTLimit, SUM(QtyBalanch)as QtyBalanch from View1_TBLS_TBIO_TBP_Group Where P_LT_ID='" & P_LT_ID.Replace("'", "''") & "' GROUP BY P_LT_ID, PSTLimit"
                Dim dtg As DataTable = cmd_excuteTeDataTable()
                If dtg.Rows.Count > 0 Then
                    Dim Qty_Limit As Double = dtg.Rows(0)("PSTLimit")
                    Dim Qty_balanch As Double = dtg.Rows(0)("Qtybalanch")
                    Dim Qty_Sum As Double = Qty_balanch + ListView1.Items(i).SubItems(5).Text
                    If Qty_Sum > Qty_Limit Then
                        msg_confirm("ช่องเก็บ ( " & P_LT_Name & " ) จำกัดสูงสุดไม่เกิน " & Qty_Limit & vbCrLf & "" & vbCrLf & "มีจำนวนอยู่แล้ว " & Qty_balanch & vbCrLf & "" & vbCrLf & "คุณสามารถจุดเพิ่มอีกได้ไม่เกิน " & Qty_Limit - Qty_balanch & vbCrLf & "หรือหากบิลนี้คุณ Return มาแก้ใขรายการ คุณสามารถ ลบรายการที่พบปัญหา แล้วเลือกรายการเข้ามาในบิลนี้อีกครั้ง", "แจ้งเตือน")
                        Exit Sub
                    End If
                End If
            Next 'View0'
        End If 'View2'

        ' Insert mode refuses a Bil_ID already in TB_In. When Lbl_Line_ID is already used, it
        ' moves to the largest Line_ID plus one so the header gets an unused key, while the bill
        ' ID text keeps its old suffix.
        If btn_Save.Text = "บันทึกข้อมูล" Then ' New Page
            Sql = "select count (*) from TB_In where Bil_ID='" & Txt_Bil_ID.Text.Replace("'", "''") & "'"
            If cmd_excuteScalar() > 0 Then
                msg_confirm("รหัสซ้ำ คุณไม่สามารถเพิ่ม ID ซ้ำกันได้ !  " & vbCrLf & vbCrLf & " ( หรือคุณสามารถกดรันเลขบิลใหม่อีกครั้ง )", "แจ้งเตือน")
                Txt_Bil_ID.Select()
                Exit Sub
            End If
            Sql = "select count (*) from TB_In where Line_ID='" & Lbl_Line_ID.Text.Replace("'", "''") & "'"
            If cmd_excuteScalar() > 0 Then
                Sql = "select TOP(1) Line_ID from TB_In Order by Line_ID DESC"
                Dim dttb As DataTable = cmd_excuteTeDataTable()
                Dim count_ads As Integer = dttb.Rows(0)("Line_ID") + 1
                Lbl_Line_ID.Text = count_ads
            End If
            If confirm("คุณต้องการเพิ่มข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
                Exit Sub
            End If
            ' Line rows are written first, and the header insert runs only when
            ' Insert_into_Table_Sub completed every row and set Table_Sub_Saved.
            Insert_into_Table_Sub()
            If Not Table_Sub_Saved Then Exit Sub
            Call Insert_into()
            Exit Sub
        End If

        ' Any caption equal to this edit value updates the existing header after the line rows are
        ' rewritten.
        If btn_Save.Text = "แก้ใขข้อมูล" Then
            If confirm("คุณต้องการแก้ใขข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
                Exit Sub
            End If
            Insert_into_Table_Sub()
            If Not Table_Sub_Saved Then Exit Sub
            Call Update_Table()
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Runs the same location sum as the save check but only marks columns 4 and 5 yellow and red
    ''' instead of blocking.
    ''' </summary>
    Private Sub Check_Qty_Balanch()
        If ListView1.Items.Count > 0 Then
            For i As Integer = 0 To ListView1.Items.Count - 1 Step 1
                Dim P_ID As String = ListView1.Items(i).SubItems(1).Text
                Dim Lot_ID As String = ListView1.Items(i).SubItems(7).Text
                Dim P_LT_ID As String = ListView1.Items(i).SubItems(3).Text

                Sql = "Select P_LT_ID, PSTLimit, SUM(QtyBalanch)as QtyBalanch from View1_TBLS_TBIO_TBP_Group Where P_LT_ID='" & P_LT_ID.Replace("'", "''") & "' GROUP BY P_LT_ID, PSTLimit"
                Dim dtg As DataTable = cmd_excuteTeDataTable()
                If dtg.Rows.Count > 0 Then
                    Dim Qty_Limit As Double = dtg.Rows(0)("PSTLimit")
                    Dim Qty_balanch As Double = dtg.Rows(0)("Qtybalanch")
                    Dim Qty_Sum As Double = Qty_balanch + ListView1.Items(i).SubItems(5).Text
                    If Qty_Sum > Qty_Limit Then
                        ' Sub-item colors apply only while UseItemStyleForSubItems is False; it is
                        ' set only here, so the reset colors below take effect only on rows that
                        ' were once over capacity.
                        ListView1.Items(i).UseItemStyleForSubItems = False
                        ListView1.Items(i).SubItems(4).BackColor = Color.Yellow
                        ListView1.Items(i).SubItems(5).BackColor = Color.Yellow
                        ListView1.Items(i).SubItems(4).ForeColor = Color.Red
                        ListView1.Items(i).SubItems(5).ForeColor = Color.Red
                    Else
                        ListView1.Items(i).SubItems(4).BackColor = Color.White
                        ListView1.Items(i).SubItems(5).BackColor = Color.White
                        ListView1.Items(i).SubItems(4).ForeColor = Color.Black
                        ListView1.Items(i).SubItems(5).ForeColor = Color.Black
                    End If
                End If
            Next 'View0'
        End If 'View2'
    End Sub

    ''' <summary>
    ''' Cleared at the start of Insert_into_Table_Sub and set True only after every row is written;
    ''' btn_Save_Click reads it to decide whether the header may be saved.
    ''' </summary>
    Private Table_Sub_Saved As Boolean

    Private Sub Insert_into_Table_Sub()
        Table_Sub_Saved = False
        ' The cleanup only removes this bill's rows whose P_Status is 'NEW', and errors from it
        ' are ignored.
        Sql = "select count (*) from TB_In_Out_Sub where Bil_ID='" & Txt_Bil_ID.Text.Replace("'", "''") & "' AND P_Status='NEW'"
        If cmd_excuteScalar() > 0 Then
            Try
                Sql = "delete from TB_In_Out_Sub where Bil_ID='" & Txt_Bil_ID.Text.Replace("'", "''") & "' AND P_Status='NEW'"
                If cmd_excuteNonquery() = 0 Then
                End If
            Catch ex As Exception

            End Try
        End If
        Try
            ' connect() runs before each command, and the connection is Cn when the switch setting
            ' is empty and Cn2 otherwise, the same choice every write in this form makes.
            connect()
            For i As Integer = 0 To ListView1.Items.Count - 1 Step 1 'View0'
                Dim pc_id As String = ListView1.Items(i).SubItems(1).Text
                Dim pl_id As String = ListView1.Items(i).SubItems(3).Text
                Dim ps_id As String = ListView1.Items(i).SubItems(4).Text
                Dim pc_qty As Double = ListView1.Items(i).SubItems(5).Text
                Dim pc_Lotid As String = ListView1.Items(i).SubItems(7).Text
                ' Column 8 goes through GetdateStart and is stored as a yyyy-MM-dd string in
                ' P_dateEnd, while P_Lotdate takes the bill date.
                Dim pc_Lotyear As Date = GetdateStart(CDate(ListView1.Items(i).SubItems(8).Text))
                Dim pc_Price As Double = ListView1.Items(i).SubItems(9).Text
                Dim pc_Price_s As Double = ListView1.Items(i).SubItems(10).Text

                Sql = "insert into TB_In_Out_Sub (Line_ID,Bil_ID,P_ID,P_Lotdate,P_dateEnd,P_Lotid,P_Location,P_Storage,P_Qtyin,P_Qtyout,P_Price,P_T_Price,P_Status,P_PriceS,P_T_PriceS) values(@Line_ID,@Bil_ID,@P_ID,@P_Lotdate,@P_dateEnd,@P_Lotid,@P_Location,@P_Storage,@P_Qtyin,@P_Qtyout,@P_Price,@P_T_Price,@P_Status,@P_PriceS,@P_T_PriceS)"
                If My.MySettings.Default.Swicht_ConnectionString_Control = "" Then
                    cmd = New SqlClient.SqlCommand(Sql, Cn)
                Else
                    cmd = New SqlClient.SqlCommand(Sql, Cn2)
                End If

                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("Line_ID", Lbl_Line_ID.Text)
                cmd.Parameters.AddWithValue("Bil_ID", Txt_Bil_ID.Text)
                cmd.Parameters.AddWithValue("P_ID", pc_id)
                cmd.Parameters.AddWithValue("P_Lotdate", GetdateStart(DateTimePicker1.Value)).ToString
                cmd.Parameters.AddWithValue("P_dateEnd", Format(pc_Lotyear, "yyyy-MM-dd"))
                cmd.Parameters.AddWithValue("P_Lotid", pc_Lotid)
                cmd.Parameters.AddWithValue("P_Location", pl_id)
                cmd.Parameters.AddWithValue("P_Storage", ps_id)
                cmd.Parameters.AddWithValue("P_Qtyin", pc_qty)
                ' Receipts record quantity in P_Qtyin only; the outgoing quantity and the S price
                ' fields are stored as zero.
                cmd.Parameters.AddWithValue("P_Qtyout", 0)
                cmd.Parameters.AddWithValue("P_Price", pc_Price)
                cmd.Parameters.AddWithValue("P_T_Price", pc_Price_s)
                cmd.Parameters.AddWithValue("P_Status", "รับเข้า")
                cmd.Parameters.AddWithValue("P_PriceS", 0)
                cmd.Parameters.AddWithValue("P_T_PriceS", 0)
                If cmd.ExecuteNonQuery = 0 Then
                End If
                connect()
                ' Adds the received quantity to the product's stock and overwrites its price with
                ' the row's unit price. If no product row is updated, the method exits with
                ' Table_Sub_Saved still False, so rows inserted earlier stay but the header is not
                ' written.
                Sql = "update tb_product set P_Qty+=@P_Qty , P_Price=@P_Price Where P_id=@P_id"
                If My.MySettings.Default.Swicht_ConnectionString_Control = "" Then
                    cmd = New SqlClient.SqlCommand(Sql, Cn)
                Else
                    cmd = New SqlClient.SqlCommand(Sql, Cn2)
                End If
                cmd.Parameters.AddWithValue("P_Qty", CDbl(ListView1.Items(i).SubItems(5).Text))
                cmd.Parameters.AddWithValue("P_Price", CDbl(ListView1.Items(i).SubItems(9).Text))
                cmd.Parameters.AddWithValue("P_id", pc_id)
                If cmd.ExecuteNonQuery = 0 Then
                    msg_error("Ad_Stock_tb_Product สินค้าไม่สำเร็จ", "ผิดพลาด")
                    Exit Sub
                End If
                Try
                    connect()
                    ' Stamps the location with this product's name; failures here are ignored and
                    ' do not stop the loop.
                    Sql = "update TB_Location_Store set PrdN=@PrdN Where P_LT_ID=@P_LT_ID"
                    If My.MySettings.Default.Swicht_ConnectionString_Control = "" Then
                        cmd = New SqlClient.SqlCommand(Sql, Cn)
                    Else
                        cmd = New SqlClient.SqlCommand(Sql, Cn2)
                    End If
                    cmd.Parameters.AddWithValue("PrdN", ListView1.Items(i).SubItems(2).Text)
                    cmd.Parameters.AddWithValue("P_LT_ID", pl_id)
                    If cmd.ExecuteNonQuery = 0 Then
                    End If
                Catch ex As Exception
                End Try

            Next
        Catch ex As Exception
            ' Any other exception ends the loop, shows the message and leaves Table_Sub_Saved
            ' False, which blocks the header save.
            msg_confirm("มีบางขั้นตอนทำงานผิดพลาด ! ( กรุณา Format วันที่ของเครื่องเป็น พ.ศ.) " & ex.Message, "แจ้งเตือน")
            Exit Sub
        End Try
        Table_Sub_Saved = True

    End Sub

    ''' <summary>
    ''' Writes the header using the totals text parsed back with CDbl and the shop ID from the main
    ''' form. Only after the row is written are the report preview and reset run.
    ''' </summary>
    Private Sub Insert_into()
        Cursor.Current = Cursors.WaitCursor
        connect()
        Sql = "insert into TB_In (Line_ID,Bil_ID,Bil_date,Bil_DL_ID,Bil_EM_Name,Bil_Qty,Bil_Price,Bil_Remark,Bil_Status,Bil_NumRef,Shop_ID) values(@Line_ID,@Bil_ID,@Bil_date,@Bil_DL_ID,@Bil_EM_Name,@Bil_Qty,@Bil_Price,@Bil_Remark,@Bil_Status,@Bil_NumRef,@Shop_ID)"
        If My.MySettings.Default.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("Line_ID", Lbl_Line_ID.Text)
        cmd.Parameters.AddWithValue("Bil_ID", Txt_Bil_ID.Text)
        cmd.Parameters.AddWithValue("Bil_date", GetdateStart(DateTimePicker1.Value)).ToString
        cmd.Parameters.AddWithValue("Bil_DL_ID", Txt_DL_ID.Text)
        cmd.Parameters.AddWithValue("Bil_EM_Name", Txt_EM_Name.Text)
        cmd.Parameters.AddWithValue("Bil_Qty", CDbl(Txt_Total_Qty.Text))
        cmd.Parameters.AddWithValue("Bil_Price", CDbl(Txt_Total_Price.Text))
        cmd.Parameters.AddWithValue("Bil_Remark", Txt_Remark.Text)
        cmd.Parameters.AddWithValue("Bil_Status", "รับเข้า")
        cmd.Parameters.AddWithValue("Bil_NumRef", Txt_Number_Reference.Text)
        cmd.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)

        ' Zero affected rows keeps the form filled so the user can retry; success shows the
        ' report, then clears for a new bill.
        If cmd.ExecuteNonQuery = 0 Then
            msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Exit Sub
        Else
            msg_ok("บันทึกข้อมูล สำเร็จ", "สำเร็จ")
            Print_Preview_Report_Bill()
            Clear_Textbox()
        End If

    End Sub

    ''' <summary>
    ''' Rewrites the header found by Line_ID, including Bil_ID itself; Shop_ID is not part of the
    ''' update, so it keeps its stored value.
    ''' </summary>
    Private Sub Update_Table()

        Cursor.Current = Cursors.WaitCursor
        connect()
        Sql = "Update TB_In Set Bil_ID=@Bil_ID,Bil_date=@Bil_date,Bil_DL_ID=@Bil_DL_ID,Bil_EM_Name=@Bil_EM_Name,Bil_Qty=@Bil_Qty,Bil_Price=@Bil_Price,Bil_Remark=@Bil_Remark,Bil_Status=@Bil_Status,Bil_NumRef=@Bil_NumRef Where Line_ID=@Line_ID"
        If My.MySettings.Default.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("Line_ID", Lbl_Line_ID.Text)
        cmd.Parameters.AddWithValue("Bil_ID", Txt_Bil_ID.Text)
        cmd.Parameters.AddWithValue("Bil_date", GetdateStart(DateTimePicker1.Value)).ToString
        cmd.Parameters.AddWithValue("Bil_DL_ID", Txt_DL_ID.Text)
        cmd.Parameters.AddWithValue("Bil_EM_Name", Txt_EM_Name.Text)
        cmd.Parameters.AddWithValue("Bil_Qty", CDbl(Txt_Total_Qty.Text))
        cmd.Parameters.AddWithValue("Bil_Price", CDbl(Txt_Total_Price.Text))
        cmd.Parameters.AddWithValue("Bil_Remark", Txt_Remark.Text)
        cmd.Parameters.AddWithValue("Bil_Status", "รับเข้า")
        cmd.Parameters.AddWithValue("Bil_NumRef", Txt_Number_Reference.Text)

        If cmd.ExecuteNonQuery = 0 Then
            msg_confirm("แก้ใขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Exit Sub
        Else
            msg_ok("แก้ใขข้อมูล สำเร็จ", "สำเร็จ")
            Print_Preview_Report_Bill()
            Clear_Textbox()

        End If

    End Sub

    Private Sub Print_Preview_Report_Bill()
        ' Builds the report query by joining header, lines, product, shop and dealer on this
        ' bill's Line_ID. TOP (100) caps the report at 100 line rows, and the SQL Server FORMAT
        ' call with culture 'TH' gives the long date shown on the bill.
        With frm_Repot_Print_Preview

            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

            Sql = String.Format("SELECT TOP (100) Format(TB_In.Bil_date, 'dd MMMM yyyy', 'TH') AS Bil_DateTH, TB_In.Line_ID, TB_In.Bil_ID, TB_In.Bil_date, TB_In.Bil_EM_Name, TB_In.Bil_Qty, TB_In.Bil_Price, TB_In.Bil_Remark, TB_In.Bil_Status, " _
                 & "TB_In.Bil_NumRef, TB_In_Out_Sub.P_ID, TB_In_Out_Sub.P_Lotid, TB_In_Out_Sub.P_Lotdate, TB_In_Out_Sub.P_dateEnd, TB_In_Out_Sub.P_Qtyin, " _
                 & "TB_In_Out_Sub.P_Price, TB_In_Out_Sub.P_T_Price, TB_Product.P_Name, TB_Product.P_GrName, TB_Product.P_Unit, TB_In_Out_Sub.P_Location, " _
                 & "TB_Product.P_Bran, TB_Product.P_Qty, TB_Product.P_Qty_Min, tb_Shop.Shop_Name, tb_Shop.Shop_Detail, tb_Shop.Shop_Address, " _
                 & "tb_Shop.Shop_Address2, tb_Shop.Shop_Phone, tb_Shop.Shop_Email, tb_Shop.Pic, tb_Shop.Shop_Taxid, TB_Product.P_Price AS Expr5, TB_In.Bil_DL_ID, TB_In.Shop_ID, TB_Dealer.DL_Name, " _
                 & "TB_Dealer.DL_Phone, TB_Dealer.DL_Email, TB_Dealer.DL_ad1, TB_Dealer.DL_ad2, TB_Dealer.DL_ad3, TB_Dealer.DL_ad4, TB_Dealer.DL_ad5, TB_Dealer.DL_ad6, TB_Dealer.DL_ad7, TB_Dealer.DL_Taxid, TB_Dealer.DL_Post_ID, TB_In_Out_Sub.P_Storage " _
                 & "FROM     TB_In INNER JOIN TB_In_Out_Sub ON TB_In.Bil_ID = TB_In_Out_Sub.Bil_ID INNER JOIN TB_Product ON TB_In_Out_Sub.P_ID = TB_Product.P_ID INNER JOIN tb_Shop ON TB_In.Shop_ID = tb_Shop.Shop_ID INNER JOIN " _
                 & "TB_Dealer ON TB_In.Bil_DL_ID = TB_Dealer.DL_ID" _
                 & " Where TB_in.Line_ID='" & Lbl_Line_ID.Text.Replace("'", "''") & "'")

            Dim report As New Report_Print_Preview_Bil

            ' The Telerik data source receives the report connection string matching the same
            ' switch setting used for writes, so the report reads the database the bill was saved
            ' to.
            Dim sqlDS As New Telerik.Reporting.SqlDataSource
            If My.MySettings.Default.Swicht_ConnectionString_Control = "" Then
                sqlDS.ConnectionString = Cn_Report
                sqlDS.SelectCommand = Sql
            Else
                sqlDS.ConnectionString = Cn_Report2
                sqlDS.SelectCommand = Sql

            End If
            ' The date-range fields and the third price set are hidden because this report shows a
            ' single bill.
            report.Lbl_From_Day.Visible = False
            report.Lbl_To_Day.Visible = False
            report.Txt_From_Day.Visible = False
            report.Txt_To_Day.Visible = False
            report.Lbl_T1.Visible = False
            report.Txt_Price3.Visible = False
            report.Txt_T1.Visible = False
            report.Txt_T_Price3.Visible = False

            Sql = "select Chk_7 from tb_User_Account where Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "'"
            Dim c7 As Double = cmd_excuteScalar()
            ' Users whose Chk_7 is 0 see "-" in every price field, matching the hidden price
            ' columns in the list.
            If c7 = 0 Then
                report.Txt_Price.Value = "-"
                report.Txt_Price2.Value = "-"
                report.Txt_Price3.Value = "-"
                report.Txt_T_Price.Value = "-"
                report.Txt_T_Price2.Value = "-"
                report.Txt_T_Price3.Value = "-"
            End If
            report.DataSource = sqlDS
            .ReportViewer_PrintPreview.ReportSource = report
            .ReportViewer_PrintPreview.RefreshReport()
            ' The preview is modal, so the form is cleared only after the user closes it.
            .ShowDialog()

        End With

    End Sub

End Class
