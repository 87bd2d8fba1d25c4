Imports EnlaceDatos
Imports System.Windows.Forms
Imports DevExpress.XtraGrid.Columns


Partial Public Class fAlbaranesVenta
    Inherits DevExpress.XtraEditors.XtraForm

End Class
