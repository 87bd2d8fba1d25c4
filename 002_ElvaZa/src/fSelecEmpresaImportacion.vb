''' <summary>
''' Dialog that turns the chosen combo text into an import source. Only the exact text "INICIO -
''' 2000" gives INICIO_2000, any other non-blank text gives NINGUNA, and blank text leaves the
''' dialog open. Callers should read Empresa after an OK result; before that it holds zero, which
''' matches no named member.
''' </summary>
Public Class fSelecEmpresaImportacion
    Public Enum EmpresaImportacion
        NINGUNA = -1
        INICIO_2000 = 1
    End Enum
    Private _Empresa As EmpresaImportacion

    Private Sub btnAceptar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Try
            If Trim(cboEmpresa.Text) <> String.Empty Then
                If cboEmpresa.Text = "INICIO - 2000" Then
                    _Empresa = EmpresaImportacion.INICIO_2000
                Else
                    _Empresa = EmpresaImportacion.NINGUNA
                End If
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub

    Public ReadOnly Property Empresa() As EmpresaImportacion
        Get
            Return _Empresa
        End Get
    End Property
End Class
