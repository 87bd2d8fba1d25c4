Partial Class fAlbaranesCompra
    Inherits DevExpress.XtraEditors.XtraForm

End Class
