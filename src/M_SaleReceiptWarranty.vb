' Reads and saves a shop's receipt warranty settings: a print flag in tb_Program_Setting and an
' ordered list of term texts in tb_SaleReceiptWarrantyTerm. Every routine gets its connection from
' OpenWarrantyConnection and leaves it open. Saving cleans the terms with NormalizeWarrantyTerms,
' then replaces the flag and all terms in one transaction, and loading reads them back in saved
' order.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Reflection
Imports System.Text

Public Class SaleReceiptWarrantySettings
    Public Property PrintEnabled As Boolean
    Public Property Terms As New List(Of String)
End Class

Public Module M_SaleReceiptWarranty
    ''' <summary>
    ''' Picks Cn or Cn2 by the switch setting and closes a Broken connection so it can be reopened;
    ''' an already open one is returned unchanged.
    ''' </summary>
    Private Function OpenWarrantyConnection() As SqlConnection
        Dim connection As SqlConnection = If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2)
        If connection.State = ConnectionState.Broken Then connection.Close()
        If connection.State = ConnectionState.Closed Then connection.Open()
        Return connection
    End Function

    Public Sub EnsureWarrantySchema()
        Dim connection = OpenWarrantyConnection()
        ' The whole embedded script runs as a single batch, so it cannot contain GO separators.
        Using stream = GetType(SaleReceiptWarrantySettings).Assembly.GetManifestResourceStream("SaleReceiptWarranty.sql")
            If stream Is Nothing Then Throw New InvalidOperationException("Receipt warranty migration resource is missing.")
            Using reader As New StreamReader(stream, Encoding.UTF8)
                Using command As New SqlCommand(reader.ReadToEnd(), connection)
                    command.CommandTimeout = 30
                    command.ExecuteNonQuery()
                End Using
            End Using
        End Using
    End Sub

    Public Function LoadWarrantySettings(shopId As String) As SaleReceiptWarrantySettings
        Dim settings As New SaleReceiptWarrantySettings()
        Dim connection = OpenWarrantyConnection()
        ' Two result sets in one round trip: first the flag, with NULL read as 0, then the terms
        ' by SortOrder, with Term_ID breaking ties.
        Using command As New SqlCommand("SELECT ISNULL(Print_Receipt_Warranty, 0) FROM dbo.tb_Program_Setting WHERE Shop_ID=@Shop_ID; SELECT ConditionText FROM dbo.tb_SaleReceiptWarrantyTerm WHERE Shop_ID=@Shop_ID ORDER BY SortOrder, Term_ID;", connection)
            command.Parameters.Add("@Shop_ID", SqlDbType.NVarChar, 100).Value = shopId
            Using reader = command.ExecuteReader()
                ' Without a settings row for the shop, PrintEnabled stays False.
                If reader.Read() Then settings.PrintEnabled = reader.GetBoolean(0)
                reader.NextResult()
                While reader.Read()
                    settings.Terms.Add(reader.GetString(0))
                End While
            End Using
        End Using
        Return settings
    End Function

    Public Function NormalizeWarrantyTerms(terms As IEnumerable(Of String)) As List(Of String)
        Dim normalized As New List(Of String)()
        For Each term In terms
            If String.IsNullOrWhiteSpace(term) Then Continue For
            Dim text = term.Trim()
            If text.Length > 1000 Then Throw New ArgumentException("เงื่อนไขการรับประกันแต่ละข้อยาวได้ไม่เกิน 1,000 ตัวอักษร")
            normalized.Add(text)
        Next
        Return normalized
    End Function

    Public Sub SaveWarrantySettings(shopId As String, enabled As Boolean, terms As IEnumerable(Of String))
        ' Normalizing first means a bad term throws before any database change.
        Dim normalizedTerms = NormalizeWarrantyTerms(terms)
        Dim connection = OpenWarrantyConnection()
        Using transaction = connection.BeginTransaction()
            Try
                ' Zero rows updated means the shop has no settings row; the throw reaches the
                ' Catch, which rolls back.
                Using command As New SqlCommand("UPDATE dbo.tb_Program_Setting WITH (UPDLOCK, SERIALIZABLE) SET Print_Receipt_Warranty=@Enabled WHERE Shop_ID=@Shop_ID;", connection, transaction)
                    command.Parameters.Add("@Shop_ID", SqlDbType.NVarChar, 100).Value = shopId
                    command.Parameters.Add("@Enabled", SqlDbType.Bit).Value = enabled
                    If command.ExecuteNonQuery() = 0 Then Throw New InvalidOperationException("ไม่พบข้อมูลตั้งค่าของร้านใน tb_Program_Setting")
                End Using
                ' Deleting and then reinserting makes each save a full replacement of the list.
                Using delete As New SqlCommand("DELETE FROM dbo.tb_SaleReceiptWarrantyTerm WHERE Shop_ID=@Shop_ID;", connection, transaction)
                    delete.Parameters.Add("@Shop_ID", SqlDbType.NVarChar, 100).Value = shopId
                    delete.ExecuteNonQuery()
                End Using
                Using insert As New SqlCommand("INSERT dbo.tb_SaleReceiptWarrantyTerm(Shop_ID, SortOrder, ConditionText) VALUES (@Shop_ID,@SortOrder,@Text)", connection, transaction)
                    insert.Parameters.Add("@Shop_ID", SqlDbType.NVarChar, 100).Value = shopId
                    insert.Parameters.Add("@SortOrder", SqlDbType.Int)
                    insert.Parameters.Add("@Text", SqlDbType.NVarChar, 1000)
                    ' Parameters are built once and only their values change; SortOrder starts at
                    ' 1, so three terms get 1, 2 and 3.
                    For index = 0 To normalizedTerms.Count - 1
                        insert.Parameters("@SortOrder").Value = index + 1
                        insert.Parameters("@Text").Value = normalizedTerms(index)
                        insert.ExecuteNonQuery()
                    Next
                End Using
                transaction.Commit()
            Catch
                ' Undoes the flag update and the delete before rethrowing.
                transaction.Rollback()
                Throw
            End Try
        End Using
    End Sub
End Module
