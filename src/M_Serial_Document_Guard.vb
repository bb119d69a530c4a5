''' <summary>
''' Decides whether a receive, sale or transfer document is a serial document and, if so, keeps it
''' viewable and printable but not editable. IsSerialDocument is the single test, run on its own
''' connection or inside a caller's transaction. AssertSerialDocumentEditable turns the test into an
''' exception, and ConfigureSerialDocumentMenu relabels menu items. ShowGuardedSerialDocument opens
''' a form with LockSerialDocumentControls disabling its editors until the dialog closes. Two
''' readers return a sale's grouped lines and its serial lines.
''' </summary>
Module M_Serial_Document_Guard
    Friend Const SerialDocumentLockedMessage As String =
        "บิลมีสินค้า Serial และบันทึกแล้ว เปิดดูและพิมพ์ได้ แต่แก้ไข ลบ หรือย้อนสถานะไม่ได้"

    Friend Function IsSerialDocument(kind As String, shop As String, bill As String,
                                     Optional db As SqlClient.SqlConnection = Nothing,
                                     Optional tx As SqlClient.SqlTransaction = Nothing) As Boolean
        If String.IsNullOrWhiteSpace(shop) OrElse String.IsNullOrWhiteSpace(bill) Then
            Throw New InvalidOperationException("ระบุสาขาและเลขเอกสารให้ครบก่อนตรวจสอบบิล")
        End If
        ' Without a connection it opens one and calls itself without a transaction, so this path
        ' never adds lock hints.
        If db Is Nothing Then
            Using newDb As New SqlClient.SqlConnection(M_Serial_Claim.ClaimConnectionText())
                newDb.Open()
                Return IsSerialDocument(kind, shop, bill, newDb)
            End Using
        End If

        If kind <> "RCV" AndAlso kind <> "SALE" AndAlso kind <> "TRF" Then Throw New InvalidOperationException("ประเภทเอกสารไม่ถูกต้อง")

        ' Inside a caller's transaction, the UPDLOCK and HOLDLOCK hints hold the checked lines
        ' until commit, so the answer stays valid for the rest of that transaction.
        Dim whereLock = If(tx Is Nothing, "", " WITH(UPDLOCK,HOLDLOCK)")
        Dim lineTable = If(kind = "TRF", "TB_Bil_Tranfer_Sub", "TB_BilS_in_Out")
        Dim shopField = If(kind = "TRF", "BilS_Shop_ID1", "BilS_Shop_ID")
        ' A document counts as serial if any line belongs to the serial-stock product type or has
        ' a serial other than blank or "-". The LEFT JOIN lets lines with no product row still
        ' match on their serial.
        Dim sql = "SELECT CASE WHEN EXISTS(SELECT 1 FROM " & lineTable & " l" & whereLock &
                  " LEFT JOIN TB_Product p ON p.P_ID=l.BilS_Prd_ID WHERE l." & shopField & "=@shop AND l.BilS_ID=@bill" &
                  " AND (p.P_Type=N'สต็อกซีเรียลนัมเบอร์' OR NULLIF(NULLIF(LTRIM(RTRIM(l.BilS_SN)),N''),N'-') IS NOT NULL)) THEN 1 ELSE 0 END"
        Using cmd As New SqlClient.SqlCommand(sql, db, tx)
            cmd.Parameters.AddWithValue("@shop", shop.Trim())
            cmd.Parameters.AddWithValue("@bill", bill.Trim())
            Return Convert.ToInt32(cmd.ExecuteScalar()) = 1
        End Using
    End Function

    Friend Sub AssertSerialDocumentEditable(kind As String, shop As String, bill As String,
                                            Optional db As SqlClient.SqlConnection = Nothing,
                                            Optional tx As SqlClient.SqlTransaction = Nothing)
        If IsSerialDocument(kind, shop, bill, db, tx) Then
            Throw New InvalidOperationException(SerialDocumentLockedMessage)
        End If
    End Sub

    Friend Function ReadSaleDocumentLines(shop As String, bill As String) As DataTable
        ' Sums quantity out per product, price and discount, so several serial lines of one
        ' product at one price come back as a single row. The price falls back from unit price to
        ' BilS_PriceS and then to 0.
        Return M_Serial_Claim.ClaimQuery("SELECT l.BilS_ID,l.BilS_Prd_ID,p.P_Name,p.P_Unit,SUM(l.BilS_Qty_Out) AS BilS_Qty_Out,
            COALESCE(l.BilS_PriceS_Unit,l.BilS_PriceS,0) AS BilS_PriceS_Unit,
            COALESCE(l.BilS_Dis_Per,0) AS BilS_Dis_Per,COALESCE(l.BilS_Dis_Bath,0) AS BilS_Dis_Bath
            FROM TB_BilS_in_Out l JOIN TB_Product p ON p.P_ID=l.BilS_Prd_ID WHERE l.BilS_Shop_ID=@shop AND l.BilS_ID=@bill
            GROUP BY l.BilS_ID,l.BilS_Prd_ID,p.P_Name,p.P_Unit,COALESCE(l.BilS_PriceS_Unit,l.BilS_PriceS,0),COALESCE(l.BilS_Dis_Per,0),COALESCE(l.BilS_Dis_Bath,0)
            ORDER BY l.BilS_Prd_ID", "@shop", shop, "@bill", bill)
    End Function

    Friend Function ReadSaleDocumentSerials(shop As String, bill As String) As DataTable
        ' Uses the same serial test as IsSerialDocument, returns one row per line, and orders the
        ' rows by product and then by serial.
        Return M_Serial_Claim.ClaimQuery("SELECT l.BilS_Prd_ID,p.P_Name,l.BilS_SN,COALESCE(l.BilS_PriceS_Unit,l.BilS_PriceS,0) AS BilS_PriceS_Unit
            FROM TB_BilS_in_Out l JOIN TB_Product p ON p.P_ID=l.BilS_Prd_ID WHERE l.BilS_Shop_ID=@shop AND l.BilS_ID=@bill
            AND (p.P_Type=N'สต็อกซีเรียลนัมเบอร์' OR NULLIF(NULLIF(LTRIM(RTRIM(l.BilS_SN)),N''),N'-') IS NOT NULL)
            ORDER BY l.BilS_Prd_ID,l.BilS_SN", "@shop", shop, "@bill", bill)
    End Function

    Friend Function ConfigureSerialDocumentMenu(kind As String, bill As String, openMenu As ToolStripMenuItem, printMenu As ToolStripMenuItem) As Boolean
        Try
            ' Any kind other than TRF or RCV reads the sale head table. A bill that matches zero
            ' or several head rows is rejected before the shop is taken from it.
            Dim tableName = If(kind = "TRF", "TB_Bil_Tranfer", If(kind = "RCV", "TB_Bil_RCV", "TB_Bil_Sale"))
            Dim shopField = If(kind = "TRF", "Bil_Shop_ID1", "Bil_Shop_ID")
            Dim head = M_Serial_Claim.ClaimQuery("SELECT " & shopField & " AS Shop_ID FROM " & tableName & " WHERE Bil_ID=@bill", "@bill", bill)
            If head.Rows.Count <> 1 Then Throw New InvalidOperationException("เลขบิลไม่ชัดเจนหรือไม่พบข้อมูล")
            ' A non-serial bill only gets the edit label, and its menu Enabled states are left
            ' unchanged.
            If Not IsSerialDocument(kind, Convert.ToString(head.Rows(0)("Shop_ID")), bill) Then
                openMenu.Text = "1. Return แก้ไขเอกสาร"
                Return False
            End If
            openMenu.Text = "1. เปิดดูเอกสาร Serial (ล็อกการแก้ไข)"
            openMenu.Enabled = True
            printMenu.Enabled = True
            Return True
        Catch ex As Exception
            openMenu.Enabled = False
            openMenu.Text = "1. ตรวจสอบบิลไม่สำเร็จ กรุณาเปิดใหม่"
            Return True
        End Try
    End Function

    Friend Sub ShowGuardedSerialDocument(form As Form, kind As String, shop As String, bill As String)
        Dim isSerial As Boolean
        Try
            ' If the check fails, the user sees the error and the form is not shown at all.
            isSerial = IsSerialDocument(kind, shop, bill)
        Catch ex As Exception
            M_cd.msg_confirm("ตรวจสอบสิทธิ์แก้ไขบิลไม่สำเร็จ กรุณาเปิดใหม่: " & ex.Message, "แจ้งเตือน")
            Return
        End Try
        If Not isSerial Then
            form.ShowDialog()
            Return
        End If

        Dim restores As New List(Of Action)
        ' Locking runs on Shown, after the form's Load work has set up its controls. Each change
        ' adds an undo action to restores.
        Dim shownHandler As EventHandler = Sub(sender As Object, args As EventArgs)
                                               Dim titleBeforeGuard = form.Text
                                               form.Text = titleBeforeGuard & " · ดูเอกสาร Serial (ล็อกการแก้ไข)"
                                               restores.Add(Sub() form.Text = titleBeforeGuard)
                                               LockSerialDocumentControls(form, restores)
                                           End Sub
        AddHandler form.Shown, shownHandler
        Try
            form.ShowDialog()
        Finally
            RemoveHandler form.Shown, shownHandler
            For Each restore In restores
                restore()
            Next
        End Try
    End Sub

    Friend Sub LockSerialDocumentControls(parent As Control, restore As List(Of Action))
        For Each child As Control In parent.Controls
            Dim name = child.Name.ToLowerInvariant()
            ' A button stays enabled only when its name contains print, ptrin, preview, close or
            ' exit, or its text contains the print or close words. For example, btnPrint stays
            ' usable while btnSave is disabled.
            Dim isButton = TypeOf child Is ButtonBase OrElse TypeOf child Is DevExpress.XtraEditors.SimpleButton
            Dim isAllowedNavigation = name.Contains("print") OrElse name.Contains("ptrin") OrElse name.Contains("preview") OrElse
                name.Contains("close") OrElse name.Contains("exit") OrElse child.Text.Contains("พิมพ์") OrElse child.Text.Contains("ปิด")

            ' Grids stay enabled so the user can still scroll, but become read-only with adding
            ' and deleting turned off.
            If TypeOf child Is DataGridView Then
                Dim grid = DirectCast(child, DataGridView)
                Dim oldReadOnly = grid.ReadOnly
                Dim oldAllowAdd = grid.AllowUserToAddRows
                Dim oldAllowDelete = grid.AllowUserToDeleteRows
                grid.ReadOnly = True
                grid.AllowUserToAddRows = False
                grid.AllowUserToDeleteRows = False
                restore.Add(Sub()
                                grid.ReadOnly = oldReadOnly
                                grid.AllowUserToAddRows = oldAllowAdd
                                grid.AllowUserToDeleteRows = oldAllowDelete
                            End Sub)
            ElseIf (isButton AndAlso Not isAllowedNavigation) OrElse TypeOf child Is TextBoxBase OrElse TypeOf child Is ComboBox _
                OrElse TypeOf child Is DateTimePicker OrElse TypeOf child Is DevExpress.XtraEditors.BaseEdit OrElse TypeOf child Is CheckBox _
                OrElse TypeOf child Is RadioButton Then
                Dim oldEnabled = child.Enabled
                child.Enabled = False
                restore.Add(Sub() child.Enabled = oldEnabled)
            Else
                ' Controls that are not locked, including allowed buttons and containers, are
                ' searched for children. Disabled controls are not searched, because disabling a
                ' parent already disables its children.
                LockSerialDocumentControls(child, restore)
            End If
        Next
    End Sub
End Module
