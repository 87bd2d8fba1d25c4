<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("TraspasoINICIO2000DS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class TraspasoINICIO2000DS
    Inherits Global.System.Data.DataSet
    
    Private tablegestion_zon As gestion_zonDataTable
    
    Private tablegestion_ban As gestion_banDataTable
    
    Private tablegestion_div As gestion_divDataTable
    
    Private tablegestion_fpa As gestion_fpaDataTable
    
    Private tablegestion_cli As gestion_cliDataTable
    
    Private tablegestion_pro As gestion_proDataTable
    
    Private tablegestion_art As gestion_artDataTable
    
    Private tablegestion_lin As gestion_linDataTable
    
    Private tablegestion_lic As gestion_licDataTable
    
    Private tablegestion_tar As gestion_tarDataTable
    
    Private tablegestion_inv As gestion_invDataTable
    
    Private tablegestion_ar3 As gestion_ar3DataTable
    
    Private tablegestion_pr1 As gestion_pr1DataTable
    
    Private tablegestion_cl1 As gestion_cl1DataTable
    
    Private tablegestion_cl7 As gestion_cl7DataTable
    
    Private tablegestion_pr7 As gestion_pr7DataTable
    
    Private tablegestion_ara As gestion_araDataTable
    
    Private tablegestion_ar2 As gestion_ar2DataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    Public Event onComenzandoMaestro As onComenzandoMaestroEventHandler
    
    Public Event onSiguienteElemento As onSiguienteElementoEventHandler
    
    Public Event onMuestraError As onMuestraErrorEventHandler
    
    Private taZonas As EnlaceDatos.TraspasoINICIO2000DSTableAdapters.gestion_zonTableAdapter
    
    Private taBancos As EnlaceDatos.TraspasoINICIO2000DSTableAdapters.gestion_banTableAdapter
    
    Private taFamilias As EnlaceDatos.TraspasoINICIO2000DSTableAdapters.gestion_divTableAdapter
    
    Private taFP As EnlaceDatos.TraspasoINICIO2000DSTableAdapters.gestion_fpaTableAdapter
    
    Private taClientes As EnlaceDatos.TraspasoINICIO2000DSTableAdapters.gestion_cliTableAdapter
    
    Private taProveedores As EnlaceDatos.TraspasoINICIO2000DSTableAdapters.gestion_proTableAdapter
    
    Private taArticulos As EnlaceDatos.TraspasoINICIO2000DSTableAdapters.gestion_artTableAdapter
    
    Private taVentas As EnlaceDatos.TraspasoINICIO2000DSTableAdapters.gestion_linTableAdapter
    
    Private taCompras As EnlaceDatos.TraspasoINICIO2000DSTableAdapters.gestion_licTableAdapter
    
    Private taAlmacen As EnlaceDatos.TraspasoINICIO2000DSTableAdapters.gestion_araTableAdapter
    
    Private taTarifas As EnlaceDatos.TraspasoINICIO2000DSTableAdapters.gestion_tarTableAdapter
    
    Private taUbi As EnlaceDatos.TraspasoINICIO2000DSTableAdapters.gestion_ar3TableAdapter
    
    Private taContactosProv As EnlaceDatos.TraspasoINICIO2000DSTableAdapters.gestion_pr1TableAdapter
    
    Private taContactosCli As EnlaceDatos.TraspasoINICIO2000DSTableAdapters.gestion_cl1TableAdapter
    
    Private taTarifasCliente As EnlaceDatos.TraspasoINICIO2000DSTableAdapters.gestion_cl7TableAdapter
    
    Private taTarifasProveedor As EnlaceDatos.TraspasoINICIO2000DSTableAdapters.gestion_pr7TableAdapter
    
    Private taTarifasCompra As EnlaceDatos.TraspasoINICIO2000DSTableAdapters.gestion_ar2TableAdapter
    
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
            If (Not (ds.Tables("gestion_zon")) Is Nothing) Then
                MyBase.Tables.Add(New gestion_zonDataTable(ds.Tables("gestion_zon")))
            End If
            If (Not (ds.Tables("gestion_ban")) Is Nothing) Then
                MyBase.Tables.Add(New gestion_banDataTable(ds.Tables("gestion_ban")))
            End If
            If (Not (ds.Tables("gestion_div")) Is Nothing) Then
                MyBase.Tables.Add(New gestion_divDataTable(ds.Tables("gestion_div")))
            End If
            If (Not (ds.Tables("gestion_fpa")) Is Nothing) Then
                MyBase.Tables.Add(New gestion_fpaDataTable(ds.Tables("gestion_fpa")))
            End If
            If (Not (ds.Tables("gestion_cli")) Is Nothing) Then
                MyBase.Tables.Add(New gestion_cliDataTable(ds.Tables("gestion_cli")))
            End If
            If (Not (ds.Tables("gestion_pro")) Is Nothing) Then
                MyBase.Tables.Add(New gestion_proDataTable(ds.Tables("gestion_pro")))
            End If
            If (Not (ds.Tables("gestion_art")) Is Nothing) Then
                MyBase.Tables.Add(New gestion_artDataTable(ds.Tables("gestion_art")))
            End If
            If (Not (ds.Tables("gestion_lin")) Is Nothing) Then
                MyBase.Tables.Add(New gestion_linDataTable(ds.Tables("gestion_lin")))
            End If
            If (Not (ds.Tables("gestion_lic")) Is Nothing) Then
                MyBase.Tables.Add(New gestion_licDataTable(ds.Tables("gestion_lic")))
            End If
            If (Not (ds.Tables("gestion_tar")) Is Nothing) Then
                MyBase.Tables.Add(New gestion_tarDataTable(ds.Tables("gestion_tar")))
            End If
            If (Not (ds.Tables("gestion_inv")) Is Nothing) Then
                MyBase.Tables.Add(New gestion_invDataTable(ds.Tables("gestion_inv")))
            End If
            If (Not (ds.Tables("gestion_ar3")) Is Nothing) Then
                MyBase.Tables.Add(New gestion_ar3DataTable(ds.Tables("gestion_ar3")))
            End If
            If (Not (ds.Tables("gestion_pr1")) Is Nothing) Then
                MyBase.Tables.Add(New gestion_pr1DataTable(ds.Tables("gestion_pr1")))
            End If
            If (Not (ds.Tables("gestion_cl1")) Is Nothing) Then
                MyBase.Tables.Add(New gestion_cl1DataTable(ds.Tables("gestion_cl1")))
            End If
            If (Not (ds.Tables("gestion_cl7")) Is Nothing) Then
                MyBase.Tables.Add(New gestion_cl7DataTable(ds.Tables("gestion_cl7")))
            End If
            If (Not (ds.Tables("gestion_pr7")) Is Nothing) Then
                MyBase.Tables.Add(New gestion_pr7DataTable(ds.Tables("gestion_pr7")))
            End If
            If (Not (ds.Tables("gestion_ara")) Is Nothing) Then
                MyBase.Tables.Add(New gestion_araDataTable(ds.Tables("gestion_ara")))
            End If
            If (Not (ds.Tables("gestion_ar2")) Is Nothing) Then
                MyBase.Tables.Add(New gestion_ar2DataTable(ds.Tables("gestion_ar2")))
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
    Public ReadOnly Property gestion_zon() As gestion_zonDataTable
        Get
            Return Me.tablegestion_zon
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property gestion_ban() As gestion_banDataTable
        Get
            Return Me.tablegestion_ban
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property gestion_div() As gestion_divDataTable
        Get
            Return Me.tablegestion_div
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property gestion_fpa() As gestion_fpaDataTable
        Get
            Return Me.tablegestion_fpa
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property gestion_cli() As gestion_cliDataTable
        Get
            Return Me.tablegestion_cli
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property gestion_pro() As gestion_proDataTable
        Get
            Return Me.tablegestion_pro
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property gestion_art() As gestion_artDataTable
        Get
            Return Me.tablegestion_art
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property gestion_lin() As gestion_linDataTable
        Get
            Return Me.tablegestion_lin
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property gestion_lic() As gestion_licDataTable
        Get
            Return Me.tablegestion_lic
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property gestion_tar() As gestion_tarDataTable
        Get
            Return Me.tablegestion_tar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property gestion_inv() As gestion_invDataTable
        Get
            Return Me.tablegestion_inv
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property gestion_ar3() As gestion_ar3DataTable
        Get
            Return Me.tablegestion_ar3
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property gestion_pr1() As gestion_pr1DataTable
        Get
            Return Me.tablegestion_pr1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property gestion_cl1() As gestion_cl1DataTable
        Get
            Return Me.tablegestion_cl1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property gestion_cl7() As gestion_cl7DataTable
        Get
            Return Me.tablegestion_cl7
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property gestion_pr7() As gestion_pr7DataTable
        Get
            Return Me.tablegestion_pr7
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property gestion_ara() As gestion_araDataTable
        Get
            Return Me.tablegestion_ara
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property gestion_ar2() As gestion_ar2DataTable
        Get
            Return Me.tablegestion_ar2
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
        Dim cln As TraspasoINICIO2000DS = CType(MyBase.Clone,TraspasoINICIO2000DS)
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
            If (Not (ds.Tables("gestion_zon")) Is Nothing) Then
                MyBase.Tables.Add(New gestion_zonDataTable(ds.Tables("gestion_zon")))
            End If
            If (Not (ds.Tables("gestion_ban")) Is Nothing) Then
                MyBase.Tables.Add(New gestion_banDataTable(ds.Tables("gestion_ban")))
            End If
            If (Not (ds.Tables("gestion_div")) Is Nothing) Then
                MyBase.Tables.Add(New gestion_divDataTable(ds.Tables("gestion_div")))
            End If
            If (Not (ds.Tables("gestion_fpa")) Is Nothing) Then
                MyBase.Tables.Add(New gestion_fpaDataTable(ds.Tables("gestion_fpa")))
            End If
            If (Not (ds.Tables("gestion_cli")) Is Nothing) Then
                MyBase.Tables.Add(New gestion_cliDataTable(ds.Tables("gestion_cli")))
            End If
            If (Not (ds.Tables("gestion_pro")) Is Nothing) Then
                MyBase.Tables.Add(New gestion_proDataTable(ds.Tables("gestion_pro")))
            End If
            If (Not (ds.Tables("gestion_art")) Is Nothing) Then
                MyBase.Tables.Add(New gestion_artDataTable(ds.Tables("gestion_art")))
            End If
            If (Not (ds.Tables("gestion_lin")) Is Nothing) Then
                MyBase.Tables.Add(New gestion_linDataTable(ds.Tables("gestion_lin")))
            End If
            If (Not (ds.Tables("gestion_lic")) Is Nothing) Then
                MyBase.Tables.Add(New gestion_licDataTable(ds.Tables("gestion_lic")))
            End If
            If (Not (ds.Tables("gestion_tar")) Is Nothing) Then
                MyBase.Tables.Add(New gestion_tarDataTable(ds.Tables("gestion_tar")))
            End If
            If (Not (ds.Tables("gestion_inv")) Is Nothing) Then
                MyBase.Tables.Add(New gestion_invDataTable(ds.Tables("gestion_inv")))
            End If
            If (Not (ds.Tables("gestion_ar3")) Is Nothing) Then
                MyBase.Tables.Add(New gestion_ar3DataTable(ds.Tables("gestion_ar3")))
            End If
            If (Not (ds.Tables("gestion_pr1")) Is Nothing) Then
                MyBase.Tables.Add(New gestion_pr1DataTable(ds.Tables("gestion_pr1")))
            End If
            If (Not (ds.Tables("gestion_cl1")) Is Nothing) Then
                MyBase.Tables.Add(New gestion_cl1DataTable(ds.Tables("gestion_cl1")))
            End If
            If (Not (ds.Tables("gestion_cl7")) Is Nothing) Then
                MyBase.Tables.Add(New gestion_cl7DataTable(ds.Tables("gestion_cl7")))
            End If
            If (Not (ds.Tables("gestion_pr7")) Is Nothing) Then
                MyBase.Tables.Add(New gestion_pr7DataTable(ds.Tables("gestion_pr7")))
            End If
            If (Not (ds.Tables("gestion_ara")) Is Nothing) Then
                MyBase.Tables.Add(New gestion_araDataTable(ds.Tables("gestion_ara")))
            End If
            If (Not (ds.Tables("gestion_ar2")) Is Nothing) Then
                MyBase.Tables.Add(New gestion_ar2DataTable(ds.Tables("gestion_ar2")))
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
        Me.tablegestion_zon = CType(MyBase.Tables("gestion_zon"),gestion_zonDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegestion_zon) Is Nothing) Then
                Me.tablegestion_zon.InitVars
            End If
        End If
        Me.tablegestion_ban = CType(MyBase.Tables("gestion_ban"),gestion_banDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegestion_ban) Is Nothing) Then
                Me.tablegestion_ban.InitVars
            End If
        End If
        Me.tablegestion_div = CType(MyBase.Tables("gestion_div"),gestion_divDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegestion_div) Is Nothing) Then
                Me.tablegestion_div.InitVars
            End If
        End If
        Me.tablegestion_fpa = CType(MyBase.Tables("gestion_fpa"),gestion_fpaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegestion_fpa) Is Nothing) Then
                Me.tablegestion_fpa.InitVars
            End If
        End If
        Me.tablegestion_cli = CType(MyBase.Tables("gestion_cli"),gestion_cliDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegestion_cli) Is Nothing) Then
                Me.tablegestion_cli.InitVars
            End If
        End If
        Me.tablegestion_pro = CType(MyBase.Tables("gestion_pro"),gestion_proDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegestion_pro) Is Nothing) Then
                Me.tablegestion_pro.InitVars
            End If
        End If
        Me.tablegestion_art = CType(MyBase.Tables("gestion_art"),gestion_artDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegestion_art) Is Nothing) Then
                Me.tablegestion_art.InitVars
            End If
        End If
        Me.tablegestion_lin = CType(MyBase.Tables("gestion_lin"),gestion_linDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegestion_lin) Is Nothing) Then
                Me.tablegestion_lin.InitVars
            End If
        End If
        Me.tablegestion_lic = CType(MyBase.Tables("gestion_lic"),gestion_licDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegestion_lic) Is Nothing) Then
                Me.tablegestion_lic.InitVars
            End If
        End If
        Me.tablegestion_tar = CType(MyBase.Tables("gestion_tar"),gestion_tarDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegestion_tar) Is Nothing) Then
                Me.tablegestion_tar.InitVars
            End If
        End If
        Me.tablegestion_inv = CType(MyBase.Tables("gestion_inv"),gestion_invDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegestion_inv) Is Nothing) Then
                Me.tablegestion_inv.InitVars
            End If
        End If
        Me.tablegestion_ar3 = CType(MyBase.Tables("gestion_ar3"),gestion_ar3DataTable)
        If (initTable = true) Then
            If (Not (Me.tablegestion_ar3) Is Nothing) Then
                Me.tablegestion_ar3.InitVars
            End If
        End If
        Me.tablegestion_pr1 = CType(MyBase.Tables("gestion_pr1"),gestion_pr1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablegestion_pr1) Is Nothing) Then
                Me.tablegestion_pr1.InitVars
            End If
        End If
        Me.tablegestion_cl1 = CType(MyBase.Tables("gestion_cl1"),gestion_cl1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablegestion_cl1) Is Nothing) Then
                Me.tablegestion_cl1.InitVars
            End If
        End If
        Me.tablegestion_cl7 = CType(MyBase.Tables("gestion_cl7"),gestion_cl7DataTable)
        If (initTable = true) Then
            If (Not (Me.tablegestion_cl7) Is Nothing) Then
                Me.tablegestion_cl7.InitVars
            End If
        End If
        Me.tablegestion_pr7 = CType(MyBase.Tables("gestion_pr7"),gestion_pr7DataTable)
        If (initTable = true) Then
            If (Not (Me.tablegestion_pr7) Is Nothing) Then
                Me.tablegestion_pr7.InitVars
            End If
        End If
        Me.tablegestion_ara = CType(MyBase.Tables("gestion_ara"),gestion_araDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegestion_ara) Is Nothing) Then
                Me.tablegestion_ara.InitVars
            End If
        End If
        Me.tablegestion_ar2 = CType(MyBase.Tables("gestion_ar2"),gestion_ar2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablegestion_ar2) Is Nothing) Then
                Me.tablegestion_ar2.InitVars
            End If
        End If
    End Sub
    
End Class
