''' <summary>
''' Loads and saves one shop's program settings. These include document-number fields, VAT mode and
''' rate, a messaging token and user id, and receipt, printing, sound and skin options kept in
''' My.Settings. On load it fills the skin list, reads the shop's Tb_Program_Setting row into the
''' controls, copies user settings into the checkboxes and combos, and then builds a
''' warranty-conditions editor from M_SaleReceiptWarranty. That editor keeps its terms in a
''' DataTable bound to DataGridView1, with an add button created in code; _warrantyLoaded blocks
''' adding and saving until the editor is fully built. btn_Update saves the warranty terms first,
''' then runs a parameterized update of the settings row, and writes the printing settings only when
''' that update changes a row.
''' </summary>
Public Class frm_Program_Setting
    ''' <summary>
    ''' Has one "ConditionText" column and one row per warranty term, in display order. Each
    ''' ConfigureWarrantyEditor call replaces it, and btn_Update reads it back.
    ''' </summary>
    Private _warrantyRows As DataTable
    ''' <summary>
    ''' Stays False unless ConfigureWarrantyEditor reaches its end. If loading throws, adding terms
    ''' does nothing and btn_Update refuses to save, so stored terms are not overwritten by an empty
    ''' list.
    ''' </summary>
    Private _warrantyLoaded As Boolean
    ''' <summary>
    ''' Created once in code; WithEvents lets the Handles clause on AddWarranty_Click attach as soon
    ''' as the field is assigned.
    ''' </summary>
    Private WithEvents _addWarrantyButton As Button

    Private Sub frm_Program_Setting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            Combo_Menu_Skin.Items.Clear()

            ' The empty first entry is what index 0 selects below, until the saved Menu_Skin name
            ' replaces the text further down.
            Combo_Menu_Skin.Items.Add("")
            Combo_Menu_Skin.Items.Add("DevExpress Style")
            Combo_Menu_Skin.Items.Add("DevExpress Dark Style")

            Combo_Menu_Skin.Items.Add("Office 2007 Black")
            Combo_Menu_Skin.Items.Add("Office 2007 Blue")
            Combo_Menu_Skin.Items.Add("Office 2007 Green")
            Combo_Menu_Skin.Items.Add("Office 2007 Pink")
            Combo_Menu_Skin.Items.Add("Office 2007 Silver")
            Combo_Menu_Skin.Items.Add("Office 2010 Blue")
            Combo_Menu_Skin.Items.Add("Office 2010 Black")
            Combo_Menu_Skin.Items.Add("Office 2010 Silver")
            Combo_Menu_Skin.Items.Add("Office 2013 White")
            Combo_Menu_Skin.Items.Add("Office 2013 Dark Gray")
            Combo_Menu_Skin.Items.Add("Office 2013 Light Gray")
            Combo_Menu_Skin.Items.Add("Seven")
            Combo_Menu_Skin.Items.Add("Seven Classic")
            Combo_Menu_Skin.Items.Add("Sharp")
            Combo_Menu_Skin.Items.Add("Sharp Plus")
            Combo_Menu_Skin.Items.Add("Stardust")
            Combo_Menu_Skin.Items.Add("The Asphalt World")
            Combo_Menu_Skin.Items.Add("VS2010")
            Combo_Menu_Skin.Items.Add("Black")
            Combo_Menu_Skin.Items.Add("Blue")
            Combo_Menu_Skin.Items.Add("Caramel")
            Combo_Menu_Skin.Items.Add("Coffee")
            Combo_Menu_Skin.Items.Add("Dark Side")
            Combo_Menu_Skin.Items.Add("Darkroom")
            Combo_Menu_Skin.Items.Add("Foggy")
            Combo_Menu_Skin.Items.Add("High Contrast")
            Combo_Menu_Skin.Items.Add("iMaginary")
            Combo_Menu_Skin.Items.Add("Lilian")
            Combo_Menu_Skin.Items.Add("Liquid Sky")
            Combo_Menu_Skin.Items.Add("London Liquid Sky")
            Combo_Menu_Skin.Items.Add("Metropolis")
            Combo_Menu_Skin.Items.Add("Metropolis Dark")
            Combo_Menu_Skin.Items.Add("Money Twins")
            Combo_Menu_Skin.Items.Add("Pumpkin")
            Combo_Menu_Skin.Items.Add("Springtime")
            Combo_Menu_Skin.Items.Add("Valentine")
            Combo_Menu_Skin.Items.Add("McSkin")
            Combo_Menu_Skin.Items.Add("Blueprint")
            Combo_Menu_Skin.Items.Add("Whiteprint")
            Combo_Menu_Skin.SelectedIndex = 0

            ' Quotes are doubled so the shop ID cannot end the SQL literal. Only the first row is
            ' read. A DBNull column loads as blank. A missing row throws into the Catch below, and
            ' every later control keeps its designer value.
            Sql = "select * from Tb_Program_Setting Where Shop_ID='" & Replace(Frm_main.StatusLbl_Shop_ID.Text, "'", "''") & "'"
            Dim dt As DataTable = cmd_excuteTeDataTable()
            Txt_Number_Order.Text = dt.Rows(0)("OD").ToString
            Txt_Number_Recive.Text = dt.Rows(0)("RV").ToString
            Txt_Number_Billng.Text = dt.Rows(0)("BL").ToString
            Txt_Number_Bill.Text = dt.Rows(0)("IV").ToString
            ' The VAT type is set before the rate because changing Vat_Type can run
            ' Combo_Vat_Type_SelectedIndexChanged, which resets the rate to "7"; the next line
            ' then restores the stored rate.
            Vat_Type.Text = dt.Rows(0)("Vat_Ount").ToString
            Txt_Vat_Persen.Text = dt.Rows(0)("Vat_Per").ToString
            ' Comparing the text with "True" means a DBNull or any other value leaves the box
            ' unchecked.
            Chk_Integer_Mount.Checked = dt.Rows(0)("Non_T").ToString = "True"
            Txt_Token_Line.Text = dt.Rows(0)("Token").ToString
            txt_Userid_line.Text = dt.Rows(0)("Userid_line").ToString
            Txt_InvoiceID.Text = dt.Rows(0)("InvoiceID").ToString

            ' Sound settings are stored as "ON" or an empty string. If setting Checked changes the
            ' box state, its CheckedChanged handler runs and saves the setting again right away.
            If My.Settings.Sounds_Click = "ON" Then
                Chk_Click.Checked = True
            Else
                Chk_Click.Checked = False
            End If
            If My.Settings.Sounds_Delete = "ON" Then
                Chk_Delete.Checked = True
            Else
                Chk_Delete.Checked = False
            End If
            If My.Settings.Sounds_Select = "ON" Then
                Chk_Select.Checked = True
            Else
                Chk_Select.Checked = False
            End If

            Combo_Menu_Skin.Text = My.Settings.Menu_Skin
            ' The full-screen handler stores "1" or "0"; VB's implicit conversion turns these into
            ' True or False here.
            Chk_Start_Full_Frm_New_Sale.Checked = My.Settings.Ful_Sc_frm_New_Sale


            ' Setting this text can raise Combo_Type_Print_SelectedIndexChanged, which clears
            ' Chk_Print_Reclipe_PK. That is why the checkbox is restored from settings only after
            ' this line.
            Combo_Type_Print.Text = My.Settings.Print_Type_Receipe

            If Combo_Type_Print.Text = "กระดาษ A4 Print Document(กรณีรายการไม่เกิน15)" Then
                Chk_Print_Reclipe_PK.Enabled = True
            Else
                Chk_Print_Reclipe_PK.Enabled = False
            End If

            If My.Settings.Chk_Print_Reclipe_PK = "ON" Then
                Chk_Print_Reclipe_PK.Checked = True
            Else
                Chk_Print_Reclipe_PK.Checked = False
            End If
            Txt_Remark.Text = My.Settings.Remark_Receipe

            If My.Settings.Print_Remark_to_Receipe = "ON" Then
                Chk_Print_Remark_to_Receipe.Checked = True
            Else
                Chk_Print_Remark_to_Receipe.Checked = False
            End If

            Combo_Print_qty.Text = My.Settings.Print_qty_Receipe
        Catch ex As Exception
            ' Any failure skips the remaining assignments, so the controls not yet reached keep
            ' their designer values.
            msg_error("โหลดการตั้งค่าไม่สำเร็จ: " & ex.Message, "ผิดพลาด")
        End Try
        ' Called outside the Try, so the warranty editor is still built when the settings row is
        ' missing.
        LoadWarrantyEditor()
    End Sub

    Private Sub LoadWarrantyEditor()
        ' Cleared first so that a failed reload leaves adding and saving disabled.
        _warrantyLoaded = False

        Try
            Dim settings As SaleReceiptWarrantySettings = M_SaleReceiptWarranty.LoadWarrantySettings(Frm_main.StatusLbl_Shop_ID.Text)
            ConfigureWarrantyEditor(settings)
        Catch ex As Exception
            msg_error("โหลดเงื่อนไขการรับประกันไม่สำเร็จ: " & ex.Message, "ผิดพลาด")
        End Try
    End Sub

    ''' <summary>
    ''' Each call builds a new table and rebuilds the grid columns, so unsaved edits are discarded
    ''' and columns are not duplicated. The add button is created only on the first call.
    ''' </summary>
    Private Sub ConfigureWarrantyEditor(settings As SaleReceiptWarrantySettings)
        ' สร้างตารางข้อมูล พร้อมคอลัมน์ "ConditionText"
        _warrantyRows = New DataTable()
        _warrantyRows.Columns.Add("ConditionText", GetType(String))

        ' เพิ่มแถวจากข้อมูลที่โหลดแล้ว
        For Each term As String In settings.Terms
            ' Rows keep the order of settings.Terms, and that order becomes the numbering shown in
            ' the grid.
            _warrantyRows.Rows.Add(term)
        Next

        With DataGridView1
            ' Only the three columns below are shown; the text column binds to the table through
            ' DataPropertyName, and the number column stays unbound.
            .AutoGenerateColumns = False
            .Columns.Clear()
            ' Without the grid's placeholder row, new terms come only from the add button. The
            ' Delete key can still remove rows, just as the delete button column can.
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = True
            .AllowUserToOrderColumns = False
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .MultiSelect = False
            .RowHeadersVisible = False
            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True

            ' สร้างคอลัมน์หมายเลขข้อ
            .Columns.Add(New DataGridViewTextBoxColumn() With {
                .Name = "WarrantyNumber",
                .HeaderText = "ข้อ",
                .Width = 35,
                .ReadOnly = True,
                .SortMode = DataGridViewColumnSortMode.NotSortable
            })

            ' สร้างคอลัมน์ข้อความ และ bind กับ 'ConditionText' ข้างบน
            .Columns.Add(New DataGridViewTextBoxColumn() With {
                .Name = "WarrantyText",
                .HeaderText = "เงื่อนไขการรับประกัน",
                .DataPropertyName = "ConditionText",
                .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill,
                .MaxInputLength = 1000,
                .SortMode = DataGridViewColumnSortMode.NotSortable
            })

            ' สร้างคอลัมน์ "ลบ"
            .Columns.Add(New DataGridViewButtonColumn() With {
                .Name = "WarrantyDelete",
                .HeaderText = "",
                .Text = "ลบ",
                .UseColumnTextForButtonValue = True,
                .Width = 45
            })

            ' The data source is assigned after the columns exist, so the text column binds to
            ' "ConditionText" straight away.
            .DataSource = _warrantyRows
        End With

        If _addWarrantyButton Is Nothing Then
            _addWarrantyButton = New Button() With {
                .Name = "Btn_AddWarranty",
                .Text = "+ เพิ่ม",
                .Size = New Size(85, 25),
                .Anchor = AnchorStyles.Top Or AnchorStyles.Right
            }
            ' Only added to the group box here; its position comes from ArrangeWarrantyEditor.
            GroupBox_print_waranty.Controls.Add(_addWarrantyButton)
        End If

        ' Layout needs the button to exist, which is why it runs after the block above.
        ArrangeWarrantyEditor()
        Check_print_waranty.Checked = settings.PrintEnabled
        ' Set last, so an exception anywhere above leaves the flag False.
        _warrantyLoaded = True
    End Sub

    ''' <summary>
    ''' Also runs whenever the group box is resized. The guard matters because SizeChanged can fire
    ''' before the button has been created.
    ''' </summary>
    Private Sub ArrangeWarrantyEditor() Handles GroupBox_print_waranty.SizeChanged
        If _addWarrantyButton Is Nothing Then Return

        ' Right-aligns the button 12 px from the edge and 3 px above the checkbox. For example, a
        ' client width of 600 and a button width of 85 give Left = 600 - 85 - 12 = 503.
        _addWarrantyButton.Location = New Point(GroupBox_print_waranty.ClientSize.Width - _addWarrantyButton.Width - 12, Check_print_waranty.Top - 3)
        ' The checkbox stretches up to 12 px short of the button, with a minimum width of 180.
        ' With Left 10 and the button at 503, the width is 503 - 10 - 12 = 481.
        Check_print_waranty.Width = Math.Max(180, _addWarrantyButton.Left - Check_print_waranty.Left - 12)

        Dim topOffset As Integer = Math.Max(Check_print_waranty.Bottom, _addWarrantyButton.Bottom) + 8
        DataGridView1.Dock = DockStyle.None
        DataGridView1.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        ' For a 600x300 client area with topOffset 40, the bounds are (8, 40, 584, 252). The
        ' height never drops below 50, even if the box is too short for it.
        DataGridView1.Bounds = New Rectangle(8, topOffset, GroupBox_print_waranty.ClientSize.Width - 16, Math.Max(50, GroupBox_print_waranty.ClientSize.Height - topOffset - 8))
        ' Keeps the button drawn above the grid if the two overlap.
        _addWarrantyButton.BringToFront()
    End Sub

    Private Sub AddWarranty_Click(sender As Object, e As EventArgs) Handles _addWarrantyButton.Click
        If Not _warrantyLoaded Then Return
        ' EndEdit returns False when the current cell's value cannot be committed; the click then
        ' stops, so the invalid edit is not left behind.
        If Not DataGridView1.EndEdit() Then Return
        ' Pushes the pending row edit into the DataTable, so the emptiness check below sees the
        ' text the user has just typed.
        BindingContext(_warrantyRows).EndCurrentEdit()

        ' A trailing blank row is reused instead of adding another. With three rows and a blank
        ' last one, nothing is added and focus moves to row index 2.
        If _warrantyRows.Rows.Count = 0 OrElse Not String.IsNullOrWhiteSpace(_warrantyRows.Rows(_warrantyRows.Rows.Count - 1)("ConditionText").ToString()) Then
            _warrantyRows.Rows.Add("")
        End If

        DataGridView1.CurrentCell = DataGridView1.Rows(_warrantyRows.Rows.Count - 1).Cells("WarrantyText")
        ' Passing True selects the cell's whole text when editing starts.
        DataGridView1.BeginEdit(True)
    End Sub

    Private Sub WarrantyGrid_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
        ' Removing a row through the bound grid also removes it from _warrantyRows, so the next
        ' save leaves it out.
        If DataGridView1.Columns(e.ColumnIndex).Name = "WarrantyDelete" AndAlso Not DataGridView1.Rows(e.RowIndex).IsNewRow Then
            DataGridView1.Rows.RemoveAt(e.RowIndex)
        End If
    End Sub

    Private Sub WarrantyGrid_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 AndAlso DataGridView1.Columns(e.ColumnIndex).Name = "WarrantyNumber" Then
            ' Numbers come from the grid row index each time a cell is formatted. After row 2 of 3
            ' is deleted, the former third row shows 2 on the next repaint.
            e.Value = If(DataGridView1.Rows(e.RowIndex).IsNewRow, "", (e.RowIndex + 1).ToString())
            e.FormattingApplied = True
        End If
    End Sub

    Private Sub WarrantyGrid_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        ' Stops the grid from throwing on a bad cell value and shows a message instead.
        e.ThrowException = False
        msg_error("กรุณาตรวจสอบข้อความเงื่อนไขการรับประกัน", "ผิดพลาด")
    End Sub

    ''' <summary>
    ''' Saves the chosen skin name, then applies it. Bonus skins are registered before SetSkinStyle
    ''' so that their names can be found.
    ''' </summary>
    Private Sub CheckButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckButton3.Click
        My.Settings.Menu_Skin = Combo_Menu_Skin.Text
        My.Settings.Save()

        DevExpress.Skins.SkinManager.EnableFormSkins()
        ' Skin Menu
        DevExpress.UserSkins.BonusSkins.Register()

        ' set Skin
        DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle(Combo_Menu_Skin.Text)
    End Sub

    ''' <summary>
    ''' Warranty terms are saved before the settings row is updated. If the warranty save fails,
    ''' nothing else is written; if the row update then fails, the warranty terms are already
    ''' stored.
    ''' </summary>
    Private Sub btn_Update_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Update.Click
        If Not _warrantyLoaded Then
            msg_error("ยังโหลดเงื่อนไขการรับประกันไม่สำเร็จ กรุณาเปิดหน้าตั้งค่าใหม่", "ผิดพลาด")
            Return
        End If

        Try
            ' Same commit sequence as in AddWarranty_Click, so the text still in an open cell is
            ' included in the save.
            If Not DataGridView1.EndEdit() Then
                Return
            End If

            BindingContext(_warrantyRows).EndCurrentEdit()
            Dim terms As New List(Of String)()
            For Each row As DataRow In _warrantyRows.Rows
                ' Fields of a Deleted DataRow cannot be read, so such rows are skipped instead of
                ' raising an exception.
                If row.RowState = DataRowState.Deleted Then
                    Continue For
                End If

                terms.Add(row("ConditionText").ToString())
            Next
            M_SaleReceiptWarranty.SaveWarrantySettings(Frm_main.StatusLbl_Shop_ID.Text, Check_print_waranty.Checked, terms)
        Catch ex As Exception
            msg_error("บันทึกเงื่อนไขการรับประกันไม่สำเร็จ: " & ex.Message, "ผิดพลาด")
            Return
        End Try

        connect()
        Sql = "update Tb_Program_Setting Set OD=@OD, RV=@RV, BL=@BL, IV=@IV, Vat_Ount=@Vat_Ount, Vat_Per=@Vat_Per, Non_T=@Non_T, Token=@Token, InvoiceID=@InvoiceID,Userid_line=@Userid_line Where Shop_ID=@Shop_ID"
        ' An empty Swicht_ConnectionString_Control selects Cn; any other value selects Cn2.
        ' connect() runs first in both cases.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("OD", Txt_Number_Order.Text)
        cmd.Parameters.AddWithValue("RV", Txt_Number_Recive.Text)
        cmd.Parameters.AddWithValue("BL", Txt_Number_Billng.Text)
        cmd.Parameters.AddWithValue("IV", Txt_Number_Bill.Text)
        ' Exact, case-sensitive matches are saved as is; any other VAT text is stored as "No vat".
        If Vat_Type.Text = "Ex vat" Then
            cmd.Parameters.AddWithValue("Vat_Ount", "Ex vat")
        ElseIf Vat_Type.Text = "in vat" Then
            cmd.Parameters.AddWithValue("Vat_Ount", "in vat")
        Else
            cmd.Parameters.AddWithValue("Vat_Ount", "No vat")

        End If

        cmd.Parameters.AddWithValue("Vat_Per", Txt_Vat_Persen.Text)
        ' Sent as a Boolean; the load compares the column's text with "True".
        cmd.Parameters.AddWithValue("Non_T", Chk_Integer_Mount.Checked)
        cmd.Parameters.AddWithValue("Token", Txt_Token_Line.Text)
        cmd.Parameters.AddWithValue("Userid_line", txt_Userid_line.Text)

        cmd.Parameters.AddWithValue("InvoiceID", Txt_InvoiceID.Text)
        cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
        ' Zero rows means no Tb_Program_Setting row exists for this shop, since this code never
        ' inserts one. The user settings below are then not saved, although the warranty terms
        ' already were.
        If cmd.ExecuteNonQuery = 0 Then
            msg_error("ดำเนินการ ไม่สำเร็จ !", "ผิดพลาด")
            Exit Sub
        Else
            ' Stores the skin name without applying it; only CheckButton3 applies a skin.
            My.Settings.Menu_Skin = Combo_Menu_Skin.Text

            My.Settings.Print_Type_Receipe = Combo_Type_Print.Text
            If Chk_Print_Reclipe_PK.Checked = True Then
                My.Settings.Chk_Print_Reclipe_PK = "ON"
            Else
                ' "OFF" here and the empty string for the remark flag both read back as unchecked,
                ' because the load checks only for "ON".
                My.Settings.Chk_Print_Reclipe_PK = "OFF"

            End If
            If Chk_Print_Remark_to_Receipe.Checked = True Then
                My.Settings.Print_Remark_to_Receipe = "ON"
            Else
                My.Settings.Print_Remark_to_Receipe = ""

            End If
            My.Settings.Print_qty_Receipe = Combo_Print_qty.Text
            My.Settings.Remark_Receipe = Txt_Remark.Text
            My.Settings.Save()

            msg_ok("บันทึกข้อมูล สำเร็จ", "สำเร็จ")
        End If

    End Sub

    ''' <summary>
    ''' Any change of print type clears Chk_Print_Reclipe_PK; only the A4 Print Document choice lets
    ''' the user tick it again.
    ''' </summary>
    Private Sub Combo_Type_Print_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo_Type_Print.SelectedIndexChanged
        If Combo_Type_Print.Text = "กระดาษ A4 Print Document(กรณีรายการไม่เกิน15)" Then
            Chk_Print_Reclipe_PK.Checked = False
            Chk_Print_Reclipe_PK.Enabled = True
        Else
            Chk_Print_Reclipe_PK.Checked = False
            Chk_Print_Reclipe_PK.Enabled = False

        End If

        ' The print-quantity controls are enabled only for the two label paper choices.
        If Combo_Type_Print.Text = "กระดาษ Lable 80mm" Or Combo_Type_Print.Text = "กระดาษ Lable 58mm" Then
            Lbl_Print_qty.Enabled = True
            Combo_Print_qty.Enabled = True
        Else
            Lbl_Print_qty.Enabled = False
            Combo_Print_qty.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Each toggle is saved at once, independent of btn_Update; unchecking writes an empty string,
    ''' which the load reads as off.
    ''' </summary>
    Private Sub Chk_Click_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chk_Click.CheckedChanged
        If Chk_Click.Checked = True Then
            My.Settings.Sounds_Click = "ON"
            My.Settings.Save()
        Else
            My.Settings.Sounds_Click = ""
            My.Settings.Save()
        End If
    End Sub

    Private Sub Chk_Delete_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chk_Delete.CheckedChanged
        If Chk_Delete.Checked = True Then
            My.Settings.Sounds_Delete = "ON"
            My.Settings.Save()
        Else
            My.Settings.Sounds_Delete = ""
            My.Settings.Save()
        End If
    End Sub

    Private Sub Chk_Select_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chk_Select.CheckedChanged
        If Chk_Select.Checked = True Then
            My.Settings.Sounds_Select = "ON"
            My.Settings.Save()
        Else
            My.Settings.Sounds_Select = ""
            My.Settings.Save()
        End If
    End Sub


    Private Sub ComboBox1_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Combo_Print_qty.KeyPress
        ' Discards typed keys, so the quantity can only be picked from the list.
        e.Handled = True
    End Sub

    Private Sub Combo_Vat_Type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Vat_Type.SelectedIndexChanged
        ' Both branches reset the rate to "7", so any change of VAT type overwrites a loaded or
        ' typed rate. "No vat" also locks the rate field.
        If Vat_Type.Text = "No vat" Then
            Txt_Vat_Persen.Text = "7"
            Txt_Vat_Persen.Enabled = False
        Else
            Txt_Vat_Persen.Text = "7"
            Txt_Vat_Persen.Enabled = True


        End If
    End Sub

    Private Sub Vat_Type_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Vat_Type.KeyPress
        ' Blocks typing, so only list entries reach the exact matches that btn_Update checks.
        e.Handled = True
    End Sub

    Private Sub Chk_Start_Full_Frm_New_Sale_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_Start_Full_Frm_New_Sale.CheckedChanged


        ' Stored as "1" or "0" and saved at once; the load converts this value back to the
        ' checkbox state.
        If Chk_Start_Full_Frm_New_Sale.Checked = True Then
            My.Settings.Ful_Sc_frm_New_Sale = "1"

        Else
            My.Settings.Ful_Sc_frm_New_Sale = "0"

        End If
        My.Settings.Save()
    End Sub

    Private Sub Lbl_Register_Line_Click(sender As Object, e As EventArgs) Handles Lbl_Register_Line.Click
        ' Opens the messaging API page with the system's default handler for the address.
        Process.Start("https://developers.line.biz/en/services/messaging-api/")

    End Sub
End Class
