Partial Public Class TraspasoINICIO2000DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class gestion_proRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pobpro() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_pro.pobproColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'pobpro' de la tabla 'gestion_pro' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_pro.pobproColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prvpro() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_pro.prvproColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'prvpro' de la tabla 'gestion_pro' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_pro.prvproColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property te1pro() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_pro.te1proColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'te1pro' de la tabla 'gestion_pro' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_pro.te1proColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property te2pro() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_pro.te2proColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'te2pro' de la tabla 'gestion_pro' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_pro.te2proColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property te3pro() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_pro.te3proColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'te3pro' de la tabla 'gestion_pro' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_pro.te3proColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property faxpro() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_pro.faxproColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'faxpro' de la tabla 'gestion_pro' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_pro.faxproColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nifpro() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_pro.nifproColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nifpro' de la tabla 'gestion_pro' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_pro.nifproColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ctapro() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_pro.ctaproColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ctapro' de la tabla 'gestion_pro' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_pro.ctaproColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property blopro() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_pro.bloproColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'blopro' de la tabla 'gestion_pro' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_pro.bloproColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property feapro() As Date
            Get
                Try 
                    Return CType(Me(Me.tablegestion_pro.feaproColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'feapro' de la tabla 'gestion_pro' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_pro.feaproColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fempro() As Date
            Get
                Try 
                    Return CType(Me(Me.tablegestion_pro.femproColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fempro' de la tabla 'gestion_pro' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_pro.femproColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property febpro() As Date
            Get
                Try 
                    Return CType(Me(Me.tablegestion_pro.febproColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'febpro' de la tabla 'gestion_pro' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_pro.febproColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property banpro() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_pro.banproColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'banpro' de la tabla 'gestion_pro' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_pro.banproColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fpapro() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_pro.fpaproColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fpapro' de la tabla 'gestion_pro' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_pro.fpaproColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property parpro() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_pro.parproColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'parpro' de la tabla 'gestion_pro' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_pro.parproColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fevpro() As Date
            Get
                Try 
                    Return CType(Me(Me.tablegestion_pro.fevproColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fevpro' de la tabla 'gestion_pro' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_pro.fevproColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property emapro() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_pro.emaproColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'emapro' de la tabla 'gestion_pro' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_pro.emaproColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodproNull() As Boolean
            Return Me.IsNull(Me.tablegestion_pro.codproColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodproNull()
            Me(Me.tablegestion_pro.codproColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrsfproNull() As Boolean
            Return Me.IsNull(Me.tablegestion_pro.rsfproColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrsfproNull()
            Me(Me.tablegestion_pro.rsfproColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrcoproNull() As Boolean
            Return Me.IsNull(Me.tablegestion_pro.rcoproColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrcoproNull()
            Me(Me.tablegestion_pro.rcoproColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsabrproNull() As Boolean
            Return Me.IsNull(Me.tablegestion_pro.abrproColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetabrproNull()
            Me(Me.tablegestion_pro.abrproColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdomproNull() As Boolean
            Return Me.IsNull(Me.tablegestion_pro.domproColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdomproNull()
            Me(Me.tablegestion_pro.domproColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspobproNull() As Boolean
            Return Me.IsNull(Me.tablegestion_pro.pobproColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpobproNull()
            Me(Me.tablegestion_pro.pobproColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprvproNull() As Boolean
            Return Me.IsNull(Me.tablegestion_pro.prvproColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprvproNull()
            Me(Me.tablegestion_pro.prvproColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iste1proNull() As Boolean
            Return Me.IsNull(Me.tablegestion_pro.te1proColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sette1proNull()
            Me(Me.tablegestion_pro.te1proColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iste2proNull() As Boolean
            Return Me.IsNull(Me.tablegestion_pro.te2proColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sette2proNull()
            Me(Me.tablegestion_pro.te2proColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iste3proNull() As Boolean
            Return Me.IsNull(Me.tablegestion_pro.te3proColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sette3proNull()
            Me(Me.tablegestion_pro.te3proColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfaxproNull() As Boolean
            Return Me.IsNull(Me.tablegestion_pro.faxproColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfaxproNull()
            Me(Me.tablegestion_pro.faxproColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnifproNull() As Boolean
            Return Me.IsNull(Me.tablegestion_pro.nifproColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnifproNull()
            Me(Me.tablegestion_pro.nifproColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsctaproNull() As Boolean
            Return Me.IsNull(Me.tablegestion_pro.ctaproColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetctaproNull()
            Me(Me.tablegestion_pro.ctaproColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbloproNull() As Boolean
            Return Me.IsNull(Me.tablegestion_pro.bloproColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbloproNull()
            Me(Me.tablegestion_pro.bloproColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfeaproNull() As Boolean
            Return Me.IsNull(Me.tablegestion_pro.feaproColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfeaproNull()
            Me(Me.tablegestion_pro.feaproColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfemproNull() As Boolean
            Return Me.IsNull(Me.tablegestion_pro.femproColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfemproNull()
            Me(Me.tablegestion_pro.femproColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfebproNull() As Boolean
            Return Me.IsNull(Me.tablegestion_pro.febproColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfebproNull()
            Me(Me.tablegestion_pro.febproColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbanproNull() As Boolean
            Return Me.IsNull(Me.tablegestion_pro.banproColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbanproNull()
            Me(Me.tablegestion_pro.banproColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfpaproNull() As Boolean
            Return Me.IsNull(Me.tablegestion_pro.fpaproColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfpaproNull()
            Me(Me.tablegestion_pro.fpaproColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsparproNull() As Boolean
            Return Me.IsNull(Me.tablegestion_pro.parproColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetparproNull()
            Me(Me.tablegestion_pro.parproColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfevproNull() As Boolean
            Return Me.IsNull(Me.tablegestion_pro.fevproColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfevproNull()
            Me(Me.tablegestion_pro.fevproColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsemaproNull() As Boolean
            Return Me.IsNull(Me.tablegestion_pro.emaproColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetemaproNull()
            Me(Me.tablegestion_pro.emaproColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class gestion_artRow
        Inherits Global.System.Data.DataRow
        
        Private tablegestion_art As gestion_artDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablegestion_art = CType(Me.Table,gestion_artDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codart() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_art.codartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'codart' de la tabla 'gestion_art' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_art.codartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property desart() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_art.desartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'desart' de la tabla 'gestion_art' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_art.desartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property abrart() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_art.abrartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'abrart' de la tabla 'gestion_art' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_art.abrartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property barart() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_art.barartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'barart' de la tabla 'gestion_art' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_art.barartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cprart() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_art.cprartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cprart' de la tabla 'gestion_art' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_art.cprartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intart() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_art.intartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'intart' de la tabla 'gestion_art' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_art.intartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vozart() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_art.vozartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vozart' de la tabla 'gestion_art' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_art.vozartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property proart() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablegestion_art.proartColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'proart' de la tabla 'gestion_art' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_art.proartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property exiart() As String
            Get
                Try 
                    Return CType(Me(Me.tablegestion_art.exiartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'exiart' de la tabla 'gestion_art' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_art.exiartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecart() As Date
            Get
                Try 
                    Return CType(Me(Me.tablegestion_art.fecartColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fecart' de la tabla 'gestion_art' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_art.fecartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property femart() As Date
            Get
                Try 
                    Return CType(Me(Me.tablegestion_art.femartColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'femart' de la tabla 'gestion_art' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_art.femartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property febart() As Date
            Get
                Try 
                    Return CType(Me(Me.tablegestion_art.febartColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'febart' de la tabla 'gestion_art' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_art.febartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fucart() As Date
            Get
                Try 
                    Return CType(Me(Me.tablegestion_art.fucartColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fucart' de la tabla 'gestion_art' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_art.fucartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fuvart() As Date
            Get
                Try 
                    Return CType(Me(Me.tablegestion_art.fuvartColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fuvart' de la tabla 'gestion_art' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_art.fuvartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ivaart() As Short
            Get
                Try 
                    Return CType(Me(Me.tablegestion_art.ivaartColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ivaart' de la tabla 'gestion_art' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegestion_art.ivaartColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
