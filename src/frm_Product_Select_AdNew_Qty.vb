''' <summary>
''' Product picker that lists stocked, active products with the current balance for the shop in
''' Lbl_Shop_Name, 200 rows per page, and lets the user tick rows and enter quantity and price.
''' Filters and page buttons all reset or move currentPage and then call Get_Data_To_GridView1. That
''' method runs a count query and then a paged query over the same filtered SELECT, and
''' UpdatePagingStatus turns totalRows and currentPage into the status label and button states. On
''' OK, ticked rows are validated and then pushed into frm_Bil_Recive_Ad's ListView. Serial-number
''' products are routed instead through a modal frm_Create_Serialnumber dialog.
''' </summary>
Public Class frm_Product_Select_AdNew_Qty

    ''' <summary>
    ''' Stock type of the row most recently read in btn_OK_Click; after the transfer loop it holds
    ''' the type of the last ticked row and decides whether the fade alert is shown.
    ''' </summary>
    Dim Prd_Type_Ad As String

    Private Const PageSize As Integer = 200  ' กำหนดขนาดหน้าเพจ
    ''' <summary>
    ''' currentPage is 1-based and shared by the loader, the status label and the prev/next
    ''' handlers; totalRows is refreshed by each count query.
    ''' </summary>
    Private currentPage As Integer = 1       ' หน้าปัจจุบัน
    Private totalRows As Integer = 0         ' จำนวนข้อมูลทั้งหมด

    Private Sub frm_Product_Select_AdNew_Qty_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Icon = My.Resources.Home_icon
        Cursor.Current = Cursors.WaitCursor

        SetupGrid()  ' เพิ่มการตั้งค่า Grid

        Call Get_Combobox()

        If String.IsNullOrEmpty(txt_Search.Text) Then
            Call Get_Data_To_GridView1()
        End If

        ' Single quotes in the username are doubled before it is embedded in the SQL literal.
        M_cd.Sql = "select * from tb_User_Account where Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "'"
        Dim DtPermission As DataTable = M_cd.cmd_excuteTeDataTable()
        ' Only a Chk_1 value of "1" for the logged-in user enables the button that opens the
        ' new-product form.
        If DtPermission.Rows(0).Item("Chk_1") = "1" Then
            Btn_Open_adnew_Prd.Enabled = True
        Else
            Btn_Open_adnew_Prd.Enabled = False
        End If
    End Sub

    ' 🔧 ตั้งค่าการแสดงผลของ DataGridView
    Private Sub SetupGrid()
        ' Column indexes 0 to 10 assume the designer already created eleven columns in this order;
        ' the loader and btn_OK_Click read cells by the same indexes.
        With DataGridView1
            .AllowUserToResizeColumns = True
            .AllowUserToResizeRows = False
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False

            .Font = New Font("Tahoma", 11, FontStyle.Regular)

            ' จัดตำแหน่งหัวตารางและเซลล์ของแต่ละคอลัมน์
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(9).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(10).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            '------------------------------------------------------------------------------------
            .Columns(0).Width = 55
            .Columns(1).Width = 55
            .Columns(2).Width = 80
            .Columns(3).Width = 120
            .Columns(4).Width = 140
            .Columns(5).Width = 400
            .Columns(6).Width = 120
            .Columns(7).Width = 100
            .Columns(8).Width = 140
            .Columns(9).Width = 150
            .Columns(10).Width = 120

            '------------------------------------------------------------------------------------
            ' อนุญาตให้ผู้ใช้กรอกเฉพาะ คอลัมน์ 0 (เลือก), 6 (จำนวน) และ 8 (ราคา)
            .Columns(0).ReadOnly = False
            ' Only the tick box, quantity and price stay editable; all other cells are
            ' display-only.
            .Columns(1).ReadOnly = True
            .Columns(2).ReadOnly = True
            .Columns(3).ReadOnly = True
            .Columns(4).ReadOnly = True
            .Columns(5).ReadOnly = True
            .Columns(6).ReadOnly = False
            .Columns(7).ReadOnly = True
            .Columns(8).ReadOnly = False
            .Columns(9).ReadOnly = True
            .Columns(10).ReadOnly = True
        End With
    End Sub


    Private Sub Get_Combobox()
        Txt_Prd_Group.Items.Clear()
        ' The combo is filled with every distinct group name, and the catch-all entry is appended
        ' last so it sits below the real groups.
        M_cd.Sql = "select Distinct P_GrName from TB_Product Order by P_GrName ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_Prd_Group)
        Txt_Prd_Group.Items.Add("ทั้งหมด")
    End Sub


    Private Sub Btn_Open_Click(sender As Object, e As EventArgs) Handles Btn_Open_adnew_Prd.Click
        ' Prepares the shared frm_Product_ad instance for a new record (status, zero cost,
        ' editable ID, generated ID, cleared combos) before showing it modally.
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


    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            ' Marking the key handled stops the Enter character from reaching the text box; a new
            ' search always restarts at page 1.
            e.Handled = True
            currentPage = 1
            Call Get_Data_To_GridView1()
        End If
    End Sub


    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs) Handles Btn_Reset.Click
        ' Selecting the catch-all group and clearing the keyword makes the next load unfiltered
        ' apart from the fixed type and on/off conditions.
        Txt_Prd_Group.Text = "ทั้งหมด"
        txt_Search.Text = ""
        Get_Combobox()
        currentPage = 1
        Call Get_Data_To_GridView1()
    End Sub


    Private Sub Txt_Prd_Group_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Txt_Prd_Group.SelectedIndexChanged
        currentPage = 1
        Call Get_Data_To_GridView1()
    End Sub


    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        currentPage = 1
        Call Get_Data_To_GridView1()
    End Sub

    Friend Sub Get_Data_To_GridView1()
        Cursor.Current = Cursors.WaitCursor

        With DataGridView1
            ' These conditions always apply: one stock type is excluded and only products with the
            ' enabled status are listed.
            Dim baseWhere As String = "P.P_Type<>'ไม่เก็บสต็อก' AND P.P_ON_OFF='เปิดใช้งาน'"

            ' The keyword goes through M_gn.CleanTextinput and is matched as a substring of either
            ' the product ID or the name, so an empty keyword matches every row.
            Dim safeKeyword As String = M_gn.CleanTextinput(txt_Search.Text)
            Dim searchWhere As String = String.Format("(P.P_ID LIKE '%{0}%' OR P.P_Name LIKE '%{0}%')", safeKeyword)

            ' The group filter is skipped for an empty selection or the catch-all entry; otherwise
            ' its quotes are doubled before embedding.
            If Txt_Prd_Group.Text <> "" AndAlso Txt_Prd_Group.Text <> "ทั้งหมด" Then
                baseWhere &= String.Format(" AND P.P_GrName='{0}'", Txt_Prd_Group.Text.Replace("'", "''"))
            End If

            Dim safeShopName As String = Lbl_Shop_Name.Text.Replace("'", "''")

            ' Both LEFT JOINs keep every product. A missing shop or missing balance row yields
            ' NULL, which ISNULL turns into a balance of 0.
            Dim baseSql As String =
        "SELECT P.P_ID, P.P_Name, P.P_Unit, P.P_PriceC, P.P_PriceS, P.P_GrName, P.P_Type, " &
        "ISNULL(SBC.T_Qty_Balacn, 0) AS T_Qty_Balacn " &
        "FROM TB_Product P " &
        "LEFT JOIN tb_Shop SH ON SH.Shop_Name='" & safeShopName & "' " &
        "LEFT JOIN TB_Stock_Balance_Current SBC ON SH.Shop_ID=SBC.Shop_ID AND P.P_ID=SBC.P_ID " &
        "WHERE " & baseWhere & " AND " & searchWhere

            ' Counting over the same SELECT wrapped as a subquery keeps totalRows consistent with
            ' the rows the paged query can return.
            M_cd.Sql = "SELECT COUNT(*) AS TotalRows FROM (" & baseSql & ") AS src"
            Dim countTable As DataTable = M_cd.cmd_excuteTeDataTable()

            If countTable.Rows.Count > 0 Then
                totalRows = Val(countTable.Rows(0)("TotalRows"))
            Else
                totalRows = 0
            End If

            ' For example, 450 rows gives Ceiling(2.25) = 3 pages, and 0 rows still gives 1 page,
            ' so the page clamp below never drops under 1.
            Dim totalPages As Integer = Math.Max(1, CInt(Math.Ceiling(totalRows / PageSize)))

            ' A narrower filter can shrink the result set below the current page, so the page is
            ' pulled back into range before the offset is computed.
            If currentPage > totalPages Then currentPage = totalPages
            If currentPage < 1 Then currentPage = 1

            Dim skip As Integer = (currentPage - 1) * PageSize
            ' OFFSET/FETCH needs the ORDER BY. On page 3 with 450 rows, skip is 400 and rows 401
            ' to 450 are fetched.
            M_cd.Sql = baseSql & " ORDER BY P.P_Name ASC OFFSET " & skip & " ROWS FETCH NEXT " & PageSize & " ROWS ONLY"

            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()

            ' The grid is unbound and rebuilt row by row, so any ticks and quantities typed on the
            ' previous page are discarded.
            .Rows.Clear()
            ' The sequence number in column 1 continues across pages: row i on page 2 shows 200 +
            ' i + 1.
            For i As Integer = 0 To dt.Rows.Count - 1
                .Rows.Add()
                .Rows(i).Height = 26

                ' เลือก
                .Rows(i).Cells(0).Value = False
                ' ลำดับ
                .Rows(i).Cells(1).Value = ((currentPage - 1) * PageSize) + i + 1
                ' กลุ่มสินค้า
                .Rows(i).Cells(3).Value = dt.Rows(i)("P_GrName").ToString()
                ' รหัสสินค้า
                .Rows(i).Cells(4).Value = dt.Rows(i)("P_ID").ToString()
                ' ชื่อสินค้า
                .Rows(i).Cells(5).Value = dt.Rows(i)("P_Name").ToString()
                ' จำนวน (default)
                .Rows(i).Cells(6).Value = 0

                ' หน่วยนับ
                .Rows(i).Cells(7).Value = dt.Rows(i)("P_Unit").ToString()
                ' ราคา
                If Me.Text = "เปิดบิลรับเข้าสินค้า" Then
                    ' The price column shows cost price P_PriceC only when the form caption equals
                    ' this literal, and sale price P_PriceS otherwise. CDbl throws if the price
                    ' column is NULL.
                    .Rows(i).Cells(8).Value = CDbl(dt.Rows(i)("P_PriceC")).ToString("#,##0.00")
                Else
                    .Rows(i).Cells(8).Value = CDbl(dt.Rows(i)("P_PriceS")).ToString("#,##0.00")
                End If

                ' ประเภท
                .Rows(i).Cells(9).Value = dt.Rows(i)("P_Type").ToString()
                ' Rows of this stock type get a gray type label; btn_OK_Click also requires a
                ' non-zero quantity for them.
                If dt.Rows(i)("P_Type").ToString() = "สต็อกทั่วไป" Then
                    .Rows(i).Cells(9).Style.ForeColor = Color.Gray
                End If
                ' จำนวนคงเหลือ
                .Rows(i).Cells(10).Value = CDbl(dt.Rows(i)("T_Qty_Balacn")).ToString("#,##0")
                ' Positive balances are blue; zero or negative balances are gray.
                .Rows(i).Cells(10).Style.ForeColor =
              If(CDbl(dt.Rows(i)("T_Qty_Balacn")) > 0, Color.Blue, Color.Gray)
                ' จำนวน(เลือก)
                .Rows(i).Cells(6).Style.ForeColor = Color.Red
                ' ราคา(เลือก)
                .Rows(i).Cells(8).Style.ForeColor = Color.Red
            Next

            UpdatePagingStatus(dt.Rows.Count)
        End With

        Cursor.Current = Cursors.Default
    End Sub

    Private Sub UpdatePagingStatus(displayRows As Integer)
        ' Row range example: page 3 of 450 showing 50 rows gives 401-450. With no rows, both
        ' bounds stay 0.
        Dim totalPages As Integer = Math.Max(1, CInt(Math.Ceiling(totalRows / PageSize)))
        Dim startRow As Integer = 0
        Dim endRow As Integer = 0

        If totalRows > 0 AndAlso displayRows > 0 Then
            startRow = (currentPage - 1) * PageSize + 1
            endRow = startRow + displayRows - 1
        End If

        lbl_page_status.Text = "หน้า " & currentPage & "/" & totalPages & "  แสดง " & startRow & "-" & endRow & " จาก " & totalRows & " รายการ"
        btn_prev_page.Enabled = currentPage > 1
        ' Next is enabled only while rows remain past this page; 3 * 200 = 600 is not below 450,
        ' so page 3 disables it.
        btn_next_page.Enabled = (currentPage * PageSize) < totalRows
    End Sub

    Private Sub btn_prev_page_Click(sender As Object, e As EventArgs) Handles btn_prev_page.Click
        ' These guards repeat the button-state checks, so the handlers are harmless even if called
        ' while the button is disabled.
        If currentPage <= 1 Then Return
        currentPage -= 1
        Call Get_Data_To_GridView1()
    End Sub

    Private Sub btn_next_page_Click(sender As Object, e As EventArgs) Handles btn_next_page.Click
        If (currentPage * PageSize) >= totalRows Then Return
        currentPage += 1
        Call Get_Data_To_GridView1()
    End Sub

    Private Sub btn_OK_Click(sender As Object, e As EventArgs) Handles btn_OK.Click

        '  ตรวจสอบการติ๊กเลือก checkbox ในตาราง
        Dim chk As Integer = 0
        Dim Row As Double = 0
        '
        For Each R As DataGridViewRow In DataGridView1.Rows
            ' Tick boxes on the visible page are counted; with none ticked, a warning is shown and
            ' nothing is transferred.
            If R.Cells(0).Value = True Then chk += 1
        Next
        '
        If chk = 0 Then
            M_cd.msg_confirm("กรุณา CheckBox เลือกรายการ !", "แจ้งเตือน")
            Exit Sub
        End If


        Cursor.Current = Cursors.WaitCursor

        '  ตรวจสอบจำนวนสินค้าที่ต้องการเพิ่ม และตรวจสอบจำนวนว่าเป็นตัวเลขหรือไม่
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(i).Cells(0).Value = True Then
                Try
                    ' CDbl throws on non-numeric quantity text, and the Catch aborts the whole OK
                    ' action. Row sums the quantities of all ticked rows for the alert text.
                    Row = Row + CDbl(DataGridView1.Rows(i).Cells(6).Value)
                    Dim xQty As Double = DataGridView1.Rows(i).Cells(6).Value
                    ' ประเภทของ stock
                    Prd_Type_Ad = DataGridView1.Rows(i).Cells(9).Value
                    ' A zero quantity is rejected only for this stock type; the grid focuses the
                    ' offending row's name cell before the warning.
                    If Prd_Type_Ad = "สต็อกทั่วไป" Then
                        If xQty = 0 Then
                            DataGridView1.CurrentCell = DataGridView1.Rows(i).Cells(5)
                            M_cd.msg_confirm("รายการ " & DataGridView1.Rows(i).Cells(5).Value & " กรุณาใส่จำนวน !", "แจ้งเตือน")
                            Exit Sub
                        End If
                    End If
                Catch ex As Exception
                    M_cd.msg_confirm("กรุณาใส่ข้อมูลเป็นตัวเลข ! " & ex.Message, "แจ้งเตือน")
                    Exit Sub
                End Try
            End If
        Next

        ' With the close option ticked, the form is closed before the transfer loop below reads
        ' its grid.
        If (CheckBox1_Colse.Checked) Then
            Me.Close()
        End If

        '  เรียกข้อมูลสินค้าในตาราง Datagridview ไปใส่ใน lis_View
        With frm_Bil_Recive_Ad
            For Row1 As Integer = 0 To DataGridView1.Rows.Count - 1
                If DataGridView1.Rows(Row1).Cells(0).Value = True Then

                    Dim Prd_ID As String = DataGridView1.Rows(Row1).Cells(4).Value
                    Dim Prd_Name As String = DataGridView1.Rows(Row1).Cells(5).Value
                    Dim Qty As Double = DataGridView1.Rows(Row1).Cells(6).Value
                    Dim Unit As String = DataGridView1.Rows(Row1).Cells(7).Value
                    Dim Price As Double = DataGridView1.Rows(Row1).Cells(8).Value
                    ' ประเภทของ stock
                    Prd_Type_Ad = DataGridView1.Rows(Row1).Cells(9).Value
                    ' Serial-number products open the serial dialog modally, once per ticked row,
                    ' and add no ListView line here.
                    If (Prd_Type_Ad = "สต็อกซีเรียลนัมเบอร์") Then
                        With frm_Create_Serialnumber
                            .Txt_Prd_ID.Text = Prd_ID
                            .Txt_Prd_Name.Text = Prd_Name
                            .Lbl_Unit.Text = Unit
                            .Lbl_Price.Text = Price
                            .ShowDialog()
                        End With
                    Else
                        ' Each line gets a running number from the target ListView's current count
                        ' plus one, and a line total of quantity times price. For example, 3 ×
                        ' 12.50 gives 37.50.
                        Dim Item_Data(7) As String
                        Item_Data(0) = .ListView1.Items.Count + 1
                        Item_Data(1) = Prd_ID.ToString
                        Item_Data(2) = Prd_Name.ToString
                        Item_Data(3) = Qty.ToString("#,##0.00")
                        Item_Data(4) = Unit.ToString
                        Item_Data(5) = Price.ToString("#,##0.00")
                        Dim total_item As Double = Qty * Price
                        Item_Data(6) = total_item.ToString("#,##0.00")
                        Dim itm1 As ListViewItem
                        itm1 = New ListViewItem(Item_Data)
                        .ListView1.Items.Add(itm1)
                    End If
                End If

                ' Every row, ticked or not, is unticked and its quantity is reset to 0 once the
                ' transfer pass reaches it.
                DataGridView1.Rows(Row1).Cells(0).Value = False
                DataGridView1.Rows(Row1).Cells(6).Value = 0
            Next
            ' The receiving bill recomputes its totals once after all lines have been added.
            .Calcultor_Total()
        End With

        ' The alert depends only on the type of the last ticked row and shows the summed quantity
        ' held in Row.
        If Prd_Type_Ad = "สต็อกทั่วไป" Then
            ' เรียกใช้ แจ้งเตือน- fade
            With frm_Alert_Fade_in_Fade_Out
                .Lbl_Alert.Text = "สินค้า ( " & Row & " ) จำนวน"
                .Show()
            End With
        End If
    End Sub

    Private Sub frm_Product_Select_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' The add-new button is re-enabled on close, ignoring the permission check applied at
        ' load.
        Btn_Open_adnew_Prd.Enabled = True
    End Sub

    Private Sub DataGridView1_CellMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseDoubleClick
        ' Double-clicking any data cell toggles that row's tick box; header clicks (index -1) are
        ' ignored.
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            With DataGridView1
                ' ถ้าช่องติ๊กเป็น False จะเปลี่ยนเป็น True
                If .Rows(e.RowIndex).Cells(0).Value = False Then
                    .Rows(e.RowIndex).Cells(0).Value = True
                Else
                    .Rows(e.RowIndex).Cells(0).Value = False
                End If
            End With
        End If
    End Sub


End Class
