Imports EnlaceDatos
Imports DevExpress.Utils

Partial Public Class fTarifas
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Funciones Generales "

    ''' <summary>
    ''' Save button handler. The more specific DBConcurrencyException clause must stay above the
    ''' general Exception clause, because VB tests Catch clauses in order and the general one would
    ''' otherwise take it. On OK, Cargar replaces what is on screen, including the edits that failed
    ''' to save. On Cancel, those edits stay in memory so the user can look at them or try again.
    ''' </summary>
    Private Sub tsbGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbGrabar.Click
        Try
            Guardar()

        Catch ex As DBConcurrencyException
            If MsgBox("Los datos en pantalla han sido modificados por otro usuario, o por otro proceso." + vbCrLf + " ¿Desea volver a cargar los datos?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                TarifasDS1.Cargar()
            End If

        Catch ex As Exception
            ' Any other failure from Guardar, including one from TerminaEdicion, ends up here and
            ' is shown to the user instead of leaving the handler.
            Comun.MsgBox(ex, Me.Text)

        End Try
    End Sub

    ''' <summary>
    ''' Cancel has no undo of its own: discarding changes means reloading TarifasDS1 with Cargar,
    ''' and only after the user confirms. If the reload fails, the error is shown through
    ''' Comun.MsgBox.
    ''' </summary>
    Private Sub tsbCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbCancelar.Click
        Try
            If MsgBox("Los datos en pantalla se limpiarán. ¿Desea continuar?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                TarifasDS1.Cargar()
            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)

        End Try
    End Sub

    ''' <summary>
    ''' TerminaEdicion runs before TarifasDS1.Guardar so that whatever it completes is part of what
    ''' gets saved. The success message appears only if both calls return without throwing. Every
    ''' exception is rethrown to tsbGrabar_Click, which separates concurrency conflicts from other
    ''' errors.
    ''' </summary>
    Private Sub Guardar()
        Try
            TerminaEdicion()

            TarifasDS1.Guardar()

            MsgBox("Grabación Realizada Correctamente.", MsgBoxStyle.OkOnly, Me.Text)

        Catch ex As Exception
            'Propagamos la Excepción
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' Sets the precision of the three price fields from Comun.DameNumDecimales. Both the grid
    ''' column's DisplayFormat and the editor's EditFormat are set, so viewing and editing show the
    ''' same number of decimals. Only 2 and 4 are handled; any other value matches no Case and
    ''' leaves the formats unchanged.
    ''' </summary>
    Private Sub CargaDecimales()
        Try
            Select Case EnlaceDatos.Comun.DameNumDecimales
                ' With 2 decimals, a price of 12.5 displays as 12.50 and 3.14159 as 3.14.
                Case 2
                    colZonasVentaPrecio.DisplayFormat.FormatType = FormatType.Numeric
                    colZonasVentaPrecio.DisplayFormat.FormatString = "0.00"
                    Me.txtZonasVentaPrecio.EditFormat.FormatType = FormatType.Numeric
                    Me.txtZonasVentaPrecio.EditFormat.FormatString = "0.00"

                    colSectoresCompraPrecio.DisplayFormat.FormatType = FormatType.Numeric
                    colSectoresCompraPrecio.DisplayFormat.FormatString = "0.00"
                    Me.txtSectoresCompraPrecio.EditFormat.FormatType = FormatType.Numeric
                    Me.txtSectoresCompraPrecio.EditFormat.FormatString = "0.00"

                    colSectoresVentaPrecio.DisplayFormat.FormatType = FormatType.Numeric
                    colSectoresVentaPrecio.DisplayFormat.FormatString = "0.00"
                    Me.txtSectoresVentaPrecio.EditFormat.FormatType = FormatType.Numeric
                    Me.txtSectoresVentaPrecio.EditFormat.FormatString = "0.00"

                ' With 4 decimals, "0.0000" pads and rounds to four places, so 12.5 shows as
                ' 12.5000 and 3.14159 as 3.1416.
                Case 4
                    colZonasVentaPrecio.DisplayFormat.FormatType = FormatType.Numeric
                    colZonasVentaPrecio.DisplayFormat.FormatString = "0.0000"
                    Me.txtZonasVentaPrecio.EditFormat.FormatType = FormatType.Numeric
                    Me.txtZonasVentaPrecio.EditFormat.FormatString = "0.0000"

                    colSectoresCompraPrecio.DisplayFormat.FormatType = FormatType.Numeric
                    colSectoresCompraPrecio.DisplayFormat.FormatString = "0.0000"
                    Me.txtSectoresCompraPrecio.EditFormat.FormatType = FormatType.Numeric
                    Me.txtSectoresCompraPrecio.EditFormat.FormatString = "0.0000"

                    colSectoresVentaPrecio.DisplayFormat.FormatType = FormatType.Numeric
                    colSectoresVentaPrecio.DisplayFormat.FormatString = "0.0000"
                    Me.txtSectoresVentaPrecio.EditFormat.FormatType = FormatType.Numeric
                    Me.txtSectoresVentaPrecio.EditFormat.FormatString = "0.0000"

            End Select

        Catch ex As Exception
            'Propagamos la Excepción
            Throw ex
        End Try

    End Sub

#End Region

    ''' <summary>
    ''' TablaMantenimiento is set to the Familias table before CargarMantenimiento, so the picker
    ''' works on that table. The subfamily handlers skip this assignment and use FamiliasDS with its
    ''' default table. If nothing is chosen, Count is 0 and no tariff row is added.
    ''' </summary>
    Private Sub btnFamiliasCompraAñadir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFamiliasCompraAñadir.Click
        Try
            Dim ds As New FamiliasDS()
            ds.TablaMantenimiento = ds.Familias
            ds.CargarMantenimiento()
            Dim alSeleccionados As ArrayList
            alSeleccionados = Comun.AbrirMantenimiento(ds, Me.Text, False, False)
            ' If the picker returns several selections, only the first is used.
            If alSeleccionados.Count > 0 Then
                'Nueva Familia Compra
                Me.TarifasDS1.NuevaFamilia(alSeleccionados(0), 1)
            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)

        End Try
    End Sub

    ''' <summary>
    ''' The Count check keeps Current from being read on an empty list. Current is typed as Object,
    ''' so .row is resolved late-bound at run time and cast to TarifasRow to get the IDTarifa that
    ''' EliminarTarifa needs.
    ''' </summary>
    Private Sub btnFamiliasCompraEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFamiliasCompraEliminar.Click
        Try
            If Me.bsFamiliasCompra.Count > 0 Then

                'Eliminamos el registro
                Me.TarifasDS1.EliminarTarifa(CType(bsFamiliasCompra.Current.row, TarifasDS.TarifasRow).IDTarifa)

            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)

        End Try
    End Sub

    ''' <summary>
    ''' Same flow as the Compra family button, except NuevaFamilia receives 2.
    ''' </summary>
    Private Sub btnFamiliasVentaAñadir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFamiliasVentaAñadir.Click
        Try
            Dim ds As New FamiliasDS()
            ds.TablaMantenimiento = ds.Familias
            ds.CargarMantenimiento()
            Dim alSeleccionados As ArrayList
            alSeleccionados = Comun.AbrirMantenimiento(ds, Me.Text, False, False)
            If alSeleccionados.Count > 0 Then
                'Nueva Familia Venta
                Me.TarifasDS1.NuevaFamilia(alSeleccionados(0), 2)
            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)

        End Try

    End Sub

    ''' <summary>
    ''' This delete handler has no Try block, so an exception from EliminarTarifa leaves the event
    ''' handler instead of going through Comun.MsgBox as in the other delete handlers.
    ''' </summary>
    Private Sub btnFamiliasVentaEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFamiliasVentaEliminar.Click
        If Me.bsFamiliasVenta.Count > 0 Then
            'Elimanos el registro
            Me.TarifasDS1.EliminarTarifa(CType(Me.bsFamiliasVenta.Current.row, TarifasDS.TarifasRow).IDTarifa)

        End If

    End Sub

    ''' <summary>
    ''' Handles the embedded button of the family editor in the Compra families grid. It changes the
    ''' FamiliaID of the existing current row and does not create a new tariff. The Count check
    ''' ensures there is a current row to change.
    ''' </summary>
    Private Sub btnFamiliasCompraTempFamilia_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnFamiliasCompraTempFamilia.ButtonClick
        Dim ds As FamiliasDS
        Dim alSeleccionados As ArrayList
        Try
            If Me.bsFamiliasCompra.Count > 0 Then
                'Buscamos la Familia
                ds = New FamiliasDS()
                ds.TablaMantenimiento = ds.Familias
                ds.CargarMantenimiento()
                alSeleccionados = Comun.AbrirMantenimiento(ds, Me.Text, False, False)
                If alSeleccionados.Count > 0 Then
                    'Añadimos la Tarifa
                    Me.bsFamiliasCompra.Current.Row.item(TarifasDS1.Tarifas.FamiliaIDColumn.ColumnName) = alSeleccionados.Item(0)
                    ' ResetCurrentItem makes bound controls re-read the changed row.
                    ' RefreshEditor(True) then updates the cell editor that is still open, which
                    ' would otherwise keep showing the old family until it closes.
                    Me.bsFamiliasCompra.ResetCurrentItem()
                    Me.gvFamiliasCompra.RefreshEditor(True)
                End If

            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)

        End Try

    End Sub

    ''' <summary>
    ''' Same as the Compra family edit, but on bsFamiliasVenta and its grid gvFamiliasVenta.
    ''' </summary>
    Private Sub btnFamiliasVentaTempFamilia_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnFamiliasVentaTempFamilia.ButtonClick
        Dim ds As FamiliasDS
        Dim alSeleccionados As ArrayList
        Try
            If Me.bsFamiliasVenta.Count > 0 Then
                'Buscamos la Familia
                ds = New FamiliasDS()
                ds.TablaMantenimiento = ds.Familias
                ds.CargarMantenimiento()
                alSeleccionados = Comun.AbrirMantenimiento(ds, Me.Text, False, False)
                If alSeleccionados.Count > 0 Then
                    'Añadimos la Tarifa
                    Me.bsFamiliasVenta.Current.Row.item(TarifasDS1.Tarifas.FamiliaIDColumn.ColumnName) = alSeleccionados.Item(0)
                    Me.bsFamiliasVenta.ResetCurrentItem()
                    gvFamiliasVenta.RefreshEditor(True)
                End If

            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)

        End Try

    End Sub

    ''' <summary>
    ''' Without a TablaMantenimiento assignment, the picker shows FamiliasDS's default maintenance
    ''' table. The first selection goes to NuevaSubFamilia with 1.
    ''' </summary>
    Private Sub btnSubFamiliasCompraAñadir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubFamiliasCompraAñadir.Click
        Try
            Dim ds As New FamiliasDS()
            ds.CargarMantenimiento()
            Dim alSeleccionados As ArrayList
            alSeleccionados = Comun.AbrirMantenimiento(ds, Me.Text, False, False)
            If alSeleccionados.Count > 0 Then
                'Nuevo SubFamilia Compra
                Me.TarifasDS1.NuevaSubFamilia(alSeleccionados(0), 1)
            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)

        End Try

    End Sub

    ''' <summary>
    ''' Same guard and late-bound row cast as the other delete handlers, here on the Compra
    ''' subfamily binding source.
    ''' </summary>
    Private Sub btnSubFamiliasCompraEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubFamiliasCompraEliminar.Click
        Try
            If Me.bsSubFamiliasCompra.Count > 0 Then

                'Eliminamos la Tarifa
                Me.TarifasDS1.EliminarTarifa(CType(bsSubFamiliasCompra.Current.row, TarifasDS.TarifasRow).IDTarifa)

            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)

        End Try

    End Sub

    ''' <summary>
    ''' Same as the Compra subfamily add, except NuevaSubFamilia receives 2.
    ''' </summary>
    Private Sub btnSubFamiliasVentaAñadir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubFamiliasVentaAñadir.Click
        Try
            Dim ds As New FamiliasDS()
            ds.CargarMantenimiento()
            Dim alSeleccionados As ArrayList
            alSeleccionados = Comun.AbrirMantenimiento(ds, Me.Text, False, False)
            If alSeleccionados.Count > 0 Then
                'Nuevo SubFamilia Venta
                Me.TarifasDS1.NuevaSubFamilia(alSeleccionados(0), 2)
            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)

        End Try

    End Sub

    ''' <summary>
    ''' Deletes the current Venta subfamily tariff by its IDTarifa. An empty list is skipped.
    ''' </summary>
    Private Sub btnSubFamiliasVentaEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubFamiliasVentaEliminar.Click
        Try
            If Me.bsSubFamiliasVenta.Count > 0 Then

                'Eliminamos la Tarifa
                Me.TarifasDS1.EliminarTarifa(CType(bsSubFamiliasVenta.Current.row, TarifasDS.TarifasRow).IDTarifa)

            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)

        End Try

    End Sub

    ''' <summary>
    ''' Writes the picked ID into SubFamiliaID of the current Compra subfamily row, then refreshes
    ''' the binding and the open grid editor as the family edits do.
    ''' </summary>
    Private Sub btnSubFamiliasCompraTempSubFamilia_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnSubFamiliasCompraTempSubFamilia.ButtonClick
        Dim ds As FamiliasDS
        Dim alSeleccionados As ArrayList
        Try
            If Me.bsSubFamiliasCompra.Count > 0 Then
                'Buscamos la SubFamilia
                ds = New FamiliasDS()
                ds.CargarMantenimiento()
                alSeleccionados = Comun.AbrirMantenimiento(ds, Me.Text, False, False)
                If alSeleccionados.Count > 0 Then
                    'Añadimos la Tarifa
                    Me.bsSubFamiliasCompra.Current.Row.item(TarifasDS1.Tarifas.SubFamiliaIDColumn.ColumnName) = alSeleccionados.Item(0)
                    Me.bsSubFamiliasCompra.ResetCurrentItem()
                    gvSubFamiliasCompra.RefreshEditor(True)
                End If

            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)

        End Try

    End Sub

    ''' <summary>
    ''' Venta version of the subfamily edit, using bsSubFamiliasVenta and gvSubFamiliasVenta.
    ''' </summary>
    Private Sub btnSubFamiliasVentaTempSubFamilia_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnSubFamiliasVentaTempSubFamilia.ButtonClick
        Dim ds As FamiliasDS
        Dim alSeleccionados As ArrayList
        Try
            If Me.bsSubFamiliasVenta.Count > 0 Then
                'Buscamos la SubFamilia
                ds = New FamiliasDS()
                ds.CargarMantenimiento()
                alSeleccionados = Comun.AbrirMantenimiento(ds, Me.Text, False, False)
                If alSeleccionados.Count > 0 Then
                    'Añadimos la Tarifa
                    Me.bsSubFamiliasVenta.Current.Row.item(TarifasDS1.Tarifas.SubFamiliaIDColumn.ColumnName) = alSeleccionados.Item(0)
                    Me.bsSubFamiliasVenta.ResetCurrentItem()
                    gvSubFamiliasVenta.RefreshEditor(True)
                End If

            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)

        End Try

    End Sub

    ''' <summary>
    ''' ZonaVentasDS is filled with Cargar rather than CargarMantenimiento. NuevaZonaVentas takes
    ''' only the picked ID, with no 1/2 argument like the family and sector adds.
    ''' </summary>
    Private Sub btnZonasVentaAñadir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZonasVentaAñadir.Click
        Try
            Dim ds As New ZonaVentasDS()
            ds.Cargar()
            Dim alSeleccionados As ArrayList
            alSeleccionados = Comun.AbrirMantenimiento(ds, Me.Text, False, False)
            If alSeleccionados.Count > 0 Then
                'Nueva ZonaVentas
                Me.TarifasDS1.NuevaZonaVentas(alSeleccionados(0))
            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)

        End Try

    End Sub

    ''' <summary>
    ''' Sales-zone tariffs are deleted through the same EliminarTarifa path, keyed by the current
    ''' row's IDTarifa.
    ''' </summary>
    Private Sub btnZonasVentaEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZonasVentaEliminar.Click
        Try
            If Me.bsZonaVentas.Count > 0 Then

                'Eliminamos la Tarifa
                Me.TarifasDS1.EliminarTarifa(CType(bsZonaVentas.Current.row, TarifasDS.TarifasRow).IDTarifa)

            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)

        End Try

    End Sub

    ''' <summary>
    ''' Re-points ZonaVentasID of the current sales-zone tariff. The same row can also have its
    ''' family, subfamily and article set by the three handlers below, all of which write to
    ''' bsZonaVentas.Current and refresh gvZonasVenta.
    ''' </summary>
    Private Sub btnZonasVentaTempZonaVentas_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnZonasVentaTempZonaVentas.ButtonClick
        Dim ds As ZonaVentasDS
        Dim alSeleccionados As ArrayList
        Try
            If Me.bsZonaVentas.Count > 0 Then
                'Buscamos la ZonaVentas
                ds = New ZonaVentasDS()
                ds.Cargar()
                alSeleccionados = Comun.AbrirMantenimiento(ds, Me.Text, False, False)
                If alSeleccionados.Count > 0 Then
                    'Añadimos la Tarifa
                    Me.bsZonaVentas.Current.Row.item(TarifasDS1.Tarifas.ZonaVentasIDColumn.ColumnName) = alSeleccionados.Item(0)
                    Me.bsZonaVentas.ResetCurrentItem()
                    gvZonasVenta.RefreshEditor(True)
                End If

            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)

        End Try

    End Sub

    ''' <summary>
    ''' Like the family edits above, this sets TablaMantenimiento to Familias before loading. The
    ''' chosen ID goes into FamiliaID of the current sales-zone row.
    ''' </summary>
    Private Sub btnZonasVentaTempFamilia_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnZonasVentaTempFamilia.ButtonClick
        Dim ds As FamiliasDS
        Dim alSeleccionados As ArrayList
        Try
            If Me.bsZonaVentas.Count > 0 Then
                'Buscamos la Familia
                ds = New FamiliasDS()
                ds.TablaMantenimiento = ds.Familias
                ds.CargarMantenimiento()
                alSeleccionados = Comun.AbrirMantenimiento(ds, Me.Text, False, False)
                If alSeleccionados.Count > 0 Then
                    'Añadimos la Tarifa
                    Me.bsZonaVentas.Current.Row.item(TarifasDS1.Tarifas.FamiliaIDColumn.ColumnName) = alSeleccionados.Item(0)
                    Me.bsZonaVentas.ResetCurrentItem()
                    gvZonasVenta.RefreshEditor(True)
                End If

            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)

        End Try

    End Sub

    ''' <summary>
    ''' No TablaMantenimiento assignment here, matching the other subfamily pickers. The chosen ID
    ''' goes into SubFamiliaID of the current sales-zone row.
    ''' </summary>
    Private Sub btnZonasVentaTempSubFamilia_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnZonasVentaTempSubFamilia.ButtonClick
        Dim ds As FamiliasDS
        Dim alSeleccionados As ArrayList
        Try
            If Me.bsZonaVentas.Count > 0 Then
                'Buscamos la SubFamilia
                ds = New FamiliasDS()
                ds.CargarMantenimiento()
                alSeleccionados = Comun.AbrirMantenimiento(ds, Me.Text, False, False)
                If alSeleccionados.Count > 0 Then
                    'Añadimos la Tarifa
                    Me.bsZonaVentas.Current.Row.item(TarifasDS1.Tarifas.SubFamiliaIDColumn.ColumnName) = alSeleccionados.Item(0)
                    Me.bsZonaVentas.ResetCurrentItem()
                    gvZonasVenta.RefreshEditor(True)
                End If

            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)

        End Try

    End Sub

    ''' <summary>
    ''' The article picker is loaded with CargarMantenimiento(False). The first picked value is
    ''' written to ArticuloID of the current sales-zone row.
    ''' </summary>
    Private Sub btnZonasVentaTempArticulo_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnZonasVentaTempArticulo.ButtonClick
        Dim ds As ArticulosDS
        Dim alSeleccionados As ArrayList
        Try
            If Me.bsZonaVentas.Count > 0 Then
                'Buscamos el Artículo
                ds = New ArticulosDS()
                ds.CargarMantenimiento(False)
                alSeleccionados = Comun.AbrirMantenimiento(ds, Me.Text, False, False)
                If alSeleccionados.Count > 0 Then
                    'Añadimos la Tarifa
                    Me.bsZonaVentas.Current.Row.item(TarifasDS1.Tarifas.ArticuloIDColumn.ColumnName) = alSeleccionados.Item(0)
                    Me.bsZonaVentas.ResetCurrentItem()
                    gvZonasVenta.RefreshEditor(True)
                End If

            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)

        End Try

    End Sub

    ''' <summary>
    ''' SectoresDS is filled with Cargar. The first picked sector goes to NuevoSector with 1,
    ''' matching the Compra convention used for families.
    ''' </summary>
    Private Sub btnSectoresCompraAñadir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSectoresCompraAñadir.Click
        Try
            Dim ds As New SectoresDS()
            ds.Cargar()
            Dim alSeleccionados As ArrayList
            alSeleccionados = Comun.AbrirMantenimiento(ds, Me.Text, False, False)
            If alSeleccionados.Count > 0 Then
                'Nuevo Sector
                Me.TarifasDS1.NuevoSector(alSeleccionados(0), 1)
            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)

        End Try

    End Sub

    ''' <summary>
    ''' The Count guard avoids reading Current on an empty Compra sectors list.
    ''' </summary>
    Private Sub btnSectoresCompraEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSectoresCompraEliminar.Click
        Try
            If Me.bsSectoresCompra.Count > 0 Then

                'Eliminamos la Tarifa
                Me.TarifasDS1.EliminarTarifa(CType(bsSectoresCompra.Current.row, TarifasDS.TarifasRow).IDTarifa)

            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)

        End Try

    End Sub

    ''' <summary>
    ''' Same as the Compra sector add, except NuevoSector receives 2.
    ''' </summary>
    Private Sub btnSectoresVentaAñadir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSectoresVentaAñadir.Click
        Try
            Dim ds As New SectoresDS()
            ds.Cargar()
            Dim alSeleccionados As ArrayList
            alSeleccionados = Comun.AbrirMantenimiento(ds, Me.Text, False, False)
            If alSeleccionados.Count > 0 Then
                'Nuevo Sector
                Me.TarifasDS1.NuevoSector(alSeleccionados(0), 2)
            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)

        End Try

    End Sub

    ''' <summary>
    ''' Deletes the current Venta sector tariff by IDTarifa. An empty list is skipped.
    ''' </summary>
    Private Sub btnSectoresVentaEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSectoresVentaEliminar.Click
        Try
            If Me.bsSectoresVenta.Count > 0 Then

                'Eliminamos la Tarifa
                Me.TarifasDS1.EliminarTarifa(CType(bsSectoresVenta.Current.row, TarifasDS.TarifasRow).IDTarifa)

            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)

        End Try

    End Sub

End Class
