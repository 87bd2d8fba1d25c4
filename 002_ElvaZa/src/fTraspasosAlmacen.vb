''' <summary>
''' Moves material from one warehouse to another: the quantities typed against the stock of the
''' origin become an outgoing movement there and an incoming one in the destination
''' (TraspasoMaterialDS.TraspasarMaterial).
''' </summary>
Public Class fTraspasosAlmacen

    Private Sub fTraspasosAlmacen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Warehouses load before the origin is set, so the lookup can resolve the ID; setting
            ' cboOrigen then fires EditValueChanged, which loads that warehouse's stock.
            AlmacenesDS1.Cargar()
            ' The user's warehouse is the origin by default.
            cboOrigen.EditValue = EnlaceDatos.Comun.IDAlmacen
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub cboOrigen_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboOrigen.EditValueChanged
        Try
            ' Each origin change reloads the stock grid for that warehouse; a cleared combo loads
            ' nothing and leaves the previous rows in place.
            If Not IsNothing(cboOrigen.EditValue) Then TraspasoMaterialDS1.Cargar(CInt(cboOrigen.EditValue))
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub btnTraspasar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTraspasar.Click
        Try
            ' Commits the cell being typed, so a quantity entered just before clicking counts in
            ' TieneTempCantidadTraspaso.
            gvTraspaso.CloseEditor()
            gvTraspaso.UpdateCurrentRow()
            ' Or and OrElse share precedence, so this reads (origin missing Or destination
            ' missing) OrElse equal; CInt is reached only when both are set, and origin 2 with
            ' destination 2 is refused.
            If IsNothing(cboOrigen.EditValue) Or IsNothing(cboDestino.EditValue) OrElse CInt(cboOrigen.EditValue) = CInt(cboDestino.EditValue) Then
                MsgBox("Debe seleccionar dos almacenes distintos.", MsgBoxStyle.OkOnly, Me.Text)
            ElseIf Not TraspasoMaterialDS1.TieneTempCantidadTraspaso() Then
                MsgBox("Debe indicar la cantidad a traspasar de algún artículo.", MsgBoxStyle.OkOnly, Me.Text)
            ElseIf TraspasoMaterialDS1.TraspasarMaterial(CInt(cboOrigen.EditValue), CInt(cboDestino.EditValue)) <> -1 Then
                TraspasoMaterialDS1.Cargar(CInt(cboOrigen.EditValue))
                MsgBox("Traspaso realizado correctamente.", MsgBoxStyle.OkOnly, Me.Text)
            Else
                MsgBox("Entrada/Salida del Almacen cancelada por el usuario." & Chr(13) & Chr(10) & "El Traspaso no se ha realizado.", MsgBoxStyle.OkOnly, Me.Text)
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' movimientos is only assigned when the user accepts the selection; otherwise the transfer is
    ''' cancelled.
    ''' </summary>
    Private Sub TraspasoMaterialDS1_onMovimientoMaterial(ByVal MovimientosRealizados As EnlaceDatos.MovimientosAlmacenDS, ByRef movimientos As System.Collections.ArrayList, ByVal IDArticulo As Integer, ByVal Cantidad As Decimal, ByVal TipoMovimiento As EnlaceDatos.EstadoAlmacenDS.TipoMovimiento, ByVal IDAlmacen As Integer) Handles TraspasoMaterialDS1.onMovimientoMaterial
        Try
            ' Raised from inside TraspasarMaterial; an error here is shown and swallowed, leaving
            ' movimientos unchanged as with a cancel, and Using disposes the dialog either way.
            Using fSelecMaterial As New fSeleccionMaterial(MovimientosRealizados, IDArticulo, Cantidad, TipoMovimiento, IDAlmacen)
            If fSelecMaterial.ShowDialog = Windows.Forms.DialogResult.OK Then movimientos = fSelecMaterial.MaterialSeleccionado
            End Using
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

End Class
