''' <summary>
''' Holds the content of one sale receipt as plain properties and adds two read-only properties that
''' cut bill numbers out of BillId. SaleReceiptLine is one row, used both for the item lists and the
''' package lists. SaleReceiptPrintState pairs one SaleReceiptData with boolean flags and integer
''' positions.
''' </summary>
Public Class SaleReceiptLine
    Public Property Number As String
    Public Property Code As String
    Public Property Description As String
    Public Property Unit As String
    Public Property Quantity As String
    Public Property Price As String
    Public Property Discount As String
    Public Property Total As String
End Class

''' <summary>
''' Amounts, quantities and dates are strings, so this class does no numeric formatting or
''' arithmetic on them.
''' </summary>
Public Class SaleReceiptData
    Public Property TotalPrice As String
    Public Property BillId As String
    Public Property ShopName As String
    Public Property ShopAddress As String
    Public Property ShopAddress2 As String
    Public Property ShopPhone As String
    Public Property ShopEmail As String
    Public Property ShopTaxId As String
    Public Property CustomerName As String
    Public Property CustomerAddress As String
    Public Property CustomerAddress2 As String
    Public Property CustomerPhone As String
    Public Property CustomerEmail As String
    Public Property CustomerTaxId As String
    Public Property TotalQuantity As String
    Public Property Remark As String
    Public Property VatType As String
    Public Property Discount As String
    Public Property BeforeVat As String
    Public Property Vat As String
    Public Property GrandTotal As String
    Public Property Cash As String
    Public Property Credit As String
    Public Property Change As String
    Public Property CustomerId As String
    Public Property ShopId As String
    Public Property TitleThai As String
    Public Property TitleEnglish As String
    Public Property ReceiptDate As String
    Public Property ThermalDate As String
    Public Property Cashier As String
    Public Property ComputerName As String
    Public Property PaymentDueDate As String
    Public Property IsDeliveryNote As Boolean
    Public Property PrintPackages As Boolean
    Public Property PrintRemark As Boolean
    Public Property ShowVatOnThermal As Boolean
    Public Property A4Offset As Integer
    Public Property Logo As Byte()
    Public Property LogoWidth As Integer
    Public Property LogoHeight As Integer
    Public Property ShowBank As Boolean
    Public Property BankName As String
    Public Property BankNumber As String
    Public Property PrintWarranty As Boolean
    ''' <summary>
    ''' These lists start empty rather than Nothing, so they can be looped over or added to without
    ''' a null check.
    ''' </summary>
    Public Property WarrantyTerms As New List(Of String)
    Public Property Items As New List(Of SaleReceiptLine)
    Public Property Packages As New List(Of SaleReceiptLine)

    Public ReadOnly Property A4BillNumber As String
        Get
            ' Mid is 1-based, so this skips the first six characters and takes up to twelve; a
            ' BillId shorter than seven characters gives an empty string.
            Return Mid(BillId, 7, 12)
        End Get
    End Property

    Public ReadOnly Property ThermalBillNumber As String
        Get
            ' IndexOf is 0-based and Mid is 1-based, so adding two starts just after the first
            ' hyphen: for "AB-12345" IndexOf gives 2, so the result starts at position 4 and is
            ' "12345". With no hyphen, IndexOf gives -1 and the result is the first twelve
            ' characters.
            Return Mid(BillId, BillId.IndexOf("-"c) + 2, 12)
        End Get
    End Property
End Class


Public Class SaleReceiptPrintState
    Public Property Data As SaleReceiptData
    Public Property BodyPrinted As Boolean
    Public Property WarrantyIndex As Integer
    Public Property WarrantyTextOffset As Integer
    Public Property FooterLogoPrinted As Boolean
End Class
