' Reads per-shop stock figures from SQL Server for the stock and sale screens, keeps a
' current-balance table up to date for chosen products, and sends web notifications in the
' background. BuildStockProjectionSql builds one batch that stages products, ledger balances,
' transfers, claims and reservations in temp tables, then returns a count, totals and one page of
' rows. ReadStockProjection binds that batch's parameters and runs it in one transaction, and
' ReadSaleStockRows narrows it to a product list. RefreshSaleStockCache runs inside the caller's
' transaction. Timings and outcomes go to one shared log file through LogPerformance, which
' serializes its writes with a lock.
Imports System.Data.SqlClient
Imports System.IO

Friend Module M_Stock_Read
    ''' <summary>
    ''' An empty switch setting reuses the connection string of Cn. Otherwise the string is built
    ''' from four saved settings with SQL login credentials, and no other builder options are set.
    ''' </summary>
    Friend Function StockConnectionText() As String
        If My.Settings.Swicht_ConnectionString_Control = "" Then Return Cn.ConnectionString
        Return New SqlConnectionStringBuilder() With {.DataSource = My.Settings.ServerName_Cn_Control, .InitialCatalog = My.Settings.Databass_Cn_Control, .UserID = My.Settings.UserName_Cn_Control, .Password = My.Settings.Password_Cn_Control}.ConnectionString
    End Function

    ''' <summary>
    ''' Returns False only when the database name, trimmed and compared ignoring case, equals one
    ''' fixed name. Any other name, including an empty one, returns True.
    ''' </summary>
    Friend Function WarrantyFeaturesEnabled(Optional databaseName As String = Nothing) As Boolean
        ' With no argument, the catalog is read from StockConnectionText. If that catalog is
        ' blank, the name falls back to Cn.Database.
        If databaseName Is Nothing Then
            Dim builder As New SqlConnectionStringBuilder(StockConnectionText())
            databaseName = builder.InitialCatalog
            If String.IsNullOrWhiteSpace(databaseName) Then databaseName = Cn.Database
        End If
        Return Not String.Equals(databaseName.Trim(), "Database_SP_Phone", StringComparison.OrdinalIgnoreCase)
    End Function

    ''' <summary>
    ''' Never throws: every failure, including the file being locked or the folder being unwritable,
    ''' is swallowed so that timing a call cannot break it.
    ''' </summary>
    Friend Sub LogPerformance(operation As String, elapsed As Long, Optional outcome As String = "OK")
        Try
            Dim folder = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "CyvivelAphone", "Logs")
            ' Locking the module's type object serializes rotation and appends among threads of
            ' this process, including the background tasks below.
            SyncLock GetType(M_Stock_Read)
                Directory.CreateDirectory(folder)
                Dim log = Path.Combine(folder, "performance.log")
                ' Rotates once the file passes 2,097,152 bytes (2 × 1024 × 1024). The old content
                ' overwrites any earlier .previous copy, and the next append starts a new file.
                If File.Exists(log) AndAlso New FileInfo(log).Length > 2097152 Then
                    File.Copy(log, log & ".previous", True)
                    File.Delete(log)
                End If
                File.AppendAllText(log, $"{Date.Now:yyyy-MM-dd HH:mm:ss} | {operation} | {elapsed} ms | {outcome}{Environment.NewLine}")
            End SyncLock
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Each optional predicate is added only when its input is non-empty. The caller always
    ''' supplies every parameter, so unused ones are harmless. The batch returns three result sets
    ''' in order: count and clamped page, column totals, then the page of rows.
    ''' </summary>
    Friend Function BuildStockProjectionSql(shop As String, category As String, search As String, stockType As String, limited As Boolean, saleSelection As Boolean, productsXml As String, onlyActive As Boolean, Optional includeClaims As Boolean = True) As String
        ' The literal category shown here is treated the same as an empty category, so no group
        ' filter is added.
        Dim categoryPredicate = If(category <> "" AndAlso category <> "ทั้งหมด", " AND p.P_GrName=@category", "")
        Dim typePredicate = If(stockType <> "", " AND p.P_Type=@type", "")
        ' The exact text "<products />" means no product filter. Any other XML, even an empty root
        ' written another way, keeps the IN filter.
        Dim selectedProductsPredicate = If(productsXml <> "<products />", " AND p.P_ID IN(SELECT n.value('(@id)[1]','nvarchar(50)') FROM @products.nodes('/products/p') t(n))", "")
        Dim statusPredicate = If(saleSelection OrElse onlyActive, " AND p.P_ON_OFF=N'เปิดใช้งาน'", "")
        ' Sale and active modes also match group and brand. All patterns use ~ as the escape
        ' character, which matches the escaping done in ReadStockProjection.
        Dim searchPredicate = If(search <> "", If(saleSelection OrElse onlyActive, " AND (p.P_ID LIKE @search ESCAPE '~' OR p.P_Name LIKE @search ESCAPE '~' OR p.P_GrName LIKE @search ESCAPE '~' OR p.P_Bran LIKE @search ESCAPE '~')", " AND (p.P_ID LIKE @search ESCAPE '~' OR p.P_Name LIKE @search ESCAPE '~')"), "")
        Dim balanceShop = If(shop = "", "", " AND l.BilS_Shop_ID=@shop")
        Dim transferShop = If(shop = "", "", " AND (h.Bil_Shop_ID1=@shop OR h.Bil_Shop_ID2=@shop)")
        Dim claimShop = If(shop = "", "", " AND c.BilS_Shop_ID=@shop")
        Dim reservedShop = If(shop = "", "", " AND sn.PSN_Shop_ID=@shop")
        ' The limit compares balance minus outgoing transfers with @maximum. Claims and
        ' reservations are not subtracted here, unlike T_Qty_Balacn_Next.
        Dim limit = If(limited, " WHERE (b.T_Qty_Balacn-ISNULL(o.Quantity,0))<=@maximum", " WHERE 1=1")
        ' The sale list shows only rows with a sellable price.
        If saleSelection Then limit &= " AND (ISNULL(policy.Allow_PriceS,1)=1 OR ISNULL(policy.Allow_PriceS2,0)=1)"
        ' OPTION(RECOMPILE) plans each statement for the predicates and values of this call.
        ' Reservations skip serials already counted as an outgoing transfer or a claim from the
        ' same shop, so one piece is not subtracted twice, and each reserved serial counts as 1.
        ' For example, balance 10, outgoing 2, a claim of 1 and one reservation give
        ' T_Qty_Balacn_Next = 10 − 2 − 2 = 6. Incoming transfers are shown but not added. Paging
        ' example: 45 rows at size 20 give 3 pages, page 5 clamps to 3, and the offset is 40, so 5
        ' rows return.
        Dim sql = "
SET NOCOUNT ON;
SELECT p.P_ID,p.P_Name,p.P_Unit,p.P_Type,p.P_GrName,p.P_Bran,p.P_ON_OFF,p.P_PriceC,p.P_PriceS,p.P_PriceS2,p.P_Qty_Min
INTO #products FROM dbo.TB_Product p WHERE 1=1 " & categoryPredicate & typePredicate & selectedProductsPredicate & statusPredicate & searchPredicate & " OPTION(RECOMPILE);
SELECT l.BilS_Shop_ID AS Shop_ID,l.BilS_Prd_ID AS P_ID,
 SUM(ISNULL(l.BilS_Qty_in,0)) AS T_Qty_in,SUM(ISNULL(l.BilS_Qty_Out,0)) AS T_Qty_Out,
 SUM(ISNULL(l.Bils_Qty_Balacn,0)) AS T_Qty_Balacn
INTO #balances FROM dbo.TB_BilS_in_Out l JOIN #products p ON p.P_ID=l.BilS_Prd_ID
WHERE 1=1 " & balanceShop & " GROUP BY l.BilS_Shop_ID,l.BilS_Prd_ID OPTION(RECOMPILE);
SELECT h.Bil_Shop_ID1 AS Source_ID,h.Bil_Shop_ID2 AS Destination_ID,d.BilS_Prd_ID AS P_ID,d.BilS_SN AS Serial_No,d.BilS_Qty AS Quantity
INTO #transfers FROM dbo.TB_Bil_Tranfer h JOIN dbo.TB_Bil_Tranfer_Sub d ON d.BilS_ID=h.Bil_ID AND d.BilS_Shop_ID1=h.Bil_Shop_ID1
JOIN #products p ON p.P_ID=d.BilS_Prd_ID WHERE h.Bil_Status=N'โอนสินค้า' " & transferShop & " OPTION(RECOMPILE);
SELECT c.BilS_Shop_ID AS Shop_ID,c.BilS_Prd_ID AS P_ID,c.BilS_SN AS Serial_No,c.BilS_Qty AS Quantity
INTO #claims FROM dbo.TB_Bil_Claim_head_sub c JOIN #products p ON p.P_ID=c.BilS_Prd_ID
WHERE c.BilS_Status=N'ส่งเคลม' " & claimShop & " OPTION(RECOMPILE);
-- Begin with active reservations, not every Serial in the database. Count each physical piece once.
SELECT DISTINCT sn.PSN_Shop_ID AS Shop_ID,sn.PSN_P_ID AS P_ID,sn.PSN_SN AS Serial_No
INTO #reserved FROM dbo.TB_AW_Claim_Serial c JOIN #products p ON p.P_ID=c.Product_ID
JOIN dbo.TB_Product_SN sn ON sn.PSN_SN=c.Prepared_Serial AND sn.PSN_P_ID=c.Product_ID
WHERE c.Reservation_Active=1 AND c.Status IN('OPEN','APPROVED') " & reservedShop & "
 AND NOT EXISTS(SELECT 1 FROM #transfers t WHERE t.Source_ID=sn.PSN_Shop_ID AND t.P_ID=sn.PSN_P_ID AND t.Serial_No=sn.PSN_SN)
 AND NOT EXISTS(SELECT 1 FROM #claims q WHERE q.Shop_ID=sn.PSN_Shop_ID AND q.P_ID=sn.PSN_P_ID AND q.Serial_No=sn.PSN_SN) OPTION(RECOMPILE);
WITH outgoing AS(SELECT Source_ID,P_ID,SUM(Quantity) Quantity FROM #transfers GROUP BY Source_ID,P_ID),
 incoming AS(SELECT Destination_ID,P_ID,SUM(Quantity) Quantity FROM #transfers GROUP BY Destination_ID,P_ID),
 claim_pieces AS(SELECT Shop_ID,P_ID,Quantity FROM #claims UNION ALL SELECT Shop_ID,P_ID,CAST(1 AS FLOAT) FROM #reserved),
 held AS(SELECT Shop_ID,P_ID,SUM(Quantity) Quantity FROM claim_pieces GROUP BY Shop_ID,P_ID)
SELECT b.Shop_ID,s.Shop_Name,p.*,p.P_ID AS BilS_Prd_ID,b.T_Qty_in,b.T_Qty_Out,b.T_Qty_Balacn,
 ISNULL(o.Quantity,0) AS BilS_Qty_Tranfer,ISNULL(i.Quantity,0) AS qty_Intransit,ISNULL(c.Quantity,0) AS Claim_Qty,
 b.T_Qty_Balacn-ISNULL(o.Quantity,0)-ISNULL(c.Quantity,0) AS T_Qty_Balacn_Next,
 ISNULL(s.Shop_Level,'BRANCH') AS Shop_Level,ISNULL(policy.Allow_PriceS,1) AS Allow_PriceS,ISNULL(policy.Allow_PriceS2,0) AS Allow_PriceS2
INTO #result FROM #balances b JOIN #products p ON p.P_ID=b.P_ID JOIN dbo.tb_Shop s ON s.Shop_ID=b.Shop_ID
LEFT JOIN outgoing o ON o.Source_ID=b.Shop_ID AND o.P_ID=b.P_ID
LEFT JOIN incoming i ON i.Destination_ID=b.Shop_ID AND i.P_ID=b.P_ID
LEFT JOIN held c ON c.Shop_ID=b.Shop_ID AND c.P_ID=b.P_ID
LEFT JOIN dbo.TB_Product_Shop_PricePolicy policy ON policy.Shop_ID=b.Shop_ID AND policy.P_ID=b.P_ID
" & limit & " OPTION(RECOMPILE);
DECLARE @count int=(SELECT COUNT(*) FROM #result),@pages int;
SET @pages=CASE WHEN @size=0 THEN 1 ELSE CASE WHEN @count=0 THEN 1 ELSE CEILING(@count*1.0/@size) END END;
SET @page=CASE WHEN @page>@pages THEN @pages WHEN @page<1 THEN 1 ELSE @page END;
SELECT @count AS TotalRows,@page AS CurrentPage;
SELECT SUM(T_Qty_Balacn) T_Qty_Balacn,SUM(BilS_Qty_Tranfer) BilS_Qty_Tranfer,SUM(Claim_Qty) Claim_Qty,SUM(qty_Intransit) qty_Intransit,SUM(T_Qty_Balacn_Next) T_Qty_Balacn_Next FROM #result;
SELECT * FROM #result ORDER BY " & If(saleSelection OrElse onlyActive, "Shop_Name,P_GrName,P_Name,P_ID,Shop_ID", "P_GrName,P_Name,P_ID,Shop_ID") & " OFFSET CASE WHEN @size=0 THEN 0 ELSE (@page-1)*@size END ROWS FETCH NEXT CASE WHEN @size=0 THEN 2147483647 ELSE @size END ROWS ONLY;"
        ' Cuts the text from the claims SELECT up to the CTE and inserts empty #claims and
        ' #reserved tables with the same columns, so the final query still compiles and held
        ' becomes zero. Both marker strings must stay in the SQL text exactly as written for the
        ' cut to work.
        If Not includeClaims Then
            Dim claimsStart = sql.IndexOf("SELECT c.BilS_Shop_ID AS Shop_ID", StringComparison.Ordinal)
            Dim claimsEnd = sql.IndexOf("WITH outgoing AS", claimsStart, StringComparison.Ordinal)
            ' COLLATE DATABASE_DEFAULT gives the temp-table columns the current database's
            ' collation instead of tempdb's, so joins with shop and product columns compare
            ' without collation conflicts.
            sql = sql.Substring(0, claimsStart) & "
CREATE TABLE #claims(Shop_ID NVARCHAR(50) COLLATE DATABASE_DEFAULT,P_ID NVARCHAR(50) COLLATE DATABASE_DEFAULT,Serial_No NVARCHAR(50) COLLATE DATABASE_DEFAULT,Quantity FLOAT);
CREATE TABLE #reserved(Shop_ID NVARCHAR(50) COLLATE DATABASE_DEFAULT,P_ID NVARCHAR(50) COLLATE DATABASE_DEFAULT,Serial_No NVARCHAR(50) COLLATE DATABASE_DEFAULT);
" & sql.Substring(claimsEnd)
        End If
        Return sql
    End Function

    ''' <summary>
    ''' Exceptions propagate to the caller. The Finally block still logs the elapsed time, with
    ''' outcome FAILED unless Commit was reached.
    ''' </summary>
    Friend Function ReadStockProjection(connectionText As String, actor As String, shop As String, category As String, search As String, stockType As String, limited As Boolean, maximum As Integer, saleSelection As Boolean, page As Integer, size As Integer, Optional productsXml As String = "<products />", Optional onlyActive As Boolean = False) As DataSet
        Dim timer = Stopwatch.StartNew()
        Dim outcome As String = "FAILED"
        Try
            Using connection As New SqlConnection(connectionText)
                connection.Open()
                ApplyShopCycleScope(connection, actor, False)
                ' Claims and reservations are included only when WarrantyFeaturesEnabled accepts
                ' this connection's database name.
                Dim sql = BuildStockProjectionSql(shop, category, search, stockType, limited, saleSelection, productsXml, onlyActive, WarrantyFeaturesEnabled(connection.Database))
                Dim snapshot As Boolean
                Using probe As New SqlCommand("SELECT snapshot_isolation_state FROM sys.databases WHERE database_id=DB_ID()", connection)
                    ' A snapshot_isolation_state of 1 means snapshot isolation is on. Otherwise
                    ' the transaction falls back to read committed.
                    snapshot = Convert.ToInt32(probe.ExecuteScalar()) = 1
                End Using
                ' One transaction gives the page, summary and count one database view; snapshot isolation, where enabled, avoids blocking the sale screen.
                Using transaction = connection.BeginTransaction(If(snapshot, System.Data.IsolationLevel.Snapshot, System.Data.IsolationLevel.ReadCommitted))
                    Using command As New SqlCommand(sql, connection, transaction)
                        command.CommandTimeout = 60
                        command.Parameters.Add("@shop", SqlDbType.NVarChar, 50).Value = shop
                        command.Parameters.Add("@category", SqlDbType.NVarChar, 200).Value = category
                        command.Parameters.Add("@type", SqlDbType.NVarChar, 100).Value = stockType
                        ' The ~ is escaped first so that escape characters added later are not
                        ' doubled. For example, 50%_a becomes %50~%~_a%.
                        command.Parameters.Add("@search", SqlDbType.NVarChar, 1000).Value = $"%{search.Replace("~", "~~").Replace("%", "~%").Replace("_", "~_").Replace("[", "~[")}%"
                        command.Parameters.Add("@products", SqlDbType.Xml).Value = productsXml
                        command.Parameters.Add("@maximum", SqlDbType.Int).Value = maximum
                        ' Page is raised to at least 1 and size to at least 0, where 0 returns all
                        ' rows. The batch also clamps page down to the last page.
                        command.Parameters.Add("@page", SqlDbType.Int).Value = Math.Max(1, page)
                        command.Parameters.Add("@size", SqlDbType.Int).Value = Math.Max(0, size)
                        Dim data As New DataSet()
                        Using adapter As New SqlDataAdapter(command)
                            adapter.Fill(data)
                        End Using
                        ' If Fill throws, Commit is skipped and disposing the transaction rolls it
                        ' back.
                        transaction.Commit()
                        outcome = "OK"
                        Return data
                    End Using
                End Using
            End Using
        Finally
            LogPerformance("stock.read", timer.ElapsedMilliseconds, outcome)
        End Try
    End Function

    Friend Function ReadSaleStockRows(connectionText As String, actor As String, shop As String, products As IEnumerable(Of String)) As DataTable
        ' Distinct ignores case, so ids differing only in case become one element, and the first
        ' spelling is kept.
        Dim xml As XElement = New XElement(XName.Get("products"), From id In products.Distinct(StringComparer.OrdinalIgnoreCase) Select New XElement(XName.Get("p"), New XAttribute(XName.Get("id"), id)))
        ' Table 2 holds the rows. Page 1 with size 0 returns every matching shop row for these
        ' products, with duplicates removed ignoring case.
        ' An empty id list is sent in a form that keeps the product filter, so no rows match.
        Return ReadStockProjection(connectionText, actor, shop, "", "", "", False, 0, False, 1, 0, If(xml.HasElements, xml.ToString(), "<products></products>"), False).Tables(2)
    End Function

    ''' <summary>
    ''' Recomputes each listed product's in, out and balance totals for one shop from the ledger and
    ''' upserts them into the current-balance table. The LEFT JOIN with COALESCE writes zeros for
    ''' products with no ledger rows. UPDLOCK with HOLDLOCK keeps the read ranges locked until the
    ''' enclosing transaction ends, so concurrent refreshes for the same keys wait instead of both
    ''' inserting. The UPDATE runs before the INSERT, so only missing rows are inserted.
    ''' </summary>
    Friend Function SaleStockCacheSql() As String
        Return "
DECLARE @changed TABLE(P_ID nvarchar(50) PRIMARY KEY);
INSERT @changed SELECT DISTINCT n.value('(@id)[1]','nvarchar(50)') FROM @products.nodes('/products/p') t(n);
DECLARE @balances TABLE(P_ID nvarchar(50) PRIMARY KEY,qi float,qo float,qb float);
INSERT @balances SELECT p.P_ID,COALESCE(SUM(l.BilS_Qty_in),0),COALESCE(SUM(l.BilS_Qty_Out),0),COALESCE(SUM(l.Bils_Qty_Balacn),0)
FROM @changed p LEFT JOIN dbo.TB_BilS_in_Out l WITH(UPDLOCK,HOLDLOCK) ON l.BilS_Prd_ID=p.P_ID AND l.BilS_Shop_ID=@shop GROUP BY p.P_ID;
UPDATE c SET T_Qty_in=b.qi,T_Qty_Out=b.qo,T_Qty_Balacn=b.qb,UpdatedAt=GETDATE()
FROM dbo.TB_Stock_Balance_Current c WITH(UPDLOCK,HOLDLOCK) JOIN @balances b ON b.P_ID=c.P_ID WHERE c.Shop_ID=@shop;
INSERT dbo.TB_Stock_Balance_Current(Shop_ID,P_ID,T_Qty_in,T_Qty_Out,T_Qty_Balacn,UpdatedAt)
SELECT @shop,b.P_ID,b.qi,b.qo,b.qb,GETDATE() FROM @balances b WHERE NOT EXISTS(SELECT 1 FROM dbo.TB_Stock_Balance_Current c WITH(UPDLOCK,HOLDLOCK) WHERE c.Shop_ID=@shop AND c.P_ID=b.P_ID);"
    End Function

    ''' <summary>
    ''' Runs on the caller's connection and transaction, so nothing is saved until the caller
    ''' commits. An empty product list serializes to "&lt;products /&gt;", and no rows change. A
    ''' failure propagates and is not logged.
    ''' </summary>
    Friend Sub RefreshSaleStockCache(db As SqlConnection, tx As SqlTransaction, shop As String, products As IEnumerable(Of String))
        Dim timer = Stopwatch.StartNew()
        Dim xml As XElement = New XElement(XName.Get("products"), From id In products.Distinct(StringComparer.OrdinalIgnoreCase) Select New XElement(XName.Get("p"), New XAttribute(XName.Get("id"), id)))
        Using command As New SqlCommand(SaleStockCacheSql(), db, tx)
            command.CommandTimeout = 60
            command.Parameters.Add("@shop", SqlDbType.NVarChar, 50).Value = shop
            command.Parameters.Add("@products", SqlDbType.Xml).Value = xml.ToString()
            command.ExecuteNonQuery()
        End Using
        LogPerformance("sale.stock-cache", timer.ElapsedMilliseconds, "OK")
    End Sub
End Module

Friend Module M_Background_Notification
    Friend Sub QueueLoginAudit(machine As String, project As String, release As String)
        ' Runs as a background task that is never awaited. Any exception is caught and logged as
        ' UNAVAILABLE, and an empty response is logged the same way.
        Task.Run(Sub()
                     Dim timer = Stopwatch.StartNew()
                     Try
                         ' Encode every value for the form post.
                         Dim result = M_gn.PostToWeb("https://vendor.example/reg/lgdate.php", "ucmb=" & Uri.EscapeDataString(machine) & "&upjname=" & Uri.EscapeDataString(project) & "&uversion=" & Uri.EscapeDataString(release))
                         M_Stock_Read.LogPerformance("login.audit", timer.ElapsedMilliseconds, If(String.IsNullOrEmpty(result), "UNAVAILABLE", "OK"))
                     Catch
                         M_Stock_Read.LogPerformance("login.audit", timer.ElapsedMilliseconds, "UNAVAILABLE")
                     End Try
                 End Sub)
    End Sub

    Friend Sub QueueSaleNotification(connectionText As String, actor As String, shop As String, bill As String)
        ' Background task that is never awaited. Errors, including a null date or amount failing
        ' conversion, are caught and logged as UNAVAILABLE.
        Task.Run(Sub()
                     Dim timer = Stopwatch.StartNew()
                     Try
                         Dim rows As New DataTable()
                         Using connection As New SqlConnection(connectionText)
                             connection.Open()
                             ApplyShopCycleScope(connection, actor, False)
                             ' Returns a row only when both of the shop's posting flags equal '1'.
                             Using command As New SqlCommand("SELECT s.Shop_Name,s.Shop_Token_Line,s.Shop_Userid_Line,h.Bil_ID,h.Bil_Date,h.Bil_T_Qty,h.Bil_T_PriceS,h.Bil_Discount,h.Bil_T_PriceSNext_Vat,h.Bil_Remark,d.DL_Name FROM dbo.TB_Bil_Sale h JOIN dbo.tb_Shop s ON s.Shop_ID=h.Bil_Shop_ID JOIN dbo.TB_Dealer d ON d.DL_ID=h.Bil_DL_ID WHERE h.Bil_Shop_ID=@shop AND h.Bil_ID=@bill AND s.Shop_Line_Post=N'1' AND s.Shop_Post_Sale=N'1'", connection)
                                 command.CommandTimeout = 15
                                 command.Parameters.Add("@shop", SqlDbType.NVarChar, 50).Value = shop
                                 command.Parameters.Add("@bill", SqlDbType.NVarChar, 100).Value = bill
                                 Using adapter As New SqlDataAdapter(command)
                                     adapter.Fill(rows)
                                 End Using
                             End Using
                         End Using
                         ' Returns silently, with no log entry, when there is not exactly one
                         ' matching bill or the shop has no token.
                         If rows.Rows.Count <> 1 Then Return
                         Dim row = rows.Rows(0)
                         Dim token = Convert.ToString(rows.Rows(0)("Shop_Token_Line"))
                         If String.IsNullOrWhiteSpace(token) Then Return
                         ' Each field goes on its own line. The date is formatted with the th-TH
                         ' culture's calendar and month names, and amounts use thousands
                         ' separators with two decimals.
                         Dim message = Environment.NewLine & Convert.ToString(row("Shop_Name")) & Environment.NewLine & "เลขบิล : " & Convert.ToString(row("Bil_ID")) & Environment.NewLine & "วันที่ขาย : " & Convert.ToDateTime(row("Bil_Date")).ToString("dd MMM yy", Globalization.CultureInfo.GetCultureInfo("th-TH")) & Environment.NewLine & "ลูกค้า : " & Convert.ToString(row("DL_Name")) & Environment.NewLine & "จำนวน : " & Convert.ToDouble(row("Bil_T_Qty")).ToString("#,##0.00") & Environment.NewLine & "ราคา : " & Convert.ToDouble(row("Bil_T_PriceS")).ToString("#,##0.00") & Environment.NewLine & "ส่วนลด : " & Convert.ToDouble(row("Bil_Discount")).ToString("#,##0.00") & Environment.NewLine & "รวมราคา : " & Convert.ToDouble(row("Bil_T_PriceSNext_Vat")).ToString("#,##0.00") & Environment.NewLine & "หมายเหตุ : " & Convert.ToString(row("Bil_Remark"))
                         Dim result = M_gn.PostToWeb("https://vendor.example/reg/line_messaging_api.php", "userId=" & Uri.EscapeDataString(Convert.ToString(row("Shop_Userid_Line"))) & "&umessage=" & Uri.EscapeDataString(message) & "&uaccessToken=" & Uri.EscapeDataString(token))
                         M_Stock_Read.LogPerformance("sale.notification", timer.ElapsedMilliseconds, If(String.IsNullOrEmpty(result), "UNAVAILABLE", "OK"))
                     Catch
                         M_Stock_Read.LogPerformance("sale.notification", timer.ElapsedMilliseconds, "UNAVAILABLE")
                     End Try
                 End Sub)
    End Sub
End Module
