Imports System.Data.OleDb

Public Class Agregar_Empleados
    ''' <summary>
    ''' Company written into the new employee row; the form that opens this one fills it.
    ''' </summary>
    Public emp As String

    Private Sub Bagregar_Click(sender As Object, e As EventArgs) Handles Bagregar.Click

        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\BD2.mdb")  '//conectar con base
        ' Positional ? marks: the parameters must follow Nombre, Pass, Empresa.
        Dim cmdAgregar As New OleDbCommand("INSERT INTO [Empleados](Nombre, Pass, Empresa)VALUES(?,?,?)", cn)
        cmdAgregar.Parameters.AddWithValue("@Nombre", Enombre.Text)
        ' Cifrar draws a fresh random salt each call, so equal passwords are stored as different
        ' salt:hash strings.
        cmdAgregar.Parameters.AddWithValue("@Pass", Cifrar(Epass.Text))
        cmdAgregar.Parameters.AddWithValue("@Empresa", emp)
        If Not Almacenar(cmdAgregar) Then Return
        MsgBox("Empleado Agregado.")
        Me.Close()
    End Sub
End Class
