' Runs the till screen of a point-of-sale form. Each button handler delegates to a helper and
' reports any exception in a message box titled with the form's caption. Clicks and focus changes
' in the lines grid all send the keyboard back to the txtInput box. The drawer button sends a raw
' control string to the printer looked up for IDCaja, then resets input to article entry.
Imports DevExpress.XtraEditors

Partial Public Class fTPV
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Inicializaciones"

#End Region

#Region "Variables"
    ''' <summary>
    ''' Till identifier passed to EnlaceDatos.CajasDS.DameImpresora to choose which printer receives
    ''' the drawer command.
    ''' </summary>
    Private IDCaja As Integer

    ''' <summary>
    ''' Meaning of the text typed into txtInput, numbered from 1; AbrirCajon passes Articulo to
    ''' CambiaEstadoInput.
    ''' </summary>
    Private Enum EstadoInput As Integer
        Articulo = 1
        Cantidad = 2
        Precio = 3
        Descuento = 4
    End Enum

#End Region

#Region "Botones de gestion de cobros"

    ''' <summary>
    ''' Helpers such as EnfocaInput and AbrirCajon rethrow their errors, so this handler's catch is
    ''' where they are shown to the user.
    ''' </summary>
    Private Sub btnCierreCaja_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCierreCaja.Click
        Try
            CierraCaja()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

#Region "Botones de gestiones secundarias"

    Private Sub btnHerramientas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHerramientas.Click
        Try
            Herramientas()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub btnMovimientoCaja_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMovimientoCaja.Click
        Try
            MovimientoCaja()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub btnInfoArticulo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInfoArticulo.Click
        Try
            InfoArticulo()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub


#End Region

#Region "Enfocar el input"
    ''' <summary>
    ''' Every focus change or click in the grid returns focus to txtInput, so keystrokes never stay
    ''' in the grid.
    ''' </summary>
    Private Sub gvLineas_FocusedColumnChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedColumnChangedEventArgs) Handles gvLineas.FocusedColumnChanged
        Try
            EnfocaInput()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub gvLineas_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles gvLineas.FocusedRowChanged
        Try
            EnfocaInput()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub gvLineas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gvLineas.Click
        Try
            EnfocaInput()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Removing the selection after focusing means typed text is added to the box instead of
    ''' replacing highlighted content.
    ''' </summary>
    Private Sub EnfocaInput()
        Try
            txtInput.Focus()
            txtInput.DeselectAll()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region

#Region "Abrir cajones desde la aplicación"
    Private Sub btnCaja_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCaja.Click
        Try
            AbrirCajon()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' The drawer command goes to the printer assigned to this till, so IDCaja must be set first.
    ''' </summary>
    Private Sub AbrirCajon()
        Try
            Dim Impresora As String = EnlaceDatos.CajasDS.DameImpresora(IDCaja)
            Dim script As New System.Text.StringBuilder
            script.Append(Chr(27) & "p0" & Chr(20) & Chr(200))
            ' Trim strips surrounding spaces from the stored printer name before it is used to
            ' address the printer.
            Imprimir.SendStringToPrinter(Trim(Impresora), script.ToString)
            CambiaEstadoInput(EstadoInput.Articulo)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

#End Region

End Class
