' Loads, searches, saves and navigates the records held in AlbaranesVentaDS1, keeping the
' warehouse movements in MovimientosAlmacenDS1 in step with them. Records enter through Cargar,
' which takes a list of IDs; the search links and the line-adding button get those IDs from the
' picker opened by Comun.AbrirMantenimiento. Saving, printing, adding lines, closing and moving
' between records all call TerminaEdicion first. TerminaEdicion validates the client and commits
' pending edits in the header binding source and the lines grid. If saving hits a
' DBConcurrencyException, the user may clear the form and reload the same IDs.
Imports System.Windows.Forms
Imports EnlaceDatos
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

Partial Public Class fAlbaranesVenta
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Definiciones de Datos"
#End Region

#Region "Eventos Formulario"
    ''' <summary>
    ''' The order matters: the lookup datasets are filled before the editors are configured, and the
    ''' form ends with its controls passed to ActivarDesactivarControles with False.
    ''' </summary>
    Private Sub fAlbaranesVenta_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            AgentesDS1.Cargar()
            FormasPagoDS1.CargarTipoEfecto(1)
            CargaMaxLengths()
            CargaDecimales()
            CargaNombreUbicaciones()
            btnBusquedaCompleta.ToolTip = "Pulse aquí para buscar sobre todo el histórico, sin límite de meses."
            ' The full-history button only makes sense when a month limit is set, because only
            ' then does linkAlbaran filter its search by date.
            If EnlaceDatos.Comun.DameNumMesesLimite > 0 Then
                btnBusquedaCompleta.Visible = True
            Else
                btnBusquedaCompleta.Visible = False
            End If
            If Comun.MatricialAV Then
                tsbPrevisualizar.Visible = True
            Else
                tsbPrevisualizar.Visible = False
            End If
            If EnlaceDatos.Comun.DameTaxonomias Then
                tsbTaxonomia.Visible = True
            Else
                tsbTaxonomia.Visible = False
            End If
            tcAlbaranes.SelectedTabPage = tpDatosAlbaran
            ConfiguraParametrizables()
            Comun.ActivarDesactivarControles(Me, False)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' TerminaEdicion runs first so that edits still sitting in the controls reach the dataset
    ''' before TieneCambios is checked. Choosing No closes the form without saving; choosing Yes
    ''' keeps the form open if Guardar returns False.
    ''' </summary>
    Private Sub fAlbaranesVenta_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            TerminaEdicion()
            If AlbaranesVentaDS1.TieneCambios Then
                Select Case MsgBox("Existen cambios sin actualizar en la BD. ¿Desea guardar antes de salir?", MsgBoxStyle.YesNoCancel, Me.Text)
                    Case MsgBoxResult.Yes
                        If Guardar() = False Then
                            e.Cancel = True
                        End If
                    Case MsgBoxResult.Cancel
                        e.Cancel = True
                End Select
            End If
        Catch exDBC As DBConcurrencyException
            ' The loaded IDs are read before LimpiarFormulario clears the form, then reloaded, and
            ' closing is cancelled so the user sees the fresh data. Choosing Cancel here lets the
            ' form close.
            If MsgBox("Los datos en pantalla han sido modificados por otro usuario, o por otro proceso." & vbCrLf & " ¿Desea volver a cargar los datos?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                Dim alIDsCargados As ArrayList
                alIDsCargados = AlbaranesVentaDS1.DameIDsCargados
                LimpiarFormulario()
                Cargar(alIDsCargados)
                e.Cancel = True
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
            e.Cancel = True
        End Try
    End Sub
#End Region

#Region " Eventos Links"

    Private Sub linkAlbaran_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkAlbaran.OpenLink
        Try
            Dim intMesesLimite As Integer
            Dim ds As New AlbaranesVentaDS
            Dim alResultados As ArrayList
            ' The Abono column is removed from the picker's column list before any rows are
            ' loaded.
            ds.ColumnasMantenimiento.Remove(ds.Albaranes_Venta.AbonoColumn.ColumnName)
            intMesesLimite = EnlaceDatos.Comun.DameNumMesesLimite
            If intMesesLimite > 0 Then
                ' For example, with a limit of 6 the picker lists only rows with Abono=0 whose
                ' FechaAlta is on or after DameFechaLimiteBusquedas(6), formatted by FechaSQL.
                ' With a limit of 0 or less, the unfiltered overload is used instead.
                ds.CargarMantenimiento("Albaranes_Venta.Abono=0 AND Albaranes_Venta.FechaAlta >= '" & EnlaceDatos.Comun.FechaSQL(EnlaceDatos.Comun.DameFechaLimiteBusquedas(intMesesLimite)) & "'", False)
            Else
                ds.CargarMantenimiento(False)
            End If
            ' Cargar does nothing with an empty list, so closing the picker without choosing
            ' anything leaves the current data as it is.
            alResultados = Comun.AbrirMantenimiento(ds, Me.Text, False, True)
            Cargar(alResultados)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as linkAlbaran, but it always loads the picker without a date filter.
    ''' </summary>
    Private Sub btnBusquedaCompleta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBusquedaCompleta.Click
        Try
            Dim ds As New AlbaranesVentaDS
            Dim alResultados As ArrayList
            ds.ColumnasMantenimiento.Remove(ds.Albaranes_Venta.AbonoColumn.ColumnName)
            ds.CargarMantenimiento(False)
            alResultados = Comun.AbrirMantenimiento(ds, Me.Text, False, True)
            Cargar(alResultados)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub linkCliente_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkCliente.OpenLink
        Try
            ' The client can only be changed while a record is current and EstaFacturado returns
            ' False for its ID. The picker's first selected value becomes ClienteID, and
            ' ResetCurrentItem makes the bound controls re-read the row.
            If bsAlbaranes.Count > 0 AndAlso AlbaranesVentaDS.EstaFacturado( _
                    CType(bsAlbaranes.Current.Row, AlbaranesVentaDS.Albaranes_VentaRow).IDAlbaranVenta) = False Then
                Dim ds As New ClientesDS
                Dim alResultados As ArrayList
                ds.CargarMantenimiento()
                alResultados = Comun.AbrirMantenimiento(ds, Me.Text, False, False)
                If alResultados.Count > 0 Then
                    CType(bsAlbaranes.Current.row, AlbaranesVentaDS.Albaranes_VentaRow).ClienteID = CInt(alResultados(0))
                    bsAlbaranes.ResetCurrentItem()
                End If
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

#Region " Cargar / Guardar "

    ' Carga el registro dado
    Public Sub Cargar(ByVal IDAlbaran As Integer)
        ' Wraps the single ID in a list so that both overloads share one load path.
        Try
            Dim al As New ArrayList
            al.Add(IDAlbaran)
            Cargar(al)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ' Carga los registros del array
    Public Sub Cargar(ByVal IDAlbaranes As ArrayList)
        Try
            ' An empty list changes nothing. Otherwise the movements are loaded for the same ID
            ' list as the records, so both datasets describe the same set.
            If IDAlbaranes.Count > 0 Then
                AlbaranesVentaDS1.Cargar(IDAlbaranes)
                MovimientosAlmacenDS1.CargarDocumento(EstadoAlmacenDS.TipoDocumento.AlbaranVenta, IDAlbaranes)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub tsbGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbGrabar.Click
        Try
            ' The Boolean result is not needed here because Guardar shows its own success or
            ' cancellation message.
            Guardar()
        Catch exDBC As DBConcurrencyException
            If MsgBox("Los datos en pantalla han sido modificados por otro usuario, o por otro proceso." & vbCrLf & " ¿Desea volver a cargar los datos?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                Dim alIDsCargados As ArrayList
                alIDsCargados = AlbaranesVentaDS1.DameIDsCargados
                LimpiarFormulario()
                Cargar(alIDsCargados)
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub tsbCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbCancelar.Click
        Try
            ' The confirmation is only asked when records are loaded; with none loaded, the click
            ' does nothing.
            If bsAlbaranes.Count > 0 AndAlso MsgBox("Los datos en pantalla se limpiarán. ¿Desea continuar?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                LimpiarFormulario()
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub tsbAñadirLinea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbAñadirLinea.Click
        Try
            Dim ds As PedidosDS
            Dim alIDLineas As ArrayList
            If bsAlbaranes.Count > 0 AndAlso TerminaEdicion() Then
                ' Lines can only be added while FacturaVentaID is null and a client is set. The
                ' client is read by column name because IsDBNull has to test the raw value.
                If CType(bsAlbaranes.Current.row, AlbaranesVentaDS.Albaranes_VentaRow).IsFacturaVentaIDNull AndAlso IsDBNull(CType(bsAlbaranes.Current.row, AlbaranesVentaDS.Albaranes_VentaRow)(AlbaranesVentaDS1.Albaranes_Venta.ClienteIDColumn.ColumnName)) = False Then
                    ds = New PedidosDS
                    ' TablaMantenimiento is pointed at Pedidos_Lineas so the picker lists that
                    ' client's pending lines. The chosen line IDs are then passed to NuevaLinea
                    ' together with the current ID.
                    ds.TablaMantenimiento = ds.Pedidos_Lineas
                    ds.CargarLineasPendientes(CType(bsAlbaranes.Current.row, AlbaranesVentaDS.Albaranes_VentaRow).ClienteID)
                    alIDLineas = Comun.AbrirMantenimiento(ds, Me.Text, False, True)
                    If alIDLineas.Count > 0 Then
                        AlbaranesVentaDS1.NuevaLinea(CType(bsAlbaranes.Current.row, AlbaranesVentaDS.Albaranes_VentaRow).IDAlbaranVenta, alIDLineas)
                    End If
                End If
            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub tsbImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbImprimir.Click
        Try
            ' Printing saves first and opens the report only when Guardar returns True. The last
            ' argument is False here and True in tsbPrevisualizar, which is shown only when
            ' Comun.MatricialAV is set.
            If bsAlbaranes.Count > 0 AndAlso Guardar() Then
                Comun.AbrirInformeAlbaranVentas(CType(bsAlbaranes.Current.row, AlbaranesVentaDS.Albaranes_VentaRow).IDAlbaranVenta, Me.ParentForm, False)
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub tsbPrevisualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbPrevisualizar.Click
        Try
            If bsAlbaranes.Count > 0 AndAlso Guardar() Then
                Comun.AbrirInformeAlbaranVentas(CType(bsAlbaranes.Current.row, AlbaranesVentaDS.Albaranes_VentaRow).IDAlbaranVenta, Me.ParentForm, True)
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when TerminaEdicion passes and AlbaranesVentaDS1.Guardar returns something
    ''' other than -1; the message shown for -1 says the warehouse entry or exit was cancelled.
    ''' Exceptions are rethrown so callers can catch DBConcurrencyException and offer a reload.
    ''' </summary>
    Private Function Guardar() As Boolean
        Try
            If TerminaEdicion() Then
                If AlbaranesVentaDS1.Guardar <> -1 Then
                    ActualizaCambiosPantalla()
                    ' Movements are reloaded for every loaded ID after the save, so the warehouse
                    ' view reflects what was just written.
                    MovimientosAlmacenDS1.CargarDocumento(EstadoAlmacenDS.TipoDocumento.AlbaranVenta, AlbaranesVentaDS1.DameIDsCargados)
                    MsgBox("Grabación Realizada Correctamente.", MsgBoxStyle.OkOnly, Me.Text)
                    Return True
                Else
                    MsgBox("Entrada/Salida del Almacen cancelada por el usuario." & vbCrLf & "Los Albaranes no se han guardado.", MsgBoxStyle.OkOnly, Me.Text)
                End If
            End If
            Return False
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Returns True straight away when no records are loaded. When validation leaves errors, it
    ''' returns False without committing anything.
    ''' </summary>
    Private Function TerminaEdicion() As Boolean
        Try
            ' Termina la edición de los controles del formulario
            If bsAlbaranes.Count > 0 Then
                ValidaFormulario()
                If DxErrorProvider1.HasErrors = False Then
                    ' The commit order is: validate the date editor, end the binding source edit,
                    ' then close the editor of the grid's focused view and post its row. That
                    ' focused view may be a detail view rather than the main one.
                    dtFechaAlta.DoValidate()
                    bsAlbaranes.EndEdit()
                    Dim g As GridView
                    g = dgLineas.FocusedView
                    g.CloseEditor()
                    g.UpdateCurrentRow()
                    Return True
                Else
                    Return False
                End If
            Else
                Return True
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function
#End Region

#Region " Validación "
    Private Sub ValidaCliente()
        Try
            If bsAlbaranes.Count > 0 Then
                ' The client is required. It is tested by column name because the raw value has to
                ' be checked for DBNull, and the error is cleared when no records are loaded.
                If IsDBNull(CType(bsAlbaranes.Current.row, AlbaranesVentaDS.Albaranes_VentaRow)(AlbaranesVentaDS1.Albaranes_Venta.ClienteIDColumn.ColumnName)) Then
                    DxErrorProvider1.SetError(linkCliente, "Valor Obligatorio.")
                Else
                    DxErrorProvider1.SetError(linkCliente, String.Empty)
                End If
            Else
                DxErrorProvider1.SetError(linkCliente, String.Empty)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Function ValidaFormulario() As Boolean
        Try
            ' Only the client is checked. Callers read DxErrorProvider1.HasErrors instead of using
            ' a return value.
            ValidaCliente()
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ' Quita los errores relativos a validación de los campos del formulario
    Private Sub LimpiaErrores()
        Try
            ' Clears the same control that ValidaCliente marks.
            DxErrorProvider1.SetError(linkCliente, String.Empty)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region

#Region " Barra de Navegación "

    Private Sub DataNavigator1_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles DataNavigator1.ButtonClick
        Try
            Select Case e.Button.ButtonType
                ' A new record is created only after the current edits commit, and MoveLast
                ' selects it. Setting Handled stops the navigator from adding a row of its own.
                Case NavigatorButtonType.Append
                    If TerminaEdicion() Then
                        AlbaranesVentaDS1.Nuevo(False)
                        bsAlbaranes.MoveLast()
                    End If
                    e.Handled = True

                Case NavigatorButtonType.Remove
                    ' Deletion goes ahead only if SePuedeEliminar allows it for the current ID;
                    ' Handled is set in both outcomes so the navigator never removes the row
                    ' itself.
                    If AlbaranesVentaDS1.SePuedeEliminar(CType(bsAlbaranes.Current.Row, AlbaranesVentaDS.Albaranes_VentaRow).IDAlbaranVenta) Then
                        bsAlbaranes.RemoveCurrent()
                    Else
                        MsgBox("No es posible eliminar el elemento seleccionado. Existen dependencias en la Base de Datos.", MsgBoxStyle.OkOnly, Me.Text)
                    End If
                    e.Handled = True

                Case NavigatorButtonType.First, NavigatorButtonType.PrevPage, NavigatorButtonType.Prev, NavigatorButtonType.Next, NavigatorButtonType.NextPage, NavigatorButtonType.Last
                    ' When TerminaEdicion fails, Handled cancels the move, so the user stays on
                    ' the record that has validation errors.
                    If TerminaEdicion() = False Then
                        e.Handled = True
                    End If
            End Select
            ' Runs after every navigator button, including after a cancelled move.
            ActualizaCambiosPantalla()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

#Region " Carga Maxlengths "
    Private Sub CargaMaxLengths()
        Try
            ' Each editor's length limit is copied from its column's MaxLength in the dataset
            ' schema, so typing cannot go beyond what the column accepts. This includes the two
            ' grid column editors below.
            txtCIF.Properties.MaxLength = AlbaranesVentaDS1.Albaranes_Venta.CIFColumn.MaxLength
            txtCodigo.Properties.MaxLength = AlbaranesVentaDS1.Albaranes_Venta.CodigoColumn.MaxLength
            txtCodPostal.Properties.MaxLength = AlbaranesVentaDS1.Albaranes_Venta.CodPostalColumn.MaxLength
            txtDireccion.Properties.MaxLength = AlbaranesVentaDS1.Albaranes_Venta.DireccionColumn.MaxLength
            txtNombreComercial.Properties.MaxLength = AlbaranesVentaDS1.Albaranes_Venta.NombreComercialColumn.MaxLength
            txtPais.Properties.MaxLength = AlbaranesVentaDS1.Albaranes_Venta.PaisColumn.MaxLength
            txtPoblacion.Properties.MaxLength = AlbaranesVentaDS1.Albaranes_Venta.PoblacionColumn.MaxLength
            txtProvincia.Properties.MaxLength = AlbaranesVentaDS1.Albaranes_Venta.ProvinciaColumn.MaxLength
            txtRazonSocial.Properties.MaxLength = AlbaranesVentaDS1.Albaranes_Venta.RazonSocialColumn.MaxLength
            txtcolDescripcion.MaxLength = AlbaranesVentaDS1.Albaranes_Venta_Lineas.DescripcionColumn.MaxLength
            btncolTempCodigo.MaxLength = AlbaranesVentaDS1.Albaranes_Venta_Lineas.TempCodigoColumn.MaxLength
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

#End Region

End Class
