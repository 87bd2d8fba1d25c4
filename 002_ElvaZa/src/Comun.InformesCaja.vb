' Builds point-of-sale reports with Crystal Reports and sends them to the printer or the report
' viewer: sale tickets, register closings, single cash movements and a date-range list of cash
' movements. Each public routine gets its report from DameInforme, which prefers a custom .rpt
' file on disk over the report class built into the program. It then fills the data source and
' parameters through dataset helper methods keyed by ticket, register or movement ID. Ticket,
' closing and movement reports print straight to the register's configured printer; if no printer
' is set, the user is offered the register form to choose one. The date-range list goes to
' OpenReport instead. AñadeLogos and ConfiguraMargenInforme adjust an already loaded report, and
' every routine rethrows any exception to its caller.
Option Strict Off
Option Explicit On

Imports System.Data.SqlClient
Imports System.Windows.Forms

Imports EnlaceDatos
Imports CrystalDecisions.CrystalReports.Engine
Imports System.IO
Imports System.Drawing.Imaging
Imports System.Security.Cryptography

Partial Public Class Comun

#Region " Declaraciones "

#End Region

#Region " Funciones Publicas "

#Region " Informes "
    ''' <summary>
    ''' Prints one sale ticket: the ticket dataset feeds the main report and both subreports, and
    ''' the payment amounts and store texts are passed as parameters.
    ''' </summary>
    Public Shared Sub AbrirInformeTicket(ByVal IDTicket As Integer, ByVal fMDI As fPrincipal)
        'Abre el Informe de Listados
        Try
            Dim Titulo As String = "Listado de Ticket"
            Dim ListadoDS As New TicketsDS
            Dim frmPresentacion As fPlantillaInforme
            Dim rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument
            Dim frm As fCajas
            Dim Respuesta As Integer
            Dim Impresora As String

            ' The register ID is looked up first because the store name, header, footer and
            ' printer all depend on the register, not on the ticket.
            Dim IDCaja As Integer = TicketsDS.DameCajaID(IDTicket)

            ' CargarListado returns the number of rows loaded; zero stops here with the no-data
            ' message, before any report is created.
            If ListadoDS.CargarListado(IDTicket) > 0 Then
                frmPresentacion = New fPlantillaInforme

                rpt = DameInforme("crTicket.rpt")

                If Not IsNothing(rpt) Then
                    rpt.SetDataSource(ListadoDS)
                    ' Both subreports are bound to the same AlbaranesDS tables inside the ticket
                    ' dataset, so the subreport names must match those defined in crTicket.rpt.
                    rpt.Subreports("crSubLineas").SetDataSource(ListadoDS.AlbaranesDS)
                    rpt.Subreports("crSubBasesImponibles").SetDataSource(ListadoDS.AlbaranesDS)

                    ' The amount handed over and the change given come from the cash movements
                    ' recorded for this ticket, not from the ticket rows.
                    rpt.SetParameterValue("Entregado", MovimientosCajaDS.DameImporteEntregado(IDTicket))
                    rpt.SetParameterValue("Cambio", MovimientosCajaDS.DameImporteDevuelto(IDTicket))

                    rpt.SetParameterValue("NombreTienda", CajasDS.DameNombreTienda(IDCaja))
                    rpt.SetParameterValue("Cabecera", CajasDS.DameCabeceraTicket(IDCaja))
                    rpt.SetParameterValue("Pie", CajasDS.DamePieTicket(IDCaja))


                    ' The viewer gets the report source, but in this routine the output goes
                    ' straight to the printer below.
                    frmPresentacion.CrystalReportViewer1.ReportSource = rpt

                    Impresora = CajasDS.DameImpresora(IDCaja)
                    ' Trim makes a name made only of spaces count as no printer configured.
                    If Trim(Impresora) <> String.Empty Then
                        rpt.PrintOptions.PrinterName = Trim(Impresora)
                        ' In Crystal's PrintToPrinter, a start page and end page of 0 print the
                        ' whole report with no dialog.
                        rpt.PrintToPrinter(0, False, 0, 0)
                    Else
                        Respuesta = MsgBox("No ha seleccionado una impresora por defecto. ¿Desea configurarlo ahora?", MsgBoxStyle.OkCancel, "Impresion de Tickets")
                        If Respuesta = MsgBoxResult.Ok Then
                            frm = New fCajas
                            ' The register form is loaded with this register so the user can set
                            ' its printer; the ticket is not printed again after that.
                            If OpenForm(frm, fMDI, True) Then
                                frm.Cargar(IDCaja)
                            End If
                        End If
                    End If
                    ' Close and Dispose free the report engine's resources; they run only when the
                    ' report loaded.
                    rpt.Close()
                    rpt.Dispose()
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
    ''' Prints the closing summary of one register; the report has no data source, and every figure
    ''' comes in as a parameter read from the register's cash movements.
    ''' </summary>
    Public Shared Sub AbrirInformeCierreCaja(ByVal IDCaja As Integer, ByVal fMDI As fPrincipal)
        'Abre el Informe de Listados
        Try
            Dim Titulo As String = "Cierre de Caja"
            Dim frmPresentacion As fPlantillaInforme
            Dim rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument
            Dim FechaCierre As Object
            Dim Impresora As String
            Dim Respuesta As Integer
            Dim frm As fCajas

            frmPresentacion = New fPlantillaInforme

            rpt = DameInforme("crCierreCaja.rpt")

            If Not IsNothing(rpt) Then

                rpt.SetParameterValue("NombreTienda", CajasDS.DameNombreTienda(IDCaja))
                rpt.SetParameterValue("Cabecera", CajasDS.DameCabeceraTicket(IDCaja))

                ' When no closing date comes back, an empty string is passed instead, so the
                ' FechaCierre parameter always gets a value and Crystal does not stop for a
                ' missing parameter.
                FechaCierre = MovimientosCajaDS.DameFechaCierreCaja(IDCaja)
                If Not IsNothing(FechaCierre) Then
                    rpt.SetParameterValue("FechaCierre", FechaCierre)
                Else
                    rpt.SetParameterValue("FechaCierre", String.Empty)
                End If
                ' The seller shown is the one who recorded the closing, looked up by ID and then
                ' turned into its description.
                rpt.SetParameterValue("Vendedor", VendedoresDS.DameDescripcion(MovimientosCajaDS.DameIDVendedorCierreCaja(IDCaja)))
                rpt.SetParameterValue("NumTickets", MovimientosCajaDS.DameNumTicketsCaja(IDCaja))
                rpt.SetParameterValue("NumLineas", MovimientosCajaDS.DameNumTicketsLineasCaja(IDCaja))
                ' The next six parameters split the balance by means of payment: cash, cheque,
                ' card, own vouchers, supplier vouchers and containers.
                rpt.SetParameterValue("Efectivo", MovimientosCajaDS.DameSaldoEfectivoCaja(IDCaja))
                rpt.SetParameterValue("Cheque", MovimientosCajaDS.DameSaldoChequeCaja(IDCaja))
                rpt.SetParameterValue("Tarjeta", MovimientosCajaDS.DameSaldoTarjetaCaja(IDCaja))
                rpt.SetParameterValue("ValesPropios", MovimientosCajaDS.DameSaldoValesPropiosCaja(IDCaja))
                rpt.SetParameterValue("ValesProveedor", MovimientosCajaDS.DameSaldoValesProveedorCaja(IDCaja))
                rpt.SetParameterValue("ImporteEnvases", MovimientosCajaDS.DameSaldoEnvasesCaja(IDCaja))
                ' Cash put in, cash taken out, total cash in the drawer and total ticket amount
                ' follow, each read separately for the register.
                rpt.SetParameterValue("EntradaEfectivo", MovimientosCajaDS.DameEntradaCaja(IDCaja))
                rpt.SetParameterValue("RetiradaEfectivo", MovimientosCajaDS.DameSalidaCaja(IDCaja))
                rpt.SetParameterValue("EfectivoCaja", MovimientosCajaDS.DameEfectivoTotalCaja(IDCaja))
                rpt.SetParameterValue("ImporteTickets", MovimientosCajaDS.DameSaldoTotalCaja(IDCaja))
                rpt.SetParameterValue("Pie", CajasDS.DamePieTicket(IDCaja))

                frmPresentacion.CrystalReportViewer1.ReportSource = rpt

                Impresora = CajasDS.DameImpresora(IDCaja)
                If Trim(Impresora) <> String.Empty Then
                    rpt.PrintOptions.PrinterName = Trim(Impresora)
                    rpt.PrintToPrinter(0, False, 0, 0)
                Else
                    Respuesta = MsgBox("No ha seleccionado una impresora por defecto. ¿Desea configurarlo ahora?", MsgBoxStyle.OkCancel, "Impresion de Tickets")
                    If Respuesta = MsgBoxResult.Ok Then
                        frm = New fCajas
                        If OpenForm(frm, fMDI, True) Then
                            frm.Cargar(IDCaja)
                        End If
                    End If
                End If
                rpt.Close()
                rpt.Dispose()

            Else
                MsgBox("Se ha producido un error al cargar el Fichero del Informe.", MsgBoxStyle.OkOnly, Titulo)
            End If

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' Prints a receipt for one cash movement, using only parameters filled from the movement row
    ''' and its register.
    ''' </summary>
    Public Shared Sub AbrirInformeMovimientoCaja(ByVal IDMovimientoCaja As Integer, ByVal fMDI As fPrincipal)
        'Abre el Informe de Listados
        Try
            Dim Titulo As String = "Movimiento de Caja"
            Dim frmPresentacion As fPlantillaInforme
            Dim rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument
            Dim ListadoDS As MovimientosCajaDS
            Dim Impresora As String

            frmPresentacion = New fPlantillaInforme

            rpt = DameInforme("crMovimientosCaja.rpt")

            If Not IsNothing(rpt) Then

                ListadoDS = New MovimientosCajaDS
                ' Cargar loads by movement ID; the Count test and the row lookup below both have
                ' to pass, otherwise the routine ends without printing and with no message.
                ListadoDS.Cargar(IDMovimientoCaja)

                If ListadoDS.Movimientos_Caja.Count > 0 Then
                    If Not IsNothing(ListadoDS.Movimientos_Caja.FindByIDMovimientoCaja(IDMovimientoCaja)) Then
                        With ListadoDS.Movimientos_Caja.FindByIDMovimientoCaja(IDMovimientoCaja)

                            rpt.SetParameterValue("NombreTienda", CajasDS.DameNombreTienda(.CajaID))
                            rpt.SetParameterValue("Fecha", .FechaMovimiento)
                            ' The seller comes from the register's closing movement, not from this
                            ' movement.
                            rpt.SetParameterValue("Vendedor", VendedoresDS.DameDescripcion(MovimientosCajaDS.DameIDVendedorCierreCaja(.CajaID)))
                            rpt.SetParameterValue("Caja", CajasDS.DameCodigo(.CajaID))
                            ' Odd movement types from 3 to 13 print Efectivo as stored, and even
                            ' types from 4 to 14 print it negated. For example, type 4 with
                            ' Efectivo 20 prints -20. Any other type, such as 1 or 15, leaves the
                            ' routine without printing.
                            Select Case .TipoMovimientoCajaID
                                Case 3, 5, 7, 9, 11, 13
                                    rpt.SetParameterValue("Importe", .Efectivo)
                                Case 4, 6, 8, 10, 12, 14
                                    rpt.SetParameterValue("Importe", .Efectivo * -1)
                                Case Else
                                    Exit Sub
                            End Select

                            rpt.SetParameterValue("Observaciones", .Observaciones)

                            frmPresentacion.CrystalReportViewer1.ReportSource = rpt

                            Dim Respuesta As Integer
                            Dim frm As fCajas

                            ' The printer is chosen by the movement's register, with the same
                            ' fallback to the register form as the other receipts.
                            Impresora = CajasDS.DameImpresora(.CajaID)
                            If Trim(Impresora) <> String.Empty Then
                                rpt.PrintOptions.PrinterName = Trim(Impresora)
                                rpt.PrintToPrinter(0, False, 0, 0)
                            Else
                                Respuesta = MsgBox("No ha seleccionado una impresora por defecto. ¿Desea configurarlo ahora?", MsgBoxStyle.OkCancel, "Impresion de Tickets")
                                If Respuesta = MsgBoxResult.Ok Then
                                    frm = New fCajas
                                    If OpenForm(frm, fMDI, True) Then
                                        frm.Cargar(.CajaID)
                                    End If
                                End If
                            End If
                            rpt.Close()
                            rpt.Dispose()
                        End With
                    End If
                End If
            Else
                MsgBox("Se ha producido un error al cargar el Fichero del Informe.", MsgBoxStyle.OkOnly, Titulo)
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Asks for a date range and shows all cash movements in it, grouped for the report by
    ''' register, seller and time.
    ''' </summary>
    Public Shared Function AbrirInformeListadoMovimientosCajaTPV(ByVal fMDI As fPrincipal) As Object
        'Abre el Informe de Listados
        Try
            Dim Titulo As String = "Movimientos de Caja TPV"
            Dim frm As fSeleccionFechas
            Dim Listado As MovimientosCajaDS
            Dim rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument
            Dim frmPresentacion As fPlantillaInforme

            ' Both dates in the dialog default to today; nothing runs unless the user confirms
            ' with OK.
            frm = New fSeleccionFechas(Today, Today)
            If frm.ShowDialog = Windows.Forms.DialogResult.OK Then

                Listado = New MovimientosCajaDS
                With Listado
                    ' The lower bound uses FechaSQL on Desde; the upper bound formats Hasta as
                    ' invariant yyyy-MM-dd plus T23:59:59, so movements on the whole last day are
                    ' included. Rows sort by register code, seller description, then movement
                    ' time, and Cargar returns the row count.
                    If .Cargar("FechaMovimiento >= '" & EnlaceDatos.Comun.FechaSQL(frm.Desde) & "' AND FechaMovimiento <= '" & frm.Hasta.ToString("yyyy-MM-dd", System.Globalization.CultureInfo.InvariantCulture) & "T23:59:59'", "Cajas.Codigo ASC, Vendedores.Descripcion ASC, FechaMovimiento ASC") > 0 Then

                        frmPresentacion = New fPlantillaInforme

                        rpt = DameInforme("crListadoMovimientosCaja.rpt")

                        If Not IsNothing(rpt) Then

                            rpt.SetDataSource(Listado)
                            rpt.SetParameterValue("Desde", frm.Desde)
                            rpt.SetParameterValue("Hasta", frm.Hasta)

                            frmPresentacion.CrystalReportViewer1.ReportSource = rpt

                            ' Unlike the printed receipts, this report is handed to OpenReport
                            ' with the presentation form and the MDI parent, and it is not closed
                            ' here.
                            OpenReport(rpt, frmPresentacion, fMDI, Titulo)
                        Else
                            MsgBox("Se ha producido un error al cargar el Fichero del Informe.", MsgBoxStyle.OkOnly, Titulo)
                        End If
                    Else
                        MsgBox("No hay datos para mostrar en el informe.", MsgBoxStyle.OkOnly, Titulo)
                    End If
                End With
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Binds the logo subreport and scales its picture object to fit the stored logo while keeping
    ''' the logo's aspect ratio. Only the first logo row is measured, either the default logo or the
    ''' first of all logos.
    ''' </summary>
    Private Shared Sub AñadeLogos(ByRef Listado As CrystalDecisions.CrystalReports.Engine.ReportDocument, Optional ByVal SoloLogoPorDefecto As Boolean = False)
        Try
            Dim LogosDS As New LogosEmpresasDS
            If SoloLogoPorDefecto Then
                LogosDS.CargarLogoPorDefecto()
            Else
                LogosDS.Cargar()
            End If
            If LogosDS.Logos_Empresa.Count > 0 Then
                ' A row with a null logo skips resizing, but the dataset is still bound below.
                If Not LogosDS.Logos_Empresa(0).IsLogoEmpresaNull Then
                    Dim ms As MemoryStream = New MemoryStream(LogosDS.Logos_Empresa(0).LogoEmpresa)
                    Dim imagen As Bitmap = New Bitmap(ms)
                    Dim Largo As Integer
                    Dim Ancho As Integer
                    Dim AnchoInforme As Integer
                    Dim LargoInforme As Integer
                    Dim ProporcionLargo As Decimal
                    Dim ProporcionAncho As Decimal

                    ' Only the pixel size is needed, so the bitmap and its stream are disposed as
                    ' soon as height and width are read.
                    Largo = imagen.Height
                    Ancho = imagen.Width
                    imagen.Dispose()
                    ms.Dispose()
                    LargoInforme = Listado.Subreports("crSubLogos.rpt").ReportDefinition.Sections("SeccionLogo").ReportObjects("LogoInformes").Height
                    AnchoInforme = Listado.Subreports("crSubLogos.rpt").ReportDefinition.Sections("SeccionLogo").ReportObjects("LogoInformes").Width

                    ' Each factor is how much the image must scale to fill the report object in
                    ' that direction.
                    ProporcionLargo = LargoInforme / Largo
                    ProporcionAncho = AnchoInforme / Ancho

                    ' The smaller factor is used for both sides so the logo fits inside the
                    ' object. Example: an object 1000 high by 2000 wide and an image 100 by 400
                    ' give factors 10 and 5, so the object becomes 500 by 2000.
                    If ProporcionLargo < ProporcionAncho Then
                        Listado.Subreports("crSubLogos.rpt").ReportDefinition.Sections("SeccionLogo").ReportObjects("LogoInformes").Height = Largo * ProporcionLargo
                        Listado.Subreports("crSubLogos.rpt").ReportDefinition.Sections("SeccionLogo").ReportObjects("LogoInformes").Width = Ancho * ProporcionLargo
                    Else
                        Listado.Subreports("crSubLogos.rpt").ReportDefinition.Sections("SeccionLogo").ReportObjects("LogoInformes").Height = Largo * ProporcionAncho
                        Listado.Subreports("crSubLogos.rpt").ReportDefinition.Sections("SeccionLogo").ReportObjects("LogoInformes").Width = Ancho * ProporcionAncho
                    End If
                End If
            End If
            ' Binding happens even when no logo rows were loaded, so the subreport always has a
            ' data source.
            Listado.Subreports("crSubLogos.rpt").SetDataSource(LogosDS)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Sets the height of the report's SeccionMargen section from the configured report margin,
    ''' converted with DamePixels; the report must define a section with that name.
    ''' </summary>
    Private Shared Sub ConfiguraMargenInforme(ByRef Listado As CrystalDecisions.CrystalReports.Engine.ReportDocument)
        Try
            Listado.ReportDefinition.Sections("SeccionMargen").Height = DamePixels(EnlaceDatos.Comun.DameMargenInformes())
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Returns the report for a file name. A file with that name in the custom reports folder wins;
    ''' otherwise the built-in report class with the matching name is created.
    ''' </summary>
    Private Shared Function DameInforme(ByVal NombreInforme As String) As CrystalDecisions.CrystalReports.Engine.ReportDocument
        Dim Listado As CrystalDecisions.CrystalReports.Engine.ReportDocument
        Try
            ' The folder path and file name are joined directly, so the folder path must already
            ' end with a separator for the custom file to be found.
            If File.Exists(DameRutaInformesPersonalizados() & NombreInforme) Then
                Listado = New CrystalDecisions.CrystalReports.Engine.ReportDocument
                Listado.Load(DameRutaInformesPersonalizados() & NombreInforme)
            Else
                ' A name missing from this list leaves Listado as Nothing, which callers check
                ' before showing their load-error message.
                Select Case NombreInforme
                    Case "crAlbaranesCompra.rpt"
                        Listado = New crAlbaranesCompra
                    Case "crAlbaranesVenta.rpt"
                        Listado = New crAlbaranesVenta
                    Case "crCierreCaja.rpt"
                        Listado = New crCierreCaja
                    Case "crComprasArticulosxProveedor.rpt"
                        Listado = New crComprasArticulosxProveedor
                    Case "crComprasProveedoresxArticulo.rpt"
                        Listado = New crComprasProveedoresxArticulo
                    Case "crDocumentosTraspaso.rpt"
                        Listado = New crDocumentosTraspaso
                    Case "crFacturacionAnualCompras.rpt"
                        Listado = New crFacturacionAnualCompras
                    Case "crFacturacionAnualVentas.rpt"
                        Listado = New crFacturacionAnualVentas
                    Case "crEfectosLiquidados.rpt"
                        Listado = New crEfectosLiquidados
                    Case "crEfectosPendientes.rpt"
                        Listado = New crEfectosPendientes
                    Case "crEfectosImpagados.rpt"
                        Listado = New crEfectosImpagados
                    Case "crEstadoAlmacen.rpt"
                        Listado = New crEstadoAlmacen
                    Case "crEtiquetaCodBarras.rpt"
                        Listado = New crEtiquetaCodBarras
                    Case "crFacturasVenta.rpt"
                        Listado = New crFacturasVenta
                    Case "crHojasCarga.rpt"
                        Listado = New crHojasCarga
                    Case "crListadoClientes.rpt"
                        Listado = New crListadoClientes
                    Case "crListadoMovimientosCaja.rpt"
                        Listado = New crListadoMovimientosCaja
                    Case "crListadoProveedores.rpt"
                        Listado = New crListadoProveedores
                    Case "crMovimientosAlmacen.rpt"
                        Listado = New crMovimientosAlmacen
                    Case "crMovimientosCaja.rpt"
                        Listado = New crMovimientosCaja
                    Case "crMovimientosCajaContable.rpt"
                        Listado = New crMovimientosCajaContable
                    Case "crOrdenesCompra.rpt"
                        Listado = New crOrdenesCompra
                    Case "crPedidos.rpt"
                        Listado = New crPedidos
                    Case "crPresupuestos.rpt"
                        Listado = New crPresupuestos
                    Case "crRemesas.rpt"
                        Listado = New crRemesas
                    Case "crRentabilidadLote.rpt"
                        Listado = New crRentabilidadLote
                    Case "crTicket.rpt"
                        Listado = New crTicket
                    Case "crVentasArticulosxCliente.rpt"
                        Listado = New crVentasArticulosxCliente()
                    Case "crVentasClientesxArticulo.rpt"
                        Listado = New crVentasClientesxArticulo()
                End Select
            End If
            Return Listado
        Catch ex As Exception
            Throw ex
        End Try
    End Function

#End Region

#End Region

End Class
