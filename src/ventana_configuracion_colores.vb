''' <summary>
''' Manages ten saved slots of cube colour layouts, each kept as a colours file plus a separate file
''' holding the slot's name. Clicking a slot button sets four pieces of state: the slot button, its
''' label and the two file paths. It also enables the save, load and delete buttons, so a slot must
''' be chosen before they do anything. Saving writes the six 2x2 arrays MU, MF, MR, MB, ML and MD as
''' 24 lines, and loading reads them back in the same order. After loading, the values go into the
''' Tags of the matching buttons on ventana_paso_1, which are then painted by colour name.
''' </summary>
Public Class ventana_configuracion_colores


    ''' <summary>
    ''' Writes the current colours to the selected slot, then writes its name. Every array is
    ''' written row by row as (1,1), (1,2), (2,1), (2,2), in the face order U, F, R, B, L, D, and
    ''' cargar_Click reads lines in exactly this order. Reordering either method alone would load
    ''' colours onto the wrong cells.
    ''' </summary>
    Private Sub guardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles guardar.Click


        ' File number 10 is shared by every handler here, so each FileOpen needs the FileClose
        ' before the next open. Output mode replaces any earlier contents of the slot file.
        FileOpen(10, nombre_fichero_memoria, OpenMode.Output)

        ' The explicit vbCrLf after each trimmed value puts one value per line, giving the 24
        ' lines that LineInput reads back one at a time.
        Print(10, Trim(MU(1, 1)), vbCrLf, Trim(MU(1, 2)), vbCrLf, Trim(MU(2, 1)), vbCrLf, Trim(MU(2, 2)), vbCrLf)
        Print(10, Trim(MF(1, 1)), vbCrLf, Trim(MF(1, 2)), vbCrLf, Trim(MF(2, 1)), vbCrLf, Trim(MF(2, 2)), vbCrLf)
        Print(10, Trim(MR(1, 1)), vbCrLf, Trim(MR(1, 2)), vbCrLf, Trim(MR(2, 1)), vbCrLf, Trim(MR(2, 2)), vbCrLf)
        Print(10, Trim(MB(1, 1)), vbCrLf, Trim(MB(1, 2)), vbCrLf, Trim(MB(2, 1)), vbCrLf, Trim(MB(2, 2)), vbCrLf)
        Print(10, Trim(ML(1, 1)), vbCrLf, Trim(ML(1, 2)), vbCrLf, Trim(ML(2, 1)), vbCrLf, Trim(ML(2, 2)), vbCrLf)
        Print(10, Trim(MD(1, 1)), vbCrLf, Trim(MD(1, 2)), vbCrLf, Trim(MD(2, 1)), vbCrLf, Trim(MD(2, 2)), vbCrLf)

        FileClose(10)


        ' The slot's label takes the typed name and becomes visible. It is the same control that
        ' borrar_Click later hides.
        texto_memoria.Text = texto_nombre.Text
        texto_memoria.Visible = True


        ' The name goes to a separate information file, so deleting a slot can overwrite the name
        ' without touching the stored colours.
        FileOpen(10, nombre_configuracion, OpenMode.Output)

        ' PrintLine ends the line itself, so the file holds the trimmed name on a single line.
        PrintLine(10, Trim(texto_nombre.Text))

        FileClose(10)

        ' Hiding keeps this form instance alive, so the chosen slot and its paths are still set
        ' when the form is shown again.
        Me.Hide()

    End Sub

    ''' <summary>
    ''' Each of the ten slot handlers sets the same four shared values for its own number. For
    ''' example, clicking memoria_3 points saving to configuration_3.txt and the name to
    ''' color_configurations_information/3.txt.
    ''' </summary>
    Private Sub memoria_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles memoria_1.Click
        guardar.Enabled = True
        cargar.Enabled = True
        borrar.Enabled = True
        memoria = memoria_1
        texto_memoria = texto_1
        ' These paths are relative, so they resolve against the process's current working
        ' directory.
        nombre_fichero_memoria = "color_configurations/configuration_1.txt"
        nombre_configuracion = "color_configurations/color_configurations_information/1.txt"
    End Sub

    Private Sub memoria_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles memoria_2.Click
        guardar.Enabled = True
        cargar.Enabled = True
        borrar.Enabled = True
        memoria = memoria_2
        texto_memoria = texto_2
        nombre_fichero_memoria = "color_configurations/configuration_2.txt"
        nombre_configuracion = "color_configurations/color_configurations_information/2.txt"
    End Sub

    Private Sub memoria_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles memoria_3.Click
        guardar.Enabled = True
        cargar.Enabled = True
        borrar.Enabled = True
        memoria = memoria_3
        texto_memoria = texto_3
        nombre_fichero_memoria = "color_configurations/configuration_3.txt"
        nombre_configuracion = "color_configurations/color_configurations_information/3.txt"
    End Sub

    Private Sub memoria_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles memoria_4.Click
        guardar.Enabled = True
        cargar.Enabled = True
        borrar.Enabled = True
        memoria = memoria_4
        texto_memoria = texto_4
        nombre_fichero_memoria = "color_configurations/configuration_4.txt"
        nombre_configuracion = "color_configurations/color_configurations_information/4.txt"
    End Sub

    Private Sub memoria_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles memoria_5.Click
        guardar.Enabled = True
        cargar.Enabled = True
        borrar.Enabled = True
        memoria = memoria_5
        texto_memoria = texto_5
        nombre_fichero_memoria = "color_configurations/configuration_5.txt"
        nombre_configuracion = "color_configurations/color_configurations_information/5.txt"
    End Sub

    Private Sub memoria_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles memoria_6.Click
        guardar.Enabled = True
        cargar.Enabled = True
        borrar.Enabled = True
        memoria = memoria_6
        texto_memoria = texto_6
        nombre_fichero_memoria = "color_configurations/configuration_6.txt"
        nombre_configuracion = "color_configurations/color_configurations_information/6.txt"
    End Sub

    Private Sub memoria_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles memoria_7.Click
        guardar.Enabled = True
        cargar.Enabled = True
        borrar.Enabled = True
        memoria = memoria_7
        texto_memoria = texto_7
        nombre_fichero_memoria = "color_configurations/configuration_7.txt"
        nombre_configuracion = "color_configurations/color_configurations_information/7.txt"
    End Sub

    Private Sub memoria_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles memoria_8.Click
        guardar.Enabled = True
        cargar.Enabled = True
        borrar.Enabled = True
        memoria = memoria_8
        texto_memoria = texto_8
        nombre_fichero_memoria = "color_configurations/configuration_8.txt"
        nombre_configuracion = "color_configurations/color_configurations_information/8.txt"
    End Sub

    Private Sub memoria_9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles memoria_9.Click
        guardar.Enabled = True
        cargar.Enabled = True
        borrar.Enabled = True
        memoria = memoria_9
        texto_memoria = texto_9
        nombre_fichero_memoria = "color_configurations/configuration_9.txt"
        nombre_configuracion = "color_configurations/color_configurations_information/9.txt"
    End Sub

    Private Sub memoria_10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles memoria_10.Click
        guardar.Enabled = True
        cargar.Enabled = True
        borrar.Enabled = True
        memoria = memoria_10
        texto_memoria = texto_10
        nombre_fichero_memoria = "color_configurations/configuration_10.txt"
        nombre_configuracion = "color_configurations/color_configurations_information/10.txt"
    End Sub


    ''' <summary>
    ''' Loads the selected slot back into the arrays, then into ventana_paso_1. The file must hold
    ''' at least 24 lines, because each LineInput takes the next line in the fixed save order.
    ''' </summary>
    Private Sub cargar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cargar.Click



        ' OpenAccess.Read opens the slot file for reading only. Loading a slot that was never
        ' saved has no file to open.
        FileOpen(10, nombre_fichero_memoria, OpenMode.Input, OpenAccess.Read)

        ' Trim matches the trimming done when saving, so stray spaces cannot stop a Tag from
        ' matching a colour name below.
        MU(1, 1) = Trim(LineInput(10))
        MU(1, 2) = Trim(LineInput(10))
        MU(2, 1) = Trim(LineInput(10))
        MU(2, 2) = Trim(LineInput(10))
        MF(1, 1) = Trim(LineInput(10))
        MF(1, 2) = Trim(LineInput(10))
        MF(2, 1) = Trim(LineInput(10))
        MF(2, 2) = Trim(LineInput(10))
        MR(1, 1) = Trim(LineInput(10))
        MR(1, 2) = Trim(LineInput(10))
        MR(2, 1) = Trim(LineInput(10))
        MR(2, 2) = Trim(LineInput(10))
        MB(1, 1) = Trim(LineInput(10))
        MB(1, 2) = Trim(LineInput(10))
        MB(2, 1) = Trim(LineInput(10))
        MB(2, 2) = Trim(LineInput(10))
        ML(1, 1) = Trim(LineInput(10))
        ML(1, 2) = Trim(LineInput(10))
        ML(2, 1) = Trim(LineInput(10))
        ML(2, 2) = Trim(LineInput(10))
        MD(1, 1) = Trim(LineInput(10))
        MD(1, 2) = Trim(LineInput(10))
        MD(2, 1) = Trim(LineInput(10))
        MD(2, 2) = Trim(LineInput(10))

        FileClose(10)

        ' Each value goes to the button named by face letter and cell digits. For example, MR(2,1)
        ' becomes the Tag of R21 and MD(1,2) becomes the Tag of D12.
        ventana_paso_1.U11.Tag = MU(1, 1)
        ventana_paso_1.U12.Tag = MU(1, 2)
        ventana_paso_1.U21.Tag = MU(2, 1)
        ventana_paso_1.U22.Tag = MU(2, 2)
        ventana_paso_1.F11.Tag = MF(1, 1)
        ventana_paso_1.F12.Tag = MF(1, 2)
        ventana_paso_1.F21.Tag = MF(2, 1)
        ventana_paso_1.F22.Tag = MF(2, 2)
        ventana_paso_1.R11.Tag = MR(1, 1)
        ventana_paso_1.R12.Tag = MR(1, 2)
        ventana_paso_1.R21.Tag = MR(2, 1)
        ventana_paso_1.R22.Tag = MR(2, 2)
        ventana_paso_1.B11.Tag = MB(1, 1)
        ventana_paso_1.B12.Tag = MB(1, 2)
        ventana_paso_1.B21.Tag = MB(2, 1)
        ventana_paso_1.B22.Tag = MB(2, 2)
        ventana_paso_1.L11.Tag = ML(1, 1)
        ventana_paso_1.L12.Tag = ML(1, 2)
        ventana_paso_1.L21.Tag = ML(2, 1)
        ventana_paso_1.L22.Tag = ML(2, 2)
        ventana_paso_1.D11.Tag = MD(1, 1)
        ventana_paso_1.D12.Tag = MD(1, 2)
        ventana_paso_1.D21.Tag = MD(2, 1)
        ventana_paso_1.D22.Tag = MD(2, 2)

        ' The Collection lets one loop paint all 24 buttons. Passing Nothing for key, before and
        ' after appends each button at the end.
        Dim vector_color As New Collection

        vector_color.Add(ventana_paso_1.U11, Nothing, Nothing, Nothing)
        vector_color.Add(ventana_paso_1.U12, Nothing, Nothing, Nothing)
        vector_color.Add(ventana_paso_1.U21, Nothing, Nothing, Nothing)
        vector_color.Add(ventana_paso_1.U22, Nothing, Nothing, Nothing)
        vector_color.Add(ventana_paso_1.F11, Nothing, Nothing, Nothing)
        vector_color.Add(ventana_paso_1.F12, Nothing, Nothing, Nothing)
        vector_color.Add(ventana_paso_1.F21, Nothing, Nothing, Nothing)
        vector_color.Add(ventana_paso_1.F22, Nothing, Nothing, Nothing)
        vector_color.Add(ventana_paso_1.R11, Nothing, Nothing, Nothing)
        vector_color.Add(ventana_paso_1.R12, Nothing, Nothing, Nothing)
        vector_color.Add(ventana_paso_1.R21, Nothing, Nothing, Nothing)
        vector_color.Add(ventana_paso_1.R22, Nothing, Nothing, Nothing)
        vector_color.Add(ventana_paso_1.B11, Nothing, Nothing, Nothing)
        vector_color.Add(ventana_paso_1.B12, Nothing, Nothing, Nothing)
        vector_color.Add(ventana_paso_1.B21, Nothing, Nothing, Nothing)
        vector_color.Add(ventana_paso_1.B22, Nothing, Nothing, Nothing)
        vector_color.Add(ventana_paso_1.L11, Nothing, Nothing, Nothing)
        vector_color.Add(ventana_paso_1.L12, Nothing, Nothing, Nothing)
        vector_color.Add(ventana_paso_1.L21, Nothing, Nothing, Nothing)
        vector_color.Add(ventana_paso_1.L22, Nothing, Nothing, Nothing)
        vector_color.Add(ventana_paso_1.D11, Nothing, Nothing, Nothing)
        vector_color.Add(ventana_paso_1.D12, Nothing, Nothing, Nothing)
        vector_color.Add(ventana_paso_1.D21, Nothing, Nothing, Nothing)
        vector_color.Add(ventana_paso_1.D22, Nothing, Nothing, Nothing)
        ' For Each casts each collection item to Button, which holds because only buttons were
        ' added.
        For Each cuadro As Button In vector_color
            ' The Tag is compared with eight fixed names, and the first match sets the colour. A
            ' Tag matching none of them leaves the button's BackColor as it was. For example,
            ' "green" paints LimeGreen and "purple" paints Violet.
            If cuadro.Tag = "white" Then
                cuadro.BackColor = Color.White
            ElseIf cuadro.Tag = "red" Then
                cuadro.BackColor = Color.Red
            ElseIf cuadro.Tag = "blue" Then
                cuadro.BackColor = Color.Blue
            ElseIf cuadro.Tag = "orange" Then
                cuadro.BackColor = Color.Orange
            ElseIf cuadro.Tag = "green" Then
                cuadro.BackColor = Color.LimeGreen
            ElseIf cuadro.Tag = "yellow" Then
                cuadro.BackColor = Color.Yellow
            ElseIf cuadro.Tag = "purple" Then
                cuadro.BackColor = Color.Violet
            ElseIf cuadro.Tag = "black" Then
                cuadro.BackColor = Color.Black
            End If


        Next
        ' The form hides after painting, leaving ventana_paso_1 showing the loaded colours.
        Me.Hide()
    End Sub

    ''' <summary>
    ''' One empty handler is shared by all ten slot labels, so clicking a label does nothing.
    ''' </summary>
    Private Sub texto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles texto_1.Click, texto_2.Click, texto_3.Click, texto_4.Click, texto_5.Click, texto_6.Click, texto_7.Click, texto_8.Click, texto_9.Click, texto_10.Click

    End Sub

    ''' <summary>
    ''' Marks the selected slot as empty by overwriting its information file with "vacio". The
    ''' colours file is left as it is.
    ''' </summary>
    Private Sub borrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles borrar.Click

        FileOpen(10, nombre_configuracion, OpenMode.Output)

        PrintLine(10, "vacio")

        FileClose(10)

        ' The label gets the same placeholder text and is hidden, reversing what guardar_Click
        ' shows.
        texto_memoria.Text = "vacio"
        texto_memoria.Visible = False
        ' The slot button is disabled only while panel_cargar is visible, so in that mode the
        ' emptied slot cannot be picked again.
        If panel_cargar.Visible = True Then
            memoria.Enabled = False
        End If
        ' Save and load are disabled until another slot is clicked, while delete stays enabled.
        guardar.Enabled = False
        cargar.Enabled = False
    End Sub

    ''' <summary>
    ''' Returns to the colour entry window and hides this one without closing it.
    ''' </summary>
    Private Sub VolverAIntroducciónDeColoresToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VolverAIntroducciónDeColoresToolStripMenuItem.Click
        ventana_paso_1.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Both ventana_paso_1 and this form are hidden, so only the main window stays visible.
    ''' </summary>
    Private Sub VolverAlMenúPrincipalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VolverAlMenúPrincipalToolStripMenuItem.Click
        ventana_principal.Show()
        ventana_paso_1.Hide()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' End stops the whole application at once, not just this form.
    ''' </summary>
    Private Sub SalirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalirToolStripMenuItem.Click
        End
    End Sub

    Private Sub VerInstruccionesDeUsoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerInstruccionesDeUsoToolStripMenuItem.Click
        ' Opens the help_files folder in Explorer. The path is relative to the working directory,
        ' like the slot files.
        System.Diagnostics.Process.Start("explorer.exe", "help_files")
    End Sub

    Private Sub ventana_configuracion_colores_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub PáginaWebDeBrinerelRubikToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PáginaWebDeBrinerelRubikToolStripMenuItem.Click
        ' Process.Start passes the web address to the shell, which opens it with the default
        ' handler.
        Process.Start("www.cubeteam.example")
    End Sub

    Private Sub LicenseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LicenseToolStripMenuItem.Click
        ' Shows the licence window on top of this one without hiding this form.
        ventana_licencia.Show()
    End Sub

    Private Sub VersionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VersionToolStripMenuItem.Click
        ' Shows the version window, leaving this form open as well.
        ventana_version.Show()
    End Sub

End Class
