' RemesasXML.ConversorSEPA_XML over SEPA files laid out record by record as RemesasDS.CrearBinarioSEPA writes them
' (003 RemesasDS.LineaRemesa.vb, EscribeLineaRemesa): 600-character lines, amounts in cents, fields padded with String.Format.
Imports BRANOTRA

Namespace BRANOTRATests

    Public Class RemesasXMLTests

        Private Const CIF As String = "B12345678"
        Private Const Empresa As String = "TALLERES EJEMPLO SL"
        Private Const IBANEmpresa As String = "ES7921000813610123456789"

        ''' <summary>
        ''' Pads Valor on the right with spaces to Ancho characters, using a negative alignment:
        ''' C("101", 35) gives "101" and 32 spaces. String.Format alignment never truncates, so a
        ''' value longer than Ancho would push every later field out of its fixed offset.
        ''' </summary>
        Private Shared Function C(Valor As String, Ancho As Integer) As String
            Return String.Format("{0,-" & Ancho & "}", Valor)
        End Function

        Private Shared Function Fichero(ParamArray Lineas() As String) As String
            Dim Ruta As String = Path.Combine(Path.GetTempPath(), "elvaza-" & Guid.NewGuid().ToString("N"), "R7.txt")
            Directory.CreateDirectory(Path.GetDirectoryName(Ruta))
            File.WriteAllLines(Ruta, Lineas, Text.Encoding.ASCII)
            Return Ruta
        End Function

        ''' <summary>
        ''' Builds one 600-character type 03 debit record: the field widths add up to
        ''' 2+5+3+35+35+4+4+11+8+11+70+50+50+40+2+1+1+35+35+1+34+4+140+19. The amount is in cents
        ''' with 11 zero-padded digits: 123456 becomes "00000123456", which the converter must read
        ''' back as 1234.56.
        ''' </summary>
        Private Shared Function Adeudo19(Efecto As String, Mandato As String, FechaMandato As String, Centimos As Decimal, BIC As String, Nombre As String, IBAN As String, Concepto As String) As String
            Return "03" & "19143" & "003" & C(Efecto, 35) & C(Mandato, 35) & "RCUR" & "CASH" & String.Format("{0,11:00000000000}", Centimos) &
                   C(FechaMandato, 8) & C(BIC, 11) & C(Nombre, 70) & C("Calle Mayor 1", 50) & C("28001 Madrid", 50) & C("Madrid", 40) &
                   "ES" & "1" & "I" & C("12345678Z", 35) & Space(35) & "A" & C(IBAN, 34) & "CASH" & C(Concepto, 140) & Space(19)
        End Function

        <Fact>
        Public Sub Norma19_CadaAdeudoLlevaSuImporteIBANYMandato()
            ' The 35-character creditor identifier shared by records 01 and 02; totals 04 and 05
            ' repeat the same text inline.
            Dim Acreedor As String = "ES" & "12" & C("000", 3) & C(CIF, 28)
            ' Records 01, 02, 03, 03, 04, 05 and 99. The totals are 123456 + 10000 = 133456 cents
            ' over 2 debits. The running record counts are 4 (02 to 04), 5 (02 to 05) and 7 (every
            ' line). The second debit leaves the mandate and its date blank.
            Dim Ruta As String = Fichero(
                "01" & "19143" & "001" & Acreedor & C(Empresa, 70) & "20250310" & "PRE20250310101500" & "00000" & C(CIF, 13) & "2100" & "0813" & Space(434),
                "02" & "19143" & "002" & Acreedor & "20250315" & C(Empresa, 70) & C("Poligono 3", 50) & C("50001 Zaragoza", 50) & C("Zaragoza", 40) & "ES" & C(IBANEmpresa, 34) & Space(301),
                Adeudo19("101", "MANDATO-1", "20240105", 123456D, "BBVAESMMXXX", "CLIENTE UNO SA", "ES9121000418450200051332", "Factura F25-0001"),
                Adeudo19("102", "", "", 10000D, "", "PROVEEDOR DOS SL", "ES6000491500051234567892", "Factura F25-0002"),
                "04" & "ES" & "12" & C("000", 3) & C(CIF, 28) & "20250315" & String.Format("{0,17:00000000000000000}", 133456D) & "00000002" & "0000000004" & Space(520),
                "05" & "ES" & "12" & C("000", 3) & C(CIF, 28) & String.Format("{0,17:00000000000000000}", 133456D) & "00000002" & "0000000005" & Space(528),
                "99" & String.Format("{0,17:00000000000000000}", 133456D) & "00000002" & "0000000007" & Space(563))

            ' The creditor agent's BIC is passed here rather than read from the file. The call
            ' returns the path of the XML it writes.
            Dim XML As String = RemesasXML.ConversorSEPA_XML(Ruta, "CAIXESBBXXX", RemesasXML.Norma.Norma19)

            Assert.Equal(Path.ChangeExtension(Ruta, "xml"), XML)
            ' The namespace must match exactly, or Descendants finds nothing and Single throws.
            Dim ns As XNamespace = "urn:iso:std:iso:20022:tech:xsd:pain.008.001.02"
            Dim Doc As XDocument = XDocument.Load(XML)
            Assert.Equal("2", Doc.Descendants(ns + "GrpHdr").Elements(ns + "NbOfTxs").Single().Value)
            ' 133456 cents gives "1334.56": a dot separator and two decimals.
            Assert.Equal("1334.56", Doc.Descendants(ns + "GrpHdr").Elements(ns + "CtrlSum").Single().Value)
            Dim Pago As XElement = Doc.Descendants(ns + "PmtInf").Single()
            Assert.Equal("2025-03-15", Pago.Element(ns + "ReqdColltnDt").Value)
            Assert.Equal(IBANEmpresa, Pago.Element(ns + "CdtrAcct").Value)
            Assert.Equal("CAIXESBBXXX", Pago.Element(ns + "CdtrAgt").Value)
            ' Takes the last Id in document order inside CdtrSchmeId. The 28-character padding of
            ' the CIF must come out trimmed.
            Assert.Equal("ES12000B12345678", Pago.Element(ns + "CdtrSchmeId").Descendants(ns + "Id").Last().Value)

            Dim Adeudos As List(Of XElement) = Pago.Elements(ns + "DrctDbtTxInf").ToList()
            ' File order is kept, and 10000 cents keeps its trailing zeros as "100.00".
            Assert.Equal({"1234.56", "100.00"}, Adeudos.Select(Function(a) a.Element(ns + "InstdAmt").Value))
            Assert.Equal({"ES9121000418450200051332", "ES6000491500051234567892"}, Adeudos.Select(Function(a) a.Element(ns + "DbtrAcct").Value))
            Assert.Equal("MANDATO-1", Adeudos(0).Descendants(ns + "MndtId").Single().Value)
            Assert.Equal("2024-01-05", Adeudos(0).Descendants(ns + "DtOfSgntr").Single().Value)
            ' A blank mandate and date produce no DrctDbtTx element at all, rather than empty
            ' children.
            Assert.Empty(Adeudos(1).Elements(ns + "DrctDbtTx"))
            Assert.Equal("CLIENTE UNO SA", Adeudos(0).Element(ns + "Dbtr").Element(ns + "Nm").Value)
        End Sub

        <Fact>
        Public Sub Norma34_CadaTransferenciaLlevaSuImporteIBANYBeneficiario()
            ' Records 01, 02, 03, 04 and 99, with one transfer of 8990 cents. Record 04 counts 3
            ' lines (02 to 04) and record 99 counts 5. Record 01 carries a creation date of
            ' 20250310 and an execution date of 20250320.
            Dim Ruta As String = Fichero(
                "01" & "ORD" & "34145" & "001" & C(CIF, 9) & C("000", 3) & "20250310" & "20250320" & "A" & C(IBANEmpresa, 34) & "0" &
                    C(Empresa, 70) & C("Poligono 3", 50) & C("50001 Zaragoza", 50) & C("Zaragoza", 40) & "ES" & Space(311),
                "02" & "SCT" & "34145" & C(CIF, 9) & C("000", 3) & Space(578),
                "03" & "SCT" & "34145" & "002" & C(CIF, 35) & "A" & C("ES6000491500051234567892", 34) & String.Format("{0,11:00000000000}", 8990D) & "3" &
                    C("BSCHESMMXXX", 11) & C("PROVEEDOR DOS SL", 70) & C("Calle Mayor 1", 50) & C("28001 Madrid", 50) & C("Madrid", 40) & "ES" &
                    C("Pago factura 77", 140) & Space(35) & "CASH" & "CASH" & Space(99),
                "04" & "SCT" & String.Format("{0,17:00000000000000000}", 8990D) & "00000001" & "0000000003" & Space(560),
                "99" & "ORD" & String.Format("{0,17:00000000000000000}", 8990D) & "00000001" & "0000000005" & Space(560))

            Dim ns As XNamespace = "urn:iso:std:iso:20022:tech:xsd:pain.001.001.03"
            Dim Doc As XDocument = XDocument.Load(RemesasXML.ConversorSEPA_XML(Ruta, "CAIXESBBXXX", RemesasXML.Norma.Norma34))

            Assert.Equal("89.90", Doc.Descendants(ns + "GrpHdr").Elements(ns + "CtrlSum").Single().Value)
            Dim Pago As XElement = Doc.Descendants(ns + "PmtInf").Single()
            ' The second date of record 01, not the creation date.
            Assert.Equal("2025-03-20", Pago.Element(ns + "ReqdExctnDt").Value)
            Assert.Equal(IBANEmpresa, Pago.Element(ns + "DbtrAcct").Value)
            Assert.Equal("CAIXESBBXXX", Pago.Element(ns + "DbtrAgt").Value)
            Dim Transferencia As XElement = Pago.Elements(ns + "CdtTrfTxInf").Single()
            Assert.Equal("89.90", Transferencia.Element(ns + "Amt").Value)
            Assert.Equal("ES6000491500051234567892", Transferencia.Element(ns + "CdtrAcct").Value)
            Assert.Equal("BSCHESMMXXX", Transferencia.Element(ns + "CdtrAgt").Value)
            Assert.Equal("PROVEEDOR DOS SL", Transferencia.Element(ns + "Cdtr").Element(ns + "Nm").Value)
            ' The 140-character concept must come back without its padding.
            Assert.Equal("Pago factura 77", Transferencia.Element(ns + "RmtInf").Value)
        End Sub
    End Class

End Namespace
