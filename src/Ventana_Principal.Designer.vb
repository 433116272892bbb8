<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ventana_principal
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ventana_principal))
        Me.paso_1 = New System.Windows.Forms.Button
        Me.paso_2 = New System.Windows.Forms.Button
        Me.paso_3 = New System.Windows.Forms.Button
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.MenúToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SalirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpcionesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PáginaWebDeBrinerelRubikToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VerInstruccionesDeUsoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LicenseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VersionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'paso_1
        '
        Me.paso_1.Location = New System.Drawing.Point(313, 310)
        Me.paso_1.Name = "paso_1"
        Me.paso_1.Size = New System.Drawing.Size(200, 100)
        Me.paso_1.TabIndex = 0
        Me.paso_1.Text = "Step 1:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enter colours"
        Me.paso_1.UseVisualStyleBackColor = True
        '
        'paso_2
        '
        Me.paso_2.Location = New System.Drawing.Point(529, 310)
        Me.paso_2.Name = "paso_2"
        Me.paso_2.Size = New System.Drawing.Size(200, 100)
        Me.paso_2.TabIndex = 1
        Me.paso_2.Text = "Step 2:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Solve the cube"
        Me.paso_2.UseVisualStyleBackColor = True
        '
        'paso_3
        '
        Me.paso_3.Location = New System.Drawing.Point(745, 310)
        Me.paso_3.Name = "paso_3"
        Me.paso_3.Size = New System.Drawing.Size(200, 100)
        Me.paso_3.TabIndex = 2
        Me.paso_3.Text = "Step 3:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Show results"
        Me.paso_3.UseVisualStyleBackColor = True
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
        Me.MenúToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SalirToolStripMenuItem})
        Me.MenúToolStripMenuItem.Name = "MenúToolStripMenuItem"
        Me.MenúToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.MenúToolStripMenuItem.Text = "File"
        '
        'SalirToolStripMenuItem
        '
        Me.SalirToolStripMenuItem.Name = "SalirToolStripMenuItem"
        Me.SalirToolStripMenuItem.Size = New System.Drawing.Size(92, 22)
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
        'ventana_principal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1264, 682)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.paso_3)
        Me.Controls.Add(Me.paso_2)
        Me.Controls.Add(Me.paso_1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ventana_principal"
        Me.Text = "Brinerel Solver 2x2x2 LBL"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents paso_1 As System.Windows.Forms.Button
    Friend WithEvents paso_2 As System.Windows.Forms.Button
    Friend WithEvents paso_3 As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents MenúToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpcionesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PáginaWebDeBrinerelRubikToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VerInstruccionesDeUsoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LicenseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VersionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
