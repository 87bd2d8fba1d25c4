' Keeps a company's chart of accounts (tPgc), the companies list and new journal lines (Asientos)
' in memory and writes them to the accounting database. When the dataset is initialized, it
' creates three table adapters that all point at the accounting connection string.
' CargaDatosIniciales must run before ModificaSubCuenta, because that method searches only the
' tPgc rows already loaded. ModificaSubCuenta then updates or derives subaccounts from
' SubCuentasDS rows, and NuevoAsiento appends journal lines built from AsientosDS rows and invoice
' or effect lookups. Nothing reaches the database until Guardar or Actualizar sends the pending
' chart rows and then the journal rows.
Partial Class ElnotraContabilidadDS
    Inherits System.Data.DataSet


    ''' <summary>
    ''' The three adapters are assigned only in the Initialized handler, so every Fill and Update
    ''' below depends on that handler having run first.
    ''' </summary>
    Private taAsientos As ElnotraContabilidadDSTableAdapters.AsientosTableAdapter
    Private taPGC As ElnotraContabilidadDSTableAdapters.tPgcTableAdapter
    Private taEmpresas As ElnotraContabilidadDSTableAdapters.tEmpresasTableAdapter

    ''' <summary>
    ''' Raised by ModificaSubCuenta with the trimmed account and concept when the company has no
    ''' exact account and no parent account matching its first 4 or 3 characters; the method then
    ''' returns False and adds no row.
    ''' </summary>
    Public Event onErrorNoHayCuentaPadre(ByVal Cuenta As String, ByVal Concepto As String)


#Region "inicializar"
    Private Sub SectoresDS_Initialized(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Initialized
        Me.taAsientos = New ElnotraContabilidadDSTableAdapters.AsientosTableAdapter
        Me.taPGC = New ElnotraContabilidadDSTableAdapters.tPgcTableAdapter
        Me.taEmpresas = New ElnotraContabilidadDSTableAdapters.tEmpresasTableAdapter

        ' Each adapter gets the same connection string after it is constructed, replacing whatever
        ' connection the adapter was built with.
        taAsientos.Connection.ConnectionString = Comun.CadenaConexionContabilidad
        taPGC.Connection.ConnectionString = Comun.CadenaConexionContabilidad
        taEmpresas.Connection.ConnectionString = Comun.CadenaConexionContabilidad

    End Sub
#End Region

#Region "Cargar Datos Iniciales"
    ''' <summary>
    ''' Fills only the companies and the chart of accounts; Asientos is never filled here, so it
    ''' holds only rows added by NuevoAsiento.
    ''' </summary>
    Public Sub CargaDatosIniciales()
        Try
            taEmpresas.Fill(tEmpresas)
            taPGC.Fill(tPgc)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region

#Region "Modificar SubCuenta"
    ''' <summary>
    ''' Returns True when it updated an existing account row or added a new subaccount, and returns
    ''' False only after raising onErrorNoHayCuentaPadre; changes stay in tPgc until Actualizar.
    ''' </summary>
    Public Function ModificaSubCuenta(ByRef SubCuentaRow As SubCuentasDS.SubCuentasRow, ByVal IDEmpresa As Integer) As Boolean
        Try
            Dim ConIva As Boolean
            Dim CuentaBanco As String = String.Empty
            Dim CodEntidad As String = String.Empty
            Dim CodOficina As String = String.Empty
            Dim Dc As String = String.Empty
            Dim CodCuenta As String = String.Empty
            Dim Email As String = String.Empty
            Dim Telefono As String = String.Empty

            ' A TipoSujetoID of 1 is read as a client and any other value as a supplier; when it
            ' is null, bank, email and phone stay empty and ConIva stays False.
            If Not SubCuentaRow.IsTipoSujetoIDNull Then
                Select Case SubCuentaRow.TipoSujetoID
                    Case 1
                        CuentaBanco = ClientesDS.DameCuentaBancaria(SubCuentaRow.SujetoID)
                        Email = ClientesDS.DameEmail(SubCuentaRow.SujetoID)
                        Telefono = ClientesDS.DameTelefono(SubCuentaRow.SujetoID)
                        ' Client rows carry IVA unless the client is flagged as without IVA, while
                        ' suppliers always get True.
                        ConIva = Not ClientesDS.DameClienteSinIva(SubCuentaRow.SujetoID)
                    Case Else
                        CuentaBanco = ProveedoresDS.DameCuentaBancaria(SubCuentaRow.SujetoID)
                        Email = ProveedoresDS.DameEmail(SubCuentaRow.SujetoID)
                        Telefono = ProveedoresDS.DameTelefono(SubCuentaRow.SujetoID)
                        ConIva = True
                End Select
            End If


            ' The bank account is split only when it is exactly 20 characters after trimming, e.g.
            ' 12345678901234567890 gives entity 1234, office 5678, DC 90 and account 1234567890;
            ' any other length leaves all four parts empty.
            If Trim(CuentaBanco).Length = 20 Then
                CodEntidad = Mid(CuentaBanco, 1, 4)
                CodOficina = Mid(CuentaBanco, 5, 4)
                Dc = Mid(CuentaBanco, 9, 2)
                CodCuenta = Mid(CuentaBanco, 11, 10)
            End If

            ' Looks for an exact match on the trimmed account code within the given company.
            Dim dv As New DataView
            dv.Table = tPgc
            dv.RowFilter = "Cuenta='" & Trim(SubCuentaRow.CuentaContable) & "' AND EmpresaID=" & IDEmpresa
            If dv.Count > 0 Then
                ' An existing account is updated in place, and only its contact, bank and
                ' description fields change; ConIva, CodBalance, Naturaleza, Nivel and Subcuenta
                ' keep their stored values.
                With CType(dv(0).Row, ElnotraContabilidadDS.tPgcRow)

                    ' Each text value is cut to the column's MaxLength, e.g. a 12-character CIF
                    ' against a limit of 9 keeps its first 9 characters.
                    If SubCuentaRow.CIF.Length > tPgc.CifColumn.MaxLength Then
                        .Cif = SubCuentaRow.CIF.Substring(0, tPgc.CifColumn.MaxLength)
                    Else
                        .Cif = SubCuentaRow.CIF
                    End If

                    ' These parts are written even when empty, so a subject without a valid
                    ' 20-character account clears any bank data already stored.
                    .CodEntidad = CodEntidad
                    .CodOficina = CodOficina
                    .Dc = Dc
                    .CodCuenta = CodCuenta

                    If SubCuentaRow.CodPostal.Length > tPgc.CodPostalColumn.MaxLength Then
                        .CodPostal = SubCuentaRow.CodPostal.Substring(0, tPgc.CodPostalColumn.MaxLength)
                    Else
                        .CodPostal = SubCuentaRow.CodPostal
                    End If

                    If SubCuentaRow.Concepto.Length > tPgc.DescripcionColumn.MaxLength Then
                        .Descripcion = SubCuentaRow.Concepto.Substring(0, tPgc.DescripcionColumn.MaxLength)
                    Else
                        .Descripcion = SubCuentaRow.Concepto
                    End If

                    If SubCuentaRow.Direccion.Length > tPgc.DireccionColumn.MaxLength Then
                        .Direccion = SubCuentaRow.Direccion.Substring(0, tPgc.DireccionColumn.MaxLength)
                    Else
                        .Direccion = SubCuentaRow.Direccion
                    End If

                    If Email.Length > tPgc.EmailColumn.MaxLength Then
                        .Email = Email.Substring(0, tPgc.EmailColumn.MaxLength)
                    Else
                        .Email = Email
                    End If

                    If SubCuentaRow.Poblacion.Length > tPgc.PoblacionColumn.MaxLength Then
                        .Poblacion = SubCuentaRow.Poblacion.Substring(0, tPgc.PoblacionColumn.MaxLength)
                    Else
                        .Poblacion = SubCuentaRow.Poblacion
                    End If

                    If SubCuentaRow.Provincia.Length > tPgc.ProvinciaColumn.MaxLength Then
                        .Provincia = SubCuentaRow.Provincia.Substring(0, tPgc.ProvinciaColumn.MaxLength)
                    Else
                        .Provincia = SubCuentaRow.Provincia
                    End If

                    If Telefono.Length > tPgc.TelefonoColumn.MaxLength Then
                        .Telefono = Telefono.Substring(0, tPgc.TelefonoColumn.MaxLength)
                    Else
                        .Telefono = Telefono
                    End If
                End With
            Else

                ' With no exact match, a parent is searched by prefix, first 4 then 3 characters;
                ' for 430000123 it tries 4300% and then 430%.
                Dim filtro() As DataRow = tPgc.Select("EmpresaID = " & IDEmpresa & " AND Cuenta LIKE '" & Mid(Trim(SubCuentaRow.CuentaContable), 1, 4) & "%'")
                ' The shorter prefix is tried only when the 4-character search found nothing.
                If filtro.Length = 0 Then filtro = tPgc.Select("EmpresaID = " & IDEmpresa & " AND Cuenta LIKE '" & Mid(Trim(SubCuentaRow.CuentaContable), 1, 3) & "%'")


                If filtro.Length = 0 Then
                    RaiseEvent onErrorNoHayCuentaPadre(Trim(SubCuentaRow.CuentaContable), Trim(SubCuentaRow.Concepto))
                    Return False
                Else
                    Dim fila As tPgcRow
                    ' The new row stays detached until AddtPgcRow below adds it with Added state,
                    ' so the next Actualizar inserts it.
                    fila = tPgc.NewtPgcRow
                    With fila
                        If SubCuentaRow.CIF.Length > tPgc.CifColumn.MaxLength Then
                            .Cif = SubCuentaRow.CIF.Substring(0, tPgc.CifColumn.MaxLength)
                        Else
                            .Cif = SubCuentaRow.CIF
                        End If

                        .CodEntidad = CodEntidad
                        .CodOficina = CodOficina
                        .Dc = Dc
                        .CodCuenta = CodCuenta

                        If SubCuentaRow.CodPostal.Length > tPgc.CodPostalColumn.MaxLength Then
                            .CodPostal = SubCuentaRow.CodPostal.Substring(0, tPgc.CodPostalColumn.MaxLength)
                        Else
                            .CodPostal = SubCuentaRow.CodPostal
                        End If

                        If SubCuentaRow.Concepto.Length > tPgc.DescripcionColumn.MaxLength Then
                            .Descripcion = SubCuentaRow.Concepto.Substring(0, tPgc.DescripcionColumn.MaxLength)
                        Else
                            .Descripcion = SubCuentaRow.Concepto
                        End If

                        If SubCuentaRow.Direccion.Length > tPgc.DireccionColumn.MaxLength Then
                            .Direccion = SubCuentaRow.Direccion.Substring(0, tPgc.DireccionColumn.MaxLength)
                        Else
                            .Direccion = SubCuentaRow.Direccion
                        End If

                        If Email.Length > tPgc.EmailColumn.MaxLength Then
                            .Email = Email.Substring(0, tPgc.EmailColumn.MaxLength)
                        Else
                            .Email = Email
                        End If

                        If SubCuentaRow.Poblacion.Length > tPgc.PoblacionColumn.MaxLength Then
                            .Poblacion = SubCuentaRow.Poblacion.Substring(0, tPgc.PoblacionColumn.MaxLength)
                        Else
                            .Poblacion = SubCuentaRow.Poblacion
                        End If

                        If SubCuentaRow.Provincia.Length > tPgc.ProvinciaColumn.MaxLength Then
                            .Provincia = SubCuentaRow.Provincia.Substring(0, tPgc.ProvinciaColumn.MaxLength)
                        Else
                            .Provincia = SubCuentaRow.Provincia
                        End If

                        If Telefono.Length > tPgc.TelefonoColumn.MaxLength Then
                            .Telefono = Telefono.Substring(0, tPgc.TelefonoColumn.MaxLength)
                        Else
                            .Telefono = Telefono
                        End If

                        ' Balance code, nature and level are copied from the first row the prefix
                        ' search returned, which may be any account sharing that prefix.
                        .CodBalance = CType(filtro(0), tPgcRow).CodBalance
                        .ConIva = ConIva
                        ' The account is stored as received, untrimmed, though the searches above
                        ' used the trimmed value.
                        .Cuenta = SubCuentaRow.CuentaContable
                        .EmpresaID = IDEmpresa
                        .Formula = String.Empty
                        .Naturaleza = CType(filtro(0), tPgcRow).Naturaleza
                        .Nivel = CType(filtro(0), tPgcRow).Nivel
                        .Subcuenta = True
                    End With
                    tPgc.AddtPgcRow(fila)
                End If

            End If
            Return True
        Catch ex As Exception
            Throw ex
        End Try
    End Function
#End Region

#Region "Nuevo Asiento"
    ''' <summary>
    ''' Appends one journal line to the local Asientos table for the given company, copying amounts
    ''' from the source row and resolving the counterparty account, document code and document date
    ''' from the document type.
    ''' </summary>
    Public Sub NuevoAsiento(ByRef AsientoRow As AsientosDS.AsientosRow, ByVal IDEmpresa As Integer)
        Try
            Dim fila As AsientosRow
            fila = Asientos.NewAsientosRow
            With fila

                Dim Cliente As String
                Dim Documento As String
                Dim Fecha As Date

                Cliente = String.Empty
                Documento = String.Empty

                ' For a document type outside these three cases, Cliente and Documento stay empty
                ' and Fecha keeps the default Date value.
                Select Case AsientoRow.TipoDocumentoID
                    Case TiposDocumento.FacturaDeCompra
                        Cliente = ProveedoresDS.DameCuentaContable(FacturasCompraDS.DameProveedorID(AsientoRow.DocumentoID))
                        Documento = FacturasCompraDS.DameCodigo(AsientoRow.DocumentoID)
                        Fecha = FacturasCompraDS.DameFecha(AsientoRow.DocumentoID)
                    Case TiposDocumento.FacturaDeVenta
                        Cliente = ClientesDS.DameCuentaContable(FacturasVentaDS.DameClienteID(AsientoRow.DocumentoID))
                        Documento = FacturasVentaDS.DameCodigo(AsientoRow.DocumentoID)
                        Fecha = FacturasVentaDS.DameFecha(AsientoRow.DocumentoID)
                    Case TiposDocumento.Efecto
                        ' Uses the same convention as ModificaSubCuenta: subject type 1 means
                        ' client, anything else means supplier.
                        Dim val As Integer = EfectosDS.DameTipoSujetoID(AsientoRow.DocumentoID)
                        If val = 1 Then
                            Cliente = ClientesDS.DameCuentaContable(EfectosDS.DameSujetoID(AsientoRow.DocumentoID))
                        Else
                            Cliente = ProveedoresDS.DameCuentaContable(EfectosDS.DameSujetoID(AsientoRow.DocumentoID))
                        End If
                        ' For effects the document ID itself is used as the document code,
                        ' converted to text.
                        Documento = AsientoRow.DocumentoID
                        Fecha = EfectosDS.DameFechaCreacion(AsientoRow.DocumentoID)
                End Select

                .Asiento = AsientoRow.Asiento
                .BaseImponible = AsientoRow.BaseImponible
                .CentroCosto = 0
                .CliPro = Cliente
                .Concepto = AsientoRow.Concepto
                .RegIva = AsientoRow.RegIva
                ' ConIva simply mirrors RegIva.
                .ConIva = .RegIva
                ' ImporteIva takes Debe when it is nonzero and Haber otherwise, e.g. Debe 0 and
                ' Haber 121.00 give 121.0; when RegIva is False it is left unset.
                If .RegIva Then
                    If AsientoRow.Debe <> Decimal.Zero Then
                        .ImporteIva = Convert.ToDouble(AsientoRow.Debe)
                    Else
                        .ImporteIva = Convert.ToDouble(AsientoRow.Haber)
                    End If
                End If
                .Cuenta = AsientoRow.Cuenta
                .Debe = AsientoRow.Debe
                .Descripcion = AsientoRow.Concepto
                .Documento = Documento
                .EmpresaID = IDEmpresa
                .Fecha = AsientoRow.Fecha
                .FechaDocumento = Fecha
                .Haber = AsientoRow.Haber

                ' The IVA rate is preferred and the equivalence surcharge is used only when the
                ' rate is zero; if both are zero, Iva is left unset.
                If AsientoRow.Iva <> Decimal.Zero Then
                    .Iva = Convert.ToDouble(AsientoRow.Iva)
                ElseIf AsientoRow.RecargoEqu <> Decimal.Zero Then
                    .Iva = Convert.ToDouble(AsientoRow.RecargoEqu)
                End If

                .Tipo = "D"
            End With
            ' The row is added with Added state, so the next Actualizar inserts it.
            Asientos.AddAsientosRow(fila)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region

#Region "Guardar"
    ''' <summary>
    ''' Runs Actualizar inside a TransaccionAGI block, and Complete is reached only when Actualizar
    ''' returns without throwing; returns the number of rows the adapters reported as affected.
    ''' </summary>
    Public Function Guardar() As Integer
        Try
            Dim resultado As Integer
            Using Transaccion As New TransaccionAGI
                resultado = Actualizar()
                Transaccion.Complete()
            End Using
            Return resultado
        Catch ex As Exception
            Throw ex
        End Try
    End Function
#End Region

#Region "Actualizar"
    ''' <summary>
    ''' Can also be called without Guardar's TransaccionAGI block; the result is the sum of both
    ''' updates, e.g. 2 new subaccounts and 6 journal lines give 8.
    ''' </summary>
    Public Function Actualizar() As Integer
        Try
            Dim total As Integer
            ' tPgc is sent before Asientos, so subaccounts added by ModificaSubCuenta are written
            ' before any journal lines saved in the same call.
            total = taPGC.Update(tPgc)
            total += taAsientos.Update(Asientos)

            Return total
        Catch ex As Exception
            Throw ex
        End Try
    End Function
#End Region
End Class
