''' <summary>
''' Shows a searchable list of shops and hands the chosen one back to whichever form opened it. The
''' grid is rebuilt on load, on the search button and on Enter in the search box. Clicking the
''' button column or double-clicking a row selects a shop. The window's own title text, set before
''' it is shown, decides which target form receives the shop ID, name and, for one target, the
''' address. Once the values are written, the picker closes.
''' </summary>
Public Class frm_Select_Shop

    Private Sub frm_Select_Bil_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        Get_Data_To_GridView1()
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        ' Chr(13) is Enter; marking it handled stops the default key handling in the single-line
        ' box before the search runs.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Btn_Search_Click_1(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs)
        Get_Data_To_GridView1()
    End Sub

    ''' <summary>
    ''' Rebuilds the whole grid on every call: it resets the columns, queries up to 100 matching
    ''' shops and refills the rows, numbering them from 1.
    ''' </summary>
    Friend Sub Get_Data_To_GridView1()
        Cursor.Current = Cursors.WaitCursor
        Dim ds As DataTable
        With DataGridView1
            ' Setting ColumnCount to 4 removes any columns past the fourth, including the button
            ' column added by an earlier call, so repeated searches still end with exactly five
            ' columns.
            .ColumnCount = 4
            .Columns(0).Name = "ลำดับ"
            .Columns(1).Name = "รหัสร้าน"
            .Columns(2).Name = "ชื่อหน้าร้าน"
            .Columns(3).Name = "ที่อยู่หน้าร้าน"
            .AllowUserToResizeColumns = True
            .AllowUserToResizeRows = False
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = True
            .Font = New Font("Tahoma", 11, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(0).Width = 50
            .Columns(1).Width = 100
            .Columns(2).Width = 250
            .Columns(3).Width = 350
            .Columns(0).ReadOnly = True
            .Columns(1).ReadOnly = True
            .Columns(2).ReadOnly = True
            .Columns(3).ReadOnly = True

            ' The button column is recognised in the click handler by its header text, so that
            ' text and the comparison there must stay identical.
            Dim BT As New DataGridViewButtonColumn
            BT.HeaderText = "เลือกรายการ" 'Change the button header text here.
            BT.Text = "เลือก"
            BT.UseColumnTextForButtonValue = True
            BT.FlatStyle = FlatStyle.Flat
            BT.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            BT.DefaultCellStyle.ForeColor = Color.Blue
            BT.Width = 100
            .Columns.Add(BT)

            ' Doubling single quotes keeps the search text inside the SQL string literal; for
            ' example O'Neil becomes O''Neil.
            Dim Search_Text As String = Txt_Search.Text.Replace("'", "''")
            ' An empty search gives Like '%%', which matches every non-null value, so the first
            ' 100 shops by name are listed; the same text is tested against the name and both
            ' address fields.
            Sql = "SELECT TOP(100) Shop_ID,Shop_Name,Shop_Address,Shop_Address2 from tb_Shop " &
                "Where Shop_Name Like '%" & Search_Text & "%' OR Shop_Address Like '%" & Search_Text & "%' OR Shop_Address2 Like '%" & Search_Text & "%' ORDER BY Shop_Name ASC"

            ' The query is placed in Sql just before this call, and the returned DataTable is then
            ' read by column name.
            ds = cmd_excuteTeDataTable()
            ' Clearing first, with AllowUserToAddRows off, keeps grid row i aligned with table row
            ' i, so Rows(i) after Rows.Add() is the row just added.
            .Rows.Clear()
            For i As Integer = 0 To ds.Rows.Count - 1
                .Rows.Add()
                .Rows(i).Height = 30
                .Rows(i).Cells(0).Value = i + 1
                .Rows(i).Cells(1).Value = ds.Rows(i)("Shop_ID").ToString
                .Rows(i).Cells(2).Value = ds.Rows(i)("Shop_Name").ToString
                ' Both address parts are joined with a space into one cell; if the second part is
                ' empty, a trailing space remains.
                .Rows(i).Cells(3).Value = ds.Rows(i)("Shop_Address").ToString & " " & ds.Rows(i)("Shop_Address2").ToString
            Next
        End With
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Only clicks in the column whose header is the button text are acted on; clicks in other
    ''' columns do nothing.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            With DataGridView1
                Dim CN As String = .Columns.Item(e.ColumnIndex).HeaderText
                If CN = "เลือกรายการ" Then
                    Cursor.Current = Cursors.WaitCursor

                    ' Cell values are read back from the grid, not from the query table; column 1
                    ' is the ID, 2 the name and 3 the joined address.
                    Dim Shop_ID As String = .Rows(e.RowIndex).Cells(1).Value
                    Dim Shop_Name As String = .Rows(e.RowIndex).Cells(2).Value
                    Dim Shop_Address As String = .Rows(e.RowIndex).Cells(3).Value

                    ' The title is compared against fixed strings that the opening form must set
                    ' exactly; if none match, nothing is written and the picker just closes.
                    If Me.Text = "เลือกข้อมูลหน้าร้าน(รับเข้า)" Then
                        With frm_Bil_Recive_Ad
                            ' The shop cannot be changed while the bill already lists items. Exit
                            ' Sub leaves the picker open so another choice can be made after the
                            ' warning.
                            If .ListView1.Items.Count > 0 Then
                                msg_confirm("กรณีเปลี่ยนชื่อร้าน กรุณาลบรายการสินค้าในบิลออกก่อน !", "แจ้งเตือน")
                                Exit Sub
                            Else
                                .Txt_Shop_ID.Text = Shop_ID
                                .Txt_Shop_Name.Text = Shop_Name
                            End If
                        End With
                    ElseIf Me.Text = "เลือกข้อมูลหน้าร้าน(หน้าขาย)" Then
                        With frm_Bil_Sale_Ad
                            If .DataGridView1.Rows.Count > 0 Then
                                msg_confirm("กรณีเปลี่ยนชื่อร้าน กรุณาลบรายการสินค้าในบิลออกก่อน !", "แจ้งเตือน")
                                Exit Sub
                            Else
                                .Txt_Shop_ID.Text = Shop_ID
                                .Txt_Shop_Name.Text = Shop_Name
                            End If
                        End With
                    ElseIf Me.Text = "เลือกข้อมูลหน้าร้าน(หน้าโอนสินค้า)" Then
                        With frm_Bil_Tranfer_Ad
                            If .ListView1.Items.Count > 0 Then
                                msg_confirm("กรณีเปลี่ยนชื่อร้าน กรุณาลบรายการสินค้าในบิลออกก่อน !", "แจ้งเตือน")
                                Exit Sub
                            Else
                                .Txt_Shop_ID1.Text = Shop_ID
                                .Txt_Shop_Name1.Text = Shop_Name
                                ' Choosing a new source shop clears the destination, so the
                                ' destination is picked again and checked against the new source.
                                .Txt_Shop_ID2.Text = ""
                                .Txt_Shop_Name2.Text = ""
                            End If
                        End With
                    ElseIf Me.Text = "เลือกข้อมูลหน้าร้าน(หน้าโอนสินค้าปลายทาง)" Then
                        With frm_Bil_Tranfer_Ad
                            ' The destination is rejected when its ID equals the source ID already
                            ' on the transfer form.
                            If Shop_ID = .Txt_Shop_ID1.Text Then
                                msg_confirm("กรุณาเลือก หน้าร้านปลายทางให้ถูกต้อง !", "แจ้งเตือน")
                                Exit Sub
                            Else
                                .Txt_Shop_ID2.Text = Shop_ID
                                .Txt_Shop_Name2.Text = Shop_Name
                            End If
                        End With
                    ElseIf Me.Text = "เลือกข้อมูลหน้าร้าน(เช็คสต๊อก)" Then
                        ' The owning form is used when it is a stock-check form; otherwise If()
                        ' falls back to the default instance of that form.
                        Dim f As frm_Bil_Check_Stock_Ad = TryCast(Me.Owner, frm_Bil_Check_Stock_Ad)
                        With If(f, frm_Bil_Check_Stock_Ad)
                            .Txt_Shop_ID.Text = Shop_ID
                            .Txt_Shop_Name.Text = Shop_Name
                        End With
                    ElseIf Me.Text = "เลือกข้อมูลหน้าร้าน(ออกใบกำกับภาษี)" Then
                        ' Only the invoice target also receives the address, taken from the joined
                        ' address cell.
                        With frm_invoice_ad
                            .Txt_Shop_ID.Text = Shop_ID
                            .Txt_Shop_Name.Text = Shop_Name
                            .Txt_Shop_Add.Text = Shop_Address
                        End With
                    End If

                    Me.Close()
                End If
            End With

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Applies the same selection rules as the button click, but a double-click on any cell of a
    ''' row selects it.
    ''' </summary>
    Private Sub DataGridView1_CellMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseDoubleClick
        Try
            Cursor.Current = Cursors.WaitCursor
            ' A double-click on the header row gives RowIndex -1, and the exception raised here
            ' falls into the empty Catch, so nothing is selected.
            Dim Shop_ID As String = DataGridView1.Rows(e.RowIndex).Cells(1).Value
            Dim Shop_Name As String = DataGridView1.Rows(e.RowIndex).Cells(2).Value
            Dim Shop_Address As String = DataGridView1.Rows(e.RowIndex).Cells(3).Value

            If Me.Text = "เลือกข้อมูลหน้าร้าน(รับเข้า)" Then
                With frm_Bil_Recive_Ad
                    If .ListView1.Items.Count > 0 Then
                        msg_confirm("กรณีเปลี่ยนชื่อร้าน กรุณาลบรายการสินค้าในบิลออกก่อน !", "แจ้งเตือน")
                        Exit Sub
                    Else
                        .Txt_Shop_ID.Text = Shop_ID
                        .Txt_Shop_Name.Text = Shop_Name
                    End If
                End With
            ElseIf Me.Text = "เลือกข้อมูลหน้าร้าน(หน้าขาย)" Then
                With frm_Bil_Sale_Ad
                    If .DataGridView1.Rows.Count > 0 Then
                        msg_confirm("กรณีเปลี่ยนชื่อร้าน กรุณาลบรายการสินค้าในบิลออกก่อน !", "แจ้งเตือน")
                        Exit Sub
                    Else
                        .Txt_Shop_ID.Text = Shop_ID
                        .Txt_Shop_Name.Text = Shop_Name
                    End If
                End With
            ElseIf Me.Text = "เลือกข้อมูลหน้าร้าน(หน้าโอนสินค้า)" Then
                With frm_Bil_Tranfer_Ad
                    If .ListView1.Items.Count > 0 Then
                        msg_confirm("กรณีเปลี่ยนชื่อร้าน กรุณาลบรายการสินค้าในบิลออกก่อน !", "แจ้งเตือน")
                        Exit Sub
                    Else
                        .Txt_Shop_ID1.Text = Shop_ID
                        .Txt_Shop_Name1.Text = Shop_Name
                        .Txt_Shop_ID2.Text = ""
                        .Txt_Shop_Name2.Text = ""
                    End If
                End With
            ElseIf Me.Text = "เลือกข้อมูลหน้าร้าน(หน้าโอนสินค้าปลายทาง)" Then
                With frm_Bil_Tranfer_Ad
                    If Shop_ID = .Txt_Shop_ID1.Text Then
                        msg_confirm("กรุณาเลือก หน้าร้านปลายทางให้ถูกต้อง !", "แจ้งเตือน")
                        Exit Sub
                    Else
                        .Txt_Shop_ID2.Text = Shop_ID
                        .Txt_Shop_Name2.Text = Shop_Name
                    End If
                End With
            ElseIf Me.Text = "เลือกข้อมูลหน้าร้าน(เช็คสต๊อก)" Then
                Dim f As frm_Bil_Check_Stock_Ad = TryCast(Me.Owner, frm_Bil_Check_Stock_Ad)
                With If(f, frm_Bil_Check_Stock_Ad)
                    .Txt_Shop_ID.Text = Shop_ID
                    .Txt_Shop_Name.Text = Shop_Name
                End With
            ElseIf Me.Text = "เลือกข้อมูลหน้าร้าน(ออกใบกำกับภาษี)" Then
                With frm_invoice_ad
                    .Txt_Shop_ID.Text = Shop_ID
                    .Txt_Shop_Name.Text = Shop_Name
                    .Txt_Shop_Add.Text = Shop_Address
                End With
            End If

            ' The picker closes after any successful write, and also when the title matches no
            ' target.
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

End Class
