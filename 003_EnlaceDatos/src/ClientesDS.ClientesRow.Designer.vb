Option Strict Off
Option Explicit On

Partial Public Class ClientesDS
    Inherits Global.System.Data.DataSet
    Implements IMantenimiento, IReglas

    Partial Public Class ClientesRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Param1() As String
            Get
                Try
                    Return CType(Me(Me.tableClientes.Param1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param1' de la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClientes.Param1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Param2() As String
            Get
                Try
                    Return CType(Me(Me.tableClientes.Param2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param2' de la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClientes.Param2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Param3() As String
            Get
                Try
                    Return CType(Me(Me.tableClientes.Param3Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param3' de la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClientes.Param3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Param4() As String
            Get
                Try
                    Return CType(Me(Me.tableClientes.Param4Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param4' de la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClientes.Param4Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Param5() As String
            Get
                Try
                    Return CType(Me(Me.tableClientes.Param5Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param5' de la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClientes.Param5Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Param6() As String
            Get
                Try
                    Return CType(Me(Me.tableClientes.Param6Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param6' de la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClientes.Param6Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Param7() As String
            Get
                Try
                    Return CType(Me(Me.tableClientes.Param7Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param7' de la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClientes.Param7Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Param8() As String
            Get
                Try
                    Return CType(Me(Me.tableClientes.Param8Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param8' de la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClientes.Param8Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Param9() As String
            Get
                Try
                    Return CType(Me(Me.tableClientes.Param9Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param9' de la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClientes.Param9Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Param10() As String
            Get
                Try
                    Return CType(Me(Me.tableClientes.Param10Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param10' de la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClientes.Param10Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LogoEmpresaID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableClientes.LogoEmpresaIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'LogoEmpresaID' de la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableClientes.LogoEmpresaIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempIDCliente() As Integer
            Get
                Try
                    Return CType(Me(Me.tableClientes.TempIDClienteColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempIDCliente' de la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableClientes.TempIDClienteColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempEstado() As String
            Get
                Try
                    Return CType(Me(Me.tableClientes.TempEstadoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempEstado' de la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClientes.TempEstadoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempZonaVentas() As String
            Get
                Try
                    Return CType(Me(Me.tableClientes.TempZonaVentasColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempZonaVentas' de la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClientes.TempZonaVentasColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempSector() As String
            Get
                Try
                    Return CType(Me(Me.tableClientes.TempSectorColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempSector' de la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClientes.TempSectorColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempFormaPago() As String
            Get
                Try
                    Return CType(Me(Me.tableClientes.TempFormaPagoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempFormaPago' de la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClientes.TempFormaPagoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempAgente() As String
            Get
                Try
                    Return CType(Me(Me.tableClientes.TempAgenteColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempAgente' de la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClientes.TempAgenteColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempDireccion() As String
            Get
                Try
                    Return CType(Me(Me.tableClientes.TempDireccionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempDireccion' de la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClientes.TempDireccionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempPoblacion() As String
            Get
                Try
                    Return CType(Me(Me.tableClientes.TempPoblacionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempPoblacion' de la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClientes.TempPoblacionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempProvincia() As String
            Get
                Try
                    Return CType(Me(Me.tableClientes.TempProvinciaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempProvincia' de la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClientes.TempProvinciaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempPais() As String
            Get
                Try
                    Return CType(Me(Me.tableClientes.TempPaisColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempPais' de la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClientes.TempPaisColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempCodPostal() As String
            Get
                Try
                    Return CType(Me(Me.tableClientes.TempCodPostalColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempCodPostal' de la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClientes.TempCodPostalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempTelefono1() As String
            Get
                Try
                    Return CType(Me(Me.tableClientes.TempTelefono1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempTelefono1' de la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClientes.TempTelefono1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempTelefono2() As String
            Get
                Try
                    Return CType(Me(Me.tableClientes.TempTelefono2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempTelefono2' de la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClientes.TempTelefono2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempEMail() As String
            Get
                Try
                    Return CType(Me(Me.tableClientes.TempEMailColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempEMail' de la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClientes.TempEMailColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempFax() As String
            Get
                Try
                    Return CType(Me(Me.tableClientes.TempFaxColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempFax' de la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClientes.TempFaxColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempWeb() As String
            Get
                Try
                    Return CType(Me(Me.tableClientes.TempWebColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempWeb' de la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClientes.TempWebColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TempMovil() As String
            Get
                Try
                    Return CType(Me(Me.tableClientes.TempMovilColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempMovil' de la tabla 'Clientes' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClientes.TempMovilColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRazonSocialNull() As Boolean
            Return Me.IsNull(Me.tableClientes.RazonSocialColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetRazonSocialNull()
            Me(Me.tableClientes.RazonSocialColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNombreComercialNull() As Boolean
            Return Me.IsNull(Me.tableClientes.NombreComercialColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNombreComercialNull()
            Me(Me.tableClientes.NombreComercialColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCIFNull() As Boolean
            Return Me.IsNull(Me.tableClientes.CIFColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCIFNull()
            Me(Me.tableClientes.CIFColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFechaAltaNull() As Boolean
            Return Me.IsNull(Me.tableClientes.FechaAltaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFechaAltaNull()
            Me(Me.tableClientes.FechaAltaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCuentaBancariaNull() As Boolean
            Return Me.IsNull(Me.tableClientes.CuentaBancariaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCuentaBancariaNull()
            Me(Me.tableClientes.CuentaBancariaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFechaBajaNull() As Boolean
            Return Me.IsNull(Me.tableClientes.FechaBajaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFechaBajaNull()
            Me(Me.tableClientes.FechaBajaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsZonaVentasIDNull() As Boolean
            Return Me.IsNull(Me.tableClientes.ZonaVentasIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetZonaVentasIDNull()
            Me(Me.tableClientes.ZonaVentasIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsContactoNull() As Boolean
            Return Me.IsNull(Me.tableClientes.ContactoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetContactoNull()
            Me(Me.tableClientes.ContactoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsObservacionesNull() As Boolean
            Return Me.IsNull(Me.tableClientes.ObservacionesColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetObservacionesNull()
            Me(Me.tableClientes.ObservacionesColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSectorIDNull() As Boolean
            Return Me.IsNull(Me.tableClientes.SectorIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSectorIDNull()
            Me(Me.tableClientes.SectorIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAvisosPedidoNull() As Boolean
            Return Me.IsNull(Me.tableClientes.AvisosPedidoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAvisosPedidoNull()
            Me(Me.tableClientes.AvisosPedidoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAvisosPreparacionNull() As Boolean
            Return Me.IsNull(Me.tableClientes.AvisosPreparacionColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAvisosPreparacionNull()
            Me(Me.tableClientes.AvisosPreparacionColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAvisosVentasNull() As Boolean
            Return Me.IsNull(Me.tableClientes.AvisosVentasColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAvisosVentasNull()
            Me(Me.tableClientes.AvisosVentasColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsObservacionesPedidoNull() As Boolean
            Return Me.IsNull(Me.tableClientes.ObservacionesPedidoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetObservacionesPedidoNull()
            Me(Me.tableClientes.ObservacionesPedidoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsObservacionesPreparacionNull() As Boolean
            Return Me.IsNull(Me.tableClientes.ObservacionesPreparacionColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetObservacionesPreparacionNull()
            Me(Me.tableClientes.ObservacionesPreparacionColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsObservacionesVentasNull() As Boolean
            Return Me.IsNull(Me.tableClientes.ObservacionesVentasColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetObservacionesVentasNull()
            Me(Me.tableClientes.ObservacionesVentasColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsImporteSinPortesNull() As Boolean
            Return Me.IsNull(Me.tableClientes.ImporteSinPortesColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetImporteSinPortesNull()
            Me(Me.tableClientes.ImporteSinPortesColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPortesNull() As Boolean
            Return Me.IsNull(Me.tableClientes.PortesColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPortesNull()
            Me(Me.tableClientes.PortesColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRecargoEquivalenciaNull() As Boolean
            Return Me.IsNull(Me.tableClientes.RecargoEquivalenciaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetRecargoEquivalenciaNull()
            Me(Me.tableClientes.RecargoEquivalenciaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDiaPago1Null() As Boolean
            Return Me.IsNull(Me.tableClientes.DiaPago1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDiaPago1Null()
            Me(Me.tableClientes.DiaPago1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDiaPago2Null() As Boolean
            Return Me.IsNull(Me.tableClientes.DiaPago2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDiaPago2Null()
            Me(Me.tableClientes.DiaPago2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDiaPago3Null() As Boolean
            Return Me.IsNull(Me.tableClientes.DiaPago3Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDiaPago3Null()
            Me(Me.tableClientes.DiaPago3Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAgenteIDNull() As Boolean
            Return Me.IsNull(Me.tableClientes.AgenteIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAgenteIDNull()
            Me(Me.tableClientes.AgenteIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCuentaContableNull() As Boolean
            Return Me.IsNull(Me.tableClientes.CuentaContableColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCuentaContableNull()
            Me(Me.tableClientes.CuentaContableColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFormaTarifaIDNull() As Boolean
            Return Me.IsNull(Me.tableClientes.FormaTarifaIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFormaTarifaIDNull()
            Me(Me.tableClientes.FormaTarifaIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIBANNull() As Boolean
            Return Me.IsNull(Me.tableClientes.IBANColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIBANNull()
            Me(Me.tableClientes.IBANColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSWIFTNull() As Boolean
            Return Me.IsNull(Me.tableClientes.SWIFTColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSWIFTNull()
            Me(Me.tableClientes.SWIFTColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCodigoMandatoNull() As Boolean
            Return Me.IsNull(Me.tableClientes.CodigoMandatoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCodigoMandatoNull()
            Me(Me.tableClientes.CodigoMandatoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFechaMandatoNull() As Boolean
            Return Me.IsNull(Me.tableClientes.FechaMandatoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFechaMandatoNull()
            Me(Me.tableClientes.FechaMandatoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

End Class
