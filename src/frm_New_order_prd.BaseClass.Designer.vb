Partial Class frm_New_order_prd
    Inherits DevExpress.XtraEditors.XtraForm

End Class
