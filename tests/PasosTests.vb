''' <summary>
''' Step 2, which runs the solver program on the colours entered, and Step 3, which shows its moves.
''' </summary>
Public Class PasosTests

    Private ReadOnly principal As ventana_principal = Programa.Forms.ventana_principal

    <Fact>
    Public Sub Paso2ResuelveUnCuboMezclado()
        Programa.Forms.ventana_errores.Hide()
        ' With the totals file deleted first, the file read below can only have come from this
        ' run.
        File.Delete("results/movements.txt")
        ' A solved cube after L D' B R U2 F' L2 D R'.
        Pintar("red yellow orange white", "yellow blue red green", "orange red orange yellow",
               "green white red green", "green blue yellow blue", "white white orange blue")
        ' aceptar writes the faces files that the solver reads.
        Programa.Forms.ventana_paso_1.aceptar.PerformClick()
        principal.paso_2.PerformClick()
        Assert.False(Programa.Forms.ventana_errores.Visible)
        Assert.Equal("", File.ReadAllText("program_files/errors.txt"))
        Dim movimientos = File.ReadAllLines("results/movements.txt")
        Assert.NotEmpty(movimientos)
        ' The totals must equal the four step files read in order 0 to 3 and joined, since the
        ' solver writes both from the same lists.
        Assert.Equal(movimientos, Enumerable.Range(0, 4).SelectMany(Function(paso) File.ReadAllLines("results/movements_step_" & paso & ".txt")))
    End Sub

    <Fact>
    Public Sub Paso2EsperaAlSolverAunqueTardeMasDeMedioSegundo()
        Programa.Forms.ventana_errores.Hide()
        ' The solver empties errors.txt when the cube is good, so this stale text would reach the
        ' error window if step 2 read the file before the solver had finished.
        File.WriteAllText("program_files/errors.txt", "An error of an earlier run")
        File.Move("Brinerel_Solver_2x2x2_LBL.exe", "solver_lento.exe")
        Try
            ' The solver's place is taken by a shell script that waits one second and then runs
            ' the real solver under mono, so step 2 must wait longer than that.
            File.WriteAllText("Brinerel_Solver_2x2x2_LBL.exe", "#!/bin/sh" & vbLf & "sleep 1" & vbLf & "exec mono solver_lento.exe" & vbLf)
            Process.Start("chmod", "+x Brinerel_Solver_2x2x2_LBL.exe").WaitForExit()
            Pintar("white white white white", "green green green green", "red red red red",
                   "blue blue blue blue", "orange orange orange orange", "yellow yellow yellow yellow")
            Programa.Forms.ventana_paso_1.aceptar.PerformClick()
            principal.paso_2.PerformClick()
            Assert.False(Programa.Forms.ventana_errores.Visible)
        Finally
            ' Whatever the assertion does, the real solver is put back so later tests run it.
            File.Delete("Brinerel_Solver_2x2x2_LBL.exe")
            File.Move("solver_lento.exe", "Brinerel_Solver_2x2x2_LBL.exe")
        End Try
    End Sub

    <Fact>
    Public Sub Paso2MuestraLosErroresDeUnCuboMalPintado()
        ' U11 is green, so green has 5 stickers and white 3; the count check fails first and
        ' reports green on 5, white on 3 and the others on 4.
        Pintar("green white white white", "green green green green", "red red red red",
               "blue blue blue blue", "orange orange orange orange", "yellow yellow yellow yellow")
        Programa.Forms.ventana_paso_1.aceptar.PerformClick()
        principal.paso_2.PerformClick()
        Assert.True(Programa.Forms.ventana_errores.Visible)
        Assert.Contains("green on 5", Programa.Forms.ventana_errores.texto_errores.Text)
    End Sub

    <Fact>
    Public Sub Paso3MuestraLosMovimientosYLosDeCadaPaso()
        For paso = 0 To 3
            ' Each step file gets its own marker, R0 to R3, so the step 2 box can be told apart
            ' from the other steps and from the totals.
            File.WriteAllText("results/movements_step_" & paso & ".txt", "R" & paso)
        Next
        File.WriteAllText("results/movements.txt", "R0 R1 R2 R3")
        principal.Show()
        principal.paso_3.PerformClick()
        Dim v = Programa.Forms.ventana_paso_3
        Assert.True(v.Visible)
        Assert.False(principal.Visible)
        Assert.Equal("R0 R1 R2 R3", v.texto_movimientos_totales.Text)
        Assert.Equal("R2", v.texto_movimientos_paso_2.Text)
        Assert.False(v.panel_movimientos_pasos.Visible)
        v.mostrar_movimientos_pasos.PerformClick()
        Assert.True(v.panel_movimientos_pasos.Visible)
        v.ocultar_movimientos_pasos.PerformClick()
        Assert.False(v.panel_movimientos_pasos.Visible)
        v.Button1.PerformClick()
        Assert.True(principal.Visible)
        Assert.False(v.Visible)
    End Sub

End Class
