' Imports articles from an XML export into this dataset, creating or updating families,
' subfamilies, articles, tariff forms and each article's sale and purchase tariffs.
' ImportacionArticulos loads the related datasets and walks each child of the Exportacion root. It
' matches XML records to rows through DataViews whose RowFilter is swapped for each lookup, and
' expects rows it creates to carry negative temporary IDs until saved. After all records are read
' it saves inside one TransaccionVALLELOR, in order: families, articles with remapped subfamily
' IDs, tariff forms, and tariffs with remapped article IDs. Progress and a final summary go out
' through events, and a separate helper fills TempCodigoBarras on every barcode row.
Imports System.Xml
Imports System.Data.SqlClient


Partial Public Class ArticulosDS
    Inherits Global.System.Data.DataSet
    Implements IMantenimiento, IReglas


    ''' <summary>
    ''' Fichero is a path handed to XmlDocument.Load. The code reads, under each record, Codigo,
    ''' Descripcion, CodFamilia, Familia, CodSubFamilia, SubFamilia, IVA, Trazable, Observaciones,
    ''' TarifasVenta and TarifasCompra. Under each tariff it reads Nombre, Precio, Dto, FechaInicio,
    ''' FechaFin, CantidadMin and Acumulable. Records are applied to in-memory tables first. Most
    ''' database writes happen in the transaction block after the main loop; the exception is the
    ''' purchase-loop call to proveedoresDS.ActualizarMantenimiento, which runs once per new
    ''' purchase tariff form while records are still being read.
    ''' </summary>
    Public Sub ImportacionArticulos(ByVal Fichero As String)
        Try
            Dim XMLDoc As XmlDocument
            Dim vista As DataView
            Dim vistacategorias As DataView
            Dim vistafamilias As DataView
            Dim vistasubfamilias As DataView
            Dim vistaiva As DataView
            Dim vistaTarifas As DataView
            Dim contador As Integer
            Dim conteoarticulosnuevos As Integer = 0
            Dim conteoarticulos As Integer = 0
            Dim conteofamilias As Integer = 0
            Dim conteosubfamilias As Integer = 0
            Dim conteotarifasventa As Integer = 0
            Dim conteotarifasventaModificadas As Integer = 0
            ' The four supporting datasets and this one are loaded before parsing because every
            ' lookup below filters their in-memory tables rather than querying per record.
            Dim tarifas As New TarifasDS
            tarifas.Cargar()
            Dim familias As New FamiliasDS
            familias.Cargar()
            Dim iva As New IVADS
            iva.Cargar()
            Dim proveedoresDS As New FormasTarifasDS
            proveedoresDS.Cargar()
            Cargar()

            XMLDoc = New XmlDocument
            ' With XmlResolver set to Nothing, Load does not resolve external resources such as
            ' DTDs or external entities referenced by the file.
            XMLDoc.XmlResolver = Nothing
            XMLDoc.Load(Fichero)

            ' One DataView per table lets each lookup reuse the same view by changing only its
            ' RowFilter. A DataView also shows rows added later to its table when they match the
            ' current filter, and the code below depends on this right after creating families,
            ' subfamilies and articles.
            vistaiva = New DataView
            vistaiva.Table = iva.IVA

            vistasubfamilias = New DataView
            vistasubfamilias.Table = familias.SubFamilias

            vistafamilias = New DataView
            vistafamilias.Table = familias.Familias

            vistaTarifas = New DataView
            vistaTarifas.Table = tarifas.Tarifas


            vista = New DataView
            vista.Table = Articulos

            Dim ArticuloEditado As Boolean
            Dim TarifaEditada As Boolean
            Dim Exportacion As XmlElement
            Dim Articulo As XmlElement

            If Not IsNothing(XMLDoc) Then

                ' Item returns the first child element named Exportacion, or Nothing. In that case
                ' no record is imported, nothing is saved and neither event is raised.
                Exportacion = XMLDoc.Item("Exportacion")

                If Not IsNothing(Exportacion) Then

                    For contador = 0 To Exportacion.ChildNodes.Count - 1

                        ' The second argument is the last index, not the count, so three records
                        ' report (0,2), (1,2) and (2,2), and the final call has both values equal.
                        RaiseEvent onMovimientoExportacionImportacion(contador, Exportacion.ChildNodes.Count - 1)


                        ' Both flags are reset per record so each record is counted at most once
                        ' as an edited article.
                        ArticuloEditado = False
                        TarifaEditada = False

                        Articulo = CType(Exportacion.ChildNodes(contador), XmlElement)

                        ' Both sides are trimmed, so a stored code padded with spaces, such as
                        ' 'F01  ', matches XML text ' F01'. The family view is filtered on every
                        ' record but is only read when the subfamily has to be created.
                        vistasubfamilias.RowFilter = "TRIM(Codigo)='" & Microsoft.VisualBasic.Trim(Articulo.Item("CodSubFamilia").InnerText) & "'"
                        vistafamilias.RowFilter = "TRIM(Codigo)='" & Microsoft.VisualBasic.Trim(Articulo.Item("CodFamilia").InnerText) & "'"


                        ' A subfamily is created only when its code is unknown, and its family is
                        ' created first only when that code is unknown too. Existence is checked
                        ' by subfamily code alone, so a known subfamily is reused even if the XML
                        ' places it under another family.
                        If vistasubfamilias.Count = 0 Then
                            If vistafamilias.Count = 0 Then
                                'Creamos la familia de forma temporal. Posteriormente se grabará en BD
                                familias.NuevaFamilia(Microsoft.VisualBasic.Trim(Articulo.Item("CodFamilia").InnerText), Microsoft.VisualBasic.Trim(Articulo.Item("Familia").InnerText))
                                ' NuevaFamilia must add a row with this code to familias.Familias.
                                ' The subfamily call that follows reads IDFamilia from
                                ' vistafamilias.Item(0), which only sees the new row through the
                                ' live filter.
                                conteofamilias += 1
                            End If
                            'Creamos la subfamilia de forma temporal. Posteriormente se grabará en BD
                            familias.NuevaSubFamilia(Microsoft.VisualBasic.Trim(Articulo.Item("CodSubFamilia").InnerText), Microsoft.VisualBasic.Trim(Articulo.Item("SubFamilia").InnerText), vistafamilias.Item(0).Item("IDFamilia"))
                            ' After NuevaSubFamilia, the subfamily view is still filtered by the
                            ' same code and is expected to show the new row. Both the update and
                            ' the creation branches below read the subfamily ID from
                            ' vistasubfamilias.Item(0).
                            conteosubfamilias += 1

                        End If

                        'se necesita buscar el id del iva segun el tipo de iva que venga en el xml.
                        vistaiva.RowFilter = "IVA=" & Microsoft.VisualBasic.Trim(Articulo.Item("IVA").InnerText)

                        ' vista keeps this code filter for the rest of the record, so every
                        ' vista.Item(0) below is the imported article, whether it was found here
                        ' or created by Nuevo.
                        vista.RowFilter = "TRIM(Codigo)='" & Microsoft.VisualBasic.Trim(Articulo.Item("Codigo").InnerText) & "'"
                        If vista.Count > 0 Then
                            Dim articulorow As ArticulosRow = CType(vista.Item(0).Row, ArticulosRow)
                            ' Each field is written only when it differs after trimming, so
                            ' ArticuloEditado, and with it conteoarticulos, reflects real changes
                            ' only.
                            If Not Microsoft.VisualBasic.Trim(articulorow.Descripcion) = Microsoft.VisualBasic.Trim(Articulo.Item("Descripcion").InnerText) Then
                                articulorow.Descripcion = Microsoft.VisualBasic.Trim(Articulo.Item("Descripcion").InnerText)
                                ArticuloEditado = True
                            End If
                            If Not articulorow.Trazable = Microsoft.VisualBasic.Trim(Articulo.Item("Trazable").InnerText) Then
                                articulorow.Trazable = Microsoft.VisualBasic.Trim(Articulo.Item("Trazable").InnerText)
                                ArticuloEditado = True
                            End If
                            ' The IVA change is detected through TempIVA but applied through
                            ' IVAID. When the XML rate matches no IVA row, the difference is left
                            ' as it is and the article is not marked as edited for it.
                            If Not articulorow.TempIVA = Microsoft.VisualBasic.Trim(Articulo.Item("IVA").InnerText) Then
                                If vistaiva.Count > 0 Then
                                    articulorow.IVAID = vistaiva.Item(0).Item("IDIVA")
                                    ArticuloEditado = True
                                End If
                            End If
                            If Not Microsoft.VisualBasic.Trim(articulorow.Observaciones) = Microsoft.VisualBasic.Trim(Articulo.Item("Observaciones").InnerText) Then
                                articulorow.Observaciones = Microsoft.VisualBasic.Trim(Articulo.Item("Observaciones").InnerText)
                                ArticuloEditado = True
                            End If
                            ' A subfamily change is detected by code through TempCodSubFamilia and
                            ' written as the ID resolved at the top of this record, which may be a
                            ' temporary one if the subfamily was just created.
                            If Not Microsoft.VisualBasic.Trim(articulorow.TempCodSubFamilia) = Microsoft.VisualBasic.Trim(Articulo.Item("CodSubFamilia").InnerText) Then
                                articulorow.SubFamiliaID = vistasubfamilias.Item(0).Item("IDSubFamilia")
                                ArticuloEditado = True
                            End If
                        Else
                            ' New articles go through Nuevo with the resolved subfamily ID. The
                            ' fields Nuevo does not take are then set on the row that the
                            ' code-filtered view now shows. New articles raise
                            ' conteoarticulosnuevos only, because ArticuloEditado stays False on
                            ' this branch.
                            Nuevo(Microsoft.VisualBasic.Trim(Articulo.Item("Codigo").InnerText), Microsoft.VisualBasic.Trim(Articulo.Item("Descripcion").InnerText), _
                            vistasubfamilias.Item(0).Item("IDSubFamilia"), String.Empty)

                            With CType(vista.Item(0).Row, ArticulosRow)
                                .Trazable = Microsoft.VisualBasic.Trim(Articulo.Item("Trazable").InnerText)
                                .Observaciones = Microsoft.VisualBasic.Trim(Articulo.Item("Observaciones").InnerText)
                                .IVAID = vistaiva.Item(0).Item("IDIVA")
                            End With

                            conteoarticulosnuevos += 1
                        End If

                        If ArticuloEditado Then
                            conteoarticulos += 1
                        End If


                        ' Tariff elements are tied to tariff forms by matching their Nombre
                        ' against Formas_Tarifas.Descripcion. The view is rebuilt for each
                        ' article, but only its filter changes.
                        Dim Tarifasventa As XmlElement = Articulo.Item("TarifasVenta")
                        Dim vistaproveedores As New DataView
                        vistaproveedores.Table = proveedoresDS.Formas_Tarifas
                        Dim i As Integer
                        Dim tarifa As XmlElement
                        Dim IDFormaTarifa As Integer
                        Dim IDTarifa As Integer


                        For i = 0 To Tarifasventa.ChildNodes.Count - 1
                            tarifa = Tarifasventa.ChildNodes(i)
                            ' Single quotes are doubled because the name sits inside a quoted
                            ' filter literal; for example, A'B becomes 'A''B'. Only the trimmed
                            ' name is compared, with no TRIM on the stored column.
                            vistaproveedores.RowFilter = "Descripcion='" & Microsoft.VisualBasic.Trim(tarifa.Item("Nombre").InnerText).Replace("'", "''") & "'"

                            ' A missing form is created through Nuevo(2), the same number later
                            ' used as TipoTarifaID for sale tariffs. It is named after the XML
                            ' Nombre so that later records with that name find it in this view.
                            If vistaproveedores.Count > 0 Then
                                IDFormaTarifa = vistaproveedores(0).Item(proveedoresDS.Formas_Tarifas.IDFormaTarifaColumn.ColumnName)
                            Else
                                'Presupuestos 2
                                IDFormaTarifa = proveedoresDS.Nuevo(2)
                                proveedoresDS.Formas_Tarifas.FindByIDFormaTarifa(IDFormaTarifa).Descripcion = Microsoft.VisualBasic.Trim(tarifa.Item("Nombre").InnerText)
                            End If

                            'la forma de tarifa puede estar puesta anteriormente y lo que tendremos que hacer es actualizar la misma, sino existe se creará una nueva.
                            vistaTarifas.RowFilter = "ArticuloID=" & vista.Item(0).Item(Articulos.IDArticuloColumn.ColumnName) & " AND TipoTarifaID=2 AND FormaTarifaID=" & IDFormaTarifa

                            If vistaTarifas.Count > 0 Then
                                TarifaEditada = False
                                ' Precio, Dto, FechaInicio and FechaFin each follow one rule.
                                ' Empty XML text leaves the stored value alone, and a stored null
                                ' is filled with the XML text. Otherwise the text is converted
                                ' with CDec or CDate and written only if it differs; for example,
                                ' stored Precio 12 and XML ' 12 ' compare equal, so nothing is
                                ' written.
                                If Not Microsoft.VisualBasic.Trim(tarifa.Item("Precio").InnerText) = String.Empty And Not IsDBNull(vistaTarifas.Item(0).Item(tarifas.Tarifas.PrecioColumn.ColumnName)) Then
                                    If CDec(Microsoft.VisualBasic.Trim(tarifa.Item("Precio").InnerText)) <> vistaTarifas.Item(0).Item(tarifas.Tarifas.PrecioColumn.ColumnName) Then
                                        'Se cambia el precio
                                        vistaTarifas.Item(0).Item(tarifas.Tarifas.PrecioColumn.ColumnName) = Microsoft.VisualBasic.Trim(tarifa.Item("Precio").InnerText)
                                        TarifaEditada = True
                                    End If
                                ElseIf Not Microsoft.VisualBasic.Trim(tarifa.Item("Precio").InnerText) = String.Empty Then
                                    vistaTarifas.Item(0).Item(tarifas.Tarifas.PrecioColumn.ColumnName) = Microsoft.VisualBasic.Trim(tarifa.Item("Precio").InnerText)
                                    TarifaEditada = True
                                End If
                                If Not Microsoft.VisualBasic.Trim(tarifa.Item("Dto").InnerText) = String.Empty And Not IsDBNull(vistaTarifas.Item(0).Item(tarifas.Tarifas.DtoColumn.ColumnName)) Then
                                    If CDec(Microsoft.VisualBasic.Trim(tarifa.Item("Dto").InnerText)) <> vistaTarifas.Item(0).Item(tarifas.Tarifas.DtoColumn.ColumnName) Then
                                        'Se cambia el descuento
                                        vistaTarifas.Item(0).Item(tarifas.Tarifas.DtoColumn.ColumnName) = Microsoft.VisualBasic.Trim(tarifa.Item("Dto").InnerText)
                                        TarifaEditada = True
                                    End If
                                ElseIf Not Microsoft.VisualBasic.Trim(tarifa.Item("Dto").InnerText) = String.Empty Then
                                    vistaTarifas.Item(0).Item(tarifas.Tarifas.DtoColumn.ColumnName) = Microsoft.VisualBasic.Trim(tarifa.Item("Dto").InnerText)
                                    TarifaEditada = True
                                End If
                                If Not Microsoft.VisualBasic.Trim(tarifa.Item("FechaInicio").InnerText) = String.Empty And Not IsDBNull(vistaTarifas.Item(0).Item(tarifas.Tarifas.FechaInicioColumn.ColumnName)) Then
                                    If CDate(Microsoft.VisualBasic.Trim(tarifa.Item("FechaInicio").InnerText)) <> vistaTarifas.Item(0).Item(tarifas.Tarifas.FechaInicioColumn.ColumnName) Then
                                        vistaTarifas.Item(0).Item(tarifas.Tarifas.FechaInicioColumn.ColumnName) = Microsoft.VisualBasic.Trim(tarifa.Item("FechaInicio").InnerText)
                                        TarifaEditada = True
                                    End If
                                ElseIf Not Microsoft.VisualBasic.Trim(tarifa.Item("FechaInicio").InnerText) = String.Empty Then
                                    vistaTarifas.Item(0).Item(tarifas.Tarifas.FechaInicioColumn.ColumnName) = Microsoft.VisualBasic.Trim(tarifa.Item("FechaInicio").InnerText)
                                    TarifaEditada = True
                                End If
                                If Not Microsoft.VisualBasic.Trim(tarifa.Item("FechaFin").InnerText) = String.Empty And Not IsDBNull(vistaTarifas.Item(0).Item(tarifas.Tarifas.FechaFinColumn.ColumnName)) Then
                                    If CDate(Microsoft.VisualBasic.Trim(tarifa.Item("FechaFin").InnerText)) <> vistaTarifas.Item(0).Item(tarifas.Tarifas.FechaFinColumn.ColumnName) Then
                                        vistaTarifas.Item(0).Item(tarifas.Tarifas.FechaFinColumn.ColumnName) = Microsoft.VisualBasic.Trim(tarifa.Item("FechaFin").InnerText)
                                        TarifaEditada = True
                                    End If
                                ElseIf Not Microsoft.VisualBasic.Trim(tarifa.Item("FechaFin").InnerText) = String.Empty Then
                                    vistaTarifas.Item(0).Item(tarifas.Tarifas.FechaFinColumn.ColumnName) = Microsoft.VisualBasic.Trim(tarifa.Item("FechaFin").InnerText)
                                    TarifaEditada = True
                                End If
                                ' Unlike the four fields above, CantidadMin and Acumulable go
                                ' through CDec and CBool and are compared on every update, with no
                                ' empty-text test.
                                If CDec(Microsoft.VisualBasic.Trim(tarifa.Item("CantidadMin").InnerText)) <> vistaTarifas.Item(0).Item(tarifas.Tarifas.CantidadMinColumn.ColumnName) Then
                                    vistaTarifas.Item(0).Item(tarifas.Tarifas.CantidadMinColumn.ColumnName) = Microsoft.VisualBasic.Trim(tarifa.Item("CantidadMin").InnerText)
                                    TarifaEditada = True
                                End If
                                If CBool(Microsoft.VisualBasic.Trim(tarifa.Item("Acumulable").InnerText)) <> vistaTarifas.Item(0).Item(tarifas.Tarifas.AcumulableColumn.ColumnName) Then
                                    vistaTarifas.Item(0).Item(tarifas.Tarifas.AcumulableColumn.ColumnName) = Microsoft.VisualBasic.Trim(tarifa.Item("Acumulable").InnerText)
                                    TarifaEditada = True
                                End If
                                ' Only changed tariffs are counted, because TarifaEditada was
                                ' reset for this tariff before the comparisons.
                                If TarifaEditada Then
                                    conteotarifasventaModificadas += 1
                                End If
                            Else
                                'Se inserta la tarifa
                                IDTarifa = tarifas.NuevoArticulo(vista.Item(0).Item(Articulos.IDArticuloColumn.ColumnName), 2)
                                With tarifas.Tarifas.FindByIDTarifa(IDTarifa)
                                    .FormaTarifaID = IDFormaTarifa

                                    If Not Microsoft.VisualBasic.Trim(tarifa.Item("Precio").InnerText) = String.Empty Then
                                        .Precio = Microsoft.VisualBasic.Trim(tarifa.Item("Precio").InnerText)
                                    End If
                                    If Not Microsoft.VisualBasic.Trim(tarifa.Item("Dto").InnerText) = String.Empty Then
                                        .Dto = Microsoft.VisualBasic.Trim(tarifa.Item("Dto").InnerText)
                                    End If
                                    If Not Microsoft.VisualBasic.Trim(tarifa.Item("FechaInicio").InnerText) = String.Empty Then
                                        .FechaInicio = Microsoft.VisualBasic.Trim(tarifa.Item("FechaInicio").InnerText)
                                    End If
                                    If Not Microsoft.VisualBasic.Trim(tarifa.Item("FechaFin").InnerText) = String.Empty Then
                                        .FechaFin = Microsoft.VisualBasic.Trim(tarifa.Item("FechaFin").InnerText)
                                    End If
                                    If Not Microsoft.VisualBasic.Trim(tarifa.Item("CantidadMin").InnerText) = String.Empty Then
                                        .CantidadMin = Microsoft.VisualBasic.Trim(tarifa.Item("CantidadMin").InnerText)
                                    End If
                                    If Not Microsoft.VisualBasic.Trim(tarifa.Item("Acumulable").InnerText) = String.Empty Then
                                        .Acumulable = Microsoft.VisualBasic.Trim(tarifa.Item("Acumulable").InnerText)
                                    End If
                                End With
                                conteotarifasventa += 1
                            End If
                        Next

                        ' Purchase tariffs mirror the sale loop, using 1 instead of 2 for both the
                        ' new form and TipoTarifaID. They increase the same two counters as sale
                        ' tariffs, so the summary event reports sale and purchase tariffs
                        ' together.
                        Dim TarifasCompra As XmlElement = Articulo.Item("TarifasCompra")

                        For i = 0 To TarifasCompra.ChildNodes.Count - 1
                            tarifa = TarifasCompra.ChildNodes(i)

                            vistaproveedores.RowFilter = "Descripcion='" & Microsoft.VisualBasic.Trim(tarifa.Item("Nombre").InnerText).Replace("'", "''") & "'"
                            If vistaproveedores.Count > 0 Then
                                IDFormaTarifa = vistaproveedores(0).Item(proveedoresDS.Formas_Tarifas.IDFormaTarifaColumn.ColumnName)
                            Else
                                'Pedidos 1
                                IDFormaTarifa = proveedoresDS.Nuevo(1)
                                proveedoresDS.Formas_Tarifas.FindByIDFormaTarifa(IDFormaTarifa).Descripcion = Microsoft.VisualBasic.Trim(tarifa.Item("Nombre").InnerText)
                                ' Unlike the sale loop, a new purchase form is saved at once here,
                                ' before the transaction block below is opened.
                                proveedoresDS.ActualizarMantenimiento()
                            End If

                            'la forma de tarifa puede estar puesta anteriormente y lo que tendremos que hacer es actualizar la misma, sino existe se creará una nueva.
                            vistaTarifas.RowFilter = "ArticuloID=" & vista.Item(0).Item(Articulos.IDArticuloColumn.ColumnName) & " AND TipoTarifaID=1 AND FormaTarifaID=" & IDFormaTarifa

                            If vistaTarifas.Count > 0 Then
                                TarifaEditada = False
                                If Not Microsoft.VisualBasic.Trim(tarifa.Item("Precio").InnerText) = String.Empty And Not IsDBNull(vistaTarifas.Item(0).Item(tarifas.Tarifas.PrecioColumn.ColumnName)) Then
                                    If CDec(Microsoft.VisualBasic.Trim(tarifa.Item("Precio").InnerText)) <> vistaTarifas.Item(0).Item(tarifas.Tarifas.PrecioColumn.ColumnName) Then
                                        'Se cambia el precio
                                        vistaTarifas.Item(0).Item(tarifas.Tarifas.PrecioColumn.ColumnName) = Microsoft.VisualBasic.Trim(tarifa.Item("Precio").InnerText)
                                        TarifaEditada = True
                                    End If
                                ElseIf Not Microsoft.VisualBasic.Trim(tarifa.Item("Precio").InnerText) = String.Empty Then
                                    vistaTarifas.Item(0).Item(tarifas.Tarifas.PrecioColumn.ColumnName) = Microsoft.VisualBasic.Trim(tarifa.Item("Precio").InnerText)
                                    TarifaEditada = True
                                End If
                                If Not Microsoft.VisualBasic.Trim(tarifa.Item("Dto").InnerText) = String.Empty And Not IsDBNull(vistaTarifas.Item(0).Item(tarifas.Tarifas.DtoColumn.ColumnName)) Then
                                    If CDec(Microsoft.VisualBasic.Trim(tarifa.Item("Dto").InnerText)) <> vistaTarifas.Item(0).Item(tarifas.Tarifas.DtoColumn.ColumnName) Then
                                        'Se cambia el descuento
                                        vistaTarifas.Item(0).Item(tarifas.Tarifas.DtoColumn.ColumnName) = Microsoft.VisualBasic.Trim(tarifa.Item("Dto").InnerText)
                                        TarifaEditada = True
                                    End If
                                ElseIf Not Microsoft.VisualBasic.Trim(tarifa.Item("Dto").InnerText) = String.Empty Then
                                    vistaTarifas.Item(0).Item(tarifas.Tarifas.DtoColumn.ColumnName) = Microsoft.VisualBasic.Trim(tarifa.Item("Dto").InnerText)
                                    TarifaEditada = True
                                End If
                                If Not Microsoft.VisualBasic.Trim(tarifa.Item("FechaInicio").InnerText) = String.Empty And Not IsDBNull(vistaTarifas.Item(0).Item(tarifas.Tarifas.FechaInicioColumn.ColumnName)) Then
                                    If CDate(Microsoft.VisualBasic.Trim(tarifa.Item("FechaInicio").InnerText)) <> vistaTarifas.Item(0).Item(tarifas.Tarifas.FechaInicioColumn.ColumnName) Then
                                        vistaTarifas.Item(0).Item(tarifas.Tarifas.FechaInicioColumn.ColumnName) = Microsoft.VisualBasic.Trim(tarifa.Item("FechaInicio").InnerText)
                                        TarifaEditada = True
                                    End If
                                ElseIf Not Microsoft.VisualBasic.Trim(tarifa.Item("FechaInicio").InnerText) = String.Empty Then
                                    vistaTarifas.Item(0).Item(tarifas.Tarifas.FechaInicioColumn.ColumnName) = Microsoft.VisualBasic.Trim(tarifa.Item("FechaInicio").InnerText)
                                    TarifaEditada = True
                                End If
                                If Not Microsoft.VisualBasic.Trim(tarifa.Item("FechaFin").InnerText) = String.Empty And Not IsDBNull(vistaTarifas.Item(0).Item(tarifas.Tarifas.FechaFinColumn.ColumnName)) Then
                                    If CDate(Microsoft.VisualBasic.Trim(tarifa.Item("FechaFin").InnerText)) <> vistaTarifas.Item(0).Item(tarifas.Tarifas.FechaFinColumn.ColumnName) Then
                                        vistaTarifas.Item(0).Item(tarifas.Tarifas.FechaFinColumn.ColumnName) = Microsoft.VisualBasic.Trim(tarifa.Item("FechaFin").InnerText)
                                        TarifaEditada = True
                                    End If
                                ElseIf Not Microsoft.VisualBasic.Trim(tarifa.Item("FechaFin").InnerText) = String.Empty Then
                                    vistaTarifas.Item(0).Item(tarifas.Tarifas.FechaFinColumn.ColumnName) = Microsoft.VisualBasic.Trim(tarifa.Item("FechaFin").InnerText)
                                    TarifaEditada = True
                                End If
                                If CDec(Microsoft.VisualBasic.Trim(tarifa.Item("CantidadMin").InnerText)) <> vistaTarifas.Item(0).Item(tarifas.Tarifas.CantidadMinColumn.ColumnName) Then
                                    vistaTarifas.Item(0).Item(tarifas.Tarifas.CantidadMinColumn.ColumnName) = Microsoft.VisualBasic.Trim(tarifa.Item("CantidadMin").InnerText)
                                    TarifaEditada = True
                                End If
                                If CBool(Microsoft.VisualBasic.Trim(tarifa.Item("Acumulable").InnerText)) <> vistaTarifas.Item(0).Item(tarifas.Tarifas.AcumulableColumn.ColumnName) Then
                                    vistaTarifas.Item(0).Item(tarifas.Tarifas.AcumulableColumn.ColumnName) = Microsoft.VisualBasic.Trim(tarifa.Item("Acumulable").InnerText)
                                    TarifaEditada = True
                                End If
                                If TarifaEditada Then
                                    conteotarifasventaModificadas += 1
                                End If
                            Else
                                'Se inserta la tarifa
                                IDTarifa = tarifas.NuevoArticulo(vista.Item(0).Item(Articulos.IDArticuloColumn.ColumnName), 1)
                                With tarifas.Tarifas.FindByIDTarifa(IDTarifa)
                                    .FormaTarifaID = IDFormaTarifa

                                    If Not Microsoft.VisualBasic.Trim(tarifa.Item("Precio").InnerText) = String.Empty Then
                                        .Precio = Microsoft.VisualBasic.Trim(tarifa.Item("Precio").InnerText)
                                    End If
                                    If Not Microsoft.VisualBasic.Trim(tarifa.Item("Dto").InnerText) = String.Empty Then
                                        .Dto = Microsoft.VisualBasic.Trim(tarifa.Item("Dto").InnerText)
                                    End If
                                    If Not Microsoft.VisualBasic.Trim(tarifa.Item("FechaInicio").InnerText) = String.Empty Then
                                        .FechaInicio = Microsoft.VisualBasic.Trim(tarifa.Item("FechaInicio").InnerText)
                                    End If
                                    If Not Microsoft.VisualBasic.Trim(tarifa.Item("FechaFin").InnerText) = String.Empty Then
                                        .FechaFin = Microsoft.VisualBasic.Trim(tarifa.Item("FechaFin").InnerText)
                                    End If
                                    If Not Microsoft.VisualBasic.Trim(tarifa.Item("CantidadMin").InnerText) = String.Empty Then
                                        .CantidadMin = Microsoft.VisualBasic.Trim(tarifa.Item("CantidadMin").InnerText)
                                    End If
                                    If Not Microsoft.VisualBasic.Trim(tarifa.Item("Acumulable").InnerText) = String.Empty Then
                                        .Acumulable = Microsoft.VisualBasic.Trim(tarifa.Item("Acumulable").InnerText)
                                    End If
                                End With
                                conteotarifasventa += 1
                            End If
                        Next
                    Next

                    ' The saves run in a fixed order because each step needs real IDs produced by
                    ' the one before it. Families must be saved before articles can point at them,
                    ' articles and forms before tariffs. Reordering would leave rows pointing at
                    ' temporary negative IDs.
                    Using transacion As New TransaccionVALLELOR
                        'actualizamos el mantenimiento de las familias, antes de actualizar los articulos.
                        familias.Actualizar()

                        'Recorremos los articulos para actualizarles el id de la subfamilia,
                        'el valor que se asigno al id de la nueva subfamilia se guardo en un valor negativo.

                        vista.RowFilter = "SubFamiliaID < 0"

                        ' The loop runs backwards because writing a real, non-negative
                        ' SubFamiliaID drops the row out of the 'SubFamiliaID < 0' view. With
                        ' three matching rows, updating index 2 first leaves indexes 0 and 1 in
                        ' place, whereas going forward would skip rows. The lookup expects each
                        ' saved subfamily to keep its former temporary ID in TempIDSubFamilia; an
                        ' article with no match keeps its negative ID.
                        For contador = vista.Count - 1 To 0 Step -1
                            vistasubfamilias.RowFilter = "TempIDSubFamilia=" & vista.Item(contador).Item(Articulos.SubFamiliaIDColumn.ColumnName)
                            If vistasubfamilias.Count > 0 Then
                                vista.Item(contador).Item(Articulos.SubFamiliaIDColumn.ColumnName) = vistasubfamilias.Item(0).Item(familias.SubFamilias.IDSubFamiliaColumn.ColumnName)
                            End If
                        Next

                        'Actualizamos los articulos y todas las referencias de una subfamilia que es nueva.
                        Actualizar(CType(-1, DataViewRowState))

                        'actualizamos el mantenimiento de las nuevas formas de tarifas.
                        proveedoresDS.ActualizarMantenimiento()

                        'Recorremos las tarifas de los articulos que no han sido actualizados
                        'para actualizarles de nuevo el valor del id del articulo.
                        vistaTarifas.RowFilter = "ArticuloID < 0"

                        ' Tariffs are remapped the same way and backwards for the same reason,
                        ' with each saved article expected to keep its former temporary ID in
                        ' TempIDArticulo. vista is refiltered here, so it no longer holds the
                        ' per-record code filter.
                        For contador = vistaTarifas.Count - 1 To 0 Step -1
                            vista.RowFilter = "TempIDArticulo=" & vistaTarifas.Item(contador).Item(tarifas.Tarifas.ArticuloIDColumn.ColumnName)
                            If vista.Count > 0 Then
                                vistaTarifas.Item(contador).Item(tarifas.Tarifas.ArticuloIDColumn.ColumnName) = vista.Item(0).Item(Articulos.IDArticuloColumn.ColumnName)
                            End If
                        Next

                        ' Tariffs are saved last, once their articles and tariff forms already
                        ' hold database IDs.
                        tarifas.Actualizar(CType(-1, DataViewRowState))

                        ' Complete is reached only if every save above succeeded. An exception
                        ' before it skips both Complete and the summary event, while the Using
                        ' block still disposes the transaction.
                        transacion.Complete()
                        ' Arguments, in order: new articles, edited existing articles, new
                        ' families, new subfamilies, inserted tariffs and modified tariffs, both
                        ' tariff counts covering sale and purchase. The event is raised after
                        ' Complete but before the transaction is disposed.
                        RaiseEvent onImportacionFinalizada(conteoarticulosnuevos, conteoarticulos, conteofamilias, conteosubfamilias, conteotarifasventa, conteotarifasventaModificadas)

                    End Using

                End If
            End If

        Catch ex As Exception
            ' The catch adds nothing and rethrows, so callers see every failure from loading,
            ' parsing, conversion or saving.
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' Walks every Codigos_Barras row in index order and stores in TempCodigoBarras the value
    ''' Comun.DameCodigoEAN13 returns for that row's CodigoBarras. An empty table leaves nothing to
    ''' do. A failure is rethrown to the caller, and rows before the failing one keep their new
    ''' value.
    ''' </summary>
    Private Sub AñadeTempCodigosBarras()
        Try
            For contador As Integer = 0 To Codigos_Barras.Count - 1
                Codigos_Barras(contador).TempCodigoBarras = Comun.DameCodigoEAN13(Codigos_Barras(contador).CodigoBarras)
            Next

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

End Class
