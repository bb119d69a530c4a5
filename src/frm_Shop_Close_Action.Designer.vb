<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Shop_Close_Action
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
        Me.LblDetail = New System.Windows.Forms.Label()
        Me.LblReason = New System.Windows.Forms.Label()
        Me.TxtReason = New System.Windows.Forms.TextBox()
        Me.ChkPhysical = New System.Windows.Forms.CheckBox()
        Me.LblConfirmation = New System.Windows.Forms.Label()
        Me.TxtConfirmation = New System.Windows.Forms.TextBox()
        Me.BtnConfirm = New System.Windows.Forms.Button()
        Me.BtnCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'frm_Shop_Close_Action
        '
        Me.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(625, 452)
        Me.Controls.Add(Me.LblDetail)
        Me.Controls.Add(Me.LblReason)
        Me.Controls.Add(Me.TxtReason)
        Me.Controls.Add(Me.ChkPhysical)
        Me.Controls.Add(Me.LblConfirmation)
        Me.Controls.Add(Me.TxtConfirmation)
        Me.Controls.Add(Me.BtnConfirm)
        Me.Controls.Add(Me.BtnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_Shop_Close_Action"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.ShowInTaskbar = False
        Me.Text = "ยืนยันดำเนินการปิดร้าน"
        '
        'LblDetail
        '
        Me.LblDetail.Location = New System.Drawing.Point(16, 16)
        Me.LblDetail.Name = "LblDetail"
        Me.LblDetail.Size = New System.Drawing.Size(590, 114)
        '
        'LblReason
        '
        Me.LblReason.Location = New System.Drawing.Point(16, 136)
        Me.LblReason.Name = "LblReason"
        Me.LblReason.Size = New System.Drawing.Size(590, 24)
        Me.LblReason.Text = "เหตุผล / ข้อตกลงในการดำเนินการ (อย่างน้อย 5 ตัวอักษร)"
        '
        'TxtReason
        '
        Me.TxtReason.Location = New System.Drawing.Point(16, 166)
        Me.TxtReason.Multiline = True
        Me.TxtReason.MaxLength = 500
        Me.TxtReason.Name = "TxtReason"
        Me.TxtReason.Size = New System.Drawing.Size(590, 100)
        '
        'ChkPhysical
        '
        Me.ChkPhysical.Location = New System.Drawing.Point(16, 280)
        Me.ChkPhysical.Name = "ChkPhysical"
        Me.ChkPhysical.Size = New System.Drawing.Size(590, 28)
        Me.ChkPhysical.Text = "ตรวจสอบของจริง เอกสาร และยืนยันดำเนินการตามรายละเอียดแล้ว"
        '
        'LblConfirmation
        '
        Me.LblConfirmation.Location = New System.Drawing.Point(16, 320)
        Me.LblConfirmation.Name = "LblConfirmation"
        Me.LblConfirmation.Size = New System.Drawing.Size(590, 24)
        '
        'TxtConfirmation
        '
        Me.TxtConfirmation.Location = New System.Drawing.Point(16, 350)
        Me.TxtConfirmation.MaxLength = 50
        Me.TxtConfirmation.Name = "TxtConfirmation"
        Me.TxtConfirmation.Size = New System.Drawing.Size(300, 30)
        '
        'BtnConfirm
        '
        Me.BtnConfirm.Location = New System.Drawing.Point(332, 400)
        Me.BtnConfirm.Name = "BtnConfirm"
        Me.BtnConfirm.Size = New System.Drawing.Size(130, 36)
        Me.BtnConfirm.Text = "ยืนยันบันทึก"
        Me.BtnConfirm.Enabled = False
        '
        'BtnCancel
        '
        Me.BtnCancel.Location = New System.Drawing.Point(476, 400)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(130, 36)
        Me.BtnCancel.Text = "กลับ"
        Me.BtnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelButton = Me.BtnCancel
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LblDetail As Label
    Friend WithEvents LblReason As Label
    Friend WithEvents TxtReason As TextBox
    Friend WithEvents ChkPhysical As CheckBox
    Friend WithEvents LblConfirmation As Label
    Friend WithEvents TxtConfirmation As TextBox
    Friend WithEvents BtnConfirm As Button
    Friend WithEvents BtnCancel As Button
End Class
