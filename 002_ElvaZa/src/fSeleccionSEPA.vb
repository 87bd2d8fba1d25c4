' Dialog that asks whether to use the SEPA norm. Option Strict Off lets the radio group's
' EditValue be assigned to a Boolean, and NormaSEPA stays True unless the choice is accepted.
Option Strict Off

Public Class fSeleccionSEPA

    Private _NormaSEPA As Boolean = True
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Try
            _NormaSEPA = RadioGroup1.EditValue
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, , Me.Text)
        End Try
    End Sub

    Public ReadOnly Property NormaSEPA() As Boolean
        Get
            Return _NormaSEPA
        End Get
    End Property
End Class
