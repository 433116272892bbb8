''' <summary>
''' Shows the program's licence notice (About > License on each window).
''' </summary>
Public Class ventana_licencia

End Class
