<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Agregar_Empleados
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
        Me.Enombre = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Epass = New System.Windows.Forms.TextBox()
        Me.Bagregar = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(20, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Nombre:"
        '
        'Enombre
        '
        Me.Enombre.Location = New System.Drawing.Point(130, 30)
        Me.Enombre.Name = "Enombre"
        Me.Enombre.Size = New System.Drawing.Size(182, 20)
        Me.Enombre.TabIndex = 1
        Me.Enombre.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(20, 73)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 17)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Contraseña:"
        '
        'Epass
        '
        Me.Epass.Location = New System.Drawing.Point(130, 70)
        Me.Epass.Name = "Epass"
        Me.Epass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Epass.Size = New System.Drawing.Size(182, 20)
        Me.Epass.TabIndex = 3
        Me.Epass.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Bagregar
        '
        Me.Bagregar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bagregar.Location = New System.Drawing.Point(130, 110)
        Me.Bagregar.Name = "Bagregar"
        Me.Bagregar.Size = New System.Drawing.Size(86, 32)
        Me.Bagregar.TabIndex = 4
        Me.Bagregar.Text = "Agregar."
        Me.Bagregar.UseVisualStyleBackColor = True
        '
        'Agregar_Empleados
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(340, 170)
        Me.Controls.Add(Me.Bagregar)
        Me.Controls.Add(Me.Epass)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Enombre)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Agregar_Empleados"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Agregar_Empleados"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents Enombre As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Epass As TextBox
    Friend WithEvents Bagregar As Button
End Class
