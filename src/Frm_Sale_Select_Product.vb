' A product picker for sales: it lists purchased stock from tb_Receive and lets the user search it
' and pick one item. Load, typing in the search box and the clear button all rebuild the list
' through Search_Data. A double-click reads the chosen row from the database again and copies its
' product and price fields into the text boxes of Frm_Sale_New.
Imports DevExpress.XtraEditors
Public Class Frm_Sale_Select_Product

    Private Sub Frm_Sale_Select_Product_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Search_Data()
    End Sub
    Private Sub txt_Search_TextChanged(sender As Object, e As EventArgs) Handles txt_Search.TextChanged
        Search_Data()
    End Sub
    Private Sub CheckButton2_Click(sender As Object, e As EventArgs) Handles CheckButton2.Click
        txt_Search.Text = ""
        Search_Data()
    End Sub
    Friend Sub Search_Data()
        ' Doubling each single quote keeps the typed text inside the quoted LIKE literals below,
        ' so a search for O'Neil matches the stored text O'Neil.
        Dim search As String = txt_Search.Text.Replace("'", "''")
        ' AND binds tighter than OR, so the fixed status test is repeated in each OR branch; a row
        ' must have that status and contain the search text in its IMEI, name or brand. An empty
        ' search matches every row with that status.
        M_cd.Sql = "Select format(Date_Bil,'dd MMMM yyyy','TH')as Date_BilTH, Bil_R_ID,Prd_Bran,Prd_ID,Prd_IMEI,Prd_Name,Prd_Remark,Prd_Stock,Prd_Type,Prd_Price_sale,Bil_Status,Bil_J_ID from tb_Receive where Bil_Status='รับซื้อ' AND Prd_IMEI like '%" & search & "%' OR Bil_Status='รับซื้อ' AND Prd_Name like '%" & search & "%' OR Bil_Status='รับซื้อ' AND Prd_Bran like '%" & search & "%' Order By Prd_Type,Prd_Bran,Prd_Name ASC"
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
        Me.ListView1.Items.Clear()

        For i As Integer = 0 To dt.Rows.Count - 1
            Dim LiVitem(10) As String

            ' The list was just cleared, so this running number equals i + 1 and numbers the rows
            ' from 1.
            LiVitem(0) = CStr(ListView1.Items.Count + 1)
            LiVitem(1) = dt.Rows(i)("Date_BilTH").ToString
            LiVitem(2) = dt.Rows(i)("Bil_R_ID").ToString
            LiVitem(3) = dt.Rows(i)("Prd_Type").ToString
            LiVitem(4) = dt.Rows(i)("Prd_Bran").ToString
            LiVitem(5) = dt.Rows(i)("Prd_IMEI").ToString
            LiVitem(6) = dt.Rows(i)("Prd_Name").ToString
            LiVitem(7) = dt.Rows(i)("Prd_Stock").ToString
            ' The sale price is shown with thousands separators and two decimals, so 12500 becomes
            ' 12,500.00.
            LiVitem(8) = CDbl(dt.Rows(i)("Prd_Price_sale")).ToString("#,##0.00")
            LiVitem(9) = dt.Rows(i)("Bil_Status").ToString
            LiVitem(10) = dt.Rows(i)("Bil_J_ID").ToString
            Dim lvm As New ListViewItem(LiVitem)
            ListView1.Items.Add(lvm)
        Next

        ' This colours rows in pairs. With an odd count, for example 5 rows, i takes the values 0
        ' and 2, and the last row keeps its default colour.
        For i = 0 To Me.ListView1.Items.Count - 2 Step 2
            Me.ListView1.Items.Item(i).BackColor = Color.White
            Me.ListView1.Items.Item(i + 1).BackColor = Color.LightYellow
        Next
    End Sub
    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        Dim call_Frm = Frm_Sale_New
        If ListView1.SelectedItems.Count > 0 Then
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

            ' The row is taken from the focused item, and columns 2 and 5 hold the bill id and the
            ' IMEI set in Search_Data.
            Dim index As Integer = ListView1.FocusedItem.Index
            Dim bil_R_ID As String = ListView1.Items(index).SubItems.Item(2).Text 'ไม่ใช่บิลอ้างอิง
            Dim Prd_IMEI As String = ListView1.Items(index).SubItems.Item(5).Text
            ' Both the IMEI and the bill id are matched to pick out one received row, and the
            ' customer join adds that row's customer columns.
            M_cd.Sql = "Select * from tb_Receive R left join tb_Customer C ON R.Cus_ID=C.Cus_ID Where R.Prd_IMEI='" & Prd_IMEI.Replace("'", "''") & "' AND R.Bil_R_ID='" & bil_R_ID.Replace("'", "''") & "'"
            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
            With call_Frm
                .Txt_R_id.Text = dt.Rows(0)("Bil_R_ID").ToString
                .Txt_Prd_Type.Text = dt.Rows(0)("Prd_Type").ToString
                .Txt_Prd_Bran.Text = dt.Rows(0)("Prd_Bran").ToString
                .Txt_Prd_Name_Model.Text = dt.Rows(0)("Prd_Name").ToString
                .Txt_Prd_IMEI_Serieal.Text = dt.Rows(0)("Prd_IMEI").ToString
                .Txt_Prd_Stock.Text = dt.Rows(0)("Prd_Stock").ToString
                .Txt_Prd_id.Text = dt.Rows(0)("Prd_ID").ToString
                .Txt_Price_Cost.Text = CDbl(dt.Rows(0)("Prd_Price_rcv")).ToString("#,##0.00")
                .Txt_Price_Sale.Text = CDbl(dt.Rows(0)("Prd_Price_sale")).ToString("#,##0.00")
                .Txt_Prd_id.Focus()
            End With
        Else
            M_cd.msg_confirm("เลือกรายการ ผิดพลาด!", "แจ้งเตือน")
            Exit Sub
        End If
        ' This picker closes only after the sale form's fields are filled; the empty-selection
        ' branch exits early and keeps it open.
        Me.Close()
        call_Frm = Nothing
    End Sub

End Class
