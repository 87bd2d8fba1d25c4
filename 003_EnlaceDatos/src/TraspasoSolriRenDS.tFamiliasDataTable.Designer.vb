Partial Public Class TraspasoSolriRenDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tProveedoresAuxDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As tProveedoresAuxRow
            Get
                Return CType(Me.Rows(index),tProveedoresAuxRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtProveedoresAuxRow(ByVal row As tProveedoresAuxRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtProveedoresAuxRow( _
                    ByVal parenttProveedoresRowByFK_tProveedoresAux_tProveedores As tProveedoresRow,  _
                    ByVal RAdmin As String,  _
                    ByVal RAdminTelefono As String,  _
                    ByVal RAdminEmail As String,  _
                    ByVal RCompras As String,  _
                    ByVal RComprasTelefono As String,  _
                    ByVal RComprasEmail As String,  _
                    ByVal RVentas As String,  _
                    ByVal RVentasTelefono As String,  _
                    ByVal RVentasEmail As String,  _
                    ByVal RContabilidad As String,  _
                    ByVal RContabilidadTelefono As String,  _
                    ByVal RContabilidadEmail As String,  _
                    ByVal EnvioFactDireccion As String,  _
                    ByVal EnvioFactLocalidad As String,  _
                    ByVal EnvioFactProvincia As String,  _
                    ByVal EnvioFactCodPostal As String,  _
                    ByVal EnvioFactPais As String,  _
                    ByVal EnvioGiroDireccion As String,  _
                    ByVal EnvioGiroLocalidad As String,  _
                    ByVal EnvioGiroProvincia As String,  _
                    ByVal EnvioGiroCodPostal As String,  _
                    ByVal EnvioGiroPais As String,  _
                    ByVal DiasPago1 As String,  _
                    ByVal DiasPago2 As String,  _
                    ByVal DiasPago3 As String,  _
                    ByVal AvisosPedidos As String,  _
                    ByVal AvisosPreparacion As String,  _
                    ByVal AvisosVentas As String,  _
                    ByVal Observaciones As String,  _
                    ByVal BancoNombre As String,  _
                    ByVal BancoDireccion As String,  _
                    ByVal BancoCodPostal As String,  _
                    ByVal BancoPoblacion As String,  _
                    ByVal BancoProvincia As String,  _
                    ByVal BancoPais As String,  _
                    ByVal Iban As String,  _
                    ByVal CodigoCuenta As String,  _
                    ByVal GiroPais As String,  _
                    ByVal EtiquetaTransporte As Boolean,  _
                    ByVal FormaEnvioID As String,  _
                    ByVal PortesDebidos As Boolean,  _
                    ByVal PortesPagados As Boolean) As tProveedoresAuxRow
            Dim rowtProveedoresAuxRow As tProveedoresAuxRow = CType(Me.NewRow,tProveedoresAuxRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, RAdmin, RAdminTelefono, RAdminEmail, RCompras, RComprasTelefono, RComprasEmail, RVentas, RVentasTelefono, RVentasEmail, RContabilidad, RContabilidadTelefono, RContabilidadEmail, EnvioFactDireccion, EnvioFactLocalidad, EnvioFactProvincia, EnvioFactCodPostal, EnvioFactPais, EnvioGiroDireccion, EnvioGiroLocalidad, EnvioGiroProvincia, EnvioGiroCodPostal, EnvioGiroPais, DiasPago1, DiasPago2, DiasPago3, AvisosPedidos, AvisosPreparacion, AvisosVentas, Observaciones, BancoNombre, BancoDireccion, BancoCodPostal, BancoPoblacion, BancoProvincia, BancoPais, Iban, CodigoCuenta, GiroPais, EtiquetaTransporte, FormaEnvioID, PortesDebidos, PortesPagados}
            If (Not (parenttProveedoresRowByFK_tProveedoresAux_tProveedores) Is Nothing) Then
                columnValuesArray(0) = parenttProveedoresRowByFK_tProveedoresAux_tProveedores(0)
            End If
            rowtProveedoresAuxRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtProveedoresAuxRow)
            Return rowtProveedoresAuxRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByProveedorID(ByVal ProveedorID As Integer) As tProveedoresAuxRow
            Return CType(Me.Rows.Find(New Object() {ProveedorID}),tProveedoresAuxRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tProveedoresAuxDataTable = CType(MyBase.Clone,tProveedoresAuxDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tProveedoresAuxDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnProveedorID = MyBase.Columns("ProveedorID")
            Me.columnRAdmin = MyBase.Columns("RAdmin")
            Me.columnRAdminTelefono = MyBase.Columns("RAdminTelefono")
            Me.columnRAdminEmail = MyBase.Columns("RAdminEmail")
            Me.columnRCompras = MyBase.Columns("RCompras")
            Me.columnRComprasTelefono = MyBase.Columns("RComprasTelefono")
            Me.columnRComprasEmail = MyBase.Columns("RComprasEmail")
            Me.columnRVentas = MyBase.Columns("RVentas")
            Me.columnRVentasTelefono = MyBase.Columns("RVentasTelefono")
            Me.columnRVentasEmail = MyBase.Columns("RVentasEmail")
            Me.columnRContabilidad = MyBase.Columns("RContabilidad")
            Me.columnRContabilidadTelefono = MyBase.Columns("RContabilidadTelefono")
            Me.columnRContabilidadEmail = MyBase.Columns("RContabilidadEmail")
            Me.columnEnvioFactDireccion = MyBase.Columns("EnvioFactDireccion")
            Me.columnEnvioFactLocalidad = MyBase.Columns("EnvioFactLocalidad")
            Me.columnEnvioFactProvincia = MyBase.Columns("EnvioFactProvincia")
            Me.columnEnvioFactCodPostal = MyBase.Columns("EnvioFactCodPostal")
            Me.columnEnvioFactPais = MyBase.Columns("EnvioFactPais")
            Me.columnEnvioGiroDireccion = MyBase.Columns("EnvioGiroDireccion")
            Me.columnEnvioGiroLocalidad = MyBase.Columns("EnvioGiroLocalidad")
            Me.columnEnvioGiroProvincia = MyBase.Columns("EnvioGiroProvincia")
            Me.columnEnvioGiroCodPostal = MyBase.Columns("EnvioGiroCodPostal")
            Me.columnEnvioGiroPais = MyBase.Columns("EnvioGiroPais")
            Me.columnDiasPago1 = MyBase.Columns("DiasPago1")
            Me.columnDiasPago2 = MyBase.Columns("DiasPago2")
            Me.columnDiasPago3 = MyBase.Columns("DiasPago3")
            Me.columnAvisosPedidos = MyBase.Columns("AvisosPedidos")
            Me.columnAvisosPreparacion = MyBase.Columns("AvisosPreparacion")
            Me.columnAvisosVentas = MyBase.Columns("AvisosVentas")
            Me.columnObservaciones = MyBase.Columns("Observaciones")
            Me.columnBancoNombre = MyBase.Columns("BancoNombre")
            Me.columnBancoDireccion = MyBase.Columns("BancoDireccion")
            Me.columnBancoCodPostal = MyBase.Columns("BancoCodPostal")
            Me.columnBancoPoblacion = MyBase.Columns("BancoPoblacion")
            Me.columnBancoProvincia = MyBase.Columns("BancoProvincia")
            Me.columnBancoPais = MyBase.Columns("BancoPais")
            Me.columnIban = MyBase.Columns("Iban")
            Me.columnCodigoCuenta = MyBase.Columns("CodigoCuenta")
            Me.columnGiroPais = MyBase.Columns("GiroPais")
            Me.columnEtiquetaTransporte = MyBase.Columns("EtiquetaTransporte")
            Me.columnFormaEnvioID = MyBase.Columns("FormaEnvioID")
            Me.columnPortesDebidos = MyBase.Columns("PortesDebidos")
            Me.columnPortesPagados = MyBase.Columns("PortesPagados")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnProveedorID = New Global.System.Data.DataColumn("ProveedorID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProveedorID)
            Me.columnRAdmin = New Global.System.Data.DataColumn("RAdmin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRAdmin)
            Me.columnRAdminTelefono = New Global.System.Data.DataColumn("RAdminTelefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRAdminTelefono)
            Me.columnRAdminEmail = New Global.System.Data.DataColumn("RAdminEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRAdminEmail)
            Me.columnRCompras = New Global.System.Data.DataColumn("RCompras", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRCompras)
            Me.columnRComprasTelefono = New Global.System.Data.DataColumn("RComprasTelefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRComprasTelefono)
            Me.columnRComprasEmail = New Global.System.Data.DataColumn("RComprasEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRComprasEmail)
            Me.columnRVentas = New Global.System.Data.DataColumn("RVentas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRVentas)
            Me.columnRVentasTelefono = New Global.System.Data.DataColumn("RVentasTelefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRVentasTelefono)
            Me.columnRVentasEmail = New Global.System.Data.DataColumn("RVentasEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRVentasEmail)
            Me.columnRContabilidad = New Global.System.Data.DataColumn("RContabilidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRContabilidad)
            Me.columnRContabilidadTelefono = New Global.System.Data.DataColumn("RContabilidadTelefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRContabilidadTelefono)
            Me.columnRContabilidadEmail = New Global.System.Data.DataColumn("RContabilidadEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRContabilidadEmail)
            Me.columnEnvioFactDireccion = New Global.System.Data.DataColumn("EnvioFactDireccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnvioFactDireccion)
            Me.columnEnvioFactLocalidad = New Global.System.Data.DataColumn("EnvioFactLocalidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnvioFactLocalidad)
            Me.columnEnvioFactProvincia = New Global.System.Data.DataColumn("EnvioFactProvincia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnvioFactProvincia)
            Me.columnEnvioFactCodPostal = New Global.System.Data.DataColumn("EnvioFactCodPostal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnvioFactCodPostal)
            Me.columnEnvioFactPais = New Global.System.Data.DataColumn("EnvioFactPais", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnvioFactPais)
            Me.columnEnvioGiroDireccion = New Global.System.Data.DataColumn("EnvioGiroDireccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnvioGiroDireccion)
            Me.columnEnvioGiroLocalidad = New Global.System.Data.DataColumn("EnvioGiroLocalidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnvioGiroLocalidad)
            Me.columnEnvioGiroProvincia = New Global.System.Data.DataColumn("EnvioGiroProvincia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnvioGiroProvincia)
            Me.columnEnvioGiroCodPostal = New Global.System.Data.DataColumn("EnvioGiroCodPostal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnvioGiroCodPostal)
            Me.columnEnvioGiroPais = New Global.System.Data.DataColumn("EnvioGiroPais", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnvioGiroPais)
            Me.columnDiasPago1 = New Global.System.Data.DataColumn("DiasPago1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiasPago1)
            Me.columnDiasPago2 = New Global.System.Data.DataColumn("DiasPago2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiasPago2)
            Me.columnDiasPago3 = New Global.System.Data.DataColumn("DiasPago3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiasPago3)
            Me.columnAvisosPedidos = New Global.System.Data.DataColumn("AvisosPedidos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvisosPedidos)
            Me.columnAvisosPreparacion = New Global.System.Data.DataColumn("AvisosPreparacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvisosPreparacion)
            Me.columnAvisosVentas = New Global.System.Data.DataColumn("AvisosVentas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvisosVentas)
            Me.columnObservaciones = New Global.System.Data.DataColumn("Observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservaciones)
            Me.columnBancoNombre = New Global.System.Data.DataColumn("BancoNombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBancoNombre)
            Me.columnBancoDireccion = New Global.System.Data.DataColumn("BancoDireccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBancoDireccion)
            Me.columnBancoCodPostal = New Global.System.Data.DataColumn("BancoCodPostal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBancoCodPostal)
            Me.columnBancoPoblacion = New Global.System.Data.DataColumn("BancoPoblacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBancoPoblacion)
            Me.columnBancoProvincia = New Global.System.Data.DataColumn("BancoProvincia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBancoProvincia)
            Me.columnBancoPais = New Global.System.Data.DataColumn("BancoPais", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBancoPais)
            Me.columnIban = New Global.System.Data.DataColumn("Iban", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIban)
            Me.columnCodigoCuenta = New Global.System.Data.DataColumn("CodigoCuenta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoCuenta)
            Me.columnGiroPais = New Global.System.Data.DataColumn("GiroPais", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGiroPais)
            Me.columnEtiquetaTransporte = New Global.System.Data.DataColumn("EtiquetaTransporte", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiquetaTransporte)
            Me.columnFormaEnvioID = New Global.System.Data.DataColumn("FormaEnvioID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaEnvioID)
            Me.columnPortesDebidos = New Global.System.Data.DataColumn("PortesDebidos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPortesDebidos)
            Me.columnPortesPagados = New Global.System.Data.DataColumn("PortesPagados", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPortesPagados)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnProveedorID}, true))
            Me.columnProveedorID.AllowDBNull = false
            Me.columnProveedorID.Unique = true
            Me.columnRAdmin.MaxLength = 50
            Me.columnRAdminTelefono.MaxLength = 15
            Me.columnRAdminEmail.MaxLength = 50
            Me.columnRCompras.MaxLength = 50
            Me.columnRComprasTelefono.MaxLength = 15
            Me.columnRComprasEmail.MaxLength = 50
            Me.columnRVentas.MaxLength = 50
            Me.columnRVentasTelefono.MaxLength = 15
            Me.columnRVentasEmail.MaxLength = 50
            Me.columnRContabilidad.MaxLength = 50
            Me.columnRContabilidadTelefono.MaxLength = 15
            Me.columnRContabilidadEmail.MaxLength = 50
            Me.columnEnvioFactDireccion.MaxLength = 50
            Me.columnEnvioFactLocalidad.MaxLength = 50
            Me.columnEnvioFactProvincia.MaxLength = 50
            Me.columnEnvioFactCodPostal.MaxLength = 15
            Me.columnEnvioFactPais.MaxLength = 50
            Me.columnEnvioGiroDireccion.MaxLength = 50
            Me.columnEnvioGiroLocalidad.MaxLength = 50
            Me.columnEnvioGiroProvincia.MaxLength = 50
            Me.columnEnvioGiroCodPostal.MaxLength = 15
            Me.columnEnvioGiroPais.MaxLength = 50
            Me.columnDiasPago1.MaxLength = 2
            Me.columnDiasPago2.MaxLength = 2
            Me.columnDiasPago3.MaxLength = 2
            Me.columnAvisosPedidos.MaxLength = 2000
            Me.columnAvisosPreparacion.MaxLength = 2000
            Me.columnAvisosVentas.MaxLength = 2000
            Me.columnObservaciones.MaxLength = 2000
            Me.columnBancoNombre.MaxLength = 50
            Me.columnBancoDireccion.MaxLength = 50
            Me.columnBancoCodPostal.MaxLength = 10
            Me.columnBancoPoblacion.MaxLength = 50
            Me.columnBancoProvincia.MaxLength = 50
            Me.columnBancoPais.MaxLength = 50
            Me.columnIban.MaxLength = 4
            Me.columnCodigoCuenta.MaxLength = 30
            Me.columnGiroPais.MaxLength = 50
            Me.columnFormaEnvioID.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtProveedoresAuxRow() As tProveedoresAuxRow
            Return CType(Me.NewRow,tProveedoresAuxRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tProveedoresAuxRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tProveedoresAuxRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tProveedoresAuxRowChanged(Me, New tProveedoresAuxRowChangeEvent(CType(e.Row,tProveedoresAuxRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tProveedoresAuxRowChanging(Me, New tProveedoresAuxRowChangeEvent(CType(e.Row,tProveedoresAuxRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tProveedoresAuxRowDeleted(Me, New tProveedoresAuxRowChangeEvent(CType(e.Row,tProveedoresAuxRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tProveedoresAuxRowDeleting(Me, New tProveedoresAuxRowChangeEvent(CType(e.Row,tProveedoresAuxRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetProveedoresAuxRow(ByVal row As tProveedoresAuxRow)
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
            attribute2.FixedValue = "tProveedoresAuxDataTable"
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tFamiliasDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnIDFamilia As Global.System.Data.DataColumn
        
        Private columnCodigoFamilia As Global.System.Data.DataColumn
        
        Private columnDescripcion As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tFamilias"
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
        Public ReadOnly Property IDFamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDFamilia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodigoFamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoFamilia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As tFamiliasRow
            Get
                Return CType(Me.Rows(index),tFamiliasRow)
            End Get
        End Property
        
    End Class
    
End Class
