' Edits families and their subfamilies in a master-detail DevExpress grid bound to the FamiliasDS1
' dataset, which loads and saves the data. Load copies column length limits into the grid editors,
' then fills the dataset. Every save or close first commits the cell being edited through
' TerminaEdicion, so the dataset's change check sees it. Save errors rise from Guardar to the
' event handlers, which turn concurrency conflicts into a reload offer and duplicate keys into a
' message.
Imports EnlaceDatos
Imports DevExpress.XtraGrid.Columns
Imports System.Data.SqlClient

Public Class fFamilias

#Region "Eventos"
    Private Sub fFamilias_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Limits are read from the dataset schema, so typed text cannot exceed what the
            ' columns accept.
            CargaMaxLengths()
            FamiliasDS1.Cargar()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub fFamilias_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Commits any open cell edit first; otherwise an unfinished edit would not count as a
            ' change and could be lost on close.
            TerminaEdicion()

            If FamiliasDS1.TieneCambios Then
                ' Yes saves then closes, No closes discarding changes, Cancel keeps the form open.
                Select Case MsgBox("Existen cambios sin actualizar en la BD. ¿Desea guardar antes de salir?", MsgBoxStyle.YesNoCancel, MyBase.Text)
                    Case MsgBoxResult.Yes
                        Guardar()
                    Case MsgBoxResult.Cancel
                        e.Cancel = True
                End Select
            End If
        Catch ex As System.Data.DBConcurrencyException
            If MsgBox("Los datos en pantalla han sido modificados por otro usuario, o por otro proceso." & ControlChars.CrLf & " ¿Desea volver a cargar los datos?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                ' After reloading, the form stays open so the user sees the fresh data; choosing
                ' Cancel lets it close unsaved.
                FamiliasDS1.Cargar()
                e.Cancel = True
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
            e.Cancel = True
        End Try
    End Sub

    Private Sub tsbGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbGrabar.Click
        Try
            Guardar()
        Catch ex As System.Data.DBConcurrencyException
            If MsgBox("Los datos en pantalla han sido modificados por otro usuario, o por otro proceso." & ControlChars.CrLf & " ¿Desea volver a cargar los datos?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                FamiliasDS1.Cargar()
            End If
        Catch SqlEx As SqlClient.SqlException
            Select Case SqlEx.Number
                ' SQL Server error 2627 is a unique or primary key violation.
                Case 2627
                    MsgBox("El valor de la columna Código debe ser único dentro de cada Familia.", MsgBoxStyle.OkOnly, Me.Text)
                Case Else
                    Comun.MsgBox(SqlEx, Me.Text)
            End Select
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub tsbCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbCancelar.Click
        Try
            If FamiliasDS1.TieneCambios() Then
                ' Reloading replaces the edited rows, discarding unsaved changes.
                If MsgBox("Los datos en pantalla se limpiarán. ¿Desea continuar?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then FamiliasDS1.Cargar()
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub
#End Region

#Region "Métodos Privados"
    Private Sub Guardar()
        Try
            TerminaEdicion()

            FamiliasDS1.Guardar()

            gvFamilias.CollapseAllDetails()

            MsgBox("Grabación Realizada Correctamente.", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub CargaMaxLengths()
        Try
            coltxtFamiliaCodigo.MaxLength = FamiliasDS1.Familias.CodigoColumn.MaxLength
            coltxtFamiliaDescripcion.MaxLength = FamiliasDS1.Familias.DescripcionColumn.MaxLength
            coltxtSubFamiliaCodigo.MaxLength = FamiliasDS1.SubFamilias.CodigoColumn.MaxLength
            coltxtSubFamiliaDescripcion.MaxLength = FamiliasDS1.SubFamilias.DescripcionColumn.MaxLength
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub TerminaEdicion()
        Try
            ' FocusedView may be a subfamily detail view, so the edit is closed in whichever level
            ' the user is typing.
            Dim view As DevExpress.XtraGrid.Views.Grid.GridView = dgFamilias.FocusedView
            view.CloseEditor()
            view.UpdateCurrentRow()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region

End Class
