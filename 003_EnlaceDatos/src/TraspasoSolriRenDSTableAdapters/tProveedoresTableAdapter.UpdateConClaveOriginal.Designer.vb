Namespace TraspasoSolriRenDSTableAdapters
    
    Partial Public Class tProveedoresTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal DelegacionID As Global.System.Nullable(Of Integer),  _
                    ByVal Codigo As Integer,  _
                    ByVal ActividadID As Global.System.Nullable(Of Integer),  _
                    ByVal RazonSocial As String,  _
                    ByVal NombreComercial As String,  _
                    ByVal Direccion As String,  _
                    ByVal CodPostal As String,  _
                    ByVal Poblacion As String,  _
                    ByVal Provincia As String,  _
                    ByVal Pais As String,  _
                    ByVal Vat As String,  _
                    ByVal Cif As String,  _
                    ByVal Telefono1 As String,  _
                    ByVal Telefono2 As String,  _
                    ByVal Fax As String,  _
                    ByVal Movil As String,  _
                    ByVal Web As String,  _
                    ByVal Email As String,  _
                    ByVal RiesgoConcedido As Global.System.Nullable(Of Decimal),  _
                    ByVal RiesgoCurso As Global.System.Nullable(Of Decimal),  _
                    ByVal CtaContable As String,  _
                    ByVal Intracomunitario As Global.System.Nullable(Of Boolean),  _
                    ByVal Divisa As Global.System.Nullable(Of Integer),  _
                    ByVal PuntoVerde As Global.System.Nullable(Of Boolean),  _
                    ByVal MaximoFactura As Global.System.Nullable(Of Decimal),  _
                    ByVal Idioma As Global.System.Nullable(Of Integer),  _
                    ByVal GrupoCompras As Global.System.Nullable(Of Integer),  _
                    ByVal SectorActividad As Global.System.Nullable(Of Integer),  _
                    ByVal DigitosIntegracion As Global.System.Nullable(Of Integer),  _
                    ByVal TipoFacturacion As String,  _
                    ByVal CodigoProveedor As String,  _
                    ByVal FechaAlta As Global.System.Nullable(Of Date),  _
                    ByVal FechaBaja As Global.System.Nullable(Of Date),  _
                    ByVal ZonaVenta As Global.System.Nullable(Of Integer),  _
                    ByVal Subzona As Global.System.Nullable(Of Integer),  _
                    ByVal Ruta As Global.System.Nullable(Of Integer),  _
                    ByVal FacturaDelegacion As Global.System.Nullable(Of Boolean),  _
                    ByVal CopiasFactura As Global.System.Nullable(Of Integer),  _
                    ByVal CopiasAlbaran As Global.System.Nullable(Of Integer),  _
                    ByVal AgruparLAlbaran As Global.System.Nullable(Of Boolean),  _
                    ByVal ImprimirLotAlbaran As Global.System.Nullable(Of Boolean),  _
                    ByVal FacturaEmail As Global.System.Nullable(Of Boolean),  _
                    ByVal FormaFacturacion As String,  _
                    ByVal AgruparGiros As Global.System.Nullable(Of Boolean),  _
                    ByVal GiroFactura As Global.System.Nullable(Of Boolean),  _
                    ByVal CreditoCaucion As Global.System.Nullable(Of Boolean),  _
                    ByVal CCNumeroContrato As String,  _
                    ByVal CCRiesgoConcedido As Global.System.Nullable(Of Decimal),  _
                    ByVal SujetoIva As Global.System.Nullable(Of Boolean),  _
                    ByVal SujetoRE As Global.System.Nullable(Of Boolean),  _
                    ByVal FormaPagoID As Global.System.Nullable(Of Integer),  _
                    ByVal DtoPPago As Global.System.Nullable(Of Decimal),  _
                    ByVal RecargoFinanciero As Global.System.Nullable(Of Decimal),  _
                    ByVal Cadena As Global.System.Nullable(Of Integer),  _
                    ByVal ClienteActivo As Global.System.Nullable(Of Boolean),  _
                    ByVal ControlCalidad As String,  _
                    ByVal Agente1 As Global.System.Nullable(Of Integer),  _
                    ByVal Agente2 As Global.System.Nullable(Of Integer),  _
                    ByVal Agente3 As Global.System.Nullable(Of Integer),  _
                    ByVal AgruparEfectos As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_IDProveedor As Integer,  _
                    ByVal Original_DelegacionID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Codigo As Integer,  _
                    ByVal Original_ActividadID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_RazonSocial As String,  _
                    ByVal Original_NombreComercial As String,  _
                    ByVal Original_Direccion As String,  _
                    ByVal Original_CodPostal As String,  _
                    ByVal Original_Poblacion As String,  _
                    ByVal Original_Provincia As String,  _
                    ByVal Original_Pais As String,  _
                    ByVal Original_Vat As String,  _
                    ByVal Original_Cif As String,  _
                    ByVal Original_Telefono1 As String,  _
                    ByVal Original_Telefono2 As String,  _
                    ByVal Original_Fax As String,  _
                    ByVal Original_Movil As String,  _
                    ByVal Original_Web As String,  _
                    ByVal Original_Email As String,  _
                    ByVal Original_RiesgoConcedido As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RiesgoCurso As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_CtaContable As String,  _
                    ByVal Original_Intracomunitario As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_Divisa As Global.System.Nullable(Of Integer),  _
                    ByVal Original_PuntoVerde As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_MaximoFactura As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Idioma As Global.System.Nullable(Of Integer),  _
                    ByVal Original_GrupoCompras As Global.System.Nullable(Of Integer),  _
                    ByVal Original_SectorActividad As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DigitosIntegracion As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TipoFacturacion As String,  _
                    ByVal Original_CodigoProveedor As String,  _
                    ByVal Original_FechaAlta As Global.System.Nullable(Of Date),  _
                    ByVal Original_FechaBaja As Global.System.Nullable(Of Date),  _
                    ByVal Original_ZonaVenta As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Subzona As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Ruta As Global.System.Nullable(Of Integer),  _
                    ByVal Original_FacturaDelegacion As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_CopiasFactura As Global.System.Nullable(Of Integer),  _
                    ByVal Original_CopiasAlbaran As Global.System.Nullable(Of Integer),  _
                    ByVal Original_AgruparLAlbaran As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_ImprimirLotAlbaran As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_FacturaEmail As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_FormaFacturacion As String,  _
                    ByVal Original_AgruparGiros As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_GiroFactura As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_CreditoCaucion As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_CCNumeroContrato As String,  _
                    ByVal Original_CCRiesgoConcedido As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SujetoIva As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_SujetoRE As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_FormaPagoID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DtoPPago As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RecargoFinanciero As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Cadena As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ClienteActivo As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_ControlCalidad As String,  _
                    ByVal Original_Agente1 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Agente2 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Agente3 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_AgruparEfectos As Global.System.Nullable(Of Boolean)) As Integer
            Return Me.Update(DelegacionID, Codigo, ActividadID, RazonSocial, NombreComercial, Direccion, CodPostal, Poblacion, Provincia, Pais, Vat, Cif, Telefono1, Telefono2, Fax, Movil, Web, Email, RiesgoConcedido, RiesgoCurso, CtaContable, Intracomunitario, Divisa, PuntoVerde, MaximoFactura, Idioma, GrupoCompras, SectorActividad, DigitosIntegracion, TipoFacturacion, CodigoProveedor, FechaAlta, FechaBaja, ZonaVenta, Subzona, Ruta, FacturaDelegacion, CopiasFactura, CopiasAlbaran, AgruparLAlbaran, ImprimirLotAlbaran, FacturaEmail, FormaFacturacion, AgruparGiros, GiroFactura, CreditoCaucion, CCNumeroContrato, CCRiesgoConcedido, SujetoIva, SujetoRE, FormaPagoID, DtoPPago, RecargoFinanciero, Cadena, ClienteActivo, ControlCalidad, Agente1, Agente2, Agente3, AgruparEfectos, Original_IDProveedor, Original_DelegacionID, Original_Codigo, Original_ActividadID, Original_RazonSocial, Original_NombreComercial, Original_Direccion, Original_CodPostal, Original_Poblacion, Original_Provincia, Original_Pais, Original_Vat, Original_Cif, Original_Telefono1, Original_Telefono2, Original_Fax, Original_Movil, Original_Web, Original_Email, Original_RiesgoConcedido, Original_RiesgoCurso, Original_CtaContable, Original_Intracomunitario, Original_Divisa, Original_PuntoVerde, Original_MaximoFactura, Original_Idioma, Original_GrupoCompras, Original_SectorActividad, Original_DigitosIntegracion, Original_TipoFacturacion, Original_CodigoProveedor, Original_FechaAlta, Original_FechaBaja, Original_ZonaVenta, Original_Subzona, Original_Ruta, Original_FacturaDelegacion, Original_CopiasFactura, Original_CopiasAlbaran, Original_AgruparLAlbaran, Original_ImprimirLotAlbaran, Original_FacturaEmail, Original_FormaFacturacion, Original_AgruparGiros, Original_GiroFactura, Original_CreditoCaucion, Original_CCNumeroContrato, Original_CCRiesgoConcedido, Original_SujetoIva, Original_SujetoRE, Original_FormaPagoID, Original_DtoPPago, Original_RecargoFinanciero, Original_Cadena, Original_ClienteActivo, Original_ControlCalidad, Original_Agente1, Original_Agente2, Original_Agente3, Original_AgruparEfectos, Original_IDProveedor)
        End Function
    End Class
    
End Namespace
