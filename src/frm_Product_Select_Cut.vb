' Lets the user pick products to withdraw or discard, then copies the ticked grid rows into the
' ListView of whichever form the title label names. Get_Data_To_GridView1 fills DataGridView1 from
' one of two queries, chosen by Radio_Prd: stock items with a positive balance per location, or up
' to 50 non-stock products shown with pictures. The user ticks column 0 and types a quantity in
' column 8, and a price in column 9 when allowed; CellEndEdit keeps both cells numeric.
' btn_OK_Click checks stock rows against their balance, appends every ticked row to
' frm_Cut_Stock_ad or frm_Throw_away_ad, has that form recompute its total, and then closes this
' form and two other selection forms. Chk_10 is read once at load and is the only state that
' loading and grid filling share.
Imports System.IO

Public Class frm_Product_Select_Cut

    Dim Chk_10 As String

    ''' <summary>
    ''' Reads the logged-in user's account row. Its Chk_10 flag later decides whether the unit-price
    ''' column can be edited in stock mode.
    ''' </summary>
    Private Sub frm_Storage_Select_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Icon = My.Resources.Home_icon 'ตรงนี้ใส่โลโก้แทนได้ครับ ColorFBH5_modified

        ' The username comes from Frm_main's label, with single quotes doubled so the value stays
        ' inside the SQL string literal.
        M_cd.Sql = "select * from tb_User_Account where Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "'"
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
        ' Expects at least one matching account row; with none, Rows(0) throws and loading stops
        ' here. Chk_10 is kept as text and compared with "1" later.
        Chk_10 = dt.Rows(0).Item("Chk_10").ToString

    End Sub

    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs) Handles Btn_Reset.Click
        ' Clearing the search text turns both LIKE patterns into '%%', which match any non-null
        ' name or code, so the reload is unfiltered; the non-stock list is still capped at 50
        ' rows.
        txt_Search.Text = ""
        Get_Data_To_GridView1()

    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub

    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        ' Enter starts the same search as the button. Marking the key handled keeps the text box
        ' from processing the Enter character itself. The wait cursor set here is reset to Default
        ' at the end of Get_Data_To_GridView1.
        If e.KeyChar = Chr(Keys.Enter) Then
            e.Handled = True
            Cursor.Current = Cursors.WaitCursor
            Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Radio_Prd_CheckedChanged(sender As Object, e As EventArgs) Handles Radio_Prd.CheckedChanged

    End Sub

    ''' <summary>
    ''' Rebuilds every grid row on each call. Column positions are fixed, and btn_OK_Click reads the
    ''' same indexes: 0 tick box, 1 running number, 2 location id, 3 picture, 4 code, 5 name, 6
    ''' balance, 7 unit, 8 quantity to cut, 9 unit price, 10 PST1, 11 PST2, 12 P_LT_ID, 13 PST7.
    ''' </summary>
    Friend Sub Get_Data_To_GridView1()
        With DataGridView1

            .Font = New Font("Tahoma", 11, FontStyle.Regular)


            If Radio_Prd.Checked = True Then


                ' Recive and Sale both total TB_In_Out_Sub per product and location. Sale joins on
                ' both P_ID and P_Location, so each location's withdrawals are netted only against
                ' that location's receipts. The WHERE keeps a row only if receipts minus
                ' withdrawals, rounded to 2 places, is above zero; a product with no receipt row
                ' gives 0 − 0 and is hidden. Example: 10.50 in and 3.25 out gives P_Balance
                ' "7.25"; 5 in and 5 out gives 0 and the row is dropped.
                M_cd.Sql = String.Format("WITH Prd_Balance AS (
                        -- รายการสินค้า
                        SELECT DISTINCT P_ID, P_Name, P_Unit, P_PriceS FROM TB_Product
                    ),
                    Recive AS (
                        -- รวมรับเข้า โดยรวม P_Location
                        SELECT P_ID, P_Location, COALESCE(SUM(P_Qtyin), 0) AS P_Qtyin 
                        FROM TB_In_Out_Sub 
                        GROUP BY P_ID, P_Location
                    ),
                    Sale AS (
                        -- รวมตัดเบิก โดยรวม P_Location
                        SELECT P_ID, P_Location, COALESCE(SUM(P_Qtyout), 0) AS P_Qtyout 
                        FROM TB_In_Out_Sub 
                        GROUP BY P_ID, P_Location
                    )
                    SELECT 
                        Recive.P_Location,
                        Tlocal.PST1,
                        Tlocal.PST2,
                        Tlocal.PST7,
                        Tlocal.P_LT_ID,
                        Tprd.P_ID,
                        Tprd.P_Name,
                        Tprd.P_Unit,
                        Tprd.P_PriceS,
                        COALESCE(Recive.P_Qtyin, 0) AS P_Qtyin,
                        COALESCE(Sale.P_Qtyout, 0) AS P_Qtyout,
                        CAST(COALESCE(Recive.P_Qtyin, 0) - COALESCE(Sale.P_Qtyout, 0) AS DECIMAL(18, 2)) AS P_BalanceRaw,
                        FORMAT(CAST(COALESCE(Recive.P_Qtyin, 0) - COALESCE(Sale.P_Qtyout, 0) AS DECIMAL(18, 2)), 'N2') AS P_Balance
                    FROM Prd_Balance Tprd
                    LEFT JOIN Recive ON Tprd.P_ID = Recive.P_ID
                    LEFT JOIN Sale ON Tprd.P_ID = Sale.P_ID AND Recive.P_Location = Sale.P_Location -- Match P_Location ด้วย
                    LEFT JOIN TB_Location_Store Tlocal ON Recive.P_Location = Tlocal.P_LT_ID
                    WHERE ROUND(COALESCE(Recive.P_Qtyin, 0) - COALESCE(Sale.P_Qtyout, 0), 2) > 0
                        AND (Tprd.P_Name Like '%" & txt_Search.Text.Replace("'", "''") & "%' OR Tprd.P_ID Like '%" & txt_Search.Text.Replace("'", "''") & "%')
                    GROUP BY 
                        Recive.P_Location,
                        Tlocal.PST1,
                        Tlocal.PST2,
                        Tlocal.PST7,
                        Tlocal.P_LT_ID,
                        Tprd.P_ID,
                        Tprd.P_Name,
                        Tprd.P_Unit,
                        Tprd.P_PriceS,
                        Recive.P_Qtyin,
                        Sale.P_Qtyout
                    ORDER BY 
                        Recive.P_Location,
                        Tprd.P_Name;")
                Dim Tb As DataTable = M_cd.cmd_excuteTeDataTable()

                ' Clearing first keeps grid row j in step with table row j, because each pass adds
                ' one grid row and then addresses it by j.
                .Rows.Clear()

                For j As Integer = 0 To Tb.Rows.Count - 1
                    .Rows.Add()
                    .Rows(j).Height = 30
                    .Rows(j).Cells(1).Value = j + 1
                    ' P_LT_ID fills both column 2 and column 12; btn_OK_Click reads column 2 as
                    ' the lot id and column 12 as the slot code.
                    .Rows(j).Cells(2).Value = Tb.Rows(j).Item("P_LT_ID").ToString
                    .Rows(j).Cells(4).Value = Tb.Rows(j).Item("P_ID").ToString
                    .Rows(j).Cells(5).Value = Tb.Rows(j).Item("P_Name").ToString
                    ' P_Balance comes back as SQL FORMAT text. CDbl turns it into a number, which
                    ' is then shown with thousands separators and two decimals.
                    .Rows(j).Cells(6).Value = (CDbl(Tb.Rows(j).Item("P_Balance")).ToString("#,##0.00"))
                    .Rows(j).Cells(7).Value = Tb.Rows(j).Item("P_Unit").ToString
                    ' The quantity starts at 0.00, so the user must enter an amount above zero or
                    ' OK rejects the row.
                    .Rows(j).Cells(8).Value = "0.00"
                    .Rows(j).Cells(9).Value = Tb.Rows(j).Item("P_PriceS").ToString
                    .Rows(j).Cells(10).Value = Tb.Rows(j).Item("PST1").ToString
                    .Rows(j).Cells(11).Value = Tb.Rows(j).Item("PST2").ToString
                    .Rows(j).Cells(12).Value = Tb.Rows(j).Item("P_LT_ID").ToString
                    .Rows(j).Cells(13).Value = Tb.Rows(j).Item("PST7").ToString


                    .Rows(j).Cells(6).Style.ForeColor = Color.Blue
                    .Rows(j).Cells(8).Style.ForeColor = Color.Red
                    .Rows(j).Cells(9).Style.ForeColor = Color.Red

                    ' Column widths and the ReadOnly setting sit inside the row loop. They are
                    ' reapplied for each row and are not applied at all when the query returns no
                    ' rows.
                    .Columns(0).Width = 50
                    .Columns(1).Width = 50
                    .Columns(2).Width = 100

                    .Columns(3).Visible = False 'รูปภาพ
                    .Columns(4).Width = 120
                    .Columns(5).Width = 140
                    .Columns(6).Width = 120
                    .Columns(7).Width = 100


                    ' Only a Chk_10 value of exactly "1" unlocks column 9 for price edits. Only
                    ' this branch sets the flag, so in non-stock mode column 9 keeps whatever
                    ' ReadOnly state it already had.
                    If Chk_10 = "1" Then
                        .Columns(9).ReadOnly = False '"ขาย/หน่วย
                    Else
                        .Columns(9).ReadOnly = True '"ขาย/หน่วย
                    End If


                Next

            Else

                ' The P_Type test appears on both sides of OR because AND binds tighter than OR,
                ' so the condition reads (type AND name match) OR (type AND code match). TOP(50)
                ' caps the rows, and row_number counts them in P_ID order.
                M_cd.Sql = String.Format("SELECT TOP(50) ROW_NUMBER()OVER (ORDER BY P_ID) AS row_number, * From TB_Product Where P_Type='ไม่เก็บสต็อก' AND P_Name Like '%" & txt_Search.Text.Replace("'", "''") & "%' OR P_Type='ไม่เก็บสต็อก' AND P_ID Like '%" & txt_Search.Text.Replace("'", "''") & "%'")
                Dim Tb As DataTable = M_cd.cmd_excuteTeDataTable()

                .Rows.Clear()

                For j As Integer = 0 To Tb.Rows.Count - 1
                    .Rows.Add()
                    .Rows(j).Height = 40
                    .Rows(j).Cells(1).Value = Tb.Rows(j).Item("row_number").ToString
                    ' Non-stock items have no location, so column 2 and columns 10–13 are set to
                    ' "0". On OK these combine into the location text "00-0".
                    .Rows(j).Cells(2).Value = "0"

                    ' A null P_Pic cannot be cast to Byte(), and bytes that are not a readable
                    ' image make FromStream throw. In either case the catch shows the no-picture
                    ' icon at the same 50×40 size.
                    Try
                        Dim Pic_Data As Byte() = Tb.Rows(j).Item("P_Pic")
                        Dim PIC2 As Image = M_upload_image_videos.ResizeImage(Image.FromStream(New MemoryStream(Pic_Data)), 50, 40)
                        .Rows(j).Cells(3).Value = PIC2
                    Catch ex As Exception
                        Dim Pic_Default As Image = My.Resources.icon_nopicture
                        Dim Pic_re As Image = M_upload_image_videos.ResizeImage(Pic_Default, 50, 40)
                        .Rows(j).Cells(3).Value = Pic_re
                    End Try

                    .Rows(j).Cells(4).Value = Tb.Rows(j).Item("P_ID").ToString
                    .Rows(j).Cells(5).Value = Tb.Rows(j).Item("P_Name").ToString
                    .Rows(j).Cells(6).Value = "0" 'จน รวม/คลัง
                    .Rows(j).Cells(7).Value = Tb.Rows(j).Item("P_Unit").ToString 'หน่วยนับ
                    ' The quantity defaults to 1 here, and btn_OK_Click runs no balance or
                    ' quantity checks in this mode.
                    .Rows(j).Cells(8).Value = "1" 'จำนวนตัดเบิก
                    .Rows(j).Cells(9).Value = Tb.Rows(j).Item("P_PriceS").ToString 'ขายต่อหน่วย
                    .Rows(j).Cells(10).Value = "0"  'รหัสคลัง
                    .Rows(j).Cells(11).Value = "0"  'ชื่อคลัง
                    .Rows(j).Cells(12).Value = "0"  'รหัสช่องเก็บ
                    .Rows(j).Cells(13).Value = "0"  'ชื่อช่องเก็บ

                    DataGridView1.Rows(j).Cells(6).Style.ForeColor = Color.Blue
                    DataGridView1.Rows(j).Cells(8).Style.ForeColor = Color.Red
                    DataGridView1.Rows(j).Cells(9).Style.ForeColor = Color.Red

                Next


            End If

        End With
        ' Restores the normal cursor after the Enter-key path set the wait cursor; on the button
        ' paths it is already normal.
        Cursor.Current = Cursors.Default
    End Sub


    ''' <summary>
    ''' Has no Handles clause. When it is attached to a KeyPress event, it marks every key as
    ''' handled, so nothing can be typed into that box.
    ''' </summary>
    Private Sub Txt_Lot_ID_KeyPress(sender As Object, e As KeyPressEventArgs)
        e.Handled = True
    End Sub
    Private Sub DataGridView1_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit

        ' This checks the quantity and price columns whichever cell was edited. Non-numeric input,
        ' or a price left blank by the database, is reset to "0.00" so the conversion to Double on
        ' OK does not fail.
        If IsNumeric(DataGridView1.Item(8, e.RowIndex).Value) = False Then
            DataGridView1.Item(8, e.RowIndex).Value = "0.00"
            M_cd.msg_confirm("กรุณาใส่จำนวนตัดเบิก เป็นตัวเลข !", "แจ้งเตือน")

            Exit Sub
        End If
        If IsNumeric(DataGridView1.Item(9, e.RowIndex).Value) = False Then
            DataGridView1.Item(9, e.RowIndex).Value = "0.00"
            M_cd.msg_confirm("กรุณาใส่ราคาขาย/หน่วย เป็นตัวเลข !", "แจ้งเตือน")
        End If

    End Sub

    Private Sub btn_OK_Click(sender As Object, e As EventArgs) Handles btn_OK.Click

        ' Counts the rows whose tick-box cell formats as True. With a count of zero, the method
        ' stops before anything changes.
        Dim Chk As Integer = 0
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(i).Cells(0).FormattedValue Then
                Chk += 1
            End If
        Next
        If Chk = 0 Then
            M_cd.msg_confirm("กรุณา CheckBox เลือกรายการ !", "แจ้งเตือน")

            Exit Sub
        End If

        Cursor.Current = Cursors.WaitCursor


        ' Checks run over every ticked row before any row is copied, so one bad row cancels the
        ' whole OK and nothing reaches the target form. A row stops the process if its lot id is
        ' blank, its quantity exceeds the balance, or its quantity is zero or less. Example: with
        ' a balance of 7.25, a quantity of 8 fails, 0 fails, and 7.25 passes.
        If Radio_Prd.Checked Then


            For j As Integer = 0 To DataGridView1.Rows.Count - 1

                If DataGridView1.Rows(j).Cells(0).FormattedValue Then

                    Dim Lot_ID As String = DataGridView1.Rows(j).Cells(2).Value
                    ' The balance and quantity cells hold formatted text; assigning them to Double
                    ' converts them implicitly.
                    Dim Balance As Double = DataGridView1.Rows(j).Cells(6).Value
                    Dim Interest1 As Double = DataGridView1.Rows(j).Cells(8).Value

                    If Lot_ID = "" Then
                        M_cd.msg_confirm("รายการนี้ไม่พบเลขล็อตไอดี !", "แจ้งเตือน")
                        Exit Sub
                    End If

                    If Interest1 > Balance Then
                        M_cd.msg_confirm("รายการ " & DataGridView1.Rows(j).Cells(5).Value & " มีจำนวนคงเหลือ " & Balance & vbNewLine & vbNewLine & "ไม่เพียงพอต่อการตัดเบิก !", "แจ้งเตือน")
                        Exit Sub
                    End If

                    If Interest1 <= 0 Then
                        M_cd.msg_confirm("รายการ " & DataGridView1.Rows(j).Cells(5).Value & " กรุณาใส่จำนวนตัดเบิก !", "แจ้งเตือน")
                        Exit Sub
                    End If

                End If

            Next

        End If

        'สินค้าตัดจากการเบิก
        If Lbl_Title.Text = "เลือกรายการสินค้าตัดเบิก" Then

            With frm_Cut_Stock_ad

                For j As Integer = 0 To DataGridView1.Rows.Count - 1

                    If DataGridView1.Rows(j).Cells(0).FormattedValue Then

                        Dim Lot_ID As String = DataGridView1.Rows(j).Cells(2).Value
                        Dim PID As String = DataGridView1.Rows(j).Cells(4).Value
                        Dim PNAME As String = DataGridView1.Rows(j).Cells(5).Value
                        Dim Unit As String = DataGridView1.Rows(j).Cells(7).Value
                        Dim Qty As Double = DataGridView1.Rows(j).Cells(8).Value
                        Dim Price As Double = DataGridView1.Rows(j).Cells(9).Value

                        Dim PST1 As String = DataGridView1.Rows(j).Cells(10).Value
                        Dim PST2 As String = DataGridView1.Rows(j).Cells(11).Value
                        Dim PT_LTD As String = DataGridView1.Rows(j).Cells(12).Value
                        Dim PST7 As String = DataGridView1.Rows(j).Cells(13).Value
                        ' Joins PST1 and PST2 and adds PST7 after a dash; for example, "A", "01"
                        ' and "3" give "A01-3".
                        Dim Location As String = PST1 & PST2 & "-" & PST7

                        ' All three branches below build the same row. Each ticked grid row
                        ' therefore adds a new list line whether or not FindItem found a match,
                        ' and quantities for the same product are not merged.
                        Dim FindItem As ListViewItem = .ListView1.FindItemWithText(PID) 'ค้นหารหัสสินค้า


                        If .ListView1.Items.Count = 0 Then

                            ' str has eleven slots (0–10), and slot 10 is left empty. Slot 0 is
                            ' the next sequence number: the current item count plus 1.
                            Dim str(10) As String
                            Dim itm As ListViewItem
                            str(0) = .ListView1.Items.Count + 1
                            str(1) = PID.ToString
                            str(2) = PNAME.ToString
                            str(3) = PT_LTD
                            str(4) = Location 'คลัง-ห้อง-ช่อง
                            str(5) = Qty.ToString("#,##0.00")  'GRID -8"จำนวนตัดเบิก"
                            str(6) = Unit.ToString
                            str(7) = Lot_ID.ToString
                            str(8) = Price.ToString("#,##0.00")  'ราคาตัดเบิก/หน่วย
                            ' The line total is quantity times unit price; for example, 2 × 15.50
                            ' gives "31.00".
                            Dim TotalDis3 As Double = (Qty * Price)
                            str(9) = (TotalDis3.ToString("#,##0.00"))

                            itm = New ListViewItem(str)
                            .ListView1.Items.Add(itm)

                        Else

                            'ถ้าพบชื่อสินค้า 
                            If FindItem Is Nothing Then


                                Dim str(10) As String
                                Dim itm As ListViewItem
                                str(0) = .ListView1.Items.Count + 1
                                str(1) = PID.ToString
                                str(2) = PNAME.ToString
                                str(3) = PT_LTD
                                str(4) = Location 'คลัง-ห้อง-ช่อง
                                str(5) = Qty.ToString("#,##0.00")  'GRID -8"จำนวนตัดเบิก"
                                str(6) = Unit.ToString
                                str(7) = Lot_ID.ToString
                                str(8) = Price.ToString("#,##0.00")  'ราคาตัดเบิก/หน่วย
                                Dim TotalDis3 As Double = (Qty * Price)
                                str(9) = (TotalDis3.ToString("#,##0.00"))

                                itm = New ListViewItem(str)
                                .ListView1.Items.Add(itm)
                            Else

                                Dim str(10) As String
                                Dim itm As ListViewItem
                                str(0) = .ListView1.Items.Count + 1
                                str(1) = PID.ToString
                                str(2) = PNAME.ToString
                                str(3) = PT_LTD
                                str(4) = Location 'คลัง-ห้อง-ช่อง
                                str(5) = Qty.ToString("#,##0.00")  'GRID -8"จำนวนตัดเบิก"
                                str(6) = Unit.ToString
                                str(7) = Lot_ID.ToString
                                str(8) = Price.ToString("#,##0.00")  'ราคาตัดเบิก/หน่วย
                                Dim TotalDis3 As Double = (Qty * Price)
                                str(9) = (TotalDis3.ToString("#,##0.00"))

                                itm = New ListViewItem(str)
                                .ListView1.Items.Add(itm)
                            End If

                        End If


                        ' Colors the list in pairs, white then light yellow. Stepping by 2 up to
                        ' Count − 2 keeps k + 1 in range, so with an odd count the last line is
                        ' not recolored.
                        For k As Integer = 0 To .ListView1.Items.Count - 2 Step 2
                            .ListView1.Items(k).BackColor = Color.White
                            .ListView1.Items(k + 1).BackColor = Color.LightYellow
                        Next

                        DataGridView1.Rows(j).Cells(0).Value = False 'รีItem ยกเลิกติ๊ก
                        DataGridView1.Rows(j).Cells(8).Value = "0.00" 'จำนวนตัดเบิก

                    End If

                Next


                ' Called once after all ticked rows are added, so the receiving form recomputes
                ' its total a single time per OK.
                .Calcultor_Total()


            End With
            'สินค้าตัดทิ้ง
        ElseIf Lbl_Title.Text = "เลือกรายการสินค้าตัดทิ้ง" Then


            ' The discard path follows the withdrawal path row for row. It writes into
            ' frm_Throw_away_ad's ListView and then recomputes that form's total.
            With frm_Throw_away_ad

                For j As Integer = 0 To DataGridView1.Rows.Count - 1

                    If DataGridView1.Rows(j).Cells(0).FormattedValue Then

                        Dim Lot_ID As String = DataGridView1.Rows(j).Cells(2).Value
                        Dim PID As String = DataGridView1.Rows(j).Cells(4).Value
                        Dim PNAME As String = DataGridView1.Rows(j).Cells(5).Value
                        Dim Unit As String = DataGridView1.Rows(j).Cells(7).Value
                        Dim Qty As Double = DataGridView1.Rows(j).Cells(8).Value
                        Dim Price As Double = DataGridView1.Rows(j).Cells(9).Value

                        Dim PST1 As String = DataGridView1.Rows(j).Cells(10).Value
                        Dim PST2 As String = DataGridView1.Rows(j).Cells(11).Value
                        Dim PT_LTD As String = DataGridView1.Rows(j).Cells(12).Value
                        Dim PST7 As String = DataGridView1.Rows(j).Cells(13).Value
                        Dim Location As String = PST1 & PST2 & "-" & PST7

                        Dim FindItem As ListViewItem = .ListView1.FindItemWithText(PID) 'ค้นหารหัสสินค้า


                        If .ListView1.Items.Count = 0 Then

                            Dim str(10) As String
                            Dim itm As ListViewItem
                            str(0) = .ListView1.Items.Count + 1
                            str(1) = PID.ToString
                            str(2) = PNAME.ToString
                            str(3) = PT_LTD
                            str(4) = Location 'คลัง-ห้อง-ช่อง
                            str(5) = Qty.ToString("#,##0.00")  'GRID -8"จำนวนตัดเบิก"
                            str(6) = Unit.ToString
                            str(7) = Lot_ID.ToString
                            str(8) = Price.ToString("#,##0.00")  'ราคาตัดเบิก/หน่วย
                            Dim TotalDis3 As Double = (Qty * Price)
                            str(9) = (TotalDis3.ToString("#,##0.00"))

                            itm = New ListViewItem(str)
                            .ListView1.Items.Add(itm)

                        Else

                            'ถ้าพบชื่อสินค้า 
                            If FindItem Is Nothing Then


                                Dim str(10) As String
                                Dim itm As ListViewItem
                                str(0) = .ListView1.Items.Count + 1
                                str(1) = PID.ToString
                                str(2) = PNAME.ToString
                                str(3) = PT_LTD
                                str(4) = Location 'คลัง-ห้อง-ช่อง
                                str(5) = Qty.ToString("#,##0.00")  'GRID -8"จำนวนตัดเบิก"
                                str(6) = Unit.ToString
                                str(7) = Lot_ID.ToString
                                str(8) = Price.ToString("#,##0.00")  'ราคาตัดเบิก/หน่วย
                                Dim TotalDis3 As Double = (Qty * Price)
                                str(9) = (TotalDis3.ToString("#,##0.00"))

                                itm = New ListViewItem(str)
                                .ListView1.Items.Add(itm)
                            Else

                                Dim str(10) As String
                                Dim itm As ListViewItem
                                str(0) = .ListView1.Items.Count + 1
                                str(1) = PID.ToString
                                str(2) = PNAME.ToString
                                str(3) = PT_LTD
                                str(4) = Location 'คลัง-ห้อง-ช่อง
                                str(5) = Qty.ToString("#,##0.00")  'GRID -8"จำนวนตัดเบิก"
                                str(6) = Unit.ToString
                                str(7) = Lot_ID.ToString
                                str(8) = Price.ToString("#,##0.00")  'ราคาตัดเบิก/หน่วย
                                Dim TotalDis3 As Double = (Qty * Price)
                                str(9) = (TotalDis3.ToString("#,##0.00"))

                                itm = New ListViewItem(str)
                                .ListView1.Items.Add(itm)
                            End If

                        End If


                        For k As Integer = 0 To .ListView1.Items.Count - 2 Step 2
                            .ListView1.Items(k).BackColor = Color.White
                            .ListView1.Items(k + 1).BackColor = Color.LightYellow
                        Next

                        DataGridView1.Rows(j).Cells(0).Value = False 'รีItem ยกเลิกติ๊ก
                        DataGridView1.Rows(j).Cells(8).Value = "0.00" 'จำนวนตัดเบิก

                    End If

                Next


                .Calcultor_Total()

            End With

        End If


        ' Runs after either target form is filled, or after neither if the title matched nothing.
        ' It closes the two other selection forms if they are visible, then this form.
        If frm_Product_Select.Visible Then frm_Product_Select.Close()
        If frm_Storage_Panal_Ad_Cut.Visible Then frm_Storage_Panal_Ad_Cut.Close()
        Me.Close()
    End Sub


End Class
