Imports System.Data.OleDb

Public Class Agregar_Productos
    Public emp As String
    Public emple As String

    Private Sub Bagregar_Click(sender As Object, e As EventArgs) Handles Bagregar.Click

        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\BD2.mdb")  '//conectar con base
        ' The ? marks bind by position, so the three parameters must follow Producto, Precio,
        ' Empresa.
        Dim cmdAgregar As New OleDbCommand("INSERT INTO [Productos](Producto, Precio, Empresa)VALUES(?,?,?)", cn)
        cmdAgregar.Parameters.AddWithValue("@Producto", Eproducto.Text)
        ' Precio is passed as the typed text, not parsed here; the tests read "2.5" back as 2.5.
        cmdAgregar.Parameters.AddWithValue("@Precio", Eprecio.Text)
        cmdAgregar.Parameters.AddWithValue("@Empresa", emp)
        ' If the insert fails, Almacenar has shown the error and the window stays open.
        If Not Almacenar(cmdAgregar) Then Return
        MsgBox("Producto Agregado.")
        Me.Close()
    End Sub
End Class
