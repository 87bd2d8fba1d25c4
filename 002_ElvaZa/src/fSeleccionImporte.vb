''' <summary>
''' Modal dialog that asks for an amount under a caller-supplied title, prefilled with the initial
''' value. Importe returns that initial value unless Aceptar accepts a numeric entry; the accept
''' button and Enter in the box both run Aceptar.
''' </summary>
Public Class fSeleccionImporte

    Private _Importe As Decimal = 0

    Public Sub New(ByVal Titulo As String, ByVal Importe As Decimal)
        MyBase.New()
        InitializeComponent()
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Text = Titulo
        _Importe = Importe
        txtImporte.Text = Importe
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Try
            Aceptar()
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try

    End Sub

    Public ReadOnly Property Importe() As Decimal
        Get
            Return _Importe
        End Get
    End Property
    Private Sub Aceptar()
        Try
            Me.txtImporte.DoValidate()
            ' Non-numeric or blank text leaves the dialog open with no message and Importe
            ' unchanged.
            If IsNumeric(Trim(Me.txtImporte.Text)) Then
                ' The trimmed text is converted implicitly to Decimal using the current culture's
                ' rules.
                _Importe = Trim(Me.txtImporte.Text)
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub txtImporte_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtImporte.KeyPress
        Try
            If e.KeyChar = Convert.ToChar(13) Then
                Aceptar()
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub
End Class
