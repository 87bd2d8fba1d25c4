''' <summary>
''' Aviso que muestra fLogin cuando la validación en la Intranet falla y ha vencido el plazo de gracia.
''' El botón Aceptar cierra el formulario (DialogResult OK).
''' </summary>
Public Class fErrorIntranet

End Class
