''' <summary>
''' Contract exposing a DataTable with its column list, sort column and direction, return and
''' grouping columns, plus a refresh call and a pending-changes query.
''' </summary>
Public Interface IMantenimiento
    Enum TipoOrdenacion
        Ascendente
        Descendente
        Ninguna
    End Enum

    Sub ActualizarMantenimiento()

    Property TablaMantenimiento() As DataTable

    Property ColumnasMantenimiento() As ArrayList

    Property ColumnaOrdenacion() As String

    Property TipoOrdenacionColumna() As TipoOrdenacion

    Property ColumnaDevolver() As String

    Property ColumnaAgrupacion() As String

    Function TieneCambios() As Boolean
End Interface
