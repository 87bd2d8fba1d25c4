''' <summary>
''' Builds the caption text for a given form, either a general title or a title for one numbered
''' record. Titulo compares the passed form's Name with the Name of each listed form in turn. For
''' record-style screens, a Parametro that is not Nothing is appended after a fixed prefix;
''' otherwise the general title is returned. The remaining screens always return one fixed caption
''' and ignore Parametro. Any form that is not listed gets an empty string.
''' </summary>
Public Class Formularios

    ''' <summary>
    ''' Only Nothing counts as no parameter. An empty string still takes the record branch, so
    ''' fClientes with "" gives "Cliente - Nº " with nothing after it. Example: a form whose Name
    ''' equals fPedidos.Name returns "Pedido - Nº 120" when Parametro is "120", and "Pedidos" when
    ''' Parametro is omitted.
    ''' </summary>
    Public Shared Function Titulo(ByVal Formulario As Form, Optional ByVal Parametro As String = Nothing) As String
        Try
            ' Matching is by Name string, not by instance, so any form whose Name equals a listed
            ' form's Name gets that caption. Select Case takes the first Case that matches, so the
            ' order of the cases decides the result if two listed forms ever share a Name. A
            ' Nothing Formulario fails here, and the exception reaches the caller.
            Select Case Formulario.Name
                Case fAbonosCompra.Name
                    If Not IsNothing(Parametro) Then
                        Return "Abono de Compra - Nº " & Parametro
                    Else
                        Return "Abonos de Compra"
                    End If
                Case fAbonosVenta.Name
                    If Not IsNothing(Parametro) Then
                        Return "Abono de Venta - Nº " & Parametro
                    Else
                        Return "Abonos de Venta"
                    End If
                ' Screens like this one have a single fixed caption, and whatever Parametro holds
                ' is ignored.
                Case fAgrupacionEfectos.Name
                    Return "Agrupación de Efectos"
                Case fAlbaranadoAutomatico.Name
                    Return "Albaranado Automático"
                Case fAlbaranesCompra.Name
                    If Not IsNothing(Parametro) Then
                        Return "Albaran de Compra - Nº " & Parametro
                    Else
                        Return "Albaranes de Compra"
                    End If
                Case fAlbaranesVenta.Name
                    If Not IsNothing(Parametro) Then
                        Return "Albaran de Venta - Nº " & Parametro
                    Else
                        Return "Albaranes de Venta"
                    End If
                Case fAlmacen.Name
                    Return "Almacén"
                Case fArticulos.Name
                    If Not IsNothing(Parametro) Then
                        Return "Artículo - Cod. Nº " & Parametro
                    Else
                        Return "Artículos"
                    End If
                Case fBancos.Name
                    If Not IsNothing(Parametro) Then
                        Return "Banco - Cod. Nº " & Parametro
                    Else
                        Return "Bancos"
                    End If
                Case fCajas.Name
                    If Not IsNothing(Parametro) Then
                        Return "Caja - Nº " & Parametro
                    Else
                        Return "Cajas"
                    End If
                Case fCierreEfectos.Name
                    Return "Cierre de Efectos Remesados"
                Case fClientes.Name
                    If Not IsNothing(Parametro) Then
                        Return "Cliente - Nº " & Parametro
                    Else
                        Return "Clientes"
                    End If
                Case fConfiguracion.Name
                    Return "Configuración"
                Case fDocumentosTraspaso.Name
                    If Not IsNothing(Parametro) Then
                        Return "Documento de Traspaso - Nº " & Parametro
                    Else
                        Return "Documentos de Traspasos"
                    End If
                Case fEfectos.Name
                    If Not IsNothing(Parametro) Then
                        Return "Efecto - Nº " & Parametro
                    Else
                        Return "Efectos"
                    End If
                ' Unlike most record captions, Empresa, Factura de Compra and Factura de Venta put
                ' Parametro after a plain dash with no "Nº", so the caller's value is shown
                ' exactly as given.
                Case fEmpresas.Name
                    If Not IsNothing(Parametro) Then
                        Return "Empresa - " & Parametro
                    Else
                        Return "Empresa"
                    End If
                Case fExportacionArticulos.Name
                    Return "Exportación de Artículos - Tarifas"
                Case fFacturacionAutomatica.Name
                    Return "Facturacion Automática"
                Case fExportacionMaestros.Name
                    Return "Exportación de Maestros"
                Case fFacturasCompra.Name
                    If Not IsNothing(Parametro) Then
                        Return "Factura de Compra - " & Parametro
                    Else
                        Return "Facturas de Compra"
                    End If
                Case fFacturasVenta.Name
                    If Not IsNothing(Parametro) Then
                        Return "Factura de Venta - " & Parametro
                    Else
                        Return "Facturas de Venta"
                    End If
                Case fFamilias.Name
                    Return "Familias y SubFamilias"
                Case fFormasPago.Name
                    Return "Formas de Pago"
                Case fHojasCarga.Name
                    If Not IsNothing(Parametro) Then
                        Return "Hoja de Carga - Nº " & Parametro
                    Else
                        Return "Hojas de Carga"
                    End If
                Case fImportacionArticulos.Name
                    Return "Importación de Artículos - Tarifas"
                Case fInicio.Name
                    Return "Elvaza - Inicio"
                Case fMontaje.Name
                    If Not IsNothing(Parametro) Then
                        Return "Documento Montaje - Nº " & Parametro
                    Else
                        Return "Documentos de Montaje"
                    End If
                Case fNecesidadAlmacen.Name
                    Return "Necesidad Almacén"
                Case fOrdenesCompra.Name
                    If Not IsNothing(Parametro) Then
                        Return "Orden de Compra - Nº " & Parametro
                    Else
                        Return "Órdenes de Compra"
                    End If
                Case fPedidos.Name
                    If Not IsNothing(Parametro) Then
                        Return "Pedido - Nº " & Parametro
                    Else
                        Return "Pedidos"
                    End If
                Case fProveedores.Name
                    If Not IsNothing(Parametro) Then
                        Return "Proveedor - Nº " & Parametro
                    Else
                        Return "Proveedores"
                    End If
                Case fRemesas.Name
                    If Not IsNothing(Parametro) Then
                        Return "Remesa - Nº " & Parametro
                    Else
                        Return "Remesas"
                    End If
                Case fTarifas.Name
                    Return "Tarifas a Conjuntos"
                Case fTaxonomia.Name
                    Return "Taxonomía"
                Case fTPV.Name
                    If Not IsNothing(Parametro) Then
                        Return "TPV - Ticket Nº " & Parametro
                    Else
                        Return "TPV"
                    End If
                Case fTraspasosAlmacen.Name
                    Return "Traspasos de Material"
                ' Unlisted forms get an empty string rather than Nothing, so the result can be
                ' assigned straight to a caption; a new form needs its own Case here to get a
                ' title.
                Case Else
                    Return String.Empty
            End Select
        Catch ex As Exception
            Throw ex
        End Try
    End Function

End Class
