Partial Public Class TraspasoINICIO2000DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class gestion_linRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tarlin() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_lin.tarlinColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tarlin' de la tabla 'gestion_lin' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_lin.tarlinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prelin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablegestion_lin.prelinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'prelin' de la tabla 'gestion_lin' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_lin.prelinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtolin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablegestion_lin.dtolinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'dtolin' de la tabla 'gestion_lin' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_lin.dtolinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property implin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablegestion_lin.implinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'implin' de la tabla 'gestion_lin' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_lin.implinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property totlin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablegestion_lin.totlinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'totlin' de la tabla 'gestion_lin' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_lin.totlinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property almlin() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_lin.almlinColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'almlin' de la tabla 'gestion_lin' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_lin.almlinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ivalin() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_lin.ivalinColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ivalin' de la tabla 'gestion_lin' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_lin.ivalinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sitlin() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_lin.sitlinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sitlin' de la tabla 'gestion_lin' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_lin.sitlinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsadolinNull() As Boolean
            Return Me.IsNull(Me.tablegestion_lin.adolinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetadolinNull()
            Me(Me.tablegestion_lin.adolinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsaanlinNull() As Boolean
            Return Me.IsNull(Me.tablegestion_lin.aanlinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetaanlinNull()
            Me(Me.tablegestion_lin.aanlinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsaselinNull() As Boolean
            Return Me.IsNull(Me.tablegestion_lin.aselinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetaselinNull()
            Me(Me.tablegestion_lin.aselinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsanrlinNull() As Boolean
            Return Me.IsNull(Me.tablegestion_lin.anrlinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetanrlinNull()
            Me(Me.tablegestion_lin.anrlinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfanlinNull() As Boolean
            Return Me.IsNull(Me.tablegestion_lin.fanlinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfanlinNull()
            Me(Me.tablegestion_lin.fanlinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfselinNull() As Boolean
            Return Me.IsNull(Me.tablegestion_lin.fselinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfselinNull()
            Me(Me.tablegestion_lin.fselinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfnrlinNull() As Boolean
            Return Me.IsNull(Me.tablegestion_lin.fnrlinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfnrlinNull()
            Me(Me.tablegestion_lin.fnrlinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslinlinNull() As Boolean
            Return Me.IsNull(Me.tablegestion_lin.linlinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlinlinNull()
            Me(Me.tablegestion_lin.linlinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsclilinNull() As Boolean
            Return Me.IsNull(Me.tablegestion_lin.clilinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetclilinNull()
            Me(Me.tablegestion_lin.clilinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfealinNull() As Boolean
            Return Me.IsNull(Me.tablegestion_lin.fealinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfealinNull()
            Me(Me.tablegestion_lin.fealinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfeflinNull() As Boolean
            Return Me.IsNull(Me.tablegestion_lin.feflinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfeflinNull()
            Me(Me.tablegestion_lin.feflinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsartlinNull() As Boolean
            Return Me.IsNull(Me.tablegestion_lin.artlinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetartlinNull()
            Me(Me.tablegestion_lin.artlinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdeslinNull() As Boolean
            Return Me.IsNull(Me.tablegestion_lin.deslinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdeslinNull()
            Me(Me.tablegestion_lin.deslinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsunilinNull() As Boolean
            Return Me.IsNull(Me.tablegestion_lin.unilinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetunilinNull()
            Me(Me.tablegestion_lin.unilinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstarlinNull() As Boolean
            Return Me.IsNull(Me.tablegestion_lin.tarlinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettarlinNull()
            Me(Me.tablegestion_lin.tarlinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprelinNull() As Boolean
            Return Me.IsNull(Me.tablegestion_lin.prelinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprelinNull()
            Me(Me.tablegestion_lin.prelinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtolinNull() As Boolean
            Return Me.IsNull(Me.tablegestion_lin.dtolinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtolinNull()
            Me(Me.tablegestion_lin.dtolinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsimplinNull() As Boolean
            Return Me.IsNull(Me.tablegestion_lin.implinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetimplinNull()
            Me(Me.tablegestion_lin.implinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstotlinNull() As Boolean
            Return Me.IsNull(Me.tablegestion_lin.totlinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettotlinNull()
            Me(Me.tablegestion_lin.totlinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsalmlinNull() As Boolean
            Return Me.IsNull(Me.tablegestion_lin.almlinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetalmlinNull()
            Me(Me.tablegestion_lin.almlinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsivalinNull() As Boolean
            Return Me.IsNull(Me.tablegestion_lin.ivalinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetivalinNull()
            Me(Me.tablegestion_lin.ivalinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssitlinNull() As Boolean
            Return Me.IsNull(Me.tablegestion_lin.sitlinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsitlinNull()
            Me(Me.tablegestion_lin.sitlinColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class gestion_licRow
        Inherits Global.System.Data.DataRow
        
        Private tablegestion_lic As gestion_licDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablegestion_lic = CType(Me.Table,gestion_licDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prolic() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablegestion_lic.prolicColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'prolic' de la tabla 'gestion_lic' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_lic.prolicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property anolic() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_lic.anolicColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'anolic' de la tabla 'gestion_lic' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_lic.anolicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property serlic() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_lic.serlicColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'serlic' de la tabla 'gestion_lic' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_lic.serlicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nrolic() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablegestion_lic.nrolicColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nrolic' de la tabla 'gestion_lic' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_lic.nrolicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property anflic() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_lic.anflicColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'anflic' de la tabla 'gestion_lic' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_lic.anflicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property seflic() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_lic.seflicColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'seflic' de la tabla 'gestion_lic' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_lic.seflicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property faclic() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablegestion_lic.faclicColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'faclic' de la tabla 'gestion_lic' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_lic.faclicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property linlic() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_lic.linlicColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'linlic' de la tabla 'gestion_lic' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_lic.linlicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property feclic() As Date
            Get
                Try 
                    Return CType(Me(Me.tablegestion_lic.feclicColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'feclic' de la tabla 'gestion_lic' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_lic.feclicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property feflic() As Date
            Get
                Try 
                    Return CType(Me(Me.tablegestion_lic.feflicColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'feflic' de la tabla 'gestion_lic' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_lic.feflicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property artlic() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_lic.artlicColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'artlic' de la tabla 'gestion_lic' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_lic.artlicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property unilic() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablegestion_lic.unilicColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'unilic' de la tabla 'gestion_lic' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_lic.unilicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prelic() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablegestion_lic.prelicColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'prelic' de la tabla 'gestion_lic' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_lic.prelicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtolic() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablegestion_lic.dtolicColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'dtolic' de la tabla 'gestion_lic' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_lic.dtolicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property implic() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablegestion_lic.implicColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'implic' de la tabla 'gestion_lic' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_lic.implicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property almlic() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_lic.almlicColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'almlic' de la tabla 'gestion_lic' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_lic.almlicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ivalic() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_lic.ivalicColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ivalic' de la tabla 'gestion_lic' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_lic.ivalicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sitlic() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_lic.sitlicColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sitlic' de la tabla 'gestion_lic' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_lic.sitlicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprolicNull() As Boolean
            Return Me.IsNull(Me.tablegestion_lic.prolicColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprolicNull()
            Me(Me.tablegestion_lic.prolicColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsanolicNull() As Boolean
            Return Me.IsNull(Me.tablegestion_lic.anolicColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetanolicNull()
            Me(Me.tablegestion_lic.anolicColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsserlicNull() As Boolean
            Return Me.IsNull(Me.tablegestion_lic.serlicColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetserlicNull()
            Me(Me.tablegestion_lic.serlicColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnrolicNull() As Boolean
            Return Me.IsNull(Me.tablegestion_lic.nrolicColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnrolicNull()
            Me(Me.tablegestion_lic.nrolicColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsanflicNull() As Boolean
            Return Me.IsNull(Me.tablegestion_lic.anflicColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetanflicNull()
            Me(Me.tablegestion_lic.anflicColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsseflicNull() As Boolean
            Return Me.IsNull(Me.tablegestion_lic.seflicColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetseflicNull()
            Me(Me.tablegestion_lic.seflicColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfaclicNull() As Boolean
            Return Me.IsNull(Me.tablegestion_lic.faclicColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfaclicNull()
            Me(Me.tablegestion_lic.faclicColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslinlicNull() As Boolean
            Return Me.IsNull(Me.tablegestion_lic.linlicColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlinlicNull()
            Me(Me.tablegestion_lic.linlicColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfeclicNull() As Boolean
            Return Me.IsNull(Me.tablegestion_lic.feclicColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfeclicNull()
            Me(Me.tablegestion_lic.feclicColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfeflicNull() As Boolean
            Return Me.IsNull(Me.tablegestion_lic.feflicColumn)
        End Function
        
    End Class
    
End Class
