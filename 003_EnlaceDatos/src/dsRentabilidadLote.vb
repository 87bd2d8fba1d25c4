Partial Public Class dsRentabilidadLote
    Private ta As dsRentabilidadLoteTableAdapters.VentasLoteTableAdapter

    Private Sub dsRentabilidadLote_Initialized(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Initialized
        ' The adapter is created on Initialized, so it already has its connection string when
        ' Cargar fills.
        ta = New dsRentabilidadLoteTableAdapters.VentasLoteTableAdapter()
        ta.Connection.ConnectionString = Comun.CadenaConexion
    End Sub
    ''' <summary>
    ''' Carga los datos en la tabla
    ''' </summary>
    ''' <param name="IDMontaje">Identificador del montaje del que queremos obtener los datos de las ventas</param>
    ''' <returns>El numero de filas cargadas</returns>
    Public Function Cargar(ByVal IDMontaje As Integer) As Integer
        Try
            ta.Fill(VentasLote, IDMontaje)

            Dim i As Integer
            For i = 0 To VentasLote.Count - 1
                With VentasLote(i)
                    ' The quantity's sign is flipped before the net is computed. A DBNull in
                    ' TempCantidad or Dto makes its getter throw StrongTypingException, which
                    ' aborts the whole load.
                    .TempNeto = Comun.CalculaNeto(.TempCantidad * -1, .Precio, .Dto)
                End With
            Next

            Return VentasLote.Count
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Obtiene el total de ventas
    ''' </summary>
    Public Function DameTotalVentas() As Decimal
        Try
            Dim total As Decimal = 0
            Dim i As Integer
            For i = 0 To VentasLote.Count - 1
                ' TempNeto is set only by Cargar, so call Cargar first. An empty table returns 0.
                total = total + VentasLote(i).TempNeto
            Next
            Return total
        Catch ex As Exception
            Throw ex
        End Try
    End Function
End Class
