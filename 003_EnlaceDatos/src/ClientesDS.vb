' Client lookups and maintenance helpers for the typed client DataSet. Most shared functions run
' one SQL query through ConsultaDevuelveValor, passing a TipoValor that names the kind of value
' expected, and read a single column from Clientes or Clientes_Direcciones for a given client ID.
' The phone and email lookups first look for the default address and fall back to any address. The
' instance methods work on rows already loaded into the Clientes table: they collect IDs or
' accounts, or fill missing mandate data and then call Actualizar once to save the changes. Every
' Try block rethrows what it catches, so callers see the original exception.
Imports EnlaceDatos.Comun
Imports EnlaceDatos.AdoTemp
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Transactions
Imports EnlaceDatos.CreaPDFCoolReport

Partial Public Class ClientesDS
    Inherits DataSet
    Implements IMantenimiento
    Implements IReglas

    Public Shared Function DameCIF(ByVal IDCliente As Integer) As String
        Try
            ' The client ID is joined straight into the SQL text. If no row matches, the result is
            ' whatever ConsultaDevuelveValor returns for TipoValor.Texto.
            Dim CIF As String = ConsultaDevuelveValor("SELECT CIF FROM clientes WHERE IDCliente=" & IDCliente, TipoValor.Texto)
            Return CIF
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function tieneEfectosImpagados(ByVal IDCliente As Integer) As Boolean
        'Aqui buscamos si tiene efectos impagados
        Try
            ' Counts only rows flagged Impagado=1 with TipoSujetoID=1 whose SujetoID is this
            ' client.
            Dim impagados As Integer = ConsultaDevuelveValor("SELECT COUNT(*) as impagados FROM Efectos e WHERE Impagado=1 AND TipoSujetoID=1 AND SujetoID=" & IDCliente, TipoValor.Booleano)
            ' Any positive count means True. For example, 3 unpaid effects give True and 0 gives
            ' False.
            If impagados > 0 Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameCuentaBancaria(ByVal IDCliente As Integer) As String
        Try
            Dim CuentaBanc As String = ConsultaDevuelveValor("SELECT CuentaBancaria FROM clientes WHERE IDCliente=" & IDCliente, TipoValor.Texto)
            Return CuentaBanc
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameIBAN(ByVal IDCliente As Integer) As String
        Try
            Dim IBAN As String = ConsultaDevuelveValor("SELECT IBAN FROM clientes WHERE IDCliente=" & IDCliente, TipoValor.Texto)
            Return IBAN
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameSWIFT(ByVal IDCliente As Integer) As String
        Try
            Dim SWIFT As String = ConsultaDevuelveValor("SELECT SWIFT FROM clientes WHERE IDCliente=" & IDCliente, TipoValor.Texto)
            Return SWIFT
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    Public Shared Function DameCodigoMandato(ByVal IDCliente As Integer) As String
        Try
            Dim CodigoMandato As String = ConsultaDevuelveValor("SELECT CodigoMandato FROM clientes WHERE IDCliente=" & IDCliente, TipoValor.Texto)
            Return CodigoMandato
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Returns a Date value, which cannot express a NULL column. DameTieneFechaMandato is the
    ''' lookup that tells whether FechaMandato is actually set.
    ''' </summary>
    Public Shared Function DameFechaMandato(ByVal IDCliente As Integer) As Date
        Try
            Dim FechaMandato As Date = ConsultaDevuelveValor("SELECT FechaMandato FROM clientes WHERE IDCliente=" & IDCliente, TipoValor.Fecha)
            Return FechaMandato
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    Public Shared Function DameTieneFechaMandato(ByVal IDCliente As Integer) As Boolean
        Try
            ' The CASE turns the nullable date into 0 or 1 inside SQL, so the Booleano result
            ' depends only on whether the column is NULL.
            Dim TieneFechaMandato As Boolean = ConsultaDevuelveValor("SELECT CASE WHEN FechaMandato IS NULL THEN 0 ELSE 1 END FROM clientes WHERE IDCliente=" & IDCliente, TipoValor.Booleano)
            Return TieneFechaMandato
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    Public Shared Function DameContacto(ByVal IDCliente As Integer) As String
        Try
            Dim Contacto As String = ConsultaDevuelveValor("SELECT Contacto FROM clientes WHERE IDCliente=" & IDCliente, TipoValor.Texto)
            Return Contacto
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameCuentaContable(ByVal IDCliente As Integer) As String
        Try
            Dim CuentaContable As String = ConsultaDevuelveValor("SELECT CuentaContable FROM clientes WHERE IDCliente=" & IDCliente, TipoValor.Texto)
            Return CuentaContable
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Foreign-key lookups such as this one pass TipoValor.ID, which is the same kind DameTelefono
    ''' compares against -1 when no row is found.
    ''' </summary>
    Public Shared Function DameSectorID(ByVal IDCliente As Integer) As Integer
        Try
            Dim SectorID As Integer = ConsultaDevuelveValor("SELECT SectorID FROM clientes WHERE IDCliente=" & IDCliente, TipoValor.ID)
            Return SectorID
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameZonaVentasID(ByVal IDCliente As Integer) As Integer
        Try
            Dim ZonaVentasID As Integer = ConsultaDevuelveValor("SELECT ZonaVentasID FROM clientes WHERE IDCliente=" & IDCliente, TipoValor.ID)
            Return ZonaVentasID
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameImporteSinPortes(ByVal IDCliente As Integer) As Decimal
        Try
            Dim ImporteSinPortes As Decimal = ConsultaDevuelveValor("SELECT ImporteSinPortes FROM clientes WHERE IDCliente=" & IDCliente, TipoValor.NumDecimal)
            Return ImporteSinPortes
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DamePortes(ByVal IDCliente As Integer) As Decimal
        Try
            Dim Portes As Decimal = ConsultaDevuelveValor("SELECT Portes FROM clientes WHERE IDCliente=" & IDCliente, TipoValor.NumDecimal)
            Return Portes
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameRecargoEquivalencia(ByVal IDCliente As Integer) As Boolean
        Try
            Dim RecargoEquivalencia As Boolean = ConsultaDevuelveValor("SELECT RecargoEquivalencia FROM clientes WHERE IDCliente=" & IDCliente, TipoValor.Booleano)
            Return RecargoEquivalencia
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameFormaPagoID(ByVal IDCliente As Integer) As Integer
        Try
            Dim FormaPagoID As Integer = ConsultaDevuelveValor("SELECT FormaPagoID FROM clientes WHERE IDCliente=" & IDCliente, TipoValor.ID)
            Return FormaPagoID
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameAgenteID(ByVal IDCliente As Integer) As Integer
        Try
            Dim AgenteID As Integer = ConsultaDevuelveValor("SELECT AgenteID FROM clientes WHERE IDCliente=" & IDCliente, TipoValor.ID)
            Return AgenteID
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Takes two steps: it finds the client's default address ID, then reads Telefono1 from that
    ''' address. If no address is marked default, it reads from any of the client's addresses.
    ''' </summary>
    Public Shared Function DameTelefono(ByVal IDCliente As Integer) As String
        Try
            Dim IDClienteDireccion As Integer = ConsultaDevuelveValor("SELECT IDClienteDireccion FROM Clientes_Direcciones WHERE ClienteID=" & IDCliente & " AND Predeterminada=1", TipoValor.ID)
            ' The code treats -1 as meaning that no default address was found.
            If IDClienteDireccion <> -1 Then
                Dim Telefono As String = ConsultaDevuelveValor("SELECT Telefono1 FROM Clientes_Direcciones WHERE IDClienteDireccion=" & IDClienteDireccion, TipoValor.Texto)
                Return Telefono
            Else
                'Si no hay ninguna marcada como predeterminada, buscamos la primera que haya
                Dim Telefono As String = ConsultaDevuelveValor("SELECT TOP 1 Telefono1 FROM Clientes_Direcciones WHERE ClienteID=" & IDCliente, TipoValor.Texto)
                Return Telefono
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Reads the three payment-day columns with three separate queries and keeps only the non-zero
    ''' ones, in column order. For example, DiaPago1=5, DiaPago2=0 and DiaPago3=20 give {5, 20}, and
    ''' all zeros give an empty list.
    ''' </summary>
    Public Shared Function DameDiasPago(ByVal IDCliente As Integer) As ArrayList
        Try
            Dim Resultado As New ArrayList
            Dim ValorConsultado As Integer
            ValorConsultado = ConsultaDevuelveValor("SELECT DiaPago1 FROM Clientes WHERE IDCliente=" & IDCliente, TipoValor.Entero)
            If ValorConsultado <> 0 Then Resultado.Add(ValorConsultado)
            ValorConsultado = ConsultaDevuelveValor("SELECT DiaPago2 FROM Clientes WHERE IDCliente=" & IDCliente, TipoValor.Entero)
            If ValorConsultado <> 0 Then Resultado.Add(ValorConsultado)
            ValorConsultado = ConsultaDevuelveValor("SELECT DiaPago3 FROM Clientes WHERE IDCliente=" & IDCliente, TipoValor.Entero)
            If ValorConsultado <> 0 Then Resultado.Add(ValorConsultado)
            Return Resultado
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Lists the IDCliente of each row visible through a default DataView over the loaded table. A
    ''' new DataView shows current rows, so rows marked deleted are left out. The result is empty
    ''' when nothing is loaded.
    ''' </summary>
    Public Function DameIDsCargados() As ArrayList
        Try
            Dim dv As New DataView
            dv.Table = Me.Clientes
            Dim Valores As New ArrayList
            Dim a As Integer
            For a = 0 To dv.Count - 1
                Valores.Add(dv.Item(a).Item(Clientes.IDClienteColumn.ColumnName))
            Next
            Return Valores
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Collects the CuentaContable values of the loaded, non-deleted rows. Values that are empty or
    ''' only spaces after Trim are skipped.
    ''' </summary>
    Private Function DameCuentasContablesCargadas() As ArrayList
        Try
            Dim dv As New DataView
            dv.Table = Me.Clientes
            Dim Valores As New ArrayList
            Dim a As Integer
            For a = 0 To dv.Count - 1
                If Trim(dv.Item(a).Item(Clientes.CuentaContableColumn.ColumnName)) <> String.Empty Then
                    ' Adds the untrimmed column value. Only the emptiness test uses the trimmed
                    ' form.
                    Valores.Add(dv.Item(a).Item(Clientes.CuentaContableColumn.ColumnName))
                End If
            Next
            Return Valores
        Catch ex As Exception
            Throw ex
        End Try
    End Function


    ''' <summary>
    ''' Uses the same two-step lookup as DameTelefono, but reads Email. When no address is marked
    ''' default, the TOP 1 fallback again lets the database pick the address.
    ''' </summary>
    Public Shared Function DameEmail(ByVal IDCliente As Integer) As String
        Try
            Dim IDClienteDireccion As Integer = ConsultaDevuelveValor("SELECT IDClienteDireccion FROM Clientes_Direcciones WHERE ClienteID=" & IDCliente & " AND Predeterminada=1", TipoValor.ID)
            If IDClienteDireccion <> -1 Then
                Dim Email As String = ConsultaDevuelveValor("SELECT Email FROM Clientes_Direcciones WHERE IDClienteDireccion=" & IDClienteDireccion, TipoValor.Texto)
                Return Email
            Else
                'Si no hay ninguna marcada como predeterminada, buscamos la primera que haya
                Dim Email As String = ConsultaDevuelveValor("SELECT TOP 1 Email FROM Clientes_Direcciones WHERE ClienteID=" & IDCliente, TipoValor.Texto)
                Return Email
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' The Observaciones and Avisos getters below all follow one pattern. Each reads one text
    ''' column of Clientes for the given ID.
    ''' </summary>
    Public Shared Function DameObservacionesPedido(ByVal IDCliente As Integer) As String
        Try
            Dim Observaciones As String = ConsultaDevuelveValor("SELECT ObservacionesPedido FROM Clientes WHERE IDCliente=" & IDCliente, TipoValor.Texto)
            Return Observaciones
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameObservacionesPreparacion(ByVal IDCliente As Integer) As String
        Try
            Dim Observaciones As String = ConsultaDevuelveValor("SELECT ObservacionesPreparacion FROM Clientes WHERE IDCliente=" & IDCliente, TipoValor.Texto)
            Return Observaciones
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameObservacionesVentas(ByVal IDCliente As Integer) As String
        Try
            Dim Observaciones As String = ConsultaDevuelveValor("SELECT ObservacionesVentas FROM Clientes WHERE IDCliente=" & IDCliente, TipoValor.Texto)
            Return Observaciones
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameAvisosPedido(ByVal IDCliente As Integer) As String
        Try
            Dim Avisos As String = ConsultaDevuelveValor("SELECT AvisosPedido FROM Clientes WHERE IDCliente=" & IDCliente, TipoValor.Texto)
            Return Avisos
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameAvisosPreparacion(ByVal IDCliente As Integer) As String
        Try
            Dim Avisos As String = ConsultaDevuelveValor("SELECT AvisosPreparacion FROM Clientes WHERE IDCliente=" & IDCliente, TipoValor.Texto)
            Return Avisos
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameAvisosVentas(ByVal IDCliente As Integer) As String
        Try
            Dim Avisos As String = ConsultaDevuelveValor("SELECT AvisosVentas FROM Clientes WHERE IDCliente=" & IDCliente, TipoValor.Texto)
            Return Avisos
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameClienteSinIva(ByVal IDCliente As Integer) As Boolean
        Try
            Dim ClienteSinIva As Boolean = ConsultaDevuelveValor("SELECT ClienteSinIva FROM Clientes WHERE IDCliente=" & IDCliente, TipoValor.Booleano)
            Return ClienteSinIva
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameFormaTarifaID(ByVal IDCliente As Integer) As Integer
        Try
            Dim FormaTarifa As Integer = ConsultaDevuelveValor("SELECT FormaTarifaID FROM clientes WHERE IDCliente=" & IDCliente, TipoValor.ID)
            Return FormaTarifa
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Matches on the exact RazonSocial after trimming the input. It counts matching rows, so
    ''' duplicates still give True.
    ''' </summary>
    Public Shared Function ExisteCliente(ByVal RazonSocial As String) As Boolean
        Try
            ' Doubling single quotes keeps the literal intact. For example, the input " A'B "
            ' becomes WHERE RazonSocial='A''B'.
            Dim NumClientes As Integer = ConsultaDevuelveValor("SELECT COUNT(IDCliente) FROM Clientes WHERE RazonSocial='" & Replace(Trim(RazonSocial), "'", "''") & "'", TipoValor.Entero)
            If NumClientes > 0 Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Gives each loaded client without a mandate code a code and a mandate date, then saves all of
    ''' them in one Actualizar call.
    ''' </summary>
    Public Sub ActualizaInfoMandatoNuevos()
        'Buscamos clientes que no tengan mandato
        Try
            Dim ResultadosFiltrados() As System.Data.DataRow
            ' The filter expression matches both NULL and empty CodigoMandato. DataTable.Select
            ' leaves out rows marked deleted.
            ResultadosFiltrados = Me.Clientes.Select("ISNULL(CodigoMandato,'')=''")
            If ResultadosFiltrados.Length > 0 Then
                Dim a As Integer
                For a = 0 To ResultadosFiltrados.Length - 1
                    Dim Cliente As ClientesDS.ClientesRow = ResultadosFiltrados(a)
                    If Not Cliente.IsFechaAltaNull Then
                        ' The code is the registration year followed by the ID padded to five
                        ' digits. For example, ID 42 appends "00042" to the four-digit year. The
                        ' format only pads, so ID 123456 keeps all six digits.
                        Cliente.CodigoMandato = Cliente.FechaAlta.Year & Cliente.IDCliente.ToString("00000")
                        Cliente.FechaMandato = Cliente.FechaAlta
                    Else
                        ' Without FechaAlta, today's year and date stand in for the registration
                        ' year and mandate date.
                        Cliente.CodigoMandato = Date.Today.Year & Cliente.IDCliente.ToString("00000")
                        Cliente.FechaMandato = Date.Today
                    End If
                    Cliente = Nothing
                Next
                ' Runs only when at least one row was changed, so nothing is written when every
                ' loaded client already has a code.
                Actualizar(CType(-1, DataViewRowState))
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Builds the list of column names offered for the maintenance view, in a fixed order. The list
    ''' is rebuilt on every call.
    ''' </summary>
    Public Shared Function DameColumnasPosiblesFMantenimiento() As ArrayList
        Try
            Dim Resultado As New ArrayList
            Resultado.Add("IDCliente")
            Resultado.Add("RazonSocial")
            Resultado.Add("NombreComercial")
            Resultado.Add("CIF")
            Resultado.Add("TempTelefono1")
            Resultado.Add("TempTelefono2")
            Resultado.Add("TempMovil")
            Resultado.Add("TempWeb")
            Resultado.Add("TempEMail")
            Resultado.Add("FechaAlta")
            Resultado.Add("CuentaBancaria")
            Resultado.Add("FechaBaja")
            Resultado.Add("Contacto")
            Resultado.Add("Observaciones")
            Resultado.Add("AvisosPedido")
            Resultado.Add("AvisosPreparacion")
            Resultado.Add("AvisosVentas")
            Resultado.Add("ObservacionesPedido")
            Resultado.Add("ObservacionesPreparacion")
            Resultado.Add("ObservacionesVentas")
            Resultado.Add("TempFax")
            Resultado.Add("ImporteSinPortes")
            Resultado.Add("Portes")
            Resultado.Add("RecargoEquivalencia")
            Resultado.Add("DiaPago1")
            Resultado.Add("DiaPago2")
            Resultado.Add("DiaPago3")
            Resultado.Add("TempEstado")
            Resultado.Add("TempZonaVentas")
            Resultado.Add("TempSector")
            Resultado.Add("TempFormaPago")
            Resultado.Add("TempAgente")
            Resultado.Add("CuentaContable")
            Resultado.Add("ClienteSinIVA")
            Resultado.Add("TempDireccion")
            Resultado.Add("TempPoblacion")
            Resultado.Add("TempProvincia")
            Resultado.Add("TempPais")
            Resultado.Add("TempCodPostal")
            Resultado.Add("IBAN")
            Resultado.Add("SWIFT")
            Resultado.Add("CodigoMandato")
            Resultado.Add("FechaMandato")
            ' Each ParamN is added only when ParametrizablesDS.DameActivoShared(2, N) returns
            ' True, so the list length varies with that configuration.
            If ParametrizablesDS.DameActivoShared(2, 1) Then Resultado.Add("Param1")
            If ParametrizablesDS.DameActivoShared(2, 2) Then Resultado.Add("Param2")
            If ParametrizablesDS.DameActivoShared(2, 3) Then Resultado.Add("Param3")
            If ParametrizablesDS.DameActivoShared(2, 4) Then Resultado.Add("Param4")
            If ParametrizablesDS.DameActivoShared(2, 5) Then Resultado.Add("Param5")
            If ParametrizablesDS.DameActivoShared(2, 6) Then Resultado.Add("Param6")
            If ParametrizablesDS.DameActivoShared(2, 7) Then Resultado.Add("Param7")
            If ParametrizablesDS.DameActivoShared(2, 8) Then Resultado.Add("Param8")
            If ParametrizablesDS.DameActivoShared(2, 9) Then Resultado.Add("Param9")
            If ParametrizablesDS.DameActivoShared(2, 10) Then Resultado.Add("Param10")
            Return Resultado
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    <System.Serializable(), _
     System.Xml.Serialization.XmlSchemaProvider("GetTypedTableSchema"), _
     System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class ClientesDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

#Region " Events "

#End Region

#Region " Constructors "

        ''' <summary>
        ''' Builds an empty Clientes table. InitClass runs between BeginInit and EndInit, so the
        ''' table's setup is completed as one initialization.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "Clientes"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Copies settings from another table, such as one read while loading a typed DataSet. It
        ''' reads table.DataSet, so the source table must belong to a DataSet.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source differs from its
            ' DataSet. Settings the source merely inherited are therefore not fixed on this table.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Rebuilds the table from serialized data. InitVars then runs so the typed column fields
        ''' point at the deserialized columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

#End Region

#Region " Properties "

        ''' <summary>
        ''' The typed column properties return the DataColumn objects stored in this table's fields.
        ''' DameIDsCargados and DameCuentasContablesCargadas use their ColumnName to read row
        ''' values.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Public ReadOnly Property IDClienteColumn() As DataColumn
            Get
                Return Me.columnIDCliente
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()> _
        Public ReadOnly Property RazonSocialColumn() As DataColumn
            Get
                Return Me.columnRazonSocial
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()> _
        Public ReadOnly Property NombreComercialColumn() As DataColumn
            Get
                Return Me.columnNombreComercial
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()> _
        Public ReadOnly Property CIFColumn() As DataColumn
            Get
                Return Me.columnCIF
            End Get
        End Property

#End Region

    End Class

End Class
