Imports System.Web.Services.Protocols
Imports BraviTro.ServicioWeb
Imports Xunit

<Collection("Servidor")>
Public Class PermisosYModulosTests
    Inherits PruebaConServidor

    Public Sub New(ByVal servidor As Servidor)
        MyBase.New(servidor)
    End Sub

    <Fact>
    Public Sub GuardaCambiaYLeeLosPermisosDeUnRol()
        servicio.CrearModulo(New Modulos With {.Nombre = "Altas" & clave})
        servicio.CrearModulo(New Modulos With {.Nombre = "Bajas" & clave})
        ' Neither module sets Orden, so the test takes llaves(0) as Altas and llaves(1) as Bajas.
        ' This relies on the search returning them in creation order.
        Dim llaves() As Integer = servicio.ObtenerTodosModulosLike(clave).Select(Function(m) m.LlaveModulo).ToArray()
        servicio.CrearRol(New Rol With {.Nombre = "Rol" & clave})
        Dim llaveRol As Integer = servicio.BuscarRoles("Rol" & clave)(0).LlaveRol
        ' Both permissions of the role start with only PermiteVer set.
        servicio.Actualiza_Permisos({
            New Permiso With {.TipoPermiso = 1, .LlaveObjeto = llaveRol, .LlaveModulo = llaves(0), .PermiteVer = 1},
            New Permiso With {.TipoPermiso = 1, .LlaveObjeto = llaveRol, .LlaveModulo = llaves(1), .PermiteVer = 1}})
        ' The keys are kept from before the second save so that 676 can check that an update keeps
        ' them.
        Dim llavesPermisos() As Integer = servicio.ObtenerPermisos(1, llaveRol).Select(Function(p) p.LlavePermiso).ToArray()
        ' This save names Bajas again by type, object and module and sets only PermiteEliminar. It
        ' replaces the whole record rather than merging, which is why 674 expects PermiteVer to
        ' read 1 for Altas and 0 for Bajas.
        servicio.Actualiza_Permisos({New Permiso With {.TipoPermiso = 1, .LlaveObjeto = llaveRol, .LlaveModulo = llaves(1), .PermiteEliminar = 1}})
        Dim leidos() As Permiso = servicio.ObtenerPermisos(1, llaveRol)
        ' NombreModulo is never sent in; the read must fill it in from the module each permission
        ' points to.
        Assert.Equal({"Altas" & clave, "Bajas" & clave}, leidos.Select(Function(p) p.NombreModulo))
        Assert.Equal({1, 0}, leidos.Select(Function(p) p.PermiteVer))
        Assert.Equal(1, leidos(1).PermiteEliminar)
        Assert.Equal(llavesPermisos, leidos.Select(Function(p) p.LlavePermiso))
        Assert.Empty(servicio.ObtenerPermisos(2, llaveRol))
    End Sub

    <Fact>
    Public Sub GuardaYLeeLosPermisosEspecialesDeUnUsuario()
        Dim modulo As String = "Caja" & clave
        ' Types sent with no ID are new ones and get their IDs from the service. They are read
        ' back in the order they were saved.
        servicio.GuardarTiposPermisosEspeciales({
            New TipoPermisoEspecial With {.Modulo = modulo, .Descripcion = "Abrir"},
            New TipoPermisoEspecial With {.Modulo = modulo, .Descripcion = "Cerrar"}})
        Dim tipos() As TipoPermisoEspecial = servicio.ObtenerTiposPermisosEspeciales(modulo)
        tipos(1).Descripcion = "Cerrar el día"
        ' Saving a type that already has an ID replaces it, so only its description changes.
        servicio.GuardarTiposPermisosEspeciales({tipos(1)})
        servicio.GuardarPermisosEspeciales(New PermisosEspeciales With {.Modulo = modulo, .Usuario = "ana",
            .Permisos = {New TipoPermiso With {.Id = tipos(1).ID, .Valor = True}}})
        Dim leidos As PermisosEspeciales = servicio.ObtenerPermisosEspeciales(modulo, "ana")
        ' Every type of the module is listed. A type with no value saved for the user, such as
        ' Abrir, reads False.
        Assert.Equal({tipos(0).ID, tipos(1).ID}, leidos.Permisos.Select(Function(p) p.Id))
        Assert.Equal({"Abrir", "Cerrar el día"}, leidos.Permisos.Select(Function(p) p.Descripcion))
        Assert.Equal({False, True}, leidos.Permisos.Select(Function(p) p.Valor))
        ' Values are kept per user, so luis sees none of ana's.
        Assert.Equal({False, False}, servicio.ObtenerPermisosEspeciales(modulo, "luis").Permisos.Select(Function(p) p.Valor))
        ' An ID that is neither zero nor one the service holds makes the save fail.
        Assert.Throws(Of SoapException)(Sub() servicio.GuardarTiposPermisosEspeciales({New TipoPermisoEspecial With {.ID = -1}}))
    End Sub

    <Fact>
    Public Sub CreaEditaListaYValidaModulos()
        servicio.CrearModulo(New Modulos With {.Nombre = "Alfa" & clave, .Activo = True, .Orden = 3, .ImagenB = {1, 2, 3}})
        servicio.CrearModulo(New Modulos With {.Nombre = "Beta" & clave, .Activo = False, .Orden = 2, .ImagenB = {4}})
        servicio.CrearModulo(New Modulos With {.Nombre = "Gama" & clave, .Activo = True, .Orden = 1})
        ' The upper-case search still finds Alfa, so the name search ignores case.
        Dim alfa As Modulos = servicio.ObtenerTodosModulosLike("ALFA" & clave)(0)
        alfa.Nombre = "Delta" & clave
        servicio.EditarModulo(alfa)
        ' Only modules whose names end with clave are kept, so modules from other tests don't
        ' change the expected lists.
        Dim activos = servicio.ObtenerModulos().Where(Function(m) m.Nombre.EndsWith(clave))
        ' Beta is inactive and is dropped. The rest sort by Orden: Gama (1) comes before Delta
        ' (3), which is Alfa renamed.
        Assert.Equal({"Gama" & clave, "Delta" & clave}, activos.Select(Function(m) m.Nombre))
        Assert.Equal(New Byte() {1, 2, 3}, activos(1).ImagenB)
        Dim todos = servicio.ObtenerTodosModulos().Where(Function(m) m.Nombre.EndsWith(clave))
        ' Sorted by Orden 1, 2, 3, the list is Gama, Beta, Delta.
        Assert.Equal({"Gama" & clave, "Beta" & clave, "Delta" & clave}, todos.Select(Function(m) m.Nombre))
        ' Both Beta and Delta names contain "ta" followed by clave when case is ignored. They come
        ' back in Orden, 2 then 3.
        Assert.Equal({"Beta" & clave, "Delta" & clave}, servicio.ObtenerTodosModulosLike("TA" & clave).Select(Function(m) m.Nombre))
        ' ValidaModulo is true when no module has the name. Alfa is free again after the rename,
        ' and Delta at 714 is taken.
        Assert.True(servicio.ValidaModulo("Alfa" & clave))
        Assert.False(servicio.ValidaModulo("Delta" & clave))
    End Sub
End Class
