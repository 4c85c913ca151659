' A Windows form that lists one company's sales, clients, products or employees from an Access
' database in the Visor grid, and opens matching add and search actions. Each list button sets
' Control to a mode (1 sales, 2 clients, 3 products, 4 employees), runs a query filtered by
' Empresa and binds the result to Visor. Bagregar, Bbuscar and Bbotonespecial all branch on
' Control, so a list button must be pressed first; until then Control is 0 and they do nothing.
' Empresa and Empleado are public and are not assigned anywhere in this class, so they must be set
' before the form is used.
Imports System.Data.OleDb

Public Class Perfil
    ''' <summary>
    ''' Company key used in every WHERE clause; when it is Nothing, an empty string is sent as the
    ''' parameter instead.
    ''' </summary>
    Public Empresa As String
    ''' <summary>
    ''' Passed on to the sales and products add forms; no query here filters on it.
    ''' </summary>
    Public Empleado As String
    ''' <summary>
    ''' Current mode chosen by the last list button: 1 sales, 2 clients, 3 products, 4 employees, 0
    ''' before any choice.
    ''' </summary>
    Dim Control As Integer
    ''' <summary>
    ''' Text of the latest search, copied from Ebusca each time Bbotonespecial runs.
    ''' </summary>
    Dim busqueda As String
    Private Sub Perfil_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    End Sub


    Private Sub Fecha_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Switches to client mode and hides the total label and value, since only the sales views fill
    ''' them.
    ''' </summary>
    Private Sub Bclientes_Click(sender As Object, e As EventArgs) Handles Bclientes.Click
        Control = 2
        Visor.Visible = True
        Bbuscar.Visible = True
        Bagregar.Visible = True
        Etiquetaaux.Visible = False
        Vertotal.Visible = False
        Dim conexion As OleDbConnection
        ' The connection is not opened here because OleDbDataAdapter.Fill opens a closed
        ' connection itself and closes it again afterwards.
        conexion = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\BD2.mdb")
        Dim consulta As String
        ' OleDb binds "?" placeholders by position, not by name, so parameters must be added in
        ' the same order as the placeholders appear.
        consulta = "SELECT Id, Nombre, Domicilio, Telefono FROM [Clientes] WHERE Empresa=?"
        Dim adaptador As New OleDbDataAdapter(consulta, conexion)
        adaptador.SelectCommand.Parameters.AddWithValue("?", If(Empresa, ""))
        Dim DS As New DataSet()
        ' "[Empresa]", brackets included, is only the name of the in-memory DataTable and must be
        ' repeated exactly in the later lookups; it is not a database table.
        DS.Tables.Add("[Empresa]")
        adaptador.Fill(DS.Tables("[Empresa]"))
        Visor.DataSource = DS.Tables("[Empresa]")

    End Sub

    ''' <summary>
    ''' Switches to sales mode; the total label is shown only when the company has at least one
    ''' sale.
    ''' </summary>
    Private Sub Bventas_Click(sender As Object, e As EventArgs) Handles Bventas.Click
        Control = 1
        Bbuscar.Visible = True
        Visor.Visible = True
        Bagregar.Visible = True
        Dim conexion As OleDbConnection
        conexion = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\BD2.mdb")
        Dim consulta As String
        consulta = "SELECT Id, Cliente, Empleado, Producto, Precio FROM [Ventas] WHERE Empresa=?"
        Dim adaptador As New OleDbDataAdapter(consulta, conexion)
        adaptador.SelectCommand.Parameters.AddWithValue("?", If(Empresa, ""))
        Dim DS As New DataSet()
        DS.Tables.Add("[Empresa]")
        adaptador.Fill(DS.Tables("[Empresa]"))
        ' An empty result still gets bound below, so the grid clears and the message prompts the
        ' user to add a sale.
        If (DS.Tables("[Empresa]").Rows.Count = 0) Then
            MsgBox("Registra Una Venta.")
        End If
        Visor.DataSource = DS.Tables("[Empresa]")

        ' The total is the SUM of Precio over the same company filter as the list; for example,
        ' sales priced 10, 20 and 15 make Vertotal show 45.
        If (DS.Tables("[Empresa]").Rows.Count > 0) Then
            Dim consultaTotal As String
            consultaTotal = "SELECT SUM(Precio) FROM [Ventas] WHERE Empresa=?"
            Dim comandoTotal As New OleDbCommand(consultaTotal, conexion)
            comandoTotal.Parameters.AddWithValue("?", If(Empresa, ""))
            Etiquetaaux.Visible = True
            Etiquetaaux.Text = "TOTAL:"
            Vertotal.Visible = True
            ' Unlike Fill, ExecuteScalar needs an already open connection, so it is opened just
            ' for this call and closed right after.
            conexion.Open()
            Dim Total As Integer = comandoTotal.ExecuteScalar()
            conexion.Close()
            Vertotal.Text = Total

        End If

    End Sub

    ''' <summary>
    ''' Switches to employee mode, listing employee number and name only.
    ''' </summary>
    Private Sub Bempleados_Click(sender As Object, e As EventArgs) Handles Bempleados.Click
        Control = 4
        Visor.Visible = True
        Bbuscar.Visible = True
        Bagregar.Visible = True
        Etiquetaaux.Visible = False
        Vertotal.Visible = False
        Dim conexion As OleDbConnection
        conexion = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\BD2.mdb")
        Dim consulta As String
        consulta = "SELECT Id_Empleado, Nombre FROM [Empleados] WHERE Empresa=?"
        Dim adaptador As New OleDbDataAdapter(consulta, conexion)
        adaptador.SelectCommand.Parameters.AddWithValue("?", If(Empresa, ""))
        Dim DS As New DataSet()
        DS.Tables.Add("[Empresa]")
        adaptador.Fill(DS.Tables("[Empresa]"))
        Visor.DataSource = DS.Tables("[Empresa]")

    End Sub

    ''' <summary>
    ''' Opens a new, non-modal add form for the current mode; nothing here reloads Visor afterwards,
    ''' so the user has to press the list button again to see new rows.
    ''' </summary>
    Private Sub Bagregar_Click(sender As Object, e As EventArgs) Handles Bagregar.Click

        If (Control = 2) Then
            Dim AgregarCliente As New Agregar
            AgregarCliente.Empresa = Empresa
            AgregarCliente.Show()
        End If

        If (Control = 1) Then
            Dim AgregarVentas As New Agregar_Ventas
            AgregarVentas.Empleado = Empleado
            AgregarVentas.Empresa = Empresa
            AgregarVentas.Show()
        End If

        ' The products add form receives the company and the employee through its emp and emple
        ' fields.
        If (Control = 3) Then
            Dim AgregarProductos As New Agregar_Productos
            AgregarProductos.emp = Empresa
            AgregarProductos.emple = Empleado
            AgregarProductos.Show()
        End If

        If (Control = 4) Then
            Dim AgregarEmpleados As New Agregar_Empleados
            AgregarEmpleados.emp = Empresa
            AgregarEmpleados.Show()
        End If

    End Sub

    ''' <summary>
    ''' Switches to product mode, listing id, name and price.
    ''' </summary>
    Private Sub Bproductos_Click(sender As Object, e As EventArgs) Handles Bproductos.Click
        Control = 3
        Visor.Visible = True
        Bbuscar.Visible = True
        Bagregar.Visible = True
        Etiquetaaux.Visible = False
        Vertotal.Visible = False
        Dim conexion As OleDbConnection
        conexion = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\BD2.mdb")
        Dim consulta As String
        consulta = "SELECT Id, Producto, Precio FROM [Productos] WHERE Empresa=?"
        Dim adaptador As New OleDbDataAdapter(consulta, conexion)
        adaptador.SelectCommand.Parameters.AddWithValue("?", If(Empresa, ""))
        Dim DS As New DataSet()
        DS.Tables.Add("[Empresa]")
        adaptador.Fill(DS.Tables("[Empresa]"))
        Visor.DataSource = DS.Tables("[Empresa]")

    End Sub

    ''' <summary>
    ''' Only reveals the search box and sets its prompt for the current mode; the query itself runs
    ''' in Bbotonespecial.
    ''' </summary>
    Private Sub Bbuscar_Click(sender As Object, e As EventArgs) Handles Bbuscar.Click
        If (Control = 1) Then
            Edato.Visible = True
            Edato.Text = "Nombre Del Cliente:"
            Ebusca.Visible = True
            Bbotonespecial.Visible = True
            Bbotonespecial.Text = "Buscar."
        End If
        If (Control = 2) Then
            Edato.Visible = True
            Edato.Text = "Nombre del Cliente:"
            Ebusca.Visible = True
            Bbotonespecial.Visible = True
            Bbotonespecial.Text = "Buscar."
        End If
        If (Control = 3) Then
            Edato.Visible = True
            Edato.Text = "Nombre Del Producto:"
            Ebusca.Visible = True
            Bbotonespecial.Visible = True
            Bbotonespecial.Text = "Buscar."
        End If
        If (Control = 4) Then
            Edato.Visible = True
            Edato.Text = "Numero De Empleado:"
            Ebusca.Visible = True
            Bbotonespecial.Visible = True
            Bbotonespecial.Text = "Buscar."
        End If
    End Sub


    ''' <summary>
    ''' Runs the search for the current mode using equality on the typed text, so matches are exact:
    ''' searching "Ana" does not find "Ana Lopez".
    ''' </summary>
    Private Sub Bbotonespecial_Click(sender As Object, e As EventArgs) Handles Bbotonespecial.Click

        If (Control = 1) Then
            busqueda = Ebusca.Text

            Dim conexion As OleDbConnection
            conexion = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\BD2.mdb")
            Dim consulta As String
            consulta = "SELECT Id, Cliente, Empleado, Producto, Precio FROM [Ventas] WHERE Empresa=? AND Cliente=?"
            Dim adaptador As New OleDbDataAdapter(consulta, conexion)
            adaptador.SelectCommand.Parameters.AddWithValue("?", If(Empresa, ""))
            ' The client name is added after Empresa to match the placeholder order "Empresa=? AND
            ' Cliente=?".
            adaptador.SelectCommand.Parameters.AddWithValue("?", busqueda)
            Dim consultaTotal As String
            consultaTotal = "SELECT SUM(Precio) FROM [Ventas] WHERE Empresa=? AND Cliente=?"
            ' Shares the same connection as the adapter; the list is filled first, which leaves
            ' the connection closed again before the explicit Open below.
            Dim comandoTotal As New OleDbCommand(consultaTotal, conexion)
            comandoTotal.Parameters.AddWithValue("?", If(Empresa, ""))
            comandoTotal.Parameters.AddWithValue("?", busqueda)
            Dim DS As New DataSet()
            DS.Tables.Add("[Empresa]")
            adaptador.Fill(DS.Tables("[Empresa]"))
            Visor.DataSource = DS.Tables("[Empresa]")
            Etiquetaaux.Visible = True
            Etiquetaaux.Text = "TOTAL:"
            Vertotal.Visible = True
            conexion.Open()
            Dim resultado As Object = comandoTotal.ExecuteScalar()
            ' SUM returns DBNull when no row matches, so that case is turned into 0; a client with
            ' no sales shows "TOTAL: 0".
            Dim Total As Integer = If(IsDBNull(resultado), 0, CInt(resultado))
            conexion.Close()

            Vertotal.Text = Total

        End If

        If (Control = 2) Then
            busqueda = Ebusca.Text

            Dim conexion As OleDbConnection
            conexion = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\BD2.mdb")
            Dim consulta As String
            ' Client search matches on Nombre, the same field whose prompt Bbuscar shows in mode
            ' 2.
            consulta = "SELECT Id, Nombre, Domicilio, Telefono FROM [Clientes] WHERE Empresa=? AND Nombre=?"
            Dim adaptador As New OleDbDataAdapter(consulta, conexion)
            adaptador.SelectCommand.Parameters.AddWithValue("?", If(Empresa, ""))
            adaptador.SelectCommand.Parameters.AddWithValue("?", busqueda)
            Dim DS As New DataSet()
            DS.Tables.Add("[Empresa]")
            adaptador.Fill(DS.Tables("[Empresa]"))
            Visor.DataSource = DS.Tables("[Empresa]")
        End If

        If (Control = 3) Then

            busqueda = Ebusca.Text

            Dim conexion As OleDbConnection
            conexion = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\BD2.mdb")
            Dim consulta As String
            ' Product search matches the Producto column against the typed name.
            consulta = "SELECT Id, Producto, Precio FROM [Productos] WHERE Empresa=? AND Producto=?"
            Dim adaptador As New OleDbDataAdapter(consulta, conexion)
            adaptador.SelectCommand.Parameters.AddWithValue("?", If(Empresa, ""))
            adaptador.SelectCommand.Parameters.AddWithValue("?", busqueda)
            Dim DS As New DataSet()
            DS.Tables.Add("[Empresa]")
            adaptador.Fill(DS.Tables("[Empresa]"))
            Visor.DataSource = DS.Tables("[Empresa]")
        End If

        If (Control = 4) Then
            busqueda = Ebusca.Text

            Dim conexion As OleDbConnection
            conexion = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\BD2.mdb")
            Dim consulta As String
            ' Employee search compares Id_Empleado with the typed text, matching the "Numero De
            ' Empleado" prompt rather than a name.
            consulta = "SELECT Id_Empleado, Nombre FROM [Empleados] WHERE Empresa=? AND Id_Empleado=?"
            Dim adaptador As New OleDbDataAdapter(consulta, conexion)
            adaptador.SelectCommand.Parameters.AddWithValue("?", If(Empresa, ""))
            adaptador.SelectCommand.Parameters.AddWithValue("?", busqueda)
            Dim DS As New DataSet()
            DS.Tables.Add("[Empresa]")
            adaptador.Fill(DS.Tables("[Empresa]"))
            Visor.DataSource = DS.Tables("[Empresa]")
        End If
    End Sub
    ''' <summary>
    ''' Only in sales mode, shows the box with a sale-number prompt and relabels the special button
    ''' "Eliminar."; Bbotonespecial itself does not read that caption.
    ''' </summary>
    Private Sub Beliminar_Click(sender As Object, e As EventArgs)

        If (Control = 1) Then
            Edato.Visible = True
            Ebusca.Visible = True
            Bbotonespecial.Visible = True
            Edato.Text = "Numero de venta:"
            Bbotonespecial.Text = "Eliminar."
        End If

    End Sub

    ''' <summary>
    ''' Forces Control to 4 while showing a sale-number prompt, so a later Bbotonespecial press runs
    ''' the employee lookup.
    ''' </summary>
    Private Sub Bmodificar_Click(sender As Object, e As EventArgs)
        Control = 4
        Edato.Visible = True
        Edato.Text = "Numero de venta:"
        Ebusca.Visible = True
        Bbotonespecial.Visible = True
        Bbotonespecial.Text = "Buscar."

    End Sub

    ''' <summary>
    ''' Shows a new Form1 and hides this form instead of closing it, so this instance and its
    ''' Empresa remain in memory.
    ''' </summary>
    Private Sub Bsalir_Click(sender As Object, e As EventArgs) Handles Bsalir.Click
        Dim salir As New Form1
        salir.Show()
        Me.Hide()
    End Sub
End Class
