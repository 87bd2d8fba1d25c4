Partial Class fAlbaranesVenta
    Inherits DevExpress.XtraEditors.XtraForm

End Class
