' Declares the fields and lifetime plumbing of a DevExpress XtraForm that presents purchase
' invoice data. It uses typed datasets, each reached through a BindingSource, plus grid columns,
' text editors, labels, tabs and buttons. Every control field is declared WithEvents, so Handles
' clauses can attach event handlers to it. The constructor must build the controls before any of
' them is used. Dispose then releases the components container before the base form cleans up.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fFacturasCompra
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These columns belong to a grid with code, supplier ID, trade name, date, payment method and
    ''' total amount fields.
    ''' </summary>
    Friend WithEvents colAlbCodigo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlbProveedorID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlbNombreComercial As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlbFechaAlta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlbTempFormaPago As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlbTempImporteTotal As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' This repository editor can be shared by several grid columns, so one setup serves all of
    ''' them.
    ''' </summary>
    Friend WithEvents coltxtPrecio As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    ''' <summary>
    ''' These typed datasets are the data sources, and each BindingSource below is the layer that
    ''' controls bind to.
    ''' </summary>
    Friend WithEvents FacturasCompraDS1 As EnlaceDatos.FacturasCompraDS
    Friend WithEvents AlbaranesCompraDS1 As EnlaceDatos.AlbaranesCompraDS
    Friend WithEvents bsFacturasCompra As System.Windows.Forms.BindingSource
    Friend WithEvents bsAlbaranesCompra As System.Windows.Forms.BindingSource
    Friend WithEvents bsBasesImponibles As System.Windows.Forms.BindingSource
    Friend WithEvents FormasPagoDS1 As EnlaceDatos.FormasPagoDS
    Friend WithEvents VariacionesFinancierasDS1 As EnlaceDatos.VariacionesFinancierasDS
    Friend WithEvents bsFormasPago As System.Windows.Forms.BindingSource
    Friend WithEvents bsVariacionesFinancieras As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' The error provider marks editors with validation messages without blocking input.
    ''' </summary>
    Friend WithEvents DxErrorProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider
    Friend WithEvents lblCobrada As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBaseRetencion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtRetencion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTempCuota As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCodigoProveedor As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' The tab control groups the grid buttons, the observations memo and the parameter editors
    ''' onto separate pages.
    ''' </summary>
    Friend WithEvents XtraTabControl2 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tpAlbaranes As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tpObservaciones As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents txtObservaciones As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents btnAñadirAlbaran As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEliminarAlbaran As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBusquedaCompleta As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tpParametrizables As DevExpress.XtraTab.XtraTabPage
    ''' <summary>
    ''' The parameter editors come as nine text and label pairs that are declared out of numeric
    ''' order.
    ''' </summary>
    Friend WithEvents txtParam9 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblParam9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtParam8 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblParam8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtParam7 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblParam7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtParam3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblParam3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtParam2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblParam2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtParam1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblParam1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtParam6 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblParam6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtParam5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblParam5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtParam4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblParam4 As DevExpress.XtraEditors.LabelControl

    ''' <summary>
    ''' Cargando is a private field that already holds True before the constructor body runs;
    ''' nothing shown here changes it.
    ''' </summary>
    Dim Cargando As Boolean = True

    ''' <summary>
    ''' InitializeComponent must come first, because every WithEvents field stays Nothing until it
    ''' is assigned.
    ''' </summary>
    Public Sub New()

        ' Llamada necesaria para el Diseñador de Windows Forms.
        InitializeComponent()

    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container can be Nothing, and managed parts are released only when
        ' disposing is True, not during finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call always runs, so the form's own handle and child controls are released even
        ' when components was Nothing.
        MyBase.Dispose(disposing)
    End Sub

End Class
