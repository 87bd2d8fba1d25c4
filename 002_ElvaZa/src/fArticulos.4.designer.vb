Partial Class fArticulos
    Inherits DevExpress.XtraEditors.XtraForm

End Class
