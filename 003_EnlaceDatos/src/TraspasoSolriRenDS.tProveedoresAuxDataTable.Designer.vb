Option Strict Off
Option Explicit On

Partial Public Class TraspasoSolriRenDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tProveedoresDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDProveedor = New Global.System.Data.DataColumn("IDProveedor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDProveedor)
            Me.columnDelegacionID = New Global.System.Data.DataColumn("DelegacionID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDelegacionID)
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnActividadID = New Global.System.Data.DataColumn("ActividadID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActividadID)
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
            Me.columnVat = New Global.System.Data.DataColumn("Vat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVat)
            Me.columnCif = New Global.System.Data.DataColumn("Cif", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCif)
            Me.columnTelefono1 = New Global.System.Data.DataColumn("Telefono1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono1)
            Me.columnTelefono2 = New Global.System.Data.DataColumn("Telefono2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono2)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnMovil = New Global.System.Data.DataColumn("Movil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMovil)
            Me.columnWeb = New Global.System.Data.DataColumn("Web", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeb)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnRiesgoConcedido = New Global.System.Data.DataColumn("RiesgoConcedido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiesgoConcedido)
            Me.columnRiesgoCurso = New Global.System.Data.DataColumn("RiesgoCurso", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiesgoCurso)
            Me.columnCtaContable = New Global.System.Data.DataColumn("CtaContable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCtaContable)
            Me.columnIntracomunitario = New Global.System.Data.DataColumn("Intracomunitario", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntracomunitario)
            Me.columnDivisa = New Global.System.Data.DataColumn("Divisa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDivisa)
            Me.columnPuntoVerde = New Global.System.Data.DataColumn("PuntoVerde", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuntoVerde)
            Me.columnMaximoFactura = New Global.System.Data.DataColumn("MaximoFactura", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaximoFactura)
            Me.columnIdioma = New Global.System.Data.DataColumn("Idioma", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdioma)
            Me.columnGrupoCompras = New Global.System.Data.DataColumn("GrupoCompras", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrupoCompras)
            Me.columnSectorActividad = New Global.System.Data.DataColumn("SectorActividad", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSectorActividad)
            Me.columnDigitosIntegracion = New Global.System.Data.DataColumn("DigitosIntegracion", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDigitosIntegracion)
            Me.columnTipoFacturacion = New Global.System.Data.DataColumn("TipoFacturacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoFacturacion)
            Me.columnCodigoProveedor = New Global.System.Data.DataColumn("CodigoProveedor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoProveedor)
            Me.columnFechaAlta = New Global.System.Data.DataColumn("FechaAlta", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaAlta)
            Me.columnFechaBaja = New Global.System.Data.DataColumn("FechaBaja", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaBaja)
            Me.columnZonaVenta = New Global.System.Data.DataColumn("ZonaVenta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZonaVenta)
            Me.columnSubzona = New Global.System.Data.DataColumn("Subzona", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubzona)
            Me.columnRuta = New Global.System.Data.DataColumn("Ruta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta)
            Me.columnFacturaDelegacion = New Global.System.Data.DataColumn("FacturaDelegacion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFacturaDelegacion)
            Me.columnCopiasFactura = New Global.System.Data.DataColumn("CopiasFactura", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCopiasFactura)
            Me.columnCopiasAlbaran = New Global.System.Data.DataColumn("CopiasAlbaran", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCopiasAlbaran)
            Me.columnAgruparLAlbaran = New Global.System.Data.DataColumn("AgruparLAlbaran", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgruparLAlbaran)
            Me.columnImprimirLotAlbaran = New Global.System.Data.DataColumn("ImprimirLotAlbaran", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImprimirLotAlbaran)
            Me.columnFacturaEmail = New Global.System.Data.DataColumn("FacturaEmail", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFacturaEmail)
            Me.columnFormaFacturacion = New Global.System.Data.DataColumn("FormaFacturacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaFacturacion)
            Me.columnAgruparGiros = New Global.System.Data.DataColumn("AgruparGiros", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgruparGiros)
            Me.columnGiroFactura = New Global.System.Data.DataColumn("GiroFactura", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGiroFactura)
            Me.columnCreditoCaucion = New Global.System.Data.DataColumn("CreditoCaucion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreditoCaucion)
            Me.columnCCNumeroContrato = New Global.System.Data.DataColumn("CCNumeroContrato", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCCNumeroContrato)
            Me.columnCCRiesgoConcedido = New Global.System.Data.DataColumn("CCRiesgoConcedido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCCRiesgoConcedido)
            Me.columnSujetoIva = New Global.System.Data.DataColumn("SujetoIva", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSujetoIva)
            Me.columnSujetoRE = New Global.System.Data.DataColumn("SujetoRE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSujetoRE)
            Me.columnFormaPagoID = New Global.System.Data.DataColumn("FormaPagoID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaPagoID)
            Me.columnDtoPPago = New Global.System.Data.DataColumn("DtoPPago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDtoPPago)
            Me.columnRecargoFinanciero = New Global.System.Data.DataColumn("RecargoFinanciero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecargoFinanciero)
            Me.columnCadena = New Global.System.Data.DataColumn("Cadena", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadena)
            Me.columnClienteActivo = New Global.System.Data.DataColumn("ClienteActivo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClienteActivo)
            Me.columnControlCalidad = New Global.System.Data.DataColumn("ControlCalidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlCalidad)
            Me.columnAgente1 = New Global.System.Data.DataColumn("Agente1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgente1)
            Me.columnAgente2 = New Global.System.Data.DataColumn("Agente2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgente2)
            Me.columnAgente3 = New Global.System.Data.DataColumn("Agente3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgente3)
            Me.columnAgruparEfectos = New Global.System.Data.DataColumn("AgruparEfectos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgruparEfectos)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDProveedor}, true))
            Me.columnIDProveedor.AutoIncrement = true
            Me.columnIDProveedor.AllowDBNull = false
            Me.columnIDProveedor.ReadOnly = true
            Me.columnIDProveedor.Unique = true
            Me.columnCodigo.AllowDBNull = false
            Me.columnRazonSocial.AllowDBNull = false
            Me.columnRazonSocial.MaxLength = 50
            Me.columnNombreComercial.MaxLength = 50
            Me.columnDireccion.MaxLength = 50
            Me.columnCodPostal.MaxLength = 10
            Me.columnPoblacion.MaxLength = 50
            Me.columnProvincia.MaxLength = 50
            Me.columnPais.MaxLength = 50
            Me.columnVat.MaxLength = 3
            Me.columnCif.MaxLength = 15
            Me.columnTelefono1.MaxLength = 15
            Me.columnTelefono2.MaxLength = 15
            Me.columnFax.MaxLength = 15
            Me.columnMovil.MaxLength = 15
            Me.columnWeb.MaxLength = 50
            Me.columnEmail.MaxLength = 50
            Me.columnCtaContable.MaxLength = 12
            Me.columnTipoFacturacion.MaxLength = 1
            Me.columnCodigoProveedor.MaxLength = 50
            Me.columnFormaFacturacion.MaxLength = 1
            Me.columnCCNumeroContrato.MaxLength = 10
            Me.columnControlCalidad.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtProveedoresRow() As tProveedoresRow
            Return CType(Me.NewRow,tProveedoresRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tProveedoresRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tProveedoresRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tProveedoresRowChangedEvent) Is Nothing) Then
                RaiseEvent tProveedoresRowChanged(Me, New tProveedoresRowChangeEvent(CType(e.Row,tProveedoresRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tProveedoresRowChangingEvent) Is Nothing) Then
                RaiseEvent tProveedoresRowChanging(Me, New tProveedoresRowChangeEvent(CType(e.Row,tProveedoresRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tProveedoresRowDeletedEvent) Is Nothing) Then
                RaiseEvent tProveedoresRowDeleted(Me, New tProveedoresRowChangeEvent(CType(e.Row,tProveedoresRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tProveedoresRowDeletingEvent) Is Nothing) Then
                RaiseEvent tProveedoresRowDeleting(Me, New tProveedoresRowChangeEvent(CType(e.Row,tProveedoresRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetProveedoresRow(ByVal row As tProveedoresRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As TraspasoSolriRenDS = New TraspasoSolriRenDS()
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
            attribute2.FixedValue = "tProveedoresDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tProveedoresAuxDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnProveedorID As Global.System.Data.DataColumn
        
        Private columnRAdmin As Global.System.Data.DataColumn
        
        Private columnRAdminTelefono As Global.System.Data.DataColumn
        
        Private columnRAdminEmail As Global.System.Data.DataColumn
        
        Private columnRCompras As Global.System.Data.DataColumn
        
        Private columnRComprasTelefono As Global.System.Data.DataColumn
        
        Private columnRComprasEmail As Global.System.Data.DataColumn
        
        Private columnRVentas As Global.System.Data.DataColumn
        
        Private columnRVentasTelefono As Global.System.Data.DataColumn
        
        Private columnRVentasEmail As Global.System.Data.DataColumn
        
        Private columnRContabilidad As Global.System.Data.DataColumn
        
        Private columnRContabilidadTelefono As Global.System.Data.DataColumn
        
        Private columnRContabilidadEmail As Global.System.Data.DataColumn
        
        Private columnEnvioFactDireccion As Global.System.Data.DataColumn
        
        Private columnEnvioFactLocalidad As Global.System.Data.DataColumn
        
        Private columnEnvioFactProvincia As Global.System.Data.DataColumn
        
        Private columnEnvioFactCodPostal As Global.System.Data.DataColumn
        
        Private columnEnvioFactPais As Global.System.Data.DataColumn
        
        Private columnEnvioGiroDireccion As Global.System.Data.DataColumn
        
        Private columnEnvioGiroLocalidad As Global.System.Data.DataColumn
        
        Private columnEnvioGiroProvincia As Global.System.Data.DataColumn
        
        Private columnEnvioGiroCodPostal As Global.System.Data.DataColumn
        
        Private columnEnvioGiroPais As Global.System.Data.DataColumn
        
        Private columnDiasPago1 As Global.System.Data.DataColumn
        
        Private columnDiasPago2 As Global.System.Data.DataColumn
        
        Private columnDiasPago3 As Global.System.Data.DataColumn
        
        Private columnAvisosPedidos As Global.System.Data.DataColumn
        
        Private columnAvisosPreparacion As Global.System.Data.DataColumn
        
        Private columnAvisosVentas As Global.System.Data.DataColumn
        
        Private columnObservaciones As Global.System.Data.DataColumn
        
        Private columnBancoNombre As Global.System.Data.DataColumn
        
        Private columnBancoDireccion As Global.System.Data.DataColumn
        
        Private columnBancoCodPostal As Global.System.Data.DataColumn
        
        Private columnBancoPoblacion As Global.System.Data.DataColumn
        
        Private columnBancoProvincia As Global.System.Data.DataColumn
        
        Private columnBancoPais As Global.System.Data.DataColumn
        
        Private columnIban As Global.System.Data.DataColumn
        
        Private columnCodigoCuenta As Global.System.Data.DataColumn
        
        Private columnGiroPais As Global.System.Data.DataColumn
        
        Private columnEtiquetaTransporte As Global.System.Data.DataColumn
        
        Private columnFormaEnvioID As Global.System.Data.DataColumn
        
        Private columnPortesDebidos As Global.System.Data.DataColumn
        
        Private columnPortesPagados As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tProveedoresAux"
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
        Public ReadOnly Property ProveedorIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProveedorID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RAdminColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRAdmin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RAdminTelefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRAdminTelefono
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RAdminEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRAdminEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RComprasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRCompras
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RComprasTelefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRComprasTelefono
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RComprasEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRComprasEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RVentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRVentas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RVentasTelefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRVentasTelefono
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RVentasEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRVentasEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RContabilidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRContabilidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RContabilidadTelefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRContabilidadTelefono
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RContabilidadEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRContabilidadEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnvioFactDireccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnvioFactDireccion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnvioFactLocalidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnvioFactLocalidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnvioFactProvinciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnvioFactProvincia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnvioFactCodPostalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnvioFactCodPostal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnvioFactPaisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnvioFactPais
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnvioGiroDireccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnvioGiroDireccion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnvioGiroLocalidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnvioGiroLocalidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnvioGiroProvinciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnvioGiroProvincia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnvioGiroCodPostalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnvioGiroCodPostal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnvioGiroPaisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnvioGiroPais
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiasPago1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiasPago1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiasPago2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiasPago2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiasPago3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiasPago3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AvisosPedidosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvisosPedidos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AvisosPreparacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvisosPreparacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AvisosVentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvisosVentas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ObservacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservaciones
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BancoNombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBancoNombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BancoDireccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBancoDireccion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BancoCodPostalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBancoCodPostal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BancoPoblacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBancoPoblacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BancoProvinciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBancoProvincia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BancoPaisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBancoPais
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IbanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIban
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodigoCuentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoCuenta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GiroPaisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGiroPais
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EtiquetaTransporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEtiquetaTransporte
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FormaEnvioIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormaEnvioID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PortesDebidosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPortesDebidos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PortesPagadosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPortesPagados
            End Get
        End Property
        
        Public Event tProveedoresAuxRowChanging As tProveedoresAuxRowChangeEventHandler
        
        Public Event tProveedoresAuxRowChanged As tProveedoresAuxRowChangeEventHandler
        
        Public Event tProveedoresAuxRowDeleting As tProveedoresAuxRowChangeEventHandler
        
        Public Event tProveedoresAuxRowDeleted As tProveedoresAuxRowChangeEventHandler
        
    End Class
    
End Class
