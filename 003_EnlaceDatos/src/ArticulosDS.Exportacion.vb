' Writes the articles of the chosen subfamilies to an XML file, one Articulo element each, holding
' their descriptive fields plus two nested lists of sale and purchase tariffs. Articles come from
' this dataset's Articulos table after CargarSubFamilias runs. They are kept only with a non-blank
' code and are sorted by code. Tariffs are loaded once into a TarifasDS, and a single DataView
' over them is refiltered for each article. Progress is raised through
' onMovimientoExportacionImportacion before each article, and the document is saved only after all
' articles are built.
Option Strict Off
Option Explicit On

Imports System.Xml
Imports System.Xml.Serialization
Imports System.Xml.Schema
Imports System.Data.SqlClient
Imports System.Data.SqlTypes
Imports AGI.Enumeraciones
Imports AGI.BaseDatos


Partial Public Class ArticulosDS
    Inherits System.Data.DataSet
    Implements IMantenimiento, EnlaceDatos.IReglas

#Region "Exportación e importación"
    ''' <summary>
    ''' Fichero is the output path, and IDSubFamilias goes straight to CargarSubFamilias. The two
    ''' Forma values are matched against FormaTarifaID. TarifaVentaComoTarifaCompra makes the
    ''' purchase list reuse the sale criteria.
    ''' </summary>
    Public Sub ExportacionArticulos(ByVal Fichero As String, ByVal IDSubFamilias As ArrayList, ByVal TarifaVentaComoTarifaCompra As Boolean, ByVal FormaTarifaCompra As Integer, ByVal FormaTarifaVenta As Integer)
        Try
            Dim oTarifasDS As New TarifasDS
            ' Runs before the Articulos view is built, because that view reads whatever rows this
            ' call leaves in Me.Articulos.
            CargarSubFamilias(IDSubFamilias)
            ' Every tariff is loaded unfiltered; the per-article selection happens in memory
            ' through TarifasView.RowFilter.
            oTarifasDS.Cargar()

            Dim TarifasView As New DataView
            TarifasView.Table = oTarifasDS.Tarifas
            Dim ArticulosView As New DataView
            'Me excluyo el registro que tienen codigo vacio, sirve cuando importas algun articulo mal
            ArticulosView.Table = Me.Articulos
            ' TRIM inside the filter expression also drops codes made only of spaces, so no
            ' exported Articulo has an empty Codigo.
            ArticulosView.RowFilter = "TRIM(Codigo) <> ''"
            ' Element order in the file and the progress index both follow ascending code.
            ArticulosView.Sort = "Codigo ASC"

            Dim xmlDOC As New XmlDocument
            Dim Encabezado As XmlNode

            Encabezado = xmlDOC.CreateXmlDeclaration("1.0", "utf-8", Nothing)
            xmlDOC.AppendChild(Encabezado)
            Dim Raiz As XmlElement
            Raiz = xmlDOC.CreateElement("Exportacion")
            xmlDOC.AppendChild(Raiz)

            Dim NodoArticulo, NodoTarifa, TarifasCompra, TarifasVenta As XmlElement
            Dim i, j As Integer
            Dim Nodo As XmlNode
            Dim oArticulosRow As ArticulosDS.ArticulosRow
            For i = 0 To ArticulosView.Count - 1 'Articulos
                ' Arguments are the current index and the last index, so 50 articles report (0,49)
                ' through (49,49). With no matching articles, the loop never runs, no event fires,
                ' and the file holds only an empty Exportacion root.
                RaiseEvent onMovimientoExportacionImportacion(i, ArticulosView.Count - 1)

                oArticulosRow = CType(ArticulosView.Item(i).Row, ArticulosDS.ArticulosRow)

                NodoArticulo = xmlDOC.CreateElement("Articulo")
                Raiz.AppendChild(NodoArticulo)

                Nodo = xmlDOC.CreateElement("Codigo")
                ' Each value passes through Trim. Non-string column values are converted to text
                ' implicitly, which Option Strict Off permits.
                Nodo.InnerText = Trim(oArticulosRow.Codigo)
                NodoArticulo.AppendChild(Nodo)

                Nodo = xmlDOC.CreateElement("Descripcion")
                Nodo.InnerText = Trim(oArticulosRow.Descripcion)
                NodoArticulo.AppendChild(Nodo)

                Nodo = xmlDOC.CreateElement("Trazable")
                Nodo.InnerText = Trim(oArticulosRow.Trazable)
                NodoArticulo.AppendChild(Nodo)

                Nodo = xmlDOC.CreateElement("IVA")
                Nodo.InnerText = Trim(oArticulosRow.TempIVA)
                NodoArticulo.AppendChild(Nodo)

                Nodo = xmlDOC.CreateElement("Observaciones")
                Nodo.InnerText = Trim(oArticulosRow.Observaciones)
                NodoArticulo.AppendChild(Nodo)

                Nodo = xmlDOC.CreateElement("CodSubFamilia")
                Nodo.InnerText = Trim(oArticulosRow.TempCodSubFamilia)
                NodoArticulo.AppendChild(Nodo)

                Nodo = xmlDOC.CreateElement("SubFamilia")
                Nodo.InnerText = Trim(oArticulosRow.TempSubFamilia)
                NodoArticulo.AppendChild(Nodo)

                Nodo = xmlDOC.CreateElement("CodFamilia")
                Nodo.InnerText = Trim(oArticulosRow.TempCodFamilia)
                NodoArticulo.AppendChild(Nodo)

                Nodo = xmlDOC.CreateElement("Familia")
                Nodo.InnerText = Trim(oArticulosRow.TempFamilia)
                NodoArticulo.AppendChild(Nodo)

                'Primero las tarifas de venta
                TarifasVenta = xmlDOC.CreateElement("TarifasVenta")
                ' The TarifasVenta container is added even when no tariff matches, so every
                ' Articulo has both lists.
                NodoArticulo.AppendChild(TarifasVenta)

                'Filtro que le tenemos que poner a las tarifas de venta
                TarifasView.RowFilter = "ArticuloID=" + CStr(oArticulosRow.IDArticulo) + _
                                        " AND TipoTarifaID=2" + _
                                        " AND FormaTarifaID=" + CStr(FormaTarifaVenta) + _
                                        " AND ClienteID IS NULL AND ProveedorID IS NULL"
                ' For IDArticulo 15 and FormaTarifaVenta 3, the filter above becomes
                ' "ArticuloID=15 AND TipoTarifaID=2 AND FormaTarifaID=3 AND ClienteID IS NULL AND
                ' ProveedorID IS NULL". This keeps only general sale tariffs not tied to a client
                ' or supplier.
                Dim oTarifasRow As TarifasDS.TarifasRow
                For j = 0 To TarifasView.Count - 1
                    oTarifasRow = CType(TarifasView.Item(j).Row, TarifasDS.TarifasRow)

                    NodoTarifa = xmlDOC.CreateElement("Tarifa")
                    TarifasVenta.AppendChild(NodoTarifa)

                    Nodo = xmlDOC.CreateElement("Nombre")
                    ' A null value leaves the element empty rather than omitting it, so each
                    ' Tarifa keeps the same seven children in the same order.
                    If Not oTarifasRow.IsTempFormaTarifaNull Then Nodo.InnerText = Trim(oTarifasRow.TempFormaTarifa)
                    NodoTarifa.AppendChild(Nodo)

                    Nodo = xmlDOC.CreateElement("Precio")
                    If Not oTarifasRow.IsPrecioNull Then Nodo.InnerText = Trim(oTarifasRow.Precio)
                    NodoTarifa.AppendChild(Nodo)

                    Nodo = xmlDOC.CreateElement("Dto")
                    If Not oTarifasRow.IsDtoNull Then Nodo.InnerText = Trim(oTarifasRow.Dto)
                    NodoTarifa.AppendChild(Nodo)

                    Nodo = xmlDOC.CreateElement("FechaInicio")
                    If Not oTarifasRow.IsFechaInicioNull Then Nodo.InnerText = Trim(oTarifasRow.FechaInicio)
                    NodoTarifa.AppendChild(Nodo)

                    Nodo = xmlDOC.CreateElement("FechaFin")
                    If Not oTarifasRow.IsFechaFinNull Then Nodo.InnerText = Trim(oTarifasRow.FechaFin)
                    NodoTarifa.AppendChild(Nodo)

                    Nodo = xmlDOC.CreateElement("CantidadMin")
                    ' CantidadMin and Acumulable are read without a null check, unlike the five
                    ' fields above.
                    Nodo.InnerText = Trim(oTarifasRow.CantidadMin)
                    NodoTarifa.AppendChild(Nodo)

                    Nodo = xmlDOC.CreateElement("Acumulable")
                    Nodo.InnerText = Trim(oTarifasRow.Acumulable)
                    NodoTarifa.AppendChild(Nodo)
                    oTarifasRow = Nothing
                Next


                'Ahora las tarifas de compra
                TarifasCompra = xmlDOC.CreateElement("TarifasCompra")
                NodoArticulo.AppendChild(TarifasCompra)

                'Filtro que le tenemos que poner a las tarifas de compra
                TarifasView.RowFilter = "ArticuloID=" + CStr(oArticulosRow.IDArticulo) + " AND TipoTarifaID=" & IIf(TarifaVentaComoTarifaCompra, 2, 1) & " AND FormaTarifaID=" & IIf(TarifaVentaComoTarifaCompra, FormaTarifaVenta, FormaTarifaCompra) & " AND ClienteID IS NULL AND ProveedorID IS NULL"
                For j = 0 To TarifasView.Count - 1
                    oTarifasRow = CType(TarifasView.Item(j).Row, TarifasDS.TarifasRow)

                    ' Purchase tariffs use exactly the same child layout as sale tariffs, so both
                    ' lists share one shape.
                    NodoTarifa = xmlDOC.CreateElement("Tarifa")
                    TarifasCompra.AppendChild(NodoTarifa)

                    Nodo = xmlDOC.CreateElement("Nombre")
                    If Not oTarifasRow.IsTempFormaTarifaNull Then Nodo.InnerText = Trim(oTarifasRow.TempFormaTarifa)
                    NodoTarifa.AppendChild(Nodo)

                    Nodo = xmlDOC.CreateElement("Precio")
                    If Not oTarifasRow.IsPrecioNull Then Nodo.InnerText = Trim(oTarifasRow.Precio)
                    NodoTarifa.AppendChild(Nodo)

                    Nodo = xmlDOC.CreateElement("Dto")
                    If Not oTarifasRow.IsDtoNull Then Nodo.InnerText = Trim(oTarifasRow.Dto)
                    NodoTarifa.AppendChild(Nodo)

                    Nodo = xmlDOC.CreateElement("FechaInicio")
                    If Not oTarifasRow.IsFechaInicioNull Then Nodo.InnerText = Trim(oTarifasRow.FechaInicio)
                    NodoTarifa.AppendChild(Nodo)

                    Nodo = xmlDOC.CreateElement("FechaFin")
                    If Not oTarifasRow.IsFechaFinNull Then Nodo.InnerText = Trim(oTarifasRow.FechaFin)
                    NodoTarifa.AppendChild(Nodo)

                    Nodo = xmlDOC.CreateElement("CantidadMin")
                    Nodo.InnerText = Trim(oTarifasRow.CantidadMin)
                    NodoTarifa.AppendChild(Nodo)

                    Nodo = xmlDOC.CreateElement("Acumulable")
                    Nodo.InnerText = Trim(oTarifasRow.Acumulable)
                    NodoTarifa.AppendChild(Nodo)
                    oTarifasRow = Nothing
                Next
                oArticulosRow = Nothing
            Next

            ' The file is written only here, after the whole document is built. An exception
            ' earlier in the loop therefore leaves Fichero untouched; an existing file at that
            ' path is replaced.
            xmlDOC.Save(Fichero)
        Catch Ex As Exception
            ' Failures from loading, filtering or saving all reach the caller as the same
            ' exception object, though Throw Ex restarts its stack trace at this line.
            Throw Ex
        End Try
    End Sub


#End Region

End Class
