Partial Public Class FacturasVentaDS
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Facturas_VentaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnIDFacturaVenta As Global.System.Data.DataColumn
        
        Private columnCodigo As Global.System.Data.DataColumn
        
        Private columnClienteID As Global.System.Data.DataColumn
        
        Private columnFecha As Global.System.Data.DataColumn
        
        Private columnFormaPagoID As Global.System.Data.DataColumn
        
        Private columnVariacionFinancieraID As Global.System.Data.DataColumn
        
        Private columnImporteVariacionF As Global.System.Data.DataColumn
        
        Private columnPorcVariacionF As Global.System.Data.DataColumn
        
        Private columnObservaciones As Global.System.Data.DataColumn
        
        Private columnRazonSocial As Global.System.Data.DataColumn
        
        Private columnNombreComercial As Global.System.Data.DataColumn
        
        Private columnDireccion As Global.System.Data.DataColumn
        
        Private columnCodPostal As Global.System.Data.DataColumn
        
        Private columnPoblacion As Global.System.Data.DataColumn
        
        Private columnProvincia As Global.System.Data.DataColumn
        
        Private columnPais As Global.System.Data.DataColumn
        
        Private columnCIF As Global.System.Data.DataColumn
        
        Private columnAgenteID As Global.System.Data.DataColumn
        
        Private columnTempImporteTotal As Global.System.Data.DataColumn
        
        Private columnTempImporteNeto As Global.System.Data.DataColumn
        
        Private columnTempPortes As Global.System.Data.DataColumn
        
        Private columnTempIDFacturaVenta As Global.System.Data.DataColumn
        
        Private columnTempImporteVariacion As Global.System.Data.DataColumn
        
        Private columnImporteSOLO_LISTADO As Global.System.Data.DataColumn
        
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
        
        Private columnTempFormaPago As Global.System.Data.DataColumn
        
        Private columnTempAgente As Global.System.Data.DataColumn
        
        Private columnTempObservacionesVentas As Global.System.Data.DataColumn
        
        Private columnTempClienteSinIVA As Global.System.Data.DataColumn
        
        Private columnTempLogoEmpresaID As Global.System.Data.DataColumn
        
        Private columnTempContacto As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Facturas_Venta"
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
        Public ReadOnly Property IDFacturaVentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDFacturaVenta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClienteIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClienteID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FormaPagoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormaPagoID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VariacionFinancieraIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVariacionFinancieraID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImporteVariacionFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteVariacionF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PorcVariacionFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcVariacionF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ObservacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservaciones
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
        Public ReadOnly Property AgenteIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgenteID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempImporteTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempImporteTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempImporteNetoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempImporteNeto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempPortesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempPortes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempIDFacturaVentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempIDFacturaVenta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempImporteVariacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempImporteVariacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImporteSOLO_LISTADOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteSOLO_LISTADO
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempFormaPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempFormaPago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempAgenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempAgente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempObservacionesVentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempObservacionesVentas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempClienteSinIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempClienteSinIVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempLogoEmpresaIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempLogoEmpresaID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempContactoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempContacto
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Facturas_VentaRow
            Get
                Return CType(Me.Rows(index),Facturas_VentaRow)
            End Get
        End Property
        
        Public Event Facturas_VentaRowChanging As Facturas_VentaRowChangeEventHandler
        
        Public Event Facturas_VentaRowChanged As Facturas_VentaRowChangeEventHandler
        
        Public Event Facturas_VentaRowDeleting As Facturas_VentaRowChangeEventHandler
        
        Public Event Facturas_VentaRowDeleted As Facturas_VentaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddFacturas_VentaRow(ByVal row As Facturas_VentaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddFacturas_VentaRow( _
                    ByVal Codigo As String,  _
                    ByVal ClienteID As Integer,  _
                    ByVal Fecha As Date,  _
                    ByVal FormaPagoID As Integer,  _
                    ByVal VariacionFinancieraID As Integer,  _
                    ByVal ImporteVariacionF As Decimal,  _
                    ByVal PorcVariacionF As Boolean,  _
                    ByVal Observaciones As String,  _
                    ByVal RazonSocial As String,  _
                    ByVal NombreComercial As String,  _
                    ByVal Direccion As String,  _
                    ByVal CodPostal As String,  _
                    ByVal Poblacion As String,  _
                    ByVal Provincia As String,  _
                    ByVal Pais As String,  _
                    ByVal CIF As String,  _
                    ByVal AgenteID As Integer,  _
                    ByVal TempImporteTotal As Decimal,  _
                    ByVal TempImporteNeto As Decimal,  _
                    ByVal TempPortes As Decimal,  _
                    ByVal TempIDFacturaVenta As Integer,  _
                    ByVal TempImporteVariacion As Decimal,  _
                    ByVal ImporteSOLO_LISTADO As Decimal,  _
                    ByVal Param1 As String,  _
                    ByVal Param2 As String,  _
                    ByVal Param3 As String,  _
                    ByVal Param4 As String,  _
                    ByVal Param5 As String,  _
                    ByVal Param6 As String,  _
                    ByVal Param7 As String,  _
                    ByVal Param8 As String,  _
                    ByVal Param9 As String,  _
                    ByVal Param10 As String,  _
                    ByVal TempFormaPago As String,  _
                    ByVal TempAgente As String,  _
                    ByVal TempObservacionesVentas As String,  _
                    ByVal TempClienteSinIVA As Boolean,  _
                    ByVal TempLogoEmpresaID As Integer,  _
                    ByVal TempContacto As String) As Facturas_VentaRow
            Dim rowFacturas_VentaRow As Facturas_VentaRow = CType(Me.NewRow,Facturas_VentaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Codigo, ClienteID, Fecha, FormaPagoID, VariacionFinancieraID, ImporteVariacionF, PorcVariacionF, Observaciones, RazonSocial, NombreComercial, Direccion, CodPostal, Poblacion, Provincia, Pais, CIF, AgenteID, TempImporteTotal, TempImporteNeto, TempPortes, TempIDFacturaVenta, TempImporteVariacion, ImporteSOLO_LISTADO, Param1, Param2, Param3, Param4, Param5, Param6, Param7, Param8, Param9, Param10, TempFormaPago, TempAgente, TempObservacionesVentas, TempClienteSinIVA, TempLogoEmpresaID, TempContacto}
            rowFacturas_VentaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFacturas_VentaRow)
            Return rowFacturas_VentaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIDFacturaVenta(ByVal IDFacturaVenta As Integer) As Facturas_VentaRow
            Return CType(Me.Rows.Find(New Object() {IDFacturaVenta}),Facturas_VentaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Facturas_VentaDataTable = CType(MyBase.Clone,Facturas_VentaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Facturas_VentaDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDFacturaVenta = MyBase.Columns("IDFacturaVenta")
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnClienteID = MyBase.Columns("ClienteID")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnFormaPagoID = MyBase.Columns("FormaPagoID")
            Me.columnVariacionFinancieraID = MyBase.Columns("VariacionFinancieraID")
            Me.columnImporteVariacionF = MyBase.Columns("ImporteVariacionF")
            Me.columnPorcVariacionF = MyBase.Columns("PorcVariacionF")
            Me.columnObservaciones = MyBase.Columns("Observaciones")
            Me.columnRazonSocial = MyBase.Columns("RazonSocial")
            Me.columnNombreComercial = MyBase.Columns("NombreComercial")
            Me.columnDireccion = MyBase.Columns("Direccion")
            Me.columnCodPostal = MyBase.Columns("CodPostal")
            Me.columnPoblacion = MyBase.Columns("Poblacion")
            Me.columnProvincia = MyBase.Columns("Provincia")
            Me.columnPais = MyBase.Columns("Pais")
            Me.columnCIF = MyBase.Columns("CIF")
            Me.columnAgenteID = MyBase.Columns("AgenteID")
            Me.columnTempImporteTotal = MyBase.Columns("TempImporteTotal")
            Me.columnTempImporteNeto = MyBase.Columns("TempImporteNeto")
            Me.columnTempPortes = MyBase.Columns("TempPortes")
            Me.columnTempIDFacturaVenta = MyBase.Columns("TempIDFacturaVenta")
            Me.columnTempImporteVariacion = MyBase.Columns("TempImporteVariacion")
            Me.columnImporteSOLO_LISTADO = MyBase.Columns("ImporteSOLO_LISTADO")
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
            Me.columnTempFormaPago = MyBase.Columns("TempFormaPago")
            Me.columnTempAgente = MyBase.Columns("TempAgente")
            Me.columnTempObservacionesVentas = MyBase.Columns("TempObservacionesVentas")
            Me.columnTempClienteSinIVA = MyBase.Columns("TempClienteSinIVA")
            Me.columnTempLogoEmpresaID = MyBase.Columns("TempLogoEmpresaID")
            Me.columnTempContacto = MyBase.Columns("TempContacto")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDFacturaVenta = New Global.System.Data.DataColumn("IDFacturaVenta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDFacturaVenta)
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnClienteID = New Global.System.Data.DataColumn("ClienteID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClienteID)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnFormaPagoID = New Global.System.Data.DataColumn("FormaPagoID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaPagoID)
            Me.columnVariacionFinancieraID = New Global.System.Data.DataColumn("VariacionFinancieraID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVariacionFinancieraID)
            Me.columnImporteVariacionF = New Global.System.Data.DataColumn("ImporteVariacionF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteVariacionF)
            Me.columnPorcVariacionF = New Global.System.Data.DataColumn("PorcVariacionF", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcVariacionF)
            Me.columnObservaciones = New Global.System.Data.DataColumn("Observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservaciones)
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
            Me.columnAgenteID = New Global.System.Data.DataColumn("AgenteID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgenteID)
            Me.columnTempImporteTotal = New Global.System.Data.DataColumn("TempImporteTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempImporteTotal)
            Me.columnTempImporteNeto = New Global.System.Data.DataColumn("TempImporteNeto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempImporteNeto)
            Me.columnTempPortes = New Global.System.Data.DataColumn("TempPortes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempPortes)
            Me.columnTempIDFacturaVenta = New Global.System.Data.DataColumn("TempIDFacturaVenta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempIDFacturaVenta)
            Me.columnTempImporteVariacion = New Global.System.Data.DataColumn("TempImporteVariacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempImporteVariacion)
            Me.columnImporteSOLO_LISTADO = New Global.System.Data.DataColumn("ImporteSOLO_LISTADO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteSOLO_LISTADO)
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
            Me.columnTempFormaPago = New Global.System.Data.DataColumn("TempFormaPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempFormaPago)
            Me.columnTempAgente = New Global.System.Data.DataColumn("TempAgente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempAgente)
            Me.columnTempObservacionesVentas = New Global.System.Data.DataColumn("TempObservacionesVentas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempObservacionesVentas)
            Me.columnTempClienteSinIVA = New Global.System.Data.DataColumn("TempClienteSinIVA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempClienteSinIVA)
            Me.columnTempLogoEmpresaID = New Global.System.Data.DataColumn("TempLogoEmpresaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempLogoEmpresaID)
            Me.columnTempContacto = New Global.System.Data.DataColumn("TempContacto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempContacto)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDFacturaVenta}, true))
            Me.columnIDFacturaVenta.AutoIncrement = true
            Me.columnIDFacturaVenta.AutoIncrementSeed = -1
            Me.columnIDFacturaVenta.AutoIncrementStep = -1
            Me.columnIDFacturaVenta.AllowDBNull = false
            Me.columnIDFacturaVenta.ReadOnly = true
            Me.columnIDFacturaVenta.Unique = true
            Me.columnCodigo.AllowDBNull = false
            Me.columnCodigo.MaxLength = 25
            Me.columnClienteID.AllowDBNull = false
            Me.columnFecha.AllowDBNull = false
            Me.columnFormaPagoID.AllowDBNull = false
            Me.columnVariacionFinancieraID.AllowDBNull = false
            Me.columnPorcVariacionF.AllowDBNull = false
            Me.columnObservaciones.MaxLength = 2147483647
            Me.columnRazonSocial.MaxLength = 150
            Me.columnNombreComercial.MaxLength = 150
            Me.columnDireccion.MaxLength = 150
            Me.columnCodPostal.MaxLength = 25
            Me.columnPoblacion.MaxLength = 50
            Me.columnProvincia.MaxLength = 50
            Me.columnPais.MaxLength = 50
            Me.columnCIF.MaxLength = 25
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
            Me.columnTempFormaPago.MaxLength = 150
            Me.columnTempAgente.MaxLength = 150
            Me.columnTempObservacionesVentas.MaxLength = 2147483647
            Me.columnTempContacto.MaxLength = 150
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewFacturas_VentaRow() As Facturas_VentaRow
            Return CType(Me.NewRow,Facturas_VentaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Facturas_VentaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Facturas_VentaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Facturas_VentaRowChangedEvent) Is Nothing) Then
                RaiseEvent Facturas_VentaRowChanged(Me, New Facturas_VentaRowChangeEvent(CType(e.Row,Facturas_VentaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Facturas_VentaRowChangingEvent) Is Nothing) Then
                RaiseEvent Facturas_VentaRowChanging(Me, New Facturas_VentaRowChangeEvent(CType(e.Row,Facturas_VentaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Facturas_VentaRowDeletedEvent) Is Nothing) Then
                RaiseEvent Facturas_VentaRowDeleted(Me, New Facturas_VentaRowChangeEvent(CType(e.Row,Facturas_VentaRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
