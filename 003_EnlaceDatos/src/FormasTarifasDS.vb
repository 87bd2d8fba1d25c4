' Keeps the Formas_Tarifas table of a typed dataset and exposes it through the IMantenimiento
' settings that generic maintenance code reads. When the dataset raises Initialized, the handler
' creates the table adapter and points its connection at Comun.CadenaConexion. It also fills in
' the settings: Descripcion is the listed and ascending sort column, IDFormaTarifa is the value to
' return, and there is no grouping. Cargar reloads the table, Nuevo adds rows directly or through
' a DataView, and TieneCambios and ActualizarMantenimiento detect and save pending edits, while
' shared helpers query the database by description or ID.
Imports System.Data
Imports EnlaceDatos.FormasTarifasDSTableAdapters
Partial Public Class FormasTarifasDS
    Implements IMantenimiento

    '--------------------------------------------------------------------------
    'miembros privados de la interface del dataset
    '-------------------------------------------------------------------------
    Private _Columnas As System.Collections.ArrayList
    ''' <summary>
    ''' Set to Formas_Tarifas during initialization, so code working through TablaMantenimiento
    ''' edits the same table that ActualizarMantenimiento saves, unless the setter replaces it.
    ''' </summary>
    Private _Tabla As System.Data.DataTable
    Private _ColumnaOrdenacion As String
    Private _TipoOrdenacionColumna As IMantenimiento.TipoOrdenacion
    Private _ColumnaDevolver As String
    Private _ColumnaAgrupacion As String

#Region "Adaptadores de La tabla Formas_Tarifas"
    ''' <summary>
    ''' Created only in the Initialized handler, so Cargar and ActualizarMantenimiento need that
    ''' handler to have run first.
    ''' </summary>
    Private taFormasTarifas As Formas_TarifasTableAdapter
#End Region

    ''' <summary>
    ''' Declared WithEvents so the TableNewRow handler at the end of the class can default every new
    ''' row.
    ''' </summary>
    Private WithEvents _FormasTarifas As Formas_TarifasDataTable

#Region "Procedimientos públicos del dataset"
    ''' <summary>
    ''' Función que se encarga de cargar las formas de tarifa en el data table
    ''' </summary> 
    Public Function Cargar() As Integer
        Try
            ' Clear empties every table of the dataset and drops unsaved changes, so Fill replaces
            ' the rows instead of merging with them. The result is the number of rows Fill loaded.
            Me.Clear()
            Return taFormasTarifas.Fill(Me.Formas_Tarifas)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Procedimiento que se encarga de añadir una nueva forma de tarifa en el dataset
    ''' </summary>
    ''' <param name="IDTipoTarifa">int que representa el tipo de tarifa</param>
    Public Function Nuevo(ByVal IDTipoTarifa As Integer) As Integer
        Try
            Dim RowForma As FormasTarifasDS.Formas_TarifasRow
            ' Creating the row raises TableNewRow, which has already set Descripcion to an empty
            ' string before TipoTarifaID is assigned.
            RowForma = Me.Formas_Tarifas.NewFormas_TarifasRow
            RowForma.TipoTarifaID = IDTipoTarifa
            Me.Formas_Tarifas.AddFormas_TarifasRow(RowForma)
            ' The ID is read after the row joins the table, so it is the value held in memory
            ' before any Update sends the row to the database.
            Return RowForma.IDFormaTarifa
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Procedimiento que se encarga de añadir una nueva forma de tarifa en el dataset
    ''' </summary>
    ''' <param name="miview">Vista a utilizar para realizar los filtrados y ordenaciones</param>
    ''' <param name="IDTipoTarifa">int que representa el tipo de tarifa</param>
    Public Function Nuevo(ByVal miview As DataView, ByVal IDTipoTarifa As Integer) As DataRowView
        Try
            Dim NuevaFila As DataRowView
            Dim RowForma As FormasTarifasDS.Formas_TarifasRow
            ' AddNew raises TableNewRow as well, but the row stays pending in the view. It reaches
            ' the table only when the caller calls EndEdit on the returned DataRowView, and
            ' CancelEdit discards it.
            NuevaFila = miview.AddNew
            RowForma = CType(NuevaFila.Row, FormasTarifasDS.Formas_TarifasRow)
            RowForma.TipoTarifaID = IDTipoTarifa
            Return NuevaFila
        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' Procedimiento que actualiza el dataset en la base de datos
    ''' </summary>
    Public Sub ActualizarMantenimiento() Implements IMantenimiento.ActualizarMantenimiento
        Try
            ' Sends the table's added, modified and deleted rows through the adapter's commands in
            ' one call.
            taFormasTarifas.Update(Me.Formas_Tarifas)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Public Property ColumnasMantenimiento() As System.Collections.ArrayList Implements IMantenimiento.ColumnasMantenimiento
        Get
            Return _Columnas
        End Get
        Set(ByVal value As System.Collections.ArrayList)
            _Columnas = value
        End Set
    End Property

    Public Property TablaMantenimiento() As System.Data.DataTable Implements IMantenimiento.TablaMantenimiento
        Get
            Return _Tabla
        End Get
        Set(ByVal value As System.Data.DataTable)
            _Tabla = value
        End Set
    End Property

    Public Property ColumnaOrdenacion() As String Implements IMantenimiento.ColumnaOrdenacion
        Get
            Return _ColumnaOrdenacion
        End Get
        Set(ByVal value As String)
            _ColumnaOrdenacion = value
        End Set
    End Property

    Public Property TipoOrdenacionColumna() As IMantenimiento.TipoOrdenacion Implements IMantenimiento.TipoOrdenacionColumna
        Get
            Return _TipoOrdenacionColumna
        End Get
        Set(ByVal value As IMantenimiento.TipoOrdenacion)
            _TipoOrdenacionColumna = value
        End Set
    End Property

    Public Property ColumnaDevolver() As String Implements IMantenimiento.ColumnaDevolver
        Get
            Return _ColumnaDevolver
        End Get
        Set(ByVal value As String)
            _ColumnaDevolver = value
        End Set
    End Property

    Public Property ColumnaAgrupacion() As String Implements IMantenimiento.ColumnaAgrupacion
        Get
            Return _ColumnaAgrupacion
        End Get
        Set(ByVal value As String)
            _ColumnaAgrupacion = value
        End Set
    End Property

    Public Function TieneCambios() As Boolean Implements IMantenimiento.TieneCambios
        Try
            ' GetChanges returns Nothing when no row is added, modified or deleted, so right after
            ' Cargar this function returns False.
            If Not IsNothing(Me.Formas_Tarifas.GetChanges) Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Private Sub FormasTarifasDS_Initialized(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Initialized
        taFormasTarifas = New Formas_TarifasTableAdapter
        ' A new list holds only the Descripcion column name, the one column offered to maintenance
        ' screens.
        Me.ColumnasMantenimiento = New System.Collections.ArrayList
        Me.ColumnasMantenimiento.Add(Me.Formas_Tarifas.DescripcionColumn.ColumnName)
        _Tabla = Me.Formas_Tarifas
        _FormasTarifas = Me.Formas_Tarifas
        _ColumnaOrdenacion = Me.Formas_Tarifas.DescripcionColumn.ColumnName
        _TipoOrdenacionColumna = IMantenimiento.TipoOrdenacion.Ascendente
        _ColumnaDevolver = Me.Formas_Tarifas.IDFormaTarifaColumn.ColumnName
        _ColumnaAgrupacion = String.Empty

        ' The caption gives the Descripcion column its display text, separate from the column name
        ' used in the settings.
        Me.Formas_Tarifas.DescripcionColumn.Caption = "Nombres de Tarifas"
        ' The adapter's connection string must be set here, before Cargar or
        ' ActualizarMantenimiento runs Fill or Update.
        taFormasTarifas.Connection.ConnectionString = Comun.CadenaConexion
    End Sub

    Public Shared Function ExisteFormaTarifa(ByVal Descripcion As String) As Boolean
        Dim Contador As Integer
        Try
            ' The description is trimmed and each single quote doubled before it is placed in the
            ' SQL text, so " a'b " is matched as 'a''b'. Any count above zero, including
            ' duplicates, gives True.
            Contador = CInt(Comun.ConsultaDevuelveValor("SELECT COUNT(IDFormaTarifa) FROM Formas_Tarifas " & _
                                                    "WHERE Descripcion='" & Replace(Trim(Descripcion), "'", "''") & "'", Comun.TipoValor.Entero))
            If Contador > 0 Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameDescripcion(ByVal IDFormaTarifa As Integer) As String
        Try
            ' The integer ID is concatenated straight into the query. The result is converted to
            ' String.
            Return CType(Comun.ConsultaDevuelveValor("SELECT Descripcion FROM Formas_Tarifas WHERE IDFormaTarifa=" & IDFormaTarifa, Comun.TipoValor.Texto), String)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameIDFormaTarifa(ByVal Descripcion As String) As Integer
        Try
            ' Uses the same trim and quote-doubling rule as ExisteFormaTarifa, so the match is on
            ' the exact trimmed text.
            Return CType(Comun.ConsultaDevuelveValor("SELECT IDFormaTarifa FROM Formas_Tarifas WHERE Descripcion ='" & Replace(Trim(Descripcion), "'", "''") & "'", Comun.TipoValor.ID), Integer)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

#End Region

    Private Sub _FormasTarifas_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles _FormasTarifas.TableNewRow
        Dim RowF As Formas_TarifasRow
        Try
            RowF = CType(e.Row, Formas_TarifasRow)
            ' Every new row, whether from Nuevo or from DataView.AddNew, starts with an empty
            ' Descripcion rather than DBNull. Clearing RowF afterwards only drops the local
            ' reference.
            RowF.Descripcion = String.Empty
            RowF = Nothing
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

End Class
