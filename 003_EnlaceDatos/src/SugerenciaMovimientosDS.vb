Imports System.Data.SqlClient

''' <summary>
''' The ways of suggesting stock movements (1 ask always, 2 ask if more than one, 3 take the first),
''' listed in fConfiguracion; the chosen ID is kept in appinfo (Comun.DameSugerenciaMovimientos) and
''' read by EstadoAlmacenDS.GeneracionAutomaticaMovimientos.
''' </summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
Public Class SugerenciaMovimientosDS
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Created once in the constructor and never replaced, so this property and the Tables
    ''' collection always hand out the same instance.
    ''' </summary>
    Private tableSugerencia_Movimientos As Sugerencia_MovimientosDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "SugerenciaMovimientosDS"
        Me.tableSugerencia_Movimientos = New Sugerencia_MovimientosDataTable()
        ' Adding it to Tables lets a binding through the DataSet with the member
        ' "Sugerencia_Movimientos" reach this table.
        Me.Tables.Add(Me.tableSugerencia_Movimientos)
    End Sub

    Public ReadOnly Property Sugerencia_Movimientos() As Sugerencia_MovimientosDataTable
        Get
            Return Me.tableSugerencia_Movimientos
        End Get
    End Property

    Public Sub Cargar()
        Try
            Using da As New SqlDataAdapter("SELECT IDSugerenciaMovimiento, Descripcion FROM Sugerencia_Movimientos", Comun.CadenaConexion)
                ' Clearing first makes Cargar a full reload. Because the primary key is set, Fill
                ' alone would update rows by ID but keep rows that have since been deleted from
                ' the database.
                Me.Sugerencia_Movimientos.Clear()
                da.Fill(Me.Sugerencia_Movimientos)
            End Using
        Catch ex As Exception
            ' Any failure reaches the caller. If it comes from Fill, the table has already been
            ' cleared and may be left empty or partly filled.
            Throw ex
        End Try
    End Sub

    Public Class Sugerencia_MovimientosDataTable
        Inherits Global.System.Data.DataTable

        Private columnIDSugerenciaMovimiento As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New("Sugerencia_Movimientos")
            ' Fill matches result columns by name, so the SELECT must keep these exact column
            ' names.
            Me.columnIDSugerenciaMovimiento = Me.Columns.Add("IDSugerenciaMovimiento", GetType(Integer))
            Me.columnDescripcion = Me.Columns.Add("Descripcion", GetType(String))
            ' Longer text put into this column is rejected.
            Me.columnDescripcion.MaxLength = 150
            ' The key makes each ID unique and lets callers look up a row with Rows.Find(id).
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.columnIDSugerenciaMovimiento}
        End Sub

        Public ReadOnly Property IDSugerenciaMovimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDSugerenciaMovimiento
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property
    End Class
End Class
