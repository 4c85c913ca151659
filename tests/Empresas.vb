Imports Aplicación_Final

''' <summary>
''' Covers company registration, first-employee login and the company key check, each on a fresh
''' data folder.
''' </summary>
Public Class Empresas
    Inherits Ventanas

    <Fact>
    Public Sub RegistroPrimerosPasosEIngresos()
        ' Registrar already asserts the success message and returns the PrimerosPasos it opened.
        Dim pasos As PrimerosPasos = Registrar("Acme", "ClaveAcme1")
        Assert.Equal("Acme", pasos.Enombre.Text)
        pasos.Eempleado.Text = "Ana"
        pasos.Epass.Text = "PassAna1"
        Pulsar(pasos.Bregistrar)
        Assert.False(pasos.Visible)
        ' Ultima takes the most recently opened Inicio_Sesión, the one PrimerosPasos just showed.
        Dim sesion As Inicio_Sesión = Ultima(Of Inicio_Sesión)()
        Assert.Equal("Acme", sesion.EMP)

        sesion.Eempleado.Text = "Ana"
        sesion.Epass.Text = "PassAna1"
        Pulsar(sesion.Button1)
        Dim perfil As Perfil = Ultima(Of Perfil)()
        ' The welcome text has two spaces; Perfil also keeps the employee and company in fields.
        Assert.Equal({"Bienvenido:  Ana", "Acme", "Ana", "Acme"}, {perfil.VerEmpleado.Text, perfil.Snombre.Text, perfil.Empleado, perfil.Empresa})

        Dim inicio As New Form1
        inicio.Show()
        inicio.Eusuario.Text = "Acme"
        inicio.Eclave.Text = "ClaveAcme1"
        Pulsar(inicio.Bingresar)
        Assert.False(inicio.Visible)
        ' Entering with the company key opens a new Inicio_Sesión instead of reusing the earlier
        ' one.
        Assert.NotSame(sesion, Ultima(Of Inicio_Sesión)())
        Assert.Equal("Acme", Ultima(Of Inicio_Sesión)().EMP)

        ' The key and the password are kept hashed, never as typed.
        Dim datos As String = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.GetData("DataDirectory"), "BD2.mdb"))
        ' The file is read as plain text; neither typed secret may appear, since both are stored
        ' hashed.
        Assert.DoesNotContain("ClaveAcme1", datos)
        Assert.DoesNotContain("PassAna1", datos)
    End Sub

    <Fact>
    Public Sub ClaveDeEmpresaIncorrecta()
        Registrar("Acme", "k1")
        Dim inicio As New Form1
        inicio.Show()
        inicio.Eusuario.Text = "Acme"
        inicio.Eclave.Text = "k2"
        ' A wrong key yields this message and Form1 stays shown.
        Assert.Equal("Datos Incorrectos.", Pulsar(inicio.Bingresar))
        Assert.True(inicio.Visible)
    End Sub

    <Fact>
    Public Sub EmpleadoNoEncontrado()
        Empresa("Acme")
        ' Two failures: a wrong password in an existing company, and an unknown company. Both must
        ' give the same message.
        For Each intento In {({"Acme", "Ana", "2"}), ({"Nadie", "Ana", "1"})}
            Dim sesion As New Inicio_Sesión With {.EMP = intento(0)}
            sesion.Show()
            sesion.Eempleado.Text = intento(1)
            sesion.Epass.Text = intento(2)
            Assert.Equal("No Se Encontro El Empleado.", Pulsar(sesion.Button1))
        Next
    End Sub
End Class
