Imports System.Transactions
''' <summary>
''' Optional transaction: when UtilizaTransacciones is false, Scope stays Nothing and Complete and
''' Dispose do nothing.
''' </summary>
Public Class TransaccionVALLELOR
    Implements IDisposable

    Private disposedValue As Boolean = False
    Private Scope As TransactionScope

    Public Sub New()
        Try
            If UtilizaTransacciones Then 'Si la conexion es MySQL no se utiliza transacciones
                ' Required joins an ambient transaction if one exists, otherwise starts a new one.
                Scope = New TransactionScope(TransactionScopeOption.Required, DameTimeOutTransacciones())
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Public Sub Complete()
        Try
            If UtilizaTransacciones Then 'Si la conexion es MySQL no se utiliza transacciones
                ' Must run before Dispose, otherwise disposing the scope rolls the work back.
                Scope.Complete()
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    Protected Overridable Overloads Sub Dispose(ByVal disposing As Boolean)
        If Not Me.disposedValue Then
            If Not IsNothing(Scope) Then
                Scope.Dispose()
                Scope = Nothing
            End If

        End If
        Me.disposedValue = True
    End Sub

    Public Overloads Sub Dispose() Implements IDisposable.Dispose
        ' no cambie este código. Ponga el código de limpieza en el Dispose(ByVal disposing As Boolean).
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub

End Class
