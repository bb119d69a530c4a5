' Holds the sale form's routines for writing a placeholder sale header and a delivery note,
' clearing the customer and bill fields, emptying the item list, and coloring and filling the list
' views. Every database write picks Cn or Cn2 from My.Settings.Swicht_ConnectionString_Control,
' and the Get_Table_Param and Execute_Param helpers apply that same choice through
' New_Param_Command. Item rows in ListView1 use fixed column indexes that the other methods read:
' 4 is quantity, 5 is unit price, 14 is total cost and 15 is the row status (NEW or CUSTOCK).
' Adding a product builds one such row, then recomputes totals and recolors the list, so the color
' and stock checks always run against the current rows.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraPrinting.Drawing
Imports Telerik.Reporting.Expressions
Imports System.Security.Policy

Partial Public Class frm_New_Sale
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Writes a sale header row with status NEW under the current SA_ID, with zero customer,
    ''' quantity, money and point values and "NO" in the unused date fields. Only the list, discount
    ''' and cost totals come from the form.
    ''' </summary>
    Friend Sub Insert_Tb_sale_CearID()
        ' The insert lists no columns, so the parameters must follow the table's physical column
        ' order. AddWithValue matches by name, so the order of the calls below does not matter.
        Sql = "insert into tb_Sale values(@SA_Date,@FT_Date,@SA_ID,@Cus_ID,@Cus_Name,@SA_Qty,@SA_Total_Sale,@SA_Discount,@SA_Total_SaleNex,@SA_Total_Cos,@SA_Status,@SA_Recive_Money,@SA_Rv_Credit_Money,@SA_Ton_Money,@Vat_Persen,@Cus_Credit,@Cus_Tax_ID,@PO_Number,@Delivery_Date,@Taxinvoice_Date,@Receipet_Date,@SA_Discou_Bill,@PO_Date_RV,@User_Name,@PC_name,@SA_Remark,@Shop_ID,@SA_Pay_Date,@E_Point,@U_Point,@Time_Date,@S_Ex_vat,@S_vat,@persen_profit)"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        Dim Sum_Cos As Double = Sum_Column_Currency(ListView1, 14)
        ' Reusing Sql here does not affect cmd, which already holds the insert text.
        Sql = "select * from Tb_Program_Setting Where Shop_ID=@Shop_ID"
        Dim Tb As DataTable = Get_Table_Param(Sql, New SqlParameter("@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text))
        ' The VAT rate comes from the first settings row for the shop; if the shop has no settings
        ' row, Rows(0) throws before anything is inserted.
        Dim Vat_Persen As Double = Tb.Rows(0)("Vat_Per")
        cmd.Parameters.AddWithValue("SA_Date", GetdateStart(DateTimePicker1_Sale.Value))
        cmd.Parameters.AddWithValue("FT_Date", GetdateStart(DateTimePicker1_Sale.Value))
        cmd.Parameters.AddWithValue("SA_ID", txt_SA_ID.Text)
        cmd.Parameters.AddWithValue("Cus_ID", "0")
        cmd.Parameters.AddWithValue("Cus_Name", "-")
        cmd.Parameters.AddWithValue("SA_Qty", 0)
        cmd.Parameters.AddWithValue("SA_Total_Sale", CDbl(Txt_Total_Price.Text)).ToString()
        cmd.Parameters.AddWithValue("SA_Discount", CDbl(Txt_Total_Discou_List.Text)).ToString()
        cmd.Parameters.AddWithValue("SA_Total_Cos", Sum_Cos)
        cmd.Parameters.AddWithValue("SA_Status", "NEW")
        ' Net sale is the price total minus the discount total. For example, 1,000.00 less 50.00
        ' gives 950.00.
        cmd.Parameters.AddWithValue("SA_Total_SaleNex", CDbl(Txt_Total_Price.Text) - CDbl(Txt_Total_Nex_discount.Text))
        cmd.Parameters.AddWithValue("SA_Recive_Money", 0)
        cmd.Parameters.AddWithValue("SA_Rv_Credit_Money", 0)
        cmd.Parameters.AddWithValue("SA_Ton_Money", 0)
        cmd.Parameters.AddWithValue("Vat_Persen", Vat_Persen)
        cmd.Parameters.AddWithValue("Cus_Credit", "0")
        cmd.Parameters.AddWithValue("Cus_TAX_ID", Lbl_Taxinvoice.Text)
        cmd.Parameters.AddWithValue("PO_Number", "NO")
        cmd.Parameters.AddWithValue("Delivery_Date", "NO")
        cmd.Parameters.AddWithValue("Taxinvoice_Date", "NO")
        cmd.Parameters.AddWithValue("Receipet_Date", GetdateStart(DateTimePicker2_Receipet.Value))
        cmd.Parameters.AddWithValue("SA_Discou_Bill", CDbl(Txt_DiscouBil_Baht.Text))
        cmd.Parameters.AddWithValue("PO_Date_RV", "NO")
        cmd.Parameters.AddWithValue("User_Name", Combo_Username.Text)
        Dim PC_name As String = My.Computer.Name
        cmd.Parameters.AddWithValue("PC_name", PC_name)
        cmd.Parameters.AddWithValue("SA_Remark", Combo_Remark.Text)
        cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
        cmd.Parameters.AddWithValue("SA_Pay_Date", "NO")
        cmd.Parameters.AddWithValue("E_Point", 0)
        cmd.Parameters.AddWithValue("U_Point", 0)
        cmd.Parameters.AddWithValue("Time_Date", "0:00:00")
        cmd.Parameters.AddWithValue("S_Ex_vat", 0)
        cmd.Parameters.AddWithValue("S_vat", 0)
        ' Shop_persen_profit is stored as a string by Get_data_Shop_totexbox, so it must hold a
        ' number by now or CDbl throws.
        cmd.Parameters.AddWithValue("persen_profit", CDbl(Shop_persen_profit))
        If cmd.ExecuteNonQuery = 0 Then
            msg_error("เพิ่มข้อมูล Insert_into_tb_Sale_CearID เพื่อสร้างบิลขาย ไม่สำเร็จ !", "ผิดพลาด")
        Else
            Reset_Listview3()
        End If
    End Sub

    ''' <summary>
    ''' Saves the current bill as a delivery note, taking customer, quantity, cost and payment
    ''' amounts from the form and using status "DELIVERY Note".
    ''' </summary>
    Friend Sub Insert_Tb_DELIVERY_NOTE()
        'MODULE DELIVERY NOTE
        Try
            ' Removes any earlier note for this SA_ID first, so saving the same bill again
            ' replaces its row instead of adding a second one. Errors here are swallowed so the
            ' insert still runs.
            Sql = "delete from tb_Delivery_Note where SA_ID=@SA_ID"
            If Execute_Param(Sql, New SqlParameter("@SA_ID", txt_SA_ID.Text)) = 0 Then
            End If
        Catch ex As Exception
        End Try
        Sql = "insert into tb_Delivery_Note values(@SA_Date,@FT_Date,@SA_ID,@Cus_ID,@Cus_Name,@SA_Qty,@SA_Total_Sale,@SA_Discount,@SA_Total_SaleNex,@SA_Total_Cos,@SA_Status,@Cus_Credit,@Cus_Tax_ID,@SA_Discou_Bill,@SA_Recive_Money,@SA_Rv_Credit_Money,@SA_Ton_Money,@Vat_Persen,@SA_Remark,@Shop_ID)"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        Dim Sum_Cos As Double = Sum_Column_Currency(ListView1, 14)
        ' Quantity is the sum of column 4 over all item rows, and cost is the sum of column 14.
        Dim Sum_Qty As Double = Sum_Column_Currency(ListView1, 4)
        cmd.Parameters.AddWithValue("SA_Date", GetdateStart(DateTimePicker1_Sale.Value))
        cmd.Parameters.AddWithValue("FT_Date", GetdateStart(DateTimePicker1_Sale.Value))
        cmd.Parameters.AddWithValue("SA_ID", txt_SA_ID.Text)
        cmd.Parameters.AddWithValue("Cus_ID", txt_Cus_ID.Text)
        cmd.Parameters.AddWithValue("Cus_Name", txt_Cus_Name.Text)
        cmd.Parameters.AddWithValue("SA_Qty", Sum_Qty)
        cmd.Parameters.AddWithValue("SA_Total_Sale", CDbl(Txt_Total_Price.Text)).ToString()
        cmd.Parameters.AddWithValue("SA_Discount", CDbl(Txt_Total_Discou_List.Text)).ToString()
        cmd.Parameters.AddWithValue("SA_Total_Cos", Sum_Cos)
        cmd.Parameters.AddWithValue("SA_Status", "DELIVERY Note")
        cmd.Parameters.AddWithValue("SA_Total_SaleNex", CDbl(Txt_Total_Price.Text) - CDbl(Txt_Total_Nex_discount.Text))
        cmd.Parameters.AddWithValue("Cus_Credit", "-")
        cmd.Parameters.AddWithValue("Cus_TAX_ID", Lbl_Taxinvoice.Text)
        cmd.Parameters.AddWithValue("SA_Discou_Bill", CDbl(Txt_DiscouBil_Baht.Text))
        ' Cash, credit and change are parsed from the text boxes. An empty or non-numeric box
        ' makes CDbl throw and stops the save.
        Dim SA_Recive_Money As Double = CDbl(txt_Money_Cas.Text)
        Dim SA_Rv_Credit_Money As Double = CDbl(txt_Money_Credit.Text)
        Dim SA_Ton_Money As Double = CDbl(txt_Money_Chang.Text)
        Sql = "select * from Tb_Program_Setting Where Shop_ID=@Shop_ID"
        Dim Tb As DataTable = Get_Table_Param(Sql, New SqlParameter("@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text))
        Dim Vat_Persen As Double = Tb.Rows(0)("Vat_Per")
        cmd.Parameters.AddWithValue("SA_Recive_Money", SA_Recive_Money)
        cmd.Parameters.AddWithValue("SA_Rv_Credit_Money", SA_Rv_Credit_Money)
        cmd.Parameters.AddWithValue("SA_Ton_Money", SA_Ton_Money)
        cmd.Parameters.AddWithValue("Vat_Persen", Vat_Persen)
        cmd.Parameters.AddWithValue("SA_Remark", Combo_Remark.Text)
        cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
        If cmd.ExecuteNonQuery = 0 Then
            msg_error("เพิ่มข้อมูล Insert_into_tb_Delivery_Note ไม่สำเร็จ !", "ผิดพลาด")
        Else
        End If

    End Sub
    ''' <summary>
    ''' Returns focus to the barcode box first, so the cashier can keep scanning even when no
    ''' customer is set and the method returns early.
    ''' </summary>
    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles CheckButton1.Click
        txt_Scan_Barcode.Focus()
        txt_Scan_Barcode.SelectAll()
        PlaySoundEffect_Click()
        If txt_Cus_ID.Text = "" Then Return
        Clear_texbox()
        txt_Scan_Barcode.Focus()
        txt_Scan_Barcode.SelectAll()
    End Sub

    ''' <summary>
    ''' Returns the customer, discount and remark fields to their blank or "0.00" defaults, clears
    ''' the manual bill discount and the fields on the discount form, and then recalculates totals.
    ''' </summary>
    Friend Sub Clear_texbox()
        txt_Cus_ID.Text = ""
        txt_Cus_Name.Text = ""
        Txt_Total_Discou_List.Text = "0.00"
        txt_Total_SaleNex_Ex_Vat.Text = ""
        Lbl_Cus_id.Text = ""
        Lbl_Cus_Name.Text = ""
        Lbl_Cus_Address.Text = ""
        Lbl_Cus_Address2.Text = ""
        Lbl_Cus_Phone.Text = ""
        Lbl_Cus_Email.Text = ""
        Lbl_Taxinvoice.Text = "-"
        Lbl_Cus_Group.Text = ""
        Txt_DiscouBil_Baht.Text = "0.00"
        Txt_Total_Nex_discount.Text = "0.00"
        txt_Money_Chang.Text = "0.00"
        Combo_Remark.Text = "-"
        XtraTabControl3.SelectedTabPage = XtraTabPage6
        SetManualBillDiscount(0, 0)
        With frm_New_Sale_Discount
            .Txt_Discount_Baht.Text = "0.00"
            .Txt_Discount_persen.Text = "0.00"
            .Lbl_Persen_to_Bath.Text = "0.00"
            .Lbl_Point_to_Bath.Text = "0.00"
        End With
        ' Any error from the total recalculation is ignored, so the rest of the reset still runs.
        Try
            Call_Total()
        Catch ex As Exception

        End Try
        Combo_Credit_Card.Text = ""
        Combo_Credit_Card.Visible = False
        Picture_Scan_items.Image = Nothing
        Group_Pic_Scan_items.Visible = False
    End Sub
    ''' <summary>
    ''' Loads the first tb_Shop row for the current shop into the shop labels and bank fields, and
    ''' keeps its profit percent for later sale inserts. A missing row or column is reported as an
    ''' error message and leaves the fields as they were.
    ''' </summary>
    Private Sub Get_data_Shop_totexbox()
        Try
            Sql = "select Shop_ID,shop_Name,shop_Address,shop_Address2,shop_Tax_ID,shop_Phone,shop_Email,BK_Name,BK_NUmber,Shop_persen_profit from tb_Shop Where Shop_ID=@Shop_ID"
            Dim Tb As DataTable = Get_Table_Param(Sql, New SqlParameter("@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text))
            Lbl_shp_ID.Text = Tb.Rows(0)("Shop_ID").ToString
            Lbl_shp_Name.Text = Tb.Rows(0)("shop_Name").ToString
            Lbl_Show_Shop_NameShop.Text = Tb.Rows(0)("shop_Name").ToString
            Lbl_Show_Shop_Name.Text = Tb.Rows(0)("shop_Name").ToString
            Lbl_shp_Address.Text = Tb.Rows(0)("shop_Address").ToString
            Lbl_shp_Address2.Text = Tb.Rows(0)("shop_Address2").ToString
            Lbl_shp_Phone.Text = Tb.Rows(0)("shop_Phone").ToString
            Lbl_shp_Email.Text = Tb.Rows(0)("shop_Email").ToString
            Lbl_TaxID.Text = Tb.Rows(0)("Shop_Tax_ID").ToString
            Combo_BK_Name.Text = Tb.Rows(0)("BK_Name").ToString
            Txt_BK_Number.Text = Tb.Rows(0)("BK_NUmber").ToString
            Shop_persen_profit = Tb.Rows(0)("Shop_persen_profit").ToString
        Catch ex As Exception
            msg_error("ยังไม่พบข้อมูล Shop ! " & ex.Message, "ผิดพลาด")
        End Try
    End Sub
    ''' <summary>
    ''' Refuses an empty list up front. Delet_ListPrdAll itself does not check for one.
    ''' </summary>
    Private Sub btn_Del_All_Click(sender As Object, e As EventArgs) Handles btn_Del_All.Click
        PlaySoundEffect_Click()
        'Listview ไม่มีรายการ
        If ListView1.Items.Count = 0 Then
            msg_error("ยังไม่มีรายการสินค้า !", "ผิดพลาด")
            Exit Sub
        End If
        Delet_ListPrdAll()
        Picture_Scan_items.Image = Nothing
        Group_Pic_Scan_items.Visible = False
    End Sub
    ''' <summary>
    ''' Runs the list clear first, then updates the sale and rewrites its detail, so both database
    ''' calls see the list in the state the clear left it.
    ''' </summary>
    Private Sub Delet_ListPrdAll()
        Delet_Listview_ALL()
        '///Update  From Datbase
        UpdateDATA_Tb_Sale()
        Insert_into_tb_Sale_Detail()
        txt_Scan_Barcode.Focus()
        txt_Scan_Barcode.SelectAll()
    End Sub
    ''' <summary>
    ''' Blocks the whole clear if any row's status column reads CUSTOCK, since stock has already
    ''' been deducted for that row. A row without a column 15 throws, and the catch skips that row.
    ''' </summary>
    Private Sub Delet_Listview_ALL()
        For i = 0 To ListView1.Items.Count - 1
            Try
                If ListView1.Items(i).SubItems(15).Text = "CUSTOCK" Then
                    msg_error(" รายการสินค้าย่อย บางรายการถูกตัดสต็อกไปแล้ว คุณไม่สามารถลบรายการทั้งหมดได้ ! " & vbCrLf & "     กรุณาเลือกลบเฉพาะรายการที่อยู่ในสถานะ NEW  เท่านั้น", "ผิดพลาด")
                    Exit Sub
                End If
            Catch ex As Exception
            End Try
        Next
        If confirm("คุณต้องการลบรายการสินค้าทั้งหมด ใช่หรือไม่ !", "ยืนยัน") = vbNo Then
            Exit Sub
        End If

        ' Puts each serial number in ListView5_SN (column 3) back to RECIVE status. The try wraps
        ' the whole loop, so the first failure stops the remaining updates.
        Try
            For cou As Integer = 0 To ListView5_SN.Items.Count - 1
                '// Update Tb_Product_serial
                Sql = "Update tb_Product_Serieal Set Prd_SN_Status=@Prd_SN_Status where Prd_SN=@Prd_SN"
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    cmd = New SqlClient.SqlCommand(Sql, Cn)
                Else
                    cmd = New SqlClient.SqlCommand(Sql, Cn2)
                End If
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("Prd_SN_Status", "RECIVE")
                cmd.Parameters.AddWithValue("Prd_SN", ListView5_SN.Items(cou).SubItems(3).Text)
                If cmd.ExecuteNonQuery = 0 Then
                End If
            Next
        Catch ex As Exception
        End Try
        ' Removes this sale's serial links for the current shop, so they match the reset serial
        ' statuses.
        Try
            Sql = "delete from tb_Sale_Prd_serieal where Shop_ID=@Shop_ID AND SA_ID=@SA_ID"
            Execute_Param(Sql, New SqlParameter("@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text), New SqlParameter("@SA_ID", txt_SA_ID.Text))
        Catch ex As Exception
        End Try
        '///Delete listview From
        ListView1.Items.Clear()
        ListView2.Items.Clear()
        ListView5_SN.Items.Clear()
        Call_Total()
        PlaySoundEffect_Delete()
    End Sub


    ''' <summary>
    ''' Paints list rows in White/LightYellow pairs. The loop stops at Count - 2, so with an odd
    ''' count the last row keeps its color; with 5 rows, rows 0 to 3 are painted and row 4 is not.
    ''' Column 0 is never painted.
    ''' </summary>
    Friend Sub Color_Listview1()
        For i = 0 To ListView1.Items.Count - 2 Step 2
            For cou As Integer = 1 To ListView1.Columns.Count - 1
                ListView1.Items(i).SubItems(cou).BackColor = Color.White
                ListView1.Items(i + 1).SubItems(cou).BackColor = Color.LightYellow
            Next
        Next
        ' A single try wraps all rows, so a product that is missing from tb_product stops the
        ' coloring of every row after it.
        Try
            For i = 0 To ListView1.Items.Count - 1
                Dim Prd_ID = ListView1.Items(i).SubItems(1).Text
                Dim Pd_status = ListView1.Items(i).SubItems(15).Text
                If Pd_status = "CUSTOCK" Then
                    ' UseItemStyleForSubItems must be False, or the list view ignores sub-item
                    ' BackColor and shows the item's style.
                    ListView1.Items(i).UseItemStyleForSubItems = False
                    ListView1.Items(i).SubItems(15).BackColor = Color.LightPink
                    '///เช็ค Qty ใน stock ของ สินค้ามี้
                ElseIf Pd_status = "NEW" Then
                    Sql = "select * from tb_product where Shop_ID=@Shop_ID AND prd_id=@Prd_ID"
                    Dim Tb As DataTable = Get_Table_Param(Sql, New SqlParameter("@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text), New SqlParameter("@Prd_ID", Prd_ID))
                    Dim Prd_Srv As Integer = Tb.Rows(0)("Prd_Srv")
                    Dim Prd_Low As Double = Tb.Rows(0)("Prd_Low")
                    Dim Prd_Qty As Double = Tb.Rows(0)("Prd_Qty")
                    Dim Prd_Name As String = Tb.Rows(0)("Prd_Name")
                    ' The stock check applies only when Prd_Srv is 0. Yellow means selling would
                    ' bring stock to or below Prd_Low, and OrangeRed means the quantity is more
                    ' than the stock. With stock 4 and Prd_Low 2, a quantity of 3 gives 5 ≥ 4
                    ' (yellow), and a quantity of 5 gives yellow and then OrangeRed because 5 > 4.
                    If Prd_Srv = 0 Then
                        Dim Low As Double = ListView1.Items(i).SubItems(4).Text + Prd_Low
                        Dim Sell As Double = ListView1.Items(i).SubItems(4).Text
                        If Low >= Prd_Qty Then
                            ListView1.Items(i).UseItemStyleForSubItems = False
                            ListView1.Items(i).SubItems(4).BackColor = Color.Yellow
                            If Sell > Prd_Qty Then
                                ListView1.Items(i).UseItemStyleForSubItems = False
                                ListView1.Items(i).SubItems(4).BackColor = Color.OrangeRed
                            End If
                        End If
                    End If
                End If
                If ListView1.Items.Count > 0 Then
                    Sql = "select Prd_Sale,Prd_Open_Price_Sale_IF from tb_Product where Shop_ID=@Shop_ID AND Prd_ID=@Prd_ID"
                    Dim Tb As DataTable = Get_Table_Param(Sql, New SqlParameter("@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text), New SqlParameter("@Prd_ID", Prd_ID))
                    Dim Prd_Sale As Double = Tb.Rows(0)("Prd_Sale")
                    '// ฟ้าอ่อน  ราคา Reset
                    If (Prd_Sale <> CDbl(ListView1.Items(i).SubItems(5).Text)) Then
                        ListView1.Items(i).UseItemStyleForSubItems = False
                        ListView1.Items(i).SubItems(5).BackColor = Color.LightBlue
                    End If
                End If
            Next
        Catch ex As Exception
        End Try
        ' The serial list is striped in the same pairs, using whole-item colors.
        If ListView5_SN.Items.Count > 0 Then
            For i = 0 To ListView5_SN.Items.Count - 2 Step 2
                ListView5_SN.Items(i).BackColor = Color.White
                ListView5_SN.Items(i + 1).BackColor = Color.LightYellow
            Next
        End If
    End Sub

    ''' <summary>
    ''' Stripes ListView2 in White/Bisque pairs. As in Color_Listview1, an odd last row is left
    ''' unpainted.
    ''' </summary>
    Friend Sub Color_Listview2()
        For i = 0 To ListView2.Items.Count - 2 Step 2
            ListView2.Items(i).BackColor = Color.White
            ListView2.Items(i + 1).BackColor = Color.Bisque
        Next
    End Sub

    ''' <summary>
    ''' Builds a command on the connection chosen by the settings switch and attaches the given
    ''' parameters. A SqlParameter can belong to only one command's collection, so callers must pass
    ''' new parameter objects on each call.
    ''' </summary>
    Private Function New_Param_Command(query As String, args() As SqlParameter) As SqlCommand
        Dim c As SqlCommand
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            c = New SqlCommand(query, Cn)
        Else
            c = New SqlCommand(query, Cn2)
        End If
        c.Parameters.AddRange(args)
        Return c
    End Function

    ''' <summary>
    ''' Fills a new table through a SqlDataAdapter, which opens and then restores the connection if
    ''' it was closed. No matching rows gives an empty table, so callers that read Rows(0) throw.
    ''' </summary>
    Private Function Get_Table_Param(query As String, ParamArray args() As SqlParameter) As DataTable
        Dim Tb As New DataTable
        Using c As SqlCommand = New_Param_Command(query, args)
            Using da As New SqlDataAdapter(c)
                da.Fill(Tb)
            End Using
        End Using
        Return Tb
    End Function

    ''' <summary>
    ''' Returns the number of affected rows. Unlike Fill, ExecuteNonQuery needs the connection to be
    ''' open already. Disposing the command leaves the connection open.
    ''' </summary>
    Private Function Execute_Param(query As String, ParamArray args() As SqlParameter) As Integer
        Using c As SqlCommand = New_Param_Command(query, args)
            Return c.ExecuteNonQuery()
        End Using
    End Function

    ''' <summary>
    ''' Appends one product as a new row with quantity 1.00 and the product's price, discount
    ''' percent, points and average cost. When no table is passed, it uses the result of
    ''' cmd_excuteTeDataTable instead.
    ''' </summary>
    Private Sub Adnew_Prd_ID(Optional Tb As DataTable = Nothing)
        If Tb Is Nothing Then Tb = cmd_excuteTeDataTable()
        ' The array has 17 slots (0 to 16). Slot 16 stays empty and slot 10 is set to "NO".
        Dim strItem(16) As String
        strItem(0) = ListView1.Items.Count + 1
        strItem(1) = Tb.Rows(0)("prd_id")
        Dim Prd_ID As String = Tb.Rows(0)("prd_id")
        strItem(2) = Tb.Rows(0)("prd_name")
        strItem(3) = Tb.Rows(0)("prd_unit")
        strItem(4) = "1.00"
        strItem(5) = CDbl(Tb.Rows(0)("Prd_Sale")).ToString("#,##0.00")
        strItem(13) = CDbl(Tb.Rows(0)("Prd_CosAVG")).ToString("#,##0.00")
        ' Values are read back from their formatted strings, so each figure is rounded to two
        ' decimals before the next step. For example, price 120.00 at 10% gives total 120.00,
        ' discount 12.00 and net 108.00.
        Dim Total As Double = CDbl(strItem(4)) * CDbl(strItem(5))
        strItem(6) = CDbl(Total).ToString("#,##0.00")
        Dim Prd_Discount As Double = CDbl(Tb.Rows(0)("prd_Discount"))
        strItem(7) = CDbl(Prd_Discount).ToString("#,##0.00")
        Dim Total_Discount As Double = Total * CDbl(strItem(7)) / 100
        strItem(8) = CDbl(Total_Discount).ToString("#,##0.00")
        Dim Total_Nex_discount As Double = Total - CDbl(strItem(8))
        strItem(9) = CDbl(Total_Nex_discount).ToString("#,##0.00")
        strItem(10) = "NO"
        Dim Prd_Point As Double = CDbl(Tb.Rows(0)("Prd_Point"))
        strItem(11) = CDbl(Prd_Point).ToString("#,##0.00")
        Dim Total_Prd_Point As Double = CDbl(strItem(4)) * CDbl(strItem(11))
        strItem(12) = CDbl(Total_Prd_Point).ToString("#,##0.00")
        Dim Sum_Cos As Double = CDbl(strItem(4)) * CDbl(strItem(13))
        strItem(14) = CDbl(Sum_Cos).ToString("#,##0.00")
        strItem(15) = "NEW"

        Dim lvi As New ListViewItem(strItem)
        ListView1.Items.Add(lvi)

        ' Price rules and totals run before coloring, so Color_Listview1 checks and stripes the
        ' row with its final values.
        IF_price_Sale()
        Call_Total()

        Color_Listview1()
    End Sub

    ''' <summary>
    ''' Accepts only a dragged ListViewItem, as a copy, and switches to XtraTabPage4 as soon as the
    ''' drag enters ListView2.
    ''' </summary>
    Private Sub ListView_Prd_DragEnter(sender As Object, e As DragEventArgs) Handles ListView2.DragEnter
        If sender Is Nothing OrElse Not TypeOf sender Is ListView Then Return
        If e.Data.GetDataPresent(GetType(ListViewItem)) Then
            e.Effect = DragDropEffects.Copy
            XtraTabControl2.SelectedTabPage = XtraTabPage4
        End If
    End Sub

    Private Sub ListView_Prd_ItemDrag(sender As Object, e As ItemDragEventArgs) Handles ListView2.ItemDrag
        If sender Is Nothing OrElse Not TypeOf sender Is ListView Then Return
        Dim lv As ListView = CType(sender, ListView)
        ' DoDragDrop does not return until the drop ends or is cancelled.
        lv.DoDragDrop(e.Item, DragDropEffects.Copy)
        lv = Nothing
    End Sub

End Class
