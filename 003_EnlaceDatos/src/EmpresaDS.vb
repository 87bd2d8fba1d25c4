' Loads, saves and tracks changes for the company rows of the Empresas table, and hands out the
' next document numbers from that data. Cargar fills Empresas through taEmpresas, either fully or
' narrowed to a list of IDs. The GeneraNum functions then read and advance counters on the first
' loaded row. Those counters reach the database only when Guardar or Actualizar sends the table's
' changes back. The Initialized handler must run before any of this, because it creates the
' adapter, sets its connection string and binds the WithEvents field that puts defaults into new
' rows; the shared Dame functions skip the dataset and read single columns straight from the
' Empresas table through Comun.ConsultaDevuelveValor.
Partial Public Class EmpresaDS
    Implements IReglas
    ''' <summary>
    ''' Same table as Empresas, held in a WithEvents field so that _Empresas_TableNewRow receives
    ''' TableNewRow; it is only bound in the Initialized handler.
    ''' </summary>
    Dim WithEvents _Empresas As EmpresasDataTable

    ''' <summary>
    ''' Column name returned through IReglas.CampoCabecera; set to the RazonSocial column name on
    ''' initialization and replaceable by the setter.
    ''' </summary>
    Private _CampoCabecera As String

    ''' <summary>
    ''' Adapter used by both Cargar overloads and by Actualizar; it is created in the Initialized
    ''' handler, so it is Nothing until that runs.
    ''' </summary>
    Private taEmpresas As EmpresaDSTableAdapters.EmpresasTableAdapter


    Public Property CampoCabecera() As String Implements IReglas.CampoCabecera
        Get
            Return _CampoCabecera
        End Get
        Set(ByVal Value As String)
            _CampoCabecera = Value
        End Set
    End Property


    'Carga los datos de la base de datos
    Public Overloads Function Cargar() As Integer
        ' Returns the number of rows in Empresas after a full, unfiltered fill; Clear() empties
        ' every table of the dataset first, so rows are never added on top of an earlier load.
        Try

            'Los datasets SIEMPRE se limpian antes de cargarlos
            Clear()
            taEmpresas.Fill(Me.Empresas)

            Cargar = Me.Empresas.Count

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Carga los datos de la base de datos
    ''' </summary>
    ''' <param name="ID">IdEmpresa de la empresa a cargar</param>
    ''' <returns>Numero de filas en el dataset</returns>
    Public Overloads Function Cargar(ByVal ID As ArrayList) As Integer Implements IReglas.Cargar
        Dim OrgSelectString As String
        Dim TempString As String

        ' Keep the adapter's base SELECT so the Finally block can put it back; otherwise the next
        ' call would add a second WHERE to an already filtered command, and the parameterless
        ' Cargar would keep returning only the filtered rows.
        OrgSelectString = taEmpresas.daEmpresas.SelectCommand.CommandText

        Try
            'Los datasets SIEMPRE se limpian antes de cargarlos
            Clear()
            ' With an empty list the table stays cleared, nothing is fetched and the result is 0.
            ' A Nothing list throws here, and the Finally block still restores the command text.
            If ID.Count > 0 Then
                Dim IDNumericos As New ArrayList
                ' CInt converts every element before anything is written into the SQL text, so a
                ' value that cannot become an Integer throws and no query runs; the converted
                ' values go into the IN list as the text Comun.ArrayListToString builds from them.
                For Each Valor As Object In ID
                    IDNumericos.Add(CInt(Valor))
                Next
                TempString = OrgSelectString
                TempString &= " WHERE IDEmpresa IN (" & Comun.ArrayListToString(IDNumericos) & ")"
                taEmpresas.daEmpresas.SelectCommand.CommandText = TempString
                taEmpresas.Fill(Me.Empresas)
            End If

            Cargar = Me.Empresas.Count

        Catch ex As Exception
            Throw ex
        Finally
            taEmpresas.daEmpresas.SelectCommand.CommandText = OrgSelectString
        End Try
    End Function

    ''' <summary>
    ''' Actualiza el origen de datos con los cambios realizados en el dataset.
    ''' </summary>
    Public Function Guardar() As Integer Implements IReglas.Guardar
        Dim Res As Integer
        Try
            ' Actualizar runs inside a TransaccionAGI; Complete is reached only if Update returns
            ' without throwing, and the Using block disposes the transaction on both paths. The
            ' result is the row count from Actualizar.
            Using trans As New TransaccionAGI
                Res = Me.Actualizar
                trans.Complete()
            End Using

            Guardar = Res

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Actualiza el origen de datos con los cambios realizados en el dataset.
    ''' </summary>
    Public Function Actualizar() As Integer
        Try
            ' Sends the added, modified and deleted rows of Empresas through the adapter and
            ' returns the number of rows it reports as updated; this is the only place in the
            ' class where the generated counters are written to the database.
            Dim res As Integer = Me.taEmpresas.Update(Me.Empresas)

            Actualizar = res

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' TRUE si hay pendiente algún cambio que guardar
    ''' </summary>
    Public Function TieneCambios() As Boolean Implements IReglas.TieneCambios
        Try
            ' GetChanges returns Nothing when no row is added, modified or deleted, and that is
            ' the case that makes the result False.
            Dim ChangedDatasetTemp As System.Data.DataTable = Me.Empresas.GetChanges()
            If IsNothing(ChangedDatasetTemp) = True Then
                Return False
            Else
                Return True
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Handles the dataset's Initialized event. The order matters: the adapter must exist before
    ''' its connection string is set from Comun.CadenaConexion.
    ''' </summary>
    Private Sub EmpresaDS_Initialized(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Initialized
        Me.taEmpresas = New EmpresaDSTableAdapters.EmpresasTableAdapter
        Me._CampoCabecera = Me.Empresas.RazonSocialColumn.ColumnName

        Me.taEmpresas.Connection.ConnectionString = Comun.CadenaConexion

        ' Assigning the WithEvents field is what hooks TableNewRow; before this line runs, new
        ' rows get no defaults.
        Me._Empresas = Me.Empresas
    End Sub

    'Inicializar los datos a null para evitar el dbnull en la BBDD
    Private Sub _Empresas_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles _Empresas.TableNewRow
        ' Runs for every NewRow on Empresas, before the caller fills the row. Text columns start
        ' empty rather than DBNull, the Sig counters set here start at 1, Portes and
        ' ImporteSinPortes start at 0 and RecargoEquivalencia starts at False. A row saved with
        ' only a few fields set therefore still has values in these columns.
        Try
            Dim eRow As EmpresasRow
            eRow = CType(e.Row, EmpresasRow)

            eRow.NombreComercial = String.Empty
            eRow.RazonSocial = String.Empty
            eRow.Direccion = String.Empty
            eRow.CodPostal = String.Empty
            eRow.CIF = String.Empty
            eRow.Direccion = String.Empty
            eRow.EMail = String.Empty
            eRow.Fax = String.Empty
            eRow.Movil = String.Empty
            eRow.Pais = String.Empty
            eRow.Poblacion = String.Empty
            eRow.Provincia = String.Empty
            eRow.Telefono1 = String.Empty
            eRow.Telefono2 = String.Empty
            eRow.Web = String.Empty
            eRow.SigNumeroOC = 1
            eRow.SigNumeroPedido = 1
            eRow.SigNumeroAbonoCompras = 1
            eRow.SigNumeroAbonoVentas = 1
            eRow.SigNumeroAlbaranCompras = 1
            eRow.SigNumeroAlbaranVentas = 1
            eRow.SigNumeroFacturaCompras = 1
            eRow.SigNumeroFacturaVentas = 1
            eRow.Portes = 0
            eRow.ImporteSinPortes = 0
            eRow.RecargoEquivalencia = False

            eRow = Nothing

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Returns the next order number from the first loaded row and advances its counter in memory.
    ''' If no Pedidos code begins with PV plus the last two digits of the current year, the counter
    ''' is reset to 1 first. Example: the stored value is 7 and such codes exist, so it returns 7
    ''' and leaves 8; if none exist, it returns 1 and leaves 2. With no rows loaded it returns 0 and
    ''' changes nothing.
    ''' </summary>
    Public Function GeneraNumPedido() As Integer
        Try
            Dim NumeroPedido As Integer = 0

            If (Me.Empresas.Count > 0) Then
                'si es el primer pedido del año CONTINUAR
                If Comun.ConsultaDevuelveValor("SELECT COUNT (*) FROM Pedidos WHERE Codigo LIKE 'PV" & Now.Year.ToString.Substring(2, 2) & "%'", Comun.TipoValor.Entero) = 0 Then
                    Me.Empresas(0).SigNumeroPedido = 1
                End If
                NumeroPedido += Me.Empresas(0).SigNumeroPedido
                ' Only the in-memory row changes here. Two calls before Guardar give consecutive
                ' numbers, and a reload without saving hands out the same number again.
                Me.Empresas(0).SigNumeroPedido += 1

            End If
            GeneraNumPedido = NumeroPedido
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Same scheme as GeneraNumPedido, using SigNumeroOC and resetting it when no Ordenes_Compra
    ''' code begins with OC plus the two-digit year.
    ''' </summary>
    Public Function GeneraNumOC() As Integer
        Try
            Dim NumeroOC As Integer = 0

            If (Me.Empresas.Count > 0) Then
                'si es el primer pedido del año CONTINUAR
                If Comun.ConsultaDevuelveValor("SELECT COUNT (*) FROM Ordenes_Compra WHERE Codigo LIKE 'OC" & Now.Year.ToString.Substring(2, 2) & "%'", Comun.TipoValor.Entero) = 0 Then
                    Me.Empresas(0).SigNumeroOC = 1
                End If
                NumeroOC += Me.Empresas(0).SigNumeroOC
                Me.Empresas(0).SigNumeroOC += 1

            End If
            GeneraNumOC = NumeroOC
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Same scheme, using SigNumeroAlbaranVentas and resetting it when no Albaranes_Venta code
    ''' begins with AV plus the two-digit year.
    ''' </summary>
    Public Function GeneraNumAlbaranVenta() As Integer
        Try
            Dim NumeroAlbaran As Integer = 0

            If (Me.Empresas.Count > 0) Then
                'si es el primer pedido del año CONTINUAR
                If Comun.ConsultaDevuelveValor("SELECT COUNT (*) FROM Albaranes_Venta WHERE Codigo LIKE 'AV" & Now.Year.ToString.Substring(2, 2) & "%'", Comun.TipoValor.Entero) = 0 Then
                    Me.Empresas(0).SigNumeroAlbaranVentas = 1
                End If
                NumeroAlbaran += Me.Empresas(0).SigNumeroAlbaranVentas
                Me.Empresas(0).SigNumeroAlbaranVentas += 1

            End If
            GeneraNumAlbaranVenta = NumeroAlbaran
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Same scheme, using SigNumeroAlbaranCompras and resetting it when no Albaranes_Compra code
    ''' begins with AC plus the two-digit year.
    ''' </summary>
    Public Function GeneraNumAlbaranCompras() As Integer
        Try
            Dim NumeroAlbaran As Integer = 0

            If (Me.Empresas.Count > 0) Then
                'si es el primer pedido del año CONTINUAR
                If Comun.ConsultaDevuelveValor("SELECT COUNT (*) FROM Albaranes_Compra WHERE Codigo LIKE 'AC" & Now.Year.ToString.Substring(2, 2) & "%'", Comun.TipoValor.Entero) = 0 Then
                    Me.Empresas(0).SigNumeroAlbaranCompras = 1
                End If
                NumeroAlbaran += Me.Empresas(0).SigNumeroAlbaranCompras
                Me.Empresas(0).SigNumeroAlbaranCompras += 1

            End If
            GeneraNumAlbaranCompras = NumeroAlbaran
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Same scheme, using SigNumeroAbonoVentas and resetting it when no Albaranes_Venta code begins
    ''' with BV plus the two-digit year.
    ''' </summary>
    Public Function GeneraNumAbonoVenta() As Integer
        Try
            Dim NumeroAbono As Integer = 0

            If (Me.Empresas.Count > 0) Then
                'si es el primer pedido del año CONTINUAR
                If Comun.ConsultaDevuelveValor("SELECT COUNT (*) FROM Albaranes_Venta WHERE Codigo LIKE 'BV" & Now.Year.ToString.Substring(2, 2) & "%'", Comun.TipoValor.Entero) = 0 Then
                    Me.Empresas(0).SigNumeroAbonoVentas = 1
                End If
                NumeroAbono += Me.Empresas(0).SigNumeroAbonoVentas
                Me.Empresas(0).SigNumeroAbonoVentas += 1

            End If
            GeneraNumAbonoVenta = NumeroAbono
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Same scheme, using SigNumeroAbonoCompras and resetting it when no Albaranes_Compra code
    ''' begins with BC plus the two-digit year.
    ''' </summary>
    Public Function GeneraNumAbonoCompras() As Integer
        Try
            Dim NumeroAbono As Integer = 0

            If (Me.Empresas.Count > 0) Then
                'si es el primer pedido del año CONTINUAR
                If Comun.ConsultaDevuelveValor("SELECT COUNT (*) FROM Albaranes_Compra WHERE Codigo LIKE 'BC" & Now.Year.ToString.Substring(2, 2) & "%'", Comun.TipoValor.Entero) = 0 Then
                    Me.Empresas(0).SigNumeroAbonoCompras = 1
                End If
                NumeroAbono += Me.Empresas(0).SigNumeroAbonoCompras
                Me.Empresas(0).SigNumeroAbonoCompras += 1

            End If
            GeneraNumAbonoCompras = NumeroAbono
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' No yearly reset here: the first row's SigNumeroFacturaVentas is returned and then raised by
    ''' one in memory, for example 40 is returned and 41 is left. With no rows loaded the result is
    ''' 0.
    ''' </summary>
    Public Function GeneraNumFacturaVentas() As Integer
        Try
            Dim NumeroFatura As Integer = 0

            If (Me.Empresas.Count > 0) Then
                NumeroFatura += Me.Empresas(0).SigNumeroFacturaVentas
                Me.Empresas(0).SigNumeroFacturaVentas += 1

            End If
            GeneraNumFacturaVentas = NumeroFatura
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Same as GeneraNumFacturaVentas but on SigNumeroFacturaCompras, also with no yearly reset.
    ''' </summary>
    Public Function GeneraNumFacturaCompras() As Integer
        Try
            Dim NumeroFatura As Integer = 0

            If (Me.Empresas.Count > 0) Then
                NumeroFatura += Me.Empresas(0).SigNumeroFacturaCompras
                Me.Empresas(0).SigNumeroFacturaCompras += 1

            End If
            GeneraNumFacturaCompras = NumeroFatura
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Same scheme, using SigNumeroMontaje and resetting it when no Montaje code begins with DM
    ''' plus the two-digit year. The TableNewRow handler gives this counter no starting value.
    ''' </summary>
    Public Function GeneraNumMontaje() As Integer
        Try
            Dim NumeroMontaje As Integer = 0

            If (Me.Empresas.Count > 0) Then
                'si es el primer montaje del año CONTINUAR
                If Comun.ConsultaDevuelveValor("SELECT COUNT (*) FROM Montaje WHERE Codigo LIKE 'DM" & Now.Year.ToString.Substring(2, 2) & "%'", Comun.TipoValor.Entero) = 0 Then
                    Me.Empresas(0).SigNumeroMontaje = 1
                End If
                NumeroMontaje += Me.Empresas(0).SigNumeroMontaje
                Me.Empresas(0).SigNumeroMontaje += 1

            End If

            GeneraNumMontaje = NumeroMontaje
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Devuelve el CIF de la empresa
    ''' </summary>
    Public Shared Function DameCIF() As String
        ' Like the other shared Dame functions, this reads one column straight from the database
        ' with no WHERE clause, so it uses neither the loaded dataset nor any unsaved changes in
        ' it.
        Try
            Return Comun.ConsultaDevuelveValor("SELECT CIF FROM Empresas", Comun.TipoValor.Texto)
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Devuelve la Razon Social de la empresa
    ''' </summary>
    Public Shared Function DameRazonSocial() As String
        Try
            Return Comun.ConsultaDevuelveValor("SELECT RazonSocial FROM empresas", Comun.TipoValor.Texto)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Devuelve el nombre comercial de la empresa
    ''' </summary>
    Public Shared Function DameNombreComercial() As String
        Try
            Return Comun.ConsultaDevuelveValor("SELECT NombreComercial FROM empresas", Comun.TipoValor.Texto)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Devuelve el registro mercantil de la empresa
    ''' </summary>
    Public Shared Function DameRegistroMercantil() As String
        Try
            Return Comun.ConsultaDevuelveValor("SELECT RegistroMercantil FROM empresas", Comun.TipoValor.Texto)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Devuelve la direccion de la empresa
    ''' </summary>
    Public Shared Function DameDireccion() As String
        Try
            Return Comun.ConsultaDevuelveValor("SELECT Direccion FROM empresas", Comun.TipoValor.Texto)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Devuelve la poblacion de la empresa
    ''' </summary>
    Public Shared Function DamePoblacion() As String
        Try
            Return Comun.ConsultaDevuelveValor("SELECT Poblacion FROM empresas", Comun.TipoValor.Texto)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Devuelve la provincia de la empresa
    ''' </summary>
    Public Shared Function DameProvincia() As String
        Try
            Return Comun.ConsultaDevuelveValor("SELECT Provincia FROM empresas", Comun.TipoValor.Texto)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Devuelve el codigo postal de la empresa
    ''' </summary>
    Public Shared Function DameCodPostal() As String
        Try
            Return Comun.ConsultaDevuelveValor("SELECT CodPostal FROM empresas", Comun.TipoValor.Texto)
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Devuelve el teléfono de la empresa
    ''' </summary>
    Public Shared Function DameTelefono1() As String
        Try
            Return Comun.ConsultaDevuelveValor("SELECT Telefono1 FROM empresas", Comun.TipoValor.Texto)
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Devuelve el fax de la empresa
    ''' </summary>
    Public Shared Function DameFax() As String
        Try
            Return Comun.ConsultaDevuelveValor("SELECT Fax FROM empresas", Comun.TipoValor.Texto)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Devuelve el valor de portes de la empresa
    ''' </summary>
    Public Shared Function DamePortes() As Decimal
        Try
            ' Read with TipoValor.NumDecimal and returned as Decimal; DameImporteSinPortes below
            ' reads its column the same way.
            Return Comun.ConsultaDevuelveValor("SELECT Portes FROM empresas", Comun.TipoValor.NumDecimal)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Devuelve el Precio minimo para el calculo de portes
    ''' </summary>
    Public Shared Function DameImporteSinPortes() As Decimal
        Try
            Return Comun.ConsultaDevuelveValor("SELECT ImporteSinPortes FROM empresas", Comun.TipoValor.NumDecimal)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Devuelve si es recargo de equivalencia o no
    ''' </summary>
    Public Shared Function DameRecargoEquivalencia() As Boolean
        Try
            ' Read with TipoValor.Booleano and returned as Boolean.
            Return Comun.ConsultaDevuelveValor("SELECT RecargoEquivalencia FROM Empresas", Comun.TipoValor.Booleano)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Devuelve la serie de las facturas de ventas
    ''' </summary>
    Public Shared Function DameSerieFacturaVentas() As String
        Try
            ' Read as text; GeneraNumFacturaVentas does not use this value when it builds its
            ' numbers.
            Return Comun.ConsultaDevuelveValor("SELECT SerieFacturaVentas FROM Empresas", Comun.TipoValor.Texto)

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Devuelve True si la empresa tiene logo
    ''' </summary>
    Public Shared Function TieneLogo() As Boolean
        Try
            ' True when at least one Empresas row has a non-null LogoInformes; the count covers
            ' the whole table, not only one company.
            If Comun.ConsultaDevuelveValor("SELECT COUNT(IDEmpresa) FROM Empresas WHERE LogoInformes IS NOT NULL", Comun.TipoValor.Entero) > 0 Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Devuelve los dias de pago de las facturas
    ''' </summary>
    Public Shared Function DameDiasPago() As ArrayList
        ' Runs three separate queries, for DiaPago1, DiaPago2 and DiaPago3 in that order, and
        ' keeps only the non-zero values, so the list can hold zero to three days. Example: 5, 0
        ' and 20 give a list of 5 then 20.
        Try
            Dim ArrayListDiasPago As New ArrayList

            Dim Dato As Integer
            Dato = CInt(Comun.ConsultaDevuelveValor("SELECT DiaPago1 FROM Empresas", Comun.TipoValor.Entero))
            If Dato <> 0 Then
                ArrayListDiasPago.Add(Dato)
            End If
            Dato = CInt(Comun.ConsultaDevuelveValor("SELECT DiaPago2 FROM Empresas", Comun.TipoValor.Entero))
            If Dato <> 0 Then
                ArrayListDiasPago.Add(Dato)
            End If
            Dato = CInt(Comun.ConsultaDevuelveValor("SELECT DiaPago3 FROM Empresas", Comun.TipoValor.Entero))
            If Dato <> 0 Then
                ArrayListDiasPago.Add(Dato)
            End If

            DameDiasPago = ArrayListDiasPago
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Devuelve el EMail
    ''' </summary>
    Public Shared Function DameEmail() As String
        Try
            Return Comun.ConsultaDevuelveValor("SELECT Email FROM Empresas", Comun.TipoValor.Texto)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Devuelve la forma de tarifa
    ''' </summary>
    Public Shared Function DameFormaTarifaID() As Integer
        Try
            ' Read with TipoValor.ID rather than Entero and returned as Integer.
            Return Comun.ConsultaDevuelveValor("SELECT FormaTarifaID FROM Empresas", Comun.TipoValor.ID)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

End Class
