' Computes and keeps order totals in memory for a typed DataSet of sales orders.
' CalculaImportesPedido first clears an order's Bases_Imponibles rows. It then feeds each line's
' TempNeto, plus the shipping cost when that is unpaid, through AñadeBaseImponible, which groups
' amounts by tax ID and surcharge flag. Finally it writes TempNeto and TempImporteTotal back onto
' the Pedidos row, where DameTempImporteTotal reads them. Other members select or unselect lines
' through the TempValida flag, count lines, and run COUNT queries against Albaranes_Venta_Lineas
' to tell whether order lines are already linked to delivery-note lines. All filtering goes
' through throwaway DataViews with RowFilter strings, so the dataset tables are the only shared
' state.
Partial Public Class PedidosDS
    Inherits DataSet
    Implements IMantenimiento
    Implements IReglas

#Region "Funciones de calculo"

    ''' <summary>
    ''' Adds up TempNeto over the order's lines in Pedidos_Lineas and returns 0 when the order has
    ''' no lines. Shipping is not included, because it is never a line. Example: nets of 10.50,
    ''' DBNull and 4.50 give 15.00.
    ''' </summary>
    Private Function CalculaSumaNeto(ByVal IDPedido As Integer) As Decimal
        Try
            Dim dv As New DataView
            Dim i As Integer
            dv.Table = Me.Pedidos_Lineas
            dv.RowFilter = "PedidoID=" & IDPedido
            Dim suma As Decimal = 0
            For i = 0 To dv.Count - 1

                ' The DBNull check is required because adding DBNull to a Decimal throws. Lines
                ' whose net has not been computed yet are simply skipped.
                If Not IsDBNull(dv.Item(i).Item(Pedidos_Lineas.TempNetoColumn.ColumnName)) Then
                    suma = suma + dv.Item(i).Item(Pedidos_Lineas.TempNetoColumn.ColumnName)
                End If
            Next
            Return suma
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Adds base, tax amount and surcharge amount across every tax-base row of the order. Example:
    ''' a row with 100 + 21.00 + 5.20 and a second with 50 + 5.00 + 0 give 181.20. The result only
    ''' matches the lines after CalculaImportesPedido has rebuilt the bases.
    ''' </summary>
    Private Function CalculaImporteTotal(ByVal IDPedido As Integer) As Decimal
        Try
            Dim sum As Decimal = 0
            Dim dv As New DataView
            dv.Table = Me.Bases_Imponibles
            dv.RowFilter = "PedidoID=" & IDPedido
            For i As Integer = 0 To dv.Count - 1
                ' DataView items are DataRowView wrappers, so the underlying Row is cast to the
                ' typed row to reach the strongly typed amount properties.
                Dim row As Bases_ImponiblesRow = CType(dv(i).Row, Bases_ImponiblesRow)
                sum = sum + row.BaseImponible
                sum = sum + row.ImporteIVA
                sum = sum + row.ImporteRecargo
                row = Nothing
            Next
            Return sum
        Catch ex As Exception
            Throw ex
        End Try

    End Function

#End Region

    ''' <summary>
    ''' Devuelve el Importe total del pedido, suma de neto mas parte proporcional de portes
    ''' </summary>
    ''' <param name="IDPedido"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function DameTempImporteTotal(ByVal IDPedido As Integer) As Decimal
        ' Returns the stored TempImporteTotal without recalculating it, so callers see the value
        ' from the last refresh. An ID that is not loaded returns 0, which looks the same as an
        ' order whose total is zero.
        Try
            If Not IsNothing(Me.Pedidos.FindByIDPedido(IDPedido)) Then
                Return Me.Pedidos.FindByIDPedido(IDPedido).TempImporteTotal
            Else
                Return 0
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Rebuilds all tax bases of one order and refreshes its cached totals. The order row must be
    ''' loaded, because row_pe is dereferenced without a check. The steps must stay in this order:
    ''' old bases are deleted first because AñadeBaseImponible accumulates into existing rows, so a
    ''' second call without the delete would double every base.
    ''' </summary>
    Public Sub CalculaImportesPedido(ByVal IDPedido As Integer)
        Try
            Me.EliminaBasesImponibles(IDPedido)
            Dim row_pe As PedidosRow = Me.Pedidos.FindByIDPedido(IDPedido)
            Dim dv_l_pe As New DataView
            Dim i As Integer
            dv_l_pe.Table = Me.Pedidos_Lineas
            dv_l_pe.RowFilter = "PedidoID=" & IDPedido
            Dim IDIVA As Integer
            Dim ClienteSinIVA As Boolean
            ' An order with no client is treated as not tax-exempt, so each line keeps its own tax
            ' ID.
            If Not IsDBNull(row_pe.Item(Me.Pedidos.ClienteIDColumn.ColumnName)) Then
                ClienteSinIVA = ClientesDS.DameClienteSinIva(row_pe.ClienteID)
            Else
                ClienteSinIVA = False
            End If
            For i = 0 To dv_l_pe.Count - 1
                If ClienteSinIVA = False Then
                    IDIVA = dv_l_pe.Item(i).Item(Pedidos_Lineas.IVAIDColumn.ColumnName)
                Else
                    ' For a tax-exempt client, every line is grouped under the fixed tax ID 4
                    ' instead of its own. The shipping cost below is handled the same way.
                    IDIVA = 4
                End If
                ' Each line is passed with its surcharge flag and net. Both are converted with
                ' CBool and CDec, so these two columns must hold values here, unlike
                ' CalculaSumaNeto, which tolerates a null TempNeto.
                Me.AñadeBaseImponible(IDPedido, IDIVA, CBool(dv_l_pe.Item(i).Item(Pedidos_Lineas.RecargoEquivalenciaColumn.ColumnName)), CDec(dv_l_pe.Item(i).Item(Pedidos_Lineas.TempNetoColumn.ColumnName)))
            Next
            ' Shipping becomes a taxable base only while PortesPagados is false. Its tax ID comes
            ' from the shipping rate in Comun.DameIVAPortes, mapped to an ID through IVADS.DameID,
            ' and it never carries a surcharge.
            If Not row_pe.PortesPagados Then
                If ClienteSinIVA = False Then
                    IDIVA = IVADS.DameID(Convert.ToInt32(Comun.DameIVAPortes))
                Else
                    IDIVA = 4
                End If
                ' Shipping shares the (tax ID, no surcharge) bucket with lines of the same rate,
                ' so it merges into their base. Example: lines worth 100 at that rate plus
                ' shipping of 10 produce one base of 110.
                Me.AñadeBaseImponible(IDPedido, IDIVA, False, Me.Pedidos.FindByIDPedido(IDPedido).Portes)
            End If

            row_pe.TempNeto = Me.CalculaSumaNeto(IDPedido)
            row_pe.TempImporteTotal = Me.CalculaImporteTotal(IDPedido)
            row_pe = Nothing
        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' Walks the view backwards because each Delete drops the row from the filtered view, which
    ''' shows current rows only. A forward loop would skip every other row. Rows already committed
    ''' are marked Deleted rather than removed.
    ''' </summary>
    Private Sub EliminaBasesImponibles(ByVal IDPedido As Integer)
        Try
            Dim dv As New DataView
            Dim i As Integer
            dv.Table = Me.Bases_Imponibles
            dv.RowFilter = "PedidoID=" & IDPedido
            For i = dv.Count - 1 To 0 Step -1
                dv.Item(i).Delete()
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Finds or creates the single bucket keyed by order, tax ID and surcharge flag, then adds Neto
    ''' to it. Tax and surcharge are recomputed on the whole accumulated base rather than summed per
    ''' line. Example at 21: two nets of 0.03 rounded separately would give 0.02, but 0.06 × 21 /
    ''' 100 = 0.0126 rounds to 0.01.
    ''' </summary>
    Private Sub AñadeBaseImponible(ByVal IDPedido As Integer, ByVal IDIVA As Integer, ByVal RecargoEquivalencia As Boolean, ByVal Neto As Decimal)
        Try
            ' A zero net creates no empty bucket. Negative nets still go through and reduce the
            ' base.
            If Neto <> 0 Then
                Dim dv As New DataView
                dv.Table = Me.Bases_Imponibles
                dv.RowFilter = "PedidoID=" & IDPedido & " AND IVAID=" & IDIVA & " AND TieneRecargo=" & IIf(RecargoEquivalencia, "1", "0")
                ' A new bucket copies the tax rate from IVADS. The surcharge rate is fetched only
                ' when the flag is set.
                If dv.Count = 0 Then
                    Dim nRow As Bases_ImponiblesRow = Me.Bases_Imponibles.NewBases_ImponiblesRow
                    nRow.PedidoID = IDPedido
                    nRow.IVAID = IDIVA
                    nRow.IVA = IVADS.DameIVA(IDIVA)
                    If RecargoEquivalencia Then
                        nRow.RecargoEquivalencia = IVADS.DameRecargoEquivalencia(IDIVA)
                    End If
                    nRow.TieneRecargo = RecargoEquivalencia
                    Me.Bases_Imponibles.AddBases_ImponiblesRow(nRow)
                End If
                ' After AddBases_ImponiblesRow the new row matches the filter, so the live view
                ' already contains it. Either way, index 0 is the one bucket for this key.
                Dim row As Bases_ImponiblesRow = CType(dv.Item(0).Row, Bases_ImponiblesRow)
                With row
                    .BaseImponible = .BaseImponible + Neto
                    ' Math.Round with no mode uses banker's rounding, so a midpoint such as 0.125
                    ' becomes 0.12, not 0.13.
                    .ImporteIVA = Math.Round(((.BaseImponible * .IVA) / 100), 2)
                    ' The surcharge amount is only recomputed for buckets created with the flag.
                    ' For other buckets it keeps whatever the new row held.
                    If .TieneRecargo Then
                        .ImporteRecargo = Math.Round(((.BaseImponible * .RecargoEquivalencia) / 100), 2)
                    End If
                End With
                row = Nothing
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Comprueba si algunas de las lineas de un pedido estan enlazadas a un albaran
    ''' </summary>
    ''' <param name="IDPedido"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function PedidoTieneLineasEnlazadas(ByVal IDPedido As Integer) As Boolean
        ' Checks the database for delivery-note lines that point at any of this order's line IDs,
        ' taken from the lines currently in memory. A single COUNT query with an IN list covers
        ' all of them.
        Dim resul As Boolean
        Try
            Dim ids As ArrayList = Me.DameIDsLineas(IDPedido)
            ' With no lines, the query is skipped entirely, since an empty IN () list is not valid
            ' SQL.
            If ids.Count > 0 Then
                Dim numEnlaces As Integer
                numEnlaces = CInt(Comun.ConsultaDevuelveValor("SELECT COUNT(IDAlbaranVentaLinea) FROM Albaranes_Venta_Lineas WHERE PedidoLineaID IN (" & Comun.ArrayListToString(ids) & ")", Comun.TipoValor.Entero))
                If numEnlaces > 0 Then
                    resul = True
                Else
                    resul = False
                End If
            Else
                resul = False
            End If
        Catch ex As Exception
            Throw ex
        End Try
        Return resul
    End Function

    ''' <summary>
    ''' Shared, so it needs no loaded dataset. It asks the database directly whether one order line
    ''' is referenced by any delivery-note line.
    ''' </summary>
    Public Shared Function PedidoLineaEstaEnlazada(ByVal IDPedidoLinea As Integer) As Boolean
        Dim resul As Boolean
        Try

            Dim numEnlaces As Integer
            numEnlaces = CInt(Comun.ConsultaDevuelveValor("SELECT COUNT(IDAlbaranVentaLinea) FROM Albaranes_Venta_Lineas WHERE PedidoLineaID=" & IDPedidoLinea, Comun.TipoValor.Entero))
            If numEnlaces > 0 Then
                resul = True
            Else
                resul = False
            End If

        Catch ex As Exception
            Throw ex
        End Try
        Return resul
    End Function

    ''' <summary>
    ''' Selects every unselected line in Pedidos_Lineas, across all orders, whose delivery date
    ''' falls in the optional range. Desde and Hasta are Object and ToShortDateString is late-bound,
    ''' so each must be a date at run time. Nothing leaves that end of the range open.
    ''' </summary>
    Public Sub MarcaTodasLineas(ByVal Desde As Object, ByVal Hasta As Object)
        Try
            Dim StrB As New System.Text.StringBuilder
            Dim dv As New DataView
            Dim i As Integer
            dv.Table = Me.Pedidos_Lineas
            StrB.Append("TempValida=0")
            If Not IsNothing(Desde) Then
                StrB.Append(" AND FechaEntrega >= '" & Desde.ToShortDateString & "'")
            End If
            If Not IsNothing(Hasta) Then
                StrB.Append(" AND FechaEntrega <= '" & Hasta.ToShortDateString & "'")
            End If
            dv.RowFilter = StrB.ToString
            ' Iterates backwards because setting TempValida to True takes the row out of the
            ' TempValida=0 view. That shrinks the view, so a forward loop would skip rows.
            For i = dv.Count - 1 To 0 Step -1
                dv.Item(i).Item(Me.Pedidos_Lineas.TempValidaColumn.ColumnName) = True
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Clears the selection on every line of every order, iterating backwards for the same
    ''' shrinking-view reason.
    ''' </summary>
    Public Sub DesmarcaTodasLineas()
        Try
            Dim dv As New DataView
            Dim i As Integer
            dv.Table = Me.Pedidos_Lineas
            dv.RowFilter = "TempValida=1"
            For i = dv.Count - 1 To 0 Step -1
                dv.Item(i).Item(Me.Pedidos_Lineas.TempValidaColumn.ColumnName) = False
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Si no hay ninguna o algunas lineas de pedido seleccionadas las marcara todas, en caso contrario desmarca las que hubiera marcadas
    ''' </summary>
    ''' <param name="IDPedido"></param>
    ''' <remarks></remarks>
    Public Sub MarcaDesmarcaTodasLineasPedido(ByVal IDPedido As Integer)
        Try
            Dim dv As New DataView
            Dim i As Integer
            dv.Table = Me.Pedidos_Lineas
            ' If any line of the order is unselected, the rest are selected. Otherwise all of them
            ' are unselected. Example: 5 lines with 2 selected gives 5 > 2, so the other 3 are
            ' selected; with all 5 selected they are cleared. An order with no lines takes the
            ' else branch, which does nothing.
            If Me.DameNumLineasPedido(IDPedido) > Me.DameNumLineasPedido(IDPedido, True) Then
                dv.RowFilter = "TempValida=0 AND PedidoID=" & IDPedido
                For i = dv.Count - 1 To 0 Step -1
                    dv.Item(i).Item(Me.Pedidos_Lineas.TempValidaColumn.ColumnName) = True
                Next
            Else
                dv.RowFilter = "TempValida=1 AND PedidoID=" & IDPedido
                For i = dv.Count - 1 To 0 Step -1
                    dv.Item(i).Item(Me.Pedidos_Lineas.TempValidaColumn.ColumnName) = False
                Next
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Counts the order's current lines in memory. Deleted rows are excluded because the view shows
    ''' current rows only.
    ''' </summary>
    Public Function DameNumLineasPedido(ByVal IDPedido As Integer) As Integer
        Try
            Dim dv As New DataView
            dv.Table = Me.Pedidos_Lineas
            dv.RowFilter = "PedidoID=" & IDPedido
            Return dv.Count
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Counts only the lines whose TempValida matches the flag, which
    ''' MarcaDesmarcaTodasLineasPedido compares against the total.
    ''' </summary>
    Public Function DameNumLineasPedido(ByVal IDPedido As Integer, ByVal TempValida As Boolean) As Integer
        Try
            Dim dv As New DataView
            dv.Table = Me.Pedidos_Lineas
            dv.RowFilter = "PedidoID=" & IDPedido & " AND TempValida=" & IIf(TempValida, "1", "0")
            Return dv.Count
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Devuelve el importe de portes del pedido con mayor importe de portes cargado en memoria
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function DamePortesMayores() As Decimal
        ' Sorts all loaded orders by Portes in descending order and reads the first one. An empty
        ' table returns zero instead of indexing into an empty view.
        Try
            If Me.Pedidos.Count > 0 Then
                Dim dv As DataView
                dv = New DataView
                dv.Table = Me.Pedidos
                dv.Sort = "Portes DESC"
                Return CDec(dv.Item(0).Item(Me.Pedidos.PortesColumn.ColumnName))
            Else
                Return Decimal.Zero
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Joins the observations of every loaded order into one block per order. Each block is a
    ''' "Pedido &lt;Codigo&gt;: " heading line, then the text and a blank line. Null or
    ''' whitespace-only observations are skipped, so the result may be empty even when orders exist.
    ''' </summary>
    Public Function DameObservacionesConcatenadas() As String
        Try
            If Pedidos.Count > 0 Then
                Dim i As Integer
                Dim StrB As New System.Text.StringBuilder
                For i = 0 To Pedidos.Count - 1
                    If Not Pedidos.Item(i).IsObservacionesNull AndAlso Trim(Pedidos.Item(i).Observaciones) <> String.Empty Then
                        StrB.AppendLine("Pedido " & Pedidos.Item(i).Codigo & ": ")
                        StrB.Append(Pedidos.Item(i).Observaciones & vbNewLine & vbNewLine)
                    End If
                Next
                Return StrB.ToString
            Else
                Return String.Empty
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Returns the IDPedidoLinea values of all selected lines across every order, boxed in an
    ''' ArrayList, in view order.
    ''' </summary>
    Public Function DameIDPedidosLineasSeleccionados() As ArrayList
        Try
            Dim i As Integer
            Dim dv As New DataView
            dv.Table = Me.Pedidos_Lineas
            dv.RowFilter = "TempValida=1"
            Dim ArrL As New ArrayList
            For i = 0 To dv.Count - 1
                ArrL.Add(dv.Item(i).Item(Pedidos_Lineas.IDPedidoLineaColumn.ColumnName))
            Next
            Return ArrL
        Catch ex As Exception
            Throw ex
        End Try
    End Function

#Region "IMantenimiento"

    ''' <summary>
    ''' Unlike PedidoTieneLineasEnlazadas, this asks the database with a subquery over the stored
    ''' lines of order ID. Lines that exist only in memory are not counted. Any linked delivery-note
    ''' line forbids deletion.
    ''' </summary>
    Public Function SePuedeEliminar(ByVal ID As Integer) As Boolean
        Try
            If Comun.ConsultaDevuelveValor("SELECT COUNT(IDAlbaranVentaLinea) FROM Albaranes_Venta_Lineas WHERE PedidoLineaID IN (SELECT IDPedidoLinea FROM Pedidos_Lineas WHERE PedidoID=" & ID & ")", Comun.TipoValor.Entero) > 0 Then
                Return False
            Else
                Return True
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Function

#End Region

    ''' <summary>
    ''' Overwrites the order's five address fields with those of the given client address, fetching
    ''' each field separately. The order row must be loaded, because rPe is used without a check.
    ''' </summary>
    Public Sub CambiaDireccion(ByVal IDPedido As Integer, ByVal IDClienteDireccion As Integer)
        Try
            Dim rPe As PedidosRow = Me.Pedidos.FindByIDPedido(IDPedido)
            rPe.Direccion = ClientesDS.DameDireccionDesdeClienteDireccion(IDClienteDireccion)
            rPe.Poblacion = ClientesDS.DamePoblacionDesdeClienteDireccion(IDClienteDireccion)
            rPe.Provincia = ClientesDS.DameProvinciaDesdeClienteDireccion(IDClienteDireccion)
            rPe.CodPostal = ClientesDS.DameCodPostalDesdeClienteDireccion(IDClienteDireccion)
            rPe.Pais = ClientesDS.DamePaisDesdeClienteDireccion(IDClienteDireccion)
            rPe = Nothing
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Carga Pedidos y los recorre insertando el valor del total actual en el campo ImporteSOLO_LISTADO
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub CorrigeImporteSOLO_LISTADO()
        ' Discards everything in the dataset and loads only orders whose ImporteSOLO_LISTADO is
        ' null. It copies TempImporteTotal into that column for each, then saves. The copied value
        ' is whatever Cargar leaves in TempImporteTotal, since CalculaImportesPedido is not called
        ' here. Events are detached first and reattached in Finally, so they come back even when
        ' loading or saving fails.
        Try
            Me.QuitarEventos()
            Me.Clear()
            Me.Cargar("ImporteSOLO_LISTADO IS NULL")
            Dim i As Integer
            For i = 0 To Me.Pedidos.Count - 1
                Me.Pedidos(i).ImporteSOLO_LISTADO = Decimal.Zero
                Me.Pedidos(i).ImporteSOLO_LISTADO = Me.Pedidos(i).TempImporteTotal
            Next
            Me.Guardar()

        Catch ex As Exception
            Throw ex
        Finally
            Me.PonerEventos()
        End Try
    End Sub

    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class PedidosDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each field backs the matching ...Column property below. The calculation code uses those
        ''' properties for ColumnName lookups instead of literal column names.
        ''' </summary>
        Private columnIDPedido As DataColumn

        Private columnCodigo As DataColumn

        Private columnClienteID As DataColumn

        Private columnFechaAlta As DataColumn

        Private columnRazonSocial As DataColumn

        Private columnNombreComercial As DataColumn

        Private columnDireccion As DataColumn

        Private columnCodPostal As DataColumn

        Private columnPoblacion As DataColumn

        Private columnProvincia As DataColumn

        Private columnPais As DataColumn

        Private columnCIF As DataColumn

        Private columnAgenteID As DataColumn

        Private columnObservaciones As DataColumn

        Private columnEstadoPedidoID As DataColumn

        Private columnFechaEntrega As DataColumn

        Private columnPortes As DataColumn

        Private columnFormaPagoID As DataColumn

        Private columnPortesPagados As DataColumn

        Private columnTempAgente As DataColumn

        Private columnTempEstadoPedido As DataColumn

        Private columnTempNeto As DataColumn

        Private columnTempImporteTotal As DataColumn

        Private columnImporteSOLO_LISTADO As DataColumn

        Private columnReferencia As DataColumn

        Private columnParam1 As DataColumn

        Private columnParam2 As DataColumn

        Private columnParam3 As DataColumn

        Private columnParam4 As DataColumn

        Private columnParam5 As DataColumn

        Private columnParam6 As DataColumn

        Private columnParam7 As DataColumn

        Private columnParam8 As DataColumn

        Private columnParam9 As DataColumn

        Private columnParam10 As DataColumn

        Private columnTempImporteSinPortes As DataColumn

        Private columnTempFormaPago As DataColumn

        Private columnTempObservacionesPedido As DataColumn

        Private columnTempLogoEmpresaID As DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "Pedidos"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IDPedidoColumn() As DataColumn
            Get
                Return Me.columnIDPedido
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CodigoColumn() As DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ClienteIDColumn() As DataColumn
            Get
                Return Me.columnClienteID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property FechaAltaColumn() As DataColumn
            Get
                Return Me.columnFechaAlta
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property RazonSocialColumn() As DataColumn
            Get
                Return Me.columnRazonSocial
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property NombreComercialColumn() As DataColumn
            Get
                Return Me.columnNombreComercial
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DireccionColumn() As DataColumn
            Get
                Return Me.columnDireccion
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CodPostalColumn() As DataColumn
            Get
                Return Me.columnCodPostal
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PoblacionColumn() As DataColumn
            Get
                Return Me.columnPoblacion
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ProvinciaColumn() As DataColumn
            Get
                Return Me.columnProvincia
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PaisColumn() As DataColumn
            Get
                Return Me.columnPais
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CIFColumn() As DataColumn
            Get
                Return Me.columnCIF
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property AgenteIDColumn() As DataColumn
            Get
                Return Me.columnAgenteID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ObservacionesColumn() As DataColumn
            Get
                Return Me.columnObservaciones
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property EstadoPedidoIDColumn() As DataColumn
            Get
                Return Me.columnEstadoPedidoID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property FechaEntregaColumn() As DataColumn
            Get
                Return Me.columnFechaEntrega
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PortesColumn() As DataColumn
            Get
                Return Me.columnPortes
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property FormaPagoIDColumn() As DataColumn
            Get
                Return Me.columnFormaPagoID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PortesPagadosColumn() As DataColumn
            Get
                Return Me.columnPortesPagados
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TempAgenteColumn() As DataColumn
            Get
                Return Me.columnTempAgente
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TempEstadoPedidoColumn() As DataColumn
            Get
                Return Me.columnTempEstadoPedido
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TempNetoColumn() As DataColumn
            Get
                Return Me.columnTempNeto
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TempImporteTotalColumn() As DataColumn
            Get
                Return Me.columnTempImporteTotal
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ImporteSOLO_LISTADOColumn() As DataColumn
            Get
                Return Me.columnImporteSOLO_LISTADO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ReferenciaColumn() As DataColumn
            Get
                Return Me.columnReferencia
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Param1Column() As DataColumn
            Get
                Return Me.columnParam1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Param2Column() As DataColumn
            Get
                Return Me.columnParam2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Param3Column() As DataColumn
            Get
                Return Me.columnParam3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Param4Column() As DataColumn
            Get
                Return Me.columnParam4
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Param5Column() As DataColumn
            Get
                Return Me.columnParam5
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Param6Column() As DataColumn
            Get
                Return Me.columnParam6
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Param7Column() As DataColumn
            Get
                Return Me.columnParam7
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Param8Column() As DataColumn
            Get
                Return Me.columnParam8
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Param9Column() As DataColumn
            Get
                Return Me.columnParam9
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Param10Column() As DataColumn
            Get
                Return Me.columnParam10
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TempImporteSinPortesColumn() As DataColumn
            Get
                Return Me.columnTempImporteSinPortes
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TempFormaPagoColumn() As DataColumn
            Get
                Return Me.columnTempFormaPago
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TempObservacionesPedidoColumn() As DataColumn
            Get
                Return Me.columnTempObservacionesPedido
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TempLogoEmpresaIDColumn() As DataColumn
            Get
                Return Me.columnTempLogoEmpresaID
            End Get
        End Property

        ''' <summary>
        ''' Returns Rows.Count, which includes rows marked Deleted. The DataView counts used
        ''' elsewhere cover current rows only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer that casts the row at index to PedidosRow. An out-of-range index throws
        ''' from the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PedidosRow
            Get
                Return CType(Me.Rows(index), PedidosRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed event for PedidosRow changes.
        ''' </summary>
        Public Event PedidosRowChanging As PedidosRowChangeEventHandler

    End Class

End Class
