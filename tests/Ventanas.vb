Imports System.Reflection
Imports Aplicación_Final

' The forms share one UI, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test works on a fresh |DataDirectory| and closes the forms it opened. The forms are used
''' as the program joins them: Form1 registers a company, PrimerosPasos its first employee
''' ("Ana", key "1") and Inicio_Sesión opens Perfil.
''' </summary>
Public MustInherit Class Ventanas
    Implements IDisposable

    Protected Sub New()
        Dim carpeta As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(carpeta)
        AppDomain.CurrentDomain.SetData("DataDirectory", carpeta)
    End Sub

    ''' <summary>Clicks a button of a shown form; returns the texts of the MsgBoxes it raised, after closing them.</summary>
    Protected Shared Function Pulsar(boton As Button) As String
        Dim textos As New List(Of String)
        Using reloj As New Timer With {.Interval = 50}
            AddHandler reloj.Tick,
                Sub()
                    For Each caja As Form In Abiertas().Where(Function(f) f.GetType().Name = "MessageBoxForm")
                        textos.Add(caja.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(caja))
                        caja.Close()
                    Next
                End Sub
            reloj.Start()
            boton.PerformClick()
        End Using
        Return String.Join(" | ", textos)
    End Function

    Protected Shared Function Abiertas() As List(Of Form)
        Return Application.OpenForms.Cast(Of Form)().ToList()
    End Function

    Protected Shared Function Ultima(Of T As Form)() As T
        Return Abiertas().OfType(Of T)().Last()
    End Function

    Protected Shared Function Registrar(empresa As String, clave As String) As PrimerosPasos
        Dim inicio As New Form1
        inicio.Show()
        inicio.Eregemp.Text = empresa
        inicio.Erpass.Text = clave
        Assert.Equal(" Datos Almacenados Correctamente, Bienvenido", Pulsar(inicio.Bregistrar))
        Return Ultima(Of PrimerosPasos)()
    End Function

    ''' <summary>A new company with its first employee, logged in to its Perfil.</summary>
    Protected Shared Function Empresa(nombre As String) As Perfil
        Dim pasos As PrimerosPasos = Registrar(nombre, "clave")
        pasos.Eempleado.Text = "Ana"
        pasos.Epass.Text = "1"
        Pulsar(pasos.Bregistrar)
        Dim sesion As Inicio_Sesión = Ultima(Of Inicio_Sesión)()
        sesion.Eempleado.Text = "Ana"
        sesion.Epass.Text = "1"
        Pulsar(sesion.Button1)
        Return Ultima(Of Perfil)()
    End Function

    ''' <summary>Shows a list, opens its add window with Bagregar, types the values and stores them.</summary>
    Protected Shared Function Agregar(perfil As Perfil, lista As Button, ParamArray valores() As String) As String
        Pulsar(lista)
        Pulsar(perfil.Bagregar)
        Dim ventana As Form = Abiertas().Last()
        Dim campos = ventana.Controls.OfType(Of TextBox)().OrderBy(Function(c) c.TabIndex).ToList()
        For i As Integer = 0 To valores.Length - 1
            campos(i).Text = valores(i)
        Next
        Dim mensaje As String = Pulsar(ventana.Controls.OfType(Of Button)().Single())
        Assert.DoesNotContain(ventana, Abiertas())
        Return mensaje
    End Function

    ''' <summary>Clicks a list or search button and returns one column of the rows Perfil shows.</summary>
    Protected Shared Function Columna(perfil As Perfil, boton As Button, nombre As String) As String()
        Pulsar(boton)
        Return CType(perfil.Visor.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) r(nombre).ToString()).ToArray()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each ventana As Form In Abiertas()
            ventana.Close()
        Next
    End Sub
End Class
