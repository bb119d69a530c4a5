' Stand-in for DevExpress WinForms (XtraEditors editors), built on plain WinForms.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    ''' <summary>Shows plain WinForms tooltips for the ToolTip properties of the editors and buttons.</summary>
    Friend Module DxToolTips
        Private _tip As ToolTip
        Friend Sub SetTip(c As Control, text As String)
            If _tip Is Nothing Then _tip = New ToolTip()
            _tip.SetToolTip(c, text)
        End Sub
    End Module

    ''' <summary>
    ''' Base of the editors: a control that hosts one plain WinForms control (Inner) and passes
    ''' its keys, clicks and text changes on as its own events. Settings live in Properties.
    ''' </summary>
    Public Class BaseEdit
        Inherits Control
        Protected Friend ReadOnly Inner As Control
        Private ReadOnly _props As RepositoryItem
        Private _toolTip As String = ""
        Public Event EditValueChanged As EventHandler
        Public Property MenuManager As Object
        ''' <summary>
        ''' Stored only; this stub shows a plain WinForms tooltip without any icon, whatever this is
        ''' set to.
        ''' </summary>
        Public Property ToolTipIconType As ToolTipIconType
        Public Property AutoSizeInLayoutControl As Boolean

        Public Sub New()
            _props = CreateRepositoryItem()
            Inner = CreateInner()
            Inner.Dock = DockStyle.Fill
            Controls.Add(Inner)
            AddHandler Inner.KeyPress, Sub(s, e) OnKeyPress(e)
            AddHandler Inner.KeyDown, Sub(s, e) OnKeyDown(e)
            AddHandler Inner.KeyUp, Sub(s, e) OnKeyUp(e)
            AddHandler Inner.Click, Sub(s, e) OnClick(e)
            AddHandler Inner.DoubleClick, Sub(s, e) OnDoubleClick(e)
            AddHandler Inner.TextChanged, Sub(s, e) OnTextChanged(e)
            AddHandler Inner.GotFocus, AddressOf InnerGotFocus
            AddHandler Inner.LostFocus, Sub(s, e) OnLostFocus(e)
            Size = New Size(100, 20)
            _props.OwnerEdit = Me
            ApplyProperties()
        End Sub

        Protected Overridable Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItem()
        End Function

        Protected Overridable Function CreateInner() As Control
            Return New TextBox()
        End Function

        Public ReadOnly Property Properties As RepositoryItem
            Get
                Return _props
            End Get
        End Property

        ''' <summary>Applies the Properties to the hosted control (called when a setting changes).</summary>
        Protected Friend Overridable Sub ApplyProperties()
            Dim a = _props.Appearance
            If a.Font IsNot Nothing Then Inner.Font = a.Font
            If Not a.ForeColor.IsEmpty Then Inner.ForeColor = a.ForeColor
            If Not a.BackColor.IsEmpty AndAlso a.BackColor.A = 255 Then Inner.BackColor = a.BackColor
        End Sub

        ''' <summary>
        ''' EditValue here is always the text, so setting a number such as 5 reads back as the
        ''' string "5"; a DevExpress editor returns the object that was set.
        ''' </summary>
        Public Overridable Property EditValue As Object
            Get
                Return Text
            End Get
            Set(value As Object)
                Text = If(value Is Nothing OrElse IsDBNull(value), "", value.ToString())
            End Set
        End Property

        Protected Overridable Sub OnEditValueChanged(e As EventArgs)
            RaiseEvent EditValueChanged(Me, e)
        End Sub

        Public Overrides Property Text As String
            Get
                Return If(Inner Is Nothing, MyBase.Text, Inner.Text)
            End Get
            Set(value As String)
                If Inner Is Nothing Then MyBase.Text = value Else Inner.Text = value
            End Set
        End Property

        Public Property ToolTip As String
            Get
                Return _toolTip
            End Get
            Set(value As String)
                _toolTip = value
                SetTip(Inner, value)
            End Set
        End Property

        Public Shadows ReadOnly Property Focused As Boolean
            Get
                Return ContainsFocus
            End Get
        End Property

        Public ReadOnly Property EditorContainsFocus As Boolean
            Get
                Return ContainsFocus
            End Get
        End Property

        Private _redirecting As Boolean

        ' Focus given to the editor passes to the hosted control; its GotFocus/LostFocus are the editor's.
        Protected Overrides Sub OnGotFocus(e As EventArgs)
            If Not Inner.CanFocus Then MyBase.OnGotFocus(e) : Return
            _redirecting = True
            Try
                Inner.Focus()
            Finally
                _redirecting = False
            End Try
        End Sub

        Protected Overrides Sub OnLostFocus(e As EventArgs)
            If Not _redirecting Then MyBase.OnLostFocus(e)
        End Sub

        Private Sub InnerGotFocus(sender As Object, e As EventArgs)
            MyBase.OnGotFocus(e)
        End Sub

        Protected Overrides Sub [Select](directed As Boolean, forward As Boolean)
            If Inner.CanSelect Then Inner.Select() Else MyBase.Select(directed, forward)
        End Sub

        Protected Overrides Sub OnEnabledChanged(e As EventArgs)
            MyBase.OnEnabledChanged(e)
            Inner.Enabled = Enabled
        End Sub
    End Class

    ''' <summary>A one-line text box. Text is the value (EditValue); typing raises EditValueChanged.</summary>
    Public Class TextEdit
        Inherits BaseEdit

        Public Sub New()
            AddHandler Inner.TextChanged, Sub(s, e)
                                              OnEditValueChanged(e)
                                          End Sub
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemTextEdit()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemTextEdit)
            End Get
        End Property

        Protected Friend Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            Dim tb = TryCast(Inner, TextBoxBase)
            If tb IsNot Nothing Then
                tb.ReadOnly = Properties.ReadOnly
                ' A MaxLength of 0 means no limit in DevExpress, but here it falls back to the
                ' TextBox's 32767-character limit.
                If Properties.MaxLength > 0 Then tb.MaxLength = Properties.MaxLength Else tb.MaxLength = 32767
            End If
        End Sub

        Public Property [ReadOnly] As Boolean
            Get
                Return Properties.ReadOnly
            End Get
            Set(value As Boolean)
                Properties.ReadOnly = value
            End Set
        End Property

        Public Sub SelectAll()
            If TypeOf Inner Is TextBoxBase Then DirectCast(Inner, TextBoxBase).SelectAll()
            If TypeOf Inner Is ComboBox Then DirectCast(Inner, ComboBox).SelectAll()
        End Sub

        Public Property SelectionStart As Integer
            Get
                If TypeOf Inner Is ComboBox Then Return DirectCast(Inner, ComboBox).SelectionStart
                Return DirectCast(Inner, TextBoxBase).SelectionStart
            End Get
            Set(value As Integer)
                If TypeOf Inner Is ComboBox Then DirectCast(Inner, ComboBox).SelectionStart = value Else DirectCast(Inner, TextBoxBase).SelectionStart = value
            End Set
        End Property

    End Class

    Public Class MemoEdit
        Inherits TextEdit

        Protected Overrides Function CreateInner() As Control
            Return New TextBox() With {.Multiline = True, .ScrollBars = ScrollBars.Vertical, .AcceptsReturn = True}
        End Function

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemMemoEdit()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemMemoEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemMemoEdit)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' A text box with buttons at its right (Properties.Buttons). Pressing a button raises
    ''' ButtonPressed and ButtonClick on the editor and on its Properties.
    ''' </summary>
    Public Class ButtonEdit
        Inherits TextEdit
        Private _buttons As List(Of Button)
        Public Event ButtonClick As ButtonPressedEventHandler
        Public Event ButtonPressed As ButtonPressedEventHandler

        Public Sub New()
            _buttons = New List(Of Button)
            ApplyProperties()
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemButtonEdit()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemButtonEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemButtonEdit)
            End Get
        End Property

        ''' <summary>Whether the editor shows Properties.Buttons as buttons (a combo box shows its own arrow).</summary>
        Protected Overridable ReadOnly Property ShowsButtons As Boolean
            Get
                Return True
            End Get
        End Property

        Protected Friend Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            If _buttons Is Nothing Then Return
            Dim p = Properties
            If TypeOf Inner Is TextBox Then
                DirectCast(Inner, TextBox).ReadOnly = p.ReadOnly OrElse p.TextEditStyle = TextEditStyles.DisableTextEditor
                Inner.Visible = p.TextEditStyle <> TextEditStyles.HideTextEditor
            End If
            For Each old In _buttons
                old.Dispose()
            Next
            _buttons.Clear()
            If Not ShowsButtons Then Return
            For Each eb In p.Buttons
                Dim b As New Button() With {.Text = eb.DisplayText(), .Dock = DockStyle.Right,
                    .FlatStyle = FlatStyle.Flat, .Tag = eb, .TabStop = False, .Image = eb.DisplayImage(),
                    .Width = If(eb.Width > 0, eb.Width, Math.Max(22, TextRenderer.MeasureText(eb.DisplayText(), Font).Width + 8))}
                b.FlatAppearance.BorderSize = 0
                If Not eb.Appearance.ForeColor.IsEmpty Then b.ForeColor = eb.Appearance.ForeColor
                If eb.Appearance.Font IsNot Nothing Then b.Font = eb.Appearance.Font
                AddHandler b.Click, Sub(s, e) PerformClick(DirectCast(DirectCast(s, Button).Tag, EditorButton))
                _buttons.Add(b)
                Controls.Add(b)
            Next
            If Not Inner.Visible AndAlso _buttons.Count > 0 Then _buttons(0).Dock = DockStyle.Fill
            Inner.BringToFront()
        End Sub

        ''' <summary>Presses a button of the editor: raises ButtonPressed and ButtonClick.</summary>
        Public Overridable Sub PerformClick(button As EditorButton)
            If Not Enabled Then Return
            Dim e As New ButtonPressedEventArgs(button)
            RaiseEvent ButtonPressed(Me, e)
            RaiseEvent ButtonClick(Me, e)
            Properties.RaiseButtonClick(Me, e)
        End Sub
    End Class

    ''' <summary>A search box: the search button raises the events, the clear button empties the text.</summary>
    Public Class SearchControl
        Inherits ButtonEdit

        Public Sub New()
            Properties.Buttons.Clear()
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemSearchControl()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemSearchControl
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemSearchControl)
            End Get
        End Property

        Public Overrides Sub PerformClick(button As EditorButton)
            If TypeOf button Is ClearButton Then Text = ""
            MyBase.PerformClick(button)
        End Sub
    End Class

    ''' <summary>
    ''' A combo box over WinForms ComboBox: Properties.Items are its items; with
    ''' TextEditStyle = DisableTextEditor it is a drop-down list without typing.
    ''' </summary>
    Public Class ComboBoxEdit
        Inherits ButtonEdit
        Public Event SelectedIndexChanged As EventHandler

        Public Sub New()
            Dim cb = Combo
            AddHandler cb.SelectedIndexChanged, Sub(s, e)
                                                    RaiseEvent SelectedIndexChanged(Me, e)
                                                End Sub
            ' without a text editor the box takes no typing, and a click opens the list
            AddHandler cb.KeyPress, Sub(s, e) If NoTyping Then e.Handled = True
            AddHandler cb.KeyDown, Sub(s, e) If NoTyping AndAlso (e.KeyCode = Keys.Delete OrElse e.KeyCode = Keys.Back) Then e.SuppressKeyPress = True : e.Handled = True
            AddHandler cb.MouseDown, Sub(s, e) If NoTyping AndAlso Enabled Then cb.DroppedDown = True
        End Sub

        Private ReadOnly Property NoTyping As Boolean
            Get
                Return Properties.ReadOnly OrElse Properties.TextEditStyle <> TextEditStyles.Standard
            End Get
        End Property

        Protected Overrides Function CreateInner() As Control
            Return New ComboBox() With {.IntegralHeight = False, .DropDownStyle = ComboBoxStyle.DropDown}
        End Function

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemComboBox()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemComboBox
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemComboBox)
            End Get
        End Property

        Private ReadOnly Property Combo As ComboBox
            Get
                Return DirectCast(Inner, ComboBox)
            End Get
        End Property

        ''' <summary>
        ''' Because this is False, extra buttons added to Properties.Buttons never appear on the
        ''' combo box in this stub; DevExpress shows them next to its drop-down button.
        ''' </summary>
        Protected Overrides ReadOnly Property ShowsButtons As Boolean
            Get
                Return False
            End Get
        End Property

        Protected Friend Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            Dim cb = Combo
            Dim items = Properties.Items.ToArray()
            If cb.Items.Count = items.Length AndAlso Enumerable.Range(0, items.Length).All(Function(i) Equals(cb.Items(i), items(i))) Then Return
            Dim txt = cb.Text
            cb.BeginUpdate()
            cb.Items.Clear()
            cb.Items.AddRange(items)
            cb.EndUpdate()
            If txt <> "" Then Text = txt
        End Sub

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                Dim cb = TryCast(Inner, ComboBox)
                If cb Is Nothing Then MyBase.Text = value : Return
                Dim i = If(String.IsNullOrEmpty(value), -1, cb.FindStringExact(value))
                If i >= 0 Then
                    cb.SelectedIndex = i
                Else
                    cb.SelectedIndex = -1
                    cb.Text = value
                End If
            End Set
        End Property

        Public Property SelectedIndex As Integer
            Get
                Return Combo.SelectedIndex
            End Get
            Set(value As Integer)
                Combo.SelectedIndex = value
            End Set
        End Property

    End Class

    ''' <summary>A check box; Properties.Caption is its text, Checked/EditValue its value.</summary>
    Public Class CheckEdit
        Inherits BaseEdit
        Public Event CheckedChanged As EventHandler
        Public Event CheckStateChanged As EventHandler

        Public Sub New()
            AddHandler Box.CheckedChanged, Sub(s, e)
                                               RaiseEvent CheckedChanged(Me, e)
                                               OnEditValueChanged(e)
                                           End Sub
            AddHandler Box.CheckStateChanged, Sub(s, e) RaiseEvent CheckStateChanged(Me, e)
        End Sub

        Protected Overrides Function CreateInner() As Control
            Return New CheckBox() With {.AutoSize = False, .Text = "Check"}
        End Function

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemCheckEdit()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemCheckEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemCheckEdit)
            End Get
        End Property

        Private ReadOnly Property Box As CheckBox
            Get
                Return DirectCast(Inner, CheckBox)
            End Get
        End Property

        Protected Friend Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            Box.Text = Properties.Caption
            Box.AutoCheck = Not Properties.ReadOnly
        End Sub

        Public Overrides Property Text As String
            Get
                Return Properties.Caption
            End Get
            Set(value As String)
                Properties.Caption = value
            End Set
        End Property

        Public Property Checked As Boolean
            Get
                Return Box.Checked
            End Get
            Set(value As Boolean)
                Box.Checked = value
            End Set
        End Property

        Public Overrides Property EditValue As Object
            Get
                Return Checked
            End Get
            Set(value As Object)
                Checked = value IsNot Nothing AndAlso Not IsDBNull(value) AndAlso CBool(value)
            End Set
        End Property
    End Class

    ''' <summary>An on/off switch over a button-style check box showing OnText/OffText.</summary>
    Public Class ToggleSwitch
        Inherits BaseEdit
        Public Event Toggled As EventHandler

        Public Sub New()
            AddHandler Box.CheckedChanged, Sub(s, e)
                                               ApplyProperties()
                                               RaiseEvent Toggled(Me, e)
                                               OnEditValueChanged(e)
                                           End Sub
        End Sub

        Protected Overrides Function CreateInner() As Control
            Return New CheckBox() With {.Appearance = Appearance.Button, .TextAlign = ContentAlignment.MiddleCenter}
        End Function

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemToggleSwitch()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemToggleSwitch
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemToggleSwitch)
            End Get
        End Property

        Private ReadOnly Property Box As CheckBox
            Get
                Return DirectCast(Inner, CheckBox)
            End Get
        End Property

        Protected Friend Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            Box.Text = If(Box.Checked, Properties.OnText, Properties.OffText)
            Box.AutoCheck = Not Properties.ReadOnly
        End Sub

        Public Property IsOn As Boolean
            Get
                Return Box.Checked
            End Get
            Set(value As Boolean)
                Box.Checked = value
            End Set
        End Property

        Public Overrides Property EditValue As Object
            Get
                Return IsOn
            End Get
            Set(value As Object)
                IsOn = value IsNot Nothing AndAlso Not IsDBNull(value) AndAlso CBool(value)
            End Set
        End Property
    End Class

    ''' <summary>A picture box; EditValue is the image (or its bytes).</summary>
    Public Class PictureEdit
        Inherits BaseEdit

        Protected Overrides Function CreateInner() As Control
            Return New PictureBox() With {.SizeMode = PictureBoxSizeMode.Normal}
        End Function

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemPictureEdit()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemPictureEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemPictureEdit)
            End Get
        End Property

        Private ReadOnly Property Pic As PictureBox
            Get
                Return DirectCast(Inner, PictureBox)
            End Get
        End Property

        Protected Friend Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            Select Case Properties.SizeMode
                Case PictureSizeMode.Stretch
                    Pic.SizeMode = PictureBoxSizeMode.StretchImage
                Case PictureSizeMode.Zoom
                    Pic.SizeMode = PictureBoxSizeMode.Zoom
                ' PictureSizeMode.Squeeze also lands here, so larger images are clipped rather
                ' than shrunk to fit as DevExpress does.
                Case Else
                    Pic.SizeMode = PictureBoxSizeMode.Normal
            End Select
        End Sub

        Public Property Image As Image
            Get
                Return Pic.Image
            End Get
            Set(value As Image)
                Pic.Image = value
                OnEditValueChanged(EventArgs.Empty)
            End Set
        End Property

        Public Overrides Property EditValue As Object
            Get
                ' The image is returned even when EditValue was set to bytes; DevExpress gives
                ' back the byte array that was set.
                Return Pic.Image
            End Get
            Set(value As Object)
                If TypeOf value Is Byte() Then
                    Image = System.Drawing.Image.FromStream(New IO.MemoryStream(DirectCast(value, Byte())))
                Else
                    Image = TryCast(value, Image)
                End If
            End Set
        End Property
    End Class

    ''' <summary>A progress bar; EditValue is its value.</summary>
    Public Class ProgressBarControl
        Inherits BaseEdit

        Protected Overrides Function CreateInner() As Control
            Return New ProgressBar()
        End Function

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemProgressBar()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemProgressBar
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemProgressBar)
            End Get
        End Property

        Private ReadOnly Property Bar As ProgressBar
            Get
                Return DirectCast(Inner, ProgressBar)
            End Get
        End Property

        Public Overrides Property EditValue As Object
            Get
                Return Bar.Value
            End Get
            Set(value As Object)
                Dim v = If(value Is Nothing OrElse IsDBNull(value), 0, CInt(value))
                Bar.Value = Math.Max(Bar.Minimum, Math.Min(Bar.Maximum, v))
                OnEditValueChanged(EventArgs.Empty)
            End Set
        End Property
    End Class

End Namespace
