Partial Public Class fProveedores
    Inherits DevExpress.XtraEditors.XtraForm

End Class
