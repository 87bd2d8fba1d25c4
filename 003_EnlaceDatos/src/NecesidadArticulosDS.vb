' Loads article-need rows into the NecesidadArticulos table through a table adapter and computes a
' per-row balance, optionally narrowing the load to one article, subfamily or family and to a
' date. Every load method follows the same order: suspend the column-change handler, rewrite the
' adapter's select text, fill, compute the balance, then restore both the handler and the original
' select text in Finally. Outside a load, the column-change handler keeps the supplier name in
' step with the supplier id as rows are edited. A counter shared by QuitarEventos and PonerEventos
' pairs suspensions, so nested suspensions reattach the handler only when the outermost one ends.
Partial Public Class NecesidadArticulosDS

    ''' <summary>
    ''' Created in the Initialized handler, where its connection string is also set, so no load
    ''' method may run before initialization.
    ''' </summary>
    Private taNecesidadArticulos As NecesidadArticulosDSTableAdapters.NecesidadArticulosTableAdapter
    ''' <summary>
    ''' Alias of Me.NecesidadArticulos declared WithEvents so its ColumnChanged event can be
    ''' handled, and detached and reattached, by name.
    ''' </summary>
    Private WithEvents _NecesidadArticulos As NecesidadArticulosDataTable

    ''' <summary>
    ''' The adapter and the alias are Nothing until this runs, so every other member depends on it.
    ''' </summary>
    Private Sub NecesidadArticulosDS_Initialized(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Initialized
        taNecesidadArticulos = New NecesidadArticulosDSTableAdapters.NecesidadArticulosTableAdapter
        _NecesidadArticulos = Me.NecesidadArticulos
        taNecesidadArticulos.Connection.ConnectionString = Comun.CadenaConexion
        ' New rows get 0 in TempComprar when no value is given.
        Me.NecesidadArticulos.TempComprarColumn.DefaultValue = 0
    End Sub
    ''' <summary>
    ''' Fills using the adapter's select text unchanged, then returns the row count of the whole
    ''' table after the fill.
    ''' </summary>
    Public Function Cargar() As Integer
        QuitarEventos()
        Try
            taNecesidadArticulos.Fill(Me.NecesidadArticulos)
            AñadeTempNecesidad()
            Return Me.NecesidadArticulos.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function
    Public Function Cargar(ByVal Fecha As Date) As Integer
        QuitarEventos()
        ' The original text is saved so Finally can restore it even when Fill fails; otherwise the
        ' next load would reuse the altered query.
        Dim sSelect As String = Me.taNecesidadArticulos.daNecesidadArticulos.SelectCommand.CommandText
        Try
            ' Every occurrence of the word DEFAULT in the select text becomes the date in quotes
            ' as formatted by FechaSQL, so the date only takes effect if the base query contains
            ' that marker.
            Me.taNecesidadArticulos.daNecesidadArticulos.SelectCommand.CommandText = _
                Me.taNecesidadArticulos.daNecesidadArticulos.SelectCommand.CommandText.Replace("DEFAULT", "'" & FechaSQL(Fecha) & "'")
            taNecesidadArticulos.Fill(Me.NecesidadArticulos)
            AñadeTempNecesidad()
            Return Me.NecesidadArticulos.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
            Me.taNecesidadArticulos.daNecesidadArticulos.SelectCommand.CommandText = sSelect
        End Try
    End Function

    Public Function CargarArticulo(ByVal IDArticulo As Integer) As Integer
        QuitarEventos()
        Dim sSelect As String = Me.taNecesidadArticulos.daNecesidadArticulos.SelectCommand.CommandText
        Try
            ' The id is appended as a WHERE clause, so the base select must not end in its own
            ' WHERE or a trailing clause; IDArticulo 42 gives "... WHERE Articulos.IDArticulo=42".
            Me.taNecesidadArticulos.daNecesidadArticulos.SelectCommand.CommandText = sSelect & " WHERE Articulos.IDArticulo=" & IDArticulo
            taNecesidadArticulos.Fill(Me.NecesidadArticulos)
            AñadeTempNecesidad()
            Return Me.NecesidadArticulos.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
            Me.taNecesidadArticulos.daNecesidadArticulos.SelectCommand.CommandText = sSelect
        End Try
    End Function
    Public Function CargarArticulo(ByVal IDArticulo As Integer, ByVal Fecha As Date) As Integer
        QuitarEventos()
        Dim sSelect As String = Me.taNecesidadArticulos.daNecesidadArticulos.SelectCommand.CommandText
        Try
            Me.taNecesidadArticulos.daNecesidadArticulos.SelectCommand.CommandText = sSelect & " WHERE Articulos.IDArticulo=" & IDArticulo
            ' The WHERE is appended first and DEFAULT is then replaced across the whole text, so
            ' the marker may sit anywhere in the base select.
            Me.taNecesidadArticulos.daNecesidadArticulos.SelectCommand.CommandText = _
                Me.taNecesidadArticulos.daNecesidadArticulos.SelectCommand.CommandText.Replace("DEFAULT", "'" & FechaSQL(Fecha) & "'")
            taNecesidadArticulos.Fill(Me.NecesidadArticulos)
            AñadeTempNecesidad()
            Return Me.NecesidadArticulos.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
            Me.taNecesidadArticulos.daNecesidadArticulos.SelectCommand.CommandText = sSelect
        End Try
    End Function

    Public Function CargarSubFamilia(ByVal IDSubFamilia As Integer) As Integer
        QuitarEventos()
        Dim sSelect As String = Me.taNecesidadArticulos.daNecesidadArticulos.SelectCommand.CommandText
        Try
            ' Filters on the article's own SubFamiliaID column, so every article of that subfamily
            ' is loaded.
            Me.taNecesidadArticulos.daNecesidadArticulos.SelectCommand.CommandText = sSelect & " WHERE Articulos.SubFamiliaID=" & IDSubFamilia
            taNecesidadArticulos.Fill(Me.NecesidadArticulos)
            AñadeTempNecesidad()
            Return Me.NecesidadArticulos.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
            Me.taNecesidadArticulos.daNecesidadArticulos.SelectCommand.CommandText = sSelect
        End Try
    End Function
    Public Function CargarSubFamilia(ByVal IDSubFamilia As Integer, ByVal Fecha As Date) As Integer
        QuitarEventos()
        Dim sSelect As String = Me.taNecesidadArticulos.daNecesidadArticulos.SelectCommand.CommandText
        Try
            Me.taNecesidadArticulos.daNecesidadArticulos.SelectCommand.CommandText = sSelect & " WHERE Articulos.SubFamiliaID=" & IDSubFamilia
            Me.taNecesidadArticulos.daNecesidadArticulos.SelectCommand.CommandText = _
                Me.taNecesidadArticulos.daNecesidadArticulos.SelectCommand.CommandText.Replace("DEFAULT", "'" & FechaSQL(Fecha) & "'")
            taNecesidadArticulos.Fill(Me.NecesidadArticulos)
            AñadeTempNecesidad()
            Return Me.NecesidadArticulos.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
            Me.taNecesidadArticulos.daNecesidadArticulos.SelectCommand.CommandText = sSelect
        End Try
    End Function

    Public Function CargarFamilia(ByVal IDFamilia As Integer) As Integer
        QuitarEventos()
        Dim sSelect As String = Me.taNecesidadArticulos.daNecesidadArticulos.SelectCommand.CommandText
        Try
            ' Filters on SubFamilias.FamiliaID, so the base select must join the SubFamilias table
            ' for this clause to be valid.
            Me.taNecesidadArticulos.daNecesidadArticulos.SelectCommand.CommandText = sSelect & " WHERE SubFamilias.FamiliaID=" & IDFamilia
            taNecesidadArticulos.Fill(Me.NecesidadArticulos)
            AñadeTempNecesidad()
            Return Me.NecesidadArticulos.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
            Me.taNecesidadArticulos.daNecesidadArticulos.SelectCommand.CommandText = sSelect
        End Try
    End Function
    Public Function CargarFamilia(ByVal IDFamilia As Integer, ByVal Fecha As Date) As Integer
        QuitarEventos()
        Dim sSelect As String = Me.taNecesidadArticulos.daNecesidadArticulos.SelectCommand.CommandText
        Try
            Me.taNecesidadArticulos.daNecesidadArticulos.SelectCommand.CommandText = sSelect & " WHERE SubFamilias.FamiliaID=" & IDFamilia
            Me.taNecesidadArticulos.daNecesidadArticulos.SelectCommand.CommandText = _
                Me.taNecesidadArticulos.daNecesidadArticulos.SelectCommand.CommandText.Replace("DEFAULT", "'" & FechaSQL(Fecha) & "'")
            taNecesidadArticulos.Fill(Me.NecesidadArticulos)
            AñadeTempNecesidad()
            Return Me.NecesidadArticulos.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
            Me.taNecesidadArticulos.daNecesidadArticulos.SelectCommand.CommandText = sSelect
        End Try
    End Function

    ''' <summary>
    ''' Sets TempBalance on every row in the table, not only the ones just filled; Vendido 10, Stock
    ''' 4 and Comprado 3 give 3, and a negative value means stock plus purchases exceed sales.
    ''' </summary>
    Private Sub AñadeTempNecesidad()
        Try
            For i As Integer = 0 To Me.NecesidadArticulos.Count - 1
                Me.NecesidadArticulos(i).TempBalance = Me.NecesidadArticulos(i).Vendido - Me.NecesidadArticulos(i).Stock - Me.NecesidadArticulos(i).Comprado
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' When IDProveedor receives a non-null value, fetches the supplier's commercial name through
    ''' ProveedoresDS.DameNombreComercial and writes it to Proveedor; a null id leaves the old name
    ''' in place. Writing Proveedor raises ColumnChanged again, which matches no case and ends
    ''' there.
    ''' </summary>
    Private Sub _NecesidadArticulos_ColumnChanged(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles _NecesidadArticulos.ColumnChanged
        Try
            Dim sColumna As String = e.Column.ColumnName
            Select Case sColumna
                Case Me.NecesidadArticulos.IDProveedorColumn.ColumnName
                    If Not IsDBNull(e.ProposedValue) Then
                        e.Row(Me.NecesidadArticulos.ProveedorColumn.ColumnName) = ProveedoresDS.DameNombreComercial(CInt(e.ProposedValue))
                    End If
            End Select
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#Region " Variables de manipulación de eventos "
    ''' <summary>
    ''' Suspension depth; 0 means the handler is attached, matching its state after initialization
    ''' through Handles.
    ''' </summary>
    Private iEventos As Integer = 0
    Private Sub QuitarEventos()
        Try
            iEventos += 1
            ' Only the step from 0 to 1 detaches the handler, so inner suspensions leave it
            ' detached.
            If iEventos = 1 Then
                RemoveHandler _NecesidadArticulos.ColumnChanged, AddressOf _NecesidadArticulos_ColumnChanged
            End If
        Catch ex As Exception
            Throw ex
        End Try

    End Sub
    Private Sub PonerEventos()
        Try
            iEventos -= 1
            ' The handler returns only when the count is back at zero, so each QuitarEventos needs
            ' exactly one PonerEventos; an extra PonerEventos would leave the count below zero, so
            ' the handler would not be reattached and the next QuitarEventos would not detach it.
            If iEventos = 0 Then
                AddHandler _NecesidadArticulos.ColumnChanged, AddressOf _NecesidadArticulos_ColumnChanged
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region

End Class
