Imports System.Reflection
Imports System.Threading
Imports System.Web.Services.Protocols
Imports BraviTro.ServicioWeb
Imports Xunit

''' <summary>
''' Joining the "Servidor" collection makes xUnit hand every test here the one shared Servidor
''' fixture, started once for the whole run, and keeps these tests from running in parallel with one
''' another.
''' </summary>
<Collection("Servidor")>
Public Class UsuariosYRolesTests
    Inherits PruebaConServidor

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test and passes in the shared fixture, so
    ''' every test gets a fresh client and its own value of clave.
    ''' </summary>
    Public Sub New(ByVal servidor As Servidor)
        MyBase.New(servidor)
    End Sub

    <Fact>
    Public Sub ElServicioResponde()
        Assert.True(servicio.EstaActivo())
    End Sub

    <Fact>
    Public Sub IniciaSesionUnUsuarioActivoConSuContrasena()
        ' The second user is created inactive with the same password, so the check below shows
        ' that an inactive account is refused even with a correct password.
        servicio.CrearUsuario(New Usuario With {.Usuario1 = "ana" & clave, .Password = "secreto", .Nombre = "Ana", .Activo = True})
        servicio.CrearUsuario(New Usuario With {.Usuario1 = "baja" & clave, .Password = "secreto", .Activo = False})
        Assert.Equal("Ana", servicio.ObtenerLogin("ana" & clave, "secreto").Nombre)
        Assert.Null(servicio.ObtenerLogin("ana" & clave, "otra"))
        Assert.Null(servicio.ObtenerLogin("baja" & clave, "secreto"))
        Assert.True(servicio.AutentificarDominioLogin("ana" & clave, "secreto", "DOMINIO"))
        Assert.False(servicio.AutentificarDominioLogin("ana" & clave, "otra", "DOMINIO"))
    End Sub

    <Fact>
    Public Sub CreaModificaListaYBuscaUsuarios()
        servicio.CrearRol(New Rol With {.Nombre = "Rol" & clave})
        Dim llaveRol As Integer = servicio.BuscarRoles("Rol" & clave)(0).LlaveRol
        Assert.True(servicio.CrearUsuario(New Usuario With {.Usuario1 = "luis" & clave, .Nombre = "Luis", .Rol = llaveRol}))
        Assert.True(servicio.CrearUsuario(New Usuario With {.Usuario1 = "eva" & clave, .Nombre = "Eva" & clave, .Rol = llaveRol}))
        ' Reusing the user name of luis is expected to return False even though the other fields
        ' differ, so duplicates are judged by Usuario1 alone.
        Assert.False(servicio.CrearUsuario(New Usuario With {.Usuario1 = "luis" & clave, .Nombre = "Otro"}))
        ' Searching with "LUIS" in upper case expects a match, so the search ignores case.
        Dim luis As Usuario = Assert.Single(servicio.BuscarUsuario("LUIS" & clave))
        Assert.Equal(Date.Today, luis.FechaAlta)
        luis.Nombre = "Luis Cambiado"
        ' Setting Rol to 0 takes luis out of the role, so ObtenerUsuariosXRol at the end should
        ' return only eva.
        luis.Rol = 0
        servicio.Modifica_Usuario(luis)
        Assert.Contains(servicio.ObtenerUsuarios(), Function(u) u.LlaveUsuario = luis.LlaveUsuario AndAlso u.Nombre = "Luis Cambiado")
        Assert.Equal("eva" & clave, Assert.Single(servicio.BuscarUsuario("eva" & clave.ToUpper())).Usuario1)
        Assert.Equal("eva" & clave, Assert.Single(servicio.ObtenerUsuariosXRol(llaveRol)).Usuario1)
    End Sub

    <Fact>
    Public Sub CreaModificaBuscaYEliminaRoles()
        servicio.CrearRol(New Rol With {.Nombre = "Ventas" & clave, .Activo = True})
        servicio.CrearRol(New Rol With {.Nombre = "Compras" & clave})
        Dim ventas As Rol = Assert.Single(servicio.BuscarRoles("VENTAS" & clave))
        Dim compras As Rol = Assert.Single(servicio.BuscarRoles("compras" & clave))
        Assert.NotEqual(ventas.LlaveRol, compras.LlaveRol)
        compras.Descripcion = "Cambiado"
        servicio.ModificaRol(compras)
        ' With ventas deleted, only compras should remain among the roles ending in this test's
        ' clave, and it should carry the changed description.
        servicio.EliminaRol(ventas.LlaveRol)
        Dim quedan = servicio.ObtenerRoles().Where(Function(r) r.Nombre.EndsWith(clave))
        Assert.Equal("Cambiado", Assert.Single(quedan).Descripcion)
    End Sub

    <Fact>
    Public Sub LaLlamadaAsincronaTraeElResultadoYElEstado()
        servicio.CrearRol(New Rol With {.Nombre = "Asinc" & clave})
        Dim recibido As BuscarRolesCompletedEventArgs = Nothing
        Dim listo As New ManualResetEvent(False)
        ' The Completed event fires on another thread, so the handler keeps the arguments and sets
        ' the event that the test thread waits on.
        AddHandler servicio.BuscarRolesCompleted, Sub(s, e)
                                                       recibido = e
                                                       listo.Set()
                                                   End Sub
        servicio.BuscarRolesAsync("Asinc" & clave, "estado")
        ' WaitOne returns False after 30000 ms, so a reply that never arrives fails the assertion
        ' instead of hanging the run.
        Assert.True(listo.WaitOne(30000))
        Assert.Equal("estado", recibido.UserState)
        Assert.Equal("Asinc" & clave, Assert.Single(recibido.Result).Nombre)
    End Sub

    <Fact>
    Public Sub UnaLlamadaQueFallaLanzaSoapExceptionEnAmbasFormas()
        ' Key -1 is expected to make each call fail on the service, and the synchronous proxy
        ' throws that failure as a SoapException.
        Assert.Throws(Of SoapException)(Sub() servicio.ModificaRol(New Rol With {.LlaveRol = -1}))
        Assert.Throws(Of SoapException)(Sub() servicio.EliminaRol(-1))
        Assert.Throws(Of SoapException)(Sub() servicio.Modifica_Usuario(New Usuario With {.LlaveUsuario = -1}))
        Dim recibido As CrearUsuarioCompletedEventArgs = Nothing
        Dim listo As New ManualResetEvent(False)
        AddHandler servicio.CrearUsuarioCompleted, Sub(s, e)
                                                       recibido = e
                                                       listo.Set()
                                                   End Sub
        ' In the asynchronous form the failure is not thrown; it arrives in e.Error, and reading
        ' Result rethrows it wrapped in a TargetInvocationException.
        servicio.CrearUsuarioAsync(Nothing, "estado")
        Assert.True(listo.WaitOne(30000))
        Assert.IsType(Of SoapException)(recibido.Error)
        Assert.Throws(Of TargetInvocationException)(Function() recibido.Result)
    End Sub
End Class
