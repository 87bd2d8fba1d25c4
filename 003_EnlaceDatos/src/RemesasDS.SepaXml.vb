' Builds a SEPA direct-debit XML file for one remittance from the effect rows held in the nested
' EfectosDS dataset. CrearBinarioSEPA_XML is the entry point: it prepares the target path, checks
' that the remittance has effects, gets an ordered list of RegistroRemesa records (grouped or
' ungrouped) and passes it to EscribeArchivoXML19, which places each record under the right XML
' node. The sum and accumulation helpers all filter the same Efectos table by RemesaID and add up
' TempImportePendiente. DigitoControlAcreedor computes a two-digit mod-97 check value from an
' identifier.
Partial Public Class RemesasDS
    Inherits Global.System.Data.DataSet
    Implements IMantenimiento, IReglas

    ''' <summary>
    ''' Builds a digit string from CIF plus a fixed suffix and turns its remainder modulo 97 into a
    ''' two-character check value.
    ''' </summary>
    Private Function DigitoControlAcreedor(ByVal CIF As String) As String
        Try
            Dim sCadena As New System.Text.StringBuilder
            Dim i As Integer
            Dim Mod97, DC As Integer
            For i = 0 To CIF.Length - 1
                If IsNumeric(CIF(i)) Then
                    sCadena.Append(CIF(i))
                Else
                    ' Letters become two-digit numbers: Asc("A") is 65, so "A" appends 10 and "B"
                    ' appends 11, while digits are appended unchanged.
                    sCadena.Append(Asc(CIF(i)) - 55)
                End If
            Next
            sCadena.Append("142800")
            ' The digit string can be far longer than an Integer holds, so it is converted to
            ' Decimal before Mod 97; a CIF long enough to exceed Decimal's roughly 28 digits makes
            ' CDec throw.
            Mod97 = Convert.ToInt32(CDec(sCadena.ToString) Mod 97)
            ' Mod97 lies between 0 and 96, so DC lies between 2 and 98: a remainder of 90 gives 8,
            ' returned as "08", and a remainder of 3 gives 95, returned as is.
            DC = 98 - Mod97
            If DC > 9 Then
                Return DC
            Else
                Return "0" & DC
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Function
    Private Function DameImporteRemesaFecha(ByVal IDRemesa As Integer, ByVal Fecha As Date) As Decimal
        Try
            Dim rwEfectos() As DataRow
            Dim rwEfecto As EfectosDS.EfectosRow
            ' Fecha is concatenated into the filter text inside quotes, so it reaches Select as
            ' the string that Date converts to.
            rwEfectos = Me.EfectosDS.Efectos.Select("RemesaID=" & IDRemesa & " AND FechaVencimiento='" & Fecha & "'")
            ' Starts at 0, so a date with no effects yields 0, and rows whose TempImportePendiente
            ' is null add nothing.
            DameImporteRemesaFecha = 0
            For Each rwEfecto In rwEfectos
                If Not rwEfecto.IsTempImportePendienteNull Then DameImporteRemesaFecha += rwEfecto.TempImportePendiente
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Counts the records of the given type whose Fecha equals the given date; every element must
    ''' be a RegistroRemesa or CType throws.
    ''' </summary>
    Private Function DameNumTiposFecha(ByVal Registros As ArrayList, ByVal Tipo As TipoRegistroRemesa, ByVal Fecha As Date) As Integer
        Try
            Dim Registro As RegistroRemesa
            Dim iNum As Integer = 0
            For i = 0 To Registros.Count - 1
                Registro = CType(Registros(i), RegistroRemesa)
                If Registro.TipoRegistro = Tipo And Registro.Fecha = Fecha Then
                    iNum += 1
                End If
            Next
            Return iNum
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Total of a remittance: the sum of TempImportePendiente over all of its effects, skipping
    ''' nulls, and 0 when no row matches.
    ''' </summary>
    Public Function DameImporteRemesa(ByVal IDRemesa As Integer) As Decimal
        Try
            DameImporteRemesa = 0
            Dim rwEfectoBase() As DataRow
            Dim rwEfecto As EfectosDS.EfectosRow
            rwEfectoBase = Me.EfectosDS.Efectos.Select("RemesaID=" & IDRemesa)
            If Not IsNothing(rwEfectoBase) Then
                For Each rwEfecto In rwEfectoBase
                    If Not rwEfecto.IsTempImportePendienteNull Then DameImporteRemesa += rwEfecto.TempImportePendiente
                Next
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Same count as DameNumTiposFecha, without the date condition.
    ''' </summary>
    Private Function DameNumTipos(ByVal Registros As ArrayList, ByVal Tipo As TipoRegistroRemesa) As Integer
        Try
            Dim Registro As RegistroRemesa
            Dim iNum As Integer = 0
            For i = 0 To Registros.Count - 1
                Registro = CType(Registros(i), RegistroRemesa)
                If Registro.TipoRegistro = Tipo Then
                    iNum += 1
                End If
            Next
            Return iNum
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Returns through its ByRef arguments the amount and the joined concepts of one subject's
    ''' effects on one due date in the remittance.
    ''' </summary>
    Private Sub DameAcumuladoPorSujetoFecha(ByVal IDRemesa As Integer, ByVal IDTipoSujeto As Integer, ByVal IDSujeto As Integer, ByVal Fecha As Date, ByRef ImporteAcumulado As Decimal, ByRef ConceptoAcumulado As String)
        Try
            Dim rwEfectos() As DataRow
            Dim rwEfecto As EfectosDS.EfectosRow
            rwEfectos = Me.EfectosDS.Efectos.Select("RemesaID=" & IDRemesa & " AND TipoSujetoID=" & IDTipoSujeto & " AND SujetoID=" & IDSujeto & " AND FechaVencimiento='" & Fecha & "'")
            '!!! acumulamos ahora por importe pendiente de cobro, que es asignado en la función que calcula los conceptos.
            ImporteAcumulado = 0
            ConceptoAcumulado = String.Empty

            For i = 0 To rwEfectos.Length - 1
                rwEfecto = CType(rwEfectos(i), EfectosDS.EfectosRow)
                ImporteAcumulado += rwEfecto.TempImportePendiente
                ' Concepts are trimmed and joined with " - ", so "Cuota " followed by " Enero"
                ' gives "Cuota - Enero"; with no rows, the outputs stay 0 and empty.
                ConceptoAcumulado &= IIf(i = 0, "", " - ") & Trim(rwEfecto.Concepto)
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Same accumulation as DameAcumuladoPorSujetoFecha, but over all due dates of the subject.
    ''' </summary>
    Private Sub DameAcumuladoPorSujeto(ByVal IDRemesa As Integer, ByVal IDTipoSujeto As Integer, ByVal IDSujeto As Integer, ByRef ImporteAcumulado As Decimal, ByRef ConceptoAcumulado As String)
        Try
            Dim rwEfectos() As DataRow
            Dim rwEfecto As EfectosDS.EfectosRow
            rwEfectos = Me.EfectosDS.Efectos.Select("RemesaID=" & IDRemesa & " AND TipoSujetoID=" & IDTipoSujeto & " AND SujetoID=" & IDSujeto)
            '!!! acumulamos ahora por importe pendiente de cobro, que es asignado en la función que calcula los conceptos.

            ImporteAcumulado = 0
            ConceptoAcumulado = String.Empty
            For i = 0 To rwEfectos.Length - 1
                rwEfecto = CType(rwEfectos(i), EfectosDS.EfectosRow)
                ImporteAcumulado += rwEfecto.TempImportePendiente
                ConceptoAcumulado &= IIf(i = 0, "", " - ") & Trim(rwEfecto.Concepto)
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Returns False, writing no XML, when the remittance has no effects or when the writer rejects
    ''' a record; otherwise it returns the writer's True.
    ''' </summary>
    Public Function CrearBinarioSEPA_XML(ByVal IDRemesa As Integer, ByVal Norma As Norma, ByVal Fichero As String) As Boolean
        Try
            Dim iNumEfectos As Integer
            Dim Registros As New ArrayList
            If Not IO.Directory.Exists(IO.Path.GetDirectoryName(Fichero)) Then
                IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(Fichero))
            End If
            ' An existing output is kept as a .bak beside it. The old .bak is deleted first
            ' because File.Copy without overwrite throws when the target exists. The original is
            ' then deleted, so a later failure leaves only the .bak.
            If IO.File.Exists(Fichero) Then
                If IO.File.Exists(IO.Path.ChangeExtension(Fichero, "bak")) Then
                    IO.File.Delete(IO.Path.ChangeExtension(Fichero, "bak"))
                End If
                IO.File.Copy(Fichero, IO.Path.ChangeExtension(Fichero, "bak"))
                IO.File.Delete(Fichero)
            End If
            iNumEfectos = Me.DameNumEfectos(IDRemesa)
            If iNumEfectos = 0 Then
                ' Listeners are told about the empty remittance before the method returns False.
                RaiseEvent onErrorRemesandoSinEfectos()
                Return False
            End If
            ' Comun.DameAgruparEfectos chooses between the grouped and the ungrouped record list;
            ' both are built from the same remittance and Norma.
            If Comun.DameAgruparEfectos() Then
                Registros = Me.DameEstructuraRemesaAgrupada(IDRemesa, Norma)
            Else
                Registros = Me.DameEstructuraRemesa(IDRemesa, Norma)
            End If
            Return EscribeArchivoXML19(IDRemesa, Fichero, Registros)

        Catch ex As Exception
            Throw ex
        End Try
    End Function
    Private Function EscribeArchivoXML19(ByVal IDRemesa As Integer, ByVal Fichero As String, ByVal Estructura As ArrayList) As Boolean
        Try

            Dim oDoc As New Xml.XmlDocument
            Dim declaration As Xml.XmlDeclaration
            Dim element As Xml.XmlElement
            Dim RoBody As Xml.XmlNode
            Dim RoHeader As Xml.XmlNode
            Dim Registro As RegistroRemesa

            declaration = oDoc.CreateXmlDeclaration("1.0", "utf-8", Nothing)
            oDoc.AppendChild(declaration)

            element = oDoc.CreateElement("Document")
            element.SetAttribute("xmlns:xsd", "http://www.w3.org/2001/XMLSchema")
            element.SetAttribute("xmlns:xsi", "http://www.w3.org/2001/XMLSchema-instance")
            ' The default namespace is the ISO 20022 pain.008.001.02 schema, the customer direct
            ' debit initiation message.
            element.SetAttribute("xmlns", "urn:iso:std:iso:20022:tech:xsd:pain.008.001.02")
            oDoc.AppendChild(element)

            RoBody = oDoc.CreateElement("CstmrDrctDbtInitn")
            oDoc.DocumentElement.AppendChild(RoBody)
            ' Records are handled in list order: the presenter header fills the body node, each
            ' creditor/date header opens a new PmtInf, and each individual debit goes into the
            ' latest PmtInf, so every debit must come after its header. Records of any other type
            ' are ignored.
            For i = 0 To Estructura.Count - 1
                Registro = CType(Estructura(i), RegistroRemesa)
                Select Case Registro.TipoRegistro
                    Case TipoRegistroRemesa.CabeceraPresentadorNorma19
                        If Not Me.AñadeElementoXML19(IDRemesa, RoBody, oDoc, CType(Estructura(i), RegistroRemesa), Estructura) Then
                            Return False
                        End If
                    Case TipoRegistroRemesa.CabeceraAcreedorFechaNorma19
                        RoHeader = oDoc.CreateElement("PmtInf")
                        RoBody.AppendChild(RoHeader)
                        If Not Me.AñadeElementoXML19(IDRemesa, RoHeader, oDoc, CType(Estructura(i), RegistroRemesa), Estructura) Then
                            Return False
                        End If
                    Case TipoRegistroRemesa.IndividualAdeudoNorma19
                        ' A debit that arrives before any PmtInf has been opened makes the whole
                        ' write fail.
                        If Not IsNothing(RoHeader) Then
                            If Not Me.AñadeElementoXML19(IDRemesa, RoHeader, oDoc, CType(Estructura(i), RegistroRemesa), Estructura) Then
                                Return False
                            End If
                        Else
                            Return False
                        End If
                End Select
            Next

            ' The file is saved only after every record has been added, so any False return above
            ' leaves no XML file on disk.
            oDoc.Save(Fichero)
            Return True
        Catch ex As Exception
            Throw ex
        End Try
    End Function

End Class
