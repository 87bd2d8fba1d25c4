<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fSeleccionClienteFechas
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
        Me.rgTipoSujeto = New DevExpress.XtraEditors.RadioGroup
        Me.linkSujeto = New DevExpress.XtraEditors.HyperLinkEdit
        Me.txtSujeto = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.dtDesde = New DevExpress.XtraEditors.DateEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.dtHasta = New DevExpress.XtraEditors.DateEdit
        Me.btnAceptar = New DevExpress.XtraEditors.SimpleButton
        CType(Me.rgTipoSujeto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkSujeto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSujeto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDesde.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtHasta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'rgTipoSujeto
        '
        Me.rgTipoSujeto.Location = New System.Drawing.Point(12, 12)
        Me.rgTipoSujeto.Name = "rgTipoSujeto"
        Me.rgTipoSujeto.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Cliente"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Proveedor")})
        Me.rgTipoSujeto.Size = New System.Drawing.Size(300, 24)
        Me.rgTipoSujeto.TabIndex = 0
        '
        'linkSujeto
        '
        Me.linkSujeto.EditValue = "Sujeto"
        Me.linkSujeto.Location = New System.Drawing.Point(12, 45)
        Me.linkSujeto.Name = "linkSujeto"
        Me.linkSujeto.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkSujeto.Properties.Appearance.Options.UseBackColor = True
        Me.linkSujeto.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkSujeto.Size = New System.Drawing.Size(42, 18)
        Me.linkSujeto.TabIndex = 1
        '
        'txtSujeto
        '
        Me.txtSujeto.Location = New System.Drawing.Point(60, 44)
        Me.txtSujeto.Name = "txtSujeto"
        Me.txtSujeto.Properties.ReadOnly = True
        Me.txtSujeto.Size = New System.Drawing.Size(252, 20)
        Me.txtSujeto.TabIndex = 2
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 73)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(30, 13)
        Me.LabelControl1.TabIndex = 3
        Me.LabelControl1.Text = "Desde"
        '
        'dtDesde
        '
        Me.dtDesde.EditValue = Nothing
        Me.dtDesde.Location = New System.Drawing.Point(60, 70)
        Me.dtDesde.Name = "dtDesde"
        Me.dtDesde.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtDesde.Size = New System.Drawing.Size(100, 20)
        Me.dtDesde.TabIndex = 4
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(170, 73)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(28, 13)
        Me.LabelControl2.TabIndex = 5
        Me.LabelControl2.Text = "Hasta"
        '
        'dtHasta
        '
        Me.dtHasta.EditValue = Nothing
        Me.dtHasta.Location = New System.Drawing.Point(212, 70)
        Me.dtHasta.Name = "dtHasta"
        Me.dtHasta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtHasta.Size = New System.Drawing.Size(100, 20)
        Me.dtHasta.TabIndex = 6
        '
        'btnAceptar
        '
        Me.btnAceptar.Location = New System.Drawing.Point(237, 100)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(75, 23)
        Me.btnAceptar.TabIndex = 7
        Me.btnAceptar.Text = "Aceptar"
        '
        'fSeleccionClienteFechas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(324, 133)
        Me.Controls.Add(Me.rgTipoSujeto)
        Me.Controls.Add(Me.linkSujeto)
        Me.Controls.Add(Me.txtSujeto)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.dtDesde)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.dtHasta)
        Me.Controls.Add(Me.btnAceptar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "fSeleccionClienteFechas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Listado de Efectos Liquidados"
        CType(Me.rgTipoSujeto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkSujeto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSujeto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDesde.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtHasta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents rgTipoSujeto As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents linkSujeto As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents txtSujeto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtDesde As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtHasta As DevExpress.XtraEditors.DateEdit
    Friend WithEvents btnAceptar As DevExpress.XtraEditors.SimpleButton
End Class
