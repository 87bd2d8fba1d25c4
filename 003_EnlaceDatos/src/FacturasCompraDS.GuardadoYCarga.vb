' Saves and loads purchase invoices in a typed DataSet and keeps their linked delivery notes
' (_Albaranes), payment effects and accounting entries in step with them. Guardar runs everything
' in one TransaccionAGI: it builds effect and entry sets, frees delivery notes of deleted
' invoices, writes invoice deletes, edits and inserts, then rewrites child rows that still hold an
' invoice's creation-time negative ID with the ID it has after the insert before saving them. New
' invoice rows get a "----" code and TempIDFacturaCompra equal to their creation ID, and both
' markers are used later when saving. Column-change handlers refill supplier data and call
' CalculaImportesFactura, and the load methods clear the whole DataSet before reading.
Imports Disipar.BRANOTRA.Comun.Comunes
Imports Disipar.BRANOTRA.Comun.Enumerados
Imports Disipar.BRANOTRA.Comun

Partial Public Class FacturasCompraDS
    Inherits Global.System.Data.DataSet
    Implements IReglas, IMantenimiento

#Region "TableAdapter"
#End Region

#Region "Variables y Constantes"

#End Region

#Region "Todos los viejos functions DataSet.vb"
    ''' <summary>
    ''' Returns the sum of the counts reported by every update. The order matters: effects and
    ''' entries are generated before any invoice row is saved, notes taken off deleted invoices are
    ''' saved before the invoice deletes go out, and child rows are remapped only after the invoice
    ''' inserts.
    ''' </summary>
    Public Function Guardar() As Integer Implements IReglas.Guardar
        Try
            Dim registros As Integer 'Devuelve el número de registros guardados

            QuitarEventos()
            ' Complete is reached only when every step below succeeds, so an exception skips it.
            Using Transaccion As New TransaccionAGI

                'Generamos y cargamos una copia de la tabla de efectos:
                Dim Efectos As New EfectosDS
                GeneraEfectos(Efectos)
                Dim Asientos As New AsientosDS
                GeneraAsientos(Asientos)

                ' Clears FacturaCompraID on notes of invoices marked deleted, and the next line
                ' saves those notes with the null link before the delete runs.
                LiberaAlbaranes()

                registros += _Albaranes.Actualizar("FacturaCompraID IS NULL")

                ' Deletes, then edits, then inserts; the insert pass also replaces "----" codes
                ' through AsignacionCodigos.
                registros += Actualizar(DataViewRowState.Deleted)
                registros += Actualizar(DataViewRowState.ModifiedCurrent)
                registros += Actualizar(DataViewRowState.Added)

                ' From here, child rows holding a new invoice's TempIDFacturaCompra are given the
                ' ID the invoice row now has.
                ActualizaAlbaranesNuevos()

                ActualizaEfectosNuevos(Efectos)
                ActualizaAsientosNuevos(Asientos)

                ' Notes still linked to an invoice are saved last, once their links point at saved
                ' invoices.
                registros += _Albaranes.Actualizar("FacturaCompraID IS NOT NULL")

                registros += Efectos.Actualizar()

                registros += Asientos.Actualizar()
                QuitarAlbaranesNoFacturados()

                Transaccion.Complete()
            End Using
            Return registros
        Catch ex As Exception
            Throw ex
        Finally
            ' PonerEventos sits in Finally so it runs after QuitarEventos even when a step throws.
            PonerEventos()
        End Try
    End Function
    ''' <summary>
    ''' Saves only the invoice rows in the given state; Select with empty filter and sort returns
    ''' those rows as an array for the table adapter.
    ''' </summary>
    Private Function Actualizar(ByVal TipoRows As DataViewRowState) As Integer
        QuitarEventos()
        Try
            'Asignación de códigos provisionales a las filas añadidas en esta ocasión:
            If TipoRows = DataViewRowState.Added Then AsignacionCodigos()
            Return taFacturasCompra.Update(Me.Facturas_Compra.Select("", "", TipoRows))
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function
    ''' <summary>
    ''' Clear empties every table of the DataSet, not only Facturas_Compra, so the result holds only
    ''' the requested invoices.
    ''' </summary>
    Public Overloads Function CargarListado(ByVal IDs As ArrayList) As Integer
        Dim iCargados As Integer
        Try
            Clear()
            iCargados = Me.Cargar(IDs)
            Return iCargados
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    Public Overloads Function CargarListado(ByVal Desde As Date, ByVal Hasta As Date) As Integer
        Dim Resultado As Integer
        Try
            Me.Clear()
            ' Both bounds are inclusive: an invoice dated on Desde or on Hasta is loaded. No sort
            ' order is passed.
            Resultado = Me.Cargar("Facturas_Compra.Fecha >= '" & FechaSQL(Desde) & "' AND Facturas_Compra.Fecha <= '" & FechaSQL(Hasta) & "'", "")
        Catch ex As Exception
            Throw ex
        End Try
        Return Resultado
    End Function
    Public Function CargarListadoAños(ByVal Años As ArrayList) As Integer
        Try
            Clear()
            ' Loads every invoice whose year is in the list, sorted by date ascending.
            Return Cargar("YEAR(Fecha) IN (" & Comun.ArrayListToString(Años) & ")", "Fecha ASC")
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Looks only at Facturas_Compra; GetChanges returns Nothing when the table has no added,
    ''' modified or deleted rows, so pending changes in other tables do not count.
    ''' </summary>
    Public Function TieneCambios() As Boolean Implements IMantenimiento.TieneCambios, IReglas.TieneCambios
        Try
            If Not IsNothing(Facturas_Compra.GetChanges) Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function
#End Region

#Region "Properties"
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
    ''' <summary>
    ''' Fills defaults when a new invoice row is created, so later code can read these columns
    ''' without null checks.
    ''' </summary>
    Private Sub _Facturas_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles _Facturas.TableNewRow
        Try
            'Valores por defecto de los campos

            With CType(e.Row, Facturas_CompraRow)
                ' "----" marks a row without a real code; AsignacionCodigos looks for it on added
                ' rows at save time.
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
                .BaseRetencion = 0
                .Retencion = 0

                .TempCuota = 0
                .TempPortes = 0
                .TempImporteNeto = 0
                .TempImporteTotal = 0
                ' Keeps the ID the row had when created; after the insert, child rows that still
                ' carry that negative value are matched to this row through this column.
                .TempIDFacturaCompra = .IDFacturaCompra
                .TempFormaPago = String.Empty
                .TempImporteVariacion = 0

                .CodigoProveedor = String.Empty
                .ImporteSOLO_LISTADO = 0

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
    ''' <summary>
    ''' Starts each new tax base row with zero amounts and without surcharge.
    ''' </summary>
    Private Sub _BasesImponibles_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles _BasesImponibles.TableNewRow
        Try
            'Valores por defecto de los campos
            With CType(e.Row, Bases_ImponiblesRow)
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
        ' QuitarEventos here and PonerEventos in Finally bracket the writes this handler makes to
        ' the same row.
        QuitarEventos()
        Try
            Select Case e.Column.ColumnName
                ' ImporteSOLO_LISTADO mirrors TempImporteTotal whenever a non-null total is set.
                Case Facturas_Compra.TempImporteTotalColumn.ColumnName
                    'Antes el ImporteTotal se sacaba de un campo de la tabla, desde hace algún tiempo se saca de la tabla de Asientos.
                    'Se pone aquí el valor que toma TempImporteTotal para así poder actualizar la tabla de TempFacturas y de esta manera
                    'que se actualice el control de búsqueda de totales seleccionados.
                    If Not IsDBNull(e.ProposedValue) Then
                        With CType(e.Row, Facturas_CompraRow)
                            .ImporteSOLO_LISTADO = .TempImporteTotal
                        End With
                    End If
                ' The first test compares the row's Current ProveedorID, read with -1 standing in
                ' for null, with the proposed value; when they match, or when the invoice has no
                ' linked delivery notes, the supplier's name, address and tax data are copied from
                ' ProveedoresDS and the totals are recalculated.
                Case Facturas_Compra.ProveedorIDColumn.ColumnName
                    If Not IsDBNull(e.ProposedValue) Then

                        With CType(e.Row, Facturas_CompraRow)
                            'Si la factura no tiene albaranes enlazados o la factura no ha sido creada se 
                            'actualizan todos los datos de los proveedores en la factura.
                            If _
                                (Comun.SiEsDBNULL(Comun.DameValorSiExiste(e.Row, Facturas_Compra.ProveedorIDColumn.ColumnName, DataRowVersion.Current), -1) = e.ProposedValue) _
                                Or Not (FacturaTieneAlbaranesEnlazados(.IDFacturaCompra)) _
                            Then
                                .RazonSocial = ProveedoresDS.DameRazonSocial(e.ProposedValue)
                                .NombreComercial = ProveedoresDS.DameNombreComercial(e.ProposedValue)
                                .Direccion = ProveedoresDS.DameDireccion(e.ProposedValue)
                                .CodPostal = ProveedoresDS.DameCodPostal(e.ProposedValue)
                                .CIF = ProveedoresDS.DameCIF(e.ProposedValue)
                                .Poblacion = ProveedoresDS.DamePoblacion(e.ProposedValue)
                                .Provincia = ProveedoresDS.DameProvincia(e.ProposedValue)
                                .Pais = ProveedoresDS.DamePais(e.ProposedValue)
                                CalculaImportesFactura(.IDFacturaCompra)
                            Else
                                'Al haber albaranes enlazados y estar queriendo cambiar el proveedor
                                'establece el valor al que había antes de querer cambiarlo y lanza
                                'un evento para que la pantalla que capture los eventos realice las
                                'acciones oportunas.
                                .Item(Facturas_Compra.ProveedorIDColumn.ColumnName) = Comun.DameValorSiExiste(e.Row, Facturas_Compra.ProveedorIDColumn.ColumnName, DataRowVersion.Current)
                                RaiseEvent onErrorCambioProveedorConLineasEnlazadas()
                            End If
                        End With
                    End If
                ' Any change to the financial variation (its ID, amount or percentage)
                ' recalculates the invoice amounts; a null proposed value is ignored.
                Case Facturas_Compra.VariacionFinancieraIDColumn.ColumnName, Facturas_Compra.ImporteVariacionFColumn.ColumnName, _
                    Facturas_Compra.PorcVariacionFColumn.ColumnName

                    If Not IsDBNull(e.ProposedValue) Then
                        Dim oFacturaCompra As Facturas_CompraRow = e.Row
                        CalculaImportesFactura(oFacturaCompra.IDFacturaCompra)
                    End If
                ' Retention base or percentage changes also recalculate the totals, again ignoring
                ' nulls.
                Case Facturas_Compra.BaseRetencionColumn.ColumnName, Facturas_Compra.RetencionColumn.ColumnName
                    If Not IsDBNull(e.ProposedValue) Then
                        Dim oFacturaCompra As Facturas_CompraRow = e.Row
                        CalculaImportesFactura(oFacturaCompra.IDFacturaCompra)
                    End If
            End Select

        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Sub
#End Region

#Region "Funciones"
    ''' <summary>
    ''' Queries the database, not the loaded rows, for another invoice with the same trimmed code.
    ''' Passing the invoice's own ID excludes it, so an edited invoice does not clash with itself.
    ''' Single quotes are doubled, so a code " A'1 " is searched as 'A''1'.
    ''' </summary>
    Public Shared Function ExisteCodigo(ByVal IDFacturaCompra As Integer, ByVal Codigo As String) As Boolean
        Try
            If Comun.ConsultaDevuelveValor( _
                            "SELECT COUNT(IDFacturaCompra) " & _
                            "FROM Facturas_Compra " & _
                            "WHERE Codigo='" & Replace(Trim(Codigo), "'", "''") & "' AND IDFacturaCompra" & " <> " & IDFacturaCompra _
                            , Comun.TipoValor.Entero) > 0 _
            Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Same check as ExisteCodigo, but the supplier's own code only clashes with invoices of the
    ''' same ProveedorID.
    ''' </summary>
    Public Shared Function ExisteCodigoProveedor(ByVal IDFacturaCompra As Integer, ByVal CodigoProveedor As String, ByVal IDProveedor As Integer) As Boolean
        Try
            If Comun.ConsultaDevuelveValor( _
                            "SELECT COUNT(IDFacturaCompra) " & _
                            "FROM Facturas_Compra " & _
                            "WHERE CodigoProveedor='" & Replace(Trim(CodigoProveedor), "'", "''") & "' AND ProveedorID=" & IDProveedor & " AND IDFacturaCompra" & " <> " & IDFacturaCompra _
                            , Comun.TipoValor.Entero) > 0 _
            Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Throw ex

        End Try
    End Function
    ''' <summary>
    ''' Recalculates the amounts of every row in Facturas_Compra, one CalculaImportesFactura call
    ''' per invoice ID.
    ''' </summary>
    Private Sub AñadeTempFacturas()
        Try

            For i As Integer = 0 To Facturas_Compra.Count - 1
                CalculaImportesFactura(Facturas_Compra(i).IDFacturaCompra)
            Next

        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Wraps one delivery note ID in a list and uses the list overload.
    ''' </summary>
    Public Overloads Sub FacturaAlbaranes(ByVal IDAlbaran As Integer, ByVal IDFacturaCompra As Integer)
        Try
            Dim IDAlbaranes As New ArrayList
            IDAlbaranes.Add(IDAlbaran)
            FacturaAlbaranes(IDAlbaranes, IDFacturaCompra)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Links the notes through _Albaranes and then recalculates this invoice's totals; does nothing
    ''' when _Albaranes is Nothing.
    ''' </summary>
    Public Overloads Sub FacturaAlbaranes(ByVal IDAlbaran As ArrayList, ByVal IDFacturaCompra As Integer)
        Try
            If Not IsNothing(_Albaranes) Then
                _Albaranes.FacturaAlbaranes(IDAlbaran, IDFacturaCompra)
                CalculaImportesFactura(IDFacturaCompra)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    Public Overloads Sub DesFacturaAlbaranes(ByVal IDAlbaran As Integer, ByVal IDFacturaCompra As Integer)
        Try
            Dim IDAlbaranes As New ArrayList
            IDAlbaranes.Add(IDAlbaran)

            DesFacturaAlbaranes(IDAlbaranes, IDFacturaCompra)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Each ID must be a note loaded in _Albaranes: FindByIDAlbaranCompra returns Nothing for an
    ''' unknown ID and the assignment then throws. Clearing the link only changes the loaded row; it
    ''' is written by Guardar.
    ''' </summary>
    Public Overloads Sub DesFacturaAlbaranes(ByVal IDAlbaran As ArrayList, ByVal IDFacturaCompra As Integer)
        Try
            If Not IsNothing(_Albaranes) Then
                For i As Integer = 0 To IDAlbaran.Count - 1
                    Dim oAlbaranRow As AlbaranesCompraDS.Albaranes_CompraRow
                    oAlbaranRow = Me._Albaranes.Albaranes_Compra.FindByIDAlbaranCompra(CInt(IDAlbaran(i)))
                    oAlbaranRow.Item(Me._Albaranes.Albaranes_Compra.FacturaCompraIDColumn.ColumnName) = DBNull.Value
                Next
                CalculaImportesFactura(IDFacturaCompra)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Reads the code stored in the database, so an unsaved change to the row is not reflected.
    ''' </summary>
    Public Shared Function DameCodigo(ByVal IDFacturaCompra As Integer) As String
        Try
            Return Comun.ConsultaDevuelveValor( _
                                "SELECT Codigo " & _
                                "FROM Facturas_Compra " & _
                                "WHERE IDFacturaCompra=" & IDFacturaCompra _
                                , Comun.TipoValor.Texto _
                                )
        Catch ex As Exception
            Throw ex
        End Try

    End Function
    ''' <summary>
    ''' A new DataView shows current rows by default, so deleted invoices are left out while added
    ''' ones are included with the ID they have now.
    ''' </summary>
    Public Function DameIDsCargados() As ArrayList
        Try
            Dim dv As New DataView
            dv.Table = Me.Facturas_Compra
            Dim L As New ArrayList
            For i As Integer = 0 To dv.Count - 1
                L.Add(dv(i).Item(Me.Facturas_Compra.IDFacturaCompraColumn.ColumnName))
            Next
            Return L
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Walks the table itself, which still holds rows marked deleted; those rows have no Current
    ''' version, so their ID is read from the Original version instead.
    ''' </summary>
    Private Function DameIDsCargadosYEliminados() As ArrayList
        Try
            Dim L As New ArrayList
            For i As Integer = 0 To Me.Facturas_Compra.Count - 1
                If Me.Facturas_Compra(i).RowState <> DataRowState.Deleted Then
                    L.Add(Me.Facturas_Compra(i).IDFacturaCompra)
                Else
                    L.Add(Comun.DameValorSiExiste(Me.Facturas_Compra(i), Me.Facturas_Compra.IDFacturaCompraColumn.ColumnName, DataRowVersion.Original))
                End If
            Next
            Return L
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Gives each added row still coded "----" a code built from LetraFacturaCompra and the next
    ''' number from EmpresaDS.
    ''' </summary>
    Private Sub AsignacionCodigos()
        Try
            Dim dv As New DataView
            dv.Table = Facturas_Compra
            dv.RowStateFilter = DataViewRowState.Added
            dv.RowFilter = "Codigo = '----'"

            If dv.Count > 0 Then
                Dim oEmpresa As New EmpresaDS
                oEmpresa.Cargar()

                Dim IdFactura As Integer

                ' The rows are copied out first because a new code no longer matches the "----"
                ' filter, and the view would shrink while being walked.
                Dim Filas(dv.Count - 1) As DataRowView
                dv.CopyTo(Filas, 0)
                For i As Integer = 0 To Filas.Length - 1
                    IdFactura = oEmpresa.GeneraNumFacturaCompras
                    ' When GeneraNumFacturaCompras returns 0 the row keeps "----".
                    If IdFactura <> 0 Then
                        Filas(i).Row(Facturas_Compra.CodigoColumn.ColumnName) = Comun.ComponeCodigoEntidad(FacturasCompraDS.LetraFacturaCompra, IdFactura)
                    End If
                Next

                ' Saves the company data after all numbers have been taken.
                oEmpresa.Actualizar()
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' For each invoice marked deleted, finds the loaded delivery notes linked to its Original ID
    ''' and clears their link.
    ''' </summary>
    Private Sub LiberaAlbaranes()
        Try
            Dim dvFacturas As New DataView
            dvFacturas.Table = Facturas_Compra
            dvFacturas.RowStateFilter = DataViewRowState.Deleted

            Dim dvAlbaranes As New DataView
            dvAlbaranes.Table = _Albaranes.Albaranes_Compra

            For i As Integer = 0 To dvFacturas.Count - 1
                dvAlbaranes.RowFilter = "FacturaCompraID=" & Comun.DameValorSiExiste(dvFacturas(i).Row, Facturas_Compra.IDFacturaCompraColumn.ColumnName, DataRowVersion.Original)
                ' Walks backwards because clearing FacturaCompraID removes the row from the
                ' filtered view: with three notes linked to invoice 15, indexes 2, 1, 0 stay valid
                ' while each one drops out.
                For j As Integer = (dvAlbaranes.Count - 1) To 0 Step -1

                    dvAlbaranes(j).Item(Me._Albaranes.Albaranes_Compra.FacturaCompraIDColumn.ColumnName) = DBNull.Value
                Next
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Rewrites notes linked to a new invoice's creation ID. A note with FacturaCompraID -3 whose
    ''' invoice has TempIDFacturaCompra -3 and now IDFacturaCompra 120 gets 120; a note with no
    ''' matching invoice keeps its negative value.
    ''' </summary>
    Private Sub ActualizaAlbaranesNuevos()
        Dim dvAlbaranesAgregado As New DataView
        Dim dvRefFacturasNueva As New DataView

        Try
            dvAlbaranesAgregado.Table = _Albaranes.Albaranes_Compra
            dvAlbaranesAgregado.RowFilter = "FacturaCompraID<0"

            dvRefFacturasNueva.Table = Facturas_Compra
            ' Backwards, since a rewritten non-negative ID takes the row out of the "<0" filter.
            For i As Integer = (dvAlbaranesAgregado.Count - 1) To 0 Step -1
                dvRefFacturasNueva.RowFilter = "TempIDFacturaCompra=" & dvAlbaranesAgregado.Item(i).Item(Me._Albaranes.Albaranes_Compra.FacturaCompraIDColumn.ColumnName)
                If dvRefFacturasNueva.Count > 0 Then
                    dvAlbaranesAgregado.Item(i).Item(Me._Albaranes.Albaranes_Compra.FacturaCompraIDColumn.ColumnName) = dvRefFacturasNueva.Item(0).Item(Me.Facturas_Compra.IDFacturaCompraColumn.ColumnName)
                End If
            Next i
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Same remapping for effects, matched by FacturaID; the concept is rewritten too, using the
    ''' invoice code that was assigned during the insert pass.
    ''' </summary>
    Private Sub ActualizaEfectosNuevos(ByRef oEfectos As EfectosDS)
        Try
            Dim dvEfectosAgregados As New DataView
            dvEfectosAgregados.Table = oEfectos.Efectos
            Dim dvRefFacturasNueva As New DataView
            dvEfectosAgregados.RowFilter = "FacturaID<0"
            dvRefFacturasNueva.Table = Me.Facturas_Compra
            For i As Integer = (dvEfectosAgregados.Count - 1) To 0 Step -1
                dvRefFacturasNueva.RowFilter = "TempIDFacturaCompra=" & dvEfectosAgregados.Item(i).Item(oEfectos.Efectos.FacturaIDColumn.ColumnName)
                If dvRefFacturasNueva.Count > 0 Then
                    dvEfectosAgregados.Item(i).Item(oEfectos.Efectos.ConceptoColumn.ColumnName) = "Factura Nº " & dvRefFacturasNueva.Item(0).Item(Me.Facturas_Compra.CodigoColumn.ColumnName)
                    dvEfectosAgregados.Item(i).Item(oEfectos.Efectos.FacturaIDColumn.ColumnName) = dvRefFacturasNueva.Item(0).Item(Me.Facturas_Compra.IDFacturaCompraColumn.ColumnName)
                End If
            Next i
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Only added entries are visited; changing a row's values does not take it out of the Added
    ''' filter, so a forward loop is fine.
    ''' </summary>
    Private Sub ActualizaAsientosNuevos(ByRef oAsientos As AsientosDS)
        Try
            Dim dv As New DataView
            dv.Table = oAsientos.Asientos
            dv.RowStateFilter = DataViewRowState.Added
            Dim dvRefFacturasCompraNueva As New DataView
            dvRefFacturasCompraNueva.Table = Me.Facturas_Compra
            For i As Integer = 0 To dv.Count - 1
                With CType(dv.Item(i).Row, AsientosDS.AsientosRow)
                    'Asigno el DocumentoID a los de los DocumentosIDs temporales
                    'únicamente para poder sacar informacion sobre la Factura de Compra
                    If .DocumentoID < 0 Then
                        dvRefFacturasCompraNueva.RowFilter = "TempIDFacturaCompra=" & .DocumentoID
                        If dvRefFacturasCompraNueva.Count > 0 Then
                            .DocumentoID = dvRefFacturasCompraNueva.Item(0).Item(Me.Facturas_Compra.IDFacturaCompraColumn.ColumnName)
                        End If
                    End If
                    'Si la nueva fila puede ser ligada con alguna factura, uso información sobre la Factura de Compra para rellenar el concepto y el código de documento
                    dvRefFacturasCompraNueva.RowFilter = "IDFacturaCompra=" & .DocumentoID
                    If dvRefFacturasCompraNueva.Count > 0 Then
                        Dim ConceptoAsiento As String
                        ' Each template such as "F: P: " gets the invoice code after "F:" and the
                        ' trade name after "P:", keeping its prefix.
                        If .Concepto = "F: P: " Then
                            ConceptoAsiento = "F:" & dvRefFacturasCompraNueva.Item(0).Item(Me.Facturas_Compra.CodigoColumn.ColumnName) & " P:" & dvRefFacturasCompraNueva.Item(0).Item(Me.Facturas_Compra.NombreComercialColumn.ColumnName)
                        ElseIf .Concepto = "DtoPP F: P: " Then
                            ConceptoAsiento = "DtoPP F:" & dvRefFacturasCompraNueva.Item(0).Item(Me.Facturas_Compra.CodigoColumn.ColumnName) & " P:" & dvRefFacturasCompraNueva.Item(0).Item(Me.Facturas_Compra.NombreComercialColumn.ColumnName)
                        ElseIf .Concepto = "RecF F: P: " Then
                            ConceptoAsiento = "RecF F:" & dvRefFacturasCompraNueva.Item(0).Item(Me.Facturas_Compra.CodigoColumn.ColumnName) & " P:" & dvRefFacturasCompraNueva.Item(0).Item(Me.Facturas_Compra.NombreComercialColumn.ColumnName)
                        ElseIf .Concepto = "IVA F: P: " Then
                            ConceptoAsiento = "IVA F:" & dvRefFacturasCompraNueva.Item(0).Item(Me.Facturas_Compra.CodigoColumn.ColumnName) & " P:" & dvRefFacturasCompraNueva.Item(0).Item(Me.Facturas_Compra.NombreComercialColumn.ColumnName)
                        ElseIf .Concepto = "RecE F: P: " Then
                            ConceptoAsiento = "RecE F:" & dvRefFacturasCompraNueva.Item(0).Item(Me.Facturas_Compra.CodigoColumn.ColumnName) & " P:" & dvRefFacturasCompraNueva.Item(0).Item(Me.Facturas_Compra.NombreComercialColumn.ColumnName)
                        ElseIf .Concepto = "Ret F: P: " Then
                            ConceptoAsiento = "Ret F:" & dvRefFacturasCompraNueva.Item(0).Item(Me.Facturas_Compra.CodigoColumn.ColumnName) & " P:" & dvRefFacturasCompraNueva.Item(0).Item(Me.Facturas_Compra.NombreComercialColumn.ColumnName)
                        End If


                        ' Cut to 25 characters: a 10-character code and a 20-character name give 2
                        ' + 10 + 3 + 20 = 35 characters for "F:", of which the first 25 are kept.
                        .Concepto = ConceptoAsiento.Substring(0, IIf(ConceptoAsiento.Length > 25, 25, ConceptoAsiento.Length))
                        .CodigoDocumento = dvRefFacturasCompraNueva.Item(0).Item(Me.Facturas_Compra.CodigoColumn.ColumnName)
                    End If
                End With
            Next i
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region

End Class
