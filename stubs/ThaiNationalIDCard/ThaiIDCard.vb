' Stand-in for the ThaiNationalIDCard library: the reader is the folder named by THAI_IDCARD_DIR,
' the inserted card is card.txt in it (UTF-8 lines Key=Value, keys named as Personal's properties,
' dates yyyy-MM-dd) with an optional photo.jpg.
Imports System.Globalization
Imports System.Reflection

Namespace ThaiNationalIDCard

    Public Class ThaiIDCard
        Private _errorCode As Integer
        Private _error As String = ""

        Private Shared Function ReaderFolder() As String
            Dim dir = Environment.GetEnvironmentVariable("THAI_IDCARD_DIR")
            If String.IsNullOrEmpty(dir) OrElse Not Directory.Exists(dir) Then Return Nothing
            Return dir
        End Function

        ''' <summary>The attached readers, or Nothing when there is none.</summary>
        Public Function GetReaders() As String()
            Dim dir = ReaderFolder()
            If dir Is Nothing Then Return Nothing
            Return New String() {"Card reader " & Path.GetFullPath(dir)}
        End Function

        ''' <summary>Reads the inserted card with its photo; Nothing (and ErrorCode > 0) when it can't.</summary>
        Public Function readAllPhoto(Optional progress As Object = Nothing) As Personal
            _errorCode = 0 : _error = ""
            Dim dir = ReaderFolder()
            If dir Is Nothing Then Return Fail(1, "No smart card reader")
            Dim cardFile = Path.Combine(dir, "card.txt")
            If Not File.Exists(cardFile) Then Return Fail(2, "No card in the reader")
            Try
                Dim p As New Personal
                For Each line In File.ReadAllLines(cardFile, Text.Encoding.UTF8)
                    Dim i = line.IndexOf("="c)
                    If i <= 0 Then Continue For
                    Dim prop = GetType(Personal).GetProperty(line.Substring(0, i).Trim(), BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
                    If prop Is Nothing OrElse Not prop.CanWrite Then Continue For
                    Dim value = line.Substring(i + 1).Trim()
                    If prop.PropertyType Is GetType(DateTime) Then
                        prop.SetValue(p, DateTime.ParseExact(value, "yyyy-MM-dd", CultureInfo.InvariantCulture))
                    Else
                        prop.SetValue(p, value)
                    End If
                Next
                If String.IsNullOrEmpty(p.Citizenid) Then Return Fail(3, "Card data has no Citizenid")
                If String.IsNullOrEmpty(p.Address) Then
                    p.Address = String.Join(" ", New String() {p.addrHouseNo, p.addrVillageNo, p.addrLane, p.addrRoad, p.addrTambol, p.addrAmphur, p.addrProvince}.Where(Function(s) Not String.IsNullOrEmpty(s)))
                End If
                Dim photo = Path.Combine(dir, "photo.jpg")
                If File.Exists(photo) Then
                    p.PhotoRaw = File.ReadAllBytes(photo)
                    p.PhotoBitmap = New Bitmap(New MemoryStream(p.PhotoRaw))
                End If
                Return p
            Catch ex As Exception
                Return Fail(3, "Card can't be read: " & ex.Message)
            End Try
        End Function

        Private Function Fail(code As Integer, message As String) As Personal
            _errorCode = code : _error = message
            Return Nothing
        End Function

        ''' <summary>0 after a good read, above 0 after a failed one.</summary>
        Public Function ErrorCode() As Integer
            Return _errorCode
        End Function

        Public Function [Error]() As String
            Return _error
        End Function
    End Class

    ''' <summary>The data read from one card.</summary>
    Public Class Personal
        Public Property Citizenid As String
        Public Property Th_Prefix As String
        Public Property Th_Firstname As String
        Public Property Th_Lastname As String
        Public Property En_Prefix As String
        Public Property En_Firstname As String
        Public Property En_Lastname As String
        Public Property Sex As String
        Public Property Birthday As DateTime
        Public Property Issue As DateTime
        Public Property Expire As DateTime
        Public Property Address As String
        Public Property addrHouseNo As String
        Public Property addrVillageNo As String
        Public Property addrLane As String
        Public Property addrRoad As String
        Public Property addrTambol As String
        Public Property addrAmphur As String
        Public Property addrProvince As String
        Public Property PhotoRaw As Byte()
        Public Property PhotoBitmap As Bitmap
    End Class
End Namespace
