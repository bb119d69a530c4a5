' Lets the user pick a reservation or a purchase agreement belonging to the customer chosen on
' frm_receipt_create, and turns the pick into a one-line receipt on that form. Each list is filled
' by a Get_Data_To_GridView method. It joins the document table to TB_Customer and left-joins
' tbl_receipt, filtered by a date range, the customer ID and a receipt-status combo. Clicking the
' select column checks the database again for an existing receipt. It then writes the document ID,
' one description line and the bank list into frm_receipt_create and closes this form.
' frm_receipt_create must already hold the customer ID, because every query reads it.
Imports DevExpress.XtraEditors
Partial Public Class frm_receipt_selece_fom_Bil
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Loads the reservations of the current customer into DataGridView1. A reservation counts as
    ''' already receipted when the left join finds a tbl_receipt row whose Bil_Tax_SaleID equals its
    ''' Re_ID.
    ''' </summary>
    Private Sub Get_Data_To_GridView1()
        Try

            Cursor.Current = Cursors.WaitCursor
            With DataGridView1
                ' The three combo options choose between empty Bil_Tax_SaleID (no receipt yet),
                ' non-empty (receipted) and no filter. If the text matches none of them, the query
                ' is not rebuilt and whatever M_cd.Sql already holds is run.
                If Combo_Status_Reservation.Text = "ยังไม่ออกใบเสร็จรับเงิน" Then
                    ' isnull turns a missing receipt into an empty string, so one string test
                    ' separates the two states both here and in the loop below.
                    M_cd.Sql = String.Format("SELECT Format(T1.Re_date,'dd MMMM yy','TH')as Re_DateTH, T1.* , T2.CS_Name, isnull(T3.Bil_Tax_SaleID,'')as Bil_Tax_SaleID FROM TB_Reservation T1 inner join TB_Customer T2 ON T1.Cus_ID=T2.CS_ID Left join tbl_receipt T3 ON T1.Re_ID=T3.Bil_Tax_SaleID Where T1.Re_date Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND T1.Cus_ID='" & Replace(frm_receipt_create.Txt_Cus_ID.Text, "'", "''") & "' AND isnull(T3.Bil_Tax_SaleID,'') ='' ORDER BY T1.Re_Date, T1.PJ_Name,T1.Home_name ASC")
                ElseIf Combo_Status_Reservation.Text = "ออกใบเสร็จรับเงินแล้ว" Then
                    M_cd.Sql = String.Format("SELECT Format(T1.Re_date,'dd MMMM yy','TH')as Re_DateTH, T1.* , T2.CS_Name, isnull(T3.Bil_Tax_SaleID,'')as Bil_Tax_SaleID FROM TB_Reservation T1 inner join TB_Customer T2 ON T1.Cus_ID=T2.CS_ID Left join tbl_receipt T3 ON T1.Re_ID=T3.Bil_Tax_SaleID Where T1.Re_date Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND T1.Cus_ID='" & Replace(frm_receipt_create.Txt_Cus_ID.Text, "'", "''") & "' AND isnull(T3.Bil_Tax_SaleID,'') <>'' ORDER BY T1.Re_Date, T1.PJ_Name,T1.Home_name ASC")
                ElseIf Combo_Status_Reservation.Text = "แสดงทั้งหมด" Then
                    M_cd.Sql = String.Format("SELECT Format(T1.Re_date,'dd MMMM yy','TH')as Re_DateTH, T1.* , T2.CS_Name, isnull(T3.Bil_Tax_SaleID,'')as Bil_Tax_SaleID FROM TB_Reservation T1 inner join TB_Customer T2 ON T1.Cus_ID=T2.CS_ID Left join tbl_receipt T3 ON T1.Re_ID=T3.Bil_Tax_SaleID Where T1.Re_date Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND T1.Cus_ID='" & Replace(frm_receipt_create.Txt_Cus_ID.Text, "'", "''") & "' ORDER BY T1.Re_Date, T1.PJ_Name,T1.Home_name ASC")
                End If
                ' Runs the query last stored in M_cd.Sql.
                Dim dt1 As DataTable = M_cd.cmd_excuteTeDataTable
                ' Clearing before the loop keeps the grid row index equal to the DataTable index
                ' i.
                .Rows.Clear()

                For i As Integer = 0 To dt1.Rows.Count - 1
                    .Rows.Add()
                    .Rows.Item(i).Height = 30
                    ' Column 0 is a running number starting at 1, not a database value.
                    .Rows.Item(i).Cells(0).Value = i + 1
                    .Rows.Item(i).Cells(1).Value = dt1.Rows.Item(i).Item("Re_DateTH").ToString
                    .Rows.Item(i).Cells(2).Value = dt1.Rows.Item(i).Item("PJ_Name").ToString
                    .Rows.Item(i).Cells(3).Value = dt1.Rows.Item(i).Item("Home_name").ToString
                    .Rows.Item(i).Cells(4).Value = dt1.Rows.Item(i).Item("Home_Detail").ToString
                    .Rows.Item(i).Cells(5).Value = dt1.Rows.Item(i).Item("Re_ID").ToString
                    .Rows.Item(i).Cells(6).Value = dt1.Rows.Item(i).Item("Cus_ID").ToString
                    .Rows.Item(i).Cells(7).Value = dt1.Rows.Item(i).Item("CS_Name").ToString
                    ' The price is shown as grouped text with two decimals, for example 1500
                    ' becomes "1,500.00". A null price makes CDbl throw, so loading stops at that
                    ' row and the catch shows the message.
                    .Rows.Item(i).Cells(8).Value = CDbl(dt1.Rows.Item(i).Item("Re_Price")).ToString("#,##0.00")
                    'ดูว่าบัตรใบนี้ไ่ด้ถูกนำไปออกบิลซ้ำอีกหรือเปล่า ถ้าออกซ้ำให้ขึ้นตัวหนังสือสีแดง
                    If dt1.Rows.Item(i).Item("Bil_Tax_SaleID").ToString <> "" Then
                        ' Already-receipted rows only appear in the receipted and show-all modes,
                        ' and there they are marked red in cells 5, 8 and 9.
                        .Rows.Item(i).Cells(5).Style.ForeColor = Color.Red
                        .Rows.Item(i).Cells(8).Style.ForeColor = Color.Red
                        .Rows.Item(i).Cells(9).Style.ForeColor = Color.Red
                    End If
                Next
            End With
        Catch ex As Exception
            M_cd.msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' Placed after the Try block so the wait cursor is reset even when loading failed.
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Handles the select click on a reservation row and hands it to frm_receipt_create.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        Try
            With DataGridView1
                ' RowIndex is -1 for the header row, and only the column headed with the select
                ' caption acts, so clicks elsewhere do nothing.
                If e.RowIndex >= 0 AndAlso .Columns(e.ColumnIndex).HeaderText = "เลือก" Then

                    ' Cell 5 holds Re_ID as loaded by Get_Data_To_GridView1.
                    Dim Re_ID As String = .Rows(e.RowIndex).Cells(5).Value
                    'เช็คว่าใบหนี้นี้ได้ถูกสร้างไปเป็นใบเสร็จรับเงินแล้วหรือยัง
                    M_cd.Sql = String.Format("SELECT T1.Re_ID, isnull(T2.Bil_Tax_ID,'')as Bil_Tax_ID, isnull(T2.Bil_Tax_SaleID,'')as Bil_Tax_SaleID FROM TB_Reservation T1 Left join tbl_receipt T2 ON T1.Re_ID=T2.Bil_Tax_SaleID Where  T1.Re_ID='" & Replace(Re_ID, "'", "''") & "'")
                    ' The check runs against the database rather than the red colouring, because a
                    ' receipt may have been made after the list was loaded.
                    Dim DT_Check As DataTable = M_cd.cmd_excuteTeDataTable
                    ' No row means the reservation no longer exists. A row with a non-empty
                    ' Bil_Tax_SaleID means it is already receipted, and Bil_Tax_ID is shown in the
                    ' warning. Either case leaves frm_receipt_create untouched.
                    If DT_Check.Rows.Count > 0 Then
                        If DT_Check.Rows.Item(0).Item("Bil_Tax_SaleID").ToString <> "" Then
                            M_cd.msg_confirm("ใบจองนี้ได้นำไปออกใบเสร็จรับเงินแล้ว (" & DT_Check.Rows.Item(0).Item("Bil_Tax_ID").ToString & ") !" & vbNewLine & vbNewLine & "ไม่สามารถนำไปออกซ้ำได้", "แจ้งเตือน")
                            Exit Sub
                        End If
                    Else
                        M_cd.msg_confirm("ไม่พบใบจองนี้ในระะบบ !", "แจ้งเตือน")
                        Exit Sub
                    End If

                    ' Builds the line text from project, home name and home detail, for example
                    ' project P, home A1, detail D gives the prefix followed by "(P A1 D)".
                    Dim des As String = "ค่าจอง-มัดจำ (" & .Rows(e.RowIndex).Cells(2).Value & " " & .Rows(e.RowIndex).Cells(3).Value & " " & .Rows(e.RowIndex).Cells(4).Value & ")"
                    ' Converts the formatted price text from cell 8 back to a number.
                    Dim Sums As Double = .Rows(e.RowIndex).Cells(8).Value

                    With frm_receipt_create
                        ' Stores the reservation ID on the receipt form, which links the receipt
                        ' to this document.
                        .Txt_Bil_ID_Form_Service.Text = Re_ID

                        'ส่งเข้า GridView แบบไม่มีราคามัดจำ
                        With .DataGridView1
                            ' The receipt grid is cleared first, so it holds only this one line
                            ' and earlier lines are discarded.
                            .Rows.Clear()
                            Dim index As Integer = .Rows.Count
                            .Rows.Add()
                            .Rows(index).Height = 30
                            ' index is the row count read right after clearing, so the line number
                            ' written here is index + 1.
                            .Rows(index).Cells(2).Value = index + 1
                            .Rows(index).Cells(3).Value = des
                            .Rows(index).Cells(4).Value = "1.00"
                            .Rows(index).Cells(5).Value = "-"
                            ' Cells 6 and 8 both receive the full amount, with "1.00" in cell 4
                            ' and "0.00" in cell 7.
                            .Rows(index).Cells(6).Value = Sums.ToString("#,##0.00")
                            .Rows(index).Cells(7).Value = "0.00"
                            .Rows(index).Cells(8).Value = Sums.ToString("#,##0.00")
                        End With

                        ' Called after the row is filled so the receipt form recalculates from the
                        ' new line.
                        .Calcurator_Gridview()

                        'Load ธนาคาร
                        M_cd.Sql = "select Distinct (Book_Name+' '+Book_Loca)as Book_Name from TB_Book_Bank Where Book_Status='เปิดใช้' AND Activate1='1' Order by Book_Name ASC"
                        ' Fills Combo_Book_Name with open bank books flagged Activate1 for
                        ' reservations. The purchase path uses Activate2 instead.
                        M_cd.cmd_excuteComboBoxAndListBox(.Combo_Book_Name)
                    End With

                    ' Closing only after all values are written means frm_receipt_create is
                    ' complete when this form disappears.
                    Me.Close()
                End If
            End With
        Catch ex As Exception
            M_cd.msg_confirm("เลือกรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

    ''' <summary>
    ''' The Focused test limits reloading to changes made by the user, not to code setting the
    ''' combo.
    ''' </summary>
    Private Sub Combo_Status_Purchase_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Status_Purchase.SelectedIndexChanged
        If Combo_Status_Purchase.Focused Then
            Get_Data_To_GridView2()
        End If
    End Sub

    Private Sub Btn_search_Data1_Click(sender As Object, e As EventArgs) Handles Btn_search_Data1.Click
        Get_Data_To_GridView2()
    End Sub
    ''' <summary>
    ''' Same as Get_Data_To_GridView1 but for TB_Purchase_agreement, keyed on Pu_ID, dated by
    ''' Pu_Date and filtered by DateTimePicker3 and DateTimePicker4.
    ''' </summary>
    Private Sub Get_Data_To_GridView2()
        Try

            Cursor.Current = Cursors.WaitCursor
            With DataGridView2
                If Combo_Status_Purchase.Text = "ยังไม่ออกใบเสร็จรับเงิน" Then
                    M_cd.Sql = String.Format("SELECT Format(T1.Pu_date,'dd MMMM yy','TH')as Pu_DateTH, T1.* , T2.CS_Name, isnull(T3.Bil_Tax_SaleID,'')as Bil_Tax_SaleID FROM TB_Purchase_agreement T1 inner join TB_Customer T2 ON T1.Cus_ID=T2.CS_ID Left join tbl_receipt T3 ON T1.Pu_ID=T3.Bil_Tax_SaleID Where T1.Pu_Date Between '" & M_gn.GetdateStart(DateTimePicker3.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker4.Value) & "' AND T1.Cus_ID='" & Replace(frm_receipt_create.Txt_Cus_ID.Text, "'", "''") & "' AND isnull(T3.Bil_Tax_SaleID,'') ='' ORDER BY T1.Pu_Date, T1.PJ_Name,T1.Home_name ASC")
                ElseIf Combo_Status_Purchase.Text = "ออกใบเสร็จรับเงินแล้ว" Then
                    M_cd.Sql = String.Format("SELECT Format(T1.Pu_date,'dd MMMM yy','TH')as Pu_DateTH, T1.* , T2.CS_Name, isnull(T3.Bil_Tax_SaleID,'')as Bil_Tax_SaleID FROM TB_Purchase_agreement T1 inner join TB_Customer T2 ON T1.Cus_ID=T2.CS_ID Left join tbl_receipt T3 ON T1.Pu_ID=T3.Bil_Tax_SaleID Where T1.Pu_Date Between '" & M_gn.GetdateStart(DateTimePicker3.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker4.Value) & "' AND T1.Cus_ID='" & Replace(frm_receipt_create.Txt_Cus_ID.Text, "'", "''") & "' AND isnull(T3.Bil_Tax_SaleID,'') <>'' ORDER BY T1.Pu_Date, T1.PJ_Name,T1.Home_name ASC")
                ElseIf Combo_Status_Purchase.Text = "แสดงทั้งหมด" Then
                    M_cd.Sql = String.Format("SELECT Format(T1.Pu_date,'dd MMMM yy','TH')as Pu_DateTH, T1.* , T2.CS_Name, isnull(T3.Bil_Tax_SaleID,'')as Bil_Tax_SaleID FROM TB_Purchase_agreement T1 inner join TB_Customer T2 ON T1.Cus_ID=T2.CS_ID Left join tbl_receipt T3 ON T1.Pu_ID=T3.Bil_Tax_SaleID Where T1.Pu_Date Between '" & M_gn.GetdateStart(DateTimePicker3.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker4.Value) & "' AND T1.Cus_ID='" & Replace(frm_receipt_create.Txt_Cus_ID.Text, "'", "''") & "' ORDER BY T1.Pu_Date, T1.PJ_Name,T1.Home_name ASC")
                End If

                Dim dt1 As DataTable = M_cd.cmd_excuteTeDataTable
                .Rows.Clear()

                For i As Integer = 0 To dt1.Rows.Count - 1
                    .Rows.Add()
                    .Rows.Item(i).Height = 30
                    .Rows.Item(i).Cells(0).Value = i + 1
                    .Rows.Item(i).Cells(1).Value = dt1.Rows.Item(i).Item("Pu_DateTH").ToString
                    .Rows.Item(i).Cells(2).Value = dt1.Rows.Item(i).Item("PJ_Name").ToString
                    .Rows.Item(i).Cells(3).Value = dt1.Rows.Item(i).Item("Home_name").ToString
                    .Rows.Item(i).Cells(4).Value = dt1.Rows.Item(i).Item("Home_Detail").ToString
                    .Rows.Item(i).Cells(5).Value = dt1.Rows.Item(i).Item("Pu_ID").ToString
                    .Rows.Item(i).Cells(6).Value = dt1.Rows.Item(i).Item("Cus_ID").ToString
                    .Rows.Item(i).Cells(7).Value = dt1.Rows.Item(i).Item("CS_Name").ToString

                    ' The amount column shows Pu_H_Deposit, which the select handler later copies
                    ' into the receipt line.
                    .Rows.Item(i).Cells(8).Value = CDbl(dt1.Rows.Item(i).Item("Pu_H_Deposit")).ToString("#,##0.00")
                    'ดูว่าบัตรใบนี้ไ่ด้ถูกนำไปออกบิลซ้ำอีกหรือเปล่า ถ้าออกซ้ำให้ขึ้นตัวหนังสือสีแดง
                    If dt1.Rows.Item(i).Item("Bil_Tax_SaleID").ToString <> "" Then
                        .Rows.Item(i).Cells(5).Style.ForeColor = Color.Red
                        .Rows.Item(i).Cells(8).Style.ForeColor = Color.Red
                        .Rows.Item(i).Cells(9).Style.ForeColor = Color.Red
                    End If
                Next
            End With
        Catch ex As Exception
            M_cd.msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Mirrors the reservation select handler for purchase agreements, differing in its table, key,
    ''' description prefix and bank flag.
    ''' </summary>
    Private Sub DataGridView2_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick
        Try
            With DataGridView2
                If e.RowIndex >= 0 AndAlso .Columns(e.ColumnIndex).HeaderText = "เลือก" Then

                    ' Although named Re_ID, this holds the Pu_ID from cell 5.
                    Dim Re_ID As String = .Rows(e.RowIndex).Cells(5).Value
                    'เช็คว่าใบหนี้นี้ได้ถูกสร้างไปเป็นใบเสร็จรับเงินแล้วหรือยัง
                    M_cd.Sql = String.Format("SELECT T1.Pu_ID, isnull(T2.Bil_Tax_ID,'')as Bil_Tax_ID, isnull(T2.Bil_Tax_SaleID,'')as Bil_Tax_SaleID FROM TB_Purchase_agreement T1 Left join tbl_receipt T2 ON T1.Pu_ID=T2.Bil_Tax_SaleID Where  T1.Pu_ID='" & Replace(Re_ID, "'", "''") & "'")
                    Dim DT_Check As DataTable = M_cd.cmd_excuteTeDataTable
                    If DT_Check.Rows.Count > 0 Then
                        If DT_Check.Rows.Item(0).Item("Bil_Tax_SaleID").ToString <> "" Then
                            M_cd.msg_confirm("ใบสัญญานี้ได้นำไปออกใบเสร็จรับเงินแล้ว (" & DT_Check.Rows.Item(0).Item("Bil_Tax_ID").ToString & ") !" & vbNewLine & vbNewLine & "ไม่สามารถนำไปออกซ้ำได้", "แจ้งเตือน")
                            Exit Sub
                        End If
                    Else
                        M_cd.msg_confirm("ไม่พบใบจองนี้ในระะบบ !", "แจ้งเตือน")
                        Exit Sub
                    End If

                    Dim des As String = "ค่าทำสัญญา-มัดจำ (" & .Rows(e.RowIndex).Cells(2).Value & " " & .Rows(e.RowIndex).Cells(3).Value & " " & .Rows(e.RowIndex).Cells(4).Value & ")"
                    ' As with reservations, the formatted deposit text in cell 8 becomes the
                    ' receipt amount.
                    Dim Sums As Double = .Rows(e.RowIndex).Cells(8).Value

                    With frm_receipt_create
                        .Txt_Bil_ID_Form_Service.Text = Re_ID

                        'ส่งเข้า GridView แบบไม่มีราคามัดจำ
                        With .DataGridView1
                            .Rows.Clear()
                            Dim index As Integer = .Rows.Count
                            .Rows.Add()
                            .Rows(index).Height = 30
                            .Rows(index).Cells(2).Value = index + 1
                            .Rows(index).Cells(3).Value = des
                            .Rows(index).Cells(4).Value = "1.00"
                            .Rows(index).Cells(5).Value = "-"
                            .Rows(index).Cells(6).Value = Sums.ToString("#,##0.00")
                            .Rows(index).Cells(7).Value = "0.00"
                            .Rows(index).Cells(8).Value = Sums.ToString("#,##0.00")
                        End With

                        .Calcurator_Gridview()

                        'Load ธนาคาร
                        M_cd.Sql = "select Distinct (Book_Name+' '+Book_Loca)as Book_Name from TB_Book_Bank Where Book_Status='เปิดใช้' AND Activate2='1' Order by Book_Name ASC"
                        M_cd.cmd_excuteComboBoxAndListBox(.Combo_Book_Name)

                    End With

                    Me.Close()
                End If
            End With
        Catch ex As Exception
            M_cd.msg_confirm("เลือกรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
    End Sub
    ''' <summary>
    ''' As with the purchase combo, the Focused guard stops reloads triggered by code.
    ''' </summary>
    Private Sub Combo_Home_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Home_Name.SelectedIndexChanged
        If Combo_Home_Name.Focused Then
            Get_Data_To_GridView3()
        End If
    End Sub

    Private Sub Combo_Status_Num_Of_Pay_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Status_Num_Of_Pay.SelectedIndexChanged
        If Combo_Status_Num_Of_Pay.Focused Then
            Get_Data_To_GridView3()
        End If
    End Sub

    ''' <summary>
    ''' Resets both filters to their defaults before loading. The combos are not focused while the
    ''' button is clicked, so their change handlers skip loading and the list is loaded exactly
    ''' once, by the call below.
    ''' </summary>
    Private Sub Btn_search_Data3_Click(sender As Object, e As EventArgs) Handles Btn_search_Data3.Click
        Combo_Home_Name.Text = "ทั้งหมด"
        Combo_Status_Num_Of_Pay.Text = "ยังไม่ออกใบเสร็จรับเงิน"
        Get_Data_To_GridView3()
    End Sub
End Class
