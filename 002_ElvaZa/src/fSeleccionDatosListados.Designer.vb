<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fSeleccionDatosListados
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
        Me.linkArticulos = New DevExpress.XtraEditors.HyperLinkEdit
        Me.txtArticulos = New DevExpress.XtraEditors.TextEdit
        Me.linkSubFamilias = New DevExpress.XtraEditors.HyperLinkEdit
        Me.txtSubFamilias = New DevExpress.XtraEditors.TextEdit
        Me.rgAgrupacion = New DevExpress.XtraEditors.RadioGroup
        Me.btnAceptar = New DevExpress.XtraEditors.SimpleButton
        CType(Me.rgFechasAños.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDesde.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtHasta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAños, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkSujetos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSujetos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkArticulos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtArticulos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkSubFamilias.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubFamilias.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgAgrupacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'linkArticulos
        '
        Me.linkArticulos.EditValue = "Artículos"
        Me.linkArticulos.Location = New System.Drawing.Point(12, 165)
        Me.linkArticulos.Name = "linkArticulos"
        Me.linkArticulos.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkArticulos.Properties.Appearance.Options.UseBackColor = True
        Me.linkArticulos.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkArticulos.Size = New System.Drawing.Size(70, 18)
        Me.linkArticulos.TabIndex = 9
        '
        'txtArticulos
        '
        Me.txtArticulos.Location = New System.Drawing.Point(90, 164)
        Me.txtArticulos.Name = "txtArticulos"
        Me.txtArticulos.Properties.ReadOnly = True
        Me.txtArticulos.Size = New System.Drawing.Size(222, 20)
        Me.txtArticulos.TabIndex = 10
        '
        'linkSubFamilias
        '
        Me.linkSubFamilias.EditValue = "Subfamilias"
        Me.linkSubFamilias.Location = New System.Drawing.Point(12, 191)
        Me.linkSubFamilias.Name = "linkSubFamilias"
        Me.linkSubFamilias.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkSubFamilias.Properties.Appearance.Options.UseBackColor = True
        Me.linkSubFamilias.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkSubFamilias.Size = New System.Drawing.Size(70, 18)
        Me.linkSubFamilias.TabIndex = 11
        '
        'txtSubFamilias
        '
        Me.txtSubFamilias.Location = New System.Drawing.Point(90, 190)
        Me.txtSubFamilias.Name = "txtSubFamilias"
        Me.txtSubFamilias.Properties.ReadOnly = True
        Me.txtSubFamilias.Size = New System.Drawing.Size(222, 20)
        Me.txtSubFamilias.TabIndex = 12
        '
        'rgAgrupacion
        '
        Me.rgAgrupacion.Location = New System.Drawing.Point(12, 218)
        Me.rgAgrupacion.Name = "rgAgrupacion"
        Me.rgAgrupacion.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "Agrupar por sujeto"), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Agrupar por artículo")})
        Me.rgAgrupacion.Size = New System.Drawing.Size(300, 24)
        Me.rgAgrupacion.TabIndex = 13
        '
        'btnAceptar
        '
        Me.btnAceptar.Location = New System.Drawing.Point(237, 250)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(75, 23)
        Me.btnAceptar.TabIndex = 14
        Me.btnAceptar.Text = "Aceptar"
        '
        'fSeleccionDatosListados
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
        Me.Controls.Add(Me.linkArticulos)
        Me.Controls.Add(Me.txtArticulos)
        Me.Controls.Add(Me.linkSubFamilias)
        Me.Controls.Add(Me.txtSubFamilias)
        Me.Controls.Add(Me.rgAgrupacion)
        Me.Controls.Add(Me.btnAceptar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "fSeleccionDatosListados"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Seleccione los datos del listado"
        CType(Me.rgFechasAños.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDesde.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtHasta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAños, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkSujetos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSujetos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkArticulos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtArticulos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkSubFamilias.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubFamilias.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgAgrupacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents linkArticulos As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents txtArticulos As DevExpress.XtraEditors.TextEdit
    Friend WithEvents linkSubFamilias As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents txtSubFamilias As DevExpress.XtraEditors.TextEdit
    Friend WithEvents rgAgrupacion As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents btnAceptar As DevExpress.XtraEditors.SimpleButton
End Class
