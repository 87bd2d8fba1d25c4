Option Strict Off
Option Explicit On

Partial Public Class TraspasoSolriRenDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tClientesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FacturaDelegacion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletClientes.FacturaDelegacionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FacturaDelegacion' de la tabla 'tClientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientes.FacturaDelegacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CopiasFactura() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletClientes.CopiasFacturaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CopiasFactura' de la tabla 'tClientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientes.CopiasFacturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CopiasAlbaran() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletClientes.CopiasAlbaranColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CopiasAlbaran' de la tabla 'tClientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientes.CopiasAlbaranColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AgruparLAlbaran() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletClientes.AgruparLAlbaranColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AgruparLAlbaran' de la tabla 'tClientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientes.AgruparLAlbaranColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImprimirLotAlbaran() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletClientes.ImprimirLotAlbaranColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImprimirLotAlbaran' de la tabla 'tClientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientes.ImprimirLotAlbaranColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FacturaEmail() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletClientes.FacturaEmailColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FacturaEmail' de la tabla 'tClientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientes.FacturaEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FormaFacturacion() As String
            Get
                Return CType(Me(Me.tabletClientes.FormaFacturacionColumn),String)
            End Get
            Set
                Me(Me.tabletClientes.FormaFacturacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AgruparGiros() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletClientes.AgruparGirosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AgruparGiros' de la tabla 'tClientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientes.AgruparGirosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GiroFactura() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletClientes.GiroFacturaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GiroFactura' de la tabla 'tClientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientes.GiroFacturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreditoCaucion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletClientes.CreditoCaucionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CreditoCaucion' de la tabla 'tClientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientes.CreditoCaucionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CCNumeroContrato() As String
            Get
                Try 
                    Return CType(Me(Me.tabletClientes.CCNumeroContratoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CCNumeroContrato' de la tabla 'tClientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientes.CCNumeroContratoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CCRiesgoConcedido() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletClientes.CCRiesgoConcedidoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CCRiesgoConcedido' de la tabla 'tClientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientes.CCRiesgoConcedidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SujetoIva() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletClientes.SujetoIvaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SujetoIva' de la tabla 'tClientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientes.SujetoIvaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SujetoRE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletClientes.SujetoREColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SujetoRE' de la tabla 'tClientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientes.SujetoREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FormaPagoID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletClientes.FormaPagoIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FormaPagoID' de la tabla 'tClientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientes.FormaPagoIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtoPPago() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletClientes.DtoPPagoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DtoPPago' de la tabla 'tClientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientes.DtoPPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RecargoFinanciero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletClientes.RecargoFinancieroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RecargoFinanciero' de la tabla 'tClientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientes.RecargoFinancieroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cadena() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletClientes.CadenaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cadena' de la tabla 'tClientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientes.CadenaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClienteActivo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletClientes.ClienteActivoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ClienteActivo' de la tabla 'tClientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientes.ClienteActivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ControlCalidad() As String
            Get
                Try 
                    Return CType(Me(Me.tabletClientes.ControlCalidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ControlCalidad' de la tabla 'tClientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientes.ControlCalidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Agente1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletClientes.Agente1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Agente1' de la tabla 'tClientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientes.Agente1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Agente2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletClientes.Agente2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Agente2' de la tabla 'tClientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientes.Agente2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Agente3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletClientes.Agente3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Agente3' de la tabla 'tClientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientes.Agente3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AgruparEfectos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletClientes.AgruparEfectosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AgruparEfectos' de la tabla 'tClientes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletClientes.AgruparEfectosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDelegacionIDNull() As Boolean
            Return Me.IsNull(Me.tabletClientes.DelegacionIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDelegacionIDNull()
            Me(Me.tabletClientes.DelegacionIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActividadIDNull() As Boolean
            Return Me.IsNull(Me.tabletClientes.ActividadIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActividadIDNull()
            Me(Me.tabletClientes.ActividadIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreComercialNull() As Boolean
            Return Me.IsNull(Me.tabletClientes.NombreComercialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreComercialNull()
            Me(Me.tabletClientes.NombreComercialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDireccionNull() As Boolean
            Return Me.IsNull(Me.tabletClientes.DireccionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDireccionNull()
            Me(Me.tabletClientes.DireccionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodPostalNull() As Boolean
            Return Me.IsNull(Me.tabletClientes.CodPostalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodPostalNull()
            Me(Me.tabletClientes.CodPostalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPoblacionNull() As Boolean
            Return Me.IsNull(Me.tabletClientes.PoblacionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPoblacionNull()
            Me(Me.tabletClientes.PoblacionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProvinciaNull() As Boolean
            Return Me.IsNull(Me.tabletClientes.ProvinciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProvinciaNull()
            Me(Me.tabletClientes.ProvinciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaisNull() As Boolean
            Return Me.IsNull(Me.tabletClientes.PaisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaisNull()
            Me(Me.tabletClientes.PaisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVatNull() As Boolean
            Return Me.IsNull(Me.tabletClientes.VatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVatNull()
            Me(Me.tabletClientes.VatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCifNull() As Boolean
            Return Me.IsNull(Me.tabletClientes.CifColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCifNull()
            Me(Me.tabletClientes.CifColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelefono1Null() As Boolean
            Return Me.IsNull(Me.tabletClientes.Telefono1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelefono1Null()
            Me(Me.tabletClientes.Telefono1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelefono2Null() As Boolean
            Return Me.IsNull(Me.tabletClientes.Telefono2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelefono2Null()
            Me(Me.tabletClientes.Telefono2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaxNull() As Boolean
            Return Me.IsNull(Me.tabletClientes.FaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaxNull()
            Me(Me.tabletClientes.FaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMovilNull() As Boolean
            Return Me.IsNull(Me.tabletClientes.MovilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMovilNull()
            Me(Me.tabletClientes.MovilColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWebNull() As Boolean
            Return Me.IsNull(Me.tabletClientes.WebColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWebNull()
            Me(Me.tabletClientes.WebColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tabletClientes.EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmailNull()
            Me(Me.tabletClientes.EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRiesgoConcedidoNull() As Boolean
            Return Me.IsNull(Me.tabletClientes.RiesgoConcedidoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRiesgoConcedidoNull()
            Me(Me.tabletClientes.RiesgoConcedidoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRiesgoCursoNull() As Boolean
            Return Me.IsNull(Me.tabletClientes.RiesgoCursoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRiesgoCursoNull()
            Me(Me.tabletClientes.RiesgoCursoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCtaContableNull() As Boolean
            Return Me.IsNull(Me.tabletClientes.CtaContableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCtaContableNull()
            Me(Me.tabletClientes.CtaContableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIntracomunitarioNull() As Boolean
            Return Me.IsNull(Me.tabletClientes.IntracomunitarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIntracomunitarioNull()
            Me(Me.tabletClientes.IntracomunitarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDivisaNull() As Boolean
            Return Me.IsNull(Me.tabletClientes.DivisaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDivisaNull()
            Me(Me.tabletClientes.DivisaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPuntoVerdeNull() As Boolean
            Return Me.IsNull(Me.tabletClientes.PuntoVerdeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPuntoVerdeNull()
            Me(Me.tabletClientes.PuntoVerdeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaximoFacturaNull() As Boolean
            Return Me.IsNull(Me.tabletClientes.MaximoFacturaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaximoFacturaNull()
            Me(Me.tabletClientes.MaximoFacturaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdiomaNull() As Boolean
            Return Me.IsNull(Me.tabletClientes.IdiomaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdiomaNull()
            Me(Me.tabletClientes.IdiomaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGrupoComprasNull() As Boolean
            Return Me.IsNull(Me.tabletClientes.GrupoComprasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGrupoComprasNull()
            Me(Me.tabletClientes.GrupoComprasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSectorActividadNull() As Boolean
            Return Me.IsNull(Me.tabletClientes.SectorActividadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSectorActividadNull()
            Me(Me.tabletClientes.SectorActividadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDigitosIntegracionNull() As Boolean
            Return Me.IsNull(Me.tabletClientes.DigitosIntegracionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDigitosIntegracionNull()
            Me(Me.tabletClientes.DigitosIntegracionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodigoProveedorNull() As Boolean
            Return Me.IsNull(Me.tabletClientes.CodigoProveedorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodigoProveedorNull()
            Me(Me.tabletClientes.CodigoProveedorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaAltaNull() As Boolean
            Return Me.IsNull(Me.tabletClientes.FechaAltaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaAltaNull()
            Me(Me.tabletClientes.FechaAltaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaBajaNull() As Boolean
            Return Me.IsNull(Me.tabletClientes.FechaBajaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaBajaNull()
            Me(Me.tabletClientes.FechaBajaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZonaVentaNull() As Boolean
            Return Me.IsNull(Me.tabletClientes.ZonaVentaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZonaVentaNull()
            Me(Me.tabletClientes.ZonaVentaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubzonaNull() As Boolean
            Return Me.IsNull(Me.tabletClientes.SubzonaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubzonaNull()
            Me(Me.tabletClientes.SubzonaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRutaNull() As Boolean
            Return Me.IsNull(Me.tabletClientes.RutaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRutaNull()
            Me(Me.tabletClientes.RutaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFacturaDelegacionNull() As Boolean
            Return Me.IsNull(Me.tabletClientes.FacturaDelegacionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFacturaDelegacionNull()
            Me(Me.tabletClientes.FacturaDelegacionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCopiasFacturaNull() As Boolean
            Return Me.IsNull(Me.tabletClientes.CopiasFacturaColumn)
        End Function
        
    End Class
    
End Class
