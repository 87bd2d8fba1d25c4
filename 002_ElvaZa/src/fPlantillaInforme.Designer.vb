<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fPlantillaInforme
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
    Me.CrystalReportViewer1 = New CrystalDecisions.Windows.Forms.CrystalReportViewer
    Me.btnEnviarEmail = New DevExpress.XtraEditors.SimpleButton
    Me.SuspendLayout()
    '
    'CrystalReportViewer1
    '
    Me.CrystalReportViewer1.ActiveViewIndex = -1
    Me.CrystalReportViewer1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
    Me.CrystalReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.CrystalReportViewer1.DisplayGroupTree = False
    Me.CrystalReportViewer1.Location = New System.Drawing.Point(0, 0)
    Me.CrystalReportViewer1.Name = "CrystalReportViewer1"
    Me.CrystalReportViewer1.SelectionFormula = ""
    Me.CrystalReportViewer1.Size = New System.Drawing.Size(1020, 635)
    Me.CrystalReportViewer1.TabIndex = 0
    Me.CrystalReportViewer1.ViewTimeSelectionFormula = ""
    '
    'btnEnviarEmail
    '
    Me.btnEnviarEmail.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.btnEnviarEmail.Location = New System.Drawing.Point(12, 641)
    Me.btnEnviarEmail.Name = "btnEnviarEmail"
    Me.btnEnviarEmail.Size = New System.Drawing.Size(104, 23)
    Me.btnEnviarEmail.TabIndex = 1
    Me.btnEnviarEmail.Text = "Enviar por E-mail"
    '
    'fPlantillaInforme
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(1020, 676)
    Me.Controls.Add(Me.btnEnviarEmail)
    Me.Controls.Add(Me.CrystalReportViewer1)
    Me.Name = "fPlantillaInforme"
    Me.Text = "fPlantillaInforme"
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents CrystalReportViewer1 As CrystalDecisions.Windows.Forms.CrystalReportViewer
  Friend WithEvents btnEnviarEmail As DevExpress.XtraEditors.SimpleButton
End Class
