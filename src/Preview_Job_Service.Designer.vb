Partial Class Preview_Job_Service
    Inherits Telerik.Reporting.Report

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents labelsGroupHeaderSection As Telerik.Reporting.GroupHeaderSection

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents labelsGroupFooterSection As Telerik.Reporting.GroupFooterSection

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents pageHeader As Telerik.Reporting.PageHeaderSection

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents pageFooter As Telerik.Reporting.PageFooterSection

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents reportHeader As Telerik.Reporting.ReportHeaderSection

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents titleTextBox As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents bil_IDCaptionTextBox As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents bil_IDDataTextBox As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents eM_NameCaptionTextBox As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents eM_NameDataTextBox As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents reportFooter As Telerik.Reporting.ReportFooterSection

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents detail As Telerik.Reporting.DetailSection

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents Txt_Barcode128 As Telerik.Reporting.Barcode

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox39 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox40 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents Barcode1 As Telerik.Reporting.Barcode

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox43 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox44 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox45 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox46 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox47 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox48 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox49 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox50 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox51 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox52 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox53 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox54 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox55 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox56 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox57 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox58 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox59 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox60 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox61 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox62 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox63 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox64 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox65 As Telerik.Reporting.TextBox
End Class
