' Step-three form that moves the user between windows and launches outside help. Its two buttons
' toggle a panel and always swap so only one of them is visible. Leaving hides this form instead
' of closing it, so the same instance and its control states stay in place for the next time it is
' shown.
Option Strict On
Public Class ventana_paso_3

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Label1.Text = System.Environment.CurrentDirectory()
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The panel is hidden before control passes back to ventana_principal, whereas the menu
        ' route below leaves it as it was.
        panel_movimientos_pasos.Visible = False
        ventana_principal.Show()
        Me.Hide()
    End Sub

    Private Sub VolverAlMenúPrincipalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VolverAlMenúPrincipalToolStripMenuItem.Click
        ventana_principal.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' This handler and the next one are mirror images that keep the button pair and the panel in
    ''' step.
    ''' </summary>
    Private Sub mostrar_movimientos_pasos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mostrar_movimientos_pasos.Click
        mostrar_movimientos_pasos.Visible = False
        ocultar_movimientos_pasos.Visible = True
        panel_movimientos_pasos.Visible = True
    End Sub
    Private Sub ocultar_movimientos_pasos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ocultar_movimientos_pasos.Click
        mostrar_movimientos_pasos.Visible = True
        ocultar_movimientos_pasos.Visible = False
        panel_movimientos_pasos.Visible = False
    End Sub



    ''' <summary>
    ''' End stops the whole process at once, without the normal close sequence of any open form.
    ''' </summary>
    Private Sub SalirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalirToolStripMenuItem.Click
        End
    End Sub

    Private Sub VerInstruccionesDeUsoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerInstruccionesDeUsoToolStripMenuItem.Click
        ' "help_files" is a relative path, so explorer resolves it against the current working
        ' directory.
        System.Diagnostics.Process.Start("explorer.exe", "help_files")

    End Sub

    Private Sub PáginaWebDeBrinerelRubikToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PáginaWebDeBrinerelRubikToolStripMenuItem.Click
        System.Diagnostics.Process.Start("www.cube-puzzles.example")

    End Sub

    Private Sub MenúToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenúToolStripMenuItem.Click

    End Sub

    Private Sub LicenseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LicenseToolStripMenuItem.Click
        ' Show is modeless, so this form stays usable while the other window is open.
        ventana_licencia.Show()
    End Sub

    Private Sub VersionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VersionToolStripMenuItem.Click
        ventana_version.Show()
    End Sub

End Class
