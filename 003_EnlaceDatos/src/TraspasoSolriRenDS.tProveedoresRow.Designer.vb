Option Strict Off
Option Explicit On

Partial Public Class TraspasoSolriRenDS
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tProveedoresRow
        Inherits Global.System.Data.DataRow
        
        Private tabletProveedores As tProveedoresDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletProveedores = CType(Me.Table,tProveedoresDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDProveedor() As Integer
            Get
                Return CType(Me(Me.tabletProveedores.IDProveedorColumn),Integer)
            End Get
            Set
                Me(Me.tabletProveedores.IDProveedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DelegacionID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.DelegacionIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DelegacionID' de la tabla 'tProveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.DelegacionIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As Integer
            Get
                Return CType(Me(Me.tabletProveedores.CodigoColumn),Integer)
            End Get
            Set
                Me(Me.tabletProveedores.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActividadID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.ActividadIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ActividadID' de la tabla 'tProveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.ActividadIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RazonSocial() As String
            Get
                Return CType(Me(Me.tabletProveedores.RazonSocialColumn),String)
            End Get
            Set
                Me(Me.tabletProveedores.RazonSocialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreComercial() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.NombreComercialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreComercial' de la tabla 'tProveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.NombreComercialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Direccion() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.DireccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Direccion' de la tabla 'tProveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.DireccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodPostal() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.CodPostalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodPostal' de la tabla 'tProveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.CodPostalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Poblacion() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.PoblacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Poblacion' de la tabla 'tProveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.PoblacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Provincia() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.ProvinciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Provincia' de la tabla 'tProveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.ProvinciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pais() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.PaisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Pais' de la tabla 'tProveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.PaisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vat() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.VatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Vat' de la tabla 'tProveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.VatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cif() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.CifColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cif' de la tabla 'tProveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.CifColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Telefono1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.Telefono1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Telefono1' de la tabla 'tProveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.Telefono1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Telefono2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.Telefono2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Telefono2' de la tabla 'tProveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.Telefono2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Fax' de la tabla 'tProveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Movil() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.MovilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Movil' de la tabla 'tProveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.MovilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Web() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.WebColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Web' de la tabla 'tProveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.WebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Email' de la tabla 'tProveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RiesgoConcedido() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.RiesgoConcedidoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RiesgoConcedido' de la tabla 'tProveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.RiesgoConcedidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RiesgoCurso() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.RiesgoCursoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RiesgoCurso' de la tabla 'tProveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.RiesgoCursoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CtaContable() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.CtaContableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CtaContable' de la tabla 'tProveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.CtaContableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Intracomunitario() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.IntracomunitarioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Intracomunitario' de la tabla 'tProveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.IntracomunitarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Divisa() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.DivisaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Divisa' de la tabla 'tProveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.DivisaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PuntoVerde() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.PuntoVerdeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PuntoVerde' de la tabla 'tProveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.PuntoVerdeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MaximoFactura() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.MaximoFacturaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MaximoFactura' de la tabla 'tProveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.MaximoFacturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Idioma() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.IdiomaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Idioma' de la tabla 'tProveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.IdiomaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GrupoCompras() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.GrupoComprasColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GrupoCompras' de la tabla 'tProveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.GrupoComprasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SectorActividad() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.SectorActividadColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SectorActividad' de la tabla 'tProveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.SectorActividadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DigitosIntegracion() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.DigitosIntegracionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DigitosIntegracion' de la tabla 'tProveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.DigitosIntegracionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoFacturacion() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.TipoFacturacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoFacturacion' de la tabla 'tProveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.TipoFacturacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodigoProveedor() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.CodigoProveedorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodigoProveedor' de la tabla 'tProveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.CodigoProveedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaAlta() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.FechaAltaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaAlta' de la tabla 'tProveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.FechaAltaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaBaja() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.FechaBajaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaBaja' de la tabla 'tProveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.FechaBajaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZonaVenta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.ZonaVentaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ZonaVenta' de la tabla 'tProveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.ZonaVentaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Subzona() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.SubzonaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Subzona' de la tabla 'tProveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.SubzonaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ruta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.RutaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Ruta' de la tabla 'tProveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.RutaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FacturaDelegacion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.FacturaDelegacionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FacturaDelegacion' de la tabla 'tProveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.FacturaDelegacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CopiasFactura() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.CopiasFacturaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CopiasFactura' de la tabla 'tProveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.CopiasFacturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CopiasAlbaran() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.CopiasAlbaranColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CopiasAlbaran' de la tabla 'tProveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.CopiasAlbaranColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AgruparLAlbaran() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.AgruparLAlbaranColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AgruparLAlbaran' de la tabla 'tProveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.AgruparLAlbaranColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImprimirLotAlbaran() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.ImprimirLotAlbaranColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImprimirLotAlbaran' de la tabla 'tProveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.ImprimirLotAlbaranColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FacturaEmail() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.FacturaEmailColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FacturaEmail' de la tabla 'tProveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.FacturaEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FormaFacturacion() As String
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.FormaFacturacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FormaFacturacion' de la tabla 'tProveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.FormaFacturacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AgruparGiros() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletProveedores.AgruparGirosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AgruparGiros' de la tabla 'tProveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletProveedores.AgruparGirosColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
