' Loads the stored application settings into the configuration form's editors, sets help tooltips
' on several of them, and handles the Save and Cancel toolbar buttons. CargaConfiguracion reads
' each setting through its Dame… function or a Comun shared property and copies it into the
' matching control, and tsbCancelar_Click runs it again to throw away on-screen edits.
' tsbGrabar_Click checks the pending edits with TerminaEdicion, then writes the configuration,
' saves the users dataset and updates the column-maintenance dataset, in that order.
' CargaConfiguracion and ToolTips pass their errors on to the caller, while the button handlers
' show them through Comun.MsgBox.
Imports EnlaceDatos.Comun

Partial Public Class fConfiguracion
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Copies every stored setting into its control, one read per control, so the form shows what
    ''' is currently saved. The combo-box settings from these reads are skipped when they return
    ''' zero, so such a combo keeps whatever value it already had. Any exception is rethrown for the
    ''' caller to handle.
    ''' </summary>
    Private Sub CargaConfiguracion()
        Try
            Dim numdecimalesactual As Integer = DameNumDecimales()
            Dim sugerenciamovimientosactual As Integer
            Dim formapagopredeterclientesactual As Integer
            Dim formapagopredeterproveedoresactual As Integer

            ' A stored value of 0 decimals leaves cboDecimales as it is. Any other value must
            ' match one of its items for SelectedItem to select it.
            If numdecimalesactual <> 0 Then
                cboDecimales.SelectedItem = numdecimalesactual
            End If

            sugerenciamovimientosactual = 0
            sugerenciamovimientosactual = DameSugerenciaCodigo()
            ' The zero check leaves the code-suggestion combo unchanged when no mode is stored.
            ' The same variable is reused just below for the movements setting.
            If sugerenciamovimientosactual <> 0 Then
                cboSugerenciaCodigo.EditValue = sugerenciamovimientosactual
            End If

            sugerenciamovimientosactual = DameSugerenciaMovimientos()
            If sugerenciamovimientosactual <> 0 Then
                cboSugerenciaMovimientos.EditValue = sugerenciamovimientosactual
            End If

            ' The customer and supplier default payment methods follow the same rule: 0 keeps the
            ' combo's current value, and any other number becomes its EditValue.
            formapagopredeterclientesactual = dameFormaPagoPredeterminadaClientes()
            If formapagopredeterclientesactual <> 0 Then
                cboFormaPagoPredeterClientes.EditValue = formapagopredeterclientesactual
            End If

            formapagopredeterproveedoresactual = dameFormaPagoPredeterminadaProveedores()
            If formapagopredeterproveedoresactual <> 0 Then
                cboFormaPagoPredeterProveed.EditValue = formapagopredeterproveedoresactual
            End If

            ' Unlike the payment-method combos above, the point-of-sale payment method is assigned
            ' with no zero check. Whatever the read returns, including 0, replaces the current
            ' value.
            cboFPTPV.EditValue = DameFPTPV()

            chkMantenimientoComplejo.Checked = DameMantenimientoComplejo()

            ' IndexOf returns -1 when the saved appearance is not in the list. Both that case and
            ' a match at index 0 take the Else branch, which picks item 0. For example, a saved
            ' name at index 2 is shown directly, and an unknown name shows the first item.
            If cboApariencia.Properties.Items.IndexOf(Comun.Apariencia) > 0 Then
                cboApariencia.EditValue = Comun.Apariencia
            Else
                cboApariencia.EditValue = cboApariencia.Properties.Items.Item(0)
            End If

            txtMargenInformes.Text = DameMargenInformes()
            chkMostrarInicio.Checked = DameMuestraInicio()
            ' This assignment runs after the one above, so the stored complex-maintenance setting
            ' is the one that remains in chkMantenimientoComplejo.
            chkMantenimientoComplejo.Checked = DameMantenimientoComplejo()

            chkAgruparEfectos.Checked = DameAgruparEfectos()

            ' Mail server, account, message template, port and SSL flag are each read separately
            ' and copied straight into their editors with no conversion or checking here.
            txtServidorEmail.Text = DameServidorEmail()
            txtUsuarioEmail.Text = DameUsuarioEmail()
            txtPasswordEmail.Text = DamePasswordEmail()
            txtAsunto.Text = DameAsuntoEmail()
            txtCuerpo.Text = DameCuerpoEmail()
            txtPuerto.Text = DamePuerto()
            chkSSL.Checked = DameSSL()

            chkPermitirStockNegativo.Checked = DamePermitirStockNegativo()
            txtIVAPortes.Text = DameIVAPortes()

            txtUbicacion1.Text = DameUbicacion1()
            txtUbicacion2.Text = DameUbicacion2()
            txtUbicacion3.Text = DameUbicacion3()
            txtUbicacion4.Text = DameUbicacion4()
            txtDigitosContabilidad.Text = DameDigitosContabilidad()
            txtNumMesesLimite.Text = DameNumMesesLimite()
            txtNumDigitosDocumento.Text = DameNumDigitosDocumento()

            ' The dot-matrix printing flags and the printer name come from Comun shared properties
            ' rather than Dame… reads. They show whatever Comun holds at the moment this method
            ' runs.
            chkMatricialAV.Checked = Comun.MatricialAV
            chkMatricialFV.Checked = Comun.MatricialFV
            cboImpresoras.Text = Comun.ImpMatricial

            chkPrecioUltimaCompra.Checked = DameUsarPrecioUltimaCompra()
            chkFacilitarNavegacion.Checked = DameNavegacionLineas()

            chkTaxonomia.Checked = DameTaxonomias()
            txtMaxTaxonomias.Text = DameMaxTaxonomias()

            chkLoteObligatorioMontaje.Checked = DameLoteObligatorioMontaje()

            Dim CuentasC As CuentasContables

            ' A single read returns every accounting account. Each account code goes into a txt…
            ' box, and its matching …DH value goes into the cbo… next to it, as pairs.
            CuentasC = DameCuentasContables()

            txtTotalFacturaCargoVentas.Text = CuentasC.TotalFacturaCargo
            cboTotalFacturaCargoVentas.Text = CuentasC.TotalFacturaCargoDH
            txtTotalFacturaAbonoVentas.Text = CuentasC.TotalFacturaAbono
            cboTotalFacturaAbonoVentas.Text = CuentasC.TotalFacturaAbonoDH
            txtDtoPPagoCargoVentas.Text = CuentasC.DtoPPagoCargo
            cboDtoPPagoCargoVentas.Text = CuentasC.DtoPPagoCargoDH
            txtDtoPPagoAbonoVentas.Text = CuentasC.DtoPPagoAbono
            cboDtoPPagoAbonoVentas.Text = CuentasC.DtoPPagoAbonoDH
            txtRFinancieroCargoVentas.Text = CuentasC.RecargoFCargo
            cboRFinancieroCargoVentas.Text = CuentasC.RecargoFCargoDH
            txtRFinancieroAbonoVentas.Text = CuentasC.RecargoFAbono
            cboRFinancieroAbonoVentas.Text = CuentasC.RecargoFAbonoDH
            txtGastoBancarioCargoVentas.Text = CuentasC.GastosBancarios
            cboGastoBancarioCargoVentas.Text = CuentasC.GastosBancariosDH
            txtIVARepercutidoCargoVentas.Text = CuentasC.IVARepCargo
            cboIVARepercutidoCargoVentas.Text = CuentasC.IVARepCargoDH
            txtIVARepercutidoAbonoVentas.Text = CuentasC.IVARepAbono
            cboIVARepercutidoAbonoVentas.Text = CuentasC.IVARepAbonoDH
            txtREquivalenciaCargoVentas.Text = CuentasC.RecargoECargo
            cboREquivalenciaCargoVentas.Text = CuentasC.RecargoECargoDH
            txtREquivalenciaAbonoVentas.Text = CuentasC.RecargoEAbono
            cboREquivalenciaAbonoVentas.Text = CuentasC.RecargoEAbonoDH
            txtPortesCargoVentas.Text = CuentasC.PortesCargo
            cboPortesCargoVentas.Text = CuentasC.PortesCargoDH
            txtPortesAbonoVentas.Text = CuentasC.PortesAbono
            cboPortesAbonoVentas.Text = CuentasC.PortesAbonoDH

            ' The purchase accounts repeat the sales pattern with Compra fields. Withholding has
            ' only a Cargo pair, and there is no Gastos Bancarios pair here.
            txtTotalFacturaCargoCompras.Text = CuentasC.TotalFacturaCompraCargo
            cboTotalFacturaCargoCompras.Text = CuentasC.TotalFacturaCompraCargoDH
            txtTotalFacturaAbonoCompras.Text = CuentasC.TotalFacturaCompraAbono
            cboTotalFacturaAbonoCompras.Text = CuentasC.TotalFacturaCompraAbonoDH
            txtDtoPPagoCargoCompras.Text = CuentasC.DtoPPagoCompraCargo
            cboDtoPPagoCargoCompras.Text = CuentasC.DtoPPagoCompraCargoDH
            txtDtoPPagoAbonoCompras.Text = CuentasC.DtoPPagoCompraAbono
            cboDtoPPagoAbonoCompras.Text = CuentasC.DtoPPagoCompraAbonoDH
            txtRFinancieroCargoCompras.Text = CuentasC.RecargoFCompraCargo
            cboRFinancieroCargoCompras.Text = CuentasC.RecargoFCompraCargoDH
            txtRFinancieroAbonoCompras.Text = CuentasC.RecargoFCompraAbono
            cboRFinancieroAbonoCompras.Text = CuentasC.RecargoFCompraAbonoDH
            txtRetencionCargoCompras.Text = CuentasC.RetencionCompraCargo
            cboRetencionCargoCompras.Text = CuentasC.RetencionCompraCargoDH
            txtIVASoportadoCargoCompras.Text = CuentasC.IVASopCompraCargo
            cboIVASoportadoCargoCompras.Text = CuentasC.IVASopCompraCargoDH
            txtIVASoportadoAbonoCompras.Text = CuentasC.IVASopCompraAbono
            cboIVASoportadoAbonoCompras.Text = CuentasC.IVASopCompraAbonoDH
            txtREquivalenciaCargoCompras.Text = CuentasC.RecargoECompraCargo
            cboREquivalenciaCargoCompras.Text = CuentasC.RecargoECompraCargoDH
            txtREquivalenciaAbonoCompras.Text = CuentasC.RecargoECompraAbono
            cboREquivalenciaAbonoCompras.Text = CuentasC.RecargoECompraAbonoDH
            txtPortesCargoCompras.Text = CuentasC.PortesCompraCargo
            cboPortesCargoCompras.Text = CuentasC.PortesCompraCargoDH
            txtPortesAbonoCompras.Text = CuentasC.PortesCompraAbono
            cboPortesAbonoCompras.Text = CuentasC.PortesCompraAbonoDH

        Catch ex As Exception
            ' The exception goes back to the caller. When this runs from tsbCancelar_Click, that
            ' handler shows it to the user.
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Sets the tooltip titles and texts that explain each option. Several texts use &lt;b&gt; tags
    ''' to mark the option names. The texts only describe the options; nothing here reads or changes
    ''' the stored values.
    ''' </summary>
    Private Sub ToolTips()
        Try

            ' Only cboSugerenciaCodigo's controller is switched to the SuperTip type here. The
            ' other editors just get ToolTipTitle and ToolTip strings.
            cboSugerenciaCodigo.ToolTipController.ToolTipType = DevExpress.Utils.ToolTipType.SuperTip
            cboSugerenciaCodigo.ToolTipTitle = "Sugerencia Código Artículo"
            ' The numbered choices listed in this text describe the options offered by
            ' cboSugerenciaCodigo. The help is a single string built with & and vbCrLf line
            ' breaks.
            cboSugerenciaCodigo.ToolTip = "Configura la numeración automática de los códigos de Artículo" & vbCrLf & vbCrLf & _
                            "   <b>1.- Ninguno</b>: No se realiza ninguna acción. El usuario indicará el código manualmente." & vbCrLf & _
                            "   <b>2.- Autonumérico</b>: Se establecerá un código numérico y correlativo al número mas alto almacenado." & vbCrLf & _
                            "   <b>3.- Nº Proveedor - Autonumérico</b>: Se establecerá un código numérico y correlativo al número mas alto almacenado, añadiendo como prefijo el código de proveedor habitual." & vbCrLf & _
                            "   <b>4.- Cod. Familia - Cod. SubFamilia - Autonumérico</b>: Se establecerá un código numérico y correlativo al número mas alto almacenado, añadiendo como prefijo el código de familia y subfamilia." & vbCrLf

            cboDecimales.ToolTipTitle = "Decimales Precio"
            cboDecimales.ToolTip = "Configura el número de decimales de la columna Precio, en todos los documentos de la aplicación."

            cboSugerenciaMovimientos.ToolTipTitle = "Sugerencia Movimientos Almacén"
            cboSugerenciaMovimientos.ToolTip = "Configura el comportamiento de la aplicación al generar movimientos de material" & vbCrLf & vbCrLf & _
                            "   <b>1.- Preguntar siempre</b>: Se mostrará la ventana de movimientos en cualquier caso." & vbCrLf & _
                            "   <b>2.- Preguntar, si hay mas de uno</b>: Se mostrará la ventana de movimientos en los casos que la aplicación necesite seleccionar entre varias ubicaciones o varios lotes/caducidades." & vbCrLf & _
                            "   <b>3.- Elegir la primera ubicacion existente - (No Preguntar Nunca)</b>: No se mostrará la ventana de movimientos nunca, y la aplicación elegirá la primera de ellas automaticamente." & vbCrLf

            txtIVAPortes.ToolTipTitle = "IVA Portes"
            txtIVAPortes.ToolTip = "Porcentaje de IVA que se le aplicará al concepto de Portes."

            chkPermitirStockNegativo.ToolTipTitle = "Permitir Stock Negativo"
            chkPermitirStockNegativo.ToolTip = "Marcando esta opción la aplicación nos permitirá realizar movimientos de almacén que dejen el stock de un artículo por debajo de cero."

            cboFormaPagoPredeterClientes.ToolTipTitle = "Forma de Pago Nuevos Clientes"
            cboFormaPagoPredeterClientes.ToolTip = "Forma de Pago que se aplicará automaticamente a los Clientes nuevos. Por defecto CONTADO"

            cboFormaPagoPredeterProveed.ToolTipTitle = "Forma de Pago Nuevos Proveedores"
            cboFormaPagoPredeterProveed.ToolTip = "Forma de Pago que se aplicará automaticamente a los Proveedores nuevos. Por defecto CONTADO"

            cboFPTPV.ToolTipTitle = "Forma de Pago TPV"
            cboFPTPV.ToolTip = "Forma de Pago para todos los tickets cobrados desde el TPV"

            chkAgruparEfectos.ToolTipTitle = "Agrupar Efectos en Remesa"
            chkAgruparEfectos.ToolTip = "Marcando esta opción, el realizar una norma bancaria, el programa agrupará automaticamente los efectos del mismo cliente/proveedor con el mismo vencimiento"

            txtNumMesesLimite.ToolTipTitle = "Límite de Búsqueda en Meses"
            ' This help describes 0 as meaning no time limit on document searches.
            txtNumMesesLimite.ToolTip = "Configura un número de meses límite sobre los que realizar búsquedas de documentos, para evitar tiempos de carga excesivos." & vbCrLf & _
                                        "Marcar cero, para no establecer límite." & vbCrLf & _
                                        "Al establecer un límite distinto de cero, aparecerá junto a todos los controles de búsqueda un icono con una lupa, para mostrar todos los documentos sin tener en cuenta el límite."

            txtNumDigitosDocumento.ToolTipTitle = "Dígitos en Códigos de Documento"
            ' The example in this help uses 5 digits. Order number 326 padded to 5 digits gives
            ' 00326, shown after the PV prefix and the two-digit year 15.
            txtNumDigitosDocumento.ToolTip = "Configuramos el formato de la numeración automatica de documentos." & vbCrLf & _
                                        "Ej: El Pedido de Venta Nº 326 de 2015, a 5 Dígitos será PV1500326"

            chkPrecioUltimaCompra.ToolTipTitle = "Utilizar Precio de Última Compra"
            chkPrecioUltimaCompra.ToolTip = "Al marcar esta opción, el programa ignorará la información de Tarifas de un artículo, y utilizará automaticamente el último precio de compra."

            chkFacilitarNavegacion.ToolTipTitle = "Facilitar Navegación en Líneas"
            chkFacilitarNavegacion.ToolTip = "Marcando esta opción, se habilitarán atajos de navegación en todas las pantallas de documentos para saltar automaticamente entre las columnas de Código y Cantidad, y así aumentar la fluidez al introducir líneas nuevas."

            chkTaxonomia.ToolTip = "Marcando esta opción, se habilitará la posibilidad en todos los documentos de introducir lineas a través de una búsqueda por taxonomía."
            ' The 1-to-8 range appears only in this help text. This method does not check the
            ' value.
            txtMaxTaxonomias.ToolTip = "Número máximo de categorías anidadas para las búsquedas por taxonomía. Valores válidos de 1 a 8."

            chkLoteObligatorioMontaje.ToolTip = "Marcando esta opción, el campo Lote será un campo obligatorio en la pantalla de Documento de Montaje."

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Saves only when TerminaEdicion returns True. Otherwise it switches tabs so the user can see
    ''' the part of the form that needs attention.
    ''' </summary>
    Private Sub tsbGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbGrabar.Click
        Try
            If TerminaEdicion() = True Then
                ActualizarConfiguracion()
                ' This runs after ActualizarConfiguracion. If either dataset step throws, the
                ' steps already done stay done, no success message appears, and the error is shown
                ' by the Catch below.
                UsuariosDS1.Guardar()
                ColumnasMantenimientoDS1.Actualizar()
                MsgBox("Grabación Realizada Correctamente.", MsgBoxStyle.OkOnly, Me.Text)
            Else
                ' GetError returns a string. Because VB treats a string compared with Nothing as
                ' an empty string, an empty error message here counts as no error.
                If DxErrorProvider1.GetError(txtNumMesesLimite) <> Nothing Then
                    xtcConfiguracion.SelectedTabPage = tpGeneral
                    xtcGeneral.SelectedTabPage = tpBD
                Else
                    ' Any failed check other than the month-limit field sends the user to the
                    ' Users tab.
                    xtcConfiguracion.SelectedTabPage = tpUsuarios
                End If
            End If

        Catch ex As Exception
            ' Errors from validation or from any save step are shown to the user here rather than
            ' propagated.
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub tsbCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbCancelar.Click
        Try
            ' Reloads the stored settings only after the user confirms with OK. Cancel leaves the
            ' current edits on screen.
            If MsgBox("Los datos en pantalla se limpiarán. ¿Desea continuar?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                ' Because CargaConfiguracion skips zero values for several combos, those combos
                ' keep their edited values after this reload.
                CargaConfiguracion()
            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

End Class
