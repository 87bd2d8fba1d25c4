Partial Class VariacionesFinancierasDS
    Partial Class Variaciones_FinancierasDataTable
    End Class

End Class
