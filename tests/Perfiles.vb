Imports Aplicación_Final

''' <summary>
''' Tests Perfil's lists, add windows and searches. Most tests create Acme and Otra, both with the
''' employee Ana, to prove rows stay within their company.
''' </summary>
Public Class Perfiles
    Inherits Ventanas

    <Fact>
    Public Sub AgregarClienteSoloEnSuEmpresa()
        Dim acme As Perfil = Empresa("Acme")
        Dim otra As Perfil = Empresa("Otra")
        ' The helper fills the add window's text boxes in TabIndex order: name, address, phone.
        Assert.Equal("Cliente Agregado.", Agregar(acme, acme.Bclientes, "Juan", "Calle 1", "555"))
        Assert.Equal({"Juan"}, Columna(acme, acme.Bclientes, "Nombre"))
        Assert.Equal({"555"}, Columna(acme, acme.Bclientes, "Telefono"))
        ' Otra sees no clients, so the list is filtered by company.
        Assert.Empty(Columna(otra, otra.Bclientes, "Nombre"))
    End Sub

    <Fact>
    Public Sub AgregarProductoSoloEnSuEmpresa()
        Dim acme As Perfil = Empresa("Acme")
        Dim otra As Perfil = Empresa("Otra")
        Assert.Equal("Producto Agregado.", Agregar(acme, acme.Bproductos, "Pan", "2.5"))
        Assert.Equal({"Pan"}, Columna(acme, acme.Bproductos, "Producto"))
        ' Compared through Val, so the price reads as 2.5 whether stored as a number or as text.
        Assert.Equal({2.5}, Columna(acme, acme.Bproductos, "Precio").Select(Function(p) Val(p)))
        Assert.Empty(Columna(otra, otra.Bproductos, "Producto"))
    End Sub

    <Fact>
    Public Sub AgregarEmpleadoQuePuedeIngresar()
        Dim acme As Perfil = Empresa("Acme")
        Dim otra As Perfil = Empresa("Otra")
        Assert.Equal("Empleado Agregado.", Agregar(acme, acme.Bempleados, "Luis", "2"))
        ' Both companies already have Ana from setup, yet each lists only its own employees.
        Assert.Equal({"Ana", "Luis"}, Columna(acme, acme.Bempleados, "Nombre"))
        Assert.Equal({"Ana"}, Columna(otra, otra.Bempleados, "Nombre"))

        ' The employee added above can sign in with the password typed in the add window.
        Dim sesion As New Inicio_Sesión With {.EMP = "Acme"}
        sesion.Show()
        sesion.Eempleado.Text = "Luis"
        sesion.Epass.Text = "2"
        Pulsar(sesion.Button1)
        Assert.Equal("Luis", Ultima(Of Perfil)().Empleado)
    End Sub

    <Fact>
    Public Sub AgregarVentasConTotalYEmpresaSinVentas()
        Dim acme As Perfil = Empresa("Acme")
        Dim otra As Perfil = Empresa("Otra")
        ' Sale values in field order: client, product, price. The employee is the logged-in Ana.
        Assert.Equal("Venta Agregada.", Agregar(acme, acme.Bventas, "Juan", "Pan", "12.5"))
        Agregar(acme, acme.Bventas, "Pedro", "Leche", "3")
        Assert.Equal({"Juan", "Pedro"}, Columna(acme, acme.Bventas, "Cliente"))
        Assert.Equal({"Ana", "Ana"}, Columna(acme, acme.Bventas, "Empleado"))
        ' The total is converted to Integer: 15.5 shows as 16.
        Assert.Equal({"TOTAL:", "16"}, {acme.Etiquetaaux.Text, acme.Vertotal.Text})

        ' A company without sales gets this message, an empty grid and a hidden total.
        Assert.Equal("Registra Una Venta.", Pulsar(otra.Bventas))
        Assert.Empty(CType(otra.Visor.DataSource, DataTable).Rows)
        Assert.False(otra.Vertotal.Visible)
    End Sub

    <Fact>
    Public Sub BusquedasExactas()
        Dim acme As Perfil = Empresa("Acme")
        Agregar(acme, acme.Bempleados, "Luis", "2")
        Agregar(acme, acme.Bclientes, "Juan", "Calle 1", "555")
        Agregar(acme, acme.Bclientes, "Pedro", "Calle 2", "556")
        Agregar(acme, acme.Bproductos, "Pan", "2.5")
        Agregar(acme, acme.Bproductos, "Leche", "1")
        Agregar(acme, acme.Bventas, "Juan", "Pan", "12.5")
        Agregar(acme, acme.Bventas, "Juan", "Leche", "3")
        Agregar(acme, acme.Bventas, "Pedro", "Pan", "1")
        Dim otra As Perfil = Empresa("Otra")
        ' Otra's sale to Juan must not appear in Acme's search.
        Agregar(otra, otra.Bventas, "Juan", "Pan", "100")

        Pulsar(acme.Bventas)
        ' Bbuscar sets the search label for the current list; for sales it asks for the client
        ' name.
        Pulsar(acme.Bbuscar)
        Assert.Equal("Nombre Del Cliente:", acme.Edato.Text)
        acme.Ebusca.Text = "Juan"
        ' Bbotonespecial runs the search. "Juan" matches his two Acme sales, and 12.5 + 3 = 15.5
        ' shows as 16.
        Assert.Equal({"Pan", "Leche"}, Columna(acme, acme.Bbotonespecial, "Producto"))
        Assert.Equal("16", acme.Vertotal.Text)
        acme.Ebusca.Text = "Maria"
        ' A name with no sales gives no rows and a total of 0.
        Assert.Empty(Columna(acme, acme.Bbotonespecial, "Producto"))
        Assert.Equal("0", acme.Vertotal.Text)

        Pulsar(acme.Bclientes)
        acme.Ebusca.Text = "Pedro"
        ' Exact match: "Pedro" returns only his row, not Juan's.
        Assert.Equal({"Calle 2"}, Columna(acme, acme.Bbotonespecial, "Domicilio"))

        Pulsar(acme.Bproductos)
        acme.Ebusca.Text = "Leche"
        Assert.Equal({"Leche"}, Columna(acme, acme.Bbotonespecial, "Producto"))

        Pulsar(acme.Bempleados)
        ' For employees the label asks for a number. Searching "2" finds Luis, stored second after
        ' Ana in the fresh database.
        Pulsar(acme.Bbuscar)
        Assert.Equal("Numero De Empleado:", acme.Edato.Text)
        acme.Ebusca.Text = "2"
        Assert.Equal({"Luis"}, Columna(acme, acme.Bbotonespecial, "Nombre"))
    End Sub

    <Fact>
    Public Sub SalirVuelveAForm1()
        Dim acme As Perfil = Empresa("Acme")
        ' Bsalir hides Perfil and leaves a visible Form1.
        Pulsar(acme.Bsalir)
        Assert.False(acme.Visible)
        Assert.True(Ultima(Of Form1)().Visible)
    End Sub
End Class
