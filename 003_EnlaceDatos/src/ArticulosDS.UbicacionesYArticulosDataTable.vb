' Adds article helpers and the typed Articulos table to the ArticulosDS dataset. The instance
' helpers work on rows already loaded into the dataset: one checks a barcode against the in-memory
' Codigos_Barras table, and one fills each article's price-with-tax column from its price and tax
' rate. The shared helpers need no dataset instance. One builds the list of column names offered
' for maintenance, including only the Param columns that ParametrizablesDS reports as active, and
' four read a single location field from the Articulos table in the database. ArticulosDataTable
' caches one DataColumn per column in a field, and InitVars must run whenever the column
' collection is rebuilt (after deserialization or cloning) so that the typed column properties
' point at the real columns.
Option Strict Off
Option Explicit On

Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Xml
Imports BRANOTRA.BaseDatos
Imports BRANOTRA.Forms
Imports BRANOTRA.Evento
Imports EnlaceDatos.Comun
Imports EnlaceDatos.ClientesDS
Partial Public Class ArticulosDS
    Inherits DataSet
    Implements IMantenimiento
    Implements IReglas

#Region " Métodos Auxliares "
    ''' <summary>
    ''' Returns Object, not Boolean, because no return type is declared; with Option Strict Off
    ''' callers can still use it in a condition. Only rows already loaded into Codigos_Barras are
    ''' searched, never the database, so a barcode that exists in storage but is not loaded here
    ''' reads as absent.
    ''' </summary>
    Public Function ExisteEnTablaCodigoBarras(ByVal CodigoBarras As String)
        Try
            Dim Rows() As DataRow
            ' The code is trimmed and each single quote is doubled so it can sit inside the quoted
            ' filter literal; for example "O'B 12 " becomes CodigoBarras LIKE 'O''B 12'. Text
            ' without wildcards matches whole values, with case handled according to the table's
            ' CaseSensitive setting.
            Rows = Me.Codigos_Barras.Select("CodigoBarras LIKE '" & Replace(Trim(CodigoBarras), "'", "''") & "'")
            Dim res As Boolean
            ' Select returns an empty array rather than Nothing when no row matches, so the length
            ' test decides the result: one or more matching rows gives True.
            If Not IsNothing(Rows) AndAlso Rows.Length > 0 Then
                res = True
            Else
                res = False
            End If
            Return res
        Catch ex As Exception
            Throw ex
        End Try


    End Function

    ''' <summary>
    ''' Recomputes TempTarifaConIVA for every loaded article as its price plus its tax percentage,
    ''' rounded to the number of decimals that DameNumDecimales returns. It must run after
    ''' TempTarifa and TempIVA are filled, because it reads both from each row and overwrites any
    ''' earlier TempTarifaConIVA.
    ''' </summary>
    Private Sub AñadeTempArticulos()
        Dim i As Integer
        Try
            Dim numdec As Integer

            ' The decimal count is read once, before the loop, so every row is rounded to the same
            ' precision.
            numdec = DameNumDecimales()

            For i = 0 To Me.Articulos.Count - 1
                ' Example: TempTarifa 10.00, TempIVA 21 and 2 decimals give 10 + 10 * 21 / 100 =
                ' 12.10. Math.Round on a Decimal rounds halves to even, so 1.125 becomes 1.12, not
                ' 1.13. A TempIVA of 0 leaves the price unchanged.
                Me.Articulos(i).TempTarifaConIVA = Math.Round(Me.Articulos(i).TempTarifa + Me.Articulos(i).TempTarifa * Me.Articulos(i).TempIVA / 100, numdec)
            Next
        Catch ex As Exception
            Throw ex
        End Try

    End Sub


    ''' <summary>
    ''' Builds a new list on each call with the article column names a maintenance screen may show.
    ''' The order is fixed: seven base columns, then those of Param1 to Param10 that
    ''' DameActivoShared reports active (called with 1 and the slot number), in ascending order,
    ''' then six Temp columns. With only slots 2 and 5 active, the list has 7 + 2 + 6 = 15 names,
    ''' with Param2 before Param5. The size always lies between 13 and 23. The identifier,
    ''' SubFamiliaID, IVAID, tariff, stock and location columns are never offered.
    ''' </summary>
    Public Shared Function DameColumnasPosiblesFMantenimiento() As ArrayList
        Try
            Dim res As New ArrayList
            res.Add("Codigo")
            res.Add("Descripcion")
            res.Add("Trazable")
            res.Add("ProveedorID")
            res.Add("Observaciones")
            res.Add("CodigoProveedor")
            res.Add("Obsoleto")
            ' Each parameter slot is checked on its own, so activating or deactivating one changes
            ' the list on the next call without affecting the others; a single build makes ten
            ' DameActivoShared calls.
            If ParametrizablesDS.DameActivoShared(1, 1) Then
                res.Add("Param1")
            End If
            If ParametrizablesDS.DameActivoShared(1, 2) Then
                res.Add("Param2")
            End If
            If ParametrizablesDS.DameActivoShared(1, 3) Then
                res.Add("Param3")
            End If
            If ParametrizablesDS.DameActivoShared(1, 4) Then
                res.Add("Param4")
            End If
            If ParametrizablesDS.DameActivoShared(1, 5) Then
                res.Add("Param5")
            End If
            If ParametrizablesDS.DameActivoShared(1, 6) Then
                res.Add("Param6")
            End If
            If ParametrizablesDS.DameActivoShared(1, 7) Then
                res.Add("Param7")
            End If
            If ParametrizablesDS.DameActivoShared(1, 8) Then
                res.Add("Param8")
            End If
            If ParametrizablesDS.DameActivoShared(1, 9) Then
                res.Add("Param9")
            End If
            If ParametrizablesDS.DameActivoShared(1, 10) Then
                res.Add("Param10")
            End If
            ' The Temp columns always come last, so their positions in the list shift with the
            ' number of active parameters.
            res.Add("TempSubFamilia")
            res.Add("TempFamilia")
            res.Add("TempCodSubFamilia")
            res.Add("TempCodFamilia")
            res.Add("TempIVA")
            res.Add("TempProveedor")
            Return res
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Retorna un string con la ubicacion1 de un registro
    ''' </summary>
    Public Shared Function DameUbicacion1(ByVal IDArticulo As Integer) As String
        Try
            ' Reads the value from the database through ConsultaDevuelveValor using
            ' CadenaConexion, not from the Articulos table in this dataset, so in-memory edits to
            ' Ubicacion1 that have not been saved are not seen. The identifier is written into the
            ' SQL as its decimal text, for example WHERE IDArticulo=42, and TipoValor.Char
            ' requests the value as text.
            Return BRANOTRA.BaseDatos.ConsultaDevuelveValor("SELECT Ubicacion1 FROM Articulos WHERE IDArticulo=" & IDArticulo, BRANOTRA.BaseDatos.TipoValor.Char, CadenaConexion)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Retorna un string con la ubicacion2 de un registro
    ''' </summary>
    Public Shared Function DameUbicacion2(ByVal IDArticulo As Integer) As String
        Try
            ' Same database lookup as DameUbicacion1, but for Ubicacion2; each call issues its own
            ' query, so reading all four locations of one article takes four queries.
            Return BRANOTRA.BaseDatos.ConsultaDevuelveValor("SELECT Ubicacion2 FROM Articulos WHERE IDArticulo=" & IDArticulo, BRANOTRA.BaseDatos.TipoValor.Char, CadenaConexion)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Retorna un string con la ubicacion3 de un registro
    ''' </summary>
    Public Shared Function DameUbicacion3(ByVal IDArticulo As Integer) As String
        Try
            ' Same pattern, for Ubicacion3. The four location functions share no code, so any
            ' change to how a location is read must be repeated in each of them.
            Return BRANOTRA.BaseDatos.ConsultaDevuelveValor("SELECT Ubicacion3 FROM Articulos WHERE IDArticulo=" & IDArticulo, BRANOTRA.BaseDatos.TipoValor.Char, CadenaConexion)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Retorna un string con la ubicacion4 de un registro
    ''' </summary>
    Public Shared Function DameUbicacion4(ByVal IDArticulo As Integer) As String
        Try
            ' Same pattern, for Ubicacion4, with the same SQL shape and the same text result type.
            Return BRANOTRA.BaseDatos.ConsultaDevuelveValor("SELECT Ubicacion4 FROM Articulos WHERE IDArticulo=" & IDArticulo, BRANOTRA.BaseDatos.TipoValor.Char, CadenaConexion)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

#End Region

    <Global.System.Serializable(), _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Xml.Serialization.XmlSchemaProvider("GetTypedTableSchema")> _
    Partial Public Class ArticulosDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

#Region " Columnas Privadas "
        ''' <summary>
        ''' The typed Articulos table keeps each column field as a cached reference to the
        ''' DataColumn of the same name, bound by InitVars. The value array in AddArticulosRow
        ''' assumes the table's columns are in the same order as these fields.
        ''' </summary>
        Private columnIDArticulo As Global.System.Data.DataColumn
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn
        Private columnSubFamiliaID As Global.System.Data.DataColumn
        Private columnIVAID As Global.System.Data.DataColumn
        Private columnTrazable As Global.System.Data.DataColumn
        Private columnProveedorID As Global.System.Data.DataColumn
        Private columnObservaciones As Global.System.Data.DataColumn
        ''' <summary>
        ''' TempTarifaConIVA is the one Temp column this document derives, from TempTarifa and
        ''' TempIVA, in AñadeTempArticulos.
        ''' </summary>
        Private columnTempIDArticulo As Global.System.Data.DataColumn
        Private columnTempTarifa As Global.System.Data.DataColumn
        Private columnTempTarifaConIVA As Global.System.Data.DataColumn
        Private columnCodigoProveedor As Global.System.Data.DataColumn
        Private columnObsoleto As Global.System.Data.DataColumn
        Private columnParam1 As Global.System.Data.DataColumn
        Private columnParam2 As Global.System.Data.DataColumn
        Private columnParam3 As Global.System.Data.DataColumn
        Private columnParam4 As Global.System.Data.DataColumn
        Private columnParam5 As Global.System.Data.DataColumn
        Private columnParam6 As Global.System.Data.DataColumn
        Private columnParam7 As Global.System.Data.DataColumn
        Private columnParam8 As Global.System.Data.DataColumn
        Private columnParam9 As Global.System.Data.DataColumn
        Private columnParam10 As Global.System.Data.DataColumn
        Private columnTempCantidad As Global.System.Data.DataColumn
        ''' <summary>
        ''' These location columns have the same names as the database fields that DameUbicacion1 to
        ''' DameUbicacion4 query directly.
        ''' </summary>
        Private columnUbicacion1 As Global.System.Data.DataColumn
        Private columnUbicacion2 As Global.System.Data.DataColumn
        Private columnUbicacion3 As Global.System.Data.DataColumn
        Private columnUbicacion4 As Global.System.Data.DataColumn
        Private columnTempSubFamilia As Global.System.Data.DataColumn
        Private columnTempFamilia As Global.System.Data.DataColumn
        Private columnTempCodSubFamilia As Global.System.Data.DataColumn
        Private columnTempCodFamilia As Global.System.Data.DataColumn
        Private columnTempIVA As Global.System.Data.DataColumn
        Private columnTempProveedor As Global.System.Data.DataColumn
        Private columnTempStock As Global.System.Data.DataColumn
#End Region

#Region " Constructores "
        ''' <summary>
        ''' Creates an empty table named Articulos and builds its schema between BeginInit and
        ''' EndInit, so the table stays in its initializing state until all columns are in place.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "Articulos"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Copies only table-level settings from another table, not its columns or rows. The source
        ''' table must belong to a DataSet, because table.DataSet is read without a check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' dataset's values; otherwise this table keeps following the dataset. Prefix and
            ' MinimumCapacity are always copied.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their text names, so two culture objects for the same
            ' culture count as equal and are not copied.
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
        ''' Deserialization constructor: the base class restores the schema and data, and InitVars
        ''' then binds the cached column fields to the restored columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub
#End Region

#Region " Columnas Publicas "
        ''' <summary>
        ''' Each Column property returns its cached field, so it gives whatever column InitVars last
        ''' bound and Nothing if that column name was missing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public ReadOnly Property IDArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDArticulo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public ReadOnly Property SubFamiliaIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubFamiliaID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public ReadOnly Property IVAIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVAID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public ReadOnly Property TrazableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrazable
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public ReadOnly Property ProveedorIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProveedorID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public ReadOnly Property ObservacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservaciones
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public ReadOnly Property TempIDArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempIDArticulo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public ReadOnly Property TempTarifaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempTarifa
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public ReadOnly Property TempTarifaConIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempTarifaConIVA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public ReadOnly Property CodigoProveedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoProveedor
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public ReadOnly Property ObsoletoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObsoleto
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public ReadOnly Property Param1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnParam1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public ReadOnly Property Param2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnParam2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public ReadOnly Property Param3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnParam3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public ReadOnly Property Param4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnParam4
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public ReadOnly Property Param5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnParam5
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public ReadOnly Property Param6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnParam6
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public ReadOnly Property Param7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnParam7
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public ReadOnly Property Param8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnParam8
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public ReadOnly Property Param9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnParam9
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public ReadOnly Property Param10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnParam10
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public ReadOnly Property TempCantidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempCantidad
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public ReadOnly Property Ubicacion1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUbicacion1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public ReadOnly Property Ubicacion2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUbicacion2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public ReadOnly Property Ubicacion3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUbicacion3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public ReadOnly Property Ubicacion4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUbicacion4
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public ReadOnly Property TempSubFamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempSubFamilia
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public ReadOnly Property TempFamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempFamilia
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public ReadOnly Property TempCodSubFamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempCodSubFamilia
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public ReadOnly Property TempCodFamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempCodFamilia
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public ReadOnly Property TempIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempIVA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public ReadOnly Property TempProveedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempProveedor
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public ReadOnly Property TempStockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempStock
            End Get
        End Property

        ''' <summary>
        ''' Counts every DataRow in Rows, including rows marked Deleted whose deletion has not yet
        ''' been accepted, so it can exceed the number of live articles. Browsable(False) hides it
        ''' from designer property grids.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(False), _
         Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes by position in Rows, not by IDArticulo; an index outside 0 to Count - 1 throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ArticulosRow
            Get
                Return CType(Me.Rows(index), ArticulosRow)
            End Get
        End Property
#End Region

#Region " Eventos de Fila "
        ''' <summary>
        ''' Row-change events typed to ArticulosRowChangeEventHandler, so their handlers are
        ''' declared against the article-row delegate instead of the general DataTable one.
        ''' </summary>
        Public Event ArticulosRowChanging As ArticulosRowChangeEventHandler
        Public Event ArticulosRowChanged As ArticulosRowChangeEventHandler
        Public Event ArticulosRowDeleting As ArticulosRowChangeEventHandler
        Public Event ArticulosRowDeleted As ArticulosRowChangeEventHandler
#End Region

#Region " Métodos Auxliares "
        ''' <summary>
        ''' Adds a row previously created by this table's NewRow; Rows.Add throws if the row belongs
        ''' to another table or has already been added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Overloads Sub AddArticulosRow(ByVal row As ArticulosRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates a row from one value per column, in column order, and adds it in a single step;
        ''' the caller passes no IDArticulo.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Overloads Function AddArticulosRow(ByVal Codigo As String, ByVal Descripcion As String, ByVal SubFamiliaID As Integer, ByVal IVAID As Integer, ByVal Trazable As Boolean, ByVal ProveedorID As Integer, ByVal Observaciones As String, ByVal TempIDArticulo As Integer, ByVal TempTarifa As Decimal, ByVal TempTarifaConIVA As Decimal, ByVal CodigoProveedor As String, ByVal Obsoleto As Boolean, ByVal Param1 As String, ByVal Param2 As String, ByVal Param3 As String, ByVal Param4 As String, ByVal Param5 As String, ByVal Param6 As String, ByVal Param7 As String, ByVal Param8 As String, ByVal Param9 As String, ByVal Param10 As String, ByVal TempCantidad As Decimal, ByVal Ubicacion1 As String, ByVal Ubicacion2 As String, ByVal Ubicacion3 As String, ByVal Ubicacion4 As String, ByVal TempSubFamilia As String, ByVal TempFamilia As String, ByVal TempCodSubFamilia As String, ByVal TempCodFamilia As String, ByVal TempIVA As Decimal, ByVal TempProveedor As String, ByVal TempStock As Decimal) As ArticulosRow
            Dim rowArticulosRow As ArticulosRow = CType(Me.NewRow, ArticulosRow)
            ' The first entry is Nothing for IDArticulo: ItemArray leaves a column's current value
            ' in place for a Nothing entry, so whatever value NewRow gave the identifier is kept.
            ' The 34 parameters fill the other 34 of the 35 positions. If a column is inserted
            ' without extending this array, every later value moves one column over.
            Dim columnValuesArray() As Object = New Object() {Nothing, Codigo, Descripcion, SubFamiliaID, IVAID, Trazable, ProveedorID, Observaciones, TempIDArticulo, TempTarifa, TempTarifaConIVA, CodigoProveedor, Obsoleto, Param1, Param2, Param3, Param4, Param5, Param6, Param7, Param8, Param9, Param10, TempCantidad, Ubicacion1, Ubicacion2, Ubicacion3, Ubicacion4, TempSubFamilia, TempFamilia, TempCodSubFamilia, TempCodFamilia, TempIVA, TempProveedor, TempStock}
            rowArticulosRow.ItemArray = columnValuesArray
            ' The row is added only after all its values are set, so constraint checks during Add
            ' see the complete row.
            Me.Rows.Add(rowArticulosRow)
            Return rowArticulosRow
        End Function

        ''' <summary>
        ''' Looks up a row by primary key. The key must be a single column, compared against
        ''' IDArticulo. Rows.Find returns Nothing when no row has that key and throws
        ''' MissingPrimaryKeyException if the table has no primary key. Under Option Strict Off, the
        ''' DataRow result is converted to ArticulosRow implicitly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Overloads Function FindByIDArticulo(ByVal IDArticulo As Integer) As ArticulosRow
            Return Rows.Find(New Object() {IDArticulo})
        End Function

        ''' <summary>
        ''' Enumerates Rows directly, so For Each yields each DataRow, including deleted ones;
        ''' adding or removing rows during the loop makes the enumeration throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' MyBase.Clone copies the schema but no rows, creating the copy through CreateInstance;
        ''' InitVars then binds the copy's cached fields to the columns the clone actually holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ArticulosDataTable = CType(MyBase.Clone, ArticulosDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The base DataTable calls this when it needs a new empty instance, as in Clone, so that
        ''' copies are ArticulosDataTable and the cast in Clone succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ArticulosDataTable
        End Function

        ''' <summary>
        ''' Binds every cached field by column name. A name missing from Columns leaves its field
        ''' Nothing instead of failing here, so the error appears later, when that Column property
        ''' is used. It must run whenever the column collection is rebuilt outside normal
        ''' construction, as Clone and the deserialization constructor do.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Friend Sub InitVars()
            Me.columnIDArticulo = MyBase.Columns("IDArticulo")
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnSubFamiliaID = MyBase.Columns("SubFamiliaID")
            Me.columnIVAID = MyBase.Columns("IVAID")
            Me.columnTrazable = MyBase.Columns("Trazable")
            Me.columnProveedorID = MyBase.Columns("ProveedorID")
            Me.columnObservaciones = MyBase.Columns("Observaciones")
            Me.columnTempIDArticulo = MyBase.Columns("TempIDArticulo")
            Me.columnTempTarifa = MyBase.Columns("TempTarifa")
            Me.columnTempTarifaConIVA = MyBase.Columns("TempTarifaConIVA")
            Me.columnCodigoProveedor = MyBase.Columns("CodigoProveedor")
            Me.columnObsoleto = MyBase.Columns("Obsoleto")
            Me.columnParam1 = MyBase.Columns("Param1")
            Me.columnParam2 = MyBase.Columns("Param2")
            Me.columnParam3 = MyBase.Columns("Param3")
            Me.columnParam4 = MyBase.Columns("Param4")
            Me.columnParam5 = MyBase.Columns("Param5")
            Me.columnParam6 = MyBase.Columns("Param6")
            Me.columnParam7 = MyBase.Columns("Param7")
            Me.columnParam8 = MyBase.Columns("Param8")
            Me.columnParam9 = MyBase.Columns("Param9")
            Me.columnParam10 = MyBase.Columns("Param10")
            Me.columnTempCantidad = MyBase.Columns("TempCantidad")
            Me.columnUbicacion1 = MyBase.Columns("Ubicacion1")
            Me.columnUbicacion2 = MyBase.Columns("Ubicacion2")
            Me.columnUbicacion3 = MyBase.Columns("Ubicacion3")
            Me.columnUbicacion4 = MyBase.Columns("Ubicacion4")
            Me.columnTempSubFamilia = MyBase.Columns("TempSubFamilia")
            Me.columnTempFamilia = MyBase.Columns("TempFamilia")
            Me.columnTempCodSubFamilia = MyBase.Columns("TempCodSubFamilia")
            Me.columnTempCodFamilia = MyBase.Columns("TempCodFamilia")
            Me.columnTempIVA = MyBase.Columns("TempIVA")
            Me.columnTempProveedor = MyBase.Columns("TempProveedor")
            ' TempStock is the last field bound, matching the last entry of AddArticulosRow's
            ' value array.
            Me.columnTempStock = MyBase.Columns("TempStock")
        End Sub
#End Region
    End Class
End Class
