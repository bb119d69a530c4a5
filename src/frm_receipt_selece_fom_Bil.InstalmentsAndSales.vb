' Fills two grids on this selector form with a customer's installment payments and home sales,
' each filtered by whether a receipt already exists, and hands a chosen installment to
' frm_receipt_create. The customer ID comes from frm_receipt_create.Txt_Cus_ID. Every query is
' written into the shared Sql field just before cmd_excuteTeDataTable or
' cmd_excuteComboBoxAndListBox is called, so that assignment must stay directly ahead of each
' call. An installment counts as receipted when a tbl_receipt row has a Bil_Tax_SaleID equal to
' Pu_ID, a hyphen and Num_of_Pay. Clicking the select column on DataGridView3 checks the sale and
' receipt state, writes one receipt line into the receipt form, loads its bank list and closes
' this form.
Imports DevExpress.XtraEditors
Partial Public Class frm_receipt_selece_fom_Bil
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Rebuilds DataGridView3 from scratch with one row per installment of the current customer,
    ''' then appends a total row. The two combo boxes together choose one of six query texts.
    ''' </summary>
    Private Sub Get_Data_To_GridView3()
        Try
            Cursor.Current = Cursors.WaitCursor
            Dim Sum_1 As Double
            Dim Format_Number_1 As String

            With Me.DataGridView3

                ' The home combo value "ทั้งหมด" skips the house-name filter. Any other text is
                ' matched exactly against TB_Home.H_Name in the Else branch.
                If Combo_Home_Name.Text = "ทั้งหมด" Then
                    If Combo_Status_Num_Of_Pay.Text = "ยังไม่ออกใบเสร็จรับเงิน" Then
                        ' The left join to tbl_receipt leaves Bil_Tax_SaleID empty when no receipt
                        ' carries this installment's key, so "= ''" keeps only unreceipted
                        ' installments; e.g. Pu_ID "P01" with Num_of_Pay "2" matches a receipt ID
                        ' of "P01-2". Doubling single quotes keeps the customer ID inside the SQL
                        ' literal, and Format with 'TH' produces the Thai-culture date text shown
                        ' in column 8.
                        Sql = String.Format("SELECT T1.* ,T5.H_Name, T2.CS_Name, isnull(T4.Bil_Tax_SaleID,'')as Bil_Tax_SaleID, T3.Num_of_Pay, Format(T3.Num_date_Pay,'dd MMMM yyyy','TH')as Num_date_PayTH, isnull(T6.S_Bil_ID ,'')as S_Bil_ID   FROM TB_Purchase_agreement T1 inner join TB_Customer T2 ON T1.Cus_ID=T2.CS_ID inner join TB_Purchase_numofpay T3 ON T1.Pu_ID=T3.Pu_ID Left join tbl_receipt T4 ON (T3.Pu_ID+'-'+ T3.Num_of_Pay)=T4.Bil_Tax_SaleID inner join TB_Home T5 ON T1.Home_ID=T5.H_ID Left join TB_Home_Sale T6 ON T5.H_ID=T6.S_H_ID Where T1.Cus_ID='{0}' AND isnull(T4.Bil_Tax_SaleID,'') ='' ORDER BY T1.PJ_Name, T1.Home_name , T3.Num_date_Pay ASC", frm_receipt_create.Txt_Cus_ID.Text.Replace("'", "''"))

                    ElseIf Combo_Status_Num_Of_Pay.Text = "ออกใบเสร็จรับเงินแล้ว" Then
                        ' Same query with "<> ''", so only installments that already have a
                        ' receipt remain.
                        Sql = String.Format("SELECT T1.* ,T5.H_Name, T2.CS_Name, isnull(T4.Bil_Tax_SaleID,'')as Bil_Tax_SaleID, T3.Num_of_Pay, Format(T3.Num_date_Pay,'dd MMMM yyyy','TH')as Num_date_PayTH, isnull(T6.S_Bil_ID ,'')as S_Bil_ID   FROM TB_Purchase_agreement T1 inner join TB_Customer T2 ON T1.Cus_ID=T2.CS_ID inner join TB_Purchase_numofpay T3 ON T1.Pu_ID=T3.Pu_ID Left join tbl_receipt T4 ON (T3.Pu_ID+'-'+ T3.Num_of_Pay)=T4.Bil_Tax_SaleID inner join TB_Home T5 ON T1.Home_ID=T5.H_ID Left join TB_Home_Sale T6 ON T5.H_ID=T6.S_H_ID Where T1.Cus_ID='{0}' AND isnull(T4.Bil_Tax_SaleID,'') <>'' ORDER BY T1.PJ_Name, T1.Home_name , T3.Num_date_Pay ASC", frm_receipt_create.Txt_Cus_ID.Text.Replace("'", "''"))
                    ElseIf Combo_Status_Num_Of_Pay.Text = "แสดงทั้งหมด" Then
                        ' No receipt condition here: every installment of the customer is listed,
                        ' receipted or not.
                        Sql = String.Format("SELECT T1.* ,T5.H_Name, T2.CS_Name, isnull(T4.Bil_Tax_SaleID,'')as Bil_Tax_SaleID, T3.Num_of_Pay, Format(T3.Num_date_Pay,'dd MMMM yyyy','TH')as Num_date_PayTH, isnull(T6.S_Bil_ID ,'')as S_Bil_ID   FROM TB_Purchase_agreement T1 inner join TB_Customer T2 ON T1.Cus_ID=T2.CS_ID inner join TB_Purchase_numofpay T3 ON T1.Pu_ID=T3.Pu_ID Left join tbl_receipt T4 ON (T3.Pu_ID+'-'+ T3.Num_of_Pay)=T4.Bil_Tax_SaleID inner join TB_Home T5 ON T1.Home_ID=T5.H_ID Left join TB_Home_Sale T6 ON T5.H_ID=T6.S_H_ID Where T1.Cus_ID='{0}' ORDER BY T1.PJ_Name, T1.Home_name , T3.Num_date_Pay ASC", frm_receipt_create.Txt_Cus_ID.Text.Replace("'", "''"))

                    End If
                    'แบ่งเฉพาะ
                Else
                    If Combo_Status_Num_Of_Pay.Text = "ยังไม่ออกใบเสร็จรับเงิน" Then
                        ' Adds the exact house-name match; the name is quote-doubled the same way
                        ' as the customer ID.
                        Sql = String.Format("SELECT T1.* ,T5.H_Name, T2.CS_Name, isnull(T4.Bil_Tax_SaleID,'')as Bil_Tax_SaleID, T3.Num_of_Pay, Format(T3.Num_date_Pay,'dd MMMM yyyy','TH')as Num_date_PayTH, isnull(T6.S_Bil_ID ,'')as S_Bil_ID   FROM TB_Purchase_agreement T1 inner join TB_Customer T2 ON T1.Cus_ID=T2.CS_ID inner join TB_Purchase_numofpay T3 ON T1.Pu_ID=T3.Pu_ID Left join tbl_receipt T4 ON (T3.Pu_ID+'-'+ T3.Num_of_Pay)=T4.Bil_Tax_SaleID inner join TB_Home T5 ON T1.Home_ID=T5.H_ID Left join TB_Home_Sale T6 ON T5.H_ID=T6.S_H_ID Where T1.Cus_ID='{0}' AND isnull(T4.Bil_Tax_SaleID,'') ='' AND T5.H_Name='{1}' ORDER BY T1.PJ_Name, T5.H_Name , T3.Num_date_Pay ASC", frm_receipt_create.Txt_Cus_ID.Text.Replace("'", "''"), Combo_Home_Name.Text.Replace("'", "''"))


                    ElseIf Combo_Status_Num_Of_Pay.Text = "ออกใบเสร็จรับเงินแล้ว" Then
                        Sql = String.Format("SELECT T1.* ,T5.H_Name, T2.CS_Name, isnull(T4.Bil_Tax_SaleID,'')as Bil_Tax_SaleID, T3.Num_of_Pay, Format(T3.Num_date_Pay,'dd MMMM yyyy','TH')as Num_date_PayTH, isnull(T6.S_Bil_ID ,'')as S_Bil_ID   FROM TB_Purchase_agreement T1 inner join TB_Customer T2 ON T1.Cus_ID=T2.CS_ID inner join TB_Purchase_numofpay T3 ON T1.Pu_ID=T3.Pu_ID Left join tbl_receipt T4 ON (T3.Pu_ID+'-'+ T3.Num_of_Pay)=T4.Bil_Tax_SaleID inner join TB_Home T5 ON T1.Home_ID=T5.H_ID Left join TB_Home_Sale T6 ON T5.H_ID=T6.S_H_ID Where T1.Cus_ID='{0}' AND isnull(T4.Bil_Tax_SaleID,'') <>'' AND T5.H_Name='{1}' ORDER BY T1.PJ_Name, T5.H_Name , T3.Num_date_Pay ASC", frm_receipt_create.Txt_Cus_ID.Text.Replace("'", "''"), Combo_Home_Name.Text.Replace("'", "''"))

                    ElseIf Combo_Status_Num_Of_Pay.Text = "แสดงทั้งหมด" Then
                        Sql = String.Format("SELECT T1.* ,T5.H_Name, T2.CS_Name, isnull(T4.Bil_Tax_SaleID,'')as Bil_Tax_SaleID, T3.Num_of_Pay, Format(T3.Num_date_Pay,'dd MMMM yyyy','TH')as Num_date_PayTH, isnull(T6.S_Bil_ID ,'')as S_Bil_ID   FROM TB_Purchase_agreement T1 inner join TB_Customer T2 ON T1.Cus_ID=T2.CS_ID inner join TB_Purchase_numofpay T3 ON T1.Pu_ID=T3.Pu_ID Left join tbl_receipt T4 ON (T3.Pu_ID+'-'+ T3.Num_of_Pay)=T4.Bil_Tax_SaleID inner join TB_Home T5 ON T1.Home_ID=T5.H_ID Left join TB_Home_Sale T6 ON T5.H_ID=T6.S_H_ID Where T1.Cus_ID='{0}' AND T5.H_Name='{1}' ORDER BY T1.PJ_Name, T5.H_Name , T3.Num_date_Pay ASC", frm_receipt_create.Txt_Cus_ID.Text.Replace("'", "''"), Combo_Home_Name.Text.Replace("'", "''"))
                    End If
                End If
                ' Runs the query just placed in Sql. The grid is cleared only after this returns,
                ' so a failing query leaves the old rows on screen.
                Dim Data As DataTable = cmd_excuteTeDataTable()

                .Rows.Clear()

                ' Row i of the table fills grid row i, which relies on each Add after Clear
                ' appending at index i. Column 0 holds a 1-based running number.
                For i As Integer = 0 To Data.Rows.Count - 1
                    .Rows.Add()
                    .Rows(i).Height = 28
                    .Rows(i).Cells(0).Value = i + 1
                    .Rows(i).Cells(1).Value = Data.Rows(i)("PJ_Name").ToString
                    .Rows(i).Cells(2).Value = Data.Rows(i)("H_Name").ToString
                    .Rows(i).Cells(3).Value = Data.Rows(i)("Home_Detail").ToString
                    .Rows(i).Cells(4).Value = Data.Rows(i)("Pu_ID").ToString
                    .Rows(i).Cells(5).Value = Data.Rows(i)("Cus_ID").ToString
                    .Rows(i).Cells(6).Value = Data.Rows(i)("CS_Name").ToString
                    .Rows(i).Cells(7).Value = Data.Rows(i)("Num_of_Pay").ToString
                    .Rows(i).Cells(8).Value = Data.Rows(i)("Num_date_PayTH").ToString
                    ' The price is stored in the grid as formatted text. A DBNull price makes CDbl
                    ' throw, and the Catch then reports it with only the earlier rows filled.
                    .Rows(i).Cells(9).Value = CDbl(Data.Rows(i)("Pu_instalment_Price")).ToString("#,##0.00")

                    ' Red marks an installment that already has a receipt. Green marks one without
                    ' a receipt whose house has a TB_Home_Sale row with a bill ID. Rows with
                    ' neither keep the default colour.
                    If Not Data.Rows(i)("Bil_Tax_SaleID").ToString = "" Then
                        .Rows(i).Cells(7).Style.ForeColor = Color.Red
                        .Rows(i).Cells(8).Style.ForeColor = Color.Red
                        .Rows(i).Cells(9).Style.ForeColor = Color.Red
                        .Rows(i).Cells(10).Style.ForeColor = Color.Red
                    Else
                        If Not Data.Rows(i)("S_Bil_ID").ToString = "" Then
                            .Rows(i).Cells(7).Style.ForeColor = Color.Green
                            .Rows(i).Cells(8).Style.ForeColor = Color.Green
                            .Rows(i).Cells(9).Style.ForeColor = Color.Green
                            .Rows(i).Cells(10).Style.ForeColor = Color.Green
                        End If
                    End If

                Next
            End With

            ' The sum is taken over column 9 before the total row is added, so the total does not
            ' count itself.
            Sum_1 = Sum_Column_DataGridView(DataGridView3, 9)
            Format_Number_1 = "###,###,##0.00"

            'แถว สรุปยอดรวม
            With Me.DataGridView3
                ' Rows.Count read before Add is the index the new total row receives when rows are
                ' appended at the end. The label goes in column 8, beside the amount in column 9.
                Dim Last_Row As Integer = .Rows.Count
                .Rows.Add()
                .Rows(Last_Row).Height = 25
                .Rows(Last_Row).Cells(8).Value = "ยอดรวม"
                .Rows(Last_Row).Cells(8).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Rows(Last_Row).Cells(9).Value = Format(Sum_1, Format_Number_1)

                .Rows(Last_Row).Cells(8).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                .Rows(Last_Row).Cells(9).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
            End With

        Catch ex As Exception
            ' Any failure while loading or totalling ends here with the message. The cursor is
            ' still reset below because the Catch does not rethrow.
            msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Any error in this handler ends the click with a message.
    ''' </summary>
    Private Sub DataGridView3_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellContentClick
        Try
            With Me.DataGridView3
                ' Only clicks on a data row (RowIndex 0 or more, which excludes the header) in the
                ' column whose header text is "เลือก" go on. The total row passes this test, but
                ' its column 4 is empty, so the next check stops it.
                If e.RowIndex >= 0 AndAlso .Columns(e.ColumnIndex).HeaderText = "เลือก" Then
                    'เอาไว้ เรียก ใบเสร็จภายใน

                    If Not (.Rows(e.RowIndex).Cells(4).Value = "") Then 'เริ่ม CHECK งวดที่ต้องการ
                        Dim Pu_ID As String
                        'ต้อง check ข้อมูล
                        Pu_ID = .Rows(e.RowIndex).Cells(4).Value
                        ' Looks up the installments of the clicked purchase together with its
                        ' house's sale bill ID. If the house has a sale bill, the purchase counts
                        ' as closed and no installment receipt may be made.
                        Sql = String.Format("SELECT T1.Pu_ID, isnull(T1.Num_of_Pay,'')as Num_of_Pay, isnull(T2.Bil_Tax_SaleID,'')as Bil_Tax_SaleID, isnull(T4.S_Bil_ID,'')as S_Bil_ID FROM TB_Purchase_numofpay T1 Left join tbl_receipt T2 ON (T1.Pu_ID+'-'+ T1.Num_of_Pay)=T2.Bil_Tax_SaleID Left join TB_Purchase_agreement T3 ON T1.Pu_ID=T3.Pu_ID Left join TB_Home_Sale T4 ON T3.Home_ID=T4.S_H_ID Where T1.Pu_ID='{0}'", Pu_ID.Replace("'", "''"))
                        Dim Data_4 As DataTable = cmd_excuteTeDataTable()

                        ' Only the first row is checked. If the query returns no rows, Rows(0)
                        ' throws and the Catch reports it.
                        If Not Data_4.Rows(0)("S_Bil_ID").ToString = "" Then
                            msg_confirm("กระบวนการได้(ปิดการขายแล้ว) !" & vbCrLf & vbCrLf & "ไม่สามารถดำเนินการได้", "แจ้งเตือน")
                            Exit Sub
                        End If
                        '--------------------------------------------------------------------------------------------  จบ

                        Dim Bill_ID_From_Test As String
                        Dim Pri_Test As Double

                        ' Builds the same key used in the receipt join: column 4 (Pu_ID), then
                        ' "-", then column 7 (Num_of_Pay). For example, "P01" and "2" give
                        ' "P01-2".
                        Bill_ID_From_Test = .Rows(e.RowIndex).Cells(4).Value & "-" & .Rows(e.RowIndex).Cells(7).Value
                        ' The WHERE on Bil_Tax_SaleID filters on the left-joined receipt column,
                        ' so rows come back only when a receipt with this key exists. An empty
                        ' result means the installment is still free to receipt.
                        Sql = String.Format("SELECT T1.Pu_ID, isnull(T1.Num_of_Pay,'')as Num_of_Pay, isnull(T2.Bil_Tax_SaleID,'')as Bil_Tax_SaleID, isnull(T4.S_Bil_ID,'')as S_Bil_ID FROM TB_Purchase_numofpay T1 Left join tbl_receipt T2 ON (T1.Pu_ID+'-'+ T1.Num_of_Pay)=T2.Bil_Tax_SaleID Left join TB_Purchase_agreement T3 ON T1.Pu_ID=T3.Pu_ID Left join TB_Home_Sale T4 ON T3.Home_ID=T4.S_H_ID Where  Bil_Tax_SaleID='{0}'", Bill_ID_From_Test.Replace("'", "''"))
                        Dim Data As DataTable = cmd_excuteTeDataTable()

                        If Data.Rows.Count > 0 Then
                            If Not Data.Rows(0)("Bil_Tax_SaleID").ToString = "" Then
                                msg_confirm("งวดการชำระที่ (" & Data.Rows(0)("Num_of_Pay").ToString & ") ได้นำไปออกใบเสร็จรับเงินแล้ว !" & vbCrLf & vbCrLf & "ไม่สามารถนำไปออกซ้ำได้", "แจ้งเตือน")
                                Exit Sub
                            End If
                        Else

                            ' The receipt line text is assembled from the installment number,
                            ' date, house name and project name exactly as displayed in the grid.
                            Dim Back_Male As String = "ค่างวดที่" & .Rows(e.RowIndex).Cells(7).Value & " วันที่ " & .Rows(e.RowIndex).Cells(8).Value & " (ชื่อบ้าน" & .Rows(e.RowIndex).Cells(2).Value & " โครงการ" & .Rows(e.RowIndex).Cells(1).Value & ")"

                            ' Column 9 holds the "#,##0.00" text written by Get_Data_To_GridView3.
                            ' Assigning it to a Double converts it back to a number, which is
                            ' formatted again for the receipt.
                            Pri_Test = .Rows(e.RowIndex).Cells(9).Value

                            With frm_receipt_create

                                ' Passes the installment key to the receipt form; this is the same
                                ' key whose absence from tbl_receipt was just confirmed.
                                .Txt_Bil_ID_Form_Service.Text = Bill_ID_From_Test

                                'เริ่มทำใส่ Datagridview ของ  ฟอร์ม ใบเสร็จ

                                With frm_receipt_create.DataGridView1
                                    ' Clearing first means any line already on the receipt is
                                    ' replaced by this single installment line.
                                    .Rows.Clear()
                                    Dim Num_i As Integer = .Rows.Count

                                    .Rows.Add()
                                    .Rows(Num_i).Height = 30

                                    .Rows(Num_i).Cells(2).Value = Num_i + 1
                                    .Rows(Num_i).Cells(3).Value = Back_Male
                                    ' The line gets quantity 1.00 and unit "-", with the
                                    ' installment amount as both unit price and line total, and
                                    ' 0.00 in column 7.
                                    .Rows(Num_i).Cells(4).Value = "1.00"
                                    .Rows(Num_i).Cells(5).Value = "-"
                                    .Rows(Num_i).Cells(6).Value = Pri_Test.ToString("#,##0.00")
                                    .Rows(Num_i).Cells(7).Value = "0.00"
                                    .Rows(Num_i).Cells(8).Value = Pri_Test.ToString("#,##0.00")


                                End With
                                'จบ datagridview
                                frm_receipt_create.Calcurator_Gridview()

                                'โหลด ธนาคาร
                                '----------------------------------------------------------------------------------------------------
                                Sql = "select Distinct (Book_Name+' '+Book_Loca)as Book_Name from TB_Book_Bank Where Book_Status='เปิดใช้' AND Activate3='1' Order by Book_Name ASC"
                                ' Loads the receipt form's bank combo from the Sql set on the line
                                ' above. It lists distinct book name plus location for books whose
                                ' status is 'เปิดใช้' and whose Activate3 is '1'.
                                cmd_excuteComboBoxAndListBox(.Combo_Book_Name)
                                '----------------------------------------------------------------------------------------------------

                            End With

                            ' The selector closes only on this path. The two blocked cases exit
                            ' without closing, so the user can pick another row.
                            Me.Close()


                        End If

                    End If
                End If
            End With
        Catch ex As Exception
            msg_confirm("เลือกรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

    ''' <summary>
    ''' Reloads DataGridView4 only while Combo_Status_Purchase has focus. Index changes made while
    ''' that control is not focused do not requery.
    ''' </summary>
    Private Sub Combo_Status_Sale_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo_Status_Sale.SelectedIndexChanged
        If Combo_Status_Purchase.Focused Then
            Get_Data_To_GridView4()
        End If
    End Sub

    Private Sub Btn_Reset_Sale_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Reset_Sale.Click
        Get_Data_To_GridView4()
    End Sub


    ''' <summary>
    ''' Rebuilds DataGridView4 with the customer's home sales. A sale counts as receipted when
    ''' tbl_receipt has a row whose Bil_Tax_SaleID equals the sale's S_Bil_ID, and
    ''' Combo_Status_Purchase picks unreceipted, receipted or all. Unlike DataGridView3, this grid
    ''' has no total row.
    ''' </summary>
    Private Sub Get_Data_To_GridView4()
        Try
            Cursor.Current = Cursors.WaitCursor

            With Me.DataGridView4

                If Combo_Status_Purchase.Text = "ยังไม่ออกใบเสร็จรับเงิน" Then
                    ' Sales are ordered by sale date first, then by project and house name. The
                    ' inner joins drop any sale whose customer or purchase agreement row is
                    ' missing.
                    Sql = String.Format("SELECT T3.Cus_ID, T2.CS_Name, T3.PJ_Name, T4.H_Name, T4.H_Detail, Format(T1.S_Date,'dd MMMM yyyy','TH')as S_DateTH, T1.* , isnull(T5.Bil_Tax_SaleID  ,'')as Bil_Tax_SaleID FROM TB_Home_Sale T1 inner join TB_Customer T2 ON T1.S_Cus_ID=T2.CS_ID inner join TB_Purchase_agreement T3 ON T1.S_Pu_ID=T3.Pu_ID  Left join TB_Home T4 ON T1.S_H_ID=T4.H_ID   Left join tbl_receipt T5 ON T1.S_Bil_ID=T5.Bil_Tax_SaleID Where T3.Cus_ID='{0}' AND isnull(T5.Bil_Tax_SaleID,'') ='' ORDER BY T1.S_Date, T3.PJ_Name,T4.H_Name ASC", frm_receipt_create.Txt_Cus_ID.Text.Replace("'", "''"))
                ElseIf Combo_Status_Purchase.Text = "ออกใบเสร็จรับเงินแล้ว" Then
                    Sql = String.Format("SELECT T3.Cus_ID, T2.CS_Name, T3.PJ_Name, T4.H_Name, T4.H_Detail, Format(T1.S_Date,'dd MMMM yyyy','TH')as S_DateTH, T1.* , isnull(T5.Bil_Tax_SaleID  ,'')as Bil_Tax_SaleID FROM TB_Home_Sale T1 inner join TB_Customer T2 ON T1.S_Cus_ID=T2.CS_ID inner join TB_Purchase_agreement T3 ON T1.S_Pu_ID=T3.Pu_ID  Left join TB_Home T4 ON T1.S_H_ID=T4.H_ID   Left join tbl_receipt T5 ON T1.S_Bil_ID=T5.Bil_Tax_SaleID Where  T3.Cus_ID='{0}' AND isnull(T5.Bil_Tax_SaleID,'') <>'' ORDER BY T1.S_Date, T3.PJ_Name,T4.H_Name ASC", frm_receipt_create.Txt_Cus_ID.Text.Replace("'", "''"))
                ElseIf Combo_Status_Purchase.Text = "แสดงทั้งหมด" Then
                    Sql = String.Format("SELECT T3.Cus_ID, T2.CS_Name, T3.PJ_Name, T4.H_Name, T4.H_Detail, Format(T1.S_Date,'dd MMMM yyyy','TH')as S_DateTH, T1.* , isnull(T5.Bil_Tax_SaleID  ,'')as Bil_Tax_SaleID FROM TB_Home_Sale T1 inner join TB_Customer T2 ON T1.S_Cus_ID=T2.CS_ID inner join TB_Purchase_agreement T3 ON T1.S_Pu_ID=T3.Pu_ID  Left join TB_Home T4 ON T1.S_H_ID=T4.H_ID   Left join tbl_receipt T5 ON T1.S_Bil_ID=T5.Bil_Tax_SaleID Where  T3.Cus_ID='{0}' ORDER BY T1.S_Date, T3.PJ_Name,T4.H_Name ASC", frm_receipt_create.Txt_Cus_ID.Text.Replace("'", "''"))
                End If

                    ' As in Get_Data_To_GridView3, the grid is cleared only after the query
                    ' returns, so the old rows stay if it fails.
                    Dim Data As DataTable = cmd_excuteTeDataTable()

                    .Rows.Clear()

                    For i As Integer = 0 To Data.Rows.Count - 1
                        .Rows.Add()
                        .Rows(i).Height = 30
                        .Rows(i).Cells(0).Value = i + 1
                        .Rows(i).Cells(1).Value = Data.Rows(i)("PJ_Name").ToString
                        .Rows(i).Cells(2).Value = Data.Rows(i)("H_name").ToString
                        .Rows(i).Cells(3).Value = Data.Rows(i)("H_Detail").ToString
                        .Rows(i).Cells(4).Value = Data.Rows(i)("S_Pu_ID").ToString
                        .Rows(i).Cells(5).Value = Data.Rows(i)("Cus_ID").ToString
                        .Rows(i).Cells(6).Value = Data.Rows(i)("CS_Name").ToString
                        ' Column 7 shows the sale's bill ID and column 9 its price, formatted from
                        ' S_Price_Sale. A DBNull price throws, and the Catch reports it.
                        .Rows(i).Cells(7).Value = Data.Rows(i)("S_Bil_ID").ToString
                        .Rows(i).Cells(8).Value = Data.Rows(i)("S_DateTH").ToString
                        .Rows(i).Cells(9).Value = CDbl(Data.Rows(i)("S_Price_Sale")).ToString("#,##0.00")

                        ' Only receipted sales are coloured red; this grid has no green state.
                        If Not Data.Rows(i)("Bil_Tax_SaleID").ToString = "" Then
                            .Rows(i).Cells(7).Style.ForeColor = Color.Red
                            .Rows(i).Cells(8).Style.ForeColor = Color.Red
                            .Rows(i).Cells(9).Style.ForeColor = Color.Red

                        End If

                    Next

            End With


        Catch ex As Exception
            msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' Runs both after success and after the Catch message, since the Catch does not rethrow.
        Cursor.Current = Cursors.Default
    End Sub

End Class
