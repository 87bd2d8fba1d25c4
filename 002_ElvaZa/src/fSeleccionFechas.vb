''' <summary>
''' Modal dialog that collects a date range: the constructor preloads both editors, and Desde and
''' Hasta only receive the edited dates once Aceptar succeeds, otherwise keeping Date's default
''' value. The accept button and Enter in either editor both run Aceptar, whose errors are rethrown
''' to those handlers for display.
''' </summary>
Public Class fSeleccionFechas

    Public Sub New(ByVal Desde As Date, ByVal Hasta As Date)
        MyBase.New()
        InitializeComponent()
        Me.dtDesde.EditValue = Desde
        Me.dtHasta.EditValue = Hasta
        Me.StartPosition = FormStartPosition.CenterScreen
    End Sub

    Private _Desde As Date
    Private _Hasta As Date
    Public ReadOnly Property Desde() As Date
        Get
            Return _Desde
        End Get
    End Property
    Public ReadOnly Property Hasta() As Date
        Get
            Return _Hasta
        End Get
    End Property

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Try
            Aceptar()
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try

    End Sub

    Private Sub Aceptar()
        Try
            ' Validating first commits any typed text to EditValue, so the checks below see what
            ' the user entered.
            dtDesde.DoValidate()
            dtHasta.DoValidate()
            ' If either date is empty, the dialog stays open with a warning and DialogResult is
            ' not set.
            If Not IsNothing(dtDesde.EditValue) And Not IsNothing(dtHasta.EditValue) Then
                _Desde = CType(dtDesde.EditValue, Date)
                _Hasta = CType(dtHasta.EditValue, Date)
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()
            Else
                MsgBox("Debe indicar las dos fechas.", , Me.Text)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub Date_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dtDesde.KeyPress, dtHasta.KeyPress
        Try
            If e.KeyChar = Convert.ToChar(13) Then
                Aceptar()
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try

    End Sub

End Class
