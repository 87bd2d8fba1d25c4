<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fMovimientoCaja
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
        Me.btnContadoEfectivo = New DevExpress.XtraEditors.SimpleButton
        Me.btnTarjetaCredito = New DevExpress.XtraEditors.SimpleButton
        Me.btnCheque = New DevExpress.XtraEditors.SimpleButton
        Me.btnValeProveedor = New DevExpress.XtraEditors.SimpleButton
        Me.btnImporteEnvases = New DevExpress.XtraEditors.SimpleButton
        Me.btnValePropio = New DevExpress.XtraEditors.SimpleButton
        Me.btnPasarAFactura = New DevExpress.XtraEditors.SimpleButton
        Me.btnBorrar = New DevExpress.XtraEditors.SimpleButton
        Me.btnTotal = New DevExpress.XtraEditors.SimpleButton
        Me.btnPunto = New DevExpress.XtraEditors.SimpleButton
        Me.btn00 = New DevExpress.XtraEditors.SimpleButton
        Me.btn0 = New DevExpress.XtraEditors.SimpleButton
        Me.btn9 = New DevExpress.XtraEditors.SimpleButton
        Me.btn8 = New DevExpress.XtraEditors.SimpleButton
        Me.btn7 = New DevExpress.XtraEditors.SimpleButton
        Me.btn6 = New DevExpress.XtraEditors.SimpleButton
        Me.btn5 = New DevExpress.XtraEditors.SimpleButton
        Me.btn4 = New DevExpress.XtraEditors.SimpleButton
        Me.btn3 = New DevExpress.XtraEditors.SimpleButton
        Me.btn2 = New DevExpress.XtraEditors.SimpleButton
        Me.btn1 = New DevExpress.XtraEditors.SimpleButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.txtEfectivo = New DevExpress.XtraEditors.TextEdit
        Me.txtCambios = New DevExpress.XtraEditors.TextEdit
        Me.txtImporte = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl
        Me.btnAceptar = New DevExpress.XtraEditors.SimpleButton
        Me.btnAñadirFormaPago = New DevExpress.XtraEditors.SimpleButton
        Me.btnImprimirTicket = New DevExpress.XtraEditors.SimpleButton
        Me.Panel1.SuspendLayout()
        CType(Me.txtEfectivo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCambios.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImporte.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnContadoEfectivo
        '
        Me.btnContadoEfectivo.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnContadoEfectivo.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnContadoEfectivo.Appearance.Options.UseFont = True
        Me.btnContadoEfectivo.Appearance.Options.UseForeColor = True
        Me.btnContadoEfectivo.Location = New System.Drawing.Point(12, 12)
        Me.btnContadoEfectivo.Name = "btnContadoEfectivo"
        Me.btnContadoEfectivo.Size = New System.Drawing.Size(175, 37)
        Me.btnContadoEfectivo.TabIndex = 0
        Me.btnContadoEfectivo.Text = "Contado Efectivo"
        '
        'btnTarjetaCredito
        '
        Me.btnTarjetaCredito.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnTarjetaCredito.Appearance.Options.UseFont = True
        Me.btnTarjetaCredito.Location = New System.Drawing.Point(12, 55)
        Me.btnTarjetaCredito.Name = "btnTarjetaCredito"
        Me.btnTarjetaCredito.Size = New System.Drawing.Size(175, 37)
        Me.btnTarjetaCredito.TabIndex = 1
        Me.btnTarjetaCredito.Text = "Tarjeta de Crédito"
        '
        'btnCheque
        '
        Me.btnCheque.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCheque.Appearance.Options.UseFont = True
        Me.btnCheque.Location = New System.Drawing.Point(12, 98)
        Me.btnCheque.Name = "btnCheque"
        Me.btnCheque.Size = New System.Drawing.Size(175, 37)
        Me.btnCheque.TabIndex = 2
        Me.btnCheque.Text = "Cheque"
        '
        'btnValeProveedor
        '
        Me.btnValeProveedor.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnValeProveedor.Appearance.Options.UseFont = True
        Me.btnValeProveedor.Location = New System.Drawing.Point(12, 141)
        Me.btnValeProveedor.Name = "btnValeProveedor"
        Me.btnValeProveedor.Size = New System.Drawing.Size(175, 37)
        Me.btnValeProveedor.TabIndex = 3
        Me.btnValeProveedor.Text = "Vale Proveedor"
        '
        'btnImporteEnvases
        '
        Me.btnImporteEnvases.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnImporteEnvases.Appearance.Options.UseFont = True
        Me.btnImporteEnvases.Location = New System.Drawing.Point(12, 184)
        Me.btnImporteEnvases.Name = "btnImporteEnvases"
        Me.btnImporteEnvases.Size = New System.Drawing.Size(175, 37)
        Me.btnImporteEnvases.TabIndex = 4
        Me.btnImporteEnvases.Text = "Importe Envases"
        '
        'btnValePropio
        '
        Me.btnValePropio.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnValePropio.Appearance.Options.UseFont = True
        Me.btnValePropio.Location = New System.Drawing.Point(12, 227)
        Me.btnValePropio.Name = "btnValePropio"
        Me.btnValePropio.Size = New System.Drawing.Size(175, 37)
        Me.btnValePropio.TabIndex = 5
        Me.btnValePropio.Text = "Vale Propio"
        '
        'btnPasarAFactura
        '
        Me.btnPasarAFactura.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnPasarAFactura.Appearance.Options.UseFont = True
        Me.btnPasarAFactura.Location = New System.Drawing.Point(12, 376)
        Me.btnPasarAFactura.Name = "btnPasarAFactura"
        Me.btnPasarAFactura.Size = New System.Drawing.Size(175, 37)
        Me.btnPasarAFactura.TabIndex = 7
        Me.btnPasarAFactura.Text = "Pasar a Factura"
        '
        'btnBorrar
        '
        Me.btnBorrar.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBorrar.Appearance.Options.UseFont = True
        Me.btnBorrar.Location = New System.Drawing.Point(428, 147)
        Me.btnBorrar.Name = "btnBorrar"
        Me.btnBorrar.Size = New System.Drawing.Size(60, 126)
        Me.btnBorrar.TabIndex = 21
        Me.btnBorrar.Text = "Del."
        '
        'btnTotal
        '
        Me.btnTotal.Appearance.Font = New System.Drawing.Font("Wingdings", 27.75!, System.Drawing.FontStyle.Bold)
        Me.btnTotal.Appearance.Options.UseFont = True
        Me.btnTotal.Image = My.Resources.Resources.imgAceptar_Pequeña
        Me.btnTotal.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnTotal.Location = New System.Drawing.Point(428, 279)
        Me.btnTotal.Name = "btnTotal"
        Me.btnTotal.Size = New System.Drawing.Size(60, 126)
        Me.btnTotal.TabIndex = 22
        '
        'btnPunto
        '
        Me.btnPunto.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold)
        Me.btnPunto.Appearance.Options.UseFont = True
        Me.btnPunto.Location = New System.Drawing.Point(362, 345)
        Me.btnPunto.Name = "btnPunto"
        Me.btnPunto.Size = New System.Drawing.Size(60, 60)
        Me.btnPunto.TabIndex = 20
        Me.btnPunto.Text = "."
        '
        'btn00
        '
        Me.btn00.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold)
        Me.btn00.Appearance.Options.UseFont = True
        Me.btn00.Location = New System.Drawing.Point(296, 345)
        Me.btn00.Name = "btn00"
        Me.btn00.Size = New System.Drawing.Size(60, 60)
        Me.btn00.TabIndex = 19
        Me.btn00.Text = "00"
        '
        'btn0
        '
        Me.btn0.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold)
        Me.btn0.Appearance.Options.UseFont = True
        Me.btn0.Location = New System.Drawing.Point(230, 345)
        Me.btn0.Name = "btn0"
        Me.btn0.Size = New System.Drawing.Size(60, 60)
        Me.btn0.TabIndex = 18
        Me.btn0.Text = "0"
        '
        'btn9
        '
        Me.btn9.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold)
        Me.btn9.Appearance.Options.UseFont = True
        Me.btn9.Location = New System.Drawing.Point(362, 279)
        Me.btn9.Name = "btn9"
        Me.btn9.Size = New System.Drawing.Size(60, 60)
        Me.btn9.TabIndex = 17
        Me.btn9.Text = "9"
        '
        'btn8
        '
        Me.btn8.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold)
        Me.btn8.Appearance.Options.UseFont = True
        Me.btn8.Location = New System.Drawing.Point(296, 279)
        Me.btn8.Name = "btn8"
        Me.btn8.Size = New System.Drawing.Size(60, 60)
        Me.btn8.TabIndex = 16
        Me.btn8.Text = "8"
        '
        'btn7
        '
        Me.btn7.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold)
        Me.btn7.Appearance.Options.UseFont = True
        Me.btn7.Location = New System.Drawing.Point(230, 279)
        Me.btn7.Name = "btn7"
        Me.btn7.Size = New System.Drawing.Size(60, 60)
        Me.btn7.TabIndex = 15
        Me.btn7.Text = "7"
        '
        'btn6
        '
        Me.btn6.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold)
        Me.btn6.Appearance.Options.UseFont = True
        Me.btn6.Location = New System.Drawing.Point(362, 213)
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(60, 60)
        Me.btn6.TabIndex = 14
        Me.btn6.Text = "6"
        '
        'btn5
        '
        Me.btn5.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold)
        Me.btn5.Appearance.Options.UseFont = True
        Me.btn5.Location = New System.Drawing.Point(296, 213)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(60, 60)
        Me.btn5.TabIndex = 13
        Me.btn5.Text = "5"
        '
        'btn4
        '
        Me.btn4.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold)
        Me.btn4.Appearance.Options.UseFont = True
        Me.btn4.Location = New System.Drawing.Point(230, 213)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(60, 60)
        Me.btn4.TabIndex = 12
        Me.btn4.Text = "4"
        '
        'btn3
        '
        Me.btn3.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold)
        Me.btn3.Appearance.Options.UseFont = True
        Me.btn3.Location = New System.Drawing.Point(362, 147)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(60, 60)
        Me.btn3.TabIndex = 11
        Me.btn3.Text = "3"
        '
        'btn2
        '
        Me.btn2.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold)
        Me.btn2.Appearance.Options.UseFont = True
        Me.btn2.Location = New System.Drawing.Point(296, 147)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(60, 60)
        Me.btn2.TabIndex = 10
        Me.btn2.Text = "2"
        '
        'btn1
        '
        Me.btn1.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn1.Appearance.Options.UseFont = True
        Me.btn1.Location = New System.Drawing.Point(230, 147)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(60, 60)
        Me.btn1.TabIndex = 9
        Me.btn1.Text = "1"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.txtEfectivo)
        Me.Panel1.Controls.Add(Me.txtCambios)
        Me.Panel1.Controls.Add(Me.txtImporte)
        Me.Panel1.Controls.Add(Me.LabelControl2)
        Me.Panel1.Controls.Add(Me.LabelControl1)
        Me.Panel1.Controls.Add(Me.LabelControl17)
        Me.Panel1.Location = New System.Drawing.Point(230, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(258, 129)
        Me.Panel1.TabIndex = 0
        '
        'txtEfectivo
        '
        Me.txtEfectivo.EditValue = "0"
        Me.txtEfectivo.Location = New System.Drawing.Point(127, 44)
        Me.txtEfectivo.Name = "txtEfectivo"
        Me.txtEfectivo.Properties.Appearance.BackColor = System.Drawing.Color.Black
        Me.txtEfectivo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!)
        Me.txtEfectivo.Properties.Appearance.ForeColor = System.Drawing.Color.LimeGreen
        Me.txtEfectivo.Properties.Appearance.Options.UseBackColor = True
        Me.txtEfectivo.Properties.Appearance.Options.UseFont = True
        Me.txtEfectivo.Properties.Appearance.Options.UseForeColor = True
        Me.txtEfectivo.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtEfectivo.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtEfectivo.Properties.AutoHeight = False
        Me.txtEfectivo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtEfectivo.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtEfectivo.Properties.ReadOnly = True
        Me.txtEfectivo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtEfectivo.Size = New System.Drawing.Size(128, 35)
        Me.txtEfectivo.TabIndex = 0
        '
        'txtCambios
        '
        Me.txtCambios.EditValue = "0"
        Me.txtCambios.Location = New System.Drawing.Point(127, 85)
        Me.txtCambios.Name = "txtCambios"
        Me.txtCambios.Properties.Appearance.BackColor = System.Drawing.Color.Black
        Me.txtCambios.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!)
        Me.txtCambios.Properties.Appearance.ForeColor = System.Drawing.Color.LimeGreen
        Me.txtCambios.Properties.Appearance.Options.UseBackColor = True
        Me.txtCambios.Properties.Appearance.Options.UseFont = True
        Me.txtCambios.Properties.Appearance.Options.UseForeColor = True
        Me.txtCambios.Properties.Appearance.Options.UseTextOptions = True
        Me.txtCambios.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtCambios.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.txtCambios.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtCambios.Properties.AutoHeight = False
        Me.txtCambios.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtCambios.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtCambios.Size = New System.Drawing.Size(128, 35)
        Me.txtCambios.TabIndex = 44
        Me.txtCambios.TabStop = False
        '
        'txtImporte
        '
        Me.txtImporte.EditValue = "0"
        Me.txtImporte.Enabled = False
        Me.txtImporte.Location = New System.Drawing.Point(127, 3)
        Me.txtImporte.Name = "txtImporte"
        Me.txtImporte.Properties.Appearance.BackColor = System.Drawing.Color.Black
        Me.txtImporte.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!)
        Me.txtImporte.Properties.Appearance.ForeColor = System.Drawing.Color.LimeGreen
        Me.txtImporte.Properties.Appearance.Options.UseBackColor = True
        Me.txtImporte.Properties.Appearance.Options.UseFont = True
        Me.txtImporte.Properties.Appearance.Options.UseForeColor = True
        Me.txtImporte.Properties.Appearance.Options.UseTextOptions = True
        Me.txtImporte.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtImporte.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtImporte.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtImporte.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Black
        Me.txtImporte.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 21.75!)
        Me.txtImporte.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.LimeGreen
        Me.txtImporte.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtImporte.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtImporte.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtImporte.Properties.AutoHeight = False
        Me.txtImporte.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtImporte.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtImporte.Size = New System.Drawing.Size(128, 35)
        Me.txtImporte.TabIndex = 43
        Me.txtImporte.TabStop = False
        '
        'LabelControl2
        '
        Me.LabelControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.LimeGreen
        Me.LabelControl2.Appearance.Options.UseBackColor = True
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.LineColor = System.Drawing.Color.Transparent
        Me.LabelControl2.Location = New System.Drawing.Point(3, 44)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(118, 35)
        Me.LabelControl2.TabIndex = 40
        Me.LabelControl2.Text = "Efectivo:"
        '
        'LabelControl1
        '
        Me.LabelControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.LimeGreen
        Me.LabelControl1.Appearance.Options.UseBackColor = True
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.LineColor = System.Drawing.Color.Transparent
        Me.LabelControl1.Location = New System.Drawing.Point(3, 85)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(118, 35)
        Me.LabelControl1.TabIndex = 39
        Me.LabelControl1.Text = "Cambios:"
        '
        'LabelControl17
        '
        Me.LabelControl17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl17.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.ForeColor = System.Drawing.Color.LimeGreen
        Me.LabelControl17.Appearance.Options.UseBackColor = True
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Appearance.Options.UseForeColor = True
        Me.LabelControl17.Appearance.Options.UseTextOptions = True
        Me.LabelControl17.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl17.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl17.LineColor = System.Drawing.Color.Transparent
        Me.LabelControl17.Location = New System.Drawing.Point(9, 3)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(112, 35)
        Me.LabelControl17.TabIndex = 38
        Me.LabelControl17.Text = "Importe:"
        '
        'btnAceptar
        '
        Me.btnAceptar.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnAceptar.Appearance.Options.UseFont = True
        Me.btnAceptar.Location = New System.Drawing.Point(313, 419)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(175, 37)
        Me.btnAceptar.TabIndex = 23
        Me.btnAceptar.Text = "Aceptar"
        '
        'btnAñadirFormaPago
        '
        Me.btnAñadirFormaPago.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnAñadirFormaPago.Appearance.Options.UseFont = True
        Me.btnAñadirFormaPago.Location = New System.Drawing.Point(12, 419)
        Me.btnAñadirFormaPago.Name = "btnAñadirFormaPago"
        Me.btnAñadirFormaPago.Size = New System.Drawing.Size(175, 37)
        Me.btnAñadirFormaPago.TabIndex = 8
        Me.btnAñadirFormaPago.Text = "Añadir otra Forma"
        '
        'btnImprimirTicket
        '
        Me.btnImprimirTicket.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnImprimirTicket.Appearance.Options.UseFont = True
        Me.btnImprimirTicket.Location = New System.Drawing.Point(12, 301)
        Me.btnImprimirTicket.Name = "btnImprimirTicket"
        Me.btnImprimirTicket.Size = New System.Drawing.Size(175, 37)
        Me.btnImprimirTicket.TabIndex = 6
        Me.btnImprimirTicket.Text = "Con Ticket"
        '
        'fMovimientoCaja
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(500, 468)
        Me.Controls.Add(Me.btnImprimirTicket)
        Me.Controls.Add(Me.btnAñadirFormaPago)
        Me.Controls.Add(Me.btnAceptar)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnBorrar)
        Me.Controls.Add(Me.btnTotal)
        Me.Controls.Add(Me.btnPunto)
        Me.Controls.Add(Me.btn00)
        Me.Controls.Add(Me.btn0)
        Me.Controls.Add(Me.btn9)
        Me.Controls.Add(Me.btn8)
        Me.Controls.Add(Me.btn7)
        Me.Controls.Add(Me.btn6)
        Me.Controls.Add(Me.btn5)
        Me.Controls.Add(Me.btn4)
        Me.Controls.Add(Me.btn3)
        Me.Controls.Add(Me.btn2)
        Me.Controls.Add(Me.btn1)
        Me.Controls.Add(Me.btnPasarAFactura)
        Me.Controls.Add(Me.btnImporteEnvases)
        Me.Controls.Add(Me.btnValePropio)
        Me.Controls.Add(Me.btnCheque)
        Me.Controls.Add(Me.btnValeProveedor)
        Me.Controls.Add(Me.btnTarjetaCredito)
        Me.Controls.Add(Me.btnContadoEfectivo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fMovimientoCaja"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Seleccione Forma de Pago"
        Me.Panel1.ResumeLayout(False)
        CType(Me.txtEfectivo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCambios.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImporte.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnContadoEfectivo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnTarjetaCredito As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCheque As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnValeProveedor As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnImporteEnvases As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnValePropio As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPasarAFactura As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBorrar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnTotal As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPunto As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn00 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn0 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn9 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCambios As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtImporte As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnAceptar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtEfectivo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnAñadirFormaPago As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnImprimirTicket As DevExpress.XtraEditors.SimpleButton

End Class
