Partial Class frm_receipt_selece_fom_Bil
    Inherits DevExpress.XtraEditors.XtraForm

End Class
