Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Partial Class Print_Preview_Gu_RECEIPT
    Inherits Telerik.Reporting.Report

    '''<summary>
    '''SqlDataSource1 component.
    '''</summary>
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource

    '''<summary>
    '''labelsGroupHeaderSection control.
    '''</summary>
    Friend WithEvents labelsGroupHeaderSection As Telerik.Reporting.GroupHeaderSection

    '''<summary>
    '''labelsGroupFooterSection control.
    '''</summary>
    Friend WithEvents labelsGroupFooterSection As Telerik.Reporting.GroupFooterSection

    '''<summary>
    '''pageHeader section.
    '''</summary>
    Friend WithEvents pageHeader As Telerik.Reporting.PageHeaderSection

    '''<summary>
    '''pageFooter section.
    '''</summary>
    Friend WithEvents pageFooter As Telerik.Reporting.PageFooterSection

    '''<summary>
    '''reportHeader section.
    '''</summary>
    Friend WithEvents reportHeader As Telerik.Reporting.ReportHeaderSection

    '''<summary>
    '''reportFooter section.
    '''</summary>
    Friend WithEvents reportFooter As Telerik.Reporting.ReportFooterSection

    '''<summary>
    '''detail section.
    '''</summary>
    Friend WithEvents detail As Telerik.Reporting.DetailSection

    '''<summary>
    '''pageInfoTextBox control.
    '''</summary>
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox17 control.
    '''</summary>
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox34 control.
    '''</summary>
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox37 control.
    '''</summary>
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox2 control.
    '''</summary>
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox50 control.
    '''</summary>
    Friend WithEvents TextBox50 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox45 control.
    '''</summary>
    Friend WithEvents TextBox45 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox4 control.
    '''</summary>
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox16 control.
    '''</summary>
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox32 control.
    '''</summary>
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox33 control.
    '''</summary>
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox

    '''<summary>
    '''PictureBox1 control.
    '''</summary>
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox

    '''<summary>
    '''TextBox5 control.
    '''</summary>
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox6 control.
    '''</summary>
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox54 control.
    '''</summary>
    Friend WithEvents TextBox54 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox55 control.
    '''</summary>
    Friend WithEvents TextBox55 As Telerik.Reporting.TextBox

    '''<summary>
    '''Txt_Barcode128 control.
    '''</summary>
    Friend WithEvents Txt_Barcode128 As Telerik.Reporting.Barcode

    '''<summary>
    '''TextBox1 control.
    '''</summary>
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox3 control.
    '''</summary>
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox

    '''<summary>
    '''Txt_EM_Name_Money control.
    '''</summary>
    Friend WithEvents Txt_EM_Name_Money As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox41 control.
    '''</summary>
    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox40 control.
    '''</summary>
    Friend WithEvents TextBox40 As Telerik.Reporting.TextBox

    '''<summary>
    '''Lbl_EM_RCV_Money control.
    '''</summary>
    Friend WithEvents Lbl_EM_RCV_Money As Telerik.Reporting.TextBox

    '''<summary>
    '''Lbl_EM_Pay control.
    '''</summary>
    Friend WithEvents Lbl_EM_Pay As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox29 control.
    '''</summary>
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox21 control.
    '''</summary>
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox24 control.
    '''</summary>
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox64 control.
    '''</summary>
    Friend WithEvents TextBox64 As Telerik.Reporting.TextBox

    '''<summary>
    '''Txt_Title_Bill_TH control.
    '''</summary>
    Friend WithEvents Txt_Title_Bill_TH As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox14 control.
    '''</summary>
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox18 control.
    '''</summary>
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox19 control.
    '''</summary>
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox20 control.
    '''</summary>
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox22 control.
    '''</summary>
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox23 control.
    '''</summary>
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox

    '''<summary>
    '''p_IDDataTextBox control.
    '''</summary>
    Friend WithEvents p_IDDataTextBox As Telerik.Reporting.TextBox

    '''<summary>
    '''p_IDCaptionTextBox control.
    '''</summary>
    Friend WithEvents p_IDCaptionTextBox As Telerik.Reporting.TextBox

    '''<summary>
    '''Txt_T_GFS_PriceCycle control.
    '''</summary>
    Friend WithEvents Txt_T_GFS_PriceCycle As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox28 control.
    '''</summary>
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox65 control.
    '''</summary>
    Friend WithEvents TextBox65 As Telerik.Reporting.TextBox

    '''<summary>
    '''PictureBox2 control.
    '''</summary>
    Friend WithEvents PictureBox2 As Telerik.Reporting.PictureBox

    '''<summary>
    '''TextBox7 control.
    '''</summary>
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox8 control.
    '''</summary>
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox

    '''<summary>
    '''T_Thai_Bath control.
    '''</summary>
    Friend WithEvents T_Thai_Bath As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox9 control.
    '''</summary>
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox31 control.
    '''</summary>
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox30 control.
    '''</summary>
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox27 control.
    '''</summary>
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox26 control.
    '''</summary>
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox

    '''<summary>
    '''PictureBox3 control.
    '''</summary>
    Friend WithEvents PictureBox3 As Telerik.Reporting.PictureBox

    '''<summary>
    '''TextBox25 control.
    '''</summary>
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox15 control.
    '''</summary>
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox13 control.
    '''</summary>
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox12 control.
    '''</summary>
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox

    '''<summary>
    '''Barcode1 control.
    '''</summary>
    Friend WithEvents Barcode1 As Telerik.Reporting.Barcode

    '''<summary>
    '''TextBox11 control.
    '''</summary>
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox10 control.
    '''</summary>
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox35 control.
    '''</summary>
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox44 control.
    '''</summary>
    Friend WithEvents TextBox44 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox43 control.
    '''</summary>
    Friend WithEvents TextBox43 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox42 control.
    '''</summary>
    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox39 control.
    '''</summary>
    Friend WithEvents TextBox39 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox38 control.
    '''</summary>
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox36 control.
    '''</summary>
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox

    '''<summary>
    '''Txt_EM_Name_Money2 control.
    '''</summary>
    Friend WithEvents Txt_EM_Name_Money2 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox62 control.
    '''</summary>
    Friend WithEvents TextBox62 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox61 control.
    '''</summary>
    Friend WithEvents TextBox61 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox60 control.
    '''</summary>
    Friend WithEvents TextBox60 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox59 control.
    '''</summary>
    Friend WithEvents TextBox59 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox57 control.
    '''</summary>
    Friend WithEvents TextBox57 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox56 control.
    '''</summary>
    Friend WithEvents TextBox56 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox53 control.
    '''</summary>
    Friend WithEvents TextBox53 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox51 control.
    '''</summary>
    Friend WithEvents TextBox51 As Telerik.Reporting.TextBox

    '''<summary>
    '''Txt_T_GFS_PriceCycle2 control.
    '''</summary>
    Friend WithEvents Txt_T_GFS_PriceCycle2 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox47 control.
    '''</summary>
    Friend WithEvents TextBox47 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox46 control.
    '''</summary>
    Friend WithEvents TextBox46 As Telerik.Reporting.TextBox

    '''<summary>
    '''T_Thai_Bath2 control.
    '''</summary>
    Friend WithEvents T_Thai_Bath2 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox58 control.
    '''</summary>
    Friend WithEvents TextBox58 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox52 control.
    '''</summary>
    Friend WithEvents TextBox52 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox49 control.
    '''</summary>
    Friend WithEvents TextBox49 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox48 control.
    '''</summary>
    Friend WithEvents TextBox48 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox67 control.
    '''</summary>
    Friend WithEvents TextBox67 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox66 control.
    '''</summary>
    Friend WithEvents TextBox66 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox69 control.
    '''</summary>
    Friend WithEvents TextBox69 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox68 control.
    '''</summary>
    Friend WithEvents TextBox68 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox71 control.
    '''</summary>
    Friend WithEvents TextBox71 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox70 control.
    '''</summary>
    Friend WithEvents TextBox70 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox77 control.
    '''</summary>
    Friend WithEvents TextBox77 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox76 control.
    '''</summary>
    Friend WithEvents TextBox76 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox75 control.
    '''</summary>
    Friend WithEvents TextBox75 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox74 control.
    '''</summary>
    Friend WithEvents TextBox74 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox73 control.
    '''</summary>
    Friend WithEvents TextBox73 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox72 control.
    '''</summary>
    Friend WithEvents TextBox72 As Telerik.Reporting.TextBox
End Class
