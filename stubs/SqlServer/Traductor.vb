' Stand-in for SQL Server: turns the T-SQL that the program sends into MariaDB statements, rewriting only what
' MariaDB lacks (TOP, 2-argument ISNULL, SCOPE_IDENTITY, dbo., DBCC CHECKIDENT, EXEC, es-ES dates in literals and in
' compared text parameters, CREATE DATABASE file clauses, the DDL types, IF/BEGIN...END, CREATE PROCEDURE, and CREATE
' FUNCTION with its DEFAULT arguments). It works on tokens, so text inside literals is never touched.
Imports System.Globalization
Imports System.Text
Imports System.Text.RegularExpressions

Public Enum TipoPieza
    Espacio
    Palabra
    Nombre   ' [nombre] o "nombre"
    Cadena   ' 'texto' (sin el prefijo N)
    Numero
    Variable ' @nombre, @@nombre
    Simbolo
End Enum

Public Class Pieza
    Public Tipo As TipoPieza
    Public Texto As String

    Public Sub New(ByVal Tipo As TipoPieza, ByVal Texto As String)
        Me.Tipo = Tipo
        Me.Texto = Texto
    End Sub

    ''' <summary>El nombre sin corchetes ni comillas.</summary>
    Public ReadOnly Property Nombre As String
        Get
            If Tipo = TipoPieza.Nombre Then Return Texto.Substring(1, Texto.Length - 2)
            If Tipo = TipoPieza.Cadena Then Return Texto.Substring(1, Texto.Length - 2).Replace("''", "'")
            Return Texto
        End Get
    End Property

    ''' <summary>La palabra o el nombre en mayúsculas, para compararlo.</summary>
    Public ReadOnly Property Clave As String
        Get
            Return If(Tipo = TipoPieza.Palabra OrElse Tipo = TipoPieza.Nombre, Nombre.ToUpperInvariant(), Texto)
        End Get
    End Property
End Class

''' <summary>Una sentencia (Piezas), un IF con sus ramas (Condicion, Entonces, SiNo) o un bloque BEGIN...END (Entonces).</summary>
Public Class Orden
    Public Piezas As List(Of Pieza)
    Public Condicion As List(Of Pieza)
    Public Entonces As New List(Of Orden)
    Public SiNo As New List(Of Orden)

    Public ReadOnly Property Significativas As List(Of Pieza)
        Get
            Return Piezas.Where(Function(p) p.Tipo <> TipoPieza.Espacio).ToList()
        End Get
    End Property

    Public ReadOnly Property Verbo As String
        Get
            Return Significativas(0).Clave
        End Get
    End Property
End Class

Public Class Traductor

    Private Shared ReadOnly Inicios As New HashSet(Of String) From {"SELECT", "INSERT", "UPDATE", "DELETE", "CREATE", "ALTER", "DROP",
        "TRUNCATE", "EXEC", "EXECUTE", "USE", "SET", "DECLARE", "IF", "ELSE", "BEGIN", "END", "PRINT", "GRANT", "BACKUP", "RESTORE", "DBCC", "RETURN"}
    Private Shared ReadOnly Rutinas As String() = {"PROC", "PROCEDURE", "FUNCTION", "TRIGGER", "VIEW"}

    ' Tipos de T-SQL en una definición de columna o parámetro, con su equivalente en MariaDB (Nothing: se queda igual).
    Private Shared ReadOnly Tipos As New Dictionary(Of String, String) From {
        {"NVARCHAR", "VARCHAR"}, {"VARCHAR", "VARCHAR"}, {"NCHAR", "CHAR"}, {"CHAR", "CHAR"}, {"NTEXT", "LONGTEXT"}, {"TEXT", "LONGTEXT"},
        {"IMAGE", "LONGBLOB"}, {"VARBINARY", "VARBINARY"}, {"BINARY", "BINARY"}, {"MONEY", "DECIMAL(19,4)"}, {"SMALLMONEY", "DECIMAL(10,4)"},
        {"BIT", "BOOLEAN"}, {"DATETIME", "DATETIME(3)"}, {"SMALLDATETIME", "DATETIME"}, {"DATE", "DATE"}, {"UNIQUEIDENTIFIER", "CHAR(36)"},
        {"TINYINT", "TINYINT UNSIGNED"}, {"SMALLINT", "SMALLINT"}, {"INT", "INT"}, {"BIGINT", "BIGINT"}, {"DECIMAL", "DECIMAL"},
        {"NUMERIC", "DECIMAL"}, {"FLOAT", "DOUBLE"}, {"REAL", "FLOAT"}, {"SYSNAME", "VARCHAR(128)"}}

    Private Shared ReadOnly Comparaciones As String() = {"=", "<", ">", "<=", ">=", "<>", "!="}
    Private Shared ReadOnly FechaEs As New Regex("^'(\d{1,2})/(\d{1,2})/(\d{4})(?: (\d{1,2}):(\d{2})(?::(\d{2}))?)?'$")

#Region " Troceado "

    Public Shared Function Trocea(ByVal Sql As String) As List(Of Pieza)
        Dim Piezas As New List(Of Pieza), i As Integer = 0, n As Integer = Sql.Length
        While i < n
            Dim c As Char = Sql(i), j As Integer = i + 1, Tipo As TipoPieza = TipoPieza.Simbolo
            If Char.IsWhiteSpace(c) Then
                While j < n AndAlso Char.IsWhiteSpace(Sql(j))
                    j += 1
                End While
                Tipo = TipoPieza.Espacio
            ElseIf (c = "-"c AndAlso j < n AndAlso Sql(j) = "-"c) OrElse (c = "/"c AndAlso j < n AndAlso Sql(j) = "*"c) Then
                j = If(c = "-"c, Sql.IndexOf(vbLf, i), Sql.IndexOf("*/", i + 2) + 2)
                If j < i Then j = n
                Piezas.Add(New Pieza(TipoPieza.Espacio, " "))
                i = j
                Continue While
            ElseIf c = "'"c OrElse c = "["c OrElse c = """"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso j < n AndAlso Sql(j) = "'"c) Then
                If c = "N"c OrElse c = "n"c Then i += 1 : c = "'"c : j += 1
                Dim Cierre As Char = If(c = "["c, "]"c, c)
                Do
                    j = Sql.IndexOf(Cierre, j)
                    If j < 0 Then j = n : Exit Do
                    j += 1
                    If j >= n OrElse Sql(j) <> Cierre Then Exit Do
                    j += 1
                Loop
                Tipo = If(c = "'"c, TipoPieza.Cadena, TipoPieza.Nombre)
            ElseIf c = "@"c OrElse c = "_"c OrElse c = "#"c OrElse Char.IsLetter(c) Then
                While j < n AndAlso (Char.IsLetterOrDigit(Sql(j)) OrElse "_@#$".IndexOf(Sql(j)) >= 0)
                    j += 1
                End While
                Tipo = If(c = "@"c, TipoPieza.Variable, TipoPieza.Palabra)
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso j < n AndAlso Char.IsDigit(Sql(j))) Then
                While j < n AndAlso (Char.IsLetterOrDigit(Sql(j)) OrElse Sql(j) = "."c)
                    j += 1
                End While
                Tipo = TipoPieza.Numero
            ElseIf j < n AndAlso "<>!".IndexOf(c) >= 0 AndAlso "=>".IndexOf(Sql(j)) >= 0 Then
                j += 1
            End If
            Piezas.Add(New Pieza(Tipo, Sql.Substring(i, j - i)))
            i = j
        End While
        Return Piezas
    End Function

    ''' <summary>
    ''' Parte un lote en sentencias (por ';' o por la palabra que empieza otra, como SQL Server) y arma los IF ... ELSE
    ''' y los bloques BEGIN ... END.
    ''' </summary>
    Public Shared Function Analiza(ByVal Sql As String) As List(Of Orden)
        Dim Sentencias As New List(Of List(Of Pieza)), Actual As New List(Of Pieza), Sig As New List(Of Pieza)
        Dim Nivel As Integer = 0, Casos As Integer = 0
        For Each p As Pieza In Trocea(Sql)
            Dim Corta As Boolean = False, k As String = p.Clave
            Dim Rutina As Boolean = Sig.Count > 1 AndAlso Sig(0).Clave = "CREATE" AndAlso Rutinas.Contains(Sig(1).Clave)
            If p.Tipo = TipoPieza.Simbolo Then
                If p.Texto = "(" Then Nivel += 1
                If p.Texto = ")" Then Nivel -= 1
                If p.Texto = ";" AndAlso Nivel = 0 AndAlso Not Rutina Then
                    If Sig.Count > 0 Then Sentencias.Add(Actual)
                    Actual = New List(Of Pieza) : Sig = New List(Of Pieza)
                    Continue For
                End If
            ElseIf p.Tipo = TipoPieza.Palabra Then
                If k = "CASE" Then Casos += 1
                Corta = Nivel = 0 AndAlso Sig.Count > 0 AndAlso Not Rutina AndAlso Inicios.Contains(k) AndAlso
                        Not ((k = "END" OrElse k = "ELSE") AndAlso Casos > 0) AndAlso Not Sigue(Sig, k)
                If k = "END" AndAlso Casos > 0 Then Casos -= 1
            End If
            If Corta Then
                Sentencias.Add(Actual)
                Actual = New List(Of Pieza) : Sig = New List(Of Pieza)
            End If
            Actual.Add(p)
            If p.Tipo <> TipoPieza.Espacio Then Sig.Add(p)
        Next
        If Sig.Count > 0 Then Sentencias.Add(Actual)

        Dim Ordenes As New List(Of Orden), i As Integer = 0
        While i < Sentencias.Count
            Ordenes.Add(Construye(Sentencias, i))
        End While
        Return Ordenes
    End Function

    ''' <summary>True si la palabra k sigue la sentencia en curso en vez de empezar otra.</summary>
    Private Shared Function Sigue(ByVal Sig As List(Of Pieza), ByVal k As String) As Boolean
        Dim Primero As String = Sig(0).Clave, Previo As String = Sig(Sig.Count - 1).Clave
        If Primero = "GRANT" Then Return True
        Select Case k
            Case "SELECT" : Return {"UNION", "ALL", "EXCEPT", "INTERSECT", "AS"}.Contains(Previo) OrElse
                                  (Primero = "INSERT" AndAlso Not Sig.Any(Function(p) p.Clave = "VALUES" OrElse p.Clave = "SELECT"))
            Case "SET" : Return Previo = "DELETE" OrElse Previo = "UPDATE" OrElse (Primero = "UPDATE" AndAlso Not Sig.Any(Function(p) p.Clave = "SET"))
            Case "DELETE", "UPDATE" : Return Previo = "ON"
            Case "ALTER", "DROP" : Return Primero = "ALTER"
            Case "IF" : Return {"TABLE", "VIEW", "PROCEDURE", "PROC", "DATABASE", "INDEX", "FUNCTION", "TRIGGER"}.Contains(Previo)
        End Select
        Return False
    End Function

    Private Shared Function Construye(ByVal Sentencias As List(Of List(Of Pieza)), ByRef i As Integer) As Orden
        Dim o As New Orden With {.Piezas = Sentencias(i)}
        Dim Sig As List(Of Pieza) = o.Significativas
        i += 1
        If o.Verbo = "IF" Then
            o.Condicion = o.Piezas.Skip(o.Piezas.IndexOf(Sig(0)) + 1).ToList()
            o.Piezas = Nothing
            If i < Sentencias.Count Then o.Entonces.Add(Construye(Sentencias, i))
            If i < Sentencias.Count AndAlso Sola(Sentencias(i), "ELSE") Then
                i += 1
                If i < Sentencias.Count Then o.SiNo.Add(Construye(Sentencias, i))
            End If
        ElseIf Sola(o.Piezas, "BEGIN") Then
            o.Piezas = Nothing
            While i < Sentencias.Count AndAlso Not Sola(Sentencias(i), "END")
                o.Entonces.Add(Construye(Sentencias, i))
            End While
            i += 1
        End If
        Return o
    End Function

    Private Shared Function Sola(ByVal Piezas As List(Of Pieza), ByVal Palabra As String) As Boolean
        Dim Sig As List(Of Pieza) = Piezas.Where(Function(p) p.Tipo <> TipoPieza.Espacio).ToList()
        Return Sig.Count = 1 AndAlso Sig(0).Clave = Palabra
    End Function

#End Region

#Region " Traducción "

    ''' <summary>Un valor .NET como literal de MariaDB (la sesión va con NO_BACKSLASH_ESCAPES).</summary>
    Public Shared Function Literal(ByVal v As Object) As String
        If IsDBNull(v) OrElse v Is Nothing Then Return "NULL"
        If TypeOf v Is String OrElse TypeOf v Is Guid Then Return "'" & v.ToString().Replace("'", "''") & "'"
        If TypeOf v Is Boolean Then Return If(CBool(v), "1", "0")
        If TypeOf v Is DateTime Then Return "'" & CDate(v).ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture) & "'"
        If TypeOf v Is Byte() Then Return "X'" & BitConverter.ToString(CType(v, Byte())).Replace("-", "") & "'"
        If TypeOf v Is Double Then Return CDbl(v).ToString("R", CultureInfo.InvariantCulture)
        Return Convert.ToString(v, CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Una sentencia (o la condición de un IF) en MariaDB, con los parámetros dados como literales.
    ''' Devuelve cadena vacía si en MariaDB no hay nada que hacer (SET de opciones, DECLARE, PRINT ...). Defectos da los
    ''' valores por defecto de los parámetros de una función, para sus argumentos DEFAULT.
    ''' </summary>
    Public Shared Function Traduce(ByVal Piezas As List(Of Pieza), ByVal Parametros As IDictionary(Of String, Object), Optional ByVal Defectos As Func(Of String, String()) = Nothing) As String
        Dim P As New List(Of Pieza)
        For Each x As Pieza In Piezas
            If x.Tipo = TipoPieza.Variable AndAlso Parametros IsNot Nothing AndAlso Parametros.ContainsKey(x.Texto) Then
                P.Add(New Pieza(TipoPieza.Numero, Literal(Parametros(x.Texto))))
            Else
                P.Add(New Pieza(x.Tipo, x.Texto))
            End If
        Next
        Dim Sig As List(Of Pieza) = P.Where(Function(x) x.Tipo <> TipoPieza.Espacio).ToList()
        If Sig.Count = 0 Then Return String.Empty
        Dim Verbo As String = Sig(0).Clave, Segundo As String = If(Sig.Count > 1, Sig(1).Clave, "")
        Dim Ddl As Boolean = (Verbo = "CREATE" OrElse Verbo = "ALTER") AndAlso {"TABLE", "INDEX", "UNIQUE", "CLUSTERED", "NONCLUSTERED"}.Contains(Segundo)

        Select Case Verbo
            ' PRINT sends no informational message, unlike SQL Server, and a dropped DECLARE also
            ' loses any initial value given with it.
            Case "DECLARE", "PRINT" : Return String.Empty
            ' Every SET option, such as NOCOUNT, DATEFORMAT, LANGUAGE or QUOTED_IDENTIFIER,
            ' becomes an empty statement with no effect, unlike SQL Server; only SET @variable and
            ' SET TRANSACTION go through.
            Case "SET" : If Sig.Count > 1 AndAlso Sig(1).Tipo <> TipoPieza.Variable AndAlso Segundo <> "TRANSACTION" Then Return String.Empty
            Case "DBCC"
                ' DBCC CHECKIDENT (T, RESEED, n): el siguiente valor de identidad es n + 1
                If Segundo <> "CHECKIDENT" OrElse Sig.Count < 8 OrElse Sig(5).Clave <> "RESEED" Then Return String.Empty
                Return "ALTER TABLE " & QuitaDbo(Sig(3).Nombre) & " AUTO_INCREMENT = " & (CLng(Sig(7).Texto) + 1).ToString()
            Case "CREATE" : If Segundo = "PROC" OrElse Segundo = "PROCEDURE" OrElse Segundo = "FUNCTION" Then Return Procedimiento(P)
        End Select

        Dim k As Integer = 0
        While k < P.Count
            Dim x As Pieza = P(k), c As String = x.Clave
            Dim Siguiente As Integer = SiguienteSignificativa(P, k)
            Dim Sigte As String = If(Siguiente < P.Count, P(Siguiente).Clave, "")
            ' A d/m/y date is always read day first here, whatever DATEFORMAT or LANGUAGE the
            ' session set, since those SET options are dropped.
            If x.Tipo = TipoPieza.Cadena OrElse (x.Tipo = TipoPieza.Numero AndAlso x.Texto.StartsWith("'") AndAlso Comparado(P, k)) Then
                ' Un literal, o un parámetro de texto que se compara, con una fecha es-ES (día/mes/año, como lee el login)
                Dim m As Match = FechaEs.Match(x.Texto)
                If m.Success Then
                    x.Texto = String.Format("'{0}-{1:00}-{2:00}", m.Groups(3).Value, CInt(m.Groups(2).Value), CInt(m.Groups(1).Value)) &
                              If(m.Groups(4).Success, String.Format(" {0:00}:{1}:{2}", CInt(m.Groups(4).Value), m.Groups(5).Value, If(m.Groups(6).Success, m.Groups(6).Value, "00")), "") & "'"
                End If
            ElseIf x.Tipo = TipoPieza.Variable AndAlso c.ToUpperInvariant() = "@@IDENTITY" Then
                x.Texto = "LAST_INSERT_ID()"
            ElseIf (x.Tipo = TipoPieza.Palabra OrElse x.Tipo = TipoPieza.Nombre) AndAlso c = "DBO" AndAlso k + 1 < P.Count AndAlso P(k + 1).Texto = "." Then
                P.RemoveRange(k, 2)
                Continue While
            ElseIf x.Tipo = TipoPieza.Palabra Then
                Select Case c
                    ' @@IDENTITY and SCOPE_IDENTITY both become LAST_INSERT_ID, so the distinction
                    ' SQL Server draws for identity values inserted by a trigger in another scope
                    ' is lost.
                    Case "SCOPE_IDENTITY" : x.Texto = "LAST_INSERT_ID"
                    Case "GETDATE" : x.Texto = "NOW"
                    Case "ISNULL" : If Sigte = "(" AndAlso Argumentos(P, Siguiente) = 2 Then x.Texto = "IFNULL"
                    Case "SERVERPROPERTY"
                        If Sigte = "(" Then
                            Dim Propiedad As String = P(SiguienteSignificativa(P, Siguiente)).Nombre
                            P.RemoveRange(k + 1, Cierre(P, Siguiente) - k)
                            ' Only property names starting with InstanceDefault give a value, the
                            ' same backup folder for data, log and backup paths alike. Any other
                            ' property, ProductVersion included, is NULL here, whereas SQL Server
                            ' returns its real value.
                            x.Texto = Literal(If(Propiedad.ToUpperInvariant().StartsWith("INSTANCEDEFAULT"), CObj(Programa.DirectorioBackup), DBNull.Value))
                        End If
                    Case "TOP" : Top(P, k)
                    Case "DEFAULT"
                        ' Argumento de una función: el valor por defecto de su parámetro en esa posición
                        If Defectos IsNot Nothing AndAlso {"(", ","}.Contains(AnteriorSignificativa(P, k).Texto) Then
                            Dim Abre As Integer = k, Nivel As Integer = 0, Posicion As Integer = 0
                            Do
                                Abre -= 1
                                If P(Abre).Texto = ")" Then Nivel += 1
                                If P(Abre).Texto = "(" Then Nivel -= 1
                                If P(Abre).Texto = "," AndAlso Nivel = 0 Then Posicion += 1
                            Loop Until Nivel < 0 OrElse Abre = 0
                            Dim Valores As String() = Defectos(AnteriorSignificativa(P, Abre).Nombre)
                            If Posicion < Valores.Length AndAlso Valores(Posicion) <> "" Then x.Texto = Valores(Posicion)
                        End If
                    Case "IDENTITY"
                        If Ddl Then
                            x.Texto = "AUTO_INCREMENT"
                            If Sigte = "(" Then P.RemoveRange(k + 1, Cierre(P, Siguiente) - k)
                        End If
                    Case "CLUSTERED", "NONCLUSTERED", "ROWGUIDCOL" : If Ddl Then x.Texto = ""
                    ' COLLATE and its collation name are removed, so the column gets MariaDB's
                    ' default collation rather than the one SQL Server would apply.
                    Case "TEXTIMAGE_ON", "COLLATE" : If Ddl Then P.RemoveRange(k, Siguiente - k + 1) : Continue While
                    Case "ON" : If Ddl AndAlso Sigte = "PRIMARY" Then P.RemoveRange(k, Siguiente - k + 1) : Continue While
                    Case "NOT"
                        If Ddl AndAlso Sigte = "FOR" Then P.RemoveRange(k, SiguienteSignificativa(P, Siguiente) - k + 1) : Continue While
                    Case "ALTER"
                        ' ALTER COLUMN c tipo pasa a MODIFY COLUMN c tipo
                        If Ddl AndAlso k > 0 AndAlso Sigte = "COLUMN" Then
                            Dim Tras As Integer = SiguienteSignificativa(P, SiguienteSignificativa(P, Siguiente))
                            If Tras < P.Count AndAlso Tipos.ContainsKey(P(Tras).Clave) Then x.Texto = "MODIFY"
                        End If
                    Case "WITH"
                        If Ddl AndAlso Sigte = "(" Then P.RemoveRange(k, Cierre(P, Siguiente) - k + 1) : Continue While
                        If Ddl AndAlso (Sigte = "CHECK" OrElse Sigte = "NOCHECK") Then P.RemoveRange(k, Siguiente - k + 1) : Continue While
                End Select
            End If
            If Ddl AndAlso (x.Tipo = TipoPieza.Palabra OrElse x.Tipo = TipoPieza.Nombre) AndAlso Tipos.ContainsKey(c) AndAlso PosicionDeTipo(P, k) Then
                ' DATETIME(3) keeps exact milliseconds where SQL Server rounds datetime to 1/300
                ' s, SMALLDATETIME keeps seconds that SQL Server rounds to the minute, and
                ' UNIQUEIDENTIFIER becomes 36-character text.
                x.Texto = Tipos(c)
                If Sigte = "(" AndAlso P(SiguienteSignificativa(P, Siguiente)).Clave = "MAX" Then
                    x.Texto = If(c = "VARBINARY", "LONGBLOB", "LONGTEXT")
                    P.RemoveRange(k + 1, Cierre(P, Siguiente) - k)
                ElseIf Sigte = "(" AndAlso c = "FLOAT" Then
                    x.Texto = "FLOAT"
                End If
            End If
            k += 1
        End While

        Sig = P.Where(Function(x) x.Tipo <> TipoPieza.Espacio AndAlso x.Texto <> "").ToList()
        Select Case Verbo
            Case "EXEC", "EXECUTE" : Return Llamada(P)
            Case "CREATE"
                If Segundo = "DATABASE" Then Return "CREATE DATABASE `" & Sig(2).Nombre & "`"
                If Segundo = "UNIQUE" AndAlso Sig.Any(Function(x) x.Clave = "INDEX") Then Return Texto(P) & " COMMENT 'indice unico'"
            Case "ALTER"
                ' CHECK or NOCHECK CONSTRAINT becomes an empty statement, so constraints are never
                ' disabled or re-enabled, unlike SQL Server.
                If Sig.Count > 3 AndAlso (Sig(3).Clave = "CHECK" OrElse Sig(3).Clave = "NOCHECK") Then Return String.Empty
        End Select
        Return Texto(P)
    End Function

    Private Shared Function Texto(ByVal P As IEnumerable(Of Pieza)) As String
        Return String.Concat(P.Select(Function(x) x.Texto))
    End Function

    Private Shared Function QuitaDbo(ByVal Nombre As String) As String
        Return If(Nombre.StartsWith("dbo.", StringComparison.OrdinalIgnoreCase), Nombre.Substring(4), Nombre)
    End Function

    Private Shared Function SiguienteSignificativa(ByVal P As List(Of Pieza), ByVal k As Integer) As Integer
        k += 1
        While k < P.Count AndAlso P(k).Tipo = TipoPieza.Espacio
            k += 1
        End While
        Return k
    End Function

    Private Shared Function AnteriorSignificativa(ByVal P As List(Of Pieza), ByVal k As Integer) As Pieza
        k -= 1
        While k >= 0 AndAlso (P(k).Tipo = TipoPieza.Espacio OrElse P(k).Texto = "")
            k -= 1
        End While
        Return If(k >= 0, P(k), New Pieza(TipoPieza.Espacio, ""))
    End Function

    ''' <summary>La posición del paréntesis que cierra el que está en Abre.</summary>
    Private Shared Function Cierre(ByVal P As List(Of Pieza), ByVal Abre As Integer) As Integer
        Dim Nivel As Integer = 0
        For k As Integer = Abre To P.Count - 1
            If P(k).Texto = "(" Then Nivel += 1
            If P(k).Texto = ")" Then Nivel -= 1
            If Nivel = 0 Then Return k
        Next
        Return P.Count - 1
    End Function

    Private Shared Function Argumentos(ByVal P As List(Of Pieza), ByVal Abre As Integer) As Integer
        Dim Nivel As Integer = 0, n As Integer = 1
        For k As Integer = Abre To Cierre(P, Abre)
            If P(k).Texto = "(" Then Nivel += 1
            If P(k).Texto = ")" Then Nivel -= 1
            If P(k).Texto = "," AndAlso Nivel = 1 Then n += 1
        Next
        Return n
    End Function

    ''' <summary>Un nombre de tipo va tras el nombre de una columna (que sigue a '(' ',' ADD o COLUMN) o de un parámetro.</summary>
    Private Shared Function PosicionDeTipo(ByVal P As List(Of Pieza), ByVal k As Integer) As Boolean
        Dim i As Integer = k - 1
        While i >= 0 AndAlso P(i).Tipo = TipoPieza.Espacio
            i -= 1
        End While
        If i < 0 Then Return False
        If P(i).Tipo = TipoPieza.Variable Then Return True
        If P(i).Tipo <> TipoPieza.Palabra AndAlso P(i).Tipo <> TipoPieza.Nombre Then Return False
        Dim Antes As String = AnteriorSignificativa(P, i).Clave
        Return Antes = "(" OrElse Antes = "," OrElse Antes = "ADD" OrElse Antes = "COLUMN"
    End Function

    ''' <summary>True si el valor en k se compara (x op valor, valor op x, BETWEEN valor AND valor) y no es lo que asigna un SET.</summary>
    Private Shared Function Comparado(ByVal P As List(Of Pieza), ByVal k As Integer) As Boolean
        Dim Antes As List(Of Pieza) = P.Take(k).Where(Function(x) x.Tipo <> TipoPieza.Espacio AndAlso x.Texto <> "").Reverse().
            Concat(Enumerable.Repeat(New Pieza(TipoPieza.Espacio, ""), 3)).ToList()
        Dim Tras As Integer = SiguienteSignificativa(P, k)
        If Tras < P.Count AndAlso Comparaciones.Contains(P(Tras).Texto) Then Return True
        If Antes(0).Texto = "=" AndAlso (Antes(2).Clave = "SET" OrElse Antes(2).Texto = ",") Then Return False
        Return Comparaciones.Contains(Antes(0).Texto) OrElse Antes(0).Clave = "BETWEEN" OrElse (Antes(0).Clave = "AND" AndAlso Antes(2).Clave = "BETWEEN")
    End Function

    ''' <summary>TOP n / TOP (n) pasa a LIMIT n al final de su SELECT (o antes del paréntesis que cierra la subconsulta).</summary>
    Private Shared Sub Top(ByVal P As List(Of Pieza), ByVal k As Integer)
        Dim Previo As String = AnteriorSignificativa(P, k).Clave
        If Not {"SELECT", "DISTINCT", "ALL", "DELETE", "UPDATE"}.Contains(Previo) Then Return
        Dim i As Integer = SiguienteSignificativa(P, k), Fin As Integer = i
        If P(i).Texto = "(" Then Fin = Cierre(P, i)
        Dim n As String = Texto(P.GetRange(i, Fin - i + 1)).Trim("("c, ")"c, " "c)
        P.RemoveRange(k, Fin - k + 1)
        ' With PERCENT, TOP and its count are removed and PERCENT is blanked, so every row comes
        ' back instead of the requested share.
        If k < P.Count AndAlso P(SiguienteSignificativa(P, k - 1)).Clave = "PERCENT" Then P(SiguienteSignificativa(P, k - 1)).Texto = "" : Return
        Dim Nivel As Integer = 0, Pos As Integer = P.Count
        For j As Integer = k To P.Count - 1
            If P(j).Texto = "(" Then Nivel += 1
            If P(j).Texto = ")" Then
                If Nivel = 0 Then Pos = j : Exit For
                Nivel -= 1
            End If
        Next
        P.Insert(Pos, New Pieza(TipoPieza.Simbolo, " LIMIT " & n))
    End Sub

    ''' <summary>EXEC[UTE] p arg, @x = arg ... pasa a CALL p(arg, ...).</summary>
    Private Shared Function Llamada(ByVal P As List(Of Pieza)) As String
        Dim Sig As List(Of Pieza) = P.Where(Function(x) x.Tipo <> TipoPieza.Espacio AndAlso x.Texto <> "").ToList()
        Dim i As Integer = 1
        If Sig.Count > 2 AndAlso Sig(1).Tipo = TipoPieza.Variable AndAlso Sig(2).Texto = "=" Then i = 3
        Dim Nombre As New StringBuilder(Sig(i).Texto)
        i += 1
        While i + 1 < Sig.Count AndAlso Sig(i).Texto = "."
            Nombre.Append(".").Append(Sig(i + 1).Texto)
            i += 2
        End While
        Dim Args As New List(Of String), Actual As New List(Of String), Nivel As Integer = 0
        For j As Integer = i To Sig.Count - 1
            Dim x As Pieza = Sig(j)
            If x.Texto = "(" Then Nivel += 1
            If x.Texto = ")" Then Nivel -= 1
            If x.Texto = "," AndAlso Nivel = 0 Then
                Args.Add(String.Join(" ", Actual)) : Actual.Clear()
            ElseIf x.Tipo = TipoPieza.Variable AndAlso j + 1 < Sig.Count AndAlso Sig(j + 1).Texto = "=" AndAlso Actual.Count = 0 Then
                j += 1
            ElseIf x.Clave <> "OUTPUT" AndAlso x.Clave <> "OUT" Then
                Actual.Add(x.Texto)
            End If
        Next
        If Actual.Count > 0 Then Args.Add(String.Join(" ", Actual))
        Return "CALL " & Nombre.ToString() & "(" & String.Join(", ", Args) & ")"
    End Function

    ''' <summary>
    ''' CREATE PROCEDURE p @a tipo, ... AS cuerpo pasa a un procedimiento de MariaDB cuyos parámetros p_a se copian a
    ''' las variables @a que usa el cuerpo; los IF del cuerpo pasan a IF ... THEN ... END IF. CREATE FUNCTION f (@a tipo
    ''' = defecto, ...) RETURNS tipo AS BEGIN ... END pasa igual a una función, que guarda los valores por defecto de sus
    ''' parámetros, separados por tabuladores, en su COMMENT (MariaDB no los tiene).
    ''' </summary>
    Private Shared Function Procedimiento(ByVal P As List(Of Pieza)) As String
        Dim Sig As List(Of Pieza) = P.Where(Function(x) x.Tipo <> TipoPieza.Espacio AndAlso x.Texto <> "").ToList()
        Dim ComoEn As Integer = Sig.FindIndex(Function(x) x.Clave = "AS")
        Dim Parametros As New List(Of String), Copias As New StringBuilder, Defectos As New List(Of String)
        If Sig(2).Clave = "DBO" AndAlso Sig(3).Texto = "." Then Sig.RemoveRange(2, 2) : ComoEn -= 2
        Dim Funcion As Boolean = Sig(1).Clave = "FUNCTION"
        Dim Fin As Integer = If(Funcion, Sig.FindIndex(Function(x) x.Clave = "RETURNS"), ComoEn)
        For j As Integer = 3 To Fin - 1
            If Sig(j).Tipo = TipoPieza.Variable Then
                Dim Nombre As String = Sig(j).Texto.Substring(1), Tipo As New List(Of String), Nivel As Integer = 0, m As Integer = j + 1
                While m < Fin AndAlso Nivel >= 0 AndAlso Not (Nivel = 0 AndAlso (Sig(m).Texto = "," OrElse Sig(m).Texto = "=" OrElse Sig(m).Clave = "OUTPUT"))
                    If Sig(m).Texto = "(" Then Nivel += 1
                    If Sig(m).Texto = ")" Then Nivel -= 1
                    If Nivel >= 0 Then Tipo.Add(Sig(m).Texto)
                    m += 1
                End While
                If Tipo.Count > 0 AndAlso Tipos.ContainsKey(Tipo(0).Trim("["c, "]"c).ToUpperInvariant()) Then Tipo(0) = Tipos(Tipo(0).Trim("["c, "]"c).ToUpperInvariant())
                If Tipo.Any(Function(t) t.ToUpperInvariant() = "MAX") Then Tipo = New List(Of String) From {"LONGTEXT"}
                ' Every procedure parameter is declared IN, so an OUTPUT parameter returns nothing
                ' to the caller, unlike SQL Server, and a procedure's default values are lost
                ' because only a function's reach its COMMENT.
                Parametros.Add(If(Funcion, "", "IN ") & "p_" & Nombre & " " & String.Join("", Tipo))
                Copias.Append("SET @").Append(Nombre).Append(" = p_").Append(Nombre).Append("; ")
                Defectos.Add(If(Sig(m).Texto = "=", Sig(m + 1).Texto, ""))
            End If
        Next
        Dim Cuerpo As String = Texto(P.Skip(P.IndexOf(Sig(ComoEn)) + 1))
        If Funcion Then
            Dim Retorno As List(Of String) = Sig.GetRange(Fin + 1, ComoEn - Fin - 1).Select(Function(x) x.Texto).ToList()
            If Tipos.ContainsKey(Retorno(0).Trim("["c, "]"c).ToUpperInvariant()) Then Retorno(0) = Tipos(Retorno(0).Trim("["c, "]"c).ToUpperInvariant())
            Return "CREATE FUNCTION " & Sig(2).Nombre & "(" & String.Join(", ", Parametros) & ") RETURNS " & String.Join("", Retorno) &
                   " COMMENT " & Literal(String.Join(vbTab, Defectos)) & " BEGIN " & Copias.ToString() & Bloque(Analiza(Cuerpo)) & " END"
        End If
        Return "CREATE PROCEDURE " & Sig(2).Nombre & "(" & String.Join(", ", Parametros) & ") BEGIN " & Copias.ToString() & Bloque(Analiza(Cuerpo)) & " END"
    End Function

    Private Shared Function Bloque(ByVal Ordenes As List(Of Orden)) As String
        Dim s As New StringBuilder
        For Each o As Orden In Ordenes
            If o.Condicion IsNot Nothing Then
                s.Append("IF ").Append(Traduce(o.Condicion, Nothing)).Append(" THEN ").Append(Bloque(o.Entonces))
                If o.SiNo.Count > 0 Then s.Append(" ELSE ").Append(Bloque(o.SiNo))
                s.Append(" END IF; ")
            ElseIf o.Piezas Is Nothing Then
                s.Append(Bloque(o.Entonces))
            Else
                Dim Sql As String = Traduce(o.Piezas, Nothing)
                If Sql.Trim() <> "" Then s.Append(Sql).Append("; ")
            End If
        Next
        Return s.ToString()
    End Function

#End Region

End Class
