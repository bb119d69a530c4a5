' Lists the instalments of purchase agreements for the customer named in Txt_Cus_Name, filtered by
' home name and receipt status, and lets the user print an instalment's receipt or start creating
' one. Get_Data_To_GridView1 is the single loader; Activated, the filter combos and the reset
' button all call it. A click in the select column copies that row into shared fields and opens a
' context menu. The menu's Opening handler and both menu actions read those fields, so a row must
' be clicked before either action runs. The modal dialogs opened from here trigger a reload
' through Activated when they close.
Imports System.ComponentModel
Public Class frm_instalment_NumOfpay
    ''' <summary>
    ''' The name box is read-only, so the name only changes through the customer selection dialog.
    ''' Setting the status text to the third item makes the first load unfiltered by status.
    ''' </summary>
    Private Sub frm_instalment_List_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Txt_Cus_Name.ReadOnly = True
        Combo_Status_Num_Of_Pay.Items.Clear()
        Combo_Status_Num_Of_Pay.Items.Add("ยังไม่ออกใบเสร็จรับเงิน")
        Combo_Status_Num_Of_Pay.Items.Add("ออกใบเสร็จรับเงินแล้ว")
        Combo_Status_Num_Of_Pay.Items.Add("แสดงทั้งหมด")
        Combo_Status_Num_Of_Pay.Text = "แสดงทั้งหมด"
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            '###########################################################################
            'Column Width
            .Columns(0).Width = 40
            .Columns(1).Width = 50
            .Columns(8).Width = 80
        End With
    End Sub

    ''' <summary>
    ''' Get_Data_To_GridView1 sets this flag while it runs and leaves it True after a failure. The
    ''' Activated event raised when the error message closes then does not rerun the failing query
    ''' in an endless loop.
    ''' </summary>
    Private Skip_Next_Activated_Reload As Boolean
    Private Sub frm_instalment_List_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' The grid reloads every time the form is activated, including when a dialog opened from
        ' here closes, except the activation that follows a load error message. This is how new
        ' receipts and the chosen customer show up.
        If Skip_Next_Activated_Reload Then
            ' Cleared so that only one activation is skipped; the next activation reloads
            ' normally.
            Skip_Next_Activated_Reload = False
            Exit Sub
        End If
        Get_Data_To_GridView1()
    End Sub

    ''' <summary>
    ''' When this modal dialog closes, the form is activated again and Activated reloads the grid
    ''' with whatever name is now in Txt_Cus_Name.
    ''' </summary>
    Private Sub Txt_Cus_Name_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_Cus_Name.ButtonClick
        With frm_customer_select
            .Text = "เลือกรายชื่อลูกค้าใบชำระงวด"
            .ShowDialog()
        End With
    End Sub

    Private Sub Combo_Home_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Home_Name.SelectedIndexChanged
        ' The Focused check limits reloads to changes the user makes. When code sets Text, as the
        ' reset button does, this handler does not also query.
        If Combo_Home_Name.Focused = True Then
            Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Combo_Status_Num_Of_Pay_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Status_Num_Of_Pay.SelectedIndexChanged
        ' Same guard as the home combo, so programmatic status changes do not cause an extra
        ' query.
        If Combo_Status_Num_Of_Pay.Focused = True Then
            Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Btn_search_Data3_Click(sender As Object, e As EventArgs) Handles Btn_search_Data3.Click
        ' Resets the name and both filters, then reloads once; the combo handlers stay idle
        ' because the combos are not focused.
        Txt_Cus_Name.Text = ""
        Combo_Home_Name.Text = "ทั้งหมด"
        Combo_Status_Num_Of_Pay.Text = "แสดงทั้งหมด"
        Get_Data_To_GridView1()
    End Sub
    ''' <summary>
    ''' Picks one of six queries, home filter (all or one name) by status filter, rebuilds the grid
    ''' rows, colours them and appends a total row. A receipt belongs to an instalment when its
    ''' Bil_Tax_SaleID equals Pu_ID + '-' + Num_of_Pay: agreement "P001", instalment "3" gives
    ''' "P001-3".
    ''' </summary>
    Friend Sub Get_Data_To_GridView1()
        Try
            Skip_Next_Activated_Reload = True ' Set until the search ends without an error, so an activation from an error message does not search again.
            Cursor.Current = Cursors.WaitCursor
            With DataGridView1
                ' With the home combo at its all value, no H_Name condition is added and rows sort
                ' by T1.Home_name; the other branch filters and sorts by T5.H_Name.
                If Combo_Home_Name.Text = "ทั้งหมด" Then
                    If Combo_Status_Num_Of_Pay.Text = "ยังไม่ออกใบเสร็จรับเงิน" Then
                        ' The status filters test the receipt key after isnull: empty keeps
                        ' instalments with no receipt, non-empty keeps receipted ones, and the
                        ' third item adds no condition. Quotes are doubled so a name with an
                        ' apostrophe stays inside the SQL literal.
                        M_cd.Sql = String.Format("SELECT T1.* ,T5.H_Name, T2.CS_Name, isnull(T4.Bil_Tax_SaleID,'')as Bil_Tax_SaleID, T3.Num_of_Pay, Format(T3.Num_date_Pay,'dd MMMM yyyy','TH')as Num_date_PayTH, isnull(T6.S_Bil_ID ,'')as S_Bil_ID , isnull(T4.Bil_Tax_ID,'')as Bil_Tax_ID  FROM TB_Purchase_agreement T1 inner join TB_Customer T2 ON T1.Cus_ID=T2.CS_ID inner join TB_Purchase_numofpay T3 ON T1.Pu_ID=T3.Pu_ID Left join tbl_receipt T4 ON (T3.Pu_ID+'-'+ T3.Num_of_Pay)=T4.Bil_Tax_SaleID inner join TB_Home T5 ON T1.Home_ID=T5.H_ID Left join TB_Home_Sale T6 ON T5.H_ID=T6.S_H_ID Where T2.CS_Name='" & Replace(Txt_Cus_Name.Text, "'", "''") & "' AND isnull(T4.Bil_Tax_SaleID,'') ='' ORDER BY T1.PJ_Name, T1.Home_name , T3.Num_date_Pay ASC")
                    ElseIf Combo_Status_Num_Of_Pay.Text = "ออกใบเสร็จรับเงินแล้ว" Then
                        M_cd.Sql = String.Format("SELECT T1.* ,T5.H_Name, T2.CS_Name, isnull(T4.Bil_Tax_SaleID,'')as Bil_Tax_SaleID, T3.Num_of_Pay, Format(T3.Num_date_Pay,'dd MMMM yyyy','TH')as Num_date_PayTH, isnull(T6.S_Bil_ID ,'')as S_Bil_ID , isnull(T4.Bil_Tax_ID,'')as Bil_Tax_ID  FROM TB_Purchase_agreement T1 inner join TB_Customer T2 ON T1.Cus_ID=T2.CS_ID inner join TB_Purchase_numofpay T3 ON T1.Pu_ID=T3.Pu_ID Left join tbl_receipt T4 ON (T3.Pu_ID+'-'+ T3.Num_of_Pay)=T4.Bil_Tax_SaleID inner join TB_Home T5 ON T1.Home_ID=T5.H_ID Left join TB_Home_Sale T6 ON T5.H_ID=T6.S_H_ID Where T2.CS_Name='" & Replace(Txt_Cus_Name.Text, "'", "''") & "' AND isnull(T4.Bil_Tax_SaleID,'') <>'' ORDER BY T1.PJ_Name, T1.Home_name , T3.Num_date_Pay ASC")
                    ElseIf Combo_Status_Num_Of_Pay.Text = "แสดงทั้งหมด" Then
                        M_cd.Sql = String.Format("SELECT T1.* ,T5.H_Name, T2.CS_Name, isnull(T4.Bil_Tax_SaleID,'')as Bil_Tax_SaleID, T3.Num_of_Pay, Format(T3.Num_date_Pay,'dd MMMM yyyy','TH')as Num_date_PayTH, isnull(T6.S_Bil_ID ,'')as S_Bil_ID , isnull(T4.Bil_Tax_ID,'')as Bil_Tax_ID  FROM TB_Purchase_agreement T1 inner join TB_Customer T2 ON T1.Cus_ID=T2.CS_ID inner join TB_Purchase_numofpay T3 ON T1.Pu_ID=T3.Pu_ID Left join tbl_receipt T4 ON (T3.Pu_ID+'-'+ T3.Num_of_Pay)=T4.Bil_Tax_SaleID inner join TB_Home T5 ON T1.Home_ID=T5.H_ID Left join TB_Home_Sale T6 ON T5.H_ID=T6.S_H_ID Where T2.CS_Name='" & Replace(Txt_Cus_Name.Text, "'", "''") & "' ORDER BY T1.PJ_Name, T1.Home_name , T3.Num_date_Pay ASC")
                    End If
                    ' The grid is cleared before filling, so grid row i always matches table row
                    ' i.
                    Dim Dt_Data As DataTable = M_cd.cmd_excuteTeDataTable()
                    Dim i As Integer
                    .Rows.Clear()
                    For i = 0 To Dt_Data.Rows.Count - 1
                        .Rows.Add()
                        .Rows(i).Height = 28
                        ' Column 1 is a 1-based running number; columns 5 and 6 carry Pu_ID and
                        ' Cus_ID for the click handler.
                        .Rows(i).Cells(1).Value = i + 1
                        .Rows(i).Cells(2).Value = Dt_Data.Rows(i).Item("PJ_Name").ToString
                        .Rows(i).Cells(3).Value = Dt_Data.Rows(i).Item("H_Name").ToString
                        .Rows(i).Cells(4).Value = Dt_Data.Rows(i).Item("Home_Detail").ToString
                        .Rows(i).Cells(5).Value = Dt_Data.Rows(i).Item("Pu_ID").ToString
                        .Rows(i).Cells(6).Value = Dt_Data.Rows(i).Item("Cus_ID").ToString
                        .Rows(i).Cells(7).Value = Dt_Data.Rows(i).Item("CS_Name").ToString
                        .Rows(i).Cells(8).Value = Dt_Data.Rows(i).Item("Num_of_Pay").ToString
                        .Rows(i).Cells(9).Value = Dt_Data.Rows(i).Item("Num_date_PayTH").ToString
                        ' The price is converted to Double and formatted with separators: 12500
                        ' becomes "12,500.00".
                        .Rows(i).Cells(10).Value = CDbl(Dt_Data.Rows(i).Item("Pu_instalment_Price")).ToString("#,##0.00")
                        .Rows(i).Cells(11).Value = Dt_Data.Rows(i).Item("Bil_Tax_ID").ToString
                        ' A receipt turns the row red, including column 11, which holds the
                        ' receipt id. Otherwise a non-empty S_Bil_ID for the home turns it green.
                        ' A receipt wins over a sale, and rows with neither keep the default
                        ' colour.
                        If Dt_Data.Rows(i).Item("Bil_Tax_SaleID").ToString <> "" Then
                            .Rows(i).Cells(0).Style.ForeColor = Color.Red
                            .Rows(i).Cells(7).Style.ForeColor = Color.Red
                            .Rows(i).Cells(8).Style.ForeColor = Color.Red
                            .Rows(i).Cells(9).Style.ForeColor = Color.Red
                            .Rows(i).Cells(10).Style.ForeColor = Color.Red
                            .Rows(i).Cells(11).Style.ForeColor = Color.Red
                        ElseIf Dt_Data.Rows(i).Item("S_Bil_ID").ToString <> "" Then
                            .Rows(i).Cells(0).Style.ForeColor = Color.Green
                            .Rows(i).Cells(7).Style.ForeColor = Color.Green
                            .Rows(i).Cells(8).Style.ForeColor = Color.Green
                            .Rows(i).Cells(9).Style.ForeColor = Color.Green
                            .Rows(i).Cells(10).Style.ForeColor = Color.Green
                        End If
                    Next
                Else
                    ' Same three status filters as above, plus an exact match on the chosen home
                    ' name.
                    If Combo_Status_Num_Of_Pay.Text = "ยังไม่ออกใบเสร็จรับเงิน" Then
                        M_cd.Sql = String.Format("SELECT T1.* ,T5.H_Name, T2.CS_Name, isnull(T4.Bil_Tax_SaleID,'')as Bil_Tax_SaleID, T3.Num_of_Pay, Format(T3.Num_date_Pay,'dd MMMM yyyy','TH')as Num_date_PayTH, isnull(T6.S_Bil_ID ,'')as S_Bil_ID , isnull(T4.Bil_Tax_ID,'')as Bil_Tax_ID  FROM TB_Purchase_agreement T1 inner join TB_Customer T2 ON T1.Cus_ID=T2.CS_ID inner join TB_Purchase_numofpay T3 ON T1.Pu_ID=T3.Pu_ID Left join tbl_receipt T4 ON (T3.Pu_ID+'-'+ T3.Num_of_Pay)=T4.Bil_Tax_SaleID inner join TB_Home T5 ON T1.Home_ID=T5.H_ID Left join TB_Home_Sale T6 ON T5.H_ID=T6.S_H_ID Where T2.CS_Name='" & Replace(Txt_Cus_Name.Text, "'", "''") & "' AND isnull(T4.Bil_Tax_SaleID,'') ='' AND T5.H_Name='" & Replace(Combo_Home_Name.Text, "'", "''") & "' ORDER BY T1.PJ_Name, T5.H_Name , T3.Num_date_Pay ASC")
                    ElseIf Combo_Status_Num_Of_Pay.Text = "ออกใบเสร็จรับเงินแล้ว" Then
                        M_cd.Sql = String.Format("SELECT T1.* ,T5.H_Name, T2.CS_Name, isnull(T4.Bil_Tax_SaleID,'')as Bil_Tax_SaleID, T3.Num_of_Pay, Format(T3.Num_date_Pay,'dd MMMM yyyy','TH')as Num_date_PayTH, isnull(T6.S_Bil_ID ,'')as S_Bil_ID , isnull(T4.Bil_Tax_ID,'')as Bil_Tax_ID  FROM TB_Purchase_agreement T1 inner join TB_Customer T2 ON T1.Cus_ID=T2.CS_ID inner join TB_Purchase_numofpay T3 ON T1.Pu_ID=T3.Pu_ID Left join tbl_receipt T4 ON (T3.Pu_ID+'-'+ T3.Num_of_Pay)=T4.Bil_Tax_SaleID inner join TB_Home T5 ON T1.Home_ID=T5.H_ID Left join TB_Home_Sale T6 ON T5.H_ID=T6.S_H_ID Where T2.CS_Name='" & Replace(Txt_Cus_Name.Text, "'", "''") & "' AND isnull(T4.Bil_Tax_SaleID,'') <>'' AND T5.H_Name='" & Replace(Combo_Home_Name.Text, "'", "''") & "' ORDER BY T1.PJ_Name, T5.H_Name , T3.Num_date_Pay ASC")
                    ElseIf Combo_Status_Num_Of_Pay.Text = "แสดงทั้งหมด" Then
                        M_cd.Sql = String.Format("SELECT T1.* ,T5.H_Name, T2.CS_Name, isnull(T4.Bil_Tax_SaleID,'')as Bil_Tax_SaleID, T3.Num_of_Pay, Format(T3.Num_date_Pay,'dd MMMM yyyy','TH')as Num_date_PayTH, isnull(T6.S_Bil_ID ,'')as S_Bil_ID , isnull(T4.Bil_Tax_ID,'')as Bil_Tax_ID  FROM TB_Purchase_agreement T1 inner join TB_Customer T2 ON T1.Cus_ID=T2.CS_ID inner join TB_Purchase_numofpay T3 ON T1.Pu_ID=T3.Pu_ID Left join tbl_receipt T4 ON (T3.Pu_ID+'-'+ T3.Num_of_Pay)=T4.Bil_Tax_SaleID inner join TB_Home T5 ON T1.Home_ID=T5.H_ID Left join TB_Home_Sale T6 ON T5.H_ID=T6.S_H_ID Where T2.CS_Name='" & Replace(Txt_Cus_Name.Text, "'", "''") & "' AND T5.H_Name='" & Replace(Combo_Home_Name.Text, "'", "''") & "' ORDER BY T1.PJ_Name, T5.H_Name , T3.Num_date_Pay ASC")
                    End If
                    Dim Dt_Data As DataTable = M_cd.cmd_excuteTeDataTable()
                    Dim i As Integer
                    .Rows.Clear()
                    ' Same fill loop as the all-homes branch; a change to the column layout must
                    ' be made in both loops.
                    For i = 0 To Dt_Data.Rows.Count - 1
                        .Rows.Add()
                        .Rows(i).Height = 28
                        .Rows(i).Cells(1).Value = i + 1
                        .Rows(i).Cells(2).Value = Dt_Data.Rows(i).Item("PJ_Name").ToString
                        .Rows(i).Cells(3).Value = Dt_Data.Rows(i).Item("H_Name").ToString
                        .Rows(i).Cells(4).Value = Dt_Data.Rows(i).Item("Home_Detail").ToString
                        .Rows(i).Cells(5).Value = Dt_Data.Rows(i).Item("Pu_ID").ToString
                        .Rows(i).Cells(6).Value = Dt_Data.Rows(i).Item("Cus_ID").ToString
                        .Rows(i).Cells(7).Value = Dt_Data.Rows(i).Item("CS_Name").ToString
                        .Rows(i).Cells(8).Value = Dt_Data.Rows(i).Item("Num_of_Pay").ToString
                        .Rows(i).Cells(9).Value = Dt_Data.Rows(i).Item("Num_date_PayTH").ToString
                        .Rows(i).Cells(10).Value = CDbl(Dt_Data.Rows(i).Item("Pu_instalment_Price")).ToString("#,##0.00")
                        .Rows(i).Cells(11).Value = Dt_Data.Rows(i).Item("Bil_Tax_ID").ToString
                        If Dt_Data.Rows(i).Item("Bil_Tax_SaleID").ToString <> "" Then
                            .Rows(i).Cells(0).Style.ForeColor = Color.Red
                            .Rows(i).Cells(7).Style.ForeColor = Color.Red
                            .Rows(i).Cells(8).Style.ForeColor = Color.Red
                            .Rows(i).Cells(9).Style.ForeColor = Color.Red
                            .Rows(i).Cells(10).Style.ForeColor = Color.Red
                            .Rows(i).Cells(11).Style.ForeColor = Color.Red
                        ElseIf Dt_Data.Rows(i).Item("S_Bil_ID").ToString <> "" Then
                            .Rows(i).Cells(0).Style.ForeColor = Color.Green
                            .Rows(i).Cells(7).Style.ForeColor = Color.Green
                            .Rows(i).Cells(8).Style.ForeColor = Color.Green
                            .Rows(i).Cells(9).Style.ForeColor = Color.Green
                            .Rows(i).Cells(10).Style.ForeColor = Color.Green
                        End If
                    Next
                End If
            End With
            '##################################################################################
            'Sum Detail Column
            Dim Sum_Amount As Double = Sum_Column_DataGridView(DataGridView1, 10)
            ' Pattern for the total: 20500 becomes "20,500.00".
            Dim Str_Format As String = "###,###,##0.00"
            With DataGridView1
                ' The total row goes after the data rows at index Rows.Count, with its label in
                ' column 9 and the sum in column 10. Its column 5 stays empty, so the click
                ' handler ignores it.
                Dim iRow As Int32 = .Rows.Count
                .Rows.Add()
                .Rows(iRow).Height = 25
                .Rows(iRow).Cells(9).Value = "ยอดรวม"
                .Rows(iRow).Cells(9).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Rows(iRow).Cells(10).Value = Format(Sum_Amount, Str_Format)
                .Rows(iRow).Cells(9).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                .Rows(iRow).Cells(10).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
            End With
            '##################################################################################
            Skip_Next_Activated_Reload = False
        Catch ex As Exception
            ' Kept True so the activation that follows closing msg_confirm skips the reload.
            Skip_Next_Activated_Reload = True
            msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' Outside the Try, so the cursor is restored after success and after failure.
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Both item texts are reset on every opening before one is changed, so a suffix from the
        ' last opening never carries over.
        Btn_Print_Preview.Text = "1. พิมพ์ใบเสร็จรับเงิน" : Btn_Open_Create.Text = "2. ออกใบเสร็จรับเงิน"
        ' Bil_Tax_ID comes from the last clicked row. Without a receipt only creation is enabled;
        ' with a receipt only printing is.
        If Bil_Tax_ID = "" Then
            Btn_Open_Create.Enabled = True : Btn_Print_Preview.Text = "1. พิมพ์ใบเสร็จรับเงิน(ยังไม่ได้รับชำระงวด)" : Btn_Print_Preview.Enabled = False
        Else
            Btn_Print_Preview.Enabled = True : Btn_Open_Create.Text = "2. ออกใบเสร็จรับเงิน(รายการนี้ชำระแล้ว)" : Btn_Open_Create.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Shared between the cell click and the menu handlers, always holding the last clicked row.
    ''' Num_of_Pay holds the combined key such as "P001-3", not the bare instalment number.
    ''' </summary>
    Dim Pu_ID, Num_of_Pay, Detail, Bil_Tax_ID As String, instalment_Price As Double
    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        Try
            With DataGridView1
                ' Only the column with this header text reacts; clicks elsewhere do nothing.
                If .Columns(e.ColumnIndex).HeaderText = "เลือก" Then
                    ' The total row's column 5 is Nothing, which VB treats as equal to "", so
                    ' clicking it exits without showing the menu.
                    If .Rows(e.RowIndex).Cells(5).Value = "" Then Exit Try
                    ' Detail becomes the receipt's line text, built from the instalment number,
                    ' due date, home name and project name.
                    Pu_ID = .Rows(e.RowIndex).Cells(5).Value : Num_of_Pay = .Rows(e.RowIndex).Cells(5).Value & "-" & .Rows(e.RowIndex).Cells(8).Value : Detail = "ค่างวดที่" & .Rows(e.RowIndex).Cells(8).Value & " วันที่ " & .Rows(e.RowIndex).Cells(9).Value & " (ชื่อบ้าน" & .Rows(e.RowIndex).Cells(3).Value & " โครงการ" & .Rows(e.RowIndex).Cells(2).Value & ")" : instalment_Price = .Rows(e.RowIndex).Cells(10).Value : Bil_Tax_ID = .Rows(e.RowIndex).Cells(11).Value
                    ' The menu opens at the mouse position in screen coordinates.
                    Dim point As Point = New Point(MousePosition.X, MousePosition.Y)
                    ContextMenuStrip1.Show(point)
                End If
            End With
        Catch ex As Exception
            ' Any error while reading the row is ignored and no menu appears.
            Exit Try
        End Try
    End Sub

    Private Sub Btn_Print_Preview_Click(sender As Object, e As EventArgs) Handles Btn_Print_Preview.Click
        Cursor.Current = Cursors.WaitCursor
        With frm_Repot_Print_Preview
            Cursor.Current = Cursors.WaitCursor
            ' The same receipt query serves two purposes: it is the report's SelectCommand and it
            ' is run once here to fill computed fields. It joins the receipt header with shop,
            ' customer and detail lines.
            M_cd.Sql = String.Format("Select FORMAT(TIV.Bil_Tax_Date,'dd MMMM yyyy','TH')as Bil_DateTH,FORMAT(TIV.Bil_Tax_DateCheck,'dd MMMM yyyy','TH')as DateCheckTH,* from tbl_receipt TIV inner join tb_Shop TSH ON TIV.Bil_Tax_Shop_ID=TSH.Shop_ID inner join tb_Customer TC ON TIV.Bil_Tax_CusID=TC.CS_ID inner join tbl_receipt_detail TIVS ON TIV.Bil_Tax_ID=TIVS.BilS_Tax_ID Where TIV.Bil_Tax_ID='" & Replace(Bil_Tax_ID, "'", "''") & "'")
            Dim printreport As New Print_Preview_Bil_receipt
            Dim SqlDataSource As New Telerik.Reporting.SqlDataSource
            ' An empty setting selects Cn_Report and any other value Cn_Report2; the SELECT is the
            ' same either way.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                SqlDataSource.ConnectionString = M_cnreport.Cn_Report
                SqlDataSource.SelectCommand = M_cd.Sql
            Else
                SqlDataSource.ConnectionString = M_cnreport.Cn_Report2
                SqlDataSource.SelectCommand = M_cd.Sql
            End If
            Dim Money_Ext As New MoneyExt
            ' Runs M_cd.Sql, still the receipt query, and reads only the first row. Printing is
            ' only enabled when Bil_Tax_ID is non-empty.
            With M_cd.cmd_excuteTeDataTable()
                ' The net amount is also written out in Thai words for the amount-in-words field.
                Dim NetPrice As Double = .Rows(0).Item("Bil_Tax_PriceSNext_Vat")
                printreport.Txt_Money_TH.Value = "( " & Money_Ext.NumberToThaiWord(NetPrice) & " )"
                ' For the cash payment type the cheque date field is blanked.
                If .Rows(0).Item("Bil_Tax_Type_Sale").ToString = "เงินสด" Then
                    printreport.Txt_DateCheckTH.Value = ""
                End If
                ' This printout always carries the copy label in the master/copy field.
                printreport.Txt_Mater_Coppy.Value = "สำเนา"
            End With
            ' The data source is attached before RefreshReport. Closing the modal viewer activates
            ' this form and reloads the grid.
            printreport.DataSource = SqlDataSource
            .ReportViewer_PrintPreview.ReportSource = printreport
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()
        End With
    End Sub

    Private Sub Btn_Open_Create_Click(sender As Object, e As EventArgs) Handles Btn_Open_Create.Click
        ' Fetches every instalment of the clicked agreement. Sale status and customer come from
        ' the agreement, so row 0 stands for all of them.
        M_cd.Sql = String.Format("SELECT T1.Pu_ID, isnull(T1.Num_of_Pay,'')as Num_of_Pay, isnull(T2.Bil_Tax_SaleID,'')as Bil_Tax_SaleID, isnull(T4.S_Bil_ID,'')as S_Bil_ID, T3.Cus_ID FROM TB_Purchase_numofpay T1 Left join tbl_receipt T2 ON (T1.Pu_ID+'-'+ T1.Num_of_Pay)=T2.Bil_Tax_SaleID Left join TB_Purchase_agreement T3 ON T1.Pu_ID=T3.Pu_ID Left join TB_Home_Sale T4 ON T3.Home_ID=T4.S_H_ID Where T1.Pu_ID='" & Replace(Pu_ID, "'", "''") & "'")
        Dim Dt_Pay As DataTable = M_cd.cmd_excuteTeDataTable()
        ' A home with a sale bill (the green rows) blocks receipt creation and shows a message
        ' instead.
        If Dt_Pay.Rows(0).Item("S_Bil_ID").ToString <> "" Then
            msg_confirm("กระบวนการได้ (ปิดการขายแล้ว) !" & vbCrLf & vbCrLf & "ไม่สามารถดำเนินการได้", "แจ้งเตือน")
            Exit Sub
        End If
        ' Loads the customer from the agreement's Cus_ID rather than from the grid.
        M_cd.Sql = String.Format("SELECT * FROM TB_Customer Where CS_ID='" & Replace(Dt_Pay.Rows(0).Item("Cus_ID").ToString, "'", "''") & "'")
        Dim Dt_Customer As DataTable = M_cd.cmd_excuteTeDataTable()
        With frm_receipt_create
            ' Passes the combined key, for example "P001-3", which the list's receipt join
            ' compares with Bil_Tax_SaleID.
            .Txt_Bil_ID_Form_Service.Text = Num_of_Pay
            .Txt_Cus_ID.Text = Dt_Customer.Rows(0).Item("CS_ID").ToString
            .Txt_CusName.Text = Dt_Customer.Rows(0).Item("CS_Name").ToString
            ' Address parts are joined with single spaces; empty parts leave extra spaces.
            .Txt_CusAdd.Text = Dt_Customer.Rows(0).Item("CS_ad1").ToString & " " & Dt_Customer.Rows(0).Item("CS_ad2").ToString & " " & Dt_Customer.Rows(0).Item("CS_ad3").ToString & " " & Dt_Customer.Rows(0).Item("CS_ad4").ToString & " " & Dt_Customer.Rows(0).Item("CS_ad5").ToString & " " & Dt_Customer.Rows(0).Item("CS_ad6").ToString & " " & Dt_Customer.Rows(0).Item("CS_ad7").ToString & " " & Dt_Customer.Rows(0).Item("CS_Post_ID").ToString
            .DateTimePicker1.Value = Today
            .Txt_Bil_ID.Enabled = True
            .Txt_Bil_ID_Form_Service.Enabled = True
            ' The collector defaults to the full name shown on the main form.
            .Combo_EM_Money.Text = Frm_main.Lbl_User_Ful_Name.Text
            .Combo_Type_M.Items.Clear()
            .Combo_Type_M.Items.Add("เงินสด")
            .Combo_Type_M.Items.Add("โอน")
            .Combo_Type_M.Text = "เงินสด"
            .Combo_Type_Vat.Items.Clear()
            .Combo_Type_Vat.Items.Add("ราคารวมภาษี")
            .Combo_Type_Vat.Items.Add("ราคาไม่รวมภาษี")
            .Combo_Type_Vat.Text = "ราคารวมภาษี"
            ' Fills the bank book combo with distinct name-and-location pairs, filtered by status
            ' and the Activate3 flag and sorted by name.
            M_cd.Sql = "select Distinct (Book_Name+' '+Book_Loca)as Book_Name from TB_Book_Bank Where Book_Status='เปิดใช้' AND Activate3='1' Order by Book_Name ASC"
            M_cd.cmd_excuteComboBoxAndListBox(.Combo_Book_Name)
            With .DataGridView1
                ' The receipt form's grid is cleared, so the new receipt has one line, row 0,
                ' numbered 1. The instalment price goes into columns 6 and 8, for example
                ' "12,500.00" in both, with fixed values in columns 4, 5 and 7.
                .Rows.Clear()
                Dim iRow As Int32 = .Rows.Count
                .Rows.Add()
                .Rows(iRow).Height = 30
                .Rows(iRow).Cells(2).Value = iRow + 1
                .Rows(iRow).Cells(3).Value = Detail
                .Rows(iRow).Cells(4).Value = "1.00"
                .Rows(iRow).Cells(5).Value = "-"
                .Rows(iRow).Cells(6).Value = instalment_Price.ToString("#,##0.00")
                .Rows(iRow).Cells(7).Value = "0.00"
                .Rows(iRow).Cells(8).Value = instalment_Price.ToString("#,##0.00")
            End With
            ' Called after the line is filled so it works on that row before the form is shown.
            frm_receipt_create.Calcurator_Gridview()
            ' Modal; when it closes, Activated reloads the list, and a row that now has a receipt
            ' turns red.
            .ShowDialog()
        End With
    End Sub
End Class
