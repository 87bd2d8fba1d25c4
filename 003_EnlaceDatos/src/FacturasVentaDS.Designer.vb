Option Strict Off
Option Explicit On

Imports System.Data
Imports System.Data.SqlClient
Imports System.Transactions
Imports System.Collections
Imports System.Xml.XPath

Partial Public Class FacturasVentaDS
    Inherits DataSet
    Implements IReglas
    Implements IMantenimiento

    Private taFacturasVenta As FacturasVentaDSTableAdapters.Facturas_VentaTableAdapter

#Region "Funciones Generales"
    Public Function Guardar() As Integer Implements IReglas.Guardar
        Try
            QuitarEventos()
            Dim NumReg As Integer
            Using ts As New TransaccionVALLELOR()
                Dim oEfectos As New EfectosDS()

                'Estas funciones hay que llamarlas antes de llamar al Actualizar()
                '***************************************************************
                GeneraEfectos(oEfectos)
                Dim oAsientos As New AsientosDS()
                GeneraAsientos(oAsientos)
                '***************************************************************

                'Desliga los albaranes facturados
                LiberaAlbaranes()
                NumReg = NumReg + _Albaranes.Actualizar("FacturaVentaID IS NULL")

                NumReg = NumReg + Actualizar(DataViewRowState.Deleted)
                NumReg = NumReg + Actualizar(DataViewRowState.ModifiedCurrent)
                NumReg = NumReg + Actualizar(DataViewRowState.Added)

                'Actualizo los ID de facturas de albaranes, si algun albaran se ha 
                'metido en una factura nueva
                ActualizaAlbaranesNuevos()
                '------------------------------------------

                'Actualizo la clave en los efectos creados desde facturas nuevas
                ActualizaEfectosNuevos(oEfectos)
                '------------------------------------------
                ActualizaAsientosNuevos(oAsientos)
                '------------------------------------------

                NumReg = NumReg + _Albaranes.Actualizar("FacturaVentaID IS NOT NULL")
                NumReg = NumReg + oEfectos.Actualizar()
                NumReg = NumReg + oAsientos.Actualizar()

                ts.Complete()
            End Using
            Return NumReg
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function
    Private Function Actualizar(ByVal TipoRows As DataViewRowState) As Integer

        QuitarEventos()
        Try

            If TipoRows = DataViewRowState.Added Then AsignacionCodigos()

            Return Me.taFacturasVenta.Update(Me.Facturas_Venta.Select("", "", TipoRows))

        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try

    End Function
    Public Function CargarListado(ByVal IDs As ArrayList) As Integer
        Try
            Me.Clear()
            Return Cargar(IDs)
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    Public Function CargarListado(ByVal Desde As Date, ByVal Hasta As Date) As Integer
        Try
            Me.Clear()
            Return Cargar("Facturas_Venta.Fecha >= '" & FechaSQL(Desde) & "' AND Facturas_Venta.Fecha <= '" & FechaSQL(Hasta) & "'", "Codigo ASC")
        Catch ex As Exception
            Throw (ex)
        End Try
    End Function
    Public Function CargarListado(ByVal filtro As String) As Integer
        Try
            Me.Clear()
            Return Cargar(filtro, "Codigo ASC")
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    Public Function CargarListadoAños(ByVal Años As ArrayList) As Integer
        Try
            Me.Clear()
            Return Cargar("YEAR(Fecha) IN (" & ArrayListToString(Años) & ")", "Fecha ASC")
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Function TieneCambios() As Boolean Implements IReglas.TieneCambios, IMantenimiento.TieneCambios
        Try
            If Not IsNothing(Me.Facturas_Venta.GetChanges) Then Return True
            Return False
        Catch ex As Exception
            Throw ex
        End Try
    End Function
#End Region

#Region "Propiedades"
    Private _CampoCabecera As String

    Public Property CampoCabecera() As String Implements IReglas.CampoCabecera
        Get
            Return _CampoCabecera
        End Get
        Set(ByVal value As String)
            _CampoCabecera = value
        End Set
    End Property
#End Region

#Region "Eventos"

    Public Event onErrorCambioClienteConLineasEnlazadas As onErrorCambioClienteConLineasEnlazadasEventHandler
    Public Event onAvisoVentas As onAvisoVentasEventHandler

    Private Sub _Facturas_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles _Facturas.TableNewRow
        Try
            Dim Row As Facturas_VentaRow = CType(e.Row, Facturas_VentaRow)
            With Row
                .Codigo = "----"
                .CIF = String.Empty
                .CodPostal = String.Empty
                .Direccion = String.Empty
                .NombreComercial = String.Empty
                .Pais = String.Empty
                .Poblacion = String.Empty
                .Provincia = String.Empty
                .RazonSocial = String.Empty
                .ImporteVariacionF = 0
                .Observaciones = String.Empty
                .TempPortes = 0
                .TempImporteNeto = 0
                .TempImporteTotal = 0
                .TempIDFacturaVenta = .IDFacturaVenta
                .TempFormaPago = String.Empty
                .TempAgente = String.Empty
                .TempImporteVariacion = 0
                .TempClienteSinIVA = False
                .Param1 = String.Empty
                .Param2 = String.Empty
                .Param3 = String.Empty
                .Param4 = String.Empty
                .Param5 = String.Empty
                .Param6 = String.Empty
                .Param7 = String.Empty
                .Param8 = String.Empty
                .Param9 = String.Empty
                .Param10 = String.Empty
            End With
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    Private Sub _BasesImponibles_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles _BasesImponibles.TableNewRow
        Try
            Dim Row As Bases_ImponiblesRow = CType(e.Row, Bases_ImponiblesRow)
            With Row
                .BaseImponible = 0
                .ImporteIVA = 0
                .ImporteRecargo = 0
                .TieneRecargo = False
            End With
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    Private Sub _Facturas_ColumnChanged(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles _Facturas.ColumnChanged

        QuitarEventos()
        Try

            Select Case e.Column.ColumnName

                Case Facturas_Venta.TempImporteTotalColumn.ColumnName
                    If Not IsDBNull(e.ProposedValue) Then
                        With CType(e.Row, FacturasVentaDS.Facturas_VentaRow)
                            .ImporteSOLO_LISTADO = .TempImporteTotal
                        End With
                    End If
                Case Facturas_Venta.FormaPagoIDColumn.ColumnName
                    If Not IsDBNull(e.ProposedValue) Then
                        Dim row As FacturasVentaDS.Facturas_VentaRow
                        row = CType(e.Row, FacturasVentaDS.Facturas_VentaRow)
                        row.ImporteVariacionF = FormasPagoDS.DameImporteVariacionF(e.ProposedValue)
                        row.VariacionFinancieraID = FormasPagoDS.DameVariacionFinancieraID(e.ProposedValue)
                        row.PorcVariacionF = CBool(FormasPagoDS.DamePorcVariacionF(e.ProposedValue))
                        CalculaImportesFactura(row.IDFacturaVenta)
                    End If
                Case Facturas_Venta.ClienteIDColumn.ColumnName
                    If Not IsDBNull(e.ProposedValue) Then
                        Dim row As FacturasVentaDS.Facturas_VentaRow
                        row = CType(e.Row, FacturasVentaDS.Facturas_VentaRow)

                        'Si el cliente es distinto y es una factura que tiene albaranes enlazados
                        If SiEsDBNULL(DameValorSiExiste(e.Row, Facturas_Venta.ClienteIDColumn.ColumnName, DataRowVersion.Current), -1) = e.ProposedValue _
                            Or Not FacturaTieneAlbaranesEnlazados(row.IDFacturaVenta) Then
                            row.RazonSocial = ClientesDS.DameRazonSocial(e.ProposedValue)
                            row.NombreComercial = ClientesDS.DameNombreComercial(e.ProposedValue)
                            row.Direccion = ClientesDS.DameDireccion(e.ProposedValue)
                            row.CodPostal = ClientesDS.DameCodPostal(e.ProposedValue)
                            row.CIF = ClientesDS.DameCIF(e.ProposedValue)
                            row.Poblacion = ClientesDS.DamePoblacion(e.ProposedValue)
                            row.Provincia = ClientesDS.DameProvincia(e.ProposedValue)
                            row.Pais = ClientesDS.DamePais(e.ProposedValue)
                            row.FormaPagoID = ClientesDS.DameFormaPagoID(e.ProposedValue)
                            Dim AgenteID As Integer = ClientesDS.DameAgenteID(e.ProposedValue)
                            If AgenteID <> -1 Then row.AgenteID = AgenteID

                            'Vamos a poner las Observaciones de Ventas en caso de que sea un cliente nuevo
                            row.TempObservacionesVentas = ClientesDS.DameObservacionesVentas(e.ProposedValue)

                            CalculaImportesFactura(row.IDFacturaVenta)

                            Dim Aviso As String = ClientesDS.DameAvisosVentas(e.ProposedValue)
                            If Trim(Aviso) <> String.Empty Then
                                RaiseEvent onAvisoVentas(Trim(Aviso))
                            End If

                            'Facturas sin IVA
                            row.TempClienteSinIVA = ClientesDS.DameClienteSinIva(e.ProposedValue)
                        Else
                            row.Item(Facturas_Venta.ClienteIDColumn.ColumnName) = DameValorSiExiste(e.Row, Facturas_Venta.ClienteIDColumn.ColumnName, DataRowVersion.Current)
                            RaiseEvent onErrorCambioClienteConLineasEnlazadas()
                        End If

                    End If
                Case Facturas_Venta.VariacionFinancieraIDColumn.ColumnName, Facturas_Venta.ImporteVariacionFColumn.ColumnName, Facturas_Venta.PorcVariacionFColumn.ColumnName
                    If Not IsDBNull(e.ProposedValue) Then
                        Dim row As FacturasVentaDS.Facturas_VentaRow
                        row = CType(e.Row, FacturasVentaDS.Facturas_VentaRow)
                        CalculaImportesFactura(row.IDFacturaVenta)
                    End If
            End Select

        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try

    End Sub

#End Region

#Region "Funciones Especificas"

    Public Shared Function ExisteCodigo(ByVal IDFacturaVenta As Integer, ByVal Codigo As String) As Boolean
        Try
            If ConsultaDevuelveValor("SELECT COUNT(IDFacturaVenta) FROM Facturas_Venta WHERE Codigo='" & Replace(Trim(Codigo), "'", "''") & "' AND IDFacturaVenta <> " & IDFacturaVenta, TipoValor.Entero) > 0 Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    Private Sub AñadeTempFacturas()

        Try
            Dim g As Integer
            For g = 0 To Facturas_Venta.Count - 1
                CalculaImportesFactura(Facturas_Venta.Item(g).IDFacturaVenta)
            Next
        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    Public Sub FacturaAlbaranes(ByVal IDAlbaran As Integer, ByVal IDFacturaVenta As Integer, ByVal ProcesoAutomatico As Boolean)

        Try
            Dim IDs As New ArrayList
            IDs.Add(IDAlbaran)
            FacturaAlbaranes(IDs, IDFacturaVenta, ProcesoAutomatico)
        Catch ex As Exception
            Throw ex
        End Try

    End Sub
    Public Sub FacturaAlbaranes(ByVal IDAlbaran As ArrayList, ByVal IDFacturaVenta As Integer, ByVal ProcesoAutomatico As Boolean)
        Try

            If Not IsNothing(_Albaranes) Then
                _Albaranes.FacturaAlbaranes(IDAlbaran, IDFacturaVenta, ProcesoAutomatico)

                'Ahora debe recalcular las bases y cuotas
                CalculaImportesFactura(IDFacturaVenta)
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Public Sub DesFacturaAlbaranes(ByVal IDAlbaran As Integer, ByVal IDFacturaVenta As Integer)

        Try

            Dim IDs As New ArrayList
            IDs.Add(IDAlbaran)
            DesFacturaAlbaranes(IDs, IDFacturaVenta)

        Catch ex As Exception
            Throw ex
        End Try

    End Sub
    Public Sub DesFacturaAlbaranes(ByVal IDAlbaran As ArrayList, ByVal IDFacturaVenta As Integer)

        Try

            If Not IsNothing(_Albaranes) Then

                Dim i As Integer
                For i = 0 To IDAlbaran.Count - 1
                    Dim Row As AlbaranesVentaDS.Albaranes_VentaRow
                    Row = _Albaranes.Albaranes_Venta.FindByIDAlbaranVenta(IDAlbaran(i))
                    Row.Item(_Albaranes.Albaranes_Venta.FacturaVentaIDColumn.ColumnName) = DBNull.Value
                Next

                'Ahora debe recalcular las bases y cuotas
                CalculaImportesFactura(IDFacturaVenta)

            End If

        Catch ex As Exception
            Throw ex
        End Try

    End Sub
    Public Shared Function DameCodigo(ByVal IDFacturaVenta As Integer) As String

        Try
            Return ConsultaDevuelveValor("SELECT Codigo FROM Facturas_Venta WHERE IDFacturaVenta=" & IDFacturaVenta, TipoValor.Texto)
        Catch ex As Exception
            Throw ex
        End Try

    End Function
    Public Shared Function DameClienteID(ByVal IDFactura As Integer) As Integer

        Try
            Return ConsultaDevuelveValor("SELECT ClienteID FROM Facturas_Venta WHERE IDFacturaVenta=" & IDFactura, TipoValor.ID)
        Catch ex As Exception
            Throw ex
        End Try

    End Function
    Public Shared Function DameFecha(ByVal IDFacturaVenta As Integer) As Date
        Try
            Return ConsultaDevuelveValor("SELECT Fecha FROM Facturas_Venta WHERE IDFacturaVenta=" & IDFacturaVenta, TipoValor.Fecha)
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    Public Shared Function DameIDFacturaVenta(ByVal Codigo As String) As Integer

        Try
            Return ConsultaDevuelveValor("SELECT IDFacturaVenta FROM Facturas_Venta WHERE Codigo='" & Replace(Codigo, "'", "''") & "'", TipoValor.ID)
        Catch ex As Exception
            Throw ex
        End Try

    End Function
    Public Function DameIDsCargados() As ArrayList

        Try
            Dim v As New DataView
            v.Table = Me.Facturas_Venta
            Dim i As Integer
            Dim Lista As New ArrayList
            For i = 0 To v.Count - 1
                Lista.Add(v.Item(i).Item(Facturas_Venta.IDFacturaVentaColumn.ColumnName))
            Next
            Return Lista

        Catch ex As Exception
            Throw ex
        End Try

    End Function
    Private Function DameIDsCargadosYEliminados() As ArrayList

        Try
            Dim i As Integer
            Dim Lista As New ArrayList
            For i = 0 To Me.Facturas_Venta.Count - 1
                With Me.Facturas_Venta.Item(i)
                    If .RowState <> DataRowState.Deleted Then
                        Lista.Add(.IDFacturaVenta)
                    Else
                        Lista.Add(DameValorSiExiste(Me.Facturas_Venta.Item(i), Facturas_Venta.IDFacturaVentaColumn.ColumnName, _
                            DataRowVersion.Original))
                    End If
                End With
            Next
            Return Lista
        Catch ex As Exception
            Throw ex
        End Try

    End Function
    Private Sub AsignacionCodigos()

        Try
            'Vamos a ver si hay alguna con codigo provisional

            Dim vFac As New DataView
            vFac.Table = Facturas_Venta
            vFac.RowStateFilter = DataViewRowState.Added
            vFac.RowFilter = "Codigo = '----'"

            If vFac.Count > 0 Then

                Dim oEmpresa As New EmpresaDS
                oEmpresa.Cargar()

                Dim i As Integer
                Dim pos As Integer
                Dim Filas(vFac.Count - 1) As DataRowView
                vFac.CopyTo(Filas, 0)
                For i = 0 To Filas.Length - 1
                    pos = oEmpresa.GeneraNumFacturaVentas
                    If pos <> 0 Then Filas(i).Row(Facturas_Venta.CodigoColumn.ColumnName) = _
                        ComponeCodigoEntidad(EmpresaDS.DameSerieFacturaVentas, pos)
                Next
                oEmpresa.Actualizar()

            End If

        Catch ex As Exception
            Throw ex
        End Try

    End Sub
    Private Sub LiberaAlbaranes()

        Try
            'Ahora debe liberar los albaranes
            Dim vFac As New DataView
            vFac.Table = Me.Facturas_Venta
            vFac.RowStateFilter = DataViewRowState.Deleted

            'Creo DataView a Albaranes
            Dim vAlbaranes As New DataView
            vAlbaranes.Table = _Albaranes.Albaranes_Venta

            'Por cada factura eliminada libero sus albaranes
            Dim i As Integer
            Dim j As Integer
            For i = 0 To vFac.Count - 1

                vAlbaranes.RowFilter = _
                    "FacturaVentaID=" & DameValorSiExiste(vFac.Item(i).Row, Facturas_Venta.IDFacturaVentaColumn.ColumnName, DataRowVersion.Original)

                For j = vAlbaranes.Count - 1 To 0 Step -1
                    vAlbaranes.Item(j)(_Albaranes.Albaranes_Venta.FacturaVentaIDColumn.ColumnName) = DBNull.Value
                Next
            Next

        Catch ex As Exception
            Throw ex
        End Try

    End Sub
    Private Sub ActualizaAlbaranesNuevos()

        Try
            'Recorre todos los albaranes que haya podido meter en facturas que son nuevas
            'REVISADO 13/12/2007

            Dim i As Integer

            Dim vAlbaranes As New DataView
            vAlbaranes.Table = _Albaranes.Albaranes_Venta
            vAlbaranes.RowFilter = "FacturaVentaID<0"

            Dim vFacturas As New DataView
            vFacturas.Table = Facturas_Venta

            For i = vAlbaranes.Count - 1 To 0 Step -1
                vFacturas.RowFilter = "TempIDFacturaVenta=" & vAlbaranes.Item(i).Item(_Albaranes.Albaranes_Venta.FacturaVentaIDColumn.ColumnName)
                If vFacturas.Count > 0 Then
                    vAlbaranes.Item(i).Item(_Albaranes.Albaranes_Venta.FacturaVentaIDColumn.ColumnName) = vFacturas.Item(0).Item(Facturas_Venta.IDFacturaVentaColumn.ColumnName)
                End If
            Next

        Catch ex As Exception
            Throw ex
        End Try

    End Sub
    Private Sub ActualizaEfectosNuevos(ByRef oEfectos As EfectosDS)

        Try
            'Recorre todos los efectos creados desde facturas que son nuevas
            'REVISADO 13/12/2007

            Dim i As Integer

            Dim vEfectos As New DataView
            vEfectos.Table = oEfectos.Efectos
            vEfectos.RowFilter = "FacturaID<0"
            Dim vFacturas As New DataView
            vFacturas.Table = Facturas_Venta

            For i = vEfectos.Count - 1 To 0 Step -1

                vFacturas.RowFilter = "TempIDFacturaVenta=" & vEfectos.Item(i).Item(oEfectos.Efectos.FacturaIDColumn.ColumnName)
                If vFacturas.Count > 0 Then
                    vEfectos.Item(i).Item(oEfectos.Efectos.ConceptoColumn.ColumnName) = "Factura Nº " & vFacturas.Item(0).Item(Facturas_Venta.CodigoColumn.ColumnName)
                    vEfectos.Item(i).Item(oEfectos.Efectos.FacturaIDColumn.ColumnName) = vFacturas.Item(0).Item(Facturas_Venta.IDFacturaVentaColumn.ColumnName)
                End If
            Next
        Catch ex As Exception
            Throw ex
        End Try

    End Sub

#End Region

End Class
