<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fFacturacionAutomatica
    Inherits DevExpress.XtraEditors.XtraForm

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fFacturacionAutomatica))
        Me.gvAlbaranesLineas = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colTempCodigo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescripcion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrecio = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTempNeto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTempPendiente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRecargoEquivalencia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.dgAlbaranes = New DevExpress.XtraGrid.GridControl()
        Me.bsAlbaranesVenta = New System.Windows.Forms.BindingSource(Me.components)
        Me.AlbaranesVentaDS1 = New EnlaceDatos.AlbaranesVentaDS()
        Me.gvAlbaranes = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colTempValida = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodigo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClienteID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaAlta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreComercial = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTempAgente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTempFormaPago = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTempImporteTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.dtDesde = New DevExpress.XtraEditors.DateEdit()
        Me.dtFechaFactura = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.cboFormasPago = New DevExpress.XtraEditors.LookUpEdit()
        Me.bsFormasPago = New System.Windows.Forms.BindingSource(Me.components)
        Me.FormasPagoDS1 = New EnlaceDatos.FormasPagoDS()
        Me.dtHasta = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.linkClienteDesde = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.linkClienteIDHasta = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.linkClienteIDDesde = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.linkClienteHasta = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.btnMarcarTodo = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDesmarcarTodo = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.dgFacturas = New DevExpress.XtraGrid.GridControl()
        Me.bsFacturasVenta = New System.Windows.Forms.BindingSource(Me.components)
        Me.FacturasVentaDS1 = New EnlaceDatos.FacturasVentaDS()
        Me.gvFacturas = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colFacCodigo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFacFecha = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFacClienteID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFacNombreComercial = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFacTempImporteTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFacTempFormaPago = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFacTempAgente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.pnlNavegacion = New System.Windows.Forms.Panel()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsbCancelar = New System.Windows.Forms.ToolStripButton()
        Me.tsbFacturar = New System.Windows.Forms.ToolStripButton()
        Me.lblNumTotal = New System.Windows.Forms.ToolStripLabel()
        CType(Me.gvAlbaranesLineas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgAlbaranes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsAlbaranesVenta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlbaranesVentaDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvAlbaranes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.dtDesde.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDesde.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFechaFactura.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFechaFactura.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboFormasPago.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsFormasPago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FormasPagoDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtHasta.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtHasta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkClienteDesde.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkClienteIDHasta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkClienteIDDesde.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkClienteHasta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.dgFacturas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsFacturasVenta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FacturasVentaDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvFacturas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNavegacion.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'gvAlbaranesLineas
        '
        Me.gvAlbaranesLineas.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTempCodigo, Me.colDescripcion, Me.colCantidad, Me.colPrecio, Me.colDto, Me.colTempNeto, Me.colTempPendiente, Me.colRecargoEquivalencia})
        Me.gvAlbaranesLineas.GridControl = Me.dgAlbaranes
        Me.gvAlbaranesLineas.Name = "gvAlbaranesLineas"
        Me.gvAlbaranesLineas.OptionsDetail.ShowDetailTabs = False
        Me.gvAlbaranesLineas.OptionsView.ShowGroupPanel = False
        '
        'colTempCodigo
        '
        Me.colTempCodigo.Caption = "Artículo"
        Me.colTempCodigo.FieldName = "TempCodigo"
        Me.colTempCodigo.Name = "colTempCodigo"
        Me.colTempCodigo.OptionsColumn.FixedWidth = True
        Me.colTempCodigo.OptionsColumn.ReadOnly = True
        Me.colTempCodigo.Visible = True
        Me.colTempCodigo.VisibleIndex = 0
        Me.colTempCodigo.Width = 142
        '
        'colDescripcion
        '
        Me.colDescripcion.Caption = "Descripción"
        Me.colDescripcion.FieldName = "Descripcion"
        Me.colDescripcion.Name = "colDescripcion"
        Me.colDescripcion.OptionsColumn.ReadOnly = True
        Me.colDescripcion.Visible = True
        Me.colDescripcion.VisibleIndex = 1
        Me.colDescripcion.Width = 391
        '
        'colCantidad
        '
        Me.colCantidad.Caption = "Cantidad"
        Me.colCantidad.FieldName = "Cantidad"
        Me.colCantidad.Name = "colCantidad"
        Me.colCantidad.OptionsColumn.FixedWidth = True
        Me.colCantidad.OptionsColumn.ReadOnly = True
        Me.colCantidad.Visible = True
        Me.colCantidad.VisibleIndex = 2
        Me.colCantidad.Width = 70
        '
        'colPrecio
        '
        Me.colPrecio.Caption = "Precio"
        Me.colPrecio.FieldName = "Precio"
        Me.colPrecio.Name = "colPrecio"
        Me.colPrecio.OptionsColumn.FixedWidth = True
        Me.colPrecio.OptionsColumn.ReadOnly = True
        Me.colPrecio.Visible = True
        Me.colPrecio.VisibleIndex = 3
        Me.colPrecio.Width = 70
        '
        'colDto
        '
        Me.colDto.Caption = "Dto"
        Me.colDto.FieldName = "Dto"
        Me.colDto.Name = "colDto"
        Me.colDto.OptionsColumn.FixedWidth = True
        Me.colDto.OptionsColumn.ReadOnly = True
        Me.colDto.Visible = True
        Me.colDto.VisibleIndex = 4
        Me.colDto.Width = 70
        '
        'colTempNeto
        '
        Me.colTempNeto.Caption = "Neto"
        Me.colTempNeto.FieldName = "TempNeto"
        Me.colTempNeto.Name = "colTempNeto"
        Me.colTempNeto.OptionsColumn.FixedWidth = True
        Me.colTempNeto.OptionsColumn.ReadOnly = True
        Me.colTempNeto.Visible = True
        Me.colTempNeto.VisibleIndex = 5
        Me.colTempNeto.Width = 70
        '
        'colTempPendiente
        '
        Me.colTempPendiente.Caption = "Pendiente"
        Me.colTempPendiente.FieldName = "TempPendiente"
        Me.colTempPendiente.Name = "colTempPendiente"
        Me.colTempPendiente.OptionsColumn.FixedWidth = True
        Me.colTempPendiente.OptionsColumn.ReadOnly = True
        '
        'colRecargoEquivalencia
        '
        Me.colRecargoEquivalencia.Caption = "R. Equiv."
        Me.colRecargoEquivalencia.FieldName = "RecargoEquivalencia"
        Me.colRecargoEquivalencia.Name = "colRecargoEquivalencia"
        Me.colRecargoEquivalencia.OptionsColumn.FixedWidth = True
        Me.colRecargoEquivalencia.OptionsColumn.ReadOnly = True
        Me.colRecargoEquivalencia.Visible = True
        Me.colRecargoEquivalencia.VisibleIndex = 6
        Me.colRecargoEquivalencia.Width = 65
        '
        'dgAlbaranes
        '
        Me.dgAlbaranes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgAlbaranes.DataSource = Me.bsAlbaranesVenta
        GridLevelNode1.LevelTemplate = Me.gvAlbaranesLineas
        GridLevelNode1.RelationName = "FK_Albaranes_Venta_Lineas_Albaranes_Venta"
        Me.dgAlbaranes.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.dgAlbaranes.Location = New System.Drawing.Point(6, 86)
        Me.dgAlbaranes.MainView = Me.gvAlbaranes
        Me.dgAlbaranes.Name = "dgAlbaranes"
        Me.dgAlbaranes.Size = New System.Drawing.Size(832, 343)
        Me.dgAlbaranes.TabIndex = 0
        Me.dgAlbaranes.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvAlbaranes, Me.gvAlbaranesLineas})
        '
        'bsAlbaranesVenta
        '
        Me.bsAlbaranesVenta.DataMember = "Albaranes_Venta"
        Me.bsAlbaranesVenta.DataSource = Me.AlbaranesVentaDS1
        '
        'AlbaranesVentaDS1
        '
        Me.AlbaranesVentaDS1.CampoCabecera = "Codigo"
        Me.AlbaranesVentaDS1.ColumnaAgrupacion = ""
        Me.AlbaranesVentaDS1.ColumnaDevolver = "IDAlbaranVenta"
        Me.AlbaranesVentaDS1.ColumnaOrdenacion = "Codigo"
        Me.AlbaranesVentaDS1.ColumnasMantenimiento = CType(resources.GetObject("AlbaranesVentaDS1.ColumnasMantenimiento"), System.Collections.ArrayList)
        Me.AlbaranesVentaDS1.DataSetName = "AlbaranesVentaDS"
        Me.AlbaranesVentaDS1.EsTPV = False
        Me.AlbaranesVentaDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.AlbaranesVentaDS1.TablaMantenimiento = Me.AlbaranesVentaDS1.Albaranes_Venta
        Me.AlbaranesVentaDS1.TipoOrdenacionColumna = EnlaceDatos.IMantenimiento.TipoOrdenacion.Descendente
        '
        'gvAlbaranes
        '
        Me.gvAlbaranes.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTempValida, Me.colCodigo, Me.colClienteID, Me.colFechaAlta, Me.colNombreComercial, Me.colTempAgente, Me.colTempFormaPago, Me.colTempImporteTotal})
        Me.gvAlbaranes.GridControl = Me.dgAlbaranes
        Me.gvAlbaranes.Name = "gvAlbaranes"
        Me.gvAlbaranes.OptionsCustomization.AllowQuickHideColumns = False
        Me.gvAlbaranes.OptionsDetail.ShowDetailTabs = False
        Me.gvAlbaranes.OptionsMenu.EnableColumnMenu = False
        Me.gvAlbaranes.OptionsView.ShowGroupPanel = False
        Me.gvAlbaranes.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colFechaAlta, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colTempValida
        '
        Me.colTempValida.FieldName = "TempValida"
        Me.colTempValida.Name = "colTempValida"
        Me.colTempValida.OptionsColumn.FixedWidth = True
        Me.colTempValida.Visible = True
        Me.colTempValida.VisibleIndex = 0
        Me.colTempValida.Width = 35
        '
        'colCodigo
        '
        Me.colCodigo.Caption = "Nº Albaran"
        Me.colCodigo.FieldName = "Codigo"
        Me.colCodigo.Name = "colCodigo"
        Me.colCodigo.OptionsColumn.FixedWidth = True
        Me.colCodigo.OptionsColumn.ReadOnly = True
        Me.colCodigo.Visible = True
        Me.colCodigo.VisibleIndex = 1
        Me.colCodigo.Width = 84
        '
        'colClienteID
        '
        Me.colClienteID.Caption = "Nº Cliente"
        Me.colClienteID.FieldName = "ClienteID"
        Me.colClienteID.Name = "colClienteID"
        Me.colClienteID.OptionsColumn.FixedWidth = True
        Me.colClienteID.OptionsColumn.ReadOnly = True
        Me.colClienteID.Visible = True
        Me.colClienteID.VisibleIndex = 2
        Me.colClienteID.Width = 73
        '
        'colFechaAlta
        '
        Me.colFechaAlta.Caption = "Fecha"
        Me.colFechaAlta.FieldName = "FechaAlta"
        Me.colFechaAlta.Name = "colFechaAlta"
        Me.colFechaAlta.OptionsColumn.FixedWidth = True
        Me.colFechaAlta.OptionsColumn.ReadOnly = True
        Me.colFechaAlta.Visible = True
        Me.colFechaAlta.VisibleIndex = 3
        Me.colFechaAlta.Width = 76
        '
        'colNombreComercial
        '
        Me.colNombreComercial.Caption = "Nombre Comercial"
        Me.colNombreComercial.FieldName = "NombreComercial"
        Me.colNombreComercial.Name = "colNombreComercial"
        Me.colNombreComercial.OptionsColumn.ReadOnly = True
        Me.colNombreComercial.Visible = True
        Me.colNombreComercial.VisibleIndex = 4
        Me.colNombreComercial.Width = 296
        '
        'colTempAgente
        '
        Me.colTempAgente.Caption = "Agente"
        Me.colTempAgente.FieldName = "TempAgente"
        Me.colTempAgente.Name = "colTempAgente"
        Me.colTempAgente.OptionsColumn.FixedWidth = True
        Me.colTempAgente.OptionsColumn.ReadOnly = True
        Me.colTempAgente.Visible = True
        Me.colTempAgente.VisibleIndex = 5
        Me.colTempAgente.Width = 179
        '
        'colTempFormaPago
        '
        Me.colTempFormaPago.Caption = "Forma de Pago"
        Me.colTempFormaPago.FieldName = "TempFormaPago"
        Me.colTempFormaPago.Name = "colTempFormaPago"
        Me.colTempFormaPago.OptionsColumn.FixedWidth = True
        Me.colTempFormaPago.OptionsColumn.ReadOnly = True
        Me.colTempFormaPago.Visible = True
        Me.colTempFormaPago.VisibleIndex = 6
        Me.colTempFormaPago.Width = 120
        '
        'colTempImporteTotal
        '
        Me.colTempImporteTotal.Caption = "Importe"
        Me.colTempImporteTotal.FieldName = "TempImporteTotal"
        Me.colTempImporteTotal.Name = "colTempImporteTotal"
        Me.colTempImporteTotal.OptionsColumn.FixedWidth = True
        Me.colTempImporteTotal.OptionsColumn.ReadOnly = True
        Me.colTempImporteTotal.Visible = True
        Me.colTempImporteTotal.VisibleIndex = 7
        Me.colTempImporteTotal.Width = 100
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.TableLayoutPanel1)
        Me.GroupBox1.Controls.Add(Me.dgAlbaranes)
        Me.GroupBox1.Controls.Add(Me.btnMarcarTodo)
        Me.GroupBox1.Controls.Add(Me.btnDesmarcarTodo)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(844, 463)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Selección de Albaranes"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(6, 20)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(832, 60)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.dtDesde)
        Me.Panel1.Controls.Add(Me.dtFechaFactura)
        Me.Panel1.Controls.Add(Me.LabelControl1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.LabelControl2)
        Me.Panel1.Controls.Add(Me.cboFormasPago)
        Me.Panel1.Controls.Add(Me.dtHasta)
        Me.Panel1.Controls.Add(Me.LabelControl13)
        Me.Panel1.Controls.Add(Me.linkClienteDesde)
        Me.Panel1.Controls.Add(Me.linkClienteIDHasta)
        Me.Panel1.Controls.Add(Me.linkClienteIDDesde)
        Me.Panel1.Controls.Add(Me.linkClienteHasta)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(70, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(691, 54)
        Me.Panel1.TabIndex = 0
        '
        'dtDesde
        '
        Me.dtDesde.EditValue = Nothing
        Me.dtDesde.Location = New System.Drawing.Point(50, 4)
        Me.dtDesde.Name = "dtDesde"
        Me.dtDesde.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtDesde.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtDesde.Size = New System.Drawing.Size(100, 20)
        Me.dtDesde.TabIndex = 0
        '
        'dtFechaFactura
        '
        Me.dtFechaFactura.EditValue = Nothing
        Me.dtFechaFactura.Location = New System.Drawing.Point(485, 30)
        Me.dtFechaFactura.Name = "dtFechaFactura"
        Me.dtFechaFactura.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFechaFactura.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtFechaFactura.Size = New System.Drawing.Size(100, 20)
        Me.dtFechaFactura.TabIndex = 5
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(14, 8)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(30, 13)
        Me.LabelControl1.TabIndex = 5
        Me.LabelControl1.Text = "Desde"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(349, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(130, 13)
        Me.Label1.TabIndex = 33
        Me.Label1.Text = "Asignar Fecha de Factura"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(161, 8)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(28, 13)
        Me.LabelControl2.TabIndex = 7
        Me.LabelControl2.Text = "Hasta"
        '
        'cboFormasPago
        '
        Me.cboFormasPago.Location = New System.Drawing.Point(183, 30)
        Me.cboFormasPago.Name = "cboFormasPago"
        Me.cboFormasPago.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboFormasPago.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Descripcion", "Forma de Pago", 60, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cboFormasPago.Properties.DataSource = Me.bsFormasPago
        Me.cboFormasPago.Properties.DisplayMember = "Descripcion"
        Me.cboFormasPago.Properties.NullText = ""
        Me.cboFormasPago.Properties.ValueMember = "IDFormaPago"
        Me.cboFormasPago.Size = New System.Drawing.Size(160, 20)
        Me.cboFormasPago.TabIndex = 4
        '
        'bsFormasPago
        '
        Me.bsFormasPago.DataMember = "Formas_Pago"
        Me.bsFormasPago.DataSource = Me.FormasPagoDS1
        '
        'FormasPagoDS1
        '
        Me.FormasPagoDS1.CampoCabecera = Nothing
        Me.FormasPagoDS1.DataSetName = "FormasPagoDS"
        Me.FormasPagoDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtHasta
        '
        Me.dtHasta.EditValue = Nothing
        Me.dtHasta.Location = New System.Drawing.Point(195, 4)
        Me.dtHasta.Name = "dtHasta"
        Me.dtHasta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtHasta.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtHasta.Size = New System.Drawing.Size(100, 20)
        Me.dtHasta.TabIndex = 1
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(105, 34)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(72, 13)
        Me.LabelControl13.TabIndex = 32
        Me.LabelControl13.Text = "Forma de Pago"
        '
        'linkClienteDesde
        '
        Me.linkClienteDesde.EditValue = "Desde Cliente"
        Me.linkClienteDesde.Location = New System.Drawing.Point(320, 5)
        Me.linkClienteDesde.Name = "linkClienteDesde"
        Me.linkClienteDesde.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkClienteDesde.Properties.Appearance.Options.UseBackColor = True
        Me.linkClienteDesde.Properties.Appearance.Options.UseTextOptions = True
        Me.linkClienteDesde.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.linkClienteDesde.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkClienteDesde.Size = New System.Drawing.Size(75, 18)
        Me.linkClienteDesde.TabIndex = 2
        '
        'linkClienteIDHasta
        '
        Me.linkClienteIDHasta.Location = New System.Drawing.Point(582, 4)
        Me.linkClienteIDHasta.Name = "linkClienteIDHasta"
        Me.linkClienteIDHasta.Properties.ReadOnly = True
        Me.linkClienteIDHasta.Size = New System.Drawing.Size(94, 20)
        Me.linkClienteIDHasta.TabIndex = 5
        '
        'linkClienteIDDesde
        '
        Me.linkClienteIDDesde.Location = New System.Drawing.Point(401, 4)
        Me.linkClienteIDDesde.Name = "linkClienteIDDesde"
        Me.linkClienteIDDesde.Properties.ReadOnly = True
        Me.linkClienteIDDesde.Size = New System.Drawing.Size(94, 20)
        Me.linkClienteIDDesde.TabIndex = 3
        '
        'linkClienteHasta
        '
        Me.linkClienteHasta.EditValue = "Hasta Cliente"
        Me.linkClienteHasta.Location = New System.Drawing.Point(501, 5)
        Me.linkClienteHasta.Name = "linkClienteHasta"
        Me.linkClienteHasta.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkClienteHasta.Properties.Appearance.Options.UseBackColor = True
        Me.linkClienteHasta.Properties.Appearance.Options.UseTextOptions = True
        Me.linkClienteHasta.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.linkClienteHasta.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkClienteHasta.Size = New System.Drawing.Size(75, 18)
        Me.linkClienteHasta.TabIndex = 3
        '
        'btnMarcarTodo
        '
        Me.btnMarcarTodo.Location = New System.Drawing.Point(6, 434)
        Me.btnMarcarTodo.Name = "btnMarcarTodo"
        Me.btnMarcarTodo.Size = New System.Drawing.Size(96, 23)
        Me.btnMarcarTodo.TabIndex = 1
        Me.btnMarcarTodo.Text = "Marcar Todo"
        '
        'btnDesmarcarTodo
        '
        Me.btnDesmarcarTodo.Location = New System.Drawing.Point(108, 434)
        Me.btnDesmarcarTodo.Name = "btnDesmarcarTodo"
        Me.btnDesmarcarTodo.Size = New System.Drawing.Size(96, 23)
        Me.btnDesmarcarTodo.TabIndex = 2
        Me.btnDesmarcarTodo.Text = "Desmarcar Todo"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.dgFacturas)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 481)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(844, 142)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Resultados"
        '
        'dgFacturas
        '
        Me.dgFacturas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgFacturas.DataSource = Me.bsFacturasVenta
        Me.dgFacturas.Location = New System.Drawing.Point(6, 20)
        Me.dgFacturas.MainView = Me.gvFacturas
        Me.dgFacturas.Name = "dgFacturas"
        Me.dgFacturas.Size = New System.Drawing.Size(832, 116)
        Me.dgFacturas.TabIndex = 0
        Me.dgFacturas.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvFacturas, Me.GridView3})
        '
        'bsFacturasVenta
        '
        Me.bsFacturasVenta.DataMember = "Facturas_Venta"
        Me.bsFacturasVenta.DataSource = Me.FacturasVentaDS1
        '
        'FacturasVentaDS1
        '
        Me.FacturasVentaDS1.AlbaranesDS = Nothing
        Me.FacturasVentaDS1.CampoCabecera = "Codigo"
        Me.FacturasVentaDS1.ColumnaAgrupacion = ""
        Me.FacturasVentaDS1.ColumnaDevolver = "IDFacturaVenta"
        Me.FacturasVentaDS1.ColumnaOrdenacion = "Fecha"
        Me.FacturasVentaDS1.ColumnasMantenimiento = CType(resources.GetObject("FacturasVentaDS1.ColumnasMantenimiento"), System.Collections.ArrayList)
        Me.FacturasVentaDS1.DataSetName = "FacturasVentaDS"
        Me.FacturasVentaDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.FacturasVentaDS1.TablaMantenimiento = Me.FacturasVentaDS1.Facturas_Venta
        Me.FacturasVentaDS1.TipoOrdenacionColumna = EnlaceDatos.IMantenimiento.TipoOrdenacion.Descendente
        '
        'gvFacturas
        '
        Me.gvFacturas.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colFacCodigo, Me.colFacFecha, Me.colFacClienteID, Me.colFacNombreComercial, Me.colFacTempImporteTotal, Me.colFacTempFormaPago, Me.colFacTempAgente})
        Me.gvFacturas.GridControl = Me.dgFacturas
        Me.gvFacturas.Name = "gvFacturas"
        Me.gvFacturas.OptionsBehavior.Editable = False
        Me.gvFacturas.OptionsCustomization.AllowQuickHideColumns = False
        Me.gvFacturas.OptionsDetail.ShowDetailTabs = False
        Me.gvFacturas.OptionsMenu.EnableColumnMenu = False
        Me.gvFacturas.OptionsView.ShowDetailButtons = False
        Me.gvFacturas.OptionsView.ShowGroupPanel = False
        Me.gvFacturas.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colFacNombreComercial, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colFacCodigo
        '
        Me.colFacCodigo.Caption = "Código"
        Me.colFacCodigo.FieldName = "Codigo"
        Me.colFacCodigo.Name = "colFacCodigo"
        Me.colFacCodigo.OptionsColumn.FixedWidth = True
        Me.colFacCodigo.OptionsColumn.ReadOnly = True
        Me.colFacCodigo.Visible = True
        Me.colFacCodigo.VisibleIndex = 0
        Me.colFacCodigo.Width = 84
        '
        'colFacFecha
        '
        Me.colFacFecha.Caption = "Fecha"
        Me.colFacFecha.FieldName = "Fecha"
        Me.colFacFecha.Name = "colFacFecha"
        Me.colFacFecha.OptionsColumn.FixedWidth = True
        Me.colFacFecha.OptionsColumn.ReadOnly = True
        Me.colFacFecha.Visible = True
        Me.colFacFecha.VisibleIndex = 2
        Me.colFacFecha.Width = 76
        '
        'colFacClienteID
        '
        Me.colFacClienteID.Caption = "Nº Cliente"
        Me.colFacClienteID.FieldName = "ClienteID"
        Me.colFacClienteID.Name = "colFacClienteID"
        Me.colFacClienteID.OptionsColumn.FixedWidth = True
        Me.colFacClienteID.OptionsColumn.ReadOnly = True
        Me.colFacClienteID.Visible = True
        Me.colFacClienteID.VisibleIndex = 1
        Me.colFacClienteID.Width = 73
        '
        'colFacNombreComercial
        '
        Me.colFacNombreComercial.Caption = "Nombre Comercial"
        Me.colFacNombreComercial.FieldName = "NombreComercial"
        Me.colFacNombreComercial.Name = "colFacNombreComercial"
        Me.colFacNombreComercial.OptionsColumn.ReadOnly = True
        Me.colFacNombreComercial.Visible = True
        Me.colFacNombreComercial.VisibleIndex = 3
        Me.colFacNombreComercial.Width = 449
        '
        'colFacTempImporteTotal
        '
        Me.colFacTempImporteTotal.Caption = "Importe"
        Me.colFacTempImporteTotal.FieldName = "TempImporteTotal"
        Me.colFacTempImporteTotal.Name = "colFacTempImporteTotal"
        Me.colFacTempImporteTotal.OptionsColumn.FixedWidth = True
        Me.colFacTempImporteTotal.OptionsColumn.ReadOnly = True
        Me.colFacTempImporteTotal.Visible = True
        Me.colFacTempImporteTotal.VisibleIndex = 6
        Me.colFacTempImporteTotal.Width = 100
        '
        'colFacTempFormaPago
        '
        Me.colFacTempFormaPago.Caption = "Forma de Pago"
        Me.colFacTempFormaPago.FieldName = "TempFormaPago"
        Me.colFacTempFormaPago.Name = "colFacTempFormaPago"
        Me.colFacTempFormaPago.OptionsColumn.FixedWidth = True
        Me.colFacTempFormaPago.OptionsColumn.ReadOnly = True
        Me.colFacTempFormaPago.Visible = True
        Me.colFacTempFormaPago.VisibleIndex = 5
        Me.colFacTempFormaPago.Width = 120
        '
        'colFacTempAgente
        '
        Me.colFacTempAgente.Caption = "Agente"
        Me.colFacTempAgente.FieldName = "TempAgente"
        Me.colFacTempAgente.Name = "colFacTempAgente"
        Me.colFacTempAgente.OptionsColumn.FixedWidth = True
        Me.colFacTempAgente.OptionsColumn.ReadOnly = True
        Me.colFacTempAgente.Visible = True
        Me.colFacTempAgente.VisibleIndex = 4
        Me.colFacTempAgente.Width = 179
        '
        'GridView3
        '
        Me.GridView3.GridControl = Me.dgFacturas
        Me.GridView3.Name = "GridView3"
        '
        'pnlNavegacion
        '
        Me.pnlNavegacion.Controls.Add(Me.ToolStrip1)
        Me.pnlNavegacion.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlNavegacion.Location = New System.Drawing.Point(0, 629)
        Me.pnlNavegacion.Name = "pnlNavegacion"
        Me.pnlNavegacion.Size = New System.Drawing.Size(868, 25)
        Me.pnlNavegacion.TabIndex = 54
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbCancelar, Me.tsbFacturar, Me.lblNumTotal})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(868, 25)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tsbCancelar
        '
        Me.tsbCancelar.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbCancelar.Image = My.Resources.Resources.imgCancelar
        Me.tsbCancelar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbCancelar.Name = "tsbCancelar"
        Me.tsbCancelar.Size = New System.Drawing.Size(69, 22)
        Me.tsbCancelar.Text = "Cancelar"
        '
        'tsbFacturar
        '
        Me.tsbFacturar.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbFacturar.Image = My.Resources.Resources.imgFactura
        Me.tsbFacturar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbFacturar.Name = "tsbFacturar"
        Me.tsbFacturar.Size = New System.Drawing.Size(119, 22)
        Me.tsbFacturar.Text = "Facturar Albaranes"
        '
        'lblNumTotal
        '
        Me.lblNumTotal.Name = "lblNumTotal"
        Me.lblNumTotal.Size = New System.Drawing.Size(0, 22)
        '
        'fFacturacionAutomatica
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(868, 654)
        Me.Controls.Add(Me.pnlNavegacion)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "fFacturacionAutomatica"
        Me.Text = "fFacturacionAutomatica"
        CType(Me.gvAlbaranesLineas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgAlbaranes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsAlbaranesVenta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlbaranesVentaDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvAlbaranes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.dtDesde.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDesde.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFechaFactura.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFechaFactura.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboFormasPago.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsFormasPago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FormasPagoDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtHasta.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtHasta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkClienteDesde.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkClienteIDHasta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkClienteIDDesde.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkClienteHasta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.dgFacturas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsFacturasVenta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FacturasVentaDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvFacturas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNavegacion.ResumeLayout(False)
        Me.pnlNavegacion.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents dtHasta As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtDesde As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dgAlbaranes As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvAlbaranes As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnMarcarTodo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDesmarcarTodo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents pnlNavegacion As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbCancelar As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbFacturar As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblNumTotal As System.Windows.Forms.ToolStripLabel
    Friend WithEvents dgFacturas As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvFacturas As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents linkClienteIDHasta As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents linkClienteHasta As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents linkClienteIDDesde As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents linkClienteDesde As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents cboFormasPago As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dtFechaFactura As DevExpress.XtraEditors.DateEdit
    Friend WithEvents bsFormasPago As System.Windows.Forms.BindingSource
    Friend WithEvents FormasPagoDS1 As EnlaceDatos.FormasPagoDS
    Friend WithEvents bsAlbaranesVenta As System.Windows.Forms.BindingSource
    Friend WithEvents AlbaranesVentaDS1 As EnlaceDatos.AlbaranesVentaDS
    Friend WithEvents bsFacturasVenta As System.Windows.Forms.BindingSource
    Friend WithEvents FacturasVentaDS1 As EnlaceDatos.FacturasVentaDS
    Friend WithEvents colFacCodigo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFacClienteID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFacFecha As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFacTempImporteTotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFacTempFormaPago As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCodigo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClienteID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaAlta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreComercial As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempFormaPago As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempAgente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempImporteTotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempValida As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvAlbaranesLineas As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colTempCodigo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescripcion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCantidad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrecio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempNeto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempPendiente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRecargoEquivalencia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFacNombreComercial As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFacTempAgente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
