Imports System.Data.SqlClient
Imports System.Transactions

Partial Public Class TarifasDS
End Class

Partial Public Class ClientesDS
End Class

Partial Public Class TasasDS
End Class

Partial Public Class BancosDS
End Class

Namespace ClientesDSTableAdapters
    Partial Public Class BancosTableAdapter
    End Class
End Namespace
