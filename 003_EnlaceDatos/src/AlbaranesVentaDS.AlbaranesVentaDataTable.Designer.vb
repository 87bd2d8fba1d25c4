Partial Public Class AlbaranesVentaDS
    Inherits Global.System.Data.DataSet
    Implements IMantenimiento, IReglas
    
    Public Sub CorrigeImporteSOLO_LISTADO()
        Try
            QuitarEventos()
            Clear()
            CargarMantenimiento("ImporteSOLO_LISTADO IS NULL", True)
            AñadeTempAlbaranesLineas(True)
            AñadeTempAlbaranes(True)
            For i As Integer = 0 To Albaranes_Venta.Count - 1
                Albaranes_Venta(i).ImporteSOLO_LISTADO = Albaranes_Venta(i).TempImporteTotal
            Next
            Guardar()
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Sub
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Albaranes_VentaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnIDAlbaranVenta As Global.System.Data.DataColumn
        
        Private columnCodigo As Global.System.Data.DataColumn
        
        Private columnClienteID As Global.System.Data.DataColumn
        
        Private columnFechaAlta As Global.System.Data.DataColumn
        
        Private columnRazonSocial As Global.System.Data.DataColumn
        
        Private columnNombreComercial As Global.System.Data.DataColumn
        
        Private columnDireccion As Global.System.Data.DataColumn
        
        Private columnCodPostal As Global.System.Data.DataColumn
        
        Private columnPoblacion As Global.System.Data.DataColumn
        
        Private columnProvincia As Global.System.Data.DataColumn
        
        Private columnPais As Global.System.Data.DataColumn
        
        Private columnCIF As Global.System.Data.DataColumn
        
        Private columnAgenteID As Global.System.Data.DataColumn
        
        Private columnObservaciones As Global.System.Data.DataColumn
        
        Private columnFormaPagoID As Global.System.Data.DataColumn
        
        Private columnPortes As Global.System.Data.DataColumn
        
        Private columnPortesPagados As Global.System.Data.DataColumn
        
        Private columnFacturaVentaID As Global.System.Data.DataColumn
        
        Private columnTempIDAlbaranVenta As Global.System.Data.DataColumn
        
        Private columnTempNeto As Global.System.Data.DataColumn
        
        Private columnTempImporteTotal As Global.System.Data.DataColumn
        
        Private columnTempTienePendiente As Global.System.Data.DataColumn
        
        Private columnTempValida As Global.System.Data.DataColumn
        
        Private columnAbono As Global.System.Data.DataColumn
        
        Private columnTempAño As Global.System.Data.DataColumn
        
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
        
        Private columnTempImporteSinPortes As Global.System.Data.DataColumn
        
        Private columnTempAgente As Global.System.Data.DataColumn
        
        Private columnTempObservacionesPreparacion As Global.System.Data.DataColumn
        
        Private columnTempClienteSinIVA As Global.System.Data.DataColumn
        
        Private columnTempLogoEmpresID As Global.System.Data.DataColumn
        
        Private columnTempContacto As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Albaranes_Venta"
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
        Public ReadOnly Property IDAlbaranVentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDAlbaranVenta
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
        Public ReadOnly Property FechaAltaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaAlta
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
        Public ReadOnly Property ObservacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservaciones
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FormaPagoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormaPagoID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PortesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPortes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PortesPagadosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPortesPagados
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FacturaVentaIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFacturaVentaID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempIDAlbaranVentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempIDAlbaranVenta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempNetoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempNeto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempImporteTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempImporteTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempTienePendienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempTienePendiente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempValidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempValida
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AbonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAbono
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempAñoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempAño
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
        Public ReadOnly Property TempImporteSinPortesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempImporteSinPortes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempAgenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempAgente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempObservacionesPreparacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempObservacionesPreparacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempClienteSinIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempClienteSinIVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempLogoEmpresIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempLogoEmpresID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Albaranes_VentaRow
            Get
                Return CType(Me.Rows(index),Albaranes_VentaRow)
            End Get
        End Property
        
        Public Event Albaranes_VentaRowChanging As Albaranes_VentaRowChangeEventHandler
        
        Public Event Albaranes_VentaRowChanged As Albaranes_VentaRowChangeEventHandler
        
        Public Event Albaranes_VentaRowDeleting As Albaranes_VentaRowChangeEventHandler
        
        Public Event Albaranes_VentaRowDeleted As Albaranes_VentaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAlbaranes_VentaRow(ByVal row As Albaranes_VentaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAlbaranes_VentaRow( _
                    ByVal Codigo As String,  _
                    ByVal ClienteID As Integer,  _
                    ByVal FechaAlta As Date,  _
                    ByVal RazonSocial As String,  _
                    ByVal NombreComercial As String,  _
                    ByVal Direccion As String,  _
                    ByVal CodPostal As String,  _
                    ByVal Poblacion As String,  _
                    ByVal Provincia As String,  _
                    ByVal Pais As String,  _
                    ByVal CIF As String,  _
                    ByVal AgenteID As Integer,  _
                    ByVal Observaciones As String,  _
                    ByVal FormaPagoID As Integer,  _
                    ByVal Portes As Decimal,  _
                    ByVal PortesPagados As Boolean,  _
                    ByVal FacturaVentaID As Integer,  _
                    ByVal TempIDAlbaranVenta As Integer,  _
                    ByVal TempNeto As Decimal,  _
                    ByVal TempImporteTotal As Decimal,  _
                    ByVal TempTienePendiente As Boolean,  _
                    ByVal TempValida As Boolean,  _
                    ByVal Abono As Boolean,  _
                    ByVal TempAño As Short,  _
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
                    ByVal TempImporteSinPortes As Decimal,  _
                    ByVal TempAgente As String,  _
                    ByVal TempObservacionesPreparacion As String,  _
                    ByVal TempClienteSinIVA As Boolean,  _
                    ByVal TempLogoEmpresID As Integer,  _
                    ByVal TempContacto As String) As Albaranes_VentaRow
            Dim rowAlbaranes_VentaRow As Albaranes_VentaRow = CType(Me.NewRow,Albaranes_VentaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Codigo, ClienteID, FechaAlta, RazonSocial, NombreComercial, Direccion, CodPostal, Poblacion, Provincia, Pais, CIF, AgenteID, Observaciones, FormaPagoID, Portes, PortesPagados, FacturaVentaID, TempIDAlbaranVenta, TempNeto, TempImporteTotal, TempTienePendiente, TempValida, Abono, TempAño, ImporteSOLO_LISTADO, Param1, Param2, Param3, Param4, Param5, Param6, Param7, Param8, Param9, Param10, TempFormaPago, TempImporteSinPortes, TempAgente, TempObservacionesPreparacion, TempClienteSinIVA, TempLogoEmpresID, TempContacto}
            rowAlbaranes_VentaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAlbaranes_VentaRow)
            Return rowAlbaranes_VentaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIDAlbaranVenta(ByVal IDAlbaranVenta As Integer) As Albaranes_VentaRow
            Return CType(Me.Rows.Find(New Object() {IDAlbaranVenta}),Albaranes_VentaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Albaranes_VentaDataTable = CType(MyBase.Clone,Albaranes_VentaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Albaranes_VentaDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDAlbaranVenta = MyBase.Columns("IDAlbaranVenta")
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnClienteID = MyBase.Columns("ClienteID")
            Me.columnFechaAlta = MyBase.Columns("FechaAlta")
            Me.columnRazonSocial = MyBase.Columns("RazonSocial")
            Me.columnNombreComercial = MyBase.Columns("NombreComercial")
            Me.columnDireccion = MyBase.Columns("Direccion")
            Me.columnCodPostal = MyBase.Columns("CodPostal")
            Me.columnPoblacion = MyBase.Columns("Poblacion")
            Me.columnProvincia = MyBase.Columns("Provincia")
            Me.columnPais = MyBase.Columns("Pais")
            Me.columnCIF = MyBase.Columns("CIF")
            Me.columnAgenteID = MyBase.Columns("AgenteID")
            Me.columnObservaciones = MyBase.Columns("Observaciones")
            Me.columnFormaPagoID = MyBase.Columns("FormaPagoID")
            Me.columnPortes = MyBase.Columns("Portes")
            Me.columnPortesPagados = MyBase.Columns("PortesPagados")
            Me.columnFacturaVentaID = MyBase.Columns("FacturaVentaID")
            Me.columnTempIDAlbaranVenta = MyBase.Columns("TempIDAlbaranVenta")
            Me.columnTempNeto = MyBase.Columns("TempNeto")
            Me.columnTempImporteTotal = MyBase.Columns("TempImporteTotal")
            Me.columnTempTienePendiente = MyBase.Columns("TempTienePendiente")
            Me.columnTempValida = MyBase.Columns("TempValida")
            Me.columnAbono = MyBase.Columns("Abono")
            Me.columnTempAño = MyBase.Columns("TempAño")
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
            Me.columnTempImporteSinPortes = MyBase.Columns("TempImporteSinPortes")
            Me.columnTempAgente = MyBase.Columns("TempAgente")
            Me.columnTempObservacionesPreparacion = MyBase.Columns("TempObservacionesPreparacion")
            Me.columnTempClienteSinIVA = MyBase.Columns("TempClienteSinIVA")
            Me.columnTempLogoEmpresID = MyBase.Columns("TempLogoEmpresID")
            Me.columnTempContacto = MyBase.Columns("TempContacto")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDAlbaranVenta = New Global.System.Data.DataColumn("IDAlbaranVenta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDAlbaranVenta)
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnClienteID = New Global.System.Data.DataColumn("ClienteID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClienteID)
            Me.columnFechaAlta = New Global.System.Data.DataColumn("FechaAlta", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaAlta)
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
            Me.columnObservaciones = New Global.System.Data.DataColumn("Observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservaciones)
            Me.columnFormaPagoID = New Global.System.Data.DataColumn("FormaPagoID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaPagoID)
            Me.columnPortes = New Global.System.Data.DataColumn("Portes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPortes)
            Me.columnPortesPagados = New Global.System.Data.DataColumn("PortesPagados", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPortesPagados)
            Me.columnFacturaVentaID = New Global.System.Data.DataColumn("FacturaVentaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFacturaVentaID)
            Me.columnTempIDAlbaranVenta = New Global.System.Data.DataColumn("TempIDAlbaranVenta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempIDAlbaranVenta)
            Me.columnTempNeto = New Global.System.Data.DataColumn("TempNeto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempNeto)
            Me.columnTempImporteTotal = New Global.System.Data.DataColumn("TempImporteTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempImporteTotal)
            Me.columnTempTienePendiente = New Global.System.Data.DataColumn("TempTienePendiente", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempTienePendiente)
            Me.columnTempValida = New Global.System.Data.DataColumn("TempValida", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempValida)
            Me.columnAbono = New Global.System.Data.DataColumn("Abono", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAbono)
            Me.columnTempAño = New Global.System.Data.DataColumn("TempAño", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempAño)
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
            Me.columnTempImporteSinPortes = New Global.System.Data.DataColumn("TempImporteSinPortes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempImporteSinPortes)
            Me.columnTempAgente = New Global.System.Data.DataColumn("TempAgente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempAgente)
            Me.columnTempObservacionesPreparacion = New Global.System.Data.DataColumn("TempObservacionesPreparacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempObservacionesPreparacion)
            Me.columnTempClienteSinIVA = New Global.System.Data.DataColumn("TempClienteSinIVA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempClienteSinIVA)
            Me.columnTempLogoEmpresID = New Global.System.Data.DataColumn("TempLogoEmpresID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempLogoEmpresID)
            Me.columnTempContacto = New Global.System.Data.DataColumn("TempContacto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempContacto)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDAlbaranVenta}, true))
            Me.columnIDAlbaranVenta.AutoIncrement = true
            Me.columnIDAlbaranVenta.AutoIncrementSeed = -1
            Me.columnIDAlbaranVenta.AutoIncrementStep = -1
            Me.columnIDAlbaranVenta.AllowDBNull = false
            Me.columnIDAlbaranVenta.ReadOnly = true
            Me.columnIDAlbaranVenta.Unique = true
            Me.columnCodigo.AllowDBNull = false
            Me.columnCodigo.MaxLength = 25
            Me.columnClienteID.AllowDBNull = false
            Me.columnFechaAlta.AllowDBNull = false
            Me.columnRazonSocial.MaxLength = 150
            Me.columnNombreComercial.MaxLength = 150
            Me.columnDireccion.MaxLength = 150
            Me.columnCodPostal.MaxLength = 25
            Me.columnPoblacion.MaxLength = 50
            Me.columnProvincia.MaxLength = 50
            Me.columnPais.MaxLength = 50
            Me.columnCIF.MaxLength = 25
            Me.columnObservaciones.MaxLength = 2147483647
            Me.columnFormaPagoID.AllowDBNull = false
            Me.columnPortesPagados.AllowDBNull = false
            Me.columnAbono.AllowDBNull = false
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
            Me.columnTempObservacionesPreparacion.MaxLength = 2147483647
            Me.columnTempContacto.MaxLength = 150
        End Sub
        
    End Class
    
End Class
