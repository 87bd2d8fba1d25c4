Imports BRANOTRA

Partial Class UsuariosDS

    ''' <summary>
    ''' Typed-table aliases declared WithEvents so the Handles clauses below can attach to them.
    ''' They are bound in UsuariosDS_Initialized, and until then no table events are handled.
    ''' </summary>
    Private WithEvents _Usuarios As UsuariosDataTable
    Private WithEvents _Permisos As Permisos_UsuariosDataTable
    Private taUsuarios As UsuariosDSTableAdapters.UsuariosTableAdapter
    Private taPermisos As UsuariosDSTableAdapters.Permisos_UsuariosTableAdapter
    ''' <summary>
    ''' Nesting depth of QuitarEventos calls. The ColumnChanged handler is detached while this is
    ''' above zero and is re-attached only when the count falls back to zero.
    ''' </summary>
    Private iEventos As Integer = 0

#Region "Eventos"
    ''' <summary>
    ''' Must run before any load or save, because every Cargar, Actualizar and NuevoUsuario call
    ''' uses these adapters and the WithEvents aliases set here.
    ''' </summary>
    Private Sub UsuariosDS_Initialized(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Initialized
        taUsuarios = New UsuariosDSTableAdapters.UsuariosTableAdapter
        taPermisos = New UsuariosDSTableAdapters.Permisos_UsuariosTableAdapter
        ' Assigning the WithEvents fields attaches the TableNewRow and ColumnChanged handlers
        ' declared with Handles. Those are the handlers QuitarEventos and PonerEventos later
        ' detach and re-attach.
        _Usuarios = Usuarios
        _Permisos = Permisos_Usuarios

        'El AlmacenID tiene que poder ser NULL
        Usuarios.AlmacenIDColumn.AllowDBNull = True

        'Actualizamos la CadenaConexion de todos los DataAdapters que se crean
        'si no es la misma que se usa en el proyecto
        taUsuarios.Connection.ConnectionString = Comun.CadenaConexion
        taPermisos.Connection.ConnectionString = Comun.CadenaConexion
    End Sub

#End Region

#Region "Metodos Interface"
    'Metodo que carga todos los Usuarios y Permisos que se usan en el programa. NO SE UTILIZA
    Public Function Cargar() As Integer
        ' Empties the whole dataset and fills users before permissions. It then derives the
        ' temporary password fields. The result is the combined row count, so 3 users with 5
        ' permission rows returns 8.
        Try
            QuitarEventos()
            Me.Clear()
            taUsuarios.Fill(Usuarios)
            taPermisos.Fill(Permisos_Usuarios)
            AñadeTempPassword()
            Return Usuarios.Count + Permisos_Usuarios.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Wraps the single ID in a one-item list so the list overload does the filtering and loading.
    ''' </summary>
    Public Function Cargar(ByVal IDUsuario As Integer) As Integer
        Try
            Dim IDUsuarios As New ArrayList
            IDUsuarios.Add(IDUsuario)
            Return Cargar(IDUsuarios)
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    'Metodo que carga los usuarios y los permisos de los usuarios de una lista de ID pasada
    Public Function Cargar(ByVal ID As ArrayList) As Integer
        ' The base SELECT texts are saved so the Finally block can restore them. Without the
        ' restore, a second call would append a second WHERE clause to the already filtered query.
        Dim _sqlUsuarios As String = taUsuarios.daUsuarios.SelectCommand.CommandText
        Dim _sqlPermisos As String = taPermisos.daPermisos.SelectCommand.CommandText
        Try
            QuitarEventos()
            Me.Clear()
            ' With an empty list nothing is queried: the dataset stays cleared and the method
            ' returns 0.
            If ID.Count > 0 Then
                ' Both tables are filtered on the same IDs, taken from the users' key and the
                ' permissions' UsuarioID column. The list text comes from Comun.ArrayListToString.
                taUsuarios.daUsuarios.SelectCommand.CommandText = _sqlUsuarios + " WHERE IDUsuario IN (" + Comun.ArrayListToString(ID) + ")"
                taPermisos.daPermisos.SelectCommand.CommandText = _sqlPermisos + " WHERE UsuarioID IN (" + Comun.ArrayListToString(ID) + ")"
                taUsuarios.Fill(Usuarios)
                taPermisos.Fill(Permisos_Usuarios)
                AñadeTempPassword()
            End If

            Return Usuarios.Count + Permisos_Usuarios.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
            taUsuarios.daUsuarios.SelectCommand.CommandText = _sqlUsuarios
            taPermisos.daPermisos.SelectCommand.CommandText = _sqlPermisos
        End Try
    End Function


    'Metodo que actualiza el DataSet y Guarda los cambios en la base de datos
    Public Function Guardar() As Integer
        ' Complete is reached only if Actualizar returns without throwing. On an exception, the
        ' Using block disposes the transaction without calling Complete and the exception is
        ' rethrown.
        Try
            Dim i As Integer
            Using t As New TransaccionAGI
                i = Actualizar()
                t.Complete()
            End Using
            Return i
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    'Metodo para actualizar el DataSet si detecta camios
    'y guarda los cambios en la Base de datos
    Public Function Actualizar() As Integer
        ' Events are suppressed while passwords are encrypted, so writing Password does not fire
        ' the handler that copies a decrypted value back into TempPassword. Rows go to the
        ' database in dependency order: deleted permissions before deleted users, and added users
        ' before added permissions, because permission rows point at a user through UsuarioID.
        Try
            'Quito los eventos del DataSet
            QuitarEventos()
            'Comprobamos si la contraseña ha cambiado para encriptarla
            EncriptaPasswords()
            'Guardamos los cambios
            Dim filas As Integer = 0
            ' Each Update call gets only rows in one state, and the results are summed. For
            ' example, 1 deleted permission, 2 modified users and 1 added user return 4.
            filas += taPermisos.Update(Permisos_Usuarios.Select("", "", DataViewRowState.Deleted))
            filas += taUsuarios.Update(Usuarios.Select("", "", DataViewRowState.Deleted))
            filas += taPermisos.Update(Permisos_Usuarios.Select("", "", DataViewRowState.ModifiedCurrent))
            filas += taUsuarios.Update(Usuarios.Select("", "", DataViewRowState.ModifiedCurrent))
            filas += taUsuarios.Update(Usuarios.Select("", "", DataViewRowState.Added))
            filas += taPermisos.Update(Permisos_Usuarios.Select("", "", DataViewRowState.Added))

            'Volvemos a cargar el Almacen
            Comun.IDAlmacen = DameAlmacenID(Comun.IDUsuario)

            Return filas
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try

    End Function

#End Region

#Region "Metodos Usuarios"
    ''' <summary>
    ''' TableNewRow fires while the row is created and sets the text fields to empty strings. The
    ''' returned IDUsuario is whatever the row holds once added to the table, before any save.
    ''' </summary>
    Public Function NuevoUsuario() As Integer
        Try
            ' Example of nesting: this call raises the count to 1 and detaches the handler.
            ' TableNewRow then moves it to 2 and back to 1, and the Finally here returns it to 0
            ' and re-attaches.
            QuitarEventos()
            Dim drUsuario As UsuariosDS.UsuariosRow
            drUsuario = Usuarios.NewUsuariosRow()
            Usuarios.AddUsuariosRow(drUsuario)
            Return drUsuario.IDUsuario
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' No duplicate check is made, so the same user and permission pair can be added twice. The row
    ''' reaches the database only on Actualizar.
    ''' </summary>
    Public Function NuevoPermiso(ByVal IDUsuario As Integer, ByVal IDPermiso As Integer) As Integer
        Try
            QuitarEventos()
            Dim dr As UsuariosDS.Permisos_UsuariosRow
            dr = Permisos_Usuarios.NewPermisos_UsuariosRow
            dr.UsuarioID = IDUsuario
            dr.PermisoID = IDPermiso
            Permisos_Usuarios.AddPermisos_UsuariosRow(dr)
            Return dr.IDPermisoUsuario
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    Public Sub NuevoPermiso(ByVal IDUsuario As Integer, ByVal IDPermisos As ArrayList)
        Try
            For i As Integer = 0 To IDPermisos.Count - 1
                ' Each list item is passed as an Object and converted to Integer for the
                ' single-permission overload.
                NuevoPermiso(IDUsuario, IDPermisos.Item(i))
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Only the first row matching the filter is deleted, for example "UsuarioID=3 AND
    ''' PermisoID=12". A row that was added and not yet saved is removed outright, while a loaded
    ''' row is marked Deleted until Actualizar. The method returns False when nothing matches.
    ''' </summary>
    Public Function EliminaPermiso(ByVal IDUsuario As Integer, ByVal IDPermiso As Integer) As Boolean
        Try
            Dim dvPermiso As New DataView
            dvPermiso.Table = Permisos_Usuarios
            dvPermiso.RowFilter = "UsuarioID=" & IDUsuario & " AND PermisoID=" & IDPermiso
            If dvPermiso.Count > 0 Then
                dvPermiso.Item(0).Delete()
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Sub EliminaPermiso(ByVal IDUsuario As Integer, ByVal IDPermisos As ArrayList)
        Try
            For i As Integer = 0 To IDPermisos.Count - 1
                ' The Boolean result of each call is discarded, so IDs with no matching row are
                ' silently ignored.
                EliminaPermiso(IDUsuario, IDPermisos.Item(i))
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    'Funcion que comprueba si hay cambios en el Dataset sin Salvar
    Public Function TieneCambios() As Boolean
        Try
            ' GetChanges returns Nothing when a table has no pending changes. Or evaluates both
            ' tables, and either one having changes gives True.
            If Not IsNothing(Usuarios.GetChanges()) Or Not IsNothing(Permisos_Usuarios.GetChanges()) Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    'Funcion que copia el contenido del password en el TempPassword
    'Llama a la funcion Comun.Desencripta() y le pasa el valor encriptado
    'que tiene la columna Password para desencriptarlo
    Private Sub AñadeTempPassword()
        ' Both temporary fields get the decrypted password, so confirmation and password match
        ' right after loading. An unedited user is therefore re-encrypted with the same password
        ' on the next save.
        Try
            For i As Integer = 0 To Usuarios.Count - 1
                Usuarios.Item(i).TempPassword = Comun.Desencripta(Usuarios.Item(i).Password)
                Usuarios.Item(i).TempConfirmacion = Usuarios.Item(i).TempPassword
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub EncriptaPasswords()
        Try
            For i As Integer = 0 To Usuarios.Count - 1
                ' Deleted rows are skipped because reading their current column values throws.
                If Usuarios.Item(i).RowState <> DataRowState.Deleted Then

                    ' The comparison is made on trimmed values. When the two fields differ,
                    ' Password keeps its previous encrypted value and the typed change is not
                    ' saved.
                    If Trim(Usuarios.Item(i).TempPassword) = Trim(Usuarios.Item(i).TempConfirmacion) Then
                        Usuarios.Item(i).Password = Comun.Encripta(Trim(Usuarios.Item(i).TempPassword))
                    End If

                End If
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

#End Region

#Region "Eventos Dataset"
    ''' <summary>
    ''' Empty strings keep the password and login fields of a new row from being DBNull, since
    ''' EncriptaPasswords trims and encrypts them. Events are suppressed so setting Password here
    ''' does not re-enter ColumnChanged.
    ''' </summary>
    Private Sub _Usuarios_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles _Usuarios.TableNewRow
        Try
            QuitarEventos()
            Dim dr As UsuariosRow = DirectCast(e.Row, UsuariosRow)
            dr.Login = String.Empty
            dr.Password = String.Empty
            dr.TempPassword = String.Empty
            dr.TempConfirmacion = String.Empty
            dr = Nothing
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Sub

    ''' <summary>
    ''' When a Password value that is not null and not blank is proposed, its decrypted form is
    ''' written into TempPassword. Events are removed first so that write does not re-enter this
    ''' handler.
    ''' </summary>
    Private Sub _Usuarios_ColumnChanged(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles _Usuarios.ColumnChanged
        QuitarEventos()
        Try
            Dim s As String = e.Column.ColumnName
            If s = Usuarios.PasswordColumn.ColumnName Then
                If Not IsDBNull(e.ProposedValue) Then
                    If Trim(CType(e.ProposedValue, String)) <> String.Empty Then
                        e.Row(Usuarios.TempPasswordColumn.ColumnName) = Comun.Desencripta(CStr(e.ProposedValue))
                    End If
                End If
            End If
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Sub

    ''' <summary>
    ''' Only the outermost call detaches the handler, so nested suppressions within one operation
    ''' are safe.
    ''' </summary>
    Private Sub QuitarEventos()
        Try
            iEventos += 1
            If iEventos = 1 Then
                RemoveHandler _Usuarios.ColumnChanged, AddressOf _Usuarios_ColumnChanged
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Every QuitarEventos must be matched by exactly one PonerEventos, which is why callers use
    ''' Finally blocks. An extra call would attach the handler twice, and a missing one would leave
    ''' it detached.
    ''' </summary>
    Private Sub PonerEventos()
        Try
            iEventos -= 1
            If iEventos = 0 Then
                AddHandler _Usuarios.ColumnChanged, AddressOf _Usuarios_ColumnChanged
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

#End Region

#Region "metodos consultas"
    ''' <summary>
    ''' Returns -1 when either input is blank, when the login is not found (the helper's ID result
    ''' is compared with -1), or when the password differs. The trimmed input is compared with the
    ''' decrypted stored password, and single quotes in the login are doubled.
    ''' </summary>
    Public Shared Function DameIDUsuario(ByVal Login As String, ByVal Password As String) As Integer
        Dim ID As Integer
        Try
            If (Trim(Login) <> String.Empty) And (Trim(Password) <> String.Empty) Then
                'Si el Login y el Password son diferentes de vacio
                'los buscamos en la base de datos
                ID = Comun.ConsultaDevuelveValor("SELECT IDUsuario FROM " + _
                    "usuarios WHERE Login='" + Replace(Trim(Login), "'", "''") + _
                    "'", Comun.TipoValor.ID)
                If ID <> -1 Then
                    'El login pasado existe en la DB, verificamos
                    'que los password coincidan
                    If Trim(Password) = DamePassword(ID) Then
                        'Password correcto devolvemos el IDUsuario
                        Return ID

                    End If

                End If
            End If
            'Ha fallado algo de lo anterior
            Return -1
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Decrypts whatever text value the helper returns for that user ID.
    ''' </summary>
    Public Shared Function DamePassword(ByVal IDUsuario As Integer) As String
        Dim Pass As String
        Try
            Pass = _
                Comun.ConsultaDevuelveValor("SELECT Password From usuarios " & _
                    "WHERE IDUsuario=" & IDUsuario, Comun.TipoValor.Texto)

            Return Comun.Desencripta(Pass)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Returns the login exactly as the helper gives it, with no decryption or trimming.
    ''' </summary>
    Public Shared Function DameLogin(ByVal IDUsuario As Integer) As String
        Dim Login As String
        Try
            Login = _
                Comun.ConsultaDevuelveValor("SELECT Login FROM usuarios " & _
                    "WHERE IDUsuario=" & IDUsuario, Comun.TipoValor.Texto)
            Return Login

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Counts this user's permission rows joined to permissions by description. Any count above
    ''' zero means the user has the permission; single quotes in the description are doubled.
    ''' </summary>
    Public Shared Function UsuarioTienePermiso(ByVal IDUsuario As Integer, ByVal Permiso As String) As Boolean
        Try
            Dim i As Integer = Comun.ConsultaDevuelveValor("SELECT COUNT(IDPermisoUsuario) FROM permisos_usuarios, permisos " & _
                "WHERE permisos_usuarios.PermisoID=permisos.IDPermiso AND permisos_usuarios.UsuarioID=" & IDUsuario & _
                " AND permisos.Descripcion='" & Replace(Trim(Permiso), "'", "''") & "'", Comun.TipoValor.Entero)

            If i > 0 Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' The given user's own row is excluded, so a user being edited does not clash with its own
    ''' login. True means another user already has this login.
    ''' </summary>
    Public Shared Function ExisteLogin(ByVal IDUsuario As Integer, ByVal Login As String) As Boolean
        Try
            If Comun.ConsultaDevuelveValor("SELECT COUNT(IDUsuario) FROM " & _
                    "usuarios WHERE Login='" & Replace(Trim(Login), "'", "''") & "' AND " & _
                    "IDUsuario <> " & IDUsuario, Comun.TipoValor.Entero) > 0 Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' True only when the table holds exactly one user and that user has login 'admin' with the
    ''' fixed Password value in the query. Otherwise it returns False.
    ''' </summary>
    Public Shared Function RellenarContraseñaAuto() As Boolean
        Try
            If Comun.ConsultaDevuelveValor("SELECT COUNT(*) FROM Usuarios", Comun.TipoValor.Entero) = 1 Then
                If Comun.ConsultaDevuelveValor("SELECT COUNT(*) FROM Usuarios WHERE Login='admin' AND Password='ENCRYPTED_DEFAULT_PASSWORD'", Comun.TipoValor.Entero) = 1 Then
                    Return True
                Else
                    Return False
                End If
            Else
                Return False
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Read as an ID value. AlmacenID is the column made nullable during initialization, and
    ''' Actualizar calls this to refresh Comun.IDAlmacen.
    ''' </summary>
    Public Shared Function DameAlmacenID(ByVal IDUsuario As Integer) As Integer
        Try
            Return Comun.ConsultaDevuelveValor("SELECT AlmacenID FROM Usuarios " & _
                                    "WHERE IDUsuario=" & IDUsuario, Comun.TipoValor.ID)

        Catch ex As Exception
            Throw ex
        End Try
    End Function
#End Region



End Class
