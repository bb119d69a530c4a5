Partial Public Class Print_Preview_cash_bill
    Inherits Telerik.Reporting.Report

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents labelsGroupHeaderSection As Telerik.Reporting.GroupHeaderSection

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents labelsGroupFooterSection As Telerik.Reporting.GroupFooterSection

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents pageHeader As Telerik.Reporting.PageHeaderSection

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents pageFooter As Telerik.Reporting.PageFooterSection

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents reportHeader As Telerik.Reporting.ReportHeaderSection

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents reportFooter As Telerik.Reporting.ReportFooterSection

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents detail As Telerik.Reporting.DetailSection

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents Panel6 As Telerik.Reporting.Panel

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents txt_shop_detail As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents txt_shop_name As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents txt_shop_add2 As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents txt_shop_taxid As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents txt_shop_phone_email As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents txt_shop_add As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox54 As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox55 As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents Txt_Title_Bill_TH As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents Txt_Title_Bill_EN As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents Panel5 As Telerik.Reporting.Panel

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents Panel_suppiler As Telerik.Reporting.Panel

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox39 As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents Panel3 As Telerik.Reporting.Panel

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents Panel2 As Telerik.Reporting.Panel

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents p_IDCaptionTextBox As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents Panel1 As Telerik.Reporting.Panel

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents p_IDDataTextBox As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox65 As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents Txt_Price As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox43 As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox44 As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox45 As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents Lbl_EM_Pay As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents txt_total_price_Grand As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox48 As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents txt_discountAmount As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents txt_total_priceNext As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents txt_vatAmount As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents txt_total_price As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox56 As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox58 As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox59 As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox46 As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox53 As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox52 As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox51 As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox50 As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox

    <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
End Class
