''' <summary>
''' Collects a lot number, quantity, cost and sale price and a storage slot for one product, then
''' adds or edits that product's row in the receiving list on Frm_Recive_ad. Load hides the price
''' panel unless the current user's Chk_7 value is non-zero, and Enter in each box moves focus along
''' quantity, price, sale price and the OK button. On OK the inputs are validated in order and the
''' slot's capacity is checked against the database. The button caption then decides whether a new
''' row is appended or the existing row is rewritten. In both cases the product's sale price is
''' written back to tb_product and the form closes, and closing clears the inputs for the next use.
''' </summary>
Public Class frm_Product_Select_ad

    Private Sub frm_Product_Select_ad_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        Me.Size = New Size(530, 650)
        Txt_Qty.Focus() : Txt_Qty.SelectAll()

        Sql = "select Chk_7 from tb_User_Account where Username=@Username"
        cmd = CreateCommand()
        cmd.Parameters.AddWithValue("@Username", Frm_main.Lbl_Username.Text)
        Dim Result As Object = cmd.ExecuteScalar()
        ' The user is looked up by the name shown on the main form. A missing user or a NULL Chk_7
        ' counts as 0, which hides the price panel.
        Dim CH As Double = If(Result Is Nothing OrElse IsDBNull(Result), 0, CDbl(Result))
        If CH = 0 Then
            Me.PanelControl3_Price.Visible = False
        Else
            Me.PanelControl3_Price.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Builds a command from whatever is currently in the shared Sql variable, so Sql must be
    ''' assigned before each call. connect() runs first. The connection is Cn when the
    ''' Swicht_ConnectionString_Control setting is empty and Cn2 otherwise.
    ''' </summary>
    Private Function CreateCommand() As SqlClient.SqlCommand
        connect()
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            Return New SqlClient.SqlCommand(Sql, Cn)
        Else
            Return New SqlClient.SqlCommand(Sql, Cn2)
        End If
    End Function

    ''' <summary>
    ''' Runs a query command through a data adapter and returns its rows in a new table. An empty
    ''' result gives a table with zero rows, which callers test with Rows.Count.
    ''' </summary>
    Private Function ExecuteTable(command As SqlClient.SqlCommand) As Data.DataTable
        Dim table As New Data.DataTable()
        Using adapter As New SqlClient.SqlDataAdapter(command)
            adapter.Fill(table)
        End Using
        Return table
    End Function

    Private Sub Txt_Storage_KeyPress(sender As Object, e As KeyPressEventArgs)
        With Me
            e.Handled = True
            If e.KeyChar = Chr(13) Then
                e.Handled = True
                Txt_Qty.Focus()
                Txt_Qty.SelectAll()
            End If
        End With
    End Sub

    Private Sub Txt_Qty_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Qty.KeyPress
        With Me
            ' Enter goes to the price box only when the price panel is shown; otherwise it jumps
            ' straight to OK.
            If e.KeyChar = Chr(13) Then
                e.Handled = True
                If PanelControl3_Price.Visible = True Then
                    Txt_Price.Focus()
                    Txt_Price.SelectAll()
                Else
                    btn_OK.Focus()
                End If

            End If
        End With
    End Sub

    ''' <summary>
    ''' The sale price box follows the cost price box, and Enter there moves on to OK.
    ''' </summary>
    Private Sub Txt_Price_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Price.KeyPress
        With Me
            If e.KeyChar = Chr(13) Then
                e.Handled = True
                Txt_PriceS.Focus()
                Txt_PriceS.SelectAll()
            End If
        End With
    End Sub

    Private Sub Txt_PriceS_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_PriceS.KeyPress
        With Me
            If e.KeyChar = Chr(13) Then
                e.Handled = True
                btn_OK.Focus()
            End If
        End With
    End Sub

    Private Sub Txt_Location_KeyPress(sender As Object, e As KeyPressEventArgs)
        With Me
            e.Handled = True
        End With
    End Sub

    Private Sub btn_OK_Click(sender As Object, e As EventArgs) Handles btn_OK.Click
        ' The checks run in this order and stop at the first failure, which gets focus and a
        ' message. The price boxes are checked even when the price panel is hidden, so they must
        ' still hold numbers. Closing the form resets the cost price box to "0".
        If Txt_Lot_ID.Text = "" Then
            Txt_Lot_ID.Focus() : Txt_Lot_ID.SelectAll() : msg_confirm("กรุณาระบุเลขล็อต !", "แจ้งเตือน")
        ElseIf Not IsNumeric(Txt_Qty.Text) Then
            Txt_Qty.Focus() : Txt_Qty.SelectAll() : msg_confirm("กรุณาใส่จำนวนให้ถูกต้อง !", "แจ้งเตือน")
        ElseIf CDbl(Txt_Qty.Text) <= 0 Then
            Txt_Qty.Focus() : Txt_Qty.SelectAll() : msg_confirm("กรุณาใส่จำนวน !", "แจ้งเตือน")
        ElseIf Not IsNumeric(Txt_Price.Text) Then
            Txt_Price.Focus() : Txt_Price.SelectAll() : msg_confirm("กรุณาใส่ราคาทุนให้ถูกต้อง !", "แจ้งเตือน")
        ElseIf Not IsNumeric(Txt_PriceS.Text) Then
            Txt_PriceS.Focus() : Txt_PriceS.SelectAll() : msg_confirm("กรุณาใส่ราคาขายให้ถูกต้อง !", "แจ้งเตือน")

        ElseIf Txt_P_LT_ID.Text = "" Then
            Txt_P_LT_ID.Focus() : msg_confirm("กรุณาระบุสถานที่เก็บ !", "แจ้งเตือน")
        ElseIf Txt_P_LT_Name.Text = "" Then
            Txt_P_LT_Name.Focus() : msg_confirm("กรุณาระบุช่องเก็บ !", "แจ้งเตือน")
        Else
            '###----เช็คความสามารถของช่องเก็บ----###
            Sql = "Select P_LT_ID,PSTLimit, SUM(QtyBalanch)as QtyBalanch from View1_TBLS_TBIO_TBP_Group Where P_LT_ID=@P_LT_ID GROUP BY P_LT_ID,PSTLimit"
            cmd = CreateCommand()
            cmd.Parameters.AddWithValue("@P_LT_ID", Txt_P_LT_ID.Text)
            Dim DT As Data.DataTable = ExecuteTable(cmd)
            ' The row holds the slot's limit and the summed balance of everything stored in it,
            ' and adding the new quantity must not exceed that limit. With PSTLimit 100 and a
            ' balance of 80, a quantity of 30 gives 110. The message then reports 100 and 80 with
            ' a remaining room of 20, and the save stops.
            If DT.Rows.Count > 0 Then
                Dim PSTLimit As Double = DT.Rows(0)("PSTLimit")
                Dim Current As Double = DT.Rows(0)("Qtybalanch")
                Dim Sum As Double = Current + CDbl(Txt_Qty.Text)
                If Sum > PSTLimit Then
                    Txt_Qty.Focus() : Txt_Qty.SelectAll()
                    msg_confirm("ช่องเก็บจำกัดสูงสุดไม่เกิน " & PSTLimit & vbNewLine & vbNewLine & "มีจำนวนอยู่แล้ว " & Current & vbNewLine & vbNewLine & "คุณสามารถจุดเพิ่มอีกได้ไม่เกิน " & PSTLimit - Current, "แจ้งเตือน")
                    Exit Sub
                End If
            Else
                ' This query is reached only when the grouped query above returned no rows for the
                ' slot, and it uses the same filter, so an empty slot finds no row here either.
                Sql = "Select P_LT_ID, P_ID,PSTLimit, SUM(QtyBalanch)as QtyBalanch from View1_TBLS_TBIO_TBP_Group Where P_LT_ID=@P_LT_ID GROUP BY P_LT_ID,PSTLimit, P_ID ORDER BY QtyBalanch ASC"
                cmd = CreateCommand()
                cmd.Parameters.AddWithValue("@P_LT_ID", Txt_P_LT_ID.Text)
                Dim DT2 As Data.DataTable = ExecuteTable(cmd)
                If DT2.Rows.Count > 0 Then
                Dim PSTLimit As Double = DT2.Rows(0)("PSTLimit")
                Dim Current As Double = DT2.Rows(0)("Qtybalanch")
                Dim Sum As Double = Current + CDbl(Txt_Qty.Text)
                If Sum > PSTLimit Then
                    Txt_Qty.Focus() : Txt_Qty.SelectAll()
                    msg_confirm("ช่องเก็บจำกัดสูงสุดไม่เกิน " & PSTLimit & vbNewLine & vbNewLine & "มีจำนวนอยู่แล้ว " & Current & vbNewLine & vbNewLine & "คุณสามารถจุดเพิ่มอีกได้ไม่เกิน " & PSTLimit - Current, "แจ้งเตือน")
                    Exit Sub
                End If
                End If
            End If

            ' The caption chooses the mode: the first caption appends a new row and the second
            ' rewrites the existing row for this product. Any other caption skips both and goes
            ' straight to the sale price update.
            If btn_OK.Text = "ตกลง" Then

                ' The product ID and name for the new row come from the first row of this query,
                ' so the product ID must exist in TB_Product.
                Sql = "select * from TB_Product Where P_ID=@P_ID"
                cmd = CreateCommand()
                cmd.Parameters.AddWithValue("@P_ID", Txt_Prd_ID.Text)
                Dim Dt_Product As Data.DataTable = ExecuteTable(cmd)


                With Frm_Recive_ad
                    Dim f As ListViewItem = .ListView1.FindItemWithText(Txt_Prd_ID.Text)

                    ' Each branch builds the same eleven columns: row number, product ID, name,
                    ' slot ID, slot name, quantity, unit, lot, date, cost price and line total.
                    ' The row number is the count before adding, plus one, so a list of three rows
                    ' gives "4". The total is quantity times cost price, so 2.5 at 40 gives
                    ' 100.00.
                    If .ListView1.Items.Count = 0 Then
                        Dim values() As String = {.ListView1.Items.Count + 1, Dt_Product.Rows(0)("P_ID").ToString, Dt_Product.Rows(0)("P_Name").ToString _
                        , Txt_P_LT_ID.Text, Txt_P_LT_Name.Text, CDbl(Txt_Qty.Text).ToString("#,##0.00"), Lbl_Unit.Text, Txt_Lot_ID.Text _
                        , Format(DateTimePicker1_End.Value, "yyyy-MM-dd"), CDbl(Txt_Price.Text).ToString("#,##0.00"), (CDbl(Txt_Qty.Text) * CDbl(Txt_Price.Text)).ToString("#,##0.00")}

                        Dim lvi As ListViewItem = New ListViewItem(values)
                        .ListView1.Items.Add(lvi)
                    ElseIf f Is Nothing Then 'ไม่ซ้ำ
                        Dim values() As String = {.ListView1.Items.Count + 1, Dt_Product.Rows(0)("P_ID").ToString, Dt_Product.Rows(0)("P_Name").ToString _
                        , Txt_P_LT_ID.Text, Txt_P_LT_Name.Text, CDbl(Txt_Qty.Text).ToString("#,##0.00"), Lbl_Unit.Text, Txt_Lot_ID.Text _
                        , Format(DateTimePicker1_End.Value, "yyyy-MM-dd"), CDbl(Txt_Price.Text).ToString("#,##0.00"), (CDbl(Txt_Qty.Text) * CDbl(Txt_Price.Text)).ToString("#,##0.00")}

                        Dim lvi As ListViewItem = New ListViewItem(values)
                        .ListView1.Items.Add(lvi)
                    Else 'ซ้ำ
                        Dim values() As String = {.ListView1.Items.Count + 1, Dt_Product.Rows(0)("P_ID").ToString, Dt_Product.Rows(0)("P_Name").ToString _
                        , Txt_P_LT_ID.Text, Txt_P_LT_Name.Text, CDbl(Txt_Qty.Text).ToString("#,##0.00"), Lbl_Unit.Text, Txt_Lot_ID.Text _
                        , Format(DateTimePicker1_End.Value, "yyyy-MM-dd"), CDbl(Txt_Price.Text).ToString("#,##0.00"), (CDbl(Txt_Qty.Text) * CDbl(Txt_Price.Text)).ToString("#,##0.00")}

                        Dim lvi As ListViewItem = New ListViewItem(values)
                        .ListView1.Items.Add(lvi)
                    End If

                    Dim i As Integer
                    ' Recolors the rows in pairs, white then light yellow. With an odd count the
                    ' loop stops before the last row: for five rows only rows 0 to 3 are recolored
                    ' and row 4 keeps its color, and a single row is not touched.
                    For i = 0 To .ListView1.Items.Count - 2 Step 2
                        .ListView1.Items(i).BackColor = Color.White
                        .ListView1.Items(i + 1).BackColor = Color.LightYellow
                    Next
                    ' Recalculates the receiving form's totals once the new row is in place.
                    .Calcultor_Total()
                End With

                ' Only in add mode is the storage panel form closed as well.
                frm_Storage_Panal_Ad_Cut.Close()

            ElseIf btn_OK.Text = "แก้ใข" Then

                With frm_Recive_ad
                    ' f is the first row with this product ID. When it is Nothing, no row
                    ' changes and only the totals are recalculated.
                    Dim f As ListViewItem = .ListView1.Items.Cast(Of ListViewItem)().FirstOrDefault(Function(lv) lv.SubItems(1).Text = Txt_Prd_ID.Text)
                    If .ListView1.Items.Count = 0 Then
                    ElseIf Not f Is Nothing Then
                        ' Only the slot, quantity, lot, date, cost price and total columns (3, 4,
                        ' 5, 7, 8, 9, 10) are rewritten. The row number, product ID, name and unit
                        ' stay as they were.
                        Dim Qty As Double = CDbl(Txt_Qty.Text)
                        Dim P_PriceS As Double = CDbl(Txt_Price.Text)
                        Dim Total As Double = CDbl(Txt_Price.Text) * Qty

                        .ListView1.Items(f.Index).SubItems(3).Text = Txt_P_LT_ID.Text
                        .ListView1.Items(f.Index).SubItems(4).Text = Txt_P_LT_Name.Text
                        .ListView1.Items(f.Index).SubItems(5).Text = Qty.ToString("#,##0.00")
                        .ListView1.Items(f.Index).SubItems(7).Text = Txt_Lot_ID.Text
                        .ListView1.Items(f.Index).SubItems(8).Text = Format(DateTimePicker1_End.Value, "yyyy-MM-dd")
                        .ListView1.Items(f.Index).SubItems(9).Text = P_PriceS.ToString("#,##0.00")
                        .ListView1.Items(f.Index).SubItems(10).Text = Total.ToString("#,##0.00")
                    End If
                    .Calcultor_Total()
                End With

            End If

            '########------UPDATE ราคาขาย---############
            connect()
            ' This runs in both modes after the list is updated. The sale price is converted to a
            ' number and placed into the SQL text, while the product ID is passed as a parameter.
            ' Zero affected rows means no product matched and shows an error message, but the form
            ' still closes.
            Sql = "update tb_product set P_PriceS='" & CDbl(Txt_PriceS.Text) & "' Where P_id=@P_ID"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlClient.SqlCommand(Sql, Cn)
            Else
                cmd = New SqlClient.SqlCommand(Sql, Cn2)
            End If
            cmd.Parameters.AddWithValue("@P_ID", Txt_Prd_ID.Text)
            If cmd.ExecuteNonQuery() = 0 Then : msg_error("อัพเดทราคาขายไม่สำเร็จ !", "ผิดพลาด") : End If
            ' The product picker is closed too if it is still open, before this form closes.
            If frm_Product_Select.Visible = True Then
                frm_Product_Select.Close()
            End If
            Me.Close()
        End If
    End Sub

    Private Sub frm_Product_Select_ad_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Clears the inputs when the form closes so the next opening starts empty. Quantity and
        ' cost price go back to "0", which Load then selects in the quantity box. The lot list is
        ' emptied and re-enabled, while the sale price box keeps its value.
        Txt_Lot_ID.Text = ""

        Txt_P_LT_ID.Text = ""
        Txt_P_LT_Name.Text = ""

        Txt_Qty.Text = "0"
        Txt_Price.Text = "0"
        Txt_Lot_ID.Items.Clear()
        Txt_Lot_ID.Enabled = True
    End Sub

End Class
