' Partial designer class for a DevExpress XtraForm: it declares the binding sources, grid controls
' and columns, tab pages, buttons, an error provider and nine text-edit/label pairs that the form
' binds to data. The constructor builds the form. Dispose releases the designer's component
' container before the base form. A Cargando flag starts True in every new instance.
Imports AGI.Documento.Aplicacion.Procesos
Imports AGI.Documento.Aplicacion

Imports AGI.Presup.Aplicacion.Procesos
Imports AGI.Presup.Aplicacion
Imports AGI.Presup.Aplicacion.Documentos

Imports AGI.Almacen.Aplicacion.Procesos
Imports AGI.Almacen.Aplicacion
Imports AGI.Almacen.Aplicacion.Documentos

Imports AGI.Factura.Aplicacion.Procesos
Imports AGI.Factura.Aplicacion

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fFacturasVenta

 Inherits DevExpress.XtraEditors.XtraForm


#Region " Código generado por el Diseñador de Windows Forms "

    Public Sub New()
        ' The XtraForm base constructor runs first. VB then runs field initializers such as
        ' Cargando = True, and only after that InitializeComponent, so any event raised while the
        ' controls are being built already sees Cargando as True.
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components can be Nothing, and AndAlso skips the call in that case. Managed components
        ' are released only on an explicit dispose (disposing True), not from a finalizer.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs whatever disposing is, so the base form always releases its own resources
        ' after the container.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets event handlers attach to these fields with Handles clauses. Each
    ''' BindingSource sits between a data source and the controls bound to it, so swapping its
    ''' DataSource rebinds every control that uses it.
    ''' </summary>
    Friend WithEvents bsFacturasVenta As System.Windows.Forms.BindingSource
    Friend WithEvents bsBasesImponibles As System.Windows.Forms.BindingSource
    Friend WithEvents bsAlbaranesVenta As System.Windows.Forms.BindingSource
    Friend WithEvents bsAgentes As System.Windows.Forms.BindingSource
    Friend WithEvents bsFormasPago As System.Windows.Forms.BindingSource
    Friend WithEvents bsVariacionesFinancieras As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' One GridControl is declared with two GridView fields, gvAlbaranes and gvAlbaranesLineas.
    ''' Their GridColumn fields only describe columns, and what each column shows comes from its
    ''' FieldName binding.
    ''' </summary>
    Friend WithEvents dgAlbaranes As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvAlbaranes As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colAlbCodigo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlbClienteID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlbFechaAlta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlbNombreComercial As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlbTempAgente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlbTempFormaPago As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlbTempImporteTotal As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' DXErrorProvider shows error icons next to editors. Its messages are set per control or come
    ''' from the bound data.
    ''' </summary>
    Friend WithEvents DxErrorProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider
    ''' <summary>
    ''' A RepositoryItemTextEdit is an in-place editor definition for grid cells. It does nothing by
    ''' itself until a column's ColumnEdit points to it.
    ''' </summary>
    Friend WithEvents coltxtPrecio As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents gvAlbaranesLineas As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colAlbLinTempCodigo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlbLinDescripcion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlbLinCantidad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlbLinPrecio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlbLinDto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlbLinTempNeto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlbLinRecargoEquivalencia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBaseImponible As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIVA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRecargoEquivalencia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colImporteIVA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colImporteRecargo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblCobrada As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraTabControl2 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tpAlbaranes As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tpObservaciones As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents txtObservaciones As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents btnAñadirAlbaran As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEliminarAlbaran As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDireccion As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBusquedaCompleta As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' This toolbar button is a standard WinForms ToolStripButton, unlike the DevExpress controls
    ''' around it, so it only works inside a ToolStrip.
    ''' </summary>
    Friend WithEvents tsbPrevisualizar As System.Windows.Forms.ToolStripButton
    Friend WithEvents tpParametrizables As DevExpress.XtraTab.XtraTabPage
    ''' <summary>
    ''' The txtParam/lblParam pairs are declared out of numeric order. Declaration order does not
    ''' affect their layout or behaviour.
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

#End Region


#Region "Declaraciones"

    ''' <summary>
    ''' Cargando is True when the form is built and nothing shown here sets it False. Code that
    ''' checks it gets True until some other code clears it.
    ''' </summary>
    Dim Cargando As Boolean = True


#End Region

End Class
