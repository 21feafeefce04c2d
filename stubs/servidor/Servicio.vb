' Stand-in for the real service: does what ../../shared/operaciones.md says for each operation,
' keeping its records in memory for as long as the program runs.
Imports System.Web.Services
Imports BraviTro.ServicioWeb

<WebService([Namespace]:="http://tempuri.org/"),
 WebServiceBinding(Name:="ServicioSoap", [Namespace]:="http://tempuri.org/")>
Public Class Servicio
    Inherits WebService

    Private Shared ReadOnly usuarios As New List(Of Usuario)
    Private Shared ReadOnly roles As New List(Of Rol)
    Private Shared ReadOnly permisos As New List(Of Permiso)
    Private Shared ReadOnly tiposEspeciales As New List(Of TipoPermisoEspecial)
    ''' <summary>The Valor of each special permission, by Modulo, Usuario and Id.</summary>
    Private Shared ReadOnly valoresEspeciales As New Dictionary(Of String, Boolean)
    Private Shared ReadOnly modulos As New List(Of Modulos)
    Private Shared ReadOnly reportes As New List(Of Reportes)
    Private Shared ReadOnly conexiones As New List(Of Conexiones)
    ''' <summary>Each machine's own copy of the file's updates, whose flags the marks change.</summary>
    Private Shared ReadOnly equipos As New Dictionary(Of String, List(Of Actualizacion))
    Private Shared ReadOnly procesando As New HashSet(Of String)
    Private Shared ReadOnly ultimasLlaves As New Dictionary(Of String, Integer)

    ''' <summary>The next key of a kind of record: 1, 2, 3...</summary>
    Private Shared Function NuevaLlave(ByVal tipo As String) As Integer
        Dim ultima As Integer = 0
        ultimasLlaves.TryGetValue(tipo, ultima)
        ultimasLlaves(tipo) = ultima + 1
        Return ultima + 1
    End Function

    ''' <summary>Where the record with that key stands; a key it does not hold throws.</summary>
    Private Shared Function Posicion(Of T)(ByVal lista As List(Of T), ByVal conLlave As Predicate(Of T)) As Integer
        Dim i As Integer = lista.FindIndex(conLlave)
        If i < 0 Then Throw New ArgumentException("No existe un registro con esa llave.")
        Return i
    End Function

    Private Shared Function Contiene(ByVal texto As String, ByVal parte As String) As Boolean
        Return texto IsNot Nothing AndAlso texto.IndexOf(parte, StringComparison.OrdinalIgnoreCase) >= 0
    End Function

    <WebMethod()>
    Public Function EstaActivo() As Boolean
        Return True
    End Function

    <WebMethod()>
    Public Function ObtenerLogin(ByVal usuario As String, ByVal password As String) As Usuario
        Return usuarios.Find(Function(u) u.Activo AndAlso u.Usuario1 = usuario AndAlso u.Password = password)
    End Function

    ''' <summary>Stand-in for the domain sign-in: the service's own users stand for the domain's.</summary>
    <WebMethod()>
    Public Function AutentificarDominioLogin(ByVal usuario As String, ByVal password As String, ByVal dominio As String) As Boolean
        Return ObtenerLogin(usuario, password) IsNot Nothing
    End Function

    <WebMethod()>
    Public Function ObtenerUsuarios() As Usuario()
        Return usuarios.ToArray()
    End Function

    <WebMethod()>
    Public Function BuscarUsuario(ByVal usuario As String) As Usuario()
        Return usuarios.FindAll(Function(u) Contiene(u.Usuario1, usuario) OrElse Contiene(u.Nombre, usuario)).ToArray()
    End Function

    <WebMethod()>
    Public Function ObtenerUsuariosXRol(ByVal llaveRol As Integer) As Usuario()
        Return usuarios.FindAll(Function(u) u.Rol = llaveRol).ToArray()
    End Function

    <WebMethod()>
    Public Function CrearUsuario(ByVal usuario As Usuario) As Boolean
        If usuarios.Exists(Function(u) u.Usuario1 = usuario.Usuario1) Then Return False
        usuario.LlaveUsuario = NuevaLlave("Usuario")
        usuario.FechaAlta = Date.Today
        usuarios.Add(usuario)
        Return True
    End Function

    <WebMethod()>
    Public Sub Modifica_Usuario(ByVal usuario As Usuario)
        usuarios(Posicion(usuarios, Function(u) u.LlaveUsuario = usuario.LlaveUsuario)) = usuario
    End Sub

    <WebMethod()>
    Public Function ObtenerRoles() As Rol()
        Return roles.ToArray()
    End Function

    <WebMethod()>
    Public Function BuscarRoles(ByVal nombre As String) As Rol()
        Return roles.FindAll(Function(r) Contiene(r.Nombre, nombre)).ToArray()
    End Function

    <WebMethod()>
    Public Sub CrearRol(ByVal rol As Rol)
        rol.LlaveRol = NuevaLlave("Rol")
        roles.Add(rol)
    End Sub

    <WebMethod()>
    Public Sub ModificaRol(ByVal rol As Rol)
        roles(Posicion(roles, Function(r) r.LlaveRol = rol.LlaveRol)) = rol
    End Sub

    <WebMethod()>
    Public Sub EliminaRol(ByVal llaveRol As Integer)
        roles.RemoveAt(Posicion(roles, Function(r) r.LlaveRol = llaveRol))
    End Sub

    <WebMethod()>
    Public Function ObtenerPermisos(ByVal tipoPermiso As Integer, ByVal llaveObjeto As Integer) As Permiso()
        Dim encontrados As List(Of Permiso) = permisos.FindAll(Function(p) p.TipoPermiso = tipoPermiso AndAlso p.LlaveObjeto = llaveObjeto)
        For Each p As Permiso In encontrados
            p.NombreModulo = modulos.Find(Function(m) m.LlaveModulo = p.LlaveModulo)?.Nombre
        Next
        Return encontrados.ToArray()
    End Function

    <WebMethod()>
    Public Sub Actualiza_Permisos(ByVal permisos() As Permiso)
        For Each nuevo As Permiso In permisos
            Dim i As Integer = Servicio.permisos.FindIndex(Function(p) p.TipoPermiso = nuevo.TipoPermiso AndAlso p.LlaveObjeto = nuevo.LlaveObjeto AndAlso p.LlaveModulo = nuevo.LlaveModulo)
            If i >= 0 Then
                nuevo.LlavePermiso = Servicio.permisos(i).LlavePermiso
                Servicio.permisos(i) = nuevo
            Else
                nuevo.LlavePermiso = NuevaLlave("Permiso")
                Servicio.permisos.Add(nuevo)
            End If
        Next
    End Sub

    <WebMethod()>
    Public Sub GuardarTiposPermisosEspeciales(ByVal tipos() As TipoPermisoEspecial)
        For Each tipo As TipoPermisoEspecial In tipos
            If tipo.ID = 0 Then
                tipo.ID = NuevaLlave("TipoPermisoEspecial")
                tiposEspeciales.Add(tipo)
            Else
                tiposEspeciales(Posicion(tiposEspeciales, Function(t) t.ID = tipo.ID)) = tipo
            End If
        Next
    End Sub

    <WebMethod()>
    Public Function ObtenerTiposPermisosEspeciales(ByVal modulo As String) As TipoPermisoEspecial()
        Return tiposEspeciales.FindAll(Function(t) t.Modulo = modulo).ToArray()
    End Function

    <WebMethod()>
    Public Sub GuardarPermisosEspeciales(ByVal permisos As PermisosEspeciales)
        For Each permiso As TipoPermiso In permisos.Permisos
            valoresEspeciales(permisos.Modulo & vbTab & permisos.Usuario & vbTab & permiso.Id) = permiso.Valor
        Next
    End Sub

    <WebMethod()>
    Public Function ObtenerPermisosEspeciales(ByVal modulo As String, ByVal usuario As String) As PermisosEspeciales
        Dim resultado As New PermisosEspeciales With {.Modulo = modulo, .Usuario = usuario}
        resultado.Permisos = ObtenerTiposPermisosEspeciales(modulo).Select(
            Function(t)
                Dim valor As Boolean = False
                valoresEspeciales.TryGetValue(modulo & vbTab & usuario & vbTab & t.ID, valor)
                Return New TipoPermiso With {.Id = t.ID, .Descripcion = t.Descripcion, .Valor = valor}
            End Function).ToArray()
        Return resultado
    End Function

    <WebMethod()>
    Public Sub CrearModulo(ByVal modulo As Modulos)
        modulo.LlaveModulo = NuevaLlave("Modulo")
        modulos.Add(modulo)
    End Sub

    <WebMethod()>
    Public Sub EditarModulo(ByVal modulo As Modulos)
        modulos(Posicion(modulos, Function(m) m.LlaveModulo = modulo.LlaveModulo)) = modulo
    End Sub

    <WebMethod()>
    Public Function ObtenerModulos() As Modulos()
        Return modulos.Where(Function(m) m.Activo).OrderBy(Function(m) m.Orden).ToArray()
    End Function

    <WebMethod()>
    Public Function ObtenerTodosModulos() As Modulos()
        Return modulos.OrderBy(Function(m) m.Orden).ToArray()
    End Function

    <WebMethod()>
    Public Function ObtenerTodosModulosLike(ByVal nombre As String) As Modulos()
        Return modulos.Where(Function(m) Contiene(m.Nombre, nombre)).OrderBy(Function(m) m.Orden).ToArray()
    End Function

    <WebMethod()>
    Public Function ValidaModulo(ByVal nombre As String) As Boolean
        Return Not modulos.Exists(Function(m) m.Nombre = nombre)
    End Function

    <WebMethod()>
    Public Sub CrearReporte(ByVal reporte As Reportes)
        reporte.IdReporte = NuevaLlave("Reporte")
        For Each parametro As Parametros In If(reporte.Parametros, New Parametros() {})
            parametro.IdReporte = reporte.IdReporte
            parametro.IdParametro = NuevaLlave("Parametro")
        Next
        reportes.Add(reporte)
    End Sub

    <WebMethod()>
    Public Sub EditarReporte(ByVal reporte As Reportes)
        reportes(Posicion(reportes, Function(r) r.IdReporte = reporte.IdReporte)) = reporte
    End Sub

    <WebMethod()>
    Public Function ObtenerReportes() As Reportes()
        Return reportes.ToArray()
    End Function

    <WebMethod()>
    Public Function ObtenerParametros(ByVal idReporte As Integer) As Parametros()
        Return reportes(Posicion(reportes, Function(r) r.IdReporte = idReporte)).Parametros
    End Function

    ''' <summary>
    ''' Stand-in for the report engine: answers the call of the report's StoreProcedure that it
    ''' would run, each of the report's Parametros given the value at the same place.
    ''' </summary>
    <WebMethod()>
    Public Function EjecutarReporte(ByVal idReporte As Integer, ByVal parametros() As Resultados) As String
        Dim reporte As Reportes = reportes(Posicion(reportes, Function(r) r.IdReporte = idReporte))
        Dim llamada = If(reporte.Parametros, New Parametros() {}).Select(
            Function(p, i)
                Dim valor As String = parametros(i).Valor
                Select Case parametros(i).Tipo
                    Case TiposDato.Texto, TiposDato.Fecha
                        valor = "'" & Replace(valor, "'", "''") & "'"
                    Case TiposDato.Boleano
                        valor = If(CBool(valor), "1", "0")
                End Select
                Return "@" & p.Parametro & "=" & valor
            End Function)
        Return (reporte.StoreProcedure & " " & String.Join(", ", llamada)).TrimEnd()
    End Function

    <WebMethod()>
    Public Sub CrearConexion(ByVal conexion As Conexiones)
        conexion.ID = NuevaLlave("Conexion")
        conexiones.Add(conexion)
    End Sub

    <WebMethod()>
    Public Sub EditarConexion(ByVal conexion As Conexiones)
        conexiones(Posicion(conexiones, Function(c) c.ID = conexion.ID)) = conexion
    End Sub

    <WebMethod()>
    Public Function ObtenerConexiones() As Conexiones()
        Return conexiones.ToArray()
    End Function

    <WebMethod()>
    Public Function Datos() As Dato
        Return ArchivoDeDatos.Leer().Dato
    End Function

    Private Shared Function DelEquipo(ByVal equipo As String) As List(Of Actualizacion)
        If Not equipos.ContainsKey(equipo) Then equipos(equipo) = ArchivoDeDatos.Leer().Catalogo.ToList()
        Return equipos(equipo)
    End Function

    ''' <summary>That machine's copy of the update; an update the file does not hold throws.</summary>
    Private Shared Function DelEquipo(ByVal equipo As String, ByVal nombre As String) As Actualizacion
        Dim lista As List(Of Actualizacion) = DelEquipo(equipo)
        Return lista(Posicion(lista, Function(a) a.Nombre = nombre))
    End Function

    <WebMethod()>
    Public Function ObtenerActualizaciones(ByVal equipo As String) As Actualizacion()
        Return DelEquipo(equipo).FindAll(Function(a) Not a.Instalado).ToArray()
    End Function

    <WebMethod()>
    Public Function ObtenerActualizacionesV2(ByVal equipo As String) As Actualizacion()
        Return ObtenerActualizaciones(equipo)
    End Function

    <WebMethod()>
    Public Function ObtenerActualizacionesV3(ByVal equipo As String) As Actualizacion()
        Return ObtenerActualizaciones(equipo)
    End Function

    <WebMethod()>
    Public Function ObtenerActualizacionesHist(ByVal equipo As String) As Actualizacion()
        Return DelEquipo(equipo).ToArray()
    End Function

    <WebMethod()>
    Public Function ObtenerRutasActualizaciones() As RutasDescarga()
        Return ArchivoDeDatos.Leer().Rutas
    End Function

    <WebMethod()>
    Public Function Actualizacion() As Actualizaciones
        Return ArchivoDeDatos.Leer().Actual
    End Function

    <WebMethod()>
    Public Sub MarcarDescargado(ByVal equipo As String, ByVal nombre As String)
        DelEquipo(equipo, nombre).Descargado = True
    End Sub

    <WebMethod()>
    Public Sub MarcarInstalado(ByVal equipo As String, ByVal nombre As String)
        DelEquipo(equipo, nombre).Instalado = True
    End Sub

    <WebMethod()>
    Public Sub MarcarError(ByVal equipo As String, ByVal nombre As String, ByVal descErrores As String)
        With DelEquipo(equipo, nombre)
            .Errores = True
            .DescErrores = descErrores
        End With
    End Sub

    <WebMethod()>
    Public Sub MarcarReinstalar(ByVal equipo As String, ByVal nombre As String)
        With DelEquipo(equipo, nombre)
            .Descargado = False
            .Instalado = False
            .Errores = False
            .DescErrores = Nothing
        End With
    End Sub

    <WebMethod()>
    Public Sub MarcarProcesando(ByVal equipo As String)
        procesando.Add(equipo)
    End Sub

    <WebMethod()>
    Public Sub QuitarProcesando(ByVal equipo As String)
        procesando.Remove(equipo)
    End Sub

    <WebMethod()>
    Public Function ValidaProcesado(ByVal equipo As String) As Boolean
        Return procesando.Contains(equipo)
    End Function
End Class
