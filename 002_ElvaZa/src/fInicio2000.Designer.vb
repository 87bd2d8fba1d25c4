<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fInicio2000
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
        Me.lblMaestro = New DevExpress.XtraEditors.LabelControl
        Me.lblEstado = New DevExpress.XtraEditors.LabelControl
        Me.pbMaestro = New DevExpress.XtraEditors.ProgressBarControl
        Me.pbEstado = New DevExpress.XtraEditors.ProgressBarControl
        Me.btnIniciar = New DevExpress.XtraEditors.SimpleButton
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker
        Me.cboFecha = New DevExpress.XtraEditors.ComboBoxEdit
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.txtLog = New DevExpress.XtraEditors.MemoEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.lblDuracion = New DevExpress.XtraEditors.LabelControl
        CType(Me.pbMaestro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbEstado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboFecha.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLog.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblMaestro
        '
        Me.lblMaestro.Location = New System.Drawing.Point(12, 12)
        Me.lblMaestro.Name = "lblMaestro"
        Me.lblMaestro.Size = New System.Drawing.Size(0, 13)
        Me.lblMaestro.TabIndex = 0
        '
        'lblEstado
        '
        Me.lblEstado.Location = New System.Drawing.Point(12, 55)
        Me.lblEstado.Name = "lblEstado"
        Me.lblEstado.Size = New System.Drawing.Size(0, 13)
        Me.lblEstado.TabIndex = 1
        '
        'pbMaestro
        '
        Me.pbMaestro.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbMaestro.Location = New System.Drawing.Point(12, 31)
        Me.pbMaestro.Name = "pbMaestro"
        Me.pbMaestro.Size = New System.Drawing.Size(577, 18)
        Me.pbMaestro.TabIndex = 2
        '
        'pbEstado
        '
        Me.pbEstado.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbEstado.Location = New System.Drawing.Point(12, 74)
        Me.pbEstado.Name = "pbEstado"
        Me.pbEstado.Size = New System.Drawing.Size(577, 18)
        Me.pbEstado.TabIndex = 3
        '
        'btnIniciar
        '
        Me.btnIniciar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIniciar.Location = New System.Drawing.Point(514, 402)
        Me.btnIniciar.Name = "btnIniciar"
        Me.btnIniciar.Size = New System.Drawing.Size(75, 23)
        Me.btnIniciar.TabIndex = 4
        Me.btnIniciar.Text = "Iniciar"
        '
        'BackgroundWorker1
        '
        '
        'cboFecha
        '
        Me.cboFecha.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboFecha.Location = New System.Drawing.Point(77, 402)
        Me.cboFecha.Name = "cboFecha"
        Me.cboFecha.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboFecha.Size = New System.Drawing.Size(115, 20)
        Me.cboFecha.TabIndex = 5
        '
        'LabelControl1
        '
        Me.LabelControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl1.Location = New System.Drawing.Point(12, 405)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(59, 13)
        Me.LabelControl1.TabIndex = 6
        Me.LabelControl1.Text = "Fecha Límite"
        '
        'txtLog
        '
        Me.txtLog.Location = New System.Drawing.Point(12, 98)
        Me.txtLog.Name = "txtLog"
        Me.txtLog.Size = New System.Drawing.Size(577, 298)
        Me.txtLog.TabIndex = 7
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(241, 405)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(46, 13)
        Me.LabelControl2.TabIndex = 8
        Me.LabelControl2.Text = "Duración:"
        '
        'lblDuracion
        '
        Me.lblDuracion.Location = New System.Drawing.Point(293, 405)
        Me.lblDuracion.Name = "lblDuracion"
        Me.lblDuracion.Size = New System.Drawing.Size(0, 13)
        Me.lblDuracion.TabIndex = 9
        '
        'fInicio2000
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(601, 438)
        Me.Controls.Add(Me.lblDuracion)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.txtLog)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.cboFecha)
        Me.Controls.Add(Me.btnIniciar)
        Me.Controls.Add(Me.pbEstado)
        Me.Controls.Add(Me.pbMaestro)
        Me.Controls.Add(Me.lblEstado)
        Me.Controls.Add(Me.lblMaestro)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "fInicio2000"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Traspaso de Datos"
        CType(Me.pbMaestro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbEstado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboFecha.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLog.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblMaestro As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblEstado As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pbMaestro As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents pbEstado As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents btnIniciar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents cboFecha As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtLog As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDuracion As DevExpress.XtraEditors.LabelControl
End Class
