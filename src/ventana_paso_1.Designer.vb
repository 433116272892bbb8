<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ventana_paso_1
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ventana_paso_1))
        Me.U11 = New System.Windows.Forms.Button()
        Me.U = New System.Windows.Forms.Panel()
        Me.U22 = New System.Windows.Forms.Button()
        Me.U21 = New System.Windows.Forms.Button()
        Me.U12 = New System.Windows.Forms.Button()
        Me.L = New System.Windows.Forms.Panel()
        Me.L22 = New System.Windows.Forms.Button()
        Me.L21 = New System.Windows.Forms.Button()
        Me.L11 = New System.Windows.Forms.Button()
        Me.L12 = New System.Windows.Forms.Button()
        Me.D = New System.Windows.Forms.Panel()
        Me.D22 = New System.Windows.Forms.Button()
        Me.D21 = New System.Windows.Forms.Button()
        Me.D12 = New System.Windows.Forms.Button()
        Me.D11 = New System.Windows.Forms.Button()
        Me.F = New System.Windows.Forms.Panel()
        Me.F22 = New System.Windows.Forms.Button()
        Me.F21 = New System.Windows.Forms.Button()
        Me.F11 = New System.Windows.Forms.Button()
        Me.F12 = New System.Windows.Forms.Button()
        Me.R = New System.Windows.Forms.Panel()
        Me.R22 = New System.Windows.Forms.Button()
        Me.R21 = New System.Windows.Forms.Button()
        Me.R12 = New System.Windows.Forms.Button()
        Me.R11 = New System.Windows.Forms.Button()
        Me.B = New System.Windows.Forms.Panel()
        Me.B22 = New System.Windows.Forms.Button()
        Me.B21 = New System.Windows.Forms.Button()
        Me.B11 = New System.Windows.Forms.Button()
        Me.B12 = New System.Windows.Forms.Button()
        Me.colores = New System.Windows.Forms.Panel()
        Me.black = New System.Windows.Forms.Button()
        Me.green = New System.Windows.Forms.Button()
        Me.ocultar_colores = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.purple = New System.Windows.Forms.Button()
        Me.yellow = New System.Windows.Forms.Button()
        Me.blue = New System.Windows.Forms.Button()
        Me.orange = New System.Windows.Forms.Button()
        Me.white = New System.Windows.Forms.Button()
        Me.red = New System.Windows.Forms.Button()
        Me.ventanita = New System.Windows.Forms.TextBox()
        Me.aceptar = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MenúToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GuardarConfiguraciónDeColoresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CargarConfiguraciónDeColoresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.VolverAlMenúPrincipalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpcionesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PáginaWebDeBrinerelRubikToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VerInstruccionesDeUsoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LicenseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.guardar_colores = New System.Windows.Forms.Button()
        Me.cargar_colores = New System.Windows.Forms.Button()
        Me.VersionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.U.SuspendLayout()
        Me.L.SuspendLayout()
        Me.D.SuspendLayout()
        Me.F.SuspendLayout()
        Me.R.SuspendLayout()
        Me.B.SuspendLayout()
        Me.colores.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'U11
        '
        Me.U11.Location = New System.Drawing.Point(6, 6)
        Me.U11.Name = "U11"
        Me.U11.Size = New System.Drawing.Size(90, 90)
        Me.U11.TabIndex = 0
        Me.U11.Text = "U(1,1)"
        Me.U11.UseVisualStyleBackColor = True
        '
        'U
        '
        Me.U.BackColor = System.Drawing.Color.Black
        Me.U.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.U.Controls.Add(Me.U22)
        Me.U.Controls.Add(Me.U11)
        Me.U.Controls.Add(Me.U21)
        Me.U.Controls.Add(Me.U12)
        Me.U.Location = New System.Drawing.Point(249, 36)
        Me.U.Name = "U"
        Me.U.Size = New System.Drawing.Size(200, 200)
        Me.U.TabIndex = 1
        '
        'U22
        '
        Me.U22.Location = New System.Drawing.Point(102, 102)
        Me.U22.Name = "U22"
        Me.U22.Size = New System.Drawing.Size(90, 90)
        Me.U22.TabIndex = 7
        Me.U22.Text = "U(2,2)"
        Me.U22.UseVisualStyleBackColor = True
        '
        'U21
        '
        Me.U21.Location = New System.Drawing.Point(6, 102)
        Me.U21.Name = "U21"
        Me.U21.Size = New System.Drawing.Size(90, 90)
        Me.U21.TabIndex = 6
        Me.U21.Text = "U(2,1)"
        Me.U21.UseVisualStyleBackColor = True
        '
        'U12
        '
        Me.U12.Location = New System.Drawing.Point(102, 6)
        Me.U12.Name = "U12"
        Me.U12.Size = New System.Drawing.Size(90, 90)
        Me.U12.TabIndex = 5
        Me.U12.Text = "U(1,2)"
        Me.U12.UseVisualStyleBackColor = True
        '
        'L
        '
        Me.L.BackColor = System.Drawing.Color.Black
        Me.L.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L.Controls.Add(Me.L22)
        Me.L.Controls.Add(Me.L21)
        Me.L.Controls.Add(Me.L11)
        Me.L.Controls.Add(Me.L12)
        Me.L.Location = New System.Drawing.Point(43, 242)
        Me.L.Name = "L"
        Me.L.Size = New System.Drawing.Size(200, 200)
        Me.L.TabIndex = 2
        '
        'L22
        '
        Me.L22.Location = New System.Drawing.Point(102, 102)
        Me.L22.Name = "L22"
        Me.L22.Size = New System.Drawing.Size(90, 90)
        Me.L22.TabIndex = 7
        Me.L22.Text = "L(2,2)"
        Me.L22.UseVisualStyleBackColor = True
        '
        'L21
        '
        Me.L21.Location = New System.Drawing.Point(6, 102)
        Me.L21.Name = "L21"
        Me.L21.Size = New System.Drawing.Size(90, 90)
        Me.L21.TabIndex = 6
        Me.L21.Text = "L(2,1)"
        Me.L21.UseVisualStyleBackColor = True
        '
        'L11
        '
        Me.L11.Location = New System.Drawing.Point(6, 6)
        Me.L11.Name = "L11"
        Me.L11.Size = New System.Drawing.Size(90, 90)
        Me.L11.TabIndex = 0
        Me.L11.Text = "L(1,1)"
        Me.L11.UseVisualStyleBackColor = True
        '
        'L12
        '
        Me.L12.Location = New System.Drawing.Point(102, 6)
        Me.L12.Name = "L12"
        Me.L12.Size = New System.Drawing.Size(90, 90)
        Me.L12.TabIndex = 5
        Me.L12.Text = "L(1,2)"
        Me.L12.UseVisualStyleBackColor = True
        '
        'D
        '
        Me.D.BackColor = System.Drawing.Color.Black
        Me.D.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.D.Controls.Add(Me.D22)
        Me.D.Controls.Add(Me.D21)
        Me.D.Controls.Add(Me.D12)
        Me.D.Controls.Add(Me.D11)
        Me.D.Location = New System.Drawing.Point(249, 448)
        Me.D.Name = "D"
        Me.D.Size = New System.Drawing.Size(200, 200)
        Me.D.TabIndex = 3
        '
        'D22
        '
        Me.D22.Location = New System.Drawing.Point(102, 102)
        Me.D22.Name = "D22"
        Me.D22.Size = New System.Drawing.Size(90, 90)
        Me.D22.TabIndex = 7
        Me.D22.Text = "D(2,2)"
        Me.D22.UseVisualStyleBackColor = True
        '
        'D21
        '
        Me.D21.Location = New System.Drawing.Point(6, 102)
        Me.D21.Name = "D21"
        Me.D21.Size = New System.Drawing.Size(90, 90)
        Me.D21.TabIndex = 6
        Me.D21.Text = "D(2,1)"
        Me.D21.UseVisualStyleBackColor = True
        '
        'D12
        '
        Me.D12.Location = New System.Drawing.Point(102, 6)
        Me.D12.Name = "D12"
        Me.D12.Size = New System.Drawing.Size(90, 90)
        Me.D12.TabIndex = 5
        Me.D12.Text = "D(1,2)"
        Me.D12.UseVisualStyleBackColor = True
        '
        'D11
        '
        Me.D11.Location = New System.Drawing.Point(6, 6)
        Me.D11.Name = "D11"
        Me.D11.Size = New System.Drawing.Size(90, 90)
        Me.D11.TabIndex = 0
        Me.D11.Text = "D(1,1)"
        Me.D11.UseVisualStyleBackColor = True
        '
        'F
        '
        Me.F.BackColor = System.Drawing.Color.Black
        Me.F.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F.Controls.Add(Me.F22)
        Me.F.Controls.Add(Me.F21)
        Me.F.Controls.Add(Me.F11)
        Me.F.Controls.Add(Me.F12)
        Me.F.Location = New System.Drawing.Point(249, 242)
        Me.F.Name = "F"
        Me.F.Size = New System.Drawing.Size(200, 200)
        Me.F.TabIndex = 4
        '
        'F22
        '
        Me.F22.Location = New System.Drawing.Point(102, 102)
        Me.F22.Name = "F22"
        Me.F22.Size = New System.Drawing.Size(90, 90)
        Me.F22.TabIndex = 7
        Me.F22.Text = "F(2,2)"
        Me.F22.UseVisualStyleBackColor = True
        '
        'F21
        '
        Me.F21.Location = New System.Drawing.Point(6, 102)
        Me.F21.Name = "F21"
        Me.F21.Size = New System.Drawing.Size(90, 90)
        Me.F21.TabIndex = 6
        Me.F21.Text = "F(2,1)"
        Me.F21.UseVisualStyleBackColor = True
        '
        'F11
        '
        Me.F11.Location = New System.Drawing.Point(6, 6)
        Me.F11.Name = "F11"
        Me.F11.Size = New System.Drawing.Size(90, 90)
        Me.F11.TabIndex = 0
        Me.F11.Text = "F(1,1)"
        Me.F11.UseVisualStyleBackColor = True
        '
        'F12
        '
        Me.F12.Location = New System.Drawing.Point(102, 6)
        Me.F12.Name = "F12"
        Me.F12.Size = New System.Drawing.Size(90, 90)
        Me.F12.TabIndex = 5
        Me.F12.Text = "F(1,2)"
        Me.F12.UseVisualStyleBackColor = True
        '
        'R
        '
        Me.R.BackColor = System.Drawing.Color.Black
        Me.R.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R.Controls.Add(Me.R22)
        Me.R.Controls.Add(Me.R21)
        Me.R.Controls.Add(Me.R12)
        Me.R.Controls.Add(Me.R11)
        Me.R.Location = New System.Drawing.Point(455, 242)
        Me.R.Name = "R"
        Me.R.Size = New System.Drawing.Size(200, 200)
        Me.R.TabIndex = 2
        '
        'R22
        '
        Me.R22.Location = New System.Drawing.Point(102, 101)
        Me.R22.Name = "R22"
        Me.R22.Size = New System.Drawing.Size(90, 90)
        Me.R22.TabIndex = 7
        Me.R22.Text = "R(2,2)"
        Me.R22.UseVisualStyleBackColor = True
        '
        'R21
        '
        Me.R21.Location = New System.Drawing.Point(6, 101)
        Me.R21.Name = "R21"
        Me.R21.Size = New System.Drawing.Size(90, 90)
        Me.R21.TabIndex = 6
        Me.R21.Text = "R(2,1)"
        Me.R21.UseVisualStyleBackColor = True
        '
        'R12
        '
        Me.R12.Location = New System.Drawing.Point(102, 5)
        Me.R12.Name = "R12"
        Me.R12.Size = New System.Drawing.Size(90, 90)
        Me.R12.TabIndex = 5
        Me.R12.Text = "R(1,2)"
        Me.R12.UseVisualStyleBackColor = True
        '
        'R11
        '
        Me.R11.Location = New System.Drawing.Point(6, 5)
        Me.R11.Name = "R11"
        Me.R11.Size = New System.Drawing.Size(90, 90)
        Me.R11.TabIndex = 0
        Me.R11.Text = "R(1,1)"
        Me.R11.UseVisualStyleBackColor = True
        '
        'B
        '
        Me.B.BackColor = System.Drawing.Color.Black
        Me.B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B.Controls.Add(Me.B22)
        Me.B.Controls.Add(Me.B21)
        Me.B.Controls.Add(Me.B11)
        Me.B.Controls.Add(Me.B12)
        Me.B.Location = New System.Drawing.Point(661, 242)
        Me.B.Name = "B"
        Me.B.Size = New System.Drawing.Size(200, 200)
        Me.B.TabIndex = 2
        '
        'B22
        '
        Me.B22.Location = New System.Drawing.Point(102, 102)
        Me.B22.Name = "B22"
        Me.B22.Size = New System.Drawing.Size(90, 90)
        Me.B22.TabIndex = 7
        Me.B22.Text = "B(2,2)"
        Me.B22.UseVisualStyleBackColor = True
        '
        'B21
        '
        Me.B21.Location = New System.Drawing.Point(6, 102)
        Me.B21.Name = "B21"
        Me.B21.Size = New System.Drawing.Size(90, 90)
        Me.B21.TabIndex = 6
        Me.B21.Text = "B(2,1)"
        Me.B21.UseVisualStyleBackColor = True
        '
        'B11
        '
        Me.B11.Location = New System.Drawing.Point(6, 6)
        Me.B11.Name = "B11"
        Me.B11.Size = New System.Drawing.Size(90, 90)
        Me.B11.TabIndex = 0
        Me.B11.Text = "B(1,1)"
        Me.B11.UseVisualStyleBackColor = True
        '
        'B12
        '
        Me.B12.Location = New System.Drawing.Point(102, 6)
        Me.B12.Name = "B12"
        Me.B12.Size = New System.Drawing.Size(90, 90)
        Me.B12.TabIndex = 5
        Me.B12.Text = "B(1,2)"
        Me.B12.UseVisualStyleBackColor = True
        '
        'colores
        '
        Me.colores.Controls.Add(Me.black)
        Me.colores.Controls.Add(Me.green)
        Me.colores.Controls.Add(Me.ocultar_colores)
        Me.colores.Controls.Add(Me.Label1)
        Me.colores.Controls.Add(Me.purple)
        Me.colores.Controls.Add(Me.yellow)
        Me.colores.Controls.Add(Me.blue)
        Me.colores.Controls.Add(Me.orange)
        Me.colores.Controls.Add(Me.white)
        Me.colores.Controls.Add(Me.red)
        Me.colores.Location = New System.Drawing.Point(462, 43)
        Me.colores.Name = "colores"
        Me.colores.Size = New System.Drawing.Size(399, 186)
        Me.colores.TabIndex = 5
        Me.colores.Visible = False
        '
        'black
        '
        Me.black.BackColor = System.Drawing.Color.Black
        Me.black.Location = New System.Drawing.Point(233, 126)
        Me.black.Name = "black"
        Me.black.Size = New System.Drawing.Size(50, 50)
        Me.black.TabIndex = 0
        Me.black.UseVisualStyleBackColor = False
        '
        'green
        '
        Me.green.BackColor = System.Drawing.Color.LimeGreen
        Me.green.Location = New System.Drawing.Point(156, 70)
        Me.green.Name = "green"
        Me.green.Size = New System.Drawing.Size(50, 50)
        Me.green.TabIndex = 0
        Me.green.UseVisualStyleBackColor = False
        '
        'ocultar_colores
        '
        Me.ocultar_colores.Location = New System.Drawing.Point(317, 126)
        Me.ocultar_colores.Name = "ocultar_colores"
        Me.ocultar_colores.Size = New System.Drawing.Size(70, 50)
        Me.ocultar_colores.TabIndex = 6
        Me.ocultar_colores.Text = "Hide" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "colours"
        Me.ocultar_colores.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(333, 13)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "To enter the colours, first press the sticker and then select the colour:"
        '
        'purple
        '
        Me.purple.BackColor = System.Drawing.Color.Violet
        Me.purple.Location = New System.Drawing.Point(156, 126)
        Me.purple.Name = "purple"
        Me.purple.Size = New System.Drawing.Size(50, 50)
        Me.purple.TabIndex = 0
        Me.purple.UseVisualStyleBackColor = False
        '
        'yellow
        '
        Me.yellow.BackColor = System.Drawing.Color.Yellow
        Me.yellow.Location = New System.Drawing.Point(82, 70)
        Me.yellow.Name = "yellow"
        Me.yellow.Size = New System.Drawing.Size(50, 50)
        Me.yellow.TabIndex = 0
        Me.yellow.UseVisualStyleBackColor = False
        '
        'blue
        '
        Me.blue.BackColor = System.Drawing.Color.Blue
        Me.blue.Location = New System.Drawing.Point(82, 126)
        Me.blue.Name = "blue"
        Me.blue.Size = New System.Drawing.Size(50, 50)
        Me.blue.TabIndex = 0
        Me.blue.UseVisualStyleBackColor = False
        '
        'orange
        '
        Me.orange.BackColor = System.Drawing.Color.Orange
        Me.orange.Location = New System.Drawing.Point(9, 126)
        Me.orange.Name = "orange"
        Me.orange.Size = New System.Drawing.Size(50, 50)
        Me.orange.TabIndex = 0
        Me.orange.UseVisualStyleBackColor = False
        '
        'white
        '
        Me.white.BackColor = System.Drawing.Color.White
        Me.white.Location = New System.Drawing.Point(9, 70)
        Me.white.Name = "white"
        Me.white.Size = New System.Drawing.Size(50, 50)
        Me.white.TabIndex = 0
        Me.white.UseVisualStyleBackColor = False
        '
        'red
        '
        Me.red.BackColor = System.Drawing.Color.Red
        Me.red.Location = New System.Drawing.Point(233, 70)
        Me.red.Name = "red"
        Me.red.Size = New System.Drawing.Size(50, 50)
        Me.red.TabIndex = 0
        Me.red.UseVisualStyleBackColor = False
        '
        'ventanita
        '
        Me.ventanita.Location = New System.Drawing.Point(476, 465)
        Me.ventanita.Name = "ventanita"
        Me.ventanita.Size = New System.Drawing.Size(139, 20)
        Me.ventanita.TabIndex = 7
        '
        'aceptar
        '
        Me.aceptar.Location = New System.Drawing.Point(1085, 573)
        Me.aceptar.Name = "aceptar"
        Me.aceptar.Size = New System.Drawing.Size(150, 75)
        Me.aceptar.TabIndex = 9
        Me.aceptar.Text = "OK"
        Me.aceptar.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenúToolStripMenuItem, Me.OpcionesToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1264, 24)
        Me.MenuStrip1.TabIndex = 10
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MenúToolStripMenuItem
        '
        Me.MenúToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GuardarConfiguraciónDeColoresToolStripMenuItem, Me.CargarConfiguraciónDeColoresToolStripMenuItem, Me.ToolStripSeparator1, Me.VolverAlMenúPrincipalToolStripMenuItem, Me.SalirToolStripMenuItem})
        Me.MenúToolStripMenuItem.Name = "MenúToolStripMenuItem"
        Me.MenúToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.MenúToolStripMenuItem.Text = "File"
        '
        'GuardarConfiguraciónDeColoresToolStripMenuItem
        '
        Me.GuardarConfiguraciónDeColoresToolStripMenuItem.Name = "GuardarConfiguraciónDeColoresToolStripMenuItem"
        Me.GuardarConfiguraciónDeColoresToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.GuardarConfiguraciónDeColoresToolStripMenuItem.Text = "Save colour configuration..."
        '
        'CargarConfiguraciónDeColoresToolStripMenuItem
        '
        Me.CargarConfiguraciónDeColoresToolStripMenuItem.Name = "CargarConfiguraciónDeColoresToolStripMenuItem"
        Me.CargarConfiguraciónDeColoresToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.CargarConfiguraciónDeColoresToolStripMenuItem.Text = "Load colour configuration..."
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(218, 6)
        '
        'VolverAlMenúPrincipalToolStripMenuItem
        '
        Me.VolverAlMenúPrincipalToolStripMenuItem.Name = "VolverAlMenúPrincipalToolStripMenuItem"
        Me.VolverAlMenúPrincipalToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.VolverAlMenúPrincipalToolStripMenuItem.Text = "Back to Main Menu"
        '
        'SalirToolStripMenuItem
        '
        Me.SalirToolStripMenuItem.Name = "SalirToolStripMenuItem"
        Me.SalirToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.SalirToolStripMenuItem.Text = "Exit"
        '
        'OpcionesToolStripMenuItem
        '
        Me.OpcionesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PáginaWebDeBrinerelRubikToolStripMenuItem, Me.VerInstruccionesDeUsoToolStripMenuItem, Me.LicenseToolStripMenuItem, Me.VersionToolStripMenuItem})
        Me.OpcionesToolStripMenuItem.Name = "OpcionesToolStripMenuItem"
        Me.OpcionesToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.OpcionesToolStripMenuItem.Text = "About"
        '
        'PáginaWebDeBrinerelRubikToolStripMenuItem
        '
        Me.PáginaWebDeBrinerelRubikToolStripMenuItem.Name = "PáginaWebDeBrinerelRubikToolStripMenuItem"
        Me.PáginaWebDeBrinerelRubikToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.PáginaWebDeBrinerelRubikToolStripMenuItem.Text = "Cubing Club website"
        '
        'VerInstruccionesDeUsoToolStripMenuItem
        '
        Me.VerInstruccionesDeUsoToolStripMenuItem.Name = "VerInstruccionesDeUsoToolStripMenuItem"
        Me.VerInstruccionesDeUsoToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.VerInstruccionesDeUsoToolStripMenuItem.Text = "See User's Manual"
        '
        'LicenseToolStripMenuItem
        '
        Me.LicenseToolStripMenuItem.Name = "LicenseToolStripMenuItem"
        Me.LicenseToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.LicenseToolStripMenuItem.Text = "License"
        '
        'guardar_colores
        '
        Me.guardar_colores.Location = New System.Drawing.Point(1085, 71)
        Me.guardar_colores.Name = "guardar_colores"
        Me.guardar_colores.Size = New System.Drawing.Size(150, 75)
        Me.guardar_colores.TabIndex = 11
        Me.guardar_colores.Text = "Save colour configuration"
        Me.guardar_colores.UseVisualStyleBackColor = True
        '
        'cargar_colores
        '
        Me.cargar_colores.Location = New System.Drawing.Point(1085, 161)
        Me.cargar_colores.Name = "cargar_colores"
        Me.cargar_colores.Size = New System.Drawing.Size(150, 75)
        Me.cargar_colores.TabIndex = 12
        Me.cargar_colores.Text = "Load colour configuration"
        Me.cargar_colores.UseVisualStyleBackColor = True
        '
        'VersionToolStripMenuItem
        '
        Me.VersionToolStripMenuItem.Name = "VersionToolStripMenuItem"
        Me.VersionToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.VersionToolStripMenuItem.Text = "Version"
        '
        'ventana_paso_1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1264, 682)
        Me.Controls.Add(Me.cargar_colores)
        Me.Controls.Add(Me.guardar_colores)
        Me.Controls.Add(Me.aceptar)
        Me.Controls.Add(Me.ventanita)
        Me.Controls.Add(Me.colores)
        Me.Controls.Add(Me.R)
        Me.Controls.Add(Me.D)
        Me.Controls.Add(Me.B)
        Me.Controls.Add(Me.F)
        Me.Controls.Add(Me.L)
        Me.Controls.Add(Me.U)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "ventana_paso_1"
        Me.Text = "Enter colours"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.U.ResumeLayout(False)
        Me.L.ResumeLayout(False)
        Me.D.ResumeLayout(False)
        Me.F.ResumeLayout(False)
        Me.R.ResumeLayout(False)
        Me.B.ResumeLayout(False)
        Me.colores.ResumeLayout(False)
        Me.colores.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents U11 As System.Windows.Forms.Button
    Friend WithEvents U As System.Windows.Forms.Panel
    Friend WithEvents L As System.Windows.Forms.Panel
    Friend WithEvents D As System.Windows.Forms.Panel
    Friend WithEvents F As System.Windows.Forms.Panel
    Friend WithEvents R As System.Windows.Forms.Panel
    Friend WithEvents B As System.Windows.Forms.Panel
    Friend WithEvents U22 As System.Windows.Forms.Button
    Friend WithEvents U21 As System.Windows.Forms.Button
    Friend WithEvents U12 As System.Windows.Forms.Button
    Friend WithEvents L22 As System.Windows.Forms.Button
    Friend WithEvents L21 As System.Windows.Forms.Button
    Friend WithEvents L11 As System.Windows.Forms.Button
    Friend WithEvents L12 As System.Windows.Forms.Button
    Friend WithEvents D22 As System.Windows.Forms.Button
    Friend WithEvents D21 As System.Windows.Forms.Button
    Friend WithEvents D12 As System.Windows.Forms.Button
    Friend WithEvents D11 As System.Windows.Forms.Button
    Friend WithEvents F22 As System.Windows.Forms.Button
    Friend WithEvents F21 As System.Windows.Forms.Button
    Friend WithEvents F11 As System.Windows.Forms.Button
    Friend WithEvents F12 As System.Windows.Forms.Button
    Friend WithEvents R22 As System.Windows.Forms.Button
    Friend WithEvents R21 As System.Windows.Forms.Button
    Friend WithEvents R12 As System.Windows.Forms.Button
    Friend WithEvents R11 As System.Windows.Forms.Button
    Friend WithEvents B22 As System.Windows.Forms.Button
    Friend WithEvents B21 As System.Windows.Forms.Button
    Friend WithEvents B11 As System.Windows.Forms.Button
    Friend WithEvents B12 As System.Windows.Forms.Button
    Friend WithEvents colores As System.Windows.Forms.Panel
    Friend WithEvents black As System.Windows.Forms.Button
    Friend WithEvents green As System.Windows.Forms.Button
    Friend WithEvents purple As System.Windows.Forms.Button
    Friend WithEvents yellow As System.Windows.Forms.Button
    Friend WithEvents blue As System.Windows.Forms.Button
    Friend WithEvents orange As System.Windows.Forms.Button
    Friend WithEvents white As System.Windows.Forms.Button
    Friend WithEvents red As System.Windows.Forms.Button
    Friend WithEvents ocultar_colores As System.Windows.Forms.Button
    Friend WithEvents ventanita As System.Windows.Forms.TextBox
    Friend WithEvents aceptar As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents OpcionesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenúToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VolverAlMenúPrincipalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents guardar_colores As System.Windows.Forms.Button
    Friend WithEvents cargar_colores As System.Windows.Forms.Button
    Friend WithEvents GuardarConfiguraciónDeColoresToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CargarConfiguraciónDeColoresToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PáginaWebDeBrinerelRubikToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VerInstruccionesDeUsoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LicenseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VersionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
