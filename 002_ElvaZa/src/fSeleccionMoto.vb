''' <summary>
''' Grid dialog over the "Motos" table of a dataset the caller passes in and still holds. Accept
''' commits any open cell edit and pending row change to that dataset before closing, without
''' setting a DialogResult.
''' </summary>
Public Class fSeleccionMoto

    Public Sub New(ByVal dsMotos As dsArticulosQuabeRa)
        InitializeComponent()
        Me.DsArticulosQuabeRa1 = dsMotos
        Me.bsMotos.DataSource = dsMotos
        Me.bsMotos.DataMember = "Motos"
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Try
            Me.dgMotos.FocusedView.CloseEditor()
            Me.dgMotos.FocusedView.UpdateCurrentRow()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub
End Class
