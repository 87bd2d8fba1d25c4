' Handles the main window's menu for master data: each click handler creates the matching screen
' and opens it as a child through Comun.OpenForm, as a modal dialog, or, for sectors and sales
' zones, by loading a dataset and passing it to Comun.AbrirMantenimiento. Every handler catches
' its exceptions and reports them through Comun.MsgBox with the window title, so a screen that
' fails to open leaves the main form running. Changing user first requires all child windows to be
' closed, then rebuilds the title from the company name and the new login.
Partial Public Class fPrincipal
    Inherits System.Windows.Forms.Form

    Private Sub ExitToolsStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub miLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miLogin.Click
        Try
            ' A user change with child windows open goes ahead only if the user accepts closing
            ' them all; Cancel exits and leaves every window as it was.
            If TieneFormulariosAbiertos() Then
                If MsgBox("Es necesario cerrar todos los formularios antes de cambiar de usuario. ¿Desea cerrarlos ahora?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                    For Each hijo As Form In MdiChildren
                        hijo.Close()
                    Next
                Else
                    Exit Sub
                End If
            End If

            Dim fLogin As New fLogin

            fLogin.Inicio = False
            ' The title is rebuilt only when the dialog returns OK, reading the current user id
            ' from EnlaceDatos.Comun.IDUsuario, so a cancelled login keeps the previous title.
            If fLogin.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Text = My.Application.Info.ProductName & " - " & EnlaceDatos.EmpresaDS.DameRazonSocial & " / Login: " & EnlaceDatos.UsuariosDS.DameLogin(EnlaceDatos.Comun.IDUsuario)
            End If

        Catch ex As System.Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub miInicio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miInicio.Click
        Dim frm As fInicio

        Try
            frm = New fInicio
            ' Each click builds a new instance and hands it to Comun.OpenForm with this form as
            ' owner, the same pattern the list screens below follow.
            Comun.OpenForm(frm, Me, True)
        Catch ex As Exception
            Comun.MsgBox(ex, Text)
        End Try
    End Sub


    Private Sub miClientes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miClientes.Click
        Dim frm As fClientes

        Try
            frm = New fClientes
            Comun.OpenForm(frm, Me, True)
        Catch ex As Exception
            Comun.MsgBox(ex, Text)
        End Try
    End Sub

    Private Sub miProveedores_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miProveedores.Click
        Dim frm As fProveedores

        Try
            frm = New fProveedores
            Comun.OpenForm(frm, Me, True)
        Catch ex As Exception
            Comun.MsgBox(ex, Text)
        End Try
    End Sub

    Private Sub miSectores_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSectores.Click
        Try
            Dim TablaMantenimiento As New EnlaceDatos.SectoresDS

            ' The dataset is filled before the generic maintenance screen receives it, and a fresh
            ' one is created on every click.
            TablaMantenimiento.Cargar()
            Comun.AbrirMantenimiento(TablaMantenimiento, Me.Text, True, False)
        Catch ex As Exception
            Comun.MsgBox(ex, Text)
        End Try
    End Sub

    Private Sub miZonaVentas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miZonasVenta.Click
        Try
            Dim TablaMantenimiento As New EnlaceDatos.ZonaVentasDS

            TablaMantenimiento.Cargar()
            Comun.AbrirMantenimiento(TablaMantenimiento, Me.Text, True, False)
        Catch ex As Exception
            Comun.MsgBox(ex, Text)
        End Try
    End Sub

    Private Sub miFormasTarifas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miFormasTarifas.Click
        Try
            Dim fTarifas As New fFormasTarifas
            ' Unlike the other screens, this one is shown modally, so the main window stays
            ' blocked until it closes.
            fTarifas.ShowDialog()
        Catch ex As System.Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub miTarifas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miTarifas.Click
        Dim frm As fTarifas

        Try
            frm = New fTarifas
            Comun.OpenForm(frm, Me, True)
        Catch ex As Exception
            Comun.MsgBox(ex, Text)
        End Try
    End Sub

    Private Sub miArticulos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miArticulos.Click
        Dim frm As fArticulos

        Try
            frm = New fArticulos
            Comun.OpenForm(frm, Me, True)
        Catch ex As Exception
            Comun.MsgBox(ex, Text)
        End Try
    End Sub

End Class
