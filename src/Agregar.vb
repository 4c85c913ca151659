Imports System.Data.OleDb

''' <summary>
''' Adds one client row. The company does not come from a text box but from the public Empresa
''' field, so that field has to be set before the click.
''' </summary>
Public Class Agregar
    Public Empresa As String

    Private Sub Bagregar_Click(sender As Object, e As EventArgs) Handles Bagregar.Click

        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\BD2.mdb")  '//conectar con base
        ' The ? marks bind by position, so the AddWithValue calls must stay in the column order;
        ' the @ names are not used for matching.
        Dim cmdAgregar As New OleDbCommand("INSERT INTO [Clientes](Nombre, Domicilio, Telefono, Empresa)VALUES(?,?,?,?)", cn)
        cmdAgregar.Parameters.AddWithValue("@Nombre", Enombre.Text)
        cmdAgregar.Parameters.AddWithValue("@Domicilio", Edomicilio.Text)
        cmdAgregar.Parameters.AddWithValue("@Telefono", Etelefono.Text)
        cmdAgregar.Parameters.AddWithValue("@Empresa", Empresa)
        ' On a failed insert Almacenar has already shown the error, so the form stays open with
        ' the typed values.
        If Not Almacenar(cmdAgregar) Then Return
        MsgBox("Cliente Agregado.")
        Me.Close()
    End Sub
End Class
