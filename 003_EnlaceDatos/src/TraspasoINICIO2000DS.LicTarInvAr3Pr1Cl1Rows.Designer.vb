Option Strict Off
Option Explicit On

Partial Public Class TraspasoINICIO2000DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class gestion_licRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfeflicNull()
            Me(Me.tablegestion_lic.feflicColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsartlicNull() As Boolean
            Return Me.IsNull(Me.tablegestion_lic.artlicColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetartlicNull()
            Me(Me.tablegestion_lic.artlicColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsunilicNull() As Boolean
            Return Me.IsNull(Me.tablegestion_lic.unilicColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetunilicNull()
            Me(Me.tablegestion_lic.unilicColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprelicNull() As Boolean
            Return Me.IsNull(Me.tablegestion_lic.prelicColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprelicNull()
            Me(Me.tablegestion_lic.prelicColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtolicNull() As Boolean
            Return Me.IsNull(Me.tablegestion_lic.dtolicColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtolicNull()
            Me(Me.tablegestion_lic.dtolicColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsimplicNull() As Boolean
            Return Me.IsNull(Me.tablegestion_lic.implicColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetimplicNull()
            Me(Me.tablegestion_lic.implicColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsalmlicNull() As Boolean
            Return Me.IsNull(Me.tablegestion_lic.almlicColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetalmlicNull()
            Me(Me.tablegestion_lic.almlicColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsivalicNull() As Boolean
            Return Me.IsNull(Me.tablegestion_lic.ivalicColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetivalicNull()
            Me(Me.tablegestion_lic.ivalicColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssitlicNull() As Boolean
            Return Me.IsNull(Me.tablegestion_lic.sitlicColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsitlicNull()
            Me(Me.tablegestion_lic.sitlicColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class gestion_tarRow
        Inherits Global.System.Data.DataRow
        
        Private tablegestion_tar As gestion_tarDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablegestion_tar = CType(Me.Table,gestion_tarDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arttar() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_tar.arttarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'arttar' de la tabla 'gestion_tar' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_tar.arttarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tartar() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_tar.tartarColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tartar' de la tabla 'gestion_tar' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_tar.tartarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pvptar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablegestion_tar.pvptarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'pvptar' de la tabla 'gestion_tar' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_tar.pvptarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fectar() As Date
            Get
                Try 
                    Return CType(Me(Me.tablegestion_tar.fectarColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fectar' de la tabla 'gestion_tar' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_tar.fectarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property montar() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_tar.montarColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'montar' de la tabla 'gestion_tar' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_tar.montarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarttarNull() As Boolean
            Return Me.IsNull(Me.tablegestion_tar.arttarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarttarNull()
            Me(Me.tablegestion_tar.arttarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstartarNull() As Boolean
            Return Me.IsNull(Me.tablegestion_tar.tartarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettartarNull()
            Me(Me.tablegestion_tar.tartarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspvptarNull() As Boolean
            Return Me.IsNull(Me.tablegestion_tar.pvptarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpvptarNull()
            Me(Me.tablegestion_tar.pvptarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfectarNull() As Boolean
            Return Me.IsNull(Me.tablegestion_tar.fectarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfectarNull()
            Me(Me.tablegestion_tar.fectarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmontarNull() As Boolean
            Return Me.IsNull(Me.tablegestion_tar.montarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmontarNull()
            Me(Me.tablegestion_tar.montarColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class gestion_invRow
        Inherits Global.System.Data.DataRow
        
        Private tablegestion_inv As gestion_invDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablegestion_inv = CType(Me.Table,gestion_invDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property artinv() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_inv.artinvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'artinv' de la tabla 'gestion_inv' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_inv.artinvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property alminv() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_inv.alminvColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'alminv' de la tabla 'gestion_inv' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_inv.alminvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Exist() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablegestion_inv.ExistColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Exist' de la tabla 'gestion_inv' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_inv.ExistColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsartinvNull() As Boolean
            Return Me.IsNull(Me.tablegestion_inv.artinvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetartinvNull()
            Me(Me.tablegestion_inv.artinvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsalminvNull() As Boolean
            Return Me.IsNull(Me.tablegestion_inv.alminvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetalminvNull()
            Me(Me.tablegestion_inv.alminvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExistNull() As Boolean
            Return Me.IsNull(Me.tablegestion_inv.ExistColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExistNull()
            Me(Me.tablegestion_inv.ExistColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class gestion_ar3Row
        Inherits Global.System.Data.DataRow
        
        Private tablegestion_ar3 As gestion_ar3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablegestion_ar3 = CType(Me.Table,gestion_ar3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property artar3() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_ar3.artar3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'artar3' de la tabla 'gestion_ar3' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_ar3.artar3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property almar3() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_ar3.almar3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'almar3' de la tabla 'gestion_ar3' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_ar3.almar3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pasar3() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_ar3.pasar3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'pasar3' de la tabla 'gestion_ar3' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_ar3.pasar3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property estar3() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_ar3.estar3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'estar3' de la tabla 'gestion_ar3' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_ar3.estar3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property altar3() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_ar3.altar3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'altar3' de la tabla 'gestion_ar3' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_ar3.altar3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isartar3Null() As Boolean
            Return Me.IsNull(Me.tablegestion_ar3.artar3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setartar3Null()
            Me(Me.tablegestion_ar3.artar3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isalmar3Null() As Boolean
            Return Me.IsNull(Me.tablegestion_ar3.almar3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setalmar3Null()
            Me(Me.tablegestion_ar3.almar3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispasar3Null() As Boolean
            Return Me.IsNull(Me.tablegestion_ar3.pasar3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpasar3Null()
            Me(Me.tablegestion_ar3.pasar3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isestar3Null() As Boolean
            Return Me.IsNull(Me.tablegestion_ar3.estar3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setestar3Null()
            Me(Me.tablegestion_ar3.estar3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isaltar3Null() As Boolean
            Return Me.IsNull(Me.tablegestion_ar3.altar3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setaltar3Null()
            Me(Me.tablegestion_ar3.altar3Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class gestion_pr1Row
        Inherits Global.System.Data.DataRow
        
        Private tablegestion_pr1 As gestion_pr1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablegestion_pr1 = CType(Me.Table,gestion_pr1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property propr1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablegestion_pr1.propr1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'propr1' de la tabla 'gestion_pr1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_pr1.propr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nropr1() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_pr1.nropr1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nropr1' de la tabla 'gestion_pr1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_pr1.nropr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property perpr1() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_pr1.perpr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'perpr1' de la tabla 'gestion_pr1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_pr1.perpr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property carpr1() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_pr1.carpr1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'carpr1' de la tabla 'gestion_pr1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_pr1.carpr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property telpr1() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_pr1.telpr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'telpr1' de la tabla 'gestion_pr1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_pr1.telpr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispropr1Null() As Boolean
            Return Me.IsNull(Me.tablegestion_pr1.propr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpropr1Null()
            Me(Me.tablegestion_pr1.propr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnropr1Null() As Boolean
            Return Me.IsNull(Me.tablegestion_pr1.nropr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnropr1Null()
            Me(Me.tablegestion_pr1.nropr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isperpr1Null() As Boolean
            Return Me.IsNull(Me.tablegestion_pr1.perpr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setperpr1Null()
            Me(Me.tablegestion_pr1.perpr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscarpr1Null() As Boolean
            Return Me.IsNull(Me.tablegestion_pr1.carpr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcarpr1Null()
            Me(Me.tablegestion_pr1.carpr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istelpr1Null() As Boolean
            Return Me.IsNull(Me.tablegestion_pr1.telpr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settelpr1Null()
            Me(Me.tablegestion_pr1.telpr1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class gestion_cl1Row
        Inherits Global.System.Data.DataRow
        
        Private tablegestion_cl1 As gestion_cl1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablegestion_cl1 = CType(Me.Table,gestion_cl1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property clicl1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablegestion_cl1.clicl1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'clicl1' de la tabla 'gestion_cl1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_cl1.clicl1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nrocl1() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_cl1.nrocl1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nrocl1' de la tabla 'gestion_cl1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_cl1.nrocl1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property percl1() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_cl1.percl1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'percl1' de la tabla 'gestion_cl1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_cl1.percl1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property carcl1() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_cl1.carcl1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'carcl1' de la tabla 'gestion_cl1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_cl1.carcl1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property telcl1() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_cl1.telcl1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'telcl1' de la tabla 'gestion_cl1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_cl1.telcl1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclicl1Null() As Boolean
            Return Me.IsNull(Me.tablegestion_cl1.clicl1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclicl1Null()
            Me(Me.tablegestion_cl1.clicl1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnrocl1Null() As Boolean
            Return Me.IsNull(Me.tablegestion_cl1.nrocl1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnrocl1Null()
            Me(Me.tablegestion_cl1.nrocl1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispercl1Null() As Boolean
            Return Me.IsNull(Me.tablegestion_cl1.percl1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpercl1Null()
            Me(Me.tablegestion_cl1.percl1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscarcl1Null() As Boolean
            Return Me.IsNull(Me.tablegestion_cl1.carcl1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcarcl1Null()
            Me(Me.tablegestion_cl1.carcl1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istelcl1Null() As Boolean
            Return Me.IsNull(Me.tablegestion_cl1.telcl1Column)
        End Function
        
    End Class
    
End Class
