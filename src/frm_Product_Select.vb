''' <summary>
''' Lists products one page at a time from M_Stock_Read.ReadStockProjection. The user ticks rows,
''' sets a quantity and chooses one of two price buttons, and btn_OK then copies the ticked rows
''' into Frm_Bil_Sale_Ad or Frm_Bil_Tranfer_Ad, depending on this form's caption. Load reads three
''' permission flags from tb_User_Account and fills the group list, and only then sets
''' selectionReady, so Get_Data_To_GridView1 will not run before setup is done. Every search, group
''' change, reset and page button sets or moves currentPage and then calls Get_Data_To_GridView1,
''' which keeps totalRows and currentPage in step with the returned data and uses
''' loadingProductSelection to block a second load, and form closing, while one is running. btn_OK
''' validates all ticked rows before adding any, and a serial-numbered row hands off to
''' frm_Select_Serialnumber and ends the handler.
''' </summary>
Public Class frm_Product_Select
    ''' <summary>
    ''' Product type text of the row currently being copied to a bill; it is compared with the
    ''' serial-numbered type to choose the dialog path.
    ''' </summary>
    Private Prd_Type_Ad As String
    ''' <summary>
    ''' Cleared at the start of each OK click and set to the serial-numbered type when that dialog
    ''' path is taken; the fade alert at the end shows only while it is still empty.
    ''' </summary>
    Private OpenFade_in_Fade_Out As String
    ''' <summary>
    ''' Permission flag copied from the user's tb_User_Account row; "1" enables the add-product
    ''' button.
    ''' </summary>
    Private Chk_2 As String
    ''' <summary>
    ''' "1" shows unit cost and line total in the transfer bill's list; any other value collapses
    ''' those list columns to width 0 and fills them with 0.
    ''' </summary>
    Private Chk_15 As String
    ''' <summary>
    ''' "1" makes the sale price column editable; any other value makes it read-only.
    ''' </summary>
    Private Chk_16 As String
    ''' <summary>
    ''' Shop passed to ReadStockProjection. The opener sets it, and FormClosing clears it so a later
    ''' opening does not reuse it.
    ''' </summary>
    Public shop_id As String
    ''' <summary>
    ''' Grid column indexes shared by the click handlers, ResetSaleColumns and the loader. The rest
    ''' of the code assumes the fixed layout 0 row number, 1 group, 2 type, 3 balance, 4 ID, 5 name,
    ''' 6 quantity, 7 unit.
    ''' </summary>
    Private Const ColPrice1 As Integer = 8
    Private Const ColPrice2 As Integer = 9
    Private Const ColSalePrice As Integer = 10
    ''' <summary>
    ''' Column holding the tick. btn_OK also writes a line total into index 11 of the bill grid by
    ''' reusing this constant as a plain number.
    ''' </summary>
    Private Const ColSelected As Integer = 11
    ''' <summary>
    ''' Rows requested per page; also used to work out row numbers and the paging label.
    ''' </summary>
    Private Const PageSize As Integer = 100
    ''' <summary>
    ''' One-based page, overwritten with the page the reader reports after each load.
    ''' </summary>
    Private currentPage As Integer = 1
    ''' <summary>
    ''' Total matching rows reported in result table 0; it drives the Next button.
    ''' </summary>
    Private totalRows As Integer = 0
    ''' <summary>
    ''' True while a load is waiting on its background task; it blocks re-entry into the loader and
    ''' closing the form.
    ''' </summary>
    Private loadingProductSelection As Boolean
    ''' <summary>
    ''' Stays False until Load has built the group list and styled the grid, so group-change events
    ''' raised while the combo box is filled do not start a load.
    ''' </summary>
    Private selectionReady As Boolean

    Private Sub frm_Product_Select_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        Me.Icon = My.Resources.Home_icon
        Cursor.Current = Cursors.WaitCursor

        ' Filling the combo box can raise SelectedIndexChanged, but selectionReady is still False
        ' here, so that handler exits.
        Call Get_Combobox()

        ' Single quotes in the user name are doubled so the name stays inside the SQL literal. The
        ' code expects the query to return a row and reads only Rows(0).
        M_cd.Sql = "select * from tb_User_Account where Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "'"
        Dim d As DataTable = M_cd.cmd_excuteTeDataTable()
        Chk_2 = d.Rows(0)("Chk_2").ToString
        Chk_15 = d.Rows(0)("Chk_15").ToString()
        Chk_16 = d.Rows(0)("Chk_16").ToString()


        ' Only "1" enables adding products; any other value, including empty, disables the button.
        If Chk_2 = "1" Then
            Btn_Open_adnew_Prd.Enabled = True
        Else
            Btn_Open_adnew_Prd.Enabled = False
        End If

        With DataGridView1
            .Font = New Drawing.Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Drawing.Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.[True]
            .Columns(0).Width = 40

        End With

        ' Set only after the grid is styled, so the first load sees the final column setup. That
        ' first load runs only when the search box is empty.
        selectionReady = True
        If String.IsNullOrEmpty(txt_Search.Text) Then
            Call Get_Data_To_GridView1()
        End If

    End Sub

    Private Sub frm_Product_Select_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Closing is refused while a load is running, because the loader resumes on this form
        ' after its await and writes to the grid and buttons.
        If loadingProductSelection Then
            e.Cancel = True
            Return
        End If

        ' Restores the add button and clears shop_id on every close that goes ahead, so the next
        ' caller must set the shop again.
        Btn_Open_adnew_Prd.Enabled = True
        shop_id = ""
    End Sub

    ''' <summary>
    ''' Rebuilds the group list from the distinct P_GrName values in TB_Product, sorted ascending,
    ''' then appends one extra entry after them; Btn_Reset selects that entry.
    ''' </summary>
    Private Sub Get_Combobox()
        Txt_Prd_Group.Items.Clear()
        M_cd.Sql = "select Distinct P_GrName from TB_Product Order by P_GrName ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_Prd_Group)
        Txt_Prd_Group.Items.Add("ทั้งหมด")
    End Sub

    ''' <summary>
    ''' Prepares frm_Product_ad for a new product: default status text, cost 0.00, editable ID and
    ''' cost, a generated ID, reset combo boxes, and a blue save caption. It then shows that form
    ''' modally, so this call blocks until it closes.
    ''' </summary>
    Private Sub Btn_Open_Click(sender As Object, e As EventArgs) Handles Btn_Open_adnew_Prd.Click
        With frm_Product_ad
            .Txt_Prd_ON_OFF.Text = "เปิดใช้งาน"
            .Txt_Prd_Price_Cos.Text = "0.00"
            .Txt_Prd_Price_Cos.Enabled = True
            .Txt_Prd_ID.Enabled = True
            .genarate_ID_Auto()
            .Reset_Combobox()
            .btn_Save.Text = "บันทึกข้อมูล"
            .btn_Save.ForeColor = Color.Blue
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Clears the search text, selects the appended group entry and rebuilds the group list, then
    ''' loads from page 1 so the results start at the top.
    ''' </summary>
    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs) Handles Btn_Reset.Click
        Cursor.Current = Cursors.WaitCursor
        txt_Search.Text = ""
        Txt_Prd_Group.Text = "ทั้งหมด"
        Call Get_Combobox()
        currentPage = 1
        Call Get_Data_To_GridView1()
    End Sub

    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        ' Enter (character 13) runs the search from page 1. Marking the key handled stops it from
        ' reaching the text box.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            currentPage = 1
            Call Get_Data_To_GridView1()

        End If
    End Sub

    Private Sub Txt_Prd_Group_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Txt_Prd_Group.SelectedIndexChanged
        ' Ignored until Load sets selectionReady; after that, every group change reloads from page
        ' 1.
        If Not selectionReady Then Exit Sub
        Cursor.Current = Cursors.WaitCursor
        currentPage = 1
        Call Get_Data_To_GridView1()

    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Cursor.Current = Cursors.WaitCursor
        ' A new search always restarts at page 1, since the old page may lie past the end of the
        ' new result.
        currentPage = 1
        Call Get_Data_To_GridView1()

    End Sub

    ''' <summary>
    ''' Builds the paging label and button states from totalRows, currentPage and the count of rows
    ''' actually shown. Example: totalRows 250, page 3 and 50 rows shown give pageCount Ceiling(2.5)
    ''' = 3 and range 201-250. Prev is enabled, and Next is disabled because 300 is not below 250.
    ''' </summary>
    Private Sub UpdatePagingStatus(ByVal displayRows As Integer)
        ' Math.Max keeps the page count at 1 when totalRows is 0, so an empty result reads page
        ' 1/1 with range 0-0.
        Dim pageCount As Integer = Math.Max(1, CInt(Math.Ceiling(totalRows / CDbl(PageSize))))
        Dim startRow As Integer = 0
        Dim endRow As Integer = 0

        ' The range end uses displayed rows, which can be fewer than the rows returned when the
        ' sale caption filters some out.
        If totalRows > 0 AndAlso displayRows > 0 Then
            startRow = (currentPage - 1) * PageSize + 1
            endRow = startRow + displayRows - 1
        End If

        lbl_page_status.Text = "หน้า " & currentPage & "/" & pageCount & "  แสดง " & startRow & "-" & endRow & " จาก " & totalRows & " รายการ"
        btn_prev_page.Enabled = (currentPage > 1)
        btn_next_page.Enabled = (currentPage * PageSize) < totalRows
    End Sub

    Private Sub btn_prev_page_Click(sender As Object, e As EventArgs) Handles btn_prev_page.Click
        ' The guard repeats the button's enabled rule, so a click that arrives while the state is
        ' stale cannot move below page 1.
        If currentPage <= 1 Then Exit Sub
        currentPage -= 1
        Call Get_Data_To_GridView1()
    End Sub

    Private Sub btn_next_page_Click(sender As Object, e As EventArgs) Handles btn_next_page.Click
        ' Same rule as the Next button: with 200 total rows, page 2 stops here because 2 × 100 is
        ' not below 200.
        If (currentPage * PageSize) >= totalRows Then Exit Sub
        currentPage += 1
        Call Get_Data_To_GridView1()
    End Sub

    ''' <summary>
    ''' Restores the visibility and header text of the three price columns before each refill. The
    ''' loader's transfer and other branches hide or rename them, and without this step a later load
    ''' in sale mode would keep them hidden.
    ''' </summary>
    Private Sub ResetSaleColumns()
        With DataGridView1
            .Columns(ColPrice1).Visible = True
            .Columns(ColPrice2).Visible = True
            .Columns(ColSalePrice).Visible = True
            .Columns(ColPrice1).HeaderText = "ราคาช่องที่1"
            .Columns(ColPrice2).HeaderText = "ราคาช่องที่2"
            .Columns(ColSalePrice).HeaderText = "ราคาขาย"
        End With
    End Sub

    ''' <summary>
    ''' Turns a grid value into a number after trimming it and removing thousands separators, so
    ''' "1,250.00" gives 1250. Nothing and DBNull give 0, and text that does not parse also gives 0,
    ''' because TryParse leaves price at 0 when it fails.
    ''' </summary>
    Private Function ParsePrice(ByVal value As Object) As Double
        Dim price As Double = 0
        If value Is Nothing OrElse IsDBNull(value) Then Return 0

        Double.TryParse(value.ToString().Trim().Replace(",", ""), price)
        Return price
    End Function

    Private Sub DataGridView1_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick

        ' จับคลิกเลือกราคา แล้ว ไปดูว่าใช้ ช่องที่เท่าไหร่ และใส่ในช่อง Column10 และให้เช็คบ็อกเลือกให้เอง

        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub

        ' Only button cells react. The loader puts a button in a price column only when that price
        ' is allowed for the row, so a grey text cell there is ignored. The chosen price is copied
        ' into ColSalePrice and the row is ticked.
        With DataGridView1
            If e.ColumnIndex = ColPrice1 AndAlso TypeOf .Rows(e.RowIndex).Cells(ColPrice1) Is DataGridViewButtonCell Then
                Dim price As Double = ParsePrice(.Rows(e.RowIndex).Cells(ColPrice1).Value)

                ' Price 1 is shown in black and price 2 in MediumVioletRed, the same colors the
                ' loader uses when it prefills a single allowed price.
                .Rows(e.RowIndex).Cells(ColSalePrice).Value = price.ToString("#,##0.00")
                .Rows(e.RowIndex).Cells(ColSalePrice).Style.ForeColor = Color.Black
                .Rows(e.RowIndex).Cells(ColSelected).Value = True

            ElseIf e.ColumnIndex = ColPrice2 AndAlso TypeOf .Rows(e.RowIndex).Cells(ColPrice2) Is DataGridViewButtonCell Then
                Dim price As Double = ParsePrice(.Rows(e.RowIndex).Cells(ColPrice2).Value)

                .Rows(e.RowIndex).Cells(ColSalePrice).Value = price.ToString("#,##0.00")
                .Rows(e.RowIndex).Cells(ColSalePrice).Style.ForeColor = Color.MediumVioletRed
                .Rows(e.RowIndex).Cells(ColSelected).Value = True
            End If
        End With
    End Sub

    Private Sub DataGridView1_CellMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseDoubleClick
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub

        With DataGridView1
            ' Toggles the tick from any cell of the row. An empty tick cell compares equal to
            ' False here, so the first double-click on a fresh row ticks it.
            If .Rows(e.RowIndex).Cells(ColSelected).Value = False Then
                .Rows(e.RowIndex).Cells(ColSelected).Value = True
            Else
                .Rows(e.RowIndex).Cells(ColSelected).Value = False
            End If
        End With
    End Sub

    ''' <summary>
    ''' Works in three stages. It validates every ticked row, then copies the ticked rows to the
    ''' bill chosen by this form's caption, then shows a fade alert with the summed quantity.
    ''' Validation covers all ticked rows before any row is copied, so one bad row stops the whole
    ''' batch with nothing added.
    ''' </summary>
    Private Sub btn_OK_Click(sender As Object, e As EventArgs) Handles btn_OK.Click
        ' ถ้าตรวจสอบ  checkbox ถูกเลือกก่อนส่งไปยัง Frm_Bil_Sale_Ad

        ' เงื่อนไข
        Dim Chk As Integer = 0
        ' Running total of the ticked quantities, fractions included. It is used only in the
        ' alert text.
        Dim qty_add As Double = 0

        OpenFade_in_Fade_Out = ""
        ' Counts ticked rows only to catch the case where none is ticked.
        For Each row As DataGridViewRow In DataGridView1.Rows
            If row.Cells(ColSelected).Value = True Then
                Chk = Chk + 1
            End If
        Next

        If Chk = 0 Then
            M_cd.msg_confirm("กรุณา CheckBox เลือกรายการ !", "แจ้งเตือน")
        Else
            Cursor.Current = Cursors.WaitCursor
            For I = 0 To (DataGridView1.Rows.Count - 1)

                '1. ถ้าเจอ checkbox ให้ตรวจสอบว่าใส่จำนวนเลยหรือไม่
                If DataGridView1.Rows(I).Cells(ColSelected).Value = True Then
                    ' The quantity in column 6 must be numeric, since the user may have cleared or
                    ' overwritten the default 1.00.
                    If Not IsNumeric(DataGridView1.Rows(I).Cells(6).Value) Then
                        M_cd.msg_confirm("กรุณาระบุจำนวน !", "แจ้งเตือน")
                        Exit Sub
                    Else
                        qty_add += CDbl(DataGridView1.Rows(I).Cells(6).Value)

                        Dim Add_Qty As Double = DataGridView1.Rows(I).Cells(6).Value
                        Dim Add_Prd_Ty As String = DataGridView1.Rows(I).Cells(2).Value
                        Dim Add_Qty_Bal As Double = DataGridView1.Rows(I).Cells(3).Value

                        ' Zero quantity is refused for the type in this branch and the one in the
                        ' next; other types, such as serial-numbered rows, skip this check.
                        If Add_Prd_Ty = "สต็อกทั่วไป" Then
                            If Add_Qty = 0 Then
                                ' Moving CurrentCell to the name column points the user at the
                                ' offending row before the message shows.
                                DataGridView1.CurrentCell = DataGridView1.Rows(I).Cells(5)
                                M_cd.msg_confirm("รายการ " & DataGridView1.Rows(I).Cells(5).Value & " กรุณาใส่จำนวน !", "แจ้งเตือน")
                                Exit Sub
                            End If

                        ElseIf Add_Prd_Ty = "ไม่เก็บสต็อก" Then
                            If Add_Qty = 0 Then
                                DataGridView1.CurrentCell = DataGridView1.Rows(I).Cells(5)
                                M_cd.msg_confirm("รายการ " & DataGridView1.Rows(I).Cells(5).Value & " กรุณาใส่จำนวน ค่าบริการ !", "แจ้งเตือน")
                                Exit Sub
                            End If
                        End If

                        ' Quantity is checked against the balance in column 3 for every type
                        ' except the one exempted here. Example: a balance of 5.00 with quantity 6
                        ' stops with the shortage message, while quantity 5 passes.
                        If Not Add_Prd_Ty = "ไม่เก็บสต็อก" Then
                            If Add_Qty > Add_Qty_Bal Then
                                DataGridView1.CurrentCell = DataGridView1.Rows(I).Cells(5)
                                M_cd.msg_confirm("รายการ " & DataGridView1.Rows(I).Cells(5).Value & " จำนวนคงเหลือไม่เพียงพอ !", "แจ้งเตือน")
                                Exit Sub
                            End If
                        End If

                    End If
                End If

            Next

            ' Only this caption gets the sale price check and goes to Frm_Bil_Sale_Ad. The
            ' Frm_Bil_Tranfer_Ad caption goes to the branch below, and any other caption copies
            ' nothing.
            If Me.Text = "เปิดบิลขายสินค้า" Then

                '2. ตรวจสอบว่าใส่ราคาขายเลยหรือไม่
                For I = 0 To (DataGridView1.Rows.Count - 1)

                    If DataGridView1.Rows(I).Cells(ColSelected).Value = True Then
                        ' A row with both prices allowed is loaded with a blank sale price, so
                        ' this check forces the user to click a price button or type a price
                        ' first.
                        If Not IsNumeric(DataGridView1.Rows(I).Cells(ColSalePrice).Value) Then
                            M_cd.msg_confirm("กรุณาระบุราคา !", "แจ้งเตือน")
                            Exit Sub
                        End If
                    End If
                Next

                With Frm_Bil_Sale_Ad
                    For i = 0 To (DataGridView1.Rows.Count - 1)

                        '1. ถ้าเจอ checkbox ให้เพิ่มเข้าไปในบิล
                        If DataGridView1.Rows(i).Cells(ColSelected).Value = True Then

                            ' Reads ID, name, quantity, unit and the chosen sale price from the
                            ' fixed column positions.
                            Dim Add_ID As String = DataGridView1.Rows(i).Cells(4).Value
                            Dim Add_Name As String = DataGridView1.Rows(i).Cells(5).Value
                            Dim Add_Qty As Double = DataGridView1.Rows(i).Cells(6).Value
                            Dim Add_Unit As String = DataGridView1.Rows(i).Cells(7).Value
                            Dim Add_Price As Double = DataGridView1.Rows(i).Cells(10).Value
                            Prd_Type_Ad = DataGridView1.Rows(i).Cells(2).Value
                            If Prd_Type_Ad = "สต็อกซีเรียลนัมเบอร์" Then
                                OpenFade_in_Fade_Out = Prd_Type_Ad
                                With frm_Select_Serialnumber
                                    .Text = "เปิดบิลขายสินค้า"
                                    .Txt_Prd_ID.Text = Add_ID
                                    .Txt_Prd_Name.Text = Add_Name
                                    .Lbl_Unit.Text = Add_Unit

                                    ' The serial dialog receives the chosen sale price through
                                    ' Lbl_PriceS.
                                    .Lbl_PriceS.Text = Add_Price
                                    .Search_Serial()
                                    Dim result As DialogResult = .ShowDialog(Me)
                                    ' On OK this row is unticked and its quantity reset; on any
                                    ' other result it stays ticked. Closing this form here does
                                    ' not stop the handler, so the bill total below is still
                                    ' recalculated.
                                    If result = Windows.Forms.DialogResult.OK Then

                                        DataGridView1.Rows(i).Cells(ColSelected).Value = False
                                        DataGridView1.Rows(i).Cells(6).Value = "1.00"

                                        If CheckBox1_Colse.Checked = True Then
                                            Me.Close()
                                        End If

                                    End If
                                End With
                                ' A serial-numbered row opens its own dialog and then leaves the
                                ' whole handler. Non-serial rows above it were already added and
                                ' unticked. Rows below it stay ticked for the next click.
                                ' The bill total is recalculated first, and the fade alert is skipped.
                                .Calcultor_Total()
                                Exit Sub
                            Else

                                ' Looks for an existing bill line with the same product ID before
                                ' adding a new one.
                                Dim foundItem As Boolean = False
                                For Each row As DataGridViewRow In .DataGridView1.Rows
                                    ' Merging matches on product ID in bill column 2. The new
                                    ' total uses this row's price for the whole quantity and the
                                    ' bill's unit price is updated to match. For example, 2 @ 100.00
                                    ' plus 1 @ 120.00 gives qty 3.00 and total 360.00, with the
                                    ' unit price showing 120.00.
                                    If row.Cells(2).Value.ToString() = Add_ID Then
                                        Dim newQty As Double = Convert.ToDouble(row.Cells(4).Value) + Add_Qty
                                        Dim Allpriceim2 As Double = newQty * Add_Price
                                        row.Cells(4).Value = newQty.ToString("#,##0.00")
                                        row.Cells(6).Value = Add_Price.ToString("#,##0.00")
                                        row.Cells(7).Value = Allpriceim2.ToString("#,##0.00")
                                        ' Index 11 of the bill grid also receives the line total.
                                        row.Cells(ColSelected).Value = Allpriceim2.ToString("#,##0.00")

                                        foundItem = True
                                        Exit For
                                    End If
                                Next

                                If Not foundItem Then
                                    With .DataGridView1
                                        Dim Row_inx As Integer = .Rows.Count
                                        .Rows.Add()

                                        .Rows(Row_inx).Height = 25
                                        .Rows(Row_inx).Cells(1).Value = Row_inx + 1
                                        .Rows(Row_inx).Cells(2).Value = Add_ID.ToString
                                        .Rows(Row_inx).Cells(3).Value = Add_Name.ToString
                                        .Rows(Row_inx).Cells(4).Value = Add_Qty.ToString("#,##0.00")
                                        .Rows(Row_inx).Cells(5).Value = Add_Unit.ToString
                                        .Rows(Row_inx).Cells(6).Value = Add_Price.ToString("#,##0.00")

                                        ' Line total is quantity × price, e.g. 2.5 × 40.00 =
                                        ' 100.00. Bill cells 8 to 10 start at 0.00.
                                        Dim Allpriceim As Double = Add_Qty * Add_Price

                                        .Rows(Row_inx).Cells(7).Value = Allpriceim.ToString("#,##0.00")

                                        .Rows(Row_inx).Cells(8).Value = "0.00"
                                        .Rows(Row_inx).Cells(9).Value = "0.00"
                                        .Rows(Row_inx).Cells(ColSalePrice).Value = "0.00"
                                        .Rows(Row_inx).Cells(ColSelected).Value = Allpriceim.ToString("#,##0.00")

                                        ' Puts the bill's current cell on the quantity column (4)
                                        ' of its last line.
                                        .CurrentCell = frm_Bil_Sale_Ad.DataGridView1(4, frm_Bil_Sale_Ad.DataGridView1.RowCount - 1)

                                    End With
                                End If

                            End If


                        End If

                        ' Runs for every row, ticked or not. After the pass all rows are unticked
                        ' and all quantities are back to 1.00, including any edited quantity on an
                        ' unticked row.
                        DataGridView1.Rows(i).Cells(ColSelected).Value = False
                        DataGridView1.Rows(i).Cells(6).Value = "1.00"

                    Next

                    ' The bill total is recalculated once, after all rows are added.
                    .Calcultor_Total()

                End With

                ' Whether the form closes after adding is set by CheckBox1_Colse.
                If CheckBox1_Colse.Checked = True Then
                    Me.Close()
                End If

            ElseIf Me.Text = "เปิดบิลโอนสินค้า" Then

                With Frm_Bil_Tranfer_Ad

                    For i = 0 To (DataGridView1.Rows.Count - 1)

                        '1. ถ้าเจอ checkbox ให้เพิ่มเข้าไปในบิล
                        If DataGridView1.Rows(i).Cells(ColSelected).Value = True Then

                            Dim Add_ID As String = DataGridView1.Rows(i).Cells(4).Value
                            Dim Add_Name As String = DataGridView1.Rows(i).Cells(5).Value
                            Dim Add_Qty As Double = DataGridView1.Rows(i).Cells(6).Value
                            Dim Add_Unit As String = DataGridView1.Rows(i).Cells(7).Value
                            Prd_Type_Ad = DataGridView1.Rows(i).Cells(2).Value
                            ' In transfer mode ColSalePrice holds the P_PriceC cost that the
                            ' loader filled in, so the transfer bill receives cost. No numeric
                            ' check runs on it first.
                            Dim Add_Price As Double = DataGridView1.Rows(i).Cells(ColSalePrice).Value
                            If Prd_Type_Ad = "สต็อกซีเรียลนัมเบอร์" Then
                                OpenFade_in_Fade_Out = Prd_Type_Ad
                                With frm_Select_Serialnumber
                                    .Text = "เปิดบิลโอนสินค้า"
                                    .Txt_Prd_ID.Text = Add_ID
                                    .Txt_Prd_Name.Text = Add_Name
                                    .Lbl_Unit.Text = Add_Unit

                                    ' The cost reaches the serial dialog through Lbl_PriceC
                                    ' instead of Lbl_PriceS.
                                    .Lbl_PriceC.Text = Add_Price
                                    .Search_Serial()
                                    Dim result As DialogResult = .ShowDialog(Me)
                                    If result = Windows.Forms.DialogResult.OK Then

                                        DataGridView1.Rows(i).Cells(ColSelected).Value = False
                                        DataGridView1.Rows(i).Cells(6).Value = "1.00"

                                        If CheckBox1_Colse.Checked = True Then
                                            Me.Close()
                                        End If

                                    End If
                                End With

                                .Calcultor_Total()
                                Exit Sub
                            Else

                                ' Unlike the sale path, this path never looks for an existing line
                                ' with the same ID; each ticked row is appended as a new list
                                ' item.
                                Dim insertValue(7) As String
                                ' Line number is the list's current item count plus one.
                                insertValue(0) = CStr(.ListView1.Items.Count + 1)
                                insertValue(1) = Add_ID.ToString
                                insertValue(2) = Add_Name.ToString
                                insertValue(3) = Add_Qty.ToString("#,##0.00")
                                insertValue(4) = Add_Unit.ToString

                                ' With Chk_15 = "1", the cost and line total columns are widened
                                ' and filled, e.g. 3 × 12.50 gives 37.50. Otherwise they are
                                ' collapsed to width 0 and hold 0.
                                If Chk_15 = "1" Then
                                    .ListView1.Columns(5).Width = 100
                                    .ListView1.Columns(6).Width = 120
                                    insertValue(5) = Add_Price.ToString("#,##0.00")

                                    Dim Allpriceim As Double = Add_Qty * Add_Price

                                    insertValue(6) = Allpriceim.ToString("#,##0.00")
                                Else
                                    .ListView1.Columns(5).Width = 0
                                    .ListView1.Columns(6).Width = 0

                                    insertValue(5) = 0
                                    insertValue(6) = 0
                                End If

                                Dim lvi As New ListViewItem(insertValue)
                                .ListView1.Items.Add(lvi)

                            End If

                        End If

                        DataGridView1.Rows(i).Cells(ColSelected).Value = False
                        DataGridView1.Rows(i).Cells(6).Value = "1.00"

                    Next

                    ' The transfer total is recalculated once, after all rows are appended.
                    .Calcultor_Total()

                End With

                If CheckBox1_Colse.Checked = True Then
                    Me.Close()
                End If

            End If

            If OpenFade_in_Fade_Out = "" Then
                With frm_Alert_Fade_in_Fade_Out
                    ' Shows qty_add, the sum of all ticked quantities. For example, 2 and 1.5 show
                    ' as 3.5, because the Double is joined to the text unformatted.
                    .Lbl_Alert.Text = "สินค้า ( " & qty_add & " ) จำนวน"
                    .Show()
                End With
            End If
        End If

    End Sub

    ''' <summary>
    ''' Loads one page of products on a background task and rebuilds the grid from it. It is Friend,
    ''' so other forms can ask for a reload. A call made while a load is running, or before Load has
    ''' finished, returns at once and is dropped, not queued.
    ''' </summary>
    Friend Async Sub Get_Data_To_GridView1()
        If loadingProductSelection OrElse Not selectionReady Then Exit Sub

        loadingProductSelection = True
        ' Control values are copied on the UI thread before Task.Run; the worker reads only these
        ' locals, never the controls.
        Dim searchText As String = txt_Search.Text.Trim()
        Dim selectedGroup As String = Txt_Prd_Group.Text
        Dim currentShopId As String = shop_id
        Dim isSaleMode As Boolean = (Me.Text = "เปิดบิลขายสินค้า")
        Dim actor As String = M_Shop_Cycle.SessionCycleActor
        Dim stockConnectionText As String = M_Stock_Read.StockConnectionText()
        Dim page As Integer = currentPage

        ' Disabling the inputs keeps search, group and paging from changing while the load runs.
        Btn_Search.Enabled = False
        Txt_Prd_Group.Enabled = False
        btn_OK.Enabled = False
        Btn_Reset.Enabled = False
        txt_Search.Enabled = False
        btn_prev_page.Enabled = False
        btn_next_page.Enabled = False
        lbl_page_status.Text = "กำลังโหลดสินค้าและคำนวณสต็อก..."

        Try
            ' Only the current page of PageSize rows is requested. The Await resumes on the UI
            ' thread, so the code after it can update controls directly.
            Dim result As DataSet = Await Task.Run(Function()
                                                       Return M_Stock_Read.ReadStockProjection(stockConnectionText, actor, currentShopId, selectedGroup, searchText, "", False, 0, isSaleMode, page, PageSize, "<products />", True)
                                                   End Function)

            ' If the form was disposed during the wait, nothing is written to it; Finally still
            ' clears the loading flag.
            If IsDisposed Then Exit Sub

            ' Table 0 carries the paging totals and table 2 the product rows. currentPage is taken
            ' from the result, so the page actually returned becomes the current one.
            totalRows = CInt(result.Tables(0).Rows(0)("TotalRows"))
            currentPage = CInt(result.Tables(0).Rows(0)("CurrentPage"))

            Dim newTable As DataTable = result.Tables(2)
            With DataGridView1
                ' The grid is cleared and the price columns reset before each refill.
                .Rows.Clear()
                Call ResetSaleColumns()
                Dim RowIndex As Integer = 0

                For I = 0 To newTable.Rows.Count - 1
                    Dim canSaleProduct As Boolean = Convert.ToBoolean(newTable.Rows(I)("Allow_PriceS"))
                    Dim canSaleService As Boolean = Convert.ToBoolean(newTable.Rows(I)("Allow_PriceS2"))

                    ' Under the sale caption, a product with neither price allowed is skipped, and
                    ' RowIndex counts only the rows shown.
                    If Me.Text = "เปิดบิลขายสินค้า" AndAlso Not canSaleProduct AndAlso Not canSaleService Then Continue For

                    .Rows.Add()
                    .Rows(RowIndex).Height = 28
                    ' Row numbers continue across pages: the third row shown on page 2 is (2 - 1)
                    ' × 100 + 2 + 1 = 103.
                    .Rows(RowIndex).Cells(0).Value = (currentPage - 1) * PageSize + RowIndex + 1
                    .Rows(RowIndex).Cells(1).Value = newTable.Rows(I)("P_GrName").ToString
                    .Rows(RowIndex).Cells(2).Value = newTable.Rows(I)("P_Type").ToString
                    ' The balance is stored formatted, and btn_OK compares the entered quantity
                    ' against it.
                    .Rows(RowIndex).Cells(3).Value = CDbl(newTable.Rows(I)("T_Qty_Balacn_Next")).ToString("#,##0.00")
                    .Rows(RowIndex).Cells(4).Value = newTable.Rows(I)("P_ID").ToString
                    .Rows(RowIndex).Cells(5).Value = newTable.Rows(I)("P_Name").ToString
                    ' Every row starts with quantity 1.00 and no tick.
                    .Rows(RowIndex).Cells(6).Value = "1.00"
                    .Rows(RowIndex).Cells(6).Style.ForeColor = Color.Blue
                    .Rows(RowIndex).Cells(7).Value = newTable.Rows(I)("P_Unit").ToString

                    If Me.Text = "เปิดบิลขายสินค้า" Then
                        Dim priceS As Double = CDbl(newTable.Rows(I)("P_PriceS"))
                        Dim priceS2 As Double = CDbl(newTable.Rows(I)("P_PriceS2"))
                        Dim canSaleProductFlag As Boolean = canSaleProduct
                        Dim canSaleServiceFlag As Boolean = canSaleService

                        ' An allowed price becomes a clickable button cell; a disallowed one
                        ' becomes a grey text cell, which CellMouseClick ignores.
                        If canSaleProductFlag Then
                            Dim btnPrice As New DataGridViewButtonCell
                            btnPrice.Value = priceS.ToString("#,##0.00")
                            btnPrice.FlatStyle = FlatStyle.Flat
                            ' After the new cell is swapped in, if the row now holds more cells
                            ' than the grid has columns, the cell after it is removed. This keeps
                            ' ColPrice2, ColSalePrice and ColSelected at their indexes.
                            .Rows(RowIndex).Cells(ColPrice1) = btnPrice : If .Rows(RowIndex).Cells.Count > .Rows(RowIndex).DataGridView.ColumnCount Then .Rows(RowIndex).Cells.RemoveAt(ColPrice1 + 1)
                            .Rows(RowIndex).Cells(ColPrice1).Style.BackColor = Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(255, Byte), Integer))
                            .Rows(RowIndex).Cells(ColPrice1).Style.SelectionBackColor = Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(255, Byte), Integer))
                            .Rows(RowIndex).Cells(ColPrice1).Style.ForeColor = Color.Navy
                            .Rows(RowIndex).Cells(ColPrice1).Style.SelectionForeColor = Color.Navy
                            .Rows(RowIndex).Cells(ColPrice1).Style.Font = New Drawing.Font("Tahoma", 9, FontStyle.Bold)
                        Else
                            Dim cellPrice As New DataGridViewTextBoxCell
                            cellPrice.Value = priceS.ToString("#,##0.00")
                            .Rows(RowIndex).Cells(ColPrice1) = cellPrice : If .Rows(RowIndex).Cells.Count > .Rows(RowIndex).DataGridView.ColumnCount Then .Rows(RowIndex).Cells.RemoveAt(ColPrice1 + 1)
                            .Rows(RowIndex).Cells(ColPrice1).Style.BackColor = Color.Gainsboro
                            .Rows(RowIndex).Cells(ColPrice1).Style.ForeColor = Color.DarkGray
                        End If

                        If canSaleServiceFlag Then
                            Dim btnPrice As New DataGridViewButtonCell
                            btnPrice.Value = priceS2.ToString("#,##0.00")
                            btnPrice.FlatStyle = FlatStyle.Flat
                            .Rows(RowIndex).Cells(ColPrice2) = btnPrice : If .Rows(RowIndex).Cells.Count > .Rows(RowIndex).DataGridView.ColumnCount Then .Rows(RowIndex).Cells.RemoveAt(ColPrice2 + 1)
                            .Rows(RowIndex).Cells(ColPrice2).Style.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(242, Byte), Integer))
                            .Rows(RowIndex).Cells(ColPrice2).Style.SelectionBackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(225, Byte), Integer))
                            .Rows(RowIndex).Cells(ColPrice2).Style.ForeColor = Color.MediumVioletRed
                            .Rows(RowIndex).Cells(ColPrice2).Style.SelectionForeColor = Color.MediumVioletRed
                            .Rows(RowIndex).Cells(ColPrice2).Style.Font = New Drawing.Font("Tahoma", 9, FontStyle.Bold)
                        Else
                            Dim cellPrice As New DataGridViewTextBoxCell
                            cellPrice.Value = priceS2.ToString("#,##0.00")
                            .Rows(RowIndex).Cells(ColPrice2) = cellPrice : If .Rows(RowIndex).Cells.Count > .Rows(RowIndex).DataGridView.ColumnCount Then .Rows(RowIndex).Cells.RemoveAt(ColPrice2 + 1)
                            .Rows(RowIndex).Cells(ColPrice2).Style.BackColor = Color.Gainsboro
                            .Rows(RowIndex).Cells(ColPrice2).Style.ForeColor = Color.DarkGray
                        End If

                        .Rows(RowIndex).Cells(ColSalePrice).Value = ""
                        .Rows(RowIndex).Cells(ColSalePrice).Style.ForeColor = Color.Black

                        ' With exactly one allowed price, the sale price is prefilled from it in
                        ' that price's color. With both allowed, it stays blank until the user
                        ' picks one.
                        If canSaleProductFlag AndAlso Not canSaleServiceFlag Then
                            .Rows(RowIndex).Cells(ColSalePrice).Value = priceS.ToString("#,##0.00")
                            .Rows(RowIndex).Cells(ColSalePrice).Style.ForeColor = Color.Black
                        ElseIf Not canSaleProductFlag AndAlso canSaleServiceFlag Then
                            .Rows(RowIndex).Cells(ColSalePrice).Value = priceS2.ToString("#,##0.00")
                            .Rows(RowIndex).Cells(ColSalePrice).Style.ForeColor = Color.MediumVioletRed
                        End If

                    ElseIf Me.Text = "เปิดบิลโอนสินค้า" Then
                        ' Hide price columns
                        .Columns(ColPrice1).Visible = False
                        ' Column visibility and header are set again on every row in this mode,
                        ' and ResetSaleColumns undoes them before the next load. ColSalePrice
                        ' carries the unit cost P_PriceC here, which btn_OK sends to the transfer
                        ' bill.
                        .Columns(ColPrice2).Visible = False
                        .Columns(ColSalePrice).HeaderText = "ต้นทุน/หน่วย"
                        .Rows(RowIndex).Cells(ColSalePrice).Value = CDbl(newTable.Rows(I)("P_PriceC")).ToString("#,##0.00")
                        .Rows(RowIndex).Cells(ColSalePrice).Style.ForeColor = Color.Black

                    Else
                        ' Any other caption hides all three price columns.
                        .Columns(ColPrice1).Visible = False
                        .Columns(ColPrice2).Visible = False
                        .Columns(ColSalePrice).Visible = False
                    End If

                    ' Applies to the whole column and is set again on each row.
                    If Chk_16 = "1" Then
                        .Columns(ColSalePrice).ReadOnly = False
                    Else
                        .Columns(ColSalePrice).ReadOnly = True
                    End If

                    RowIndex += 1
                Next
                ' Passes the count of rows actually shown, not the count in the returned table.
                UpdatePagingStatus(RowIndex)
            End With
        Catch ex As Exception
            ' Any failure in the read or the refill ends here. Rows added before the error stay in
            ' the grid.
            lbl_page_status.Text = "โหลดสินค้าไม่สำเร็จ กรุณาค้นหาใหม่"
            M_cd.msg_confirm("เรียกข้อมูลสินค้าไม่สำเร็จ กรุณาตรวจสอบการเชื่อมต่อฐานข้อมูล", "แจ้งเตือน")
        Finally
            ' Cleared whether the load succeeded, failed or the form was disposed, so the next
            ' call is not locked out.
            loadingProductSelection = False
            If Not IsDisposed Then
                Btn_Search.Enabled = True
                Txt_Prd_Group.Enabled = True
                btn_OK.Enabled = True
                Btn_Reset.Enabled = True
                txt_Search.Enabled = True
                ' The paging buttons follow the same rules as UpdatePagingStatus. If this load
                ' failed, they use the totals from the last successful load.
                btn_prev_page.Enabled = (currentPage > 1)
                btn_next_page.Enabled = (currentPage * PageSize) < totalRows
                Cursor.Current = Cursors.Default
            End If
        End Try
    End Sub


End Class
