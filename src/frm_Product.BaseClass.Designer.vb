Partial Class frm_Product
    Inherits DevExpress.XtraEditors.XtraForm

End Class
