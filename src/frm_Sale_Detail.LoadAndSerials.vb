' Fills the sale detail form on load with shop fields, the sale's serial-number list, credit card
' names and the shop's VAT setting, then sets the remark-print checkbox from user settings. Each
' query goes into the shared Sql field just before the helper call that runs it, so that order
' must be kept. Both print documents get a fresh print state at the start of every print job.
Imports DevExpress.XtraEditors

Partial Public Class frm_Sale_Detail
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub ReceiptA4_BeginPrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        ' Replaced here so no state carries over from an earlier print run of the A4 receipt.
        _receiptA4State = New SaleReceiptPrintState()
    End Sub

    Private Sub Receipt80_BeginPrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles PrintDocument2.BeginPrint
        _receipt80State = New SaleReceiptPrintState()
    End Sub

    Private Sub frm_Sale_Detail_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call Get_data_Shop_totexbox()
        Call Reset_Listview5_SN()

        'ตัวแทนบัตรเครดิต
        Sql = "select Card_Name from tb_Credit_Card_Name Group By Card_Name ORDER BY Card_Name ASC "
        Call cmd_excuteComboBoxAndListBox(Combo_Credit_Card)
        Combo_Credit_Card.Text = ""

        Sql = "select * from Tb_Program_Setting Where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "'"
        Dim dt As DataTable = cmd_excuteTeDataTable()

        ' Only the first matching row is read, and an empty result makes Rows(0) throw.
        Vat_Type.Text = dt.Rows(0).Item("Vat_Ount")

        Call Call_Vat()

        If My.Settings.Print_Remark_to_Receipe = "ON" Then
            Chk_Print_Remark_to_Receipe.Checked = True
        Else
            Chk_Print_Remark_to_Receipe.Checked = False
        End If

    End Sub

    Friend Sub Reset_Listview5_SN()
        Sql = String.Format("select * from tb_Sale_Prd_serieal where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "' AND SA_ID='" & txt_SA_ID.Text.Replace("'", "''") & "'")
        Dim dt As DataTable = cmd_excuteTeDataTable()

        Dim item As String()
        Dim lsv As ListViewItem
        ListView5_SN.Items.Clear()

        For i = 0 To dt.Rows.Count - 1 Step 1
            item = {Nothing, Nothing, Nothing, Nothing, Nothing}
            ' Numbering from the current count gives 1, 2, 3 in load order.
            item(0) = ListView5_SN.Items.Count + 1
            item(1) = dt.Rows(i).Item("Prd_ID")
            item(2) = dt.Rows(i).Item("prd_Name")
            item(3) = dt.Rows(i).Item("prd_SN")
            lsv = New ListViewItem(item)
            ListView5_SN.Items.Add(lsv)
        Next

        ' Rows are shaded in pairs, so with 5 rows i runs 0 and 2 and row 4 keeps its default
        ' color.
        For i = 0 To ListView5_SN.Items.Count - 2 Step 2
            ListView5_SN.Items(i).BackColor = Color.White
            ListView5_SN.Items(i + 1).BackColor = Color.LightYellow

        Next
    End Sub

End Class
