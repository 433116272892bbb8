<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ventana_version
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
        Me.texto_version = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'texto_version
        '
        Me.texto_version.Dock = System.Windows.Forms.DockStyle.Fill
        Me.texto_version.Name = "texto_version"
        Me.texto_version.TabIndex = 0
        Me.texto_version.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ventana_version
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(300, 80)
        Me.Controls.Add(Me.texto_version)
        Me.Name = "ventana_version"
        Me.Text = "Version"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents texto_version As System.Windows.Forms.Label
End Class
