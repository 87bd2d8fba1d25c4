' Edits bank records held in the typed BancosDS1 dataset, which is shown through the bsBancos
' binding source and the bound text boxes. Rows are loaded by ID list, either from the maintenance
' lookup or from outside callers, and are saved from the toolbar or when the form closes. Before
' anything saves or moves, TerminaEdicion commits the pending edit. Afterwards
' ActualizaCambiosPantalla sets the title from the current row and enables the controls only while
' rows exist. A concurrency conflict offers to clear the form and reload the same IDs, and three
' buttons check or fill in the account number, IBAN and BIC through helper routines.
Imports EnlaceDatos
Imports EnlaceDatos.Comun
Imports EnlaceDatos.BancosDS

Public Class fBancos
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        'Agregar cualquier inicialización después de la llamada a InitializeComponent()

    End Sub

    ''' <summary>
    ''' A separate BancosDS, filled by CargarMantenimiento, feeds the maintenance lookup, and only
    ''' the IDs it returns are loaded into this form's own dataset.
    ''' </summary>
    Private Sub linkBanco_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkBanco.OpenLink
        Try
            Dim BancosDS As New BancosDS
            BancosDS.CargarMantenimiento()

            ' An empty selection gives an empty list, which Cargar ignores, so the current
            ' contents stay on screen.
            Dim IDBancos As ArrayList = AbrirMantenimiento(BancosDS, Me.Text, False, True)
            Cargar(IDBancos)

        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub tsbGrabar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbGrabar.Click
        Try
            'Guardamos
            Guardar()
        Catch errDB As System.Data.DBConcurrencyException
            ' The loaded IDs are read before LimpiarFormulario clears the dataset, because
            ' afterwards they would be gone. Reloading them brings in the current database values.
            ' Choosing Cancel keeps the unsaved edits on screen.
            If MsgBox("Los datos en pantalla han sido modificados por otro usuario, o por otro proceso." & ControlChars.NewLine _
                        & " ¿Desea volver a cargar los datos?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                'obtener las pk de las filas cargadas
                Dim alID As ArrayList = Me.BancosDS1.DameIDsCargados
                'Limpiaqr el formulario
                LimpiarFormulario()
                'Carga de datos
                Cargar(alID)
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub fBancos_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Edits still sitting in the bound controls are committed first, so TieneCambios can
            ' see them.
            TerminaEdicion()

            If BancosDS1.TieneCambios Then
                ' Yes saves and then closes, No closes and drops the changes, and Cancel keeps the
                ' form open.
                Select Case MsgBox("Existen cambios sin actualizar en la BD. ¿Desea guardar antes de salir?", MsgBoxStyle.YesNoCancel, Me.Text)
                    Case MsgBoxResult.Yes
                        'Guardamos
                        Guardar()
                    Case MsgBoxResult.Cancel
                        e.Cancel = True
                End Select
            End If
        Catch errDB As System.Data.DBConcurrencyException
            If MsgBox("Los datos en pantalla han sido modificados por otro usuario, o por otro proceso." & ControlChars.NewLine _
                        & " ¿Desea volver a cargar los datos?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                'obtener las pk de las filas cargadas
                Dim alID As ArrayList = Me.BancosDS1.DameIDsCargados
                'Limpiaqr el formulario
                LimpiarFormulario()
                'Carga de datos
                Cargar(alID)

                ' After the reload, closing is cancelled so the user can review the fresh data
                ' before leaving.
                e.Cancel = True
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
            ' Any other error, including a failed save, keeps the form open so the edits are not
            ' lost.
            e.Cancel = True
        End Try
    End Sub

    ''' <summary>
    ''' Wraps the single ID in a one-element list and reuses the list overload, for example 7
    ''' becomes a list holding only 7.
    ''' </summary>
    Public Sub Cargar(ByVal IDBanco As Integer)
        Try
            Dim ClientesDS As New ArrayList
            ClientesDS.Add(IDBanco)

            Cargar(ClientesDS)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub


    ''' <summary>
    ''' A list with no items loads nothing and leaves the current rows in place. A Nothing list
    ''' fails on Count and the error is passed back to the caller.
    ''' </summary>
    Public Sub Cargar(ByVal IDBancos As ArrayList)
        Try
            If IDBancos.Count > 0 Then
                BancosDS1.Cargar(IDBancos)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' The order matters. The edit is committed to the row before BancosDS1.Guardar writes, and the
    ''' screen is refreshed after it. A DBConcurrencyException is rethrown so that the callers can
    ''' offer the reload.
    ''' </summary>
    Private Sub Guardar()
        Try
            'Termina Edicion
            TerminaEdicion()
            'Actualizar BD
            BancosDS1.Guardar()
            ActualizaCambiosPantalla()
            MsgBox("Grabación Realizada Correctamente.", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' EndEdit is skipped when the binding source has no rows.
    ''' </summary>
    Private Sub TerminaEdicion()
        Try
            If bsBancos.Count > 0 Then
                bsBancos.EndEdit()
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub DataNavigator1_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles DataNavigator1.ButtonClick
        Try
            Select Case e.Button.ButtonType
                ' The current row is committed before Nuevo adds a new one. MoveLast then goes to
                ' the last position, where the new row is expected to be. Handled stops the
                ' navigator from appending a second row of its own.
                Case DevExpress.XtraEditors.NavigatorButtonType.Append
                    TerminaEdicion()
                    Me.BancosDS1.Nuevo()
                    Me.bsBancos.MoveLast()
                    e.Handled = True
                ' The current row is removed only when one exists, and Handled keeps the navigator
                ' from removing it again.
                Case DevExpress.XtraEditors.NavigatorButtonType.Remove
                    If bsBancos.Count > 0 Then
                        bsBancos.RemoveCurrent()
                    End If
                    e.Handled = True
                ' For the move buttons the edit is committed but Handled stays False, so the
                ' navigator still moves.
                Case DevExpress.XtraEditors.NavigatorButtonType.Next, _
                        DevExpress.XtraEditors.NavigatorButtonType.NextPage, _
                        DevExpress.XtraEditors.NavigatorButtonType.Prev, _
                        DevExpress.XtraEditors.NavigatorButtonType.PrevPage, _
                        DevExpress.XtraEditors.NavigatorButtonType.First, _
                        DevExpress.XtraEditors.NavigatorButtonType.Last
                    'Terminamos la edición
                    TerminaEdicion()
            End Select
            ' Runs after every button, so the title and the enabled state follow the new position
            ' or the new row count.
            Call ActualizaCambiosPantalla()
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Each text box is limited to the MaxLength of its dataset column, so typed values fit the
    ''' column.
    ''' </summary>
    Private Sub CargaMaxLengths()
        Try
            txtCIF.Properties.MaxLength = Me.BancosDS1.Bancos.CIFColumn.MaxLength
            txtCodPostal.Properties.MaxLength = Me.BancosDS1.Bancos.CodPostalColumn.MaxLength
            txtCuentaBancaria.Properties.MaxLength = Me.BancosDS1.Bancos.CuentaBancariaColumn.MaxLength
            txtDireccion.Properties.MaxLength = Me.BancosDS1.Bancos.DireccionColumn.MaxLength
            txtFax.Properties.MaxLength = Me.BancosDS1.Bancos.FaxColumn.MaxLength
            txtNombre.Properties.MaxLength = Me.BancosDS1.Bancos.NombreColumn.MaxLength
            txtPais.Properties.MaxLength = Me.BancosDS1.Bancos.PaisColumn.MaxLength
            txtPoblacion.Properties.MaxLength = Me.BancosDS1.Bancos.PoblacionColumn.MaxLength
            txtProvincia.Properties.MaxLength = Me.BancosDS1.Bancos.ProvinciaColumn.MaxLength
            txtTelefono.Properties.MaxLength = Me.BancosDS1.Bancos.TelefonoColumn.MaxLength
            txtCuentaBancaria.Properties.MaxLength = Me.BancosDS1.Bancos.CuentaBancariaColumn.MaxLength
            txtCodSufijo.Properties.MaxLength = Me.BancosDS1.Bancos.CodSufijoColumn.MaxLength
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' The controls start disabled because no row is loaded until Cargar runs.
    ''' </summary>
    Private Sub fBancos_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            'Establecemos MaxLenght en los controles
            CargaMaxLengths()
            'desactivamos todos los controles
            ActivarDesactivarControles(Me, False)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Clearing through the DataSet base empties every table. The refresh that follows then finds
    ''' no rows, resets the title and disables the controls.
    ''' </summary>
    Private Sub LimpiarFormulario()
        Try
            'Limpiar el dataset
            DirectCast(Me.BancosDS1, DataSet).Clear()
            Call ActualizaCambiosPantalla()

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Confirmation is asked only when there is something on screen to discard.
    ''' </summary>
    Private Sub tsbCancelar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbCancelar.Click
        Try
            If Me.bsBancos.Count > 0 Then
                'Pedimos confirmación de borrado
                If MsgBox("Los datos en pantalla se limpiarán. ¿Desea continuar?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                    Call LimpiarFormulario()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the title and the control state in step when the user moves to another row.
    ''' </summary>
    Private Sub bsBancos_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsBancos.CurrentChanged
        Try
            Call ActualizaCambiosPantalla()
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub


    ''' <summary>
    ''' With rows present, the title uses the column named by CampoCabecera in the current row. If
    ''' that value is DBNull, the previous title is kept but the controls are still enabled. With no
    ''' rows, Titulo receives Nothing and the controls are disabled.
    ''' </summary>
    Private Sub ActualizaCambiosPantalla()
        Try
            If bsBancos.Count > 0 Then
                If Not IsDBNull(CType(bsBancos.Current.row, BancosRow).Item(Me.BancosDS1.CampoCabecera)) Then
                    Me.Text = Formularios.Titulo(Me, CStr(CType(bsBancos.Current.row, BancosRow).Item(Me.BancosDS1.CampoCabecera)))
                End If
                ActivarDesactivarControles(Me, True)
            Else
                Me.Text = Formularios.Titulo(Me, Nothing)
                ActivarDesactivarControles(Me, False)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' The account text is trimmed and passed through EliminaCaracteresRaros before DigitoControl
    ''' checks it. If the cleaned value differs from what was typed, for example because of a
    ''' trailing space, the cleaned value is written back and EndEdit commits it to the row.
    ''' </summary>
    Private Sub btnDigitoControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDigitoControl.Click
        Try
            Dim CorrectedCCC As String

            If bsBancos.Count > 0 Then
                CorrectedCCC = Trim(txtCuentaBancaria.Text)
                CorrectedCCC = EliminaCaracteresRaros(CorrectedCCC)
                If BRANOTRA.Comun.DigitoControl(CorrectedCCC) Then
                    If CorrectedCCC <> txtCuentaBancaria.Text Then
                        txtCuentaBancaria.Text = CorrectedCCC
                        bsBancos.EndEdit()
                        MsgBox("Se ha corregido la cuenta bancaria." & ControlChars.NewLine & "Cuenta Bancaria Correcta.", MsgBoxStyle.OkOnly, Me.Text)
                    Else
                        MsgBox("La cuenta bancaria introducida es correcta.", MsgBoxStyle.OkOnly, Me.Text)
                    End If
                Else
                    MessageBox.Show("La cuenta bancaria introducida es erronea.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End If
        Catch ex As Exception
            ' Only the exception message is shown here, not the whole exception.
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' When an IBAN is entered, it is compared with the IBAN that DameIBAN builds from the cleaned
    ''' account, and the account is not checked with DigitoControl first. When the IBAN is empty, a
    ''' new one is generated only if the account passes DigitoControl.
    ''' </summary>
    Private Sub btnIBAN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIBAN.Click
        Try
            If bsBancos.Count > 0 Then
                'Obtenemos el Banco
                Dim BancoRow As BancosDS.BancosRow

                BancoRow = bsBancos.Current.Row
                Dim CorrectedCCC, IBAN, IBAN_Calculado As String

                IBAN = EliminaCaracteresRaros(Trim(txtIBAN.Text))
                CorrectedCCC = EliminaCaracteresRaros(Trim(txtCuentaBancaria.Text))
                If IBAN <> String.Empty Then
                    IBAN_Calculado = BRANOTRA.Comun.DameIBAN(CorrectedCCC)
                    If IBAN_Calculado = IBAN Then
                        ' A match that differs from the typed text only by trimming or cleaning is
                        ' written back as the cleaned value.
                        If IBAN <> txtIBAN.Text Then
                            txtIBAN.Text = IBAN
                            bsBancos.EndEdit()
                            MsgBox("Se ha corregido el código IBAN." & ControlChars.NewLine & "Código IBAN Correcto.", MsgBoxStyle.OkOnly, Me.Text)
                        Else
                            MsgBox("Código IBAN Correcto.", MsgBoxStyle.OkOnly, Me.Text)
                        End If
                    Else
                        MsgBox("Código IBAN Incorrecto.", MsgBoxStyle.OkOnly, Me.Text)
                    End If
                Else
                    If BRANOTRA.Comun.DigitoControl(CorrectedCCC) Then
                        Dim IBAN_nuevo As String

                        IBAN_nuevo = BRANOTRA.Comun.DameIBAN(CorrectedCCC)
                        txtIBAN.Text = IBAN_nuevo
                        bsBancos.EndEdit()
                        MsgBox("Se ha corregido el código IBAN." & ControlChars.NewLine & "Código IBAN Correcto.", MsgBoxStyle.OkOnly, Me.Text)
                    Else
                        MsgBox("La cuenta bancaria introducida es erronea.", MsgBoxStyle.OkOnly, Me.Text)
                    End If
                End If

                BancoRow = Nothing
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Works like the IBAN check, but the code is built by EnlaceDatos.Comun.DameBIC from the
    ''' cleaned account number.
    ''' </summary>
    Private Sub btnSWIFT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSWIFT.Click
        Try
            If bsBancos.Count > 0 Then
                'Obtenemos el Banco
                Dim BancoRow As BancosDS.BancosRow

                BancoRow = bsBancos.Current.Row
                Dim CorrectedCCC, BIC, BIC_Calculado As String

                BIC = EliminaCaracteresRaros(Trim(txtSWIFT.Text))
                CorrectedCCC = EliminaCaracteresRaros(Trim(txtCuentaBancaria.Text))
                ' When a BIC is entered, it must equal the computed one exactly after cleaning. A
                ' differing spelling counts as incorrect and nothing is written.
                If BIC <> String.Empty Then
                    BIC_Calculado = EnlaceDatos.Comun.DameBIC(CorrectedCCC)
                    If BIC_Calculado = BIC Then
                        If BIC <> txtSWIFT.Text Then
                            txtSWIFT.Text = BIC
                            bsBancos.EndEdit()
                            MsgBox("Se ha corregido el código BIC." & ControlChars.NewLine & "Código BIC Correcto.", MsgBoxStyle.OkOnly, Me.Text)
                        Else
                            MsgBox("Código BIC Correcto.", MsgBoxStyle.OkOnly, Me.Text)
                        End If
                    Else
                        MsgBox("Código BIC Incorrecto.", MsgBoxStyle.OkOnly, Me.Text)
                    End If
                Else
                    If BRANOTRA.Comun.DigitoControl(CorrectedCCC) Then
                        Dim SWIFT_nuevo As String

                        SWIFT_nuevo = EnlaceDatos.Comun.DameBIC(CorrectedCCC)
                        ' An empty result from DameBIC means no code could be derived, so the
                        ' field is left unchanged and the user is told to ask the bank.
                        If SWIFT_nuevo <> String.Empty Then
                            txtSWIFT.Text = SWIFT_nuevo
                            bsBancos.EndEdit()
                            MsgBox("Se ha corregido el código BIC." & ControlChars.NewLine & "Código BIC Correcto.", MsgBoxStyle.OkOnly, Me.Text)
                        Else
                            MsgBox("No ha sido posible conseguir el código BIC." & ControlChars.NewLine & _
                                    "Consulte con la entidad financiera", MsgBoxStyle.OkOnly, Me.Text)
                        End If
                    Else
                        MsgBox("La cuenta bancaria introducida es erronea.", MsgBoxStyle.OkOnly, Me.Text)
                    End If
                End If

                BancoRow = Nothing
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub
End Class
