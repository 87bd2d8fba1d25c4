' Saves the settings form back to storage. Each control is read and passed to a matching
' EnlaceDatos.Comun.Actualiza call, while appearance, start-up, dot-matrix and printer choices are
' written as nodes of Configuracion.agi under the installation path through
' GestionXML.AsignaValorNodo. Several values are also copied into shared in-memory fields
' (Comun.MatricialAV, Comun.MatricialFV, Comun.ImpMatricial,
' EnlaceDatos.Comun.FacilitarNavegacion) and into the parent fPrincipal's skin, so the running
' session sees them at once. Custom field labels and flags are staged through ParametrizablesDS1
' and committed by one Actualizar call. Accounting accounts are gathered into one CuentasContables
' value and saved in a single call at the end. Steps run strictly in order with no rollback, so an
' exception part way through leaves earlier settings saved and later ones unsaved.
Imports BRANOTRA
Partial Public Class fConfiguracion
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Reads only the form's controls and returns nothing, so it expects them already loaded with
    ''' the current settings. Most numeric text boxes are guarded with IsNumeric, so a bad entry
    ''' keeps the previously stored value. txtNumMesesLimite and txtNumDigitosDocumento are
    ''' converted without a guard. ParentForm must be an fPrincipal for the skin step to succeed.
    ''' </summary>
    Private Sub ActualizarConfiguracion()
        ' Nothing written before a failure is undone, because each Actualiza and AsignaValorNodo
        ' call stands on its own.
        Try
            ' A combo with no selection is skipped, leaving the stored decimal count as it was.
            ' The selected item goes through CInt, so it must be an integer or numeric text.
            If Not IsNothing(cboDecimales.SelectedItem) Then
                EnlaceDatos.Comun.ActualizaNumDecimales(CInt(cboDecimales.SelectedItem))
            End If
            ' These editors follow the same skip-on-Nothing rule: only a non-Nothing EditValue is
            ' converted and saved, so clearing a combo never clears the stored setting.
            If Not IsNothing(cboSugerenciaCodigo.EditValue) Then EnlaceDatos.Comun.ActualizaSugerenciaCodigo(CInt(cboSugerenciaCodigo.EditValue))
            If Not IsNothing(cboFormaPagoPredeterClientes.EditValue) Then EnlaceDatos.Comun.ActualizaFormaPagoPredeterClientes(CInt(cboFormaPagoPredeterClientes.EditValue))
            If Not IsNothing(cboFormaPagoPredeterProveed.EditValue) Then EnlaceDatos.Comun.ActualizaFormaPagoPredeterProveed(CInt(cboFormaPagoPredeterProveed.EditValue))
            If Not IsNothing(cboFPTPV.EditValue) Then EnlaceDatos.Comun.ActualizaFPTPV(CInt(cboFPTPV.EditValue))
            If Not IsNothing(cboSugerenciaMovimientos.EditValue) Then EnlaceDatos.Comun.ActualizaSugerenciaMovimientos(CInt(cboSugerenciaMovimientos.EditValue))
            ' Check boxes always hold True or False, so these flags are written on every save with
            ' no guard.
            EnlaceDatos.Comun.ActualizaMantenimientoComplejo(chkMantenimientoComplejo.Checked)
            EnlaceDatos.Comun.ActualizaAgruparEfectos(chkAgruparEfectos.Checked)
            ' The skin name is written to the XML file first and then applied live through the
            ' parent form's DefaultLookAndFeel. The change therefore shows without a restart and
            ' is also remembered for the next start.
            GestionXML.AsignaValorNodo(Comun.DameRutaInstalacion, "Configuracion.agi", "Configuracion", "Apariencia", CStr(cboApariencia.EditValue))
            ' The cast needs this form to have an fPrincipal as ParentForm. If it does not, the
            ' call throws. The XML node was already written, so the new skin is stored but not
            ' shown, and every setting after this line is skipped on this save.
            CType(Me.ParentForm, fPrincipal).DefaultLookAndFeel1.LookAndFeel.SkinName = CStr(cboApariencia.EditValue)
            ' CStr of a Boolean stores the text True or False. The MatricialAV and MatricialFV
            ' nodes below store 1 or 0 instead, so code reading these nodes must expect each
            ' node's own format.
            GestionXML.AsignaValorNodo(Comun.DameRutaInstalacion, "Configuracion.agi", "Configuracion", "MostrarInicio", CStr(chkMostrarInicio.Checked))
            ' IsNumeric and CDec both follow the current culture, so the decimal separator the
            ' user types must match it. For example, abc fails the check and the stored margin
            ' stays unchanged, while 10 is saved as 10D.
            If IsNumeric(txtMargenInformes.Text) Then
                EnlaceDatos.Comun.ActualizaMargenInformes(CDec(txtMargenInformes.Text))
            End If
            ' Same guard as the margin: a non-numeric shipping VAT leaves the stored value
            ' unchanged instead of raising an error.
            If IsNumeric(txtIVAPortes.Text) Then
                EnlaceDatos.Comun.ActualizaIVAPortes(CDec(txtIVAPortes.Text))
            End If
            ' The email fields are trimmed and saved even when empty, so blanking a box clears
            ' that setting. The port is passed as trimmed text with no numeric check, unlike the
            ' margin and VAT values above.
            EnlaceDatos.Comun.ActualizaServidorEmail(Trim(txtServidorEmail.Text))
            EnlaceDatos.Comun.ActualizaUsuarioEmail(Trim(txtUsuarioEmail.Text))
            EnlaceDatos.Comun.ActualizaPasswordEmail(Trim(txtPasswordEmail.Text))
            EnlaceDatos.Comun.ActualizaAsuntoEmail(Trim(txtAsunto.Text))
            EnlaceDatos.Comun.ActualizaCuerpoEmail(Trim(txtCuerpo.Text))
            EnlaceDatos.Comun.ActualizaPuerto(Trim(txtPuerto.Text))
            ' Both flags are saved unconditionally on every call, like the other check boxes.
            EnlaceDatos.Comun.ActualizaSSL(chkSSL.Checked)
            EnlaceDatos.Comun.ActualizaPermitirStockNegativo(chkPermitirStockNegativo.Checked)
            ' The four location labels are trimmed and saved unconditionally, so an empty box
            ' stores an empty label.
            EnlaceDatos.Comun.ActualizaUbicacion1(Trim(txtUbicacion1.Text))
            EnlaceDatos.Comun.ActualizaUbicacion2(Trim(txtUbicacion2.Text))
            EnlaceDatos.Comun.ActualizaUbicacion3(Trim(txtUbicacion3.Text))
            EnlaceDatos.Comun.ActualizaUbicacion4(Trim(txtUbicacion4.Text))
            ' Guarded like the decimal fields: a non-numeric entry keeps the stored accounting
            ' digit count, and a numeric one is converted with CInt.
            If IsNumeric(Trim(txtDigitosContabilidad.Text)) Then
                EnlaceDatos.Comun.ActualizaDigitosContabilidad(CInt(Trim(txtDigitosContabilidad.Text)))
            End If
            ' These two conversions have no IsNumeric guard. Empty or non-numeric text makes CInt
            ' throw, which jumps to the Catch. The dot-matrix, taxonomy, printer, custom-field and
            ' account steps below are then not saved on that call.
            EnlaceDatos.Comun.ActualizaNumMesesLimite(CInt(Trim(txtNumMesesLimite.Text)))
            EnlaceDatos.Comun.ActualizaNumDigitosDocumento(CInt(Trim(txtNumDigitosDocumento.Text)))
            ' Each dot-matrix flag is persisted as 1 or 0 in the XML file and also set on Comun.
            ' The current session therefore uses the new value without rereading the file. Both
            ' branches write the node, so the file always reflects the check box after this step.
            If chkMatricialAV.Checked Then
                GestionXML.AsignaValorNodo(Comun.DameRutaInstalacion, "Configuracion.agi", "Configuracion", "MatricialAV", "1")
                Comun.MatricialAV = True
            Else
                GestionXML.AsignaValorNodo(Comun.DameRutaInstalacion, "Configuracion.agi", "Configuracion", "MatricialAV", "0")
                Comun.MatricialAV = False
            End If
            ' Same pattern as MatricialAV, for the FV flag and its own node and field.
            If chkMatricialFV.Checked Then
                GestionXML.AsignaValorNodo(Comun.DameRutaInstalacion, "Configuracion.agi", "Configuracion", "MatricialFV", "1")
                Comun.MatricialFV = True
            Else
                GestionXML.AsignaValorNodo(Comun.DameRutaInstalacion, "Configuracion.agi", "Configuracion", "MatricialFV", "0")
                Comun.MatricialFV = False
            End If
            ' The taxonomy on/off flag is saved on its own, whether or not the maximum below is
            ' numeric.
            EnlaceDatos.Comun.ActualizaTaxonomias(chkTaxonomia.Checked)
            If IsNumeric(txtMaxTaxonomias.Text) Then
                ' The maximum is clamped to the range 1 to 8 before saving. For example, 12 is
                ' stored as 8, 0 or any negative number as 1, and 5 as 5. CInt turns a fractional
                ' entry into an integer before the comparisons. Non-numeric text skips the whole
                ' block and keeps the stored maximum.
                If CInt(txtMaxTaxonomias.Text) > 8 Then
                    EnlaceDatos.Comun.ActualizaMaxTaxonomias(8)
                ElseIf CInt(txtMaxTaxonomias.Text) < 1 Then
                    EnlaceDatos.Comun.ActualizaMaxTaxonomias(1)
                Else
                    EnlaceDatos.Comun.ActualizaMaxTaxonomias(CInt(txtMaxTaxonomias.Text))
                End If
            End If
            EnlaceDatos.Comun.ActualizaLoteObligatorioMontaje(chkLoteObligatorioMontaje.Checked)
            ' The printer name comes from the combo's Text rather than its EditValue. It is
            ' trimmed, saved to the XML file and cached in Comun.ImpMatricial, so printing in this
            ' session uses it without rereading the file.
            GestionXML.AsignaValorNodo(Comun.DameRutaInstalacion, "Configuracion.agi", "Configuracion", "ImpMatricial", Trim(cboImpresoras.Text))
            Comun.ImpMatricial = Trim(cboImpresoras.Text)
            EnlaceDatos.Comun.ActualizaUsarPrecioUltimaCompra(chkPrecioUltimaCompra.Checked)
            ' Line navigation is both persisted and mirrored into
            ' EnlaceDatos.Comun.FacilitarNavegacion, so code reading that field sees the new value
            ' immediately.
            EnlaceDatos.Comun.ActualizaNavegacionLineas(chkFacilitarNavegacion.Checked)
            EnlaceDatos.Comun.FacilitarNavegacion = chkFacilitarNavegacion.Checked
            'Articulos parametrizables
            ParametrizablesDS1.CambiaTexto(1, 1, txtArticulo1.Text)
            ' Each CambiaTexto and CambiaActivo call takes a group number, a slot number from 1 to
            ' 10, and the label or active flag. Group 1 holds the article fields. Labels are
            ' passed untrimmed, unlike the general settings above.
            ParametrizablesDS1.CambiaTexto(1, 2, txtArticulo2.Text)
            ParametrizablesDS1.CambiaTexto(1, 3, txtArticulo3.Text)
            ParametrizablesDS1.CambiaTexto(1, 4, txtArticulo4.Text)
            ParametrizablesDS1.CambiaTexto(1, 5, txtArticulo5.Text)
            ParametrizablesDS1.CambiaTexto(1, 6, txtArticulo6.Text)
            ParametrizablesDS1.CambiaTexto(1, 7, txtArticulo7.Text)
            ParametrizablesDS1.CambiaTexto(1, 8, txtArticulo8.Text)
            ParametrizablesDS1.CambiaTexto(1, 9, txtArticulo9.Text)
            ParametrizablesDS1.CambiaTexto(1, 10, txtArticulo10.Text)
            ' Active flags for the same ten article slots. The slot numbers must match the text
            ' calls above so that label and flag refer to the same field.
            ParametrizablesDS1.CambiaActivo(1, 1, chkArticulo1.Checked)
            ParametrizablesDS1.CambiaActivo(1, 2, chkArticulo2.Checked)
            ParametrizablesDS1.CambiaActivo(1, 3, chkArticulo3.Checked)
            ParametrizablesDS1.CambiaActivo(1, 4, chkArticulo4.Checked)
            ParametrizablesDS1.CambiaActivo(1, 5, chkArticulo5.Checked)
            ParametrizablesDS1.CambiaActivo(1, 6, chkArticulo6.Checked)
            ParametrizablesDS1.CambiaActivo(1, 7, chkArticulo7.Checked)
            ParametrizablesDS1.CambiaActivo(1, 8, chkArticulo8.Checked)
            ParametrizablesDS1.CambiaActivo(1, 9, chkArticulo9.Checked)
            ParametrizablesDS1.CambiaActivo(1, 10, chkArticulo10.Checked)
            'Clientes parametrizable
            ParametrizablesDS1.CambiaTexto(2, 1, txtCliente1.Text)
            ' Group 2 uses the same ten-slot layout for customers. Its check boxes are named
            ' chkClientes while the text boxes are txtCliente, so the pairing is by slot number,
            ' not by name.
            ParametrizablesDS1.CambiaTexto(2, 2, txtCliente2.Text)
            ParametrizablesDS1.CambiaTexto(2, 3, txtCliente3.Text)
            ParametrizablesDS1.CambiaTexto(2, 4, txtCliente4.Text)
            ParametrizablesDS1.CambiaTexto(2, 5, txtCliente5.Text)
            ParametrizablesDS1.CambiaTexto(2, 6, txtCliente6.Text)
            ParametrizablesDS1.CambiaTexto(2, 7, txtCliente7.Text)
            ParametrizablesDS1.CambiaTexto(2, 8, txtCliente8.Text)
            ParametrizablesDS1.CambiaTexto(2, 9, txtCliente9.Text)
            ParametrizablesDS1.CambiaTexto(2, 10, txtCliente10.Text)
            ParametrizablesDS1.CambiaActivo(2, 1, chkClientes1.Checked)
            ParametrizablesDS1.CambiaActivo(2, 2, chkClientes2.Checked)
            ParametrizablesDS1.CambiaActivo(2, 3, chkClientes3.Checked)
            ParametrizablesDS1.CambiaActivo(2, 4, chkClientes4.Checked)
            ParametrizablesDS1.CambiaActivo(2, 5, chkClientes5.Checked)
            ParametrizablesDS1.CambiaActivo(2, 6, chkClientes6.Checked)
            ParametrizablesDS1.CambiaActivo(2, 7, chkClientes7.Checked)
            ParametrizablesDS1.CambiaActivo(2, 8, chkClientes8.Checked)
            ParametrizablesDS1.CambiaActivo(2, 9, chkClientes9.Checked)
            ParametrizablesDS1.CambiaActivo(2, 10, chkClientes10.Checked)
            'Proveedores parametrizables
            ParametrizablesDS1.CambiaTexto(3, 1, txtProveedor1.Text)
            ' Groups 3 to 10 repeat the layout in the order of the section comments: 3 suppliers,
            ' 4 orders, 5 sales delivery notes, 6 sales invoices, 7 purchase orders, 8 purchase
            ' delivery notes, 9 purchase invoices and 10 assemblies.
            ParametrizablesDS1.CambiaTexto(3, 2, txtProveedor2.Text)
            ParametrizablesDS1.CambiaTexto(3, 3, txtProveedor3.Text)
            ParametrizablesDS1.CambiaTexto(3, 4, txtProveedor4.Text)
            ParametrizablesDS1.CambiaTexto(3, 5, txtProveedor5.Text)
            ParametrizablesDS1.CambiaTexto(3, 6, txtProveedor6.Text)
            ParametrizablesDS1.CambiaTexto(3, 7, txtProveedor7.Text)
            ParametrizablesDS1.CambiaTexto(3, 8, txtProveedor8.Text)
            ParametrizablesDS1.CambiaTexto(3, 9, txtProveedor9.Text)
            ParametrizablesDS1.CambiaTexto(3, 10, txtProveedor10.Text)
            ParametrizablesDS1.CambiaActivo(3, 1, chkProveedor1.Checked)
            ParametrizablesDS1.CambiaActivo(3, 2, chkProveedor2.Checked)
            ParametrizablesDS1.CambiaActivo(3, 3, chkProveedor3.Checked)
            ParametrizablesDS1.CambiaActivo(3, 4, chkProveedor4.Checked)
            ParametrizablesDS1.CambiaActivo(3, 5, chkProveedor5.Checked)
            ParametrizablesDS1.CambiaActivo(3, 6, chkProveedor6.Checked)
            ParametrizablesDS1.CambiaActivo(3, 7, chkProveedor7.Checked)
            ParametrizablesDS1.CambiaActivo(3, 8, chkProveedor8.Checked)
            ParametrizablesDS1.CambiaActivo(3, 9, chkProveedor9.Checked)
            ParametrizablesDS1.CambiaActivo(3, 10, chkProveedor10.Checked)
            'Pedidos parametrizables
            ParametrizablesDS1.CambiaTexto(4, 1, txtPedido1.Text)
            ' Group 4. Adding a field here needs both a CambiaTexto and a CambiaActivo call with
            ' the same group and slot.
            ParametrizablesDS1.CambiaTexto(4, 2, txtPedido2.Text)
            ParametrizablesDS1.CambiaTexto(4, 3, txtPedido3.Text)
            ParametrizablesDS1.CambiaTexto(4, 4, txtPedido4.Text)
            ParametrizablesDS1.CambiaTexto(4, 5, txtPedido5.Text)
            ParametrizablesDS1.CambiaTexto(4, 6, txtPedido6.Text)
            ParametrizablesDS1.CambiaTexto(4, 7, txtPedido7.Text)
            ParametrizablesDS1.CambiaTexto(4, 8, txtPedido8.Text)
            ParametrizablesDS1.CambiaTexto(4, 9, txtPedido9.Text)
            ParametrizablesDS1.CambiaTexto(4, 10, txtPedido10.Text)
            ParametrizablesDS1.CambiaActivo(4, 1, chkPedido1.Checked)
            ParametrizablesDS1.CambiaActivo(4, 2, chkPedido2.Checked)
            ParametrizablesDS1.CambiaActivo(4, 3, chkPedido3.Checked)
            ParametrizablesDS1.CambiaActivo(4, 4, chkPedido4.Checked)
            ParametrizablesDS1.CambiaActivo(4, 5, chkPedido5.Checked)
            ParametrizablesDS1.CambiaActivo(4, 6, chkPedido6.Checked)
            ParametrizablesDS1.CambiaActivo(4, 7, chkPedido7.Checked)
            ParametrizablesDS1.CambiaActivo(4, 8, chkPedido8.Checked)
            ParametrizablesDS1.CambiaActivo(4, 9, chkPedido9.Checked)
            ParametrizablesDS1.CambiaActivo(4, 10, chkPedido10.Checked)
            'Albaranes de venta parametrizables
            ParametrizablesDS1.CambiaTexto(5, 1, txtAV1.Text)
            ' Group 5 reads the txtAV and chkAV controls, the same prefix as the MatricialAV
            ' dot-matrix setting saved earlier.
            ParametrizablesDS1.CambiaTexto(5, 2, txtAV2.Text)
            ParametrizablesDS1.CambiaTexto(5, 3, txtAV3.Text)
            ParametrizablesDS1.CambiaTexto(5, 4, txtAV4.Text)
            ParametrizablesDS1.CambiaTexto(5, 5, txtAV5.Text)
            ParametrizablesDS1.CambiaTexto(5, 6, txtAV6.Text)
            ParametrizablesDS1.CambiaTexto(5, 7, txtAV7.Text)
            ParametrizablesDS1.CambiaTexto(5, 8, txtAV8.Text)
            ParametrizablesDS1.CambiaTexto(5, 9, txtAV9.Text)
            ParametrizablesDS1.CambiaTexto(5, 10, txtAV10.Text)
            ParametrizablesDS1.CambiaActivo(5, 1, chkAV1.Checked)
            ParametrizablesDS1.CambiaActivo(5, 2, chkAV2.Checked)
            ParametrizablesDS1.CambiaActivo(5, 3, chkAV3.Checked)
            ParametrizablesDS1.CambiaActivo(5, 4, chkAV4.Checked)
            ParametrizablesDS1.CambiaActivo(5, 5, chkAV5.Checked)
            ParametrizablesDS1.CambiaActivo(5, 6, chkAV6.Checked)
            ParametrizablesDS1.CambiaActivo(5, 7, chkAV7.Checked)
            ParametrizablesDS1.CambiaActivo(5, 8, chkAV8.Checked)
            ParametrizablesDS1.CambiaActivo(5, 9, chkAV9.Checked)
            ParametrizablesDS1.CambiaActivo(5, 10, chkAV10.Checked)
            'Facturas de venta parametrizables
            ParametrizablesDS1.CambiaTexto(6, 1, txtFV1.Text)
            ' Group 6 reads the txtFV and chkFV controls, matching the MatricialFV prefix.
            ParametrizablesDS1.CambiaTexto(6, 2, txtFV2.Text)
            ParametrizablesDS1.CambiaTexto(6, 3, txtFV3.Text)
            ParametrizablesDS1.CambiaTexto(6, 4, txtFV4.Text)
            ParametrizablesDS1.CambiaTexto(6, 5, txtFV5.Text)
            ParametrizablesDS1.CambiaTexto(6, 6, txtFV6.Text)
            ParametrizablesDS1.CambiaTexto(6, 7, txtFV7.Text)
            ParametrizablesDS1.CambiaTexto(6, 8, txtFV8.Text)
            ParametrizablesDS1.CambiaTexto(6, 9, txtFV9.Text)
            ParametrizablesDS1.CambiaTexto(6, 10, txtFV10.Text)
            ParametrizablesDS1.CambiaActivo(6, 1, chkFV1.Checked)
            ParametrizablesDS1.CambiaActivo(6, 2, chkFV2.Checked)
            ParametrizablesDS1.CambiaActivo(6, 3, chkFV3.Checked)
            ParametrizablesDS1.CambiaActivo(6, 4, chkFV4.Checked)
            ParametrizablesDS1.CambiaActivo(6, 5, chkFV5.Checked)
            ParametrizablesDS1.CambiaActivo(6, 6, chkFV6.Checked)
            ParametrizablesDS1.CambiaActivo(6, 7, chkFV7.Checked)
            ParametrizablesDS1.CambiaActivo(6, 8, chkFV8.Checked)
            ParametrizablesDS1.CambiaActivo(6, 9, chkFV9.Checked)
            ParametrizablesDS1.CambiaActivo(6, 10, chkFV10.Checked)
            'Pedidos de compra parametrizables
            ParametrizablesDS1.CambiaTexto(7, 1, txtOC1.Text)
            ' Group 7 reads the txtOC and chkOC controls.
            ParametrizablesDS1.CambiaTexto(7, 2, txtOC2.Text)
            ParametrizablesDS1.CambiaTexto(7, 3, txtOC3.Text)
            ParametrizablesDS1.CambiaTexto(7, 4, txtOC4.Text)
            ParametrizablesDS1.CambiaTexto(7, 5, txtOC5.Text)
            ParametrizablesDS1.CambiaTexto(7, 6, txtOC6.Text)
            ParametrizablesDS1.CambiaTexto(7, 7, txtOC7.Text)
            ParametrizablesDS1.CambiaTexto(7, 8, txtOC8.Text)
            ParametrizablesDS1.CambiaTexto(7, 9, txtOC9.Text)
            ParametrizablesDS1.CambiaTexto(7, 10, txtOC10.Text)
            ParametrizablesDS1.CambiaActivo(7, 1, chkOC1.Checked)
            ParametrizablesDS1.CambiaActivo(7, 2, chkOC2.Checked)
            ParametrizablesDS1.CambiaActivo(7, 3, chkOC3.Checked)
            ParametrizablesDS1.CambiaActivo(7, 4, chkOC4.Checked)
            ParametrizablesDS1.CambiaActivo(7, 5, chkOC5.Checked)
            ParametrizablesDS1.CambiaActivo(7, 6, chkOC6.Checked)
            ParametrizablesDS1.CambiaActivo(7, 7, chkOC7.Checked)
            ParametrizablesDS1.CambiaActivo(7, 8, chkOC8.Checked)
            ParametrizablesDS1.CambiaActivo(7, 9, chkOC9.Checked)
            ParametrizablesDS1.CambiaActivo(7, 10, chkOC10.Checked)
            'Albaranes de compra parametrizables
            ParametrizablesDS1.CambiaTexto(8, 1, txtAC1.Text)
            ' Group 8 reads the txtAC and chkAC controls.
            ParametrizablesDS1.CambiaTexto(8, 2, txtAC2.Text)
            ParametrizablesDS1.CambiaTexto(8, 3, txtAC3.Text)
            ParametrizablesDS1.CambiaTexto(8, 4, txtAC4.Text)
            ParametrizablesDS1.CambiaTexto(8, 5, txtAC5.Text)
            ParametrizablesDS1.CambiaTexto(8, 6, txtAC6.Text)
            ParametrizablesDS1.CambiaTexto(8, 7, txtAC7.Text)
            ParametrizablesDS1.CambiaTexto(8, 8, txtAC8.Text)
            ParametrizablesDS1.CambiaTexto(8, 9, txtAC9.Text)
            ParametrizablesDS1.CambiaTexto(8, 10, txtAC10.Text)
            ParametrizablesDS1.CambiaActivo(8, 1, chkAC1.Checked)
            ParametrizablesDS1.CambiaActivo(8, 2, chkAC2.Checked)
            ParametrizablesDS1.CambiaActivo(8, 3, chkAC3.Checked)
            ParametrizablesDS1.CambiaActivo(8, 4, chkAC4.Checked)
            ParametrizablesDS1.CambiaActivo(8, 5, chkAC5.Checked)
            ParametrizablesDS1.CambiaActivo(8, 6, chkAC6.Checked)
            ParametrizablesDS1.CambiaActivo(8, 7, chkAC7.Checked)
            ParametrizablesDS1.CambiaActivo(8, 8, chkAC8.Checked)
            ParametrizablesDS1.CambiaActivo(8, 9, chkAC9.Checked)
            ParametrizablesDS1.CambiaActivo(8, 10, chkAC10.Checked)
            'Facturas de compra parametrizables
            ParametrizablesDS1.CambiaTexto(9, 1, txtFC1.Text)
            ' Group 9 reads the txtFC and chkFC controls.
            ParametrizablesDS1.CambiaTexto(9, 2, txtFC2.Text)
            ParametrizablesDS1.CambiaTexto(9, 3, txtFC3.Text)
            ParametrizablesDS1.CambiaTexto(9, 4, txtFC4.Text)
            ParametrizablesDS1.CambiaTexto(9, 5, txtFC5.Text)
            ParametrizablesDS1.CambiaTexto(9, 6, txtFC6.Text)
            ParametrizablesDS1.CambiaTexto(9, 7, txtFC7.Text)
            ParametrizablesDS1.CambiaTexto(9, 8, txtFC8.Text)
            ParametrizablesDS1.CambiaTexto(9, 9, txtFC9.Text)
            ParametrizablesDS1.CambiaTexto(9, 10, txtFC10.Text)
            ParametrizablesDS1.CambiaActivo(9, 1, chkFC1.Checked)
            ParametrizablesDS1.CambiaActivo(9, 2, chkFC2.Checked)
            ParametrizablesDS1.CambiaActivo(9, 3, chkFC3.Checked)
            ParametrizablesDS1.CambiaActivo(9, 4, chkFC4.Checked)
            ParametrizablesDS1.CambiaActivo(9, 5, chkFC5.Checked)
            ParametrizablesDS1.CambiaActivo(9, 6, chkFC6.Checked)
            ParametrizablesDS1.CambiaActivo(9, 7, chkFC7.Checked)
            ParametrizablesDS1.CambiaActivo(9, 8, chkFC8.Checked)
            ParametrizablesDS1.CambiaActivo(9, 9, chkFC9.Checked)
            ParametrizablesDS1.CambiaActivo(9, 10, chkFC10.Checked)
            'Montajes parametrizables
            ParametrizablesDS1.CambiaTexto(10, 1, txtMontaje1.Text)
            ' Group 10 is the last group and reads the assembly controls.
            ParametrizablesDS1.CambiaTexto(10, 2, txtMontaje2.Text)
            ParametrizablesDS1.CambiaTexto(10, 3, txtMontaje3.Text)
            ParametrizablesDS1.CambiaTexto(10, 4, txtMontaje4.Text)
            ParametrizablesDS1.CambiaTexto(10, 5, txtMontaje5.Text)
            ParametrizablesDS1.CambiaTexto(10, 6, txtMontaje6.Text)
            ParametrizablesDS1.CambiaTexto(10, 7, txtMontaje7.Text)
            ParametrizablesDS1.CambiaTexto(10, 8, txtMontaje8.Text)
            ParametrizablesDS1.CambiaTexto(10, 9, txtMontaje9.Text)
            ParametrizablesDS1.CambiaTexto(10, 10, txtMontaje10.Text)
            ParametrizablesDS1.CambiaActivo(10, 1, chkMontaje1.Checked)
            ParametrizablesDS1.CambiaActivo(10, 2, chkMontaje2.Checked)
            ParametrizablesDS1.CambiaActivo(10, 3, chkMontaje3.Checked)
            ParametrizablesDS1.CambiaActivo(10, 4, chkMontaje4.Checked)
            ParametrizablesDS1.CambiaActivo(10, 5, chkMontaje5.Checked)
            ParametrizablesDS1.CambiaActivo(10, 6, chkMontaje6.Checked)
            ParametrizablesDS1.CambiaActivo(10, 7, chkMontaje7.Checked)
            ParametrizablesDS1.CambiaActivo(10, 8, chkMontaje8.Checked)
            ParametrizablesDS1.CambiaActivo(10, 9, chkMontaje9.Checked)
            ParametrizablesDS1.CambiaActivo(10, 10, chkMontaje10.Checked)
            ' Commits the staged labels and flags in one call after all 200 CambiaTexto and
            ' CambiaActivo calls. Any new parametrizable call must be placed before it so it is
            ' part of this commit.
            ParametrizablesDS1.Actualizar()
            'Cargar las cuentas contables
            Dim cuentas As EnlaceDatos.Comun.CuentasContables
            ' Each account field is assigned only when its trimmed text is numeric, and the
            ' trimmed text itself is what gets assigned. A non-numeric or empty box leaves that
            ' field as cuentas started. The paired DH field takes its combo's Text with no check,
            ' so it is set on every save.
            If IsNumeric(Trim(txtTotalFacturaCargoVentas.Text)) Then
                cuentas.TotalFacturaCargo = Trim(txtTotalFacturaCargoVentas.Text)
            End If
            cuentas.TotalFacturaCargoDH = cboTotalFacturaCargoVentas.Text
            If IsNumeric(Trim(txtTotalFacturaAbonoVentas.Text)) Then
                cuentas.TotalFacturaAbono = Trim(txtTotalFacturaAbonoVentas.Text)
            End If
            cuentas.TotalFacturaAbonoDH = cboTotalFacturaAbonoVentas.Text
            If IsNumeric(Trim(txtDtoPPagoCargoVentas.Text)) Then
                cuentas.DtoPPagoCargo = Trim(txtDtoPPagoCargoVentas.Text)
            End If
            cuentas.DtoPPagoCargoDH = cboDtoPPagoCargoVentas.Text
            If IsNumeric(Trim(txtDtoPPagoAbonoVentas.Text)) Then
                cuentas.DtoPPagoAbono = Trim(txtDtoPPagoAbonoVentas.Text)
            End If
            cuentas.DtoPPagoAbonoDH = cboDtoPPagoAbonoVentas.Text
            If IsNumeric(Trim(txtRFinancieroCargoVentas.Text)) Then
                cuentas.RecargoFCargo = Trim(txtRFinancieroCargoVentas.Text)
            End If
            cuentas.RecargoFCargoDH = cboRFinancieroCargoVentas.Text
            If IsNumeric(Trim(txtRFinancieroAbonoVentas.Text)) Then
                cuentas.RecargoFAbono = Trim(txtRFinancieroAbonoVentas.Text)
            End If
            cuentas.RecargoFAbonoDH = cboRFinancieroAbonoVentas.Text
            ' On the sales side, bank charges exist only as a charge entry, with no matching abono
            ' field.
            If IsNumeric(Trim(txtGastoBancarioCargoVentas.Text)) Then
                cuentas.GastosBancarios = Trim(txtGastoBancarioCargoVentas.Text)
            End If
            cuentas.GastosBancariosDH = cboGastoBancarioCargoVentas.Text
            If IsNumeric(Trim(txtIVARepercutidoCargoVentas.Text)) Then
                cuentas.IVARepCargo = Trim(txtIVARepercutidoCargoVentas.Text)
            End If
            cuentas.IVARepCargoDH = cboIVARepercutidoCargoVentas.Text
            If IsNumeric(Trim(txtIVARepercutidoAbonoVentas.Text)) Then
                cuentas.IVARepAbono = Trim(txtIVARepercutidoAbonoVentas.Text)
            End If
            cuentas.IVARepAbonoDH = cboIVARepercutidoAbonoVentas.Text
            If IsNumeric(Trim(txtREquivalenciaCargoVentas.Text)) Then
                cuentas.RecargoECargo = Trim(txtREquivalenciaCargoVentas.Text)
            End If
            cuentas.RecargoECargoDH = cboREquivalenciaCargoVentas.Text
            If IsNumeric(Trim(txtREquivalenciaAbonoVentas.Text)) Then
                cuentas.RecargoEAbono = Trim(txtREquivalenciaAbonoVentas.Text)
            End If
            cuentas.RecargoEAbonoDH = cboREquivalenciaAbonoVentas.Text
            If IsNumeric(Trim(txtPortesCargoVentas.Text)) Then
                cuentas.PortesCargo = Trim(txtPortesCargoVentas.Text)
            End If
            cuentas.PortesCargoDH = cboPortesCargoVentas.Text
            If IsNumeric(Trim(txtPortesAbonoVentas.Text)) Then
                cuentas.PortesAbono = Trim(txtPortesAbonoVentas.Text)
            End If
            cuentas.PortesAbonoDH = cboPortesAbonoVentas.Text
            ' The same pattern fills the purchase-side fields, whose names carry Compra. Purchases
            ' have a withholding entry where sales have bank charges.
            If IsNumeric(Trim(txtTotalFacturaCargoCompras.Text)) Then
                cuentas.TotalFacturaCompraCargo = Trim(txtTotalFacturaCargoCompras.Text)
            End If
            cuentas.TotalFacturaCompraCargoDH = cboTotalFacturaCargoCompras.Text
            If IsNumeric(Trim(txtTotalFacturaAbonoCompras.Text)) Then
                cuentas.TotalFacturaCompraAbono = Trim(txtTotalFacturaAbonoCompras.Text)
            End If
            cuentas.TotalFacturaCompraAbonoDH = cboTotalFacturaAbonoCompras.Text
            If IsNumeric(Trim(txtDtoPPagoCargoCompras.Text)) Then
                cuentas.DtoPPagoCompraCargo = Trim(txtDtoPPagoCargoCompras.Text)
            End If
            cuentas.DtoPPagoCompraCargoDH = cboDtoPPagoCargoCompras.Text
            If IsNumeric(Trim(txtDtoPPagoAbonoCompras.Text)) Then
                cuentas.DtoPPagoCompraAbono = Trim(txtDtoPPagoAbonoCompras.Text)
            End If
            cuentas.DtoPPagoCompraAbonoDH = cboDtoPPagoAbonoCompras.Text
            If IsNumeric(Trim(txtRFinancieroCargoCompras.Text)) Then
                cuentas.RecargoFCompraCargo = Trim(txtRFinancieroCargoCompras.Text)
            End If
            cuentas.RecargoFCompraCargoDH = cboRFinancieroCargoCompras.Text
            If IsNumeric(Trim(txtRFinancieroAbonoCompras.Text)) Then
                cuentas.RecargoFCompraAbono = Trim(txtRFinancieroAbonoCompras.Text)
            End If
            cuentas.RecargoFCompraAbonoDH = cboRFinancieroAbonoCompras.Text
            ' Withholding exists only on the purchase side and only as a charge entry, mirroring
            ' the single bank-charges entry on sales.
            If IsNumeric(Trim(txtRetencionCargoCompras.Text)) Then
                cuentas.RetencionCompraCargo = Trim(txtRetencionCargoCompras.Text)
            End If
            cuentas.RetencionCompraCargoDH = cboRetencionCargoCompras.Text
            If IsNumeric(Trim(txtIVASoportadoCargoCompras.Text)) Then
                cuentas.IVASopCompraCargo = Trim(txtIVASoportadoCargoCompras.Text)
            End If
            cuentas.IVASopCompraCargoDH = cboIVASoportadoCargoCompras.Text
            If IsNumeric(Trim(txtIVASoportadoAbonoCompras.Text)) Then
                cuentas.IVASopCompraAbono = Trim(txtIVASoportadoAbonoCompras.Text)
            End If
            cuentas.IVASopCompraAbonoDH = cboIVASoportadoAbonoCompras.Text
            If IsNumeric(Trim(txtREquivalenciaCargoCompras.Text)) Then
                cuentas.RecargoECompraCargo = Trim(txtREquivalenciaCargoCompras.Text)
            End If
            cuentas.RecargoECompraCargoDH = cboREquivalenciaCargoCompras.Text
            If IsNumeric(Trim(txtREquivalenciaAbonoCompras.Text)) Then
                cuentas.RecargoECompraAbono = Trim(txtREquivalenciaAbonoCompras.Text)
            End If
            cuentas.RecargoECompraAbonoDH = cboREquivalenciaAbonoCompras.Text
            If IsNumeric(Trim(txtPortesCargoCompras.Text)) Then
                cuentas.PortesCompraCargo = Trim(txtPortesCargoCompras.Text)
            End If
            cuentas.PortesCompraCargoDH = cboPortesCargoCompras.Text
            If IsNumeric(Trim(txtPortesAbonoCompras.Text)) Then
                cuentas.PortesCompraAbono = Trim(txtPortesAbonoCompras.Text)
            End If
            cuentas.PortesCompraAbonoDH = cboPortesAbonoCompras.Text
            ' One call saves all 26 sales and 26 purchase fields gathered above. Fields skipped by
            ' a failed IsNumeric check are passed along with whatever value cuentas started with.
            EnlaceDatos.Comun.ActualizaCuentasContables(cuentas)
        Catch ex As Exception
            ' Rethrows the caught exception, so the caller must handle any failure from the steps
            ' above.
            Throw ex
        End Try
    End Sub

End Class
