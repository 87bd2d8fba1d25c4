<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fActivarTicket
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fActivarTicket))
        Me.dgTickets = New DevExpress.XtraGrid.GridControl
        Me.bsTickets = New System.Windows.Forms.BindingSource(Me.components)
        Me.TicketsDS1 = New EnlaceDatos.TicketsDS
        Me.gvTickets = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colFechaCreacion = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTempCaja = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTempVendedor = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTempTotal = New DevExpress.XtraGrid.Columns.GridColumn
        Me.btnAceptar = New DevExpress.XtraEditors.SimpleButton
        CType(Me.dgTickets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTickets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TicketsDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvTickets, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgTickets
        '
        Me.dgTickets.DataSource = Me.bsTickets
        Me.dgTickets.EmbeddedNavigator.Name = ""
        Me.dgTickets.Location = New System.Drawing.Point(12, 12)
        Me.dgTickets.MainView = Me.gvTickets
        Me.dgTickets.Name = "dgTickets"
        Me.dgTickets.Size = New System.Drawing.Size(554, 191)
        Me.dgTickets.TabIndex = 0
        Me.dgTickets.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvTickets})
        '
        'bsTickets
        '
        Me.bsTickets.DataMember = "Tickets"
        Me.bsTickets.DataSource = Me.TicketsDS1
        Me.bsTickets.Filter = ""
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
        'gvTickets
        '
        Me.gvTickets.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colFechaCreacion, Me.colTempCaja, Me.colTempVendedor, Me.colTempTotal})
        Me.gvTickets.GridControl = Me.dgTickets
        Me.gvTickets.Name = "gvTickets"
        Me.gvTickets.OptionsBehavior.Editable = False
        Me.gvTickets.OptionsView.ShowGroupPanel = False
        '
        'colFechaCreacion
        '
        Me.colFechaCreacion.Caption = "Ticket"
        Me.colFechaCreacion.FieldName = "FechaCreacion"
        Me.colFechaCreacion.Name = "colFechaCreacion"
        Me.colFechaCreacion.OptionsColumn.FixedWidth = True
        Me.colFechaCreacion.Visible = True
        Me.colFechaCreacion.VisibleIndex = 0
        Me.colFechaCreacion.Width = 114
        '
        'colTempCaja
        '
        Me.colTempCaja.Caption = "Caja"
        Me.colTempCaja.FieldName = "TempCaja"
        Me.colTempCaja.Name = "colTempCaja"
        Me.colTempCaja.OptionsColumn.FixedWidth = True
        Me.colTempCaja.Visible = True
        Me.colTempCaja.VisibleIndex = 1
        Me.colTempCaja.Width = 90
        '
        'colTempVendedor
        '
        Me.colTempVendedor.Caption = "Vendedor"
        Me.colTempVendedor.FieldName = "TempVendedor"
        Me.colTempVendedor.Name = "colTempVendedor"
        Me.colTempVendedor.Visible = True
        Me.colTempVendedor.VisibleIndex = 2
        Me.colTempVendedor.Width = 239
        '
        'colTempTotal
        '
        Me.colTempTotal.Caption = "Importe"
        Me.colTempTotal.FieldName = "TempTotal"
        Me.colTempTotal.Name = "colTempTotal"
        Me.colTempTotal.OptionsColumn.FixedWidth = True
        Me.colTempTotal.Visible = True
        Me.colTempTotal.VisibleIndex = 3
        Me.colTempTotal.Width = 90
        '
        'btnAceptar
        '
        Me.btnAceptar.Location = New System.Drawing.Point(491, 209)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(75, 23)
        Me.btnAceptar.TabIndex = 1
        Me.btnAceptar.TabStop = False
        Me.btnAceptar.Text = "Aceptar"
        '
        'fActivarTicket
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(578, 244)
        Me.Controls.Add(Me.btnAceptar)
        Me.Controls.Add(Me.dgTickets)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fActivarTicket"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Activar ticket en espera"
        CType(Me.dgTickets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTickets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TicketsDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvTickets, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgTickets As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvTickets As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents bsTickets As System.Windows.Forms.BindingSource
    Friend WithEvents TicketsDS1 As EnlaceDatos.TicketsDS
    Friend WithEvents colTempCaja As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempVendedor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTempTotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnAceptar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colFechaCreacion As DevExpress.XtraGrid.Columns.GridColumn
End Class
