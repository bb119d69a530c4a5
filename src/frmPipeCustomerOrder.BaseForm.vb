Partial Public Class frmPipeCustomerOrder
    Inherits DevExpress.XtraEditors.XtraForm

End Class
