' Stand-in for the real service: a console host that serves Servicio.asmx through Mono's
' System.Web. Its only argument is the address to listen on, e.g. http://127.0.0.1:8080/
Imports System.IO
Imports System.Net
Imports System.Web
Imports System.Web.Hosting

Module Programa
    Sub Main(ByVal args() As String)
        ' The site is the folder that holds bin/, where this program was built.
        Dim sitio As String = Path.GetDirectoryName(AppDomain.CurrentDomain.BaseDirectory.TrimEnd(Path.DirectorySeparatorChar))
        Dim host As Anfitrion = CType(ApplicationHost.CreateApplicationHost(GetType(Anfitrion), "/", sitio), Anfitrion)
        host.Escuchar(args(0))
    End Sub
End Module

''' <summary>
''' Lives in the ASP.NET application domain and hands each request of the listener to it.
''' </summary>
Public Class Anfitrion
    Inherits MarshalByRefObject

    Public Sub Escuchar(ByVal prefijo As String)
        Dim oyente As New HttpListener()
        oyente.Prefixes.Add(prefijo)
        oyente.Start()
        Console.WriteLine("Servicio.asmx en " & prefijo)
        Do
            HttpRuntime.ProcessRequest(New Peticion(oyente.GetContext()))
        Loop
    End Sub

    ''' <summary>
    ''' Returning Nothing gives this object an unlimited lease. MarshalByRefObject's default lease
    ''' ends after a spell without calls and then cuts the object off from proxies in other domains,
    ''' such as the one Main holds.
    ''' </summary>
    Public Overrides Function InitializeLifetimeService() As Object
        Return Nothing
    End Function
End Class

''' <summary>
''' One request of the listener as ASP.NET reads it. The body is read whole before, and the
''' reply is kept until the end, when it is sent with its length.
''' </summary>
Public Class Peticion
    Inherits HttpWorkerRequest

    Private ReadOnly contexto As HttpListenerContext
    Private ReadOnly cuerpo() As Byte
    Private ReadOnly respuesta As New MemoryStream()

    Public Sub New(ByVal contexto As HttpListenerContext)
        Me.contexto = contexto
        Dim lectura As New MemoryStream()
        contexto.Request.InputStream.CopyTo(lectura)
        cuerpo = lectura.ToArray()
    End Sub

    Public Overrides Function GetAppPath() As String
        Return "/"
    End Function

    Public Overrides Function GetAppPathTranslated() As String
        Return AppDomain.CurrentDomain.BaseDirectory
    End Function

    Public Overrides Function MapPath(ByVal virtualPath As String) As String
        Return Path.Combine(GetAppPathTranslated(), virtualPath.TrimStart("/"c))
    End Function

    Public Overrides Function GetUriPath() As String
        Return contexto.Request.Url.AbsolutePath
    End Function

    Public Overrides Function GetFilePath() As String
        Return GetUriPath()
    End Function

    Public Overrides Function GetFilePathTranslated() As String
        Return MapPath(GetFilePath())
    End Function

    Public Overrides Function GetQueryString() As String
        Return contexto.Request.Url.Query.TrimStart("?"c)
    End Function

    Public Overrides Function GetRawUrl() As String
        Return contexto.Request.RawUrl
    End Function

    Public Overrides Function GetHttpVerbName() As String
        Return contexto.Request.HttpMethod
    End Function

    Public Overrides Function GetHttpVersion() As String
        Return "HTTP/" & contexto.Request.ProtocolVersion.ToString()
    End Function

    Public Overrides Function GetRemoteAddress() As String
        Return contexto.Request.RemoteEndPoint.Address.ToString()
    End Function

    Public Overrides Function GetRemotePort() As Integer
        Return contexto.Request.RemoteEndPoint.Port
    End Function

    Public Overrides Function GetLocalAddress() As String
        Return contexto.Request.LocalEndPoint.Address.ToString()
    End Function

    Public Overrides Function GetLocalPort() As Integer
        Return contexto.Request.LocalEndPoint.Port
    End Function

    Public Overrides Function GetKnownRequestHeader(ByVal index As Integer) As String
        Return contexto.Request.Headers(GetKnownRequestHeaderName(index))
    End Function

    Public Overrides Function GetUnknownRequestHeader(ByVal name As String) As String
        Return contexto.Request.Headers(name)
    End Function

    Public Overrides Function GetUnknownRequestHeaders() As String()()
        Dim encabezados As New List(Of String())
        For Each nombre As String In contexto.Request.Headers.AllKeys
            If GetKnownRequestHeaderIndex(nombre) < 0 Then encabezados.Add({nombre, contexto.Request.Headers(nombre)})
        Next
        Return encabezados.ToArray()
    End Function

    Public Overrides Function GetPreloadedEntityBody() As Byte()
        Return cuerpo
    End Function

    Public Overrides Function IsEntireEntityBodyIsPreloaded() As Boolean
        Return True
    End Function

    Public Overrides Sub SendStatus(ByVal statusCode As Integer, ByVal statusDescription As String)
        contexto.Response.StatusCode = statusCode
        contexto.Response.StatusDescription = statusDescription
    End Sub

    Public Overrides Sub SendKnownResponseHeader(ByVal index As Integer, ByVal value As String)
        SendUnknownResponseHeader(GetKnownResponseHeaderName(index), value)
    End Sub

    Public Overrides Sub SendUnknownResponseHeader(ByVal name As String, ByVal value As String)
        Select Case name
            Case "Content-Length", "Transfer-Encoding", "Connection", "Keep-Alive"
                ' The listener writes these itself.
            Case "Content-Type"
                contexto.Response.ContentType = value
            Case Else
                contexto.Response.AddHeader(name, value)
        End Select
    End Sub

    Public Overrides Sub SendResponseFromMemory(ByVal data() As Byte, ByVal length As Integer)
        respuesta.Write(data, 0, length)
    End Sub

    Public Overrides Sub SendResponseFromFile(ByVal filename As String, ByVal offset As Long, ByVal length As Long)
        Dim datos() As Byte = File.ReadAllBytes(filename)
        respuesta.Write(datos, CInt(offset), CInt(If(length < 0, datos.Length - offset, length)))
    End Sub

    Public Overrides Sub SendResponseFromFile(ByVal handle As IntPtr, ByVal offset As Long, ByVal length As Long)
        Throw New NotSupportedException()
    End Sub

    Public Overrides Sub FlushResponse(ByVal finalFlush As Boolean)
    End Sub

    Public Overrides Sub EndOfRequest()
        contexto.Response.ContentLength64 = respuesta.Length
        respuesta.WriteTo(contexto.Response.OutputStream)
        contexto.Response.Close()
    End Sub
End Class
