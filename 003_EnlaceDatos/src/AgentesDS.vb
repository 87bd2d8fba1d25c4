' Extends a typed dataset holding one agents table with row creation, loading, saving and change
' detection, and exposes the settings that a generic maintenance or selection screen reads through
' IMantenimiento. The Initialized handler creates the table adapter, points its connection at
' Comun.CadenaConexion and fills those settings: Descripcion is shown and sorted ascending,
' IDAgente is the returned value, and there is no grouping. Cargar, ActualizarMantenimiento and
' TieneCambios all work on that same Agentes table through that adapter. Two shared helpers query
' the database directly, bypassing the dataset.
Partial Class AgentesDS

    Private taAgentes As AgentesDSTableAdapters.AgentesTableAdapter
    ''' <summary>
    ''' Refers to the same Agentes table and is assigned in the Initialized handler, so that its
    ''' TableNewRow event reaches the handler below.
    ''' </summary>
    Private WithEvents _Agentes As AgentesDataTable

    'Nuevo elemento
    Public Function Nuevo() As Integer
        Try
            Dim fila As AgentesRow
            fila = Agentes.NewAgentesRow
            Agentes.AddAgentesRow(fila)

            ' The ID is read only after the row has been added, so it reflects whatever value the
            ' table gave it; nothing has been saved to the database yet.
            Return fila.IDAgente
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Function Nuevo(ByVal Descripcion As String) As Integer
        Try
            Dim fila As AgentesRow
            fila = Agentes.NewAgentesRow

            ' Set after NewAgentesRow, so it overrides the empty default that the TableNewRow
            ' handler has already written.
            fila.Descripcion = Descripcion

            Agentes.AddAgentesRow(fila)

            Return fila.IDAgente
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Function Cargar() As Integer
        Try
            ' Clearing first keeps Fill from merging into rows left from an earlier load; the
            ' returned number is the count of rows Fill loaded.
            Me.Clear()
            Return taAgentes.Fill(Me.Agentes)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Sub ActualizarMantenimiento() Implements IMantenimiento.ActualizarMantenimiento
        Try
            ' The adapter sends the table's pending inserts, edits and deletes, which are the same
            ' changes TieneCambios detects through GetChanges.
            taAgentes.Update(Me.Agentes)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

#Region "Selección"

    Private _Columnas As ArrayList
    Public Property ColumnasMantenimiento() As System.Collections.ArrayList Implements IMantenimiento.ColumnasMantenimiento
        Get
            Return _Columnas
        End Get
        Set(ByVal value As System.Collections.ArrayList)
            _Columnas = value
        End Set
    End Property

    Private _Tabla As DataTable
    Public Property TablaMantenimiento() As System.Data.DataTable Implements IMantenimiento.TablaMantenimiento
        Get
            Return _Tabla
        End Get
        Set(ByVal value As System.Data.DataTable)
            _Tabla = value
        End Set
    End Property

    Private _ColumnaOrdenacion As String
    Public Property ColumnaOrdenacion() As String Implements IMantenimiento.ColumnaOrdenacion
        Get
            Return _ColumnaOrdenacion
        End Get
        Set(ByVal value As String)
            _ColumnaOrdenacion = value
        End Set
    End Property

    Private _TipoOrdenacionColumna As IMantenimiento.TipoOrdenacion
    Public Property TipoOrdenacionColumna() As IMantenimiento.TipoOrdenacion Implements IMantenimiento.TipoOrdenacionColumna
        Get
            Return _TipoOrdenacionColumna
        End Get
        Set(ByVal value As IMantenimiento.TipoOrdenacion)
            _TipoOrdenacionColumna = value
        End Set
    End Property

    Private _ColumnaDevolver As String
    Public Property ColumnaDevolver() As String Implements IMantenimiento.ColumnaDevolver
        Get
            Return _ColumnaDevolver
        End Get
        Set(ByVal value As String)
            _ColumnaDevolver = value
        End Set
    End Property

    Private _ColumnaAgrupacion As String
    Public Property ColumnaAgrupacion() As String Implements IMantenimiento.ColumnaAgrupacion
        Get
            Return _ColumnaAgrupacion
        End Get
        Set(ByVal value As String)
            _ColumnaAgrupacion = value
        End Set
    End Property

    Public Function TieneCambios() As Boolean Implements IMantenimiento.TieneCambios
        Try
            ' GetChanges returns Nothing when no row is added, modified or deleted, so this is
            ' True only with unsaved changes.
            If IsNothing(Me.Agentes.GetChanges) = False Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

#End Region

    Private Sub SectoresDS_Initialized(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Initialized
        Me.taAgentes = New AgentesDSTableAdapters.AgentesTableAdapter

        'Mantenimiento de selección de un Campos
        Me.ColumnasMantenimiento = New ArrayList
        Me.ColumnasMantenimiento.Add(Me.Agentes.DescripcionColumn.ColumnName)
        ' The selection screen and the WithEvents field both use this same Agentes instance, so
        ' edits made there raise its events here.
        Me._Tabla = Me.Agentes
        Me._ColumnaOrdenacion = Me.Agentes.DescripcionColumn.ColumnName
        Me._TipoOrdenacionColumna = IMantenimiento.TipoOrdenacion.Ascendente
        Me._ColumnaDevolver = Me.Agentes.IDAgenteColumn.ColumnName
        Me._ColumnaAgrupacion = String.Empty
        Me._Agentes = Me.Agentes

        'etiquetas
        Me.Agentes.DescripcionColumn.Caption = "Agente"

        ' Every adapter call in this class relies on this connection string being set first.
        Me.taAgentes.Connection.ConnectionString = Comun.CadenaConexion
    End Sub

    Private Sub _Agentes_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles _Agentes.TableNewRow
        Try
            Dim row As AgentesRow
            row = e.Row

            ' Gives new rows an empty text instead of DBNull, because the typed Descripcion getter
            ' throws when read on a DBNull value.
            row.Descripcion = String.Empty
            row = Nothing
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Public Shared Function ExisteAgente(ByVal Descripcion As String) As Boolean
        Try
            ' The text is trimmed and single quotes are doubled before being placed in the SQL, so
            ' O'Neil becomes 'O''Neil'; any count above zero means True.
            Dim existe As Integer = Comun.ConsultaDevuelveValor("SELECT COUNT(IDAgente) FROM Agentes WHERE Descripcion='" + Trim(Descripcion).Replace("'", "''") + "'", Comun.TipoValor.Entero)
            If existe > 0 Then
                Return True
            End If

            Return False
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameDescripcion(ByVal IDAgente As Integer) As String
        Try
            ' The integer ID is concatenated straight into the query, and the single value is
            ' requested as text.
            Return Comun.ConsultaDevuelveValor("SELECT Descripcion FROM Agentes WHERE IDAgente=" & IDAgente, Comun.TipoValor.Texto)
        Catch ex As Exception
            Throw ex
        End Try
    End Function
End Class
