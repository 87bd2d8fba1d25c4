Partial Class fTPV
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fTPV))
        Me.dgLineas = New DevExpress.XtraGrid.GridControl
        Me.bsAlbaranesLineas = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsAlbaranes = New System.Windows.Forms.BindingSource(Me.components)
        Me.AlbaranesVentaDS1 = New EnlaceDatos.AlbaranesVentaDS
        Me.gvLineas = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colTempCodigo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDescripcion = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCantidad = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPrecioTPV = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDto = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTempNeto = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPrecio = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.btnCaja = New DevExpress.XtraEditors.SimpleButton
        Me.btnArriba = New DevExpress.XtraEditors.SimpleButton
        Me.btnAbajo = New DevExpress.XtraEditors.SimpleButton
        Me.btnBorrarLinea = New DevExpress.XtraEditors.SimpleButton
        Me.btn1 = New DevExpress.XtraEditors.SimpleButton
        Me.btn2 = New DevExpress.XtraEditors.SimpleButton
        Me.btn3 = New DevExpress.XtraEditors.SimpleButton
        Me.btn6 = New DevExpress.XtraEditors.SimpleButton
        Me.btn5 = New DevExpress.XtraEditors.SimpleButton
        Me.btn4 = New DevExpress.XtraEditors.SimpleButton
        Me.btn9 = New DevExpress.XtraEditors.SimpleButton
        Me.btn8 = New DevExpress.XtraEditors.SimpleButton
        Me.btn7 = New DevExpress.XtraEditors.SimpleButton
        Me.btnPunto = New DevExpress.XtraEditors.SimpleButton
        Me.btn00 = New DevExpress.XtraEditors.SimpleButton
        Me.btn0 = New DevExpress.XtraEditors.SimpleButton
        Me.btnTotal = New DevExpress.XtraEditors.SimpleButton
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.lblFormaPago = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.lblCodPostal = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl
        Me.lblPoblacion = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl
        Me.lblCIF = New DevExpress.XtraEditors.LabelControl
        Me.lblNombreComercial = New DevExpress.XtraEditors.LabelControl
        Me.lblTelefono1 = New DevExpress.XtraEditors.LabelControl
        Me.lblDireccion = New DevExpress.XtraEditors.LabelControl
        Me.lblIDCliente = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.btnCliente = New DevExpress.XtraEditors.SimpleButton
        Me.btnHerramientas = New DevExpress.XtraEditors.SimpleButton
        Me.btnArticulos = New DevExpress.XtraEditors.SimpleButton
        Me.lblInput = New DevExpress.XtraEditors.LabelControl
        Me.txtInput = New DevExpress.XtraEditors.TextEdit
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.btnInfoArticulo = New DevExpress.XtraEditors.SimpleButton
        Me.btnCierreCaja = New DevExpress.XtraEditors.SimpleButton
        Me.btnRepetirLinea = New DevExpress.XtraEditors.SimpleButton
        Me.btnMovimientoCaja = New DevExpress.XtraEditors.SimpleButton
        Me.btnDescuento = New DevExpress.XtraEditors.SimpleButton
        Me.btnTicketEnEspera = New DevExpress.XtraEditors.SimpleButton
        Me.btnImprimirTicket = New DevExpress.XtraEditors.SimpleButton
        Me.btnCantidad = New DevExpress.XtraEditors.SimpleButton
        Me.btnBorrarTicket = New DevExpress.XtraEditors.SimpleButton
        Me.btnFinalizarTicket = New DevExpress.XtraEditors.SimpleButton
        Me.btnPrecio = New DevExpress.XtraEditors.SimpleButton
        Me.btnActivarTicket = New DevExpress.XtraEditors.SimpleButton
        Me.lblFechaHora = New DevExpress.XtraEditors.LabelControl
        Me.tmrFechaHora = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        Me.bsTickets = New System.Windows.Forms.BindingSource(Me.components)
        Me.TicketsDS1 = New EnlaceDatos.TicketsDS
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl
        Me.lblCaja = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl
        Me.lblCajero = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl
        Me.lblTicketsEspera = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl
        Me.lblTicket = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.tmrCerrarFormulario = New System.Windows.Forms.Timer(Me.components)
        Me.btnBorrar = New DevExpress.XtraEditors.SimpleButton
        Me.colTempNetoIVA = New DevExpress.XtraGrid.Columns.GridColumn
        CType(Me.dgLineas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsAlbaranesLineas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsAlbaranes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlbaranesVentaDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvLineas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtInput.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.bsTickets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TicketsDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgLineas
        '
        Me.dgLineas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.dgLineas.DataSource = Me.bsAlbaranesLineas
        Me.dgLineas.Location = New System.Drawing.Point(74, 134)
        Me.dgLineas.MainView = Me.gvLineas
        Me.dgLineas.Name = "dgLineas"
        Me.dgLineas.Size = New System.Drawing.Size(782, 250)
        Me.dgLineas.TabIndex = 7
        Me.dgLineas.TabStop = False
        Me.dgLineas.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvLineas, Me.GridView2})
        '
        'bsAlbaranesLineas
        '
        Me.bsAlbaranesLineas.DataSource = Me.bsAlbaranes
        Me.bsAlbaranesLineas.DataMember = "FK_Albaranes_Venta_Lineas_Albaranes_Venta"
        '
        'bsAlbaranes
        '
        Me.bsAlbaranes.DataMember = "Albaranes_Venta"
        Me.bsAlbaranes.DataSource = Me.AlbaranesVentaDS1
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
        Me.AlbaranesVentaDS1.TipoOrdenacionColumna = EnlaceDatos.IMantenimiento.TipoOrdenacion.Ascendente
        '
        'gvLineas
        '
        Me.gvLineas.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTempCodigo, Me.colDescripcion, Me.colCantidad, Me.colPrecioTPV, _
                    Me.colDto, Me.colTempNeto, Me.colPrecio})
        Me.gvLineas.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.gvLineas.GridControl = Me.dgLineas
        Me.gvLineas.Name = "gvLineas"
        Me.gvLineas.OptionsBehavior.Editable = False
        Me.gvLineas.OptionsCustomization.AllowFilter = False
        Me.gvLineas.OptionsCustomization.AllowGroup = False
        Me.gvLineas.OptionsCustomization.AllowQuickHideColumns = False
        Me.gvLineas.OptionsCustomization.AllowSort = False
        Me.gvLineas.OptionsMenu.EnableColumnMenu = False
        Me.gvLineas.OptionsNavigation.AutoFocusNewRow = True
        Me.gvLineas.OptionsView.ShowGroupPanel = False
        '
        'colTempCodigo
        '
        Me.colTempCodigo.Caption = "Código"
        Me.colTempCodigo.FieldName = "TempCodigo"
        Me.colTempCodigo.Name = "colTempCodigo"
        Me.colTempCodigo.OptionsColumn.FixedWidth = True
        Me.colTempCodigo.Visible = True
        Me.colTempCodigo.VisibleIndex = 0
        Me.colTempCodigo.Width = 100
        '
        'colDescripcion
        '
        Me.colDescripcion.Caption = "Descripcion"
        Me.colDescripcion.FieldName = "Descripcion"
        Me.colDescripcion.Name = "colDescripcion"
        Me.colDescripcion.Visible = True
        Me.colDescripcion.VisibleIndex = 1
        Me.colDescripcion.Width = 286
        '
        'colCantidad
        '
        Me.colCantidad.Caption = "Cantidad"
        Me.colCantidad.FieldName = "Cantidad"
        Me.colCantidad.Name = "colCantidad"
        Me.colCantidad.OptionsColumn.FixedWidth = True
        Me.colCantidad.Visible = True
        Me.colCantidad.VisibleIndex = 2
        Me.colCantidad.Width = 100
        '
        'colPrecioTPV
        '
        Me.colPrecioTPV.Caption = "Precio"
        Me.colPrecioTPV.FieldName = "PrecioTPV"
        Me.colPrecioTPV.Name = "colPrecioTPV"
        Me.colPrecioTPV.OptionsColumn.FixedWidth = True
        Me.colPrecioTPV.Visible = True
        Me.colPrecioTPV.VisibleIndex = 3
        Me.colPrecioTPV.Width = 100
        '
        'colDto
        '
        Me.colDto.Caption = "Dto"
        Me.colDto.FieldName = "Dto"
        Me.colDto.Name = "colDto"
        Me.colDto.OptionsColumn.FixedWidth = True
        Me.colDto.Visible = True
        Me.colDto.VisibleIndex = 4
        Me.colDto.Width = 100
        '
        'colTempNeto
        '
        Me.colTempNeto.Caption = "Neto"
        Me.colTempNeto.FieldName = "TempNeto"
        Me.colTempNeto.Name = "colTempNeto"
        Me.colTempNeto.OptionsColumn.FixedWidth = True
        Me.colTempNeto.Visible = True
        Me.colTempNeto.VisibleIndex = 5
        Me.colTempNeto.Width = 100
        '
        'colPrecio
        '
        Me.colPrecio.Caption = "Precio"
        Me.colPrecio.FieldName = "Precio"
        Me.colPrecio.Name = "colPrecio"
        Me.colPrecio.OptionsColumn.FixedWidth = True
        Me.colPrecio.Width = 100
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.dgLineas
        Me.GridView2.Name = "GridView2"
        '
        'btnCaja
        '
        Me.btnCaja.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCaja.Appearance.Options.UseFont = True
        Me.btnCaja.Location = New System.Drawing.Point(8, 134)
        Me.btnCaja.Name = "btnCaja"
        Me.btnCaja.Size = New System.Drawing.Size(58, 58)
        Me.btnCaja.TabIndex = 3
        Me.btnCaja.Text = "Caj&ón"
        '
        'btnArriba
        '
        Me.btnArriba.Appearance.Font = New System.Drawing.Font("Wingdings", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.btnArriba.Appearance.Options.UseFont = True
        Me.btnArriba.Image = My.Resources.Resources.Collapse_Vertical_1
        Me.btnArriba.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnArriba.Location = New System.Drawing.Point(8, 198)
        Me.btnArriba.Name = "btnArriba"
        Me.btnArriba.Size = New System.Drawing.Size(58, 58)
        Me.btnArriba.TabIndex = 4
        '
        'btnAbajo
        '
        Me.btnAbajo.Appearance.Font = New System.Drawing.Font("Wingdings", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.btnAbajo.Appearance.Options.UseFont = True
        Me.btnAbajo.Image = My.Resources.Resources.Collapse_Vertical_2
        Me.btnAbajo.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnAbajo.Location = New System.Drawing.Point(8, 262)
        Me.btnAbajo.Name = "btnAbajo"
        Me.btnAbajo.Size = New System.Drawing.Size(58, 58)
        Me.btnAbajo.TabIndex = 5
        '
        'btnBorrarLinea
        '
        Me.btnBorrarLinea.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnBorrarLinea.Appearance.Options.UseFont = True
        Me.btnBorrarLinea.Location = New System.Drawing.Point(10, 326)
        Me.btnBorrarLinea.Name = "btnBorrarLinea"
        Me.btnBorrarLinea.Size = New System.Drawing.Size(58, 58)
        Me.btnBorrarLinea.TabIndex = 6
        Me.btnBorrarLinea.Text = "E&lim."
        '
        'btn1
        '
        Me.btn1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn1.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn1.Appearance.Options.UseFont = True
        Me.btn1.Location = New System.Drawing.Point(604, 390)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(58, 58)
        Me.btn1.TabIndex = 8
        Me.btn1.Text = "1"
        '
        'btn2
        '
        Me.btn2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn2.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold)
        Me.btn2.Appearance.Options.UseFont = True
        Me.btn2.Location = New System.Drawing.Point(668, 390)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(58, 58)
        Me.btn2.TabIndex = 9
        Me.btn2.Text = "2"
        '
        'btn3
        '
        Me.btn3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn3.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold)
        Me.btn3.Appearance.Options.UseFont = True
        Me.btn3.Location = New System.Drawing.Point(732, 390)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(58, 58)
        Me.btn3.TabIndex = 10
        Me.btn3.Text = "3"
        '
        'btn6
        '
        Me.btn6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn6.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold)
        Me.btn6.Appearance.Options.UseFont = True
        Me.btn6.Location = New System.Drawing.Point(732, 454)
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(58, 58)
        Me.btn6.TabIndex = 13
        Me.btn6.Text = "6"
        '
        'btn5
        '
        Me.btn5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn5.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold)
        Me.btn5.Appearance.Options.UseFont = True
        Me.btn5.Location = New System.Drawing.Point(668, 454)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(58, 58)
        Me.btn5.TabIndex = 12
        Me.btn5.Text = "5"
        '
        'btn4
        '
        Me.btn4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn4.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold)
        Me.btn4.Appearance.Options.UseFont = True
        Me.btn4.Location = New System.Drawing.Point(604, 454)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(58, 58)
        Me.btn4.TabIndex = 11
        Me.btn4.Text = "4"
        '
        'btn9
        '
        Me.btn9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn9.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold)
        Me.btn9.Appearance.Options.UseFont = True
        Me.btn9.Location = New System.Drawing.Point(732, 518)
        Me.btn9.Name = "btn9"
        Me.btn9.Size = New System.Drawing.Size(58, 58)
        Me.btn9.TabIndex = 16
        Me.btn9.Text = "9"
        '
        'btn8
        '
        Me.btn8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn8.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold)
        Me.btn8.Appearance.Options.UseFont = True
        Me.btn8.Location = New System.Drawing.Point(668, 518)
        Me.btn8.Name = "btn8"
        Me.btn8.Size = New System.Drawing.Size(58, 58)
        Me.btn8.TabIndex = 15
        Me.btn8.Text = "8"
        '
        'btn7
        '
        Me.btn7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn7.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold)
        Me.btn7.Appearance.Options.UseFont = True
        Me.btn7.Location = New System.Drawing.Point(604, 518)
        Me.btn7.Name = "btn7"
        Me.btn7.Size = New System.Drawing.Size(58, 58)
        Me.btn7.TabIndex = 14
        Me.btn7.Text = "7"
        '
        'btnPunto
        '
        Me.btnPunto.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPunto.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold)
        Me.btnPunto.Appearance.Options.UseFont = True
        Me.btnPunto.Location = New System.Drawing.Point(732, 582)
        Me.btnPunto.Name = "btnPunto"
        Me.btnPunto.Size = New System.Drawing.Size(58, 60)
        Me.btnPunto.TabIndex = 19
        Me.btnPunto.Text = "."
        '
        'btn00
        '
        Me.btn00.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn00.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold)
        Me.btn00.Appearance.Options.UseFont = True
        Me.btn00.Location = New System.Drawing.Point(668, 582)
        Me.btn00.Name = "btn00"
        Me.btn00.Size = New System.Drawing.Size(58, 60)
        Me.btn00.TabIndex = 18
        Me.btn00.Text = "00"
        '
        'btn0
        '
        Me.btn0.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn0.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold)
        Me.btn0.Appearance.Options.UseFont = True
        Me.btn0.Location = New System.Drawing.Point(604, 582)
        Me.btn0.Name = "btn0"
        Me.btn0.Size = New System.Drawing.Size(58, 60)
        Me.btn0.TabIndex = 17
        Me.btn0.Text = "0"
        '
        'btnTotal
        '
        Me.btnTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTotal.Appearance.Font = New System.Drawing.Font("Wingdings", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.btnTotal.Appearance.Options.UseFont = True
        Me.btnTotal.Image = My.Resources.Resources.imgAceptar_Pequeña
        Me.btnTotal.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnTotal.Location = New System.Drawing.Point(796, 518)
        Me.btnTotal.Name = "btnTotal"
        Me.btnTotal.Size = New System.Drawing.Size(60, 124)
        Me.btnTotal.TabIndex = 21
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.lblFormaPago)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.lblCodPostal)
        Me.GroupControl1.Controls.Add(Me.LabelControl21)
        Me.GroupControl1.Controls.Add(Me.lblPoblacion)
        Me.GroupControl1.Controls.Add(Me.LabelControl19)
        Me.GroupControl1.Controls.Add(Me.lblCIF)
        Me.GroupControl1.Controls.Add(Me.lblNombreComercial)
        Me.GroupControl1.Controls.Add(Me.lblTelefono1)
        Me.GroupControl1.Controls.Add(Me.lblDireccion)
        Me.GroupControl1.Controls.Add(Me.lblIDCliente)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.btnCliente)
        Me.GroupControl1.Location = New System.Drawing.Point(8, 545)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(584, 97)
        Me.GroupControl1.TabIndex = 9
        Me.GroupControl1.Text = "Cliente Seleccionado"
        '
        'lblFormaPago
        '
        Me.lblFormaPago.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblFormaPago.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblFormaPago.Location = New System.Drawing.Point(354, 71)
        Me.lblFormaPago.Name = "lblFormaPago"
        Me.lblFormaPago.Size = New System.Drawing.Size(146, 21)
        Me.lblFormaPago.TabIndex = 7
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(311, 75)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(37, 13)
        Me.LabelControl6.TabIndex = 15
        Me.LabelControl6.Text = "F. Pago"
        '
        'lblCodPostal
        '
        Me.lblCodPostal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblCodPostal.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblCodPostal.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblCodPostal.Location = New System.Drawing.Point(179, 47)
        Me.lblCodPostal.Name = "lblCodPostal"
        Me.lblCodPostal.Size = New System.Drawing.Size(119, 21)
        Me.lblCodPostal.TabIndex = 3
        '
        'LabelControl21
        '
        Me.LabelControl21.Location = New System.Drawing.Point(130, 51)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(43, 13)
        Me.LabelControl21.TabIndex = 13
        Me.LabelControl21.Text = "C. Postal"
        '
        'lblPoblacion
        '
        Me.lblPoblacion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPoblacion.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblPoblacion.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblPoblacion.Location = New System.Drawing.Point(555, 71)
        Me.lblPoblacion.Name = "lblPoblacion"
        Me.lblPoblacion.Size = New System.Drawing.Size(21, 21)
        Me.lblPoblacion.TabIndex = 8
        '
        'LabelControl19
        '
        Me.LabelControl19.Location = New System.Drawing.Point(504, 75)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(45, 13)
        Me.LabelControl19.TabIndex = 11
        Me.LabelControl19.Text = "Población"
        '
        'lblCIF
        '
        Me.lblCIF.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblCIF.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblCIF.Location = New System.Drawing.Point(354, 47)
        Me.lblCIF.Name = "lblCIF"
        Me.lblCIF.Size = New System.Drawing.Size(146, 21)
        Me.lblCIF.TabIndex = 4
        '
        'lblNombreComercial
        '
        Me.lblNombreComercial.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNombreComercial.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblNombreComercial.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblNombreComercial.Location = New System.Drawing.Point(354, 23)
        Me.lblNombreComercial.Name = "lblNombreComercial"
        Me.lblNombreComercial.Size = New System.Drawing.Size(222, 21)
        Me.lblNombreComercial.TabIndex = 2
        '
        'lblTelefono1
        '
        Me.lblTelefono1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblTelefono1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblTelefono1.Location = New System.Drawing.Point(179, 71)
        Me.lblTelefono1.Name = "lblTelefono1"
        Me.lblTelefono1.Size = New System.Drawing.Size(119, 21)
        Me.lblTelefono1.TabIndex = 6
        '
        'lblDireccion
        '
        Me.lblDireccion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDireccion.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblDireccion.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblDireccion.Location = New System.Drawing.Point(555, 47)
        Me.lblDireccion.Name = "lblDireccion"
        Me.lblDireccion.Size = New System.Drawing.Size(21, 21)
        Me.lblDireccion.TabIndex = 5
        '
        'lblIDCliente
        '
        Me.lblIDCliente.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblIDCliente.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblIDCliente.Location = New System.Drawing.Point(179, 23)
        Me.lblIDCliente.Name = "lblIDCliente"
        Me.lblIDCliente.Size = New System.Drawing.Size(76, 21)
        Me.lblIDCliente.TabIndex = 1
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(261, 27)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(86, 13)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "Nombre Comercial"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(329, 51)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(18, 13)
        Me.LabelControl4.TabIndex = 5
        Me.LabelControl4.Text = "DNI"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(147, 75)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(26, 13)
        Me.LabelControl5.TabIndex = 4
        Me.LabelControl5.Text = "Tfno."
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(506, 51)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(43, 13)
        Me.LabelControl3.TabIndex = 3
        Me.LabelControl3.Text = "Dirección"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(124, 27)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(48, 13)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Nº Cliente"
        '
        'btnCliente
        '
        Me.btnCliente.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCliente.Appearance.Options.UseFont = True
        Me.btnCliente.Location = New System.Drawing.Point(5, 23)
        Me.btnCliente.Name = "btnCliente"
        Me.btnCliente.Size = New System.Drawing.Size(75, 69)
        Me.btnCliente.TabIndex = 0
        Me.btnCliente.Text = "B&uscar"
        '
        'btnHerramientas
        '
        Me.btnHerramientas.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnHerramientas.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHerramientas.Appearance.Options.UseFont = True
        Me.btnHerramientas.Location = New System.Drawing.Point(768, 14)
        Me.btnHerramientas.Name = "btnHerramientas"
        Me.btnHerramientas.Size = New System.Drawing.Size(88, 88)
        Me.btnHerramientas.TabIndex = 2
        Me.btnHerramientas.Text = "Herramientas"
        '
        'btnArticulos
        '
        Me.btnArticulos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnArticulos.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnArticulos.Appearance.Options.UseFont = True
        Me.btnArticulos.Location = New System.Drawing.Point(674, 14)
        Me.btnArticulos.Name = "btnArticulos"
        Me.btnArticulos.Size = New System.Drawing.Size(88, 88)
        Me.btnArticulos.TabIndex = 1
        Me.btnArticulos.Text = "&Artículos"
        '
        'lblInput
        '
        Me.lblInput.Appearance.Options.UseTextOptions = True
        Me.lblInput.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblInput.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblInput.Location = New System.Drawing.Point(8, 108)
        Me.lblInput.Name = "lblInput"
        Me.lblInput.Size = New System.Drawing.Size(60, 20)
        Me.lblInput.TabIndex = 25
        Me.lblInput.Text = "Artículo"
        '
        'txtInput
        '
        Me.txtInput.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtInput.Location = New System.Drawing.Point(74, 108)
        Me.txtInput.Name = "txtInput"
        Me.txtInput.Size = New System.Drawing.Size(782, 20)
        Me.txtInput.TabIndex = 0
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.TableLayoutPanel1)
        Me.GroupControl2.Location = New System.Drawing.Point(8, 390)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(584, 149)
        Me.GroupControl2.TabIndex = 7
        Me.GroupControl2.Text = "Funciones"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.btnInfoArticulo, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnCierreCaja, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.btnRepetirLinea, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnMovimientoCaja, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.btnDescuento, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnTicketEnEspera, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnImprimirTicket, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.btnCantidad, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnBorrarTicket, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnFinalizarTicket, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.btnPrecio, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnActivarTicket, 1, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(2, 20)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(580, 127)
        Me.TableLayoutPanel1.TabIndex = 12
        '
        'btnInfoArticulo
        '
        Me.btnInfoArticulo.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInfoArticulo.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnInfoArticulo.Appearance.Options.UseFont = True
        Me.btnInfoArticulo.Location = New System.Drawing.Point(3, 3)
        Me.btnInfoArticulo.Name = "btnInfoArticulo"
        Me.btnInfoArticulo.Size = New System.Drawing.Size(139, 36)
        Me.btnInfoArticulo.TabIndex = 0
        Me.btnInfoArticulo.Text = "&Info. Artículo"
        '
        'btnCierreCaja
        '
        Me.btnCierreCaja.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCierreCaja.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCierreCaja.Appearance.Options.UseFont = True
        Me.btnCierreCaja.Location = New System.Drawing.Point(438, 87)
        Me.btnCierreCaja.Name = "btnCierreCaja"
        Me.btnCierreCaja.Size = New System.Drawing.Size(139, 37)
        Me.btnCierreCaja.TabIndex = 11
        Me.btnCierreCaja.Text = "Cierre Ca&ja"
        '
        'btnRepetirLinea
        '
        Me.btnRepetirLinea.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRepetirLinea.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnRepetirLinea.Appearance.Options.UseFont = True
        Me.btnRepetirLinea.Location = New System.Drawing.Point(438, 45)
        Me.btnRepetirLinea.Name = "btnRepetirLinea"
        Me.btnRepetirLinea.Size = New System.Drawing.Size(139, 36)
        Me.btnRepetirLinea.TabIndex = 7
        Me.btnRepetirLinea.Text = "&Repetir Linea"
        '
        'btnMovimientoCaja
        '
        Me.btnMovimientoCaja.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMovimientoCaja.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnMovimientoCaja.Appearance.Options.UseFont = True
        Me.btnMovimientoCaja.Location = New System.Drawing.Point(293, 87)
        Me.btnMovimientoCaja.Name = "btnMovimientoCaja"
        Me.btnMovimientoCaja.Size = New System.Drawing.Size(139, 37)
        Me.btnMovimientoCaja.TabIndex = 10
        Me.btnMovimientoCaja.Text = "Mo&vimiento Caja"
        '
        'btnDescuento
        '
        Me.btnDescuento.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDescuento.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnDescuento.Appearance.Options.UseFont = True
        Me.btnDescuento.Location = New System.Drawing.Point(438, 3)
        Me.btnDescuento.Name = "btnDescuento"
        Me.btnDescuento.Size = New System.Drawing.Size(139, 36)
        Me.btnDescuento.TabIndex = 3
        Me.btnDescuento.Text = "&Descuento"
        '
        'btnTicketEnEspera
        '
        Me.btnTicketEnEspera.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTicketEnEspera.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnTicketEnEspera.Appearance.Options.UseFont = True
        Me.btnTicketEnEspera.Location = New System.Drawing.Point(3, 45)
        Me.btnTicketEnEspera.Name = "btnTicketEnEspera"
        Me.btnTicketEnEspera.Size = New System.Drawing.Size(139, 36)
        Me.btnTicketEnEspera.TabIndex = 4
        Me.btnTicketEnEspera.Text = "Ticket en &Espera"
        '
        'btnImprimirTicket
        '
        Me.btnImprimirTicket.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnImprimirTicket.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnImprimirTicket.Appearance.Options.UseFont = True
        Me.btnImprimirTicket.Location = New System.Drawing.Point(3, 87)
        Me.btnImprimirTicket.Name = "btnImprimirTicket"
        Me.btnImprimirTicket.Size = New System.Drawing.Size(139, 37)
        Me.btnImprimirTicket.TabIndex = 8
        Me.btnImprimirTicket.Text = "I&mprimir Ticket"
        '
        'btnCantidad
        '
        Me.btnCantidad.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCantidad.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCantidad.Appearance.Options.UseFont = True
        Me.btnCantidad.Location = New System.Drawing.Point(148, 3)
        Me.btnCantidad.Name = "btnCantidad"
        Me.btnCantidad.Size = New System.Drawing.Size(139, 36)
        Me.btnCantidad.TabIndex = 1
        Me.btnCantidad.Text = "&Cantidad"
        '
        'btnBorrarTicket
        '
        Me.btnBorrarTicket.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBorrarTicket.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnBorrarTicket.Appearance.Options.UseFont = True
        Me.btnBorrarTicket.Location = New System.Drawing.Point(293, 45)
        Me.btnBorrarTicket.Name = "btnBorrarTicket"
        Me.btnBorrarTicket.Size = New System.Drawing.Size(139, 36)
        Me.btnBorrarTicket.TabIndex = 6
        Me.btnBorrarTicket.Text = "&Borrar Ticket"
        '
        'btnFinalizarTicket
        '
        Me.btnFinalizarTicket.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFinalizarTicket.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnFinalizarTicket.Appearance.Options.UseFont = True
        Me.btnFinalizarTicket.Location = New System.Drawing.Point(148, 87)
        Me.btnFinalizarTicket.Name = "btnFinalizarTicket"
        Me.btnFinalizarTicket.Size = New System.Drawing.Size(139, 37)
        Me.btnFinalizarTicket.TabIndex = 9
        Me.btnFinalizarTicket.Text = "&Finalizar Ticket"
        '
        'btnPrecio
        '
        Me.btnPrecio.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrecio.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnPrecio.Appearance.Options.UseFont = True
        Me.btnPrecio.Location = New System.Drawing.Point(293, 3)
        Me.btnPrecio.Name = "btnPrecio"
        Me.btnPrecio.Size = New System.Drawing.Size(139, 36)
        Me.btnPrecio.TabIndex = 2
        Me.btnPrecio.Text = "&Precio"
        '
        'btnActivarTicket
        '
        Me.btnActivarTicket.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnActivarTicket.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnActivarTicket.Appearance.Options.UseFont = True
        Me.btnActivarTicket.Location = New System.Drawing.Point(148, 45)
        Me.btnActivarTicket.Name = "btnActivarTicket"
        Me.btnActivarTicket.Size = New System.Drawing.Size(139, 36)
        Me.btnActivarTicket.TabIndex = 5
        Me.btnActivarTicket.Text = "Activar &Ticket"
        '
        'lblFechaHora
        '
        Me.lblFechaHora.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFechaHora.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblFechaHora.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblFechaHora.Appearance.ForeColor = System.Drawing.Color.LimeGreen
        Me.lblFechaHora.Appearance.Options.UseBackColor = True
        Me.lblFechaHora.Appearance.Options.UseFont = True
        Me.lblFechaHora.Appearance.Options.UseForeColor = True
        Me.lblFechaHora.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblFechaHora.LineColor = System.Drawing.Color.Transparent
        Me.lblFechaHora.Location = New System.Drawing.Point(470, 3)
        Me.lblFechaHora.Name = "lblFechaHora"
        Me.lblFechaHora.Size = New System.Drawing.Size(187, 0)
        Me.lblFechaHora.TabIndex = 28
        '
        'tmrFechaHora
        '
        Me.tmrFechaHora.Interval = 1000
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.LabelControl13)
        Me.Panel1.Controls.Add(Me.LabelControl17)
        Me.Panel1.Controls.Add(Me.lblCaja)
        Me.Panel1.Controls.Add(Me.LabelControl16)
        Me.Panel1.Controls.Add(Me.lblCajero)
        Me.Panel1.Controls.Add(Me.LabelControl15)
        Me.Panel1.Controls.Add(Me.lblTicketsEspera)
        Me.Panel1.Controls.Add(Me.LabelControl14)
        Me.Panel1.Controls.Add(Me.lblTicket)
        Me.Panel1.Controls.Add(Me.LabelControl12)
        Me.Panel1.Controls.Add(Me.lblFechaHora)
        Me.Panel1.Location = New System.Drawing.Point(8, 14)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(660, 88)
        Me.Panel1.TabIndex = 31
        '
        'LabelControl13
        '
        Me.LabelControl13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl13.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.LimeGreen
        Me.LabelControl13.Appearance.Options.UseBackColor = True
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseForeColor = True
        Me.LabelControl13.Appearance.Options.UseTextOptions = True
        Me.LabelControl13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LabelControl13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl13.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsTickets, "TempTotal", True))
        Me.LabelControl13.LineColor = System.Drawing.Color.Transparent
        Me.LabelControl13.Location = New System.Drawing.Point(530, 54)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(102, 19)
        Me.LabelControl13.TabIndex = 38
        '
        'bsTickets
        '
        Me.bsTickets.DataMember = "Tickets"
        Me.bsTickets.DataSource = Me.TicketsDS1
        '
        'TicketsDS1
        '
        Me.TicketsDS1.CampoCabecera = "IDTicket"
        Me.TicketsDS1.ColumnaAgrupacion = ""
        Me.TicketsDS1.ColumnaDevolver = "IDTicket"
        Me.TicketsDS1.ColumnaOrdenacion = "IDTicket"
        Me.TicketsDS1.ColumnasMantenimiento = CType(resources.GetObject("TicketsDS1.ColumnasMantenimiento"), System.Collections.ArrayList)
        Me.TicketsDS1.DataSetName = "TicketsDS"
        Me.TicketsDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.TicketsDS1.TablaMantenimiento = Me.TicketsDS1.Tickets
        Me.TicketsDS1.TipoOrdenacionColumna = EnlaceDatos.IMantenimiento.TipoOrdenacion.Ascendente
        '
        'LabelControl17
        '
        Me.LabelControl17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl17.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl17.Appearance.ForeColor = System.Drawing.Color.LimeGreen
        Me.LabelControl17.Appearance.Options.UseBackColor = True
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Appearance.Options.UseForeColor = True
        Me.LabelControl17.LineColor = System.Drawing.Color.Transparent
        Me.LabelControl17.Location = New System.Drawing.Point(470, 54)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(54, 19)
        Me.LabelControl17.TabIndex = 37
        Me.LabelControl17.Text = "Total: "
        '
        'lblCaja
        '
        Me.lblCaja.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCaja.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblCaja.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblCaja.Appearance.ForeColor = System.Drawing.Color.LimeGreen
        Me.lblCaja.Appearance.Options.UseBackColor = True
        Me.lblCaja.Appearance.Options.UseFont = True
        Me.lblCaja.Appearance.Options.UseForeColor = True
        Me.lblCaja.Appearance.Options.UseTextOptions = True
        Me.lblCaja.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblCaja.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblCaja.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsTickets, "TempCaja", True))
        Me.lblCaja.LineColor = System.Drawing.Color.Transparent
        Me.lblCaja.Location = New System.Drawing.Point(328, 3)
        Me.lblCaja.Name = "lblCaja"
        Me.lblCaja.Size = New System.Drawing.Size(136, 19)
        Me.lblCaja.TabIndex = 36
        '
        'LabelControl16
        '
        Me.LabelControl16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl16.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl16.Appearance.ForeColor = System.Drawing.Color.LimeGreen
        Me.LabelControl16.Appearance.Options.UseBackColor = True
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Appearance.Options.UseForeColor = True
        Me.LabelControl16.LineColor = System.Drawing.Color.Transparent
        Me.LabelControl16.Location = New System.Drawing.Point(274, 3)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(48, 19)
        Me.LabelControl16.TabIndex = 35
        Me.LabelControl16.Text = "Caja: "
        '
        'lblCajero
        '
        Me.lblCajero.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblCajero.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblCajero.Appearance.ForeColor = System.Drawing.Color.LimeGreen
        Me.lblCajero.Appearance.Options.UseBackColor = True
        Me.lblCajero.Appearance.Options.UseFont = True
        Me.lblCajero.Appearance.Options.UseForeColor = True
        Me.lblCajero.Appearance.Options.UseTextOptions = True
        Me.lblCajero.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblCajero.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblCajero.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsTickets, "TempVendedor", True))
        Me.lblCajero.LineColor = System.Drawing.Color.Transparent
        Me.lblCajero.Location = New System.Drawing.Point(78, 3)
        Me.lblCajero.Name = "lblCajero"
        Me.lblCajero.Size = New System.Drawing.Size(338, 19)
        Me.lblCajero.TabIndex = 34
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.LimeGreen
        Me.LabelControl15.Appearance.Options.UseBackColor = True
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Appearance.Options.UseForeColor = True
        Me.LabelControl15.LineColor = System.Drawing.Color.Transparent
        Me.LabelControl15.Location = New System.Drawing.Point(7, 3)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(65, 19)
        Me.LabelControl15.TabIndex = 33
        Me.LabelControl15.Text = "Cajero: "
        '
        'lblTicketsEspera
        '
        Me.lblTicketsEspera.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblTicketsEspera.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblTicketsEspera.Appearance.ForeColor = System.Drawing.Color.LimeGreen
        Me.lblTicketsEspera.Appearance.Options.UseBackColor = True
        Me.lblTicketsEspera.Appearance.Options.UseFont = True
        Me.lblTicketsEspera.Appearance.Options.UseForeColor = True
        Me.lblTicketsEspera.Appearance.Options.UseTextOptions = True
        Me.lblTicketsEspera.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblTicketsEspera.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblTicketsEspera.LineColor = System.Drawing.Color.Transparent
        Me.lblTicketsEspera.Location = New System.Drawing.Point(164, 65)
        Me.lblTicketsEspera.Name = "lblTicketsEspera"
        Me.lblTicketsEspera.Size = New System.Drawing.Size(121, 19)
        Me.lblTicketsEspera.TabIndex = 32
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.LimeGreen
        Me.LabelControl14.Appearance.Options.UseBackColor = True
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseForeColor = True
        Me.LabelControl14.LineColor = System.Drawing.Color.Transparent
        Me.LabelControl14.Location = New System.Drawing.Point(7, 65)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(155, 19)
        Me.LabelControl14.TabIndex = 31
        Me.LabelControl14.Text = "Tickets en Espera: "
        '
        'lblTicket
        '
        Me.lblTicket.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblTicket.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblTicket.Appearance.ForeColor = System.Drawing.Color.LimeGreen
        Me.lblTicket.Appearance.Options.UseBackColor = True
        Me.lblTicket.Appearance.Options.UseFont = True
        Me.lblTicket.Appearance.Options.UseForeColor = True
        Me.lblTicket.Appearance.Options.UseTextOptions = True
        Me.lblTicket.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblTicket.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblTicket.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsTickets, "FechaCreacion", True))
        Me.lblTicket.LineColor = System.Drawing.Color.Transparent
        Me.lblTicket.Location = New System.Drawing.Point(75, 34)
        Me.lblTicket.Name = "lblTicket"
        Me.lblTicket.Size = New System.Drawing.Size(263, 19)
        Me.lblTicket.TabIndex = 30
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.LimeGreen
        Me.LabelControl12.Appearance.Options.UseBackColor = True
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseForeColor = True
        Me.LabelControl12.LineColor = System.Drawing.Color.Transparent
        Me.LabelControl12.Location = New System.Drawing.Point(7, 34)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(62, 19)
        Me.LabelControl12.TabIndex = 29
        Me.LabelControl12.Text = "Ticket: "
        '
        'btnBorrar
        '
        Me.btnBorrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBorrar.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBorrar.Appearance.Options.UseFont = True
        Me.btnBorrar.Location = New System.Drawing.Point(796, 390)
        Me.btnBorrar.Name = "btnBorrar"
        Me.btnBorrar.Size = New System.Drawing.Size(60, 122)
        Me.btnBorrar.TabIndex = 20
        Me.btnBorrar.Text = "Del."
        '
        'colTempNetoIVA
        '
        Me.colTempNetoIVA.Caption = "Precio"
        Me.colTempNetoIVA.FieldName = "TempNetoIVA"
        Me.colTempNetoIVA.Name = "colTempNetoIVA"
        Me.colTempNetoIVA.OptionsColumn.FixedWidth = True
        Me.colTempNetoIVA.Visible = True
        Me.colTempNetoIVA.VisibleIndex = 3
        Me.colTempNetoIVA.Width = 100
        '
        'fTPV
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(868, 654)
        Me.Controls.Add(Me.btnBorrarLinea)
        Me.Controls.Add(Me.btnAbajo)
        Me.Controls.Add(Me.btnArriba)
        Me.Controls.Add(Me.btnCaja)
        Me.Controls.Add(Me.btn0)
        Me.Controls.Add(Me.btnTotal)
        Me.Controls.Add(Me.btn00)
        Me.Controls.Add(Me.btnPunto)
        Me.Controls.Add(Me.btn7)
        Me.Controls.Add(Me.btn9)
        Me.Controls.Add(Me.btn8)
        Me.Controls.Add(Me.btn6)
        Me.Controls.Add(Me.btn5)
        Me.Controls.Add(Me.btn4)
        Me.Controls.Add(Me.btnBorrar)
        Me.Controls.Add(Me.btn1)
        Me.Controls.Add(Me.btn3)
        Me.Controls.Add(Me.btn2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.txtInput)
        Me.Controls.Add(Me.lblInput)
        Me.Controls.Add(Me.btnArticulos)
        Me.Controls.Add(Me.btnHerramientas)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.dgLineas)
        Me.Name = "fTPV"
        Me.Text = "fTPV"
        CType(Me.dgLineas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsAlbaranesLineas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsAlbaranes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlbaranesVentaDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvLineas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.txtInput.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.bsTickets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TicketsDS1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
