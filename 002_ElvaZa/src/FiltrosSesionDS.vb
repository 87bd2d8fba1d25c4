Partial Public Class FiltrosSesionDS
End Class
