' Turns warehouse and payment data sets into Crystal Reports shown in an fPlantillaInforme viewer,
' and writes warehouse stock to an Excel workbook. Most report methods follow one path: load a
' data set, show a "no data" message when the load returns zero, get the report with DameInforme,
' bind data and parameters, set it as the viewer's source and pass both to OpenReport with the MDI
' parent. Single-ID overloads wrap the ID in an ArrayList and delegate to a list overload. Each
' method's Catch rethrows, so errors reach the caller.
Imports EnlaceDatos
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Drawing.Printing
Imports System
Imports System.IO
Imports Microsoft.Office.Interop

Partial Public Class Comun

    ''' <summary>
    ''' Writes the rows of DS.Estado_Almacen to a new Excel workbook saved at Fichero. A wait dialog
    ''' shows progress, and Excel is shut down in the Finally block whether the export succeeds or
    ''' fails.
    ''' </summary>
    Private Shared Sub EstadoAlmacenAExcel(ByVal DS As EnlaceDatos.EstadoAlmacenDS, ByVal Fichero As String)
        'Instanciamos un WaitDialog
        Dim Texto As String = "Exportando a Excel"
        Dim TextoEncima As String = "Estado del Almacén"
        Dim tamaño As New System.Drawing.Size(300, 75)
        Dim waitDialog As New DevExpress.Utils.WaitDialogForm(Texto, TextoEncima, tamaño)
        waitDialog.Show()

        ' These are declared outside the Try so the Finally block can close whatever was created
        ' before a failure. If creating Excel throws, both stay Nothing and their cleanup is
        ' skipped.
        Dim objWorkBook As Excel._Workbook
        Dim objCurWorkSheet As Excel.Worksheet
        Dim objExcel As Microsoft.Office.Interop.Excel.Application
        Try
            objExcel = New Microsoft.Office.Interop.Excel.Application
            objWorkBook = objExcel.Workbooks.Add
            objCurWorkSheet = objWorkBook.Worksheets(1)
            With objCurWorkSheet
                .Range("B2").Value = "ESTADO DEL ALMACÉN"
                .Range("B2").Font.Bold = True
                .Range("B2").Font.Name = "Calibri"
                .Range("B2").Font.Size = 11
                .Range("B2").HorizontalAlignment = Excel.Constants.xlCenter
                ' Merges B2:K2 so the centred title spans the ten data columns. The True argument
                ' merges each row of the range separately, which here is the single row 2.
                .Range("B2", "K2").Merge(True)

                ' Only the four outer edges of the header block B4:K4 get borders, so there are no
                ' lines between the header cells.
                .Range("B4", "K4").Borders(Excel.XlBordersIndex.xlEdgeLeft).LineStyle = Excel.XlLineStyle.xlContinuous
                .Range("B4", "K4").Borders(Excel.XlBordersIndex.xlEdgeTop).LineStyle = Excel.XlLineStyle.xlContinuous
                .Range("B4", "K4").Borders(Excel.XlBordersIndex.xlEdgeBottom).LineStyle = Excel.XlLineStyle.xlContinuous
                .Range("B4", "K4").Borders(Excel.XlBordersIndex.xlEdgeRight).LineStyle = Excel.XlLineStyle.xlContinuous
                .Range("B4", "K4").Font.Bold = True
                .Range("B4", "K4").Font.Name = "Calibri"
                .Range("B4", "K4").Font.Size = 11

                .Range("B4").Value = "Almacén"
                .Range("C4").Value = "Código"
                .Range("D4").Value = "Descripción"
                .Range("E4").Value = "Ubicación 1"
                .Range("F4").Value = "Ubicación 2"
                .Range("G4").Value = "Ubicación 3"
                .Range("H4").Value = "Ubicación 4"
                .Range("I4").Value = "Lote"
                .Range("J4").Value = "Caducidad"
                .Range("K4").Value = "Stock"

                Dim dv As New DataView()
                dv.Table = DS.Estado_Almacen
                ' Sorting the view rather than the table leaves DS untouched. It orders the output
                ' by warehouse, then code, the four locations, lot and expiry.
                dv.Sort = "TempAlmacen, TempCodigo, Ubicacion1, Ubicacion2, Ubicacion3, Ubicacion4, Lote, Caducidad"

                ' The header sits in row 4, so view row i goes to sheet row i + 5. For example,
                ' the first sorted row (i = 0) lands in row 5 and the tenth (i = 9) in row 14. An
                ' empty view writes only the title and header.
                For i As Integer = 0 To dv.Count - 1
                    ' The caption counts from 1, so it reads "Exportando 1 de N" for the first row
                    ' and "Exportando N de N" for the last.
                    waitDialog.Caption = "Exportando " & (i + 1) & " de " & dv.Count
                    .Range("B" & i + 5).Value = CType(dv.Item(i).Row, EstadoAlmacenDS.Estado_AlmacenRow).TempAlmacen
                    .Range("C" & i + 5).Value = CType(dv.Item(i).Row, EstadoAlmacenDS.Estado_AlmacenRow).TempCodigo
                    .Range("D" & i + 5).Value = CType(dv.Item(i).Row, EstadoAlmacenDS.Estado_AlmacenRow).TempDescripcion
                    .Range("E" & i + 5).Value = CType(dv.Item(i).Row, EstadoAlmacenDS.Estado_AlmacenRow).Ubicacion1
                    .Range("F" & i + 5).Value = CType(dv.Item(i).Row, EstadoAlmacenDS.Estado_AlmacenRow).Ubicacion2
                    .Range("G" & i + 5).Value = CType(dv.Item(i).Row, EstadoAlmacenDS.Estado_AlmacenRow).Ubicacion3
                    .Range("H" & i + 5).Value = CType(dv.Item(i).Row, EstadoAlmacenDS.Estado_AlmacenRow).Ubicacion4
                    .Range("I" & i + 5).Value = CType(dv.Item(i).Row, EstadoAlmacenDS.Estado_AlmacenRow).Lote
                    ' A null expiry leaves column J empty for that row. Reading Caducidad on a
                    ' null field of a typed row would throw.
                    If Not CType(dv.Item(i).Row, EstadoAlmacenDS.Estado_AlmacenRow).IsCaducidadNull Then
                        .Range("J" & i + 5).Value = CType(dv.Item(i).Row, EstadoAlmacenDS.Estado_AlmacenRow).Caducidad
                    End If
                    .Range("K" & i + 5).Value = CType(dv.Item(i).Row, EstadoAlmacenDS.Estado_AlmacenRow).Stock
                Next

                ' Column widths are fitted after all values are written, so they match the longest
                ' header or data value in each column.
                .Columns("B:K").autofit()
            End With
            waitDialog.Caption = "Grabando archivo"
            ' SaveAs cannot write into a folder that does not exist, so the target folder is
            ' created first.
            If Not Directory.Exists(Path.GetDirectoryName(Fichero)) Then
                Directory.CreateDirectory(Path.GetDirectoryName(Fichero))
            End If
            objWorkBook.SaveAs(Fichero)
            MsgBox("Exportación creada correctamente", MsgBoxStyle.OkOnly, "Estado del Almacén")

        Catch e As System.Exception
            Throw e
        Finally
            ' The dialog is closed here so it is removed even when the export throws.
            waitDialog.Close()
            If objWorkBook IsNot Nothing Then
                ' Closes with False so Excel neither saves again nor prompts. The file was already
                ' written by SaveAs.
                objWorkBook.Close(False)
                NAR(objWorkBook)
            End If
            ' The Workbooks collection is closed and passed to NAR before Quit, and the
            ' application object is passed to NAR after it.
            If objExcel IsNot Nothing Then
                objExcel.Workbooks.Close()
                NAR(objExcel.Workbooks)
                objExcel.Quit()
                NAR(objExcel)
            End If
            ' Forces a garbage collection once the COM references held above have been handed to
            ' NAR.
            GC.Collect()
        End Try
    End Sub

    ''' <summary>
    ''' Shows the stock movements of one article, optionally limited by date. TieneDesde and
    ''' TieneHasta go both to the loader and to the report, so the report gets the same flags the
    ''' data was filtered with. Desde and Hasta are sent even when their flag is False.
    ''' </summary>
    Public Shared Function AbrirInformeMovimientosAlmacen(ByVal IDArticulo As Integer, _
                                                          ByVal TieneDesde As Boolean, _
                                                          ByVal Desde As Date, _
                                                          ByVal TieneHasta As Boolean, _
                                                          ByVal Hasta As Date, _
                                                          ByVal fMDI As fPrincipal) As Integer
        Try
            Const Titulo As String = "Listado de Movimientos de Almacen"

            Dim DS As New MovimientosAlmacenDS()
            If DS.Cargar(IDArticulo, Desde, Hasta, TieneDesde, TieneHasta) > 0 Then
                Dim Visor As New fPlantillaInforme()
                Dim Informe As ReportDocument = DameInforme("crMovimientosAlmacen.rpt")
                If Not IsNothing(Informe) Then
                    Informe.SetDataSource(DS)
                    Informe.SetParameterValue("TieneDesde", TieneDesde)
                    Informe.SetParameterValue("TieneHasta", TieneHasta)
                    Informe.SetParameterValue("Desde", Desde)
                    Informe.SetParameterValue("Hasta", Hasta)
                    ' The article's code and description are looked up separately through
                    ' ArticulosDS by IDArticulo and passed as parameters.
                    Informe.SetParameterValue("Codigo", ArticulosDS.DameCodigo(IDArticulo))
                    Informe.SetParameterValue("Descripcion", ArticulosDS.DameDescripcion(IDArticulo))
                    ' The four values from EnlaceDatos.Comun.DameUbicacion1 to DameUbicacion4 are
                    ' passed as report parameters Ubicacion1 to Ubicacion4.
                    Informe.SetParameterValue("Ubicacion1", EnlaceDatos.Comun.DameUbicacion1())
                    Informe.SetParameterValue("Ubicacion2", EnlaceDatos.Comun.DameUbicacion2())
                    Informe.SetParameterValue("Ubicacion3", EnlaceDatos.Comun.DameUbicacion3())
                    Informe.SetParameterValue("Ubicacion4", EnlaceDatos.Comun.DameUbicacion4())
                    Visor.CrystalReportViewer1.ReportSource = Informe
                    OpenReport(Informe, Visor, fMDI, Titulo)
                Else
                    MsgBox("Se ha producido un error al cargar el Fichero del Informe.", MsgBoxStyle.OkOnly, Titulo)
                End If
            Else
                MsgBox("No hay datos para mostrar en el informe.", MsgBoxStyle.OkOnly, Titulo)
            End If

        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Wraps one document ID in a list so single and multiple transfer documents share the report
    ''' code below.
    ''' </summary>
    Public Shared Sub AbrirInformeDocumentoTraspaso(ByVal IDDocumento As Integer, ByVal fMDI As fPrincipal)
        Try
            Dim DocumentosTraspaso As New ArrayList
            DocumentosTraspaso.Add(IDDocumento)

            AbrirInformeDocumentoTraspaso(DocumentosTraspaso, fMDI)
        Catch ex As System.Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Loads every transfer document in IDDocumentos into one data set and shows them together in
    ''' crDocumentosTraspaso.rpt. The report takes no parameters; everything comes from the bound
    ''' data set.
    ''' </summary>
    Public Shared Sub AbrirInformeDocumentoTraspaso(ByVal IDDocumentos As ArrayList, ByVal fMDI As fPrincipal)
        Try
            Const Titulo As String = "Listado de Documentos de Traspaso"

            Dim DS As New DocumentosTraspasoDS()
            If DS.Cargar(IDDocumentos) > 0 Then
                Dim Visor As New fPlantillaInforme()
                Dim Informe As ReportDocument = DameInforme("crDocumentosTraspaso.rpt")
                If Not IsNothing(Informe) Then
                    Informe.SetDataSource(DS)
                    Visor.CrystalReportViewer1.ReportSource = Informe
                    OpenReport(Informe, Visor, fMDI, Titulo)
                Else
                    MsgBox("Se ha producido un error al cargar el Fichero del Informe.", MsgBoxStyle.OkOnly, Titulo)
                End If
            Else
                MsgBox("No hay datos para mostrar en el informe.", MsgBoxStyle.OkOnly, Titulo)
            End If

        Catch ex As System.Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Wraps the single ID in a list and hands it to AbrirInformeHojaCarga with the same MDI
    ''' parent.
    ''' </summary>
    Public Shared Sub AbrirInformeDocumentoMontaje(ByVal IDMontaje As Integer, ByVal fMDI As fPrincipal)
        Try
            Dim DocumentosMontaje As New ArrayList
            DocumentosMontaje.Add(IDMontaje)

            AbrirInformeHojaCarga(DocumentosMontaje, fMDI)
        Catch ex As System.Exception
            Throw ex
        End Try
    End Sub

    Public Shared Sub AbrirInformeDocumentoMontaje(ByVal IDMontaje As ArrayList, ByVal fMDI As fPrincipal)
        Try
            Const Titulo As String = "Listado de Documento de Montaje"

        Catch ex As System.Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Builds the profitability report for one assembly document from two data sets, both loaded by
    ''' the same IDMontaje. Unlike the other reports, it opens the report file first and checks no
    ''' row count before showing it.
    ''' </summary>
    Public Shared Sub AbrirInformeRentabilidadLote(ByVal IDMontaje As Integer, ByVal fMDI As fPrincipal)
        Try
            Dim Visor As New fPlantillaInforme()
            Dim Informe As ReportDocument = DameInforme("crRentabilidadLote.rpt")
            If Not IsNothing(Informe) Then
                Dim dsMontaje As New EnlaceDatos.MontajesDS
                Dim dsVentas As New EnlaceDatos.dsRentabilidadLote
                dsMontaje.Cargar(IDMontaje)
                dsVentas.Cargar(IDMontaje)
                ' Each subreport is bound to its own data set by name. crSubMontaje gets the
                ' assembly data and crSubVentas the sales data; the main report itself gets no
                ' data source here.
                Informe.Subreports.Item("crSubMontaje").SetDataSource(dsMontaje)
                Informe.Subreports.Item("crSubVentas").SetDataSource(dsVentas)

                ' The entry amount, sales total and lot are worked out in code and sent as
                ' parameters, so the main report shows them without reading the subreports. If no
                ' Montaje row has IDMontaje, FindByIDMontaje returns Nothing and reading Lote
                ' raises an exception that the Catch rethrows.
                Informe.SetParameterValue("ImporteEntrada", dsMontaje.DameTotalEntrada(IDMontaje))
                Informe.SetParameterValue("ImporteVentas", dsVentas.DameTotalVentas)
                Informe.SetParameterValue("Lote", dsMontaje.Montaje.FindByIDMontaje(IDMontaje).Lote)

                Visor.CrystalReportViewer1.ReportSource = Informe
                OpenReport(Informe, Visor, fMDI, "Informe de Rentabilidad por Doc. Montaje")
            Else
                MsgBox("Se ha producido un error al cargar el Fichero del Informe.", MsgBoxStyle.OkOnly, "Informe de Rentabilidad por Doc. Montaje")
            End If
        Catch ex As System.Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Single-remittance entry point; it reuses the list overload with a one-item ArrayList.
    ''' </summary>
    Public Shared Sub AbrirInformeRemesa(ByVal IDRemesa As Integer, ByVal fMDI As fPrincipal)
        Try
            Dim Remesas As New ArrayList
            Remesas.Add(IDRemesa)

            AbrirInformeRemesa(Remesas, fMDI)
        Catch ex As System.Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Lists the given remittances with their bills in a subreport, under a header with the
    ''' company's details.
    ''' </summary>
    Public Shared Sub AbrirInformeRemesa(ByVal IDRemesas As ArrayList, ByVal fMDI As fPrincipal)
        Try
            Const Titulo As String = "Listado de Remesas"

            Dim DS As New RemesasDS()
            If DS.CargarListado(IDRemesas) > 0 Then
                Dim Visor As New fPlantillaInforme()
                Dim Informe As ReportDocument = DameInforme("crRemesas.rpt")
                If Not IsNothing(Informe) Then
                    ' Margins and logos are applied to the report object before data is bound.
                    ' AñadeLogos receives True here.
                    ConfiguraMargenInforme(Informe)
                    AñadeLogos(Informe, True)
                    Informe.SetDataSource(DS)
                    ' The bills subreport needs its own source. It is bound to DS.EfectosDS, the
                    ' data the remittance load fills alongside the main tables.
                    Informe.Subreports.Item("crSubEfectos").SetDataSource(DS.EfectosDS)

                    ' Company name, address, town, postcode, first phone and fax come from
                    ' EmpresaDS as parameters rather than from the bound data.
                    Informe.SetParameterValue("RazonSocialEmpresa", EmpresaDS.DameRazonSocial)
                    Informe.SetParameterValue("DireccionEmpresa", EmpresaDS.DameDireccion)
                    Informe.SetParameterValue("PoblacionEmpresa", EmpresaDS.DamePoblacion)
                    Informe.SetParameterValue("CodPostalEmpresa", EmpresaDS.DameCodPostal)
                    Informe.SetParameterValue("TelefonoEmpresa", EmpresaDS.DameTelefono1)
                    Informe.SetParameterValue("FaxEmpresa", EmpresaDS.DameFax)

                    Visor.CrystalReportViewer1.ReportSource = Informe
                    OpenReport(Informe, Visor, fMDI, Titulo)
                Else
                    MsgBox("Se ha producido un error al cargar el Fichero del Informe.", MsgBoxStyle.OkOnly, Titulo)
                End If
            Else
                MsgBox("No hay datos para mostrar en el informe.", MsgBoxStyle.OkOnly, Titulo)
            End If

        Catch ex As System.Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Lists pending bills. Which rows count as pending is decided by CargarPendientes; this method
    ''' only checks that some came back.
    ''' </summary>
    Public Shared Sub AbrirInformeEfectosPendientes(ByVal fMDI As fPrincipal)
        Try
            Const Titulo As String = "Listado de Efectos Pendientes"

            Dim DS As New EnlaceDatos.EfectosDS()
            If DS.CargarPendientes() > 0 Then
                Dim Visor As New fPlantillaInforme()
                Dim Informe As ReportDocument = DameInforme("crEfectosPendientes.rpt")
                If Not IsNothing(Informe) Then
                    Informe.SetDataSource(DS)

                    Visor.CrystalReportViewer1.ReportSource = Informe
                    OpenReport(Informe, Visor, fMDI, Titulo)
                Else
                    MsgBox("Se ha producido un error al cargar el Fichero del Informe.", MsgBoxStyle.OkOnly, Titulo)
                End If
            Else
                MsgBox("No hay datos para mostrar en el informe.", MsgBoxStyle.OkOnly, Titulo)
            End If
        Catch ex As System.Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Asks the user for a client and date range, then lists settled bills that match. If the
    ''' dialog is not accepted with OK, nothing is loaded and no message is shown.
    ''' </summary>
    Public Shared Sub AbrirInformeEfectosLiquidados(ByVal fMDI As fPrincipal)
        Try
            Const Titulo As String = "Listado de Efectos Liquidados"

            Dim DS As New EnlaceDatos.EfectosDS()
            Dim Sel As New fSeleccionClienteFechas()

            If Sel.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' Builds a row filter that starts from SituacionID=3. Each later option is added
                ' with AND, so every chosen condition must hold.
                Dim filtro As New Text.StringBuilder("SituacionID=3")

                ' An IDSujeto of -1 means no client was chosen, so no subject filter is added.
                ' Otherwise both the subject ID and its type must match, since the ID alone is
                ' paired with a type.
                If Sel.IDSujeto <> -1 Then
                    filtro.Append(" AND SujetoID=" & Sel.IDSujeto & " AND TipoSujetoID=" & Sel.IDTipoSujeto)
                End If

                If Sel.FiltroDesde Then
                    ' The start date is formatted by EnlaceDatos.Comun.FechaSQL and quoted. It
                    ' compares against FechaVencimiento with >=, so bills due on the start day are
                    ' included.
                    filtro.Append(" AND FechaVencimiento >= '" & EnlaceDatos.Comun.FechaSQL(Sel.FechaDesde) & "'")
                End If

                If Sel.FiltroHasta Then
                    ' The end date is written as yyyy-MM-dd with the invariant culture and then
                    ' T23:59:59. A bill due at any time on the last chosen day still passes <=,
                    ' whereas a bare date would stop at midnight at the start of that day.
                    filtro.Append(" AND FechaVencimiento <= '" & Sel.FechaHasta.ToString("yyyy-MM-dd", System.Globalization.CultureInfo.InvariantCulture) & "T23:59:59'")
                End If

                ' The finished filter is passed as text to Cargar. The "no data" message appears
                ' only after the user has chosen a filter that matches no rows.
                If DS.Cargar(filtro.ToString, False) > 0 Then
                    Dim Visor As New fPlantillaInforme()
                    Dim Informe As ReportDocument = DameInforme("crEfectosLiquidados.rpt")
                    If Not IsNothing(Informe) Then
                        Informe.SetDataSource(DS)

                        Visor.CrystalReportViewer1.ReportSource = Informe
                        OpenReport(Informe, Visor, fMDI, Titulo)
                    Else
                        MsgBox("Se ha producido un error al cargar el Fichero del Informe.", MsgBoxStyle.OkOnly, Titulo)
                    End If
                Else
                    MsgBox("No hay datos para mostrar en el informe.", MsgBoxStyle.OkOnly, Titulo)
                End If
            End If
        Catch ex As System.Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Lists unpaid bills as loaded by CargarImpagados, with the same no-data and missing-report
    ''' messages as the other listings.
    ''' </summary>
    Public Shared Sub AbrirInformeEfectosImpagados(ByVal fMDI As fPrincipal)
        Try
            Const Titulo As String = "Listado de Efectos Impagados"

            Dim DS As New EnlaceDatos.EfectosDS()
            If DS.CargarImpagados() > 0 Then
                Dim Visor As New fPlantillaInforme()
                Dim Informe As ReportDocument = DameInforme("crEfectosImpagados.rpt")
                If Not IsNothing(Informe) Then
                    Informe.SetDataSource(DS)

                    Visor.CrystalReportViewer1.ReportSource = Informe
                    OpenReport(Informe, Visor, fMDI, Titulo)
                Else
                    MsgBox("Se ha producido un error al cargar el Fichero del Informe.", MsgBoxStyle.OkOnly, Titulo)
                End If
            Else
                MsgBox("No hay datos para mostrar en el informe.", MsgBoxStyle.OkOnly, Titulo)
            End If
        Catch ex As System.Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Lists cash movements for one bank, optionally bounded by dates. Desde and Hasta are typed
    ''' Object and are passed unchanged to both the loader and the report parameters.
    ''' </summary>
    Public Shared Sub AbrirInformeMovimientosCajaContable(ByVal TieneDesde As Boolean, _
                                                   ByVal Desde As Object, _
                                                   ByVal TieneHasta As Boolean, _
                                                   ByVal Hasta As Object, _
                                                   ByVal IDBanco As Integer, _
                                                   ByVal fMDI As fPrincipal)
        Try
            Const Titulo As String = "Listado de Movimientos de Caja"

            Dim DS As New MovimientosCajaContablesDS()
            If DS.CargarListado(TieneDesde, Desde, TieneHasta, Hasta, IDBanco) > 0 Then
                Dim Visor As New fPlantillaInforme()
                Dim Informe As ReportDocument = DameInforme("crMovimientosCajaContable.rpt")
                If Not IsNothing(Informe) Then
                    Informe.SetDataSource(DS)
                    Informe.SetParameterValue("TieneDesde", TieneDesde)
                    Informe.SetParameterValue("TieneHasta", TieneHasta)
                    Informe.SetParameterValue("Desde", Desde)
                    Informe.SetParameterValue("Hasta", Hasta)
                    ' The report gets the bank's name, looked up by IDBanco through BancosDS,
                    ' rather than its ID.
                    Informe.SetParameterValue("Banco", BancosDS.DameNombre(IDBanco))
                    Visor.CrystalReportViewer1.ReportSource = Informe
                    OpenReport(Informe, Visor, fMDI, Titulo)
                Else
                    MsgBox("Se ha producido un error al cargar el Fichero del Informe.", MsgBoxStyle.OkOnly, Titulo)
                End If
            Else
                MsgBox("No hay datos para mostrar en el informe.", MsgBoxStyle.OkOnly, Titulo)
            End If

        Catch ex As System.Exception
            Throw ex
        End Try
    End Sub

End Class
