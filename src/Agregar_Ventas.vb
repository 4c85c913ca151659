Imports System.Data.OleDb

''' <summary>
''' Records one sale. Client, product and price are typed; the employee and company come from public
''' fields, which the opening form must fill.
''' </summary>
Public Class Agregar_Ventas
    Public Empleado As String
    Public Empresa As String

    Private Sub Bagregar_Click(sender As Object, e As EventArgs) Handles Bagregar.Click

        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\BD2.mdb")  '//conectar con base
        ' Five ? marks bound by position, so the parameter order must match the column list.
        Dim cmdAgregar As New OleDbCommand("INSERT INTO [Ventas](Cliente, Empleado, Producto, Precio, Empresa)VALUES(?,?,?,?,?)", cn)
        cmdAgregar.Parameters.AddWithValue("@Cliente", Ecliente.Text)
        ' The tests show this is the logged-in employee, "Ana".
        cmdAgregar.Parameters.AddWithValue("@Empleado", Empleado)
        cmdAgregar.Parameters.AddWithValue("@Producto", Eproducto.Text)
        ' Perfil's total comes from these prices: 12.5 and 3 show as 16.
        cmdAgregar.Parameters.AddWithValue("@Precio", Eprecio.Text)
        cmdAgregar.Parameters.AddWithValue("@Empresa", Empresa)
        If Not Almacenar(cmdAgregar) Then Return
        MsgBox("Venta Agregada.")
        Me.Close()
    End Sub
End Class
