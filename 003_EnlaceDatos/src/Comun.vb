Public Class Comun
#Region " Miembros "
  Public Const CodigoVacio As String = "----"
  Public Shared CadenaConexion As String
  Public Shared CadenaConexionContabilidad As String

  Public Shared IDUsuario As Int32
  Public Shared IDAlmacen As Int32

  Private Const ClaveCrypto As String = "123456789012345678901234"
  Private Const IVCrypto As String = "12345678"

  'este Comportamiento (el de Central) está pensado para el caso en que existan Almacenes centrales y que 
  'los traspasos que se hagan con Almacenes no sean definitivos sino que tenga que aceptarse su recepción
  Public Const ComportamientoCentral As String = "Central"
  'este Comportamiento (el de Franquiciado) es totalmente opuesto al de Central, pensado para el caso en que 
  'no existen almacenes centrales y los traspasos que se realizan con Almacenes sean definitivos
  Public Const ComportamientoFranquiciado As String = "Franquiciado"

  Public Shared PorcentajeIVAPortes As Decimal
  Public Shared PorcentajeRecargoPortes As Decimal
  Public Shared IDIVAPortes As Int32

  Public Shared UtilizaTransacciones As Boolean = True
  Public Shared FacilitarNavegacion As Boolean = True


#End Region

#Region " Encriptación de cadenas "

  Public Shared Function Encripta(ByVal Texto As String) As String
    Dim Proveedor As New BRANOTRA.Crypto(BRANOTRA.Crypto.CryptoProvider.TripleDES)

    Try
      Proveedor.Key = ClaveCrypto
      Proveedor.IV = IVCrypto
      Encripta = Proveedor.CifrarCadena(Trim(Texto))
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Public Shared Function Desencripta(ByVal Texto As String) As String
    Dim Proveedor As New BRANOTRA.Crypto(BRANOTRA.Crypto.CryptoProvider.TripleDES)

    Try
      Proveedor.Key = ClaveCrypto
      Proveedor.IV = IVCrypto
      Desencripta = Proveedor.DescifrarCadena(Trim(Texto))
    Catch ex As Exception
      Throw ex
    End Try
  End Function

#End Region

#Region " Documento "

  Public Shared Function DameCodigoEAN13(ByVal Codigo As String) As String
    Dim Pares As Integer
    Dim Suma As Integer
    Dim Impares As Integer
    Dim I As Integer
    Dim Cadena As String
    Dim Matriz(,) As Integer

    Try
      If Codigo.Length = 12 And IsNumeric(Codigo) = True Then
        ReDim Matriz(9, 5)
        Matriz(0, 0) = 0 : Matriz(0, 1) = 0 : Matriz(0, 2) = 0 : Matriz(0, 3) = 0 : Matriz(0, 4) = 0 : Matriz(0, 5) = 0
        Matriz(1, 0) = 0 : Matriz(1, 1) = 0 : Matriz(1, 2) = 1 : Matriz(1, 3) = 0 : Matriz(1, 4) = 1 : Matriz(1, 5) = 1
        Matriz(2, 0) = 0 : Matriz(2, 1) = 0 : Matriz(2, 2) = 1 : Matriz(2, 3) = 1 : Matriz(2, 4) = 0 : Matriz(2, 5) = 1
        Matriz(3, 0) = 0 : Matriz(3, 1) = 0 : Matriz(3, 2) = 1 : Matriz(3, 3) = 1 : Matriz(3, 4) = 1 : Matriz(3, 5) = 0
        Matriz(4, 0) = 0 : Matriz(4, 1) = 1 : Matriz(4, 2) = 0 : Matriz(4, 3) = 0 : Matriz(4, 4) = 1 : Matriz(4, 5) = 1
        Matriz(5, 0) = 0 : Matriz(5, 1) = 1 : Matriz(5, 2) = 1 : Matriz(5, 3) = 0 : Matriz(5, 4) = 0 : Matriz(5, 5) = 1
        Matriz(6, 0) = 0 : Matriz(6, 1) = 1 : Matriz(6, 2) = 1 : Matriz(6, 3) = 1 : Matriz(6, 4) = 0 : Matriz(6, 5) = 0
        Matriz(7, 0) = 0 : Matriz(7, 1) = 1 : Matriz(7, 2) = 0 : Matriz(7, 3) = 1 : Matriz(7, 4) = 0 : Matriz(7, 5) = 1
        Matriz(8, 0) = 0 : Matriz(8, 1) = 1 : Matriz(8, 2) = 0 : Matriz(8, 3) = 1 : Matriz(8, 4) = 1 : Matriz(8, 5) = 0
        Matriz(9, 0) = 0 : Matriz(9, 1) = 1 : Matriz(9, 2) = 1 : Matriz(9, 3) = 0 : Matriz(9, 4) = 1 : Matriz(9, 5) = 0

        Cadena = Codigo.Substring(0, 1)
        Impares = Convert.ToInt32(Cadena)
        Suma = Impares
        Pares = 0
        For I = 1 To 6
          Pares = Convert.ToInt32(Codigo.Substring(I, 1))
          Suma = Suma + (Pares * IIf(I Mod 2 = 0, 1, 3))
          Cadena = Cadena & Convert.ToChar(65 + Pares + Matriz(Impares, I - 1) * 10)
        Next
        Cadena = Cadena & "*"
        For I = 7 To 11
          Pares = Convert.ToInt32(Codigo.Substring(I, 1))
          Suma = Suma + (Pares * IIf(I Mod 2 = 0, 1, 3))
          Cadena = Cadena & Convert.ToChar(97 + Pares)
        Next
        Pares = (10 - (Suma Mod 10)) Mod 10
        Cadena = Cadena & Convert.ToChar(97 + Pares)
        Cadena = Cadena & "+"
        Return Cadena
      Else
        Return ""
      End If
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  Public Shared Function ConsultaDevuelveValor(ByVal SQL As String, ByVal TipoValor As TipoValor) As Object
    Dim Con As SqlClient.SqlConnection
    Dim Cmd As SqlClient.SqlCommand
    Dim Valor As Object

    Con = New SqlClient.SqlConnection(CadenaConexion)
    Try
      Cmd = New SqlClient.SqlCommand(SQL, Con)
      Con.Open()
      Valor = Cmd.ExecuteScalar()
      If Not IsNothing(Valor) AndAlso Not IsDBNull(Valor) Then
        ConsultaDevuelveValor = Valor
      Else
        Select Case TipoValor
          Case TipoValor.Entero, TipoValor.NumDecimal
            Return 0
          Case TipoValor.Fecha
            Return Nothing
          Case TipoValor.ID
            Return -1
          Case TipoValor.Texto
            Return String.Empty
          Case TipoValor.Booleano
            Return False
        End Select
      End If
    Catch ex As SqlClient.SqlException
      Throw ex
    Catch ex As Exception
      Throw ex
    Finally
      If Con.State = ConnectionState.Open Then Con.Close()
    End Try
  End Function

  Public Shared Function ConsultaNonQuery(ByVal SQL As String) As Integer
    Dim Con As SqlClient.SqlConnection
    Dim Cmd As SqlClient.SqlCommand
    Dim NumReg As Integer

    Con = New SqlClient.SqlConnection(CadenaConexion)
    Try
      Cmd = New SqlClient.SqlCommand(SQL, Con)
      Con.Open()
      NumReg = Cmd.ExecuteNonQuery()
      Return NumReg
    Catch ex As SqlClient.SqlException
      Throw ex
    Catch ex As Exception
      Throw ex
    Finally
      If Con.State = ConnectionState.Open Then Con.Close()
    End Try
  End Function

  Public Shared Function ConsultaDevuelveVariosValores(ByVal SQL As String) As ArrayList
    Dim Con As SqlClient.SqlConnection
    Dim Cmd As SqlClient.SqlCommand
    Dim RD As SqlClient.SqlDataReader
    Dim ArrayValores As ArrayList

    Con = New SqlClient.SqlConnection(CadenaConexion)
    Try
      ArrayValores = New ArrayList
      Cmd = New SqlClient.SqlCommand(SQL, Con)
      Con.Open()
      RD = Cmd.ExecuteReader()
      While RD.Read()
        If RD.FieldCount = 1 AndAlso Not IsNothing(RD.Item(0)) AndAlso Not IsDBNull(RD.Item(0)) Then
          ArrayValores.Add(RD.Item(0))
        End If
      End While
      Return ArrayValores
    Catch ex As SqlClient.SqlException
      Throw ex
    Catch ex As Exception
      Throw ex
    Finally
      If Not IsNothing(RD) AndAlso Not RD.IsClosed Then RD.Close()
      If Con.State = ConnectionState.Open Then Con.Close()
    End Try
  End Function

  Public Shared Function ArrayListToString(ByVal IDs As ArrayList) As String
    Dim Cadena As Text.StringBuilder
    Dim I As Int32

    Try
      If IDs.Count > 0 Then
        Cadena = New Text.StringBuilder
        For I = 0 To IDs.Count - 1
          Cadena.Append(IDs.Item(I))
          If I <> IDs.Count - 1 Then Cadena.Append(", ")
        Next
        Return Cadena.ToString
      Else
        Return String.Empty
      End If
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Public Shared Function ArrayListStringsToString(ByVal Strings As ArrayList) As String
    Dim Cadena As Text.StringBuilder
    Dim I As Int32

    Try
      If Strings.Count > 0 Then
        Cadena = New Text.StringBuilder
        Cadena.Append("'")
        For I = 0 To Strings.Count - 1
          Cadena.Append(Strings.Item(I))
          If I <> Strings.Count - 1 Then
            Cadena.Append("', '")
          Else
            Cadena.Append("'")
          End If
        Next
        Return Cadena.ToString
      Else
        Return String.Empty
      End If
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  ''' <summary>
  ''' The date for a literal in the SQL text: yyyy-MM-ddTHH:mm:ss, with the milliseconds when asked, which
  ''' SQL Server reads the same whatever the login's language.
  ''' </summary>
  Public Shared Function FechaSQL(ByVal Fecha As DateTime, Optional ByVal ConMilisegundos As Boolean = False) As String
    Return Fecha.ToString(If(ConMilisegundos, "yyyy-MM-dd'T'HH:mm:ss.fff", "yyyy-MM-dd'T'HH:mm:ss"), System.Globalization.CultureInfo.InvariantCulture)
  End Function
  Public Shared Function FechaToString(ByVal Fecha As DateTime, ByVal AñadirHora As Boolean) As String
    Try
      If AñadirHora = True Then
        Return Fecha.Year.ToString("0000") & Fecha.Month.ToString("00") & Fecha.Day.ToString("00") & "-" & _
          Fecha.Hour.ToString("00") & Fecha.Minute.ToString("00")
      Else
        Return Fecha.Year.ToString("0000") & Fecha.Month.ToString("00") & Fecha.Day.ToString("00")
      End If
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Public Shared Function StringToFecha(ByVal Cadena As String) As DateTime
    Dim Tmp As String
    Dim Fecha As DateTime

    Try
      If Cadena.Length = 8 Then
        Tmp = Cadena.Substring(0, 4) & "/" & Cadena.Substring(4, 2) & "/" & Cadena.Substring(6, 2)
        Fecha = CDate(Tmp)
      End If
      Return Fecha
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Public Event onSalidaTextoCrecionBD(ByVal Texto As String)

  Public Shared Function CalculaNeto(ByVal Cantidad As Decimal, ByVal Precio As Decimal, ByVal Dto As Decimal) As Decimal
    Dim Neto As Decimal

    Try
      Neto = (Cantidad * Precio) - ((Cantidad * Precio * Dto) / 100)
      Return Math.Round(Neto, 2)
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  Public Shared Function HaCambiadoCampo(ByRef Row As DataRow, ByVal Campo As String) As Boolean
    Try
      If Row.RowState <> DataRowState.Added Then
        If Not IsDBNull(Row.Item(Campo, DataRowVersion.Current)) Then
          If Not IsDBNull(Row.Item(Campo, DataRowVersion.Original)) Then
            If Row.Item(Campo, DataRowVersion.Current) <> Row.Item(Campo, DataRowVersion.Original) Then
              Return True
            End If
          Else
            Return True
          End If
        Else
          If Not IsDBNull(Row.Item(Campo, DataRowVersion.Original)) Then Return True
        End If
      Else
        Return True
      End If
      Return False
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  Public Shared Function DameValorSiExiste(ByRef Row As DataRow, ByVal Campo As String, ByVal Version As DataRowVersion) As Object
    Try
      If Row.HasVersion(Version) Then
        Return Row.Item(Campo, Version)
      Else
        Return Row.Item(Campo, DataRowVersion.Current)
      End If
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  ''' <summary>
  ''' Dada una letra y un número construye el Código de una entidad añadiendo los ceros suficientes para completar el número.
  ''' </summary>
  ''' <param name="Letra">Cadena de letra(s) a utilizar. Si son dos letras se les añadirá los dos últimos dígitos del año actual</param>
  ''' <param name="Numero">Número (natural mayor que cero) que formará parte del Código</param>
  ''' <returns>Una cadena que representa el Código formado</returns>
  ''' <remarks></remarks>
  Public Shared Function ComponeCodigoEntidad(ByVal Letra As String, ByVal Numero As Integer) As String
    Dim ml As Int32
    Dim cc As String
    Dim I As Integer

    Try
      ' Mirar cuantos digitos se utilizan para los documentos
      ml = DameNumDigitosDocumento()
      cc = String.Empty
      For I = 0 To ml - 1
        cc &= "0"
      Next
      Return Trim(Letra) & IIf(Trim(Letra).Length = 2, Now.Year.ToString().Substring(2, 2), String.Empty) & _
        cc.Substring(0, Math.Max(0, cc.Length - Numero.ToString.Length)) & Numero.ToString
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  Public Shared Function CreaCopiaSeguridad(ByVal Fichero As String) As String
    Dim sFicheroBak As String

    Try
      sFicheroBak = BRANOTRA.BaseDatos.DameDirectorioBackup(Comun.CadenaConexion) & "\" & "Backup.bak"
      If System.IO.File.Exists(sFicheroBak) Then System.IO.File.Delete(sFicheroBak)
      BRANOTRA.BaseDatos.BackupBD(Comun.CadenaConexion, sFicheroBak)
      If System.IO.File.Exists(sFicheroBak) Then
        System.IO.File.Copy(sFicheroBak, Fichero, True)
        System.IO.File.Delete(sFicheroBak)
        Return Fichero
      Else
        Return String.Empty
      End If
    Catch ex As Exception
      Throw ex
    Finally
      If System.IO.File.Exists(sFicheroBak) Then System.IO.File.Delete(sFicheroBak)
    End Try
  End Function

  Public Shared Function ArrayContenidoEn(ByVal ArrayContenedor As ArrayList, ByVal ArrayContenido As ArrayList) As Boolean
    Dim Contenido As Boolean
    Dim I As Integer
    Dim J As Integer

    Try
      For I = 0 To ArrayContenido.Count - 1
        Contenido = False
        For J = 0 To ArrayContenedor.Count - 1
          If ArrayContenido.Item(I) = ArrayContenedor.Item(J) Then Contenido = True
        Next
        If Contenido = False Then Return Contenido
      Next
      Return True
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  Public Shared Function SiEsDBNULL(ByVal Valor As Object, ByVal EnCasoDeDBNULL As Object) As Object
    Try
      If IsDBNull(Valor) Then Return EnCasoDeDBNULL Else Return Valor
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  ''' <summary>
  ''' Crea una cadena compuesta con el número de ceros necesarios para utilizar
  ''' en la creación de Subcuentas en Contabilidad.
  ''' </summary>
  ''' <returns>Cadena de ceros para completar la Subcuenta</returns>
  ''' <remarks></remarks>
  Public Shared Function DameFormatStringDigitosContabilidad() As String
    Dim I As Int32
    Dim Cadena As Text.StringBuilder

    Try
      Cadena = New Text.StringBuilder
      For I = 0 To DameDigitosContabilidad() - 2 - 1
        Cadena.Append("0")
      Next
      Return Cadena.ToString
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  Public Shared Function DameTimeOutTransacciones() As TimeSpan
    Try
      Dim ts As New TimeSpan(0, 10, 0)
      Return ts
    Catch ex As Exception
      Throw ex
    End Try
  End Function

#End Region

#Region " Obtener valores de AppInfo "

  Public Shared Function DameVersionBD() As String
    Try
      Return DameValorAppInfo("VersionBD")
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Public Shared Function DameNumDecimales() As Integer
    Dim Num As String
    Try
      Num = DameValorAppInfo("NumDecimales")
      If IsNumeric(Num) Then Return CType(Num, Integer) Else Return 0
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Public Shared Function DameSugerenciaCodigo() As Integer
    Try
      Return CType(DameValorAppInfo("SugerenciaCodigo"), Integer)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Public Shared Function DameSugerenciaMovimientos() As Integer
    Try
      Return CType(DameValorAppInfo("SugerenciaMovimientos"), Integer)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Public Shared Function dameFormaPagoPredeterminadaClientes() As Integer
    Try
      Return CType(DameValorAppInfo("FormaPagoPredeterminadaClientes"), Integer)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Public Shared Function dameFormaPagoPredeterminadaProveedores() As Integer
    Try
      Return CType(DameValorAppInfo("FormaPagoPredeterminadaProveedores"), Integer)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Public Shared Function DameFPTPV() As Integer
    Dim Num As String
    Try
      Num = DameValorAppInfo("FPTPV")
      If IsNumeric(Num) Then Return CType(Num, Integer) Else Return -1
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Private Shared Function DameValorAppInfo(ByVal Propiedad As String) As String
    Try
      Return CType(ConsultaDevuelveValor("SELECT value FROM appinfo WHERE Propiedad='" & Trim(Propiedad) & "'", TipoValor.Texto), String)
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  Public Shared Function DameMantenimientoComplejo() As Boolean
    Try
      If CType(DameValorAppInfo("MantenimientoComplejo"), Double) = 1 Then Return True Else Return False
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Public Shared Function DameAgruparEfectos() As Boolean
    Try
      If CType(DameValorAppInfo("AgruparEfectos"), Double) = 1 Then Return True Else Return False
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Public Shared Function DameMargenInformes() As Decimal
    Dim Num As String
    Try
      Num = DameValorAppInfo("MargenInformes")
      If IsNumeric(Num) Then Return CType(Num, Decimal) Else Return 0
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Public Shared Function DameMuestraInicio() As Boolean
    Try
      If CType(DameValorAppInfo("MuestraInicio"), Double) = 1 Then Return True Else Return False
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Public Shared Function DamePasswordSa() As String
    Try
      ' An empty PasswordSa (as InsertaObligatorios leaves it) stands for no sa password.
      Dim PasswordSa As String = DameValorAppInfo("PasswordSa")
      Return If(PasswordSa = String.Empty, String.Empty, Desencripta(PasswordSa))
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  Public Shared Function DameComportamiento() As String
    Try
      Return Desencripta(DameValorAppInfo("Comportamiento"))
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  Public Shared Function DameTiempoLimiteValidacionDias() As Integer
    Try
      Return CType(Desencripta(DameValorAppInfo("TiempoLimiteValidacionDias")), Integer)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Public Shared Function DameFechaUltimaValidacion() As Date
    Try
      Return CDate(Desencripta(DameValorAppInfo("FechaUltimaValidacion")))
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  Public Shared Function DameActualizacionTarifas() As String
    Try
      Return DameValorAppInfo("ActualizacionTarifas")
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  Public Shared Function DameServidorEmail() As String
    Try
      Return DameValorAppInfo("ServidorEmail")
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Public Shared Function DameUsuarioEmail() As String
    Try
      Return DameValorAppInfo("UsuarioEmail")
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Public Shared Function DamePasswordEmail() As String
    Try
      Return DameValorAppInfo("PasswordEmail")
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Public Shared Function DameActualizarImporteSOLO_LISTADO_General() As Boolean
    Try
      If CType(DameValorAppInfo("ActualizarImporteSOLO_LISTADO_General"), Double) = 1 Then Return True Else Return False
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Public Shared Function DameActualizarImporteSOLO_LISTADO() As Boolean
    Try
      If CType(DameValorAppInfo("ActualizarImporteSOLO_LISTADO"), Double) = 1 Then Return True Else Return False
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Public Shared Function DamePuerto() As String
    Try
      Return DameValorAppInfo("Puerto")
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Public Shared Function DameSSL() As Boolean
    Try
      If DameValorAppInfo("SSL") = "1" Then Return True Else Return False
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Public Shared Function DameAsuntoEmail() As String
    Try
      Return DameValorAppInfo("AsuntoEmail")
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Public Shared Function DameCuerpoEmail() As String
    Try
      Return DameValorAppInfo("CuerpoEmail")
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  Public Shared Function DameIVAPortes() As Decimal
    Try
      Return CType(DameValorAppInfo("IVAPortes"), Decimal)
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  ''' <summary>
  ''' Obtiene los textos de las Ubicaciones de Articulos desde la tabla AppInfo
  ''' </summary>
  ''' <returns>Un String que representa el texto de la Ubicacion1</returns>
  ''' <remarks></remarks>
  Public Shared Function DameUbicacion1() As String
    Try
      Return DameValorAppInfo("Ubicacion1")
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  ''' <summary>
  ''' Obtiene los textos de las Ubicaciones de Articulos desde la tabla AppInfo
  ''' </summary>
  ''' <returns>Un String que representa el texto de la Ubicacion2</returns>
  ''' <remarks></remarks>
  Public Shared Function DameUbicacion2() As String
    Try
      Return DameValorAppInfo("Ubicacion2")
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  ''' <summary>
  ''' Obtiene los textos de las Ubicaciones de Articulos desde la tabla AppInfo
  ''' </summary>
  ''' <returns>Un String que representa el texto de la Ubicacion3</returns>
  ''' <remarks></remarks>
  Public Shared Function DameUbicacion3() As String
    Try
      Return DameValorAppInfo("Ubicacion3")
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  ''' <summary>
  ''' Obtiene los textos de las Ubicaciones de Articulos desde la tabla AppInfo
  ''' </summary>
  ''' <returns>Un String que representa el texto de la Ubicacion4</returns>
  ''' <remarks></remarks>
  Public Shared Function DameUbicacion4() As String
    Try
      Return DameValorAppInfo("Ubicacion4")
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  Public Shared Function DameDigitosContabilidad() As Integer
    Try
      Return CType(DameValorAppInfo("DigitosContabilidad"), Integer)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  ''' <summary>
  ''' Obtiene si se debe o no permitir las ventas con stock negativo 
  ''' </summary>
  ''' <returns>Un valor Boolean que dice si se permite o no el stock negativo.
  ''' Devuelve un True; si el valor en AppInfo es 1; o False, si es 0 u otro valor.</returns>
  ''' <remarks></remarks>
  Public Shared Function DamePermitirStockNegativo() As Boolean
    Try
      If CType(DameValorAppInfo("PermitirStockNegativo"), Double) = 1 Then Return True Else Return False
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  ''' <summary>
  ''' Obtiene si se debe o no usar el Precio de última Compra introducido en Compras
  ''' </summary>
  ''' <returns>Un valor Boolean que dice si se usa o no el Precio de última Compra.
  ''' Devuelve un True; si el valor en AppInfo es 1; o False, si es 0 u otro valor.</returns>
  ''' <remarks></remarks>
  Public Shared Function DameUsarPrecioUltimaCompra() As Boolean
    Try
      If CType(DameValorAppInfo("UsarPrecioUltimaCompra"), Double) = 1 Then Return True Else Return False
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  ''' <summary>
  ''' Obtiene si está o no activada la navegación por las Líneas de detalle de un Documento
  ''' </summary>
  ''' <returns>Un valor Boolean que dice si la navegación está o no activada.
  ''' Devuelve un True; si el valor en AppInfo es 1; o False, si es 0 u otro valor.</returns>
  ''' <remarks></remarks>
  Public Shared Function DameNavegacionLineas() As Boolean
    Try
      If CType(DameValorAppInfo("NavegacionLineas"), Double) = 1 Then Return True Else Return False
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Public Shared Function DameTaxonomias() As Boolean
    Try
      If CType(DameValorAppInfo("Taxonomias"), Double) = 1 Then Return True Else Return False
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Public Shared Function DameMaxTaxonomias() As Integer
    Try
      Return CType(DameValorAppInfo("MaxTaxonomias"), Integer)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  ''' <summary>
  ''' Obtiene si está o no activada la obligatoriedad de introducir un Lote para Montar Artículos
  ''' </summary>
  ''' <returns>Un valor Boolean que dice si la obligatoriedad está o no activada.
  ''' Devuelve un True; si el valor en AppInfo es 1; o False, si es 0 u otro valor.</returns>
  ''' <remarks></remarks>
  Public Shared Function DameLoteObligatorioMontaje() As Boolean
    Try
      If CType(DameValorAppInfo("LoteObligatorioMontaje"), Double) = 1 Then Return True Else Return False
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  ''' <summary>
  ''' Obtiene si están o no activadas las expansiones
  ''' </summary>
  ''' <returns>Un valor Boolean que dice si la expansión está o no activada.
  ''' Devuelve un True; si el valor en AppInfo es 1; o False, si es 0 u otro valor.</returns>
  ''' <remarks></remarks>
  Public Shared Function DameExpArticulos() As Boolean
    Try
      If CType(DameValorAppInfo("ExpArticulos"), Double) = 1 Then Return True Else Return False
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  ''' <summary>
  ''' Obtiene si está o no activada la expansión de Familias
  ''' </summary>
  ''' <returns>Un valor Boolean que dice si la expansión está o no activada.
  ''' Devuelve un True; si el valor en AppInfo es 1; o False, si es 0 u otro valor.</returns>
  ''' <remarks></remarks>
  Public Shared Function DameExpFamilias() As Boolean
    Try
      If CType(DameValorAppInfo("ExpFamilias"), Double) = 1 Then Return True Else Return False
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  ''' <summary>
  ''' Obtiene si está o no activada la expansión de Taxonomía
  ''' </summary>
  ''' <returns>Un valor Boolean que dice si la expansión está o no activada.
  ''' Devuelve un True; si el valor en AppInfo es 1; o False, si es 0 u otro valor.</returns>
  ''' <remarks></remarks>
  Public Shared Function DameExpTaxonomia() As Boolean
    Try
      If CType(DameValorAppInfo("ExpTaxonomia"), Double) = 1 Then Return True Else Return False
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  ''' <summary>
  ''' Obtiene si está o no activada la expansión de Clientes
  ''' </summary>
  ''' <returns>Un valor Boolean que dice si la expansión está o no activada.
  ''' Devuelve un True; si el valor en AppInfo es 1; o False, si es 0 u otro valor.</returns>
  ''' <remarks></remarks>
  Public Shared Function DameExpClientes() As Boolean
    Try
      If CType(DameValorAppInfo("ExpClientes"), Double) = 1 Then Return True Else Return False
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  ''' <summary>
  ''' Obtiene si está o no activada la expansión de Proveedores
  ''' </summary>
  ''' <returns>Un valor Boolean que dice si la expansión está o no activada.
  ''' Devuelve un True; si el valor en AppInfo es 1; o False, si es 0 u otro valor.</returns>
  ''' <remarks></remarks>
  Public Shared Function DameExpProveedores() As Boolean
    Try
      If CType(DameValorAppInfo("ExpProveedores"), Double) = 1 Then Return True Else Return False
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  ''' <summary>
  ''' Obtiene la Familia que debe ser excluida de los listados
  ''' </summary>
  ''' <returns>Un Integer que representa el ID de la Familia que debe ser excluida</returns>
  ''' <remarks></remarks>
  Public Shared Function DameIDFamiliaExcluir() As Integer
    Try
      Return CType(DameValorAppInfo("IDFamiliaExcluir"), Integer)
    Catch ex As Exception
      Throw ex
    End Try
  End Function

#End Region

#Region " Gestión "

  Public Shared Function DameNumMesesLimite() As Integer
    Dim Num As String
    Try
      Num = DameValorAppInfo("NumMesesLimite")
      If IsNumeric(Num) Then Return CType(Num, Integer) Else Return 0
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  ''' <summary>
  ''' Obtiene el número de dígitos a utilizar para los números de documento
  ''' </summary>
  ''' <returns>Un Integer que representa el número de dígitos a usar.
  ''' Devuelve el un valor; si el valor no es numérico, el 0.</returns>
  ''' <remarks></remarks>
  Public Shared Function DameNumDigitosDocumento() As Integer
    Dim Num As String
    Try
      Num = DameValorAppInfo("NumDigitosDocumento")
      If IsNumeric(Num) Then Return CType(Num, Integer) Else Return 0
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  ''' <summary>
  ''' Obtiene el tipo de cliente a utilizar: si el debe ser Público final o Corporativo
  ''' </summary>
  ''' <returns>Un Integer que representa el índice del tipo de cliente, 0 si Público final, y 1 si Corporativo.</returns>
  ''' <remarks></remarks>
  Public Shared Function DameTipoCliente() As Integer
    Try
      Return CType(DameValorAppInfo("TipoCliente"), Integer)
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  Public Shared Function DameActualizarPreciosCosto() As Boolean
    Try
      If CType(DameValorAppInfo("ActualizarPreciosCosto"), Double) = 1 Then Return True Else Return False
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Public Shared Function DameActualizarDirecciones() As Boolean
    Try
      If CType(DameValorAppInfo("ActualizarDirecciones"), Double) = 1 Then Return True Else Return False
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Public Shared Function ActualizaFormaPagoPredeterClientes(ByVal Valor As Int32) As Int32
    Try
      Return ActualizaValorAppInfo("FormaPagoPredeterminadaClientes", Valor.ToString)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Public Shared Function ActualizaFormaPagoPredeterProveed(ByVal Valor As Int32) As Int32
    Try
      Return ActualizaValorAppInfo("FormaPagoPredeterminadaProveedores", Valor.ToString)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Public Shared Function ActualizaFPTPV(ByVal Valor As Int32) As Int32
    Try
      Return ActualizaValorAppInfo("FPTPV", Valor.ToString)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Public Shared Function ActualizaNumDecimales(ByVal NumDecimales As Int32) As Int32
    Try
      Return ActualizaValorAppInfo("NumDecimales", NumDecimales.ToString)
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  Public Shared Function ActualizaSugerenciaCodigo(ByVal Valor As Int32) As Int32
    Try
      Return ActualizaValorAppInfo("SugerenciaCodigo", Valor.ToString)
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  Public Shared Function ActualizaSugerenciaMovimientos(ByVal Valor As Int32) As Int32
    Try
      Return ActualizaValorAppInfo("SugerenciaMovimientos", Valor.ToString)
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  Private Shared Function ActualizaValorAppInfo(ByVal Propiedad As String, ByVal Valor As String) As Integer
    Dim Con As SqlClient.SqlConnection
    Dim Cmd As SqlClient.SqlCommand

    Con = New SqlClient.SqlConnection(CadenaConexion)
    Try
      Cmd = New SqlClient.SqlCommand("UPDATE AppInfo SET value=@Valor WHERE Propiedad=@Propiedad", Con)
      Cmd.Parameters.AddWithValue("@Valor", If(Valor, String.Empty))
      Cmd.Parameters.AddWithValue("@Propiedad", If(Propiedad, String.Empty))
      Con.Open()
      Return Cmd.ExecuteNonQuery()
    Catch ex As Exception
      Throw ex
    Finally
      If Con.State = ConnectionState.Open Then Con.Close()
    End Try
  End Function
  Public Shared Function ActualizaMantenimientoComplejo(ByVal MantenimientoComplejo As Boolean) As Int32
    Try
      If MantenimientoComplejo Then
        Return ActualizaValorAppInfo("MantenimientoComplejo", "1")
      Else
        Return ActualizaValorAppInfo("MantenimientoComplejo", "0")
      End If
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Public Shared Function ActualizaAgruparEfectos(ByVal AgruparEfectos As Boolean) As Int32
    Try
      If AgruparEfectos Then
        Return ActualizaValorAppInfo("AgruparEfectos", "1")
      Else
        Return ActualizaValorAppInfo("AgruparEfectos", "0")
      End If
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Public Shared Function ActualizaMargenInformes(ByVal MargenInformes As Decimal) As Int32
    Try
      Return ActualizaValorAppInfo("MargenInformes", CStr(MargenInformes))
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  Public Shared Function ActualizaActualizacionTarifas(ByVal ActualizacionTarifas As Date) As Integer
    Try
      Return ActualizaValorAppInfo("ActualizacionTarifas", ActualizacionTarifas.ToShortDateString)
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  Public Shared Function ActualizaServidorEmail(ByVal ServidorEmail As String) As Integer
    Try
      Return ActualizaValorAppInfo("ServidorEmail", ServidorEmail)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Public Shared Function ActualizaUsuarioEmail(ByVal UsuarioEmail As String) As Integer
    Try
      Return ActualizaValorAppInfo("UsuarioEmail", UsuarioEmail)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Public Shared Function ActualizaPasswordEmail(ByVal PasswordEmail As String) As Integer
    Try
      Return ActualizaValorAppInfo("PasswordEmail", PasswordEmail)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Public Shared Function ActualizaFechaUltimaValidacion(ByVal s As Date) As Integer
    Try
      Return ActualizaValorAppInfo("FechaUltimaValidacion", Encripta(s.ToShortDateString))
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Public Shared Function ActualizaPuerto(ByVal Puerto As String) As Integer
    Try
      Return ActualizaValorAppInfo("Puerto", Puerto)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Public Shared Function ActualizaSSL(ByVal ssl As Boolean) As Integer
    Try
      If ssl Then
        Return ActualizaValorAppInfo("ssl", "1")
      Else
        Return ActualizaValorAppInfo("ssl", "0")
      End If
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Public Shared Function ActualizaAsuntoEmail(ByVal AsuntoEmail As String) As Integer
    Try
      Return ActualizaValorAppInfo("AsuntoEmail", AsuntoEmail)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Public Shared Function ActualizaCuerpoEmail(ByVal CuerpoEmail As String) As Integer
    Try
      Return ActualizaValorAppInfo("CuerpoEmail", CuerpoEmail)
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  Public Shared Function ActualizaIVAPortes(ByVal IVAPortes As Decimal) As Integer
    Try
      Return ActualizaValorAppInfo("IVAPortes", CStr(IVAPortes))
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  ''' <summary>
  ''' Actualiza el valor para denomiar la UbicaciónTexto1
  ''' </summary>
  ''' <param name="Ubicacion1">Cadena de caracteres a utilizar como texto de la UbicaciónTexto1</param>
  ''' <returns>Un Integer que representa el número de filas afectadas</returns>
  ''' <remarks></remarks>
  Public Shared Function ActualizaUbicacion1(ByVal Ubicacion1 As String) As Integer
    Try
      Return ActualizaValorAppInfo("Ubicacion1", Ubicacion1)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  ''' <summary>
  ''' Actualiza el valor para denomiar la UbicaciónTexto2
  ''' </summary>
  ''' <param name="Ubicacion2">Cadena de caracteres a utilizar como texto de la UbicaciónTexto2</param>
  ''' <returns>Un Integer que representa el número de filas afectadas</returns>
  ''' <remarks></remarks>
  Public Shared Function ActualizaUbicacion2(ByVal Ubicacion2 As String) As Integer
    Try
      Return ActualizaValorAppInfo("Ubicacion2", Ubicacion2)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  ''' <summary>
  ''' Actualiza el valor para denomiar la UbicaciónTexto3
  ''' </summary>
  ''' <param name="Ubicacion3">Cadena de caracteres a utilizar como texto de la UbicaciónTexto3</param>
  ''' <returns>Un Integer que representa el número de filas afectadas</returns>
  ''' <remarks></remarks>
  Public Shared Function ActualizaUbicacion3(ByVal Ubicacion3 As String) As Integer
    Try
      Return ActualizaValorAppInfo("Ubicacion3", Ubicacion3)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  ''' <summary>
  ''' Actualiza el valor para denomiar la UbicaciónTexto4
  ''' </summary>
  ''' <param name="Ubicacion4">Cadena de caracteres a utilizar como texto de la UbicaciónTexto4</param>
  ''' <returns>Un Integer que representa el número de filas afectadas</returns>
  ''' <remarks></remarks>
  Public Shared Function ActualizaUbicacion4(ByVal Ubicacion4 As String) As Integer
    Try
      Return ActualizaValorAppInfo("Ubicacion4", Ubicacion4)
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  Public Shared Function ActualizaDigitosContabilidad(ByVal Valor As Int32) As Int32
    Try
      Return ActualizaValorAppInfo("DigitosContabilidad", Valor.ToString)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  ''' <summary>
  ''' Actualiza el valor para permitir o no Ventas con stock negativo
  ''' </summary>
  ''' <param name="Valor">Valor Boolean que indica si se permite o no, True lo permite y False,
  '''  en cualquier otro caso, lo deniega</param>
  ''' <returns>Un Integer que representa el número de filas afectadas</returns>
  ''' <remarks></remarks>
  Public Shared Function ActualizaPermitirStockNegativo(ByVal Valor As Boolean) As Int32
    Try
      If Valor Then
        Return ActualizaValorAppInfo("PermitirStockNegativo", "1")
      Else
        Return ActualizaValorAppInfo("PermitirStockNegativo", "0")
      End If
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  ''' <summary>
  ''' Actualiza el valor para usar o no el Precio de última Compra introducido en Compras
  ''' </summary>
  ''' <param name="Valor">Valor Boolean que indica si se usa o no el Precio de última Compra;
  ''' True lo usa y False, en cualquier otro caso, no lo hace</param>
  ''' <returns>Un Integer que representa el número de filas afectadas</returns>
  ''' <remarks></remarks>
  Public Shared Function ActualizaUsarPrecioUltimaCompra(ByVal Valor As Boolean) As Int32
    Try
      If Valor Then
        Return ActualizaValorAppInfo("UsarPrecioUltimaCompra", "1")
      Else
        Return ActualizaValorAppInfo("UsarPrecioUltimaCompra", "0")
      End If
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  ''' <summary>
  ''' Actualiza el valor para permitir o no la navegación por las Líneas de detalle de un documento
  ''' </summary>
  ''' <param name="Valor">Valor Boolean que indica si se permite o no la navegación;
  ''' True lo permite y False, en cualquier otro caso, no lo hace</param>
  ''' <returns>Un Integer que representa el número de filas afectadas</returns>
  ''' <remarks></remarks>
  Public Shared Function ActualizaNavegacionLineas(ByVal Valor As Boolean) As Int32
    Try
      If Valor Then
        Return ActualizaValorAppInfo("NavegacionLineas", "1")
      Else
        Return ActualizaValorAppInfo("NavegacionLineas", "0")
      End If
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Public Shared Function ActualizaTaxonomias(ByVal Valor As Boolean) As Int32
    Try
      If Valor Then
        Return ActualizaValorAppInfo("Taxonomias", "1")
      Else
        Return ActualizaValorAppInfo("Taxonomias", "0")
      End If
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Public Shared Function ActualizaMaxTaxonomias(ByVal Valor As Int32) As Int32
    Try
      Return ActualizaValorAppInfo("MaxTaxonomias", Valor.ToString)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  ''' <summary>
  ''' Actualiza el valor para hacer obligatorio o no la inserción de un Lote al Montar Artículos
  ''' </summary>
  ''' <param name="Valor">Valor Boolean que indica si se hace obligatorio o no, True lo hace obligatorio, 
  ''' y False, en cualquier otro caso, no hace obligatoria dicha inserción</param>
  ''' <returns>Un Integer que representa el número de filas afectadas</returns>
  ''' <remarks></remarks>
  Public Shared Function ActualizaLoteObligatorioMontaje(ByVal Valor As Boolean) As Int32
    Try
      If Valor Then
        Return ActualizaValorAppInfo("LoteObligatorioMontaje", "1")
      Else
        Return ActualizaValorAppInfo("LoteObligatorioMontaje", "0")
      End If
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  ''' <summary>
  ''' Actualiza el valor del tipo de cliente, si es ditribuidor o final
  ''' </summary>
  ''' <param name="Valor">Valor Integer que indica la opción elegida</param>
  ''' <returns>Un Integer que representa el número de filas afectadas</returns>
  ''' <remarks></remarks>
  Public Shared Function ActualizaTipoCliente(ByVal Valor As Integer) As Int32
    Try
      Return ActualizaValorAppInfo("TipoCliente", Valor.ToString)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  ''' <summary>
  ''' Actualiza el valor para expansión de Artículos
  ''' </summary>
  ''' <param name="Valor">Valor Boolean que indica si el usuario está o no de acuerdo con la expansión de artículos</param>
  ''' <returns>Un Integer que representa el número de filas afectadas</returns>
  ''' <remarks></remarks>
  Public Shared Function ActualizaExpArticulos(ByVal Valor As Boolean) As Int32
    Try
      If Valor Then
        Return ActualizaValorAppInfo("ExpArticulos", "1")
      Else
        Return ActualizaValorAppInfo("ExpArticulos", "0")
      End If
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  ''' <summary>
  ''' Actualiza el valor para expansión de las Familias
  ''' </summary>
  ''' <param name="Valor">Valor Boolean que indica si el usuario está o no de acuerdo con la expansión</param>
  ''' <returns>Un Integer que representa el número de filas afectadas</returns>
  ''' <remarks></remarks>
  Public Shared Function ActualizaExpFamilias(ByVal Valor As Boolean) As Int32
    Try
      If Valor Then
        Return ActualizaValorAppInfo("ExpFamilias", "1")
      Else
        Return ActualizaValorAppInfo("ExpFamilias", "0")
      End If
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  ''' <summary>
  ''' Actualiza el valor para expansión de Taxonomía
  ''' </summary>
  ''' <param name="Valor">Valor Boolean que indica si el usuario está o no de acuerdo con la expansión</param>
  ''' <returns>Un Integer que representa el número de filas afectadas</returns>
  ''' <remarks></remarks>
  Public Shared Function ActualizaExpTaxonomia(ByVal Valor As Boolean) As Int32
    Try
      If Valor Then
        Return ActualizaValorAppInfo("ExpTaxonomia", "1")
      Else
        Return ActualizaValorAppInfo("ExpTaxonomia", "0")
      End If
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  ''' <summary>
  ''' Actualiza el valor para expansión de Clientes
  ''' </summary>
  ''' <param name="Valor">Valor Boolean que indica si el usuario está o no de acuerdo con la expansión</param>
  ''' <returns>Un Integer que representa el número de filas afectadas</returns>
  ''' <remarks></remarks>
  Public Shared Function ActualizaExpClientes(ByVal Valor As Boolean) As Int32
    Try
      If Valor Then
        Return ActualizaValorAppInfo("ExpClientes", "1")
      Else
        Return ActualizaValorAppInfo("ExpClientes", "0")
      End If
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  ''' <summary>
  ''' Actualiza el valor para expansión de Proveedores
  ''' </summary>
  ''' <param name="Valor">Valor Boolean que indica si el usuario está o no de acuerdo con la expansión</param>
  ''' <returns>Un Integer que representa el número de filas afectadas</returns>
  ''' <remarks></remarks>
  Public Shared Function ActualizaExpProveedores(ByVal Valor As Boolean) As Int32
    Try
      If Valor Then
        Return ActualizaValorAppInfo("ExpProveedores", "1")
      Else
        Return ActualizaValorAppInfo("ExpProveedores", "0")
      End If
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  ''' <summary>
  ''' Actualiza el valor de la Familia a excluir de los Informes
  ''' </summary>
  ''' <param name="Valor">Valor Integer que representa el ID de la Familia a excluir</param>
  ''' <returns>Un Integer que representa el número de filas afectadas</returns>
  ''' <remarks></remarks>
  Public Shared Function ActualizaIDFamiliaExcluir(ByVal Valor As Int32) As Int32
    Try
      Return ActualizaValorAppInfo("IDFamiliaExcluir", CStr(Valor))
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  Public Shared Function ActualizaActualizarPreciosCosto(ByVal Valor As Boolean) As Int32
    Try
      If Valor Then
        Return ActualizaValorAppInfo("ActualizarPreciosCosto", "1")
      Else
        Return ActualizaValorAppInfo("ActualizarPreciosCosto", "0")
      End If
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Public Shared Function ActualizaActualizarDirecciones(ByVal Valor As Boolean) As Int32
    Try
      If Valor Then
        Return ActualizaValorAppInfo("ActualizarDirecciones", "1")
      Else
        Return ActualizaValorAppInfo("ActualizarDirecciones", "0")
      End If
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Public Shared Function ActualizaActualizarImporteSOLO_LISTADO(ByVal Valor As Boolean) As Int32
    Try
      If Valor Then
        Return ActualizaValorAppInfo("ActualizarImporteSOLO_LISTADO", "1")
      Else
        Return ActualizaValorAppInfo("ActualizarImporteSOLO_LISTADO", "0")
      End If
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Public Shared Function ActualizaActualizarImporteSOLO_LISTADO_General(ByVal Valor As Boolean) As Int32
    Try
      If Valor Then
        Return ActualizaValorAppInfo("ActualizarImporteSOLO_LISTADO_General", "1")
      Else
        Return ActualizaValorAppInfo("ActualizarImporteSOLO_LISTADO_General", "0")
      End If
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  Public Shared Function DameActualizarMandato() As Boolean
    Try
      If CType(DameValorAppInfo("ActualizarMandato"), Double) = 1 Then Return True Else Return False
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Public Shared Function ActualizaActualizarMandato(ByVal Valor As Boolean) As Int32
    Try
      If Valor Then
        Return ActualizaValorAppInfo("ActualizarMandato", "1")
      Else
        Return ActualizaValorAppInfo("ActualizarMandato", "0")
      End If
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  Public Shared Function ActualizaNumMesesLimite(ByVal NumMesesLimite As Integer) As Integer
    Try
      Return ActualizaValorAppInfo("NumMesesLimite", CStr(NumMesesLimite))
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Public Shared Function ActualizaNumDigitosDocumento(ByVal NumDigitosDocumento As Integer) As Integer
    Try
      Return ActualizaValorAppInfo("NumDigitosDocumento", CStr(NumDigitosDocumento))
    Catch ex As Exception
      Throw ex
    End Try
  End Function
#End Region

#Region " Contabilidad "

  Public Shared Function DameCuentasContables() As Comun.CuentasContables
    Dim Con As SqlClient.SqlConnection
    Dim Cmd As SqlClient.SqlCommand
    Dim RD As SqlClient.SqlDataReader
    Dim CuentasContables As Comun.CuentasContables

    Con = New SqlClient.SqlConnection(CadenaConexion)
    Try
      Cmd = New SqlClient.SqlCommand("SELECT Propiedad,value FROM AppInfo", Con)
      Con.Open()
      RD = Cmd.ExecuteReader()
      While RD.Read()
        Select Case RD.Item(0)
          Case "RetencionCompraCargo"
            CuentasContables.RetencionCompraCargo = CType(RD.Item(1), String)
          Case "RetencionCompraCargoDH"
            CuentasContables.RetencionCompraCargoDH = CType(RD.Item(1), String)
          Case "RetencionCompraAbono"
            CuentasContables.RetencionCompraAbono = CType(RD.Item(1), String)
          Case "RetencionCompraAbonoDH"
            CuentasContables.RetencionCompraAbonoDH = CType(RD.Item(1), String)

          Case "TotalFacturaCargo"
            CuentasContables.TotalFacturaCargo = CType(RD.Item(1), String)
          Case "TotalFacturaCargoDH"
            CuentasContables.TotalFacturaCargoDH = CType(RD.Item(1), String)
          Case "TotalFacturaAbono"
            CuentasContables.TotalFacturaAbono = CType(RD.Item(1), String)
          Case "TotalFacturaAbonoDH"
            CuentasContables.TotalFacturaAbonoDH = CType(RD.Item(1), String)

          Case "DtoPPagoCargo"
            CuentasContables.DtoPPagoCargo = CType(RD.Item(1), String)
          Case "DtoPPagoCargoDH"
            CuentasContables.DtoPPagoCargoDH = CType(RD.Item(1), String)
          Case "DtoPPagoAbono"
            CuentasContables.DtoPPagoAbono = CType(RD.Item(1), String)
          Case "DtoPPagoAbonoDH"
            CuentasContables.DtoPPagoAbonoDH = CType(RD.Item(1), String)

          Case "RecargoFCargo"
            CuentasContables.RecargoFCargo = CType(RD.Item(1), String)
          Case "RecargoFCargoDH"
            CuentasContables.RecargoFCargoDH = CType(RD.Item(1), String)
          Case "RecargoFAbono"
            CuentasContables.RecargoFAbono = CType(RD.Item(1), String)
          Case "RecargoFAbonoDH"
            CuentasContables.RecargoFAbonoDH = CType(RD.Item(1), String)

          Case "PortesCargo"
            CuentasContables.PortesCargo = CType(RD.Item(1), String)
          Case "PortesCargoDH"
            CuentasContables.PortesCargoDH = CType(RD.Item(1), String)
          Case "PortesAbono"
            CuentasContables.PortesAbono = CType(RD.Item(1), String)
          Case "PortesAbonoDH"
            CuentasContables.PortesAbonoDH = CType(RD.Item(1), String)

          Case "IVARepCargo"
            CuentasContables.IVARepCargo = CType(RD.Item(1), String)
          Case "IVARepCargoDH"
            CuentasContables.IVARepCargoDH = CType(RD.Item(1), String)
          Case "IVARepAbono"
            CuentasContables.IVARepAbono = CType(RD.Item(1), String)
          Case "IVARepAbonoDH"
            CuentasContables.IVARepAbonoDH = CType(RD.Item(1), String)

          Case "RecargoECargo"
            CuentasContables.RecargoECargo = CType(RD.Item(1), String)
          Case "RecargoECargoDH"
            CuentasContables.RecargoECargoDH = CType(RD.Item(1), String)
          Case "RecargoEAbono"
            CuentasContables.RecargoEAbono = CType(RD.Item(1), String)
          Case "RecargoEAbonoDH"
            CuentasContables.RecargoEAbonoDH = CType(RD.Item(1), String)

          Case "TotalFacturaCompraCargo"
            CuentasContables.TotalFacturaCompraCargo = CType(RD.Item(1), String)
          Case "TotalFacturaCompraCargoDH"
            CuentasContables.TotalFacturaCompraCargoDH = CType(RD.Item(1), String)
          Case "TotalFacturaCompraAbono"
            CuentasContables.TotalFacturaCompraAbono = CType(RD.Item(1), String)
          Case "TotalFacturaCompraAbonoDH"
            CuentasContables.TotalFacturaCompraAbonoDH = CType(RD.Item(1), String)

          Case "IVASopCompraCargo"
            CuentasContables.IVASopCompraCargo = CType(RD.Item(1), String)
          Case "IVASopCompraCargoDH"
            CuentasContables.IVASopCompraCargoDH = CType(RD.Item(1), String)
          Case "IVASopCompraAbono"
            CuentasContables.IVASopCompraAbono = CType(RD.Item(1), String)
          Case "IVASopCompraAbonoDH"
            CuentasContables.IVASopCompraAbonoDH = CType(RD.Item(1), String)

          Case "PortesCompraCargo"
            CuentasContables.PortesCompraCargo = CType(RD.Item(1), String)
          Case "PortesCompraCargoDH"
            CuentasContables.PortesCompraCargoDH = CType(RD.Item(1), String)
          Case "PortesCompraAbono"
            CuentasContables.PortesCompraAbono = CType(RD.Item(1), String)
          Case "PortesCompraAbonoDH"
            CuentasContables.PortesCompraAbonoDH = CType(RD.Item(1), String)

          Case "DtoPPagoCompraCargo"
            CuentasContables.DtoPPagoCompraCargo = CType(RD.Item(1), String)
          Case "DtoPPagoCompraCargoDH"
            CuentasContables.DtoPPagoCompraCargoDH = CType(RD.Item(1), String)
          Case "DtoPPagoCompraAbono"
            CuentasContables.DtoPPagoCompraAbono = CType(RD.Item(1), String)
          Case "DtoPPagoCompraAbonoDH"
            CuentasContables.DtoPPagoCompraAbonoDH = CType(RD.Item(1), String)

          Case "RecargoFCompraCargo"
            CuentasContables.RecargoFCompraCargo = CType(RD.Item(1), String)
          Case "RecargoFCompraCargoDH"
            CuentasContables.RecargoFCompraCargoDH = CType(RD.Item(1), String)
          Case "RecargoFCompraAbono"
            CuentasContables.RecargoFCompraAbono = CType(RD.Item(1), String)
          Case "RecargoFCompraAbonoDH"
            CuentasContables.RecargoFCompraAbonoDH = CType(RD.Item(1), String)

          Case "RecargoECompraCargo"
            CuentasContables.RecargoECompraCargo = CType(RD.Item(1), String)
          Case "RecargoECompraCargoDH"
            CuentasContables.RecargoECompraCargoDH = CType(RD.Item(1), String)
          Case "RecargoECompraAbono"
            CuentasContables.RecargoECompraAbono = CType(RD.Item(1), String)
          Case "RecargoECompraAbonoDH"
            CuentasContables.RecargoECompraAbonoDH = CType(RD.Item(1), String)

          Case "GastosBancarios"
            CuentasContables.GastosBancarios = CType(RD.Item(1), String)
          Case "GastosBancariosDH"
            CuentasContables.GastosBancariosDH = CType(RD.Item(1), String)
        End Select
      End While
      Return CuentasContables
    Catch ex As SqlClient.SqlException
      Throw ex
    Catch ex As Exception
      Throw ex
    Finally
      If Not IsNothing(RD) AndAlso Not RD.IsClosed Then RD.Close()
      If Con.State = ConnectionState.Open Then Con.Close()
    End Try
  End Function

  Public Shared Sub ActualizaCuentasContables(ByVal CuentasContables As CuentasContables)
    Try
      ActualizaRetencionCompraCargo(CuentasContables.RetencionCompraCargo)
      ActualizaRetencionCompraCargoDH(CuentasContables.RetencionCompraCargoDH)
      ActualizaRetencionCompraAbono(CuentasContables.RetencionCompraAbono)
      ActualizaRetencionCompraAbonoDH(CuentasContables.RetencionCompraAbonoDH)

      ActualizaTotalFacturaCargo(CuentasContables.TotalFacturaCargo)
      ActualizaTotalFacturaCargoDH(CuentasContables.TotalFacturaCargoDH)
      ActualizaTotalFacturaAbono(CuentasContables.TotalFacturaAbono)
      ActualizaTotalFacturaAbonoDH(CuentasContables.TotalFacturaAbonoDH)

      ActualizaDtoPPagoCargo(CuentasContables.DtoPPagoCargo)
      ActualizaDtoPPagoCargoDH(CuentasContables.DtoPPagoCargoDH)
      ActualizaDtoPPagoAbono(CuentasContables.DtoPPagoAbono)
      ActualizaDtoPPagoAbonoDH(CuentasContables.DtoPPagoAbonoDH)

      ActualizaRecargoFCargo(CuentasContables.RecargoFCargo)
      ActualizaRecargoFCargoDH(CuentasContables.RecargoFCargoDH)
      ActualizaRecargoFAbono(CuentasContables.RecargoFAbono)
      ActualizaRecargoFAbonoDH(CuentasContables.RecargoFAbonoDH)

      ActualizaPortesCargo(CuentasContables.PortesCargo)
      ActualizaPortesCargoDH(CuentasContables.PortesCargoDH)
      ActualizaPortesAbono(CuentasContables.PortesAbono)
      ActualizaPortesAbonoDH(CuentasContables.PortesAbonoDH)

      ActualizaIVARepCargo(CuentasContables.IVARepCargo)
      ActualizaIVARepCargoDH(CuentasContables.IVARepCargoDH)
      ActualizaIVARepAbono(CuentasContables.IVARepAbono)
      ActualizaIVARepAbonoDH(CuentasContables.IVARepAbonoDH)

      ActualizaRecargoECargo(CuentasContables.RecargoECargo)
      ActualizaRecargoECargoDH(CuentasContables.RecargoECargoDH)
      ActualizaRecargoEAbono(CuentasContables.RecargoEAbono)
      ActualizaRecargoEAbonoDH(CuentasContables.RecargoEAbonoDH)

      ActualizaTotalFacturaCompraCargo(CuentasContables.TotalFacturaCompraCargo)
      ActualizaTotalFacturaCompraCargoDH(CuentasContables.TotalFacturaCompraCargoDH)
      ActualizaTotalFacturaCompraAbono(CuentasContables.TotalFacturaCompraAbono)
      ActualizaTotalFacturaCompraAbonoDH(CuentasContables.TotalFacturaCompraAbonoDH)

      ActualizaIVASopCompraCargo(CuentasContables.IVASopCompraCargo)
      ActualizaIVASopCompraCargoDH(CuentasContables.IVASopCompraCargoDH)
      ActualizaIVASopCompraAbono(CuentasContables.IVASopCompraAbono)
      ActualizaIVASopCompraAbonoDH(CuentasContables.IVASopCompraAbonoDH)

      ActualizaPortesCompraCargo(CuentasContables.PortesCompraCargo)
      ActualizaPortesCompraCargoDH(CuentasContables.PortesCompraCargoDH)
      ActualizaPortesCompraAbono(CuentasContables.PortesCompraAbono)
      ActualizaPortesCompraAbonoDH(CuentasContables.PortesCompraAbonoDH)

      ActualizaDtoPPagoCompraCargo(CuentasContables.DtoPPagoCompraCargo)
      ActualizaDtoPPagoCompraCargoDH(CuentasContables.DtoPPagoCompraCargoDH)
      ActualizaDtoPPagoCompraAbono(CuentasContables.DtoPPagoCompraAbono)
      ActualizaDtoPPagoCompraAbonoDH(CuentasContables.DtoPPagoCompraAbonoDH)

      ActualizaRecargoFCompraCargo(CuentasContables.RecargoFCompraCargo)
      ActualizaRecargoFCompraCargoDH(CuentasContables.RecargoFCompraCargoDH)
      ActualizaRecargoFCompraAbono(CuentasContables.RecargoFCompraAbono)
      ActualizaRecargoFCompraAbonoDH(CuentasContables.RecargoFCompraAbonoDH)

      ActualizaRecargoECompraCargo(CuentasContables.RecargoECompraCargo)
      ActualizaRecargoECompraCargoDH(CuentasContables.RecargoECompraCargoDH)
      ActualizaRecargoECompraAbono(CuentasContables.RecargoECompraAbono)
      ActualizaRecargoECompraAbonoDH(CuentasContables.RecargoECompraAbonoDH)

      ActualizaGastosBancarios(CuentasContables.GastosBancarios)
      ActualizaGastosBancariosDH(CuentasContables.GastosBancariosDH)
    Catch ex As Exception
      Throw ex
    End Try
  End Sub
  Private Shared Function ActualizaRetencionCompraCargo(ByVal RetencionCompraCargo As String) As String
    Try
      Return ActualizaValorAppInfo("RetencionCompraCargo", RetencionCompraCargo)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Private Shared Function ActualizaRetencionCompraCargoDH(ByVal RetencionCompraCargoDH As String) As String
    Try
      Return ActualizaValorAppInfo("RetencionCompraCargoDH", RetencionCompraCargoDH)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Private Shared Function ActualizaRetencionCompraAbono(ByVal RetencionCompraAbono As String) As String
    Try
      Return ActualizaValorAppInfo("RetencionCompraAbono", RetencionCompraAbono)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Private Shared Function ActualizaRetencionCompraAbonoDH(ByVal RetencionCompraAbonoDH As String) As String
    Try
      Return ActualizaValorAppInfo("RetencionCompraAbonoDH", RetencionCompraAbonoDH)
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  Private Shared Function ActualizaTotalFacturaCargo(ByVal TotalFacturaCargo As String) As String
    Try
      Return ActualizaValorAppInfo("TotalFacturaCargo", TotalFacturaCargo)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Private Shared Function ActualizaTotalFacturaCargoDH(ByVal TotalFacturaCargoDH As String) As String
    Try
      Return ActualizaValorAppInfo("TotalFacturaCargoDH", TotalFacturaCargoDH)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Private Shared Function ActualizaTotalFacturaAbono(ByVal TotalFacturaAbono As String) As String
    Try
      Return ActualizaValorAppInfo("TotalFacturaAbono", TotalFacturaAbono)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Private Shared Function ActualizaTotalFacturaAbonoDH(ByVal TotalFacturaAbonoDH As String) As String
    Try
      Return ActualizaValorAppInfo("TotalFacturaAbonoDH", TotalFacturaAbonoDH)
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  Private Shared Function ActualizaDtoPPagoCargo(ByVal DtoPPagoCargo As String) As String
    Try
      Return ActualizaValorAppInfo("DtoPPagoCargo", DtoPPagoCargo)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Private Shared Function ActualizaDtoPPagoCargoDH(ByVal DtoPPagoCargoDH As String) As String
    Try
      Return ActualizaValorAppInfo("DtoPPagoCargoDH", DtoPPagoCargoDH)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Private Shared Function ActualizaDtoPPagoAbono(ByVal DtoPPagoAbono As String) As String
    Try
      Return ActualizaValorAppInfo("DtoPPagoAbono", DtoPPagoAbono)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Private Shared Function ActualizaDtoPPagoAbonoDH(ByVal DtoPPagoAbonoDH As String) As String
    Try
      Return ActualizaValorAppInfo("DtoPPagoAbonoDH", DtoPPagoAbonoDH)
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  Private Shared Function ActualizaRecargoFCargo(ByVal RecargoFCargo As String) As String
    Try
      Return ActualizaValorAppInfo("RecargoFCargo", RecargoFCargo)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Private Shared Function ActualizaRecargoFCargoDH(ByVal RecargoFCargoDH As String) As String
    Try
      Return ActualizaValorAppInfo("RecargoFCargoDH", RecargoFCargoDH)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Private Shared Function ActualizaRecargoFAbono(ByVal RecargoFAbono As String) As String
    Try
      Return ActualizaValorAppInfo("RecargoFAbono", RecargoFAbono)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Private Shared Function ActualizaRecargoFAbonoDH(ByVal RecargoFAbonoDH As String) As String
    Try
      Return ActualizaValorAppInfo("RecargoFAbonoDH", RecargoFAbonoDH)
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  Private Shared Function ActualizaPortesCargo(ByVal PortesCargo As String) As String
    Try
      Return ActualizaValorAppInfo("PortesCargo", PortesCargo)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Private Shared Function ActualizaPortesCargoDH(ByVal PortesCargoDH As String) As String
    Try
      Return ActualizaValorAppInfo("PortesCargoDH", PortesCargoDH)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Private Shared Function ActualizaPortesAbono(ByVal PortesAbono As String) As String
    Try
      Return ActualizaValorAppInfo("PortesAbono", PortesAbono)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Private Shared Function ActualizaPortesAbonoDH(ByVal PortesAbonoDH As String) As String
    Try
      Return ActualizaValorAppInfo("PortesAbonoDH", PortesAbonoDH)
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  Private Shared Function ActualizaIVARepCargo(ByVal IVARepCargo As String) As String
    Try
      Return ActualizaValorAppInfo("IVARepCargo", IVARepCargo)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Private Shared Function ActualizaIVARepCargoDH(ByVal IVARepCargoDH As String) As String
    Try
      Return ActualizaValorAppInfo("IVARepCargoDH", IVARepCargoDH)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Private Shared Function ActualizaIVARepAbono(ByVal IVARepAbono As String) As String
    Try
      Return ActualizaValorAppInfo("IVARepAbono", IVARepAbono)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Private Shared Function ActualizaIVARepAbonoDH(ByVal IVARepAbonoDH As String) As String
    Try
      Return ActualizaValorAppInfo("IVARepAbonoDH", IVARepAbonoDH)
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  Private Shared Function ActualizaRecargoECargo(ByVal RecargoECargo As String) As String
    Try
      Return ActualizaValorAppInfo("RecargoECargo", RecargoECargo)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Private Shared Function ActualizaRecargoECargoDH(ByVal RecargoECargoDH As String) As String
    Try
      Return ActualizaValorAppInfo("RecargoECargoDH", RecargoECargoDH)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Private Shared Function ActualizaRecargoEAbono(ByVal RecargoEAbono As String) As String
    Try
      Return ActualizaValorAppInfo("RecargoEAbono", RecargoEAbono)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Private Shared Function ActualizaRecargoEAbonoDH(ByVal RecargoEAbonoDH As String) As String
    Try
      Return ActualizaValorAppInfo("RecargoEAbonoDH", RecargoEAbonoDH)
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  Private Shared Function ActualizaTotalFacturaCompraCargo(ByVal TotalFacturaCompraCargo As String) As String
    Try
      Return ActualizaValorAppInfo("TotalFacturaCompraCargo", TotalFacturaCompraCargo)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Private Shared Function ActualizaTotalFacturaCompraCargoDH(ByVal TotalFacturaCompraCargoDH As String) As String
    Try
      Return ActualizaValorAppInfo("TotalFacturaCompraCargoDH", TotalFacturaCompraCargoDH)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Private Shared Function ActualizaTotalFacturaCompraAbono(ByVal TotalFacturaCompraAbono As String) As String
    Try
      Return ActualizaValorAppInfo("TotalFacturaCompraAbono", TotalFacturaCompraAbono)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Private Shared Function ActualizaTotalFacturaCompraAbonoDH(ByVal TotalFacturaCompraAbonoDH As String) As String
    Try
      Return ActualizaValorAppInfo("TotalFacturaCompraAbonoDH", TotalFacturaCompraAbonoDH)
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  Private Shared Function ActualizaIVASopCompraCargo(ByVal IVASopCompraCargo As String) As String
    Try
      Return ActualizaValorAppInfo("IVASopCompraCargo", IVASopCompraCargo)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Private Shared Function ActualizaIVASopCompraCargoDH(ByVal IVASopCompraCargoDH As String) As String
    Try
      Return ActualizaValorAppInfo("IVASopCompraCargoDH", IVASopCompraCargoDH)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Private Shared Function ActualizaIVASopCompraAbono(ByVal IVASopCompraAbono As String) As String
    Try
      Return ActualizaValorAppInfo("IVASopCompraAbono", IVASopCompraAbono)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Private Shared Function ActualizaIVASopCompraAbonoDH(ByVal IVASopCompraAbonoDH As String) As String
    Try
      Return ActualizaValorAppInfo("IVASopCompraAbonoDH", IVASopCompraAbonoDH)
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  Private Shared Function ActualizaPortesCompraCargo(ByVal PortesCompraCargo As String) As String
    Try
      Return ActualizaValorAppInfo("PortesCompraCargo", PortesCompraCargo)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Private Shared Function ActualizaPortesCompraCargoDH(ByVal PortesCompraCargoDH As String) As String
    Try
      Return ActualizaValorAppInfo("PortesCompraCargoDH", PortesCompraCargoDH)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Private Shared Function ActualizaPortesCompraAbono(ByVal PortesCompraAbono As String) As String
    Try
      Return ActualizaValorAppInfo("PortesCompraAbono", PortesCompraAbono)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Private Shared Function ActualizaPortesCompraAbonoDH(ByVal PortesCompraAbonoDH As String) As String
    Try
      Return ActualizaValorAppInfo("PortesCompraAbonoDH", PortesCompraAbonoDH)
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  Private Shared Function ActualizaDtoPPagoCompraCargo(ByVal DtoPPagoCompraCargo As String) As String
    Try
      Return ActualizaValorAppInfo("DtoPPagoCompraCargo", DtoPPagoCompraCargo)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Private Shared Function ActualizaDtoPPagoCompraCargoDH(ByVal DtoPPagoCompraCargoDH As String) As String
    Try
      Return ActualizaValorAppInfo("DtoPPagoCompraCargoDH", DtoPPagoCompraCargoDH)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Private Shared Function ActualizaDtoPPagoCompraAbono(ByVal DtoPPagoCompraAbono As String) As String
    Try
      Return ActualizaValorAppInfo("DtoPPagoCompraAbono", DtoPPagoCompraAbono)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Private Shared Function ActualizaDtoPPagoCompraAbonoDH(ByVal DtoPPagoCompraAbonoDH As String) As String
    Try
      Return ActualizaValorAppInfo("DtoPPagoCompraAbonoDH", DtoPPagoCompraAbonoDH)
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  Private Shared Function ActualizaRecargoFCompraCargo(ByVal RecargoFCompraCargo As String) As String
    Try
      Return ActualizaValorAppInfo("RecargoFCompraCargo", RecargoFCompraCargo)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Private Shared Function ActualizaRecargoFCompraCargoDH(ByVal RecargoFCompraCargoDH As String) As String
    Try
      Return ActualizaValorAppInfo("RecargoFCompraCargoDH", RecargoFCompraCargoDH)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Private Shared Function ActualizaRecargoFCompraAbono(ByVal RecargoFCompraAbono As String) As String
    Try
      Return ActualizaValorAppInfo("RecargoFCompraAbono", RecargoFCompraAbono)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Private Shared Function ActualizaRecargoFCompraAbonoDH(ByVal RecargoFCompraAbonoDH As String) As String
    Try
      Return ActualizaValorAppInfo("RecargoFCompraAbonoDH", RecargoFCompraAbonoDH)
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  Private Shared Function ActualizaRecargoECompraCargo(ByVal RecargoECompraCargo As String) As String
    Try
      Return ActualizaValorAppInfo("RecargoECompraCargo", RecargoECompraCargo)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Private Shared Function ActualizaRecargoECompraCargoDH(ByVal RecargoECompraCargoDH As String) As String
    Try
      Return ActualizaValorAppInfo("RecargoECompraCargoDH", RecargoECompraCargoDH)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Private Shared Function ActualizaRecargoECompraAbono(ByVal RecargoECompraAbono As String) As String
    Try
      Return ActualizaValorAppInfo("RecargoECompraAbono", RecargoECompraAbono)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Private Shared Function ActualizaRecargoECompraAbonoDH(ByVal RecargoECompraAbonoDH As String) As String
    Try
      Return ActualizaValorAppInfo("RecargoECompraAbonoDH", RecargoECompraAbonoDH)
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  Private Shared Function ActualizaGastosBancarios(ByVal GastosBancarios As String) As String
    Try
      Return ActualizaValorAppInfo("GastosBancarios", GastosBancarios)
    Catch ex As Exception
      Throw ex
    End Try
  End Function
  Private Shared Function ActualizaGastosBancariosDH(ByVal GastosBancariosDH As String) As String
    Try
      Return ActualizaValorAppInfo("GastosBancariosDH", GastosBancariosDH)
    Catch ex As Exception
      Throw ex
    End Try
  End Function

#End Region

  Public Shared Function EliminaCaracteresRaros(ByVal Texto As String) As String
    Try
      Texto = Texto.Replace(" ", "").Replace("/", "").Replace("-", "").Replace("?", "").Replace(":", "").Replace("(", "").Replace(")", "").Replace(".", "").Replace(",", "").Replace("'", "").Replace("+", "").Replace("'", "").Replace("&", "").ToUpper()
      Return Trim(Texto)
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  Public Shared Function DameBIC(ByVal Cuenta As String) As String
    Try
      If Cuenta.Length >= 4 Then Return BRANOTRA.BaseDatos.ConsultaDevuelveValor("SELECT BIC FROM BIC WHERE Entidad='" & Cuenta.Substring(0, 4).Replace("'", "''") & "'", BRANOTRA.BaseDatos.TipoValor.Texto, Comun.CadenaConexion) Else Return String.Empty
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  Public Shared Function DameFechaLimiteBusquedas(ByVal Meses As Int32) As Date
    Try
      Return CStr(Today.AddMonths(Meses * -1)) & " 23:59:59"
    Catch ex As Exception
      Throw ex
    End Try
  End Function

  Public Shared Sub NAR(ByVal o As Object)
    Try
      System.Runtime.InteropServices.Marshal.ReleaseComObject(o)
    Catch
    Finally
      o = Nothing
    End Try
  End Sub

  Public Structure CuentasContables
    Public RetencionCompraCargo As String
    Public RetencionCompraCargoDH As String
    Public RetencionCompraAbono As String
    Public RetencionCompraAbonoDH As String
    Public TotalFacturaCargo As String
    Public TotalFacturaCargoDH As String
    Public TotalFacturaAbono As String
    Public TotalFacturaAbonoDH As String
    Public DtoPPagoCargo As String
    Public DtoPPagoCargoDH As String
    Public DtoPPagoAbono As String
    Public DtoPPagoAbonoDH As String
    Public RecargoFCargo As String
    Public RecargoFCargoDH As String
    Public RecargoFAbono As String
    Public RecargoFAbonoDH As String
    Public PortesCargo As String
    Public PortesCargoDH As String
    Public PortesAbono As String
    Public PortesAbonoDH As String
    Public IVARepCargo As String
    Public IVARepCargoDH As String
    Public IVARepAbono As String
    Public IVARepAbonoDH As String
    Public RecargoECargo As String
    Public RecargoECargoDH As String
    Public RecargoEAbono As String
    Public RecargoEAbonoDH As String
    Public TotalFacturaCompraCargo As String
    Public TotalFacturaCompraCargoDH As String
    Public TotalFacturaCompraAbono As String
    Public TotalFacturaCompraAbonoDH As String
    Public IVASopCompraCargo As String
    Public IVASopCompraCargoDH As String
    Public IVASopCompraAbono As String
    Public IVASopCompraAbonoDH As String
    Public PortesCompraCargo As String
    Public PortesCompraCargoDH As String
    Public PortesCompraAbono As String
    Public PortesCompraAbonoDH As String
    Public DtoPPagoCompraCargo As String
    Public DtoPPagoCompraCargoDH As String
    Public DtoPPagoCompraAbono As String
    Public DtoPPagoCompraAbonoDH As String
    Public RecargoFCompraCargo As String
    Public RecargoFCompraCargoDH As String
    Public RecargoFCompraAbono As String
    Public RecargoFCompraAbonoDH As String
    Public RecargoECompraCargo As String
    Public RecargoECompraCargoDH As String
    Public RecargoECompraAbono As String
    Public RecargoECompraAbonoDH As String
    Public GastosBancarios As String
    Public GastosBancariosDH As String
  End Structure

  Public Enum TipoValor As Integer
    ID = 0
    Entero = 1
    Texto = 2
    Fecha = 3
    NumDecimal = 4
    Booleano = 5
  End Enum
End Class
