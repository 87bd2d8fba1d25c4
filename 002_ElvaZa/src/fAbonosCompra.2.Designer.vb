Partial Class fAbonosCompra
    Inherits DevExpress.XtraEditors.XtraForm

End Class
