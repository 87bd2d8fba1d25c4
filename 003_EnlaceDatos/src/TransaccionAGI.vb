''' <summary>
''' TransaccionAGI is the later name of TransaccionVALLELOR: the same optional transaction, under the name
''' most of the DataSets use.
''' </summary>
Public Class TransaccionAGI
    Inherits TransaccionVALLELOR

End Class
