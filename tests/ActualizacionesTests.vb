Imports System.Web.Services.Protocols
Imports BraviTro.ServicioWeb
Imports Xunit

<Collection("Servidor")>
Public Class ActualizacionesTests
    Inherits PruebaConServidor

    ' A machine of its own for each test.
    Private ReadOnly equipo As String = "PC-" & clave

    Public Sub New(ByVal servidor As Servidor)
        MyBase.New(servidor)
    End Sub

    <Fact>
    Public Sub ElCatalogoVieneDelArchivo()
        ' These expected values are fixed data the service returns; no call in these tests writes
        ' them.
        Assert.Equal({False, True}, servicio.ObtenerRutasActualizaciones().Select(Function(r) r.Internet))
        Assert.Equal({"Sistema.exe", "Reportes.dll"}, servicio.Actualizacion().Archivos.Select(Function(a) a.Nombre))
        ' A machine that has marked nothing must get the same pending list, in the same order,
        ' from all three variants.
        For Each pendientes() As Actualizacion In {servicio.ObtenerActualizaciones(equipo), servicio.ObtenerActualizacionesV2(equipo), servicio.ObtenerActualizacionesV3(equipo)}
            Assert.Equal({"Sistema-2.1", "Reportes-1.4"}, pendientes.Select(Function(a) a.Nombre))
            Assert.Equal({True, False}, pendientes.Select(Function(a) a.Critico))
            Assert.All(pendientes, Sub(a) Assert.False(a.Descargado OrElse a.Instalado OrElse a.Errores))
        Next
    End Sub

    <Fact>
    Public Sub LasMarcasCambianSoloLasActualizacionesDeEseEquipo()
        servicio.MarcarDescargado(equipo, "Sistema-2.1")
        ' Being downloaded does not take an update off the pending list, so Sistema-2.1 is still
        ' first.
        Assert.True(servicio.ObtenerActualizaciones(equipo)(0).Descargado)
        servicio.MarcarInstalado(equipo, "Sistema-2.1")
        ' Installing it removes it from the pending list. The history at 624 still lists it first.
        Assert.Equal({"Reportes-1.4"}, servicio.ObtenerActualizaciones(equipo).Select(Function(a) a.Nombre))
        Assert.True(servicio.ObtenerActualizacionesHist(equipo)(0).Instalado)
        ' An error can still be marked on an update that is already installed.
        servicio.MarcarError(equipo, "Sistema-2.1", "Sin espacio en disco")
        Dim conError As Actualizacion = servicio.ObtenerActualizacionesHist(equipo)(0)
        Assert.True(conError.Errores)
        Assert.Equal("Sin espacio en disco", conError.DescErrores)
        servicio.MarcarReinstalar(equipo, "Sistema-2.1")
        ' Reinstalling clears every flag and the error text. This puts Sistema-2.1 back on the
        ' pending list, ahead of Reportes-1.4 again.
        Dim otraVez As Actualizacion = servicio.ObtenerActualizaciones(equipo)(0)
        Assert.Equal("Sistema-2.1", otraVez.Nombre)
        Assert.False(otraVez.Descargado OrElse otraVez.Instalado OrElse otraVez.Errores)
        Assert.Null(otraVez.DescErrores)
        ' A machine whose name differs gets its own untouched copy, so the marks above do not show
        ' there.
        Assert.All(servicio.ObtenerActualizacionesHist(equipo & "-otro"), Sub(a) Assert.False(a.Descargado OrElse a.Instalado OrElse a.Errores))
        ' An update name the service lacks fails on the server, and that failure reaches the
        ' client as a SoapException.
        Assert.Throws(Of SoapException)(Sub() servicio.MarcarInstalado(equipo, "NoExiste-9.9"))
    End Sub

    <Fact>
    Public Sub ElEquipoEstaProcesandoEntreLasDosMarcas()
        ' This needs a machine that nothing has marked yet, which the per-test name provides.
        Assert.False(servicio.ValidaProcesado(equipo))
        servicio.MarcarProcesando(equipo)
        Assert.True(servicio.ValidaProcesado(equipo))
        servicio.QuitarProcesando(equipo)
        Assert.False(servicio.ValidaProcesado(equipo))
    End Sub
End Class
