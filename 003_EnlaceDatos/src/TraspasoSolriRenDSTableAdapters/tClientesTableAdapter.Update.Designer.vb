Option Strict Off
Option Explicit On

Namespace TraspasoSolriRenDSTableAdapters
    
    Partial Public Class tClientesTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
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
                    ByVal Original_IDCliente As Integer,  _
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
                    ByVal Original_AgruparEfectos As Global.System.Nullable(Of Boolean),  _
                    ByVal IDCliente As Integer) As Integer
            If (DelegacionID.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(DelegacionID.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Codigo, Integer)
            If (ActividadID.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(ActividadID.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (RazonSocial Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RazonSocial")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(RazonSocial, String)
            End If
            If (NombreComercial Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(NombreComercial, String)
            End If
            If (Direccion Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Direccion, String)
            End If
            If (CodPostal Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(CodPostal, String)
            End If
            If (Poblacion Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Poblacion, String)
            End If
            If (Provincia Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Provincia, String)
            End If
            If (Pais Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Pais, String)
            End If
            If (Vat Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Vat, String)
            End If
            If (Cif Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Cif, String)
            End If
            If (Telefono1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Telefono1, String)
            End If
            If (Telefono2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Telefono2, String)
            End If
            If (Fax Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Fax, String)
            End If
            If (Movil Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Movil, String)
            End If
            If (Web Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Web, String)
            End If
            If (Email Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Email, String)
            End If
            If (RiesgoConcedido.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(RiesgoConcedido.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (RiesgoCurso.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(RiesgoCurso.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (CtaContable Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(CtaContable, String)
            End If
            If (Intracomunitario.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Intracomunitario.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (Divisa.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Divisa.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (PuntoVerde.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(PuntoVerde.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (MaximoFactura.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(MaximoFactura.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Idioma.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Idioma.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (GrupoCompras.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(GrupoCompras.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (SectorActividad.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(SectorActividad.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (DigitosIntegracion.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(DigitosIntegracion.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (TipoFacturacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TipoFacturacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(TipoFacturacion, String)
            End If
            If (CodigoProveedor Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(CodigoProveedor, String)
            End If
            If (FechaAlta.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(FechaAlta.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (FechaBaja.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(FechaBaja.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (ZonaVenta.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(ZonaVenta.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (Subzona.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Subzona.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (Ruta.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Ruta.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (FacturaDelegacion.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(FacturaDelegacion.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (CopiasFactura.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(CopiasFactura.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (CopiasAlbaran.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(CopiasAlbaran.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (AgruparLAlbaran.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(AgruparLAlbaran.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (ImprimirLotAlbaran.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(ImprimirLotAlbaran.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (FacturaEmail.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(FacturaEmail.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (FormaFacturacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FormaFacturacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(FormaFacturacion, String)
            End If
            If (AgruparGiros.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(AgruparGiros.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (GiroFactura.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(GiroFactura.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (CreditoCaucion.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(CreditoCaucion.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (CCNumeroContrato Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(CCNumeroContrato, String)
            End If
            If (CCRiesgoConcedido.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(CCRiesgoConcedido.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (SujetoIva.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(SujetoIva.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (SujetoRE.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(SujetoRE.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (FormaPagoID.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(FormaPagoID.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (DtoPPago.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(DtoPPago.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (RecargoFinanciero.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(RecargoFinanciero.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (Cadena.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Cadena.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (ClienteActivo.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(ClienteActivo.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (ControlCalidad Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(ControlCalidad, String)
            End If
            If (Agente1.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Agente1.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (Agente2.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Agente2.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (Agente3.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Agente3.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (AgruparEfectos.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(AgruparEfectos.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_IDCliente, Integer)
            If (Original_DelegacionID.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_DelegacionID.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Original_Codigo, Integer)
            If (Original_ActividadID.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_ActividadID.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (Original_RazonSocial Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_RazonSocial")
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_RazonSocial, String)
            End If
            If (Original_NombreComercial Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_NombreComercial, String)
            End If
            If (Original_Direccion Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_Direccion, String)
            End If
            If (Original_CodPostal Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_CodPostal, String)
            End If
            If (Original_Poblacion Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_Poblacion, String)
            End If
            If (Original_Provincia Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_Provincia, String)
            End If
            If (Original_Pais Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_Pais, String)
            End If
            If (Original_Vat Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_Vat, String)
            End If
            If (Original_Cif Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_Cif, String)
            End If
            If (Original_Telefono1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_Telefono1, String)
            End If
            If (Original_Telefono2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_Telefono2, String)
            End If
            If (Original_Fax Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_Fax, String)
            End If
            If (Original_Movil Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_Movil, String)
            End If
            If (Original_Web Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_Web, String)
            End If
            If (Original_Email Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_Email, String)
            End If
            If (Original_RiesgoConcedido.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_RiesgoConcedido.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (Original_RiesgoCurso.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_RiesgoCurso.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (Original_CtaContable Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_CtaContable, String)
            End If
            If (Original_Intracomunitario.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_Intracomunitario.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (Original_Divisa.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_Divisa.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (Original_PuntoVerde.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_PuntoVerde.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (Original_MaximoFactura.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_MaximoFactura.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (Original_Idioma.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_Idioma.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (Original_GrupoCompras.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_GrupoCompras.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (Original_SectorActividad.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_SectorActividad.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (Original_DigitosIntegracion.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_DigitosIntegracion.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (Original_TipoFacturacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TipoFacturacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Original_TipoFacturacion, String)
            End If
            If (Original_CodigoProveedor Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Original_CodigoProveedor, String)
            End If
            If (Original_FechaAlta.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Original_FechaAlta.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
            End If
            If (Original_FechaBaja.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Original_FechaBaja.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = Global.System.DBNull.Value
            End If
            If (Original_ZonaVenta.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Original_ZonaVenta.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = Global.System.DBNull.Value
            End If
            If (Original_Subzona.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Original_Subzona.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = Global.System.DBNull.Value
            End If
            If (Original_Ruta.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Original_Ruta.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = Global.System.DBNull.Value
            End If
            If (Original_FacturaDelegacion.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Original_FacturaDelegacion.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = Global.System.DBNull.Value
            End If
            If (Original_CopiasFactura.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Original_CopiasFactura.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = Global.System.DBNull.Value
            End If
            If (Original_CopiasAlbaran.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Original_CopiasAlbaran.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = Global.System.DBNull.Value
            End If
            If (Original_AgruparLAlbaran.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(Original_AgruparLAlbaran.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = Global.System.DBNull.Value
            End If
            If (Original_ImprimirLotAlbaran.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(Original_ImprimirLotAlbaran.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = Global.System.DBNull.Value
            End If
            If (Original_FacturaEmail.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(Original_FacturaEmail.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = Global.System.DBNull.Value
            End If
            If (Original_FormaFacturacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FormaFacturacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_FormaFacturacion, String)
            End If
            If (Original_AgruparGiros.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_AgruparGiros.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = Global.System.DBNull.Value
            End If
            If (Original_GiroFactura.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_GiroFactura.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
            End If
            If (Original_CreditoCaucion.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_CreditoCaucion.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = Global.System.DBNull.Value
            End If
            If (Original_CCNumeroContrato Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_CCNumeroContrato, String)
            End If
            If (Original_CCRiesgoConcedido.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_CCRiesgoConcedido.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = Global.System.DBNull.Value
            End If
            If (Original_SujetoIva.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_SujetoIva.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = Global.System.DBNull.Value
            End If
            If (Original_SujetoRE.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_SujetoRE.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = Global.System.DBNull.Value
            End If
            If (Original_FormaPagoID.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_FormaPagoID.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = Global.System.DBNull.Value
            End If
            If (Original_DtoPPago.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_DtoPPago.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = Global.System.DBNull.Value
            End If
            If (Original_RecargoFinanciero.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_RecargoFinanciero.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = Global.System.DBNull.Value
            End If
            If (Original_Cadena.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_Cadena.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = Global.System.DBNull.Value
            End If
            If (Original_ClienteActivo.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_ClienteActivo.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = Global.System.DBNull.Value
            End If
            If (Original_ControlCalidad Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Original_ControlCalidad, String)
            End If
            If (Original_Agente1.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(Original_Agente1.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = Global.System.DBNull.Value
            End If
            If (Original_Agente2.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(Original_Agente2.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = Global.System.DBNull.Value
            End If
            If (Original_Agente3.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(Original_Agente3.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = Global.System.DBNull.Value
            End If
            If (Original_AgruparEfectos.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(Original_AgruparEfectos.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(177).Value = CType(IDCliente, Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
