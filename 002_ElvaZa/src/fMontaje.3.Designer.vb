Partial Class fMontaje
    Inherits DevExpress.XtraEditors.XtraForm

End Class
