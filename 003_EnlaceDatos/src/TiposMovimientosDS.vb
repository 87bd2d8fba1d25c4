Partial Public Class TiposMovimientosDS

    Private taTiposMovimientos As TiposMovimientosDSTableAdapters.Tipos_MovimientosTableAdapter

    '*********************************************************************************************** 
    '* Nombre: Cargar
    '* Descripción:
    '*		Carga la tabla con los datos que provienen de la Base de Datos
    '* Parámetros:
    '*		Nada
    '* Devuelve:
    '*		Nada
    '***********************************************************************************************
    Public Sub Cargar()
        Try
            Me.taTiposMovimientos.Fill(Tipos_Movimientos)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    '*********************************************************************************************** 
    '* Nombre: DameID
    '* Descripción:
    '*		Devuelve el ID correspondiente a la Descripcion que se le pasa como parámetro
    '*   Para ello hace una consulta SQL y comprueba el número de registros que devuelve
    '*     Si no es exactamente 1, provoca un error
    '* 
    '* Parámetros:
    '*		Descripcion: Descripcion del que se pretende obtener el ID
    '* Devuelve:
    '*		ID del tipo de movimiento especificado
    '*   -1 si no lo encuentra
    '***********************************************************************************************
    Public Shared Function DameID(ByVal Descripcion As String) As Integer
        Try
            ' Leading and trailing spaces are trimmed and each single quote is doubled so the text
            ' fits inside the quoted literal, e.g. " Pago d'abono " is sent as 'Pago d''abono'.
            Return CType(Comun.ConsultaDevuelveValor("SELECT IDTipoMovimiento FROM Tipos_Movimientos WHERE Descripcion='" + Trim(Descripcion).Replace("'", "''") & "'", Comun.TipoValor.ID), Integer)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    '*********************************************************************************************** 
    '* Nombre: DameDescripcion
    '* Descripción:
    '*		Devuelve la Descripcion de un tipo de movimiento a partir de su ID
    '*   Para ello hace una consulta SQL y comprueba el número de registros que devuelve
    '*     Si no es exactamente 1, provoca un error
    '* Parámetros:
    '*		ID: Identificador del tipo de movimiento
    '* Devuelve:
    '*		Descripcion del tipo de movimiento
    '***********************************************************************************************
    Public Shared Function DameDescripcion(ByVal ID As Integer) As String
        Try
            ' ID is an Integer, so the concatenation yields only digits and an optional sign, and
            ' no quoting is needed.
            Return CType(Comun.ConsultaDevuelveValor("SELECT Descripcion FROM Tipos_Movimientos WHERE IDTipoMovimiento=" & ID, Comun.TipoValor.Texto), String)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' EndInit in the public constructor raises Initialized, so the adapter exists before Cargar
    ''' can run.
    ''' </summary>
    Private Sub TiposMovimientosDS_Initialized(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Initialized

        taTiposMovimientos = New TiposMovimientosDSTableAdapters.Tipos_MovimientosTableAdapter
        ' The connection string is read once here; later changes to Comun.CadenaConexion do not
        ' reach this instance.
        taTiposMovimientos.Connection.ConnectionString = Comun.CadenaConexion

    End Sub
End Class
