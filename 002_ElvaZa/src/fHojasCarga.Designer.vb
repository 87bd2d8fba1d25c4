<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fHojasCarga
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fHojasCarga))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.linkHojaCarga = New DevExpress.XtraEditors.HyperLinkEdit
        Me.txtCodigo = New DevExpress.XtraEditors.TextEdit
        Me.bsHojasCarga = New System.Windows.Forms.BindingSource(Me.components)
        Me.HojasCargaDS1 = New EnlaceDatos.HojasCargaDS
        Me.chkAlbaranada = New DevExpress.XtraEditors.CheckEdit
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.dtFechaAlta = New DevExpress.XtraEditors.DateEdit
        Me.btnEliminarLinea = New DevExpress.XtraEditors.SimpleButton
        Me.dgHojasCargaLineas = New DevExpress.XtraGrid.GridControl
        Me.bsHojasCargaLineas = New System.Windows.Forms.BindingSource(Me.components)
        Me.gvHojasCargaLineas = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colTempCodigo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTempDescripcion = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTempCodigoPedido = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTempIDCliente = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTempNombreComercial = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTempIDArticulo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTempBalance = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTempStock = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCantidadPrevista = New DevExpress.XtraGrid.Columns.GridColumn
        Me.btnAñadirLinea = New DevExpress.XtraEditors.SimpleButton
        Me.btnSalidaAlmacen = New DevExpress.XtraEditors.SimpleButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.dgMovimientos = New DevExpress.XtraGrid.GridControl
        Me.bsMovimientosAlmacen = New System.Windows.Forms.BindingSource(Me.components)
        Me.MovimientosAlmacenDS1 = New EnlaceDatos.MovimientosAlmacenDS
        Me.gvMovimientos = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colMovIDMovimiento = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMovTipoSujetoID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMovTipoDocumentoID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMovArticuloID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMovTempTipoSujeto = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMovTempSujeto = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMovDocumentoID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMovSujetoID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMovLineaID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMovTipoMovimientoID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMovTempTipoDocumento = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMovTempCodigoDocumento = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMovTempTipoMovimiento = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMovTempCodigoArticulo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMovTempDescripcionArticulo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMovCantidad = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMovUbicacion1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMovUbicacion2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMovUbicacion3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMovUbicacion4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMovLote = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMovCaducidad = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMovFechaMovimiento = New DevExpress.XtraGrid.Columns.GridColumn
        Me.pnlNavegacion = New System.Windows.Forms.Panel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.tsbCancelar = New System.Windows.Forms.ToolStripButton
        Me.tsbGrabar = New System.Windows.Forms.ToolStripButton
        Me.tsbAlbaranar = New System.Windows.Forms.ToolStripButton
        Me.tsbImprimirHojaCarga = New System.Windows.Forms.ToolStripButton
        Me.tsbImprimirAlbaranes = New System.Windows.Forms.ToolStripButton
        Me.pnlNavBar = New System.Windows.Forms.Panel
        Me.DataNavigator1 = New DevExpress.XtraEditors.DataNavigator
        Me.GroupBox1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.linkHojaCarga.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsHojasCarga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HojasCargaDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAlbaranada.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFechaAlta.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFechaAlta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgHojasCargaLineas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsHojasCargaLineas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvHojasCargaLineas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.dgMovimientos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsMovimientosAlmacen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MovimientosAlmacenDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvMovimientos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNavegacion.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.pnlNavBar.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.TableLayoutPanel1)
        Me.GroupBox1.Controls.Add(Me.btnEliminarLinea)
        Me.GroupBox1.Controls.Add(Me.dgHojasCargaLineas)
        Me.GroupBox1.Controls.Add(Me.btnAñadirLinea)
        Me.GroupBox1.Controls.Add(Me.btnSalidaAlmacen)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(844, 454)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Hoja de Carga"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(6, 20)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(832, 33)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.linkHojaCarga)
        Me.Panel1.Controls.Add(Me.txtCodigo)
        Me.Panel1.Controls.Add(Me.chkAlbaranada)
        Me.Panel1.Controls.Add(Me.LabelControl5)
        Me.Panel1.Controls.Add(Me.dtFechaAlta)
        Me.Panel1.Location = New System.Drawing.Point(156, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(519, 25)
        Me.Panel1.TabIndex = 22
        '
        'linkHojaCarga
        '
        Me.linkHojaCarga.EditValue = "Nº Hoja de Carga"
        Me.linkHojaCarga.Location = New System.Drawing.Point(4, 3)
        Me.linkHojaCarga.Name = "linkHojaCarga"
        Me.linkHojaCarga.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkHojaCarga.Properties.Appearance.Options.UseBackColor = True
        Me.linkHojaCarga.Properties.Appearance.Options.UseTextOptions = True
        Me.linkHojaCarga.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.linkHojaCarga.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkHojaCarga.Size = New System.Drawing.Size(92, 18)
        Me.linkHojaCarga.TabIndex = 0
        '
        'txtCodigo
        '
        Me.txtCodigo.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsHojasCarga, "IDHojaCarga", True))
        Me.txtCodigo.EditValue = ""
        Me.txtCodigo.Enabled = False
        Me.txtCodigo.Location = New System.Drawing.Point(102, 2)
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtCodigo.Size = New System.Drawing.Size(100, 20)
        Me.txtCodigo.TabIndex = 1
        '
        'bsHojasCarga
        '
        Me.bsHojasCarga.DataMember = "Hojas_Carga"
        Me.bsHojasCarga.DataSource = Me.HojasCargaDS1
        '
        'HojasCargaDS1
        '
        Me.HojasCargaDS1.CampoCabecera = "IDHojaCarga"
        Me.HojasCargaDS1.ColumnaAgrupacion = ""
        Me.HojasCargaDS1.ColumnaDevolver = "IDHojaCarga"
        Me.HojasCargaDS1.ColumnaOrdenacion = "Fecha"
        Me.HojasCargaDS1.ColumnasMantenimiento = CType(resources.GetObject("HojasCargaDS1.ColumnasMantenimiento"), System.Collections.ArrayList)
        Me.HojasCargaDS1.DataSetName = "HojasCargaDS"
        Me.HojasCargaDS1.MovimientosAlmacenDS = Nothing
        Me.HojasCargaDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.HojasCargaDS1.TablaMantenimiento = Me.HojasCargaDS1.Hojas_Carga
        Me.HojasCargaDS1.TipoOrdenacionColumna = EnlaceDatos.IMantenimiento.TipoOrdenacion.Descendente
        '
        'chkAlbaranada
        '
        Me.chkAlbaranada.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsHojasCarga, "Albaranada", True))
        Me.chkAlbaranada.Location = New System.Drawing.Point(432, 2)
        Me.chkAlbaranada.Name = "chkAlbaranada"
        Me.chkAlbaranada.Properties.Caption = "Albaranada"
        Me.chkAlbaranada.Properties.ReadOnly = True
        Me.chkAlbaranada.Size = New System.Drawing.Size(82, 19)
        Me.chkAlbaranada.TabIndex = 3
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(234, 6)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(51, 13)
        Me.LabelControl5.TabIndex = 15
        Me.LabelControl5.Text = "Fecha Alta"
        '
        'dtFechaAlta
        '
        Me.dtFechaAlta.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsHojasCarga, "Fecha", True))
        Me.dtFechaAlta.EditValue = Nothing
        Me.dtFechaAlta.Location = New System.Drawing.Point(291, 2)
        Me.dtFechaAlta.Name = "dtFechaAlta"
        Me.dtFechaAlta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFechaAlta.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.dtFechaAlta.Size = New System.Drawing.Size(100, 20)
        Me.dtFechaAlta.TabIndex = 2
        Me.dtFechaAlta.Tag = ""
        '
        'btnEliminarLinea
        '
        Me.btnEliminarLinea.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEliminarLinea.Location = New System.Drawing.Point(664, 425)
        Me.btnEliminarLinea.Name = "btnEliminarLinea"
        Me.btnEliminarLinea.Size = New System.Drawing.Size(84, 23)
        Me.btnEliminarLinea.TabIndex = 3
        Me.btnEliminarLinea.Text = "Eliminar Linea"
        '
        'dgHojasCargaLineas
        '
        Me.dgHojasCargaLineas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgHojasCargaLineas.DataSource = Me.bsHojasCargaLineas
        Me.dgHojasCargaLineas.Location = New System.Drawing.Point(6, 59)
        Me.dgHojasCargaLineas.MainView = Me.gvHojasCargaLineas
        Me.dgHojasCargaLineas.Name = "dgHojasCargaLineas"
        Me.dgHojasCargaLineas.Size = New System.Drawing.Size(832, 360)
        Me.dgHojasCargaLineas.TabIndex = 1
        Me.dgHojasCargaLineas.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvHojasCargaLineas})
        '
        'bsHojasCargaLineas
        '
        Me.bsHojasCargaLineas.DataSource = Me.bsHojasCarga
        Me.bsHojasCargaLineas.DataMember = "FK_Hojas_Carga_Lineas_Hojas_Carga"
        '
        'gvHojasCargaLineas
        '
        Me.gvHojasCargaLineas.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTempCodigo, Me.colTempDescripcion, Me.colTempCodigoPedido, Me.colTempIDCliente, Me.colTempNombreComercial, Me.colTempIDArticulo, Me.colTempBalance, Me.colTempStock, Me.colCantidadPrevista})
        Me.gvHojasCargaLineas.GridControl = Me.dgHojasCargaLineas
        Me.gvHojasCargaLineas.GroupCount = 1
        Me.gvHojasCargaLineas.Name = "gvHojasCargaLineas"
        Me.gvHojasCargaLineas.OptionsCustomization.AllowQuickHideColumns = False
        Me.gvHojasCargaLineas.OptionsMenu.EnableColumnMenu = False
        Me.gvHojasCargaLineas.OptionsView.ShowGroupPanel = False
        Me.gvHojasCargaLineas.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colTempIDArticulo, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colTempCodigoPedido, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colTempCodigo
        '
        Me.colTempCodigo.Caption = "TempCodigo"
        Me.colTempCodigo.FieldName = "TempCodigo"
        Me.colTempCodigo.Name = "colTempCodigo"
        Me.colTempCodigo.OptionsColumn.ReadOnly = True
        '
        'colTempDescripcion
        '
        Me.colTempDescripcion.Caption = "TempDescripcion"
        Me.colTempDescripcion.FieldName = "TempDescripcion"
        Me.colTempDescripcion.Name = "colTempDescripcion"
        Me.colTempDescripcion.OptionsColumn.ReadOnly = True
        '
        'colTempCodigoPedido
        '
        Me.colTempCodigoPedido.Caption = "Nº Pedido"
        Me.colTempCodigoPedido.FieldName = "TempCodigoPedido"
        Me.colTempCodigoPedido.Name = "colTempCodigoPedido"
        Me.colTempCodigoPedido.OptionsColumn.AllowEdit = False
        Me.colTempCodigoPedido.OptionsColumn.FixedWidth = True
        Me.colTempCodigoPedido.Visible = True
        Me.colTempCodigoPedido.VisibleIndex = 0
        Me.colTempCodigoPedido.Width = 84
        '
        'colTempIDCliente
        '
        Me.colTempIDCliente.Caption = "Nº Cliente"
        Me.colTempIDCliente.FieldName = "TempIDCliente"
        Me.colTempIDCliente.Name = "colTempIDCliente"
        Me.colTempIDCliente.OptionsColumn.AllowEdit = False
        Me.colTempIDCliente.OptionsColumn.FixedWidth = True
        Me.colTempIDCliente.Visible = True
        Me.colTempIDCliente.VisibleIndex = 1
        Me.colTempIDCliente.Width = 115
        '
        'colTempNombreComercial
        '
        Me.colTempNombreComercial.Caption = "Nombre Comercial"
        Me.colTempNombreComercial.FieldName = "TempNombreComercial"
        Me.colTempNombreComercial.Name = "colTempNombreComercial"
        Me.colTempNombreComercial.OptionsColumn.AllowEdit = False
        Me.colTempNombreComercial.Visible = True
        Me.colTempNombreComercial.VisibleIndex = 2
        Me.colTempNombreComercial.Width = 20
        '
        'colTempIDArticulo
        '
        Me.colTempIDArticulo.Caption = "Artículo"
        Me.colTempIDArticulo.FieldName = "TempIDArticulo"
        Me.colTempIDArticulo.Name = "colTempIDArticulo"
        Me.colTempIDArticulo.OptionsColumn.ReadOnly = True
        '
        'colTempBalance
        '
        Me.colTempBalance.Caption = "Pendiente"
        Me.colTempBalance.FieldName = "TempBalance"
        Me.colTempBalance.Name = "colTempBalance"
        Me.colTempBalance.OptionsColumn.AllowEdit = False
        Me.colTempBalance.OptionsColumn.FixedWidth = True
        Me.colTempBalance.Visible = True
        Me.colTempBalance.VisibleIndex = 4
        Me.colTempBalance.Width = 85
        '
        'colTempStock
        '
        Me.colTempStock.Caption = "Stock"
        Me.colTempStock.FieldName = "TempStock"
        Me.colTempStock.Name = "colTempStock"
        Me.colTempStock.OptionsColumn.AllowEdit = False
        Me.colTempStock.OptionsColumn.FixedWidth = True
        Me.colTempStock.Visible = True
        Me.colTempStock.VisibleIndex = 5
        Me.colTempStock.Width = 85
        '
        'colCantidadPrevista
        '
        Me.colCantidadPrevista.Caption = "Cantidad"
        Me.colCantidadPrevista.FieldName = "CantidadPrevista"
        Me.colCantidadPrevista.Name = "colCantidadPrevista"
        Me.colCantidadPrevista.OptionsColumn.FixedWidth = True
        Me.colCantidadPrevista.Visible = True
        Me.colCantidadPrevista.VisibleIndex = 3
        Me.colCantidadPrevista.Width = 85
        '
        'btnAñadirLinea
        '
        Me.btnAñadirLinea.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAñadirLinea.Location = New System.Drawing.Point(754, 425)
        Me.btnAñadirLinea.Name = "btnAñadirLinea"
        Me.btnAñadirLinea.Size = New System.Drawing.Size(84, 23)
        Me.btnAñadirLinea.TabIndex = 4
        Me.btnAñadirLinea.Text = "Añadir Linea"
        '
        'btnSalidaAlmacen
        '
        Me.btnSalidaAlmacen.Location = New System.Drawing.Point(6, 425)
        Me.btnSalidaAlmacen.Name = "btnSalidaAlmacen"
        Me.btnSalidaAlmacen.Size = New System.Drawing.Size(103, 23)
        Me.btnSalidaAlmacen.TabIndex = 2
        Me.btnSalidaAlmacen.Text = "Salida del Almacen"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.dgMovimientos)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 472)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(844, 151)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Movimientos de Almacén"
        '
        'dgMovimientos
        '
        Me.dgMovimientos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgMovimientos.DataSource = Me.bsMovimientosAlmacen
        Me.dgMovimientos.Location = New System.Drawing.Point(6, 20)
        Me.dgMovimientos.MainView = Me.gvMovimientos
        Me.dgMovimientos.Name = "dgMovimientos"
        Me.dgMovimientos.Size = New System.Drawing.Size(832, 125)
        Me.dgMovimientos.TabIndex = 0
        Me.dgMovimientos.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvMovimientos})
        '
        'bsMovimientosAlmacen
        '
        Me.bsMovimientosAlmacen.DataMember = "Movimientos_Almacen"
        Me.bsMovimientosAlmacen.DataSource = Me.MovimientosAlmacenDS1
        '
        'MovimientosAlmacenDS1
        '
        Me.MovimientosAlmacenDS1.DataSetName = "MovimientosAlmacenDS"
        Me.MovimientosAlmacenDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gvMovimientos
        '
        Me.gvMovimientos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colMovIDMovimiento, Me.colMovTipoSujetoID, Me.colMovTipoDocumentoID, Me.colMovArticuloID, Me.colMovTempTipoSujeto, Me.colMovTempSujeto, Me.colMovDocumentoID, Me.colMovSujetoID, Me.colMovLineaID, Me.colMovTipoMovimientoID, Me.colMovTempTipoDocumento, Me.colMovTempCodigoDocumento, Me.colMovTempTipoMovimiento, Me.colMovTempCodigoArticulo, Me.colMovTempDescripcionArticulo, Me.colMovCantidad, Me.colMovUbicacion1, Me.colMovUbicacion2, Me.colMovUbicacion3, Me.colMovUbicacion4, Me.colMovLote, Me.colMovCaducidad, Me.colMovFechaMovimiento})
        Me.gvMovimientos.GridControl = Me.dgMovimientos
        Me.gvMovimientos.Name = "gvMovimientos"
        Me.gvMovimientos.OptionsBehavior.Editable = False
        Me.gvMovimientos.OptionsCustomization.AllowQuickHideColumns = False
        Me.gvMovimientos.OptionsMenu.EnableColumnMenu = False
        Me.gvMovimientos.OptionsView.ShowGroupPanel = False
        '
        'colMovIDMovimiento
        '
        Me.colMovIDMovimiento.Caption = "IDMovimiento"
        Me.colMovIDMovimiento.FieldName = "IDMovimiento"
        Me.colMovIDMovimiento.Name = "colMovIDMovimiento"
        Me.colMovIDMovimiento.OptionsColumn.ReadOnly = True
        '
        'colMovTipoSujetoID
        '
        Me.colMovTipoSujetoID.Caption = "TipoSujetoID"
        Me.colMovTipoSujetoID.FieldName = "TipoSujetoID"
        Me.colMovTipoSujetoID.Name = "colMovTipoSujetoID"
        '
        'colMovTipoDocumentoID
        '
        Me.colMovTipoDocumentoID.Caption = "TipoDocumentoID"
        Me.colMovTipoDocumentoID.FieldName = "TipoDocumentoID"
        Me.colMovTipoDocumentoID.Name = "colMovTipoDocumentoID"
        '
        'colMovArticuloID
        '
        Me.colMovArticuloID.Caption = "ArticuloID"
        Me.colMovArticuloID.FieldName = "ArticuloID"
        Me.colMovArticuloID.Name = "colMovArticuloID"
        '
        'colMovTempTipoSujeto
        '
        Me.colMovTempTipoSujeto.Caption = "TempTipoSujeto"
        Me.colMovTempTipoSujeto.FieldName = "TempTipoSujeto"
        Me.colMovTempTipoSujeto.Name = "colMovTempTipoSujeto"
        '
        'colMovTempSujeto
        '
        Me.colMovTempSujeto.Caption = "TempSujeto"
        Me.colMovTempSujeto.FieldName = "TempSujeto"
        Me.colMovTempSujeto.Name = "colMovTempSujeto"
        '
        'colMovDocumentoID
        '
        Me.colMovDocumentoID.Caption = "DocumentoID"
        Me.colMovDocumentoID.FieldName = "DocumentoID"
        Me.colMovDocumentoID.Name = "colMovDocumentoID"
        '
        'colMovSujetoID
        '
        Me.colMovSujetoID.Caption = "SujetoID"
        Me.colMovSujetoID.FieldName = "SujetoID"
        Me.colMovSujetoID.Name = "colMovSujetoID"
        '
        'colMovLineaID
        '
        Me.colMovLineaID.Caption = "LineaID"
        Me.colMovLineaID.FieldName = "LineaID"
        Me.colMovLineaID.Name = "colMovLineaID"
        '
        'colMovTipoMovimientoID
        '
        Me.colMovTipoMovimientoID.Caption = "TipoMovimientoID"
        Me.colMovTipoMovimientoID.FieldName = "TipoMovimientoID"
        Me.colMovTipoMovimientoID.Name = "colMovTipoMovimientoID"
        '
        'colMovTempTipoDocumento
        '
        Me.colMovTempTipoDocumento.Caption = "TempTipoDocumento"
        Me.colMovTempTipoDocumento.FieldName = "TempTipoDocumento"
        Me.colMovTempTipoDocumento.Name = "colMovTempTipoDocumento"
        '
        'colMovTempCodigoDocumento
        '
        Me.colMovTempCodigoDocumento.Caption = "TempCodigoDocumento"
        Me.colMovTempCodigoDocumento.FieldName = "TempCodigoDocumento"
        Me.colMovTempCodigoDocumento.Name = "colMovTempCodigoDocumento"
        '
        'colMovTempTipoMovimiento
        '
        Me.colMovTempTipoMovimiento.Caption = "Tipo"
        Me.colMovTempTipoMovimiento.FieldName = "TempTipoMovimiento"
        Me.colMovTempTipoMovimiento.Name = "colMovTempTipoMovimiento"
        Me.colMovTempTipoMovimiento.OptionsColumn.FixedWidth = True
        Me.colMovTempTipoMovimiento.Visible = True
        Me.colMovTempTipoMovimiento.VisibleIndex = 0
        Me.colMovTempTipoMovimiento.Width = 111
        '
        'colMovTempCodigoArticulo
        '
        Me.colMovTempCodigoArticulo.Caption = "Código"
        Me.colMovTempCodigoArticulo.FieldName = "TempCodigoArticulo"
        Me.colMovTempCodigoArticulo.Name = "colMovTempCodigoArticulo"
        Me.colMovTempCodigoArticulo.Visible = True
        Me.colMovTempCodigoArticulo.VisibleIndex = 1
        Me.colMovTempCodigoArticulo.Width = 94
        '
        'colMovTempDescripcionArticulo
        '
        Me.colMovTempDescripcionArticulo.Caption = "Descripción"
        Me.colMovTempDescripcionArticulo.FieldName = "TempDescripcionArticulo"
        Me.colMovTempDescripcionArticulo.Name = "colMovTempDescripcionArticulo"
        Me.colMovTempDescripcionArticulo.Visible = True
        Me.colMovTempDescripcionArticulo.VisibleIndex = 2
        Me.colMovTempDescripcionArticulo.Width = 193
        '
        'colMovCantidad
        '
        Me.colMovCantidad.Caption = "Cantidad"
        Me.colMovCantidad.FieldName = "Cantidad"
        Me.colMovCantidad.Name = "colMovCantidad"
        Me.colMovCantidad.OptionsColumn.FixedWidth = True
        Me.colMovCantidad.Visible = True
        Me.colMovCantidad.VisibleIndex = 3
        Me.colMovCantidad.Width = 71
        '
        'colMovUbicacion1
        '
        Me.colMovUbicacion1.Caption = "Ubicacion1"
        Me.colMovUbicacion1.FieldName = "Ubicacion1"
        Me.colMovUbicacion1.Name = "colMovUbicacion1"
        Me.colMovUbicacion1.OptionsColumn.FixedWidth = True
        Me.colMovUbicacion1.Visible = True
        Me.colMovUbicacion1.VisibleIndex = 4
        Me.colMovUbicacion1.Width = 71
        '
        'colMovUbicacion2
        '
        Me.colMovUbicacion2.Caption = "Ubicacion2"
        Me.colMovUbicacion2.FieldName = "Ubicacion2"
        Me.colMovUbicacion2.Name = "colMovUbicacion2"
        Me.colMovUbicacion2.OptionsColumn.FixedWidth = True
        Me.colMovUbicacion2.Visible = True
        Me.colMovUbicacion2.VisibleIndex = 5
        Me.colMovUbicacion2.Width = 71
        '
        'colMovUbicacion3
        '
        Me.colMovUbicacion3.Caption = "Ubicacion3"
        Me.colMovUbicacion3.FieldName = "Ubicacion3"
        Me.colMovUbicacion3.Name = "colMovUbicacion3"
        Me.colMovUbicacion3.OptionsColumn.FixedWidth = True
        Me.colMovUbicacion3.Visible = True
        Me.colMovUbicacion3.VisibleIndex = 6
        Me.colMovUbicacion3.Width = 71
        '
        'colMovUbicacion4
        '
        Me.colMovUbicacion4.Caption = "Ubicacion4"
        Me.colMovUbicacion4.FieldName = "Ubicacion4"
        Me.colMovUbicacion4.Name = "colMovUbicacion4"
        Me.colMovUbicacion4.OptionsColumn.FixedWidth = True
        Me.colMovUbicacion4.Visible = True
        Me.colMovUbicacion4.VisibleIndex = 7
        Me.colMovUbicacion4.Width = 71
        '
        'colMovLote
        '
        Me.colMovLote.Caption = "Lote"
        Me.colMovLote.FieldName = "Lote"
        Me.colMovLote.Name = "colMovLote"
        Me.colMovLote.OptionsColumn.FixedWidth = True
        Me.colMovLote.Visible = True
        Me.colMovLote.VisibleIndex = 8
        Me.colMovLote.Width = 70
        '
        'colMovCaducidad
        '
        Me.colMovCaducidad.Caption = "Caducidad"
        Me.colMovCaducidad.FieldName = "Caducidad"
        Me.colMovCaducidad.Name = "colMovCaducidad"
        Me.colMovCaducidad.OptionsColumn.FixedWidth = True
        Me.colMovCaducidad.Visible = True
        Me.colMovCaducidad.VisibleIndex = 9
        Me.colMovCaducidad.Width = 70
        '
        'colMovFechaMovimiento
        '
        Me.colMovFechaMovimiento.Caption = "Fecha"
        Me.colMovFechaMovimiento.FieldName = "FechaMovimiento"
        Me.colMovFechaMovimiento.Name = "colMovFechaMovimiento"
        Me.colMovFechaMovimiento.OptionsColumn.FixedWidth = True
        Me.colMovFechaMovimiento.Visible = True
        Me.colMovFechaMovimiento.VisibleIndex = 10
        Me.colMovFechaMovimiento.Width = 70
        '
        'pnlNavegacion
        '
        Me.pnlNavegacion.Controls.Add(Me.ToolStrip1)
        Me.pnlNavegacion.Controls.Add(Me.pnlNavBar)
        Me.pnlNavegacion.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlNavegacion.Location = New System.Drawing.Point(0, 629)
        Me.pnlNavegacion.Name = "pnlNavegacion"
        Me.pnlNavegacion.Size = New System.Drawing.Size(868, 25)
        Me.pnlNavegacion.TabIndex = 46
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbCancelar, Me.tsbGrabar, Me.tsbAlbaranar, Me.tsbImprimirHojaCarga, Me.tsbImprimirAlbaranes})
        Me.ToolStrip1.Location = New System.Drawing.Point(290, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(578, 25)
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
        'tsbGrabar
        '
        Me.tsbGrabar.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbGrabar.Image = My.Resources.Resources.imgGuardar
        Me.tsbGrabar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbGrabar.Name = "tsbGrabar"
        Me.tsbGrabar.Size = New System.Drawing.Size(60, 22)
        Me.tsbGrabar.Text = "Grabar"
        '
        'tsbAlbaranar
        '
        Me.tsbAlbaranar.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbAlbaranar.Image = My.Resources.Resources.imgAlbaran
        Me.tsbAlbaranar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbAlbaranar.Name = "tsbAlbaranar"
        Me.tsbAlbaranar.Size = New System.Drawing.Size(105, 22)
        Me.tsbAlbaranar.Text = "Crear Albaranes"
        '
        'tsbImprimirHojaCarga
        '
        Me.tsbImprimirHojaCarga.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbImprimirHojaCarga.Image = My.Resources.Resources.imgHojaCarga
        Me.tsbImprimirHojaCarga.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbImprimirHojaCarga.Name = "tsbImprimirHojaCarga"
        Me.tsbImprimirHojaCarga.Size = New System.Drawing.Size(137, 22)
        Me.tsbImprimirHojaCarga.Text = "Imprimir Hoja de Carga"
        '
        'tsbImprimirAlbaranes
        '
        Me.tsbImprimirAlbaranes.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbImprimirAlbaranes.Image = My.Resources.Resources.imgImprimir
        Me.tsbImprimirAlbaranes.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbImprimirAlbaranes.Name = "tsbImprimirAlbaranes"
        Me.tsbImprimirAlbaranes.Size = New System.Drawing.Size(116, 22)
        Me.tsbImprimirAlbaranes.Text = "Imprimir Albaranes"
        '
        'pnlNavBar
        '
        Me.pnlNavBar.Controls.Add(Me.DataNavigator1)
        Me.pnlNavBar.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlNavBar.Location = New System.Drawing.Point(0, 0)
        Me.pnlNavBar.Name = "pnlNavBar"
        Me.pnlNavBar.Size = New System.Drawing.Size(290, 25)
        Me.pnlNavBar.TabIndex = 0
        '
        'DataNavigator1
        '
        Me.DataNavigator1.Buttons.CancelEdit.Visible = False
        Me.DataNavigator1.Buttons.EndEdit.Visible = False
        Me.DataNavigator1.Buttons.NextPage.Visible = False
        Me.DataNavigator1.Buttons.PrevPage.Visible = False
        Me.DataNavigator1.DataSource = Me.bsHojasCarga
        Me.DataNavigator1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.DataNavigator1.Name = "DataNavigator1"
        Me.DataNavigator1.Size = New System.Drawing.Size(290, 25)
        Me.DataNavigator1.TabIndex = 0
        Me.DataNavigator1.Text = "DataNavigator1"
        Me.DataNavigator1.TextLocation = DevExpress.XtraEditors.NavigatorButtonsTextLocation.End
        Me.DataNavigator1.TextStringFormat = "Registro {0} de {1}"
        '
        'fHojasCarga
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(868, 654)
        Me.Controls.Add(Me.pnlNavegacion)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "fHojasCarga"
        Me.Text = "fHojasCarga"
        Me.GroupBox1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.linkHojaCarga.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsHojasCarga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HojasCargaDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAlbaranada.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFechaAlta.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFechaAlta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgHojasCargaLineas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsHojasCargaLineas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvHojasCargaLineas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.dgMovimientos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsMovimientosAlmacen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MovimientosAlmacenDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvMovimientos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNavegacion.ResumeLayout(False)
        Me.pnlNavegacion.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.pnlNavBar.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents linkHojaCarga As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents txtCodigo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents dtFechaAlta As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents HojasCargaDS1 As EnlaceDatos.HojasCargaDS
    Friend WithEvents bsHojasCarga As System.Windows.Forms.BindingSource
    Friend WithEvents btnAñadirLinea As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSalidaAlmacen As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dgHojasCargaLineas As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvHojasCargaLineas As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents bsHojasCargaLineas As System.Windows.Forms.BindingSource
    Friend WithEvents MovimientosAlmacenDS1 As EnlaceDatos.MovimientosAlmacenDS
    Friend WithEvents bsMovimientosAlmacen As System.Windows.Forms.BindingSource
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
    Friend WithEvents chkAlbaranada As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents pnlNavegacion As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbCancelar As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbAlbaranar As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbImprimirHojaCarga As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbImprimirAlbaranes As System.Windows.Forms.ToolStripButton
    Friend WithEvents pnlNavBar As System.Windows.Forms.Panel
    Friend WithEvents DataNavigator1 As DevExpress.XtraEditors.DataNavigator
    Friend WithEvents colTempCodigo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempDescripcion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempCodigoPedido As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempIDCliente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempNombreComercial As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempIDArticulo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempBalance As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempStock As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCantidadPrevista As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents tsbGrabar As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnEliminarLinea As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
