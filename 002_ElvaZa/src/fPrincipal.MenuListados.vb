' Handlers for the main window's list, tool and export menu items. Most of them follow the same
' path: check a named user permission where needed, show a selection dialog or maintenance screen,
' and hand the chosen values to a Comun helper that opens a report, a form or an export. Every
' handler except the close-all one catches its own exceptions and shows them in a message box
' captioned with this form's text. The handlers touch shared state: the MDI children and
' XtraTabbedMdiManager1 pages, and the accounting connection string, which is saved both to the
' configuration file and to EnlaceDatos.Comun. The sales-invoice export builds an SQL filter from
' the dialog's values, loads FacturasVentaDS with it, and only then asks for the destination file.
Imports EnlaceDatos
Imports ClasesNegocio = ElvaZa
Imports System.IO
Imports System.Text
Imports BRANOTRA

Partial Public Class fPrincipal
    Inherits System.Windows.Forms.Form

#Region "   Menú"
    ''' <summary>
    ''' Opens the purchase delivery-note report for a range of dates or years that the user picks,
    ''' defaulting to the whole current year.
    ''' </summary>
    Private Sub miListadoAlbaranesCompra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miListadoAlbaranesCompra.Click
        Try
            ' The dialog starts on the current year's first and last day, in date mode, for
            ' purchases and the delivery-note type; the two literals are built in day/month/year
            ' order before CDate parses them.
            Dim mFacturacion As New fSeleccionDatosFacturacion(CDate("01/01/" & Date.Now.Year), CDate("31/12/" & Date.Now.Year), fSeleccionDatosListados.SeleccionFechasAños.Fechas, fSeleccionDatosListados.SeleccionComprasVentas.Compras, False, False, fSeleccionDatosFacturacion.Tipo.Albaran, False)
            ' Only an OK result opens the report, and Hasta gets " 23:59:59" appended so the upper
            ' bound covers all of that last day rather than stopping at its first instant.
            If mFacturacion.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' Muestro el informe en pantalla
                Comun.AbrirInformeAlbaranCompras(mFacturacion.Desde, mFacturacion.Hasta & " 23:59:59", mFacturacion.Años, mFacturacion.Sujetos, mFacturacion.FiltroFechasAños, Me, mFacturacion.CodigoDesde, mFacturacion.CodigoHasta)
            End If
        Catch ex As Exception
            ' Exceptions from the dialog or the report go to the shared message helper instead of
            ' propagating to the caller of the menu event.
            ClasesNegocio.Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Warehouse-stock report: family, subfamily and optional cut-off date come from the
    ''' fListadosAlmacen dialog.
    ''' </summary>
    Private Sub miListadoEstadoAlmacen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miListadoEstadoAlmacen.Click
        Try
            Dim mListado As New fListadosAlmacen
            ' The Excel choice is read straight from the dialog's chkExcel control after it
            ' closes, so that control must keep its name for this call to compile.
            If mListado.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' Muestro el informe en pantalla
                Comun.AbrirInformeEstadoAlmacen(mListado.IDFamilia, mListado.IDSubFamilia, mListado.AFecha, mListado.Fecha, Me, mListado.chkExcel.Checked)
            End If
        Catch ex As Exception
            ClasesNegocio.Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Warehouse movement history for one article, with each end of the date range optional.
    ''' </summary>
    Private Sub miListadoHistoricoMovimientos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miListadoHistoricoMovimientos.Click
        Try
            Dim mListado As New fListadoMovimientosAlmacen
            ' IIf adds the end-of-day suffix to Hasta only when TieneHasta is set; otherwise Hasta
            ' is passed unchanged, since the flag passed with it already marks it as unused.
            If mListado.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' Muestro el informe en pantalla
                Comun.AbrirInformeMovimientosAlmacen(mListado.IDArticulo, mListado.TieneDesde, mListado.Desde, mListado.TieneHasta, IIf(mListado.TieneHasta, mListado.Hasta & " 23:59:59", mListado.Hasta), Me)
            End If
        Catch ex As Exception
            ClasesNegocio.Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Profitability report for one assembly job the user picks from the assembly maintenance list.
    ''' </summary>
    Private Sub miRentabilidadDocMontaje_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miRentabilidadDocMontaje.Click
        Dim id As Integer
        Try
            Dim dts As New MontajesDS
            ' The dataset must be loaded before AbrirMantenimiento shows it, or the picker has
            ' nothing to list.
            dts.CargarMantenimiento()
            Dim res As ArrayList = Comun.AbrirMantenimiento(dts, Me.Text, False, True)
            ' An empty result (the picker closed with no choice) opens nothing; with several
            ' entries only the first is used.
            If res.Count > 0 Then
                ' CInt throws if the first entry is not numeric; the Catch below then shows only
                ' the exception message, not the shared helper's output.
                id = CInt(res(0))
                Comun.AbrirInformeRentabilidadLote(id, Me)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' The pending, settled and unpaid bill reports take no filters; the form is passed only as
    ''' owner.
    ''' </summary>
    Private Sub miListadoEfectosPendientes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miListadoEfectosPendientes.Click
        Try
            Comun.AbrirInformeEfectosPendientes(Me)
        Catch ex As Exception
            ClasesNegocio.Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub miListadoLiquidados_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miListadoLiquidados.Click
        Try
            Comun.AbrirInformeEfectosLiquidados(Me)
        Catch ex As Exception
            ClasesNegocio.Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub ListadoDeEfectosImpagadosToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListadoDeEfectosImpagadosToolStripMenuItem.Click
        Try
            Comun.AbrirInformeEfectosImpagados(Me)
        Catch ex As Exception
            ClasesNegocio.Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' The cash-register screen opens through OpenForm with True as the third argument, as the TPV
    ''' and configuration screens also do.
    ''' </summary>
    Private Sub miCajas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miCajas.Click
        Try
            Dim frm As New fCajas
            ClasesNegocio.Comun.OpenForm(frm, Me, True)
        Catch ex As Exception
            ClasesNegocio.Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub miVendedores_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miVendedores.Click
        Try
            ' The vendor dataset is loaded first and then edited in the maintenance screen; the
            ' result list it returns is not used here.
            Dim dtsTrapaso As New VendedoresDS
            dtsTrapaso.Cargar()
            ClasesNegocio.Comun.AbrirMantenimiento(dtsTrapaso, Me.Text, True, False)
        Catch ex As Exception
            ClasesNegocio.Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub miTPV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miTPV.Click
        Try
            Dim frm As New fTPV
            ClasesNegocio.Comun.OpenForm(frm, Me, True)
        Catch ex As Exception
            ClasesNegocio.Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Closes every MDI child; a child that cancels its own close stays open and the loop moves on.
    ''' </summary>
    Private Sub CloseAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseAllToolStripMenuItem.Click
        Try
            For Each c As Form In Me.MdiChildren
                c.Close()
            Next
        Catch ex As Exception
            ' Unlike the other handlers, this one rethrows, so an error here reaches the menu
            ' event's caller.
            Throw ex
        End Try
    End Sub

    Private Sub miCerrarTodoMenosActiva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miCerrarTodoMenosActiva.Click
        Try
            ' Walks from the last index down so that pages removed as their child closes do not
            ' shift the indices still to visit.
            For i As Integer = XtraTabbedMdiManager1.Pages.Count - 1 To 0 Step -1
                ' Reference comparison keeps only the page shown in front; every other page's
                ' child form is closed.
                If Not Object.ReferenceEquals(XtraTabbedMdiManager1.SelectedPage, XtraTabbedMdiManager1.Pages(i)) Then
                    XtraTabbedMdiManager1.Pages(i).MdiChild.Close()
                End If
            Next
        Catch ex As Exception
            ClasesNegocio.Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub miConfiguracion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miConfiguracion.Click
        Try
            Dim frm As New fConfiguracion
            ClasesNegocio.Comun.OpenForm(frm, Me, True)
        Catch ex As Exception
            ClasesNegocio.Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub miRealizarCopia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miRealizarCopia.Click
        Dim ret As String
        Try
            ' The permission is checked by its display name, so renaming the permission text
            ' breaks this check.
            If ClasesNegocio.Comun.UsuarioTienePermiso("Realizar Copia de Seguridad") Then
                ' CreaCopiaSeguridad returns the backup file path, or an empty string when it
                ' fails; this message is the only error report on that path.
                ret = ClasesNegocio.Comun.CreaCopiaSeguridad
                If ret <> String.Empty Then
                    MsgBox("Se ha creado una copia de seguridad en el fichero " & ret, MsgBoxStyle.OkOnly, Me.Text)
                Else
                    MsgBox("Se ha producido un error al crear la copia de seguridad." & vbCrLf & "Asegúrese de que la copia de seguridad se hace desde el ordenador servidor.", MsgBoxStyle.OkOnly, Me.Text)
                End If
            Else
                MsgBox("El usuario actual no tiene permisos para cargar la pantalla solicitada.", MsgBoxStyle.OkOnly, Me.Text)
            End If
        Catch ex As Exception
            ClasesNegocio.Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Restores a backup, which needs the permission and no open child forms, and then restarts the
    ''' application.
    ''' </summary>
    Private Sub miRestaurarCopia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miRestaurarCopia.Click
        Dim path As String
        Dim dlg As OpenFileDialog
        Try
            If ClasesNegocio.Comun.UsuarioTienePermiso("Restaurar Copia de Seguridad") Then
                ' Child forms are checked first so that no open screen still holds data from the
                ' database being replaced.
                If Not Me.TieneFormulariosAbiertos Then
                    path = ClasesNegocio.Comun.DameRutaCopiaSeguridad
                    dlg = New OpenFileDialog
                    dlg.Multiselect = False
                    ' The file dialog opens in the configured backup folder, but any file may be
                    ' picked.
                    dlg.InitialDirectory = path
                    If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
                        If dlg.FileName <> String.Empty Then
                            ' If the restore throws, the success message and the restart are
                            ' skipped and the exception is shown instead.
                            ClasesNegocio.Comun.RestauraCopiaSeguridad(dlg.FileName)
                            MsgBox("Copia de seguridad restaurada correctamente." & vbCrLf & "Es necesario reiniciar la aplicación para que los cambios tengan efecto.", MsgBoxStyle.OkOnly, Me.Text)
                            ' The restart follows the message, so the user sees it before the
                            ' application goes down.
                            ClasesNegocio.Comun.ReiniciarAplicacion()
                        End If
                    Else
                        ' Cancelling the dialog just leaves; the same as falling through, since
                        ' nothing follows.
                        Exit Sub
                    End If
                Else
                    MsgBox("No es posible realizar esta operación mientras haya formularios abiertos.", MsgBoxStyle.OkOnly, Me.Text)
                End If
            Else
                MsgBox("El usuario actual no tiene permisos para cargar la pantalla solicitada.", MsgBoxStyle.OkOnly, Me.Text)
            End If
        Catch ex As Exception
            ClasesNegocio.Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub


    ''' <summary>
    ''' Before the accounting export opens, the accounting connection string is checked and set up
    ''' again for as long as it is still judged wrong.
    ''' </summary>
    Private Sub ExportarPendientesAElnotraContabilidadToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportarPendientesAElnotraContabilidadToolStripMenuItem.Click
        Dim frm As fExportacionElnotraContabilidad
        Dim nuevacadena As String

        Try
            If ClasesNegocio.Comun.UsuarioTienePermiso("Exportar a Elnotra Contabilidad") Then

                ' Compruebo la cadena de conexión
                Do While ClasesNegocio.Comun.NecesitaConfiguracionCadenaConexion(Comun.DameCadenaConexionContabilidad)
                    ' Each failed check warns the user and asks for a new string; the loop repeats
                    ' until a string passes or the user gives a blank one.
                    MsgBox("La cadena de conexión es incorrecta. Se procederá a configurarla de nuevo.", MsgBoxStyle.OkOnly, Me.Text)
                    ' The literal passed to OpenBDDialog is only its starting value; what the user
                    ' confirms is returned.
                    nuevacadena = BaseDatos.OpenBDDialog("Provider=SQLOLEDB.1;Integrated Security=SSPI;Persist Security Info=False;Initial Catalog=ElnotraContabilidad;Data Source=localhost\SQLEXPRESS")
                    If Trim(nuevacadena) <> String.Empty Then
                        ' The new string is written to the Configuracion.agi node so later runs
                        ' keep it, and to EnlaceDatos.Comun so this run uses it.
                        GestionXML.AsignaValorNodo(ClasesNegocio.Comun.DameRutaInstalacion, "Configuracion.agi", "Configuracion", "CadenaConexionContabilidad", Trim(nuevacadena))
                        EnlaceDatos.Comun.CadenaConexionContabilidad = Trim(nuevacadena)
                    Else
                        ' A blank or cancelled entry abandons the export without opening its form.
                        Exit Sub
                    End If
                Loop

                ' The export form is modal, so this handler waits until it is closed.
                frm = New fExportacionElnotraContabilidad
                frm.ShowDialog()
            Else
                MsgBox("El usuario actual no tiene permisos para cargar la pantalla solicitada.", MsgBoxStyle.OkOnly, Me.Text)
            End If
        Catch ex As Exception
            ClasesNegocio.Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Exports pending journal entries and then subaccounts to files, and shows one combined result
    ''' message.
    ''' </summary>
    Private Sub ExportarPendientesAContaPlusToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportarPendientesAContaPlusToolStripMenuItem.Click
        Dim res, resdet As String
        Dim dtsAsientos As AsientosDS
        Dim dtsSubCuentas As SubCuentasDS
        Dim msg As StringBuilder

        Try
            If ClasesNegocio.Comun.UsuarioTienePermiso("Exportar a Contaplus") Then

                dtsAsientos = New AsientosDS()
                ' An empty return means there were no pending entries; otherwise it is the path of
                ' the file written.
                res = dtsAsientos.ExportacionAsientosPendientesContaPlus(ClasesNegocio.Comun.DameFicheroExportacionAsientos)

                ' Both outcomes are collected in one StringBuilder so the user sees a single
                ' message at the end.
                msg = New StringBuilder()

                If res <> String.Empty Then
                    msg.Append("Exportación de asientos realizada correctamente en: " & vbCrLf & res & vbCrLf & vbCrLf)
                Else
                    msg.Append("No hay asientos pendientes de exportar." & vbCrLf & vbCrLf)
                End If

                dtsSubCuentas = New SubCuentasDS()
                ' Runs whether or not any entries were exported; if the entry export throws, this
                ' step is skipped.
                resdet = dtsSubCuentas.ExportacionSubCuentasContaPlus(ClasesNegocio.Comun.DameFicheroExportacionSubCuentas)
                If resdet <> String.Empty Then
                    msg.Append("Exportacion de subcuentas realizada correctamente en: " & vbCrLf & resdet)
                Else
                    msg.Append("No hay subcuentas para exportar." & vbCrLf & vbCrLf)
                End If

                ' One message carries both results, for example the entry file path followed by
                ' "no subaccounts to export".
                MsgBox(msg.ToString, MsgBoxStyle.OkOnly, Me.Text)
            Else
                MsgBox("El usuario actual no tiene permisos para cargar la pantalla solicitada.", MsgBoxStyle.OkOnly, Me.Text)
            End If
        Catch ex As Exception
            ClasesNegocio.Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' The export, import and masters tool forms open through OpenForm with False as the third
    ''' argument.
    ''' </summary>
    Private Sub miExportacionArticulosTarifas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miExportacionArticulosTarifas.Click
        Try
            Dim frm As New fExportacionArticulos
            ClasesNegocio.Comun.OpenForm(frm, Me, False)
        Catch ex As Exception
            ClasesNegocio.Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub miImportacionArticulosTarifas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miImportacionArticulosTarifas.Click
        Try
            Dim frm As New fImportacionArticulos
            ClasesNegocio.Comun.OpenForm(frm, Me, False)
        Catch ex As Exception
            ClasesNegocio.Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub miCorreccionCuentas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miCorreccionCuentas.Click
        Try
            ' The user must confirm before the correction form opens, because the tool rewrites
            ' stored bank account, IBAN and BIC values.
            If MsgBox("Esta herramienta revisará todas las Cuentas Bancarias, códigos IBAN y códigos BIC almacenados en el sistema." & vbCrLf &
                      "Eliminará todos los carácteres no válidos (como espacios o guiones) e intentará rellenar los campos no informados." & vbCrLf &
                      "¿Desea continuar?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                Dim frm As New fCorreccionCuentas
                frm.ShowDialog()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub

    Private Sub miExportacionMaestros_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miExportacionMaestros.Click
        Try
            Dim frm As New fExportacionMaestros
            ClasesNegocio.Comun.OpenForm(frm, Me, False)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Exports sales invoices to an Excel file, filtered by a range of dates or by years, by
    ''' clients and by invoice codes.
    ''' </summary>
    Private Sub miExportacionFacturasVenta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miExportacionFacturasVenta.Click
        Dim mSelDatosFac As fSeleccionDatosFacturacion
        Dim filtro, subtitulofecha As String
        Dim dtsExp As FacturasVentaDS
        Dim f As Integer
        Dim dlg As OpenFileDialog
        Try
            ' The dialog defaults to the current month; DaysInMonth gives the last day, such as 29
            ' for a leap-year February.
            mSelDatosFac = New fSeleccionDatosFacturacion(New Date(Date.Today.Year, Date.Today.Month, 1), New Date(Date.Today.Year, Date.Today.Month, Date.DaysInMonth(Date.Today.Year, Date.Today.Month)), fSeleccionDatosListados.SeleccionFechasAños.Fechas, fSeleccionDatosListados.SeleccionComprasVentas.Ventas, False, False, fSeleccionDatosFacturacion.Tipo.Factura, False)
            If mSelDatosFac.ShowDialog = Windows.Forms.DialogResult.OK Then
                dtsExp = New FacturasVentaDS
                filtro = String.Empty
                subtitulofecha = String.Empty

                ' Genero el filtro según los parámetros seleccionados por el usuario
                If mSelDatosFac.FiltroFechasAños = fSeleccionDatosFacturacion.SeleccionFechasAños.Fechas Then
                    ' The subtitle names one month when both dates fall in the same month and
                    ' year, a month range with one year when only the year matches, and both
                    ' month-year pairs otherwise.
                    If mSelDatosFac.Desde.Month = mSelDatosFac.Hasta.Month And mSelDatosFac.Desde.Year = mSelDatosFac.Hasta.Year Then
                        subtitulofecha = Comun.DameMesTexto(mSelDatosFac.Desde.Month) & " " & mSelDatosFac.Desde.Year
                    ElseIf mSelDatosFac.Desde.Year = mSelDatosFac.Hasta.Year Then
                        ' For example, Desde in month 3 and Hasta in month 5 of the same year give
                        ' the text for month 3, " - ", the text for month 5, then the year.
                        subtitulofecha = Comun.DameMesTexto(mSelDatosFac.Desde.Month) & " - " & Comun.DameMesTexto(mSelDatosFac.Hasta.Month) & " " & mSelDatosFac.Desde.Date.Year
                    Else
                        subtitulofecha = Comun.DameMesTexto(mSelDatosFac.Desde.Month) & " " & mSelDatosFac.Desde.Year & " - " & Comun.DameMesTexto(mSelDatosFac.Hasta.Month) & " " & mSelDatosFac.Hasta.Date.Year
                    End If
                    ' The dates are written into the SQL literal in ISO 8601, whatever the
                    ' culture's date format. Hasta carries no time part here.
                    filtro = "Facturas_Venta.Fecha >= '" & EnlaceDatos.Comun.FechaSQL(mSelDatosFac.Desde) & "' AND Facturas_Venta.Fecha <= '" & EnlaceDatos.Comun.FechaSQL(mSelDatosFac.Hasta) & "'"
                Else
                    ' In year mode the subtitle lists the chosen years, with a comma and space
                    ' between each pair.
                    If mSelDatosFac.Años.Count = 1 Then
                        subtitulofecha = CStr(mSelDatosFac.Años(0))
                    Else
                        For f = 0 To mSelDatosFac.Años.Count - 1
                            If f <> 0 Then
                                subtitulofecha &= ", "
                            End If
                            subtitulofecha &= mSelDatosFac.Años(f)
                        Next
                    End If
                    ' The year filter takes the year list as an SQL IN list built by the BRANOTRA
                    ' helper.
                    filtro = "YEAR(Facturas_Venta.Fecha) IN (" & BRANOTRA.Comun.ArrayListToString(mSelDatosFac.Años) & ")"
                End If

                ' With no clients chosen no client condition is added, so every client's invoices
                ' stay in.
                If mSelDatosFac.Sujetos.Count > 0 Then
                    filtro &= " AND Facturas_Venta.ClienteID IN (" & EnlaceDatos.Comun.ArrayListToString(mSelDatosFac.Sujetos) & ")"
                End If

                ' Either bound of the code range may be given alone, giving an open-ended range; a
                ' bound that is empty after trimming adds no condition.
                If Trim(mSelDatosFac.CodigoDesde) <> String.Empty Or Trim(mSelDatosFac.CodigoHasta) <> String.Empty Then
                    ' Si hemos informado filtro por código de documento
                    If Trim(mSelDatosFac.CodigoDesde) <> String.Empty Then
                        ' Single quotes are doubled so that a code containing one stays inside the
                        ' SQL string literal.
                        filtro &= " AND Facturas_Venta.Codigo >= '" & Replace(Trim(mSelDatosFac.CodigoDesde), "'", "''") & "'"
                    End If
                    If Trim(mSelDatosFac.CodigoHasta) <> String.Empty Then
                        filtro &= " AND Facturas_Venta.Codigo <= '" & Replace(Trim(mSelDatosFac.CodigoHasta), "'", "''") & "'"
                    End If
                End If

                ' Obtengo los datos filtrados para exportar

                If dtsExp.Cargar(filtro, "Fecha") > 0 Then
                    ' Ahora pido la ruta de destino del fichero
                    dlg = New OpenFileDialog()
                    ' An open dialog serves as the save picker: with CheckFileExists off, a new
                    ' name may be typed, and DefaultExt adds .xls when no extension is given.
                    dlg.Filter = "Excel Files (*.xls)|*.xls"
                    dlg.CheckFileExists = False
                    dlg.DefaultExt = "xls"
                    dlg.Multiselect = False
                    ' Cancelling the file dialog ends the export silently, after the data has
                    ' already been loaded.
                    If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
                        If Trim(dlg.FileName) <> String.Empty Then
                            ' Ahora realizo la exportación del fichero
                            Comun.ExportacionExcelFacturasVenta(dlg.FileName, dtsExp, subtitulofecha)

                            ' The success message is shown only after
                            ' ExportacionExcelFacturasVenta returns without throwing.
                            MsgBox("Exportacion realizada correctamente", MsgBoxStyle.OkOnly, Me.Text)
                        End If
                    End If

                Else
                    ' Reached when Cargar returns zero rows for the built filter, before any file
                    ' is asked for.
                    MsgBox("No hay datos con los filtros seleccionados.", MsgBoxStyle.OkOnly, Me.Text)
                End If

            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub

#End Region

End Class
