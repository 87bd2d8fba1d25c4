Option Strict Off
Option Explicit On

Partial Public Class RemesasDS
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub onErrorCambioTipoEfectoEventHandler()
    
    Public Delegate Sub onErrorCambioFormaEfectoEventHandler()
    
    Public Delegate Sub onErrorModificadaEnviadaEventHandler()
    
    Public Delegate Sub onErrorActualizarYaActualizadaEventHandler()
    
    Public Delegate Sub onErrorRemesandoEmpresaSinCIFEventHandler()
    
    Public Delegate Sub onErrorRemesandoBancoSinCodSufijoEventHandler()
    
    Public Delegate Sub onErrorRemesandoBancoSinCuentaBancariaEventHandler()
    
    Public Delegate Sub onErrorRemesandoEmpresaSinRazonSocialEventHandler()
    
    Public Delegate Sub onErrorRemesandoEmpresaSinDireccionEventHandler()
    
    Public Delegate Sub onErrorRemesandoEmpresaSinProvinciaEventHandler()
    
    Public Delegate Sub onErrorRemesandoSinEfectosEventHandler()
    
    Public Delegate Sub onErrorRemesandoSinCuentaCompletaEventHandler()
    
    Public Delegate Sub onErrorRemesandoSinDCCorrectoEventHandler()
    
    Public Delegate Sub onErrorRemesandoSinCodigoSufijoEventHandler()
    
    Public Delegate Sub onErrorRemesandoSinRazonSocialEventHandler()
    
    Public Delegate Sub onErrorRemesandoSinCIFEventHandler()
    
    Public Delegate Sub onErrorRemesandoSinIbanEventHandler()
    
    Public Delegate Sub onConfirmacionActualizarEventHandler(ByRef Confirmado As Boolean)
    
    Public Delegate Sub onErrorRemesandoSujetoSinRazonSocialEventHandler(ByVal IDTipoSujeto As Integer, ByVal IDSujeto As Integer)
    
    Public Delegate Sub onErrorRemesandoSujetoSinCuentaBancariaEventHandler(ByVal IDTipoSujeto As Integer, ByVal IDSujeto As Integer)
    
    Public Delegate Sub onErrorRemesandoSujetoSinDireccionEventHandler(ByVal IDTipoSujeto As Integer, ByVal IDSujeto As Integer)
    
    Public Delegate Sub onErrorRemesandoSujetoSinCodigoPostalEventHandler(ByVal IDTipoSujeto As Integer, ByVal IDSujeto As Integer)
    
    Public Delegate Sub onErrorRemesandoSujetoSinPoblacionEventHandler(ByVal IDTipoSujeto As Integer, ByVal IDSujeto As Integer)
    
    Public Delegate Sub onErrorClienteSinNIFEventHandler(ByVal Nombre As String)
    
    Public Delegate Sub onErrorClienteSinCuentaEventHandler(ByVal Nombre As String)
    
    Public Delegate Sub onErrorClienteSinDCCorrectoEventHandler(ByVal Nombre As String)
    
    Public Delegate Sub onErrorClienteSinIbanEventHandler(ByVal Nombre As String)
    
    Public Delegate Sub onErrorProveedorSinNIFEventHandler(ByVal Nombre As String)
    
    Public Delegate Sub onErrorProveedorSinCuentaEventHandler(ByVal Nombre As String)
    
    Public Delegate Sub onErrorProveedorSinDCCorrectoEventHandler(ByVal Nombre As String)
    
    Public Delegate Sub onErrorProveedorSinIbanEventHandler(ByVal Nombre As String)
End Class
