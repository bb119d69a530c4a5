''' <summary>
''' Builds SQL Server text for a service report. BuildWhere turns a date range, shop and status into
''' a WHERE clause; BuildTotals sums the money columns of tb_Myservice under that clause; and
''' BuildPeriodSummary groups those totals by day, month or year and adds Thai-formatted labels.
''' BuildPeriodSummary picks its date column by searching the clause text, so it expects a clause
''' shaped like BuildWhere's output. Text values go into the SQL as N'...' literals with single
''' quotes doubled.
''' </summary>
Public Module ServiceReportQuery
    Public Const ReceiptDateLabel As String = "วันที่ใบเสร็จ/รับเครื่องกลับ"
    Public Const ServiceDateLabel As String = "วันที่เข้าบริการ"

    Public Function BuildWhere(dateFrom As Date, dateTo As Date, shopId As String,
                               receiptDate As Boolean, status As String, Optional tableAlias As String = "") As String
        ' Only the date parts are compared, so a one-day range with from equal to to is allowed.
        If dateFrom.Date > dateTo.Date Then Throw New ArgumentException("วันที่เริ่มต้นต้องไม่เกินวันที่สิ้นสุด")
        ' The alias is concatenated straight into the SQL, so only the two known aliases or none
        ' are accepted.
        If tableAlias <> "" AndAlso tableAlias <> "TBM" AndAlso tableAlias <> "TBS" Then
            Throw New ArgumentException("Invalid service table alias.")
        End If

        Dim prefix As String = If(tableAlias = "", "", tableAlias & ".")
        Dim dateColumn As String = prefix & If(receiptDate, "Date_Rcv", "Date_Bil")
        Dim fromText As String = dateFrom.Date.ToString("yyyyMMdd", Global.System.Globalization.CultureInfo.InvariantCulture)
        ' The upper bound is the day after dateTo and is used with <, so rows at any time on the
        ' last day are still included.
        Dim toText As String = dateTo.Date.AddDays(1).ToString("yyyyMMdd", Global.System.Globalization.CultureInfo.InvariantCulture)
        Dim where As String = "WHERE " & dateColumn & " >= '" & fromText & "'" & vbCrLf &
            "  AND " & dateColumn & " < '" & toText & "'" & vbCrLf &
            "  AND " & prefix & "Shop_ID = N'" & EscapeValue(shopId) & "'"

        ' In receipt-date mode the caller's status is replaced by the fixed received status.
        If receiptDate Then status = "รับสินค้ากลับแล้ว"
        ' A blank status or the all-statuses value adds no status filter.
        If Not String.IsNullOrWhiteSpace(status) AndAlso status <> "ทั้งหมด" Then
            where &= vbCrLf & "  AND " & prefix & "Status_Bil = N'" & EscapeValue(status) & "'"
        End If
        Return where & vbCrLf
    End Function

    Public Function BuildTotals(whereCondition As String) As String
        Return "SELECT" & vbCrLf &
            "    COALESCE(SUM(Total_Cost), 0) AS Total_Cost," & vbCrLf &
            "    COALESCE(SUM(Total_Price), 0) AS Total_Price," & vbCrLf &
            "    COALESCE(SUM(Total_Discount), 0) AS Total_Discount," & vbCrLf &
            "    COALESCE(SUM(Total_Price_Next), 0) AS Total_Price_Next," & vbCrLf &
            "    COALESCE(SUM(Total_Vat), 0) AS Total_Vat," & vbCrLf &
            "    COALESCE(SUM(Total_Price_Vat_Next), 0) AS Total_Price_Vat_Next," & vbCrLf &
            "    COALESCE(SUM(Total_Price_Next) - SUM(Total_Cost), 0) AS Balanch," & vbCrLf &
            "    COALESCE((SUM(Total_Price_Next) - SUM(Total_Cost)) * 100.0 /" & vbCrLf &
            "             NULLIF(SUM(Total_Price_Next), 0), 0) AS Balanch_Persen" & vbCrLf &
            "FROM tb_Myservice" & vbCrLf & whereCondition
    End Function

    Public Function ProfitPercent(profit As Double, netPrice As Double) As Double
        ' Mirrors the SQL rule: a zero net price gives 0 instead of dividing. For example, 50 and
        ' 200 give 25.
        Return If(netPrice = 0, 0, profit * 100 / netPrice)
    End Function

    Public Function BuildPeriodSummary(whereCondition As String, period As String) As String
        Dim periodExpression As String
        ' Any clause without the Date_Bil bound, including Nothing, falls back to Date_Rcv.
        Dim dateColumn As String = If(whereCondition IsNot Nothing AndAlso whereCondition.Contains("Date_Bil >= '"), "Date_Bil", "Date_Rcv")
        Select Case period
            ' Periods group on the same date column that the filter used.
            Case "Day" : periodExpression = "CONVERT(date, " & dateColumn & ")"
            Case "Month" : periodExpression = "DATEFROMPARTS(YEAR(" & dateColumn & "), MONTH(" & dateColumn & "), 1)"
            Case "Year" : periodExpression = "DATEFROMPARTS(YEAR(" & dateColumn & "), 1, 1)"
            Case Else : Throw New ArgumentException("Invalid report period.")
        End Select

        Dim formatText As String = If(period = "Day", "dd MMMM yyyy", If(period = "Month", "MMMM yyyy", "yyyy"))
        Dim totals As String = BuildTotals(whereCondition)
        ' This adds the period column by replacing BuildTotals' leading "SELECT" line, so it
        ' depends on that exact opening text.
        totals = totals.Replace("SELECT" & vbCrLf, "SELECT " & periodExpression & " AS PeriodDate," & vbCrLf)
        totals &= "GROUP BY " & periodExpression & vbCrLf

        Return "SELECT Summary.*," & vbCrLf &
            "    FORMAT(PeriodDate, '" & formatText & "', 'TH') AS Bil_D_M_Y," & vbCrLf &
            "    FORMAT(PeriodDate, 'yyyy', 'TH') AS FromYear," & vbCrLf &
            "    FORMAT(PeriodDate, 'MM', 'EN') AS FromMouth," & vbCrLf &
            "    FORMAT(PeriodDate, 'MMM yy', 'TH') AS Mouth_TH" & vbCrLf &
            "FROM (" & vbCrLf & totals & ") AS Summary" & vbCrLf &
            "ORDER BY PeriodDate ASC"
    End Function

    Private Function EscapeValue(value As String) As String
        ' Nothing becomes an empty string, and doubling each quote keeps the value inside its
        ' literal.
        Return If(value, "").Replace("'", "''")
    End Function
End Module
