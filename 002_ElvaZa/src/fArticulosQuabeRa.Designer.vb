<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fArticulosQuabeRa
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
        Me.components = New System.ComponentModel.Container
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.btnSubFamilia = New DevExpress.XtraEditors.ButtonEdit
        Me.btnLeer = New DevExpress.XtraEditors.SimpleButton
        Me.btnFichero = New DevExpress.XtraEditors.ButtonEdit
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.lblHojas = New DevExpress.XtraEditors.LabelControl
        Me.pbHojas = New DevExpress.XtraEditors.ProgressBarControl
        Me.bwLeer = New System.ComponentModel.BackgroundWorker
        Me.pbLineas = New DevExpress.XtraEditors.ProgressBarControl
        Me.lblLineas = New DevExpress.XtraEditors.LabelControl
        Me.DsArticulosQuabeRa1 = New ElvaZa.dsArticulosQuabeRa
        Me.bsArticulos = New System.Windows.Forms.BindingSource(Me.components)
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.xtpPiezas = New DevExpress.XtraTab.XtraTabPage
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.PiezasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colCodFamilia = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFamilia = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCodPieza = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPieza = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colUbi1Pieza = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colUbi2Pieza = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colUbi3Pieza = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colUbi4Pieza = New DevExpress.XtraGrid.Columns.GridColumn
        Me.xtpMotos = New DevExpress.XtraTab.XtraTabPage
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl
        Me.MotosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colMarca = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colModelo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colAño = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCodigo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.xtpArticulos = New DevExpress.XtraTab.XtraTabPage
        Me.btnNada = New DevExpress.XtraEditors.SimpleButton
        Me.btnTodo = New DevExpress.XtraEditors.SimpleButton
        Me.dgArticulos = New DevExpress.XtraGrid.GridControl
        Me.ArticulosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.gvArticulos = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colCodigo1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDescripcion = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMarca1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colModelo1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colAño1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTipo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colExiste = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTempSeleccionado = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colUbi1Articulo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colUbi2Articulo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colUbi3Articulo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colUbi4Articulo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.btnProcesar = New DevExpress.XtraEditors.SimpleButton
        Me.btnCancelar = New DevExpress.XtraEditors.SimpleButton
        Me.bwProcesar = New System.ComponentModel.BackgroundWorker
        Me.bwCrearArticulos = New System.ComponentModel.BackgroundWorker
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.btnSubFamilia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnFichero.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbHojas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbLineas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsArticulosQuabeRa1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsArticulos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.xtpPiezas.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PiezasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtpMotos.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MotosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtpArticulos.SuspendLayout()
        CType(Me.dgArticulos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticulosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvArticulos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.btnSubFamilia)
        Me.GroupControl1.Controls.Add(Me.btnLeer)
        Me.GroupControl1.Controls.Add(Me.btnFichero)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 12)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1095, 87)
        Me.GroupControl1.TabIndex = 7
        Me.GroupControl1.Text = "Fichero"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(18, 59)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(50, 13)
        Me.LabelControl2.TabIndex = 9
        Me.LabelControl2.Text = "SubFamilia"
        '
        'btnSubFamilia
        '
        Me.btnSubFamilia.Location = New System.Drawing.Point(74, 56)
        Me.btnSubFamilia.Name = "btnSubFamilia"
        Me.btnSubFamilia.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.btnSubFamilia.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.btnSubFamilia.Size = New System.Drawing.Size(195, 20)
        Me.btnSubFamilia.TabIndex = 8
        '
        'btnLeer
        '
        Me.btnLeer.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLeer.Location = New System.Drawing.Point(1004, 27)
        Me.btnLeer.Name = "btnLeer"
        Me.btnLeer.Size = New System.Drawing.Size(75, 23)
        Me.btnLeer.TabIndex = 7
        Me.btnLeer.Text = "Leer Excel"
        '
        'btnFichero
        '
        Me.btnFichero.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFichero.Location = New System.Drawing.Point(74, 30)
        Me.btnFichero.Name = "btnFichero"
        Me.btnFichero.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.btnFichero.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.btnFichero.Size = New System.Drawing.Size(924, 20)
        Me.btnFichero.TabIndex = 6
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(27, 33)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(41, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Artículos"
        '
        'lblHojas
        '
        Me.lblHojas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblHojas.Appearance.Options.UseTextOptions = True
        Me.lblHojas.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblHojas.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblHojas.Location = New System.Drawing.Point(27, 109)
        Me.lblHojas.Name = "lblHojas"
        Me.lblHojas.Size = New System.Drawing.Size(1064, 13)
        Me.lblHojas.TabIndex = 8
        Me.lblHojas.Text = "   "
        '
        'pbHojas
        '
        Me.pbHojas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbHojas.Location = New System.Drawing.Point(27, 128)
        Me.pbHojas.Name = "pbHojas"
        Me.pbHojas.Size = New System.Drawing.Size(1064, 18)
        Me.pbHojas.TabIndex = 9
        '
        'bwLeer
        '
        '
        'pbLineas
        '
        Me.pbLineas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbLineas.Location = New System.Drawing.Point(27, 171)
        Me.pbLineas.Name = "pbLineas"
        Me.pbLineas.Size = New System.Drawing.Size(1064, 18)
        Me.pbLineas.TabIndex = 11
        '
        'lblLineas
        '
        Me.lblLineas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblLineas.Appearance.Options.UseTextOptions = True
        Me.lblLineas.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblLineas.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblLineas.Location = New System.Drawing.Point(27, 152)
        Me.lblLineas.Name = "lblLineas"
        Me.lblLineas.Size = New System.Drawing.Size(1064, 13)
        Me.lblLineas.TabIndex = 10
        Me.lblLineas.Text = "   "
        '
        'DsArticulosQuabeRa1
        '
        Me.DsArticulosQuabeRa1.DataSetName = "dsArticulosQuabeRa"
        Me.DsArticulosQuabeRa1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'bsArticulos
        '
        Me.bsArticulos.DataSource = Me.DsArticulosQuabeRa1
        Me.bsArticulos.Position = 0
        Me.bsArticulos.Sort = ""
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(12, 195)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.xtpPiezas
        Me.XtraTabControl1.Size = New System.Drawing.Size(1095, 453)
        Me.XtraTabControl1.TabIndex = 12
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xtpPiezas, Me.xtpMotos, Me.xtpArticulos})
        Me.XtraTabControl1.Visible = False
        '
        'xtpPiezas
        '
        Me.xtpPiezas.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.xtpPiezas.Controls.Add(Me.GridControl1)
        Me.xtpPiezas.Name = "xtpPiezas"
        Me.xtpPiezas.Size = New System.Drawing.Size(1086, 422)
        Me.xtpPiezas.Text = "Piezas"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.PiezasBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.NextPage.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.PrevPage.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.GridControl1.EmbeddedNavigator.TextStringFormat = "Registro {0} de {1}"
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1086, 422)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.UseEmbeddedNavigator = True
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'PiezasBindingSource
        '
        Me.PiezasBindingSource.DataSource = Me.bsArticulos
        Me.PiezasBindingSource.DataMember = "Piezas"
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCodFamilia, Me.colFamilia, Me.colCodPieza, Me.colPieza, Me.colUbi1Pieza, Me.colUbi2Pieza, Me.colUbi3Pieza, Me.colUbi4Pieza})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colCodFamilia
        '
        Me.colCodFamilia.Caption = "Cod. Tipo"
        Me.colCodFamilia.FieldName = "CodFamilia"
        Me.colCodFamilia.Name = "colCodFamilia"
        Me.colCodFamilia.OptionsColumn.FixedWidth = True
        Me.colCodFamilia.Visible = True
        Me.colCodFamilia.VisibleIndex = 0
        Me.colCodFamilia.Width = 100
        '
        'colFamilia
        '
        Me.colFamilia.Caption = "Tipo"
        Me.colFamilia.FieldName = "Familia"
        Me.colFamilia.Name = "colFamilia"
        Me.colFamilia.Visible = True
        Me.colFamilia.VisibleIndex = 1
        Me.colFamilia.Width = 295
        '
        'colCodPieza
        '
        Me.colCodPieza.Caption = "Cod. Pieza"
        Me.colCodPieza.FieldName = "CodPieza"
        Me.colCodPieza.Name = "colCodPieza"
        Me.colCodPieza.OptionsColumn.FixedWidth = True
        Me.colCodPieza.Visible = True
        Me.colCodPieza.VisibleIndex = 2
        Me.colCodPieza.Width = 100
        '
        'colPieza
        '
        Me.colPieza.FieldName = "Pieza"
        Me.colPieza.Name = "colPieza"
        Me.colPieza.Visible = True
        Me.colPieza.VisibleIndex = 3
        Me.colPieza.Width = 282
        '
        'colUbi1Pieza
        '
        Me.colUbi1Pieza.Caption = "Ubicacion1"
        Me.colUbi1Pieza.FieldName = "Ubicacion1"
        Me.colUbi1Pieza.Name = "colUbi1Pieza"
        Me.colUbi1Pieza.OptionsColumn.FixedWidth = True
        Me.colUbi1Pieza.Visible = True
        Me.colUbi1Pieza.VisibleIndex = 4
        Me.colUbi1Pieza.Width = 71
        '
        'colUbi2Pieza
        '
        Me.colUbi2Pieza.Caption = "Ubicacion2"
        Me.colUbi2Pieza.FieldName = "Ubicacion2"
        Me.colUbi2Pieza.Name = "colUbi2Pieza"
        Me.colUbi2Pieza.OptionsColumn.FixedWidth = True
        Me.colUbi2Pieza.Visible = True
        Me.colUbi2Pieza.VisibleIndex = 5
        Me.colUbi2Pieza.Width = 71
        '
        'colUbi3Pieza
        '
        Me.colUbi3Pieza.Caption = "Ubicacion3"
        Me.colUbi3Pieza.FieldName = "Ubicacion3"
        Me.colUbi3Pieza.Name = "colUbi3Pieza"
        Me.colUbi3Pieza.OptionsColumn.FixedWidth = True
        Me.colUbi3Pieza.Visible = True
        Me.colUbi3Pieza.VisibleIndex = 6
        Me.colUbi3Pieza.Width = 71
        '
        'colUbi4Pieza
        '
        Me.colUbi4Pieza.Caption = "Ubicacion4"
        Me.colUbi4Pieza.FieldName = "Ubicacion4"
        Me.colUbi4Pieza.Name = "colUbi4Pieza"
        Me.colUbi4Pieza.OptionsColumn.FixedWidth = True
        Me.colUbi4Pieza.Visible = True
        Me.colUbi4Pieza.VisibleIndex = 7
        Me.colUbi4Pieza.Width = 71
        '
        'xtpMotos
        '
        Me.xtpMotos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.xtpMotos.Controls.Add(Me.GridControl2)
        Me.xtpMotos.Name = "xtpMotos"
        Me.xtpMotos.Size = New System.Drawing.Size(1086, 422)
        Me.xtpMotos.Text = "Motos"
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.MotosBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.GridControl2.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.GridControl2.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.GridControl2.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.GridControl2.EmbeddedNavigator.Buttons.NextPage.Visible = False
        Me.GridControl2.EmbeddedNavigator.Buttons.PrevPage.Visible = False
        Me.GridControl2.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.GridControl2.EmbeddedNavigator.TextStringFormat = "Registro {0} de {1}"
        Me.GridControl2.Location = New System.Drawing.Point(0, 0)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(1086, 422)
        Me.GridControl2.TabIndex = 0
        Me.GridControl2.UseEmbeddedNavigator = True
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'MotosBindingSource
        '
        Me.MotosBindingSource.DataSource = Me.bsArticulos
        Me.MotosBindingSource.DataMember = "Motos"
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colMarca, Me.colModelo, Me.colAño, Me.colCodigo})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsBehavior.Editable = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'colMarca
        '
        Me.colMarca.FieldName = "Marca"
        Me.colMarca.Name = "colMarca"
        Me.colMarca.Visible = True
        Me.colMarca.VisibleIndex = 0
        '
        'colModelo
        '
        Me.colModelo.FieldName = "Modelo"
        Me.colModelo.Name = "colModelo"
        Me.colModelo.Visible = True
        Me.colModelo.VisibleIndex = 1
        '
        'colAño
        '
        Me.colAño.FieldName = "Año"
        Me.colAño.Name = "colAño"
        Me.colAño.Visible = True
        Me.colAño.VisibleIndex = 2
        '
        'colCodigo
        '
        Me.colCodigo.FieldName = "Codigo"
        Me.colCodigo.Name = "colCodigo"
        Me.colCodigo.Visible = True
        Me.colCodigo.VisibleIndex = 3
        '
        'xtpArticulos
        '
        Me.xtpArticulos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.xtpArticulos.Controls.Add(Me.btnNada)
        Me.xtpArticulos.Controls.Add(Me.btnTodo)
        Me.xtpArticulos.Controls.Add(Me.dgArticulos)
        Me.xtpArticulos.Name = "xtpArticulos"
        Me.xtpArticulos.Size = New System.Drawing.Size(1086, 422)
        Me.xtpArticulos.Text = "Artículos"
        '
        'btnNada
        '
        Me.btnNada.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnNada.Location = New System.Drawing.Point(103, 396)
        Me.btnNada.Name = "btnNada"
        Me.btnNada.Size = New System.Drawing.Size(94, 23)
        Me.btnNada.TabIndex = 2
        Me.btnNada.Text = "Desmarcar Todo"
        '
        'btnTodo
        '
        Me.btnTodo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnTodo.Location = New System.Drawing.Point(3, 396)
        Me.btnTodo.Name = "btnTodo"
        Me.btnTodo.Size = New System.Drawing.Size(94, 23)
        Me.btnTodo.TabIndex = 1
        Me.btnTodo.Text = "Marcar Todo"
        '
        'dgArticulos
        '
        Me.dgArticulos.DataSource = Me.ArticulosBindingSource
        Me.dgArticulos.Dock = System.Windows.Forms.DockStyle.Top
        Me.dgArticulos.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.dgArticulos.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.dgArticulos.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.dgArticulos.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.dgArticulos.EmbeddedNavigator.Buttons.NextPage.Visible = False
        Me.dgArticulos.EmbeddedNavigator.Buttons.PrevPage.Visible = False
        Me.dgArticulos.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.dgArticulos.EmbeddedNavigator.TextStringFormat = "Registro {0} de {1}"
        Me.dgArticulos.Location = New System.Drawing.Point(0, 0)
        Me.dgArticulos.MainView = Me.gvArticulos
        Me.dgArticulos.Name = "dgArticulos"
        Me.dgArticulos.Size = New System.Drawing.Size(1086, 390)
        Me.dgArticulos.TabIndex = 0
        Me.dgArticulos.UseEmbeddedNavigator = True
        Me.dgArticulos.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvArticulos})
        '
        'ArticulosBindingSource
        '
        Me.ArticulosBindingSource.DataSource = Me.bsArticulos
        Me.ArticulosBindingSource.DataMember = "Articulos"
        Me.ArticulosBindingSource.Sort = ""
        '
        'gvArticulos
        '
        Me.gvArticulos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCodigo1, Me.colDescripcion, Me.colMarca1, Me.colModelo1, Me.colAño1, Me.colTipo, Me.colExiste, Me.colTempSeleccionado, Me.colUbi1Articulo, Me.colUbi2Articulo, Me.colUbi3Articulo, Me.colUbi4Articulo})
        Me.gvArticulos.GridControl = Me.dgArticulos
        Me.gvArticulos.Name = "gvArticulos"
        Me.gvArticulos.OptionsView.ShowGroupPanel = False
        Me.gvArticulos.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colExiste, DevExpress.Data.ColumnSortOrder.Descending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCodigo1, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colCodigo1
        '
        Me.colCodigo1.FieldName = "Codigo"
        Me.colCodigo1.Name = "colCodigo1"
        Me.colCodigo1.OptionsColumn.AllowEdit = False
        Me.colCodigo1.OptionsColumn.FixedWidth = True
        Me.colCodigo1.Visible = True
        Me.colCodigo1.VisibleIndex = 1
        Me.colCodigo1.Width = 120
        '
        'colDescripcion
        '
        Me.colDescripcion.FieldName = "Descripcion"
        Me.colDescripcion.Name = "colDescripcion"
        Me.colDescripcion.OptionsColumn.AllowEdit = False
        Me.colDescripcion.Visible = True
        Me.colDescripcion.VisibleIndex = 2
        Me.colDescripcion.Width = 248
        '
        'colMarca1
        '
        Me.colMarca1.FieldName = "Marca"
        Me.colMarca1.Name = "colMarca1"
        Me.colMarca1.OptionsColumn.AllowEdit = False
        Me.colMarca1.OptionsColumn.FixedWidth = True
        Me.colMarca1.Visible = True
        Me.colMarca1.VisibleIndex = 3
        Me.colMarca1.Width = 80
        '
        'colModelo1
        '
        Me.colModelo1.FieldName = "Modelo"
        Me.colModelo1.Name = "colModelo1"
        Me.colModelo1.OptionsColumn.AllowEdit = False
        Me.colModelo1.OptionsColumn.FixedWidth = True
        Me.colModelo1.Visible = True
        Me.colModelo1.VisibleIndex = 4
        Me.colModelo1.Width = 100
        '
        'colAño1
        '
        Me.colAño1.FieldName = "Año"
        Me.colAño1.Name = "colAño1"
        Me.colAño1.OptionsColumn.AllowEdit = False
        Me.colAño1.OptionsColumn.FixedWidth = True
        Me.colAño1.Visible = True
        Me.colAño1.VisibleIndex = 5
        Me.colAño1.Width = 80
        '
        'colTipo
        '
        Me.colTipo.FieldName = "Tipo"
        Me.colTipo.Name = "colTipo"
        Me.colTipo.OptionsColumn.AllowEdit = False
        Me.colTipo.OptionsColumn.FixedWidth = True
        Me.colTipo.Visible = True
        Me.colTipo.VisibleIndex = 6
        Me.colTipo.Width = 130
        '
        'colExiste
        '
        Me.colExiste.FieldName = "Existe"
        Me.colExiste.Name = "colExiste"
        Me.colExiste.OptionsColumn.AllowEdit = False
        Me.colExiste.OptionsColumn.FixedWidth = True
        Me.colExiste.Width = 55
        '
        'colTempSeleccionado
        '
        Me.colTempSeleccionado.Caption = " "
        Me.colTempSeleccionado.FieldName = "TempSeleccionado"
        Me.colTempSeleccionado.Name = "colTempSeleccionado"
        Me.colTempSeleccionado.OptionsColumn.FixedWidth = True
        Me.colTempSeleccionado.Visible = True
        Me.colTempSeleccionado.VisibleIndex = 0
        Me.colTempSeleccionado.Width = 23
        '
        'colUbi1Articulo
        '
        Me.colUbi1Articulo.Caption = "Ubicacion1"
        Me.colUbi1Articulo.FieldName = "Ubicacion1"
        Me.colUbi1Articulo.Name = "colUbi1Articulo"
        Me.colUbi1Articulo.OptionsColumn.AllowEdit = False
        Me.colUbi1Articulo.OptionsColumn.FixedWidth = True
        Me.colUbi1Articulo.Visible = True
        Me.colUbi1Articulo.VisibleIndex = 7
        Me.colUbi1Articulo.Width = 71
        '
        'colUbi2Articulo
        '
        Me.colUbi2Articulo.Caption = "Ubicacion2"
        Me.colUbi2Articulo.FieldName = "Ubicacion2"
        Me.colUbi2Articulo.Name = "colUbi2Articulo"
        Me.colUbi2Articulo.OptionsColumn.AllowEdit = False
        Me.colUbi2Articulo.OptionsColumn.FixedWidth = True
        Me.colUbi2Articulo.Visible = True
        Me.colUbi2Articulo.VisibleIndex = 8
        Me.colUbi2Articulo.Width = 71
        '
        'colUbi3Articulo
        '
        Me.colUbi3Articulo.Caption = "Ubicacion3"
        Me.colUbi3Articulo.FieldName = "Ubicacion3"
        Me.colUbi3Articulo.Name = "colUbi3Articulo"
        Me.colUbi3Articulo.OptionsColumn.AllowEdit = False
        Me.colUbi3Articulo.OptionsColumn.FixedWidth = True
        Me.colUbi3Articulo.Visible = True
        Me.colUbi3Articulo.VisibleIndex = 9
        Me.colUbi3Articulo.Width = 71
        '
        'colUbi4Articulo
        '
        Me.colUbi4Articulo.Caption = "Ubicacion4"
        Me.colUbi4Articulo.FieldName = "Ubicacion4"
        Me.colUbi4Articulo.Name = "colUbi4Articulo"
        Me.colUbi4Articulo.OptionsColumn.AllowEdit = False
        Me.colUbi4Articulo.OptionsColumn.FixedWidth = True
        Me.colUbi4Articulo.Visible = True
        Me.colUbi4Articulo.VisibleIndex = 10
        Me.colUbi4Articulo.Width = 71
        '
        'btnProcesar
        '
        Me.btnProcesar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnProcesar.Location = New System.Drawing.Point(996, 654)
        Me.btnProcesar.Name = "btnProcesar"
        Me.btnProcesar.Size = New System.Drawing.Size(111, 23)
        Me.btnProcesar.TabIndex = 13
        Me.btnProcesar.Text = "Iniciar Proceso"
        '
        'btnCancelar
        '
        Me.btnCancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancelar.Location = New System.Drawing.Point(12, 654)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(75, 23)
        Me.btnCancelar.TabIndex = 14
        Me.btnCancelar.Text = "Cancelar"
        '
        'bwProcesar
        '
        '
        'bwCrearArticulos
        '
        '
        'fArticulosQuabeRa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1119, 689)
        Me.Controls.Add(Me.btnCancelar)
        Me.Controls.Add(Me.btnProcesar)
        Me.Controls.Add(Me.pbLineas)
        Me.Controls.Add(Me.lblLineas)
        Me.Controls.Add(Me.pbHojas)
        Me.Controls.Add(Me.lblHojas)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "fArticulosQuabeRa"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Importación de Artículos"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.btnSubFamilia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnFichero.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbHojas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbLineas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsArticulosQuabeRa1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsArticulos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.xtpPiezas.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PiezasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtpMotos.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MotosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtpArticulos.ResumeLayout(False)
        CType(Me.dgArticulos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticulosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvArticulos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnFichero As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents btnLeer As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblHojas As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pbHojas As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents bwLeer As System.ComponentModel.BackgroundWorker
    Friend WithEvents pbLineas As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents lblLineas As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DsArticulosQuabeRa1 As ElvaZa.dsArticulosQuabeRa
    Friend WithEvents bsArticulos As System.Windows.Forms.BindingSource
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents xtpPiezas As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents PiezasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCodFamilia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFamilia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCodPieza As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPieza As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents xtpMotos As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents MotosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colMarca As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colModelo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAño As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCodigo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents xtpArticulos As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents dgArticulos As DevExpress.XtraGrid.GridControl
    Friend WithEvents ArticulosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents gvArticulos As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCodigo1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescripcion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMarca1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colModelo1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAño1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExiste As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnSubFamilia As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents btnProcesar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancelar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents bwProcesar As System.ComponentModel.BackgroundWorker
    Friend WithEvents bwCrearArticulos As System.ComponentModel.BackgroundWorker
    Friend WithEvents colTempSeleccionado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnNada As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnTodo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colUbi1Pieza As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUbi2Pieza As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUbi3Pieza As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUbi4Pieza As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUbi1Articulo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUbi2Articulo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUbi3Articulo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUbi4Articulo As DevExpress.XtraGrid.Columns.GridColumn

End Class
