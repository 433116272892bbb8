''' <summary>
''' Enters colours on the colour entry window as a user does: a sticker, then a colour.
''' </summary>
Module Cubo

    ' The 24 stickers in the order of the faces files and the configuration files.
    Function Pegatinas() As Button()
        Dim v = Programa.Forms.ventana_paso_1
        Return {v.U11, v.U12, v.U21, v.U22, v.F11, v.F12, v.F21, v.F22, v.R11, v.R12, v.R21, v.R22,
                v.B11, v.B12, v.B21, v.B22, v.L11, v.L12, v.L21, v.L22, v.D11, v.D12, v.D21, v.D22}
    End Function

    ' colores: six faces in the order U, F, R, B, L, D, each four colour names x11 x12 x21 x22.
    Sub Pintar(ParamArray colores As String())
        Dim v = Programa.Forms.ventana_paso_1
        Dim nombres = String.Join(" ", colores).Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
        v.Show()
        For i = 0 To 23
            Pegatinas()(i).PerformClick()
            CType(v.colores.Controls(nombres(i)), Button).PerformClick()
        Next
    End Sub

End Module
