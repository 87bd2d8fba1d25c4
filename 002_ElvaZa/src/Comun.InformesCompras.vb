' Opens Crystal Reports documents for purchasing data: listings of purchase albaranes, annual
' purchase invoicing, a general purchases listing, hojas de carga and warehouse stock status. Most
' methods follow one path: fill a dataset through a loading method that returns a row count, show
' a message box when nothing was loaded, load the .rpt through DameInforme, bind the dataset and
' set its parameters, then attach the report to a new fPlantillaInforme viewer and pass both to
' OpenReport with fMDI. Single-ID overloads wrap their ID in an ArrayList and delegate to the list
' overload, so they share its rendering path. Exceptions are rethrown to the caller.
Imports CrystalDecisions.CrystalReports.Engine
Imports EnlaceDatos

Partial Public Class Comun

#Region " Listado de Albaranes de Compra "

    ''' <summary>
    ''' Wraps the single ID in a one-element list so the list overload does all the work, including
    ''' the one-ID case that builds a viewer with the supplier's e-mail and a file name.
    ''' </summary>
    Public Overloads Shared Sub AbrirInformeAlbaranCompras(ByVal IDAlbaran As Integer, ByVal fMDI As fPrincipal)
        ' Muestra el Informe con los datos del Albaran de Compra que se pasa
        ' ------------------------------------------------------------------
        Try
            Dim IDAlbaranes As New ArrayList()
            IDAlbaranes.Add(IDAlbaran)
            AbrirInformeAlbaranCompras(IDAlbaranes, fMDI)
        Catch ex As Exception
            ' Any failure from the list overload reaches the caller unchanged; no message is shown
            ' at this level.
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Loads the albaranes whose IDs are in the list and shows them together in one report. When
    ''' exactly one ID is given, the viewer is built from that albarán's supplier e-mail and code.
    ''' With several IDs there is no single supplier or code, so the parameterless viewer is used.
    ''' </summary>
    Public Overloads Shared Sub AbrirInformeAlbaranCompras(ByVal IDAlbaranes As ArrayList, ByVal fMDI As fPrincipal)
        Dim AlbaranesCompra As AlbaranesCompraDS

        ' Muestra el Listado de los Albaranes de Compra indicados
        ' -------------------------------------------------------
        Try
            Dim ElEncabezado As String = "Listado de Albaranes de Compra"
            AlbaranesCompra = New AlbaranesCompraDS()

            ' CargarListado returns the number of rows loaded, and only a positive count goes on
            ' to build the report. IDs that match no albarán end at the "no data" message below,
            ' and no form is created.
            If AlbaranesCompra.CargarListado(IDAlbaranes) > 0 Then
                ' Creamos el formulario MDI del Informe 
                Dim Formulario As fPlantillaInforme
                If IDAlbaranes.Count > 1 Then
                    Formulario = New fPlantillaInforme()
                Else
                    ' Uses the first and only ID three times: its supplier ID gives the supplier
                    ' e-mail, and its code, trimmed and followed by .pdf, gives the file name, so
                    ' code "A-12" becomes "A-12.pdf". The untrimmed code goes in as the third
                    ' argument.
                    Formulario = New fPlantillaInforme(Trim(ProveedoresDS.DameEmail(AlbaranesCompraDS.DameProveedorID(CInt(IDAlbaranes.Item(0))))), Trim(AlbaranesCompraDS.DameCodigo(CInt(IDAlbaranes.Item(0)))) & ".pdf", AlbaranesCompraDS.DameCodigo(CInt(IDAlbaranes.Item(0))))
                End If
                ' Cargamos el Informe
                Dim ElInforme As ReportDocument = DameInforme("crAlbaranesCompra.rpt")
                ' When DameInforme yields Nothing, the error message is shown and the viewer
                ' created above is never opened.
                If Not IsNothing(ElInforme) Then
                    ' Margins and logos are applied before the data source and parameters are set.
                    ' All three albarán listings in this file do these steps in the same order.
                    ConfiguraMargenInforme(ElInforme)
                    AñadeLogos(ElInforme, True)
                    ElInforme.SetDataSource(AlbaranesCompra)
                    ' Parameter names must match those defined in crAlbaranesCompra.rpt. Crystal
                    ' throws on a name the report does not define, and the Catch passes that
                    ' exception on.
                    ElInforme.SetParameterValue("NombreComercialEmpresa", EmpresaDS.DameNombreComercial)
                    ElInforme.SetParameterValue("DireccionEmpresa", EmpresaDS.DameDireccion)
                    ElInforme.SetParameterValue("PoblacionEmpresa", EmpresaDS.DamePoblacion)
                    ElInforme.SetParameterValue("CodPostalEmpresa", EmpresaDS.DameCodPostal)
                    ElInforme.SetParameterValue("TelefonoEmpresa", EmpresaDS.DameTelefono1)
                    ElInforme.SetParameterValue("FaxEmpresa", EmpresaDS.DameFax)
                    ' Passes the configured decimal count to the report alongside the company
                    ' header fields.
                    ElInforme.SetParameterValue("NumDecimales", EnlaceDatos.Comun.DameNumDecimales())

                    ' Establecemos el Informe como la fuente del control CrystalReportViewer 
                    ' que hay en el formulario nuevo 'fPlantillaInforme'
                    Formulario.CrystalReportViewer1.ReportSource = ElInforme

                    ' Abrimos el Informe
                    OpenReport(ElInforme, Formulario, fMDI, ElEncabezado)
                Else
                    ' Shown when the report file cannot be loaded, even though the data did load.
                    MsgBox("Se ha producido un error al cargar el Fichero del Informe.", , ElEncabezado)
                End If
            Else
                ' Shown when CargarListado found no rows for the requested IDs.
                MsgBox("No hay datos para mostrar en el informe.", , ElEncabezado)
            End If
        Catch ex As Exception
            ' Rethrows so the calling form decides how to report the failure.
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Same report and parameters as the list overload, but the rows are loaded by a date range.
    ''' The parameterless viewer is always used, because the result is not tied to one supplier or
    ''' code.
    ''' </summary>
    Public Overloads Shared Sub AbrirInformeAlbaranCompras(ByVal Desde As Date, ByVal Hasta As Date, ByVal fMDI As fPrincipal)
        Dim AlbaranesCompra As AlbaranesCompraDS

        ' Muestra el Listado de Albaranes de Compra incluidos dentro del Rango de Fechas indicado
        ' ---------------------------------------------------------------------------------------
        Try
            Dim ElEncabezado As String = "Listado de Albaranes de Compra"
            AlbaranesCompra = New AlbaranesCompraDS()

            ' How Desde and Hasta bound the range is decided inside this CargarListado overload,
            ' not here.
            If AlbaranesCompra.CargarListado(Desde, Hasta) > 0 Then
                ' Creamos el formulario MDI del Informe 
                Dim Formulario As fPlantillaInforme = New fPlantillaInforme()

                ' Cargamos el Informe
                Dim ElInforme As ReportDocument = DameInforme("crAlbaranesCompra.rpt")
                ' Setup matches the other albarán listings because all of them use
                ' crAlbaranesCompra.rpt. A parameter added to that report has to be set in every
                ' one of them.
                If Not IsNothing(ElInforme) Then
                    ConfiguraMargenInforme(ElInforme)
                    AñadeLogos(ElInforme, True)
                    ElInforme.SetDataSource(AlbaranesCompra)
                    ElInforme.SetParameterValue("NombreComercialEmpresa", EmpresaDS.DameNombreComercial)
                    ElInforme.SetParameterValue("DireccionEmpresa", EmpresaDS.DameDireccion)
                    ElInforme.SetParameterValue("PoblacionEmpresa", EmpresaDS.DamePoblacion)
                    ElInforme.SetParameterValue("CodPostalEmpresa", EmpresaDS.DameCodPostal)
                    ElInforme.SetParameterValue("TelefonoEmpresa", EmpresaDS.DameTelefono1)
                    ElInforme.SetParameterValue("FaxEmpresa", EmpresaDS.DameFax)
                    ElInforme.SetParameterValue("NumDecimales", EnlaceDatos.Comun.DameNumDecimales())

                    ' Establecemos el Informe como la fuente del control CrystalReportViewer 
                    ' que hay en el formulario nuevo 'fPlantillaInforme'
                    Formulario.CrystalReportViewer1.ReportSource = ElInforme

                    ' Abrimos el Informe
                    OpenReport(ElInforme, Formulario, fMDI, ElEncabezado)
                Else
                    ' Reached only when the .rpt could not be loaded.
                    MsgBox("Se ha producido un error al cargar el Fichero del Informe.", , ElEncabezado)
                End If
            Else
                ' Reached when no albarán falls in the range.
                MsgBox("No hay datos para mostrar en el informe.", , ElEncabezado)
            End If
        Catch ex As Exception
            ' Failures are passed on to the caller.
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Builds a SQL WHERE fragment from the selection form's choices and passes it to
    ''' CargarListado. Each piece adds " AND " only when something already precedes it, so any
    ''' subset of criteria gives a valid expression. When no criteria are chosen, the filter stays
    ''' an empty string.
    ''' </summary>
    Public Overloads Shared Sub AbrirInformeAlbaranCompras(ByVal Desde As Date, ByVal Hasta As Date, ByVal Años As ArrayList, _
                                                    ByVal Proveedores As ArrayList, _
                                                    ByVal FiltroFechasAños As fSeleccionDatosListados.SeleccionFechasAños, _
                                                    ByVal fMDI As fPrincipal, _
                                                    ByVal CodigoDesde As String, ByVal CodigoHasta As String)
        ' Muestra el Listado de Albaranes de Compra incluidos dentro del Rango de Fechas indicado
        ' ---------------------------------------------------------------------------------------
        Try
            Dim ElEncabezado As String = "Listado de Albaranes de Compra"
            Dim AlbaranesCompra As AlbaranesCompraDS = New AlbaranesCompraDS()
            Dim Filtro As String = ""

            ' In date mode both ends are inclusive on FechaAlta. The Date values are written in
            ' ISO 8601, so the literal does not depend on the culture's date format.
            If FiltroFechasAños = fSeleccionDatosListados.SeleccionFechasAños.Fechas Then
                Filtro = " Albaranes_Compra.FechaAlta >= '" & EnlaceDatos.Comun.FechaSQL(Desde) & "' AND " & _
                        "Albaranes_Compra.FechaAlta <= '" & EnlaceDatos.Comun.FechaSQL(Hasta) & "'"
            Else
                ' In year mode, an empty Años list adds no date condition at all, so no year is
                ' excluded. ArrayListToString supplies the contents of the IN list.
                If Años.Count > 0 Then Filtro = " YEAR(Albaranes_Compra.FechaAlta) IN (" & EnlaceDatos.Comun.ArrayListToString(Años) & ")"
            End If
            ' ProveedorID is unqualified, so it must be unambiguous in the query that
            ' CargarListado builds around this fragment.
            If Proveedores.Count > 0 Then
                If Filtro <> String.Empty Then Filtro &= " AND "
                Filtro &= " ProveedorID IN (" & EnlaceDatos.Comun.ArrayListToString(Proveedores) & ")"
            End If
            ' The code bounds are optional and independent, and only the ends that were given are
            ' applied. They are compared as strings, so "A10" sorts before "A9".
            If Trim(CodigoDesde) <> String.Empty Or Trim(CodigoHasta) <> String.Empty Then
                If Trim(CodigoDesde) <> String.Empty Then
                    If Filtro <> String.Empty Then Filtro &= " AND "
                    ' Single quotes are doubled so that a code containing an apostrophe stays
                    ' inside the SQL literal; O'B becomes 'O''B'.
                    Filtro &= " Albaranes_Compra.Codigo >= '" & Replace(Trim(CodigoDesde), "'", "''") & "'"
                End If
                If Trim(CodigoHasta) <> String.Empty Then
                    If Filtro <> String.Empty Then Filtro &= " AND "
                    Filtro &= " Albaranes_Compra.Codigo <= '" & Replace(Trim(CodigoHasta), "'", "''") & "'"
                End If
            End If
            ' In AbrirInformeGeneralCompras the second argument carries an article filter; here it
            ' is empty, so only the albarán filter applies.
            If AlbaranesCompra.CargarListado(Filtro, "") > 0 Then
                ' Creamos el formulario MDI del Informe 
                Dim Formulario As fPlantillaInforme = New fPlantillaInforme()

                ' Cargamos el Informe
                Dim ElInforme As ReportDocument = DameInforme("crAlbaranesCompra.rpt")
                If Not IsNothing(ElInforme) Then
                    ConfiguraMargenInforme(ElInforme)
                    AñadeLogos(ElInforme, True)
                    ElInforme.SetDataSource(AlbaranesCompra)
                    ElInforme.SetParameterValue("NombreComercialEmpresa", EmpresaDS.DameNombreComercial)
                    ElInforme.SetParameterValue("DireccionEmpresa", EmpresaDS.DameDireccion)
                    ElInforme.SetParameterValue("PoblacionEmpresa", EmpresaDS.DamePoblacion)
                    ElInforme.SetParameterValue("CodPostalEmpresa", EmpresaDS.DameCodPostal)
                    ElInforme.SetParameterValue("TelefonoEmpresa", EmpresaDS.DameTelefono1)
                    ElInforme.SetParameterValue("FaxEmpresa", EmpresaDS.DameFax)
                    ElInforme.SetParameterValue("NumDecimales", EnlaceDatos.Comun.DameNumDecimales())

                    ' Establecemos el Informe como la fuente del control CrystalReportViewer 
                    ' que hay en el formulario nuevo 'fPlantillaInforme'
                    Formulario.CrystalReportViewer1.ReportSource = ElInforme

                    ' Abrimos el Informe
                    OpenReport(ElInforme, Formulario, fMDI, ElEncabezado)
                Else
                    ' The data loaded but the report file did not.
                    MsgBox("Se ha producido un error al cargar el Fichero del Informe.", , ElEncabezado)
                End If
            Else
                ' Nothing matched the combined filter.
                MsgBox("No hay datos para mostrar en el informe.", , ElEncabezado)
            End If
        Catch ex As Exception
            ' Failures are passed on to the caller.
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Builds the same kind of filter as the albarán listing, but on Facturas_Compra.Fecha, and
    ''' loads invoices through Cargar. The one dataset is bound to the main report and to both of
    ''' its subreports. MostrarBI is the only parameter set, and no margins, logos or company fields
    ''' are applied to this report.
    ''' </summary>
    Public Overloads Shared Function AbrirInformeFacturacionAnualCompras(ByVal Desde As Date, ByVal Hasta As Date, ByVal Años As ArrayList, ByVal Proveedores As ArrayList, ByVal FiltroFechasAños As fSeleccionDatosListados.SeleccionFechasAños, ByVal fMDI As fPrincipal, ByVal MostrarBI As Boolean) As Integer
        ' Muestra el Listado de Facturacion Anual Compras incluidos dentro del Rango de Fechas indicado
        ' ---------------------------------------------------------------------------------------
        Try
            Dim ElEncabezado As String = "Listado de Facturación Anual Compras"
            Dim FacturasCompra As FacturasCompraDS = New FacturasCompraDS()
            ' Filtro starts as Nothing. In VB, string comparison treats Nothing as equal to "" and
            ' concatenation treats it as empty, so the checks and appends below behave as they
            ' would on an empty string.
            Dim Filtro As String

            If FiltroFechasAños = fSeleccionDatosListados.SeleccionFechasAños.Fechas Then
                Filtro = " Facturas_Compra.Fecha >= '" & EnlaceDatos.Comun.FechaSQL(Desde) & "' AND " & _
                        "Facturas_Compra.Fecha <= '" & EnlaceDatos.Comun.FechaSQL(Hasta) & "'"
            Else
                ' As in the albarán listing, year mode with no years selected leaves the date
                ' unfiltered.
                If Años.Count > 0 Then Filtro = " YEAR(Facturas_Compra.Fecha) IN (" & EnlaceDatos.Comun.ArrayListToString(Años) & ")"
            End If
            If Proveedores.Count > 0 Then
                If Filtro <> "" Then Filtro &= " AND "
                Filtro &= " ProveedorID IN (" & EnlaceDatos.Comun.ArrayListToString(Proveedores) & ")"
            End If

            ' Cargar returns the number of invoice rows loaded; zero rows goes to the "no data"
            ' message.
            If FacturasCompra.Cargar(Filtro, "") > 0 Then
                ' Creamos el formulario MDI del Informe 
                Dim Formulario As fPlantillaInforme = New fPlantillaInforme()

                ' Cargamos el Informe
                Dim ElInforme As ReportDocument = DameInforme("crFacturacionAnualCompras.rpt")
                If Not IsNothing(ElInforme) Then
                    ElInforme.SetDataSource(FacturasCompra)
                    ' Subreports do not take the main report's data source, so each one is bound
                    ' explicitly. These names must match the subreports in
                    ' crFacturacionAnualCompras.rpt.
                    ElInforme.Subreports("crSubBases").SetDataSource(FacturasCompra)
                    ElInforme.Subreports("crSubBasesMes").SetDataSource(FacturasCompra)

                    ' Parametros de Informe
                    ElInforme.SetParameterValue("MostrarBI", MostrarBI)

                    ' Establecemos el Informe como la fuente del control CrystalReportViewer 
                    ' que hay en el formulario nuevo 'fPlantillaInforme'
                    Formulario.CrystalReportViewer1.ReportSource = ElInforme

                    ' Abrimos el Informe
                    OpenReport(ElInforme, Formulario, fMDI, ElEncabezado)
                Else
                    ' Shown only when the .rpt could not be loaded.
                    MsgBox("Se ha producido un error al cargar el Fichero del Informe.", , ElEncabezado)
                End If
            Else
                ' Shown when no invoice matched the filter.
                MsgBox("No hay datos para mostrar en el informe.", , ElEncabezado)
            End If
        Catch ex As Exception
            ' Failures are passed on to the caller.
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Filters on two levels. FiltroAlbaranes limits albaranes by date or years and by supplier.
    ''' FiltroArticulos limits articles by ID and, through a subquery on Articulos, by subfamily.
    ''' Both go to CargarListado, and Agrupacion chooses which of two report files shows the same
    ''' data.
    ''' </summary>
    Public Shared Function AbrirInformeGeneralCompras(ByVal Desde As Date, ByVal Hasta As Date, ByVal Años As ArrayList, ByVal Proveedores As ArrayList, ByVal Articulos As ArrayList, ByVal SubFamilias As ArrayList, ByVal Agrupacion As fSeleccionDatosListados.AgrupacionDatos, ByVal FiltroFechasAños As fSeleccionDatosListados.SeleccionFechasAños, ByVal fMDI As fPrincipal) As Object
        ' Muestra el Listado General de Compras incluidas dentro del Rango de Fechas indicado
        ' -----------------------------------------------------------------------------------
        Dim AlbaranesCompra As AlbaranesCompraDS

        Try
            Dim ElEncabezado As String = "Listado General de Compras"
            AlbaranesCompra = New AlbaranesCompraDS()

            ' Both filters start as Nothing, which VB compares and concatenates as an empty
            ' string.
            Dim FiltroAlbaranes As String, FiltroArticulos As String

            If FiltroFechasAños = fSeleccionDatosListados.SeleccionFechasAños.Fechas Then
                FiltroAlbaranes = " Albaranes_Compra.FechaAlta >= '" & EnlaceDatos.Comun.FechaSQL(Desde) & "' AND " & _
                        "Albaranes_Compra.FechaAlta <= '" & EnlaceDatos.Comun.FechaSQL(Hasta) & "'"
            Else
                If Años.Count > 0 Then FiltroAlbaranes = " YEAR(Albaranes_Compra.FechaAlta) IN (" & EnlaceDatos.Comun.ArrayListToString(Años) & ")"
            End If
            If Proveedores.Count > 0 Then
                If FiltroAlbaranes <> "" Then FiltroAlbaranes &= " AND "
                FiltroAlbaranes &= " ProveedorID IN (" & EnlaceDatos.Comun.ArrayListToString(Proveedores) & ")"
            End If
            If Articulos.Count > 0 Then
                ' Appending to a Nothing string gives just the clause, so this is always the first
                ' article condition.
                FiltroArticulos &= " ArticuloID IN (" & EnlaceDatos.Comun.ArrayListToString(Articulos) & ")"
            End If
            If SubFamilias.Count > 0 Then
                If FiltroArticulos <> "" Then FiltroArticulos &= " AND "
                ' Selecting both articles and subfamilies joins the conditions with AND. With
                ' articles 5 and 8 and subfamily 3, only whichever of those two articles belong to
                ' subfamily 3 remain.
                FiltroArticulos &= " ArticuloID IN (SELECT IDArticulo FROM Articulos WHERE SubFamiliaID IN (" & EnlaceDatos.Comun.ArrayListToString(SubFamilias) & "))"
            End If

            ' An empty FiltroArticulos leaves the articles unfiltered, in the same way as in the
            ' albarán listing.
            If AlbaranesCompra.CargarListado(FiltroAlbaranes, FiltroArticulos) > 0 Then
                ' Creamos el formulario MDI del Informe 
                Dim Formulario As fPlantillaInforme = New fPlantillaInforme()

                ' Cargamos el Informe
                Dim ElInforme As New ReportDocument
                ' The chosen report file replaces the ReportDocument created just above.
                ' AgrupacionDatos.Articulos loads the ProveedoresxArticulo file, and
                ' AgrupacionDatos.Clientes loads the ArticulosxProveedor file.
                If Agrupacion = fSeleccionDatosListados.AgrupacionDatos.Articulos Then
                    ElInforme = DameInforme("crComprasProveedoresxArticulo.rpt")
                ElseIf Agrupacion = fSeleccionDatosListados.AgrupacionDatos.Clientes Then
                    ElInforme = DameInforme("crComprasArticulosxProveedor.rpt")
                End If
                If Not IsNothing(ElInforme) Then
                    ' Neither layout receives parameters, margins or logos, only the loaded
                    ' dataset.
                    ElInforme.SetDataSource(AlbaranesCompra)

                    ' Establecemos el Informe como la fuente del control CrystalReportViewer 
                    ' que hay en el formulario nuevo 'fPlantillaInforme'
                    Formulario.CrystalReportViewer1.ReportSource = ElInforme

                    ' Abrimos el Informe
                    OpenReport(ElInforme, Formulario, fMDI, ElEncabezado)
                Else
                    ' Shown when the selected report file could not be loaded.
                    MsgBox("Se ha producido un error al cargar el Fichero del Informe.", , ElEncabezado)
                End If
            Else
                ' Shown when no purchase matched the albarán and article filters.
                MsgBox("No hay datos para mostrar en el informe.", , ElEncabezado)
            End If
        Catch ex As Exception
            ' Failures are passed on to the caller.
            Throw ex
        End Try
    End Function

#End Region

#Region " Hojas Carga "
    ''' <summary>
    ''' Wraps the single ID in a list so the list overload does the loading and display.
    ''' </summary>
    Public Overloads Shared Sub AbrirInformeHojaCarga(ByVal IDHojaCarga As Integer, ByVal fMDI As fPrincipal)
        ' Muestra el Informe con los datos de la Hoja de Carga
        ' ----------------------------------------------------
        Try
            Dim IDHojaCargas As New ArrayList()
            IDHojaCargas.Add(IDHojaCarga)
            AbrirInformeHojaCarga(IDHojaCargas, fMDI)
        Catch ex As Exception
            ' Failures from the list overload reach the caller unchanged.
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Loads the hojas de carga for the given IDs and binds them to crHojasCarga.rpt without any
    ''' parameters, margins or logos.
    ''' </summary>
    Public Overloads Shared Sub AbrirInformeHojaCarga(ByVal IDHojaCarga As ArrayList, ByVal fMDI As fPrincipal)
        Dim HojaCarga As HojasCargaDS

        ' Muestra el Listado de hojas de carga
        ' ------------------------------------------------------------
        Try
            Dim ElEncabezado As String = "Listado de Hojas de Carga"
            HojaCarga = New HojasCargaDS()

            ' CargarListado returns the number of rows loaded; IDs with no match end at the "no
            ' data" message.
            If HojaCarga.CargarListado(IDHojaCarga) > 0 Then
                ' Creamos el formulario MDI del Informe 
                Dim Formulario As fPlantillaInforme = New fPlantillaInforme()

                ' Cargamos el Informe
                Dim ElInforme As ReportDocument = DameInforme("crHojasCarga.rpt")
                If Not IsNothing(ElInforme) Then
                    ElInforme.SetDataSource(HojaCarga)

                    ' Establecemos el Informe como la fuente del control CrystalReportViewer 
                    ' que hay en el formulario nuevo 'fPlantillaInforme'
                    Formulario.CrystalReportViewer1.ReportSource = ElInforme

                    ' Abrimos el Informe
                    OpenReport(ElInforme, Formulario, fMDI, ElEncabezado)
                Else
                    ' Shown when crHojasCarga.rpt could not be loaded.
                    MsgBox("Se ha producido un error al cargar el Fichero del Informe.", , ElEncabezado)
                End If
            Else
                MsgBox("No hay datos para mostrar en el informe.", , ElEncabezado)
            End If
        Catch ex As Exception
            ' Failures are passed on to the caller.
            Throw ex
        End Try
    End Sub
#End Region

#Region " Estados de Almacen "
    ' "AFecha" indica si el informe es a fecha de hoy o a una determinada fecha
    Public Overloads Shared Function AbrirInformeEstadoAlmacen(ByVal IDFamilia As Integer, ByVal IDSubFamilia As Integer, ByVal AFecha As Boolean, ByVal Fecha As Date, ByVal fMDI As fPrincipal, ByVal ExportarAExcel As Boolean) As Integer
        ' Muestra el Listado del Estado del Almacen, tanto actual como a fecha
        ' --------------------------------------------------------------------
        Try
            ' Unlike the other methods here, this one checks the Estado_Almacen table's row count
            ' after loading. It can write the data to an Excel file instead of showing a report.
            Dim ElEncabezado As String = "Listado de Estado del Almacen"
            Dim Estados As EstadoAlmacenDS = New EstadoAlmacenDS()

            ' The narrowest scope given wins, and -1 means "not chosen". A subfamily other than -1
            ' takes precedence over the family, so IDFamilia 4 with IDSubFamilia 9 loads only
            ' subfamily 9. When both are -1, the whole warehouse is loaded. AFecha selects the
            ' overload that takes Fecha.
            If IDSubFamilia <> -1 Then
                If AFecha Then
                    Estados.CargarTodoSubFamilia(IDSubFamilia, Fecha)
                Else
                    Estados.CargarTodoSubFamilia(IDSubFamilia)
                End If
            ElseIf IDFamilia <> -1 Then
                If AFecha Then
                    Estados.CargarTodoFamilia(IDFamilia, Fecha)
                Else
                    Estados.CargarTodoFamilia(IDFamilia)
                End If
            Else
                If AFecha Then
                    Estados.CargarTodo(Fecha)
                Else
                    Estados.CargarTodo()
                End If
            End If

            ' An empty Estado_Almacen table gives the "no data" message, whether a report or an
            ' export was requested.
            If Estados.Estado_Almacen.Count > 0 Then
                If Not ExportarAExcel Then
                    Dim Formulario As fPlantillaInforme = New fPlantillaInforme()

                    Dim ElInforme As ReportDocument = DameInforme("crEstadoAlmacen.rpt")
                    If Not IsNothing(ElInforme) Then
                        ElInforme.SetDataSource(Estados)

                        ' Otros parámetros de Informe
                        ElInforme.SetParameterValue("AFecha", AFecha)
                        ' Fecha is set in both modes, so the report always has a value for this
                        ' parameter; AFecha tells it which mode was chosen.
                        ElInforme.SetParameterValue("Fecha", Fecha)

                        ' Ubicaciones
                        ElInforme.SetParameterValue("Ubicacion1", EnlaceDatos.Comun.DameUbicacion1)
                        ' The four location names come from the configuration each time the report
                        ' is built.
                        ElInforme.SetParameterValue("Ubicacion2", EnlaceDatos.Comun.DameUbicacion2)
                        ElInforme.SetParameterValue("Ubicacion3", EnlaceDatos.Comun.DameUbicacion3)
                        ElInforme.SetParameterValue("Ubicacion4", EnlaceDatos.Comun.DameUbicacion4)

                        ' Establecemos el Informe como la fuente del control CrystalReportViewer 
                        ' que hay en el formulario nuevo 'fPlantillaInforme'
                        Formulario.CrystalReportViewer1.ReportSource = ElInforme

                        ' Abrimos el Informe
                        OpenReport(ElInforme, Formulario, fMDI, ElEncabezado)
                    Else
                        MsgBox("Se ha producido un error al cargar el Fichero del Informe.", , ElEncabezado)
                    End If
                Else
                    ' With CheckFileExists turned off, the user can type a name for a new file.
                    ' DefaultExt appends .xls when the name has no extension.
                    Dim dialog As New OpenFileDialog
                    dialog.Filter = "Excel Files (*.xls)|*.xls"
                    dialog.CheckFileExists = False
                    dialog.DefaultExt = "xls"
                    dialog.Multiselect = False

                    ' Cancelling the dialog writes nothing and returns without a message.
                    If dialog.ShowDialog = DialogResult.OK Then
                        EstadoAlmacenAExcel(Estados, dialog.FileName)
                    End If
                End If
            Else
                ' Shown when the chosen scope has no stock rows.
                MsgBox("No hay datos para mostrar en el informe.", , ElEncabezado)
            End If

        Catch ex As Exception
            ' Failures, including those from the Excel export, are passed on to the caller.
            Throw ex
        End Try
    End Function

#End Region
End Class
