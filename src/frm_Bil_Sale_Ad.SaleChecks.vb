' Checks a sale bill's serial-numbered lines against the database before saving, and manages the
' consumer-or-reseller audience choice that applies when warranty features are on.
' ValidateSerialSaleStock opens a connection from SaleConnectionText and applies the shop-cycle
' scope. It then passes control to AssertSerialSaleStock, which queries each selected serial
' through SaleTable and SaleCommand and throws InvalidOperationException on the first failure.
' ConfigureSaleFeatures runs on Load and shows or hides the audience controls. LoadSaleAudience
' runs later on Shown, resets the audience, and for a bill being edited reads back the stored
' choice.
Imports System.Data.SqlClient
Partial Public Class frm_Bil_Sale_Ad
    Inherits DevExpress.XtraEditors.XtraForm

    Friend Sub ValidateSerialSaleStock(ByVal product As String, ByVal quantity As Double, ByVal editing As Boolean)
        Using db As New SqlConnection(SaleConnectionText())
            db.Open()
            M_Shop_Cycle.ApplyShopCycleScope(db, M_Shop_Cycle.ResolveCycleActor(db), False)
            AssertSerialSaleStock(db, Nothing, product, quantity, Txt_Shop_ID.Text.Trim(), Txt_Bil_ID.Text.Trim(), editing)
        End Using
    End Sub

    Private Sub AssertSerialSaleStock(ByVal db As SqlConnection, ByVal transaction As SqlTransaction, ByVal product As String, ByVal quantity As Double, ByVal shop As String, ByVal bill As String, ByVal editing As Boolean)
        ' Column 1 of each ListView2 row holds the product ID and column 3 holds the serial.
        Dim rows = ListView2.Items.Cast(Of ListViewItem).Where(Function(line) line.SubItems(1).Text = product).ToArray()

        ' Each unit needs its own serial row, so quantity must equal the row count. Three units
        ' with two rows throws, and 2.5 units can never equal a whole count.
        If quantity <= 0 OrElse quantity <> rows.Length Then
            Throw New InvalidOperationException("จำนวนขายต้องตรงกับจำนวน Serial ที่เลือก: " & product)
        End If

        ' Claim holds are counted only when warranty features are on. Otherwise ClaimHeld is the
        ' literal 0 and never blocks a sale.
        Dim warrantyHoldSql As String = If(
            M_Stock_Read.WarrantyFeaturesEnabled(db.Database),
            "(SELECT COUNT(*) FROM TB_Bil_Claim_head_sub c WHERE c.BilS_SN=@sn AND c.BilS_Status IN(N'ส่งเคลม',N'รับเคลม',N'เคลมลูกค้า'))",
            "0")

        ' Duplicates are found without regard to case, so "ab1" and "AB1" count as the same
        ' serial.
        Dim serials As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
        For Each line In rows
            Dim serial As String = line.SubItems(3).Text.Trim()
            If serial = "" OrElse Not serials.Add(serial) Then
                Throw New InvalidOperationException("Serial ว่างหรือซ้ำในรายการขาย: " & product)
            End If

            ' One query runs per serial. When editing, PieceBalance leaves out this bill's own
            ' movements, so a serial already sold on this bill still nets to one piece.
            ' CurrentSale counts this bill's outgoing row for the serial.
            Dim serialRows = SaleTable(db, transaction, "SELECT sn.PSN_Shop_ID,sn.PSN_P_ID,sn.PSN_Status,
                (SELECT COUNT(*) FROM TB_Product_SN WHERE PSN_SN=@sn) AS IdentityCount,
                (SELECT COALESCE(SUM(COALESCE(l.BilS_Qty_in,0)-COALESCE(l.BilS_Qty_Out,0)),0)
                 FROM TB_BilS_in_Out l WHERE l.BilS_Shop_ID=@shop AND l.BilS_Prd_ID=@product AND l.BilS_SN=@sn AND (@editing=0 OR l.BilS_ID<>@bill)) AS PieceBalance,
                (SELECT COUNT(*) FROM TB_BilS_in_Out l WHERE l.BilS_Shop_ID=@shop AND l.BilS_ID=@bill AND l.BilS_Prd_ID=@product AND l.BilS_SN=@sn AND l.BilS_Qty_Out=1) AS CurrentSale,
                (SELECT COUNT(*) FROM TB_Bil_Tranfer h JOIN TB_Bil_Tranfer_Sub d ON d.BilS_ID=h.Bil_ID AND d.BilS_Shop_ID1=h.Bil_Shop_ID1
                 WHERE h.Bil_Shop_ID1=@shop AND h.Bil_Status=N'โอนสินค้า' AND d.BilS_SN=@sn) AS TransferHeld,
                " & warrantyHoldSql & " AS ClaimHeld
                FROM TB_Product_SN sn WHERE sn.PSN_SN=@sn", "@sn", serial, "@shop", shop, "@product", product, "@bill", bill, "@editing", editing)

            ' Zero rows means the serial is unknown, and more than one means it is stored twice.
            If serialRows.Rows.Count <> 1 Then
                Throw New InvalidOperationException("Serial หายหรือซ้ำในสต็อก: " & serial)
            End If
            Dim serialRow = serialRows.Rows(0)
            ' Shop and product are compared as exact strings, unlike the case-insensitive
            ' duplicate check above.
            If CInt(serialRow("IdentityCount")) <> 1 OrElse Convert.ToString(serialRow("PSN_Shop_ID")) <> shop OrElse Convert.ToString(serialRow("PSN_P_ID")) <> product Then
                Throw New InvalidOperationException("Serial ไม่ตรงกับสินค้า หรือไม่ได้อยู่สาขานี้: " & serial)
            End If

            Dim status As String = Convert.ToString(serialRow("PSN_Status"))
            ' A serial is sellable when its status is the first literal. While editing, a serial
            ' already marked with the second status also passes if this same bill sold it, so a
            ' bill can be saved again.
            Dim available As Boolean = status = "รับเข้า" OrElse (editing AndAlso status = "ขาย" AndAlso CInt(serialRow("CurrentSale")) = 1)
            If Not available Then
                Throw New InvalidOperationException("Serial ไม่อยู่ในสถานะพร้อมขาย: " & serial)
            End If

            ' A serial received once with no outgoing movement gives 1 - 0 = 1. A serial sold on
            ' another bill nets 0 and is rejected.
            If CDbl(serialRow("PieceBalance")) <> 1 Then
                Throw New InvalidOperationException("ยอดรับเข้าและจ่ายออกของ Serial ไม่ตรงกับหนึ่งชิ้น กรุณาตรวจสอบ: " & serial)
            End If
            ' A pending transfer out of this shop, or a claim in any listed status, blocks the
            ' sale.
            If CInt(serialRow("TransferHeld")) <> 0 OrElse CInt(serialRow("ClaimHeld")) <> 0 Then
                Throw New InvalidOperationException("Serial ถูกพักไว้ ไม่สามารถขายได้: " & serial)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Returns True when warranty features are off or one option is checked. Otherwise it warns the
    ''' user and returns False, including when the controls do not exist.
    ''' </summary>
    Private Function ValidateSaleAudience() As Boolean
        If Not M_Stock_Read.WarrantyFeaturesEnabled(Nothing) Then Return True
        If saleConsumer IsNot Nothing AndAlso (saleConsumer.Checked OrElse saleReseller.Checked) Then Return True
        M_cd.msg_confirm("กรุณาเลือกประเภทการขาย: ผู้บริโภค หรือร้านค้าเพื่อขายต่อ", "แจ้งเตือน")
        Return False
    End Function

    Private Function SaleConnectionText() As String
        ' An empty switch setting reuses the shared connection's string. Otherwise the string is
        ' built from stored settings with SQL login credentials.
        If My.Settings.Swicht_ConnectionString_Control = "" Then Return M_cd.Cn.ConnectionString
        Return New SqlConnectionStringBuilder With
            {.DataSource = My.Settings.ServerName_Cn_Control,
             .InitialCatalog = My.Settings.Databass_Cn_Control,
             .UserID = My.Settings.UserName_Cn_Control,
             .Password = My.Settings.Password_Cn_Control}.ConnectionString
    End Function

    Private Sub LoadSaleAudience(sender As Object, e As EventArgs) Handles Me.Shown
        ResetSaleAudience()
        ' The stored audience is read only for an existing bill opened in edit mode, which is
        ' identified by the save button's text.
        If Not M_Stock_Read.WarrantyFeaturesEnabled(Nothing) OrElse Txt_Bil_ID.Text = "" OrElse btn_Save.Text <> "แก้ไขข้อมูล" Then Return
        Try
            Using db As New SqlConnection(SaleConnectionText())
                db.Open()
                M_Shop_Cycle.ApplyShopCycleScope(db, M_Shop_Cycle.ResolveCycleActor(db), False)
                ' The IF OBJECT_ID guard avoids an error when the table is absent. With no table
                ' or no row, the value becomes empty and both options end up unchecked.
                Using cmd As New SqlCommand("IF OBJECT_ID('dbo.TB_AW_Sale_Context','U') IS NOT NULL SELECT Audience FROM TB_AW_Sale_Context WHERE Shop_ID=@shop AND Bill_ID=@bill", db)
                    cmd.Parameters.AddWithValue("@shop", Txt_Shop_ID.Text)
                    cmd.Parameters.AddWithValue("@bill", Txt_Bil_ID.Text)
                    Dim value As String = Convert.ToString(cmd.ExecuteScalar())
                    saleConsumer.Checked = value = "CONSUMER"
                    saleReseller.Checked = value = "RESELLER"
                End Using
            End Using
        Catch ex As Exception
            ' Load errors are reported to the user rather than rethrown, so the form stays open.
            M_cd.msg_confirm("โหลดประเภทขายไม่สำเร็จ กรุณาตรวจระบบประกันก่อนบันทึก: " & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

    ''' <summary>
    ''' Load fires before Shown, so visibility is set before LoadSaleAudience fills values.
    ''' </summary>
    Private Sub ConfigureSaleFeatures(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim enabled = M_Stock_Read.WarrantyFeaturesEnabled(Nothing)
        saleAudienceLabel.Visible = enabled
        saleConsumer.Visible = enabled
        saleConsumer.Enabled = enabled
        saleReseller.Enabled = enabled
        If Not enabled Then
            ' The reseller option's visibility is changed only when the features are off.
            saleReseller.Visible = False
            saleAudienceTip.RemoveAll()
        End If
    End Sub

    Private Sub ResetSaleAudience()
        If saleConsumer Is Nothing Then Return
        saleConsumer.Checked = True
        saleReseller.Checked = False
    End Sub

    ''' <summary>
    ''' values alternates parameter name and value, so an odd count indexes past the end.
    ''' transaction may be Nothing when no transaction is in use.
    ''' </summary>
    Private Function SaleCommand(ByVal db As SqlConnection, ByVal transaction As SqlTransaction, ByVal text As String, ByVal ParamArray values() As Object) As SqlCommand
        Dim cmd As New SqlCommand(text, db, transaction) With {.CommandTimeout = 120}
        For i As Integer = 0 To values.Length - 1 Step 2
            cmd.Parameters.AddWithValue(CStr(values(i)), values(i + 1))
        Next
        Return cmd
    End Function

    ''' <summary>
    ''' The connection must already be open. The filled table stays usable after the command and
    ''' adapter are disposed.
    ''' </summary>
    Private Function SaleTable(ByVal db As SqlConnection, ByVal transaction As SqlTransaction, ByVal text As String, ByVal ParamArray values() As Object) As DataTable
        Using cmd As SqlCommand = SaleCommand(db, transaction, text, values)
            Using adapter As New SqlDataAdapter(cmd)
                Dim table As New DataTable()
                adapter.Fill(table)
                Return table
            End Using
        End Using
    End Function

End Class
