''' <summary>
''' Writes a row to the log table by building an INSERT statement as text and running it through
''' ConsultaNonQuery, with one overload for an exception and one for free text. Each row holds the
''' current time, the login for IDUsuario, the application version, DameVersionBD and the machine
''' name.
''' </summary>
Public Class Logger
    'Metodos para insertar una entrada en el log
    Public Shared Sub InsertaLog(ByVal excepcion As Exception)
        Try
            ' Single quotes in each value become double quotes so they cannot close the SQL string
            ' literal; any failure while building or running the insert is swallowed, so logging
            ' never throws to the caller.
            ConsultaNonQuery("INSERT INTO log (Fecha,TipoLogID,Texto,Usuario,StackTrace,VersionApp,VersionBD,NombreMaquina)" _
                        & " VALUES ('" & FechaSQL(Now) _
                        & "',1" _
                        & ",'" & excepcion.Message.Replace("'", """") _
                        & "','" & CStr(UsuariosDS.DameLogin(IDUsuario)).Replace("'", """") _
                        & "','" & If(excepcion.StackTrace, "").Replace("'", """") _
                        & "','" & My.Application.Info.Version.ToString _
                        & "','" & CStr(DameVersionBD()).Replace("'", """") _
                        & "','" & My.Computer.Name.Replace("'", """") _
                        & "')")
        Catch ex As Exception

        End Try
    End Sub

    'Metodos para insertar una entrada en el log
    Public Shared Sub InsertaLog(ByVal Texto As String)
        Try
            ' Same row as the exception overload, including TipoLogID 1, but the StackTrace column
            ' is an empty string.
            ConsultaNonQuery("INSERT INTO log (Fecha,TipoLogID,Texto,Usuario,StackTrace,VersionApp,VersionBD,NombreMaquina)" _
                        & " VALUES ('" & FechaSQL(Now) _
                        & "',1" _
                        & ",'" & Texto.Replace("'", """") _
                        & "','" & CStr(UsuariosDS.DameLogin(IDUsuario)).Replace("'", """") _
                        & "','" _
                        & "','" & My.Application.Info.Version.ToString _
                        & "','" & CStr(DameVersionBD()).Replace("'", """") _
                        & "','" & My.Computer.Name.Replace("'", """") _
                        & "')")
        Catch ex As Exception

        End Try
    End Sub

End Class
