Partial Class frm_New_Billing_Note
    Inherits DevExpress.XtraEditors.XtraForm

End Class
