' Loads one sale deposit with its customer, car and shop details plus its item lines from SQL
' Server, then renders it as a paginated receipt for preview or direct printing. Preview and Print
' each call LoadData first, which fills the two DataTables that the PrintPage handler later reads.
' BeginPrint resets the shared item cursor, and PrintPage advances it row by row, so each print
' run starts from the first item. The header block is redrawn on every page, while the totals and
' signature footer are drawn only once all items have been placed.
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.IO
Imports System.Data.SqlClient
Imports System.Windows.Forms

Public Class PrinterSaleDepositReceipt

    ''' <summary>
    ''' WithEvents lets the BeginPrint and PrintPage handlers below attach through Handles clauses;
    ''' one document is reused for every preview and print.
    ''' </summary>
    Private WithEvents _document As New Printing.PrintDocument
    ''' <summary>
    ''' Holds exactly one row after a successful LoadData, because LoadData throws when the query
    ''' returns none.
    ''' </summary>
    Private _header As DataTable
    Private _items As DataTable
    ''' <summary>
    ''' Index of the next item row to draw. It persists across PrintPage calls so that a
    ''' continuation page resumes where the previous page stopped.
    ''' </summary>
    Private _itemIndex As Integer

    ''' <summary>
    ''' The preview dialog runs its own print pass, so BeginPrint fires and the item cursor restarts
    ''' at zero.
    ''' </summary>
    Public Sub Preview(ByVal depositID As Integer)
        LoadData(depositID)
        Using dlg As New PrintPreviewDialog
            dlg.Document = _document
            dlg.ClientSize = New Size(900, 900)
            ' A zoom of 1 shows the page at 100 percent inside the 900 by 900 client area.
            dlg.PrintPreviewControl.Zoom = 1
            dlg.ShowDialog()
        End Using
    End Sub

    Public Sub Print(ByVal depositID As Integer)
        LoadData(depositID)
        _document.Print()
    End Sub

    ''' <summary>
    ''' Calls M_cn.connect() and then chooses M_cn.Cn when the switch setting is an empty string, or
    ''' M_cn.Cn2 otherwise.
    ''' </summary>
    Private Function ActiveConnection() As SqlConnection
        M_cn.connect()
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            Return M_cn.Cn
        End If
        Return M_cn.Cn2
    End Function

    ''' <summary>
    ''' Replaces both tables on each call, so data from an earlier deposit never mixes into the next
    ''' print.
    ''' </summary>
    Private Sub LoadData(ByVal depositID As Integer)
        _header = New DataTable
        _items = New DataTable

        ' The INNER JOIN to tb_Sale means a deposit without a matching sale returns no row. ISNULL
        ' falls back to the name stored on the sale when no customer row matches.
        Dim sql As String = "SELECT d.Deposit_ID, d.SA_ID, d.Deposit_Date, d.Deposit_Amount, d.Payment_Method, d.Payment_Ref, d.Deposit_Remark, d.Deposit_Status, d.Created_By, " &
                            "ISNULL(cs.Cus_Name_Last, sl.Cus_Name) AS Customer_Name, cs.Cus_Address, cs.Cus_Address2, cs.Cus_Phone, cs.Cus_Tax_ID, " &
                            "sl.Car_Vin, cr.Car_Bran, cr.Car_Model, cr.Car_Color, cr.Car_EngNo, cr.Car_RegNo, " &
                            "sh.Shop_Name, sh.Shop_Address, sh.Shop_Address2, sh.Shop_Phone, sh.Shop_Email, sh.Shop_Tax_ID " &
                            "FROM dbo.tb_Sale_Deposit d " &
                            "INNER JOIN dbo.tb_Sale sl ON d.SA_ID=sl.SA_ID " &
                            "LEFT JOIN dbo.tb_Customer cs ON sl.Cus_ID=cs.Cus_ID " &
                            "LEFT JOIN dbo.tb_Car cr ON sl.Car_Vin=cr.Car_Vin " &
                            "LEFT JOIN dbo.tb_Shop sh ON sl.Shop_ID=sh.Shop_ID " &
                            "WHERE d.Deposit_ID=@Deposit_ID"

        Using cmd As New SqlCommand(sql, ActiveConnection)
            cmd.Parameters.Add("@Deposit_ID", SqlDbType.Int).Value = depositID
            Using da As New SqlDataAdapter(cmd)
                da.Fill(_header)
            End Using
        End Using

        ' Fails before any printing starts, so PrintPage can safely read Rows(0).
        If _header.Rows.Count = 0 Then
            Throw New InvalidOperationException("ไม่พบข้อมูลมัดจำที่ต้องการพิมพ์")
        End If

        ' Ordering by Deposit_Item_ID keeps the numbering in the # column stable between preview
        ' and print. A deposit with no items still prints, with an empty table.
        Dim itemSql As String = "SELECT Product_ID, Product_Name, Quantity, Unit_Price, Item_Total, Item_Remark " &
                                "FROM dbo.tb_Sale_Deposit_item " &
                                "WHERE Deposit_ID=@Deposit_ID " &
                                "ORDER BY Deposit_Item_ID"

        Using cmd As New SqlCommand(itemSql, ActiveConnection)
            cmd.Parameters.Add("@Deposit_ID", SqlDbType.Int).Value = depositID
            Using da As New SqlDataAdapter(cmd)
                da.Fill(_items)
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Without this reset, printing after a preview would start past the last item and print no
    ''' rows.
    ''' </summary>
    Private Sub _document_BeginPrint(sender As Object, e As Printing.PrintEventArgs) Handles _document.BeginPrint
        _itemIndex = 0
    End Sub

    Private Sub _document_PrintPage(sender As Object, e As PrintPageEventArgs) Handles _document.PrintPage
        ' The fonts are created on every page and disposed on both exit paths below, whether more
        ' pages follow or not.
        Dim document As DataRow = _header.Rows(0)
        Dim fontNormal As New Font("Tahoma", 10)
        Dim fontSmall As New Font("Tahoma", 9)
        Dim fontBold As New Font("Tahoma", 10, FontStyle.Bold)
        Dim fontTitle As New Font("Tahoma", 14, FontStyle.Bold)

        Dim leftX As Integer = 50
        Dim rightX As Integer = 780
        Dim topY As Integer = 25

        If Not String.IsNullOrWhiteSpace(My.Settings.Shop_image) Then
            Try
                Dim bin As Byte() = Convert.FromBase64String(My.Settings.Shop_image)
                Using ms As New MemoryStream(bin)
                    Using img As Image = Image.FromStream(ms)
                        e.Graphics.DrawImage(img, leftX, topY, 80, 80)
                    End Using
                End Using
            Catch
            End Try
        End If

        ' The text moves right to 145 whenever the image setting is non-blank, even if decoding
        ' the logo failed above.
        Dim textX As Integer = If(String.IsNullOrWhiteSpace(My.Settings.Shop_image), leftX, 145)
        e.Graphics.DrawString(ValueOf(document, "Shop_Name"), fontBold, Brushes.Black, textX, topY)
        e.Graphics.DrawString(ValueOf(document, "Shop_Address"), fontNormal, Brushes.Black, textX, topY + 22)
        e.Graphics.DrawString(ValueOf(document, "Shop_Address2"), fontNormal, Brushes.Black, textX, topY + 42)
        e.Graphics.DrawString("โทร: " & ValueOf(document, "Shop_Phone"), fontNormal, Brushes.Black, textX, topY + 62)

        DrawRight(e.Graphics, "ใบเสร็จรับเงินค่ามัดจำ", fontTitle, rightX, topY)
        DrawRight(e.Graphics, "DEPOSIT RECEIPT", fontBold, rightX, topY + 30)
        ' The ID is zero-padded to six digits, so Deposit_ID 42 prints as DP000042.
        DrawRight(e.Graphics, "เลขที่: " & "DP" & Convert.ToInt32(document("Deposit_ID")).ToString("000000"), fontNormal, rightX, topY + 55)

        ' Running vertical cursor. Tracing the increments gives the table header at 235 and the
        ' first item row at 263.
        Dim y As Integer = 125
        e.Graphics.DrawLine(Pens.Black, leftX, y, rightX, y)
        y += 12
        e.Graphics.DrawString("เลขที่งานขาย: " & ValueOf(document, "SA_ID"), fontBold, Brushes.Black, leftX, y)
        e.Graphics.DrawString("วันที่รับมัดจำ: " & Convert.ToDateTime(document("Deposit_Date")).ToString("dd/MM/yyyy"), fontNormal, Brushes.Black, 520, y)
        y += 24
        e.Graphics.DrawString("ลูกค้า: " & ValueOf(document, "Customer_Name"), fontNormal, Brushes.Black, leftX, y)
        e.Graphics.DrawString("โทร: " & ValueOf(document, "Cus_Phone"), fontNormal, Brushes.Black, 520, y)
        y += 22
        e.Graphics.DrawString("ที่อยู่: " & ValueOf(document, "Cus_Address") & " " & ValueOf(document, "Cus_Address2"), fontSmall, Brushes.Black, leftX, y)
        y += 22
        e.Graphics.DrawString("รถ: " & ValueOf(document, "Car_Bran") & " " & ValueOf(document, "Car_Model") & "  ทะเบียน: " & ValueOf(document, "Car_RegNo"), fontNormal, Brushes.Black, leftX, y)
        y += 30

        DrawTableHeader(e.Graphics, fontBold, leftX, rightX, y)
        y += 28

        ' Each pass draws one item and advances _itemIndex. Rows without a remark are 28 high and
        ' rows with a remark are 45 high.
        While _itemIndex < _items.Rows.Count
            Dim item As DataRow = _items.Rows(_itemIndex)
            Dim productName As String = ValueOf(item, "Product_Name")
            Dim remark As String = ValueOf(item, "Item_Remark")
            Dim itemRowHeight As Integer = If(remark = "", 28, 45)

            ' 900 is the bottom limit for item rows. Starting from 263, a page holds 22 plain
            ' rows: after them y is 879, and 879 + 28 = 907 exceeds 900. Returning with
            ' HasMorePages set makes PrintPage run again, and the next page redraws the header and
            ' continues from the same index.
            If y + itemRowHeight > 900 Then
                e.HasMorePages = True
                fontNormal.Dispose()
                fontSmall.Dispose()
                fontBold.Dispose()
                fontTitle.Dispose()
                Return
            End If

            ' This centres a single line vertically in the row. With a font height of 16, a
            ' 28-high row puts the text 6 below y.
            Dim productTextY As Single = y + (itemRowHeight - fontNormal.Height) / 2
            Dim productY As Single = productTextY
            ' When a remark is present, the name and the remark line together, plus a 2 pixel gap,
            ' are centred instead. The numeric columns stay on the single-line position.
            If remark <> "" Then
                Dim textBlockHeight As Single = fontNormal.Height + fontSmall.Height + 2
                productY = y + (itemRowHeight - textBlockHeight) / 2
            End If

            e.Graphics.DrawString((_itemIndex + 1).ToString(), fontNormal, Brushes.Black, leftX + 8, productTextY)
            ' The product name is clipped to a 335 wide box of one line height, so a long name
            ' cannot run into the quantity column.
            e.Graphics.DrawString(productName, fontNormal, Brushes.Black, New RectangleF(leftX + 42, productY, 335, fontNormal.Height + 2))
            DrawRight(e.Graphics, Convert.ToDecimal(item("Quantity")).ToString("#,##0.00"), fontNormal, 525, productTextY)
            DrawRight(e.Graphics, Convert.ToDecimal(item("Unit_Price")).ToString("#,##0.00"), fontNormal, 640, productTextY)
            DrawRight(e.Graphics, Convert.ToDecimal(item("Item_Total")).ToString("#,##0.00"), fontNormal, rightX - 5, productTextY)

            If remark <> "" Then
                e.Graphics.DrawString("หมายเหตุ: " & remark, fontSmall, Brushes.DimGray, leftX + 42, productY + fontNormal.Height + 2)
            End If

            y += itemRowHeight
            e.Graphics.DrawLine(Pens.LightGray, leftX, y, rightX, y)
            _itemIndex += 1
        End While

        ' Everything below is reached only after the last item is placed, so the payment block and
        ' signatures appear on the final page only.
        y += 18
        e.Graphics.DrawString("ช่องทางชำระ: " & ValueOf(document, "Payment_Method"), fontNormal, Brushes.Black, leftX, y)
        DrawRight(e.Graphics, "ยอดเงินมัดจำ " & Convert.ToDecimal(document("Deposit_Amount")).ToString("#,##0.00") & "", fontBold, rightX, y - 5)
        y += 25
        If ValueOf(document, "Payment_Ref") <> "" Then
            e.Graphics.DrawString("เลขอ้างอิงชำระ: " & ValueOf(document, "Payment_Ref"), fontNormal, Brushes.Black, leftX, y)
            y += 22
        End If
        If ValueOf(document, "Deposit_Remark") <> "" Then
            e.Graphics.DrawString("หมายเหตุ: " & ValueOf(document, "Deposit_Remark"), fontNormal, Brushes.Black, leftX, y)
            y += 25
        End If

        ' The deposit amount is spelled out in words via MoneyExt, after conversion to Double.
        Dim money As New M_gn.MoneyExt
        e.Graphics.DrawString("( " & money.NumberToThaiWord(Convert.ToDouble(document("Deposit_Amount"))) & " )", fontBold, Brushes.Black, leftX, y)
        y += 55

        e.Graphics.DrawString("ลงชื่อ ................................................ ผู้รับเงิน", fontNormal, Brushes.Black, leftX + 30, y)
        e.Graphics.DrawString("ลงชื่อ ................................................ ลูกค้า", fontNormal, Brushes.Black, 440, y)
        y += 35
        e.Graphics.DrawString("ผู้บันทึก: " & ValueOf(document, "Created_By"), fontSmall, Brushes.Black, leftX, y)
        e.Graphics.DrawString("เอกสารนี้เป็นหลักฐานการรับเงินมัดจำ ไม่ใช่ใบกำกับภาษี", fontSmall, Brushes.DimGray, 430, y)

        ' Setting this to false ends the job on this page.
        e.HasMorePages = False
        fontNormal.Dispose()
        fontSmall.Dispose()
        fontBold.Dispose()
        fontTitle.Dispose()
    End Sub

    ''' <summary>
    ''' The column x positions here (left + 8, left + 42, 525, 640, right - 5) match the ones used
    ''' for each item row, so headers and values line up.
    ''' </summary>
    Private Sub DrawTableHeader(ByVal graphics As Graphics, ByVal font As Font, ByVal left As Integer, ByVal right As Integer, ByVal y As Integer)
        graphics.DrawRectangle(Pens.Black, left, y, right - left, 26)
        graphics.DrawString("#", font, Brushes.Black, left + 8, y + 4)
        graphics.DrawString("รายการ", font, Brushes.Black, left + 42, y + 4)
        DrawRight(graphics, "จำนวน", font, 525, y + 4)
        DrawRight(graphics, "ราคา/หน่วย", font, 640, y + 4)
        DrawRight(graphics, "รวมราคา", font, right - 5, y + 4)
    End Sub

    ''' <summary>
    ''' With Far alignment, the point x marks where the text ends, so amounts right-align against a
    ''' shared edge.
    ''' </summary>
    Private Sub DrawRight(ByVal graphics As Graphics, ByVal text As String, ByVal font As Font, ByVal x As Single, ByVal y As Single)
        Using fmt As New StringFormat()
            fmt.Alignment = StringAlignment.Far
            graphics.DrawString(text, font, Brushes.Black, x, y, fmt)
        End Using
    End Sub

    ''' <summary>
    ''' Returns an empty string for a null row, a column that is absent from the table, or a DBNull
    ''' value. This lets callers compare with "" to skip optional lines.
    ''' </summary>
    Private Function ValueOf(ByVal row As DataRow, ByVal columnName As String) As String
        If row Is Nothing OrElse Not row.Table.Columns.Contains(columnName) OrElse IsDBNull(row(columnName)) Then
            Return ""
        End If
        Return row(columnName).ToString()
    End Function

End Class
