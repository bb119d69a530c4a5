' Handles a click on a sale grid row's selection column by checking whether that sale may still be
' receipted, then filling the receipt creation form. It looks up the sale's record and stops with
' a warning if none is found or a receipt already references it. Otherwise it writes one line item
' and a bank book list into that form and closes this one. The helper calls take no query
' argument, so Sql is assigned just before each call.
Partial Public Class frm_receipt_selece_fom_Bil
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub DataGridView4_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView4.CellContentClick
        Try
            With DataGridView4
                ' A row index of -1 means the header was clicked, so only data rows in the
                ' selection column go on.
                If e.RowIndex >= 0 AndAlso .Columns(e.ColumnIndex).HeaderText = "เลือก" Then

                    Dim Bil_ID As String = CStr(.Rows(e.RowIndex).Cells(7).Value)

                    ' isnull turns a missing receipt match into '', which the check below relies
                    ' on.
                    Sql = String.Format("SELECT T1.Pu_ID, isnull(T2.S_Bil_ID,'')as S_Bil_ID, isnull(T3.Bil_Tax_SaleID,'')as Bil_Tax_SaleID FROM TB_Purchase_agreement T1 Left join TB_Home_Sale T2 ON T1.Pu_ID=T2.S_Pu_ID Left join tbl_receipt T3 ON T2.S_Bil_ID=T3.Bil_Tax_SaleID Where T2.S_Bil_ID='" & Replace(Bil_ID, "'", "''") & "'")

                    Dim mtb As DataTable = CType(cmd_excuteTeDataTable(), DataTable)
                    If mtb.Rows.Count > 0 Then
                        If mtb.Rows(0)("Bil_Tax_SaleID").ToString <> "" Then
                            msg_confirm("ใบขายนี้ได้นำไปออกใบเสร็จรับเงินแล้ว (" & mtb.Rows(0)("Bil_Tax_SaleID").ToString & ") !" & vbCrLf & vbCrLf &
                                        "ไม่สามารถนำไปออกซ้ำได้", "แจ้งเตือน")
                            Exit Sub
                        End If
                    Else
                        msg_confirm("ไม่พบใบจองนี้ในระะบบ !", "แจ้งเตือน")
                        Exit Sub
                    End If

                    Dim Home_title As String = CStr("ค่าปิดการขาย (" & .Rows(e.RowIndex).Cells(1).Value & " " & .Rows(e.RowIndex).Cells(2).Value & " " & .Rows(e.RowIndex).Cells(3).Value & ")")
                    Dim Price_Home As Double = CDbl(.Rows(e.RowIndex).Cells(9).Value)

                    With frm_receipt_create
                        .Txt_Bil_ID_Form_Service.Text = Bil_ID

                        With .DataGridView1
                            ' Clearing first makes Nrow 0, so the single line item is numbered 1.
                            .Rows.Clear()
                            Dim Nrow As Integer = .Rows.Count
                            .Rows.Add()
                            .Rows(Nrow).Height = 30
                            .Rows(Nrow).Cells(2).Value = Nrow + 1
                            .Rows(Nrow).Cells(3).Value = Home_title
                            .Rows(Nrow).Cells(4).Value = "1.00"
                            .Rows(Nrow).Cells(5).Value = "-"
                            ' A price of 1500000 shows as "1,500,000.00". With quantity 1 and
                            ' discount 0, the amount equals the price.
                            .Rows(Nrow).Cells(6).Value = Price_Home.ToString("#,##0.00")
                            .Rows(Nrow).Cells(7).Value = "0.00"
                            .Rows(Nrow).Cells(8).Value = Price_Home.ToString("#,##0.00")
                        End With

                        .Calcurator_Gridview()

                        ' Lists only books marked as in use with Activate4 set to '1'.
                        Sql = "select Distinct (Book_Name+' '+Book_Loca)as Book_Name from TB_Book_Bank Where Book_Status='เปิดใช้' AND Activate4='1' Order by Book_Name ASC"
                        cmd_excuteComboBoxAndListBox(.Combo_Book_Name)
                    End With

                    Me.Close()

                End If
            End With
        Catch ex As Exception
            ' Errors such as CDbl failing on an empty price cell are shown here, and this form
            ' stays open.
            msg_confirm(ex.Message, "แจ้งเตือน")
        End Try
    End Sub

End Class
