' Loads the contract form, generates contract IDs, opens the lookup dialogs and gates rebuilding
' of the installment schedule. On load, the markup, interest, installment-count and day-step combo
' boxes are filled with the distinct values already saved for the current shop, and the account
' box with the shop's contract control accounts. genarate_ID_Auto sets the shared RowsID field and
' the contract ID text, which btn_Save_Click later checks and may bump. Btn_Reset_Cycle_Click
' checks the required fields in a fixed order, refuses contracts with paid installments, and only
' then calls Calcurator_Cycle.
Imports DevExpress.XtraEditors

Partial Public Class Frm_Guarantee_Ful_Ad
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub Frm_Guarantee_Ful_Ad_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor
        Me.Icon = My.Resources.Home_icon

        ' Each query is assigned to the shared Sql field just before the helper that reads it, so
        ' every query line must stay paired with the call after it. The lists only offer values
        ' saved in earlier contracts of this shop, so a new shop starts with empty lists.
        Sql = "select Distinct GF_Persen from TB_Guarantee_Ful Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' ORDER BY GF_Persen ASC"
        cmd_excuteComboBoxAndListBox(ComboBox1_Persen)

        Sql = "select Distinct GF_DokPersen from TB_Guarantee_Ful Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' ORDER BY GF_DokPersen ASC"
        cmd_excuteComboBoxAndListBox(Combo_Dok_Persen)

        Sql = "select Distinct GF_Cycle from TB_Guarantee_Ful Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' ORDER BY GF_Cycle ASC"
        cmd_excuteComboBoxAndListBox(ComboBox2_Cycle)

        Sql = "select Distinct GF_Amount_Day from TB_Guarantee_Ful Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' ORDER BY GF_Amount_Day ASC"
        cmd_excuteComboBoxAndListBox(Combo3_Amout_Day)


        Sql = "select Distinct Book_Name from TB_Book_Bank Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND Book_Control='สัญญาซื้อขาย' ORDER BY Book_Name ASC"
        cmd_excuteComboBoxAndListBox(Combo_BookNameControl)


        ' Any non-empty setting value maximizes the form.
        If (My.Settings.Frm_Maximized <> "") Then
            Me.WindowState = FormWindowState.Maximized
        End If

        ' Column 0 is narrowed because it only holds the installment number.
        With Me.DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .Columns(0).Width = 50
        End With
    End Sub

    Private Sub Frm_Type_Ad_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Clear_TextBox calls genarate_ID_Auto, which fills the blanked ID box again unless
        ' generation fails inside its Try block.
        Me.Txt_Bil_ID.Text = ""
        Clear_TextBox()
        ' Refreshes the contract list as this form closes, so saved or edited contracts show up
        ' there.
        Frm_Guarantee_Ful_list.Search_Data()
    End Sub

    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs) Handles Btn_Reset.Click
        Me.Txt_Bil_ID.Text = ""
        Clear_TextBox()
    End Sub


    Private Sub Txt_Bil_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_Bil_ID.ButtonClick
        genarate_ID_Auto()
    End Sub
    ''' <summary>
    ''' The ID is the shop ID, a slash, the Bil2 value from the first tb_Setting row, the server
    ''' date as yyMMdd, a slash, and RowsID padded to six digits. For example, if the shop's highest
    ''' RowsID is 41, RowsID becomes 42 and the ID ends in /000042.
    ''' </summary>
    Friend Sub genarate_ID_Auto()
        Sql = "select * from tb_Setting"
        Dim dt2 As DataTable = cmd_excuteTeDataTable()
        Try

            Sql = "select count(RowsID) from TB_Guarantee_Ful Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "'"

            ' A shop with no contracts starts at RowsID 1. Otherwise the next number is the shop's
            ' highest RowsID plus 1, so numbering is per shop, not global.
            If cmd_excuteScalar() > 0 Then

                Sql = "select Max(RowsID)as MaxID,getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd from TB_Guarantee_Ful Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "'"
                Dim dt As DataTable = cmd_excuteTeDataTable()

                Dim YYMMdd As String = dt.Rows(0)!YYMMdd

                'Runs
                RowsID = dt.Rows(0)!Maxid + 1

                Me.Txt_Bil_ID.Text = Frm_main.Lbl_ShopID.Text & "/" & dt2.Rows(0)!Bil2.ToString & YYMMdd & "/" & RowsID.ToString.PadLeft(6, "0")
            Else
                RowsID = 1
                Sql = "select getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd"
                Dim dt As DataTable = cmd_excuteTeDataTable()

                Dim YYMMdd As String = dt.Rows(0)!YYMMdd

                'Runs
                Me.Txt_Bil_ID.Text = Frm_main.Lbl_ShopID.Text & "/" & dt2.Rows(0)!Bil2.ToString & YYMMdd & "/" & "000001"
            End If

        Catch e1 As Exception
            msg_error(" รันหมายเลขผิดพลาด !" & e1.Message, "ผิดพลาด")
        End Try
    End Sub

    Private Sub Txt_Bil_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Bil_ID.KeyPress, Txt_Cus_ID.KeyPress, Txt_Add_ID.KeyPress, Txt_Type_ID.KeyPress, Txt_EM_ID2.KeyPress, Txt_EM_ID.KeyPress, Txt_EM_ID3.KeyPress, ComboBo1_Type_Cycle.KeyPress
        ' Typed characters are discarded in these boxes, so their values come from the picker
        ' dialogs or from code. The cycle type can still be chosen from its list.
        e.Handled = True
    End Sub


    Private Sub Txt_Add_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_Add_ID.ButtonClick
        ' Each picker opens modally, so this handler waits until the user closes the selection.
        With Frm_Add_Select
            .Text = "เลือกสถานที่(สัญญา)"
            .ShowDialog()
        End With
    End Sub

    Private Sub Txt_Type_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_Type_ID.ButtonClick
        With Frm_Type_Select
            .Text = "เลือกประเภท(สัญญา)"
            .ShowDialog()
        End With
    End Sub

    Private Sub Txt_Cus_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_Cus_ID.ButtonClick
        With frm_Customer_Select
            .Text = "เลือกรายชื่อผู้ค้ำประกัน(สัญญา)"
            .ShowDialog()
        End With
    End Sub

    Private Sub Txt_EM_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_EM_ID.ButtonClick
        ' The same selection form serves the seller and both witnesses. These three handlers
        ' differ only in the caption they set before showing it.
        With Frm_Em_Sale_Select
            .Text = "เลือกชื่อผู้ขาย(สัญญา)"
            .ShowDialog()
        End With
    End Sub

    Private Sub Txt_EM_ID2_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_EM_ID2.ButtonClick
        With Frm_Em_Sale_Select
            .Text = "เลือกชื่อผู้พยาน(สัญญา)"
            .ShowDialog()
        End With
    End Sub

    Private Sub Txt_EM_ID3_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_EM_ID3.ButtonClick
        With Frm_Em_Sale_Select
            .Text = "เลือกชื่อผู้พยาน2(สัญญา)"
            .ShowDialog()
        End With
    End Sub
    Private Sub Txt_GurFull_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)

    End Sub

    Private Sub Btn_Reset_Cycle_Click(sender As Object, e As EventArgs) Handles Btn_Reset_Cycle.Click
        ' The checks run in order, and the first failing field gets focus and stops the rebuild.
        ' Because the price is numeric by then, the < 1 comparison converts the text to a number,
        ' so a price of 0.50 is rejected.
        If Me.Txt_Bil_ID.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล ID !", "แจ้งเตือน")
            Me.Txt_Bil_ID.Focus()
            Exit Sub

        ElseIf Me.Txt_Add_ID.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล สถานที่ทำส้ญญา !", "แจ้งเตือน")
            Me.Txt_Add_ID.Focus()
            Exit Sub

        ElseIf Me.Txt_Cus_ID.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล ผู้ค้ำประกัน !", "แจ้งเตือน")
            Me.Txt_Cus_ID.Focus()
            Exit Sub

        ElseIf Me.Txt_Type_ID.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล ประเภททรัพย์สิน !", "แจ้งเตือน")
            Me.Txt_Type_ID.Focus()
            Exit Sub

        ElseIf Me.Txt_EM_ID.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล ผู้ขาย !", "แจ้งเตือน")
            Me.Txt_EM_ID.Focus()
            Exit Sub
        ElseIf Me.Txt_EM_ID2.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล พยาน !", "แจ้งเตือน")
            Me.Txt_EM_ID2.Focus()
            Exit Sub

        ElseIf Me.Txt_EM_ID3.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล พยาน2 !", "แจ้งเตือน")
            Me.Txt_EM_ID3.Focus()
            Exit Sub

        ElseIf Me.Txt_Product_Name.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล ชื่อสินค้า !", "แจ้งเตือน")
            Me.Txt_Product_Name.Focus()
            Exit Sub

        ElseIf IsNumeric(Me.Txt_PriceC.Text) = False Then
            msg_confirm("กรุณา ใส่ข้อมูล เป็นตัวเลข !", "แจ้งเตือน")
            Me.Txt_PriceC.Focus()
            Exit Sub

        ElseIf Me.Txt_PriceC.Text < 1 Then
            msg_confirm("กรุณา ใส่ข้อมูล ราคาสินค้า !", "แจ้งเตือน")
            Me.Txt_PriceC.Focus()
            Exit Sub

        Else
            'Check ว่า มีการ รับชำระเงินแล้วหรือยัง
            Sql = "select count (*) from TB_Guarantee_Ful_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND GFS_ID='" & Me.Txt_Bil_ID.Text & "' AND GFS_Status='ชำระแล้ว'"
            ' Rebuilding is refused once any installment of this contract is marked as paid, the
            ' same rule the edit path of btn_Save_Click applies.
            If cmd_excuteScalar() > 0 Then
                msg_confirm("ไม่สามารถคำนวน งวดในการผ่อนชำระใหม่ได้ ! " & vbNewLine & vbNewLine & "เนื่องจากมีการ รับชำระค่างวดไปแล้ว", "แจ้งเตือน")
            Else

                ' Calcurator_Cycle converts the installment count with CInt and the day step when
                ' daily, so those boxes must hold numbers by this point.
                Calcurator_Cycle()
            End If


        End If
    End Sub

End Class
