' Manages a car register: it lists rows from tb_Car in ListView1, filtered by status, brand and a
' free-text search, and acts on the focused row to edit it, delete it, change its VIN or show its
' service history. Every database call goes through shared helpers that take no query argument, so
' each step first assigns the shared Sql variable and then calls cmd_excuteTeDataTable,
' cmd_excuteScalar, cmd_excuteNonquery or cmd_excuteComboBoxAndListBox. Search_Data is the method
' here that fills the list. The actions read the selected car from the fixed sub-item positions it
' writes: 2 is the VIN, 4 the registration, 9 the customer ID and 10 the customer name. Adding and
' editing reuse the frm_Ad_New_Car dialog, history opens Telerik reports in frm_Report_Car_Hist,
' and the list can be exported to an Excel workbook through Office interop.
Imports System.ComponentModel
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Interop

Public Class frm_Car

    ''' <summary>
    ''' Fills the two filter combos with distinct values from tb_Car and appends one extra entry
    ''' that Search_Data treats as "no filter". Setting each combo's Text to that entry starts both
    ''' filters unrestricted.
    ''' </summary>
    Private Sub frm_Car_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        ' Sql must be assigned right before the helper call, because cmd_excuteComboBoxAndListBox
        ' receives only the target control and reads the query from the shared variable.
        Sql = "select Distinct Car_Status from tb_Car"
        cmd_excuteComboBoxAndListBox(Txt_Status)
        ' Search_Data and CheckButton2_Click compare against this same literal, so changing it
        ' here means changing it in both places.
        Txt_Status.Items.Add("ทั้งหมด")
        Txt_Status.Text = "ทั้งหมด"

        Sql = "select Distinct Car_Bran from tb_Car"
        cmd_excuteComboBoxAndListBox(Txt_Bran)
        Txt_Bran.Items.Add("ทั้งหมด")
        Txt_Bran.Text = "ทั้งหมด"


    End Sub
    ''' <summary>
    ''' The context-menu item and a double-click on the list both open the selected car in the edit
    ''' dialog through GetData_totexbox.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem2.Click
        PlaySoundEffect_Click()
        GetData_totexbox()
    End Sub
    Private Sub ListView_Customer_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        PlaySoundEffect_Click()
        GetData_totexbox()
    End Sub
    ''' <summary>
    ''' Loads the focused row's car and its customer into frm_Ad_New_Car in update mode and shows it
    ''' modally. Any failure skips the dialog and is reported with the exception text. Failures
    ''' include no focused item (FocusedItem is Nothing), a VIN or customer ID with no matching row
    ''' (Rows(0) out of range), and a DBNull value passed to CDate or CDbl.
    ''' </summary>
    Private Sub GetData_totexbox()
        Try
            Dim i As Integer

            Dim getVin As String
            Dim GetCus As String

            i = ListView1.FocusedItem.Index
            ' The VIN comes from sub-item 2 and the customer ID from sub-item 9, matching ary(2)
            ' and ary(9) in Search_Data, so reordering those columns breaks this lookup.
            getVin = ListView1.Items(i).SubItems(2).Text
            GetCus = ListView1.Items(i).SubItems(9).Text


            ' Single quotes are doubled before the value is placed in the literal, so a VIN AB'1
            ' becomes 'AB''1'.
            Sql = "select * from tb_Car where Car_Vin='" & getVin.Replace("'", "''") & "'"
            Dim dtaCar As DataTable
            dtaCar = cmd_excuteTeDataTable()

            Dim dta As DataTable

            With frm_Ad_New_Car

                ' DropDownList style limits these combos to listed items. The brand list is loaded
                ' just below, before its Text is assigned, so the stored brand can be matched to
                ' an entry.
                .Comb_Car_New_Brand.DropDownStyle = ComboBoxStyle.DropDownList
                .Comb_Car_New_Model.DropDownStyle = ComboBoxStyle.DropDownList
                .Comb_Car_New_Color.DropDownStyle = ComboBoxStyle.DropDownList

                Sql = "select Car_Bran from tb_Car_Bran"
                cmd_excuteComboBoxAndListBox(.Comb_Car_New_Brand)

                ' The car row is copied twice, into the "New" fields here and into the plain
                ' fields further down, so both sets hold the same values when the dialog opens.
                .txt_Car_New_Vin.Text = dtaCar.Rows(0)("Car_Vin").ToString
                .txt_Car_New_EngNo.Text = dtaCar.Rows(0)("Car_EngNo").ToString
                .txt_Car_New_RegNo.Text = dtaCar.Rows(0)("Car_RegNo").ToString
                .Comb_Car_New_Brand.Text = dtaCar.Rows(0)("Car_Bran").ToString
                .Comb_Car_New_Model.Text = dtaCar.Rows(0)("Car_Model").ToString
                .Comb_Car_New_Color.Text = dtaCar.Rows(0)("Car_Color").ToString
                .Comb_Car_New_Year.Text = dtaCar.Rows(0)("Car_Year").ToString
                .txt_Cus_New_ID.Text = dtaCar.Rows(0)("Cus_ID").ToString
                .txt_Cus_New_Name.Text = dtaCar.Rows(0)("Cus_Name").ToString

                .Txt_Status.Text = dtaCar.Rows(0)("Car_Status").ToString
                ' The date goes through ToString and then CDate, so it is parsed with the current
                ' culture. An empty value throws and ends in the Catch.
                .DateTimePicker2_Status.Value = CDate(dtaCar.Rows(0)("Car_Date_Status").ToString)
                ' CDbl plus the "#,##0.00" format shows a stored 1234.5 as 1,234.50.
                .Txt_Price_Status.Text = CDbl(dtaCar.Rows(0)("Car_Price_Status")).ToString("#,##0.00")

                .txt_Car_Vin.Text = dtaCar.Rows(0)("Car_Vin").ToString
                .txt_Car_EngNo.Text = dtaCar.Rows(0)("Car_EngNo").ToString
                .txt_Car_RegNo.Text = dtaCar.Rows(0)("Car_RegNo").ToString
                .Comb_Car_Brand.Text = dtaCar.Rows(0)("Car_Bran").ToString
                .Comb_Car_Model.Text = dtaCar.Rows(0)("Car_Model").ToString
                .Comb_Car_Color.Text = dtaCar.Rows(0)("Car_Color").ToString
                .Comb_Car_Year.Text = dtaCar.Rows(0)("Car_Year").ToString
                .Txt_Persen_Sen.Text = CDbl(dtaCar.Rows(0)("Persen_Sen")).ToString("#,##0.00")
                .Txt_Persen_Recive.Text = CDbl(dtaCar.Rows(0)("Persen_Recive")).ToString("#,##0.00")
                .txt_Car_Weight.Text = dtaCar.Rows(0)("Weight").ToString
                .txt_Car_TWeight.Text = dtaCar.Rows(0)("Tweight").ToString
                .Comb_Car_Type_Fuel.Text = dtaCar.Rows(0)("Car_Type").ToString

                .DateTimePicker1.Value = CDate(dtaCar.Rows(0)("Date_car").ToString)
            End With

            ' Customer details are looked up by the ID taken from list sub-item 9, not by the
            ' Cus_ID read from the car row above.
            Sql = "select * from tb_Customer where Cus_ID='" & GetCus.Replace("'", "''") & "'"
            dta = cmd_excuteTeDataTable()

            With frm_Ad_New_Car
                .txt_Cus_ID.Text = dta.Rows(0)("Cus_ID").ToString
                .txt_Cus_Name_Last.Text = dta.Rows(0)("Cus_Name_Last").ToString
                .txt_Cus_Address.Text = dta.Rows(0)("Cus_Address").ToString
                .txt_Cus_Address2.Text = dta.Rows(0)("Cus_Address2").ToString
                .txt_Cus_Phone.Text = dta.Rows(0)("Cus_Phone").ToString
                .txt_Cus_Email.Text = dta.Rows(0)("Cus_Email").ToString
                .txt_Cus_Tax_ID.Text = dta.Rows(0)("Cus_Tax_ID").ToString
                .txt_Cus_Point.Text = dta.Rows(0)("Cus_Point").ToString

                'ข้อมูลที่ถูกเก็บบันทึกที่ขายรถ
                .txt_Cus_New_Add1.Text = dta.Rows(0)("Cus_Address").ToString
                .txt_Cus_New_Add2.Text = dta.Rows(0)("Cus_Address2").ToString
                .txt_Cus_New_Phone.Text = dta.Rows(0)("Cus_Phone").ToString


                ' Showing btn_Update and locking the VIN field marks the dialog as an edit of an
                ' existing car. The add path in CheckButton1_Click shows btn_Save and does not set
                ' these two properties.
                .btn_Update.Visible = True
                .txt_Car_New_Vin.Enabled = False
            End With


            With frm_Ad_New_Car
                .ShowDialog()
            End With


        Catch ex As Exception
            ' The exception message is appended to the select-an-item prompt, so the same prompt
            ' also covers query and conversion errors.
            msg_error("กรุณาเลือก รายการ ! " & ex.Message, "ผิดพลาด")
        End Try

    End Sub
    ''' <summary>
    ''' Deletes the focused car only after three checks, in this order. The VIN must not be "-", no
    ''' tb_Sale row for the current shop may reference it, and the user must confirm.
    ''' </summary>
    Private Sub Btn_Delete_Car_Click(sender As Object, e As EventArgs) Handles Btn_Delete_Car.Click
        PlaySoundEffect_Click()
        Try

            Dim i As Integer
            Dim GetVin As String
            Dim GetReg As String
            Dim GetName As String

            i = ListView1.FocusedItem.Index
            GetVin = ListView1.Items(i).SubItems(2).Text
            GetReg = ListView1.Items(i).SubItems(4).Text
            GetName = ListView1.Items(i).SubItems(10).Text
            ListView1.Focus()

            If GetVin = "-" Then
                msg_error("คุณไม่สามารถลบรายการนี้ได้ !", "ผิดพลาด")
                Return
            End If

            ' The sale check is limited to the shop shown in Frm_main.StatusLbl_Shop_ID. Any count
            ' of 1 or more blocks the delete with a notice.
            Sql = "select count (*) from tb_Sale where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "' AND Car_Vin='" & GetVin.Replace("'", "''") & "'"
            If cmd_excuteScalar() >= 1 Then
                msg_confirm("หมายเลขตัวถัง " & GetVin & " เลขทะเบียน " & GetReg & " หมายเลขนี้ ได้ถูกนำไปใช้เปิดบิลขายไปแล้ว คุณไม่สามารถ ลบได้ !", "แจ้งเตือน")
                Return
            End If

            ' Answering No leaves the row untouched.
            If confirm("คุณต้องการลบข้อมูล หมายเลข ตัวถัง   " & GetVin & " " & vbNewLine & vbNewLine & " ชื่อลูกค้า   " & GetName & "   ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                Return
            End If

            Sql = "delete from tb_Car where Car_Vin = '" & GetVin.Replace("'", "''") & "'"
            ' cmd_excuteNonquery is compared as an affected-row count, so 0 means no tb_Car row
            ' had that VIN.
            If cmd_excuteNonquery() = 0 Then

                msg_error("ไม่สามารถลบข้อมูลได้ !", "ผิดพลาด")
                Return
            End If

            PlaySoundEffect_Delete()
            msg_ok("ลบข้อมูลรถยนต์ สำเร็จ", "สำเร็จ")
            ' Rebuilding the list removes the deleted row and renumbers the running numbers in
            ' column 0.
            Search_Data()

        Catch ex As Exception
            msg_error("กรุณาเลือก หมายเลขตัวถังรถยนต์  ! =>" & ex.Message, "ผิดพลาด")
        End Try
        ' Reached after the success path and after a caught exception. The early Return statements
        ' exit before it, so on success the list is rebuilt twice.
        Search_Data()
    End Sub
    ''' <summary>
    ''' Rebuilds ListView1 from tb_Car using the two filter combos and the search box, then shows or
    ''' hides two columns according to the user's Chk_5 value.
    ''' </summary>
    Friend Sub Search_Data()
        ' สร้างรายการเงื่อนไข WHERE ที่จำเป็น เพื่อความสะอาดของ Query
        Dim whereConditions As New List(Of String)

        ' เงื่อนไขที่ 1: สถานะ
        If Txt_Status.Text <> "ทั้งหมด" Then
            ' ใช้ CleanTextinput() เพื่อป้องกัน Injection สำหรับการเปรียบเทียบ Exact Match
            whereConditions.Add("Car_Status = '" & CleanTextinput(Txt_Status.Text) & "'")
        End If

        ' เงื่อนไขที่ 2: ยี่ห้อ
        If Txt_Bran.Text <> "ทั้งหมด" Then
            whereConditions.Add("Car_Bran = '" & CleanTextinput(Txt_Bran.Text) & "'")
        End If

        ' เงื่อนไข Search 
        ' ใช้ CleanTextinput() เพื่อป้องกัน SQL Injection
        Dim searchCondition As String = String.Format("(Car_Vin LIKE '%{0}%' OR Car_EngNo LIKE '%{0}%' OR Car_RegNo LIKE '%{0}%' OR Cus_Name LIKE '%{0}%')", CleanTextinput(txt_Search.Text))
        Dim wherword As String = ""
        ' ประกอบร่าง WHERE CLause สุดท้าย
        If whereConditions.Count > 0 Then
            ' Combo conditions are joined with AND in front of the search group. For example,
            ' status A with brand left on the no-filter entry and search 12 gives WHERE Car_Status
            ' = 'A' AND (Car_Vin LIKE '%12%' OR Car_EngNo LIKE '%12%' OR Car_RegNo LIKE '%12%' OR
            ' Cus_Name LIKE '%12%'), assuming CleanTextinput leaves those texts unchanged.
            wherword = "WHERE " & String.Join(" AND ", whereConditions) & " AND " & searchCondition
        Else
            wherword = "WHERE " & searchCondition
        End If

        ' TOP(500) caps the list at 500 rows, sorted by brand, then registration, then customer
        ' name.
        Sql = "SELECT TOP(500) * FROM tb_Car " & wherword & " ORDER BY Car_Bran, Car_RegNo, Cus_Name ASC"
        Dim dta As DataTable = cmd_excuteTeDataTable()

        ' ล้างข้อมูลเก่าออกก่อนทำการค้นหาใหม่
        ListView1.Items.Clear()


        ' เพิ่มข้อมูลใหม่ลงใน ListView
        Dim totalprice As Double
        For i As Integer = 0 To dta.Rows.Count - 1

            ' Dim ary(17) declares 18 elements, indexes 0 to 17, one per list column. The Excel
            ' export and the row actions read the values back by these same positions.
            Dim ary(17) As String
            ' The list was cleared above, so the running numbers are 1, 2, 3 and so on in query
            ' order.
            ary(0) = ListView1.Items.Count + 1
            ary(1) = dta.Rows(i).Item("Car_Date")
            ary(2) = dta.Rows(i).Item("Car_Vin")
            ary(3) = dta.Rows(i).Item("Car_EngNo")
            ary(4) = dta.Rows(i).Item("Car_RegNo")
            ary(5) = dta.Rows(i).Item("Car_Bran")
            ary(6) = dta.Rows(i).Item("Car_Model")
            ary(7) = dta.Rows(i).Item("Car_Color")
            ary(8) = dta.Rows(i).Item("Car_Year")
            ary(9) = dta.Rows(i).Item("Cus_ID")
            ary(10) = dta.Rows(i).Item("Cus_Name")
            ary(11) = dta.Rows(i).Item("Car_Remark")
            ary(12) = dta.Rows(i).Item("Persen_Sen")
            ary(13) = dta.Rows(i).Item("Persen_Recive")

            ' Only Date_Car is formatted through Getdate_Normal; Car_Date and Car_Date_Status are
            ' converted to strings directly.
            ary(14) = Getdate_Normal(CDate(dta.Rows(i).Item("Date_Car")))
            ary(15) = dta.Rows(i).Item("Car_Status")
            ary(16) = dta.Rows(i).Item("Car_Date_Status")
            ' The price is shown with a thousands separator and two decimals, e.g. 25000 becomes
            ' 25,000.00.
            ary(17) = CDbl(dta.Rows(i).Item("Car_Price_Status")).ToString("#,##0.00")


            With ListView1
                .Items.Add(New ListViewItem(ary))
            End With
        Next

        'set color row
        For BackColor As Integer = 0 To ListView1.Items.Count - 2 Step 2

            ' The loop steps by 2 and stops at Count-2, so BackColor+1 always exists. With 5 rows,
            ' indexes 0 and 2 run, rows 0 to 3 are colored, and row 4 keeps the default color.
            ListView1.Items(BackColor).BackColor = Color.White
            ListView1.Items(BackColor + 1).BackColor = Color.LightYellow

        Next

        'เช็คสิทธิ์ ในการเรียกดู ราคาสินค้า
        Sql = "select Chk_5 from tb_User_Account where Username='" & Frm_main.StatusLabel_Username.Text.Replace("'", "''") & "'"
        ' Chk_5 for the logged-in user is read into totalprice. A value of 0 sets columns 12 and
        ' 13 (Persen_Sen and Persen_Recive) to 160 pixels; any other value sets them to width 0,
        ' which hides them.
        totalprice = cmd_excuteScalar()

        If totalprice = 0 Then

            For i As Integer = 0 To ListView1.Columns.Count - 1
                ListView1.Columns(12).Width = 160
                ListView1.Columns(13).Width = 160
            Next

        Else

            For i As Integer = 0 To ListView1.Columns.Count - 1
                ListView1.Columns(12).Width = 0
                ListView1.Columns(13).Width = 0
            Next

        End If

    End Sub
    ''' <summary>
    ''' Resets both filter combos to the no-filter entry and clears the search text, reloads the
    ''' list, then puts focus back in the search box.
    ''' </summary>
    Private Sub CheckButton2_Click(sender As Object, e As EventArgs) Handles CheckButton2.Click
        PlaySoundEffect_Click()
        Txt_Bran.Text = "ทั้งหมด"
        Txt_Status.Text = "ทั้งหมด"
        txt_Search.Text = ""
        Search_Data()

        txt_Search.Focus()
    End Sub
    ''' <summary>
    ''' Releases an Excel COM reference with Marshal.ReleaseComObject and ignores any failure; the
    ''' Finally forces a garbage collection in either case. The export calls it for the worksheet,
    ''' then the workbook, then the application, and passes it as a delegate to Quit_Excel on error.
    ''' </summary>
    Private Sub releaseObject(ByVal obj As Object)
        Try
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            System.GC.Collect()
        End Try
    End Sub
    ''' <summary>
    ''' Opens frm_Ad_New_Car to add a car: it loads the brand list into the DropDownList brand
    ''' combo, shows btn_Save, and blocks until the dialog closes.
    ''' </summary>
    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles Btn_adNew.Click
        PlaySoundEffect_Click()
        With frm_Ad_New_Car

            .Comb_Car_New_Brand.DropDownStyle = ComboBoxStyle.DropDownList
            .Comb_Car_New_Model.DropDownStyle = ComboBoxStyle.DropDownList
            .Comb_Car_New_Color.DropDownStyle = ComboBoxStyle.DropDownList

            Sql = "select Car_Bran from tb_Car_Bran"
            cmd_excuteComboBoxAndListBox(.Comb_Car_New_Brand)

            .btn_Save.Visible = True
            .ShowDialog()

        End With
    End Sub
    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        ' Enter runs the search, and setting Handled stops the key from also reaching the text
        ' box.
        If e.KeyChar = Chr(Keys.Enter) Then
            e.Handled = True
            Search_Data()
        End If
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_Data()
    End Sub
    ''' <summary>
    ''' Writes ListView1 as it is shown to a new workbook. Row 1 holds the column headers; list item
    ''' n goes to sheet row n+2, with sub-item k in column k+1, so the 18 values fill columns 1 to
    ''' 18. For example, the first item's VIN (sub-item 2) lands in cell (2,3).
    ''' </summary>
    Private Sub btn_Exprot_Excel_Click(sender As Object, e As EventArgs) Handles btn_Exprot_Excel.Click
        Dim xlApp As Excel.Application = Nothing
        Dim wb As Excel.Workbook = Nothing
        Dim ws As Excel.Worksheet = Nothing
        Try
            SaveFileDialog1.Title = "Save Excel File"

            SaveFileDialog1.Filter = "Excel files (*.xls)|*.xls|Excel Files (*.xlsx)|*.xlsx"
            ' Cancelling the dialog or leaving the file name empty returns before Excel is
            ' started, so there is nothing to release.
            If SaveFileDialog1.ShowDialog() <> DialogResult.OK OrElse SaveFileDialog1.FileName = "" Then
                Return
            End If
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

            xlApp = New Excel.Application

            ' Workbooks.Add makes the new workbook active, which is why ActiveWorkbook and
            ' ActiveSheet refer to it.
            xlApp.Workbooks.Add()
            wb = xlApp.ActiveWorkbook
            ws = wb.ActiveSheet
            Dim i As Integer, j As Integer
            i = 1
            j = 1
            For c As Integer = 0 To ListView1.Columns.Count - 1
                ws.Cells(1, j) = ListView1.Columns(c).Text.ToString
                j += 1
            Next

            For dr As Integer = 0 To ListView1.Items.Count - 1
                ' Items(dr).Text is sub-item 0, the running number.
                ws.Cells(dr + 2, 1) = ListView1.Items(dr).Text.ToString
                ws.Cells(dr + 2, 2) = ListView1.Items(dr).SubItems(1).Text
                ws.Cells(dr + 2, 3) = ListView1.Items(dr).SubItems(2).Text
                ws.Cells(dr + 2, 4) = ListView1.Items(dr).SubItems(3).Text
                ws.Cells(dr + 2, 5) = ListView1.Items(dr).SubItems(4).Text
                ws.Cells(dr + 2, 6) = ListView1.Items(dr).SubItems(5).Text
                ws.Cells(dr + 2, 7) = ListView1.Items(dr).SubItems(6).Text
                ws.Cells(dr + 2, 8) = ListView1.Items(dr).SubItems(7).Text
                ws.Cells(dr + 2, 9) = ListView1.Items(dr).SubItems(8).Text
                ws.Cells(dr + 2, 10) = ListView1.Items(dr).SubItems(9).Text
                ws.Cells(dr + 2, 11) = ListView1.Items(dr).SubItems(10).Text
                ws.Cells(dr + 2, 12) = ListView1.Items(dr).SubItems(11).Text
                ws.Cells(dr + 2, 13) = ListView1.Items(dr).SubItems(12).Text
                ws.Cells(dr + 2, 14) = ListView1.Items(dr).SubItems(13).Text
                ws.Cells(dr + 2, 15) = ListView1.Items(dr).SubItems(14).Text
                ws.Cells(dr + 2, 16) = ListView1.Items(dr).SubItems(15).Text
                ws.Cells(dr + 2, 17) = ListView1.Items(dr).SubItems(16).Text
                ws.Cells(dr + 2, 18) = ListView1.Items(dr).SubItems(17).Text
            Next

            ' The workbook is saved and Excel is closed and quit before the COM references are
            ' released, worksheet first and application last.
            wb.SaveAs(SaveFileDialog1.FileName)
            xlApp.Workbooks.Close()
            xlApp.Quit()


            releaseObject(ws)
            releaseObject(wb)
            releaseObject(xlApp)

            System.Windows.Forms.Cursor.Current = Cursors.Default
            msg_ok("ระบบได้ Export to Excel ส่งออกสำเร็จ", "สำเร็จ")

        Catch ex As Exception
            System.Windows.Forms.Cursor.Current = Cursors.Default
            ' Quit_Excel receives whatever objects were created before the failure; those never
            ' assigned are still Nothing.
            Quit_Excel(xlApp, wb, ws, AddressOf releaseObject)
            msg_error("ผิดพลาด ! " & ex.Message, "ผิดพลาด")
        End Try


    End Sub
    ''' <summary>
    ''' Shows the focused car's history through Report_Car_Hist_identify. Its inner joins keep only
    ''' sales that have a tb_Sale_Detail_PK row and a matching customer, one report row per such
    ''' detail row, ordered by SA_ID.
    ''' </summary>
    Private Sub Btn_Hist1_Click(sender As Object, e As EventArgs) Handles Btn_Hist1.Click
        Try
            Dim i As Integer

            Dim getVin As String
            i = ListView1.FocusedItem.Index
            getVin = ListView1.Items(i).SubItems(2).Text

            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor


            Dim doc As String

            ' In this nested join the final ON tb_Car.Car_Vin = tb_Sale.Car_Vin joins tb_Car to
            ' the result of the three joins written between it and tb_Car.
            doc = "SELECT tb_Sale.SA_Date, tb_Sale.FT_Date, tb_Sale.SA_ID, tb_Sale.Cus_ID, tb_Sale.Car_Vin, tb_Sale.Car_Mile, tb_Sale.Car_Date_RV, tb_Sale.User_Tech1, tb_Sale.User_Tech2, tb_Sale.User_Tech3, tb_Sale_Detail_PK.PK_ID, tb_Sale_Detail_PK.PK_Name, tb_Customer.Cus_Name_Last, tb_Car.Car_EngNo, tb_Car.Car_RegNo, tb_Car.Car_Bran, tb_Car.Car_Model, tb_Car.Car_Color, tb_Car.Car_Year, tb_Sale.SA_Remark, tb_Sale.User_Name, tb_Sale.PC_name FROM tb_Car INNER JOIN tb_Sale_Detail_PK INNER JOIN tb_Sale ON tb_Sale_Detail_PK.SA_ID = tb_Sale.SA_ID INNER JOIN tb_Customer ON tb_Sale.Cus_ID = tb_Customer.Cus_ID ON tb_Car.Car_Vin = tb_Sale.Car_Vin Where tb_Sale.Car_Vin='" & getVin.Replace("'", "''") & "' Order By tb_Sale.SA_ID ASC"
            Dim _Report As Report_Car_Hist_identify
            _Report = New Report_Car_Hist_identify()

            Dim dataSource As New Telerik.Reporting.SqlDataSource

            ' An empty Swicht_ConnectionString_Control setting selects Cn_Report and any other
            ' value selects Cn_Report2; the query is the same either way.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                dataSource.ConnectionString = Cn_Report
                dataSource.SelectCommand = doc
            Else
                dataSource.ConnectionString = Cn_Report2
                dataSource.SelectCommand = doc
            End If

            _Report.DataSource = dataSource

            With frm_Report_Car_Hist

                .ReportViewer_Car_Hist.ReportSource = _Report
                .ReportViewer_Car_Hist.RefreshReport()
                .ShowDialog()
            End With
        Catch ex As Exception
            ' Every exception, not only a missing selection, ends in this prompt, and the
            ' exception text is not shown.
            msg_confirm("กรุณาเลือกรายการรถยนต์ !", "แจ้งเตือน")
        End Try

        ' The cursor is reset after the report dialog closes or after the Catch.
        System.Windows.Forms.Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Follows the same flow as Btn_Hist1_Click but uses Report_Car_Hist and a query over
    ''' tb_Sale_Detail. This gives one report row per product line sold against the VIN, with
    ''' customer phone and sale status added.
    ''' </summary>
    Private Sub Btn_Hist2_Click(sender As Object, e As EventArgs) Handles Btn_Hist2.Click
        Try
            Dim i As Integer

            Dim getVin As String
            Dim GetCus As String

            i = ListView1.FocusedItem.Index
            getVin = ListView1.Items(i).SubItems(2).Text
            GetCus = ListView1.Items(i).SubItems(9).Text

            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

            Dim doc As String
            doc = "SELECT tb_Sale.SA_Date, tb_Sale.FT_Date, tb_Sale.SA_ID, tb_Sale.Cus_ID, tb_Sale.SA_Qty, tb_Sale.SA_Status, tb_Sale.PO_Date_RV, tb_Sale.User_Name, tb_Sale.PC_name, tb_Sale.SA_Remark, tb_Sale.Car_Vin, tb_Sale.Car_Mile, tb_Sale.Car_Date_RV, tb_Sale.User_Tech1, tb_Sale.User_Tech2, tb_Sale.User_Tech3, tb_Customer.Cus_Name_Last, tb_Customer.Cus_Phone, tb_Car.Car_EngNo, tb_Car.Car_RegNo, tb_Car.Car_Bran, tb_Car.Car_Model, tb_Car.Car_Color, tb_Car.Car_Year, tb_Sale_Detail.Prd_ID, tb_Sale_Detail.Prd_Name, tb_Sale_Detail.Prd_Unit, tb_Sale_Detail.Prd_Qty FROM tb_Sale INNER JOIN tb_Customer ON tb_Sale.Cus_ID = tb_Customer.Cus_ID INNER JOIN tb_Car ON tb_Sale.Car_Vin = tb_Car.Car_Vin INNER JOIN tb_Sale_Detail ON tb_Sale.SA_ID = tb_Sale_Detail.SA_ID Where tb_Sale.Car_Vin='" & getVin.Replace("'", "''") & "' Order By tb_Sale.SA_ID ASC"
            Dim _Report As Report_Car_Hist
            _Report = New Report_Car_Hist()

            Dim dataSource As New Telerik.Reporting.SqlDataSource

            ' The connection switch works as in Btn_Hist1_Click.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                dataSource.ConnectionString = Cn_Report
                dataSource.SelectCommand = doc
            Else
                dataSource.ConnectionString = Cn_Report2
                dataSource.SelectCommand = doc
            End If

            _Report.DataSource = dataSource

            With frm_Report_Car_Hist

                .ReportViewer_Car_Hist.ReportSource = _Report
                .ReportViewer_Car_Hist.RefreshReport()
                .ShowDialog()
            End With

        Catch ex As Exception
            msg_confirm("กรุณาเลือกรายการรถยนต์ !", "แจ้งเตือน")
        End Try

        System.Windows.Forms.Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Btn_adNew is re-enabled as this form closes.
    ''' </summary>
    Private Sub frm_Car_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Btn_adNew.Enabled = True
    End Sub
    ''' <summary>
    ''' Passes the focused row's VIN (sub-item 2) and registration (sub-item 4) to frm_Car_Vin_Edit
    ''' and shows it modally. With no focused item the error is caught, the cursor reset, and the
    ''' method returns early.
    ''' </summary>
    Private Sub Btn_Edit_Car_vin_Click(sender As Object, e As EventArgs) Handles Btn_Edit_Car_vin.Click
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        Try

            Dim i As Integer
            Dim GetVin As String
            Dim GetReg As String
            i = ListView1.FocusedItem.Index
            GetVin = ListView1.Items(i).SubItems(2).Text
            GetReg = ListView1.Items(i).SubItems(4).Text

            With frm_Car_Vin_Edit
                .txt_Vin_OLD.Text = GetVin
                .Txt_REG.Text = GetReg
                .txt_Vin_New.Focus()
                .txt_Vin_New.SelectAll()
                .ShowDialog()
            End With

        Catch ex As Exception
            System.Windows.Forms.Cursor.Current = Cursors.Default
            msg_error("กรุณาเลือก รายการสินค้า ! " & ex.Message, "ผิดพลาด")
            Return
        End Try
        System.Windows.Forms.Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Runs each time ContextMenuStrip1 opens. The VIN-edit item is hidden while frm_New_Sale is
    ''' visible; otherwise it is shown and enabled only when the VIN is not "-" and the user's Chk_5
    ''' equals 1. Exceptions such as no focused item are swallowed, leaving the item as the previous
    ''' opening set it.
    ''' </summary>
    Private Sub ContextMenuStrip2_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        Try
            Dim i As Integer
            Dim Car_Vin As String
            i = ListView1.FocusedItem.Index
            Car_Vin = ListView1.Items(i).SubItems(2).Text

            If frm_New_Sale.Visible = True Then

                Btn_Edit_Car_vin.Visible = False
            Else

                Btn_Edit_Car_vin.Visible = True

                If Car_Vin = "-" Then
                    Btn_Edit_Car_vin.Enabled = False

                Else

                    Sql = "select Chk_5 from tb_User_Account where Username='" & Frm_main.StatusLabel_Username.Text.Replace("'", "''") & "'"
                    Dim Chk_5 As Double = cmd_excuteScalar()

                    If Chk_5 = 1 Then
                        Btn_Edit_Car_vin.Enabled = True
                    Else
                        Btn_Edit_Car_vin.Enabled = False
                    End If
                End If

            End If

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Discarding every typed character means the filter changes only by picking an item, which
    ''' raises SelectedIndexChanged; Txt_Bran below works the same way.
    ''' </summary>
    Private Sub Txt_Status_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Status.KeyPress
        e.Handled = True
    End Sub
    Private Sub Txt_Bran_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Bran.KeyPress
        e.Handled = True
    End Sub
    ''' <summary>
    ''' Each new selection in either filter reruns the search immediately.
    ''' </summary>
    Private Sub Txt_Status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Txt_Status.SelectedIndexChanged
        Search_Data()
    End Sub
    Private Sub Txt_Bran_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Txt_Bran.SelectedIndexChanged
        Search_Data()
    End Sub
    ''' <summary>
    ''' Any mouse click in the list shows ContextMenuStrip1 and then moves it to the cursor.
    ''' MousePosition is in screen coordinates, which is what Location uses for this top-level menu.
    ''' </summary>
    Private Sub ListView1_MouseClick(sender As Object, e As MouseEventArgs) Handles ListView1.MouseClick
        ContextMenuStrip1.Show()
        ContextMenuStrip1.Location = New Point(MousePosition.X, MousePosition.Y)
    End Sub
End Class
