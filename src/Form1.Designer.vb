<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim PictureBox2 As System.Windows.Forms.PictureBox
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Bingresar = New System.Windows.Forms.Button()
        Me.Eclave = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Eusuario = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Eregemp = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Erpass = New System.Windows.Forms.TextBox()
        Me.Bregistrar = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ErDom = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ERtelefono = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ERdescripcion = New System.Windows.Forms.TextBox()
        PictureBox2 = New System.Windows.Forms.PictureBox()
        CType(PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox2
        '
        PictureBox2.BackColor = System.Drawing.Color.Transparent
        PictureBox2.BackgroundImage = My.Resources.Resources.logo
        PictureBox2.Location = New System.Drawing.Point(78, 155)
        PictureBox2.Name = "PictureBox2"
        PictureBox2.Size = New System.Drawing.Size(174, 174)
        PictureBox2.TabIndex = 6
        PictureBox2.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel1.BackgroundImage = My.Resources.Resources.Tituloindex
        Me.Panel1.Controls.Add(Me.Bingresar)
        Me.Panel1.Controls.Add(Me.Eclave)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Eusuario)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(-1, 1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(923, 90)
        Me.Panel1.TabIndex = 0
        '
        'Bingresar
        '
        Me.Bingresar.BackColor = System.Drawing.Color.Blue
        Me.Bingresar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bingresar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Bingresar.Location = New System.Drawing.Point(846, 66)
        Me.Bingresar.Name = "Bingresar"
        Me.Bingresar.Size = New System.Drawing.Size(75, 23)
        Me.Bingresar.TabIndex = 4
        Me.Bingresar.Text = "Ingresar."
        Me.Bingresar.UseVisualStyleBackColor = False
        '
        'Eclave
        '
        Me.Eclave.Location = New System.Drawing.Point(683, 71)
        Me.Eclave.Name = "Eclave"
        Me.Eclave.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Eclave.Size = New System.Drawing.Size(156, 20)
        Me.Eclave.TabIndex = 3
        Me.Eclave.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(626, 73)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 17)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Clave:"
        '
        'Eusuario
        '
        Me.Eusuario.Location = New System.Drawing.Point(455, 71)
        Me.Eusuario.Name = "Eusuario"
        Me.Eusuario.Size = New System.Drawing.Size(156, 20)
        Me.Eusuario.TabIndex = 1
        Me.Eusuario.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(378, 73)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Usuario:"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.listonb
        Me.PictureBox1.Location = New System.Drawing.Point(449, 116)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(346, 80)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(423, 214)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(178, 17)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Nombre de la Empresa:"
        '
        'Eregemp
        '
        Me.Eregemp.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Eregemp.Location = New System.Drawing.Point(612, 211)
        Me.Eregemp.Name = "Eregemp"
        Me.Eregemp.Size = New System.Drawing.Size(191, 20)
        Me.Eregemp.TabIndex = 3
        Me.Eregemp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(504, 378)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 17)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Contraseña:"
        '
        'Erpass
        '
        Me.Erpass.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Erpass.Location = New System.Drawing.Point(612, 375)
        Me.Erpass.Name = "Erpass"
        Me.Erpass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Erpass.Size = New System.Drawing.Size(191, 20)
        Me.Erpass.TabIndex = 5
        Me.Erpass.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Bregistrar
        '
        Me.Bregistrar.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bregistrar.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bregistrar.Location = New System.Drawing.Point(612, 449)
        Me.Bregistrar.Name = "Bregistrar"
        Me.Bregistrar.Size = New System.Drawing.Size(95, 30)
        Me.Bregistrar.TabIndex = 7
        Me.Bregistrar.Text = "Registrar."
        Me.Bregistrar.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(523, 250)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(78, 17)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Domicilio:"
        '
        'ErDom
        '
        Me.ErDom.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ErDom.Location = New System.Drawing.Point(612, 247)
        Me.ErDom.Name = "ErDom"
        Me.ErDom.Size = New System.Drawing.Size(191, 20)
        Me.ErDom.TabIndex = 9
        Me.ErDom.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(523, 287)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(77, 17)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Telefono:"
        '
        'ERtelefono
        '
        Me.ERtelefono.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ERtelefono.Location = New System.Drawing.Point(612, 285)
        Me.ERtelefono.Name = "ERtelefono"
        Me.ERtelefono.Size = New System.Drawing.Size(191, 20)
        Me.ERtelefono.TabIndex = 11
        Me.ERtelefono.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(502, 326)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(98, 17)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Descripción:"
        '
        'ERdescripcion
        '
        Me.ERdescripcion.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ERdescripcion.Location = New System.Drawing.Point(612, 326)
        Me.ERdescripcion.Name = "ERdescripcion"
        Me.ERdescripcion.Size = New System.Drawing.Size(191, 20)
        Me.ERdescripcion.TabIndex = 13
        Me.ERdescripcion.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.fondoindex
        Me.ClientSize = New System.Drawing.Size(925, 535)
        Me.Controls.Add(Me.ERdescripcion)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.ERtelefono)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ErDom)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Bregistrar)
        Me.Controls.Add(PictureBox2)
        Me.Controls.Add(Me.Erpass)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Eregemp)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Location = New System.Drawing.Point(200, 1)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inicio."
        CType(PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents Eusuario As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Bingresar As Button
    Friend WithEvents Eclave As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Eregemp As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Erpass As TextBox
    Friend WithEvents Bregistrar As Button
    Friend WithEvents Label5 As Label
    Friend WithEvents ErDom As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents ERtelefono As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents ERdescripcion As TextBox
End Class
