Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ClientesDS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ClientesDS
    Inherits Global.System.Data.DataSet
    Implements IMantenimiento, IReglas
    
    Private tableClientes As ClientesDataTable
    
    Private tableClientes_Direcciones As Clientes_DireccionesDataTable
    
    Private relationFK_Clientes_Direcciones_Clientes As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("Clientes")) Is Nothing) Then
                MyBase.Tables.Add(New ClientesDataTable(ds.Tables("Clientes")))
            End If
            If (Not (ds.Tables("Clientes_Direcciones")) Is Nothing) Then
                MyBase.Tables.Add(New Clientes_DireccionesDataTable(ds.Tables("Clientes_Direcciones")))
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
    Public ReadOnly Property Clientes() As ClientesDataTable
        Get
            Return Me.tableClientes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Clientes_Direcciones() As Clientes_DireccionesDataTable
        Get
            Return Me.tableClientes_Direcciones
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
        Dim cln As ClientesDS = CType(MyBase.Clone,ClientesDS)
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
            If (Not (ds.Tables("Clientes")) Is Nothing) Then
                MyBase.Tables.Add(New ClientesDataTable(ds.Tables("Clientes")))
            End If
            If (Not (ds.Tables("Clientes_Direcciones")) Is Nothing) Then
                MyBase.Tables.Add(New Clientes_DireccionesDataTable(ds.Tables("Clientes_Direcciones")))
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
    Friend Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars(ByVal initTable As Boolean)
        Me.tableClientes = CType(MyBase.Tables("Clientes"),ClientesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClientes) Is Nothing) Then
                Me.tableClientes.InitVars
            End If
        End If
        Me.tableClientes_Direcciones = CType(MyBase.Tables("Clientes_Direcciones"),Clientes_DireccionesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClientes_Direcciones) Is Nothing) Then
                Me.tableClientes_Direcciones.InitVars
            End If
        End If
        Me.relationFK_Clientes_Direcciones_Clientes = Me.Relations("FK_Clientes_Direcciones_Clientes")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "ClientesDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ClientesDS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableClientes = New ClientesDataTable()
        MyBase.Tables.Add(Me.tableClientes)
        Me.tableClientes_Direcciones = New Clientes_DireccionesDataTable()
        MyBase.Tables.Add(Me.tableClientes_Direcciones)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Clientes_Direcciones_Clientes", New Global.System.Data.DataColumn() {Me.tableClientes.IDClienteColumn}, New Global.System.Data.DataColumn() {Me.tableClientes_Direcciones.ClienteIDColumn})
        Me.tableClientes_Direcciones.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Clientes_Direcciones_Clientes = New Global.System.Data.DataRelation("FK_Clientes_Direcciones_Clientes", New Global.System.Data.DataColumn() {Me.tableClientes.IDClienteColumn}, New Global.System.Data.DataColumn() {Me.tableClientes_Direcciones.ClienteIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Clientes_Direcciones_Clientes)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeClientes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeClientes_Direcciones() As Boolean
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
        Dim ds As ClientesDS = New ClientesDS()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    Private WithEvents _Clientes As ClientesDataTable
    
    Private WithEvents _ClientesDirecciones As Clientes_DireccionesDataTable
    
    Private taClientes As ClientesDSTableAdapters.ClientesTableAdapter
    
    Private taClientesDirecciones As ClientesDSTableAdapters.Clientes_DireccionesTableAdapter
    
    Private _ColumnasMantenimiento As ArrayList
    
    Private _TablaMantenimiento As DataTable
    
    Private _ColumnaOrdenacion As String
    
    Private _TipoOrdenacionColumna As IMantenimiento.TipoOrdenacion
    
    Private _ColumnaDevolver As String
    
    Private _CampoCabecera As String
    
    Private _ColumnaAgrupacion As String
    
    Private iEventos As Integer = 0
    
    Private Sub ClientesDS_Initialized(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Initialized
        Me.taClientes = New ClientesDSTableAdapters.ClientesTableAdapter()
        Me.taClientesDirecciones = New ClientesDSTableAdapters.Clientes_DireccionesTableAdapter()
        Me._Clientes = Me.Clientes
        Me._ClientesDirecciones = Me.Clientes_Direcciones
        Me._TablaMantenimiento = Me.Clientes
        Me._ColumnaDevolver = Me.Clientes.IDClienteColumn.ColumnName
        Me._CampoCabecera = Me.Clientes.IDClienteColumn.ColumnName
        Me._ColumnaAgrupacion = String.Empty

        Me.Clientes.IDClienteColumn.Caption = "Nº Cliente"
        Me.Clientes.RazonSocialColumn.Caption = "Razón Social"
        Me.Clientes.NombreComercialColumn.Caption = "Nombre Comercial"
        Me.Clientes.CIFColumn.Caption = "CIF"

        Me.Clientes_Direcciones.DireccionColumn.Caption = "Dirección"
        Me.Clientes_Direcciones.PoblacionColumn.Caption = "Población"
        Me.Clientes_Direcciones.CodPostalColumn.Caption = "Cod. Postal"
        Me.Clientes_Direcciones.Telefono1Column.Caption = "Teléfono 1"
        Me.Clientes_Direcciones.Telefono2Column.Caption = "Teléfono 2"
        Me.Clientes_Direcciones.MovilColumn.Caption = "Movil"
        Me.Clientes_Direcciones.WebColumn.Caption = "Web"
        Me.Clientes_Direcciones.EMailColumn.Caption = "E-Mail"
        Me.Clientes_Direcciones.FaxColumn.Caption = "Fax"

        Me.Clientes.FechaAltaColumn.Caption = "Fecha Alta"
        Me.Clientes.CuentaBancariaColumn.Caption = "Cta. Bancaria"
        Me.Clientes.FechaBajaColumn.Caption = "Fecha Baja"
        Me.Clientes.ContactoColumn.Caption = "Contacto"
        Me.Clientes.ObservacionesColumn.Caption = "Observaciones"
        Me.Clientes.AvisosPedidoColumn.Caption = "Av. Pedido"
        Me.Clientes.AvisosPreparacionColumn.Caption = "Av. Preparación"
        Me.Clientes.AvisosVentasColumn.Caption = "Av. Ventas"
        Me.Clientes.ObservacionesPedidoColumn.Caption = "Obs. Pedido"
        Me.Clientes.ObservacionesPreparacionColumn.Caption = "Obs. Preparación"
        Me.Clientes.ObservacionesVentasColumn.Caption = "Obs. Ventas"
        Me.Clientes.ImporteSinPortesColumn.Caption = "Imp. Sin Portes"
        Me.Clientes.DiaPago1Column.Caption = "Día Pago 1"
        Me.Clientes.DiaPago2Column.Caption = "Día Pago 2"
        Me.Clientes.DiaPago3Column.Caption = "Día Pago 3"

        Me.Clientes.TempEstadoColumn.Caption = "Estado"
        Me.Clientes.TempZonaVentasColumn.Caption = "Zona Ventas"
        Me.Clientes.TempSectorColumn.Caption = "Sector"
        Me.Clientes.TempFormaPagoColumn.Caption = "Forma Pago"
        Me.Clientes.TempAgenteColumn.Caption = "Agente"
        Me.Clientes.CuentaContableColumn.Caption = "Cta. Contable"
        Me.Clientes.ClienteSinIvaColumn.Caption = "Sin IVA"

        Me.Clientes.TempDireccionColumn.Caption = "Dirección"
        Me.Clientes.TempCodPostalColumn.Caption = "Cod. Postal"
        Me.Clientes.TempPoblacionColumn.Caption = "Población"
        Me.Clientes.TempProvinciaColumn.Caption = "Provincia"
        Me.Clientes.TempPaisColumn.Caption = "Pais"
        Me.Clientes.TempTelefono1Column.Caption = "Telefono 1"
        Me.Clientes.TempTelefono2Column.Caption = "Telefono 2"
        Me.Clientes.TempMovilColumn.Caption = "Movil"
        Me.Clientes.TempFaxColumn.Caption = "Fax"
        Me.Clientes.TempEMailColumn.Caption = "Email"
        Me.Clientes.TempWebColumn.Caption = "Web"

        Me.Clientes.CodigoMandatoColumn.Caption = "Cod. Mandato"
        Me.Clientes.FechaMandatoColumn.Caption = "Fecha Mandato"

        Me.taClientes.Connection.ConnectionString = Comun.CadenaConexion
        Me.taClientesDirecciones.Connection.ConnectionString = Comun.CadenaConexion

        Me.taClientes.ClearBeforeFill = False
    End Sub

    Public Sub CargarColumnasMantenimiento()
        Try
            Me.Clientes.Param1Column.Caption = ParametrizablesDS.DameTextoShared(EnumCamposParam.CClientes, 1)
            Me.Clientes.Param2Column.Caption = ParametrizablesDS.DameTextoShared(EnumCamposParam.CClientes, 2)
            Me.Clientes.Param3Column.Caption = ParametrizablesDS.DameTextoShared(EnumCamposParam.CClientes, 3)
            Me.Clientes.Param4Column.Caption = ParametrizablesDS.DameTextoShared(EnumCamposParam.CClientes, 4)
            Me.Clientes.Param5Column.Caption = ParametrizablesDS.DameTextoShared(EnumCamposParam.CClientes, 5)
            Me.Clientes.Param6Column.Caption = ParametrizablesDS.DameTextoShared(EnumCamposParam.CClientes, 6)
            Me.Clientes.Param7Column.Caption = ParametrizablesDS.DameTextoShared(EnumCamposParam.CClientes, 7)
            Me.Clientes.Param8Column.Caption = ParametrizablesDS.DameTextoShared(EnumCamposParam.CClientes, 8)
            Me.Clientes.Param9Column.Caption = ParametrizablesDS.DameTextoShared(EnumCamposParam.CClientes, 9)
            Me.Clientes.Param10Column.Caption = ParametrizablesDS.DameTextoShared(EnumCamposParam.CClientes, 10)

            If IsNothing(_ColumnasMantenimiento) Then
                Me._ColumnasMantenimiento = ColumnasMantenimientoDS.DameColumnasMantenimiento(EnumMantenimiento.ClientesMantto)
                Me._ColumnaOrdenacion = ColumnasMantenimientoDS.DameColumnaOrden(EnumMantenimiento.ClientesMantto)
                Select Case ColumnasMantenimientoDS.DameOrdenColumna(EnumMantenimiento.ClientesMantto, Me._ColumnaOrdenacion)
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

    Public Sub ActualizarMantenimiento() Implements IMantenimiento.ActualizarMantenimiento
        'Nothing to do
    End Sub

    Public Property ColumnasMantenimiento() As ArrayList Implements IMantenimiento.ColumnasMantenimiento
        Get
            Return Me._ColumnasMantenimiento
        End Get
        Set(ByVal value As ArrayList)
            Me._ColumnasMantenimiento = value
        End Set
    End Property

    Public Property TablaMantenimiento() As DataTable Implements IMantenimiento.TablaMantenimiento
        Get
            Return Me._TablaMantenimiento
        End Get
        Set(ByVal value As DataTable)
            Me._TablaMantenimiento = value
        End Set
    End Property

    Public Property ColumnaOrdenacion() As String Implements IMantenimiento.ColumnaOrdenacion
        Get
            Return Me._ColumnaOrdenacion
        End Get
        Set(ByVal value As String)
            Me._ColumnaOrdenacion = value
        End Set
    End Property

    Public Property TipoOrdenacionColumna() As IMantenimiento.TipoOrdenacion Implements IMantenimiento.TipoOrdenacionColumna
        Get
            Return Me._TipoOrdenacionColumna
        End Get
        Set(ByVal value As IMantenimiento.TipoOrdenacion)
            Me._TipoOrdenacionColumna = value
        End Set
    End Property

    Public Property ColumnaDevolver() As String Implements IMantenimiento.ColumnaDevolver
        Get
            Return Me._ColumnaDevolver
        End Get
        Set(ByVal value As String)
            Me._ColumnaDevolver = value
        End Set
    End Property

    Public Property ColumnaAgrupacion() As String Implements IMantenimiento.ColumnaAgrupacion
        Get
            Return Me._ColumnaAgrupacion
        End Get
        Set(ByVal value As String)
            Me._ColumnaAgrupacion = value
        End Set
    End Property

    Public Function Cargar(ByVal IDCliente As Integer) As Integer
        Try
            Dim al As New ArrayList()

            al.Add(IDCliente)
            Return Cargar(al)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Function Cargar(ByVal ID As ArrayList) As Integer Implements IReglas.Cargar
        Dim CommandtextClientes As String = Me.taClientes.daClientes.SelectCommand.CommandText
        Dim CommandTextDirecciones As String = Me.taClientesDirecciones.daClientesDirecciones.SelectCommand.CommandText

        Try
            Me.QuitarEventos()
            Me.Clear()

            If ID.Count > 0 Then
                Me.taClientes.daClientes.SelectCommand.CommandText = CommandtextClientes & " WHERE IDCliente IN (" & Comun.ArrayListToString(ID) & ")"
                Me.taClientesDirecciones.daClientesDirecciones.SelectCommand.CommandText = CommandTextDirecciones & " WHERE ClienteID IN (" & Comun.ArrayListToString(ID) & ")"
                Me.taClientes.Fill(Clientes)
                Me.taClientesDirecciones.Fill(Me.Clientes_Direcciones)
            End If

            Return Me.Clientes.Count
        Catch ex As Exception
            Throw ex
        Finally
            Me.PonerEventos()
            Me.taClientes.daClientes.SelectCommand.CommandText = CommandtextClientes
            Me.taClientesDirecciones.daClientesDirecciones.SelectCommand.CommandText = CommandTextDirecciones
        End Try
    End Function

    Public Function Cargar(Optional ByVal Filtro As String = "") As Integer
        Dim CommandtextClientes As String = Me.taClientes.daClientes.SelectCommand.CommandText
        Dim CommandTextDirecciones As String = Me.taClientesDirecciones.daClientesDirecciones.SelectCommand.CommandText

        Try
            Me.QuitarEventos()
            Me.Clear()

            If Trim(Filtro) <> String.Empty Then
                Me.taClientes.daClientes.SelectCommand.CommandText = CommandtextClientes & " WHERE " & Filtro
                Me.taClientesDirecciones.daClientesDirecciones.SelectCommand.CommandText = CommandTextDirecciones & " WHERE ClienteID IN (SELECT IDCliente FROM Clientes WHERE " & Filtro & ")"
            End If

            Me.taClientes.Fill(Clientes)
            Me.taClientesDirecciones.Fill(Me.Clientes_Direcciones)

            Return Me.Clientes.Count
        Catch ex As Exception
            Throw ex
        Finally
            Me.PonerEventos()
            Me.taClientes.daClientes.SelectCommand.CommandText = CommandtextClientes
            Me.taClientesDirecciones.daClientesDirecciones.SelectCommand.CommandText = CommandTextDirecciones
        End Try
    End Function

    Public Function CargarMantenimiento() As Integer
        Try
            Me.CargarColumnasMantenimiento()
            Me.QuitarEventos()
            Me.Clear()

            Select Case Me.TablaMantenimiento.TableName
                Case Me.Clientes.TableName
                    Me.taClientes.CargarMantenimiento(Me.Clientes)
                    Me.Clientes.AcceptChanges()
                    CargarMantenimiento = Me.Clientes.Count
            End Select
        Catch ex As Exception
            Throw ex
        Finally
            Me.PonerEventos()
        End Try
    End Function

    Public Function CargarMantenimientoDirecciones(ByVal IDCliente As Integer) As Integer
        Try
            Me._ColumnasMantenimiento = New ArrayList()
            Me._ColumnasMantenimiento.Add(Me.Clientes_Direcciones.DireccionColumn.ColumnName)
            Me._ColumnasMantenimiento.Add(Me.Clientes_Direcciones.PoblacionColumn.ColumnName)
            Me._ColumnasMantenimiento.Add(Me.Clientes_Direcciones.ProvinciaColumn.ColumnName)
            Me._ColumnasMantenimiento.Add(Me.Clientes_Direcciones.CodPostalColumn.ColumnName)
            Me._ColumnasMantenimiento.Add(Me.Clientes_Direcciones.PaisColumn.ColumnName)
            Me._ColumnasMantenimiento.Add(Me.Clientes_Direcciones.Telefono1Column.ColumnName)
            Me._ColumnasMantenimiento.Add(Me.Clientes_Direcciones.MovilColumn.ColumnName)
            Me._ColumnasMantenimiento.Add(Me.Clientes_Direcciones.EMailColumn.ColumnName)
            Me._ColumnasMantenimiento.Add(Me.Clientes_Direcciones.PredeterminadaColumn.ColumnName)

            Me._TablaMantenimiento = Me.Clientes_Direcciones
            Me._ColumnaOrdenacion = Me.Clientes_Direcciones.PredeterminadaColumn.ColumnName
            Me._TipoOrdenacionColumna = IMantenimiento.TipoOrdenacion.Ascendente
            Me._ColumnaDevolver = Clientes_Direcciones.IDClienteDireccionColumn.ColumnName

            Me.QuitarEventos()
            Me.Clear()

            CargarMantenimientoDirecciones = Me.Cargar(IDCliente)
        Catch ex As Exception
            Throw ex
        Finally
            Me.PonerEventos()
        End Try
    End Function

    Public Sub AñadeCliente(ByVal IDCliente As Integer)
        Dim al As ArrayList

        Try
            al = New ArrayList()

            al.Add(IDCliente)

            Me.AñadeCliente(al)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Public Sub AñadeCliente(ByVal ID As ArrayList)
        Dim CommandtextClientes As String = Me.taClientes.daClientes.SelectCommand.CommandText

        Try
            If ID.Count > 0 Then
                Me.taClientes.daClientes.SelectCommand.CommandText = CommandtextClientes & " WHERE IDCliente IN (" & Comun.ArrayListToString(ID) & ")"
                Me.taClientes.Fill(Me.Clientes)
            End If
        Catch ex As Exception
            Throw ex
        Finally
            Me.taClientes.daClientes.SelectCommand.CommandText = CommandtextClientes
        End Try
    End Sub

    Public Function Nuevo() As Integer
        Try
            Me.QuitarEventos()
            Dim row As ClientesRow = Me.Clientes.NewClientesRow()

            row.EstadoID = EstadoDS.DameID("Alta")
            row.ImporteSinPortes = EmpresaDS.DameImporteSinPortes()
            row.Portes = EmpresaDS.DamePortes()
            row.RecargoEquivalencia = False
            row.FormaPagoID = Comun.dameFormaPagoPredeterminadaClientes()
            row.LogoEmpresaID = 1


            Me.Clientes.AddClientesRow(row)

            Dim rowCliDire As Clientes_DireccionesRow = Me.Clientes_Direcciones.NewClientes_DireccionesRow()

            rowCliDire.ClienteID = row.IDCliente
            rowCliDire.Predeterminada = True

            Me.Clientes_Direcciones.AddClientes_DireccionesRow(rowCliDire)

            Return row.IDCliente
        Catch ex As Exception
            Throw ex
        Finally
            Me.PonerEventos()
        End Try
    End Function

    Public Function NuevaDireccion(ByVal IDCliente As Integer) As Integer
        Try
            Me.QuitarEventos()
            Dim row As Clientes_DireccionesRow = Me.Clientes_Direcciones.NewClientes_DireccionesRow()

            row.ClienteID = IDCliente
           
            Me.Clientes_Direcciones.AddClientes_DireccionesRow(row)

            Return row.IDClienteDireccion
        Catch ex As Exception
            Throw ex
        Finally
            Me.PonerEventos()
        End Try
    End Function

    Public Function Guardar() As Integer Implements IReglas.Guardar
        Try
            Using tr As New TransaccionAGI
                Guardar = Actualizar(CType(-1, DataViewRowState))
                Me.ActualizaInfoMandatoNuevos()

                tr.Complete()
            End Using
        Catch ex As Exception
            Throw ex
        End Try
    End Function
End Class
