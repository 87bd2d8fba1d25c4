<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fTraspasoElnotraSolriren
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
        Me.lblPaso = New DevExpress.XtraEditors.LabelControl
        Me.lblEstado = New DevExpress.XtraEditors.LabelControl
        Me.pbEstado = New DevExpress.XtraEditors.ProgressBarControl
        Me.btnIniciar = New DevExpress.XtraEditors.SimpleButton
        CType(Me.pbEstado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblPaso
        '
        Me.lblPaso.Location = New System.Drawing.Point(12, 12)
        Me.lblPaso.Name = "lblPaso"
        Me.lblPaso.Size = New System.Drawing.Size(0, 13)
        Me.lblPaso.TabIndex = 0
        '
        'lblEstado
        '
        Me.lblEstado.Location = New System.Drawing.Point(12, 35)
        Me.lblEstado.Name = "lblEstado"
        Me.lblEstado.Size = New System.Drawing.Size(0, 13)
        Me.lblEstado.TabIndex = 1
        '
        'pbEstado
        '
        Me.pbEstado.Location = New System.Drawing.Point(12, 54)
        Me.pbEstado.Name = "pbEstado"
        Me.pbEstado.Size = New System.Drawing.Size(400, 18)
        Me.pbEstado.TabIndex = 2
        '
        'btnIniciar
        '
        Me.btnIniciar.Location = New System.Drawing.Point(337, 80)
        Me.btnIniciar.Name = "btnIniciar"
        Me.btnIniciar.Size = New System.Drawing.Size(75, 23)
        Me.btnIniciar.TabIndex = 3
        Me.btnIniciar.Text = "Iniciar"
        '
        'fTraspasoElnotraSolriren
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(424, 113)
        Me.Controls.Add(Me.lblPaso)
        Me.Controls.Add(Me.lblEstado)
        Me.Controls.Add(Me.pbEstado)
        Me.Controls.Add(Me.btnIniciar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "fTraspasoElnotraSolriren"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Traspaso Elnotra e-pyme"
        CType(Me.pbEstado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblPaso As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblEstado As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pbEstado As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents btnIniciar As DevExpress.XtraEditors.SimpleButton
End Class
