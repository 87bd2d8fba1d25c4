<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fListadosAlmacen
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
        Me.dtFecha = New DevExpress.XtraEditors.DateEdit()
        Me.txtSubFamilia = New DevExpress.XtraEditors.TextEdit()
        Me.linkSubFamilia = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.txtFamilia = New DevExpress.XtraEditors.TextEdit()
        Me.linkFamilia = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.btnAceptar = New DevExpress.XtraEditors.SimpleButton()
        Me.chkFecha = New DevExpress.XtraEditors.CheckEdit()
        Me.chkExcel = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.dtFecha.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFecha.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubFamilia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkSubFamilia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkFamilia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFecha.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkExcel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dtFecha
        '
        Me.dtFecha.EditValue = Nothing
        Me.dtFecha.Enabled = False
        Me.dtFecha.Location = New System.Drawing.Point(397, 11)
        Me.dtFecha.Name = "dtFecha"
        Me.dtFecha.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFecha.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtFecha.Size = New System.Drawing.Size(100, 20)
        Me.dtFecha.TabIndex = 1
        '
        'txtSubFamilia
        '
        Me.txtSubFamilia.EditValue = ""
        Me.txtSubFamilia.Enabled = False
        Me.txtSubFamilia.Location = New System.Drawing.Point(87, 40)
        Me.txtSubFamilia.Name = "txtSubFamilia"
        Me.txtSubFamilia.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtSubFamilia.Size = New System.Drawing.Size(208, 20)
        Me.txtSubFamilia.TabIndex = 2
        '
        'linkSubFamilia
        '
        Me.linkSubFamilia.EditValue = "Subfamilia"
        Me.linkSubFamilia.Location = New System.Drawing.Point(23, 41)
        Me.linkSubFamilia.Name = "linkSubFamilia"
        Me.linkSubFamilia.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkSubFamilia.Properties.Appearance.Options.UseBackColor = True
        Me.linkSubFamilia.Properties.Appearance.Options.UseTextOptions = True
        Me.linkSubFamilia.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.linkSubFamilia.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkSubFamilia.Size = New System.Drawing.Size(58, 18)
        Me.linkSubFamilia.TabIndex = 18
        '
        'txtFamilia
        '
        Me.txtFamilia.EditValue = ""
        Me.txtFamilia.Enabled = False
        Me.txtFamilia.Location = New System.Drawing.Point(87, 12)
        Me.txtFamilia.Name = "txtFamilia"
        Me.txtFamilia.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtFamilia.Size = New System.Drawing.Size(208, 20)
        Me.txtFamilia.TabIndex = 0
        '
        'linkFamilia
        '
        Me.linkFamilia.EditValue = "Familia"
        Me.linkFamilia.Location = New System.Drawing.Point(23, 13)
        Me.linkFamilia.Name = "linkFamilia"
        Me.linkFamilia.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkFamilia.Properties.Appearance.Options.UseBackColor = True
        Me.linkFamilia.Properties.Appearance.Options.UseTextOptions = True
        Me.linkFamilia.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.linkFamilia.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkFamilia.Size = New System.Drawing.Size(58, 18)
        Me.linkFamilia.TabIndex = 16
        '
        'btnAceptar
        '
        Me.btnAceptar.Location = New System.Drawing.Point(223, 66)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(75, 23)
        Me.btnAceptar.TabIndex = 3
        Me.btnAceptar.Text = "Aceptar"
        '
        'chkFecha
        '
        Me.chkFecha.Location = New System.Drawing.Point(316, 12)
        Me.chkFecha.Name = "chkFecha"
        Me.chkFecha.Properties.Caption = "A Fecha de"
        Me.chkFecha.Size = New System.Drawing.Size(75, 18)
        Me.chkFecha.TabIndex = 25
        '
        'chkExcel
        '
        Me.chkExcel.Location = New System.Drawing.Point(316, 42)
        Me.chkExcel.Name = "chkExcel"
        Me.chkExcel.Properties.Caption = "Exportar a Excel"
        Me.chkExcel.Size = New System.Drawing.Size(181, 18)
        Me.chkExcel.TabIndex = 26
        '
        'fListadosAlmacen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(520, 102)
        Me.Controls.Add(Me.chkExcel)
        Me.Controls.Add(Me.chkFecha)
        Me.Controls.Add(Me.btnAceptar)
        Me.Controls.Add(Me.dtFecha)
        Me.Controls.Add(Me.txtSubFamilia)
        Me.Controls.Add(Me.linkSubFamilia)
        Me.Controls.Add(Me.txtFamilia)
        Me.Controls.Add(Me.linkFamilia)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "fListadosAlmacen"
        Me.Text = "Listado de Almacén"
        CType(Me.dtFecha.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFecha.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubFamilia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkSubFamilia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkFamilia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFecha.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkExcel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dtFecha As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtSubFamilia As DevExpress.XtraEditors.TextEdit
    Friend WithEvents linkSubFamilia As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents txtFamilia As DevExpress.XtraEditors.TextEdit
    Friend WithEvents linkFamilia As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents btnAceptar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkFecha As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkExcel As DevExpress.XtraEditors.CheckEdit
End Class
