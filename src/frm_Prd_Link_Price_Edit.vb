''' <summary>
''' Lets the user review and adjust the cost, average cost and sale price of each product linked to
''' the product being received on frm_New_Rcv_Prc_Selec, then writes them to tb_Product.
''' Refresh_Datagrid reads the parent's ID, received quantity and new cost from that form, queries
''' through Select_Table, and fills ListView1 with one row per linked product, whose subitems 10 to
''' 12 hold the prices to be saved. Clicking a row copies it into the edit boxes, Price_OK writes
''' the edited values back into that row, and CheckButton1 saves subitems 10 to 12 for every row
''' before handing control back to frm_New_Rcv_Prc_Selec. Queries share the Sql and cmd variables
''' declared outside this form, so Sql must be set right before each Select_Table call.
''' </summary>
Public Class frm_Prd_Link_Price_Edit
    Private Sub frm_Prd_Link_Price_Edit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Setting Checked raises RadioButton1_CheckedChanged only when the value actually changes,
        ' and that handler also refreshes and enables GroupControl3; the explicit refresh below
        ' covers the case where it was already checked.
        RadioButton1.Checked = True
        Refresh_Datagrid()
    End Sub
    ''' <summary>
    ''' Rebuilds every row from the database, so any prices typed in through Price_OK are discarded
    ''' whenever this runs, including on each radio button change.
    ''' </summary>
    Private Sub Refresh_Datagrid() ''Sub รีเฟรชรายการในตาราง อัพเดทสถานะ การเชื่อมโยง
        Cursor.Current = Cursors.WaitCursor

        'รีเฟรชราคา
        Lbl_Prd_ID.Text = frm_New_Rcv_Prc_Selec.txt_Prd_ID.Text
        Lbl_Prd_Name.Text = frm_New_Rcv_Prc_Selec.Lbl_Prd_Name.Text
        Lbl_Unit.Text = frm_New_Rcv_Prc_Selec.Lbl_Unit.Text

        'แสดง รายการสินค้าที่ มีการเชื่อมโยง
        Sql = "select tb_Product_Link.prd_ID_link,tb_Product_Link.prd_Name_link,tb_Product_Link.prd_Unit_link,tb_Product.Prd_Cos,tb_Product.Prd_Sale,tb_Product.Prd_CosAVG,tb_Product_Link.prd_Amount_link,tb_Product.Prd_QtyInbox,tb_Product.Prd_Qty from tb_Product INNER JOIN tb_Product_Link ON tb_Product.Prd_ID = tb_Product_Link.Prd_ID Where tb_Product_Link.Shop_ID=@Shop_ID AND tb_Product_Link.prd_ID=@Prd_ID"
        ' The join matches tb_Product on the parent Prd_ID, so Prd_Cos, Prd_Sale, Prd_CosAVG and
        ' Prd_Qty are the parent's values on every row, while the _link columns and
        ' prd_Amount_link describe each linked product.
        Dim dt As DataTable = Select_Table(New System.Data.SqlClient.SqlParameter("@Shop_ID", CStr(Frm_main.StatusLbl_Shop_ID.Text)), New System.Data.SqlClient.SqlParameter("@Prd_ID", CStr(frm_New_Rcv_Prc_Selec.txt_Prd_ID.Text)))

        '*** แสดงจำนวนคงเหลือของสินค้าคลัง
        Dim Txt_Qty_m As Double
        ' Implicit conversion of the received quantity text to Double; text that is not numeric
        ' raises InvalidCastException here.
        Txt_Qty_m = frm_New_Rcv_Prc_Selec.Txt_New_Qty.Text 'จำนวนรับสินค้าเข้า
        ' Every row carries the same parent Prd_Qty, so the first row is enough for the stock
        ' label.
        Dim Prd_Qty As Double = dt.AsEnumerable().ElementAtOrDefault(0)("Prd_Qty")
        Txt_Total_Qty.Text = Prd_Qty.ToString("#,##0.00")
        '*** แสดงจำนวนคงเหลือของสินค้าคลัง

        ListView1.Items.Clear()
        For i As Integer = 0 To dt.Rows.Count - 1

            ' Quantities are converted into linked units: with prd_Amount_link 12, parent stock 5
            ' and 10 received, old is 60, new is 120 and subitem 5 becomes 180.
            Dim Prd_Total_Qty As Double = CDbl(dt.Rows(i)("prd_Amount_link")) * CDbl(dt.Rows(i)("Prd_Qty")) ''แสดงจำนวนสินค้าคลัง
            Dim New_QTY As Double = CDbl(dt.Rows(i)("prd_Amount_link")) * Txt_Qty_m ' รวม จำนวนสินค้าใหม่ที่รับเข้า

            ' Thirteen slots (0 to 12) so the ListViewItem gets subitems 7 to 12, which start
            ' empty and are filled by the second loop; reading or writing those indexes fails if
            ' the array is made shorter.
            Dim strArray(12) As String
            strArray(0) = ListView1.Items.Count + 1
            strArray(1) = dt.Rows(i)("prd_ID_link") ''รหัสสินค้า
            strArray(2) = dt.Rows(i)("prd_Name_link") ''ชื่อสินค้า
            strArray(3) = Prd_Total_Qty.ToString("#,##0.00") '' จำนวน เดิม
            strArray(4) = New_QTY.ToString("#,##0.00") '' จำนวน ที่รับสินค้าเข้ามา
            strArray(5) = (Prd_Total_Qty + New_QTY).ToString("#,##0.00") '' จำนวน รวม 3, 4
            strArray(6) = dt.Rows(i)("prd_Unit_link") ''หน่วยนับ
            Dim item As New ListViewItem(strArray)
            ListView1.Items.Add(item)
        Next

        ' Second pass over the rows just added, looking up costs per linked product and reading
        ' quantities back from the formatted subitem text.
        For i As Integer = 0 To ListView1.Items.Count - 1
            Dim Prd_Link As String
            Prd_Link = ListView1.Items(i).SubItems(1).Text 'รหัสสินค้าย่อย
            Sql = "select TB_P.Shop_ID,TB_PL.Prd_ID,TB_PL.prd_Amount_link,TB_P.Prd_QTY,TB_P.Prd_cos from tb_Product TB_P INNER JOIN tb_Product_Link TB_PL ON TB_P.Prd_ID = TB_PL.Prd_ID Where TB_P.Shop_ID=@Shop_ID AND TB_PL.prd_ID_link=@Prd_ID_Link AND TB_PL.prd_ID=@Prd_ID"
            ' Row 0 of dt3 is the parent product joined to this link, so Prd_QTY and Prd_cos here
            ' are the parent's stock and cost.
            Dim dt3 As DataTable = Select_Table(New System.Data.SqlClient.SqlParameter("@Shop_ID", CStr(Frm_main.StatusLbl_Shop_ID.Text)), New System.Data.SqlClient.SqlParameter("@Prd_ID_Link", Prd_Link), New System.Data.SqlClient.SqlParameter("@Prd_ID", CStr(Lbl_Prd_ID.Text)))

            ' Parent stock value divided by the link amount gives subitem 7: stock 5 at cost 120
            ' with amount 12 is 600 / 12 = 50.
            Dim Total_Link_Qty_Prd_Cost As Double = dt3.Rows(0)("Prd_QTY") * CDbl(dt3.Rows(0)("Prd_cos"))
            Dim Total_Link_Cos_Item As Double = Total_Link_Qty_Prd_Cost / CDbl(dt3.Rows(0)("prd_Amount_link")) '' ต้นทุน เชื่อมต่อ

            ''แสดง ต้นทุน เชื่อมต่อ
            ListView1.Items(i).SubItems(7).Text = Total_Link_Cos_Item.ToString("#,##0.00")


            ' New parent cost from the receiving form split per linked unit: a new cost of 132
            ' with amount 12 gives 11 in subitem 8.
            Dim Total_Link_Cos As Double = CDbl(frm_New_Rcv_Prc_Selec.Txt_New_Cos.Text) / CDbl(dt3.Rows(0)("prd_Amount_link"))
            ListView1.Items(i).SubItems(8).Text = Total_Link_Cos.ToString("#,##0.00")

            '' Tital Cos AVG
            Dim Qty_Cos_stock As Double = Total_Link_Qty_Prd_Cost + (CDbl(ListView1.Items(i).SubItems(4).Text) * CDbl(ListView1.Items(i).SubItems(8).Text))


            ' Value of old stock plus value of the received quantity, using the rounded text of
            ' subitems 4 and 8: 600 + 120 × 11 = 1920.
            ListView1.Items(i).SubItems(9).Text = Qty_Cos_stock.ToString("#,##0.00") ''แสดง รวมต้นทุน


            ' ราคา ปัจจุบัน 
            Sql = "select * from tb_Product Where Shop_ID=@Shop_ID AND prd_ID=@Prd_ID"
            ' Current prices of the linked product itself, not the parent; subitems 10 to 12 start
            ' from these and are what CheckButton1 saves.
            Dim dt_pr As DataTable = Select_Table(New System.Data.SqlClient.SqlParameter("@Shop_ID", CStr(Frm_main.StatusLbl_Shop_ID.Text)), New System.Data.SqlClient.SqlParameter("@Prd_ID", Prd_Link))
            Dim Prd_Cos_Old As Double = CDbl(dt_pr.Rows(0)("Prd_Cos"))
            Dim Prd_CosAVG_Old As Double = CDbl(dt_pr.Rows(0)("Prd_CosAVG"))
            Dim Prd_Sale_Old As Double = CDbl(dt_pr.Rows(0)("Prd_Sale"))

            'แสดงราคา ปัจจุบัน
            ListView1.Items(i).SubItems(10).Text = Prd_Cos_Old.ToString("#,##0.00") 'ต้นทุน
            ListView1.Items(i).SubItems(11).Text = Prd_CosAVG_Old.ToString("#,##0.00") 'ต้นทุนเฉลี่ย

            'แสดงราคา ปัจจุบัน
            ListView1.Items(i).SubItems(12).Text = Prd_Sale_Old.ToString("#,##0.00") 'ราคา ขายปลีก

            ' Only in automatic mode is subitem 11 replaced by total value over total quantity:
            ' 1920 / 180 = 10.67; a total quantity of 0 gives a Double infinity or NaN rather than
            ' an exception.
            If RadioButton2.Checked = True Then ''ถ้าเลือก ให้ระบบคำนวนต้นทุนเฉลี่ย
                Dim Total_New_Cos_AVG As Double
                Total_New_Cos_AVG = (CDbl(ListView1.Items(i).SubItems(9).Text)) / CDbl(ListView1.Items(i).SubItems(5).Text)
                'ต้นทุนเฉลี่ยใหม่
                ListView1.Items(i).SubItems(11).Text = Total_New_Cos_AVG.ToString("#,##0.00")
            End If

            ' Without this the item's own style overrides per-subitem colours and the BackColor
            ' settings below have no visible effect.
            ListView1.Items(i).UseItemStyleForSubItems = False
            ListView1.Items(i).SubItems(6).BackColor = Color.LightGray

            ListView1.Items(i).SubItems(10).BackColor = Color.LightPink
            ListView1.Items(i).SubItems(11).BackColor = Color.LightPink
            ListView1.Items(i).SubItems(12).BackColor = Color.LightBlue

        Next
        'แสดง รายการสินค้าที่ มีการเชื่อมโยง
        'รีเฟรชราคา


    End Sub
    ''' <summary>
    ''' Runs whatever statement is currently in Sql with the given parameters and returns the rows
    ''' in a new DataTable; the command and adapter are disposed, the shared connection is not.
    ''' </summary>
    Private Function Select_Table(ByVal ParamArray params() As System.Data.SqlClient.SqlParameter) As DataTable
        Dim command As System.Data.SqlClient.SqlCommand
        ' An empty Swicht_ConnectionString_Control setting selects Cn, any other value selects
        ' Cn2; the same choice is repeated before each update in CheckButton1_Click.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            command = New System.Data.SqlClient.SqlCommand(Sql, Cn)
        Else
            command = New System.Data.SqlClient.SqlCommand(Sql, Cn2)
        End If
        Using command
            command.Parameters.AddRange(params)
            Dim table As New DataTable()
            Using da As New System.Data.SqlClient.SqlDataAdapter(command)
                ' Fill opens the connection if it is closed and restores its previous state
                ' afterwards.
                da.Fill(table)
            End Using
            Return table
        End Using
    End Function
    ''' <summary>
    ''' Refresh runs on both checking and unchecking, and GroupControl3, holding the manual price
    ''' boxes, is usable only while RadioButton1 is checked.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        Refresh_Datagrid()
        If RadioButton1.Checked = True Then
            GroupControl3.Enabled = True
        Else
            GroupControl3.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Refreshing with RadioButton2 checked replaces subitem 11 of each row with the computed
    ''' average.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged ''ให้ระบบคำนวนต้นทุนเฉลี่ยใหม่เอง
        Refresh_Datagrid()
    End Sub
    ''' <summary>
    ''' For each row, divides a combined cost by a combined quantity built from subitems 6, 7 and 8
    ''' and the linked product's Prd_Cos, and writes the result into subitem 9.
    ''' </summary>
    Private Sub Cal_Prd_AVG_Cos() ''คำนวนต้นทุนเฉลี่ย เอง
        Cursor.Current = Cursors.WaitCursor

        For i As Integer = 0 To ListView1.Items.Count - 1
            Dim Prd_Link As String
            Prd_Link = ListView1.Items(i).SubItems(1).Text 'รหัสสินค้าย่อย
            ' Implicit text-to-Double conversion; non-numeric subitem text raises
            ' InvalidCastException.
            Dim Total_Add_Qty As Double = ListView1.Items(i).SubItems(6).Text 'จำนวนรวม
            Dim Total_Add_Cost As Double = (CDbl(ListView1.Items(i).SubItems(8).Text)) * Total_Add_Qty 'ต้นทุนใหม่เชื่อมตรอ ย่อย
            Sql = "select * from tb_Product where Shop_ID=@Shop_ID AND prd_ID=@Prd_ID"
            Dim dt As DataTable = Select_Table(New System.Data.SqlClient.SqlParameter("@Shop_ID", CStr(Frm_main.StatusLbl_Shop_ID.Text)), New System.Data.SqlClient.SqlParameter("@Prd_ID", Prd_Link))

            Dim Total_Old_Qty As Double = ListView1.Items(i).SubItems(7).Text 'จำนวนเก่าของสินค้าย่อย
            Dim Total_Old_Cost As Double = Total_Old_Qty * (dt.Rows(0)("prd_Cos").ToString) ''ต้นทุนของสินค้าย่อย

            '' Total All
            Dim Totaol_Link_All_Qty As Double = Total_Old_Qty + Total_Add_Qty ''รวม จำนวน เก่าย่อย + ใหม่เชื่อมต่อ
            Dim Total_Link_All_Cost As Double = Total_Old_Cost + (Total_Add_Qty * Total_Add_Cost) ''รวม ยอด ต้นทุน

            ' Overwrites the total cost shown in subitem 9 with the average.
            ListView1.Items(i).SubItems(9).Text = (Total_Link_All_Cost / Totaol_Link_All_Qty).ToString("#,##0.00") '' แสดง ค่าเฉลี่ย
        Next

        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Saves subitems 10, 11 and 12 of every row as Prd_Cos, Prd_CosAVG and Prd_Sale in three
    ''' separate passes, then lets frm_New_Rcv_Prc_Selec finish its own confirmation.
    ''' </summary>
    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles CheckButton1.Click '' ยืนยัน การแก้ไขราคา
        If confirm("ทางระบบจะทำการอัพเกรด ต้นทุนเฉลี่ย และราคาขาย/หน่วย ตามตารางข้อมูลด้านบน คุณต้องการดำเนินการ ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
            Exit Sub
        End If
        Cursor.Current = Cursors.WaitCursor

        'ยืนยันการแก้ไขราคา

        '**************************************************************
        'instart Prd_Cos
        For i As Integer = 0 To ListView1.Items.Count - 1
            Dim Prd_Link As String
            Prd_Link = ListView1.Items(i).SubItems(1).Text 'รหัสสินค้าย่อย
            ' Subitem 10 holds text formatted with thousands separators, which CDbl parses back
            ' under the current culture.
            Dim Use_Cos As Double = CDbl(ListView1.Items(i).SubItems(10).Text)
            '' update Prd_Cos
            Sql = "update tb_product set Prd_Cos=@Prd_Cos where Shop_ID=@Shop_ID AND prd_id=@Prd_ID"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New System.Data.SqlClient.SqlCommand(Sql, Cn)
            Else
                cmd = New System.Data.SqlClient.SqlCommand(Sql, Cn2)
            End If
            cmd.Parameters.AddWithValue("@Prd_Cos", Use_Cos)
            cmd.Parameters.AddWithValue("@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
            cmd.Parameters.AddWithValue("@Prd_ID", Prd_Link)
            ' ExecuteNonQuery returns the affected row count, so 0 rows compares equal to False;
            ' exiting here leaves updates already run in earlier rows and passes in place, as no
            ' transaction wraps them.
            If cmd.ExecuteNonQuery = False Then
                msg_error("ไม่สามารถบันทึกรายการ Prd_Cos ได้ !", "ผิดพลาด")
                Exit Sub
            End If

            'End Prd_Cos

            '*****************************************************************


        Next
        'instart Cos_Avg
        For i As Integer = 0 To ListView1.Items.Count - 1
            'ยืนยัน

            Dim Prd_Link As String
            Prd_Link = ListView1.Items(i).SubItems(1).Text 'รหัสสินค้าย่อย
            ' Subitem 11 is either the stored average, the computed average from RadioButton2
            ' mode, or the value typed in through Price_OK.
            Dim Use_Cos_A As Double = CDbl(ListView1.Items(i).SubItems(11).Text)

            '' update Prd_CosAVG
            Sql = "update tb_product set Prd_CosAVG=@Prd_CosAVG where Shop_ID=@Shop_ID AND prd_id=@Prd_ID"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New System.Data.SqlClient.SqlCommand(Sql, Cn)
            Else
                cmd = New System.Data.SqlClient.SqlCommand(Sql, Cn2)
            End If
            cmd.Parameters.AddWithValue("@Prd_CosAVG", Use_Cos_A)
            cmd.Parameters.AddWithValue("@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
            cmd.Parameters.AddWithValue("@Prd_ID", Prd_Link)
            If cmd.ExecuteNonQuery = False Then
                msg_error("ไม่สามารถบันทึกรายการ Prd_Cos ได้ !", "ผิดพลาด")
                Exit Sub
            End If
            'ยืนยัน Cos_Avg
        Next

        'instae Sale

        For i As Integer = 0 To ListView1.Items.Count - 1
            'ยืนยัน

            Dim Prd_Link As String
            Prd_Link = ListView1.Items(i).SubItems(1).Text 'รหัสสินค้าย่อย
            ' Subitem 12 is the sale price, changed only through Price_OK.
            Dim Use_Sale_A As Double = CDbl(ListView1.Items(i).SubItems(12).Text)

            '' update Prd_Sale
            Sql = "update tb_product set Prd_Sale=@Prd_Sale where Shop_ID=@Shop_ID AND prd_id=@Prd_ID"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New System.Data.SqlClient.SqlCommand(Sql, Cn)
            Else
                cmd = New System.Data.SqlClient.SqlCommand(Sql, Cn2)
            End If
            cmd.Parameters.AddWithValue("@Prd_Sale", Use_Sale_A)
            cmd.Parameters.AddWithValue("@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
            cmd.Parameters.AddWithValue("@Prd_ID", Prd_Link)
            If cmd.ExecuteNonQuery = False Then
                msg_error("ไม่สามารถบันทึกรายการ Prd_Sale ได้ !", "ผิดพลาด")
                Exit Sub
            End If
        Next

        ' A visible btn_Confirm on the receiving form selects Confirm, otherwise Confirm_Edit is
        ' called.
        With frm_New_Rcv_Prc_Selec
            If .btn_Confirm.Visible = True Then
                .Confirm()
            Else
                .Confirm_Edit()
            End If
        End With

        Cursor.Current = Cursors.Default
        ' Closing raises FormClosing, which resets the edit boxes to their placeholder values.
        Me.Close()
    End Sub
    Private Sub CheckButton2_Click(sender As Object, e As EventArgs) Handles CheckButton2.Click '' ยกเลิก => ปิดฟอร์ม
        ''ไม่เปลี่ยน
        Me.Close()
    End Sub
    ''' <summary>
    ''' Copies the focused row into the edit area so its prices can be changed and applied with
    ''' Price_OK.
    ''' </summary>
    Private Sub ListView1_Click(sender As Object, e As EventArgs) Handles ListView1.Click

        Dim index As Integer = ListView1.FocusedItem.Index 'The item selected
        Dim Prd_Link As String = ListView1.Items(index).SubItems(1).Text ''รหัสสินค้าในตาราง
        Dim Prd_Name_Link As String = ListView1.Items(index).SubItems(2).Text ''ชื่อสินค้าย่อย
        ' Subitem 6 of each row holds the unit name.
        Dim Unit_Link As String = ListView1.Items(index).SubItems(6).Text

        ' Assigning the Double-like text to an Integer rounds it, with halves going to the even
        ' number: 180.50 becomes 180.
        Dim Total_Qty_Link As Integer = ListView1.Items(index).SubItems(5).Text ''จำนวนตลาด
        Dim Price_Cos_Link As Double = ListView1.Items(index).SubItems(10).Text
        Dim Price_Cos_AVG_Link As Double = ListView1.Items(index).SubItems(11).Text
        Dim Price_Sale_Link As Double = ListView1.Items(index).SubItems(12).Text

        ''Refresh Data
        Lbl_Prd_ID_2.Text = Prd_Link
        Lbl_Prd_Name_2.Text = Prd_Name_Link
        Lbl_Unit_2.Text = Unit_Link
        Lbl_Total_Qty.Text = Total_Qty_Link.ToString("#,##0")
        Txt_Price_Cos.Text = Price_Cos_Link.ToString("#,##0.00")
        Txt_Avg_Cos.Text = Price_Cos_AVG_Link.ToString("#,##0.00")
        Txt_Price_Sale.Text = Price_Sale_Link.ToString("#,##0.00")

    End Sub
    Private Sub Btn_Price_OK_Click(sender As Object, e As EventArgs) Handles Btn_Price_OK.Click
        Price_OK()
    End Sub
    ''' <summary>
    ''' Validates the edit boxes and writes them into the matching ListView row; nothing reaches the
    ''' database until CheckButton1 is clicked.
    ''' </summary>
    Private Sub Price_OK()
        ''' ตกลง

        If Lbl_Prd_ID_2.Text = "xx" Then
            msg_confirm("กรุณาเลือกรายการสินค้าที่ต้องการแก้ไขราคา ! ", "แจ้งเตือน")
            Exit Sub
        End If
        ' "xx" is the placeholder Clear_Texbox sets when no row is loaded.
        If Lbl_Prd_Name_2.Text = "xx" Then
            msg_confirm("กรุณาเลือกรายการสินค้าที่ต้องการแก้ไขราคา ! ", "แจ้งเตือน")
            Exit Sub
        End If

        ' Checks run cost, then sale, then average, stopping at the first non-numeric box and
        ' focusing it.
        If Not IsNumeric(Txt_Price_Cos.Text) Then 'Check ว่าเป็น Char หรือไม่ ?
            Txt_Price_Cos.Focus()
            msg_confirm("กรุณากรอกข้อมูลเป็นตัวเลขเท่านั้น ! ", "แจ้งเตือน")
            Exit Sub
        End If

        If Not IsNumeric(Txt_Price_Sale.Text) Then 'Check ว่าเป็น Char หรือไม่ ?
            Txt_Price_Sale.Focus()
            msg_confirm("กรุณากรอกข้อมูลเป็นตัวเลขเท่านั้น ! ", "แจ้งเตือน")
            Exit Sub
        End If

        If Not IsNumeric(Txt_Avg_Cos.Text) Then 'Check ว่าเป็น Char หรือไม่ ?
            Txt_Avg_Cos.Focus()
            msg_confirm("กรุณากรอกข้อมูลเป็นตัวเลขเท่านั้น ! ", "แจ้งเตือน")
            Exit Sub
        End If
        ' Finds the row by linked product ID; with duplicate IDs only the first match is updated.
        Dim foundItem As ListViewItem = ListView1.Items.Cast(Of ListViewItem)().FirstOrDefault(Function(lv) lv.SubItems(1).Text = Lbl_Prd_ID_2.Text)
        If foundItem Is Nothing Then
            msg_confirm("กรุณาเลือกรายการสินค้าที่ต้องการแก้ไขราคา ! ", "แจ้งเตือน")
            Exit Sub
        End If
        ' Values are stored in the same "#,##0.00" text format the rest of the form parses with
        ' CDbl.
        ListView1.Items(foundItem.Index).SubItems(10).Text = CDbl(Txt_Price_Cos.Text).ToString("#,##0.00") ''บันทึก ราคาต้นทุน
        ListView1.Items(foundItem.Index).SubItems(11).Text = CDbl(Txt_Avg_Cos.Text).ToString("#,##0.00") ''ต้นทุนเฉลี่ย
        ListView1.Items(foundItem.Index).SubItems(12).Text = CDbl(Txt_Price_Sale.Text).ToString("#,##0.00") ''บันทึก ราคาขาย

        ' Resetting the ID label to "xx" also disables Btn_Price_OK through
        ' Lbl_Prd_ID_2_TextChanged.
        Clear_Texbox()

    End Sub
    ''' <summary>
    ''' Restores the "xx" placeholders that Price_OK and Lbl_Prd_ID_2_TextChanged test for, and
    ''' zeroes the three price boxes.
    ''' </summary>
    Private Sub Clear_Texbox()
        Lbl_Prd_ID_2.Text = "xx"
        Lbl_Prd_Name_2.Text = "xx"
        Lbl_Unit_2.Text = "xx"
        Txt_Avg_Cos.Text = "0"
        Txt_Price_Cos.Text = "0"
        Txt_Price_Sale.Text = "0"
    End Sub
    Private Sub Txt_Price_Cos_Click(sender As Object, e As EventArgs) Handles Txt_Price_Cos.Click
        Txt_Price_Cos.SelectAll()
    End Sub
    Private Sub Txt_Price_Sale_Click(sender As Object, e As EventArgs) Handles Txt_Price_Sale.Click
        Txt_Price_Sale.SelectAll()
    End Sub
    Private Sub Txt_Avg_Cos_Click(sender As Object, e As EventArgs) Handles Txt_Avg_Cos.Click
        Txt_Avg_Cos.SelectAll()
    End Sub
    Private Sub frm_Prd_Link_Price_Edit_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Clear_Texbox()
    End Sub
    Private Sub Txt_Price_Cos_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Price_Cos.KeyPress
        ' Enter moves cost to sale, sale to average, and on the average box applies the edit;
        ' Handled stops the key from reaching the text box.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Price_Sale.Focus()
            Txt_Price_Sale.SelectAll()
        End If
    End Sub
    Private Sub Txt_Price_Sale_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Price_Sale.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Avg_Cos.Focus()
            Txt_Avg_Cos.SelectAll()
        End If
    End Sub
    Private Sub Txt_Avg_Cos_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Avg_Cos.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Price_OK()
        End If
    End Sub
    ''' <summary>
    ''' Down and Up arrows move focus through the same cost, sale, average order as Enter, selecting
    ''' the text for overwriting.
    ''' </summary>
    Private Sub Txt_Price_Cos_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Price_Cos.KeyDown
        If e.KeyCode = Keys.Down Then
            e.Handled = True
            Txt_Price_Sale.Focus()
            Txt_Price_Sale.SelectAll()
        End If
    End Sub
    Private Sub Txt_Price_Sale_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Price_Sale.KeyDown
        If e.KeyCode = Keys.Down Then
            e.Handled = True
            Txt_Avg_Cos.Focus()
            Txt_Avg_Cos.SelectAll()
        ElseIf e.KeyCode = Keys.Up Then
            e.Handled = True
            Txt_Price_Cos.Focus()
            Txt_Price_Cos.SelectAll()
        End If
    End Sub
    Private Sub Txt_Avg_Cos_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Avg_Cos.KeyDown
        If e.KeyCode = Keys.Up Then
            e.Handled = True
            Txt_Price_Sale.Focus()
            Txt_Price_Sale.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Btn_Price_OK is enabled only while a row has been loaded into the edit area.
    ''' </summary>
    Private Sub Lbl_Prd_ID_2_TextChanged(sender As Object, e As EventArgs) Handles Lbl_Prd_ID_2.TextChanged
        If Lbl_Prd_ID_2.Text = "xx" Then
            Btn_Price_OK.Enabled = False
        Else
            Btn_Price_OK.Enabled = True
        End If

    End Sub
End Class
