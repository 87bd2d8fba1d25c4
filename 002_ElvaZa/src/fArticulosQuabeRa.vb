' Imports articles from an Excel workbook and creates them in the database. The first sheet lists
' parts grouped by family, and each further sheet lists vehicles by make, model, year and code.
' bwLeer reads both into DsArticulosQuabeRa1. Its completion lets the user choose vehicles and
' then starts bwCrearArticulos, which pairs each remaining vehicle with each part into candidate
' articles and flags codes that already exist. After the user ticks articles, btnProcesar starts
' bwProcesar, which stores each ticked article with its locations, a taxon line and an initial
' stock movement, then closes the form. Buttons that start or change a step first check that none
' of the three workers is busy.
Imports Microsoft.Office.Interop
Imports System.Data
Imports System.Data.SqlClient
Imports EnlaceDatos
Imports BRANOTRA

Public Class fArticulosQuabeRa

    ''' <summary>
    ''' -1 means no subfamily chosen. btnLeer refuses to start while it holds that value, and
    ''' bwProcesar gives this subfamily to every article it creates.
    ''' </summary>
    Dim _IDSubFamilia As Integer = -1

    Private Sub btnFichero_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnFichero.ButtonClick
        Try


            ' The file cannot be changed while any worker runs, because bwLeer opens whatever path
            ' btnFichero.Text holds.
            If bwLeer.IsBusy = False And bwProcesar.IsBusy = False And bwCrearArticulos.IsBusy = False Then

                Dim OFD As OpenFileDialog = New OpenFileDialog
                OFD.Filter = "Excel 97 (.xls)|*.xls|Excel 2010 (.xlsx)|*.xlsx"
                OFD.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
                If OFD.ShowDialog = System.Windows.Forms.DialogResult.OK Then

                    ' The chosen path is kept only in the button's text, which bwLeer trims and
                    ' opens.
                    btnFichero.Text = OFD.FileName

                End If

            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub

    Private Sub btnLeer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLeer.Click
        Try

            If bwLeer.IsBusy = False And bwProcesar.IsBusy = False And bwCrearArticulos.IsBusy = False Then


                ' Both a file and a subfamily must be set before reading; otherwise nothing is
                ' cleared and no worker starts.
                If Trim(btnFichero.Text) = String.Empty Then
                    MsgBox("Seleccione un archivo para la importación", MsgBoxStyle.OkOnly, Me.Text)
                    Exit Sub
                End If

                If _IDSubFamilia = -1 Then
                    MsgBox("Seleccione un Subfamilia para asignar a los Artículos nuevos.", MsgBoxStyle.OkOnly, Me.Text)
                    Exit Sub
                End If

                ' All three tables are emptied so a second read does not add to the first.
                ' Articulos is emptied too because bwCrearArticulos rebuilds it from the new parts
                ' and vehicles.
                DsArticulosQuabeRa1.Articulos.Clear()
                DsArticulosQuabeRa1.Motos.Clear()
                DsArticulosQuabeRa1.Piezas.Clear()
                bwLeer.RunWorkerAsync()

            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub

    Private Sub fArticulosQuabeRa_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Try

            CheckForIllegalCrossThreadCalls = False

            ' The parts tab is preselected, and the tabs stay hidden until
            ' bwCrearArticulos_RunWorkerCompleted shows them with the built articles.
            XtraTabControl1.SelectedTabPage = xtpPiezas
            XtraTabControl1.Visible = False

            'Obtenemos el tipo de Ubicaciones
            colUbi1Pieza.Caption = EnlaceDatos.Comun.DameUbicacion1
            colUbi2Pieza.Caption = EnlaceDatos.Comun.DameUbicacion2
            colUbi3Pieza.Caption = EnlaceDatos.Comun.DameUbicacion3
            colUbi4Pieza.Caption = EnlaceDatos.Comun.DameUbicacion4

            ' The article grid gets the same location captions as the parts grid, since articles
            ' copy their four locations from their part.
            colUbi1Articulo.Caption = EnlaceDatos.Comun.DameUbicacion1
            colUbi2Articulo.Caption = EnlaceDatos.Comun.DameUbicacion2
            colUbi3Articulo.Caption = EnlaceDatos.Comun.DameUbicacion3
            colUbi4Articulo.Caption = EnlaceDatos.Comun.DameUbicacion4

            ' Preselects the subfamily whose trimmed code is '1' under the family whose trimmed
            ' code is '1'. A result of -1 is treated as not found and leaves _IDSubFamilia at -1,
            ' so the user must pick one.
            Dim IDFamCymebex As Integer = BaseDatos.ConsultaDevuelveValor("SELECT SubFamilias.IDSubFamilia FROM Familias, SubFamilias WHERE Familias.IDFamilia=SubFamilias.FamiliaID AND RTRIM(LTRIM(SubFamilias.Codigo))='1' AND RTRIM(LTRIM(Familias.Codigo))='1'", BaseDatos.TipoValor.Integer, EnlaceDatos.Comun.CadenaConexion)
            If IDFamCymebex <> -1 Then
                _IDSubFamilia = IDFamCymebex
                btnSubFamilia.Text = FamiliasDS.DameDescripcionSubFamilia(_IDSubFamilia)
            End If


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try

    End Sub

    ''' <summary>
    ''' Returns the last used row of a sheet. CountA counts non-empty cells, and Find is run for any
    ''' value from A1 only when that count is non-zero, because an empty sheet has no cell to
    ''' return; an empty sheet gives 1. A sheet filled down to row 40 gives 40.
    ''' </summary>
    Private Function DameUltimaFila(ByVal miExcel As Microsoft.Office.Interop.Excel.Application, ByVal Hoja As Microsoft.Office.Interop.Excel.Worksheet) As Long
        Try
            If miExcel.WorksheetFunction.CountA(Hoja.Cells) Then Return Hoja.Cells.Find("*", Hoja.Range("A1"), -4123, 2, 1, 2, False).Row
            Return 1
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Private Sub btnSubFamilia_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnSubFamilia.ButtonClick
        Try

            If bwLeer.IsBusy = False And bwProcesar.IsBusy = False And bwCrearArticulos.IsBusy = False Then

                Dim DSMant As New EnlaceDatos.FamiliasDS
                DSMant.CargarMantenimiento()
                ' Only the first key in the returned list is used as the subfamily ID. An empty
                ' list leaves the current subfamily unchanged.
                Dim Devuelve As ArrayList = Comun.AbrirMantenimiento(DSMant, Me.Text, False, False)
                If Devuelve.Count > 0 Then
                    _IDSubFamilia = CType(Devuelve(0), Integer)
                    btnSubFamilia.Text = EnlaceDatos.FamiliasDS.DameDescripcionSubFamilia(_IDSubFamilia)
                End If

            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub

    Private Sub bwLeer_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bwLeer.DoWork
        ' The work writes to the form's controls: it runs on the form's thread (Mono's controls fail when touched from another).
        If InvokeRequired Then Invoke(Sub() bwLeer_DoWork(sender, e)) : Exit Sub

        Dim miHoja As Microsoft.Office.Interop.Excel.Worksheet
        Dim miLibro As Microsoft.Office.Interop.Excel._Workbook = Nothing
        Dim miExcel As Microsoft.Office.Interop.Excel.Application = Nothing
        Try

            ' Each read starts its own Excel instance, and the Finally block closes and quits it
            ' whether the read succeeds or fails.
            miExcel = New Microsoft.Office.Interop.Excel.ApplicationClass
            miLibro = miExcel.Workbooks.Open(Trim(btnFichero.Text))
            miHoja = miLibro.Worksheets(1)
            Dim Codigo As String = String.Empty
            Dim Pieza As String = String.Empty
            Dim Linea As Integer
            Dim Final As Long

            lblHojas.Text = "Revisando Piezas"
            ' The sheet bar counts from 1 for the parts sheet, then through each vehicle sheet,
            ' and reaches its maximum in bwCrearArticulos. For a workbook of 4 sheets the maximum
            ' is 6.
            pbHojas.Properties.Maximum = (miLibro.Worksheets.Count + 2)
            pbHojas.EditValue = 1

            Final = DameUltimaFila(miExcel, miHoja)

            pbLineas.Properties.Maximum = CType(Final, Integer)

            ' Parts rows are read from row 1, so the first row is treated like any other and is
            ' skipped only if its column 4 is empty.
            For Linea = 1 To Final

                lblLineas.Text = "Leyendo Piezas " & Linea & " de " & Final
                pbLineas.EditValue = Linea

                ' A non-empty column 2 starts a family group: its code and the name in column 3
                ' carry forward to later part rows until the next non-empty column 2. For example,
                ' a row with B=10 and an empty D only sets the group, and a following row with an
                ' empty B and D=P1 becomes part P1 in family 10.
                If Trim(miHoja.Cells(Linea, 2).value) <> String.Empty Then
                    Codigo = Trim(miHoja.Cells(Linea, 2).value)
                    Pieza = Trim(miHoja.Cells(Linea, 3).value)
                End If

                ' Only rows with a part code in column 4 produce a part; columns 5 to 9 give its
                ' name and four locations.
                If Trim(miHoja.Cells(Linea, 4).value) <> String.Empty Then
                    Dim rPieza As dsArticulosQuabeRa.PiezasRow = DsArticulosQuabeRa1.Piezas.NewPiezasRow
                    rPieza.CodFamilia = Codigo
                    rPieza.Familia = Pieza
                    rPieza.CodPieza = Trim(miHoja.Cells(Linea, 4).value)
                    rPieza.Pieza = Trim(miHoja.Cells(Linea, 5).value)
                    rPieza.Ubicacion1 = Trim(miHoja.Cells(Linea, 6).value)
                    rPieza.Ubicacion2 = Trim(miHoja.Cells(Linea, 7).value)
                    rPieza.Ubicacion3 = Trim(miHoja.Cells(Linea, 8).value)
                    rPieza.Ubicacion4 = Trim(miHoja.Cells(Linea, 9).value)
                    DsArticulosQuabeRa1.Piezas.AddPiezasRow(rPieza)
                End If

            Next

            Dim Hoji As Integer
            Dim hojaAct As Microsoft.Office.Interop.Excel.Worksheet

            ' Every sheet after the first holds vehicles. A workbook with a single sheet skips
            ' this loop and yields no vehicles.
            For Hoji = 2 To miLibro.Worksheets.Count

                hojaAct = miLibro.Worksheets(Hoji)

                Dim Marca As String = String.Empty
                Dim Modelo As String = String.Empty
                Dim Año As String = String.Empty

                lblHojas.Text = "Motos " & Hoji & " de " & miLibro.Worksheets.Count & " - " & hojaAct.Name
                pbHojas.EditValue = Hoji

                Final = DameUltimaFila(miExcel, hojaAct)

                pbLineas.EditValue = 0
                pbLineas.Properties.Maximum = CType(Final, Integer)

                ' Vehicle sheets are read from row 2, so their first row is never read. Every row
                ' up to the last used one becomes a vehicle, including blank rows.
                For Linea = 2 To Final

                    lblLineas.Text = "Leyendo Motos " & Linea & " de " & Final
                    pbLineas.EditValue = Linea

                    'Codigo de Cymebex
                    Dim rArticulo As dsArticulosQuabeRa.MotosRow = DsArticulosQuabeRa1.Motos.NewMotosRow
                    rArticulo.Marca = Trim(hojaAct.Cells(Linea, 1).value)
                    rArticulo.Modelo = Trim(hojaAct.Cells(Linea, 2).value)
                    rArticulo.Año = Trim(hojaAct.Cells(Linea, 3).value)
                    rArticulo.Codigo = Trim(hojaAct.Cells(Linea, 4).value)
                    ' Vehicles start unticked; the selection form ticks those to keep.
                    rArticulo.TempSeleccionado = False
                    DsArticulosQuabeRa1.Motos.AddMotosRow(rArticulo)

                Next

            Next

        Catch ex As Exception
            Throw ex
        Finally

            'cerramos el libro
            If miLibro IsNot Nothing Then
                ' The workbook is closed without saving. It is released before the Workbooks
                ' collection and the application, and GC.Collect runs last, after these references
                ' are dropped.
                miLibro.Close(False)
                Comun.NAR(miLibro)
            End If
            If miExcel IsNot Nothing Then
                miExcel.Workbooks.Close()
                Comun.NAR(miExcel.Workbooks)
                miExcel.Quit()
                Comun.NAR(miExcel)
            End If
            GC.Collect()

        End Try
    End Sub

    ''' <summary>
    ''' Runs after bwLeer. A read error stops the sequence here, so no vehicles are chosen and
    ''' bwCrearArticulos never starts.
    ''' </summary>
    Private Sub bwLeer_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bwLeer.RunWorkerCompleted
        Try

            ' The read runs on the form's thread through Invoke, which can wrap its error (Mono's
            ' does): the message shown is the read's own.
            If e.Error IsNot Nothing Then
                MsgBox(e.Error.GetBaseException().Message, MsgBoxStyle.OkOnly, Me.Text)
                Exit Sub
            End If

            'Ventana de seleccion de motos que se van a procesar para crear
            Dim ventana As fSeleccionMoto = New fSeleccionMoto(DsArticulosQuabeRa1)
            ' The dialog is modal, so the filtering below sees the ticks the user set in
            ' fSeleccionMoto on the shared dataset.
            ventana.ShowDialog()

            'DataView para recorrer aquellas que no estan seleccionadas, borrándolas.
            'Se borran para no tener que comprobar qué motos están seleccionadas en el proceso de creación
            Dim dvMotosDesSel As New DataView
            dvMotosDesSel.Table = DsArticulosQuabeRa1.Motos
            dvMotosDesSel.RowFilter = "TempSeleccionado=0"
            ' Rows are removed back to front because the view follows its table: each removal
            ' shrinks Count and shifts later indexes. With 3 unticked rows, removing index 2, then
            ' 1, then 0 keeps every index valid, while going forward would skip rows.
            For x = dvMotosDesSel.Count - 1 To 0 Step -1
                DsArticulosQuabeRa1.Motos.RemoveMotosRow(dvMotosDesSel(x).Row)
            Next

            bwCrearArticulos.RunWorkerAsync()


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub

    Private Sub gvArticulos_CustomDrawCell(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles gvArticulos.CustomDrawCell
        Try
            ' Existing articles are painted light green. The data row is checked first because a
            ' handle with no data row returns Nothing.
            If IsNothing(gvArticulos.GetDataRow(e.RowHandle)) = False Then
                Dim Articulo As dsArticulosQuabeRa.ArticulosRow = gvArticulos.GetDataRow(e.RowHandle)
                If Articulo.Existe = True Then e.Graphics.FillRectangle(Brushes.LightGreen, e.Bounds)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Try

            ' With no worker busy the form closes at once; otherwise the user is asked first.
            If bwLeer.IsBusy = False And bwProcesar.IsBusy = False And bwCrearArticulos.IsBusy = False Then
                'Cerramos directamente
                Me.Close()
            Else
                If MsgBox("Hay un proceso en curso. ¿Desea cancelarlo y salir del formulario?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                    ' Only bwProcesar is cancelled here. While another worker runs, a confirmed
                    ' choice closes the form directly.
                    If bwProcesar.IsBusy Then
                        ' The form closes from RunWorkerCompleted once the current article is done.
                        bwProcesar.WorkerSupportsCancellation = True
                        ' CancelAsync throws unless WorkerSupportsCancellation is true, so the
                        ' flag is set just before the call.
                        bwProcesar.CancelAsync()
                    Else
                        'Cerramos igualmente
                        Me.Close()
                    End If
                End If
            End If


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub

    Private Sub btnProcesar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProcesar.Click
        Try

            If bwLeer.IsBusy = False And bwProcesar.IsBusy = False And bwCrearArticulos.IsBusy = False Then

                ' Confirmation is asked because the run writes to the database and ends by closing
                ' the form.
                If MsgBox("Todos los artículos seleccionados se añadirán a la Base de Datos. ¿Desea continuar?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                    bwProcesar.RunWorkerAsync()
                End If

            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub

    Private Sub bwProcesar_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bwProcesar.DoWork
        Try

            ' Only ticked articles are stored, in ascending order of description.
            Dim Vista As New DataView
            Vista.Table = DsArticulosQuabeRa1.Articulos
            Vista.Sort = "Descripcion ASC"
            Vista.RowFilter = "TempSeleccionado=1"

            ' The bar is set with the 0-based index i, so the last article reaches Count - 1. The
            ' controls are written on the form's thread; the work stays on this one, so that
            ' btnCancelar can stop it.
            Invoke(Sub() pbLineas.Properties.Maximum = Vista.Count - 1)

            ' Taxon data is loaded once before the loop. The article and movement datasets are
            ' also created once, shared by all articles and saved after each one.
            Dim dsTaxones As New EnlaceDatos.TaxonesDS
            dsTaxones.Cargar()

            Dim dsMovimientosAlmacen As New EnlaceDatos.MovimientosAlmacenDS
            Dim dsArticulos As New EnlaceDatos.ArticulosDS
            Dim i As Integer
            For i = 0 To Vista.Count - 1

                ' Cancellation is checked only between articles. e.Cancel marks the run as
                ' cancelled so the completion handler skips the success message, and articles
                ' already saved stay saved.
                If bwProcesar.CancellationPending Then
                    e.Cancel = True
                    Exit For
                End If

                With CType(Vista(i).Row, dsArticulosQuabeRa.ArticulosRow)

                    ' The label counts from 1 while the bar uses i. At i = 2 of 10 articles, the
                    ' label reads 3 of 10 and the bar stands at 2 of a maximum of 9.
                    Invoke(Sub()
                               lblLineas.Text = "Actualizando Artículo " & i + 1 & " de " & Vista.Count
                               pbLineas.EditValue = i
                           End Sub)

                    'Creamos la ficha del Artículo
                    Dim IDArticulo As Integer = dsArticulos.Nuevo(.Codigo, .Descripcion, _IDSubFamilia, .Descripcion)
                    'Asignamos ubicaciones
                    dsArticulos.Articulos.FindByIDArticulo(IDArticulo).Ubicacion1 = .Ubicacion1
                    dsArticulos.Articulos.FindByIDArticulo(IDArticulo).Ubicacion2 = .Ubicacion2
                    dsArticulos.Articulos.FindByIDArticulo(IDArticulo).Ubicacion3 = .Ubicacion3
                    dsArticulos.Articulos.FindByIDArticulo(IDArticulo).Ubicacion4 = .Ubicacion4
                    'Guardamos los Cambios
                    dsArticulos.Guardar()

                    'Recuperamos el IDReal
                    Dim cArticulo() As System.Data.DataRow = dsArticulos.Articulos.Select("TempIDArticulo=" & IDArticulo)
                    If cArticulo.Length > 0 Then
                        IDArticulo = CType(cArticulo(0), EnlaceDatos.ArticulosDS.ArticulosRow).IDArticulo
                    End If

                    ' Make, model and year, in this order, are what DameIDTaxon looks up.
                    Dim miListaArray As ArrayList = New ArrayList
                    miListaArray.Add(.Marca)
                    miListaArray.Add(.Modelo)
                    miListaArray.Add(.Año)

                    'Buscamos el Taxon y si no existe lo creamos
                    Dim IDTaxon As Integer = dsTaxones.DameIDTaxon(miListaArray)

                    'Creamos la línea del Taxon
                    dsTaxones.NuevaLinea(IDTaxon, IDArticulo)
                    'Guardamos
                    dsTaxones.Actualizar()

                    'Hacemos entrada de Stock Inicial en el Almacen Principal
                    dsMovimientosAlmacen.Nuevo(3, IDArticulo, .Ubicacion1, .Ubicacion2, .Ubicacion3, .Ubicacion4, 1, EnlaceDatos.Comun.IDAlmacen)
                    dsMovimientosAlmacen.Guardar()

                End With

            Next


        Catch ex As Exception
            ' The error is rethrown so the worker reports it in e.Error, which
            ' bwProcesar_RunWorkerCompleted shows before closing the form.
            Throw ex
        End Try
    End Sub

    Private Sub bwProcesar_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bwProcesar.RunWorkerCompleted
        Try

            ' An error from DoWork is shown instead of the success message, and a cancelled run
            ' shows neither. The form closes in every case.
            If e.Error IsNot Nothing Then
                MsgBox(e.Error.Message, MsgBoxStyle.OkOnly, Me.Text)
            ElseIf Not e.Cancelled Then
                MsgBox("Proceso finalizado correctamente", MsgBoxStyle.OkOnly, Me.Text)
            End If
            Me.Close()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub

    Private Sub bwCrearArticulos_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bwCrearArticulos.DoWork
        ' The work writes to the form's controls: it runs on the form's thread (Mono's controls fail when touched from another).
        If InvokeRequired Then Invoke(Sub() bwCrearArticulos_DoWork(sender, e)) : Exit Sub
        Try

            ' The sheet bar is set to its maximum, marking the step after the last sheet read.
            pbHojas.EditValue = pbHojas.Properties.Maximum
            lblHojas.Text = "Construyendo Artículos"

            'Lanzamos un barrido de las motos para construir los articulos nuevos
            pbLineas.Properties.Maximum = DsArticulosQuabeRa1.Piezas.Count * DsArticulosQuabeRa1.Motos.Count

            ' Each vehicle is paired with each part, so 4 vehicles and 25 parts give 100 candidate
            ' articles. The bar then runs from 0 to 99 against a maximum of 100.
            Dim Moto As Integer
            Dim Pieza As Integer

            For Moto = 0 To DsArticulosQuabeRa1.Motos.Count - 1
                For Pieza = 0 To DsArticulosQuabeRa1.Piezas.Count - 1

                    ' The position is the vehicle index times the part count plus the part index;
                    ' with 25 parts, vehicle 1 and part 3 give 28.
                    lblLineas.Text = "Artículo " & Moto * DsArticulosQuabeRa1.Piezas.Count + Pieza & " de " & DsArticulosQuabeRa1.Piezas.Count * DsArticulosQuabeRa1.Motos.Count
                    pbLineas.EditValue = Moto * DsArticulosQuabeRa1.Piezas.Count + Pieza

                    'Creamos el articulo con el codigo de piezas concatenado por el codigo de la Moto
                    Dim rArticulo As dsArticulosQuabeRa.ArticulosRow = DsArticulosQuabeRa1.Articulos.NewArticulosRow
                    ' The code joins the trimmed vehicle code, family code and part code with no
                    ' separator, so M01, 10 and P1 give M0110P1. The description is the part name,
                    ' a dash, then make, model and year.
                    rArticulo.Codigo = Trim(DsArticulosQuabeRa1.Motos(Moto).Codigo) & Trim(DsArticulosQuabeRa1.Piezas(Pieza).CodFamilia) & Trim(DsArticulosQuabeRa1.Piezas(Pieza).CodPieza)
                    rArticulo.Descripcion = Trim(DsArticulosQuabeRa1.Piezas(Pieza).Pieza) & " - " & Trim(DsArticulosQuabeRa1.Motos(Moto).Marca) & " " & Trim(DsArticulosQuabeRa1.Motos(Moto).Modelo) & " " & Trim(DsArticulosQuabeRa1.Motos(Moto).Año)
                    rArticulo.Marca = Trim(DsArticulosQuabeRa1.Motos(Moto).Marca)
                    rArticulo.Modelo = Trim(DsArticulosQuabeRa1.Motos(Moto).Modelo)
                    rArticulo.Año = Trim(DsArticulosQuabeRa1.Motos(Moto).Año)
                    rArticulo.Tipo = Trim(DsArticulosQuabeRa1.Piezas(Pieza).Familia)
                    rArticulo.TempSeleccionado = False
                    rArticulo.Ubicacion1 = Trim(DsArticulosQuabeRa1.Piezas(Pieza).Ubicacion1)
                    rArticulo.Ubicacion2 = Trim(DsArticulosQuabeRa1.Piezas(Pieza).Ubicacion2)
                    rArticulo.Ubicacion3 = Trim(DsArticulosQuabeRa1.Piezas(Pieza).Ubicacion3)
                    rArticulo.Ubicacion4 = Trim(DsArticulosQuabeRa1.Piezas(Pieza).Ubicacion4)

                    ' An article exists when a stored code equals this code after both are
                    ' trimmed. Quotes in the code are doubled so it stays inside the SQL literal.
                    ' Existe drives the green cells and the read-only tick column.
                    If BaseDatos.ConsultaDevuelveValor("SELECT COUNT (*) FROM Articulos WHERE RTRIM(LTRIM(Codigo))='" & Replace(rArticulo.Codigo, "'", "''") & "'", BaseDatos.TipoValor.Long, EnlaceDatos.Comun.CadenaConexion) > 0 Then
                        rArticulo.Existe = True
                    Else
                        rArticulo.Existe = False
                    End If

                    'Lo marcamos como No Seleccionado para que el usuario los vaya marcando
                    DsArticulosQuabeRa1.Articulos.AddArticulosRow(rArticulo)

                Next
            Next

            ' The message is shown from this worker, and errors are caught here, so
            ' bwCrearArticulos_RunWorkerCompleted receives no error to report.
            MsgBox("Carga Finalizada", MsgBoxStyle.OkOnly, Me.Text)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub

    Private Sub bwCrearArticulos_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bwCrearArticulos.RunWorkerCompleted
        Try

            ' The article grid is shown only now, when it holds the full set of candidates, and
            ' both progress indicators are cleared.
            XtraTabControl1.Visible = True
            lblHojas.Text = String.Empty
            lblLineas.Text = String.Empty
            pbHojas.EditValue = 0
            pbLineas.EditValue = 0

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub

    Private Sub btnTodo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTodo.Click
        Try
            ' Any edit still open in the grid is committed, so a tick being edited is written to
            ' its row before MarcarTodo changes every row.
            dgArticulos.FocusedView.CloseEditor()
            dgArticulos.FocusedView.UpdateCurrentRow()
            DsArticulosQuabeRa1.MarcarTodo(True)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub

    Private Sub btnNada_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNada.Click
        Try
            ' Same commit as in btnTodo_Click, done before every row is unticked.
            dgArticulos.FocusedView.CloseEditor()
            dgArticulos.FocusedView.UpdateCurrentRow()
            DsArticulosQuabeRa1.MarcarTodo(False)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub

    Private Sub gvArticulos_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles gvArticulos.FocusedRowChanged
        Try
            ' The tick column is read-only while the focused article already exists in the
            ' database, so existing codes cannot be ticked for creation from the grid.
            colTempSeleccionado.OptionsColumn.ReadOnly = CType(gvArticulos.GetFocusedDataRow(), dsArticulosQuabeRa.ArticulosRow).Existe
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub

End Class
