Imports System.Globalization
Imports <xmlns="urn:iso:std:iso:20022:tech:xsd:pain.008.001.02">

''' <summary>
''' Convierte el fichero SEPA de registros de 600 posiciones de una remesa en el fichero XML ISO 20022
''' que toma el banco: pain.008.001.02 (adeudos, Norma 19) o pain.001.001.03 (transferencias, Norma 34).
''' El XML se escribe junto al fichero, con extensión xml.
''' </summary>
Partial Public Class RemesasXML

    ''' <summary>
    ''' Selects which builder runs, and so which pain message and namespace the output uses.
    ''' </summary>
    Public Enum Norma
        Norma19
        Norma34
    End Enum

    ''' <param name="Fichero">Fichero SEPA de la remesa</param>
    ''' <param name="SWIFT">BIC del banco de la empresa (acreedor en Norma 19, ordenante en Norma 34)</param>
    ''' <returns>El fichero XML escrito</returns>
    Public Shared Function ConversorSEPA_XML(ByVal Fichero As String, ByVal SWIFT As String, ByVal Norma As Norma) As String
        ' Every line of the file is kept, blank ones included, and the builders pick records by
        ' their leading prefix and pass over the rest. Decoding as ASCII turns any byte above 127
        ' into '?'.
        Dim Lineas() As String = IO.File.ReadAllLines(Fichero, Text.Encoding.ASCII)
        ' Appended after a slash to MsgId and PmtInfId; for "remesa01.txt" it is "remesa01".
        Dim Nombre As String = IO.Path.GetFileNameWithoutExtension(Fichero)
        ' ChangeExtension replaces only the last extension, so "remesa01.txt" becomes
        ' "remesa01.xml" in the same folder. Save overwrites any file already there.
        Dim FicheroXML As String = IO.Path.ChangeExtension(Fichero, "xml")

        Try
            ' Any value other than Norma19 is handled as a transfer file.
            If Norma = Norma.Norma19 Then
                ' The whole document is built in memory before Save, so a malformed line throws
                ' before the XML file is created or overwritten.
                DocumentoNorma19(Lineas, Nombre, SWIFT).Save(FicheroXML)
            Else
                DocumentoNorma34(Lineas, Nombre, SWIFT).Save(FicheroXML)
            End If
            Return FicheroXML
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Un PmtInf por cada bloque 02 (acreedor y fecha de cobro) con los adeudos 03 que le siguen.
    ''' </summary>
    Private Shared Function DocumentoNorma19(ByVal Lineas() As String, ByVal Nombre As String, ByVal SWIFT As String) As XDocument
        ' First and Last throw InvalidOperationException when there is no 01 or 99 line; with
        ' several 99 lines, the last one supplies the group totals.
        Dim Cabecera As String = Lineas.First(Function(l) l.StartsWith("01"))
        Dim Total As String = Lineas.Last(Function(l) l.StartsWith("99"))

        Return <?xml version="1.0" encoding="utf-8"?>
                    <Document>
                        <CstmrDrctDbtInitn>
                            <GrpHdr>
                                <MsgId><%= Cabecera.Substring(115, 8) & "/" & Nombre %></MsgId>
                                <CreDtTm><%= Now.ToString("yyyy-MM-dd\THH:mm:ss") %></CreDtTm>
                                <NbOfTxs><%= CInt(Total.Substring(19, 8)) %></NbOfTxs>
                                <CtrlSum><%= Importe(Total.Substring(2, 17)) %></CtrlSum>
                                <InitgPty>
                                    <Nm><%= Cabecera.Substring(45, 70).Trim %></Nm>
                                    <Id><OrgId><Othr><Id><%= Cabecera.Substring(10, 35).Trim %></Id></Othr></OrgId></Id>
                                </InitgPty>
                            </GrpHdr>
                            <%= From i In Enumerable.Range(0, Lineas.Length) Where Lineas(i).StartsWith("02")
                                Let c = Lineas(i), Adeudos = Lineas.Skip(i + 1).TakeWhile(Function(l) l.StartsWith("03")).ToList
                                Select
                                <PmtInf>
                                    <PmtInfId><%= c.Substring(45, 8) & "/" & Nombre %></PmtInfId>
                                    <PmtMtd>DD</PmtMtd>
                                    <BtchBookg>true</BtchBookg>
                                    <NbOfTxs><%= Adeudos.Count %></NbOfTxs>
                                    <CtrlSum><%= Importe(Adeudos.Sum(Function(a) CDec(a.Substring(88, 11)))) %></CtrlSum>
                                    <PmtTpInf>
                                        <SvcLvl><Cd>SEPA</Cd></SvcLvl>
                                        <LclInstrm><Cd>COR1</Cd></LclInstrm>
                                        <SeqTp>RCUR</SeqTp>
                                    </PmtTpInf>
                                    <ReqdColltnDt><%= Fecha(c.Substring(45, 8)) %></ReqdColltnDt>
                                    <Cdtr>
                                        <Nm><%= c.Substring(53, 70).Trim %></Nm>
                                        <PstlAdr>
                                            <Ctry><%= c.Substring(263, 2) %></Ctry>
                                            <AdrLine><%= c.Substring(123, 50).Trim %></AdrLine>
                                            <AdrLine><%= c.Substring(173, 50).Trim %></AdrLine>
                                        </PstlAdr>
                                    </Cdtr>
                                    <CdtrAcct><Id><IBAN><%= c.Substring(265, 34).Trim %></IBAN></Id></CdtrAcct>
                                    <CdtrAgt><FinInstnId><BIC><%= Trim(SWIFT) %></BIC></FinInstnId></CdtrAgt>
                                    <ChrgBr>SLEV</ChrgBr>
                                    <CdtrSchmeId><Id><PrvtId><Othr>
                                        <Id><%= c.Substring(10, 35).Trim %></Id>
                                        <SchmeNm><Prtry>SEPA</Prtry></SchmeNm>
                                    </Othr></PrvtId></Id></CdtrSchmeId>
                                    <%= From a In Adeudos Select
                                        <DrctDbtTxInf>
                                            <PmtId><EndToEndId><%= a.Substring(10, 35).Trim %></EndToEndId></PmtId>
                                            <InstdAmt Ccy="EUR"><%= Importe(a.Substring(88, 11)) %></InstdAmt>
                                            <%= If(a.Substring(99, 8).Trim = String.Empty, Nothing,
                                                <DrctDbtTx>
                                                    <MndtRltdInf>
                                                        <MndtId><%= a.Substring(45, 35).Trim %></MndtId>
                                                        <DtOfSgntr><%= Fecha(a.Substring(99, 8)) %></DtOfSgntr>
                                                    </MndtRltdInf>
                                                </DrctDbtTx>) %>
                                            <DbtrAgt><FinInstnId><BIC><%= a.Substring(107, 11).Trim %></BIC></FinInstnId></DbtrAgt>
                                            <Dbtr>
                                                <Nm><%= a.Substring(118, 70).Trim %></Nm>
                                                <PstlAdr>
                                                    <Ctry><%= a.Substring(328, 2) %></Ctry>
                                                    <AdrLine><%= a.Substring(188, 50).Trim %></AdrLine>
                                                    <AdrLine><%= a.Substring(238, 50).Trim %></AdrLine>
                                                </PstlAdr>
                                            </Dbtr>
                                            <DbtrAcct><Id><IBAN><%= a.Substring(403, 34).Trim %></IBAN></Id></DbtrAcct>
                                            <RmtInf><Ustrd><%= a.Substring(441, 140).Trim %></Ustrd></RmtInf>
                                        </DrctDbtTxInf> %>
                                </PmtInf> %>
                        </CstmrDrctDbtInitn>
                    </Document>
    End Function

    ''' <summary>Importe en céntimos del fichero ("00000123456") como euros con punto ("1234.56").</summary>
    Private Shared Function Importe(ByVal Centimos As Decimal) As String
        ' Callers pass the cent fields as strings, which are converted implicitly to Decimal:
        ' "00000123456" becomes 123456 and then "1234.56", and "00000000005" gives "0.05".
        ' InvariantCulture keeps the dot as separator whatever the machine's culture is; a
        ' non-numeric field throws InvalidCastException.
        Return (Centimos / 100).ToString("0.00", CultureInfo.InvariantCulture)
    End Function

    ''' <summary>Fecha del fichero (aaaammdd) en formato ISO (aaaa-mm-dd).</summary>
    Private Shared Function Fecha(ByVal AAAAMMDD As String) As String
        ' The string is split by position without any check: "12345678" becomes "1234-56-78", and
        ' fewer than eight characters makes Substring throw.
        Return AAAAMMDD.Substring(0, 4) & "-" & AAAAMMDD.Substring(4, 2) & "-" & AAAAMMDD.Substring(6, 2)
    End Function

End Class
