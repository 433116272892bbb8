<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ventana_configuracion_colores
    Inherits System.Windows.Forms.Form

    'Formulario reemplaza a Dispose para limpiar la lista de componentes.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ventana_configuracion_colores))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.texto_nombre = New System.Windows.Forms.TextBox()
        Me.guardar = New System.Windows.Forms.Button()
        Me.memoria_1 = New System.Windows.Forms.Button()
        Me.memoria_2 = New System.Windows.Forms.Button()
        Me.memoria_4 = New System.Windows.Forms.Button()
        Me.memoria_3 = New System.Windows.Forms.Button()
        Me.memoria_5 = New System.Windows.Forms.Button()
        Me.memoria_10 = New System.Windows.Forms.Button()
        Me.memoria_9 = New System.Windows.Forms.Button()
        Me.memoria_8 = New System.Windows.Forms.Button()
        Me.memoria_7 = New System.Windows.Forms.Button()
        Me.memoria_6 = New System.Windows.Forms.Button()
        Me.panel_guardar = New System.Windows.Forms.Panel()
        Me.panel_cargar = New System.Windows.Forms.Panel()
        Me.cargar = New System.Windows.Forms.Button()
        Me.texto_1 = New System.Windows.Forms.Label()
        Me.texto_2 = New System.Windows.Forms.Label()
        Me.texto_3 = New System.Windows.Forms.Label()
        Me.texto_4 = New System.Windows.Forms.Label()
        Me.texto_5 = New System.Windows.Forms.Label()
        Me.texto_6 = New System.Windows.Forms.Label()
        Me.texto_7 = New System.Windows.Forms.Label()
        Me.texto_8 = New System.Windows.Forms.Label()
        Me.texto_9 = New System.Windows.Forms.Label()
        Me.texto_10 = New System.Windows.Forms.Label()
        Me.borrar = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MenúToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VolverAlMenúPrincipalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VolverAIntroducciónDeColoresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpcionesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PáginaWebDeBrinerelRubikToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VerInstruccionesDeUsoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LicenseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VersionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.panel_guardar.SuspendLayout()
        Me.panel_cargar.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(164, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Name of the colour configuration:"
        '
        'texto_nombre
        '
        Me.texto_nombre.Location = New System.Drawing.Point(3, 25)
        Me.texto_nombre.Name = "texto_nombre"
        Me.texto_nombre.Size = New System.Drawing.Size(230, 20)
        Me.texto_nombre.TabIndex = 1
        '
        'guardar
        '
        Me.guardar.Enabled = False
        Me.guardar.Location = New System.Drawing.Point(236, 22)
        Me.guardar.Name = "guardar"
        Me.guardar.Size = New System.Drawing.Size(75, 23)
        Me.guardar.TabIndex = 2
        Me.guardar.Text = "Save"
        Me.guardar.UseVisualStyleBackColor = True
        '
        'memoria_1
        '
        Me.memoria_1.Location = New System.Drawing.Point(49, 55)
        Me.memoria_1.Name = "memoria_1"
        Me.memoria_1.Size = New System.Drawing.Size(100, 40)
        Me.memoria_1.TabIndex = 3
        Me.memoria_1.Text = "1"
        Me.memoria_1.UseVisualStyleBackColor = True
        '
        'memoria_2
        '
        Me.memoria_2.Location = New System.Drawing.Point(194, 55)
        Me.memoria_2.Name = "memoria_2"
        Me.memoria_2.Size = New System.Drawing.Size(100, 40)
        Me.memoria_2.TabIndex = 4
        Me.memoria_2.Text = "2"
        Me.memoria_2.UseVisualStyleBackColor = True
        '
        'memoria_4
        '
        Me.memoria_4.Location = New System.Drawing.Point(492, 55)
        Me.memoria_4.Name = "memoria_4"
        Me.memoria_4.Size = New System.Drawing.Size(100, 40)
        Me.memoria_4.TabIndex = 6
        Me.memoria_4.Text = "4"
        Me.memoria_4.UseVisualStyleBackColor = True
        '
        'memoria_3
        '
        Me.memoria_3.Location = New System.Drawing.Point(341, 55)
        Me.memoria_3.Name = "memoria_3"
        Me.memoria_3.Size = New System.Drawing.Size(100, 40)
        Me.memoria_3.TabIndex = 5
        Me.memoria_3.Text = "3"
        Me.memoria_3.UseVisualStyleBackColor = True
        '
        'memoria_5
        '
        Me.memoria_5.Location = New System.Drawing.Point(642, 55)
        Me.memoria_5.Name = "memoria_5"
        Me.memoria_5.Size = New System.Drawing.Size(100, 40)
        Me.memoria_5.TabIndex = 7
        Me.memoria_5.Text = "5"
        Me.memoria_5.UseVisualStyleBackColor = True
        '
        'memoria_10
        '
        Me.memoria_10.Location = New System.Drawing.Point(642, 142)
        Me.memoria_10.Name = "memoria_10"
        Me.memoria_10.Size = New System.Drawing.Size(100, 40)
        Me.memoria_10.TabIndex = 12
        Me.memoria_10.Text = "10"
        Me.memoria_10.UseVisualStyleBackColor = True
        '
        'memoria_9
        '
        Me.memoria_9.Location = New System.Drawing.Point(492, 142)
        Me.memoria_9.Name = "memoria_9"
        Me.memoria_9.Size = New System.Drawing.Size(100, 40)
        Me.memoria_9.TabIndex = 11
        Me.memoria_9.Text = "9"
        Me.memoria_9.UseVisualStyleBackColor = True
        '
        'memoria_8
        '
        Me.memoria_8.Location = New System.Drawing.Point(341, 142)
        Me.memoria_8.Name = "memoria_8"
        Me.memoria_8.Size = New System.Drawing.Size(100, 40)
        Me.memoria_8.TabIndex = 10
        Me.memoria_8.Text = "8"
        Me.memoria_8.UseVisualStyleBackColor = True
        '
        'memoria_7
        '
        Me.memoria_7.Location = New System.Drawing.Point(194, 142)
        Me.memoria_7.Name = "memoria_7"
        Me.memoria_7.Size = New System.Drawing.Size(100, 40)
        Me.memoria_7.TabIndex = 9
        Me.memoria_7.Text = "7"
        Me.memoria_7.UseVisualStyleBackColor = True
        '
        'memoria_6
        '
        Me.memoria_6.Location = New System.Drawing.Point(49, 142)
        Me.memoria_6.Name = "memoria_6"
        Me.memoria_6.Size = New System.Drawing.Size(100, 40)
        Me.memoria_6.TabIndex = 8
        Me.memoria_6.Text = "6"
        Me.memoria_6.UseVisualStyleBackColor = True
        '
        'panel_guardar
        '
        Me.panel_guardar.Controls.Add(Me.guardar)
        Me.panel_guardar.Controls.Add(Me.Label1)
        Me.panel_guardar.Controls.Add(Me.texto_nombre)
        Me.panel_guardar.Location = New System.Drawing.Point(428, 230)
        Me.panel_guardar.Name = "panel_guardar"
        Me.panel_guardar.Size = New System.Drawing.Size(314, 53)
        Me.panel_guardar.TabIndex = 13
        Me.panel_guardar.Visible = False
        '
        'panel_cargar
        '
        Me.panel_cargar.Controls.Add(Me.cargar)
        Me.panel_cargar.Location = New System.Drawing.Point(428, 289)
        Me.panel_cargar.Name = "panel_cargar"
        Me.panel_cargar.Size = New System.Drawing.Size(314, 54)
        Me.panel_cargar.TabIndex = 14
        '
        'cargar
        '
        Me.cargar.Enabled = False
        Me.cargar.Location = New System.Drawing.Point(236, 28)
        Me.cargar.Name = "cargar"
        Me.cargar.Size = New System.Drawing.Size(75, 23)
        Me.cargar.TabIndex = 0
        Me.cargar.Text = "Load"
        Me.cargar.UseVisualStyleBackColor = True
        '
        'texto_1
        '
        Me.texto_1.AutoSize = True
        Me.texto_1.Location = New System.Drawing.Point(46, 98)
        Me.texto_1.Name = "texto_1"
        Me.texto_1.Size = New System.Drawing.Size(39, 13)
        Me.texto_1.TabIndex = 15
        Me.texto_1.Text = "Label2"
        '
        'texto_2
        '
        Me.texto_2.AutoSize = True
        Me.texto_2.Location = New System.Drawing.Point(191, 98)
        Me.texto_2.Name = "texto_2"
        Me.texto_2.Size = New System.Drawing.Size(39, 13)
        Me.texto_2.TabIndex = 15
        Me.texto_2.Text = "Label2"
        '
        'texto_3
        '
        Me.texto_3.AutoSize = True
        Me.texto_3.Location = New System.Drawing.Point(338, 98)
        Me.texto_3.Name = "texto_3"
        Me.texto_3.Size = New System.Drawing.Size(39, 13)
        Me.texto_3.TabIndex = 15
        Me.texto_3.Text = "Label2"
        '
        'texto_4
        '
        Me.texto_4.AutoSize = True
        Me.texto_4.Location = New System.Drawing.Point(489, 98)
        Me.texto_4.Name = "texto_4"
        Me.texto_4.Size = New System.Drawing.Size(39, 13)
        Me.texto_4.TabIndex = 15
        Me.texto_4.Text = "Label2"
        '
        'texto_5
        '
        Me.texto_5.AutoSize = True
        Me.texto_5.Location = New System.Drawing.Point(639, 98)
        Me.texto_5.Name = "texto_5"
        Me.texto_5.Size = New System.Drawing.Size(39, 13)
        Me.texto_5.TabIndex = 15
        Me.texto_5.Text = "Label2"
        '
        'texto_6
        '
        Me.texto_6.AutoSize = True
        Me.texto_6.Location = New System.Drawing.Point(46, 185)
        Me.texto_6.Name = "texto_6"
        Me.texto_6.Size = New System.Drawing.Size(39, 13)
        Me.texto_6.TabIndex = 15
        Me.texto_6.Text = "Label2"
        '
        'texto_7
        '
        Me.texto_7.AutoSize = True
        Me.texto_7.Location = New System.Drawing.Point(191, 185)
        Me.texto_7.Name = "texto_7"
        Me.texto_7.Size = New System.Drawing.Size(39, 13)
        Me.texto_7.TabIndex = 15
        Me.texto_7.Text = "Label2"
        '
        'texto_8
        '
        Me.texto_8.AutoSize = True
        Me.texto_8.Location = New System.Drawing.Point(338, 185)
        Me.texto_8.Name = "texto_8"
        Me.texto_8.Size = New System.Drawing.Size(39, 13)
        Me.texto_8.TabIndex = 15
        Me.texto_8.Text = "Label2"
        '
        'texto_9
        '
        Me.texto_9.AutoSize = True
        Me.texto_9.Location = New System.Drawing.Point(489, 185)
        Me.texto_9.Name = "texto_9"
        Me.texto_9.Size = New System.Drawing.Size(39, 13)
        Me.texto_9.TabIndex = 15
        Me.texto_9.Text = "Label2"
        '
        'texto_10
        '
        Me.texto_10.AutoSize = True
        Me.texto_10.Location = New System.Drawing.Point(639, 185)
        Me.texto_10.Name = "texto_10"
        Me.texto_10.Size = New System.Drawing.Size(39, 13)
        Me.texto_10.TabIndex = 15
        Me.texto_10.Text = "Label2"
        '
        'borrar
        '
        Me.borrar.Location = New System.Drawing.Point(626, 349)
        Me.borrar.Name = "borrar"
        Me.borrar.Size = New System.Drawing.Size(113, 23)
        Me.borrar.TabIndex = 16
        Me.borrar.Text = "Delete configuration"
        Me.borrar.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenúToolStripMenuItem, Me.OpcionesToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(784, 24)
        Me.MenuStrip1.TabIndex = 17
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MenúToolStripMenuItem
        '
        Me.MenúToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VolverAlMenúPrincipalToolStripMenuItem, Me.VolverAIntroducciónDeColoresToolStripMenuItem, Me.SalirToolStripMenuItem})
        Me.MenúToolStripMenuItem.Name = "MenúToolStripMenuItem"
        Me.MenúToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.MenúToolStripMenuItem.Text = "File"
        '
        'VolverAlMenúPrincipalToolStripMenuItem
        '
        Me.VolverAlMenúPrincipalToolStripMenuItem.Name = "VolverAlMenúPrincipalToolStripMenuItem"
        Me.VolverAlMenúPrincipalToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.VolverAlMenúPrincipalToolStripMenuItem.Text = "Back to Main Menu"
        '
        'VolverAIntroducciónDeColoresToolStripMenuItem
        '
        Me.VolverAIntroducciónDeColoresToolStripMenuItem.Name = "VolverAIntroducciónDeColoresToolStripMenuItem"
        Me.VolverAIntroducciónDeColoresToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.VolverAIntroducciónDeColoresToolStripMenuItem.Text = "Back to Enter colours"
        '
        'SalirToolStripMenuItem
        '
        Me.SalirToolStripMenuItem.Name = "SalirToolStripMenuItem"
        Me.SalirToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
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
        Me.PáginaWebDeBrinerelRubikToolStripMenuItem.Text = "Brinerel Rubik website"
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
        'VersionToolStripMenuItem
        '
        Me.VersionToolStripMenuItem.Name = "VersionToolStripMenuItem"
        Me.VersionToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.VersionToolStripMenuItem.Text = "Version"
        '
        'ventana_configuracion_colores
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 401)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.borrar)
        Me.Controls.Add(Me.texto_10)
        Me.Controls.Add(Me.texto_5)
        Me.Controls.Add(Me.texto_9)
        Me.Controls.Add(Me.texto_4)
        Me.Controls.Add(Me.texto_8)
        Me.Controls.Add(Me.texto_3)
        Me.Controls.Add(Me.texto_7)
        Me.Controls.Add(Me.texto_2)
        Me.Controls.Add(Me.texto_6)
        Me.Controls.Add(Me.texto_1)
        Me.Controls.Add(Me.panel_cargar)
        Me.Controls.Add(Me.panel_guardar)
        Me.Controls.Add(Me.memoria_10)
        Me.Controls.Add(Me.memoria_9)
        Me.Controls.Add(Me.memoria_8)
        Me.Controls.Add(Me.memoria_7)
        Me.Controls.Add(Me.memoria_6)
        Me.Controls.Add(Me.memoria_5)
        Me.Controls.Add(Me.memoria_4)
        Me.Controls.Add(Me.memoria_3)
        Me.Controls.Add(Me.memoria_2)
        Me.Controls.Add(Me.memoria_1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ventana_configuracion_colores"
        Me.Text = "Colour configuration"
        Me.panel_guardar.ResumeLayout(False)
        Me.panel_guardar.PerformLayout()
        Me.panel_cargar.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents texto_nombre As System.Windows.Forms.TextBox
    Friend WithEvents guardar As System.Windows.Forms.Button
    Friend WithEvents memoria_1 As System.Windows.Forms.Button
    Friend WithEvents memoria_2 As System.Windows.Forms.Button
    Friend WithEvents memoria_4 As System.Windows.Forms.Button
    Friend WithEvents memoria_3 As System.Windows.Forms.Button
    Friend WithEvents memoria_5 As System.Windows.Forms.Button
    Friend WithEvents memoria_10 As System.Windows.Forms.Button
    Friend WithEvents memoria_9 As System.Windows.Forms.Button
    Friend WithEvents memoria_8 As System.Windows.Forms.Button
    Friend WithEvents memoria_7 As System.Windows.Forms.Button
    Friend WithEvents memoria_6 As System.Windows.Forms.Button
    Friend WithEvents panel_guardar As System.Windows.Forms.Panel
    Friend WithEvents panel_cargar As System.Windows.Forms.Panel
    Friend WithEvents cargar As System.Windows.Forms.Button
    Friend WithEvents texto_1 As System.Windows.Forms.Label
    Friend WithEvents texto_2 As System.Windows.Forms.Label
    Friend WithEvents texto_3 As System.Windows.Forms.Label
    Friend WithEvents texto_4 As System.Windows.Forms.Label
    Friend WithEvents texto_5 As System.Windows.Forms.Label
    Friend WithEvents texto_6 As System.Windows.Forms.Label
    Friend WithEvents texto_7 As System.Windows.Forms.Label
    Friend WithEvents texto_8 As System.Windows.Forms.Label
    Friend WithEvents texto_9 As System.Windows.Forms.Label
    Friend WithEvents texto_10 As System.Windows.Forms.Label
    Friend WithEvents borrar As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents MenúToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VolverAlMenúPrincipalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpcionesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PáginaWebDeBrinerelRubikToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VerInstruccionesDeUsoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VolverAIntroducciónDeColoresToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LicenseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VersionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
