Option Strict Off
Option Explicit On

Partial Public Class TraspasoSolriRenDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tProveedoresRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GiroFactura() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.GiroFacturaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GiroFactura' de la tabla 'tProveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.GiroFacturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreditoCaucion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.CreditoCaucionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CreditoCaucion' de la tabla 'tProveedores' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.CreditoCaucionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CCNumeroContrato() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.CCNumeroContratoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CCNumeroContrato' de la tabla 'tProveedores' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.CCNumeroContratoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CCRiesgoConcedido() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.CCRiesgoConcedidoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CCRiesgoConcedido' de la tabla 'tProveedores' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.CCRiesgoConcedidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SujetoIva() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.SujetoIvaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SujetoIva' de la tabla 'tProveedores' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.SujetoIvaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SujetoRE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.SujetoREColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SujetoRE' de la tabla 'tProveedores' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.SujetoREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FormaPagoID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.FormaPagoIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FormaPagoID' de la tabla 'tProveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.FormaPagoIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtoPPago() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.DtoPPagoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DtoPPago' de la tabla 'tProveedores' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.DtoPPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RecargoFinanciero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.RecargoFinancieroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RecargoFinanciero' de la tabla 'tProveedores' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.RecargoFinancieroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cadena() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.CadenaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cadena' de la tabla 'tProveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.CadenaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClienteActivo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.ClienteActivoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ClienteActivo' de la tabla 'tProveedores' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.ClienteActivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ControlCalidad() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.ControlCalidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ControlCalidad' de la tabla 'tProveedores' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.ControlCalidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Agente1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.Agente1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Agente1' de la tabla 'tProveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.Agente1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Agente2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.Agente2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Agente2' de la tabla 'tProveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.Agente2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Agente3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.Agente3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Agente3' de la tabla 'tProveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.Agente3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AgruparEfectos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.AgruparEfectosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AgruparEfectos' de la tabla 'tProveedores' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.AgruparEfectosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDelegacionIDNull() As Boolean
            Return Me.IsNull(Me.tabletProveedores.DelegacionIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDelegacionIDNull()
            Me(Me.tabletProveedores.DelegacionIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActividadIDNull() As Boolean
            Return Me.IsNull(Me.tabletProveedores.ActividadIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActividadIDNull()
            Me(Me.tabletProveedores.ActividadIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreComercialNull() As Boolean
            Return Me.IsNull(Me.tabletProveedores.NombreComercialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreComercialNull()
            Me(Me.tabletProveedores.NombreComercialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDireccionNull() As Boolean
            Return Me.IsNull(Me.tabletProveedores.DireccionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDireccionNull()
            Me(Me.tabletProveedores.DireccionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodPostalNull() As Boolean
            Return Me.IsNull(Me.tabletProveedores.CodPostalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodPostalNull()
            Me(Me.tabletProveedores.CodPostalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPoblacionNull() As Boolean
            Return Me.IsNull(Me.tabletProveedores.PoblacionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPoblacionNull()
            Me(Me.tabletProveedores.PoblacionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProvinciaNull() As Boolean
            Return Me.IsNull(Me.tabletProveedores.ProvinciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProvinciaNull()
            Me(Me.tabletProveedores.ProvinciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaisNull() As Boolean
            Return Me.IsNull(Me.tabletProveedores.PaisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaisNull()
            Me(Me.tabletProveedores.PaisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVatNull() As Boolean
            Return Me.IsNull(Me.tabletProveedores.VatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVatNull()
            Me(Me.tabletProveedores.VatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCifNull() As Boolean
            Return Me.IsNull(Me.tabletProveedores.CifColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCifNull()
            Me(Me.tabletProveedores.CifColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelefono1Null() As Boolean
            Return Me.IsNull(Me.tabletProveedores.Telefono1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelefono1Null()
            Me(Me.tabletProveedores.Telefono1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelefono2Null() As Boolean
            Return Me.IsNull(Me.tabletProveedores.Telefono2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelefono2Null()
            Me(Me.tabletProveedores.Telefono2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaxNull() As Boolean
            Return Me.IsNull(Me.tabletProveedores.FaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaxNull()
            Me(Me.tabletProveedores.FaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMovilNull() As Boolean
            Return Me.IsNull(Me.tabletProveedores.MovilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMovilNull()
            Me(Me.tabletProveedores.MovilColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWebNull() As Boolean
            Return Me.IsNull(Me.tabletProveedores.WebColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWebNull()
            Me(Me.tabletProveedores.WebColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tabletProveedores.EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmailNull()
            Me(Me.tabletProveedores.EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRiesgoConcedidoNull() As Boolean
            Return Me.IsNull(Me.tabletProveedores.RiesgoConcedidoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRiesgoConcedidoNull()
            Me(Me.tabletProveedores.RiesgoConcedidoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRiesgoCursoNull() As Boolean
            Return Me.IsNull(Me.tabletProveedores.RiesgoCursoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRiesgoCursoNull()
            Me(Me.tabletProveedores.RiesgoCursoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCtaContableNull() As Boolean
            Return Me.IsNull(Me.tabletProveedores.CtaContableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCtaContableNull()
            Me(Me.tabletProveedores.CtaContableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIntracomunitarioNull() As Boolean
            Return Me.IsNull(Me.tabletProveedores.IntracomunitarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIntracomunitarioNull()
            Me(Me.tabletProveedores.IntracomunitarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDivisaNull() As Boolean
            Return Me.IsNull(Me.tabletProveedores.DivisaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDivisaNull()
            Me(Me.tabletProveedores.DivisaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPuntoVerdeNull() As Boolean
            Return Me.IsNull(Me.tabletProveedores.PuntoVerdeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPuntoVerdeNull()
            Me(Me.tabletProveedores.PuntoVerdeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaximoFacturaNull() As Boolean
            Return Me.IsNull(Me.tabletProveedores.MaximoFacturaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaximoFacturaNull()
            Me(Me.tabletProveedores.MaximoFacturaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdiomaNull() As Boolean
            Return Me.IsNull(Me.tabletProveedores.IdiomaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdiomaNull()
            Me(Me.tabletProveedores.IdiomaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGrupoComprasNull() As Boolean
            Return Me.IsNull(Me.tabletProveedores.GrupoComprasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGrupoComprasNull()
            Me(Me.tabletProveedores.GrupoComprasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSectorActividadNull() As Boolean
            Return Me.IsNull(Me.tabletProveedores.SectorActividadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSectorActividadNull()
            Me(Me.tabletProveedores.SectorActividadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDigitosIntegracionNull() As Boolean
            Return Me.IsNull(Me.tabletProveedores.DigitosIntegracionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDigitosIntegracionNull()
            Me(Me.tabletProveedores.DigitosIntegracionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoFacturacionNull() As Boolean
            Return Me.IsNull(Me.tabletProveedores.TipoFacturacionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoFacturacionNull()
            Me(Me.tabletProveedores.TipoFacturacionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodigoProveedorNull() As Boolean
            Return Me.IsNull(Me.tabletProveedores.CodigoProveedorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodigoProveedorNull()
            Me(Me.tabletProveedores.CodigoProveedorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaAltaNull() As Boolean
            Return Me.IsNull(Me.tabletProveedores.FechaAltaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaAltaNull()
            Me(Me.tabletProveedores.FechaAltaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaBajaNull() As Boolean
            Return Me.IsNull(Me.tabletProveedores.FechaBajaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaBajaNull()
            Me(Me.tabletProveedores.FechaBajaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZonaVentaNull() As Boolean
            Return Me.IsNull(Me.tabletProveedores.ZonaVentaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZonaVentaNull()
            Me(Me.tabletProveedores.ZonaVentaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubzonaNull() As Boolean
            Return Me.IsNull(Me.tabletProveedores.SubzonaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubzonaNull()
            Me(Me.tabletProveedores.SubzonaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRutaNull() As Boolean
            Return Me.IsNull(Me.tabletProveedores.RutaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRutaNull()
            Me(Me.tabletProveedores.RutaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFacturaDelegacionNull() As Boolean
            Return Me.IsNull(Me.tabletProveedores.FacturaDelegacionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFacturaDelegacionNull()
            Me(Me.tabletProveedores.FacturaDelegacionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCopiasFacturaNull() As Boolean
            Return Me.IsNull(Me.tabletProveedores.CopiasFacturaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCopiasFacturaNull()
            Me(Me.tabletProveedores.CopiasFacturaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCopiasAlbaranNull() As Boolean
            Return Me.IsNull(Me.tabletProveedores.CopiasAlbaranColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCopiasAlbaranNull()
            Me(Me.tabletProveedores.CopiasAlbaranColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAgruparLAlbaranNull() As Boolean
            Return Me.IsNull(Me.tabletProveedores.AgruparLAlbaranColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAgruparLAlbaranNull()
            Me(Me.tabletProveedores.AgruparLAlbaranColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImprimirLotAlbaranNull() As Boolean
            Return Me.IsNull(Me.tabletProveedores.ImprimirLotAlbaranColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImprimirLotAlbaranNull()
            Me(Me.tabletProveedores.ImprimirLotAlbaranColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFacturaEmailNull() As Boolean
            Return Me.IsNull(Me.tabletProveedores.FacturaEmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFacturaEmailNull()
            Me(Me.tabletProveedores.FacturaEmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFormaFacturacionNull() As Boolean
            Return Me.IsNull(Me.tabletProveedores.FormaFacturacionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFormaFacturacionNull()
            Me(Me.tabletProveedores.FormaFacturacionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAgruparGirosNull() As Boolean
            Return Me.IsNull(Me.tabletProveedores.AgruparGirosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAgruparGirosNull()
            Me(Me.tabletProveedores.AgruparGirosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGiroFacturaNull() As Boolean
            Return Me.IsNull(Me.tabletProveedores.GiroFacturaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGiroFacturaNull()
            Me(Me.tabletProveedores.GiroFacturaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCreditoCaucionNull() As Boolean
            Return Me.IsNull(Me.tabletProveedores.CreditoCaucionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCreditoCaucionNull()
            Me(Me.tabletProveedores.CreditoCaucionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCCNumeroContratoNull() As Boolean
            Return Me.IsNull(Me.tabletProveedores.CCNumeroContratoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCCNumeroContratoNull()
            Me(Me.tabletProveedores.CCNumeroContratoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCCRiesgoConcedidoNull() As Boolean
            Return Me.IsNull(Me.tabletProveedores.CCRiesgoConcedidoColumn)
        End Function
        
    End Class
    
End Class
