Partial Class frm_Save_Money
    Inherits DevExpress.XtraEditors.XtraForm

End Class
