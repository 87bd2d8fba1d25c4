' Lets the user pick rows from AlbaranesVentaDS1's not-yet-invoiced set, mark them and pass their
' IDs to FacturasVentaDS1.FacturacionAutomatica together with an invoice date. The rows are
' narrowed by payment method, a FechaAlta range and a ClienteID range. Load fills the data sets
' and sets defaults, then builds the filter once. After that, each EditValueChanged on a criterion
' control rebuilds the bsAlbaranesVenta filter, and each rebuild unmarks every row. The resulting
' invoices appear in dgFacturas and open in fFacturasVenta on double-click.
Imports EnlaceDatos

Public Class fFacturacionAutomatica
    ''' <summary>
    ''' Starts True so handlers fired while Load assigns defaults call neither AplicaFiltros nor
    ''' DoValidate. It only becomes False after Load succeeds, so if Load throws, every handler
    ''' stays inactive.
    ''' </summary>
    Private Cargando As Boolean = True

    Private Sub fFacturacionAutomatica_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            FormasPagoDS1.CargarTipoEfecto(EnumTipoEfecto.Cliente)
            AlbaranesVentaDS1.CargarNoFacturados()
            ' Setting EditValue here raises cboFormasPago_EditValueChanged, which Cargando
            ' suppresses. The single AplicaFiltros call below applies all the defaults at once.
            cboFormasPago.EditValue = FormasPagoDS.DameFormaPagoClientesSistema()
            dtFechaFactura.EditValue = Date.Today
            AplicaFiltros()
            Cargando = False
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub


    Private Sub linkClienteIDDesde_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles linkClienteIDDesde.EditValueChanged
        Try
            If Not Cargando Then AplicaFiltros()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub linkClienteIDHasta_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles linkClienteIDHasta.EditValueChanged
        Try
            If Not Cargando Then AplicaFiltros()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' TextChanged handlers only revalidate cboFormasPago. The filter itself is rebuilt only when
    ''' one of the EditValueChanged handlers runs.
    ''' </summary>
    Private Sub linkClienteIDDesde_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles linkClienteIDDesde.TextChanged
        Try
            If Not Cargando Then cboFormasPago.DoValidate()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub linkClienteIDHasta_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles linkClienteIDHasta.TextChanged
        Try
            If Not Cargando Then cboFormasPago.DoValidate()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub cboFormasPago_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboFormasPago.TextChanged
        Try
            If Not Cargando Then cboFormasPago.DoValidate()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub dtDesde_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtDesde.TextChanged
        Try
            If Not Cargando Then cboFormasPago.DoValidate()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub dtHasta_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtHasta.TextChanged
        Try
            If Not Cargando Then cboFormasPago.DoValidate()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub cboFormasPago_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboFormasPago.EditValueChanged
        Try
            If Not Cargando Then AplicaFiltros()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub dtDesde_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtDesde.EditValueChanged
        Try
            If Not Cargando Then AplicaFiltros()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub dtHasta_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtHasta.EditValueChanged
        Try
            If Not Cargando Then AplicaFiltros()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Appends one " AND condition" per filled-in criterion, then cuts off the first " AND " with
    ''' Mid(...,6). For example, payment method 3 plus a ClienteID lower bound of 10 builds " AND
    ''' FormaPagoID=3 AND ClienteID &gt;= 10", which becomes "FormaPagoID=3 AND ClienteID &gt;= 10".
    ''' With no criteria the text is empty and the filter is cleared.
    ''' </summary>
    Private Sub AplicaFiltros()
        Try

            Dim sFiltro As New System.Text.StringBuilder

            If Not IsNothing(cboFormasPago.EditValue) Then
                sFiltro.Append(" AND FormaPagoID=" & cboFormasPago.EditValue)
            End If

            If Not IsNothing(dtDesde.EditValue) Then sFiltro.Append(" AND FechaAlta >= '" & dtDesde.EditValue & "'")
            If Not IsNothing(dtHasta.EditValue) Then sFiltro.Append(" AND FechaAlta <= '" & dtHasta.EditValue & "'")


            ' Client bounds are read from Text and trimmed, so blank or whitespace-only text adds
            ' no condition.
            If Trim(linkClienteIDDesde.Text) <> String.Empty Then
                sFiltro.Append(" AND ClienteID >= " & Trim(linkClienteIDDesde.Text))
            End If

            If Trim(linkClienteIDHasta.Text) <> String.Empty Then
                sFiltro.Append(" AND ClienteID <= " & Trim(linkClienteIDHasta.Text))
            End If

            ' Every condition starts with " AND "; the first one's is dropped.
            bsAlbaranesVenta.Filter = Mid(sFiltro.ToString, 6)

            ' Clears every mark on each filter change, so no marks from the previous selection
            ' carry over to the new set of visible rows.
            AlbaranesVentaDS1.DesmarcarTodosAlbaranes()

        Catch ex As Exception
            ' Rethrows to the calling handler, which reports the error through Comun.MsgBox.
            Throw ex
        End Try
    End Sub

    Private Sub linkClienteDesde_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkClienteDesde.OpenLink
        Try
            Dim oClientesDS As New ClientesDS
            oClientesDS.CargarMantenimiento()
            ' A client is chosen in the maintenance window. An empty list means nothing was
            ' chosen, otherwise the first returned column is used as the ClienteID.
            Dim columnas As ArrayList = AbrirMantenimiento(oClientesDS, Me.Text, False, False)
            If columnas.Count > 0 Then
                linkClienteIDDesde.Text = columnas(0)

                ' If the upper bound is still empty, it gets the same client, so picking client 25
                ' as the lower bound alone filters to exactly client 25.
                If Trim(linkClienteIDHasta.Text) = String.Empty Then linkClienteIDHasta.Text = columnas(0)

            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub linkClienteHasta_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkClienteHasta.OpenLink
        Try
            Dim oClientesDS As New ClientesDS
            oClientesDS.CargarMantenimiento()
            Dim columnas As ArrayList = AbrirMantenimiento(oClientesDS, Me.Text, False, False)
            If columnas.Count > 0 Then
                linkClienteIDHasta.Text = columnas(0)

            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub btnMarcarTodo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMarcarTodo.Click
        Try
            ' Passes the filter string currently applied to bsAlbaranesVenta, so marking uses the
            ' same criteria as the grid.
            AlbaranesVentaDS1.MarcarTodosAlbaranes(bsAlbaranesVenta.Filter)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub btnDesmarcarTodo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDesmarcarTodo.Click
        Try
            AlbaranesVentaDS1.DesmarcarTodosAlbaranes()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub tsbFacturar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbFacturar.Click
        Try
            ' Without an invoice date the click does nothing and shows no message.
            If Not IsNothing(dtFechaFactura.EditValue) Then
                Dim oView As DevExpress.XtraGrid.Views.Grid.GridView = dgAlbaranes.FocusedView
                ' Commits any pending cell edit in the focused grid view to its data row before
                ' the selected IDs are read, so the last change on screen is included.
                oView.CloseEditor()
                oView.UpdateCurrentRow()

                FacturasVentaDS1.FacturacionAutomatica(AlbaranesVentaDS1.DameIDAlbaranesSeleccionados, dtFechaFactura.EditValue)
                ' Reloads the not-yet-invoiced rows after invoicing. The bsAlbaranesVenta filter
                ' string is left as it was.
                AlbaranesVentaDS1.CargarNoFacturados()
                MsgBox("Proceso realizado correctamente.", , Me.Text)
            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub tsbCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbCancelar.Click
        Try
            ' Reloads the not-yet-invoiced rows and empties FacturasVentaDS1, clearing any
            ' invoices shown from a previous run.
            AlbaranesVentaDS1.CargarNoFacturados()
            FacturasVentaDS1.Clear()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub


    Private Sub dgFacturas_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgFacturas.DoubleClick
        Try
            ' A negative row handle means no data row has focus, so the double-click is ignored.
            If gvFacturas.FocusedRowHandle >= 0 Then
                Dim oFichero As New fFacturasVenta
                ' Cargar runs only if Comun.OpenForm returns True. It receives the focused row's
                ' IDFacturaVenta value.
                If Comun.OpenForm(oFichero, Me.ParentForm, True) Then
                    oFichero.Cargar(gvFacturas.GetDataRow(gvFacturas.FocusedRowHandle).Item(FacturasVentaDS1.Facturas_Venta.IDFacturaVentaColumn.ColumnName))
                End If
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub


End Class
