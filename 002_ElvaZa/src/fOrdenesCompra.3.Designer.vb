Partial Class fOrdenesCompra
    Inherits DevExpress.XtraEditors.XtraForm

End Class
