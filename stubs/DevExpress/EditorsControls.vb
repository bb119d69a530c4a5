' Stand-in for DevExpress WinForms (XtraEditors forms, labels, buttons and containers), built on plain WinForms.
Imports System.Drawing.Imaging
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors

    Public Enum LineLocation
        [Default] = 0
        Top = 1
        Center = 2
        Bottom = 3
    End Enum

    Public Enum ImageAlignToText
        None = 0
        LeftCenter = 2
        RightCenter = 5
    End Enum

    Public Enum ImageLocation
        [Default] = 0
        MiddleLeft = 4
        MiddleRight = 6
    End Enum

    ''' <summary>The icon of a form: setting Icon sets the form's Icon.</summary>
    Public Class FormIconOptions
        Private ReadOnly _form As Form
        Private _icon As Icon
        ''' <summary>
        ''' Image is only stored in this stub and never reaches the form, which takes its icon from
        ''' Icon alone; in DevExpress an Image set in IconOptions is shown as the form's icon.
        ''' </summary>
        Public Property Image As Image
        Friend Sub New(form As Form)
            _form = form
        End Sub
        Public Property Icon As Icon
            Get
                Return _icon
            End Get
            Set(value As Icon)
                _icon = value
                If value IsNot Nothing Then _form.Icon = value
            End Set
        End Property
    End Class

    ''' <summary>A form (plain WinForms Form).</summary>
    Public Class XtraForm
        Inherits Form
        Public ReadOnly Property IconOptions As FormIconOptions
        Public ReadOnly Property Appearance As AppearanceObject
        Public Sub New()
            IconOptions = New FormIconOptions(Me)
            Appearance = New AppearanceObject(Me)
        End Sub

        ' Mono raises Activated for an MDI child before its Load; WinForms raises it after Load.
        Private _loaded, _activatedEarly As Boolean
        Protected Overrides Sub OnActivated(e As EventArgs)
            If Not _loaded Then
                _activatedEarly = True
                Return
            End If
            MyBase.OnActivated(e)
        End Sub
        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            _loaded = True
            If _activatedEarly Then MyBase.OnActivated(e)
        End Sub
    End Class

    ''' <summary>Message boxes: a real modal WinForms MessageBox; returns what the user pressed.</summary>
    Public NotInheritable Class XtraMessageBox
        Private Sub New()
        End Sub
        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
            ' This stub shows the system MessageBox, unlike DevExpress, which shows its own
            ' skinned message form; the caller still gets back the DialogResult of the button
            ' pressed.
            Return MessageBox.Show(text, caption, buttons, icon)
        End Function
    End Class

    ''' <summary>A label; it sizes itself to its text, and can draw a line (LineVisible).</summary>
    Public Class LabelControl
        Inherits Label
        Private _lineVisible As Boolean
        Private _lineLocation As LineLocation
        Private _toolTip As String = ""
        Public ReadOnly Property Appearance As AppearanceObject
        Public ReadOnly Property ImageOptions As New ImageOptions
        ''' <summary>
        ''' ImageAlignToText is stored but never read in this stub, and the image is always placed
        ''' at MiddleLeft when ImageOptions changes; in DevExpress this setting places the image
        ''' relative to the text.
        ''' </summary>
        Public Property ImageAlignToText As ImageAlignToText

        Public Sub New()
            Appearance = New AppearanceObject(Me)
            AutoSize = True
            TextAlign = ContentAlignment.TopLeft
            AddHandler Appearance.Changed, Sub()
                                               Select Case Appearance.TextOptions.HAlignment
                                                   Case HorzAlignment.Center : TextAlign = ContentAlignment.MiddleCenter
                                                   Case HorzAlignment.Far : TextAlign = ContentAlignment.MiddleRight
                                                   Case HorzAlignment.Near : TextAlign = ContentAlignment.MiddleLeft
                                               End Select
                                           End Sub
            AddHandler ImageOptions.Changed, Sub()
                                                 Image = ImageOptions.Image
                                                 ImageAlign = ContentAlignment.MiddleLeft
                                             End Sub
        End Sub

        Public Property LineVisible As Boolean
            Get
                Return _lineVisible
            End Get
            Set(value As Boolean)
                _lineVisible = value : Invalidate()
            End Set
        End Property

        Public Property LineLocation As LineLocation
            Get
                Return _lineLocation
            End Get
            Set(value As LineLocation)
                _lineLocation = value : Invalidate()
            End Set
        End Property

        Public Property ToolTip As String
            Get
                Return _toolTip
            End Get
            Set(value As String)
                _toolTip = value
                SetTip(Me, value)
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Not _lineVisible Then Return
            Dim y As Integer
            Select Case _lineLocation
                Case LineLocation.Top : y = 0
                Case LineLocation.Bottom : y = Height - 1
                Case Else : y = Height \ 2
            End Select
            Using p As New Pen(Color.Silver)
                If _lineLocation = LineLocation.Center OrElse _lineLocation = LineLocation.Default Then
                    Dim w = TextRenderer.MeasureText(Text, Font).Width
                    e.Graphics.DrawLine(p, Math.Min(w + 4, Width), y, Width, y)
                Else
                    e.Graphics.DrawLine(p, 0, y, Width, y)
                End If
            End Using
        End Sub
    End Class

    ''' <summary>A push button (WinForms Button) with stored appearance and image settings.</summary>
    Public Class SimpleButton
        Inherits Button
        Private _buttonStyle As BorderStyles
        Private _allowFocus As Boolean = True
        Private _toolTip As String = ""
        Public ReadOnly Property Appearance As AppearanceObject
        Public ReadOnly Property ImageOptions As New ImageOptions
        ''' <summary>
        ''' PaintStyle is stored but never read here, so a Light button still draws its normal
        ''' background and border, unlike DevExpress, which hides them until the pointer is over the
        ''' button.
        ''' </summary>
        Public Property PaintStyle As PaintStyles
        ''' <summary>
        ''' AllowHtmlDraw is ignored in this stub, so any tags in Text are drawn as plain
        ''' characters; DevExpress renders them as formatting when this is True.
        ''' </summary>
        Public Property AllowHtmlDraw As DefaultBoolean = DefaultBoolean.Default
        Public Property ToolTipIconType As ToolTipIconType

        Public Sub New()
            Appearance = New AppearanceObject(Me)
            UseVisualStyleBackColor = True
            AddHandler ImageOptions.Changed, Sub() ApplyImage()
        End Sub

        Private Sub ApplyImage()
            Image = ImageOptions.Image
            Dim right = ImageOptions.ImageToTextAlignment = ImageAlignToText.RightCenter OrElse ImageOptions.Location = ImageLocation.MiddleRight
            If String.IsNullOrEmpty(Text) Then
                TextImageRelation = TextImageRelation.Overlay
                ImageAlign = ContentAlignment.MiddleCenter
            ElseIf right Then
                TextImageRelation = TextImageRelation.TextBeforeImage
            Else
                TextImageRelation = TextImageRelation.ImageBeforeText
            End If
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            If Image IsNot Nothing Then ApplyImage()
        End Sub

        Public Property ButtonStyle As BorderStyles
            Get
                Return _buttonStyle
            End Get
            Set(value As BorderStyles)
                _buttonStyle = value
                Select Case value
                    Case BorderStyles.NoBorder
                        FlatStyle = FlatStyle.Flat : FlatAppearance.BorderSize = 0
                    Case BorderStyles.HotFlat, BorderStyles.UltraFlat, BorderStyles.Simple
                        FlatStyle = FlatStyle.Flat : FlatAppearance.BorderSize = 1
                    Case Else
                        FlatStyle = FlatStyle.Standard
                End Select
            End Set
        End Property

        Public Property AllowFocus As Boolean
            Get
                Return _allowFocus
            End Get
            Set(value As Boolean)
                _allowFocus = value
                SetStyle(ControlStyles.Selectable, value)
                TabStop = value
            End Set
        End Property

        Public Property ToolTip As String
            Get
                Return _toolTip
            End Get
            Set(value As String)
                _toolTip = value
                SetTip(Me, value)
            End Set
        End Property
    End Class

    ''' <summary>A button that toggles Checked on each click and raises CheckedChanged.</summary>
    Public Class CheckButton
        Inherits SimpleButton
        Private _checked As Boolean
        Public Event CheckedChanged As EventHandler

        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                If _checked = value Then Return
                _checked = value
                Invalidate()
                RaiseEvent CheckedChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            Checked = Not _checked
            MyBase.OnClick(e)
        End Sub

        Protected Overrides Sub OnPaint(pevent As PaintEventArgs)
            MyBase.OnPaint(pevent)
            If _checked Then
                Using p As New Pen(SystemColors.Highlight, 2)
                    pevent.Graphics.DrawRectangle(p, 1, 1, Width - 3, Height - 3)
                End Using
            End If
        End Sub
    End Class

    ''' <summary>A button with an arrow part at its right: a click there raises ArrowButtonClick.</summary>
    Public Class DropDownButton
        Inherits SimpleButton
        Private Const ArrowWidth As Integer = 16
        Private _downX As Integer = -1
        Public Event ArrowButtonClick As EventHandler

        Public Sub New()
            Padding = New Padding(0, 0, ArrowWidth, 0)
        End Sub

        Protected Overrides Sub OnMouseDown(mevent As MouseEventArgs)
            _downX = mevent.X
            MyBase.OnMouseDown(mevent)
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            Dim onArrow = _downX >= Width - ArrowWidth
            _downX = -1
            If onArrow Then
                RaiseEvent ArrowButtonClick(Me, e)
            Else
                MyBase.OnClick(e)
            End If
        End Sub

        Protected Overrides Sub OnPaint(pevent As PaintEventArgs)
            MyBase.OnPaint(pevent)
            Dim x = Width - ArrowWidth, cy = Height \ 2
            Using p As New Pen(Color.Silver)
                pevent.Graphics.DrawLine(p, x, 3, x, Height - 4)
            End Using
            Using b As New SolidBrush(If(Enabled, ForeColor, SystemColors.GrayText))
                pevent.Graphics.FillPolygon(b, {New Point(x + 4, cy - 2), New Point(x + 12, cy - 2), New Point(x + 8, cy + 2)})
            End Using
        End Sub
    End Class

    ''' <summary>A panel, with a light border unless BorderStyle is NoBorder.</summary>
    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize
        Private _borderStyle As BorderStyles
        Public ReadOnly Property Appearance As AppearanceObject
        Public Property AllowTouchScroll As Boolean

        Public Sub New()
            Appearance = New AppearanceObject(Me)
            SetStyle(ControlStyles.ResizeRedraw, True)
        End Sub

        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return _borderStyle
            End Get
            Set(value As BorderStyles)
                _borderStyle = value : Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If _borderStyle <> BorderStyles.NoBorder Then
                Using p As New Pen(Color.FromArgb(200, 200, 200))
                    e.Graphics.DrawRectangle(p, 0, 0, Width - 1, Height - 1)
                End Using
            End If
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A panel with a caption bar showing Text (and CaptionImageOptions.Image).</summary>
    Public Class GroupControl
        Inherits PanelControl
        Public ReadOnly Property AppearanceCaption As New AppearanceObject
        Public ReadOnly Property CaptionImageOptions As New ImageOptions

        Public Sub New()
            AddHandler AppearanceCaption.Changed, Sub() RefreshCaption()
            AddHandler CaptionImageOptions.Changed, Sub() RefreshCaption()
        End Sub

        Private ReadOnly Property CaptionFont As Font
            Get
                Return If(AppearanceCaption.Font, Font)
            End Get
        End Property

        Private ReadOnly Property CaptionHeight As Integer
            Get
                Dim h = CaptionFont.Height + 8
                If CaptionImageOptions.Image IsNot Nothing Then h = Math.Max(h, CaptionImageOptions.Image.Height + 6)
                Return h
            End Get
        End Property

        Public Overrides ReadOnly Property DisplayRectangle As Rectangle
            Get
                Dim r = MyBase.DisplayRectangle
                Dim h = CaptionHeight
                Return New Rectangle(r.X + 2, r.Y + h, Math.Max(0, r.Width - 4), Math.Max(0, r.Height - h - 2))
            End Get
        End Property

        Private Sub RefreshCaption()
            Invalidate()
            PerformLayout()
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim h = CaptionHeight
            Dim back = If(AppearanceCaption.BackColor.IsEmpty, Color.FromArgb(235, 236, 239), AppearanceCaption.BackColor)
            Using b As New SolidBrush(back)
                e.Graphics.FillRectangle(b, 1, 1, Width - 2, h - 1)
            End Using
            Dim x = 6
            Dim img = CaptionImageOptions.Image
            If img IsNot Nothing Then
                e.Graphics.DrawImage(img, x, (h - img.Height) \ 2, img.Width, img.Height)
                x += img.Width + 4
            End If
            Dim fore = If(AppearanceCaption.ForeColor.IsEmpty, ForeColor, AppearanceCaption.ForeColor)
            TextRenderer.DrawText(e.Graphics, Text, CaptionFont, New Rectangle(x, 0, Width - x - 4, h), fore,
                                  TextFormatFlags.VerticalCenter Or TextFormatFlags.Left Or TextFormatFlags.EndEllipsis)
        End Sub
    End Class

    ''' <summary>A scrolling panel.</summary>
    Public Class XtraScrollableControl
        Inherits Panel
        Public ReadOnly Property Appearance As AppearanceObject
        Public Sub New()
            Appearance = New AppearanceObject(Me)
            AutoScroll = True
        End Sub
    End Class

    ''' <summary>A splitter bar (WinForms Splitter).</summary>
    Public Class SplitterControl
        Inherits Splitter
        Public ReadOnly Property Appearance As AppearanceObject
        Public Sub New()
            Appearance = New AppearanceObject(Me)
        End Sub
    End Class

    ''' <summary>One side of a SplitContainerControl.</summary>
    Public Class SplitGroupPanel
        Inherits PanelControl
        Public Sub New()
            BorderStyle = BorderStyles.NoBorder
        End Sub
    End Class

    ''' <summary>Two panels with a movable splitter between them; SplitterPosition is Panel1's size.</summary>
    Public Class SplitContainerControl
        Inherits Control
        Implements ISupportInitialize
        Private ReadOnly _splitter As New Splitter()
        Public ReadOnly Property Panel1 As New SplitGroupPanel()
        Public ReadOnly Property Panel2 As New SplitGroupPanel()
        Public ReadOnly Property Appearance As AppearanceObject

        Public Sub New()
            Appearance = New AppearanceObject(Me)
            Panel2.Dock = DockStyle.Fill
            Controls.AddRange(New Control() {Panel2, _splitter, Panel1})
            Panel1.Width = 200
            Panel1.Dock = DockStyle.Left
            _splitter.Dock = DockStyle.Left
            Size = New Size(400, 200)
        End Sub

        Public Property SplitterPosition As Integer
            Get
                Return Panel1.Width
            End Get
            Set(value As Integer)
                Panel1.Width = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Draws its Text as a bar code (Symbology) and exports it as an image.</summary>
    Public Class BarCodeControl
        Inherits Control
        Public Property Symbology As DevExpress.XtraPrinting.BarCode.BarCodeGeneratorBase = New DevExpress.XtraPrinting.BarCode.Code128Generator()
        Public Property ShowText As Boolean = True
        Public Property AutoModule As Boolean
        Public Property [Module] As Double = 2
        ''' <summary>
        ''' BorderStyle is stored but Draw never reads it, so no border is drawn in this stub,
        ''' unlike DevExpress, which draws the border this setting selects.
        ''' </summary>
        Public Property BorderStyle As BorderStyles

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint, True)
            BackColor = Color.White
            ForeColor = Color.Black
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Draw(e.Graphics, ClientRectangle)
        End Sub

        Private Sub Draw(g As Graphics, r As Rectangle)
            g.Clear(BackColor)
            Dim inner = New Rectangle(r.X + Padding.Left, r.Y + Padding.Top, r.Width - Padding.Horizontal, r.Height - Padding.Vertical)
            Dim widths = Symbology.Encode(If(Text, ""))
            Dim total = widths.Sum()
            If total = 0 OrElse inner.Width <= 0 OrElse inner.Height <= 0 Then Return
            Dim textH = If(ShowText, Font.Height, 0)
            Dim barH = Math.Max(1, inner.Height - textH)
            Dim unitW As Double = If(AutoModule OrElse [Module] * total > inner.Width, inner.Width / (total + 20), [Module])
            Dim x As Double = inner.X + (inner.Width - unitW * total) / 2
            Using b As New SolidBrush(ForeColor)
                For i = 0 To widths.Length - 1
                    Dim w = widths(i) * unitW
                    If i Mod 2 = 0 Then g.FillRectangle(b, CSng(x), inner.Y, CSng(w), barH)
                    x += w
                Next
            End Using
            If ShowText Then
                TextRenderer.DrawText(g, Text, Font, New Rectangle(inner.X, inner.Y + barH, inner.Width, textH), ForeColor,
                                      TextFormatFlags.HorizontalCenter Or TextFormatFlags.Top)
            End If
        End Sub

        ''' <summary>The bar code at the control's size, as a bitmap.</summary>
        Public Function ExportToImage(format As ImageFormat) As Image
            Dim bmp As New Bitmap(Math.Max(1, Width), Math.Max(1, Height))
            Using g = Graphics.FromImage(bmp)
                Draw(g, New Rectangle(0, 0, bmp.Width, bmp.Height))
            End Using
            If format Is Nothing OrElse format.Equals(ImageFormat.MemoryBmp) Then Return bmp
            Dim ms As New IO.MemoryStream()
            bmp.Save(ms, format)
            bmp.Dispose()
            ms.Position = 0
            Return Image.FromStream(ms)
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraPrinting.BarCode

    Public MustInherit Class BarCodeGeneratorBase
        ''' <summary>Widths (in modules) of the bars and spaces for a text, starting with a bar.</summary>
        Public MustOverride Function Encode(text As String) As Integer()
    End Class

    ''' <summary>Code 128 (code set B, with its check symbol).</summary>
    Public Class Code128Generator
        Inherits BarCodeGeneratorBase

        ' bar/space widths of symbol values 0..105, then the stop symbol (ISO/IEC 15417 table)
        Private Shared ReadOnly Patterns As String() = {
            "212222", "222122", "222221", "121223", "121322", "131222", "122213", "122312", "132212", "221213",
            "221312", "231212", "112232", "122132", "122231", "113222", "123122", "123221", "223211", "221132",
            "221231", "213212", "223112", "312131", "311222", "321122", "321221", "312212", "322112", "322211",
            "212123", "212321", "232121", "111323", "131123", "131321", "112313", "132113", "132311", "211313",
            "231113", "231311", "112133", "112331", "132131", "113123", "113321", "133121", "313121", "211331",
            "231131", "213113", "213311", "213131", "311123", "311321", "331121", "312113", "312311", "332111",
            "314111", "221411", "431111", "111224", "111422", "121124", "121421", "141122", "141221", "112214",
            "112412", "122114", "122411", "142112", "142211", "241211", "221114", "413111", "241112", "134111",
            "111242", "121142", "121241", "114212", "124112", "124211", "411212", "421112", "421211", "212141",
            "214121", "412121", "111143", "111341", "131141", "114113", "114311", "411113", "411311", "113141",
            "114131", "311141", "411131", "211412", "211214", "211232", "2331112"}
        Private Const StartB As Integer = 104
        Private Const StopSymbol As Integer = 106

        Public Overrides Function Encode(text As String) As Integer()
            If String.IsNullOrEmpty(text) Then Return New Integer() {}
            Dim values As New List(Of Integer) From {StartB}
            For Each ch In text
                Dim c = AscW(ch)
                values.Add(If(c >= 32 AndAlso c <= 127, c - 32, AscW("?"c) - 32))
            Next
            Dim sum = StartB
            For i = 1 To values.Count - 1
                sum += i * values(i)
            Next
            values.Add(sum Mod 103)
            values.Add(StopSymbol)
            Dim widths As New List(Of Integer)
            For Each v In values
                widths.AddRange(Patterns(v).Select(Function(d) AscW(d) - AscW("0"c)))
            Next
            Return widths.ToArray()
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraSplashScreen

    ''' <summary>
    ''' Shows a wait form (an instance of the given form type) over its parent form while
    ''' work runs; CloseWaitForm does nothing when no wait form is shown.
    ''' </summary>
    Public Class SplashScreenManager
        Inherits Component
        Private ReadOnly _parent As Form
        Private ReadOnly _formType As Type
        Private _form As Form
        ''' <summary>
        ''' ClosingDelay is stored but never read in this stub: CloseWaitForm closes the form at
        ''' once, while DevExpress waits this many milliseconds first.
        ''' </summary>
        Public Property ClosingDelay As Integer

        ''' <summary>
        ''' useFadeIn and useFadeOut are ignored in this stub, so the wait form appears and vanishes
        ''' at once; DevExpress fades it in and out when they are True.
        ''' </summary>
        Public Sub New(parentForm As Form, waitFormType As Type, useFadeIn As Boolean, useFadeOut As Boolean)
            _parent = parentForm
            _formType = waitFormType
        End Sub

        Public ReadOnly Property IsSplashFormVisible As Boolean
            Get
                Return _form IsNot Nothing AndAlso Not _form.IsDisposed AndAlso _form.Visible
            End Get
        End Property

        Public Sub ShowWaitForm()
            If IsSplashFormVisible Then Return
            Dim f As Form = Nothing
            If _formType IsNot Nothing AndAlso GetType(Form).IsAssignableFrom(_formType) Then f = DirectCast(Activator.CreateInstance(_formType), Form)
            If f Is Nothing Then
                f = New Form() With {.Text = "", .FormBorderStyle = FormBorderStyle.FixedToolWindow, .Size = New Size(240, 80), .ControlBox = False}
                f.Controls.Add(New Label() With {.Text = "Please wait...", .Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter})
            End If
            f.ShowInTaskbar = False
            f.TopMost = True
            f.StartPosition = FormStartPosition.Manual
            If _parent IsNot Nothing AndAlso _parent.Visible Then
                Dim b = _parent.Bounds
                f.Location = New Point(b.X + (b.Width - f.Width) \ 2, b.Y + (b.Height - f.Height) \ 2)
            Else
                f.StartPosition = FormStartPosition.CenterScreen
            End If
            _form = f
            ' The wait form lives on the calling thread here, so it repaints only on the Refresh
            ' below and whenever that thread pumps messages; DevExpress runs its wait form on a
            ' separate thread, so it keeps painting while the caller blocks.
            f.Show()
            f.Refresh()
        End Sub

        Public Sub CloseWaitForm()
            Dim f = _form
            _form = Nothing
            If f Is Nothing OrElse f.IsDisposed Then Return
            f.Close()
            f.Dispose()
        End Sub
    End Class

End Namespace
