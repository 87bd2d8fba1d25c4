<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fAbonosCompra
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

    Friend WithEvents pnlNavegacion As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbCancelar As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbGrabar As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblNumTotal As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tsbFacturar As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbImprimir As System.Windows.Forms.ToolStripButton
    Friend WithEvents pnlNavBar As System.Windows.Forms.Panel
    Friend WithEvents DataNavigator1 As DevExpress.XtraEditors.DataNavigator
    Friend WithEvents XtraTabControl2 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tpDatosAlbaran As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents cboFormasPago As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents rgPortesPagados As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents txtTempImporteSinPortes As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPortes As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tpObservaciones As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents txtObservaciones As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tpLineas As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents dgLineas As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvLineas As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colArticuloID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempCodigo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btncolTempCodigo As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents colDescripcion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCantidad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrecio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltxtPrecio As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents colDto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempNeto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempRecargoEquivalencia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents tpMovimientos As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents dgMovimientos As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvMovimientos As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colMovIDMovimiento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMovTipoSujetoID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMovTipoDocumentoID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMovArticuloID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMovTempTipoSujeto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMovTempSujeto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMovDocumentoID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMovSujetoID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMovLineaID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMovTipoMovimientoID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMovTempTipoDocumento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMovTempCodigoDocumento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMovTempTipoMovimiento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMovTempCodigoArticulo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMovTempDescripcionArticulo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMovCantidad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMovUbicacion1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMovUbicacion2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMovUbicacion3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMovUbicacion4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMovLote As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMovCaducidad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMovFechaMovimiento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPais As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDireccion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtProvincia As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCodPostal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPoblacion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents linkProveedorID As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents linkProveedor As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents dtFechaAlta As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCIF As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNombreComercial As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtRazonSocial As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCodigo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents linkAbono As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents ToolTipController1 As DevExpress.Utils.ToolTipController
    Friend WithEvents bsFormasPago As System.Windows.Forms.BindingSource
    Friend WithEvents FormasPagoDS1 As EnlaceDatos.FormasPagoDS
    Friend WithEvents bsAlbaranesLineas As System.Windows.Forms.BindingSource
    Friend WithEvents bsAlbaranes As System.Windows.Forms.BindingSource
    Friend WithEvents AlbaranesCompraDS1 As EnlaceDatos.AlbaranesCompraDS
    Friend WithEvents DxErrorProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider
    Friend WithEvents bsMovimientos As System.Windows.Forms.BindingSource
    Friend WithEvents MovimientosAlmacenDS1 As EnlaceDatos.MovimientosAlmacenDS
    Friend WithEvents colTempStock As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtcolDescripcion As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
    Friend WithEvents txtCodigoProveedor As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tsbTaxonomia As System.Windows.Forms.ToolStripButton
End Class
