<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Agregar_Ventas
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
        Me.Ecliente = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Eproducto = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Eprecio = New System.Windows.Forms.TextBox()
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
        Me.Label1.Text = "Cliente:"
        '
        'Ecliente
        '
        Me.Ecliente.Location = New System.Drawing.Point(130, 30)
        Me.Ecliente.Name = "Ecliente"
        Me.Ecliente.Size = New System.Drawing.Size(182, 20)
        Me.Ecliente.TabIndex = 1
        Me.Ecliente.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(20, 73)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 17)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Producto:"
        '
        'Eproducto
        '
        Me.Eproducto.Location = New System.Drawing.Point(130, 70)
        Me.Eproducto.Name = "Eproducto"
        Me.Eproducto.Size = New System.Drawing.Size(182, 20)
        Me.Eproducto.TabIndex = 3
        Me.Eproducto.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(20, 113)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 17)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Precio:"
        '
        'Eprecio
        '
        Me.Eprecio.Location = New System.Drawing.Point(130, 110)
        Me.Eprecio.Name = "Eprecio"
        Me.Eprecio.Size = New System.Drawing.Size(182, 20)
        Me.Eprecio.TabIndex = 5
        Me.Eprecio.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'Agregar_Ventas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(340, 210)
        Me.Controls.Add(Me.Bagregar)
        Me.Controls.Add(Me.Eprecio)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Eproducto)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Ecliente)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Agregar_Ventas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Agregar_Ventas"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents Ecliente As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Eproducto As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Eprecio As TextBox
    Friend WithEvents Bagregar As Button
End Class
