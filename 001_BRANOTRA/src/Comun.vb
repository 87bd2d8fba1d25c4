' Shared helper routines for the application: finding the install drive and the Program Files
' folder, picking a file with an open-file dialog, finding a free file name, checking and deriving
' bank account check digits, turning a 12-digit code into an EAN-13 character string, joining
' ArrayList items into text, and converting dates to and from compact strings. The methods keep no
' state, so they can be called in any order. SeleccionaFicheroDisco falls back to
' UnidadInstalacion when its start folder is missing. Every method wraps its body in Try/Catch and
' rethrows, so errors still reach the caller.
Imports System.Text
Imports System.IO

Public Class Comun

#Region "Rutinas comunes a la aplicación."

    ''' <summary>
    ''' Returns the root of the folder the application runs from. For example, an application in
    ''' "C:\App\bin" gives "C:\".
    ''' </summary>
    Public Shared Function UnidadInstalacion() As String
        Try
            Return Path.GetPathRoot(My.Application.Info.DirectoryPath)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Returns the Program Files folder of the running system.
    ''' </summary>
    Public Shared Function ArchivosDePrograma() As String
        Try
            Return System.Environment.GetFolderPath(System.Environment.SpecialFolder.ProgramFiles)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Opens a single-file dialog. It starts in DirectorioInicial if that folder exists, else in
    ''' the install drive root, else with an empty initial directory so the dialog picks one. Cancel
    ''' returns String.Empty, so callers must test for it.
    ''' </summary>
    Public Shared Function SeleccionaFicheroDisco(ByVal DirectorioInicial As String) As String
        Try
            Dim oDialogoAbrir As OpenFileDialog

            oDialogoAbrir = New OpenFileDialog
            oDialogoAbrir.ReadOnlyChecked = True
            oDialogoAbrir.Multiselect = False

            If Directory.Exists(DirectorioInicial) Then
                oDialogoAbrir.InitialDirectory = DirectorioInicial
            ElseIf Directory.Exists(UnidadInstalacion) Then
                oDialogoAbrir.InitialDirectory = UnidadInstalacion()
            Else
                oDialogoAbrir.InitialDirectory = String.Empty
            End If

            If oDialogoAbrir.ShowDialog = DialogResult.Cancel Then
                Return String.Empty
            Else
                Return oDialogoAbrir.FileName
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Returns a path that does not exist yet by adding "(n)" before the extension. For example, if
    ''' "a.txt" and "a(1).txt" exist in the folder, the loop stops at Cont = 2 and returns
    ''' "a(2).txt". A path that is already free comes back unchanged in content.
    ''' </summary>
    Public Shared Function RenombraArchivoExistente(ByVal Fichero As String) As String
        Try
            Dim Cont As Integer
            Dim Ext As String
            Dim Directorio As String
            Dim FicheroNuevo As String

            ' Starting at 0 means the plain name, with no suffix, is tried first.
            Cont = 0

            'Extraemos el nombre del archivo sin la extensión ni el directorio.
            Directorio = Path.GetDirectoryName(Fichero)
            FicheroNuevo = Path.GetFileNameWithoutExtension(Fichero)

            'Averiguamos si el archivo tiene extensión.
            Ext = Path.GetExtension(Fichero)

            'Buscamos el primer hueco donde entre "(n)" sin llegar a sobrepasar los
            'límites de una variable entera.
            Do While File.Exists(Directorio + "\" + FicheroNuevo & IIf(Cont = 0, "", "(" + CStr(Cont) + ")") & Ext)
                Cont += 1
            Loop

            'Devolvemos el nuevo nombre completo del archivo.
            Return Directorio + "\" + FicheroNuevo & IIf(Cont = 0, "", "(" + CStr(Cont) + ")") & Ext
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Returns True only for a 20-character account whose characters at positions 8 and 9 match the
    ''' two check digits computed from the other digits. Any other length returns False. A non-digit
    ''' in a weighted position makes CInt throw, and the exception is rethrown.
    ''' </summary>
    Public Shared Function DigitoControl(ByVal CuentaBancaria As String) As Boolean
        Try
            If CuentaBancaria.Length = 20 Then
                Dim Dc1, Dc2, S1, S2 As Integer
                Dim CcC As String

                ' The first check digit uses the first 8 characters, each multiplied by its fixed
                ' weight.
                S1 = (CInt(CuentaBancaria.Substring(0, 1)) * 4) + _
                    (CInt(CuentaBancaria.Substring(1, 1)) * 8) + _
                    (CInt(CuentaBancaria.Substring(2, 1)) * 5) + _
                    (CInt(CuentaBancaria.Substring(3, 1)) * 10) + _
                    (CInt(CuentaBancaria.Substring(4, 1)) * 9) + _
                    (CInt(CuentaBancaria.Substring(5, 1)) * 7) + _
                    (CInt(CuentaBancaria.Substring(6, 1)) * 3) + _
                    (CInt(CuentaBancaria.Substring(7, 1)) * 6)

                ' The second check digit uses characters 10 to 19. Positions 8 and 9 are never
                ' parsed, because they are the digits being checked.
                S2 = (CInt(CuentaBancaria.Substring(10, 1)) * 1) + _
                    (CInt(CuentaBancaria.Substring(11, 1)) * 2) + _
                    (CInt(CuentaBancaria.Substring(12, 1)) * 4) + _
                    (CInt(CuentaBancaria.Substring(13, 1)) * 8) + _
                    (CInt(CuentaBancaria.Substring(14, 1)) * 5) + _
                    (CInt(CuentaBancaria.Substring(15, 1)) * 10) + _
                    (CInt(CuentaBancaria.Substring(16, 1)) * 9) + _
                    (CInt(CuentaBancaria.Substring(17, 1)) * 7) + _
                    (CInt(CuentaBancaria.Substring(18, 1)) * 3) + _
                    (CInt(CuentaBancaria.Substring(19, 1)) * 6)

                ' Mod binds tighter than subtraction, so this is 11 - (S1 Mod 11), which gives a
                ' value from 1 to 11.
                Dc1 = 11 - S1 Mod 11
                Dc2 = 11 - S2 Mod 11

                ' Maps the two results that are not single digits: remainder 0 gives 11, which
                ' becomes 0, and remainder 1 gives 10, which becomes 1.
                If Dc1 = 11 Then Dc1 = 0
                If Dc2 = 11 Then Dc2 = 0
                If Dc1 = 10 Then Dc1 = 1
                If Dc2 = 10 Then Dc2 = 1

                ' Rebuilds the account with the computed digits and compares it as a string, so
                ' any mismatch at positions 8 or 9 fails.
                CcC = CuentaBancaria.Substring(0, 8) + Dc1.ToString + Dc2.ToString + CuentaBancaria.Substring(10, 10)

                If CcC = CuentaBancaria Then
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
    ''' Returns only the country prefix and the two IBAN check digits, such as "ES" followed by two
    ''' digits, not the full IBAN. Input that is not 20 characters or not numeric gives
    ''' String.Empty.
    ''' </summary>
    Public Shared Function DameIBAN(ByVal CuentaBancaria As String) As String
        Try
            If CuentaBancaria.Length = 20 Then
                If IsNumeric(CuentaBancaria) Then
                    CuentaBancaria = CuentaBancaria + "142800"
                    Dim DC As Integer
                    Dim DCEsp As Integer

                    ' The 26-digit number is too large for Long, so it is converted to Decimal
                    ' before the mod 97.
                    DC = Convert.ToInt32(CDec(CuentaBancaria) Mod 97)
                    DCEsp = 98 - DC
                    ' DC ranges from 0 to 96, so DCEsp ranges from 2 to 98. Values below 10 get a
                    ' leading zero; for example, DC = 96 gives "ES02".
                    If DCEsp > 9 Then
                        Return "ES" + CStr(DCEsp)
                    Else
                        Return "ES0" + CStr(DCEsp)
                    End If
                Else
                    Return String.Empty
                End If
            Else
                Return String.Empty
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Needs exactly 12 characters and appends the computed check digit as the last encoded
    ''' character. Any other length returns "". A non-digit makes Convert.ToInt32 throw.
    ''' </summary>
    Public Shared Function DameCodigoEAN13(ByVal Codigo As String) As String
        Try
            If Codigo.Length = 12 Then

                Dim sPrimero As String
                Dim iTotal, iValor, iPrim, iPosActual As Integer
                ' The row is chosen by the first digit and the column by position 1 to 6. Each
                ' entry decides whether that digit's letter is shifted by 10.
                Dim iTblImpPar(9, 5) As Integer

                iTblImpPar(0, 0) = 0
                iTblImpPar(0, 1) = 0
                iTblImpPar(0, 2) = 0
                iTblImpPar(0, 3) = 0
                iTblImpPar(0, 4) = 0
                iTblImpPar(0, 5) = 0
                iTblImpPar(1, 0) = 0
                iTblImpPar(1, 1) = 0
                iTblImpPar(1, 2) = 1
                iTblImpPar(1, 3) = 0
                iTblImpPar(1, 4) = 1
                iTblImpPar(1, 5) = 1
                iTblImpPar(2, 0) = 0
                iTblImpPar(2, 1) = 0
                iTblImpPar(2, 2) = 1
                iTblImpPar(2, 3) = 1
                iTblImpPar(2, 4) = 0
                iTblImpPar(2, 5) = 1
                iTblImpPar(3, 0) = 0
                iTblImpPar(3, 1) = 0
                iTblImpPar(3, 2) = 1
                iTblImpPar(3, 3) = 1
                iTblImpPar(3, 4) = 1
                iTblImpPar(3, 5) = 0
                iTblImpPar(4, 0) = 0
                iTblImpPar(4, 1) = 1
                iTblImpPar(4, 2) = 0
                iTblImpPar(4, 3) = 0
                iTblImpPar(4, 4) = 1
                iTblImpPar(4, 5) = 1
                iTblImpPar(5, 0) = 0
                iTblImpPar(5, 1) = 1
                iTblImpPar(5, 2) = 1
                iTblImpPar(5, 3) = 0
                iTblImpPar(5, 4) = 0
                iTblImpPar(5, 5) = 1
                iTblImpPar(6, 0) = 0
                iTblImpPar(6, 1) = 1
                iTblImpPar(6, 2) = 1
                iTblImpPar(6, 3) = 1
                iTblImpPar(6, 4) = 0
                iTblImpPar(6, 5) = 0
                iTblImpPar(7, 0) = 0
                iTblImpPar(7, 1) = 1
                iTblImpPar(7, 2) = 0
                iTblImpPar(7, 3) = 1
                iTblImpPar(7, 4) = 0
                iTblImpPar(7, 5) = 1
                iTblImpPar(8, 0) = 0
                iTblImpPar(8, 1) = 1
                iTblImpPar(8, 2) = 0
                iTblImpPar(8, 3) = 1
                iTblImpPar(8, 4) = 1
                iTblImpPar(8, 5) = 0
                iTblImpPar(9, 0) = 0
                iTblImpPar(9, 1) = 1
                iTblImpPar(9, 2) = 1
                iTblImpPar(9, 3) = 0
                iTblImpPar(9, 4) = 1
                iTblImpPar(9, 5) = 0

                ' The first digit is written as a literal character and counts once, with weight
                ' 1, in the total.
                sPrimero = Codigo.Substring(0, 1)
                iPrim = Convert.ToInt32(sPrimero)
                iTotal = iPrim
                iValor = 0

                For iPosActual = 1 To 6
                    iValor = Convert.ToInt32(Codigo.Substring(iPosActual, 1))
                    ' Odd positions are weighted 3 and even positions 1.
                    iTotal = iTotal + (iValor * IIf((iPosActual Mod 2) = 0, 1, 3))
                    ' Character code 65 plus the digit, plus 10 when the table entry is 1. For
                    ' example, digit 3 gives 'D' with entry 0 and 'N' with entry 1.
                    sPrimero = sPrimero + Convert.ToChar(65 + iValor + (iTblImpPar(iPrim, iPosActual - 1) * 10))
                Next
                ' '*' separates the first six encoded digits from the last five.
                sPrimero = sPrimero + "*"
                For iPosActual = 7 To 11
                    iValor = Convert.ToInt32(Codigo.Substring(iPosActual, 1))
                    iTotal = iTotal + (iValor * IIf((iPosActual Mod 2) = 0, 1, 3))
                    ' Digits 7 to 11 always map to lowercase letters, with 'a' for 0.
                    sPrimero = sPrimero + Convert.ToChar(97 + iValor)
                Next
                ' The check digit is the amount needed to reach the next multiple of 10. A total
                ' of 89 gives 1, and a total of 90 gives (10 - 0) Mod 10 = 0.
                iValor = (10 - (iTotal Mod 10)) Mod 10
                sPrimero = sPrimero + Convert.ToChar(97 + iValor)
                sPrimero = sPrimero + "+"

                Return sPrimero
            Else
                Return ""
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Joins the items with ", ". For example, {1, 2, 3} gives "1, 2, 3", and an empty list gives
    ''' String.Empty.
    ''' </summary>
    Public Shared Function ArrayListToString(ByVal IDs As ArrayList) As String
        Try
            If IDs.Count > 0 Then
                Dim Resultado As StringBuilder
                Dim Contador As Integer

                Resultado = New StringBuilder

                For Contador = 0 To IDs.Count - 1
                    Resultado.Append(IDs.Item(Contador))
                    If Contador <> IDs.Count - 1 Then
                        Resultado.Append(", ")
                    End If
                Next

                Return Resultado.ToString
            Else
                Return String.Empty
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Wraps each item in single quotes and separates them with commas. For example, {"a", "b"}
    ''' gives "'a', 'b'", and an empty list gives String.Empty.
    ''' </summary>
    Public Shared Function ArrayListStringsToString(ByVal Strings As ArrayList) As String
        Try
            If Strings.Count > 0 Then
                Dim Resultado As StringBuilder
                Dim Contador As Integer

                Resultado = New StringBuilder

                ' The opening quote is added once here. Each item then gets either the separator
                ' "', '" or, for the last item, the closing quote.
                Resultado.Append("'")
                For Contador = 0 To Strings.Count - 1
                    Resultado.Append(Strings.Item(Contador))
                    If Contador <> Strings.Count - 1 Then
                        Resultado.Append("', '")
                    Else
                        Resultado.Append("'")
                    End If
                Next

                Return Resultado.ToString
            Else
                Return String.Empty
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Formats as a zero-padded four-digit year, two-digit month and two-digit day, plus "-", hour
    ''' and minute when AñadirHora is True, giving 8 or 13 characters.
    ''' </summary>
    Public Shared Function FechaToString(ByVal Fecha As DateTime, ByVal AñadirHora As Boolean) As String
        Try
            If AñadirHora Then
                Return Fecha.Year.ToString("0000") & Fecha.Month.ToString("00") & Fecha.Day.ToString("00") & "-" & Fecha.Hour.ToString("00") & Fecha.Minute.ToString("00")
            Else
                Return Fecha.Year.ToString("0000") & Fecha.Month.ToString("00") & Fecha.Day.ToString("00")
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Reverses the 8-character form of FechaToString. Any other length returns the default Date
    ''' value, because Fecha is never assigned.
    ''' </summary>
    Public Shared Function StringToFecha(ByVal Cadena As String) As DateTime
        Try
            Dim Fecha As Date
            If Cadena.Length = 8 Then
                ' Inserts slashes and relies on VB's implicit String to Date conversion, so the
                ' parse follows the current culture's rules.
                Fecha = Cadena.Substring(0, 4) + "/" + Cadena.Substring(4, 2) + "/" + Cadena.Substring(6, 2)
            End If
            Return Fecha
        Catch ex As Exception
            Throw ex
        End Try
    End Function

#End Region


End Class
