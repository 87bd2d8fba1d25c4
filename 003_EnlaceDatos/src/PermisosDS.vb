' Adds loading, lookup and a temporary per-row selection flag to a typed dataset of permissions.
' The Initialized handler builds the table adapter with the shared connection string, so Cargar
' only works after it has run. The selection methods set or clear TempSeleccionado on rows found
' by permission ID, and DameID queries the database directly by description.
Partial Class PermisosDS

    Private taPermisos As EnlaceDatos.PermisosDSTableAdapters.PermisosTableAdapter

    Public Sub Cargar()
        'cargamos la tabla de permisos
        Try
            taPermisos.Fill(Me.Permisos)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Public Shared Function DameID(ByVal Descripcion As String) As Integer
        'dameID de permiso
        Try
            ' The description is trimmed and each single quote doubled before it is placed inside
            ' the SQL literal, so a'b is sent as 'a''b'.
            Return Comun.ConsultaDevuelveValor("SELECT IDPermiso FROM permisos WHERE Descripcion='" & Replace(Trim(Descripcion), "'", "''") & "'", Comun.TipoValor.ID)
        Catch ex As Exception
            Throw ex
        End Try
    End Function


    Private Sub PermisosDS_Initialized(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Initialized
        ' The caption is set once here, before any rows are loaded.
        Me.Permisos.DescripcionColumn.Caption = "Permiso"
        Me.taPermisos = New EnlaceDatos.PermisosDSTableAdapters.PermisosTableAdapter()
        Me.taPermisos.Connection.ConnectionString = EnlaceDatos.Comun.CadenaConexion

        'establecemos los valores por defecto
        Me.Permisos.TempSeleccionadoColumn.DefaultValue = False
    End Sub

    Public Sub SeleccionaPermisos(ByRef oUsuarios As EnlaceDatos.UsuariosDS, ByVal IDUsuario As Integer)
        Dim i As Integer
        Dim dvPermisosTemp As DataView
        Try
            ' Every flag is cleared first, so afterwards only this user's permissions remain
            ' selected.
            DeseleccionaTodos()
            dvPermisosTemp = New DataView
            dvPermisosTemp.Table = oUsuarios.Permisos_Usuarios
            ' Only link rows for this user are kept, and each one's PermisoID is looked up in
            ' Permisos.
            dvPermisosTemp.RowFilter = "UsuarioID=" & IDUsuario
            For i = 0 To dvPermisosTemp.Count - 1
                ' An ID with no row in Permisos makes FindByIDPermiso return Nothing and this line
                ' throws, leaving rows already flagged as they are.
                Me.Permisos.FindByIDPermiso(dvPermisosTemp(i).Item(oUsuarios.Permisos_Usuarios.PermisoIDColumn.ColumnName)).TempSeleccionado = True
            Next
        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' This overload adds to the current selection without clearing it first.
    ''' </summary>
    Public Sub SeleccionaPermisos(ByVal IDs As ArrayList)
        Dim i As Integer
        Try
            For i = 0 To IDs.Count - 1
                Me.Permisos.FindByIDPermiso(IDs.Item(i)).TempSeleccionado = True
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Public Sub DeseleccionaPermisos(ByVal IDs As ArrayList)
        Dim i As Integer
        Try
            For i = 0 To IDs.Count - 1
                Me.Permisos.FindByIDPermiso(IDs.Item(i)).TempSeleccionado = False
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub


    Public Sub DeseleccionaTodos()
        Dim i As Integer
        Try
            For i = 0 To Me.Permisos.Count - 1
                Me.Permisos.Item(i).TempSeleccionado = False
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub


End Class
