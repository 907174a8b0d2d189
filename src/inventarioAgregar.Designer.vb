<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class inventarioAgregar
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
        Me.clave = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.nombre = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.costo = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.precio = New System.Windows.Forms.NumericUpDown()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.existencia = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ckbExistencia = New System.Windows.Forms.CheckBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.familia = New System.Windows.Forms.ComboBox()
        Me.busca = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.aceptar = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        CType(Me.costo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.precio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.existencia, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(8, 51)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(139, 17)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Clave / Código barras"
        '
        'clave
        '
        Me.clave.Font = New System.Drawing.Font("Century Gothic", 10.25!)
        Me.clave.Location = New System.Drawing.Point(12, 69)
        Me.clave.Name = "clave"
        Me.clave.Size = New System.Drawing.Size(233, 24)
        Me.clave.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(10, 152)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(138, 17)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Nombre / Descripción"
        '
        'nombre
        '
        Me.nombre.Font = New System.Drawing.Font("Century Gothic", 10.25!)
        Me.nombre.Location = New System.Drawing.Point(12, 170)
        Me.nombre.Multiline = True
        Me.nombre.Name = "nombre"
        Me.nombre.Size = New System.Drawing.Size(335, 50)
        Me.nombre.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(10, 104)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(97, 17)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Departamento"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Century Gothic", 10.25!)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(12, 236)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(52, 19)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Costo:"
        '
        'costo
        '
        Me.costo.DecimalPlaces = 2
        Me.costo.Font = New System.Drawing.Font("Century Gothic", 10.25!)
        Me.costo.Location = New System.Drawing.Point(70, 234)
        Me.costo.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.costo.Name = "costo"
        Me.costo.Size = New System.Drawing.Size(90, 24)
        Me.costo.TabIndex = 0
        Me.costo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.costo.ThousandsSeparator = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Century Gothic", 10.25!)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(190, 236)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(55, 19)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Precio:"
        '
        'precio
        '
        Me.precio.DecimalPlaces = 2
        Me.precio.Font = New System.Drawing.Font("Century Gothic", 10.25!)
        Me.precio.Location = New System.Drawing.Point(245, 234)
        Me.precio.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.precio.Name = "precio"
        Me.precio.Size = New System.Drawing.Size(90, 24)
        Me.precio.TabIndex = 0
        Me.precio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.precio.ThousandsSeparator = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.SeaGreen
        Me.Panel3.Controls.Add(Me.existencia)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.ckbExistencia)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Location = New System.Drawing.Point(12, 274)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(342, 78)
        Me.Panel3.TabIndex = 11
        '
        'existencia
        '
        Me.existencia.DecimalPlaces = 2
        Me.existencia.Font = New System.Drawing.Font("Century Gothic", 10.25!)
        Me.existencia.Location = New System.Drawing.Point(163, 42)
        Me.existencia.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.existencia.Name = "existencia"
        Me.existencia.Size = New System.Drawing.Size(90, 24)
        Me.existencia.TabIndex = 0
        Me.existencia.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.existencia.ThousandsSeparator = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Century Gothic", 10.25!)
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(71, 44)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(86, 19)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "Existencias:"
        '
        'ckbExistencia
        '
        Me.ckbExistencia.AutoSize = True
        Me.ckbExistencia.Checked = True
        Me.ckbExistencia.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckbExistencia.Location = New System.Drawing.Point(49, 15)
        Me.ckbExistencia.Name = "ckbExistencia"
        Me.ckbExistencia.Size = New System.Drawing.Size(15, 14)
        Me.ckbExistencia.TabIndex = 15
        Me.ckbExistencia.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Century Gothic", 10.25!)
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(70, 11)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(253, 19)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Este producto si maneja existencias"
        '
        'familia
        '
        Me.familia.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.familia.FormattingEnabled = True
        Me.familia.Location = New System.Drawing.Point(12, 122)
        Me.familia.Name = "familia"
        Me.familia.Size = New System.Drawing.Size(231, 21)
        Me.familia.TabIndex = 15
        '
        'busca
        '
        Me.busca.Cursor = System.Windows.Forms.Cursors.Hand
        Me.busca.Location = New System.Drawing.Point(249, 121)
        Me.busca.Name = "busca"
        Me.busca.Size = New System.Drawing.Size(35, 23)
        Me.busca.TabIndex = 16
        Me.busca.Text = "..."
        Me.busca.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Image = My.Resources.Resources.can
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(199, 367)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(148, 32)
        Me.Button1.TabIndex = 16
        Me.Button1.Text = "Cancelar"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'aceptar
        '
        Me.aceptar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.aceptar.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aceptar.Image = My.Resources.Resources._13491_check_confirm_ok_yes_icon
        Me.aceptar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.aceptar.Location = New System.Drawing.Point(45, 367)
        Me.aceptar.Name = "aceptar"
        Me.aceptar.Size = New System.Drawing.Size(148, 32)
        Me.aceptar.TabIndex = 14
        Me.aceptar.Text = "Agregar"
        Me.aceptar.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(1, 1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(370, 40)
        Me.Panel1.TabIndex = 17
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(222, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(133, 20)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Agregar producto"
        '
        'inventarioAgregar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(366, 404)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.familia)
        Me.Controls.Add(Me.busca)
        Me.Controls.Add(Me.aceptar)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.precio)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.costo)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.nombre)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.clave)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "inventarioAgregar"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TopMost = True
        CType(Me.costo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.precio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.existencia, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents clave As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents nombre As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents costo As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents precio As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents existencia As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ckbExistencia As System.Windows.Forms.CheckBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents aceptar As System.Windows.Forms.Button
    Friend WithEvents familia As System.Windows.Forms.ComboBox
    Friend WithEvents busca As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
