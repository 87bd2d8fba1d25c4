<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fExportacionMaestros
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
        Me.pbProgreso = New DevExpress.XtraEditors.ProgressBarControl
        Me.lblProgreso = New DevExpress.XtraEditors.LabelControl
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.chkFamilias = New DevExpress.XtraEditors.CheckEdit
        Me.chkProveedores = New DevExpress.XtraEditors.CheckEdit
        Me.chkClientes = New DevExpress.XtraEditors.CheckEdit
        Me.chkArticulos = New DevExpress.XtraEditors.CheckEdit
        Me.chkTaxonomia = New DevExpress.XtraEditors.CheckEdit
        Me.btnAceptar = New DevExpress.XtraEditors.SimpleButton
        Me.bwExportacion = New System.ComponentModel.BackgroundWorker
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.btnExcluir = New DevExpress.XtraEditors.ButtonEdit
        CType(Me.pbProgreso.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.chkFamilias.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkProveedores.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkClientes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkArticulos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTaxonomia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnExcluir.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pbProgreso
        '
        Me.pbProgreso.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbProgreso.Location = New System.Drawing.Point(12, 31)
        Me.pbProgreso.Name = "pbProgreso"
        Me.pbProgreso.Size = New System.Drawing.Size(362, 18)
        Me.pbProgreso.TabIndex = 0
        '
        'lblProgreso
        '
        Me.lblProgreso.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblProgreso.Appearance.Options.UseTextOptions = True
        Me.lblProgreso.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblProgreso.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblProgreso.Location = New System.Drawing.Point(12, 12)
        Me.lblProgreso.Name = "lblProgreso"
        Me.lblProgreso.Size = New System.Drawing.Size(362, 13)
        Me.lblProgreso.TabIndex = 1
        Me.lblProgreso.Text = "  "
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.chkFamilias)
        Me.GroupControl1.Controls.Add(Me.chkProveedores)
        Me.GroupControl1.Controls.Add(Me.chkClientes)
        Me.GroupControl1.Controls.Add(Me.chkArticulos)
        Me.GroupControl1.Controls.Add(Me.chkTaxonomia)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 55)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(362, 81)
        Me.GroupControl1.TabIndex = 2
        Me.GroupControl1.Text = "Maestros"
        '
        'chkFamilias
        '
        Me.chkFamilias.Location = New System.Drawing.Point(144, 26)
        Me.chkFamilias.Name = "chkFamilias"
        Me.chkFamilias.Properties.Caption = "Familias"
        Me.chkFamilias.Size = New System.Drawing.Size(75, 19)
        Me.chkFamilias.TabIndex = 4
        '
        'chkProveedores
        '
        Me.chkProveedores.Location = New System.Drawing.Point(144, 50)
        Me.chkProveedores.Name = "chkProveedores"
        Me.chkProveedores.Properties.Caption = "Proveedores"
        Me.chkProveedores.Size = New System.Drawing.Size(92, 19)
        Me.chkProveedores.TabIndex = 3
        '
        'chkClientes
        '
        Me.chkClientes.Location = New System.Drawing.Point(28, 50)
        Me.chkClientes.Name = "chkClientes"
        Me.chkClientes.Properties.Caption = "Clientes"
        Me.chkClientes.Size = New System.Drawing.Size(75, 19)
        Me.chkClientes.TabIndex = 2
        '
        'chkArticulos
        '
        Me.chkArticulos.Location = New System.Drawing.Point(28, 26)
        Me.chkArticulos.Name = "chkArticulos"
        Me.chkArticulos.Properties.Caption = "Artículos"
        Me.chkArticulos.Size = New System.Drawing.Size(75, 19)
        Me.chkArticulos.TabIndex = 1
        '
        'chkTaxonomia
        '
        Me.chkTaxonomia.Location = New System.Drawing.Point(260, 26)
        Me.chkTaxonomia.Name = "chkTaxonomia"
        Me.chkTaxonomia.Properties.Caption = "Taxonomía"
        Me.chkTaxonomia.Size = New System.Drawing.Size(75, 19)
        Me.chkTaxonomia.TabIndex = 0
        '
        'btnAceptar
        '
        Me.btnAceptar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAceptar.Location = New System.Drawing.Point(278, 142)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(96, 23)
        Me.btnAceptar.TabIndex = 4
        Me.btnAceptar.Text = "Exportar"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(13, 147)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(38, 13)
        Me.LabelControl1.TabIndex = 5
        Me.LabelControl1.Text = "Excluir :"
        '
        'btnExcluir
        '
        Me.btnExcluir.Location = New System.Drawing.Point(57, 143)
        Me.btnExcluir.Name = "btnExcluir"
        Me.btnExcluir.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnExcluir.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.btnExcluir.Size = New System.Drawing.Size(203, 20)
        Me.btnExcluir.TabIndex = 6
        '
        'fExportacionMaestros
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(386, 177)
        Me.Controls.Add(Me.btnExcluir)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.btnAceptar)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.lblProgreso)
        Me.Controls.Add(Me.pbProgreso)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "fExportacionMaestros"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Exportación de Maestros"
        CType(Me.pbProgreso.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.chkFamilias.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkProveedores.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkClientes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkArticulos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTaxonomia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnExcluir.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pbProgreso As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents lblProgreso As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents chkTaxonomia As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkFamilias As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkProveedores As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkClientes As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkArticulos As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnAceptar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents bwExportacion As System.ComponentModel.BackgroundWorker
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnExcluir As DevExpress.XtraEditors.ButtonEdit
End Class
