<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fMontaje
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents pnlNavegacion As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbCancelar As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbGrabar As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblNumTotal As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tsbImprimir As System.Windows.Forms.ToolStripButton
    Friend WithEvents pnlNavBar As System.Windows.Forms.Panel
    Friend WithEvents DataNavigator1 As DevExpress.XtraEditors.DataNavigator
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents txtCodigo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents linkMontaje As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtLote As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents MemoEdit1 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents xtcLineas As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents xtpMaterial As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents xtpObservaciones As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents dgSalida As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvSalida As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents dgEntrada As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvEntrada As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents MontajesDS1 As EnlaceDatos.MontajesDS
    Friend WithEvents bsMontaje As System.Windows.Forms.BindingSource
    Friend WithEvents bsEntradas As System.Windows.Forms.BindingSource
    Friend WithEvents bsSalida As System.Windows.Forms.BindingSource
    Friend WithEvents colIDMontajeLinea1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMontajeID1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colArticuloID1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCantidadSalida As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrecioSalida As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDtoSalida As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEntrada1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescripcionSalida As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempCodigoSalida As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempNetoSalida As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempIDMontajeLinea1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDMontajeLinea As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMontajeID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colArticuloID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCantidadEntrada As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrecioEntrada As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDtoEntrada As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEntrada As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescripcionEntrada As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempCodigoEntrada As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempNetoEntrada As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempIDMontajeLinea As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtColDescripcionSalida As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents btnTempCodigoSalida As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents txtColPrecioSalida As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents xtpMovimientos As DevExpress.XtraTab.XtraTabPage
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
    Friend WithEvents MovimientosAlmacenDS1 As EnlaceDatos.MovimientosAlmacenDS
    Friend WithEvents bsMovimientos As System.Windows.Forms.BindingSource
    Friend WithEvents dtFechaAlta As DevExpress.XtraEditors.DateEdit
    Friend WithEvents btnTaxonomiaEntrada As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnTaxonomiaSalida As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnTempCodigoEntrada As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents txtColDescripcionEntrada As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents txtColPrecioEntrada As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents DxErrorProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider
    Friend WithEvents xtcCabecera As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents xtpDatosGenerales As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents xtpParametrizables As DevExpress.XtraTab.XtraTabPage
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
End Class
