' Builds the SEPA direct-debit XML for a remittance under the Norma 19 export, and declares the
' typed Remesas table of the RemesasDS dataset. AñadeElementoXML19 handles one RegistroRemesa per
' call. Depending on the record type, it appends the group header, a creditor-and-date payment
' block, or a single debit transaction under the Padre node of the shared XmlDocument. Each branch
' loads the remittance row with Remesas.FindByIDRemesa and reads company, bank, client or supplier
' data from the helper datasets, validating that data before appending any node. A failed check
' raises a specific error event and returns False. RemesasDataTable exposes the table's column
' objects, its row count, a typed row indexer and its row-change events.
Option Strict Off
Option Explicit On

Imports System


Partial Public Class RemesasDS
    Inherits System.Data.DataSet
    Implements IMantenimiento, IReglas

#Region "ExportacionNorma19"

    'NORMATIVA DE ADEUDOS NORMA 19 32-05-309(19)

    'Función que compone la estructura XML de los datos

    Private Function AñadeElementoXML19(ByVal IDRemesa As Integer, ByVal Padre As System.Xml.XmlNode, ByVal Documento As System.Xml.XmlDocument, _
                                        ByVal Registro As RegistroRemesa, ByVal Registros As ArrayList) As Boolean

        ' Returns True when the record's XML was appended, and also when the record type matches
        ' no case. Returns False only after raising one of the
        ' onErrorRemesando/onErrorCliente/onErrorProveedor events. The caller can therefore tell
        ' an incomplete record apart from a written one.
        Try

            ' CIF and codSufijo are filled and validated separately in each header case. Neither
            ' carries a value from one call to the next.
            Dim CIF As String, codSufijo As String
            ' These node variables are reused for unrelated elements in the second case, where
            ' nodoCreDtTm holds BtchBookg and nodoCtrlSum holds an AdrLine. When editing, go by
            ' the CreateElement tag, not by the variable name.
            Dim nodoRootHeader As System.Xml.XmlNode, nodoCreDtTm As System.Xml.XmlNode, nodoNbOfTxs As System.Xml.XmlNode, nodoCtrlSum As System.Xml.XmlNode, nodoInitgPty As System.Xml.XmlNode, _
                nodoNm As System.Xml.XmlNode, nodoId As System.Xml.XmlNode, nodoOrgId As System.Xml.XmlNode, nodoOthr As System.Xml.XmlNode, nodoIdd As System.Xml.XmlNode
            ' Created empty on every call. Only the two header cases fill it, and each then uses
            ' it for one Id element.
            Dim identificadorCreditorA As New System.Text.StringBuilder

            ' A record type not listed here appends nothing and still reaches Return True.
            Select Case Registro.TipoRegistro
                Case TipoRegistroRemesa.CabeceraPresentadorNorma19

                    ' IDRemesa must exist in Remesas. Every branch reads laFila's fields straight
                    ' away without checking the lookup result.
                    Dim laFila As RemesasDS.RemesasRow = Remesas.FindByIDRemesa(IDRemesa)

                    ' The creditor suffix belongs to the bank assigned to this remittance, so two
                    ' remittances for different banks can give different identifiers.
                    codSufijo = BancosDS.DameCodSufijo(laFila.BancoID)

                    ' All three checks in this case run before any node is created. A failure
                    ' therefore leaves Padre untouched for this record.
                    If codSufijo = String.Empty Then

                        RaiseEvent onErrorRemesandoSinCodigoSufijo()
                        Return False

                    End If

                    Dim RazonSocial As String

                    ' Here the company name is checked before the CIF. The creditor-date case
                    ' checks the CIF first, so the event raised when both are missing depends on
                    ' the branch.
                    RazonSocial = EmpresaDS.DameRazonSocial

                    If RazonSocial = String.Empty Then

                        RaiseEvent onErrorRemesandoSinRazonSocial()
                        Return False

                    End If

                    CIF = EmpresaDS.DameCIF
                    ' The emptiness test below runs on the cleaned CIF. A CIF that becomes empty
                    ' after EliminaCaracteresRaros is reported as missing.
                    CIF = EliminaCaracteresRaros(CIF)

                    If CIF = String.Empty Then

                        RaiseEvent onErrorRemesandoSinCIF()
                        Return False

                    End If

                    ' The identifier is "ES", then whatever DigitoControlAcreedor returns for the
                    ' CIF, then the suffix left-aligned in 3 columns, then the CIF left-aligned in
                    ' 28 columns.
                    identificadorCreditorA.Append("ES")
                    identificadorCreditorA.Append(DigitoControlAcreedor(CIF))
                    ' The suffix is cut to at most 3 characters and padded on the right to 3. For
                    ' example, suffix "1" becomes "1" plus two spaces, and suffix "00123" becomes
                    ' "001".
                    identificadorCreditorA.AppendFormat("{0,-3:}", codSufijo.Substring(0, CType(IIf(codSufijo.Length > 3, 3, codSufijo.Length), Integer)))
                    ' The CIF is cut to at most 28 characters and padded to 28. The Trim applied
                    ' later removes that trailing padding but keeps any padding inside the suffix
                    ' field.
                    identificadorCreditorA.AppendFormat("{0,-28:}", CIF.Substring(0, CType(IIf(CIF.Length > 28, 28, CIF.Length), Integer)))

                    nodoRootHeader = Documento.CreateElement("GrpHdr")
                    Padre.AppendChild(nodoRootHeader)

                    nodoId = Documento.CreateElement("MsgId")
                    ' The message id joins the creation date as yyyyMMdd, "/R" and the remittance
                    ' id. A remittance with id 57 yields the eight date digits followed by "/R57".
                    nodoId.InnerText = laFila.FechaCreacion.ToString("yyyyMMdd") & "/R" & laFila.IDRemesa
                    nodoRootHeader.AppendChild(nodoId)

                    nodoCreDtTm = Documento.CreateElement("CreDtTm")
                    ' Built by hand as year-month-dayThour:minute:second, zero-padding every part
                    ' after the year. Hour is the 24-hour value.
                    nodoCreDtTm.InnerText = laFila.FechaCreacion.Year & "-" & laFila.FechaCreacion.Month.ToString("00") & "-" & laFila.FechaCreacion.Day.ToString("00") & "T" & _
                                            laFila.FechaCreacion.Hour.ToString("00") & ":" & laFila.FechaCreacion.Minute.ToString("00") & ":" & laFila.FechaCreacion.Second.ToString("00")
                    nodoRootHeader.AppendChild(nodoCreDtTm)

                    nodoNbOfTxs = Documento.CreateElement("NbOfTxs")
                    ' The counts and totals from DameNumEfectos and DameImporteRemesa go into
                    ' InnerText through implicit conversion, which Option Strict Off permits. The
                    ' text is whatever that conversion yields.
                    nodoNbOfTxs.InnerText = DameNumEfectos(IDRemesa)
                    nodoRootHeader.AppendChild(nodoNbOfTxs)

                    nodoCtrlSum = Documento.CreateElement("CtrlSum")
                    nodoCtrlSum.InnerText = DameImporteRemesa(IDRemesa)
                    nodoRootHeader.AppendChild(nodoCtrlSum)

                    nodoInitgPty = Documento.CreateElement("InitgPty")
                    nodoRootHeader.AppendChild(nodoInitgPty)

                    nodoNm = Documento.CreateElement("Nm")
                    ' The common truncation pattern takes the first min(70, length) characters. An
                    ' 85-character name keeps 70 and a 10-character name is kept whole.
                    nodoNm.InnerText = RazonSocial.Substring(0, CType(IIf(RazonSocial.Length > 70, 70, RazonSocial.Length), Integer))
                    nodoInitgPty.AppendChild(nodoNm)

                    nodoId = Documento.CreateElement("Id")
                    nodoInitgPty.AppendChild(nodoId)

                    nodoOrgId = Documento.CreateElement("OrgId")
                    nodoId.AppendChild(nodoOrgId)

                    nodoOthr = Documento.CreateElement("Othr")
                    nodoOrgId.AppendChild(nodoOthr)

                    ' This is a second Id element, nested under Othr, and is separate from the Id
                    ' created above under InitgPty.
                    nodoIdd = Documento.CreateElement("Id")
                    nodoIdd.InnerText = Trim(identificadorCreditorA.ToString)
                    nodoOthr.AppendChild(nodoIdd)

                    laFila = Nothing

                ' Emits the payment-information block for one collection date. Its counts and
                ' totals are limited to Registro.Fecha.
                Case TipoRegistroRemesa.CabeceraAcreedorFechaNorma19

                    Dim laFila As RemesasDS.RemesasRow = Remesas.FindByIDRemesa(IDRemesa)

                    Dim nombre As String, CtaBancaria As String, calle As String, CodPostal As String, Poblacion As String, CPoblacion As String, CIBAN As String
                    Dim BIC As String

                    codSufijo = BancosDS.DameCodSufijo(laFila.BancoID)

                    If codSufijo = String.Empty Then

                        RaiseEvent onErrorRemesandoSinCodigoSufijo()
                        Return False

                    End If

                    ' The checks run in this order: suffix, CIF, company name, creditor account,
                    ' check digits, IBAN. The first failure decides which event fires.
                    CIF = EmpresaDS.DameCIF
                    CIF = EliminaCaracteresRaros(CIF)

                    If CIF = String.Empty Then

                        RaiseEvent onErrorRemesandoSinCIF()
                        Return False

                    End If

                    identificadorCreditorA.Append("ES")
                    identificadorCreditorA.Append(DigitoControlAcreedor(CIF))
                    identificadorCreditorA.AppendFormat("{0,-3:}", codSufijo.Substring(0, CType(IIf(codSufijo.Length > 3, 3, codSufijo.Length), Integer)))
                    identificadorCreditorA.AppendFormat("{0,-28:}", CIF.Substring(0, CType(IIf(CIF.Length > 28, 28, CIF.Length), Integer)))

                    nombre = EmpresaDs.DameRazonSocial
                    If nombre = String.Empty Then

                        RaiseEvent onErrorRemesandoSinRazonSocial()
                        Return False

                    End If

                    ' The address parts are not validated, so an empty street or town still
                    ' produces AdrLine elements.
                    calle = EmpresaDS.DameDireccion()
                    Poblacion = EmpresaDS.DamePoblacion()
                    CodPostal = EmpresaDS.DameCodPostal()
                    ' Postal code, one space, then the town. When both are empty the line is a
                    ' single space.
                    CPoblacion = CodPostal & " " & Poblacion

                    ' Both the account and the stored IBAN value are cleaned before they are
                    ' compared, so the comparison only sees what EliminaCaracteresRaros leaves
                    ' behind.
                    CtaBancaria = EliminaCaracteresRaros(BancosDS.DameCuentaBancaria(laFila.BancoID))
                    CIBAN = EliminaCaracteresRaros(BancosDS.DameIBAN(laFila.BancoID))

                    '---------------------------------------------
                    ' Obtenemos las cuentas bancarias
                    '---------------------------------------------

                    If CtaBancaria = String.Empty Then

                        RaiseEvent onErrorRemesandoSinCuentaCompleta()
                        Return False

                    End If

                    ' The account's own check digits must pass BRANOTRA.Comun.DigitoControl before
                    ' the IBAN is checked.
                    If Not BRANOTRA.Comun.DigitoControl(CtaBancaria) Then

                        RaiseEvent onErrorRemesandoSinDCCorrecto()
                        Return False

                    End If

                    ' The IBAN stored for the bank must equal the value that
                    ' BRANOTRA.Comun.DameIBAN derives from the account. Otherwise
                    ' onErrorRemesandoSinIban fires.
                    If Not BRANOTRA.Comun.DameIBAN(CtaBancaria) = CIBAN Then

                        RaiseEvent onErrorRemesandoSinIban()
                        Return False

                    End If

                    Dim NumCtaPresentador As String

                    ' The creditor IBAN element is the stored IBAN value followed directly by the
                    ' account, with no separator.
                    NumCtaPresentador = CIBAN & CtaBancaria

                    ' The creditor agent BIC is a fixed eleven-character literal and is not read
                    ' from BancosDS.
                    BIC = "XXXXXXXXXXX"

                    nodoIdd = Documento.CreateElement("PmtInfId")
                    ' This uses the collection date (Registro.Fecha) rather than the creation
                    ' date. Two date blocks of the same remittance therefore get different ids.
                    nodoIdd.InnerText = Registro.Fecha.ToString("yyyyMMdd") & "/R" & laFila.IDRemesa
                    Padre.AppendChild(nodoIdd)

                    nodoId = Documento.CreateElement("PmtMtd")
                    nodoId.InnerText = "DD"
                    Padre.AppendChild(nodoId)

                    ' BtchBookg is fixed to "true" for every block.
                    nodoCreDtTm = Documento.CreateElement("BtchBookg")
                    nodoCreDtTm.InnerText = "true"
                    Padre.AppendChild(nodoCreDtTm)

                    nodoNbOfTxs = Documento.CreateElement("NbOfTxs")
                    ' Counts the individual debit records in Registros for this record's date, so
                    ' NbOfTxs matches the transactions grouped under this date.
                    nodoNbOfTxs.InnerText = DameNumTiposFecha(Registros, TipoRegistroRemesa.IndividualAdeudoNorma19, Registro.Fecha)
                    Padre.AppendChild(nodoNbOfTxs)

                    nodoCtrlSum = Documento.CreateElement("CtrlSum")
                    ' The control sum is asked for this remittance and date only, and is converted
                    ' to text the same way as the header totals.
                    nodoCtrlSum.InnerText = DameImporteRemesaFecha(IDRemesa, Registro.Fecha)
                    Padre.AppendChild(nodoCtrlSum)

                    ' PmtTpInf takes fixed codes. Service level SEPA, local instrument COR1 and
                    ' sequence type RCUR apply to every debit in the block.
                    nodoInitgPty = Documento.CreateElement("PmtTpInf")
                    Padre.AppendChild(nodoInitgPty)

                    nodoId = Documento.CreateElement("SvcLvl")
                    nodoInitgPty.AppendChild(nodoId)

                    nodoNm = Documento.CreateElement("Cd")
                    nodoNm.InnerText = "SEPA"
                    nodoId.AppendChild(nodoNm)

                    nodoOrgId = Documento.CreateElement("LclInstrm")
                    nodoInitgPty.AppendChild(nodoOrgId)

                    nodoOthr = Documento.CreateElement("Cd")
                    nodoOthr.InnerText = "COR1"
                    nodoOrgId.AppendChild(nodoOthr)

                    nodoIdd = Documento.CreateElement("SeqTp")
                    nodoIdd.InnerText = "RCUR"
                    nodoInitgPty.AppendChild(nodoIdd)

                    nodoCreDtTm = Documento.CreateElement("ReqdColltnDt")
                    ' On a four-digit year, Year.ToString("00") prints all four digits, so this
                    ' yields year-month-day with a padded month and day.
                    nodoCreDtTm.InnerText = Registro.Fecha.Year.ToString("00") & "-" & Registro.Fecha.Month.ToString("00") & "-" & Registro.Fecha.Day.ToString("00")
                    Padre.AppendChild(nodoCreDtTm)

                    nodoId = Documento.CreateElement("Cdtr")
                    Padre.AppendChild(nodoId)

                    nodoNm = Documento.CreateElement("Nm")
                    nodoNm.InnerText = nombre.Substring(0, CType(IIf(nombre.Length > 70, 70, nombre.Length), Integer))
                    nodoId.AppendChild(nodoNm)

                    nodoOrgId = Documento.CreateElement("PstlAdr")
                    nodoId.AppendChild(nodoOrgId)

                    nodoOthr = Documento.CreateElement("Ctry")
                    nodoOthr.InnerText = "ES"
                    nodoOrgId.AppendChild(nodoOthr)

                    nodoCtrlSum = Documento.CreateElement("AdrLine")
                    ' Creditor address lines are cut at 70 characters, while the debtor lines in
                    ' the individual case are cut at 50.
                    nodoCtrlSum.InnerText = calle.Substring(0, CType(IIf(calle.Length > 70, 70, calle.Length), Integer))
                    nodoOrgId.AppendChild(nodoCtrlSum)

                    nodoNbOfTxs = Documento.CreateElement("AdrLine")
                    nodoNbOfTxs.InnerText = CPoblacion.Substring(0, CType(IIf(CPoblacion.Length > 70, 70, CPoblacion.Length), Integer))
                    nodoOrgId.AppendChild(nodoNbOfTxs)

                    nodoId = Documento.CreateElement("CdtrAcct")
                    Padre.AppendChild(nodoId)

                    nodoNm = Documento.CreateElement("Id")
                    nodoId.AppendChild(nodoNm)

                    nodoOthr = Documento.CreateElement("IBAN")
                    ' The creditor IBAN is written without a length cut. The debtor IBAN below is
                    ' limited to 34 characters.
                    nodoOthr.InnerText = NumCtaPresentador
                    nodoNm.AppendChild(nodoOthr)

                    nodoId = Documento.CreateElement("CdtrAgt")
                    Padre.AppendChild(nodoId)

                    nodoNm = Documento.CreateElement("FinInstnId")
                    nodoId.AppendChild(nodoNm)

                    nodoOthr = Documento.CreateElement("BIC")
                    nodoOthr.InnerText = BIC
                    nodoNm.AppendChild(nodoOthr)

                    nodoIdd = Documento.CreateElement("ChrgBr")
                    nodoIdd.InnerText = "SLEV"
                    Padre.AppendChild(nodoIdd)

                    ' The scheme id repeats the creditor identifier, this time under PrvtId/Othr.
                    ' The group header puts the same value under OrgId/Othr.
                    nodoId = Documento.CreateElement("CdtrSchmeId")
                    Padre.AppendChild(nodoId)

                    nodoNm = Documento.CreateElement("Id")
                    nodoId.AppendChild(nodoNm)

                    nodoOrgId = Documento.CreateElement("PrvtId")
                    nodoNm.AppendChild(nodoOrgId)

                    nodoOthr = Documento.CreateElement("Othr")
                    nodoOrgId.AppendChild(nodoOthr)

                    nodoIdd = Documento.CreateElement("Id")
                    nodoIdd.InnerText = Trim(identificadorCreditorA.ToString)
                    nodoOthr.AppendChild(nodoIdd)

                    laFila = Nothing

                ' Emits one DrctDbtTxInf for a single debit, taking the debtor from the client or
                ' supplier tables according to Registro.TipoSujetoID.
                Case TipoRegistroRemesa.IndividualAdeudoNorma19

                    '---------------------------------------------
                    ' Cogemos la petición
                    '---------------------------------------------

                    Dim laFila As RemesasDS.RemesasRow = Remesas.FindByIDRemesa(IDRemesa)

                    Dim nodoDrctDbtTxInf As System.Xml.XmlNode, nodoPmtId As System.Xml.XmlNode, nodoEndToEndId As System.Xml.XmlNode, nodoInstdAmt As System.Xml.XmlNode
                    Dim nodoDrctDbtTx As System.Xml.XmlNode, nodoMndtRltdInf As System.Xml.XmlNode, nodoMndtId As System.Xml.XmlNode, nodoDtOfSgntr As System.Xml.XmlNode
                    Dim nodoDbtrAgt As System.Xml.XmlNode, nodoFinInstnId As System.Xml.XmlNode, nodoBIC As System.Xml.XmlNode, nodoDbtr As System.Xml.XmlNode
                    Dim nodoNmDeudor As System.Xml.XmlNode, nodoPstlAdr As System.Xml.XmlNode, nodoCtryD As System.Xml.XmlNode, nodoAdrLine As System.Xml.XmlNode
                    Dim nodoAdrLine2 As System.Xml.XmlNode, nodoDbtrAcct As System.Xml.XmlNode, nodoIdDeudor As System.Xml.XmlNode, nodoIBANDeudor As System.Xml.XmlNode
                    Dim nodoRmtInf As System.Xml.XmlNode, nodoConcpeto As System.Xml.XmlNode, nodoAttr As System.Xml.XmlAttribute

                    Dim CtaBancariaDeudor As String
                    Dim nombrecliente As String
                    Dim dirClient As String, CodClient As String, PoblacionClient As String
                    Dim NumCtaDeudor As String, BICDeudor As String
                    Dim CIBANDeudor As String, PoblaCliente As String
                    ' Both mandate values start empty. Only the client branch can fill them, so
                    ' supplier debits never carry mandate data.
                    Dim fechaString19 As String = String.Empty
                    Dim fechamandato As Date, codigoMandato As String = String.Empty

                    ' A TipoSujetoID of 1 reads the debtor from ClientesDS. Any other value is
                    ' treated as a supplier and read from ProveedoresDS.
                    If Registro.TipoSujetoID = 1 Then

                        '---------------------------------------------
                        ' Obtenemos los datos del cliente
                        '---------------------------------------------
                        BICDeudor = ClientesDS.DameSWIFT(Registro.SujetoID)
                        nombrecliente = ClientesDS.DameRazonSocial(Registro.SujetoID)
                        dirClient = ClientesDS.DameDireccion(Registro.SujetoID)
                        CodClient = ClientesDS.DameCodPostal(Registro.SujetoID)
                        PoblacionClient = ClientesDS.DamePoblacion(Registro.SujetoID)
                        CtaBancariaDeudor = EliminaCaracteresRaros(ClientesDS.DameCuentaBancaria(Registro.SujetoID))
                        CIBANDeudor = EliminaCaracteresRaros(ClientesDS.DameIBAN(Registro.SujetoID))

                        codigoMandato = ClientesDS.DameCodigoMandato(Registro.SujetoID)

                        ' The mandate date is formatted only when the client is flagged as having
                        ' one. Otherwise fechaString19 stays empty and the mandate block is
                        ' skipped.
                        If ClientesDS.DameTieneFechaMandato(Registro.SujetoID) Then
                            fechamandato = ClientesDS.DameFechaMandato(Registro.SujetoID)
                            fechaString19 = fechamandato.Year & "-" & fechamandato.Month.ToString("00") & "-" & fechamandato.Day.ToString("00")
                        End If

                    Else

                        '---------------------------------------------
                        ' Obtenemos los datos del proveedor
                        '---------------------------------------------

                        BICDeudor = ProveedoresDS.DameSWIFT(Registro.SujetoID)
                        nombrecliente = ProveedoresDS.DameRazonSocial(Registro.SujetoID)
                        dirClient = ProveedoresDS.DameDireccion(Registro.SujetoID)
                        CodClient = ProveedoresDS.DameCodPostal(Registro.SujetoID)
                        PoblacionClient = ProveedoresDS.DamePoblacion(Registro.SujetoID)
                        CtaBancariaDeudor = EliminaCaracteresRaros(ProveedoresDS.DameCuentaBancaria(Registro.SujetoID))
                        CIBANDeudor = EliminaCaracteresRaros(ProveedoresDS.DameIBAN(Registro.SujetoID))

                    End If

                    ' Same layout as the creditor town line: postal code, a space, then the town.
                    PoblaCliente = CodClient & " " & PoblacionClient

                    '---------------------------------------------
                    ' Obtenemos las cuentas bancarias
                    '---------------------------------------------

                    If Trim(CtaBancariaDeudor) = String.Empty Then

                        ' Each debtor error event receives the client's or supplier's trade name
                        ' to identify the failing record, and either branch then returns False
                        ' before any node for this debit exists.
                        If Registro.TipoSujetoID = 1 Then

                            RaiseEvent onErrorClienteSinCuenta(ClientesDS.DameNombreComercial(Registro.SujetoID))

                        Else

                            RaiseEvent onErrorProveedorSinCuenta(ProveedoresDS.DameNombreComercial(Registro.SujetoID))

                        End If
                        Return False

                    End If

                    ' Same order as for the creditor: account present, then check digits, then the
                    ' stored IBAN matching the one derived from the account.
                    If Not BRANOTRA.Comun.DigitoControl(CtaBancariaDeudor) Then

                        If Registro.TipoSujetoID = 1 Then

                            RaiseEvent onErrorClienteSinDCCorrecto(ClientesDS.DameNombreComercial(Registro.SujetoID))

                        Else

                            RaiseEvent onErrorProveedorSinDCCorrecto(ProveedoresDS.DameNombreComercial(Registro.SujetoID))

                        End If
                        Return False

                    End If

                    If Not BRANOTRA.Comun.DameIBAN(CtaBancariaDeudor) = CIBANDeudor Then

                        If Registro.TipoSujetoID = 1 Then

                            RaiseEvent onErrorClienteSinIban(ClientesDS.DameNombreComercial(Registro.SujetoID))

                        Else

                            RaiseEvent onErrorProveedorSinIban(ProveedoresDS.DameNombreComercial(Registro.SujetoID))

                        End If
                        Return False

                    End If

                    ' The debtor IBAN text is the stored IBAN value followed by the cleaned
                    ' account. It is cut to 34 characters when written.
                    NumCtaDeudor = CIBANDeudor & CtaBancariaDeudor

                    nodoDrctDbtTxInf = Documento.CreateElement("DrctDbtTxInf")
                    Padre.AppendChild(nodoDrctDbtTxInf)

                    nodoPmtId = Documento.CreateElement("PmtId")
                    nodoDrctDbtTxInf.AppendChild(nodoPmtId)

                    nodoEndToEndId = Documento.CreateElement("EndToEndId")
                    ' The effect id serves as the end-to-end reference, so the bank reports each
                    ' debit under its effect id.
                    nodoEndToEndId.InnerText = Registro.IDEfecto
                    nodoPmtId.AppendChild(nodoEndToEndId)

                    nodoInstdAmt = Documento.CreateElement("InstdAmt")
                    ' The currency attribute is always EUR. No other currency is possible in this
                    ' output.
                    nodoAttr = Documento.CreateAttribute("Ccy")
                    nodoAttr.Value = "EUR"
                    nodoInstdAmt.Attributes.Append(nodoAttr)
                    ' The amount reaches InnerText through implicit conversion, so its format
                    ' follows that conversion.
                    nodoInstdAmt.InnerText = Registro.Importe
                    nodoDrctDbtTxInf.AppendChild(nodoInstdAmt)

                    ' The mandate block needs both a non-blank mandate code and a mandate date. If
                    ' either is missing, DrctDbtTx is omitted entirely.
                    If Not Trim(codigoMandato) = String.Empty And Not Trim(fechaString19) = String.Empty Then
                        nodoDrctDbtTx = Documento.CreateElement("DrctDbtTx")
                        nodoDrctDbtTxInf.AppendChild(nodoDrctDbtTx)

                        nodoMndtRltdInf = Documento.CreateElement("MndtRltdInf")
                        nodoDrctDbtTx.AppendChild(nodoMndtRltdInf)

                        nodoMndtId = Documento.CreateElement("MndtId")
                        ' The mandate id is cut to its first 35 characters.
                        nodoMndtId.InnerText = codigoMandato.Substring(0, CType(IIf(codigoMandato.Length > 35, 35, codigoMandato.Length), Integer))
                        nodoMndtRltdInf.AppendChild(nodoMndtId)

                        nodoDtOfSgntr = Documento.CreateElement("DtOfSgntr")
                        nodoDtOfSgntr.InnerText = fechaString19
                        nodoMndtRltdInf.AppendChild(nodoDtOfSgntr)
                    End If

                    nodoDbtrAgt = Documento.CreateElement("DbtrAgt")
                    nodoDrctDbtTxInf.AppendChild(nodoDbtrAgt)

                    nodoFinInstnId = Documento.CreateElement("FinInstnId")
                    nodoDbtrAgt.AppendChild(nodoFinInstnId)

                    nodoBIC = Documento.CreateElement("BIC")
                    ' The debtor BIC is cut to 11 characters. An empty SWIFT value still produces
                    ' an empty BIC element.
                    nodoBIC.InnerText = BICDeudor.Substring(0, CType(IIf(BICDeudor.Length > 11, 11, BICDeudor.Length), Integer))
                    nodoFinInstnId.AppendChild(nodoBIC)

                    nodoDbtr = Documento.CreateElement("Dbtr")
                    nodoDrctDbtTxInf.AppendChild(nodoDbtr)

                    nodoNmDeudor = Documento.CreateElement("Nm")
                    nodoNmDeudor.InnerText = nombrecliente.Substring(0, CType(IIf(nombrecliente.Length > 70, 70, nombrecliente.Length), Integer))
                    nodoDbtr.AppendChild(nodoNmDeudor)

                    nodoPstlAdr = Documento.CreateElement("PstlAdr")
                    nodoDbtr.AppendChild(nodoPstlAdr)

                    nodoCtryD = Documento.CreateElement("Ctry")
                    nodoCtryD.InnerText = "ES"
                    nodoPstlAdr.AppendChild(nodoCtryD)

                    nodoAdrLine = Documento.CreateElement("AdrLine")
                    ' The debtor street and the postal-code/town line are each cut to 50
                    ' characters.
                    nodoAdrLine.InnerText = dirClient.Substring(0, CType(IIf(dirClient.Length > 50, 50, dirClient.Length), Integer))
                    nodoPstlAdr.AppendChild(nodoAdrLine)

                    nodoAdrLine2 = Documento.CreateElement("AdrLine")
                    nodoAdrLine2.InnerText = PoblaCliente.Substring(0, CType(IIf(PoblaCliente.Length > 50, 50, PoblaCliente.Length), Integer))
                    nodoPstlAdr.AppendChild(nodoAdrLine2)

                    nodoDbtrAcct = Documento.CreateElement("DbtrAcct")
                    nodoDrctDbtTxInf.AppendChild(nodoDbtrAcct)

                    nodoIdDeudor = Documento.CreateElement("Id")
                    nodoDbtrAcct.AppendChild(nodoIdDeudor)

                    nodoIBANDeudor = Documento.CreateElement("IBAN")
                    nodoIBANDeudor.InnerText = NumCtaDeudor.Substring(0, CType(IIf(NumCtaDeudor.Length > 34, 34, NumCtaDeudor.Length), Integer))
                    nodoIdDeudor.AppendChild(nodoIBANDeudor)

                    nodoRmtInf = Documento.CreateElement("RmtInf")
                    nodoDrctDbtTxInf.AppendChild(nodoRmtInf)

                    nodoConcpeto = Documento.CreateElement("Ustrd")
                    ' The remittance concept is cut to its first 140 characters. A shorter concept
                    ' is kept whole.
                    nodoConcpeto.InnerText = Registro.Concepto.Substring(0, CType(IIf(Registro.Concepto.Length > 140, 140, Registro.Concepto.Length), Integer))
                    nodoRmtInf.AppendChild(nodoConcpeto)

                    laFila = Nothing

            End Select

            ' Reached after any case completes, including a record type with no matching case.
            Return True

        Catch ex As Exception

            ' Any exception from lookups or XML building propagates to the caller. Nodes appended
            ' before the failure stay in the document.
            Throw ex

        End Try

    End Function

#End Region

    <System.Serializable(), _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class RemesasDataTable
        Inherits System.Data.DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' These fields cache the table's DataColumn objects. Each matching *Column property
        ''' returns its field unchanged.
        ''' </summary>
        Private columnIDRemesa As System.Data.DataColumn
        
        Private columnFechaCreacion As System.Data.DataColumn
        
        Private columnEnviada As System.Data.DataColumn
        
        Private columnBancoID As System.Data.DataColumn
        
        Private columnFechaValor As System.Data.DataColumn
        
        Private columnTipoEfectoID As System.Data.DataColumn
        
        Private columnFormaEfectoID As System.Data.DataColumn
        
        Private columnTempBanco As System.Data.DataColumn
        
        Private columnTempFormaEfecto As System.Data.DataColumn
        
        Private columnTempTipoEfecto As System.Data.DataColumn
        
        Private columnTempIDRemesa As System.Data.DataColumn
        
        Private columnTempCtaBancaria As System.Data.DataColumn
        
        Private columnTempImporte As System.Data.DataColumn
        
        Private columnTempNumEfectos As System.Data.DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            ' Sets the table name first, then runs InitClass between BeginInit and EndInit so
            ' column setup completes as one initialization.
            MyBase.New
            Me.TableName = "Remesas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is copied only when it differs from the owning DataSet's. Otherwise
            ' the table keeps inheriting it. The source table must belong to a DataSet for these
            ' comparisons.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locale is compared through its string form and, like Namespace below, is copied only
            ' when it differs from the DataSet's value.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied, whatever the DataSet holds.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' After base deserialization restores the table, InitVars is called again so the
            ' column fields and properties are usable.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns its cached field, so code can refer to columns without
        ''' looking them up by name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDRemesaColumn() As System.Data.DataColumn
            Get
                Return Me.columnIDRemesa
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaCreacionColumn() As System.Data.DataColumn
            Get
                Return Me.columnFechaCreacion
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnviadaColumn() As System.Data.DataColumn
            Get
                Return Me.columnEnviada
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BancoIDColumn() As System.Data.DataColumn
            Get
                Return Me.columnBancoID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaValorColumn() As System.Data.DataColumn
            Get
                Return Me.columnFechaValor
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoEfectoIDColumn() As System.Data.DataColumn
            Get
                Return Me.columnTipoEfectoID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FormaEfectoIDColumn() As System.Data.DataColumn
            Get
                Return Me.columnFormaEfectoID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempBancoColumn() As System.Data.DataColumn
            Get
                Return Me.columnTempBanco
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempFormaEfectoColumn() As System.Data.DataColumn
            Get
                Return Me.columnTempFormaEfecto
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempTipoEfectoColumn() As System.Data.DataColumn
            Get
                Return Me.columnTempTipoEfecto
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempIDRemesaColumn() As System.Data.DataColumn
            Get
                Return Me.columnTempIDRemesa
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempCtaBancariaColumn() As System.Data.DataColumn
            Get
                Return Me.columnTempCtaBancaria
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempImporteColumn() As System.Data.DataColumn
            Get
                Return Me.columnTempImporte
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempNumEfectosColumn() As System.Data.DataColumn
            Get
                Return Me.columnTempNumEfectos
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Returns the number of rows in the table's Rows collection, including rows in any
                ' row state that collection holds.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As RemesasRow
            Get
                ' Casts the row at the given position to RemesasRow. An index outside the Rows
                ' range fails inside the Rows collection.
                Return CType(Me.Rows(index),RemesasRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed row-change events for this table. Their handlers receive the
        ''' RemesasRowChangeEventHandler arguments.
        ''' </summary>
        Public Event RemesasRowChanging As RemesasRowChangeEventHandler
        
        Public Event RemesasRowChanged As RemesasRowChangeEventHandler
        
        Public Event RemesasRowDeleting As RemesasRowChangeEventHandler
        
        Public Event RemesasRowDeleted As RemesasRowChangeEventHandler
        
    End Class
    
End Class
