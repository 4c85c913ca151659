Imports Aplicación_Final.Perfil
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
        ' OLE DB ignores parameter names and binds by position, so the three AddWithValue calls
        ' must stay in the order of the ? marks.
        Cadena = "SELECT * FROM [Empleados] WHERE Nombre=? AND Pass=? AND Empresa=?"
        adaptador = New OleDbDataAdapter(Cadena, Conexion)
        adaptador.SelectCommand.Parameters.AddWithValue("@Nombre", Usuario)
        adaptador.SelectCommand.Parameters.AddWithValue("@Pass", Pass)
        ' A null EMP is sent as an empty string.
        adaptador.SelectCommand.Parameters.AddWithValue("@Empresa", If(EMP, ""))
        Datos = New DataSet
        ' The bracketed name is only a key into the DataSet and must match the two lookups below.
        Datos.Tables.Add("[Empresa]")
        adaptador.Fill(Datos.Tables.Item("[Empresa]"))
        If Datos.Tables.Item("[Empresa]").Rows.Count = 0 Then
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
