''' <summary>
''' Holds the user-facing Spanish message texts as constants and builds the few messages that need a
''' value inserted. The constants are fixed at compile time, so they can be joined with each other
''' or with runtime text. The shared functions join their argument into a fixed sentence and return
''' it.
''' </summary>
Public Class Mensajes

#Region "Constantes"

    Public Const TituloExcepcionNoControlada As String = "ElvaZa"
    Public Const GrabacionCorrecta As String = "Grabación Realizada Correctamente."
    Public Const DeseaGuardar As String = "Existen cambios sin actualizar en la BD. ¿Desea guardar antes de salir?"
    Public Const ProcesoCompleto As String = "Proceso realizado correctamente."
    ''' <summary>
    ''' vbCrLf puts the hint to check the results grid on its own line when the text is shown in a
    ''' message box.
    ''' </summary>
    Public Const ProcesoInterrumpidoPorUsuario As String = "Proceso interrumpido por el usuario." & vbCrLf & _
                                        "Revise la rejilla de resultados para comprobar el proceso."
    Public Const DeseaPerderCambios As String = "Los datos en pantalla se limpiarán. ¿Desea continuar?"
    Public Const InfraccionConcurrencia As String = "Los datos en pantalla han sido modificados por otro usuario, o por otro proceso." & vbCrLf & " ¿Desea volver a cargar los datos?"
    Public Const ValorDebeSerUnico As String = "Ya existe un elemento con el mismo valor."

    Public Const FormatoIncorrecto As String = "Formato Incorrecto."
    Public Const ValorObligatorio As String = "Valor Obligatorio."
    Public Const ValorNumerico As String = "Valor debe ser Numérico."
    Public Const ValoresDistintos As String = "Los valores deben ser Distintos."
    Public Const CadenaConexionErronea As String = "La cadena de conexión es incorrecta. Se procederá a configurarla de nuevo."

    Public Const StockNegativo As String = "El Stock no puede ser negativo."
    Public Const UsuarioPasswordIncorrecto As String = "Usuario o Password Incorrecto."
    Public Const UsuarioPasswordIncorrectoIntranet As String = "Usuario o Password de la Intranet Incorrecto."
    Public Const AgrupacionConPrecio As String = "No es posible asignar un Precio a una agrupación de elementos, como una Familia o una Zona de Ventas."
    Public Const PrecioAcumulable As String = "No es posible marcar una Tarifa de Precio como Acumulable."
    Public Const UsuarioSinPermiso As String = "El usuario actual no tiene permisos para cargar la pantalla solicitada."
    Public Const ConfirmacionPassword As String = "El Password y la Confirmación deben ser iguales."
    Public Const InformeSinDatos As String = "No hay datos para mostrar en el informe."
    Public Const ErrorCargaInforme As String = "Se ha producido un error al cargar el Fichero del Informe."

    Public Const NoEsPosibleCambioCliente As String = "No es posible cambiar el Cliente, mientras tenga lineas asociadas a otro documento."
    Public Const NoEsPosibleCambioProveedor As String = "No es posible cambiar el Proveedor, mientras tenga lineas asociadas a otro documento."
    Public Const NoEsPosibleCambioArticulo As String = "No es posible cambiar el Artículo, mientras la linea este asociada a otro documento."
    Public Const NoEsPosibleEliminarElemento As String = "No es posible eliminar el elemento seleccionado. Existen dependencias en la Base de Datos."
    Public Const NecesarioCerrarFormularios As String = "No es posible realizar esta operación mientras haya formularios abiertos."
    Public Const NecesarioReiniciarAplicacion As String = "Es necesario reiniciar la aplicación para que los cambios tengan efecto."
    ''' <summary>
    ''' The second line tells the user to check the invoice counter on the Empresas screen, because
    ''' a repeated number comes from that counter.
    ''' </summary>
    Public Const ErrorNumeroFacturaRepetido As String = "El Número de Factura introducido ya existe en la Base de Datos." & vbCrLf & "Asegúrese de que el contador de Facturas de la pantalla Empresas, apunta a un número que no haya sido utilizado previamente."
    Public Const HojaCargaAlbaranada As String = "La Hoja de Carga seleccionada, ya ha sido Albaranada anteriormente."
    Public Const AlbaranFacturado As String = "El Albaran seleccionado ya se encuentra Facturado."
    Public Const RemesaEnviada As String = "No es posible Modificar o Eliminar una remesa ya enviada al Banco."
    ''' <summary>
    ''' Starts with a line break so it reads as a closing line when appended to another error text.
    ''' </summary>
    Public Const ErrorRemesando As String = vbCrLf & "La Remesa no se enviará."
    Public Const EFECTOSIMPAGADOS As String = "ESTE CLIENTE TIENE EFECTOS IMPAGADOS !!"

    Public Const CuentaBancariaErronea As String = "La cuenta bancaria introducida es erronea."
    Public Const CuentaBancariaCorrecta As String = "La cuenta bancaria introducida es correcta."
    ''' <summary>
    ''' Each ConCambios variant reports that a correction was made, followed on a new line by the
    ''' same confirmation as its plain correct message.
    ''' </summary>
    Public Const CtaBancariaCorrectaConCambios As String = "Se ha corregido la cuenta bancaria." & vbCrLf & "Cuenta Bancaria Correcta."

    'Constantes de los Email
    Public Const ErrorEnvioEmail As String = "No será posible enviar el E-mail."
    Public Const EmailIncorrecto As String = "El Email no es válido."
    'Constantes del IBAN y del BIC
    Public Const CodigoIBANCorrecto As String = "Código IBAN Correcto."
    Public Const CodigoIBANCorrectoConCambios As String = "Se ha corregido el código IBAN." & vbCrLf & "Código IBAN Correcto."
    Public Const CodigoIBANIncorrecto As String = "Código IBAN Incorrecto."
    Public Const CodigoBICCorrecto As String = "Código BIC Correcto."
    Public Const CodigoBICCorrectoConCambios As String = "Se ha corregido el código BIC." & vbCrLf & "Código BIC Correcto."
    Public Const CodigoBICIncorrecto As String = "Código BIC Incorrecto."

    Public Const ToolTipBusquedaCompleta As String = "Pulse aquí para buscar sobre todo el histórico, sin límite de meses."
    Public Const ToolTipBusquedaCompletaArticulos As String = "Pulse aquí para buscar sobre todos los artículos, incluyendo los obsoletos."

#End Region

#Region "Funciones"

    ''' <summary>
    ''' Trim removes leading and trailing spaces from the field name, so " Nombre " gives "Campo
    ''' Nombre obligatorio.". VB's Trim returns an empty string for Nothing, which gives "Campo
    ''' obligatorio." with two spaces.
    ''' </summary>
    Public Shared Function CampoObligatorio(ByVal Campo As String) As String
        Try
            Return "Campo " & Trim(Campo) & " obligatorio."
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Veces is inserted as given, so the caller formats the count: "3" gives "Este valor se
    ''' encuentra repetido 3 veces en la Base de Datos.".
    ''' </summary>
    Public Shared Function ValorRepetido(ByVal Veces As String) As String
        Try
            Return "Este valor se encuentra repetido " & Veces & " veces en la Base de Datos."
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' The Integer is converted to text in place, so 50 gives "Longitud máxima de 50 carácteres.".
    ''' </summary>
    Public Shared Function ValidatingErrorMaxLenght(ByVal MaxLenght As Integer) As String
        Try
            Return "Longitud máxima de " & MaxLenght & " carácteres."
        Catch ex As Exception
            Throw ex
        End Try
    End Function


    ''' <summary>
    ''' Precio and Dto are converted to text using the current culture and keep their Decimal scale,
    ''' so 12.50 and 10 give "Precio: 12,50" and "Dto.: 10%" under a Spanish culture. The text ends
    ''' with a question asking whether to change the tariff, after a blank line.
    ''' </summary>
    Public Shared Function CambioDeTarifa(ByVal Precio As Decimal, ByVal Dto As Decimal) As String
        Try
            Return "La Tarifa correspondiente para esa Cantidad es:" & vbCrLf & "Precio: " & Precio & vbCrLf & _
                "Dto.: " & Dto & "%" & vbCrLf & vbCrLf & "¿Desea cambiarla?"
        Catch ex As Exception
            Throw ex
        End Try
    End Function

#End Region

End Class
