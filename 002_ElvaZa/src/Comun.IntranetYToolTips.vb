Imports System.IO
Imports System.Xml
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports EnlaceDatos

Imports System.Security.Cryptography
Imports System.Text
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars

Imports DevExpress.Utils
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraGrid

Partial Public Class Comun

    ''' <summary>
    ''' Holds one account read from a child of the acceso node in the keys file, with each field
    ''' already passed through Desencripta. CompruebaUsuarioIntranet compares only Usuario and
    ''' Password. Nombre is stored but never checked.
    ''' </summary>
    Private Structure XMLIntranet
        Dim Nombre As String
        Dim Usuario As String
        Dim Password As String
    End Structure

    ''' <summary>
    ''' Each member has an explicit value from 0 to 6, so reordering the members leaves every
    ''' numeric value unchanged.
    ''' </summary>
    Private Enum TipoLineaMatricial
        SumaAnterior = 0
        CabeceraAlbaran = 1
        Separador = 2
        LineaAlbaran = 3
        LineaFactura = 4
        SumaYSigue = 5
        LineaVacia = 6
    End Enum

    Private Structure InfoLineaMatricial
        Dim Tipo As Comun.TipoLineaMatricial
        Dim IDAlbaran As Integer
        Dim IDLinea As Integer
        Dim Importe As Decimal
    End Structure

#Region " ToolTips "

    ''' <summary>
    ''' Returns an empty SuperToolTip when InfoPedido is Nothing. Otherwise the tooltip has four
    ''' items: a title, a header line with the order code, the optional client and the delivery
    ''' date, a separator, and a detail line. FechaEntrega.Date drops the time part. The date is
    ''' then turned into text by string concatenation, so it follows the current culture.
    ''' </summary>
    Public Shared Function DameToolTipPedido(ByVal InfoPedido As PedidosDS.InfoPedido) As DevExpress.Utils.SuperToolTip

        Dim toolTipNormal As DevExpress.Utils.SuperToolTip
        Dim oTitlePrecioCompra As ToolTipTitleItem
        Dim oToolPreciosCompra As ToolTipItem
        Dim toolpreciosVenta As ToolTipItem
        Dim separadorPrecioVenta As ToolTipSeparatorItem
        Dim txtTooltip As Text.StringBuilder

        Try
            toolTipNormal = New DevExpress.Utils.SuperToolTip()
            If Not IsNothing(InfoPedido) Then


                oTitlePrecioCompra = New ToolTipTitleItem()
                oTitlePrecioCompra.Text = "Info. del Pedido"

                oToolPreciosCompra = New ToolTipItem()
                txtTooltip = New Text.StringBuilder
                txtTooltip.Append("Pedido: " & InfoPedido.rowPedido.Codigo)
                If Not InfoPedido.rowPedido.IsNombreComercialNull Then
                    txtTooltip.Append(" Cliente: " & InfoPedido.rowPedido.NombreComercial)
                End If
                txtTooltip.Append(" Entrega: " & InfoPedido.rowPedido.FechaEntrega.Date)

                oToolPreciosCompra.Text = txtTooltip.ToString

                separadorPrecioVenta = New ToolTipSeparatorItem()

                toolpreciosVenta = New ToolTipItem()
                ' The same StringBuilder is reused for the detail line, so it is emptied here
                ' first. Without this the header text would be repeated in the second item.
                txtTooltip.Remove(0, txtTooltip.Length)
                ' Only the first entry of LineasPedido is described, even when the order has more
                ' lines. With no lines, the detail item is still added but its text is empty.
                If InfoPedido.LineasPedido.Count > 0 Then
                    txtTooltip.Append("Artículo: ")
                    If Not DirectCast(InfoPedido.LineasPedido(0).Row, PedidosDS.Pedidos_LineasRow).IsDescripcionNull Then
                        txtTooltip.Append(DirectCast(InfoPedido.LineasPedido(0).Row, PedidosDS.Pedidos_LineasRow).Descripcion)
                    End If
                    ' Cantidad and TempCantidadServida are concatenated as numbers, so their
                    ' decimal separator follows the current culture. Example: "Cantidad: 10
                    ' Servido: 4".
                    txtTooltip.Append(" Cantidad: " & DirectCast(InfoPedido.LineasPedido(0).Row, PedidosDS.Pedidos_LineasRow).Cantidad & " Servido: " & DirectCast(InfoPedido.LineasPedido(0).Row, PedidosDS.Pedidos_LineasRow).TempCantidadServida)
                    If DirectCast(InfoPedido.LineasPedido(0).Row, PedidosDS.Pedidos_LineasRow).Cumplimentada Then
                        txtTooltip.Append(" Cumplimentada")
                    End If
                End If
                toolpreciosVenta.Text = txtTooltip.ToString

                ' Items are added in this order because the tooltip shows them in insertion order:
                ' title, header, separator, then the line detail.
                toolTipNormal.Items.Add(oTitlePrecioCompra)
                toolTipNormal.Items.Add(oToolPreciosCompra)
                toolTipNormal.Items.Add(separadorPrecioVenta)
                toolTipNormal.Items.Add(toolpreciosVenta)
            End If

            Return toolTipNormal

        Catch ex As Exception
            Throw ex

        End Try

    End Function

    ''' <summary>
    ''' Builds the same four-item layout as DameToolTipPedido, but from a purchase order and its
    ''' first order line. The header shows the supplier (Proveedor) where the sales order shows the
    ''' client. A Nothing argument gives an empty tooltip.
    ''' </summary>
    Public Shared Function DameToolTipOrdenCompra(ByVal InfoOrdenCompra As OrdenesCompraDS.InfoOrdenCompra) As DevExpress.Utils.SuperToolTip

        Dim toolTipNormal As DevExpress.Utils.SuperToolTip
        Dim oTitlePrecioCompra As ToolTipTitleItem
        Dim oToolPreciosCompra As ToolTipItem
        Dim toolpreciosVenta As ToolTipItem
        Dim separadorPrecioVenta As ToolTipSeparatorItem
        Dim txtTooltip As Text.StringBuilder

        Try
            toolTipNormal = New DevExpress.Utils.SuperToolTip()
            If Not IsNothing(InfoOrdenCompra) Then


                oTitlePrecioCompra = New ToolTipTitleItem()
                oTitlePrecioCompra.Text = "Info. de la Orden de Compra"

                oToolPreciosCompra = New ToolTipItem()
                txtTooltip = New Text.StringBuilder
                txtTooltip.Append("Orden de Compra: " & InfoOrdenCompra.rowOrdenCompra.Codigo)
                If Not InfoOrdenCompra.rowOrdenCompra.IsNombreComercialNull Then
                    txtTooltip.Append(" Proveedor: " & InfoOrdenCompra.rowOrdenCompra.NombreComercial)
                End If
                txtTooltip.Append(" Entrega: " & InfoOrdenCompra.rowOrdenCompra.FechaEntrega.Date)

                oToolPreciosCompra.Text = txtTooltip.ToString

                separadorPrecioVenta = New ToolTipSeparatorItem()

                toolpreciosVenta = New ToolTipItem()
                ' The builder is emptied before the detail line is written, so that line does not
                ' start with the header text.
                txtTooltip.Remove(0, txtTooltip.Length)
                If InfoOrdenCompra.LineasOrdenesCompra.Count > 0 Then
                    txtTooltip.Append("Artículo: ")
                    If Not DirectCast(InfoOrdenCompra.LineasOrdenesCompra(0).Row, OrdenesCompraDS.Ordenes_Compra_LineasRow).IsDescripcionNull Then
                        txtTooltip.Append(DirectCast(InfoOrdenCompra.LineasOrdenesCompra(0).Row, OrdenesCompraDS.Ordenes_Compra_LineasRow).Descripcion)
                    End If
                    txtTooltip.Append(" Cantidad: " & DirectCast(InfoOrdenCompra.LineasOrdenesCompra(0).Row, OrdenesCompraDS.Ordenes_Compra_LineasRow).Cantidad & " Servido: " & DirectCast(InfoOrdenCompra.LineasOrdenesCompra(0).Row, OrdenesCompraDS.Ordenes_Compra_LineasRow).TempCantidadServida)
                    If DirectCast(InfoOrdenCompra.LineasOrdenesCompra(0).Row, OrdenesCompraDS.Ordenes_Compra_LineasRow).Cumplimentada Then
                        txtTooltip.Append(" Cumplimentada")
                    End If
                End If
                toolpreciosVenta.Text = txtTooltip.ToString

                toolTipNormal.Items.Add(oTitlePrecioCompra)
                toolTipNormal.Items.Add(oToolPreciosCompra)
                toolTipNormal.Items.Add(separadorPrecioVenta)
                toolTipNormal.Items.Add(toolpreciosVenta)
            End If

            Return toolTipNormal

        Catch ex As Exception
            Throw ex

        End Try

    End Function

    ''' <summary>
    ''' Unlike the order tooltips, there is no Nothing check here. InfoStock and its LineasAlmacen
    ''' must be set, or the NullReferenceException is rethrown to the caller.
    ''' </summary>
    Public Shared Function DameToolTipStock(ByVal InfoStock As EstadoAlmacenDS.InfoStock) As DevExpress.Utils.SuperToolTip
        Dim toolTipNormal As DevExpress.Utils.SuperToolTip
        Dim oTitlePrecioCompra As ToolTipTitleItem
        Dim oToolPreciosCompra As ToolTipItem
        Dim toolpreciosVenta As ToolTipItem
        Dim separadorPrecioVenta As ToolTipSeparatorItem


        Try
            toolTipNormal = New DevExpress.Utils.SuperToolTip()
            oTitlePrecioCompra = New ToolTipTitleItem()
            oTitlePrecioCompra.Text = "Desglose del Stock"

            oToolPreciosCompra = New ToolTipItem()
            Dim txtTooltip As Text.StringBuilder = New Text.StringBuilder
            ' Each warehouse row becomes one text line through DameLineaToolTipStock. AppendLine
            ' means the text ends with a trailing line break. With no rows, the middle item is
            ' empty.
            For i As Integer = 0 To InfoStock.LineasAlmacen.Count - 1
                txtTooltip.AppendLine(DameLineaToolTipStock(DirectCast(InfoStock.LineasAlmacen(i).Row, EstadoAlmacenDS.Estado_AlmacenRow)))
            Next

            oToolPreciosCompra.Text = txtTooltip.ToString

            separadorPrecioVenta = New ToolTipSeparatorItem()

            toolpreciosVenta = New ToolTipItem()
            ' The total is read from InfoStock.Stock as given; it is not summed from the rows
            ' listed above, so the two can differ if the caller's data differ.
            toolpreciosVenta.Text = "Stock Total: " & InfoStock.Stock


            toolTipNormal.Items.Add(oTitlePrecioCompra)
            toolTipNormal.Items.Add(oToolPreciosCompra)
            toolTipNormal.Items.Add(separadorPrecioVenta)
            toolTipNormal.Items.Add(toolpreciosVenta)

            Return toolTipNormal

        Catch ex As Exception
            Throw ex

        End Try

    End Function

    ''' <summary>
    ''' Formats one stock row as labelled fields: U1–U4 locations, Lote, Caducidad, Stock. An empty
    ''' or null location becomes two spaces, keeping the columns roughly aligned. An empty or null
    ''' Lote, Caducidad or Stock adds nothing after its label. Example: Ubicacion1 " A1 ", other
    ''' locations null, Lote "L5", Stock 12 gives "U1: A1 U2:    U3:    U4:    Lote: L5 Caducidad:
    ''' Stock: 12".
    ''' </summary>
    Private Shared Function DameLineaToolTipStock(ByVal LineaActual As EstadoAlmacenDS.Estado_AlmacenRow) As String

        Dim txtLineaToolTip As Text.StringBuilder

        Try

            txtLineaToolTip = New Text.StringBuilder

            With LineaActual
                txtLineaToolTip.Append("U1: ")
                If Not .IsUbicacion1Null Then
                    If Trim(.Ubicacion1) <> String.Empty Then
                        txtLineaToolTip.Append(Trim(.Ubicacion1))
                    Else
                        txtLineaToolTip.Append("  ")
                    End If
                Else
                    txtLineaToolTip.Append("  ")
                End If
                txtLineaToolTip.Append(" U2: ")
                If Not .IsUbicacion2Null Then
                    If Trim(.Ubicacion2) <> String.Empty Then
                        txtLineaToolTip.Append(Trim(.Ubicacion2))
                    Else
                        txtLineaToolTip.Append("  ")
                    End If
                Else
                    txtLineaToolTip.Append("  ")
                End If
                txtLineaToolTip.Append(" U3: ")
                If Not .IsUbicacion3Null Then
                    If Trim(.Ubicacion3) <> String.Empty Then
                        txtLineaToolTip.Append(Trim(.Ubicacion3))
                    Else
                        txtLineaToolTip.Append("  ")
                    End If
                Else
                    txtLineaToolTip.Append("  ")
                End If
                txtLineaToolTip.Append(" U4: ")
                If Not .IsUbicacion4Null Then
                    If Trim(.Ubicacion4) <> String.Empty Then
                        txtLineaToolTip.Append(Trim(.Ubicacion4))
                    Else
                        txtLineaToolTip.Append("  ")
                    End If
                Else
                    txtLineaToolTip.Append("  ")
                End If

                txtLineaToolTip.Append(" Lote: ")
                If Not .IsLoteNull AndAlso Trim(.Lote) <> String.Empty Then
                    txtLineaToolTip.Append(Trim(.Lote))
                End If
                txtLineaToolTip.Append(" Caducidad: ")
                If Not .IsCaducidadNull Then
                    ' Trim takes a string, so the Date is converted to text with VB conversion
                    ' rules and the current culture before trimming.
                    txtLineaToolTip.Append(Trim(.Caducidad.Date))
                End If
                txtLineaToolTip.Append(" Stock: ")
                If Not .IsStockNull Then
                    txtLineaToolTip.Append(Trim(.Stock))
                End If
            End With
            Return txtLineaToolTip.ToString

        Catch ex As Exception
            Throw ex

        End Try

    End Function

#End Region

    ''' <summary>
    ''' Downloads the keys file for the given intranet into the temp folder and checks a user and
    ''' password against it. DameRutaDirectorioTemporal is concatenated directly with the file name,
    ''' so its result must already end in a path separator. Any download failure returns False
    ''' rather than throwing. Parsing or format errors are rethrown. The downloaded file is deleted
    ''' in every case.
    ''' </summary>
    Public Shared Function CompruebaUsuarioIntranet(ByVal Intranet As String, ByVal UsuarioIntranet As String, ByVal PasswordIntranet As String) As Boolean
        Dim ArchivoClaves As String = DameRutaDirectorioTemporal() & "Claves.xml"
        Try
            If File.Exists(ArchivoClaves) Then
                ' A leftover file from an earlier call is removed first. Otherwise a failed
                ' download could leave old content to be read.
                File.Delete(ArchivoClaves)
            End If

            Try
                My.Computer.Network.DownloadFile(ServidorWeb & Intranet & "/Central/Claves.xml", ArchivoClaves)
            Catch ex As Exception
                Return False
            End Try

            If File.Exists(ArchivoClaves) Then
                Dim docClaves As XmlDocument
                docClaves = New XmlDocument()
                ' With no resolver, external DTDs and entities referenced by the downloaded XML
                ' are not fetched while loading.
                docClaves.XmlResolver = Nothing
                docClaves.Load(ArchivoClaves)
                Dim ListaCuentasIntranet As ArrayList = New ArrayList()

                If Not IsNothing(docClaves) Then
                    Dim nodoConfiguracion As XmlElement
                    nodoConfiguracion = docClaves("configuracion")
                    If Not IsNothing(nodoConfiguracion) Then
                        Dim nodoHijo As XmlNode
                        Dim i As Integer

                        nodoHijo = nodoConfiguracion("activo")
                        If Not IsNothing(nodoHijo) Then
                            ' If activo decrypts to a number equal to 0, access is granted for any
                            ' user and password without reading the accounts. A non-numeric value
                            ' makes CDbl throw, and the exception is rethrown.
                            If CDbl(Desencripta(Trim(nodoHijo.InnerText))) = 0 Then
                                Return True
                            End If
                        End If

                        nodoHijo = nodoConfiguracion("acceso")
                        If Not IsNothing(nodoHijo) Then
                            ' nAcceso is a structure, so each ListaCuentasIntranet.Add stores a
                            ' boxed copy. Reusing the variable on the next iteration does not
                            ' change entries already added.
                            Dim nAcceso As XMLIntranet

                            ' Every child node of acceso is treated as an account and must contain
                            ' nombre, usuario and password elements. A missing one makes Item
                            ' return Nothing, and the resulting exception propagates.
                            For i = 0 To nodoHijo.ChildNodes.Count - 1
                                nAcceso.Nombre = Desencripta(Trim(nodoHijo.ChildNodes(i).Item("nombre").InnerText))
                                nAcceso.Usuario = Desencripta(Trim(nodoHijo.ChildNodes(i).Item("usuario").InnerText))
                                nAcceso.Password = Desencripta(Trim(nodoHijo.ChildNodes(i).Item("password").InnerText))

                                ListaCuentasIntranet.Add(nAcceso)
                            Next
                        End If

                        If ListaCuentasIntranet.Count > 0 Then
                            For i = 0 To ListaCuentasIntranet.Count - 1
                                ' Both sides are trimmed, so leading and trailing spaces in the
                                ' entered or stored credentials are ignored. The first matching
                                ' account returns True.
                                If Trim(DirectCast(ListaCuentasIntranet(i), XMLIntranet).Usuario) = Trim(UsuarioIntranet) And Trim(DirectCast(ListaCuentasIntranet(i), XMLIntranet).Password) = Trim(PasswordIntranet) Then
                                    Return True
                                End If
                            Next
                        End If

                    End If
                End If
            End If
            Return False

        Catch ex As Exception
            Throw ex
        Finally
            ' Finally also runs after each Return above, so the downloaded keys file never stays
            ' on disk.
            If File.Exists(ArchivoClaves) Then
                File.Delete(ArchivoClaves)
            End If

        End Try

    End Function

    Public Shared Function DameEmailPrincipal(ByVal Email As String) As String
        Try
            Email = Trim(Email)
            If Email <> String.Empty Then
                If Email.IndexOf(";") <> -1 Then
                    Return Trim(Email.Substring(0, Email.IndexOf(";")))
                End If
            End If

            Return Email

        Catch ex As Exception
            Throw ex

        End Try

    End Function

    Public Shared Function DameEmailsCC(ByVal Email As String) As String()
        Try
            Email = Trim(Email)
            If Email <> String.Empty Then
                If Email.IndexOf(";") <> -1 Then
                    Email = Trim(Email.Substring(Email.IndexOf(";") + 1, Email.Length - (Email.IndexOf(";") + 1)))
                    If Email <> String.Empty Then
                        Return Email.Split(";".ToCharArray, StringSplitOptions.RemoveEmptyEntries)
                    End If
                End If
            End If

            Return Nothing

        Catch ex As Exception
            Throw ex

        End Try

    End Function

    ''' <summary>
    ''' Shadows Information.IsDate inside this class, which is why the library function is called
    ''' fully qualified below. Only digits and "/" are accepted before parsing. A value with dashes,
    ''' dots or month names is rejected even if Information.IsDate would parse it. If an exception
    ''' is caught, the function ends without a Return and yields False, the Boolean default.
    ''' </summary>
    Public Shared Function IsDate(ByVal Valor As String) As Boolean
        Dim EsFecha As Boolean

        Try
            EsFecha = True
            Valor = Trim(Valor)
            For i As Integer = 0 To Valor.Length - 1
                If Not IsNumeric(Valor(i)) Then
                    If Valor(i) <> "/" Then
                        EsFecha = False
                    End If
                End If
            Next
            If EsFecha Then
                ' The empty string passes the character loop but fails here. Slash-separated
                ' values are then interpreted according to the current culture.
                If Information.IsDate(Valor) Then
                    Return True
                Else
                    Return False
                End If
            Else
                Return False
            End If

        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' ReleaseComObject throws for objects that are not COM wrappers. The empty Catch lets the
    ''' method be called on any object without failing.
    ''' </summary>
    Public Shared Sub NAR(ByVal o As Object)
        Try
            System.Runtime.InteropServices.Marshal.ReleaseComObject(o)
        Catch
        Finally
            o = Nothing
        End Try
    End Sub

#Region " Autentificacion Windows "

    Public Enum AutentificacionMode
        Authentication_Mode_OnLine = 0
        Authentication_Mode_Local = 1
    End Enum

#End Region

    ''' <summary>
    ''' Decimales de la columna Precio (fConfiguracion); el valor es el número que guarda EnlaceDatos.Comun.ActualizaNumDecimales.
    ''' </summary>
    Public Enum eDecimales
        Dos = 2
        Cuatro = 4
    End Enum

    ''' <summary>
    ''' Ordena el BindingSource al terminar su inicialización (EndInit), que es cuando el diseñador deja cargada su
    ''' lista; Mono rechaza un Sort asignado entre BeginInit y EndInit.
    ''' </summary>
    Public Shared Sub OrdenaAlIniciar(ByVal Origen As BindingSource, ByVal Orden As String)
        ' BindingSource implements ISupportInitializeNotification, so this assignment succeeds.
        ' IsInitialized is False only between BeginInit and EndInit.
        Dim Inicio As System.ComponentModel.ISupportInitializeNotification = Origen
        If Inicio.IsInitialized Then
            Origen.Sort = Orden
        Else
            ' The lambda captures Origen and Orden. The sort is applied when EndInit raises
            ' Initialized, and the handler is never detached.
            AddHandler Inicio.Initialized, Sub() Origen.Sort = Orden
        End If
    End Sub

    ''' <summary>
    ''' Añade una fila al BindingSource. Si su AddingNew devuelve una fila que la capa de datos ya ha añadido a la lista,
    ''' .NET solo la hace actual; Mono 6.8 la añade otra vez y la lista la rechaza (ArgumentException): aquí se hace actual.
    ''' </summary>
    Public Shared Function AñadeNuevo(ByVal Origen As BindingSource) As Object
        ' The count is taken before AddNew. The When filter uses it to tell whether the row
        ' reached the list before the exception was thrown.
        Dim Filas As Integer = Origen.Count
        Try
            Return Origen.AddNew()
        Catch ex As ArgumentException When Origen.Count > Filas
            ' Selects the last row, where the row added by the data layer is expected to be.
            ' Current then returns that row, just as AddNew would have.
            Origen.Position = Origen.Count - 1
            Return Origen.Current
        End Try
    End Function

End Class
