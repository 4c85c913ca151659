Imports System.Data.OleDb
Public Class Form1
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub Bingresar_Click(sender As Object, e As EventArgs) Handles Bingresar.Click

        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\BD2.mdb")  '//conectar con base
        Dim U As String = Eusuario.Text                                 '/Viariable U renombra lo que pondrá el cliente en eusuario.Text
        Dim C As String = Eclave.Text                                   '/Viariable C renombra lo que pondrá el cliente en Eclave.Text
        Dim query As String = "SELECT * FROM [Empresas] WHERE Nombre_Emp=?"  '/query busca la empresa; su clave, guardada como hash, se compara abajo.
        Dim Da As New OleDbDataAdapter(query, cn)         '/Variable Da lee el contenido de cn y el del query.  
        Da.SelectCommand.Parameters.AddWithValue("@Nombre_Emp", U)
        Dim Ds As New DataSet
        Ds.Tables.Add("[Nombre_Emp]")        '/Reseptor de la BD.
        Da.Fill(Ds.Tables("[Nombre_Emp]"))
        If Not Ds.Tables("[Nombre_Emp]").Rows.Cast(Of DataRow)().Any(Function(fila) Coincide(C, fila("Clave"))) Then   '//Si lo que el cliente coloca en nombre de la empresa y clave no coincide, MsgBox saldrá; si coincide abre Inicio_Sesión.
            MsgBox("Datos Incorrectos.")
        Else                                                             '//y abre el formulario siguiente.
            Dim INC As New Inicio_Sesión
            INC.EMP = U
            INC.Show()
            Me.Hide()                                                             '//Esconde a Form anteriormente abierto.
        End If
    End Sub

    Private Sub Bregistrar_Click(sender As Object, e As EventArgs) Handles Bregistrar.Click

        Dim Telefono As String = Me.ERtelefono.Text   '//Declara variables para modificar el 
        Dim Domicilio As String = Me.ErDom.Text
        Dim ERDes As String = Me.ERdescripcion.Text
        Dim EREmp As String = Me.Eregemp.Text          '//valor que ingrese el cliente.
        Dim Clave As String = Me.Erpass.Text
        Dim cnb As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\BD2.mdb")       '\\conectar con la base
        Dim CadenaInsertar As String
        CadenaInsertar = "INSERT INTO [Empresas](Nombre_Emp, Clave, Domicilio, Telefono, Descripcion)VALUES(?,?,?,?,?)" '//Insertar en la base
        Dim cmdAgregar As New OleDbCommand(CadenaInsertar, cnb)
        cmdAgregar.Parameters.AddWithValue("@Nombre_Emp", EREmp)
        cmdAgregar.Parameters.AddWithValue("@Clave", Cifrar(Clave))
        cmdAgregar.Parameters.AddWithValue("@Domicilio", Domicilio)
        cmdAgregar.Parameters.AddWithValue("@Telefono", Telefono)
        cmdAgregar.Parameters.AddWithValue("@Descripcion", ERDes)
        If Not Almacenar(cmdAgregar) Then Return
        MsgBox(" Datos Almacenados Correctamente, Bienvenido")
        Dim pp As New PrimerosPasos
        Perfil.Snombre.Text = "Bienvenidos" + EREmp  '//Perfil toma nombre de la empresa registrada 

        pp.Enombre.Text = EREmp '// cuadrito de texto del form siguiente, toma valor de ingreso de registro.
        pp.Show()
        Me.Hide()  '//Esconde a Form anteriormente abierto.
    End Sub
End Class
