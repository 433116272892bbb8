' Stand-in for the external solver program that Step 2 ("Solve the cube") runs; it is not that
' program. It reads the colours that the colour entry window wrote to faces/*.txt, checks that
' they form a real 2x2x2 cube and solves it layer by layer with the moves U, R and F. Any error
' goes to program_files/errors.txt; the moves go to results/movements_step_0.txt to
' movements_step_3.txt, one per line, and all of them to results/movements.txt.
Module solver

    Const CARAS As String = "UFRBLD"

    ' Per sticker, numbered face * 4 + (row - 1) * 2 + column - 1 in the order of CARAS (the order
    ' of the colours in each faces file): where its corner piece sits and where its face looks, as
    ' (x, y, z) with x from L to R, y from D to U and z from B to F.
    Private posicion(23)(), normal(23)() As Integer
    ' The three stickers of each corner piece: its U or D sticker first, then the others clockwise.
    Private esquinas As New List(Of Integer())
    ' Where a clockwise quarter turn of U, R or F takes each sticker.
    Private giros As New Dictionary(Of Char, Integer())
    ' Where each move or sequence of moves that has been applied takes each sticker.
    Private destinos As New Dictionary(Of String, Integer())

    Private ReadOnly GIROS_SIMPLES As String() = {"U", "U'", "U2", "R", "R'", "R2", "F", "F'", "F2"}

    Sub Main()
        Modelo()
        Dim colores(23) As String
        Dim caraDe As Dictionary(Of String, Char) = Nothing
        Dim fallo As String = Leer(colores)
        If fallo Is Nothing Then fallo = Comprobar(colores, caraDe)
        If fallo IsNot Nothing Then
            File.WriteAllText("program_files/errors.txt", fallo)
            Return
        End If
        File.WriteAllText("program_files/errors.txt", "")

        ' Each sticker is written as the face whose colour it has, so the solved cube is
        ' UUUUFFFFRRRRBBBBLLLLDDDD.
        Dim cubo As String = New String(colores.Select(Function(c) caraDe(c)).ToArray())
        Dim capaD As Func(Of String, Boolean) =
            Function(s) Enumerable.Range(0, 24).All(Function(i) posicion(i)(1) = 1 OrElse s(i) = CARAS(i \ 4))
        Dim pasos As New List(Of List(Of String))

        ' Step 0: the D face of one colour.
        pasos.Add(Buscar(cubo, GIROS_SIMPLES,
                         Function(s) New String(s.Select(Function(c) If(c = "D"c, c, "."c)).ToArray()),
                         Function(s) s.Substring(20) = "DDDD"))
        cubo = Aplicar(cubo, pasos(0))
        ' Step 1: the first layer, seen through the corners that have a D sticker.
        pasos.Add(Buscar(cubo, GIROS_SIMPLES, AddressOf PiezasDeD, capaD))
        cubo = Aplicar(cubo, pasos(1))
        ' Step 2: the U face of one colour, with sequences that keep the first layer.
        pasos.Add(Buscar(cubo, {"U", "U'", "U2", "R U R' U R U2 R'", "R U2 R' U' R U' R'"},
                         Function(s) s, Function(s) capaD(s) AndAlso s.Substring(0, 4) = "UUUU"))
        cubo = Aplicar(cubo, pasos(2))
        ' Step 3: the last layer's corners in place, with sequences that keep both faces.
        pasos.Add(Buscar(cubo, {"U", "U'", "U2", "R U R' U' R' F R2 U' R' U' R U R' F'", "F R U' R' U' R U R' F' R U R' U' R' F R F'"},
                         Function(s) s, Function(s) s = "UUUUFFFFRRRRBBBBLLLLDDDD"))

        For paso = 0 To 3
            File.WriteAllLines("results/movements_step_" & paso & ".txt", pasos(paso))
        Next
        File.WriteAllLines("results/movements.txt", pasos.SelectMany(Function(p) p))
    End Sub

    ''' <summary>
    ''' Builds the stickers' places, the corners and the quarter turns from the net of the colour
    ''' entry window: U above F; L, F, R, B from left to right; D below F.
    ''' </summary>
    Private Sub Modelo()
        Dim normales As Integer()() = {New Integer() {0, 1, 0}, New Integer() {0, 0, 1}, New Integer() {1, 0, 0},
                                       New Integer() {0, 0, -1}, New Integer() {-1, 0, 0}, New Integer() {0, -1, 0}}
        For i = 0 To 23
            Dim a = (i Mod 2) * 2 - 1
            Dim b = 1 - ((i \ 2) Mod 2) * 2
            Select Case CARAS(i \ 4)
                Case "U"c : posicion(i) = {a, 1, -b}
                Case "F"c : posicion(i) = {a, b, 1}
                Case "R"c : posicion(i) = {1, b, -a}
                Case "B"c : posicion(i) = {-a, b, -1}
                Case "L"c : posicion(i) = {-1, b, a}
                Case Else : posicion(i) = {a, -1, b}
            End Select
            normal(i) = normales(i \ 4)
        Next
        For Each cara In "URF"
            Dim eje = normales(CARAS.IndexOf(cara))
            Dim destino(23) As Integer
            For i = 0 To 23
                destino(i) = i
                If Punto(posicion(i), eje) = 1 Then
                    Dim p = Girar(posicion(i), eje), n = Girar(normal(i), eje)
                    destino(i) = Enumerable.Range(0, 24).First(Function(k) posicion(k).SequenceEqual(p) AndAlso normal(k).SequenceEqual(n))
                End If
            Next
            giros(cara) = destino
        Next
        For Each i In Enumerable.Range(0, 24).Where(Function(k) normal(k)(1) <> 0)
            Dim otros = Enumerable.Range(0, 24).Where(Function(k) k <> i AndAlso posicion(k).SequenceEqual(posicion(i))).ToArray()
            If Punto(normal(i), Cruz(normal(otros(0)), normal(otros(1)))) > 0 Then Array.Reverse(otros)
            esquinas.Add({i, otros(0), otros(1)})
        Next
    End Sub

    Private Function Punto(u As Integer(), v As Integer()) As Integer
        Return u(0) * v(0) + u(1) * v(1) + u(2) * v(2)
    End Function

    Private Function Cruz(u As Integer(), v As Integer()) As Integer()
        Return {u(1) * v(2) - u(2) * v(1), u(2) * v(0) - u(0) * v(2), u(0) * v(1) - u(1) * v(0)}
    End Function

    ' A clockwise quarter turn about the axis eje, seen from the end that eje points to.
    Private Function Girar(v As Integer(), eje As Integer()) As Integer()
        Dim c = Cruz(eje, v), d = Punto(eje, v)
        Return {eje(0) * d - c(0), eje(1) * d - c(1), eje(2) * d - c(2)}
    End Function

    Private Function Leer(colores As String()) As String
        For f = 0 To 5
            Dim fichero = "faces/" & CARAS(f) & ".txt"
            If Not File.Exists(fichero) Then Return "The colours have not been entered: " & fichero & " is missing."
            Dim cara = File.ReadAllText(fichero).Split(New Char() {}, StringSplitOptions.RemoveEmptyEntries)
            If cara.Length <> 4 Then Return "Not every sticker of face " & CARAS(f) & " has a colour."
            Array.Copy(cara, 0, colores, f * 4, 4)
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Checks that the colours form a real cube that can be solved, and finds the face that each
    ''' colour belongs to. Returns what is wrong, or Nothing.
    ''' </summary>
    Private Function Comprobar(colores As String(), ByRef caraDe As Dictionary(Of String, Char)) As String
        Dim cuenta = colores.GroupBy(Function(c) c).ToList()
        If cuenta.Count <> 6 OrElse cuenta.Any(Function(g) g.Count() <> 4) Then
            Return "The cube needs six colours, each on four stickers, but it has " &
                String.Join(", ", cuenta.Select(Function(g) g.Key & " on " & g.Count())) & "."
        End If
        ' U, R and F leave the D-B-L corner in place, so its colours are those of D, B and L.
        Dim fija = esquinas.First(Function(e) posicion(e(0)).SequenceEqual({-1, -1, -1}))
        Dim deFija = fija.Select(Function(i) colores(i)).ToArray()
        If deFija.Distinct().Count() < 3 Then Return EsquinaMala(colores, fija)
        Dim otros = cuenta.Select(Function(g) g.Key).Except(deFija).ToArray()
        Dim fallo As String = Nothing, peor = Integer.MaxValue
        For Each orden In {"012", "021", "102", "120", "201", "210"}
            Dim prueba As New Dictionary(Of String, Char)
            For k = 0 To 2
                prueba(deFija(k)) = CARAS(fija(k) \ 4)
                prueba(otros(AscW(orden(k)) - AscW("0"c))) = "UFR"(k)
            Next
            Dim malas As Integer
            Dim mensaje = Piezas(colores, prueba, malas)
            If mensaje Is Nothing Then
                caraDe = prueba
                Return Nothing
            End If
            If malas < peor Then fallo = mensaje : peor = malas
        Next
        Return fallo
    End Function

    ''' <summary>
    ''' Matches each corner to a corner of the solved cube whose faces have the colours of caraDe.
    ''' malas counts the corners that match none or one already taken.
    ''' </summary>
    Private Function Piezas(colores As String(), caraDe As Dictionary(Of String, Char), ByRef malas As Integer) As String
        Dim fallo As String = Nothing
        Dim dondeEsta As New Dictionary(Of Integer, Integer())
        Dim giro = 0
        malas = 0
        For Each esquina In esquinas
            Dim leidas = esquina.Select(Function(i) caraDe(colores(i))).ToArray()
            Dim casa As Integer() = Nothing
            For Each e In esquinas
                For t = 0 To 2
                    If leidas(t) = CARAS(e(0) \ 4) AndAlso leidas((t + 1) Mod 3) = CARAS(e(1) \ 4) AndAlso
                        leidas((t + 2) Mod 3) = CARAS(e(2) \ 4) Then casa = e : giro += t
                Next
            Next
            If casa Is Nothing Then
                malas += 1
                If fallo Is Nothing Then fallo = EsquinaMala(colores, esquina)
            ElseIf dondeEsta.ContainsKey(casa(0)) Then
                malas += 1
                If fallo Is Nothing Then fallo = "The corners " & Nombres(dondeEsta(casa(0))) & " and " & Nombres(esquina) &
                    " are the same corner; no corner can be on the cube twice."
            Else
                dondeEsta(casa(0)) = esquina
            End If
        Next
        If fallo Is Nothing AndAlso giro Mod 3 <> 0 Then
            fallo = "The corners' twists don't add up: a corner has been twisted in place, so the cube can't be solved."
        End If
        Return fallo
    End Function

    Private Function EsquinaMala(colores As String(), esquina As Integer()) As String
        Return "The colours of the corner " & Nombres(esquina) & " (" & String.Join(", ", esquina.Select(Function(i) colores(i))) &
            ") don't belong together on a real cube."
    End Function

    ' The stickers' names as the colour entry window labels them, such as U(2,2).
    Private Function Nombres(esquina As Integer()) As String
        Return String.Join(" ", esquina.Select(Function(i) CARAS(i \ 4) & "(" & ((i Mod 4) \ 2 + 1) & "," & (i Mod 2 + 1) & ")"))
    End Function

    ' Keeps the stickers of the corners that have a D sticker.
    Private Function PiezasDeD(cubo As String) As String
        Dim vista = New String("."c, 24).ToCharArray()
        For Each esquina In esquinas
            If cubo(esquina(0)) = "D"c OrElse cubo(esquina(1)) = "D"c OrElse cubo(esquina(2)) = "D"c Then
                For Each i In esquina : vista(i) = cubo(i) : Next
            End If
        Next
        Return New String(vista)
    End Function

    ''' <summary>
    ''' Breadth-first search from cubo, through the given sequences of moves, for the fewest
    ''' sequences that make hecho true. Cubes with the same clave count as one.
    ''' </summary>
    Private Function Buscar(cubo As String, secuencias As String(), clave As Func(Of String, String), hecho As Func(Of String, Boolean)) As List(Of String)
        Dim vistos As New HashSet(Of String) From {clave(cubo)}
        Dim cola As New Queue(Of Tuple(Of String, List(Of String)))
        cola.Enqueue(Tuple.Create(cubo, New List(Of String)))
        Do
            Dim actual = cola.Dequeue()
            If hecho(actual.Item1) Then Return Juntar(actual.Item2)
            For Each secuencia In secuencias
                Dim siguiente = Aplicar(actual.Item1, {secuencia})
                If vistos.Add(clave(siguiente)) Then cola.Enqueue(Tuple.Create(siguiente, actual.Item2.Concat(secuencia.Split(" "c)).ToList()))
            Next
        Loop
    End Function

    Private Function Aplicar(cubo As String, movimientos As IEnumerable(Of String)) As String
        For Each m In movimientos
            If Not destinos.ContainsKey(m) Then destinos(m) = Enumerable.Range(0, 24).Select(Function(i) Destino(i, m)).ToArray()
            Dim d = destinos(m)
            Dim c(23) As Char
            For i = 0 To 23 : c(d(i)) = cubo(i) : Next
            cubo = New String(c)
        Next
        Return cubo
    End Function

    ' Where the moves of secuencia take sticker i.
    Private Function Destino(i As Integer, secuencia As String) As Integer
        For Each m In secuencia.Split(" "c)
            For vez = 1 To Cuartos(m) : i = giros(m(0))(i) : Next
        Next
        Return i
    End Function

    Private Function Cuartos(movimiento As String) As Integer
        Return If(movimiento.Length = 1, 1, If(movimiento(1) = "2"c, 2, 3))
    End Function

    ' Joins the turns of one face that follow each other, so that R' R goes and U U' U2 is U'.
    Private Function Juntar(movimientos As List(Of String)) As List(Of String)
        Dim juntos As New List(Of String)
        For Each m In movimientos
            Dim cuartosDeCara = Cuartos(m)
            If juntos.Count > 0 AndAlso juntos.Last()(0) = m(0) Then
                cuartosDeCara += Cuartos(juntos.Last())
                juntos.RemoveAt(juntos.Count - 1)
            End If
            If cuartosDeCara Mod 4 <> 0 Then juntos.Add(m(0) & {"", "", "2", "'"}(cuartosDeCara Mod 4))
        Next
        Return juntos
    End Function

End Module
