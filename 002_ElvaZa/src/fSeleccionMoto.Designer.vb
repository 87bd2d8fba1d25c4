<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fSeleccionMoto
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
        Me.DsArticulosQuabeRa1 = New ElvaZa.dsArticulosQuabeRa
        Me.bsMotos = New System.Windows.Forms.BindingSource(Me.components)
        Me.dgMotos = New DevExpress.XtraGrid.GridControl
        Me.gvMotos = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colMarca = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colModelo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colAño = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCodigo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTempSeleccionado = New DevExpress.XtraGrid.Columns.GridColumn
        Me.btnAceptar = New DevExpress.XtraEditors.SimpleButton
        CType(Me.DsArticulosQuabeRa1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsMotos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgMotos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvMotos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DsArticulosQuabeRa1
        '
        Me.DsArticulosQuabeRa1.DataSetName = "dsArticulosQuabeRa"
        Me.DsArticulosQuabeRa1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'bsMotos
        '
        Me.bsMotos.DataMember = "Motos"
        Me.bsMotos.DataSource = Me.DsArticulosQuabeRa1
        '
        'dgMotos
        '
        Me.dgMotos.DataSource = Me.bsMotos
        Me.dgMotos.Location = New System.Drawing.Point(12, 12)
        Me.dgMotos.MainView = Me.gvMotos
        Me.dgMotos.Name = "dgMotos"
        Me.dgMotos.Size = New System.Drawing.Size(664, 333)
        Me.dgMotos.TabIndex = 0
        Me.dgMotos.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvMotos})
        '
        'gvMotos
        '
        Me.gvMotos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colMarca, Me.colModelo, Me.colAño, Me.colCodigo, Me.colTempSeleccionado})
        Me.gvMotos.GridControl = Me.dgMotos
        Me.gvMotos.GroupCount = 1
        Me.gvMotos.Name = "gvMotos"
        Me.gvMotos.OptionsView.ShowGroupPanel = False
        Me.gvMotos.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colMarca, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colMarca
        '
        Me.colMarca.FieldName = "Marca"
        Me.colMarca.Name = "colMarca"
        Me.colMarca.Visible = True
        Me.colMarca.VisibleIndex = 1
        '
        'colModelo
        '
        Me.colModelo.FieldName = "Modelo"
        Me.colModelo.Name = "colModelo"
        Me.colModelo.OptionsColumn.AllowEdit = False
        Me.colModelo.Visible = True
        Me.colModelo.VisibleIndex = 1
        Me.colModelo.Width = 200
        '
        'colAño
        '
        Me.colAño.FieldName = "Año"
        Me.colAño.Name = "colAño"
        Me.colAño.OptionsColumn.AllowEdit = False
        Me.colAño.Visible = True
        Me.colAño.VisibleIndex = 2
        Me.colAño.Width = 200
        '
        'colCodigo
        '
        Me.colCodigo.FieldName = "Codigo"
        Me.colCodigo.Name = "colCodigo"
        Me.colCodigo.OptionsColumn.AllowEdit = False
        Me.colCodigo.Visible = True
        Me.colCodigo.VisibleIndex = 3
        Me.colCodigo.Width = 204
        '
        'colTempSeleccionado
        '
        Me.colTempSeleccionado.Caption = " "
        Me.colTempSeleccionado.FieldName = "TempSeleccionado"
        Me.colTempSeleccionado.Name = "colTempSeleccionado"
        Me.colTempSeleccionado.Visible = True
        Me.colTempSeleccionado.VisibleIndex = 0
        Me.colTempSeleccionado.Width = 39
        '
        'btnAceptar
        '
        Me.btnAceptar.Location = New System.Drawing.Point(601, 351)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(75, 23)
        Me.btnAceptar.TabIndex = 1
        Me.btnAceptar.Text = "Aceptar"
        '
        'fSeleccionMoto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(688, 386)
        Me.Controls.Add(Me.btnAceptar)
        Me.Controls.Add(Me.dgMotos)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "fSeleccionMoto"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Selección Motos"
        CType(Me.DsArticulosQuabeRa1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsMotos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgMotos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvMotos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DsArticulosQuabeRa1 As dsArticulosQuabeRa
    Friend WithEvents bsMotos As System.Windows.Forms.BindingSource
    Friend WithEvents dgMotos As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvMotos As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnAceptar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colMarca As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colModelo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAño As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCodigo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempSeleccionado As DevExpress.XtraGrid.Columns.GridColumn
End Class
