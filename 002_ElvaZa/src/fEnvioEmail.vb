''' <summary>
''' Asks for the subject and body of the e-mail that sends a document. Both start from the texts
''' set in the configuration (appinfo), the subject followed by the document number.
''' </summary>
Public Class fEnvioEmail

    Public Sub New(ByVal NumDocumento As String)
        InitializeComponent()
        txtAsunto.Text = Trim(EnlaceDatos.Comun.DameAsuntoEmail() & " " & NumDocumento)
        txtCuerpo.Text = EnlaceDatos.Comun.DameCuerpoEmail()
    End Sub

    Public ReadOnly Property Asunto() As String
        Get
            Return Trim(txtAsunto.Text)
        End Get
    End Property

    Public ReadOnly Property Cuerpo() As String
        Get
            Return txtCuerpo.Text
        End Get
    End Property

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Try
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Try
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Close()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

End Class
