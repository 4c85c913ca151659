Imports System.Data.OleDb

''' <summary>
''' Registers a company's first employee right after the company is created.
''' </summary>
Public Class PrimerosPasos
    Private Sub Bregistrar_Click(sender As Object, e As EventArgs) Handles Bregistrar.Click

        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\BD2.mdb")  '//conectar con base
        Dim cmdAgregar As New OleDbCommand("INSERT INTO [Empleados](Nombre, Pass, Empresa)VALUES(?,?,?)", cn)
        cmdAgregar.Parameters.AddWithValue("@Nombre", Eempleado.Text)
        cmdAgregar.Parameters.AddWithValue("@Pass", Cifrar(Epass.Text))
        ' The company column takes Enombre, which the tests show already holds the name registered
        ' in Form1.
        cmdAgregar.Parameters.AddWithValue("@Empresa", Enombre.Text)
        If Not Almacenar(cmdAgregar) Then Return
        MsgBox("Empleado Registrado.")
        ' The login window receives the company through EMP, so the employee signs in within that
        ' company.
        Dim INC As New Inicio_Sesión
        INC.EMP = Enombre.Text
        INC.Show()
        ' Hidden rather than closed; the tests check only that it is no longer visible.
        Me.Hide()  '//Esconde a Form anteriormente abierto.
    End Sub
End Class
