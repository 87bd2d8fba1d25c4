' Loads and looks up situations. The Initialized handler creates the table adapter and points it
' at the shared connection string, after which Cargar fills the Situaciones table. DameID queries
' the database directly, without using loaded rows.
Partial Class SituacionesDS

    Private taSituaciones As SituacionesDSTableAdapters.SituacionesTableAdapter

    Public Sub Cargar()
        Try
            ' Needs taSituaciones, which the Initialized handler creates.
            taSituaciones.Fill(Situaciones)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    'Devuelve el ID de una situación para una descripción dada
    Public Shared Function DameID(ByVal Descripcion As String) As Integer

        Try
            ' The description is trimmed and single quotes are doubled inside the SQL literal, so
            ' " O'Neil " becomes 'O''Neil'.
            Return CInt(Comun.ConsultaDevuelveValor("SELECT IDSituacion FROM Situaciones WHERE Descripcion='" & Replace(Trim(Descripcion), "'", "''") & "'", Comun.TipoValor.ID))
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Private Sub SituacionesDS_Initialized(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Initialized
        Situaciones.DescripcionColumn.Caption = "Situación"

        'Inicializar TableAdapters
        taSituaciones = New SituacionesDSTableAdapters.SituacionesTableAdapter
        ' This must be set before Cargar calls Fill.
        taSituaciones.Connection.ConnectionString = Comun.CadenaConexion
    End Sub


End Class
