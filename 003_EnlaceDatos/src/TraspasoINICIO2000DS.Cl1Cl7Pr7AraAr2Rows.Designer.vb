Partial Public Class TraspasoINICIO2000DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class gestion_cl1Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Settelcl1Null()
            Me(Me.tablegestion_cl1.telcl1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class gestion_cl7Row
        Inherits Global.System.Data.DataRow
        
        Private tablegestion_cl7 As gestion_cl7DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablegestion_cl7 = CType(Me.Table,gestion_cl7DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property clicl7() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablegestion_cl7.clicl7Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'clicl7' de la tabla 'gestion_cl7' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_cl7.clicl7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property divcl7() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_cl7.divcl7Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'divcl7' de la tabla 'gestion_cl7' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_cl7.divcl7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property dtocl7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablegestion_cl7.dtocl7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'dtocl7' de la tabla 'gestion_cl7' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_cl7.dtocl7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isclicl7Null() As Boolean
            Return Me.IsNull(Me.tablegestion_cl7.clicl7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setclicl7Null()
            Me(Me.tablegestion_cl7.clicl7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isdivcl7Null() As Boolean
            Return Me.IsNull(Me.tablegestion_cl7.divcl7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setdivcl7Null()
            Me(Me.tablegestion_cl7.divcl7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isdtocl7Null() As Boolean
            Return Me.IsNull(Me.tablegestion_cl7.dtocl7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setdtocl7Null()
            Me(Me.tablegestion_cl7.dtocl7Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class gestion_pr7Row
        Inherits Global.System.Data.DataRow
        
        Private tablegestion_pr7 As gestion_pr7DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablegestion_pr7 = CType(Me.Table,gestion_pr7DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property propr7() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablegestion_pr7.propr7Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'propr7' de la tabla 'gestion_pr7' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_pr7.propr7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property divpr7() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_pr7.divpr7Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'divpr7' de la tabla 'gestion_pr7' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_pr7.divpr7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property dropr7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablegestion_pr7.dropr7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'dropr7' de la tabla 'gestion_pr7' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_pr7.dropr7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ispropr7Null() As Boolean
            Return Me.IsNull(Me.tablegestion_pr7.propr7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setpropr7Null()
            Me(Me.tablegestion_pr7.propr7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isdivpr7Null() As Boolean
            Return Me.IsNull(Me.tablegestion_pr7.divpr7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setdivpr7Null()
            Me(Me.tablegestion_pr7.divpr7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isdropr7Null() As Boolean
            Return Me.IsNull(Me.tablegestion_pr7.dropr7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setdropr7Null()
            Me(Me.tablegestion_pr7.dropr7Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class gestion_araRow
        Inherits Global.System.Data.DataRow
        
        Private tablegestion_ara As gestion_araDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablegestion_ara = CType(Me.Table,gestion_araDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property artara() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_ara.artaraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'artara' de la tabla 'gestion_ara' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_ara.artaraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property codara() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_ara.codaraColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'codara' de la tabla 'gestion_ara' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_ara.codaraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ealara() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablegestion_ara.ealaraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ealara' de la tabla 'gestion_ara' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_ara.ealaraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property eppara() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablegestion_ara.epparaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'eppara' de la tabla 'gestion_ara' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_ara.epparaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property vtaara() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablegestion_ara.vtaaraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vtaara' de la tabla 'gestion_ara' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_ara.vtaaraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property comara() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablegestion_ara.comaraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'comara' de la tabla 'gestion_ara' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_ara.comaraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property eiaara() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablegestion_ara.eiaaraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'eiaara' de la tabla 'gestion_ara' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_ara.eiaaraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property uncara() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablegestion_ara.uncaraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'uncara' de la tabla 'gestion_ara' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_ara.uncaraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property unvara() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablegestion_ara.unvaraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'unvara' de la tabla 'gestion_ara' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_ara.unvaraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ptcara() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablegestion_ara.ptcaraColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ptcara' de la tabla 'gestion_ara' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_ara.ptcaraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ptvara() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablegestion_ara.ptvaraColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ptvara' de la tabla 'gestion_ara' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_ara.ptvaraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property traara() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablegestion_ara.traaraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'traara' de la tabla 'gestion_ara' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_ara.traaraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property movara() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablegestion_ara.movaraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'movara' de la tabla 'gestion_ara' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_ara.movaraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property fudara() As Date
            Get
                Try 
                    Return CType(Me(Me.tablegestion_ara.fudaraColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fudara' de la tabla 'gestion_ara' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_ara.fudaraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsartaraNull() As Boolean
            Return Me.IsNull(Me.tablegestion_ara.artaraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetartaraNull()
            Me(Me.tablegestion_ara.artaraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IscodaraNull() As Boolean
            Return Me.IsNull(Me.tablegestion_ara.codaraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetcodaraNull()
            Me(Me.tablegestion_ara.codaraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsealaraNull() As Boolean
            Return Me.IsNull(Me.tablegestion_ara.ealaraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetealaraNull()
            Me(Me.tablegestion_ara.ealaraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsepparaNull() As Boolean
            Return Me.IsNull(Me.tablegestion_ara.epparaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetepparaNull()
            Me(Me.tablegestion_ara.epparaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsvtaaraNull() As Boolean
            Return Me.IsNull(Me.tablegestion_ara.vtaaraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetvtaaraNull()
            Me(Me.tablegestion_ara.vtaaraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IscomaraNull() As Boolean
            Return Me.IsNull(Me.tablegestion_ara.comaraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetcomaraNull()
            Me(Me.tablegestion_ara.comaraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IseiaaraNull() As Boolean
            Return Me.IsNull(Me.tablegestion_ara.eiaaraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeteiaaraNull()
            Me(Me.tablegestion_ara.eiaaraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsuncaraNull() As Boolean
            Return Me.IsNull(Me.tablegestion_ara.uncaraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetuncaraNull()
            Me(Me.tablegestion_ara.uncaraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsunvaraNull() As Boolean
            Return Me.IsNull(Me.tablegestion_ara.unvaraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetunvaraNull()
            Me(Me.tablegestion_ara.unvaraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsptcaraNull() As Boolean
            Return Me.IsNull(Me.tablegestion_ara.ptcaraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetptcaraNull()
            Me(Me.tablegestion_ara.ptcaraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsptvaraNull() As Boolean
            Return Me.IsNull(Me.tablegestion_ara.ptvaraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetptvaraNull()
            Me(Me.tablegestion_ara.ptvaraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IstraaraNull() As Boolean
            Return Me.IsNull(Me.tablegestion_ara.traaraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SettraaraNull()
            Me(Me.tablegestion_ara.traaraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsmovaraNull() As Boolean
            Return Me.IsNull(Me.tablegestion_ara.movaraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetmovaraNull()
            Me(Me.tablegestion_ara.movaraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsfudaraNull() As Boolean
            Return Me.IsNull(Me.tablegestion_ara.fudaraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetfudaraNull()
            Me(Me.tablegestion_ara.fudaraColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class gestion_ar2Row
        Inherits Global.System.Data.DataRow
        
        Private tablegestion_ar2 As gestion_ar2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablegestion_ar2 = CType(Me.Table,gestion_ar2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property artar2() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_ar2.artar2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'artar2' de la tabla 'gestion_ar2' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_ar2.artar2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property almar2() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_ar2.almar2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'almar2' de la tabla 'gestion_ar2' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_ar2.almar2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property fecar2() As Date
            Get
                Try 
                    Return CType(Me(Me.tablegestion_ar2.fecar2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fecar2' de la tabla 'gestion_ar2' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_ar2.fecar2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cosar2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablegestion_ar2.cosar2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cosar2' de la tabla 'gestion_ar2' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_ar2.cosar2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property uanar2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablegestion_ar2.uanar2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'uanar2' de la tabla 'gestion_ar2' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_ar2.uanar2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property panar2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablegestion_ar2.panar2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'panar2' de la tabla 'gestion_ar2' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_ar2.panar2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property uenar2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablegestion_ar2.uenar2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'uenar2' de la tabla 'gestion_ar2' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_ar2.uenar2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property penar2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablegestion_ar2.penar2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'penar2' de la tabla 'gestion_ar2' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_ar2.penar2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property monar2() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_ar2.monar2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'monar2' de la tabla 'gestion_ar2' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_ar2.monar2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isartar2Null() As Boolean
            Return Me.IsNull(Me.tablegestion_ar2.artar2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setartar2Null()
            Me(Me.tablegestion_ar2.artar2Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
