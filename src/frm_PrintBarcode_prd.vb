' Drives a form that prints Code 128 barcode labels for a product or package, either many labels
' per A4-style sheet or one label per page on label stock. An item code comes in through
' LoadProduct, LoadPackage or the Load button, and LoadItemData fills in the name and price from
' the database. Every layout change runs RefreshPreview, which validates the layout, sizes the
' PrintDocument through PreparePrintDocument and redraws the preview. The PrintPage handler walks
' currentPrintIndex across pages, and DrawSingleLabel stacks the name, barcode image, code and
' price inside each label rectangle. Layout choices persist per mode through the VB GetSetting and
' SaveSetting store, while isLoading and isRestoringSettings mute event handlers and saves during
' programmatic updates.
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting.BarCode

Public Class frm_PrintBarcode_prd
    ''' <summary>
    ''' Settings section that holds only the last chosen preset name; the per-mode layout values
    ''' live in the sections returned by GetModeKey.
    ''' </summary>
    Private Const AppSection As String = "frm_PrintBarcode_prd"

    ''' <summary>
    ''' Chooses which table LoadItemData queries and which column names it reads from the result
    ''' row.
    ''' </summary>
    Private Enum BarcodeSourceType
        Product
        Package
    End Enum

    ''' <summary>
    ''' One layout preset shown in comboPreset, with every size in millimetres; ApplySelectedPreset
    ''' copies these into the numeric controls. IsLabelMode decides whether a preset is label mode
    ''' only by finding "Label" in its Name, and the Name is also the value saved as PresetName, so
    ''' changing a name alters both behaviours.
    ''' </summary>
    Private Structure LabelPreset
        Public Sub New(displayName As String,
                       paperWidth As Decimal,
                       paperHeight As Decimal,
                       labelWidth As Decimal,
                       labelHeight As Decimal,
                       columnCount As Integer,
                       marginLeft As Decimal,
                       marginTop As Decimal,
                       horizontalGap As Decimal,
                       verticalGap As Decimal)
            Name = displayName
            PaperWidthMm = paperWidth
            PaperHeightMm = paperHeight
            LabelWidthMm = labelWidth
            LabelHeightMm = labelHeight
            Columns = columnCount
            MarginLeftMm = marginLeft
            MarginTopMm = marginTop
            HorizontalGapMm = horizontalGap
            VerticalGapMm = verticalGap
        End Sub

        Public ReadOnly Name As String
        Public ReadOnly PaperWidthMm As Decimal
        Public ReadOnly PaperHeightMm As Decimal
        Public ReadOnly LabelWidthMm As Decimal
        Public ReadOnly LabelHeightMm As Decimal
        Public ReadOnly Columns As Integer
        Public ReadOnly MarginLeftMm As Decimal
        Public ReadOnly MarginTopMm As Decimal
        Public ReadOnly HorizontalGapMm As Decimal
        Public ReadOnly VerticalGapMm As Decimal

        ''' <summary>
        ''' The combo box displays its items through ToString, so this is the text the user sees and
        ''' picks.
        ''' </summary>
        Public Overrides Function ToString() As String
            Return Name
        End Function
    End Structure

    ''' <summary>
    ''' sourceType, currentCode and currentName are set by LoadProduct or LoadPackage, before or
    ''' after the form is shown; currentPrice is filled only by a successful lookup.
    ''' </summary>
    Private sourceType As BarcodeSourceType = BarcodeSourceType.Product
    Private currentCode As String = String.Empty
    Private currentName As String = String.Empty
    Private currentPrice As Decimal = 0D
    ''' <summary>
    ''' Count of labels already drawn in the current print or preview run. The PrintPage handlers
    ''' advance it across pages, and it must be reset to zero before each run, as btnPrint_Click and
    ''' RefreshPreview do.
    ''' </summary>
    Private currentPrintIndex As Integer = 0
    ''' <summary>
    ''' While True, the combo and numeric change handlers return at once, so programmatic value
    ''' changes do not trigger previews or saves partway through an update.
    ''' </summary>
    Private isLoading As Boolean
    ''' <summary>
    ''' Stays True for the whole Load sequence, so SaveCurrentSettings writes nothing while saved
    ''' values are still being restored, even after ApplySelectedPreset clears isLoading along the
    ''' way.
    ''' </summary>
    Private isRestoringSettings As Boolean
    ''' <summary>
    ''' Reused off-screen DevExpress control whose only job is to render barcode bitmaps for
    ''' CreateBarcodeImage.
    ''' </summary>
    Private barcodeTemplate As BarCodeControl
    Private printDoc As PrintDocument
    ''' <summary>
    ''' Name of the paper size that PreparePrintDocument last applied. The label offsets and the
    ''' status stock line read it, so it only reflects the current printer after a
    ''' PreparePrintDocument call.
    ''' </summary>
    Private matchedLabelPaperName As String = String.Empty

    ''' <summary>
    ''' BuildPrintDocument attaches the document to previewControl, so it has to run after
    ''' InitializeComponent has created that control.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        BuildBarcodeTemplate()
        BuildPrintDocument()
    End Sub

    ''' <summary>
    ''' Before the form has a window handle, this only stores the code and name, and
    ''' frm_PrintBarcode_prd_Load runs the lookup later; once the handle exists, the lookup happens
    ''' immediately.
    ''' </summary>
    Public Sub LoadProduct(prdId As String, prdName As String)
        sourceType = BarcodeSourceType.Product
        currentCode = prdId
        currentName = prdName

        If Me.IsHandleCreated Then
            LoadItemData()
        End If
    End Sub

    Public Sub LoadPackage(pkId As String, pkName As String)
        sourceType = BarcodeSourceType.Package
        currentCode = pkId
        currentName = pkName

        If Me.IsHandleCreated Then
            LoadItemData()
        End If
    End Sub

    ''' <summary>
    ''' The order matters here. Presets and printers must be listed before saved settings can select
    ''' among them, defaults are applied before the preset, saved values override the preset, and
    ''' ApplyPresetRules then enforces the label-mode constraints.
    ''' </summary>
    Private Sub frm_PrintBarcode_prd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        isLoading = True
        isRestoringSettings = True
        LoadPresetItemsV2()
        LoadPrinterItems()
        SetupNumericDefaults()

        txtCode.Text = currentCode
        txtName.Text = currentName
        ' currentPrice is still zero unless a lookup has already run, so the price box normally
        ' starts empty.
        txtPrice.Text = If(currentPrice > 0, currentPrice.ToString("N2"), "")

        chkShowName.Checked = True
        chkShowPrice.Checked = True
        chkShowCode.Checked = True
        chkBorder.Checked = False
        chkTrimText.Checked = True

        ' Fallback for the case where no preset ended up selected after the list was filled.
        If comboPreset.SelectedIndex < 0 AndAlso comboPreset.Items.Count > 0 Then
            comboPreset.SelectedIndex = 0
        End If

        ' ApplySelectedPreset ends by setting isLoading False and refreshing, so from
        ' LoadSavedSettings onward the combo handlers are live again. A preset change there
        ' reapplies the preset through comboPreset_SelectedIndexChanged, while isRestoringSettings
        ' still blocks saves.
        ApplySelectedPreset()
        LoadSavedSettings()
        ApplyPresetRules()
        isRestoringSettings = False
        isLoading = False

        ' First preview with the final restored layout; if no code is loaded yet, it shows the
        ' validation message in the status instead.
        RefreshPreview()

        If currentCode <> String.Empty Then
            LoadItemData()
        Else
            UpdateStatus("กรุณาเลือกรายการสินค้าหรือกรอกรหัสก่อนพิมพ์")
        End If
    End Sub

    ''' <summary>
    ''' ShowText is on here, but CreateBarcodeImage turns it off and replaces the symbology on every
    ''' call, because the code text is drawn separately below the bars.
    ''' </summary>
    Private Sub BuildBarcodeTemplate()
        barcodeTemplate = New BarCodeControl() With {
            .Symbology = New Code128Generator(),
            .AutoModule = True,
            .ShowText = True,
            .BackColor = Color.White,
            .ForeColor = Color.Black,
            .BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder,
            .Padding = New Padding(0)
        }
    End Sub

    Private Sub BuildPrintDocument()
        printDoc = New PrintDocument()
        ' StandardPrintController sends pages without the default WinForms printing-progress
        ' dialog.
        printDoc.PrintController = New StandardPrintController()
        ' The same handler serves both real printing and the preview control, so everything it
        ' reads from the form is shared by both.
        AddHandler printDoc.PrintPage, AddressOf printDoc_PrintPage
        previewControl.Document = printDoc
    End Sub

    ''' <summary>
    ''' Arguments are minimum, maximum, default, decimal places and increment. Sizes are in
    ''' millimetres, offsets allow up to 20 mm either way to nudge a label on the stock, and the
    ''' chosen preset overwrites most of these defaults afterward.
    ''' </summary>
    Private Sub SetupNumericDefaults()
        ConfigureNumeric(numQty, 1D, 5000D, 1D, 0, 1D)
        ConfigureNumeric(numPaperWidth, 20D, 500D, 210D, 1, 0.5D)
        ConfigureNumeric(numPaperHeight, 20D, 500D, 297D, 1, 0.5D)
        ConfigureNumeric(numLabelWidth, 10D, 200D, 40D, 1, 0.5D)
        ConfigureNumeric(numLabelHeight, 10D, 200D, 25D, 1, 0.5D)
        ConfigureNumeric(numColumns, 1D, 20D, 5D, 0, 1D)
        ConfigureNumeric(numStartColumn, 1D, 20D, 1D, 0, 1D)
        ConfigureNumeric(numMarginLeft, 0D, 50D, 5D, 1, 0.5D)
        ConfigureNumeric(numMarginTop, 0D, 50D, 8D, 1, 0.5D)
        ConfigureNumeric(numGapX, 0D, 20D, 0D, 1, 0.5D)
        ConfigureNumeric(numGapY, 0D, 20D, 0D, 1, 0.5D)
        ConfigureNumeric(numNameFont, 6D, 24D, 9D, 0, 1D)
        ConfigureNumeric(numPriceFont, 6D, 24D, 9D, 0, 1D)
        ConfigureNumeric(numOffsetX, -20D, 20D, 0D, 1, 0.5D)
        ConfigureNumeric(numOffsetY, -20D, 20D, 0D, 1, 0.5D)
    End Sub

    Private Sub ConfigureNumeric(control As NumericUpDown,
                                 minimum As Decimal,
                                 maximum As Decimal,
                                 defaultValue As Decimal,
                                 decimalPlaces As Integer,
                                 incrementValue As Decimal)
        control.Minimum = minimum
        control.Maximum = maximum
        control.DecimalPlaces = decimalPlaces
        control.Increment = incrementValue
        ' Value is set after the range, so it is checked against the new Minimum and Maximum
        ' rather than the designer's range.
        control.Value = defaultValue
        control.ThousandsSeparator = False
    End Sub

    Private Sub LoadPresetItems()
        comboPreset.Items.Clear()
        comboPreset.Items.Add(New LabelPreset("A4 หลายดวงต่อหน้า", 210D, 297D, 40D, 30D, 5, 5D, 8D, 0D, 0D))
        comboPreset.Items.Add(New LabelPreset("Label 40x30 1 หน้า 1 ดวงต่อ ", 50D, 30D, 50D, 30D, 1, 0D, 0D, 0D, 0D))

        If comboPreset.Items.Count > 0 Then
            comboPreset.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Fills the printer list from the installed printers and preselects the printer the
    ''' PrintDocument starts with, which is the system default. If that name is not listed, it falls
    ''' back to the first entry.
    ''' </summary>
    Private Sub LoadPrinterItems()
        comboPrinter.Items.Clear()

        For Each printerName As String In PrinterSettings.InstalledPrinters
            comboPrinter.Items.Add(printerName)
        Next

        If comboPrinter.Items.Count > 0 Then
            comboPrinter.SelectedItem = printDoc.PrinterSettings.PrinterName

            If comboPrinter.SelectedIndex < 0 Then
                comboPrinter.SelectedIndex = 0
            End If
        End If

        ' Any cached paper name belonged to the previous printer state, so it is cleared until
        ' PreparePrintDocument matches a paper again.
        matchedLabelPaperName = String.Empty
    End Sub

    Private Sub comboPreset_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboPreset.SelectedIndexChanged
        If isLoading Then Exit Sub
        ApplySelectedPreset()
    End Sub

    Private Sub comboPrinter_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboPrinter.SelectedIndexChanged
        If isLoading Then Exit Sub

        ' A new printer has its own paper list, so the old match is dropped before RefreshPreview
        ' finds a new one.
        matchedLabelPaperName = String.Empty
        RefreshPreview()
        SaveCurrentSettings()
    End Sub

    ''' <summary>
    ''' One handler serves every layout and display control. It keeps the start column within the
    ''' column count, reapplies the label-mode constraints, then refreshes the preview and saves.
    ''' </summary>
    Private Sub LayoutChanged(sender As Object, e As EventArgs) Handles numColumns.ValueChanged, numStartColumn.ValueChanged, numLabelWidth.ValueChanged, numLabelHeight.ValueChanged, numPaperWidth.ValueChanged, numPaperHeight.ValueChanged, numMarginLeft.ValueChanged, numMarginTop.ValueChanged, numGapX.ValueChanged,
        numGapY.ValueChanged, numNameFont.ValueChanged, numPriceFont.ValueChanged, numOffsetX.ValueChanged, numOffsetY.ValueChanged, numQty.ValueChanged, chkTrimText.CheckedChanged, chkShowName.CheckedChanged,
        chkShowPrice.CheckedChanged, chkShowCode.CheckedChanged, chkBorder.CheckedChanged

        If isLoading Then Exit Sub
        ' Example: lowering Columns from 5 to 3 while the start column is 4 drops the maximum to 3
        ' and pulls the start column down to 3.
        numStartColumn.Maximum = Math.Max(1D, numColumns.Value)
        If numStartColumn.Value > numStartColumn.Maximum Then
            numStartColumn.Value = numStartColumn.Maximum
        End If

        If IsLabelMode() Then
            ' ApplyPresetRules sets isLoading around its own writes, so the values it forces here
            ' do not re-enter this handler.
            ApplyPresetRules()
        End If

        RefreshPreview()
        SaveCurrentSettings()
    End Sub

    ''' <summary>
    ''' Copies the selected preset into the controls with the handlers muted, then layers the saved
    ''' per-mode settings over it and enforces the mode rules. A saved A4 layout therefore wins over
    ''' the preset's A4 numbers.
    ''' </summary>
    Private Sub ApplySelectedPreset()
        If comboPreset.SelectedIndex < 0 Then Exit Sub

        Dim preset As LabelPreset = DirectCast(comboPreset.SelectedItem, LabelPreset)

        isLoading = True
        numPaperWidth.Value = preset.PaperWidthMm
        numPaperHeight.Value = preset.PaperHeightMm
        numLabelWidth.Value = preset.LabelWidthMm
        numLabelHeight.Value = preset.LabelHeightMm
        numColumns.Value = preset.Columns
        ' Maximum is raised before StartColumn is set, so the value 1 below always fits.
        numStartColumn.Maximum = Math.Max(1D, numColumns.Value)
        numStartColumn.Value = 1D
        numMarginLeft.Value = preset.MarginLeftMm
        numMarginTop.Value = preset.MarginTopMm
        numGapX.Value = preset.HorizontalGapMm
        numGapY.Value = preset.VerticalGapMm
        ApplySavedSettingsForCurrentMode()
        ApplyPresetRules()
        isLoading = False

        RefreshPreview()
    End Sub

    ''' <summary>
    ''' In label mode, forces a single 50 mm wide column on a page exactly one label tall, with no
    ''' margins or gaps, and leaves only the label height and the X/Y offsets adjustable and
    ''' visible. In A4 mode, it re-enables and shows the grid controls and hides the offsets.
    ''' </summary>
    Private Sub ApplyPresetRules()
        Dim labelMode As Boolean = IsLabelMode()

        If labelMode Then
            ' isLoading is cleared at the end whatever its earlier value was, so a caller that
            ' still needs it True afterward has to set it again.
            isLoading = True
            numLabelWidth.Value = 50D
            numColumns.Value = 1D
            numStartColumn.Value = 1D
            numPaperWidth.Value = 50D
            ' Paper height follows the label height, so changing the label height in label mode
            ' also changes the page size handed to the driver.
            numPaperHeight.Value = numLabelHeight.Value
            numMarginLeft.Value = 0D
            numMarginTop.Value = 0D
            numColumns.Enabled = False
            numStartColumn.Enabled = False
            numPaperWidth.Enabled = False
            numPaperHeight.Enabled = False
            numLabelWidth.Enabled = False
            numLabelHeight.Enabled = True
            numGapX.Enabled = False
            numGapY.Enabled = False
            numGapY.Value = 0D
            numGapX.Value = 0D
            lblPaperWidth.Visible = False
            numPaperWidth.Visible = False
            lblPaperHeight.Visible = False
            numPaperHeight.Visible = False
            lblColumns.Visible = False
            numColumns.Visible = False
            lblStartColumn.Visible = False
            numStartColumn.Visible = False
            lblGapX.Visible = False
            numGapX.Visible = False
            lblGapY.Visible = False
            numGapY.Visible = False
            lblOffsetX.Visible = True
            numOffsetX.Visible = True
            lblOffsetY.Visible = True
            numOffsetY.Visible = True
            isLoading = False
        Else
            numColumns.Enabled = True
            numStartColumn.Enabled = True
            numPaperWidth.Enabled = True
            numPaperHeight.Enabled = True
            numLabelWidth.Enabled = True
            numLabelHeight.Enabled = True
            numGapX.Enabled = True
            numGapY.Enabled = True
            lblPaperWidth.Visible = True
            numPaperWidth.Visible = True
            lblPaperHeight.Visible = True
            numPaperHeight.Visible = True
            lblColumns.Visible = True
            numColumns.Visible = True
            lblStartColumn.Visible = True
            numStartColumn.Visible = True
            lblGapX.Visible = True
            numGapX.Visible = True
            lblGapY.Visible = True
            numGapY.Visible = True
            lblOffsetX.Visible = False
            numOffsetX.Visible = False
            lblOffsetY.Visible = False
            numOffsetY.Visible = False
        End If
    End Sub

    Private Sub btnLoad_Click(sender As Object, e As EventArgs) Handles btnLoad.Click
        ' The typed code replaces currentCode, but sourceType stays whatever LoadProduct or
        ' LoadPackage last set, and defaults to Product.
        currentCode = txtCode.Text.Trim()
        LoadItemData()
    End Sub

    Private Sub btnPreview_Click(sender As Object, e As EventArgs) Handles btnPreview.Click
        RefreshPreview()
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        ' ValidateLayout(True) shows a message box as well as the status text, unlike the silent
        ' check used for previews.
        If Not ValidateLayout(True) Then Exit Sub

        If comboPrinter.SelectedIndex < 0 Then
            XtraMessageBox.Show("กรุณาเลือกเครื่องพิมพ์ก่อน", "พิมพ์บาร์โค้ด", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' The quantity control has zero decimal places, so the count shown here equals the number
        ' of labels printed.
        Dim confirmResult As DialogResult = XtraMessageBox.Show(
            $"ยืนยันการพิมพ์บาร์โค้ดจำนวน {CInt(numQty.Value)} ดวง ใช่หรือไม่",
            "ยืนยันการพิมพ์",
            MessageBoxButtons.YesNo,
            MessageBoxIcon.Question)
        If confirmResult <> DialogResult.Yes Then Exit Sub

        ' PreparePrintDocument runs again so the printer and paper size are current.
        ' currentPrintIndex is reset because the preview may have left it at the quantity.
        PreparePrintDocument()
        SaveCurrentSettings()
        currentPrintIndex = 0
        printDoc.Print()
    End Sub

    Private Sub btnSaveConfig_Click(sender As Object, e As EventArgs) Handles btnSaveConfig.Click
        SaveCurrentSettings()
        XtraMessageBox.Show("บันทึกการตั้งค่าเรียบร้อยแล้ว", "จำการตั้งค่า", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Looks up the current code for the shop shown on the main form. It takes the first matching
    ''' row from the product or package table and writes its id, name and sale price back into the
    ''' fields and text boxes.
    ''' </summary>
    Private Sub LoadItemData()
        If currentCode = String.Empty Then
            UpdateStatus("กรุณาระบุรหัสสินค้า หรือแพ็กเกจ")
            Exit Sub
        End If

        Try
            ' Single quotes are doubled so the values stay inside the N'...' literals of the
            ' concatenated query.
            Dim safeCode As String = currentCode.Replace("'", "''")
            Dim safeShopId As String = Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''")
            Dim sql As String

            If sourceType = BarcodeSourceType.Product Then
                sql = "SELECT TOP 1 Prd_ID, Prd_Name, Prd_Sale FROM tb_Product Where Shop_ID=N'" & safeShopId & "' AND Prd_ID=N'" & safeCode & "'"
            Else
                sql = "SELECT TOP 1 PK_ID, PK_Name, PK_Total_Sale FROM tb_Package Where Shop_ID=N'" & safeShopId & "' AND PK_ID=N'" & safeCode & "'"
            End If

            Dim dt As DataTable = QueryAsDataTable(sql)

            ' When nothing matches, the name and price boxes are cleared but the typed code stays,
            ' so the preview still renders a barcode for it.
            If dt.Rows.Count = 0 Then
                txtName.Text = ""
                txtPrice.Text = ""
                RefreshPreview()
                UpdateStatus("ไม่พบข้อมูลรหัส " & currentCode)
                Exit Sub
            End If

            If sourceType = BarcodeSourceType.Product Then
                currentCode = dt.Rows(0)("Prd_ID").ToString()
                currentName = dt.Rows(0)("Prd_Name").ToString()
                ' A NULL sale price becomes 0, which prints as 0.00.
                currentPrice = Convert.ToDecimal(If(IsDBNull(dt.Rows(0)("Prd_Sale")), 0D, dt.Rows(0)("Prd_Sale")))
            Else
                currentCode = dt.Rows(0)("PK_ID").ToString()
                currentName = dt.Rows(0)("PK_Name").ToString()
                currentPrice = Convert.ToDecimal(If(IsDBNull(dt.Rows(0)("PK_Total_Sale")), 0D, dt.Rows(0)("PK_Total_Sale")))
            End If

            txtCode.Text = currentCode
            txtName.Text = currentName
            txtPrice.Text = currentPrice.ToString("N2")

            RefreshPreview()
        Catch ex As Exception
            ' Failures are reported only in the status label; the fields keep their previous
            ' values.
            UpdateStatus("โหลดข้อมูลไม่สำเร็จ : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Re-renders the preview after a silent layout check. When the check fails, the old preview
    ''' stays and the status shows the reason.
    ''' </summary>
    Private Sub RefreshPreview()
        If Not ValidateLayout(False) Then Exit Sub

        PreparePrintDocument()
        ' Preview generation runs printDoc_PrintPage, so the counter must start at zero; otherwise
        ' the preview would show nothing after a print.
        currentPrintIndex = 0
        ' Reassigning the document and then calling InvalidatePreview makes the preview control
        ' regenerate its pages with the new settings.
        previewControl.Document = Nothing
        previewControl.Document = printDoc
        previewControl.InvalidatePreview()
        UpdateStatus(BuildSummaryTextV2())
    End Sub

    ''' <summary>
    ''' Checks only that a code exists and that the columns fit across the paper width. Height is
    ''' not checked here because the print loop computes how many rows fit.
    ''' </summary>
    Private Function ValidateLayout(showMessage As Boolean) As Boolean
        Dim message As String = Nothing

        If txtCode.Text.Trim() = String.Empty Then
            message = "ยังไม่มีรหัสสำหรับสร้างบาร์โค้ด"
        Else
            ' Example with the A4 preset: 5 + 5×40 + 4×0 = 205 mm, which fits within 210 mm and
            ' passes; six columns need 245 mm and fail. In label mode, 0 + 50 + 0 = 50 mm on 50 mm
            ' paper passes exactly.
            Dim requiredWidth As Decimal = numMarginLeft.Value +
                                           (numColumns.Value * numLabelWidth.Value) +
                                           ((numColumns.Value - 1D) * numGapX.Value)

            If requiredWidth > numPaperWidth.Value Then
                message = "หน้ากระดาษกว้างไม่พอ กรุณาลดคอลัมน์หรือขนาดดวง"
            End If
        End If

        If message IsNot Nothing Then
            UpdateStatus(message)
            If showMessage Then
                XtraMessageBox.Show(message, "ตรวจสอบข้อมูล", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Points the document at the chosen printer and gives it a paper size that matches the layout.
    ''' It prefers a driver-defined paper from FindBestPaperSize and otherwise uses a custom size,
    ''' always with zero margins and portrait orientation.
    ''' </summary>
    Private Sub PreparePrintDocument()
        matchedLabelPaperName = String.Empty

        If comboPrinter.SelectedIndex >= 0 Then
            printDoc.PrinterSettings.PrinterName = comboPrinter.SelectedItem.ToString()
        End If

        ' PaperSize takes hundredths of an inch: 50 × 30 mm becomes 197 × 118, and A4 at 210 × 297
        ' mm becomes 827 × 1169.
        Dim paperWidthHundredths As Integer = MmToHundredths(numPaperWidth.Value)
        Dim paperHeightHundredths As Integer = MmToHundredths(GetEffectivePaperHeightMm())
        Dim paper As PaperSize = FindBestPaperSize(printDoc.PrinterSettings, paperWidthHundredths, paperHeightHundredths)

        If paper IsNot Nothing Then
            printDoc.DefaultPageSettings.PaperSize = paper
            printDoc.PrinterSettings.DefaultPageSettings.PaperSize = paper
            matchedLabelPaperName = paper.PaperName
        Else
            ' This branch is reached only when FindBestPaperSize returns Nothing. In label mode
            ' that happens only if the driver lists no papers at all, since any paper beats the
            ' initial score.
            Dim customPaper As New PaperSize("BarcodeCustom", paperWidthHundredths, paperHeightHundredths)
            printDoc.DefaultPageSettings.PaperSize = customPaper
            printDoc.PrinterSettings.DefaultPageSettings.PaperSize = customPaper
            matchedLabelPaperName = "BarcodeCustom"
        End If

        ' Zero margins with OriginAtMargins False put the graphics origin at the printable area's
        ' corner, so all label coordinates are measured from there.
        printDoc.DefaultPageSettings.Margins = New Margins(0, 0, 0, 0)
        printDoc.DefaultPageSettings.Landscape = False
        printDoc.OriginAtMargins = False
    End Sub

    Private Function BuildSummaryText_Legacy() As String
        Return $"พร้อมพิมพ์ {txtCode.Text.Trim()} | ดวง {numLabelWidth.Value.ToString("0.0")}x{numLabelHeight.Value.ToString("0.0")} mm | {CInt(numColumns.Value)} คอลัมน์ | จำนวน {CInt(numQty.Value)} ดวง"
    End Function

    Private Function BuildSummaryText() As String
        Dim summary As String

        If IsLabelMode() Then
            summary = String.Format("พร้อมพิมพ์ {0} | {1} | ดวง {2}x{3} mm | จำนวน {4} ดวง", txtCode.Text.Trim(), numLabelWidth.Value.ToString("0.0"), numLabelHeight.Value.ToString("0.0"), CInt(numQty.Value))
        Else
            summary = $"พร้อมพิมพ์ {txtCode.Text.Trim()} | ดวง {numLabelWidth.Value.ToString("0.0")}x{numLabelHeight.Value.ToString("0.0")} mm | {CInt(numColumns.Value)} คอลัมน์ | จำนวน {CInt(numQty.Value)} ดวง"
        End If

        If IsLabelMode() AndAlso matchedLabelPaperName <> String.Empty Then
            summary &= " | Stock " & matchedLabelPaperName
        End If

        Return summary
    End Function

    ''' <summary>
    ''' Extra status line for label mode that reports which driver paper was matched, or why none is
    ''' shown.
    ''' </summary>
    Private Function GetDetectedStockText() As String
        If Not IsLabelMode() Then Return String.Empty
        If comboPrinter.SelectedIndex < 0 Then Return "Stock จากเครื่องพิมพ์: ยังไม่ได้เลือกเครื่องพิมพ์"
        If matchedLabelPaperName <> String.Empty Then Return "Stock จากเครื่องพิมพ์: " & matchedLabelPaperName

        Return "Stock จากเครื่องพิมพ์: ยังไม่พบชื่อกระดาษจาก driver"
    End Function

    ''' <summary>
    ''' Status summary used by RefreshPreview; label mode adds a fixed description and the matched
    ''' paper name.
    ''' </summary>
    Private Function BuildSummaryTextV2() As String
        If IsLabelMode() Then
            Dim summary As String = $"พร้อมพิมพ์ {txtCode.Text.Trim()} | Label 50x30 1 หน้า 1 ดวง | ดวง {numLabelWidth.Value.ToString("0.0")}x{numLabelHeight.Value.ToString("0.0")} mm | จำนวน {CInt(numQty.Value)} ดวง"

            If matchedLabelPaperName <> String.Empty Then
                summary &= " | Stock " & matchedLabelPaperName
            End If

            Return summary
        End If

        Return $"พร้อมพิมพ์ {txtCode.Text.Trim()} | ดวง {numLabelWidth.Value.ToString("0.0")}x{numLabelHeight.Value.ToString("0.0")} mm | {CInt(numColumns.Value)} คอลัมน์ | จำนวน {CInt(numQty.Value)} ดวง"
    End Function

    ''' <summary>
    ''' Appends the label-mode stock line under every status message, so the paper match stays
    ''' visible even after errors.
    ''' </summary>
    Private Sub UpdateStatus(message As String)
        Dim stockText As String = GetDetectedStockText()

        If stockText <> String.Empty Then
            lblStatus.Text = message & Environment.NewLine & stockText
        Else
            lblStatus.Text = message
        End If
    End Sub

    ''' <summary>
    ''' Saves on close, subject to the same loading guards as every other save.
    ''' </summary>
    Private Sub frm_PrintBarcode_prd_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        SaveCurrentSettings()
    End Sub

    ''' <summary>
    ''' Lays out A4-mode labels in a grid, filling left to right and then top to bottom. The first
    ''' page starts at the chosen start column and later pages start at the top-left, and the
    ''' handler asks for another page while labels remain.
    ''' </summary>
    Private Sub printDoc_PrintPage(sender As Object, e As PrintPageEventArgs)
        If IsLabelMode() Then
            PrintLabelModePage(e)
            Exit Sub
        End If

        Dim columnCount As Integer = CInt(numColumns.Value)
        Dim labelWidth As Single = MmToGraphics(numLabelWidth.Value)
        ' The row pitch may grow beyond the set label height so that the name, the minimum
        ' barcode, the code and the price always fit; see GetA4RenderLabelHeight.
        Dim labelHeight As Single = GetA4RenderLabelHeight(MmToGraphics(numLabelHeight.Value))
        Dim marginLeft As Single = MmToGraphics(numMarginLeft.Value)
        Dim marginTop As Single = MmToGraphics(numMarginTop.Value)
        Dim gapX As Single = MmToGraphics(numGapX.Value)
        Dim gapY As Single = MmToGraphics(numGapY.Value)
        Dim paperHeight As Single = MmToGraphics(GetEffectivePaperHeightMm())
        ' Example with the A4 preset: paper 1169.3, top margin 31.5, label 118.1 and no gap give
        ' floor(1137.8 / 118.1) = 9 rows, so 45 slots per page with 5 columns. Adding gapY to the
        ' numerator lets the last row fit without a trailing gap, and the Max guards keep at least
        ' one row and prevent division by zero.
        Dim rowCount As Integer = Math.Max(1, CInt(Math.Floor((paperHeight - marginTop + gapY) / Math.Max(1.0F, labelHeight + gapY))))
        ' Only the first page honours the start column, so a partly used sheet can be reused. For
        ' example, start column 3 puts the first label in slot 2, which is row 0, column 2.
        Dim startIndex As Integer = If(currentPrintIndex = 0, CInt(numStartColumn.Value) - 1, 0)
        Dim maxSlots As Integer = Math.Max(1, rowCount * columnCount)
        Dim renderedOnThisPage As Integer = 0

        e.Graphics.Clear(Color.White)
        e.Graphics.TextRenderingHint = Drawing.Text.TextRenderingHint.ClearTypeGridFit
        e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.HighQuality

        ' Stops when all requested labels are drawn or when the page's slots run out;
        ' currentPrintIndex carries over to the next PrintPage call.
        While currentPrintIndex < CInt(numQty.Value) AndAlso (startIndex + renderedOnThisPage) < maxSlots
            Dim overallIndex As Integer = startIndex + renderedOnThisPage
            Dim row As Integer = overallIndex \ columnCount
            Dim column As Integer = overallIndex Mod columnCount
            Dim rect As New RectangleF(
                marginLeft + (column * (labelWidth + gapX)),
                marginTop + (row * (labelHeight + gapY)),
                labelWidth,
                labelHeight)

            DrawSingleLabel(e.Graphics, rect)
            renderedOnThisPage += 1
            currentPrintIndex += 1
        End While

        ' Setting HasMorePages makes the print system call this handler again for the next page,
        ' with the same counter.
        e.HasMorePages = currentPrintIndex < CInt(numQty.Value)
    End Sub

    ''' <summary>
    ''' Label mode prints exactly one label per page, so the quantity equals the page count; a
    ''' quantity of 3 produces three pages.
    ''' </summary>
    Private Sub PrintLabelModePage(e As PrintPageEventArgs)
        Dim labelWidth As Single = MmToGraphics(numLabelWidth.Value)
        Dim labelHeight As Single = MmToGraphics(numLabelHeight.Value)
        Dim offsetX As Single = MmToGraphics(numOffsetX.Value)
        Dim offsetY As Single = MmToGraphics(numOffsetY.Value)
        ' PageBounds covers the whole paper, not just the printable area. The label rectangle is
        ' shifted by the printer-specific left offset plus the user's X/Y nudge.
        Dim pageBounds As RectangleF = e.PageBounds
        Dim pageLeftOffset As Single = MmToGraphics(GetLabelPageLeftOffsetMm())
        e.Graphics.Clear(Color.White)
        e.Graphics.TextRenderingHint = Drawing.Text.TextRenderingHint.ClearTypeGridFit
        e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.HighQuality
        ' The size is clipped to the page, so an oversized label cannot extend past the paper.
        Dim rect As New RectangleF(
            pageBounds.Left + pageLeftOffset + offsetX,
            pageBounds.Top + offsetY,
            Math.Min(labelWidth, pageBounds.Width),
            Math.Min(labelHeight, pageBounds.Height))

        DrawSingleLabel(e.Graphics, rect)
        currentPrintIndex += 1
        e.HasMorePages = currentPrintIndex < CInt(numQty.Value)
    End Sub

    ''' <summary>
    ''' Draws one label into rect, stacking from the top: name lines, barcode, code text, then
    ''' price. The barcode takes whatever height the other parts leave, with a floor of 16 units. In
    ''' label mode the content is pinned to a left anchor and kept at most 40 mm wide; A4 mode
    ''' centres it.
    ''' </summary>
    Private Sub DrawSingleLabel(graphics As Graphics, rect As RectangleF)
        If chkBorder.Checked Then
            ' The border is pulled 0.4 mm inward on label stock and one unit inward on sheets, so
            ' it stays inside the label edge.
            Dim borderInset As Single = If(IsLabelMode(),
                                           MmToGraphics(0.4D),
                                           1.0F)
            Dim borderRect As RectangleF = RectangleF.Inflate(rect, -borderInset, -borderInset)
            graphics.DrawRectangle(Pens.LightGray, borderRect.X, borderRect.Y, borderRect.Width - 1.0F, borderRect.Height - 1.0F)
        End If

        ' Units here are hundredths of an inch, so label mode insets by 2 mm (about 7.9 units) and
        ' A4 mode by 5 units (about 1.3 mm).
        Dim contentInset As Single = If(IsLabelMode(), MmToGraphics(2D), 5.0F)
        Dim contentRect As RectangleF = RectangleF.Inflate(rect, -contentInset, -contentInset)

        If IsLabelMode() Then
            Dim anchoredLeft As Single = rect.Left + MmToGraphics(GetLabelLeftAnchorMm())
            ' Example on a 50 mm label with anchor 0: min(157.5, 196.9 − 0 − 3.9) = 157.5, which
            ' is 40 mm of content width.
            Dim anchoredWidth As Single = Math.Min(MmToGraphics(40D), rect.Width - MmToGraphics(GetLabelLeftAnchorMm()) - MmToGraphics(1D))
            contentRect = New RectangleF(anchoredLeft, contentRect.Top, anchoredWidth, contentRect.Height)
        End If
        Dim nameHeight As Single = 0F

        Dim nameLines As New List(Of String)()
        If chkShowName.Checked Then
            nameLines = GetDisplayNameLinesForPrint(txtName.Text.Trim(), chkTrimText.Checked)
            Dim lineCount As Integer = Math.Max(1, nameLines.Count)
            ' Line height is the font size value plus 3, never under 11. A font value of 9 gives
            ' 12, so two lines measure 26.
            Dim nameLineHeight As Single = Math.Max(11.0F, CSng(numNameFont.Value) + 3.0F)
            Dim measuredTextHeight As Single = (lineCount * nameLineHeight) + 2.0F

            If IsLabelMode() Then
                ' In label mode, the name may take at most 55% of the content height. With a 30 mm
                ' label the content is 102.4 units and the cap is 56.3, so two 12-unit lines keep
                ' their measured 26.
                Dim preferredQuarterHeight As Single = contentRect.Height * 0.55F
                nameHeight = Math.Min(preferredQuarterHeight, measuredTextHeight)
            Else
                nameHeight = measuredTextHeight
            End If

            nameHeight = Math.Max(nameHeight, nameLineHeight + 2.0F)
        End If
        Dim showPriceHeight As Single = If(chkShowPrice.Checked, Math.Min(15.0F, contentRect.Height * 0.18F), 0F)
        Dim showCodeHeight As Single = If(chkShowCode.Checked, Math.Min(12.0F, contentRect.Height * 0.14F), 0F)
        Dim nameGap As Single = If(chkShowName.Checked, 3.0F, 0F)
        Dim codeGap As Single = If(chkShowCode.Checked, 2.0F, 0F)
        Dim priceGap As Single = If(chkShowPrice.Checked, 3.0F, 0F)
        ' Continuing the 30 mm label with name, code and price shown: 102.4 − 26 − 15 − 12 − 3 − 2
        ' − 3 ≈ 41.4 units for the bars. If the other parts overflow, the 16-unit floor lets the
        ' stack run past the content box.
        Dim barcodeHeight As Single = Math.Max(16.0F, contentRect.Height - nameHeight - showPriceHeight - showCodeHeight - nameGap - codeGap - priceGap)
        Dim currentY As Single = contentRect.Top
        If chkShowName.Checked Then
            Using nameFont As New Font("Tahoma", CSng(numNameFont.Value), FontStyle.Bold)
                ' Each name line gets an equal share of nameHeight, so a capped height squeezes
                ' all lines evenly rather than dropping one.
                Dim singleLineHeight As Single = If(nameLines.Count > 0, nameHeight / nameLines.Count, nameHeight)
                For lineIndex As Integer = 0 To nameLines.Count - 1
                    Dim lineRect As New RectangleF(contentRect.Left, currentY + (lineIndex * singleLineHeight), contentRect.Width, singleLineHeight)
                    If IsLabelMode() Then
                        DrawLeftText(graphics, nameLines(lineIndex), nameFont, Brushes.Black, lineRect)
                    Else
                        DrawCenteredText(graphics, nameLines(lineIndex), nameFont, Brushes.Black, lineRect)
                    End If
                Next
            End Using
            currentY += nameHeight
            currentY += nameGap
        End If
        Dim barcodeWidth As Single = contentRect.Width
        If IsLabelMode() Then
            ' Label-mode bars are 34 mm wide unless the content is narrower, and never below 30
            ' mm: with 40 mm of content, min(38, 34) = 34 mm.
            barcodeWidth = Math.Min(contentRect.Width - MmToGraphics(2D), MmToGraphics(34D))
            barcodeWidth = Math.Max(barcodeWidth, MmToGraphics(30D))
        End If
        Dim barcodeX As Single
        If IsLabelMode() Then
            ' Label-mode bars start at the anchor rather than being centred, which lines them up
            ' with the left-aligned name.
            barcodeX = rect.Left + MmToGraphics(GetLabelLeftAnchorMm())
        Else
            barcodeX = contentRect.Left + (contentRect.Width - barcodeWidth) / 2.0F
        End If
        ' The rectangle is rounded to whole units and kept to at least 10 × 16, so
        ' CreateBarcodeImage never receives an empty size.
        Dim barcodeRect As New Rectangle(CInt(barcodeX), CInt(currentY), Math.Max(10, CInt(barcodeWidth)), Math.Max(16, CInt(barcodeHeight)))

        Using barcodeImage As Image = CreateBarcodeImage(barcodeRect.Size)
            Dim oldInterpolationMode = graphics.InterpolationMode
            Dim oldPixelOffsetMode = graphics.PixelOffsetMode
            ' NearestNeighbor keeps bar edges hard when the large bitmap is scaled down. The
            ' previous modes are restored afterward so later text drawing is unaffected.
            graphics.InterpolationMode = Drawing2D.InterpolationMode.NearestNeighbor
            graphics.PixelOffsetMode = Drawing2D.PixelOffsetMode.HighQuality
            graphics.DrawImage(barcodeImage, barcodeRect)
            graphics.InterpolationMode = oldInterpolationMode
            graphics.PixelOffsetMode = oldPixelOffsetMode
        End Using

        ' Text below the bars starts from the rounded barcode bottom rather than from
        ' barcodeHeight, so the 16-unit minimum size is respected.
        currentY = barcodeRect.Bottom

        If chkShowCode.Checked Then
            currentY += codeGap
            ' Code text uses one point less than the price font, but never less than 7.
            Using codeFont As New Font("Tahoma", Math.Max(7.0F, CSng(numPriceFont.Value - 1D)), FontStyle.Regular)
                DrawCenteredText(graphics, txtCode.Text.Trim(), codeFont, Brushes.Black, New RectangleF(contentRect.Left, currentY, contentRect.Width, showCodeHeight))
            End Using
            currentY += showCodeHeight
        End If

        If chkShowPrice.Checked Then
            currentY += priceGap
            Using priceFont As New Font("Tahoma", CSng(numPriceFont.Value), FontStyle.Bold)
                ' The price comes from re-parsing the price box, so an edited box prints as typed
                ' and an empty one prints as 0.00.
                Dim priceText As String = "ราคา " & GetDisplayPrice().ToString("N2")
                DrawCenteredText(graphics, priceText, priceFont, Brushes.Black, New RectangleF(contentRect.Left, currentY, contentRect.Width, showPriceHeight))
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Renders the current code as Code 128 at several times the target size and stamps the bitmap
    ''' at 600 DPI. The caller owns and disposes the returned image.
    ''' </summary>
    Private Function CreateBarcodeImage(targetSize As Size) As Image
        Dim code As String = txtCode.Text.Trim()
        ' Scale is 6 on label stock, 5 for codes of 12 or more characters, and 4 otherwise; a 134
        ' × 41 label-mode target renders at 804 × 246 pixels.
        Dim scale As Integer = If(IsLabelMode(), 6, If(code.Length >= 12, 5, 4))
        Dim renderSize As New Size(Math.Max(30, targetSize.Width * scale), Math.Max(24, targetSize.Height * scale))

        barcodeTemplate.Symbology = New Code128Generator()
        barcodeTemplate.Text = code
        barcodeTemplate.ShowText = False
        barcodeTemplate.Size = renderSize

        Using originalImage As Image = barcodeTemplate.ExportToImage(ImageFormat.Png)
            ' The bitmap is copied from the exported image before the Using block disposes that
            ' image, so the returned copy stays usable.
            Dim highDpiBitmap As New Bitmap(originalImage)
            highDpiBitmap.SetResolution(600.0F, 600.0F)
            Return highDpiBitmap
        End Using
    End Function

    ''' <summary>
    ''' In A4 mode with names shown, returns the height needed to fit all parts at fixed sizes when
    ''' that exceeds the set height. Example with one name line at font 9 and code and price shown:
    ''' 10+14+3+16+12+2+15+3+10 = 85 units, which is below a 30 mm label's 118.1, so the set height
    ''' stands.
    ''' </summary>
    Private Function GetA4RenderLabelHeight(baseLabelHeight As Single) As Single
        If IsLabelMode() Then Return baseLabelHeight

        If Not chkShowName.Checked Then Return baseLabelHeight

        Dim lines As List(Of String) = GetDisplayNameLinesForPrint(txtName.Text.Trim(), chkTrimText.Checked)
        Dim lineCount As Integer = Math.Max(1, lines.Count)
        Dim nameLineHeight As Single = Math.Max(11.0F, CSng(numNameFont.Value) + 3.0F)
        Dim nameHeight As Single = (lineCount * nameLineHeight) + 2.0F

        Dim topInset As Single = 10.0F
        Dim nameGap As Single = 3.0F
        Dim codeGap As Single = If(chkShowCode.Checked, 2.0F, 0F)
        Dim priceGap As Single = If(chkShowPrice.Checked, 3.0F, 0F)
        Dim codeHeight As Single = If(chkShowCode.Checked, 12.0F, 0F)
        Dim priceHeight As Single = If(chkShowPrice.Checked, 15.0F, 0F)
        Dim minimumBarcodeHeight As Single = 16.0F
        Dim bottomInset As Single = 10.0F

        Dim requiredHeight As Single = topInset + nameHeight + nameGap + minimumBarcodeHeight + codeHeight + codeGap + priceHeight + priceGap + bottomInset
        Return Math.Max(baseLabelHeight, requiredHeight)
    End Function

    Private Function IsAllDigits(textValue As String) As Boolean
        If String.IsNullOrWhiteSpace(textValue) Then Return False

        For Each ch As Char In textValue
            If Not Char.IsDigit(ch) Then Return False
        Next

        Return True
    End Function

    ''' <summary>
    ''' Centres text both ways and ends overlong text with an ellipsis.
    ''' </summary>
    Private Sub DrawCenteredText(graphics As Graphics, textValue As String, font As Font, brush As Brush, rect As RectangleF)
        Using sf As New StringFormat()
            sf.Alignment = StringAlignment.Center
            sf.LineAlignment = StringAlignment.Center
            sf.Trimming = StringTrimming.EllipsisCharacter
            graphics.DrawString(textValue, font, brush, rect, sf)
        End Using
    End Sub

    ''' <summary>
    ''' Left-aligns text without trimming, so a line wider than rect is clipped rather than
    ''' shortened.
    ''' </summary>
    Private Sub DrawLeftText(graphics As Graphics, textValue As String, font As Font, brush As Brush, rect As RectangleF)
        Using sf As New StringFormat()
            sf.Alignment = StringAlignment.Near
            sf.LineAlignment = StringAlignment.Center
            sf.Trimming = StringTrimming.None
            graphics.DrawString(textValue, font, brush, rect, sf)
        End Using
    End Sub

    ''' <summary>
    ''' Wraps text into lines of at most maxCharsPerLine, breaking after the last space, slash,
    ''' hyphen or opening parenthesis within reach and cutting hard when there is none. Text beyond
    ''' maxLines is dropped. Empty input yields one empty line, so callers always count at least one
    ''' line.
    ''' </summary>
    Private Function GetDisplayNameLines(sourceText As String, maxCharsPerLine As Integer, maxLines As Integer) As List(Of String)
        If String.IsNullOrWhiteSpace(sourceText) Then
            Return New List(Of String) From {String.Empty}
        End If

        Dim normalized As String = sourceText.Trim()
        If normalized.Length <= maxCharsPerLine Then
            Return New List(Of String) From {normalized}
        End If

        Dim lines As New List(Of String)()
        Dim remaining As String = normalized

        While remaining.Length > 0 AndAlso lines.Count < maxLines
            If remaining.Length <= maxCharsPerLine Then
                lines.Add(remaining)
                Exit While
            End If

            ' Example with 22 characters: in "Green tea 500ml bottle pack of 12", the last break
            ' within the first 22 characters is the space after "500ml". That gives "Green tea
            ' 500ml" and then "bottle pack of 12".
            Dim splitIndex As Integer = FindSplitIndex(remaining, maxCharsPerLine)
            If splitIndex <= 0 Then
                splitIndex = maxCharsPerLine
            End If

            Dim currentLine As String = remaining.Substring(0, splitIndex).Trim()
            ' Guard for a chunk that trims to nothing; the hard cut then takes up to
            ' maxCharsPerLine characters instead.
            If currentLine = String.Empty Then
                currentLine = remaining.Substring(0, Math.Min(maxCharsPerLine, remaining.Length)).Trim()
                splitIndex = currentLine.Length
            End If

            lines.Add(currentLine)
            remaining = remaining.Substring(Math.Min(splitIndex, remaining.Length)).Trim()
        End While

        Return lines
    End Function

    ''' <summary>
    ''' Trimming caps the name at 35 characters before wrapping. Label mode allows two 22-character
    ''' lines, A4 mode allows as many as needed, and the A4 row height grows to match through
    ''' GetA4RenderLabelHeight.
    ''' </summary>
    Private Function GetDisplayNameLinesForPrint(sourceText As String, trimText As Boolean) As List(Of String)
        If trimText Then
            Dim trimmedText As String = sourceText.Trim()
            If trimmedText.Length > 35 Then
                trimmedText = trimmedText.Substring(0, 35).Trim()
            End If

            If IsLabelMode() Then
                Return GetDisplayNameLines(trimmedText, 22, 2)
            End If

            Return GetDisplayNameLinesNoLimit(trimmedText, 22)
        End If

        If IsLabelMode() Then
            Return GetDisplayNameLines(sourceText.Trim(), 22, 2)
        End If

        Return GetDisplayNameLinesNoLimit(sourceText.Trim(), 22)
    End Function

    ''' <summary>
    ''' Same wrapping as GetDisplayNameLines but without a line limit, so every character of the
    ''' name is kept.
    ''' </summary>
    Private Function GetDisplayNameLinesNoLimit(sourceText As String, maxCharsPerLine As Integer) As List(Of String)
        If String.IsNullOrWhiteSpace(sourceText) Then
            Return New List(Of String) From {String.Empty}
        End If

        Dim lines As New List(Of String)()
        Dim remaining As String = sourceText.Trim()

        While remaining.Length > 0
            If remaining.Length <= maxCharsPerLine Then
                lines.Add(remaining)
                Exit While
            End If

            Dim splitIndex As Integer = FindSplitIndex(remaining, maxCharsPerLine)
            If splitIndex <= 0 Then
                splitIndex = maxCharsPerLine
            End If

            Dim currentLine As String = remaining.Substring(0, splitIndex).Trim()
            If currentLine = String.Empty Then
                currentLine = remaining.Substring(0, Math.Min(maxCharsPerLine, remaining.Length)).Trim()
                splitIndex = currentLine.Length
            End If

            lines.Add(currentLine)
            remaining = remaining.Substring(Math.Min(splitIndex, remaining.Length)).Trim()
        End While

        Return lines
    End Function

    ''' <summary>
    ''' Returns the position just after the last break character within the first maxCharsPerLine
    ''' characters, so the break character stays on the current line; returns -1 when there is none.
    ''' </summary>
    Private Function FindSplitIndex(textValue As String, maxCharsPerLine As Integer) As Integer
        Dim bestIndex As Integer = -1
        Dim searchLength As Integer = Math.Min(maxCharsPerLine, textValue.Length)

        For i As Integer = 0 To searchLength - 1
            Dim currentChar As Char = textValue(i)
            If Char.IsWhiteSpace(currentChar) OrElse currentChar = "/"c OrElse currentChar = "-"c OrElse currentChar = "("c Then
                bestIndex = i + 1
            End If
        Next

        Return bestIndex
    End Function

    ''' <summary>
    ''' Converts millimetres to hundredths of an inch, rounded for PaperSize: 50 mm becomes 196.85,
    ''' which rounds to 197.
    ''' </summary>
    Private Function MmToHundredths(mmValue As Decimal) As Integer
        Return CInt(Math.Round((mmValue / 25.4D) * 100D))
    End Function

    ''' <summary>
    ''' Same conversion without rounding, for drawing. The print Graphics measures in hundredths of
    ''' an inch by default, so 2 mm is about 7.87 units.
    ''' </summary>
    Private Function MmToGraphics(mmValue As Decimal) As Single
        Return CSng((mmValue / 25.4D) * 100D)
    End Function

    ''' <summary>
    ''' Mode is derived from the selected preset's name rather than stored. With no selection,
    ''' including before the combo exists, it reports A4 mode.
    ''' </summary>
    Private Function IsLabelMode() As Boolean
        If comboPreset Is Nothing OrElse comboPreset.SelectedItem Is Nothing Then Return False

        Dim preset As LabelPreset = DirectCast(comboPreset.SelectedItem, LabelPreset)
        Return preset.Name.IndexOf("Label", StringComparison.OrdinalIgnoreCase) >= 0
    End Function

    Private Function GetEffectivePaperHeightMm() As Decimal
        If Not IsLabelMode() Then Return numPaperHeight.Value

        Return numPaperHeight.Value
    End Function

    ''' <summary>
    ''' Parses with the current culture, so the N2 text written by LoadItemData, thousands
    ''' separators included, reads back correctly; unparsable text gives 0.
    ''' </summary>
    Private Function GetDisplayPrice() As Decimal
        Dim priceValue As Decimal
        If Decimal.TryParse(txtPrice.Text.Trim(), priceValue) Then
            Return priceValue
        End If

        Return 0D
    End Function

    ''' <summary>
    ''' Left shift in millimetres for label content: 4.2 mm when the printer name or matched paper
    ''' name contains one of the listed substrings, and 0 otherwise. A4 mode always gets 0.
    ''' </summary>
    Private Function GetLabelLeftAnchorMm() As Decimal
        If Not IsLabelMode() Then Return 0D

        Dim printerValue As String = String.Empty
        If comboPrinter.SelectedIndex >= 0 AndAlso comboPrinter.SelectedItem IsNot Nothing Then
            printerValue = comboPrinter.SelectedItem.ToString().ToLowerInvariant()
        End If
        Dim paperNameLower As String = matchedLabelPaperName.ToLowerInvariant()
        If printerValue.Contains("xp-420b") OrElse printerValue.Contains("xprinter") OrElse paperNameLower.Contains("5x3") Then
            Return 4.2D
        End If

        Return 0D
    End Function

    ''' <summary>
    ''' Page-level left shift used by PrintLabelModePage: 1.0 mm for the same printer or paper
    ''' matches, 0.5 mm otherwise.
    ''' </summary>
    Private Function GetLabelPageLeftOffsetMm() As Decimal
        If Not IsLabelMode() Then Return 0.5D

        Dim printerValue As String = String.Empty
        If comboPrinter.SelectedIndex >= 0 AndAlso comboPrinter.SelectedItem IsNot Nothing Then
            printerValue = comboPrinter.SelectedItem.ToString().ToLowerInvariant()
        End If
        Dim paperNameLower As String = matchedLabelPaperName.ToLowerInvariant()
        If printerValue.Contains("xp-420b") OrElse printerValue.Contains("xprinter") OrElse paperNameLower.Contains("5x3") Then
            Return 1.0D
        End If

        Return 0.5D
    End Function

    ''' <summary>
    ''' Picks a driver paper size in priority order. In label mode it first returns any paper whose
    ''' name mentions a 50 × 30 size; in either mode it returns the first paper within 2 hundredths
    ''' of the target in either orientation. Failing both, label mode takes the highest-scoring
    ''' paper by name hints and exact side matches, with ties keeping the earlier one, while A4 mode
    ''' returns Nothing.
    ''' </summary>
    Private Function FindBestPaperSize(settings As PrinterSettings, width As Integer, height As Integer) As PaperSize
        Dim bestPaper As PaperSize = Nothing
        Dim bestScore As Integer = Integer.MinValue

        For Each ps As PaperSize In settings.PaperSizes
            ' Example: a driver paper of 197 × 118 matches a 50 × 30 mm target exactly, and 118 ×
            ' 197 matches as landscape.
            Dim exactPortrait As Boolean = Math.Abs(ps.Width - width) <= 2 AndAlso Math.Abs(ps.Height - height) <= 2
            Dim exactLandscape As Boolean = Math.Abs(ps.Width - height) <= 2 AndAlso Math.Abs(ps.Height - width) <= 2
            Dim paperNameLower As String = ps.PaperName.ToLowerInvariant()

            If IsLabelMode() AndAlso (paperNameLower.Contains("5x3") OrElse paperNameLower.Contains("50x30") OrElse paperNameLower.Contains("50 x 30")) Then
                Return ps
            End If

            If exactPortrait OrElse exactLandscape Then
                Return ps
            End If

            If IsLabelMode() Then
                ' Example: a paper named "50.0 x 30.0 mm" scores 10 plus 6, which is 16, before
                ' side matches, and beats a paper named only "40x30", which scores 2.
                Dim labelScore As Integer = 0
                If paperNameLower.Contains("5x3") Then labelScore += 12
                If paperNameLower.Contains("50x30") OrElse paperNameLower.Contains("50 x 30") Then labelScore += 12
                If paperNameLower.Contains("50.0") AndAlso paperNameLower.Contains("30.0") Then labelScore += 10
                If paperNameLower.Contains("50") AndAlso paperNameLower.Contains("30") Then labelScore += 6
                If paperNameLower.Contains("4x3") Then labelScore += 2
                If paperNameLower.Contains("40x30") OrElse paperNameLower.Contains("40 x 30") Then labelScore += 2
                If ps.Width = width OrElse ps.Height = width Then labelScore += 3
                If ps.Height = height OrElse ps.Width = height Then labelScore += 3
                If labelScore > bestScore Then
                    bestScore = labelScore
                    bestPaper = ps
                End If
            End If
        Next

        Return bestPaper
    End Function

    ''' <summary>
    ''' Restores the last preset by name, then that mode's settings and printer. The quantity is
    ''' always reset to 1 on opening, even though it is saved.
    ''' </summary>
    Private Sub LoadSavedSettings()
        Dim presetName As String = GetSetting(Application.ProductName, AppSection, "PresetName", "")
        If presetName <> "" Then
            For i As Integer = 0 To comboPreset.Items.Count - 1
                Dim item As LabelPreset = DirectCast(comboPreset.Items(i), LabelPreset)
                If item.Name = presetName Then
                    ' When the saved preset differs from the current one, this fires
                    ' comboPreset_SelectedIndexChanged, which reapplies the preset and its mode
                    ' settings because isLoading is already False by now.
                    comboPreset.SelectedIndex = i
                    Exit For
                End If
            Next
        End If

        If comboPreset.SelectedIndex < 0 AndAlso comboPreset.Items.Count > 0 Then
            comboPreset.SelectedIndex = 0
        End If

        ' Applied again explicitly because the combo event fires only when the index actually
        ' changes.
        ApplySavedSettingsForCurrentMode()

        ' The printer is read from the current mode's section, so A4 and label printing can
        ' remember different printers.
        Dim printerName As String = GetSetting(Application.ProductName, GetModeKey(), "PrinterName", "")
        If printerName <> "" Then
            comboPrinter.SelectedItem = printerName
        End If

        numQty.Value = 1D
    End Sub

    ''' <summary>
    ''' Reads the per-mode section. Label mode restores only the label height, fonts and offsets and
    ''' forces a single column with no gaps; A4 mode restores the whole grid and zeroes the offsets.
    ''' Check boxes keep their current state when no value is saved.
    ''' </summary>
    Private Sub ApplySavedSettingsForCurrentMode()
        Dim sectionName As String = GetModeKey()

        ApplySettingToNumeric(numNameFont, sectionName, "NameFont")
        ApplySettingToNumeric(numPriceFont, sectionName, "PriceFont")

        If IsLabelMode() Then
            ApplySettingToNumeric(numLabelHeight, sectionName, "LabelHeight")
            ApplySettingToNumeric(numOffsetX, sectionName, "OffsetX")
            ApplySettingToNumeric(numOffsetY, sectionName, "OffsetY")

            numColumns.Value = 1D
            numStartColumn.Value = 1D
            numGapX.Value = 0D
            numGapY.Value = 0D
        Else
            ApplySettingToNumeric(numPaperWidth, sectionName, "PaperWidth")
            ApplySettingToNumeric(numPaperHeight, sectionName, "PaperHeight")
            ApplySettingToNumeric(numLabelWidth, sectionName, "LabelWidth")
            ApplySettingToNumeric(numLabelHeight, sectionName, "LabelHeight")
            ApplySettingToNumeric(numColumns, sectionName, "Columns")
            ApplySettingToNumeric(numStartColumn, sectionName, "StartColumn")
            ApplySettingToNumeric(numMarginLeft, sectionName, "MarginLeft")
            ApplySettingToNumeric(numMarginTop, sectionName, "MarginTop")
            ApplySettingToNumeric(numGapX, sectionName, "GapX")
            ApplySettingToNumeric(numGapY, sectionName, "GapY")
            numOffsetX.Value = 0D
            numOffsetY.Value = 0D
        End If

        ' Values are stored as Boolean.ToString text, so only the exact "True" string checks the
        ' box.
        chkShowName.Checked = GetSetting(Application.ProductName, sectionName, "ShowName", chkShowName.Checked.ToString()) = Boolean.TrueString
        chkShowPrice.Checked = GetSetting(Application.ProductName, sectionName, "ShowPrice", chkShowPrice.Checked.ToString()) = Boolean.TrueString
        chkShowCode.Checked = GetSetting(Application.ProductName, sectionName, "ShowCode", chkShowCode.Checked.ToString()) = Boolean.TrueString
        chkBorder.Checked = GetSetting(Application.ProductName, sectionName, "ShowBorder", chkBorder.Checked.ToString()) = Boolean.TrueString
        chkTrimText.Checked = GetSetting(Application.ProductName, sectionName, "TrimText", chkTrimText.Checked.ToString()) = Boolean.TrueString
    End Sub

    ''' <summary>
    ''' Writes nothing while loading or restoring, so only user changes, printing, the save button
    ''' and closing persist values. The preset name goes to the shared section and everything else
    ''' to the current mode's section.
    ''' </summary>
    Private Sub SaveCurrentSettings()
        If isLoading OrElse isRestoringSettings OrElse comboPreset Is Nothing OrElse comboPreset.SelectedIndex < 0 Then Exit Sub

        Dim preset As LabelPreset = DirectCast(comboPreset.SelectedItem, LabelPreset)
        Dim sectionName As String = GetModeKey()

        SaveSetting(Application.ProductName, AppSection, "PresetName", preset.Name)
        SaveSetting(Application.ProductName, sectionName, "Qty", numQty.Value.ToString())
        SaveSetting(Application.ProductName, sectionName, "PaperWidth", numPaperWidth.Value.ToString())
        SaveSetting(Application.ProductName, sectionName, "PaperHeight", numPaperHeight.Value.ToString())
        SaveSetting(Application.ProductName, sectionName, "LabelWidth", numLabelWidth.Value.ToString())
        SaveSetting(Application.ProductName, sectionName, "LabelHeight", numLabelHeight.Value.ToString())
        SaveSetting(Application.ProductName, sectionName, "MarginLeft", numMarginLeft.Value.ToString())
        SaveSetting(Application.ProductName, sectionName, "MarginTop", numMarginTop.Value.ToString())
        SaveSetting(Application.ProductName, sectionName, "NameFont", numNameFont.Value.ToString())
        SaveSetting(Application.ProductName, sectionName, "PriceFont", numPriceFont.Value.ToString())
        SaveSetting(Application.ProductName, sectionName, "OffsetX", numOffsetX.Value.ToString())
        SaveSetting(Application.ProductName, sectionName, "OffsetY", numOffsetY.Value.ToString())

        ' Columns, start column and gaps are forced in label mode, so saving them there would only
        ' record the forced values.
        If Not IsLabelMode() Then
            SaveSetting(Application.ProductName, sectionName, "Columns", numColumns.Value.ToString())
            SaveSetting(Application.ProductName, sectionName, "StartColumn", numStartColumn.Value.ToString())
            SaveSetting(Application.ProductName, sectionName, "GapX", numGapX.Value.ToString())
            SaveSetting(Application.ProductName, sectionName, "GapY", numGapY.Value.ToString())
        End If

        SaveSetting(Application.ProductName, sectionName, "ShowName", chkShowName.Checked.ToString())
        SaveSetting(Application.ProductName, sectionName, "ShowPrice", chkShowPrice.Checked.ToString())
        SaveSetting(Application.ProductName, sectionName, "ShowCode", chkShowCode.Checked.ToString())
        SaveSetting(Application.ProductName, sectionName, "ShowBorder", chkBorder.Checked.ToString())
        SaveSetting(Application.ProductName, sectionName, "TrimText", chkTrimText.Checked.ToString())

        If comboPrinter.SelectedIndex >= 0 Then
            SaveSetting(Application.ProductName, sectionName, "PrinterName", comboPrinter.SelectedItem.ToString())
        End If
    End Sub

    ''' <summary>
    ''' Section names that keep the A4 and label layouts apart in the settings store.
    ''' </summary>
    Private Function GetModeKey() As String
        Return If(IsLabelMode(), "frm_PrintBarcode_prd_Label", "frm_PrintBarcode_prd_A4")
    End Function

    ''' <summary>
    ''' Missing or unparsable values leave the control unchanged. Parsed values are clamped so an
    ''' out-of-range entry cannot throw on assignment; a saved label width of 600 becomes 200.
    ''' </summary>
    Private Sub ApplySettingToNumeric(control As NumericUpDown, sectionName As String, keyName As String)
        Dim rawValue As String = GetSetting(Application.ProductName, sectionName, keyName, "")
        Dim numericValue As Decimal

        If rawValue <> "" AndAlso Decimal.TryParse(rawValue, numericValue) Then
            If numericValue < control.Minimum Then numericValue = control.Minimum
            If numericValue > control.Maximum Then numericValue = control.Maximum
            control.Value = numericValue
        End If
    End Sub

    ''' <summary>
    ''' Fills the preset list used at startup. Selecting index 0 here does not trigger
    ''' ApplySelectedPreset, because isLoading is already True during Load.
    ''' </summary>
    Private Sub LoadPresetItemsV2()
        comboPreset.Items.Clear()
        comboPreset.Items.Add(New LabelPreset("A4 หลายดวงต่อหน้า", 210D, 297D, 40D, 30D, 5, 5D, 8D, 0D, 0D))
        comboPreset.Items.Add(New LabelPreset("Label 50x30 1 หน้า 1 ดวง", 50D, 30D, 50D, 30D, 1, 0D, 0D, 0D, 0D))

        If comboPreset.Items.Count > 0 Then
            comboPreset.SelectedIndex = 0
        End If
    End Sub
End Class
