Partial Class frm_insert_Mouney
    Inherits DevExpress.XtraEditors.XtraForm

End Class
