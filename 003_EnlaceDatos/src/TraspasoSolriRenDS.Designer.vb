'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("TraspasoSolriRenDS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class TraspasoSolriRenDS
    Inherits Global.System.Data.DataSet
    
    Private tabletClientes As tClientesDataTable
    
    Private tabletClientesAux As tClientesAuxDataTable
    
    Private tabletProveedores As tProveedoresDataTable
    
    Private tabletProveedoresAux As tProveedoresAuxDataTable
    
    Private tabletFamilias As tFamiliasDataTable
    
    Private tabletSubfamilias As tSubfamiliasDataTable
    
    Private tabletArticulos As tArticulosDataTable
    
    Private tabletArticulosTarifas As tArticulosTarifasDataTable
    
    Private tabletAgentes As tAgentesDataTable
    
    Private tabletFormasPago As tFormasPagoDataTable
    
    Private tabletSectorActividad As tSectorActividadDataTable
    
    Private tabletZonaVentas As tZonaVentasDataTable
    
    Private tabletAlmacenUbiLote As tAlmacenUbiLoteDataTable
    
    Private tabletTarifas As tTarifasDataTable
    
    Private tabletClientesTarifas As tClientesTarifasDataTable
    
    Private tabletCliCondicion As tCliCondicionDataTable
    
    Private tabletCliOfertas As tCliOfertasDataTable
    
    Private tabletProOfertas As tProOfertasDataTable
    
    Private tabletProCondicion As tProCondicionDataTable
    
    Private tabletArticulosCodigoBarras As tArticulosCodigoBarrasDataTable
    
    Private tabletCliDirEnvio As tCliDirEnvioDataTable
    
    Private relationFK_tClientesAux_tClientes As Global.System.Data.DataRelation
    
    Private relationFK_tProveedoresAux_tProveedores As Global.System.Data.DataRelation
    
    Private relationFK_tSubfamilias_tFamilias As Global.System.Data.DataRelation
    
    Private relationFK_tArticulosTarifas_tArticulos As Global.System.Data.DataRelation
    
    Private relationtArticulos_tArticulosCodigoBarras As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("tClientes")) Is Nothing) Then
                MyBase.Tables.Add(New tClientesDataTable(ds.Tables("tClientes")))
            End If
            If (Not (ds.Tables("tClientesAux")) Is Nothing) Then
                MyBase.Tables.Add(New tClientesAuxDataTable(ds.Tables("tClientesAux")))
            End If
            If (Not (ds.Tables("tProveedores")) Is Nothing) Then
                MyBase.Tables.Add(New tProveedoresDataTable(ds.Tables("tProveedores")))
            End If
            If (Not (ds.Tables("tProveedoresAux")) Is Nothing) Then
                MyBase.Tables.Add(New tProveedoresAuxDataTable(ds.Tables("tProveedoresAux")))
            End If
            If (Not (ds.Tables("tFamilias")) Is Nothing) Then
                MyBase.Tables.Add(New tFamiliasDataTable(ds.Tables("tFamilias")))
            End If
            If (Not (ds.Tables("tSubfamilias")) Is Nothing) Then
                MyBase.Tables.Add(New tSubfamiliasDataTable(ds.Tables("tSubfamilias")))
            End If
            If (Not (ds.Tables("tArticulos")) Is Nothing) Then
                MyBase.Tables.Add(New tArticulosDataTable(ds.Tables("tArticulos")))
            End If
            If (Not (ds.Tables("tArticulosTarifas")) Is Nothing) Then
                MyBase.Tables.Add(New tArticulosTarifasDataTable(ds.Tables("tArticulosTarifas")))
            End If
            If (Not (ds.Tables("tAgentes")) Is Nothing) Then
                MyBase.Tables.Add(New tAgentesDataTable(ds.Tables("tAgentes")))
            End If
            If (Not (ds.Tables("tFormasPago")) Is Nothing) Then
                MyBase.Tables.Add(New tFormasPagoDataTable(ds.Tables("tFormasPago")))
            End If
            If (Not (ds.Tables("tSectorActividad")) Is Nothing) Then
                MyBase.Tables.Add(New tSectorActividadDataTable(ds.Tables("tSectorActividad")))
            End If
            If (Not (ds.Tables("tZonaVentas")) Is Nothing) Then
                MyBase.Tables.Add(New tZonaVentasDataTable(ds.Tables("tZonaVentas")))
            End If
            If (Not (ds.Tables("tAlmacenUbiLote")) Is Nothing) Then
                MyBase.Tables.Add(New tAlmacenUbiLoteDataTable(ds.Tables("tAlmacenUbiLote")))
            End If
            If (Not (ds.Tables("tTarifas")) Is Nothing) Then
                MyBase.Tables.Add(New tTarifasDataTable(ds.Tables("tTarifas")))
            End If
            If (Not (ds.Tables("tClientesTarifas")) Is Nothing) Then
                MyBase.Tables.Add(New tClientesTarifasDataTable(ds.Tables("tClientesTarifas")))
            End If
            If (Not (ds.Tables("tCliCondicion")) Is Nothing) Then
                MyBase.Tables.Add(New tCliCondicionDataTable(ds.Tables("tCliCondicion")))
            End If
            If (Not (ds.Tables("tCliOfertas")) Is Nothing) Then
                MyBase.Tables.Add(New tCliOfertasDataTable(ds.Tables("tCliOfertas")))
            End If
            If (Not (ds.Tables("tProOfertas")) Is Nothing) Then
                MyBase.Tables.Add(New tProOfertasDataTable(ds.Tables("tProOfertas")))
            End If
            If (Not (ds.Tables("tProCondicion")) Is Nothing) Then
                MyBase.Tables.Add(New tProCondicionDataTable(ds.Tables("tProCondicion")))
            End If
            If (Not (ds.Tables("tArticulosCodigoBarras")) Is Nothing) Then
                MyBase.Tables.Add(New tArticulosCodigoBarrasDataTable(ds.Tables("tArticulosCodigoBarras")))
            End If
            If (Not (ds.Tables("tCliDirEnvio")) Is Nothing) Then
                MyBase.Tables.Add(New tCliDirEnvioDataTable(ds.Tables("tCliDirEnvio")))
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
    Public ReadOnly Property tClientes() As tClientesDataTable
        Get
            Return Me.tabletClientes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tClientesAux() As tClientesAuxDataTable
        Get
            Return Me.tabletClientesAux
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tProveedores() As tProveedoresDataTable
        Get
            Return Me.tabletProveedores
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tProveedoresAux() As tProveedoresAuxDataTable
        Get
            Return Me.tabletProveedoresAux
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tFamilias() As tFamiliasDataTable
        Get
            Return Me.tabletFamilias
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tSubfamilias() As tSubfamiliasDataTable
        Get
            Return Me.tabletSubfamilias
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tArticulos() As tArticulosDataTable
        Get
            Return Me.tabletArticulos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tArticulosTarifas() As tArticulosTarifasDataTable
        Get
            Return Me.tabletArticulosTarifas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tAgentes() As tAgentesDataTable
        Get
            Return Me.tabletAgentes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tFormasPago() As tFormasPagoDataTable
        Get
            Return Me.tabletFormasPago
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tSectorActividad() As tSectorActividadDataTable
        Get
            Return Me.tabletSectorActividad
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tZonaVentas() As tZonaVentasDataTable
        Get
            Return Me.tabletZonaVentas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tAlmacenUbiLote() As tAlmacenUbiLoteDataTable
        Get
            Return Me.tabletAlmacenUbiLote
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tTarifas() As tTarifasDataTable
        Get
            Return Me.tabletTarifas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tClientesTarifas() As tClientesTarifasDataTable
        Get
            Return Me.tabletClientesTarifas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tCliCondicion() As tCliCondicionDataTable
        Get
            Return Me.tabletCliCondicion
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tCliOfertas() As tCliOfertasDataTable
        Get
            Return Me.tabletCliOfertas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tProOfertas() As tProOfertasDataTable
        Get
            Return Me.tabletProOfertas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tProCondicion() As tProCondicionDataTable
        Get
            Return Me.tabletProCondicion
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tArticulosCodigoBarras() As tArticulosCodigoBarrasDataTable
        Get
            Return Me.tabletArticulosCodigoBarras
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tCliDirEnvio() As tCliDirEnvioDataTable
        Get
            Return Me.tabletCliDirEnvio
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
        Dim cln As TraspasoSolriRenDS = CType(MyBase.Clone,TraspasoSolriRenDS)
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
    
    Private tatClientes As TraspasoSolriRenDSTableAdapters.tClientesTableAdapter = New TraspasoSolriRenDSTableAdapters.tClientesTableAdapter()
    
    Private tatAgentes As TraspasoSolriRenDSTableAdapters.tAgentesTableAdapter
    
    Private tatAlmacenUbiLote As TraspasoSolriRenDSTableAdapters.tAlmacenUbiLoteTableAdapter
    
    Private tatArticulos As TraspasoSolriRenDSTableAdapters.tArticulosTableAdapter
    
    Private tatArticulosTarifas As TraspasoSolriRenDSTableAdapters.tArticulosTarifasTableAdapter
    
    Private tatClientesAux As TraspasoSolriRenDSTableAdapters.tClientesAuxTableAdapter
    
    Private tatFamilias As TraspasoSolriRenDSTableAdapters.tFamiliasTableAdapter
    
    Private tatFormasPago As TraspasoSolriRenDSTableAdapters.tFormasPagoTableAdapter
    
    Private tatProveedoresAux As TraspasoSolriRenDSTableAdapters.tProveedoresAuxTableAdapter
    
    Private tatProveedores As TraspasoSolriRenDSTableAdapters.tProveedoresTableAdapter
    
    Private taSectorActividad As TraspasoSolriRenDSTableAdapters.tSectorActividadTableAdapter
    
    Private tatSubFamilias As TraspasoSolriRenDSTableAdapters.tSubfamiliasTableAdapter
    
    Private tatTarifas As TraspasoSolriRenDSTableAdapters.tTarifasTableAdapter
    
    Private taZonaVentas As TraspasoSolriRenDSTableAdapters.tZonaVentasTableAdapter
    
    Private taClientesTarifas As TraspasoSolriRenDSTableAdapters.tClientesTarifasTableAdapter
    
    Private tatCliOfertas As TraspasoSolriRenDSTableAdapters.tCliOfertasTableAdapter
    
    Private tatCliCondicion As TraspasoSolriRenDSTableAdapters.tCliCondicionTableAdapter
    
    Private tatProOfertas As TraspasoSolriRenDSTableAdapters.tProOfertasTableAdapter
    
    Private tatProCondicion As TraspasoSolriRenDSTableAdapters.tProCondicionTableAdapter
    
    Private tatArticulosCodigosBarras As TraspasoSolriRenDSTableAdapters.tArticulosCodigoBarrasTableAdapter
    
    Private tatCliDirEnvio As TraspasoSolriRenDSTableAdapters.tCliDirEnvioTableAdapter
    
    Private _CadenaConexion As String = String.Empty
    
    Public Event onSectoresInicio As onSectoresInicioEventHandler
    
    Public Event onSectoresMasUno As onSectoresMasUnoEventHandler
    
    Public Event onSectoresFin As onSectoresFinEventHandler
    
    Public Event onZonaVentasInicio As onZonaVentasInicioEventHandler
    
    Public Event onZonaVentasMasUno As onZonaVentasMasUnoEventHandler
    
    Public Event onZonaVentasFin As onZonaVentasFinEventHandler
    
    Public Event onAgentesInicio As onAgentesInicioEventHandler
    
    Public Event onAgentesMasUno As onAgentesMasUnoEventHandler
    
    Public Event onAgentesFin As onAgentesFinEventHandler
    
    Public Event onFormasPagoInicio As onFormasPagoInicioEventHandler
    
    Public Event onFormasPagoMasUno As onFormasPagoMasUnoEventHandler
    
    Public Event onFormasPagoFin As onFormasPagoFinEventHandler
    
    Public Event onClientesInicio As onClientesInicioEventHandler
    
    Public Event onClientesMasUno As onClientesMasUnoEventHandler
    
    Public Event onClientesFin As onClientesFinEventHandler
    
    Public Event onProveedoresInicio As onProveedoresInicioEventHandler
    
    Public Event onProveedoresMasUno As onProveedoresMasUnoEventHandler
    
    Public Event onProveedoresFin As onProveedoresFinEventHandler
    
    Public Event onFamiliasInicio As onFamiliasInicioEventHandler
    
    Public Event onFamiliasMasUno As onFamiliasMasUnoEventHandler
    
    Public Event onFamiliasFin As onFamiliasFinEventHandler
    
    Public Event onSubfamiliasMasUno As onSubfamiliasMasUnoEventHandler
    
    Public Event onArticulosInicio As onArticulosInicioEventHandler
    
    Public Event onArticulosMasUno As onArticulosMasUnoEventHandler
    
    Public Event onArticulosFin As onArticulosFinEventHandler
    
    Public Event onFormasTarifasInicio As onFormasTarifasInicioEventHandler
    
    Public Event onFormasTarifasMasUno As onFormasTarifasMasUnoEventHandler
    
    Public Event onFormasTarifasFin As onFormasTarifasFinEventHandler
    
    Public Event onTarifasInicio As onTarifasInicioEventHandler
    
    Public Event onTarifasVentaMasUno As onTarifasVentaMasUnoEventHandler
    
    Public Event onTarifasFin As onTarifasFinEventHandler
    
    Public Event onTarifasCompraMasUno As onTarifasCompraMasUnoEventHandler
    
    Public Event onStockInicio As onStockInicioEventHandler
    
    Public Event onStockMasUno As onStockMasUnoEventHandler
    
    Public Event onStockFin As onStockFinEventHandler
    
    Public Event onCondicionesClienteInicio As onCondicionesClienteInicioEventHandler
    
    Public Event onCondicionesClienteMasUno As onCondicionesClienteMasUnoEventHandler
    
    Public Event onCondicionesClienteFin As onCondicionesClienteFinEventHandler
    
    Public Event onCondicionesProveedorInicio As onCondicionesProveedorInicioEventHandler
    
    Public Event onCondicionesProveedorMasUno As onCondicionesProveedorMasUnoEventHandler
    
    Public Event onCondicionesProveedorFin As onCondicionesProveedorFinEventHandler
    
End Class
