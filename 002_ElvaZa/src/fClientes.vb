' Declares the designer half of a DevExpress XtraForm: grid columns, repository editors, typed
' datasets, binding sources, lookups, tab pages and parameter text boxes, all as Friend WithEvents
' fields. Because of WithEvents, any method with a Handles clause on one of these fields is bound
' to whatever instance the field holds, and is rewired if the field is reassigned. The two private
' ArrayList fields at the end are the only non-designer state, and they start as Nothing.
Imports ElvaZa.Aplicacion
Imports ElvaZa.Aplicacion.Base.GestorDocumental

Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors

Imports EnlaceDatos
Imports EnlaceDatos.Accesorios
Imports EnlaceDatos.Accesorios._4D
Imports EnlaceDatos.Sistema.Windows

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fClientes
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Sales-grid columns. A GridColumn belongs to one view, and its ColumnEdit property can point
    ''' at a repository item such as coltxtVentasPrecio or chkAcumulable to change how its cells are
    ''' edited.
    ''' </summary>
    Friend WithEvents colVentasSujetoID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVentasPrecio As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A repository item is an editor template rather than a live control, so one instance can
    ''' serve every cell of any column that references it.
    ''' </summary>
    Friend WithEvents coltxtVentasPrecio As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents colVentasDto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVentasFechaInicio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVentasFechaFin As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVentasCantidad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVentasAcumulable As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A typed dataset paired with a BindingSource. The BindingSource tracks the current row and
    ''' raises change notifications that bound controls follow.
    ''' </summary>
    Friend WithEvents TarifasDS1 As EnlaceDatos.TarifasDS
    Friend WithEvents bsTarifas As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' A check-edit repository item renders a boolean cell as a checkbox instead of text.
    ''' </summary>
    Friend WithEvents chkAcumulable As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colVentasTempFamilia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVentasTempSubFamilia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVentasTempArticulo As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A button-edit repository item raises ButtonClick on the item itself, so one handler covers
    ''' every row's cell.
    ''' </summary>
    Friend WithEvents btnTempFamilia As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents btnTempSubFamilia As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents btnTempArticulo As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    ''' <summary>
    ''' A NavBarControl holds groups and groups hold items. Clicking an item raises LinkClicked on
    ''' that NavBarItem.
    ''' </summary>
    Friend WithEvents nbAlertas As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents nbgAlertas As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents nbiEfectos As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents nbiPedidos As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents txtPortes As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtImporteSinPortes As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkRecargoEquivalencia As DevExpress.XtraEditors.CheckEdit
    ''' <summary>
    ''' Three separate text edits, not one list, so each is bound and validated on its own.
    ''' </summary>
    Friend WithEvents txtDiaPago1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDiaPago3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDiaPago2 As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' The DXErrorProvider shows an icon beside an editor whenever SetError is given non-empty text
    ''' for it. It shows errors but does not stop input or saving.
    ''' </summary>
    Friend WithEvents DxErrorProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider
    ''' <summary>
    ''' For a LookUpEdit, EditValue holds the value-member key, while the visible text comes from
    ''' the display member of the list behind it. An EditValue with no match shows no text.
    ''' </summary>
    Friend WithEvents cboFormasPago As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl34 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboAgente As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl35 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Each lookup has a dataset feeding a BindingSource, and the BindingSource is what the lookup
    ''' lists from.
    ''' </summary>
    Friend WithEvents bsAgentes As System.Windows.Forms.BindingSource
    Friend WithEvents AgentesDS1 As EnlaceDatos.AgentesDS
    Friend WithEvents bsFormasPago As System.Windows.Forms.BindingSource
    Friend WithEvents FormasPagoDS1 As EnlaceDatos.FormasPagoDS
    Friend WithEvents txtCtaContable As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl36 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnDigitoControl As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkClienteSinIva As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents tpDocumentos As DevExpress.XtraTab.XtraTabPage
    ''' <summary>
    ''' A RadioGroup's EditValue is the Value of the chosen item, and changing it raises
    ''' EditValueChanged.
    ''' </summary>
    Friend WithEvents rbDocumentos As DevExpress.XtraEditors.RadioGroup
    ''' <summary>
    ''' Three GridControl and GridView pairs. The GridView owns the columns and the row events, and
    ''' the GridControl only hosts it.
    ''' </summary>
    Friend WithEvents dgPedidos As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvPedidos As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents dgFacturas As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvFacturas As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents dgAlbaranes As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvAlbaranes As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PedidosDS1 As EnlaceDatos.PedidosDS
    Friend WithEvents AlbaranesVentaDS1 As EnlaceDatos.AlbaranesVentaDS
    Friend WithEvents FacturasVentaDS1 As EnlaceDatos.FacturasVentaDS
    ''' <summary>
    ''' Binding sources for the order and delivery grids. No BindingSource field for invoices is
    ''' declared here.
    ''' </summary>
    Friend WithEvents bsPedidos As System.Windows.Forms.BindingSource
    Friend WithEvents bsAlbaranes As System.Windows.Forms.BindingSource
    Friend WithEvents txtMovil As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents bsClientesDirecciones As System.Windows.Forms.BindingSource
    Friend WithEvents chkPredeterminada As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnBIC As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtBIC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnIBAN As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtIBAN As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents tpParametrizables As DevExpress.XtraTab.XtraTabPage
    ''' <summary>
    ''' Nine numbered text edit and label pairs on one tab. Each TextEdit is paired with the
    ''' LabelControl of the same number.
    ''' </summary>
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
    Friend WithEvents lblLogoInformes As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' A LookUpEdit over bsLogoEmpresa, which in turn wraps LogosEmpresasDS1.
    ''' </summary>
    Friend WithEvents cboLogoInforme As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents bsLogoEmpresa As System.Windows.Forms.BindingSource
    Friend WithEvents LogosEmpresasDS1 As EnlaceDatos.LogosEmpresasDS

    ''' <summary>
    ''' An untyped ArrayList, so elements come back as Object and need casting when read. It has no
    ''' New here, so it stays Nothing until it is assigned, and calling Add before then throws.
    ''' </summary>
    Private _IDPedidosPendientes As ArrayList
    ''' <summary>
    ''' Same rules as the list above: untyped and Nothing until assigned.
    ''' </summary>
    Private _IDEfectosImpagados As ArrayList

End Class
