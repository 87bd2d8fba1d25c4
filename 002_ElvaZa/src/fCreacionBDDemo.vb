' Fills an empty database with demonstration rows, group by group: FamiliasDS with two
' SubFamilias, 31 ArticulosDS rows each with two TarifasDS prices and an EstadoAlmacenDS entry,
' then FormasPagoDS, ZonaVentasDS, SectoresDS, AgentesDS, ClientesDS, ProveedoresDS, BancosDS,
' CajasDS and VendedoresDS rows. The button starts miBW, whose DoWork handler hands the whole run
' to the form's thread through Invoke, and RunWorkerCompleted reports the outcome. Each group is
' saved before the next begins, so the subfamily ids exist before articles use them and AgentesDS
' is stored before clients take an agent id. The progress bar advances once per created record, 56
' times in a full run.
Option Strict On
Option Explicit On
Option Infer Off

''' <summary>
''' Form that fills an empty database with demonstration data. The work is started through miBW
''' and runs on the form's thread, as it writes to the form's controls.
''' </summary>
Public Class fCreacionBDDemo

    ''' <summary>
    ''' Declared WithEvents so the Handles clauses below bind its DoWork and RunWorkerCompleted
    ''' events. Because RunWorkerAsync is called from the form's thread, BackgroundWorker raises
    ''' RunWorkerCompleted back on that thread, so the completion handler can touch controls
    ''' directly.
    ''' </summary>
    Private WithEvents miBW As New System.ComponentModel.BackgroundWorker

    ''' <summary>
    ''' Starts the run. The worker thread does little itself: it forwards the work to the form's
    ''' thread and waits, so the worker stays busy for the whole data creation.
    ''' </summary>
    Private Sub btnIniciar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIniciar.Click

        Try
            ' RunWorkerAsync throws when the worker is already running, so this check ignores a
            ' click during a run instead of raising. After a failed run IsBusy is False again, and
            ' the still-enabled button starts the whole sequence over from the families.
            If Not miBW.IsBusy Then
                miBW.RunWorkerAsync()
            End If

        Catch ex As Exception
            ' An exception from starting the worker is shown with the form's title. At that point
            ' DoWork has not run, so nothing has been written.
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Runs every creation step in order. It is called first on the worker thread, where
    ''' InvokeRequired is True, and there it calls itself through Invoke. Invoke blocks until the
    ''' call on the form's thread finishes, and then the worker-side call exits. An exception raised
    ''' on the form's thread is carried back through Invoke to the worker, so BackgroundWorker
    ''' reports it in RunWorkerCompleted's e.Error.
    ''' </summary>
    Private Sub miBW_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles miBW.DoWork
        ' The work writes to the form's controls: it runs on the form's thread (Mono's controls fail when touched from another).
        If InvokeRequired Then Invoke(Sub() miBW_DoWork(sender, e)) : Exit Sub
        ' The Try covers every group, and each group is stored by its own call with no rollback
        ' across them. A failure therefore leaves stored whatever groups were saved before it, and
        ' no later group is created.
        Try

            ' Used only to look up the two SubFamilias rows by code after the families are saved.
            Dim miDV As New DataView
            lblProceso.Text = "Creando Familias..."
            Dim miFamiliasDS As New EnlaceDatos.FamiliasDS
            ' NuevaFamilia returns the id of the new family, and both NuevaSubFamilia calls take
            ' it as their parent. The three rows stay in miFamiliasDS until Guardar stores them
            ' together.
            Dim miIDNuevaFamilia As Integer = miFamiliasDS.NuevaFamilia("1", "Familia Genérica")
            ProgressBarControl1.Position += 1
            ' The return value of NuevaSubFamilia is not kept. The ids are read back from the
            ' table after the save instead, matching on the codes "1-1" and "1-2" passed to these
            ' calls.
            miFamiliasDS.NuevaSubFamilia("1-1", "Papelería", miIDNuevaFamilia)
            ProgressBarControl1.Position += 1
            miFamiliasDS.NuevaSubFamilia("1-2", "Material Oficina", miIDNuevaFamilia)
            ProgressBarControl1.Position += 1
            ' Stored before any ArticulosDS row is created, so the subfamily rows are in the
            ' database ahead of the articles that point to them.
            miFamiliasDS.Guardar()

            ' -1 stays when no SubFamilias row carries the expected code. In that case every
            ' article of that group is created with -1 as its subfamily.
            Dim PapeleriaSubfamilia As Integer = -1
            Dim MatOficinaSubfamilia As Integer = -1

            ' The view reads the same SubFamilias table that Guardar just stored, so the ids it
            ' finds are the ones held after the save.
            miDV.Table = miFamiliasDS.SubFamilias
            ' RowFilter uses DataColumn expression syntax, with the code in single quotes as a
            ' string literal. Changing a code passed to NuevaSubFamilia means changing its filter
            ' too, or the lookup finds no row. Example: code "1-1" gives the filter Codigo =
            ' '1-1', and its first match supplies PapeleriaSubfamilia.
            miDV.RowFilter = "Codigo = '1-1'"
            If miDV.Count > 0 Then
                ' The column name comes from the typed table's IDSubFamiliaColumn, so renaming
                ' that column in the dataset carries over here. If the code appears more than
                ' once, only the first matching row is used.
                PapeleriaSubfamilia = CInt(miDV.Item(0).Item(miFamiliasDS.SubFamilias.IDSubFamiliaColumn.ColumnName))
            End If
            ' Setting a new RowFilter on the same view replaces the previous one, so Count and
            ' Item(0) now refer to the "1-2" rows only.
            miDV.RowFilter = "Codigo = '1-2'"
            If miDV.Count > 0 Then
                MatOficinaSubfamilia = CInt(miDV.Item(0).Item(miFamiliasDS.SubFamilias.IDSubFamiliaColumn.ColumnName))
            End If

            ' The three datasets below are filled together in memory for all 31 articles. They are
            ' stored by a single Guardar call once the last article has been added.
            lblProceso.Text = "Creando Artículos, Tarifas y Stock..."
            Dim miArticulosDS As New EnlaceDatos.ArticulosDS
            Dim miTarifasDS As New EnlaceDatos.TarifasDS
            Dim miEstadoAlmacenDS As New EnlaceDatos.EstadoAlmacenDS

            ' Both ids are overwritten for each article. The TarifasDS id is needed only long
            ' enough to find its row and set Precio.
            Dim mi_ID_Articulo As Integer
            Dim mi_ID_Tarifa As Integer

            ' Every article follows the same four steps. Nuevo takes a five-digit code, a name, a
            ' subfamily id and an empty last argument; then come a Distribuidor rate, a
            ' PVP_Recomendado rate, and an EstadoAlmacenDS row with 50 and five empty strings.
            ' Codes run from "00001" to "00031": the first 16 take PapeleriaSubfamilia and the
            ' remaining 15 take MatOficinaSubfamilia. Adding an article means repeating all four
            ' steps plus one progress step.
            mi_ID_Articulo = miArticulosDS.Nuevo("00001", "Paquete Folios 500 ud.", PapeleriaSubfamilia, "")
            ' NuevoArticulo adds a TarifasDS row for the article id and the given EnumTarifas
            ' value. It returns that row's id, which FindByIDTarifa then uses to reach the row.
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.Distribuidor)
            ' FindByIDTarifa looks the row up by its key in memory. The price is only stored when
            ' miArticulosDS.Guardar receives miTarifasDS. Example for "00001": Distribuidor gets
            ' 3.79 here and PVP_Recomendado gets 1.5 on the next rate; the D suffix makes both
            ' literals Decimal.
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 3.79D
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.PVP_Recomendado)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 1.5D
            ' The 50 and the five String.Empty arguments are the same for every article, so each
            ' one starts with identical EstadoAlmacenDS values.
            miEstadoAlmacenDS.Nuevo(mi_ID_Articulo, 50, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty)
            ' One step per article, so the articles account for 31 of the bar's 56 steps.
            ProgressBarControl1.Position += 1
            mi_ID_Articulo = miArticulosDS.Nuevo("00002", "Papel Fotográfico 100 ud.", PapeleriaSubfamilia, "")
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.Distribuidor)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 16.99D
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.PVP_Recomendado)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 8.2D
            miEstadoAlmacenDS.Nuevo(mi_ID_Articulo, 50, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty)
            ProgressBarControl1.Position += 1
            mi_ID_Articulo = miArticulosDS.Nuevo("00003", "Etiquetas para CD/DVD 50 ud.", PapeleriaSubfamilia, "")
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.Distribuidor)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 7.99D
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.PVP_Recomendado)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 4.79D
            miEstadoAlmacenDS.Nuevo(mi_ID_Articulo, 50, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty)
            ProgressBarControl1.Position += 1
            mi_ID_Articulo = miArticulosDS.Nuevo("00004", "Bolsas Acolchadas con Burbujas 95x165 10 ud.", PapeleriaSubfamilia, "")
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.Distribuidor)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 0.99D
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.PVP_Recomendado)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 0.79D
            miEstadoAlmacenDS.Nuevo(mi_ID_Articulo, 50, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty)
            ProgressBarControl1.Position += 1
            mi_ID_Articulo = miArticulosDS.Nuevo("00005", "Bolsas Acolchadas con Burbujas 115x215 10 ud.", PapeleriaSubfamilia, "")
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.Distribuidor)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 1.29D
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.PVP_Recomendado)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 1.09D
            miEstadoAlmacenDS.Nuevo(mi_ID_Articulo, 50, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty)
            ProgressBarControl1.Position += 1
            mi_ID_Articulo = miArticulosDS.Nuevo("00006", "Bolsas Acolchadas con Burbujas 145x215 10 ud.", PapeleriaSubfamilia, "")
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.Distribuidor)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 1.39D
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.PVP_Recomendado)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 1.19D
            miEstadoAlmacenDS.Nuevo(mi_ID_Articulo, 50, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty)
            ProgressBarControl1.Position += 1
            mi_ID_Articulo = miArticulosDS.Nuevo("00007", "Sobres Económicos 120x176 500 ud.", PapeleriaSubfamilia, "")
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.Distribuidor)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 7.29D
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.PVP_Recomendado)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 4.79D
            miEstadoAlmacenDS.Nuevo(mi_ID_Articulo, 50, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty)
            ProgressBarControl1.Position += 1
            mi_ID_Articulo = miArticulosDS.Nuevo("00008", "Sobres Económicos 115x225 500 ud.", PapeleriaSubfamilia, "")
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.Distribuidor)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 7.49D
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.PVP_Recomendado)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 4.99D
            miEstadoAlmacenDS.Nuevo(mi_ID_Articulo, 50, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty)
            ProgressBarControl1.Position += 1
            mi_ID_Articulo = miArticulosDS.Nuevo("00009", "Agenda Pekín", PapeleriaSubfamilia, "")
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.Distribuidor)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 4.99D
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.PVP_Recomendado)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 2.1D
            miEstadoAlmacenDS.Nuevo(mi_ID_Articulo, 50, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty)
            ProgressBarControl1.Position += 1
            mi_ID_Articulo = miArticulosDS.Nuevo("00010", "Agenda Sintex DP", PapeleriaSubfamilia, "")
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.Distribuidor)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 2.79D
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.PVP_Recomendado)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 1.8D
            miEstadoAlmacenDS.Nuevo(mi_ID_Articulo, 50, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty)
            ProgressBarControl1.Position += 1
            mi_ID_Articulo = miArticulosDS.Nuevo("00011", "Bolígrafo Bic Cristal", PapeleriaSubfamilia, "")
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.Distribuidor)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 0.13D
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.PVP_Recomendado)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 0.08D
            miEstadoAlmacenDS.Nuevo(mi_ID_Articulo, 50, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty)
            ProgressBarControl1.Position += 1
            mi_ID_Articulo = miArticulosDS.Nuevo("00012", "Bolígrafo Bic Cristal Fino", PapeleriaSubfamilia, "")
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.Distribuidor)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 0.22D
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.PVP_Recomendado)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 0.16D
            miEstadoAlmacenDS.Nuevo(mi_ID_Articulo, 50, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty)
            ProgressBarControl1.Position += 1
            mi_ID_Articulo = miArticulosDS.Nuevo("00013", "Bolígrafo Bic Cristal Largo", PapeleriaSubfamilia, "")
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.Distribuidor)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 0.22D
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.PVP_Recomendado)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 0.16D
            miEstadoAlmacenDS.Nuevo(mi_ID_Articulo, 50, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty)
            ProgressBarControl1.Position += 1
            mi_ID_Articulo = miArticulosDS.Nuevo("00014", "Bolígrafo Milan Retractil", PapeleriaSubfamilia, "")
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.Distribuidor)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 0.29D
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.PVP_Recomendado)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 0.18D
            miEstadoAlmacenDS.Nuevo(mi_ID_Articulo, 50, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty)
            ProgressBarControl1.Position += 1
            mi_ID_Articulo = miArticulosDS.Nuevo("00015", "Corrector Pritt Micro Rolli", PapeleriaSubfamilia, "")
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.Distribuidor)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 1.41D
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.PVP_Recomendado)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 1.01D
            miEstadoAlmacenDS.Nuevo(mi_ID_Articulo, 50, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty)
            ProgressBarControl1.Position += 1
            mi_ID_Articulo = miArticulosDS.Nuevo("00016", "Corrector Tipp-Ex Pocket Mouse", PapeleriaSubfamilia, "")
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.Distribuidor)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 2.79D
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.PVP_Recomendado)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 2.05D
            miEstadoAlmacenDS.Nuevo(mi_ID_Articulo, 50, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty)
            ProgressBarControl1.Position += 1
            ' From here on, the articles take MatOficinaSubfamilia, the id read back for code
            ' "1-2".
            mi_ID_Articulo = miArticulosDS.Nuevo("00017", "Grapadora Petrus 226", MatOficinaSubfamilia, "")
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.Distribuidor)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 15.99D
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.PVP_Recomendado)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 12.5D
            miEstadoAlmacenDS.Nuevo(mi_ID_Articulo, 50, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty)
            ProgressBarControl1.Position += 1
            mi_ID_Articulo = miArticulosDS.Nuevo("00018", "Grapadora Petrus 52", MatOficinaSubfamilia, "")
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.Distribuidor)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 3.49D
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.PVP_Recomendado)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 2.8D
            miEstadoAlmacenDS.Nuevo(mi_ID_Articulo, 50, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty)
            ProgressBarControl1.Position += 1
            mi_ID_Articulo = miArticulosDS.Nuevo("00019", "Perforadora FC20", MatOficinaSubfamilia, "")
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.Distribuidor)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 4.99D
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.PVP_Recomendado)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 4.05D
            miEstadoAlmacenDS.Nuevo(mi_ID_Articulo, 50, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty)
            ProgressBarControl1.Position += 1
            mi_ID_Articulo = miArticulosDS.Nuevo("00020", "Sobre de Polipropileno con Fuelle ", MatOficinaSubfamilia, "")
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.Distribuidor)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 2.99D
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.PVP_Recomendado)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 2.1D
            miEstadoAlmacenDS.Nuevo(mi_ID_Articulo, 50, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty)
            ProgressBarControl1.Position += 1
            mi_ID_Articulo = miArticulosDS.Nuevo("00021", "Dossier Pinza Lateral Prestige", MatOficinaSubfamilia, "")
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.Distribuidor)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 0.79D
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.PVP_Recomendado)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 0.52D
            miEstadoAlmacenDS.Nuevo(mi_ID_Articulo, 50, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty)
            ProgressBarControl1.Position += 1
            mi_ID_Articulo = miArticulosDS.Nuevo("00022", "Destructora Fellowes P20", MatOficinaSubfamilia, "")
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.Distribuidor)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 22.99D
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.PVP_Recomendado)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 15.15D
            miEstadoAlmacenDS.Nuevo(mi_ID_Articulo, 50, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty)
            ProgressBarControl1.Position += 1
            mi_ID_Articulo = miArticulosDS.Nuevo("00023", "Destructora Fellowes P48c", MatOficinaSubfamilia, "")
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.Distribuidor)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 64.99D
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.PVP_Recomendado)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 51.25D
            miEstadoAlmacenDS.Nuevo(mi_ID_Articulo, 50, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty)
            ProgressBarControl1.Position += 1
            mi_ID_Articulo = miArticulosDS.Nuevo("00024", "Verbatim CD-R Bobina 25 ud.", MatOficinaSubfamilia, "")
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.Distribuidor)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 11.99D
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.PVP_Recomendado)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 8.99D
            miEstadoAlmacenDS.Nuevo(mi_ID_Articulo, 50, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty)
            ProgressBarControl1.Position += 1
            mi_ID_Articulo = miArticulosDS.Nuevo("00025", "Verbatim CD-R Bobina 50 ud.", MatOficinaSubfamilia, "")
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.Distribuidor)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 23.99D
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.PVP_Recomendado)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 16.1D
            miEstadoAlmacenDS.Nuevo(mi_ID_Articulo, 50, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty)
            ProgressBarControl1.Position += 1
            mi_ID_Articulo = miArticulosDS.Nuevo("00026", "Verbatim DVD+R Bobina 25 ud.", MatOficinaSubfamilia, "")
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.Distribuidor)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 24.99D
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.PVP_Recomendado)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 15.6D
            miEstadoAlmacenDS.Nuevo(mi_ID_Articulo, 50, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty)
            ProgressBarControl1.Position += 1
            mi_ID_Articulo = miArticulosDS.Nuevo("00027", "Verbatim DVD+R Bobina 50 ud.", MatOficinaSubfamilia, "")
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.Distribuidor)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 36.8D
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.PVP_Recomendado)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 22.3D
            miEstadoAlmacenDS.Nuevo(mi_ID_Articulo, 50, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty)
            ProgressBarControl1.Position += 1
            mi_ID_Articulo = miArticulosDS.Nuevo("00028", "Sony Memory Stick Pro 2Gb", MatOficinaSubfamilia, "")
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.Distribuidor)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 15.99D
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.PVP_Recomendado)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 8.95D
            miEstadoAlmacenDS.Nuevo(mi_ID_Articulo, 50, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty)
            ProgressBarControl1.Position += 1
            mi_ID_Articulo = miArticulosDS.Nuevo("00029", "Sony Memory Stick Pro 4Gb", MatOficinaSubfamilia, "")
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.Distribuidor)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 22.99D
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.PVP_Recomendado)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 9.95D
            miEstadoAlmacenDS.Nuevo(mi_ID_Articulo, 50, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty)
            ProgressBarControl1.Position += 1
            mi_ID_Articulo = miArticulosDS.Nuevo("00030", "Sandisk Compact Flash 2Gb", MatOficinaSubfamilia, "")
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.Distribuidor)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 15.99D
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.PVP_Recomendado)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 8.95D
            miEstadoAlmacenDS.Nuevo(mi_ID_Articulo, 50, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty)
            ProgressBarControl1.Position += 1
            mi_ID_Articulo = miArticulosDS.Nuevo("00031", "Sandisk Compact Flash 4Gb", MatOficinaSubfamilia, "")
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.Distribuidor)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 21.99D
            mi_ID_Tarifa = miTarifasDS.NuevoArticulo(mi_ID_Articulo, EnlaceDatos.EnumTarifas.PVP_Recomendado)
            miTarifasDS.Tarifas.FindByIDTarifa(mi_ID_Tarifa).Precio = 9.5D
            miEstadoAlmacenDS.Nuevo(mi_ID_Articulo, 50, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty)
            ProgressBarControl1.Position += 1

            ' The EstadoAlmacenDS and TarifasDS rows refer to ids returned by miArticulosDS.Nuevo,
            ' and they are passed into this call. It is the only save for all three datasets in
            ' this run. After it, the bar stands at 34 steps.
            miArticulosDS.Guardar(miEstadoAlmacenDS, miTarifasDS)

            ' Each FormasPagoDS row is created by Nuevo, which takes no arguments, and is then
            ' filled field by field through the row found by the returned id.
            lblProceso.Text = "Creando Formas de Pago..."
            Dim miFPDS As New EnlaceDatos.FormasPagoDS
            Dim miIDNuevaFP As Integer

            miIDNuevaFP = miFPDS.Nuevo()
            ' The With block holds the row returned by FindByIDFormaPago. If no row has that id,
            ' the first member access raises, and the run ends through the Catch below.
            With miFPDS.Formas_Pago.FindByIDFormaPago(miIDNuevaFP)
                .Descripcion = "Giro 15-30"
                .ACartera = True
                ' DiasPrimerVto 15 plus DiasEntreVto 15 gives 15 and 30 for the two NumeroEfectos,
                ' the figures in the description. Porcentaje1Vto is 50 for the first of the two.
                .DiasEntreVto = 15
                .DiasPrimerVto = 15
                .FormaEfectoID = EnlaceDatos.FormasPagoDS.EnumFormasPagoEfectos.Giros
                .NumeroEfectos = 2
                .Porcentaje1Vto = 50
                .TipoEfectoID = EnlaceDatos.EnumTipoEfecto.Cliente
            End With
            ProgressBarControl1.Position += 1
            miIDNuevaFP = miFPDS.Nuevo()
            With miFPDS.Formas_Pago.FindByIDFormaPago(miIDNuevaFP)
                ' Same shape as the first row with 30-day values: 30 for the first effect and 30
                ' more for the second, matching "30-60".
                .Descripcion = "Giro 30-60"
                .ACartera = True
                .DiasEntreVto = 30
                .DiasPrimerVto = 30
                .FormaEfectoID = EnlaceDatos.FormasPagoDS.EnumFormasPagoEfectos.Giros
                .NumeroEfectos = 2
                .Porcentaje1Vto = 50
                .TipoEfectoID = EnlaceDatos.EnumTipoEfecto.Cliente
            End With
            ProgressBarControl1.Position += 1
            miIDNuevaFP = miFPDS.Nuevo()
            With miFPDS.Formas_Pago.FindByIDFormaPago(miIDNuevaFP)
                .Descripcion = "Giro 30-60-90"
                .ACartera = True
                .DiasEntreVto = 30
                .DiasPrimerVto = 30
                .FormaEfectoID = EnlaceDatos.FormasPagoDS.EnumFormasPagoEfectos.Giros
                ' Three effects with 30-day spacing give 30, 60 and 90, the figures in this
                ' description.
                .NumeroEfectos = 3
                .Porcentaje1Vto = 33
                .TipoEfectoID = EnlaceDatos.EnumTipoEfecto.Cliente
            End With
            ProgressBarControl1.Position += 1
            miIDNuevaFP = miFPDS.Nuevo()
            With miFPDS.Formas_Pago.FindByIDFormaPago(miIDNuevaFP)
                ' Unlike the three Giros rows, DiasEntreVto and DiasPrimerVto are not set here, so
                ' this row keeps whatever values Nuevo gave them. Its single effect carries
                ' Porcentaje1Vto 100.
                .Descripcion = "Cheque"
                .ACartera = True
                .FormaEfectoID = EnlaceDatos.FormasPagoDS.EnumFormasPagoEfectos.Cheque
                .NumeroEfectos = 1
                .Porcentaje1Vto = 100
                .TipoEfectoID = EnlaceDatos.EnumTipoEfecto.Cliente
            End With
            ProgressBarControl1.Position += 1
            ' All four rows are stored in one call, after which the bar has advanced 38 steps.
            miFPDS.Guardar()

            ' ZonaVentasDS, SectoresDS, AgentesDS and VendedoresDS take only a text in Nuevo. They
            ' are stored with ActualizarMantenimiento instead of Guardar.
            lblProceso.Text = "Creando Zonas de Venta..."
            Dim miZVDS As New EnlaceDatos.ZonaVentasDS
            miZVDS.Nuevo("Centro")
            ProgressBarControl1.Position += 1
            miZVDS.Nuevo("Periferia")
            ProgressBarControl1.Position += 1
            ' Stores the two rows; the bar now stands at 40 steps.
            miZVDS.ActualizarMantenimiento()

            lblProceso.Text = "Creando Sectores..."
            Dim miSECTDS As New EnlaceDatos.SectoresDS
            miSECTDS.Nuevo("Oficinas")
            ProgressBarControl1.Position += 1
            miSECTDS.Nuevo("Venta Web")
            ProgressBarControl1.Position += 1
            miSECTDS.Nuevo("Minoristas")
            ProgressBarControl1.Position += 1
            ' Stores three rows, bringing the count to 43.
            miSECTDS.ActualizarMantenimiento()

            ' Created and stored before any client, because three of the clients read an agent id
            ' from miAgentesDS.Agentes.
            lblProceso.Text = "Creando Agentes..."
            Dim miAgentesDS As New EnlaceDatos.AgentesDS
            miAgentesDS.Nuevo("Javier Perez")
            ProgressBarControl1.Position += 1
            miAgentesDS.Nuevo("Manuel Martinez")
            ProgressBarControl1.Position += 1
            miAgentesDS.Nuevo("Sandra María")
            ProgressBarControl1.Position += 1
            ' After this call, Agentes.Item(0) is whatever row comes first in that table. The
            ' clients below take it as AgenteID. The bar stands at 46.
            miAgentesDS.ActualizarMantenimiento()

            ' Each client takes two rows. Nuevo creates the Clientes row, and NuevaDireccion adds
            ' a Clientes_Direcciones row linked to that client id. NombreComercial, RazonSocial,
            ' CIF and AgenteID go on the client row; the address and contact fields go on the
            ' address row.
            lblProceso.Text = "Creando Clientes..."
            Dim miClientesDS As New EnlaceDatos.ClientesDS
            Dim miIDNuevoCliente As Integer
            Dim miIDNuevaDireccion As Integer
            miIDNuevoCliente = miClientesDS.Nuevo()
            miIDNuevaDireccion = miClientesDS.NuevaDireccion(miIDNuevoCliente)
            ' Inside the With, only the members written with a leading dot go to the client row.
            ' The address assignments reach their row through FindByIDClienteDireccion on each
            ' line, using the id NuevaDireccion returned.
            With miClientesDS.Clientes.FindByIDCliente(miIDNuevoCliente)
                .NombreComercial = "Papelería Centro"
                .RazonSocial = "Papelería Centro S.L."
                miClientesDS.Clientes_Direcciones.FindByIDClienteDireccion(miIDNuevaDireccion).Direccion = "PLAZA MAYOR, 1"
                miClientesDS.Clientes_Direcciones.FindByIDClienteDireccion(miIDNuevaDireccion).Poblacion = "Torrejón de Ardoz"
                miClientesDS.Clientes_Direcciones.FindByIDClienteDireccion(miIDNuevaDireccion).Provincia = "Madrid"
                miClientesDS.Clientes_Direcciones.FindByIDClienteDireccion(miIDNuevaDireccion).Pais = "España"
                miClientesDS.Clientes_Direcciones.FindByIDClienteDireccion(miIDNuevaDireccion).CodPostal = "28850"
                .CIF = "123456789X"
                miClientesDS.Clientes_Direcciones.FindByIDClienteDireccion(miIDNuevaDireccion).EMail = "info@empresa.example"
                miClientesDS.Clientes_Direcciones.FindByIDClienteDireccion(miIDNuevaDireccion).Web = "www.producto.example"
                miClientesDS.Clientes_Direcciones.FindByIDClienteDireccion(miIDNuevaDireccion).Telefono1 = "900000001"
                miClientesDS.Clientes_Direcciones.FindByIDClienteDireccion(miIDNuevaDireccion).Fax = "900000002"
                ' Only the first, third and fifth clients receive an AgenteID. The second and
                ' fourth keep the value Nuevo left.
                .AgenteID = miAgentesDS.Agentes.Item(0).IDAgente
            End With
            ProgressBarControl1.Position += 1
            miIDNuevoCliente = miClientesDS.Nuevo()
            miIDNuevaDireccion = miClientesDS.NuevaDireccion(miIDNuevoCliente)
            With miClientesDS.Clientes.FindByIDCliente(miIDNuevoCliente)
                .NombreComercial = "Oficinas Levante"
                .RazonSocial = "Oficinas Levante S.L."
                miClientesDS.Clientes_Direcciones.FindByIDClienteDireccion(miIDNuevaDireccion).Direccion = "C/ Mayor, 2"
                miClientesDS.Clientes_Direcciones.FindByIDClienteDireccion(miIDNuevaDireccion).Poblacion = "Alicante"
                miClientesDS.Clientes_Direcciones.FindByIDClienteDireccion(miIDNuevaDireccion).Provincia = "Alicante"
                miClientesDS.Clientes_Direcciones.FindByIDClienteDireccion(miIDNuevaDireccion).Pais = "España"
                miClientesDS.Clientes_Direcciones.FindByIDClienteDireccion(miIDNuevaDireccion).CodPostal = "03005"
                .CIF = "123456789X"
                miClientesDS.Clientes_Direcciones.FindByIDClienteDireccion(miIDNuevaDireccion).EMail = "info@empresa.example"
                miClientesDS.Clientes_Direcciones.FindByIDClienteDireccion(miIDNuevaDireccion).Web = "www.producto.example"
                miClientesDS.Clientes_Direcciones.FindByIDClienteDireccion(miIDNuevaDireccion).Telefono1 = "900000001"
                miClientesDS.Clientes_Direcciones.FindByIDClienteDireccion(miIDNuevaDireccion).Fax = "900000002"
            End With
            ProgressBarControl1.Position += 1
            miIDNuevoCliente = miClientesDS.Nuevo()
            miIDNuevaDireccion = miClientesDS.NuevaDireccion(miIDNuevoCliente)
            With miClientesDS.Clientes.FindByIDCliente(miIDNuevoCliente)
                .NombreComercial = "Distribuciones Costa"
                .RazonSocial = "Distribuciones Costa, S.L."
                miClientesDS.Clientes_Direcciones.FindByIDClienteDireccion(miIDNuevaDireccion).Direccion = "Avda de la Paz, 2"
                miClientesDS.Clientes_Direcciones.FindByIDClienteDireccion(miIDNuevaDireccion).Poblacion = "Altura"
                miClientesDS.Clientes_Direcciones.FindByIDClienteDireccion(miIDNuevaDireccion).Provincia = "Castellon"
                miClientesDS.Clientes_Direcciones.FindByIDClienteDireccion(miIDNuevaDireccion).Pais = "España"
                miClientesDS.Clientes_Direcciones.FindByIDClienteDireccion(miIDNuevaDireccion).CodPostal = "12410"
                .CIF = "123456789X"
                miClientesDS.Clientes_Direcciones.FindByIDClienteDireccion(miIDNuevaDireccion).EMail = "info@empresa.example"
                miClientesDS.Clientes_Direcciones.FindByIDClienteDireccion(miIDNuevaDireccion).Web = "www.producto.example"
                miClientesDS.Clientes_Direcciones.FindByIDClienteDireccion(miIDNuevaDireccion).Telefono1 = "900000001"
                miClientesDS.Clientes_Direcciones.FindByIDClienteDireccion(miIDNuevaDireccion).Fax = "900000002"
                .AgenteID = miAgentesDS.Agentes.Item(0).IDAgente
            End With
            ProgressBarControl1.Position += 1
            miIDNuevoCliente = miClientesDS.Nuevo()
            miIDNuevaDireccion = miClientesDS.NuevaDireccion(miIDNuevoCliente)
            With miClientesDS.Clientes.FindByIDCliente(miIDNuevoCliente)
                .NombreComercial = "Copias Norte"
                .RazonSocial = "Copias Norte S.L."
                miClientesDS.Clientes_Direcciones.FindByIDClienteDireccion(miIDNuevaDireccion).Direccion = "C/ Mayor, 10"
                miClientesDS.Clientes_Direcciones.FindByIDClienteDireccion(miIDNuevaDireccion).Poblacion = "Cornella de Llobregat "
                miClientesDS.Clientes_Direcciones.FindByIDClienteDireccion(miIDNuevaDireccion).Provincia = "Barcelona"
                miClientesDS.Clientes_Direcciones.FindByIDClienteDireccion(miIDNuevaDireccion).Pais = "España"
                miClientesDS.Clientes_Direcciones.FindByIDClienteDireccion(miIDNuevaDireccion).CodPostal = "08940"
                .CIF = "123456789X"
                miClientesDS.Clientes_Direcciones.FindByIDClienteDireccion(miIDNuevaDireccion).EMail = "info@empresa.example"
                miClientesDS.Clientes_Direcciones.FindByIDClienteDireccion(miIDNuevaDireccion).Web = "www.producto.example"
                miClientesDS.Clientes_Direcciones.FindByIDClienteDireccion(miIDNuevaDireccion).Telefono1 = "900000001"
                miClientesDS.Clientes_Direcciones.FindByIDClienteDireccion(miIDNuevaDireccion).Fax = "900000002"
            End With
            ProgressBarControl1.Position += 1
            miIDNuevoCliente = miClientesDS.Nuevo()
            miIDNuevaDireccion = miClientesDS.NuevaDireccion(miIDNuevoCliente)
            With miClientesDS.Clientes.FindByIDCliente(miIDNuevoCliente)
                .NombreComercial = "Suministros Sur"
                .RazonSocial = "Suministros Sur S.L."
                miClientesDS.Clientes_Direcciones.FindByIDClienteDireccion(miIDNuevaDireccion).Direccion = "Pol. Industrial. Avda Principal, 5 Of. nº1"
                miClientesDS.Clientes_Direcciones.FindByIDClienteDireccion(miIDNuevaDireccion).Poblacion = "Málaga"
                miClientesDS.Clientes_Direcciones.FindByIDClienteDireccion(miIDNuevaDireccion).Provincia = "Málaga"
                miClientesDS.Clientes_Direcciones.FindByIDClienteDireccion(miIDNuevaDireccion).Pais = "España"
                miClientesDS.Clientes_Direcciones.FindByIDClienteDireccion(miIDNuevaDireccion).CodPostal = "29006"
                .CIF = "123456789X"
                miClientesDS.Clientes_Direcciones.FindByIDClienteDireccion(miIDNuevaDireccion).EMail = "info@empresa.example"
                miClientesDS.Clientes_Direcciones.FindByIDClienteDireccion(miIDNuevaDireccion).Web = "www.producto.example"
                miClientesDS.Clientes_Direcciones.FindByIDClienteDireccion(miIDNuevaDireccion).Telefono1 = "900000001"
                miClientesDS.Clientes_Direcciones.FindByIDClienteDireccion(miIDNuevaDireccion).Fax = "900000002"
                .AgenteID = miAgentesDS.Agentes.Item(0).IDAgente
            End With
            ProgressBarControl1.Position += 1
            ' The five clients and their address rows are stored in one call, and the bar stands
            ' at 51.
            miClientesDS.Guardar()

            ' Unlike ClientesDS, ProveedoresDS keeps the address and contact fields on the
            ' Proveedores row itself. There is no separate address row or id; Nuevo returns the id
            ' that FindByIDProveedor uses.
            lblProceso.Text = "Creando Proveedores..."
            Dim miProvDS As New EnlaceDatos.ProveedoresDS
            Dim miIDNuevoProveedor As Integer
            miIDNuevoProveedor = miProvDS.Nuevo()
            With miProvDS.Proveedores.FindByIDProveedor(miIDNuevoProveedor)
                .NombreComercial = "Bruneau J.M."
                .RazonSocial = "J.M. Bruneau España S.A."
                .Direccion = "c/ Barguedá"
                .Poblacion = "El Prat de Llobregat"
                .Provincia = "Barcelona"
                .CodPostal = "08820"
                .CIF = "123456789X"
                .EMail = "info@empresa.example"
                .Web = "www.producto.example"
                .Telefono1 = "900000001"
                .Fax = "900000002"
            End With
            ProgressBarControl1.Position += 1
            miIDNuevoProveedor = miProvDS.Nuevo()
            With miProvDS.Proveedores.FindByIDProveedor(miIDNuevoProveedor)
                .NombreComercial = "Alfacent"
                .RazonSocial = "Distribuidores Alfacent S.A."
                .Direccion = "Avd. Real de Pinto, 87, M1, Nave A"
                .Poblacion = "Madrid"
                .Provincia = "Madrid"
                .CodPostal = "28021"
                .CIF = "123456789X"
                .EMail = "info@empresa.example"
                .Web = "www.producto.example"
                .Telefono1 = "900000001"
                .Fax = "900000002"
            End With
            ProgressBarControl1.Position += 1
            ' Both rows are stored together, for 53 steps so far.
            miProvDS.Guardar()

            lblProceso.Text = "Creando Bancos..."
            Dim miBcosDS As New EnlaceDatos.BancosDS
            Dim mi_ID_NuevoBco As Integer
            ' Follows the same pattern as the other datasets. Nuevo returns the id, FindByIDBanco
            ' gives the row, and the fields are set on it before Guardar. CuentaBancaria is held
            ' as a 20-character string.
            mi_ID_NuevoBco = miBcosDS.Nuevo()
            With miBcosDS.Bancos.FindByIDBanco(mi_ID_NuevoBco)
                .CIF = "123456789X"
                .CodPostal = "50018"
                .CodSufijo = "001"
                .CuentaBancaria = "12341234121234567890"
                .Direccion = "C/La Rosa 21"
                .Fax = "900000002"
                .Nombre = "Iber Caja"
                .Pais = "España"
                .Poblacion = "Zaragoza"
                .Provincia = "Zaragoza"
                .Telefono = "900000001"
            End With
            ProgressBarControl1.Position += 1
            ' Stores the single row, for 54 steps.
            miBcosDS.Guardar()

            lblProceso.Text = "Creando Cajas..."
            Dim miCajasDS As New EnlaceDatos.CajasDS
            ' One row is created from the text "1" through Nuevo and stored by Guardar, for 55
            ' steps.
            miCajasDS.Nuevo("1")
            ProgressBarControl1.Position += 1
            miCajasDS.Guardar()

            ' The last group is stored with ActualizarMantenimiento, like the ZonaVentasDS,
            ' SectoresDS and AgentesDS groups, and it brings the bar to 56.
            lblProceso.Text = "Creando Vendedores..."
            Dim miVendDS As New EnlaceDatos.VendedoresDS
            miVendDS.Nuevo("María Luisa")
            ProgressBarControl1.Position += 1
            miVendDS.ActualizarMantenimiento()

            ' Reached only when every group above has been stored.
            lblProceso.Text = "Creación Finalizada"

        Catch ex As Exception
            ' Sends the exception out of the call on the form's thread, through Invoke, to the
            ' worker. There BackgroundWorker catches it and passes it to RunWorkerCompleted as
            ' e.Error.
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' Raised on the form's thread once DoWork has returned on the worker, either normally or with
    ''' an exception captured in e.Error.
    ''' </summary>
    Private Sub miBW_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles miBW.RunWorkerCompleted

        Try
            ' On error, the message is shown and the form stays open. The progress bar and label
            ' keep the state they had when the run stopped.
            ' The work runs through Invoke, which can wrap its error (Mono's does): the error shown
            ' is the work's own.
            If e.Error IsNot Nothing Then
                MsgBox(e.Error.GetBaseException(), Me.Text)
                Exit Sub
            End If

            ' Reached only after a full run. The message is modal, so the form closes only after
            ' the user dismisses it.
            MsgBox("Base de datos de ejemplo, creada correctamente.", MsgBoxStyle.OkOnly, Me.Text)
            ' Disabled before closing so this form instance cannot start another run.
            btnIniciar.Enabled = False
            Me.Close()

        Catch ex As Exception
            ' Errors raised while showing the message or closing the form are reported in the same
            ' way as the others in this form.
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Runs once when the form loads, before any click can start the worker.
    ''' </summary>
    Private Sub fCreacionBDDemo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' CheckForIllegalCrossThreadCalls is a Shared property of Control. Setting it here turns
        ' the check off for every control in the process from then on, not only for this form.
        ' DoWork still moves its control updates onto the form's thread through Invoke.
        Try
            'Se evita el error de comunicación entre threads
            System.Windows.Forms.Control.CheckForIllegalCrossThreadCalls = False
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub
End Class
