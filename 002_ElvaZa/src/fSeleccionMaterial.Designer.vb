<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fSeleccionMaterial
    Inherits System.Windows.Forms.Form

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
        Me.dgAlmacen = New DevExpress.XtraGrid.GridControl
        Me.bsEstadoAlmacen = New System.Windows.Forms.BindingSource(Me.components)
        Me.EstadoAlmacenDS1 = New EnlaceDatos.EstadoAlmacenDS
        Me.gvAlmacen = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colArticuloID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTempCodigoArticulo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTempDescripcionArticulo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colUbicacion1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colUbicacion2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colUbicacion3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colUbicacion4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLote = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCaducidad = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colStock = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTempSubFamiliaID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTempEliminada = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTempSeleccionado = New DevExpress.XtraGrid.Columns.GridColumn
        Me.btnAceptar = New DevExpress.XtraEditors.SimpleButton
        Me.btnCancelar = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.txtCodigo = New DevExpress.XtraEditors.TextEdit
        Me.txtDescripcion = New DevExpress.XtraEditors.TextEdit
        Me.txtCantidad = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.btnAñadirLinea = New DevExpress.XtraEditors.SimpleButton
        Me.txtPendiente = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.btnSeleccionAutomatica = New DevExpress.XtraEditors.SimpleButton
        CType(Me.dgAlmacen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsEstadoAlmacen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EstadoAlmacenDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvAlmacen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescripcion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCantidad.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPendiente.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgAlmacen
        '
        Me.dgAlmacen.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgAlmacen.DataSource = Me.bsEstadoAlmacen
        Me.dgAlmacen.EmbeddedNavigator.TextStringFormat = "Registro {0} de {1}"
        Me.dgAlmacen.Location = New System.Drawing.Point(12, 35)
        Me.dgAlmacen.MainView = Me.gvAlmacen
        Me.dgAlmacen.Name = "dgAlmacen"
        Me.dgAlmacen.Size = New System.Drawing.Size(799, 309)
        Me.dgAlmacen.TabIndex = 7
        Me.dgAlmacen.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvAlmacen})
        '
        'bsEstadoAlmacen
        '
        Me.bsEstadoAlmacen.DataMember = "Estado_Almacen"
        Me.bsEstadoAlmacen.DataSource = Me.EstadoAlmacenDS1
        '
        'EstadoAlmacenDS1
        '
        Me.EstadoAlmacenDS1.CampoCabecera = ""
        Me.EstadoAlmacenDS1.DataSetName = "EstadoAlmacenDS"
        Me.EstadoAlmacenDS1.EntradaSalida = CType(2, EnlaceDatos.EstadoAlmacenDS.TipoMovimiento)
        Me.EstadoAlmacenDS1.IDAlmacen = 0
        Me.EstadoAlmacenDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gvAlmacen
        '
        Me.gvAlmacen.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colArticuloID, Me.colTempCodigoArticulo, Me.colTempDescripcionArticulo, Me.colUbicacion1, Me.colUbicacion2, Me.colUbicacion3, Me.colUbicacion4, Me.colLote, Me.colCaducidad, Me.colStock, Me.colTempSubFamiliaID, Me.colTempEliminada, Me.colTempSeleccionado})
        Me.gvAlmacen.CustomizationFormBounds = New System.Drawing.Rectangle(668, 510, 208, 191)
        Me.gvAlmacen.GridControl = Me.dgAlmacen
        Me.gvAlmacen.GroupPanelText = "Arrastre una Cabecera de Columna para Agrupar por esa Columna"
        Me.gvAlmacen.Name = "gvAlmacen"
        Me.gvAlmacen.OptionsCustomization.AllowQuickHideColumns = False
        Me.gvAlmacen.OptionsMenu.EnableColumnMenu = False
        Me.gvAlmacen.OptionsView.ShowGroupPanel = False
        '
        'colArticuloID
        '
        Me.colArticuloID.Caption = "Articulo"
        Me.colArticuloID.FieldName = "ArticuloID"
        Me.colArticuloID.Name = "colArticuloID"
        Me.colArticuloID.OptionsColumn.AllowMove = False
        Me.colArticuloID.OptionsColumn.ReadOnly = True
        '
        'colTempCodigoArticulo
        '
        Me.colTempCodigoArticulo.Caption = "Artículo"
        Me.colTempCodigoArticulo.FieldName = "TempCodigo"
        Me.colTempCodigoArticulo.Name = "colTempCodigoArticulo"
        Me.colTempCodigoArticulo.OptionsColumn.ReadOnly = True
        '
        'colTempDescripcionArticulo
        '
        Me.colTempDescripcionArticulo.Caption = "Descripción"
        Me.colTempDescripcionArticulo.FieldName = "TempDescipcion"
        Me.colTempDescripcionArticulo.Name = "colTempDescripcionArticulo"
        Me.colTempDescripcionArticulo.OptionsColumn.ReadOnly = True
        '
        'colUbicacion1
        '
        Me.colUbicacion1.Caption = "Ubicacion1"
        Me.colUbicacion1.FieldName = "Ubicacion1"
        Me.colUbicacion1.Name = "colUbicacion1"
        Me.colUbicacion1.OptionsColumn.ReadOnly = True
        Me.colUbicacion1.Visible = True
        Me.colUbicacion1.VisibleIndex = 0
        Me.colUbicacion1.Width = 77
        '
        'colUbicacion2
        '
        Me.colUbicacion2.Caption = "Ubicacion2"
        Me.colUbicacion2.FieldName = "Ubicacion2"
        Me.colUbicacion2.Name = "colUbicacion2"
        Me.colUbicacion2.OptionsColumn.ReadOnly = True
        Me.colUbicacion2.Visible = True
        Me.colUbicacion2.VisibleIndex = 1
        '
        'colUbicacion3
        '
        Me.colUbicacion3.Caption = "Ubicacion3"
        Me.colUbicacion3.FieldName = "Ubicacion3"
        Me.colUbicacion3.Name = "colUbicacion3"
        Me.colUbicacion3.OptionsColumn.ReadOnly = True
        Me.colUbicacion3.Visible = True
        Me.colUbicacion3.VisibleIndex = 2
        '
        'colUbicacion4
        '
        Me.colUbicacion4.Caption = "Ubicacion4"
        Me.colUbicacion4.FieldName = "Ubicacion4"
        Me.colUbicacion4.Name = "colUbicacion4"
        Me.colUbicacion4.OptionsColumn.ReadOnly = True
        Me.colUbicacion4.Visible = True
        Me.colUbicacion4.VisibleIndex = 3
        '
        'colLote
        '
        Me.colLote.Caption = "Lote"
        Me.colLote.FieldName = "Lote"
        Me.colLote.Name = "colLote"
        Me.colLote.OptionsColumn.ReadOnly = True
        Me.colLote.Visible = True
        Me.colLote.VisibleIndex = 4
        '
        'colCaducidad
        '
        Me.colCaducidad.Caption = "Caducidad"
        Me.colCaducidad.FieldName = "Caducidad"
        Me.colCaducidad.Name = "colCaducidad"
        Me.colCaducidad.OptionsColumn.ReadOnly = True
        Me.colCaducidad.Visible = True
        Me.colCaducidad.VisibleIndex = 5
        '
        'colStock
        '
        Me.colStock.Caption = "Stock"
        Me.colStock.FieldName = "Stock"
        Me.colStock.Name = "colStock"
        Me.colStock.OptionsColumn.ReadOnly = True
        Me.colStock.Visible = True
        Me.colStock.VisibleIndex = 6
        Me.colStock.Width = 77
        '
        'colTempSubFamiliaID
        '
        Me.colTempSubFamiliaID.Caption = "TempSubFamiliaID"
        Me.colTempSubFamiliaID.FieldName = "TempSubFamiliaID"
        Me.colTempSubFamiliaID.Name = "colTempSubFamiliaID"
        Me.colTempSubFamiliaID.OptionsColumn.ReadOnly = True
        '
        'colTempEliminada
        '
        Me.colTempEliminada.Caption = "TempEliminada"
        Me.colTempEliminada.FieldName = "TempEliminada"
        Me.colTempEliminada.Name = "colTempEliminada"
        '
        'colTempSeleccionado
        '
        Me.colTempSeleccionado.Caption = "TempSeleccionado"
        Me.colTempSeleccionado.FieldName = "TempSeleccionado"
        Me.colTempSeleccionado.Name = "colTempSeleccionado"
        Me.colTempSeleccionado.Visible = True
        Me.colTempSeleccionado.VisibleIndex = 7
        '
        'btnAceptar
        '
        Me.btnAceptar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAceptar.Location = New System.Drawing.Point(731, 350)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(80, 23)
        Me.btnAceptar.TabIndex = 8
        Me.btnAceptar.Text = "Aceptar"
        '
        'btnCancelar
        '
        Me.btnCancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancelar.Location = New System.Drawing.Point(645, 350)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(80, 23)
        Me.btnCancelar.TabIndex = 9
        Me.btnCancelar.Text = "Cancelar"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(36, 13)
        Me.LabelControl1.TabIndex = 10
        Me.LabelControl1.Text = "Artículo"
        '
        'txtCodigo
        '
        Me.txtCodigo.Enabled = False
        Me.txtCodigo.Location = New System.Drawing.Point(54, 9)
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.Size = New System.Drawing.Size(100, 20)
        Me.txtCodigo.TabIndex = 11
        '
        'txtDescripcion
        '
        Me.txtDescripcion.Enabled = False
        Me.txtDescripcion.Location = New System.Drawing.Point(160, 9)
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Size = New System.Drawing.Size(336, 20)
        Me.txtDescripcion.TabIndex = 12
        '
        'txtCantidad
        '
        Me.txtCantidad.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCantidad.Enabled = False
        Me.txtCantidad.Location = New System.Drawing.Point(551, 9)
        Me.txtCantidad.Name = "txtCantidad"
        Me.txtCantidad.Size = New System.Drawing.Size(100, 20)
        Me.txtCantidad.TabIndex = 14
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(502, 12)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(43, 13)
        Me.LabelControl2.TabIndex = 13
        Me.LabelControl2.Text = "Cantidad"
        '
        'btnAñadirLinea
        '
        Me.btnAñadirLinea.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAñadirLinea.Location = New System.Drawing.Point(12, 350)
        Me.btnAñadirLinea.Name = "btnAñadirLinea"
        Me.btnAñadirLinea.Size = New System.Drawing.Size(84, 23)
        Me.btnAñadirLinea.TabIndex = 15
        Me.btnAñadirLinea.Text = "Añadir Linea"
        '
        'txtPendiente
        '
        Me.txtPendiente.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPendiente.Enabled = False
        Me.txtPendiente.Location = New System.Drawing.Point(711, 9)
        Me.txtPendiente.Name = "txtPendiente"
        Me.txtPendiente.Size = New System.Drawing.Size(100, 20)
        Me.txtPendiente.TabIndex = 17
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(657, 12)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(48, 13)
        Me.LabelControl3.TabIndex = 16
        Me.LabelControl3.Text = "Pendiente"
        '
        'btnSeleccionAutomatica
        '
        Me.btnSeleccionAutomatica.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSeleccionAutomatica.Location = New System.Drawing.Point(334, 350)
        Me.btnSeleccionAutomatica.Name = "btnSeleccionAutomatica"
        Me.btnSeleccionAutomatica.Size = New System.Drawing.Size(155, 23)
        Me.btnSeleccionAutomatica.TabIndex = 18
        Me.btnSeleccionAutomatica.Text = "Seleccionar Automaticamente"
        '
        'fSeleccionMaterial
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(823, 385)
        Me.Controls.Add(Me.btnSeleccionAutomatica)
        Me.Controls.Add(Me.txtPendiente)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.btnAñadirLinea)
        Me.Controls.Add(Me.txtCantidad)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.txtDescripcion)
        Me.Controls.Add(Me.txtCodigo)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.btnCancelar)
        Me.Controls.Add(Me.btnAceptar)
        Me.Controls.Add(Me.dgAlmacen)
        Me.Name = "fSeleccionMaterial"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "fSeleccionMaterial"
        CType(Me.dgAlmacen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsEstadoAlmacen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EstadoAlmacenDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvAlmacen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescripcion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCantidad.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPendiente.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgAlmacen As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvAlmacen As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colArticuloID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempCodigoArticulo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempDescripcionArticulo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUbicacion1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUbicacion2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUbicacion3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUbicacion4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLote As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCaducidad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStock As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempSubFamiliaID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempEliminada As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnAceptar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancelar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCodigo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDescripcion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCantidad As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents bsEstadoAlmacen As System.Windows.Forms.BindingSource
    Friend WithEvents EstadoAlmacenDS1 As EnlaceDatos.EstadoAlmacenDS
    Friend WithEvents colTempSeleccionado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnAñadirLinea As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtPendiente As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnSeleccionAutomatica As DevExpress.XtraEditors.SimpleButton
End Class
