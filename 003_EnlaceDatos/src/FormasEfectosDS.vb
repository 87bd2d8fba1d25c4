' Partial dataset class that fills its Formas_Efectos table through a table adapter and offers
' shared lookups between a description and its ID. The Initialized handler creates the adapter and
' sets its connection string from CadenaConexion, so Cargar needs that event to have run first.
Partial Class FormasEfectosDS
    Private taFormasEfectos As FormasEfectosDSTableAdapters.Formas_EfectosTableAdapter

    Public Sub Cargar()
        Try
            taFormasEfectos.Fill(Formas_Efectos)
        Catch ex As Exception
            Throw (ex)
        End Try
    End Sub

    Public Shared Function DameID(ByVal Descripcion As String) As Integer
        Try
            ' The description is trimmed and its single quotes doubled before it goes into the SQL
            ' literal, so " O'Neil " is sent as 'O''Neil'.
            Return ConsultaDevuelveValor("SELECT IDFormaEfecto FROM Formas_Efectos WHERE Descripcion='" & Replace(Trim(Descripcion), "'", "''") & "'", TipoValor.ID)
        Catch ex As Exception
            Throw (ex)
        End Try
    End Function


    Public Shared Function DameDescripcion(ByVal ID As Integer) As String
        Try
            Return ConsultaDevuelveValor("SELECT Descripcion FROM Formas_Efectos WHERE IDFormaEfecto=" & ID, TipoValor.Texto)
        Catch ex As Exception
            Throw (ex)
        End Try
    End Function


    Private Sub FormasEfectosDS_Initialized(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Initialized
        taFormasEfectos = New EnlaceDatos.FormasEfectosDSTableAdapters.Formas_EfectosTableAdapter
        taFormasEfectos.Connection.ConnectionString = CadenaConexion
    End Sub
End Class
