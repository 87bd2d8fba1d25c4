' Lets the user pick the remittance file standard before the file is built. The constructor shows
' the norm choice (19 or 58) for client effects and the cheque-or-transfer choice for any other
' type. Accepting maps the visible selection to a RemesasDS.Norma, sets DialogResult OK and
' closes, so callers read Resultado afterwards.
Imports EnlaceDatos.RemesasDS
Public Class fCreacionArchivoRemesa

    Private _IDTipoEfecto As Integer
    Private _Resultado As EnlaceDatos.RemesasDS.Norma

    Public Sub New(ByVal IDTipoEfecto As Integer)

        ' Llamada necesaria para el Diseñador Windows Forms.
        InitializeComponent()

        ' Defaults: accepting unchanged yields Norma19 for clients and Norma34PorCheque for any
        ' other type.
        Me.rbNorma.EditValue = 19
        Me.rbChequeBancario.EditValue = True

        If IDTipoEfecto = EnumTipoEfecto.Cliente Then
            Me.gbChequeBancario.Visible = False
        Else
            Me.gbNorma.Visible = False
        End If
        _IDTipoEfecto = IDTipoEfecto

        'Establece la posición del formulario
        Me.StartPosition = FormStartPosition.CenterScreen

    End Sub

    Public ReadOnly Property Resultado() As EnlaceDatos.RemesasDS.Norma
        Get
            Return _Resultado
        End Get
    End Property

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Try
            ' Same test as the constructor, so only the group the user could see is read.
            If _IDTipoEfecto = EnumTipoEfecto.Cliente Then
                'RECIBOS
                If Me.rbNorma.EditValue = 19 Then
                    _Resultado = EnlaceDatos.RemesasDS.Norma.Norma19
                ElseIf Me.rbNorma.EditValue = 58 Then
                    _Resultado = EnlaceDatos.RemesasDS.Norma.Norma58
                End If
            Else
                'EFECTOS
                If Me.rbChequeBancario.EditValue = True Then
                    _Resultado = EnlaceDatos.RemesasDS.Norma.Norma34PorCheque
                Else
                    _Resultado = EnlaceDatos.RemesasDS.Norma.Norma34PorOrdenTransferencia
                End If
            End If
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            ' On error the form stays open and shows the exception under its own title.
            MsgBox(ex, Me.Text)
        End Try
    End Sub

End Class
