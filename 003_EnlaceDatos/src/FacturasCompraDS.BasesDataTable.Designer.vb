Option Strict Off
Option Explicit On

Partial Public Class FacturasCompraDS
    Inherits Global.System.Data.DataSet
    Implements IReglas, IMantenimiento
    
    Partial Public Class Bases_ImponiblesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Bases_ImponiblesDataTable = CType(MyBase.Clone,Bases_ImponiblesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Bases_ImponiblesDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDBaseImponible = MyBase.Columns("IDBaseImponible")
            Me.columnFacturaCompraID = MyBase.Columns("FacturaCompraID")
            Me.columnIVAID = MyBase.Columns("IVAID")
            Me.columnBaseImponible = MyBase.Columns("BaseImponible")
            Me.columnIVA = MyBase.Columns("IVA")
            Me.columnRecargoEquivalencia = MyBase.Columns("RecargoEquivalencia")
            Me.columnImporteIVA = MyBase.Columns("ImporteIVA")
            Me.columnImporteRecargo = MyBase.Columns("ImporteRecargo")
            Me.columnTieneRecargo = MyBase.Columns("TieneRecargo")
            Me.columnTempFecha = MyBase.Columns("TempFecha")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDBaseImponible = New Global.System.Data.DataColumn("IDBaseImponible", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDBaseImponible)
            Me.columnFacturaCompraID = New Global.System.Data.DataColumn("FacturaCompraID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFacturaCompraID)
            Me.columnIVAID = New Global.System.Data.DataColumn("IVAID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVAID)
            Me.columnBaseImponible = New Global.System.Data.DataColumn("BaseImponible", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseImponible)
            Me.columnIVA = New Global.System.Data.DataColumn("IVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA)
            Me.columnRecargoEquivalencia = New Global.System.Data.DataColumn("RecargoEquivalencia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecargoEquivalencia)
            Me.columnImporteIVA = New Global.System.Data.DataColumn("ImporteIVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteIVA)
            Me.columnImporteRecargo = New Global.System.Data.DataColumn("ImporteRecargo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteRecargo)
            Me.columnTieneRecargo = New Global.System.Data.DataColumn("TieneRecargo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTieneRecargo)
            Me.columnTempFecha = New Global.System.Data.DataColumn("TempFecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempFecha)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDBaseImponible}, true))
            Me.columnIDBaseImponible.AutoIncrement = true
            Me.columnIDBaseImponible.AutoIncrementSeed = -1
            Me.columnIDBaseImponible.AutoIncrementStep = -1
            Me.columnIDBaseImponible.AllowDBNull = false
            Me.columnIDBaseImponible.Unique = true
            Me.columnFacturaCompraID.Caption = "PedidoID"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewBases_ImponiblesRow() As Bases_ImponiblesRow
            Return CType(Me.NewRow,Bases_ImponiblesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Bases_ImponiblesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Bases_ImponiblesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Bases_ImponiblesRowChangedEvent) Is Nothing) Then
                RaiseEvent Bases_ImponiblesRowChanged(Me, New Bases_ImponiblesRowChangeEvent(CType(e.Row,Bases_ImponiblesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Bases_ImponiblesRowChangingEvent) Is Nothing) Then
                RaiseEvent Bases_ImponiblesRowChanging(Me, New Bases_ImponiblesRowChangeEvent(CType(e.Row,Bases_ImponiblesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Bases_ImponiblesRowDeletedEvent) Is Nothing) Then
                RaiseEvent Bases_ImponiblesRowDeleted(Me, New Bases_ImponiblesRowChangeEvent(CType(e.Row,Bases_ImponiblesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Bases_ImponiblesRowDeletingEvent) Is Nothing) Then
                RaiseEvent Bases_ImponiblesRowDeleting(Me, New Bases_ImponiblesRowChangeEvent(CType(e.Row,Bases_ImponiblesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveBases_ImponiblesRow(ByVal row As Bases_ImponiblesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As FacturasCompraDS = New FacturasCompraDS
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Bases_ImponiblesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Facturas_CompraRow
        Inherits Global.System.Data.DataRow
        
        Private tableFacturas_Compra As Facturas_CompraDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFacturas_Compra = CType(Me.Table,Facturas_CompraDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDFacturaCompra() As Integer
            Get
                Return CType(Me(Me.tableFacturas_Compra.IDFacturaCompraColumn),Integer)
            End Get
            Set
                Me(Me.tableFacturas_Compra.IDFacturaCompraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As String
            Get
                Return CType(Me(Me.tableFacturas_Compra.CodigoColumn),String)
            End Get
            Set
                Me(Me.tableFacturas_Compra.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProveedorID() As Integer
            Get
                Return CType(Me(Me.tableFacturas_Compra.ProveedorIDColumn),Integer)
            End Get
            Set
                Me(Me.tableFacturas_Compra.ProveedorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fecha() As Date
            Get
                Return CType(Me(Me.tableFacturas_Compra.FechaColumn),Date)
            End Get
            Set
                Me(Me.tableFacturas_Compra.FechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RazonSocial() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_Compra.RazonSocialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RazonSocial' de la tabla 'Facturas_Compra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_Compra.RazonSocialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreComercial() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_Compra.NombreComercialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreComercial' de la tabla 'Facturas_Compra' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_Compra.NombreComercialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Direccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_Compra.DireccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Direccion' de la tabla 'Facturas_Compra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_Compra.DireccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodPostal() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_Compra.CodPostalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodPostal' de la tabla 'Facturas_Compra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_Compra.CodPostalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Poblacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_Compra.PoblacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Poblacion' de la tabla 'Facturas_Compra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_Compra.PoblacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Provincia() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_Compra.ProvinciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Provincia' de la tabla 'Facturas_Compra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_Compra.ProvinciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pais() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_Compra.PaisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Pais' de la tabla 'Facturas_Compra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_Compra.PaisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CIF() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_Compra.CIFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CIF' de la tabla 'Facturas_Compra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_Compra.CIFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FormaPagoID() As Integer
            Get
                Return CType(Me(Me.tableFacturas_Compra.FormaPagoIDColumn),Integer)
            End Get
            Set
                Me(Me.tableFacturas_Compra.FormaPagoIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VariacionFinancieraID() As Integer
            Get
                Return CType(Me(Me.tableFacturas_Compra.VariacionFinancieraIDColumn),Integer)
            End Get
            Set
                Me(Me.tableFacturas_Compra.VariacionFinancieraIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImporteVariacionF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_Compra.ImporteVariacionFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImporteVariacionF' de la tabla 'Facturas_Compra' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_Compra.ImporteVariacionFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PorcVariacionF() As Boolean
            Get
                Return CType(Me(Me.tableFacturas_Compra.PorcVariacionFColumn),Boolean)
            End Get
            Set
                Me(Me.tableFacturas_Compra.PorcVariacionFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Observaciones() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_Compra.ObservacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Observaciones' de la tabla 'Facturas_Compra' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_Compra.ObservacionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BaseRetencion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_Compra.BaseRetencionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BaseRetencion' de la tabla 'Facturas_Compra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_Compra.BaseRetencionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Retencion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_Compra.RetencionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Retencion' de la tabla 'Facturas_Compra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_Compra.RetencionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodigoProveedor() As String
            Get
                Return CType(Me(Me.tableFacturas_Compra.CodigoProveedorColumn),String)
            End Get
            Set
                Me(Me.tableFacturas_Compra.CodigoProveedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempImporteTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_Compra.TempImporteTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempImporteTotal' de la tabla 'Facturas_Compra' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_Compra.TempImporteTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempImporteNeto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_Compra.TempImporteNetoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempImporteNeto' de la tabla 'Facturas_Compra' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_Compra.TempImporteNetoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempPortes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_Compra.TempPortesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempPortes' de la tabla 'Facturas_Compra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_Compra.TempPortesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempIDFacturaCompra() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_Compra.TempIDFacturaCompraColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempIDFacturaCompra' de la tabla 'Facturas_Compra' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_Compra.TempIDFacturaCompraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempImporteVariacion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_Compra.TempImporteVariacionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempImporteVariacion' de la tabla 'Facturas_Compra' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_Compra.TempImporteVariacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempCuota() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_Compra.TempCuotaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempCuota' de la tabla 'Facturas_Compra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_Compra.TempCuotaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImporteSOLO_LISTADO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_Compra.ImporteSOLO_LISTADOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImporteSOLO_LISTADO' de la tabla 'Facturas_Compra' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_Compra.ImporteSOLO_LISTADOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Param1() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_Compra.Param1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param1' de la tabla 'Facturas_Compra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_Compra.Param1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Param2() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_Compra.Param2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param2' de la tabla 'Facturas_Compra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_Compra.Param2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Param3() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_Compra.Param3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param3' de la tabla 'Facturas_Compra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_Compra.Param3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Param4() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_Compra.Param4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param4' de la tabla 'Facturas_Compra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_Compra.Param4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Param5() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_Compra.Param5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param5' de la tabla 'Facturas_Compra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_Compra.Param5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Param6() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_Compra.Param6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param6' de la tabla 'Facturas_Compra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_Compra.Param6Column) = value
            End Set
        End Property
        
    End Class
    
End Class
