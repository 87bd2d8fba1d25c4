Option Strict Off
Option Explicit On

Partial Public Class FacturasCompraDS
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub onModificacionFacturasExportadasEventHandler(ByVal Codigos As ArrayList)
    
    Public Delegate Sub onModificacionFacturaEventHandler(ByVal CodigoFactura As String, ByRef ConfirmaModificacionEfectos As Boolean)
    
    Public Delegate Sub onErrorCambioProveedorConLineasEnlazadasEventHandler()
    
End Class
