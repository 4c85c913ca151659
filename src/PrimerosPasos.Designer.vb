<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrimerosPasos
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
        Me.Eempleado = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Epass = New System.Windows.Forms.TextBox()
        Me.Bregistrar = New System.Windows.Forms.Button()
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
        Me.Label1.Text = "Empresa:"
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
        Me.Label2.Text = "Empleado:"
        '
        'Eempleado
        '
        Me.Eempleado.Location = New System.Drawing.Point(130, 70)
        Me.Eempleado.Name = "Eempleado"
        Me.Eempleado.Size = New System.Drawing.Size(182, 20)
        Me.Eempleado.TabIndex = 3
        Me.Eempleado.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(20, 113)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 17)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Contraseña:"
        '
        'Epass
        '
        Me.Epass.Location = New System.Drawing.Point(130, 110)
        Me.Epass.Name = "Epass"
        Me.Epass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Epass.Size = New System.Drawing.Size(182, 20)
        Me.Epass.TabIndex = 5
        Me.Epass.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Bregistrar
        '
        Me.Bregistrar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bregistrar.Location = New System.Drawing.Point(130, 150)
        Me.Bregistrar.Name = "Bregistrar"
        Me.Bregistrar.Size = New System.Drawing.Size(86, 32)
        Me.Bregistrar.TabIndex = 6
        Me.Bregistrar.Text = "Registrar."
        Me.Bregistrar.UseVisualStyleBackColor = True
        '
        'PrimerosPasos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(340, 210)
        Me.Controls.Add(Me.Bregistrar)
        Me.Controls.Add(Me.Epass)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Eempleado)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Enombre)
        Me.Controls.Add(Me.Label1)
        Me.Name = "PrimerosPasos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PrimerosPasos"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents Enombre As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Eempleado As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Epass As TextBox
    Friend WithEvents Bregistrar As Button
End Class
