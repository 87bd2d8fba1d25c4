' Loads, edits and saves rows of the Formas_Pago table through a table adapter, and offers shared
' lookups that each read one column through Comun.ConsultaDevuelveValor. The Initialized handler
' must run before any instance call, because it creates the adapter, sets its connection string
' and wires the WithEvents table so the TableNewRow defaults fire. The Cargar overloads append a
' WHERE clause to the adapter's select text for one fill and restore the saved text in Finally, so
' the base query is the same after every call. New rows first get the TableNewRow defaults, then
' Nuevo overwrites several of them. Guardar runs Actualizar inside a TransaccionAGI.
Partial Class FormasPagoDS
    Implements IReglas

#Region "Variables"
    ''' <summary>
    ''' Backing store for CampoCabecera; nothing else in this class reads it.
    ''' </summary>
    Private _CampoCabecera As String
    Private iEventos As Integer = 0
    ''' <summary>
    ''' Points at the same table as Formas_Pago so _FormasPago_TableNewRow receives its events; no
    ''' defaults are applied until Initialized assigns it.
    ''' </summary>
    Private WithEvents _FormasPago As Formas_PagoDataTable
#End Region

#Region "Propiedades"
    ''' <summary>
    ''' Stays Nothing until the Initialized handler creates it, so every load and save depends on
    ''' that handler having run.
    ''' </summary>
    Private taFormasPago As FormasPagoDSTableAdapters.Formas_PagoTableAdapter
#End Region

#Region "Funciones Generales"
    ''' <summary>
    ''' Clears the whole dataset, then fills it. The original select text is captured first so
    ''' Finally can put it back even when Fill throws; without that, a second call would append
    ''' another WHERE and produce invalid SQL.
    ''' </summary>
    Public Sub Cargar(Optional ByVal OcultarSistema As Boolean = True)
        Dim commandText As String = taFormasPago.daFormasPago.SelectCommand.CommandText

        Try
            Me.Clear()
            If OcultarSistema Then
                ' Appending only works while the saved base query has no WHERE of its own.
                taFormasPago.daFormasPago.SelectCommand.CommandText &= " WHERE Sistema=0"
            End If
            taFormasPago.Fill(Me.Formas_Pago)

        Catch ex As Exception
            Throw ex

        Finally
            taFormasPago.daFormasPago.SelectCommand.CommandText = commandText

        End Try
    End Sub

    ''' <summary>
    ''' Wraps the single ID in a list and returns the row count from the list overload.
    ''' </summary>
    Public Function Cargar(ByVal IDFormaPago As Integer) As Integer
        Try
            Dim ID As New ArrayList
            ID.Add(IDFormaPago)
            Return Cargar(ID)

        Catch ex As Exception
            Throw ex

        End Try
    End Function

    ''' <summary>
    ''' With an empty list the table is cleared but not filled, so the result is 0. Otherwise the
    ''' IDs are turned into text by Comun.ArrayListToString for an IN clause. The return value is
    ''' the table's row count after the fill, so an ID repeated in the list still yields one row.
    ''' </summary>
    Public Function Cargar(ByVal ID As ArrayList) As Integer Implements IReglas.Cargar
        Dim commandText As String = taFormasPago.daFormasPago.SelectCommand.CommandText

        Try
            Me.Clear()
            If ID.Count > 0 Then
                taFormasPago.daFormasPago.SelectCommand.CommandText &= " WHERE IDFormaPago IN (" & Comun.ArrayListToString(ID) & ")"
                taFormasPago.Fill(Me.Formas_Pago)
            End If

            Return Me.Formas_Pago.Count

        Catch ex As Exception
            Throw ex

        Finally
            taFormasPago.daFormasPago.SelectCommand.CommandText = commandText

        End Try
    End Function

    ''' <summary>
    ''' Uses the adapter's own CargarTipoEfecto query, so unlike the other loads it leaves the
    ''' select text alone.
    ''' </summary>
    Public Sub CargarTipoEfecto(ByVal IDTipoEfecto As Integer)
        Try
            Me.Clear()
            taFormasPago.CargarTipoEfecto(Formas_Pago, IDTipoEfecto)

        Catch ex As Exception
            Throw ex

        End Try
    End Sub

    ''' <summary>
    ''' NewFormas_PagoRow raises TableNewRow, so the handler's defaults are set before the values
    ''' below. The returned ID is read before any Update, so it is whatever the in-memory table
    ''' assigned when the row was added.
    ''' </summary>
    Public Function Nuevo() As Integer
        Try
            Dim Fila As Formas_PagoRow
            Fila = Formas_Pago.NewFormas_PagoRow

            With Fila
                .ACartera = True
                .TipoEfectoID = EnumTipoEfecto.Cliente
                .FormaEfectoID = EnumFormasPagoEfectos.Giros
                .PorcVariacionF = True
                .VariacionFinancieraID = 1
            End With
            Formas_Pago.AddFormas_PagoRow(Fila)

            Return Fila.IDFormaPago

        Catch ex As Exception
            Throw ex

        End Try
    End Function

    ''' <summary>
    ''' Sets the same defaults as Nuevo(), so the two must be kept in step. The row comes from
    ''' DataView.AddNew, so it stays pending until the caller calls EndEdit or CancelEdit on the
    ''' returned DataRowView.
    ''' </summary>
    Public Function Nuevo(ByVal Vista As DataView) As DataRowView
        Try
            Dim NewRow As DataRowView = Vista.AddNew

            ' The cast requires a view over a Formas_Pago table.
            Dim Fila As Formas_PagoRow = NewRow.Row
            With Fila
                .ACartera = True
                .TipoEfectoID = EnumTipoEfecto.Cliente
                .FormaEfectoID = EnumFormasPagoEfectos.Giros
                .PorcVariacionF = True
                .VariacionFinancieraID = 1
            End With

            Return NewRow

        Catch ex As Exception
            Throw ex

        End Try
    End Function

    ''' <summary>
    ''' The description is trimmed and its single quotes are doubled before it goes inside the SQL
    ''' literal. For example, " Pago 'A' " becomes 'Pago ''A'''. The match also requires the given
    ''' TipoEfectoID.
    ''' </summary>
    Public Shared Function DameID(ByVal Descripcion As String, ByVal IDTipoEfecto As Integer) As Integer
        Try
            Return Comun.ConsultaDevuelveValor("SELECT IDFormaPago FROM Formas_Pago" _
                                                & " WHERE Descripcion='" & Replace(Trim(Descripcion), "'", "''") & "' AND TipoEfectoID=" & IDTipoEfecto, Comun.TipoValor.ID)

        Catch ex As Exception
            Throw ex

        End Try
    End Function

    ''' <summary>
    ''' This and the other Dame functions splice the integer key into the text and leave the
    ''' conversion to the requested Comun.TipoValor.
    ''' </summary>
    Public Shared Function DameDescripcion(ByVal IDFormaPago As Integer) As String
        Try
            Return Comun.ConsultaDevuelveValor("SELECT Descripcion FROM Formas_Pago" _
                                                & " WHERE IDFormaPago=" & IDFormaPago, Comun.TipoValor.Texto)

        Catch ex As Exception
            Throw ex

        End Try
    End Function

    Public Shared Function DameTipoEfectoID(ByVal IDFormaPago As Integer) As Integer
        Try
            Return Comun.ConsultaDevuelveValor("SELECT TipoEfectoID FROM Formas_Pago" _
                                                & " WHERE IDFormaPago=" & IDFormaPago, Comun.TipoValor.ID)

        Catch ex As Exception
            Throw ex

        End Try
    End Function

    Public Shared Function DameFormaEfectoID(ByVal IDFormaPago As Integer) As Integer
        Try
            Return Comun.ConsultaDevuelveValor("SELECT FormaEfectoID FROM Formas_Pago" _
                                                & " WHERE IDFormaPago=" & IDFormaPago, Comun.TipoValor.ID)

        Catch ex As Exception
            Throw ex

        End Try
    End Function

    Public Shared Function DameNumeroEfectos(ByVal IDFormaPago As Integer) As Integer
        Try
            Return Comun.ConsultaDevuelveValor("SELECT NumeroEfectos FROM Formas_Pago" _
                                                & " WHERE IDFormaPago=" & IDFormaPago, Comun.TipoValor.Entero)

        Catch ex As Exception
            Throw ex

        End Try
    End Function

    Public Shared Function DameDiasEntreVto(ByVal IDFormaPago As Integer) As Integer
        Try
            Return Comun.ConsultaDevuelveValor("SELECT DiasEntreVto FROM Formas_Pago" _
                                                & " WHERE IDFormaPago=" & IDFormaPago, Comun.TipoValor.Entero)

        Catch ex As Exception
            Throw ex

        End Try
    End Function

    Public Shared Function DameDiasPrimerVto(ByVal IDFormaPago As Integer) As Integer
        Try
            Return Comun.ConsultaDevuelveValor("SELECT DiasPrimerVto FROM Formas_Pago" _
                                                & " WHERE IDFormaPago=" & IDFormaPago, Comun.TipoValor.Entero)

        Catch ex As Exception
            Throw ex

        End Try
    End Function

    Public Shared Function DameACartera(ByVal IDFormaPago As Integer) As Boolean
        Try
            Return Comun.ConsultaDevuelveValor("SELECT ACartera FROM Formas_Pago" _
                                                & " WHERE IDFormaPago=" & IDFormaPago, Comun.TipoValor.Booleano)

        Catch ex As Exception
            Throw ex

        End Try
    End Function

    ''' <summary>
    ''' The field alias is set first so later new rows get defaults. The adapter is then built and
    ''' pointed at Comun.CadenaConexion before any query can run.
    ''' </summary>
    Private Sub EstadoDS_Initialized(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Initialized

        Me._FormasPago = Formas_Pago
        Me.Formas_Pago.DescripcionColumn.Caption = "Descripción"
        Me.taFormasPago = New EnlaceDatos.FormasPagoDSTableAdapters.Formas_PagoTableAdapter()
        Me.taFormasPago.Connection.ConnectionString = Comun.CadenaConexion

    End Sub

    ''' <summary>
    ''' Required by IReglas; it only stores and returns the value.
    ''' </summary>
    Public Property CampoCabecera() As String Implements IReglas.CampoCabecera
        Get
            Return _CampoCabecera
        End Get
        Set(ByVal value As String)
            _CampoCabecera = value
        End Set
    End Property

    ''' <summary>
    ''' Read as NumDecimal, like DamePorcVariacionF below.
    ''' </summary>
    Public Shared Function DameImporteVariacionF(ByVal IDFormaPago As Integer) As Decimal
        Try
            Return Comun.ConsultaDevuelveValor("SELECT ImporteVariacionF FROM Formas_Pago WHERE IDFormaPago=" & IDFormaPago, Comun.TipoValor.NumDecimal)

        Catch ex As Exception
            Throw ex

        End Try
    End Function

    Public Shared Function DamePorcVariacionF(ByVal IDFormaPago As Integer) As Decimal
        Try
            Return Comun.ConsultaDevuelveValor("SELECT PorcVariacionF FROM Formas_Pago WHERE IDFormaPago=" & IDFormaPago, Comun.TipoValor.NumDecimal)

        Catch ex As Exception
            Throw ex

        End Try
    End Function

    Public Shared Function DameVariacionFinancieraID(ByVal IDFormaPago As Integer) As Integer
        Try
            Return Comun.ConsultaDevuelveValor("SELECT VariacionFinancieraID FROM Formas_Pago WHERE IDFormaPago=" & IDFormaPago, Comun.TipoValor.Entero)

        Catch ex As Exception
            Throw ex
        End Try
    End Function

#End Region

#Region "Actualización"
    ''' <summary>
    ''' Complete is reached only when Actualizar returns normally. The count is kept in r so it can
    ''' be returned after Complete.
    ''' </summary>
    Public Function Guardar() As Integer Implements IReglas.Guardar
        Try
            Using NewTransaction As New TransaccionAGI
                Dim r As Integer = Actualizar()
                NewTransaction.Complete()
                Return r
            End Using

        Catch ex As Exception
            Throw ex

        End Try
    End Function

    ''' <summary>
    ''' Has no transaction of its own, so Guardar or any other caller can enclose it in one. It
    ''' returns the number of rows the adapter updated.
    ''' </summary>
    Public Function Actualizar() As Integer
        Try
            Return taFormasPago.Update(Me.Formas_Pago)

        Catch ex As Exception
            Throw ex

        End Try
    End Function

    ''' <summary>
    ''' GetChanges returns Nothing when the table has no added, modified or deleted rows, so Nothing
    ''' means there are no pending changes.
    ''' </summary>
    Public Function TieneCambios() As Boolean Implements IReglas.TieneCambios
        Try
            If Not IsNothing(Formas_Pago.GetChanges()) Then
                Return True
            Else
                Return False
            End If

        Catch ex As Exception
            Throw ex

        End Try
    End Function
#End Region

#Region "Reglas de Negocio"
    ''' <summary>
    ''' Uses the same trimming and quote escaping as DameID. The result is True when at least one
    ''' row has that description under the same TipoEfectoID.
    ''' </summary>
    Public Shared Function ExisteFormaPago(ByVal Descripcion As String, ByVal IDTipoEfecto As Integer) As Boolean
        Try
            Dim regs As Integer = Comun.ConsultaDevuelveValor("SELECT COUNT(IDFormaPago) FROM Formas_Pago" _
                                        & " WHERE Descripcion='" & Replace(Trim(Descripcion), "'", "''") & "' AND TipoEfectoID=" & IDTipoEfecto, Comun.TipoValor.Entero)

            If regs > 0 Then
                Return True
            Else
                Return False
            End If

        Catch ex As Exception
            Throw ex

        End Try
    End Function

    ''' <summary>
    ''' Runs for every NewRow on this table, including the rows made by both Nuevo overloads. It
    ''' gives each column listed here a non-null starting value.
    ''' </summary>
    Private Sub _FormasPago_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles _FormasPago.TableNewRow
        Try
            Dim Fila As Formas_PagoRow
            Fila = e.Row

            With Fila
                .Descripcion = String.Empty
                .DiasEntreVto = 0
                .DiasPrimerVto = 0
                .NumeroEfectos = 0
                .Porcentaje1Vto = 0
                .ImporteVariacionF = 0
                .Sistema = False
                .ACartera = True
            End With

            ' Clears only the local reference; the row itself remains in the table.
            Fila = Nothing

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' A fixed query for rows flagged Sistema=1 with TipoEfectoID 2; DameFormaPagoClientesSistema
    ''' does the same with TipoEfectoID 1.
    ''' </summary>
    Public Shared Function DameFormaPagoProvedoresSistema() As Integer
        Try
            Return Comun.ConsultaDevuelveValor("SELECT IDFormaPago FROM Formas_Pago WHERE Sistema=1 and TipoEfectoID=2", Comun.TipoValor.ID)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameFormaPagoClientesSistema() As Integer
        Try
            Return Comun.ConsultaDevuelveValor("SELECT IDFormaPago FROM Formas_Pago WHERE Sistema=1 and TipoEfectoID=1", Comun.TipoValor.ID)
        Catch ex As Exception
            Throw ex
        End Try
    End Function
#End Region

End Class
