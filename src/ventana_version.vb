''' <summary>
''' Shows the program's name and version, as the assembly states them (About > Version).
''' </summary>
Public Class ventana_version

    Private Sub ventana_version_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        texto_version.Text = My.Application.Info.Title & " " & My.Application.Info.Version.ToString()
    End Sub

End Class
