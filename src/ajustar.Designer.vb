<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ajustar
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.existencia = New System.Windows.Forms.NumericUpDown()
        Me.nombre = New System.Windows.Forms.Label()
        Me.actual = New System.Windows.Forms.Label()
        Me.aceptar = New System.Windows.Forms.Button()
        CType(Me.existencia, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Century Gothic", 10.0!)
        Me.Label1.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label1.Location = New System.Drawing.Point(129, 87)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(139, 19)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Agregar o disminuir"
        '
        'existencia
        '
        Me.existencia.DecimalPlaces = 2
        Me.existencia.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.existencia.Location = New System.Drawing.Point(133, 109)
        Me.existencia.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.existencia.Minimum = New Decimal(New Integer() {100000000, 0, 0, -2147483648})
        Me.existencia.Name = "existencia"
        Me.existencia.Size = New System.Drawing.Size(123, 27)
        Me.existencia.TabIndex = 16
        Me.existencia.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.existencia.ThousandsSeparator = True
        '
        'nombre
        '
        Me.nombre.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nombre.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.nombre.Location = New System.Drawing.Point(22, 9)
        Me.nombre.Name = "nombre"
        Me.nombre.Size = New System.Drawing.Size(389, 37)
        Me.nombre.TabIndex = 17
        Me.nombre.Text = "Nombre: "
        Me.nombre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'actual
        '
        Me.actual.AutoSize = True
        Me.actual.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.actual.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.actual.Location = New System.Drawing.Point(23, 182)
        Me.actual.Name = "actual"
        Me.actual.Size = New System.Drawing.Size(75, 17)
        Me.actual.TabIndex = 19
        Me.actual.Text = "Existencias:"
        '
        'aceptar
        '
        Me.aceptar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.aceptar.Font = New System.Drawing.Font("Century Gothic", 10.25!)
        Me.aceptar.Image = Global.blackPos.My.Resources.Resources._13491_check_confirm_ok_yes_icon
        Me.aceptar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.aceptar.Location = New System.Drawing.Point(115, 226)
        Me.aceptar.Name = "aceptar"
        Me.aceptar.Size = New System.Drawing.Size(192, 35)
        Me.aceptar.TabIndex = 18
        Me.aceptar.Text = "Aceptar"
        Me.aceptar.UseVisualStyleBackColor = True
        '
        'ajustar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkSlateGray
        Me.ClientSize = New System.Drawing.Size(434, 279)
        Me.Controls.Add(Me.actual)
        Me.Controls.Add(Me.aceptar)
        Me.Controls.Add(Me.nombre)
        Me.Controls.Add(Me.existencia)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "ajustar"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ajustar"
        CType(Me.existencia, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents existencia As System.Windows.Forms.NumericUpDown
    Friend WithEvents nombre As System.Windows.Forms.Label
    Friend WithEvents aceptar As System.Windows.Forms.Button
    Friend WithEvents actual As System.Windows.Forms.Label
End Class
