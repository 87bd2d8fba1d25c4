Partial Class fProveedores
    Inherits DevExpress.XtraEditors.XtraForm

End Class
