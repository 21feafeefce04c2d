Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports BraviTro.ServicioWeb
Imports Xunit

''' <summary>
''' Starts the stand-in service with Mono on a free port of 127.0.0.1 for the whole run, and
''' ends it afterwards. Every test class of the collection "Servidor" shares it.
''' </summary>
Public Class Servidor
    Implements IDisposable

    Private ReadOnly proceso As Process
    Private ReadOnly url As String

    Public Sub New()
        Dim libre As New TcpListener(IPAddress.Loopback, 0)
        libre.Start()
        Dim puerto As Integer = CType(libre.LocalEndpoint, IPEndPoint).Port
        libre.Stop()
        url = "http://127.0.0.1:" & puerto & "/Servicio.asmx"
        Dim carpeta As New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        Do Until File.Exists(Path.Combine(carpeta.FullName, "stubs", "servidor", "bin", "servidor.exe"))
            carpeta = carpeta.Parent
        Loop
        Dim programa As String = Path.Combine(carpeta.FullName, "stubs", "servidor", "bin", "servidor.exe")
        proceso = Process.Start(New ProcessStartInfo("mono", """" & programa & """ http://127.0.0.1:" & puerto & "/") With {.UseShellExecute = False})
        Dim limite As Date = Date.Now.AddSeconds(60)
        Do
            Try
                If Cliente().EstaActivo() Then Exit Do
            Catch ex As WebException When Date.Now < limite
                Thread.Sleep(250)
            End Try
        Loop
    End Sub

    Public Function Cliente() As Servicio
        Return New Servicio With {.Url = url}
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        proceso.Kill()
    End Sub
End Class

<CollectionDefinition("Servidor")>
Public Class ColeccionServidor
    Implements ICollectionFixture(Of Servidor)
End Class

''' <summary>
''' A test class with a client of the shared stand-in, and a text unique to each test, so that
''' the tests do not see each other's records.
''' </summary>
Public MustInherit Class PruebaConServidor
    Protected ReadOnly servicio As Servicio
    Protected ReadOnly clave As String = Guid.NewGuid().ToString("N").Substring(0, 8)

    Protected Sub New(ByVal servidor As Servidor)
        servicio = servidor.Cliente()
    End Sub
End Class
