' Declares an empty class with the DevExpress editor types in scope.
Imports DevExpress.XtraEditors

Public Class frm_New_Customer_Ad_Line_QRCode
End Class
