''' <summary>
''' Shows the errors that the solver wrote to program_files/errors.txt; ventana_principal fills
''' texto_errores before showing it.
''' </summary>
Public Class ventana_errores

End Class
