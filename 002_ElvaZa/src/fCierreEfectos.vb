''' <summary>
''' Closes remitted effects: the marked ones are liquidated in full with today's date and saved,
''' which also books their accounting entries (EfectosDS).
''' </summary>
Public Class fCierreEfectos

    Private Sub fCierreEfectos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            EfectosDS1.CargarRemesados()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub btnMarcarTodo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMarcarTodo.Click
        Try
            EfectosDS1.MarcaTodos("")
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub btnDesmarcarTodo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDesmarcarTodo.Click
        Try
            EfectosDS1.DesmarcaTodos()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Try
            ' Commits a check box still being edited, so the last click counts.
            gvEfectos.CloseEditor()
            gvEfectos.UpdateCurrentRow()
            If EfectosDS1.DameNumEfectosMarcados = 0 Then
                MsgBox("Debe marcar los efectos a cerrar.", MsgBoxStyle.OkOnly, Me.Text)
            Else
                EfectosDS1.LiquidaEfectosMarcados()
                EfectosDS1.Guardar()
                EfectosDS1.CargarRemesados()
                MsgBox("Efectos cerrados correctamente.", MsgBoxStyle.OkOnly, Me.Text)
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

End Class
