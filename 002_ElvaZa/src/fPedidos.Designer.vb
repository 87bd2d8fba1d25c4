<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fPedidos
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

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cboEstados As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtFechaAlta As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCIF As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNombreComercial As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents linkPedido As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents cboAgente As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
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
    Friend WithEvents txtObservaciones As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents pnlNavegacion As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbCancelar As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbGrabar As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblNumTotal As System.Windows.Forms.ToolStripLabel
    Friend WithEvents pnlNavBar As System.Windows.Forms.Panel
    Friend WithEvents DataNavigator1 As DevExpress.XtraEditors.DataNavigator
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents bsPedidos As System.Windows.Forms.BindingSource
    Friend WithEvents PedidosDS1 As EnlaceDatos.PedidosDS
    Friend WithEvents bsEstadosPedidos As System.Windows.Forms.BindingSource
    Friend WithEvents EstadoPedidoDS1 As EnlaceDatos.EstadoPedidoDS
    Friend WithEvents bsAgentes As System.Windows.Forms.BindingSource
    Friend WithEvents AgentesDS1 As EnlaceDatos.AgentesDS
    Friend WithEvents linkCliente As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents linkClienteID As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents txtRazonSocial As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DxErrorProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider
    Friend WithEvents dgLineas As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvLineas As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents bsPedidosLineas As System.Windows.Forms.BindingSource
    Friend WithEvents colDescripcion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCantidad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrecio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempCantidadServida As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCumplimentada As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempCodigo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempNeto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btncolTempCodigo As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents colArticuloID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltxtPrecio As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents txtCodigo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ToolTipController1 As DevExpress.Utils.ToolTipController
    Friend WithEvents tcPedidos As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tpObservaciones As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tpDatosPedido As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents cboFormasPago As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPortes As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtFechaEntrega As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents bsFormasPago As System.Windows.Forms.BindingSource
    Friend WithEvents FormasPagoDS1 As EnlaceDatos.FormasPagoDS
    Friend WithEvents colFechaEntrega As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents tsbAlbaranar As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbImprimir As System.Windows.Forms.ToolStripButton
    Friend WithEvents txtTempImporteSinPortes As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colRecargoEquivalencia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents rgPortesPagados As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbAlbaranesRelacionados As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents txtcolDescripcion As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
    Friend WithEvents btnDireccion As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBusquedaCompleta As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tsbTaxonomia As System.Windows.Forms.ToolStripButton
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtReferencia As DevExpress.XtraEditors.TextEdit
    Friend WithEvents tpParametrizables As DevExpress.XtraTab.XtraTabPage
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
