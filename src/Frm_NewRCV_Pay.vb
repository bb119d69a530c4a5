''' <summary>
''' A Windows form that records one receipt or payment bill made of several line items, saves it and
''' prints it. Data flows from the book and customer combo boxes and the grid rows, through
''' Btn_Save_Click, into TB_Book_Bank_Sub, and then into a Telerik report preview. Gen_Bil_ID,
''' Calcultor_Total, Clear_Texbox and the save and print steps all pass queries through the shared
''' Sql variable, which the cmd_ helpers read. Because of that, each query must be assigned just
''' before its helper call. Clear_Texbox is the reset point, run after a save, on the reset button
''' and on closing.
''' </summary>
Public Class Frm_NewRCV_Pay
    ''' <summary>
    ''' Holds the running number of the next bill: the shop's highest RowsID plus one, or 1 when the
    ''' shop has no rows yet. Gen_Bil_ID sets it.
    ''' </summary>
    Dim RowsID As Integer = 0

    Private Sub Frm_NewRCV_Pay_Load(sender As Object, e As EventArgs) Handles Me.Load
        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        Me.Icon = My.Resources.Home_icon

        ' Book names are limited to the current shop. The customer list that follows is not
        ' filtered by shop.
        Sql = "select Distinct Book_Name from TB_Book_Bank Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' ORDER BY Book_Name ASC"
        cmd_excuteComboBoxAndListBox(Combo_BookName)

        Sql = "select Distinct CS_Name from TB_Customer ORDER BY CS_Name ASC"
        cmd_excuteComboBoxAndListBox(Combo_Cus_Name)

    End Sub

    ''' <summary>
    ''' Builds the bill number as shop ID, "/MP", the server date as yyMMdd, "/", and a six-digit
    ''' sequence. For example, shop "S01" with highest RowsID 41 gives RowsID 42, and PadLeft turns
    ''' it into "000042", so the number reads "S01/MP" &amp; yymmdd &amp; "/000042". The sequence
    ''' counts across every row of the shop, so it does not restart each day.
    ''' </summary>
    Friend Sub Gen_Bil_ID()
        Try
            Sql = "select count(RowsID) from TB_Book_Bank_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "'"
            ' The count is checked first because Max over no rows returns NULL, and adding 1 to
            ' that value would throw. Empty shops take the Else branch and start at "000001".
            If cmd_excuteScalar() > 0 Then
                Sql = "select Max(RowsID)as MaxID,getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd from TB_Book_Bank_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "'"
                Dim dt1 As DataTable = cmd_excuteTeDataTable()
                Dim yymmdd As String = dt1.Rows(0).Item("YYMMdd")
                RowsID = dt1.Rows(0).Item("Maxid") + 1
                Txt_Bil_ID.Text = Frm_main.Lbl_ShopID.Text & "/MP" & yymmdd & "/" & RowsID.ToString.PadLeft(6, "0")
            Else
                RowsID = 1
                Sql = "select getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd"
                Dim dt1 As DataTable = cmd_excuteTeDataTable()
                Dim yymmdd As String = dt1.Rows(0).Item("YYMMdd")
                Txt_Bil_ID.Text = Frm_main.Lbl_ShopID.Text & "/MP" & yymmdd & "/000001"

            End If
        Catch ex As Exception
            msg_error(" รันหมายเลข TB_Book_Bank_Sub ผิดพลาด !" & ex.Message, "ผิดพลาด")

        End Try
    End Sub

    ''' <summary>
    ''' Gen_Bil_ID runs first so each cleared form gets a new bill number. The grid is then emptied
    ''' and refilled with one blank row, so it is never left without a row.
    ''' </summary>
    Friend Sub Clear_Texbox()
        Gen_Bil_ID()
        DateTimePicker1.Value = Today
        Combo_BookName.Text = ""
        Combo_Cus_Name.Text = ""
        DataGridView1.Rows.Clear()
        Call Ad_New_Rows()
        Txt_Total_Price.Text = "0.00"
    End Sub

    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs) Handles Btn_Reset.Click
        Call Clear_Texbox()
    End Sub

    ''' <summary>
    ''' n is the row count before the add, so it is the index of the new row, and n + 1 is its
    ''' 1-based sequence number. For example, with 2 rows the new row is index 2 and shows 3. The
    ''' amount starts as "0.00" so the totals can convert it. The current cell then moves to the new
    ''' row.
    ''' </summary>
    Private Sub Ad_New_Rows()
        With DataGridView1
            Dim n As Integer = .Rows.Count
            .Rows.Add(1)
            .Rows(n).Height = 30
            .Rows(n).Cells(2).Value = n + 1
            .Rows(n).Cells(3).Value = "-"
            .Rows(n).Cells(4).Value = ""
            .Rows(n).Cells(5).Value = "0.00"
            DataGridView1.CurrentCell = DataGridView1(2, DataGridView1.RowCount - 1)
        End With
    End Sub

    ''' <summary>
    ''' Both buttons are recognised by their column header text, not by their index. A new row is
    ''' added only when the clicked row has a numeric amount and a non-empty detail in cell 4.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            With DataGridView1
                Dim num_row As Integer = .Rows.Count
                Dim cel4 As String = .Rows(e.RowIndex).Cells(4).Value

                '-------------------------------------------------------------------------------------------
                If .Columns(e.ColumnIndex).HeaderText = "เพิ่ม" Then
                    If Not IsNumeric(.Rows(e.RowIndex).Cells(5).Value) Then
                        msg_confirm("กรุณากรอกข้อมูล จำนวนเงิน ให้ถูกต้อง !", "แจ้งเตือน")
                        Exit Sub
                    End If
                    If cel4 <> "" Then Ad_New_Rows()
                End If
                '---------------------------------------------------------------------------------------------
                If DataGridView1.Columns(e.ColumnIndex).HeaderText = "ลบ" Then
                    ' A row is removed only when more than one row exists, so the grid always
                    ' keeps at least one line. A confirmation is asked only when the row has a
                    ' detail.
                    If num_row > 1 Then

                        If cel4 <> "" Then
                            If confirm("คุณต้องการลบรายการ ( " & .Rows(e.RowIndex).Cells(4).Value & " )  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                                Exit Sub
                            End If
                            DataGridView1.Rows.RemoveAt(DataGridView1.CurrentRow.Index)
                        Else
                            DataGridView1.Rows.RemoveAt(DataGridView1.CurrentRow.Index)
                        End If

                        ' After a removal, the sequence column is renumbered from 1 so the numbers
                        ' stay continuous. The total is then recalculated.
                        For n As Integer = 0 To DataGridView1.Rows.Count - 1
                            DataGridView1.Rows(n).Cells(2).Value = n + 1
                        Next
                        Call Calcultor_Total()
                    End If
                End If
            End With
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' When an edit ends in the amount column and the value is not numeric, a message is shown and
    ''' the total is left unchanged. Any other edit simply recalculates.
    ''' </summary>
    Private Sub DataGridView1_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        With DataGridView1
            Dim row As DataGridViewCell = .CurrentCell
            Dim Col As Integer = row.ColumnIndex

            If .Columns(row.ColumnIndex).HeaderText = "จำนวนเงิน" Then
                If Not IsNumeric(.Rows(row.RowIndex).Cells(5).Value) Then
                    msg_confirm("กรุณากรอกข้อมูลเป็นตัวเลข !", "แจ้งเตือน")
                    Exit Sub
                End If
            End If

            Call Calcultor_Total()
        End With
    End Sub

    ''' <summary>
    ''' The first pass reformats every amount cell, for example 1234.5 becomes "1,234.50". Text that
    ''' cannot convert to Double throws here; the catch shows a message and exits before the total
    ''' is touched.
    ''' </summary>
    Friend Sub Calcultor_Total()
        Try
            With DataGridView1
                For n As Integer = 0 To .Rows.Count - 1
                    Dim TotalPrices1 As Double = .Rows(n).Cells(5).Value
                    .Rows(n).Cells(5).Value = TotalPrices1.ToString("#,##0.00")
                Next
            End With

        Catch ex As Exception
            msg_confirm("กรุณากรอกข้อมูลเป็นตัวเลข !" & vbNewLine & vbNewLine &
                        "ในคอลัม ( จำนวนเงิน )", "แจ้งเตือน")
            Exit Sub
        End Try


        'ผลบวกเป็นทศนิยม
        Dim Sum_M1 As Double = 0
        ' The second pass converts the grouped text back with CDbl and sums it. For example,
        ' "1,234.50" plus "0.00" gives 1234.5, shown as "1,234.50".
        For i As Integer = 0 To DataGridView1.RowCount - 1
            Sum_M1 = Sum_M1 + (CDbl(DataGridView1.Rows(i).Cells(5).Value))
        Next i
        Txt_Total_Price.Text = Sum_M1.ToString("#,##0.00")
    End Sub

    ''' <summary>
    ''' This radio button also decides, at save time, the stored Type1 and whether amounts go to RCV
    ''' or PAY.
    ''' </summary>
    Private Sub RadioButton1_RCV_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1_RCV.CheckedChanged
        If RadioButton1_RCV.Checked Then
            Lbl_Title.Text = "บันทึกรายรับ"
            Lbl_Cus.Text = "รับจาก"
            Lbl_Title.BackColor = Color.DarkSeaGreen
        Else
            Lbl_Title.Text = "บันทึกรายจ่าย"
            Lbl_Cus.Text = "จ่ายให้"
            Lbl_Title.BackColor = Color.Salmon
        End If
    End Sub

    ''' <summary>
    ''' Closing the form resets it, which also queries the database for a fresh bill number.
    ''' </summary>
    Private Sub Frm_NewRCV_Pay_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Call Clear_Texbox()
    End Sub

    ''' <summary>
    ''' Save runs in this order: resolve the book name to Book_ID for this shop, resolve the
    ''' customer name to CS_ID, check the amounts, confirm, clear any earlier rows with the same
    ''' bill number, insert each line, then verify and print. Any failed lookup or check exits
    ''' before anything is written.
    ''' </summary>
    Private Sub Btn_Save_Click(sender As Object, e As EventArgs) Handles Btn_Save.Click
        If Combo_BookName.Text = "" Then
            msg_confirm("กรุณา เลือชื่อสมุดบัญชี !", "แจ้งเตือน")
            Combo_BookName.Focus()
            Exit Sub
        End If

        Sql = "select Distinct Book_ID from TB_Book_Bank Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND Book_Name='" & Combo_BookName.Text.Replace("'", "''") & "'"
        Dim dt As DataTable = cmd_excuteTeDataTable()
        Dim Book_ID As String
        If dt.Rows.Count > 0 Then
            Book_ID = dt.Rows(0).Item("Book_ID").ToString
        Else
            msg_confirm("ไม่พบข้อมูล ชื่อสมุดบัญชีในระบบ ! ", "แจ้งเตือน")
            Exit Sub
        End If

        Sql = "select Distinct CS_ID from TB_Customer Where CS_Name='" & Combo_Cus_Name.Text.Replace("'", "''") & "'"
        Dim dt1 As DataTable = cmd_excuteTeDataTable()
        Dim CS_ID As String
        If dt1.Rows.Count > 0 Then
            CS_ID = dt1.Rows(0).Item("CS_ID").ToString
        Else
            msg_confirm("ไม่พบข้อมูล ชื่อ" & Lbl_Cus.Text & " ! ", "แจ้งเตือน")
            Exit Sub
        End If

        For r As Integer = 0 To DataGridView1.Rows.Count - 1
            ' Only rows with a detail are checked. The insert loop skips rows without one, so a
            ' blank trailing row does not block saving.
            If CStr(DataGridView1.Rows(r).Cells(4).Value) <> "" AndAlso Not IsNumeric(DataGridView1.Rows(r).Cells(5).Value) Then
                msg_confirm("กรุณากรอกข้อมูลเป็นตัวเลข !" & vbNewLine & vbNewLine &
                            "ในคอลัม ( จำนวนเงิน )", "แจ้งเตือน")
                Exit Sub
            End If
        Next

        If confirm("คุณต้องการบันทึกข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If

        ' Any rows already stored under this shop and bill number are deleted first, so saving the
        ' same bill again replaces its lines instead of duplicating them. A return of -1 from the
        ' delete helper stops the save.
        Sql = "select count (*) from TB_Book_Bank_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND Bil_ID='" & Txt_Bil_ID.Text & "'"
        If cmd_excuteScalar() > 0 Then
            Try
                Sql = "delete from TB_Book_Bank_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND Bil_ID='" & Txt_Bil_ID.Text & "'"
                If cmd_excuteNonquery() = -1 Then
                    Exit Sub
                End If
            Catch ex As Exception
            End Try
        End If


        With DataGridView1
            ' The insert commands use Cn when the connection-switch setting is empty and Cn2
            ' otherwise. The same setting decides the report connection further down.
            connect()
            For i As Integer = 0 To .Rows.Count - 1
                If CStr(.Rows(i).Cells(4).Value) = "" Then Continue For
                Sql = "insert into TB_Book_Bank_Sub(Shop_ID,Date1,Book_ID,Cus_ID,Bil_ID,Bil_Number,Bil_Detail,Type1,RCV,PAY) values(@Shop_ID,@Date1,@Book_ID,@Cus_ID,@Bil_ID,@Bil_Number,@Bil_Detail,@Type1,@RCV,@PAY)"
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    cmd = New System.Data.SqlClient.SqlCommand(Sql, Cn)
                Else
                    cmd = New System.Data.SqlClient.SqlCommand(Sql, Cn2)
                End If

                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)
                cmd.Parameters.AddWithValue("Date1", GetdateStart(DateTimePicker1.Value))
                cmd.Parameters.AddWithValue("Book_ID", Book_ID)
                cmd.Parameters.AddWithValue("Cus_ID", CS_ID)
                cmd.Parameters.AddWithValue("Bil_ID", Txt_Bil_ID.Text)
                cmd.Parameters.AddWithValue("Bil_Number", .Rows(i).Cells(3).Value)
                cmd.Parameters.AddWithValue("Bil_Detail", .Rows(i).Cells(4).Value)

                ' Each stored line has a non-zero amount in only one of RCV and PAY, chosen by the
                ' radio button.
                If RadioButton1_RCV.Checked Then
                    cmd.Parameters.AddWithValue("Type1", "รายรับ")
                    cmd.Parameters.AddWithValue("RCV", CDbl(.Rows(i).Cells(5).Value))
                    cmd.Parameters.AddWithValue("PAY", 0)
                Else
                    cmd.Parameters.AddWithValue("Type1", "รายจ่าย")
                    cmd.Parameters.AddWithValue("RCV", 0)
                    cmd.Parameters.AddWithValue("PAY", CDbl(.Rows(i).Cells(5).Value))
                End If

                ' A line that inserts nothing shows a message, but the loop goes on with the
                ' remaining lines.
                If cmd.ExecuteNonQuery = 0 Then
                    msg_confirm("บันทึกยอดรายจ่าย ไม่สำเร็จ", "แจ้งเตือน")
                End If

            Next

        End With

        ' The save counts as successful when at least one row exists for the bill number. The
        ' preview runs before Clear_Texbox because it reads Txt_Bil_ID, which the reset replaces.
        Sql = "select count (*) from TB_Book_Bank_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND Bil_ID='" & Txt_Bil_ID.Text & "'"
        If cmd_excuteScalar() > 0 Then
            Frm_ListRCV_Pay.Search_Data_ToDatagrirdview()
            msg_ok("บันทึกรายการสำเร็จ", "สำเร็จ")
            Call Print_Preview_RCV_Pay()
            Call Clear_Texbox()
        Else
            msg_confirm("ไม่สามารถบันทึกรายการได้ !", "แจ้งเตือน")
            Exit Sub
        End If

    End Sub


    Private Sub Btn_ad_Cus_Click(sender As Object, e As EventArgs) Handles Btn_ad_Cus.Click
        frm_Customer_ad.ShowDialog()
    End Sub

    ''' <summary>
    ''' Builds the printed voucher for the bill number in Txt_Bil_ID. The detail query joins book,
    ''' customer and shop data, and exposes RCV or PAY as Total_M depending on the radio button.
    ''' </summary>
    Private Sub Print_Preview_RCV_Pay()
        With frm_Repot_Print_Preview

            Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

            If RadioButton1_RCV.Checked Then
                Sql = String.Format("select Format(Date1,'dd MMMM yyyy','TH')as Date1TH, (RCV)as Total_M , * from TB_Book_Bank TB inner join TB_Book_Bank_Sub TBS ON TB.Book_ID=TBS.Book_ID left join TB_Customer TBC ON TBS.Cus_ID=TBC.CS_ID inner join tb_Shop TS ON TBS.Shop_ID=TS.Shop_ID Where Bil_ID='" & Txt_Bil_ID.Text & "'")
            Else
                Sql = String.Format("select Format(Date1,'dd MMMM yyyy','TH')as Date1TH, (PAY)as Total_M , * from TB_Book_Bank TB inner join TB_Book_Bank_Sub TBS ON TB.Book_ID=TBS.Book_ID left join TB_Customer TBC ON TBS.Cus_ID=TBC.CS_ID inner join tb_Shop TS ON TBS.Shop_ID=TS.Shop_ID Where Bil_ID='" & Txt_Bil_ID.Text & "'")
            End If

            Dim Report1 As New Print_Preview_RCV_Pay
            Dim SqlDataSource_Report As New Telerik.Reporting.SqlDataSource

            ' The report SQL is copied into the data source here, before the Sql variable is
            ' reused for the totals query.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                SqlDataSource_Report.ConnectionString = Cn_Report
                SqlDataSource_Report.SelectCommand = Sql
            Else
                SqlDataSource_Report.ConnectionString = Cn_Report2
                SqlDataSource_Report.SelectCommand = Sql
            End If

            'MoneyToThai Function
            Dim MoneyExt As New M_gn.MoneyExt

            ' Totals are grouped by Type1. It is called only after a save has confirmed rows
            ' exist, so Rows(0) is present. That first row's type chooses the title, the customer
            ' label and which sum is written out in Thai words.
            Sql = String.Format("select Type1, SUM(RCV)as RCV, SUM(PAY)as PAY from TB_Book_Bank_Sub Where Bil_ID='" & Txt_Bil_ID.Text & "' GROUP BY Type1")
            Dim dt As DataTable = cmd_excuteTeDataTable()
            If dt.Rows(0).Item("Type1").ToString = "รายรับ" Then
                Report1.Txt_Title_Bill_TH.Value = "ใบสำคัญรับ"
                Report1.Lbl_Cus.Value = "รับจาก :"

                Dim TotalMToT As String = "( " & MoneyExt.NumberToThaiWord(dt.Rows(0).Item("RCV").ToString) & " )"
                Report1.T_Thai_Bath.Value = TotalMToT
            Else
                Report1.Txt_Title_Bill_TH.Value = "ใบสำคัญจ่าย"
                Report1.Lbl_Cus.Value = "จ่ายให้ :"

                Dim TotalMToT As String = "( " & MoneyExt.NumberToThaiWord(dt.Rows(0).Item("PAY").ToString) & " )"
                Report1.T_Thai_Bath.Value = TotalMToT
            End If


            ' The data source is attached before the viewer gets the report and refreshes.
            ' ShowDialog then blocks until the preview is closed, and only after that does the
            ' save go on to reset the form.
            Report1.DataSource = SqlDataSource_Report
            .ReportViewer_PrintPreview.ReportSource = Report1
            .ReportViewer_PrintPreview.RefreshReport()

            .ShowDialog()

        End With
    End Sub


End Class
