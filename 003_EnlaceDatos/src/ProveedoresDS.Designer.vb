Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ProveedoresDS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ProveedoresDS
    Inherits Global.System.Data.DataSet
    Implements EnlaceDatos.IMantenimiento, EnlaceDatos.IReglas
    
    Private tableProveedores As ProveedoresDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            If (Not (ds.Tables("Proveedores")) Is Nothing) Then
                MyBase.Tables.Add(New ProveedoresDataTable(ds.Tables("Proveedores")))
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
    Public ReadOnly Property Proveedores() As ProveedoresDataTable
        Get
            Return Me.tableProveedores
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ProveedoresDS = CType(MyBase.Clone,ProveedoresDS)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Proveedores")) Is Nothing) Then
                MyBase.Tables.Add(New ProveedoresDataTable(ds.Tables("Proveedores")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableProveedores = CType(MyBase.Tables("Proveedores"),ProveedoresDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProveedores) Is Nothing) Then
                Me.tableProveedores.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "ProveedoresDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ProveedoresDS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableProveedores = New ProveedoresDataTable()
        MyBase.Tables.Add(Me.tableProveedores)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeProveedores() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As ProveedoresDS = New ProveedoresDS()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    Private WithEvents _Proveedores As ProveedoresDataTable
    
    Private taProveedores As ProveedoresDSTableAdapters.ProveedoresTableAdapter
    
    Private _ColumnasMantenimiento As ArrayList
    
    Private _TablaMantenimiento As DataTable
    
    Private _ColumnaOrdenacion As String
    
    Private _TipoOrdenacionColumna As IMantenimiento.TipoOrdenacion
    
    Private _ColumnaDevolver As String
    
    Private _CampoCabecera As String
    
    Private _ColumnaAgrupacion As String
    
    Private Sub ProveedoresDS_Initialized(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Initialized
        '---------------------------------------------------------
        'Nombre:        ProveedoresDS_Initialized
        'Descripción:   Manejador del evento Initialized()
        '               Asignamos los títulos más coherentes a los títulos de las
        '               columnas del DataGrid de mantenimiento
        '---------------------------------------------------------
        Me.taProveedores = New EnlaceDatos.ProveedoresDSTableAdapters.ProveedoresTableAdapter
        Me._Proveedores = Me.Proveedores
        Me._TablaMantenimiento = Me.Proveedores
        Me._ColumnaDevolver = Me.Proveedores.IDProveedorColumn.ColumnName
        Me._CampoCabecera = Me.Proveedores.IDProveedorColumn.ColumnName
        Me._ColumnaAgrupacion = String.Empty
        Me.Proveedores.IDProveedorColumn.Caption = "Nº Proveedor"
        Me.Proveedores.RazonSocialColumn.Caption = "Razón Social"
        Me.Proveedores.NombreComercialColumn.Caption = "Nombre Comercial"
        Me.Proveedores.DireccionColumn.Caption = "Dirección"
        Me.Proveedores.CodPostalColumn.Caption = "Cod. Postal"
        Me.Proveedores.PoblacionColumn.Caption = "Población"
        Me.Proveedores.ProvinciaColumn.Caption = "Provincia"
        Me.Proveedores.PaisColumn.Caption = "Pais"
        Me.Proveedores.CIFColumn.Caption = "CIF"
        Me.Proveedores.Telefono1Column.Caption = "Teléfono 1"
        Me.Proveedores.Telefono2Column.Caption = "Teléfono 2"
        Me.Proveedores.MovilColumn.Caption = "Movil"
        Me.Proveedores.FaxColumn.Caption = "Fax"
        Me.Proveedores.WebColumn.Caption = "Web"
        Me.Proveedores.EMailColumn.Caption = "E-Mail"
        Me.Proveedores.FechaAltaColumn.Caption = "Fecha Alta"
        Me.Proveedores.CuentaBancariaColumn.Caption = "Cta. Bancaria"
        Me.Proveedores.FechaBajaColumn.Caption = "Fecha Baja"
        Me.Proveedores.CantidadMinimaColumn.Caption = "Cantidad Min."
        Me.Proveedores.PedidoMinimoColumn.Caption = "Pedido Min."
        Me.Proveedores.AvisosPedidoColumn.Caption = "Av. Pedido"
        Me.Proveedores.ObservacionesPedidoColumn.Caption = "Obs. Pedido"
        Me.Proveedores.ObservacionesPreparacionColumn.Caption = "Obs. Preparación"
        Me.Proveedores.ImporteSinPortesColumn.Caption = "Imp. Sin Portes"
        Me.Proveedores.DiaPago1Column.Caption = "Día Pago 1"
        Me.Proveedores.DiaPago2Column.Caption = "Día Pago 2"
        Me.Proveedores.DiaPago3Column.Caption = "Día Pago 3"
        Me.Proveedores.CuentaContableColumn.Caption = "Cta. Contable"
        Me.Proveedores.TempEstadoColumn.Caption = "Estado"
        Me.Proveedores.TempSectorColumn.Caption = "Sector"
        Me.Proveedores.TempFormaPagoColumn.Caption = "Forma Pago"

        Me.taProveedores.Connection.ConnectionString = EnlaceDatos.Comun.CadenaConexion
        Me.taProveedores.ClearBeforeFill = False
    End Sub

#Region "Implementación de Mantenimiento "
    Public Sub CargarColumnasMantenimiento()
        Try
            '---------------------------------------------------------
            'Nombre:        CargarColumnasMantenimiento
            'Descripción:   Proporciona los nombres de columna de la tabla de mantenimiento
            '               que se desea para el grid de mantenimiento de esta clase
            '---------------------------------------------------------
            Me.Proveedores.Param1Column.Caption = ParametrizablesDS.DameTextoShared(3, 1)
            Me.Proveedores.Param2Column.Caption = ParametrizablesDS.DameTextoShared(3, 2)
            Me.Proveedores.Param3Column.Caption = ParametrizablesDS.DameTextoShared(3, 3)
            Me.Proveedores.Param4Column.Caption = ParametrizablesDS.DameTextoShared(3, 4)
            Me.Proveedores.Param5Column.Caption = ParametrizablesDS.DameTextoShared(3, 5)
            Me.Proveedores.Param6Column.Caption = ParametrizablesDS.DameTextoShared(3, 6)
            Me.Proveedores.Param7Column.Caption = ParametrizablesDS.DameTextoShared(3, 7)
            Me.Proveedores.Param8Column.Caption = ParametrizablesDS.DameTextoShared(3, 8)
            Me.Proveedores.Param9Column.Caption = ParametrizablesDS.DameTextoShared(3, 9)
            Me.Proveedores.Param10Column.Caption = ParametrizablesDS.DameTextoShared(3, 10)
            If IsNothing(Me._ColumnasMantenimiento) Then
                'Proporcionamos las columnas simplemente una vez.
                Me._ColumnasMantenimiento = EnlaceDatos.ColumnasMantenimientoDS.DameColumnasMantenimiento(3)
                Me._ColumnaOrdenacion = EnlaceDatos.ColumnasMantenimientoDS.DameColumnaOrden(3)
                Select Case EnlaceDatos.ColumnasMantenimientoDS.DameOrdenColumna(3, Me._ColumnaOrdenacion)
                    Case "ASC"
                        Me._TipoOrdenacionColumna = IMantenimiento.TipoOrdenacion.Ascendente
                    Case "DESC"
                        Me._TipoOrdenacionColumna = IMantenimiento.TipoOrdenacion.Descendente
                    Case Else
                        Me._TipoOrdenacionColumna = IMantenimiento.TipoOrdenacion.Ninguna
                End Select
            End If
        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    Public Sub ActualizarMantenimiento() Implements EnlaceDatos.IMantenimiento.ActualizarMantenimiento
        'No se hace nada. Válido sólo mantenimiento basado en combos.
    End Sub

    Public Property ColumnasMantenimiento() As System.Collections.ArrayList Implements EnlaceDatos.IMantenimiento.ColumnasMantenimiento
        '-------------------------------------------------------------
        'Nombre:        ColumnasMantenimiento
        'Descripción:   Propiedad ColumnasMantenimiento de la interface IMantenimiento.
        '               Es un arraylist con los nombres de columna a usar en 
        '               el grid de mantenimiento.
        '-------------------------------------------------------------
        Get
            Return Me._ColumnasMantenimiento
        End Get
        Set(ByVal Value As System.Collections.ArrayList)
            Me._ColumnasMantenimiento = Value
        End Set
    End Property

    Public Property TablaMantenimiento() As System.Data.DataTable Implements EnlaceDatos.IMantenimiento.TablaMantenimiento
        '-------------------------------------------------------------
        'Nombre:        TablaMantenimiento
        'Descripción:   Propiedad TablaMantenimiento de la Interface IMantenimiento
        '               Referencia la tabla usada para la realización de los listados 
        '               del grid de mantenimiento
        '-------------------------------------------------------------
        Get
            Return Me._TablaMantenimiento
        End Get
        Set(ByVal Value As System.Data.DataTable)
            Me._TablaMantenimiento = Value
        End Set
    End Property

    Public Property ColumnaOrdenacion() As String Implements EnlaceDatos.IMantenimiento.ColumnaOrdenacion
        '-------------------------------------------------------------
        'Nombre:        ColumnaOrdenacion
        'Descripción:   Propiedad ColumnaOrdenacion de Interface IMantenimiento
        '               Es la propiedad que devuelve el nombre de columna usada 
        '               para ordenar los datasets en la carga de mantenimiento
        '               usando ListarMantenimiento
        '-------------------------------------------------------------
        Get
            Return Me._ColumnaOrdenacion
        End Get
        Set(ByVal Value As String)
            Me._ColumnaOrdenacion = Value
        End Set
    End Property

    Public Property TipoOrdenacionColumna() As EnlaceDatos.IMantenimiento.TipoOrdenacion Implements EnlaceDatos.IMantenimiento.TipoOrdenacionColumna
        '-------------------------------------------------------------
        'Nombre:        TipoOrdenacionColumna
        'Descripción:   Propiedad TipoOrdenacionColumna de Interface IMantenimiento
        '               Es la propiedad que devuelve el TipoOrdenacion a usar en la ordenación
        '               de la lista devuelta por la colección de mantenimiento.
        '-------------------------------------------------------------
        Get
            Return Me._TipoOrdenacionColumna
        End Get
        Set(ByVal Value As EnlaceDatos.IMantenimiento.TipoOrdenacion)
            Me._TipoOrdenacionColumna = Value
        End Set
    End Property

    Public Property ColumnaDevolver() As String Implements EnlaceDatos.IMantenimiento.ColumnaDevolver
        '-------------------------------------------------------------
        'Nombre:        ColumnaDevolver
        'Descripción:   Propiedad ColumnaDevolver de Interface IMantenimiento
        '               Es la propiedad que devuelve el nombre de columna (o campo) 
        '               de clave primaria a usar para devolver la selección (o el foco)
        '               a la línea seleccionada antes al reconsultar un dataset de mantenimiento
        '-------------------------------------------------------------
        Get
            Return Me._ColumnaDevolver
        End Get
        Set(ByVal Value As String)
            Me._ColumnaDevolver = Value
        End Set
    End Property

    Public Property ColumnaAgrupacion() As String Implements EnlaceDatos.IMantenimiento.ColumnaAgrupacion
        '-------------------------------------------------------------
        'Nombre:        ColumnaAgrupacion
        'Descripción:   Propiedad ColumnaAgrupacion de Interface IMantenimiento
        '               Es la propiedad que devuelve el nombre de columna usada 
        '               para agrupar los datasets en la carga de mantenimiento
        '               usando ListarMantenimiento
        '-------------------------------------------------------------
        Get
            Return Me._ColumnaAgrupacion
        End Get
        Set(ByVal Value As String)
            Me._ColumnaAgrupacion = Value
        End Set
    End Property

#End Region

#Region "Métodos de Carga"
    Public Overloads Function Cargar(ByVal IDProveedor As Integer) As Integer
        '------------------------------------------------------------------------------
        'Nombre:        Cargar (sobrecargada) 
        'Descripción:   Rellena el DataSet con los datos de un código de proveedor dado.
        '------------------------------------------------------------------------------
        Try
            Dim ID As New ArrayList
            ID.Add(IDProveedor)
            Return Cargar(ID)
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    Public Overloads Function Cargar(ByVal ID As ArrayList) As Integer Implements EnlaceDatos.IReglas.Cargar
        '------------------------------------------------------------------------------
        'Nombre:        Cargar (sobrecargada) 
        'Descripción:   Rellena el DataSet con los datos de los IDs que se le pasan
        '------------------------------------------------------------------------------
        Dim strSQL As String = Me.taProveedores.daProveedores.SelectCommand.CommandText
        Try
            Me.Clear()
            'Filtramos las lineas en caso de que existan ID
            If ID.Count > 0 Then
                Me.taProveedores.daProveedores.SelectCommand.CommandText = strSQL & _
                                    " WHERE IDProveedor IN (" & Comun.ArrayListToString(ID) & ")"
                taProveedores.Fill(Me.Proveedores)
            End If
            Return Me.Proveedores.Count
        Catch ex As System.Exception
            Throw ex
        Finally
            Me.taProveedores.daProveedores.SelectCommand.CommandText = strSQL
        End Try
    End Function

    Public Overloads Function Cargar(Optional ByVal Filtro As String = "") As Integer
        '-----------------------------------------------------------------------
        'Nombre:        Cargar
        'Descripción:   Rellena el DataSet con los datos del filtro pasado.
        '-----------------------------------------------------------------------
        Dim strSQL As String = Me.taProveedores.daProveedores.SelectCommand.CommandText
        Try
            Me.Clear()
            If Trim(Filtro) <> String.Empty Then
                Me.taProveedores.daProveedores.SelectCommand.CommandText = strSQL & " WHERE " & Filtro
            End If
            Me.taProveedores.Fill(Me.Proveedores)
            Return Me.Proveedores.Count
        Catch ex As System.Exception
            Throw ex
        Finally
            Me.taProveedores.daProveedores.SelectCommand.CommandText = strSQL
        End Try
    End Function

    Public Overloads Function CargarMantenimiento() As Integer
        '---------------------------------------------------------
        'Nombre:        CargarMantenimiento
        'Descripción:   Carga la DAL principal para el mantenimiento
        '               basado en combos
        '---------------------------------------------------------
        Try
            'Ponemos los nombres de columna
            CargarColumnasMantenimiento()
            'Limpiamos las tablas
            Me.Clear()
            'Usando ListarMantenimiento, se decide que dataAdapter ejecutar
            'Segun se trate uno u otro tendremos que cambiar el código.
            'Ahora mismo no se puede dinamicamente.
            Select Case Me.TablaMantenimiento.TableName
                Case Me.Proveedores.TableName
                    Me.taProveedores.Fill(Me.Proveedores)
            End Select
            Return Me.Proveedores.Count
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function


#End Region

#Region "Métodos Añadir"
    Public Overloads Sub AñadeProveedor(ByVal IDProveedor As Integer)
        '----------------------------------------------------------------
        'Nombre:        AñadeProveedor (Sobrecargada)
        'Descripción:   Añade un proveedor a los que podemos tener cargados
        '               en el Dataset de Proveedores usando el ID del proveedor.
        '-----------------------------------------------------------------
        Try
            Dim ID As New ArrayList
            ID.Add(IDProveedor)
            AñadeProveedor(ID)
        Catch ex As System.Exception
            Throw ex
        End Try
    End Sub

    Public Overloads Sub AñadeProveedor(ByVal ID As ArrayList)
        '-----------------------------------------------------------------------
        'Nombre:        AñadeProveedor (Sobrecargada)
        'Descripción:   Añade proveedores al DataSet usando sus ID's
        '               en vez de cargando sobre los existentes.
        '------------------------------------------------------------------------
        Dim strSQL As String = Me.taProveedores.daProveedores.SelectCommand.CommandText
        Try
            'Filtramos las lineas en caso de que existan ID
            If ID.Count > 0 Then
                Me.taProveedores.daProveedores.SelectCommand.CommandText = strSQL & _
                                    " WHERE IDProveedor IN (" & Comun.ArrayListToString(ID) & ")"
                taProveedores.Fill(Me.Proveedores)
            End If
            Exit Sub
        Catch ex As System.Exception
            Throw ex
        Finally
            Me.taProveedores.daProveedores.SelectCommand.CommandText = strSQL
        End Try
    End Sub

    Public Function Nuevo() As Integer
        '-----------------------------------------------------------------------
        'Nombre:        Nuevo
        'Descripción:   Añade un registro nuevo al dataset de Proveedores
        '               Devuelve el ID del nuevo registro.
        '------------------------------------------------------------------------
        Try
            Dim oRow As ProveedoresDS.ProveedoresRow
            oRow = Me.Proveedores.NewProveedoresRow
            oRow.EstadoID = EstadoDS.DameID("Alta")
            oRow.FormaPagoID = Comun.dameFormaPagoPredeterminadaProveedores()
            Me.Proveedores.AddProveedoresRow(oRow)
            Return oRow.IDProveedor
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

#End Region

#Region "Métodos de Actualización"

    Public Function Guardar() As Integer Implements EnlaceDatos.IReglas.Guardar
        '----------------------------------------------------------------
        'Nombre:        Guardar
        'Descripción:   Actualiza únicamente el DataSet de Proveedores
        '               Devuelve el número de rows afectadas.
        '----------------------------------------------------------------
        Try
            Dim IDs As Integer
            Using Transaccion As New TransaccionAGI
                IDs = Me.Actualizar()
                Transaccion.Complete()
            End Using
            Return IDs
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    Public Function Guardar(ByRef oTarifas As EnlaceDatos.TarifasDS) As Integer
        '---------------------------------------------------------------------------
        'Nombre:        Guardar
        'Descripción:   Actualiza la tabla de Proveedores, tablas de Tarifas y Subcuentas
        '               Devuelve el número de rows afectadas.
        '---------------------------------------------------------------------------
        Try
            Dim intResult As Integer

            Using oTrans As New TransaccionAGI
                'Actualizamos los datasets hijos
                'IMPORTANTE: Siempre antes los deletes que hacen trigger problems
                intResult = intResult + oTarifas.Actualizar(DataViewRowState.Deleted)
                intResult = intResult + Me.Actualizar(DataViewRowState.Deleted)

                'Creamos variable subcuentas para actualizar maestro de subcuentas
                Dim oSubCuentas As New EnlaceDatos.SubCuentasDS

                'Después los Adds
                intResult = intResult + Me.Actualizar(DataViewRowState.Added)
                'Actualizamos el id de proveedor para tarifas
                ActualizaTarifasNuevas(oTarifas)
                intResult = intResult + oTarifas.Actualizar(DataViewRowState.Added)

                'Actualizamos el id de proveedor para subcuentas
                ActualizaSubCuentasNuevas(oSubCuentas)
                'Guardamos y Actualizamos cualquier cambio en las subcuentas
                intResult = intResult + oTarifas.Actualizar(DataViewRowState.ModifiedCurrent)
                intResult = intResult + Me.Actualizar(DataViewRowState.ModifiedCurrent)
                intResult = intResult + oSubCuentas.Actualizar()
                oTrans.Complete()
            End Using

            Return intResult
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    Public Shadows Function Actualizar(Optional ByVal TipoRows As DataViewRowState = CType(-1, DataViewRowState)) As Integer
        '----------------------------------------------------------------------------------
        'Nombre:        Actualizar
        'Descripción:   Actualiza la tabla de Proveedores segun los rows seleccionados
        '               Devuelve el número de rows afectadas.
        '----------------------------------------------------------------------------------
        Try
            Select Case TipoRows
                Case -1
                    Return Me.taProveedores.Update(Me.Proveedores)
                Case Else
                    Return Me.taProveedores.Update(Me.Proveedores.Select("", "", CType(TipoRows, DataViewRowState)))
            End Select
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function
#End Region

#Region "Métodos de Carga de Listados"
    Public Function CargarListado() As Integer
        '----------------------------------------------------------------
        'Nombre:        CargarListado
        'Descripción:   Actualiza los datasets para su uso en listados. 
        '----------------------------------------------------------------
        Try
            Me.Clear()
            Return Me.taProveedores.CargarListado(Me.Proveedores)
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function
#End Region

#Region "Métodos varios"

    Public Function TieneCambios() As Boolean Implements EnlaceDatos.IReglas.TieneCambios, EnlaceDatos.IMantenimiento.TieneCambios
        '----------------------------------------------------------------------------------------------------------------
        'Nombre:        TieneCambios
        'Descripción:   Interface IReglas.
        '               Devuelve si el DataSet tiene cambios, si es así devuelve True en caso contrario devolverá False.
        '----------------------------------------------------------------------
        Try
            'Devuelve un DataSet con sólo los datos que han cambiado del 
            'DataSet original.
            If Not IsNothing(Me.Proveedores.GetChanges()) Then Return True
            Return False
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

#End Region

    Private Sub _Proveedores_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles _Proveedores.TableNewRow
        '--------------------------------------------------------------------------------
        'Nombre:        _Proveedores_TableNewRow
        'Descripción:   Manejador del evento NewRow de la tabla _Proveedores
        '               Establece los valores por defecto de los campos
        '               de la clase, para las columnas que no permiten nulos
        '-------------------------------------------------------------------------------       
        Try
            Dim _Row As ProveedoresDS.ProveedoresRow
            'Inicializamos los valores por defecto
            _Row = CType(e.Row, ProveedoresDS.ProveedoresRow)
            _Row.NombreComercial = String.Empty
            _Row.RazonSocial = String.Empty
            _Row.Direccion = String.Empty
            _Row.CodPostal = String.Empty
            _Row.CIF = String.Empty
            _Row.CuentaBancaria = String.Empty
            _Row.CuentaContable = String.Empty
            _Row.Direccion = String.Empty
            _Row.EMail = String.Empty
            _Row.FechaAlta = System.DateTime.Today
            _Row.Movil = String.Empty
            _Row.Pais = String.Empty
            _Row.Poblacion = String.Empty
            _Row.Provincia = String.Empty
            _Row.Telefono1 = String.Empty
            _Row.Telefono2 = String.Empty
            _Row.Web = String.Empty
            _Row.Contacto = String.Empty
            _Row.Observaciones = String.Empty
            _Row.AvisosPedido = String.Empty
            _Row.ObservacionesPedido = String.Empty
            _Row.ObservacionesPreparacion = String.Empty
            _Row.Fax = String.Empty
            _Row.Portes = 0
            _Row.CantidadMinima = 0
            _Row.PedidoMinimo = 0
            _Row.TempIDProveedor = _Row.IDProveedor
            _Row.ImporteSinPortes = 0
            _Row.TempEstado = String.Empty
            _Row.TempFormaPago = String.Empty
            _Row.TempSector = String.Empty
            _Row.SWIFT = String.Empty
            _Row.IBAN = String.Empty
            _Row.Param1 = String.Empty
            _Row.Param2 = String.Empty
            _Row.Param3 = String.Empty
            _Row.Param4 = String.Empty
            _Row.Param5 = String.Empty
            _Row.Param6 = String.Empty
            _Row.Param7 = String.Empty
            _Row.Param8 = String.Empty
            _Row.Param9 = String.Empty
            _Row.Param10 = String.Empty
            _Row = Nothing
        Catch ex As System.Exception
            Throw ex
        End Try
    End Sub

#Region "Implementación de IReglas"

    Public Property CampoCabecera() As String Implements EnlaceDatos.IReglas.CampoCabecera
        Get
            Return Me._CampoCabecera
        End Get
        Set(ByVal Value As String)
            Me._CampoCabecera = Value
        End Set
    End Property

#End Region

    Public Function SePuedeEliminar(ByVal ID As Integer) As Boolean
        '-------------------------------------------------------------------------
        'Nombre:        SePuedeEliminar
        'Descripción:   Función que nos devuelve si el proveedor elegido
        '               ya es usado por procesos que no nos permiten eliminarlo
        '------------------------------------------------------------------------- 
        Try
            'Comprobar si es usado como proveedor en Ordenes_Compra
            If Comun.ConsultaDevuelveValor("SELECT COUNT(IDOrdenCompra) FROM Ordenes_Compra " & _
                                            "WHERE ProveedorID=" & ID, Comun.TipoValor.Entero) > 0 _
                Then Return False
            'Comprobar si es usado como proveedor en Albaranes_Compra
            If Comun.ConsultaDevuelveValor("SELECT COUNT(IDAlbaranCompra) FROM Albaranes_Compra " & _
                                    "WHERE ProveedorID=" & ID, Comun.TipoValor.Entero) > 0 _
                Then Return False
            'Comprobar si es usado como proveedor en Facturas_Compra
            If Comun.ConsultaDevuelveValor("SELECT COUNT(IDFacturaCompra) FROM Facturas_Compra " & _
                        "WHERE ProveedorID=" & ID, Comun.TipoValor.Entero) > 0 _
                Then Return False
            'Comprobar si es usado como proveedor en Articulos
            If Comun.ConsultaDevuelveValor("SELECT COUNT(IDArticulo) FROM Articulos " & _
                   "WHERE ProveedorID=" & ID, Comun.TipoValor.Entero) > 0 _
               Then Return False
            'Si no se ha devuelto False previamente se puede eliminar
            Return True
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function


    Private Sub ActualizaTarifasNuevas(ByVal oTarifas As EnlaceDatos.TarifasDS)
        '-----------------------------------------------------------------------------------
        'Nombre:        ActualizaTarifasNuevas
        'Descripción:   Actualiza el valor del campo temporal para el proveedor de las tarifas
        '               nuevas según su clave primaria actualizada 
        '-----------------------------------------------------------------------------------
        Try
            Dim intIndex As Int32
            Dim Dv As New DataView()
            Dv.Table = oTarifas.Tarifas
            Dv.RowFilter = "ProveedorID < 0"
            Dim DvProveedor As New DataView
            DvProveedor.Table = Me.Proveedores
            For intIndex = Dv.Count - 1 To 0 Step -1
                DvProveedor.RowFilter = "TempIDProveedor=" & Dv.Item(intIndex).Item(oTarifas.Tarifas.ProveedorIDColumn.ColumnName)
                If DvProveedor.Count > 0 Then
                    Dv.Item(intIndex).Item(oTarifas.Tarifas.ProveedorIDColumn.ColumnName) = DvProveedor.Item(0).Item(Me.Proveedores.IDProveedorColumn.ColumnName)
                End If
            Next
        Catch ex As System.Exception
            Throw ex
        End Try
    End Sub

    Public Shared Function DameNombreComercial(ByVal IDProveedor As Integer) As String
        '-------------------------------------------------------------------------
        'Nombre:        DameNombreComercial
        'Descripción:   Función que nos devuelve el Nombre Comercial de un proveedor.
        '------------------------------------------------------------------------- 
        Dim strNombre As String
        Try
            strNombre = CType(Comun.ConsultaDevuelveValor("SELECT NombreComercial FROM proveedores " & _
                "WHERE IDProveedor=" & IDProveedor, Comun.TipoValor.Texto), String)
            Return strNombre
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameRazonSocial(ByVal IDProveedor As Integer) As String
        '-------------------------------------------------------------------------
        'Nombre:        DameRazonSocial
        'Descripción:   Función que nos devuelve la Razón social de un proveedor.
        '------------------------------------------------------------------------- 
        Dim strRazon As String
        Try
            strRazon = CType(Comun.ConsultaDevuelveValor("SELECT RazonSocial FROM proveedores " & _
                "WHERE IDProveedor=" & IDProveedor, Comun.TipoValor.Texto), String)
            Return strRazon
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameDireccion(ByVal IDProveedor As Integer) As String
        '-------------------------------------------------------------------------
        'Nombre:        DameDireccion
        'Descripción:   Función que nos devuelve la dirección de un proveedor.
        '------------------------------------------------------------------------- 
        Dim strDireccion As String
        Try
            strDireccion = CType(Comun.ConsultaDevuelveValor("SELECT Direccion FROM proveedores " & _
                "WHERE IDProveedor=" & IDProveedor, Comun.TipoValor.Texto), String)
            Return strDireccion
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameCodPostal(ByVal IDProveedor As Integer) As String
        '-------------------------------------------------------------------------
        'Nombre:        DameCodPostal
        'Descripción:   Función que nos devuelve el código postal de un proveedor.
        '------------------------------------------------------------------------- 
        Dim strCodPostal As String
        Try
            strCodPostal = CType(Comun.ConsultaDevuelveValor("SELECT CodPostal FROM proveedores " & _
                "WHERE IDProveedor=" & IDProveedor, Comun.TipoValor.Texto), String)
            Return strCodPostal
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DamePoblacion(ByVal IDProveedor As Integer) As String
        '-------------------------------------------------------------------------
        'Nombre:        DamePoblacion
        'Descripción:   Función que nos devuelve la población de un proveedor.
        '------------------------------------------------------------------------- 
        Dim strPoblacion As String
        Try
            strPoblacion = CType(Comun.ConsultaDevuelveValor("SELECT Poblacion FROM proveedores " & _
                "WHERE IDProveedor=" & IDProveedor, Comun.TipoValor.Texto), String)
            Return strPoblacion
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameProvincia(ByVal IDProveedor As Integer) As String
        '-------------------------------------------------------------------------
        'Nombre:        DameProvincia
        'Descripción:   Función que nos devuelve la provincia de un proveedor.
        '------------------------------------------------------------------------- 
        Dim strProvincia As String
        Try
            strProvincia = CType(Comun.ConsultaDevuelveValor("SELECT Provincia FROM proveedores " & _
                "WHERE IDProveedor=" & IDProveedor, Comun.TipoValor.Texto), String)
            Return strProvincia
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DamePais(ByVal IDProveedor As Integer) As String
        '-------------------------------------------------------------------------
        'Nombre:        DamePais
        'Descripción:   Función que nos devuelve el país de un proveedor.
        '------------------------------------------------------------------------- 
        Dim strPais As String
        Try
            strPais = CType(Comun.ConsultaDevuelveValor("SELECT Pais FROM proveedores " & _
                "WHERE IDProveedor=" & IDProveedor, Comun.TipoValor.Texto), String)
            Return strPais
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameCIF(ByVal IDProveedor As Integer) As String
        '-------------------------------------------------------------------------
        'Nombre:        DameCIF
        'Descripción:   Función que nos devuelve el CIF de un proveedor.
        '------------------------------------------------------------------------- 

        Try

            Return CType(Comun.ConsultaDevuelveValor("SELECT CIF FROM proveedores WHERE IDProveedor=" & IDProveedor, Comun.TipoValor.Texto), String)

        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameCuentaBancaria(ByVal IDProveedor As Integer) As String
        '-------------------------------------------------------------------------
        'Nombre:        DameCuentaBancaria
        'Descripción:   Función que nos devuelve la Cuenta bancaria de un proveedor.
        '------------------------------------------------------------------------- 

        Try

            Return CType(Comun.ConsultaDevuelveValor("SELECT CuentaBancaria FROM proveedores WHERE IDProveedor=" & IDProveedor, Comun.TipoValor.Texto), String)

        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameIBAN(ByVal IDProveedor As Integer) As String
        '-------------------------------------------------------------------------
        'Nombre:        DameIBAN
        'Descripción:   Función que nos devuelve el IBAN de un proveedor.
        '------------------------------------------------------------------------- 

        Try

            Return CType(Comun.ConsultaDevuelveValor("SELECT IBAN FROM Proveedores WHERE IDProveedor=" & IDProveedor, Comun.TipoValor.Texto), String)

        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameSWIFT(ByVal IDProveedor As Integer) As String
        '-------------------------------------------------------------------------
        'Nombre:        DameSWIFT
        'Descripción:   Función que nos devuelve el SWIFT de un proveedor.
        '------------------------------------------------------------------------- 

        Try

            Return CType(Comun.ConsultaDevuelveValor("SELECT SWIFT FROM Proveedores WHERE IDProveedor=" & IDProveedor, Comun.TipoValor.Texto), String)

        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameCuentaContable(ByVal IDProveedor As Integer) As String
        '-------------------------------------------------------------------------
        'Nombre:        DameCuentaContable
        'Descripción:   Función que nos devuelve la Cuenta Contable de un proveedor.
        '------------------------------------------------------------------------- 

        Try

            Return CType(Comun.ConsultaDevuelveValor("SELECT CuentaContable FROM proveedores WHERE IDProveedor=" & IDProveedor, Comun.TipoValor.Texto), String)

        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameSectorID(ByVal IDProveedor As Integer) As Integer
        '-------------------------------------------------------------------------
        'Nombre:        DameSectorID
        'Descripción:   Función que nos devuelve el código del sector del proveedor.
        '------------------------------------------------------------------------- 

        Try

            Return CType(Comun.ConsultaDevuelveValor("SELECT SectorID FROM proveedores WHERE IDProveedor=" & IDProveedor, Comun.TipoValor.ID), Integer)
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameFormaPago(ByVal IDProveedor As Integer) As Integer
        '-------------------------------------------------------------------------
        'Nombre:        DameFormaPago
        'Descripción:   Función que nos devuelve el código de la forma de pago del proveedor.
        '------------------------------------------------------------------------- 

        Try

            Return CType(Comun.ConsultaDevuelveValor("SELECT FormaPagoID FROM proveedores WHERE IDProveedor=" & IDProveedor, Comun.TipoValor.ID), Integer)

        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameImporteSinPortes(ByVal IDProveedor As Integer) As Decimal
        '-------------------------------------------------------------------------
        'Nombre:        DameImporteSinPortes
        'Descripción:   Función que nos devuelve el Importe sin Portes de un proveedor.
        '------------------------------------------------------------------------- 
        Try
            Return CType(Comun.ConsultaDevuelveValor("SELECT ImporteSinPortes FROM proveedores " & _
                "WHERE IDProveedor=" & IDProveedor, Comun.TipoValor.NumDecimal), Decimal)
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DamePortes(ByVal IDProveedor As Integer) As Decimal
        '-------------------------------------------------------------------------
        'Nombre:        DamePortes
        'Descripción:   Función que nos devuelve los Portes de un Proveedor.
        '------------------------------------------------------------------------- 
        Try
            Return CType(Comun.ConsultaDevuelveValor("SELECT Portes FROM proveedores " & _
                "WHERE IDProveedor=" & IDProveedor, Comun.TipoValor.NumDecimal), Decimal)
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    Public Function DameIDsCargados() As ArrayList
        '-------------------------------------------------------------------------
        'Nombre:        DameIDsCargados
        'Descripción:   Función que nos devuelve un ArrayList con los IDs de los
        '               Proveedores cargados en el DataSet .
        '------------------------------------------------------------------------- 
        Try
            Dim dv As New DataView
            Dim IntCont As Integer
            dv.Table = Me.Proveedores
            Dim IDs As New ArrayList()
            For IntCont = 0 To dv.Count - 1
                IDs.Add(dv.Item(IntCont).Item(Me.Proveedores.IDProveedorColumn.ColumnName))
            Next
            Return IDs
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameEmail(ByVal IDProveedor As Integer) As String
        '-------------------------------------------------------------------------
        'Nombre:        DameEmail
        'Descripción:   Función que nos devuelve el email del proveedor
        '------------------------------------------------------------------------- 

        Try
            Return CType(Comun.ConsultaDevuelveValor("SELECT Email FROM Proveedores WHERE IDProveedor=" & IDProveedor, Comun.TipoValor.Texto), String)
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameTelefono(ByVal IDProveedor As Integer) As String
        '-------------------------------------------------------------------------
        'Nombre:        DameTelefono
        'Descripción:   Función que nos devuelve el teléfono de un proveedor.
        '------------------------------------------------------------------------- 
        Dim strTelefono As String
        Try
            strTelefono = CType(Comun.ConsultaDevuelveValor("SELECT Telefono1 FROM proveedores " & _
                "WHERE IDProveedor=" & IDProveedor, Comun.TipoValor.Texto), String)
            Return strTelefono
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    Private Sub ActualizaSubCuentasNuevas(ByRef oSubCuentas As SubCuentasDS)
        '-----------------------------------------------------------------------------------
        'Nombre:        ActualizaSubCuentasNuevas
        'Descripción:   Actualiza el valor del campo temporal para el proveedor de las subcuentas
        '               nuevas (no asociadas a cuenta contable) 
        '-----------------------------------------------------------------------------------
        Try
            Dim intIndex As Int32
            Dim Dv As New DataView()
            Dim strNuevaCta As String

            'Cargamos las cuentas ya en el dataset
            oSubCuentas.Cargar(DameCuentasContablesCargadas)

            Dv.Table = Me.Proveedores
            For intIndex = 0 To Dv.Count - 1
                Dim _Row As ProveedoresDS.ProveedoresRow = CType(Dv.Item(intIndex).Row, ProveedoresDS.ProveedoresRow)

                If Trim(_Row.CuentaContable) = String.Empty AndAlso Not _Row.IsTempIDProveedorNull AndAlso _Row.TempIDProveedor < 0 Then
                    '25/11/09. Como las subcuentas de los proveedores se han cambiado al grupo 40 y como
                    'lo más probable es que todos los códigos de cliente de un proveedor dado 
                    'no están en el rango 2000C000-2000C999, usaremos siempre el
                    'el criterio de asignación por Id.
                    strNuevaCta = "40" & _Row.IDProveedor.ToString(Comun.DameFormatStringDigitosContabilidad)
                    'Comprobamos que no exista ya para saber si darle otro número
                    If oSubCuentas.ExisteSubCuenta(strNuevaCta) Then strNuevaCta = oSubCuentas.DameProximaSubCuenta("40")
                    _Row.CuentaContable = strNuevaCta
                End If
                If Trim(_Row.CuentaContable) <> String.Empty Then
                    'Existe la nueva subcuenta? Actualizamos los campos de la subcuenta y añadimos solo aquellos campos
                    'que trabajen en la aplicación
                    If Not IsNothing(oSubCuentas.SubCuentas.FindByCuentaContable(_Row.CuentaContable)) Then
                        oSubCuentas.SubCuentas.FindByCuentaContable(_Row.CuentaContable).CIF = _Row.CIF
                        oSubCuentas.SubCuentas.FindByCuentaContable(_Row.CuentaContable).CodPostal = _Row.CodPostal
                        If _Row.NombreComercial.Length > oSubCuentas.SubCuentas.ConceptoColumn.MaxLength Then
                            oSubCuentas.SubCuentas.FindByCuentaContable(_Row.CuentaContable).Concepto = _Row.NombreComercial.Substring(0, oSubCuentas.SubCuentas.ConceptoColumn.MaxLength)
                        Else
                            oSubCuentas.SubCuentas.FindByCuentaContable(_Row.CuentaContable).Concepto = _Row.NombreComercial
                        End If
                        oSubCuentas.SubCuentas.FindByCuentaContable(_Row.CuentaContable).Direccion = _Row.Direccion
                        oSubCuentas.SubCuentas.FindByCuentaContable(_Row.CuentaContable).Poblacion = _Row.Poblacion
                        oSubCuentas.SubCuentas.FindByCuentaContable(_Row.CuentaContable).Provincia = _Row.Provincia
                        oSubCuentas.SubCuentas.FindByCuentaContable(_Row.CuentaContable).SujetoID = _Row.IDProveedor
                        oSubCuentas.SubCuentas.FindByCuentaContable(_Row.CuentaContable).TipoSujetoID = 2
                    Else
                        oSubCuentas.Nuevo(_Row.CuentaContable, _Row.CIF, _Row.CodPostal, _Row.NombreComercial, _
                                                _Row.Direccion, _Row.Poblacion, _Row.Provincia, _Row.IDProveedor, 2)
                    End If
                End If
                _Row = Nothing
            Next
        Catch ex As System.Exception
            Throw ex
        End Try
    End Sub

    Private Function DameCuentasContablesCargadas() As ArrayList
        '-------------------------------------------------------------------------
        'Nombre:        DameCuentasContablesCargadas
        'Descripción:   Función que nos devuelve un ArrayList con las cuentas 
        '               contables de los proveedores cargados en el DataSet .
        '------------------------------------------------------------------------- 
        Try
            Dim dv As New DataView
            Dim IntCont As Integer

            dv.Table = Me.Proveedores

            Dim Ctas As New ArrayList()
            For IntCont = 0 To dv.Count - 1
                If Trim(CType(dv.Item(IntCont).Item(Me.Proveedores.CuentaContableColumn.ColumnName), String)) <> String.Empty Then _
                    Ctas.Add(dv.Item(IntCont).Item(Me.Proveedores.CuentaContableColumn.ColumnName))
            Next
            Return Ctas
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    Public Shared Function ExisteProveedor(ByVal RazonSocial As String) As Boolean
        '-------------------------------------------------------------------------
        'Nombre:        ExisteProveedor
        'Descripción:   Función que nos devuelve si la Razón social de un proveedor
        '               existe dentro de la base de datos.
        '------------------------------------------------------------------------- 
        Dim intProveedores As Integer
        Try
            intProveedores = CType(Comun.ConsultaDevuelveValor("SELECT COUNT(IDProveedor) FROM Proveedores " & _
                                            "WHERE RazonSocial='" & Replace(Trim(RazonSocial), "'", "''") & "'", _
                                            Comun.TipoValor.Entero), Int32)
            If intProveedores > 0 Then
                Return True
            Else
                Return False
            End If
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameObservacionesPedido(ByVal IDProveedor As Integer) As String
        '-------------------------------------------------------------------------
        'Nombre:        DameObservacionesPedido
        'Descripción:   Función que nos devuelve las observaciones generadas en los pedidos del proveedor.
        '------------------------------------------------------------------------- 

        Try
            Return CType(Comun.ConsultaDevuelveValor("SELECT ObservacionesPedido FROM Proveedores WHERE IDProveedor=" & IDProveedor, Comun.TipoValor.Texto), String)
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameObservacionesPreparacion(ByVal IDProveedor As Integer) As String
        '-------------------------------------------------------------------------
        'Nombre:        DameObservacionesPreparacion
        'Descripción:   Función que nos devuelve las observaciones de preparación para el proveedor.
        '------------------------------------------------------------------------- 

        Try
            Return CType(Comun.ConsultaDevuelveValor("SELECT ObservacionesPreparacion FROM Proveedores WHERE IDProveedor=" & IDProveedor, Comun.TipoValor.Texto), String)
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameAvisosPedido(ByVal IDProveedor As Integer) As String
        '-------------------------------------------------------------------------
        'Nombre:        DameAvisosPedido
        'Descripción:   Función que nos devuelve los avisos para los pedidos del proveedor.
        '------------------------------------------------------------------------- 

        Try
            Return CType(Comun.ConsultaDevuelveValor("SELECT AvisosPedido FROM Proveedores WHERE IDProveedor=" & IDProveedor, Comun.TipoValor.Texto), String)
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameFormaTarifaID(ByVal IDProveedor As Integer) As Integer
        '-------------------------------------------------------------------------
        'Nombre:        DameFormaTarifaID
        'Descripción:   Función que nos devuelve el código de la forma de cálculo
        '               usada para la tarifa
        '------------------------------------------------------------------------- 

        Try
            Return CType(Comun.ConsultaDevuelveValor("SELECT FormaTarifaID FROM proveedores WHERE IDProveedor=" & IDProveedor, Comun.TipoValor.ID), Integer)

        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameIDProveedor(ByVal RazonSocial As String) As Integer
        '-------------------------------------------------------------------------
        'Nombre:        DameIDProveedor
        'Descripción:   Función que nos devuelve  el IDProveedor de la RazonSocial elegida
        '------------------------------------------------------------------------- 

        Try
            Return CType(Comun.ConsultaDevuelveValor("SELECT IDProveedor FROM " & _
                                        "Proveedores " & _
                                            "WHERE RazonSocial LIKE '" & Replace(Trim(RazonSocial), "'", "''") & "'", Comun.TipoValor.ID), Integer)

        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameColumnasPosiblesFMantenimiento() As System.Collections.ArrayList
        '--------------------------------------------------------------------
        'Nombre:        DameColumnasPosiblesFMantenimiento
        'Descripción:   Método que devuelve una colección de string con los nombres
        '               de columna a usar en el mantenimiento. Utilizado
        '               para mostrar las que se pueden elegir y confeccionar
        '               el mantenimiento del usuario
        '--------------------------------------------------------------------
        Try
            Dim ColAux As System.Collections.ArrayList
            ColAux = New System.Collections.ArrayList

            ColAux.Add("IDProveedor")
            ColAux.Add("RazonSocial")
            ColAux.Add("NombreComercial")
            ColAux.Add("Direccion")
            ColAux.Add("CodPostal")
            ColAux.Add("Poblacion")
            ColAux.Add("Provincia")
            ColAux.Add("Pais")
            ColAux.Add("CIF")
            ColAux.Add("Telefono1")
            ColAux.Add("Telefono2")
            ColAux.Add("Movil")
            ColAux.Add("Fax")
            ColAux.Add("Web")
            ColAux.Add("EMail")
            ColAux.Add("FechaAlta")
            ColAux.Add("CuentaBancaria")
            ColAux.Add("FechaBaja")
            ColAux.Add("Contacto")
            ColAux.Add("Observaciones")
            ColAux.Add("Portes")
            ColAux.Add("CantidadMinima")
            ColAux.Add("PedidoMinimo")
            ColAux.Add("AvisosPedido")
            ColAux.Add("ObservacionesPedido")
            ColAux.Add("ObservacionesPreparacion")
            ColAux.Add("ImporteSinPortes")
            ColAux.Add("DiaPago1")
            ColAux.Add("DiaPago2")
            ColAux.Add("DiaPago3")
            ColAux.Add("CuentaContable")
            ColAux.Add("TempEstado")
            ColAux.Add("TempSector")
            ColAux.Add("TempFormaPago")
            ColAux.Add("IBAN")
            ColAux.Add("SWIFT")
            If ParametrizablesDS.DameActivoShared(3, 1) Then ColAux.Add("Param1")
            If ParametrizablesDS.DameActivoShared(3, 2) Then ColAux.Add("Param2")
            If ParametrizablesDS.DameActivoShared(3, 3) Then ColAux.Add("Param3")
            If ParametrizablesDS.DameActivoShared(3, 4) Then ColAux.Add("Param4")
            If ParametrizablesDS.DameActivoShared(3, 5) Then ColAux.Add("Param5")
            If ParametrizablesDS.DameActivoShared(3, 6) Then ColAux.Add("Param6")
            If ParametrizablesDS.DameActivoShared(3, 7) Then ColAux.Add("Param7")
            If ParametrizablesDS.DameActivoShared(3, 8) Then ColAux.Add("Param8")
            If ParametrizablesDS.DameActivoShared(3, 9) Then ColAux.Add("Param9")
            If ParametrizablesDS.DameActivoShared(3, 10) Then ColAux.Add("Param10")

            Return ColAux

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ProveedoresDataTable
        Inherits Global.System.Data.DataTable
        Implements System.Collections.IEnumerable
        
        Private columnIDProveedor As Global.System.Data.DataColumn
        
        Private columnRazonSocial As Global.System.Data.DataColumn
        
        Private columnNombreComercial As Global.System.Data.DataColumn
        
        Private columnDireccion As Global.System.Data.DataColumn
        
        Private columnCodPostal As Global.System.Data.DataColumn
        
        Private columnPoblacion As Global.System.Data.DataColumn
        
        Private columnProvincia As Global.System.Data.DataColumn
        
        Private columnPais As Global.System.Data.DataColumn
        
        Private columnCIF As Global.System.Data.DataColumn
        
        Private columnTelefono1 As Global.System.Data.DataColumn
        
        Private columnTelefono2 As Global.System.Data.DataColumn
        
        Private columnMovil As Global.System.Data.DataColumn
        
        Private columnFax As Global.System.Data.DataColumn
        
        Private columnWeb As Global.System.Data.DataColumn
        
        Private columnEMail As Global.System.Data.DataColumn
        
        Private columnFechaAlta As Global.System.Data.DataColumn
        
        Private columnFechaBaja As Global.System.Data.DataColumn
        
        Private columnCuentaBancaria As Global.System.Data.DataColumn
        
        Private columnContacto As Global.System.Data.DataColumn
        
        Private columnObservaciones As Global.System.Data.DataColumn
        
        Private columnEstadoID As Global.System.Data.DataColumn
        
        Private columnSectorID As Global.System.Data.DataColumn
        
        Private columnPortes As Global.System.Data.DataColumn
        
        Private columnCantidadMinima As Global.System.Data.DataColumn
        
        Private columnPedidoMinimo As Global.System.Data.DataColumn
        
        Private columnAvisosPedido As Global.System.Data.DataColumn
        
        Private columnObservacionesPedido As Global.System.Data.DataColumn
        
        Private columnObservacionesPreparacion As Global.System.Data.DataColumn
        
        Private columnImporteSinPortes As Global.System.Data.DataColumn
        
        Private columnDiaPago1 As Global.System.Data.DataColumn
        
        Private columnDiaPago2 As Global.System.Data.DataColumn
        
        Private columnDiaPago3 As Global.System.Data.DataColumn
        
        Private columnFormaPagoID As Global.System.Data.DataColumn
        
        Private columnCuentaContable As Global.System.Data.DataColumn
        
        Private columnTempIDProveedor As Global.System.Data.DataColumn
        
        Private columnTempEstado As Global.System.Data.DataColumn
        
        Private columnTempSector As Global.System.Data.DataColumn
        
        Private columnTempFormaPago As Global.System.Data.DataColumn
        
        Private columnFormaTarifaID As Global.System.Data.DataColumn
        
        Private columnIBAN As Global.System.Data.DataColumn
        
        Private columnSWIFT As Global.System.Data.DataColumn
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Proveedores"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDProveedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDProveedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RazonSocialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRazonSocial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreComercialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreComercial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DireccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodPostalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodPostal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PoblacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoblacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProvinciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvincia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PaisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPais
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CIFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCIF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Telefono1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Telefono2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MovilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMovil
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaAltaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaAlta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaBajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaBaja
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CuentaBancariaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuentaBancaria
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContacto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ObservacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservaciones
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EstadoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstadoID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SectorIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSectorID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PortesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPortes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CantidadMinimaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidadMinima
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PedidoMinimoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedidoMinimo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AvisosPedidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvisosPedido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ObservacionesPedidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservacionesPedido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ObservacionesPreparacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservacionesPreparacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImporteSinPortesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteSinPortes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiaPago1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiaPago1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiaPago2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiaPago2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiaPago3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiaPago3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FormaPagoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormaPagoID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CuentaContableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuentaContable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempIDProveedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempIDProveedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempEstadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempEstado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempSectorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempSector
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempFormaPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempFormaPago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FormaTarifaIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormaTarifaID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IBANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIBAN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SWIFTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSWIFT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Param1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnParam1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Param2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnParam2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Param3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnParam3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Param4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnParam4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Param5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnParam5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Param6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnParam6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Param7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnParam7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Param8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnParam8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Param9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnParam9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Param10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnParam10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ProveedoresRow
            Get
                Return CType(Me.Rows(index),ProveedoresRow)
            End Get
        End Property
        
        Public Event ProveedoresRowChanging As ProveedoresRowChangeEventHandler
        
        Public Event ProveedoresRowChanged As ProveedoresRowChangeEventHandler
        
        Public Event ProveedoresRowDeleting As ProveedoresRowChangeEventHandler
        
        Public Event ProveedoresRowDeleted As ProveedoresRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddProveedoresRow(ByVal row As ProveedoresRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddProveedoresRow( _
                    ByVal RazonSocial As String,  _
                    ByVal NombreComercial As String,  _
                    ByVal Direccion As String,  _
                    ByVal CodPostal As String,  _
                    ByVal Poblacion As String,  _
                    ByVal Provincia As String,  _
                    ByVal Pais As String,  _
                    ByVal CIF As String,  _
                    ByVal Telefono1 As String,  _
                    ByVal Telefono2 As String,  _
                    ByVal Movil As String,  _
                    ByVal Fax As String,  _
                    ByVal Web As String,  _
                    ByVal EMail As String,  _
                    ByVal FechaAlta As Date,  _
                    ByVal FechaBaja As Date,  _
                    ByVal CuentaBancaria As String,  _
                    ByVal Contacto As String,  _
                    ByVal Observaciones As String,  _
                    ByVal EstadoID As Integer,  _
                    ByVal SectorID As Integer,  _
                    ByVal Portes As Decimal,  _
                    ByVal CantidadMinima As Decimal,  _
                    ByVal PedidoMinimo As Decimal,  _
                    ByVal AvisosPedido As String,  _
                    ByVal ObservacionesPedido As String,  _
                    ByVal ObservacionesPreparacion As String,  _
                    ByVal ImporteSinPortes As Decimal,  _
                    ByVal DiaPago1 As Integer,  _
                    ByVal DiaPago2 As Integer,  _
                    ByVal DiaPago3 As Integer,  _
                    ByVal FormaPagoID As Integer,  _
                    ByVal CuentaContable As String,  _
                    ByVal TempIDProveedor As Integer,  _
                    ByVal TempEstado As String,  _
                    ByVal TempSector As String,  _
                    ByVal TempFormaPago As String,  _
                    ByVal FormaTarifaID As Integer,  _
                    ByVal IBAN As String,  _
                    ByVal SWIFT As String,  _
                    ByVal Param1 As String,  _
                    ByVal Param2 As String,  _
                    ByVal Param3 As String,  _
                    ByVal Param4 As String,  _
                    ByVal Param5 As String,  _
                    ByVal Param6 As String,  _
                    ByVal Param7 As String,  _
                    ByVal Param8 As String,  _
                    ByVal Param9 As String,  _
                    ByVal Param10 As String) As ProveedoresRow
            Dim rowProveedoresRow As ProveedoresRow = CType(Me.NewRow,ProveedoresRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, RazonSocial, NombreComercial, Direccion, CodPostal, Poblacion, Provincia, Pais, CIF, Telefono1, Telefono2, Movil, Fax, Web, EMail, FechaAlta, FechaBaja, CuentaBancaria, Contacto, Observaciones, EstadoID, SectorID, Portes, CantidadMinima, PedidoMinimo, AvisosPedido, ObservacionesPedido, ObservacionesPreparacion, ImporteSinPortes, DiaPago1, DiaPago2, DiaPago3, FormaPagoID, CuentaContable, TempIDProveedor, TempEstado, TempSector, TempFormaPago, FormaTarifaID, IBAN, SWIFT, Param1, Param2, Param3, Param4, Param5, Param6, Param7, Param8, Param9, Param10}
            rowProveedoresRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowProveedoresRow)
            Return rowProveedoresRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIDProveedor(ByVal IDProveedor As Integer) As ProveedoresRow
            Return CType(Me.Rows.Find(New Object() {IDProveedor}),ProveedoresRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ProveedoresDataTable = CType(MyBase.Clone,ProveedoresDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ProveedoresDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDProveedor = MyBase.Columns("IDProveedor")
            Me.columnRazonSocial = MyBase.Columns("RazonSocial")
            Me.columnNombreComercial = MyBase.Columns("NombreComercial")
            Me.columnDireccion = MyBase.Columns("Direccion")
            Me.columnCodPostal = MyBase.Columns("CodPostal")
            Me.columnPoblacion = MyBase.Columns("Poblacion")
            Me.columnProvincia = MyBase.Columns("Provincia")
            Me.columnPais = MyBase.Columns("Pais")
            Me.columnCIF = MyBase.Columns("CIF")
            Me.columnTelefono1 = MyBase.Columns("Telefono1")
            Me.columnTelefono2 = MyBase.Columns("Telefono2")
            Me.columnMovil = MyBase.Columns("Movil")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnWeb = MyBase.Columns("Web")
            Me.columnEMail = MyBase.Columns("EMail")
            Me.columnFechaAlta = MyBase.Columns("FechaAlta")
            Me.columnFechaBaja = MyBase.Columns("FechaBaja")
            Me.columnCuentaBancaria = MyBase.Columns("CuentaBancaria")
            Me.columnContacto = MyBase.Columns("Contacto")
            Me.columnObservaciones = MyBase.Columns("Observaciones")
            Me.columnEstadoID = MyBase.Columns("EstadoID")
            Me.columnSectorID = MyBase.Columns("SectorID")
            Me.columnPortes = MyBase.Columns("Portes")
            Me.columnCantidadMinima = MyBase.Columns("CantidadMinima")
            Me.columnPedidoMinimo = MyBase.Columns("PedidoMinimo")
            Me.columnAvisosPedido = MyBase.Columns("AvisosPedido")
            Me.columnObservacionesPedido = MyBase.Columns("ObservacionesPedido")
            Me.columnObservacionesPreparacion = MyBase.Columns("ObservacionesPreparacion")
            Me.columnImporteSinPortes = MyBase.Columns("ImporteSinPortes")
            Me.columnDiaPago1 = MyBase.Columns("DiaPago1")
            Me.columnDiaPago2 = MyBase.Columns("DiaPago2")
            Me.columnDiaPago3 = MyBase.Columns("DiaPago3")
            Me.columnFormaPagoID = MyBase.Columns("FormaPagoID")
            Me.columnCuentaContable = MyBase.Columns("CuentaContable")
            Me.columnTempIDProveedor = MyBase.Columns("TempIDProveedor")
            Me.columnTempEstado = MyBase.Columns("TempEstado")
            Me.columnTempSector = MyBase.Columns("TempSector")
            Me.columnTempFormaPago = MyBase.Columns("TempFormaPago")
            Me.columnFormaTarifaID = MyBase.Columns("FormaTarifaID")
            Me.columnIBAN = MyBase.Columns("IBAN")
            Me.columnSWIFT = MyBase.Columns("SWIFT")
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
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDProveedor = New Global.System.Data.DataColumn("IDProveedor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDProveedor)
            Me.columnRazonSocial = New Global.System.Data.DataColumn("RazonSocial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRazonSocial)
            Me.columnNombreComercial = New Global.System.Data.DataColumn("NombreComercial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreComercial)
            Me.columnDireccion = New Global.System.Data.DataColumn("Direccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion)
            Me.columnCodPostal = New Global.System.Data.DataColumn("CodPostal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodPostal)
            Me.columnPoblacion = New Global.System.Data.DataColumn("Poblacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoblacion)
            Me.columnProvincia = New Global.System.Data.DataColumn("Provincia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvincia)
            Me.columnPais = New Global.System.Data.DataColumn("Pais", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPais)
            Me.columnCIF = New Global.System.Data.DataColumn("CIF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCIF)
            Me.columnTelefono1 = New Global.System.Data.DataColumn("Telefono1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono1)
            Me.columnTelefono2 = New Global.System.Data.DataColumn("Telefono2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono2)
            Me.columnMovil = New Global.System.Data.DataColumn("Movil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMovil)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnWeb = New Global.System.Data.DataColumn("Web", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeb)
            Me.columnEMail = New Global.System.Data.DataColumn("EMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMail)
            Me.columnFechaAlta = New Global.System.Data.DataColumn("FechaAlta", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaAlta)
            Me.columnFechaBaja = New Global.System.Data.DataColumn("FechaBaja", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaBaja)
            Me.columnCuentaBancaria = New Global.System.Data.DataColumn("CuentaBancaria", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuentaBancaria)
            Me.columnContacto = New Global.System.Data.DataColumn("Contacto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContacto)
            Me.columnObservaciones = New Global.System.Data.DataColumn("Observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservaciones)
            Me.columnEstadoID = New Global.System.Data.DataColumn("EstadoID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstadoID)
            Me.columnSectorID = New Global.System.Data.DataColumn("SectorID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSectorID)
            Me.columnPortes = New Global.System.Data.DataColumn("Portes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPortes)
            Me.columnCantidadMinima = New Global.System.Data.DataColumn("CantidadMinima", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidadMinima)
            Me.columnPedidoMinimo = New Global.System.Data.DataColumn("PedidoMinimo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedidoMinimo)
            Me.columnAvisosPedido = New Global.System.Data.DataColumn("AvisosPedido", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvisosPedido)
            Me.columnObservacionesPedido = New Global.System.Data.DataColumn("ObservacionesPedido", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservacionesPedido)
            Me.columnObservacionesPreparacion = New Global.System.Data.DataColumn("ObservacionesPreparacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservacionesPreparacion)
            Me.columnImporteSinPortes = New Global.System.Data.DataColumn("ImporteSinPortes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteSinPortes)
            Me.columnDiaPago1 = New Global.System.Data.DataColumn("DiaPago1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiaPago1)
            Me.columnDiaPago2 = New Global.System.Data.DataColumn("DiaPago2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiaPago2)
            Me.columnDiaPago3 = New Global.System.Data.DataColumn("DiaPago3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiaPago3)
            Me.columnFormaPagoID = New Global.System.Data.DataColumn("FormaPagoID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaPagoID)
            Me.columnCuentaContable = New Global.System.Data.DataColumn("CuentaContable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuentaContable)
            Me.columnTempIDProveedor = New Global.System.Data.DataColumn("TempIDProveedor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempIDProveedor)
            Me.columnTempEstado = New Global.System.Data.DataColumn("TempEstado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempEstado)
            Me.columnTempSector = New Global.System.Data.DataColumn("TempSector", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempSector)
            Me.columnTempFormaPago = New Global.System.Data.DataColumn("TempFormaPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempFormaPago)
            Me.columnFormaTarifaID = New Global.System.Data.DataColumn("FormaTarifaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaTarifaID)
            Me.columnIBAN = New Global.System.Data.DataColumn("IBAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIBAN)
            Me.columnSWIFT = New Global.System.Data.DataColumn("SWIFT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSWIFT)
            Me.columnParam1 = New Global.System.Data.DataColumn("Param1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParam1)
            Me.columnParam2 = New Global.System.Data.DataColumn("Param2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParam2)
            Me.columnParam3 = New Global.System.Data.DataColumn("Param3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParam3)
            Me.columnParam4 = New Global.System.Data.DataColumn("Param4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParam4)
            Me.columnParam5 = New Global.System.Data.DataColumn("Param5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParam5)
            Me.columnParam6 = New Global.System.Data.DataColumn("Param6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParam6)
            Me.columnParam7 = New Global.System.Data.DataColumn("Param7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParam7)
            Me.columnParam8 = New Global.System.Data.DataColumn("Param8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParam8)
            Me.columnParam9 = New Global.System.Data.DataColumn("Param9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParam9)
            Me.columnParam10 = New Global.System.Data.DataColumn("Param10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParam10)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDProveedor}, true))
            Me.columnIDProveedor.AutoIncrement = true
            Me.columnIDProveedor.AutoIncrementSeed = -1
            Me.columnIDProveedor.AutoIncrementStep = -1
            Me.columnIDProveedor.AllowDBNull = false
            Me.columnIDProveedor.ReadOnly = true
            Me.columnIDProveedor.Unique = true
            Me.columnRazonSocial.MaxLength = 150
            Me.columnNombreComercial.MaxLength = 150
            Me.columnDireccion.MaxLength = 150
            Me.columnCodPostal.MaxLength = 25
            Me.columnPoblacion.MaxLength = 50
            Me.columnProvincia.MaxLength = 50
            Me.columnPais.MaxLength = 50
            Me.columnCIF.MaxLength = 25
            Me.columnTelefono1.MaxLength = 25
            Me.columnTelefono2.MaxLength = 25
            Me.columnMovil.MaxLength = 25
            Me.columnFax.MaxLength = 25
            Me.columnWeb.MaxLength = 150
            Me.columnEMail.MaxLength = 500
            Me.columnCuentaBancaria.MaxLength = 30
            Me.columnContacto.MaxLength = 150
            Me.columnObservaciones.MaxLength = 2147483647
            Me.columnEstadoID.AllowDBNull = false
            Me.columnAvisosPedido.MaxLength = 2147483647
            Me.columnObservacionesPedido.MaxLength = 2147483647
            Me.columnObservacionesPreparacion.MaxLength = 2147483647
            Me.columnFormaPagoID.AllowDBNull = false
            Me.columnCuentaContable.MaxLength = 15
            Me.columnIBAN.MaxLength = 4
            Me.columnSWIFT.MaxLength = 11
            Me.columnParam1.MaxLength = 250
            Me.columnParam2.MaxLength = 250
            Me.columnParam3.MaxLength = 250
            Me.columnParam4.MaxLength = 250
            Me.columnParam5.MaxLength = 250
            Me.columnParam6.MaxLength = 250
            Me.columnParam7.MaxLength = 250
            Me.columnParam8.MaxLength = 250
            Me.columnParam9.MaxLength = 250
            Me.columnParam10.MaxLength = 250
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewProveedoresRow() As ProveedoresRow
            Return CType(Me.NewRow,ProveedoresRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ProveedoresRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProveedoresRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ProveedoresRowChanged(Me, New ProveedoresRowChangeEvent(CType(e.Row,ProveedoresRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ProveedoresRowChanging(Me, New ProveedoresRowChangeEvent(CType(e.Row,ProveedoresRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ProveedoresRowDeleted(Me, New ProveedoresRowChangeEvent(CType(e.Row,ProveedoresRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ProveedoresRowDeleting(Me, New ProveedoresRowChangeEvent(CType(e.Row,ProveedoresRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveProveedoresRow(ByVal row As ProveedoresRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ProveedoresDS = New ProveedoresDS()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ProveedoresDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ProveedoresRow
        Inherits Global.System.Data.DataRow
        
        Private tableProveedores As ProveedoresDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProveedores = CType(Me.Table,ProveedoresDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDProveedor() As Integer
            Get
                Return CType(Me(Me.tableProveedores.IDProveedorColumn),Integer)
            End Get
            Set
                Me(Me.tableProveedores.IDProveedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RazonSocial() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.RazonSocialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RazonSocial' de la tabla 'Proveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.RazonSocialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreComercial() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.NombreComercialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreComercial' de la tabla 'Proveedores' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.NombreComercialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Direccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.DireccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Direccion' de la tabla 'Proveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.DireccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodPostal() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.CodPostalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodPostal' de la tabla 'Proveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.CodPostalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Poblacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.PoblacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Poblacion' de la tabla 'Proveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.PoblacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Provincia() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.ProvinciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Provincia' de la tabla 'Proveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.ProvinciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pais() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.PaisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Pais' de la tabla 'Proveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.PaisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CIF() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.CIFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CIF' de la tabla 'Proveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.CIFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Telefono1() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.Telefono1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Telefono1' de la tabla 'Proveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.Telefono1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Telefono2() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.Telefono2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Telefono2' de la tabla 'Proveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.Telefono2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Movil() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.MovilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Movil' de la tabla 'Proveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.MovilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Fax' de la tabla 'Proveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Web() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.WebColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Web' de la tabla 'Proveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.WebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMail() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.EMailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EMail' de la tabla 'Proveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.EMailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaAlta() As Date
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.FechaAltaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaAlta' de la tabla 'Proveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.FechaAltaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaBaja() As Date
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.FechaBajaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaBaja' de la tabla 'Proveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.FechaBajaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CuentaBancaria() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.CuentaBancariaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CuentaBancaria' de la tabla 'Proveedores' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.CuentaBancariaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contacto() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.ContactoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Contacto' de la tabla 'Proveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.ContactoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Observaciones() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.ObservacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Observaciones' de la tabla 'Proveedores' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.ObservacionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EstadoID() As Integer
            Get
                Return CType(Me(Me.tableProveedores.EstadoIDColumn),Integer)
            End Get
            Set
                Me(Me.tableProveedores.EstadoIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SectorID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.SectorIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SectorID' de la tabla 'Proveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.SectorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Portes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.PortesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Portes' de la tabla 'Proveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.PortesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CantidadMinima() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.CantidadMinimaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CantidadMinima' de la tabla 'Proveedores' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.CantidadMinimaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PedidoMinimo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.PedidoMinimoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PedidoMinimo' de la tabla 'Proveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.PedidoMinimoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AvisosPedido() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.AvisosPedidoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AvisosPedido' de la tabla 'Proveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.AvisosPedidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObservacionesPedido() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.ObservacionesPedidoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ObservacionesPedido' de la tabla 'Proveedores' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.ObservacionesPedidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObservacionesPreparacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.ObservacionesPreparacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ObservacionesPreparacion' de la tabla 'Proveedores' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.ObservacionesPreparacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImporteSinPortes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.ImporteSinPortesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImporteSinPortes' de la tabla 'Proveedores' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.ImporteSinPortesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DiaPago1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.DiaPago1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DiaPago1' de la tabla 'Proveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.DiaPago1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DiaPago2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.DiaPago2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DiaPago2' de la tabla 'Proveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.DiaPago2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DiaPago3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.DiaPago3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DiaPago3' de la tabla 'Proveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.DiaPago3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FormaPagoID() As Integer
            Get
                Return CType(Me(Me.tableProveedores.FormaPagoIDColumn),Integer)
            End Get
            Set
                Me(Me.tableProveedores.FormaPagoIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CuentaContable() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.CuentaContableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CuentaContable' de la tabla 'Proveedores' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.CuentaContableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempIDProveedor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.TempIDProveedorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempIDProveedor' de la tabla 'Proveedores' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.TempIDProveedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempEstado() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.TempEstadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempEstado' de la tabla 'Proveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.TempEstadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempSector() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.TempSectorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempSector' de la tabla 'Proveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.TempSectorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempFormaPago() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.TempFormaPagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempFormaPago' de la tabla 'Proveedores' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.TempFormaPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FormaTarifaID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.FormaTarifaIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FormaTarifaID' de la tabla 'Proveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.FormaTarifaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IBAN() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.IBANColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IBAN' de la tabla 'Proveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.IBANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SWIFT() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.SWIFTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SWIFT' de la tabla 'Proveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.SWIFTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Param1() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.Param1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param1' de la tabla 'Proveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.Param1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Param2() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.Param2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param2' de la tabla 'Proveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.Param2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Param3() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.Param3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param3' de la tabla 'Proveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.Param3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Param4() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.Param4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param4' de la tabla 'Proveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.Param4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Param5() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.Param5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param5' de la tabla 'Proveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.Param5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Param6() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.Param6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param6' de la tabla 'Proveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.Param6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Param7() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.Param7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param7' de la tabla 'Proveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.Param7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Param8() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.Param8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param8' de la tabla 'Proveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.Param8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Param9() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.Param9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param9' de la tabla 'Proveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.Param9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Param10() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.Param10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param10' de la tabla 'Proveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.Param10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRazonSocialNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.RazonSocialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRazonSocialNull()
            Me(Me.tableProveedores.RazonSocialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreComercialNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.NombreComercialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreComercialNull()
            Me(Me.tableProveedores.NombreComercialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDireccionNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.DireccionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDireccionNull()
            Me(Me.tableProveedores.DireccionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodPostalNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.CodPostalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodPostalNull()
            Me(Me.tableProveedores.CodPostalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPoblacionNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.PoblacionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPoblacionNull()
            Me(Me.tableProveedores.PoblacionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProvinciaNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.ProvinciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProvinciaNull()
            Me(Me.tableProveedores.ProvinciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaisNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.PaisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaisNull()
            Me(Me.tableProveedores.PaisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCIFNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.CIFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCIFNull()
            Me(Me.tableProveedores.CIFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelefono1Null() As Boolean
            Return Me.IsNull(Me.tableProveedores.Telefono1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelefono1Null()
            Me(Me.tableProveedores.Telefono1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelefono2Null() As Boolean
            Return Me.IsNull(Me.tableProveedores.Telefono2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelefono2Null()
            Me(Me.tableProveedores.Telefono2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMovilNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.MovilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMovilNull()
            Me(Me.tableProveedores.MovilColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaxNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.FaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaxNull()
            Me(Me.tableProveedores.FaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWebNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.WebColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWebNull()
            Me(Me.tableProveedores.WebColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMailNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.EMailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMailNull()
            Me(Me.tableProveedores.EMailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaAltaNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.FechaAltaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaAltaNull()
            Me(Me.tableProveedores.FechaAltaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaBajaNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.FechaBajaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaBajaNull()
            Me(Me.tableProveedores.FechaBajaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCuentaBancariaNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.CuentaBancariaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCuentaBancariaNull()
            Me(Me.tableProveedores.CuentaBancariaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactoNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.ContactoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactoNull()
            Me(Me.tableProveedores.ContactoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObservacionesNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.ObservacionesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObservacionesNull()
            Me(Me.tableProveedores.ObservacionesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSectorIDNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.SectorIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSectorIDNull()
            Me(Me.tableProveedores.SectorIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPortesNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.PortesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPortesNull()
            Me(Me.tableProveedores.PortesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCantidadMinimaNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.CantidadMinimaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCantidadMinimaNull()
            Me(Me.tableProveedores.CantidadMinimaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPedidoMinimoNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.PedidoMinimoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPedidoMinimoNull()
            Me(Me.tableProveedores.PedidoMinimoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAvisosPedidoNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.AvisosPedidoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAvisosPedidoNull()
            Me(Me.tableProveedores.AvisosPedidoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObservacionesPedidoNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.ObservacionesPedidoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObservacionesPedidoNull()
            Me(Me.tableProveedores.ObservacionesPedidoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObservacionesPreparacionNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.ObservacionesPreparacionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObservacionesPreparacionNull()
            Me(Me.tableProveedores.ObservacionesPreparacionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImporteSinPortesNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.ImporteSinPortesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImporteSinPortesNull()
            Me(Me.tableProveedores.ImporteSinPortesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiaPago1Null() As Boolean
            Return Me.IsNull(Me.tableProveedores.DiaPago1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiaPago1Null()
            Me(Me.tableProveedores.DiaPago1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiaPago2Null() As Boolean
            Return Me.IsNull(Me.tableProveedores.DiaPago2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiaPago2Null()
            Me(Me.tableProveedores.DiaPago2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiaPago3Null() As Boolean
            Return Me.IsNull(Me.tableProveedores.DiaPago3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiaPago3Null()
            Me(Me.tableProveedores.DiaPago3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCuentaContableNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.CuentaContableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCuentaContableNull()
            Me(Me.tableProveedores.CuentaContableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempIDProveedorNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.TempIDProveedorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempIDProveedorNull()
            Me(Me.tableProveedores.TempIDProveedorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempEstadoNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.TempEstadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempEstadoNull()
            Me(Me.tableProveedores.TempEstadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempSectorNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.TempSectorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempSectorNull()
            Me(Me.tableProveedores.TempSectorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempFormaPagoNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.TempFormaPagoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempFormaPagoNull()
            Me(Me.tableProveedores.TempFormaPagoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFormaTarifaIDNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.FormaTarifaIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFormaTarifaIDNull()
            Me(Me.tableProveedores.FormaTarifaIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIBANNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.IBANColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIBANNull()
            Me(Me.tableProveedores.IBANColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSWIFTNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.SWIFTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSWIFTNull()
            Me(Me.tableProveedores.SWIFTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParam1Null() As Boolean
            Return Me.IsNull(Me.tableProveedores.Param1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParam1Null()
            Me(Me.tableProveedores.Param1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParam2Null() As Boolean
            Return Me.IsNull(Me.tableProveedores.Param2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParam2Null()
            Me(Me.tableProveedores.Param2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParam3Null() As Boolean
            Return Me.IsNull(Me.tableProveedores.Param3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParam3Null()
            Me(Me.tableProveedores.Param3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParam4Null() As Boolean
            Return Me.IsNull(Me.tableProveedores.Param4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParam4Null()
            Me(Me.tableProveedores.Param4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParam5Null() As Boolean
            Return Me.IsNull(Me.tableProveedores.Param5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParam5Null()
            Me(Me.tableProveedores.Param5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParam6Null() As Boolean
            Return Me.IsNull(Me.tableProveedores.Param6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParam6Null()
            Me(Me.tableProveedores.Param6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParam7Null() As Boolean
            Return Me.IsNull(Me.tableProveedores.Param7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParam7Null()
            Me(Me.tableProveedores.Param7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParam8Null() As Boolean
            Return Me.IsNull(Me.tableProveedores.Param8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParam8Null()
            Me(Me.tableProveedores.Param8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParam9Null() As Boolean
            Return Me.IsNull(Me.tableProveedores.Param9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParam9Null()
            Me(Me.tableProveedores.Param9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParam10Null() As Boolean
            Return Me.IsNull(Me.tableProveedores.Param10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParam10Null()
            Me(Me.tableProveedores.Param10Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ProveedoresRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ProveedoresRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ProveedoresRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ProveedoresRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Public Delegate Sub ProveedoresRowChangeEventHandler(ByVal sender As Object, ByVal e As ProveedoresRowChangeEvent)
End Class
