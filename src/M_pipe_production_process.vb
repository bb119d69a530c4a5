' Defines the status vocabulary for pipe production, customer orders, sales, invoices (IV),
' billing and receipts, and converts between stored codes and the text shown in lists. Sale, IV,
' billing and receipt statuses each have a list builder plus a Display and a Code converter that
' accept either form. Production and customer order statuses are stored directly as their text.
' The refresh routines recompute customer order header and item statuses from production output
' and sold quantities, using the caller's SqlConnection and SqlTransaction so every read and write
' belongs to the caller's unit of work. The HasActive and Is checks put SQL into the shared
' M_cd.Sql, run it through M_cd.cmd_excuteScalar, and report whether dependent documents exist.
Imports System.Data.SqlClient

Module M_pipe_production_process
    ''' <summary>
    ''' Cut and roll production are told apart by a document type code, a process type text and a
    ''' process group code.
    ''' </summary>
    Friend Const PipeProductionDocTypeCut As String = "PIPE_PRODUCTION_CUT"
    Friend Const PipeProductionDocTypeRoll As String = "PIPE_PRODUCTION_ROLL"
    Friend Const PipeProcessTypeCut As String = "ตัด"
    Friend Const PipeProcessTypeRoll As String = "รีดลดขนาด"
    Friend Const PipeProductionProcessGroupCut As String = "CUT"
    Friend Const PipeProductionProcessGroupRoll As String = "ROLL"
    ''' <summary>
    ''' Production header statuses are stored and compared as this text itself. Cut and roll each
    ''' have their own draft and completed text but share one cancelled text, which is the same
    ''' string as the cancellation literal used throughout the SQL below.
    ''' </summary>
    Friend Const PipeProductionStatusDraft As String = "รอตัด"
    Friend Const PipeProductionStatusCompleted As String = "ตัดเสร็จ"
    Friend Const PipeProductionStatusCancelled As String = "ยกเลิก"
    Friend Const PipeRollProductionStatusDraft As String = "รอรีด"
    Friend Const PipeRollProductionStatusCompleted As String = "รีดเสร็จ"
    ''' <summary>
    ''' Customer order header and item statuses are also stored as text. Waiting, InProgress and
    ''' Completed come from production through UpdateCustomerOrderHeaderStatusFromItems. ReadyToShip
    ''' and Delivered come from sales through GetPipeCustomerOrderDeliveryStatus, and the production
    ''' refresh never overwrites them.
    ''' </summary>
    Friend Const PipeCustomerOrderStatusWaiting As String = "รอผลิต"
    Friend Const PipeCustomerOrderStatusInProgress As String = "กำลังผลิต"
    Friend Const PipeCustomerOrderStatusCompleted As String = "ผลิตเสร็จ"
    Friend Const PipeCustomerOrderStatusReadyToShip As String = "รอส่งมอบ"
    Friend Const PipeCustomerOrderStatusDelivered As String = "ส่งมอบแล้ว"
    Friend Const PipeCustomerOrderStatusCancelled As String = "ยกเลิก"
    ''' <summary>
    ''' Sale statuses are stored as these uppercase codes, since the SQL filters sale_status against
    ''' them. They are shown through the matching Text constants below.
    ''' </summary>
    Friend Const PipeSaleStatusDraft As String = "DRAFT"
    Friend Const PipeSaleStatusOpen As String = "OPEN"
    Friend Const PipeSaleStatusPartial As String = "PARTIAL"
    Friend Const PipeSaleStatusCompleted As String = "COMPLETED"
    Friend Const PipeSaleStatusCancelled As String = "CANCELLED"
    ''' <summary>
    ''' Display texts repeat across families. Every cancelled text is the same string, and the draft
    ''' texts of sale, billing, receipt and IV match. The sale open, partial and completed texts
    ''' also equal the IV ones. A display text alone therefore does not identify its family, so it
    ''' must be converted with the converter of the family it came from.
    ''' </summary>
    Friend Const PipeSaleStatusDraftText As String = "ร่าง"
    Friend Const PipeSaleStatusOpenText As String = "รอออกIV"
    Friend Const PipeSaleStatusPartialText As String = "ออกIVบางส่วน"
    Friend Const PipeSaleStatusCompletedText As String = "ออกIVครบ"
    Friend Const PipeSaleStatusCancelledText As String = "ยกเลิก"
    ''' <summary>
    ''' Billing codes follow the same code-plus-text pattern as sales.
    ''' HasActiveBillingForPipeInvoice excludes only billing headers whose status equals the
    ''' cancelled code.
    ''' </summary>
    Friend Const PipeBillingStatusDraft As String = "DRAFT"
    Friend Const PipeBillingStatusBilled As String = "BILLED"
    Friend Const PipeBillingStatusPartialPaid As String = "PARTIAL_PAID"
    Friend Const PipeBillingStatusPaid As String = "PAID"
    Friend Const PipeBillingStatusCancelled As String = "CANCELLED"
    Friend Const PipeBillingStatusDraftText As String = "ร่าง"
    Friend Const PipeBillingStatusBilledText As String = "วางบิลแล้ว"
    Friend Const PipeBillingStatusPartialPaidText As String = "ชำระบางส่วน"
    Friend Const PipeBillingStatusPaidText As String = "ชำระครบแล้ว"
    Friend Const PipeBillingStatusCancelledText As String = "ยกเลิก"
    Friend Const PipeReceiptStatusDraft As String = "DRAFT"
    Friend Const PipeReceiptStatusReceived As String = "RECEIVED"
    Friend Const PipeReceiptStatusCancelled As String = "CANCELLED"
    Friend Const PipeReceiptStatusDraftText As String = "ร่าง"
    Friend Const PipeReceiptStatusReceivedText As String = "รับเงินแล้ว"
    Friend Const PipeReceiptStatusCancelledText As String = "ยกเลิก"
    ''' <summary>
    ''' Output types classify each production output row. Only PipeOutputTypeProduct with a positive
    ''' quantity counts toward completing a customer order item in MarkCompletedCustomerOrderItems.
    ''' </summary>
    Friend Const PipeOutputTypeProduct As String = "สินค้าดี"
    Friend Const PipeOutputTypeJoint As String = "ท่อข้อต่อ"
    Friend Const PipeOutputTypeBroken As String = "ท่อแตก"
    Friend Const PipeOutputTypeDefective As String = "ท่อตำหนิ"
    Friend Const PipeOutputTypeWaste As String = "เศษ/ของเสีย"
    ''' <summary>
    ''' IV statuses add PAID to the sale set. PAID appears in the IV display list and in both IV
    ''' converters but not in GetPipeIVStatusEditItems.
    ''' </summary>
    Friend Const PipeIVStatusDraft As String = "DRAFT"
    Friend Const PipeIVStatusOpen As String = "OPEN"
    Friend Const PipeIVStatusPartial As String = "PARTIAL"
    Friend Const PipeIVStatusCompleted As String = "COMPLETED"
    Friend Const PipeIVStatusPaid As String = "PAID"
    Friend Const PipeIVStatusCancelled As String = "CANCELLED"
    Friend Const PipeIVStatusDraftText As String = "ร่าง"
    Friend Const PipeIVStatusOpenText As String = "รอออกIV"
    Friend Const PipeIVStatusPartialText As String = "ออกIVบางส่วน"
    Friend Const PipeIVStatusCompletedText As String = "ออกIVครบ"
    Friend Const PipeIVStatusPaidText As String = "รับชำระแล้ว"
    Friend Const PipeIVStatusCancelledText As String = "ยกเลิก"

    ''' <summary>
    ''' Picks the name to record for the current user, in this order: the login full name, the
    ''' full-name label on the main form, the login user name, and finally the operating-system user
    ''' name from Environment.UserName. For example, with no full name and a blank label but user
    ''' name "op1", it returns "op1".
    ''' </summary>
    Friend Function GetPipeCurrentAccountFullName() As String
        ' The user name is trimmed up front, with Nothing treated as empty, and is used only after
        ' both full-name sources fail.
        Dim userName As String = If(M_permiss.Login_username, "").Trim
        If If(M_permiss.Login_Fullname, "").Trim <> "" Then Return M_permiss.Login_Fullname.Trim
        ' Any exception from reading the main form or its label is swallowed, so the lookup falls
        ' through to the user name instead of failing.
        Try
            If Frm_main IsNot Nothing AndAlso Frm_main.Lbl_User_Ful_Name.Text.Trim <> "" Then Return Frm_main.Lbl_User_Ful_Name.Text.Trim
        Catch
        End Try
        If userName <> "" Then Return userName
        Return Environment.UserName
    End Function

    ''' <summary>
    ''' Returns a fixed order for selection lists: cut draft, cut completed, then the shared
    ''' cancelled text.
    ''' </summary>
    Friend Function GetPipeCutProductionStatuses() As Object()
        Return New Object() {PipeProductionStatusDraft, PipeProductionStatusCompleted, "ยกเลิก"}
    End Function

    ''' <summary>
    ''' Same shape as the cut list, using the roll draft and roll completed texts.
    ''' </summary>
    Friend Function GetPipeRollProductionStatuses() As Object()
        Return New Object() {PipeRollProductionStatusDraft, PipeRollProductionStatusCompleted, "ยกเลิก"}
    End Function

    ''' <summary>
    ''' includeAll adds one extra leading entry ahead of the five statuses, which are listed in
    ''' workflow order. GetPipeSaleStatusCode has no case for that entry and passes it back
    ''' unchanged, so callers need to test for it separately.
    ''' </summary>
    Friend Function GetPipeSaleStatusDisplayItems(Optional includeAll As Boolean = False) As Object()
        Dim items As New List(Of Object)
        If includeAll Then items.Add("ทั้งหมด")
        items.Add(PipeSaleStatusDraftText)
        items.Add(PipeSaleStatusOpenText)
        items.Add(PipeSaleStatusPartialText)
        items.Add(PipeSaleStatusCompletedText)
        items.Add(PipeSaleStatusCancelledText)
        Return items.ToArray
    End Function

    ''' <summary>
    ''' Maps a stored code to its text case-insensitively after trimming, so " open " becomes
    ''' PipeSaleStatusOpenText. Any other input, including text that is already a display value,
    ''' comes back trimmed, so calling it twice changes nothing; Nothing yields "".
    ''' </summary>
    Friend Function GetPipeSaleStatusDisplay(statusCodeOrText As String) As String
        Select Case (If(statusCodeOrText, "")).Trim.ToUpper
            Case PipeSaleStatusDraft
                Return PipeSaleStatusDraftText
            Case PipeSaleStatusOpen
                Return PipeSaleStatusOpenText
            Case PipeSaleStatusPartial
                Return PipeSaleStatusPartialText
            Case PipeSaleStatusCompleted
                Return PipeSaleStatusCompletedText
            Case PipeSaleStatusCancelled
                Return PipeSaleStatusCancelledText
            Case Else
                ' Returning the trimmed input means an unrecognised value is still shown rather
                ' than blanked.
                Return (If(statusCodeOrText, "")).Trim
        End Select
    End Function

    ''' <summary>
    ''' Inverse of GetPipeSaleStatusDisplay. Display text is matched exactly after trimming. If none
    ''' matches, a known code in any case is uppercased, so "partial" gives "PARTIAL". Unknown input
    ''' comes back trimmed rather than rejected.
    ''' </summary>
    Friend Function GetPipeSaleStatusCode(statusDisplayOrCode As String) As String
        Select Case (If(statusDisplayOrCode, "")).Trim
            Case PipeSaleStatusDraftText
                Return PipeSaleStatusDraft
            Case PipeSaleStatusOpenText
                Return PipeSaleStatusOpen
            Case PipeSaleStatusPartialText
                Return PipeSaleStatusPartial
            Case PipeSaleStatusCompletedText
                Return PipeSaleStatusCompleted
            Case PipeSaleStatusCancelledText
                Return PipeSaleStatusCancelled
            Case Else
                Dim compact As String = (If(statusDisplayOrCode, "")).Trim
                Select Case compact.ToUpper
                    Case PipeSaleStatusDraft, PipeSaleStatusOpen, PipeSaleStatusPartial, PipeSaleStatusCompleted, PipeSaleStatusCancelled
                        Return compact.ToUpper
                    Case Else
                        Return compact
                End Select
        End Select
    End Function

    ''' <summary>
    ''' Uses the same optional leading entry as the sale list, followed by the edit items and then
    ''' Paid.
    ''' </summary>
    Friend Function GetPipeIVStatusDisplayItems(Optional includeAll As Boolean = False) As Object()
        Dim items As New List(Of Object)
        If includeAll Then items.Add("ทั้งหมด")
        items.AddRange(GetPipeIVStatusEditItems.ToList)
        ' Appended after Cancelled, so Paid is the last item and exists only in this display list,
        ' not in the edit list.
        items.Add(PipeIVStatusPaidText)
        Return items.ToArray
    End Function

    Friend Function GetPipeIVStatusEditItems() As Object()
        Return New Object() {PipeIVStatusDraftText, PipeIVStatusOpenText, PipeIVStatusPartialText, PipeIVStatusCompletedText, PipeIVStatusCancelledText}
    End Function

    ''' <summary>
    ''' Works like GetPipeSaleStatusDisplay, with PAID added.
    ''' </summary>
    Friend Function GetPipeIVStatusDisplay(statusCodeOrText As String) As String
        Select Case (If(statusCodeOrText, "")).Trim.ToUpper
            Case PipeIVStatusDraft
                Return PipeIVStatusDraftText
            Case PipeIVStatusOpen
                Return PipeIVStatusOpenText
            Case PipeIVStatusPartial
                Return PipeIVStatusPartialText
            Case PipeIVStatusCompleted
                Return PipeIVStatusCompletedText
            Case PipeIVStatusPaid
                Return PipeIVStatusPaidText
            Case PipeIVStatusCancelled
                Return PipeIVStatusCancelledText
            Case Else
                Return (If(statusCodeOrText, "")).Trim
        End Select
    End Function

    ''' <summary>
    ''' Uses the same two-stage lookup as GetPipeSaleStatusCode. Because the IV open, partial and
    ''' completed texts equal the sale ones, the same text yields the same code in both converters.
    ''' </summary>
    Friend Function GetPipeIVStatusCode(statusDisplayOrCode As String) As String
        Select Case (If(statusDisplayOrCode, "")).Trim
            Case PipeIVStatusDraftText
                Return PipeIVStatusDraft
            Case PipeIVStatusOpenText
                Return PipeIVStatusOpen
            Case PipeIVStatusPartialText
                Return PipeIVStatusPartial
            Case PipeIVStatusCompletedText
                Return PipeIVStatusCompleted
            Case PipeIVStatusPaidText
                Return PipeIVStatusPaid
            Case PipeIVStatusCancelledText
                Return PipeIVStatusCancelled
            Case Else
                Dim compact As String = (If(statusDisplayOrCode, "")).Trim
                Select Case compact.ToUpper
                    Case PipeIVStatusDraft, PipeIVStatusOpen, PipeIVStatusPartial, PipeIVStatusCompleted, PipeIVStatusPaid, PipeIVStatusCancelled
                        Return compact.ToUpper
                    Case Else
                        Return compact
                End Select
        End Select
    End Function

    ''' <summary>
    ''' Lists billing statuses in the order draft, billed, partial paid, paid, cancelled, with the
    ''' optional leading entry first.
    ''' </summary>
    Friend Function GetPipeBillingStatusDisplayItems(Optional includeAll As Boolean = False) As Object()
        Dim items As New List(Of Object)
        If includeAll Then items.Add("ทั้งหมด")
        items.Add(PipeBillingStatusDraftText)
        items.Add(PipeBillingStatusBilledText)
        items.Add(PipeBillingStatusPartialPaidText)
        items.Add(PipeBillingStatusPaidText)
        items.Add(PipeBillingStatusCancelledText)
        Return items.ToArray
    End Function

    ''' <summary>
    ''' Code-to-text mapping with the same trimming, case folding and pass-through rules as the sale
    ''' version.
    ''' </summary>
    Friend Function GetPipeBillingStatusDisplay(statusCodeOrText As String) As String
        Select Case (If(statusCodeOrText, "")).Trim.ToUpper
            Case PipeBillingStatusDraft
                Return PipeBillingStatusDraftText
            Case PipeBillingStatusBilled
                Return PipeBillingStatusBilledText
            Case PipeBillingStatusPartialPaid
                Return PipeBillingStatusPartialPaidText
            Case PipeBillingStatusPaid
                Return PipeBillingStatusPaidText
            Case PipeBillingStatusCancelled
                Return PipeBillingStatusCancelledText
            Case Else
                Return (If(statusCodeOrText, "")).Trim
        End Select
    End Function

    ''' <summary>
    ''' Text-to-code mapping; PARTIAL_PAID must be given with its underscore to be recognised as a
    ''' code.
    ''' </summary>
    Friend Function GetPipeBillingStatusCode(statusDisplayOrCode As String) As String
        Select Case (If(statusDisplayOrCode, "")).Trim
            Case PipeBillingStatusDraftText
                Return PipeBillingStatusDraft
            Case PipeBillingStatusBilledText
                Return PipeBillingStatusBilled
            Case PipeBillingStatusPartialPaidText
                Return PipeBillingStatusPartialPaid
            Case PipeBillingStatusPaidText
                Return PipeBillingStatusPaid
            Case PipeBillingStatusCancelledText
                Return PipeBillingStatusCancelled
            Case Else
                Dim compact As String = (If(statusDisplayOrCode, "")).Trim
                Select Case compact.ToUpper
                    Case PipeBillingStatusDraft, PipeBillingStatusBilled, PipeBillingStatusPartialPaid, PipeBillingStatusPaid, PipeBillingStatusCancelled
                        Return compact.ToUpper
                    Case Else
                        Return compact
                End Select
        End Select
    End Function

    ''' <summary>
    ''' Lists receipt statuses in the order draft, received, cancelled, with the optional leading
    ''' entry first.
    ''' </summary>
    Friend Function GetPipeReceiptStatusDisplayItems(Optional includeAll As Boolean = False) As Object()
        Dim items As New List(Of Object)
        If includeAll Then items.Add("ทั้งหมด")
        items.Add(PipeReceiptStatusDraftText)
        items.Add(PipeReceiptStatusReceivedText)
        items.Add(PipeReceiptStatusCancelledText)
        Return items.ToArray
    End Function

    ''' <summary>
    ''' Same rules as the other Display converters, over the three receipt codes.
    ''' </summary>
    Friend Function GetPipeReceiptStatusDisplay(statusCodeOrText As String) As String
        Select Case (If(statusCodeOrText, "")).Trim.ToUpper
            Case PipeReceiptStatusDraft
                Return PipeReceiptStatusDraftText
            Case PipeReceiptStatusReceived
                Return PipeReceiptStatusReceivedText
            Case PipeReceiptStatusCancelled
                Return PipeReceiptStatusCancelledText
            Case Else
                Return (If(statusCodeOrText, "")).Trim
        End Select
    End Function

    ''' <summary>
    ''' Same two-stage lookup as the other Code converters; IsPipeReceiptFinal relies on it to
    ''' accept either stored form.
    ''' </summary>
    Friend Function GetPipeReceiptStatusCode(statusDisplayOrCode As String) As String
        Select Case (If(statusDisplayOrCode, "")).Trim
            Case PipeReceiptStatusDraftText
                Return PipeReceiptStatusDraft
            Case PipeReceiptStatusReceivedText
                Return PipeReceiptStatusReceived
            Case PipeReceiptStatusCancelledText
                Return PipeReceiptStatusCancelled
            Case Else
                Dim compact As String = (If(statusDisplayOrCode, "")).Trim
                Select Case compact.ToUpper
                    Case PipeReceiptStatusDraft, PipeReceiptStatusReceived, PipeReceiptStatusCancelled
                        Return compact.ToUpper
                    Case Else
                        Return compact
                End Select
        End Select
    End Function

    Friend Function GetPipeProductionOutputTypes() As Object()
        Return New Object() {PipeOutputTypeProduct, PipeOutputTypeJoint, PipeOutputTypeBroken, PipeOutputTypeDefective, PipeOutputTypeWaste}
    End Function

    ''' <summary>
    ''' Compares the trimmed text exactly and case-sensitively against the five output types.
    ''' PipeOutputTypeJoint with surrounding spaces matches; an empty string does not.
    ''' </summary>
    Friend Function IsPipeProductionOutputType(outputType As String) As Boolean
        Dim compact As String = outputType.Trim
        For Each t As Object In GetPipeProductionOutputTypes()
            If compact = t.ToString Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' Derives a sales-driven order status; cancelled orders and orders with no active items keep
    ''' their status. With 3 active items and 0 remaining, it returns Delivered. With 1 remaining
    ''' and some sales, it returns ReadyToShip. With 1 remaining, no sales, and a current status of
    ''' Delivered, it also returns ReadyToShip, stepping back after sales are cancelled. With 2
    ''' remaining, no sales, and Waiting, it stays Waiting.
    ''' </summary>
    Friend Function GetPipeCustomerOrderDeliveryStatus(currentStatus As String, activeItemCount As Integer, remainingItemCount As Integer, hasSales As Boolean) As String
        If currentStatus = "ยกเลิก" OrElse activeItemCount <= 0 Then Return currentStatus
        If remainingItemCount = 0 Then Return PipeCustomerOrderStatusDelivered
        If hasSales OrElse currentStatus = PipeCustomerOrderStatusDelivered Then Return PipeCustomerOrderStatusReadyToShip
        Return currentStatus
    End Function

    ''' <summary>
    ''' Recomputes delivery status, inside the caller's transaction, for every order touched by the
    ''' given items. A Nothing or empty list does nothing, and duplicate item IDs are read once.
    ''' Items with no row or a null order ID contribute no order.
    ''' </summary>
    Friend Sub RefreshCustomerOrderDeliveryStatusForItems(customerOrderItemIDs As List(Of Integer), activeConnection As SqlConnection, transaction As SqlTransaction)
        If customerOrderItemIDs Is Nothing OrElse customerOrderItemIDs.Count = 0 Then Exit Sub
        ' SortedSet removes duplicate order IDs and yields them in ascending order, so callers
        ' refreshing overlapping orders lock the headers in the same order.
        Dim orderIDs As New SortedSet(Of Integer)
        For Each itemID In customerOrderItemIDs.Distinct
            Using cmd As New SqlCommand("SELECT customer_order_id FROM tbl_pipe_customer_order_item WHERE customer_order_item_id = @item_id", activeConnection, transaction)
                cmd.Parameters.AddWithValue("@item_id", itemID)
                Dim orderObj As Object = cmd.ExecuteScalar
                If orderObj IsNot Nothing AndAlso Not IsDBNull(orderObj) Then orderIDs.Add(CInt(orderObj))
            End Using
        Next

        For Each orderID In orderIDs
            Dim currentStatus As String
            ' UPDLOCK with HOLDLOCK keeps an update lock on the header until the transaction ends,
            ' so two transactions cannot both read the old status and then overwrite each other's
            ' result. A missing header skips the order.
            Using cmd As New SqlCommand("SELECT ISNULL(order_status, N'') FROM tbl_pipe_customer_order_header WITH (UPDLOCK, HOLDLOCK) WHERE customer_order_id = @order_id", activeConnection, transaction)
                cmd.Parameters.AddWithValue("@order_id", orderID)
                Dim statusObj As Object = cmd.ExecuteScalar
                If statusObj Is Nothing OrElse IsDBNull(statusObj) Then Continue For
                currentStatus = statusObj.ToString
            End Using

            ' Cancelled orders are left alone here, and the UPDATE below repeats the same
            ' exclusion.
            If currentStatus = "ยกเลิก" Then Continue For

            Dim activeCount As Integer = 0
            Dim remainingCount As Integer = 0
            Dim hasSales As Boolean = False
            ' Counts the order's live items, meaning not cancelled and with quantity ordered above
            ' zero. Each item's sold quantity sums sale lines whose sale is neither cancelled nor
            ' draft. For example, ordered 10 with 4 on an OPEN sale and 6 on a DRAFT sale gives
            ' sold 4, so the item still counts as remaining and has_sales is 1. With no live
            ' items, COUNT gives 0 and ISNULL turns the null SUM and MAX into 0.
            Using cmd As New SqlCommand("
                SELECT COUNT(*) AS active_count,
                    ISNULL(SUM(CASE WHEN ISNULL(sold.quantity, 0) < itm.quantity_ordered THEN 1 ELSE 0 END), 0) AS remaining_count,
                    ISNULL(MAX(CASE WHEN ISNULL(sold.quantity, 0) > 0 THEN 1 ELSE 0 END), 0) AS has_sales
                FROM tbl_pipe_customer_order_item itm
                OUTER APPLY (
                    SELECT SUM(ISNULL(sit.quantity, 0)) AS quantity
                    FROM tbl_pipe_sale_item sit
                    INNER JOIN tbl_pipe_sale_header sh ON sh.sale_id = sit.sale_id
                    WHERE sit.customer_order_item_id = itm.customer_order_item_id
                      AND ISNULL(sh.sale_status, N'') NOT IN (@cancelled_sale, @draft_sale)
                ) sold
                WHERE itm.customer_order_id = @order_id
                  AND ISNULL(itm.item_status, N'') <> @cancelled_item
                  AND ISNULL(itm.quantity_ordered, 0) > 0
            ", activeConnection, transaction)
                cmd.Parameters.AddWithValue("@order_id", orderID)
                cmd.Parameters.AddWithValue("@cancelled_sale", PipeSaleStatusCancelled)
                cmd.Parameters.AddWithValue("@draft_sale", PipeSaleStatusDraft)
                cmd.Parameters.AddWithValue("@cancelled_item", "ยกเลิก")
                Using reader As SqlDataReader = cmd.ExecuteReader
                    ' An aggregate without GROUP BY returns one row, so the counters take the
                    ' query values and stay 0 only if nothing is read.
                    If reader.Read Then
                        activeCount = CInt(reader("active_count"))
                        remainingCount = CInt(reader("remaining_count"))
                        hasSales = CInt(reader("has_sales")) > 0
                    End If
                End Using
            End Using

            Dim newStatus As String = GetPipeCustomerOrderDeliveryStatus(currentStatus, activeCount, remainingCount, hasSales)
            ' An unchanged status skips the write, so updated_at moves only on a real change.
            If newStatus = currentStatus Then Continue For

            Using cmd As New SqlCommand("UPDATE tbl_pipe_customer_order_header SET order_status = @status, updated_at = GETDATE() WHERE customer_order_id = @order_id AND ISNULL(order_status, N'') <> @cancelled", activeConnection, transaction)
                cmd.Parameters.AddWithValue("@status", newStatus)
                cmd.Parameters.AddWithValue("@order_id", orderID)
                cmd.Parameters.AddWithValue("@cancelled", "ยกเลิก")
                cmd.ExecuteNonQuery()
            End Using
        Next
    End Sub

    ''' <summary>
    ''' Recomputes production-driven statuses for one order in a fixed sequence: reset linked items
    ''' to Waiting, promote items with posted good output to Completed, then derive the header from
    ''' the items. Resetting first means an item whose output was cancelled or returned to draft
    ''' drops back to Waiting instead of staying Completed.
    ''' </summary>
    Friend Sub RefreshCustomerOrderStatusFromProduction(customerOrderID As Integer, activeConnection As SqlConnection, transaction As SqlTransaction)
        If customerOrderID <= 0 Then Exit Sub

        Dim currentStatus As String = GetCustomerOrderStatus(customerOrderID, activeConnection, transaction)
        ' An empty status covers both a missing header and a blank status. ReadyToShip and
        ' Delivered belong to the sales side, so production changes do not pull an order back from
        ' them.
        If currentStatus = "" OrElse currentStatus = "ยกเลิก" OrElse currentStatus = PipeCustomerOrderStatusReadyToShip OrElse currentStatus = PipeCustomerOrderStatusDelivered Then Exit Sub

        ResetCustomerOrderProductionItemStatus(customerOrderID, activeConnection, transaction)
        MarkCompletedCustomerOrderItems(customerOrderID, activeConnection, transaction)
        UpdateCustomerOrderHeaderStatusFromItems(customerOrderID, activeConnection, transaction)
    End Sub

    ''' <summary>
    ''' Finds every customer order a production document refers to and refreshes each one within the
    ''' caller's transaction. A reference can come through the document's header, an output's
    ''' source_document_id, or an output's source_item_id pointing at an order item.
    ''' </summary>
    Friend Sub RefreshCustomerOrderStatusFromProductionDocument(productionID As Integer, activeConnection As SqlConnection, transaction As SqlTransaction)
        If productionID <= 0 Then Exit Sub

        Dim customerOrderIDs As New List(Of Integer)

        ' UNION removes duplicates and null links become 0, which the outer filter drops, so each
        ' positive order ID appears once.
        Using cmd As New SqlCommand("
            SELECT DISTINCT customer_order_id
            FROM (
                SELECT ISNULL(hdr.customer_order_id, 0) AS customer_order_id
                FROM tbl_pipe_production_header hdr
                WHERE hdr.production_id = @production_id

                UNION

                SELECT ISNULL(outp.source_document_id, 0) AS customer_order_id
                FROM tbl_pipe_production_output outp
                WHERE outp.production_id = @production_id

                UNION

                SELECT ISNULL(itm.customer_order_id, 0) AS customer_order_id
                FROM tbl_pipe_production_output outp
                INNER JOIN tbl_pipe_customer_order_item itm
                    ON outp.source_item_id = itm.customer_order_item_id
                WHERE outp.production_id = @production_id
            ) ref
            WHERE customer_order_id > 0
        ", activeConnection, transaction)
            cmd.Parameters.AddWithValue("@production_id", productionID)

            Using reader As SqlDataReader = cmd.ExecuteReader
                While reader.Read
                    Dim customerOrderID As Integer = CInt(reader("customer_order_id"))
                    ' Order IDs are kept in reader order with no repeats.
                    If customerOrderID > 0 AndAlso Not customerOrderIDs.Contains(customerOrderID) Then
                        customerOrderIDs.Add(customerOrderID)
                    End If
                End While
            End Using
        End Using

        For Each customerOrderID In customerOrderIDs
            RefreshCustomerOrderStatusFromProduction(customerOrderID, activeConnection, transaction)
        Next
    End Sub

    ''' <summary>
    ''' Returns the trimmed order status, or "" when the header row is missing or the status is
    ''' null; the caller treats "" as nothing to refresh.
    ''' </summary>
    Private Function GetCustomerOrderStatus(customerOrderID As Integer, activeConnection As SqlConnection, transaction As SqlTransaction) As String
        Using cmd As New SqlCommand("
            SELECT TOP(1) ISNULL(order_status, N'')
            FROM tbl_pipe_customer_order_header
            WHERE customer_order_id = @customer_order_id
        ", activeConnection, transaction)
            cmd.Parameters.AddWithValue("@customer_order_id", customerOrderID)
            Dim result As Object = cmd.ExecuteScalar
            If result Is Nothing OrElse IsDBNull(result) Then Return ""
            Return result.ToString.Trim
        End Using
    End Function

    ''' <summary>
    ''' Sets every non-cancelled item of the order back to PipeCustomerOrderStatusWaiting if it
    ''' needs production (production_required above 0) or has any linked output, whatever that
    ''' output's production status. MarkCompletedCustomerOrderItems then promotes the finished ones,
    ''' so the two must run in this sequence.
    ''' </summary>
    Private Sub ResetCustomerOrderProductionItemStatus(customerOrderID As Integer, activeConnection As SqlConnection, transaction As SqlTransaction)
        ' The item filter and link predicate here must cover every item counted in
        ' UpdateCustomerOrderHeaderStatusFromItems, because the header rollup assumes every item
        ' it counts was reset by this statement. An output links to an item by source_item_id.
        ' When source_item_id is empty or 0, it links by the same pipe_id plus the order ID on
        ' either the output's source_document_id or the production header.
        Using cmd As New SqlCommand("
            UPDATE tbl_pipe_customer_order_item
            SET item_status = @item_status
            WHERE customer_order_id = @customer_order_id
              AND ISNULL(item_status, N'') <> @cancelled_item
              AND (
                    ISNULL(production_required, 0) > 0
                    OR EXISTS (
                        SELECT 1
                        FROM tbl_pipe_production_header hdr
                        INNER JOIN tbl_pipe_production_output outp
                            ON hdr.production_id = outp.production_id
                        WHERE (
                                ISNULL(outp.source_item_id, 0) = tbl_pipe_customer_order_item.customer_order_item_id
                                OR (
                                    ISNULL(outp.source_item_id, 0) = 0
                                    AND outp.pipe_id = tbl_pipe_customer_order_item.pipe_id
                                    AND (
                                        ISNULL(outp.source_document_id, 0) = tbl_pipe_customer_order_item.customer_order_id
                                        OR ISNULL(hdr.customer_order_id, 0) = tbl_pipe_customer_order_item.customer_order_id
                                    )
                                )
                              )
                    )
                  )
        ", activeConnection, transaction)
            cmd.Parameters.AddWithValue("@item_status", PipeCustomerOrderStatusWaiting)
            cmd.Parameters.AddWithValue("@cancelled_item", "ยกเลิก")
            cmd.Parameters.AddWithValue("@customer_order_id", customerOrderID)
            cmd.Parameters.AddWithValue("@production_cancelled_status", "ยกเลิก")
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Sets Completed on each non-cancelled item with at least one linked output of type
    ''' PipeOutputTypeProduct and quantity above 0, on a header that is not cut draft, roll draft or
    ''' cancelled. An item whose only good output sits on a cut document still in
    ''' PipeProductionStatusDraft stays Waiting. Once that document reaches
    ''' PipeProductionStatusCompleted, the item becomes Completed. One qualifying output is enough;
    ''' the amount produced is not compared with the amount ordered.
    ''' </summary>
    Private Sub MarkCompletedCustomerOrderItems(customerOrderID As Integer, activeConnection As SqlConnection, transaction As SqlTransaction)
        Using cmd As New SqlCommand("
            UPDATE itm
            SET item_status = @completed_status
            FROM tbl_pipe_customer_order_item itm
            WHERE itm.customer_order_id = @customer_order_id
              AND ISNULL(itm.item_status, N'') <> @cancelled_item
              AND EXISTS (
                    SELECT 1
                    FROM tbl_pipe_production_header hdr
                    INNER JOIN tbl_pipe_production_output outp
                        ON hdr.production_id = outp.production_id
                    WHERE (
                            ISNULL(outp.source_item_id, 0) = itm.customer_order_item_id
                            OR (
                                ISNULL(outp.source_item_id, 0) = 0
                                AND outp.pipe_id = itm.pipe_id
                                AND (
                                    ISNULL(outp.source_document_id, 0) = itm.customer_order_id
                                    OR ISNULL(hdr.customer_order_id, 0) = itm.customer_order_id
                                )
                            )
                          )
                      AND ISNULL(outp.output_type, N'') = @product_output_type
                      AND ISNULL(outp.quantity, 0) > 0
                      AND ISNULL(hdr.production_status, N'') NOT IN (
                            @cut_draft_status,
                            @roll_draft_status,
                            @production_cancelled_status
                          )
              )
        ", activeConnection, transaction)
            cmd.Parameters.AddWithValue("@completed_status", PipeCustomerOrderStatusCompleted)
            cmd.Parameters.AddWithValue("@customer_order_id", customerOrderID)
            cmd.Parameters.AddWithValue("@product_output_type", PipeOutputTypeProduct)
            cmd.Parameters.AddWithValue("@cancelled_item", "ยกเลิก")
            cmd.Parameters.AddWithValue("@cut_draft_status", PipeProductionStatusDraft)
            cmd.Parameters.AddWithValue("@roll_draft_status", PipeRollProductionStatusDraft)
            cmd.Parameters.AddWithValue("@production_cancelled_status", "ยกเลิก")
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Rolls item statuses up to the header. It counts the same item set as the reset, except that
    ''' links through cancelled production documents do not count. With 3 items, 1 Completed and 2
    ''' Waiting gives InProgress, and 3 of 3 Completed gives Completed. 3 Waiting with no live
    ''' production document stays Waiting, but 3 Waiting with a draft production document linked
    ''' becomes InProgress.
    ''' </summary>
    Private Sub UpdateCustomerOrderHeaderStatusFromItems(customerOrderID As Integer, activeConnection As SqlConnection, transaction As SqlTransaction)
        Dim totalRequired As Integer = 0
        Dim completedRequired As Integer = 0
        Dim waitingRequired As Integer = 0

        Using cmd As New SqlCommand("
            SELECT
                COUNT(1) AS total_required,
                SUM(CASE WHEN ISNULL(item_status, N'') = @completed_status THEN 1 ELSE 0 END) AS completed_required,
                SUM(CASE WHEN ISNULL(item_status, N'') = @waiting_status THEN 1 ELSE 0 END) AS waiting_required
            FROM tbl_pipe_customer_order_item
            WHERE customer_order_id = @customer_order_id
              AND ISNULL(item_status, N'') <> @cancelled_item
              AND (
                    ISNULL(production_required, 0) > 0
                    OR EXISTS (
                        SELECT 1
                        FROM tbl_pipe_production_header hdr
                        INNER JOIN tbl_pipe_production_output outp
                            ON hdr.production_id = outp.production_id
                        WHERE (
                                ISNULL(outp.source_item_id, 0) = tbl_pipe_customer_order_item.customer_order_item_id
                                OR (
                                    ISNULL(outp.source_item_id, 0) = 0
                                    AND outp.pipe_id = tbl_pipe_customer_order_item.pipe_id
                                    AND (
                                        ISNULL(outp.source_document_id, 0) = tbl_pipe_customer_order_item.customer_order_id
                                        OR ISNULL(hdr.customer_order_id, 0) = tbl_pipe_customer_order_item.customer_order_id
                                    )
                                )
                              )
                          AND ISNULL(hdr.production_status, N'') <> @production_cancelled_status
                    )
                  )
        ", activeConnection, transaction)
            cmd.Parameters.AddWithValue("@completed_status", PipeCustomerOrderStatusCompleted)
            cmd.Parameters.AddWithValue("@waiting_status", PipeCustomerOrderStatusWaiting)
            cmd.Parameters.AddWithValue("@cancelled_item", "ยกเลิก")
            cmd.Parameters.AddWithValue("@customer_order_id", customerOrderID)
            cmd.Parameters.AddWithValue("@production_cancelled_status", "ยกเลิก")
            Using reader As SqlDataReader = cmd.ExecuteReader
                If reader.Read Then
                    ' SUM returns null when no rows match, so each column is checked for DBNull
                    ' and read as 0.
                    totalRequired = If(reader.IsDBNull(reader.GetOrdinal("total_required")), 0, CInt(reader("total_required")))
                    completedRequired = If(reader.IsDBNull(reader.GetOrdinal("completed_required")), 0, CInt(reader("completed_required")))
                    waitingRequired = If(reader.IsDBNull(reader.GetOrdinal("waiting_required")), 0, CInt(reader("waiting_required")))
                End If
            End Using
        End Using

        ' With no counted items, the header keeps its current status instead of being set to
        ' Waiting.
        If totalRequired <= 0 Then Exit Sub

        Dim newStatus As String = PipeCustomerOrderStatusWaiting
        If waitingRequired > 0 Then
            ' Any non-cancelled production document, including a draft, counts as started. Because
            ' of OrElse, the lookup runs only when no item is Completed yet.
            If completedRequired > 0 OrElse HasAnyCustomerOrderProductionDocument(customerOrderID, activeConnection, transaction) Then
                newStatus = PipeCustomerOrderStatusInProgress
            End If
        ElseIf completedRequired >= totalRequired Then
            newStatus = PipeCustomerOrderStatusCompleted
        ElseIf completedRequired > 0 OrElse HasAnyCustomerOrderProductionDocument(customerOrderID, activeConnection, transaction) Then
            newStatus = PipeCustomerOrderStatusInProgress
        End If

        ' The WHERE repeats the cancelled, ReadyToShip and Delivered exclusion, so this write
        ' cannot overwrite those statuses. Unlike the delivery refresh, it writes even when the
        ' status is unchanged, so updated_at is refreshed on every call that gets this far.
        Using cmd As New SqlCommand("
            UPDATE tbl_pipe_customer_order_header
            SET order_status = @order_status,
                updated_at = GETDATE()
            WHERE customer_order_id = @customer_order_id
              AND ISNULL(order_status, N'') NOT IN (@cancelled_status, @ready_status, @delivered_status)
        ", activeConnection, transaction)
            cmd.Parameters.AddWithValue("@order_status", newStatus)
            cmd.Parameters.AddWithValue("@customer_order_id", customerOrderID)
            cmd.Parameters.AddWithValue("@cancelled_status", "ยกเลิก")
            cmd.Parameters.AddWithValue("@ready_status", PipeCustomerOrderStatusReadyToShip)
            cmd.Parameters.AddWithValue("@delivered_status", PipeCustomerOrderStatusDelivered)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Returns True when at least one production header in any status except cancelled is tied to
    ''' the order. The tie can be the header's own customer_order_id, an output's
    ''' source_document_id, or an output whose source_item_id belongs to the order. Unlike the
    ''' item-level filters above, no pipe_id match is needed.
    ''' </summary>
    Private Function HasAnyCustomerOrderProductionDocument(customerOrderID As Integer, activeConnection As SqlConnection, transaction As SqlTransaction) As Boolean
        Using cmd As New SqlCommand("
            SELECT COUNT(1)
            FROM tbl_pipe_production_header hdr
            WHERE ISNULL(hdr.production_status, N'') <> @cancelled_status
              AND (
                    ISNULL(hdr.customer_order_id, 0) = @customer_order_id
                    OR EXISTS (
                        SELECT 1
                        FROM tbl_pipe_production_output outp
                        WHERE outp.production_id = hdr.production_id
                          AND ISNULL(outp.source_document_id, 0) = @customer_order_id
                    )
                    OR EXISTS (
                        SELECT 1
                        FROM tbl_pipe_production_output outp
                        INNER JOIN tbl_pipe_customer_order_item itm
                            ON outp.source_item_id = itm.customer_order_item_id
                        WHERE outp.production_id = hdr.production_id
                          AND itm.customer_order_id = @customer_order_id
                    )
                  )
        ", activeConnection, transaction)
            cmd.Parameters.AddWithValue("@customer_order_id", customerOrderID)
            cmd.Parameters.AddWithValue("@cancelled_status", "ยกเลิก")
            ' COUNT returns one integer row, so CInt always receives a number.
            Return CInt(cmd.ExecuteScalar) > 0
        End Using
    End Function

    ''' <summary>
    ''' Reports whether anything downstream still depends on the order. It adds up non-cancelled
    ''' production documents linked the same three ways, non-cancelled sale lines for the order's
    ''' items, and non-cancelled IV lines on those sale lines. Draft sales count here, unlike in the
    ''' delivery refresh. A non-positive ID returns False without a query.
    ''' </summary>
    Friend Function HasActiveDownstreamDocumentForPipeCustomerOrder(customerOrderID As Integer) As Boolean
        If customerOrderID <= 0 Then Return False

        ' The query text is built in the shared M_cd.Sql and then run by M_cd.cmd_excuteScalar.
        ' Each status constant has any single quote doubled before being placed between N' and '.
        M_cd.Sql = "
            SELECT
                ISNULL((
                    SELECT COUNT(*)
                    FROM tbl_pipe_production_header ph
                    WHERE (
                            ISNULL(ph.customer_order_id, 0) = " & customerOrderID.ToString & "
                            OR EXISTS (
                                SELECT 1
                                FROM tbl_pipe_production_output po
                                INNER JOIN tbl_pipe_customer_order_item coi ON po.source_item_id = coi.customer_order_item_id
                                WHERE po.production_id = ph.production_id
                                  AND coi.customer_order_id = " & customerOrderID.ToString & "
                            )
                            OR EXISTS (
                                SELECT 1
                                FROM tbl_pipe_production_output po
                                WHERE po.production_id = ph.production_id
                                  AND ISNULL(po.source_document_id, 0) = " & customerOrderID.ToString & "
                            )
                          )
                      AND ISNULL(ph.production_status, N'') <> N'" & "ยกเลิก".Replace("'", "''") & "'
                ), 0)
                +
                ISNULL((
                    SELECT COUNT(*)
                    FROM tbl_pipe_sale_item sit
                    INNER JOIN tbl_pipe_sale_header sh ON sit.sale_id = sh.sale_id
                    INNER JOIN tbl_pipe_customer_order_item coi ON sit.customer_order_item_id = coi.customer_order_item_id
                    WHERE coi.customer_order_id = " & customerOrderID.ToString & "
                      AND ISNULL(sh.sale_status, N'') <> N'" & PipeSaleStatusCancelled.Replace("'", "''") & "'
                ), 0)
                +
                ISNULL((
                    SELECT COUNT(*)
                    FROM tbl_pipe_iv_item ii
                    INNER JOIN tbl_pipe_iv_header ih ON ii.iv_id = ih.iv_id
                    INNER JOIN tbl_pipe_sale_item sit ON ii.sale_item_id = sit.sale_item_id
                    INNER JOIN tbl_pipe_customer_order_item coi ON sit.customer_order_item_id = coi.customer_order_item_id
                    WHERE coi.customer_order_id = " & customerOrderID.ToString & "
                      AND ISNULL(ih.iv_status, N'') <> N'" & PipeIVStatusCancelled.Replace("'", "''") & "'
                ), 0)
        "

        Dim result As Object = M_cd.cmd_excuteScalar
        Dim count As Integer = 0
        ' A null or non-numeric result leaves count at 0, so the method answers False.
        If result IsNot Nothing AndAlso Not IsDBNull(result) Then Integer.TryParse(result.ToString, count)
        Return count > 0
    End Function

    ''' <summary>
    ''' Returns True when any line of a non-cancelled IV references the sale through the IV line's
    ''' own sale_id.
    ''' </summary>
    Friend Function HasActiveIVForPipeSale(saleID As Integer) As Boolean
        If saleID <= 0 Then Return False

        M_cd.Sql = "
            SELECT COUNT(1)
            FROM tbl_pipe_iv_item ii
            INNER JOIN tbl_pipe_iv_header ih ON ii.iv_id = ih.iv_id
            WHERE ii.sale_id = " & saleID.ToString & "
              AND ISNULL(ih.iv_status, N'') <> N'" & PipeIVStatusCancelled.Replace("'", "''") & "'
        "
        Dim result As Object = M_cd.cmd_excuteScalar
        Dim count As Integer = 0
        If result IsNot Nothing AndAlso Not IsDBNull(result) Then Integer.TryParse(result.ToString, count)
        Return count > 0
    End Function

    ''' <summary>
    ''' Counts billing lines for the IV whose billing header is not cancelled; draft billings count.
    ''' </summary>
    Friend Function HasActiveBillingForPipeInvoice(ivID As Integer) As Boolean
        If ivID <= 0 Then Return False

        M_cd.Sql = "
            SELECT COUNT(1)
            FROM tbl_pipe_billing_item bi
            INNER JOIN tbl_pipe_billing_header bh ON bi.billing_id = bh.billing_id
            WHERE bi.iv_id = " & ivID.ToString & "
              AND ISNULL(bh.billing_status, N'') <> N'" & PipeBillingStatusCancelled.Replace("'", "''") & "'
        "
        Dim result As Object = M_cd.cmd_excuteScalar
        Dim count As Integer = 0
        If result IsNot Nothing AndAlso Not IsDBNull(result) Then Integer.TryParse(result.ToString, count)
        Return count > 0
    End Function

    ''' <summary>
    ''' Same check against receipt lines for the IV; draft receipts count.
    ''' </summary>
    Friend Function HasActiveReceiptForPipeInvoice(ivID As Integer) As Boolean
        If ivID <= 0 Then Return False

        M_cd.Sql = "
            SELECT COUNT(1)
            FROM tbl_pipe_receipt_item ri
            INNER JOIN tbl_pipe_receipt_header rh ON ri.receipt_id = rh.receipt_id
            WHERE ri.iv_id = " & ivID.ToString & "
              AND ISNULL(rh.receipt_status, N'') <> N'" & PipeReceiptStatusCancelled.Replace("'", "''") & "'
        "
        Dim result As Object = M_cd.cmd_excuteScalar
        Dim count As Integer = 0
        If result IsNot Nothing AndAlso Not IsDBNull(result) Then Integer.TryParse(result.ToString, count)
        Return count > 0
    End Function

    ''' <summary>
    ''' Billing is checked first, and the receipt query runs only when no billing is found.
    ''' </summary>
    Friend Function HasActiveBillingOrReceiptForPipeInvoice(ivID As Integer) As Boolean
        Return HasActiveBillingForPipeInvoice(ivID) OrElse HasActiveReceiptForPipeInvoice(ivID)
    End Function

    ''' <summary>
    ''' Receipt lines are matched here by billing_id rather than iv_id.
    ''' </summary>
    Friend Function HasActiveReceiptForPipeBilling(billingID As Integer) As Boolean
        If billingID <= 0 Then Return False

        M_cd.Sql = "
            SELECT COUNT(1)
            FROM tbl_pipe_receipt_item ri
            INNER JOIN tbl_pipe_receipt_header rh ON ri.receipt_id = rh.receipt_id
            WHERE ri.billing_id = " & billingID.ToString & "
              AND ISNULL(rh.receipt_status, N'') <> N'" & PipeReceiptStatusCancelled.Replace("'", "''") & "'
        "
        Dim result As Object = M_cd.cmd_excuteScalar
        Dim count As Integer = 0
        If result IsNot Nothing AndAlso Not IsDBNull(result) Then Integer.TryParse(result.ToString, count)
        Return count > 0
    End Function

    ''' <summary>
    ''' The stored status goes through GetPipeReceiptStatusCode, so either the RECEIVED code in any
    ''' case or its display text counts as final. A missing receipt or any other status returns
    ''' False.
    ''' </summary>
    Friend Function IsPipeReceiptFinal(receiptID As Integer) As Boolean
        If receiptID <= 0 Then Return False

        M_cd.Sql = "
            SELECT ISNULL(receipt_status, N'')
            FROM tbl_pipe_receipt_header
            WHERE receipt_id = " & receiptID.ToString
        Dim result As Object = M_cd.cmd_excuteScalar
        If result Is Nothing OrElse IsDBNull(result) Then Return False
        Return GetPipeReceiptStatusCode(result.ToString) = PipeReceiptStatusReceived
    End Function

    ''' <summary>
    ''' Treats a production document as stock posted when its status is any non-empty text other
    ''' than the cut draft, roll draft or cancelled text, such as PipeProductionStatusCompleted or
    ''' PipeRollProductionStatusCompleted. A missing row gives False.
    ''' </summary>
    Friend Function IsPipeProductionDocumentStockPosted(productionID As Integer) As Boolean
        If productionID <= 0 Then Return False

        M_cd.Sql = "
            SELECT ISNULL(production_status, N'')
            FROM tbl_pipe_production_header
            WHERE production_id = " & productionID.ToString
        Dim result As Object = M_cd.cmd_excuteScalar
        If result Is Nothing OrElse IsDBNull(result) Then Return False

        ' Statuses are compared as trimmed exact text, not through a converter, matching how
        ' production statuses are stored.
        Dim statusText As String = result.ToString.Trim
        Return statusText <> "" AndAlso
               statusText <> PipeProductionStatusDraft AndAlso
               statusText <> PipeRollProductionStatusDraft AndAlso
               statusText <> PipeProductionStatusCancelled
    End Function
End Module
