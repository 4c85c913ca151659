Imports System.Data.OleDb


Public Class Modificar_Venta

    Public produc As String
    Public client As String
    Public venta As Integer


    Dim conex As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\usuario\Desktop\Proyecto\Aplicación Final\Aplicación Final\XOF.mdb")
    ''' <summary>
    ''' These strings are built when the form is constructed, so they keep the value venta had then;
    ''' assigning venta later leaves them unchanged.
    ''' </summary>
    Dim consulta As String = "SELECT Cliente FROM [Ventas] WHERE Id='" & venta & "'"
    Dim consultab As String = "SELECT Producto FROM [Ventas] WHERE Id='" & venta & "'"
    Dim consultac As String = "SELECT Precio FROM [Ventas] WHERE Id='" & venta & "'"
    Dim adaptador As New OleDbDataAdapter(consulta, conex)
    Dim adaptadorb As New OleDbDataAdapter(consultab, conex)
    Dim adaptadorc As New OleDbDataAdapter(consultac, conex)
    Dim Dset As New DataSet



    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

    End Sub
End Class
