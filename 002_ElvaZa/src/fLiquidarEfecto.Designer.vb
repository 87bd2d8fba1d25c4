<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fLiquidarEfecto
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fLiquidarEfecto))
        Me.rbLiquidacionTotal = New DevExpress.XtraEditors.RadioGroup
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.chkAnulacionResto = New DevExpress.XtraEditors.CheckEdit
        Me.txtImporte = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.btnAceptar = New DevExpress.XtraEditors.SimpleButton
        Me.BancosDS1 = New EnlaceDatos.BancosDS
        Me.bsBancos = New System.Windows.Forms.BindingSource(Me.components)
        Me.cboBanco = New DevExpress.XtraEditors.LookUpEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.dtFecha = New DevExpress.XtraEditors.DateEdit
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        CType(Me.rbLiquidacionTotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.chkAnulacionResto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImporte.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BancosDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsBancos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboBanco.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFecha.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFecha.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'rbLiquidacionTotal
        '
        Me.rbLiquidacionTotal.Location = New System.Drawing.Point(62, 71)
        Me.rbLiquidacionTotal.Name = "rbLiquidacionTotal"
        Me.rbLiquidacionTotal.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rbLiquidacionTotal.Properties.Appearance.Options.UseBackColor = True
        Me.rbLiquidacionTotal.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rbLiquidacionTotal.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Total"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Parcial")})
        Me.rbLiquidacionTotal.Size = New System.Drawing.Size(172, 24)
        Me.rbLiquidacionTotal.TabIndex = 1
        Me.rbLiquidacionTotal.Tag = "EntradaDatos"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkAnulacionResto)
        Me.GroupBox1.Controls.Add(Me.txtImporte)
        Me.GroupBox1.Controls.Add(Me.LabelControl1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 101)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(245, 76)
        Me.GroupBox1.TabIndex = 46
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Liquidación Parcial"
        '
        'chkAnulacionResto
        '
        Me.chkAnulacionResto.Location = New System.Drawing.Point(62, 48)
        Me.chkAnulacionResto.Name = "chkAnulacionResto"
        Me.chkAnulacionResto.Properties.Caption = "Se anula el resto del Efecto"
        Me.chkAnulacionResto.Size = New System.Drawing.Size(163, 19)
        Me.chkAnulacionResto.TabIndex = 1
        '
        'txtImporte
        '
        Me.txtImporte.Location = New System.Drawing.Point(64, 22)
        Me.txtImporte.Name = "txtImporte"
        Me.txtImporte.Properties.Mask.EditMask = "n2"
        Me.txtImporte.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtImporte.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtImporte.Size = New System.Drawing.Size(100, 20)
        Me.txtImporte.TabIndex = 0
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(20, 25)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(38, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Importe"
        '
        'btnAceptar
        '
        Me.btnAceptar.Location = New System.Drawing.Point(97, 185)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(75, 23)
        Me.btnAceptar.TabIndex = 2
        Me.btnAceptar.Text = "Aceptar"
        '
        'BancosDS1
        '
        Me.BancosDS1.CampoCabecera = "IDBanco"
        Me.BancosDS1.ColumnaAgrupacion = ""
        Me.BancosDS1.ColumnaDevolver = "IDBanco"
        Me.BancosDS1.ColumnaOrdenacion = "Nombre"
        Me.BancosDS1.ColumnasMantenimiento = CType(resources.GetObject("BancosDS1.ColumnasMantenimiento"), System.Collections.ArrayList)
        Me.BancosDS1.DataSetName = "BancosDS"
        Me.BancosDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.BancosDS1.TablaMantenimiento = Me.BancosDS1.Bancos
        Me.BancosDS1.TipoOrdenacionColumna = EnlaceDatos.IMantenimiento.TipoOrdenacion.Ascendente
        '
        'bsBancos
        '
        Me.bsBancos.DataMember = "Bancos"
        Me.bsBancos.DataSource = Me.BancosDS1
        '
        'cboBanco
        '
        Me.cboBanco.Location = New System.Drawing.Point(47, 45)
        Me.cboBanco.Name = "cboBanco"
        Me.cboBanco.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboBanco.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Nombre", "Banco", 35, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CuentaContable", "CuentaContable", 84, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cboBanco.Properties.DataSource = Me.bsBancos
        Me.cboBanco.Properties.DisplayMember = "Nombre"
        Me.cboBanco.Properties.NullText = ""
        Me.cboBanco.Properties.ValueMember = "IDBanco"
        Me.cboBanco.Size = New System.Drawing.Size(210, 20)
        Me.cboBanco.TabIndex = 0
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(12, 48)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(29, 13)
        Me.LabelControl2.TabIndex = 3
        Me.LabelControl2.Text = "Banco"
        '
        'dtFecha
        '
        Me.dtFecha.EditValue = Nothing
        Me.dtFecha.Location = New System.Drawing.Point(47, 12)
        Me.dtFecha.Name = "dtFecha"
        Me.dtFecha.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtFecha.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFecha.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtFecha.Size = New System.Drawing.Size(100, 20)
        Me.dtFecha.TabIndex = 47
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl3.Location = New System.Drawing.Point(12, 15)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(29, 13)
        Me.LabelControl3.TabIndex = 48
        Me.LabelControl3.Text = "Fecha"
        '
        'fLiquidarEfecto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(269, 216)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.dtFecha)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.cboBanco)
        Me.Controls.Add(Me.btnAceptar)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.rbLiquidacionTotal)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "fLiquidarEfecto"
        Me.Text = "Liquidar Efecto"
        CType(Me.rbLiquidacionTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.chkAnulacionResto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImporte.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BancosDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsBancos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboBanco.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFecha.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFecha.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents rbLiquidacionTotal As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkAnulacionResto As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtImporte As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnAceptar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BancosDS1 As EnlaceDatos.BancosDS
    Friend WithEvents bsBancos As System.Windows.Forms.BindingSource
    Friend WithEvents cboBanco As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents dtFecha As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl

End Class
