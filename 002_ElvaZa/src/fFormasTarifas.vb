''' <summary>
''' Maintains the tariff forms in one dataset, shown in two grids: purchases (type 1) and sales
''' (type 2). Loading sets each grid's filter, then fills the dataset. Each grid's new rows get
''' their type from Nuevo. Saving first commits pending cell and binding-source edits, then calls
''' ActualizarMantenimiento. Closing with unsaved changes asks whether to save, stay or discard.
''' </summary>
Public Class fFormasTarifas

    Private Sub fFormasTarifas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            bsCompras.Filter = "TipoTarifaID=1"
            bsVentas.Filter = "TipoTarifaID=2"

            FormasTarifasDS1.Cargar()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub fFormasTarifas_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            If FormasTarifasDS1.TieneCambios Then
                Select Case MsgBox("Existen cambios sin actualizar en la BD. ¿Desea guardar antes de salir?", MsgBoxStyle.YesNoCancel, Me.Text)
                    Case MsgBoxResult.Yes
                        ' Cancel is set before saving, so if Guardar throws, the catch reports the
                        ' error and the form stays open with its changes.
                        e.Cancel = True
                        Guardar()
                        e.Cancel = False
                    ' Cancel keeps the form open; choosing No falls through and closes, discarding
                    ' the changes.
                    Case MsgBoxResult.Cancel
                        e.Cancel = True
                End Select
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub bsCompras_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles bsCompras.AddingNew
        Try
            ' The type passed must match this grid's filter (1), or the new row drops out of
            ' view. An object is supplied even when the list is empty.
            e.NewObject = FormasTarifasDS1.Nuevo(bsCompras.List, 1)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub bsVentas_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles bsVentas.AddingNew
        Try
            ' Type 2 matches bsVentas' filter, so the new row stays visible in the sales grid.
            e.NewObject = FormasTarifasDS1.Nuevo(bsVentas.List, 2)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Try
            ' If saving throws, the success message, dialog result and close are all skipped.
            Guardar()
            MsgBox("Grabación Realizada Correctamente.", MsgBoxStyle.OkOnly, Me.Text)
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub Guardar()
        Try
            bsCompras.EndEdit()
            bsVentas.EndEdit()
            ' The grid editors are closed and their current rows posted, so a value still being
            ' typed in a cell is included in the update.
            Dim view1 As DevExpress.XtraGrid.Views.Grid.GridView = dgCompras.FocusedView
            view1.CloseEditor()
            view1.UpdateCurrentRow()
            Dim view2 As DevExpress.XtraGrid.Views.Grid.GridView = dgVentas.FocusedView
            view2.CloseEditor()
            view2.UpdateCurrentRow()
            FormasTarifasDS1.ActualizarMantenimiento()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
End Class
