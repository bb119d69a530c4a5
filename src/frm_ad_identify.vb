''' <summary>
''' Lets the user pick service names for the open sale form. A search box queries up to 100
''' distinct, left-trimmed names from tb_Sale_Detail_PK into DataGridView1, where the columns are
''' add (0), delete (1), row number (2), name (3) and tick (4). The add and delete columns insert
''' blank editable rows or remove rows, and renumber the grid. On confirm, each ticked name is
''' appended to frm_New_Sale.ListView2 as a "CHK/Service" item, the ticks are cleared and the form
''' closes.
''' </summary>
Public Class frm_ad_identify

    Private Sub frm_ad_identify_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'DatagridView1 
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True ' ให้แสดงหลายบรรทัด
        End With
        ' An empty grid gets one blank editable row, so the user can type a name before any
        ' search.
        Dim r As Integer = DataGridView1.Rows.Count
        If r <= 0 Then
            add_row()
        End If

        SearchControl1.Properties.AutoComplete = False
    End Sub

    Private Sub SearchControl1_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles SearchControl1.ButtonClick
        Search_Data_To_DataGridView1()
    End Sub

    Private Sub SearchControl1_KeyUp(sender As Object, e As KeyEventArgs) Handles SearchControl1.KeyUp
        ' Each key release passes the search to M_gn.StartDelayedAction under a fixed key with a
        ' 1000 ms delay, instead of querying directly.
        M_gn.StartDelayedAction("frm_cash_select_suplier_SearchControl1", 1000, Sub()
                                                                                    Search_Data_To_DataGridView1()
                                                                                End Sub)
    End Sub

    Friend Sub Search_Data_To_DataGridView1()
        Try
            Cursor.Current = Cursors.WaitCursor

            With DataGridView1

                Dim find_tex As String = M_gn.CleanTextinput(SearchControl1.Text.Trim)

                ' Single quotes in the text are doubled, so the typed text stays inside one SQL
                ' string literal for the LIKE pattern.
                M_cn.Sql = "
                SELECT DISTINCT TOP(100) LTRIM(PK_Name) AS PK_Name
                FROM tb_Sale_Detail_PK
                WHERE PK_Name LIKE '%" & find_tex.Replace("'", "''") & "%'
                ORDER BY LTRIM(PK_Name)
            "
                Dim dt As DataTable = M_cn.cmd_excuteTeDataTable()

                ' The grid is emptied before refilling, so the loop index i is also the grid row
                ' index, and numbering restarts at 1 (the third result is numbered "3").
                .Rows.Clear()

                If dt.Rows.Count > 0 Then
                    For i = 0 To dt.Rows.Count - 1
                        .Rows.Add()
                        .Rows(i).Height = 28
                        .Rows(i).Cells(0).Value = "+"
                        .Rows(i).Cells(1).Value = "-"
                        .Rows(i).Cells(2).Value = (i + 1).ToString()
                        .Rows(i).Cells(3).Value = dt.Rows(i).Item("PK_Name").ToString 'ชื่อรายการ
                    Next
                Else
                    ' With no matches the grid still gets one blank row, numbered "1", ready for
                    ' typing.
                    add_row()
                End If
            End With


        Catch ex As Exception
            M_cn.msg_confirm("แสดงรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try

        ' This runs after the Try block because the Catch handles the exception, so the cursor is
        ' reset even when the search fails.
        Cursor.Current = Cursors.Default
    End Sub

    ' เพิ่มแถวใหม่และเลือกช่อง column ระบุรายการ
    Private Sub add_row()
        ' The count before adding is the new row's index, so with 2 rows present ix is 2 and the
        ' new row is numbered "3".
        Dim ix As Integer = DataGridView1.Rows.Count
        DataGridView1.Rows.Add(1)
        With DataGridView1.Rows(ix)
            .Height = 30
            .Cells(0).Value = "+"
            .Cells(1).Value = "-"
            .Cells(2).Value = (ix + 1).ToString()
            .Cells(3).Value = "" ' ชื่อรายการ
        End With

        'ให้คอลัมน์รายการเป็นคอลัมน์แก้ไขได้และ focus แถวใหม่
        DataGridView1.ClearSelection()
        DataGridView1.Rows(ix).Selected = True
        DataGridView1.FirstDisplayedScrollingRowIndex = ix
        DataGridView1.CurrentCell = DataGridView1.Rows(ix).Cells(3) ' คอลัมน์ชื่อ (คอลัมน์แก้ไข)
        ' Editing starts in the name column with its text selected, so typing goes straight into
        ' the new row.
        DataGridView1.BeginEdit(True)
    End Sub

    ' ลบแถวตามดัชนี
    Private Sub delete_row(rowIndex As Integer)
        If rowIndex >= 0 AndAlso rowIndex < DataGridView1.Rows.Count Then
            ' The grid always keeps at least one row, so a delete click on the only row does
            ' nothing.
            If DataGridView1.Rows.Count > 1 Then
                DataGridView1.Rows.RemoveAt(rowIndex)
                ' หลังลบให้รีเรียงหมายเลขแถว
                reorder_rows()
            End If
        End If
    End Sub

    ' รีเรียงคอลัมน์ลำดับ
    Private Sub reorder_rows()
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            DataGridView1.Rows(i).Cells(2).Value = (i + 1).ToString()
        Next
    End Sub


    Private Sub DataGridView1_CellContentClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' Header clicks report RowIndex -1 and are ignored.
        If e.RowIndex < 0 Then Exit Sub

        If e.ColumnIndex = 0 Then
            add_row()

        ElseIf e.ColumnIndex = 1 Then
            delete_row(e.RowIndex)

        ElseIf e.ColumnIndex = 4 Then
            ' toggle checkbox ถ้าต้องการ (กรณีต้องการให้คลิกที่เซลก็ tick)
            Dim chk As Boolean = CBool(DataGridView1.Rows(e.RowIndex).Cells(4).EditedFormattedValue)
            ' EditedFormattedValue holds the pending tick, and writing it to Value commits it,
            ' because btn_confirm reads Value.
            DataGridView1.Rows(e.RowIndex).Cells(4).Value = chk
        End If
    End Sub

    Private Sub btn_confirm_Click(sender As Object, e As EventArgs) Handles btn_confirm.Click
        Dim selected_names As New List(Of String)

        ' รวบรวมรายการที่ถูกเลือก
        For Each row As DataGridViewRow In DataGridView1.Rows
            If Not row.IsNewRow Then
                Dim isChecked As Boolean = False
                ' A row counts as ticked only when column 4 is a checkbox cell.
                If TypeOf row.Cells(4) Is DataGridViewCheckBoxCell Then
                    isChecked = CBool(row.Cells(4).Value)
                End If

                If isChecked Then
                    selected_names.Add(row.Cells(3).Value.ToString)
                End If
            End If
        Next

        ' ตรวจสอบจำนวนรายการที่ถูกเลือก
        If selected_names.Count = 0 Then
            M_cn.msg_confirm("กรุณาเลือกรายการก่อนค่ะ", "แจ้งเตือน")
            Return
        End If

        ' ถ้าเลือกถูกต้อง ดำเนินการ add -> listview (ที่ Form หลัก)
        With frm_New_Sale
            For Each name As String In selected_names
                ' Numbering continues from the items already in ListView2, so with 5 items present
                ' the next is "6".
                Dim n As Integer = .ListView2.Items.Count + 1
                ' arr(3) has four elements, and the fourth is left unset.
                Dim arr(3) As String
                arr(0) = n.ToString()
                arr(1) = "CHK/Service"
                arr(2) = name
                Dim lvt As New ListViewItem(arr)

                .ListView2.Items.Add(lvt)
            Next
            ' The list is recoloured once, after every selected name has been added.
            .Color_Listview2()
        End With

        ' เคลียร์ Checkbox ใน datagridview หลัก
        For Each row As DataGridViewRow In DataGridView1.Rows
            If Not row.IsNewRow Then
                If TypeOf row.Cells(4) Is DataGridViewCheckBoxCell Then
                    row.Cells(4).Value = False ' ล้างการติ๊กถูก
                End If
            End If
        Next

        ' ปิดหน้าจอ
        Me.Close()
    End Sub

End Class
