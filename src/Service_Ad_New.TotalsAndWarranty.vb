' Keeps a grid of service lines and a list view showing the same lines in step, totals the line
' amounts, applies a discount and one of three 7 percent VAT modes, and works out a warranty end
' date from a receive date plus a number of days. Two mirror routines copy rows between
' DataGridView1 and ListView1. They share the isSyncingServiceItems flag, so a copy started from
' one side cannot set off a copy back while it runs. Call_Total first refreshes the list view from
' the grid and then sums the grid, so totals are read from the grid side. Reset_Listview_Sub loads
' the saved lines for the current bill and shop into the list view and then pushes them into the
' grid. Key handlers move focus along an entry order when Enter is pressed, and three selection
' boxes ignore typed keys.
Partial Public Class Service_Ad_New
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Rebuilds ListView1 from the grid's real rows. Each row goes through
    ''' RecalculateServiceItemRow before its cells are read, so the list shows the values that call
    ''' leaves in the row.
    ''' </summary>
    Private Sub SyncListViewFromGrid()
        ' Re-entry guard: returns at once while either sync routine is running.
        If isSyncingServiceItems Then
            Return
        End If

        ' Raised for the whole rebuild; the Finally block lowers it again even if a row throws.
        isSyncingServiceItems = True
        Try
            ListView1.Items.Clear()

            For Each serviceRow As DataGridViewRow In DataGridView1.Rows
                ' Skips the grid's blank entry row so it never becomes a list line.
                If serviceRow.IsNewRow Then
                    Continue For
                End If

                RecalculateServiceItemRow(serviceRow)

                ' Eight slots, indexes 0 to 7, matching the subitem indexes that the other
                ' routines here read.
                Dim Listview_Add(7) As String
                ' Running number taken from the current item count, so the third row copied is
                ' numbered "3".
                Listview_Add(0) = (ListView1.Items.Count + 1).ToString
                Listview_Add(1) = Convert.ToString(serviceRow.Cells("ColumnTypeList").Value)
                Listview_Add(2) = Convert.ToString(serviceRow.Cells("ColumnPrdID").Value)
                Listview_Add(3) = Convert.ToString(serviceRow.Cells("ColumnDetailList").Value)
                Listview_Add(4) = Convert.ToString(serviceRow.Cells("ColumnQty").Value)
                Listview_Add(5) = Convert.ToString(serviceRow.Cells("ColumnCost").Value)
                Listview_Add(6) = Convert.ToString(serviceRow.Cells("ColumnPrice").Value)
                Listview_Add(7) = Convert.ToString(serviceRow.Cells("ColumnTotalPrice").Value)

                Dim lvi As New ListViewItem(Listview_Add)
                ListView1.Items.Add(lvi)
            Next
        Finally
            isSyncingServiceItems = False
        End Try
    End Sub

    ''' <summary>
    ''' Replaces every grid row with the list items, mapping subitems 1 to 7 onto grid cells 1 to 7.
    ''' The first cell gets Nothing and the list's running number is dropped. Each new row is passed
    ''' to FormatServiceItemRow.
    ''' </summary>
    Private Sub SyncGridFromListView()
        If isSyncingServiceItems Then
            Return
        End If

        isSyncingServiceItems = True
        Try
            DataGridView1.Rows.Clear()

            For Each item As ListViewItem In ListView1.Items
                Dim rowIndex As Integer = DataGridView1.Rows.Add(
                    Nothing,
                    item.SubItems(1).Text,
                    item.SubItems(2).Text,
                    item.SubItems(3).Text,
                    item.SubItems(4).Text,
                    item.SubItems(5).Text,
                    item.SubItems(6).Text,
                    item.SubItems(7).Text
                )

                FormatServiceItemRow(DataGridView1.Rows(rowIndex))
            Next
        Finally
            isSyncingServiceItems = False
        End Try
    End Sub

    ''' <summary>
    ''' Colors list rows in white and light yellow pairs, sets cost text and column widths by CHK_5,
    ''' then copies the list back into the grid. The pair loop stops at Count - 2, so with 5 items
    ''' it colors items 0 to 3 and leaves item 4 as it was.
    ''' </summary>
    Friend Sub Color_Listview1()
        For i As Integer = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items(i).SubItems(0).BackColor = Color.White
            ListView1.Items(i).SubItems(1).BackColor = Color.White
            ListView1.Items(i).SubItems(2).BackColor = Color.White
            ListView1.Items(i).SubItems(3).BackColor = Color.White
            ListView1.Items(i).SubItems(4).BackColor = Color.White
            ListView1.Items(i).SubItems(5).BackColor = Color.White
            ListView1.Items(i).SubItems(6).BackColor = Color.White
            ListView1.Items(i).SubItems(7).BackColor = Color.White

            ListView1.Items(i + 1).SubItems(0).BackColor = Color.LightYellow
            ListView1.Items(i + 1).SubItems(1).BackColor = Color.LightYellow
            ListView1.Items(i + 1).SubItems(2).BackColor = Color.LightYellow
            ListView1.Items(i + 1).SubItems(3).BackColor = Color.LightYellow
            ListView1.Items(i + 1).SubItems(4).BackColor = Color.LightYellow
            ListView1.Items(i + 1).SubItems(5).BackColor = Color.LightYellow
            ListView1.Items(i + 1).SubItems(6).BackColor = Color.LightYellow
            ListView1.Items(i + 1).SubItems(7).BackColor = Color.LightYellow
        Next

        ' Per-subitem colors are only drawn once UseItemStyleForSubItems is False on the item.
        For i As Integer = 0 To ListView1.Items.Count - 1
            ListView1.Items.Item(i).UseItemStyleForSubItems = False
            ListView1.Items(i).SubItems(5).ForeColor = Color.Red
            ' "1" shows the cost column at 140 wide. "0" hides it at width 0, paints its text
            ' white and widens column 7 to 280. Any other value leaves the widths alone. An empty
            ' list changes no widths, because this runs inside the item loop.
            If CHK_5 = "1" Then
                ListView1.Columns(5).Width = 140
            ElseIf CHK_5 = "0" Then
                ListView1.Columns(5).Width = 0
                ListView1.Items(i).SubItems(5).ForeColor = Color.White
                ListView1.Columns(7).Width = 280
            End If

        Next

        SyncGridFromListView()
    End Sub

    Private Sub Btn_Search_List_Click(sender As Object, e As EventArgs) Handles Btn_Search_List.Click
        OpenServiceItemSearch()
    End Sub

    ''' <summary>
    ''' Enter moves to the cost box only when CHK_5 is "1"; otherwise it skips straight to price.
    ''' </summary>
    Private Sub Txt_Qty_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Qty.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            If CHK_5 = "1" Then
                Txt_Cost.Focus()
                Txt_Cost.SelectAll()
            Else
                Txt_Price.Focus()
                Txt_Price.SelectAll()
            End If
        End If
    End Sub

    Private Sub Txt_Cost_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Cost.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Price.Focus()
            Txt_Price.SelectAll()
        End If
    End Sub

    Private Sub Txt_Price_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Price.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Btn_Ad_List.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Recomputes the subtotal, net and VAT text boxes. Txt_Discount must hold numeric text,
    ''' because CDbl below throws otherwise; both handlers here check IsNumeric before calling.
    ''' </summary>
    Friend Sub Call_Total()
        SyncListViewFromGrid()

        Dim Total_Price As Double = 0

        For Each serviceRow As DataGridViewRow In DataGridView1.Rows
            If serviceRow.IsNewRow Then
                Continue For
            End If

            ' Sums ColumnTotalPrice over the real rows as read through GetGridNumber.
            Total_Price += GetGridNumber(serviceRow, "ColumnTotalPrice", 0)
        Next

        Dim Txt_Discount_Num As Double = CDbl(Txt_Discount.Text)

        ' The discount comes off before VAT is worked out in each mode.
        Dim Total_Price_Next As Double = Total_Price - Txt_Discount_Num
        Txt_Total_Price.Text = Total_Price.ToString("#,##0.00")

        ' NonVat: no tax, so the net and grand totals are both the discounted sum.
        If Txt_Type_Vat.Text = "NonVat" Then
            Txt_Total_Price_Next.Text = Total_Price_Next.ToString("#,##0.00")

            Txt_Vat.Text = "0.00"
            Txt_Total_Price_Vat_Next.Text = Total_Price_Next.ToString("#,##0.00")
        ElseIf Txt_Type_Vat.Text = "inVat" Then
            ' inVat treats the discounted sum as tax-inclusive: 1070 gives a base of 1000, VAT 70
            ' and a grand total of 1070.
            Dim TPNext As Double = Total_Price_Next / 1.07
            Txt_Total_Price_Next.Text = TPNext.ToString("#,##0.00")

            Dim TVA As Double = Total_Price_Next - TPNext
            Txt_Vat.Text = TVA.ToString("#,##0.00")
            Txt_Total_Price_Vat_Next.Text = Total_Price_Next.ToString("#,##0.00")

        ElseIf Txt_Type_Vat.Text = "ExVat" Then
            Txt_Total_Price_Next.Text = Total_Price_Next.ToString("#,##0.00")

            ' ExVat adds tax on top: 1000 gives VAT 70 and a grand total of 1070. Any other VAT
            ' text leaves the three output boxes unchanged.
            Dim TVAT As Double = (Total_Price_Next * 7) / 100
            Txt_Vat.Text = TVAT.ToString("#,##0.00")

            Dim Total_Price_Next_Vat As Double = Total_Price_Next + TVAT
            Txt_Total_Price_Vat_Next.Text = Total_Price_Next_Vat.ToString("#,##0.00")
        End If
    End Sub

    ''' <summary>
    ''' Sums quantity times unit cost over the real grid rows. For example, rows of 2 x 150 and 1 x
    ''' 40 give 340.
    ''' </summary>
    Private Function GetTotalServiceCost() As Double
        Dim Totalcost As Double = 0

        For Each serviceRow As DataGridViewRow In DataGridView1.Rows
            If serviceRow.IsNewRow Then
                Continue For
            End If

            Totalcost += GetGridNumber(serviceRow, "ColumnQty", 0) * GetGridNumber(serviceRow, "ColumnCost", 0)
        Next

        Return Totalcost
    End Function

    Private Sub Txt_Type_Vat_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Txt_Type_Vat.SelectedIndexChanged
        ' Recomputes only when the discount parses, so Call_Total's CDbl cannot fail from this
        ' path.
        If IsNumeric(Txt_Discount.Text) Then
            Call Call_Total()
        End If
    End Sub

    Private Sub Txt_Discount_TextChanged(sender As Object, e As EventArgs) Handles Txt_Discount.TextChanged
        ' Empty text exits quietly and the totals keep their last values.
        If Txt_Discount.Text = "" Then
            Exit Sub
        End If
        If IsNumeric(Txt_Discount.Text) = False Then
            M_cd.msg_confirm("กรุณาใส่ ส่วนลด ให้ถูกต้อง !", "แจ้งเตือน")
            Txt_Discount.Focus()
            Txt_Discount.SelectAll()

            Exit Sub
        End If

        Call Call_Total()
    End Sub

    Private Sub Txt_Discount_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Discount.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Btn_Save.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Empty text fails IsNumeric, so leaving the box catches the blank case that TextChanged let
    ''' through, and focus is pulled back.
    ''' </summary>
    Private Sub Txt_Discount_Leave(sender As Object, e As EventArgs) Handles Txt_Discount.Leave
        If IsNumeric(Txt_Discount.Text) = False Then
            M_cd.msg_confirm("กรุณาใส่ ส่วนลด ให้ถูกต้อง !", "แจ้งเตือน")
            Txt_Discount.Focus()
            Txt_Discount.SelectAll()

            Exit Sub
        End If

        Btn_Save.Focus()
    End Sub

    ''' <summary>
    ''' Copies the focused item's subitems 1 to 6 into the entry boxes for editing. The line total
    ''' in subitem 7 is not copied.
    ''' </summary>
    Private Sub ListView1_Click(sender As Object, e As EventArgs) Handles ListView1.Click
        If ListView1.SelectedItems.Count > 0 Then
            Dim selected As Integer
            selected = ListView1.FocusedItem.Index

            Txt_Type_List.Text = ListView1.Items.Item(selected).SubItems.Item(1).Text
            Txt_Prd_ID_List_Sub.Text = ListView1.Items.Item(selected).SubItems.Item(2).Text
            Txt_Detail_List.Text = ListView1.Items.Item(selected).SubItems.Item(3).Text
            Txt_Qty.Text = ListView1.Items.Item(selected).SubItems.Item(4).Text
            Txt_Cost.Text = ListView1.Items.Item(selected).SubItems.Item(5).Text
            Txt_Price.Text = ListView1.Items.Item(selected).SubItems.Item(6).Text
        End If
    End Sub

#Region "ตรวจเช็ค หาวันที่ สิ้นสุดการประกัน"
    Private Sub Txt_Status_Waranty_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Txt_Status_Waranty.SelectedIndexChanged
        ' The matching status enables the day box with a default of 30; any other status disables
        ' it and sets 0.
        If Txt_Status_Waranty.Text = "อยู่ในประกัน" Then
            Txt_Qty_Day_Waranty.Enabled = True
            Txt_Qty_Day_Waranty.Text = "30"

        Else
            Txt_Qty_Day_Waranty.Enabled = False
            Txt_Qty_Day_Waranty.Text = "0"

        End If
    End Sub
    Private Sub DateTimePicker2_Recive_Prd_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker2_Recive_Prd.ValueChanged
        Call End_Day_Waranty()
    End Sub

    ''' <summary>
    ''' End date = receive date plus the day count, so a count of 30 gives a date 30 days after the
    ''' receive date. Non-numeric text shows a message, returns focus and leaves the end date
    ''' unchanged.
    ''' </summary>
    Private Sub End_Day_Waranty()
        If IsNumeric(Txt_Qty_Day_Waranty.Text) = False Then
            M_cd.msg_confirm("กรุณาใส่ จำนวนวันประกัน ให้ถูกต้อง !", "แจ้งเตือน")
            Txt_Qty_Day_Waranty.Focus()
            Txt_Qty_Day_Waranty.SelectAll()

            Exit Sub
        End If

        Dim Qty As Integer = CInt(Txt_Qty_Day_Waranty.Text)

        'หามาแล้วก็เอา +เข้าไปให้มันจบๆ
        Me.DateTimePicker3_End_Waranty.Value = DateTimePicker2_Recive_Prd.Value.AddDays(Qty)
    End Sub
    ''' <summary>
    ''' The day box raises this on selection and on Leave, so both picking and typing a value
    ''' recompute the end date.
    ''' </summary>
    Private Sub Txt_Qty_Day_Waranty_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Txt_Qty_Day_Waranty.SelectedIndexChanged
        Call End_Day_Waranty()
    End Sub
    Private Sub Txt_Qty_Day_Waranty_Leave(sender As Object, e As EventArgs) Handles Txt_Qty_Day_Waranty.Leave
        Call End_Day_Waranty()
    End Sub
#End Region
    ''' <summary>
    ''' Reloads the saved lines for this bill and shop into ListView1, then copies them into the
    ''' grid through SyncGridFromListView.
    ''' </summary>
    Friend Sub Reset_Listview_Sub()
        Cursor.Current = Cursors.WaitCursor

        ' Single quotes in both IDs are doubled so they stay inside the SQL string literals.
        M_cd.Sql = "select * From tb_Myservice_Sub Where Bil_ID='" & Replace(txt_Bil_ID.Text, "'", "''") & "' AND Shop_ID ='" & Replace(Frm_main.StatusLbl_Shop_ID.Text, "'", "''") & "'"
        Dim DataCheck As DataTable = M_cd.cmd_excuteTeDataTable()

        ListView1.Items.Clear()
        For i As Integer = 0 To DataCheck.Rows.Count - 1
            Dim Listview_Add(7) As String
            Listview_Add(0) = ListView1.Items.Count + 1
            Listview_Add(1) = DataCheck.Rows(i)("Type_List").ToString
            Listview_Add(2) = DataCheck.Rows(i)("Prd_ID").ToString
            Listview_Add(3) = DataCheck.Rows(i)("Detail_List").ToString
            ' Numeric columns are shown with two decimals and thousands separators, so 1234.5
            ' becomes "1,234.50"; CDbl throws if a field holds DBNull.
            Listview_Add(4) = CDbl(DataCheck.Rows(i)("Qty_List")).ToString("#,##0.00")
            Listview_Add(5) = CDbl(DataCheck.Rows(i)("Price_Cost")).ToString("#,##0.00")

            ' The cost column width is set once per loaded row: 160 when CHK_5 is "1", otherwise
            ' 0. With no rows it is not touched.
            If CHK_5 = "1" Then
                ListView1.Columns.Item(5).Width = 160
            Else
                ListView1.Columns.Item(5).Width = 0
            End If

            Listview_Add(6) = CDbl(DataCheck.Rows(i)("Price_Sale")).ToString("#,##0.00")
            Listview_Add(7) = CDbl(DataCheck.Rows(i)("Price_Sale_Next")).ToString("#,##0.00")

            Dim lvi As New ListViewItem(Listview_Add)
            ListView1.Items.Add(lvi)
        Next i

        SyncGridFromListView()
    End Sub

    ''' <summary>
    ''' Swallowing every key stops typing in this box, so the value can only be picked.
    ''' </summary>
    Private Sub Txt_Status_Waranty_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Status_Waranty.KeyPress
        e.Handled = True
    End Sub

    Private Sub Txt_Status_Bil_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Status_Bil.KeyPress
        e.Handled = True
    End Sub
    Private Sub Txt_Type_Vat_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Type_Vat.KeyPress
        e.Handled = True
    End Sub

End Class
