' Fills the cash movement types table through a table adapter, and looks up a type's ID from its
' description or its description from its ID with single-value SQL queries. The adapter is created
' when the dataset raises Initialized, so Cargar depends on that handler having run first.
Partial Class TipoMovimientosCajaDS
    Inherits DataSet

    Private taTipoMovimientosCaja As TipoMovimientosCajaDSTableAdapters.Tipo_Movimientos_CajaTableAdapter

    Public Sub Cargar()
        Try
            taTipoMovimientosCaja.Fill(Me.Tipo_Movimientos_Caja)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Public Shared Function DameID(ByVal Descripcion As String) As Integer
        Try
            ' The description is trimmed and each single quote is doubled before it goes inside
            ' the quoted literal, so "it's" becomes 'it''s'.
            Return ConsultaDevuelveValor("SELECT IDTipoMovimientoCaja FROM Tipo_Movimientos_Caja WHERE Descripcion='" & Replace(Trim(Descripcion), "'", "''") & "'", Comun.TipoValor.ID)
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    Public Shared Function DameDescripcion(ByVal ID As Integer) As String
        Try
            Return ConsultaDevuelveValor("SELECT Descripcion FROM Tipo_Movimientos_Caja WHERE IDTipoMovimientoCaja=" & ID, Comun.TipoValor.Texto)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Private Sub TiposMovimientosDS_Initialized(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Initialized
        taTipoMovimientosCaja = New TipoMovimientosCajaDSTableAdapters.Tipo_Movimientos_CajaTableAdapter
        ' Points the adapter at the shared connection string.
        taTipoMovimientosCaja.Connection.ConnectionString = Comun.CadenaConexion
    End Sub

End Class
