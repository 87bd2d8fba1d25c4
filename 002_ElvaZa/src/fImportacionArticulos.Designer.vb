<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fImportacionArticulos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fImportacionArticulos))
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.lblFichero = New DevExpress.XtraEditors.LabelControl
        Me.btnFichero = New DevExpress.XtraEditors.SimpleButton
        Me.ProgressBarControl1 = New DevExpress.XtraEditors.ProgressBarControl
        Me.lblProgreso = New DevExpress.XtraEditors.LabelControl
        Me.txtImportacion = New DevExpress.XtraEditors.MemoEdit
        Me.btnAceptar = New DevExpress.XtraEditors.SimpleButton
        Me.ArticulosDS1 = New EnlaceDatos.ArticulosDS
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImportacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticulosDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(42, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Fichero :"
        '
        'lblFichero
        '
        Me.lblFichero.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFichero.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblFichero.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.lblFichero.Location = New System.Drawing.Point(60, 7)
        Me.lblFichero.Name = "lblFichero"
        Me.lblFichero.Size = New System.Drawing.Size(290, 23)
        Me.lblFichero.TabIndex = 1
        '
        'btnFichero
        '
        Me.btnFichero.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFichero.Location = New System.Drawing.Point(356, 7)
        Me.btnFichero.Name = "btnFichero"
        Me.btnFichero.Size = New System.Drawing.Size(75, 23)
        Me.btnFichero.TabIndex = 3
        Me.btnFichero.Text = "Buscar..."
        '
        'ProgressBarControl1
        '
        Me.ProgressBarControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBarControl1.Location = New System.Drawing.Point(60, 45)
        Me.ProgressBarControl1.Name = "ProgressBarControl1"
        Me.ProgressBarControl1.Size = New System.Drawing.Size(290, 18)
        Me.ProgressBarControl1.TabIndex = 4
        '
        'lblProgreso
        '
        Me.lblProgreso.Location = New System.Drawing.Point(71, 69)
        Me.lblProgreso.Name = "lblProgreso"
        Me.lblProgreso.Size = New System.Drawing.Size(0, 13)
        Me.lblProgreso.TabIndex = 5
        '
        'txtImportacion
        '
        Me.txtImportacion.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtImportacion.Location = New System.Drawing.Point(60, 88)
        Me.txtImportacion.Name = "txtImportacion"
        Me.txtImportacion.Properties.ReadOnly = True
        Me.txtImportacion.Properties.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtImportacion.Size = New System.Drawing.Size(290, 156)
        Me.txtImportacion.TabIndex = 6
        '
        'btnAceptar
        '
        Me.btnAceptar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAceptar.Location = New System.Drawing.Point(356, 250)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(75, 23)
        Me.btnAceptar.TabIndex = 7
        Me.btnAceptar.Text = "Importar"
        '
        'ArticulosDS1
        '
        Me.ArticulosDS1.CampoCabecera = "Codigo"
        Me.ArticulosDS1.ColumnaAgrupacion = ""
        Me.ArticulosDS1.ColumnaDevolver = "IDArticulo"
        Me.ArticulosDS1.ColumnaOrdenacion = "Codigo"
        Me.ArticulosDS1.ColumnasMantenimiento = CType(resources.GetObject("ArticulosDS1.ColumnasMantenimiento"), System.Collections.ArrayList)
        Me.ArticulosDS1.DataSetName = "ArticulosDS"
        Me.ArticulosDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.ArticulosDS1.TablaMantenimiento = Me.ArticulosDS1.Articulos
        Me.ArticulosDS1.TipoOrdenacionColumna = EnlaceDatos.IMantenimiento.TipoOrdenacion.Ascendente
        '
        'fImportacionArticulos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(444, 286)
        Me.Controls.Add(Me.btnAceptar)
        Me.Controls.Add(Me.txtImportacion)
        Me.Controls.Add(Me.lblProgreso)
        Me.Controls.Add(Me.ProgressBarControl1)
        Me.Controls.Add(Me.btnFichero)
        Me.Controls.Add(Me.lblFichero)
        Me.Controls.Add(Me.LabelControl1)
        Me.Name = "fImportacionArticulos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Importación de Artículos - Tarifas"
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImportacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticulosDS1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblFichero As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnFichero As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ProgressBarControl1 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents lblProgreso As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtImportacion As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents btnAceptar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ArticulosDS1 As EnlaceDatos.ArticulosDS
End Class
