<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fCreacionArchivoRemesa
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
        Me.rbNorma = New DevExpress.XtraEditors.RadioGroup
        Me.btnAceptar = New DevExpress.XtraEditors.SimpleButton
        Me.rbChequeBancario = New DevExpress.XtraEditors.RadioGroup
        Me.gbNorma = New System.Windows.Forms.GroupBox
        Me.gbChequeBancario = New System.Windows.Forms.GroupBox
        CType(Me.rbNorma.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rbChequeBancario.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbNorma.SuspendLayout()
        Me.gbChequeBancario.SuspendLayout()
        Me.SuspendLayout()
        '
        'rbNorma
        '
        Me.rbNorma.Location = New System.Drawing.Point(14, 20)
        Me.rbNorma.Name = "rbNorma"
        Me.rbNorma.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rbNorma.Properties.Appearance.Options.UseBackColor = True
        Me.rbNorma.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rbNorma.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(19, "Norma 19"), New DevExpress.XtraEditors.Controls.RadioGroupItem(58, "Norma 58")})
        Me.rbNorma.Size = New System.Drawing.Size(126, 66)
        Me.rbNorma.TabIndex = 42
        Me.rbNorma.Tag = "EntradaDatos"
        '
        'btnAceptar
        '
        Me.btnAceptar.Location = New System.Drawing.Point(83, 109)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(75, 23)
        Me.btnAceptar.TabIndex = 43
        Me.btnAceptar.Text = "Aceptar"
        '
        'rbChequeBancario
        '
        Me.rbChequeBancario.Location = New System.Drawing.Point(14, 20)
        Me.rbChequeBancario.Name = "rbChequeBancario"
        Me.rbChequeBancario.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rbChequeBancario.Properties.Appearance.Options.UseBackColor = True
        Me.rbChequeBancario.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rbChequeBancario.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Cheque Bancario"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Orden de Transferencia")})
        Me.rbChequeBancario.Size = New System.Drawing.Size(141, 66)
        Me.rbChequeBancario.TabIndex = 44
        Me.rbChequeBancario.Tag = "EntradaDatos"
        '
        'gbNorma
        '
        Me.gbNorma.Controls.Add(Me.rbNorma)
        Me.gbNorma.Location = New System.Drawing.Point(37, 10)
        Me.gbNorma.Name = "gbNorma"
        Me.gbNorma.Size = New System.Drawing.Size(167, 93)
        Me.gbNorma.TabIndex = 45
        Me.gbNorma.TabStop = False
        Me.gbNorma.Text = "Normativa"
        '
        'gbChequeBancario
        '
        Me.gbChequeBancario.Controls.Add(Me.rbChequeBancario)
        Me.gbChequeBancario.Location = New System.Drawing.Point(37, 10)
        Me.gbChequeBancario.Name = "gbChequeBancario"
        Me.gbChequeBancario.Size = New System.Drawing.Size(167, 93)
        Me.gbChequeBancario.TabIndex = 46
        Me.gbChequeBancario.TabStop = False
        Me.gbChequeBancario.Text = "Norma 34"
        '
        'fCreacionArchivoRemesa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(240, 143)
        Me.Controls.Add(Me.gbChequeBancario)
        Me.Controls.Add(Me.gbNorma)
        Me.Controls.Add(Me.btnAceptar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "fCreacionArchivoRemesa"
        Me.Text = "Creación de Archivo de Remesa"
        CType(Me.rbNorma.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rbChequeBancario.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbNorma.ResumeLayout(False)
        Me.gbChequeBancario.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rbNorma As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents btnAceptar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents rbChequeBancario As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents gbNorma As System.Windows.Forms.GroupBox
    Friend WithEvents gbChequeBancario As System.Windows.Forms.GroupBox
End Class
