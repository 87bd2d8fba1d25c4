Partial Public Class TraspasoSolriRenDS
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tClientesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnIDCliente As Global.System.Data.DataColumn
        
        Private columnDelegacionID As Global.System.Data.DataColumn
        
        Private columnCodigo As Global.System.Data.DataColumn
        
        Private columnActividadID As Global.System.Data.DataColumn
        
        Private columnRazonSocial As Global.System.Data.DataColumn
        
        Private columnNombreComercial As Global.System.Data.DataColumn
        
        Private columnDireccion As Global.System.Data.DataColumn
        
        Private columnCodPostal As Global.System.Data.DataColumn
        
        Private columnPoblacion As Global.System.Data.DataColumn
        
        Private columnProvincia As Global.System.Data.DataColumn
        
        Private columnPais As Global.System.Data.DataColumn
        
        Private columnVat As Global.System.Data.DataColumn
        
        Private columnCif As Global.System.Data.DataColumn
        
        Private columnTelefono1 As Global.System.Data.DataColumn
        
        Private columnTelefono2 As Global.System.Data.DataColumn
        
        Private columnFax As Global.System.Data.DataColumn
        
        Private columnMovil As Global.System.Data.DataColumn
        
        Private columnWeb As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnRiesgoConcedido As Global.System.Data.DataColumn
        
        Private columnRiesgoCurso As Global.System.Data.DataColumn
        
        Private columnCtaContable As Global.System.Data.DataColumn
        
        Private columnIntracomunitario As Global.System.Data.DataColumn
        
        Private columnDivisa As Global.System.Data.DataColumn
        
        Private columnPuntoVerde As Global.System.Data.DataColumn
        
        Private columnMaximoFactura As Global.System.Data.DataColumn
        
        Private columnIdioma As Global.System.Data.DataColumn
        
        Private columnGrupoCompras As Global.System.Data.DataColumn
        
        Private columnSectorActividad As Global.System.Data.DataColumn
        
        Private columnDigitosIntegracion As Global.System.Data.DataColumn
        
        Private columnTipoFacturacion As Global.System.Data.DataColumn
        
        Private columnCodigoProveedor As Global.System.Data.DataColumn
        
        Private columnFechaAlta As Global.System.Data.DataColumn
        
        Private columnFechaBaja As Global.System.Data.DataColumn
        
        Private columnZonaVenta As Global.System.Data.DataColumn
        
        Private columnSubzona As Global.System.Data.DataColumn
        
        Private columnRuta As Global.System.Data.DataColumn
        
        Private columnFacturaDelegacion As Global.System.Data.DataColumn
        
        Private columnCopiasFactura As Global.System.Data.DataColumn
        
        Private columnCopiasAlbaran As Global.System.Data.DataColumn
        
        Private columnAgruparLAlbaran As Global.System.Data.DataColumn
        
        Private columnImprimirLotAlbaran As Global.System.Data.DataColumn
        
        Private columnFacturaEmail As Global.System.Data.DataColumn
        
        Private columnFormaFacturacion As Global.System.Data.DataColumn
        
        Private columnAgruparGiros As Global.System.Data.DataColumn
        
        Private columnGiroFactura As Global.System.Data.DataColumn
        
        Private columnCreditoCaucion As Global.System.Data.DataColumn
        
        Private columnCCNumeroContrato As Global.System.Data.DataColumn
        
        Private columnCCRiesgoConcedido As Global.System.Data.DataColumn
        
        Private columnSujetoIva As Global.System.Data.DataColumn
        
        Private columnSujetoRE As Global.System.Data.DataColumn
        
        Private columnFormaPagoID As Global.System.Data.DataColumn
        
        Private columnDtoPPago As Global.System.Data.DataColumn
        
        Private columnRecargoFinanciero As Global.System.Data.DataColumn
        
        Private columnCadena As Global.System.Data.DataColumn
        
        Private columnClienteActivo As Global.System.Data.DataColumn
        
        Private columnControlCalidad As Global.System.Data.DataColumn
        
        Private columnAgente1 As Global.System.Data.DataColumn
        
        Private columnAgente2 As Global.System.Data.DataColumn
        
        Private columnAgente3 As Global.System.Data.DataColumn
        
        Private columnAgruparEfectos As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tClientes"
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
        Public ReadOnly Property IDClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DelegacionIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDelegacionID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActividadIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActividadID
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
        Public ReadOnly Property VatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCif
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
        Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MovilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMovil
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RiesgoConcedidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiesgoConcedido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RiesgoCursoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiesgoCurso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CtaContableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCtaContable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IntracomunitarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIntracomunitario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DivisaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDivisa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PuntoVerdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuntoVerde
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MaximoFacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaximoFactura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdiomaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdioma
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GrupoComprasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrupoCompras
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SectorActividadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSectorActividad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DigitosIntegracionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDigitosIntegracion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoFacturacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoFacturacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodigoProveedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoProveedor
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
        Public ReadOnly Property ZonaVentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZonaVenta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SubzonaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubzona
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RutaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FacturaDelegacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFacturaDelegacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CopiasFacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCopiasFactura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CopiasAlbaranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCopiasAlbaran
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AgruparLAlbaranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgruparLAlbaran
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImprimirLotAlbaranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImprimirLotAlbaran
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FacturaEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFacturaEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FormaFacturacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormaFacturacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AgruparGirosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgruparGiros
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GiroFacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGiroFactura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CreditoCaucionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreditoCaucion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CCNumeroContratoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCCNumeroContrato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CCRiesgoConcedidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCCRiesgoConcedido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SujetoIvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSujetoIva
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SujetoREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSujetoRE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FormaPagoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormaPagoID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DtoPPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDtoPPago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RecargoFinancieroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecargoFinanciero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CadenaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadena
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClienteActivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClienteActivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ControlCalidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlCalidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Agente1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgente1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Agente2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgente2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Agente3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgente3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AgruparEfectosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgruparEfectos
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tClientesRow
            Get
                Return CType(Me.Rows(index),tClientesRow)
            End Get
        End Property
        
        Public Event tClientesRowChanging As tClientesRowChangeEventHandler
        
        Public Event tClientesRowChanged As tClientesRowChangeEventHandler
        
        Public Event tClientesRowDeleting As tClientesRowChangeEventHandler
        
        Public Event tClientesRowDeleted As tClientesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtClientesRow(ByVal row As tClientesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtClientesRow( _
                    ByVal DelegacionID As Integer,  _
                    ByVal Codigo As Integer,  _
                    ByVal ActividadID As Integer,  _
                    ByVal RazonSocial As String,  _
                    ByVal NombreComercial As String,  _
                    ByVal Direccion As String,  _
                    ByVal CodPostal As String,  _
                    ByVal Poblacion As String,  _
                    ByVal Provincia As String,  _
                    ByVal Pais As String,  _
                    ByVal Vat As String,  _
                    ByVal Cif As String,  _
                    ByVal Telefono1 As String,  _
                    ByVal Telefono2 As String,  _
                    ByVal Fax As String,  _
                    ByVal Movil As String,  _
                    ByVal Web As String,  _
                    ByVal Email As String,  _
                    ByVal RiesgoConcedido As Decimal,  _
                    ByVal RiesgoCurso As Decimal,  _
                    ByVal CtaContable As String,  _
                    ByVal Intracomunitario As Boolean,  _
                    ByVal Divisa As Integer,  _
                    ByVal PuntoVerde As Boolean,  _
                    ByVal MaximoFactura As Decimal,  _
                    ByVal Idioma As Integer,  _
                    ByVal GrupoCompras As Integer,  _
                    ByVal SectorActividad As Integer,  _
                    ByVal DigitosIntegracion As Integer,  _
                    ByVal TipoFacturacion As String,  _
                    ByVal CodigoProveedor As String,  _
                    ByVal FechaAlta As Date,  _
                    ByVal FechaBaja As Date,  _
                    ByVal ZonaVenta As Integer,  _
                    ByVal Subzona As Integer,  _
                    ByVal Ruta As Integer,  _
                    ByVal FacturaDelegacion As Boolean,  _
                    ByVal CopiasFactura As Integer,  _
                    ByVal CopiasAlbaran As Integer,  _
                    ByVal AgruparLAlbaran As Boolean,  _
                    ByVal ImprimirLotAlbaran As Boolean,  _
                    ByVal FacturaEmail As Boolean,  _
                    ByVal FormaFacturacion As String,  _
                    ByVal AgruparGiros As Boolean,  _
                    ByVal GiroFactura As Boolean,  _
                    ByVal CreditoCaucion As Boolean,  _
                    ByVal CCNumeroContrato As String,  _
                    ByVal CCRiesgoConcedido As Decimal,  _
                    ByVal SujetoIva As Boolean,  _
                    ByVal SujetoRE As Boolean,  _
                    ByVal FormaPagoID As Integer,  _
                    ByVal DtoPPago As Decimal,  _
                    ByVal RecargoFinanciero As Decimal,  _
                    ByVal Cadena As Integer,  _
                    ByVal ClienteActivo As Boolean,  _
                    ByVal ControlCalidad As String,  _
                    ByVal Agente1 As Integer,  _
                    ByVal Agente2 As Integer,  _
                    ByVal Agente3 As Integer,  _
                    ByVal AgruparEfectos As Boolean) As tClientesRow
            Dim rowtClientesRow As tClientesRow = CType(Me.NewRow,tClientesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, DelegacionID, Codigo, ActividadID, RazonSocial, NombreComercial, Direccion, CodPostal, Poblacion, Provincia, Pais, Vat, Cif, Telefono1, Telefono2, Fax, Movil, Web, Email, RiesgoConcedido, RiesgoCurso, CtaContable, Intracomunitario, Divisa, PuntoVerde, MaximoFactura, Idioma, GrupoCompras, SectorActividad, DigitosIntegracion, TipoFacturacion, CodigoProveedor, FechaAlta, FechaBaja, ZonaVenta, Subzona, Ruta, FacturaDelegacion, CopiasFactura, CopiasAlbaran, AgruparLAlbaran, ImprimirLotAlbaran, FacturaEmail, FormaFacturacion, AgruparGiros, GiroFactura, CreditoCaucion, CCNumeroContrato, CCRiesgoConcedido, SujetoIva, SujetoRE, FormaPagoID, DtoPPago, RecargoFinanciero, Cadena, ClienteActivo, ControlCalidad, Agente1, Agente2, Agente3, AgruparEfectos}
            rowtClientesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtClientesRow)
            Return rowtClientesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIDCliente(ByVal IDCliente As Integer) As tClientesRow
            Return CType(Me.Rows.Find(New Object() {IDCliente}),tClientesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tClientesDataTable = CType(MyBase.Clone,tClientesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tClientesDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDCliente = MyBase.Columns("IDCliente")
            Me.columnDelegacionID = MyBase.Columns("DelegacionID")
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnActividadID = MyBase.Columns("ActividadID")
            Me.columnRazonSocial = MyBase.Columns("RazonSocial")
            Me.columnNombreComercial = MyBase.Columns("NombreComercial")
            Me.columnDireccion = MyBase.Columns("Direccion")
            Me.columnCodPostal = MyBase.Columns("CodPostal")
            Me.columnPoblacion = MyBase.Columns("Poblacion")
            Me.columnProvincia = MyBase.Columns("Provincia")
            Me.columnPais = MyBase.Columns("Pais")
            Me.columnVat = MyBase.Columns("Vat")
            Me.columnCif = MyBase.Columns("Cif")
            Me.columnTelefono1 = MyBase.Columns("Telefono1")
            Me.columnTelefono2 = MyBase.Columns("Telefono2")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnMovil = MyBase.Columns("Movil")
            Me.columnWeb = MyBase.Columns("Web")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnRiesgoConcedido = MyBase.Columns("RiesgoConcedido")
            Me.columnRiesgoCurso = MyBase.Columns("RiesgoCurso")
            Me.columnCtaContable = MyBase.Columns("CtaContable")
            Me.columnIntracomunitario = MyBase.Columns("Intracomunitario")
            Me.columnDivisa = MyBase.Columns("Divisa")
            Me.columnPuntoVerde = MyBase.Columns("PuntoVerde")
            Me.columnMaximoFactura = MyBase.Columns("MaximoFactura")
            Me.columnIdioma = MyBase.Columns("Idioma")
            Me.columnGrupoCompras = MyBase.Columns("GrupoCompras")
            Me.columnSectorActividad = MyBase.Columns("SectorActividad")
            Me.columnDigitosIntegracion = MyBase.Columns("DigitosIntegracion")
            Me.columnTipoFacturacion = MyBase.Columns("TipoFacturacion")
            Me.columnCodigoProveedor = MyBase.Columns("CodigoProveedor")
            Me.columnFechaAlta = MyBase.Columns("FechaAlta")
            Me.columnFechaBaja = MyBase.Columns("FechaBaja")
            Me.columnZonaVenta = MyBase.Columns("ZonaVenta")
            Me.columnSubzona = MyBase.Columns("Subzona")
            Me.columnRuta = MyBase.Columns("Ruta")
            Me.columnFacturaDelegacion = MyBase.Columns("FacturaDelegacion")
            Me.columnCopiasFactura = MyBase.Columns("CopiasFactura")
            Me.columnCopiasAlbaran = MyBase.Columns("CopiasAlbaran")
            Me.columnAgruparLAlbaran = MyBase.Columns("AgruparLAlbaran")
            Me.columnImprimirLotAlbaran = MyBase.Columns("ImprimirLotAlbaran")
            Me.columnFacturaEmail = MyBase.Columns("FacturaEmail")
            Me.columnFormaFacturacion = MyBase.Columns("FormaFacturacion")
            Me.columnAgruparGiros = MyBase.Columns("AgruparGiros")
            Me.columnGiroFactura = MyBase.Columns("GiroFactura")
            Me.columnCreditoCaucion = MyBase.Columns("CreditoCaucion")
            Me.columnCCNumeroContrato = MyBase.Columns("CCNumeroContrato")
            Me.columnCCRiesgoConcedido = MyBase.Columns("CCRiesgoConcedido")
            Me.columnSujetoIva = MyBase.Columns("SujetoIva")
            Me.columnSujetoRE = MyBase.Columns("SujetoRE")
            Me.columnFormaPagoID = MyBase.Columns("FormaPagoID")
            Me.columnDtoPPago = MyBase.Columns("DtoPPago")
            Me.columnRecargoFinanciero = MyBase.Columns("RecargoFinanciero")
            Me.columnCadena = MyBase.Columns("Cadena")
            Me.columnClienteActivo = MyBase.Columns("ClienteActivo")
            Me.columnControlCalidad = MyBase.Columns("ControlCalidad")
            Me.columnAgente1 = MyBase.Columns("Agente1")
            Me.columnAgente2 = MyBase.Columns("Agente2")
            Me.columnAgente3 = MyBase.Columns("Agente3")
            Me.columnAgruparEfectos = MyBase.Columns("AgruparEfectos")
        End Sub
        
    End Class
    
End Class
