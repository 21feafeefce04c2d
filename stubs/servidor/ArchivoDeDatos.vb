' Stand-in for the real service: its data file, App_Data/Datos.xml, holds what no operation
' writes and is read again on every call.
Imports System.IO
Imports System.Web
Imports System.Xml.Serialization
Imports BraviTro.ServicioWeb

<XmlRoot("Datos", [Namespace]:="http://tempuri.org/")>
Public Class ArchivoDeDatos
    Public Dato As Dato

    Public Shared Function Leer() As ArchivoDeDatos
        Using lector As New FileStream(HttpContext.Current.Server.MapPath("~/App_Data/Datos.xml"), FileMode.Open, FileAccess.Read)
            Return CType(New XmlSerializer(GetType(ArchivoDeDatos)).Deserialize(lector), ArchivoDeDatos)
        End Using
    End Function
End Class
