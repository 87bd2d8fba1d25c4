Partial Public Class ProveedoresDS

    Partial Public Class ProveedoresDataTable

    End Class

    Partial Public Class ProveedoresRow

    End Class

End Class
