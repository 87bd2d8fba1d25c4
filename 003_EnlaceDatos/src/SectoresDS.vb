' Extends the typed sectors dataset so it can serve as a maintenance source through
' IMantenimiento. On Initialized it creates the table adapter, points its connection at
' Comun.CadenaConexion and publishes its setup: the Sectores table, the description column as the
' listed and sort column in ascending order, no grouping, and IDSector as the column to return.
' Cargar fills the table, Nuevo adds rows whose description the TableNewRow handler first sets to
' empty, and TieneCambios reports pending edits that ActualizarMantenimiento writes back through
' the same adapter. Two shared helpers query the Sectores table directly without loading the
' dataset.
Partial Class SectoresDS
    Implements IMantenimiento

    ''' <summary>
    ''' Declared WithEvents only so TableNewRow can be handled; it is assigned in the Initialized
    ''' handler, so rows created before then get no default description.
    ''' </summary>
    Private WithEvents _Sectores As SectoresDataTable
    Private _Columnas As ArrayList
    Private _Tabla As DataTable
    Private _ColumnaOrdenacion As String
    Private _TipoOrdenacionColumna As IMantenimiento.TipoOrdenacion
    Private _ColumnaDevolver As String
    Private _ColumnaAgrupacion As String
    ''' <summary>
    ''' Created in the Initialized handler, so Cargar and ActualizarMantenimiento need that event to
    ''' have run first.
    ''' </summary>
    Private taSectores As EnlaceDatos.SectoresDSTableAdapters.SectoresTableAdapter

    Public Function Cargar() As Integer
        Try

            ' Clears every table in the dataset before filling, so a reload replaces rows instead
            ' of merging with them, and unsaved edits are dropped.
            Me.Clear()

            ' Returns the number of rows Fill loaded into Sectores.
            Return Me.taSectores.Fill(Me.Sectores)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Function Nuevo() As Integer
        Try
            Dim Sectoresdr As SectoresDS.SectoresRow

            Sectoresdr = Me.Sectores.NewSectoresRow

            Me.Sectores.AddSectoresRow(Sectoresdr)

            ' The ID comes from the row as added to the in-memory table, before any write to the
            ' database.
            Return Sectoresdr.IDSector
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Function Nuevo(ByVal Descripcion As String) As Integer
        Try
            Dim Sectoresdr As SectoresDS.SectoresRow

            Sectoresdr = Me.Sectores.NewSectoresRow

            ' Overwrites the empty string the TableNewRow handler has already put on the row.
            Sectoresdr.Descripcion = Descripcion

            Me.Sectores.AddSectoresRow(Sectoresdr)

            Return Sectoresdr.IDSector
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Sub ActualizarMantenimiento() Implements IMantenimiento.ActualizarMantenimiento
        Try
            ' Sends every pending insert, update and delete in Sectores to the database in one
            ' call.
            Me.taSectores.Update(Me.Sectores)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Public Property ColumnasMantenimiento() As System.Collections.ArrayList Implements IMantenimiento.ColumnasMantenimiento
        Get
            Return Me._Columnas
        End Get
        Set(ByVal value As System.Collections.ArrayList)
            Me._Columnas = value
        End Set
    End Property

    Public Property TablaMantenimiento() As System.Data.DataTable Implements IMantenimiento.TablaMantenimiento
        Get
            Return Me._Tabla
        End Get
        Set(ByVal value As System.Data.DataTable)
            Me._Tabla = value
        End Set
    End Property

    Public Property ColumnaOrdenacion() As String Implements IMantenimiento.ColumnaOrdenacion
        Get
            Return Me._ColumnaOrdenacion
        End Get
        Set(ByVal value As String)
            Me._ColumnaOrdenacion = value
        End Set
    End Property

    Public Property TipoOrdenacionColumna() As IMantenimiento.TipoOrdenacion Implements IMantenimiento.TipoOrdenacionColumna
        Get
            Return Me._TipoOrdenacionColumna
        End Get
        Set(ByVal value As IMantenimiento.TipoOrdenacion)
            Me._TipoOrdenacionColumna = value
        End Set
    End Property

    Public Property ColumnaDevolver() As String Implements IMantenimiento.ColumnaDevolver
        Get
            Return Me._ColumnaDevolver
        End Get
        Set(ByVal value As String)
            Me._ColumnaDevolver = value
        End Set
    End Property

    Public Property ColumnaAgrupacion() As String Implements IMantenimiento.ColumnaAgrupacion
        Get
            Return Me._ColumnaAgrupacion
        End Get
        Set(ByVal value As String)
            Me._ColumnaAgrupacion = value
        End Set
    End Property

    Public Function TieneCambios() As Boolean Implements IMantenimiento.TieneCambios
        Try
            ' GetChanges returns Nothing when no row is added, modified or deleted, which is what
            ' this test relies on.
            If Not IsNothing(Me.Sectores.GetChanges) Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Private Sub SectoresDS_Initialized(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Initialized
        Me.taSectores = New EnlaceDatos.SectoresDSTableAdapters.SectoresTableAdapter

        Me.ColumnasMantenimiento = New ArrayList
        Me.ColumnasMantenimiento.Add(Me.Sectores.DescripcionColumn.ColumnName)

        Me._Tabla = Me.Sectores
        Me._ColumnaOrdenacion = Me.Sectores.DescripcionColumn.ColumnName
        Me._TipoOrdenacionColumna = IMantenimiento.TipoOrdenacion.Ascendente
        Me._ColumnaDevolver = Me.Sectores.IDSectorColumn.ColumnName
        Me._ColumnaAgrupacion = String.Empty

        Me._Sectores = Me.Sectores

        ' Caption only changes the display header; the column name used for sorting and returning
        ' stays the same.
        Me.Sectores.DescripcionColumn.Caption = "Sector"

        Me.taSectores.Connection.ConnectionString = Comun.CadenaConexion
    End Sub

    Private Sub _Sectores_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles _Sectores.TableNewRow
        Try
            Dim Sectoresdr As SectoresDS.SectoresRow

            Sectoresdr = CType(e.Row, SectoresDS.SectoresRow)

            ' Starts each new row with an empty description rather than DBNull, so reading
            ' Descripcion on an unfilled row does not throw.
            Sectoresdr.Descripcion = String.Empty

            Sectoresdr = Nothing
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

#Region "Funciones compartidas"

    Public Shared Function ExisteSector(ByVal Descripcion As String) As Boolean
        Try
            Dim n As Integer

            ' Trims the text and doubles single quotes so a name such as O'Brien stays inside the
            ' literal; any count above zero means the sector exists.
            n = CInt(Comun.ConsultaDevuelveValor("SELECT COUNT(IDSector) FROM Sectores" & _
                    " WHERE Descripcion='" & Replace(Trim(Descripcion), "'", "''") & "'", Comun.TipoValor.Entero))

            If n > 0 Then
                Return True
            End If

            Return False
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameDescripcion(ByVal IDSector As Integer) As String
        Try
            Dim valor As String

            ' The integer ID is concatenated straight into the SQL, and the query's result is
            ' returned through CStr as is.
            valor = CStr(Comun.ConsultaDevuelveValor("SELECT Descripcion" & _
            " FROM Sectores" & _
            " WHERE IDSector=" & IDSector, Comun.TipoValor.Texto))

            Return valor
        Catch ex As Exception
            Throw ex
        End Try
    End Function

#End Region

End Class
