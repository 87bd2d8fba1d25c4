Option Strict Off
Option Explicit On

Partial Public Class RemesasDS
    Inherits System.Data.DataSet

    ''' <summary>
    ''' Returns True only after the chosen layout has been written and the writer closed. It returns
    ''' False when Remesas is empty after Cargar, or when a company, bank or subject value fails its
    ''' check, and in the validation cases the matching event has been raised first. Exceptions are
    ''' rethrown to the caller after the Finally cleanup has run.
    ''' </summary>
    Public Function CrearArchivoRemesa(ByVal IDRemesa As Integer, ByVal Norma As Norma, ByVal Fichero As String) As Boolean
        Dim Remesa As RemesasDS.RemesasRow
        Dim FicheroRemesa As IO.StreamWriter
        Dim Registro As System.Text.StringBuilder
        Dim CIFEmpresa As String
        Dim SufijoBanco As String
        Dim CuentaBanco As String
        Dim IDDC As String
        Dim RazonSocial As String
        Dim Direccion As String
        Dim Provincia As String
        Dim Entidad As String
        Dim Sucursal As String
        Dim CuentaCorriente As String
        Dim cuentasujeto As String
        Dim razonsocialsujeto As String
        Dim entidadSujeto As String
        Dim sucursalSujeto As String
        Dim dcSujeto As String
        Dim ccSujeto As String
        ' Running count of Norma 58 detail records (5670, its continuations and 5676). It starts
        ' at zero through the VB default and feeds both Norma 58 trailers.
        Dim nRegistros As Integer
        Dim Efectos As EfectosDS.EfectosRow
        Dim FechaVencimiento As Date
        ' TotalPresentador is the Norma 19 sum for the whole file, while TotalOrdenante is the sum
        ' for the current due-date block and is reset after each block trailer.
        Dim TotalPresentador As Decimal
        Dim TotalOrdenante As Decimal
        ' Norma 19 uses this to count due-date blocks, one per 5380 header; Norma 34 uses it to
        ' count the effects written.
        Dim nOrdenantes As Integer
        Dim nDomiciliaciones As Integer
        Dim nDomiciliacionesOrdenante As Integer
        ' nRegistrosOrdenante counts the records of the current Norma 19 block, including its own
        ' 5380 header and 5880 trailer. nRegistrosEmpresa counts every record in the Norma 19
        ' file.
        Dim nRegistrosOrdenante As Integer
        Dim nRegistrosEmpresa As Integer
        ' Longitudconcepto (Norma 19) and continuacion (Norma 58) hold the offset into the trimmed
        ' concept where the next 40-character chunk starts; zero means nothing is left to write.
        Dim Longitudconcepto As Integer
        Dim l As Integer
        Dim i As Integer
        Dim mandato As System.Text.StringBuilder
        ' Norma 34 total of the pending amounts, converted to Double and starting at zero by
        ' default.
        Dim TotalCargos As Double
        Dim CuentaHTM2 As String
        Dim RazonSocialCuenta As String
        Dim continuacion As Integer
        Dim CodProR As String
        Dim Direccionres As String
        Dim poblacionsuj As String
        Dim CodigoBA As String
        Dim OficinaBA As String
        Dim NumCuenta As String
        Dim CabOrd As System.Text.StringBuilder
        ' importeN58 and N58 accumulate the Norma 58 amount total and number of charges, and both
        ' closing records use them.
        Dim importeN58 As Double
        Dim N58 As Integer

        Try
            ' Everything below reads the Remesas and EfectosDS.Efectos tables only after this
            ' call.
            Call Cargar(IDRemesa)

            ' Count looks at the whole Remesas table; the row itself is then located by its key.
            If Remesas.Count > 0 Then
                Remesa = Remesas.FindByIDRemesa(IDRemesa)

                ' Creamos el directorio, en caso de que no exista
                If IO.Directory.Exists(IO.Path.GetDirectoryName(Fichero)) = False Then
                    IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(Fichero))
                End If

                ' An existing output file is kept as a .bak copy beside it, and any older .bak is
                ' deleted first because File.Copy without the overwrite flag throws when the
                ' target exists. The original is then deleted so that the StreamWriter, later
                ' opened in append mode, starts from an empty file. The .bak is never removed
                ' here, so the previous output survives even when the Finally block deletes a
                ' partial new file.
                If IO.File.Exists(Fichero) Then
                    If IO.File.Exists(IO.Path.ChangeExtension(Fichero, "bak")) Then
                        IO.File.Delete(IO.Path.ChangeExtension(Fichero, "bak"))
                    End If

                    IO.File.Copy(Fichero, IO.Path.ChangeExtension(Fichero, "bak"))

                    IO.File.Delete(Fichero)
                End If

                ' OBTENEMOS LOS DATOS QUE NECESITAMOS PARA GENERAR LA REMESA
                '-----------------------------------------------------------
                CIFEmpresa = EmpresaDS.DameCIF
                ' Suffix and account are trimmed so that surrounding spaces do not defeat the
                ' empty checks below or shift the positional split of the account.
                SufijoBanco = Trim(BancosDS.DameCodSufijo(Remesa.BancoID))
                CuentaBanco = Trim(BancosDS.DameCuentaBancaria(Remesa.BancoID))
                RazonSocial = EmpresaDS.DameRazonSocial
                Direccion = EmpresaDS.DameDireccion
                Provincia = EmpresaDS.DameProvincia

                ' The checks run in this order: CIF, bank account, bank suffix, company name,
                ' address, province. The first failure raises its event and returns False before
                ' any writer is opened, so the Finally block has no file to delete.
                If CIFEmpresa = String.Empty Then
                    RaiseEvent onErrorRemesandoEmpresaSinCIF()
                    Return False
                End If

                ' Only an account accepted by BancosDS.DigitoControl is split. Mid is 1-based, so
                ' characters 1–4 give the entity, 5–8 the branch, 9–10 the control digits and
                ' 11–20 the account number; a 20-character account splits 4/4/2/10.
                If BancosDS.DigitoControl(CuentaBanco) Then
                    Entidad = Mid(CuentaBanco, 1, 4)
                    Sucursal = Mid(CuentaBanco, 5, 4)
                    IDDC = Mid(CuentaBanco, 9, 2)              ' Identificador del Dígito de Control
                    CuentaCorriente = Mid(CuentaBanco, 11, 10) ' Número de Cuenta Corriente
                Else
                    RaiseEvent onErrorRemesandoBancoSinCuentaBancaria()
                    Return False
                End If

                If SufijoBanco = String.Empty Then
                    RaiseEvent onErrorRemesandoBancoSinCodSufijo()
                    Return False
                End If
                If RazonSocial = String.Empty Then
                    RaiseEvent onErrorRemesandoEmpresaSinRazonSocial()
                    Return False
                End If

                If Direccion = String.Empty Then
                    RaiseEvent onErrorRemesandoEmpresaSinDireccion()
                    Return False
                End If

                If Provincia = String.Empty Then
                    RaiseEvent onErrorRemesandoEmpresaSinProvincia()
                    Return False
                End If

                ' TODA LA INFORMACIÓN DE LOS EFECTOS LA OBTENEMOS A PARTIR DE UNA
                ' VISTA SOBRE LA TABLA DE EFECTOS FILTRADA POR LA REMESA
                '------------------------------------------------------------------

                Dim Efectosview As New System.Data.DataView
                ' This one view serves all three layouts, and rows are visited by index in the
                ' view's order.
                Efectosview.Table = Me.EfectosDS.Efectos
                ' RemesaID is an integer, so the filter needs no quoting; remesa 42 gives the
                ' expression RemesaID=42.
                Efectosview.RowFilter = "RemesaID=" & Remesa.IDRemesa

                ' Each case opens its own writer with ASCII encoding, so any non-ASCII character
                ' in names, addresses or concepts is written as a question mark.
                Select Case Norma

                    Case RemesasDS.Norma.Norma19

                        ' ABRIMOS EL ARCHIVO DONDE PLASMAREMOS LA PRESENTACIÓN
                        FicheroRemesa = New IO.StreamWriter(Fichero, True, System.Text.Encoding.ASCII)

                        ' ESCRIBIMOS EL REGISTRO CABECERA
                        Registro = New System.Text.StringBuilder(162)

                        ' Presenter header of 162 characters: 4 code, 9 CIF, 3 suffix, 6 date, 6
                        ' blanks, 40 name, 20 blanks, 4 entity, 4 branch, 66 blanks, which adds up
                        ' as 4+9+3+6+6+40+20+4+4+66.
                        Registro.Append("5180") ' TIPO DE REGISTRO Y CODIGO DE OPERACION
                        ' The IIf caps the substring length, so the field holds at most the first
                        ' 9 CIF characters, right-aligned and space-padded when shorter. The same
                        ' truncate-then-pad pattern sets the width of every text field in this
                        ' method.
                        Registro.AppendFormat("{0,9:}", CIFEmpresa.Substring(0, IIf(CIFEmpresa.Length > 9, 9, CIFEmpresa.Length))) ' CODIGO DE IDENTIFICACION EMPRESA ORDENANTE
                        Registro.AppendFormat("{0,-3:}", SufijoBanco.Substring(0, IIf(SufijoBanco.Length > 3, 3, SufijoBanco.Length))) ' SUFIJO CODIGO ORDENANTE

                        ' The presenter record carries today's date, while each block header below
                        ' carries the remesa's creation date.
                        Registro.Append(Date.Today.ToString("ddMMyy"))
                        Registro.Append(Space(6))
                        Registro.AppendFormat("{0,-40:}", RazonSocial.Substring(0, IIf(RazonSocial.Length > 40, 40, RazonSocial.Length)))
                        Registro.Append(Space(20))
                        ' A numeric format string has no effect on a String argument, so Entidad
                        ' and Sucursal go out as the 4-character pieces split from the account.
                        Registro.AppendFormat("{0,4:000}", Entidad)
                        Registro.AppendFormat("{0,4:000}", Sucursal)
                        Registro.Append(Space(66))

                        FicheroRemesa.WriteLine(Registro.ToString)

                        ' The sentinel, year 1 January 1, means no block is open yet. The first
                        ' effect therefore always opens a block, and no trailer comes before it.
                        FechaVencimiento = CDate("01/01/0001")

                        TotalPresentador = 0
                        TotalOrdenante = 0
                        nDomiciliacionesOrdenante = 0
                        nDomiciliaciones = 0
                        nOrdenantes = 0
                        nRegistrosOrdenante = 0
                        ' Starts at 1 to count the presenter header already written.
                        nRegistrosEmpresa = 1

                        ' One pass per effect row. A new block starts whenever the due date
                        ' differs from the previous row's, so only consecutive rows with the same
                        ' due date share a block.
                        For i = 0 To Efectosview.Count - 1
                            Efectos = DirectCast(Efectosview.Item(i).Row, EfectosDS.EfectosRow)
                            ' Name and account come from the client or supplier table according to
                            ' the effect's TipoSujetoID.
                            If Efectos.TipoSujetoID = TipoSujeto.Cliente Then
                                razonsocialsujeto = ClientesDS.DameRazonSocial(Efectos.SujetoID)
                                cuentasujeto = ClientesDS.DameCuentaBancaria(Efectos.SujetoID)
                            ElseIf Efectos.TipoSujetoID = TipoSujeto.Proveedor Then
                                razonsocialsujeto = ProveedoresDS.DameRazonSocial(Efectos.SujetoID)
                                cuentasujeto = ProveedoresDS.DameCuentaBancaria(Efectos.SujetoID)
                            End If
                            ' A subject without a name, or with an account rejected by
                            ' DigitoControl, aborts the whole run. Records already written are
                            ' discarded when the Finally block deletes the file.
                            If razonsocialsujeto = String.Empty Then
                                RaiseEvent onErrorRemesandoSujetoSinRazonSocial(Efectos.TipoSujetoID, Efectos.SujetoID)
                                Return False
                            End If
                            If BancosDS.DigitoControl(cuentasujeto) Then
                                entidadSujeto = Mid(cuentasujeto, 1, 4)
                                sucursalSujeto = Mid(cuentasujeto, 5, 4)
                                dcSujeto = Mid(cuentasujeto, 9, 2)
                                ccSujeto = Mid(cuentasujeto, 11, 10)
                            Else
                                RaiseEvent onErrorRemesandoSujetoSinCuentaBancaria(Efectos.TipoSujetoID, Efectos.SujetoID)
                                Return False
                            End If

                            ' On a change of due date, the open block, if any, is closed with its
                            ' trailer, and then a header for the new date is written.
                            If Efectos.FechaVencimiento <> FechaVencimiento Then
                                If FechaVencimiento <> CDate("01/01/0001") Then

                                    ' Incrementing first makes the trailer count itself in
                                    ' nRegistrosOrdenante and in the file total.
                                    nRegistrosOrdenante = nRegistrosOrdenante + 1
                                    nRegistrosEmpresa = nRegistrosEmpresa + 1

                                    ' TOTAL DE ORDENANTE
                                    Registro = New System.Text.StringBuilder(162)

                                    ' Block trailer: 4+9+3+72+10+6+10+10+38 = 162 characters. The
                                    ' amount goes out in cents as ten digits, so a total of 1234.5
                                    ' becomes 0000123450.
                                    Registro.Append("5880") ' TIPO DE REGISTRO Y CÓDIGO DE OPERACIÓN
                                    Registro.AppendFormat("{0,9:}", CIFEmpresa.Substring(0, IIf(CIFEmpresa.Length > 9, 9, CIFEmpresa.Length))) ' Código de Identificación de la empresa ordenante CIF
                                    Registro.AppendFormat("{0,-3:}", SufijoBanco.Substring(0, IIf(SufijoBanco.Length > 3, 3, SufijoBanco.Length)))
                                    Registro.Append(Space(72))
                                    Registro.AppendFormat("{0,10:0000000000}", TotalOrdenante * 100)
                                    Registro.Append(Space(6))
                                    Registro.AppendFormat("{0,10:0000000000}", nDomiciliacionesOrdenante)
                                    Registro.AppendFormat("{0,10:0000000000}", nRegistrosOrdenante)
                                    Registro.Append(Space(38))

                                    FicheroRemesa.WriteLine(Registro.ToString)

                                    ' Block counters restart here for the next block, while
                                    ' TotalPresentador and nDomiciliaciones keep running for the
                                    ' final record.
                                    nRegistrosOrdenante = 0
                                    nDomiciliacionesOrdenante = 0
                                    TotalOrdenante = 0
                                End If

                                ' Remembering the date here is what keeps later rows with the same
                                ' date inside this block.
                                FechaVencimiento = Efectos.FechaVencimiento

                                ' CABECERA DE ORDENANTE
                                Registro = New System.Text.StringBuilder(162)

                                ' Block header: 4+9+3+6+6+40+4+4+2+10+8+2+64 = 162 characters,
                                ' with the company's account split into entity, branch, control
                                ' digits and number.
                                Registro.Append("5380") ' TIPO DE REGISTRO Y CÓDIGO DE OPERACIÓN
                                Registro.AppendFormat("{0,9:}", CIFEmpresa.Substring(0, IIf(CIFEmpresa.Length > 9, 9, CIFEmpresa.Length))) ' Código de Identificación de la empresa ordenante
                                Registro.AppendFormat("{0,-3:}", SufijoBanco.Substring(0, IIf(SufijoBanco.Length > 3, 3, SufijoBanco.Length))) ' Sufijo Identificación de la orden

                                ' Fetches the same remesa row again by key to take its creation
                                ' date.
                                Registro.Append(Remesas.FindByIDRemesa(IDRemesa).FechaCreacion.ToString("ddMMyy"))
                                Registro.Append(FechaVencimiento.ToString("ddMMyy"))

                                Registro.AppendFormat("{0,-40:}", RazonSocial.Substring(0, IIf(RazonSocial.Length > 40, 40, RazonSocial.Length)))
                                Registro.AppendFormat("{0,4:0000}", Entidad)
                                Registro.AppendFormat("{0,4:0000}", Sucursal)
                                Registro.AppendFormat("{0,2:00}", IDDC)
                                Registro.AppendFormat("{0,10:0000000000}", CuentaCorriente)

                                Registro.Append(Space(8))
                                Registro.Append("01")
                                Registro.Append(Space(64))
                                FicheroRemesa.WriteLine(Registro.ToString)

                                ' The header counts toward its block, the file total, and the
                                ' number of blocks reported in the final record.
                                nRegistrosOrdenante = nRegistrosOrdenante + 1
                                nOrdenantes = nOrdenantes + 1
                                nRegistrosEmpresa = nRegistrosEmpresa + 1

                            End If

                            Longitudconcepto = 0

                            ' REGISTRO INDIVIDUAL
                            Registro = New System.Text.StringBuilder(162)

                            ' Individual record: 4+9+3+12+40+4+4+2+10+10+16+40+8 = 162 characters.
                            ' The reference is SujetoID padded to 12 digits, so subject 57 becomes
                            ' 000000000057.
                            Registro.Append("5680") ' TIPO DE REGISTRO Y CÓDIGO DE OPERACIÓN
                            Registro.AppendFormat("{0,9:}", CIFEmpresa.Substring(0, IIf(CIFEmpresa.Length > 9, 9, CIFEmpresa.Length))) ' Código de Identificación de la empresa ordenante
                            Registro.AppendFormat("{0,-3:}", SufijoBanco.Substring(0, IIf(SufijoBanco.Length > 3, 3, SufijoBanco.Length))) ' Sufijo Identificación de la orden
                            Registro.AppendFormat("{0,-12:000000000000}", Efectos.SujetoID) ' Referencia Asignada al pago por la empresa ordenante
                            Registro.AppendFormat("{0,-40:}", razonsocialsujeto.Substring(0, IIf(razonsocialsujeto.Length > 40, 40, razonsocialsujeto.Length)))
                            Registro.AppendFormat("{0,4:0000}", entidadSujeto)
                            Registro.AppendFormat("{0,4:0000}", sucursalSujeto)
                            Registro.AppendFormat("{0,2:00}", dcSujeto)
                            Registro.AppendFormat("{0,10:0000000000}", ccSujeto)
                            ' Amount in cents as ten digits: a pending amount of 12.34 is written
                            ' as 0000001234.
                            Registro.AppendFormat("{0,10:0000000000}", Efectos.TempImportePendiente * 100)

                            Registro.Append(Space(16))
                            'se deben aceptar tantos registros como sean preciso para consignar todos los datos de los conceptos.
                            If Trim(Efectos.Concepto).Length <= 40 Then
                                Registro.AppendFormat("{0,-40:}", Trim(Efectos.Concepto))
                                Longitudconcepto = 0
                            Else
                                Registro.AppendFormat("{0,-40:}", Trim(Efectos.Concepto).Substring(0, 40))
                                Longitudconcepto = 40
                            End If
                            Registro.Append(Space(8))

                            FicheroRemesa.WriteLine(Registro.ToString)

                            ' Every individual record adds its amount to the block and file totals
                            ' and counts once as a charge and once as a record at both levels.
                            TotalPresentador = TotalPresentador + Efectos.TempImportePendiente
                            TotalOrdenante = TotalOrdenante + Efectos.TempImportePendiente
                            nDomiciliacionesOrdenante = nDomiciliacionesOrdenante + 1
                            nDomiciliaciones = nDomiciliaciones + 1
                            nRegistrosOrdenante = nRegistrosOrdenante + 1
                            nRegistrosEmpresa = nRegistrosEmpresa + 1

                            'CONTINUANDO EL CONCEPTO DE FACTURAS
                            l = 0

                            ' Each continuation record takes up to three 40-character chunks. For
                            ' a 100-character concept: 100 > 80 writes characters 40–79 and moves
                            ' the offset to 80; then 100 > 120 fails, so the last 20 characters
                            ' are written and the offset drops to 0; the third slot is left blank.
                            ' A concept of exactly 80 characters takes the else branch on the
                            ' first chunk, because 80 > 80 is false.
                            While Longitudconcepto <> 0
                                l = l + 1
                                ' The builder still holds the previous 162-character record, and
                                ' Remove(0, 162) empties it for reuse. Continuation layout:
                                ' 4+9+3+12+40+40+40+14 = 162.
                                Registro.Remove(0, 162)
                                Registro.Append("568" & l.ToString)
                                Registro.AppendFormat("{0,9:}", CIFEmpresa.Substring(0, IIf(CIFEmpresa.Length > 9, 9, CIFEmpresa.Length))) ' Código de Identificación de la empresa ordenante
                                Registro.AppendFormat("{0,-3:}", SufijoBanco.Substring(0, IIf(SufijoBanco.Length > 3, 3, SufijoBanco.Length))) ' Sufijo Identificación de la orden
                                Registro.AppendFormat("{0,-12:000000000000}", Efectos.SujetoID) ' Referencia Asignada al pago por la empresa ordenante

                                If Trim(Efectos.Concepto).Length > Longitudconcepto + 40 Then
                                    Registro.AppendFormat("{0,-40:}", Trim(Efectos.Concepto).Substring(Longitudconcepto, 40))
                                    Longitudconcepto = Longitudconcepto + 40
                                Else
                                    Registro.AppendFormat("{0,-40:}", Trim(Efectos.Concepto).Substring(Longitudconcepto, Trim(Efectos.Concepto).Length - Longitudconcepto))
                                    Longitudconcepto = 0
                                End If
                                ' Once the concept is used up, each remaining slot gets 40 blanks
                                ' so the record keeps its fixed width.
                                If Longitudconcepto <> 0 Then
                                    If Trim(Efectos.Concepto).Length > Longitudconcepto + 40 Then
                                        Registro.AppendFormat("{0,-40:}", Trim(Efectos.Concepto).Substring(Longitudconcepto, 40))
                                        Longitudconcepto = Longitudconcepto + 40
                                    Else
                                        Registro.AppendFormat("{0,-40:}", Trim(Efectos.Concepto).Substring(Longitudconcepto, Trim(Efectos.Concepto).Length - Longitudconcepto))
                                        Longitudconcepto = 0
                                    End If
                                Else
                                    Registro.Append(Space(40))
                                End If
                                ' The third slot follows the same rule as the second.
                                If Longitudconcepto <> 0 Then
                                    If Trim(Efectos.Concepto).Length > Longitudconcepto + 40 Then
                                        Registro.AppendFormat("{0,-40:}", Trim(Efectos.Concepto).Substring(Longitudconcepto, 40))
                                        Longitudconcepto = Longitudconcepto + 40
                                    Else
                                        Registro.AppendFormat("{0,-40:}", Trim(Efectos.Concepto).Substring(Longitudconcepto, Trim(Efectos.Concepto).Length - Longitudconcepto))
                                        Longitudconcepto = 0
                                    End If
                                Else
                                    Registro.Append(Space(40))
                                End If

                                Registro.Append(Space(14))

                                FicheroRemesa.WriteLine(Registro.ToString)
                                ' Each continuation record counts toward both the block and the
                                ' file, matching the trailer totals.
                                nRegistrosOrdenante = nRegistrosOrdenante + 1
                                nRegistrosEmpresa = nRegistrosEmpresa + 1
                            End While

                            ' Clears the reference so a later iteration cannot reuse the previous
                            ' row by mistake.
                            Efectos = Nothing

                        Next

                        ' Counts the last block's trailer itself, as is done before every earlier
                        ' trailer.
                        nRegistrosOrdenante = nRegistrosOrdenante + 1
                        nRegistrosEmpresa = nRegistrosEmpresa + 1

                        ' TOTAL DEL ÚLTIMO ORDENANTE
                        Registro = New System.Text.StringBuilder(162)

                        ' The last block's trailer uses the same layout. With an empty view it is
                        ' still written, with zero amounts, zero charges and nRegistrosOrdenante
                        ' at 1.
                        Registro.Append("5880") ' TIPO DE REGISTRO Y CÓDIGO DE OPERACIÓN
                        Registro.AppendFormat("{0,9:}", CIFEmpresa.Substring(0, IIf(CIFEmpresa.Length > 9, 9, CIFEmpresa.Length))) ' Código de Identificación de la empresa ordenante CIF
                        Registro.AppendFormat("{0,-3:}", SufijoBanco.Substring(0, IIf(SufijoBanco.Length > 3, 3, SufijoBanco.Length))) ' Sufijo Identificación de la dicha orden
                        Registro.Append(Space(72))
                        Registro.AppendFormat("{0,10:0000000000}", TotalOrdenante * 100)
                        Registro.Append(Space(6))
                        Registro.AppendFormat("{0,10:0000000000}", nDomiciliacionesOrdenante)
                        Registro.AppendFormat("{0,10:0000000000}", nRegistrosOrdenante)
                        Registro.Append(Space(38))

                        FicheroRemesa.WriteLine(Registro.ToString)

                        Dim RegistroTOTAL As New System.Text.StringBuilder(162)

                        ' Counts this final record. For one due date with two short-concept
                        ' effects: presenter 1, header 2, two individual records 4, trailer 5,
                        ' this record 6, while the block trailer shows 4.
                        nRegistrosEmpresa = nRegistrosEmpresa + 1

                        ' Final record: 4+9+3+52+4+16+10+6+10+10+38 = 162 characters, with the
                        ' block count in 4 digits and the file total in cents.
                        RegistroTOTAL.Append("5980") ' TIPO DE REGISTRO Y CÓDIGO DE OPERACIÓN
                        RegistroTOTAL.AppendFormat("{0,9:}", CIFEmpresa.Substring(0, IIf(CIFEmpresa.Length > 9, 9, CIFEmpresa.Length))) ' Código de Identificación de la empresa ordenante CIF
                        RegistroTOTAL.AppendFormat("{0,-3:}", SufijoBanco.Substring(0, IIf(SufijoBanco.Length > 3, 3, SufijoBanco.Length))) ' Sufijo Identificación de la dicha orden

                        RegistroTOTAL.Append(Space(52))
                        RegistroTOTAL.AppendFormat("{0,4:0000}", nOrdenantes)
                        RegistroTOTAL.Append(Space(16))
                        RegistroTOTAL.AppendFormat("{0,10:0000000000}", TotalPresentador * 100)
                        RegistroTOTAL.Append(Space(6))
                        RegistroTOTAL.AppendFormat("{0,10:0000000000}", nDomiciliaciones)
                        RegistroTOTAL.AppendFormat("{0,10:0000000000}", nRegistrosEmpresa)
                        RegistroTOTAL.Append(Space(38))

                        FicheroRemesa.WriteLine(RegistroTOTAL.ToString)

                        ' CIERRA EFECTOS
                        ' - - - - - - -
                        FicheroRemesa.Close()

                    ' Norma 34 uses 72-character records. The transfer and cheque variants share
                    ' every record and differ only in the detail record code.
                    Case RemesasDS.Norma.Norma34PorOrdenTransferencia, RemesasDS.Norma.Norma34PorCheque
                        ' ABRIMOS EL ARCHIVO DONDE PLASMAREMOS LA PRESENTACIÓN
                        FicheroRemesa = New IO.StreamWriter(Fichero, True, System.Text.Encoding.ASCII)

                        ' One builder is reused for every record. Each record built here adds up
                        ' to exactly 72 characters, which is the span that Remove(0, 72) clears
                        ' after writing.
                        mandato = New System.Text.StringBuilder(72)

                        ' First header: 4+10+12+3+6+6+4+4+10+1+3+2+7 = 72 characters.
                        mandato.Append("0356") ' TIPO DE REGISTRO Y CODIGO DE OPERACION
                        ' The numeric format is ignored for a String, so here the CIF is only
                        ' right-aligned to width 10, while the later records truncate and
                        ' left-align it.
                        mandato.AppendFormat("{0,10:0000000000}", CIFEmpresa) 'CODIGO IDENTIFICACION DE REMESA, EMPRESA U ORDENANTE
                        mandato.Append(Space(12)) 'CODIGO CONCEPTO 
                        mandato.Append("001") 'REFERENCIA COMPLEMENTARIA
                        mandato.Append(Date.Today.ToString("ddMMyy")) 'FECHA CREACION
                        mandato.Append(Remesa.FechaCreacion.ToString("ddMMyy")) 'FECHA CARGO
                        ' The company account goes out raw as entity, branch and number, and its
                        ' two control digits come later in the record.
                        mandato.Append(Entidad)
                        mandato.Append(Sucursal)
                        mandato.Append(CuentaCorriente)
                        mandato.Append("1") 'DIVISA
                        mandato.Append(Space(3)) 'CIRCUITO DE CARGO
                        mandato.Append(IDDC)
                        mandato.Append(Space(7)) 'FILLER

                        FicheroRemesa.WriteLine(mandato.ToString)

                        ' Headers 002 to 004 share the layout 4+10+12+3+36+7 = 72 and carry name,
                        ' address and province, each cut to 36 characters.
                        mandato.Remove(0, 72)
                        mandato.Append("0356") ' TIPO DE REGISTRO Y CODIGO DE OPERACION
                        mandato.AppendFormat("{0,-10:}", CIFEmpresa.Substring(0, IIf(CIFEmpresa.Length > 10, 10, CIFEmpresa.Length))) 'CODIGO IDENTIFICACION DE REMESA, EMPRESA U ORDENANTE
                        mandato.Append(Space(12)) 'CODIGO CONCEPTO 
                        mandato.Append("002") 'REFERENCIA COMPLEMENTARIA
                        mandato.AppendFormat("{0,-36:}", RazonSocial.Substring(0, IIf(RazonSocial.Length > 36, 36, RazonSocial.Length))) 'NOMBRE DEL ORDENANTE
                        mandato.Append(Space(7)) 'FILLER

                        FicheroRemesa.WriteLine(mandato.ToString)

                        mandato.Remove(0, 72)
                        mandato.Append("0356") ' TIPO DE REGISTRO Y CODIGO DE OPERACION
                        mandato.AppendFormat("{0,-10:}", CIFEmpresa.Substring(0, IIf(CIFEmpresa.Length > 10, 10, CIFEmpresa.Length))) 'CODIGO IDENTIFICACION DE REMESA, EMPRESA U ORDENANTE
                        mandato.Append(Space(12)) 'CODIGO CONCEPTO 
                        mandato.Append("003") 'REFERENCIA COMPLEMENTARIA
                        mandato.AppendFormat("{0,-36:}", Direccion.Substring(0, IIf(Direccion.Length > 36, 36, Direccion.Length))) 'DOMICILIO DEL ORDENANTE
                        mandato.Append(Space(7)) 'FILLER

                        FicheroRemesa.WriteLine(mandato.ToString)

                        mandato.Remove(0, 72)
                        mandato.Append("0356") ' TIPO DE REGISTRO Y CODIGO DE OPERACION
                        mandato.AppendFormat("{0,-10:}", CIFEmpresa.Substring(0, IIf(CIFEmpresa.Length > 10, 10, CIFEmpresa.Length))) 'CODIGO IDENTIFICACION DE REMESA, EMPRESA U ORDENANTE
                        mandato.Append(Space(12)) 'CODIGO CONCEPTO 
                        mandato.Append("004") 'REFERENCIA COMPLEMENTARIA
                        mandato.AppendFormat("{0,-36:}", Provincia.Substring(0, IIf(Provincia.Length > 36, 36, Provincia.Length))) 'PROVINCIAS
                        mandato.Append(Space(7)) 'FILLER

                        FicheroRemesa.WriteLine(mandato.ToString)

                        mandato.Remove(0, 72)

                        'TIPO DE REGISTRO 3 ITERACION 1
                        Dim detalledereferencia As Integer = 0
                        ' Each effect writes two to four detail records, and detalledereferencia
                        ' counts them for the trailer.
                        For i = 0 To Efectosview.Count - 1
                            Efectos = DirectCast(Efectosview.Item(i).Row, EfectosDS.EfectosRow)
                            If Efectos.TipoSujetoID = TipoSujeto.Cliente Then
                                razonsocialsujeto = ClientesDS.DameRazonSocial(Efectos.SujetoID)
                                cuentasujeto = ClientesDS.DameCuentaBancaria(Efectos.SujetoID)

                            ElseIf Efectos.TipoSujetoID = TipoSujeto.Proveedor Then

                                razonsocialsujeto = ProveedoresDS.DameRazonSocial(Efectos.SujetoID)
                                cuentasujeto = ProveedoresDS.DameCuentaBancaria(Efectos.SujetoID)

                            End If
                            ' Same subject checks as Norma 19. A failure here returns False after
                            ' the headers are written, and the Finally block deletes the file.
                            If razonsocialsujeto = String.Empty Then
                                RaiseEvent onErrorRemesandoSujetoSinRazonSocial(Efectos.TipoSujetoID, Efectos.SujetoID)
                                Return False
                            End If
                            If BancosDS.DigitoControl(cuentasujeto) Then
                                entidadSujeto = Mid(cuentasujeto, 1, 4)
                                sucursalSujeto = Mid(cuentasujeto, 5, 4)
                                dcSujeto = Mid(cuentasujeto, 9, 2)
                                ccSujeto = Mid(cuentasujeto, 11, 10)
                            Else
                                RaiseEvent onErrorRemesandoSujetoSinCuentaBancaria(Efectos.TipoSujetoID, Efectos.SujetoID)
                                Return False

                            End If
                            ' Escribimos el cuerpo de la exposicion

                            If Norma = RemesasDS.Norma.Norma34PorCheque Then
                                ' The record code depends only on which Norma 34 variant was
                                ' requested, and every detail record of the effect repeats that
                                ' choice.
                                mandato.Append("0657") ' TIPO DE REGISTRO Y CODIGO DE OPERACION
                            Else
                                mandato.Append("0656") ' TIPO DE REGISTRO Y CODIGO DE OPERACION
                            End If

                            ' Detail record 010: 4+10+12+3+12+4+4+10+1+1+2+2+7 = 72 characters,
                            ' with the subject's control digits placed after the fixed
                            ' single-character fields.
                            mandato.AppendFormat("{0,-10:}", CIFEmpresa.Substring(0, IIf(CIFEmpresa.Length > 10, 10, CIFEmpresa.Length))) 'CODIGO IDENTIFICACION DE REMESA, EMPRESA U ORDENANTE
                            ' The charge reference is SujetoID as 12 zero-padded digits, the same
                            ' value that links all of this effect's detail records.
                            mandato.AppendFormat("{0,12:000000000000}", Efectos.SujetoID) 'REFERENCIA DEL CARGO

                            'CODIGO CONCEPTO (giros)
                            mandato.Append("010")

                            'Importe
                            mandato.AppendFormat("{0,12:000000000000}", Efectos.TempImportePendiente * 100)

                            'CUENTA DEL SUJETO
                            mandato.Append(entidadSujeto)
                            ' The subject's account goes out as raw pieces from the Mid split, so
                            ' each piece keeps the width the split produced.
                            mandato.Append(sucursalSujeto)
                            mandato.Append(ccSujeto)

                            mandato.Append("1")

                            'CLAVE DE PAIS
                            mandato.Append("9")

                            'FILLER
                            mandato.Append(Space(2))

                            'DC SUJETO
                            mandato.Append(dcSujeto)
                            mandato.Append(Space(7))

                            FicheroRemesa.WriteLine(mandato.ToString)

                            ' Every detail record is cleared right after writing so that the next
                            ' one starts at position zero.
                            mandato.Remove(0, 72)

                            'REGISTRO 3 ITERACION 1 TIPO 2
                            detalledereferencia = detalledereferencia + 1

                            If Norma = RemesasDS.Norma.Norma34PorCheque Then
                                mandato.Append("0657") ' TIPO DE REGISTRO Y CODIGO DE OPERACION
                            Else
                                mandato.Append("0656") ' TIPO DE REGISTRO Y CODIGO DE OPERACION
                            End If

                            mandato.AppendFormat("{0,-10:}", CIFEmpresa.Substring(0, IIf(CIFEmpresa.Length > 10, 10, CIFEmpresa.Length))) 'CODIGO IDENTIFICACION DE REMESA, EMPRESA U ORDENANTE
                            mandato.AppendFormat("{0,12:000000000000}", Efectos.SujetoID) 'REFERENCIA DEL CARGO

                            'CODIGO CONCEPTO (razon social)
                            mandato.Append("011")

                            ' Record 011 carries the beneficiary's name in 36 characters:
                            ' 4+10+12+3+36+7 = 72.
                            mandato.AppendFormat("{0,-36:}", razonsocialsujeto.Substring(0, IIf(razonsocialsujeto.Length > 36, 36, razonsocialsujeto.Length))) 'NOMBRE DEL BENEFICIARIO
                            mandato.Append(Space(7)) 'FILLER

                            FicheroRemesa.WriteLine(mandato.ToString)
                            mandato.Remove(0, 72)

                            detalledereferencia = detalledereferencia + 1

                            'Si las facturas llevan concepto se hace un registro 3 por cada 36

                            If Trim(Efectos.Concepto) <> String.Empty Then
                                ' Concept records appear only for a non-blank concept. Record 016
                                ' holds characters 1–36, and for longer concepts record 017 holds
                                ' characters 37–72; characters beyond 72 are not written. A
                                ' 50-character concept gives 36 characters in 016 and 14 padded
                                ' characters in 017.
                                If Norma = RemesasDS.Norma.Norma34PorCheque Then
                                    mandato.Append("0657") ' TIPO DE REGISTRO Y CODIGO DE OPERACION
                                Else
                                    mandato.Append("0656") ' TIPO DE REGISTRO Y CODIGO DE OPERACION
                                End If

                                mandato.AppendFormat("{0,-10:}", CIFEmpresa.Substring(0, IIf(CIFEmpresa.Length > 10, 10, CIFEmpresa.Length))) 'CODIGO IDENTIFICACION DE REMESA, EMPRESA U ORDENANTE
                                mandato.AppendFormat("{0,12:000000000000}", Efectos.SujetoID) 'REFERENCIA DEL CARGO

                                'CODIGO CONCEPTO (concepto)
                                mandato.Append("016")

                                If Trim(Efectos.Concepto).Length > 36 Then
                                    'CONCEPTO
                                    mandato.AppendFormat("{0,-36:}", Trim(Efectos.Concepto).Substring(0, 36))
                                Else
                                    'CONCEPTO
                                    mandato.AppendFormat("{0,-36:}", Trim(Efectos.Concepto).Substring(0, Trim(Efectos.Concepto).Length))
                                End If
                                mandato.Append(Space(7))
                                FicheroRemesa.WriteLine(mandato.ToString)
                                mandato.Remove(0, 72)

                                detalledereferencia = detalledereferencia + 1

                                If Trim(Efectos.Concepto).Length > 36 Then
                                    If Norma = RemesasDS.Norma.Norma34PorCheque Then
                                        mandato.Append("0657") ' TIPO DE REGISTRO Y CODIGO DE OPERACION
                                    Else
                                        mandato.Append("0656") ' TIPO DE REGISTRO Y CODIGO DE OPERACION
                                    End If

                                    mandato.AppendFormat("{0,-10:}", CIFEmpresa.Substring(0, IIf(CIFEmpresa.Length > 10, 10, CIFEmpresa.Length))) 'CODIGO IDENTIFICACION DE REMESA, EMPRESA U ORDENANTE
                                    mandato.AppendFormat("{0,12:000000000000}", Efectos.SujetoID) 'REFERENCIA DEL CARGO

                                    'CODIGO CONCEPTO (concepto)
                                    mandato.Append("017")

                                    ' The length check chooses between a full 36-character slice
                                    ' and the remainder, so Substring never runs past the end of
                                    ' the concept.
                                    If Trim(Efectos.Concepto).Length > 72 Then
                                        'CONCEPTO
                                        mandato.AppendFormat("{0,-36:}", Trim(Efectos.Concepto).Substring(36, 36))
                                    Else
                                        'CONCEPTO
                                        mandato.AppendFormat("{0,-36:}", Trim(Efectos.Concepto).Substring(36, Trim(Efectos.Concepto).Length - 36))
                                    End If
                                    mandato.Append(Space(7))
                                    FicheroRemesa.WriteLine(mandato.ToString)
                                    mandato.Remove(0, 72)
                                    detalledereferencia = detalledereferencia + 1
                                End If

                            End If

                            ' Amount and count are added once per effect, so nOrdenantes here
                            ' reports the number of charges.
                            TotalCargos = TotalCargos + Convert.ToDouble(Efectos.TempImportePendiente)
                            nOrdenantes = nOrdenantes + 1

                            Efectos = Nothing
                        Next

                        '+ TRAILER DE ORDENANTE

                        mandato.Append("0856") 'TIPO DE REGISTRO Y CODIGO DE OPERACION
                        ' Trailer: 4+10+15+12+8+10+13 = 72 characters, with the total in cents as
                        ' 12 digits.
                        mandato.AppendFormat("{0,-10:}", CIFEmpresa.Substring(0, IIf(CIFEmpresa.Length > 10, 10, CIFEmpresa.Length))) 'CODIGO IDENTIFICACION DE REMESA, EMPRESA U ORDENANTE
                        mandato.Append(Space(15))
                        mandato.AppendFormat("{0,12:000000000000}", TotalCargos * 100) 'SUMA DE TODOS LOS IMPORTES
                        mandato.AppendFormat("{0,8:00000000}", nOrdenantes) 'NUMERO DE CARGOS
                        ' Adding 5 counts the four headers and this trailer. Two effects with
                        ' short, non-blank concepts make 3 detail records each, so the field reads
                        ' 0000000011, the number of lines in the file.
                        mandato.AppendFormat("{0,10:0000000000}", detalledereferencia + 5) 'NUMERO DE REGISTROS
                        mandato.Append(Space(13)) 'FILLER
                        FicheroRemesa.WriteLine(mandato.ToString)

                        ' CIERRA EFECTOS
                        ' - - - - - - -
                        FicheroRemesa.Close()
                        mandato = Nothing

                    ' Norma 58 writes one presenter record and one block header for the whole
                    ' remesa, then the records for each effect, then block and presenter totals,
                    ' all 162 characters long.
                    Case RemesasDS.Norma.Norma58

                        ' ABRIMOS EL ARCHIVO DONDE PLASMAREMOS LA PRESENTACIÓN
                        FicheroRemesa = New IO.StreamWriter(Fichero, True, System.Text.Encoding.ASCII)

                        ' ESCRIBIMOS EL REGISTRO DE PRESENTADOR
                        ' - -- - -  - - - - - - - - - - - - - - 
                        Registro = New System.Text.StringBuilder(162)
                        ' CabOrd is used only for the single block header written before the loop.
                        CabOrd = New System.Text.StringBuilder(162)

                        ' Presenter record: 4+9+3+6+6+40+20+4+4+66 = 162 characters, with entity
                        ' and branch appended exactly as split from the account.
                        Registro.Append("5170") ' TIPO DE REGISTRO Y CODIGO DE OPERACION
                        Registro.AppendFormat("{0,9:}", CIFEmpresa.Substring(0, IIf(CIFEmpresa.Length > 9, 9, CIFEmpresa.Length))) ' Código de Identificación de la empresa ordenante CIF
                        Registro.AppendFormat("{0,-3:}", SufijoBanco.Substring(0, IIf(SufijoBanco.Length > 3, 3, SufijoBanco.Length))) ' SUFIJO CODIGO ORDENANTE

                        Registro.Append(Now.Date.ToString("ddMMyy")) ' Fecha de Creación
                        Registro.Append(Space(6))
                        Registro.AppendFormat("{0,-40:}", RazonSocial.Substring(0, IIf(RazonSocial.Length > 40, 40, RazonSocial.Length))) ' Nombre del Presentador
                        Registro.Append(Space(20))
                        Registro.Append(Entidad)
                        Registro.Append(Sucursal)
                        Registro.Append(Space(66))

                        FicheroRemesa.WriteLine(Registro.ToString)

                        'Cabecera de Ordenante
                        CabOrd.Append("5370") ' TIPO DE REGISTRO Y CODIGO DE OPERACION
                        ' Block header: 4+9+3+6+6+40+4+4+2+10+8+2+52+9+3 = 162 characters. The
                        ' company's control digits in IDDC are written here, before the loop
                        ' reuses that variable.
                        CabOrd.AppendFormat("{0,9:}", CIFEmpresa.Substring(0, IIf(CIFEmpresa.Length > 9, 9, CIFEmpresa.Length))) '  Código de Identificación de la empresa ordenante   CIF
                        CabOrd.AppendFormat("{0,-3:}", SufijoBanco.Substring(0, IIf(SufijoBanco.Length > 3, 3, SufijoBanco.Length))) ' SUFIJO CODIGO ORDENANTE
                        CabOrd.Append(Remesa.FechaCreacion.ToString("ddMMyy"))
                        CabOrd.Append(Space(6))
                        CabOrd.AppendFormat("{0,-40:}", RazonSocial.Substring(0, IIf(RazonSocial.Length > 40, 40, RazonSocial.Length))) ' Nombre de Ordenante
                        CabOrd.Append(Entidad)
                        CabOrd.Append(Sucursal) 'Codigo Oficina
                        CabOrd.Append(IDDC) 'DC 2 digitos
                        CabOrd.Append(CuentaCorriente)
                        CabOrd.Append(Space(8))
                        CabOrd.Append("06")
                        CabOrd.Append(Space(52))

                        CabOrd.Append("000000000")
                        CabOrd.Append(Space(3))

                        FicheroRemesa.WriteLine(CabOrd.ToString)

                        For i = 0 To Efectosview.Count - 1

                            ' Each effect starts with no pending concept continuation.
                            continuacion = 0
                            Efectos = DirectCast(Efectosview.Item(i).Row, EfectosDS.EfectosRow)

                            ' Beyond name and account, Norma 58 needs address, town and postcode
                            ' for each subject. Each empty value raises its own event and aborts
                            ' the run, and the file is then deleted.
                            If Efectos.TipoSujetoID = TipoSujeto.Cliente Then
                                RazonSocialCuenta = ClientesDS.DameRazonSocial(Efectos.SujetoID)
                                CuentaHTM2 = ClientesDS.DameCuentaBancaria(Efectos.SujetoID)
                                Direccionres = ClientesDS.DameDireccion(Efectos.SujetoID)
                                poblacionsuj = ClientesDS.DamePoblacion(Efectos.SujetoID)
                                CodProR = ClientesDS.DameCodPostal(Efectos.SujetoID)
                            ElseIf Efectos.TipoSujetoID = TipoSujeto.Proveedor Then
                                RazonSocialCuenta = ProveedoresDS.DameRazonSocial(Efectos.SujetoID)
                                CuentaHTM2 = ProveedoresDS.DameCuentaBancaria(Efectos.SujetoID)
                                Direccionres = ProveedoresDS.DameDireccion(Efectos.SujetoID)
                                poblacionsuj = ProveedoresDS.DamePoblacion(Efectos.SujetoID)
                                CodProR = ProveedoresDS.DameCodPostal(Efectos.SujetoID)
                            End If
                            If RazonSocialCuenta = String.Empty Then
                                RaiseEvent onErrorRemesandoSujetoSinRazonSocial(Efectos.TipoSujetoID, Efectos.SujetoID)
                                Return False
                            End If
                            If Direccionres = String.Empty Then
                                RaiseEvent onErrorRemesandoSujetoSinDireccion(Efectos.TipoSujetoID, Efectos.SujetoID)
                                Return False
                            End If

                            If poblacionsuj = String.Empty Then
                                RaiseEvent onErrorRemesandoSujetoSinPoblacion(Efectos.TipoSujetoID, Efectos.SujetoID)
                                Return False
                            End If

                            If CodProR = String.Empty Then
                                RaiseEvent onErrorRemesandoSujetoSinCodigoPostal(Efectos.TipoSujetoID, Efectos.SujetoID)
                                Return False
                            End If

                            If BancosDS.DigitoControl(CuentaHTM2) Then
                                CodigoBA = Mid(CuentaHTM2, 1, 4)
                                OficinaBA = Mid(CuentaHTM2, 5, 4)
                                ' IDDC now takes the subject's control digits. The company's value
                                ' was already written in the block header and is not read again.
                                IDDC = Mid(CuentaHTM2, 9, 2)
                                NumCuenta = Mid(CuentaHTM2, 11, 10)
                            Else
                                RaiseEvent onErrorRemesandoSujetoSinCuentaBancaria(Efectos.TipoSujetoID, Efectos.SujetoID)
                                Return False
                            End If
                            'Escribimos la parte personal del cargo

                            Dim CargoPer As New System.Text.StringBuilder(162)
                            ''Registro 5670

                            CargoPer.Append("5670") ' TIPO DE REGISTRO Y CODIGO DE OPERACION
                            ' Charge record: 4+9+3+12+40+4+4+2+10+10+6+10+40+6+2 = 162 characters,
                            ' with the amount in cents and the due date near the end.
                            CargoPer.AppendFormat("{0,9:}", CIFEmpresa.Substring(0, IIf(CIFEmpresa.Length > 9, 9, CIFEmpresa.Length))) ' CODIGO DE IDENTIFICACION EMPRESA ORDENANTE
                            CargoPer.AppendFormat("{0,-3:}", SufijoBanco.Substring(0, IIf(SufijoBanco.Length > 3, 3, SufijoBanco.Length))) ' SUFIJO CODIGO ORDENANTE
                            CargoPer.AppendFormat("{0,-12:000000000000}", Efectos.SujetoID) ' Referencia Asignada al cargo por la Empresa Ordenante
                            CargoPer.AppendFormat("{0,-40:}", RazonSocialCuenta.Substring(0, IIf(RazonSocialCuenta.Length > 40, 40, RazonSocialCuenta.Length))) ' NOMBRE DEL DEUDOR
                            CargoPer.Append(CodigoBA) ' Entidad del deudor
                            CargoPer.Append(OficinaBA) ' Sucursal del deudor
                            CargoPer.Append(IDDC)
                            CargoPer.Append(NumCuenta)
                            CargoPer.AppendFormat("{0,10:0000000000}", Efectos.TempImportePendiente * 100) ' Importe en 8 enteros y dos decimales
                            CargoPer.Append(Space(6))
                            CargoPer.Append(Space(10)) 'Posicion 67 a 76
                            ' Same 40-character rule as Norma 19: a longer concept sets
                            ' continuacion to 40 for the loop below.
                            If Trim(Efectos.Concepto).Length <= 40 Then
                                CargoPer.AppendFormat("{0,-40:}", Trim(Efectos.Concepto))
                                continuacion = 0
                            Else
                                CargoPer.AppendFormat("{0,-40:}", Trim(Efectos.Concepto).Substring(0, 40))
                                continuacion = 40
                            End If

                            CargoPer.Append(Efectos.FechaVencimiento.ToString("ddMMyy"))
                            CargoPer.Append(Space(2))

                            FicheroRemesa.WriteLine(CargoPer.ToString)

                            ' Counts the charge record. The Remove that follows leaves the builder
                            ' empty for the continuation and address records.
                            nRegistros = nRegistros + 1
                            CargoPer.Remove(0, 162)

                            l = 0

                            ' Same three-chunk continuation logic as Norma 19. Each record is
                            ' counted in nRegistros before it is written and cleared afterwards.
                            While continuacion <> 0
                                l = l + 1
                                nRegistros = nRegistros + 1
                                CargoPer.Append("567" & l.ToString)
                                CargoPer.AppendFormat("{0,9:}", CIFEmpresa.Substring(0, IIf(CIFEmpresa.Length > 9, 9, CIFEmpresa.Length))) ' CODIGO DE IDENTIFICACION EMPRESA ORDENANTE
                                CargoPer.AppendFormat("{0,-3:}", SufijoBanco.Substring(0, IIf(SufijoBanco.Length > 3, 3, SufijoBanco.Length))) ' SUFIJO CODIGO ORDENANTE
                                CargoPer.AppendFormat("{0,-12:000000000000}", Efectos.SujetoID) ' Referencia unívoca

                                If Trim(Efectos.Concepto).Length > continuacion + 40 Then
                                    CargoPer.AppendFormat("{0,-40:}", Trim(Efectos.Concepto).Substring(continuacion, 40))
                                    continuacion = continuacion + 40
                                Else
                                    CargoPer.AppendFormat("{0,-40:}", Trim(Efectos.Concepto).Substring(continuacion, Trim(Efectos.Concepto).Length - continuacion))
                                    continuacion = 0
                                End If
                                If continuacion <> 0 Then
                                    If Trim(Efectos.Concepto).Length > continuacion + 40 Then
                                        CargoPer.AppendFormat("{0,-40:}", Trim(Efectos.Concepto).Substring(continuacion, 40))
                                        continuacion = continuacion + 40
                                    Else
                                        CargoPer.AppendFormat("{0,-40:}", Trim(Efectos.Concepto).Substring(continuacion, Trim(Efectos.Concepto).Length - continuacion))
                                        continuacion = 0
                                    End If
                                Else
                                    CargoPer.Append(Space(40))
                                End If
                                If continuacion <> 0 Then
                                    If Trim(Efectos.Concepto).Length > continuacion + 40 Then
                                        CargoPer.AppendFormat("{0,-40:}", Trim(Efectos.Concepto).Substring(continuacion, 40))
                                        continuacion = continuacion + 40
                                    Else
                                        CargoPer.AppendFormat("{0,-40:}", Trim(Efectos.Concepto).Substring(continuacion, Trim(Efectos.Concepto).Length - continuacion))
                                        continuacion = 0
                                    End If
                                Else
                                    CargoPer.Append(Space(40))
                                End If

                                CargoPer.Append(Space(14))
                                FicheroRemesa.WriteLine(CargoPer.ToString)
                                CargoPer.Remove(0, 162)

                            End While

                            'Grabar segundo registro 5676
                            CargoPer.Append("5676") ' TIPO DE REGISTRO Y CODIGO DE OPERACION
                            ' Address record: 4+9+3+12+40+35+5+40+6+8 = 162 characters, carrying
                            ' street, town and postcode truncated to their widths.
                            CargoPer.AppendFormat("{0,9:}", CIFEmpresa.Substring(0, IIf(CIFEmpresa.Length > 9, 9, CIFEmpresa.Length))) ' CODIGO DE IDENTIFICACION EMPRESA ORDENANTE
                            CargoPer.AppendFormat("{0,-3:}", SufijoBanco.Substring(0, IIf(SufijoBanco.Length > 3, 3, SufijoBanco.Length))) ' SUFIJO CODIGO ORDENANTE
                            CargoPer.AppendFormat("{0,-12:000000000000}", Efectos.SujetoID)
                            CargoPer.AppendFormat("{0,-40:}", Direccionres.Substring(0, IIf(Direccionres.Length > 40, 40, Direccionres.Length)))
                            CargoPer.AppendFormat("{0,-35:}", poblacionsuj.Substring(0, IIf(poblacionsuj.Length > 35, 35, poblacionsuj.Length)))
                            CargoPer.AppendFormat("{0,-5:}", CodProR.Substring(0, IIf(CodProR.Length > 5, 5, CodProR.Length)))
                            CargoPer.Append(Space(40))
                            CargoPer.Append(Efectos.FechaVencimiento.ToString("ddMMyy"))
                            CargoPer.Append(Space(8))
                            ' The amount and charge count are added once per effect, here after
                            ' all of the effect's records are built.
                            importeN58 = importeN58 + Convert.ToDouble(Efectos.TempImportePendiente)
                            N58 = N58 + 1
                            nRegistros = nRegistros + 1
                            FicheroRemesa.WriteLine(CargoPer.ToString)
                            CargoPer.Remove(0, 162)

                            Efectos = Nothing

                        Next i

                        ' ESCRIBIMOS LOS REGISTROS TOTALES DE ORDENANTE Y DE LA PRESENTACIÓN
                        Dim RegTot As New System.Text.StringBuilder(162)
                        Dim RegBB As New System.Text.StringBuilder(162)

                        ' Block total: 4+9+3+72+10+6+10+10+38 = 162 characters, using the amounts
                        ' and counts summed in the loop.
                        RegTot.Append("5870") ' TIPO DE REGISTRO Y CODIGO DE OPERACION
                        RegTot.AppendFormat("{0,9:}", CIFEmpresa.Substring(0, IIf(CIFEmpresa.Length > 9, 9, CIFEmpresa.Length))) ' Código de Identificación de la empresa ordenante
                        RegTot.AppendFormat("{0,-3:}", SufijoBanco.Substring(0, IIf(SufijoBanco.Length > 3, 3, SufijoBanco.Length))) ' SUFIJO CODIGO ORDENANTE

                        RegTot.Append(Space(72))
                        RegTot.AppendFormat("{0,10:0000000000}", importeN58 * 100) ' SUMA IMPORTES
                        RegTot.Append(Space(6))
                        RegTot.AppendFormat("{0,10:0000000000}", N58)
                        ' Adding 2 counts the block header and this record. With two short-concept
                        ' effects, nRegistros is 4, so this field reads 6.
                        RegTot.AppendFormat("{0,10:0000000000}", nRegistros + 2)
                        RegTot.Append(Space(38))

                        FicheroRemesa.WriteLine(RegTot.ToString)

                        ' The presenter total reports a fixed block count of 0001 because this
                        ' layout writes a single block.
                        RegBB.Append("5970") ' TIPO DE REGISTRO Y CODIGO DE OPERACION
                        RegBB.AppendFormat("{0,9:}", CIFEmpresa.Substring(0, IIf(CIFEmpresa.Length > 9, 9, CIFEmpresa.Length)))
                        RegBB.AppendFormat("{0,-3:}", SufijoBanco.Substring(0, IIf(SufijoBanco.Length > 3, 3, SufijoBanco.Length))) ' SUFIJO CODIGO ORDENANTE

                        RegBB.Append(Space(52))
                        RegBB.Append("0001")
                        RegBB.Append(Space(16))
                        RegBB.AppendFormat("{0,10:0000000000}", importeN58 * 100)
                        RegBB.Append(Space(6))
                        RegBB.AppendFormat("{0,10:0000000000}", N58)
                        ' Adding 4 counts the presenter, block header, block total and this
                        ' record. With two short-concept effects the field reads 8, the number of
                        ' lines in the file.
                        RegBB.AppendFormat("{0,10:0000000000}", nRegistros + 4)
                        RegBB.Append(Space(38))
                        FicheroRemesa.WriteLine(RegBB.ToString)

                        ' CIERRA EFECTOS
                        ' - - - - - - -
                        FicheroRemesa.Close()

                End Select

                ' Drops the row reference once no record needs it.
                Remesa = Nothing
                ' Set only on this path, and the Finally block reads it to decide whether to
                ' delete the output.
                CrearArchivoRemesa = True

            Else

                ' With no remesa loaded, nothing has been opened or moved, so the existing output
                ' and its .bak stay as they were.
                Return False
            End If

        Catch ex As Exception
            ' The Finally block runs before the exception reaches the caller, so a partial file is
            ' removed first.
            Throw ex
        Finally
            ' On any exit that skips the success assignment the flag is still False. If a writer
            ' was opened, the partial file is then closed and deleted, while the .bak copy
            ' remains.
            If CrearArchivoRemesa = False Then
                If Not IsNothing(FicheroRemesa) Then
                    FicheroRemesa.Close()
                    If Fichero <> String.Empty Then IO.File.Delete(Fichero)
                End If
            End If
        End Try

    End Function

End Class
