<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ventana_licencia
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
        Me.texto_licencia = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'texto_licencia
        '
        Me.texto_licencia.Dock = System.Windows.Forms.DockStyle.Fill
        Me.texto_licencia.Name = "texto_licencia"
        Me.texto_licencia.Padding = New System.Windows.Forms.Padding(12)
        Me.texto_licencia.TabIndex = 0
        Me.texto_licencia.Text = "This program is distributed as it is, without warranty of any kind, express or impl" & _
            "ied. In no event shall its authors be liable for any claim, damages or other liab" & _
            "ility arising from the program or its use."
        '
        'ventana_licencia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(400, 120)
        Me.Controls.Add(Me.texto_licencia)
        Me.Name = "ventana_licencia"
        Me.Text = "License"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents texto_licencia As System.Windows.Forms.Label
End Class
