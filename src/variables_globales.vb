''' <summary>
''' State shared by the forms.
''' </summary>
Module variables_globales

    ' Colour names of the stickers of each face, indexed (row, column) from 1 to 2.
    Public MU(2, 2), MF(2, 2), MR(2, 2), MB(2, 2), ML(2, 2), MD(2, 2) As String

    ' The sticker of ventana_paso_1 that was clicked last, which the colour buttons paint.
    Public celda As Button

    ' The slot of ventana_configuracion_colores that was clicked last: its button, its label and
    ' the paths of its colours file and its name file.
    Public memoria As Button
    Public texto_memoria As Label
    Public nombre_fichero_memoria As String
    Public nombre_configuracion As String

End Module
