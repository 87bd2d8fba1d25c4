' Partial main-window form that handles the tools, help and navigation-bar actions. The
' purchase-invoice export first asks for a date or year range and supplier or code limits. It
' builds an SQL filter and a caption from those choices, loads the matching invoices and passes
' them with the caption to ExportacionExcelFacturasCompra for the file the user picks. The other
' handlers open dialogs or child forms, runs a permission procedure, or sets the window up on
' load. Navigation links go through Comun.OpenForm with this form as owner, and most handlers
' report an exception in a message box titled with the form caption.
Imports EnlaceDatos.Comun
Imports EnlaceDatos
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports DevExpress.XtraNavBar

Partial Public Class fPrincipal
    Inherits System.Windows.Forms.Form

#Region "Facturas de Compra"


    ''' <summary>
    ''' Collects filter choices, turns them into a WHERE-style filter for FacturasCompraDS.Cargar
    ''' and a human-readable period caption, and writes the loaded rows to an Excel file chosen by
    ''' the user. Nothing is loaded or written if either dialog is cancelled.
    ''' </summary>
    Private Sub miExportacionFacturasCompra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miExportacionFacturasCompra.Click
        Try
            Dim f As fSeleccionDatosFacturacion
            Dim filtroFecha As String
            Dim filtro As String
            Dim ds As EnlaceDatos.FacturasCompraDS
            Dim k As Integer

            ' The dialog opens preset to the whole current month, from day 1 to Date.DaysInMonth
            ' for this month, in date-range mode and for purchases.
            f = New fSeleccionDatosFacturacion(New Date(Date.Today.Year, Date.Today.Month, 1), New Date(Date.Today.Year, Date.Today.Month, Date.DaysInMonth(Date.Today.Year, Date.Today.Month)), fSeleccionDatosListados.SeleccionFechasAños.Fechas, fSeleccionDatosListados.SeleccionComprasVentas.Compras, False, False, fSeleccionDatosFacturacion.Tipo.Factura, False)
            If f.ShowDialog = DialogResult.OK Then
                ds = New EnlaceDatos.FacturasCompraDS
                filtro = String.Empty
                filtroFecha = String.Empty

                ' The dialog returns either a date range or a list of years. Each mode produces
                ' both the caption (filtroFecha) and the base filter, and every later condition is
                ' appended with " AND ", so filtro is never empty past this block.
                If f.FiltroFechasAños = fSeleccionDatosFacturacion.SeleccionFechasAños.Fechas Then
                    ' A range inside a single month gets the caption "<month> <year>". A range
                    ' inside one year gets "<month> - <month> <year>". A range across years
                    ' carries both years.
                    If f.Desde.Month = f.Hasta.Month And f.Desde.Year = f.Hasta.Year Then
                        filtroFecha = Comun.DameMesTexto(f.Desde.Month) & " " & f.Desde.Year
                    Else
                        If f.Desde.Year = f.Hasta.Year Then
                            filtroFecha = Comun.DameMesTexto(f.Desde.Month) & " - " & Comun.DameMesTexto(f.Hasta.Month) & " " & f.Desde.Date.Year
                        Else
                            filtroFecha = Comun.DameMesTexto(f.Desde.Month) & " " & f.Desde.Year & " - " & Comun.DameMesTexto(f.Hasta.Month) & " " & f.Hasta.Date.Year
                        End If
                    End If
                    ' Both ends are inclusive and formatted with FechaSQL. Whether the last day
                    ' matches rows with a time part depends on how FechaSQL formats the date.
                    filtro = "Facturas_Compra.Fecha >= '" & EnlaceDatos.Comun.FechaSQL(f.Desde) & "' AND Facturas_Compra.Fecha <= '" & EnlaceDatos.Comun.FechaSQL(f.Hasta) & "'"
                Else
                    ' The year caption is the selected years joined with ", ". For example, three
                    ' years give "Y1, Y2, Y3". A single year is used as it is.
                    If f.Años.Count = 1 Then
                        filtroFecha = f.Años(0)
                    Else
                        For k = 0 To f.Años.Count - 1
                            If k <> 0 Then
                                filtroFecha = filtroFecha & ", "
                            End If
                            filtroFecha = filtroFecha & f.Años(k)
                        Next
                    End If
                    ' The years go into an SQL IN list. This line uses
                    ' BRANOTRA.Comun.ArrayListToString, while the supplier list below uses
                    ' EnlaceDatos.Comun's version.
                    filtro = "YEAR(Facturas_Compra.Fecha) IN (" & BRANOTRA.Comun.ArrayListToString(f.Años) & ")"
                End If

                ' An empty supplier selection adds no condition, so every supplier is included.
                If f.Sujetos.Count > 0 Then
                    filtro = filtro & " AND Facturas_Compra.ProveedorID IN (" & EnlaceDatos.Comun.ArrayListToString(f.Sujetos) & ")"
                End If


                ' Either code bound can be given alone, which leaves a one-sided range on Codigo.
                ' Blank or whitespace-only input adds nothing.
                If Trim(f.CodigoDesde) <> String.Empty Or Trim(f.CodigoHasta) <> String.Empty Then
                    ' Single quotes are doubled so the typed code stays inside its SQL string
                    ' literal.
                    If Trim(f.CodigoDesde) <> String.Empty Then filtro = filtro & " AND Facturas_Compra.Codigo >= '" & Replace(Trim(f.CodigoDesde), "'", "''") & "'"
                    If Trim(f.CodigoHasta) <> String.Empty Then filtro = filtro & " AND Facturas_Compra.Codigo <= '" & Replace(Trim(f.CodigoHasta), "'", "''") & "'"
                End If

                ' Cargar is given the filter and "Fecha" as the ordering. A result of zero rows
                ' skips the file dialog and shows the no-data message instead.
                If ds.Cargar(filtro, "Fecha") > 0 Then
                    Dim filedlg As OpenFileDialog
                    ' An OpenFileDialog is used as a save target. CheckFileExists is False so a
                    ' new file name can be typed, and the .xls extension is added when none is
                    ' given.
                    filedlg = New OpenFileDialog
                    filedlg.Filter = "Excel Files (*.xls)|*.xls"
                    filedlg.CheckFileExists = False
                    filedlg.DefaultExt = "xls"
                    filedlg.Multiselect = False

                    If filedlg.ShowDialog() = DialogResult.OK Then

                        If Trim(filedlg.FileName) <> String.Empty Then
                            ' The caption built above travels with the dataset, so the export can
                            ' label the period it covers.
                            ExportacionExcelFacturasCompra(filedlg.FileName, ds, filtroFecha)
                            MsgBox("Exportacion realizada correctamente", MsgBoxStyle.OkOnly, Me.Text)
                        End If

                    End If

                Else
                    MsgBox("No hay datos con los filtros seleccionados.", MsgBoxStyle.OkOnly, Me.Text)
                End If
            End If
        Catch ex As Exception
            ' Any failure while filtering, loading or exporting ends up in this message box, and
            ' nothing else is retried.
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub

#End Region

#Region "Importaciones"

    ''' <summary>
    ''' Which importer opens depends on the client type returned by DameTipoCliente. Only type 1 has
    ''' an importer here, and every other value shows an informational message.
    ''' </summary>
    Private Sub miImportacionDatos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miImportacionDatos.Click
        Try
            Select Case DameTipoCliente()
                Case 1
                    Dim f As fImportacionQuabeRa
                    f = New fImportacionQuabeRa
                    f.ShowDialog()
                Case Else
                    MsgBox("Esta instalación no tiene contemplado ningún tipo de Importación Externa.", MsgBoxStyle.OkOnly, Me.Text)
            End Select
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub

#End Region

#Region "Ayuda"

    Private Sub IndexToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IndexToolStripMenuItem.Click
        Try
            ' Process.Start opens the help file path from DameRutaArchivoAyuda with the program
            ' the system associates with it. A missing file or association raises an exception,
            ' which is shown to the user.
            Process.Start(DameRutaArchivoAyuda())
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub LogVersionesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogVersionesToolStripMenuItem.Click
        Dim f As fLog
        Try
            ' The version log text comes from the embedded resource LogVersiones and is shown in
            ' the generic fLog viewer with its own title.
            f = New fLog(My.Resources.LogVersiones, "Log Versiones")
            f.ShowDialog()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        Dim f As fAcercaDe
        Try
            f = New fAcercaDe
            f.ShowDialog()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Load sets the window caption, skin and start page, starts the tariff-update timer, and shows
    ''' or hides the debug and taxonomy menu items from configuration.
    ''' </summary>
    Private Sub fPrincipal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim f As fInicio
        Try
            ' The caption joins the product name, the company's registered name and the login of
            ' the current IDUsuario, so the window shows which company and user are active.
            Me.Text = My.Application.Info.ProductName & " - " & EnlaceDatos.EmpresaDS.DameRazonSocial & " / Login: " & UsuariosDS.DameLogin(IDUsuario)
            Me.DefaultLookAndFeel1.LookAndFeel.SkinName = Comun.Apariencia

            f = New fInicio
            ' VB's And evaluates both sides, so the permission check runs even when MostrarInicio
            ' is off. The start form opens only when both are true.
            If Comun.MostrarInicio And Comun.UsuarioTienePermiso(CType(f, Form)) Then
                Comun.OpenForm(f, Me, True)
            End If
            ngMaestros.Expanded = True
            ' The tariff-update timer starts only here, so updates begin once the main window has
            ' loaded.
            tmrActualizacionTarifas.Start()

            ' In debug mode the status bar shows the connection string and the debug menu is made
            ' visible.
            If Comun.Debug Then
                Me.ToolStripStatusLabel.Text = Comun.DameCadenaConexion()
                Me.miDebug.Visible = True
            End If

            ' The taxonomy menu item follows the DameTaxonomias setting in both directions, so its
            ' designer default does not matter.
            If EnlaceDatos.Comun.DameTaxonomias Then
                miTaxonomia.Visible = True
            Else
                miTaxonomia.Visible = False
            End If

            If EnlaceDatos.Comun.DameComportamiento = "Franquiciado" And Comun.Autentificacion = Comun.AutentificacionMode.Authentication_Mode_OnLine Then

            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub fPrincipal_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Try
            ' Closing the main window ends the whole application, including any child or modeless
            ' forms still open.
            Application.Exit()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub

    Private Sub Crea15000ArtículosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub miAñadeTodosPermisos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miAñadeTodosPermisos.Click
        Dim n As Integer

        Try
            ' ConsultaNonQuery returns the affected-row count from the AsignaPermisosAdmin
            ' procedure run for 'admin'. That count is reported as the number of permissions
            ' added.
            n = EnlaceDatos.Comun.ConsultaNonQuery("EXECUTE dbo.AsignaPermisosAdmin 'admin'")
            If n > 0 Then MsgBox("Añadidos " & n & " permisos", MsgBoxStyle.OkOnly, Me.Text) Else MsgBox("No se han añadido permisos.", MsgBoxStyle.OkOnly, Me.Text)

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub miTraspasoElnotraSolriRen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miTraspasoElnotraSolriRen.Click
        Dim cadena As String
        Try
            ' OpenBDDialog is seeded with a default connection string. An empty return means the
            ' user cancelled, and the transfer form is then not opened.
            cadena = BRANOTRA.BaseDatos.OpenBDDialog("Password=<password>;Persist Security Info=True;User ID=<user>;Initial Catalog=Elnotra;Data Source=localhost\SQLEXPRESS")
            If cadena <> String.Empty Then
                Dim f As fTraspasoElnotraSolriren
                f = New fTraspasoElnotraSolriren
                ' The transfer form needs the chosen connection string before it is shown, since
                ' this is the only place it receives it.
                f.CadenaConexion = cadena
                f.ShowDialog()
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the TPV form as a maximized MDI child, non-modal, with the caption fixed to "TPV".
    ''' </summary>
    Private Sub MostrarTPVToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim temp As fTPV
            temp = New fTPV
            temp.Text = "TPV"
            temp.MdiParent = Me
            temp.WindowState = FormWindowState.Maximized
            temp.Show()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub PruebasImpresionTicketToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' Opens the cash-close report for ID 1 with this form as owner.
            AbrirInformeCierreCaja(1, Me)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub miCreacionBDEjemplo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miCreacionBDEjemplo.Click
        Try
            Dim f As fCreacionBDDemo
            f = New fCreacionBDDemo
            f.ShowDialog()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Only the INICIO_2000 source has a transfer form here. Any other selected company type closes
    ''' the dialog without further action.
    ''' </summary>
    Private Sub TraspasoDatosEmpresaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TraspasoDatosEmpresaToolStripMenuItem.Click
        Dim f As fSelecEmpresaImportacion

        Try
            f = New fSelecEmpresaImportacion
            If f.ShowDialog = DialogResult.OK Then
                Select Case f.Empresa
                    Case fSelecEmpresaImportacion.EmpresaImportacion.INICIO_2000
                        Dim temp As fInicio2000
                        temp = New fInicio2000
                        temp.ShowDialog()
                End Select
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

#Region "Abrir formularios"

    ''' <summary>
    ''' Each navigation link creates a new instance of its form and passes it to Comun.OpenForm with
    ''' this form and True. Whatever reuse of an already open form or permission checking happens is
    ''' decided inside OpenForm.
    ''' </summary>
    Private Sub nbArticulos_LinkClicked(ByVal sender As Object, ByVal e As NavBarLinkEventArgs) Handles nbArticulos.LinkClicked
        Dim f As fArticulos
        Try
            f = New fArticulos
            Comun.OpenForm(f, Me, True)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub nbClientes_LinkClicked(ByVal sender As Object, ByVal e As NavBarLinkEventArgs) Handles nbClientes.LinkClicked
        Dim f As fClientes
        Try
            f = New fClientes
            Comun.OpenForm(f, Me, True)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub nbProveedores_LinkClicked(ByVal sender As Object, ByVal e As NavBarLinkEventArgs) Handles nbProveedores.LinkClicked
        Dim f As fProveedores
        Try
            f = New fProveedores
            Comun.OpenForm(f, Me, True)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub nbPedidos_LinkClicked(ByVal sender As Object, ByVal e As NavBarLinkEventArgs) Handles nbPedidos.LinkClicked
        Dim f As fPedidos
        Try
            f = New fPedidos
            Comun.OpenForm(f, Me, True)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub nbAlbaranesVentas_LinkClicked(ByVal sender As Object, ByVal e As NavBarLinkEventArgs) Handles nbAlbaranesVentas.LinkClicked
        Dim f As fAlbaranesVenta
        Try
            f = New fAlbaranesVenta
            Comun.OpenForm(f, Me, True)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub nbFacturasVenta_LinkClicked(ByVal sender As Object, ByVal e As NavBarLinkEventArgs) Handles nbFacturasVenta.LinkClicked
        Dim f As fFacturasVenta
        Try
            f = New fFacturasVenta
            Comun.OpenForm(f, Me, True)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub nbAbonosVentas_LinkClicked(ByVal sender As Object, ByVal e As NavBarLinkEventArgs) Handles nbAbonosVentas.LinkClicked
        Dim f As fAbonosVenta
        Try
            f = New fAbonosVenta
            Comun.OpenForm(f, Me, True)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub nbAlbaranadoAutomatico_LinkClicked(ByVal sender As Object, ByVal e As NavBarLinkEventArgs) Handles nbAlbaranadoAutomatico.LinkClicked
        Dim f As fAlbaranadoAutomatico
        Try
            f = New fAlbaranadoAutomatico
            Comun.OpenForm(f, Me, True)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub nbFacturacionAutomatica_LinkClicked(ByVal sender As Object, ByVal e As NavBarLinkEventArgs) Handles nbFacturacionAutomatica.LinkClicked
        Dim f As fFacturacionAutomatica
        Try
            f = New fFacturacionAutomatica
            Comun.OpenForm(f, Me, True)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub nbOrdenesCompra_LinkClicked(ByVal sender As Object, ByVal e As NavBarLinkEventArgs) Handles nbOrdenesCompra.LinkClicked
        Dim f As fOrdenesCompra
        Try
            f = New fOrdenesCompra
            Comun.OpenForm(f, Me, True)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub nbAlbaranesCompra_LinkClicked(ByVal sender As Object, ByVal e As NavBarLinkEventArgs) Handles nbAlbaranesCompra.LinkClicked
        Dim f As fAlbaranesCompra
        Try
            f = New fAlbaranesCompra
            Comun.OpenForm(f, Me, True)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub nbFacturasCompra_LinkClicked(ByVal sender As Object, ByVal e As NavBarLinkEventArgs) Handles nbFacturasCompra.LinkClicked
        Dim f As fFacturasCompra
        Try
            f = New fFacturasCompra
            Comun.OpenForm(f, Me, True)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub nbAbonosCompras_LinkClicked(ByVal sender As Object, ByVal e As NavBarLinkEventArgs) Handles nbAbonosCompras.LinkClicked
        Dim f As fAbonosCompra
        Try
            f = New fAbonosCompra
            Comun.OpenForm(f, Me, True)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub nbEstadoAlmacen_LinkClicked(ByVal sender As Object, ByVal e As NavBarLinkEventArgs) Handles nbEstadoAlmacen.LinkClicked
        Dim f As fAlmacen
        Try
            f = New fAlmacen
            Comun.OpenForm(f, Me, True)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub nbHojasCarga_LinkClicked(ByVal sender As Object, ByVal e As NavBarLinkEventArgs) Handles nbHojasCarga.LinkClicked
        Dim f As fHojasCarga
        Try
            f = New fHojasCarga
            Comun.OpenForm(f, Me, True)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub nbNecesidadAlmacen_LinkClicked(ByVal sender As Object, ByVal e As NavBarLinkEventArgs) Handles nbNecesidadAlmacen.LinkClicked
        Dim f As fNecesidadAlmacen
        Try
            f = New fNecesidadAlmacen
            Comun.OpenForm(f, Me, True)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub nbTraspasoMaterial_LinkClicked(ByVal sender As Object, ByVal e As NavBarLinkEventArgs) Handles nbTraspasoMaterial.LinkClicked
        Dim f As fTraspasosAlmacen
        Try
            f = New fTraspasosAlmacen
            Comun.OpenForm(f, Me, True)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub nbDocumentosTraspaso_LinkClicked(ByVal sender As Object, ByVal e As NavBarLinkEventArgs) Handles nbDocumentosTraspaso.LinkClicked
        Dim f As fDocumentosTraspaso
        Try
            f = New fDocumentosTraspaso
            Comun.OpenForm(f, Me, True)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub nbEfectos_LinkClicked(ByVal sender As Object, ByVal e As NavBarLinkEventArgs) Handles nbEfectos.LinkClicked
        Dim f As fEfectos
        Try
            f = New fEfectos
            Comun.OpenForm(f, Me, True)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub nbRemesas_LinkClicked(ByVal sender As Object, ByVal e As NavBarLinkEventArgs) Handles nbRemesas.LinkClicked
        Dim f As fRemesas
        Try
            f = New fRemesas
            Comun.OpenForm(f, Me, True)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub nbCierreEfectos_LinkClicked(ByVal sender As Object, ByVal e As NavBarLinkEventArgs) Handles nbCierreEfectos.LinkClicked
        Dim f As fCierreEfectos
        Try
            f = New fCierreEfectos
            Comun.OpenForm(f, Me, True)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

End Class
