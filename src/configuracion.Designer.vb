<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class configuracion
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
        Me.imp_logo = New System.Windows.Forms.CheckBox()
        Me.truncar = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.max_descripcion = New System.Windows.Forms.NumericUpDown()
        CType(Me.max_descripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'imp_logo
        '
        Me.imp_logo.AutoSize = True
        Me.imp_logo.Checked = True
        Me.imp_logo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.imp_logo.Font = New System.Drawing.Font("Century Gothic", 10.0!)
        Me.imp_logo.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.imp_logo.Location = New System.Drawing.Point(27, 25)
        Me.imp_logo.Name = "imp_logo"
        Me.imp_logo.Size = New System.Drawing.Size(220, 23)
        Me.imp_logo.TabIndex = 0
        Me.imp_logo.Text = "Imprimir el logo en el ticket"
        Me.imp_logo.UseVisualStyleBackColor = True
        '
        'truncar
        '
        Me.truncar.AutoSize = True
        Me.truncar.Checked = True
        Me.truncar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.truncar.Font = New System.Drawing.Font("Century Gothic", 10.0!)
        Me.truncar.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.truncar.Location = New System.Drawing.Point(27, 60)
        Me.truncar.Name = "truncar"
        Me.truncar.Size = New System.Drawing.Size(220, 23)
        Me.truncar.TabIndex = 1
        Me.truncar.Text = "Truncar las descripciones"
        Me.truncar.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Century Gothic", 10.0!)
        Me.Label1.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label1.Location = New System.Drawing.Point(23, 98)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 19)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Largo de la descripción"
        '
        'max_descripcion
        '
        Me.max_descripcion.Font = New System.Drawing.Font("Century Gothic", 12.0!)
        Me.max_descripcion.Location = New System.Drawing.Point(240, 95)
        Me.max_descripcion.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.max_descripcion.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.max_descripcion.Name = "max_descripcion"
        Me.max_descripcion.Size = New System.Drawing.Size(80, 27)
        Me.max_descripcion.TabIndex = 3
        Me.max_descripcion.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'configuracion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkSlateGray
        Me.ClientSize = New System.Drawing.Size(434, 160)
        Me.Controls.Add(Me.max_descripcion)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.truncar)
        Me.Controls.Add(Me.imp_logo)
        Me.Name = "configuracion"
        Me.Text = "Configuración"
        CType(Me.max_descripcion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents imp_logo As System.Windows.Forms.CheckBox
    Friend WithEvents truncar As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents max_descripcion As System.Windows.Forms.NumericUpDown
End Class
