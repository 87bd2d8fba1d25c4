Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ArticulosDS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class ArticulosDS
    Inherits Global.System.Data.DataSet
    Implements IMantenimiento, IReglas

    Private tableArticulos As ArticulosDataTable

    Private tableCodigos_Barras As Codigos_BarrasDataTable

    Private relationFK_Articulos_Codigos_Barras As Global.System.Data.DataRelation

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    Private taArticulos As EnlaceDatos.ArticulosDSTableAdapters.ArticulosTableAdapter

    Private taCodigosBarras As EnlaceDatos.ArticulosDSTableAdapters.Codigos_BarrasTableAdapter

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New

        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Articulos")) Is Nothing) Then
                MyBase.Tables.Add(New ArticulosDataTable(ds.Tables("Articulos")))
            End If
            If (Not (ds.Tables("Codigos_Barras")) Is Nothing) Then
                MyBase.Tables.Add(New Codigos_BarrasDataTable(ds.Tables("Codigos_Barras")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Articulos() As ArticulosDataTable
        Get
            Return Me.tableArticulos
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Codigos_Barras() As Codigos_BarrasDataTable
        Get
            Return Me.tableCodigos_Barras
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ArticulosDS = CType(MyBase.Clone,ArticulosDS)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Articulos")) Is Nothing) Then
                MyBase.Tables.Add(New ArticulosDataTable(ds.Tables("Articulos")))
            End If
            If (Not (ds.Tables("Codigos_Barras")) Is Nothing) Then
                MyBase.Tables.Add(New Codigos_BarrasDataTable(ds.Tables("Codigos_Barras")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableArticulos = CType(MyBase.Tables("Articulos"),ArticulosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArticulos) Is Nothing) Then
                Me.tableArticulos.InitVars
            End If
        End If
        Me.tableCodigos_Barras = CType(MyBase.Tables("Codigos_Barras"),Codigos_BarrasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCodigos_Barras) Is Nothing) Then
                Me.tableCodigos_Barras.InitVars
            End If
        End If
        Me.relationFK_Articulos_Codigos_Barras = Me.Relations("FK_Articulos_Codigos_Barras")
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        Me.DataSetName = "ArticulosDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ArticulosDS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableArticulos = New ArticulosDataTable()
        MyBase.Tables.Add(Me.tableArticulos)
        Me.tableCodigos_Barras = New Codigos_BarrasDataTable()
        MyBase.Tables.Add(Me.tableCodigos_Barras)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Articulos_Codigos_Barras", New Global.System.Data.DataColumn() {Me.tableArticulos.IDArticuloColumn}, New Global.System.Data.DataColumn() {Me.tableCodigos_Barras.ArticuloIDColumn})
        Me.tableCodigos_Barras.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Articulos_Codigos_Barras = New Global.System.Data.DataRelation("FK_Articulos_Codigos_Barras", New Global.System.Data.DataColumn() {Me.tableArticulos.IDArticuloColumn}, New Global.System.Data.DataColumn() {Me.tableCodigos_Barras.ArticuloIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Articulos_Codigos_Barras)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeArticulos() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeCodigos_Barras() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As ArticulosDS = New ArticulosDS()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function

    Private WithEvents _Articulos As ArticulosDataTable

    Private WithEvents _Codigos_Barras As Codigos_BarrasDataTable

    Private _ColumnasMantenimiento As System.Collections.ArrayList

    Private _TablaMantenimiento As System.Data.DataTable

    Private _ColumnaOrdenacion As String

    Private _TipoOrdenacionColumna As IMantenimiento.TipoOrdenacion

    Private _ColumnaDevolver As String

    Private _CampoCabecera As String

    Private _ColumnaAgrupacion As String

    ''' <summary>
    ''' Para despreciar eventos al cargar.
    ''' </summary>
    ''' <remarks></remarks>
    Private iEventos As Integer = 0

    Public Event onMovimientoExportacionImportacion As onMovimientoExportacionImportacionEventHandler

    Public Event onImportacionFinalizada As onImportacionFinalizadaEventHandler

    Private Sub ArticulosDS_Initialized(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Initialized
        taArticulos = New EnlaceDatos.ArticulosDSTableAdapters.ArticulosTableAdapter()
        taCodigosBarras = New EnlaceDatos.ArticulosDSTableAdapters.Codigos_BarrasTableAdapter()

        Me._Articulos = Articulos
        Me._Codigos_Barras = Codigos_Barras

        Articulos.CodigoColumn.Caption = "Código"
        Articulos.DescripcionColumn.Caption = "Descripción"
        Articulos.ProveedorIDColumn.Caption = "Num. Proveedor"
        Articulos.CodigoProveedorColumn.Caption = "Cod. Proveedor"
        Articulos.TrazableColumn.Caption = "Trazable"
        Articulos.TempFamiliaColumn.Caption = "Familia"
        Articulos.TempSubFamiliaColumn.Caption = "SubFamilia"
        Articulos.TempCodSubFamiliaColumn.Caption = "Cod. SubFamilia"
        Articulos.TempCodFamiliaColumn.Caption = "Cod. Familia"
        Articulos.TempIVAColumn.Caption = "IVA"
        Articulos.TempProveedorColumn.Caption = "Proveedor"

        Me._TablaMantenimiento = Articulos
        Me._ColumnaDevolver = Articulos.IDArticuloColumn.ColumnName
        Me._CampoCabecera = Articulos.CodigoColumn.ColumnName
        Me._ColumnaAgrupacion = String.Empty

        Me.taArticulos.Connection.ConnectionString = Comun.CadenaConexion
        Me.taCodigosBarras.Connection.ConnectionString = Comun.CadenaConexion

        Articulos.SubFamiliaIDColumn.AllowDBNull = True
        Articulos.TempCantidadColumn.DefaultValue = 0

        taArticulos.ClearBeforeFill = False
        taCodigosBarras.ClearBeforeFill = False

        taArticulos.daArticulos.SelectCommand.CommandTimeout = 600
    End Sub

    ''' <summary>
    ''' Carga las columnas a mostrar en mantenimientos
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub CargaColumnasMantenimiento()
        Try
            If IsNothing(_ColumnasMantenimiento) Then
                Articulos.Param1Column.Caption = ParametrizablesDS.DameTextoShared(1, 1)
                Articulos.Param2Column.Caption = ParametrizablesDS.DameTextoShared(1, 2)
                Articulos.Param3Column.Caption = ParametrizablesDS.DameTextoShared(1, 3)
                Articulos.Param4Column.Caption = ParametrizablesDS.DameTextoShared(1, 4)
                Articulos.Param5Column.Caption = ParametrizablesDS.DameTextoShared(1, 5)
                Articulos.Param6Column.Caption = ParametrizablesDS.DameTextoShared(1, 6)
                Articulos.Param7Column.Caption = ParametrizablesDS.DameTextoShared(1, 7)
                Articulos.Param8Column.Caption = ParametrizablesDS.DameTextoShared(1, 8)
                Articulos.Param9Column.Caption = ParametrizablesDS.DameTextoShared(1, 9)
                Articulos.Param10Column.Caption = ParametrizablesDS.DameTextoShared(1, 10)

                _ColumnasMantenimiento = ColumnasMantenimientoDS.DameColumnasMantenimiento(1)
                _ColumnaOrdenacion = ColumnasMantenimientoDS.DameColumnaOrden(1)
                Dim Orden As String = ColumnasMantenimientoDS.DameOrdenColumna(1, _ColumnaOrdenacion)
                If Orden = "ASC" Then
                    _TipoOrdenacionColumna = IMantenimiento.TipoOrdenacion.Ascendente
                ElseIf Orden = "DESC" Then
                    _TipoOrdenacionColumna = IMantenimiento.TipoOrdenacion.Descendente
                Else
                    _TipoOrdenacionColumna = IMantenimiento.TipoOrdenacion.Ninguna
                End If
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Public Sub ActualizarMantenimiento() Implements IMantenimiento.ActualizarMantenimiento

    End Sub

    Public Property ColumnasMantenimiento() As System.Collections.ArrayList Implements IMantenimiento.ColumnasMantenimiento
        Get
            Return _ColumnasMantenimiento
        End Get
        Set(ByVal value As System.Collections.ArrayList)
            _ColumnasMantenimiento = value
        End Set
    End Property

    Public Property TablaMantenimiento() As System.Data.DataTable Implements IMantenimiento.TablaMantenimiento
        Get
            Return _TablaMantenimiento
        End Get
        Set(ByVal value As System.Data.DataTable)
            _TablaMantenimiento = value
        End Set
    End Property

    Public Property ColumnaOrdenacion() As String Implements IMantenimiento.ColumnaOrdenacion
        Get
            Return _ColumnaOrdenacion
        End Get
        Set(ByVal value As String)
            _ColumnaOrdenacion = value
        End Set
    End Property

    Public Property TipoOrdenacionColumna() As IMantenimiento.TipoOrdenacion Implements IMantenimiento.TipoOrdenacionColumna
        Get
            Return _TipoOrdenacionColumna
        End Get
        Set(ByVal value As IMantenimiento.TipoOrdenacion)
            _TipoOrdenacionColumna = value
        End Set
    End Property

    Public Property ColumnaDevolver() As String Implements IMantenimiento.ColumnaDevolver
        Get
            Return _ColumnaDevolver
        End Get
        Set(ByVal value As String)
            _ColumnaDevolver = value
        End Set
    End Property

    Public Property ColumnaAgrupacion() As String Implements IMantenimiento.ColumnaAgrupacion
        Get
            Return _ColumnaAgrupacion
        End Get
        Set(ByVal value As String)
            _ColumnaAgrupacion = value
        End Set
    End Property

    Public Function Cargar() As Integer
        QuitarEventos()

        Try
            Clear()

            taArticulos.Fill(Articulos)

            Return Articulos.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    Public Function Cargar(ByVal IDArticulo As Integer) As Integer
        Try
            Dim ID As New System.Collections.ArrayList
            ID.Add(IDArticulo)

            Return Cargar(ID)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Function Cargar(ByVal Filtro As String) As Integer
        Dim CommandText As String = taArticulos.daArticulos.SelectCommand.CommandText
        Dim CodigoBarraCommandText As String = taCodigosBarras.daCodigosBarras.SelectCommand.CommandText

        QuitarEventos()

        Try
            Clear()

            If Trim(Filtro) <> String.Empty Then
                taArticulos.daArticulos.SelectCommand.CommandText = CommandText & " WHERE " & Trim(Filtro)
                taCodigosBarras.daCodigosBarras.SelectCommand.CommandText = CodigoBarraCommandText & " WHERE ArticuloID IN (SELECT IDArticulo FROM Articulos WHERE " & Trim(Filtro) & ")"
            End If
            taArticulos.Fill(Articulos)
            taCodigosBarras.Fill(Codigos_Barras)
            AñadeTempCodigosBarras()
            AcceptChanges()

            Return Articulos.Count
        Catch ex As Exception
            Throw ex
        Finally
            taArticulos.daArticulos.SelectCommand.CommandText = CommandText
            taCodigosBarras.daCodigosBarras.SelectCommand.CommandText = CodigoBarraCommandText
            PonerEventos()
        End Try
    End Function

    Public Function Cargar(ByVal ID As ArrayList) As Integer Implements IReglas.Cargar
        Dim CommandText As String = taArticulos.daArticulos.SelectCommand.CommandText
        Dim CodigoBarraCommandText As String = taCodigosBarras.daCodigosBarras.SelectCommand.CommandText

        QuitarEventos()

        Try
            Clear()

            If ID.Count > 0 Then
                taArticulos.daArticulos.SelectCommand.CommandText = CommandText & " WHERE IDArticulo IN (" & Comun.ArrayListToString(ID) & ")"
                taCodigosBarras.daCodigosBarras.SelectCommand.CommandText = CodigoBarraCommandText & " WHERE ArticuloID IN (" & Comun.ArrayListToString(ID) & ")"

                taArticulos.Fill(Articulos)
                taCodigosBarras.Fill(Codigos_Barras)
                AñadeTempCodigosBarras()
                AcceptChanges()
            End If

            Return Articulos.Count
        Catch ex As Exception
            Throw ex
        Finally
            taArticulos.daArticulos.SelectCommand.CommandText = CommandText
            taCodigosBarras.daCodigosBarras.SelectCommand.CommandText = CodigoBarraCommandText
            PonerEventos()
        End Try
    End Function


    ''' <summary>
    ''' Función que carga todos los artículos en la tabla indicando precio tarifa y stocks. Carga para mantenimiento
    ''' en formulario aparte
    ''' </summary>
    ''' <returns>Número de registros leídos</returns>
    ''' <remarks></remarks>
    Public Function CargarMantenimiento(Optional ByVal MostrarObsoletos As Boolean = False) As Integer
        Try
            CargaColumnasMantenimiento()
            QuitarEventos()
            Clear()

            Select Case TablaMantenimiento.TableName
                Case Articulos.TableName
                    If MostrarObsoletos Then
                        taArticulos.CargarMantenimiento(Articulos, EmpresaDS.DameFormaTarifaID())
                    Else
                        taArticulos.CargarMantenimientoReducido(Articulos, EmpresaDS.DameFormaTarifaID())
                    End If
                    AñadeTempArticulos()

                    AcceptChanges()
            End Select

            Return Articulos.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    Public Function CargarSubFamilias(ByVal IDSubFamilias As ArrayList) As Integer
        Dim CommandText As String = taArticulos.daArticulos.SelectCommand.CommandText

        QuitarEventos()

        Try
            Clear()

            If IDSubFamilias.Count > 0 Then
                taArticulos.daArticulos.SelectCommand.CommandText = CommandText & " WHERE SubFamiliaID IN (" & Comun.ArrayListToString(IDSubFamilias) & ")"

                taArticulos.Fill(Articulos)
            End If

            Return Articulos.Count
        Catch ex As Exception
            Throw ex
        Finally
            taArticulos.daArticulos.SelectCommand.CommandText = CommandText
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Carga los artículos en el dataset haciendo uso de la taxonomia
    ''' </summary>
    ''' <param name="IDTaxon">ID del taxon en el que está el artículo</param>
    ''' <returns>Número de artículos cargados</returns>
    ''' <remarks></remarks>
    Public Function CargarPorTaxonomia(ByVal IDTaxon As Integer) As Integer
        Try
            Clear()

            AñadeArticuloTaxonomia(IDTaxon)
            Return Articulos.Count
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Carga que carga todos los artículos que no pertenecen a una familia concreta
    ''' </summary>
    ''' <param name="IDFamiliaExcluir">Id de la familia que no se carga</param>
    ''' <returns>Número de artículos leídos</returns>
    ''' <remarks></remarks>
    Public Function CargarParaExportacionMaestros(ByVal IDFamiliaExcluir As Integer) As Integer
        Try
            Clear()

            taArticulos.CargarExportacionMaestros(Articulos, IDFamiliaExcluir)

            Return Articulos.Count
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Añade el artículo indicado al Table
    ''' </summary>
    ''' <param name="IDArticulo">ID del artículo a cargar</param>
    ''' <remarks></remarks>
    Public Sub AñadeArticulo(ByVal IDArticulo As Integer)
        Try
            Dim ID As New System.Collections.ArrayList
            ID.Add(IDArticulo)

            AñadeArticulo(ID)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Añade los artículos especificados al Table
    ''' </summary>
    ''' <param name="ID">IDs de los artículos a añadir</param>
    ''' <remarks></remarks>
    Public Sub AñadeArticulo(ByVal ID As ArrayList)
        Dim CommandText As String = taArticulos.daArticulos.SelectCommand.CommandText
        Dim CodigoBarraCommandText As String = taCodigosBarras.daCodigosBarras.SelectCommand.CommandText

        QuitarEventos()

        Try
            If ID.Count > 0 Then
                taArticulos.daArticulos.SelectCommand.CommandText = CommandText & " WHERE IDArticulo IN (" & Comun.ArrayListToString(ID) & ")"
                taCodigosBarras.daCodigosBarras.SelectCommand.CommandText = CodigoBarraCommandText & " WHERE ArticuloID IN (" & Comun.ArrayListToString(ID) & ")"

                taArticulos.Fill(Articulos)
                taCodigosBarras.Fill(Codigos_Barras)
                AñadeTempCodigosBarras()
            End If
        Catch ex As Exception
            Throw ex
        Finally
            taArticulos.daArticulos.SelectCommand.CommandText = CommandText
            taCodigosBarras.daCodigosBarras.SelectCommand.CommandText = CodigoBarraCommandText
            PonerEventos()
        End Try
    End Sub

    ''' <summary>
    ''' Función que carga el artículo que se incluye en el taxon con ID pasado como parámetro.
    ''' La función carga todos los artículos que tiene en el Taxon y sus subTaxones
    ''' </summary>
    ''' <param name="IDTaxon">ID del taxon que se quiere cargar</param>
    ''' <remarks>En el caso de subtaxones la función se llama a si misma</remarks>
    Private Sub AñadeArticuloTaxonomia(ByVal IDTaxon As Integer)
        Try
            Dim subTaxones As System.Collections.ArrayList = BRANOTRA.BaseDatos.ConsultaDevuelveVariosValores("SELECT IDTaxon FROM Taxones WHERE TaxonID=" & IDTaxon, Comun.CadenaConexion)

            For i As Integer = 0 To subTaxones.Count - 1
                AñadeArticuloTaxonomia(CInt(subTaxones(i)))
            Next

            Dim commandText As String = taArticulos.daArticulos.SelectCommand.CommandText
            Try
                taArticulos.daArticulos.SelectCommand.CommandText = commandText & " WHERE IDArticulo IN (SELECT ArticuloID FROM Taxones_Articulos WHERE TaxonID=" & IDTaxon & ")"
                taArticulos.Fill(Articulos)
            Catch ex As Exception
                Throw ex
            Finally
                taArticulos.daArticulos.SelectCommand.CommandText = commandText
            End Try
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Añade un artículo al data table
    ''' </summary>
    ''' <returns>ID del artículo nuevo añadido</returns>
    ''' <remarks></remarks>
    Public Function Nuevo() As Integer
        Try
            QuitarEventos()

            Dim NuevaFila As ArticulosDS.ArticulosRow
            NuevaFila = Articulos.NewArticulosRow

            NuevaFila.IVAID = 5
            NuevaFila.Trazable = False
            Articulos.AddArticulosRow(NuevaFila)

            Return NuevaFila.IDArticulo
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Añade un nuevo articulo al data table haciendo uso de la sobrecarga
    ''' </summary>
    ''' <param name="Codigo">Código del artículo</param>
    ''' <param name="Descripcion">Descripcion del artículo</param>
    ''' <param name="SubFamiliaID">ID de la subfamilia</param>
    ''' <returns>ID del artículo creado</returns>
    ''' <remarks></remarks>
    Public Function Nuevo(ByVal Codigo As String, ByVal Descripcion As String, ByVal SubFamiliaID As Integer, Optional ByVal Observaciones As String = "") As Integer
        Try
            QuitarEventos()

            Dim NuevaFila As ArticulosDS.ArticulosRow
            NuevaFila = Articulos.NewArticulosRow

            NuevaFila.IVAID = 5
            NuevaFila.Trazable = False

            NuevaFila.Codigo = Codigo
            NuevaFila.Descripcion = Descripcion
            NuevaFila.SubFamiliaID = SubFamiliaID
            NuevaFila.Observaciones = Observaciones

            Articulos.AddArticulosRow(NuevaFila)

            Return NuevaFila.IDArticulo
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function
End Class
