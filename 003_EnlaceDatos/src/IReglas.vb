''' <summary>
''' Contract to load by an ArrayList of IDs, save, and report pending changes.
''' </summary>
Public Interface IReglas
    Function Cargar(ByVal ID As ArrayList) As Integer
    Function Guardar() As Integer
    Function TieneCambios() As Boolean

    Property CampoCabecera() As String
End Interface
