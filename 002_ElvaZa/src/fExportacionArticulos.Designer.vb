<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fExportacionArticulos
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
        Me.ArticulosDS1 = New EnlaceDatos.ArticulosDS
        Me.FamiliasDS1 = New EnlaceDatos.FamiliasDS
        Me.FormasTarifasDS1 = New EnlaceDatos.FormasTarifasDS
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.lblFichero = New DevExpress.XtraEditors.LabelControl
        Me.btnFichero = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.chkSubFamilias = New DevExpress.XtraEditors.CheckedListBoxControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.cboFormaTarifaVenta = New DevExpress.XtraEditors.LookUpEdit
        Me.bsFormasTarifasVenta = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.cboFormaTarifaCompra = New DevExpress.XtraEditors.LookUpEdit
        Me.bsFormasTarifasCompra = New System.Windows.Forms.BindingSource(Me.components)
        Me.chkTarifaVentaComoCompra = New DevExpress.XtraEditors.CheckEdit
        Me.ProgressBarControl1 = New DevExpress.XtraEditors.ProgressBarControl
        Me.lblProgreso = New DevExpress.XtraEditors.LabelControl
        Me.btnAceptar = New DevExpress.XtraEditors.SimpleButton
        CType(Me.ArticulosDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamiliasDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FormasTarifasDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSubFamilias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboFormaTarifaVenta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsFormasTarifasVenta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboFormaTarifaCompra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsFormasTarifasCompra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTarifaVentaComoCompra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ArticulosDS1
        '
        Me.ArticulosDS1.DataSetName = "ArticulosDS"
        Me.ArticulosDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FamiliasDS1
        '
        Me.FamiliasDS1.DataSetName = "FamiliasDS"
        Me.FamiliasDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FormasTarifasDS1
        '
        Me.FormasTarifasDS1.DataSetName = "FormasTarifasDS"
        Me.FormasTarifasDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 15)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(40, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Fichero"
        '
        'lblFichero
        '
        Me.lblFichero.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblFichero.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblFichero.Location = New System.Drawing.Point(100, 12)
        Me.lblFichero.Name = "lblFichero"
        Me.lblFichero.Size = New System.Drawing.Size(330, 20)
        Me.lblFichero.TabIndex = 1
        '
        'btnFichero
        '
        Me.btnFichero.Location = New System.Drawing.Point(436, 10)
        Me.btnFichero.Name = "btnFichero"
        Me.btnFichero.Size = New System.Drawing.Size(30, 23)
        Me.btnFichero.TabIndex = 2
        Me.btnFichero.Text = "..."
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(12, 42)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(60, 13)
        Me.LabelControl2.TabIndex = 3
        Me.LabelControl2.Text = "Subfamilias"
        '
        'chkSubFamilias
        '
        Me.chkSubFamilias.CheckOnClick = True
        Me.chkSubFamilias.Location = New System.Drawing.Point(100, 40)
        Me.chkSubFamilias.Name = "chkSubFamilias"
        Me.chkSubFamilias.Size = New System.Drawing.Size(366, 120)
        Me.chkSubFamilias.TabIndex = 4
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(12, 171)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(80, 13)
        Me.LabelControl3.TabIndex = 5
        Me.LabelControl3.Text = "Tarifa Venta"
        '
        'cboFormaTarifaVenta
        '
        Me.cboFormaTarifaVenta.Location = New System.Drawing.Point(100, 168)
        Me.cboFormaTarifaVenta.Name = "cboFormaTarifaVenta"
        Me.cboFormaTarifaVenta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboFormaTarifaVenta.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Descripcion", "Tarifa", 60, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Near])})
        Me.cboFormaTarifaVenta.Properties.DataSource = Me.bsFormasTarifasVenta
        Me.cboFormaTarifaVenta.Properties.DisplayMember = "Descripcion"
        Me.cboFormaTarifaVenta.Properties.NullText = ""
        Me.cboFormaTarifaVenta.Properties.ValueMember = "IDFormaTarifa"
        Me.cboFormaTarifaVenta.Size = New System.Drawing.Size(200, 20)
        Me.cboFormaTarifaVenta.TabIndex = 6
        '
        'bsFormasTarifasVenta
        '
        Me.bsFormasTarifasVenta.DataMember = "Formas_Tarifas"
        Me.bsFormasTarifasVenta.DataSource = Me.FormasTarifasDS1
        Me.bsFormasTarifasVenta.Filter = "TipoTarifaID=2"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(12, 197)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(80, 13)
        Me.LabelControl4.TabIndex = 7
        Me.LabelControl4.Text = "Tarifa Compra"
        '
        'cboFormaTarifaCompra
        '
        Me.cboFormaTarifaCompra.Location = New System.Drawing.Point(100, 194)
        Me.cboFormaTarifaCompra.Name = "cboFormaTarifaCompra"
        Me.cboFormaTarifaCompra.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboFormaTarifaCompra.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Descripcion", "Tarifa", 60, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Near])})
        Me.cboFormaTarifaCompra.Properties.DataSource = Me.bsFormasTarifasCompra
        Me.cboFormaTarifaCompra.Properties.DisplayMember = "Descripcion"
        Me.cboFormaTarifaCompra.Properties.NullText = ""
        Me.cboFormaTarifaCompra.Properties.ValueMember = "IDFormaTarifa"
        Me.cboFormaTarifaCompra.Size = New System.Drawing.Size(200, 20)
        Me.cboFormaTarifaCompra.TabIndex = 8
        '
        'bsFormasTarifasCompra
        '
        Me.bsFormasTarifasCompra.DataMember = "Formas_Tarifas"
        Me.bsFormasTarifasCompra.DataSource = Me.FormasTarifasDS1
        Me.bsFormasTarifasCompra.Filter = "TipoTarifaID=1"
        '
        'chkTarifaVentaComoCompra
        '
        Me.chkTarifaVentaComoCompra.Location = New System.Drawing.Point(98, 220)
        Me.chkTarifaVentaComoCompra.Name = "chkTarifaVentaComoCompra"
        Me.chkTarifaVentaComoCompra.Properties.Caption = "Exportar la tarifa de venta como tarifa de compra"
        Me.chkTarifaVentaComoCompra.Size = New System.Drawing.Size(368, 19)
        Me.chkTarifaVentaComoCompra.TabIndex = 9
        '
        'ProgressBarControl1
        '
        Me.ProgressBarControl1.Location = New System.Drawing.Point(12, 248)
        Me.ProgressBarControl1.Name = "ProgressBarControl1"
        Me.ProgressBarControl1.Size = New System.Drawing.Size(454, 18)
        Me.ProgressBarControl1.TabIndex = 10
        '
        'lblProgreso
        '
        Me.lblProgreso.Location = New System.Drawing.Point(12, 272)
        Me.lblProgreso.Name = "lblProgreso"
        Me.lblProgreso.Size = New System.Drawing.Size(0, 13)
        Me.lblProgreso.TabIndex = 11
        '
        'btnAceptar
        '
        Me.btnAceptar.Location = New System.Drawing.Point(391, 292)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(75, 23)
        Me.btnAceptar.TabIndex = 12
        Me.btnAceptar.Text = "Exportar"
        '
        'fExportacionArticulos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(478, 325)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.lblFichero)
        Me.Controls.Add(Me.btnFichero)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.chkSubFamilias)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.cboFormaTarifaVenta)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.cboFormaTarifaCompra)
        Me.Controls.Add(Me.chkTarifaVentaComoCompra)
        Me.Controls.Add(Me.ProgressBarControl1)
        Me.Controls.Add(Me.lblProgreso)
        Me.Controls.Add(Me.btnAceptar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "fExportacionArticulos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Exportación de Artículos y Tarifas"
        CType(Me.ArticulosDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamiliasDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FormasTarifasDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSubFamilias, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboFormaTarifaVenta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsFormasTarifasVenta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboFormaTarifaCompra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsFormasTarifasCompra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTarifaVentaComoCompra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ArticulosDS1 As EnlaceDatos.ArticulosDS
    Friend WithEvents FamiliasDS1 As EnlaceDatos.FamiliasDS
    Friend WithEvents FormasTarifasDS1 As EnlaceDatos.FormasTarifasDS
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblFichero As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnFichero As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkSubFamilias As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboFormaTarifaVenta As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents bsFormasTarifasVenta As System.Windows.Forms.BindingSource
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboFormaTarifaCompra As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents bsFormasTarifasCompra As System.Windows.Forms.BindingSource
    Friend WithEvents chkTarifaVentaComoCompra As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ProgressBarControl1 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents lblProgreso As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnAceptar As DevExpress.XtraEditors.SimpleButton
End Class
