' Reverses a saved issue. After a permission check and a confirmation, it checks that each listed
' product exists, then adds the issued quantities back to stock and returns the bundle components
' the save deducted. It then marks the issue RETURN, sets the listed serials back to RECIVE and
' deletes the issue's serial rows. The steps run in that order on the shared Sql and cmd, each on
' the connection chosen by the switch setting, and the commands built here are given no
' transaction. The same partial class also runs product searches on Enter and opens the customer
' dialog.
Partial Public Class frm_New_Quotation_prd
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub Btn_Return_Click(sender As Object, e As EventArgs) Handles Btn_Return.Click
        PlaySoundEffect_Click()

        ' The signed-in user's Chk_5 value is the permission for this action.
        Sql = "select Chk_5 from tb_User_Account where Username='" & Frm_main.StatusLabel_Username.Text & "'"
        Dim Chk As Double
        Chk = cmd_excuteScalar()
        ' Zero in Chk_5 means no permission, so the handler stops before any stock is touched.
        If Chk = 0 Then
            msg_confirm("คุณยังไม่ได้รับสิทธิ์ในการดำเนินงานนี้ !", "แจ้งเตือน")
            Exit Sub
        End If

        If confirm("ระบบจะทำการ คืนจำนวนสินค้า และลบรายการที่ตัดเบิกออก  " &
                   " คุณต้องการ Return ใบเบิกสินค้า ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
            Exit Sub
        End If

        ' เช็คว่ามีสินค้าทุกรายการในสต็อก ก่อนเริ่มคืนจำนวน
        For i = 0 To ListView1.Items.Count - 1
            Call connect()
            Sql = "select count(*) from tb_Product where Shop_ID=@Shop_ID AND prd_id=@Prd_ID"
            cmd = New SqlClient.SqlCommand(Sql, If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2))
            cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
            cmd.Parameters.AddWithValue("Prd_ID", ListView1.Items(i).SubItems(1).Text)
            If CInt(cmd.ExecuteScalar()) = 0 Then
                msg_error("Update_Cus_Stock_tb_Product สินค้าไม่สำเร็จ", "ผิดพลาด")
                Exit Sub
            End If
        Next

        ' คืนจำนวนสินค้า ระบบจะย้อนค่าให้ จำนวนสินค้า แบ่งเป็น ระบบขายของตัวเอง และ ขายอุปกรณ์ 
        For i = 0 To ListView1.Items.Count - 1
            Call connect()     ' ต้อง connection ก่อนค่อยเช็ค 

            Dim Prd_Id As String = ListView1.Items(i).SubItems(1).Text '  ดึงรหัสสินค้าที่ถูกบันทึกตั้งแต่แรก

            ' จะ update กลับแค่ข้อมูลจากใบเบิกเท่านั้น เมื่อย้อนคำนวณแล้วถึงบันทึกกลับเข้าสต็อก
            Sql = "select Prd_Srv from tb_Product where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND prd_id='" & Prd_Id & "'"
            Dim Chk_Srv As Double
            Chk_Srv = cmd_excuteScalar()
            If Chk_Srv = 0 Then
                Sql = "update tb_product set Prd_Qty+=@Prd_Qty where Shop_ID=@Shop_ID AND prd_id=@Prd_ID"     ' คืนสต็อกสินค้า  
            Else
                ' A service item is set to 1 here, the same value the save writes, so it is never
                ' incremented.
                Sql = "update tb_product set Prd_Qty=1 where Shop_ID=@Shop_ID AND prd_id=@Prd_ID"
            End If

            ' Update สต็อกกลับคืน
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlClient.SqlCommand(Sql, Cn)     ' Command SQL
            Else
                cmd = New SqlClient.SqlCommand(Sql, Cn2)
            End If
            cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
            cmd.Parameters.AddWithValue("Prd_ID", Prd_Id)
            ' Only the add-back statement has @Prd_Qty, so the parameter is added just for
            ' non-service items.
            If Chk_Srv = 0 Then
                cmd.Parameters.AddWithValue("Prd_Qty", CDbl(ListView1.Items(i).SubItems(4).Text))
            End If
            ' If no row matches, the handler exits, and lines already returned in this loop are
            ' not undone here.
            If cmd.ExecuteNonQuery = 0 Then
                msg_error("Update_Cus_Stock_tb_Product สินค้าไม่สำเร็จ", "ผิดพลาด")
                Exit Sub
            End If

        Next

        ' ต้นฉบับ สินค้า บันทึกย้อนค่าให้ สำหรับสินค้ามีสินค้า แฝง ( ในกรณีอยากจะสต็อก สินค้าลูก )
        For i = 0 To ListView1.Items.Count - 1
            Call connect()

            ' ดึงค่าใน Listview1 สำหรับ Return 
            Dim Prd_Id_Sub As String = ListView1.Items(i).SubItems(1).Text '  ดึงรหัสสินค้าที่ถูกบันทึกตั้งแต่แรก
            Dim Qty As Double = ListView1.Items(i).SubItems(4).Text '   จำนวนชิ้นที่ เบิก ( ถูกบันทึกครั้งแรก )

            ' ส่วนตัดสต็อกอุปกรณ์
            Sql = "select * from tb_Product where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND prd_ID='" & Prd_Id_Sub & "'"
            Dim dt_Prd As DataTable = cmd_excuteTeDataTable()
            ' The column text is converted implicitly to Double, as the Prd_Link value on the next
            ' line is.
            Dim Chk_Srv As Double = dt_Prd.Rows(0)("prd_srv").ToString
            Dim Chk_Stock_Pack As Double = dt_Prd.Rows(0)("prd_Link").ToString
            If Chk_Srv = 0 Then

                ' 1. เช็คสต็อกแฝง
                If Chk_Stock_Pack = 1 Then
                    ' แสดงข้อมูลสินค้าแฝง
                    Sql = "select * from tb_Product_Link where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND prd_ID='" & Prd_Id_Sub & "'"
                    ' As on save, Cells(1) of each link row is the component product ID and
                    ' Cells(4) is its quantity per bundle.
                    DataGridView1_StockPak.DataSource = cmd_excuteTeDataTable()
                    ' DataGrid สินค้าแฝง
                    For k = 0 To DataGridView1_StockPak.Rows.Count - 1

                        ' สินค้า , อุปกรณ์ เบิกทั้งหมด

                        Dim Prd_Id_LinkSub As String = DataGridView1_StockPak.Rows(k).Cells(1).Value
                        Dim Qty_Pack As Double = DataGridView1_StockPak.Rows(k).Cells(4).Value   ' จำนวนนับ ที่ระบุอยู่ในอุปกรณ์ แฝง
                        ' For example, 2 per bundle with 3 bundles returned adds 6 back to the
                        ' component.
                        Dim Qty_All As Double = Qty_Pack * Qty
                        ' Update คืนสต็อก
                        Sql = "update tb_product set Prd_Qty+=@Prd_Qty where Shop_ID=@Shop_ID AND prd_id=@Prd_ID"
                        If My.Settings.Swicht_ConnectionString_Control = "" Then
                            cmd = New SqlClient.SqlCommand(Sql, Cn)
                        Else
                            cmd = New SqlClient.SqlCommand(Sql, Cn2)
                        End If
                        cmd.Parameters.AddWithValue("Prd_Qty", Qty_All)
                        cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
                        cmd.Parameters.AddWithValue("Prd_ID", Prd_Id_LinkSub)
                        ' A component that is not found is ignored, and the loop goes on to the
                        ' next one.
                        If cmd.ExecuteNonQuery = 0 Then

                        Else

                        End If
                    Next
                End If
            End If
        Next

        ' เปลี่ยน สถานะ เพื่อไม่ให้ Return รอบ 2
        Sql = "Update tb_Quotation Set Qt_Status=@Qt_Status where Shop_ID=@Shop_ID AND Qt_ID=@Qt_ID"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)     ' Command SQL
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("Qt_Status", "RETURN")
        cmd.Parameters.AddWithValue("Qt_ID", txt_Qt_ID.Text)
        cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
        If cmd.ExecuteNonQuery = 0 Then

        Else

        End If

        ' อัพเดตกลับเป็น RECIVE
        For i = 0 To ListView5_SN.Items.Count - 1
            Sql = "Update tb_Product_Serieal Set Prd_SN_Status=@Prd_SN_Status where Shop_ID=@Shop_ID AND Prd_SN=@Prd_SN"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlClient.SqlCommand(Sql, Cn)     ' Command SQL
            Else
                cmd = New SqlClient.SqlCommand(Sql, Cn2)
            End If
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("Prd_SN_Status", "RECIVE")
            cmd.Parameters.AddWithValue("Prd_SN", ListView5_SN.Items(i).SubItems(3).Text)
            cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
            If cmd.ExecuteNonQuery = 0 Then

            Else

            End If
        Next

        ' SN สินค้า cut SN ถ้ามี
        Try
            Sql = "delete from tb_Quotation_Prd_Serieal where Shop_ID=@Shop_ID AND Qt_ID=@Qt_ID"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlClient.SqlCommand(Sql, Cn)     ' Command SQL
            Else
                cmd = New SqlClient.SqlCommand(Sql, Cn2)
            End If
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
            cmd.Parameters.AddWithValue("Qt_ID", txt_Qt_ID.Text)
            If cmd.ExecuteNonQuery = 0 Then

            Else

            End If

        Catch ex As Exception

        End Try

        msg_ok(" Return สินค้า สำเร็จ ", "สำเร็จ")

        ' Hiding Return and showing Save, with the lists unlocked, lets the same issue be edited
        ' and saved again.
        Btn_Return.Visible = False
        Btn_Save.Visible = True
        ListView1.Enabled = True
        ListView_Prd.Enabled = True
        Combo_Detail.Enabled = True
    End Sub
    Private Sub txt_Search_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_Search.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Marking the key handled keeps Enter from being processed further by the box.
            e.Handled = True
            ' An empty search box does nothing. Otherwise the picture checkbox chooses which
            ' search runs.
            If txt_Search.Text <> "" Then
                If Chk_Show_Pic.Checked = True Then
                    Search_product_Pic()        '  ค้นหาสินค้า แบบ รูปภาพ 
                Else
                    Search_product()        '   ค้นหา ใน ท่อน ของการ เลือกรายการ ใน Detail ถ้าเป็น โหมด DataG
                End If
            End If
        End If
    End Sub

    Private Sub CheckButton5_Click(sender As Object, e As EventArgs) Handles CheckButton5.Click
        PlaySoundEffect_Click()
        ' The customer form is shown modally, so this form waits until it closes.
        frm_New_Quotation_Prd_Cus.ShowDialog()
    End Sub
End Class
