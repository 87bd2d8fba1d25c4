Partial Class fPedidos
    Inherits DevExpress.XtraEditors.XtraForm

End Class
