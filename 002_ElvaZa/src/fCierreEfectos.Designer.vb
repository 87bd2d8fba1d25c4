<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fCierreEfectos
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
        Me.components = New System.ComponentModel.Container()
        Me.btnMarcarTodo = New DevExpress.XtraEditors.SimpleButton
        Me.btnDesmarcarTodo = New DevExpress.XtraEditors.SimpleButton
        Me.btnCerrar = New DevExpress.XtraEditors.SimpleButton
        Me.dgEfectos = New DevExpress.XtraGrid.GridControl
        Me.bsEfectos = New System.Windows.Forms.BindingSource(Me.components)
        Me.EfectosDS1 = New EnlaceDatos.EfectosDS
        Me.gvEfectos = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colTempSeleccionada = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colIDEfecto = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRemesaID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTempSujeto = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTempFormaEfecto = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFechaVencimiento = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTempImportePendiente = New DevExpress.XtraGrid.Columns.GridColumn
        CType(Me.dgEfectos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsEfectos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EfectosDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvEfectos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnMarcarTodo
        '
        Me.btnMarcarTodo.Location = New System.Drawing.Point(12, 10)
        Me.btnMarcarTodo.Name = "btnMarcarTodo"
        Me.btnMarcarTodo.Size = New System.Drawing.Size(100, 23)
        Me.btnMarcarTodo.TabIndex = 0
        Me.btnMarcarTodo.Text = "Marcar Todo"
        '
        'btnDesmarcarTodo
        '
        Me.btnDesmarcarTodo.Location = New System.Drawing.Point(118, 10)
        Me.btnDesmarcarTodo.Name = "btnDesmarcarTodo"
        Me.btnDesmarcarTodo.Size = New System.Drawing.Size(100, 23)
        Me.btnDesmarcarTodo.TabIndex = 1
        Me.btnDesmarcarTodo.Text = "Desmarcar Todo"
        '
        'btnCerrar
        '
        Me.btnCerrar.Location = New System.Drawing.Point(224, 10)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(100, 23)
        Me.btnCerrar.TabIndex = 2
        Me.btnCerrar.Text = "Cerrar Efectos"
        '
        'dgEfectos
        '
        Me.dgEfectos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgEfectos.DataSource = Me.bsEfectos
        Me.dgEfectos.Location = New System.Drawing.Point(12, 40)
        Me.dgEfectos.MainView = Me.gvEfectos
        Me.dgEfectos.Name = "dgEfectos"
        Me.dgEfectos.Size = New System.Drawing.Size(760, 420)
        Me.dgEfectos.TabIndex = 3
        Me.dgEfectos.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvEfectos})
        '
        'bsEfectos
        '
        Me.bsEfectos.DataMember = "Efectos"
        Me.bsEfectos.DataSource = Me.EfectosDS1
        '
        'EfectosDS1
        '
        Me.EfectosDS1.DataSetName = "EfectosDS"
        Me.EfectosDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gvEfectos
        '
        Me.gvEfectos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTempSeleccionada, Me.colIDEfecto, Me.colRemesaID, Me.colTempSujeto, Me.colTempFormaEfecto, Me.colFechaVencimiento, Me.colTempImportePendiente})
        Me.gvEfectos.GridControl = Me.dgEfectos
        Me.gvEfectos.Name = "gvEfectos"
        Me.gvEfectos.OptionsView.ShowGroupPanel = False
        '
        'colTempSeleccionada
        '
        Me.colTempSeleccionada.Caption = "Cerrar"
        Me.colTempSeleccionada.FieldName = "TempSeleccionada"
        Me.colTempSeleccionada.Name = "colTempSeleccionada"
        Me.colTempSeleccionada.Visible = True
        Me.colTempSeleccionada.VisibleIndex = 0
        Me.colTempSeleccionada.Width = 50
        '
        'colIDEfecto
        '
        Me.colIDEfecto.Caption = "Nº Efecto"
        Me.colIDEfecto.FieldName = "IDEfecto"
        Me.colIDEfecto.Name = "colIDEfecto"
        Me.colIDEfecto.OptionsColumn.AllowEdit = False
        Me.colIDEfecto.Visible = True
        Me.colIDEfecto.VisibleIndex = 1
        Me.colIDEfecto.Width = 70
        '
        'colRemesaID
        '
        Me.colRemesaID.Caption = "Remesa"
        Me.colRemesaID.FieldName = "RemesaID"
        Me.colRemesaID.Name = "colRemesaID"
        Me.colRemesaID.OptionsColumn.AllowEdit = False
        Me.colRemesaID.Visible = True
        Me.colRemesaID.VisibleIndex = 2
        Me.colRemesaID.Width = 60
        '
        'colTempSujeto
        '
        Me.colTempSujeto.Caption = "Sujeto"
        Me.colTempSujeto.FieldName = "TempSujeto"
        Me.colTempSujeto.Name = "colTempSujeto"
        Me.colTempSujeto.OptionsColumn.AllowEdit = False
        Me.colTempSujeto.Visible = True
        Me.colTempSujeto.VisibleIndex = 3
        Me.colTempSujeto.Width = 250
        '
        'colTempFormaEfecto
        '
        Me.colTempFormaEfecto.Caption = "Forma"
        Me.colTempFormaEfecto.FieldName = "TempFormaEfecto"
        Me.colTempFormaEfecto.Name = "colTempFormaEfecto"
        Me.colTempFormaEfecto.OptionsColumn.AllowEdit = False
        Me.colTempFormaEfecto.Visible = True
        Me.colTempFormaEfecto.VisibleIndex = 4
        Me.colTempFormaEfecto.Width = 100
        '
        'colFechaVencimiento
        '
        Me.colFechaVencimiento.Caption = "Vencimiento"
        Me.colFechaVencimiento.FieldName = "FechaVencimiento"
        Me.colFechaVencimiento.Name = "colFechaVencimiento"
        Me.colFechaVencimiento.OptionsColumn.AllowEdit = False
        Me.colFechaVencimiento.Visible = True
        Me.colFechaVencimiento.VisibleIndex = 5
        Me.colFechaVencimiento.Width = 90
        '
        'colTempImportePendiente
        '
        Me.colTempImportePendiente.Caption = "Importe Pendiente"
        Me.colTempImportePendiente.FieldName = "TempImportePendiente"
        Me.colTempImportePendiente.Name = "colTempImportePendiente"
        Me.colTempImportePendiente.OptionsColumn.AllowEdit = False
        Me.colTempImportePendiente.Visible = True
        Me.colTempImportePendiente.VisibleIndex = 6
        Me.colTempImportePendiente.Width = 100
        '
        'fCierreEfectos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 472)
        Me.Controls.Add(Me.btnMarcarTodo)
        Me.Controls.Add(Me.btnDesmarcarTodo)
        Me.Controls.Add(Me.btnCerrar)
        Me.Controls.Add(Me.dgEfectos)
        Me.Name = "fCierreEfectos"
        Me.Text = "Cierre de Efectos"
        CType(Me.dgEfectos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsEfectos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EfectosDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvEfectos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnMarcarTodo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDesmarcarTodo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCerrar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dgEfectos As DevExpress.XtraGrid.GridControl
    Friend WithEvents bsEfectos As System.Windows.Forms.BindingSource
    Friend WithEvents EfectosDS1 As EnlaceDatos.EfectosDS
    Friend WithEvents gvEfectos As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colTempSeleccionada As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDEfecto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRemesaID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempSujeto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempFormaEfecto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaVencimiento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempImportePendiente As DevExpress.XtraGrid.Columns.GridColumn
End Class
