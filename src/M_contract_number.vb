' Builds and reads contract numbers for shop bills. New numbers take the form shop-YYMM-sequence,
' where YYMM is the two-digit Thai Buddhist year and month. Older numbers use YY-MM-DD-sequence
' and carry no shop ID. ContractSequence takes the sequence from a bill ID that starts with the
' shop ID, in the form NewContractNumber accepts. A SQL batch rewrites stored old numbers into the
' new form, and DisplayContractNumber shows the new number when a row has one.
Imports System.Globalization
Imports System.Text.RegularExpressions

Module M_contract_number
    Friend Function ContractSequence(ByVal shopId As String, ByVal bilId As String) As Integer
        If String.IsNullOrWhiteSpace(shopId) OrElse String.IsNullOrEmpty(bilId) OrElse Not bilId.StartsWith(shopId, StringComparison.Ordinal) Then
            Throw New ArgumentException("Invalid shop or bill ID.")
        End If
        Dim rawSequence = bilId.Substring(shopId.Length)
        Dim sequence As Integer
        ' The regex admits only ASCII digits, so signs, spaces and other digit scripts are
        ' rejected, and a value too large for Integer fails TryParse. Example: shop "S01" and bill
        ' "S01000123" give 123.
        If Not Regex.IsMatch(rawSequence, "^[0-9]+$") OrElse
           Not Integer.TryParse(rawSequence, NumberStyles.None, CultureInfo.InvariantCulture, sequence) OrElse
           sequence < 1 Then
            Throw New ArgumentException("Invalid bill sequence.")
        End If
        Return sequence
    End Function

    Friend Function NewContractNumber(ByVal shopId As String, ByVal contractDate As Date,
                                      ByVal sequence As Integer) As String
        ' A hyphen or surrounding whitespace in the shop ID is refused so the hyphen stays the
        ' only separator; the backfill SQL applies the same filter.
        If String.IsNullOrWhiteSpace(shopId) OrElse shopId <> shopId.Trim() OrElse
           shopId.Contains("-") OrElse sequence < 1 Then
            Throw New ArgumentException("Invalid shop or contract sequence.")
        End If
        Dim thaiCalendar = New ThaiBuddhistCalendar()
        Dim thaiYearCode = (thaiCalendar.GetYear(contractDate) Mod 100).ToString(
            "00", CultureInfo.InvariantCulture) & contractDate.Month.ToString("00", CultureInfo.InvariantCulture)
        ' D6 pads to at least six digits and keeps longer sequences whole. Example: shop "S01", 15
        ' March 2024 (Thai year 2567) and sequence 42 give "S01-6703-000042".
        Dim contractNumber = shopId & "-" & thaiYearCode & "-" & sequence.ToString(
            "D6", CultureInfo.InvariantCulture)
        If contractNumber.Length > 50 Then
            Throw New ArgumentException("Contract number exceeds 50 characters.")
        End If
        Return contractNumber
    End Function

    Friend Function LegacyContractNumber(ByVal contractDate As Date, ByVal sequence As Integer) As String
        If sequence < 1 Then Throw New ArgumentException("Invalid contract sequence.")
        Dim thaiCalendar = New ThaiBuddhistCalendar()
        Dim thaiYear = (thaiCalendar.GetYear(contractDate) Mod 100).ToString(
            "00", CultureInfo.InvariantCulture)
        ' Example: 15 March 2024 with sequence 7 gives "67-03-15-0007".
        Return thaiYear & "-" & contractDate.Month.ToString("00", CultureInfo.InvariantCulture) & "-" &
            contractDate.Day.ToString("00", CultureInfo.InvariantCulture) & "-" &
            sequence.ToString("D4", CultureInfo.InvariantCulture)
    End Function

    Friend Function DisplayContractNumber(ByVal row As DataRow) As String
        ' A missing column, or a blank or null Bil_ID3, falls back to Bil_ID2; DBNull converts to
        ' an empty string.
        If row.Table.Columns.Contains("Bil_ID3") AndAlso
           Not String.IsNullOrWhiteSpace(row("Bil_ID3").ToString()) Then
            Return row("Bil_ID3").ToString()
        End If
        Return row("Bil_ID2").ToString()
    End Function

    Friend Function LegacyContractBackfillSql() As String
        ' The batch only rewrites rows that have no Bil_ID3 and whose Bil_ID2 has the old shape,
        ' an all-digit tail (checked with binary collation), a positive sequence and a valid date.
        ' These rows get the NewContractNumber format. A row is skipped when two rows in one shop
        ' would get the same number or the shop already holds it. Example: shop "S01" and
        ' "67-03-15-0007" become "S01-6703-000007".
        Return ";WITH Parsed AS (
    SELECT Bil_ID, Shop_ID, Bil_ID2,
        TRY_CONVERT(int, SUBSTRING(Bil_ID2, 10, 50)) AS Sequence,
        TRY_CONVERT(date, CONVERT(varchar(4), 1957 + TRY_CONVERT(int, LEFT(Bil_ID2, 2))) +
            '-' + SUBSTRING(Bil_ID2, 4, 2) + '-' + SUBSTRING(Bil_ID2, 7, 2), 23) AS LegacyDate
    FROM dbo.tb_Jumnum
    WHERE Bil_ID3 IS NULL AND Shop_ID IS NOT NULL AND LTRIM(RTRIM(Shop_ID)) <> ''
        AND DATALENGTH(Shop_ID) = DATALENGTH(LTRIM(RTRIM(Shop_ID))) AND Shop_ID NOT LIKE '%-%'
        AND Bil_ID2 LIKE '[0-9][0-9]-[0-9][0-9]-[0-9][0-9]-%'
        AND LEN(Bil_ID2) >= 10
        AND SUBSTRING(Bil_ID2, 10, 50) COLLATE Latin1_General_BIN2 NOT LIKE '%[^0-9]%'
), Candidates AS (
    SELECT Bil_ID, Shop_ID, Bil_ID2,
        Shop_ID + '-' + LEFT(Bil_ID2, 2) + SUBSTRING(Bil_ID2, 4, 2) + '-' +
        CASE WHEN LEN(CONVERT(varchar(10), Sequence)) < 6
            THEN RIGHT('000000' + CONVERT(varchar(10), Sequence), 6)
            ELSE CONVERT(varchar(10), Sequence) END AS NewNumber
    FROM Parsed WHERE Sequence > 0 AND LegacyDate IS NOT NULL
), UniqueCandidates AS (
    SELECT *, COUNT(*) OVER (PARTITION BY Shop_ID, NewNumber) AS NumberCount
    FROM Candidates
)
UPDATE target SET Bil_ID3 = candidate.NewNumber
FROM dbo.tb_Jumnum target
INNER JOIN UniqueCandidates candidate ON target.Shop_ID = candidate.Shop_ID
    AND target.Bil_ID = candidate.Bil_ID AND target.Bil_ID2 = candidate.Bil_ID2
WHERE target.Bil_ID3 IS NULL AND candidate.NumberCount = 1 AND LEN(candidate.NewNumber) <= 50
    AND NOT EXISTS (SELECT 1 FROM dbo.tb_Jumnum occupied
        WHERE occupied.Shop_ID = candidate.Shop_ID AND occupied.Bil_ID3 = candidate.NewNumber);"
    End Function
End Module
