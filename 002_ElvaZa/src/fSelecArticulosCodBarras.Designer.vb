<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fSelecArticulosCodBarras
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
        Me.dgArticulos = New DevExpress.XtraGrid.GridControl
        Me.bsArticulos = New System.Windows.Forms.BindingSource(Me.components)
        Me.ArticulosDS1 = New EnlaceDatos.ArticulosDS
        Me.gvArticulos = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colCodigo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDescripcion = New DevExpress.XtraGrid.Columns.GridColumn
        Me.btnAceptar = New DevExpress.XtraEditors.SimpleButton
        CType(Me.dgArticulos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsArticulos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticulosDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvArticulos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgArticulos
        '
        Me.dgArticulos.DataSource = Me.bsArticulos
        Me.dgArticulos.Location = New System.Drawing.Point(12, 12)
        Me.dgArticulos.MainView = Me.gvArticulos
        Me.dgArticulos.Name = "dgArticulos"
        Me.dgArticulos.Size = New System.Drawing.Size(489, 218)
        Me.dgArticulos.TabIndex = 0
        Me.dgArticulos.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvArticulos})
        '
        'bsArticulos
        '
        Me.bsArticulos.AllowNew = False
        Me.bsArticulos.DataMember = "Articulos"
        Me.bsArticulos.DataSource = Me.ArticulosDS1
        '
        'ArticulosDS1
        '
        Me.ArticulosDS1.CampoCabecera = "Codigo"
        Me.ArticulosDS1.ColumnaAgrupacion = ""
        Me.ArticulosDS1.ColumnaDevolver = "IDArticulo"
        Me.ArticulosDS1.ColumnaOrdenacion = Nothing
        Me.ArticulosDS1.ColumnasMantenimiento = Nothing
        Me.ArticulosDS1.DataSetName = "ArticulosDS"
        Me.ArticulosDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.ArticulosDS1.TablaMantenimiento = Me.ArticulosDS1.Articulos
        Me.ArticulosDS1.TipoOrdenacionColumna = EnlaceDatos.IMantenimiento.TipoOrdenacion.Ascendente
        '
        'gvArticulos
        '
        Me.gvArticulos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCodigo, Me.colDescripcion})
        Me.gvArticulos.GridControl = Me.dgArticulos
        Me.gvArticulos.Name = "gvArticulos"
        Me.gvArticulos.OptionsBehavior.Editable = False
        Me.gvArticulos.OptionsDetail.AllowZoomDetail = False
        Me.gvArticulos.OptionsDetail.EnableMasterViewMode = False
        Me.gvArticulos.OptionsDetail.ShowDetailTabs = False
        Me.gvArticulos.OptionsView.ShowGroupPanel = False
        '
        'colCodigo
        '
        Me.colCodigo.FieldName = "Codigo"
        Me.colCodigo.Name = "colCodigo"
        Me.colCodigo.OptionsColumn.ReadOnly = True
        Me.colCodigo.Visible = True
        Me.colCodigo.VisibleIndex = 0
        Me.colCodigo.Width = 89
        '
        'colDescripcion
        '
        Me.colDescripcion.FieldName = "Descripcion"
        Me.colDescripcion.Name = "colDescripcion"
        Me.colDescripcion.OptionsColumn.ReadOnly = True
        Me.colDescripcion.Visible = True
        Me.colDescripcion.VisibleIndex = 1
        Me.colDescripcion.Width = 379
        '
        'btnAceptar
        '
        Me.btnAceptar.Location = New System.Drawing.Point(426, 238)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(75, 23)
        Me.btnAceptar.TabIndex = 1
        Me.btnAceptar.Text = "Aceptar"
        '
        'fSelecArticulosCodBarras
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(513, 273)
        Me.Controls.Add(Me.btnAceptar)
        Me.Controls.Add(Me.dgArticulos)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "fSelecArticulosCodBarras"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "fSelecArticulosCodBarras"
        CType(Me.dgArticulos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsArticulos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticulosDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvArticulos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgArticulos As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvArticulos As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnAceptar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ArticulosDS1 As EnlaceDatos.ArticulosDS
    Friend WithEvents bsArticulos As System.Windows.Forms.BindingSource
    Friend WithEvents colCodigo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescripcion As DevExpress.XtraGrid.Columns.GridColumn
End Class
