' Runs the customer maintenance form's load and save cycle: the chosen client IDs go through
' Cargar into the client, tariff, order, delivery note and sales invoice datasets. Saving always
' goes through TerminaEdicion first, which pushes pending control and grid edits into ClientesDS1
' and TarifasDS1 and returns False when DxErrorProvider1 holds errors. Guardar then writes both
' datasets in one call. The save button and form closing share the same concurrency handling,
' which reloads the same client IDs after clearing the form. The day-of-payment and ledger account
' validators only set or clear error marks on DxErrorProvider1 and throw nothing of their own.
#Region " Imports "

Imports EnlaceDatos

#End Region

Partial Public Class fClientes
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Eventos "

    Private Sub linkCliente_OpenLink(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkCliente.OpenLink
        Try
            Dim ClientesDS1 As New ClientesDS
            ClientesDS1.CargarMantenimiento()
            ' The IDs chosen in the maintenance window go to Cargar, which loads nothing when the
            ' list is empty.
            Dim IDs As ArrayList = Comun.AbrirMantenimiento(ClientesDS1, Me.Text, False, True)
            Cargar(IDs)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub tsbGrabar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbGrabar.Click
        Try
            Guardar()
        Catch exDBConcurrency As DBConcurrencyException
            If MsgBox("Los datos en pantalla han sido modificados por otro usuario, o por otro proceso." & vbCrLf & " ¿Desea volver a cargar los datos?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                ' The loaded IDs are read before LimpiarFormulario runs so the reload targets the
                ' same clients.
                Dim IDs As ArrayList = ClientesDS1.DameIDsCargados
                LimpiarFormulario()
                Cargar(IDs)
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub fClientes_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Edits still sitting in controls must be committed first or TieneCambios would miss
            ' them.
            TerminaEdicion()
            If ClientesDS1.TieneCambios Or TarifasDS1.TieneCambios Then
                Select Case MsgBox("Existen cambios sin actualizar en la BD. ¿Desea guardar antes de salir?", MsgBoxStyle.YesNoCancel, Me.Text)
                    Case MsgBoxResult.Yes
                        ' Guardar returns False when validation errors stop the save, which keeps
                        ' the form open for correction.
                        If Guardar() = False Then e.Cancel = True
                    Case MsgBoxResult.Cancel
                        e.Cancel = True
                End Select
            End If
        Catch exDBConcurrency As DBConcurrencyException
            ' If the user picks Cancel here, e.Cancel stays False and the form closes without
            ' saving.
            If MsgBox("Los datos en pantalla han sido modificados por otro usuario, o por otro proceso." & vbCrLf & " ¿Desea volver a cargar los datos?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                Dim IDs As ArrayList = ClientesDS1.DameIDsCargados
                LimpiarFormulario()
                Cargar(IDs)
                ' The form stays open after the reload so the user sees the refreshed data.
                e.Cancel = True
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
            ' Any other failure keeps the form open rather than losing the edits.
            e.Cancel = True
        End Try
    End Sub

#End Region

#Region " Cargar "

    ''' <summary>
    ''' Wraps a single ID in a list, e.g. 42 becomes a one-element list, and reuses the list
    ''' overload.
    ''' </summary>
    Public Overloads Sub Cargar(ByVal IDCliente As Integer)
        Try
            Dim IDs As New ArrayList
            IDs.Add(IDCliente)
            Cargar(IDs)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' An empty list leaves every dataset as it was; otherwise all five datasets are loaded for the
    ''' same clients.
    ''' </summary>
    Public Overloads Sub Cargar(ByVal IDClientes As ArrayList)
        Try
            If IDClientes.Count > 0 Then
                ClientesDS1.Cargar(IDClientes)
                TarifasDS1.CargarCliente(IDClientes)
                ' The filter is "ClienteID IN (" plus whatever ArrayListToString returns for the
                ' IDs, plus ")".
                PedidosDS1.CargarMantenimientoPedidos("ClienteID IN (" & EnlaceDatos.Comun.ArrayListToString(IDClientes) & ")", True)
                AlbaranesVentaDS1.CargarMantenimiento("ClienteID IN (" & EnlaceDatos.Comun.ArrayListToString(IDClientes) & ")", True)
                ' Unlike the order and delivery note loads, this call passes no second argument.
                FacturasVentaDS1.CargarMantenimiento("ClienteID IN (" & EnlaceDatos.Comun.ArrayListToString(IDClientes) & ")")
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

#End Region

#Region " Guardar "

    Private Function Guardar() As Boolean
        Try
            If TerminaEdicion() Then
                ' TarifasDS1 is handed to the client save so tariff rows are written in the same
                ' call.
                ClientesDS1.Guardar(TarifasDS1)
                ActualizaCambiosPantalla()
                MsgBox("Grabación Realizada Correctamente.", MsgBoxStyle.OkOnly, Me.Text)
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Returns True when no client is bound, since there is nothing to commit.
    ''' </summary>
    Private Function TerminaEdicion() As Boolean

        Try
            If bsClientes.Count > 0 Then
                ValidaFormulario()
                ' Exit Try jumps past End Try to the end of the function, so the Boolean result is
                ' its default False and Guardar skips the save.
                If DxErrorProvider1.HasErrors Then Exit Try
                ' Date editors validate here so their typed text reaches the bound row before
                ' EndEdit.
                dtFechaAlta.DoValidate()
                dtFechaBaja.DoValidate()

                ' EndEdit commits the current client and address rows, making the edits visible as
                ' dataset changes.
                bsClientes.EndEdit()
                bsClientesDirecciones.EndEdit()
                ' The cast assumes the grid's focused view is a GridView; CloseEditor and
                ' UpdateCurrentRow push an open cell edit into its tariff row.
                With CType(dgTarifas.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView)
                    .CloseEditor()
                    .UpdateCurrentRow()
                End With
                Return True
            Else
                Return True
            End If
        Catch ex As Exception
            Throw ex
        End Try

    End Function

#End Region

#Region "Validaciones"

    ''' <summary>
    ''' Each of the three payment-day boxes follows the same rule: blank is accepted, non-numeric or
    ''' outside 1 to 31 is marked, and 0 clears the column to null, e.g. "15" passes, "32" is
    ''' marked, "0" nulls DiaPago1.
    ''' </summary>
    Private Sub ValidaDiasPago()
        Try
            If bsClientes.Count > 0 Then
                If Trim(txtDiaPago1.Text) <> String.Empty Then
                    If Not IsNumeric(Trim(txtDiaPago1.Text)) Then
                        DxErrorProvider1.SetError(txtDiaPago1, "Formato Incorrecto.")
                    ElseIf CInt(Trim(txtDiaPago1.Text)) = 0 Then
                        ' The column is set to null instead of storing 0, and Refresh redraws the
                        ' box from the row.
                        CType(bsClientes.Current.Row, ClientesDS.ClientesRow).SetDiaPago1Null()
                        txtDiaPago1.Refresh()
                        DxErrorProvider1.SetError(txtDiaPago1, String.Empty)
                    ElseIf CInt(Trim(txtDiaPago1.Text)) < 1 Or CInt(Trim(txtDiaPago1.Text)) > 31 Then
                        DxErrorProvider1.SetError(txtDiaPago1, "Formato Incorrecto.")
                    Else
                        DxErrorProvider1.SetError(txtDiaPago1, String.Empty)
                    End If
                Else
                    DxErrorProvider1.SetError(txtDiaPago1, String.Empty)
                End If

                If Trim(txtDiaPago2.Text) <> String.Empty Then
                    If Not IsNumeric(Trim(txtDiaPago2.Text)) Then
                        DxErrorProvider1.SetError(txtDiaPago2, "Formato Incorrecto.")
                    ElseIf CInt(Trim(txtDiaPago2.Text)) = 0 Then
                        CType(bsClientes.Current.Row, ClientesDS.ClientesRow).SetDiaPago2Null()
                        txtDiaPago2.Refresh()
                        DxErrorProvider1.SetError(txtDiaPago2, String.Empty)
                    ElseIf CInt(Trim(txtDiaPago2.Text)) < 1 Or CInt(Trim(txtDiaPago2.Text)) > 31 Then
                        DxErrorProvider1.SetError(txtDiaPago2, "Formato Incorrecto.")
                    Else
                        DxErrorProvider1.SetError(txtDiaPago2, String.Empty)
                    End If
                Else
                    DxErrorProvider1.SetError(txtDiaPago2, String.Empty)
                End If

                If Trim(txtDiaPago3.Text) <> String.Empty Then
                    If Not IsNumeric(Trim(txtDiaPago3.Text)) Then
                        DxErrorProvider1.SetError(txtDiaPago3, "Formato Incorrecto.")
                        Exit Sub
                    ElseIf CInt(Trim(txtDiaPago3.Text)) = 0 Then
                        CType(bsClientes.Current.Row, ClientesDS.ClientesRow).SetDiaPago3Null()
                        txtDiaPago3.Refresh()
                        DxErrorProvider1.SetError(txtDiaPago3, String.Empty)
                    ElseIf CInt(Trim(txtDiaPago3.Text)) < 1 Or CInt(Trim(txtDiaPago3.Text)) > 31 Then
                        DxErrorProvider1.SetError(txtDiaPago3, "Formato Incorrecto.")
                    Else
                        DxErrorProvider1.SetError(txtDiaPago3, String.Empty)
                    End If
                Else
                    DxErrorProvider1.SetError(txtDiaPago3, String.Empty)
                End If
            Else
                ' With no client bound, earlier marks are cleared so they cannot block
                ' TerminaEdicion.
                DxErrorProvider1.SetError(txtDiaPago1, String.Empty)
                DxErrorProvider1.SetError(txtDiaPago2, String.Empty)
                DxErrorProvider1.SetError(txtDiaPago3, String.Empty)
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' The ledger account only has to be numeric when filled in; no length or range is checked.
    ''' </summary>
    Private Sub ValidaCuentaContable()
        Try
            If bsClientes.Count > 0 Then
                If Trim(txtCtaContable.Text) <> String.Empty Then
                    If Not IsNumeric(Trim(txtCtaContable.Text)) Then
                        DxErrorProvider1.SetError(txtCtaContable, "Formato Incorrecto.")
                    Else
                        DxErrorProvider1.SetError(txtCtaContable, String.Empty)
                    End If
                Else
                    DxErrorProvider1.SetError(txtCtaContable, String.Empty)
                End If
            Else
                ' Clearing the mark when no client is bound stops a stale error from making
                ' DxErrorProvider1.HasErrors true.
                DxErrorProvider1.SetError(txtCtaContable, String.Empty)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

#End Region

End Class
