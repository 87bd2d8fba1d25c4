Partial Public Class fClientes
    Inherits DevExpress.XtraEditors.XtraForm

End Class
