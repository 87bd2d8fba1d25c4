Partial Public Class AlbaranesVentaDS
    Inherits DataSet
    Implements IMantenimiento, IReglas


    Partial Public Class Albaranes_VentaRow
        Inherits DataRow

        Private tableAlbaranes_Venta As Albaranes_VentaDataTable

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Portes() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableAlbaranes_Venta.PortesColumn), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'Portes' de la tabla 'Albaranes_Venta' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAlbaranes_Venta.PortesColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PortesPagados() As Boolean
            Get
                Return CType(Me(Me.tableAlbaranes_Venta.PortesPagadosColumn), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableAlbaranes_Venta.PortesPagadosColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FacturaVentaID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableAlbaranes_Venta.FacturaVentaIDColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'FacturaVentaID' de la tabla 'Albaranes_Venta' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableAlbaranes_Venta.FacturaVentaIDColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempIDAlbaranVenta() As Integer
            Get
                Try
                    Return CType(Me(Me.tableAlbaranes_Venta.TempIDAlbaranVentaColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'TempIDAlbaranVenta' de la tabla 'Albaranes_Venta' es DBNul" & _
                            "l.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableAlbaranes_Venta.TempIDAlbaranVentaColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempNeto() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableAlbaranes_Venta.TempNetoColumn), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'TempNeto' de la tabla 'Albaranes_Venta' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAlbaranes_Venta.TempNetoColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempImporteTotal() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableAlbaranes_Venta.TempImporteTotalColumn), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'TempImporteTotal' de la tabla 'Albaranes_Venta' es DBNull." & _
                            "", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAlbaranes_Venta.TempImporteTotalColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempTienePendiente() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableAlbaranes_Venta.TempTienePendienteColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'TempTienePendiente' de la tabla 'Albaranes_Venta' es DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableAlbaranes_Venta.TempTienePendienteColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempValida() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableAlbaranes_Venta.TempValidaColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'TempValida' de la tabla 'Albaranes_Venta' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableAlbaranes_Venta.TempValidaColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Abono() As Boolean
            Get
                Return CType(Me(Me.tableAlbaranes_Venta.AbonoColumn), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableAlbaranes_Venta.AbonoColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempAño() As Short
            Get
                Try
                    Return CType(Me(Me.tableAlbaranes_Venta.TempAñoColumn), Short)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'TempAño' de la tabla 'Albaranes_Venta' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableAlbaranes_Venta.TempAñoColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ImporteSOLO_LISTADO() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableAlbaranes_Venta.ImporteSOLO_LISTADOColumn), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'ImporteSOLO_LISTADO' de la tabla 'Albaranes_Venta' es DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAlbaranes_Venta.ImporteSOLO_LISTADOColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Param1() As String
            Get
                Try
                    Return CType(Me(Me.tableAlbaranes_Venta.Param1Column), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'Param1' de la tabla 'Albaranes_Venta' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAlbaranes_Venta.Param1Column) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Param2() As String
            Get
                Try
                    Return CType(Me(Me.tableAlbaranes_Venta.Param2Column), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'Param2' de la tabla 'Albaranes_Venta' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAlbaranes_Venta.Param2Column) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Param3() As String
            Get
                Try
                    Return CType(Me(Me.tableAlbaranes_Venta.Param3Column), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'Param3' de la tabla 'Albaranes_Venta' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAlbaranes_Venta.Param3Column) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Param4() As String
            Get
                Try
                    Return CType(Me(Me.tableAlbaranes_Venta.Param4Column), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'Param4' de la tabla 'Albaranes_Venta' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAlbaranes_Venta.Param4Column) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Param5() As String
            Get
                Try
                    Return CType(Me(Me.tableAlbaranes_Venta.Param5Column), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'Param5' de la tabla 'Albaranes_Venta' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAlbaranes_Venta.Param5Column) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Param6() As String
            Get
                Try
                    Return CType(Me(Me.tableAlbaranes_Venta.Param6Column), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'Param6' de la tabla 'Albaranes_Venta' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAlbaranes_Venta.Param6Column) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Param7() As String
            Get
                Try
                    Return CType(Me(Me.tableAlbaranes_Venta.Param7Column), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'Param7' de la tabla 'Albaranes_Venta' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAlbaranes_Venta.Param7Column) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Param8() As String
            Get
                Try
                    Return CType(Me(Me.tableAlbaranes_Venta.Param8Column), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'Param8' de la tabla 'Albaranes_Venta' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAlbaranes_Venta.Param8Column) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Param9() As String
            Get
                Try
                    Return CType(Me(Me.tableAlbaranes_Venta.Param9Column), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'Param9' de la tabla 'Albaranes_Venta' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAlbaranes_Venta.Param9Column) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Param10() As String
            Get
                Try
                    Return CType(Me(Me.tableAlbaranes_Venta.Param10Column), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'Param10' de la tabla 'Albaranes_Venta' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAlbaranes_Venta.Param10Column) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempFormaPago() As String
            Get
                Try
                    Return CType(Me(Me.tableAlbaranes_Venta.TempFormaPagoColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'TempFormaPago' de la tabla 'Albaranes_Venta' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAlbaranes_Venta.TempFormaPagoColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempImporteSinPortes() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableAlbaranes_Venta.TempImporteSinPortesColumn), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'TempImporteSinPortes' de la tabla 'Albaranes_Venta' es DBN" & _
                            "ull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAlbaranes_Venta.TempImporteSinPortesColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempAgente() As String
            Get
                Try
                    Return CType(Me(Me.tableAlbaranes_Venta.TempAgenteColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'TempAgente' de la tabla 'Albaranes_Venta' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAlbaranes_Venta.TempAgenteColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempObservacionesPreparacion() As String
            Get
                Try
                    Return CType(Me(Me.tableAlbaranes_Venta.TempObservacionesPreparacionColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'TempObservacionesPreparacion' de la tabla 'Albaranes_Vent" & _
                            "a' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAlbaranes_Venta.TempObservacionesPreparacionColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempClienteSinIVA() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableAlbaranes_Venta.TempClienteSinIVAColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'TempClienteSinIVA' de la tabla 'Albaranes_Venta' es DBNull." & _
                            "", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableAlbaranes_Venta.TempClienteSinIVAColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempLogoEmpresID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableAlbaranes_Venta.TempLogoEmpresIDColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'TempLogoEmpresID' de la tabla 'Albaranes_Venta' es DBNull." & _
                            "", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableAlbaranes_Venta.TempLogoEmpresIDColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempContacto() As String
            Get
                Try
                    Return CType(Me(Me.tableAlbaranes_Venta.TempContactoColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'TempContacto' de la tabla 'Albaranes_Venta' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAlbaranes_Venta.TempContactoColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRazonSocialNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Venta.RazonSocialColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetRazonSocialNull()
            Me(Me.tableAlbaranes_Venta.RazonSocialColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNombreComercialNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Venta.NombreComercialColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNombreComercialNull()
            Me(Me.tableAlbaranes_Venta.NombreComercialColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDireccionNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Venta.DireccionColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDireccionNull()
            Me(Me.tableAlbaranes_Venta.DireccionColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCodPostalNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Venta.CodPostalColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCodPostalNull()
            Me(Me.tableAlbaranes_Venta.CodPostalColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPoblacionNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Venta.PoblacionColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPoblacionNull()
            Me(Me.tableAlbaranes_Venta.PoblacionColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsProvinciaNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Venta.ProvinciaColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetProvinciaNull()
            Me(Me.tableAlbaranes_Venta.ProvinciaColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPaisNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Venta.PaisColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPaisNull()
            Me(Me.tableAlbaranes_Venta.PaisColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCIFNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Venta.CIFColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCIFNull()
            Me(Me.tableAlbaranes_Venta.CIFColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAgenteIDNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Venta.AgenteIDColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAgenteIDNull()
            Me(Me.tableAlbaranes_Venta.AgenteIDColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsObservacionesNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Venta.ObservacionesColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetObservacionesNull()
            Me(Me.tableAlbaranes_Venta.ObservacionesColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPortesNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Venta.PortesColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPortesNull()
            Me(Me.tableAlbaranes_Venta.PortesColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFacturaVentaIDNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Venta.FacturaVentaIDColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFacturaVentaIDNull()
            Me(Me.tableAlbaranes_Venta.FacturaVentaIDColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTempIDAlbaranVentaNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Venta.TempIDAlbaranVentaColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTempIDAlbaranVentaNull()
            Me(Me.tableAlbaranes_Venta.TempIDAlbaranVentaColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTempNetoNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Venta.TempNetoColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTempNetoNull()
            Me(Me.tableAlbaranes_Venta.TempNetoColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTempImporteTotalNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Venta.TempImporteTotalColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTempImporteTotalNull()
            Me(Me.tableAlbaranes_Venta.TempImporteTotalColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTempTienePendienteNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Venta.TempTienePendienteColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTempTienePendienteNull()
            Me(Me.tableAlbaranes_Venta.TempTienePendienteColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTempValidaNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Venta.TempValidaColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTempValidaNull()
            Me(Me.tableAlbaranes_Venta.TempValidaColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTempAñoNull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Venta.TempAñoColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTempAñoNull()
            Me(Me.tableAlbaranes_Venta.TempAñoColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsImporteSOLO_LISTADONull() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Venta.ImporteSOLO_LISTADOColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetImporteSOLO_LISTADONull()
            Me(Me.tableAlbaranes_Venta.ImporteSOLO_LISTADOColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsParam1Null() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Venta.Param1Column)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetParam1Null()
            Me(Me.tableAlbaranes_Venta.Param1Column) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsParam2Null() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Venta.Param2Column)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetParam2Null()
            Me(Me.tableAlbaranes_Venta.Param2Column) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsParam3Null() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Venta.Param3Column)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetParam3Null()
            Me(Me.tableAlbaranes_Venta.Param3Column) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsParam4Null() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Venta.Param4Column)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetParam4Null()
            Me(Me.tableAlbaranes_Venta.Param4Column) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsParam5Null() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Venta.Param5Column)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetParam5Null()
            Me(Me.tableAlbaranes_Venta.Param5Column) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsParam6Null() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Venta.Param6Column)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetParam6Null()
            Me(Me.tableAlbaranes_Venta.Param6Column) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsParam7Null() As Boolean
            Return Me.IsNull(Me.tableAlbaranes_Venta.Param7Column)
        End Function

    End Class

End Class
