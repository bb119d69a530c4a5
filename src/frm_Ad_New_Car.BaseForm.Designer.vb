Partial Class frm_Ad_New_Car
    Inherits DevExpress.XtraEditors.XtraForm

End Class
