<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fEmpresas
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fEmpresas))
        Me.pnlNavegacion = New System.Windows.Forms.Panel()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsbCancelar = New System.Windows.Forms.ToolStripButton()
        Me.tsbGrabar = New System.Windows.Forms.ToolStripButton()
        Me.lblNumTotal = New System.Windows.Forms.ToolStripLabel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtRegistroMercantil = New DevExpress.XtraEditors.TextEdit()
        Me.bsEmpresas = New System.Windows.Forms.BindingSource(Me.components)
        Me.EmpresaDS1 = New EnlaceDatos.EmpresaDS()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCIF = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNombreComercial = New DevExpress.XtraEditors.TextEdit()
        Me.txtRazonSocial = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtFax = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPais = New DevExpress.XtraEditors.TextEdit()
        Me.txtWeb = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTelefono1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtDireccion = New DevExpress.XtraEditors.TextEdit()
        Me.txtProvincia = New DevExpress.XtraEditors.TextEdit()
        Me.txtEMail = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.linkEmail = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.txtTelefono2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtCodPostal = New DevExpress.XtraEditors.TextEdit()
        Me.txtPoblacion = New DevExpress.XtraEditors.TextEdit()
        Me.txtMovil = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txtSigNumeroAbonoCompras = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSigNumeroAbonoVentas = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSigNumeroFacturaCompras = New DevExpress.XtraEditors.TextEdit()
        Me.txtSigNumeroFacturaVentas = New DevExpress.XtraEditors.TextEdit()
        Me.txtSerieFacturaVentas = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNumAlbaranVentas = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNumOC = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNumPedido = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPortes = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtImporteSinPortes = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.cboTarifaGeneral = New DevExpress.XtraEditors.LookUpEdit()
        Me.bsFormasTarifas = New System.Windows.Forms.BindingSource(Me.components)
        Me.FormasTarifasDS1 = New EnlaceDatos.FormasTarifasDS()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.chkRecargoEquivalencia = New DevExpress.XtraEditors.CheckEdit()
        Me.txtDiaPago3 = New DevExpress.XtraEditors.TextEdit()
        Me.txtDiaPago2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtDiaPago1 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit()
        Me.bsLogos = New System.Windows.Forms.BindingSource(Me.components)
        Me.LogosEmpresasDS1 = New EnlaceDatos.LogosEmpresasDS()
        Me.DataNavigator1 = New DevExpress.XtraEditors.DataNavigator()
        Me.btnCambiarLogo = New DevExpress.XtraEditors.SimpleButton()
        Me.ptLogoInformes = New DevExpress.XtraEditors.PictureEdit()
        Me.pnlNavegacion.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.txtRegistroMercantil.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsEmpresas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmpresaDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCIF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombreComercial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRazonSocial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.txtFax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPais.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWeb.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTelefono1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDireccion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProvincia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEMail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linkEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTelefono2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodPostal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPoblacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMovil.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.txtSigNumeroAbonoCompras.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSigNumeroAbonoVentas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSigNumeroFacturaCompras.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSigNumeroFacturaVentas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSerieFacturaVentas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumAlbaranVentas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumOC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumPedido.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPortes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImporteSinPortes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.cboTarifaGeneral.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsFormasTarifas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FormasTarifasDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkRecargoEquivalencia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDiaPago3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDiaPago2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDiaPago1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsLogos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogosEmpresasDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ptLogoInformes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlNavegacion
        '
        Me.pnlNavegacion.Controls.Add(Me.ToolStrip1)
        Me.pnlNavegacion.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlNavegacion.Location = New System.Drawing.Point(0, 615)
        Me.pnlNavegacion.Name = "pnlNavegacion"
        Me.pnlNavegacion.Size = New System.Drawing.Size(868, 25)
        Me.pnlNavegacion.TabIndex = 3
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbCancelar, Me.tsbGrabar, Me.lblNumTotal})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(868, 25)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tsbCancelar
        '
        Me.tsbCancelar.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbCancelar.Image = My.Resources.Resources.imgCancelar
        Me.tsbCancelar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbCancelar.Name = "tsbCancelar"
        Me.tsbCancelar.Size = New System.Drawing.Size(69, 22)
        Me.tsbCancelar.Text = "Cancelar"
        '
        'tsbGrabar
        '
        Me.tsbGrabar.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbGrabar.Image = My.Resources.Resources.imgGuardar
        Me.tsbGrabar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbGrabar.Name = "tsbGrabar"
        Me.tsbGrabar.Size = New System.Drawing.Size(60, 22)
        Me.tsbGrabar.Text = "Grabar"
        '
        'lblNumTotal
        '
        Me.lblNumTotal.Name = "lblNumTotal"
        Me.lblNumTotal.Size = New System.Drawing.Size(0, 22)
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.txtRegistroMercantil)
        Me.GroupBox1.Controls.Add(Me.LabelControl25)
        Me.GroupBox1.Controls.Add(Me.txtCIF)
        Me.GroupBox1.Controls.Add(Me.LabelControl8)
        Me.GroupBox1.Controls.Add(Me.txtNombreComercial)
        Me.GroupBox1.Controls.Add(Me.txtRazonSocial)
        Me.GroupBox1.Controls.Add(Me.LabelControl9)
        Me.GroupBox1.Controls.Add(Me.LabelControl10)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(844, 92)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Datos Generales"
        '
        'txtRegistroMercantil
        '
        Me.txtRegistroMercantil.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEmpresas, "RegistroMercantil", True))
        Me.txtRegistroMercantil.Location = New System.Drawing.Point(104, 65)
        Me.txtRegistroMercantil.Name = "txtRegistroMercantil"
        Me.txtRegistroMercantil.Size = New System.Drawing.Size(415, 20)
        Me.txtRegistroMercantil.TabIndex = 2
        '
        'bsEmpresas
        '
        Me.bsEmpresas.DataMember = "empresas"
        Me.bsEmpresas.DataSource = Me.EmpresaDS1
        '
        'EmpresaDS1
        '
        Me.EmpresaDS1.CampoCabecera = "RazonSocial"
        Me.EmpresaDS1.DataSetName = "EmpresaDS"
        Me.EmpresaDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LabelControl25
        '
        Me.LabelControl25.Location = New System.Drawing.Point(12, 68)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(86, 13)
        Me.LabelControl25.TabIndex = 27
        Me.LabelControl25.Text = "Registro Mercantil"
        '
        'txtCIF
        '
        Me.txtCIF.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEmpresas, "CIF", True))
        Me.txtCIF.Location = New System.Drawing.Point(582, 65)
        Me.txtCIF.Name = "txtCIF"
        Me.txtCIF.Size = New System.Drawing.Size(247, 20)
        Me.txtCIF.TabIndex = 3
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(559, 68)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(17, 13)
        Me.LabelControl8.TabIndex = 25
        Me.LabelControl8.Text = "CIF"
        '
        'txtNombreComercial
        '
        Me.txtNombreComercial.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEmpresas, "NombreComercial", True))
        Me.txtNombreComercial.Location = New System.Drawing.Point(104, 39)
        Me.txtNombreComercial.Name = "txtNombreComercial"
        Me.txtNombreComercial.Size = New System.Drawing.Size(415, 20)
        Me.txtNombreComercial.TabIndex = 1
        '
        'txtRazonSocial
        '
        Me.txtRazonSocial.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEmpresas, "RazonSocial", True))
        Me.txtRazonSocial.Location = New System.Drawing.Point(104, 13)
        Me.txtRazonSocial.Name = "txtRazonSocial"
        Me.txtRazonSocial.Size = New System.Drawing.Size(415, 20)
        Me.txtRazonSocial.TabIndex = 0
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(12, 42)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(86, 13)
        Me.LabelControl9.TabIndex = 24
        Me.LabelControl9.Text = "Nombre Comercial"
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(38, 16)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(60, 13)
        Me.LabelControl10.TabIndex = 22
        Me.LabelControl10.Text = "Razón Social"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.txtFax)
        Me.GroupBox2.Controls.Add(Me.LabelControl7)
        Me.GroupBox2.Controls.Add(Me.LabelControl33)
        Me.GroupBox2.Controls.Add(Me.txtPais)
        Me.GroupBox2.Controls.Add(Me.txtWeb)
        Me.GroupBox2.Controls.Add(Me.LabelControl12)
        Me.GroupBox2.Controls.Add(Me.LabelControl11)
        Me.GroupBox2.Controls.Add(Me.LabelControl14)
        Me.GroupBox2.Controls.Add(Me.txtTelefono1)
        Me.GroupBox2.Controls.Add(Me.txtDireccion)
        Me.GroupBox2.Controls.Add(Me.txtProvincia)
        Me.GroupBox2.Controls.Add(Me.txtEMail)
        Me.GroupBox2.Controls.Add(Me.LabelControl13)
        Me.GroupBox2.Controls.Add(Me.LabelControl15)
        Me.GroupBox2.Controls.Add(Me.LabelControl16)
        Me.GroupBox2.Controls.Add(Me.linkEmail)
        Me.GroupBox2.Controls.Add(Me.txtTelefono2)
        Me.GroupBox2.Controls.Add(Me.txtCodPostal)
        Me.GroupBox2.Controls.Add(Me.txtPoblacion)
        Me.GroupBox2.Controls.Add(Me.txtMovil)
        Me.GroupBox2.Controls.Add(Me.LabelControl17)
        Me.GroupBox2.Controls.Add(Me.LabelControl18)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 110)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(844, 121)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Dirección"
        '
        'txtFax
        '
        Me.txtFax.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEmpresas, "Fax", True))
        Me.txtFax.Location = New System.Drawing.Point(737, 39)
        Me.txtFax.Name = "txtFax"
        Me.txtFax.Size = New System.Drawing.Size(92, 20)
        Me.txtFax.TabIndex = 8
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(55, 19)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(43, 13)
        Me.LabelControl7.TabIndex = 17
        Me.LabelControl7.Text = "Dirección"
        '
        'LabelControl33
        '
        Me.LabelControl33.Location = New System.Drawing.Point(713, 43)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(18, 13)
        Me.LabelControl33.TabIndex = 35
        Me.LabelControl33.Text = "Fax"
        '
        'txtPais
        '
        Me.txtPais.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEmpresas, "Pais", True))
        Me.txtPais.Location = New System.Drawing.Point(104, 92)
        Me.txtPais.Name = "txtPais"
        Me.txtPais.Size = New System.Drawing.Size(217, 20)
        Me.txtPais.TabIndex = 4
        '
        'txtWeb
        '
        Me.txtWeb.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEmpresas, "Web", True))
        Me.txtWeb.Location = New System.Drawing.Point(582, 65)
        Me.txtWeb.Name = "txtWeb"
        Me.txtWeb.Size = New System.Drawing.Size(247, 20)
        Me.txtWeb.TabIndex = 9
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(525, 18)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(51, 13)
        Me.LabelControl12.TabIndex = 27
        Me.LabelControl12.Text = "Teléfono 1"
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(79, 98)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(19, 13)
        Me.LabelControl11.TabIndex = 25
        Me.LabelControl11.Text = "País"
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(554, 69)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(22, 13)
        Me.LabelControl14.TabIndex = 33
        Me.LabelControl14.Text = "Web"
        '
        'txtTelefono1
        '
        Me.txtTelefono1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEmpresas, "Telefono1", True))
        Me.txtTelefono1.Location = New System.Drawing.Point(582, 14)
        Me.txtTelefono1.Name = "txtTelefono1"
        Me.txtTelefono1.Size = New System.Drawing.Size(92, 20)
        Me.txtTelefono1.TabIndex = 5
        '
        'txtDireccion
        '
        Me.txtDireccion.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEmpresas, "Direccion", True))
        Me.txtDireccion.Location = New System.Drawing.Point(104, 15)
        Me.txtDireccion.Name = "txtDireccion"
        Me.txtDireccion.Size = New System.Drawing.Size(415, 20)
        Me.txtDireccion.TabIndex = 0
        '
        'txtProvincia
        '
        Me.txtProvincia.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEmpresas, "Provincia", True))
        Me.txtProvincia.Location = New System.Drawing.Point(104, 66)
        Me.txtProvincia.Name = "txtProvincia"
        Me.txtProvincia.Size = New System.Drawing.Size(217, 20)
        Me.txtProvincia.TabIndex = 2
        '
        'txtEMail
        '
        Me.txtEMail.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEmpresas, "EMail", True))
        Me.txtEMail.Location = New System.Drawing.Point(582, 91)
        Me.txtEMail.Name = "txtEMail"
        Me.txtEMail.Size = New System.Drawing.Size(247, 20)
        Me.txtEMail.TabIndex = 10
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(680, 18)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(51, 13)
        Me.LabelControl13.TabIndex = 29
        Me.LabelControl13.Text = "Teléfono 2"
        '
        'LabelControl15
        '
        Me.LabelControl15.Location = New System.Drawing.Point(327, 69)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(65, 13)
        Me.LabelControl15.TabIndex = 19
        Me.LabelControl15.Text = "Código Postal"
        '
        'LabelControl16
        '
        Me.LabelControl16.Location = New System.Drawing.Point(55, 69)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(43, 13)
        Me.LabelControl16.TabIndex = 23
        Me.LabelControl16.Text = "Provincia"
        '
        'linkEmail
        '
        Me.linkEmail.EditValue = "E-mail"
        Me.linkEmail.Location = New System.Drawing.Point(532, 92)
        Me.linkEmail.Name = "linkEmail"
        Me.linkEmail.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.linkEmail.Properties.Appearance.Options.UseBackColor = True
        Me.linkEmail.Properties.Appearance.Options.UseTextOptions = True
        Me.linkEmail.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.linkEmail.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.linkEmail.Size = New System.Drawing.Size(44, 18)
        Me.linkEmail.TabIndex = 17
        '
        'txtTelefono2
        '
        Me.txtTelefono2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEmpresas, "Telefono2", True))
        Me.txtTelefono2.Location = New System.Drawing.Point(737, 14)
        Me.txtTelefono2.Name = "txtTelefono2"
        Me.txtTelefono2.Size = New System.Drawing.Size(92, 20)
        Me.txtTelefono2.TabIndex = 6
        '
        'txtCodPostal
        '
        Me.txtCodPostal.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEmpresas, "CodPostal", True))
        Me.txtCodPostal.Location = New System.Drawing.Point(398, 66)
        Me.txtCodPostal.Name = "txtCodPostal"
        Me.txtCodPostal.Size = New System.Drawing.Size(121, 20)
        Me.txtCodPostal.TabIndex = 3
        '
        'txtPoblacion
        '
        Me.txtPoblacion.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEmpresas, "Poblacion", True))
        Me.txtPoblacion.Location = New System.Drawing.Point(104, 40)
        Me.txtPoblacion.Name = "txtPoblacion"
        Me.txtPoblacion.Size = New System.Drawing.Size(415, 20)
        Me.txtPoblacion.TabIndex = 1
        '
        'txtMovil
        '
        Me.txtMovil.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEmpresas, "Movil", True))
        Me.txtMovil.Location = New System.Drawing.Point(582, 39)
        Me.txtMovil.Name = "txtMovil"
        Me.txtMovil.Size = New System.Drawing.Size(92, 20)
        Me.txtMovil.TabIndex = 7
        '
        'LabelControl17
        '
        Me.LabelControl17.Location = New System.Drawing.Point(552, 43)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(24, 13)
        Me.LabelControl17.TabIndex = 31
        Me.LabelControl17.Text = "Movil"
        '
        'LabelControl18
        '
        Me.LabelControl18.Location = New System.Drawing.Point(53, 43)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(45, 13)
        Me.LabelControl18.TabIndex = 21
        Me.LabelControl18.Text = "Población"
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.txtSigNumeroAbonoCompras)
        Me.GroupBox3.Controls.Add(Me.LabelControl21)
        Me.GroupBox3.Controls.Add(Me.txtSigNumeroAbonoVentas)
        Me.GroupBox3.Controls.Add(Me.LabelControl22)
        Me.GroupBox3.Controls.Add(Me.txtSigNumeroFacturaCompras)
        Me.GroupBox3.Controls.Add(Me.txtSigNumeroFacturaVentas)
        Me.GroupBox3.Controls.Add(Me.txtSerieFacturaVentas)
        Me.GroupBox3.Controls.Add(Me.LabelControl20)
        Me.GroupBox3.Controls.Add(Me.LabelControl19)
        Me.GroupBox3.Controls.Add(Me.TextEdit1)
        Me.GroupBox3.Controls.Add(Me.LabelControl4)
        Me.GroupBox3.Controls.Add(Me.txtNumAlbaranVentas)
        Me.GroupBox3.Controls.Add(Me.LabelControl3)
        Me.GroupBox3.Controls.Add(Me.txtNumOC)
        Me.GroupBox3.Controls.Add(Me.LabelControl2)
        Me.GroupBox3.Controls.Add(Me.txtNumPedido)
        Me.GroupBox3.Controls.Add(Me.LabelControl1)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 237)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(844, 73)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Numeración de Documentos"
        '
        'txtSigNumeroAbonoCompras
        '
        Me.txtSigNumeroAbonoCompras.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEmpresas, "SigNumeroAbonoCompras", True))
        Me.txtSigNumeroAbonoCompras.Enabled = False
        Me.txtSigNumeroAbonoCompras.Location = New System.Drawing.Point(752, 42)
        Me.txtSigNumeroAbonoCompras.Name = "txtSigNumeroAbonoCompras"
        Me.txtSigNumeroAbonoCompras.Size = New System.Drawing.Size(77, 20)
        Me.txtSigNumeroAbonoCompras.TabIndex = 8
        '
        'LabelControl21
        '
        Me.LabelControl21.Location = New System.Drawing.Point(655, 45)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(91, 13)
        Me.LabelControl21.TabIndex = 49
        Me.LabelControl21.Text = "Nº Abono Compras"
        '
        'txtSigNumeroAbonoVentas
        '
        Me.txtSigNumeroAbonoVentas.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEmpresas, "SigNumeroAbonoVentas", True))
        Me.txtSigNumeroAbonoVentas.Enabled = False
        Me.txtSigNumeroAbonoVentas.Location = New System.Drawing.Point(752, 16)
        Me.txtSigNumeroAbonoVentas.Name = "txtSigNumeroAbonoVentas"
        Me.txtSigNumeroAbonoVentas.Size = New System.Drawing.Size(77, 20)
        Me.txtSigNumeroAbonoVentas.TabIndex = 4
        '
        'LabelControl22
        '
        Me.LabelControl22.Location = New System.Drawing.Point(664, 20)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(82, 13)
        Me.LabelControl22.TabIndex = 47
        Me.LabelControl22.Text = "Nº Abono Ventas"
        '
        'txtSigNumeroFacturaCompras
        '
        Me.txtSigNumeroFacturaCompras.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEmpresas, "SigNumeroFacturaCompras", True))
        Me.txtSigNumeroFacturaCompras.Enabled = False
        Me.txtSigNumeroFacturaCompras.Location = New System.Drawing.Point(538, 42)
        Me.txtSigNumeroFacturaCompras.Name = "txtSigNumeroFacturaCompras"
        Me.txtSigNumeroFacturaCompras.Size = New System.Drawing.Size(77, 20)
        Me.txtSigNumeroFacturaCompras.TabIndex = 7
        '
        'txtSigNumeroFacturaVentas
        '
        Me.txtSigNumeroFacturaVentas.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEmpresas, "SigNumeroFacturaVentas", True))
        Me.txtSigNumeroFacturaVentas.Location = New System.Drawing.Point(538, 16)
        Me.txtSigNumeroFacturaVentas.Name = "txtSigNumeroFacturaVentas"
        Me.txtSigNumeroFacturaVentas.Size = New System.Drawing.Size(77, 20)
        Me.txtSigNumeroFacturaVentas.TabIndex = 3
        '
        'txtSerieFacturaVentas
        '
        Me.txtSerieFacturaVentas.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEmpresas, "SerieFacturaVentas", True))
        Me.txtSerieFacturaVentas.EditValue = ""
        Me.txtSerieFacturaVentas.Location = New System.Drawing.Point(498, 16)
        Me.txtSerieFacturaVentas.Name = "txtSerieFacturaVentas"
        Me.txtSerieFacturaVentas.Properties.MaxLength = 4
        Me.txtSerieFacturaVentas.Size = New System.Drawing.Size(34, 20)
        Me.txtSerieFacturaVentas.TabIndex = 2
        '
        'LabelControl20
        '
        Me.LabelControl20.Location = New System.Drawing.Point(431, 45)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(97, 13)
        Me.LabelControl20.TabIndex = 41
        Me.LabelControl20.Text = "Nº Factura Compras"
        '
        'LabelControl19
        '
        Me.LabelControl19.Location = New System.Drawing.Point(404, 20)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(88, 13)
        Me.LabelControl19.TabIndex = 40
        Me.LabelControl19.Text = "Nº Factura Ventas"
        '
        'TextEdit1
        '
        Me.TextEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEmpresas, "SigNumeroAlbaranCompras", True))
        Me.TextEdit1.Enabled = False
        Me.TextEdit1.Location = New System.Drawing.Point(318, 42)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Size = New System.Drawing.Size(77, 20)
        Me.TextEdit1.TabIndex = 6
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(215, 46)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(97, 13)
        Me.LabelControl4.TabIndex = 39
        Me.LabelControl4.Text = "Nº Albaran Compras"
        '
        'txtNumAlbaranVentas
        '
        Me.txtNumAlbaranVentas.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEmpresas, "SigNumeroAlbaranVentas", True))
        Me.txtNumAlbaranVentas.Enabled = False
        Me.txtNumAlbaranVentas.Location = New System.Drawing.Point(318, 16)
        Me.txtNumAlbaranVentas.Name = "txtNumAlbaranVentas"
        Me.txtNumAlbaranVentas.Size = New System.Drawing.Size(77, 20)
        Me.txtNumAlbaranVentas.TabIndex = 1
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(224, 20)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(88, 13)
        Me.LabelControl3.TabIndex = 37
        Me.LabelControl3.Text = "Nº Albaran Ventas"
        '
        'txtNumOC
        '
        Me.txtNumOC.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEmpresas, "SigNumeroOC", True))
        Me.txtNumOC.Enabled = False
        Me.txtNumOC.Location = New System.Drawing.Point(104, 42)
        Me.txtNumOC.Name = "txtNumOC"
        Me.txtNumOC.Size = New System.Drawing.Size(77, 20)
        Me.txtNumOC.TabIndex = 5
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(68, 46)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(30, 13)
        Me.LabelControl2.TabIndex = 35
        Me.LabelControl2.Text = "Nº OC"
        '
        'txtNumPedido
        '
        Me.txtNumPedido.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEmpresas, "SigNumeroPedido", True))
        Me.txtNumPedido.Enabled = False
        Me.txtNumPedido.Location = New System.Drawing.Point(104, 16)
        Me.txtNumPedido.Name = "txtNumPedido"
        Me.txtNumPedido.Size = New System.Drawing.Size(77, 20)
        Me.txtNumPedido.TabIndex = 0
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(51, 20)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(47, 13)
        Me.LabelControl1.TabIndex = 33
        Me.LabelControl1.Text = "Nº Pedido"
        '
        'txtPortes
        '
        Me.txtPortes.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEmpresas, "Portes", True))
        Me.txtPortes.Location = New System.Drawing.Point(433, 41)
        Me.txtPortes.Name = "txtPortes"
        Me.txtPortes.Size = New System.Drawing.Size(77, 20)
        Me.txtPortes.TabIndex = 5
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(355, 44)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(72, 13)
        Me.LabelControl5.TabIndex = 43
        Me.LabelControl5.Text = "Importe Portes"
        '
        'txtImporteSinPortes
        '
        Me.txtImporteSinPortes.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEmpresas, "ImporteSinPortes", True))
        Me.txtImporteSinPortes.Location = New System.Drawing.Point(433, 16)
        Me.txtImporteSinPortes.Name = "txtImporteSinPortes"
        Me.txtImporteSinPortes.Size = New System.Drawing.Size(77, 20)
        Me.txtImporteSinPortes.TabIndex = 4
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(299, 19)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(128, 13)
        Me.LabelControl6.TabIndex = 41
        Me.LabelControl6.Text = "Portes Pagados a partir de"
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.cboTarifaGeneral)
        Me.GroupBox4.Controls.Add(Me.LabelControl24)
        Me.GroupBox4.Controls.Add(Me.chkRecargoEquivalencia)
        Me.GroupBox4.Controls.Add(Me.txtPortes)
        Me.GroupBox4.Controls.Add(Me.LabelControl5)
        Me.GroupBox4.Controls.Add(Me.txtDiaPago3)
        Me.GroupBox4.Controls.Add(Me.txtDiaPago2)
        Me.GroupBox4.Controls.Add(Me.txtDiaPago1)
        Me.GroupBox4.Controls.Add(Me.LabelControl23)
        Me.GroupBox4.Controls.Add(Me.LabelControl6)
        Me.GroupBox4.Controls.Add(Me.txtImporteSinPortes)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 316)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(844, 71)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Funcionamiento"
        '
        'cboTarifaGeneral
        '
        Me.cboTarifaGeneral.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEmpresas, "FormaTarifaID", True))
        Me.cboTarifaGeneral.Location = New System.Drawing.Point(104, 15)
        Me.cboTarifaGeneral.Name = "cboTarifaGeneral"
        Me.cboTarifaGeneral.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboTarifaGeneral.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Descripcion", "Tarifa General", 99, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cboTarifaGeneral.Properties.DataSource = Me.bsFormasTarifas
        Me.cboTarifaGeneral.Properties.DisplayMember = "Descripcion"
        Me.cboTarifaGeneral.Properties.NullText = ""
        Me.cboTarifaGeneral.Properties.ValueMember = "IDFormaTarifa"
        Me.cboTarifaGeneral.Size = New System.Drawing.Size(147, 20)
        Me.cboTarifaGeneral.TabIndex = 0
        Me.cboTarifaGeneral.Tag = "EntradaDatos"
        '
        'bsFormasTarifas
        '
        Me.bsFormasTarifas.DataMember = "Formas_Tarifas"
        Me.bsFormasTarifas.DataSource = Me.FormasTarifasDS1
        '
        'FormasTarifasDS1
        '
        Me.FormasTarifasDS1.ColumnaAgrupacion = ""
        Me.FormasTarifasDS1.ColumnaDevolver = "IDFormaTarifa"
        Me.FormasTarifasDS1.ColumnaOrdenacion = "Descripcion"
        Me.FormasTarifasDS1.ColumnasMantenimiento = CType(resources.GetObject("FormasTarifasDS1.ColumnasMantenimiento"), System.Collections.ArrayList)
        Me.FormasTarifasDS1.DataSetName = "FormasTarifasDS"
        Me.FormasTarifasDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.FormasTarifasDS1.TablaMantenimiento = Me.FormasTarifasDS1.Formas_Tarifas
        Me.FormasTarifasDS1.TipoOrdenacionColumna = EnlaceDatos.IMantenimiento.TipoOrdenacion.Ninguna
        '
        'LabelControl24
        '
        Me.LabelControl24.Location = New System.Drawing.Point(30, 19)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(68, 13)
        Me.LabelControl24.TabIndex = 57
        Me.LabelControl24.Text = "Tarifa General"
        '
        'chkRecargoEquivalencia
        '
        Me.chkRecargoEquivalencia.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEmpresas, "RecargoEquivalencia", True))
        Me.chkRecargoEquivalencia.Location = New System.Drawing.Point(569, 16)
        Me.chkRecargoEquivalencia.Name = "chkRecargoEquivalencia"
        Me.chkRecargoEquivalencia.Properties.Caption = "Recargo de Equivalencia"
        Me.chkRecargoEquivalencia.Size = New System.Drawing.Size(162, 19)
        Me.chkRecargoEquivalencia.TabIndex = 6
        '
        'txtDiaPago3
        '
        Me.txtDiaPago3.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEmpresas, "DiaPago3", True))
        Me.txtDiaPago3.EnterMoveNextControl = True
        Me.txtDiaPago3.Location = New System.Drawing.Point(206, 41)
        Me.txtDiaPago3.Name = "txtDiaPago3"
        Me.txtDiaPago3.Size = New System.Drawing.Size(45, 20)
        Me.txtDiaPago3.TabIndex = 3
        Me.txtDiaPago3.Tag = "EntradaDatos"
        '
        'txtDiaPago2
        '
        Me.txtDiaPago2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEmpresas, "DiaPago2", True))
        Me.txtDiaPago2.EnterMoveNextControl = True
        Me.txtDiaPago2.Location = New System.Drawing.Point(155, 41)
        Me.txtDiaPago2.Name = "txtDiaPago2"
        Me.txtDiaPago2.Size = New System.Drawing.Size(45, 20)
        Me.txtDiaPago2.TabIndex = 2
        Me.txtDiaPago2.Tag = "EntradaDatos"
        '
        'txtDiaPago1
        '
        Me.txtDiaPago1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEmpresas, "DiaPago1", True))
        Me.txtDiaPago1.EnterMoveNextControl = True
        Me.txtDiaPago1.Location = New System.Drawing.Point(104, 41)
        Me.txtDiaPago1.Name = "txtDiaPago1"
        Me.txtDiaPago1.Size = New System.Drawing.Size(45, 20)
        Me.txtDiaPago1.TabIndex = 1
        Me.txtDiaPago1.Tag = "EntradaDatos"
        '
        'LabelControl23
        '
        Me.LabelControl23.Location = New System.Drawing.Point(36, 43)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(62, 13)
        Me.LabelControl23.TabIndex = 54
        Me.LabelControl23.Text = "Días de Pago"
        '
        'GroupBox5
        '
        Me.GroupBox5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.Controls.Add(Me.TextEdit2)
        Me.GroupBox5.Controls.Add(Me.DataNavigator1)
        Me.GroupBox5.Controls.Add(Me.btnCambiarLogo)
        Me.GroupBox5.Controls.Add(Me.ptLogoInformes)
        Me.GroupBox5.Location = New System.Drawing.Point(12, 393)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(844, 216)
        Me.GroupBox5.TabIndex = 4
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Logo Impresos"
        '
        'TextEdit2
        '
        Me.TextEdit2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsLogos, "Descripcion", True))
        Me.TextEdit2.Location = New System.Drawing.Point(104, 158)
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Size = New System.Drawing.Size(214, 20)
        Me.TextEdit2.TabIndex = 2
        '
        'bsLogos
        '
        Me.bsLogos.DataMember = "Logos_Empresa"
        Me.bsLogos.DataSource = Me.LogosEmpresasDS1
        '
        'LogosEmpresasDS1
        '
        Me.LogosEmpresasDS1.DataSetName = "LogosEmpresasDS"
        Me.LogosEmpresasDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataNavigator1
        '
        Me.DataNavigator1.Buttons.CancelEdit.Visible = False
        Me.DataNavigator1.Buttons.EndEdit.Visible = False
        Me.DataNavigator1.Buttons.NextPage.Visible = False
        Me.DataNavigator1.Buttons.PrevPage.Visible = False
        Me.DataNavigator1.DataSource = Me.bsLogos
        Me.DataNavigator1.Location = New System.Drawing.Point(104, 184)
        Me.DataNavigator1.Name = "DataNavigator1"
        Me.DataNavigator1.Size = New System.Drawing.Size(323, 24)
        Me.DataNavigator1.TabIndex = 1
        Me.DataNavigator1.Text = "DataNavigator1"
        Me.DataNavigator1.TextLocation = DevExpress.XtraEditors.NavigatorButtonsTextLocation.Center
        Me.DataNavigator1.TextStringFormat = "Registro {0} de {1}"
        '
        'btnCambiarLogo
        '
        Me.btnCambiarLogo.Location = New System.Drawing.Point(324, 156)
        Me.btnCambiarLogo.Name = "btnCambiarLogo"
        Me.btnCambiarLogo.Size = New System.Drawing.Size(103, 23)
        Me.btnCambiarLogo.TabIndex = 0
        Me.btnCambiarLogo.Text = "Cambiar Imagen"
        '
        'ptLogoInformes
        '
        Me.ptLogoInformes.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsLogos, "LogoEmpresa", True))
        Me.ptLogoInformes.Location = New System.Drawing.Point(104, 20)
        Me.ptLogoInformes.Name = "ptLogoInformes"
        Me.ptLogoInformes.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.ptLogoInformes.Size = New System.Drawing.Size(323, 132)
        Me.ptLogoInformes.TabIndex = 0
        '
        'fEmpresas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(868, 640)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.pnlNavegacion)
        Me.Name = "fEmpresas"
        Me.Text = "fEmpresas"
        Me.pnlNavegacion.ResumeLayout(False)
        Me.pnlNavegacion.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.txtRegistroMercantil.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsEmpresas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmpresaDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCIF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombreComercial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRazonSocial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.txtFax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPais.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWeb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTelefono1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDireccion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProvincia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEMail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linkEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTelefono2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodPostal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPoblacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMovil.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.txtSigNumeroAbonoCompras.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSigNumeroAbonoVentas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSigNumeroFacturaCompras.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSigNumeroFacturaVentas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSerieFacturaVentas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumAlbaranVentas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumOC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumPedido.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPortes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImporteSinPortes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.cboTarifaGeneral.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsFormasTarifas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FormasTarifasDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkRecargoEquivalencia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDiaPago3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDiaPago2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDiaPago1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsLogos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogosEmpresasDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ptLogoInformes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlNavegacion As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbCancelar As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbGrabar As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblNumTotal As System.Windows.Forms.ToolStripLabel
    Friend WithEvents bsEmpresas As System.Windows.Forms.BindingSource
    Friend WithEvents EmpresaDS1 As EnlaceDatos.EmpresaDS
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtCIF As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNombreComercial As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtRazonSocial As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtFax As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl33 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPais As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtWeb As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTelefono1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDireccion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtProvincia As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtEMail As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents linkEmail As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents txtTelefono2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCodPostal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPoblacion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtMovil As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtNumOC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNumPedido As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNumAlbaranVentas As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPortes As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtImporteSinPortes As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents chkRecargoEquivalencia As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents ptLogoInformes As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents btnCambiarLogo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtSerieFacturaVentas As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSigNumeroFacturaCompras As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtSigNumeroFacturaVentas As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtSigNumeroAbonoCompras As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSigNumeroAbonoVentas As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDiaPago3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDiaPago2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDiaPago1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents FormasTarifasDS1 As EnlaceDatos.FormasTarifasDS
    Friend WithEvents bsFormasTarifas As System.Windows.Forms.BindingSource
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboTarifaGeneral As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents txtRegistroMercantil As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DataNavigator1 As DevExpress.XtraEditors.DataNavigator
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LogosEmpresasDS1 As EnlaceDatos.LogosEmpresasDS
    Friend WithEvents bsLogos As System.Windows.Forms.BindingSource
End Class
