Imports System.Data.SqlClient

''' <summary>
''' Subject types (client, supplier) of table Tipos_Sujetos, for the effect forms' lookups and the
''' MaxLength of EfectosDS.TempTipoSujeto.
''' </summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
Public Class TiposSujetosDS
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' This is the only table of this DataSet. It is built in the constructor, so Tipos_Sujetos is
    ''' never Nothing, even before Cargar.
    ''' </summary>
    Private tableTipos_Sujetos As Tipos_SujetosDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "TiposSujetosDS"
        Me.tableTipos_Sujetos = New Tipos_SujetosDataTable()
        Me.Tables.Add(Me.tableTipos_Sujetos)
    End Sub

    Public ReadOnly Property Tipos_Sujetos() As Tipos_SujetosDataTable
        Get
            Return Me.tableTipos_Sujetos
        End Get
    End Property

    Public Sub Cargar()
        Try
            Using da As New SqlDataAdapter("SELECT IDTipoSujeto, Descripcion FROM Tipos_Sujetos", Comun.CadenaConexion)
                ' Emptied before each fill, so a second Cargar replaces the rows instead of
                ' merging them with the old ones by key.
                Me.Tipos_Sujetos.Clear()
                da.Fill(Me.Tipos_Sujetos)
            End Using
        Catch ex As Exception
            ' Connection and query errors go back to the caller. After a failed Fill, the table
            ' can be left empty.
            Throw ex
        End Try
    End Sub

    Public Class Tipos_SujetosDataTable
        Inherits Global.System.Data.DataTable

        Private columnIDTipoSujeto As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New("Tipos_Sujetos")
            ' Fill only puts values in columns whose names match those of the SELECT.
            Me.columnIDTipoSujeto = Me.Columns.Add("IDTipoSujeto", GetType(Integer))
            Me.columnDescripcion = Me.Columns.Add("Descripcion", GetType(String))
            ' A stored description over 50 characters cannot be held here.
            Me.columnDescripcion.MaxLength = 50
            ' A repeated IDTipoSujeto is rejected by the key.
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.columnIDTipoSujeto}
        End Sub

        Public ReadOnly Property IDTipoSujetoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDTipoSujeto
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property
    End Class
End Class
