<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fSeleccionDatosFacturacion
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
        Me.rgFechasAños = New DevExpress.XtraEditors.RadioGroup
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.dtDesde = New DevExpress.XtraEditors.DateEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.dtHasta = New DevExpress.XtraEditors.DateEdit
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.chkAños = New DevExpress.XtraEditors.CheckedListBoxControl
        Me.linkSujetos = New DevExpress.XtraEditors.HyperLinkEdit
        Me.txtSujetos = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.txtCodigoDesde = New DevExpress.XtraEditors.TextEdit
        Me.txtCodigoHasta = New DevExpress.XtraEditors.TextEdit
        Me.chkSinDesglose = New DevExpress.XtraEditors.CheckEdit
        Me.chkMostrarBI = New DevExpress.XtraEditors.CheckEdit
        Me.chkPrevisualizar = New DevExpress.XtraEditors.CheckEdit
        Me.btnAceptar = New DevExpress.XtraEditors.SimpleButton
        CType(Me.rgFechasAños.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDesde.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtHasta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAños, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkSujetos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSujetos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigoDesde.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigoHasta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSinDesglose.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMostrarBI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPrevisualizar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'rgFechasAños
        '
        Me.rgFechasAños.Location = New System.Drawing.Point(12, 12)
        Me.rgFechasAños.Name = "rgFechasAños"
        Me.rgFechasAños.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "Entre fechas"), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Por años")})
        Me.rgFechasAños.Size = New System.Drawing.Size(300, 24)
        Me.rgFechasAños.TabIndex = 0
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 45)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(30, 13)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Desde"
        '
        'dtDesde
        '
        Me.dtDesde.EditValue = Nothing
        Me.dtDesde.Location = New System.Drawing.Point(60, 42)
        Me.dtDesde.Name = "dtDesde"
        Me.dtDesde.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtDesde.Size = New System.Drawing.Size(100, 20)
        Me.dtDesde.TabIndex = 2
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(170, 45)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(28, 13)
        Me.LabelControl2.TabIndex = 3
        Me.LabelControl2.Text = "Hasta"
        '
        'dtHasta
        '
        Me.dtHasta.EditValue = Nothing
        Me.dtHasta.Location = New System.Drawing.Point(212, 42)
        Me.dtHasta.Name = "dtHasta"
        Me.dtHasta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtHasta.Size = New System.Drawing.Size(100, 20)
        Me.dtHasta.TabIndex = 4
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(12, 72)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(24, 13)
        Me.LabelControl3.TabIndex = 5
        Me.LabelControl3.Text = "Años"
        '
        'chkAños
        '
        Me.chkAños.CheckOnClick = True
        Me.chkAños.Location = New System.Drawing.Point(60, 70)
        Me.chkAños.Name = "chkAños"
        Me.chkAños.Size = New System.Drawing.Size(252, 60)
        Me.chkAños.TabIndex = 6
        '
        'linkSujetos
        '
        Me.linkSujetos.EditValue = "Clientes"
        Me.linkSujetos.Location = New System.Drawing.Point(12, 139)
        Me.linkSujetos.Name = "linkSujetos"
        Me.linkSujetos.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkSujetos.Properties.Appearance.Options.UseBackColor = True
        Me.linkSujetos.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkSujetos.Size = New System.Drawing.Size(70, 18)
        Me.linkSujetos.TabIndex = 7
        '
        'txtSujetos
        '
        Me.txtSujetos.Location = New System.Drawing.Point(90, 138)
        Me.txtSujetos.Name = "txtSujetos"
        Me.txtSujetos.Properties.ReadOnly = True
        Me.txtSujetos.Size = New System.Drawing.Size(222, 20)
        Me.txtSujetos.TabIndex = 8
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(12, 167)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(33, 13)
        Me.LabelControl4.TabIndex = 9
        Me.LabelControl4.Text = "Código"
        '
        'txtCodigoDesde
        '
        Me.txtCodigoDesde.Location = New System.Drawing.Point(60, 164)
        Me.txtCodigoDesde.Name = "txtCodigoDesde"
        Me.txtCodigoDesde.Size = New System.Drawing.Size(100, 20)
        Me.txtCodigoDesde.TabIndex = 10
        '
        'txtCodigoHasta
        '
        Me.txtCodigoHasta.Location = New System.Drawing.Point(212, 164)
        Me.txtCodigoHasta.Name = "txtCodigoHasta"
        Me.txtCodigoHasta.Size = New System.Drawing.Size(100, 20)
        Me.txtCodigoHasta.TabIndex = 11
        '
        'chkSinDesglose
        '
        Me.chkSinDesglose.Location = New System.Drawing.Point(10, 192)
        Me.chkSinDesglose.Name = "chkSinDesglose"
        Me.chkSinDesglose.Properties.Caption = "Sin desglose"
        Me.chkSinDesglose.Size = New System.Drawing.Size(150, 19)
        Me.chkSinDesglose.TabIndex = 12
        '
        'chkMostrarBI
        '
        Me.chkMostrarBI.Location = New System.Drawing.Point(162, 192)
        Me.chkMostrarBI.Name = "chkMostrarBI"
        Me.chkMostrarBI.Properties.Caption = "Mostrar base imponible"
        Me.chkMostrarBI.Size = New System.Drawing.Size(150, 19)
        Me.chkMostrarBI.TabIndex = 13
        '
        'chkPrevisualizar
        '
        Me.chkPrevisualizar.Location = New System.Drawing.Point(10, 218)
        Me.chkPrevisualizar.Name = "chkPrevisualizar"
        Me.chkPrevisualizar.Properties.Caption = "Previsualizar (no imprimir en matricial)"
        Me.chkPrevisualizar.Size = New System.Drawing.Size(302, 19)
        Me.chkPrevisualizar.TabIndex = 14
        '
        'btnAceptar
        '
        Me.btnAceptar.Location = New System.Drawing.Point(237, 250)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(75, 23)
        Me.btnAceptar.TabIndex = 15
        Me.btnAceptar.Text = "Aceptar"
        '
        'fSeleccionDatosFacturacion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(324, 285)
        Me.Controls.Add(Me.rgFechasAños)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.dtDesde)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.dtHasta)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.chkAños)
        Me.Controls.Add(Me.linkSujetos)
        Me.Controls.Add(Me.txtSujetos)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.txtCodigoDesde)
        Me.Controls.Add(Me.txtCodigoHasta)
        Me.Controls.Add(Me.chkSinDesglose)
        Me.Controls.Add(Me.chkMostrarBI)
        Me.Controls.Add(Me.chkPrevisualizar)
        Me.Controls.Add(Me.btnAceptar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "fSeleccionDatosFacturacion"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Seleccione los documentos"
        CType(Me.rgFechasAños.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDesde.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtHasta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAños, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkSujetos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSujetos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigoDesde.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigoHasta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSinDesglose.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMostrarBI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPrevisualizar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents rgFechasAños As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtDesde As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtHasta As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkAños As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents linkSujetos As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents txtSujetos As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCodigoDesde As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCodigoHasta As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkSinDesglose As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkMostrarBI As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkPrevisualizar As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnAceptar As DevExpress.XtraEditors.SimpleButton
End Class
