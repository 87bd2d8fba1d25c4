Imports EnlaceDatos.Comun

Partial Public Class AlbaranesCompraDS
    Inherits DataSet
    Implements IMantenimiento, IReglas

#Region "TableAdapter Albaranes"

    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     System.Xml.Serialization.XmlSchemaProvider("GetTypedTableSchema")> _
    Partial Public Class Albaranes_CompraDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "Albaranes_Compra"
            ' InitClass runs between BeginInit and EndInit, so the column setup is applied as a
            ' single initialization.
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Copies only the settings of an existing table, not its columns or rows. CaseSensitive,
        ''' Locale and Namespace are set only when they differ from the owning DataSet's, so
        ''' otherwise the new table keeps the DataSet's values. table.DataSet must not be Nothing,
        ''' or these comparisons throw.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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

        ''' <summary>
        ''' Used during deserialization. The base constructor restores the columns, and InitVars
        ''' then rebinds the typed fields to them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

#Region "Propiedades"

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IDAlbaranCompraColumn() As DataColumn
            Get
                Return Me.columnIDAlbaranCompra
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CodigoColumn() As DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ProveedorIDColumn() As DataColumn
            Get
                Return Me.columnProveedorID
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property FechaAltaColumn() As DataColumn
            Get
                Return Me.columnFechaAlta
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property RazonSocialColumn() As DataColumn
            Get
                Return Me.columnRazonSocial
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property NombreComercialColumn() As DataColumn
            Get
                Return Me.columnNombreComercial
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DireccionColumn() As DataColumn
            Get
                Return Me.columnDireccion
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CodPostalColumn() As DataColumn
            Get
                Return Me.columnCodPostal
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PoblacionColumn() As DataColumn
            Get
                Return Me.columnPoblacion
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ProvinciaColumn() As DataColumn
            Get
                Return Me.columnProvincia
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PaisColumn() As DataColumn
            Get
                Return Me.columnPais
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CIFColumn() As DataColumn
            Get
                Return Me.columnCIF
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ObservacionesColumn() As DataColumn
            Get
                Return Me.columnObservaciones
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TempIDAlbaranCompraColumn() As DataColumn
            Get
                Return Me.columnTempIDAlbaranCompra
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PortesColumn() As DataColumn
            Get
                Return Me.columnPortes
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PortesPagadosColumn() As DataColumn
            Get
                Return Me.columnPortesPagados
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TempNetoColumn() As DataColumn
            Get
                Return Me.columnTempNeto
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TempImporteTotalColumn() As DataColumn
            Get
                Return Me.columnTempImporteTotal
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property FormaPagoIDColumn() As DataColumn
            Get
                Return Me.columnFormaPagoID
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property FacturaCompraIDColumn() As DataColumn
            Get
                Return Me.columnFacturaCompraID
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property AbonoColumn() As DataColumn
            Get
                Return Me.columnAbono
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CodigoProveedorColumn() As DataColumn
            Get
                Return Me.columnCodigoProveedor
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ImporteSOLO_LISTADOColumn() As DataColumn
            Get
                Return Me.columnImporteSOLO_LISTADO
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Param1Column() As DataColumn
            Get
                Return Me.columnParam1
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Param2Column() As DataColumn
            Get
                Return Me.columnParam2
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Param3Column() As DataColumn
            Get
                Return Me.columnParam3
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Param4Column() As DataColumn
            Get
                Return Me.columnParam4
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Param5Column() As DataColumn
            Get
                Return Me.columnParam5
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Param6Column() As DataColumn
            Get
                Return Me.columnParam6
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Param7Column() As DataColumn
            Get
                Return Me.columnParam7
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Param8Column() As DataColumn
            Get
                Return Me.columnParam8
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Param9Column() As DataColumn
            Get
                Return Me.columnParam9
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Param10Column() As DataColumn
            Get
                Return Me.columnParam10
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TempImporteSinPortesColumn() As DataColumn
            Get
                Return Me.columnTempImporteSinPortes
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TempObservacionesPreparacionColumn() As DataColumn
            Get
                Return Me.columnTempObservacionesPreparacion
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TempFormaPagoColumn() As DataColumn
            Get
                Return Me.columnTempFormaPago
            End Get
        End Property

#End Region

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The row is cast from Rows(index). An index outside 0 to Count - 1 throws.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Albaranes_CompraRow
            Get
                Return CType(Me.Rows(index), Albaranes_CompraRow)
            End Get
        End Property

        Public Event Albaranes_CompraRowChanging As Albaranes_CompraRowChangeEventHandler

        Public Event Albaranes_CompraRowChanged As Albaranes_CompraRowChangeEventHandler

        Public Event Albaranes_CompraRowDeleting As Albaranes_CompraRowChangeEventHandler

        Public Event Albaranes_CompraRowDeleted As Albaranes_CompraRowChangeEventHandler

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddAlbaranes_CompraRow(ByVal row As Albaranes_CompraRow)
            Me.Rows.Add(row)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddAlbaranes_CompraRow( _
                    ByVal Codigo As String, _
                    ByVal ProveedorID As Integer, _
                    ByVal FechaAlta As Date, _
                    ByVal RazonSocial As String, _
                    ByVal NombreComercial As String, _
                    ByVal Direccion As String, _
                    ByVal CodPostal As String, _
                    ByVal Poblacion As String, _
                    ByVal Provincia As String, _
                    ByVal Pais As String, _
                    ByVal CIF As String, _
                    ByVal Observaciones As String, _
                    ByVal TempIDAlbaranCompra As Integer, _
                    ByVal Portes As Decimal, _
                    ByVal PortesPagados As Boolean, _
                    ByVal TempNeto As Decimal, _
                    ByVal TempImporteTotal As Decimal, _
                    ByVal FormaPagoID As Integer, _
                    ByVal FacturaCompraID As Integer, _
                    ByVal Abono As Boolean, _
                    ByVal CodigoProveedor As String, _
                    ByVal ImporteSOLO_LISTADO As Decimal, _
                    ByVal Param1 As String, _
                    ByVal Param2 As String, _
                    ByVal Param3 As String, _
                    ByVal Param4 As String, _
                    ByVal Param5 As String, _
                    ByVal Param6 As String, _
                    ByVal Param7 As String, _
                    ByVal Param8 As String, _
                    ByVal Param9 As String, _
                    ByVal Param10 As String, _
                    ByVal TempImporteSinPortes As Decimal, _
                    ByVal TempObservacionesPreparacion As String, _
                    ByVal TempFormaPago As String) As Albaranes_CompraRow
            Dim rowAlbaranes_CompraRow As Albaranes_CompraRow = CType(Me.NewRow, Albaranes_CompraRow)
            ' ItemArray is positional, so the values must follow the table's column order. Nothing
            ' in the first slot leaves IDAlbaranCompra at its default or generated value rather
            ' than overwriting it.
            rowAlbaranes_CompraRow.ItemArray = New Object() {Nothing, Codigo, ProveedorID, FechaAlta, RazonSocial, NombreComercial, Direccion, CodPostal, Poblacion, Provincia, Pais, CIF, Observaciones, TempIDAlbaranCompra, Portes, PortesPagados, TempNeto, TempImporteTotal, FormaPagoID, FacturaCompraID, Abono, CodigoProveedor, ImporteSOLO_LISTADO, Param1, Param2, Param3, Param4, Param5, Param6, Param7, Param8, Param9, Param10, TempImporteSinPortes, TempObservacionesPreparacion, TempFormaPago}
            Me.Rows.Add(rowAlbaranes_CompraRow)
            Return rowAlbaranes_CompraRow
        End Function

        ''' <summary>
        ''' Rows.Find needs a primary key on the table and throws without one. It returns Nothing
        ''' when no row has the given ID.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByIDAlbaranCompra(ByVal IDAlbaranCompra As Integer) As Albaranes_CompraRow
            Return CType(Me.Rows.Find(New Object() {IDAlbaranCompra}), Albaranes_CompraRow)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As DataTable
            ' MyBase.Clone builds the copy through CreateInstance. InitVars then points the typed
            ' fields at the copy's own columns.
            Dim cln As Albaranes_CompraDataTable = CType(MyBase.Clone, Albaranes_CompraDataTable)
            cln.InitVars()
            Return cln
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As DataTable
            Return New Albaranes_CompraDataTable
        End Function

        ''' <summary>
        ''' A name missing from Columns leaves its field as Nothing, so these names must match the
        ''' table's schema exactly.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnIDAlbaranCompra = Me.Columns("IDAlbaranCompra")
            Me.columnCodigo = Me.Columns("Codigo")
            Me.columnProveedorID = Me.Columns("ProveedorID")
            Me.columnFechaAlta = Me.Columns("FechaAlta")
            Me.columnRazonSocial = Me.Columns("RazonSocial")
            Me.columnNombreComercial = Me.Columns("NombreComercial")
            Me.columnDireccion = Me.Columns("Direccion")
            Me.columnCodPostal = Me.Columns("CodPostal")
            Me.columnPoblacion = Me.Columns("Poblacion")
            Me.columnProvincia = Me.Columns("Provincia")
            Me.columnPais = Me.Columns("Pais")
            Me.columnCIF = Me.Columns("CIF")
            Me.columnObservaciones = Me.Columns("Observaciones")
            Me.columnTempIDAlbaranCompra = Me.Columns("TempIDAlbaranCompra")
            Me.columnPortes = Me.Columns("Portes")
            Me.columnPortesPagados = Me.Columns("PortesPagados")
            Me.columnTempNeto = Me.Columns("TempNeto")
            Me.columnTempImporteTotal = Me.Columns("TempImporteTotal")
            Me.columnFormaPagoID = Me.Columns("FormaPagoID")
            Me.columnFacturaCompraID = Me.Columns("FacturaCompraID")
            Me.columnAbono = Me.Columns("Abono")
            Me.columnCodigoProveedor = Me.Columns("CodigoProveedor")
            Me.columnImporteSOLO_LISTADO = Me.Columns("ImporteSOLO_LISTADO")
            Me.columnParam1 = Me.Columns("Param1")
            Me.columnParam2 = Me.Columns("Param2")
            Me.columnParam3 = Me.Columns("Param3")
            Me.columnParam4 = Me.Columns("Param4")
            Me.columnParam5 = Me.Columns("Param5")
            Me.columnParam6 = Me.Columns("Param6")
            Me.columnParam7 = Me.Columns("Param7")
            Me.columnParam8 = Me.Columns("Param8")
            Me.columnParam9 = Me.Columns("Param9")
            Me.columnParam10 = Me.Columns("Param10")
            Me.columnTempImporteSinPortes = Me.Columns("TempImporteSinPortes")
            Me.columnTempObservacionesPreparacion = Me.Columns("TempObservacionesPreparacion")
            Me.columnTempFormaPago = Me.Columns("TempFormaPago")
        End Sub

    End Class

#End Region

    ''' <summary>
    ''' Fills ImporteSOLO_LISTADO with the computed TempImporteTotal for notes where it is still
    ''' NULL, then saves. The dataset is cleared first, so any unsaved changes already held in it
    ''' are discarded. Events are restored in Finally even when loading or saving fails.
    ''' </summary>
    Public Sub CorrigeImporteSOLO_LISTADO()

        Try
            QuitarEventos()


            Me.Clear()

            ' Only notes with a NULL stored total are loaded, so notes that already hold a value
            ' are never recalculated.
            CargarMantenimiento("ImporteSOLO_LISTADO IS NULL", True)

            ' The temporary line columns are added before the header ones. TempImporteTotal is
            ' read only after both calls have run.
            AñadeTempAlbaranesLineas()
            AñadeTempAlbaran()

            For IndexAlbaranCompra As Int32 = 0 To Me.Albaranes_Compra.Count - 1
                Me.Albaranes_Compra(IndexAlbaranCompra).ImporteSOLO_LISTADO = 0
                Me.Albaranes_Compra(IndexAlbaranCompra).ImporteSOLO_LISTADO = Me.Albaranes_Compra(IndexAlbaranCompra).TempImporteTotal
            Next
            Guardar()
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try


    End Sub


    ''' <summary>
    ''' Copies line prices into the article's tariffs of TipoTarifaID 1. A line counts as changed
    ''' when it was added, or when it was modified and its Precio differs between the Original and
    ''' Current versions. Deleted and unchanged lines are skipped. Tariffs are saved after each
    ''' line, so when several changed lines share an article, the line processed last sets the
    ''' stored price.
    ''' </summary>
    Private Sub ActualizaPreciosCosto()

        Try
            ' One TarifasDS serves every line and is reloaded with CargarArticulo each time a line
            ' needs it.
            Dim dsTarifas As New TarifasDS
            For LineaAlbaranCompra As Int32 = 0 To Me.Albaranes_Compra_Lineas.Count - 1


                Dim Fila As AlbaranesCompraDS.Albaranes_Compra_LineasRow = Me.Albaranes_Compra_Lineas.Item(LineaAlbaranCompra)
                Dim ModificadaLinea As Boolean = False

                If Me.Albaranes_Compra_Lineas.Item(LineaAlbaranCompra).RowState = DataRowState.Added Then
                    ModificadaLinea = True

                ElseIf Me.Albaranes_Compra_Lineas.Item(LineaAlbaranCompra).RowState = DataRowState.Modified Then

                    ' Only Precio is compared. A modified line whose price is unchanged, for
                    ' example one where only Cantidad was edited, leaves the tariffs untouched.
                    If DameValorSiExiste(Me.Albaranes_Compra_Lineas.Item(LineaAlbaranCompra), Me.Albaranes_Compra_Lineas.PrecioColumn.ColumnName, DataRowVersion.Original) <> DameValorSiExiste(Me.Albaranes_Compra_Lineas.Item(LineaAlbaranCompra), Me.Albaranes_Compra_Lineas.PrecioColumn.ColumnName, DataRowVersion.Current) Then
                        ModificadaLinea = True
                    End If

                End If

                If ModificadaLinea Then

                    dsTarifas.CargarArticulo(Fila.ArticuloID)
                    Dim FilasTarifas() As DataRow = dsTarifas.Tarifas.Select("TipoTarifaID=1")

                    ' Every existing type 1 tariff of the article gets the same price. When there
                    ' is none, one is created with NuevoArticulo(ArticuloID, 1) and priced through
                    ' the returned IDTarifa.
                    If FilasTarifas.Length > 0 Then

                        For ContadorTarifas As Int32 = 0 To FilasTarifas.Length - 1

                            CType(FilasTarifas(ContadorTarifas), TarifasDS.TarifasRow).Precio = Fila.Precio
                        Next

                    Else

                        Dim TarifaIDNuevo As Int32 = dsTarifas.NuevoArticulo(Fila.ArticuloID, 1)
                        dsTarifas.Tarifas.FindByIDTarifa(TarifaIDNuevo).Precio = Fila.Precio

                    End If

                    dsTarifas.Actualizar()


                End If


            Next

        Catch ex As Exception
            Throw ex

        End Try

    End Sub


    Public Shared Function TieneCompras(ByVal IDArticulo As Integer) As Boolean
        Try
            ' Returns True when at least one delivery-note line references the article, with no
            ' filter on the note itself. IDArticulo is an Integer, so only a number is
            ' concatenated into the SQL text.
            If ConsultaDevuelveValor("SELECT COUNT(*) FROM Albaranes_Compra_Lineas WHERE ArticuloID=" & IDArticulo, TipoValor.Entero) > 0 Then
                Return True
            End If
            Return False
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' The latest purchase is taken to be the line with the highest IDAlbaranCompraLinea, not the
    ''' one with the latest date.
    ''' </summary>
    Public Shared Function DamePrecioUltimaCompra(ByVal IDArticulo As Integer) As Decimal
        Try
            Return ConsultaDevuelveValor("SELECT TOP 1 Precio FROM Albaranes_Compra_Lineas WHERE ArticuloID=" & IDArticulo & " ORDER BY IDAlbaranCompraLinea DESC", TipoValor.NumDecimal)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Uses the same rule as DamePrecioUltimaCompra: the line with the highest IDAlbaranCompraLinea
    ''' counts as the latest.
    ''' </summary>
    Public Shared Function DameDtoUltimaCompra(ByVal IDArticulo As Integer) As Decimal
        Try
            Return ConsultaDevuelveValor("SELECT TOP 1 Dto FROM Albaranes_Compra_Lineas WHERE ArticuloID=" & IDArticulo & " ORDER BY IDAlbaranCompraLinea DESC", TipoValor.NumDecimal)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Adds reverse stock movements to the caller's Movimientos for each modified line whose
    ''' ArticuloID changed. Nothing is saved here, so the caller must persist Movimientos. Added and
    ''' deleted lines are never visited, because the select returns only ModifiedCurrent rows.
    ''' </summary>
    Private Sub CorrigeLineasArticuloCambiado(ByVal Movimientos As MovimientosAlmacenDS)

        Dim dtMovimientos As New MovimientosAlmacenDS

        Dim AlbaranesCompraLineas() As DataRow = Me.Albaranes_Compra_Lineas.Select(String.Empty, String.Empty, DataViewRowState.ModifiedCurrent)

        For LineasAlbaranCompra As Int32 = 0 To AlbaranesCompraLineas.Length - 1

            Dim AlbaranCompraLinea As AlbaranesCompraDS.Albaranes_Compra_LineasRow = CType(AlbaranesCompraLineas(LineasAlbaranCompra), AlbaranesCompraDS.Albaranes_Compra_LineasRow)

            ' A line whose original ArticuloID is Nothing is skipped. Only lines whose Original
            ' and Current ArticuloID differ go on to be reversed.
            If IsNothing(AlbaranCompraLinea(Me.Albaranes_Compra_Lineas.ArticuloIDColumn.ColumnName, DataRowVersion.Original)) Then

            ElseIf AlbaranesCompraLineas(LineasAlbaranCompra)(Me.Albaranes_Compra_Lineas.ArticuloIDColumn.ColumnName, DataRowVersion.Original) <> AlbaranesCompraLineas(LineasAlbaranCompra)(Me.Albaranes_Compra_Lineas.ArticuloIDColumn.ColumnName) Then

                ' The log entry is written before any reversal, with the original and current
                ' article and quantity. The movements of the whole note, document type 2, are then
                ' reloaded into the same dtMovimientos for every changed line.
                Logger.InsertaLog("Modificado ArtículoID en línea existente - AlbaranCompraID  " & CType(AlbaranesCompraLineas(LineasAlbaranCompra), AlbaranesCompraDS.Albaranes_Compra_LineasRow).AlbaranCompraID & " - ArticuloID Original " & AlbaranesCompraLineas(LineasAlbaranCompra)(Me.Albaranes_Compra_Lineas.ArticuloIDColumn.ColumnName, DataRowVersion.Original) & " - ArtículoID Modified " & AlbaranesCompraLineas(LineasAlbaranCompra)(Me.Albaranes_Compra_Lineas.ArticuloIDColumn.ColumnName, DataRowVersion.Current) & " - Cantidad Original " & AlbaranesCompraLineas(LineasAlbaranCompra)(Me.Albaranes_Compra_Lineas.CantidadColumn.ColumnName, DataRowVersion.Original) & " - Cantidad Modified " & AlbaranesCompraLineas(LineasAlbaranCompra)(Me.Albaranes_Compra_Lineas.CantidadColumn.ColumnName, DataRowVersion.Current))

                ' Esto es lo mejor ya que así se deshace todo caso de devoluciones, ventas y traslados entre almacenes vs albaranes entrada
                dtMovimientos.CargarDocumento(2, AlbaranCompraLinea.AlbaranCompraID)

                ' Filtering on the original ArticuloID reverses only what was booked against the
                ' old article for this line. Movements already carrying the new article are left
                ' alone.
                Dim Filas() As DataRow = dtMovimientos.Movimientos_Almacen.Select("LineaID=" & AlbaranCompraLinea.IDAlbaranCompraLinea & " AND ArticuloID=" & AlbaranesCompraLineas(LineasAlbaranCompra)(Me.Albaranes_Compra_Lineas.ArticuloIDColumn.ColumnName, DataRowVersion.Original))

                For ContadorFilas As Int32 = 0 To Filas.Length - 1

                    Dim Fila As MovimientosAlmacenDS.Movimientos_AlmacenRow = CType(Filas(ContadorFilas), MovimientosAlmacenDS.Movimientos_AlmacenRow)

                    Dim TipoMovimiento As Int32

                    ' Each reversal swaps the movement type and also negates the quantity. Type 1
                    ' becomes 2, and any other type becomes 1. For example, type 1 with Cantidad 5
                    ' is added as type 2 with Cantidad -5.
                    If Fila.TipoMovimientoID = 1 Then
                        TipoMovimiento = 2
                    Else
                        TipoMovimiento = 1
                    End If

                    ' The overload with Caducidad is used only when the original movement has an
                    ' expiry date, so a null date is never passed on. Location and lot values are
                    ' trimmed before reuse.
                    If Not Fila.IsCaducidadNull Then

                        Movimientos.Nuevo(TipoMovimiento, Fila.TipoDocumentoID, Fila.DocumentoID, Fila.LineaID, Fila.TipoSujetoID, Fila.SujetoID, Fila.ArticuloID, Fila.Cantidad * -1, Trim(Fila.Ubicacion1), Trim(Fila.Ubicacion2), Trim(Fila.Ubicacion3), Trim(Fila.Ubicacion4), Trim(Fila.Lote), Fila.Caducidad, Fila.AlmacenID)
                    Else
                        Movimientos.Nuevo(TipoMovimiento, Fila.TipoDocumentoID, Fila.DocumentoID, Fila.LineaID, Fila.TipoSujetoID, Fila.SujetoID, Fila.ArticuloID, Fila.Cantidad * -1, Trim(Fila.Ubicacion1), Trim(Fila.Ubicacion2), Trim(Fila.Ubicacion3), Trim(Fila.Ubicacion4), Trim(Fila.Lote), Fila.AlmacenID)
                    End If

                Next


            End If

        Next

    End Sub

End Class
