<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fAgrupacionEfectos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fAgrupacionEfectos))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.dtVencimiento = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.cboFormaEfecto = New DevExpress.XtraEditors.LookUpEdit()
        Me.bsFormaEfectos = New System.Windows.Forms.BindingSource(Me.components)
        Me.FormasEfectosDS1 = New EnlaceDatos.FormasEfectosDS()
        Me.txtNombreComercial = New DevExpress.XtraEditors.TextEdit()
        Me.linkNombreComercial = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.cboTipoSujeto = New DevExpress.XtraEditors.LookUpEdit()
        Me.bsTipoSujetos = New System.Windows.Forms.BindingSource(Me.components)
        Me.TiposSujetosDS1 = New EnlaceDatos.TiposSujetosDS()
        Me.bsTipoEfectos = New System.Windows.Forms.BindingSource(Me.components)
        Me.TiposEfectosDS1 = New EnlaceDatos.TiposEfectosDS()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.dgEfectos = New DevExpress.XtraGrid.GridControl()
        Me.bsEfectos = New System.Windows.Forms.BindingSource(Me.components)
        Me.EfectosDS1 = New EnlaceDatos.EfectosDS()
        Me.gvEfectos = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colTempSeleccionada = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDEfecto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTempTipoEfecto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTempFormaEfecto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTempFactura = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaVencimiento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTempImportePendiente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colImpagado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnAceptar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnMarcarTodo = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDesmarcarTodo = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dtVencimiento.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtVencimiento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboFormaEfecto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsFormaEfectos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FormasEfectosDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombreComercial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkNombreComercial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTipoSujeto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTipoSujetos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TiposSujetosDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTipoEfectos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TiposEfectosDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgEfectos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsEfectos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EfectosDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvEfectos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.LabelControl4)
        Me.GroupBox1.Controls.Add(Me.dtVencimiento)
        Me.GroupBox1.Controls.Add(Me.LabelControl3)
        Me.GroupBox1.Controls.Add(Me.cboFormaEfecto)
        Me.GroupBox1.Controls.Add(Me.txtNombreComercial)
        Me.GroupBox1.Controls.Add(Me.linkNombreComercial)
        Me.GroupBox1.Controls.Add(Me.cboTipoSujeto)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(591, 85)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Efecto Creado"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(410, 52)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(57, 13)
        Me.LabelControl4.TabIndex = 8
        Me.LabelControl4.Text = "Vencimiento"
        '
        'dtVencimiento
        '
        Me.dtVencimiento.EditValue = Nothing
        Me.dtVencimiento.Location = New System.Drawing.Point(473, 49)
        Me.dtVencimiento.Name = "dtVencimiento"
        Me.dtVencimiento.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtVencimiento.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtVencimiento.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtVencimiento.Size = New System.Drawing.Size(100, 20)
        Me.dtVencimiento.TabIndex = 3
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(214, 52)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(30, 13)
        Me.LabelControl3.TabIndex = 6
        Me.LabelControl3.Text = "Forma"
        '
        'cboFormaEfecto
        '
        Me.cboFormaEfecto.Location = New System.Drawing.Point(250, 49)
        Me.cboFormaEfecto.Name = "cboFormaEfecto"
        Me.cboFormaEfecto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboFormaEfecto.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Descripcion", "Forma", 60, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Near])})
        Me.cboFormaEfecto.Properties.DataSource = Me.bsFormaEfectos
        Me.cboFormaEfecto.Properties.DisplayMember = "Descripcion"
        Me.cboFormaEfecto.Properties.NullText = ""
        Me.cboFormaEfecto.Properties.ValueMember = "IDFormaEfecto"
        Me.cboFormaEfecto.Size = New System.Drawing.Size(110, 20)
        Me.cboFormaEfecto.TabIndex = 2
        '
        'bsFormaEfectos
        '
        Me.bsFormaEfectos.DataMember = "Formas_Efectos"
        Me.bsFormaEfectos.DataSource = Me.FormasEfectosDS1
        Comun.OrdenaAlIniciar(Me.bsFormaEfectos, "Descripcion")
        '
        'FormasEfectosDS1
        '
        Me.FormasEfectosDS1.DataSetName = "FormasEfectosDS"
        Me.FormasEfectosDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txtNombreComercial
        '
        Me.txtNombreComercial.Location = New System.Drawing.Point(250, 23)
        Me.txtNombreComercial.Name = "txtNombreComercial"
        Me.txtNombreComercial.Properties.ReadOnly = True
        Me.txtNombreComercial.Size = New System.Drawing.Size(323, 20)
        Me.txtNombreComercial.TabIndex = 2
        Me.txtNombreComercial.Tag = ""
        '
        'linkNombreComercial
        '
        Me.linkNombreComercial.EditValue = "Nombre Comercial"
        Me.linkNombreComercial.Location = New System.Drawing.Point(150, 24)
        Me.linkNombreComercial.Name = "linkNombreComercial"
        Me.linkNombreComercial.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkNombreComercial.Properties.Appearance.Options.UseBackColor = True
        Me.linkNombreComercial.Properties.Appearance.Options.UseTextOptions = True
        Me.linkNombreComercial.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.linkNombreComercial.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkNombreComercial.Size = New System.Drawing.Size(94, 18)
        Me.linkNombreComercial.TabIndex = 1
        '
        'cboTipoSujeto
        '
        Me.cboTipoSujeto.Location = New System.Drawing.Point(44, 23)
        Me.cboTipoSujeto.Name = "cboTipoSujeto"
        Me.cboTipoSujeto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboTipoSujeto.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Descripcion", " ", 60, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Near])})
        Me.cboTipoSujeto.Properties.DataSource = Me.bsTipoSujetos
        Me.cboTipoSujeto.Properties.DisplayMember = "Descripcion"
        Me.cboTipoSujeto.Properties.NullText = ""
        Me.cboTipoSujeto.Properties.ValueMember = "IDTipoSujeto"
        Me.cboTipoSujeto.Size = New System.Drawing.Size(100, 20)
        Me.cboTipoSujeto.TabIndex = 0
        '
        'bsTipoSujetos
        '
        Me.bsTipoSujetos.DataMember = "Tipos_Sujetos"
        Me.bsTipoSujetos.DataSource = Me.TiposSujetosDS1
        '
        'TiposSujetosDS1
        '
        Me.TiposSujetosDS1.DataSetName = "TiposSujetosDS"
        Me.TiposSujetosDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'bsTipoEfectos
        '
        Me.bsTipoEfectos.DataMember = "Tipos_Efectos"
        Me.bsTipoEfectos.DataSource = Me.TiposEfectosDS1
        '
        'TiposEfectosDS1
        '
        Me.TiposEfectosDS1.DataSetName = "TiposEfectosDS"
        Me.TiposEfectosDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 103)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(91, 13)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Efectos Agrupados"
        '
        'dgEfectos
        '
        Me.dgEfectos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgEfectos.DataSource = Me.bsEfectos
        Me.dgEfectos.Location = New System.Drawing.Point(12, 122)
        Me.dgEfectos.MainView = Me.gvEfectos
        Me.dgEfectos.Name = "dgEfectos"
        Me.dgEfectos.Size = New System.Drawing.Size(591, 221)
        Me.dgEfectos.TabIndex = 2
        Me.dgEfectos.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvEfectos, Me.GridView2})
        '
        'bsEfectos
        '
        Me.bsEfectos.DataMember = "Efectos"
        Me.bsEfectos.DataSource = Me.EfectosDS1
        '
        'EfectosDS1
        '
        Me.EfectosDS1.CampoCabecera = "IDEfecto"
        Me.EfectosDS1.ColumnaAgrupacion = "TempTipoEfecto"
        Me.EfectosDS1.ColumnaDevolver = "IDEfecto"
        Me.EfectosDS1.ColumnaOrdenacion = "IDEfecto"
        Me.EfectosDS1.ColumnasMantenimiento = CType(resources.GetObject("EfectosDS1.ColumnasMantenimiento"), System.Collections.ArrayList)
        Me.EfectosDS1.DataSetName = "EfectosDS"
        Me.EfectosDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.EfectosDS1.TablaMantenimiento = Me.EfectosDS1.Efectos
        Me.EfectosDS1.TipoOrdenacionColumna = EnlaceDatos.IMantenimiento.TipoOrdenacion.Ascendente
        '
        'gvEfectos
        '
        Me.gvEfectos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTempSeleccionada, Me.colIDEfecto, Me.colTempTipoEfecto, Me.colTempFormaEfecto, Me.colTempFactura, Me.colFechaVencimiento, Me.colTempImportePendiente, Me.colImpagado})
        Me.gvEfectos.GridControl = Me.dgEfectos
        Me.gvEfectos.Name = "gvEfectos"
        Me.gvEfectos.OptionsCustomization.AllowQuickHideColumns = False
        Me.gvEfectos.OptionsMenu.EnableColumnMenu = False
        Me.gvEfectos.OptionsView.ShowGroupPanel = False
        Me.gvEfectos.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colFechaVencimiento, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colTempSeleccionada
        '
        Me.colTempSeleccionada.FieldName = "TempSeleccionada"
        Me.colTempSeleccionada.Name = "colTempSeleccionada"
        Me.colTempSeleccionada.Visible = True
        Me.colTempSeleccionada.VisibleIndex = 0
        Me.colTempSeleccionada.Width = 23
        '
        'colIDEfecto
        '
        Me.colIDEfecto.Caption = "Nº Efecto"
        Me.colIDEfecto.FieldName = "IDEfecto"
        Me.colIDEfecto.Name = "colIDEfecto"
        Me.colIDEfecto.OptionsColumn.AllowEdit = False
        Me.colIDEfecto.Visible = True
        Me.colIDEfecto.VisibleIndex = 1
        '
        'colTempTipoEfecto
        '
        Me.colTempTipoEfecto.Caption = "Tipo"
        Me.colTempTipoEfecto.FieldName = "TempTipoEfecto"
        Me.colTempTipoEfecto.Name = "colTempTipoEfecto"
        Me.colTempTipoEfecto.OptionsColumn.AllowEdit = False
        Me.colTempTipoEfecto.Visible = True
        Me.colTempTipoEfecto.VisibleIndex = 2
        Me.colTempTipoEfecto.Width = 67
        '
        'colTempFormaEfecto
        '
        Me.colTempFormaEfecto.Caption = "Forma"
        Me.colTempFormaEfecto.FieldName = "TempFormaEfecto"
        Me.colTempFormaEfecto.Name = "colTempFormaEfecto"
        Me.colTempFormaEfecto.OptionsColumn.AllowEdit = False
        Me.colTempFormaEfecto.Visible = True
        Me.colTempFormaEfecto.VisibleIndex = 3
        Me.colTempFormaEfecto.Width = 82
        '
        'colTempFactura
        '
        Me.colTempFactura.Caption = "Factura"
        Me.colTempFactura.FieldName = "TempFactura"
        Me.colTempFactura.Name = "colTempFactura"
        Me.colTempFactura.OptionsColumn.AllowEdit = False
        Me.colTempFactura.Visible = True
        Me.colTempFactura.VisibleIndex = 5
        Me.colTempFactura.Width = 64
        '
        'colFechaVencimiento
        '
        Me.colFechaVencimiento.Caption = "Vencimiento"
        Me.colFechaVencimiento.FieldName = "FechaVencimiento"
        Me.colFechaVencimiento.Name = "colFechaVencimiento"
        Me.colFechaVencimiento.OptionsColumn.AllowEdit = False
        Me.colFechaVencimiento.Visible = True
        Me.colFechaVencimiento.VisibleIndex = 4
        Me.colFechaVencimiento.Width = 90
        '
        'colTempImportePendiente
        '
        Me.colTempImportePendiente.Caption = "Pendiente"
        Me.colTempImportePendiente.FieldName = "TempImportePendiente"
        Me.colTempImportePendiente.Name = "colTempImportePendiente"
        Me.colTempImportePendiente.OptionsColumn.AllowEdit = False
        Me.colTempImportePendiente.Visible = True
        Me.colTempImportePendiente.VisibleIndex = 6
        '
        'colImpagado
        '
        Me.colImpagado.Caption = "Impagado"
        Me.colImpagado.FieldName = "Impagado"
        Me.colImpagado.Name = "colImpagado"
        Me.colImpagado.OptionsColumn.AllowEdit = False
        Me.colImpagado.Visible = True
        Me.colImpagado.VisibleIndex = 7
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.dgEfectos
        Me.GridView2.Name = "GridView2"
        '
        'btnAceptar
        '
        Me.btnAceptar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAceptar.Location = New System.Drawing.Point(528, 349)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(75, 23)
        Me.btnAceptar.TabIndex = 3
        Me.btnAceptar.Text = "Aceptar"
        '
        'btnMarcarTodo
        '
        Me.btnMarcarTodo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnMarcarTodo.Location = New System.Drawing.Point(12, 349)
        Me.btnMarcarTodo.Name = "btnMarcarTodo"
        Me.btnMarcarTodo.Size = New System.Drawing.Size(96, 23)
        Me.btnMarcarTodo.TabIndex = 27
        Me.btnMarcarTodo.Text = "Marcar Todo"
        '
        'btnDesmarcarTodo
        '
        Me.btnDesmarcarTodo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDesmarcarTodo.Location = New System.Drawing.Point(114, 349)
        Me.btnDesmarcarTodo.Name = "btnDesmarcarTodo"
        Me.btnDesmarcarTodo.Size = New System.Drawing.Size(96, 23)
        Me.btnDesmarcarTodo.TabIndex = 26
        Me.btnDesmarcarTodo.Text = "Desmarcar Todo"
        '
        'fAgrupacionEfectos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(615, 384)
        Me.Controls.Add(Me.btnMarcarTodo)
        Me.Controls.Add(Me.btnDesmarcarTodo)
        Me.Controls.Add(Me.btnAceptar)
        Me.Controls.Add(Me.dgEfectos)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fAgrupacionEfectos"
        Me.Text = "Agrupación de Efectos"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dtVencimiento.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtVencimiento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboFormaEfecto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsFormaEfectos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FormasEfectosDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombreComercial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkNombreComercial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTipoSujeto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTipoSujetos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TiposSujetosDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTipoEfectos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TiposEfectosDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgEfectos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsEfectos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EfectosDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvEfectos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dgEfectos As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvEfectos As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnAceptar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents linkNombreComercial As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents cboTipoSujeto As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cboFormaEfecto As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents txtNombreComercial As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtVencimiento As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TiposSujetosDS1 As EnlaceDatos.TiposSujetosDS
    Friend WithEvents TiposEfectosDS1 As EnlaceDatos.TiposEfectosDS
    Friend WithEvents FormasEfectosDS1 As EnlaceDatos.FormasEfectosDS
    Friend WithEvents EfectosDS1 As EnlaceDatos.EfectosDS
    Friend WithEvents bsTipoSujetos As System.Windows.Forms.BindingSource
    Friend WithEvents bsTipoEfectos As System.Windows.Forms.BindingSource
    Friend WithEvents bsFormaEfectos As System.Windows.Forms.BindingSource
    Friend WithEvents bsEfectos As System.Windows.Forms.BindingSource
    Friend WithEvents colTempSeleccionada As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDEfecto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempTipoEfecto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaVencimiento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempFactura As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempImportePendiente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colImpagado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempFormaEfecto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnMarcarTodo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDesmarcarTodo As DevExpress.XtraEditors.SimpleButton
End Class
