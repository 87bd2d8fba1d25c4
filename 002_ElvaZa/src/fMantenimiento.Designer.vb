<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fMantenimiento
    Inherits DevExpress.XtraEditors.XtraForm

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

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.pnlSuperior = New System.Windows.Forms.Panel
        Me.pnlFiltros = New System.Windows.Forms.Panel
        Me.dgFiltros = New DevExpress.XtraGrid.GridControl
        Me.bsFiltros = New System.Windows.Forms.BindingSource(Me.components)
        Me.MantenimientoDS1 = New ElvaZa.MantenimientoDS
        Me.gvFiltros = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colCampoID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.cboCampos = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.bsCampos = New System.Windows.Forms.BindingSource(Me.components)
        Me.colOperadorID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.cboOperadores = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.bsOperadores = New System.Windows.Forms.BindingSource(Me.components)
        Me.colValor = New DevExpress.XtraGrid.Columns.GridColumn
        Me.pnlBusquedaSimple = New System.Windows.Forms.Panel
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.cboFiltroSimple = New DevExpress.XtraEditors.CheckedComboBoxEdit
        Me.btnBusquedaSimple = New DevExpress.XtraEditors.SimpleButton
        Me.txtBusquedaSimple = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.pnlInferior = New System.Windows.Forms.Panel
        Me.pnlSeleccion = New System.Windows.Forms.Panel
        Me.dgSeleccion = New DevExpress.XtraGrid.GridControl
        Me.gvSeleccion = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.pnlTitulo = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.pnlNavegacion = New System.Windows.Forms.Panel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.tsbEliminarFiltros = New System.Windows.Forms.ToolStripButton
        Me.tsbAceptar = New System.Windows.Forms.ToolStripButton
        Me.tsbGrabarCambios = New System.Windows.Forms.ToolStripButton
        Me.tsbExcel = New System.Windows.Forms.ToolStripButton
        Me.lblNumTotal = New System.Windows.Forms.ToolStripLabel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.DataNavigator1 = New DevExpress.XtraEditors.DataNavigator
        Me.bsEntidad = New System.Windows.Forms.BindingSource(Me.components)
        Me.pnlSuperior.SuspendLayout()
        Me.pnlFiltros.SuspendLayout()
        CType(Me.dgFiltros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsFiltros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MantenimientoDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvFiltros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCampos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCampos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOperadores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsOperadores, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBusquedaSimple.SuspendLayout()
        CType(Me.cboFiltroSimple.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBusquedaSimple.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlInferior.SuspendLayout()
        Me.pnlSeleccion.SuspendLayout()
        CType(Me.dgSeleccion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvSeleccion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTitulo.SuspendLayout()
        Me.pnlNavegacion.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.bsEntidad, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlSuperior
        '
        Me.pnlSuperior.Controls.Add(Me.pnlFiltros)
        Me.pnlSuperior.Controls.Add(Me.pnlBusquedaSimple)
        Me.pnlSuperior.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlSuperior.Location = New System.Drawing.Point(0, 0)
        Me.pnlSuperior.Name = "pnlSuperior"
        Me.pnlSuperior.Size = New System.Drawing.Size(823, 190)
        Me.pnlSuperior.TabIndex = 1
        '
        'pnlFiltros
        '
        Me.pnlFiltros.Controls.Add(Me.dgFiltros)
        Me.pnlFiltros.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlFiltros.Location = New System.Drawing.Point(0, 31)
        Me.pnlFiltros.Name = "pnlFiltros"
        Me.pnlFiltros.Size = New System.Drawing.Size(823, 159)
        Me.pnlFiltros.TabIndex = 4
        '
        'dgFiltros
        '
        Me.dgFiltros.DataMember = "Filtros"
        Me.dgFiltros.DataSource = Me.bsFiltros
        Me.dgFiltros.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgFiltros.EmbeddedNavigator.TextStringFormat = "Registro {0} de {1}"
        Me.dgFiltros.Location = New System.Drawing.Point(0, 0)
        Me.dgFiltros.MainView = Me.gvFiltros
        Me.dgFiltros.Name = "dgFiltros"
        Me.dgFiltros.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.cboCampos, Me.cboOperadores})
        Me.dgFiltros.Size = New System.Drawing.Size(823, 159)
        Me.dgFiltros.TabIndex = 0
        Me.dgFiltros.UseEmbeddedNavigator = True
        Me.dgFiltros.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvFiltros})
        '
        'bsFiltros
        '
        Me.bsFiltros.DataSource = Me.MantenimientoDS1
        Me.bsFiltros.Position = 0
        '
        'MantenimientoDS1
        '
        Me.MantenimientoDS1.DataSetName = "MantenimientoDS"
        Me.MantenimientoDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gvFiltros
        '
        Me.gvFiltros.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCampoID, Me.colOperadorID, Me.colValor})
        Me.gvFiltros.GridControl = Me.dgFiltros
        Me.gvFiltros.Name = "gvFiltros"
        Me.gvFiltros.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.gvFiltros.OptionsView.ShowGroupPanel = False
        '
        'colCampoID
        '
        Me.colCampoID.Caption = "Campo"
        Me.colCampoID.ColumnEdit = Me.cboCampos
        Me.colCampoID.FieldName = "CampoID"
        Me.colCampoID.Name = "colCampoID"
        Me.colCampoID.Visible = True
        Me.colCampoID.VisibleIndex = 0
        Me.colCampoID.Width = 340
        '
        'cboCampos
        '
        Me.cboCampos.AutoHeight = False
        Me.cboCampos.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboCampos.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Nombre", "Nombre", 43, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cboCampos.DataSource = Me.bsCampos
        Me.cboCampos.DisplayMember = "Nombre"
        Me.cboCampos.Name = "cboCampos"
        Me.cboCampos.NullText = ""
        Me.cboCampos.ValueMember = "IDCampo"
        '
        'bsCampos
        '
        Me.bsCampos.DataSource = Me.bsFiltros
        Me.bsCampos.DataMember = "Campos"
        '
        'colOperadorID
        '
        Me.colOperadorID.Caption = "Operador"
        Me.colOperadorID.ColumnEdit = Me.cboOperadores
        Me.colOperadorID.FieldName = "OperadorID"
        Me.colOperadorID.Name = "colOperadorID"
        Me.colOperadorID.Visible = True
        Me.colOperadorID.VisibleIndex = 1
        Me.colOperadorID.Width = 92
        '
        'cboOperadores
        '
        Me.cboOperadores.AutoHeight = False
        Me.cboOperadores.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboOperadores.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Descripcion", "Descripcion", 60, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cboOperadores.DataSource = Me.bsOperadores
        Me.cboOperadores.DisplayMember = "Descripcion"
        Me.cboOperadores.Name = "cboOperadores"
        Me.cboOperadores.NullText = ""
        Me.cboOperadores.ValueMember = "IDOperador"
        '
        'bsOperadores
        '
        Me.bsOperadores.DataSource = Me.bsFiltros
        Me.bsOperadores.DataMember = "Operadores"
        '
        'colValor
        '
        Me.colValor.Caption = "Valor"
        Me.colValor.FieldName = "Valor"
        Me.colValor.Name = "colValor"
        Me.colValor.Visible = True
        Me.colValor.VisibleIndex = 2
        Me.colValor.Width = 370
        '
        'pnlBusquedaSimple
        '
        Me.pnlBusquedaSimple.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlBusquedaSimple.Controls.Add(Me.LabelControl2)
        Me.pnlBusquedaSimple.Controls.Add(Me.cboFiltroSimple)
        Me.pnlBusquedaSimple.Controls.Add(Me.btnBusquedaSimple)
        Me.pnlBusquedaSimple.Controls.Add(Me.txtBusquedaSimple)
        Me.pnlBusquedaSimple.Controls.Add(Me.LabelControl1)
        Me.pnlBusquedaSimple.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlBusquedaSimple.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pnlBusquedaSimple.Location = New System.Drawing.Point(0, 0)
        Me.pnlBusquedaSimple.Name = "pnlBusquedaSimple"
        Me.pnlBusquedaSimple.Size = New System.Drawing.Size(823, 31)
        Me.pnlBusquedaSimple.TabIndex = 3
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(471, 7)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(77, 13)
        Me.LabelControl2.TabIndex = 5
        Me.LabelControl2.Text = "Filtros Aplicados"
        '
        'cboFiltroSimple
        '
        Me.cboFiltroSimple.Location = New System.Drawing.Point(557, 3)
        Me.cboFiltroSimple.Name = "cboFiltroSimple"
        Me.cboFiltroSimple.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboFiltroSimple.Properties.PopupFormMinSize = New System.Drawing.Size(100, 200)
        Me.cboFiltroSimple.Properties.SelectAllItemCaption = "(Todos)"
        Me.cboFiltroSimple.Size = New System.Drawing.Size(174, 20)
        Me.cboFiltroSimple.TabIndex = 4
        '
        'btnBusquedaSimple
        '
        Me.btnBusquedaSimple.Location = New System.Drawing.Point(368, 2)
        Me.btnBusquedaSimple.Name = "btnBusquedaSimple"
        Me.btnBusquedaSimple.Size = New System.Drawing.Size(87, 23)
        Me.btnBusquedaSimple.TabIndex = 2
        Me.btnBusquedaSimple.Text = "Búsqueda"
        '
        'txtBusquedaSimple
        '
        Me.txtBusquedaSimple.Location = New System.Drawing.Point(174, 3)
        Me.txtBusquedaSimple.Name = "txtBusquedaSimple"
        Me.txtBusquedaSimple.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.txtBusquedaSimple.Size = New System.Drawing.Size(187, 20)
        Me.txtBusquedaSimple.TabIndex = 1
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(87, 7)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(80, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Búsqueda Simple"
        '
        'pnlInferior
        '
        Me.pnlInferior.Controls.Add(Me.pnlSeleccion)
        Me.pnlInferior.Controls.Add(Me.pnlTitulo)
        Me.pnlInferior.Controls.Add(Me.pnlNavegacion)
        Me.pnlInferior.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlInferior.Location = New System.Drawing.Point(0, 190)
        Me.pnlInferior.Name = "pnlInferior"
        Me.pnlInferior.Size = New System.Drawing.Size(823, 335)
        Me.pnlInferior.TabIndex = 2
        '
        'pnlSeleccion
        '
        Me.pnlSeleccion.Controls.Add(Me.dgSeleccion)
        Me.pnlSeleccion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlSeleccion.Location = New System.Drawing.Point(0, 26)
        Me.pnlSeleccion.Name = "pnlSeleccion"
        Me.pnlSeleccion.Size = New System.Drawing.Size(823, 284)
        Me.pnlSeleccion.TabIndex = 3
        '
        'dgSeleccion
        '
        Me.dgSeleccion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgSeleccion.Location = New System.Drawing.Point(0, 0)
        Me.dgSeleccion.MainView = Me.gvSeleccion
        Me.dgSeleccion.Name = "dgSeleccion"
        Me.dgSeleccion.Size = New System.Drawing.Size(823, 284)
        Me.dgSeleccion.TabIndex = 0
        Me.dgSeleccion.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvSeleccion})
        '
        'gvSeleccion
        '
        Me.gvSeleccion.GridControl = Me.dgSeleccion
        Me.gvSeleccion.GroupPanelText = "Arrastre una Cabecera de Columna para Agrupar por esa Columna"
        Me.gvSeleccion.Name = "gvSeleccion"
        Me.gvSeleccion.OptionsCustomization.AllowFilter = False
        Me.gvSeleccion.OptionsView.ShowDetailButtons = False
        '
        'pnlTitulo
        '
        Me.pnlTitulo.Controls.Add(Me.Label1)
        Me.pnlTitulo.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTitulo.Location = New System.Drawing.Point(0, 0)
        Me.pnlTitulo.Name = "pnlTitulo"
        Me.pnlTitulo.Size = New System.Drawing.Size(823, 26)
        Me.pnlTitulo.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(823, 26)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "  Selección"
        '
        'pnlNavegacion
        '
        Me.pnlNavegacion.Controls.Add(Me.ToolStrip1)
        Me.pnlNavegacion.Controls.Add(Me.Panel1)
        Me.pnlNavegacion.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlNavegacion.Location = New System.Drawing.Point(0, 310)
        Me.pnlNavegacion.Name = "pnlNavegacion"
        Me.pnlNavegacion.Size = New System.Drawing.Size(823, 25)
        Me.pnlNavegacion.TabIndex = 1
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbEliminarFiltros, Me.tsbAceptar, Me.tsbGrabarCambios, Me.tsbExcel, Me.lblNumTotal})
        Me.ToolStrip1.Location = New System.Drawing.Point(307, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(516, 25)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tsbEliminarFiltros
        '
        Me.tsbEliminarFiltros.Image = Global.ElvaZa.My.Resources.Resources.imgCancelar
        Me.tsbEliminarFiltros.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbEliminarFiltros.Name = "tsbEliminarFiltros"
        Me.tsbEliminarFiltros.Size = New System.Drawing.Size(95, 22)
        Me.tsbEliminarFiltros.Text = "Eliminar Filtros"
        '
        'tsbAceptar
        '
        Me.tsbAceptar.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbAceptar.Image = Global.ElvaZa.My.Resources.Resources.imgAceptar
        Me.tsbAceptar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbAceptar.Name = "tsbAceptar"
        Me.tsbAceptar.Size = New System.Drawing.Size(65, 22)
        Me.tsbAceptar.Text = "Aceptar"
        '
        'tsbGrabarCambios
        '
        Me.tsbGrabarCambios.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbGrabarCambios.Image = Global.ElvaZa.My.Resources.Resources.imgGuardar
        Me.tsbGrabarCambios.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbGrabarCambios.Name = "tsbGrabarCambios"
        Me.tsbGrabarCambios.Size = New System.Drawing.Size(103, 22)
        Me.tsbGrabarCambios.Text = "Grabar Cambios"
        '
        'tsbExcel
        '
        Me.tsbExcel.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbExcel.Image = Global.ElvaZa.My.Resources.Resources.Excel
        Me.tsbExcel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbExcel.Name = "tsbExcel"
        Me.tsbExcel.Size = New System.Drawing.Size(77, 22)
        Me.tsbExcel.Text = "Exp. Excel"
        '
        'lblNumTotal
        '
        Me.lblNumTotal.Name = "lblNumTotal"
        Me.lblNumTotal.Size = New System.Drawing.Size(0, 22)
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.DataNavigator1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(307, 25)
        Me.Panel1.TabIndex = 0
        '
        'DataNavigator1
        '
        Me.DataNavigator1.Buttons.CancelEdit.Visible = False
        Me.DataNavigator1.Buttons.EndEdit.Visible = False
        Me.DataNavigator1.DataSource = Me.bsEntidad
        Me.DataNavigator1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.DataNavigator1.Name = "DataNavigator1"
        Me.DataNavigator1.Size = New System.Drawing.Size(307, 25)
        Me.DataNavigator1.TabIndex = 0
        Me.DataNavigator1.Text = "DataNavigator1"
        Me.DataNavigator1.TextLocation = DevExpress.XtraEditors.NavigatorButtonsTextLocation.End
        Me.DataNavigator1.TextStringFormat = "Registro {0} de {1}"
        '
        'fMantenimiento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(823, 525)
        Me.Controls.Add(Me.pnlInferior)
        Me.Controls.Add(Me.pnlSuperior)
        Me.Name = "fMantenimiento"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "fMantenimiento"
        Me.pnlSuperior.ResumeLayout(False)
        Me.pnlFiltros.ResumeLayout(False)
        CType(Me.dgFiltros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsFiltros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MantenimientoDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvFiltros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCampos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCampos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOperadores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsOperadores, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBusquedaSimple.ResumeLayout(False)
        Me.pnlBusquedaSimple.PerformLayout()
        CType(Me.cboFiltroSimple.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBusquedaSimple.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInferior.ResumeLayout(False)
        Me.pnlSeleccion.ResumeLayout(False)
        CType(Me.dgSeleccion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvSeleccion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTitulo.ResumeLayout(False)
        Me.pnlNavegacion.ResumeLayout(False)
        Me.pnlNavegacion.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.bsEntidad, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlSuperior As System.Windows.Forms.Panel
    Friend WithEvents pnlFiltros As System.Windows.Forms.Panel
    Friend WithEvents pnlBusquedaSimple As System.Windows.Forms.Panel
    Friend WithEvents pnlInferior As System.Windows.Forms.Panel
    Friend WithEvents pnlSeleccion As System.Windows.Forms.Panel
    Friend WithEvents pnlTitulo As System.Windows.Forms.Panel
    Friend WithEvents pnlNavegacion As System.Windows.Forms.Panel
    Friend WithEvents btnBusquedaSimple As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtBusquedaSimple As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dgFiltros As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvFiltros As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents MantenimientoDS1 As ElvaZa.MantenimientoDS
    Friend WithEvents bsFiltros As System.Windows.Forms.BindingSource
    Friend WithEvents colCampoID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboCampos As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents bsCampos As System.Windows.Forms.BindingSource
    Friend WithEvents colOperadorID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboOperadores As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents bsOperadores As System.Windows.Forms.BindingSource
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dgSeleccion As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvSeleccion As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents DataNavigator1 As DevExpress.XtraEditors.DataNavigator
    Friend WithEvents tsbEliminarFiltros As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbAceptar As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbGrabarCambios As System.Windows.Forms.ToolStripButton
    Friend WithEvents bsEntidad As System.Windows.Forms.BindingSource
    Friend WithEvents lblNumTotal As System.Windows.Forms.ToolStripLabel
    Friend WithEvents cboFiltroSimple As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tsbExcel As System.Windows.Forms.ToolStripButton
End Class
