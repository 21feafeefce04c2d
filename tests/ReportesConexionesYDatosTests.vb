Imports BraviTro.ServicioWeb
Imports Xunit

<Collection("Servidor")>
Public Class ReportesConexionesYDatosTests
    Inherits PruebaConServidor

    Public Sub New(ByVal servidor As Servidor)
        MyBase.New(servidor)
    End Sub

    <Fact>
    Public Sub CreaEditaLeeYEjecutaUnReporte()
        servicio.CrearReporte(New Reportes With {.NombreReporte = "Ventas" & clave, .Tamaño = 10, .StoreProcedure = "sp_Ventas", .Parametros = {
            New Parametros With {.Parametro = "Zona", .Tipo = TiposDato.Texto},
            New Parametros With {.Parametro = "Desde", .Tipo = TiposDato.Fecha},
            New Parametros With {.Parametro = "Cliente", .Tipo = TiposDato.Numerico}}})
        Dim reporte As Reportes = servicio.ObtenerReportes().Single(Function(r) r.NombreReporte = "Ventas" & clave)
        Assert.All(reporte.Parametros, Sub(p) Assert.Equal(reporte.IdReporte, p.IdReporte))
        Assert.Equal(3, reporte.Parametros.Select(Function(p) p.IdParametro).Distinct().Count())
        reporte.Tamaño = 12
        ' The added parameter also has no IDs. The edit must still keep all four parameters in
        ' order, as 742 checks.
        reporte.Parametros = reporte.Parametros.Concat({New Parametros With {.Parametro = "Activos", .Tipo = TiposDato.Boleano}}).ToArray()
        servicio.EditarReporte(reporte)
        Assert.Equal(12, servicio.ObtenerReportes().Single(Function(r) r.IdReporte = reporte.IdReporte).Tamaño)
        Assert.Equal({"Zona", "Desde", "Cliente", "Activos"}, servicio.ObtenerParametros(reporte.IdReporte).Select(Function(p) p.Parametro))
        ' Each value is matched to the parameter at the same position: Zona, Desde, Cliente,
        ' Activos.
        Dim llamada As String = servicio.EjecutarReporte(reporte.IdReporte, {
            New Resultados With {.Valor = "O'Higgins", .Tipo = TiposDato.Texto},
            New Resultados With {.Valor = "2026-01-31", .Tipo = TiposDato.Fecha},
            New Resultados With {.Valor = "5", .Tipo = TiposDato.Numerico},
            New Resultados With {.Valor = "True", .Tipo = TiposDato.Boleano}})
        ' Text and date values are quoted, with the apostrophe in O'Higgins doubled. The number
        ' stays bare and "True" becomes 1. Each is joined as @name=value with ", " after the
        ' procedure name and a space.
        Assert.Equal("sp_Ventas @Zona='O''Higgins', @Desde='2026-01-31', @Cliente=5, @Activos=1", llamada)
    End Sub

    <Fact>
    Public Sub CreaEditaYListaConexiones()
        servicio.CrearConexion(New Conexiones With {.Nombre = "Central" & clave, .Server = "db1", .BaseDatos = "ventas", .Tipo = "SQL"})
        servicio.CrearConexion(New Conexiones With {.Nombre = "Sucursal" & clave, .Server = "db2", .BaseDatos = "ventas", .Tipo = "SQL"})
        ' Single needs exactly one match, which the clave suffix on the names keeps true.
        Dim sucursal As Conexiones = servicio.ObtenerConexiones().Single(Function(c) c.Nombre = "Sucursal" & clave)
        sucursal.Server = "db3"
        servicio.EditarConexion(sucursal)
        Dim nuestras = servicio.ObtenerConexiones().Where(Function(c) c.Nombre.EndsWith(clave))
        ' The connections come back in creation order, and only Sucursal's server changed.
        Assert.Equal({"db1", "db3"}, nuestras.Select(Function(c) c.Server))
        Assert.NotEqual(nuestras(0).ID, nuestras(1).ID)
    End Sub

    <Fact>
    Public Sub LosDatosGeneralesVienenDelArchivo()
        Dim dato As Dato = servicio.Datos()
        Assert.Equal({"Comercial del Norte", "Av. Juárez 100, Monterrey", "81 1234 5678"}, {dato.Dato1, dato.Dato2, dato.Dato3})
        ' The image must come back byte for byte equal to the decoded Base64 text.
        Assert.Equal(Convert.FromBase64String("R0lGODlhAQABAAAAACw="), dato.Imagen)
    End Sub
End Class
