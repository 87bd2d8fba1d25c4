<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fDivisionEfectos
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
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.txtSujeto = New DevExpress.XtraEditors.TextEdit
        Me.lblImporte = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.dtVencimiento = New DevExpress.XtraEditors.DateEdit
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.cboFormaEfecto = New DevExpress.XtraEditors.LookUpEdit
        Me.bsFormaEfectos = New System.Windows.Forms.BindingSource(Me.components)
        Me.FormasEfectosDS1 = New EnlaceDatos.FormasEfectosDS()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.txtImporte = New DevExpress.XtraEditors.TextEdit
        Me.btnAñadir = New DevExpress.XtraEditors.SimpleButton
        Me.lstEfectos = New DevExpress.XtraEditors.ListBoxControl
        Me.btnBorrar = New DevExpress.XtraEditors.SimpleButton
        Me.btnAceptar = New DevExpress.XtraEditors.SimpleButton
        CType(Me.txtSujeto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtVencimiento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboFormaEfecto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsFormaEfectos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FormasEfectosDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImporte.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstEfectos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 15)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(32, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Sujeto"
        '
        'txtSujeto
        '
        Me.txtSujeto.Location = New System.Drawing.Point(80, 12)
        Me.txtSujeto.Name = "txtSujeto"
        Me.txtSujeto.Properties.ReadOnly = True
        Me.txtSujeto.Size = New System.Drawing.Size(300, 20)
        Me.txtSujeto.TabIndex = 1
        '
        'lblImporte
        '
        Me.lblImporte.Location = New System.Drawing.Point(12, 40)
        Me.lblImporte.Name = "lblImporte"
        Me.lblImporte.Size = New System.Drawing.Size(40, 13)
        Me.lblImporte.TabIndex = 2
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(12, 67)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(58, 13)
        Me.LabelControl2.TabIndex = 3
        Me.LabelControl2.Text = "Vencimiento"
        '
        'dtVencimiento
        '
        Me.dtVencimiento.EditValue = Nothing
        Me.dtVencimiento.Location = New System.Drawing.Point(80, 64)
        Me.dtVencimiento.Name = "dtVencimiento"
        Me.dtVencimiento.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtVencimiento.Size = New System.Drawing.Size(100, 20)
        Me.dtVencimiento.TabIndex = 4
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(190, 67)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(28, 13)
        Me.LabelControl3.TabIndex = 5
        Me.LabelControl3.Text = "Forma"
        '
        'cboFormaEfecto
        '
        Me.cboFormaEfecto.Location = New System.Drawing.Point(230, 64)
        Me.cboFormaEfecto.Name = "cboFormaEfecto"
        Me.cboFormaEfecto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboFormaEfecto.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Descripcion", "Forma", 60, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Near])})
        Me.cboFormaEfecto.Properties.DataSource = Me.bsFormaEfectos
        Me.cboFormaEfecto.Properties.DisplayMember = "Descripcion"
        Me.cboFormaEfecto.Properties.NullText = ""
        Me.cboFormaEfecto.Properties.ValueMember = "IDFormaEfecto"
        Me.cboFormaEfecto.Size = New System.Drawing.Size(150, 20)
        Me.cboFormaEfecto.TabIndex = 6
        '
        'bsFormaEfectos
        '
        Me.bsFormaEfectos.DataMember = "Formas_Efectos"
        Me.bsFormaEfectos.DataSource = Me.FormasEfectosDS1
        '
        'FormasEfectosDS1
        '
        Me.FormasEfectosDS1.DataSetName = "FormasEfectosDS"
        Me.FormasEfectosDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(12, 93)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(38, 13)
        Me.LabelControl4.TabIndex = 7
        Me.LabelControl4.Text = "Importe"
        '
        'txtImporte
        '
        Me.txtImporte.Location = New System.Drawing.Point(80, 90)
        Me.txtImporte.Name = "txtImporte"
        Me.txtImporte.Size = New System.Drawing.Size(100, 20)
        Me.txtImporte.TabIndex = 8
        '
        'btnAñadir
        '
        Me.btnAñadir.Location = New System.Drawing.Point(305, 88)
        Me.btnAñadir.Name = "btnAñadir"
        Me.btnAñadir.Size = New System.Drawing.Size(75, 23)
        Me.btnAñadir.TabIndex = 9
        Me.btnAñadir.Text = "Añadir"
        '
        'lstEfectos
        '
        Me.lstEfectos.Location = New System.Drawing.Point(12, 118)
        Me.lstEfectos.Name = "lstEfectos"
        Me.lstEfectos.Size = New System.Drawing.Size(368, 100)
        Me.lstEfectos.TabIndex = 10
        '
        'btnBorrar
        '
        Me.btnBorrar.Location = New System.Drawing.Point(224, 226)
        Me.btnBorrar.Name = "btnBorrar"
        Me.btnBorrar.Size = New System.Drawing.Size(75, 23)
        Me.btnBorrar.TabIndex = 11
        Me.btnBorrar.Text = "Borrar"
        '
        'btnAceptar
        '
        Me.btnAceptar.Location = New System.Drawing.Point(305, 226)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(75, 23)
        Me.btnAceptar.TabIndex = 12
        Me.btnAceptar.Text = "Aceptar"
        '
        'fDivisionEfectos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(392, 258)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.txtSujeto)
        Me.Controls.Add(Me.lblImporte)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.dtVencimiento)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.cboFormaEfecto)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.txtImporte)
        Me.Controls.Add(Me.btnAñadir)
        Me.Controls.Add(Me.lstEfectos)
        Me.Controls.Add(Me.btnBorrar)
        Me.Controls.Add(Me.btnAceptar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "fDivisionEfectos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "División de Efectos"
        CType(Me.txtSujeto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtVencimiento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboFormaEfecto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsFormaEfectos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FormasEfectosDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImporte.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstEfectos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSujeto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblImporte As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtVencimiento As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboFormaEfecto As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents bsFormaEfectos As System.Windows.Forms.BindingSource
    Friend WithEvents FormasEfectosDS1 As EnlaceDatos.FormasEfectosDS
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtImporte As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnAñadir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lstEfectos As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents btnBorrar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAceptar As DevExpress.XtraEditors.SimpleButton
End Class
