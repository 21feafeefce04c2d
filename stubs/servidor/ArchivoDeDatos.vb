' Stand-in for the real service: its data file, App_Data/Datos.xml, holds what no operation
' writes and is read again by each operation that needs it.
Imports System.IO
Imports System.Web
Imports System.Xml.Serialization
Imports BraviTro.ServicioWeb

<XmlRoot("Datos", [Namespace]:="http://tempuri.org/")>
Public Class ArchivoDeDatos
    Public Dato As Dato
    Public Rutas As RutasDescarga()
    ' The updates that the machines are offered.
    Public Catalogo As Actualizacion()
    ' The files of the current update.
    Public Actual As Actualizaciones

    Public Shared Function Leer() As ArchivoDeDatos
        Using lector As New FileStream(HttpContext.Current.Server.MapPath("~/App_Data/Datos.xml"), FileMode.Open, FileAccess.Read)
            Return CType(New XmlSerializer(GetType(ArchivoDeDatos)).Deserialize(lector), ArchivoDeDatos)
        End Using
    End Function
End Class
