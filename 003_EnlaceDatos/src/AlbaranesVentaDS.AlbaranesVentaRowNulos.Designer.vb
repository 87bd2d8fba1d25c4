Option Strict Off
Option Explicit On

Partial Public Class AlbaranesVentaDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Albaranes_VentaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParam7Null()
            Me(Me.tableAlbaranes_Venta.Param7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParam8Null() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Venta.Param8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParam8Null()
            Me(Me.tableAlbaranes_Venta.Param8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParam9Null() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Venta.Param9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParam9Null()
            Me(Me.tableAlbaranes_Venta.Param9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParam10Null() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Venta.Param10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParam10Null()
            Me(Me.tableAlbaranes_Venta.Param10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempFormaPagoNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Venta.TempFormaPagoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempFormaPagoNull()
            Me(Me.tableAlbaranes_Venta.TempFormaPagoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempImporteSinPortesNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Venta.TempImporteSinPortesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempImporteSinPortesNull()
            Me(Me.tableAlbaranes_Venta.TempImporteSinPortesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempAgenteNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Venta.TempAgenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempAgenteNull()
            Me(Me.tableAlbaranes_Venta.TempAgenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempObservacionesPreparacionNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Venta.TempObservacionesPreparacionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempObservacionesPreparacionNull()
            Me(Me.tableAlbaranes_Venta.TempObservacionesPreparacionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempClienteSinIVANull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Venta.TempClienteSinIVAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempClienteSinIVANull()
            Me(Me.tableAlbaranes_Venta.TempClienteSinIVAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempLogoEmpresIDNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Venta.TempLogoEmpresIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempLogoEmpresIDNull()
            Me(Me.tableAlbaranes_Venta.TempLogoEmpresIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempContactoNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Venta.TempContactoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempContactoNull()
            Me(Me.tableAlbaranes_Venta.TempContactoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetBases_ImponiblesRows() As Bases_ImponiblesRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_Albaranes_Venta_Bases_Imponibles")),Bases_ImponiblesRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetAlbaranes_Venta_LineasRows() As Albaranes_Venta_LineasRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_Albaranes_Venta_Lineas_Albaranes_Venta")),Albaranes_Venta_LineasRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Albaranes_Venta_LineasRow
        Inherits Global.System.Data.DataRow
        
        Private tableAlbaranes_Venta_Lineas As Albaranes_Venta_LineasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAlbaranes_Venta_Lineas = CType(Me.Table,Albaranes_Venta_LineasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDAlbaranVentaLinea() As Integer
            Get
                Return CType(Me(Me.tableAlbaranes_Venta_Lineas.IDAlbaranVentaLineaColumn),Integer)
            End Get
            Set
                Me(Me.tableAlbaranes_Venta_Lineas.IDAlbaranVentaLineaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AlbaranVentaID() As Integer
            Get
                Return CType(Me(Me.tableAlbaranes_Venta_Lineas.AlbaranVentaIDColumn),Integer)
            End Get
            Set
                Me(Me.tableAlbaranes_Venta_Lineas.AlbaranVentaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ArticuloID() As Integer
            Get
                Return CType(Me(Me.tableAlbaranes_Venta_Lineas.ArticuloIDColumn),Integer)
            End Get
            Set
                Me(Me.tableAlbaranes_Venta_Lineas.ArticuloIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranes_Venta_Lineas.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Descripcion' de la tabla 'Albaranes_Venta_Lineas' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranes_Venta_Lineas.DescripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cantidad() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranes_Venta_Lineas.CantidadColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranes_Venta_Lineas.CantidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Precio() As Decimal
            Get
                Return CType(Me(Me.tableAlbaranes_Venta_Lineas.PrecioColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlbaranes_Venta_Lineas.PrecioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranes_Venta_Lineas.DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Dto' de la tabla 'Albaranes_Venta_Lineas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranes_Venta_Lineas.DtoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PedidoLineaID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranes_Venta_Lineas.PedidoLineaIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PedidoLineaID' de la tabla 'Albaranes_Venta_Lineas' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranes_Venta_Lineas.PedidoLineaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RecargoEquivalencia() As Boolean
            Get
                Return CType(Me(Me.tableAlbaranes_Venta_Lineas.RecargoEquivalenciaColumn),Boolean)
            End Get
            Set
                Me(Me.tableAlbaranes_Venta_Lineas.RecargoEquivalenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempNeto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranes_Venta_Lineas.TempNetoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempNeto' de la tabla 'Albaranes_Venta_Lineas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranes_Venta_Lineas.TempNetoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempStock() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranes_Venta_Lineas.TempStockColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempStock' de la tabla 'Albaranes_Venta_Lineas' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranes_Venta_Lineas.TempStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempPendiente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranes_Venta_Lineas.TempPendienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempPendiente' de la tabla 'Albaranes_Venta_Lineas' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranes_Venta_Lineas.TempPendienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempValida() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranes_Venta_Lineas.TempValidaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempValida' de la tabla 'Albaranes_Venta_Lineas' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranes_Venta_Lineas.TempValidaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempIDAlbaranVentaLinea() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranes_Venta_Lineas.TempIDAlbaranVentaLineaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempIDAlbaranVentaLinea' de la tabla 'Albaranes_Venta_Line"& _ 
                            "as' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranes_Venta_Lineas.TempIDAlbaranVentaLineaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrecioCosto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranes_Venta_Lineas.PrecioCostoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PrecioCosto' de la tabla 'Albaranes_Venta_Lineas' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranes_Venta_Lineas.PrecioCostoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrecioTPV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranes_Venta_Lineas.PrecioTPVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PrecioTPV' de la tabla 'Albaranes_Venta_Lineas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranes_Venta_Lineas.PrecioTPVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IVAID() As Integer
            Get
                Return CType(Me(Me.tableAlbaranes_Venta_Lineas.IVAIDColumn),Integer)
            End Get
            Set
                Me(Me.tableAlbaranes_Venta_Lineas.IVAIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempFechaAlta() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranes_Venta_Lineas.TempFechaAltaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempFechaAlta' de la tabla 'Albaranes_Venta_Lineas' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranes_Venta_Lineas.TempFechaAltaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempCodigo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranes_Venta_Lineas.TempCodigoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempCodigo' de la tabla 'Albaranes_Venta_Lineas' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranes_Venta_Lineas.TempCodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempPorcentajeIVA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranes_Venta_Lineas.TempPorcentajeIVAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempPorcentajeIVA' de la tabla 'Albaranes_Venta_Lineas' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranes_Venta_Lineas.TempPorcentajeIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempPorcentajeRecargo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranes_Venta_Lineas.TempPorcentajeRecargoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempPorcentajeRecargo' de la tabla 'Albaranes_Venta_Linea"& _ 
                            "s' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranes_Venta_Lineas.TempPorcentajeRecargoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempAlbaran() As String
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranes_Venta_Lineas.TempAlbaranColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempAlbaran' de la tabla 'Albaranes_Venta_Lineas' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranes_Venta_Lineas.TempAlbaranColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempClienteID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranes_Venta_Lineas.TempClienteIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempClienteID' de la tabla 'Albaranes_Venta_Lineas' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranes_Venta_Lineas.TempClienteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempNombreComercial() As String
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranes_Venta_Lineas.TempNombreComercialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempNombreComercial' de la tabla 'Albaranes_Venta_Lineas"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranes_Venta_Lineas.TempNombreComercialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempAño() As Short
            Get
                Try 
                    Return CType(Me(Me.tableAlbaranes_Venta_Lineas.TempAñoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempAño' de la tabla 'Albaranes_Venta_Lineas' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAlbaranes_Venta_Lineas.TempAñoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Albaranes_VentaRow() As Albaranes_VentaRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Albaranes_Venta_Lineas_Albaranes_Venta")),Albaranes_VentaRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Albaranes_Venta_Lineas_Albaranes_Venta"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Venta_Lineas.DescripcionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescripcionNull()
            Me(Me.tableAlbaranes_Venta_Lineas.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDtoNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Venta_Lineas.DtoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDtoNull()
            Me(Me.tableAlbaranes_Venta_Lineas.DtoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPedidoLineaIDNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Venta_Lineas.PedidoLineaIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPedidoLineaIDNull()
            Me(Me.tableAlbaranes_Venta_Lineas.PedidoLineaIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempNetoNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Venta_Lineas.TempNetoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempNetoNull()
            Me(Me.tableAlbaranes_Venta_Lineas.TempNetoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempStockNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Venta_Lineas.TempStockColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempStockNull()
            Me(Me.tableAlbaranes_Venta_Lineas.TempStockColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempPendienteNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Venta_Lineas.TempPendienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempPendienteNull()
            Me(Me.tableAlbaranes_Venta_Lineas.TempPendienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempValidaNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Venta_Lineas.TempValidaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempValidaNull()
            Me(Me.tableAlbaranes_Venta_Lineas.TempValidaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempIDAlbaranVentaLineaNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Venta_Lineas.TempIDAlbaranVentaLineaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempIDAlbaranVentaLineaNull()
            Me(Me.tableAlbaranes_Venta_Lineas.TempIDAlbaranVentaLineaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrecioCostoNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Venta_Lineas.PrecioCostoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrecioCostoNull()
            Me(Me.tableAlbaranes_Venta_Lineas.PrecioCostoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrecioTPVNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Venta_Lineas.PrecioTPVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrecioTPVNull()
            Me(Me.tableAlbaranes_Venta_Lineas.PrecioTPVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempFechaAltaNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Venta_Lineas.TempFechaAltaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempFechaAltaNull()
            Me(Me.tableAlbaranes_Venta_Lineas.TempFechaAltaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempCodigoNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Venta_Lineas.TempCodigoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempCodigoNull()
            Me(Me.tableAlbaranes_Venta_Lineas.TempCodigoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempPorcentajeIVANull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Venta_Lineas.TempPorcentajeIVAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempPorcentajeIVANull()
            Me(Me.tableAlbaranes_Venta_Lineas.TempPorcentajeIVAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempPorcentajeRecargoNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Venta_Lineas.TempPorcentajeRecargoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempPorcentajeRecargoNull()
            Me(Me.tableAlbaranes_Venta_Lineas.TempPorcentajeRecargoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempAlbaranNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Venta_Lineas.TempAlbaranColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempAlbaranNull()
            Me(Me.tableAlbaranes_Venta_Lineas.TempAlbaranColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempClienteIDNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Venta_Lineas.TempClienteIDColumn)
        End Function
        
    End Class
    
End Class
