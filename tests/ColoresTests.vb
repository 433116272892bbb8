''' <summary>
''' Step 1: entering the colours, and saving, loading and deleting colour configurations.
''' </summary>
Public Class ColoresTests

    Private ReadOnly v As ventana_paso_1 = Programa.Forms.ventana_paso_1
    ''' <summary>
    ''' configuracion serves both saving and loading; each slot memoria_N goes with
    ''' color_configurations/configuration_N.txt for its 24 colours and
    ''' color_configurations_information/N.txt for its name.
    ''' </summary>
    Private ReadOnly configuracion As ventana_configuracion_colores = Programa.Forms.ventana_configuracion_colores

    <Fact>
    Public Sub UnaPegatinaYUnColorLaPintan()
        ' Clicking a sticker opens the colour panel and titles it with the sticker's name as
        ' U(row,column), here row 2 and column 1.
        v.Show()
        v.U21.PerformClick()
        Assert.True(v.colores.Visible)
        Assert.Equal("U(2,1)", v.ventanita.Text)
        ' A colour button paints the sticker with a display colour, Violet for purple, and keeps
        ' the colour's name in Tag; the tests compare that name, not the display colour, with the
        ' files.
        v.purple.PerformClick()
        Assert.Equal(Color.Violet, v.U21.BackColor)
        Assert.Equal("purple", v.U21.Tag)
        v.ocultar_colores.PerformClick()
        Assert.False(v.colores.Visible)
    End Sub

    <Fact>
    Public Sub AceptarEscribeLasCarasYVuelveALaPrincipal()
        Pintar("white red blue orange", "green green green green", "red red red red",
               "blue blue blue blue", "orange orange orange orange", "yellow black yellow purple")
        v.aceptar.PerformClick()
        ' Filas squeezes runs of spaces, so only the words and their rows are compared: U11 U12
        ' sit on one line and U21 U22 on the next, giving white red, then blue orange.
        Assert.Equal({"white red", "blue orange"}, Filas("faces/U.txt"))
        Assert.Equal({"yellow black", "yellow purple"}, Filas("faces/D.txt"))
        Assert.Equal({"green green", "green green"}, Filas("faces/F.txt"))
        Assert.True(Programa.Forms.ventana_principal.Visible)
        Assert.False(v.Visible)
    End Sub

    <Fact>
    Public Sub GuardarEscribeLaConfiguracionYSuNombre()
        Pintar("white white white black", "green green green green", "red red red red",
               "blue blue blue blue", "orange orange orange orange", "yellow yellow yellow yellow")
        v.GuardarConfiguraciónDeColoresToolStripMenuItem.PerformClick()
        Assert.True(configuracion.Visible)
        Assert.True(configuracion.panel_guardar.Visible)
        Guardar(configuracion.memoria_3, "  mine ")
        ' Blank lines and surrounding spaces are dropped, leaving one colour per sticker in
        ' Pegatinas order: 24 lines, U11 first and D22 last.
        Dim lineas = File.ReadAllLines("color_configurations/configuration_3.txt").Select(Function(l) l.Trim()).Where(Function(l) l <> "")
        Assert.Equal(24, lineas.Count())
        Assert.Equal({"white", "white", "white", "black", "green"}, lineas.Take(5))
        Assert.Equal("yellow", lineas.Last())
        Assert.Equal("mine", File.ReadAllText("color_configurations/color_configurations_information/3.txt").Trim())
        ' Right after saving, the slot's label still shows the name as typed, spaces included;
        ' reopening the window through guardar_colores shows it as read back from the name file,
        ' trimmed.
        Assert.Equal("  mine ", configuracion.texto_3.Text)
        v.guardar_colores.PerformClick()
        Assert.Equal("mine", configuracion.texto_3.Text)
        Assert.True(configuracion.texto_3.Visible)
    End Sub

    <Fact>
    Public Sub CargarDevuelveLosColoresGuardados()
        Pintar("white white white white", "green green green green", "red red red red",
               "blue blue blue blue", "orange orange orange orange", "yellow yellow yellow black")
        v.guardar_colores.PerformClick()
        Guardar(configuracion.memoria_4, "four")
        ' Writing vacio to slot 5's name file marks the slot empty, which the load panel shows by
        ' hiding its label and disabling its button.
        File.WriteAllText("color_configurations/color_configurations_information/5.txt", "vacio")
        ' With every sticker red, any other colour checked afterwards can only have come from the
        ' loaded file.
        Pintar("red red red red", "red red red red", "red red red red",
               "red red red red", "red red red red", "red red red red")
        v.CargarConfiguraciónDeColoresToolStripMenuItem.PerformClick()
        Assert.True(configuracion.panel_cargar.Visible)
        Assert.False(configuracion.texto_5.Visible)
        Assert.False(configuracion.memoria_5.Enabled)
        configuracion.memoria_4.PerformClick()
        configuracion.cargar.PerformClick()
        ' D22 is the one black sticker, so it checks the last line of the file; F11 checks that
        ' green is shown as LimeGreen.
        Assert.Equal("black", v.D22.Tag)
        Assert.Equal(Color.Black, v.D22.BackColor)
        Assert.Equal(Color.LimeGreen, v.F11.BackColor)
        Assert.Equal({"white", "white", "white", "white", "green"}, Pegatinas().Take(5).Select(Function(b) CStr(b.Tag)))
    End Sub

    <Fact>
    Public Sub BorrarVaciaLaRanura()
        Pintar("white white white white", "green green green green", "red red red red",
               "blue blue blue blue", "orange orange orange orange", "yellow yellow yellow yellow")
        v.guardar_colores.PerformClick()
        Guardar(configuracion.memoria_6, "six")
        v.cargar_colores.PerformClick()
        configuracion.memoria_6.PerformClick()
        configuracion.borrar.PerformClick()
        ' Deleting writes vacio back to the name file, the same mark the loading test writes by
        ' hand for slot 5.
        Assert.Equal("vacio", File.ReadAllText("color_configurations/color_configurations_information/6.txt").Trim())
        Assert.False(configuracion.texto_6.Visible)
        Assert.False(configuracion.memoria_6.Enabled)
    End Sub

    <Fact>
    Public Sub VolverMuestraLaVentanaQueNombra()
        v.Show()
        v.guardar_colores.PerformClick()
        ' The back items go where they say: from the configuration window to colour entry, or to
        ' the main window, which also hides colour entry.
        configuracion.VolverAIntroducciónDeColoresToolStripMenuItem.PerformClick()
        Assert.True(v.Visible)
        Assert.False(configuracion.Visible)
        v.cargar_colores.PerformClick()
        configuracion.VolverAlMenúPrincipalToolStripMenuItem.PerformClick()
        Assert.True(Programa.Forms.ventana_principal.Visible)
        Assert.False(v.Visible)
        Assert.False(configuracion.Visible)
        v.Show()
        v.VolverAlMenúPrincipalToolStripMenuItem.PerformClick()
        Assert.True(Programa.Forms.ventana_principal.Visible)
        Assert.False(v.Visible)
    End Sub

    Private Sub Guardar(memoria As Button, nombre As String)
        ' The slot is clicked first so that it is the one the shared memoria fields hold when
        ' guardar writes the files.
        memoria.PerformClick()
        configuracion.texto_nombre.Text = nombre
        configuracion.guardar.PerformClick()
    End Sub

    ' The lines of a file, each with its words joined by one space.
    Private Function Filas(fichero As String) As String()
        Return File.ReadAllLines(fichero).Select(Function(l) String.Join(" ", l.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))).ToArray()
    End Function

End Class
