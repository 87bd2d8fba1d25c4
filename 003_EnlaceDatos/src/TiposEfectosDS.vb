' Extends a typed DataSet to load the Tipos_Efectos table and to translate between effect-type
' descriptions and IDs. The Initialized handler builds the table adapter and sets its connection
' string, which Cargar needs first; the shared lookups skip the adapter and query through
' Comun.ConsultaDevuelveValor.
Partial Class TiposEfectosDS
    Private taTiposEfectos As TiposEfectosDSTableAdapters.Tipos_EfectosTableAdapter

    Public Sub Cargar()
        Try
            Me.taTiposEfectos.Fill(Me.Tipos_Efectos)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Public Shared Function DameID(ByVal Descripcion As String) As Integer
        Try
            ' The description is trimmed and each quote doubled, so " D'x " becomes the literal
            ' 'D''x'.
            Return CInt(Comun.ConsultaDevuelveValor("SELECT IDTipoEfecto FROM Tipos_Efectos" & " WHERE Descripcion='" & Replace(Trim(Descripcion), "'", "''") & "'", Comun.TipoValor.ID))
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    Public Shared Function DameDescripcion(ByVal ID As Integer) As String
        Try
            ' The integer ID is appended unquoted.
            Return CStr(Comun.ConsultaDevuelveValor("SELECT Descripcion FROM Tipos_Efectos" & _
    " WHERE IDTipoEfecto=" & ID, Comun.TipoValor.Texto))
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Private Sub TiposEfectosDS_Initialized(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Initialized
        Me.taTiposEfectos = New EnlaceDatos.TiposEfectosDSTableAdapters.Tipos_EfectosTableAdapter()
        taTiposEfectos.Connection.ConnectionString = EnlaceDatos.Comun.CadenaConexion
    End Sub
End Class
