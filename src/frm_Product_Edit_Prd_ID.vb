' Renames a product's ID in every table that stores it, and can suggest a new ID built from
' today's date. The rename button validates the new ID, asks the user to confirm, then updates
' each listed table inside one transaction on the connection chosen by the settings, so either
' every table changes or none does. Validation uses the shared Sql variable and cmd_excuteScalar
' helper, while the update builds its own parameterized commands. After a successful rename the
' form closes and the product search on frm_Product runs again.
Imports System.Data.SqlClient
Public Class frm_Product_Edit_Prd_ID

    Private Const MaxProductIdLength As Integer = 13
    ''' <summary>
    ''' UpdateProductIdEverywhere rewrites Prd_ID in these tables in this order, so a table left off
    ''' this list keeps the old ID after a rename.
    ''' </summary>
    Private ReadOnly ProductIdTables As String() = {
        "tb_BillofLanding_Detail",
        "tb_Delivery_Note_Detail",
        "tb_Order_Detail",
        "tb_Package_Detail",
        "tb_Price_Cos",
        "tb_Price_Sale",
        "tb_Price_Sale_IF",
        "tb_Product",
        "tb_Product_Link",
        "tb_Product_Serieal",
        "tb_Quotation_Detail",
        "tb_Quotation_Prd_Serieal",
        "tb_Quotation_Prd_SN",
        "tb_Recive_Detail",
        "tb_Recive_Prd_Serieal",
        "tb_Recive_Prd_SN",
        "tb_Sale_Detail",
        "tb_Sale_Prd_serieal",
        "tb_Sale_Prd_SN"
    }
    Private Sub frm_Product_Edit_Prd_ID_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' MaxLength limits what the user types or pastes, but not text set from code, which is why
        ' GenerateAutoId also passes its result through LimitProductIdLength.
        txt_Prd_ID_New.MaxLength = MaxProductIdLength
    End Sub

    Private Sub frm_Product_Edit_Prd_ID_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Clears the new ID so that reopening the form starts with an empty box.
        txt_Prd_ID_New.Text = ""
    End Sub

    Private Sub Btn_CreateID_Click(sender As Object, e As EventArgs) Handles Btn_CreateID.Click
        GenerateAutoId()
    End Sub

    Private Sub Btn_Chang_prd_ID_Click(sender As Object, e As EventArgs) Handles Btn_Chang_prd_ID.Click
        Dim oldProductId = txt_Prd_ID_OLD.Text.Trim()
        Dim newProductId = txt_Prd_ID_New.Text.Trim()

        If Not ValidateNewProductId(newProductId) Then
            Exit Sub
        End If

        ' The comparison ignores case, so changing "ab01" to "AB01" is treated as no change.
        If String.Equals(oldProductId, newProductId, StringComparison.OrdinalIgnoreCase) Then
            msg_confirm("หมายเลขสินค้าใหม่ตรงกับหมายเลขเดิมอยู่แล้ว", "แจ้งเตือน")
            txt_Prd_ID_New.Focus()
            txt_Prd_ID_New.SelectAll()
            Exit Sub
        End If

        If confirm("คุณต้องการ เปลี่ยนแปลงหมายเลขสินค้า จาก " & oldProductId & " เป็นหมายเลข " & newProductId & "   ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If

        ' The Finally block restores the cursor whether the update succeeds or fails.
        Cursor.Current = Cursors.WaitCursor

        Try
            UpdateProductIdEverywhere(oldProductId, newProductId)
            msg_ok("เปลี่ยนแปลงหมายเลขสินค้าสำเร็จ", "สำเร็จ")
            Me.Close()
            ' The product list is searched again only after this form has closed, so it shows the
            ' renamed ID.
            frm_Product.Search_Product()
        Catch ex As Exception
            ' By this point the transaction has been rolled back, and the message names the table
            ' that failed.
            msg_error(ex.Message, "ผิดพลาด")
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Function ValidateNewProductId(newProductId As String) As Boolean
        If newProductId = String.Empty Then
            txt_Prd_ID_New.Focus()
            msg_confirm("กรุณาตั้งชื่อหมายเลขสินค้าใหม่ !", "แจ้งเตือน")
            Return False
        End If

        If newProductId.Length > MaxProductIdLength Then
            msg_error("รหัสสินค้าต้องไม่เกิน " & MaxProductIdLength.ToString() & " ตัวอักษร", "ผิดพลาด")
            txt_Prd_ID_New.Focus()
            txt_Prd_ID_New.SelectAll()
            Return False
        End If

        ' Single quotes are doubled so the ID can sit inside the N'...' literals below; O'Neil
        ' becomes O''Neil.
        Dim escapedProductId As String = newProductId.Replace("'", "''")

        ' A product ID may not match any package ID in tb_Package.
        Sql = "select count (*) from tb_Package where PK_ID=N'" & escapedProductId & "'"
        If cmd_excuteScalar() > 0 Then
            msg_confirm("หมายเลขสินค้า ไม่ควรไปช้ำกันกัน รหัสแพ็คเกจ !", "แจ้งเตือน")
            txt_Prd_ID_New.Focus()
            txt_Prd_ID_New.SelectAll()
            Return False
        End If

        Sql = "select count (*) from tb_Product Where prd_ID=N'" & escapedProductId & "'"
        If cmd_excuteScalar() > 0 Then
            txt_Prd_ID_New.Focus()
            txt_Prd_ID_New.SelectAll()
            msg_error("หมายเลขสินค้านี้มีอยู่แล้ว คุณไม่สามารถเปลี่ยนหมายเลขสินค้าให้ซ้ำกันกับที่มีในระบบได้ !", "ผิดพลาด")
            Return False
        End If

        Return True
    End Function

    Private Sub UpdateProductIdEverywhere(oldProductId As String, newProductId As String)
        Dim connection = GetActiveConnection()
        ' The method closes only a connection it opened itself and leaves an already open shared
        ' connection open.
        Dim shouldClose = connection.State <> ConnectionState.Open

        Try
            If shouldClose Then
                connection.Open()
            End If

            ' If any table's update fails, the catch rolls back the earlier tables' updates and
            ' rethrows the error to the click handler.
            Using transaction = connection.BeginTransaction()
                Try
                    For Each tableName In ProductIdTables
                        UpdateProductIdInTable(connection, transaction, tableName, oldProductId, newProductId)
                    Next

                    transaction.Commit()
                Catch
                    transaction.Rollback()
                    Throw
                End Try
            End Using
        Finally
            If shouldClose AndAlso connection.State = ConnectionState.Open Then
                connection.Close()
            End If
        End Try
    End Sub

    Private Sub UpdateProductIdInTable(connection As SqlConnection, transaction As SqlTransaction, tableName As String, oldProductId As String, newProductId As String)
        ' The table name is concatenated into the query and always comes from ProductIdTables,
        ' while both IDs are sent as parameters.
        Dim query As String = "Update " & tableName & " Set Prd_ID=@NewPrdId where Prd_ID=@OldPrdId"

        Try
            Using cmd As New SqlCommand(query, connection, transaction)
                cmd.Parameters.AddWithValue("@NewPrdId", newProductId)
                cmd.Parameters.AddWithValue("@OldPrdId", oldProductId)
                cmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            ' The original error is kept as InnerException, and the new message names the table.
            Throw New Exception("แก้ไขข้อมูล " & tableName & " ไม่สำเร็จ !", ex)
        End Try
    End Sub

    Private Function GetActiveConnection() As SqlConnection
        ' An empty setting selects Cn, and any other value selects Cn2.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            Return Cn
        End If

        Return Cn2
    End Function

    Private Sub GenerateAutoId()
        Try
            ' The code is the yyMMdd prefix plus a 4-digit counter, 10 characters. Only today's
            ' 10-character codes of every shop with a numeric tail count; a highest tail of 7
            ' gives counter 0008. Past 9999 the counter grows to 5 digits, still within 13.
            Sql = "select format(Getdate(),'yyMMdd') as YYmmdd, isnull(max(cast(right(Prd_ID,4) as int)),0) as Maxid from tb_Product Where left(Prd_ID,6)=format(Getdate(),'yyMMdd') AND len(Prd_ID)=10 AND isnumeric(right(Prd_ID,4))=1"
            ' This path reads the prefix and the highest counter in one query; if it throws, the
            ' catch reads them with two separate queries. A highest counter of 12 gives the prefix
            ' followed by 0013.
            Dim ds As DataTable = cmd_excuteTeDataTable()
            Dim datePrefix As String = ds.Rows(0)("YYmmdd")
            Dim maxNumber As Integer = ds.Rows(0)("Maxid") + 1
            Dim productId As String = datePrefix & maxNumber.ToString.PadLeft(4, "0"c)
            txt_Prd_ID_New.Text = LimitProductIdLength(productId)
        Catch ex As Exception
            ' This fallback does the same calculation as the Try block, but as two queries.
            Sql = "select format(Getdate(),'yyMMdd') as YYmmdd"
            Dim ds As DataTable = cmd_excuteTeDataTable()
            Dim datePrefix As String = ds.Rows(0)("YYmmdd")
            Sql = "select isnull(max(cast(right(Prd_ID,4) as int)),0) from tb_Product Where left(Prd_ID,6)=format(Getdate(),'yyMMdd') AND len(Prd_ID)=10 AND isnumeric(right(Prd_ID,4))=1"
            Dim maxNumber As Integer = cmd_excuteScalar() + 1
            Dim productId As String = datePrefix & maxNumber.ToString.PadLeft(4, "0"c)
            txt_Prd_ID_New.Text = LimitProductIdLength(productId)
        End Try
    End Sub

    Private Function LimitProductIdLength(productId As String) As String
        ' Null or blank input returns an empty string. Other input is trimmed and then cut to its
        ' first 13 characters, so a 15-character value keeps its first 13.
        If String.IsNullOrWhiteSpace(productId) Then
            Return String.Empty
        End If

        Dim trimmedProductId = productId.Trim()

        If trimmedProductId.Length > MaxProductIdLength Then
            Return trimmedProductId.Substring(0, MaxProductIdLength)
        End If

        Return trimmedProductId
    End Function

End Class
