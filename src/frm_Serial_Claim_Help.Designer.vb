<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frm_Serial_Claim_Help
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Serial_Claim_Help))
        Me.LblTitle = New System.Windows.Forms.Label()
        Me.LblIntro = New System.Windows.Forms.Label()
        Me.TabPrepared = New System.Windows.Forms.TabPage()
        Me.LblPreparedTitle = New System.Windows.Forms.Label()
        Me.LblPreparedSteps = New System.Windows.Forms.Label()
        Me.HelpTabs = New System.Windows.Forms.TabControl()
        Me.TabCustomer = New System.Windows.Forms.TabPage()
        Me.CustomerAction1 = New System.Windows.Forms.Panel()
        Me.CustomerAction1Title = New System.Windows.Forms.Label()
        Me.CustomerAction1Text = New System.Windows.Forms.Label()
        Me.CustomerAction2 = New System.Windows.Forms.Panel()
        Me.CustomerAction2Title = New System.Windows.Forms.Label()
        Me.CustomerAction2Text = New System.Windows.Forms.Label()
        Me.CustomerAction3 = New System.Windows.Forms.Panel()
        Me.CustomerAction3Title = New System.Windows.Forms.Label()
        Me.CustomerAction3Text = New System.Windows.Forms.Label()
        Me.CustomerAction4 = New System.Windows.Forms.Panel()
        Me.CustomerAction4Title = New System.Windows.Forms.Label()
        Me.CustomerAction4Text = New System.Windows.Forms.Label()
        Me.LblCustomerExample = New System.Windows.Forms.Label()
        Me.TabBranchStock = New System.Windows.Forms.TabPage()
        Me.StockAction1 = New System.Windows.Forms.Panel()
        Me.StockAction1Title = New System.Windows.Forms.Label()
        Me.StockAction1Text = New System.Windows.Forms.Label()
        Me.StockAction2 = New System.Windows.Forms.Panel()
        Me.StockAction2Title = New System.Windows.Forms.Label()
        Me.StockAction2Text = New System.Windows.Forms.Label()
        Me.StockAction3 = New System.Windows.Forms.Panel()
        Me.StockAction3Title = New System.Windows.Forms.Label()
        Me.StockAction3Text = New System.Windows.Forms.Label()
        Me.StockAction4 = New System.Windows.Forms.Panel()
        Me.StockAction4Title = New System.Windows.Forms.Label()
        Me.StockAction4Text = New System.Windows.Forms.Label()
        Me.LblStockExample = New System.Windows.Forms.Label()
        Me.GroupTransfer = New System.Windows.Forms.GroupBox()
        Me.LblTransfer = New System.Windows.Forms.Label()
        Me.LblReadOnly = New System.Windows.Forms.Label()
        Me.BtnClose = New System.Windows.Forms.Button()
        Me.HelpTabs.SuspendLayout()
        Me.TabCustomer.SuspendLayout()
        Me.CustomerAction1.SuspendLayout()
        Me.CustomerAction2.SuspendLayout()
        Me.CustomerAction3.SuspendLayout()
        Me.CustomerAction4.SuspendLayout()
        Me.TabBranchStock.SuspendLayout()
        Me.StockAction1.SuspendLayout()
        Me.StockAction2.SuspendLayout()
        Me.StockAction3.SuspendLayout()
        Me.StockAction4.SuspendLayout()
        Me.GroupTransfer.SuspendLayout()
        Me.SuspendLayout()
        '
        'LblTitle
        '
        Me.LblTitle.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.LblTitle.ForeColor = System.Drawing.Color.DarkBlue
        Me.LblTitle.Location = New System.Drawing.Point(16, 7)
        Me.LblTitle.Name = "LblTitle"
        Me.LblTitle.Size = New System.Drawing.Size(960, 28)
        Me.LblTitle.TabIndex = 0
        Me.LblTitle.Text = "ปุ่มจัดการเคลมมีผลต่อสต็อกอย่างไร"
        '
        'LblIntro
        '
        Me.LblIntro.Location = New System.Drawing.Point(16, 37)
        Me.LblIntro.Name = "LblIntro"
        Me.LblIntro.Size = New System.Drawing.Size(960, 22)
        Me.LblIntro.TabIndex = 1
        Me.LblIntro.Text = "อธิบายต่อสินค้า 1 ชิ้น · เลือกประเภทเคลมเพื่อดูผลต่อยอดคงเหลือของสำนักงานใหญ่" &
    "และสาขา"
        '
        'HelpTabs
        '
        Me.HelpTabs.Controls.Add(Me.TabCustomer)
        Me.HelpTabs.Controls.Add(Me.TabBranchStock)
        Me.HelpTabs.Location = New System.Drawing.Point(12, 72)
        Me.HelpTabs.Name = "HelpTabs"

        '
        'TabPrepared
        '
        Me.TabPrepared.Name = "TabPrepared"
        Me.TabPrepared.Text = "3. เตรียม Serial / อนุมัติพร้อมส่งมอบ"
        Me.TabPrepared.UseVisualStyleBackColor = True
        Me.TabPrepared.Controls.Add(Me.LblPreparedTitle)
        Me.TabPrepared.Controls.Add(Me.LblPreparedSteps)
        Me.HelpTabs.Controls.Add(Me.TabPrepared)

        Me.LblPreparedTitle.Name = "LblPreparedTitle"
        Me.LblPreparedTitle.Text = "เคลมลูกค้า: เตรียม Serial ตั้งแต่เปิดเคลมได้"
        Me.LblPreparedTitle.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.LblPreparedTitle.ForeColor = System.Drawing.Color.DarkBlue
        Me.LblPreparedTitle.Location = New System.Drawing.Point(16, 16)
        Me.LblPreparedTitle.Size = New System.Drawing.Size(916, 28)

        Me.LblPreparedSteps.Name = "LblPreparedSteps"
        Me.LblPreparedSteps.Location = New System.Drawing.Point(16, 54)
        Me.LblPreparedSteps.Size = New System.Drawing.Size(916, 340)
        Me.LblPreparedSteps.Text = "1. เฉพาะเคลมลูกค้า: ใส่ Serial ที่เตรียมเปลี่ยนให้ลูกค้า หรือเว้นว่างได้" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    ต้องเป็น" &
    "รหัสสินค้าเดียวกัน อยู่ในสาขาที่เปิดเคลม และยังไม่ขายหรือเริ่มประกัน" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2. กดเพิ่มรายการเพื่อเต" &
    "รียมข้อมูล เมื่อบันทึกใบเคลมสำเร็จจึงเริ่มกันชิ้นทดแทน" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    สถานะเป็น กันไว้ทดแทนเคลม · ยังไม่ตัดยอดหรือเริ่ม" &
    "ประกัน · ห้ามขาย โอน หรือใช้เคลมซ้ำ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3. หน้าอนุมัติใช้ตรวจผลเคลม เมื่ออนุมั" &
    "ติแล้วจะเปิดหน้าชิ้นทดแทนแยกต่างหาก" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    เคลมลูกค้า: หน้าถัดไปเติม Serial ที่กันไว้ให้ กดยืนยันส่งมอบเมื่อลูก" &
    "ค้าได้รับสินค้าจริง" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    ปิดไว้ก่อนได้ ใบเคลมยังอนุมัติแล้ว แต่ยังไม่ตัดชิ้นใหม่ กดดำเนินการต่อเมื่อพร้อม" &
    "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    เคลมสต็อกสาขา: หน้าถัดไปเลือกชิ้น S01 และยืนยันสร้างใบโอน พร้อมบันทึกอนุมัติ" &
    "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4. ไม่อนุมัติขณะรอตรวจ: ปลดชิ้นทดแทนก" &
    "ลับมารับเข้า · เปิดเคลมใหม่ได้ตามเงื่อนไข" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    เคลมลูกค้า: ส่งมอบแล้วตัดชิ้นทดแทน 1 ชิ้น แ" &
    "ละใช้วันหมดประกันเดิม" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    เคลมสต็อกสาขา: ปิดหน้าถัดไปก่อนยืนยันจะยังไม่อนุมัติ ปิดง" &
    "านเมื่อสาขารับใบโอน"

        Me.HelpTabs.SelectedIndex = 0
        Me.HelpTabs.Size = New System.Drawing.Size(968, 438)
        Me.HelpTabs.TabIndex = 2
        '
        'TabCustomer
        '
        Me.TabCustomer.Controls.Add(Me.CustomerAction1)
        Me.TabCustomer.Controls.Add(Me.CustomerAction2)
        Me.TabCustomer.Controls.Add(Me.CustomerAction3)
        Me.TabCustomer.Controls.Add(Me.CustomerAction4)
        Me.TabCustomer.Controls.Add(Me.LblCustomerExample)
        Me.TabCustomer.Location = New System.Drawing.Point(4, 25)
        Me.TabCustomer.Name = "TabCustomer"
        Me.TabCustomer.Size = New System.Drawing.Size(960, 409)
        Me.TabCustomer.TabIndex = 3
        Me.TabCustomer.Text = "1. เคลมลูกค้า (ขายไปแล้ว)"
        Me.TabCustomer.UseVisualStyleBackColor = True
        '
        'CustomerAction1
        '
        Me.CustomerAction1.BackColor = System.Drawing.Color.AliceBlue
        Me.CustomerAction1.Controls.Add(Me.CustomerAction1Title)
        Me.CustomerAction1.Controls.Add(Me.CustomerAction1Text)
        Me.CustomerAction1.Location = New System.Drawing.Point(10, 10)
        Me.CustomerAction1.Name = "CustomerAction1"
        Me.CustomerAction1.Size = New System.Drawing.Size(934, 78)
        Me.CustomerAction1.TabIndex = 5
        '
        'CustomerAction1Title
        '
        Me.CustomerAction1Title.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.CustomerAction1Title.Location = New System.Drawing.Point(12, 6)
        Me.CustomerAction1Title.Name = "CustomerAction1Title"
        Me.CustomerAction1Title.Size = New System.Drawing.Size(910, 23)
        Me.CustomerAction1Title.TabIndex = 6
        Me.CustomerAction1Title.Text = "1. อนุมัติรับเคลม (สำนักงานใหญ่)"
        '
        'CustomerAction1Text
        '
        Me.CustomerAction1Text.Location = New System.Drawing.Point(12, 31)
        Me.CustomerAction1Text.Name = "CustomerAction1Text"
        Me.CustomerAction1Text.Size = New System.Drawing.Size(910, 43)
        Me.CustomerAction1Text.TabIndex = 7
        Me.CustomerAction1Text.Text = "สำนักงานใหญ่: ยอดไม่เปลี่ยน     |     สาขา: ยอดไม่เปลี่ยน" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ชิ้นเดิมตัดสต็อกตอนขายแล้ว จึงไม่ตัดซ้ำเมื่อ" &
    "อนุมัติเคลม"
        '
        'CustomerAction2
        '
        Me.CustomerAction2.BackColor = System.Drawing.Color.FloralWhite
        Me.CustomerAction2.Controls.Add(Me.CustomerAction2Title)
        Me.CustomerAction2.Controls.Add(Me.CustomerAction2Text)
        Me.CustomerAction2.Location = New System.Drawing.Point(10, 94)
        Me.CustomerAction2.Name = "CustomerAction2"
        Me.CustomerAction2.Size = New System.Drawing.Size(934, 78)
        Me.CustomerAction2.TabIndex = 8
        '
        'CustomerAction2Title
        '
        Me.CustomerAction2Title.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.CustomerAction2Title.Location = New System.Drawing.Point(12, 6)
        Me.CustomerAction2Title.Name = "CustomerAction2Title"
        Me.CustomerAction2Title.Size = New System.Drawing.Size(910, 23)
        Me.CustomerAction2Title.TabIndex = 9
        Me.CustomerAction2Title.Text = "2. ไม่อนุมัติ / คืนชิ้นเดิม"
        '
        'CustomerAction2Text
        '
        Me.CustomerAction2Text.Location = New System.Drawing.Point(12, 31)
        Me.CustomerAction2Text.Name = "CustomerAction2Text"
        Me.CustomerAction2Text.Size = New System.Drawing.Size(910, 43)
        Me.CustomerAction2Text.TabIndex = 10
        Me.CustomerAction2Text.Text = "สำนักงานใหญ่: ยอดไม่เปลี่ยน     |     สาขา: ยอดไม่เปลี่ยน" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "คืนชิ้นเดิมให้ลูกค้า Ser" &
    "ial กลับสถานะขาย ไม่เพิ่มเป็นสินค้าพร้อมขาย · ใช้ได้ขณะรอตรวจเท่านั้น"
        '
        'CustomerAction3
        '
        Me.CustomerAction3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CustomerAction3.Controls.Add(Me.CustomerAction3Title)
        Me.CustomerAction3.Controls.Add(Me.CustomerAction3Text)
        Me.CustomerAction3.Location = New System.Drawing.Point(10, 178)
        Me.CustomerAction3.Name = "CustomerAction3"
        Me.CustomerAction3.Size = New System.Drawing.Size(934, 78)
        Me.CustomerAction3.TabIndex = 11
        '
        'CustomerAction3Title
        '
        Me.CustomerAction3Title.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.CustomerAction3Title.Location = New System.Drawing.Point(12, 6)
        Me.CustomerAction3Title.Name = "CustomerAction3Title"
        Me.CustomerAction3Title.Size = New System.Drawing.Size(910, 23)
        Me.CustomerAction3Title.TabIndex = 12
        Me.CustomerAction3Title.Text = "เปิดเคลมใหม่หลังไม่อนุมัติ"
        '
        'CustomerAction3Text
        '
        Me.CustomerAction3Text.Location = New System.Drawing.Point(12, 31)
        Me.CustomerAction3Text.Name = "CustomerAction3Text"
        Me.CustomerAction3Text.Size = New System.Drawing.Size(910, 43)
        Me.CustomerAction3Text.TabIndex = 13
        Me.CustomerAction3Text.Text = "ไม่อนุมัติคือปิดเฉพาะคำขอครั้งนี้ ไม่ตัดสิทธิ์ประกันถาวร" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ต้นทางเปิด" &
    "คำขอใหม่ได้ หากยังอยู่ในประกันและผ่านเงื่อนไข โดยเก็บประวัติเดิมไว้"
        '
        'CustomerAction4
        '
        Me.CustomerAction4.BackColor = System.Drawing.Color.Honeydew
        Me.CustomerAction4.Controls.Add(Me.CustomerAction4Title)
        Me.CustomerAction4.Controls.Add(Me.CustomerAction4Text)
        Me.CustomerAction4.Location = New System.Drawing.Point(10, 262)
        Me.CustomerAction4.Name = "CustomerAction4"
        Me.CustomerAction4.Size = New System.Drawing.Size(934, 78)
        Me.CustomerAction4.TabIndex = 14
        '
        'CustomerAction4Title
        '
        Me.CustomerAction4Title.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.CustomerAction4Title.Location = New System.Drawing.Point(12, 6)
        Me.CustomerAction4Title.Name = "CustomerAction4Title"
        Me.CustomerAction4Title.Size = New System.Drawing.Size(910, 23)
        Me.CustomerAction4Title.TabIndex = 15
        Me.CustomerAction4Title.Text = "4. ยืนยันส่งมอบชิ้นทดแทน"
        '
        'CustomerAction4Text
        '
        Me.CustomerAction4Text.Location = New System.Drawing.Point(12, 31)
        Me.CustomerAction4Text.Name = "CustomerAction4Text"
        Me.CustomerAction4Text.Size = New System.Drawing.Size(910, 43)
        Me.CustomerAction4Text.TabIndex = 16
        Me.CustomerAction4Text.Text = "สำนักงานใหญ่: ยอดไม่เปลี่ยน     |     สาขา: ลดชิ้นทดแทน 1 ชิ้น" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ส่งชิ้นใหม่" &
    "ให้ลูกค้า ประกันชิ้นทดแทนใช้วันหมดประกันเดิม · ต้องอนุมัติก่อนส่งมอบ"
        '
        'LblCustomerExample
        '
        Me.LblCustomerExample.ForeColor = System.Drawing.Color.DarkBlue
        Me.LblCustomerExample.Location = New System.Drawing.Point(12, 350)
        Me.LblCustomerExample.Name = "LblCustomerExample"
        Me.LblCustomerExample.Size = New System.Drawing.Size(930, 48)
        Me.LblCustomerExample.TabIndex = 17
        Me.LblCustomerExample.Text = "ตัวอย่าง: สาขามี 3 ชิ้น → รับโอนทดแทนจากสำนักงานใหญ่เป็น 4 → ส่งมอบให้ลูกค้า" &
    "เหลือ 3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ชิ้นเดิมของลูกค้าขายออกไปแล้ว จึงไม่รวมในยอด 3 ชิ้นนี้"
        '
        'TabBranchStock
        '
        Me.TabBranchStock.Controls.Add(Me.StockAction1)
        Me.TabBranchStock.Controls.Add(Me.StockAction2)
        Me.TabBranchStock.Controls.Add(Me.StockAction3)
        Me.TabBranchStock.Controls.Add(Me.StockAction4)
        Me.TabBranchStock.Controls.Add(Me.LblStockExample)
        Me.TabBranchStock.Location = New System.Drawing.Point(4, 25)
        Me.TabBranchStock.Name = "TabBranchStock"
        Me.TabBranchStock.Size = New System.Drawing.Size(960, 409)
        Me.TabBranchStock.TabIndex = 4
        Me.TabBranchStock.Text = "2. เคลมสต็อกสาขา (ยังไม่ขาย)"
        Me.TabBranchStock.UseVisualStyleBackColor = True
        '
        'StockAction1
        '
        Me.StockAction1.BackColor = System.Drawing.Color.AliceBlue
        Me.StockAction1.Controls.Add(Me.StockAction1Title)
        Me.StockAction1.Controls.Add(Me.StockAction1Text)
        Me.StockAction1.Location = New System.Drawing.Point(10, 10)
        Me.StockAction1.Name = "StockAction1"
        Me.StockAction1.Size = New System.Drawing.Size(934, 78)
        Me.StockAction1.TabIndex = 18
        '
        'StockAction1Title
        '
        Me.StockAction1Title.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.StockAction1Title.Location = New System.Drawing.Point(12, 6)
        Me.StockAction1Title.Name = "StockAction1Title"
        Me.StockAction1Title.Size = New System.Drawing.Size(910, 23)
        Me.StockAction1Title.TabIndex = 19
        Me.StockAction1Title.Text = "1. อนุมัติและสร้างใบโอน (สำนักงานใหญ่)"
        '
        'StockAction1Text
        '
        Me.StockAction1Text.Location = New System.Drawing.Point(12, 31)
        Me.StockAction1Text.Name = "StockAction1Text"
        Me.StockAction1Text.Size = New System.Drawing.Size(910, 43)
        Me.StockAction1Text.TabIndex = 20
        Me.StockAction1Text.Text = "สำนักงานใหญ่: ยอดไม่เปลี่ยน     |     สาขา: ลดชิ้นเสีย 1 ชิ้น" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "บันทึกตัดชิ้น" &
    "เสียออกจากสต็อกสาขา และรอชิ้นทดแทน"
        '
        'StockAction2
        '
        Me.StockAction2.BackColor = System.Drawing.Color.FloralWhite
        Me.StockAction2.Controls.Add(Me.StockAction2Title)
        Me.StockAction2.Controls.Add(Me.StockAction2Text)
        Me.StockAction2.Location = New System.Drawing.Point(10, 94)
        Me.StockAction2.Name = "StockAction2"
        Me.StockAction2.Size = New System.Drawing.Size(934, 78)
        Me.StockAction2.TabIndex = 21
        '
        'StockAction2Title
        '
        Me.StockAction2Title.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.StockAction2Title.Location = New System.Drawing.Point(12, 6)
        Me.StockAction2Title.Name = "StockAction2Title"
        Me.StockAction2Title.Size = New System.Drawing.Size(910, 23)
        Me.StockAction2Title.TabIndex = 22
        Me.StockAction2Title.Text = "2. ไม่อนุมัติ / คืนชิ้นเดิม"
        '
        'StockAction2Text
        '
        Me.StockAction2Text.Location = New System.Drawing.Point(12, 31)
        Me.StockAction2Text.Name = "StockAction2Text"
        Me.StockAction2Text.Size = New System.Drawing.Size(910, 43)
        Me.StockAction2Text.TabIndex = 23
        Me.StockAction2Text.Text = "สำนักงานใหญ่: ยอดไม่เปลี่ยน     |     สาขา: ยอดไม่เปลี่ยน" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "คืนชิ้นเดิมและปลด Serial กลับสถ" &
    "านะรับเข้า · ตรวจสภาพสินค้าจริงก่อนคืน" &
    " · ใช้ได้ขณะรอตรวจเท่านั้น"
        '
        'StockAction3
        '
        Me.StockAction3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StockAction3.Controls.Add(Me.StockAction3Title)
        Me.StockAction3.Controls.Add(Me.StockAction3Text)
        Me.StockAction3.Location = New System.Drawing.Point(10, 178)
        Me.StockAction3.Name = "StockAction3"
        Me.StockAction3.Size = New System.Drawing.Size(934, 78)
        Me.StockAction3.TabIndex = 24
        '
        'StockAction3Title
        '
        Me.StockAction3Title.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.StockAction3Title.Location = New System.Drawing.Point(12, 6)
        Me.StockAction3Title.Name = "StockAction3Title"
        Me.StockAction3Title.Size = New System.Drawing.Size(910, 23)
        Me.StockAction3Title.TabIndex = 25
        Me.StockAction3Title.Text = "เปิดเคลมใหม่หลังไม่อนุมัติ"
        '
        'StockAction3Text
        '
        Me.StockAction3Text.Location = New System.Drawing.Point(12, 31)
        Me.StockAction3Text.Name = "StockAction3Text"
        Me.StockAction3Text.Size = New System.Drawing.Size(910, 43)
        Me.StockAction3Text.TabIndex = 26
        Me.StockAction3Text.Text = "ไม่อนุมัติคือปิดเฉพาะคำขอครั้งนี้ Serial เดิมกลับสถานะรับเข้า ยอดสต็อกไม่เปลี่ย" &
    "น" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ต้นทา" &
    "งเปิดคำขอใหม่ได้ หากสินค้ายังอยู่ในสาขา ยังไม่ขาย และผ่านเงื่อนไข โดยเก็บประวัติเดิมไว้"
        '
        'StockAction4
        '
        Me.StockAction4.BackColor = System.Drawing.Color.Honeydew
        Me.StockAction4.Controls.Add(Me.StockAction4Title)
        Me.StockAction4.Controls.Add(Me.StockAction4Text)
        Me.StockAction4.Location = New System.Drawing.Point(10, 262)
        Me.StockAction4.Name = "StockAction4"
        Me.StockAction4.Size = New System.Drawing.Size(934, 78)
        Me.StockAction4.TabIndex = 27
        '
        'StockAction4Title
        '
        Me.StockAction4Title.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.StockAction4Title.Location = New System.Drawing.Point(12, 6)
        Me.StockAction4Title.Name = "StockAction4Title"
        Me.StockAction4Title.Size = New System.Drawing.Size(910, 23)
        Me.StockAction4Title.TabIndex = 28
        Me.StockAction4Title.Text = "4. สาขายืนยันรับสินค้าจากใบโอน"
        '
        'StockAction4Text
        '
        Me.StockAction4Text.Location = New System.Drawing.Point(12, 31)
        Me.StockAction4Text.Name = "StockAction4Text"
        Me.StockAction4Text.Size = New System.Drawing.Size(910, 43)
        Me.StockAction4Text.TabIndex = 29
        Me.StockAction4Text.Text = "สำนักงานใหญ่: ลดชิ้นทดแทน 1 ชิ้น | สาขา: เพิ่มชิ้นใหม่ 1 ชิ้น" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ปิ" &
    "ดงานเคลมอัตโนมัติเมื่อยืนยันรับใบโอน ชิ้นใหม่ยังไม่เริ่มประกัน"
        '
        'LblStockExample
        '
        Me.LblStockExample.ForeColor = System.Drawing.Color.DarkBlue
        Me.LblStockExample.Location = New System.Drawing.Point(12, 350)
        Me.LblStockExample.Name = "LblStockExample"
        Me.LblStockExample.Size = New System.Drawing.Size(930, 48)
        Me.LblStockExample.TabIndex = 30
        Me.LblStockExample.Text = "ตัวอย่าง: สาขามี 3 ชิ้นรวมชิ้นเสีย → อนุมัติเหลือ 2 → ยืนยันรับโอนทดแทนกลับเป็" &
    "น 3 และปิดงานเคลม" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ตอนเปิดคำขอ ยอดยังไม่ลด แต่ Serial ชิ้นเสียถูกกันไม่ให้ขายจ" &
    "นกว่าจะดำเนินการเสร็จ"
        '
        'GroupTransfer
        '
        Me.GroupTransfer.Controls.Add(Me.LblTransfer)
        Me.GroupTransfer.Location = New System.Drawing.Point(12, 518)
        Me.GroupTransfer.Name = "GroupTransfer"
        Me.GroupTransfer.Size = New System.Drawing.Size(968, 112)
        Me.GroupTransfer.TabIndex = 31
        Me.GroupTransfer.TabStop = False
        Me.GroupTransfer.Text = "การโอนชิ้นทดแทนและชิ้นเสียที่สำนักงานใหญ่รับไว้"
        '
        'LblTransfer
        '
        Me.LblTransfer.Location = New System.Drawing.Point(12, 22)
        Me.LblTransfer.Name = "LblTransfer"
        Me.LblTransfer.Size = New System.Drawing.Size(942, 84)
        Me.LblTransfer.TabIndex = 32
        Me.LblTransfer.Text = "เคลมสต็อกสาขา: เลือก Serial จากสำนักงานใหญ่ ระบบสร้างหรือผูกใบโอนที่ตรงกันไว้ก" &
    "ับใบเคลม" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ติดตามแ" &
    "ละพิมพ์ใบโอนจากเมนูโอนสินค้า แล้วให้สาขายืนยันรับสินค้า ห้ามแก้ไขใบโ" &
    "อนที่ผูกเคลม" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ชิ้นเสียที่สำนักงานใหญ่รับไว้ไม่กลายเป็นสินค้าพร้อมขาย และชิ้นทดแทนยังไม่เริ่มประกันจนข" &
    "ายให้ผู้บริโภค"
        '
        'LblReadOnly
        '
        Me.LblReadOnly.ForeColor = System.Drawing.Color.DimGray
        Me.LblReadOnly.Location = New System.Drawing.Point(16, 647)
        Me.LblReadOnly.Name = "LblReadOnly"
        Me.LblReadOnly.Size = New System.Drawing.Size(766, 24)
        Me.LblReadOnly.TabIndex = 33
        Me.LblReadOnly.Text = "หน้าคำอธิบายนี้ใช้สำหรับอ่านข้อมูล การเปิดหน้านี้ไม่เปลี่ยนยอดสต็อก"
        '
        'BtnClose
        '
        Me.BtnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnClose.Location = New System.Drawing.Point(828, 640)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(152, 36)
        Me.BtnClose.TabIndex = 34
        Me.BtnClose.Text = "ปิดคำอธิบาย"
        '
        'frm_Serial_Claim_Help
        '
        Me.AcceptButton = Me.BtnClose
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnClose
        Me.ClientSize = New System.Drawing.Size(992, 688)
        Me.Controls.Add(Me.LblTitle)
        Me.Controls.Add(Me.LblIntro)
        Me.Controls.Add(Me.HelpTabs)
        Me.Controls.Add(Me.GroupTransfer)
        Me.Controls.Add(Me.LblReadOnly)
        Me.Controls.Add(Me.BtnClose)
        Me.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_Serial_Claim_Help"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "คำอธิบายผลต่อสต็อก · เคลม Serial"
        Me.HelpTabs.ResumeLayout(False)
        Me.TabCustomer.ResumeLayout(False)
        Me.CustomerAction1.ResumeLayout(False)
        Me.CustomerAction2.ResumeLayout(False)
        Me.CustomerAction3.ResumeLayout(False)
        Me.CustomerAction4.ResumeLayout(False)
        Me.TabBranchStock.ResumeLayout(False)
        Me.StockAction1.ResumeLayout(False)
        Me.StockAction2.ResumeLayout(False)
        Me.StockAction3.ResumeLayout(False)
        Me.StockAction4.ResumeLayout(False)
        Me.GroupTransfer.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LblTitle As Label
    Friend WithEvents LblIntro As Label
    Friend WithEvents TabPrepared As TabPage
    Friend WithEvents LblPreparedTitle As Label
    Friend WithEvents LblPreparedSteps As Label
    Friend WithEvents HelpTabs As TabControl
    Friend WithEvents TabCustomer As TabPage
    Friend WithEvents TabBranchStock As TabPage
    Friend WithEvents CustomerAction1 As Panel
    Friend WithEvents CustomerAction1Title As Label
    Friend WithEvents CustomerAction1Text As Label
    Friend WithEvents CustomerAction2 As Panel
    Friend WithEvents CustomerAction2Title As Label
    Friend WithEvents CustomerAction2Text As Label
    Friend WithEvents CustomerAction3 As Panel
    Friend WithEvents CustomerAction3Title As Label
    Friend WithEvents CustomerAction3Text As Label
    Friend WithEvents CustomerAction4 As Panel
    Friend WithEvents CustomerAction4Title As Label
    Friend WithEvents CustomerAction4Text As Label
    Friend WithEvents LblCustomerExample As Label
    Friend WithEvents StockAction1 As Panel
    Friend WithEvents StockAction1Title As Label
    Friend WithEvents StockAction1Text As Label
    Friend WithEvents StockAction2 As Panel
    Friend WithEvents StockAction2Title As Label
    Friend WithEvents StockAction2Text As Label
    Friend WithEvents StockAction3 As Panel
    Friend WithEvents StockAction3Title As Label
    Friend WithEvents StockAction3Text As Label
    Friend WithEvents StockAction4 As Panel
    Friend WithEvents StockAction4Title As Label
    Friend WithEvents StockAction4Text As Label
    Friend WithEvents LblStockExample As Label
    Friend WithEvents GroupTransfer As GroupBox
    Friend WithEvents LblTransfer As Label
    Friend WithEvents LblReadOnly As Label
    Friend WithEvents BtnClose As Button
End Class
