''' <summary>
''' Windows form for editing payment forms in a DevExpress grid, backed by four datasets that it
''' loads on open. Saving runs from the toolbar through Guardar, which first commits the grid's
''' pending edit and then writes the dataset. If another user changed the data in the meantime, the
''' user is offered a reload. Cancel reloads only when there are changes and the user confirms. New
''' rows come from the dataset, built on the binding source's DataView.
''' </summary>
Public Class fFormasPago

    Private Sub fFormasPago_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The three auxiliary datasets load before the main one; an exception stops the remaining
        ' loads and is shown.
        Try
            'Carga del DataSet de TiposEfectos
            TiposEfectosDS1.Cargar()
            'Carga del DataSet de FormasEfectos
            FormasEfectosDS1.Cargar()
            'Carga del DataSet de VariacionesFinancieras
            VariacionesFinancierasDS1.Cargar()
            'Carga de los datos del DataSet
            FormasPagoDS1.Cargar(True)

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub tsbGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbGrabar.Click
        Try
            Guardar()
        Catch exDB As DBConcurrencyException
            If MsgBox("Los datos en pantalla han sido modificados por otro usuario, o por otro proceso." & ControlChars.CrLf & " ¿Desea volver a cargar los datos?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                FormasPagoDS1.Cargar(True)
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub tsbCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbCancelar.Click
        Try
            'Comprueba si hay cambios y si hay cambios pregunta si se desea continuar y perderlos
            If FormasPagoDS1.TieneCambios() Then
                If MsgBox("Los datos en pantalla se limpiarán. ¿Desea continuar?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                    'Se carga el datasource
                    FormasPagoDS1.Cargar(True)
                End If
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub Guardar()
        Try
            ' Commits a value still in the cell editor so it is included in the save.
            TerminaEdicion()
            'Intentamos guardar los cambios
            FormasPagoDS1.Guardar()
            ' Reached only if saving did not throw.
            MsgBox("Grabación Realizada Correctamente.", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub TerminaEdicion()
        Try
            Dim vw As DevExpress.XtraGrid.Views.Grid.GridView
            ' The cast throws if the focused view is not a GridView; the error reaches the caller.
            vw = CType(Me.dgFormasPago.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView)
            vw.CloseEditor()
            vw.UpdateCurrentRow()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub bsFormasPago_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles bsFormasPago.AddingNew
        Try
            ' The cast fails if the list is not a DataView; the message is shown and no object is
            ' supplied.
            e.NewObject = FormasPagoDS1.Nuevo(CType(bsFormasPago.List, DataView))
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

End Class
