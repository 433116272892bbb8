''' <summary>
''' Main window that drives a three-step flow. Step 1 opens the input window and hides this one.
''' Step 2 runs the external solver and waits for it to exit, then shows the contents of its error
''' file if that file holds more than six characters. Step 3 loads the solver's result text files
''' into the results window and shows it. Step 3 needs those files to exist when it runs, or
''' ReadAllText throws. The menu handlers exit, open help, and show the license and version windows.
''' </summary>
Public Class ventana_principal

    Private Sub paso_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles paso_1.Click
        ventana_paso_1.Show()
        Me.Hide()
    End Sub

    Private Sub paso_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles paso_2.Click

        'Run the solver .exe maximized and wait for it
        Shell("Brinerel_Solver_2x2x2_LBL.exe", AppWinStyle.MaximizedFocus, True)

        ' The path is relative to the current directory. Shell's wait flag blocks until the solver
        ' exits, so this read sees the file the solver just finished.
        Dim errors As String = My.Computer.FileSystem.ReadAllText("program_files/errors.txt")

        ' A file of six or fewer characters, for example an empty one, is treated as having no
        ' errors and shows nothing.
        If errors.Length() > 6 Then

            ventana_errores.texto_errores.Text = errors
            ventana_errores.Show()

        End If

    End Sub

    Private Sub paso_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles paso_3.Click

        'This is just to display all the data of the solution
        Dim movements As String = My.Computer.FileSystem.ReadAllText("results/movements.txt")
        Dim movements_step_0 As String = My.Computer.FileSystem.ReadAllText("results/movements_step_0.txt")
        Dim movements_step_1 As String = My.Computer.FileSystem.ReadAllText("results/movements_step_1.txt")
        Dim movements_step_2 As String = My.Computer.FileSystem.ReadAllText("results/movements_step_2.txt")
        Dim movements_step_3 As String = My.Computer.FileSystem.ReadAllText("results/movements_step_3.txt")

        ventana_paso_3.texto_movimientos_totales.Text = movements
        ventana_paso_3.texto_movimientos_paso_0.Text = movements_step_0
        ventana_paso_3.texto_movimientos_paso_1.Text = movements_step_1
        ventana_paso_3.texto_movimientos_paso_2.Text = movements_step_2
        ventana_paso_3.texto_movimientos_paso_3.Text = movements_step_3

        ' Reset the per-step panel to hidden, with only the show button visible, so each visit
        ' starts collapsed whatever was toggled before.
        ventana_paso_3.panel_movimientos_pasos.Visible = False
        ventana_paso_3.mostrar_movimientos_pasos.Visible = True
        ventana_paso_3.ocultar_movimientos_pasos.Visible = False

        ventana_paso_3.Show()
        Me.Hide()

    End Sub

    Private Sub SalirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalirToolStripMenuItem.Click

        End

    End Sub

    Private Sub VerInstruccionesDeUsoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerInstruccionesDeUsoToolStripMenuItem.Click
        'Open the help files folder
        System.Diagnostics.Process.Start("explorer.exe", "help_files")
    End Sub

    Private Sub PáginaWebDeBrinerelRubikToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PáginaWebDeBrinerelRubikToolStripMenuItem.Click
        'Go to the website
        System.Diagnostics.Process.Start("www.cube-solver.example")
    End Sub

    Private Sub LicenseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LicenseToolStripMenuItem.Click
        'Show the license window
        ventana_licencia.Show()
    End Sub

    Private Sub VersionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VersionToolStripMenuItem.Click
        'Show the version window
        ventana_version.Show()
    End Sub

End Class
