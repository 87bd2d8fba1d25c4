Partial Class EstadoPedidoDS

    ''' <summary>
    ''' Set in the Initialized handler, which Cargar relies on having run before it calls Fill.
    ''' </summary>
    Private taEstadosPedido As EnlaceDatos.EstadoPedidoDSTableAdapters.Estados_PedidoTableAdapter

    Public Sub Cargar()
        Try
            Me.taEstadosPedido.Fill(Me.Estados_Pedido)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Public Overloads Shared Function DameID(ByVal Descripcion As String) As Integer
        Try
            ' The description is trimmed and each single quote doubled inside the SQL literal, so
            ' " O'Neil " is sent as 'O''Neil'; the returned value is converted with CInt.
            Return CInt(ConsultaDevuelveValor("SELECT IDEstadoPedido FROM estados_pedido WHERE Descripcion='" & Replace(Trim(Descripcion), "'", "''") & "'", Comun.TipoValor.ID))
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Private Sub EstadoDS_Initialized(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Initialized

        Estados_Pedido.DescripcionColumn.Caption = "Estado Pedido"
        taEstadosPedido = New EnlaceDatos.EstadoPedidoDSTableAdapters.Estados_PedidoTableAdapter
        ' The adapter's connection string is replaced with CadenaConexion before any Fill.
        taEstadosPedido.Connection.ConnectionString = CadenaConexion
    End Sub

End Class
