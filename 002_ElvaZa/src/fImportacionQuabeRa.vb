' Imports customer and order XML files into the application's database from a form. Two file
' pickers fill the path boxes, and btnImportar starts bwImportacion, whose DoWork handler re-runs
' itself on the form's thread, disables the inputs, then calls ImportarClientes and
' ImportarPedidos in that order. Each import method reads the whole file into an XmlDocument,
' walks the children of the root element and saves each record through the EnlaceDatos data sets,
' reporting every step through AñadeLineaLog into txtLog. RunWorkerCompleted re-enables the
' inputs, and ImportarPedidos writes the accumulated log text to a file.
Imports EnlaceDatos
Imports BRANOTRA
Imports System.Xml
Public Class fImportacionQuabeRa

#Region "Captura Ficheros"
    ''' <summary>
    ''' Lets the user pick the customers file; only the chosen path is stored in txtClientes, and
    ''' nothing is read until the import runs.
    ''' </summary>
    Private Sub btnClientes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClientes.Click
        Try
            Dim dlg As OpenFileDialog
            dlg = New OpenFileDialog
            dlg.Filter = "TXT (*.txt)|*.txt|XML (*.xml)|*.xml"
            ' FilterIndex is 1-based, so 2 preselects the XML entry of the filter string.
            dlg.FilterIndex = 2
            If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
                txtClientes.Text = dlg.FileName
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Same picker as btnClientes_Click, filling txtPedidos with the orders file path.
    ''' </summary>
    Private Sub btnPedidos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPedidos.Click
        Try
            Dim dlg As OpenFileDialog
            dlg = New OpenFileDialog
            dlg.Filter = "TXT (*.txt)|*.txt|XML (*.xml)|*.xml"
            dlg.FilterIndex = 2
            If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
                txtPedidos.Text = dlg.FileName
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub
#End Region

#Region "Método Importación"
    Private Sub btnImportar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImportar.Click
        Try
            ' The import starts when at least one path box holds non-blank text, so either file
            ' can be imported alone; with both blank the click does nothing.
            If Not Trim(txtClientes.Text) = String.Empty Or Not Trim(txtPedidos.Text) = String.Empty Then
                bwImportacion.RunWorkerAsync()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub

    Private Sub bwImportacion_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bwImportacion.DoWork
        ' The work writes to the form's controls: it runs on the form's thread (Mono's controls fail when touched from another).
        If InvokeRequired Then Invoke(Sub() bwImportacion_DoWork(sender, e)) : Exit Sub
        Try
            ' Deshabilitamos los controles
            Me.txtClientes.Enabled = False
            Me.btnClientes.Enabled = False
            Me.txtPedidos.Enabled = False
            Me.btnPedidos.Enabled = False
            Me.btnImportar.Enabled = False

            ' Each run starts from an empty log, so the log file written at the end of
            ' ImportarPedidos holds only this run.
            txtLog.Text = String.Empty

            ' Iniciamos El proceso de Importación
            AñadeLineaLog("---------------------------------------------")
            AñadeLineaLog("Iniciando Importación")
            AñadeLineaLog("---------------------------------------------")
            AñadeLineaLog("")

            ' Si Hay fichero de Clientes los importamos
            If Not Trim(txtClientes.Text) = String.Empty Then
                ' A path that names no existing file is logged and skipped, and the orders part
                ' still runs.
                If IO.File.Exists(Trim(txtClientes.Text)) Then
                    ImportarClientes(Trim(txtClientes.Text))
                Else
                    AñadeLineaLog("Error en el fichero " & Trim(txtClientes.Text))
                    AñadeLineaLog("No se importarán Clientes")
                End If
            End If
            AñadeLineaLog("")

            ' Si Hay Fichero de Pedidos lo importamos
            AñadeLineaLog("---------------------------------------------")
            AñadeLineaLog("---------------------------------------------")
            AñadeLineaLog("")
            If Not Trim(txtPedidos.Text) = String.Empty Then
                If IO.File.Exists(Trim(txtPedidos.Text)) Then
                    ImportarPedidos(Trim(txtPedidos.Text))
                Else
                    AñadeLineaLog("Error en el fichero " & Trim(txtPedidos.Text))
                    AñadeLineaLog("No se importarán Pedidos")
                End If
            End If

            AñadeLineaLog("---------------------------------------------")
            AñadeLineaLog("Importación Finalizada")
            AñadeLineaLog("---------------------------------------------")
            AñadeLineaLog("")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Runs once DoWork returns, including after DoWork has shown an error message, so the
    ''' completion message appears in both cases.
    ''' </summary>
    Private Sub bwImportacion_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bwImportacion.RunWorkerCompleted
        Try
            ' Habilitamos los controles
            Me.txtClientes.Enabled = True
            Me.btnClientes.Enabled = True
            Me.txtPedidos.Enabled = True
            Me.btnPedidos.Enabled = True
            Me.btnImportar.Enabled = True
            MsgBox("Importación Completada", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub
#End Region

#Region "Importar Clientes"
    ''' <summary>
    ''' Adds or updates one customer per child of the root "Clientes" element, matching on Param1,
    ''' which holds the file's IdCliente. Saves after every customer.
    ''' </summary>
    Private Sub ImportarClientes(ByVal Fichero As String)
        Try
            AñadeLineaLog("Importando Clientes")

            Dim mDs As EnlaceDatos.ClientesDS
            mDs = New EnlaceDatos.ClientesDS
            ' The customer table must be filled before the loop, because the lookup below filters
            ' the in-memory Clientes table rather than querying the database.
            mDs.Cargar("")

            Dim doc As XmlDocument
            doc = New XmlDocument

            Dim treader As XmlTextReader
            Dim sr As System.IO.StreamReader
            sr = New System.IO.StreamReader(Fichero, System.Text.Encoding.UTF8)
            treader = New XmlTextReader(sr)
            Try
                ' With no resolver, external resources that the XML refers to, such as DTDs, are
                ' not fetched while loading.
                treader.XmlResolver = Nothing
                doc.Load(treader)
            Finally
                treader.Close()
                sr.Close()
            End Try

            If Not IsNothing(doc) Then
                Dim mNodoPadre As XmlElement
                ' Item returns the first child element with that name, so the root must be named
                ' "Clientes"; any other root leaves this Nothing and no customer is imported.
                mNodoPadre = doc.Item("Clientes")
                If Not IsNothing(mNodoPadre) Then
                    AñadeLineaLog("Encontrados " & mNodoPadre.ChildNodes.Count & " Clientes")

                    Dim mNodo As XmlElement
                    For i As Integer = 0 To mNodoPadre.ChildNodes.Count - 1
                        mNodo = mNodoPadre.ChildNodes(i)

                        ' 1. Buscar Cliente
                        Dim mEsNuevoCliente As Boolean
                        mEsNuevoCliente = False
                        Dim mFila() As DataRow
                        ' Single quotes are doubled for the filter literal, so an id such as O'B
                        ' becomes O''B. Both sides are trimmed, so stored values with padding
                        ' still match.
                        mFila = mDs.Clientes.Select("TRIM(Param1)='" & Trim(mNodo.Item("IdCliente").InnerText).Replace("'", "''") & "'")
                        Dim mIDCliente As Integer
                        If mFila.Length > 0 Then
                            mIDCliente = DirectCast(mFila(0), ClientesDS.ClientesRow).IDCliente
                        Else
                            ' Nuevo returns the ID of a new customer row, which FindByIDCliente
                            ' below uses just like an existing customer's ID.
                            mIDCliente = mDs.Nuevo
                            mEsNuevoCliente = True
                        End If

                        Dim mNombreCliente As String
                        mNombreCliente = String.Empty

                        With mDs.Clientes.FindByIDCliente(mIDCliente)
                            .Param1 = Trim(mNodo.Item("IdCliente").InnerText)
                            .CIF = Trim(mNodo.Item("NIF").InnerText)
                            Dim mNombre As String = Trim(mNodo.Item("Nombre").InnerText)
                            Dim mApellidos As String = Trim(mNodo.Item("Apellidos").InnerText)
                            mNombreCliente = mNombre
                            ' Name building: Nombre "Ana" with Apellidos "Ruiz" gives "Ana Ruiz";
                            ' an empty Nombre gives just "Ruiz"; an empty Apellidos gives "Ana "
                            ' with a trailing space.
                            If Not mNombreCliente = String.Empty Then
                                mNombreCliente &= " " & mApellidos
                            Else
                                mNombreCliente = mApellidos
                            End If

                            .NombreComercial = mNombreCliente
                            .RazonSocial = mNombreCliente
                        End With

                        Dim mDir() As DataRow
                        mDir = mDs.Clientes_Direcciones.Select("ClienteID=" & mIDCliente)
                        ' Only the first address row of the customer is updated; when the customer
                        ' has no address row, the file's address fields are not stored.
                        If mDir.Length > 0 Then
                            With DirectCast(mDir(0), ClientesDS.Clientes_DireccionesRow)
                                .Direccion = Trim(mNodo.Item("Direccion").InnerText)
                                .CodPostal = Trim(mNodo.Item("CP").InnerText)
                                .Poblacion = Trim(mNodo.Item("Poblacion").InnerText)
                                .Provincia = Trim(mNodo.Item("Provincia").InnerText)
                                .Pais = Trim(mNodo.Item("Pais").InnerText)
                                .EMail = Trim(mNodo.Item("email").InnerText)
                                .Telefono1 = Trim(mNodo.Item("Telefono").InnerText)
                                .Fax = Trim(mNodo.Item("Fax").InnerText)
                            End With
                        End If

                        ' Saving inside the loop writes each customer before the next node is
                        ' read, so customers already processed stay saved if a later node throws.
                        mDs.Guardar()

                        If mEsNuevoCliente Then
                            AñadeLineaLog("Añadido Cliente " & mNombreCliente)
                        Else
                            AñadeLineaLog("Modificado Cliente " & mNombreCliente)
                        End If

                    Next
                End If
            Else
                AñadeLineaLog("Error al abrir fichero " & Fichero & vbNewLine & "Proceso de Importación de Clientes Erroneo")
            End If
            AñadeLineaLog(vbNewLine & "Importación de Clientes Finalizada" & vbNewLine)
        Catch ex As Exception
            ' Passes the error to DoWork, which shows it; the remaining customers are not
            ' processed.
            Throw ex
        End Try
    End Sub
#End Region
#Region "Importar Pedidos"
    ''' <summary>
    ''' Creates one order per child of the root "Pedidos" element whose NumPedido is not yet stored
    ''' in Pedidos.Param1. An order is created only when both its customer and its payment method
    ''' exist.
    ''' </summary>
    Private Sub ImportarPedidos(ByVal Fichero As String)
        Try
            AñadeLineaLog("Importando Pedidos")
            AñadeLineaLog("Importando Fichero " & Fichero)
            AñadeLineaLog("")

            Dim mDs As EnlaceDatos.PedidosDS
            mDs = New EnlaceDatos.PedidosDS

            Dim doc As XmlDocument
            doc = New XmlDocument

            Dim treader As XmlTextReader
            Dim sr As System.IO.StreamReader
            sr = New System.IO.StreamReader(Fichero, System.Text.Encoding.UTF8)
            treader = New XmlTextReader(sr)
            Try
                treader.XmlResolver = Nothing
                doc.Load(treader)
            Finally
                treader.Close()
                sr.Close()
            End Try

            If Not IsNothing(doc) Then
                Dim mNodoPadre As XmlElement
                mNodoPadre = doc.Item("Pedidos")
                If Not IsNothing(mNodoPadre) Then
                    AñadeLineaLog("Encontrados " & mNodoPadre.ChildNodes.Count & " Pedidos")

                    Dim mNodo As XmlElement
                    For i As Integer = 0 To mNodoPadre.ChildNodes.Count - 1
                        mNodo = mNodoPadre.ChildNodes(i)

                        ' Recuperamos el pedido por el numero de pedido web para saber si existe ya
                        If BaseDatos.ConsultaDevuelveValor("SELECT COUNT(*) FROM Pedidos WHERE RTRIM(LTRIM(Param1))='" & Trim(mNodo.Item("NumPedido").InnerText).Replace("'", "''") & "'", BaseDatos.TipoValor.TVEntero, EnlaceDatos.Comun.CadenaConexion) > 0 Then
                            AñadeLineaLog("Pedido Web Nº " & Trim(mNodo.Item("NumPedido").InnerText) & " encontrado")
                        Else
                            Dim NuevoPedido As Boolean = True
                            ' The customer is matched on the Param1 that ImportarClientes stores.
                            ' The value is read as text and converted with CInt, and the code
                            ' treats -1 as not found.
                            Dim mIDCliente As Integer = CInt(BaseDatos.ConsultaDevuelveValor("SELECT TOP 1 IDCliente FROM Clientes WHERE RTRIM(LTRIM(Param1))='" & Trim(mNodo.Item("IdCliente").InnerText).Replace("'", "''") & "'", BaseDatos.TipoValor.TVCadena, EnlaceDatos.Comun.CadenaConexion))
                            If mIDCliente = -1 Then
                                AñadeLineaLog("ERROR. El Cliente Web Nº " & Trim(mNodo.Item("IdCliente").InnerText) & " no se ha encontrado. El Pedido Web Nº " & Trim(mNodo.Item("NumPedido").InnerText) & " no se importará")
                                NuevoPedido = False
                            End If
                            ' The payment method is matched on its trimmed description text. Both
                            ' lookups run before the check, so a missing customer and a missing
                            ' payment method are both logged for the same order.
                            Dim mIDFormaPago As Integer = CInt(BaseDatos.ConsultaDevuelveValor("SELECT TOP 1 IDFormaPago FROM Formas_Pago WHERE RTRIM(LTRIM(Descripcion))='" & Trim(mNodo.Item("FormaPago").InnerText).Replace("'", "''") & "'", BaseDatos.TipoValor.TVCadena, EnlaceDatos.Comun.CadenaConexion))
                            If mIDFormaPago = -1 Then
                                AñadeLineaLog("ERROR. La Forma de Pago " & Trim(mNodo.Item("FormaPago").InnerText) & " no existe. El Pedido Web Nº " & Trim(mNodo.Item("NumPedido").InnerText) & " no se importará")
                                NuevoPedido = False
                            End If

                            If NuevoPedido Then
                                Dim mIDPedido As Integer
                                ' The new order's ID keys the header row filled below and every
                                ' line added by NuevaLinea.
                                mIDPedido = mDs.Nuevo
                                With mDs.Pedidos.FindByIDPedido(mIDPedido)
                                    .Param1 = Trim(mNodo.Item("NumPedido").InnerText)
                                    ' Ponemos solo fecha, no hora
                                    Dim mFecha As Date = CDate(Trim(mNodo.Item("Fecha").InnerText))

                                    ' Rebuilding the date from year, month and day drops any time
                                    ' of day, leaving midnight. CDate parses the text with the
                                    ' current culture's date format.
                                    .FechaAlta = New Date(mFecha.Year, mFecha.Month, mFecha.Day)

                                    .ClienteID = mIDCliente
                                    ' Delivery contact and delivery address go on two lines of
                                    ' Observaciones, since the order row gets only the billing
                                    ' address.
                                    .Observaciones = "Contacto Entrega: " & Trim(mNodo.Item("ContactoEntrega").InnerText) & vbNewLine & _
                                     "Direccion Entrega: " & Trim(mNodo.Item("DireccionEntrega").InnerText)
                                    ' Añadimos razon comercial desde direccion en envio
                                    .RazonSocial = Trim(mNodo.Item("NombreFacturacion").InnerText)
                                    .NombreComercial = Trim(mNodo.Item("NombreFacturacion").InnerText)

                                    .Direccion = Trim(mNodo.Item("DireccionFacturacion").InnerText)

                                    .FormaPagoID = mIDFormaPago
                                    ' GastosEnvio is parsed with the same dot replacement as the lines below.
                                    ' Math.Round on a Decimal rounds half to even, so 4.985 gives
                                    ' 4.98.
                                    .Portes = Math.Round(CDec(Trim(mNodo.Item("GastosEnvio").InnerText).Replace(".", Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator)), 2)
                                End With

                                Dim mIDLinea As Integer
                                Dim mLineas As Xml.XmlElement = mNodo.Item("Articulos")
                                ' Each child of the order's "Articulos" element becomes one order
                                ' line; IdArticulo must parse as an integer article ID.
                                For ii As Integer = 0 To mLineas.ChildNodes.Count - 1
                                    Dim miNodo As XmlElement = mLineas.ChildNodes(ii)
                                    mIDLinea = mDs.NuevaLinea(mIDPedido, CInt(Trim(miNodo.Item("IdArticulo").InnerText)), CDec(Trim(miNodo.Item("Cantidad").InnerText)))
                                    With mDs.Pedidos_Lineas.FindByIDPedidoLinea(mIDLinea)
                                        ' Dots become the decimal separator of the culture CDec
                                        ' parses with (the form's thread's, where DoWork runs: fLogin's,
                                        ' or the system's). These values overwrite the ones just passed
                                        ' to NuevaLinea.
                                        .Cantidad = CDec(Trim(miNodo.Item("Cantidad").InnerText).Replace(".", Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator))
                                        .Precio = CDec(Trim(miNodo.Item("Importe").InnerText).Replace(".", Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator))
                                        ' Dtos a 0,00 %
                                        .Dto = 0
                                    End With
                                Next
                                ' Por defecto pagamos Portes en los pedidos web
                                mDs.Pedidos.FindByIDPedido(mIDPedido).PortesPagados = False

                                ' Totals are computed from the lines just added before saving; the
                                ' comparison below reads the resulting ImporteSOLO_LISTADO.
                                mDs.CalculaImportesPedido(mIDPedido)

                                ' One save per order, so orders imported before a failing node
                                ' stay stored.
                                mDs.Guardar()
                                AñadeLineaLog("Importado Pedido Web Nº " & Trim(mNodo.Item("NumPedido").InnerText))
                                ' The web total is parsed with the same dot replacement as the
                                ' line amounts, so "121.00" and "121,00" read alike under a comma
                                ' culture.
                                Dim ImporteWeb As Decimal = CDec(Trim(mNodo.Item("ImporteIVAIncl").InnerText).Replace(".", Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator))
                                Dim mFilaPed() As DataRow
                                ' The order is found again in the data set by its web number;
                                ' Param1 was stored trimmed, so the trimmed file value matches.
                                mFilaPed = mDs.Pedidos.Select("PARAM1='" & Trim(mNodo.Item("NumPedido").InnerText).Replace("'", "''") & "'")
                                If mFilaPed.Length > 0 Then
                                    Dim ImporteLocal As Decimal = DirectCast(mFilaPed(0), PedidosDS.PedidosRow).ImporteSOLO_LISTADO

                                    ' Decimal comparison ignores scale, so 121.00 and 121 are
                                    ' equal; a web total of 121.00 against a local 120.99 logs the
                                    ' warning, but the order stays imported.
                                    If ImporteLocal <> ImporteWeb Then
                                        AñadeLineaLog("ATENCION: Existe una diferencia entre el importe de la Web (" & ImporteWeb & " €) y el de la aplicación (" & ImporteLocal & " €)" & vbNewLine & "Por favor, revise este pedido.")
                                    End If

                                End If

                            End If
                        End If
                    Next

                End If


            Else
                AñadeLineaLog("Error al abrir fichero " & Fichero & vbNewLine & "Proceso de Importación de Pedidos Erroneo")
            End If
            AñadeLineaLog(vbNewLine & "Importación de Pedidos Finalizada" & vbNewLine)

            ' Guardamos log de Importación
            IO.File.WriteAllText(Comun.DameFicheroExportacionLog("ImportacionWeb"), txtLog.Text)
        Catch ex As Exception
            ' Passes the error to DoWork, which shows it; the log file is not written in that
            ' case.
            Throw ex
        End Try
    End Sub
#End Region


    ''' <summary>
    ''' Appends one line to txtLog and scrolls to it. An empty or blank log is replaced rather than
    ''' appended to, so "A" then "B" gives "A", newline, "B", and an empty line yields a blank line.
    ''' </summary>
    Private Sub AñadeLineaLog(ByVal Linea As String)
        Try
            If Not Trim(txtLog.Text) = String.Empty Then
                txtLog.Text &= vbNewLine & Linea
            Else
                txtLog.Text = Linea
            End If

            ' Moving the caret to the end before ScrollToCaret keeps the newest line visible while
            ' the import runs.
            txtLog.SelectionStart = txtLog.Text.Length
            txtLog.ScrollToCaret()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub fImportacionQuabeRa_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' DoWork and the import methods run on the form's thread (DoWork's first line); this
            ' setting stops WinForms from throwing on controls written from another thread.
            Control.CheckForIllegalCrossThreadCalls = False
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub

    Private Sub fImportacionQuabeRa_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            ' Closing during an import asks for confirmation; Cancel keeps the form open, OK lets
            ' it close with the import still running.
            If bwImportacion.IsBusy Then
                If MsgBox("El proceso de importación no ha finalizado. ¿Desea salir igualmente?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Cancel Then
                    e.Cancel = True
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the articles form modally; this form waits until that dialog is closed.
    ''' </summary>
    Private Sub btnImportarArticulos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImportarArticulos.Click
        Try
            Dim f As fArticulosQuabeRa
            f = New fArticulosQuabeRa
            f.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub
End Class
