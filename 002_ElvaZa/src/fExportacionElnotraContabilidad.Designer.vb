<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fExportacionElnotraContabilidad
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
        Me.components = New System.ComponentModel.Container()
        Me.ElnotraContabilidadDS1 = New EnlaceDatos.ElnotraContabilidadDS
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.cboEmpresa = New DevExpress.XtraEditors.LookUpEdit
        Me.bsEmpresas = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnExportar = New DevExpress.XtraEditors.SimpleButton
        CType(Me.ElnotraContabilidadDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboEmpresa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsEmpresas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ElnotraContabilidadDS1
        '
        Me.ElnotraContabilidadDS1.DataSetName = "ElnotraContabilidadDS"
        Me.ElnotraContabilidadDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 15)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(41, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Empresa"
        '
        'cboEmpresa
        '
        Me.cboEmpresa.Location = New System.Drawing.Point(70, 12)
        Me.cboEmpresa.Name = "cboEmpresa"
        Me.cboEmpresa.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboEmpresa.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Nombre", "Empresa", 60, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Near])})
        Me.cboEmpresa.Properties.DataSource = Me.bsEmpresas
        Me.cboEmpresa.Properties.DisplayMember = "Nombre"
        Me.cboEmpresa.Properties.NullText = ""
        Me.cboEmpresa.Properties.ValueMember = "IDEmpresa"
        Me.cboEmpresa.Size = New System.Drawing.Size(250, 20)
        Me.cboEmpresa.TabIndex = 1
        '
        'bsEmpresas
        '
        Me.bsEmpresas.DataMember = "tEmpresas"
        Me.bsEmpresas.DataSource = Me.ElnotraContabilidadDS1
        '
        'btnExportar
        '
        Me.btnExportar.Location = New System.Drawing.Point(245, 42)
        Me.btnExportar.Name = "btnExportar"
        Me.btnExportar.Size = New System.Drawing.Size(75, 23)
        Me.btnExportar.TabIndex = 2
        Me.btnExportar.Text = "Exportar"
        '
        'fExportacionElnotraContabilidad
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(332, 75)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.cboEmpresa)
        Me.Controls.Add(Me.btnExportar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "fExportacionElnotraContabilidad"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Exportar a Elnotra Contabilidad"
        CType(Me.ElnotraContabilidadDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboEmpresa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsEmpresas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ElnotraContabilidadDS1 As EnlaceDatos.ElnotraContabilidadDS
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboEmpresa As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents bsEmpresas As System.Windows.Forms.BindingSource
    Friend WithEvents btnExportar As DevExpress.XtraEditors.SimpleButton
End Class
