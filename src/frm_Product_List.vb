' Lists products from TB_Product in a grid, filtered by product group and search text, and sends
' the grid's row buttons to either an edit dialog or a delete. Loading the form fills the group
' combo with the distinct P_GrName values plus the entry ทั้งหมด, then fills the grid through
' Get_Data_To_GridView1, which the Search button and the Enter key in txt_Search also call. A cell
' click stores the row's ID and name in the two form fields. The edit path then loads the full
' record into frm_Product_ad and shows it modally, while the delete path blocks IDs still used in
' tbl_MR_item and otherwise confirms, deletes and reloads.
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.ListView
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Window

Public Class frm_Product_List
    ''' <summary>
    ''' P_ID_Select and P_Name_Select come from grid columns 2 and 3; Open_frm_Product_ad and
    ''' Btn_Delete_Items treat an empty ID as "nothing selected".
    ''' </summary>
    Dim P_ID_Select As String = ""
    Dim P_Name_Select As String = ""
    Private Sub frm_Product_List_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        ' Clearing first leaves the list holding only the query's groups plus the one entry added
        ' below.
        Txt_Prd_Group.Items.Clear()
        Cursor.Current = Cursors.WaitCursor
        M_cd.Sql = "select Distinct P_GrName from TB_Product Order by P_GrName ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_Prd_Group)
        ' ทั้งหมด is added after the groups and then selected, so the first grid load takes the
        ' unfiltered branch in Get_Data_To_GridView1.
        Txt_Prd_Group.Items.Add("ทั้งหมด")
        Txt_Prd_Group.Text = "ทั้งหมด"
        Get_Data_To_GridView1()
    End Sub

    Private Sub Btn_Open_Click(sender As Object, e As EventArgs) Handles Btn_Open.Click
        Cursor.Current = Cursors.WaitCursor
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

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Call Get_Data_To_GridView1()
    End Sub
    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        ' Chr(13) is Enter; setting Handled suppresses the default handling of that key.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Call Get_Data_To_GridView1()
        End If
    End Sub
    Friend Sub Get_Data_To_GridView1()
        Cursor.Current = Cursors.WaitCursor
        With DataGridView1
            ' The first nine text columns have fixed indexes that the fill loop and CellClick
            ' (columns 2 and 3) depend on; the edit and delete button columns are appended after
            ' them.
            .ColumnCount = 9
            .Columns(0).Name = "ลำดับ"
            .Columns(1).Name = "กลุ่มสินค้า"
            .Columns(2).Name = "รหัสวัสดุ"
            .Columns(3).Name = "ชื่อวัสดุ"
            .Columns(4).Name = "รายละเอียดวัสดุ"
            .Columns(5).Name = "หน่วยนับ"
            .Columns(6).Name = "ราคากลาง"
            .Columns(7).Name = "ค่าแรง"
            .Columns(8).Name = "สถานะสินค้า"

            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .Columns(0).Width = 50

            ' CellClick finds these buttons by HeaderText, so the header strings must stay
            ' identical to the ones compared there.
            Dim M_btn_Edit As New DataGridViewButtonColumn
            M_btn_Edit.Text = "แก้ใข"
            M_btn_Edit.HeaderText = "แก้ใข"
            M_btn_Edit.UseColumnTextForButtonValue = True
            M_btn_Edit.FlatStyle = FlatStyle.Popup
            M_btn_Edit.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            M_btn_Edit.DefaultCellStyle.ForeColor = Color.Blue
            M_btn_Edit.Width = 80
            .Columns.Add(M_btn_Edit)

            Dim M_btn_Del As New DataGridViewButtonColumn
            M_btn_Del.Text = "ลบ"
            M_btn_Del.HeaderText = "ลบ"
            M_btn_Del.UseColumnTextForButtonValue = True
            M_btn_Del.FlatStyle = FlatStyle.Popup
            M_btn_Del.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            M_btn_Del.DefaultCellStyle.ForeColor = Color.Red
            M_btn_Del.Width = 80
            .Columns.Add(M_btn_Del)

            .Columns(2).Width = 100
            .Columns(3).Width = 300


            ' Both branches return at most 500 rows ordered by P_Name and match the search text
            ' anywhere in P_ID or P_Name. Doubling single quotes keeps the text inside the SQL
            ' literal, so O'Neil becomes O''Neil.
            If Txt_Prd_Group.Text = "ทั้งหมด" Then
                M_cd.Sql = "SELECT TOP(500) ROW_NUMBER()OVER (ORDER BY P_Name) AS row_number, P_ID,P_Name,P_Detail,P_Qty,P_Unit,P_Price,P_PriceS,P_GrName,P_Bran,P_ON_OFF,P_Qty_Min,P_Type " &
                            "FROM TB_Product Where P_ID Like '%" & Replace(txt_Search.Text, "'", "''") & "%' OR P_Name Like '%" & Replace(txt_Search.Text, "'", "''") & "%' ORDER BY P_Name ASC"
            Else
                ' In SQL, AND binds tighter than OR, so this reads as (group AND ID match) OR
                ' (group AND name match); the group filter therefore applies to both alternatives.
                M_cd.Sql = "SELECT TOP(500) ROW_NUMBER()OVER (ORDER BY P_Name) AS row_number, P_ID,P_Name,P_Detail,P_Qty,P_Unit,P_Price,P_PriceS,P_GrName,P_Bran,P_ON_OFF,P_Qty_Min,P_Type " &
                            "FROM TB_Product Where P_GrName='" & Replace(Txt_Prd_Group.Text, "'", "''") & "' AND P_ID Like '%" & Replace(txt_Search.Text, "'", "''") & "%' OR P_GrName='" & Replace(Txt_Prd_Group.Text, "'", "''") & "' AND P_Name Like '%" & Replace(txt_Search.Text, "'", "''") & "%' ORDER BY P_Name ASC"
            End If

            Dim M_dt As DataTable
            M_dt = M_cd.cmd_excuteTeDataTable()
            ' Clearing before refilling keeps grid row i aligned with M_dt row i; ROW_NUMBER
            ' supplies 1-based numbers for column 0.
            .Rows.Clear()
            For i As Integer = 0 To M_dt.Rows.Count - 1
                .Rows.Add()
                .Rows(i).Height = 25
                .Rows(i).Cells(0).Value = M_dt.Rows(i).Item("row_number").ToString
                .Rows(i).Cells(1).Value = M_dt.Rows(i).Item("P_GrName").ToString
                .Rows(i).Cells(2).Value = M_dt.Rows(i).Item("P_ID").ToString
                .Rows(i).Cells(3).Value = M_dt.Rows(i).Item("P_Name").ToString
                .Rows(i).Cells(4).Value = M_dt.Rows(i).Item("P_Detail").ToString
                .Rows(i).Cells(5).Value = M_dt.Rows(i).Item("P_Unit").ToString
                ' "#,##0.00" shows 1234.5 as 1,234.50; CDbl throws on a null price.
                .Rows(i).Cells(6).Value = CDbl(M_dt.Rows(i).Item("P_Price")).ToString("#,##0.00")
                .Rows(i).Cells(7).Value = CDbl(M_dt.Rows(i).Item("P_PriceS")).ToString("#,##0.00")
                .Rows(i).Cells(8).Value = M_dt.Rows(i).Item("P_ON_OFF").ToString
            Next
        End With
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            ' Clicks on the column header (RowIndex -1) or the row header (ColumnIndex -1) exit
            ' here, so the index lookups below stay in range. Clicking any data cell updates the
            ' selection, even when it is not a button.
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub
            If (e.RowIndex >= 0) AndAlso (e.ColumnIndex >= 0) Then
                P_ID_Select = DataGridView1.Rows(e.RowIndex).Cells(2).Value
                P_Name_Select = DataGridView1.Rows(e.RowIndex).Cells(3).Value
            End If
            ' The action is dispatched by header text; clicks in any other column only change the
            ' selection.
            If DataGridView1.Columns(e.ColumnIndex).HeaderText = "แก้ใข" Then
                P_ID_Select = DataGridView1.Rows(e.RowIndex).Cells(2).Value
                P_Name_Select = DataGridView1.Rows(e.RowIndex).Cells(3).Value
                Call Open_frm_Product_ad()
            End If
            If DataGridView1.Columns(e.ColumnIndex).HeaderText = "ลบ" Then
                P_ID_Select = DataGridView1.Rows(e.RowIndex).Cells(2).Value
                P_Name_Select = DataGridView1.Rows(e.RowIndex).Cells(3).Value
                Call Btn_Delete_Items()
            End If
        Catch ex As Exception
            ' Any failure in the click handling, including those raised inside the edit or delete
            ' paths, is reported through M_cd.msg_error with the exception text.
            M_cd.msg_error(ex.Message, "ผิดพลาด")

        End Try
    End Sub
    Private Sub Open_frm_Product_ad()
        If P_ID_Select <> "" Then
            Cursor.Current = Cursors.WaitCursor
            With frm_Product_ad
                ' Reloads the whole record, because the dialog also needs Line_ID and P_Price_max,
                ' which the grid does not show. If the ID no longer exists, Rows(0) throws and
                ' CellClick reports the error.
                M_cd.Sql = "select * from TB_Product Where P_ID='" & Replace(P_ID_Select, "'", "''") & "'"
                Dim M_dt As DataTable = M_cd.cmd_excuteTeDataTable()
                .Txt_Line_ID.Text = M_dt.Rows(0).Item("Line_ID").ToString
                .Txt_Prd_ID.Text = M_dt.Rows(0).Item("P_ID").ToString
                .Txt_Prd_Name.Text = M_dt.Rows(0).Item("P_Name").ToString
                .Txt_Prd_Detail.Text = M_dt.Rows(0).Item("P_Detail").ToString
                .Txt_Prd_GroupName.Text = M_dt.Rows(0).Item("P_GrName").ToString
                .Txt_Prd_Unit.Text = M_dt.Rows(0).Item("P_Unit").ToString
                .Txt_Prd_Bran.Text = M_dt.Rows(0).Item("P_Bran").ToString
                .Txt_Prd_ON_OFF.Text = M_dt.Rows(0).Item("P_ON_OFF").ToString
                .Txt_Prd_Price_Cos.Text = CDbl(M_dt.Rows(0).Item("P_Price")).ToString("#,##0.00")
                .Txt_Prd_Price_Cos_max.Text = CDbl(M_dt.Rows(0).Item("P_Price_max")).ToString("#,##0.00")
                .Txt_Prd_Price_Sale.Text = CDbl(M_dt.Rows(0).Item("P_PriceS")).ToString("#,##0.00")
                .Txt_Prd_Type.Text = M_dt.Rows(0).Item("P_Type").ToString

                ' Edit mode locks the ID, while Btn_Open enables it for new products.
                .Txt_Prd_ID.Enabled = False
                .btn_Save.Text = "แก้ไขข้อมูล"
                .btn_Save.ForeColor = Color.Red
                .Reset_Combobox()
                .ShowDialog()
            End With
            ' The selection is cleared after the dialog closes, so the next action needs a fresh
            ' row click.
            P_ID_Select = ""
            P_Name_Select = ""
        End If
    End Sub
    Private Sub Btn_Delete_Items()
        If P_ID_Select <> "" Then
            ' A count above zero means some tbl_MR_item row references this product, and deletion
            ' is refused with a notice.
            M_cd.Sql = "select count (*) from tbl_MR_item where product_id='" & Replace(P_ID_Select, "'", "''") & "'"
            If M_cd.cmd_excuteScalar() > 0 Then
                M_cd.msg_confirm("ข้อมูลนี้ถูกนำเอาไปใช้แล้ว ไม่สามารถดำเนินการได้ !", "แจ้งเตือน")
            Else
                ' Answering No returns without any change and leaves the selection in place.
                If M_cd.confirm("คุณต้องการลบข้อมูล หมายเลข ID   " & P_ID_Select & " " & vbNewLine & vbNewLine &
                          " ชื่อ   " & P_Name_Select & "   ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
                    Return
                End If
                M_cd.Sql = "delete from TB_Product where P_ID = '" & Replace(P_ID_Select, "'", "''") & "'"
                ' Zero affected rows means nothing was deleted, for example because the product
                ' had already been removed.
                If M_cd.cmd_excuteNonquery() = 0 Then
                    M_cd.msg_error("ไม่สามารถลบข้อมูลได้ !", "ผิดพลาด")
                Else
                    P_ID_Select = ""
                    P_Name_Select = ""
                    ' Reloading refreshes the grid with the current search and group, so the
                    ' deleted row disappears before the success sound and message.
                    Call Get_Data_To_GridView1()
                    Call M_gn.PlaySoundEffect_Delete()
                    M_cd.msg_ok("ลบข้อมูล สำเร็จ", "สำเร็จ")
                End If
            End If
        End If
    End Sub
End Class
