' Manages users and their permissions on the configuration form: a radio group picks the tab page,
' a data navigator moves through and edits the users binding source, and two list boxes move
' permission IDs between the assigned and unassigned sets of the current user. Every permission
' change first goes to UsuariosDS1 for the current user's IDUsuario, and then the same ID list
' goes to PermisosDS1 so both lists show the new split. Changing user goes through TerminaEdicion,
' which runs every validator and commits only when DxErrorProvider1 reports no errors.
' ActualizaCambiosPantalla then reloads the permission lists and locks the editing controls when
' the login is "admin".
Imports EnlaceDatos

Partial Public Class fConfiguracion
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Windows Form Designer generated code "

#End Region

    ''' <summary>
    ''' Maps the radio group's string EditValue to a tab page; a value matching none of the five
    ''' cases leaves the selected tab as it was.
    ''' </summary>
    Private Sub rgMenu_EditValueChanged(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) _
                            Handles rgMenu.EditValueChanged
        Try
            Select Case rgMenu.EditValue
                Case "General"
                    xtcConfiguracion.SelectedTabPage = tpGeneral
                Case "Usuarios"
                    xtcConfiguracion.SelectedTabPage = tpUsuarios
                Case "Contabilidad"
                    xtcConfiguracion.SelectedTabPage = tpContabilidad
                Case "Parametrizables"
                    xtcConfiguracion.SelectedTabPage = tpParametrizables
                Case "Busquedas"
                    xtcConfiguracion.SelectedTabPage = tpBusquedas
            End Select
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Moves every row visible through bsPermisosSinAsignar, not just the selected ones; when that
    ''' source is empty nothing is called.
    ''' </summary>
    Private Sub btnAsignarTodosPermisos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAsignarTodosPermisos.Click
        Try
            If bsPermisosSinAsignar.Count > 0 Then
                Dim i As Integer
                Dim lista As New ArrayList
                For i = 0 To bsPermisosSinAsignar.Count - 1
                    ' Reads IDPermiso by column name from each DataRowView's underlying row, so
                    ' the list holds the IDs in the binding source's current order.
                    lista.Add(bsPermisosSinAsignar(i).Row.Item(PermisosDS1.Permisos.IDPermisoColumn.ColumnName))
                Next
                ' UsuariosDS1 is updated before PermisosDS1; if NuevoPermiso throws, the catch is
                ' reached before SeleccionaPermisos runs, so the lists keep their old split.
                UsuariosDS1.NuevoPermiso(CType(bsUsuarios.Current.row, EnlaceDatos.UsuariosDS.UsuariosRow).IDUsuario, lista)
                PermisosDS1.SeleccionaPermisos(lista)
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Mirror of assign-all: collects every ID in bsPermisosAsignados, removes them from the
    ''' current user, then deselects them locally.
    ''' </summary>
    Private Sub btnQuitarTodosPermisos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuitarTodosPermisos.Click
        Try
            If bsPermisosAsignados.Count > 0 Then
                Dim i As Integer
                Dim lista As New ArrayList
                For i = 0 To bsPermisosAsignados.Count - 1
                    lista.Add(bsPermisosAsignados(i).Row.Item(PermisosDS1.Permisos.IDPermisoColumn.ColumnName))
                Next
                ' Same order as in assign-all: the user dataset changes first, and the list update
                ' only runs if EliminaPermiso returns normally.
                UsuariosDS1.EliminaPermiso(CType(bsUsuarios.Current.row, EnlaceDatos.UsuariosDS.UsuariosRow).IDUsuario, lista)
                PermisosDS1.DeseleccionaPermisos(lista)
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' The button and the double click on the unassigned list share AsignaPermisosSeleccionados;
    ''' exceptions it rethrows are shown here.
    ''' </summary>
    Private Sub btnAsignarPermiso_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAsignarPermiso.Click
        Try
            AsignaPermisosSeleccionados()
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub btnQuitarPermiso_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuitarPermiso.Click
        Try
            QuitaPermisosSeleccionados()
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Double-clicking the assigned list removes every selected item, not only the clicked one,
    ''' because QuitaPermisosSeleccionados reads SelectedItems.
    ''' </summary>
    Private Sub lbAsignados_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbAsignados.DoubleClick
        Try
            QuitaPermisosSeleccionados()
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub lbSinAsignar_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbSinAsignar.DoubleClick
        Try
            AsignaPermisosSeleccionados()
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Works only on the selected items of lbSinAsignar. Each item's Row is cast to PermisosRow, so
    ''' the list box must be bound to the Permisos table for the cast to hold.
    ''' </summary>
    Private Sub AsignaPermisosSeleccionados()
        Try
            If lbSinAsignar.SelectedItems.Count > 0 Then
                Dim i As Integer
                Dim lista As New ArrayList
                For i = 0 To lbSinAsignar.SelectedItems.Count - 1
                    lista.Add(CType(lbSinAsignar.SelectedItems(i).Row, EnlaceDatos.PermisosDS.PermisosRow).IDPermiso)
                Next
                UsuariosDS1.NuevoPermiso(CType(bsUsuarios.Current.row, EnlaceDatos.UsuariosDS.UsuariosRow).IDUsuario, lista)
                PermisosDS1.SeleccionaPermisos(lista)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub


    ''' <summary>
    ''' Counterpart of AsignaPermisosSeleccionados for lbAsignados, calling EliminaPermiso and
    ''' DeseleccionaPermisos with the selected IDs.
    ''' </summary>
    Private Sub QuitaPermisosSeleccionados()
        Try
            If lbAsignados.SelectedItems.Count > 0 Then
                Dim i As Integer
                Dim lista As New ArrayList
                For i = 0 To lbAsignados.SelectedItems.Count - 1
                    lista.Add(CType(lbAsignados.SelectedItems(i).Row, EnlaceDatos.PermisosDS.PermisosRow).IDPermiso)
                Next
                UsuariosDS1.EliminaPermiso(CType(bsUsuarios.Current.row, EnlaceDatos.UsuariosDS.UsuariosRow).IDUsuario, lista)
                PermisosDS1.DeseleccionaPermisos(lista)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Function TieneCambios() As Boolean
        Try

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' Any change of current user, whether from the navigator, the grid or a removal, rebuilds the
    ''' permission lists and the admin lock.
    ''' </summary>
    Private Sub bsUsuarios_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsUsuarios.CurrentChanged
        Try
            ActualizaCambiosPantalla()
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Append, Remove and the movement buttons are handled here. Setting e.Handled stops the
    ''' navigator's own action, so UsuariosDS1.NuevoUsuario is the only way a user is added.
    ''' </summary>
    Private Sub DataNavigator1_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles DataNavigator1.ButtonClick
        Try
            Select Case e.Button.ButtonType
                Case DevExpress.XtraEditors.NavigatorButtonType.Append
                    ' A new user is added only when the current one passes validation. MoveLast
                    ' assumes the new row ends up last in bsUsuarios.
                    If TerminaEdicion() Then
                        UsuariosDS1.NuevoUsuario()
                        bsUsuarios.MoveLast()
                    End If
                    e.Handled = True
                Case DevExpress.XtraEditors.NavigatorButtonType.Remove
                    ' Removal is refused for the row whose Login is exactly "admin"; any other
                    ' current row is removed straight away, with no confirmation.
                    If bsUsuarios.Current.Row.Item(UsuariosDS1.Usuarios.LoginColumn.ColumnName) = "admin" Then
                        MsgBox("El usuario admin no puede ser modificado ni eliminado.", , Me.Text)
                    Else
                        bsUsuarios.RemoveCurrent()
                    End If
                    e.Handled = True
                ' For the movement buttons, navigation is cancelled while the current record has
                ' validation errors, keeping the user on that record.
                Case DevExpress.XtraEditors.NavigatorButtonType.Prev, DevExpress.XtraEditors.NavigatorButtonType.First, DevExpress.XtraEditors.NavigatorButtonType.Next, DevExpress.XtraEditors.NavigatorButtonType.Last, DevExpress.XtraEditors.NavigatorButtonType.PrevPage, DevExpress.XtraEditors.NavigatorButtonType.NextPage
                    If Not TerminaEdicion() Then
                        e.Handled = True
                    End If
            End Select
            ' Runs after every navigator button, including cancelled or refused ones, so the lock
            ' state and permission lists always follow the current row.
            ActualizaCambiosPantalla()
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True at once when there are no users. Otherwise it validates and, only when there
    ''' are no errors, commits the user edit and the three grids' pending cell edits.
    ''' </summary>
    Private Function TerminaEdicion() As Boolean
        Try
            If bsUsuarios.Count > 0 Then
                ValidaFormulario()
                If DxErrorProvider1.HasErrors Then
                    Return False
                Else
                    bsUsuarios.EndEdit()

                    ' CloseEditor followed by UpdateCurrentRow pushes a cell still in edit into
                    ' the grid's data source; the FocusedView of each grid is assumed to be a
                    ' GridView.
                    Dim gview As DevExpress.XtraGrid.Views.Grid.GridView = dgArticulos.FocusedView
                    gview.CloseEditor()
                    gview.UpdateCurrentRow()

                    gview = dgClientes.FocusedView
                    gview.CloseEditor()
                    gview.UpdateCurrentRow()

                    gview = dgProveedores.FocusedView
                    gview.CloseEditor()
                    gview.UpdateCurrentRow()

                    Return True
                End If
            Else
                Return True
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' For the admin login, the login box and every permission control are disabled, so that
    ''' account's permissions cannot be changed here; any other login enables them all.
    ''' </summary>
    Private Sub ActualizaCambiosPantalla()
        Try
            If bsUsuarios.Count > 0 Then
                If bsUsuarios.Current.Row.Item(UsuariosDS1.Usuarios.LoginColumn.ColumnName) = "admin" Then
                    txtLogin.Enabled = False
                    lbSinAsignar.Enabled = False
                    lbAsignados.Enabled = False
                    btnAsignarPermiso.Enabled = False
                    btnAsignarTodosPermisos.Enabled = False
                    btnQuitarPermiso.Enabled = False
                    btnQuitarTodosPermisos.Enabled = False
                Else
                    txtLogin.Enabled = True
                    lbSinAsignar.Enabled = True
                    lbAsignados.Enabled = True
                    btnAsignarPermiso.Enabled = True
                    btnAsignarTodosPermisos.Enabled = True
                    btnQuitarPermiso.Enabled = True
                    btnQuitarTodosPermisos.Enabled = True
                End If
                ' Recomputes the assigned and unassigned split from UsuariosDS1 for the current
                ' IDUsuario, then moves both permission sources to their first row.
                PermisosDS1.SeleccionaPermisos(UsuariosDS1, bsUsuarios.Current.Row.Item(UsuariosDS1.Usuarios.IDUsuarioColumn.ColumnName))
                bsPermisosAsignados.MoveFirst()
                bsPermisosSinAsignar.MoveFirst()
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub


#Region " Validaciones "

    ''' <summary>
    ''' Emptiness is tested on the trimmed login, but ExisteLogin receives the untrimmed text
    ''' together with the current user's IDUsuario. A blank login gives "Valor Obligatorio.", and a
    ''' login ExisteLogin reports as taken gives the duplicate message.
    ''' </summary>
    Private Sub ValidaLogin()
        Try
            If bsUsuarios.Count > 0 Then
                If Trim(txtLogin.Text) <> String.Empty Then
                    If UsuariosDS.ExisteLogin(CType(bsUsuarios.Current.row, EnlaceDatos.UsuariosDS.UsuariosRow).IDUsuario, txtLogin.Text) Then
                        DxErrorProvider1.SetError(txtLogin, "Ya existe un elemento con el mismo valor.")
                    Else
                        DxErrorProvider1.SetError(txtLogin, String.Empty)
                    End If
                Else
                    DxErrorProvider1.SetError(txtLogin, "Valor Obligatorio.")
                End If
            Else
                DxErrorProvider1.SetError(txtLogin, String.Empty)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' The confirmation is compared only when the password is not blank. Both sides are trimmed, so
    ''' "abc " and "abc" count as equal. A blank password sets only the password error and leaves
    ''' the confirmation error as it was.
    ''' </summary>
    Private Sub ValidaPassword()
        Try
            If bsUsuarios.Count > 0 Then
                If Trim(txtPassword.Text) <> String.Empty Then
                    DxErrorProvider1.SetError(txtPassword, String.Empty)
                    If Trim(txtPassword.Text) <> Trim(txtConfirmacion.Text) Then
                        DxErrorProvider1.SetError(txtConfirmacion, "El Password y la Confirmación deben ser iguales.")
                    Else
                        DxErrorProvider1.SetError(txtConfirmacion, String.Empty)
                    End If
                Else
                    DxErrorProvider1.SetError(txtPassword, "Valor Obligatorio.")
                End If
            Else
                DxErrorProvider1.SetError(txtPassword, String.Empty)
                DxErrorProvider1.SetError(txtConfirmacion, String.Empty)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Only an empty combo Text fails; unlike the text fields, the value is not trimmed, so a
    ''' single space passes.
    ''' </summary>
    Private Sub ValidaAlmacen()
        Try
            If bsUsuarios.Count > 0 Then
                If cboAlmacen.Text = String.Empty Then
                    DxErrorProvider1.SetError(cboAlmacen, "Valor Obligatorio.")
                Else
                    DxErrorProvider1.SetError(cboAlmacen, String.Empty)
                End If
            Else
                DxErrorProvider1.SetError(cboAlmacen, String.Empty)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Validated whether or not any user exists, since this is a form-wide setting. IsNumeric
    ''' accepts values such as "1.5" or "-3", and the message tells the user that 0 means no limit.
    ''' </summary>
    Private Sub ValidaNumMesesLimite()
        Try
            If Trim(txtNumMesesLimite.Text) <> String.Empty Then
                If Not IsNumeric(Trim(txtNumMesesLimite.Text)) Then
                    DxErrorProvider1.SetError(txtNumMesesLimite, "Valor debe ser Numérico." + ControlChars.NewLine + _
                        "Valor 0 para no usar límite")
                Else
                    DxErrorProvider1.SetError(txtNumMesesLimite, String.Empty)
                End If

            Else
                DxErrorProvider1.SetError(txtNumMesesLimite, "Valor Obligatorio.")
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Same rules as the month limit: the field is required and must pass IsNumeric, and no range
    ''' is enforced.
    ''' </summary>
    Private Sub ValidaNumDigitosDocumento()
        Try
            If Trim(txtNumDigitosDocumento.Text) <> String.Empty Then
                If Not IsNumeric(Trim(txtNumDigitosDocumento.Text)) Then
                    DxErrorProvider1.SetError(txtNumDigitosDocumento, "Valor debe ser Numérico.")
                Else
                    DxErrorProvider1.SetError(txtNumDigitosDocumento, String.Empty)
                End If

            Else
                DxErrorProvider1.SetError(txtNumDigitosDocumento, "Valor Obligatorio.")
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Returns no value; TerminaEdicion reads the outcome from DxErrorProvider1.HasErrors. Each
    ''' validator sets or clears only its own controls, so the call order does not matter.
    ''' </summary>
    Private Function ValidaFormulario() As Boolean
        Try
            ValidaLogin()
            ValidaPassword()
            ValidaAlmacen()
            ValidaNumMesesLimite()
            ValidaNumDigitosDocumento()
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' e.Cancel is never set, so focus can leave an invalid field; the error icon stays until a
    ''' later validation clears it.
    ''' </summary>
    Private Sub txtLogin_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtLogin.Validating
        Try
            ValidaLogin()
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Shared by both password boxes, because a change to either one can make the confirmation
    ''' mismatch appear or go away.
    ''' </summary>
    Private Sub txtPassword_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtPassword.Validating, txtConfirmacion.Validating
        Try
            ValidaPassword()
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub txtNumMesesLimite_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtNumMesesLimite.Validating
        Try
            ValidaNumMesesLimite()
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub txtNumDigitosDocumento_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtNumDigitosDocumento.Validating
        Try
            ValidaNumDigitosDocumento()
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Opens the store maintenance on a freshly loaded AlmacenesDS. The first returned code becomes
    ''' the current user's AlmacenID, and an empty list leaves it unchanged. AlmacenesDS1 is then
    ''' reloaded so the combo can show stores added during maintenance.
    ''' </summary>
    Private Sub linkAlmacen_OpenLink(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkAlmacen.OpenLink
        Try
            Dim oAlmacenesDS As New EnlaceDatos.AlmacenesDS
            oAlmacenesDS.Cargar()
            Dim listaCodigos As ArrayList = AbrirMantenimiento(oAlmacenesDS, Me.Text, True, False)
            If listaCodigos.Count > 0 Then
                CType(bsUsuarios.Current.row, EnlaceDatos.UsuariosDS.UsuariosRow).AlmacenID = listaCodigos(0)
            End If
            AlmacenesDS1.Cargar()
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

End Class
