<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ventana_errores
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
        Me.texto_errores = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'texto_errores
        '
        Me.texto_errores.Dock = System.Windows.Forms.DockStyle.Fill
        Me.texto_errores.Multiline = True
        Me.texto_errores.Name = "texto_errores"
        Me.texto_errores.ReadOnly = True
        Me.texto_errores.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.texto_errores.TabIndex = 0
        '
        'ventana_errores
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(500, 200)
        Me.Controls.Add(Me.texto_errores)
        Me.Name = "ventana_errores"
        Me.Text = "Errors"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents texto_errores As System.Windows.Forms.TextBox
End Class
