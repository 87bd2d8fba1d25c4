' Loads tariff data into TarifasDS1 when the form opens and reports the data set's two validation
' events as message boxes. On closing, TerminaEdicion first pushes any in-progress grid edits into
' the data set, so TieneCambios also sees values still being typed. If there are changes, the user
' chooses to save, close without saving, or cancel. A concurrency error offers a reload, and any
' other error keeps the form open.
Partial Public Class fTarifas
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub fTarifas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' Cargamos los datos en memoria
            TarifasDS1.Cargar()
            CargaDecimales()
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub fTarifas_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' This must run before TieneCambios, or a value still in an open cell editor would not
            ' count as a change.
            TerminaEdicion()

            If TarifasDS1.TieneCambios Then
                Select Case MsgBox("Existen cambios sin actualizar en la BD. ¿Desea guardar antes de salir?", MsgBoxStyle.YesNoCancel, Me.Text)
                    Case MsgBoxResult.Yes
                        ' If saving raises DBConcurrencyException, the handler below offers a
                        ' reload instead of closing.
                        Me.Guardar()
                    Case MsgBoxResult.Cancel
                        ' si cancela el cierre
                        e.Cancel = True
                End Select
            End If

        Catch exDB As DBConcurrencyException
            ' Choosing Cancel here leaves e.Cancel false, so the form closes without saving.
            If MsgBox("Los datos en pantalla han sido modificados por otro usuario, o por otro proceso." & vbCrLf & " ¿Desea volver a cargar los datos?", MsgBoxStyle.OkCancel, Me.Text) = vbOK Then
                TarifasDS1.Cargar()
                ' si ha escogido recargar datos, no cerramos
                e.Cancel = True
            End If

        Catch ex As Exception
            MsgBox(ex, Me.Text)
            ' Any other error keeps the form open, so unsaved edits stay on screen.
            e.Cancel = True
        End Try
    End Sub

    ''' <summary>
    ''' This only informs the user; how the offending price is handled is decided in the data set.
    ''' </summary>
    Private Sub TarifasDS1_onErrorAgrupacionConPrecio() Handles TarifasDS1.onErrorAgrupacionConPrecio
        Try
            MsgBox("No es posible asignar un Precio a una agrupación de elementos, como una Familia o una Zona de Ventas.", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub TarifasDS1_onErrorPrecioAcumulable() Handles TarifasDS1.onErrorPrecioAcumulable
        Try
            MsgBox("No es posible marcar una Tarifa de Precio como Acumulable.", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Each grid's FocusedView is cast to GridView, so a view of another type throws
    ''' InvalidCastException.
    ''' </summary>
    Private Sub TerminaEdicion()
        Try
            ' Forzar fin de edicion del grid
            Dim gv As DevExpress.XtraGrid.Views.Grid.GridView

            gv = CType(dgFamiliasCompra.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView)
            gv.CloseEditor()
            gv.UpdateCurrentRow()

            gv = CType(dgFamiliasVenta.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView)
            gv.CloseEditor()
            gv.UpdateCurrentRow()

            gv = CType(dgSubFamiliasCompra.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView)
            gv.CloseEditor()
            gv.UpdateCurrentRow()

            gv = CType(dgSubFamiliasVenta.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView)
            gv.CloseEditor()
            gv.UpdateCurrentRow()

            gv = CType(dgZonasVenta.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView)
            gv.CloseEditor()
            gv.UpdateCurrentRow()

            gv = CType(dgSectoresCompra.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView)
            gv.CloseEditor()
            gv.UpdateCurrentRow()

            gv = CType(dgSectoresVenta.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView)
            gv.CloseEditor()
            gv.UpdateCurrentRow()
        Catch ex As Exception
            ' Rethrown so the FormClosing handler reports it and cancels the close.
            Throw ex
        End Try
    End Sub
End Class
