Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  Clase de recurso fuertemente tipado, para buscar cadenas traducidas, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class ScriptsBD
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Friend Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''  Devuelve la instancia de ResourceManager almacenada en caché utilizada por esta clase.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("EnlaceDatos.ScriptsBD", GetType(ScriptsBD).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Invalida la propiedad CurrentUICulture del subproceso actual para todas las
        '''  búsquedas de recursos mediante esta clase de recurso fuertemente tipado.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend Shared ReadOnly Property _0_0_0_2() As String
            Get
                Return ResourceManager.GetString("_0_0_0_2", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_1_0_10() As String
            Get
                Return ResourceManager.GetString("_0_1_0_10", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_1_0_11() As String
            Get
                Return ResourceManager.GetString("_0_1_0_11", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_1_0_12() As String
            Get
                Return ResourceManager.GetString("_0_1_0_12", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_1_0_13() As String
            Get
                Return ResourceManager.GetString("_0_1_0_13", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_1_0_14() As String
            Get
                Return ResourceManager.GetString("_0_1_0_14", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_1_0_15() As String
            Get
                Return ResourceManager.GetString("_0_1_0_15", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_1_0_16() As String
            Get
                Return ResourceManager.GetString("_0_1_0_16", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_1_0_17() As String
            Get
                Return ResourceManager.GetString("_0_1_0_17", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_1_0_18() As String
            Get
                Return ResourceManager.GetString("_0_1_0_18", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_1_0_19() As String
            Get
                Return ResourceManager.GetString("_0_1_0_19", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_1_0_2() As String
            Get
                Return ResourceManager.GetString("_0_1_0_2", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_1_0_20() As String
            Get
                Return ResourceManager.GetString("_0_1_0_20", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_1_0_3() As String
            Get
                Return ResourceManager.GetString("_0_1_0_3", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_1_0_4() As String
            Get
                Return ResourceManager.GetString("_0_1_0_4", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_1_0_5() As String
            Get
                Return ResourceManager.GetString("_0_1_0_5", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_1_0_6() As String
            Get
                Return ResourceManager.GetString("_0_1_0_6", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_1_0_7() As String
            Get
                Return ResourceManager.GetString("_0_1_0_7", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_1_0_8() As String
            Get
                Return ResourceManager.GetString("_0_1_0_8", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_1_0_9() As String
            Get
                Return ResourceManager.GetString("_0_1_0_9", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_1_1_0() As String
            Get
                Return ResourceManager.GetString("_0_1_1_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_1_1_1() As String
            Get
                Return ResourceManager.GetString("_0_1_1_1", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_1_1_10() As String
            Get
                Return ResourceManager.GetString("_0_1_1_10", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_1_1_12() As String
            Get
                Return ResourceManager.GetString("_0_1_1_12", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_1_1_13() As String
            Get
                Return ResourceManager.GetString("_0_1_1_13", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_1_1_14() As String
            Get
                Return ResourceManager.GetString("_0_1_1_14", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_1_1_16() As String
            Get
                Return ResourceManager.GetString("_0_1_1_16", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_1_1_17() As String
            Get
                Return ResourceManager.GetString("_0_1_1_17", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_1_1_2() As String
            Get
                Return ResourceManager.GetString("_0_1_1_2", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_1_1_3() As String
            Get
                Return ResourceManager.GetString("_0_1_1_3", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_1_1_4() As String
            Get
                Return ResourceManager.GetString("_0_1_1_4", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_1_1_5() As String
            Get
                Return ResourceManager.GetString("_0_1_1_5", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_1_1_6() As String
            Get
                Return ResourceManager.GetString("_0_1_1_6", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_1_1_7() As String
            Get
                Return ResourceManager.GetString("_0_1_1_7", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_1_1_8() As String
            Get
                Return ResourceManager.GetString("_0_1_1_8", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_1_1_9() As String
            Get
                Return ResourceManager.GetString("_0_1_1_9", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_10_1_0() As String
            Get
                Return ResourceManager.GetString("_0_10_1_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_10_10_0() As String
            Get
                Return ResourceManager.GetString("_0_10_10_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_10_11_0() As String
            Get
                Return ResourceManager.GetString("_0_10_11_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_10_12_0() As String
            Get
                Return ResourceManager.GetString("_0_10_12_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_10_13_0() As String
            Get
                Return ResourceManager.GetString("_0_10_13_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_10_14_0() As String
            Get
                Return ResourceManager.GetString("_0_10_14_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_10_15_0() As String
            Get
                Return ResourceManager.GetString("_0_10_15_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_10_16_0() As String
            Get
                Return ResourceManager.GetString("_0_10_16_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_10_17_0() As String
            Get
                Return ResourceManager.GetString("_0_10_17_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_10_20_0() As String
            Get
                Return ResourceManager.GetString("_0_10_20_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_10_6_0() As String
            Get
                Return ResourceManager.GetString("_0_10_6_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_10_7_0() As String
            Get
                Return ResourceManager.GetString("_0_10_7_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_10_8_0() As String
            Get
                Return ResourceManager.GetString("_0_10_8_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_10_9_0() As String
            Get
                Return ResourceManager.GetString("_0_10_9_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_11_10_0() As String
            Get
                Return ResourceManager.GetString("_0_11_10_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_11_11_0() As String
            Get
                Return ResourceManager.GetString("_0_11_11_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_11_12_0() As String
            Get
                Return ResourceManager.GetString("_0_11_12_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_11_13_0() As String
            Get
                Return ResourceManager.GetString("_0_11_13_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_11_14_0() As String
            Get
                Return ResourceManager.GetString("_0_11_14_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_11_16_0() As String
            Get
                Return ResourceManager.GetString("_0_11_16_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_11_17_0() As String
            Get
                Return ResourceManager.GetString("_0_11_17_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_11_18_0() As String
            Get
                Return ResourceManager.GetString("_0_11_18_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_11_19_0() As String
            Get
                Return ResourceManager.GetString("_0_11_19_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_11_20_0() As String
            Get
                Return ResourceManager.GetString("_0_11_20_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_11_3_0() As String
            Get
                Return ResourceManager.GetString("_0_11_3_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_11_4_0() As String
            Get
                Return ResourceManager.GetString("_0_11_4_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_11_6_0() As String
            Get
                Return ResourceManager.GetString("_0_11_6_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_11_7_0() As String
            Get
                Return ResourceManager.GetString("_0_11_7_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_11_9_0() As String
            Get
                Return ResourceManager.GetString("_0_11_9_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_12_11_0() As String
            Get
                Return ResourceManager.GetString("_0_12_11_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_12_15_0() As String
            Get
                Return ResourceManager.GetString("_0_12_15_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_12_16_0() As String
            Get
                Return ResourceManager.GetString("_0_12_16_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_12_2_0() As String
            Get
                Return ResourceManager.GetString("_0_12_2_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_12_5_0() As String
            Get
                Return ResourceManager.GetString("_0_12_5_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_12_6_0() As String
            Get
                Return ResourceManager.GetString("_0_12_6_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_13_1_0() As String
            Get
                Return ResourceManager.GetString("_0_13_1_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_13_10_0() As String
            Get
                Return ResourceManager.GetString("_0_13_10_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_13_11_0() As String
            Get
                Return ResourceManager.GetString("_0_13_11_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_13_13_0() As String
            Get
                Return ResourceManager.GetString("_0_13_13_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_13_14_0() As String
            Get
                Return ResourceManager.GetString("_0_13_14_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_13_15_0() As String
            Get
                Return ResourceManager.GetString("_0_13_15_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_13_16_0() As String
            Get
                Return ResourceManager.GetString("_0_13_16_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_13_17_0() As String
            Get
                Return ResourceManager.GetString("_0_13_17_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_13_18_0() As String
            Get
                Return ResourceManager.GetString("_0_13_18_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_13_19_0() As String
            Get
                Return ResourceManager.GetString("_0_13_19_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_13_20_0() As String
            Get
                Return ResourceManager.GetString("_0_13_20_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_13_4_0() As String
            Get
                Return ResourceManager.GetString("_0_13_4_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_13_5_0() As String
            Get
                Return ResourceManager.GetString("_0_13_5_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_13_6_0() As String
            Get
                Return ResourceManager.GetString("_0_13_6_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_13_7_0() As String
            Get
                Return ResourceManager.GetString("_0_13_7_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_13_8_0() As String
            Get
                Return ResourceManager.GetString("_0_13_8_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_13_9_0() As String
            Get
                Return ResourceManager.GetString("_0_13_9_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_14_1_0() As String
            Get
                Return ResourceManager.GetString("_0_14_1_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_14_5_0() As String
            Get
                Return ResourceManager.GetString("_0_14_5_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_15_10_0() As String
            Get
                Return ResourceManager.GetString("_0_15_10_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_15_11_0() As String
            Get
                Return ResourceManager.GetString("_0_15_11_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_9_18_0() As String
            Get
                Return ResourceManager.GetString("_0_9_18_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property _0_9_19_0() As String
            Get
                Return ResourceManager.GetString("_0_9_19_0", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CreacionBD() As String
            Get
                Return ResourceManager.GetString("CreacionBD", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property InsertaObligatorios() As String
            Get
                Return ResourceManager.GetString("InsertaObligatorios", resourceCulture)
            End Get
        End Property
        
    End Class
    
End Namespace
