Partial Class Frm_main
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

End Class
