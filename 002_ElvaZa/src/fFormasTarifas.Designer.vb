<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fFormasTarifas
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

    'NOTA: el siguiente procedimiento es necesario para el Diseñador de Windows Forms
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fFormasTarifas))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.dgVentas = New DevExpress.XtraGrid.GridControl
        Me.bsVentas = New System.Windows.Forms.BindingSource(Me.components)
        Me.FormasTarifasDS1 = New EnlaceDatos.FormasTarifasDS
        Me.gvVentas = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colDescripcion = New DevExpress.XtraGrid.Columns.GridColumn
        Me.dgCompras = New DevExpress.XtraGrid.GridControl
        Me.bsCompras = New System.Windows.Forms.BindingSource(Me.components)
        Me.gvCompras = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colDescripcion1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.btnAceptar = New DevExpress.XtraEditors.SimpleButton
        CType(Me.dgVentas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsVentas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FormasTarifasDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvVentas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgCompras, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCompras, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvCompras, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(9, 207)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(114, 13)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "Tarifas de Compra:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(105, 13)
        Me.Label2.TabIndex = 27
        Me.Label2.Text = "Tarifas de Venta:"
        '
        'dgVentas
        '
        Me.dgVentas.DataSource = Me.bsVentas
        Me.dgVentas.EmbeddedNavigator.TextStringFormat = "Registro {0} de {1}"
        Me.dgVentas.Location = New System.Drawing.Point(12, 25)
        Me.dgVentas.MainView = Me.gvVentas
        Me.dgVentas.Name = "dgVentas"
        Me.dgVentas.Size = New System.Drawing.Size(404, 170)
        Me.dgVentas.TabIndex = 28
        Me.dgVentas.UseEmbeddedNavigator = True
        Me.dgVentas.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvVentas})
        '
        'bsVentas
        '
        Me.bsVentas.DataMember = "Formas_Tarifas"
        Me.bsVentas.DataSource = Me.FormasTarifasDS1
        '
        'FormasTarifasDS1
        '
        Me.FormasTarifasDS1.ColumnaAgrupacion = ""
        Me.FormasTarifasDS1.ColumnaDevolver = "IDFormaTarifa"
        Me.FormasTarifasDS1.ColumnaOrdenacion = "Descripcion"
        Me.FormasTarifasDS1.ColumnasMantenimiento = CType(resources.GetObject("FormasTarifasDS1.ColumnasMantenimiento"), System.Collections.ArrayList)
        Me.FormasTarifasDS1.DataSetName = "FormasTarifasDS"
        Me.FormasTarifasDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.FormasTarifasDS1.TablaMantenimiento = Me.FormasTarifasDS1.Formas_Tarifas
        Me.FormasTarifasDS1.TipoOrdenacionColumna = EnlaceDatos.IMantenimiento.TipoOrdenacion.Ninguna
        '
        'gvVentas
        '
        Me.gvVentas.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDescripcion})
        Me.gvVentas.GridControl = Me.dgVentas
        Me.gvVentas.Name = "gvVentas"
        Me.gvVentas.OptionsCustomization.AllowQuickHideColumns = False
        Me.gvVentas.OptionsMenu.EnableColumnMenu = False
        Me.gvVentas.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.gvVentas.OptionsView.ShowGroupPanel = False
        '
        'colDescripcion
        '
        Me.colDescripcion.FieldName = "Descripcion"
        Me.colDescripcion.Name = "colDescripcion"
        Me.colDescripcion.Visible = True
        Me.colDescripcion.VisibleIndex = 0
        '
        'dgCompras
        '
        Me.dgCompras.DataSource = Me.bsCompras
        Me.dgCompras.EmbeddedNavigator.TextStringFormat = "Registro {0} de {1}"
        Me.dgCompras.Location = New System.Drawing.Point(9, 223)
        Me.dgCompras.MainView = Me.gvCompras
        Me.dgCompras.Name = "dgCompras"
        Me.dgCompras.Size = New System.Drawing.Size(404, 170)
        Me.dgCompras.TabIndex = 29
        Me.dgCompras.UseEmbeddedNavigator = True
        Me.dgCompras.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvCompras})
        '
        'bsCompras
        '
        Me.bsCompras.DataMember = "Formas_Tarifas"
        Me.bsCompras.DataSource = Me.FormasTarifasDS1
        '
        'gvCompras
        '
        Me.gvCompras.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDescripcion1})
        Me.gvCompras.GridControl = Me.dgCompras
        Me.gvCompras.Name = "gvCompras"
        Me.gvCompras.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.gvCompras.OptionsView.ShowGroupPanel = False
        '
        'colDescripcion1
        '
        Me.colDescripcion1.FieldName = "Descripcion"
        Me.colDescripcion1.Name = "colDescripcion1"
        Me.colDescripcion1.Visible = True
        Me.colDescripcion1.VisibleIndex = 0
        '
        'btnAceptar
        '
        Me.btnAceptar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAceptar.Location = New System.Drawing.Point(332, 406)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(84, 23)
        Me.btnAceptar.TabIndex = 30
        Me.btnAceptar.Text = "Aceptar"
        '
        'fFormasTarifas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(428, 441)
        Me.Controls.Add(Me.btnAceptar)
        Me.Controls.Add(Me.dgCompras)
        Me.Controls.Add(Me.dgVentas)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "fFormasTarifas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Nombres de Tarifas"
        CType(Me.dgVentas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsVentas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FormasTarifasDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvVentas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgCompras, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCompras, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvCompras, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dgVentas As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvVentas As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents dgCompras As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvCompras As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnAceptar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents bsVentas As System.Windows.Forms.BindingSource
    Friend WithEvents FormasTarifasDS1 As EnlaceDatos.FormasTarifasDS
    Friend WithEvents colDescripcion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents bsCompras As System.Windows.Forms.BindingSource
    Friend WithEvents colDescripcion1 As DevExpress.XtraGrid.Columns.GridColumn
End Class
