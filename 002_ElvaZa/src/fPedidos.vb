' Handles orders on a form: at load it fills the lookup datasets for order states, agents and
' payment forms, sets field limits, decimals and optional buttons, then calls
' ActivarDesactivarControles with False. Orders reach the form only through Cargar, which the
' search link and the full-history button feed with the IDs returned by AbrirMantenimiento. When a
' month limit is configured, the search link limits that list to recent orders. The client link
' writes a chosen client ID into the current row of bsPedidos. Saving and closing both call
' Guardar and share one concurrency handler that clears the form and reloads the IDs held in
' PedidosDS1.
Imports ElvaZa.Comun
Imports EnlaceDatos.BD

Partial Public Class fPedidos
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Others"

#Region "XT"

#Region "Load"

    Private Sub fPedidos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            EstadoPedidoDS1.Cargar()
            AgentesDS1.Cargar()
            Me.FormasPagoDS1.CargarTipoEfecto(1)
            CargaMaxLengths()
            CargaDecimales()
            Me.btnBusquedaCompleta.ToolTip = "Pulse aquí para buscar sobre todo el histórico, sin límite de meses."
            ' The full-history button only makes sense when searches are time-limited: with a
            ' limit of 6 months it is shown, and with 0 it is hidden because the normal search
            ' already covers everything.
            If EnlaceDatos.Comun.DameNumMesesLimite() > 0 Then
                Me.btnBusquedaCompleta.Visible = True
            Else
                Me.btnBusquedaCompleta.Visible = False
            End If
            If EnlaceDatos.Comun.DameTaxonomias() Then
                tsbTaxonomia.Visible = True
            Else
                tsbTaxonomia.Visible = False
            End If
            Me.tcPedidos.SelectedTabPage = tpDatosPedido
            ConfiguraParametrizables()
            ActivarDesactivarControles(Me, False)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

#Region "btnBuscarNum_Click"

    Private Sub linkPedido_OpenLink(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkPedido.OpenLink
        Try
            Dim Pedidos As New EnlaceDatos.PedidosDS
            Dim NumMesesLimite As Integer = EnlaceDatos.Comun.DameNumMesesLimite()
            If NumMesesLimite > 0 Then
                ' Restricts the list to orders whose FechaAlta is on or after the limit date
                ' derived from NumMesesLimite, formatted by FechaSQL for the query text.
                Pedidos.CargarMantenimientoPedidos("Pedidos.FechaAlta >= '" & EnlaceDatos.Comun.FechaSQL(EnlaceDatos.Comun.DameFechaLimiteBusquedas(NumMesesLimite)) & "'", False)
            Else
                Pedidos.CargarMantenimientoPedidos()
            End If
            Dim IDs As ArrayList = AbrirMantenimiento(Pedidos, Me.Text, False, True)
            Cargar(IDs)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub btnBusquedaCompleta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBusquedaCompleta.Click
        Try
            Dim Pedidos As New EnlaceDatos.PedidosDS
            ' Loads the list with no date filter, regardless of the month limit.
            Pedidos.CargarMantenimientoPedidos()
            Dim IDs As ArrayList = AbrirMantenimiento(Pedidos, Me.Text, False, True)
            Cargar(IDs)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub linkCliente_OpenLink(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkCliente.OpenLink
        Try
            ' Does nothing when no order is loaded, because there would be no current row to
            ' assign the client to.
            If bsPedidos.Count > 0 Then
                Dim Clientes As New EnlaceDatos.ClientesDS
                Clientes.CargarMantenimiento()
                Dim IDs As ArrayList = AbrirMantenimiento(Clientes, Me.Text, False, False)
                If IDs.Count > 0 Then
                    ' Only the first returned ID is used. ResetCurrentItem then refreshes the
                    ' controls bound to the changed row.
                    CType(bsPedidos.Current.row, EnlaceDatos.PedidosDS.PedidosRow).ClienteID = CType(IDs(0), Integer)
                    bsPedidos.ResetCurrentItem()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

#Region "Cargar"

    ''' <summary>
    ''' Wraps a single ID in a list so that both overloads share one loading path.
    ''' </summary>
    Public Overloads Sub Cargar(ByVal IDPedido As Integer)
        Try
            Dim IDs As New ArrayList
            IDs.Add(IDPedido)
            Cargar(IDs)
        Catch ex As Exception
            Throw (ex)
        End Try
    End Sub

    Public Overloads Sub Cargar(ByVal IDPedidos As ArrayList)
        Try
            ' An empty selection, such as a cancelled search window, leaves the currently loaded
            ' orders untouched.
            If IDPedidos.Count > 0 Then
                Me.PedidosDS1.Cargar(IDPedidos)
            End If
        Catch ex As Exception
            Throw (ex)
        End Try
    End Sub

#End Region

#Region "Grabar"

    Private Sub tsbGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbGrabar.Click
        Try
            Guardar()
        Catch ex As DBConcurrencyException
            If MsgBox("Los datos en pantalla han sido modificados por otro usuario, o por otro proceso." & ControlChars.NewLine & " ¿Desea volver a cargar los datos?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                ' Read before LimpiarFormulario runs so that the reload targets the same orders
                ' that were on screen.
                Dim Seleccion As ArrayList = PedidosDS1.DameIDsCargados
                LimpiarFormulario()
                Cargar(Seleccion)
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

#Region "FormClosing"

    Private Sub fPedidos_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Editing is ended first so that TieneCambios is checked after any in-progress edit is
            ' committed.
            TerminaEdicion()
            If PedidosDS1.TieneCambios Then
                Select Case MsgBox("Existen cambios sin actualizar en la BD. ¿Desea guardar antes de salir?", MsgBoxStyle.YesNoCancel, Me.Text)
                    Case MsgBoxResult.Yes
                        ' Closing stops when Guardar returns False, so the user keeps the unsaved
                        ' changes.
                        If Not Guardar() Then e.Cancel = True
                    Case MsgBoxResult.Cancel
                        e.Cancel = True
                End Select
            End If
        Catch DBC As DBConcurrencyException
            If MsgBox("Los datos en pantalla han sido modificados por otro usuario, o por otro proceso." &
                        ControlChars.NewLine & " ¿Desea volver a cargar los datos?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                Dim Seleccion As ArrayList = PedidosDS1.DameIDsCargados
                LimpiarFormulario()
                Cargar(Seleccion)
                ' Keeps the form open to show the reloaded data. If the user declines the reload,
                ' e.Cancel stays unset and the form closes without saving.
                e.Cancel = True
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
            ' Any other error also cancels the close, so pending changes are not lost.
            e.Cancel = True
        End Try
    End Sub

#End Region

#End Region

#End Region

End Class
