<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Perfil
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
        Me.Snombre = New System.Windows.Forms.Label()
        Me.VerEmpleado = New System.Windows.Forms.Label()
        Me.Bventas = New System.Windows.Forms.Button()
        Me.Bclientes = New System.Windows.Forms.Button()
        Me.Bproductos = New System.Windows.Forms.Button()
        Me.Bempleados = New System.Windows.Forms.Button()
        Me.Bsalir = New System.Windows.Forms.Button()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Visor = New System.Windows.Forms.DataGridView()
        Me.Bbuscar = New System.Windows.Forms.Button()
        Me.Bagregar = New System.Windows.Forms.Button()
        Me.Edato = New System.Windows.Forms.Label()
        Me.Ebusca = New System.Windows.Forms.TextBox()
        Me.Bbotonespecial = New System.Windows.Forms.Button()
        Me.Etiquetaaux = New System.Windows.Forms.Label()
        Me.Vertotal = New System.Windows.Forms.Label()
        CType(Me.Visor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Snombre
        '
        Me.Snombre.AutoSize = True
        Me.Snombre.BackColor = System.Drawing.Color.Transparent
        Me.Snombre.Font = New System.Drawing.Font("Microsoft Sans Serif", 25.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Snombre.ForeColor = System.Drawing.Color.Black
        Me.Snombre.Location = New System.Drawing.Point(334, 9)
        Me.Snombre.Name = "Snombre"
        Me.Snombre.Size = New System.Drawing.Size(126, 39)
        Me.Snombre.TabIndex = 0
        Me.Snombre.Text = "Label1"
        '
        'VerEmpleado
        '
        Me.VerEmpleado.AutoSize = True
        Me.VerEmpleado.BackColor = System.Drawing.Color.Transparent
        Me.VerEmpleado.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VerEmpleado.Location = New System.Drawing.Point(315, 72)
        Me.VerEmpleado.Name = "VerEmpleado"
        Me.VerEmpleado.Size = New System.Drawing.Size(57, 17)
        Me.VerEmpleado.TabIndex = 1
        Me.VerEmpleado.Text = "Label1"
        '
        'Bventas
        '
        Me.Bventas.BackColor = System.Drawing.Color.Transparent
        Me.Bventas.BackgroundImage = My.Resources.Resources.ventas
        Me.Bventas.Location = New System.Drawing.Point(12, 117)
        Me.Bventas.Name = "Bventas"
        Me.Bventas.Size = New System.Drawing.Size(145, 65)
        Me.Bventas.TabIndex = 2
        Me.Bventas.UseVisualStyleBackColor = False
        '
        'Bclientes
        '
        Me.Bclientes.BackColor = System.Drawing.Color.Transparent
        Me.Bclientes.BackgroundImage = My.Resources.Resources.clientes1
        Me.Bclientes.Location = New System.Drawing.Point(12, 188)
        Me.Bclientes.Name = "Bclientes"
        Me.Bclientes.Size = New System.Drawing.Size(145, 65)
        Me.Bclientes.TabIndex = 3
        Me.Bclientes.UseVisualStyleBackColor = False
        '
        'Bproductos
        '
        Me.Bproductos.BackColor = System.Drawing.Color.Transparent
        Me.Bproductos.BackgroundImage = My.Resources.Resources.Productos
        Me.Bproductos.Location = New System.Drawing.Point(12, 259)
        Me.Bproductos.Name = "Bproductos"
        Me.Bproductos.Size = New System.Drawing.Size(145, 65)
        Me.Bproductos.TabIndex = 4
        Me.Bproductos.UseVisualStyleBackColor = False
        '
        'Bempleados
        '
        Me.Bempleados.BackColor = System.Drawing.Color.Transparent
        Me.Bempleados.BackgroundImage = My.Resources.Resources.empleados
        Me.Bempleados.Location = New System.Drawing.Point(12, 330)
        Me.Bempleados.Name = "Bempleados"
        Me.Bempleados.Size = New System.Drawing.Size(145, 65)
        Me.Bempleados.TabIndex = 5
        Me.Bempleados.UseVisualStyleBackColor = False
        '
        'Bsalir
        '
        Me.Bsalir.BackColor = System.Drawing.Color.Transparent
        Me.Bsalir.BackgroundImage = My.Resources.Resources.Salir
        Me.Bsalir.Location = New System.Drawing.Point(12, 401)
        Me.Bsalir.Name = "Bsalir"
        Me.Bsalir.Size = New System.Drawing.Size(145, 65)
        Me.Bsalir.TabIndex = 6
        Me.Bsalir.UseVisualStyleBackColor = False
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DateTimePicker1.Checked = False
        Me.DateTimePicker1.Enabled = False
        Me.DateTimePicker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(649, 28)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(237, 20)
        Me.DateTimePicker1.TabIndex = 7
        '
        'Visor
        '
        Me.Visor.BackgroundColor = System.Drawing.SystemColors.HotTrack
        Me.Visor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Visor.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Visor.Enabled = False
        Me.Visor.GridColor = System.Drawing.Color.White
        Me.Visor.Location = New System.Drawing.Point(289, 134)
        Me.Visor.Name = "Visor"
        Me.Visor.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        Me.Visor.Size = New System.Drawing.Size(542, 237)
        Me.Visor.TabIndex = 8
        Me.Visor.Visible = False
        '
        'Bbuscar
        '
        Me.Bbuscar.BackgroundImage = My.Resources.Resources.buscar
        Me.Bbuscar.Location = New System.Drawing.Point(395, 416)
        Me.Bbuscar.Name = "Bbuscar"
        Me.Bbuscar.Size = New System.Drawing.Size(102, 34)
        Me.Bbuscar.TabIndex = 9
        Me.Bbuscar.UseVisualStyleBackColor = True
        Me.Bbuscar.Visible = False
        '
        'Bagregar
        '
        Me.Bagregar.BackgroundImage = My.Resources.Resources.Agregar
        Me.Bagregar.Location = New System.Drawing.Point(562, 416)
        Me.Bagregar.Name = "Bagregar"
        Me.Bagregar.Size = New System.Drawing.Size(105, 34)
        Me.Bagregar.TabIndex = 10
        Me.Bagregar.UseVisualStyleBackColor = True
        Me.Bagregar.Visible = False
        '
        'Edato
        '
        Me.Edato.AutoSize = True
        Me.Edato.Location = New System.Drawing.Point(333, 480)
        Me.Edato.Name = "Edato"
        Me.Edato.Size = New System.Drawing.Size(39, 13)
        Me.Edato.TabIndex = 13
        Me.Edato.Text = "Label1"
        Me.Edato.Visible = False
        '
        'Ebusca
        '
        Me.Ebusca.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ebusca.Location = New System.Drawing.Point(441, 475)
        Me.Ebusca.Name = "Ebusca"
        Me.Ebusca.Size = New System.Drawing.Size(170, 21)
        Me.Ebusca.TabIndex = 14
        Me.Ebusca.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ebusca.Visible = False
        '
        'Bbotonespecial
        '
        Me.Bbotonespecial.Location = New System.Drawing.Point(626, 472)
        Me.Bbotonespecial.Name = "Bbotonespecial"
        Me.Bbotonespecial.Size = New System.Drawing.Size(75, 23)
        Me.Bbotonespecial.TabIndex = 15
        Me.Bbotonespecial.Text = "Button1"
        Me.Bbotonespecial.UseVisualStyleBackColor = True
        Me.Bbotonespecial.Visible = False
        '
        'Etiquetaaux
        '
        Me.Etiquetaaux.AutoSize = True
        Me.Etiquetaaux.Location = New System.Drawing.Point(731, 482)
        Me.Etiquetaaux.Name = "Etiquetaaux"
        Me.Etiquetaaux.Size = New System.Drawing.Size(39, 13)
        Me.Etiquetaaux.TabIndex = 16
        Me.Etiquetaaux.Text = "Label1"
        Me.Etiquetaaux.Visible = False
        '
        'Vertotal
        '
        Me.Vertotal.AutoSize = True
        Me.Vertotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vertotal.Location = New System.Drawing.Point(792, 478)
        Me.Vertotal.Name = "Vertotal"
        Me.Vertotal.Size = New System.Drawing.Size(57, 17)
        Me.Vertotal.TabIndex = 17
        Me.Vertotal.Text = "Label1"
        Me.Vertotal.Visible = False
        '
        'Perfil
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Free_Blue_Bokeh_Texture
        Me.ClientSize = New System.Drawing.Size(898, 507)
        Me.Controls.Add(Me.Vertotal)
        Me.Controls.Add(Me.Etiquetaaux)
        Me.Controls.Add(Me.Bbotonespecial)
        Me.Controls.Add(Me.Ebusca)
        Me.Controls.Add(Me.Edato)
        Me.Controls.Add(Me.Bagregar)
        Me.Controls.Add(Me.Bbuscar)
        Me.Controls.Add(Me.Visor)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Bsalir)
        Me.Controls.Add(Me.Bempleados)
        Me.Controls.Add(Me.Bproductos)
        Me.Controls.Add(Me.Bclientes)
        Me.Controls.Add(Me.Bventas)
        Me.Controls.Add(Me.VerEmpleado)
        Me.Controls.Add(Me.Snombre)
        Me.Name = "Perfil"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Perfil"
        CType(Me.Visor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Snombre As Label
    Friend WithEvents VerEmpleado As Label
    Friend WithEvents Bventas As Button
    Friend WithEvents Bclientes As Button
    Friend WithEvents Bproductos As Button
    Friend WithEvents Bempleados As Button
    Friend WithEvents Bsalir As Button
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents Visor As DataGridView
    Friend WithEvents Bbuscar As Button
    Friend WithEvents Bagregar As Button
    Friend WithEvents Edato As Label
    Friend WithEvents Ebusca As TextBox
    Friend WithEvents Bbotonespecial As Button
    Friend WithEvents Etiquetaaux As Label
    Friend WithEvents Vertotal As Label
End Class
