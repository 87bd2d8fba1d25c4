Partial Class fAbonosVenta
    Inherits DevExpress.XtraEditors.XtraForm

End Class
