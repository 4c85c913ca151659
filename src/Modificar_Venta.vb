' Holds a sale's product, client and id, and prepares three Jet OLE DB adapters that each select
' one column (Cliente, Producto or Precio) of the Ventas row whose Id matches venta.
Imports System.Data.OleDb


Public Class Modificar_Venta

    Public produc As String
    Public client As String
    Public venta As Integer


    Dim conex As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\usuario\Desktop\Proyecto\Aplicación Final\Aplicación Final\XOF.mdb")
    ''' <summary>
    ''' These query strings are built once, when the form is constructed, from venta's value at that
    ''' moment; unless it was set earlier, venta is 0, giving Id='0'.
    ''' </summary>
    Dim consultaCliente As String = "SELECT Cliente FROM [Ventas] WHERE Id='" & venta & "'"
    Dim consultaProducto As String = "SELECT Producto FROM [Ventas] WHERE Id='" & venta & "'"
    Dim consultaPrecio As String = "SELECT Precio FROM [Ventas] WHERE Id='" & venta & "'"
    Dim adaptadorCliente As New OleDbDataAdapter(consultaCliente, conex)
    Dim adaptadorProducto As New OleDbDataAdapter(consultaProducto, conex)
    Dim adaptadorPrecio As New OleDbDataAdapter(consultaPrecio, conex)
    Dim Dset As New DataSet



    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

    End Sub
End Class
