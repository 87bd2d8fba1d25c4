' Reads single fields of purchase-order lines and orders straight from the database through
' ConsultaDevuelveValor, and computes derived figures on the loaded dataset: pending quantities,
' net sums, tax bases and totals. CalculaImportesOrdenCompra rebuilds one order's Bases_Imponibles
' rows from its lines' TempNeto and then writes TempNeto and TempImporteTotal on the order row, so
' line nets must already be set. The linking checks count Albaranes_Compra_Lineas rows that point
' at order lines, and SePuedeEliminar uses the same test to block deletion.
' CorrigeImporteSOLO_LISTADO reloads orders with no stored total and saves TempImporteTotal into
' it.
Option Strict Off
Option Explicit On
Imports System.Data.SqlClient
Partial Public Class OrdenesCompraDS
    Inherits DataSet
    Implements IMantenimiento
    Implements IReglas

    ' ************************************************************************************************************
    '   CONSULTAS
    ' ************************************************************************************************************
    Partial Class Ordenes_CompraDataTable

    End Class

    ''' <summary>
    ''' The integer ID is concatenated into the SQL, and the returned value is converted implicitly
    ''' to the declared return type because Option Strict is Off; the other single-field readers
    ''' below work the same way.
    ''' </summary>
    Public Shared Function DameDescripcion(ByVal IDOrdenCompraLinea As Integer) As String
        Try
            Return ConsultaDevuelveValor("SELECT Descripcion FROM Ordenes_Compra_Lineas WHERE IDOrdenCompraLinea=" & IDOrdenCompraLinea, TipoValor.Texto)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DamePrecio(ByVal IDOrdenCompraLinea As Integer) As Decimal
        Try
            Return ConsultaDevuelveValor("SELECT Precio FROM Ordenes_Compra_Lineas WHERE IDOrdenCompraLinea=" & IDOrdenCompraLinea, TipoValor.NumDecimal)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameDto(ByVal IDOrdenCompraLinea As Integer) As Decimal
        Try
            Return ConsultaDevuelveValor("SELECT Dto FROM Ordenes_Compra_Lineas WHERE IDOrdenCompraLinea=" & IDOrdenCompraLinea, TipoValor.NumDecimal)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameRecargoEquivalencia(ByVal IDOrdenCompraLinea As Integer) As Boolean
        Try
            Return ConsultaDevuelveValor("SELECT RecargoEquivalencia FROM Ordenes_Compra_Lineas WHERE IDOrdenCompraLinea=" & IDOrdenCompraLinea, TipoValor.Booleano)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Pending quantity is ordered minus served, floored at zero, for example ordered 10 and served
    ''' 4 gives 6, while served 12 gives 0.
    ''' </summary>
    Public Shared Function DamePendiente(ByVal IDOrdenCompraLinea As Integer) As Decimal
        Try
            Dim CantidadPedida As Decimal = DameCantidad(IDOrdenCompraLinea)
            Dim CantidadServida As Decimal = DameCantidadServida(IDOrdenCompraLinea)
            ' The completed flag is tested first, so a closed line reports nothing pending even
            ' when it is under-served.
            If DameCumplimentado(IDOrdenCompraLinea) Then
                Return 0
            ElseIf (CantidadPedida - CantidadServida) > 0 Then
                Return (CantidadPedida - CantidadServida)
            Else
                Return 0
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Also subtracts the quantity being proposed, with served taken from the two-argument
    ''' DameCantidadServida; ordered 10, served 3 and Cantidad 5 gives 2, and Cantidad 8 gives 0.
    ''' </summary>
    Public Shared Function DamePendiente(ByVal IDOrdenCompraLinea As Integer, _
    ByVal IDAlbaranCompraLinea As Integer, _
    ByVal Cantidad As Decimal) As Decimal
        Try
            Dim CantidadPedida As Decimal = DameCantidad(IDOrdenCompraLinea)
            Dim CantidadServida As Decimal = DameCantidadServida(IDOrdenCompraLinea, IDAlbaranCompraLinea)
            If DameCumplimentado(IDOrdenCompraLinea) Then
                Return 0
            ElseIf (CantidadPedida - CantidadServida - Cantidad) > 0 Then
                Return (CantidadPedida - CantidadServida - Cantidad)
            Else
                Return 0
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Loads the whole order that owns the line, returns its header row with a view of lines
    ''' filtered on TempValida=1, and flags the requested line so it appears in that view. Returns
    ''' Nothing when the load finds no order.
    ''' </summary>
    Public Function DameInfoOrdenCompra(ByVal IDOrdenCompraLinea As Integer) As InfoOrdenCompra
        Try
            'Para que me coja todas las lineas hace falta poner TempValida a 1
            'pero si no, solo me va a retornar la linea que me pasan en IDOrdenCompraLinea
            Dim dvLineas As New DataView()
            ' The view is built before Cargar, and a DataView reflects rows loaded and changed
            ' later, so the line flagged below still shows up in the returned view.
            dvLineas.Table = Ordenes_Compra_Lineas
            dvLineas.RowFilter = "TempValida=1"
            Dim IDOrdenCompra As Integer = DameOrdenCompraID(IDOrdenCompraLinea)
            Cargar(IDOrdenCompra)
            If Ordenes_Compra.Count > 0 Then
                Dim Info As InfoOrdenCompra
                Info.rowOrdenCompra = Ordenes_Compra.FindByIDOrdenCompra(IDOrdenCompra)
                Info.LineasOrdenesCompra = dvLineas
                ' The line must belong to the loaded order, otherwise FindByIDOrdenCompraLinea
                ' returns Nothing and this assignment throws.
                Ordenes_Compra_Lineas.FindByIDOrdenCompraLinea(IDOrdenCompraLinea).TempValida = True
                Return Info
            Else
                Return Nothing
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameProveedorID(ByVal IDOrdenCompra As Integer) As Integer
        Try
            Return ConsultaDevuelveValor("SELECT ProveedorID FROM Ordenes_Compra WHERE IDOrdenCompra=" & IDOrdenCompra, TipoValor.ID)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameCodigo(ByVal IDOrdenCompra As Integer) As String
        Try
            Return ConsultaDevuelveValor("SELECT Codigo FROM Ordenes_Compra WHERE IDOrdenCompra=" & IDOrdenCompra, TipoValor.Texto)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Sums TempNeto of the order's lines in the in-memory table, skipping DBNull values, so nets
    ''' 100, null and 50 give 150. Freight is not included here, unlike the total from the tax
    ''' bases.
    ''' </summary>
    Private Function DameSumaNeto(ByVal IDOrdenCompra As Integer) As Decimal
        Try
            Dim dv As New DataView
            dv.Table = Ordenes_Compra_Lineas
            dv.RowFilter = "OrdenCompraID=" & IDOrdenCompra
            Dim Suma As Decimal = 0
            For i As Integer = 0 To dv.Count - 1
                If Not IsDBNull(dv.Item(i).Item(Ordenes_Compra_Lineas.TempNetoColumn.ColumnName)) Then
                    Suma = Suma + dv.Item(i).Item(Ordenes_Compra_Lineas.TempNetoColumn.ColumnName)
                End If
            Next
            Return Suma
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Adds base, VAT amount and surcharge of every tax-base row of the order, so base 200, VAT 42
    ''' and surcharge 10.4 give 252.4.
    ''' </summary>
    Private Function DameImporteTotal(ByVal IDOrdenCompra As Integer) As Decimal
        Try
            Dim Suma As Decimal = 0
            Dim dv As New DataView()
            dv.Table = Bases_Imponibles
            dv.RowFilter = "OrdenCompraID=" & IDOrdenCompra
            For i As Integer = 0 To dv.Count - 1
                Dim Base As Bases_ImponiblesRow
                Base = dv.Item(i).Row
                Suma = Suma + Base.BaseImponible
                Suma = Suma + Base.ImporteIVA
                Suma = Suma + Base.ImporteRecargo
            Next
            Return Suma
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' The steps must run in this order: old bases are deleted first so nets are not added twice,
    ''' then lines and freight are regrouped, and only then are the totals read from the rebuilt
    ''' bases. The order row must be loaded, otherwise rowOC is Nothing.
    ''' </summary>
    Private Sub CalculaImportesOrdenCompra(ByVal IDOrdenCompra As Integer)
        Try
            EliminaBasesImponibles(IDOrdenCompra)
            Dim rowOC As Ordenes_CompraRow = Ordenes_Compra.FindByIDOrdenCompra(IDOrdenCompra)
            Dim dvLineas As New DataView
            dvLineas.Table = Ordenes_Compra_Lineas
            dvLineas.RowFilter = "OrdenCompraID=" & IDOrdenCompra
            For i As Integer = 0 To dvLineas.Count - 1
                AñadeBaseImponible(IDOrdenCompra, _
                                    dvLineas.Item(i).Item(Ordenes_Compra_Lineas.IVAIDColumn.ColumnName), _
                                    dvLineas.Item(i).Item(Ordenes_Compra_Lineas.RecargoEquivalenciaColumn.ColumnName), _
                                    dvLineas.Item(i).Item(Ordenes_Compra_Lineas.TempNetoColumn.ColumnName))
            Next
            ' Freight gets its own base when it is not paid, never with surcharge; the value from
            ' DameIVAPortes is converted to Int32 and passed to IVADS.DameID to obtain the tax ID.
            If Not rowOC.PortesPagados Then
                AñadeBaseImponible(IDOrdenCompra, IVADS.DameID(Convert.ToInt32(DameIVAPortes())), False, _
                                    Ordenes_Compra.FindByIDOrdenCompra(IDOrdenCompra).Portes)
            End If
            ' TempNeto therefore excludes freight, while TempImporteTotal includes it through its
            ' tax base.
            rowOC.TempNeto = DameSumaNeto(IDOrdenCompra)
            rowOC.TempImporteTotal = DameImporteTotal(IDOrdenCompra)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub EliminaBasesImponibles(ByVal IDOrdenCompra As Integer)
        Try
            Dim dvBases As New DataView()
            dvBases.Table = Bases_Imponibles
            dvBases.RowFilter = "OrdenCompraID=" & IDOrdenCompra
            ' Deleting from the last index down keeps the remaining indexes valid, because each
            ' deleted row drops out of the filtered view.
            For i As Integer = dvBases.Count - 1 To 0 Step -1
                dvBases(i).Delete()
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Groups nets by order, tax ID and surcharge flag; a zero net is skipped so no empty base is
    ''' created. A missing group row is created first, and then the net is accumulated and the taxes
    ''' are recomputed on the accumulated base.
    ''' </summary>
    Private Sub AñadeBaseImponible(ByVal IDOrdenCompra As Integer, _
    ByVal IDIVA As Integer, ByVal RecargoEquivalencia As Boolean, ByVal Neto As Decimal)
        Try
            If Neto <> 0 Then
                Dim dvBases As New DataView()
                dvBases.Table = Bases_Imponibles
                dvBases.RowFilter = "OrdenCompraID=" & IDOrdenCompra & _
                    " AND IVAID=" & IDIVA & _
                    " AND TieneRecargo=" & IIf(RecargoEquivalencia, "1", "0")
                If dvBases.Count = 0 Then
                    Dim rowBases As Bases_ImponiblesRow
                    rowBases = Bases_Imponibles.NewBases_ImponiblesRow
                    rowBases.OrdenCompraID = IDOrdenCompra
                    rowBases.IVAID = IDIVA
                    rowBases.IVA = IVADS.DameIVA(IDIVA)
                    If RecargoEquivalencia Then
                        ' The surcharge rate is only filled in when the group carries surcharge;
                        ' otherwise the column keeps whatever the new row holds.
                        rowBases.RecargoEquivalencia = IVADS.DameRecargoEquivalencia(IDIVA)
                    End If
                    rowBases.TieneRecargo = RecargoEquivalencia
                    Bases_Imponibles.AddBases_ImponiblesRow(rowBases)
                End If
                Dim rowBase As Bases_ImponiblesRow
                ' After AddBases_ImponiblesRow the live view contains the new row, so Item(0) is
                ' either the existing group or the one just created.
                rowBase = dvBases.Item(0).Row
                rowBase.BaseImponible = rowBase.BaseImponible + Neto
                ' Taxes are rounded on the group total, not per line: nets 100 and 50 at 21
                ' percent give base 150 and VAT 31.5.
                rowBase.ImporteIVA = Math.Round((rowBase.BaseImponible * rowBase.IVA) / 100, 2)
                If rowBase.TieneRecargo Then
                    rowBase.ImporteRecargo = Math.Round((rowBase.BaseImponible * rowBase.RecargoEquivalencia) / 100, 2)
                End If
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Public Function OrdenCompraTieneLineasEnlazadas(ByVal IDOrdenCompra As Integer) As Boolean
        Try
            ' An order with no lines returns False without querying, which also avoids sending an
            ' empty IN () list.
            Dim Lineas As ArrayList = DameIDsLineas(IDOrdenCompra)
            If Lineas.Count > 0 Then
                Dim n As Integer = ConsultaDevuelveValor("SELECT COUNT(IDAlbaranCompraLinea) FROM Albaranes_Compra_Lineas WHERE OrdenCompraLineaID IN (" & ArrayListToString(Lineas) & ")", TipoValor.Entero)
                If n > 0 Then
                    Return True
                Else
                    Return False
                End If
            Else
                Return False
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function OrdenCompraLineaEstaEnlazada(ByVal IDOrdenCompraLinea As Integer) As Boolean
        Try
            Dim n As Integer = ConsultaDevuelveValor("SELECT COUNT(IDAlbaranCompraLinea) FROM Albaranes_Compra_Lineas WHERE OrdenCompraLineaID=" & IDOrdenCompraLinea, TipoValor.Entero)
            If n > 0 Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ' ************************************************************************************************************
    '   MANTENIMIENTO
    ' ************************************************************************************************************
    Public Function SePuedeEliminar(ByVal ID As Integer) As Boolean
        Try
            ' The count runs against the database through a subquery, so only saved order lines
            ' are considered; any linked line blocks deletion.
            If ConsultaDevuelveValor("SELECT COUNT(IDAlbaranCompraLinea) " & _
                                     "FROM Albaranes_Compra_Lineas " & _
                                     "WHERE OrdenCompraLineaID IN (SELECT IDOrdenCompraLinea FROM Ordenes_Compra_Lineas WHERE OrdenCompraID=" & ID & ")", TipoValor.Entero) > 0 Then
                Return False
            Else
                Return True
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ' ************************************************************************************************************
    '   REGLAS
    ' ************************************************************************************************************
    Public Sub CorrigeImporteSOLO_LISTADO()
        '7/10/2010
        Try
            ' QuitarEventos is paired with PonerEventos in Finally, so event handling is restored
            ' even when loading or saving fails.
            QuitarEventos()
            ' The dataset is cleared so that only orders with no stored total are loaded and saved
            ' back.
            Clear()
            Cargar("ImporteSOLO_LISTADO IS NULL")
            Dim x As Integer
            For x = 0 To Ordenes_Compra.Count - 1
                Ordenes_Compra.Item(x).ImporteSOLO_LISTADO = 0
                ' The computed total becomes the persisted value, and Guardar writes all the
                ' corrected orders at once.
                Ordenes_Compra.Item(x).ImporteSOLO_LISTADO = Ordenes_Compra.Item(x).TempImporteTotal
            Next
            Guardar()
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Sub

End Class
