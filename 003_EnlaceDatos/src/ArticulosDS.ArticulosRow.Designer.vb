Option Strict Off
Option Explicit On


Partial Public Class ArticulosDS
    Inherits Global.System.Data.DataSet


    Partial Public Class ArticulosRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger, under Just My Code, step over these members. A
        ''' failed column read therefore shows up at the caller's line, not inside the row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IVAID() As Integer
            Get
                ' This getter has no DBNull guard. A DBNull value fails in CType and surfaces as a
                ' plain InvalidCastException, not as StrongTypingException.
                Return CType(Me(Me.tableArticulos.IVAIDColumn),Integer)
            End Get
            Set
                ' Writing through the DataRow indexer converts the value to the column type and
                ' raises the table's column-changing events. For a row that belongs to a table, it
                ' also turns an Unchanged row into Modified, so an adapter update will send it.
                Me(Me.tableArticulos.IVAIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Trazable() As Boolean
            Get
                ' Like IVAID, this getter is unguarded, so a DBNull Trazable raises
                ' InvalidCastException directly. Obsoleto, the other Boolean here, is guarded and
                ' has IsObsoletoNull.
                Return CType(Me(Me.tableArticulos.TrazableColumn),Boolean)
            End Get
            Set
                Me(Me.tableArticulos.TrazableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProveedorID() As Integer
            Get
                ' CType throws InvalidCastException when the column holds DBNull. The catch
                ' rethrows it as StrongTypingException naming the column, with the original as
                ' inner exception. Test IsProveedorIDNull before reading instead of catching this.
                Try 
                    Return CType(Me(Me.tableArticulos.ProveedorIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ProveedorID' de la tabla 'Articulos' es DBNull.", e)
                End Try
            End Get
            Set
                ' The property type is Integer, so assigning Nothing stores 0, not DBNull.
                ' Clearing the supplier takes SetProveedorIDNull.
                Me(Me.tableArticulos.ProveedorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Observaciones() As String
            Get
                ' DBNull also fails the cast to String. So a DBNull remark throws here, while a
                ' stored empty string reads back as "". IsObservacionesNull tells the two apart.
                Try 
                    Return CType(Me(Me.tableArticulos.ObservacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Observaciones' de la tabla 'Articulos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos.ObservacionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempIDArticulo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArticulos.TempIDArticuloColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' The message is split over two literals only to wrap the line. At run time it
                    ' is one string in the same form as the other columns' messages.
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempIDArticulo' de la tabla 'Articulos' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                ' As with ProveedorID, Nothing becomes 0 on the way in. SetTempIDArticuloNull is
                ' the only way to leave this column empty.
                Me(Me.tableArticulos.TempIDArticuloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempTarifa() As Decimal
            Get
                Try 
                    ' Reading a DBNull price throws rather than returning 0, so an unset tariff
                    ' never passes for a free item.
                    Return CType(Me(Me.tableArticulos.TempTarifaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempTarifa' de la tabla 'Articulos' es DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning Nothing stores 0D, and later reads cannot tell that from a real zero
                ' price. Use SetTempTarifaNull for an unknown price.
                Me(Me.tableArticulos.TempTarifaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempTarifaConIVA() As Decimal
            Get
                Try 
                    ' This value is stored independently of TempTarifa and TempIVA. Nothing here
                    ' derives it from them, so changing either of those leaves it as it was.
                    Return CType(Me(Me.tableArticulos.TempTarifaConIVAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempTarifaConIVA' de la tabla 'Articulos' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos.TempTarifaConIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodigoProveedor() As String
            Get
                Try 
                    ' This supplier code is a separate column from ProveedorID. Setting one never
                    ' updates or checks the other.
                    Return CType(Me(Me.tableArticulos.CodigoProveedorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodigoProveedor' de la tabla 'Articulos' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos.CodigoProveedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Obsoleto() As Boolean
            Get
                Try 
                    ' This column can hold True, False or DBNull, but the getter returns only the
                    ' first two and throws on DBNull. Check IsObsoletoNull before reading a
                    ' missing flag as False.
                    Return CType(Me(Me.tableArticulos.ObsoletoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Obsoleto' de la tabla 'Articulos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos.ObsoletoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Param1() As String
            Get
                Try 
                    ' Param1 through Param10 follow one pattern, each over its own column. None of
                    ' them reads, writes or falls back to another.
                    Return CType(Me(Me.tableArticulos.Param1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param1' de la tabla 'Articulos' es DBNull.", e)
                End Try
            End Get
            Set
                ' With Option Strict Off, a caller may pass a number here; Visual Basic converts
                ' it to String before it reaches the column.
                Me(Me.tableArticulos.Param1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Param2() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos.Param2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param2' de la tabla 'Articulos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos.Param2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Param3() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos.Param3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param3' de la tabla 'Articulos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos.Param3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Param4() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos.Param4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param4' de la tabla 'Articulos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos.Param4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Param5() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos.Param5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param5' de la tabla 'Articulos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos.Param5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Param6() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos.Param6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param6' de la tabla 'Articulos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos.Param6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Param7() As String
            Get
                Try 
                    ' Like the other ParamN getters, a DBNull slot throws instead of returning an
                    ' empty string.
                    Return CType(Me(Me.tableArticulos.Param7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param7' de la tabla 'Articulos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos.Param7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Param8() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos.Param8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param8' de la tabla 'Articulos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos.Param8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Param9() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos.Param9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param9' de la tabla 'Articulos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos.Param9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Param10() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos.Param10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param10' de la tabla 'Articulos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos.Param10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempCantidad() As Decimal
            Get
                Try 
                    ' Nothing here rounds the quantity or rejects negative or zero values. The
                    ' Decimal goes to the column as given.
                    Return CType(Me(Me.tableArticulos.TempCantidadColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempCantidad' de la tabla 'Articulos' es DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning Nothing stores 0D. Use SetTempCantidadNull when the quantity is
                ' unknown rather than zero.
                Me(Me.tableArticulos.TempCantidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ubicacion1() As String
            Get
                Try 
                    ' The four locations are independent columns. A DBNull in Ubicacion1 does not
                    ' move Ubicacion2 into its place.
                    Return CType(Me(Me.tableArticulos.Ubicacion1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Ubicacion1' de la tabla 'Articulos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos.Ubicacion1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ubicacion2() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos.Ubicacion2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Ubicacion2' de la tabla 'Articulos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos.Ubicacion2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ubicacion3() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos.Ubicacion3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Ubicacion3' de la tabla 'Articulos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos.Ubicacion3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ubicacion4() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos.Ubicacion4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Ubicacion4' de la tabla 'Articulos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos.Ubicacion4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempSubFamilia() As String
            Get
                Try 
                    ' Family and subfamily names and codes are four separate columns. Nothing here
                    ' keeps a name matching its code or a subfamily inside its family.
                    Return CType(Me(Me.tableArticulos.TempSubFamiliaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempSubFamilia' de la tabla 'Articulos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos.TempSubFamiliaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempFamilia() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos.TempFamiliaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempFamilia' de la tabla 'Articulos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos.TempFamiliaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempCodSubFamilia() As String
            Get
                Try 
                    ' The code is read as text, so leading zeros and spaces come back unchanged.
                    Return CType(Me(Me.tableArticulos.TempCodSubFamiliaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempCodSubFamilia' de la tabla 'Articulos' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos.TempCodSubFamiliaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempCodFamilia() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulos.TempCodFamiliaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempCodFamilia' de la tabla 'Articulos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos.TempCodFamiliaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempIVA() As Decimal
            Get
                Try 
                    ' This rate is stored apart from IVAID. No lookup here keeps the two
                    ' consistent.
                    Return CType(Me(Me.tableArticulos.TempIVAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempIVA' de la tabla 'Articulos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos.TempIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempProveedor() As String
            Get
                Try 
                    ' This supplier name is independent of ProveedorID and CodigoProveedor.
                    Return CType(Me(Me.tableArticulos.TempProveedorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempProveedor' de la tabla 'Articulos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos.TempProveedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempStock() As Decimal
            Get
                Try 
                    ' Reading a DBNull stock throws; it does not report zero stock. Check
                    ' IsTempStockNull first.
                    Return CType(Me(Me.tableArticulos.TempStockColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempStock' de la tabla 'Articulos' es DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning Nothing stores 0D, which reads the same as an item with no stock.
                Me(Me.tableArticulos.TempStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodigoNull() As Boolean
            ' DataRow.IsNull checks the row's default version: the proposed value inside
            ' BeginEdit, otherwise the current one. The answer can change once an edit is ended or
            ' cancelled.
            Return Me.IsNull(Me.tableArticulos.CodigoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodigoNull()
            ' Convert.DBNull is DBNull.Value. A column that does not allow nulls rejects it.
            Me(Me.tableArticulos.CodigoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescripcionNull() As Boolean
            ' Test this before reading Descripcion when the column may be empty.
            Return Me.IsNull(Me.tableArticulos.DescripcionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescripcionNull()
            Me(Me.tableArticulos.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProveedorIDNull() As Boolean
            Return Me.IsNull(Me.tableArticulos.ProveedorIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProveedorIDNull()
            ' After this call, the ProveedorID getter throws StrongTypingException until a value
            ' is assigned again.
            Me(Me.tableArticulos.ProveedorIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObservacionesNull() As Boolean
            ' True only for DBNull. A stored empty string returns False here.
            Return Me.IsNull(Me.tableArticulos.ObservacionesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObservacionesNull()
            Me(Me.tableArticulos.ObservacionesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempIDArticuloNull() As Boolean
            Return Me.IsNull(Me.tableArticulos.TempIDArticuloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempIDArticuloNull()
            ' After this call, TempIDArticulo throws on read. This differs from assigning Nothing,
            ' which stores 0.
            Me(Me.tableArticulos.TempIDArticuloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempTarifaNull() As Boolean
            Return Me.IsNull(Me.tableArticulos.TempTarifaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempTarifaNull()
            ' Clears only the net price. TempTarifaConIVA and TempIVA keep their values.
            Me(Me.tableArticulos.TempTarifaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempTarifaConIVANull() As Boolean
            Return Me.IsNull(Me.tableArticulos.TempTarifaConIVAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempTarifaConIVANull()
            ' Clears only the price with VAT. TempTarifa keeps its value.
            Me(Me.tableArticulos.TempTarifaConIVAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodigoProveedorNull() As Boolean
            Return Me.IsNull(Me.tableArticulos.CodigoProveedorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodigoProveedorNull()
            ' Leaves ProveedorID untouched; only the supplier code becomes DBNull.
            Me(Me.tableArticulos.CodigoProveedorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObsoletoNull() As Boolean
            ' True means the flag is unknown. Neither True nor False is stored.
            Return Me.IsNull(Me.tableArticulos.ObsoletoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObsoletoNull()
            ' Afterwards the row holds neither True nor False, and the Obsoleto getter throws
            ' until a value is set.
            Me(Me.tableArticulos.ObsoletoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParam1Null() As Boolean
            ' Each IsParamNNull checks only its own slot. Testing Param1 says nothing about Param2
            ' to Param10.
            Return Me.IsNull(Me.tableArticulos.Param1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParam1Null()
            ' Clears Param1 alone. The other parameters keep their values.
            Me(Me.tableArticulos.Param1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParam2Null() As Boolean
            Return Me.IsNull(Me.tableArticulos.Param2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParam2Null()
            Me(Me.tableArticulos.Param2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParam3Null() As Boolean
            Return Me.IsNull(Me.tableArticulos.Param3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParam3Null()
            Me(Me.tableArticulos.Param3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParam4Null() As Boolean
            Return Me.IsNull(Me.tableArticulos.Param4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParam4Null()
            Me(Me.tableArticulos.Param4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParam5Null() As Boolean
            Return Me.IsNull(Me.tableArticulos.Param5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParam5Null()
            Me(Me.tableArticulos.Param5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParam6Null() As Boolean
            Return Me.IsNull(Me.tableArticulos.Param6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParam6Null()
            Me(Me.tableArticulos.Param6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParam7Null() As Boolean
            Return Me.IsNull(Me.tableArticulos.Param7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParam7Null()
            Me(Me.tableArticulos.Param7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParam8Null() As Boolean
            Return Me.IsNull(Me.tableArticulos.Param8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParam8Null()
            Me(Me.tableArticulos.Param8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParam9Null() As Boolean
            Return Me.IsNull(Me.tableArticulos.Param9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParam9Null()
            Me(Me.tableArticulos.Param9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParam10Null() As Boolean
            Return Me.IsNull(Me.tableArticulos.Param10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParam10Null()
            Me(Me.tableArticulos.Param10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempCantidadNull() As Boolean
            ' Separates a missing quantity from a stored zero, which reads back as 0 without
            ' error.
            Return Me.IsNull(Me.tableArticulos.TempCantidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempCantidadNull()
            ' Marks the quantity as unknown. A later read throws instead of returning 0.
            Me(Me.tableArticulos.TempCantidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUbicacion1Null() As Boolean
            Return Me.IsNull(Me.tableArticulos.Ubicacion1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUbicacion1Null()
            ' Clears this location slot only. The other three are not shifted or cleared.
            Me(Me.tableArticulos.Ubicacion1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUbicacion2Null() As Boolean
            Return Me.IsNull(Me.tableArticulos.Ubicacion2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUbicacion2Null()
            Me(Me.tableArticulos.Ubicacion2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUbicacion3Null() As Boolean
            Return Me.IsNull(Me.tableArticulos.Ubicacion3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUbicacion3Null()
            Me(Me.tableArticulos.Ubicacion3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUbicacion4Null() As Boolean
            Return Me.IsNull(Me.tableArticulos.Ubicacion4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUbicacion4Null()
            Me(Me.tableArticulos.Ubicacion4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempSubFamiliaNull() As Boolean
            ' Check this before reading TempSubFamilia. The getter throws on DBNull instead of
            ' returning Nothing.
            Return Me.IsNull(Me.tableArticulos.TempSubFamiliaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempSubFamiliaNull()
            ' Clears only the subfamily name. TempCodSubFamilia keeps its value.
            Me(Me.tableArticulos.TempSubFamiliaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempFamiliaNull() As Boolean
            ' Check this before reading TempFamilia. It reports DBNull only, not an empty string.
            Return Me.IsNull(Me.tableArticulos.TempFamiliaColumn)
        End Function
        
    End Class
    
End Class
