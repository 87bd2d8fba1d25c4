Option Strict Off
Option Explicit On

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Serializable(),  _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 System.Xml.Serialization.XmlRootAttribute("EmpresaDS"),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class EmpresaDS
    Inherits System.Data.DataSet
    
    Private tableEmpresas As EmpresasDataTable
    
    Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Empresas")) Is Nothing) Then
                Me.Tables.Add(New EmpresasDataTable(ds.Tables("Empresas")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Empresas() As EmpresasDataTable
        Get
            Return Me.tableEmpresas
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.BrowsableAttribute(true),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As EmpresaDS = CType(MyBase.Clone,EmpresaDS)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Empresas")) Is Nothing) Then
                Me.Tables.Add(New EmpresasDataTable(ds.Tables("Empresas")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
        Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableEmpresas = CType(MyBase.Tables("Empresas"),EmpresasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEmpresas) Is Nothing) Then
                Me.tableEmpresas.InitVars
            End If
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "EmpresaDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/EmpresaDS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableEmpresas = New EmpresasDataTable()
        MyBase.Tables.Add(Me.tableEmpresas)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeEmpresas() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
        Dim ds As EmpresaDS = New EmpresaDS()
        Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    Public Delegate Sub EmpresasRowChangeEventHandler(ByVal sender As Object, ByVal e As EmpresasRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class EmpresasDataTable
        Inherits System.Data.DataTable
        Implements System.Collections.IEnumerable
        
        Private columnIDEmpresa As System.Data.DataColumn
        
        Private columnRazonSocial As System.Data.DataColumn
        
        Private columnNombreComercial As System.Data.DataColumn
        
        Private columnDireccion As System.Data.DataColumn
        
        Private columnCodPostal As System.Data.DataColumn
        
        Private columnPoblacion As System.Data.DataColumn
        
        Private columnProvincia As System.Data.DataColumn
        
        Private columnPais As System.Data.DataColumn
        
        Private columnSigNumeroPedido As System.Data.DataColumn
        
        Private columnSigNumeroAlbaranVentas As System.Data.DataColumn
        
        Private columnSigNumeroOC As System.Data.DataColumn
        
        Private columnSigNumeroAlbaranCompras As System.Data.DataColumn
        
        Private columnSigNumeroFacturaVentas As System.Data.DataColumn
        
        Private columnSigNumeroFacturaCompras As System.Data.DataColumn
        
        Private columnSerieFacturaVentas As System.Data.DataColumn
        
        Private columnCIF As System.Data.DataColumn
        
        Private columnTelefono1 As System.Data.DataColumn
        
        Private columnTelefono2 As System.Data.DataColumn
        
        Private columnMovil As System.Data.DataColumn
        
        Private columnWeb As System.Data.DataColumn
        
        Private columnEMail As System.Data.DataColumn
        
        Private columnFax As System.Data.DataColumn
        
        Private columnPortes As System.Data.DataColumn
        
        Private columnImporteSinPortes As System.Data.DataColumn
        
        Private columnRecargoEquivalencia As System.Data.DataColumn
        
        Private columnLogoInformes As System.Data.DataColumn
        
        Private columnSigNumeroAbonoVentas As System.Data.DataColumn
        
        Private columnSigNumeroAbonoCompras As System.Data.DataColumn
        
        Private columnDiaPago1 As System.Data.DataColumn
        
        Private columnDiaPago2 As System.Data.DataColumn
        
        Private columnDiaPago3 As System.Data.DataColumn
        
        Private columnFormaTarifaID As System.Data.DataColumn
        
        Private columnRegistroMercantil As System.Data.DataColumn
        
        Private columnSigNumeroMontaje As System.Data.DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Empresas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As System.Data.DataTable)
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDEmpresaColumn() As System.Data.DataColumn
            Get
                Return Me.columnIDEmpresa
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RazonSocialColumn() As System.Data.DataColumn
            Get
                Return Me.columnRazonSocial
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreComercialColumn() As System.Data.DataColumn
            Get
                Return Me.columnNombreComercial
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DireccionColumn() As System.Data.DataColumn
            Get
                Return Me.columnDireccion
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodPostalColumn() As System.Data.DataColumn
            Get
                Return Me.columnCodPostal
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PoblacionColumn() As System.Data.DataColumn
            Get
                Return Me.columnPoblacion
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProvinciaColumn() As System.Data.DataColumn
            Get
                Return Me.columnProvincia
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PaisColumn() As System.Data.DataColumn
            Get
                Return Me.columnPais
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SigNumeroPedidoColumn() As System.Data.DataColumn
            Get
                Return Me.columnSigNumeroPedido
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SigNumeroAlbaranVentasColumn() As System.Data.DataColumn
            Get
                Return Me.columnSigNumeroAlbaranVentas
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SigNumeroOCColumn() As System.Data.DataColumn
            Get
                Return Me.columnSigNumeroOC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SigNumeroAlbaranComprasColumn() As System.Data.DataColumn
            Get
                Return Me.columnSigNumeroAlbaranCompras
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SigNumeroFacturaVentasColumn() As System.Data.DataColumn
            Get
                Return Me.columnSigNumeroFacturaVentas
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SigNumeroFacturaComprasColumn() As System.Data.DataColumn
            Get
                Return Me.columnSigNumeroFacturaCompras
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SerieFacturaVentasColumn() As System.Data.DataColumn
            Get
                Return Me.columnSerieFacturaVentas
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CIFColumn() As System.Data.DataColumn
            Get
                Return Me.columnCIF
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Telefono1Column() As System.Data.DataColumn
            Get
                Return Me.columnTelefono1
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Telefono2Column() As System.Data.DataColumn
            Get
                Return Me.columnTelefono2
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MovilColumn() As System.Data.DataColumn
            Get
                Return Me.columnMovil
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WebColumn() As System.Data.DataColumn
            Get
                Return Me.columnWeb
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMailColumn() As System.Data.DataColumn
            Get
                Return Me.columnEMail
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FaxColumn() As System.Data.DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PortesColumn() As System.Data.DataColumn
            Get
                Return Me.columnPortes
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImporteSinPortesColumn() As System.Data.DataColumn
            Get
                Return Me.columnImporteSinPortes
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RecargoEquivalenciaColumn() As System.Data.DataColumn
            Get
                Return Me.columnRecargoEquivalencia
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LogoInformesColumn() As System.Data.DataColumn
            Get
                Return Me.columnLogoInformes
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SigNumeroAbonoVentasColumn() As System.Data.DataColumn
            Get
                Return Me.columnSigNumeroAbonoVentas
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SigNumeroAbonoComprasColumn() As System.Data.DataColumn
            Get
                Return Me.columnSigNumeroAbonoCompras
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiaPago1Column() As System.Data.DataColumn
            Get
                Return Me.columnDiaPago1
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiaPago2Column() As System.Data.DataColumn
            Get
                Return Me.columnDiaPago2
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiaPago3Column() As System.Data.DataColumn
            Get
                Return Me.columnDiaPago3
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FormaTarifaIDColumn() As System.Data.DataColumn
            Get
                Return Me.columnFormaTarifaID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RegistroMercantilColumn() As System.Data.DataColumn
            Get
                Return Me.columnRegistroMercantil
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SigNumeroMontajeColumn() As System.Data.DataColumn
            Get
                Return Me.columnSigNumeroMontaje
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As EmpresasRow
            Get
                Return CType(Me.Rows(index),EmpresasRow)
            End Get
        End Property
        
        Public Event EmpresasRowChanging As EmpresasRowChangeEventHandler
        
        Public Event EmpresasRowChanged As EmpresasRowChangeEventHandler
        
        Public Event EmpresasRowDeleting As EmpresasRowChangeEventHandler
        
        Public Event EmpresasRowDeleted As EmpresasRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddEmpresasRow(ByVal row As EmpresasRow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddEmpresasRow(ByVal RazonSocial As String, ByVal NombreComercial As String, ByVal Direccion As String, ByVal CodPostal As String, ByVal Poblacion As String, ByVal Provincia As String, ByVal Pais As String, ByVal SigNumeroPedido As Integer, ByVal SigNumeroAlbaranVentas As Integer, ByVal SigNumeroOC As Integer, ByVal SigNumeroAlbaranCompras As Integer, ByVal SigNumeroFacturaVentas As Integer, ByVal SigNumeroFacturaCompras As Integer, ByVal SerieFacturaVentas As String, ByVal CIF As String, ByVal Telefono1 As String, ByVal Telefono2 As String, ByVal Movil As String, ByVal Web As String, ByVal EMail As String, ByVal Fax As String, ByVal Portes As Decimal, ByVal ImporteSinPortes As Decimal, ByVal RecargoEquivalencia As Boolean, ByVal LogoInformes() As Byte, ByVal SigNumeroAbonoVentas As Integer, ByVal SigNumeroAbonoCompras As Integer, ByVal DiaPago1 As Integer, ByVal DiaPago2 As Integer, ByVal DiaPago3 As Integer, ByVal FormaTarifaID As Integer, ByVal RegistroMercantil As String, ByVal SigNumeroMontaje As Integer) As EmpresasRow
            Dim rowEmpresasRow As EmpresasRow = CType(Me.NewRow,EmpresasRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, RazonSocial, NombreComercial, Direccion, CodPostal, Poblacion, Provincia, Pais, SigNumeroPedido, SigNumeroAlbaranVentas, SigNumeroOC, SigNumeroAlbaranCompras, SigNumeroFacturaVentas, SigNumeroFacturaCompras, SerieFacturaVentas, CIF, Telefono1, Telefono2, Movil, Web, EMail, Fax, Portes, ImporteSinPortes, RecargoEquivalencia, LogoInformes, SigNumeroAbonoVentas, SigNumeroAbonoCompras, DiaPago1, DiaPago2, DiaPago3, FormaTarifaID, RegistroMercantil, SigNumeroMontaje}
            rowEmpresasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEmpresasRow)
            Return rowEmpresasRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIDEmpresa(ByVal IDEmpresa As Integer) As EmpresasRow
            Return CType(Me.Rows.Find(New Object() {IDEmpresa}),EmpresasRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As EmpresasDataTable = CType(MyBase.Clone,EmpresasDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As System.Data.DataTable
            Return New EmpresasDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDEmpresa = MyBase.Columns("IDEmpresa")
            Me.columnRazonSocial = MyBase.Columns("RazonSocial")
            Me.columnNombreComercial = MyBase.Columns("NombreComercial")
            Me.columnDireccion = MyBase.Columns("Direccion")
            Me.columnCodPostal = MyBase.Columns("CodPostal")
            Me.columnPoblacion = MyBase.Columns("Poblacion")
            Me.columnProvincia = MyBase.Columns("Provincia")
            Me.columnPais = MyBase.Columns("Pais")
            Me.columnSigNumeroPedido = MyBase.Columns("SigNumeroPedido")
            Me.columnSigNumeroAlbaranVentas = MyBase.Columns("SigNumeroAlbaranVentas")
            Me.columnSigNumeroOC = MyBase.Columns("SigNumeroOC")
            Me.columnSigNumeroAlbaranCompras = MyBase.Columns("SigNumeroAlbaranCompras")
            Me.columnSigNumeroFacturaVentas = MyBase.Columns("SigNumeroFacturaVentas")
            Me.columnSigNumeroFacturaCompras = MyBase.Columns("SigNumeroFacturaCompras")
            Me.columnSerieFacturaVentas = MyBase.Columns("SerieFacturaVentas")
            Me.columnCIF = MyBase.Columns("CIF")
            Me.columnTelefono1 = MyBase.Columns("Telefono1")
            Me.columnTelefono2 = MyBase.Columns("Telefono2")
            Me.columnMovil = MyBase.Columns("Movil")
            Me.columnWeb = MyBase.Columns("Web")
            Me.columnEMail = MyBase.Columns("EMail")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnPortes = MyBase.Columns("Portes")
            Me.columnImporteSinPortes = MyBase.Columns("ImporteSinPortes")
            Me.columnRecargoEquivalencia = MyBase.Columns("RecargoEquivalencia")
            Me.columnLogoInformes = MyBase.Columns("LogoInformes")
            Me.columnSigNumeroAbonoVentas = MyBase.Columns("SigNumeroAbonoVentas")
            Me.columnSigNumeroAbonoCompras = MyBase.Columns("SigNumeroAbonoCompras")
            Me.columnDiaPago1 = MyBase.Columns("DiaPago1")
            Me.columnDiaPago2 = MyBase.Columns("DiaPago2")
            Me.columnDiaPago3 = MyBase.Columns("DiaPago3")
            Me.columnFormaTarifaID = MyBase.Columns("FormaTarifaID")
            Me.columnRegistroMercantil = MyBase.Columns("RegistroMercantil")
            Me.columnSigNumeroMontaje = MyBase.Columns("SigNumeroMontaje")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDEmpresa = New System.Data.DataColumn("IDEmpresa", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDEmpresa)
            Me.columnRazonSocial = New System.Data.DataColumn("RazonSocial", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRazonSocial)
            Me.columnNombreComercial = New System.Data.DataColumn("NombreComercial", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreComercial)
            Me.columnDireccion = New System.Data.DataColumn("Direccion", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion)
            Me.columnCodPostal = New System.Data.DataColumn("CodPostal", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodPostal)
            Me.columnPoblacion = New System.Data.DataColumn("Poblacion", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoblacion)
            Me.columnProvincia = New System.Data.DataColumn("Provincia", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvincia)
            Me.columnPais = New System.Data.DataColumn("Pais", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPais)
            Me.columnSigNumeroPedido = New System.Data.DataColumn("SigNumeroPedido", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSigNumeroPedido)
            Me.columnSigNumeroAlbaranVentas = New System.Data.DataColumn("SigNumeroAlbaranVentas", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSigNumeroAlbaranVentas)
            Me.columnSigNumeroOC = New System.Data.DataColumn("SigNumeroOC", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSigNumeroOC)
            Me.columnSigNumeroAlbaranCompras = New System.Data.DataColumn("SigNumeroAlbaranCompras", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSigNumeroAlbaranCompras)
            Me.columnSigNumeroFacturaVentas = New System.Data.DataColumn("SigNumeroFacturaVentas", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSigNumeroFacturaVentas)
            Me.columnSigNumeroFacturaCompras = New System.Data.DataColumn("SigNumeroFacturaCompras", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSigNumeroFacturaCompras)
            Me.columnSerieFacturaVentas = New System.Data.DataColumn("SerieFacturaVentas", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerieFacturaVentas)
            Me.columnCIF = New System.Data.DataColumn("CIF", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCIF)
            Me.columnTelefono1 = New System.Data.DataColumn("Telefono1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono1)
            Me.columnTelefono2 = New System.Data.DataColumn("Telefono2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono2)
            Me.columnMovil = New System.Data.DataColumn("Movil", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMovil)
            Me.columnWeb = New System.Data.DataColumn("Web", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeb)
            Me.columnEMail = New System.Data.DataColumn("EMail", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMail)
            Me.columnFax = New System.Data.DataColumn("Fax", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnPortes = New System.Data.DataColumn("Portes", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPortes)
            Me.columnImporteSinPortes = New System.Data.DataColumn("ImporteSinPortes", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteSinPortes)
            Me.columnRecargoEquivalencia = New System.Data.DataColumn("RecargoEquivalencia", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecargoEquivalencia)
            Me.columnLogoInformes = New System.Data.DataColumn("LogoInformes", GetType(System.Byte()), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogoInformes)
            Me.columnSigNumeroAbonoVentas = New System.Data.DataColumn("SigNumeroAbonoVentas", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSigNumeroAbonoVentas)
            Me.columnSigNumeroAbonoCompras = New System.Data.DataColumn("SigNumeroAbonoCompras", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSigNumeroAbonoCompras)
            Me.columnDiaPago1 = New System.Data.DataColumn("DiaPago1", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiaPago1)
            Me.columnDiaPago2 = New System.Data.DataColumn("DiaPago2", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiaPago2)
            Me.columnDiaPago3 = New System.Data.DataColumn("DiaPago3", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiaPago3)
            Me.columnFormaTarifaID = New System.Data.DataColumn("FormaTarifaID", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaTarifaID)
            Me.columnRegistroMercantil = New System.Data.DataColumn("RegistroMercantil", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegistroMercantil)
            Me.columnSigNumeroMontaje = New System.Data.DataColumn("SigNumeroMontaje", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSigNumeroMontaje)
            Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnIDEmpresa}, true))
            Me.columnIDEmpresa.AutoIncrement = true
            Me.columnIDEmpresa.AutoIncrementSeed = -1
            Me.columnIDEmpresa.AutoIncrementStep = -1
            Me.columnIDEmpresa.AllowDBNull = false
            Me.columnIDEmpresa.ReadOnly = true
            Me.columnIDEmpresa.Unique = true
            Me.columnRazonSocial.MaxLength = 150
            Me.columnNombreComercial.MaxLength = 150
            Me.columnDireccion.MaxLength = 150
            Me.columnCodPostal.MaxLength = 25
            Me.columnPoblacion.MaxLength = 50
            Me.columnProvincia.MaxLength = 50
            Me.columnPais.MaxLength = 50
            Me.columnSigNumeroPedido.AllowDBNull = false
            Me.columnSigNumeroAlbaranVentas.AllowDBNull = false
            Me.columnSigNumeroOC.AllowDBNull = false
            Me.columnSigNumeroAlbaranCompras.AllowDBNull = false
            Me.columnSigNumeroFacturaVentas.AllowDBNull = false
            Me.columnSigNumeroFacturaCompras.AllowDBNull = false
            Me.columnSerieFacturaVentas.AllowDBNull = false
            Me.columnSerieFacturaVentas.MaxLength = 4
            Me.columnCIF.MaxLength = 25
            Me.columnTelefono1.MaxLength = 25
            Me.columnTelefono2.MaxLength = 25
            Me.columnMovil.MaxLength = 25
            Me.columnWeb.MaxLength = 150
            Me.columnEMail.MaxLength = 150
            Me.columnFax.MaxLength = 25
            Me.columnPortes.AllowDBNull = false
            Me.columnImporteSinPortes.AllowDBNull = false
            Me.columnRecargoEquivalencia.AllowDBNull = false
            Me.columnSigNumeroAbonoVentas.AllowDBNull = false
            Me.columnSigNumeroAbonoCompras.AllowDBNull = false
            Me.columnRegistroMercantil.MaxLength = 250
            Me.columnSigNumeroMontaje.AllowDBNull = false
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewEmpresasRow() As EmpresasRow
            Return CType(Me.NewRow,EmpresasRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New EmpresasRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(EmpresasRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent EmpresasRowChanged(Me, New EmpresasRowChangeEvent(CType(e.Row,EmpresasRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent EmpresasRowChanging(Me, New EmpresasRowChangeEvent(CType(e.Row,EmpresasRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent EmpresasRowDeleted(Me, New EmpresasRowChangeEvent(CType(e.Row,EmpresasRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent EmpresasRowDeleting(Me, New EmpresasRowChangeEvent(CType(e.Row,EmpresasRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveEmpresasRow(ByVal row As EmpresasRow)
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As EmpresaDS = New EmpresaDS()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "EmpresasDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EmpresasRow
        Inherits System.Data.DataRow
        
        Private tableEmpresas As EmpresasDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEmpresas = CType(Me.Table,EmpresasDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDEmpresa() As Integer
            Get
                Return CType(Me(Me.tableEmpresas.IDEmpresaColumn),Integer)
            End Get
            Set
                Me(Me.tableEmpresas.IDEmpresaColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RazonSocial() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmpresas.RazonSocialColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'RazonSocial' de la tabla 'Empresas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmpresas.RazonSocialColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreComercial() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmpresas.NombreComercialColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'NombreComercial' de la tabla 'Empresas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmpresas.NombreComercialColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Direccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmpresas.DireccionColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'Direccion' de la tabla 'Empresas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmpresas.DireccionColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodPostal() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmpresas.CodPostalColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'CodPostal' de la tabla 'Empresas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmpresas.CodPostalColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Poblacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmpresas.PoblacionColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'Poblacion' de la tabla 'Empresas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmpresas.PoblacionColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Provincia() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmpresas.ProvinciaColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'Provincia' de la tabla 'Empresas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmpresas.ProvinciaColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pais() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmpresas.PaisColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'Pais' de la tabla 'Empresas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmpresas.PaisColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SigNumeroPedido() As Integer
            Get
                Return CType(Me(Me.tableEmpresas.SigNumeroPedidoColumn),Integer)
            End Get
            Set
                Me(Me.tableEmpresas.SigNumeroPedidoColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SigNumeroAlbaranVentas() As Integer
            Get
                Return CType(Me(Me.tableEmpresas.SigNumeroAlbaranVentasColumn),Integer)
            End Get
            Set
                Me(Me.tableEmpresas.SigNumeroAlbaranVentasColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SigNumeroOC() As Integer
            Get
                Return CType(Me(Me.tableEmpresas.SigNumeroOCColumn),Integer)
            End Get
            Set
                Me(Me.tableEmpresas.SigNumeroOCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SigNumeroAlbaranCompras() As Integer
            Get
                Return CType(Me(Me.tableEmpresas.SigNumeroAlbaranComprasColumn),Integer)
            End Get
            Set
                Me(Me.tableEmpresas.SigNumeroAlbaranComprasColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SigNumeroFacturaVentas() As Integer
            Get
                Return CType(Me(Me.tableEmpresas.SigNumeroFacturaVentasColumn),Integer)
            End Get
            Set
                Me(Me.tableEmpresas.SigNumeroFacturaVentasColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SigNumeroFacturaCompras() As Integer
            Get
                Return CType(Me(Me.tableEmpresas.SigNumeroFacturaComprasColumn),Integer)
            End Get
            Set
                Me(Me.tableEmpresas.SigNumeroFacturaComprasColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SerieFacturaVentas() As String
            Get
                Return CType(Me(Me.tableEmpresas.SerieFacturaVentasColumn),String)
            End Get
            Set
                Me(Me.tableEmpresas.SerieFacturaVentasColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CIF() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmpresas.CIFColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'CIF' de la tabla 'Empresas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmpresas.CIFColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Telefono1() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmpresas.Telefono1Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'Telefono1' de la tabla 'Empresas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmpresas.Telefono1Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Telefono2() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmpresas.Telefono2Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'Telefono2' de la tabla 'Empresas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmpresas.Telefono2Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Movil() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmpresas.MovilColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'Movil' de la tabla 'Empresas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmpresas.MovilColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Web() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmpresas.WebColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'Web' de la tabla 'Empresas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmpresas.WebColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMail() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmpresas.EMailColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'EMail' de la tabla 'Empresas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmpresas.EMailColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmpresas.FaxColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'Fax' de la tabla 'Empresas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmpresas.FaxColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Portes() As Decimal
            Get
                Return CType(Me(Me.tableEmpresas.PortesColumn),Decimal)
            End Get
            Set
                Me(Me.tableEmpresas.PortesColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImporteSinPortes() As Decimal
            Get
                Return CType(Me(Me.tableEmpresas.ImporteSinPortesColumn),Decimal)
            End Get
            Set
                Me(Me.tableEmpresas.ImporteSinPortesColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RecargoEquivalencia() As Boolean
            Get
                Return CType(Me(Me.tableEmpresas.RecargoEquivalenciaColumn),Boolean)
            End Get
            Set
                Me(Me.tableEmpresas.RecargoEquivalenciaColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LogoInformes() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableEmpresas.LogoInformesColumn),Byte())
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'LogoInformes' de la tabla 'Empresas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmpresas.LogoInformesColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SigNumeroAbonoVentas() As Integer
            Get
                Return CType(Me(Me.tableEmpresas.SigNumeroAbonoVentasColumn),Integer)
            End Get
            Set
                Me(Me.tableEmpresas.SigNumeroAbonoVentasColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SigNumeroAbonoCompras() As Integer
            Get
                Return CType(Me(Me.tableEmpresas.SigNumeroAbonoComprasColumn),Integer)
            End Get
            Set
                Me(Me.tableEmpresas.SigNumeroAbonoComprasColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DiaPago1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEmpresas.DiaPago1Column),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'DiaPago1' de la tabla 'Empresas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmpresas.DiaPago1Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DiaPago2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEmpresas.DiaPago2Column),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'DiaPago2' de la tabla 'Empresas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmpresas.DiaPago2Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DiaPago3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEmpresas.DiaPago3Column),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'DiaPago3' de la tabla 'Empresas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmpresas.DiaPago3Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FormaTarifaID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEmpresas.FormaTarifaIDColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'FormaTarifaID' de la tabla 'Empresas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmpresas.FormaTarifaIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RegistroMercantil() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmpresas.RegistroMercantilColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("El valor de la columna 'RegistroMercantil' de la tabla 'Empresas' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmpresas.RegistroMercantilColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SigNumeroMontaje() As Integer
            Get
                Return CType(Me(Me.tableEmpresas.SigNumeroMontajeColumn),Integer)
            End Get
            Set
                Me(Me.tableEmpresas.SigNumeroMontajeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRazonSocialNull() As Boolean
            Return Me.IsNull(Me.tableEmpresas.RazonSocialColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRazonSocialNull()
            Me(Me.tableEmpresas.RazonSocialColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreComercialNull() As Boolean
            Return Me.IsNull(Me.tableEmpresas.NombreComercialColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreComercialNull()
            Me(Me.tableEmpresas.NombreComercialColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDireccionNull() As Boolean
            Return Me.IsNull(Me.tableEmpresas.DireccionColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDireccionNull()
            Me(Me.tableEmpresas.DireccionColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodPostalNull() As Boolean
            Return Me.IsNull(Me.tableEmpresas.CodPostalColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodPostalNull()
            Me(Me.tableEmpresas.CodPostalColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPoblacionNull() As Boolean
            Return Me.IsNull(Me.tableEmpresas.PoblacionColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPoblacionNull()
            Me(Me.tableEmpresas.PoblacionColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProvinciaNull() As Boolean
            Return Me.IsNull(Me.tableEmpresas.ProvinciaColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProvinciaNull()
            Me(Me.tableEmpresas.ProvinciaColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaisNull() As Boolean
            Return Me.IsNull(Me.tableEmpresas.PaisColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaisNull()
            Me(Me.tableEmpresas.PaisColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCIFNull() As Boolean
            Return Me.IsNull(Me.tableEmpresas.CIFColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCIFNull()
            Me(Me.tableEmpresas.CIFColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelefono1Null() As Boolean
            Return Me.IsNull(Me.tableEmpresas.Telefono1Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelefono1Null()
            Me(Me.tableEmpresas.Telefono1Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelefono2Null() As Boolean
            Return Me.IsNull(Me.tableEmpresas.Telefono2Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelefono2Null()
            Me(Me.tableEmpresas.Telefono2Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMovilNull() As Boolean
            Return Me.IsNull(Me.tableEmpresas.MovilColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMovilNull()
            Me(Me.tableEmpresas.MovilColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWebNull() As Boolean
            Return Me.IsNull(Me.tableEmpresas.WebColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWebNull()
            Me(Me.tableEmpresas.WebColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMailNull() As Boolean
            Return Me.IsNull(Me.tableEmpresas.EMailColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMailNull()
            Me(Me.tableEmpresas.EMailColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaxNull() As Boolean
            Return Me.IsNull(Me.tableEmpresas.FaxColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaxNull()
            Me(Me.tableEmpresas.FaxColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogoInformesNull() As Boolean
            Return Me.IsNull(Me.tableEmpresas.LogoInformesColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogoInformesNull()
            Me(Me.tableEmpresas.LogoInformesColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiaPago1Null() As Boolean
            Return Me.IsNull(Me.tableEmpresas.DiaPago1Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiaPago1Null()
            Me(Me.tableEmpresas.DiaPago1Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiaPago2Null() As Boolean
            Return Me.IsNull(Me.tableEmpresas.DiaPago2Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiaPago2Null()
            Me(Me.tableEmpresas.DiaPago2Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiaPago3Null() As Boolean
            Return Me.IsNull(Me.tableEmpresas.DiaPago3Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiaPago3Null()
            Me(Me.tableEmpresas.DiaPago3Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFormaTarifaIDNull() As Boolean
            Return Me.IsNull(Me.tableEmpresas.FormaTarifaIDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFormaTarifaIDNull()
            Me(Me.tableEmpresas.FormaTarifaIDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRegistroMercantilNull() As Boolean
            Return Me.IsNull(Me.tableEmpresas.RegistroMercantilColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRegistroMercantilNull()
            Me(Me.tableEmpresas.RegistroMercantilColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EmpresasRowChangeEvent
        Inherits System.EventArgs
        
        Private eventRow As EmpresasRow
        
        Private eventAction As System.Data.DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As EmpresasRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As EmpresasRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
