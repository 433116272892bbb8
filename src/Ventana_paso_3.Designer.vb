<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ventana_paso_3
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ventana_paso_3))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.texto_movimientos_totales = New System.Windows.Forms.RichTextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MenúToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VolverAlMenúPrincipalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpcionesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PáginaWebDeBrinerelRubikToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VerInstruccionesDeUsoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LicenseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.texto_movimientos_paso_0 = New System.Windows.Forms.RichTextBox()
        Me.texto_movimientos_paso_1 = New System.Windows.Forms.RichTextBox()
        Me.texto_movimientos_paso_2 = New System.Windows.Forms.RichTextBox()
        Me.texto_movimientos_paso_3 = New System.Windows.Forms.RichTextBox()
        Me.panel_movimientos_pasos = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.mostrar_movimientos_pasos = New System.Windows.Forms.Button()
        Me.ocultar_movimientos_pasos = New System.Windows.Forms.Button()
        Me.VersionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.panel_movimientos_pasos.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(25, 47)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "The movements are:"
        '
        'texto_movimientos_totales
        '
        Me.texto_movimientos_totales.Location = New System.Drawing.Point(28, 63)
        Me.texto_movimientos_totales.Name = "texto_movimientos_totales"
        Me.texto_movimientos_totales.Size = New System.Drawing.Size(130, 550)
        Me.texto_movimientos_totales.TabIndex = 2
        Me.texto_movimientos_totales.Text = ""
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(1076, 563)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(150, 50)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenúToolStripMenuItem, Me.OpcionesToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1264, 24)
        Me.MenuStrip1.TabIndex = 11
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MenúToolStripMenuItem
        '
        Me.MenúToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VolverAlMenúPrincipalToolStripMenuItem, Me.SalirToolStripMenuItem})
        Me.MenúToolStripMenuItem.Name = "MenúToolStripMenuItem"
        Me.MenúToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.MenúToolStripMenuItem.Text = "File"
        '
        'VolverAlMenúPrincipalToolStripMenuItem
        '
        Me.VolverAlMenúPrincipalToolStripMenuItem.Name = "VolverAlMenúPrincipalToolStripMenuItem"
        Me.VolverAlMenúPrincipalToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.VolverAlMenúPrincipalToolStripMenuItem.Text = "Back to Main Menu"
        '
        'SalirToolStripMenuItem
        '
        Me.SalirToolStripMenuItem.Name = "SalirToolStripMenuItem"
        Me.SalirToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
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
        'texto_movimientos_paso_0
        '
        Me.texto_movimientos_paso_0.Location = New System.Drawing.Point(8, 40)
        Me.texto_movimientos_paso_0.Name = "texto_movimientos_paso_0"
        Me.texto_movimientos_paso_0.Size = New System.Drawing.Size(100, 448)
        Me.texto_movimientos_paso_0.TabIndex = 12
        Me.texto_movimientos_paso_0.Text = ""
        '
        'texto_movimientos_paso_1
        '
        Me.texto_movimientos_paso_1.Location = New System.Drawing.Point(165, 40)
        Me.texto_movimientos_paso_1.Name = "texto_movimientos_paso_1"
        Me.texto_movimientos_paso_1.Size = New System.Drawing.Size(100, 448)
        Me.texto_movimientos_paso_1.TabIndex = 13
        Me.texto_movimientos_paso_1.Text = ""
        '
        'texto_movimientos_paso_2
        '
        Me.texto_movimientos_paso_2.Location = New System.Drawing.Point(323, 40)
        Me.texto_movimientos_paso_2.Name = "texto_movimientos_paso_2"
        Me.texto_movimientos_paso_2.Size = New System.Drawing.Size(100, 448)
        Me.texto_movimientos_paso_2.TabIndex = 13
        Me.texto_movimientos_paso_2.Text = ""
        '
        'texto_movimientos_paso_3
        '
        Me.texto_movimientos_paso_3.Location = New System.Drawing.Point(477, 40)
        Me.texto_movimientos_paso_3.Name = "texto_movimientos_paso_3"
        Me.texto_movimientos_paso_3.Size = New System.Drawing.Size(100, 448)
        Me.texto_movimientos_paso_3.TabIndex = 13
        Me.texto_movimientos_paso_3.Text = ""
        '
        'panel_movimientos_pasos
        '
        Me.panel_movimientos_pasos.Controls.Add(Me.Label5)
        Me.panel_movimientos_pasos.Controls.Add(Me.Label4)
        Me.panel_movimientos_pasos.Controls.Add(Me.Label3)
        Me.panel_movimientos_pasos.Controls.Add(Me.Label2)
        Me.panel_movimientos_pasos.Controls.Add(Me.texto_movimientos_paso_0)
        Me.panel_movimientos_pasos.Controls.Add(Me.texto_movimientos_paso_3)
        Me.panel_movimientos_pasos.Controls.Add(Me.texto_movimientos_paso_1)
        Me.panel_movimientos_pasos.Controls.Add(Me.texto_movimientos_paso_2)
        Me.panel_movimientos_pasos.Location = New System.Drawing.Point(235, 125)
        Me.panel_movimientos_pasos.Name = "panel_movimientos_pasos"
        Me.panel_movimientos_pasos.Size = New System.Drawing.Size(654, 499)
        Me.panel_movimientos_pasos.TabIndex = 14
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(474, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(38, 13)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Step 3"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(320, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 13)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Step 2"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(162, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 13)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "Step 1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 13)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "Step 0"
        '
        'mostrar_movimientos_pasos
        '
        Me.mostrar_movimientos_pasos.Location = New System.Drawing.Point(246, 64)
        Me.mostrar_movimientos_pasos.Name = "mostrar_movimientos_pasos"
        Me.mostrar_movimientos_pasos.Size = New System.Drawing.Size(139, 45)
        Me.mostrar_movimientos_pasos.TabIndex = 15
        Me.mostrar_movimientos_pasos.Text = "Show the movements" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of each step"
        Me.mostrar_movimientos_pasos.UseVisualStyleBackColor = True
        '
        'ocultar_movimientos_pasos
        '
        Me.ocultar_movimientos_pasos.Location = New System.Drawing.Point(246, 64)
        Me.ocultar_movimientos_pasos.Name = "ocultar_movimientos_pasos"
        Me.ocultar_movimientos_pasos.Size = New System.Drawing.Size(139, 45)
        Me.ocultar_movimientos_pasos.TabIndex = 16
        Me.ocultar_movimientos_pasos.Text = "Hide the movements" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of each step"
        Me.ocultar_movimientos_pasos.UseVisualStyleBackColor = True
        '
        'VersionToolStripMenuItem
        '
        Me.VersionToolStripMenuItem.Name = "VersionToolStripMenuItem"
        Me.VersionToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.VersionToolStripMenuItem.Text = "Version"
        '
        'ventana_paso_3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1264, 682)
        Me.Controls.Add(Me.ocultar_movimientos_pasos)
        Me.Controls.Add(Me.mostrar_movimientos_pasos)
        Me.Controls.Add(Me.panel_movimientos_pasos)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.texto_movimientos_totales)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ventana_paso_3"
        Me.Text = "Movements"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.panel_movimientos_pasos.ResumeLayout(False)
        Me.panel_movimientos_pasos.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout

End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents texto_movimientos_totales As System.Windows.Forms.RichTextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents MenúToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VolverAlMenúPrincipalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpcionesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PáginaWebDeBrinerelRubikToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VerInstruccionesDeUsoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents texto_movimientos_paso_0 As System.Windows.Forms.RichTextBox
    Friend WithEvents texto_movimientos_paso_1 As System.Windows.Forms.RichTextBox
    Friend WithEvents texto_movimientos_paso_2 As System.Windows.Forms.RichTextBox
    Friend WithEvents texto_movimientos_paso_3 As System.Windows.Forms.RichTextBox
    Friend WithEvents panel_movimientos_pasos As System.Windows.Forms.Panel
    Friend WithEvents mostrar_movimientos_pasos As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ocultar_movimientos_pasos As System.Windows.Forms.Button
    Friend WithEvents LicenseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VersionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
