''' <summary>
''' Lists stock-count documents in a ListView, filtered by date range, document-number text and
''' shop, and opens, creates or prints them through frm_Bil_Check_Stock_Ad. The Load handler reads
''' the signed-in user's account to set accountShop and allShops, fills the shop combo and sets the
''' dates, while the loading flag holds back the change events these assignments raise. Every filter
''' change, the Enter key and the search button all end in Search_Data, which calls
''' ReadCountDocuments. ReadCountDocuments re-reads the user's rights on each call instead of using
''' the fields. After a new count is saved, the filters are widened to include it and the list is
''' refreshed once.
''' </summary>
Public Class frm_Bil_Check_Stock_List
    ''' <summary>
    ''' While True, Search_Data and DatesChanged return at once, so programmatic changes to the
    ''' combo and pickers do not each trigger a query.
    ''' </summary>
    Private loading As Boolean
    ''' <summary>
    ''' Stays empty if the Load handler fails, which makes Search_Data do nothing from then on.
    ''' </summary>
    Private accountShop As String
    Private allShops As Boolean

    Private Sub CountListLoaded(sender As Object, e As EventArgs) Handles MyBase.Load
        loading = True
        Try
            Me.Icon = My.Resources.Home_icon
            Dim account = M_Serial_Claim.ClaimQuery("SELECT Shop_ID,CASE WHEN Chk_12='1' THEN 1 ELSE 0 END AS Chk_12 FROM tb_User_Account WHERE Username=@actor AND Status=N'ทำงาน'", "@actor", Frm_main.Lbl_Username.Text.Trim)
            If account.Rows.Count <> 1 Then Throw New InvalidOperationException("ไม่พบสิทธิ์ผู้ใช้งาน")
            accountShop = CStr(account.Rows(0)("Shop_ID"))
            ' The SQL CASE turns Chk_12 into 1 or 0, so CStr gives "1" only when the flag is set;
            ' both that and shop S01 are needed for allShops.
            allShops = accountShop = "S01" AndAlso CStr(account.Rows(0)("Chk_12")) = "1"
            Dim shops = M_Serial_Claim.ClaimQuery("SELECT Shop_ID,Shop_Name FROM tb_Shop WHERE @all=1 OR Shop_ID=@shop ORDER BY Shop_Name", "@all", allShops, "@shop", accountShop)
            ' The inserted row has an empty Shop_ID, which ReadCountDocuments treats as no shop
            ' filter through its @selected=N'' test.
            If allShops Then
                Dim allShopRow = shops.NewRow()
                allShopRow("Shop_ID") = ""
                allShopRow("Shop_Name") = "ทั้งหมด"
                shops.Rows.InsertAt(allShopRow, 0)
            End If
            Txt_Shop_Name.DisplayMember = "Shop_Name"
            Txt_Shop_Name.ValueMember = "Shop_ID"
            Txt_Shop_Name.DataSource = shops
            ' Even when allShops is set, the combo starts on the user's own shop rather than the
            ' inserted blank row.
            Txt_Shop_Name.SelectedValue = accountShop
            Txt_Shop_Name.Enabled = allShops
            ' On 15 March, for example, the range starts as 1 March to 15 March.
            DateTimePicker1.Value = New Date(Today.Year, Today.Month, 1)
            DateTimePicker2.Value = Today
        Catch ex As Exception
            M_cd.msg_error(ex.Message, "ผิดพลาด")
        Finally
            loading = False
            Cursor.Current = Cursors.Default
        End Try
        ' Runs after Finally has cleared loading, so this is the first real query; if loading
        ' failed, the empty accountShop makes it return.
        Search_Data()
    End Sub

    Friend Sub Search_Data()
        If loading OrElse String.IsNullOrEmpty(accountShop) Then Exit Sub
        Try
            Cursor.Current = Cursors.WaitCursor
            Dim data = ReadCountDocuments(DateTimePicker1.Value.Date, DateTimePicker2.Value.Date, txt_Search.Text.Trim(), Convert.ToString(Txt_Shop_Name.SelectedValue))
            ListView1.Items.Clear()
            For Each row As DataRow In data.Rows
                ' The row number is taken before the item is added, so the first row shows 1.
                ' Column 2 holds Bil_ID, which OpenSavedCount and PrintCount read back.
                Dim item = New ListViewItem(New String() {(ListView1.Items.Count + 1).ToString(), CDate(row("Bil_Date")).ToString("dd/MM/yyyy"), CStr(row("Bil_ID")), CDec(row("Bil_T_Qty")).ToString("#,##0"), CStr(row("Shop_Name"))})
                item.Tag = CStr(row("Bil_Shop_ID"))
                ' The count is read before Add, so rows 1, 3, 5 are white and rows 2, 4 are light
                ' yellow.
                item.BackColor = If(ListView1.Items.Count Mod 2 = 0, Color.White, Color.LightYellow)
                ListView1.Items.Add(item)
            Next
        Catch ex As Exception
            M_cd.msg_error("โหลดใบตรวจนับไม่สำเร็จ: " & ex.Message, "ผิดพลาด")
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Friend Function ReadCountDocuments(fromDate As Date, toDate As Date, search As String, selectedShop As String) As DataTable
        ' A reversed range throws here, and Search_Data shows it as an error message.
        If fromDate.Date > toDate.Date Then Throw New InvalidOperationException("วันที่เริ่มต้องไม่มากกว่าวันที่สิ้นสุด")
        Dim account = M_Serial_Claim.ClaimQuery("SELECT Shop_ID,CASE WHEN Chk_12='1' THEN 1 ELSE 0 END AS Chk_12 FROM tb_User_Account WHERE Username=@actor AND Status=N'ทำงาน'", "@actor", Frm_main.Lbl_Username.Text.Trim)
        If account.Rows.Count <> 1 Then Throw New InvalidOperationException("ไม่พบสิทธิ์ผู้ใช้งาน")
        Dim ownShop = CStr(account.Rows(0)("Shop_ID"))
        Dim all = ownShop = "S01" AndAlso CStr(account.Rows(0)("Chk_12")) = "1"
        ' @until is the day after toDate, used with <, so all of the last day is included: a range
        ' ending 31 March keeps rows before 1 April. The shop name falls back from tb_Shop to
        ' fn_SC_Document_Shop to the raw ID. Only rows for which fn_SC_Record_Current returns 1
        ' are kept. An empty @search turns the CHARINDEX substring match off.
        Return M_Serial_Claim.ClaimQuery("SELECT h.Bil_Shop_ID,h.Bil_ID,h.Bil_Date,h.Bil_T_Qty,COALESCE(live.Shop_Name,s.Shop_Name,h.Bil_Shop_ID) AS Shop_Name
            FROM TB_Bil_Check_Stock h LEFT JOIN tb_Shop live ON live.Shop_ID=h.Bil_Shop_ID
            OUTER APPLY dbo.fn_SC_Document_Shop('CHECK_STOCK',h.Bil_Shop_ID,h.Bil_ID)s
            WHERE h.Bil_Date>=@from AND h.Bil_Date<@until AND (@search=N'' OR CHARINDEX(@search,h.Bil_ID)>0)
            AND (@all=1 OR h.Bil_Shop_ID=@ownShop) AND (@selected=N'' OR h.Bil_Shop_ID=@selected)
            AND dbo.fn_SC_Record_Current('CHECK_STOCK',h.Bil_Shop_ID,h.Bil_ID)=1
            ORDER BY h.Bil_Date DESC,h.Bil_ID DESC", "@from", fromDate.Date, "@until", toDate.Date.AddDays(1), "@search", search, "@all", all, "@ownShop", ownShop, "@selected", selectedShop)
    End Function

    Private Sub DatesChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged, DateTimePicker2.ValueChanged
        ' Unlike the direct query path, a reversed range is skipped here without any message.
        If loading OrElse DateTimePicker1.Value.Date > DateTimePicker2.Value.Date Then Exit Sub
        Search_Data()
    End Sub

    Private Sub SearchClick(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_Data()
    End Sub

    Private Sub SearchEnter(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        If e.KeyChar = ChrW(13) Then
            ' Marking the key handled stops the Enter character from reaching the text box.
            e.Handled = True
            Search_Data()
        End If
    End Sub

    Private Sub ShopChanged(sender As Object, e As EventArgs) Handles Txt_Shop_Name.SelectedIndexChanged
        Search_Data()
    End Sub

    Private Sub OpenNewCount(sender As Object, e As EventArgs) Handles Btn_Open.Click
        Try
            Using frm As New frm_Bil_Check_Stock_Ad
                ' A new count is always opened for the user's own shop, whatever shop the combo
                ' shows.
                Dim shops = M_Serial_Claim.ClaimQuery("SELECT Shop_ID,Shop_Name FROM tb_Shop WHERE Shop_ID=@shop", "@shop", accountShop)
                If shops.Rows.Count <> 1 Then Throw New InvalidOperationException("ไม่พบสาขา")
                frm.Txt_Shop_ID.Text = accountShop
                frm.Txt_Shop_Name.Text = CStr(shops.Rows(0)("Shop_Name"))
                Dim staffs = M_Serial_Claim.ClaimQuery("SELECT FirstName+' '+LastName AS FullName FROM tb_User_Account WHERE Shop_ID=@shop AND Status=N'ทำงาน' ORDER BY FullName", "@shop", accountShop)
                For Each staff As DataRow In staffs.Rows
                    frm.Txt_EM_1.Items.Add(CStr(staff(0)))
                    frm.Txt_EM_2.Items.Add(CStr(staff(0)))
                Next
                ' Setting Text shows the current user's name even if that name is not among the
                ' listed staff.
                frm.Txt_EM_1.Text = Frm_main.Lbl_User_Ful_Name.Text
                frm.Txt_EM_2.Text = Frm_main.Lbl_User_Ful_Name.Text
                frm.ShowDialog(Me)
                If frm.HasSavedCount Then
                    ' Keeps the filter changes below from each firing a search; the single
                    ' Search_Data after End Using refreshes once.
                    loading = True
                    Try
                        Txt_Shop_Name.SelectedValue = CStr(frm.Txt_Shop_ID.Text)
                        ' The date range is only ever widened to include the saved count's date,
                        ' never narrowed.
                        If frm.DateTimePicker1.Value.Date < DateTimePicker1.Value.Date Then DateTimePicker1.Value = frm.DateTimePicker1.Value.Date
                        If frm.DateTimePicker1.Value.Date > DateTimePicker2.Value.Date Then DateTimePicker2.Value = frm.DateTimePicker1.Value.Date
                        txt_Search.Clear()
                    Finally
                        loading = False
                    End Try
                End If
            End Using
            ' Also runs when the dialog closed without saving.
            Search_Data()
        Catch ex As Exception
            M_cd.msg_error("เปิดตรวจนับไม่สำเร็จ: " & ex.Message, "ผิดพลาด")
        End Try
    End Sub

    Private Sub OpenSavedCount(sender As Object, e As EventArgs) Handles Btn_Open_Bill.Click, ListView1.DoubleClick
        ' Both the button and a double-click need a selected row.
        If ListView1.SelectedItems.Count = 0 Then M_cd.msg_confirm("เลือกใบตรวจนับก่อน", "แจ้งเตือน") : Exit Sub
        Try
            Dim selected = ListView1.SelectedItems(0)
            Using frm As New frm_Bil_Check_Stock_Ad
                ' The document is identified by the Bil_ID column text together with the shop ID
                ' stored in Tag.
                frm.LoadSavedCount(selected.SubItems(2).Text, CStr(selected.Tag))
                frm.ShowDialog(Me)
            End Using
        Catch ex As Exception
            M_cd.msg_error("เปิดใบตรวจนับไม่สำเร็จ: " & ex.Message, "ผิดพลาด")
        End Try
    End Sub

    Private Sub PrintCount(sender As Object, e As EventArgs) Handles Btn_Print_Preview.Click
        If ListView1.SelectedItems.Count = 0 Then M_cd.msg_confirm("เลือกใบตรวจนับก่อน", "แจ้งเตือน") : Exit Sub
        Try
            Dim selected = ListView1.SelectedItems(0)
            Using frm As New frm_Bil_Check_Stock_Ad
                ' Prints through a dialog instance that is never shown.
                frm.PrintCountDocument(selected.SubItems(2).Text, CStr(selected.Tag))
            End Using
        Catch ex As Exception
            M_cd.msg_error("เปิดพิมพ์ใบตรวจนับไม่สำเร็จ: " & ex.Message, "ผิดพลาด")
        End Try
    End Sub
End Class
