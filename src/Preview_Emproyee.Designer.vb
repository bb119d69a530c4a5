Partial Class Preview_Emproyee
    Inherits Telerik.Reporting.Report

    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents Table1 As Telerik.Reporting.Table
    Friend WithEvents T1_2 As Telerik.Reporting.TextBox
    Friend WithEvents T1_3 As Telerik.Reporting.TextBox
    Friend WithEvents T1_4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents T1_5 As Telerik.Reporting.TextBox
    Friend WithEvents T1_6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents T1_1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents Table2 As Telerik.Reporting.Table
    Friend WithEvents T2_2 As Telerik.Reporting.TextBox
    Friend WithEvents T2_3 As Telerik.Reporting.TextBox
    Friend WithEvents T2_4 As Telerik.Reporting.TextBox
    Friend WithEvents T2_5 As Telerik.Reporting.TextBox
    Friend WithEvents T2_6 As Telerik.Reporting.TextBox
    Friend WithEvents T2_1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents ct_groupCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents Table3 As Telerik.Reporting.Table
    Friend WithEvents T3_2 As Telerik.Reporting.TextBox
    Friend WithEvents T3_1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Em_name As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Em_add As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Em_phone As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Em_dateofbirth As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Em_email As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Em_smartid As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Em_issue As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents CheckBox1 As Telerik.Reporting.CheckBox
    Friend WithEvents CheckBox2 As Telerik.Reporting.CheckBox
    Friend WithEvents CheckBox3 As Telerik.Reporting.CheckBox
    Friend WithEvents CheckBox4 As Telerik.Reporting.CheckBox
    Friend WithEvents Txt_Em_child As Telerik.Reporting.TextBox
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Em_drive_id As Telerik.Reporting.TextBox
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Em_drive_end As Telerik.Reporting.TextBox
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Em_Division As Telerik.Reporting.TextBox
    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Em_salary As Telerik.Reporting.TextBox
    Friend WithEvents TextBox39 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Em_job_start As Telerik.Reporting.TextBox
    Friend WithEvents TextBox43 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Em_bookname As Telerik.Reporting.TextBox
    Friend WithEvents TextBox49 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Em_booknumber As Telerik.Reporting.TextBox
    Friend WithEvents TextBox47 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Em_bankname As Telerik.Reporting.TextBox
    Friend WithEvents TextBox45 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox51 As Telerik.Reporting.TextBox
    Friend WithEvents txt_shop_add As Telerik.Reporting.TextBox
    Friend WithEvents txt_shop_name As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    Friend WithEvents PictureBox2 As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    Friend WithEvents Txt_Em_child_M As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Em_child_F As Telerik.Reporting.TextBox
    Friend WithEvents TextBox44 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox46 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox48 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox50 As Telerik.Reporting.TextBox
    Private Sub InitializeComponent()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.T1_2 = New Telerik.Reporting.TextBox()
        Me.T1_3 = New Telerik.Reporting.TextBox()
        Me.T1_4 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.T1_5 = New Telerik.Reporting.TextBox()
        Me.T1_6 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.T1_1 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.Table2 = New Telerik.Reporting.Table()
        Me.T2_2 = New Telerik.Reporting.TextBox()
        Me.T2_3 = New Telerik.Reporting.TextBox()
        Me.T2_4 = New Telerik.Reporting.TextBox()
        Me.T2_5 = New Telerik.Reporting.TextBox()
        Me.T2_6 = New Telerik.Reporting.TextBox()
        Me.T2_1 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.ct_groupCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.Table3 = New Telerik.Reporting.Table()
        Me.T3_2 = New Telerik.Reporting.TextBox()
        Me.T3_1 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.Txt_Em_name = New Telerik.Reporting.TextBox()
        Me.Txt_Em_add = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.Txt_Em_phone = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.Txt_Em_dateofbirth = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.Txt_Em_email = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.Txt_Em_smartid = New Telerik.Reporting.TextBox()
        Me.Txt_Em_issue = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.CheckBox1 = New Telerik.Reporting.CheckBox()
        Me.CheckBox2 = New Telerik.Reporting.CheckBox()
        Me.CheckBox3 = New Telerik.Reporting.CheckBox()
        Me.CheckBox4 = New Telerik.Reporting.CheckBox()
        Me.Txt_Em_child = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.Txt_Em_drive_id = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.Txt_Em_drive_end = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.Txt_Em_Division = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.Txt_Em_salary = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.Txt_Em_job_start = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.Txt_Em_bookname = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.Txt_Em_booknumber = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.Txt_Em_bankname = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.txt_shop_add = New Telerik.Reporting.TextBox()
        Me.txt_shop_name = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.PictureBox2 = New Telerik.Reporting.PictureBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        Me.Txt_Em_child_M = New Telerik.Reporting.TextBox()
        Me.Txt_Em_child_F = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.6R)
        Me.detail.Name = "detail"
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.6R)
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.6R)
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(14R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1, Me.Table2, Me.ct_groupCaptionTextBox, Me.TextBox2, Me.TextBox4, Me.Table3, Me.Txt_Em_name, Me.Txt_Em_add, Me.TextBox10, Me.Txt_Em_phone, Me.TextBox20, Me.Txt_Em_dateofbirth, Me.TextBox23, Me.Txt_Em_email, Me.TextBox25, Me.TextBox27, Me.Txt_Em_smartid, Me.Txt_Em_issue, Me.TextBox29, Me.TextBox31, Me.TextBox32, Me.CheckBox1, Me.CheckBox2, Me.CheckBox3, Me.CheckBox4, Me.Txt_Em_child, Me.TextBox34, Me.Txt_Em_drive_id, Me.TextBox37, Me.Txt_Em_drive_end, Me.TextBox35, Me.Txt_Em_Division, Me.TextBox41, Me.Txt_Em_salary, Me.TextBox39, Me.Txt_Em_job_start, Me.TextBox43, Me.Txt_Em_bookname, Me.TextBox49, Me.Txt_Em_booknumber, Me.TextBox47, Me.Txt_Em_bankname, Me.TextBox45, Me.TextBox51, Me.txt_shop_add, Me.txt_shop_name, Me.TextBox8, Me.PictureBox1, Me.PictureBox2, Me.TextBox9, Me.TextBox22, Me.TextBox19, Me.TextBox26, Me.TextBox28, Me.TextBox38, Me.TextBox36, Me.TextBox33, Me.TextBox30, Me.Txt_Em_child_M, Me.Txt_Em_child_F, Me.TextBox44, Me.TextBox46, Me.TextBox48, Me.TextBox50})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.T1_2)
        Me.Table1.Body.SetCellContent(0, 1, Me.T1_3)
        Me.Table1.Body.SetCellContent(0, 2, Me.T1_4)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox1)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox3)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox5)
        Me.Table1.Body.SetCellContent(1, 0, Me.T1_5)
        Me.Table1.Body.SetCellContent(1, 1, Me.T1_6)
        Me.Table1.Body.SetCellContent(1, 2, Me.TextBox13)
        Me.Table1.Body.SetCellContent(1, 3, Me.TextBox15)
        Me.Table1.Body.SetCellContent(1, 4, Me.T1_1)
        Me.Table1.Body.SetCellContent(1, 5, Me.TextBox7)
        Me.Table1.RowGroups.Add(New Telerik.Reporting.TableGroup() With {.Name = "DetailGroup"})
        Me.Table1.RowGroups(0).Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.T1_2, Me.T1_3, Me.T1_4, Me.TextBox1, Me.TextBox3, Me.TextBox5, Me.T1_5, Me.T1_6, Me.TextBox13, Me.TextBox15, Me.T1_1, Me.TextBox7})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table1.Name = "Table1"
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18R), Telerik.Reporting.Drawing.Unit.Cm(1.2R))
        Me.T1_2.Name = "T1_2"
        Me.T1_3.Name = "T1_3"
        Me.T1_4.Name = "T1_4"
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox5.Name = "TextBox5"
        Me.T1_5.Name = "T1_5"
        Me.T1_6.Name = "T1_6"
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox15.Name = "TextBox15"
        Me.T1_1.Name = "T1_1"
        Me.TextBox7.Name = "TextBox7"
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3R)))
        Me.Table2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table2.Body.SetCellContent(0, 0, Me.T2_2)
        Me.Table2.Body.SetCellContent(0, 1, Me.T2_3)
        Me.Table2.Body.SetCellContent(0, 2, Me.T2_4)
        Me.Table2.Body.SetCellContent(0, 3, Me.T2_5)
        Me.Table2.Body.SetCellContent(0, 4, Me.T2_6)
        Me.Table2.Body.SetCellContent(0, 5, Me.T2_1)
        Me.Table2.Body.SetCellContent(1, 0, Me.TextBox11)
        Me.Table2.Body.SetCellContent(1, 1, Me.TextBox12)
        Me.Table2.Body.SetCellContent(1, 2, Me.TextBox14)
        Me.Table2.Body.SetCellContent(1, 3, Me.TextBox16)
        Me.Table2.Body.SetCellContent(1, 4, Me.TextBox17)
        Me.Table2.Body.SetCellContent(1, 5, Me.TextBox18)
        Me.Table2.RowGroups.Add(New Telerik.Reporting.TableGroup() With {.Name = "DetailGroup"})
        Me.Table2.RowGroups(0).Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        Me.Table2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.T2_2, Me.T2_3, Me.T2_4, Me.T2_5, Me.T2_6, Me.T2_1, Me.TextBox11, Me.TextBox12, Me.TextBox14, Me.TextBox16, Me.TextBox17, Me.TextBox18})
        Me.Table2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.2R))
        Me.Table2.Name = "Table2"
        Me.Table2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18R), Telerik.Reporting.Drawing.Unit.Cm(1.2R))
        Me.T2_2.Name = "T2_2"
        Me.T2_3.Name = "T2_3"
        Me.T2_4.Name = "T2_4"
        Me.T2_5.Name = "T2_5"
        Me.T2_6.Name = "T2_6"
        Me.T2_1.Name = "T2_1"
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox18.Name = "TextBox18"
        Me.ct_groupCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.4R))
        Me.ct_groupCaptionTextBox.Name = "ct_groupCaptionTextBox"
        Me.ct_groupCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.ct_groupCaptionTextBox.Value = "ct_group"
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(2.4R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.8R), Telerik.Reporting.Drawing.Unit.Cm(2.4R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3R)))
        Me.Table3.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table3.Body.SetCellContent(0, 0, Me.T3_2)
        Me.Table3.Body.SetCellContent(0, 1, Me.T3_1)
        Me.Table3.Body.SetCellContent(0, 2, Me.TextBox21)
        Me.Table3.Body.SetCellContent(0, 3, Me.TextBox24)
        Me.Table3.Body.SetCellContent(0, 4, Me.TextBox6)
        Me.Table3.RowGroups.Add(New Telerik.Reporting.TableGroup() With {.Name = "DetailGroup"})
        Me.Table3.RowGroups(0).Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        Me.Table3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.T3_2, Me.T3_1, Me.TextBox21, Me.TextBox24, Me.TextBox6})
        Me.Table3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3R))
        Me.Table3.Name = "Table3"
        Me.Table3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T3_2.Name = "T3_2"
        Me.T3_1.Name = "T3_1"
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox6.Name = "TextBox6"
        Me.Txt_Em_name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.6R))
        Me.Txt_Em_name.Name = "Txt_Em_name"
        Me.Txt_Em_name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.Txt_Em_add.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(3.6R))
        Me.Txt_Em_add.Name = "Txt_Em_add"
        Me.Txt_Em_add.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.8R), Telerik.Reporting.Drawing.Unit.Cm(3.6R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.Txt_Em_phone.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(3.6R))
        Me.Txt_Em_phone.Name = "Txt_Em_phone"
        Me.Txt_Em_phone.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(4.2R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.Txt_Em_dateofbirth.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(4.2R))
        Me.Txt_Em_dateofbirth.Name = "Txt_Em_dateofbirth"
        Me.Txt_Em_dateofbirth.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.8R), Telerik.Reporting.Drawing.Unit.Cm(4.2R))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.Txt_Em_email.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(4.2R))
        Me.Txt_Em_email.Name = "Txt_Em_email"
        Me.Txt_Em_email.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(4.8R))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(4.8R))
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.Txt_Em_smartid.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.8R), Telerik.Reporting.Drawing.Unit.Cm(4.8R))
        Me.Txt_Em_smartid.Name = "Txt_Em_smartid"
        Me.Txt_Em_smartid.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.Txt_Em_issue.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(4.8R))
        Me.Txt_Em_issue.Name = "Txt_Em_issue"
        Me.Txt_Em_issue.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(5.4R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(5.4R))
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.8R), Telerik.Reporting.Drawing.Unit.Cm(5.4R))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.CheckBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(5.4R))
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.CheckBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(6R))
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.CheckBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(6R))
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.CheckBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.8R), Telerik.Reporting.Drawing.Unit.Cm(6R))
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.Txt_Em_child.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(6R))
        Me.Txt_Em_child.Name = "Txt_Em_child"
        Me.Txt_Em_child.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(6.6R))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.Txt_Em_drive_id.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(6.6R))
        Me.Txt_Em_drive_id.Name = "Txt_Em_drive_id"
        Me.Txt_Em_drive_id.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.8R), Telerik.Reporting.Drawing.Unit.Cm(6.6R))
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.Txt_Em_drive_end.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(6.6R))
        Me.Txt_Em_drive_end.Name = "Txt_Em_drive_end"
        Me.Txt_Em_drive_end.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(7.2R))
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.Txt_Em_Division.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(7.2R))
        Me.Txt_Em_Division.Name = "Txt_Em_Division"
        Me.Txt_Em_Division.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.8R), Telerik.Reporting.Drawing.Unit.Cm(7.2R))
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.Txt_Em_salary.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(7.2R))
        Me.Txt_Em_salary.Name = "Txt_Em_salary"
        Me.Txt_Em_salary.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(7.8R))
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.Txt_Em_job_start.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(7.8R))
        Me.Txt_Em_job_start.Name = "Txt_Em_job_start"
        Me.Txt_Em_job_start.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.8R), Telerik.Reporting.Drawing.Unit.Cm(7.8R))
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.Txt_Em_bookname.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(7.8R))
        Me.Txt_Em_bookname.Name = "Txt_Em_bookname"
        Me.Txt_Em_bookname.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox49.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(8.4R))
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.Txt_Em_booknumber.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(8.4R))
        Me.Txt_Em_booknumber.Name = "Txt_Em_booknumber"
        Me.Txt_Em_booknumber.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox47.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.8R), Telerik.Reporting.Drawing.Unit.Cm(8.4R))
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.Txt_Em_bankname.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(8.4R))
        Me.Txt_Em_bankname.Name = "Txt_Em_bankname"
        Me.Txt_Em_bankname.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox45.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(9R))
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox51.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(9R))
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txt_shop_add.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.8R), Telerik.Reporting.Drawing.Unit.Cm(9R))
        Me.txt_shop_add.Name = "txt_shop_add"
        Me.txt_shop_add.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txt_shop_name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(9R))
        Me.txt_shop_name.Name = "txt_shop_name"
        Me.txt_shop_name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(9.6R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(9.6R))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(2R))
        Me.PictureBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.4R), Telerik.Reporting.Drawing.Unit.Cm(9.6R))
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(2R))
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.4R), Telerik.Reporting.Drawing.Unit.Cm(9.6R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(11.6R))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(11.6R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.8R), Telerik.Reporting.Drawing.Unit.Cm(11.6R))
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(11.6R))
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(12.2R))
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(12.2R))
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.8R), Telerik.Reporting.Drawing.Unit.Cm(12.2R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(12.2R))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.SqlDataSource1.ConnectionString = "ElvoVio._0._0.My.MySettings.DatabaseControlNorravia"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.Txt_Em_child_M.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(12.8R))
        Me.Txt_Em_child_M.Name = "Txt_Em_child_M"
        Me.Txt_Em_child_M.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.Txt_Em_child_F.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(12.8R))
        Me.Txt_Em_child_F.Name = "Txt_Em_child_F"
        Me.Txt_Em_child_F.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox44.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.8R), Telerik.Reporting.Drawing.Unit.Cm(12.8R))
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox46.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(12.8R))
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox48.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(13.4R))
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox50.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(13.4R))
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.pageFooterSection1, Me.pageHeaderSection1, Me.ReportHeaderSection1})
        Me.Name = "Preview_Emproyee"
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(18R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
