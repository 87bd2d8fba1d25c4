' Builds Crystal Reports listings of orders (Pedidos) and sales delivery notes (Albaranes de
' Venta), and can instead send delivery notes as formatted text to the printer named by
' ImpMatricial. Each listing follows the same steps. It loads a typed dataset (PedidosDS or
' AlbaranesVentaDS) by ID list, by date range or by a SQL filter string, then fetches the .rpt
' through DameInforme. It applies margins and logos, binds the dataset and fills company
' parameters from EmpresaDS, then passes report and viewer form to OpenReport. Single-ID overloads
' wrap the ID in an ArrayList and delegate. For delivery notes, when MatricialAV is set and
' ForzarNoMatricial is false, each loaded note is paginated into a header, up to 26 line entries
' with carried totals, and a footer.
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports ElvaZa.EnlaceDatos
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports Microsoft.Office.Interop
Imports System.Text

Partial Public Class Comun

#Region "Pedidos"

    ''' <summary>
    ''' Delegating through a one-element list means a single order also takes the list overload's
    ''' one-ID path, where the viewer form gets the client's email and a PDF file name.
    ''' </summary>
    Public Overloads Shared Sub AbrirInformePedido(ByVal IDPedido As Integer, ByVal fMDI As fPrincipal)
        Try
            Dim liIDPedidos As New ArrayList
            liIDPedidos.Add(IDPedido)
            AbrirInformePedido(liIDPedidos, fMDI)

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' CargarListado returns a count, and only a positive count builds a viewer. With exactly one
    ''' ID, fPlantillaInforme is built with the client's email, a file name and the order code. With
    ''' more than one ID, the parameterless form is used.
    ''' </summary>
    Public Overloads Shared Sub AbrirInformePedido(ByVal IDPedidos As ArrayList, ByVal fMDI As fPrincipal)
        Try
            Dim Titulo As String = "Listado de Pedidos"

            Dim oPedidos As New PedidosDS()
            If oPedidos.CargarListado(IDPedidos) > 0 Then
                Dim Informe As fPlantillaInforme
                If IDPedidos.Count > 1 Then
                    Informe = New fPlantillaInforme
                Else
                    ' The email comes from the client that owns the order. The file name is the
                    ' trimmed order code plus ".pdf", so a code of "123" gives "123.pdf". The
                    ' untrimmed code is passed as the third argument.
                    Informe = New fPlantillaInforme(Trim(ClientesDS.DameEmail(PedidosDS.DameClienteID(IDPedidos(0)))), Trim(PedidosDS.DameCodigo(IDPedidos(0))) + ".pdf", PedidosDS.DameCodigo(IDPedidos(0)))
                End If
                ' The IsNothing check below treats a Nothing result as a failure to load the
                ' report file and shows a message instead of opening a viewer.
                Dim InformeRPT As ReportDocument = DameInforme("crPedidos.rpt")

                If Not IsNothing(InformeRPT) Then
                    ' Margins and logos go onto the report document before the data source and
                    ' parameters are set, the same order used in every overload here.
                    ConfiguraMargenInforme(InformeRPT)
                    AñadeLogos(InformeRPT, False)

                    InformeRPT.SetDataSource(oPedidos)

                    ' Each name passed to SetParameterValue must match a parameter field defined
                    ' in crPedidos.rpt. The values are read from EmpresaDS on every call, so
                    ' changes to company data show in the next report opened.
                    InformeRPT.SetParameterValue("NombreComercialEmpresa", EmpresaDS.DameNombreComercial)
                    InformeRPT.SetParameterValue("RazonSocialEmpresa", EmpresaDS.DameRazonSocial)
                    InformeRPT.SetParameterValue("DireccionEmpresa", EmpresaDS.DameDireccion)
                    InformeRPT.SetParameterValue("PoblacionEmpresa", EmpresaDS.DamePoblacion)
                    InformeRPT.SetParameterValue("CodPostalEmpresa", EmpresaDS.DameCodPostal)
                    InformeRPT.SetParameterValue("TelefonoEmpresa", EmpresaDS.DameTelefono1)
                    InformeRPT.SetParameterValue("FaxEmpresa", EmpresaDS.DameFax)
                    ' Passes the decimal setting from EnlaceDatos.Comun along with the company
                    ' data, as every report in this file does.
                    InformeRPT.SetParameterValue("NumDecimales", EnlaceDatos.Comun.DameNumDecimales)

                    ' The viewer receives the report before OpenReport runs, and OpenReport gets
                    ' the report, the form, the MDI parent and the title together.
                    Informe.CrystalReportViewer1.ReportSource = InformeRPT
                    OpenReport(InformeRPT, Informe, fMDI, Titulo)
                Else
                    MsgBox("Se ha producido un error al cargar el Fichero del Informe.", MsgBoxStyle.OkOnly, Titulo)
                End If
            Else
                MsgBox("No hay datos para mostrar en el informe.", MsgBoxStyle.OkOnly, Titulo)
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Desde and Hasta go to CargarListado as given, so how times and the end bound are treated is
    ''' decided by that call. This differs from the filter overload, which widens Hasta to the next
    ''' day. The parameterless form is always used, even if only one order matches.
    ''' </summary>
    Public Overloads Shared Sub AbrirInformePedido(ByVal Desde As Date, ByVal Hasta As Date, ByVal fMDI As fPrincipal)
        Try
            Dim Titulo As String = "Listado de Pedidos"

            Dim oPedidos As New PedidosDS()
            If oPedidos.CargarListado(Desde, Hasta) > 0 Then
                Dim Informe As New fPlantillaInforme()
                Dim InformeRPT As ReportDocument = DameInforme("crPedidos.rpt")

                If Not IsNothing(InformeRPT) Then
                    ConfiguraMargenInforme(InformeRPT)
                    AñadeLogos(InformeRPT, False)

                    InformeRPT.SetDataSource(oPedidos)

                    InformeRPT.SetParameterValue("NombreComercialEmpresa", EmpresaDS.DameNombreComercial)
                    InformeRPT.SetParameterValue("RazonSocialEmpresa", EmpresaDS.DameRazonSocial)
                    InformeRPT.SetParameterValue("DireccionEmpresa", EmpresaDS.DameDireccion)
                    InformeRPT.SetParameterValue("PoblacionEmpresa", EmpresaDS.DamePoblacion)
                    InformeRPT.SetParameterValue("CodPostalEmpresa", EmpresaDS.DameCodPostal)
                    InformeRPT.SetParameterValue("TelefonoEmpresa", EmpresaDS.DameTelefono1)
                    InformeRPT.SetParameterValue("FaxEmpresa", EmpresaDS.DameFax)
                    InformeRPT.SetParameterValue("NumDecimales", EnlaceDatos.Comun.DameNumDecimales)

                    Informe.CrystalReportViewer1.ReportSource = InformeRPT
                    OpenReport(InformeRPT, Informe, fMDI, Titulo)
                Else
                    MsgBox("Se ha producido un error al cargar el Fichero del Informe.", MsgBoxStyle.OkOnly, Titulo)
                End If
            Else
                MsgBox("No hay datos para mostrar en el informe.", MsgBoxStyle.OkOnly, Titulo)
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Builds a SQL condition string step by step: dates or years (chosen by FiltroFechasAños),
    ''' then clients, then code bounds. A part is prefixed with " AND " only when Filtro already
    ''' holds text. For example, a two-year list plus one client gives the YEAR(...) IN (...) part,
    ''' then AND, then the ClienteID IN (...) part.
    ''' </summary>
    Public Overloads Shared Sub AbrirInformePedido(ByVal Desde As Date, ByVal Hasta As Date, ByVal Años As ArrayList, ByVal Clientes As ArrayList, ByVal FiltroFechasAños As fSeleccionDatosListados.SeleccionFechasAños, ByVal fMDI As fPrincipal, ByVal CodigoDesde As String, ByVal CodigoHasta As String)
        Try
            Dim Titulo As String = "Listado de Pedidos"

            Dim oPedidos As New PedidosDS()
            Dim Filtro As String = ""
            If FiltroFechasAños = fSeleccionDatosListados.SeleccionFechasAños.Fechas Then
                ' Desde and Hasta go in as the days they name, and the range runs
                ' up to the start of the day after Hasta.
                Filtro = " Pedidos.FechaAlta >= '" & EnlaceDatos.Comun.FechaSQL(Desde.Date) & "' AND Pedidos.FechaAlta < '" & EnlaceDatos.Comun.FechaSQL(Hasta.Date.AddDays(1)) & "'"
            Else
                ' In years mode an empty list adds no date condition at all, so orders from every
                ' year qualify.
                If Años.Count > 0 Then
                    Filtro = " YEAR(Pedidos.FechaAlta) IN (" & EnlaceDatos.Comun.ArrayListToString(Años) & ")"
                End If
            End If
            If Clientes.Count > 0 Then
                If Filtro <> String.Empty Then
                    Filtro += " AND "
                End If
                ' The client list is inserted as whatever text ArrayListToString produces,
                ' directly inside the IN clause.
                Filtro += " ClienteID IN (" & EnlaceDatos.Comun.ArrayListToString(Clientes) & ")"
            End If

            'Códigos
            If Trim(CodigoDesde) <> String.Empty Or Trim(CodigoHasta) <> String.Empty Then
                ' Code bounds are compared as strings, so ordering is by text: "10" comes before
                ' "9". Doubling single quotes keeps a quote in the code inside the SQL literal.
                ' Either bound may be given alone, giving an open-ended range.
                If Trim(CodigoDesde) <> String.Empty Then
                    If Filtro <> String.Empty Then
                        Filtro += " AND "
                    End If
                    Filtro += " Pedidos.Codigo >= '" + Trim(CodigoDesde).Replace("'", "''") + "'"
                End If

                If Trim(CodigoHasta) <> String.Empty Then
                    If Filtro <> String.Empty Then
                        Filtro += " AND "
                    End If
                    Filtro += " Pedidos.Codigo <= '" + Trim(CodigoHasta).Replace("'", "''") + "'"
                End If
            End If

            ' Filtro may be empty here when no date, year, client or code criterion was chosen.
            If oPedidos.CargarListado(Filtro, "") > 0 Then
                Dim Informe As New fPlantillaInforme()
                Dim InformeRPT As ReportDocument = DameInforme("crPedidos.rpt")

                If Not IsNothing(InformeRPT) Then
                    ConfiguraMargenInforme(InformeRPT)
                    AñadeLogos(InformeRPT, False)

                    InformeRPT.SetDataSource(oPedidos)

                    InformeRPT.SetParameterValue("NombreComercialEmpresa", EmpresaDS.DameNombreComercial)
                    InformeRPT.SetParameterValue("RazonSocialEmpresa", EmpresaDS.DameRazonSocial)
                    InformeRPT.SetParameterValue("DireccionEmpresa", EmpresaDS.DameDireccion)
                    InformeRPT.SetParameterValue("PoblacionEmpresa", EmpresaDS.DamePoblacion)
                    InformeRPT.SetParameterValue("CodPostalEmpresa", EmpresaDS.DameCodPostal)
                    InformeRPT.SetParameterValue("TelefonoEmpresa", EmpresaDS.DameTelefono1)
                    InformeRPT.SetParameterValue("FaxEmpresa", EmpresaDS.DameFax)
                    InformeRPT.SetParameterValue("NumDecimales", EnlaceDatos.Comun.DameNumDecimales)

                    Informe.CrystalReportViewer1.ReportSource = InformeRPT
                    OpenReport(InformeRPT, Informe, fMDI, Titulo)
                Else
                    MsgBox("Se ha producido un error al cargar el Fichero del Informe.", MsgBoxStyle.OkOnly, Titulo)
                End If
            Else
                MsgBox("No hay datos para mostrar en el informe.", MsgBoxStyle.OkOnly, Titulo)
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region

#Region "Albaranes de Venta"

    ''' <summary>
    ''' ForzarNoMatricial is passed through unchanged, so the single-ID call follows the same
    ''' report-or-printer choice as the list overload.
    ''' </summary>
    Public Overloads Shared Sub AbrirInformeAlbaranVentas(ByVal IDAlbaran As Integer, ByVal fMDI As fPrincipal, ByVal ForzarNoMatricial As Boolean)
        Try
            Dim liIDs As New ArrayList
            liIDs.Add(IDAlbaran)
            AbrirInformeAlbaranVentas(liIDs, fMDI, ForzarNoMatricial)

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Loads the notes by ID, then chooses between the Crystal report and per-note text printing.
    ''' With one ID, the viewer form gets the client's email and a file name built from the note
    ''' code, as in the order listing.
    ''' </summary>
    Public Overloads Shared Sub AbrirInformeAlbaranVentas(ByVal IDAlbaranes As ArrayList, ByVal fMDI As fPrincipal, ByVal ForzarNoMatricial As Boolean)
        Try
            Dim Titulo As String = "Listado de Albaranes de Venta"

            Dim oAlbaranes As New AlbaranesVentaDS()
            If oAlbaranes.CargarListado(IDAlbaranes) > 0 Then
                ' The report path runs when the shared MatricialAV flag is off or the caller
                ' forces it; otherwise no viewer is created and each note goes to the printer.
                If Not MatricialAV Or ForzarNoMatricial Then
                    Dim Informe As fPlantillaInforme
                    If IDAlbaranes.Count > 1 Then
                        Informe = New fPlantillaInforme
                    Else
                        Informe = New fPlantillaInforme(Trim(ClientesDS.DameEmail(AlbaranesVentaDS.DameClienteID(IDAlbaranes(0)))), Trim(AlbaranesVentaDS.DameCodigo(IDAlbaranes(0))) + ".pdf", AlbaranesVentaDS.DameCodigo(IDAlbaranes(0)))
                    End If

                    Dim InformeRPT As ReportDocument = DameInforme("crAlbaranesVenta.rpt")

                    If Not IsNothing(InformeRPT) Then
                        ConfiguraMargenInforme(InformeRPT)
                        AñadeLogos(InformeRPT, False)

                        InformeRPT.SetDataSource(oAlbaranes)

                        InformeRPT.SetParameterValue("RazonSocialEmpresa", EmpresaDS.DameRazonSocial)
                        InformeRPT.SetParameterValue("NombreComercialEmpresa", EmpresaDS.DameNombreComercial)
                        InformeRPT.SetParameterValue("DireccionEmpresa", EmpresaDS.DameDireccion)
                        InformeRPT.SetParameterValue("PoblacionEmpresa", EmpresaDS.DamePoblacion)
                        InformeRPT.SetParameterValue("CodPostalEmpresa", EmpresaDS.DameCodPostal)
                        InformeRPT.SetParameterValue("TelefonoEmpresa", EmpresaDS.DameTelefono1)
                        InformeRPT.SetParameterValue("FaxEmpresa", EmpresaDS.DameFax)
                        InformeRPT.SetParameterValue("NumDecimales", EnlaceDatos.Comun.DameNumDecimales)

                        Informe.CrystalReportViewer1.ReportSource = InformeRPT
                        OpenReport(InformeRPT, Informe, fMDI, Titulo)
                    Else
                        MsgBox("Se ha producido un error al cargar el Fichero del Informe.", MsgBoxStyle.OkOnly, Titulo)
                    End If
                Else
                    ' Walks the header rows actually loaded into the dataset, not the IDAlbaranes
                    ' list, and prints one complete note with its own pages for each row.
                    For i As Integer = 0 To oAlbaranes.Albaranes_Venta.Count - 1
                        ImprimeAlbaranMatricial(oAlbaranes, oAlbaranes.Albaranes_Venta(i).IDAlbaranVenta)
                    Next
                End If
            Else
                MsgBox("No hay datos para mostrar en el informe.", MsgBoxStyle.OkOnly, Titulo)
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same filter scheme as the order listing, applied to the Albaranes_Venta columns.
    ''' After loading, the same choice is made between the report and per-note printing.
    ''' </summary>
    Public Overloads Shared Sub AbrirInformeAlbaranVentas(ByVal Desde As Date, ByVal Hasta As Date, ByVal Años As ArrayList, ByVal Clientes As ArrayList, ByVal FiltroFechasAños As fSeleccionDatosListados.SeleccionFechasAños, ByVal fMDI As fPrincipal, ByVal ForzarNoMatricial As Boolean, ByVal CodigoDesde As String, ByVal CodigoHasta As String)
        Try
            Dim Titulo As String = "Listado de Albaranes de Venta"

            Dim oAlbaranes As New AlbaranesVentaDS()
            Dim Filtro As String = ""
            If FiltroFechasAños = fSeleccionDatosListados.SeleccionFechasAños.Fechas Then
                ' Using a strict less-than against the start of the day after Hasta includes notes
                ' created at any time on the Hasta day itself.
                Filtro = " Albaranes_Venta.FechaAlta >= '" & EnlaceDatos.Comun.FechaSQL(Desde.Date) & "' AND Albaranes_Venta.FechaAlta < '" & EnlaceDatos.Comun.FechaSQL(Hasta.Date.AddDays(1)) & "'"
            Else
                If Años.Count > 0 Then
                    Filtro = " YEAR(Albaranes_Venta.FechaAlta) IN (" & EnlaceDatos.Comun.ArrayListToString(Años) & ")"
                End If
            End If

            If Clientes.Count > 0 Then
                If Filtro <> String.Empty Then
                    Filtro += " AND "
                End If
                Filtro += " ClienteID IN (" & EnlaceDatos.Comun.ArrayListToString(Clientes) & ")"
            End If

            'Códigos
            If Trim(CodigoDesde) <> String.Empty Or Trim(CodigoHasta) <> String.Empty Then
                If Trim(CodigoDesde) <> String.Empty Then
                    If Filtro <> String.Empty Then
                        Filtro += " AND "
                    End If
                    Filtro += " Albaranes_Venta.Codigo >= '" + Trim(CodigoDesde).Replace("'", "''") + "'"
                End If

                If Trim(CodigoHasta) <> String.Empty Then
                    If Filtro <> String.Empty Then
                        Filtro += " AND "
                    End If
                    Filtro += " Albaranes_Venta.Codigo <= '" + Trim(CodigoHasta).Replace("'", "''") + "'"
                End If
            End If

            ' Filtro may be empty when no criterion was chosen.
            If oAlbaranes.CargarListado(Filtro, "") > 0 Then
                If Not MatricialAV Or ForzarNoMatricial Then
                    Dim Informe As New fPlantillaInforme()
                    Dim InformeRPT As ReportDocument = DameInforme("crAlbaranesVenta.rpt")

                    If Not IsNothing(InformeRPT) Then
                        ConfiguraMargenInforme(InformeRPT)
                        AñadeLogos(InformeRPT, False)

                        InformeRPT.SetDataSource(oAlbaranes)

                        InformeRPT.SetParameterValue("RazonSocialEmpresa", EmpresaDS.DameRazonSocial)
                        InformeRPT.SetParameterValue("NombreComercialEmpresa", EmpresaDS.DameNombreComercial)
                        InformeRPT.SetParameterValue("DireccionEmpresa", EmpresaDS.DameDireccion)
                        InformeRPT.SetParameterValue("PoblacionEmpresa", EmpresaDS.DamePoblacion)
                        InformeRPT.SetParameterValue("CodPostalEmpresa", EmpresaDS.DameCodPostal)
                        InformeRPT.SetParameterValue("TelefonoEmpresa", EmpresaDS.DameTelefono1)
                        InformeRPT.SetParameterValue("FaxEmpresa", EmpresaDS.DameFax)
                        InformeRPT.SetParameterValue("NumDecimales", EnlaceDatos.Comun.DameNumDecimales)

                        Informe.CrystalReportViewer1.ReportSource = InformeRPT
                        OpenReport(InformeRPT, Informe, fMDI, Titulo)
                    Else
                        MsgBox("Se ha producido un error al cargar el Fichero del Informe.", MsgBoxStyle.OkOnly, Titulo)
                    End If
                Else
                    For i As Integer = 0 To oAlbaranes.Albaranes_Venta.Count - 1
                        ImprimeAlbaranMatricial(oAlbaranes, oAlbaranes.Albaranes_Venta(i).IDAlbaranVenta)
                    Next
                End If
            Else
                MsgBox("No hay datos para mostrar en el informe.", MsgBoxStyle.OkOnly, Titulo)
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Shared Function ImprimeAlbaranMatricial(ByVal oAlbaranes As AlbaranesVentaDS, ByVal IDAlbaran As Integer)
        Try
            Dim Pagina As Integer = 1
            Dim ImporteTotal As Decimal = 0
            ImprimeCabeceraAlbaranMatricial(oAlbaranes, IDAlbaran, Pagina)

            Dim LineasApunte As New ArrayList
            ' Select returns this note's lines from the dataset's line table in the order it
            ' yields them, since no sort expression is given.
            Dim lineas() As DataRow = oAlbaranes.Albaranes_Venta_Lineas.Select("AlbaranVentaID=" + IDAlbaran.ToString)

            For j As Integer = 0 To lineas.Length - 1
                Dim drLinea As AlbaranesVentaDS.Albaranes_Venta_LineasRow = lineas(j)
                If LineasApunte.Count < 26 Then
                    '1)Metemos la línea
                    Dim Linea As New InfoLineaMatricial()
                    Linea.Tipo = TipoLineaMatricial.LineaAlbaran
                    Linea.IDLinea = drLinea.IDAlbaranVentaLinea
                    LineasApunte.Add(Linea)
                    ' ImporteTotal accumulates each line's TempNeto and is never reset, so every
                    ' SumaYSigue and SumaAnterior shows the running total of all earlier pages.
                    ImporteTotal += drLinea.TempNeto
                Else
                    ' A full page always breaks, and the current line goes on the next page.
                    If LineasApunte.Count >= 26 Then
                        '1)Insertar linea en blanco o linea de total
                        Dim Linea As New InfoLineaMatricial()
                        Linea.Tipo = TipoLineaMatricial.LineaVacia
                        LineasApunte.Add(Linea)
                        Dim LineaTotal As New InfoLineaMatricial()
                        LineaTotal.Tipo = TipoLineaMatricial.SumaYSigue
                        LineaTotal.Importe = ImporteTotal
                        LineasApunte.Add(LineaTotal)

                        ' The closed page is printed with its 28 entries: 26 lines plus the blank
                        ' and the carried total. Then an empty footer is printed and a header with
                        ' the incremented page number.
                        ImprimeLineasAlbaranMatricial(oAlbaranes, IDAlbaran, LineasApunte)
                        ImprimePieVacioMatricial()
                        Pagina += 1
                        ImprimeCabeceraAlbaranMatricial(oAlbaranes, IDAlbaran, Pagina)

                        LineasApunte.Clear()
                        Dim LineaSubTotal As New InfoLineaMatricial()
                        LineaSubTotal.Tipo = TipoLineaMatricial.SumaAnterior
                        ' The new page repeats the carried amount as SumaAnterior, and
                        ' ImporteTotal keeps running over the following pages.
                        LineaSubTotal.Importe = ImporteTotal
                        LineasApunte.Add(LineaSubTotal)
                        ' The same blank entry object used to close the previous page is added
                        ' again, placing a blank after SumaAnterior.
                        LineasApunte.Add(Linea)
                        '2)Metemos la línea
                        Dim Linea2 As New InfoLineaMatricial()
                        Linea2.Tipo = TipoLineaMatricial.LineaAlbaran
                        Linea2.IDLinea = drLinea.IDAlbaranVentaLinea
                        LineasApunte.Add(Linea2)
                        ' This amount is added after SumaAnterior was set, so the carried figure
                        ' covers only earlier pages and this line counts toward the next total.
                        ImporteTotal += drLinea.TempNeto
                    End If
                End If
                drLinea = Nothing
            Next
            ImprimeLineasAlbaranMatricial(oAlbaranes, IDAlbaran, LineasApunte)
            ' The last page is printed, then the footer receives (26 − entries) − 1. For example,
            ' 10 final entries give 15. A note with no lines still prints a header, and its footer
            ' gets 25.
            ImprimePieAlbaranMatricial(oAlbaranes, IDAlbaran, (26 - LineasApunte.Count) - 1)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Builds one page header as a single string. It starts with an escape sequence, then blank
    ''' lines, then a customer block starting at column 51, then a row with "ALBARAN" and the note
    ''' data. The header then goes to the printer in one call. The fixed counts of blank lines and
    ''' spaces set where every field lands, so changing one shifts everything printed after it.
    ''' </summary>
    Private Shared Function ImprimeCabeceraAlbaranMatricial(ByVal oAlbaranes As AlbaranesVentaDS, ByVal IDAlbaran As Integer, ByVal NumPagina As Integer)
        Try
            Dim cadena As New StringBuilder()
            Dim drAlbaran As AlbaranesVentaDS.Albaranes_VentaRow = oAlbaranes.Albaranes_Venta.FindByIDAlbaranVenta(IDAlbaran)
            cadena.Append(Chr(27) + "M") 'Letra de 10
            cadena.AppendLine()
            cadena.AppendLine()
            cadena.AppendLine()
            cadena.AppendLine()
            cadena.AppendLine()
            cadena.AppendLine()
            cadena.Append(Space(50))
            ' Each customer field is cut to at most 36 characters and left-aligned in a 36-wide
            ' column. A 40-character name keeps its first 36 characters; a 10-character name gets
            ' 26 trailing spaces.
            cadena.AppendFormat("{0,-36:}", drAlbaran.RazonSocial.Substring(0, IIf(drAlbaran.RazonSocial.Length > 36, 36, drAlbaran.RazonSocial.Length)))
            cadena.AppendLine()

            ' The contact comes from ClientesDS by the note's client ID, unlike the other block
            ' fields, which are read from the note row itself.
            Dim Contacto As String = ClientesDS.DameContacto(drAlbaran.ClienteID)
            cadena.Append(Space(50))
            cadena.AppendFormat("{0,-36:}", (Contacto).Substring(0, IIf((Contacto).Length > 36, 36, (Contacto).Length)))
            cadena.AppendLine()

            cadena.Append(Space(50))
            cadena.AppendFormat("{0,-36:}", drAlbaran.Direccion.Substring(0, IIf(drAlbaran.Direccion.Length > 36, 36, drAlbaran.Direccion.Length)))
            cadena.AppendLine()

            cadena.Append(Space(50))
            cadena.AppendFormat("{0,-36:}", drAlbaran.CodPostal.Substring(0, IIf(drAlbaran.CodPostal.Length > 36, 36, drAlbaran.CodPostal.Length)))
            cadena.AppendLine()

            cadena.Append(Space(50))
            cadena.AppendFormat("{0,-36:}", drAlbaran.Poblacion.Substring(0, IIf(drAlbaran.Poblacion.Length > 36, 36, drAlbaran.Poblacion.Length)))
            cadena.AppendLine()

            ' Eight blank lines separate the customer block from the data row.
            cadena.AppendLine()
            cadena.AppendLine()
            cadena.AppendLine()
            cadena.AppendLine()
            cadena.AppendLine()
            cadena.AppendLine()
            cadena.AppendLine()
            cadena.AppendLine()
            cadena.Append(Space(5))
            cadena.Append("ALBARAN")
            ' Right-aligns the code in 22 characters. Alignment only pads, so a longer value is
            ' not cut and pushes the later columns to the right.
            cadena.Append(String.Format("{0,22}", drAlbaran.Codigo, 1, 22))
            cadena.Append(Space(5))
            ' ToShortDateString follows the current culture, so the date text and its width depend
            ' on the machine's regional settings.
            cadena.Append(String.Format("{0,12}", drAlbaran.FechaAlta.ToShortDateString, 1, 12))
            cadena.Append(Space(5))
            cadena.Append(String.Format("{0,12}", drAlbaran.ClienteID, 1, 12))
            cadena.Append(Space(5))
            cadena.Append(String.Format("{0,12}", drAlbaran.CIF, 1, 12))
            cadena.Append(Space(5))
            ' The page number is right-aligned in three characters; this is the value
            ' ImprimeAlbaranMatricial increments at each break.
            cadena.Append(String.Format("{0,3}", NumPagina, 1, 3))
            cadena.AppendLine()
            cadena.AppendLine()
            cadena.AppendLine()
            cadena.AppendLine()

            drAlbaran = Nothing
            ' The full header text, escape sequence included, is sent in a single call to the
            ' printer named by ImpMatricial.
            Imprimir.SendStringToPrinter(ImpMatricial, cadena.ToString)
        Catch ex As Exception
            Throw ex
        End Try
    End Function
#End Region
End Class
