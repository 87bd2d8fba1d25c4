' Builds sales invoice output in one of two forms: a Crystal Reports document shown in a viewer
' form, or fixed-width text pages sent to a dot-matrix printer through
' Imprimir.SendStringToPrinter. The public AbrirInformeFacturaVentas overloads load a
' FacturasVentaDS, either from a list of invoice IDs or from a WHERE fragment built from dates,
' years, clients and a code range. They then choose the output path from MatricialFV and
' ForzarNoMatricial. On the text path, ImprimeFacturaMatricial walks each invoice's delivery-note
' lines and splits them into pages of typed InfoLineaMatricial entries with running totals. For
' each page it calls the header, body and footer printers in that order.
Imports System.Data.SqlClient
Imports System.Text
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine


Partial Public Class Comun

    ''' <summary>
    ''' Prints the footer block of a delivery note. It writes Lineas+1 filler lines (the loop is
    ''' inclusive) plus six more, then one row per tax base padded to five rows, then the payment
    ''' method and a form feed. For example, Lineas 15 gives 16+6 = 22 blank lines before the first
    ''' base row.
    ''' </summary>
    Private Shared Function ImprimePieAlbaranMatricial(ByVal oAlbaranes As EnlaceDatos.AlbaranesVentaDS, ByVal IDAlbaran As Integer, ByVal Lineas As Integer)
        Try
            Dim oBases() As DataRow
            Dim oInfo As StringBuilder
            Dim x As Integer
            Dim i As Integer

            oInfo = New StringBuilder

            For i = 0 To Lineas
                oInfo.AppendLine()
            Next
            oInfo.AppendLine()
            oInfo.AppendLine()
            oInfo.AppendLine()
            oInfo.AppendLine()
            oInfo.AppendLine()
            oInfo.AppendLine()
            ' Tax base rows come from Bases_Imponibles filtered by note ID. With none, no rows
            ' print here and the padding loop below adds five blank lines.
            oBases = oAlbaranes.Bases_Imponibles.Select("AlbaranVentaID=" & IDAlbaran)
            For x = 0 To oBases.Length - 1
                With CType(oBases(x), EnlaceDatos.AlbaranesVentaDS.Bases_ImponiblesRow)
                    ' Only the first base row carries the note's net amount. Later rows use 12
                    ' spaces, the same width as 3 spaces plus the 9-wide field, so the base, VAT
                    ' and surcharge columns stay aligned.
                    If x = 0 Then
                        oInfo.Append(Space(3) & String.Format("{0,9}", oAlbaranes.Albaranes_Venta.FindByIDAlbaranVenta(IDAlbaran).TempNeto))
                    Else
                        oInfo.Append(Space(12))
                    End If
                    oInfo.Append(String.Format("{0,14}", .BaseImponible))
                    oInfo.Append(String.Format("{0,5}", Math.Round(.IVA, 0)))
                    oInfo.Append(String.Format("{0,18}", .ImporteIVA))
                    Dim bMostrarRecargo As Boolean = False
                    ' The surcharge columns appear only when the value is non-null and non-zero.
                    ' Otherwise 5+16 spaces stand in for the 6- and 15-wide fields, so the total
                    ' on the first row still lands in the same column.
                    If Not .IsRecargoEquivalenciaNull AndAlso .RecargoEquivalencia <> 0 Then
                        bMostrarRecargo = True
                    End If
                    If bMostrarRecargo Then
                        oInfo.Append(String.Format("{0,6}", Math.Round(.RecargoEquivalencia, 1)))
                        oInfo.Append(String.Format("{0,15}", .ImporteRecargo))
                    Else
                        oInfo.Append(Space(5))
                        oInfo.Append(Space(16))
                    End If
                    ' The note total closes only the first row; later rows just end the line.
                    If x = 0 Then
                        oInfo.AppendLine(String.Format("{0,18}", oAlbaranes.Albaranes_Venta.FindByIDAlbaranVenta(IDAlbaran).TempImporteTotal))
                    Else
                        oInfo.AppendLine()
                    End If
                End With
            Next

            ' Pads the base block to five rows. With 2 bases the loop runs for 0 to 2 and adds 3
            ' blank lines; with 5 or more bases the upper bound drops below zero and nothing is
            ' added.
            For x = 0 To 4 - oBases.Length
                oInfo.AppendLine()
            Next

            oInfo.AppendLine(Space(5) & String.Format("{0,-30}", oAlbaranes.Albaranes_Venta.FindByIDAlbaranVenta(IDAlbaran).TempFormaPago))

            ' The ASCII form feed ejects the sheet after the payment method line.
            oInfo.Append(ChrW(12))

            Imprimir.SendStringToPrinter(ImpMatricial, oInfo.ToString)

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Prints the body of one page from a prepared list of InfoLineaMatricial entries, one text row
    ''' per entry, and sends it as a single string. Rows are laid out so that right-aligned amounts
    ''' end at column 92: 2+15+38+2+3+7+8+5+12 for a note line, 40+16+36 for Suma anterior and
    ''' 40+15+37 for Suma y sigue.
    ''' </summary>
    Private Shared Function ImprimeLineasAlbaranMatricial(ByVal oAlbaranes As EnlaceDatos.AlbaranesVentaDS, ByVal IDAlbaran As Integer, ByVal InfoLineas As ArrayList)
        Try
            Dim oInfo As StringBuilder
            Dim i As Integer
            Dim sDescripcion As String

            oInfo = New StringBuilder

            For i = 0 To InfoLineas.Count - 1
                Select Case CType(InfoLineas.Item(i), InfoLineaMatricial).Tipo
                    Case TipoLineaMatricial.LineaAlbaran
                        ' IDLinea is looked up in Albaranes_Venta_Lineas of the given dataset, so
                        ' every entry of this type must refer to a line loaded there.
                        With oAlbaranes.Albaranes_Venta_Lineas.FindByIDAlbaranVentaLinea(CType(InfoLineas.Item(i), InfoLineaMatricial).IDLinea)
                            oInfo.Append(Space(2))
                            ' The code is cut to 15 characters before padding, because the width
                            ' specifier only pads and never truncates; longer text would push
                            ' every later column to the right.
                            oInfo.AppendFormat("{0,-15:}", .TempCodigo.Substring(0, IIf(.TempCodigo.Length > 15, 15, .TempCodigo.Length)))
                            ' Line breaks in the description are flattened to spaces so that one
                            ' entry stays one printed row.
                            sDescripcion = .Descripcion.Replace(vbCrLf, " ")
                            oInfo.AppendFormat("{0,-38:}", sDescripcion.Substring(0, IIf(sDescripcion.Length > 38, 38, sDescripcion.Length)))
                            oInfo.Append(Space(2))
                            ' VAT is converted to a whole number before the percent sign is added,
                            ' so 21 prints as "21%" and 4 as " 4%". Convert.ToInt32 rounds halves
                            ' to even.
                            oInfo.AppendFormat("{0,3:}", Convert.ToInt32(.TempPorcentajeIVA) & "%")
                            oInfo.Append(String.Format("{0,7}", Math.Round(.Cantidad, 2)))
                            oInfo.Append(String.Format("{0,8}", Math.Round(.Precio, 2)))
                            ' The discount is rounded to whole units, while quantity, price and
                            ' net keep two decimals. Math.Round's default rounds midpoints to
                            ' even.
                            oInfo.Append(String.Format("{0,5}", Math.Round(.Dto, 0)))
                            oInfo.Append(String.Format("{0,12}", Math.Round(.TempNeto, 2)))
                            oInfo.AppendLine()
                        End With
                    Case TipoLineaMatricial.SumaAnterior
                        oInfo.Append(Space(40))
                        oInfo.Append("Suma anterior...")
                        oInfo.Append(String.Format("{0,36}", Math.Round(CType(InfoLineas.Item(i), InfoLineaMatricial).Importe, 2)))
                        oInfo.AppendLine()
                    Case TipoLineaMatricial.SumaYSigue
                        oInfo.Append(Space(40))
                        oInfo.Append("Suma y sigue...")
                        oInfo.Append(String.Format("{0,37}", Math.Round(CType(InfoLineas.Item(i), InfoLineaMatricial).Importe, 2)))
                        oInfo.AppendLine()
                    ' Any Tipo not listed in this Select Case adds no row at all.
                    Case TipoLineaMatricial.LineaVacia
                        oInfo.AppendLine()
                End Select
            Next

            Imprimir.SendStringToPrinter(ImpMatricial, oInfo.ToString)

        Catch ex As Exception
            Throw ex
        End Try
    End Function

#Region "FactVentas"

    ''' <summary>
    ''' Wraps a single ID in a list and hands it to the list overload, so both share one loading and
    ''' printing path.
    ''' </summary>
    Public Shared Sub AbrirInformeFacturaVentas(ByVal IDFacturaVentas As Integer, ByVal fMDI As fPrincipal, ByVal ForzarNoMatricial As Boolean)
        Try
            Dim aIDs As New ArrayList

            aIDs.Add(IDFacturaVentas)

            AbrirInformeFacturaVentas(aIDs, fMDI, ForzarNoMatricial)

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Loads the invoices for the given IDs, then either shows them in the Crystal report viewer or
    ''' prints each one as text. When nothing loads, a message is shown instead.
    ''' </summary>
    Public Shared Sub AbrirInformeFacturaVentas(ByVal IDFacturaVentas As ArrayList, ByVal fMDI As fPrincipal, ByVal ForzarNoMatricial As Boolean)
        Try
            Dim sTitulo As String

            sTitulo = "Listado de Facturas de Venta"

            Dim oFacturas As New EnlaceDatos.FacturasVentaDS
            'Cargamos el dataset con todas las Facturas de ventas recibidas como parámetro
            If oFacturas.CargarListado(IDFacturaVentas) > 0 Then
                ' Or evaluates both sides. The report path is taken when MatricialFV is False or
                ' the caller forces it; otherwise the invoices are printed as text.
                If MatricialFV = False Or ForzarNoMatricial Then
                    Dim oForm As fPlantillaInforme
                    ' With more than one ID the viewer form gets no customer data. With one, the
                    ' form is built from that invoice's client email, a file name made of the
                    ' trimmed invoice code plus ".pdf", and the code itself.
                    If IDFacturaVentas.Count > 1 Then
                        oForm = New fPlantillaInforme()
                    Else
                        oForm = New fPlantillaInforme(Trim(EnlaceDatos.ClientesDS.DameEmail(EnlaceDatos.FacturasVentaDS.DameClienteID(IDFacturaVentas.Item(0)))), Trim(EnlaceDatos.FacturasVentaDS.DameCodigo(IDFacturaVentas.Item(0))) & ".pdf", EnlaceDatos.FacturasVentaDS.DameCodigo(IDFacturaVentas.Item(0)))
                    End If

                    Dim rptFacturas As CrystalDecisions.CrystalReports.Engine.ReportDocument
                    rptFacturas = DameInforme("crFacturasVenta.rpt")
                    ' DameInforme can return Nothing. In that case the user is told the report
                    ' file failed to load and no viewer opens.
                    If Not IsNothing(rptFacturas) Then
                        Dim oEfectos As New EnlaceDatos.EfectosDS
                        'Cargamos sólo los efectos por pagar
                        oEfectos.CargarIDFactura(IDFacturaVentas, EnlaceDatos.TiposDocumento.FacturaVenta)

                        ConfiguraMargenInforme(rptFacturas)
                        AñadeLogos(rptFacturas, False)

                        'Conectamos el informe con el DataSet cargado
                        rptFacturas.SetDataSource(oFacturas)
                        ' The main report and each subreport need their own data source. Delivery
                        ' notes come from the AlbaranesDS held inside the invoice dataset, and
                        ' payment items come from the separately loaded EfectosDS.
                        rptFacturas.Subreports("crSubAlbaranesVenta").SetDataSource(oFacturas.AlbaranesDS)
                        rptFacturas.Subreports("crSubEfectos").SetDataSource(oEfectos)

                        'Información para el encabezado
                        rptFacturas.SetParameterValue("NombreComercialEmpresa", EnlaceDatos.EmpresaDS.DameNombreComercial)
                        rptFacturas.SetParameterValue("RazonSocialEmpresa", EnlaceDatos.EmpresaDS.DameRazonSocial)
                        rptFacturas.SetParameterValue("RegistroMercantilEmpresa", EnlaceDatos.EmpresaDS.DameRegistroMercantil)
                        rptFacturas.SetParameterValue("CIFEmpresa", EnlaceDatos.EmpresaDS.DameCIF)
                        rptFacturas.SetParameterValue("DireccionEmpresa", EnlaceDatos.EmpresaDS.DameDireccion)
                        rptFacturas.SetParameterValue("PoblacionEmpresa", EnlaceDatos.EmpresaDS.DamePoblacion)
                        rptFacturas.SetParameterValue("CodPostalEmpresa", EnlaceDatos.EmpresaDS.DameCodPostal)
                        rptFacturas.SetParameterValue("TelefonoEmpresa", EnlaceDatos.EmpresaDS.DameTelefono1)
                        rptFacturas.SetParameterValue("FaxEmpresa", EnlaceDatos.EmpresaDS.DameFax)
                        ' The decimal count goes in as a report parameter alongside the company
                        ' header fields.
                        rptFacturas.SetParameterValue("NumDecimales", EnlaceDatos.Comun.DameNumDecimales)

                        ' The viewer's source is set before OpenReport receives the form.
                        oForm.CrystalReportViewer1.ReportSource = rptFacturas
                        OpenReport(rptFacturas, oForm, fMDI, sTitulo)
                    Else
                        MsgBox("Se ha producido un error al cargar el Fichero del Informe.", MsgBoxStyle.OkOnly, sTitulo)
                    End If
                Else
                    Dim i As Integer
                    ' Invoices print in the order their rows sit in Facturas_Venta, which need not
                    ' match the order of the ID list.
                    For i = 0 To oFacturas.Facturas_Venta.Count - 1
                        ImprimeFacturaMatricial(oFacturas, oFacturas.Facturas_Venta(i).IDFacturaVenta)
                    Next
                End If
            Else
                MsgBox("No hay datos para mostrar en el informe.", MsgBoxStyle.OkOnly, sTitulo)
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same flow as the ID-list overload, but the invoices are chosen by a SQL
    ''' condition assembled from the filters. Here the viewer form is always created without
    ''' customer data.
    ''' </summary>
    Public Shared Sub AbrirInformeFacturaVentas(ByVal Desde As Date, ByVal Hasta As Date, ByVal Años As ArrayList, ByVal Clientes As ArrayList, ByVal FiltroFechasAños As fSeleccionDatosListados.SeleccionFechasAños, ByVal fMDI As fPrincipal, ByVal ForzarNoMatricial As Boolean, ByVal CodigoDesde As String, ByVal CodigoHasta As String)
        Try
            Dim sTitulo As String

            sTitulo = "Listado de Facturas de Venta"

            Dim oFacturas As New EnlaceDatos.FacturasVentaDS
            Dim sCondicion As String = ""
            'Cargamos el dataset con las Facturas de ventas, seleccionadas según la condición
            If FiltroFechasAños = fSeleccionDatosListados.SeleccionFechasAños.Fechas Then
                sCondicion &= " Facturas_Venta.Fecha >= '" & EnlaceDatos.Comun.FechaSQL(Desde) & "' AND Facturas_Venta.Fecha <= '" & EnlaceDatos.Comun.FechaSQL(Hasta) & "'"
            Else
                If Años.Count > 0 Then
                    sCondicion = " YEAR(Facturas_Venta.Fecha) IN (" & EnlaceDatos.Comun.ArrayListToString(Años) & ")"
                End If
            End If
            ' Each later clause gets an AND prefix only when the condition already holds
            ' something. Any combination of filters therefore yields a plain conjunction, and no
            ' filters yield an empty string.
            If Clientes.Count > 0 Then
                If sCondicion <> String.Empty Then
                    sCondicion &= " AND "
                End If
                sCondicion &= " ClienteID IN (" & EnlaceDatos.Comun.ArrayListToString(Clientes) & ")"
            End If
            ' Code bounds are compared as text, so "F10" sorts before "F9". Each bound is trimmed
            ' and has its quotes doubled so the value stays inside the SQL literal.
            If Trim(CodigoDesde) <> String.Empty Or Trim(CodigoHasta) <> String.Empty Then
                If Trim(CodigoDesde) <> String.Empty Then
                    If sCondicion <> String.Empty Then
                        sCondicion &= " AND "
                    End If
                    sCondicion &= " Facturas_Venta.Codigo >= '" & Trim(CodigoDesde).Replace("'", "''") & "'"
                End If
                If Trim(CodigoHasta) <> String.Empty Then
                    If sCondicion <> String.Empty Then
                        sCondicion &= " AND "
                    End If
                    sCondicion &= " Facturas_Venta.Codigo <= '" & Trim(CodigoHasta).Replace("'", "''") & "'"
                End If
            End If

            If oFacturas.CargarListado(sCondicion) > 0 Then
                If MatricialFV = False Or ForzarNoMatricial Then
                    Dim oForm As New fPlantillaInforme()

                    Dim rptFacturas As CrystalDecisions.CrystalReports.Engine.ReportDocument
                    rptFacturas = DameInforme("crFacturasVenta.rpt")
                    If Not IsNothing(rptFacturas) Then
                        Dim oEfectos As New EnlaceDatos.EfectosDS
                        'Cargamos sólo los efectos por pagar
                        oEfectos.CargarIDFactura(oFacturas.DameIDsCargados, EnlaceDatos.TiposDocumento.FacturaVenta)

                        ConfiguraMargenInforme(rptFacturas)
                        AñadeLogos(rptFacturas, False)

                        'Conectamos el informe con el DataSet cargado
                        rptFacturas.SetDataSource(oFacturas)
                        rptFacturas.Subreports("crSubAlbaranesVenta").SetDataSource(oFacturas.AlbaranesDS)
                        rptFacturas.Subreports("crSubEfectos").SetDataSource(oEfectos)

                        'Información para el encabezado
                        rptFacturas.SetParameterValue("NombreComercialEmpresa", EnlaceDatos.EmpresaDS.DameNombreComercial)
                        rptFacturas.SetParameterValue("RazonSocialEmpresa", EnlaceDatos.EmpresaDS.DameRazonSocial)
                        rptFacturas.SetParameterValue("RegistroMercantilEmpresa", EnlaceDatos.EmpresaDS.DameRegistroMercantil)
                        rptFacturas.SetParameterValue("CIFEmpresa", EnlaceDatos.EmpresaDS.DameCIF)
                        rptFacturas.SetParameterValue("DireccionEmpresa", EnlaceDatos.EmpresaDS.DameDireccion)
                        rptFacturas.SetParameterValue("PoblacionEmpresa", EnlaceDatos.EmpresaDS.DamePoblacion)
                        rptFacturas.SetParameterValue("CodPostalEmpresa", EnlaceDatos.EmpresaDS.DameCodPostal)
                        rptFacturas.SetParameterValue("TelefonoEmpresa", EnlaceDatos.EmpresaDS.DameTelefono1)
                        rptFacturas.SetParameterValue("FaxEmpresa", EnlaceDatos.EmpresaDS.DameFax)
                        rptFacturas.SetParameterValue("NumDecimales", EnlaceDatos.Comun.DameNumDecimales)

                        oForm.CrystalReportViewer1.ReportSource = rptFacturas
                        OpenReport(rptFacturas, oForm, fMDI, sTitulo)
                    Else
                        MsgBox("Se ha producido un error al cargar el Fichero del Informe.", MsgBoxStyle.OkOnly, sTitulo)
                    End If
                Else
                    Dim i As Integer
                    For i = 0 To oFacturas.Facturas_Venta.Count - 1
                        ImprimeFacturaMatricial(oFacturas, oFacturas.Facturas_Venta(i).IDFacturaVenta)
                    Next
                End If
            Else
                MsgBox("No hay datos para mostrar en el informe.", MsgBoxStyle.OkOnly, sTitulo)
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Prints one invoice as a series of pages, each with a header and body entries, and a footer
    ''' after the last body. Lines of all the invoice's delivery notes are gathered in note-code
    ''' order, and each note's lines are preceded by a blank entry, a note header entry and a
    ''' separator. ImporteLineas keeps the net sum of lines placed so far for the carry-forward
    ''' rows.
    ''' </summary>
    Private Shared Function ImprimeFacturaMatricial(ByVal oFacturas As EnlaceDatos.FacturasVentaDS, ByVal IDFactura As Integer)
        Try
            With oFacturas.Facturas_Venta.FindByIDFacturaVenta(IDFactura)
                Dim i As Integer
                Dim ImporteLineas As Decimal
                Dim NumDelExportador As Integer
                Dim oAlbaranes() As DataRow
                Dim oLineas() As DataRow
                Dim x As Integer
                Dim y As Integer
                Dim lLineas As ArrayList
                Dim InfoLineas As ArrayList
                Dim oInfoLinea As InfoLineaMatricial

                ' Starting at -1 makes the first line open a note header unless its note ID is -1.
                NumDelExportador = -1
                ' i is the page number printed in each header.
                i = 1
                ImporteLineas = 0
                ImprimeCabeceraFacturaMatricial(oFacturas, IDFactura, i)

                ' Notes are taken in ascending Codigo order. Their line IDs are collected first,
                ' so the paging loop below can walk one flat list.
                oAlbaranes = oFacturas.AlbaranesDS.Albaranes_Venta.Select("FacturaVentaID=" & IDFactura, "Codigo ASC")

                lLineas = New ArrayList

                For x = 0 To oAlbaranes.Length - 1
                    oLineas = oFacturas.AlbaranesDS.Albaranes_Venta_Lineas.Select("AlbaranVentaID=" & CType(oAlbaranes(x), EnlaceDatos.AlbaranesVentaDS.Albaranes_VentaRow).IDAlbaranVenta)

                    For y = 0 To oLineas.Length - 1
                        lLineas.Add(CType(oLineas(y), EnlaceDatos.AlbaranesVentaDS.Albaranes_Venta_LineasRow).IDAlbaranVentaLinea)
                    Next
                Next

                InfoLineas = New ArrayList

                For y = 0 To lLineas.Count - 1
                    With oFacturas.AlbaranesDS.Albaranes_Venta_Lineas.FindByIDAlbaranVentaLinea(lLineas(y))
                        ' The page limit is tested before anything is added. A page at 25 entries
                        ' that starts a new note gains four entries (blank, header, separator,
                        ' line) and reaches 29.
                        If InfoLineas.Count < 26 Then
                            If NumDelExportador <> .AlbaranVentaID Then
                                Dim oInfoNewLinea As InfoLineaMatricial

                                'Mete una línea en blanco
                                oInfoNewLinea = New InfoLineaMatricial
                                oInfoNewLinea.Tipo = TipoLineaMatricial.LineaVacia
                                InfoLineas.Add(oInfoNewLinea)

                                'Mete la cabecera del nuevo albarán
                                oInfoLinea = New InfoLineaMatricial
                                oInfoLinea.Tipo = TipoLineaMatricial.CabeceraAlbaran
                                oInfoLinea.IDAlbaran = .AlbaranVentaID
                                InfoLineas.Add(oInfoLinea)

                                'Mete separador
                                oInfoNewLinea = New InfoLineaMatricial
                                oInfoNewLinea.Tipo = TipoLineaMatricial.Separador
                                InfoLineas.Add(oInfoNewLinea)

                                ' Remembering the note ID means later lines of the same note get
                                ' no repeated header.
                                NumDelExportador = .AlbaranVentaID
                            End If

                            'Mete la línea de la factura
                            oInfoLinea = New InfoLineaMatricial
                            oInfoLinea.Tipo = TipoLineaMatricial.LineaFactura
                            oInfoLinea.IDLinea = .IDAlbaranVentaLinea
                            InfoLineas.Add(oInfoLinea)

                            ' Running amount of all lines placed so far, shown in Suma y sigue.
                            ImporteLineas += .TempNeto
                        Else
                                ' When the page is full, it ends with a blank entry and a Suma y
                                ' sigue row holding the total before this line. The page is then
                                ' printed, ImprimePieVacioMatricial is called, and a header with
                                ' the next page number is sent.
                                Dim oInfoNewLinea As InfoLineaMatricial
                                'Mete una línea en blanco
                                oInfoNewLinea = New InfoLineaMatricial
                                oInfoNewLinea.Tipo = TipoLineaMatricial.LineaVacia
                                InfoLineas.Add(oInfoNewLinea)
                                'Mete la suma y sigue
                                oInfoNewLinea = New InfoLineaMatricial
                                oInfoNewLinea.Tipo = TipoLineaMatricial.SumaYSigue
                                oInfoNewLinea.Importe = ImporteLineas
                                InfoLineas.Add(oInfoNewLinea)
                                'Imprime la hoja
                                ImprimeLineasFacturaMatricial(oFacturas, IDFactura, InfoLineas)
                                ImprimePieVacioMatricial()
                                i += 1
                                ImprimeCabeceraFacturaMatricial(oFacturas, IDFactura, i)
                                ' The same list is reused for the next page, which opens with Suma
                                ' anterior carrying the same amount, followed by a blank entry.
                                InfoLineas.Clear()
                                'Mete una suma anterior
                                oInfoNewLinea = New InfoLineaMatricial
                                oInfoNewLinea.Tipo = TipoLineaMatricial.SumaAnterior
                                oInfoNewLinea.Importe = ImporteLineas
                                InfoLineas.Add(oInfoNewLinea)
                                'Mete una línea en blanco
                                oInfoNewLinea = New InfoLineaMatricial
                                oInfoNewLinea.Tipo = TipoLineaMatricial.LineaVacia
                                InfoLineas.Add(oInfoNewLinea)
                                ' A note header is not repeated when the page break falls inside
                                ' one note; it appears only when this line belongs to a different
                                ' note.
                                If NumDelExportador <> .AlbaranVentaID Then
                                    Dim oInfoNewLinea2 As InfoLineaMatricial
                                    'Mete una línea en blanco
                                    oInfoNewLinea2 = New InfoLineaMatricial
                                    oInfoNewLinea2.Tipo = TipoLineaMatricial.LineaVacia
                                    InfoLineas.Add(oInfoNewLinea2)
                                    'Mete la cabecera del nuevo albarán
                                    oInfoLinea = New InfoLineaMatricial
                                    oInfoLinea.Tipo = TipoLineaMatricial.CabeceraAlbaran
                                    oInfoLinea.IDAlbaran = .AlbaranVentaID
                                    InfoLineas.Add(oInfoLinea)
                                    'Mete separador
                                    oInfoNewLinea2 = New InfoLineaMatricial
                                    oInfoNewLinea2.Tipo = TipoLineaMatricial.Separador
                                    InfoLineas.Add(oInfoNewLinea2)
                                    NumDelExportador = .AlbaranVentaID
                                End If
                                'Mete la línea de la factura
                                oInfoLinea = New InfoLineaMatricial
                                oInfoLinea.Tipo = TipoLineaMatricial.LineaFactura
                                oInfoLinea.IDLinea = .IDAlbaranVentaLinea
                                InfoLineas.Add(oInfoLinea)
                                ' The line is added to the running total after the carry rows were
                                ' built, so neither carry row includes it.
                                ImporteLineas += .TempNeto
                        End If
                    End With
                Next

                ' The last body is printed first. The footer then gets 26 minus the entries used
                ' minus one as its filler count, so 10 entries give 15.
                ImprimeLineasFacturaMatricial(oFacturas, IDFactura, InfoLineas)
                ImprimePieFacturaMatricial(oFacturas, IDFactura, 26 - InfoLineas.Count - 1)

            End With

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Prints the page header: an ESC control sequence, the customer address block starting at
    ''' column 51, and one row with the invoice code, date, client ID, CIF and page number.
    ''' </summary>
    Private Shared Function ImprimeCabeceraFacturaMatricial(ByVal oFacturas As EnlaceDatos.FacturasVentaDS, ByVal IDFactura As Integer, ByVal NumPagina As Integer)
        Try
            Dim oInfo As StringBuilder
            Dim sContacto As String

            oInfo = New StringBuilder

            With oFacturas.Facturas_Venta.FindByIDFacturaVenta(IDFactura)
                ' ESC (character 27) followed by "M" goes to the printer ahead of the text as a
                ' control sequence.
                oInfo.Append(ChrW(27) & "M")
                oInfo.AppendLine()
                oInfo.AppendLine()
                oInfo.AppendLine()
                oInfo.AppendLine()
                oInfo.AppendLine()
                oInfo.AppendLine()
                oInfo.Append(Space(50))
                ' Each address field is cut to 36 characters and left-aligned in 36, so the block
                ' keeps a fixed width. The contact is read from the client record via
                ' DameContacto, not from the invoice.
                oInfo.AppendFormat("{0,-36:}", .RazonSocial.Substring(0, IIf(.RazonSocial.Length > 36, 36, .RazonSocial.Length)))
                oInfo.AppendLine()
                sContacto = EnlaceDatos.ClientesDS.DameContacto(.ClienteID)
                oInfo.Append(Space(50))
                oInfo.AppendFormat("{0,-36:}", sContacto.Substring(0, IIf(sContacto.Length > 36, 36, sContacto.Length)))
                oInfo.AppendLine()
                oInfo.Append(Space(50))
                oInfo.AppendFormat("{0,-36:}", .Direccion.Substring(0, IIf(.Direccion.Length > 36, 36, .Direccion.Length)))
                oInfo.AppendLine()
                oInfo.Append(Space(50))
                oInfo.AppendFormat("{0,-36:}", .CodPostal.Substring(0, IIf(.CodPostal.Length > 36, 36, .CodPostal.Length)))
                oInfo.AppendLine()
                oInfo.Append(Space(50))
                oInfo.AppendFormat("{0,-36:}", .Poblacion.Substring(0, IIf(.Poblacion.Length > 36, 36, .Poblacion.Length)))
                oInfo.AppendLine()
                oInfo.AppendLine()
                oInfo.AppendLine()
                oInfo.AppendLine()
                oInfo.AppendLine()
                oInfo.AppendLine()
                oInfo.AppendLine()
                oInfo.AppendLine()
                oInfo.AppendLine()
                oInfo.Append(Space(5))
                oInfo.Append("FACTURA")
                ' Only argument 0 appears in these format strings, so the trailing numbers have no
                ' effect on the output. The fields are right-aligned with 5-space gaps between
                ' them.
                oInfo.Append(String.Format("{0,22}", .Codigo, 1, 22))
                oInfo.Append(Space(5))
                ' ToShortDateString follows the current culture, so the text in the 12-wide date
                ' field depends on regional settings.
                oInfo.Append(String.Format("{0,12}", .Fecha.ToShortDateString, 1, 12))
                oInfo.Append(Space(5))
                oInfo.Append(String.Format("{0,12}", .ClienteID, 1, 12))
                oInfo.Append(Space(5))
                oInfo.Append(String.Format("{0,12}", .CIF, 1, 12))
                oInfo.Append(Space(5))
                oInfo.Append(String.Format("{0,3}", NumPagina, 1, 3))
                oInfo.AppendLine()
                oInfo.AppendLine()
                oInfo.AppendLine()
            End With

            ' Each header is sent as its own string, separate from the body and footer of its
            ' page.
            Imprimir.SendStringToPrinter(ImpMatricial, oInfo.ToString)

        Catch ex As Exception
            Throw ex
        End Try
    End Function

#End Region

End Class
