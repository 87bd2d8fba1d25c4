<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fArticulos
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer
    Friend WithEvents pnlNavegacion As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbCancelar As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbGrabar As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblNumTotal As System.Windows.Forms.ToolStripLabel
    Friend WithEvents pnlNavBar As System.Windows.Forms.Panel
    Friend WithEvents DataNavigator1 As DevExpress.XtraEditors.DataNavigator
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtCodigo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents linkArticulo As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents cboIVA As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Ivads1 As EnlaceDatos.IVADS
    Friend WithEvents bsIVA As System.Windows.Forms.BindingSource
    Friend WithEvents txtTempFamilia As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTempSubFamilia As DevExpress.XtraEditors.TextEdit
    Friend WithEvents linkTempSubFamilia As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents linkProveedorID As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents chkTrazable As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ArticulosDS1 As EnlaceDatos.ArticulosDS
    Friend WithEvents bsArticulos As System.Windows.Forms.BindingSource
    Friend WithEvents DxErrorProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider
    Friend WithEvents txtObservaciones As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents linkTempProveedor As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents xtpTarifas As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents xtpExistencias As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents colcboTarifas As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents bsAlmacen As System.Windows.Forms.BindingSource
    Friend WithEvents dgAlmacen As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvAlmacen As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colArticuloID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempCodigoArticulo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempDescripcionArticulo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUbicacion1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUbicacion2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUbicacion3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUbicacion4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLote As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCaducidad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStock As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempSubFamiliaID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempEliminada As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblEliminado As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblAñadido As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblModificado As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents EstadoAlmacenDS1 As EnlaceDatos.EstadoAlmacenDS
    Friend WithEvents dgTarifasCompra As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvTarifasCompra As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents bsTarifasCompra As System.Windows.Forms.BindingSource
    Friend WithEvents TarifasDS1 As EnlaceDatos.TarifasDS
    Friend WithEvents colComprasIDTarifa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colComprasTipoTarifaID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colComprasArticuloID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colComprasFamiliaID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colComprasSubFamiliaID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colComprasZonaVentasID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colComprasSectorID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colComprasSujetoID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colComprasPrecio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colComprasDto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colComprasFechaInicio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colComprasFechaFin As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colComprasCantidadMin As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colComprasAcumulable As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dgTarifasVenta As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvTarifasVenta As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colVentasIDTarifa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVentasTipoTarifaID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVentasArticuloID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVentasFamiliaID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVentasSubFamiliaID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVentasZonaVentasID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVentasSectorID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVentasSujetoID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVentasPrecio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVentasDto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVentasFechaInicio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVentasFechaFin As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVentasCantidad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVentasAcumulable As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents bsTarifasVenta As System.Windows.Forms.BindingSource
    Friend WithEvents coltxtComprasPrecio As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents coltxtVentasPrecio As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents chkAcumulableCompras As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents chkAcumulableVentas As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colComprasFormaTarifaID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcboFormaTarifasID As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents FormasTarifasDS1 As EnlaceDatos.FormasTarifasDS
    Friend WithEvents bsFormasTarifasCompra As System.Windows.Forms.BindingSource
    Friend WithEvents bsFormasTarifasVenta As System.Windows.Forms.BindingSource
    Friend WithEvents colVentasFormaTarifaID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcboFormaTarifaIDVenta As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents btnAñadirLinea As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEliminarLinea As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents txtcolUbicacion1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents txtcolUbicacion2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents txtcolUbicacion3 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents txtcolUbicacion4 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents dgCodigosBarras As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvCodigosBarras As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents XtraTabControl2 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tpObservaciones As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tpCodigosBarras As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents bsCodigosBarras As System.Windows.Forms.BindingSource
    Friend WithEvents colCodBarrasIDCodigoBarras As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCodBarrasArticuloID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCodBarrasCodigoBarras As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnImprimirEtiqueta As System.Windows.Forms.ToolStripButton
    Friend WithEvents txtDescripcion As DevExpress.XtraEditors.MemoExEdit
    Friend WithEvents txtCodigoProveedor As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkObsoleto As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnBusquedaCompleta As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ToolTipController1 As DevExpress.Utils.ToolTipController
    Friend WithEvents tpParametrizables As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents txtParam9 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblParam9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtParam8 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblParam8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtParam7 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblParam7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtParam6 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblParam6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtParam5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblParam5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtParam4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblParam4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtParam3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblParam3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtParam2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblParam2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtParam1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblParam1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtUbicacion4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblUbicacion4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtUbicacion3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblUbicacion3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtUbicacion2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblUbicacion2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtUbicacion1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblUbicacion1 As DevExpress.XtraEditors.LabelControl
End Class
