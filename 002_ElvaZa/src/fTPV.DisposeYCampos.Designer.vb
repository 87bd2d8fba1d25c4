<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fTPV
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TicketsDS1 As EnlaceDatos.TicketsDS
    Friend WithEvents bsTickets As System.Windows.Forms.BindingSource
    Friend WithEvents btnActivarTicket As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBorrar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBorrarTicket As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCantidad As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCierreCaja As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnFinalizarTicket As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnImprimirTicket As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnInfoArticulo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnMovimientoCaja As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrecio As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnTicketEnEspera As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colPrecioTPV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempNetoIVA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblCaja As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCajero As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCodPostal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblFechaHora As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblFormaPago As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPoblacion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTicket As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTicketsEspera As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tmrCerrarFormulario As System.Windows.Forms.Timer
    Friend WithEvents tmrFechaHora As System.Windows.Forms.Timer
End Class
