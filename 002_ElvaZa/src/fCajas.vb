''' <summary>
''' A Windows form for viewing and editing records of the Cajas table from a typed dataset bound
''' through bsCajas. Rows arrive by ID through the public Cargar overloads or through the
''' maintenance picker behind linkCaja. Before any save, append, navigation or close, edits pass
''' through TerminaEdicion, which checks the bank, printer and client fields and marks failures on
''' DxErrorProvider1. Only when no field is marked does it commit the pending edit.
''' ActualizaCambiosPantalla runs after most changes to rebuild the title and to enable the controls
''' when rows are loaded or disable them when none are. When a save hits a concurrency conflict, the
''' user is offered a reload of the same IDs, which discards unsaved edits.
''' </summary>
Public Class fCajas
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Loads a fresh CajasDS, lets the user pick records in the maintenance screen, and loads the
    ''' chosen IDs here. An empty selection changes nothing, because Cargar skips empty lists.
    ''' Errors are shown to the user rather than thrown, since this is an event handler.
    ''' </summary>
    Private Sub linkCaja_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkCaja.OpenLink
        Try
            ''-----------------------------------------------------------------
            Dim oManto As EnlaceDatos.CajasDS
            Dim aSeleccion As ArrayList
            ''-----------------------------------------------------------------
            oManto = New EnlaceDatos.CajasDS
            oManto.Cargar()
            aSeleccion = Comun.AbrirMantenimiento(oManto, Me.Text, False, True)
            ''-----------------------------------------------------------------
            Cargar(aSeleccion)
            ''-----------------------------------------------------------------
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Guardar lets every exception through, so this handler sorts them out. A concurrency conflict
    ''' may lead to a reload, and any other error is just shown.
    ''' </summary>
    Private Sub tsbGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbGrabar.Click
        Try
            Guardar()
        Catch evt As System.Data.DBConcurrencyException
            If MsgBox("Los datos en pantalla han sido modificados por otro usuario, o por otro proceso." & vbCrLf & " ¿Desea volver a cargar los datos?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                Dim aSeleccion As ArrayList
                ' The loaded IDs must be read before LimpiarFormulario clears the dataset, or no
                ' IDs would be left to reload. The same rows are then fetched again with current
                ' database values, and the user's unsaved edits are lost.
                aSeleccion = CajasDS1.DameIDsCargados
                LimpiarFormulario()
                Cargar(aSeleccion)
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' TerminaEdicion runs first so that an edit still held in a bound control reaches the row
    ''' before TieneCambios checks it. Otherwise a change typed just before closing could go
    ''' unnoticed.
    ''' </summary>
    Private Sub fCajas_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            TerminaEdicion()
            If CajasDS1.TieneCambios Then
                Select Case MsgBox("Existen cambios sin actualizar en la BD. ¿Desea guardar antes de salir?", MsgBoxStyle.YesNoCancel, Me.Text)
                    Case MsgBoxResult.Yes
                        ' Guardar returns False when validation fails, because its result then
                        ' keeps the default False. Closing is cancelled so the user can correct
                        ' the marked fields.
                        If Not Guardar() Then e.Cancel = True
                    Case MsgBoxResult.No
                    Case MsgBoxResult.Cancel
                        e.Cancel = True
                End Select
            End If
        Catch evt As System.Data.DBConcurrencyException
            If MsgBox("Los datos en pantalla han sido modificados por otro usuario, o por otro proceso." & vbCrLf & " ¿Desea volver a cargar los datos?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                Dim aSeleccion As ArrayList
                aSeleccion = CajasDS1.DameIDsCargados
                LimpiarFormulario()
                Cargar(aSeleccion)
                ' After the reload the form stays open so the user sees the refreshed data. If the
                ' user declines the reload, e.Cancel is not set here and the form closes.
                e.Cancel = True
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
            ' Any other error keeps the form open.
            e.Cancel = True
        End Try
    End Sub

    ''' <summary>
    ''' Wraps a single ID in a list for the list overload. For example, Cargar(5) becomes
    ''' Cargar({5}).
    ''' </summary>
    Public Sub Cargar(ByVal IDCaja As Integer)
        Try
            Dim aSeleccion As ArrayList
            aSeleccion = New ArrayList
            aSeleccion.Add(IDCaja)
            Cargar(aSeleccion)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub


    ''' <summary>
    ''' Permite cargar en pantalla una información concreta de Cajas
    ''' </summary>
    ''' <param name="IDCajas">Identificadores de las Cajas que se quieren mostrar
    ''' en pantalla</param>
    ''' <remarks></remarks>
    Public Sub Cargar(ByVal IDCajas As ArrayList)
        Try
            ' An empty list loads nothing and leaves the current contents as they are.
            If IDCajas.Count > 0 Then CajasDS1.Cargar(IDCajas)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub


    ''' <summary>
    ''' Graba en la Base de Datos los datos contendos en pantalla
    ''' </summary>
    ''' <returns>True si ha grabado datos. False en cualquier otro caso</returns>
    ''' <remarks></remarks>
    Private Function Guardar() As Boolean
        ' The result is True only when validation passes and the dataset save completes. When
        ' TerminaEdicion fails, nothing is saved and the function returns its default False.
        ' DBConcurrencyException and other errors reach the caller.
        Try
            If TerminaEdicion() Then
                CajasDS1.Guardar()
                ' Refreshes the title and control state after the save, since the header field
                ' shown in the title may have been edited.
                ActualizaCambiosPantalla()
                MsgBox("Grabación Realizada Correctamente.", MsgBoxStyle.OkOnly, Me.Text)
                Guardar = True
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Controla que el control DataBiding actual pierda el foco y se procesen todos sus 
    ''' datos asociados
    ''' </summary>
    ''' <returns>Devuelve true si todas las validaciones son correctas. False en cualquier otro
    ''' caso</returns>
    ''' <remarks></remarks>
    Private Function TerminaEdicion() As Boolean
        ' With no rows there is nothing to validate, so the result is True. Otherwise the result
        ' is taken from DxErrorProvider1.HasErrors, not from ValidaFormulario's return value.
        ' EndEdit is called only when no field is marked, so an invalid edit stays pending on the
        ' current row.
        Try
            If bsCajas.Count > 0 Then
                '--------------------------------------------------------------------------------------
                ValidaFormulario()
                '--------------------------------------------------------------------------------------
                If Not DxErrorProvider1.HasErrors Then
                    '--------------------------------------------------------------------------------------
                    bsCajas.EndEdit()
                    '--------------------------------------------------------------------------------------
                    TerminaEdicion = True
                End If
                '--------------------------------------------------------------------------------------
            Else
                TerminaEdicion = True
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

#Region "Validaciones de los campos"

    ''' <summary>
    ''' Reads ClienteID from the current row rather than from a control, because
    ''' linkCliente_OpenLink writes the chosen client straight into the row. Setting an empty string
    ''' removes the error mark. When there are no rows, the mark is always cleared.
    ''' </summary>
    Private Sub ValidaClienteTPV()
        Try
            If bsCajas.Count > 0 Then
                If IsDBNull(CType(bsCajas.Current.row, EnlaceDatos.CajasDS.CajasRow).Item(CajasDS1.Cajas.ClienteIDColumn.ColumnName)) Then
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
    ''' Only the combo's displayed text is checked, so any non-empty text passes.
    ''' </summary>
    Private Sub ValidaBanco()
        Try
            If bsCajas.Count > 0 Then
                If cboBancos.Text = String.Empty Then
                    DxErrorProvider1.SetError(cboBancos, "Valor Obligatorio.")
                Else
                    DxErrorProvider1.SetError(cboBancos, String.Empty)
                End If
            Else
                DxErrorProvider1.SetError(cboBancos, String.Empty)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Same rule as the bank check, applied to the printer list filled in fCajas_Load.
    ''' </summary>
    Private Sub ValidaImpresora()
        Try
            If bsCajas.Count > 0 Then
                If cblImpresoras.Text = String.Empty Then
                    DxErrorProvider1.SetError(cblImpresoras, "Valor Obligatorio.")
                Else
                    DxErrorProvider1.SetError(cblImpresoras, String.Empty)
                End If
            Else
                DxErrorProvider1.SetError(cblImpresoras, String.Empty)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' All three checks always run and each one sets or clears only its own mark, so every failing
    ''' field is marked at the same time.
    ''' </summary>
    Private Function ValidaFormulario() As Boolean
        Try
            ValidaBanco()
            ValidaClienteTPV()
            ValidaImpresora()

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Removes all three marks so no stale error is left once the dataset has been cleared.
    ''' </summary>
    Private Sub LimpiaErrores()
        Try
            DxErrorProvider1.SetError(linkCliente, String.Empty)
            DxErrorProvider1.SetError(cboBancos, String.Empty)
            DxErrorProvider1.SetError(cblImpresoras, String.Empty)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Handles navigator buttons so that validation happens before the current row is left and
    ''' before a row is removed. Buttons not listed here keep the navigator's default behaviour.
    ''' </summary>
    Private Sub DataNavigator1_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles DataNavigator1.ButtonClick
        Try
            Select Case e.Button.ButtonType
                Case DevExpress.XtraEditors.NavigatorButtonType.Append
                    ' A new row is added only when the current one is valid. MoveLast then selects
                    ' the row that Nuevo added. Setting e.Handled stops the navigator from adding
                    ' a row of its own as well.
                    If TerminaEdicion() Then
                        ''---------------------------------------------------------------------------
                        CajasDS1.Nuevo()
                        bsCajas.MoveLast()
                    End If
                    e.Handled = True
                    ''---------------------------------------------------------------------------
                Case DevExpress.XtraEditors.NavigatorButtonType.Remove
                    If bsCajas.Count > 0 Then
                        ' Before removing the current row, its IDCaja is checked with
                        ' SePuedeEliminar. When rows depend on it, the row stays and the user is
                        ' told why.
                        If CajasDS1.SePuedeEliminar(CType(bsCajas.Current.Row, EnlaceDatos.CajasDS.CajasRow).IDCaja) Then
                            bsCajas.RemoveCurrent()
                        Else
                            MsgBox("No es posible eliminar el elemento seleccionado. Existen dependencias en la Base de Datos.", MsgBoxStyle.OkOnly, Me.Text)
                        End If
                    End If
                    e.Handled = True
                    ''-------------------------------------------------------------------
                Case DevExpress.XtraEditors.NavigatorButtonType.First, DevExpress.XtraEditors.NavigatorButtonType.PrevPage, DevExpress.XtraEditors.NavigatorButtonType.Prev, DevExpress.XtraEditors.NavigatorButtonType.Next, DevExpress.XtraEditors.NavigatorButtonType.NextPage, DevExpress.XtraEditors.NavigatorButtonType.Last
                    ''-------------------------------------------------------------------
                    If Not TerminaEdicion() Then e.Handled = True
            End Select
            ' Runs after every button, so removing the last row also resets the title and disables
            ' the controls.
            ActualizaCambiosPantalla()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub


    ''' <summary>
    ''' Carga las longitudes máximas permitidas en los campos
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CargaMaxLengths()
        ' Limits each text editor to its column's MaxLength from the dataset schema, so the editor
        ' can't accept a value longer than the column holds.
        Try
            With CajasDS1.Cajas
                '-------------------------------------------------------------------------------
                txtCabeceraTicket.Properties.MaxLength = .CabeceraTicketColumn.MaxLength
                txtCodigo.Properties.MaxLength = .CodigoColumn.MaxLength
                txtNombreTienda.Properties.MaxLength = .NombreTiendaColumn.MaxLength
                txtPieTicket.Properties.MaxLength = .PieTicketColumn.MaxLength
            End With
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Loads the bank list for the combo and applies the field length limits. It then fills the
    ''' printer list with the installed printer names. Controls start disabled because no row is
    ''' loaded yet.
    ''' </summary>
    Private Sub fCajas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        Dim dlgPrint As PrintDialog
        Try
            '-------------------------------------------------------------------------------
            BancosDS1.CargarMantenimiento()
            '-------------------------------------------------------------------------------
            CargaMaxLengths()
            '-------------------------------------------------------------------------------
            dlgPrint = New PrintDialog
            '------------------------imprimir--------------------------------------------------
            For i = 0 To System.Drawing.Printing.PrinterSettings.InstalledPrinters.Count - 1
                Me.cblImpresoras.Properties.Items.Add(System.Drawing.Printing.PrinterSettings.InstalledPrinters(i))
            Next
            '--------------------------------------------------------------------------------------
            Comun.ActivarDesactivarControles(Me, False)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' The dataset is cleared first so that ActualizaCambiosPantalla sees zero rows, resets the
    ''' title and disables the controls.
    ''' </summary>
    Private Sub LimpiarFormulario()
        Try
            '----------------------------------------------------------
            CajasDS1.Clear()
            '----------------------------------------------------------
            LimpiaErrores()
            '----------------------------------------------------------
            ActualizaCambiosPantalla()
            '----------------------------------------------------------
            txtCodigo.Focus()
            '----------------------------------------------------------
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub tsbCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbCancelar.Click
        Try
            ' AndAlso skips the confirmation entirely when nothing is loaded.
            If bsCajas.Count > 0 AndAlso MsgBox("Los datos en pantalla se limpiarán. ¿Desea continuar?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                LimpiarFormulario()
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Navigation, loading and clearing all move the current row, so the title and control state
    ''' follow it.
    ''' </summary>
    Private Sub bsCajas_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsCajas.CurrentChanged
        Try
            ActualizaCambiosPantalla()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Only acts when a row is loaded, and uses only the first client ID the picker returns. Both
    ''' ClienteID and the display name in TempCliente are written straight into the row.
    ''' ResetCurrentItem then makes the bound controls reread the row, because these assignments are
    ''' made in code and not through a control.
    ''' </summary>
    Private Sub linkCliente_OpenLink(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkCliente.OpenLink
        Try
            If bsCajas.Count > 0 Then
                Dim oMantoClientes As EnlaceDatos.ClientesDS
                Dim aSeleccion As ArrayList
                oMantoClientes = New EnlaceDatos.ClientesDS
                oMantoClientes.CargarMantenimiento()
                aSeleccion = Comun.AbrirMantenimiento(oMantoClientes, Me.Text, False, False)
                If aSeleccion.Count > 0 Then
                    CType(bsCajas.Current.row, EnlaceDatos.CajasDS.CajasRow).ClienteID = CInt(aSeleccion(0))
                    CType(bsCajas.Current.row, EnlaceDatos.CajasDS.CajasRow).TempCliente = EnlaceDatos.ClientesDS.DameNombreComercial(CInt(aSeleccion(0)))
                    '-------------------------------------------------------------------------------
                    bsCajas.ResetCurrentItem()
                End If
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' With rows loaded, the title comes from the column named by CampoCabecera. If that value is
    ''' null, the title is left unchanged. With no rows, the title is built from Nothing and all
    ''' controls are disabled.
    ''' </summary>
    Private Sub ActualizaCambiosPantalla()
        Try
            ''----------------------------------------------------------------
            If bsCajas.Count > 0 Then
                ''----------------------------------------------------------------
                If Not IsDBNull(CType(bsCajas.Current.row, EnlaceDatos.CajasDS.CajasRow).Item(CajasDS1.CampoCabecera)) Then Me.Text = Formularios.Titulo(Me, CStr(CType(bsCajas.Current.row, EnlaceDatos.CajasDS.CajasRow).Item(CajasDS1.CampoCabecera)))
                ''----------------------------------------------------------------
                Comun.ActivarDesactivarControles(Me, True)
            Else
                Me.Text = Formularios.Titulo(Me, Nothing)
                Comun.ActivarDesactivarControles(Me, False)
            End If
            ''----------------------------------------------------------------
        Catch ex As Exception
            Throw ex
            ''----------------------------------------------------------------
        End Try
    End Sub

    ''' <summary>
    ''' Opens the client form for the current row's client, and only when the row has a ClienteID.
    ''' The client is loaded only if OpenForm returns True.
    ''' </summary>
    Private Sub linkClienteID_OpenLink(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkClienteID.OpenLink
        Try
            If bsCajas.Count > 0 AndAlso Not IsDBNull(CType(bsCajas.Current.row, EnlaceDatos.CajasDS.CajasRow).Item(CajasDS1.Cajas.ClienteIDColumn.ColumnName)) Then
                ''--------------------------------------------------------------------------------
                Dim fClientes As fClientes
                ''--------------------------------------------------------------------------------
                fClientes = New fClientes
                ''--------------------------------------------------------------------------------
                If Comun.OpenForm(fClientes, CType(Me.ParentForm, fPrincipal), True) Then
                    ''--------------------------------------------------------------------------------
                    fClientes.Cargar(CType(bsCajas.Current.row, EnlaceDatos.CajasDS.CajasRow).ClienteID)
                    ''--------------------------------------------------------------------------------
                End If
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub
End Class
