''' <summary>
''' Lets the user enter the colours of a cube with six faces of four cells each, and then saves
''' them. Clicking any of the 24 cell buttons does three things: it shows the colores panel, copies
''' the cell's text into ventanita and stores the button in celda. A colour button then paints celda
''' and writes the colour's name into its Tag. Those Tag strings are what every later step reads.
''' aceptar writes them to one text file per face, while guardar_colores copies them into the arrays
''' MU through MD and opens ventana_configuracion_colores in save mode; cargar_colores opens it in
''' load mode.
''' </summary>
Friend Class ventana_paso_1

    Private Sub U11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles U11.Click

        ' Every cell handler, including this one, follows the same three steps, and only the
        ' button differs. Showing the palette here means the colour buttons become reachable only
        ' after a cell has been picked.
        colores.Visible = True

        ' ventanita echoes the picked cell's own text, so the user can see which of the 24 cells
        ' the next colour click will change.
        ventanita.Text = U11.Text

        ' celda is the single piece of state shared with the colour handlers. It holds the button
        ' most recently clicked, so picking another cell redirects later colour clicks to that
        ' cell.
        celda = U11

    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)


    End Sub

    Private Sub white_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles white.Click


        ' Changes the cell chosen by the most recent cell click. The same cell can be recoloured
        ' any number of times, and the last click wins.
        celda.BackColor = Color.White
        ' The Tag, not the BackColor, is what aceptar and guardar_colores save, so the Tag string
        ' must stay in step with the colour painted above.
        celda.Tag = "white"


    End Sub

    Private Sub colores_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles colores.Paint


    End Sub

    Private Sub ocultar_colores_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ocultar_colores.Click

        ' This only hides the palette. celda keeps pointing at the last cell, so if the palette is
        ' shown again, colour clicks still affect that cell.
        colores.Visible = False

    End Sub

    Private Sub R11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles R11.Click
        ' Identical to the U cell handlers, but for face R.
        colores.Visible = True

        ventanita.Text = R11.Text

        celda = R11
    End Sub

    Private Sub U12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles U12.Click

        colores.Visible = True

        ventanita.Text = U12.Text

        celda = U12

    End Sub
    Private Sub U21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles U21.Click

        colores.Visible = True

        ventanita.Text = U21.Text

        celda = U21

    End Sub
    Private Sub U22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles U22.Click

        colores.Visible = True

        ventanita.Text = U22.Text

        celda = U22

    End Sub

    Private Sub L11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L11.Click

        colores.Visible = True

        ventanita.Text = L11.Text

        celda = L11

    End Sub
    Private Sub L12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L12.Click

        colores.Visible = True

        ventanita.Text = L12.Text

        celda = L12

    End Sub
    Private Sub L21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L21.Click

        colores.Visible = True

        ventanita.Text = L21.Text

        celda = L21

    End Sub
    Private Sub L22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L22.Click

        colores.Visible = True

        ventanita.Text = L22.Text

        celda = L22

    End Sub

    Private Sub F11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F11.Click

        colores.Visible = True

        ventanita.Text = F11.Text

        celda = F11

    End Sub
    Private Sub F12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F12.Click

        colores.Visible = True

        ventanita.Text = F12.Text

        celda = F12

    End Sub
    Private Sub F21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F21.Click

        colores.Visible = True

        ventanita.Text = F21.Text

        celda = F21

    End Sub
    Private Sub F22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F22.Click

        colores.Visible = True

        ventanita.Text = F22.Text

        celda = F22

    End Sub

    Private Sub R12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles R12.Click

        colores.Visible = True

        ventanita.Text = R12.Text

        celda = R12

    End Sub
    Private Sub R21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles R21.Click

        colores.Visible = True

        ventanita.Text = R21.Text

        celda = R21

    End Sub
    Private Sub R22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles R22.Click

        colores.Visible = True

        ventanita.Text = R22.Text

        celda = R22

    End Sub

    Private Sub B11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B11.Click

        colores.Visible = True

        ventanita.Text = B11.Text

        celda = B11

    End Sub
    Private Sub B12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B12.Click

        colores.Visible = True

        ventanita.Text = B12.Text

        celda = B12

    End Sub
    Private Sub B21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B21.Click

        colores.Visible = True

        ventanita.Text = B21.Text

        celda = B21

    End Sub
    Private Sub B22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B22.Click

        colores.Visible = True

        ventanita.Text = B22.Text

        celda = B22

    End Sub

    Private Sub D11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D11.Click

        colores.Visible = True

        ventanita.Text = D11.Text

        celda = D11

    End Sub
    Private Sub D12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D12.Click

        colores.Visible = True

        ventanita.Text = D12.Text

        celda = D12

    End Sub
    Private Sub D21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D21.Click

        colores.Visible = True

        ventanita.Text = D21.Text

        celda = D21

    End Sub
    Private Sub D22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D22.Click

        colores.Visible = True

        ventanita.Text = D22.Text

        celda = D22

    End Sub

    Private Sub yellow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles yellow.Click

        ' The colour handlers below all follow this pattern: paint celda, then store a lowercase
        ' colour name in its Tag.
        celda.BackColor = Color.Yellow
        celda.Tag = "yellow"

    End Sub
    Private Sub green_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles green.Click

        ' The painted colour is LimeGreen, but the saved name is "green", so anything that reads
        ' the files sees only the name.
        celda.BackColor = Color.LimeGreen
        celda.Tag = "green"

    End Sub
    Private Sub red_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles red.Click

        celda.BackColor = Color.Red
        celda.Tag = "red"

    End Sub
    Private Sub orange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles orange.Click

        celda.BackColor = Color.Orange
        celda.Tag = "orange"

    End Sub
    Private Sub blue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles blue.Click

        celda.BackColor = Color.Blue
        celda.Tag = "blue"

    End Sub
    Private Sub purple_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles purple.Click

        ' The painted colour is Violet, but the name stored and saved is "purple".
        celda.BackColor = Color.Violet
        celda.Tag = "purple"

    End Sub
    Private Sub black_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles black.Click

        celda.BackColor = Color.Black
        celda.Tag = "black"

    End Sub
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    ''' <summary>
    ''' Saves the grid in a fixed order: it writes all six face files, switches windows and only
    ''' then closes the files. Each file holds two rows, with the x1 and x2 cells in the first row
    ''' and the x1 and x2 cells of the second row in the next.
    ''' </summary>
    Private Sub aceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aceptar.Click

        ' The path is relative, so it resolves against the process's current directory, and the
        ' faces folder must already exist there. OpenMode.Output replaces any earlier contents of
        ' the file.
        FileOpen(1, "faces/U.txt", OpenMode.Output)

        ' Writes the top row's two Tags, and the vbCrLf ends that row. For example, with U11
        ' tagged "red" and U12 tagged "white", the first line holds red then white.
        Print(1, U11.Tag, U12.Tag, vbCrLf)
        ' The second row gets no vbCrLf, so the file ends straight after the bottom-right cell's
        ' Tag.
        Print(1, U21.Tag, U22.Tag)

        ' Each face uses its own file number from 1 to 6, so all six files can be open at the same
        ' time until the FileClose calls below.
        FileOpen(2, "faces/F.txt", OpenMode.Output)

        Print(2, F11.Tag, F12.Tag, vbCrLf)
        Print(2, F21.Tag, F22.Tag)

        FileOpen(3, "faces/R.txt", OpenMode.Output)

        Print(3, R11.Tag, R12.Tag, vbCrLf)
        Print(3, R21.Tag, R22.Tag)

        FileOpen(4, "faces/B.txt", OpenMode.Output)

        Print(4, B11.Tag, B12.Tag, vbCrLf)
        Print(4, B21.Tag, B22.Tag)

        FileOpen(5, "faces/L.txt", OpenMode.Output)

        Print(5, L11.Tag, L12.Tag, vbCrLf)
        Print(5, L21.Tag, L22.Tag)

        FileOpen(6, "faces/D.txt", OpenMode.Output)

        Print(6, D11.Tag, D12.Tag, vbCrLf)
        Print(6, D21.Tag, D22.Tag)

        ' Show does not wait for the main window to close, so execution continues at once to the
        ' FileClose calls. The files are closed whichever window is on screen.
        ventana_principal.Show()
        Me.Hide()

        ' Closing the files releases numbers 1 to 6 for the next save and completes the writes to
        ' disk.
        FileClose(1)
        FileClose(2)
        FileClose(3)
        FileClose(4)
        FileClose(5)
        FileClose(6)

    End Sub

    Private Sub MenúToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenúToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' End stops the whole application at once, without returning to the main window or saving the
    ''' grid.
    ''' </summary>
    Private Sub SalirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalirToolStripMenuItem.Click
        End
    End Sub

    Private Sub VolverAlMenúPrincipalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VolverAlMenúPrincipalToolStripMenuItem.Click
        ' Leaves the grid without writing the face files. Only aceptar saves the Tags to disk from
        ' this window.
        ventana_principal.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Serves both the guardar_colores button and its menu item. It captures the current grid, then
    ''' prepares ventana_configuracion_colores to choose one of ten slots to save into.
    ''' </summary>
    Private Sub guardar_colores_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles guardar_colores.Click, GuardarConfiguraciónDeColoresToolStripMenuItem.Click

        ' Copies the Tags into the face arrays as row then column, starting at 1. For example,
        ' U12's Tag goes to MU(1, 2), so each array must accept indexes 1 and 2 in both
        ' dimensions.
        MU(1, 1) = U11.Tag
        MU(1, 2) = U12.Tag

        MU(2, 1) = U21.Tag
        MU(2, 2) = U22.Tag

        MF(1, 1) = F11.Tag
        MF(1, 2) = F12.Tag

        MF(2, 1) = F21.Tag
        MF(2, 2) = F22.Tag

        MR(1, 1) = R11.Tag
        MR(1, 2) = R12.Tag

        MR(2, 1) = R21.Tag
        MR(2, 2) = R22.Tag

        MB(1, 1) = B11.Tag
        MB(1, 2) = B12.Tag

        MB(2, 1) = B21.Tag
        MB(2, 2) = B22.Tag

        ML(1, 1) = L11.Tag
        ML(1, 2) = L12.Tag

        ML(2, 1) = L21.Tag
        ML(2, 2) = L22.Tag

        MD(1, 1) = D11.Tag
        MD(1, 2) = D12.Tag

        MD(2, 1) = D21.Tag
        MD(2, 2) = D22.Tag

        ' Each of the ten slot files supplies the name shown on that slot's label. Only the first
        ' line is read, and Trim strips spaces around it.
        FileOpen(10, "color_configurations/color_configurations_information/1.txt", OpenMode.Input)
        ventana_configuracion_colores.texto_1.Text = Trim(LineInput(10))
        ' The word "vacio" marks an unused slot, so its label is hidden instead of showing that
        ' marker. This line only hides labels; it never makes them visible again.
        If ventana_configuracion_colores.texto_1.Text = "vacio" Then ventana_configuracion_colores.texto_1.Visible = False
        ' File number 10 is reused for all ten slots. Each FileClose must come before the next
        ' FileOpen, or the number is still in use and the open fails.
        FileClose(10)
        FileOpen(10, "color_configurations/color_configurations_information/2.txt", OpenMode.Input)
        ventana_configuracion_colores.texto_2.Text = Trim(LineInput(10))
        If ventana_configuracion_colores.texto_2.Text = "vacio" Then ventana_configuracion_colores.texto_2.Visible = False
        FileClose(10)
        FileOpen(10, "color_configurations/color_configurations_information/3.txt", OpenMode.Input)
        ventana_configuracion_colores.texto_3.Text = Trim(LineInput(10))
        If ventana_configuracion_colores.texto_3.Text = "vacio" Then ventana_configuracion_colores.texto_3.Visible = False
        FileClose(10)
        FileOpen(10, "color_configurations/color_configurations_information/4.txt", OpenMode.Input)
        ventana_configuracion_colores.texto_4.Text = Trim(LineInput(10))
        If ventana_configuracion_colores.texto_4.Text = "vacio" Then ventana_configuracion_colores.texto_4.Visible = False
        FileClose(10)
        FileOpen(10, "color_configurations/color_configurations_information/5.txt", OpenMode.Input)
        ventana_configuracion_colores.texto_5.Text = Trim(LineInput(10))
        If ventana_configuracion_colores.texto_5.Text = "vacio" Then ventana_configuracion_colores.texto_5.Visible = False
        FileClose(10)
        FileOpen(10, "color_configurations/color_configurations_information/6.txt", OpenMode.Input)
        ventana_configuracion_colores.texto_6.Text = Trim(LineInput(10))
        If ventana_configuracion_colores.texto_6.Text = "vacio" Then ventana_configuracion_colores.texto_6.Visible = False
        FileClose(10)
        FileOpen(10, "color_configurations/color_configurations_information/7.txt", OpenMode.Input)
        ventana_configuracion_colores.texto_7.Text = Trim(LineInput(10))
        If ventana_configuracion_colores.texto_7.Text = "vacio" Then ventana_configuracion_colores.texto_7.Visible = False
        FileClose(10)
        FileOpen(10, "color_configurations/color_configurations_information/8.txt", OpenMode.Input)
        ventana_configuracion_colores.texto_8.Text = Trim(LineInput(10))
        If ventana_configuracion_colores.texto_8.Text = "vacio" Then ventana_configuracion_colores.texto_8.Visible = False
        FileClose(10)
        FileOpen(10, "color_configurations/color_configurations_information/9.txt", OpenMode.Input)
        ventana_configuracion_colores.texto_9.Text = Trim(LineInput(10))
        If ventana_configuracion_colores.texto_9.Text = "vacio" Then ventana_configuracion_colores.texto_9.Visible = False
        FileClose(10)
        FileOpen(10, "color_configurations/color_configurations_information/10.txt", OpenMode.Input)
        ventana_configuracion_colores.texto_10.Text = Trim(LineInput(10))
        If ventana_configuracion_colores.texto_10.Text = "vacio" Then ventana_configuracion_colores.texto_10.Visible = False
        FileClose(10)

        ' In save mode all ten slot buttons are enabled, including empty ones, because any slot
        ' can be chosen as a target to save into.
        ventana_configuracion_colores.memoria_1.Enabled = True
        ventana_configuracion_colores.memoria_2.Enabled = True
        ventana_configuracion_colores.memoria_3.Enabled = True
        ventana_configuracion_colores.memoria_4.Enabled = True
        ventana_configuracion_colores.memoria_5.Enabled = True
        ventana_configuracion_colores.memoria_6.Enabled = True
        ventana_configuracion_colores.memoria_7.Enabled = True
        ventana_configuracion_colores.memoria_8.Enabled = True
        ventana_configuracion_colores.memoria_9.Enabled = True
        ventana_configuracion_colores.memoria_10.Enabled = True
        ' borrar and guardar start disabled here, and nothing in this handler turns them back on.
        ventana_configuracion_colores.borrar.Enabled = False
        ventana_configuracion_colores.guardar.Enabled = False

        ' One window serves both save and load. The two panels are switched so that only the save
        ' controls are visible.
        ventana_configuracion_colores.panel_guardar.Visible = True
        ventana_configuracion_colores.panel_cargar.Visible = False
        ventana_configuracion_colores.Show()

    End Sub

    ''' <summary>
    ''' Serves both the cargar_colores button and its menu item. It reads the same ten slot names as
    ''' guardar_colores, but it prepares the window for loading.
    ''' </summary>
    Private Sub cargar_colores_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cargar_colores.Click, CargarConfiguraciónDeColoresToolStripMenuItem.Click


        FileOpen(10, "color_configurations/color_configurations_information/1.txt", OpenMode.Input)
        ventana_configuracion_colores.texto_1.Text = Trim(LineInput(10))
        ' In load mode, an empty slot is both hidden and disabled, so only slots that hold a saved
        ' configuration can be picked. Slots with a name keep whatever Enabled state they already
        ' had.
        If ventana_configuracion_colores.texto_1.Text = "vacio" Then
            ventana_configuracion_colores.texto_1.Visible = False
            ventana_configuracion_colores.memoria_1.Enabled = False
        End If
        FileClose(10)
        FileOpen(10, "color_configurations/color_configurations_information/2.txt", OpenMode.Input)
        ventana_configuracion_colores.texto_2.Text = Trim(LineInput(10))
        If ventana_configuracion_colores.texto_2.Text = "vacio" Then
            ventana_configuracion_colores.texto_2.Visible = False
            ventana_configuracion_colores.memoria_2.Enabled = False
        End If
        FileClose(10)
        FileOpen(10, "color_configurations/color_configurations_information/3.txt", OpenMode.Input)
        ventana_configuracion_colores.texto_3.Text = Trim(LineInput(10))
        If ventana_configuracion_colores.texto_3.Text = "vacio" Then
            ventana_configuracion_colores.texto_3.Visible = False
            ventana_configuracion_colores.memoria_3.Enabled = False
        End If
        FileClose(10)
        FileOpen(10, "color_configurations/color_configurations_information/4.txt", OpenMode.Input)
        ventana_configuracion_colores.texto_4.Text = Trim(LineInput(10))
        If ventana_configuracion_colores.texto_4.Text = "vacio" Then
            ventana_configuracion_colores.texto_4.Visible = False
            ventana_configuracion_colores.memoria_4.Enabled = False
        End If
        FileClose(10)
        FileOpen(10, "color_configurations/color_configurations_information/5.txt", OpenMode.Input)
        ventana_configuracion_colores.texto_5.Text = Trim(LineInput(10))
        If ventana_configuracion_colores.texto_5.Text = "vacio" Then
            ventana_configuracion_colores.texto_5.Visible = False
            ventana_configuracion_colores.memoria_5.Enabled = False
        End If
        FileClose(10)
        FileOpen(10, "color_configurations/color_configurations_information/6.txt", OpenMode.Input)
        ventana_configuracion_colores.texto_6.Text = Trim(LineInput(10))
        If ventana_configuracion_colores.texto_6.Text = "vacio" Then
            ventana_configuracion_colores.texto_6.Visible = False
            ventana_configuracion_colores.memoria_6.Enabled = False
        End If
        FileClose(10)
        FileOpen(10, "color_configurations/color_configurations_information/7.txt", OpenMode.Input)
        ventana_configuracion_colores.texto_7.Text = Trim(LineInput(10))
        If ventana_configuracion_colores.texto_7.Text = "vacio" Then
            ventana_configuracion_colores.texto_7.Visible = False
            ventana_configuracion_colores.memoria_7.Enabled = False
        End If
        FileClose(10)
        FileOpen(10, "color_configurations/color_configurations_information/8.txt", OpenMode.Input)
        ventana_configuracion_colores.texto_8.Text = Trim(LineInput(10))
        If ventana_configuracion_colores.texto_8.Text = "vacio" Then
            ventana_configuracion_colores.texto_8.Visible = False
            ventana_configuracion_colores.memoria_8.Enabled = False
        End If
        FileClose(10)
        FileOpen(10, "color_configurations/color_configurations_information/9.txt", OpenMode.Input)
        ventana_configuracion_colores.texto_9.Text = Trim(LineInput(10))
        If ventana_configuracion_colores.texto_9.Text = "vacio" Then
            ventana_configuracion_colores.texto_9.Visible = False
            ventana_configuracion_colores.memoria_9.Enabled = False
        End If
        FileClose(10)
        FileOpen(10, "color_configurations/color_configurations_information/10.txt", OpenMode.Input)
        ventana_configuracion_colores.texto_10.Text = Trim(LineInput(10))
        If ventana_configuracion_colores.texto_10.Text = "vacio" Then
            ventana_configuracion_colores.texto_10.Visible = False
            ventana_configuracion_colores.memoria_10.Enabled = False
        End If
        FileClose(10)

        ' borrar and cargar start disabled when the window opens in load mode.
        ventana_configuracion_colores.borrar.Enabled = False
        ventana_configuracion_colores.cargar.Enabled = False

        ' This is the reverse of the save setup: the load panel is shown and the save panel is
        ' hidden.
        ventana_configuracion_colores.panel_guardar.Visible = False
        ventana_configuracion_colores.panel_cargar.Visible = True
        ventana_configuracion_colores.Show()

    End Sub

    Private Sub VerInstruccionesDeUsoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerInstruccionesDeUsoToolStripMenuItem.Click

        ' Opens Windows Explorer on the help_files folder. Like the other paths here, it is
        ' resolved against the current directory.
        Process.Start("explorer.exe", "help_files")

    End Sub

    Private Sub OpcionesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpcionesToolStripMenuItem.Click

    End Sub

    Private Sub PáginaWebDeBrinerelRubikToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PáginaWebDeBrinerelRubikToolStripMenuItem.Click

        ' Passes a web address string to Process.Start, which depends on the shell to open it.
        Process.Start("www.cubing-club.example")

    End Sub

    Private Sub MenuStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MenuStrip1.ItemClicked

    End Sub

    Private Sub LicenseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LicenseToolStripMenuItem.Click
        ' The licence window opens without blocking, so this window stays usable.
        ventana_licencia.Show()
    End Sub

    Private Sub VersionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VersionToolStripMenuItem.Click
        ' The version window also opens without blocking.
        ventana_version.Show()
    End Sub
End Class
