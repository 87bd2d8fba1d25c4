<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fHerramientasTPV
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
        Me.btnRepetirLinea = New DevExpress.XtraEditors.SimpleButton
        Me.btnDescuento = New DevExpress.XtraEditors.SimpleButton
        Me.btnFinalizarTicket = New DevExpress.XtraEditors.SimpleButton
        Me.btnBorrarTicket = New DevExpress.XtraEditors.SimpleButton
        Me.btnPrecio = New DevExpress.XtraEditors.SimpleButton
        Me.btnImprimirTicket = New DevExpress.XtraEditors.SimpleButton
        Me.btnActivarTicket = New DevExpress.XtraEditors.SimpleButton
        Me.btnCantidad = New DevExpress.XtraEditors.SimpleButton
        Me.btnCierreCaja = New DevExpress.XtraEditors.SimpleButton
        Me.btnTicketEnEspera = New DevExpress.XtraEditors.SimpleButton
        Me.btnInfoArticulo = New DevExpress.XtraEditors.SimpleButton
        Me.btnCliente = New DevExpress.XtraEditors.SimpleButton
        Me.btnArticulos = New DevExpress.XtraEditors.SimpleButton
        Me.btnBorrarLinea = New DevExpress.XtraEditors.SimpleButton
        Me.btnCaja = New DevExpress.XtraEditors.SimpleButton
        Me.SuspendLayout()
        '
        'btnRepetirLinea
        '
        Me.btnRepetirLinea.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnRepetirLinea.Appearance.Options.UseFont = True
        Me.btnRepetirLinea.Location = New System.Drawing.Point(12, 487)
        Me.btnRepetirLinea.Name = "btnRepetirLinea"
        Me.btnRepetirLinea.Size = New System.Drawing.Size(270, 37)
        Me.btnRepetirLinea.TabIndex = 11
        Me.btnRepetirLinea.Text = "&Repetir Linea"
        '
        'btnDescuento
        '
        Me.btnDescuento.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnDescuento.Appearance.Options.UseFont = True
        Me.btnDescuento.Location = New System.Drawing.Point(12, 186)
        Me.btnDescuento.Name = "btnDescuento"
        Me.btnDescuento.Size = New System.Drawing.Size(270, 37)
        Me.btnDescuento.TabIndex = 4
        Me.btnDescuento.Text = "&Descuento"
        '
        'btnFinalizarTicket
        '
        Me.btnFinalizarTicket.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnFinalizarTicket.Appearance.Options.UseFont = True
        Me.btnFinalizarTicket.Location = New System.Drawing.Point(12, 573)
        Me.btnFinalizarTicket.Name = "btnFinalizarTicket"
        Me.btnFinalizarTicket.Size = New System.Drawing.Size(270, 37)
        Me.btnFinalizarTicket.TabIndex = 13
        Me.btnFinalizarTicket.Text = "&Finalizar Ticket"
        '
        'btnBorrarTicket
        '
        Me.btnBorrarTicket.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnBorrarTicket.Appearance.Options.UseFont = True
        Me.btnBorrarTicket.Location = New System.Drawing.Point(12, 444)
        Me.btnBorrarTicket.Name = "btnBorrarTicket"
        Me.btnBorrarTicket.Size = New System.Drawing.Size(270, 37)
        Me.btnBorrarTicket.TabIndex = 10
        Me.btnBorrarTicket.Text = "&Borrar Ticket"
        '
        'btnPrecio
        '
        Me.btnPrecio.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnPrecio.Appearance.Options.UseFont = True
        Me.btnPrecio.Location = New System.Drawing.Point(12, 143)
        Me.btnPrecio.Name = "btnPrecio"
        Me.btnPrecio.Size = New System.Drawing.Size(270, 37)
        Me.btnPrecio.TabIndex = 3
        Me.btnPrecio.Text = "&Precio"
        '
        'btnImprimirTicket
        '
        Me.btnImprimirTicket.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnImprimirTicket.Appearance.Options.UseFont = True
        Me.btnImprimirTicket.Location = New System.Drawing.Point(12, 358)
        Me.btnImprimirTicket.Name = "btnImprimirTicket"
        Me.btnImprimirTicket.Size = New System.Drawing.Size(270, 37)
        Me.btnImprimirTicket.TabIndex = 8
        Me.btnImprimirTicket.Text = "I&mprimir Ticket"
        '
        'btnActivarTicket
        '
        Me.btnActivarTicket.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnActivarTicket.Appearance.Options.UseFont = True
        Me.btnActivarTicket.Location = New System.Drawing.Point(12, 401)
        Me.btnActivarTicket.Name = "btnActivarTicket"
        Me.btnActivarTicket.Size = New System.Drawing.Size(270, 37)
        Me.btnActivarTicket.TabIndex = 9
        Me.btnActivarTicket.Text = "Activar &Ticket"
        '
        'btnCantidad
        '
        Me.btnCantidad.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCantidad.Appearance.Options.UseFont = True
        Me.btnCantidad.Location = New System.Drawing.Point(12, 100)
        Me.btnCantidad.Name = "btnCantidad"
        Me.btnCantidad.Size = New System.Drawing.Size(270, 37)
        Me.btnCantidad.TabIndex = 2
        Me.btnCantidad.Text = "&Cantidad"
        '
        'btnCierreCaja
        '
        Me.btnCierreCaja.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCierreCaja.Appearance.Options.UseFont = True
        Me.btnCierreCaja.Location = New System.Drawing.Point(12, 616)
        Me.btnCierreCaja.Name = "btnCierreCaja"
        Me.btnCierreCaja.Size = New System.Drawing.Size(270, 37)
        Me.btnCierreCaja.TabIndex = 14
        Me.btnCierreCaja.Text = "Cierre Ca&ja"
        '
        'btnTicketEnEspera
        '
        Me.btnTicketEnEspera.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnTicketEnEspera.Appearance.Options.UseFont = True
        Me.btnTicketEnEspera.Location = New System.Drawing.Point(12, 315)
        Me.btnTicketEnEspera.Name = "btnTicketEnEspera"
        Me.btnTicketEnEspera.Size = New System.Drawing.Size(270, 37)
        Me.btnTicketEnEspera.TabIndex = 7
        Me.btnTicketEnEspera.Text = "Ticket en &Espera"
        '
        'btnInfoArticulo
        '
        Me.btnInfoArticulo.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnInfoArticulo.Appearance.Options.UseFont = True
        Me.btnInfoArticulo.Location = New System.Drawing.Point(12, 14)
        Me.btnInfoArticulo.Name = "btnInfoArticulo"
        Me.btnInfoArticulo.Size = New System.Drawing.Size(270, 37)
        Me.btnInfoArticulo.TabIndex = 0
        Me.btnInfoArticulo.Text = "&Info. Artículo"
        '
        'btnCliente
        '
        Me.btnCliente.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCliente.Appearance.Options.UseFont = True
        Me.btnCliente.Location = New System.Drawing.Point(12, 229)
        Me.btnCliente.Name = "btnCliente"
        Me.btnCliente.Size = New System.Drawing.Size(270, 37)
        Me.btnCliente.TabIndex = 5
        Me.btnCliente.Text = "B&uscar Cliente"
        '
        'btnArticulos
        '
        Me.btnArticulos.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnArticulos.Appearance.Options.UseFont = True
        Me.btnArticulos.Location = New System.Drawing.Point(12, 57)
        Me.btnArticulos.Name = "btnArticulos"
        Me.btnArticulos.Size = New System.Drawing.Size(270, 37)
        Me.btnArticulos.TabIndex = 1
        Me.btnArticulos.Text = "&Artículos"
        '
        'btnBorrarLinea
        '
        Me.btnBorrarLinea.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnBorrarLinea.Appearance.Options.UseFont = True
        Me.btnBorrarLinea.Location = New System.Drawing.Point(12, 530)
        Me.btnBorrarLinea.Name = "btnBorrarLinea"
        Me.btnBorrarLinea.Size = New System.Drawing.Size(270, 37)
        Me.btnBorrarLinea.TabIndex = 12
        Me.btnBorrarLinea.Text = "E&liminar Linea"
        '
        'btnCaja
        '
        Me.btnCaja.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCaja.Appearance.Options.UseFont = True
        Me.btnCaja.Location = New System.Drawing.Point(12, 272)
        Me.btnCaja.Name = "btnCaja"
        Me.btnCaja.Size = New System.Drawing.Size(270, 37)
        Me.btnCaja.TabIndex = 6
        Me.btnCaja.Text = "Caj&ón"
        '
        'fHerramientasTPV
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(294, 666)
        Me.Controls.Add(Me.btnCliente)
        Me.Controls.Add(Me.btnArticulos)
        Me.Controls.Add(Me.btnBorrarLinea)
        Me.Controls.Add(Me.btnCaja)
        Me.Controls.Add(Me.btnRepetirLinea)
        Me.Controls.Add(Me.btnDescuento)
        Me.Controls.Add(Me.btnFinalizarTicket)
        Me.Controls.Add(Me.btnBorrarTicket)
        Me.Controls.Add(Me.btnPrecio)
        Me.Controls.Add(Me.btnImprimirTicket)
        Me.Controls.Add(Me.btnActivarTicket)
        Me.Controls.Add(Me.btnCantidad)
        Me.Controls.Add(Me.btnCierreCaja)
        Me.Controls.Add(Me.btnTicketEnEspera)
        Me.Controls.Add(Me.btnInfoArticulo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fHerramientasTPV"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Herramientas"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnRepetirLinea As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDescuento As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnFinalizarTicket As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBorrarTicket As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrecio As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnImprimirTicket As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnActivarTicket As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCantidad As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCierreCaja As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnTicketEnEspera As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnInfoArticulo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCliente As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnArticulos As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBorrarLinea As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCaja As DevExpress.XtraEditors.SimpleButton
End Class
