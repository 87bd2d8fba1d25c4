Public Class fLog

    Public Sub New(ByVal Texto As String, ByVal Titulo As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.StartPosition = FormStartPosition.CenterScreen

        Me.Text = Titulo
        Me.txtLog.Text = Texto
        ' Puts the caret at the start with no text selected.
        Me.txtLog.Select(0, 0)

    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click

        Try

            Me.Close()

        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try

    End Sub
End Class
