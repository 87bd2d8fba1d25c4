Partial Public Class TraspasoINICIO2000DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class gestion_artRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property divart() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_art.divartColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'divart' de la tabla 'gestion_art' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_art.divartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gruart() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_art.gruartColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'gruart' de la tabla 'gestion_art' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_art.gruartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property famart() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_art.famartColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'famart' de la tabla 'gestion_art' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_art.famartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tiaart() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_art.tiaartColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tiaart' de la tabla 'gestion_art' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_art.tiaartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bloart() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_art.bloartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'bloart' de la tabla 'gestion_art' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_art.bloartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property almart() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_art.almartColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'almart' de la tabla 'gestion_art' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_art.almartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fioart() As Date
            Get
                Try 
                    Return CType(Me(Me.tablegestion_art.fioartColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fioart' de la tabla 'gestion_art' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_art.fioartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ftoart() As Date
            Get
                Try 
                    Return CType(Me(Me.tablegestion_art.ftoartColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ftoart' de la tabla 'gestion_art' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_art.ftoartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tarart() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_art.tarartColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tarart' de la tabla 'gestion_art' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_art.tarartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property exmart() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_art.exmartColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'exmart' de la tabla 'gestion_art' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_art.exmartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fabart() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablegestion_art.fabartColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fabart' de la tabla 'gestion_art' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_art.fabartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property agrart() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_art.agrartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'agrart' de la tabla 'gestion_art' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_art.agrartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cadart() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_art.cadartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cadart' de la tabla 'gestion_art' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_art.cadartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property perart() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_art.perartColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'perart' de la tabla 'gestion_art' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_art.perartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodartNull() As Boolean
            Return Me.IsNull(Me.tablegestion_art.codartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodartNull()
            Me(Me.tablegestion_art.codartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdesartNull() As Boolean
            Return Me.IsNull(Me.tablegestion_art.desartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdesartNull()
            Me(Me.tablegestion_art.desartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsabrartNull() As Boolean
            Return Me.IsNull(Me.tablegestion_art.abrartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetabrartNull()
            Me(Me.tablegestion_art.abrartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbarartNull() As Boolean
            Return Me.IsNull(Me.tablegestion_art.barartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbarartNull()
            Me(Me.tablegestion_art.barartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscprartNull() As Boolean
            Return Me.IsNull(Me.tablegestion_art.cprartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcprartNull()
            Me(Me.tablegestion_art.cprartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsintartNull() As Boolean
            Return Me.IsNull(Me.tablegestion_art.intartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetintartNull()
            Me(Me.tablegestion_art.intartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvozartNull() As Boolean
            Return Me.IsNull(Me.tablegestion_art.vozartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvozartNull()
            Me(Me.tablegestion_art.vozartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsproartNull() As Boolean
            Return Me.IsNull(Me.tablegestion_art.proartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetproartNull()
            Me(Me.tablegestion_art.proartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsexiartNull() As Boolean
            Return Me.IsNull(Me.tablegestion_art.exiartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetexiartNull()
            Me(Me.tablegestion_art.exiartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfecartNull() As Boolean
            Return Me.IsNull(Me.tablegestion_art.fecartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfecartNull()
            Me(Me.tablegestion_art.fecartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfemartNull() As Boolean
            Return Me.IsNull(Me.tablegestion_art.femartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfemartNull()
            Me(Me.tablegestion_art.femartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfebartNull() As Boolean
            Return Me.IsNull(Me.tablegestion_art.febartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfebartNull()
            Me(Me.tablegestion_art.febartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfucartNull() As Boolean
            Return Me.IsNull(Me.tablegestion_art.fucartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfucartNull()
            Me(Me.tablegestion_art.fucartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfuvartNull() As Boolean
            Return Me.IsNull(Me.tablegestion_art.fuvartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfuvartNull()
            Me(Me.tablegestion_art.fuvartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsivaartNull() As Boolean
            Return Me.IsNull(Me.tablegestion_art.ivaartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetivaartNull()
            Me(Me.tablegestion_art.ivaartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdivartNull() As Boolean
            Return Me.IsNull(Me.tablegestion_art.divartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdivartNull()
            Me(Me.tablegestion_art.divartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsgruartNull() As Boolean
            Return Me.IsNull(Me.tablegestion_art.gruartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetgruartNull()
            Me(Me.tablegestion_art.gruartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfamartNull() As Boolean
            Return Me.IsNull(Me.tablegestion_art.famartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfamartNull()
            Me(Me.tablegestion_art.famartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstiaartNull() As Boolean
            Return Me.IsNull(Me.tablegestion_art.tiaartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettiaartNull()
            Me(Me.tablegestion_art.tiaartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbloartNull() As Boolean
            Return Me.IsNull(Me.tablegestion_art.bloartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbloartNull()
            Me(Me.tablegestion_art.bloartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsalmartNull() As Boolean
            Return Me.IsNull(Me.tablegestion_art.almartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetalmartNull()
            Me(Me.tablegestion_art.almartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfioartNull() As Boolean
            Return Me.IsNull(Me.tablegestion_art.fioartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfioartNull()
            Me(Me.tablegestion_art.fioartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsftoartNull() As Boolean
            Return Me.IsNull(Me.tablegestion_art.ftoartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetftoartNull()
            Me(Me.tablegestion_art.ftoartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstarartNull() As Boolean
            Return Me.IsNull(Me.tablegestion_art.tarartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettarartNull()
            Me(Me.tablegestion_art.tarartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsexmartNull() As Boolean
            Return Me.IsNull(Me.tablegestion_art.exmartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetexmartNull()
            Me(Me.tablegestion_art.exmartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfabartNull() As Boolean
            Return Me.IsNull(Me.tablegestion_art.fabartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfabartNull()
            Me(Me.tablegestion_art.fabartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsagrartNull() As Boolean
            Return Me.IsNull(Me.tablegestion_art.agrartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetagrartNull()
            Me(Me.tablegestion_art.agrartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscadartNull() As Boolean
            Return Me.IsNull(Me.tablegestion_art.cadartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcadartNull()
            Me(Me.tablegestion_art.cadartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsperartNull() As Boolean
            Return Me.IsNull(Me.tablegestion_art.perartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetperartNull()
            Me(Me.tablegestion_art.perartColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class gestion_linRow
        Inherits Global.System.Data.DataRow
        
        Private tablegestion_lin As gestion_linDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablegestion_lin = CType(Me.Table,gestion_linDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property adolin() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_lin.adolinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'adolin' de la tabla 'gestion_lin' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_lin.adolinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property aanlin() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_lin.aanlinColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'aanlin' de la tabla 'gestion_lin' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_lin.aanlinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property aselin() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_lin.aselinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'aselin' de la tabla 'gestion_lin' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_lin.aselinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property anrlin() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablegestion_lin.anrlinColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'anrlin' de la tabla 'gestion_lin' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_lin.anrlinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fanlin() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_lin.fanlinColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fanlin' de la tabla 'gestion_lin' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_lin.fanlinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fselin() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_lin.fselinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fselin' de la tabla 'gestion_lin' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_lin.fselinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fnrlin() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablegestion_lin.fnrlinColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fnrlin' de la tabla 'gestion_lin' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_lin.fnrlinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property linlin() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_lin.linlinColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'linlin' de la tabla 'gestion_lin' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_lin.linlinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property clilin() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablegestion_lin.clilinColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'clilin' de la tabla 'gestion_lin' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_lin.clilinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fealin() As Date
            Get
                Try 
                    Return CType(Me(Me.tablegestion_lin.fealinColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fealin' de la tabla 'gestion_lin' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_lin.fealinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property feflin() As Date
            Get
                Try 
                    Return CType(Me(Me.tablegestion_lin.feflinColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'feflin' de la tabla 'gestion_lin' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_lin.feflinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property artlin() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_lin.artlinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'artlin' de la tabla 'gestion_lin' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_lin.artlinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property deslin() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_lin.deslinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'deslin' de la tabla 'gestion_lin' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_lin.deslinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property unilin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablegestion_lin.unilinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'unilin' de la tabla 'gestion_lin' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_lin.unilinColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
