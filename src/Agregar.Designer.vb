<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Agregar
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
        Me.Edomicilio = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Etelefono = New System.Windows.Forms.TextBox()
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
        Me.Label2.Text = "Domicilio:"
        '
        'Edomicilio
        '
        Me.Edomicilio.Location = New System.Drawing.Point(130, 70)
        Me.Edomicilio.Name = "Edomicilio"
        Me.Edomicilio.Size = New System.Drawing.Size(182, 20)
        Me.Edomicilio.TabIndex = 3
        Me.Edomicilio.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(20, 113)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 17)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Telefono:"
        '
        'Etelefono
        '
        Me.Etelefono.Location = New System.Drawing.Point(130, 110)
        Me.Etelefono.Name = "Etelefono"
        Me.Etelefono.Size = New System.Drawing.Size(182, 20)
        Me.Etelefono.TabIndex = 5
        Me.Etelefono.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Bagregar
        '
        Me.Bagregar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bagregar.Location = New System.Drawing.Point(130, 150)
        Me.Bagregar.Name = "Bagregar"
        Me.Bagregar.Size = New System.Drawing.Size(86, 32)
        Me.Bagregar.TabIndex = 6
        Me.Bagregar.Text = "Agregar."
        Me.Bagregar.UseVisualStyleBackColor = True
        '
        'Agregar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(340, 210)
        Me.Controls.Add(Me.Bagregar)
        Me.Controls.Add(Me.Etelefono)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Edomicilio)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Enombre)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Agregar"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Agregar"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents Enombre As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Edomicilio As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Etelefono As TextBox
    Friend WithEvents Bagregar As Button
End Class
