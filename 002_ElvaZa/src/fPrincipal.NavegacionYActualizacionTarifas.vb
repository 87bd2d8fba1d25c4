' Handles the main form's navigation-bar and menu actions, and a timer-driven check for newer
' tariff files on an FTP server. Most navigation handlers open a child form or dialog; one first
' loops until the accounting connection string passes validation, and another runs two exports and
' combines their outcomes into one message. The tariff check picks the newest "Tarifas*.xml" by
' the eight characters after its seventh position and compares that date with the last recorded
' installation. If the user agrees, it downloads the file, hands it to an import dialog and
' deletes the local copy afterwards. The correction handlers rewrite each selected record's stored
' listing amount from its recomputed total.
Imports DevExpress.XtraBars
Imports BRANOTRA.ConversionesTipos
Imports EnlaceDatos.Comun
Imports EnlaceDatos.FacturasCompraDS
Imports EnlaceDatos.AsientosDS
Imports DevExpress.XtraEditors
Imports System.Text
Imports EnlaceDatos

Partial Public Class fPrincipal
    Inherits System.Windows.Forms.Form

#Region "Navigator Events"

    ''' <summary>
    ''' Opens the form through OpenForm with this form as owner; any failure is shown in a message
    ''' box and not propagated.
    ''' </summary>
    Private Sub nbAgrupacionEfectos_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbAgrupacionEfectos.LinkClicked
        Dim f As fAgrupacionEfectos

        Try
            f = New fAgrupacionEfectos
            OpenForm(f, Me, False)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub
    Private Sub nbExportarElnotra_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbExportarElnotra.LinkClicked
        Dim f As fExportacionElnotraContabilidad, txtConfig As String

        Try
            ' Permission is checked by its label text; without it only a message is shown and
            ' nothing opens.
            If UsuarioTienePermiso("Exportar a Elnotra Contabilidad") Then
                ' Repeats until NecesitaConfiguracionCadenaConexion accepts the current string.
                ' Each pass offers the connection dialog preloaded with a default string.
                Do While NecesitaConfiguracionCadenaConexion(DameCadenaConexionContabilidad)
                    MsgBox("La cadena de conexión es incorrecta. Se procederá a configurarla de nuevo.", , Me.Text)
                    txtConfig = BRANOTRA.BaseDatos.OpenBDDialog("Provider=SQLOLEDB.1;Integrated Security=SSPI;Persist Security Info=False;Initial Catalog=ElnotraContabilidad;Data Source=localhost\SQLEXPRESS")
                    ' A blank dialog result leaves the handler entirely, so the export form opens
                    ' only once the string is accepted.
                    If Trim(txtConfig) <> String.Empty Then
                        ' Writes the value both to the configuration file and to the shared
                        ' in-memory setting, so the saved and running values agree.
                        BRANOTRA.GestionXML.AsignaValorNodo(DameRutaInstalacion, "Configuracion.agi", "Configuracion", "CadenaConexionContabilidad", Trim(txtConfig))
                        EnlaceDatos.Comun.CadenaConexionContabilidad = Trim(txtConfig)
                    Else
                        Exit Sub
                    End If
                Loop
                f = New fExportacionElnotraContabilidad
                ' Shown modally, unlike the navigation forms opened through OpenForm.
                f.ShowDialog()
            Else
                MsgBox("El usuario actual no tiene permisos para cargar la pantalla solicitada.", , Me.Text)
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub
    Private Sub nbExportarPendiente_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbExportarPendiente.LinkClicked
        Dim strResultado01 As String, strResultado02 As String, asDS As AsientosDS, scDS As SubCuentasDS
        Dim sb As New StringBuilder

        Try
            asDS = New AsientosDS
            ' The export returns the output location, and an empty string is read as failure.
            strResultado01 = asDS.ExportacionAsientosPendientesContaPlus(DameFicheroExportacionAsientos)

            If strResultado01 <> String.Empty Then
                sb.Append("Exportación de asientos realizada correctamente en: " & vbCrLf & strResultado01 & vbCrLf & vbCrLf)
            Else
                sb.Append("Se produjo un error al exportar el fichero de asientos." & vbCrLf & vbCrLf)
            End If

            ' The subaccount export runs whatever the asientos export returned, and both results
            ' go into a single message.
            scDS = New SubCuentasDS
            strResultado02 = scDS.ExportacionSubCuentasContaPlus(DameFicheroExportacionSubCuentas)

            If strResultado02 <> String.Empty Then
                sb.Append("Exportacion de subcuentas realizada correctamente en: " & vbCrLf & strResultado02)
            Else
                sb.Append("Se produjo un error al exportar el fichero de subcuentas." & vbCrLf & vbCrLf)
            End If

            MsgBox(sb.ToString, , Me.Text)

        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region
#Region "Private Functions"

    ''' <summary>
    ''' Returns True when any MDI tab other than the start form is open. No pages gives False. One
    ''' page gives False only if its child's Name matches fInicio's. Two or more pages always give
    ''' True, even if one of them is the start form.
    ''' </summary>
    Private Function TieneFormulariosAbiertos() As Boolean

        Try
            Select Case XtraTabbedMdiManager1.Pages.Count()
                Case 0
                    Return False
                Case 1
                    If XtraTabbedMdiManager1.Pages(0).MdiChild.Name = fInicio.Name Then
                        Return False
                    Else
                        Return True
                    End If
                Case Else
                    Return True
            End Select
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Looks for a newer tariff file and, with the user's consent, imports it. Exceptions are only
    ''' logged, never shown, because a timer calls this method.
    ''' </summary>
    Private Sub CompruebaActualizacionTarifas()
        Dim strFichero As String = String.Empty, ftpActualizacion As BRANOTRA.FTPclient, ftpDir As BRANOTRA.FTPdirectory, x As Integer
        Dim blHayActualizacion As Boolean, strFechaUltimaInstalacion As String, i As fImportacionArticulos

        Try
            ftpActualizacion = New BRANOTRA.FTPclient(FTP, UsuarioFTP, PasswordFTP)
            ' The remote folder is built from the trimmed CentroIntranet value under
            ' /Intranet/…/Central.
            ftpActualizacion.CurrentDirectory = "/Intranet/" & Trim(CentroIntranet) & "/Central"

            ftpDir = ftpActualizacion.ListDirectoryDetail("")

            If Not IsNothing(ftpDir) Then
                ' Keeps the candidate whose characters 8–15, the eight after the seven-letter
                ' prefix, form the larger number. For example, "Tarifas00000002.xml" replaces
                ' "Tarifas00000001.xml". StartsWith is case-sensitive, and the extension is
                ' compared without its dot. Non-numeric characters make CLng throw, which ends in
                ' the logging catch.
                For x = 0 To ftpDir.Count - 1
                    If ftpDir.Item(x).NameOnly.StartsWith("Tarifas") And ftpDir.Item(x).Extension = "xml" Then
                        If strFichero <> String.Empty Then
                            If CLng(ftpDir.Item(x).Filename.Substring(7, 8)) > CLng(strFichero.Substring(7, 8)) Then
                                strFichero = ftpDir.Item(x).Filename
                            End If
                        Else
                            strFichero = ftpDir.Item(x).Filename
                        End If
                    End If
                Next
                blHayActualizacion = False
                ' Checked only when a candidate was found; otherwise the update flag stays False.
                If strFichero <> String.Empty Then
                    strFechaUltimaInstalacion = DameActualizacionTarifas()
                    ' With no recorded installation, any found file counts as an update. Otherwise
                    ' its date must be strictly later than the stored one, so an equal date is
                    ' skipped.
                    If strFechaUltimaInstalacion <> String.Empty Then
                        If StringToFecha(strFichero.Substring(7, 8)) > CDate(strFechaUltimaInstalacion) Then
                            blHayActualizacion = True
                        End If
                    Else
                        blHayActualizacion = True
                    End If
                End If
                If blHayActualizacion Then
                    ' Visualiza mensaje y si si, pide el fichero y lo visualiza.
                    If MsgBox("Hay una actualización de Artículos - Tarifas. ¿Desea actualizar la Base de Datos?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                        ' Descarga fichero.
                        ftpActualizacion.Download(strFichero, DameRutaInstalacion() & strFichero, True)
                        ' The import dialog receives the full local path of the downloaded file.
                        i = New fImportacionArticulos(DameRutaInstalacion() & strFichero)
                        i.ShowDialog()
                    End If
                End If
            End If
        Catch ex As Exception
            Logger.InsertaLog(ex)
        Finally
            ' This inner Try keeps a failed delete from raising out of Finally; the failure is
            ' only logged. When no file was chosen, the path is just the installation folder, and
            ' File.Exists returns False for a folder, so nothing is deleted.
            Try
                If System.IO.File.Exists(DameRutaInstalacion() & strFichero) Then
                    System.IO.File.Delete(DameRutaInstalacion() & strFichero)
                End If
            Catch ex As Exception
                Logger.InsertaLog(ex)
            End Try
        End Try
    End Sub

#End Region

    Private Sub tmrActualizacionTarifas_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrActualizacionTarifas.Tick
        Try
            ' Exceptions are logged here, so a failing check shows no dialog on each tick.
            CompruebaActualizacionTarifas()
        Catch ex As Exception
            Logger.InsertaLog(ex)
        End Try
    End Sub

#Region "Pruebas"

    Private Sub Pruebas1914XMLToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pruebas1914XMLToolStripMenuItem.Click
        Try

        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub


    Private Sub PruebasExportacionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PruebasExportacionToolStripMenuItem.Click
        Try

        Catch ex As Exception
            MsgBox(ex.Message, , Me.Text)
        End Try
    End Sub

    Private Sub PruebasTaxonomiaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PruebasTaxonomiaToolStripMenuItem.Click
        Dim tDS As TaxonesDS

        Try
            ' Empties the table and reseeds its identity so the test rows inserted next are
            ' numbered from 1 again.
            BRANOTRA.BaseDatos.ConsultaNonQuery("DELETE FROM Taxones", EnlaceDatos.Comun.CadenaConexion)
            BRANOTRA.BaseDatos.ConsultaNonQuery("DBCC CHECKIDENT(Taxones, RESEED, 0)", EnlaceDatos.Comun.CadenaConexion)

            tDS = New TaxonesDS()

            ' Inserts the test taxa into the table just emptied.
            tDS.AñadeTaxonesPruebas()

            MsgBox("Ok", , Me.Text)
        Catch ex As Exception
            MsgBox(ex.Message, , Me.Text)
        End Try


    End Sub

#End Region

#Region "Correciones"

    ''' <summary>
    ''' Lets the user choose sales invoices from the maintenance list. Each chosen one is reloaded
    ''' on its own, and ImporteSOLO_Listado is overwritten with row 0's TempImporteTotal.
    ''' </summary>
    Private Sub CorregirImporteFacturaVentasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CorregirImporteFacturaVentasToolStripMenuItem.Click
        Dim fvs As FacturasVentaDS, fvs2 As FacturasVentaDS, arrFacturas As ArrayList, x As Integer

        Try
            fvs = New FacturasVentaDS
            fvs.CargarMantenimiento()
            ' AbrirMantenimiento returns the selected keys, and each key is passed to Cargar in
            ' turn.
            arrFacturas = AbrirMantenimiento(fvs, Me.Text, False, True)
            For x = 0 To arrFacturas.Count - 1
                fvs2 = New FacturasVentaDS
                fvs2.Cargar(arrFacturas(x))
                ' The invariant culture keeps a dot as the decimal separator whatever the
                ' machine's locale, e.g. 1234,5 is written as 1234.5.
                BRANOTRA.BaseDatos.ConsultaNonQuery("UPDATE Facturas_Venta SET ImporteSOLO_Listado=" & Convert.ToString(fvs2.Facturas_Venta(0).TempImporteTotal, Globalization.CultureInfo.InvariantCulture) & " WHERE IDFacturaVenta=" & fvs2.Facturas_Venta(0).IDFacturaVenta, EnlaceDatos.Comun.CadenaConexion)
                ' A confirmation appears for every record. An exception stops the remaining
                ' records, but earlier updates stay.
                MsgBox("Grabación Realizada Correctamente.", , Me.Text)
            Next
        Catch ex As Exception
            MsgBox(ex.Message, , Me.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Same per-record rewrite as the sales-invoice handler, applied to Facturas_Compra keyed by
    ''' IDFacturaCompra.
    ''' </summary>
    Private Sub CorregirImporteFacturaComprasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CorregirImporteFacturaComprasToolStripMenuItem.Click
        Dim fcs As FacturasCompraDS, fcs2 As FacturasCompraDS, arrFacturas As ArrayList, x As Integer

        Try
            fcs = New FacturasCompraDS
            fcs.CargarMantenimiento()
            arrFacturas = AbrirMantenimiento(fcs, Me.Text, False, True)
            For x = 0 To arrFacturas.Count - 1
                fcs2 = New FacturasCompraDS
                fcs2.Cargar(arrFacturas(x))
                BRANOTRA.BaseDatos.ConsultaNonQuery("UPDATE Facturas_Compra SET ImporteSOLO_Listado=" & Convert.ToString(fcs2.Facturas_Compra(0).TempImporteTotal, Globalization.CultureInfo.InvariantCulture) & " WHERE IDFacturaCompra=" & fcs2.Facturas_Compra(0).IDFacturaCompra, EnlaceDatos.Comun.CadenaConexion)
                MsgBox("Grabación Realizada Correctamente.", , Me.Text)
            Next
        Catch ex As Exception
            MsgBox(ex.Message, , Me.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern for sales delivery notes; only this loader and the albaran handler below take
    ''' arguments for CargarMantenimiento.
    ''' </summary>
    Private Sub CorregirImporteAlbaranVentasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CorregirImporteAlbaranVentasToolStripMenuItem.Click
        Dim avs As AlbaranesVentaDS, avs2 As AlbaranesVentaDS, arrAlbaranes As ArrayList, x As Integer

        Try
            avs = New AlbaranesVentaDS
            avs.CargarMantenimiento("", False)
            arrAlbaranes = AbrirMantenimiento(avs, Me.Text, False, True)
            For x = 0 To arrAlbaranes.Count - 1
                avs2 = New AlbaranesVentaDS
                avs2.Cargar(arrAlbaranes(x))
                BRANOTRA.BaseDatos.ConsultaNonQuery("UPDATE Albaranes_Venta SET ImporteSOLO_Listado=" & Convert.ToString(avs2.Albaranes_Venta(0).TempImporteTotal, Globalization.CultureInfo.InvariantCulture) & " WHERE IDAlbaranVenta=" & avs2.Albaranes_Venta(0).IDAlbaranVenta, EnlaceDatos.Comun.CadenaConexion)
                MsgBox("Grabación Realizada Correctamente.", , Me.Text)
            Next
        Catch ex As Exception
            MsgBox(ex.Message, , Me.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern for purchase delivery notes, writing to Albaranes_Compra keyed by
    ''' IDAlbaranCompra.
    ''' </summary>
    Private Sub CorregirImporteAlbaranComprasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CorregirImporteAlbaranComprasToolStripMenuItem.Click
        Dim acs As AlbaranesCompraDS, acs2 As AlbaranesCompraDS, arrAlbaranes As ArrayList, x As Integer

        Try
            acs = New AlbaranesCompraDS
            acs.CargarMantenimiento("", False)
            arrAlbaranes = AbrirMantenimiento(acs, Me.Text, False, True)
            For x = 0 To arrAlbaranes.Count - 1
                acs2 = New AlbaranesCompraDS
                acs2.Cargar(arrAlbaranes(x))
                BRANOTRA.BaseDatos.ConsultaNonQuery("UPDATE Albaranes_Compra SET ImporteSOLO_Listado=" & Convert.ToString(acs2.Albaranes_Compra(0).TempImporteTotal, Globalization.CultureInfo.InvariantCulture) & " WHERE IDAlbaranCompra=" & acs2.Albaranes_Compra(0).IDAlbaranCompra, EnlaceDatos.Comun.CadenaConexion)
                MsgBox("Grabación Realizada Correctamente.", , Me.Text)
            Next
        Catch ex As Exception
            MsgBox(ex.Message, , Me.Text)
        End Try
    End Sub

#End Region

End Class
