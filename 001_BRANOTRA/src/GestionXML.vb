Imports System.xml

Public Class GestionXML
    '*******************************************************
    '* Estructuras publicas
    '*******************************************************
    ''' <summary>
    ''' Estructura para leer o escribir nodos XML (Nombre y Valor)
    ''' </summary>
    Public Structure Nodo
        ''' <summary>
        ''' Nombre must be a valid XML element name since it is used as the tag.
        ''' </summary>
        Dim Nombre As String
        Dim Valor As String
    End Structure
    '*******************************************************
    '* Metodos publicos
    '*******************************************************
    ''' <summary>
    ''' Comprueba la existencia del archivo. Si esta no existe, lo crea, 
    ''' grabando los nodos que pasan por argumento
    ''' </summary>
    ''' <param name="RutaInstalacion">Directorio del archivo XML</param>
    ''' <param name="ArchivoConfiguracion">Path completo del archivo XML de configuracion</param>
    ''' <param name="NodoRaiz">Nombre del nodo raiz en el archivo XML</param>
    ''' <param name="CamposXML">Array de campos nombre/valor que van a ser guardados en el archivo XML de configuracion si este no existe</param>
    Public Shared Function Creacion(ByVal RutaInstalacion As String, _
                                    ByVal ArchivoConfiguracion As String, _
                                    ByVal NodoRaiz As String, _
                                    ByVal CamposXML As ArrayList) As Boolean
        ' The file path is RutaInstalacion and ArchivoConfiguracion joined with IO.Path.Combine, so
        ' the directory may be given with or without a trailing separator.
        Try
            '*** Si la ruta de instalacion que pasan por argumento no existe...
            If Not Trim(RutaInstalacion) = String.Empty AndAlso Not IO.Directory.Exists(RutaInstalacion) Then
                '*** ... se crea el directorio
                IO.Directory.CreateDirectory(RutaInstalacion)
            End If
            '*** Si el archivo xml de configuracion de soportes no existe, se crea (desde cero)
            If IO.File.Exists(IO.Path.Combine(RutaInstalacion, ArchivoConfiguracion)) = False Then
                Dim XMLDoc As New XmlDocument
                Dim XMLNode As XmlNode
                Dim XMLElement As XmlElement
                Dim i As Integer
                '*** Creacion del nodo XML
                XMLNode = XMLDoc.CreateXmlDeclaration("1.0", "utf-8", Nothing)
                XMLDoc.AppendChild(XMLNode)
                '*** Creacion del nodo raiz
                XMLElement = XMLDoc.CreateElement(NodoRaiz)
                XMLDoc.AppendChild(XMLElement)
                '*** Creacion de los subnodos
                For i = 0 To CamposXML.Count - 1
                    ' Each CamposXML item must be a Nodo and its Nombre a valid XML name, or the
                    ' cast or CreateElement throws. An empty list writes a root with no children.
                    XMLNode = XMLDoc.CreateElement(CType(CamposXML(i), GestionXML.Nodo).Nombre)
                    XMLNode.InnerText = CType(CamposXML(i), GestionXML.Nodo).Valor
                    XMLElement.AppendChild(XMLNode)
                Next i
                '*** Guardo los cambios en el archivo
                XMLDoc.Save(IO.Path.Combine(RutaInstalacion, ArchivoConfiguracion))
                '*** Mensaje de confirmacion
                Return True
            Else
                Dim huboCambios As Boolean = False
                Dim XMLDoc As New XmlDocument
                ' With no resolver, Load does not fetch external resources such as DTDs that the
                ' file refers to.
                XMLDoc.XmlResolver = Nothing
                XMLDoc.Load(IO.Path.Combine(RutaInstalacion, ArchivoConfiguracion))
                If Not IsNothing(XMLDoc) Then
                    '*** Compruebo que exista el nodo raiz
                    Dim XMLElement As XmlElement = XMLDoc.Item(NodoRaiz)
                    If Not IsNothing(XMLElement) Then
                        '*** Compruebo que existan todos los nodos
                        Dim XMLNode As XmlNode
                        For i As Integer = 0 To CamposXML.Count - 1
                            ' Item returns the first child element with that name; existing values
                            ' are kept and only missing fields get their default value.
                            XMLNode = XMLElement.Item(CType(CamposXML(i), GestionXML.Nodo).Nombre)
                            If IsNothing(XMLNode) Then
                                XMLNode = XMLDoc.CreateElement(CType(CamposXML(i), GestionXML.Nodo).Nombre)
                                XMLNode.InnerText = CType(CamposXML(i), GestionXML.Nodo).Valor
                                XMLElement.AppendChild(XMLNode)
                                huboCambios = True
                            End If
                        Next i
                        '*** Compruebo que no hay nodos sobrantes
                        For i As Integer = XMLElement.ChildNodes.Count - 1 To 0 Step -1
                            XMLNode = XMLElement.ChildNodes(i)
                            ' Every child whose trimmed name is not in CamposXML is removed, and
                            ' comments or text nodes count too, since their names are "#comment"
                            ' or "#text".
                            If ExisteNodoEnCamposXML(CamposXML, XMLNode) = False Then
                                XMLElement.RemoveChild(XMLNode)
                                huboCambios = True
                            End If
                        Next i
                    End If
                End If
                '*** Comprueba si hubo cambios en el archivo. Si los hubo guarda el archivo
                If huboCambios = True Then
                    XMLDoc.Save(IO.Path.Combine(RutaInstalacion, ArchivoConfiguracion))
                    Return True
                Else
                    Return False
                End If
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Retorna la estructura de pares clave/valor de los nodos hoja del archivo xml
    ''' </summary>
    Public Shared Function DameValores(ByVal RutaInstalacion As String, _
                                       ByVal ArchivoConfiguracion As String, _
                                       ByVal NodoRaiz As String) As ArrayList
        Try
            Dim ValoresRet As New ArrayList
            If IO.File.Exists(RutaInstalacion & "\" & ArchivoConfiguracion) = True Then
                Dim XMLDoc As New XmlDocument
                XMLDoc.XmlResolver = Nothing
                XMLDoc.Load(RutaInstalacion & "\" & ArchivoConfiguracion)
                If Not IsNothing(XMLDoc) Then
                    '*** Carga el nodo raiz
                    Dim XMLElement As XmlElement = XMLDoc.Item(NodoRaiz)
                    If Not IsNothing(XMLElement) Then
                        '*** Guarda los valores de los nodos hoja
                        Dim XMLNode As XmlNode
                        ' Nodo is a structure, so each Add stores a boxed copy and reusing Item on
                        ' the next pass leaves earlier entries unchanged.
                        Dim Item As GestionXML.Nodo
                        ' Every child node is returned, including comments as "#comment", with
                        ' names and values trimmed; a missing file or root gives an empty list.
                        For i As Integer = 0 To XMLElement.ChildNodes.Count - 1
                            XMLNode = XMLElement.ChildNodes(i)
                            Item.Nombre = Trim(XMLNode.Name)
                            Item.Valor = Trim(XMLNode.InnerText)
                            ValoresRet.Add(Item)
                        Next i
                    End If
                End If
            End If
            Return ValoresRet
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Cambia el valor de un nodo de pareja clave/valor del archivo xml de configuracion
    ''' </summary>
    ''' <param name="RutaInstalacion">Ruta completa del archivo XML de configuracion</param>
    ''' <param name="ArchivoConfiguracion">Path completo del archivo XML de configuracion</param>
    ''' <param name="NodoRaiz">Nombre del nodo raiz en el archivo XML</param>
    ''' <param name="Valores">ArrayList con nodos nombre/valor del archivo XML de configuracion a actualizar</param>
    Public Shared Sub AsignaValores(ByVal RutaInstalacion As String, _
                                    ByVal ArchivoConfiguracion As String, _
                                    ByVal NodoRaiz As String, _
                                    ByVal Valores As ArrayList)
        Try
            '*** Si el archivo xml de configuracion existe lo procesa
            If IO.File.Exists(RutaInstalacion & "\" & ArchivoConfiguracion) = True Then
                Dim XMLDoc As New XmlDocument
                XMLDoc.XmlResolver = Nothing
                XMLDoc.Load(RutaInstalacion & "\" & ArchivoConfiguracion)
                If Not IsNothing(XMLDoc) Then
                    '*** Carga el nodo raiz
                    Dim XMLElement As XmlElement = XMLDoc.Item(NodoRaiz)
                    If Not IsNothing(XMLElement) Then
                        Dim XMLNode As XmlNode
                        '*** Carga el subnodo a escribir y le cambia el valor
                        For i As Integer = 0 To Valores.Count - 1
                            ' Names and values are trimmed here. The first unknown name throws
                            ' before the Save below, so nothing is written and earlier values stay
                            ' changed only in memory.
                            XMLNode = XMLElement.Item(Trim(CType(Valores(i), GestionXML.Nodo).Nombre))
                            If Not IsNothing(XMLNode) Then
                                XMLNode.InnerText = Trim(CType(Valores(i), GestionXML.Nodo).Valor)
                            Else
                                Throw New Exception("Campo '" & Trim(CType(Valores(i), GestionXML.Nodo).Nombre) & "' no encontrado en el archivo de configuracion." & vbCrLf & "Imposible asignar valor.")
                            End If
                        Next i
                        '*** Guardo los cambios en el archivo
                        XMLDoc.Save(RutaInstalacion & "\" & ArchivoConfiguracion)
                    End If
                End If
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Retorna el valor de un nodo del archivo xml de configuracion
    ''' </summary>
    ''' <param name="RutaInstalacion">Ruta completa del archivo XML de configuracion</param>
    ''' <param name="ArchivoConfiguracion">Path completo del archivo XML de configuracion</param>
    ''' <param name="NodoRaiz">Nombre del nodo raiz en el archivo XML</param>
    Public Shared Function DameValorNodo(ByVal RutaInstalacion As String, _
                                           ByVal ArchivoConfiguracion As String, _
                                           ByVal NodoRaiz As String, _
                                           ByVal Campo As String) As String
        Try
            '*** Si el archivo xml de configuracion existe lo procesa
            If IO.File.Exists(RutaInstalacion & "\" & ArchivoConfiguracion) = True Then
                Dim XMLDoc As New XmlDocument
                XMLDoc.XmlResolver = Nothing
                XMLDoc.Load(RutaInstalacion & "\" & ArchivoConfiguracion)
                If Not IsNothing(XMLDoc) Then
                    '*** Carga el nodo raiz
                    Dim XMLElement As XmlElement = XMLDoc.Item(NodoRaiz)
                    If Not IsNothing(XMLElement) Then
                        '*** Carga el valor del nodo
                        Dim XMLNode As XmlNode = XMLElement.Item(Campo)
                        If Not IsNothing(XMLNode) Then
                            ' The text is returned untrimmed, unlike DameValores. An empty value
                            ' and a missing file, root or field all give the same empty string.
                            Return XMLNode.InnerText
                        End If
                    End If
                End If
            End If
            '*** En caso de que no exista el nodo, se retorna vacio
            Return String.Empty
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Cambia el valor de un nodo del archivo xml de configuracion
    ''' </summary>
    ''' <param name="RutaInstalacion">Ruta completa del archivo XML de configuracion</param>
    ''' <param name="ArchivoConfiguracion">Path completo del archivo XML de configuracion</param>
    ''' <param name="NodoRaiz">Nombre del nodo raiz en el archivo XML</param>
    ''' <param name="Campo">Nombre del subnodo del XML que se quiere actualizar</param>
    ''' <param name="valor">Valor del subnodo del XML a actualizar</param>
    Public Shared Sub AsignaValorNodo(ByVal RutaInstalacion As String, _
                                      ByVal ArchivoConfiguracion As String, _
                                      ByVal NodoRaiz As String, _
                                      ByVal Campo As String, _
                                      ByVal Valor As String)
        Try
            '*** Si el archivo xml de configuracion existe lo procesa
            If IO.File.Exists(RutaInstalacion & "\" & ArchivoConfiguracion) = True Then
                Dim XMLDoc As New XmlDocument
                XMLDoc.XmlResolver = Nothing
                XMLDoc.Load(RutaInstalacion & "\" & ArchivoConfiguracion)
                If Not IsNothing(XMLDoc) Then
                    '*** Carga el nodo raiz
                    Dim XMLElement As XmlElement = XMLDoc.Item(NodoRaiz)
                    If Not IsNothing(XMLElement) Then
                        '*** Carga el subnodo a escribir y le cambia el valor
                        Dim XMLNode As XmlNode = XMLElement.Item(Campo)
                        If Not IsNothing(XMLNode) Then
                            ' Campo and Valor are used untrimmed. A missing file or root returns
                            ' silently, while a missing field throws.
                            XMLNode.InnerText = Valor
                            '*** Guardo los cambios en el archivo
                            XMLDoc.Save(RutaInstalacion & "\" & ArchivoConfiguracion)
                        Else
                            Throw New Exception("Campo '" & Campo & "' no encontrado en el archivo de configuracion." & vbCrLf & "Imposible asignar valor.")
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    '*******************************************************
    '* Metodos privados
    '*******************************************************
    ''' <summary>
    ''' Comprueba que un nodo XML existe en el array que pasa por argumento
    ''' </summary>
    ''' <param name="CamposXML">ArrayList con los campos actualizados para comparar sus nombres con el nombre del nodo XML que pasa por argumento</param>
    ''' <param name="Nodo">Objeto nodo a comprobar (se compara su nombre)</param>
    Private Shared Function ExisteNodoEnCamposXML(ByVal CamposXML As ArrayList, ByVal Nodo As XmlNode) As Boolean
        Try
            Dim Campo As GestionXML.Nodo
            For i As Integer = 0 To CamposXML.Count - 1
                ' A non-Nodo item in CamposXML fails this conversion and the exception is passed
                ' on to the caller.
                Campo = CamposXML(i)
                ' The match ignores surrounding spaces but is case-sensitive, so a field differing
                ' only in case is treated as unknown and removed.
                If Trim(Campo.Nombre) = Trim(Nodo.Name) Then
                    Return True
                End If
            Next i
            Return False
        Catch ex As Exception
            Throw ex
        End Try
    End Function
End Class
