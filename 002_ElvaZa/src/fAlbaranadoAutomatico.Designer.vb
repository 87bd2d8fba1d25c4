<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fAlbaranadoAutomatico
    Inherits DevExpress.XtraEditors.XtraForm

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

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fAlbaranadoAutomatico))
        Me.gvAlbaranesLineas = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAlbLinTempCodigo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlbLinDescripcion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlbLinCantidad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlbLinPrecio = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlbLinDto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlbLinTempNeto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlbLinRecargoEquivalencia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlbLinPendiente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.dgAlbaranes = New DevExpress.XtraGrid.GridControl()
        Me.bsAlbaranesVenta = New System.Windows.Forms.BindingSource(Me.components)
        Me.AlbaranesVentaDS1 = New EnlaceDatos.AlbaranesVentaDS()
        Me.gvAlbaranes = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAlbCodigo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlbClienteID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlbNombreComercial = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlbFechaAlta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlbTempAgente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlbTempFormaPago = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlbTempImporteTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltxtPrecio = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.PedidosDS1 = New EnlaceDatos.PedidosDS()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.dtDesde = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.dtHasta = New DevExpress.XtraEditors.DateEdit()
        Me.chkAgruparPedidos = New DevExpress.XtraEditors.CheckEdit()
        Me.dgPedidosLineas = New DevExpress.XtraGrid.GridControl()
        Me.bsPedidosLineas = New System.Windows.Forms.BindingSource(Me.components)
        Me.gvPedidosLineas = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colTempValida = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkTempValida = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colTempCodigo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescripcion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrecio = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtPrecio = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colDto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTempNeto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTempCantidadServida = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRecargoEquivalencia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkRecargoEquivalencia = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colFechaEntrega = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTempPedido = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnMarcarTodo = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDesmarcarTodo = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblServidoParcialmente = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.pnlNavegacion = New System.Windows.Forms.Panel()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsbCancelar = New System.Windows.Forms.ToolStripButton()
        Me.tsbAlbaranar = New System.Windows.Forms.ToolStripButton()
        Me.lblNumTotal = New System.Windows.Forms.ToolStripLabel()
        CType(Me.gvAlbaranesLineas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgAlbaranes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsAlbaranesVenta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlbaranesVentaDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvAlbaranes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.coltxtPrecio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PedidosDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.dtDesde.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDesde.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtHasta.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtHasta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAgruparPedidos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgPedidosLineas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsPedidosLineas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvPedidosLineas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTempValida, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrecio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkRecargoEquivalencia, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.pnlNavegacion.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'gvAlbaranesLineas
        '
        Me.gvAlbaranesLineas.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAlbLinTempCodigo, Me.colAlbLinDescripcion, Me.colAlbLinCantidad, Me.colAlbLinPrecio, Me.colAlbLinDto, Me.colAlbLinTempNeto, Me.colAlbLinRecargoEquivalencia, Me.colAlbLinPendiente})
        Me.gvAlbaranesLineas.GridControl = Me.dgAlbaranes
        Me.gvAlbaranesLineas.Name = "gvAlbaranesLineas"
        Me.gvAlbaranesLineas.OptionsBehavior.Editable = False
        Me.gvAlbaranesLineas.OptionsDetail.ShowDetailTabs = False
        Me.gvAlbaranesLineas.OptionsView.ShowGroupPanel = False
        '
        'colAlbLinTempCodigo
        '
        Me.colAlbLinTempCodigo.Caption = "Artículo"
        Me.colAlbLinTempCodigo.FieldName = "TempCodigo"
        Me.colAlbLinTempCodigo.Name = "colAlbLinTempCodigo"
        Me.colAlbLinTempCodigo.OptionsColumn.FixedWidth = True
        Me.colAlbLinTempCodigo.Visible = True
        Me.colAlbLinTempCodigo.VisibleIndex = 0
        Me.colAlbLinTempCodigo.Width = 142
        '
        'colAlbLinDescripcion
        '
        Me.colAlbLinDescripcion.Caption = "Descripción"
        Me.colAlbLinDescripcion.FieldName = "Descripcion"
        Me.colAlbLinDescripcion.Name = "colAlbLinDescripcion"
        Me.colAlbLinDescripcion.Visible = True
        Me.colAlbLinDescripcion.VisibleIndex = 1
        '
        'colAlbLinCantidad
        '
        Me.colAlbLinCantidad.Caption = "Cantidad"
        Me.colAlbLinCantidad.FieldName = "Cantidad"
        Me.colAlbLinCantidad.Name = "colAlbLinCantidad"
        Me.colAlbLinCantidad.OptionsColumn.FixedWidth = True
        Me.colAlbLinCantidad.Visible = True
        Me.colAlbLinCantidad.VisibleIndex = 2
        Me.colAlbLinCantidad.Width = 70
        '
        'colAlbLinPrecio
        '
        Me.colAlbLinPrecio.Caption = "Precio"
        Me.colAlbLinPrecio.FieldName = "Precio"
        Me.colAlbLinPrecio.Name = "colAlbLinPrecio"
        Me.colAlbLinPrecio.OptionsColumn.FixedWidth = True
        Me.colAlbLinPrecio.Visible = True
        Me.colAlbLinPrecio.VisibleIndex = 3
        Me.colAlbLinPrecio.Width = 70
        '
        'colAlbLinDto
        '
        Me.colAlbLinDto.Caption = "Dto"
        Me.colAlbLinDto.FieldName = "Dto"
        Me.colAlbLinDto.Name = "colAlbLinDto"
        Me.colAlbLinDto.OptionsColumn.FixedWidth = True
        Me.colAlbLinDto.Visible = True
        Me.colAlbLinDto.VisibleIndex = 4
        Me.colAlbLinDto.Width = 70
        '
        'colAlbLinTempNeto
        '
        Me.colAlbLinTempNeto.Caption = "Neto"
        Me.colAlbLinTempNeto.FieldName = "TempNeto"
        Me.colAlbLinTempNeto.Name = "colAlbLinTempNeto"
        Me.colAlbLinTempNeto.OptionsColumn.FixedWidth = True
        Me.colAlbLinTempNeto.Visible = True
        Me.colAlbLinTempNeto.VisibleIndex = 5
        Me.colAlbLinTempNeto.Width = 70
        '
        'colAlbLinRecargoEquivalencia
        '
        Me.colAlbLinRecargoEquivalencia.Caption = "R. Equiv."
        Me.colAlbLinRecargoEquivalencia.FieldName = "RecargoEquivalencia"
        Me.colAlbLinRecargoEquivalencia.Name = "colAlbLinRecargoEquivalencia"
        Me.colAlbLinRecargoEquivalencia.OptionsColumn.FixedWidth = True
        Me.colAlbLinRecargoEquivalencia.Visible = True
        Me.colAlbLinRecargoEquivalencia.VisibleIndex = 7
        Me.colAlbLinRecargoEquivalencia.Width = 65
        '
        'colAlbLinPendiente
        '
        Me.colAlbLinPendiente.Caption = "Pendiente"
        Me.colAlbLinPendiente.FieldName = "TempPendiente"
        Me.colAlbLinPendiente.Name = "colAlbLinPendiente"
        Me.colAlbLinPendiente.OptionsColumn.FixedWidth = True
        Me.colAlbLinPendiente.Visible = True
        Me.colAlbLinPendiente.VisibleIndex = 6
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
        Me.dgAlbaranes.Location = New System.Drawing.Point(6, 20)
        Me.dgAlbaranes.MainView = Me.gvAlbaranes
        Me.dgAlbaranes.Name = "dgAlbaranes"
        Me.dgAlbaranes.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.coltxtPrecio})
        Me.dgAlbaranes.Size = New System.Drawing.Size(832, 90)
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
        Me.AlbaranesVentaDS1.ColumnaOrdenacion = "FechaAlta"
        Me.AlbaranesVentaDS1.ColumnasMantenimiento = CType(resources.GetObject("AlbaranesVentaDS1.ColumnasMantenimiento"), System.Collections.ArrayList)
        Me.AlbaranesVentaDS1.DataSetName = "AlbaranesVentaDS"
        Me.AlbaranesVentaDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.AlbaranesVentaDS1.TablaMantenimiento = Me.AlbaranesVentaDS1.Albaranes_Venta
        Me.AlbaranesVentaDS1.TipoOrdenacionColumna = EnlaceDatos.IMantenimiento.TipoOrdenacion.Descendente
        '
        'gvAlbaranes
        '
        Me.gvAlbaranes.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAlbCodigo, Me.colAlbClienteID, Me.colAlbNombreComercial, Me.colAlbFechaAlta, Me.colAlbTempAgente, Me.colAlbTempFormaPago, Me.colAlbTempImporteTotal})
        Me.gvAlbaranes.GridControl = Me.dgAlbaranes
        Me.gvAlbaranes.Name = "gvAlbaranes"
        Me.gvAlbaranes.OptionsBehavior.Editable = False
        Me.gvAlbaranes.OptionsCustomization.AllowQuickHideColumns = False
        Me.gvAlbaranes.OptionsDetail.ShowDetailTabs = False
        Me.gvAlbaranes.OptionsMenu.EnableColumnMenu = False
        Me.gvAlbaranes.OptionsView.ShowGroupPanel = False
        '
        'colAlbCodigo
        '
        Me.colAlbCodigo.Caption = "Nº Albaran"
        Me.colAlbCodigo.FieldName = "Codigo"
        Me.colAlbCodigo.Name = "colAlbCodigo"
        Me.colAlbCodigo.OptionsColumn.FixedWidth = True
        Me.colAlbCodigo.Visible = True
        Me.colAlbCodigo.VisibleIndex = 0
        Me.colAlbCodigo.Width = 84
        '
        'colAlbClienteID
        '
        Me.colAlbClienteID.Caption = "Nº Cliente"
        Me.colAlbClienteID.FieldName = "ClienteID"
        Me.colAlbClienteID.Name = "colAlbClienteID"
        Me.colAlbClienteID.OptionsColumn.FixedWidth = True
        Me.colAlbClienteID.Visible = True
        Me.colAlbClienteID.VisibleIndex = 1
        Me.colAlbClienteID.Width = 73
        '
        'colAlbNombreComercial
        '
        Me.colAlbNombreComercial.Caption = "Nombre Comercial"
        Me.colAlbNombreComercial.FieldName = "NombreComercial"
        Me.colAlbNombreComercial.Name = "colAlbNombreComercial"
        Me.colAlbNombreComercial.Visible = True
        Me.colAlbNombreComercial.VisibleIndex = 3
        Me.colAlbNombreComercial.Width = 307
        '
        'colAlbFechaAlta
        '
        Me.colAlbFechaAlta.Caption = "Fecha"
        Me.colAlbFechaAlta.FieldName = "FechaAlta"
        Me.colAlbFechaAlta.Name = "colAlbFechaAlta"
        Me.colAlbFechaAlta.OptionsColumn.FixedWidth = True
        Me.colAlbFechaAlta.Visible = True
        Me.colAlbFechaAlta.VisibleIndex = 2
        Me.colAlbFechaAlta.Width = 76
        '
        'colAlbTempAgente
        '
        Me.colAlbTempAgente.Caption = "Agente"
        Me.colAlbTempAgente.FieldName = "TempAgente"
        Me.colAlbTempAgente.Name = "colAlbTempAgente"
        Me.colAlbTempAgente.OptionsColumn.FixedWidth = True
        Me.colAlbTempAgente.Visible = True
        Me.colAlbTempAgente.VisibleIndex = 4
        Me.colAlbTempAgente.Width = 179
        '
        'colAlbTempFormaPago
        '
        Me.colAlbTempFormaPago.Caption = "Forma de Pago"
        Me.colAlbTempFormaPago.FieldName = "TempFormaPago"
        Me.colAlbTempFormaPago.Name = "colAlbTempFormaPago"
        Me.colAlbTempFormaPago.OptionsColumn.FixedWidth = True
        Me.colAlbTempFormaPago.Visible = True
        Me.colAlbTempFormaPago.VisibleIndex = 5
        Me.colAlbTempFormaPago.Width = 120
        '
        'colAlbTempImporteTotal
        '
        Me.colAlbTempImporteTotal.Caption = "Importe"
        Me.colAlbTempImporteTotal.FieldName = "TempImporteTotal"
        Me.colAlbTempImporteTotal.Name = "colAlbTempImporteTotal"
        Me.colAlbTempImporteTotal.OptionsColumn.FixedWidth = True
        Me.colAlbTempImporteTotal.Visible = True
        Me.colAlbTempImporteTotal.VisibleIndex = 6
        Me.colAlbTempImporteTotal.Width = 100
        '
        'coltxtPrecio
        '
        Me.coltxtPrecio.AutoHeight = False
        Me.coltxtPrecio.Name = "coltxtPrecio"
        '
        'PedidosDS1
        '
        Me.PedidosDS1.CampoCabecera = "Codigo"
        Me.PedidosDS1.ColumnaAgrupacion = ""
        Me.PedidosDS1.ColumnaDevolver = "IDPedido"
        Me.PedidosDS1.ColumnaOrdenacion = "FechaAlta"
        Me.PedidosDS1.ColumnasMantenimiento = CType(resources.GetObject("PedidosDS1.ColumnasMantenimiento"), System.Collections.ArrayList)
        Me.PedidosDS1.DataSetName = "PedidosDS"
        Me.PedidosDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.PedidosDS1.TablaMantenimiento = Me.PedidosDS1.Pedidos
        Me.PedidosDS1.TipoOrdenacionColumna = EnlaceDatos.IMantenimiento.TipoOrdenacion.Descendente
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.TableLayoutPanel1)
        Me.GroupBox1.Controls.Add(Me.dgPedidosLineas)
        Me.GroupBox1.Controls.Add(Me.btnMarcarTodo)
        Me.GroupBox1.Controls.Add(Me.btnDesmarcarTodo)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(844, 463)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Selección de Pedidos"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.00001!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(6, 20)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(832, 39)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.LabelControl1)
        Me.Panel1.Controls.Add(Me.dtDesde)
        Me.Panel1.Controls.Add(Me.LabelControl2)
        Me.Panel1.Controls.Add(Me.dtHasta)
        Me.Panel1.Controls.Add(Me.chkAgruparPedidos)
        Me.Panel1.Location = New System.Drawing.Point(158, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(515, 32)
        Me.Panel1.TabIndex = 25
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(10, 10)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(30, 13)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Desde"
        '
        'dtDesde
        '
        Me.dtDesde.EditValue = Nothing
        Me.dtDesde.Location = New System.Drawing.Point(46, 6)
        Me.dtDesde.Name = "dtDesde"
        Me.dtDesde.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtDesde.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtDesde.Size = New System.Drawing.Size(100, 20)
        Me.dtDesde.TabIndex = 0
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(181, 10)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(28, 13)
        Me.LabelControl2.TabIndex = 3
        Me.LabelControl2.Text = "Hasta"
        '
        'dtHasta
        '
        Me.dtHasta.EditValue = Nothing
        Me.dtHasta.Location = New System.Drawing.Point(215, 6)
        Me.dtHasta.Name = "dtHasta"
        Me.dtHasta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtHasta.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtHasta.Size = New System.Drawing.Size(100, 20)
        Me.dtHasta.TabIndex = 1
        '
        'chkAgruparPedidos
        '
        Me.chkAgruparPedidos.EditValue = True
        Me.chkAgruparPedidos.Location = New System.Drawing.Point(353, 7)
        Me.chkAgruparPedidos.Name = "chkAgruparPedidos"
        Me.chkAgruparPedidos.Properties.Caption = "Agrupar Pedidos al Generar"
        Me.chkAgruparPedidos.Size = New System.Drawing.Size(151, 19)
        Me.chkAgruparPedidos.TabIndex = 2
        '
        'dgPedidosLineas
        '
        Me.dgPedidosLineas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgPedidosLineas.DataSource = Me.bsPedidosLineas
        Me.dgPedidosLineas.Location = New System.Drawing.Point(6, 65)
        Me.dgPedidosLineas.MainView = Me.gvPedidosLineas
        Me.dgPedidosLineas.Name = "dgPedidosLineas"
        Me.dgPedidosLineas.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chkTempValida, Me.chkRecargoEquivalencia, Me.txtPrecio})
        Me.dgPedidosLineas.Size = New System.Drawing.Size(832, 363)
        Me.dgPedidosLineas.TabIndex = 1
        Me.dgPedidosLineas.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvPedidosLineas})
        '
        'bsPedidosLineas
        '
        Me.bsPedidosLineas.DataMember = "Pedidos_Lineas"
        Me.bsPedidosLineas.DataSource = Me.PedidosDS1
        '
        'gvPedidosLineas
        '
        Me.gvPedidosLineas.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTempValida, Me.colTempCodigo, Me.colDescripcion, Me.colCantidad, Me.colPrecio, Me.colDto, Me.colTempNeto, Me.colTempCantidadServida, Me.colRecargoEquivalencia, Me.colFechaEntrega, Me.colTempPedido})
        Me.gvPedidosLineas.GridControl = Me.dgPedidosLineas
        Me.gvPedidosLineas.GroupCount = 1
        Me.gvPedidosLineas.Name = "gvPedidosLineas"
        Me.gvPedidosLineas.OptionsCustomization.AllowQuickHideColumns = False
        Me.gvPedidosLineas.OptionsMenu.EnableColumnMenu = False
        Me.gvPedidosLineas.OptionsView.ShowGroupPanel = False
        Me.gvPedidosLineas.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colTempPedido, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colTempValida
        '
        Me.colTempValida.ColumnEdit = Me.chkTempValida
        Me.colTempValida.FieldName = "TempValida"
        Me.colTempValida.Name = "colTempValida"
        Me.colTempValida.OptionsColumn.FixedWidth = True
        Me.colTempValida.Visible = True
        Me.colTempValida.VisibleIndex = 0
        Me.colTempValida.Width = 50
        '
        'chkTempValida
        '
        Me.chkTempValida.AutoHeight = False
        Me.chkTempValida.Name = "chkTempValida"
        '
        'colTempCodigo
        '
        Me.colTempCodigo.Caption = "Artículo"
        Me.colTempCodigo.FieldName = "TempCodigo"
        Me.colTempCodigo.Name = "colTempCodigo"
        Me.colTempCodigo.OptionsColumn.AllowEdit = False
        Me.colTempCodigo.OptionsColumn.FixedWidth = True
        Me.colTempCodigo.Visible = True
        Me.colTempCodigo.VisibleIndex = 1
        Me.colTempCodigo.Width = 142
        '
        'colDescripcion
        '
        Me.colDescripcion.Caption = "Descripcion"
        Me.colDescripcion.FieldName = "Descripcion"
        Me.colDescripcion.Name = "colDescripcion"
        Me.colDescripcion.OptionsColumn.AllowEdit = False
        Me.colDescripcion.Visible = True
        Me.colDescripcion.VisibleIndex = 2
        Me.colDescripcion.Width = 286
        '
        'colCantidad
        '
        Me.colCantidad.Caption = "Cantidad"
        Me.colCantidad.FieldName = "Cantidad"
        Me.colCantidad.Name = "colCantidad"
        Me.colCantidad.OptionsColumn.AllowEdit = False
        Me.colCantidad.OptionsColumn.FixedWidth = True
        Me.colCantidad.Visible = True
        Me.colCantidad.VisibleIndex = 3
        Me.colCantidad.Width = 70
        '
        'colPrecio
        '
        Me.colPrecio.Caption = "Precio"
        Me.colPrecio.ColumnEdit = Me.txtPrecio
        Me.colPrecio.FieldName = "Precio"
        Me.colPrecio.Name = "colPrecio"
        Me.colPrecio.OptionsColumn.AllowEdit = False
        Me.colPrecio.OptionsColumn.FixedWidth = True
        Me.colPrecio.Visible = True
        Me.colPrecio.VisibleIndex = 4
        Me.colPrecio.Width = 70
        '
        'txtPrecio
        '
        Me.txtPrecio.AutoHeight = False
        Me.txtPrecio.Name = "txtPrecio"
        '
        'colDto
        '
        Me.colDto.Caption = "Dto"
        Me.colDto.FieldName = "Dto"
        Me.colDto.Name = "colDto"
        Me.colDto.OptionsColumn.AllowEdit = False
        Me.colDto.OptionsColumn.FixedWidth = True
        Me.colDto.Visible = True
        Me.colDto.VisibleIndex = 5
        Me.colDto.Width = 70
        '
        'colTempNeto
        '
        Me.colTempNeto.Caption = "Neto"
        Me.colTempNeto.FieldName = "TempNeto"
        Me.colTempNeto.Name = "colTempNeto"
        Me.colTempNeto.OptionsColumn.AllowEdit = False
        Me.colTempNeto.OptionsColumn.FixedWidth = True
        Me.colTempNeto.Visible = True
        Me.colTempNeto.VisibleIndex = 6
        Me.colTempNeto.Width = 70
        '
        'colTempCantidadServida
        '
        Me.colTempCantidadServida.Caption = "Servido"
        Me.colTempCantidadServida.FieldName = "TempCantidadServida"
        Me.colTempCantidadServida.Name = "colTempCantidadServida"
        Me.colTempCantidadServida.OptionsColumn.AllowEdit = False
        Me.colTempCantidadServida.OptionsColumn.FixedWidth = True
        Me.colTempCantidadServida.Visible = True
        Me.colTempCantidadServida.VisibleIndex = 7
        Me.colTempCantidadServida.Width = 70
        '
        'colRecargoEquivalencia
        '
        Me.colRecargoEquivalencia.Caption = "R. Equiv."
        Me.colRecargoEquivalencia.ColumnEdit = Me.chkRecargoEquivalencia
        Me.colRecargoEquivalencia.FieldName = "RecargoEquivalencia"
        Me.colRecargoEquivalencia.Name = "colRecargoEquivalencia"
        Me.colRecargoEquivalencia.OptionsColumn.AllowEdit = False
        Me.colRecargoEquivalencia.OptionsColumn.FixedWidth = True
        Me.colRecargoEquivalencia.Visible = True
        Me.colRecargoEquivalencia.VisibleIndex = 9
        Me.colRecargoEquivalencia.Width = 65
        '
        'chkRecargoEquivalencia
        '
        Me.chkRecargoEquivalencia.AutoHeight = False
        Me.chkRecargoEquivalencia.Name = "chkRecargoEquivalencia"
        '
        'colFechaEntrega
        '
        Me.colFechaEntrega.Caption = "Entrega"
        Me.colFechaEntrega.FieldName = "FechaEntrega"
        Me.colFechaEntrega.Name = "colFechaEntrega"
        Me.colFechaEntrega.OptionsColumn.AllowEdit = False
        Me.colFechaEntrega.OptionsColumn.FixedWidth = True
        Me.colFechaEntrega.Visible = True
        Me.colFechaEntrega.VisibleIndex = 8
        Me.colFechaEntrega.Width = 70
        '
        'colTempPedido
        '
        Me.colTempPedido.Caption = "Nº Pedido"
        Me.colTempPedido.FieldName = "TempPedido"
        Me.colTempPedido.Name = "colTempPedido"
        '
        'btnMarcarTodo
        '
        Me.btnMarcarTodo.Location = New System.Drawing.Point(6, 434)
        Me.btnMarcarTodo.Name = "btnMarcarTodo"
        Me.btnMarcarTodo.Size = New System.Drawing.Size(96, 23)
        Me.btnMarcarTodo.TabIndex = 2
        Me.btnMarcarTodo.Text = "Marcar Todo"
        '
        'btnDesmarcarTodo
        '
        Me.btnDesmarcarTodo.Location = New System.Drawing.Point(108, 434)
        Me.btnDesmarcarTodo.Name = "btnDesmarcarTodo"
        Me.btnDesmarcarTodo.Size = New System.Drawing.Size(96, 23)
        Me.btnDesmarcarTodo.TabIndex = 3
        Me.btnDesmarcarTodo.Text = "Desmarcar Todo"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.lblServidoParcialmente)
        Me.GroupBox2.Controls.Add(Me.LabelControl3)
        Me.GroupBox2.Controls.Add(Me.dgAlbaranes)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 481)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(844, 142)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Resultados"
        '
        'lblServidoParcialmente
        '
        Me.lblServidoParcialmente.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblServidoParcialmente.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblServidoParcialmente.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblServidoParcialmente.Location = New System.Drawing.Point(6, 116)
        Me.lblServidoParcialmente.Name = "lblServidoParcialmente"
        Me.lblServidoParcialmente.Size = New System.Drawing.Size(42, 20)
        Me.lblServidoParcialmente.TabIndex = 27
        '
        'LabelControl3
        '
        Me.LabelControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl3.Location = New System.Drawing.Point(55, 119)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(100, 13)
        Me.LabelControl3.TabIndex = 26
        Me.LabelControl3.Text = "Servido Parcialmente"
        '
        'pnlNavegacion
        '
        Me.pnlNavegacion.Controls.Add(Me.ToolStrip1)
        Me.pnlNavegacion.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlNavegacion.Location = New System.Drawing.Point(0, 629)
        Me.pnlNavegacion.Name = "pnlNavegacion"
        Me.pnlNavegacion.Size = New System.Drawing.Size(868, 25)
        Me.pnlNavegacion.TabIndex = 53
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbCancelar, Me.tsbAlbaranar, Me.lblNumTotal})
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
        'tsbAlbaranar
        '
        Me.tsbAlbaranar.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbAlbaranar.Image = My.Resources.Resources.imgAlbaran
        Me.tsbAlbaranar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbAlbaranar.Name = "tsbAlbaranar"
        Me.tsbAlbaranar.Size = New System.Drawing.Size(114, 22)
        Me.tsbAlbaranar.Text = "Albaranar Pedidos"
        '
        'lblNumTotal
        '
        Me.lblNumTotal.Name = "lblNumTotal"
        Me.lblNumTotal.Size = New System.Drawing.Size(0, 22)
        '
        'fAlbaranadoAutomatico
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(868, 654)
        Me.Controls.Add(Me.pnlNavegacion)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "fAlbaranadoAutomatico"
        Me.Text = "fAlbaranadoAutomatico"
        CType(Me.gvAlbaranesLineas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgAlbaranes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsAlbaranesVenta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlbaranesVentaDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvAlbaranes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.coltxtPrecio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PedidosDS1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.dtDesde.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDesde.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtHasta.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtHasta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAgruparPedidos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgPedidosLineas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsPedidosLineas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvPedidosLineas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTempValida, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrecio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkRecargoEquivalencia, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.pnlNavegacion.ResumeLayout(False)
        Me.pnlNavegacion.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkAgruparPedidos As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents dtHasta As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtDesde As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents pnlNavegacion As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbCancelar As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbAlbaranar As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblNumTotal As System.Windows.Forms.ToolStripLabel
    Friend WithEvents btnMarcarTodo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDesmarcarTodo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PedidosDS1 As EnlaceDatos.PedidosDS
    Friend WithEvents AlbaranesVentaDS1 As EnlaceDatos.AlbaranesVentaDS
    Friend WithEvents bsAlbaranesVenta As System.Windows.Forms.BindingSource
    Friend WithEvents bsPedidosLineas As System.Windows.Forms.BindingSource
    Friend WithEvents dgPedidosLineas As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvPedidosLineas As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colDescripcion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCantidad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrecio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaEntrega As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempCantidadServida As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempNeto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempValida As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempPedido As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRecargoEquivalencia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempCodigo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkTempValida As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents txtPrecio As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents chkRecargoEquivalencia As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents dgAlbaranes As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvAlbaranesLineas As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colAlbLinTempCodigo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlbLinDescripcion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlbLinCantidad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlbLinPrecio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlbLinDto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlbLinTempNeto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlbLinRecargoEquivalencia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvAlbaranes As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colAlbCodigo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlbClienteID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlbNombreComercial As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlbFechaAlta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlbTempAgente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlbTempFormaPago As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlbTempImporteTotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltxtPrecio As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents colAlbLinPendiente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblServidoParcialmente As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
