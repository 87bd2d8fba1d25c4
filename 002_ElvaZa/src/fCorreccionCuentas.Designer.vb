<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fCorreccionCuentas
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
        Me.pbProceso = New DevExpress.XtraEditors.ProgressBarControl
        Me.lblProceso = New DevExpress.XtraEditors.LabelControl
        Me.lblEstado = New DevExpress.XtraEditors.LabelControl
        Me.pbEstado = New DevExpress.XtraEditors.ProgressBarControl
        Me.btnAceptar = New DevExpress.XtraEditors.SimpleButton
        Me.txtLog = New DevExpress.XtraEditors.MemoEdit
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker
        CType(Me.pbProceso.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbEstado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLog.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pbProceso
        '
        Me.pbProceso.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbProceso.Location = New System.Drawing.Point(28, 31)
        Me.pbProceso.Name = "pbProceso"
        Me.pbProceso.Size = New System.Drawing.Size(561, 18)
        Me.pbProceso.TabIndex = 0
        '
        'lblProceso
        '
        Me.lblProceso.Location = New System.Drawing.Point(28, 12)
        Me.lblProceso.Name = "lblProceso"
        Me.lblProceso.Size = New System.Drawing.Size(0, 13)
        Me.lblProceso.TabIndex = 1
        '
        'lblEstado
        '
        Me.lblEstado.Location = New System.Drawing.Point(28, 55)
        Me.lblEstado.Name = "lblEstado"
        Me.lblEstado.Size = New System.Drawing.Size(0, 13)
        Me.lblEstado.TabIndex = 3
        '
        'pbEstado
        '
        Me.pbEstado.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbEstado.Location = New System.Drawing.Point(28, 74)
        Me.pbEstado.Name = "pbEstado"
        Me.pbEstado.Size = New System.Drawing.Size(561, 18)
        Me.pbEstado.TabIndex = 2
        '
        'btnAceptar
        '
        Me.btnAceptar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAceptar.Location = New System.Drawing.Point(514, 458)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(75, 23)
        Me.btnAceptar.TabIndex = 4
        Me.btnAceptar.Text = "Aceptar"
        '
        'txtLog
        '
        Me.txtLog.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtLog.Location = New System.Drawing.Point(28, 98)
        Me.txtLog.Name = "txtLog"
        Me.txtLog.Size = New System.Drawing.Size(561, 354)
        Me.txtLog.TabIndex = 5
        '
        'BackgroundWorker1
        '
        '
        'fCorreccionCuentas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(601, 493)
        Me.Controls.Add(Me.txtLog)
        Me.Controls.Add(Me.btnAceptar)
        Me.Controls.Add(Me.lblEstado)
        Me.Controls.Add(Me.pbEstado)
        Me.Controls.Add(Me.lblProceso)
        Me.Controls.Add(Me.pbProceso)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "fCorreccionCuentas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Herramienta de Corrección de Cuentas Bancarias"
        CType(Me.pbProceso.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbEstado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLog.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pbProceso As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents lblProceso As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblEstado As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pbEstado As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents btnAceptar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtLog As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
End Class
