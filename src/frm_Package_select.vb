' Lists the current shop's packages in a ListView and lets the user filter them, open the package
' form or show and hide the price columns. Reset_Listview and the search handler each build rows
' the same way: they query tb_Package for the shop ID shown on Frm_main, format the money columns
' and add a VAT figure and total based on the shop's Vat_Ount setting. Each query is placed in the
' shared Sql variable right before cmd_excuteTeDataTable is called, so that assignment must always
' come first.
Imports DevExpress.XtraEditors

Public Class frm_Package_select
    Private Sub frm_Package_select_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Reset_Listview()
    End Sub
    Friend Sub Reset_Listview()

        ' Doubling single quotes keeps a quote in the shop ID from ending the SQL string literal.
        Sql = "select * from tb_Package Where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "'"
        Dim dt As DataTable = cmd_excuteTeDataTable()

        ListView1.Items.Clear()

        Dim i As Integer
        For i = 0 To dt.Rows.Count - 1
            Dim item(10) As String
            ' The number is taken before the row is added, so the first row is 1.
            item(0) = ListView1.Items.Count + 1 'ลำดับ
            item(1) = dt.Rows(i).Item("PK_Date") 'วันที่
            item(2) = dt.Rows(i).Item("PK_ID") 'ID
            item(3) = dt.Rows(i).Item("PK_Name") 'ชื่อแพ็คเกจ
            item(4) = dt.Rows(i).Item("PK_Remark") 'หมายเหตุ
            item(5) = CDbl(dt.Rows(i).Item("PK_Qty")).ToString("#,##0.00")
            item(6) = CDbl(dt.Rows(i).Item("PK_Total_Sale")).ToString("#,##0.00")
            item(7) = CDbl(dt.Rows(i).Item("PK_Discount")).ToString("#,##0.00")
            ' The sale and discount are read back from their formatted strings, so both are
            ' rounded to two decimals before subtracting, e.g. 1,000.00 - 50.00 = 950.
            Dim Total_Before_Dis = CDbl(item(6)) - CDbl(item(7)) ' ราคารวมสินค้าหลังหักส่วนลด
            item(8) = Total_Before_Dis.ToString("#,##0.00") ' ราคารวมสินค้าหลังหักส่วนลด

            Sql = "select * from Tb_Program_Setting Where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "'"
            ' Settings are read again for each package row, and only row 0 is used. An empty
            ' result throws at Rows(0).
            Dim dt_setting As DataTable = cmd_excuteTeDataTable()


            ' คำนวณภาษี
            Dim Caption_Top_Vat_Ount As String = dt_setting.Rows(0).Item("Vat_Ount")
            ' Only this exact text selects the exclusive branch. Any other value falls to the
            ' inclusive branch, e.g. 950 gives VAT 66.50 and a total of 1,016.50 here.
            If Caption_Top_Vat_Ount = "Ex vat ภาษีแยก" Then
                Dim Total_Vat = Total_Before_Dis * 7 / 100 ' ภาษีมูลค่าเพิ่ม 7%
                item(9) = Total_Vat.ToString("#,##0.00")
                Dim Total_Include_VaT_Value = Total_Before_Dis + Total_Vat
                item(10) = Total_Include_VaT_Value.ToString("#,##0.00")
            Else ' Vat อยู่ในราคา inc Vate
                ' VAT shows the included 7/107 share of the net here, and the total stays at the
                ' net, e.g. 62.15 and 950.00.
                Dim Total_Vat = Total_Before_Dis * 7 / 107
                item(9) = Total_Vat.ToString("#,##0.00")
                Dim Total_Include_VaT_Value = CDbl(Total_Before_Dis)
                item(10) = Total_Include_VaT_Value.ToString("#,##0.00")
            End If

            Dim Itm As New ListViewItem(item)
            ListView1.Items.Add(Itm)
        Next

        For I = 0 To ListView1.Items.Count - 2 Step +2
            ListView1.Items(I).BackColor = Color.White
            ListView1.Items(I + 1).BackColor = Color.LightYellow
        Next
    End Sub
    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles CheckButton1.Click

        Call PlaySoundEffect_Click()
        With frm_Package

            ' A visible package form is closed first, then reopened as a modal dialog that blocks
            ' this form until it closes.
            If .Visible Then
                frm_Package.Close()
                frm_Package.ShowDialog()
            Else
                frm_Package.ShowDialog()
            End If
        End With

    End Sub

    Private Sub ToolStrip_Open_Lis1_Click(sender As Object, e As EventArgs) Handles ToolStrip_Open_Lis1.Click
        ' เปิด คอลัม รวมราคา ส่วนลด ราคาหลังส่วนลด
        For i = 0 To ListView1.Columns.Count - 1
            ' The same three widths are set on every pass, so the form needs at least nine
            ' columns. These are columns 6 to 8 of the row array.
            ListView1.Columns(6).Width = 100
            ListView1.Columns(7).Width = 100
            ListView1.Columns(8).Width = 120
        Next
    End Sub

    Private Sub ToolStrip_Close_Lis1_Click(sender As Object, e As EventArgs) Handles ToolStrip_Close_Lis1.Click
        For i = 0 To ListView1.Columns.Count - 1
            ' A width of 0 hides these columns without removing their data.
            ListView1.Columns(6).Width = 0
            ListView1.Columns(7).Width = 0
            ListView1.Columns(8).Width = 0
        Next
    End Sub

    Private Sub btn_Refrest_Click_1(sender As Object, e As EventArgs) Handles btn_Refrest.Click
        Call PlaySoundEffect_Click()

        Reset_Listview()
        ' Clearing the text raises TextChanged, which rebuilds the list again with an empty
        ' filter.
        txt_Search.Text = ""
    End Sub

    Private Sub txt_Search_TextChanged_1(sender As Object, e As EventArgs) Handles txt_Search.TextChanged
        ' {0} is the search text and {1} is the shop ID. Empty text gives '%%', which matches each
        ' row whose fields are not null.
        Sql = String.Format("select * from tb_Package where Shop_ID='{1}' AND (PK_ID like '%{0}%' or PK_Name like '%{0}%' or PK_Remark like '%{0}%')", txt_Search.Text.Replace("'", "''"), Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''"))
        Dim dt As DataTable = cmd_excuteTeDataTable()

        ListView1.Items.Clear()

        Dim i As Integer
        ' The rows are built exactly as in Reset_Listview, so both copies must change together.
        For i = 0 To dt.Rows.Count - 1
            Dim item(10) As String
            item(0) = ListView1.Items.Count + 1 'ลำดับ
            item(1) = dt.Rows(i).Item("PK_Date") 'วันที่
            item(2) = dt.Rows(i).Item("PK_ID") 'ID
            item(3) = dt.Rows(i).Item("PK_Name") 'ชื่อแพ็คเกจ
            item(4) = dt.Rows(i).Item("PK_Remark") 'หมายเหตุ
            item(5) = CDbl(dt.Rows(i).Item("PK_Qty")).ToString("#,##0.00")
            item(6) = CDbl(dt.Rows(i).Item("PK_Total_Sale")).ToString("#,##0.00")
            item(7) = CDbl(dt.Rows(i).Item("PK_Discount")).ToString("#,##0.00")
            Dim Total_Before_Dis = CDbl(item(6)) - CDbl(item(7)) ' ราคารวมสินค้าหลังหักส่วนลด
            item(8) = Total_Before_Dis.ToString("#,##0.00") ' ราคารวมสินค้าหลังหักส่วนลด

            Sql = "select * from Tb_Program_Setting Where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "'"
            Dim dt_setting As DataTable = cmd_excuteTeDataTable()

            ' คำนวณภาษี
            Dim Caption_Top_Vat_Ount As String = dt_setting.Rows(0).Item("Vat_Ount")
            If Caption_Top_Vat_Ount = "Ex vat ภาษีแยก" Then
                Dim Total_Vat = Total_Before_Dis * 7 / 100 ' ภาษีมูลค่าเพิ่ม 7%
                item(9) = Total_Vat.ToString("#,##0.00")
                Dim Total_Include_VaT_Value = Total_Before_Dis + Total_Vat
                item(10) = Total_Include_VaT_Value.ToString("#,##0.00")
            Else ' Vat อยู่ในราคา inc Vate
                Dim Total_Vat = Total_Before_Dis * 7 / 107
                item(9) = Total_Vat.ToString("#,##0.00")
                Dim Total_Include_VaT_Value = CDbl(Total_Before_Dis)
                item(10) = Total_Include_VaT_Value.ToString("#,##0.00")
            End If

            Dim Itm As New ListViewItem(item)
            ListView1.Items.Add(Itm)

        Next

        For i = 0 To ListView1.Items.Count - 2 Step +2
            ListView1.Items(i).BackColor = Color.White
            ListView1.Items(i + 1).BackColor = Color.LightYellow
        Next
    End Sub

    Private Sub frm_Package_select_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Whenever the form closes, the amount field is set back to 1.
        Txt_PK_Amount.Value = CDec("1")
    End Sub
End Class
