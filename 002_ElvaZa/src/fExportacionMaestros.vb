' Exports master data to XML files, one file per kind of record, on the form's BackgroundWorker so
' the UI stays responsive. Load restores the checkbox choices and the excluded family ID through
' EnlaceDatos.Comun. Aceptar disables the options and starts the worker, whose DoWork runs each
' checked export in a fixed order. RunWorkerCompleted then either shows the error and re-enables
' the options, or stores the choices and closes the form. Each export loads a dataset, builds an
' XmlDocument under an "Exportacion" root and saves it to the path
' Comun.DameFicheroExportacionMaestros returns for its key.
Imports EnlaceDatos

Public Class fExportacionMaestros

    ''' <summary>
    ''' Family whose data is kept out of the article, family and taxonomy exports; the client and
    ''' supplier exports ignore it. It stays -1 until Load reads the stored value, and btnExcluir
    ''' can change it. The new value is only stored back by ActualizaAppInfo after a successful run.
    ''' </summary>
    Private _IDFamiliaExcluir As Integer = -1

    Private Sub fExportacionMaestros_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The export methods run on the BackgroundWorker thread and update lblProgreso and
            ' pbProgreso through ActualizarProgreso, which runs the change on the UI thread.

            Me.chkArticulos.Checked = EnlaceDatos.Comun.DameExpArticulos
            Me.chkFamilias.Checked = EnlaceDatos.Comun.DameExpFamilias
            Me.chkTaxonomia.Checked = EnlaceDatos.Comun.DameExpTaxonomia
            Me.chkClientes.Checked = EnlaceDatos.Comun.DameExpClientes
            Me.chkProveedores.Checked = EnlaceDatos.Comun.DameExpProveedores
            ' The excluded ID must be read before CargarIDFamilia, which shows that family's
            ' description on btnExcluir.
            _IDFamiliaExcluir = EnlaceDatos.Comun.DameIDFamiliaExcluir

            CargarIDFamilia()

        Catch ex As Exception
            Throw (ex)
        End Try
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Try
            ' These controls stay disabled for the whole run. Only the error branch of
            ' RunWorkerCompleted enables them again; the success branch closes the form instead.
            GroupControl1.Enabled = False
            btnExcluir.Enabled = False
            ' If the worker is already busy, RunWorkerAsync throws InvalidOperationException,
            ' which the Catch below shows in a message box.
            bwExportacion.RunWorkerAsync()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the current checkbox states and excluded family ID back through Comun, so the next
    ''' Load starts with them. It is called only after an export run with no error, so a failed run
    ''' leaves the stored choices as they were.
    ''' </summary>
    Private Sub ActualizaAppInfo()
        Try
            EnlaceDatos.Comun.ActualizaExpArticulos(Me.chkArticulos.Checked)
            EnlaceDatos.Comun.ActualizaExpFamilias(Me.chkFamilias.Checked)
            EnlaceDatos.Comun.ActualizaExpTaxonomia(Me.chkTaxonomia.Checked)
            EnlaceDatos.Comun.ActualizaExpClientes(Me.chkClientes.Checked)
            EnlaceDatos.Comun.ActualizaExpProveedores(Me.chkProveedores.Checked)
            EnlaceDatos.Comun.ActualizaIDFamiliaExcluir(_IDFamiliaExcluir)
        Catch ex As Exception
            Throw (ex)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the description of the family in _IDFamiliaExcluir as the text of btnExcluir. It runs
    ''' on Load and after a new family is picked in btnExcluir_ButtonClick.
    ''' </summary>
    Private Sub CargarIDFamilia()
        Try
            btnExcluir.Text = FamiliasDS.DameDescripcionFamilia(_IDFamiliaExcluir)
        Catch ex As Exception
            Throw (ex)
        End Try

    End Sub

    ''' <summary>
    ''' Has the same signature as ActualizarProgreso so that Invoke can call that method again on
    ''' the UI thread.
    ''' </summary>
    Private Delegate Sub ProgresoCallback(ByVal texto As String, ByVal valor As Integer, ByVal maximo As Integer)

    ''' <summary>
    ''' When called from the worker thread, Invoke runs this same method again on the UI thread and
    ''' waits for it before returning, so the worker pauses for each update. On that second pass
    ''' InvokeRequired is False and the controls are set. Callers pass Count - 1 as the maximum and
    ''' the zero-based row index as the value. With 10 rows the maximum is 9 and the values run 0 to
    ''' 9, so the bar is full on the last row.
    ''' </summary>
    Private Sub ActualizarProgreso(ByVal texto As String, ByVal valor As Integer, ByVal maximo As Integer)
        If Me.InvokeRequired Then
            Me.Invoke(New ProgresoCallback(AddressOf ActualizarProgreso), texto, valor, maximo)
            Return
        End If
        lblProgreso.Text = texto
        ' The minimum is reset on every call, so each export starts from the same range whatever
        ' the previous export set.
        pbProgreso.Properties.Minimum = 0
        pbProgreso.Properties.Maximum = maximo
        pbProgreso.EditValue = valor
    End Sub

    ''' <summary>
    ''' The order is fixed: articles, families, taxonomy, clients, suppliers. Each export saves its
    ''' own file, so when a later one throws, the files already saved by earlier ones stay written
    ''' and the remaining exports do not run.
    ''' </summary>
    Private Sub bwExportacion_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bwExportacion.DoWork
        Try
            If Me.chkArticulos.Checked Then ExportarArticulos()
            If Me.chkFamilias.Checked Then ExportarFamilias()
            If Me.chkTaxonomia.Checked Then ExportarTaxonomia()
            If Me.chkClientes.Checked Then ExportarClientes()
            If Me.chkProveedores.Checked Then ExportarProveedores()

        Catch ex As Exception
            ' The exception is rethrown so that RunWorkerCompleted receives it in e.Error and
            ' does not save the options or report success.
            Throw (ex)
        End Try
    End Sub

    ''' <summary>
    ''' Raised on the UI thread after DoWork returns. An export exception rethrown by DoWork
    ''' arrives in e.Error and is shown instead of following the success path.
    ''' </summary>
    Private Sub bwExportacion_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bwExportacion.RunWorkerCompleted
        Try
            If e.Error IsNot Nothing Then
                MsgBox(e.Error.Message, MsgBoxStyle.OkOnly, Me.Text)
                GroupControl1.Enabled = True
                btnExcluir.Enabled = True
                Exit Sub
            End If
            ' The options are stored before the success message. If storing them throws, the Catch
            ' shows the error and neither the message nor Close runs.
            ActualizaAppInfo()
            MsgBox("Exportacion Realizada Correctamente", MsgBoxStyle.OkOnly, Me.Text)
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Writes one Taxonomia element per row of Taxones, loaded with the excluded family ID. Each
    ''' element holds the taxon ID, its description and its parent ID. It also lists the IDs of the
    ''' articles linked to it in Taxones_Articulos.
    ''' </summary>
    Private Sub ExportarTaxonomia()
        Try
            Dim xmlArticulo As System.Xml.XmlElement
            Dim xmlListaArticulos As System.Xml.XmlElement
            Dim xmlNodo As System.Xml.XmlNode
            Dim xmlDoc As System.Xml.XmlDocument
            Dim Fichero As String
            Dim xmlRaiz As System.Xml.XmlElement
            Dim dsTaxonomia As TaxonesDS
            Dim SQL As String
            Dim xmlTaxonomia As System.Xml.XmlElement
            Dim i, j As Integer

            ' Progress is cleared before loading, so the bar is empty while Cargar runs; the real
            ' maximum is only known once the rows are in.
            ActualizarProgreso(String.Empty, 0, 0)

            dsTaxonomia = New TaxonesDS
            dsTaxonomia.Cargar(_IDFamiliaExcluir)

            ActualizarProgreso(String.Empty, 0, dsTaxonomia.Taxones.Count - 1)

            xmlDoc = New System.Xml.XmlDocument
            Fichero = Comun.DameFicheroExportacionMaestros("Taxonomia")

            xmlNodo = xmlDoc.CreateXmlDeclaration("1.0", "utf-8", Nothing)
            xmlDoc.AppendChild(xmlNodo)

            xmlRaiz = xmlDoc.CreateElement("Exportacion")
            xmlDoc.AppendChild(xmlRaiz)

            ' The loop is zero-based; with no rows it does not run, and a file holding only the
            ' declaration and an empty Exportacion root is still saved.
            For i = 0 To dsTaxonomia.Taxones.Count - 1
                With dsTaxonomia.Taxones(i)
                    ' The text uses the zero-based index and Count - 1, so with 10 taxa it runs
                    ' from "Taxonomia 0 de 9" to "Taxonomia 9 de 9".
                    ActualizarProgreso("Taxonomia " & i & " de " & dsTaxonomia.Taxones.Count - 1, i, dsTaxonomia.Taxones.Count - 1)

                    xmlTaxonomia = xmlDoc.CreateElement("Taxonomia")
                    xmlRaiz.AppendChild(xmlTaxonomia)

                    xmlNodo = xmlDoc.CreateElement("IDTaxonomia")
                    xmlNodo.InnerText = Trim(.IDTaxon)
                    xmlTaxonomia.AppendChild(xmlNodo)

                    xmlNodo = xmlDoc.CreateElement("Descripcion")
                    xmlNodo.InnerText = Trim(.Descripcion)
                    xmlTaxonomia.AppendChild(xmlNodo)

                    xmlNodo = xmlDoc.CreateElement("IDPadre")
                    ' IDPadre is always written, left empty when TaxonID is null, so every
                    ' Taxonomia element has the same set of children.
                    If Not .IsTaxonIDNull Then
                        xmlNodo.InnerText = Trim(.TaxonID)
                    End If
                    xmlTaxonomia.AppendChild(xmlNodo)

                    ' The filter is applied by DataTable.Select to the rows already loaded in
                    ' Taxones_Articulos, not by a new query. For IDTaxon 7 the filter is
                    ' "TaxonID=7".
                    SQL = "TaxonID=" & .IDTaxon
                    Dim rwTaxonomiaArticulos() As DataRow = dsTaxonomia.Taxones_Articulos.Select(SQL)

                    ' The Articulos element is added even when no rows match, giving an empty list
                    ' for that taxon.
                    xmlListaArticulos = xmlDoc.CreateElement("Articulos")
                    xmlTaxonomia.AppendChild(xmlListaArticulos)

                    For j = 0 To rwTaxonomiaArticulos.Length - 1
                        xmlArticulo = xmlDoc.CreateElement("Articulo")
                        xmlListaArticulos.AppendChild(xmlArticulo)
                        xmlNodo = xmlDoc.CreateElement("IDArticulo")
                        xmlNodo.InnerText = CType(rwTaxonomiaArticulos(j), TaxonesDS.Taxones_ArticulosRow).ArticuloID
                        xmlArticulo.AppendChild(xmlNodo)
                    Next
                End With
            Next

            ' Save runs only after the whole tree is built, so an exception during the loop leaves
            ' any previous file at that path unchanged.
            xmlDoc.Save(Fichero)

        Catch ex As Exception
            Throw (ex)
        End Try

    End Sub

    ''' <summary>
    ''' Writes one Articulo element per article. The loading method and the source of stock and
    ''' prices depend on DameTipoCliente. For type 1 the rows come from
    ''' CargarParaExportacionMaestros and stock and price are read from each row. For any other
    ''' type, the rows come from Cargar with a subfamily filter, and stock and price are looked up
    ''' per article.
    ''' </summary>
    Private Sub ExportarArticulos()
        Try
            Dim xmlNodoArticulo As System.Xml.XmlElement
            Dim xmlNodo As System.Xml.XmlNode
            Dim xmlDoc As System.Xml.XmlDocument
            Dim Fichero As String
            Dim xmlRaiz As System.Xml.XmlElement
            Dim dsArticulos As ArticulosDS
            Dim Stock As EstadoAlmacenDS
            Dim Precios As TarifasDS
            Dim i As Integer

            ActualizarProgreso(String.Empty, 0, 0)

            dsArticulos = New ArticulosDS

            If EnlaceDatos.Comun.DameTipoCliente = 1 Then
                dsArticulos.CargarParaExportacionMaestros(_IDFamiliaExcluir)
            Else
                ' The excluded family is applied through its subfamilies. With _IDFamiliaExcluir =
                ' 3 the condition passed to Cargar is "SubFamiliaID NOT IN (SELECT IDSubFamilia
                ' FROM SubFamilias WHERE FamiliaID=3)".
                dsArticulos.Cargar("SubFamiliaID NOT IN (SELECT IDSubFamilia FROM SubFamilias WHERE FamiliaID=" & _IDFamiliaExcluir & ")")
            End If

            ActualizarProgreso(String.Empty, 0, dsArticulos.Articulos.Count - 1)

            xmlDoc = New System.Xml.XmlDocument
            Fichero = Comun.DameFicheroExportacionMaestros("Articulos")

            ' Unlike the other exports, this file declares ISO-8859-1. XmlDocument.Save to a path
            ' writes the file in the encoding named by the declaration.
            xmlNodo = xmlDoc.CreateXmlDeclaration("1.0", "ISO-8859-1", Nothing)
            xmlDoc.AppendChild(xmlNodo)

            xmlRaiz = xmlDoc.CreateElement("Exportacion")
            xmlDoc.AppendChild(xmlRaiz)

            ' Both lookup datasets are created once and reused for every article; only the branch
            ' for types other than 1 uses them.
            Stock = New EstadoAlmacenDS
            Precios = New TarifasDS

            For i = 0 To dsArticulos.Articulos.Count - 1
                With dsArticulos.Articulos(i)
                    ActualizarProgreso("Artículos " & i & " de " & dsArticulos.Articulos.Count - 1, i, dsArticulos.Articulos.Count - 1)

                    xmlNodoArticulo = xmlDoc.CreateElement("Articulo")
                    xmlRaiz.AppendChild(xmlNodoArticulo)

                    xmlNodo = xmlDoc.CreateElement("IDArticulo")
                    xmlNodo.InnerText = Trim(.IDArticulo)
                    xmlNodoArticulo.AppendChild(xmlNodo)

                    xmlNodo = xmlDoc.CreateElement("Codigo")
                    xmlNodo.InnerText = Trim(.Codigo)
                    xmlNodoArticulo.AppendChild(xmlNodo)

                    xmlNodo = xmlDoc.CreateElement("Descripcion")
                    xmlNodo.InnerText = Trim(.Descripcion)
                    xmlNodoArticulo.AppendChild(xmlNodo)

                    xmlNodo = xmlDoc.CreateElement("Familia")
                    xmlNodo.InnerText = Trim(.TempFamilia)
                    xmlNodoArticulo.AppendChild(xmlNodo)

                    xmlNodo = xmlDoc.CreateElement("SubFamilia")
                    xmlNodo.InnerText = Trim(.TempSubFamilia)
                    xmlNodoArticulo.AppendChild(xmlNodo)

                    xmlNodo = xmlDoc.CreateElement("IVA")
                    xmlNodo.InnerText = Trim(.TempIVA)
                    xmlNodoArticulo.AppendChild(xmlNodo)

                    xmlNodo = xmlDoc.CreateElement("Observaciones")
                    xmlNodo.InnerText = Trim(.Observaciones)
                    xmlNodoArticulo.AppendChild(xmlNodo)

                    xmlNodo = xmlDoc.CreateElement("Obsoleto")
                    xmlNodo.InnerText = Trim(.Obsoleto)
                    xmlNodoArticulo.AppendChild(xmlNodo)

                    ' This is the same test used when loading, so each branch reads the data that
                    ' its loading method provided.
                    If EnlaceDatos.Comun.DameTipoCliente = 1 Then
                        xmlNodo = xmlDoc.CreateElement("Stock")
                        xmlNodo.InnerText = .TempStock
                        xmlNodoArticulo.AppendChild(xmlNodo)

                        xmlNodo = xmlDoc.CreateElement("PrecioSinIVA")
                        xmlNodo.InnerText = .TempTarifa
                        xmlNodoArticulo.AppendChild(xmlNodo)

                        ' In the type 1 branch the discount is always written as 0, so
                        ' PrecioConIVA is the tariff price plus IVA.
                        xmlNodo = xmlDoc.CreateElement("Dto")
                        xmlNodo.InnerText = 0
                        xmlNodoArticulo.AppendChild(xmlNodo)

                        xmlNodo = xmlDoc.CreateElement("PrecioConIVA")
                        ' Example: TempTarifa 10 and TempIVA 21 give 10 + 10 * 21 / 100 = 12.1,
                        ' rounded to four decimals.
                        xmlNodo.InnerText = Math.Round(.TempTarifa + (.TempTarifa * .TempIVA / 100), 4)
                        xmlNodoArticulo.AppendChild(xmlNodo)
                    Else
                        xmlNodo = xmlDoc.CreateElement("Stock")
                        xmlNodo.InnerText = Stock.DameStock(.IDArticulo)
                        xmlNodoArticulo.AppendChild(xmlNodo)

                        ' The price is requested for today's date for each article; the other
                        ' arguments are fixed for every call.
                        Dim rwPrecio As TarifasDS.InfoPrecio = Precios.DamePrecio(2, -1, .IDArticulo, Date.Today, 1)

                        xmlNodo = xmlDoc.CreateElement("PrecioSinIVA")
                        xmlNodo.InnerText = rwPrecio.Precio
                        xmlNodoArticulo.AppendChild(xmlNodo)

                        xmlNodo = xmlDoc.CreateElement("Dto")
                        xmlNodo.InnerText = rwPrecio.Dto
                        xmlNodoArticulo.AppendChild(xmlNodo)

                        Dim dPrecioIVA As Decimal = 0
                        ' The discount is applied before IVA, and each step is rounded to four
                        ' decimals on its own. Example: Precio 10 with Dto 5 gives 10 - 0.5 = 9.5
                        ' here; with TempIVA 21 the next step gives 9.5 + 1.995 = 11.495.
                        dPrecioIVA = Math.Round(rwPrecio.Precio - (rwPrecio.Precio * rwPrecio.Dto / 100), 4)

                        xmlNodo = xmlDoc.CreateElement("PrecioConIVA")
                        xmlNodo.InnerText = Math.Round(dPrecioIVA + (dPrecioIVA * .TempIVA / 100), 4)
                        xmlNodoArticulo.AppendChild(xmlNodo)
                    End If


                End With
            Next

            xmlDoc.Save(Fichero)

        Catch ex As Exception
            Throw (ex)
        End Try

    End Sub

    ''' <summary>
    ''' Writes one Familias element per family except the excluded one. Each holds its ID, code and
    ''' description, and a SubFamilias list taken from the subfamily rows of that family.
    ''' </summary>
    Private Sub ExportarFamilias()
        Try
            Dim xmlNodo As System.Xml.XmlNode
            Dim xmlDoc As System.Xml.XmlDocument
            Dim Fichero As String
            Dim xmlRaiz As System.Xml.XmlElement
            Dim xmlFamiliaActual As System.Xml.XmlElement
            Dim xmlSubFamilia As System.Xml.XmlElement
            Dim xmlListaSubFamilias As System.Xml.XmlElement
            Dim dsFamilias As FamiliasDS
            Dim SQL As String
            Dim i, j As Integer

            ActualizarProgreso(String.Empty, 0, 0)

            dsFamilias = New FamiliasDS
            dsFamilias.Cargar()

            ActualizarProgreso(String.Empty, 0, dsFamilias.Familias.Count - 1)

            xmlDoc = New System.Xml.XmlDocument
            Fichero = Comun.DameFicheroExportacionMaestros("Familias")

            xmlNodo = xmlDoc.CreateXmlDeclaration("1.0", "utf-8", Nothing)
            xmlDoc.AppendChild(xmlNodo)

            xmlRaiz = xmlDoc.CreateElement("Exportacion")
            xmlDoc.AppendChild(xmlRaiz)

            For i = 0 To dsFamilias.Familias.Count - 1
                With dsFamilias.Familias(i)
                    ' With the default -1, a family is only skipped if its ID is -1. A skipped row
                    ' gets no progress call, so the bar jumps over its index.
                    If .IDFamilia <> _IDFamiliaExcluir Then
                        ActualizarProgreso("Familias " & i & " de " & dsFamilias.Familias.Count - 1, i, dsFamilias.Familias.Count - 1)

                        xmlFamiliaActual = xmlDoc.CreateElement("Familias")
                        xmlRaiz.AppendChild(xmlFamiliaActual)

                        xmlNodo = xmlDoc.CreateElement("IDFamilia")
                        xmlNodo.InnerText = Trim(.IDFamilia)
                        xmlFamiliaActual.AppendChild(xmlNodo)

                        xmlNodo = xmlDoc.CreateElement("Codigo")
                        xmlNodo.InnerText = Trim(.Codigo)
                        xmlFamiliaActual.AppendChild(xmlNodo)

                        xmlNodo = xmlDoc.CreateElement("Descripcion")
                        xmlNodo.InnerText = Trim(.Descripcion)
                        xmlFamiliaActual.AppendChild(xmlNodo)

                        SQL = "FamiliaID=" & .IDFamilia
                        ' Select filters the subfamilies already loaded with the dataset. For
                        ' IDFamilia 4 the filter is "FamiliaID=4", and a family with none gets an
                        ' empty SubFamilias element.
                        Dim rwSubFamilias() As DataRow = dsFamilias.SubFamilias.Select(SQL)

                        xmlListaSubFamilias = xmlDoc.CreateElement("SubFamilias")
                        xmlFamiliaActual.AppendChild(xmlListaSubFamilias)

                        For j = 0 To rwSubFamilias.Length - 1
                            xmlSubFamilia = xmlDoc.CreateElement("SubFamilia")
                            xmlListaSubFamilias.AppendChild(xmlSubFamilia)

                            xmlNodo = xmlDoc.CreateElement("IDSubFamilia")
                            ' Subfamily values are written as they come, without the Trim applied
                            ' to the family's own fields.
                            xmlNodo.InnerText = CType(rwSubFamilias(j), FamiliasDS.SubFamiliasRow).IDSubFamilia
                            xmlSubFamilia.AppendChild(xmlNodo)

                            xmlNodo = xmlDoc.CreateElement("Codigo")
                            xmlNodo.InnerText = CType(rwSubFamilias(j), FamiliasDS.SubFamiliasRow).Codigo
                            xmlSubFamilia.AppendChild(xmlNodo)

                            xmlNodo = xmlDoc.CreateElement("Descripcion")
                            xmlNodo.InnerText = CType(rwSubFamilias(j), FamiliasDS.SubFamiliasRow).Descripcion
                            xmlSubFamilia.AppendChild(xmlNodo)
                        Next

                    End If
                End With
            Next

            xmlDoc.Save(Fichero)

        Catch ex As Exception
            Throw (ex)
        End Try
    End Sub

    ''' <summary>
    ''' Writes one Cliente element per client, with no family exclusion. Each element holds the
    ''' client's identity, bank and accounting fields and a Direcciones list of its address rows.
    ''' Unlike the supplier export, where the fields sit directly on the supplier, the addresses
    ''' here are nested.
    ''' </summary>
    Private Sub ExportarClientes()
        Try
            Dim xmlNodoCliente As System.Xml.XmlElement
            Dim xmlNodo As System.Xml.XmlNode
            Dim xmlListaDirecciones As System.Xml.XmlElement
            Dim xmlDireccion As System.Xml.XmlElement
            Dim xmlDoc As System.Xml.XmlDocument
            Dim Fichero As String
            Dim xmlRaiz As System.Xml.XmlElement
            Dim dsClientes As ClientesDS
            Dim i, j As Integer
            Dim SQL As String

            ActualizarProgreso(String.Empty, 0, 0)

            dsClientes = New ClientesDS
            ' Cargar gets an empty condition, and the whole Clientes table is exported.
            dsClientes.Cargar("")

            ActualizarProgreso(String.Empty, 0, dsClientes.Clientes.Count - 1)

            xmlDoc = New System.Xml.XmlDocument
            Fichero = Comun.DameFicheroExportacionMaestros("Clientes")

            xmlNodo = xmlDoc.CreateXmlDeclaration("1.0", "utf-8", Nothing)
            xmlDoc.AppendChild(xmlNodo)

            xmlRaiz = xmlDoc.CreateElement("Exportacion")
            xmlDoc.AppendChild(xmlRaiz)

            For i = 0 To dsClientes.Clientes.Count - 1
                With dsClientes.Clientes(i)
                    ActualizarProgreso("Clientes " & i & " de " & dsClientes.Clientes.Count - 1, i, dsClientes.Clientes.Count - 1)

                    xmlNodoCliente = xmlDoc.CreateElement("Cliente")
                    xmlRaiz.AppendChild(xmlNodoCliente)

                    xmlNodo = xmlDoc.CreateElement("IDCliente")
                    xmlNodo.InnerText = Trim(.IDCliente)
                    xmlNodoCliente.AppendChild(xmlNodo)

                    xmlNodo = xmlDoc.CreateElement("RazonSocial")
                    xmlNodo.InnerText = Trim(.RazonSocial)
                    xmlNodoCliente.AppendChild(xmlNodo)

                    xmlNodo = xmlDoc.CreateElement("NombreComercial")
                    xmlNodo.InnerText = Trim(.NombreComercial)
                    xmlNodoCliente.AppendChild(xmlNodo)

                    xmlNodo = xmlDoc.CreateElement("CIF")
                    xmlNodo.InnerText = Trim(.CIF)
                    xmlNodoCliente.AppendChild(xmlNodo)

                    xmlNodo = xmlDoc.CreateElement("FechaAlta")
                    xmlNodo.InnerText = Trim(.FechaAlta)
                    xmlNodoCliente.AppendChild(xmlNodo)

                    xmlNodo = xmlDoc.CreateElement("CtaBancaria")
                    xmlNodo.InnerText = Trim(.CuentaBancaria)
                    xmlNodoCliente.AppendChild(xmlNodo)

                    xmlNodo = xmlDoc.CreateElement("IBAN")
                    xmlNodo.InnerText = Trim(.IBAN)
                    xmlNodoCliente.AppendChild(xmlNodo)

                    xmlNodo = xmlDoc.CreateElement("SWIFT")
                    xmlNodo.InnerText = Trim(.SWIFT)
                    xmlNodoCliente.AppendChild(xmlNodo)

                    xmlNodo = xmlDoc.CreateElement("CuentaContable")
                    xmlNodo.InnerText = Trim(.CuentaContable)
                    xmlNodoCliente.AppendChild(xmlNodo)

                    xmlNodo = xmlDoc.CreateElement("Contacto")
                    xmlNodo.InnerText = Trim(.Contacto)
                    xmlNodoCliente.AppendChild(xmlNodo)

                    xmlNodo = xmlDoc.CreateElement("Observaciones")
                    xmlNodo.InnerText = Trim(.Observaciones)
                    xmlNodoCliente.AppendChild(xmlNodo)

                    ' Select runs on the address rows already in the dataset; for IDCliente 12 the
                    ' filter is "ClienteID=12".
                    SQL = "ClienteID=" & .IDCliente
                    Dim rwClienteDirecciones() As DataRow = dsClientes.Clientes_Direcciones.Select(SQL)

                    ' Direcciones is added even when the client has no addresses, leaving an empty
                    ' list element.
                    xmlListaDirecciones = xmlDoc.CreateElement("Direcciones")
                    xmlNodoCliente.AppendChild(xmlListaDirecciones)

                    For j = 0 To rwClienteDirecciones.Length - 1
                        xmlDireccion = xmlDoc.CreateElement("Direccion")
                        xmlListaDirecciones.AppendChild(xmlDireccion)

                        xmlNodo = xmlDoc.CreateElement("IDDireccion")
                        ' The address ID is written untrimmed; all the other address fields go
                        ' through Trim.
                        xmlNodo.InnerText = CType(rwClienteDirecciones(j), ClientesDS.Clientes_DireccionesRow).IDClienteDireccion
                        xmlDireccion.AppendChild(xmlNodo)

                        ' The child holding the address text has the same name, Direccion, as the
                        ' element that wraps the whole address, so consumers must tell them apart
                        ' by nesting level.
                        xmlNodo = xmlDoc.CreateElement("Direccion")
                        xmlNodo.InnerText = Trim(CType(rwClienteDirecciones(j), ClientesDS.Clientes_DireccionesRow).Direccion)
                        xmlDireccion.AppendChild(xmlNodo)

                        xmlNodo = xmlDoc.CreateElement("Poblacion")
                        xmlNodo.InnerText = Trim(CType(rwClienteDirecciones(j), ClientesDS.Clientes_DireccionesRow).Poblacion)
                        xmlDireccion.AppendChild(xmlNodo)

                        xmlNodo = xmlDoc.CreateElement("Provincia")
                        xmlNodo.InnerText = Trim(CType(rwClienteDirecciones(j), ClientesDS.Clientes_DireccionesRow).Provincia)
                        xmlDireccion.AppendChild(xmlNodo)

                        xmlNodo = xmlDoc.CreateElement("Pais")
                        xmlNodo.InnerText = Trim(CType(rwClienteDirecciones(j), ClientesDS.Clientes_DireccionesRow).Pais)
                        xmlDireccion.AppendChild(xmlNodo)

                        xmlNodo = xmlDoc.CreateElement("CodPostal")
                        xmlNodo.InnerText = Trim(CType(rwClienteDirecciones(j), ClientesDS.Clientes_DireccionesRow).CodPostal)
                        xmlDireccion.AppendChild(xmlNodo)

                        xmlNodo = xmlDoc.CreateElement("Predeterminada")
                        xmlNodo.InnerText = Trim(CType(rwClienteDirecciones(j), ClientesDS.Clientes_DireccionesRow).Predeterminada)
                        xmlDireccion.AppendChild(xmlNodo)

                        ' The contact fields belong to each address, so they go into its
                        ' Direccion element.
                        xmlNodo = xmlDoc.CreateElement("Telefono1")
                        xmlNodo.InnerText = Trim(CType(rwClienteDirecciones(j), ClientesDS.Clientes_DireccionesRow).Telefono1)
                        xmlDireccion.AppendChild(xmlNodo)

                        xmlNodo = xmlDoc.CreateElement("Telefono2")
                        xmlNodo.InnerText = Trim(CType(rwClienteDirecciones(j), ClientesDS.Clientes_DireccionesRow).Telefono2)
                        xmlDireccion.AppendChild(xmlNodo)

                        xmlNodo = xmlDoc.CreateElement("Movil")
                        xmlNodo.InnerText = Trim(CType(rwClienteDirecciones(j), ClientesDS.Clientes_DireccionesRow).Movil)
                        xmlDireccion.AppendChild(xmlNodo)

                        xmlNodo = xmlDoc.CreateElement("Fax")
                        xmlNodo.InnerText = Trim(CType(rwClienteDirecciones(j), ClientesDS.Clientes_DireccionesRow).Fax)
                        xmlDireccion.AppendChild(xmlNodo)

                        xmlNodo = xmlDoc.CreateElement("Web")
                        xmlNodo.InnerText = Trim(CType(rwClienteDirecciones(j), ClientesDS.Clientes_DireccionesRow).Web)
                        xmlDireccion.AppendChild(xmlNodo)

                        xmlNodo = xmlDoc.CreateElement("Email")
                        xmlNodo.InnerText = Trim(CType(rwClienteDirecciones(j), ClientesDS.Clientes_DireccionesRow).EMail)
                        xmlDireccion.AppendChild(xmlNodo)
                    Next
                End With
            Next

            xmlDoc.Save(Fichero)

        Catch ex As Exception
            Throw (ex)
        End Try

    End Sub

    ''' <summary>
    ''' Writes one Proveedor element per supplier, with no family exclusion. Contact, bank,
    ''' accounting and address fields all go directly under the Proveedor element, with no nested
    ''' lists.
    ''' </summary>
    Private Sub ExportarProveedores()
        Try
            Dim dsProveedores As ProveedoresDS
            Dim xmlRaiz As System.Xml.XmlElement
            Dim xmlNodoProveedor As System.Xml.XmlElement
            Dim xmlNodo As System.Xml.XmlNode
            Dim xmlDoc As System.Xml.XmlDocument
            Dim Fichero As String
            Dim i As Integer

            ActualizarProgreso(String.Empty, 0, 0)

            dsProveedores = New ProveedoresDS
            ' Cargar gets an empty condition, and every supplier row is exported.
            dsProveedores.Cargar("")

            ActualizarProgreso(String.Empty, 0, dsProveedores.Proveedores.Count - 1)

            xmlDoc = New System.Xml.XmlDocument
            Fichero = Comun.DameFicheroExportacionMaestros("Proveedores")

            xmlNodo = xmlDoc.CreateXmlDeclaration("1.0", "utf-8", Nothing)
            xmlDoc.AppendChild(xmlNodo)

            xmlRaiz = xmlDoc.CreateElement("Exportacion")
            xmlDoc.AppendChild(xmlRaiz)


            For i = 0 To dsProveedores.Proveedores.Count - 1
                With dsProveedores.Proveedores(i)
                    ActualizarProgreso("Proveedores " & i & " de " & dsProveedores.Proveedores.Count - 1, i, dsProveedores.Proveedores.Count - 1)

                    xmlNodoProveedor = xmlDoc.CreateElement("Proveedor")
                    xmlRaiz.AppendChild(xmlNodoProveedor)

                    xmlNodo = xmlDoc.CreateElement("IDProveedor")
                    xmlNodo.InnerText = Trim(.IDProveedor)
                    xmlNodoProveedor.AppendChild(xmlNodo)

                    xmlNodo = xmlDoc.CreateElement("RazonSocial")
                    xmlNodo.InnerText = Trim(.RazonSocial)
                    xmlNodoProveedor.AppendChild(xmlNodo)

                    xmlNodo = xmlDoc.CreateElement("NombreComercial")
                    xmlNodo.InnerText = Trim(.NombreComercial)
                    xmlNodoProveedor.AppendChild(xmlNodo)

                    xmlNodo = xmlDoc.CreateElement("CIF")
                    xmlNodo.InnerText = Trim(.CIF)
                    xmlNodoProveedor.AppendChild(xmlNodo)

                    xmlNodo = xmlDoc.CreateElement("FechaAlta")
                    xmlNodo.InnerText = Trim(.FechaAlta)
                    xmlNodoProveedor.AppendChild(xmlNodo)

                    xmlNodo = xmlDoc.CreateElement("Telefono1")
                    xmlNodo.InnerText = Trim(.Telefono1)
                    xmlNodoProveedor.AppendChild(xmlNodo)

                    xmlNodo = xmlDoc.CreateElement("Telefono2")
                    xmlNodo.InnerText = Trim(.Telefono2)
                    xmlNodoProveedor.AppendChild(xmlNodo)

                    xmlNodo = xmlDoc.CreateElement("Movil")
                    xmlNodo.InnerText = Trim(.Movil)
                    xmlNodoProveedor.AppendChild(xmlNodo)

                    xmlNodo = xmlDoc.CreateElement("Fax")
                    xmlNodo.InnerText = Trim(.Fax)
                    xmlNodoProveedor.AppendChild(xmlNodo)

                    xmlNodo = xmlDoc.CreateElement("Web")
                    xmlNodo.InnerText = Trim(.Web)
                    xmlNodoProveedor.AppendChild(xmlNodo)

                    xmlNodo = xmlDoc.CreateElement("Email")
                    xmlNodo.InnerText = Trim(.EMail)
                    xmlNodoProveedor.AppendChild(xmlNodo)

                    xmlNodo = xmlDoc.CreateElement("CtaBancaria")
                    xmlNodo.InnerText = Trim(.CuentaBancaria)
                    xmlNodoProveedor.AppendChild(xmlNodo)

                    xmlNodo = xmlDoc.CreateElement("IBAN")
                    xmlNodo.InnerText = Trim(.IBAN)
                    xmlNodoProveedor.AppendChild(xmlNodo)

                    xmlNodo = xmlDoc.CreateElement("SWIFT")
                    xmlNodo.InnerText = Trim(.SWIFT)
                    xmlNodoProveedor.AppendChild(xmlNodo)

                    xmlNodo = xmlDoc.CreateElement("CuentaContable")
                    xmlNodo.InnerText = Trim(.CuentaContable)
                    xmlNodoProveedor.AppendChild(xmlNodo)

                    xmlNodo = xmlDoc.CreateElement("Contacto")
                    xmlNodo.InnerText = Trim(.Contacto)
                    xmlNodoProveedor.AppendChild(xmlNodo)

                    xmlNodo = xmlDoc.CreateElement("Observaciones")
                    xmlNodo.InnerText = Trim(.Observaciones)
                    xmlNodoProveedor.AppendChild(xmlNodo)

                    ' The supplier has a single address, stored as plain fields on the Proveedor
                    ' element, unlike the Direcciones list in the client file.
                    xmlNodo = xmlDoc.CreateElement("Direccion")
                    xmlNodo.InnerText = Trim(.Direccion)
                    xmlNodoProveedor.AppendChild(xmlNodo)

                    xmlNodo = xmlDoc.CreateElement("Poblacion")
                    xmlNodo.InnerText = Trim(.Poblacion)
                    xmlNodoProveedor.AppendChild(xmlNodo)

                    xmlNodo = xmlDoc.CreateElement("Provincia")
                    xmlNodo.InnerText = Trim(.Provincia)
                    xmlNodoProveedor.AppendChild(xmlNodo)

                    xmlNodo = xmlDoc.CreateElement("Pais")
                    xmlNodo.InnerText = Trim(.Pais)
                    xmlNodoProveedor.AppendChild(xmlNodo)

                    xmlNodo = xmlDoc.CreateElement("CodPostal")
                    xmlNodo.InnerText = Trim(.CodPostal)
                    xmlNodoProveedor.AppendChild(xmlNodo)
                End With
            Next

            ' Save replaces any existing file at the path returned for "Proveedores".
            xmlDoc.Save(Fichero)
        Catch ex As Exception
            Throw (ex)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the family maintenance window through Comun.AbrirMantenimiento. When it returns at
    ''' least one item, the first one becomes the excluded family ID. An empty return leaves the
    ''' current choice and the button text as they were. The new ID is not stored until an export
    ''' run succeeds.
    ''' </summary>
    Private Sub btnExcluir_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnExcluir.ButtonClick
        Try
            Dim dsFamilias As FamiliasDS
            Dim arrRetorno As ArrayList
            dsFamilias = New FamiliasDS
            ' The Familias table is set as the maintenance table before it is loaded and handed to
            ' AbrirMantenimiento.
            dsFamilias.TablaMantenimiento = dsFamilias.Familias
            dsFamilias.CargarMantenimiento()
            arrRetorno = Comun.AbrirMantenimiento(dsFamilias, Me.Text, False, False)

            If arrRetorno.Count > 0 Then
                ' The returned item is converted to Integer on assignment; if the conversion
                ' fails, the Catch below shows the message and the previous ID is kept.
                _IDFamiliaExcluir = arrRetorno(0)
                CargarIDFamilia()
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub

End Class
