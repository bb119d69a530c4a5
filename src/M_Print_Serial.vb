''' <summary>
''' Turns a document's item rows into print rows that show serials compactly. PrepareSerialPrintData
''' groups rows that share document, shop, product, unit, price, discount and VAT values. It sums
''' their quantity and line total, collects their serials, and writes one or more print rows per
''' group, with quantity and totals on the first row only. ReadSerialPrintData runs a caller's query
''' and passes no total field, so its totals are always quantity times price.
''' </summary>
Module M_Print_Serial
    Friend Function PrepareSerialPrintData(source As DataTable,
                                           quantityField As String,
                                           priceField As String,
                                           Optional totalField As String = "") As DataTable
        If source Is Nothing Then Throw New ArgumentNullException(NameOf(source))

        Dim requiredFields() As String = {
            "BilS_Prd_ID", "P_Name", "BilS_SN", quantityField, priceField
        }
        For Each fieldName In requiredFields
            If Not source.Columns.Contains(fieldName) Then
                Throw New InvalidOperationException("ข้อมูลพิมพ์ไม่มีฟิลด์ " & fieldName)
            End If
        Next

        ' The quantity, serial and total columns are overwritten on each print row, so the clone
        ' makes them writable in case the source schema marks them read-only.
        Dim printable = source.Clone()
        printable.Columns(quantityField).ReadOnly = False
        printable.Columns("BilS_SN").ReadOnly = False
        If totalField <> "" Then printable.Columns(totalField).ReadOnly = False
        printable.Columns.Add("Print_Item_Key", GetType(Integer))
        printable.Columns.Add("Print_Item_Number", GetType(Integer))
        printable.Columns.Add("Print_Has_Serial", GetType(Boolean))
        printable.Columns.Add("Print_Serial_Line", GetType(String))
        printable.Columns.Add("Print_Line_Total", GetType(Decimal))

        ' จัดกลุ่มแถวตามข้อมูลสินค้าในเอกสาร ไม่ใช่ตาม key ของหน้าจอ
        Dim sourceRows As New Dictionary(Of String, List(Of DataRow))(StringComparer.Ordinal)
        Dim sourceOrder As New List(Of String)
        For Each row As DataRow In source.Rows
            Dim itemShape As New Xml.Linq.XElement("item")
            Dim sourceFields() As String = {
                "Bil_ID", "BilS_Shop_ID", "Bil_Shop_ID1", "BilS_Prd_ID",
                "P_Unit", priceField, "BilS_Discount", "BilS_Discount_P", "BilS_Vat"
            }
            For Each fieldName In sourceFields
                If source.Columns.Contains(fieldName) Then
                    ' Nulls become "". The price goes through Decimal, and all values use the
                    ' invariant culture, so the key text does not depend on the thread's culture.
                    Dim fieldValue As String = If(row.IsNull(fieldName), "",
                        If(fieldName = priceField,
                           Convert.ToDecimal(row(fieldName)).ToString(Globalization.CultureInfo.InvariantCulture),
                           Convert.ToString(row(fieldName), Globalization.CultureInfo.InvariantCulture)))
                    itemShape.Add(New Xml.Linq.XAttribute(fieldName, fieldValue))
                End If
            Next

            Dim rowKey = itemShape.ToString(Xml.Linq.SaveOptions.DisableFormatting)
            If Not sourceRows.ContainsKey(rowKey) Then
                sourceRows.Add(rowKey, New List(Of DataRow))
                sourceOrder.Add(rowKey)
            End If
            sourceRows(rowKey).Add(row)
        Next

        Dim number = 0
        For Each sourceKey In sourceOrder
            number += 1
            Dim lines = sourceRows(sourceKey)
            Dim lineQuantity = 0D
            Dim lineTotal = 0D
            Dim serials As New List(Of String)
            For Each row As DataRow In lines
                ' A null quantity or price counts as 0. Without totalField each row adds quantity
                ' × price, e.g. rows of 2 × 150 and 1 × 150 give quantity 3 and total 450.
                ' Otherwise the stored row totals are summed.
                Dim rowQuantity = If(row.IsNull(quantityField), 0D, Convert.ToDecimal(row(quantityField)))
                lineQuantity += rowQuantity
                lineTotal += If(totalField = "", rowQuantity * If(row.IsNull(priceField), 0D, Convert.ToDecimal(row(priceField))),
                                              If(row.IsNull(totalField), 0D, Convert.ToDecimal(row(totalField))))
                Dim serial = Convert.ToString(row("BilS_SN")).Trim()
                If serial <> "" AndAlso serial <> "-" Then serials.Add(serial)
            Next

            ' แสดง Serial แถวละ 3 รายการ แถวถัดไปเป็นแถวต่อสำหรับ Serial ที่เหลือ
            Dim visualRows = Math.Max(1, CInt(Math.Ceiling(CDec(serials.Count) / 3D)))
            For visualIndex = 0 To visualRows - 1
                ' Every print row copies the group's first source row, so all other field values
                ' come from that row.
                printable.ImportRow(lines(0))
                Dim output = printable.Rows(printable.Rows.Count - 1)
                ' Only the first print row carries quantity and totals. Continuation rows hold 0,
                ' so summing these columns counts each group once, and the "Serial: " prefix
                ' appears only on the first row.
                output(quantityField) = If(visualIndex = 0, lineQuantity, 0D)
                If totalField <> "" Then output(totalField) = If(visualIndex = 0, lineTotal, 0D)
                ' The raw serial is cleared because the group's serials now live in
                ' Print_Serial_Line.
                output("BilS_SN") = ""
                output("Print_Item_Key") = number
                output("Print_Item_Number") = number
                output("Print_Has_Serial") = serials.Count > 0
                output("Print_Serial_Line") = If(visualIndex = 0 AndAlso serials.Count > 0, "Serial: ", "") _
                    & String.Join("   ·   ", serials.Skip(visualIndex * 3).Take(3))
                output("Print_Line_Total") = If(visualIndex = 0, lineTotal, 0D)
            Next
        Next
        Return printable
    End Function

    Friend Function ReadSerialPrintData(sqlText As String,
                                        quantityField As String,
                                        priceField As String,
                                        ParamArray args() As Object) As DataTable
        Return PrepareSerialPrintData(M_Serial_Claim.ClaimQuery(sqlText, args), quantityField, priceField)
    End Function
End Module
