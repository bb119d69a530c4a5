' Lists reservations for a date range in a grid and lets the user print, edit or cancel the one
' picked. Load fills the staff combo and date pickers, and each reload builds a WHERE clause from
' those controls and the search box. GetSqlQuery wraps that clause in a joined SELECT, and the
' rows are copied into fixed grid columns. Each data row carries its reservation, receipt and
' agreement ids in its Tag. A cell click copies those ids into form fields, which the context menu
' buttons then read.
Imports System.ComponentModel
Public Class frm_Reservation_list

    ''' <summary>
    ''' Only checked for being above zero. It rises once per column of each reservation without a
    ''' receipt, so it counts cells, not rows.
    ''' </summary>
    Dim Not_Money As Integer '----เช็คค่าชำระ
    Dim Re_ID As String 'จอง
    Dim bill_receipt_id As String 'ใบเสร็จ
    Dim Pu_ID As String 'ใบสัญญา
    Dim Skip_Activated_Reload As Boolean

    Private Sub frm_Reservation_list_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        '---Style----
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            ' Columns 0 and 1 stay in view while the wide grid scrolls sideways; column 1 holds
            ' the running row number.
            .Columns(0).Frozen = True
            .Columns(1).Frozen = True
        End With

        '--------Date---
        DateTimePicker1.Value = GetFirstDayOfMonth(Today())
        DateTimePicker2.Value = GetLastDayOfMonth(Today())

        '------COMBO----------
        Sql = "SELECT Distinct CONCAT_WS(' ', FirstName, LastName) AS FullName FROM tb_User_Account WHERE Division='ขาย'
                    OR Division='การตลาด' Order by FullName ASC"
        ' The SQL goes through the shared Sql variable that the helper reads, so it must be set
        ' just before the call.
        cmd_excuteComboBoxAndListBox(Combo_EM_Name)

        Combo_EM_Name.Items.Add("ทั้งหมด")
        Combo_EM_Name.Text = "ทั้งหมด"
        Combo_EM_Name.Text = Frm_main.Lbl_User_Ful_Name.Text

        ' By De Morgan this enables the combo when Division matches the first value or Classified
        ' matches either of the other two. Other users stay locked to their own name set on the
        ' line above.
        If Not (M_permiss.Division <> "กรรมการบริหาร" AndAlso M_permiss.Classified <> "หัวหน้าควบคุมงาน") OrElse M_permiss.Classified = "ผู้จัดการ" Then
            Combo_EM_Name.Enabled = True
        Else
            Combo_EM_Name.Enabled = False
        End If

    End Sub

    Private Sub frm_Reservation_list_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' The grid reloads on every activation, so changes made in forms opened from the menu
        ' appear on return. It is skipped while a load runs or after one failed, so closing its
        ' error box does not load again; the next load that succeeds turns it back on.
        If Skip_Activated_Reload Then Exit Sub
        Skip_Activated_Reload = True
        Get_Data_To_GridView1()
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub

    Private Sub Txt_Bil_ID_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        If e.KeyChar = ChrW(13) Then
            ' Enter runs the search; marking it handled keeps the key from reaching the text box.
            e.Handled = True
            Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Combo_EM_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_EM_Name.SelectedIndexChanged
        ' The Text changes made in Load do not hold focus, so they do not start a query. Only a
        ' selection by the user reloads the grid.
        If Combo_EM_Name.ContainsFocus Then
            Get_Data_To_GridView1()
        End If
    End Sub

    ''' <summary>
    ''' The left joins keep reservations that have no receipt, agreement or user, and isnull turns a
    ''' missing receipt or agreement id into an empty string, which the red-row check and the menu
    ''' rely on. The inner join drops reservations whose customer row is absent. A reservation with
    ''' two receipts or agreements shows as two rows.
    ''' </summary>
    Private Function GetSqlQuery(ByVal condition As String) As String
        Dim sql As String = String.Format("
            SELECT 
	            Format(pe.Re_date,'dd MMMM yy','TH')as Re_DateTH,
	            pe.*, 
	            cus.* , 
	            isnull(rc.Bil_Tax_ID,'')as bill_receipt_id,
	            isnull(pu.Pu_ID,'')as Pu_ID , 
	            us.FirstName,us.LastName 
            FROM TB_Reservation pe 
            inner join TB_Customer cus ON pe.Cus_ID=cus.CS_ID 
            Left join tbl_receipt rc ON pe.Re_ID=rc.Bil_Tax_SaleID 
            Left join tb_User_Account us ON pe.User_EM=us.Username
            Left join TB_Purchase_agreement pu ON pe.Re_ID=pu.Re_ID
        WHERE {0}
        ", condition)
        Return sql
    End Function

    Friend Sub Get_Data_To_GridView1()
        Try
            Cursor.Current = Cursors.WaitCursor

            With DataGridView1

                ' Doubling single quotes keeps the search text inside its SQL string literal.
                Dim searchText As String = M_gn.CleanTextinput(Txt_Search.Text).Replace("'", "''")

                Dim condition As String = " pe.Re_date Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND
            (pe.Re_ID LIKE '%" & searchText & "%' OR 
            CS_Name LIKE '%" & searchText & "%' OR 
            CS_Phone LIKE '%" & searchText & "%')"

                ' With the all-entries item chosen there is no staff filter, so every
                ' salesperson's reservations are shown.
                If Combo_EM_Name.Text <> "ทั้งหมด" Then
                    ' This must build the name the same way as the combo list. CONCAT_WS skips a
                    ' NULL part, so a user with a NULL first or last name still matches.
                    condition &= " AND CONCAT_WS(' ', FirstName, LastName) = '" & Combo_EM_Name.Text.Replace("'", "''") & "'"
                End If

                Sql = GetSqlQuery(condition)

                ' The rows are copied by hand, so the grid's columns must already exist in this
                ' order.
                Dim sourceTable As DataTable = cmd_excuteTeDataTable()

                ' Clearing first and resetting the counter makes each reload start from an empty
                ' grid and a fresh unpaid flag.
                .Rows.Clear()
                Not_Money = 0

                For b As Integer = 0 To sourceTable.Rows.Count - 1
                    .Rows.Add()
                    ' The tuple is what CellContentClick reads back; the summary row gets no Tag.
                    .Rows(b).Tag = Tuple.Create(sourceTable.Rows(b)("Re_ID").ToString(), sourceTable.Rows(b)("bill_receipt_id").ToString(), sourceTable.Rows(b)("Pu_ID").ToString())
                    .Rows(b).Height = 30
                    .Rows(b).Cells(1).Value = b + 1
                    .Rows(b).Cells(2).Value = sourceTable.Rows(b)("Re_DateTH").ToString
                    .Rows(b).Cells(3).Value = sourceTable.Rows(b)("PJ_Name").ToString
                    .Rows(b).Cells(4).Value = sourceTable.Rows(b)("Home_name").ToString
                    .Rows(b).Cells(5).Value = sourceTable.Rows(b)("Home_Detail").ToString
                    .Rows(b).Cells(6).Value = sourceTable.Rows(b)("Re_ID").ToString
                    .Rows(b).Cells(7).Value = sourceTable.Rows(b)("Cus_ID").ToString
                    .Rows(b).Cells(8).Value = sourceTable.Rows(b)("CS_Name").ToString
                    .Rows(b).Cells(9).Value = sourceTable.Rows(b)("CS_ad1").ToString & " " & sourceTable.Rows(b)("CS_ad2").ToString & " " & sourceTable.Rows(b)("CS_ad3").ToString & " " & sourceTable.Rows(b)("CS_ad4").ToString & " " & sourceTable.Rows(b)("CS_ad5").ToString & " " & sourceTable.Rows(b)("CS_ad6").ToString & " " & sourceTable.Rows(b)("CS_ad7").ToString & " " & sourceTable.Rows(b)("CS_Post_ID").ToString
                    .Rows(b).Cells(10).Value = sourceTable.Rows(b)("CS_Phone").ToString & " " & sourceTable.Rows(b)("CS_Email").ToString
                    ' CDbl throws on a NULL price, which ends the load in the Catch block with a
                    ' message and blocks the activation reload.
                    .Rows(b).Cells(11).Value = CDbl(sourceTable.Rows(b)("Re_Price")).ToString("#,##0.00")
                    .Rows(b).Cells(12).Value = sourceTable.Rows(b)("bill_receipt_id").ToString
                    .Rows(b).Cells(13).Value = sourceTable.Rows(b)("Re_Remark").ToString
                    .Rows(b).Cells(14).Value = sourceTable.Rows(b)("FirstName").ToString & " " & sourceTable.Rows(b)("LastName").ToString

                    '------เช็คใบจองยังไม่ได้ป้อนใบเสร็จ------
                    If sourceTable.Rows(b)("bill_receipt_id").ToString = "" Then
                        For j As Integer = 0 To (.Columns.Count - 1)
                            .Rows(b).Cells(j).Style.ForeColor = Color.Red
                            Not_Money = Not_Money + 1
                        Next
                    End If

                    .Rows(b).Cells(6).Style.ForeColor = Color.Blue

                Next

                ' The red bar and label show only while at least one listed reservation has no
                ' receipt.
                If Not_Money > 0 Then
                    ProgressBar_Red.Visible = True
                    Lbl_Red.Visible = True
                Else
                    ProgressBar_Red.Visible = False
                    Lbl_Red.Visible = False
                End If

            End With

            '---getsum-----
            Dim numSus As Double = Sum_Column_DataGridView(DataGridView1, 11)
            Dim formattedValue As String = "###,###,##0.00"

            With DataGridView1
                Dim row As Integer = .Rows.Count
                .Rows.Add()
                .Rows(row).Height = 25
                .Rows(row).Cells(10).Value = "ยอดรวม"
                .Rows(row).Cells(10).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Rows(row).Cells(11).Value = Format(numSus, formattedValue)
                For j As Integer = 0 To (.Columns.Count - 1)
                    .Rows(row).Cells(j).Style.BackColor = Color.LightGray
                Next
            End With
            ' Only a load that reaches this line turns activation reloads back on.
            Skip_Activated_Reload = False
        Catch ex As Exception
            Skip_Activated_Reload = True
            msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' This sits after the Try block, so the wait cursor is cleared on success and on error
        ' alike.
        Cursor.Current = Cursors.Default

    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        With DataGridView1
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
                Dim row As DataGridViewRow = .Rows(e.RowIndex)
                ' The summary row has no Tag, so clicking it clears the stored ids and the menu
                ' actions then have no reservation.
                If Not row.Tag Is Nothing Then
                    Dim item As Tuple(Of String, String, String) = row.Tag ' ดึงค่า tuple จาก row.Tag
                    Re_ID = item.Item1
                    bill_receipt_id = item.Item2
                    Pu_ID = item.Item3
                    ' Any cell click stores the ids, but only the column headed "..." opens the
                    ' menu, at the mouse position.
                    If (.Columns(e.ColumnIndex).HeaderText = "...") Then
                        Dim Loc As Point = New Point(MousePosition.X, MousePosition.Y)
                        ContextMenuStrip1.Show(Loc)
                    End If
                Else
                    Re_ID = Nothing
                    bill_receipt_id = Nothing
                    Pu_ID = Nothing
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Both items start disabled and marked as restricted, and each is enabled by its own
    ''' permission. The agreement check runs last, so an agreement already opened disables both
    ''' whatever the permissions say.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        Btn_Open_Edit.Enabled = False
        Btn_Delete.Enabled = False
        Btn_Open_Edit.Text = "2. แก้ไขใบจอง(จำกัดสิทธิ์)"
        Btn_Delete.Text = "3. ลบ/ยกเลิกใบจอง(จำกัดสิทธิ์)"

        If M_permiss.HasPermission("chk_64") = True Then
            Btn_Open_Edit.Enabled = True
            Btn_Open_Edit.Text = "2. แก้ไขใบจอง"
        End If
        If M_permiss.HasPermission("chk_65") = True Then
            Btn_Delete.Enabled = True
            Btn_Delete.Text = "3. ลบ/ยกเลิกใบจอง"
        End If

        If String.IsNullOrEmpty(Pu_ID) = False Then 'นำไปเปิดใบสัญญาแล้ว
            Btn_Open_Edit.Enabled = False
            Btn_Delete.Enabled = False
            Btn_Open_Edit.Text = "2. แก้ไขใบจอง(นำไปเปิดใบสัญญาแล้ว)"
            Btn_Delete.Text = "3. ลบ/ยกเลิกใบจอง(นำไปเปิดใบสัญญาแล้ว)"
        End If

    End Sub

    Private Sub Btn_Re_Print_Click(sender As Object, e As EventArgs) Handles Btn_Re_Print.Click
        ' Re_ID is whatever the last clicked row stored.
        M_bil.Fuc_Print_Re(Re_ID)
    End Sub

    Private Sub Btn_Open_Edit_Click(sender As Object, e As EventArgs) Handles Btn_Open_Edit.Click
        Cursor.Current = Cursors.WaitCursor
        ' The wait cursor is set here and not reset in this handler.
        M_bil.Fuc_Open_Edit_Re(Re_ID)
    End Sub

    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click

        ' The joins to customer and home are needed to get the home id, since cancelling works by
        ' H_ID rather than by reservation id.
        Sql = String.Format("SELECT * FROM TB_Reservation T1 inner join TB_Customer T2 ON T1.Cus_ID=T2.CS_ID 
        inner join TB_Home T3 ON T1.Home_ID=T3.H_ID Where T1.Re_ID='" & Re_ID.Replace("'", "''") & "'")
        Dim T_Cus As DataTable = cmd_excuteTeDataTable()
        ' The first matching row supplies the home id.
        M_bil.Fuc_Cancle_Bil(T_Cus.Rows(0)("H_ID").ToString)

    End Sub

End Class
