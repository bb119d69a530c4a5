''' <summary>
''' Browses one shop's document history by cycle and document kind. Prepare fills the kind list, the
''' cycle list and the first grid from M_Shop_Cycle.ReadCycleHistory. After that, a change of cycle
''' or kind, or a search click, reloads the grid from the same call. The print button opens a
''' preview chosen by the selected row's document kind. The loading flag keeps the change handlers
''' idle while Prepare fills the combo boxes.
''' </summary>
Public Class frm_Shop_Cycle_History

    Private shopCode As String
    Private actor As String
    Private loading As Boolean
    ''' <summary>
    ''' Index-matched to the ComboKind items added in Prepare, so both lists must keep the same
    ''' order.
    ''' </summary>
    Private ReadOnly kinds As String() = {"SALE", "RCV", "TRF_OUT", "TRF_IN", "CLAIM_OUT", "MONEY"}

    Friend Sub Prepare(shop As String, user As String)
        shopCode = shop
        actor = user
        ' Setting SelectedIndex and DataSource below raises SelectedIndexChanged, and
        ' LoadDocuments returns early while this is True.
        loading = True
        LblHeader.Text = "ประวัติรอบร้าน " & shop & " · แยกตามเจ้าของ ณ รอบเอกสาร"
        ComboKind.Items.AddRange(New Object() {"บิลขาย", "บิลรับเข้า", "โอนออก", "โอนเข้า", "ใบเคลม", "ใบส่งยอดเงิน"})
        ComboKind.SelectedIndex = 0
        ' The first read passes Nothing for the cycle and empty search text; table 0 fills the
        ' cycle list and table 1 fills the grid.
        Dim ds As DataSet = M_Shop_Cycle.ReadCycleHistory(shopCode, actor, Nothing, kinds(0), "")
        ComboCycle.DisplayMember = "Display_Text"
        ComboCycle.ValueMember = "Cycle_ID"
        ComboCycle.DataSource = ds.Tables(0)
        HistoryGrid.DataSource = ds.Tables(1)
        loading = False
    End Sub

    Private Sub LoadDocuments(sender As Object, e As EventArgs) Handles ComboCycle.SelectedIndexChanged, ComboKind.SelectedIndexChanged, BtnSearch.Click
        If loading OrElse ComboCycle.SelectedValue Is Nothing OrElse ComboKind.SelectedIndex < 0 Then Return
        Try
            Dim ds As DataSet = M_Shop_Cycle.ReadCycleHistory(shopCode, actor, Convert.ToInt64(ComboCycle.SelectedValue), kinds(ComboKind.SelectedIndex), TxtSearch.Text.Trim())
            HistoryGrid.DataSource = ds.Tables(1)
            ' PrintSelected has no branch for MONEY, so printing is disabled for that kind.
            BtnPrint.Enabled = kinds(ComboKind.SelectedIndex) <> "MONEY"
        Catch ex As Exception
            ' Clearing the grid stops rows from the previous selection staying on screen after a
            ' failed read.
            HistoryGrid.DataSource = Nothing
            MessageBox.Show(Me, ex.Message, "อ่านประวัติไม่สำเร็จ", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    Private Sub PrintSelected(sender As Object, e As EventArgs) Handles BtnPrint.Click
        If HistoryGrid.CurrentRow Is Nothing Then Return
        Try
            Dim row = CType(HistoryGrid.CurrentRow.DataBoundItem, DataRowView).Row
            Dim documentCode = Convert.ToString(row("Document_Code"))
            Dim kind = Convert.ToString(row("Document_Kind"))
            ' A kind with no branch below, such as MONEY, opens no preview.
            If kind = "TRF_OUT" OrElse kind = "TRF_IN" Then
                frm_Bil_Tranfer_List.PrintTransferPreview(documentCode, Me, False)
            ElseIf kind = "SALE" Then
                ' A DBNull amount is passed on as "0".
                M_bil.Print_Preview_IV_A4(documentCode, If(IsDBNull(row("Amount")), "0", Convert.ToString(row("Amount"))))
            ElseIf kind = "RCV" Then
                frm_Bil_Recive_List.PrintReceiptPreview(documentCode, Me, True)
            ElseIf kind = "CLAIM_OUT" Then
                M_bil.Fuc_Print_Preview_Claim_head(documentCode)
            End If
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "เปิดพิมพ์ไม่สำเร็จ", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    Private Sub CloseClicked(sender As Object, e As EventArgs) Handles BtnClose.Click
        Close()
    End Sub

End Class
