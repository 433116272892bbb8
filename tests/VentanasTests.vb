''' <summary>
''' The start and the windows that the main window opens.
''' </summary>
Public Class VentanasTests

    <Fact>
    Public Sub ElProgramaArrancaConLaVentanaPrincipal()
        ' The built program runs as its own process; if it is still running after three seconds it
        ' did not end at its start, and it is killed either way.
        Dim proceso = Process.Start(New ProcessStartInfo("mono", "2x2x2LBLFortranSolverGUI.exe") With {.UseShellExecute = False})
        Try
            Assert.False(proceso.WaitForExit(3000), "the program ended at its start")
        Finally
            If Not proceso.HasExited Then proceso.Kill()
        End Try
        Dim principal = Programa.Forms.ventana_principal
        ' Only the text before the first carriage return is compared, so each button's further
        ' lines can say anything.
        Assert.Equal({"Step 1:", "Step 2:", "Step 3:"}, {principal.paso_1, principal.paso_2, principal.paso_3}.Select(Function(b) b.Text.Split(ChrW(13))(0)))
        Assert.Equal({"File", "About"}, principal.MenuStrip1.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text))
    End Sub

    <Fact>
    Public Sub Paso1MuestraLaEntradaDeColoresYOcultaLaPrincipal()
        Programa.Forms.ventana_principal.Show()
        Programa.Forms.ventana_principal.paso_1.PerformClick()
        Assert.True(Programa.Forms.ventana_paso_1.Visible)
        Assert.False(Programa.Forms.ventana_principal.Visible)
    End Sub

    <Fact>
    Public Sub AcercaDeLicenciaAbreLaLicencia()
        Programa.Forms.ventana_principal.LicenseToolStripMenuItem.PerformClick()
        Assert.True(Programa.Forms.ventana_licencia.Visible)
    End Sub

    <Fact>
    Public Sub AcercaDeVersionMuestraLaVersion()
        Programa.Forms.ventana_principal.VersionToolStripMenuItem.PerformClick()
        Assert.True(Programa.Forms.ventana_version.Visible)
        ' The version window builds its text from the assembly's title and version, so the number
        ' must appear in it.
        Assert.Contains(GetType(ventana_principal).Assembly.GetName().Version.ToString(), Programa.Forms.ventana_version.texto_version.Text)
    End Sub

    <Fact>
    Public Sub AcercaDeManualAbreLaCarpetaDeAyuda()
        ' Passes when the click throws nothing; what the file browser shows is not checked.
        Assert.Null(Record.Exception(Sub() Programa.Forms.ventana_paso_3.VerInstruccionesDeUsoToolStripMenuItem.PerformClick()))
    End Sub

End Class
