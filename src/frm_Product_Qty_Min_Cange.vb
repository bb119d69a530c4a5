' Lets a user browse product stock totals and adjust single movement lines in TB_In_Out_Sub.
' Pressing Enter in Txt_Search fills DataGridView1 with each product's received, issued and
' balance totals. Clicking a product stores its ID in Prd_ID and loads two detail grids:
' DataGridView2 holds lines whose P_Status matches the literal in its query, and DataGridView3
' holds the product's other lines. Clicking a "..." cell copies that line's RowsID, location and
' quantity into the fields Rows_ID, P_LT_ID and Qty. The context-menu buttons then write those
' values back with an UPDATE and reload the grids. The edit menu item is enabled only when the
' Chk_5 value read for the logged-in user at load is "1".
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors

Public Class frm_Product_Qty_Min_Cange
    ''' <summary>
    ''' Read once in Load from the current user's account row. Each opening of either context menu
    ''' compares it with "1" to decide whether the edit item is enabled.
    ''' </summary>
    Dim Chk_5 As String
    ''' <summary>
    ''' Product ID of the product last clicked in DataGridView1. Both detail queries filter on it,
    ''' and Btn_Reset clears it.
    ''' </summary>
    Dim Prd_ID As String
    ''' <summary>
    ''' Rows_ID, P_LT_ID and Qty are set together from the last "..." click in either detail grid.
    ''' They keep those values until the next such click, so every menu button acts on that one
    ''' line.
    ''' </summary>
    Dim Rows_ID As String
    Dim P_LT_ID As String
    Dim Qty As Double
    Private Sub frm_Storage_Tranfer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        ' Looks up the account by the username shown on Frm_main, doubling single quotes so a name
        ' containing one stays inside the literal. A matching row must exist, because Rows(0) on
        ' an empty result raises an error.
        Sql = "select * from tb_User_Account where Username='" & Replace(Frm_main.Lbl_Username.Text, "'", "''") & "'"
        Dim tb_Swicht As DataTable = cmd_excuteTeDataTable()
        Chk_5 = tb_Swicht.Rows(0)("Chk_5").ToString
        'DataGridView1
        With DataGridView1
            ' Grid 1 selects whole rows, which fits its click handler reading the product ID from
            ' the clicked row. Grids 2 and 3 below use cell selection, so the "..." cell can be
            ' clicked on its own.
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill 'ขยายเต็มตาราง
        End With
        'DataGridView2
        With DataGridView2
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill 'ขยายเต็มตาราง
            .Columns(0).Width = 30
        End With
        'DataGridView3
        With DataGridView3
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill 'ขยายเต็มตาราง
            .Columns(0).Width = 30
        End With
    End Sub

    ''' <summary>
    ''' Clears the selected product and both detail grids, so no lines of a previously chosen
    ''' product stay visible. Grid 1 reloads using whatever text is still in Txt_Search.
    ''' </summary>
    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs) Handles Btn_Reset.Click
        Prd_ID = ""
        Get_Data_To_GridView1()
        DataGridView2.Rows.Clear()
        DataGridView3.Rows.Clear()
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        ' ChrW(13) is the Enter key. The key is marked handled so the text box does not process it
        ' further, then the search runs and the detail grids are emptied.
        If e.KeyChar = ChrW(13) Then
            e.Handled = True
            Get_Data_To_GridView1()
            DataGridView2.Rows.Clear()
            DataGridView3.Rows.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds DataGridView1 from scratch: one row per matching product, then a bold totals row.
    ''' </summary>
    Private Sub Get_Data_To_GridView1()
        Dim Sum_Column0 As Double
        Dim Sum_Column1 As Double
        Dim Sum_Column2 As Double
        Dim fmt As String
        Dim i2 As Integer
        Cursor.Current = Cursors.WaitCursor
        Try
            With DataGridView1
                ' Recive and Sale each sum every TB_In_Out_Sub row per P_ID whatever its status.
                ' The LEFT JOINs keep products with no movement, and COALESCE turns their missing
                ' sums into 0. The balance is in minus out, formatted in SQL with N2; for example,
                ' 120 in and 45.5 out give "74.50". An empty search text gives LIKE '%%', which
                ' matches every non-null name.
                Sql = "WITH Prd_Balance AS (
                    -- รายการสินค้า
                    SELECT P_ID, P_Name FROM TB_Product
                ),
                Recive AS (
                    -- รวมรับเข้า
                    SELECT P_ID, COALESCE(SUM(P_Qtyin), 0) AS P_Qtyin 
                    FROM TB_In_Out_Sub 
                    GROUP BY P_ID
                ),
                Sale AS (
                    -- รวมตัดเบิก
                    SELECT P_ID, COALESCE(SUM(P_Qtyout), 0) AS P_Qtyout 
                    FROM TB_In_Out_Sub 
                    GROUP BY P_ID
                )
                SELECT 
                    Tprd.P_ID,
                    Tprd.P_Name,
                    COALESCE(Recive.P_Qtyin, 0) AS P_Qtyin,
                    COALESCE(Sale.P_Qtyout, 0) AS P_Qtyout,
                    FORMAT(COALESCE(Recive.P_Qtyin, 0) - COALESCE(Sale.P_Qtyout, 0), 'N2') AS P_Balance
                FROM Prd_Balance Tprd
                LEFT JOIN Recive ON Tprd.P_ID = Recive.P_ID
                LEFT JOIN Sale ON Tprd.P_ID = Sale.P_ID
                WHERE Tprd.P_Name Like'%" & Replace(Txt_Search.Text, "'", "''") & "%' ORDER BY Tprd.P_Name"
                Dim tb As DataTable = cmd_excuteTeDataTable()
                ' Rows are cleared first, so grid row i lines up with table row i. Cell 0 shows a
                ' 1-based running number.
                .Rows.Clear()
                For i As Integer = 0 To tb.Rows.Count - 1
                    .Rows.Add()
                    .Rows(i).Height = 28
                    .Rows(i).Cells(0).Value = i + 1
                    .Rows(i).Cells(1).Value = tb.Rows(i)("P_ID").ToString
                    .Rows(i).Cells(2).Value = tb.Rows(i)("P_Name").ToString
                    ' Each quantity, including the balance string produced by FORMAT, is converted
                    ' with CDbl and redisplayed with group separators and two decimals.
                    .Rows(i).Cells(3).Value = CDbl(tb.Rows(i)("P_Qtyin")).ToString("#,##0.00")
                    .Rows(i).Cells(4).Value = CDbl(tb.Rows(i)("P_Qtyout")).ToString("#,##0.00")
                    .Rows(i).Cells(5).Value = CDbl(tb.Rows(i)("P_Balance")).ToString("#,##0.00")
                    .Rows(i).Cells(1).Style.ForeColor = Color.Blue
                Next
                ' The sums over columns 3, 4 and 5 are taken before the summary row is added, so
                ' the summary row's own values are not counted in them.
                Sum_Column0 = M_listview.Sum_Column_DataGridView(DataGridView1, 3)
                Sum_Column1 = M_listview.Sum_Column_DataGridView(DataGridView1, 4)
                Sum_Column2 = M_listview.Sum_Column_DataGridView(DataGridView1, 5)
                fmt = "###,###,##0.00"	'กำหนดรูปแบบสำหรับจัดรูปแบบตัวเลข
                'ส่วนสรุปยอดหมวกหมู่
                i2 = .Rows.Count
                .Rows.Add()
                .Rows(i2).Height = 25
                .Rows(i2).Cells(2).Value = "ยอดรวม"
                .Rows(i2).Cells(2).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Rows(i2).Cells(3).Value = Format(Sum_Column0, fmt)
                .Rows(i2).Cells(4).Value = Format(Sum_Column1, fmt)
                .Rows(i2).Cells(5).Value = Format(Sum_Column2, fmt)
                .Rows(i2).Cells(2).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                .Rows(i2).Cells(3).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                .Rows(i2).Cells(4).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                .Rows(i2).Cells(5).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
            End With
        Catch ex As Exception
            ' Shows the exception text in the warning and leaves the method at once.
            msg_confirm("เรียกรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
            Return
        End Try
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub DataGridView1_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        ' A header click reports RowIndex -1 and is ignored. The product ID is read from cell 1,
        ' and both detail grids are reloaded together so they always show the same product.
        If e.RowIndex < 0 Then Return
        With DataGridView1
            Prd_ID = .Rows(e.RowIndex).Cells(1).Value
        End With
        Get_Data_To_GridView2()
        Get_Data_To_GridView3()
    End Sub

    ''' <summary>
    ''' Loads the selected product's lines whose P_Status equals the literal in the WHERE clause,
    ''' ordered by Bil_ID. The product name comes from the join with TB_Product, and cell 6 shows
    ''' P_Qtyin.
    ''' </summary>
    Private Sub Get_Data_To_GridView2()
        Cursor.Current = Cursors.WaitCursor
        With DataGridView2
            Sql = "select T1.*, T2.P_Name from TB_In_Out_Sub T1 Left join TB_Product T2 ON T1.P_ID=T2.P_ID  Where T1.P_Status='รับเข้า' AND T1.P_ID= '" & Replace(Prd_ID, "'", "''") & "' ORDER BY Bil_ID"
            Dim tb As DataTable = cmd_excuteTeDataTable()
            .Rows.Clear()
            For i As Integer = 0 To tb.Rows.Count - 1
                .Rows.Add()
                .Rows(i).Height = 28
                .Rows(i).Cells(1).Value = tb.Rows(i)("RowsID").ToString
                .Rows(i).Cells(2).Value = tb.Rows(i)("Bil_ID").ToString
                .Rows(i).Cells(3).Value = tb.Rows(i)("P_Location").ToString
                .Rows(i).Cells(4).Value = tb.Rows(i)("P_ID").ToString
                .Rows(i).Cells(5).Value = tb.Rows(i)("P_Name").ToString
                .Rows(i).Cells(6).Value = CDbl(tb.Rows(i)("P_Qtyin")).ToString("#,##0.00")
                .Rows(i).Cells(3).Style.ForeColor = Color.Blue
                ' Row 0 is never shaded. A later row's location cell turns gray when its location
                ' differs from the row above. Because ordering is by Bil_ID, one location can form
                ' several runs; for example, locations A, A, B, A shade rows 2 and 3.
                If i > 0 Then
                    If tb.Rows(i)("P_Location").ToString <> tb.Rows(i - 1)("P_Location").ToString Then
                        .Rows(i).Cells(3).Style.BackColor = Color.Gray
                    End If
                End If
            Next
            Dim Sum_Column0 As Double = M_listview.Sum_Column_DataGridView(DataGridView2, 6)
            Dim fmt As String = "###,###,##0.00"	'กำหนดรูปแบบสำหรับจัดรูปแบบตัวเลข
            'ส่วนสรุปยอดหมวกหมู่
            Dim i2 As Integer = .Rows.Count
            .Rows.Add()
            .Rows(i2).Height = 25
            .Rows(i2).Cells(5).Value = "ยอดรวม"
            .Rows(i2).Cells(5).Style.Alignment = DataGridViewContentAlignment.MiddleRight
            .Rows(i2).Cells(6).Value = Format(Sum_Column0, fmt)
            .Rows(i2).Cells(5).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
            .Rows(i2).Cells(6).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
        End With
        Cursor.Current = Cursors.Default
    End Sub


    ''' <summary>
    ''' Counterpart of Get_Data_To_GridView2 for the same product. It loads lines whose P_Status is
    ''' anything other than that literal, and cell 6 shows P_Qtyout instead.
    ''' </summary>
    Private Sub Get_Data_To_GridView3()
        Cursor.Current = Cursors.WaitCursor
        With DataGridView3
            Sql = "select T1.*, T2.P_Name from TB_In_Out_Sub T1 Left join TB_Product T2 ON T1.P_ID=T2.P_ID  Where T1.P_Status<>'รับเข้า' AND T1.P_ID= '" & Replace(Prd_ID, "'", "''") & "' ORDER BY Bil_ID"
            Dim tb As DataTable = cmd_excuteTeDataTable()
            .Rows.Clear()
            For i As Integer = 0 To tb.Rows.Count - 1
                .Rows.Add()
                .Rows(i).Height = 28
                .Rows(i).Cells(1).Value = tb.Rows(i)("RowsID").ToString
                .Rows(i).Cells(2).Value = tb.Rows(i)("Bil_ID").ToString
                .Rows(i).Cells(3).Value = tb.Rows(i)("P_Location").ToString
                .Rows(i).Cells(4).Value = tb.Rows(i)("P_ID").ToString
                .Rows(i).Cells(5).Value = tb.Rows(i)("P_Name").ToString
                .Rows(i).Cells(6).Value = CDbl(tb.Rows(i)("P_Qtyout")).ToString("#,##0.00")
                .Rows(i).Cells(3).Style.ForeColor = Color.Blue
                If i > 0 Then
                    If tb.Rows(i)("P_Location").ToString <> tb.Rows(i - 1)("P_Location").ToString Then
                        .Rows(i).Cells(3).Style.BackColor = Color.Gray
                    End If
                End If
            Next
            Dim Sum_Column0 As Double = M_listview.Sum_Column_DataGridView(DataGridView3, 6)
            Dim fmt As String = "###,###,##0.00"	'กำหนดรูปแบบสำหรับจัดรูปแบบตัวเลข
            'ส่วนสรุปยอดหมวกหมู่
            Dim i2 As Integer = .Rows.Count
            .Rows.Add()
            .Rows(i2).Height = 25
            .Rows(i2).Cells(5).Value = "ยอดรวม"
            .Rows(i2).Cells(5).Style.Alignment = DataGridViewContentAlignment.MiddleRight
            .Rows(i2).Cells(6).Value = Format(Sum_Column0, fmt)
            .Rows(i2).Cells(5).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
            .Rows(i2).Cells(6).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
        End With
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub DataGridView2_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick
        With DataGridView2
            ' Reacts only to clicks in a column headed "...". The three fields are assigned before
            ' the Bil_ID check, so they change even when no menu appears.
            If e.RowIndex >= 0 AndAlso .Columns(e.ColumnIndex).HeaderText = "..." Then
                Rows_ID = .Rows(e.RowIndex).Cells(1).Value
                P_LT_ID = .Rows(e.RowIndex).Cells(3).Value
                Qty = CDbl(.Rows(e.RowIndex).Cells(6).Value)
                ' The summary row never sets cell 2, and Visual Basic compares Nothing as equal to
                ' "". Clicking the totals row therefore copies the total into Qty but opens no
                ' menu. The menu is shown at the mouse's screen position.
                If .Rows(e.RowIndex).Cells(2).Value <> "" Then
                    Dim pos As New Point(MousePosition.X, MousePosition.Y)
                    ContextMenuStrip1.Show(pos)
                End If
            End If
        End With
    End Sub

    Private Sub DataGridView3_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView3.CellContentClick
        With DataGridView3
            ' Same capture as for grid 2, but Qty comes from this grid's P_Qtyout column and the
            ' menu is ContextMenuStrip2.
            If e.RowIndex >= 0 AndAlso .Columns(e.ColumnIndex).HeaderText = "..." Then
                Rows_ID = .Rows(e.RowIndex).Cells(1).Value
                P_LT_ID = .Rows(e.RowIndex).Cells(3).Value
                Qty = CDbl(.Rows(e.RowIndex).Cells(6).Value)
                If .Rows(e.RowIndex).Cells(2).Value <> "" Then
                    Dim pos As New Point(MousePosition.X, MousePosition.Y)
                    ContextMenuStrip2.Show(pos)
                End If
            End If
        End With
    End Sub

    Private Sub btn_set_Local_New_id_Click(sender As Object, e As EventArgs) Handles btn_set_Local_New_id.Click
        ' Asks for confirmation using Rows_ID. The update runs only if P_LT_ID, the location
        ' captured from the clicked line, exists in TB_Location_Store.
        If confirm("คุณต้องการแก้ไขรหัสช่องเก็บ บันทัด Rows_ID ( " & Rows_ID & " ) ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Return
        Sql = "select * from TB_Location_Store Where P_LT_ID= '" & Replace(P_LT_ID, "'", "''") & "'"
        Dim tb As DataTable = cmd_excuteTeDataTable()
        If tb.Rows.Count > 0 Then   'มีรหัสใหม่ในระบบ ให้ทำการบันทึก
            connect()
            Sql = "Update TB_In_Out_Sub Set P_Location=@P_Location Where RowsID='" & Replace(Rows_ID, "'", "''") & "'"
            ' connect() is called first. An empty Swicht_ConnectionString_Control setting sends
            ' the command through Cn, and any other value through Cn2.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(Sql, Cn)
            Else
                cmd = New SqlCommand(Sql, Cn2) 'CONFIG แบบ ip & ping
            End If
            ' Parameters are cleared before adding, because cmd is reassigned and reused by every
            ' update button. The location goes in as a parameter, while RowsID is embedded with
            ' quotes doubled.
            With cmd.Parameters
                .Clear()
                .AddWithValue("P_Location", P_LT_ID)
            End With
            ' ExecuteNonQuery returns the number of affected rows, so 0 means no line has that
            ' RowsID.
            If cmd.ExecuteNonQuery = 0 Then
                msg_confirm("แก้ไขไม่สำเร็จ !", "แจ้งเตือน")
            Else
                ' Location plays no part in grid 1's sums, so only the two detail grids are
                ' reloaded.
                Get_Data_To_GridView2()
                Get_Data_To_GridView3()
                msg_ok("แก้ไขสำเร็จ", "สำเร็จ")
            End If
        Else
            msg_confirm("รหัสที่คุณต้องการเปลี่ยนไม่มีในระบบ !", "แจ้งเตือน")
        End If
    End Sub

    Private Sub btn_set_New_qty_Click(sender As Object, e As EventArgs) Handles btn_set_New_qty.Click
        ' Writes Qty into P_Qtyin of line Rows_ID. Grid 1 is reloaded too, because its received
        ' and balance figures sum P_Qtyin.
        If confirm("คุณต้องการแก้ไขบันทัด Rows_ID ( " & Rows_ID & " ) ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Return
        connect()
        Sql = "Update TB_In_Out_Sub Set P_Qtyin=@P_Qtyin Where RowsID='" & Replace(Rows_ID, "'", "''") & "'"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2) 'CONFIG แบบ ip & ping
        End If
        With cmd.Parameters
            .Clear()
            .AddWithValue("P_Qtyin", Qty)
        End With
        If cmd.ExecuteNonQuery = 0 Then
            msg_confirm("แก้ไขไม่สำเร็จ !", "แจ้งเตือน")
        Else
            Get_Data_To_GridView1()
            Get_Data_To_GridView2()
            Get_Data_To_GridView3()
            msg_ok("แก้ไขสำเร็จ", "สำเร็จ")
        End If
    End Sub

    Private Sub btn_set_sale_qty_New_Click(sender As Object, e As EventArgs) Handles btn_set_sale_qty_New.Click
        ' Writes Qty into P_Qtyout of line Rows_ID. All three grids are reloaded, because the
        ' issued and balance totals in grid 1 depend on P_Qtyout.
        If confirm("คุณต้องการแก้ไขบันทัด Rows_ID ( " & Rows_ID & " )  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Return
        connect()
        Sql = "Update TB_In_Out_Sub Set P_Qtyout=@P_Qtyout Where RowsID='" & Replace(Rows_ID, "'", "''") & "'"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2) 'CONFIG แบบ ip & ping
        End If
        With cmd.Parameters
            .Clear()
            .AddWithValue("P_Qtyout", Qty)
        End With
        If cmd.ExecuteNonQuery = 0 Then
            msg_confirm("แก้ไขไม่สำเร็จ !", "แจ้งเตือน")
        Else
            Get_Data_To_GridView1()
            Get_Data_To_GridView2()
            Get_Data_To_GridView3()
            msg_ok("แก้ไขสำเร็จ", "สำเร็จ")
        End If
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' The label is reset on every opening before the check. Any Chk_5 value other than "1",
        ' including an empty one, shows the restricted label and disables the item.
        Btn_Open_Edit_Datagrid1.Text = "1. แก้ไข"
        If Chk_5 = "1" Then
            Btn_Open_Edit_Datagrid1.Enabled = True     'อนุญาต
        Else
            Btn_Open_Edit_Datagrid1.Text = "1. แก้ไข(จำกัดสิทธิ์)"
            Btn_Open_Edit_Datagrid1.Enabled = False     'ไม่อนุญาต
        End If
    End Sub

    Private Sub btn_set_sale_local_Ner_id_Click(sender As Object, e As EventArgs) Handles btn_set_sale_local_Ner_id.Click
        ' Same check-then-update as the grid 2 location button, using the Rows_ID and P_LT_ID
        ' captured from the last "..." click.
        If confirm("คุณต้องการแก้ไขรหัสช่องเก็บ บันทัด Rows_ID ( " & Rows_ID & " ) ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Return
        Sql = "select * from TB_Location_Store Where P_LT_ID= '" & Replace(P_LT_ID, "'", "''") & "'"
        Dim tb As DataTable = cmd_excuteTeDataTable()
        If tb.Rows.Count > 0 Then   'มีรหัสใหม่ในระบบ ให้ทำการบันทึก
            connect()
            Sql = "Update TB_In_Out_Sub Set P_Location=@P_Location Where RowsID='" & Replace(Rows_ID, "'", "''") & "'"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(Sql, Cn)
            Else
                cmd = New SqlCommand(Sql, Cn2) 'CONFIG แบบ ip & ping
            End If
            With cmd.Parameters
                .Clear()
                .AddWithValue("P_Location", P_LT_ID)
            End With
            If cmd.ExecuteNonQuery = 0 Then
                msg_confirm("แก้ไขไม่สำเร็จ !", "แจ้งเตือน")
            Else
                Get_Data_To_GridView2()
                Get_Data_To_GridView3()
                msg_ok("แก้ไขสำเร็จ", "สำเร็จ")
            End If
        Else
            msg_confirm("รหัสที่คุณต้องการเปลี่ยนไม่มีในระบบ !", "แจ้งเตือน")
        End If
    End Sub

    Private Sub ContextMenuStrip2_Opening(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip2.Opening
        ' Same rule as ContextMenuStrip1_Opening, applied to the edit item of the grid 3 menu.
        Btn_Open_Edit_Datagrid2.Text = "1. แก้ไข"
        If Chk_5 = "1" Then
            Btn_Open_Edit_Datagrid2.Enabled = True     'อนุญาต
        Else
            Btn_Open_Edit_Datagrid2.Text = "1. แก้ไข(จำกัดสิทธิ์)"
            Btn_Open_Edit_Datagrid2.Enabled = False     'ไม่อนุญาต
        End If
    End Sub
End Class
