Partial Class fConfiguracion
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Puede modificarse utilizando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentUbicacionesYEmail()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fConfiguracion))
        '
        'txtUbicacion4
        '
        Me.txtUbicacion4.Name = "txtUbicacion4"
        Me.txtUbicacion4.Size = New System.Drawing.Size(119, 20)
        Me.txtUbicacion4.TabIndex = 7
        '
        'LabelControl21
        '
        Me.LabelControl21.Location = New System.Drawing.Point(398, 95)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(94, 13)
        Me.LabelControl21.TabIndex = 19
        Me.LabelControl21.Text = "Nombre Ubicación 4"
        '
        'txtUbicacion3
        '
        Me.txtUbicacion3.Location = New System.Drawing.Point(498, 66)
        Me.txtUbicacion3.Name = "txtUbicacion3"
        Me.txtUbicacion3.Size = New System.Drawing.Size(119, 20)
        Me.txtUbicacion3.TabIndex = 6
        '
        'LabelControl22
        '
        Me.LabelControl22.Location = New System.Drawing.Point(398, 69)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(94, 13)
        Me.LabelControl22.TabIndex = 17
        Me.LabelControl22.Text = "Nombre Ubicación 3"
        '
        'txtUbicacion2
        '
        Me.txtUbicacion2.Location = New System.Drawing.Point(498, 40)
        Me.txtUbicacion2.Name = "txtUbicacion2"
        Me.txtUbicacion2.Size = New System.Drawing.Size(119, 20)
        Me.txtUbicacion2.TabIndex = 5
        '
        'LabelControl20
        '
        Me.LabelControl20.Location = New System.Drawing.Point(398, 43)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(94, 13)
        Me.LabelControl20.TabIndex = 15
        Me.LabelControl20.Text = "Nombre Ubicación 2"
        '
        'txtUbicacion1
        '
        Me.txtUbicacion1.Location = New System.Drawing.Point(498, 14)
        Me.txtUbicacion1.Name = "txtUbicacion1"
        Me.txtUbicacion1.Size = New System.Drawing.Size(119, 20)
        Me.txtUbicacion1.TabIndex = 4
        '
        'LabelControl19
        '
        Me.LabelControl19.Location = New System.Drawing.Point(398, 17)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(94, 13)
        Me.LabelControl19.TabIndex = 13
        Me.LabelControl19.Text = "Nombre Ubicación 1"
        '
        'xtcGeneral
        '
        Me.xtcGeneral.Location = New System.Drawing.Point(34, 250)
        Me.xtcGeneral.Name = "xtcGeneral"
        Me.xtcGeneral.SelectedTabPage = Me.tpEmail
        Me.xtcGeneral.Size = New System.Drawing.Size(652, 345)
        Me.xtcGeneral.TabIndex = 4
        Me.xtcGeneral.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tpEmail, Me.tpBD})
        '
        'tpEmail
        '
        Me.tpEmail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tpEmail.Controls.Add(Me.chkSSL)
        Me.tpEmail.Controls.Add(Me.LabelControl29)
        Me.tpEmail.Controls.Add(Me.txtPuerto)
        Me.tpEmail.Controls.Add(Me.txtCuerpo)
        Me.tpEmail.Controls.Add(Me.LabelControl41)
        Me.tpEmail.Controls.Add(Me.LabelControl45)
        Me.tpEmail.Controls.Add(Me.txtServidorEmail)
        Me.tpEmail.Controls.Add(Me.txtAsunto)
        Me.tpEmail.Controls.Add(Me.LabelControl42)
        Me.tpEmail.Controls.Add(Me.LabelControl44)
        Me.tpEmail.Controls.Add(Me.txtUsuarioEmail)
        Me.tpEmail.Controls.Add(Me.txtPasswordEmail)
        Me.tpEmail.Controls.Add(Me.LabelControl43)
        Me.tpEmail.Name = "tpEmail"
        Me.tpEmail.Size = New System.Drawing.Size(643, 314)
        Me.tpEmail.Text = "Configuración E-mail"
        '
        'chkSSL
        '
        Me.chkSSL.Location = New System.Drawing.Point(304, 37)
        Me.chkSSL.Name = "chkSSL"
        Me.chkSSL.Properties.Caption = "SSL"
        Me.chkSSL.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkSSL.Size = New System.Drawing.Size(45, 19)
        Me.chkSSL.TabIndex = 20
        '
        'LabelControl29
        '
        Me.LabelControl29.Location = New System.Drawing.Point(286, 17)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(32, 13)
        Me.LabelControl29.TabIndex = 23
        Me.LabelControl29.Text = "Puerto"
        '
        'txtPuerto
        '
        Me.txtPuerto.Location = New System.Drawing.Point(332, 14)
        Me.txtPuerto.Name = "txtPuerto"
        Me.txtPuerto.Size = New System.Drawing.Size(42, 20)
        Me.txtPuerto.TabIndex = 1
        '
        'txtCuerpo
        '
        Me.txtCuerpo.EditValue = ""
        Me.txtCuerpo.Location = New System.Drawing.Point(85, 117)
        Me.txtCuerpo.Name = "txtCuerpo"
        Me.txtCuerpo.Size = New System.Drawing.Size(466, 194)
        Me.txtCuerpo.TabIndex = 5
        '
        'LabelControl41
        '
        Me.LabelControl41.Location = New System.Drawing.Point(39, 17)
        Me.LabelControl41.Name = "LabelControl41"
        Me.LabelControl41.Size = New System.Drawing.Size(40, 13)
        Me.LabelControl41.TabIndex = 13
        Me.LabelControl41.Text = "Servidor"
        '
        'LabelControl45
        '
        Me.LabelControl45.Location = New System.Drawing.Point(51, 120)
        Me.LabelControl45.Name = "LabelControl45"
        Me.LabelControl45.Size = New System.Drawing.Size(28, 13)
        Me.LabelControl45.TabIndex = 21
        Me.LabelControl45.Text = "Texto"
        '
        'txtServidorEmail
        '
        Me.txtServidorEmail.Location = New System.Drawing.Point(85, 14)
        Me.txtServidorEmail.Name = "txtServidorEmail"
        Me.txtServidorEmail.Size = New System.Drawing.Size(184, 20)
        Me.txtServidorEmail.TabIndex = 0
        '
        'txtAsunto
        '
        Me.txtAsunto.Location = New System.Drawing.Point(85, 92)
        Me.txtAsunto.Name = "txtAsunto"
        Me.txtAsunto.Size = New System.Drawing.Size(466, 20)
        Me.txtAsunto.TabIndex = 4
        '
        'LabelControl42
        '
        Me.LabelControl42.Location = New System.Drawing.Point(43, 43)
        Me.LabelControl42.Name = "LabelControl42"
        Me.LabelControl42.Size = New System.Drawing.Size(36, 13)
        Me.LabelControl42.TabIndex = 15
        Me.LabelControl42.Text = "Usuario"
        '
        'LabelControl44
        '
        Me.LabelControl44.Location = New System.Drawing.Point(45, 95)
        Me.LabelControl44.Name = "LabelControl44"
        Me.LabelControl44.Size = New System.Drawing.Size(34, 13)
        Me.LabelControl44.TabIndex = 19
        Me.LabelControl44.Text = "Asunto"
        '
        'txtUsuarioEmail
        '
        Me.txtUsuarioEmail.Location = New System.Drawing.Point(85, 40)
        Me.txtUsuarioEmail.Name = "txtUsuarioEmail"
        Me.txtUsuarioEmail.Size = New System.Drawing.Size(184, 20)
        Me.txtUsuarioEmail.TabIndex = 2
        '
        'txtPasswordEmail
        '
        Me.txtPasswordEmail.Location = New System.Drawing.Point(85, 66)
        Me.txtPasswordEmail.Name = "txtPasswordEmail"
        Me.txtPasswordEmail.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPasswordEmail.Size = New System.Drawing.Size(184, 20)
        Me.txtPasswordEmail.TabIndex = 3
        '
        'LabelControl43
        '
        Me.LabelControl43.Location = New System.Drawing.Point(33, 69)
        Me.LabelControl43.Name = "LabelControl43"
        Me.LabelControl43.Size = New System.Drawing.Size(46, 13)
        Me.LabelControl43.TabIndex = 17
        Me.LabelControl43.Text = "Password"
        '
        'tpBD
        '
        Me.tpBD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tpBD.Controls.Add(Me.chkLoteObligatorioMontaje)
        Me.tpBD.Controls.Add(Me.chkFacilitarNavegacion)
        Me.tpBD.Controls.Add(Me.chkPrecioUltimaCompra)
        Me.tpBD.Controls.Add(Me.cboFPTPV)
        Me.tpBD.Controls.Add(Me.LabelControl83)
        Me.tpBD.Controls.Add(Me.txtNumDigitosDocumento)
        Me.tpBD.Controls.Add(Me.LabelControl82)
        Me.tpBD.Controls.Add(Me.txtNumMesesLimite)
        Me.tpBD.Controls.Add(Me.LabelControl46)
        Me.tpBD.Controls.Add(Me.chkAgruparEfectos)
        Me.tpBD.Controls.Add(Me.LabelControl31)
        Me.tpBD.Controls.Add(Me.LabelControl30)
        Me.tpBD.Controls.Add(Me.cboFormaPagoPredeterProveed)
        Me.tpBD.Controls.Add(Me.cboFormaPagoPredeterClientes)
        Me.tpBD.Controls.Add(Me.chkPermitirStockNegativo)
        Me.tpBD.Controls.Add(Me.txtIVAPortes)
        Me.tpBD.Controls.Add(Me.LabelControl50)
        Me.tpBD.Controls.Add(Me.cboSugerenciaMovimientos)
        Me.tpBD.Controls.Add(Me.LabelControl9)
        Me.tpBD.Controls.Add(Me.cboSugerenciaCodigo)
        Me.tpBD.Controls.Add(Me.LabelControl1)
        Me.tpBD.Controls.Add(Me.cboDecimales)
        Me.tpBD.Controls.Add(Me.LabelControl2)
        Me.tpBD.Name = "tpBD"
        Me.tpBD.Size = New System.Drawing.Size(643, 314)
        Me.tpBD.Text = "Base de Datos"
        '
        'chkLoteObligatorioMontaje
        '
        Me.chkLoteObligatorioMontaje.Location = New System.Drawing.Point(397, 141)
        Me.chkLoteObligatorioMontaje.Name = "chkLoteObligatorioMontaje"
        Me.chkLoteObligatorioMontaje.Properties.Appearance.Options.UseTextOptions = True
        Me.chkLoteObligatorioMontaje.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkLoteObligatorioMontaje.Properties.Caption = "Lote Obligatorio en Montaje"
        Me.chkLoteObligatorioMontaje.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkLoteObligatorioMontaje.Size = New System.Drawing.Size(183, 19)
        Me.chkLoteObligatorioMontaje.TabIndex = 41
        Me.chkLoteObligatorioMontaje.ToolTipController = Me.ToolTipController1
        '
        'chkFacilitarNavegacion
        '
        Me.chkFacilitarNavegacion.Location = New System.Drawing.Point(397, 116)
        Me.chkFacilitarNavegacion.Name = "chkFacilitarNavegacion"
        Me.chkFacilitarNavegacion.Properties.Appearance.Options.UseTextOptions = True
        Me.chkFacilitarNavegacion.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkFacilitarNavegacion.Properties.Caption = "Facilitar Navegación en líneas"
        Me.chkFacilitarNavegacion.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkFacilitarNavegacion.Size = New System.Drawing.Size(183, 19)
        Me.chkFacilitarNavegacion.TabIndex = 12
        Me.chkFacilitarNavegacion.ToolTipController = Me.ToolTipController1
        '
        'chkPrecioUltimaCompra
        '
        Me.chkPrecioUltimaCompra.Location = New System.Drawing.Point(397, 92)
        Me.chkPrecioUltimaCompra.Name = "chkPrecioUltimaCompra"
        Me.chkPrecioUltimaCompra.Properties.Appearance.Options.UseTextOptions = True
        Me.chkPrecioUltimaCompra.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkPrecioUltimaCompra.Properties.Caption = "Utilizar Precio de Última Compra"
        Me.chkPrecioUltimaCompra.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkPrecioUltimaCompra.Size = New System.Drawing.Size(183, 19)
        Me.chkPrecioUltimaCompra.TabIndex = 11
        Me.chkPrecioUltimaCompra.ToolTipController = Me.ToolTipController1
        '
        'cboFPTPV
        '
        Me.cboFPTPV.Location = New System.Drawing.Point(175, 196)
        Me.cboFPTPV.Name = "cboFPTPV"
        Me.cboFPTPV.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboFPTPV.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Descripcion", "Descripción", 64, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cboFPTPV.Properties.DataSource = Me.bsFPTPV
        Me.cboFPTPV.Properties.DisplayMember = "Descripcion"
        Me.cboFPTPV.Properties.NullText = ""
        Me.cboFPTPV.Properties.ValueMember = "IDFormaPago"
        Me.cboFPTPV.Size = New System.Drawing.Size(184, 20)
        Me.cboFPTPV.TabIndex = 7
        Me.cboFPTPV.ToolTipController = Me.ToolTipController1
        '
        'bsFPTPV
        '
        Me.bsFPTPV.DataMember = "Formas_Pago"
        Me.bsFPTPV.DataSource = Me.FormasPagoTPVDS
        '
        'FormasPagoTPVDS
        '
        Me.FormasPagoTPVDS.CampoCabecera = Nothing
        Me.FormasPagoTPVDS.DataSetName = "FormasPagoDS"
        Me.FormasPagoTPVDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LabelControl83
        '
        Me.LabelControl83.Location = New System.Drawing.Point(76, 199)
        Me.LabelControl83.Name = "LabelControl83"
        Me.LabelControl83.Size = New System.Drawing.Size(93, 13)
        Me.LabelControl83.TabIndex = 40
        Me.LabelControl83.Text = "Forma de Pago TPV"
        '
        'txtNumDigitosDocumento
        '
        Me.txtNumDigitosDocumento.Location = New System.Drawing.Point(563, 66)
        Me.txtNumDigitosDocumento.Name = "txtNumDigitosDocumento"
        Me.txtNumDigitosDocumento.Size = New System.Drawing.Size(45, 20)
        Me.txtNumDigitosDocumento.TabIndex = 10
        Me.txtNumDigitosDocumento.ToolTipController = Me.ToolTipController1
        '
        'LabelControl82
        '
        Me.LabelControl82.Location = New System.Drawing.Point(397, 69)
        Me.LabelControl82.Name = "LabelControl82"
        Me.LabelControl82.Size = New System.Drawing.Size(160, 13)
        Me.LabelControl82.TabIndex = 38
        Me.LabelControl82.Text = "Dígitos en Códigos de Documento"
        '
        'txtNumMesesLimite
        '
        Me.txtNumMesesLimite.Location = New System.Drawing.Point(563, 40)
        Me.txtNumMesesLimite.Name = "txtNumMesesLimite"
        Me.txtNumMesesLimite.Size = New System.Drawing.Size(45, 20)
        Me.txtNumMesesLimite.TabIndex = 9
        Me.txtNumMesesLimite.ToolTipController = Me.ToolTipController1
        '
        'LabelControl46
        '
        Me.LabelControl46.Location = New System.Drawing.Point(417, 43)
        Me.LabelControl46.Name = "LabelControl46"
        Me.LabelControl46.Size = New System.Drawing.Size(140, 13)
        Me.LabelControl46.TabIndex = 36
        Me.LabelControl46.Text = "Límite de Búsqueda en Meses"
        '
        'chkAgruparEfectos
        '
        Me.chkAgruparEfectos.Location = New System.Drawing.Point(407, 15)
        Me.chkAgruparEfectos.Name = "chkAgruparEfectos"
        Me.chkAgruparEfectos.Properties.Appearance.Options.UseTextOptions = True
        Me.chkAgruparEfectos.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkAgruparEfectos.Properties.Caption = "Agrupar Efectos en Remesa "
        Me.chkAgruparEfectos.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkAgruparEfectos.Size = New System.Drawing.Size(173, 19)
        Me.chkAgruparEfectos.TabIndex = 8
        Me.chkAgruparEfectos.ToolTipController = Me.ToolTipController1
        '
        'LabelControl31
        '
        Me.LabelControl31.Location = New System.Drawing.Point(12, 173)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(158, 13)
        Me.LabelControl31.TabIndex = 33
        Me.LabelControl31.Text = "Forma de Pago Nuevos Proveed."
        '
        'LabelControl30
        '
        Me.LabelControl30.Location = New System.Drawing.Point(18, 147)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(152, 13)
        Me.LabelControl30.TabIndex = 32
        Me.LabelControl30.Text = "Forma de Pago Nuevos Clientes"
        '
        'cboFormaPagoPredeterProveed
        '
        Me.cboFormaPagoPredeterProveed.Location = New System.Drawing.Point(175, 170)
        Me.cboFormaPagoPredeterProveed.Name = "cboFormaPagoPredeterProveed"
        Me.cboFormaPagoPredeterProveed.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboFormaPagoPredeterProveed.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Descripcion", "Descripción", 64, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cboFormaPagoPredeterProveed.Properties.DataSource = Me.bsFPProveed
        Me.cboFormaPagoPredeterProveed.Properties.DisplayMember = "Descripcion"
        Me.cboFormaPagoPredeterProveed.Properties.NullText = ""
        Me.cboFormaPagoPredeterProveed.Properties.ValueMember = "IDFormaPago"
        Me.cboFormaPagoPredeterProveed.Size = New System.Drawing.Size(184, 20)
        Me.cboFormaPagoPredeterProveed.TabIndex = 6
        Me.cboFormaPagoPredeterProveed.ToolTipController = Me.ToolTipController1
        '
        'bsFPProveed
        '
        Me.bsFPProveed.DataMember = "Formas_Pago"
        Me.bsFPProveed.DataSource = Me.FormasPagoDSProveed
        '
        'FormasPagoDSProveed
        '
        Me.FormasPagoDSProveed.CampoCabecera = Nothing
        Me.FormasPagoDSProveed.DataSetName = "FormasPagoDS"
        Me.FormasPagoDSProveed.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cboFormaPagoPredeterClientes
        '
        Me.cboFormaPagoPredeterClientes.Location = New System.Drawing.Point(175, 144)
        Me.cboFormaPagoPredeterClientes.Name = "cboFormaPagoPredeterClientes"
        Me.cboFormaPagoPredeterClientes.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboFormaPagoPredeterClientes.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Descripcion", "Descripción", 64, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cboFormaPagoPredeterClientes.Properties.DataSource = Me.bsFPClientes
        Me.cboFormaPagoPredeterClientes.Properties.DisplayMember = "Descripcion"
        Me.cboFormaPagoPredeterClientes.Properties.NullText = ""
        Me.cboFormaPagoPredeterClientes.Properties.ValueMember = "IDFormaPago"
        Me.cboFormaPagoPredeterClientes.Size = New System.Drawing.Size(184, 20)
        Me.cboFormaPagoPredeterClientes.TabIndex = 5
        Me.cboFormaPagoPredeterClientes.ToolTipController = Me.ToolTipController1
        '
        'bsFPClientes
        '
        Me.bsFPClientes.DataMember = "Formas_Pago"
        Me.bsFPClientes.DataSource = Me.FormasPagoDSClientes
        '
        'FormasPagoDSClientes
        '
        Me.FormasPagoDSClientes.CampoCabecera = Nothing
        Me.FormasPagoDSClientes.DataSetName = "FormasPagoDS"
        Me.FormasPagoDSClientes.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'chkPermitirStockNegativo
        '
        Me.chkPermitirStockNegativo.Location = New System.Drawing.Point(37, 119)
        Me.chkPermitirStockNegativo.Name = "chkPermitirStockNegativo"
        Me.chkPermitirStockNegativo.Properties.Appearance.Options.UseTextOptions = True
        Me.chkPermitirStockNegativo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkPermitirStockNegativo.Properties.Caption = "Permitir Stock Negativo "
        Me.chkPermitirStockNegativo.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkPermitirStockNegativo.Size = New System.Drawing.Size(155, 19)
        Me.chkPermitirStockNegativo.TabIndex = 4
        Me.chkPermitirStockNegativo.ToolTipController = Me.ToolTipController1
        '
        'txtIVAPortes
        '
        Me.txtIVAPortes.Location = New System.Drawing.Point(175, 92)
        Me.txtIVAPortes.Name = "txtIVAPortes"
        Me.txtIVAPortes.Size = New System.Drawing.Size(45, 20)
        Me.txtIVAPortes.TabIndex = 3
        Me.txtIVAPortes.ToolTipController = Me.ToolTipController1
        '
        'LabelControl50
        '
        Me.LabelControl50.Location = New System.Drawing.Point(118, 95)
        Me.LabelControl50.Name = "LabelControl50"
        Me.LabelControl50.Size = New System.Drawing.Size(51, 13)
        Me.LabelControl50.TabIndex = 14
        Me.LabelControl50.Text = "IVA Portes"
        '
        'cboSugerenciaMovimientos
        '
        Me.cboSugerenciaMovimientos.Location = New System.Drawing.Point(175, 66)
        Me.cboSugerenciaMovimientos.Name = "cboSugerenciaMovimientos"
        Me.cboSugerenciaMovimientos.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSugerenciaMovimientos.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Descripcion", "Sugerencia Movimientos Almacen", 60, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cboSugerenciaMovimientos.Properties.DataSource = Me.bsSugerenciaMovimientos
        Me.cboSugerenciaMovimientos.Properties.DisplayMember = "Descripcion"
        Me.cboSugerenciaMovimientos.Properties.NullText = ""
        Me.cboSugerenciaMovimientos.Properties.PopupWidth = 300
        Me.cboSugerenciaMovimientos.Properties.ValueMember = "IDSugerenciaMovimiento"
        Me.cboSugerenciaMovimientos.Size = New System.Drawing.Size(184, 20)
        Me.cboSugerenciaMovimientos.TabIndex = 2
        Me.cboSugerenciaMovimientos.ToolTipController = Me.ToolTipController1
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(11, 69)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(158, 13)
        Me.LabelControl9.TabIndex = 12
        Me.LabelControl9.Text = "Sugerencia Movimientos Almacen"
        '
        'cboSugerenciaCodigo
        '
        Me.cboSugerenciaCodigo.Location = New System.Drawing.Point(175, 14)
        Me.cboSugerenciaCodigo.Name = "cboSugerenciaCodigo"
        Me.cboSugerenciaCodigo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSugerenciaCodigo.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Descripcion", "Sugerencia Código", 60, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cboSugerenciaCodigo.Properties.DataSource = Me.bsSugerenciaCodigo
        Me.cboSugerenciaCodigo.Properties.DisplayMember = "Descripcion"
        Me.cboSugerenciaCodigo.Properties.NullText = ""
        Me.cboSugerenciaCodigo.Properties.ValueMember = "IDSugerenciaCodigo"
        Me.cboSugerenciaCodigo.Size = New System.Drawing.Size(184, 20)
        Me.cboSugerenciaCodigo.TabIndex = 0
        Me.cboSugerenciaCodigo.ToolTipController = Me.ToolTipController1
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(41, 17)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(128, 13)
        Me.LabelControl1.TabIndex = 8
        Me.LabelControl1.Text = "Sugerencia Código Artículo"
        '
        'cboDecimales
        '
        Me.cboDecimales.Location = New System.Drawing.Point(175, 40)
        Me.cboDecimales.Name = "cboDecimales"
        Me.cboDecimales.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboDecimales.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboDecimales.Size = New System.Drawing.Size(184, 20)
        Me.cboDecimales.TabIndex = 1
        Me.cboDecimales.ToolTipController = Me.ToolTipController1
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(90, 43)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(79, 13)
        Me.LabelControl2.TabIndex = 9
        Me.LabelControl2.Text = "Decimales Precio"
        '
        'chkMostrarInicio
        '
        Me.chkMostrarInicio.Location = New System.Drawing.Point(127, 92)
        Me.chkMostrarInicio.Name = "chkMostrarInicio"
        Me.chkMostrarInicio.Properties.Caption = "Mostrar pantalla de Inicio al arrancar la aplicación"
        Me.chkMostrarInicio.Size = New System.Drawing.Size(269, 19)
        Me.chkMostrarInicio.TabIndex = 3
        '
        'txtMargenInformes
        '
        Me.txtMargenInformes.Location = New System.Drawing.Point(129, 66)
        Me.txtMargenInformes.Name = "txtMargenInformes"
        Me.txtMargenInformes.Size = New System.Drawing.Size(184, 20)
        Me.txtMargenInformes.TabIndex = 2
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(41, 69)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(82, 13)
        Me.LabelControl10.TabIndex = 11
        Me.LabelControl10.Text = "Margen Informes"
        '
        'cboApariencia
        '
        Me.cboApariencia.Location = New System.Drawing.Point(129, 15)
        Me.cboApariencia.Name = "cboApariencia"
        Me.cboApariencia.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboApariencia.Properties.Items.AddRange(New Object() {"Caramel", "Money Twins", "Lilian", "The Asphalt World", "iMaginary", "Black", "Blue"})
        Me.cboApariencia.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboApariencia.Size = New System.Drawing.Size(184, 20)
        Me.cboApariencia.TabIndex = 0
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(73, 17)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(50, 13)
        Me.LabelControl3.TabIndex = 9
        Me.LabelControl3.Text = "Apariencia"
        '
        'chkMantenimientoComplejo
        '
        Me.chkMantenimientoComplejo.Location = New System.Drawing.Point(127, 41)
        Me.chkMantenimientoComplejo.Name = "chkMantenimientoComplejo"
        Me.chkMantenimientoComplejo.Properties.Caption = "Mantenimiento Complejo"
        Me.chkMantenimientoComplejo.Size = New System.Drawing.Size(149, 19)
        Me.chkMantenimientoComplejo.TabIndex = 1
        '
        'bsBancos
        '
        Me.bsBancos.DataMember = "Bancos"
        Me.bsBancos.DataSource = Me.BancosDS1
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
        Me.BancosDS1.TipoOrdenacionColumna = EnlaceDatos.IMantenimiento.TipoOrdenacion.Ninguna
        '
        'xtcConfiguracion
        '
        Me.xtcConfiguracion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xtcConfiguracion.Location = New System.Drawing.Point(167, 0)
        Me.xtcConfiguracion.Name = "xtcConfiguracion"
        Me.xtcConfiguracion.SelectedTabPage = Me.tpGeneral
        Me.xtcConfiguracion.Size = New System.Drawing.Size(701, 629)
        Me.xtcConfiguracion.TabIndex = 0
        Me.xtcConfiguracion.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tpGeneral, Me.tpUsuarios, Me.tpContabilidad, Me.tpParametrizables, Me.tpBusquedas})
        '
        'tpParametrizables
        '
        Me.tpParametrizables.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tpParametrizables.Controls.Add(Me.XtraTabControl1)
        Me.tpParametrizables.Name = "tpParametrizables"
        Me.tpParametrizables.Size = New System.Drawing.Size(692, 598)
        Me.tpParametrizables.Text = "Parametrizables"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(3, 3)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.xtpMaestros
        Me.XtraTabControl1.Size = New System.Drawing.Size(683, 592)
        Me.XtraTabControl1.TabIndex = 0
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xtpMaestros, Me.xtpVentas, Me.xtpCompras, Me.xtpOtros})
        '
        'xtpMaestros
        '
        Me.xtpMaestros.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.xtpMaestros.Controls.Add(Me.GroupBox4)
        Me.xtpMaestros.Controls.Add(Me.GroupBox6)
        Me.xtpMaestros.Controls.Add(Me.GroupBox5)
        Me.xtpMaestros.Name = "xtpMaestros"
        Me.xtpMaestros.Size = New System.Drawing.Size(674, 561)
        Me.xtpMaestros.Text = "Maestros"
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.chkArticulo10)
        Me.GroupBox4.Controls.Add(Me.txtArticulo10)
        Me.GroupBox4.Controls.Add(Me.LabelControl54)
        Me.GroupBox4.Controls.Add(Me.chkArticulo9)
        Me.GroupBox4.Controls.Add(Me.txtArticulo9)
        Me.GroupBox4.Controls.Add(Me.LabelControl55)
        Me.GroupBox4.Controls.Add(Me.chkArticulo8)
        Me.GroupBox4.Controls.Add(Me.txtArticulo8)
        Me.GroupBox4.Controls.Add(Me.LabelControl56)
        Me.GroupBox4.Controls.Add(Me.chkArticulo7)
        Me.GroupBox4.Controls.Add(Me.txtArticulo7)
        Me.GroupBox4.Controls.Add(Me.LabelControl57)
        Me.GroupBox4.Controls.Add(Me.chkArticulo6)
        Me.GroupBox4.Controls.Add(Me.txtArticulo6)
        Me.GroupBox4.Controls.Add(Me.LabelControl58)
        Me.GroupBox4.Controls.Add(Me.chkArticulo5)
        Me.GroupBox4.Controls.Add(Me.txtArticulo5)
        Me.GroupBox4.Controls.Add(Me.LabelControl53)
        Me.GroupBox4.Controls.Add(Me.chkArticulo4)
        Me.GroupBox4.Controls.Add(Me.txtArticulo4)
        Me.GroupBox4.Controls.Add(Me.LabelControl52)
        Me.GroupBox4.Controls.Add(Me.chkArticulo3)
        Me.GroupBox4.Controls.Add(Me.txtArticulo3)
        Me.GroupBox4.Controls.Add(Me.LabelControl51)
        Me.GroupBox4.Controls.Add(Me.chkArticulo2)
        Me.GroupBox4.Controls.Add(Me.txtArticulo2)
        Me.GroupBox4.Controls.Add(Me.LabelControl49)
        Me.GroupBox4.Controls.Add(Me.chkArticulo1)
        Me.GroupBox4.Controls.Add(Me.txtArticulo1)
        Me.GroupBox4.Controls.Add(Me.LabelControl48)
        Me.GroupBox4.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(665, 158)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Artículos"
        '
        'chkArticulo10
        '
        Me.chkArticulo10.Location = New System.Drawing.Point(420, 122)
        Me.chkArticulo10.Name = "chkArticulo10"
        Me.chkArticulo10.Properties.Caption = ""
        Me.chkArticulo10.Size = New System.Drawing.Size(29, 19)
        Me.chkArticulo10.TabIndex = 19
        '
        'txtArticulo10
        '
        Me.txtArticulo10.Location = New System.Drawing.Point(264, 121)
        Me.txtArticulo10.Name = "txtArticulo10"
        Me.txtArticulo10.Properties.MaxLength = 50
        Me.txtArticulo10.Size = New System.Drawing.Size(150, 20)
        Me.txtArticulo10.TabIndex = 9
        '
        'LabelControl54
        '
        Me.LabelControl54.Location = New System.Drawing.Point(246, 124)
        Me.LabelControl54.Name = "LabelControl54"
        Me.LabelControl54.Size = New System.Drawing.Size(12, 13)
        Me.LabelControl54.TabIndex = 27
        Me.LabelControl54.Text = "10"
        '
        'chkArticulo9
        '
        Me.chkArticulo9.Location = New System.Drawing.Point(420, 96)
        Me.chkArticulo9.Name = "chkArticulo9"
        Me.chkArticulo9.Properties.Caption = ""
        Me.chkArticulo9.Size = New System.Drawing.Size(29, 19)
        Me.chkArticulo9.TabIndex = 17
        '
        'txtArticulo9
        '
        Me.txtArticulo9.Location = New System.Drawing.Point(264, 95)
        Me.txtArticulo9.Name = "txtArticulo9"
        Me.txtArticulo9.Properties.MaxLength = 50
        Me.txtArticulo9.Size = New System.Drawing.Size(150, 20)
        Me.txtArticulo9.TabIndex = 8
        '
        'LabelControl55
        '
        Me.LabelControl55.Location = New System.Drawing.Point(252, 98)
        Me.LabelControl55.Name = "LabelControl55"
        Me.LabelControl55.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl55.TabIndex = 24
        Me.LabelControl55.Text = "9"
        '
        'chkArticulo8
        '
        Me.chkArticulo8.Location = New System.Drawing.Point(420, 70)
        Me.chkArticulo8.Name = "chkArticulo8"
        Me.chkArticulo8.Properties.Caption = ""
        Me.chkArticulo8.Size = New System.Drawing.Size(29, 19)
        Me.chkArticulo8.TabIndex = 15
        '
        'txtArticulo8
        '
        Me.txtArticulo8.Location = New System.Drawing.Point(264, 69)
        Me.txtArticulo8.Name = "txtArticulo8"
        Me.txtArticulo8.Properties.MaxLength = 50
        Me.txtArticulo8.Size = New System.Drawing.Size(150, 20)
        Me.txtArticulo8.TabIndex = 7
        '
        'LabelControl56
        '
        Me.LabelControl56.Location = New System.Drawing.Point(252, 72)
        Me.LabelControl56.Name = "LabelControl56"
        Me.LabelControl56.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl56.TabIndex = 21
        Me.LabelControl56.Text = "8"
        '
        'chkArticulo7
        '
        Me.chkArticulo7.Location = New System.Drawing.Point(420, 44)
        Me.chkArticulo7.Name = "chkArticulo7"
        Me.chkArticulo7.Properties.Caption = ""
        Me.chkArticulo7.Size = New System.Drawing.Size(29, 19)
        Me.chkArticulo7.TabIndex = 13
        '
        'txtArticulo7
        '
        Me.txtArticulo7.Location = New System.Drawing.Point(264, 43)
        Me.txtArticulo7.Name = "txtArticulo7"
        Me.txtArticulo7.Properties.MaxLength = 50
        Me.txtArticulo7.Size = New System.Drawing.Size(150, 20)
        Me.txtArticulo7.TabIndex = 6
        '
        'LabelControl57
        '
        Me.LabelControl57.Location = New System.Drawing.Point(252, 46)
        Me.LabelControl57.Name = "LabelControl57"
        Me.LabelControl57.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl57.TabIndex = 18
        Me.LabelControl57.Text = "7"
        '
        'chkArticulo6
        '
        Me.chkArticulo6.Location = New System.Drawing.Point(420, 18)
        Me.chkArticulo6.Name = "chkArticulo6"
        Me.chkArticulo6.Properties.Caption = ""
        Me.chkArticulo6.Size = New System.Drawing.Size(29, 19)
        Me.chkArticulo6.TabIndex = 11
        '
        'txtArticulo6
        '
        Me.txtArticulo6.Location = New System.Drawing.Point(264, 17)
        Me.txtArticulo6.Name = "txtArticulo6"
        Me.txtArticulo6.Properties.MaxLength = 50
        Me.txtArticulo6.Size = New System.Drawing.Size(150, 20)
        Me.txtArticulo6.TabIndex = 5
        '
        'LabelControl58
        '
        Me.LabelControl58.Location = New System.Drawing.Point(252, 20)
        Me.LabelControl58.Name = "LabelControl58"
        Me.LabelControl58.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl58.TabIndex = 15
        Me.LabelControl58.Text = "6"
        '
        'chkArticulo5
        '
        Me.chkArticulo5.Location = New System.Drawing.Point(186, 122)
        Me.chkArticulo5.Name = "chkArticulo5"
        Me.chkArticulo5.Properties.Caption = ""
        Me.chkArticulo5.Size = New System.Drawing.Size(29, 19)
        Me.chkArticulo5.TabIndex = 9
    End Sub

End Class
