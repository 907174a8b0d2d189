<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class acerca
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
        Me.titulo = New System.Windows.Forms.Label()
        Me.version = New System.Windows.Forms.Label()
        Me.aceptar = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'titulo
        '
        Me.titulo.Font = New System.Drawing.Font("Century Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titulo.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.titulo.Location = New System.Drawing.Point(22, 15)
        Me.titulo.Name = "titulo"
        Me.titulo.Size = New System.Drawing.Size(389, 30)
        Me.titulo.TabIndex = 0
        Me.titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'version
        '
        Me.version.Font = New System.Drawing.Font("Century Gothic", 10.0!)
        Me.version.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.version.Location = New System.Drawing.Point(22, 50)
        Me.version.Name = "version"
        Me.version.Size = New System.Drawing.Size(389, 25)
        Me.version.TabIndex = 1
        Me.version.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'aceptar
        '
        Me.aceptar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.aceptar.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.aceptar.Font = New System.Drawing.Font("Century Gothic", 10.25!)
        Me.aceptar.Location = New System.Drawing.Point(115, 100)
        Me.aceptar.Name = "aceptar"
        Me.aceptar.Size = New System.Drawing.Size(192, 35)
        Me.aceptar.TabIndex = 2
        Me.aceptar.Text = "Aceptar"
        Me.aceptar.UseVisualStyleBackColor = True
        '
        'acerca
        '
        Me.AcceptButton = Me.aceptar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkSlateGray
        Me.CancelButton = Me.aceptar
        Me.ClientSize = New System.Drawing.Size(434, 160)
        Me.Controls.Add(Me.aceptar)
        Me.Controls.Add(Me.version)
        Me.Controls.Add(Me.titulo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "acerca"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Acerca de"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents titulo As System.Windows.Forms.Label
    Friend WithEvents version As System.Windows.Forms.Label
    Friend WithEvents aceptar As System.Windows.Forms.Button
End Class
