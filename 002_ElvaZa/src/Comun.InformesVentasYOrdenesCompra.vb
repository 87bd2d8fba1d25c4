' Prints invoice body lines and footers as fixed-width text to a dot-matrix printer, and opens
' Crystal Reports for annual sales invoicing, barcode labels, general sales, the supplier list and
' purchase orders. The matrix routines each build one string and hand it to
' Imprimir.SendStringToPrinter on ImpMatricial; the footer routines end with a form feed so the
' printer moves to the next page. Each report opener builds a SQL WHERE fragment from a date range
' or a list of years plus optional ID lists, and loads a typed DataSet with it. If no rows come
' back, a message box is shown and nothing opens. Otherwise the .rpt is fetched with DameInforme,
' bound to the DataSet and its parameters, set on a new fPlantillaInforme viewer and shown through
' OpenReport.
#Region " Imports "

Imports EnlaceDatos
Imports Excel = Microsoft.Office.Interop.Excel
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports System.Text

#End Region

Partial Public Class Comun

#Region " Imprimir Facturas "

#Region " Impresión Matricial "


    ''' <summary>
    ''' Builds the invoice footer as fixed-width text. It first skips Lineas + 1 blank lines,
    ''' because the loop bound is inclusive, and then seven more. Next it writes one row per tax
    ''' base of the invoice, pads the bases block, writes the payment method and ends with a form
    ''' feed. For example, Lineas = 3 gives 4 + 7 = 11 empty lines before the first base row. The
    ''' invoice row looked up by IDFactura must exist in oFacturas.Facturas_Venta, or the
    ''' FindByIDFacturaVenta calls fail.
    ''' </summary>
    Private Shared Function ImprimePieFacturaMatricial(ByVal oFacturas As FacturasVentaDS, _
                                         ByVal IDFactura As Integer, _
                                         ByVal Lineas As Integer)
        Try
            Dim Series As StringBuilder = New StringBuilder

            For i As Integer = 0 To Lineas
                Series.AppendLine()
            Next

            Series.AppendLine()
            Series.AppendLine()
            Series.AppendLine()
            Series.AppendLine()
            Series.AppendLine()
            Series.AppendLine()
            Series.AppendLine()

            ' DataTable.Select returns the base rows whose FacturaVentaID equals this invoice, for
            ' example the filter "FacturaVentaID=5", in the table's own row order.
            Dim foundBases() As DataRow = oFacturas.Bases_Imponibles.Select("FacturaVentaID=" & IDFactura)

            For x As Integer = 0 To foundBases.Length - 1
                Dim rows As FacturasVentaDS.Bases_ImponiblesRow = CType(foundBases(x), FacturasVentaDS.Bases_ImponiblesRow)

                ' Only the first base row carries the invoice net amount, in 3 spaces plus a
                ' 9-wide field. Later rows indent 12 spaces, the same 3 + 9, so the base, VAT and
                ' surcharge columns stay aligned under the first row.
                If x = 0 Then
                    Series.Append(Space(3) & String.Format("{0,9}", oFacturas.Facturas_Venta.FindByIDFacturaVenta(IDFactura).TempImporteNeto))
                Else
                    Series.Append(Space(12))
                End If
                Series.Append(String.Format("{0,14}", rows.BaseImponible))
                ' The VAT rate is rounded to a whole number and right-aligned in 5 characters, so
                ' a rate of 21 prints as three spaces followed by 21.
                Series.Append(String.Format("{0,5}", Math.Round(rows.IVA, 0)))
                Series.Append(String.Format("{0,18}", rows.ImporteIVA))

                ' The surcharge columns are filled only when RecargoEquivalencia is both non-null
                ' and nonzero. A null or zero surcharge prints as blanks.
                Dim Recargo As Boolean = False
                If Not rows.IsRecargoEquivalenciaNull Then
                    If rows.RecargoEquivalencia <> 0 Then
                        Recargo = True
                    End If
                End If

                If Recargo Then
                    Series.Append(String.Format("{0,6}", Math.Round(rows.RecargoEquivalencia, 1)))
                    Series.Append(String.Format("{0,15}", rows.ImporteRecargo))
                Else
                    ' The blanks are 5 + 16 = 21 characters, the same as the 6 + 15 widths of the
                    ' filled branch, so the total column that follows keeps its position.
                    Series.Append(Space(5))
                    Series.Append(Space(16))
                End If

                ' The invoice total is written only on the first base row. Later rows just end the
                ' line.
                If x = 0 Then
                    Series.AppendLine(String.Format("{0,18}", oFacturas.Facturas_Venta.FindByIDFacturaVenta(IDFactura).TempImporteTotal))
                Else
                    Series.AppendLine()
                End If

            Next

            ' Pads the bases block to five lines. With 2 bases the loop runs x = 0..2, adding 3
            ' lines for 5 in total. With no bases it adds 5 lines. With 5 or more bases the bound
            ' 4 - Length is negative, so the loop adds nothing and the block grows past five
            ' lines.
            For x As Integer = 0 To 4 - foundBases.Length
                Series.AppendLine()
            Next

            ' The payment method is left-aligned in a 30-wide field after 5 spaces. The format
            ' pads shorter text but does not cut longer text.
            Series.AppendLine(Space(5) & String.Format("{0,-30}", oFacturas.Facturas_Venta.FindByIDFacturaVenta(IDFactura).TempFormaPago))

            ' Chr(12) is the form-feed control character, which ejects the page after the footer.
            Series.Append(Chr(12))

            Imprimir.SendStringToPrinter(ImpMatricial, Series.ToString)

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Sends only a form feed, ejecting the current page without any footer text.
    ''' </summary>
    Private Shared Sub ImprimePieVacioMatricial()
        Try
            Dim Series As StringBuilder = New StringBuilder
            Series.Append(Chr(12))
            Imprimir.SendStringToPrinter(ImpMatricial, Series.ToString)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Walks the prepared InfoLineas list in order and turns each InfoLineaMatricial into one
    ''' printed line according to its Tipo. The whole batch is then sent to the printer as a single
    ''' string. Entries whose Tipo matches none of the cases produce no output. Albaran and line IDs
    ''' must be present in oFacturas.AlbaranesDS, because the Find calls return rows that are used
    ''' without a check.
    ''' </summary>
    Private Shared Function ImprimeLineasFacturaMatricial(ByVal oFacturas As FacturasVentaDS, _
                                         ByVal IDFactura As Integer, _
                                         ByVal InfoLineas As ArrayList)
        Try
            Dim Series As StringBuilder = New StringBuilder
            Dim cadProducto As String

            For i As Integer = 0 To InfoLineas.Count - 1
                Dim oLinea As InfoLineaMatricial = CType(InfoLineas.Item(i), InfoLineaMatricial)

                Select Case oLinea.Tipo
                    Case TipoLineaMatricial.CabeceraAlbaran
                        ' The delivery-note header prints its code and the short date of
                        ' FechaAlta, indented 10 spaces.
                        Dim rowAlbaran As AlbaranesVentaDS.Albaranes_VentaRow = oFacturas.AlbaranesDS.Albaranes_Venta.FindByIDAlbaranVenta(CType(InfoLineas.Item(i), InfoLineaMatricial).IDAlbaran)
                        Series.Append(Space(10))
                        Series.Append("No. Albaran " & rowAlbaran.Codigo)
                        Series.Append(" de fecha " & rowAlbaran.FechaAlta.ToShortDateString)
                        Series.AppendLine()
                    Case TipoLineaMatricial.Separador
                        Series.Append(Space(10))
                        Series.Append("-----------------------------------------------")
                        Series.AppendLine()
                    Case TipoLineaMatricial.LineaFactura
                        Dim RowLine As AlbaranesVentaDS.Albaranes_Venta_LineasRow = oFacturas.AlbaranesDS.Albaranes_Venta_Lineas.FindByIDAlbaranVentaLinea(CType(InfoLineas.Item(i), InfoLineaMatricial).IDLinea)

                        Series.Append(Space(2))
                        ' The item code is cut to at most 15 characters and left-aligned in a
                        ' 15-wide field, so "ABC" becomes "ABC" followed by 12 spaces. Codes of
                        ' any length keep the description column in place.
                        Series.AppendFormat("{0,-15:}", RowLine.TempCodigo.Substring(0, IIf(RowLine.TempCodigo.Length > 15, 15, RowLine.TempCodigo.Length)))

                        ' Line breaks in the description become spaces so a multi-line description
                        ' prints on one row. It is then cut to 38 characters and left-padded to
                        ' 38.
                        cadProducto = RowLine.Descripcion.Replace(vbCrLf, " ")
                        Series.AppendFormat("{0,-38:}", cadProducto.Substring(0, IIf(cadProducto.Length > 38, 38, cadProducto.Length)))

                        Series.Append(Space(2))
                        ' The VAT percentage is converted to an integer before "%" is appended.
                        ' Convert.ToInt32 rounds half to even, so 21 prints "21%" and 10.5 prints
                        ' "10%". The 3-wide field is a minimum width, so "100%" would push the
                        ' later columns one place right.
                        Series.AppendFormat("{0,3:}", Convert.ToInt32(RowLine.TempPorcentajeIVA) & "%")

                        ' Quantity and price are rounded to 2 decimals, the discount to a whole
                        ' number and the net amount to 2 decimals. They use right-aligned widths
                        ' of 7, 8, 5 and 12.
                        Series.Append(String.Format("{0,7}", Math.Round(RowLine.Cantidad, 2)))
                        Series.Append(String.Format("{0,8}", Math.Round(RowLine.Precio, 2)))
                        Series.Append(String.Format("{0,5}", Math.Round(RowLine.Dto, 0)))
                        Series.Append(String.Format("{0,12}", Math.Round(RowLine.TempNeto, 2)))

                        Series.AppendLine()

                    ' The carried-forward amount takes 40 spaces, then the 16-character label,
                    ' then a 36-wide field, which ends at column 92. The "Suma y sigue" line below
                    ' uses a 15-character label with a 37-wide field, so both amounts end at the
                    ' same column.
                    Case TipoLineaMatricial.SumaAnterior
                        Series.Append(Space(40))
                        Series.Append("Suma anterior...")
                        Series.Append(String.Format("{0,36}", Math.Round(CType(InfoLineas.Item(i), InfoLineaMatricial).Importe, 2)))
                        Series.AppendLine()

                    Case TipoLineaMatricial.SumaYSigue
                        Series.Append(Space(40))
                        Series.Append("Suma y sigue...")
                        Series.Append(String.Format("{0,37}", Math.Round(CType(InfoLineas.Item(i), InfoLineaMatricial).Importe, 2)))
                        Series.AppendLine()

                    Case TipoLineaMatricial.LineaVacia
                        Series.AppendLine()

                End Select
            Next

            ' Nothing is printed until the whole list has been formatted, so an exception while
            ' building a line means no part of the batch reaches the printer.
            Imprimir.SendStringToPrinter(ImpMatricial, Series.ToString)

        Catch ex As Exception
            Throw ex
        End Try
    End Function

#End Region

#End Region

#Region " Informe Facturación Anual Ventas "

    ''' <summary>
    ''' Opens the annual sales invoicing report. It filters invoices either by the Desde/Hasta date
    ''' range or by the years in Años, then optionally by clients. If FiltroFechasAños is not Fechas
    ''' and Años is empty, whereFecha stays Nothing. VB treats Nothing as equal to String.Empty in
    ''' string comparison, so a client filter added afterwards gets no leading AND.
    ''' </summary>
    Public Shared Function AbrirInformeFacturacionAnualVentas(ByVal Desde As Date, _
                                                              ByVal Hasta As Date, _
                                                              ByVal Años As ArrayList, _
                                                              ByVal Clientes As ArrayList, _
                                                              ByVal FiltroFechasAños As fSeleccionDatosListados.SeleccionFechasAños, _
                                                              ByVal fMDI As fPrincipal, ByVal SinDesglose As Boolean, ByVal MostrarBI As Boolean)
        Try
            Dim NombreForm As String = "Listado de Facturación Anual Ventas"
            Dim oFacturas As New FacturasVentaDS
            Dim whereFecha As String

            If FiltroFechasAños = fSeleccionDatosListados.SeleccionFechasAños.Fechas Then
                ' FechaSQL formats both dates into quoted literals, and both bounds are inclusive.
                whereFecha = " Facturas_Venta.Fecha >= '" & EnlaceDatos.Comun.FechaSQL(Desde) & "' AND Facturas_Venta.Fecha <= '" & EnlaceDatos.Comun.FechaSQL(Hasta) & "'"
            ElseIf Años.Count > 0 Then
                whereFecha = " YEAR(Facturas_Venta.Fecha) IN (" & EnlaceDatos.Comun.ArrayListToString(Años) & ")"
            End If

            If Clientes.Count > 0 Then
                If whereFecha <> String.Empty Then
                    whereFecha &= " AND "
                End If
                whereFecha &= " ClienteID IN (" & EnlaceDatos.Comun.ArrayListToString(Clientes) & ")"
            End If

            ' Rows are loaded in date order and then by invoice code, and totRows is the count
            ' Cargar returns.
            Dim totRows As Integer = oFacturas.Cargar(whereFecha, "Fecha ASC, Codigo ASC")

            If totRows > 0 Then

                Dim frm As fPlantillaInforme = New fPlantillaInforme
                Dim CRFacturacionAnualVentas As ReportDocument = DameInforme("crFacturacionAnualVentas.rpt")

                ' Comparison binds tighter than Not in VB, so this reads Not (IsNothing(x) = True)
                ' and is true when DameInforme returned a report.
                If Not IsNothing(CRFacturacionAnualVentas) = True Then
                    CRFacturacionAnualVentas.SetDataSource(oFacturas)
                    ' Each subreport is bound to the same FacturasVentaDS separately. Binding only
                    ' the main report does not give its subreports data.
                    CRFacturacionAnualVentas.Subreports("crSubBases").SetDataSource(oFacturas)
                    CRFacturacionAnualVentas.Subreports("crSubBasesMes").SetDataSource(oFacturas)

                    ' SinDesglose and MostrarBI are passed straight through as report parameters.
                    ' How they change the output is decided inside the .rpt layout.
                    CRFacturacionAnualVentas.SetParameterValue("SinDesglose", SinDesglose)
                    CRFacturacionAnualVentas.SetParameterValue("MostrarBI", MostrarBI)


                    frm.CrystalReportViewer1.ReportSource = CRFacturacionAnualVentas
                    OpenReport(CRFacturacionAnualVentas, frm, fMDI, NombreForm)
                Else
                    MsgBox("Se ha producido un error al cargar el Fichero del Informe.", MsgBoxStyle.OkOnly, NombreForm)
                End If
            Else
                MsgBox("No hay datos para mostrar en el informe.", MsgBoxStyle.OkOnly, NombreForm)
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Function

#End Region

#Region " Informes de Etiquetas de Código de Barras "
    ''' <summary>
    ''' Wraps a single article ID in a list and delegates to the list overload, so both paths share
    ''' the same loading and report code.
    ''' </summary>
    Public Shared Sub AbrirInformeEtiquetaCodBarras(ByVal IDArticulo As Integer, ByVal fMDI As fPrincipal)
        Try
            Dim ArrayArticulos As New ArrayList
            ArrayArticulos.Add(IDArticulo)
            AbrirInformeEtiquetaCodBarras(ArrayArticulos, fMDI)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Public Shared Sub AbrirInformeEtiquetaCodBarras(ByVal IDArticulos As ArrayList, ByVal fMDI As fPrincipal)
        Try
            Dim NombreForm As String = "Listado de Etiquetas"
            Dim oArticulos As New ArticulosDS

            ' CargarListado loads the given articles and returns the row count that decides
            ' between opening the report and showing the no-data message.
            Dim totRows As Integer = oArticulos.CargarListado(IDArticulos)

            If totRows > 0 Then

                Dim frm As fPlantillaInforme = New fPlantillaInforme
                Dim CREtiqueta As ReportDocument = DameInforme("crEtiquetaCodBarras.rpt")

                If Not IsNothing(CREtiqueta) = True Then

                    CREtiqueta.SetDataSource(oArticulos)

                    frm.CrystalReportViewer1.ReportSource = CREtiqueta
                    OpenReport(CREtiqueta, frm, fMDI, NombreForm)
                Else
                    MsgBox("Se ha producido un error al cargar el Fichero del Informe.", MsgBoxStyle.OkOnly, NombreForm)
                End If
            Else
                MsgBox("No hay datos para mostrar en el informe.", MsgBoxStyle.OkOnly, NombreForm)
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region

#Region " Informes General de Ventas "
    ''' <summary>
    ''' Opens the general sales report from delivery notes. Date or year and client conditions go
    ''' into whereFechas, and article conditions go into whereArt. Both are handed to CargarListado
    ''' separately. Given both an article list and subfamilies, the conditions are joined with AND,
    ''' so an article must be in the list and also belong to one of the subfamilies.
    ''' </summary>
    Public Shared Function AbrirInformeGeneralVentas(ByVal Desde As Date, _
                                                     ByVal Hasta As Date, _
                                                     ByVal Años As ArrayList, _
                                                     ByVal Clientes As ArrayList, _
                                                     ByVal Articulos As ArrayList, _
                                                     ByVal SubFamilias As ArrayList, _
                                                     ByVal Agrupacion As fSeleccionDatosListados.AgrupacionDatos, _
                                                     ByVal FiltroFechasAños As fSeleccionDatosListados.SeleccionFechasAños, _
                                                     ByVal fMDI As fPrincipal)
        Try

            Dim NombreForm As String = "Listado General de Ventas"
            Dim oAlbaranes As New AlbaranesVentaDS
            Dim whereFechas As String
            Dim whereArt As String

            If FiltroFechasAños = fSeleccionDatosListados.SeleccionFechasAños.Fechas Then
                whereFechas = " Albaranes_Venta.FechaAlta >= '" & EnlaceDatos.Comun.FechaSQL(Desde) & "' AND Albaranes_Venta.FechaAlta <= '" & EnlaceDatos.Comun.FechaSQL(Hasta) & "'"
            ElseIf Años.Count > 0 Then
                whereFechas = " YEAR(Albaranes_Venta.FechaAlta) IN (" & EnlaceDatos.Comun.ArrayListToString(Años) & ")"
            End If

            If Clientes.Count > 0 Then
                If whereFechas <> "" Then
                    whereFechas &= " AND "
                End If
                whereFechas &= " ClienteID IN (" & EnlaceDatos.Comun.ArrayListToString(Clientes) & ")"
            End If

            If Articulos.Count > 0 Then
                ' whereArt starts as Nothing. VB's &= treats Nothing as an empty string, so the
                ' first fragment needs no initialisation.
                whereArt &= " ArticuloID IN (" & EnlaceDatos.Comun.ArrayListToString(Articulos) & ")"
            End If

            If SubFamilias.Count > 0 Then
                If whereArt <> "" Then
                    whereArt &= " AND "
                End If
                ' The subfamily filter is a subquery that maps SubFamiliaID values in Articulos to
                ' article IDs.
                whereArt &= " ArticuloID IN (SELECT IDArticulo FROM Articulos WHERE SubFamiliaID IN (" & EnlaceDatos.Comun.ArrayListToString(SubFamilias) & "))"
            End If

            Dim totRows As Integer = oAlbaranes.CargarListado(whereFechas, whereArt)

            If totRows > 0 Then

                Dim frm As fPlantillaInforme = New fPlantillaInforme
                ' If Agrupacion is neither Articulos nor Clientes, this initial ReportDocument is
                ' kept. The IsNothing check below therefore passes, and that document is what gets
                ' bound and opened.
                Dim CrGeneralVentas As New ReportDocument

                ' Grouping by articles loads the clients-by-article layout, and grouping by
                ' clients loads the articles-by-client layout. Both are bound to the same
                ' AlbaranesVentaDS.
                If Agrupacion = fSeleccionDatosListados.AgrupacionDatos.Articulos Then
                    CrGeneralVentas = DameInforme("crVentasClientesxArticulo.rpt")
                ElseIf Agrupacion = fSeleccionDatosListados.AgrupacionDatos.Clientes Then
                    CrGeneralVentas = DameInforme("crVentasArticulosxCliente.rpt")
                End If

                If Not IsNothing(CrGeneralVentas) = True Then

                    CrGeneralVentas.SetDataSource(oAlbaranes)

                    frm.CrystalReportViewer1.ReportSource = CrGeneralVentas
                    OpenReport(CrGeneralVentas, frm, fMDI, NombreForm)
                Else
                    MsgBox("Se ha producido un error al cargar el Fichero del Informe.", MsgBoxStyle.OkOnly, NombreForm)
                End If
            Else
                MsgBox("No hay datos para mostrar en el informe.", MsgBoxStyle.OkOnly, NombreForm)
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Function

#End Region

#Region " Informe Listado Proveedores "
    ''' <summary>
    ''' Opens the full supplier list with no filter.
    ''' </summary>
    Public Shared Function AbrirInformeListadoProveedores(ByVal fMDI As fPrincipal)
        Try
            Dim NombreForm As String = "Listado de Proveedores"
            Dim oProveedor As New ProveedoresDS

            Dim totRows As Integer = oProveedor.CargarListado()

            ' The Integer count is used directly as a Boolean here. Any nonzero value counts as
            ' data, unlike the "> 0" tests in the other openers.
            If totRows Then

                Dim frm As fPlantillaInforme = New fPlantillaInforme
                Dim CRProveedores As ReportDocument = DameInforme("crListadoProveedores.rpt")

                If Not IsNothing(CRProveedores) = True Then
                    CRProveedores.SetDataSource(oProveedor)
                    frm.CrystalReportViewer1.ReportSource = CRProveedores
                    OpenReport(CRProveedores, frm, fMDI, NombreForm)
                Else
                    MsgBox("Se ha producido un error al cargar el Fichero del Informe.", MsgBoxStyle.OkOnly, NombreForm)
                End If
            Else
                MsgBox("No hay datos para mostrar en el informe.", MsgBoxStyle.OkOnly, NombreForm)
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Function
#End Region

#Region " Informe Pedidos "

#Region " Informe Individual Pedido"
    ''' <summary>
    ''' Wraps a single purchase-order ID in a list and delegates to the list overload.
    ''' </summary>
    Public Shared Sub AbrirInformeOrdenCompra(ByVal IDOrdenCompra As Integer, ByVal fMDI As fPrincipal)
        Try
            Dim ArrayOrdenes As New ArrayList
            ArrayOrdenes.Add(IDOrdenCompra)
            AbrirInformeOrdenCompra(ArrayOrdenes, fMDI)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Opens one or more purchase orders by ID. With a single order, the viewer form is built with
    ''' the supplier's trimmed email, a PDF file name made from the trimmed order code plus ".pdf",
    ''' and the code itself. With several orders, a plain viewer is used.
    ''' </summary>
    Public Shared Sub AbrirInformeOrdenCompra(ByVal IDOrdenesCompra As ArrayList, ByVal fMDI As fPrincipal)
        Try
            Dim NombreForm As String = "Listado de Ordenes de Compra"
            Dim oOrdenesCompra As New OrdenesCompraDS

            Dim totRows As Integer = oOrdenesCompra.CargarListado(IDOrdenesCompra)

            If totRows > 0 Then
                Dim frm As fPlantillaInforme

                If IDOrdenesCompra.Count > 1 Then
                    frm = New fPlantillaInforme
                Else
                    ' The single-order branch reads IDOrdenesCompra(0) three times. It issues
                    ' separate lookups for the supplier ID, the email and the order code.
                    frm = New fPlantillaInforme(Trim(ProveedoresDS.DameEmail(OrdenesCompraDS.DameProveedorID(IDOrdenesCompra(0)))), Trim(OrdenesCompraDS.DameCodigo(IDOrdenesCompra(0))) & ".pdf", OrdenesCompraDS.DameCodigo(IDOrdenesCompra(0)))
                End If
                Dim CROrdenesCompra As ReportDocument = DameInforme("crOrdenesCompra.rpt")

                If Not IsNothing(CROrdenesCompra) = True Then
                    ' Margins and logos are applied before the data and parameters are set. All
                    ' three purchase-order openers configure crOrdenesCompra.rpt the same way.
                    ConfiguraMargenInforme(CROrdenesCompra)
                    AñadeLogos(CROrdenesCompra, True)
                    CROrdenesCompra.SetDataSource(oOrdenesCompra)
                    ' Company name, address, town, postcode, phone and fax come from EmpresaDS,
                    ' and NumDecimales supplies the decimal count the layout uses.
                    CROrdenesCompra.SetParameterValue("NombreComercialEmpresa", EmpresaDS.DameNombreComercial)
                    CROrdenesCompra.SetParameterValue("DireccionEmpresa", EmpresaDS.DameDireccion)
                    CROrdenesCompra.SetParameterValue("PoblacionEmpresa", EmpresaDS.DamePoblacion)
                    CROrdenesCompra.SetParameterValue("CodPostalEmpresa", EmpresaDS.DameCodPostal)
                    CROrdenesCompra.SetParameterValue("TelefonoEmpresa", EmpresaDS.DameTelefono1)
                    CROrdenesCompra.SetParameterValue("FaxEmpresa", EmpresaDS.DameFax)
                    CROrdenesCompra.SetParameterValue("NumDecimales", EnlaceDatos.Comun.DameNumDecimales)
                    frm.CrystalReportViewer1.ReportSource = CROrdenesCompra
                    OpenReport(CROrdenesCompra, frm, fMDI, NombreForm)
                Else
                    MsgBox("Se ha producido un error al cargar el Fichero del Informe.", MsgBoxStyle.OkOnly, NombreForm)
                End If
            Else
                MsgBox("No hay datos para mostrar en el informe.", MsgBoxStyle.OkOnly, NombreForm)
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region

#Region " Informe General Pedidos "
    ''' <summary>
    ''' Lists purchase orders between two dates through the date overload of CargarListado. The
    ''' report is set up exactly as in the ID-based overload, with a plain viewer form.
    ''' </summary>
    Public Shared Sub AbrirInformeOrdenCompra(ByVal Desde As Date, _
                                              ByVal Hasta As Date, _
                                              ByVal fMDI As fPrincipal)
        Try
            Dim NombreForm As String = "Listado de Ordenes de Compra"
            Dim oOrdenesCompra As New OrdenesCompraDS

            Dim totRows As Integer = oOrdenesCompra.CargarListado(Desde, Hasta)

            If totRows > 0 Then

                Dim frm As fPlantillaInforme = New fPlantillaInforme
                Dim CROrdenesCompra As ReportDocument = DameInforme("crOrdenesCompra.rpt")

                If Not IsNothing(CROrdenesCompra) = True Then
                    ConfiguraMargenInforme(CROrdenesCompra)
                    AñadeLogos(CROrdenesCompra, True)
                    CROrdenesCompra.SetDataSource(oOrdenesCompra)
                    CROrdenesCompra.SetParameterValue("NombreComercialEmpresa", EmpresaDS.DameNombreComercial)
                    CROrdenesCompra.SetParameterValue("DireccionEmpresa", EmpresaDS.DameDireccion)
                    CROrdenesCompra.SetParameterValue("PoblacionEmpresa", EmpresaDS.DamePoblacion)
                    CROrdenesCompra.SetParameterValue("CodPostalEmpresa", EmpresaDS.DameCodPostal)
                    CROrdenesCompra.SetParameterValue("TelefonoEmpresa", EmpresaDS.DameTelefono1)
                    CROrdenesCompra.SetParameterValue("FaxEmpresa", EmpresaDS.DameFax)
                    CROrdenesCompra.SetParameterValue("NumDecimales", EnlaceDatos.Comun.DameNumDecimales)
                    frm.CrystalReportViewer1.ReportSource = CROrdenesCompra
                    OpenReport(CROrdenesCompra, frm, fMDI, NombreForm)
                Else
                    MsgBox("Se ha producido un error al cargar el Fichero del Informe.", MsgBoxStyle.OkOnly, NombreForm)
                End If
            Else

                MsgBox("No hay datos para mostrar en el informe.", MsgBoxStyle.OkOnly, NombreForm)
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Lists purchase orders using a date range or a list of years, optional suppliers and an
    ''' optional code range. Every condition is appended to selectFecha and joined with AND.
    ''' selectFecha starts as "", so the first condition added never gets a leading AND.
    ''' </summary>
    Public Shared Sub AbrirInformeOrdenCompra(ByVal Desde As Date, _
                                              ByVal Hasta As Date, _
                                              ByVal Años As ArrayList, _
                                              ByVal Proveedores As ArrayList, _
                                              ByVal FiltroFechasAños As fSeleccionDatosListados.SeleccionFechasAños, _
                                              ByVal fMDI As fPrincipal, ByVal CodigoDesde As String, ByVal CodigoHasta As String)
        Try
            Dim NombreForm As String = "Listado de Ordenes de Compra"
            Dim oOrdenesCompra As New OrdenesCompraDS
            Dim selectFecha As String = ""

            If FiltroFechasAños = fSeleccionDatosListados.SeleccionFechasAños.Fechas Then
                selectFecha = " Ordenes_Compra.FechaAlta >= '" & EnlaceDatos.Comun.FechaSQL(Desde) & "' AND Ordenes_Compra.FechaAlta <= '" & EnlaceDatos.Comun.FechaSQL(Hasta) & "'"
            ElseIf Años.Count > 0 Then
                selectFecha = " YEAR(Ordenes_Compra.FechaAlta) IN (" & EnlaceDatos.Comun.ArrayListToString(Años) & ")"
            End If

            If Proveedores.Count > 0 Then
                If selectFecha <> String.Empty Then
                    selectFecha &= " AND "
                End If
                selectFecha &= " ProveedorID IN (" & EnlaceDatos.Comun.ArrayListToString(Proveedores) & ")"
            End If

            ' Either code bound may be given alone. An empty or all-blank bound is ignored, so
            ' "OC5" with an empty upper bound keeps every code from OC5 upwards.
            If Not Trim(CodigoDesde) = String.Empty Or Not Trim(CodigoHasta) = String.Empty Then
                If Not Trim(CodigoDesde) = String.Empty Then
                    If selectFecha <> String.Empty Then
                        selectFecha &= " AND "
                    End If
                    ' Codes are trimmed, and single quotes are doubled so the value stays one SQL
                    ' string literal; for example O'1 becomes 'O''1'. The range compares text, not
                    ' numbers, so "OC10" sorts before "OC9".
                    selectFecha &= " Ordenes_Compra.Codigo >= '" & Trim(CodigoDesde).Replace("'", "''") & "'"
                End If
                If Not Trim(CodigoHasta) = String.Empty Then
                    If selectFecha <> String.Empty Then
                        selectFecha &= " AND "
                    End If
                    selectFecha &= " Ordenes_Compra.Codigo <= '" & Trim(CodigoHasta).Replace("'", "''") & "'"
                End If
            End If

            ' CargarListado receives the combined fragment, which is empty when no filter at all
            ' was chosen.
            Dim totRows As Integer = oOrdenesCompra.CargarListado(selectFecha)

            If totRows > 0 Then

                Dim frm As fPlantillaInforme = New fPlantillaInforme
                Dim CROrdenesCompra As ReportDocument = DameInforme("crOrdenesCompra.rpt")

                If Not IsNothing(CROrdenesCompra) = True Then
                    ConfiguraMargenInforme(CROrdenesCompra)
                    AñadeLogos(CROrdenesCompra, True)
                    CROrdenesCompra.SetDataSource(oOrdenesCompra)
                    CROrdenesCompra.SetParameterValue("NombreComercialEmpresa", EmpresaDS.DameNombreComercial)
                    CROrdenesCompra.SetParameterValue("DireccionEmpresa", EmpresaDS.DameDireccion)
                    CROrdenesCompra.SetParameterValue("PoblacionEmpresa", EmpresaDS.DamePoblacion)
                    CROrdenesCompra.SetParameterValue("CodPostalEmpresa", EmpresaDS.DameCodPostal)
                    CROrdenesCompra.SetParameterValue("TelefonoEmpresa", EmpresaDS.DameTelefono1)
                    CROrdenesCompra.SetParameterValue("FaxEmpresa", EmpresaDS.DameFax)
                    CROrdenesCompra.SetParameterValue("NumDecimales", EnlaceDatos.Comun.DameNumDecimales)
                    frm.CrystalReportViewer1.ReportSource = CROrdenesCompra
                    OpenReport(CROrdenesCompra, frm, fMDI, NombreForm)
                Else
                    MsgBox("Se ha producido un error al cargar el Fichero del Informe.", MsgBoxStyle.OkOnly, NombreForm)
                End If
            Else
                MsgBox("No hay datos para mostrar en el informe.", MsgBoxStyle.OkOnly, NombreForm)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region

#End Region

End Class
