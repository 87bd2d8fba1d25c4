Option Strict Off
Option Explicit On

Partial Public Class TraspasoINICIO2000DS
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class gestion_fpaRow
        Inherits Global.System.Data.DataRow
        
        Private tablegestion_fpa As gestion_fpaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablegestion_fpa = CType(Me.Table,gestion_fpaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codfpa() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_fpa.codfpaColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'codfpa' de la tabla 'gestion_fpa' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_fpa.codfpaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property desfpa() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_fpa.desfpaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'desfpa' de la tabla 'gestion_fpa' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_fpa.desfpaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ngifpa() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_fpa.ngifpaColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ngifpa' de la tabla 'gestion_fpa' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_fpa.ngifpaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property d1vfpa() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_fpa.d1vfpaColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'd1vfpa' de la tabla 'gestion_fpa' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_fpa.d1vfpaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intfpa() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_fpa.intfpaColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'intfpa' de la tabla 'gestion_fpa' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_fpa.intfpaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipfpa() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_fpa.tipfpaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tipfpa' de la tabla 'gestion_fpa' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_fpa.tipfpaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodfpaNull() As Boolean
            Return Me.IsNull(Me.tablegestion_fpa.codfpaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodfpaNull()
            Me(Me.tablegestion_fpa.codfpaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdesfpaNull() As Boolean
            Return Me.IsNull(Me.tablegestion_fpa.desfpaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdesfpaNull()
            Me(Me.tablegestion_fpa.desfpaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsngifpaNull() As Boolean
            Return Me.IsNull(Me.tablegestion_fpa.ngifpaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetngifpaNull()
            Me(Me.tablegestion_fpa.ngifpaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isd1vfpaNull() As Boolean
            Return Me.IsNull(Me.tablegestion_fpa.d1vfpaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setd1vfpaNull()
            Me(Me.tablegestion_fpa.d1vfpaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsintfpaNull() As Boolean
            Return Me.IsNull(Me.tablegestion_fpa.intfpaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetintfpaNull()
            Me(Me.tablegestion_fpa.intfpaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstipfpaNull() As Boolean
            Return Me.IsNull(Me.tablegestion_fpa.tipfpaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettipfpaNull()
            Me(Me.tablegestion_fpa.tipfpaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class gestion_cliRow
        Inherits Global.System.Data.DataRow
        
        Private tablegestion_cli As gestion_cliDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablegestion_cli = CType(Me.Table,gestion_cliDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codcli() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablegestion_cli.codcliColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'codcli' de la tabla 'gestion_cli' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_cli.codcliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rsfcli() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_cli.rsfcliColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rsfcli' de la tabla 'gestion_cli' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_cli.rsfcliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rcocli() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_cli.rcocliColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rcocli' de la tabla 'gestion_cli' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_cli.rcocliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property abrcli() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_cli.abrcliColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'abrcli' de la tabla 'gestion_cli' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_cli.abrcliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dofcli() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_cli.dofcliColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'dofcli' de la tabla 'gestion_cli' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_cli.dofcliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pofcli() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_cli.pofcliColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'pofcli' de la tabla 'gestion_cli' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_cli.pofcliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prfcli() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_cli.prfcliColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'prfcli' de la tabla 'gestion_cli' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_cli.prfcliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dopcli() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_cli.dopcliColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'dopcli' de la tabla 'gestion_cli' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_cli.dopcliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property popcli() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_cli.popcliColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'popcli' de la tabla 'gestion_cli' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_cli.popcliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prpcli() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_cli.prpcliColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'prpcli' de la tabla 'gestion_cli' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_cli.prpcliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property te1cli() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_cli.te1cliColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'te1cli' de la tabla 'gestion_cli' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_cli.te1cliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property te2cli() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_cli.te2cliColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'te2cli' de la tabla 'gestion_cli' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_cli.te2cliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property te3cli() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_cli.te3cliColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'te3cli' de la tabla 'gestion_cli' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_cli.te3cliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property faxcli() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_cli.faxcliColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'faxcli' de la tabla 'gestion_cli' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_cli.faxcliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nifcli() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_cli.nifcliColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nifcli' de la tabla 'gestion_cli' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_cli.nifcliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipcli() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_cli.tipcliColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tipcli' de la tabla 'gestion_cli' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_cli.tipcliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bdocli() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_cli.bdocliColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'bdocli' de la tabla 'gestion_cli' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_cli.bdocliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cagcli() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_cli.cagcliColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cagcli' de la tabla 'gestion_cli' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_cli.cagcliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dcocli() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_cli.dcocliColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'dcocli' de la tabla 'gestion_cli' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_cli.dcocliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ccbcli() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablegestion_cli.ccbcliColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ccbcli' de la tabla 'gestion_cli' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_cli.ccbcliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property zoncli() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_cli.zoncliColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'zoncli' de la tabla 'gestion_cli' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_cli.zoncliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rutcli() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_cli.rutcliColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rutcli' de la tabla 'gestion_cli' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_cli.rutcliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property actcli() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_cli.actcliColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'actcli' de la tabla 'gestion_cli' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_cli.actcliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property iv1cli() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_cli.iv1cliColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'iv1cli' de la tabla 'gestion_cli' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_cli.iv1cliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fp1cli() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_cli.fp1cliColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fp1cli' de la tabla 'gestion_cli' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_cli.fp1cliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property iv2cli() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_cli.iv2cliColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'iv2cli' de la tabla 'gestion_cli' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_cli.iv2cliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fp2cli() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_cli.fp2cliColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fp2cli' de la tabla 'gestion_cli' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_cli.fp2cliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property df1cli() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_cli.df1cliColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'df1cli' de la tabla 'gestion_cli' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_cli.df1cliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property df2cli() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_cli.df2cliColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'df2cli' de la tabla 'gestion_cli' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_cli.df2cliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property feicli() As Date
            Get
                Try 
                    Return CType(Me(Me.tablegestion_cli.feicliColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'feicli' de la tabla 'gestion_cli' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_cli.feicliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fetcli() As Date
            Get
                Try 
                    Return CType(Me(Me.tablegestion_cli.fetcliColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fetcli' de la tabla 'gestion_cli' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_cli.fetcliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property feccli() As Date
            Get
                Try 
                    Return CType(Me(Me.tablegestion_cli.feccliColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'feccli' de la tabla 'gestion_cli' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_cli.feccliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cfacli() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablegestion_cli.cfacliColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cfacli' de la tabla 'gestion_cli' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_cli.cfacliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property copcli() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_cli.copcliColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'copcli' de la tabla 'gestion_cli' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_cli.copcliColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
