' Partial form for entering a loan contract. On load it fills its combo boxes with the distinct
' values already stored for the current shop, and it builds the contract ID from a settings
' prefix, the server date and the next row number. It opens modal picker forms for the location,
' customer and staff fields. Typing into those fields is blocked, so they are filled only by the
' pickers and the ID generator. It recalculates the installment schedule only after every required
' field is filled and only while no installment of this contract has been paid.
Partial Public Class Frm_Gu_Ad
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub Frm_Gu_Ad_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The wait cursor is set before the five blocking lookups that follow.
        Cursor.Current = Cursors.WaitCursor
        Me.Icon = My.Resources.Home_icon

        ' The combo choices come from values already saved in TB_Gumoney for this shop, so a shop
        ' with no contracts gets empty lists. The shop ID has its quotes doubled so it stays
        ' inside the SQL string literal.
        M_cd.Sql = "select Distinct GF_DokPersen from TB_Gumoney Where Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' ORDER BY GF_DokPersen ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Combo_Dok_Persen)
        M_cd.Sql = "select Distinct GF_Cycle from TB_Gumoney Where Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' ORDER BY GF_Cycle ASC"
        M_cd.cmd_excuteComboBoxAndListBox(ComboBox2_Cycle)
        M_cd.Sql = "select Distinct GF_Amount_Day from TB_Gumoney Where Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' ORDER BY GF_Amount_Day ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Combo3_Amout_Day)

        M_cd.Sql = "select Distinct GF_Channel from TB_Gumoney Where Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' ORDER BY GF_Channel ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Combo_Channel)

        ' The book names are limited to the bank books whose Book_Control matches the
        ' loan-contract value.
        M_cd.Sql = "select Distinct Book_Name from TB_Book_Bank Where Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND Book_Control='สัญญาเงินกู้' ORDER BY Book_Name ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Combo_BookNameControl)

        ' Any non-empty value in the Frm_Maximized setting opens the form maximized; otherwise the
        ' designer's window state is kept.
        If My.Settings.Frm_Maximized = "" Then Else Me.WindowState = FormWindowState.Maximized
    End Sub

    ''' <summary>
    ''' Closing clears the entry fields and refreshes the list form, so the list shows any contract
    ''' saved in this session.
    ''' </summary>
    Private Sub Frm_Type_Ad_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Txt_Bil_ID.Text = ""
        Clear_TextBox()
        Frm_Guarantee_Ful_list.Search_Data()
    End Sub

    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs) Handles Btn_Reset.Click
        Txt_Bil_ID.Text = ""
        Clear_TextBox()
    End Sub

    Private Sub Txt_Bil_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_Bil_ID.ButtonClick
        genarate_ID_Auto()
    End Sub

    ''' <summary>
    ''' The ID has the form Shop/ + Bil5 prefix + yyMMdd + / + a 6-digit row number. If the shop's
    ''' highest RowsID is 41, RowsID becomes 42 and the ID ends in "/000042". The number is shared
    ''' across the whole shop and does not restart each day.
    ''' </summary>
    Friend Sub genarate_ID_Auto()
        ' The settings query runs outside the Try block, so a failure here is not caught by the
        ' handler below. Only the first row's Bil5 is used.
        M_cd.Sql = "select * from tb_Setting"
        Dim dt1 As DataTable = M_cd.cmd_excuteTeDataTable
        Try
            M_cd.Sql = "select count(RowsID) from TB_Gumoney Where Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "'"
            If M_cd.cmd_excuteScalar > 0 Then
                ' The date part comes from the database server's clock, formatted with the TH
                ' culture, not from the client machine.
                M_cd.Sql = "select Max(RowsID)as MaxID,getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd from TB_Gumoney Where Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "'"
                Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
                Dim YYMMDD As String = dt.Rows(0).Item("YYMMdd")

                RowsID = dt.Rows(0).Item("Maxid") + 1
                Txt_Bil_ID.Text = Frm_main.Lbl_ShopID.Text & "/" & dt1.Rows(0).Item("Bil5").ToString & YYMMDD & "/" & RowsID.ToString.PadLeft(6, "0"c)

            Else
                ' If the shop has no contracts yet, numbering starts at 1 with the fixed suffix
                ' 000001.
                RowsID = 1
                M_cd.Sql = "select getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd"
                Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
                Dim YYMMDD As String = dt.Rows(0).Item("YYMMdd")
                Txt_Bil_ID.Text = Frm_main.Lbl_ShopID.Text & "/" & dt1.Rows(0).Item("Bil5").ToString & YYMMDD & "/" & "000001"
            End If
        Catch ex As Exception
            M_cd.msg_error(" รันหมายเลขผิดพลาด !" & ex.Message, "ผิดพลาด")
        End Try

    End Sub

    ''' <summary>
    ''' Swallowing every key makes these fields read-only to the keyboard, while code and the picker
    ''' buttons can still set their values.
    ''' </summary>
    Private Sub Txt_Bil_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_EM_ID.KeyPress, Txt_EM_ID2.KeyPress, Txt_EM_ID3.KeyPress, ComboBo1_Type_Cycle.KeyPress, Txt_Cus_ID.KeyPress, Txt_Add_ID.KeyPress, Txt_Bil_ID.KeyPress, Combo_Type_Pay.KeyPress, Combo_BookNameControl.KeyPress
        e.Handled = True
    End Sub
    ''' <summary>
    ''' Each picker sets its caption before opening modally, so the shared selection form shows
    ''' which field it is filling.
    ''' </summary>
    Private Sub Txt_Add_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_Add_ID.ButtonClick
        With Frm_Add_Select
            .Text = "เลือกสถานที่(สัญญาเงินกู้)"
            .ShowDialog()
        End With
    End Sub
    Private Sub Txt_Cus_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_Cus_ID.ButtonClick
        With frm_Customer_Select
            .Text = "เลือกสถานที่(สัญญาเงินกู้)"
            .ShowDialog()
        End With
    End Sub

    Private Sub Txt_EM_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_EM_ID.ButtonClick
        With Frm_Em_Sale_Select
            .Text = "เลือกสถานที่(สัญญาเงินกู้-ผู้ให้กู้)"
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' The same staff picker serves three fields; only the caption differs between the lender and
    ''' the two witnesses.
    ''' </summary>
    Private Sub Txt_EM_ID2_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_EM_ID2.ButtonClick
        With Frm_Em_Sale_Select
            .Text = "เลือกสถานที่(สัญญาเงินกู้-พยาน1)"
            .ShowDialog()
        End With
    End Sub

    Private Sub Txt_EM_ID3_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_EM_ID3.ButtonClick
        With Frm_Em_Sale_Select
            .Text = "เลือกสถานที่(สัญญาเงินกู้-พยาน2)"
            .ShowDialog()
        End With
    End Sub

    Private Sub Txt_GurFull_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)

    End Sub

    ''' <summary>
    ''' Checks run in a fixed order, and only the first missing field is reported and focused.
    ''' Txt_Bath_Day must also parse as a number.
    ''' </summary>
    Private Sub Btn_Reset_Cycle_Click(sender As Object, e As EventArgs) Handles Btn_Reset_Cycle.Click

        If Txt_Bil_ID.Text = "" Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล ID !", "แจ้งเตือน")
            Txt_Bil_ID.Focus()
            Exit Sub
        ElseIf Txt_Add_ID.Text = "" Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล สถานที่ทำส้ญญา !", "แจ้งเตือน")
            Txt_Add_ID.Focus()
            Exit Sub
        ElseIf Txt_Cus_ID.Text = "" Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล ผู้ค้ำประกัน !", "แจ้งเตือน")
            Txt_Cus_ID.Focus()
            Exit Sub
        ElseIf Txt_EM_ID.Text = "" Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล ผู้ขาย !", "แจ้งเตือน")
            Txt_EM_ID.Focus()
            Exit Sub
        ElseIf Txt_EM_ID2.Text = "" Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล พยาน !", "แจ้งเตือน")
            Txt_EM_ID2.Focus()
            Exit Sub
        ElseIf Txt_EM_ID3.Text = "" Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล พยาน2 !", "แจ้งเตือน")
            Txt_EM_ID3.Focus()
            Exit Sub
        ElseIf Not IsNumeric(Txt_Bath_Day.Text) Then
            Txt_Bath_Day.Focus()
            M_cd.msg_confirm("กรุณาระบุข้อมูลให้ถูกต้อง !", "แจ้งเตือน")
            Exit Sub
        End If


        ' Any sub-row of this contract whose status is paid blocks recalculation, so the schedule
        ' cannot change after money has been received against it.
        M_cd.Sql = "select count (*) from TB_Gumoney_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND GFS_ID='" & Txt_Bil_ID.Text.Replace("'", "''") & "' AND GFS_Status='ชำระแล้ว'"
        If M_cd.cmd_excuteScalar > 0 Then
            M_cd.msg_confirm("ไม่สามารถคำนวน งวดในการผ่อนชำระใหม่ได้ ! " & vbNewLine & vbNewLine & "เนื่องจากมีการ รับชำระค่างวดไปแล้ว", "แจ้งเตือน")
            Exit Sub
        End If

        ' Calcurator_Cycle runs only after every check above has passed.
        Calcurator_Cycle()
    End Sub

End Class
