' Wraps the typed dataset for company logos so callers can load, add and save logo rows through
' one table adapter. On initialization, the adapter is created and pointed at
' Comun.CadenaConexion, and _Logos is bound to the Logos_Empresa table. Cargar and
' CargarLogoPorDefecto clear the dataset and refill it, Nuevo appends rows, TieneCambios reports
' pending edits, and Guardar writes them back inside a TransaccionAGI. The shared functions query
' single values through Comun.ConsultaDevuelveValor without touching the dataset.
Imports EnlaceDatos.LogosEmpresasDSTableAdapters

Partial Class LogosEmpresasDS

#Region " Propiedades "
    Private taLogos As LogosEmpresasDSTableAdapters.Logos_EmpresaTableAdapter
    Private WithEvents _Logos As Logos_EmpresaDataTable
#End Region

#Region " Constructor "
    Private Sub VendedoresDS_Initialized(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Initialized
        taLogos = New LogosEmpresasDSTableAdapters.Logos_EmpresaTableAdapter
        _Logos = Logos_Empresa
        ' The connection string is replaced here, so later adapter calls use Comun.CadenaConexion.
        taLogos.Connection.ConnectionString = Comun.CadenaConexion
    End Sub

#End Region

#Region " Métodos públicos "
    Public Function Cargar() As Integer
        Try
            ' Clear empties every table in the dataset, so unsaved rows are discarded and the
            ' returned count covers only freshly loaded rows.
            Clear()
            Return taLogos.Fill(Logos_Empresa)
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    Public Function CargarLogoPorDefecto() As Integer
        Try
            Clear()
            Return taLogos.CargarLogoDefecto(Logos_Empresa)
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function


    Public Function Nuevo() As Integer
        Try
            Dim oRow As Logos_EmpresaRow = Logos_Empresa.NewLogos_EmpresaRow
            Logos_Empresa.AddLogos_EmpresaRow(oRow)
            ' The value is read after the row is added, so it is whatever the table has assigned
            ' to IDLogoEmpresa by then.
            Nuevo = oRow.IDLogoEmpresa
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function


    Public Function Nuevo(ByVal Descripcion As String) As Integer
        Try
            Dim oRow As Logos_EmpresaRow = Logos_Empresa.NewLogos_EmpresaRow
            oRow.Descripcion = Descripcion
            Logos_Empresa.AddLogos_EmpresaRow(oRow)
            Nuevo = oRow.IDLogoEmpresa
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    Public Function Guardar() As Integer
        Try
            Try
                Dim iResultado As Integer
                Using oTrans As New TransaccionAGI
                    ' Update returns the affected row count; if it throws, Complete is skipped and
                    ' the transaction is disposed uncompleted.
                    iResultado = taLogos.Update(Logos_Empresa)
                    oTrans.Complete()
                End Using
                Return iResultado
            Catch ex As System.Exception
                Throw ex
            End Try
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    Public Function TieneCambios() As Boolean
        Try
            ' GetChanges yields Nothing only when no row is added, modified or deleted.
            If Not IsNothing(Logos_Empresa.GetChanges) Then Return True
            Return False
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function
#End Region

#Region " Métodos de eventos del DataSet "
    Private Sub _Logos_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles _Logos.TableNewRow
        Try
            With CType(e.Row, Logos_EmpresaRow)
                ' This runs for every new row, so the parameterless Nuevo leaves Descripcion empty
                ' rather than null.
                .Descripcion = String.Empty
            End With
        Catch ex As System.Exception
            Throw ex
        End Try
    End Sub
#End Region

#Region " Métodos estáticos "
    ''' <summary>
    ''' Devuelve la descripcion del Logo pasado como parámetro.
    ''' </summary>
    ''' <param name="IDLogo">Identificador del logo a consultar.</param>
    ''' <returns>Devuelve la descripcion del Logo en formato String.</returns>
    Public Shared Function DameDescripcion(ByVal IDLogo As Integer) As String
        Try
            Return CStr(Comun.ConsultaDevuelveValor("SELECT Descripcion FROM Logos_Empresa WHERE IDLogoEmpresa=" & IDLogo, Comun.TipoValor.Texto))
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameNumLogos() As Integer
        Try
            Return CInt(Comun.ConsultaDevuelveValor("SELECT COUNT(*) FROM Logos_Empresa", Comun.TipoValor.Entero))
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

#End Region



End Class
