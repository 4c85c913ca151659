Imports System.Data.OleDb

Public Class Inicio_Sesión
    Public EMP As String

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim Conexion As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\BD2.mdb")
        Dim Usuario As String
        Dim Pass As String
        Dim Cadena As String
        Dim adaptador As OleDbDataAdapter
        Dim Datos As DataSet

        Usuario = Eempleado.Text
        Pass = Epass.Text
        ' OLE DB ignores parameter names and binds by position, so the two AddWithValue calls
        ' must stay in the order of the ? marks. The password is kept hashed and compared below.
        Cadena = "SELECT * FROM [Empleados] WHERE Nombre=? AND Empresa=?"
        adaptador = New OleDbDataAdapter(Cadena, Conexion)
        adaptador.SelectCommand.Parameters.AddWithValue("@Nombre", Usuario)
        ' A null EMP is sent as an empty string.
        adaptador.SelectCommand.Parameters.AddWithValue("@Empresa", If(EMP, ""))
        Datos = New DataSet
        ' The bracketed name is only a key into the DataSet and must match the two lookups below.
        Datos.Tables.Add("[Empresa]")
        adaptador.Fill(Datos.Tables.Item("[Empresa]"))
        If Not Datos.Tables.Item("[Empresa]").Rows.Cast(Of DataRow)().Any(Function(fila) Coincide(Pass, fila("Pass"))) Then
            MsgBox("No Se Encontro El Empleado.")
        Else
            Dim P As New Perfil
            P.VerEmpleado.Text = "Bienvenido:  " & Eempleado.Text
            P.Snombre.Text = EMP
            P.Empleado = Usuario
            P.Empresa = EMP
            P.Show()
            Me.Hide()
        End If
    End Sub
End Class
