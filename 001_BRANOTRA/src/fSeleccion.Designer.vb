<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fSeleccion
  Inherits System.Windows.Forms.Form

  'Form overrides dispose to clean up the component list.
  <System.Diagnostics.DebuggerNonUserCode()> _
  Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    Try
      If disposing AndAlso components IsNot Nothing Then
        components.Dispose()
      End If
    Finally
      MyBase.Dispose(disposing)
    End Try
  End Sub

  'Required by the Windows Form Designer
  Private components As System.ComponentModel.IContainer

  'NOTE: The following procedure is required by the Windows Form Designer
  'It can be modified using the Windows Form Designer.  
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Me.lbSeleccion = New System.Windows.Forms.ListBox
    Me.btnAceptar = New System.Windows.Forms.Button
    Me.SuspendLayout()
    '
    'lbSeleccion
    '
    Me.lbSeleccion.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.lbSeleccion.FormattingEnabled = True
    Me.lbSeleccion.Location = New System.Drawing.Point(12, 12)
    Me.lbSeleccion.Name = "lbSeleccion"
    Me.lbSeleccion.Size = New System.Drawing.Size(297, 277)
    Me.lbSeleccion.TabIndex = 0
    '
    'btnAceptar
    '
    Me.btnAceptar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnAceptar.Location = New System.Drawing.Point(234, 300)
    Me.btnAceptar.Name = "btnAceptar"
    Me.btnAceptar.Size = New System.Drawing.Size(75, 23)
    Me.btnAceptar.TabIndex = 1
    Me.btnAceptar.Text = "Aceptar"
    Me.btnAceptar.UseVisualStyleBackColor = True
    '
    'fSeleccion
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(321, 335)
    Me.Controls.Add(Me.btnAceptar)
    Me.Controls.Add(Me.lbSeleccion)
    Me.Name = "fSeleccion"
    Me.Text = "fSeleccion"
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents lbSeleccion As System.Windows.Forms.ListBox
  Friend WithEvents btnAceptar As System.Windows.Forms.Button
End Class
