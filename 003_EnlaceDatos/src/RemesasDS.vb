' Marks a remittance row as sent, asking listeners to confirm first and signalling instead when
' the row was already sent.
Partial Public Class RemesasDS
    Inherits Global.System.Data.DataSet

    Public Sub MarcarEnviada(ByVal IDRemesa As Integer)
        Dim Actualizar As Boolean
        Dim Excepcion As Exception
        Try
            If Not Remesas.FindByIDRemesa(IDRemesa).Enviada Then
                Actualizar = True
                RaiseEvent onConfirmacionActualizar(Actualizar)
                ' The row changes only if Actualizar is still True once the confirmation event
                ' returns.
                If Actualizar Then
                    Remesas.FindByIDRemesa(IDRemesa).Enviada = True
                    Exit Sub
                End If
            Else
                RaiseEvent onErrorActualizarYaActualizada()
            End If
        Catch ex As Exception
            Excepcion = ex
            Throw Excepcion
        End Try
    End Sub

End Class
