' Writes one fixed-width line of a bank remittance file per call to EscribeLineaRemesa. The
' record's TipoRegistro selects one of three families of layouts: Norma19 debits, Norma34
' transfers and Norma58 records. The method gathers company data through EmpresaDS, the remesa's
' bank through BancosDS, and the client or supplier behind each record through ClientesDS or
' ProveedoresDS. Each value is padded or cut to its width and appended to a StringBuilder, and the
' whole line goes to the caller's StreamWriter in one WriteLine. The total records get their
' amounts from the remesa helpers and their counts from the ArrayList of records passed in. When
' data is missing or invalid, the method raises one of the class's error events and returns False
' without writing the line.
Partial Public Class RemesasDS
    Inherits DataSet
    Implements IMantenimiento, IReglas

    ''' <summary>
    ''' Writes at most one line per call. Every case follows the same shape: look up the data, check
    ''' it in a fixed order, then append the fields and write. Because the write comes last, a
    ''' failed check leaves no partial line in the stream, and the event that is raised names only
    ''' the first check that failed. If TipoRegistro matches none of the cases, nothing is written
    ''' and the result is still True. IDRemesa must name a row in Remesas, and Registros is read
    ''' only by the total records to count entries.
    ''' </summary>
    Private Function EscribeLineaRemesa(ByRef strW As System.IO.StreamWriter, _
                                        ByVal IDRemesa As Integer, _
                                        ByVal Registro As RegistroRemesa, _
                                        ByVal Registros As ArrayList) As Boolean

        ' Exceptions are caught only to be thrown again, so they still reach the caller. False is
        ' kept for validation failures, each of which has raised an event. One source of
        ' exceptions: if no remesa row matches IDRemesa, FindByIDRemesa returns Nothing and the
        ' next access to BancoID throws. Another: a Dame helper that returns Nothing makes the
        ' following .Length call throw.
        Try
            ' The builder is new on each call, so a line never carries fields over from an earlier
            ' record.
            Dim strLinea As New System.Text.StringBuilder

            ' Each branch appends its fields in the exact order of the fixed layout. Moving an
            ' Append, or changing a width, shifts every later field on the line.
            Select Case Registro.TipoRegistro
                ' Norma19 presenter header. The checks run in this order: bank account present,
                ' account passes DigitoControl, bank suffix present, company name present, company
                ' CIF present.
                Case TipoRegistroRemesa.CabeceraPresentadorNorma19
                    'ENT////////////////////////////////////
                    Dim RemesaRow As RemesasRow = Remesas.FindByIDRemesa(IDRemesa)
                    ' The account is cleaned by EliminaCaracteresRaros before it is checked and
                    ' sliced. Every later test and substring therefore sees the cleaned text, not
                    ' the value as stored.
                    Dim cuentaAcreedor As String = Comun.EliminaCaracteresRaros(BancosDS.DameCuentaBancaria(RemesaRow.BancoID))
                    ' An empty cleaned account stops the line before the check digits are tested.
                    ' The account-missing event and the wrong-check-digit event therefore never
                    ' fire together.
                    If cuentaAcreedor = String.Empty Then
                        RaiseEvent onErrorRemesandoSinCuentaCompleta()
                        Return False
                    End If
                    ' The check-digit test runs on the cleaned account. An account that fails it
                    ' never reaches the slicing below.
                    If Not BRANOTRA.Comun.DigitoControl(cuentaAcreedor) Then
                        RaiseEvent onErrorRemesandoSinDCCorrecto()
                        Return False
                    End If
                    ' Mid is 1-based. The first four characters fill the bank field and characters
                    ' five to eight fill the branch field. A shorter string makes Mid return fewer
                    ' characters rather than throw.
                    Dim entAcreedor As String = Mid(cuentaAcreedor, 1, 4)
                    Dim sucAcreedor As String = Mid(cuentaAcreedor, 5, 4)
                    ' The suffix comes from the remesa's bank, not from the company. Each bank
                    ' used for a remesa must have its own suffix.
                    Dim codSufijo As String = BancosDS.DameCodSufijo(RemesaRow.BancoID)
                    If codSufijo = String.Empty Then
                        RaiseEvent onErrorRemesandoSinCodigoSufijo()
                        Return False
                    End If
                    Dim razonSocial As String = EmpresaDS.DameRazonSocial
                    If razonSocial = String.Empty Then
                        RaiseEvent onErrorRemesandoSinRazonSocial()
                        Return False
                    End If
                    ' The CIF is cleaned right after it is read. The cleaned value feeds
                    ' DigitoControlAcreedor and every identification field, so all of them agree.
                    Dim cifAcreedor As String = EmpresaDS.DameCIF
                    cifAcreedor = Comun.EliminaCaracteresRaros(cifAcreedor)
                    If cifAcreedor = String.Empty Then
                        RaiseEvent onErrorRemesandoSinCIF()
                        Return False
                    End If
                    ' The record type, the class and the constant are fixed literals. They are
                    ' what mark this line as the presenter header in the file.
                    strLinea.Append("01") 'Tipo de Registro 2
                    strLinea.Append("19143") 'Clase de Adeudo 5
                    strLinea.Append("001") 'Constante 3
                    strLinea.Append("ES") 'Código de Pais del Acreedor 2
                    ' The check value is computed from the cleaned CIF on every call. Each Norma19
                    ' header and total line that identifies the creditor gets it the same way, so
                    ' all of them stay consistent.
                    strLinea.Append(DigitoControlAcreedor(cifAcreedor)) 'Dígito Control Acreedor 2
                    ' Substring keeps at most three characters and the negative alignment pads on
                    ' the right, so the field is always exactly three wide. For example, "1"
                    ' becomes "1" followed by two spaces, and a five-character suffix keeps only
                    ' its first three.
                    strLinea.AppendFormat("{0,-3:}", codSufijo.Substring(0, IIf(codSufijo.Length > 3, 3, codSufijo.Length))) 'Sufijo 3
                    ' The same cut-then-pad pattern gives exactly 28 characters. A 9-character CIF
                    ' is followed by 19 spaces.
                    strLinea.AppendFormat("{0,-28:}", cifAcreedor.Substring(0, IIf(cifAcreedor.Length > 28, 28, cifAcreedor.Length))) 'Identificación del Acreedor 28
                    strLinea.AppendFormat("{0,-70:}", razonSocial.Substring(0, IIf(razonSocial.Length > 70, 70, razonSocial.Length))) 'Nombre del Presentador 70
                    ' The creation date of the remesa row, not the current date. Regenerating the
                    ' file later writes the same date.
                    strLinea.Append(RemesaRow.FechaCreacion.ToString("yyyyMMdd")) 'Fecha de Confección de la Remesa 8
                    ' The reference is "PRE", then the creation timestamp down to the second, then
                    ' five zeros. It is unique only as long as no two remesas share a creation
                    ' second.
                    strLinea.Append("PRE" & RemesaRow.FechaCreacion.ToString("yyyyMMddHHmmss") & "00000") 'Referencia Única del Envío Asignada por el Acreedor 20
                    ' The same cleaned CIF again, this time cut to 13 characters and padded on the
                    ' right.
                    strLinea.AppendFormat("{0,-13:}", cifAcreedor.Substring(0, IIf(cifAcreedor.Length > 13, 13, cifAcreedor.Length))) 'Referencia o tipo de servicio suministrado 13
                    ' Positive alignment right-aligns the slice in four characters. Because Mid
                    ' normally returns four characters here, no padding appears.
                    strLinea.AppendFormat("{0,4:000}", entAcreedor) 'Banco de la Presentación 4
                    strLinea.AppendFormat("{0,4:000}", sucAcreedor) 'Sucursal del Banco presentador 4
                    ' Trailing spaces fill the free area so the record reaches its fixed length.
                    strLinea.Append(Space(434)) 'Libre 434
                    ' This is the only write in this branch. It happens after every check has
                    ' passed.
                    strW.WriteLine(strLinea.ToString)
                    RemesaRow = Nothing
                ' Norma19 creditor-and-date header, one per execution date. Beyond the presenter
                ' header's checks, it also requires the bank's stored IBAN to match the one
                ' computed from the account.
                Case TipoRegistroRemesa.CabeceraAcreedorFechaNorma19
                    'FH //////////////////////////////////////
                    Dim RemesaRow As RemesasRow = Remesas.FindByIDRemesa(IDRemesa)
                    Dim cuentaAcreedor As String = Comun.EliminaCaracteresRaros(BancosDS.DameCuentaBancaria(RemesaRow.BancoID))
                    ' The IBAN is read and cleaned before any check runs. It is only compared
                    ' after the account has passed the empty and check-digit tests.
                    Dim IBANAcreedor As String = Comun.EliminaCaracteresRaros(BancosDS.DameIBAN(RemesaRow.BancoID))
                    If cuentaAcreedor = String.Empty Then
                        RaiseEvent onErrorRemesandoSinCuentaCompleta()
                        Return False
                    End If
                    If Not BRANOTRA.Comun.DigitoControl(cuentaAcreedor) Then
                        RaiseEvent onErrorRemesandoSinDCCorrecto()
                        Return False
                    End If
                    ' The stored IBAN must equal what BRANOTRA.Comun.DameIBAN derives from the
                    ' cleaned account. If the IBAN field was not updated when the account changed,
                    ' this check stops the line.
                    If BRANOTRA.Comun.DameIBAN(cuentaAcreedor) <> IBANAcreedor Then
                        RaiseEvent onErrorRemesandoSinIban()
                        Return False
                    End If
                    Dim codSufijo As String = BancosDS.DameCodSufijo(RemesaRow.BancoID)
                    If codSufijo = String.Empty Then
                        RaiseEvent onErrorRemesandoSinCodigoSufijo()
                        Return False
                    End If
                    ' The stored IBAN is prefixed to the cleaned account. That joined value fills
                    ' the 34-character account field, cut at 34 if it is longer.
                    Dim IBANCuentaAcreedor As String = IBANAcreedor & cuentaAcreedor
                    Dim razonSocial As String = EmpresaDS.DameRazonSocial
                    ' The address, town, province and postal code are not validated. Empty values
                    ' simply become spaces in their fields.
                    Dim direccion As String = EmpresaDS.DameDireccion
                    Dim poblacion As String = EmpresaDS.DamePoblacion
                    Dim provincia As String = EmpresaDS.DameProvincia
                    Dim codPostal As String = EmpresaDS.DameCodPostal
                    ' The postal code and the town are joined with one space. If both are empty,
                    ' the field is a single space followed by 49 padding spaces.
                    Dim codPostalPoblacion As String = codPostal & " " & poblacion

                    ' The company name is checked only after all address parts have been read. An
                    ' empty name still stops the line before anything is appended.
                    If razonSocial = String.Empty Then
                        RaiseEvent onErrorRemesandoSinRazonSocial()
                        Return False
                    End If
                    Dim cifAcreedor As String = EmpresaDS.DameCIF
                    cifAcreedor = Comun.EliminaCaracteresRaros(cifAcreedor)
                    If cifAcreedor = String.Empty Then
                        RaiseEvent onErrorRemesandoSinCIF()
                        Return False
                    End If
                    strLinea.Append("02") 'Tipo de Registro 2
                    strLinea.Append("19143") 'Clase de Adeudo 5
                    strLinea.Append("002") 'Constante 3
                    strLinea.Append("ES") 'Código de Pais del Acreedor 2
                    strLinea.Append(DigitoControlAcreedor(cifAcreedor)) 'Dígito Control Acreedor 2
                    strLinea.AppendFormat("{0,-3:}", codSufijo.Substring(0, IIf(codSufijo.Length > 3, 3, codSufijo.Length))) 'Sufijo 3
                    strLinea.AppendFormat("{0,-28:}", cifAcreedor.Substring(0, IIf(cifAcreedor.Length > 28, 28, cifAcreedor.Length))) 'Identificación del Acreedor 28
                    ' The record's own date is used here, not the remesa's creation date. That is
                    ' why there is one header per execution date.
                    strLinea.Append(Registro.Fecha.ToString("yyyyMMdd")) 'Fecha de Ejecución 8
                    strLinea.AppendFormat("{0,-70:}", razonSocial.Substring(0, IIf(razonSocial.Length > 70, 70, razonSocial.Length))) 'Nombre del Acreedor 70
                    strLinea.AppendFormat("{0,-50:}", direccion.Substring(0, IIf(direccion.Length > 50, 50, direccion.Length))) 'Domicilio del Acreedor 50
                    ' The joined postal code and town share one 50-character field. A long town
                    ' name is cut to fit.
                    strLinea.AppendFormat("{0,-50:}", codPostalPoblacion.Substring(0, IIf(codPostalPoblacion.Length > 50, 50, codPostalPoblacion.Length))) 'Codigo Postal y Poblacion del Acreedor 50
                    strLinea.AppendFormat("{0,-40:}", provincia.Substring(0, IIf(provincia.Length > 40, 40, provincia.Length))) 'Provincia y País del Acreedor 40
                    ' The creditor country is a fixed literal, whatever province or address is
                    ' stored.
                    strLinea.Append("ES") 'Código de Pais del Acreedor 2
                    ' Same joined IBAN-and-account value as the creditor field above, with the
                    ' same 34-character cut.
                    strLinea.AppendFormat("{0,-34:}", IBANCuentaAcreedor.Substring(0, IIf(IBANCuentaAcreedor.Length > 34, 34, IBANCuentaAcreedor.Length))) 'Cuenta del Acreedor Adeudada 34
                    strLinea.Append(Space(301)) 'Libre 301
                    strW.WriteLine(strLinea.ToString)
                    RemesaRow = Nothing
                ' Norma19 individual debit for one client or supplier. The checks run in this
                ' order: debtor NIF present, account present, check digits correct, IBAN matches.
                ' Each failure raises the client or supplier version of its event.
                Case TipoRegistroRemesa.IndividualAdeudoNorma19
                    'RC ///////////////////////////////////////////////////
                    Dim codigoSWIFT As String
                    Dim razonSocialDeudor As String
                    Dim direccionDeudor As String
                    Dim poblacionDeudor As String
                    Dim codPostalDeudor As String
                    Dim codPostalPoblacionDeudor As String
                    Dim provinciaDeudor As String
                    Dim cuentaDeudor As String
                    Dim IBANDeudor As String
                    Dim cifDeudor As String
                    ' The mandate fields start empty because only the client branch fills them. A
                    ' supplier's debit line therefore carries spaces in both mandate fields.
                    Dim identMandato As String = String.Empty
                    Dim fechaMandato As String = String.Empty

                    ' The debtor data comes from clients when the subject type is Cliente, and
                    ' from suppliers in every other case.
                    If Registro.TipoSujetoID = TipoSujeto.Cliente Then 'Cliente
                        codigoSWIFT = ClientesDS.DameSWIFT(Registro.SujetoID)
                        razonSocialDeudor = ClientesDS.DameRazonSocial(Registro.SujetoID)
                        direccionDeudor = ClientesDS.DameDireccion(Registro.SujetoID)
                        codPostalDeudor = ClientesDS.DameCodPostal(Registro.SujetoID)
                        poblacionDeudor = ClientesDS.DamePoblacion(Registro.SujetoID)
                        provinciaDeudor = ClientesDS.DameProvincia(Registro.SujetoID)
                        cuentaDeudor = Comun.EliminaCaracteresRaros(ClientesDS.DameCuentaBancaria(Registro.SujetoID))
                        IBANDeudor = Comun.EliminaCaracteresRaros(ClientesDS.DameIBAN(Registro.SujetoID))
                        cifDeudor = Trim(ClientesDS.DameCIF(Registro.SujetoID))

                        'Datos del mandato
                        identMandato = ClientesDS.DameCodigoMandato(Registro.SujetoID)
                        ' The mandate date is formatted only when the client has one. Without it,
                        ' fechaMandato stays empty and the field becomes eight spaces.
                        If ClientesDS.DameTieneFechaMandato(Registro.SujetoID) Then
                            fechaMandato = ClientesDS.DameFechaMandato(Registro.SujetoID).ToString("yyyyMMdd")
                        End If
                    Else 'Proveedor
                        codigoSWIFT = ProveedoresDS.DameSWIFT(Registro.SujetoID)
                        razonSocialDeudor = ProveedoresDS.DameRazonSocial(Registro.SujetoID)
                        direccionDeudor = ProveedoresDS.DameDireccion(Registro.SujetoID)
                        codPostalDeudor = ProveedoresDS.DameCodPostal(Registro.SujetoID)
                        poblacionDeudor = ProveedoresDS.DamePoblacion(Registro.SujetoID)
                        provinciaDeudor = ProveedoresDS.DameProvincia(Registro.SujetoID)
                        cuentaDeudor = Comun.EliminaCaracteresRaros(ProveedoresDS.DameCuentaBancaria(Registro.SujetoID))
                        IBANDeudor = Comun.EliminaCaracteresRaros(ProveedoresDS.DameIBAN(Registro.SujetoID))
                        cifDeudor = Trim(ProveedoresDS.DameCIF(Registro.SujetoID))
                    End If
                    codPostalPoblacionDeudor = codPostalDeudor & " " & poblacionDeudor
                    ' The CIF is trimmed and then cleaned. A value made only of blanks or removed
                    ' characters counts as missing.
                    cifDeudor = Comun.EliminaCaracteresRaros(cifDeudor)
                    If cifDeudor = String.Empty Then
                        ' The error events choose between client and supplier by TipoSujetoID = 1.
                        ' They pass the commercial name so the message can identify the subject.
                        If Registro.TipoSujetoID = 1 Then
                            RaiseEvent onErrorClienteSinNIF(ClientesDS.DameNombreComercial(Registro.SujetoID))
                        Else
                            RaiseEvent onErrorProveedorSinNIF(ProveedoresDS.DameNombreComercial(Registro.SujetoID))
                        End If
                        Return False
                    End If
                    ' Trim adds a second guard against an account made only of blanks after
                    ' cleaning.
                    If Trim(cuentaDeudor) = String.Empty Then
                        If Registro.TipoSujetoID = 1 Then
                            RaiseEvent onErrorClienteSinCuenta(ClientesDS.DameNombreComercial(Registro.SujetoID))
                        Else
                            RaiseEvent onErrorProveedorSinCuenta(ProveedoresDS.DameNombreComercial(Registro.SujetoID))
                        End If
                        Return False
                    End If
                    ' The debtor account gets the same check-digit test as the creditor account.
                    ' Unlike the creditor checks, the events carry the debtor's name.
                    If Not BRANOTRA.Comun.DigitoControl(cuentaDeudor) Then
                        If Registro.TipoSujetoID = 1 Then
                            RaiseEvent onErrorClienteSinDCCorrecto(ClientesDS.DameNombreComercial(Registro.SujetoID))
                        Else
                            RaiseEvent onErrorProveedorSinDCCorrecto(ProveedoresDS.DameNombreComercial(Registro.SujetoID))
                        End If
                        Return False
                    End If
                    ' The debtor's stored IBAN must match the one computed from the account,
                    ' exactly as for the creditor.
                    If BRANOTRA.Comun.DameIBAN(cuentaDeudor) <> IBANDeudor Then
                        If Registro.TipoSujetoID = 1 Then
                            RaiseEvent onErrorClienteSinIban(ClientesDS.DameNombreComercial(Registro.SujetoID))
                        Else
                            RaiseEvent onErrorProveedorSinIban(ProveedoresDS.DameNombreComercial(Registro.SujetoID))
                        End If
                        Return False
                    End If
                    ' Same IBAN-and-account joining as for the creditor, cut to 34 characters when
                    ' written.
                    Dim IBANCuentaDeudor As String = IBANDeudor & cuentaDeudor
                    strLinea.Append("03") 'Tipo de Registro 2
                    strLinea.Append("19143") 'Clase de Adeudo 5
                    strLinea.Append("003") 'Constante 3
                    ' IDEfecto is left-aligned and padded to 35 but not cut. A value longer than
                    ' 35 characters would widen the line.
                    strLinea.AppendFormat("{0,-35:}", Registro.IDEfecto) 'Referencia Única del Acreedor 35
                    ' The mandate reference is cut to 35 characters. For suppliers it is empty, so
                    ' the field is all spaces.
                    strLinea.AppendFormat("{0,-35:}", identMandato.Substring(0, IIf(identMandato.Length > 35, 35, identMandato.Length))) 'Referencia del mandato de domiciliación asignada por el acreedor 35
                    ' These type and modality codes are fixed literals. Every debit line carries
                    ' them, and nothing in the record changes them.
                    strLinea.Append("RCUR") 'Tipo de Adeudo 4
                    strLinea.Append("CASH") 'Modalidad del Adeudo 4
                    ' The amount is converted to cents and zero-padded to 11 digits. For example,
                    ' 123.45 becomes 12345 and is written as 00000012345. The custom format rounds
                    ' any further decimals to a whole number. A value needing more than 11 digits,
                    ' or a negative amount, widens the line instead of being cut.
                    strLinea.AppendFormat("{0,11:00000000000}", CDec(Registro.Importe * 100)) 'Importe del Recibo en Euros 11
                    ' Holds either an 8-character yyyyMMdd date or 8 spaces, so the field width is
                    ' the same in both cases.
                    strLinea.AppendFormat("{0,-8:}", fechaMandato.Substring(0, IIf(fechaMandato.Length > 8, 8, fechaMandato.Length))) 'Fecha Firma del Mandato 8
                    ' The SWIFT code is not validated. An empty code becomes 11 spaces, and a
                    ' longer one is cut to 11.
                    strLinea.AppendFormat("{0,-11:}", codigoSWIFT.Substring(0, IIf(codigoSWIFT.Length > 11, 11, codigoSWIFT.Length))) 'Identificador del Deudor 11
                    strLinea.AppendFormat("{0,-70:}", razonSocialDeudor.Substring(0, IIf(razonSocialDeudor.Length > 70, 70, razonSocialDeudor.Length))) 'Nombre del Deudor 70
                    strLinea.AppendFormat("{0,-50:}", direccionDeudor.Substring(0, IIf(direccionDeudor.Length > 50, 50, direccionDeudor.Length))) 'Domicilio del Deudor 50
                    ' The debtor's postal code and town, joined above with one space, share this
                    ' 50-character field.
                    strLinea.AppendFormat("{0,-50:}", codPostalPoblacionDeudor.Substring(0, IIf(codPostalPoblacionDeudor.Length > 50, 50, codPostalPoblacionDeudor.Length))) 'Codigo Postal y Poblacion del Deudor 50
                    strLinea.AppendFormat("{0,-40:}", provinciaDeudor.Substring(0, IIf(provinciaDeudor.Length > 40, 40, provinciaDeudor.Length))) 'Provincia y País del Deudor 40
                    strLinea.Append("ES") 'Código de Pais del Acreedor 2
                    ' The debtor-identifier flag and the debtor-type letter are fixed. They do not
                    ' depend on whether the subject is a client or a supplier.
                    strLinea.Append("1") 'Identificador de Deudor 1
                    strLinea.Append("I") 'Identificador del Tipo de Deudor 1
                    ' The cleaned debtor CIF is cut to 35 characters. It cannot be empty here
                    ' because of the earlier check.
                    strLinea.AppendFormat("{0,-35:}", cifDeudor.Substring(0, IIf(cifDeudor.Length > 35, 35, cifDeudor.Length))) 'Identificador del Deudor 35
                    strLinea.Append(Space(35)) 'Referencia del Recibo Asignada por el Acreedor 35
                    ' The literal "A" precedes the joined IBAN-and-account value in the debtor
                    ' account field.
                    strLinea.Append("A") 'Forma de Identificación de la Cuenta Deudora 1
                    strLinea.AppendFormat("{0,-34:}", IBANCuentaDeudor.Substring(0, IIf(IBANCuentaDeudor.Length > 34, 34, IBANCuentaDeudor.Length))) 'Cuenta del Deudor Adeudada 34
                    strLinea.Append("CASH") 'Código del Concepto del Recibo 4
                    ' The concept is cut to 140 characters. A Nothing concept would throw here and
                    ' reach the caller as an exception.
                    strLinea.AppendFormat("{0,-140:}", Registro.Concepto.Substring(0, IIf(Registro.Concepto.Length > 140, 140, Registro.Concepto.Length))) 'Concepto del Recibo 140
                    ' Nineteen spaces close the debit record.
                    strLinea.Append(Space(19)) 'Código del Tipo de Relación Comercial por la que se Gira el Adeudo 19
                    strW.WriteLine(strLinea.ToString)
                ' Norma19 per-date total. The amount and the count are both filtered by the
                ' record's date, so it closes one creditor-and-date block.
                Case TipoRegistroRemesa.TotalAcreedorFechaNorma19
                    'FT ////////////////////////////////////////////////////////////////////
                    Dim totRemesa As Decimal
                    Dim RemesaRow As RemesasRow = Remesas.FindByIDRemesa(IDRemesa)
                    ' The amount comes from the remesa's data through DameImporteRemesaFecha, but
                    ' the count comes from the Registros list. The two agree only when the list
                    ' holds exactly that date's effects.
                    totRemesa = DameImporteRemesaFecha(IDRemesa, Registro.Fecha)
                    ' Counts only individual debit records in Registros whose date matches this
                    ' record's date.
                    Dim numEfectos As Integer = DameNumTiposFecha(Registros, TipoRegistroRemesa.IndividualAdeudoNorma19, Registro.Fecha)
                    Dim codSufijo As String = BancosDS.DameCodSufijo(RemesaRow.BancoID)
                    If codSufijo = String.Empty Then
                        RaiseEvent onErrorRemesandoSinCodigoSufijo()
                        Return False
                    End If
                    Dim cifAcreedor As String = EmpresaDS.DameCIF
                    cifAcreedor = Comun.EliminaCaracteresRaros(cifAcreedor)
                    If cifAcreedor = String.Empty Then
                        RaiseEvent onErrorRemesandoSinCIF()
                        Return False
                    End If
                    strLinea.Append("04") 'Tipo de Registro 2
                    strLinea.Append("ES") 'Código de Pais del Acreedor 2
                    strLinea.Append(DigitoControlAcreedor(cifAcreedor)) 'Dígito Control Acreedor 2
                    strLinea.AppendFormat("{0,-3:}", codSufijo.Substring(0, IIf(codSufijo.Length > 3, 3, codSufijo.Length))) 'Sufijo 3
                    strLinea.AppendFormat("{0,-28:}", cifAcreedor.Substring(0, IIf(cifAcreedor.Length > 28, 28, cifAcreedor.Length))) 'Identificación del Acreedor 28
                    strLinea.Append(Registro.Fecha.ToString("yyyyMMdd")) 'Fecha de Ejecución 8
                    ' The date's total in cents, zero-padded to 17 digits. For example, 1500.00 is
                    ' written as 00000000000150000.
                    strLinea.AppendFormat("{0,17:00000000000000000}", CDec(totRemesa * 100)) 'Importe Total de los Adeudos 17
                    ' The number of debits for this date in eight digits, for example 5 becomes
                    ' 00000005.
                    strLinea.AppendFormat("{0,8:00000000}", numEfectos) 'Número de Adeudos Total 8
                    ' The record count adds two to the date's debit count. With 5 debits on the
                    ' date, this writes 0000000007.
                    strLinea.AppendFormat("{0,10:0000000000}", numEfectos + 2) 'Número Total de Registros de Adeudos INDIVIDUALES 10
                    strLinea.Append(Space(520)) 'Libre 520
                    strW.WriteLine(strLinea.ToString)
                    RemesaRow = Nothing
                ' Norma19 creditor total, which covers the whole remesa rather than one date.
                Case TipoRegistroRemesa.TotalAcreedorNorma19
                    'TA ////////////////////////////////////////////////////////////////////
                    Dim totRemesa As Decimal
                    Dim RemesaRow As RemesasRow = Remesas.FindByIDRemesa(IDRemesa)
                    ' The total is taken over the whole remesa, and the count includes every
                    ' individual debit in Registros, whatever its date.
                    totRemesa = DameImporteRemesa(IDRemesa)
                    Dim numEfectos As Integer = DameNumTipos(Registros, TipoRegistroRemesa.IndividualAdeudoNorma19)
                    Dim codSufijo As String = BancosDS.DameCodSufijo(RemesaRow.BancoID)
                    If codSufijo = String.Empty Then
                        RaiseEvent onErrorRemesandoSinCodigoSufijo()
                        Return False
                    End If
                    Dim cifAcreedor As String = EmpresaDS.DameCIF
                    cifAcreedor = Comun.EliminaCaracteresRaros(cifAcreedor)
                    If cifAcreedor = String.Empty Then
                        RaiseEvent onErrorRemesandoSinCIF()
                        Return False
                    End If
                    strLinea.Append("05") 'Tipo de Registro 2
                    strLinea.Append("ES") 'Código de Pais del Acreedor 2
                    strLinea.Append(DigitoControlAcreedor(cifAcreedor)) 'Dígito Control Acreedor 2
                    strLinea.AppendFormat("{0,-3:}", codSufijo.Substring(0, IIf(codSufijo.Length > 3, 3, codSufijo.Length))) 'Sufijo 3
                    strLinea.AppendFormat("{0,-28:}", cifAcreedor.Substring(0, IIf(cifAcreedor.Length > 28, 28, cifAcreedor.Length))) 'Identificación del Acreedor 28
                    strLinea.AppendFormat("{0,17:00000000000000000}", CDec(totRemesa * 100)) 'Importe Total de los Adeudos 17
                    strLinea.AppendFormat("{0,8:00000000}", numEfectos) 'Número de Adeudos Total 8
                    ' Two less than the size of the whole list, whatever kinds of record it holds.
                    ' A list of 12 entries writes 0000000010.
                    strLinea.AppendFormat("{0,10:0000000000}", Registros.Count - 2) 'Número Total de Registros de Adeudos INDIVIDUALES 10
                    strLinea.Append(Space(528)) 'Libre 528
                    strW.WriteLine(strLinea.ToString)
                    RemesaRow = Nothing
                ' Norma19 file trailer, written with record type 99.
                Case TipoRegistroRemesa.TotalFicheroNorma19
                    'TF ////////////////////////////////////////////////////////////////////
                    Dim totRemesa As Decimal
                    Dim RemesaRow As RemesasRow = Remesas.FindByIDRemesa(IDRemesa)
                    totRemesa = DameImporteRemesa(IDRemesa)
                    Dim numEfectos As Integer = DameNumTipos(Registros, TipoRegistroRemesa.IndividualAdeudoNorma19)
                    Dim codSufijo As String = BancosDS.DameCodSufijo(RemesaRow.BancoID)
                    If codSufijo = String.Empty Then
                        RaiseEvent onErrorRemesandoSinCodigoSufijo()
                        Return False
                    End If
                    Dim cifAcreedor As String = EmpresaDS.DameCIF
                    cifAcreedor = Comun.EliminaCaracteresRaros(cifAcreedor)
                    If cifAcreedor = String.Empty Then
                        RaiseEvent onErrorRemesandoSinCIF()
                        Return False
                    End If
                    strLinea.Append("99") 'Tipo de Registro 2
                    strLinea.AppendFormat("{0,17:00000000000000000}", CDec(totRemesa * 100)) 'Importe Total de los Adeudos 17
                    strLinea.AppendFormat("{0,8:00000000}", numEfectos) 'Número de Adeudos Total 8
                    ' The full size of the Registros list, with nothing added or subtracted. A
                    ' list of 12 entries writes 0000000012.
                    strLinea.AppendFormat("{0,10:0000000000}", Registros.Count) 'Número Total de Registros de Adeudos INDIVIDUALES 10
                    strLinea.Append(Space(563)) 'Libre 563
                    strW.WriteLine(strLinea.ToString)
                    RemesaRow = Nothing
                ' Norma34 ordering-party header. The CIF is checked first, then the bank account,
                ' check digits, IBAN, suffix and company name.
                Case TipoRegistroRemesa.CabeceraOrdenanteNorma34
                    'ORD///////////////////////////////////////////////////////////////////
                    Dim RemesaRow As RemesasRow = Remesas.FindByIDRemesa(IDRemesa)
                    ' The address fields are read before any validation and are never checked.
                    ' Empty values become spaces.
                    Dim direccionOrdenante As String = EmpresaDS.DameDireccion
                    Dim poblacionOrdenante As String = EmpresaDS.DamePoblacion
                    Dim provinciaOrdenante As String = EmpresaDS.DameProvincia
                    Dim codPostalOrdenante As String = EmpresaDS.DameCodPostal
                    Dim codPostalPoblacionOrdenante As String = codPostalOrdenante & " " & poblacionOrdenante

                    Dim cifOrdenante As String = EmpresaDS.DameCIF
                    cifOrdenante = Comun.EliminaCaracteresRaros(cifOrdenante)
                    If cifOrdenante = String.Empty Then
                        RaiseEvent onErrorRemesandoSinCIF()
                        Return False
                    End If
                    ' The account and the IBAN come from the remesa's bank and are cleaned the
                    ' same way as in the Norma19 headers.
                    Dim cuentaOrdenante As String = Comun.EliminaCaracteresRaros(BancosDS.DameCuentaBancaria(RemesaRow.BancoID))
                    Dim IBANOrdenante As String = Comun.EliminaCaracteresRaros(BancosDS.DameIBAN(RemesaRow.BancoID))
                    If cuentaOrdenante = String.Empty Then
                        RaiseEvent onErrorRemesandoSinCuentaCompleta()
                        Return False
                    End If
                    If Not BRANOTRA.Comun.DigitoControl(cuentaOrdenante) Then
                        RaiseEvent onErrorRemesandoSinDCCorrecto()
                        Return False
                    End If
                    ' The stored IBAN must match the one computed from the cleaned account before
                    ' the header can be written.
                    If BRANOTRA.Comun.DameIBAN(cuentaOrdenante) <> IBANOrdenante Then
                        RaiseEvent onErrorRemesandoSinIban()
                        Return False
                    End If
                    Dim codSufijo As String = BancosDS.DameCodSufijo(RemesaRow.BancoID)
                    If codSufijo = String.Empty Then
                        RaiseEvent onErrorRemesandoSinCodigoSufijo()
                        Return False
                    End If
                    Dim IBANCuentaOrdenante As String = IBANOrdenante & cuentaOrdenante
                    Dim razonSocialOrdenante As String = EmpresaDS.DameRazonSocial
                    If razonSocialOrdenante = String.Empty Then
                        RaiseEvent onErrorRemesandoSinRazonSocial()
                        Return False
                    End If
                    strLinea.Append("01") 'Tipo de Registro 2
                    strLinea.Append("ORD") 'Tipo de la Cabecera 3
                    strLinea.Append("34145") 'Clase de Adeudo 5
                    strLinea.Append("001") 'Constante 3
                    ' In this family the ordering party's CIF is cut to 9 characters and padded on
                    ' the right to 9.
                    strLinea.AppendFormat("{0,-9:}", cifOrdenante.Substring(0, IIf(cifOrdenante.Length > 9, 9, cifOrdenante.Length))) 'Identificación del Ordenante 9
                    strLinea.AppendFormat("{0,-3:}", codSufijo.Substring(0, IIf(codSufijo.Length > 3, 3, codSufijo.Length))) 'Sufijo 3
                    ' Two dates from the remesa row: its creation date, and its value date used as
                    ' the execution date. Both are written as yyyyMMdd.
                    strLinea.Append(RemesaRow.FechaCreacion.ToString("yyyyMMdd")) 'Fecha de Confección de la Remesa 8
                    strLinea.Append(RemesaRow.FechaValor.ToString("yyyyMMdd")) 'Fecha de Ejecución 8
                    strLinea.Append("A") 'Forma de Identificación de la Cuenta 1
                    ' The joined IBAN-and-account value, cut to 34 characters, follows the literal
                    ' "A".
                    strLinea.AppendFormat("{0,-34:}", IBANCuentaOrdenante.Substring(0, IIf(IBANCuentaOrdenante.Length > 34, 34, IBANCuentaOrdenante.Length))) 'Cuenta del Ordenante 34
                    ' A fixed single-character reference closes the account block before the
                    ' company name.
                    strLinea.Append("0") 'Referencia Única de la Cabecera 1
                    strLinea.AppendFormat("{0,-70:}", razonSocialOrdenante.Substring(0, IIf(razonSocialOrdenante.Length > 70, 70, razonSocialOrdenante.Length))) 'Nombre del Ordenante 70
                    strLinea.AppendFormat("{0,-50:}", direccionOrdenante.Substring(0, IIf(direccionOrdenante.Length > 50, 50, direccionOrdenante.Length))) 'Domicilio del Ordenante 50
                    ' The postal code and the town are joined with one space and share this
                    ' 50-character field.
                    strLinea.AppendFormat("{0,-50:}", codPostalPoblacionOrdenante.Substring(0, IIf(codPostalPoblacionOrdenante.Length > 50, 50, codPostalPoblacionOrdenante.Length))) 'Codigo Postal y Poblacion del Ordenante 50
                    strLinea.AppendFormat("{0,-40:}", provinciaOrdenante.Substring(0, IIf(provinciaOrdenante.Length > 40, 40, provinciaOrdenante.Length))) 'Provincia y País del Ordenante 40
                    strLinea.Append("ES") 'Código de Pais del Ordenante 2
                    ' Spaces fill the rest of the ordering-party header.
                    strLinea.Append(Space(311)) 'Libre 311
                    strW.WriteLine(strLinea.ToString)
                    RemesaRow = Nothing
                ' Norma34 transfer block header. Only the bank suffix and the company CIF are
                ' checked, because no account data appears on this line.
                Case TipoRegistroRemesa.CabeceraTransferenciaNorma34
                    'TR1///////////////////////////////////////////////////////////////////
                    Dim RemesaRow As RemesasRow = Remesas.FindByIDRemesa(IDRemesa)
                    Dim codSufijo As String = BancosDS.DameCodSufijo(RemesaRow.BancoID)
                    If codSufijo = String.Empty Then
                        RaiseEvent onErrorRemesandoSinCodigoSufijo()
                        Return False
                    End If
                    Dim cifOrdenante As String = EmpresaDS.DameCIF
                    cifOrdenante = Comun.EliminaCaracteresRaros(cifOrdenante)
                    If cifOrdenante = String.Empty Then
                        RaiseEvent onErrorRemesandoSinCIF()
                        Return False
                    End If
                    strLinea.Append("02") 'Tipo de Registro 2
                    strLinea.Append("SCT") 'Tipo de la Cabecera 3
                    strLinea.Append("34145") 'Clase de Adeudo 5
                    ' The same 9-character CIF field as the ordering-party header, so both headers
                    ' identify the same party.
                    strLinea.AppendFormat("{0,-9:}", cifOrdenante.Substring(0, IIf(cifOrdenante.Length > 9, 9, cifOrdenante.Length))) 'Identificación del Ordenante 9
                    strLinea.AppendFormat("{0,-3:}", codSufijo.Substring(0, IIf(codSufijo.Length > 3, 3, codSufijo.Length))) 'Sufijo 3
                    strLinea.Append(Space(578)) 'Libre 578
                    strW.WriteLine(strLinea.ToString)
                    RemesaRow = Nothing
                ' Norma34 transfer to one beneficiary. The variables named Deudor hold the
                ' beneficiary's data, taken from clients when TipoSujetoID is 1 and from suppliers
                ' otherwise.
                Case TipoRegistroRemesa.RegistroTransferenciaNorma34
                    'TR///////////////////////////////////////////////////////////////////
                    Dim EfectosRow As EfectosDS.EfectosRow = Me.EfectosDS.Efectos.FindByIDEfecto(Registro.IDEfecto)
                    Dim codigoSWIFT As String
                    Dim razonSocialDeudor As String
                    Dim direccionDeudor As String
                    Dim poblacionDeudor As String
                    Dim codPostalDeudor As String
                    Dim codPostalPoblacionDeudor As String
                    Dim provinciaDeudor As String
                    Dim cuentaDeudor As String
                    Dim IBANDeudor As String
                    Dim cifDeudor As String
                    ' Any TipoSujetoID other than 1 reads the supplier tables.
                    If Registro.TipoSujetoID = 1 Then 'Cliente
                        codigoSWIFT = ClientesDS.DameSWIFT(Registro.SujetoID)
                        razonSocialDeudor = ClientesDS.DameRazonSocial(Registro.SujetoID)
                        direccionDeudor = ClientesDS.DameDireccion(Registro.SujetoID)
                        codPostalDeudor = ClientesDS.DameCodPostal(Registro.SujetoID)
                        poblacionDeudor = ClientesDS.DamePoblacion(Registro.SujetoID)
                        provinciaDeudor = ClientesDS.DameProvincia(Registro.SujetoID)
                        cuentaDeudor = Comun.EliminaCaracteresRaros(ClientesDS.DameCuentaBancaria(Registro.SujetoID))
                        IBANDeudor = Comun.EliminaCaracteresRaros(ClientesDS.DameIBAN(Registro.SujetoID))
                        cifDeudor = Trim(ClientesDS.DameCIF(Registro.SujetoID))
                    Else 'Proveedor
                        codigoSWIFT = ProveedoresDS.DameSWIFT(Registro.SujetoID)
                        razonSocialDeudor = ProveedoresDS.DameRazonSocial(Registro.SujetoID)
                        direccionDeudor = ProveedoresDS.DameDireccion(Registro.SujetoID)
                        codPostalDeudor = ProveedoresDS.DameCodPostal(Registro.SujetoID)
                        poblacionDeudor = ProveedoresDS.DamePoblacion(Registro.SujetoID)
                        provinciaDeudor = ProveedoresDS.DameProvincia(Registro.SujetoID)
                        cuentaDeudor = Comun.EliminaCaracteresRaros(ProveedoresDS.DameCuentaBancaria(Registro.SujetoID))
                        IBANDeudor = Comun.EliminaCaracteresRaros(ProveedoresDS.DameIBAN(Registro.SujetoID))
                        cifDeudor = Trim(ProveedoresDS.DameCIF(Registro.SujetoID))
                    End If
                    codPostalPoblacionDeudor = codPostalDeudor & " " & poblacionDeudor
                    cifDeudor = Comun.EliminaCaracteresRaros(cifDeudor)
                    ' The beneficiary checks run in the same order as for Norma19 debits: NIF,
                    ' account, check digits, IBAN. Each failure raises the client or supplier
                    ' event with the commercial name.
                    If cifDeudor = String.Empty Then
                        If Registro.TipoSujetoID = 1 Then
                            RaiseEvent onErrorClienteSinNIF(ClientesDS.DameNombreComercial(Registro.SujetoID))
                        Else
                            RaiseEvent onErrorProveedorSinNIF(ProveedoresDS.DameNombreComercial(Registro.SujetoID))
                        End If
                        Return False
                    End If
                    If Trim(cuentaDeudor) = String.Empty Then
                        If Registro.TipoSujetoID = 1 Then
                            RaiseEvent onErrorClienteSinCuenta(ClientesDS.DameNombreComercial(Registro.SujetoID))
                        Else
                            RaiseEvent onErrorProveedorSinCuenta(ProveedoresDS.DameNombreComercial(Registro.SujetoID))
                        End If
                        Return False
                    End If
                    If Not BRANOTRA.Comun.DigitoControl(cuentaDeudor) Then
                        If Registro.TipoSujetoID = 1 Then
                            RaiseEvent onErrorClienteSinDCCorrecto(ClientesDS.DameNombreComercial(Registro.SujetoID))
                        Else
                            RaiseEvent onErrorProveedorSinDCCorrecto(ProveedoresDS.DameNombreComercial(Registro.SujetoID))
                        End If
                        Return False
                    End If
                    If BRANOTRA.Comun.DameIBAN(cuentaDeudor) <> IBANDeudor Then
                        If Registro.TipoSujetoID = 1 Then
                            RaiseEvent onErrorClienteSinIban(ClientesDS.DameNombreComercial(Registro.SujetoID))
                        Else
                            RaiseEvent onErrorProveedorSinIban(ProveedoresDS.DameNombreComercial(Registro.SujetoID))
                        End If
                        Return False
                    End If
                    Dim IBANCuentaDeudor As String = IBANDeudor & cuentaDeudor
                    ' The company CIF is checked after every beneficiary check. A missing company
                    ' CIF is therefore reported only when the beneficiary data is complete.
                    Dim cifOrdenante As String = EmpresaDS.DameCIF
                    cifOrdenante = Comun.EliminaCaracteresRaros(cifOrdenante)
                    If cifOrdenante = String.Empty Then
                        RaiseEvent onErrorRemesandoSinCIF()
                        Return False
                    End If
                    strLinea.Append("03") 'Tipo de Registro 2
                    strLinea.Append("SCT") 'Tipo de la Cabecera 3
                    strLinea.Append("34145") 'Clase de Adeudo 5
                    strLinea.Append("002") 'Constante 3
                    ' The ordering party's CIF fills the 35-character reference field, so every
                    ' transfer line in a remesa carries the same reference.
                    strLinea.AppendFormat("{0,-35:}", cifOrdenante.Substring(0, IIf(cifOrdenante.Length > 35, 35, cifOrdenante.Length))) 'Referencia Única del Ordenante 35
                    strLinea.Append("A") 'Forma de Identificación de la Cuenta del Beneficiario 1
                    ' The beneficiary's IBAN joined with the account, cut to 34 characters.
                    strLinea.AppendFormat("{0,-34:}", IBANCuentaDeudor.Substring(0, IIf(IBANCuentaDeudor.Length > 34, 34, IBANCuentaDeudor.Length))) 'Cuenta Única del Beneficiario 34
                    ' The same cents conversion as the debits. An amount of 250.00 is written as
                    ' 00000025000.
                    strLinea.AppendFormat("{0,11:00000000000}", CDec(Registro.Importe * 100)) 'Importe del Recibo en Euros 11
                    ' The flag "3" comes just before the 11-character SWIFT field. That field is
                    ' cut or space-padded, and an empty code gives 11 spaces.
                    strLinea.Append("3") 'Código Swift 1
                    strLinea.AppendFormat("{0,-11:}", codigoSWIFT.Substring(0, IIf(codigoSWIFT.Length > 11, 11, codigoSWIFT.Length))) 'Identificador del Deudor 11
                    strLinea.AppendFormat("{0,-70:}", razonSocialDeudor.Substring(0, IIf(razonSocialDeudor.Length > 70, 70, razonSocialDeudor.Length))) 'Nombre del Beneficiario 70
                    strLinea.AppendFormat("{0,-50:}", direccionDeudor.Substring(0, IIf(direccionDeudor.Length > 50, 50, direccionDeudor.Length))) 'Domicilio del Deudor 50
                    strLinea.AppendFormat("{0,-50:}", codPostalPoblacionDeudor.Substring(0, IIf(codPostalPoblacionDeudor.Length > 50, 50, codPostalPoblacionDeudor.Length))) 'Codigo Postal y Poblacion del Deudor 50
                    strLinea.AppendFormat("{0,-40:}", provinciaDeudor.Substring(0, IIf(provinciaDeudor.Length > 40, 40, provinciaDeudor.Length))) 'Provincia y País del Deudor 40
                    strLinea.Append("ES") 'Código de Pais del Acreedor 2
                    ' The payment concept is cut to 140 characters.
                    strLinea.AppendFormat("{0,-140:}", Registro.Concepto.Substring(0, IIf(Registro.Concepto.Length > 140, 140, Registro.Concepto.Length))) 'Concepto del pago 140
                    strLinea.Append(Space(35)) 'Referencia del Recibo Asignada por el Acreedor 35
                    ' The payment modality and the concept code are both fixed literals, the same
                    ' on every transfer line.
                    strLinea.Append("CASH") 'Modalidad del Pago 4
                    strLinea.Append("CASH") 'Código del Concepto del Recibo 4
                    strLinea.Append(Space(99)) 'Libre 99
                    strW.WriteLine(strLinea.ToString)
                    EfectosRow = Nothing
                ' Norma34 transfer block total. It has no validation, so it cannot fail on missing
                ' data.
                Case TipoRegistroRemesa.TotalTransferenciaNorma34
                    'TT//////////////////////////////////////////////////////////////////////////
                    Dim totRemesa As Decimal
                    Dim RemesaRow As RemesasRow = Remesas.FindByIDRemesa(IDRemesa)
                    ' The amount covers the whole remesa, and the count includes only transfer
                    ' records in Registros.
                    totRemesa = DameImporteRemesa(IDRemesa)
                    Dim numEfectos As Integer = DameNumTipos(Registros, TipoRegistroRemesa.RegistroTransferenciaNorma34)
                    strLinea.Append("04") 'Tipo de Registro 2
                    strLinea.Append("SCT") 'Tipo de la Cabecera 3
                    strLinea.AppendFormat("{0,17:00000000000000000}", CDec(totRemesa * 100)) 'Importe Total de los Adeudos 17
                    strLinea.AppendFormat("{0,8:00000000}", numEfectos) 'Número de Adeudos Total 8
                    ' Two more than the number of transfers. With 8 transfers, this writes
                    ' 0000000010.
                    strLinea.AppendFormat("{0,10:0000000000}", numEfectos + 2) 'Número Total de Registros de Transferencias 10
                    strLinea.Append(Space(560)) 'Libre 560
                    strW.WriteLine(strLinea.ToString)
                    RemesaRow = Nothing
                ' Norma34 ordering-party total, written with record type 99.
                Case TipoRegistroRemesa.TotalOrdenanteNorma34
                    'TO///////////////////////////////////////////////////////////////////////
                    Dim totRemesa As Decimal
                    Dim RemesaRow As RemesasRow = Remesas.FindByIDRemesa(IDRemesa)
                    totRemesa = DameImporteRemesa(IDRemesa)
                    Dim numEfectos As Integer = DameNumTipos(Registros, TipoRegistroRemesa.RegistroTransferenciaNorma34)
                    strLinea.Append("99") 'Tipo de Registro 2
                    strLinea.Append("ORD") 'Tipo de la Cabecera 3
                    strLinea.AppendFormat("{0,17:00000000000000000}", CDec(totRemesa * 100)) 'Importe Total de los Adeudos 17
                    strLinea.AppendFormat("{0,8:00000000}", numEfectos) 'Número de Adeudos Total 8
                    ' Four more than the number of transfers. With 8 transfers, this writes
                    ' 0000000012.
                    strLinea.AppendFormat("{0,10:0000000000}", numEfectos + 4) 'Número Total de Registros de Transferencias 10
                    strLinea.Append(Space(560)) 'Libre 560
                    strW.WriteLine(strLinea.ToString)
                    RemesaRow = Nothing
                ' Norma58 presenter header. The CIF is checked first, then the bank account, check
                ' digits, suffix and company name. There is no IBAN check in this family.
                Case TipoRegistroRemesa.CabeceraPresentadorNorma58
                    Dim RemesaRow As RemesasRow = Remesas.FindByIDRemesa(IDRemesa)
                    Dim cifPresentadorYAcreedor As String = EmpresaDS.DameCIF
                    cifPresentadorYAcreedor = Comun.EliminaCaracteresRaros(cifPresentadorYAcreedor)
                    If cifPresentadorYAcreedor = String.Empty Then
                        RaiseEvent onErrorRemesandoSinCIF()
                        Return False
                    End If
                    Dim cuentaAcreedor As String = Comun.EliminaCaracteresRaros(BancosDS.DameCuentaBancaria(RemesaRow.BancoID))
                    If cuentaAcreedor = String.Empty Then
                        RaiseEvent onErrorRemesandoSinCuentaCompleta()
                        Return False
                    End If
                    If Not BRANOTRA.Comun.DigitoControl(cuentaAcreedor) Then
                        RaiseEvent onErrorRemesandoSinDCCorrecto()
                        Return False
                    End If
                    ' Characters 1 to 4 and 5 to 8 of the cleaned account are appended without
                    ' padding. The field widths depend on Mid returning four characters each.
                    Dim entidadAcreedor As String = Mid(cuentaAcreedor, 1, 4)
                    Dim sucursalAcreedor As String = Mid(cuentaAcreedor, 5, 4)
                    Dim codSufijo As String = BancosDS.DameCodSufijo(RemesaRow.BancoID)

                    If codSufijo = String.Empty Then
                        RaiseEvent onErrorRemesandoSinCodigoSufijo()
                        Return False
                    End If
                    Dim razonSocialAcreedor As String = EmpresaDS.DameRazonSocial
                    If razonSocialAcreedor = String.Empty Then
                        RaiseEvent onErrorRemesandoSinRazonSocial()
                        Return False
                    End If

                    strLinea.Append("51") 'Tipo de Registro 2
                    strLinea.Append("70") 'Código de Operación  2
                    ' Positive alignment right-aligns the CIF in nine characters. This differs
                    ' from the left alignment used in the Norma19 and Norma34 layouts: an
                    ' 8-character CIF gets one leading space.
                    strLinea.AppendFormat("{0,9:}", cifPresentadorYAcreedor.Substring(0, IIf(cifPresentadorYAcreedor.Length > 9, 9, cifPresentadorYAcreedor.Length))) 'Nif del Presentador  9
                    strLinea.AppendFormat("{0,-3:}", codSufijo.Substring(0, IIf(codSufijo.Length > 3, 3, codSufijo.Length))) 'Sufijo  3
                    ' The remesa is looked up again for its creation date and written as ddMMyy,
                    ' with a two-digit year. This differs from the yyyyMMdd used in the other
                    ' families.
                    strLinea.Append(Remesas.FindByIDRemesa(IDRemesa).FechaCreacion.ToString("ddMMyy")) 'Fecha de Generación del Fichero  6
                    strLinea.Append(Space(6)) 'Libre  6
                    ' The company name is cut to 40 characters here, not the 70 used in the other
                    ' headers.
                    strLinea.AppendFormat("{0,-40:}", razonSocialAcreedor.Substring(0, IIf(razonSocialAcreedor.Length > 40, 40, razonSocialAcreedor.Length))) 'Nombre del Acreedor  40
                    strLinea.Append(Space(20)) 'Libre  20
                    strLinea.Append(entidadAcreedor) 'Código de Entidad Receptora 1 4
                    strLinea.Append(sucursalAcreedor) 'Código de Sucursal Receptora 1 4
                    strLinea.Append(Space(12)) 'Libre  12
                    ' The optional receiving-branch name is always left blank.
                    strLinea.Append(Space(40)) 'Nombre Sucursal Receptora Opcional  40
                    strLinea.Append(Space(14)) 'Libre  14
                    strW.WriteLine(strLinea.ToString)
                    RemesaRow = Nothing
                ' Norma58 ordering-party header. It has the same checks as the presenter header,
                ' but it writes the full account in four parts.
                Case TipoRegistroRemesa.CabeceraOrdenanteNorma58
                    Dim RemesaRow As RemesasRow = Remesas.FindByIDRemesa(IDRemesa)
                    Dim cifOrdenante As String = EmpresaDS.DameCIF
                    cifOrdenante = Comun.EliminaCaracteresRaros(cifOrdenante)
                    If cifOrdenante = String.Empty Then
                        RaiseEvent onErrorRemesandoSinCIF()
                        Return False
                    End If

                    Dim cuentaOrdenante As String = Comun.EliminaCaracteresRaros(BancosDS.DameCuentaBancaria(RemesaRow.BancoID))
                    If cuentaOrdenante = String.Empty Then
                        RaiseEvent onErrorRemesandoSinCuentaCompleta()
                        Return False
                    End If
                    If Not BRANOTRA.Comun.DigitoControl(cuentaOrdenante) Then
                        RaiseEvent onErrorRemesandoSinDCCorrecto()
                        Return False
                    End If
                    ' Mid splits the cleaned account into characters 1-4, 5-8, 9-10 and 11-20.
                    ' These are appended in that order as entity, branch, check digits and number.
                    Dim entidadOrdenante As String = Mid(cuentaOrdenante, 1, 4)
                    Dim sucursalOrdenante As String = Mid(cuentaOrdenante, 5, 4)
                    Dim DCOrdenante As String = Mid(cuentaOrdenante, 9, 2)
                    Dim cuentaDigitada As String = Mid(cuentaOrdenante, 11, 10)

                    Dim codSufijo As String = BancosDS.DameCodSufijo(RemesaRow.BancoID)
                    If codSufijo = String.Empty Then
                        RaiseEvent onErrorRemesandoSinCodigoSufijo()
                        Return False
                    End If
                    Dim razonSocialOrdenante As String = EmpresaDS.DameRazonSocial
                    If razonSocialOrdenante = String.Empty Then
                        RaiseEvent onErrorRemesandoSinRazonSocial()
                        Return False
                    End If

                    strLinea.Append("53") 'Tipo de Registro 2
                    strLinea.Append("70") 'Código de Operación  2
                    strLinea.AppendFormat("{0,9:}", cifOrdenante.Substring(0, IIf(cifOrdenante.Length > 9, 9, cifOrdenante.Length))) 'Nif del Ordenante 9
                    strLinea.AppendFormat("{0,-3:}", codSufijo.Substring(0, IIf(codSufijo.Length > 3, 3, codSufijo.Length))) 'Sufijo  3
                    strLinea.Append(Remesas.FindByIDRemesa(IDRemesa).FechaCreacion.ToString("ddMMyy")) 'Fecha de Generación del Fichero  6
                    strLinea.Append(Space(6)) 'Libre  6
                    strLinea.AppendFormat("{0,-40:}", razonSocialOrdenante.Substring(0, IIf(razonSocialOrdenante.Length > 40, 40, razonSocialOrdenante.Length))) 'Nombre del Ordenante  40
                    ' The four slices are appended raw. A cleaned account shorter than 20
                    ' characters shortens the line, because nothing pads them.
                    strLinea.Append(entidadOrdenante) 'Código de Entidad Cargo 1 4
                    strLinea.Append(sucursalOrdenante) 'Código de Sucursal Cargo 1 4
                    strLinea.Append(DCOrdenante) 'Códigos de Control Cargo 1 2
                    strLinea.Append(cuentaDigitada) 'Número de Cuenta Cargo 1 10
                    strLinea.Append(Space(8)) 'Libre  8
                    ' The payment type is a fixed literal. It is followed by free areas of spaces,
                    ' a block of nine zeros and three blank characters for the currency.
                    strLinea.Append("06") 'Tipo de Pago  2
                    strLinea.Append(Space(10)) 'Libre  10
                    strLinea.Append(Space(40)) 'Libre  40
                    strLinea.Append(Space(2)) 'Libre  2
                    strLinea.Append("000000000") 'Libre  9
                    strLinea.Append(Space(3)) 'Divisa del Cargo 3
                    strW.WriteLine(strLinea.ToString)
                    RemesaRow = Nothing
                ' Norma58 mandatory individual record for one client or supplier. The checks run
                ' in this order: bank suffix, debtor NIF, account, check digits, company CIF.
                Case TipoRegistroRemesa.IndividualObligatorioNorma58
                    Dim EfectosRow As EfectosDS.EfectosRow = Me.EfectosDS.Efectos.FindByIDEfecto(Registro.IDEfecto)
                    ' The suffix is read through a fresh lookup of the remesa, without keeping the
                    ' row. An unknown IDRemesa throws at BancoID.
                    Dim codSufijo As String = BancosDS.DameCodSufijo(Remesas.FindByIDRemesa(IDRemesa).BancoID)
                    If codSufijo = String.Empty Then
                        RaiseEvent onErrorRemesandoSinCodigoSufijo()
                        Return False
                    End If
                    Dim razonSocialDeudor As String
                    Dim cuentaDeudor As String
                    Dim cifDeudor As String
                    ' TipoSujetoID = 1 selects the client tables, and any other value selects the
                    ' supplier tables.
                    If Registro.TipoSujetoID = 1 Then 'Beneficiario == Cliente
                        razonSocialDeudor = ClientesDS.DameRazonSocial(Registro.SujetoID)
                        cuentaDeudor = Comun.EliminaCaracteresRaros(ClientesDS.DameCuentaBancaria(Registro.SujetoID))
                        cifDeudor = Trim(ClientesDS.DameCIF(Registro.SujetoID))
                    Else 'Beneficiario == Proveedor
                        razonSocialDeudor = ProveedoresDS.DameRazonSocial(Registro.SujetoID)
                        cuentaDeudor = Comun.EliminaCaracteresRaros(ProveedoresDS.DameCuentaBancaria(Registro.SujetoID))
                        cifDeudor = Trim(ProveedoresDS.DameCIF(Registro.SujetoID))
                    End If
                    cifDeudor = Comun.EliminaCaracteresRaros(cifDeudor)
                    If cifDeudor = String.Empty Then
                        If Registro.TipoSujetoID = 1 Then
                            RaiseEvent onErrorClienteSinNIF(ClientesDS.DameNombreComercial(Registro.SujetoID))
                        Else
                            RaiseEvent onErrorProveedorSinNIF(ProveedoresDS.DameNombreComercial(Registro.SujetoID))
                        End If
                        Return False
                    End If
                    If Trim(cuentaDeudor) = String.Empty Then
                        If Registro.TipoSujetoID = 1 Then
                            RaiseEvent onErrorClienteSinCuenta(ClientesDS.DameNombreComercial(Registro.SujetoID))
                        Else
                            RaiseEvent onErrorProveedorSinCuenta(ProveedoresDS.DameNombreComercial(Registro.SujetoID))
                        End If
                        Return False
                    End If
                    If Not BRANOTRA.Comun.DigitoControl(cuentaDeudor) Then
                        If Registro.TipoSujetoID = 1 Then
                            RaiseEvent onErrorClienteSinDCCorrecto(ClientesDS.DameNombreComercial(Registro.SujetoID))
                        Else
                            RaiseEvent onErrorProveedorSinDCCorrecto(ProveedoresDS.DameNombreComercial(Registro.SujetoID))
                        End If
                        Return False
                    End If

                    ' The debtor account is split like the ordering party's: entity, branch, check
                    ' digits and number, from characters 1-4, 5-8, 9-10 and 11-20.
                    Dim entidadDeudor As String = Mid(cuentaDeudor, 1, 4)
                    Dim sucursalDeudor As String = Mid(cuentaDeudor, 5, 4)
                    Dim DCDeudor As String = Mid(cuentaDeudor, 9, 2)
                    Dim cuentaDigitada As String = Mid(cuentaDeudor, 11, 10)
                    Dim cifOrdenante As String = EmpresaDS.DameCIF
                    cifOrdenante = Comun.EliminaCaracteresRaros(cifOrdenante)
                    If cifOrdenante = String.Empty Then
                        RaiseEvent onErrorRemesandoSinCIF()
                        Return False
                    End If

                    strLinea.Append("56") 'Tipo de Registro 2
                    strLinea.Append("70") 'Código de Operación 2
                    strLinea.AppendFormat("{0,9:}", cifOrdenante.Substring(0, IIf(cifOrdenante.Length > 9, 9, cifOrdenante.Length))) 'NIF del Ordenante 9
                    strLinea.AppendFormat("{0,-3:}", codSufijo.Substring(0, IIf(codSufijo.Length > 3, 3, codSufijo.Length))) 'Sufijo 3
                    ' The debtor CIF is left-aligned and padded to 12 but not cut. A longer value
                    ' would widen the line.
                    strLinea.AppendFormat("{0,-12:000000000000}", cifDeudor) 'NIF del Deudor 12
                    ' The debtor name is cut to 40 characters.
                    strLinea.AppendFormat("{0,-40:}", razonSocialDeudor.Substring(0, IIf(razonSocialDeudor.Length > 40, 40, razonSocialDeudor.Length))) 'Nombre del Deudor 40
                    strLinea.Append(entidadDeudor) 'Código de Entidad Receptora 4
                    strLinea.Append(sucursalDeudor) 'Código de Sucursal Receptora 4
                    strLinea.Append(DCDeudor) 'Códigos de Control Receptora 2
                    strLinea.Append(cuentaDigitada) 'Número de Cuenta 10
                    ' The amount is in cents with only ten digits here, so 99.90 is written as
                    ' 0000009990. A larger amount widens the line.
                    strLinea.AppendFormat("{0,10:0000000000}", CDec(Registro.Importe * 100)) 'Importe del Efecto 10
                    strLinea.Append(Space(6)) 'Libre 6
                    strLinea.Append(Space(10)) 'Libre 10
                    ' The concept is cut to 40 characters on this record. The optional records
                    ' below carry up to 120.
                    strLinea.AppendFormat("{0,-40:}", Registro.Concepto.Substring(0, IIf(Registro.Concepto.Length > 40, 40, Registro.Concepto.Length))) 'Concepto del Efecto 40
                    ' The record's own date, written ddMMyy, is the charge date.
                    strLinea.Append(Registro.Fecha.ToString("ddMMyy")) 'Fecha de Cargo 6
                    strLinea.Append(Space(2)) 'Libre 2
                    strW.WriteLine(strLinea.ToString)
                    EfectosRow = Nothing
                ' The five optional Norma58 records share one layout. Only the operation code
                ' differs between them, and each one repeats the debtor check.
                Case TipoRegistroRemesa.PrimeroOpcionalNorma58, _
                     TipoRegistroRemesa.SegundoOpcionalNorma58, _
                     TipoRegistroRemesa.TerceroOpcionalNorma58, _
                     TipoRegistroRemesa.CuartoOpcionalNorma58, _
                     TipoRegistroRemesa.QuintoOpcionalNorma58
                    ' Only the suffix, the debtor NIF and the company CIF are needed. No account
                    ' data appears on optional records.
                    Dim EfectosRow As EfectosDS.EfectosRow = Me.EfectosDS.Efectos.FindByIDEfecto(Registro.IDEfecto)
                    Dim codSufijo As String = BancosDS.DameCodSufijo(Remesas.FindByIDRemesa(IDRemesa).BancoID)
                    If codSufijo = String.Empty Then
                        RaiseEvent onErrorRemesandoSinCodigoSufijo()
                        Return False
                    End If
                    Dim cifDeudor As String
                    If Registro.TipoSujetoID = 1 Then 'Beneficiario == Cliente
                        cifDeudor = Trim(ClientesDS.DameCIF(Registro.SujetoID))
                    Else 'Beneficiario == Proveedor
                        cifDeudor = Trim(ProveedoresDS.DameCIF(Registro.SujetoID))
                    End If
                    cifDeudor = Comun.EliminaCaracteresRaros(cifDeudor)
                    If cifDeudor = String.Empty Then
                        If Registro.TipoSujetoID = 1 Then
                            RaiseEvent onErrorClienteSinNIF(ClientesDS.DameNombreComercial(Registro.SujetoID))
                        Else
                            RaiseEvent onErrorProveedorSinNIF(ProveedoresDS.DameNombreComercial(Registro.SujetoID))
                        End If
                        Return False
                    End If
                    Dim cifOrdenante As String = EmpresaDS.DameCIF
                    cifOrdenante = Comun.EliminaCaracteresRaros(cifOrdenante)
                    If cifOrdenante = String.Empty Then
                        RaiseEvent onErrorRemesandoSinCIF()
                        Return False
                    End If
                    ' Every optional record starts with "56", the same record type as the
                    ' mandatory individual record. The inner selection then picks its operation
                    ' code.
                    strLinea.Append("56")



                    ' Maps the optional record kind to its code, from 71 for the first to 75 for
                    ' the fifth. For example, a second optional record starts "5672".
                    Select Case Registro.TipoRegistro
                        Case TipoRegistroRemesa.PrimeroOpcionalNorma58
                            strLinea.Append("71")
                        Case TipoRegistroRemesa.SegundoOpcionalNorma58
                            strLinea.Append("72")
                        Case TipoRegistroRemesa.TerceroOpcionalNorma58
                            strLinea.Append("73")
                        Case TipoRegistroRemesa.CuartoOpcionalNorma58
                            strLinea.Append("74")
                        Case TipoRegistroRemesa.QuintoOpcionalNorma58
                            strLinea.Append("75")
                    End Select
                    strLinea.AppendFormat("{0,9:}", cifOrdenante.Substring(0, IIf(cifOrdenante.Length > 9, 9, cifOrdenante.Length))) 'NIF del Ordenante 9
                    strLinea.AppendFormat("{0,-3:}", codSufijo.Substring(0, IIf(codSufijo.Length > 3, 3, codSufijo.Length))) 'Sufijo 3
                    strLinea.AppendFormat("{0,-12:000000000000}", cifDeudor) 'NIF del Deudor 12
                    ' The optional concept is cut to 120 characters and padded on the right.
                    strLinea.AppendFormat("{0,-120:}", Registro.Concepto.Substring(0, IIf(Registro.Concepto.Length > 120, 120, Registro.Concepto.Length))) 'Concepto Opcional 120
                    strLinea.Append(Space(14)) 'Libre 14
                    strW.WriteLine(strLinea.ToString)
                    EfectosRow = Nothing
                ' Norma58 debtor address record, operation 76. It checks the suffix, the debtor
                ' NIF and the company CIF, but not the address fields themselves.
                Case TipoRegistroRemesa.RegistroDomicilioNorma58
                    Dim EfectosRow As EfectosDS.EfectosRow = Me.EfectosDS.Efectos.FindByIDEfecto(Registro.IDEfecto)
                    Dim codSufijo As String = BancosDS.DameCodSufijo(Remesas.FindByIDRemesa(IDRemesa).BancoID)
                    If codSufijo = String.Empty Then
                        RaiseEvent onErrorRemesandoSinCodigoSufijo()
                        Return False
                    End If
                    ' The address parts come from clients when TipoSujetoID is 1 and from
                    ' suppliers otherwise. They are never validated, so empty ones become spaces.
                    Dim direccionDeudor As String
                    Dim codPostalDeudor As String
                    Dim poblacionDeudor As String
                    Dim provinciaDeudor As String
                    Dim cifDeudor As String
                    If Registro.TipoSujetoID = 1 Then 'Beneficiario == Cliente
                        direccionDeudor = ClientesDS.DameDireccion(Registro.SujetoID)
                        codPostalDeudor = ClientesDS.DameCodPostal(Registro.SujetoID)
                        poblacionDeudor = ClientesDS.DamePoblacion(Registro.SujetoID)
                        provinciaDeudor = ClientesDS.DameProvincia(Registro.SujetoID)
                        cifDeudor = Trim(ClientesDS.DameCIF(Registro.SujetoID))
                    Else 'Beneficiario == Proveedor
                        direccionDeudor = ProveedoresDS.DameDireccion(Registro.SujetoID)
                        codPostalDeudor = ProveedoresDS.DameCodPostal(Registro.SujetoID)
                        poblacionDeudor = ProveedoresDS.DamePoblacion(Registro.SujetoID)
                        provinciaDeudor = ProveedoresDS.DameProvincia(Registro.SujetoID)
                        cifDeudor = Trim(ProveedoresDS.DameCIF(Registro.SujetoID))
                    End If
                    cifDeudor = Comun.EliminaCaracteresRaros(cifDeudor)
                    If cifDeudor = String.Empty Then
                        If Registro.TipoSujetoID = 1 Then
                            RaiseEvent onErrorClienteSinNIF(ClientesDS.DameNombreComercial(Registro.SujetoID))
                        Else
                            RaiseEvent onErrorProveedorSinNIF(ProveedoresDS.DameNombreComercial(Registro.SujetoID))
                        End If
                        Return False
                    End If
                    Dim cifOrdenante As String = EmpresaDS.DameCIF
                    cifOrdenante = Comun.EliminaCaracteresRaros(cifOrdenante)
                    If cifOrdenante = String.Empty Then
                        RaiseEvent onErrorRemesandoSinCIF()
                        Return False
                    End If

                    strLinea.Append("56") 'Tipo de Registro 2
                    strLinea.Append("76") 'Código de Operación 2
                    strLinea.AppendFormat("{0,9:}", cifOrdenante.Substring(0, IIf(cifOrdenante.Length > 9, 9, cifOrdenante.Length))) 'NIF del Ordenante 9
                    strLinea.AppendFormat("{0,-3:}", codSufijo.Substring(0, IIf(codSufijo.Length > 3, 3, codSufijo.Length))) 'Sufijo 3
                    strLinea.AppendFormat("{0,-12:000000000000}", cifDeudor) 'NIF del Deudor 12
                    ' The street, town, postal code and province each take their own field of 40,
                    ' 35, 5 and 40 characters, cut and padded on the right.
                    strLinea.AppendFormat("{0,-40:}", direccionDeudor.Substring(0, IIf(direccionDeudor.Length > 40, 40, direccionDeudor.Length))) 'Domicilio 40
                    strLinea.AppendFormat("{0,-35:}", poblacionDeudor.Substring(0, IIf(poblacionDeudor.Length > 35, 35, poblacionDeudor.Length))) 'Domicilio 35
                    strLinea.AppendFormat("{0,-5:}", codPostalDeudor.Substring(0, IIf(codPostalDeudor.Length > 5, 5, codPostalDeudor.Length))) 'Domicilio 5
                    strLinea.AppendFormat("{0,-40:}", provinciaDeudor.Substring(0, IIf(provinciaDeudor.Length > 40, 40, provinciaDeudor.Length))) 'Domicilio 40
                    ' The charge date is written as ddMMyy from the record's own date, as on the
                    ' mandatory record.
                    strLinea.Append(Registro.Fecha.ToString("ddMMyy")) 'Fecha de Cargo 6
                    strLinea.Append(Space(8)) 'Libre 8
                    strW.WriteLine(strLinea.ToString)
                    EfectosRow = Nothing
                ' Norma58 ordering-party total, record type 58. It checks the company CIF before
                ' the suffix.
                Case TipoRegistroRemesa.TotalOrdenanteNorma58
                    'TO///////////////////////////////////////////////////////////////////////
                    Dim totRemesa As Decimal
                    Dim RemesaRow As RemesasRow = Remesas.FindByIDRemesa(IDRemesa)
                    ' Counts only mandatory individual records. The optional and address records
                    ' in Registros are not counted.
                    Dim numEfectos As Integer = DameNumTipos(Registros, TipoRegistroRemesa.IndividualObligatorioNorma58)
                    totRemesa = DameImporteRemesa(IDRemesa)
                    Dim cifOrdenante As String = EmpresaDS.DameCIF
                    cifOrdenante = Comun.EliminaCaracteresRaros(cifOrdenante)
                    If cifOrdenante = String.Empty Then
                        RaiseEvent onErrorRemesandoSinCIF()
                        Return False
                    End If
                    Dim codSufijo As String = BancosDS.DameCodSufijo(RemesaRow.BancoID)
                    If codSufijo = String.Empty Then
                        RaiseEvent onErrorRemesandoSinCodigoSufijo()
                        Return False
                    End If
                    strLinea.Append("58") 'Tipo de Registro 2
                    strLinea.Append("70") 'Tipo de la Cabecera 2
                    strLinea.AppendFormat("{0,9:}", cifOrdenante.Substring(0, IIf(cifOrdenante.Length > 9, 9, cifOrdenante.Length))) 'NIF del Ordenante 9
                    strLinea.AppendFormat("{0,-3:}", codSufijo.Substring(0, IIf(codSufijo.Length > 3, 3, codSufijo.Length))) 'Sufijo del Presentador 3
                    ' The optional creditor NIF, creditor name and document number are always
                    ' blank.
                    strLinea.Append(Space(12)) 'NIF del Acreedor opcional 12
                    strLinea.Append(Space(40)) 'Nombre del Acreedor opcional 40
                    strLinea.Append(Space(20)) 'Número documento básico de identificación de la 20
                    ' The whole remesa total in cents, with only ten digits. For example, 12345.67
                    ' is written as 0001234567.
                    strLinea.AppendFormat("{0,10:0000000000}", CDec(totRemesa * 100)) 'Importe Total 10
                    strLinea.Append(Space(6)) 'Libre 6
                    strLinea.AppendFormat("{0,10:0000000000}", numEfectos) 'Número de Efectos 10
                    ' Two less than the size of the whole list. A list of 30 entries writes
                    ' 0000000028.
                    strLinea.AppendFormat("{0,10:0000000000}", Registros.Count - 2) 'Número de Registros de Juego de caracteres 2-74 10
                    strLinea.Append(Space(20)) 'Libre 20
                    strLinea.Append(Space(18)) 'Número de registro de la cinta origen 18
                    strW.WriteLine(strLinea.ToString)
                    RemesaRow = Nothing
                ' Norma58 general total, record type 59. It checks the same CIF and suffix as the
                ' ordering-party total.
                Case TipoRegistroRemesa.TotalGeneralNorma58
                    'TG//////////////////////////////////////////////////////////////////////////
                    Dim RemesaRow As RemesasRow = Remesas.FindByIDRemesa(IDRemesa)
                    ' The count of mandatory individual records is written in the field the
                    ' comment labels as ordenantes.
                    Dim numTiposOrdenantes As Integer = DameNumTipos(Registros, TipoRegistroRemesa.IndividualObligatorioNorma58)
                    Dim totRemesa As Decimal = DameImporteRemesa(IDRemesa)
                    Dim cifPresentadorYAcreedor As String = EmpresaDS.DameCIF
                    cifPresentadorYAcreedor = Comun.EliminaCaracteresRaros(cifPresentadorYAcreedor)
                    If cifPresentadorYAcreedor = String.Empty Then
                        RaiseEvent onErrorRemesandoSinCIF()
                        Return False
                    End If
                    Dim codSufijo As String = BancosDS.DameCodSufijo(RemesaRow.BancoID)
                    If codSufijo = String.Empty Then
                        RaiseEvent onErrorRemesandoSinCodigoSufijo()
                        Return False
                    End If

                    strLinea.Append("59") 'Tipo de Registro 2
                    strLinea.Append("70") 'Tipo de la Cabecera 2
                    strLinea.AppendFormat("{0,9:}", cifPresentadorYAcreedor.Substring(0, IIf(cifPresentadorYAcreedor.Length > 9, 9, cifPresentadorYAcreedor.Length))) 'NIF del Presentador Y Acreedor 9
                    strLinea.AppendFormat("{0,-3:}", codSufijo.Substring(0, IIf(codSufijo.Length > 3, 3, codSufijo.Length))) 'Sufijo 3
                    strLinea.Append(Space(12)) 'NIF del Acreedor 12
                    strLinea.Append(Space(40)) 'Nombre del acreedor opcional 40
                    ' The fixed "0001" fills the first four characters of the document-number
                    ' field, and spaces fill the remaining sixteen.
                    strLinea.Append("0001") 'Número documento básico de identificación 4
                    strLinea.Append(Space(16)) 'Número documento básico de identificación 16
                    strLinea.AppendFormat("{0,10:0000000000}", CDec(totRemesa * 100)) 'Importe Total 10
                    strLinea.Append(Space(6)) 'Libre 6
                    strLinea.AppendFormat("{0,10:0000000000}", numTiposOrdenantes) 'Número de Ordenantes 10
                    ' The full size of the Registros list, with nothing added or subtracted.
                    strLinea.AppendFormat("{0,10:0000000000}", Registros.Count) 'Número de Registros 10
                    strLinea.Append(Space(20)) 'Libre 20
                    strLinea.Append(Space(18)) 'Número de registro de la cinta origen 18
                    strW.WriteLine(strLinea.ToString)
                    RemesaRow = Nothing
            End Select
            ' Reached only after one of the cases has written its line, or when no case matched.
            Return True
        Catch ex As Exception
            ' Rethrows the caught exception to the caller. Nothing is written for the failing
            ' record, though earlier lines stay in the writer.
            Throw ex
        End Try

    End Function


End Class
