' Example: uses the client against the service whose address is the only argument,
' e.g. http://127.0.0.1:8080/Servicio.asmx
Imports System.Threading
Imports BraviTro.ServicioWeb

Module Programa
    Sub Main(ByVal args() As String)
        ' The service address comes only from the first argument; run without one and args(0)
        ' throws before any call is made.
        Dim servicio As New Servicio With {.Url = args(0)}
        Console.WriteLine("Servicio activo: " & servicio.EstaActivo())

        servicio.CrearRol(New Rol With {.Nombre = "Ventas", .Descripcion = "Equipo de ventas", .Activo = True})
        ' Last() takes the final role the search returns, and the example treats it as the one
        ' just created.
        Dim rol As Rol = servicio.BuscarRoles("Ventas").Last()
        Console.WriteLine("Rol creado: " & rol.LlaveRol & " " & rol.Nombre)

        Dim creado As Boolean = servicio.CrearUsuario(New Usuario With {.Usuario1 = "ana", .Password = "secreto", .Nombre = "Ana", .AppPat = "López", .Rol = rol.LlaveRol, .Activo = True})
        Console.WriteLine(If(creado, "Usuario creado: ana", "El usuario ana ya existía"))

        Dim usuario As Usuario = servicio.ObtenerLogin("ana", "secreto")
        Console.WriteLine("Sesión iniciada como: " & usuario.Nombre & " " & usuario.AppPat)

        ' ObtenerRolesAsync returns at once and its handler runs later on another thread, so
        ' WaitOne keeps Main from ending before the roles are printed; the handler's Set releases
        ' it.
        Dim listo As New ManualResetEvent(False)
        AddHandler servicio.ObtenerRolesCompleted,
            Sub(sender, e)
                For Each r As Rol In e.Result
                    Console.WriteLine("Rol: " & r.LlaveRol & " " & r.Nombre & " (" & r.Descripcion & ")")
                Next
                listo.Set()
            End Sub
        servicio.ObtenerRolesAsync()
        listo.WaitOne()
    End Sub
End Module
