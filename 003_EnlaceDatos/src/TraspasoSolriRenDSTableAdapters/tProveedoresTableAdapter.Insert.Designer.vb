Option Strict Off
Option Explicit On

Namespace TraspasoSolriRenDSTableAdapters
    
    Partial Public Class tProveedoresTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overridable Overloads Function Insert( _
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
                    ByVal AgruparEfectos As Global.System.Nullable(Of Boolean)) As Integer
            If (DelegacionID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(DelegacionID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Codigo,Integer)
            If (ActividadID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(ActividadID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (RazonSocial Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RazonSocial")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(RazonSocial,String)
            End If
            If (NombreComercial Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(NombreComercial,String)
            End If
            If (Direccion Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Direccion,String)
            End If
            If (CodPostal Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(CodPostal,String)
            End If
            If (Poblacion Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Poblacion,String)
            End If
            If (Provincia Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Provincia,String)
            End If
            If (Pais Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Pais,String)
            End If
            If (Vat Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Vat,String)
            End If
            If (Cif Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Cif,String)
            End If
            If (Telefono1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Telefono1,String)
            End If
            If (Telefono2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Telefono2,String)
            End If
            If (Fax Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Fax,String)
            End If
            If (Movil Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Movil,String)
            End If
            If (Web Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Web,String)
            End If
            If (Email Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Email,String)
            End If
            If (RiesgoConcedido.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(RiesgoConcedido.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (RiesgoCurso.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(RiesgoCurso.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (CtaContable Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(CtaContable,String)
            End If
            If (Intracomunitario.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(Intracomunitario.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (Divisa.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(Divisa.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (PuntoVerde.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(PuntoVerde.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (MaximoFactura.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(MaximoFactura.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Idioma.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Idioma.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (GrupoCompras.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(GrupoCompras.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (SectorActividad.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(SectorActividad.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (DigitosIntegracion.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(DigitosIntegracion.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (TipoFacturacion Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(TipoFacturacion,String)
            End If
            If (CodigoProveedor Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(CodigoProveedor,String)
            End If
            If (FechaAlta.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(FechaAlta.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (FechaBaja.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(FechaBaja.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (ZonaVenta.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(ZonaVenta.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (Subzona.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(Subzona.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (Ruta.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(Ruta.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (FacturaDelegacion.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(FacturaDelegacion.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (CopiasFactura.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(CopiasFactura.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (CopiasAlbaran.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(CopiasAlbaran.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (AgruparLAlbaran.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(AgruparLAlbaran.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (ImprimirLotAlbaran.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(ImprimirLotAlbaran.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (FacturaEmail.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(FacturaEmail.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (FormaFacturacion Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(FormaFacturacion,String)
            End If
            If (AgruparGiros.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(AgruparGiros.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (GiroFactura.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(GiroFactura.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (CreditoCaucion.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(CreditoCaucion.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (CCNumeroContrato Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(CCNumeroContrato,String)
            End If
            If (CCRiesgoConcedido.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(CCRiesgoConcedido.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (SujetoIva.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(SujetoIva.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (SujetoRE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(SujetoRE.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (FormaPagoID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(FormaPagoID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (DtoPPago.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(DtoPPago.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (RecargoFinanciero.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(RecargoFinanciero.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (Cadena.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(Cadena.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (ClienteActivo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(ClienteActivo.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (ControlCalidad Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(ControlCalidad,String)
            End If
            If (Agente1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(Agente1.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (Agente2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(Agente2.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (Agente3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(Agente3.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (AgruparEfectos.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(AgruparEfectos.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
