<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Shop_Cycle_Open
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LblIntro = New System.Windows.Forms.Label()
        Me.LblShopName = New System.Windows.Forms.Label()
        Me.TxtShopName = New System.Windows.Forms.TextBox()
        Me.LblOwner = New System.Windows.Forms.Label()
        Me.TxtOwner = New System.Windows.Forms.TextBox()
        Me.LblAddress = New System.Windows.Forms.Label()
        Me.TxtAddress = New System.Windows.Forms.TextBox()
        Me.LblAddress2 = New System.Windows.Forms.Label()
        Me.TxtAddress2 = New System.Windows.Forms.TextBox()
        Me.LblPhone = New System.Windows.Forms.Label()
        Me.TxtPhone = New System.Windows.Forms.TextBox()
        Me.LblEmail = New System.Windows.Forms.Label()
        Me.TxtEmail = New System.Windows.Forms.TextBox()
        Me.LblTax = New System.Windows.Forms.Label()
        Me.TxtTax = New System.Windows.Forms.TextBox()
        Me.LblReason = New System.Windows.Forms.Label()
        Me.TxtReason = New System.Windows.Forms.TextBox()
        Me.ChkPhysical = New System.Windows.Forms.CheckBox()
        Me.LblConfirmation = New System.Windows.Forms.Label()
        Me.TxtConfirmation = New System.Windows.Forms.TextBox()
        Me.BtnConfirm = New System.Windows.Forms.Button()
        Me.BtnCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LblIntro
        '
        Me.LblIntro.Location = New System.Drawing.Point(16, 16)
        Me.LblIntro.Name = "LblIntro"
        Me.LblIntro.Size = New System.Drawing.Size(668, 84)
        '
        'LblShopName
        '
        Me.LblShopName.Location = New System.Drawing.Point(16, 116)
        Me.LblShopName.Name = "LblShopName"
        Me.LblShopName.Size = New System.Drawing.Size(326, 22)
        Me.LblShopName.Text = "ชื่อร้านใหม่"
        '
        'TxtShopName
        '
        Me.TxtShopName.Location = New System.Drawing.Point(16, 141)
        Me.TxtShopName.MaxLength = 200
        Me.TxtShopName.Name = "TxtShopName"
        Me.TxtShopName.Size = New System.Drawing.Size(326, 30)
        '
        'LblOwner
        '
        Me.LblOwner.Location = New System.Drawing.Point(358, 116)
        Me.LblOwner.Name = "LblOwner"
        Me.LblOwner.Size = New System.Drawing.Size(326, 22)
        Me.LblOwner.Text = "ชื่อเจ้าของใหม่"
        '
        'TxtOwner
        '
        Me.TxtOwner.Location = New System.Drawing.Point(358, 141)
        Me.TxtOwner.MaxLength = 200
        Me.TxtOwner.Name = "TxtOwner"
        Me.TxtOwner.Size = New System.Drawing.Size(326, 30)
        '
        'LblAddress
        '
        Me.LblAddress.Location = New System.Drawing.Point(16, 186)
        Me.LblAddress.Name = "LblAddress"
        Me.LblAddress.Size = New System.Drawing.Size(668, 22)
        Me.LblAddress.Text = "ที่อยู่"
        '
        'TxtAddress
        '
        Me.TxtAddress.Location = New System.Drawing.Point(16, 211)
        Me.TxtAddress.MaxLength = 200
        Me.TxtAddress.Name = "TxtAddress"
        Me.TxtAddress.Size = New System.Drawing.Size(668, 30)
        '
        'LblAddress2
        '
        Me.LblAddress2.Location = New System.Drawing.Point(16, 256)
        Me.LblAddress2.Name = "LblAddress2"
        Me.LblAddress2.Size = New System.Drawing.Size(668, 22)
        Me.LblAddress2.Text = "ที่อยู่เพิ่มเติม"
        '
        'TxtAddress2
        '
        Me.TxtAddress2.Location = New System.Drawing.Point(16, 281)
        Me.TxtAddress2.MaxLength = 200
        Me.TxtAddress2.Name = "TxtAddress2"
        Me.TxtAddress2.Size = New System.Drawing.Size(668, 30)
        '
        'LblPhone
        '
        Me.LblPhone.Location = New System.Drawing.Point(16, 326)
        Me.LblPhone.Name = "LblPhone"
        Me.LblPhone.Size = New System.Drawing.Size(326, 22)
        Me.LblPhone.Text = "โทรศัพท์"
        '
        'TxtPhone
        '
        Me.TxtPhone.Location = New System.Drawing.Point(16, 351)
        Me.TxtPhone.MaxLength = 200
        Me.TxtPhone.Name = "TxtPhone"
        Me.TxtPhone.Size = New System.Drawing.Size(326, 30)
        '
        'LblEmail
        '
        Me.LblEmail.Location = New System.Drawing.Point(358, 326)
        Me.LblEmail.Name = "LblEmail"
        Me.LblEmail.Size = New System.Drawing.Size(326, 22)
        Me.LblEmail.Text = "อีเมล"
        '
        'TxtEmail
        '
        Me.TxtEmail.Location = New System.Drawing.Point(358, 351)
        Me.TxtEmail.MaxLength = 200
        Me.TxtEmail.Name = "TxtEmail"
        Me.TxtEmail.Size = New System.Drawing.Size(326, 30)
        '
        'LblTax
        '
        Me.LblTax.Location = New System.Drawing.Point(16, 396)
        Me.LblTax.Name = "LblTax"
        Me.LblTax.Size = New System.Drawing.Size(326, 22)
        Me.LblTax.Text = "เลขผู้เสียภาษี"
        '
        'TxtTax
        '
        Me.TxtTax.Location = New System.Drawing.Point(16, 421)
        Me.TxtTax.MaxLength = 50
        Me.TxtTax.Name = "TxtTax"
        Me.TxtTax.Size = New System.Drawing.Size(326, 30)
        '
        'LblReason
        '
        Me.LblReason.Location = New System.Drawing.Point(16, 466)
        Me.LblReason.Name = "LblReason"
        Me.LblReason.Size = New System.Drawing.Size(668, 22)
        Me.LblReason.Text = "เหตุผล / ข้อตกลงรับมอบ (อย่างน้อย 5 ตัวอักษร)"
        '
        'TxtReason
        '
        Me.TxtReason.Location = New System.Drawing.Point(16, 491)
        Me.TxtReason.MaxLength = 500
        Me.TxtReason.Multiline = True
        Me.TxtReason.Name = "TxtReason"
        Me.TxtReason.Size = New System.Drawing.Size(668, 58)
        '
        'ChkPhysical
        '
        Me.ChkPhysical.Location = New System.Drawing.Point(16, 557)
        Me.ChkPhysical.Name = "ChkPhysical"
        Me.ChkPhysical.Size = New System.Drawing.Size(668, 28)
        Me.ChkPhysical.Text = "ยืนยันสต็อกเป็นศูนย์ แยกเจ้าของเดิม และตรวจรับมอบพร้อมใช้รอบใหม่แล้ว"
        '
        'LblConfirmation
        '
        Me.LblConfirmation.Location = New System.Drawing.Point(16, 593)
        Me.LblConfirmation.Name = "LblConfirmation"
        Me.LblConfirmation.Size = New System.Drawing.Size(345, 24)
        '
        'TxtConfirmation
        '
        Me.TxtConfirmation.Location = New System.Drawing.Point(16, 621)
        Me.TxtConfirmation.MaxLength = 50
        Me.TxtConfirmation.Name = "TxtConfirmation"
        Me.TxtConfirmation.Size = New System.Drawing.Size(326, 30)
        '
        'BtnConfirm
        '
        Me.BtnConfirm.Enabled = False
        Me.BtnConfirm.Location = New System.Drawing.Point(398, 621)
        Me.BtnConfirm.Name = "BtnConfirm"
        Me.BtnConfirm.Size = New System.Drawing.Size(136, 36)
        Me.BtnConfirm.Text = "ยืนยันเริ่มรอบใหม่"
        '
        'BtnCancel
        '
        Me.BtnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnCancel.Location = New System.Drawing.Point(548, 621)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(136, 36)
        Me.BtnCancel.Text = "กลับ"
        '
        'frm_Shop_Cycle_Open
        '
        Me.ClientSize = New System.Drawing.Size(700, 680)
        Me.Controls.Add(Me.LblIntro)
        Me.Controls.Add(Me.LblShopName)
        Me.Controls.Add(Me.TxtShopName)
        Me.Controls.Add(Me.LblOwner)
        Me.Controls.Add(Me.TxtOwner)
        Me.Controls.Add(Me.LblAddress)
        Me.Controls.Add(Me.TxtAddress)
        Me.Controls.Add(Me.LblAddress2)
        Me.Controls.Add(Me.TxtAddress2)
        Me.Controls.Add(Me.LblPhone)
        Me.Controls.Add(Me.TxtPhone)
        Me.Controls.Add(Me.LblEmail)
        Me.Controls.Add(Me.TxtEmail)
        Me.Controls.Add(Me.LblTax)
        Me.Controls.Add(Me.TxtTax)
        Me.Controls.Add(Me.LblReason)
        Me.Controls.Add(Me.TxtReason)
        Me.Controls.Add(Me.ChkPhysical)
        Me.Controls.Add(Me.LblConfirmation)
        Me.Controls.Add(Me.TxtConfirmation)
        Me.Controls.Add(Me.BtnConfirm)
        Me.Controls.Add(Me.BtnCancel)
        Me.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.CancelButton = Me.BtnCancel
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.ShowInTaskbar = False
        Me.MinimizeBox = False
        Me.Text = "เริ่มเจ้าของใหม่ · รอบร้านใหม่"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LblIntro As System.Windows.Forms.Label
    Friend WithEvents LblShopName As System.Windows.Forms.Label
    Friend WithEvents TxtShopName As System.Windows.Forms.TextBox
    Friend WithEvents LblOwner As System.Windows.Forms.Label
    Friend WithEvents TxtOwner As System.Windows.Forms.TextBox
    Friend WithEvents LblAddress As System.Windows.Forms.Label
    Friend WithEvents TxtAddress As System.Windows.Forms.TextBox
    Friend WithEvents LblAddress2 As System.Windows.Forms.Label
    Friend WithEvents TxtAddress2 As System.Windows.Forms.TextBox
    Friend WithEvents LblPhone As System.Windows.Forms.Label
    Friend WithEvents TxtPhone As System.Windows.Forms.TextBox
    Friend WithEvents LblEmail As System.Windows.Forms.Label
    Friend WithEvents TxtEmail As System.Windows.Forms.TextBox
    Friend WithEvents LblTax As System.Windows.Forms.Label
    Friend WithEvents TxtTax As System.Windows.Forms.TextBox
    Friend WithEvents LblReason As System.Windows.Forms.Label
    Friend WithEvents TxtReason As System.Windows.Forms.TextBox
    Friend WithEvents ChkPhysical As System.Windows.Forms.CheckBox
    Friend WithEvents LblConfirmation As System.Windows.Forms.Label
    Friend WithEvents TxtConfirmation As System.Windows.Forms.TextBox
    Friend WithEvents BtnConfirm As System.Windows.Forms.Button
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
End Class
