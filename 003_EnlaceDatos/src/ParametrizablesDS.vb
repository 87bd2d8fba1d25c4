' Holds the parameter rows, which are keyed by a type ID and a number. The adapter is created when
' the dataset is initialized. Cargar loads the rows and Actualizar writes edits back to the
' database. The instance lookups and edits work on the in-memory table, so Cargar must run before
' them. The Shared variants query the database directly, without an instance.
Imports System.Data.SqlClient

Partial Class ParametrizablesDS
    ''' <summary>
    ''' Stays Nothing until the Initialized handler creates it, so Cargar and Actualizar need that
    ''' event to have fired first.
    ''' </summary>
    Dim taParametrizables As ParametrizablesDSTableAdapters.ParametrizablesTableAdapter

    

#Region " Métodos Generales "


    ''' <summary>
    ''' Returns the number of rows in the table after filling, e.g. 4 stored rows give 4.
    ''' </summary>
    Public Function Cargar() As Integer
        Try
            taParametrizables.Fill(Me.Parametrizables)
            Return Me.Parametrizables.Count
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Edits made by CambiaTexto and CambiaActivo reach the database only when this is called.
    ''' </summary>
    Public Sub Actualizar()
        Try
            taParametrizables.Update(Me.Parametrizables)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' For IDTipo 2 and Num 5 the filter is "TipoParametrizableID=2 AND Num=5". Only the first
    ''' matching row is read, and no match gives an empty string.
    ''' </summary>
    Public Function DameTexto(ByVal IDTipo As Integer, ByVal Num As Integer) As String
        Try
            Dim filas() As DataRow = Me.Parametrizables.Select("TipoParametrizableID=" & IDTipo & " AND Num=" & Num)
            If filas.Length > 0 Then
                Return DirectCast(filas(0), ParametrizablesDS.ParametrizablesRow).Texto
            Else
                Return String.Empty
            End If
        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' Reads the stored value, so in-memory edits that have not been saved are not seen.
    ''' </summary>
    Public Shared Function DameTextoShared(ByVal IDTipo As Integer, ByVal Num As Integer) As String
        Try
            Return Comun.ConsultaDevuelveValor("SELECT Texto FROM Parametrizables WHERE TipoParametrizableID=" & IDTipo & " AND Num=" & Num, Comun.TipoValor.Texto)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' A missing row and an inactive row both give False.
    ''' </summary>
    Public Function DameActivo(ByVal IDTipo As Integer, ByVal Num As Integer) As Boolean
        Try
            Dim filas() As DataRow = Me.Parametrizables.Select("TipoParametrizableID=" & IDTipo & " AND Num=" & Num)
            If filas.Length > 0 Then
                Return DirectCast(filas(0), ParametrizablesDS.ParametrizablesRow).Activo
            Else
                Return False
            End If
        Catch ex As Exception
            Throw ex
        End Try

    End Function

    Public Shared Function DameActivoShared(ByVal IDTipo As Integer, ByVal Num As Integer) As Boolean
        Try
            Return Comun.ConsultaDevuelveValor("SELECT Activo FROM Parametrizables WHERE TipoParametrizableID=" & IDTipo & " AND Num=" & Num, Comun.TipoValor.Booleano)
        Catch ex As Exception
            Throw ex
        End Try
    End Function


    ''' <summary>
    ''' Does nothing when no row matches; no row is added.
    ''' </summary>
    Public Sub CambiaTexto(ByVal IDTipo As Integer, ByVal Num As Integer, ByVal Texto As String)
        Try
            Dim filas() As DataRow = Me.Parametrizables.Select("TipoParametrizableID=" & IDTipo & " AND Num=" & Num)
            If filas.Length > 0 Then
                DirectCast(filas(0), ParametrizablesDS.ParametrizablesRow).Texto = Texto
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Public Sub CambiaActivo(ByVal IDTipo As Integer, ByVal Num As Integer, ByVal Activo As Boolean)
        Try
            Dim filas() As DataRow = Me.Parametrizables.Select("TipoParametrizableID=" & IDTipo & " AND Num=" & Num)
            If filas.Length > 0 Then
                DirectCast(filas(0), ParametrizablesDS.ParametrizablesRow).Activo = Activo
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub ParametrizablesDS_Initialized(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Initialized
        Me.taParametrizables = New ParametrizablesDSTableAdapters.ParametrizablesTableAdapter
        Me.taParametrizables.Connection.ConnectionString = Comun.CadenaConexion
    End Sub

    Public Function TieneParametrizables(ByVal IDTipoParametrizable As Integer) As Boolean
        Try
            ' Only active rows count, so a type whose rows are all inactive gives False.
            Dim filas() As DataRow = Me.Parametrizables.Select("TipoParametrizableID=" & IDTipoParametrizable & " AND Activo=True")
            If filas.Length > 0 Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Throw ex
        End Try

    End Function

End Class
