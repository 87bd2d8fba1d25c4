Partial Class fTarifas
    Inherits DevExpress.XtraEditors.XtraForm

End Class
