Partial Public Class EmpresaDS
    
    Partial Public Class EmpresasDataTable
        
    End Class
    
End Class
