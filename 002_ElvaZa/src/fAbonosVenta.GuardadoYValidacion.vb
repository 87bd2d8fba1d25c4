' Drives saving, validation and navigation for a form of sales delivery note headers (bsAlbaranes)
' and their lines, which are edited in the gvLineas grid and stored through AlbaranesVentaDS1.
' Print, preview, the navigator's append button and the navigator's move buttons all go through
' TerminaEdicion first, which validates and then commits pending edits. Guardar adds the dataset
' save and a reload of MovimientosAlmacenDS1. ActualizaCambiosPantalla is the shared refresh: it
' sets the title, locks or unlocks the controls, and filters the movements binding source for the
' current header. Private helpers rethrow their exceptions, and the event handlers show them
' through Comun.MsgBox.
Imports EnlaceDatos
Imports DevExpress.XtraEditors.Controls

Partial Public Class fAbonosVenta
  Inherits DevExpress.XtraEditors.XtraForm

#Region " Funciones Privadas "

  ''' <summary>
  ''' The report opens only when a header exists and Guardar returns True, so a failed validation or
  ''' a cancelled save never prints unsaved data.
  ''' </summary>
  Private Sub tsbImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbImprimir.Click
    Try
      If bsAlbaranes.Count > 0 AndAlso Guardar() Then
        AbrirInformeAlbaranVentas(CType(bsAlbaranes.Current.row, AlbaranesVentaDS.Albaranes_VentaRow).IDAlbaranVenta, ParentForm, False)
      End If
    Catch ex As Exception
      Comun.MsgBox(ex, Me.Text)
    End Try
  End Sub

  ''' <summary>
  ''' Follows the same path as tsbImprimir_Click and differs only by passing True instead of False
  ''' as the last argument of AbrirInformeAlbaranVentas.
  ''' </summary>
  Private Sub tsbPrevisualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbPrevisualizar.Click
    Try
      If bsAlbaranes.Count > 0 AndAlso Guardar() Then
        AbrirInformeAlbaranVentas(CType(bsAlbaranes.Current.row, AlbaranesVentaDS.Albaranes_VentaRow).IDAlbaranVenta, ParentForm, True)
      End If
    Catch ex As Exception
      Comun.MsgBox(ex, Me.Text)
    End Try
  End Sub

  ''' <summary>
  ''' Returns True only when TerminaEdicion succeeds and the dataset save does not return -1. A -1
  ''' result is reported to the user as a cancelled warehouse entry or exit, with nothing stored.
  ''' Exceptions go back to the calling click handler, which displays them.
  ''' </summary>
  Private Function Guardar() As Boolean
    Try
      If TerminaEdicion() Then
        If AlbaranesVentaDS1.Guardar <> -1 Then
          ' Refreshes the title and the lock state from the saved rows before the movements are
          ' reloaded.
          ActualizaCambiosPantalla()
          ' Reloads the movements dataset for the IDs that AlbaranesVentaDS1 reports as loaded,
          ' passing 6 as given, so the movements grid reflects what the save produced.
          MovimientosAlmacenDS1.CargarDocumento(6, AlbaranesVentaDS1.DameIDsCargados)
          MsgBox("Grabación Realizada Correctamente.", MsgBoxStyle.OkOnly, Me.Text)
          Return True
        Else
          MsgBox("Entrada/Salida del Almacen cancelada por el usuario." & ControlChars.NewLine & _
                 "Los Abonos no se han guardado.", MsgBoxStyle.OkOnly, Me.Text)
        End If
      End If
      Return False
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  ''' <summary>
  ''' Returns True without doing anything when there are no headers. Returns False, leaving the
  ''' edits pending, when the error provider holds any error after validation. Guardar, Append and
  ''' the navigation buttons all stop when it returns False.
  ''' </summary>
  Private Function TerminaEdicion() As Boolean
    Try
      If bsAlbaranes.Count > 0 Then
        ValidaFormulario()
        If Not DxErrorProvider1.HasErrors Then
          'Validamos el Control dtFechaAlta
          dtFechaAlta.DoValidate()

          ' EndEdit pushes the header controls into the current row. Closing the grid editor and
          ' posting the focused row ensures that a cell still being typed in is included in the
          ' save.
          bsAlbaranes.EndEdit()
          Dim dv As DevExpress.XtraGrid.Views.Grid.GridView = CType(dgLineas.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView)
          dv.CloseEditor()
          dv.UpdateCurrentRow()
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

  ''' <summary>
  ''' Marks linkCliente as required when the current header's client ID is DBNull, and clears the
  ''' mark otherwise. With no headers the mark is cleared, so an empty form is never blocked.
  ''' </summary>
  Private Sub ValidaCliente()
    Try
      If bsAlbaranes.Count > 0 Then
        If IsDBNull(CType(bsAlbaranes.Current.row, AlbaranesVentaDS.Albaranes_VentaRow).Item(AlbaranesVentaDS1.Albaranes_Venta.ClienteIDColumn.ColumnName)) Then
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

  ''' <summary>
  ''' Its Boolean result is ignored: TerminaEdicion reads DxErrorProvider1.HasErrors after the call
  ''' instead.
  ''' </summary>
  Private Function ValidaFormulario() As Boolean
    Try
      'Todo el formulario
      ValidaCliente()
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  ''' <summary>
  ''' Clears the only error that this code sets, so an emptied form starts without marks.
  ''' </summary>
  Private Sub LimpiaErrores()
    Try
      DxErrorProvider1.SetError(linkCliente, String.Empty)
    Catch ex As Exception
      Throw ex
    End Try
  End Sub

  ''' <summary>
  ''' Append and Remove are handled entirely here, and e.Handled = True suppresses the navigator's
  ''' own action. The move buttons proceed only if the current header can be committed.
  ''' ActualizaCambiosPantalla runs after every button, including cancelled ones.
  ''' </summary>
  Private Sub DataNavigator1_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles DataNavigator1.ButtonClick
    Try
      Select Case e.Button.ButtonType
        Case DevExpress.XtraEditors.NavigatorButtonType.Append
          If TerminaEdicion() Then
            ' A new header is created only after the current one commits, and MoveLast then moves
            ' to the end of the list.
            AlbaranesVentaDS1.Nuevo(True)
            bsAlbaranes.MoveLast()
          End If
          e.Handled = True
        Case DevExpress.XtraEditors.NavigatorButtonType.Remove
          ' The dataset checks the header's ID for dependencies before removal. RemoveCurrent only
          ' changes the bound data; nothing reaches the database until a save.
          If AlbaranesVentaDS1.SePuedeEliminar(CType(bsAlbaranes.Current.Row, AlbaranesVentaDS.Albaranes_VentaRow).IDAlbaranVenta) Then
            bsAlbaranes.RemoveCurrent()
          Else
            MsgBox("No es posible eliminar el elemento seleccionado. Existen dependencias en la Base de Datos.", MsgBoxStyle.OkOnly, Me.Text)
          End If
          e.Handled = True
        Case DevExpress.XtraEditors.NavigatorButtonType.Next, DevExpress.XtraEditors.NavigatorButtonType.NextPage, _
             DevExpress.XtraEditors.NavigatorButtonType.Prev, DevExpress.XtraEditors.NavigatorButtonType.PrevPage, _
             DevExpress.XtraEditors.NavigatorButtonType.First, DevExpress.XtraEditors.NavigatorButtonType.Last
          'Navegamos entre marcadores
          If Not TerminaEdicion() Then
            ' Cancels the move so the user stays on the record that failed validation.
            e.Handled = True
          End If
      End Select
      ActualizaCambiosPantalla()
    Catch ex As Exception
      Comun.MsgBox(ex, Me.Text)
    End Try
  End Sub

  ''' <summary>
  ''' Copies column lengths from the dataset schema so the editors cannot accept more text than the
  ''' columns hold. The last two targets are grid repository editors for the lines table.
  ''' </summary>
  Private Sub CargaMaxLengths()
    Try
      'Max Length de los TextEdit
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

  ''' <summary>
  ''' Chooses the price column format from the configured decimal count. A value of 2 gives "0.00",
  ''' while both 3 and 4 give "0.0000", so a configured 3 still shows four places. Any other value
  ''' leaves the existing format unchanged.
  ''' </summary>
  Private Sub CargaDecimales()
    Try
      Select Case EnlaceDatos.Comun.DameNumDecimales
        Case 2
          coltxtPrecio.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
          coltxtPrecio.DisplayFormat.FormatString = "0.00"
          coltxtPrecio.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
          coltxtPrecio.EditFormat.FormatString = "0.00"
        Case 3, 4
          coltxtPrecio.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
          coltxtPrecio.DisplayFormat.FormatString = "0.0000"
          coltxtPrecio.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
          coltxtPrecio.EditFormat.FormatString = "0.0000"

      End Select
    Catch ex As Exception
      Throw ex
    End Try
  End Sub

  ''' <summary>
  ''' Takes the captions of the four location columns from configured names rather than fixed text.
  ''' </summary>
  Private Sub CargaNombreUbicaciones()
    Try
      colMovUbicacion1.Caption = EnlaceDatos.Comun.DameUbicacion1
      colMovUbicacion2.Caption = EnlaceDatos.Comun.DameUbicacion2
      colMovUbicacion3.Caption = EnlaceDatos.Comun.DameUbicacion3
      colMovUbicacion4.Caption = EnlaceDatos.Comun.DameUbicacion4
    Catch ex As Exception
      Throw ex
    End Try
  End Sub

  ''' <summary>
  ''' After both datasets are cleared, ActualizaCambiosPantalla sees Count = 0. It therefore resets
  ''' the title, disables the controls and applies the "1=0" movement filter.
  ''' </summary>
  Private Sub LimpiarFormulario()
    Try
      AlbaranesVentaDS1.Clear()
      MovimientosAlmacenDS1.Clear()
      LimpiaErrores()
      ActualizaCambiosPantalla()
      txtRazonSocial.Focus()
    Catch ex As Exception
      Throw ex
    End Try
  End Sub

#End Region

#Region " Eventos "

  ''' <summary>
  ''' Every change of current header re-syncs the title, the lock state and the movements filter.
  ''' </summary>
  Private Sub bsAlbaranes_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsAlbaranes.CurrentChanged
    Try
      ActualizaCambiosPantalla()
    Catch ex As Exception
      Comun.MsgBox(ex, Text)
    End Try
  End Sub

  ''' <summary>
  ''' Opens the client form only when the current header has a client. Cargar runs only if OpenForm
  ''' returns True.
  ''' </summary>
  Private Sub linkClienteID_OpenLink(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkClienteID.OpenLink
    Try
      If bsAlbaranes.Count > 0 Then
        If Not IsDBNull(CType(bsAlbaranes.Current.row, AlbaranesVentaDS.Albaranes_VentaRow).Item(AlbaranesVentaDS1.Albaranes_Venta.ClienteIDColumn.ColumnName)) Then
          Dim f As fClientes = New fClientes
          If OpenForm(f, ParentForm, True) Then
            f.Cargar(CType(bsAlbaranes.Current.row, AlbaranesVentaDS.Albaranes_VentaRow).ClienteID)
          End If
        End If
      End If
    Catch ex As Exception
      Comun.MsgBox(ex, Me.Text)
    End Try
  End Sub

  ''' <summary>
  ''' Builds new grid lines through NuevaLinea, linked to the current header's ID. With no headers,
  ''' e.NewObject is left unset.
  ''' </summary>
  Private Sub bsAlbaranesLineas_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles bsAlbaranesLineas.AddingNew
    Try
      If bsAlbaranes.Count > 0 Then
        e.NewObject = AlbaranesVentaDS1.NuevaLinea(bsAlbaranesLineas.List, CType(bsAlbaranes.Current.Row, AlbaranesVentaDS.Albaranes_VentaRow).IDAlbaranVenta)
      End If
    Catch ex As Exception
      Comun.MsgBox(ex, Me.Text)
    End Try
  End Sub

  ''' <summary>
  ''' Opens an article picker and writes the first returned item, arr(0), as the focused line's
  ''' article ID. When focus is on the new-item row, a real row is added first so that
  ''' bsAlbaranesLineas.Current points at it. Focus then moves to the column after quantity.
  ''' </summary>
  Private Sub btncolTempCodigo_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btncolTempCodigo.ButtonClick
    Try
      If bsAlbaranes.Count > 0 Then
        Dim dsMantenimiento As New ArticulosDS
        dsMantenimiento.CargarMantenimiento(False)
        Dim arr As ArrayList = AbrirMantenimiento(dsMantenimiento, Me.Text, False, False)
        If arr.Count > 0 Then
          If gvLineas.IsNewItemRow(gvLineas.FocusedRowHandle) Then
            Comun.AñadeNuevo(bsAlbaranesLineas)
          End If
          bsAlbaranesLineas.Current.Row.item(AlbaranesVentaDS1.Albaranes_Venta_Lineas.ArticuloIDColumn.ColumnName) = arr(0)
          gvLineas.RefreshEditor(True)
          gvLineas.FocusedColumn = gvLineas.Columns(colCantidad.VisibleIndex + 1)
        End If
      End If
    Catch ex As Exception
      Comun.MsgBox(ex, Me.Text)
    End Try
  End Sub

  Private Sub gvLineas_InvalidRowException(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.InvalidRowExceptionEventArgs) Handles gvLineas.InvalidRowException
    Try
      ' Ignore suppresses the grid's own message for a row that failed to post.
      e.ExceptionMode = ExceptionMode.Ignore
    Catch ex As Exception
      Comun.MsgBox(ex, Me.Text)
    End Try
  End Sub

  ''' <summary>
  ''' When FacilitarNavegacion is on, focus moves through code, then quantity, then the next row. A
  ''' negative FocusedRowHandle is the grid's new-item row, where the quantity is committed before
  ''' MoveNext. Columns are looked up by the visible index in the Columns collection. For example,
  ''' if colCantidad.VisibleIndex is 3, a new row focuses Columns(3) after the code, while an
  ''' existing row focuses Columns(4).
  ''' </summary>
  Private Sub gvLineas_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvLineas.CellValueChanged
    Try
      If bsAlbaranes.Count > 0 Then
        If EnlaceDatos.Comun.FacilitarNavegacion Then
          If gvLineas.FocusedRowHandle < 0 Then
            Select Case e.Column.Name
              Case colTempCodigo.Name
                gvLineas.FocusedColumn = gvLineas.Columns(colCantidad.VisibleIndex)
              Case colCantidad.Name
                Dim dv As DevExpress.XtraGrid.Views.Grid.GridView = CType(dgLineas.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView)
                dv.CloseEditor()
                dv.UpdateCurrentRow()
                gvLineas.MoveNext()
                gvLineas.FocusedColumn = gvLineas.Columns(colTempCodigo.VisibleIndex)
            End Select
          Else
            Select Case e.Column.Name
              Case colTempCodigo.Name
                gvLineas.FocusedColumn = gvLineas.Columns(colCantidad.VisibleIndex + 1)
              Case colCantidad.Name
                gvLineas.MoveNext()
                gvLineas.FocusedColumn = gvLineas.Columns(colTempCodigo.VisibleIndex + 1)
            End Select
          End If
        End If
      End If
    Catch ex As Exception
      Comun.MsgBox(ex, Me.Text)
    End Try
  End Sub

  ''' <summary>
  ''' The title comes from the header field named by CampoCabecera and is kept unchanged when that
  ''' field is DBNull. The controls are enabled only while FacturaVentaID is null, so a header
  ''' linked to an invoice is shown read-only. The movement filter uses the header ID, for example
  ''' ID 57 gives "DocumentoID=57".
  ''' </summary>
  Private Sub ActualizaCambiosPantalla()
    Try
      If bsAlbaranes.Count > 0 Then
        If Not IsDBNull(CType(bsAlbaranes.Current.row, AlbaranesVentaDS.Albaranes_VentaRow).Item(AlbaranesVentaDS1.CampoCabecera)) Then
          Me.Text = Formularios.Titulo(Me, CType(bsAlbaranes.Current.row, AlbaranesVentaDS.Albaranes_VentaRow).Item(AlbaranesVentaDS1.CampoCabecera))
        End If
        If CType(bsAlbaranes.Current.row, AlbaranesVentaDS.Albaranes_VentaRow).IsFacturaVentaIDNull Then
          ActivarDesactivarControles(Me, True)
        Else
          ActivarDesactivarControles(Me, False)
        End If
        bsMovimientos.Filter = "DocumentoID=" & CType(bsAlbaranes.Current.row, AlbaranesVentaDS.Albaranes_VentaRow).IDAlbaranVenta
      Else
        ' With no headers, the title is built from Nothing, every control is disabled, and "1=0"
        ' makes the movements list show no rows.
        Me.Text = Formularios.Titulo(Me, Nothing)
        ActivarDesactivarControles(Me, False)
        bsMovimientos.Filter = "1=0"
      End If
    Catch ex As Exception
      Throw ex
    End Try
  End Sub

  Private Sub ToolTipController1_GetActiveObjectInfo(ByVal sender As Object, ByVal e As DevExpress.Utils.ToolTipControllerGetActiveObjectInfoEventArgs) Handles ToolTipController1.GetActiveObjectInfo
    Try
      ' Shows tooltips only for grid cells, and only over the price or discount column of lines
      ' whose state is Added or Detached.
      If Not TypeOf (e.SelectedControl) Is DevExpress.XtraGrid.GridControl Then Exit Sub
      Dim control As DevExpress.XtraGrid.GridControl = CType(e.SelectedControl, DevExpress.XtraGrid.GridControl)
      Dim dv As DevExpress.XtraGrid.Views.Grid.GridView = CType(control.GetViewAt(e.ControlMousePosition), DevExpress.XtraGrid.Views.Grid.GridView)
      If dv Is Nothing Then Exit Sub
      Dim gHitInfo As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = dv.CalcHitInfo(e.ControlMousePosition)
      Select Case gHitInfo.HitTest
        Case DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitTest.RowCell
          If Not IsNothing(gvLineas.GetDataRow(gHitInfo.RowHandle)) Then
            'El Codigo del tooltip sera: el tipo de hittest y el rowhadle para que no vaya saliendo
            If (gvLineas.GetDataRow(gHitInfo.RowHandle).RowState = DataRowState.Added) Or _
                (gvLineas.GetDataRow(gHitInfo.RowHandle).RowState = DataRowState.Detached) Then
              'Puede ser el precio
              If gHitInfo.Column.Name = colPrecio.Name Or gHitInfo.Column.Name = colDto.Name Then
                ' The tooltip ID joins the hit-test name and the row handle, for example
                ' "RowCell5", so the tooltip is rebuilt when the mouse reaches another row.
                e.Info = New DevExpress.Utils.ToolTipControlInfo(gHitInfo.HitTest.ToString & gHitInfo.RowHandle.ToString, "", "")
                ' Both IDs start at -1, meaning unknown, and the tariff is looked up only when
                ' both are set and LineaCompletaParaToolTip accepts the row.
                Dim ClienteID As Integer = -1
                Dim ArticuloID As Integer = -1
                If Not IsDBNull(bsAlbaranes.Current.row.Item(AlbaranesVentaDS1.Albaranes_Venta.ClienteIDColumn.ColumnName)) Then
                  ClienteID = CInt(bsAlbaranes.Current.Row.Item(AlbaranesVentaDS1.Albaranes_Venta.ClienteIDColumn.ColumnName))
                End If
                If Not IsDBNull(gvLineas.GetDataRow(gHitInfo.RowHandle).Item(AlbaranesVentaDS1.Albaranes_Venta_Lineas.ArticuloIDColumn.ColumnName)) Then
                  ArticuloID = CInt(gvLineas.GetDataRow(gHitInfo.RowHandle).Item(AlbaranesVentaDS1.Albaranes_Venta_Lineas.ArticuloIDColumn.ColumnName))
                End If
                If (ClienteID <> -1 And ArticuloID <> -1) _
                    AndAlso Comun.LineaCompletaParaToolTip(gvLineas.GetDataRow(gHitInfo.RowHandle), gHitInfo.Column) Then
                  Dim taTarifas As New TarifasDS
                  If gHitInfo.Column.Name = colPrecio.Name Then
                    ' Looks up the tariff for today and the line's quantity, then compares it with
                    ' the price typed on the line. No tooltip is built while the quantity or the
                    ' hovered value is still empty.
                    e.Info.SuperTip = DameToolTipoPrecio(taTarifas.DamePrecio(2, ClienteID, ArticuloID, Date.Today, CDec(gvLineas.GetDataRow(gHitInfo.RowHandle).Item(AlbaranesVentaDS1.Albaranes_Venta_Lineas.CantidadColumn.ColumnName))), CDec(gvLineas.GetDataRow(gHitInfo.RowHandle).Item(AlbaranesVentaDS1.Albaranes_Venta_Lineas.PrecioColumn.ColumnName)))
                  ElseIf gHitInfo.Column.Name = colDto.Name Then
                    ' Uses the same tariff lookup as the price branch, but compares the tariff
                    ' with the line's discount through DameToolTipDto.
                    e.Info.SuperTip = DameToolTipDto(taTarifas.DamePrecio(2, ClienteID, ArticuloID, Date.Today, CDec(gvLineas.GetDataRow(gHitInfo.RowHandle).Item(AlbaranesVentaDS1.Albaranes_Venta_Lineas.CantidadColumn.ColumnName))), CDec(gvLineas.GetDataRow(gHitInfo.RowHandle).Item(AlbaranesVentaDS1.Albaranes_Venta_Lineas.DtoColumn.ColumnName)))
                  End If
                  ' Shows the tooltip immediately and as a SuperTip so the content built above is
                  ' displayed.
                  e.Info.ImmediateToolTip = True
                  e.Info.ToolTipType = DevExpress.Utils.ToolTipType.SuperTip
                End If
              End If
            End If
          End If
      End Select
    Catch ex As Exception
      Comun.MsgBox(ex, Me.Text)
    End Try
  End Sub

#End Region

End Class
