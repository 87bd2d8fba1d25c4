Partial Public Class TraspasoINICIO2000DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class gestion_cliRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pfacli() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_cli.pfacliColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'pfacli' de la tabla 'gestion_cli' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_cli.pfacliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property crecli() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablegestion_cli.crecliColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'crecli' de la tabla 'gestion_cli' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_cli.crecliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property blocli() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_cli.blocliColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'blocli' de la tabla 'gestion_cli' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_cli.blocliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property riecli() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablegestion_cli.riecliColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'riecli' de la tabla 'gestion_cli' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_cli.riecliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ctacli() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_cli.ctacliColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ctacli' de la tabla 'gestion_cli' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_cli.ctacliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property buscli() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_cli.buscliColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'buscli' de la tabla 'gestion_cli' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_cli.buscliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property blccli() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_cli.blccliColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'blccli' de la tabla 'gestion_cli' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_cli.blccliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property feacli() As Date
            Get
                Try 
                    Return CType(Me(Me.tablegestion_cli.feacliColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'feacli' de la tabla 'gestion_cli' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_cli.feacliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property femcli() As Date
            Get
                Try 
                    Return CType(Me(Me.tablegestion_cli.femcliColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'femcli' de la tabla 'gestion_cli' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_cli.femcliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property febcli() As Date
            Get
                Try 
                    Return CType(Me(Me.tablegestion_cli.febcliColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'febcli' de la tabla 'gestion_cli' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_cli.febcliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property reccli() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_cli.reccliColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'reccli' de la tabla 'gestion_cli' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_cli.reccliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fofcli() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_cli.fofcliColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fofcli' de la tabla 'gestion_cli' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_cli.fofcliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodcliNull() As Boolean
            Return Me.IsNull(Me.tablegestion_cli.codcliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodcliNull()
            Me(Me.tablegestion_cli.codcliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrsfcliNull() As Boolean
            Return Me.IsNull(Me.tablegestion_cli.rsfcliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrsfcliNull()
            Me(Me.tablegestion_cli.rsfcliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrcocliNull() As Boolean
            Return Me.IsNull(Me.tablegestion_cli.rcocliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrcocliNull()
            Me(Me.tablegestion_cli.rcocliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsabrcliNull() As Boolean
            Return Me.IsNull(Me.tablegestion_cli.abrcliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetabrcliNull()
            Me(Me.tablegestion_cli.abrcliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdofcliNull() As Boolean
            Return Me.IsNull(Me.tablegestion_cli.dofcliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdofcliNull()
            Me(Me.tablegestion_cli.dofcliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspofcliNull() As Boolean
            Return Me.IsNull(Me.tablegestion_cli.pofcliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpofcliNull()
            Me(Me.tablegestion_cli.pofcliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprfcliNull() As Boolean
            Return Me.IsNull(Me.tablegestion_cli.prfcliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprfcliNull()
            Me(Me.tablegestion_cli.prfcliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdopcliNull() As Boolean
            Return Me.IsNull(Me.tablegestion_cli.dopcliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdopcliNull()
            Me(Me.tablegestion_cli.dopcliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspopcliNull() As Boolean
            Return Me.IsNull(Me.tablegestion_cli.popcliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpopcliNull()
            Me(Me.tablegestion_cli.popcliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprpcliNull() As Boolean
            Return Me.IsNull(Me.tablegestion_cli.prpcliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprpcliNull()
            Me(Me.tablegestion_cli.prpcliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iste1cliNull() As Boolean
            Return Me.IsNull(Me.tablegestion_cli.te1cliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sette1cliNull()
            Me(Me.tablegestion_cli.te1cliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iste2cliNull() As Boolean
            Return Me.IsNull(Me.tablegestion_cli.te2cliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sette2cliNull()
            Me(Me.tablegestion_cli.te2cliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iste3cliNull() As Boolean
            Return Me.IsNull(Me.tablegestion_cli.te3cliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sette3cliNull()
            Me(Me.tablegestion_cli.te3cliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfaxcliNull() As Boolean
            Return Me.IsNull(Me.tablegestion_cli.faxcliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfaxcliNull()
            Me(Me.tablegestion_cli.faxcliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnifcliNull() As Boolean
            Return Me.IsNull(Me.tablegestion_cli.nifcliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnifcliNull()
            Me(Me.tablegestion_cli.nifcliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstipcliNull() As Boolean
            Return Me.IsNull(Me.tablegestion_cli.tipcliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettipcliNull()
            Me(Me.tablegestion_cli.tipcliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbdocliNull() As Boolean
            Return Me.IsNull(Me.tablegestion_cli.bdocliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbdocliNull()
            Me(Me.tablegestion_cli.bdocliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscagcliNull() As Boolean
            Return Me.IsNull(Me.tablegestion_cli.cagcliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcagcliNull()
            Me(Me.tablegestion_cli.cagcliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdcocliNull() As Boolean
            Return Me.IsNull(Me.tablegestion_cli.dcocliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdcocliNull()
            Me(Me.tablegestion_cli.dcocliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsccbcliNull() As Boolean
            Return Me.IsNull(Me.tablegestion_cli.ccbcliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetccbcliNull()
            Me(Me.tablegestion_cli.ccbcliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IszoncliNull() As Boolean
            Return Me.IsNull(Me.tablegestion_cli.zoncliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetzoncliNull()
            Me(Me.tablegestion_cli.zoncliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrutcliNull() As Boolean
            Return Me.IsNull(Me.tablegestion_cli.rutcliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrutcliNull()
            Me(Me.tablegestion_cli.rutcliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsactcliNull() As Boolean
            Return Me.IsNull(Me.tablegestion_cli.actcliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetactcliNull()
            Me(Me.tablegestion_cli.actcliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isiv1cliNull() As Boolean
            Return Me.IsNull(Me.tablegestion_cli.iv1cliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setiv1cliNull()
            Me(Me.tablegestion_cli.iv1cliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfp1cliNull() As Boolean
            Return Me.IsNull(Me.tablegestion_cli.fp1cliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfp1cliNull()
            Me(Me.tablegestion_cli.fp1cliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isiv2cliNull() As Boolean
            Return Me.IsNull(Me.tablegestion_cli.iv2cliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setiv2cliNull()
            Me(Me.tablegestion_cli.iv2cliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfp2cliNull() As Boolean
            Return Me.IsNull(Me.tablegestion_cli.fp2cliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfp2cliNull()
            Me(Me.tablegestion_cli.fp2cliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdf1cliNull() As Boolean
            Return Me.IsNull(Me.tablegestion_cli.df1cliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdf1cliNull()
            Me(Me.tablegestion_cli.df1cliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdf2cliNull() As Boolean
            Return Me.IsNull(Me.tablegestion_cli.df2cliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdf2cliNull()
            Me(Me.tablegestion_cli.df2cliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfeicliNull() As Boolean
            Return Me.IsNull(Me.tablegestion_cli.feicliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfeicliNull()
            Me(Me.tablegestion_cli.feicliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfetcliNull() As Boolean
            Return Me.IsNull(Me.tablegestion_cli.fetcliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfetcliNull()
            Me(Me.tablegestion_cli.fetcliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfeccliNull() As Boolean
            Return Me.IsNull(Me.tablegestion_cli.feccliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfeccliNull()
            Me(Me.tablegestion_cli.feccliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscfacliNull() As Boolean
            Return Me.IsNull(Me.tablegestion_cli.cfacliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcfacliNull()
            Me(Me.tablegestion_cli.cfacliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscopcliNull() As Boolean
            Return Me.IsNull(Me.tablegestion_cli.copcliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcopcliNull()
            Me(Me.tablegestion_cli.copcliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspfacliNull() As Boolean
            Return Me.IsNull(Me.tablegestion_cli.pfacliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpfacliNull()
            Me(Me.tablegestion_cli.pfacliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscrecliNull() As Boolean
            Return Me.IsNull(Me.tablegestion_cli.crecliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcrecliNull()
            Me(Me.tablegestion_cli.crecliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsblocliNull() As Boolean
            Return Me.IsNull(Me.tablegestion_cli.blocliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetblocliNull()
            Me(Me.tablegestion_cli.blocliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsriecliNull() As Boolean
            Return Me.IsNull(Me.tablegestion_cli.riecliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetriecliNull()
            Me(Me.tablegestion_cli.riecliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsctacliNull() As Boolean
            Return Me.IsNull(Me.tablegestion_cli.ctacliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetctacliNull()
            Me(Me.tablegestion_cli.ctacliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbuscliNull() As Boolean
            Return Me.IsNull(Me.tablegestion_cli.buscliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbuscliNull()
            Me(Me.tablegestion_cli.buscliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsblccliNull() As Boolean
            Return Me.IsNull(Me.tablegestion_cli.blccliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetblccliNull()
            Me(Me.tablegestion_cli.blccliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfeacliNull() As Boolean
            Return Me.IsNull(Me.tablegestion_cli.feacliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfeacliNull()
            Me(Me.tablegestion_cli.feacliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfemcliNull() As Boolean
            Return Me.IsNull(Me.tablegestion_cli.femcliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfemcliNull()
            Me(Me.tablegestion_cli.femcliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfebcliNull() As Boolean
            Return Me.IsNull(Me.tablegestion_cli.febcliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfebcliNull()
            Me(Me.tablegestion_cli.febcliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsreccliNull() As Boolean
            Return Me.IsNull(Me.tablegestion_cli.reccliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetreccliNull()
            Me(Me.tablegestion_cli.reccliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfofcliNull() As Boolean
            Return Me.IsNull(Me.tablegestion_cli.fofcliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfofcliNull()
            Me(Me.tablegestion_cli.fofcliColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class gestion_proRow
        Inherits Global.System.Data.DataRow
        
        Private tablegestion_pro As gestion_proDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablegestion_pro = CType(Me.Table,gestion_proDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codpro() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablegestion_pro.codproColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'codpro' de la tabla 'gestion_pro' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_pro.codproColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rsfpro() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_pro.rsfproColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rsfpro' de la tabla 'gestion_pro' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_pro.rsfproColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rcopro() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_pro.rcoproColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rcopro' de la tabla 'gestion_pro' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_pro.rcoproColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property abrpro() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_pro.abrproColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'abrpro' de la tabla 'gestion_pro' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_pro.abrproColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dompro() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_pro.domproColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'dompro' de la tabla 'gestion_pro' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_pro.domproColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
