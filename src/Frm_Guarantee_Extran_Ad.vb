' Builds and saves a debt-acknowledgment agreement for one shop. The user picks a place, a
' customer, a seller and two witnesses through lookup dialogs, enters the outstanding amount and a
' fee, and generates an installment schedule in ListView1. Calculator turns amount plus fee and
' the cycle count into a per-installment price held in the shared Price_Cycle field, and
' Calcurator_Cycle reads that field to lay out dates and running balances, so a schedule reflects
' whatever Calculator last computed. Saving writes the header to TB_Guarantee_EX, replaces its
' rows in TB_Guarantee_EX_Sub, marks the contract installments listed in ListView2, then opens a
' Telerik print preview built from the saved rows. Every query is scoped to the shop ID shown on
' Frm_main, and btn_Save's text decides whether a save inserts or updates.
Imports DevExpress.Utils
Imports Telerik.Reporting
Imports Telerik.ReportViewer.WinForms


Public Class Frm_Guarantee_Extran_Ad
    ''' <summary>
    ''' Numeric part of the agreement ID: genarate_ID_Auto sets it, btn_Save_Click may raise it
    ''' again before an insert, and Insert_into stores it in the RowsID column.
    ''' </summary>
    Dim RowsID As Integer = 0    'รันเลข
    Dim PriceC As Double = 0.0
    Dim Persen As Double = 0.0
    Dim Money_Dow As Double = 0.0
    Dim PricePersen As Double
    Dim T_PriceS As Double

    ''' <summary>
    ''' Fee plus outstanding amount, computed by Calculator; the schedule later reads its starting
    ''' balance back from Txt_PriceS_Net rather than from this field.
    ''' </summary>
    Dim PriceS_Net As Double
    ''' <summary>
    ''' Per-installment amount set by Calculator and read by Calcurator_Cycle; it stays 0 until
    ''' Calculator has run with a numeric cycle count, and then every generated installment would be
    ''' 0.00.
    ''' </summary>
    Dim Price_Cycle As Double
    ''' <summary>
    ''' Fee parsed from Txt_ChageM, updated only when that text is numeric.
    ''' </summary>
    Dim ChageM As Double


    ''' <summary>
    ''' Fills the cycle-count and day-interval combo boxes with the distinct values this shop has
    ''' already stored in TB_Guarantee_EX, in ascending order, so earlier choices can be picked
    ''' again; any non-empty Frm_Maximized setting opens the form maximized.
    ''' </summary>
    Private Sub Frm_Guarantee_Extran_Ad_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor
        Me.Icon = My.Resources.Home_icon

        Sql = "select Distinct EX_Cycle from TB_Guarantee_EX Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' ORDER BY EX_Cycle ASC"
        Call cmd_excuteComboBoxAndListBox(ComboBo2_Cycle)


        Sql = "select Distinct EX_Amount_Day from TB_Guarantee_EX Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' ORDER BY EX_Amount_Day ASC"
        Call cmd_excuteComboBoxAndListBox(Combo3_Amout_Day)


        If My.Settings.Frm_Maximized <> "" Then
            Me.WindowState = FormWindowState.Maximized
        End If
    End Sub

    ''' <summary>
    ''' On close the form is reset (Clear_TextBox also generates a new ID through a query) and the
    ''' agreement list is refreshed, plus the receipt list only when it is visible, so both show
    ''' rows just saved.
    ''' </summary>
    Private Sub Frm_Type_Ad_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Txt_Bil_EX_ID.Text = ""
        Clear_TextBox()
        Frm_Guarantee_Extran_list.Search_Data()
        If Frm_Recive_Money_List.Visible = True Then
            Frm_Recive_Money_List.Search_Data()
        End If

    End Sub


    ''' <summary>
    ''' The ID is blanked before the reset, though Clear_TextBox ends by writing a newly generated
    ''' ID into it anyway.
    ''' </summary>
    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs) Handles Btn_Reset.Click
        Txt_Bil_EX_ID.Text = ""
        Clear_TextBox()
    End Sub


    ''' <summary>
    ''' The button on the ID box regenerates the next ID on demand.
    ''' </summary>
    Private Sub Txt_Bil_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_Bil_EX_ID.ButtonClick
        genarate_ID_Auto()
    End Sub

    ''' <summary>
    ''' Builds the next ID as shop ID, "/", the Bil3 prefix from the first tb_Setting row followed
    ''' by the server date as yyMMdd, "/", then the running number padded to six digits. The count
    ''' decides between a shop's first agreement, numbered 1, and the shop's highest RowsID plus 1;
    ''' a shop whose highest RowsID is 41 gets RowsID 42 and the suffix "/000042". The date text
    ''' comes from getdate on the server with the 'TH' culture argument, not from the client clock.
    ''' </summary>
    Friend Sub genarate_ID_Auto()
        ' The settings row is read before the Try, so a failure here is not handled by the Catch
        ' below.
        Sql = "select * from tb_Setting"
        Dim dt As DataTable = cmd_excuteTeDataTable()

        Try
            Sql = "select count(RowsID) from TB_Guarantee_EX Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "'"
            If cmd_excuteScalar() > 0 Then
                Sql = "select Max(RowsID)as MaxID,getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd from TB_Guarantee_EX Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "'"
                Dim dt1 As DataTable = cmd_excuteTeDataTable()
                Dim P_yy_MM_dd As String = dt1.Rows(0)("YYMMdd").ToString

                ' The column is looked up as "Maxid" although the query aliases it MaxID;
                ' DataTable column lookup falls back to a case-insensitive match, so this finds
                ' it.
                RowsID = dt1.Rows(0)("Maxid") + 1
                Txt_Bil_EX_ID.Text = Frm_main.Lbl_ShopID.Text & "/" & dt.Rows(0)("Bil3").ToString & P_yy_MM_dd & "/" & RowsID.ToString.PadLeft(6, "0")
            Else
                ' The empty-shop branch writes the suffix "000001" directly, matching RowsID = 1.
                RowsID = 1
                Sql = "select getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd"
                Dim dt1 As DataTable = cmd_excuteTeDataTable()
                Dim P_yy_MM_dd As String = dt1.Rows(0)("YYMMdd").ToString

                Txt_Bil_EX_ID.Text = Frm_main.Lbl_ShopID.Text & "/" & dt.Rows(0)("Bil3").ToString & P_yy_MM_dd & "/" & "000001"
            End If
        Catch ex As Exception
            ' Any failure is shown and the ID box keeps whatever text it had before.
            msg_error(" รันหมายเลขผิดพลาด !" & ex.Message, "ผิดพลาด")

        End Try

    End Sub

    ''' <summary>
    ''' Typing is swallowed in the ID, customer, place, cycle-type and employee boxes, so their
    ''' values come only from the lookup buttons, the ID generator or the combo's list.
    ''' </summary>
    Private Sub Txt_Bil_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Bil_EX_ID.KeyPress, Txt_Cus_ID.KeyPress, Txt_Add_ID.KeyPress, ComboBo1_Type_Cycle.KeyPress, Txt_EM_ID.KeyPress, Txt_EM_ID2.KeyPress, Txt_EM_ID3.KeyPress
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Opens the place lookup modally with a caption naming this agreement type; nothing is read
    ''' back here after it closes.
    ''' </summary>
    Private Sub Txt_Add_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_Add_ID.ButtonClick
        With Frm_Add_Select
            .Text = "เลือกสถานที่(สัญญารับสภาพหนี้)"
            .ShowDialog()
        End With
    End Sub
    Private Sub Txt_Cus_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_Cus_ID.ButtonClick
        With Frm_Guarantee_Extran_Select_CS
            .ShowDialog()
        End With
    End Sub
    ''' <summary>
    ''' One sale-employee lookup serves the seller and both witnesses; only the caption set before
    ''' ShowDialog differs between the three uses.
    ''' </summary>
    Private Sub Txt_EM_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_EM_ID.ButtonClick
        With Frm_Em_Sale_Select
            .Text = "เลือกชื่อผู้ขาย(สัญญารับสภาพหนี้)"
            .ShowDialog()
        End With

    End Sub
    Private Sub Txt_EM_ID2_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_EM_ID2.ButtonClick
        With Frm_Em_Sale_Select
            .Text = "เลือกชื่อผู้พยาน(สัญญารับสภาพหนี้)"
            .ShowDialog()
        End With
    End Sub
    Private Sub Txt_EM_ID3_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_EM_ID3.ButtonClick
        With Frm_Em_Sale_Select
            .Text = "เลือกชื่อผู้พยาน2(สัญญารับสภาพหนี้)"
            .ShowDialog()
        End With

    End Sub

    ''' <summary>
    ''' Enter in the per-installment box moves focus to the schedule button instead of being typed.
    ''' </summary>
    Private Sub Txt_Price_Cycle_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Price_Cycle.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Btn_Reset_Cycle.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Checks each required field in order, the ID, place, customer, seller, both witnesses and a
    ''' per-installment amount of at least 1; the first failure focuses its field and stops before
    ''' Calcurator_Cycle runs. The amount check uses CDbl, so it relies on Txt_Price_Cycle holding a
    ''' number, which Calculator writes in "#,##0.00" form.
    ''' </summary>
    Private Sub Btn_Reset_Cycle_Click(sender As Object, e As EventArgs) Handles Btn_Reset_Cycle.Click
        If Txt_Bil_EX_ID.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล ID !", "แจ้งเตือน")
            Txt_Bil_EX_ID.Focus()
            Return
        ElseIf Txt_Add_ID.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล สถานที่ทำส้ญญา !", "แจ้งเตือน")
            Txt_Add_ID.Focus()
            Return
        ElseIf Txt_Cus_ID.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล ผู้ค้ำประกัน !", "แจ้งเตือน")
            Txt_Cus_ID.Focus()
            Return
        ElseIf Txt_EM_ID.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล ผู้ขาย !", "แจ้งเตือน")
            Txt_EM_ID.Focus()
            Return
        ElseIf Txt_EM_ID2.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล พยาน !", "แจ้งเตือน")
            Txt_EM_ID2.Focus()
            Return
        ElseIf Txt_EM_ID3.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล พยาน2 !", "แจ้งเตือน")
            Txt_EM_ID3.Focus()
            Return
        ElseIf CDbl(Txt_Price_Cycle.Text) < 1 Then
            msg_confirm("กรุณา ใส่ช่องชำระงวดละ !", "แจ้งเตือน")
            Txt_Price_Cycle.Focus()
            Return
        End If

        Calcurator_Cycle()
    End Sub


    ''' <summary>
    ''' Changing the cycle count recomputes the net amount and per-installment price at once, and
    ''' the fee box below does the same.
    ''' </summary>
    Private Sub ComboBox2_Cycle_TextChanged(sender As Object, e As EventArgs) Handles ComboBo2_Cycle.TextChanged
        Calculator()
    End Sub

    Private Sub Txt_ChageM_TextChanged(sender As Object, e As EventArgs) Handles Txt_ChageM.TextChanged
        Calculator()
    End Sub

    ''' <summary>
    ''' Net is fee plus Txt_T_Price_Cycle, written only when both texts are numeric; the
    ''' per-installment price is then Txt_PriceS_Net divided by the cycle count. A fee of 500 and an
    ''' outstanding 9,500 give 10,000.00, and 10 cycles give 1,000.00 per installment. The division
    ''' reads the text box, so if the fee is not numeric it divides whatever net amount was last
    ''' shown.
    ''' </summary>
    Friend Sub Calculator()
        If IsNumeric(Txt_ChageM.Text) Then
            ChageM = CDbl(Txt_ChageM.Text)

            If IsNumeric(Txt_T_Price_Cycle.Text) Then
                PriceS_Net = ChageM + CDbl(Txt_T_Price_Cycle.Text)
                Txt_PriceS_Net.Text = PriceS_Net.ToString("#,##0.00")

            End If
        End If

        If IsNumeric(ComboBo2_Cycle.Text) Then
            Price_Cycle = CDbl(Txt_PriceS_Net.Text) / CDbl(ComboBo2_Cycle.Text)
            Txt_Price_Cycle.Text = Price_Cycle.ToString("#,##0.00")
        End If

    End Sub


    ''' <summary>
    ''' Rebuilds the schedule with one row per cycle: a row number, the cycle number, the due date,
    ''' the balance before, the installment, the balance after and the status "ค้างชำระ"
    ''' (outstanding). Items.Count before each Add equals the loop index, so for installment n it is
    ''' n-1 and every "+ 1" turns it into n.
    ''' </summary>
    Friend Sub Calcurator_Cycle()
        ListView1.Items.Clear()
        For e As Integer = 0 To CDbl(ComboBo2_Cycle.Text) - 1
            Dim S5 As Double = 0
            Dim Sub_items(6) As String

            Sub_items(0) = ListView1.Items.Count + 1
            Sub_items(1) = ListView1.Items.Count + 1

            'วันชำระ
            If ComboBo1_Type_Cycle.Text = "รายวัน" Then
                ' Daily with an interval of 1 puts installment n exactly n days after the picker
                ' date.
                If CDbl(Combo3_Amout_Day.Text) = 1 Then

                    Dim st As DateTime
                    st = DateTimePicker1.Value.AddDays(ListView1.Items.Count + 1)
                    Sub_items(2) = (Format(st, "dd MMM yyyy"))
                Else
                    ' For a longer interval d, X becomes n*(d-1), so the date is start + n +
                    ' n*(d-1) = start + n*d days; with d = 3, installment 1 falls 3 days after the
                    ' start and installment 2 falls 6 days after it.
                    Dim X As Integer = 1
                    X = (X + e) * (CDbl(Combo3_Amout_Day.Text) - 1)
                    Dim st As DateTime
                    st = DateTimePicker1.Value.AddDays(ListView1.Items.Count + 1 + X)
                    Sub_items(2) = (Format(st, "dd MMM yyyy"))
                End If

            ElseIf ComboBo1_Type_Cycle.Text = "รายเดือน" Then
                Dim sd As DateTime
                sd = DateTimePicker1.Value.AddMonths(ListView1.Items.Count + 1)
                Sub_items(2) = (Format(sd, "dd MMM yyyy"))
            ElseIf ComboBo1_Type_Cycle.Text = "รายปี" Then
                Dim sy As DateTime
                sy = DateTimePicker1.Value.AddYears(ListView1.Items.Count + 1)
                Sub_items(2) = (Format(sy, "dd MMM yyyy"))
            End If


            ' Balance before installment n is Net - Price_Cycle*(n-1), and balance after it (S4
            ' below) is Net - Price_Cycle*n; with Net 10,000 and 1,000 per installment, row 1
            ' shows 10,000.00 then 9,000.00 and row 10 shows 1,000.00 then 0.00. Amounts are
            ' rounded only in their display text.
            Dim S1 As Double = CDbl(Txt_PriceS_Net.Text) + Price_Cycle - (Price_Cycle * (ListView1.Items.Count + 1))
            Sub_items(3) = S1.ToString("#,##0.00")

            Sub_items(4) = Price_Cycle.ToString("#,##0.00")

            Dim S4 As Double = CDbl(Txt_PriceS_Net.Text) - (Price_Cycle * (ListView1.Items.Count + 1))
            Sub_items(5) = S4.ToString("#,##0.00")

            Sub_items(6) = "ค้างชำระ"

            Dim lvt As New ListViewItem(Sub_items)
            ListView1.Items.Add(lvt)
        Next

        ' Stripes rows in pairs, white then light yellow; with an odd count the last row keeps its
        ' default color.
        For i As Integer = 0 To ListView1.Items.Count - 2 Step +2
            ListView1.Items(i).BackColor = Color.White
            ListView1.Items(i + 1).BackColor = Color.LightYellow
        Next


        ' Column 4 is the installment amount; the value returned for it fills
        ' Txt_T_Price_Cycle_Net, built from the displayed rounded texts rather than from
        ' Txt_PriceS_Net.
        Dim T_PriceS_Net As Double = M_listview.Sum_Column_Currency(ListView1, 4)
        Txt_T_Price_Cycle_Net.Text = T_PriceS_Net.ToString("#,##0.00")
    End Sub

    ''' <summary>
    ''' btn_Save's text selects the mode: "บันทึกข้อมูล" inserts a new agreement, "แก้ใขข้อมูล"
    ''' updates the one whose ID is shown, and any other text does nothing. Both paths refuse an
    ''' empty schedule, then save, print and reset in that order, because the preview queries the
    ''' saved rows by the ID still in Txt_Bil_EX_ID and Clear_TextBox replaces that ID.
    ''' </summary>
    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        If ListView1.Items.Count = 0 Then
            msg_confirm("ยังไม่มีรายการงวดชำระ !", "แจ้งเตือน")
            Return
        End If

        If btn_Save.Text = "บันทึกข้อมูล" Then
            ' Duplicates are checked on the full ID text within the shop, before the user is asked
            ' to confirm.
            Sql = "select count (*) from TB_Guarantee_EX Where Shop_ID=@Shop_ID AND EX_ID=@EX_ID"
            cmd = Agreement_Command(Sql)
            cmd.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)
            cmd.Parameters.AddWithValue("EX_ID", Txt_Bil_EX_ID.Text)
            If CInt(cmd.ExecuteScalar()) > 0 Then
                msg_confirm("รหัสซ้ำ คุณไม่สามารถเพิ่ม ID ซ้ำกันได้ !", "แจ้งเตือน")
                Txt_Bil_EX_ID.Select()
                Return
            End If

            If confirm("คุณต้องการเพิ่มข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
                Return
            End If

            ' If another agreement has taken this RowsID since the ID was generated, RowsID moves
            ' to the shop's current highest value plus 1; only the number column changes, and the
            ' ID text in Txt_Bil_EX_ID stays as generated.
            Sql = "select count (*) from TB_Guarantee_EX Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND RowsID='" & RowsID & "'"
            If cmd_excuteScalar() > 0 Then
                Sql = "select Max(RowsID)as MaxID,getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd from TB_Guarantee_EX Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "'"
                Dim dt As DataTable = cmd_excuteTeDataTable()

                RowsID = dt.Rows(0)("Maxid") + 1
            End If

            Insert_into()
            Call Print_Preview_Guarantee_EX()
            Clear_TextBox()

        ElseIf btn_Save.Text = "แก้ใขข้อมูล" Then
            If confirm("คุณต้องการแก้ใขข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
                Return
            End If
            Update_Table()
            Call Print_Preview_Guarantee_EX()
            Clear_TextBox()

        End If
    End Sub

    ''' <summary>
    ''' Writes the header row with RowsID, the lookup IDs, the start date passed through
    ''' GetdateStart, the cycle settings, the amounts and the user's full name. EX_PriceS is the
    ''' value returned for column 4 of ListView2, while EX_PriceS_Net is the net text box. The
    ''' schedule is written only after the insert reports a row, and the success message follows
    ''' that schedule step.
    ''' </summary>
    Private Sub Insert_into()
        Cursor.Current = Cursors.WaitCursor

        Dim Sum_PriceS_Net As Double = M_listview.Sum_Column_Currency(ListView2, 4)

        connect()
        Sql = "insert into TB_Guarantee_EX (RowsID,EX_ID,EX_AddID,EX_Date,EX_CusID,EX_SaleID,EX_SaleID2,EX_SaleID3,EX_PriceS,EX_PriceS_Net,EX_Type_Cycle,EX_Amount_Day,EX_Cycle,EX_Price_Cycle,EX_ChageM,UserName,Shop_ID) values(@RowsID,@EX_ID,@EX_AddID,@EX_Date,@EX_CusID, @EX_SaleID,@EX_SaleID2,@EX_SaleID3,@EX_PriceS,@EX_PriceS_Net,@EX_Type_Cycle,@EX_Amount_Day,@EX_Cycle,@EX_Price_Cycle,@EX_ChageM,@UserName,@Shop_ID)"

        ' The connection-string setting picks which shared connection runs the command; every
        ' command this form builds repeats the same choice.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, cn2)
        End If
        cmd.Parameters.Clear()

        cmd.Parameters.AddWithValue("RowsID", RowsID)
        cmd.Parameters.AddWithValue("EX_ID", Txt_Bil_EX_ID.Text)
        cmd.Parameters.AddWithValue("EX_AddID", Txt_Add_ID.Text)
        cmd.Parameters.AddWithValue("EX_Date", GetdateStart(DateTimePicker1.Value))
        cmd.Parameters.AddWithValue("EX_CusID", Txt_Cus_ID.Text)
        cmd.Parameters.AddWithValue("EX_SaleID", Txt_EM_ID.Text)
        cmd.Parameters.AddWithValue("EX_SaleID2", Txt_EM_ID2.Text)
        cmd.Parameters.AddWithValue("EX_SaleID3", Txt_EM_ID3.Text)
        cmd.Parameters.AddWithValue("EX_PriceS", Sum_PriceS_Net)
        cmd.Parameters.AddWithValue("EX_PriceS_Net", CDbl(Txt_PriceS_Net.Text))
        cmd.Parameters.AddWithValue("EX_Type_Cycle", ComboBo1_Type_Cycle.Text)
        ' EX_Amount_Day goes in as text, while the cycle count, per-installment price and fee are
        ' parsed with CDbl from their display strings, thousands separators included.
        cmd.Parameters.AddWithValue("EX_Amount_Day", Combo3_Amout_Day.Text)
        cmd.Parameters.AddWithValue("EX_Cycle", CDbl(ComboBo2_Cycle.Text))
        cmd.Parameters.AddWithValue("EX_Price_Cycle", CDbl(Txt_Price_Cycle.Text))
        cmd.Parameters.AddWithValue("EX_ChageM", CDbl(Txt_ChageM.Text))

        cmd.Parameters.AddWithValue("UserName", Frm_main.Lbl_User_Ful_Name.Text)
        cmd.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)
        If cmd.ExecuteNonQuery = 0 Then
            msg_confirm("เพิ่มข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Return
        Else
            inser_TB_Guarantee_EX_Sub()
            msg_ok("เพิ่มข้อมูล สำเร็จ", "สำเร็จ")
        End If

    End Sub

    ''' <summary>
    ''' Updates the header matching the shown ID and shop with the current form values; RowsID and
    ''' the ID itself are not changed. On success the schedule is rebuilt by
    ''' inser_TB_Guarantee_EX_Sub, which deletes the old rows first.
    ''' </summary>
    Private Sub Update_Table()
        Cursor.Current = Cursors.WaitCursor

        Dim Sum_PriceS_Net As Double = M_listview.Sum_Column_Currency(ListView2, 4)

        connect()
        Sql = "Update TB_Guarantee_EX SET EX_AddID=@EX_AddID,EX_Date=@EX_Date,EX_CusID=@EX_CusID,EX_SaleID=@EX_SaleID,EX_SaleID2=@EX_SaleID2,EX_SaleID3=@EX_SaleID3,EX_PriceS=@EX_PriceS,EX_PriceS_Net=@EX_PriceS_Net,EX_Type_Cycle=@EX_Type_Cycle,EX_Amount_Day=@EX_Amount_Day,EX_Cycle=@EX_Cycle,EX_Price_Cycle=@EX_Price_Cycle,EX_ChageM=@EX_ChageM,UserName=@UserName Where EX_ID=@EX_ID And Shop_ID=@Shop_ID"

        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, cn2)
        End If
        cmd.Parameters.Clear()

        cmd.Parameters.AddWithValue("EX_ID", Txt_Bil_EX_ID.Text)
        cmd.Parameters.AddWithValue("EX_AddID", Txt_Add_ID.Text)
        cmd.Parameters.AddWithValue("EX_Date", GetdateStart(DateTimePicker1.Value))
        cmd.Parameters.AddWithValue("EX_CusID", Txt_Cus_ID.Text)
        cmd.Parameters.AddWithValue("EX_SaleID", Txt_EM_ID.Text)
        cmd.Parameters.AddWithValue("EX_SaleID2", Txt_EM_ID2.Text)
        cmd.Parameters.AddWithValue("EX_SaleID3", Txt_EM_ID3.Text)
        cmd.Parameters.AddWithValue("EX_PriceS", Sum_PriceS_Net)
        cmd.Parameters.AddWithValue("EX_PriceS_Net", CDbl(Txt_PriceS_Net.Text))
        cmd.Parameters.AddWithValue("EX_Type_Cycle", ComboBo1_Type_Cycle.Text)
        cmd.Parameters.AddWithValue("EX_Amount_Day", Combo3_Amout_Day.Text)
        cmd.Parameters.AddWithValue("EX_Cycle", CDbl(ComboBo2_Cycle.Text))
        cmd.Parameters.AddWithValue("EX_Price_Cycle", CDbl(Txt_Price_Cycle.Text))
        cmd.Parameters.AddWithValue("EX_ChageM", CDbl(Txt_ChageM.Text))

        cmd.Parameters.AddWithValue("UserName", Frm_main.Lbl_User_Ful_Name.Text)
        cmd.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)

        If cmd.ExecuteNonQuery = 0 Then
            msg_confirm("แก้ใขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Return
        Else
            inser_TB_Guarantee_EX_Sub()
            msg_ok("แก้ใขข้อมูล สำเร็จ", "สำเร็จ")

        End If

    End Sub

    ''' <summary>
    ''' Returns the form to insert mode with defaults: monthly cycles, 10 installments, zero fee and
    ''' a day interval of 1, both lists emptied, the schedule button enabled and a newly generated
    ''' ID. Setting the cycle count and fee texts raises their TextChanged handlers, so Calculator
    ''' runs during the reset.
    ''' </summary>
    Private Sub Clear_TextBox()
        Txt_Add_ID.Text = ""
        Txt_Cus_ID.Text = ""
        Txt_EM_ID.Text = ""
        Txt_EM_Name.Text = ""
        Txt_EM_ID2.Text = ""
        Txt_EM_Name2.Text = ""
        Txt_EM_ID3.Text = ""
        Txt_EM_Name3.Text = ""


        Txt_Add_Name.Text = ""
        Txt_Cus_Name.Text = ""

        Txt_T_Price_Cycle.Text = "0.00"
        Txt_T_Price_Cycle_Net.Text = "0.00"
        ComboBo1_Type_Cycle.Text = "รายเดือน"
        ComboBo2_Cycle.Text = "10"
        Txt_ChageM.Text = "0.00"

        ListView2.Items.Clear()
        ListView1.Items.Clear()
        Btn_Reset_Cycle.Enabled = True
        genarate_ID_Auto()

        btn_Save.Text = "บันทึกข้อมูล"
        btn_Save.ForeColor = Color.Blue
        btn_Save.Enabled = True

        ' The integer 1 is converted to the text "1" for the day interval.
        Combo3_Amout_Day.Text = 1
    End Sub

    ''' <summary>
    ''' Replaces the schedule rows for the shown ID, then links the source contract installments
    ''' listed in ListView2 to this agreement. Each ListView1 row is parsed back from its display
    ''' text: cycle number from column 1, due date with CDate from column 2, and the three amounts
    ''' with CDbl from columns 3 to 5. A zero count from a schedule insert is ignored, while a
    ''' contract update that matches nothing shows an error and returns, leaving the rows already
    ''' written in place.
    ''' </summary>
    Private Sub inser_TB_Guarantee_EX_Sub()
        Cursor.Current = Cursors.WaitCursor

        Sql = "select count (*) from TB_Guarantee_EX_Sub Where Shop_ID=@Shop_ID AND EXS_ID=@EXS_ID"
        cmd = Agreement_Command(Sql)
        cmd.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)
        cmd.Parameters.AddWithValue("EXS_ID", Txt_Bil_EX_ID.Text)
        If CInt(cmd.ExecuteScalar()) > 0 Then
            Try
                ' Existing rows are deleted first, so saving an edit replaces the schedule instead
                ' of adding a second copy. A failed delete stops the save.
                Sql = "delete from TB_Guarantee_EX_Sub Where Shop_ID=@Shop_ID AND EXS_ID=@EXS_ID"
                cmd = Agreement_Command(Sql)
                cmd.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)
                cmd.Parameters.AddWithValue("EXS_ID", Txt_Bil_EX_ID.Text)
                If cmd.ExecuteNonQuery() = 0 Then
                Else
                End If
            Catch ex As Exception
                MessageBox.Show("เกิดความผิดพลาด delete from TB_Guarantee_EX_Sub =>" & ex.Message)
                Exit Sub
            End Try
        End If

        Try
            connect()
            ' A new command is built for every row so each insert starts with only its own
            ' parameters.
            For i As Integer = 0 To ListView1.Items.Count - 1
                Sql = "Insert into TB_Guarantee_EX_Sub(EXS_ID,EXS_Cycle,EXS_CycleDate,EXS_PriceS,EXS_PriceCycle,EXS_PriceS_Net,EXS_Status,Shop_ID) Values (@EXS_ID,@EXS_Cycle,@EXS_CycleDate,@EXS_PriceS,@EXS_PriceCycle,@EXS_PriceS_Net,@EXS_Status,@Shop_ID)"

                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    cmd = New SqlClient.SqlCommand(Sql, cn)
                Else
                    cmd = New SqlClient.SqlCommand(Sql, cn2)
                End If
                cmd.Parameters.Clear()

                cmd.Parameters.AddWithValue("EXS_ID", Txt_Bil_EX_ID.Text)
                cmd.Parameters.AddWithValue("EXS_Cycle", CDbl(ListView1.Items(i).SubItems(1).Text))
                Dim dt3 As Date = CDate(ListView1.Items(i).SubItems(2).Text)
                cmd.Parameters.AddWithValue("EXS_CycleDate", GetdateStart(dt3))
                cmd.Parameters.AddWithValue("EXS_PriceS", CDbl(ListView1.Items(i).SubItems(3).Text))
                cmd.Parameters.AddWithValue("EXS_PriceCycle", CDbl(ListView1.Items(i).SubItems(4).Text))
                cmd.Parameters.AddWithValue("EXS_PriceS_Net", CDbl(ListView1.Items(i).SubItems(5).Text))
                cmd.Parameters.AddWithValue("EXS_Status", ListView1.Items(i).SubItems(6).Text)
                cmd.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)

                If cmd.ExecuteNonQuery = 0 Then
                End If
            Next

            connect()
            For i As Integer = 0 To ListView2.Items.Count - 1
                ' Every still-outstanding ("ค้างชำระ") row of the contract whose ID is in column 1
                ' of ListView2 becomes "รับสภาพหนี้", with EX_ID recording which agreement took it
                ' over; a contract with no outstanding row matches nothing and triggers the error
                ' below.
                Sql = "Update TB_Guarantee_Ful_Sub SET GFS_Status=@GFS_Status, EX_ID=@EX_ID Where Shop_ID=@Shop_ID AND GFS_ID=@GFS_ID AND GFS_Status='ค้างชำระ'"
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    cmd = New SqlClient.SqlCommand(Sql, cn)
                Else
                    cmd = New SqlClient.SqlCommand(Sql, cn2)
                End If
                cmd.Parameters.Clear()

                cmd.Parameters.AddWithValue("GFS_Status", "รับสภาพหนี้")
                cmd.Parameters.AddWithValue("EX_ID", Txt_Bil_EX_ID.Text)
                cmd.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)
                cmd.Parameters.AddWithValue("GFS_ID", ListView2.Items(i).SubItems(1).Text)
                If cmd.ExecuteNonQuery = 0 Then
                    msg_error("Update Status TB_Guarantee_Ful_Sub ไม่สำเร็จ !", "ผิดพลาด")
                    Return
                End If
            Next
        Catch ex As Exception
            ' An exception in any insert or update is shown and ends the method; writes made
            ' before it are not undone here.
            MessageBox.Show("เกิดความผิดพลาด Insert into TB_Guarantee_EX_Sub =>" & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the agreement report from the saved data, so it has to run after the header and
    ''' schedule are written. The header query inner-joins the customer, all three employees and the
    ''' place, so a header whose related row is missing yields no row. Contract IDs and dates now
    ''' marked with this agreement go into the agreement text, amounts appear as figures followed by
    ''' the NumberToThaiWord text in parentheses, the last schedule date becomes the final due date,
    ''' and the schedule table is bound through a Telerik SqlDataSource.
    ''' </summary>
    Private Sub Print_Preview_Guarantee_EX()
        With frm_Repot_Print_Preview
            Cursor.Current = Cursors.WaitCursor
            Dim r As New Print_Preview_Guarantee_EX

            ' The employee table is joined three times, for the seller and both witnesses; the
            ' second and third are aliased EM_ID2, EM_Name2 and EM_Name3 so they do not clash with
            ' the seller's EM_Name.
            Sql = "select * , Format(EX_Date,'dd MMMM yyyy','TH')as EX_DateTH, (TEM2.EM_ID)as EM_ID2 , (TEM2.EM_Name)as EM_Name2, (TEM3.EM_Name)as EM_Name3 from TB_Guarantee_EX TGUR inner join TB_Customer TCS ON TGUR.EX_CusID=TCS.CS_ID inner join TB_Emproyee TEM ON TGUR.EX_SaleID=TEM.EM_ID inner join TB_Emproyee TEM2 ON TGUR.EX_SaleID2=TEM2.EM_ID inner join TB_Emproyee TEM3 ON TGUR.EX_SaleID3=TEM3.EM_ID inner join TB_AddPurchase TAdd ON TGUR.EX_AddID=TAdd.AD_ID Where TGUR.Shop_ID=@Shop_ID AND TGUR.EX_ID=@EX_ID"
            cmd = Agreement_Command(Sql)
            cmd.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)
            cmd.Parameters.AddWithValue("EX_ID", Txt_Bil_EX_ID.Text)
            Dim dt As DataTable = Agreement_Table(cmd)

            r.T1_ID.Value = " " & dt.Rows(0)("EX_ID").ToString
            r.T2_Add.Value = " " & dt.Rows(0)("AD_ad1").ToString & " หมู่ที่ " & dt.Rows(0)("AD_ad2").ToString & " ซอย " & dt.Rows(0)("AD_ad3").ToString & " ถนน " & dt.Rows(0)("AD_ad4").ToString & " ตำบล " & dt.Rows(0)("AD_ad5").ToString & " อำเภอ " & dt.Rows(0)("AD_ad6").ToString & " จังหวัด " & dt.Rows(0)("AD_ad7").ToString & " " & dt.Rows(0)("AD_Post_ID").ToString
            r.T3_Date.Value = " " & dt.Rows(0)("EX_DateTH").ToString

            r.Txt_EM_Name.Value = " " & dt.Rows(0)("EM_Name").ToString
            r.T2.Value = " อยู่บ้านเลขที่ " & dt.Rows(0)("EM_ad1").ToString & " หมู่ที่ " & dt.Rows(0)("EM_ad2").ToString & " ซอย " & dt.Rows(0)("EM_ad3").ToString & " ถนน " & dt.Rows(0)("EM_ad4").ToString & " ตำบล " & dt.Rows(0)("EM_ad5").ToString & " อำเภอ " & dt.Rows(0)("EM_ad6").ToString & " จังหวัด " & dt.Rows(0)("EM_ad7").ToString & " รหัสไปรษณีย์ " & dt.Rows(0)("EM_Post_ID").ToString

            r.Txt_Cus_Name.Value = " " & dt.Rows(0)("CS_Name").ToString
            r.Txt_Cus_Add.Value = "  อยู่บ้านเลขที่ " & dt.Rows(0)("CS_ad1").ToString & " หมู่ที่ " & dt.Rows(0)("CS_ad2").ToString & " ซอย " & dt.Rows(0)("CS_ad3").ToString & " ถนน " & dt.Rows(0)("CS_ad4").ToString & " ตำบล " & dt.Rows(0)("CS_ad5").ToString & " อำเภอ " & dt.Rows(0)("CS_ad6").ToString & " จังหวัด " & dt.Rows(0)("CS_ad7").ToString & " รหัสไปรษณีย์ " & dt.Rows(0)("CS_Post_ID").ToString

            ' Groups the marked installments by contract and installment amount, so a contract
            ' normally gives one row; its IDs and dates are joined with spaces for the agreement
            ' text.
            Sql = "Select Format(TGUR.GF_Date,'dd MMMM yyyy','TH')as GF_DateTH, TGUR.GF_ID, TCS.CS_Name, TGUR.GF_Product, COUNT(TGURS.GFS_Status)as COUNT_Status, TGURS.GFS_PriceCycle , SUM(TGURS.GFS_PriceCycle)as Total_PriceCycle, TGURS.EX_ID from TB_Guarantee_Ful TGUR inner join TB_Guarantee_Ful_Sub TGURS ON TGUR.GF_ID=TGURS.GFS_ID inner join TB_Customer TCS ON TGUR.GF_CusID=TCS.CS_ID Where TGURS.Shop_ID=@Shop_ID AND TGURS.EX_ID=@EX_ID AND TGURS.GFS_Status='รับสภาพหนี้' GROUP BY Format(TGUR.GF_Date,'dd MMMM yyyy','TH'),TGUR.GF_ID, TCS.CS_Name, TGUR.GF_Product,TGURS.EX_ID, TGURS.GFS_PriceCycle"
            cmd = Agreement_Command(Sql)
            cmd.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)
            cmd.Parameters.AddWithValue("EX_ID", dt.Rows(0)("EX_ID").ToString)
            Dim dt1 As DataTable = Agreement_Table(cmd)

            Dim S_GF_ID As String = ""
            Dim S_GF_Date As String

            For i As Integer = 0 To dt1.Rows.Count - 1
                S_GF_ID = S_GF_ID & "  " & dt1.Rows(i)("GF_ID").ToString
                S_GF_Date = S_GF_Date & "   " & dt1.Rows(i)("GF_DateTH").ToString
            Next

            r.T4.Value = "          ซึ่งต่อไปในสัญญานี้เรียกวา ลูกหนี้ อีกฝ่ายหนึ่ง ทั้งสองฝ่ายได้ตกลงยินยอมทำหนังสือรับสภาพความรับผิดตามหนังสือสัญญาซื้อขาย  เลขที่ " & S_GF_ID & "  ดังต่อไปนี้  คือ "


            ' The header is read again without joins for the three amounts, which are shown as
            ' "#,##0.00" before their wording.
            Sql = "Select * from TB_Guarantee_EX Where Shop_ID=@Shop_ID AND EX_ID=@EX_ID"
            cmd = Agreement_Command(Sql)
            cmd.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)
            cmd.Parameters.AddWithValue("EX_ID", Txt_Bil_EX_ID.Text)
            Dim dt3 As DataTable = Agreement_Table(cmd)

            Dim M As New MoneyExt

            Dim EX_PriceS As String = " ( " & M.NumberToThaiWord(CDbl(dt.Rows(0)("EX_PriceS").ToString)) & " )"
            Dim EX_PriceS_Net As String = " ( " & M.NumberToThaiWord(CDbl(dt.Rows(0)("EX_PriceS_Net").ToString)) & " )"
            Dim EX_ChageM As String = " ( " & M.NumberToThaiWord(CDbl(dt.Rows(0)("EX_ChageM").ToString)) & " )"

            r.T5.Value = "          ข้อ 1. ลูกหนี้และเจ้าหนี้ได้ พร้อมกันสอบทานหนี้ตามสัญญา ซื้อขาย ระหว่างลูกหนี้กับเจ้าหนี้ ตามหลักฐานแห่งหนี้ สัญญาซื้อขาย ที่ " & S_GF_ID & "  ลงวันที่ " & S_GF_Date & "  ระหว่าง  " & dt.Rows(0)("EM_Name").ToString & " เจ้าหนี้  กับ " & dt.Rows(0)("CS_Name").ToString & " ลูกหนี้ แล้ว ปรากฏว่าหนี้เงินเชื่อ เดิมเป็นเงิน " & CDbl(dt3.Rows(0)("EX_PriceS")).ToString("#,##0.00") & EX_PriceS
            r.T6.Value = "          บัดนี้ ทั้งสองฝ่ายรับรองว่า หนี้ตามสัญญาซื้อขาย และหลักฐานแห่งหนี้เดิมนั้นคงค้างชำระอยู่เป็นเงิน " & CDbl(dt3.Rows(0)("EX_PriceS_Net")).ToString("#,##0.00") & EX_PriceS_Net & "  และยังมีค่าปรับอันเนื่องมาจากการผิดสัญญาคงค้างชำระอยู่เป็นเงิน  " & CDbl(dt3.Rows(0)("EX_ChageM")).ToString("#,##0.00") & EX_ChageM & "   เป็นการถูกต้องแล้ว"

            ' TOP(1) with descending date returns the last installment's date, which the agreement
            ' states as the settlement deadline.
            Sql = "Select TOP(1) Format(EXS_CycleDate,'dd MMMM yyyy','TH')as Max_CycleDateTH from TB_Guarantee_EX_Sub Where Shop_ID=@Shop_ID AND EXS_ID=@EXS_ID ORDER BY EXS_CycleDate DESC"
            cmd = Agreement_Command(Sql)
            cmd.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)
            cmd.Parameters.AddWithValue("EXS_ID", Txt_Bil_EX_ID.Text)
            Dim dt4 As DataTable = Agreement_Table(cmd)

            r.T7.Value = "          ข้อ 2. ลูกหนี้ยินยอมและรับรองที่ชำระหนี้สินค้าเงินเชื่อทั้งต้นเงินหรือค่าปรับที่ค้างชำระอยู่ตามข้อ 1. ให้แก่เจ้าหนี้ให้เป็นการเสร็จสิ้นไปภายในวันที่ " & dt4.Rows(0)("Max_CycleDateTH").ToString & " ตามตารางการผ่อนชำระหนี้และรายละเอียดแนบท้าย"
            r.T8.Value = "          ข้อ 3. ลูกหนี้ยินยอมและรับรองที่จะจัดหาหลักประกันอันพอเพียงแก่หนี้จำนวนนี้ให้แก่เจ้าหนี้ ตามที่เจ้าหนี้ต้องการ แต่อย่างช้าไม่เกิน 90 วัน นับแต่วันที่ทำสัญญานี้   ทั้งสองฝ่ายจึงลงลายมือชื่อไว้เป็นหลักฐานต่อหน้าพยาน "

            r.T19.Value = " ( " & dt.Rows(0)("CS_Name").ToString & " )" 'ชื่อลูกหนี้
            r.T19_Phone.Value = "  " & dt.Rows(0)("CS_Phone").ToString & " "
            r.T20.Value = " ( " & dt.Rows(0)("EM_Name").ToString & " )" 'ผู้ขาย
            r.T21.Value = " ( " & dt.Rows(0)("EM_Name2").ToString & " )" 'พยาน1
            r.T22.Value = " ( " & dt.Rows(0)("EM_Name3").ToString & " )" 'พยาน2

            r.T23.Value = "เอกสารแนบท้ายหนังสือรับสภาพความรับผิดตามสัญญาเงินกู้เลขที่  " & dt.Rows(0)("EX_ID").ToString
            r.T24.Value = "ตารางการผ่อนชำระหนี้"
            r.T25.Value = "ของ  " & dt.Rows(0)("CS_Name").ToString & "  ตามสัญญาซื้อขายเลขที่ " & S_GF_ID & ""
            r.T26.Value = "ยอดคงค้าง  " & CDbl(dt3.Rows(0)("EX_PriceS_Net")).ToString("#,##0.00")
            r.T27.Value = "          ในกรณีที่ลูกหนี้ผิดนัด ไม่ชำระค่าสินค้าคงเหลือให้แก่เจ้าหนี้ภายในกำหนดตามตาราง  ในงวดใดงวดหนึ่งลูกหนี้ยินยอมให้เจ้าหนี้คิดค่าปรับ ในเวลาที่ผิดนัดนั้นในอัตราร้อยละ 1.5 ต่องวด ของราคาสินค้าคงเหลือนับแต่วันที่ผิดนัดจนกว่าจะชำระเงินในงวดนั้นเสร็จสิ้น  หากผิดนัดภายในระยะเวลา  3 งวดติดต่อกัน  ผู้ขายสามารถริบหรือยึดสินค้าตามสัญญาซื้อขายเลขที่  " & S_GF_ID & "  จากลูกหนี้ได้ทันที  และลูกหนี้ยินยอมให้ริบหรือยึดสินค้าอื่นที่ลูกหนี้มีกรรมสิทธ์ มาทดแทนราคาสินค้าตามสัญญาจนครบถ้วน"

            r.T29.Value = " ( " & dt.Rows(0)("CS_Name").ToString & " )" 'ชื่อลูกหนี้
            r.T29_Phone.Value = "  " & dt.Rows(0)("CS_Phone").ToString & " "
            r.T30.Value = " ( " & dt.Rows(0)("EM_Name").ToString & " )" 'ผู้ขาย
            r.T31.Value = " ( " & dt.Rows(0)("EM_Name2").ToString & " )" 'พยาน1
            r.T32.Value = " ( " & dt.Rows(0)("EM_Name3").ToString & " )" 'พยาน2

            ' The report's table query joins header and schedule rows in due-date order; it runs
            ' through the Telerik SqlDataSource on the report connection string chosen by the same
            ' setting, with shop and ID passed as parameters.
            Sql = "select * , Format(TGURS.EXS_CycleDate,'dd MMM yyyy','TH')as EXS_CycleDateTH from TB_Guarantee_EX TGUR inner join TB_Guarantee_EX_Sub TGURS ON TGUR.EX_ID=TGURS.EXS_ID Where TGUR.Shop_ID=@Shop_ID AND TGUR.EX_ID=@EX_ID ORDER BY TGURS.EXS_CycleDate ASC"

            Dim report = New Telerik.Reporting.SqlDataSource()
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                report.ConnectionString = Cn_Report
                report.SelectCommand = Sql
            Else
                report.ConnectionString = Cn_Report2
                report.SelectCommand = Sql
            End If
            report.Parameters.Add("@Shop_ID", System.Data.DbType.String, Frm_main.Lbl_ShopID.Text)
            report.Parameters.Add("@EX_ID", System.Data.DbType.String, Txt_Bil_EX_ID.Text)

            r.DataSource = report

            .ReportViewer_PrintPreview.ReportSource = r
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()

        End With

    End Sub

    'พิมพ์ให้ใส่ได้แค่ตัวเลข
    Private Sub ComboBox2_Cycle_Persen_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ComboBo2_Cycle.KeyPress
        '   เมื่อกดอักษร Enter ให้ย้ายไป ปุ่มแสดงงวดชำระ
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Btn_Reset_Cycle.Focus()
            Return
        End If
        ' Digits pass at once; backspace (8) falls through the Select Case unblocked, 13 never
        ' reaches it because Enter returned above, every other key is blocked, and the decimal
        ' point (46) is then allowed again. So "12.5" can be typed but "-" or "a" cannot.
        Dim Keyedascii = Asc(e.KeyChar)

        If Keyedascii >= 48 AndAlso Keyedascii <= 57 Then
            e.Handled = False
            Return
        End If
        Select Case Keyedascii
            'Backspace key
            Case 8
            Case 13
            Case Else
                e.Handled = True
        End Select
        If Keyedascii = 46 Then
            e.Handled = False
        End If
    End Sub

    Private Sub Txt_ChageM_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_ChageM.KeyPress
        '   เมื่อกดอักษร Enter ให้ย้ายไป ปุ่มแสดงงวดชำระ
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Btn_Reset_Cycle.Focus()
            Return
        End If
        ' Same filter as the cycle box, digits, backspace and the point only, so a negative fee
        ' cannot be typed.
        Dim Keyedascii = Asc(e.KeyChar)

        If Keyedascii >= 48 AndAlso Keyedascii <= 57 Then
            e.Handled = False
            Return
        End If
        Select Case Keyedascii
            'Backspace key
            Case 8
            Case 13
            Case Else
                e.Handled = True
        End Select
        If Keyedascii = 46 Then
            e.Handled = False
        End If

    End Sub


    ''' <summary>
    ''' Reloads ListView1 from the saved schedule of the shown ID in due-date order, keeping the
    ''' stored cycle numbers, amounts and statuses instead of recalculating them; dates come
    ''' formatted by the server with the 'TH' culture argument.
    ''' </summary>
    Friend Sub Reset_Listviw1()
        Sql = "select Format(EXS_CycleDate,'dd MMM yyyy','TH')as EXS_CycleDateTH, * from TB_Guarantee_EX_Sub Where Shop_ID=@Shop_ID AND EXS_ID=@EXS_ID Order By EXS_CycleDate ASC"
        cmd = Agreement_Command(Sql)
        cmd.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)
        cmd.Parameters.AddWithValue("EXS_ID", Txt_Bil_EX_ID.Text)
        Dim dt As DataTable = Agreement_Table(cmd)

        ListView1.Items.Clear()

        For i As Integer = 0 To dt.Rows.Count - 1
            Dim Sub_items(6) As String

            Sub_items(0) = ListView1.Items.Count + 1
            Sub_items(1) = dt.Rows(i)("EXS_Cycle").ToString
            Sub_items(2) = dt.Rows(i)("EXS_CycleDateTH").ToString

            Sub_items(3) = CDbl(dt.Rows(i)("EXS_PriceS")).ToString("#,##0.00")
            Sub_items(4) = CDbl(dt.Rows(i)("EXS_PriceCycle")).ToString("#,##0.00")
            Sub_items(5) = CDbl(dt.Rows(i)("EXS_PriceS_Net")).ToString("#,##0.00")
            Sub_items(6) = dt.Rows(i)("EXS_Status").ToString

            Dim lvt As New ListViewItem(Sub_items)
            ListView1.Items.Add(lvt)
        Next

        ' Colors every subitem of each pair, white then light yellow; an odd last row is left as
        ' is.
        For i As Integer = 0 To ListView1.Items.Count - 2 Step +2
            ListView1.Items(i).SubItems(0).BackColor = Color.White
            ListView1.Items(i).SubItems(1).BackColor = Color.White
            ListView1.Items(i).SubItems(2).BackColor = Color.White
            ListView1.Items(i).SubItems(3).BackColor = Color.White
            ListView1.Items(i).SubItems(4).BackColor = Color.White
            ListView1.Items(i).SubItems(5).BackColor = Color.White
            ListView1.Items(i).SubItems(6).BackColor = Color.White
            ListView1.Items(i + 1).SubItems(0).BackColor = Color.LightYellow
            ListView1.Items(i + 1).SubItems(1).BackColor = Color.LightYellow
            ListView1.Items(i + 1).SubItems(2).BackColor = Color.LightYellow
            ListView1.Items(i + 1).SubItems(3).BackColor = Color.LightYellow
            ListView1.Items(i + 1).SubItems(4).BackColor = Color.LightYellow
            ListView1.Items(i + 1).SubItems(5).BackColor = Color.LightYellow
            ListView1.Items(i + 1).SubItems(6).BackColor = Color.LightYellow
        Next

        ' Rows with status "ชำระแล้ว" (paid) show their cycle, date, installment and status text
        ' in green; UseItemStyleForSubItems must be False first, or WinForms draws subitems with
        ' the item's own colors.
        For i As Integer = 0 To ListView1.Items.Count - 1
            If ListView1.Items(i).SubItems(6).Text = "ชำระแล้ว" Then
                ListView1.Items(i).UseItemStyleForSubItems = False

                ListView1.Items(i).SubItems(1).ForeColor = Color.Green
                ListView1.Items(i).SubItems(2).ForeColor = Color.Green
                ListView1.Items(i).SubItems(4).ForeColor = Color.Green
                ListView1.Items(i).SubItems(6).ForeColor = Color.Green
            End If
        Next

    End Sub

    ''' <summary>
    ''' Shared factory for the parameterized commands: calls connect, builds the command on the
    ''' connection chosen by the setting, and also stores it in the shared cmd, so later code
    ''' reading cmd sees this command.
    ''' </summary>
    Private Function Agreement_Command(ByVal query As String) As SqlClient.SqlCommand
        connect()
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(query, cn)
        Else
            cmd = New SqlClient.SqlCommand(query, cn2)
        End If
        cmd.Parameters.Clear()
        Return cmd
    End Function

    ''' <summary>
    ''' Runs the command through a SqlDataAdapter into a new table; the adapter is disposed after
    ''' Fill, and an empty result gives a table with its columns but no rows.
    ''' </summary>
    Private Function Agreement_Table(ByVal command As SqlClient.SqlCommand) As DataTable
        Dim table As New DataTable
        Using da As New SqlClient.SqlDataAdapter(command)
            da.Fill(table)
        End Using
        Return table
    End Function

    ''' <summary>
    ''' The day-interval box and its label are shown only for daily cycles, the only type whose due
    ''' dates use that interval.
    ''' </summary>
    Private Sub ComboBo1_Type_Cycle_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBo1_Type_Cycle.SelectedIndexChanged
        If ComboBo1_Type_Cycle.Text = "รายวัน" Then
            Combo3_Amout_Day.Visible = True
            Lbl_Amout_Day.Visible = True
        Else
            Combo3_Amout_Day.Visible = False
            Lbl_Amout_Day.Visible = False
        End If
    End Sub
End Class
