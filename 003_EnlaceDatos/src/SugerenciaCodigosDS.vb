' Fills the Sugerencia_Codigo table from the database and looks up a code's ID from its
' description; Cargar needs the adapter that the Initialized handler creates.
Imports System.Data.SqlClient

Partial Class SugerenciaCodigosDS
#Region "Autogenerado"

#End Region

#Region "Carga"
    Private taSugerenciaCodigos As SugerenciaCodigosDSTableAdapters.Sugerencia_CodigoTableAdapter

    Public Sub Cargar()
        Try
            taSugerenciaCodigos.Fill(Me.Sugerencia_Codigo)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region

#Region "Comprobar datos"
    Public Shared Function DameID(ByVal Descripcion As String) As Integer

        Try
            ' The description is trimmed and each single quote doubled so it fits inside the SQL
            ' literal; for example, O'Neil becomes O''Neil.
            Return CInt(Comun.ConsultaDevuelveValor("SELECT IDSugerenciaCodigo FROM sugerencia_codigo WHERE Descripcion='" & Replace(Trim(Descripcion), "'", "''") & "'", Comun.TipoValor.ID))
        Catch ex As Exception
            Throw ex
        End Try
    End Function
#End Region

#Region "Actualización"

#End Region

#Region "NIU"

#End Region

#Region "Objeto conexión"
    Private Sub SugerenciaMovimientosDS_Initialized(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Initialized
        taSugerenciaCodigos = New SugerenciaCodigosDSTableAdapters.Sugerencia_CodigoTableAdapter
        ' The connection string is set here, before any Fill call.
        taSugerenciaCodigos.Connection.ConnectionString = Comun.CadenaConexion
    End Sub
#End Region

End Class
