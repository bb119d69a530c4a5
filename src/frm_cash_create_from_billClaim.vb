''' <summary>
''' Lists claims in a date range, filtered by project, home and a search text, and lets the user
''' raise a cash expense for a chosen claim or print a claim report. Get_Data_To_GridView1 is the
''' one loader: Load, Activated, both combos and the search button all call it. It rebuilds the grid
''' from a single query and adds a totals row. A cell click stores the row's claim id and expense
''' reference in CL_ID and ref_number, which the context menu, the expense form opener, printing and
''' deletion then read. skip_reload_on_activate links the loader to Activated so that an error
''' message does not start another search when the form is reactivated.
''' </summary>
Public Class frm_cash_create_from_billClaim
    ''' <summary>
    ''' Set from the Tag of the last clicked grid row, and cleared when the totals row, which has no
    ''' Tag, is clicked.
    ''' </summary>
    Private CL_ID As String
    ''' <summary>
    ''' Holds the expense reference of the last clicked row. It is empty when no cash expense header
    ''' carries that claim id.
    ''' </summary>
    Private ref_number As String
    ''' <summary>
    ''' True while a search runs or after a search fails. Activated consumes it once.
    ''' </summary>
    Private skip_reload_on_activate As Boolean
    Private Sub frm_Bil_Claim_List_CheckPay_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor
        With Me.DataGridView1
            'กำหนดคุณสมบัติของ datagridview
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            ' Columns 0 and 1 stay in view while scrolling sideways, and column 1 holds the
            ' running row number.
            .Columns(0).Frozen = True
            .Columns(1).Frozen = True
        End With

        ' The list opens on the current calendar month. The query takes the end bound from
        ' GetdateStart of the day after the end date, so the whole last day is included.
        DateTimePicker1.Value = GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = GetLastDayOfMonth(Today)
        '---เรียกข้อมูลลง ComboBox----
        Sql = "select Distinct PJ_Name from TB_Project Order by PJ_Name ASC"
        ' Sql is set just before each helper call that uses it, and the next assignment replaces
        ' it, so each pair must stay together and in this order.
        cmd_excuteComboBoxAndListBox(combo_PJ_Name)
        ' The ทั้งหมด entry is added after the names and then selected. While it is shown, the
        ' loader adds no project condition.
        combo_PJ_Name.Items.Add("ทั้งหมด")
        combo_PJ_Name.Text = "ทั้งหมด"

        Sql = "select Distinct H_Name from TB_Home Order by H_Name ASC"
        cmd_excuteComboBoxAndListBox(combo_H_Home)
        combo_H_Home.Items.Add("ทั้งหมด")
        combo_H_Home.Text = "ทั้งหมด"

        ' Activated also fires after Load, so when this search succeeds the grid is filled a
        ' second time on first display.
        Get_Data_To_GridView1()

    End Sub

    ''' <summary>
    ''' Runs whenever the form regains focus, including when the expense form shown as a dialog
    ''' closes, so a newly issued expense appears without a manual search.
    ''' </summary>
    Private Sub frm_Bil_Claim_List_CheckPay_Load_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' The activation that follows the load error message does not start another load.
        If skip_reload_on_activate Then
            skip_reload_on_activate = False
            Exit Sub
        End If
        Get_Data_To_GridView1()
    End Sub


    Private Sub Combo_Project_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_PJ_Name.SelectedIndexChanged
        ' Only a pick made in the combo itself, which then holds focus, passes. This keeps the
        ' selections made in Load from starting extra reloads.
        If combo_PJ_Name.ContainsFocus = True Then
            If combo_PJ_Name.Text = "ทั้งหมด" Then
                Sql = "select Distinct H_Name from TB_Home Order by H_Name ASC"
                cmd_excuteComboBoxAndListBox(combo_H_Home)
                combo_H_Home.Items.Add("ทั้งหมด")
                combo_H_Home.Text = "ทั้งหมด"
            Else
                ' Limits the home list to the homes of the chosen project. Quotes are doubled so
                ' that a name containing an apostrophe stays inside the literal.
                Sql = "select Distinct T2.H_Name from TB_Project T1 inner join TB_Home T2 ON T1.PJ_ID=T2.PJ_ID Where T1.PJ_Name='" & combo_PJ_Name.Text.Replace("'", "''") & "' Order by T2.H_Name ASC"
                cmd_excuteComboBoxAndListBox(combo_H_Home)
                combo_H_Home.Items.Add("ทั้งหมด")
                ' Resetting the home combo to ทั้งหมด means a home picked under the previous
                ' project never filters the new one. The home combo's handler does not reload here
                ' because it does not hold focus.
                combo_H_Home.Text = "ทั้งหมด"
            End If
            ' Reloads once, after both combos are settled.
            Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Combo_H_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_H_Home.SelectedIndexChanged
        If combo_H_Home.ContainsFocus = True Then
            Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub

    ''' <summary>
    ''' Friend, so code elsewhere in the assembly can call it. It builds the WHERE text, runs the
    ''' query, refills the grid row by row and appends a totals row. Any exception ends in the
    ''' Catch, and the grid is left as far as the load got.
    ''' </summary>
    Friend Sub Get_Data_To_GridView1()

        Try
            skip_reload_on_activate = True ' Set until the search ends without an error, so an activation from an error message does not search again.

            Cursor.Current = Cursors.WaitCursor
            With Me.DataGridView1
                'ค้นหาข้อมูล
                Dim TxtSearch As String = CleanTextinput(Me.Txt_Search.Text).Replace("'", "''")
                Dim Sql_var As String = "CL_Date >= '" & GetdateStart(DateTimePicker1.Value) & "' AND CL_Date < '" & GetdateStart(DateTimePicker2.Value.AddDays(1)) & "' AND 
                (CS_Name Like '%" & TxtSearch & "%' OR 
                CS_Phone Like '%" & TxtSearch & "%' OR 
                CS_Email Like '%" & TxtSearch & "%'  OR 
                cl.CL_ID Like '%" & TxtSearch & "%')"

                ' Each combo adds an equality condition only when something other than ทั้งหมด is
                ' selected. Together the two conditions narrow the list by project and by home.
                If combo_PJ_Name.Text <> "ทั้งหมด" Then
                    Sql_var &= " AND PJ_Name = '" & combo_PJ_Name.Text.Replace("'", "''") & "'"
                End If
                If combo_H_Home.Text <> "ทั้งหมด" Then
                    Sql_var &= " AND H_Name = '" & combo_H_Home.Text.Replace("'", "''") & "'"
                End If

                ' product_names joins a claim's item names, sorted, into one text separated by
                ' carriage returns. Referense_number yields a claim's CL_ID as ref_number only
                ' when some cash expense header uses that value as its ref_number, so the column
                ' is null for claims without an expense. DISTINCT keeps a claim from repeating
                ' when several headers share the reference.
                Sql = String.Format("
                    WITH product_names AS (
                    SELECT 
	                    CL_ID,
	                    STRING_AGG(Prd_Name, CHAR(13)) WITHIN GROUP (ORDER BY Prd_Name ASC) AS Prd_Names
                    FROM TB_Claim_Sub
                    GROUP BY CL_ID
                    ),
					Referense_number AS (
					SELECT DISTINCT ref_number FROM tbl_cash_expense_header
					)
                    SELECT 
	                    Format(cl.CL_Date,'dd MMM yy','TH')as CL_DateTH, 
	                    cl.* ,
						(cl.User_EM)AS EM_FullName,
						(cl.User_SV) AS EM_FullName_service,
						cus.CS_Name, cus.CS_Phone, cus.CS_Email , 
	                    pj.PJ_Name, h.H_Name, dl.DL_Name,
	                    Prd_Names,rf.ref_number
                    FROM TB_Claim cl 
                    Left join TB_Customer cus ON cl.Cus_ID=cus.CS_ID  
                    Left join TB_Project pj ON cl.PJ_ID=pj.PJ_ID 
                    Left join TB_Home h ON cl.Home_ID=h.H_ID 
                    Left join TB_Dealer dl ON cl.DL_ID=dl.DL_ID
                    Left join product_names p ON cl.CL_ID=p.CL_ID
					Left join Referense_number rf ON cl.CL_ID=rf.ref_number
                    WHERE {0}
                    ", Sql_var)

                Dim dt As DataTable = cmd_excuteTeDataTable()

                ' Clearing first keeps grid row i aligned with dt row i, which the indexed cell
                ' writes below rely on.
                .Rows.Clear()
                For i As Integer = 0 To dt.Rows.Count - 1
                    .Rows.Add()
                    .Rows(i).Height = 28
                    ' เพิ่มการเก็บค่าลงใน Tag โดยใช้ Tuple (CL_ID, ref_number)
                    .Rows(i).Tag = Tuple.Create(dt.Rows(i)("CL_ID").ToString(), dt.Rows(i)("ref_number").ToString())
                    .Rows(i).Cells(1).Value = i + 1
                    .Rows(i).Cells(2).Value = dt.Rows(i).Item("CL_DateTH").ToString
                    .Rows(i).Cells(3).Value = dt.Rows(i).Item("CL_ID").ToString
                    .Rows(i).Cells(4).Value = dt.Rows(i).Item("PJ_Name").ToString
                    .Rows(i).Cells(5).Value = dt.Rows(i).Item("H_Name").ToString
                    .Rows(i).Cells(6).Value = dt.Rows(i).Item("CS_Name").ToString
                    .Rows(i).Cells(7).Value = dt.Rows(i).Item("CS_Phone").ToString & dt.Rows(i).Item("CS_Email").ToString
                    .Rows(i).Cells(8).Value = dt.Rows(i).Item("Prd_Names").ToString
                    .Rows(i).Cells(9).Value = dt.Rows(i).Item("CL_Remark").ToString
                    ' CDbl throws on a null price, which sends the search into the Catch. A value
                    ' of 1234.5 shows as 1,234.50.
                    .Rows(i).Cells(10).Value = CDbl(dt.Rows(i).Item("Total_Price")).ToString("#,##0.00")
                    .Rows(i).Cells(11).Value = CDbl(dt.Rows(i).Item("Total_PriceSV")).ToString("#,##0.00")
                    .Rows(i).Cells(12).Value = CDbl(dt.Rows(i).Item("Total_PriceNet")).ToString("#,##0.00")
                    .Rows(i).Cells(13).Value = dt.Rows(i).Item("ref_number").ToString
                    .Rows(i).Cells(14).Value = dt.Rows(i).Item("EM_FullName").ToString
                    .Rows(i).Cells(15).Value = dt.Rows(i).Item("EM_FullName_service").ToString
                    .Rows(i).Cells(16).Value = dt.Rows(i).Item("DL_ID").ToString
                    .Rows(i).Cells(17).Value = dt.Rows(i).Item("DL_Name").ToString
                    ' Every row starts gray. The next block turns a row red when its claim has no
                    ' expense header yet.
                    For cc As Integer = 0 To .Columns.Count - 1
                        .Rows(i).Cells(cc).Style.ForeColor = Color.Gray
                    Next

                    If String.IsNullOrEmpty(dt.Rows(i)("ref_number").ToString()) Then
                        For cc As Integer = 0 To .Columns.Count - 1
                            .Rows(i).Cells(cc).Style.ForeColor = Color.Red
                        Next
                    End If
                Next

                ' The sums are taken before the totals row is added, so the totals do not count
                ' themselves.
                Dim sum_Total_Price As Double = CDbl(Sum_Column_DataGridView(DataGridView1, 10))
                Dim sum_Total_PriceSV As Double = CDbl(Sum_Column_DataGridView(DataGridView1, 11))
                Dim sum_Total_PriceNet As Double = CDbl(Sum_Column_DataGridView(DataGridView1, 12))

                Dim ss As String = "###,###,##0.00"
                ' Rows.Count before Add is the index the new row will get: with 5 claim rows, the
                ' totals row is row 5.
                Dim row_id As Integer = .Rows.Count
                .Rows.Add()
                .Rows(row_id).Height = 25
                .Rows(row_id).Cells(9).Value = "ยอดรวม"
                .Rows(row_id).Cells(9).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Rows(row_id).Cells(10).Value = Format(sum_Total_Price, ss)
                .Rows(row_id).Cells(11).Value = Format(sum_Total_PriceSV, ss)
                .Rows(row_id).Cells(12).Value = Format(sum_Total_PriceNet, ss)

                ' The loop starts at 1, leaving column 0 of the totals row unstyled.
                For cc As Integer = 1 To .Columns.Count - 1 '---เพื่อทำสี--- 
                    .Rows(row_id).Cells(cc).Style.BackColor = Color.LightGray
                    .Rows(row_id).Cells(cc).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                Next
            End With

            ' Reached only when every step above succeeded, so the next activation searches again.
            skip_reload_on_activate = False
        Catch ex As Exception
            ' Left True so the activation that follows closing this message box returns without
            ' searching.
            skip_reload_on_activate = True
            msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try

        ' After a successful search the totals row alone keeps the count above zero, so printing
        ' stays enabled even when no claim matched.
        If DataGridView1.Rows.Count > 0 Then
            Btn_Print.Enabled = True
        Else
            Btn_Print.Enabled = False
        End If

        Cursor.Current = Cursors.Default

    End Sub

    ''' <summary>
    ''' Records the clicked row's ids for the menu and print actions. The menu itself opens only
    ''' from the column headed "...".
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        With Me.DataGridView1
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
                Dim row = .Rows(e.RowIndex)
                If row.Tag IsNot Nothing Then
                    ' Only rows written by the loader carry this Tuple. The totals row has no Tag
                    ' and goes to the Else branch.
                    Dim tag As Tuple(Of String, String) = DirectCast(row.Tag, Tuple(Of String, String))
                    CL_ID = tag.Item1
                    ref_number = tag.Item2
                    If .Columns(e.ColumnIndex).HeaderText = "..." Then
                        ' The menu opens at the screen position of the pointer.
                        Dim mousePos As New Point(Control.MousePosition.X, Control.MousePosition.Y)
                        ContextMenuStrip1.Show(mousePos)
                    End If
                Else
                    CL_ID = Nothing
                    ref_number = Nothing
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Recomputed from the clicked row's ref_number each time the menu opens. A claim that already
    ''' has an expense header gets the suffix and a disabled item.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        Btn_Open_Edit.Text = "2. ออกใบสั่งจ่ายงานเคลม"
        If Not String.IsNullOrEmpty(ref_number) Then
            Btn_Open_Edit.Text = "2. ออกใบสั่งจ่ายงานเคลม" & "(ออกใบจ่ายแล้ว)"
            Btn_Open_Edit.Enabled = False

        Else
            Btn_Open_Edit.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Prepares frm_cash_expense_create with the stored claim and shows it modally. CL_ID must
    ''' first be set by a row click.
    ''' </summary>
    Private Sub Btn_Open_Edit_Click(sender As Object, e As EventArgs) Handles Btn_Open_Edit.Click
        Cursor.Current = Cursors.WaitCursor

        ' กำหนดค่าลงในฟอร์ม frm_cash_expense_create ก่อนเปิด
        With frm_cash_expense_create
            '--เคลื่อร์ค่าใน Txt---
            .Clear_TextBox()
            '---เรียกค่าลง combo---- 
            .Txt_bill_Number.Enabled = True
            Sql = "select (FirstName+' '+LastName) As FullName from tb_User_Account Order by FullName"
            cmd_excuteComboBoxAndListBox(.Combo_create_by)
            ' The logged-in user's name is added to the list and selected as the creator.
            .Combo_create_by.Items.Add(Login_Fullname)
            .Combo_create_by.Text = Login_Fullname
            Sql = "select Distinct (Book_Name+' '+Book_Loca)as Book_Name 
                from TB_Book_Bank 
                Where Book_Status='เปิดใช้' AND Activate6='1' 
                Order by Book_Name ASC"
            cmd_excuteComboBoxAndListBox(.Combo_MybookName)

            '--เรียกค่าลง DB----
            Sql = String.Format("
                SELECT 
	                Format(cl.CL_Date,'dd MMM yy','TH')as CL_DateTH, 
	                cl.* , cus.CS_Name, cus.CS_Phone, cus.CS_Email , 
	                (us.FirstName+' '+us.LastName)as EM_NameLast,
	                (usv.FirstName+' '+usv.LastName)as EM_NameLast_SV, 
	                pj.PJ_ID,pj.PJ_Name, 
	                h.H_ID,h.H_Name, 
	                dl.*,
	                p.Prd_Name,
                    p.Prd_Unit,
	                p.Prd_Qty,
	                p.Prd_Price,
	                p.Prd_PriceSV,
	                p.Prd_Total_priceNext
                FROM TB_Claim cl 
                Left join TB_Customer cus ON cl.Cus_ID=cus.CS_ID  
                Left join tb_User_Account us ON cl.User_EM=us.Username 
                Left join tb_User_Account usv ON cl.User_SV=usv.Username 
                Left join TB_Project pj ON cl.PJ_ID=pj.PJ_ID 
                Left join TB_Home h ON cl.Home_ID=h.H_ID 
                Left join TB_Dealer dl ON cl.DL_ID=dl.DL_ID
                Left join TB_Claim_Sub p ON cl.CL_ID=p.CL_ID
                Where cl.CL_ID='" & CL_ID.Replace("'", "''") & "'")
            ' The join with TB_Claim_Sub returns one row per claim item. Header fields are read
            ' from the first row, so the claim must return at least one row.
            Dim dt As DataTable = cmd_excuteTeDataTable()
            '---Set ค่าลงฟอร์ม
            .DateTimePicker1.Value = Today
            ' The claim id becomes the expense reference. This is the same value that the loader's
            ' Referense_number join matches against tbl_cash_expense_header.
            .ref_number = dt.Rows(0).Item("CL_ID").ToString
            .txt_suplier_id.Text = dt.Rows(0).Item("DL_ID").ToString
            .txt_suplier_id.Enabled = False
            ' Called after txt_suplier_id has been filled from the claim's dealer.
            .Show_supplierAdd() ''--เรียกแสดงที่อยู่เจ้าหนี้---
            .txt_pj_id.Text = dt.Rows(0).Item("PJ_ID").ToString
            .Txt_PjName_hName.Text = dt.Rows(0).Item("PJ_Name").ToString & " (" & dt.Rows(0).Item("H_Name").ToString & ")"
            .h_id = dt.Rows(0).Item("H_ID").ToString
            With .DataGridView1
                .Rows.Clear()
                For i As Integer = 0 To dt.Rows.Count - 1
                    .Rows.Add()
                    .Rows(i).Height = 30
                    .Rows(i).Cells(2).Value = i + 1
                    .Rows(i).Cells(3).Value = dt.Rows(i).Item("Prd_Name").ToString
                    .Rows(i).Cells(4).Value = dt.Rows(i).Item("Prd_Unit").ToString
                    .Rows(i).Cells(5).Value = dt.Rows(i).Item("Prd_Qty").ToString
                    ' Unit price is the product price plus the service price. Val turns an empty
                    ' text into 0, so 100 and 20 give 120.00, and 100 with no service price gives
                    ' 100.00.
                    .Rows(i).Cells(6).Value = SafeToDoubleString(Val(dt.Rows(i).Item("Prd_Price").ToString) + Val(dt.Rows(i).Item("Prd_PriceSV").ToString), "#,##0.00")
                Next
            End With
            ' Called after all item rows exist, so the total covers every line.
            .CalculateTotal()
            .ShowDialog()
        End With

    End Sub

    ''' <summary>
    ''' Deletes the claim's items first and then the claim, both limited to the current shop. A zero
    ''' affected count at either step stops the delete with a message.
    ''' </summary>
    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs)

        If confirm("คุณต้องการลบใบเคลม ( " & CL_ID & " ) ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub
        ' Proceeds only if the claim exists under this shop.
        Sql = "select count (*) from TB_Claim Where Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND CL_ID='" & CL_ID.Replace("'", "''") & "'"
        If cmd_excuteScalar() > 0 Then
            Try
                'ลบ TB_Claim_Sub
                Sql = "delete from TB_Claim_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND CL_ID='" & CL_ID.Replace("'", "''") & "'"
                ' A claim with no items makes this delete affect 0 rows, so the claim itself is
                ' left in place.
                If cmd_excuteNonquery() = 0 Then
                    msg_confirm("ดำเนินการลบ TB_Claim_Sub ไม่สำเร็จ", "แจ้งเตือน")
                    Exit Sub
                End If

                'ลบ TB_Claim
                Sql = "delete from TB_Claim Where Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND CL_ID='" & CL_ID.Replace("'", "''") & "'"
                If cmd_excuteNonquery() = 0 Then
                    msg_confirm("ดำเนินการไม่สำเร็จ", "แจ้งเตือน")
                    Exit Sub
                End If
                ' Reloads before the success message so the grid no longer shows the deleted
                ' claim.
                Get_Data_To_GridView1()
                msg_ok("ดำเนินการลบ สำเร็จ", "สำเร็จ")

            Catch ex As Exception
            End Try
        End If

    End Sub

    Private Sub Btn_Print_Preview_Click(sender As Object, e As EventArgs) Handles Btn_Print_Preview.Click

        ' Prints the claim from the last clicked row.
        Call Fuc_Print_CL(CL_ID)

    End Sub

    ''' <summary>
    ''' Builds its own report query instead of the grid's. It searches CS_Search with the raw search
    ''' text and keeps only projects linked to the logged-in username through tb_User_Project. It
    ''' inner-joins TB_infrom, so claims without a matching inform record are left out.
    ''' </summary>
    Private Sub Btn_Print_Click(sender As Object, e As EventArgs) Handles Btn_Print.Click
        With frm_Repot_Print_Preview
            Cursor.Current = Cursors.WaitCursor

            Dim conditions As New List(Of String)()
            ' เพิ่มเงื่อนไขวันที่
            conditions.Add("T1.CL_Date >= '" & GetdateStart(DateTimePicker1.Value) & "' AND T1.CL_Date < '" & GetdateStart(DateTimePicker2.Value.AddDays(1)) & "'")

            ' เพิ่มเงื่อนไขคำค้น
            If Not String.IsNullOrEmpty(Txt_Search.Text) Then
                conditions.Add("T2.CS_Search Like '%" & Txt_Search.Text.Replace("'", "''") & "%'")
            End If

            ' เพิ่มเงื่อนไข Username
            conditions.Add("T7.Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "'")

            ' เพิ่มเงื่อนไขโครงการ
            If combo_PJ_Name.Text <> "ทั้งหมด" Then
                conditions.Add("T5.PJ_Name='" & combo_PJ_Name.Text.Replace("'", "''") & "'")
            End If

            ' เพิ่มเงื่อนไขชื่อบ้าน
            If combo_H_Home.Text <> "ทั้งหมด" Then
                conditions.Add("T6.H_Name='" & combo_H_Home.Text.Replace("'", "''") & "'")
            End If

            ' รวมเงื่อนไขทั้งหมดค้นหา
            Dim SqlSearch As String = String.Join(" AND ", conditions)

            ' Returns one row per claim item, ordered by date and then claim id, with customer,
            ' staff, project, home, dealer and inform data for the report.
            Sql = String.Format("
            SELECT 
                Format(T1.CL_Date,'dd MMMM yyyy','TH') AS CL_DateTH, 
                Format(Tif.Repair_Date,'dd MMMM yyyy','TH') AS Repair_DateTH,
                T1.*, T2.*, 
                (T3.FirstName + ' ' + T3.LastName) AS EM_NameLast, 
                (T4.FirstName + ' ' + T4.LastName) AS EM_NameLast_SV, 
                T5.PJ_Name, T6.H_Name, T6.H_ad1, T6.H_ad2, T6.H_ad3, T6.H_ad4, T6.H_ad5, T6.H_ad6, T6.H_ad7, T6.H_Post_ID, 
                T8.*, T9.*
            FROM TB_Claim T1 
            LEFT JOIN TB_Customer T2 ON T1.Cus_ID = T2.CS_ID  
            LEFT JOIN tb_User_Account T3 ON T1.User_EM = T3.Username 
            LEFT JOIN tb_User_Account T4 ON T1.User_SV = T4.Username 
            LEFT JOIN TB_Project T5 ON T1.PJ_ID = T5.PJ_ID 
            LEFT JOIN TB_Home T6 ON T1.Home_ID = T6.H_ID 
            INNER JOIN tb_User_Project T7 ON T1.PJ_ID = T7.PJ_ID 
            LEFT JOIN TB_Claim_Sub T8 ON T1.CL_ID = T8.CL_ID 
            LEFT JOIN TB_Dealer T9 ON T1.DL_ID = T9.DL_ID
            INNER JOIN TB_infrom Tif ON T1.IF_ID = Tif.IF_ID  
            WHERE {0} 
            ORDER BY T1.CL_Date, T1.CL_ID ASC", SqlSearch)

            '----Load Report-------
            Dim report As New Print_Report_Claim
            Dim sqlDataSource1 As New Telerik.Reporting.SqlDataSource()
            ' The report connects through Cn_Report when the setting is empty and through
            ' Cn_Report2 otherwise. The query is the same either way.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                sqlDataSource1.ConnectionString = Cn_Report
                sqlDataSource1.SelectCommand = Sql
            Else
                sqlDataSource1.ConnectionString = Cn_Report2
                sqlDataSource1.SelectCommand = Sql
            End If
            report.DataSource = sqlDataSource1
            .ReportViewer_PrintPreview.ReportSource = report
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()
        End With
    End Sub

End Class
