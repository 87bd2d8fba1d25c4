' Fills this dataset's IVA table and looks up single IVA values. Initialized sets the column
' captions and builds the adapter with the shared connection string, and Cargar relies on that
' adapter. The shared lookups skip the adapter and query the iva table directly.
Imports EnlaceDatos.IVADSTableAdapters
Imports EnlaceDatos.Comun

Partial Class IVADS
    Partial Public Class IVADataTable
    End Class

    ''' <summary>
    ''' This is created only in the Initialized handler, so it is Nothing until then and Cargar
    ''' would fail if called earlier.
    ''' </summary>
    Private taIVAS As EnlaceDatos.IVADSTableAdapters.IVATableAdapter

    Public Sub Cargar()
        Try
            'Invocar al metodo Fill del adaptador de tabla
            'y volcar su resultado en mi tabla.
            taIVAS.Fill(Me.IVA)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Public Shared Function DameID(ByVal IVA As Integer) As Integer
        Try
            ' Finds the row whose IVA column equals the given rate and reads its IDIVA back as an
            ' ID value.
            Return ConsultaDevuelveValor("SELECT IDIVA FROM iva WHERE IVA=" & IVA, Comun.TipoValor.ID)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameIVA(ByVal IDIVA As Integer) As Decimal
        Try
            Return ConsultaDevuelveValor("SELECT IVA FROM iva WHERE IDIVA=" & IDIVA, Comun.TipoValor.NumDecimal)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameRecargoEquivalencia(ByVal IDIVA As Integer) As Decimal
        Try
            ' Like DameIVA, this reads one column from the row keyed by IDIVA and converts it as a
            ' NumDecimal value.
            Return ConsultaDevuelveValor("SELECT RecargoEquivalencia FROM iva WHERE IDIVA=" & IDIVA, Comun.TipoValor.NumDecimal)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Private Sub EstadoDS_Initialized(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Initialized
        Me.IVA.IVAColumn.Caption = "IVA"
        Me.IVA.RecargoEquivalenciaColumn.Caption = "Recargo de Equivalencia"

        'Instanciar adaptador
        taIVAS = New EnlaceDatos.IVADSTableAdapters.IVATableAdapter
        'Asignar el Connection del Adaptador segun el origen de datos.
        taIVAS.Connection.ConnectionString = CadenaConexion
    End Sub
End Class
