Partial Class frm_New_Quotation_prd
    Inherits DevExpress.XtraEditors.XtraForm

End Class
