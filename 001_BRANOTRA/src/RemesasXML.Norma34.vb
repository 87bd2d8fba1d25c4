Imports <xmlns="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03">

''' <summary>
''' Transferencias (Norma 34) como pain.001.001.03.
''' </summary>
Partial Public Class RemesasXML

    ''' <summary>
    ''' Builds a single PmtInf for the whole file. The 01 header supplies the debtor's name,
    ''' address, IBAN and initiating-party id, the last 99 record supplies the group-header count
    ''' and sum, and every 03SCT line becomes one CdtTrfTxInf. Offsets are zero-based Substring
    ''' positions into the fixed-width records. XML namespace imports apply per file, so the
    ''' literals here take pain.001.001.03 while those in the other part of the class take
    ''' pain.008.001.02.
    ''' </summary>
    Private Shared Function DocumentoNorma34(ByVal Lineas() As String, ByVal Nombre As String, ByVal SWIFT As String) As XDocument
        ' First and Last throw InvalidOperationException when no line has the prefix; if there are
        ' several 99 lines, the totals come from the final one.
        Dim Cabecera As String = Lineas.First(Function(l) l.StartsWith("01"))
        Dim Total As String = Lineas.Last(Function(l) l.StartsWith("99"))
        ' Only lines starting with 03SCT are transfers. The PmtInf count and sum are recomputed
        ' from these lines, while the GrpHdr values are copied from the 99 record, so the two come
        ' from different sources.
        Dim Transferencias As List(Of String) = Lineas.Where(Function(l) l.StartsWith("03SCT")).ToList
        ' PmtInfId and ReqdExctnDt both use the eight characters at offset 33, which Fecha splits
        ' as aaaammdd. The PmtInf CtrlSum adds the raw cent fields and divides once: "00000001050"
        ' and "00000002000" give 3050 cents, written as "30.50". A transfer line shorter than 458
        ' characters (offset 318 plus 140) makes Substring throw ArgumentOutOfRangeException.
        Return <?xml version="1.0" encoding="utf-8"?>
                    <Document>
                        <CstmrCdtTrfInitn>
                            <GrpHdr>
                                <MsgId><%= Cabecera.Substring(25, 8) & "/" & Nombre %></MsgId>
                                <CreDtTm><%= Now.ToString("yyyy-MM-dd\THH:mm:ss") %></CreDtTm>
                                <NbOfTxs><%= CInt(Total.Substring(22, 8)) %></NbOfTxs>
                                <CtrlSum><%= Importe(Total.Substring(5, 17)) %></CtrlSum>
                                <InitgPty>
                                    <Nm><%= Cabecera.Substring(77, 70).Trim %></Nm>
                                    <Id><OrgId><Othr><Id><%= Cabecera.Substring(13, 9).Trim %></Id></Othr></OrgId></Id>
                                </InitgPty>
                            </GrpHdr>
                            <PmtInf>
                                <PmtInfId><%= Cabecera.Substring(33, 8) & "/" & Nombre %></PmtInfId>
                                <PmtMtd>TRF</PmtMtd>
                                <NbOfTxs><%= Transferencias.Count %></NbOfTxs>
                                <CtrlSum><%= Importe(Transferencias.Sum(Function(t) CDec(t.Substring(83, 11)))) %></CtrlSum>
                                <PmtTpInf><SvcLvl><Cd>SEPA</Cd></SvcLvl></PmtTpInf>
                                <ReqdExctnDt><%= Fecha(Cabecera.Substring(33, 8)) %></ReqdExctnDt>
                                <Dbtr>
                                    <Nm><%= Cabecera.Substring(77, 70).Trim %></Nm>
                                    <PstlAdr>
                                        <Ctry><%= Cabecera.Substring(287, 2) %></Ctry>
                                        <AdrLine><%= Cabecera.Substring(147, 50).Trim %></AdrLine>
                                        <AdrLine><%= Cabecera.Substring(197, 50).Trim %></AdrLine>
                                    </PstlAdr>
                                </Dbtr>
                                <DbtrAcct><Id><IBAN><%= Cabecera.Substring(42, 34).Trim %></IBAN></Id></DbtrAcct>
                                <DbtrAgt><FinInstnId><BIC><%= Trim(SWIFT) %></BIC></FinInstnId></DbtrAgt>
                                <ChrgBr>SLEV</ChrgBr>
                                <%= From t In Transferencias Select
                                    <CdtTrfTxInf>
                                        <PmtId><EndToEndId><%= t.Substring(13, 35).Trim %></EndToEndId></PmtId>
                                        <Amt><InstdAmt Ccy="EUR"><%= Importe(t.Substring(83, 11)) %></InstdAmt></Amt>
                                        <CdtrAgt><FinInstnId><BIC><%= t.Substring(95, 11).Trim %></BIC></FinInstnId></CdtrAgt>
                                        <Cdtr>
                                            <Nm><%= t.Substring(106, 70).Trim %></Nm>
                                            <PstlAdr>
                                                <Ctry><%= t.Substring(316, 2) %></Ctry>
                                                <AdrLine><%= t.Substring(176, 50).Trim %></AdrLine>
                                                <AdrLine><%= t.Substring(226, 50).Trim %></AdrLine>
                                            </PstlAdr>
                                        </Cdtr>
                                        <CdtrAcct><Id><IBAN><%= t.Substring(49, 34).Trim %></IBAN></Id></CdtrAcct>
                                        <RmtInf><Ustrd><%= t.Substring(318, 140).Trim %></Ustrd></RmtInf>
                                    </CdtTrfTxInf> %>
                            </PmtInf>
                        </CstmrCdtTrfInitn>
                    </Document>
    End Function

End Class
