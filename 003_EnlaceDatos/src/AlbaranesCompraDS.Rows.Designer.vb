Option Strict Off
Option Explicit On

Partial Public Class AlbaranesCompraDS
    Inherits Global.System.Data.DataSet
    Implements IMantenimiento, IReglas
    
    Partial Public Class Albaranes_CompraRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParam5Null() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Compra.Param5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParam5Null()
            Me(Me.tableAlbaranes_Compra.Param5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParam6Null() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Compra.Param6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParam6Null()
            Me(Me.tableAlbaranes_Compra.Param6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParam7Null() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Compra.Param7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParam7Null()
            Me(Me.tableAlbaranes_Compra.Param7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParam8Null() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Compra.Param8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParam8Null()
            Me(Me.tableAlbaranes_Compra.Param8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParam9Null() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Compra.Param9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParam9Null()
            Me(Me.tableAlbaranes_Compra.Param9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParam10Null() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Compra.Param10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParam10Null()
            Me(Me.tableAlbaranes_Compra.Param10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempImporteSinPortesNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Compra.TempImporteSinPortesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempImporteSinPortesNull()
            Me(Me.tableAlbaranes_Compra.TempImporteSinPortesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempObservacionesPreparacionNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Compra.TempObservacionesPreparacionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempObservacionesPreparacionNull()
            Me(Me.tableAlbaranes_Compra.TempObservacionesPreparacionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempFormaPagoNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Compra.TempFormaPagoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempFormaPagoNull()
            Me(Me.tableAlbaranes_Compra.TempFormaPagoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetBases_ImponiblesRows() As Bases_ImponiblesRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_Albaranes_Compra_Bases_Imponibles")),Bases_ImponiblesRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetAlbaranes_Compra_LineasRows() As Albaranes_Compra_LineasRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_Albaranes_Compra_Lineas_Albaranes_Compra")),Albaranes_Compra_LineasRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Albaranes_Compra_LineasRow
        Inherits Global.System.Data.DataRow
        
        Private tableAlbaranes_Compra_Lineas As Albaranes_Compra_LineasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAlbaranes_Compra_Lineas = CType(Me.Table,Albaranes_Compra_LineasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDAlbaranCompraLinea() As Integer
            Get
                Return CType(Me(Me.tableAlbaranes_Compra_Lineas.IDAlbaranCompraLineaColumn),Integer)
            End Get
            Set
                Me(Me.tableAlbaranes_Compra_Lineas.IDAlbaranCompraLineaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AlbaranCompraID() As Integer
            Get
                Return CType(Me(Me.tableAlbaranes_Compra_Lineas.AlbaranCompraIDColumn),Integer)
            End Get
            Set
                Me(Me.tableAlbaranes_Compra_Lineas.AlbaranCompraIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ArticuloID() As Integer
            Get
                Return CType(Me(Me.tableAlbaranes_Compra_Lineas.ArticuloIDColumn),Integer)
            End Get
            Set
                Me(Me.tableAlbaranes_Compra_Lineas.ArticuloIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranes_Compra_Lineas.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Descripcion' de la tabla 'Albaranes_Compra_Lineas' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranes_Compra_Lineas.DescripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cantidad() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranes_Compra_Lineas.CantidadColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranes_Compra_Lineas.CantidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Precio() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranes_Compra_Lineas.PrecioColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranes_Compra_Lineas.PrecioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranes_Compra_Lineas.DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Dto' de la tabla 'Albaranes_Compra_Lineas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranes_Compra_Lineas.DtoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrdenCompraLineaID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranes_Compra_Lineas.OrdenCompraLineaIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'OrdenCompraLineaID' de la tabla 'Albaranes_Compra_Lineas'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranes_Compra_Lineas.OrdenCompraLineaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempNeto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranes_Compra_Lineas.TempNetoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempNeto' de la tabla 'Albaranes_Compra_Lineas' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranes_Compra_Lineas.TempNetoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempPendiente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranes_Compra_Lineas.TempPendienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempPendiente' de la tabla 'Albaranes_Compra_Lineas' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranes_Compra_Lineas.TempPendienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempIDAlbaranCompraLinea() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranes_Compra_Lineas.TempIDAlbaranCompraLineaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempIDAlbaranCompraLinea' de la tabla 'Albaranes_Compra_Li"& _ 
                            "neas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranes_Compra_Lineas.TempIDAlbaranCompraLineaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempValida() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranes_Compra_Lineas.TempValidaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempValida' de la tabla 'Albaranes_Compra_Lineas' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranes_Compra_Lineas.TempValidaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RecargoEquivalencia() As Boolean
            Get
                Return CType(Me(Me.tableAlbaranes_Compra_Lineas.RecargoEquivalenciaColumn),Boolean)
            End Get
            Set
                Me(Me.tableAlbaranes_Compra_Lineas.RecargoEquivalenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempStock() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranes_Compra_Lineas.TempStockColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempStock' de la tabla 'Albaranes_Compra_Lineas' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranes_Compra_Lineas.TempStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IVAID() As Integer
            Get
                Return CType(Me(Me.tableAlbaranes_Compra_Lineas.IVAIDColumn),Integer)
            End Get
            Set
                Me(Me.tableAlbaranes_Compra_Lineas.IVAIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempCodigo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranes_Compra_Lineas.TempCodigoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempCodigo' de la tabla 'Albaranes_Compra_Lineas' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranes_Compra_Lineas.TempCodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempFechaAlta() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranes_Compra_Lineas.TempFechaAltaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempFechaAlta' de la tabla 'Albaranes_Compra_Lineas' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranes_Compra_Lineas.TempFechaAltaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Albaranes_CompraRow() As Albaranes_CompraRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Albaranes_Compra_L"& _ 
                            "ineas_Albaranes_Compra")),Albaranes_CompraRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Albaranes_Compra_Lineas_A"& _ 
                            "lbaranes_Compra"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Compra_Lineas.DescripcionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescripcionNull()
            Me(Me.tableAlbaranes_Compra_Lineas.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDtoNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Compra_Lineas.DtoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDtoNull()
            Me(Me.tableAlbaranes_Compra_Lineas.DtoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrdenCompraLineaIDNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Compra_Lineas.OrdenCompraLineaIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrdenCompraLineaIDNull()
            Me(Me.tableAlbaranes_Compra_Lineas.OrdenCompraLineaIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempNetoNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Compra_Lineas.TempNetoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempNetoNull()
            Me(Me.tableAlbaranes_Compra_Lineas.TempNetoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempPendienteNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Compra_Lineas.TempPendienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempPendienteNull()
            Me(Me.tableAlbaranes_Compra_Lineas.TempPendienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempIDAlbaranCompraLineaNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Compra_Lineas.TempIDAlbaranCompraLineaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempIDAlbaranCompraLineaNull()
            Me(Me.tableAlbaranes_Compra_Lineas.TempIDAlbaranCompraLineaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempValidaNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Compra_Lineas.TempValidaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempValidaNull()
            Me(Me.tableAlbaranes_Compra_Lineas.TempValidaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempStockNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Compra_Lineas.TempStockColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempStockNull()
            Me(Me.tableAlbaranes_Compra_Lineas.TempStockColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempCodigoNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Compra_Lineas.TempCodigoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempCodigoNull()
            Me(Me.tableAlbaranes_Compra_Lineas.TempCodigoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempFechaAltaNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Compra_Lineas.TempFechaAltaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempFechaAltaNull()
            Me(Me.tableAlbaranes_Compra_Lineas.TempFechaAltaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Bases_ImponiblesRow
        Inherits Global.System.Data.DataRow
        
        Private tableBases_Imponibles As Bases_ImponiblesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBases_Imponibles = CType(Me.Table,Bases_ImponiblesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDBaseImponible() As Integer
            Get
                Return CType(Me(Me.tableBases_Imponibles.IDBaseImponibleColumn),Integer)
            End Get
            Set
                Me(Me.tableBases_Imponibles.IDBaseImponibleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AlbaranCompraID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBases_Imponibles.AlbaranCompraIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AlbaranCompraID' de la tabla 'Bases_Imponibles' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableBases_Imponibles.AlbaranCompraIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IVAID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBases_Imponibles.IVAIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IVAID' de la tabla 'Bases_Imponibles' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBases_Imponibles.IVAIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BaseImponible() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBases_Imponibles.BaseImponibleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BaseImponible' de la tabla 'Bases_Imponibles' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBases_Imponibles.BaseImponibleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IVA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBases_Imponibles.IVAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IVA' de la tabla 'Bases_Imponibles' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBases_Imponibles.IVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RecargoEquivalencia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBases_Imponibles.RecargoEquivalenciaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RecargoEquivalencia' de la tabla 'Bases_Imponibles' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableBases_Imponibles.RecargoEquivalenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImporteIVA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBases_Imponibles.ImporteIVAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImporteIVA' de la tabla 'Bases_Imponibles' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBases_Imponibles.ImporteIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImporteRecargo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBases_Imponibles.ImporteRecargoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImporteRecargo' de la tabla 'Bases_Imponibles' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableBases_Imponibles.ImporteRecargoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TieneRecargo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBases_Imponibles.TieneRecargoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TieneRecargo' de la tabla 'Bases_Imponibles' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBases_Imponibles.TieneRecargoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Albaranes_CompraRow() As Albaranes_CompraRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Albaranes_Compra_Ba"& _ 
                            "ses_Imponibles")),Albaranes_CompraRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Albaranes_Compra_Bases_Imp"& _ 
                            "onibles"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlbaranCompraIDNull() As Boolean
            Return Me.IsNull(Me.tableBases_Imponibles.AlbaranCompraIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlbaranCompraIDNull()
            Me(Me.tableBases_Imponibles.AlbaranCompraIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIVAIDNull() As Boolean
            Return Me.IsNull(Me.tableBases_Imponibles.IVAIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIVAIDNull()
            Me(Me.tableBases_Imponibles.IVAIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBaseImponibleNull() As Boolean
            Return Me.IsNull(Me.tableBases_Imponibles.BaseImponibleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBaseImponibleNull()
            Me(Me.tableBases_Imponibles.BaseImponibleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIVANull() As Boolean
            Return Me.IsNull(Me.tableBases_Imponibles.IVAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIVANull()
            Me(Me.tableBases_Imponibles.IVAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRecargoEquivalenciaNull() As Boolean
            Return Me.IsNull(Me.tableBases_Imponibles.RecargoEquivalenciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRecargoEquivalenciaNull()
            Me(Me.tableBases_Imponibles.RecargoEquivalenciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImporteIVANull() As Boolean
            Return Me.IsNull(Me.tableBases_Imponibles.ImporteIVAColumn)
        End Function
        
    End Class
    
End Class
