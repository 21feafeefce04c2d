Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' The client of the service. Each operation has a synchronous method, two XxxAsync overloads
''' and an XxxCompleted event. Url is left empty: the caller sets it to the service's address.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="ServicioSoap", [Namespace]:="http://tempuri.org/")>  _
Public Class Servicio
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Each SendOrPostCallback field caches the delegate that InvokeAsync calls when its operation
    ''' finishes. It is Nothing until the matching two-argument XxxAsync overload first runs, and it
    ''' is then reused for every later call on this client instance. One delegate therefore serves
    ''' all overlapping calls of that operation, and those calls are told apart only by the
    ''' userState each one carries.
    ''' </summary>
    Private EstaActivoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ObtenerLoginOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AutentificarDominioLoginOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ObtenerUsuariosOperationCompleted As System.Threading.SendOrPostCallback
    
    Private BuscarUsuarioOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ObtenerUsuariosXRolOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CrearUsuarioOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Modifica_UsuarioOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ObtenerRolesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private BuscarRolesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CrearRolOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ModificaRolOperationCompleted As System.Threading.SendOrPostCallback
    
    Private EliminaRolOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ObtenerPermisosOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Actualiza_PermisosOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GuardarTiposPermisosEspecialesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ObtenerTiposPermisosEspecialesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GuardarPermisosEspecialesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ObtenerPermisosEspecialesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CrearModuloOperationCompleted As System.Threading.SendOrPostCallback
    
    Private EditarModuloOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ObtenerModulosOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ObtenerTodosModulosOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ObtenerTodosModulosLikeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ValidaModuloOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CrearReporteOperationCompleted As System.Threading.SendOrPostCallback
    
    Private EditarReporteOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ObtenerReportesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ObtenerParametrosOperationCompleted As System.Threading.SendOrPostCallback
    
    Private EjecutarReporteOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CrearConexionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private EditarConexionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ObtenerConexionesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DatosOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ObtenerActualizacionesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ObtenerActualizacionesV2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private ObtenerActualizacionesV3OperationCompleted As System.Threading.SendOrPostCallback
    
    Private ObtenerActualizacionesHistOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ObtenerRutasActualizacionesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ActualizacionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private MarcarDescargadoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private MarcarInstaladoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private MarcarErrorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private MarcarReinstalarOperationCompleted As System.Threading.SendOrPostCallback
    
    Private MarcarProcesandoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private QuitarProcesandoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ValidaProcesadoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Visual Basic gives each event a hidden backing field with the suffix Event, such as
    ''' EstaActivoCompletedEvent, and the OnXxxOperationCompleted methods test that field. An
    ''' XxxAsync call made while no handler is attached still sends the request, but its outcome,
    ''' including any Error, is then dropped without being seen anywhere.
    ''' </summary>
    Public Event EstaActivoCompleted As EstaActivoCompletedEventHandler
    
    Public Event ObtenerLoginCompleted As ObtenerLoginCompletedEventHandler
    
    Public Event AutentificarDominioLoginCompleted As AutentificarDominioLoginCompletedEventHandler
    
    Public Event ObtenerUsuariosCompleted As ObtenerUsuariosCompletedEventHandler
    
    Public Event BuscarUsuarioCompleted As BuscarUsuarioCompletedEventHandler
    
    Public Event ObtenerUsuariosXRolCompleted As ObtenerUsuariosXRolCompletedEventHandler
    
    Public Event CrearUsuarioCompleted As CrearUsuarioCompletedEventHandler
    
    ''' <summary>
    ''' This event and the others for operations declared as Sub are raised with a plain
    ''' AsyncCompletedEventArgs, as OnModifica_UsuarioOperationCompleted shows. There is no Result
    ''' to read, so success means Error is Nothing and Cancelled is False.
    ''' </summary>
    Public Event Modifica_UsuarioCompleted As Modifica_UsuarioCompletedEventHandler
    
    Public Event ObtenerRolesCompleted As ObtenerRolesCompletedEventHandler
    
    Public Event BuscarRolesCompleted As BuscarRolesCompletedEventHandler
    
    Public Event CrearRolCompleted As CrearRolCompletedEventHandler
    
    Public Event ModificaRolCompleted As ModificaRolCompletedEventHandler
    
    Public Event EliminaRolCompleted As EliminaRolCompletedEventHandler
    
    Public Event ObtenerPermisosCompleted As ObtenerPermisosCompletedEventHandler
    
    Public Event Actualiza_PermisosCompleted As Actualiza_PermisosCompletedEventHandler
    
    Public Event GuardarTiposPermisosEspecialesCompleted As GuardarTiposPermisosEspecialesCompletedEventHandler
    
    Public Event ObtenerTiposPermisosEspecialesCompleted As ObtenerTiposPermisosEspecialesCompletedEventHandler
    
    Public Event GuardarPermisosEspecialesCompleted As GuardarPermisosEspecialesCompletedEventHandler
    
    Public Event ObtenerPermisosEspecialesCompleted As ObtenerPermisosEspecialesCompletedEventHandler
    
    Public Event CrearModuloCompleted As CrearModuloCompletedEventHandler
    
    Public Event EditarModuloCompleted As EditarModuloCompletedEventHandler
    
    Public Event ObtenerModulosCompleted As ObtenerModulosCompletedEventHandler
    
    Public Event ObtenerTodosModulosCompleted As ObtenerTodosModulosCompletedEventHandler
    
    Public Event ObtenerTodosModulosLikeCompleted As ObtenerTodosModulosLikeCompletedEventHandler
    
    Public Event ValidaModuloCompleted As ValidaModuloCompletedEventHandler
    
    Public Event CrearReporteCompleted As CrearReporteCompletedEventHandler
    
    Public Event EditarReporteCompleted As EditarReporteCompletedEventHandler
    
    Public Event ObtenerReportesCompleted As ObtenerReportesCompletedEventHandler
    
    Public Event ObtenerParametrosCompleted As ObtenerParametrosCompletedEventHandler
    
    Public Event EjecutarReporteCompleted As EjecutarReporteCompletedEventHandler
    
    Public Event CrearConexionCompleted As CrearConexionCompletedEventHandler
    
    Public Event EditarConexionCompleted As EditarConexionCompletedEventHandler
    
    Public Event ObtenerConexionesCompleted As ObtenerConexionesCompletedEventHandler
    
    Public Event DatosCompleted As DatosCompletedEventHandler
    
    Public Event ObtenerActualizacionesCompleted As ObtenerActualizacionesCompletedEventHandler
    
    Public Event ObtenerActualizacionesV2Completed As ObtenerActualizacionesV2CompletedEventHandler
    
    Public Event ObtenerActualizacionesV3Completed As ObtenerActualizacionesV3CompletedEventHandler
    
    Public Event ObtenerActualizacionesHistCompleted As ObtenerActualizacionesHistCompletedEventHandler
    
    Public Event ObtenerRutasActualizacionesCompleted As ObtenerRutasActualizacionesCompletedEventHandler
    
    Public Event ActualizacionCompleted As ActualizacionCompletedEventHandler
    
    Public Event MarcarDescargadoCompleted As MarcarDescargadoCompletedEventHandler
    
    Public Event MarcarInstaladoCompleted As MarcarInstaladoCompletedEventHandler
    
    Public Event MarcarErrorCompleted As MarcarErrorCompletedEventHandler
    
    Public Event MarcarReinstalarCompleted As MarcarReinstalarCompletedEventHandler
    
    Public Event MarcarProcesandoCompleted As MarcarProcesandoCompletedEventHandler
    
    Public Event QuitarProcesandoCompleted As QuitarProcesandoCompletedEventHandler
    
    Public Event ValidaProcesadoCompleted As ValidaProcesadoCompletedEventHandler
    
    ''' <summary>
    ''' The attribute binds EstaActivo to one SOAP operation. Its first string is sent as the
    ''' SOAPAction header. Request and response elements are qualified with the tempuri namespace.
    ''' Literal means values are written by XmlSerializer rules without SOAP encoding. Wrapped puts
    ''' every parameter inside one element named after the method. The other operations below carry
    ''' the same attribute with only the action text changed, so each method name, action and
    ''' parameter name must stay in step with the service's description.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EstaActivo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function EstaActivo() As Boolean
        ' Invoke finds the operation by the string "EstaActivo", which must equal this method's
        ' own name, because the base class reads the SOAP attribute from the method of that name.
        ' New Object(-1) {} has upper bound -1, so it holds 0 elements and the request is an empty
        ' EstaActivo wrapper. Invoke blocks until the reply arrives or the inherited Timeout runs
        ' out. A SOAP fault comes out of here as a SoapException and a transport failure as a
        ' WebException.
        Dim results() As Object = Me.Invoke("EstaActivo", New Object(-1) {})
        ' Invoke returns the reply values with the return value first. Under Option Strict, CType
        ' from Object to Boolean is a run-time conversion, so an empty slot becomes False. A true
        ' reply and a missing one can be told apart, but a false reply and a missing one cannot.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' With Nothing as userState the completion handler sees e.UserState as Nothing, so two
    ''' overlapping EstaActivo calls cannot be told apart there. CancelAsync also picks a pending
    ''' call only by the userState it started with. Use the two-argument overload when more than one
    ''' call may be in flight.
    ''' </summary>
    Public Overloads Sub EstaActivoAsync()
        Me.EstaActivoAsync(Nothing)
    End Sub
    
    Public Overloads Sub EstaActivoAsync(ByVal userState As Object)
        ' The delegate is built on first use and kept, so later calls skip the allocation. The
        ' test and the assignment are not locked, but any delegate stored here targets
        ' OnEstaActivoOperationCompleted, so the one that ends up in the field behaves the same as
        ' any other.
        If (Me.EstaActivoOperationCompleted Is Nothing) Then
            Me.EstaActivoOperationCompleted = AddressOf Me.OnEstaActivoOperationCompleted
        End If
        ' InvokeAsync returns at once. The base class captures the synchronization context current
        ' at this moment and posts the cached callback through it when the reply is in. In a
        ' Windows Forms or WPF app that starts the call on the UI thread, the completed event
        ' therefore runs back on that thread.
        Me.InvokeAsync("EstaActivo", New Object(-1) {}, Me.EstaActivoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This runs once for each finished EstaActivoAsync call, whether it succeeded, failed or was
    ''' cancelled. The argument is typed Object because SendOrPostCallback takes Object. The base
    ''' class passes an InvokeCompletedEventArgs, whose Results, Error, Cancelled and UserState are
    ''' copied into the typed event args.
    ''' </summary>
    Private Sub OnEstaActivoOperationCompleted(ByVal arg As Object)
        ' RaiseEvent already does nothing when no handler is attached. Testing the backing field
        ' first also skips the cast and the new args object when nobody is listening.
        If (Not (Me.EstaActivoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is handed over as the same array, and e.Result later reads its first slot.
            ' Error, Cancelled and UserState go to the AsyncCompletedEventArgs base so that
            ' handlers can check them before they touch Result.
            RaiseEvent EstaActivoCompleted(Me, New EstaActivoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' With the Wrapped style, usuario and password become child elements named after the
    ''' parameters. Renaming either parameter renames its element in the request, and a service that
    ''' expects the old name no longer finds the value.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerLogin", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ObtenerLogin(ByVal usuario As String, ByVal password As String) As Usuario
        ' Invoke pairs the array items with the method's parameters by position, so this order
        ' must follow the signature. Both are String, so a call written as ObtenerLogin(password,
        ' usuario) compiles and sends each value under the other's element name, with no error on
        ' the client.
        Dim results() As Object = Me.Invoke("ObtenerLogin", New Object() {usuario, password})
        ' CType to Usuario is a reference cast. A reply without a Usuario value gives Nothing,
        ' which callers must test before they read any property. A value of some other type would
        ' throw InvalidCastException.
        Return CType(results(0),Usuario)
    End Function
    
    Public Overloads Sub ObtenerLoginAsync(ByVal usuario As String, ByVal password As String)
        Me.ObtenerLoginAsync(usuario, password, Nothing)
    End Sub
    
    Public Overloads Sub ObtenerLoginAsync(ByVal usuario As String, ByVal password As String, ByVal userState As Object)
        If (Me.ObtenerLoginOperationCompleted Is Nothing) Then
            Me.ObtenerLoginOperationCompleted = AddressOf Me.OnObtenerLoginOperationCompleted
        End If
        ' The synchronous ObtenerLogin and this overload each build their own parameter array.
        ' Adding, removing or reordering a parameter means changing both, or the two paths send
        ' different requests.
        Me.InvokeAsync("ObtenerLogin", New Object() {usuario, password}, Me.ObtenerLoginOperationCompleted, userState)
    End Sub
    
    Private Sub OnObtenerLoginOperationCompleted(ByVal arg As Object)
        If (Not (Me.ObtenerLoginCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ObtenerLoginCompleted(Me, New ObtenerLoginCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AutentificarDominioLogin", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AutentificarDominioLogin(ByVal usuario As String, ByVal password As String, ByVal dominio As String) As Boolean
        ' AutentificarDominioLogin sends three strings in the order usuario, password, dominio.
        ' The first two are in the same order as in ObtenerLogin, and the domain comes last. All
        ' three are strings, so a wrong order compiles without warning.
        Dim results() As Object = Me.Invoke("AutentificarDominioLogin", New Object() {usuario, password, dominio})
        ' The Boolean is converted as in EstaActivo. A false reply and a reply with an empty slot
        ' both come back as False.
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub AutentificarDominioLoginAsync(ByVal usuario As String, ByVal password As String, ByVal dominio As String)
        Me.AutentificarDominioLoginAsync(usuario, password, dominio, Nothing)
    End Sub
    
    Public Overloads Sub AutentificarDominioLoginAsync(ByVal usuario As String, ByVal password As String, ByVal dominio As String, ByVal userState As Object)
        If (Me.AutentificarDominioLoginOperationCompleted Is Nothing) Then
            Me.AutentificarDominioLoginOperationCompleted = AddressOf Me.OnAutentificarDominioLoginOperationCompleted
        End If
        ' The async path carries the same three values in the same order as the synchronous
        ' method. The Boolean result is then read through
        ' AutentificarDominioLoginCompletedEventArgs.Result.
        Me.InvokeAsync("AutentificarDominioLogin", New Object() {usuario, password, dominio}, Me.AutentificarDominioLoginOperationCompleted, userState)
    End Sub
    
    Private Sub OnAutentificarDominioLoginOperationCompleted(ByVal arg As Object)
        If (Not (Me.AutentificarDominioLoginCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AutentificarDominioLoginCompleted(Me, New AutentificarDominioLoginCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerUsuarios", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ObtenerUsuarios() As Usuario()
        ' ObtenerUsuarios sends an empty wrapper. Every Usuario in the reply is deserialized in
        ' full before this returns, including its nested Permisos array and its base64 Foto bytes.
        ' Time and memory therefore grow with both the number of users and the size of their
        ' photos.
        Dim results() As Object = Me.Invoke("ObtenerUsuarios", New Object(-1) {})
        ' The array cast lets Nothing through unchanged. The result is Nothing when the reply
        ' holds no array and an empty array when the array has no items, so a loop over it needs a
        ' Nothing check first.
        Return CType(results(0),Usuario())
    End Function
    
    Public Overloads Sub ObtenerUsuariosAsync()
        Me.ObtenerUsuariosAsync(Nothing)
    End Sub
    
    Public Overloads Sub ObtenerUsuariosAsync(ByVal userState As Object)
        If (Me.ObtenerUsuariosOperationCompleted Is Nothing) Then
            Me.ObtenerUsuariosOperationCompleted = AddressOf Me.OnObtenerUsuariosOperationCompleted
        End If
        Me.InvokeAsync("ObtenerUsuarios", New Object(-1) {}, Me.ObtenerUsuariosOperationCompleted, userState)
    End Sub
    
    Private Sub OnObtenerUsuariosOperationCompleted(ByVal arg As Object)
        If (Not (Me.ObtenerUsuariosCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ObtenerUsuariosCompleted(Me, New ObtenerUsuariosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/BuscarUsuario", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function BuscarUsuario(ByVal usuario As String) As Usuario()
        ' BuscarUsuario sends one string and gets back an array rather than a single Usuario.
        ' Callers must therefore handle zero, one or several entries, and also a Nothing result.
        Dim results() As Object = Me.Invoke("BuscarUsuario", New Object() {usuario})
        Return CType(results(0),Usuario())
    End Function
    
    Public Overloads Sub BuscarUsuarioAsync(ByVal usuario As String)
        Me.BuscarUsuarioAsync(usuario, Nothing)
    End Sub
    
    Public Overloads Sub BuscarUsuarioAsync(ByVal usuario As String, ByVal userState As Object)
        If (Me.BuscarUsuarioOperationCompleted Is Nothing) Then
            Me.BuscarUsuarioOperationCompleted = AddressOf Me.OnBuscarUsuarioOperationCompleted
        End If
        Me.InvokeAsync("BuscarUsuario", New Object() {usuario}, Me.BuscarUsuarioOperationCompleted, userState)
    End Sub
    
    Private Sub OnBuscarUsuarioOperationCompleted(ByVal arg As Object)
        If (Not (Me.BuscarUsuarioCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent BuscarUsuarioCompleted(Me, New BuscarUsuarioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerUsuariosXRol", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ObtenerUsuariosXRol(ByVal llaveRol As Integer) As Usuario()
        ' The Integer llaveRol is boxed into the Object array and written as an int element.
        ' Value-type parameters are written even when they are 0, so ObtenerUsuariosXRol(0) sends
        ' an explicit 0.
        Dim results() As Object = Me.Invoke("ObtenerUsuariosXRol", New Object() {llaveRol})
        Return CType(results(0),Usuario())
    End Function
    
    Public Overloads Sub ObtenerUsuariosXRolAsync(ByVal llaveRol As Integer)
        Me.ObtenerUsuariosXRolAsync(llaveRol, Nothing)
    End Sub
    
    Public Overloads Sub ObtenerUsuariosXRolAsync(ByVal llaveRol As Integer, ByVal userState As Object)
        If (Me.ObtenerUsuariosXRolOperationCompleted Is Nothing) Then
            Me.ObtenerUsuariosXRolOperationCompleted = AddressOf Me.OnObtenerUsuariosXRolOperationCompleted
        End If
        Me.InvokeAsync("ObtenerUsuariosXRol", New Object() {llaveRol}, Me.ObtenerUsuariosXRolOperationCompleted, userState)
    End Sub
    
    Private Sub OnObtenerUsuariosXRolOperationCompleted(ByVal arg As Object)
        If (Not (Me.ObtenerUsuariosXRolCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ObtenerUsuariosXRolCompleted(Me, New ObtenerUsuariosXRolCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CrearUsuario", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CrearUsuario(ByVal usuario As Usuario) As Boolean
        ' CrearUsuario writes the whole Usuario as one parameter element, including Password, the
        ' Permisos array and the base64 Foto. String properties left as Nothing are left out.
        ' Value properties such as LlaveUsuario, Rol, Activo and FechaAlta are always written, so
        ' an unset FechaAlta goes out as Date.MinValue.
        Dim results() As Object = Me.Invoke("CrearUsuario", New Object() {usuario})
        ' The returned Boolean follows the EstaActivo conversion, so a missing value reads as
        ' False in the same way as a false reply.
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub CrearUsuarioAsync(ByVal usuario As Usuario)
        Me.CrearUsuarioAsync(usuario, Nothing)
    End Sub
    
    Public Overloads Sub CrearUsuarioAsync(ByVal usuario As Usuario, ByVal userState As Object)
        If (Me.CrearUsuarioOperationCompleted Is Nothing) Then
            Me.CrearUsuarioOperationCompleted = AddressOf Me.OnCrearUsuarioOperationCompleted
        End If
        Me.InvokeAsync("CrearUsuario", New Object() {usuario}, Me.CrearUsuarioOperationCompleted, userState)
    End Sub
    
    Private Sub OnCrearUsuarioOperationCompleted(ByVal arg As Object)
        If (Not (Me.CrearUsuarioCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CrearUsuarioCompleted(Me, New CrearUsuarioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Modifica_Usuario", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub Modifica_Usuario(ByVal usuario As Usuario)
        ' Modifica_Usuario has no return value, so whatever Invoke returns is discarded. Success
        ' is shown only by the absence of an exception. A caller that must know whether the change
        ' was applied has to catch the SoapException or WebException this can throw.
        Me.Invoke("Modifica_Usuario", New Object() {usuario})
    End Sub
    
    Public Overloads Sub Modifica_UsuarioAsync(ByVal usuario As Usuario)
        Me.Modifica_UsuarioAsync(usuario, Nothing)
    End Sub
    
    Public Overloads Sub Modifica_UsuarioAsync(ByVal usuario As Usuario, ByVal userState As Object)
        If (Me.Modifica_UsuarioOperationCompleted Is Nothing) Then
            Me.Modifica_UsuarioOperationCompleted = AddressOf Me.OnModifica_UsuarioOperationCompleted
        End If
        Me.InvokeAsync("Modifica_Usuario", New Object() {usuario}, Me.Modifica_UsuarioOperationCompleted, userState)
    End Sub
    
    Private Sub OnModifica_UsuarioOperationCompleted(ByVal arg As Object)
        If (Not (Me.Modifica_UsuarioCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' No Results are passed, because the operation returns nothing. The plain
            ' AsyncCompletedEventArgs gives handlers only Error, Cancelled and UserState.
            RaiseEvent Modifica_UsuarioCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerRoles", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ObtenerRoles() As Rol()
        ' ObtenerRoles sends an empty wrapper and returns the Rol records exactly as deserialized.
        ' The client does no filtering or sorting, so the service's order is kept.
        Dim results() As Object = Me.Invoke("ObtenerRoles", New Object(-1) {})
        Return CType(results(0),Rol())
    End Function
    
    Public Overloads Sub ObtenerRolesAsync()
        Me.ObtenerRolesAsync(Nothing)
    End Sub
    
    Public Overloads Sub ObtenerRolesAsync(ByVal userState As Object)
        If (Me.ObtenerRolesOperationCompleted Is Nothing) Then
            Me.ObtenerRolesOperationCompleted = AddressOf Me.OnObtenerRolesOperationCompleted
        End If
        Me.InvokeAsync("ObtenerRoles", New Object(-1) {}, Me.ObtenerRolesOperationCompleted, userState)
    End Sub
    
    Private Sub OnObtenerRolesOperationCompleted(ByVal arg As Object)
        If (Not (Me.ObtenerRolesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ObtenerRolesCompleted(Me, New ObtenerRolesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/BuscarRoles", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function BuscarRoles(ByVal nombre As String) As Rol()
        ' BuscarRoles sends nombre as its only value. Because a Nothing string is left out of the
        ' request rather than written as an empty element, Nothing and an empty string can arrive
        ' at the service as different requests.
        Dim results() As Object = Me.Invoke("BuscarRoles", New Object() {nombre})
        Return CType(results(0),Rol())
    End Function
    
    Public Overloads Sub BuscarRolesAsync(ByVal nombre As String)
        Me.BuscarRolesAsync(nombre, Nothing)
    End Sub
    
    Public Overloads Sub BuscarRolesAsync(ByVal nombre As String, ByVal userState As Object)
        If (Me.BuscarRolesOperationCompleted Is Nothing) Then
            Me.BuscarRolesOperationCompleted = AddressOf Me.OnBuscarRolesOperationCompleted
        End If
        Me.InvokeAsync("BuscarRoles", New Object() {nombre}, Me.BuscarRolesOperationCompleted, userState)
    End Sub
    
    Private Sub OnBuscarRolesOperationCompleted(ByVal arg As Object)
        If (Not (Me.BuscarRolesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent BuscarRolesCompleted(Me, New BuscarRolesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CrearRol", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CrearRol(ByVal rol As Rol)
        ' CrearRol writes all four Rol properties. LlaveRol and Activo are value types and are
        ' always written, so a key the caller never set goes out as 0, and an unset Activo goes
        ' out as false.
        Me.Invoke("CrearRol", New Object() {rol})
    End Sub
    
    Public Overloads Sub CrearRolAsync(ByVal rol As Rol)
        Me.CrearRolAsync(rol, Nothing)
    End Sub
    
    Public Overloads Sub CrearRolAsync(ByVal rol As Rol, ByVal userState As Object)
        If (Me.CrearRolOperationCompleted Is Nothing) Then
            Me.CrearRolOperationCompleted = AddressOf Me.OnCrearRolOperationCompleted
        End If
        Me.InvokeAsync("CrearRol", New Object() {rol}, Me.CrearRolOperationCompleted, userState)
    End Sub
    
    Private Sub OnCrearRolOperationCompleted(ByVal arg As Object)
        If (Not (Me.CrearRolCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CrearRolCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ModificaRol", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub ModificaRol(ByVal rol As Rol)
        ' ModificaRol sends the same Rol shape as CrearRol. The only difference on the wire is the
        ' operation name and the SOAPAction, so the payload alone does not show whether a create
        ' or an update was meant.
        Me.Invoke("ModificaRol", New Object() {rol})
    End Sub
    
    Public Overloads Sub ModificaRolAsync(ByVal rol As Rol)
        Me.ModificaRolAsync(rol, Nothing)
    End Sub
    
    Public Overloads Sub ModificaRolAsync(ByVal rol As Rol, ByVal userState As Object)
        If (Me.ModificaRolOperationCompleted Is Nothing) Then
            Me.ModificaRolOperationCompleted = AddressOf Me.OnModificaRolOperationCompleted
        End If
        Me.InvokeAsync("ModificaRol", New Object() {rol}, Me.ModificaRolOperationCompleted, userState)
    End Sub
    
    Private Sub OnModificaRolOperationCompleted(ByVal arg As Object)
        If (Not (Me.ModificaRolCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ModificaRolCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EliminaRol", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub EliminaRol(ByVal llaveRol As Integer)
        ' EliminaRol takes only the Integer key, not a Rol object, so no name or description is
        ' sent. Like the other Sub operations, it reports failure only by throwing.
        Me.Invoke("EliminaRol", New Object() {llaveRol})
    End Sub
    
    Public Overloads Sub EliminaRolAsync(ByVal llaveRol As Integer)
        Me.EliminaRolAsync(llaveRol, Nothing)
    End Sub
    
    Public Overloads Sub EliminaRolAsync(ByVal llaveRol As Integer, ByVal userState As Object)
        If (Me.EliminaRolOperationCompleted Is Nothing) Then
            Me.EliminaRolOperationCompleted = AddressOf Me.OnEliminaRolOperationCompleted
        End If
        Me.InvokeAsync("EliminaRol", New Object() {llaveRol}, Me.EliminaRolOperationCompleted, userState)
    End Sub
    
    Private Sub OnEliminaRolOperationCompleted(ByVal arg As Object)
        If (Not (Me.EliminaRolCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent EliminaRolCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerPermisos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ObtenerPermisos(ByVal tipoPermiso As Integer, ByVal llaveObjeto As Integer) As Permiso()
        ' The values go out in signature order, tipoPermiso and then llaveObjeto. Both are
        ' Integer, so ObtenerPermisos(15, 2) written where ObtenerPermisos(2, 15) was meant
        ' compiles and sends tipoPermiso = 15 and llaveObjeto = 2 without any client-side error.
        Dim results() As Object = Me.Invoke("ObtenerPermisos", New Object() {tipoPermiso, llaveObjeto})
        ' The reply is cast to Permiso(), whose flag properties are Integers rather than Booleans.
        ' A Nothing result means the reply carried no array.
        Return CType(results(0),Permiso())
    End Function
    
    Public Overloads Sub ObtenerPermisosAsync(ByVal tipoPermiso As Integer, ByVal llaveObjeto As Integer)
        Me.ObtenerPermisosAsync(tipoPermiso, llaveObjeto, Nothing)
    End Sub
    
    Public Overloads Sub ObtenerPermisosAsync(ByVal tipoPermiso As Integer, ByVal llaveObjeto As Integer, ByVal userState As Object)
        If (Me.ObtenerPermisosOperationCompleted Is Nothing) Then
            Me.ObtenerPermisosOperationCompleted = AddressOf Me.OnObtenerPermisosOperationCompleted
        End If
        Me.InvokeAsync("ObtenerPermisos", New Object() {tipoPermiso, llaveObjeto}, Me.ObtenerPermisosOperationCompleted, userState)
    End Sub
    
    Private Sub OnObtenerPermisosOperationCompleted(ByVal arg As Object)
        If (Not (Me.ObtenerPermisosCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ObtenerPermisosCompleted(Me, New ObtenerPermisosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Actualiza_Permisos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub Actualiza_Permisos(ByVal permisos As Permiso())
        ' permisos is placed inside a new one-element Object array, so the whole Permiso array
        ' becomes the single parameter. Passing permisos itself as the argument list would also
        ' compile, because array covariance lets Permiso() stand for Object(). Invoke would then
        ' treat each Permiso as a separate parameter, which does not fit this one-parameter
        ' operation.
        Me.Invoke("Actualiza_Permisos", New Object() {permisos})
    End Sub
    
    Public Overloads Sub Actualiza_PermisosAsync(ByVal permisos As Permiso())
        Me.Actualiza_PermisosAsync(permisos, Nothing)
    End Sub
    
    Public Overloads Sub Actualiza_PermisosAsync(ByVal permisos As Permiso(), ByVal userState As Object)
        If (Me.Actualiza_PermisosOperationCompleted Is Nothing) Then
            Me.Actualiza_PermisosOperationCompleted = AddressOf Me.OnActualiza_PermisosOperationCompleted
        End If
        Me.InvokeAsync("Actualiza_Permisos", New Object() {permisos}, Me.Actualiza_PermisosOperationCompleted, userState)
    End Sub
    
    Private Sub OnActualiza_PermisosOperationCompleted(ByVal arg As Object)
        If (Not (Me.Actualiza_PermisosCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Actualiza_PermisosCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardarTiposPermisosEspeciales", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub GuardarTiposPermisosEspeciales(ByVal tipos As TipoPermisoEspecial())
        ' The same one-element wrapping keeps the TipoPermisoEspecial array as the single tipos
        ' parameter. Each entry is written with its ID, Descripcion and Modulo.
        Me.Invoke("GuardarTiposPermisosEspeciales", New Object() {tipos})
    End Sub
    
    Public Overloads Sub GuardarTiposPermisosEspecialesAsync(ByVal tipos As TipoPermisoEspecial())
        Me.GuardarTiposPermisosEspecialesAsync(tipos, Nothing)
    End Sub
    
    Public Overloads Sub GuardarTiposPermisosEspecialesAsync(ByVal tipos As TipoPermisoEspecial(), ByVal userState As Object)
        If (Me.GuardarTiposPermisosEspecialesOperationCompleted Is Nothing) Then
            Me.GuardarTiposPermisosEspecialesOperationCompleted = AddressOf Me.OnGuardarTiposPermisosEspecialesOperationCompleted
        End If
        Me.InvokeAsync("GuardarTiposPermisosEspeciales", New Object() {tipos}, Me.GuardarTiposPermisosEspecialesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGuardarTiposPermisosEspecialesOperationCompleted(ByVal arg As Object)
        If (Not (Me.GuardarTiposPermisosEspecialesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GuardarTiposPermisosEspecialesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerTiposPermisosEspeciales", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ObtenerTiposPermisosEspeciales(ByVal modulo As String) As TipoPermisoEspecial()
        ' modulo is the only value sent. Each returned TipoPermisoEspecial also carries its own
        ' Modulo, and the client does not compare that with the argument.
        Dim results() As Object = Me.Invoke("ObtenerTiposPermisosEspeciales", New Object() {modulo})
        Return CType(results(0),TipoPermisoEspecial())
    End Function
    
    Public Overloads Sub ObtenerTiposPermisosEspecialesAsync(ByVal modulo As String)
        Me.ObtenerTiposPermisosEspecialesAsync(modulo, Nothing)
    End Sub
    
    Public Overloads Sub ObtenerTiposPermisosEspecialesAsync(ByVal modulo As String, ByVal userState As Object)
        If (Me.ObtenerTiposPermisosEspecialesOperationCompleted Is Nothing) Then
            Me.ObtenerTiposPermisosEspecialesOperationCompleted = AddressOf Me.OnObtenerTiposPermisosEspecialesOperationCompleted
        End If
        Me.InvokeAsync("ObtenerTiposPermisosEspeciales", New Object() {modulo}, Me.ObtenerTiposPermisosEspecialesOperationCompleted, userState)
    End Sub
    
    Private Sub OnObtenerTiposPermisosEspecialesOperationCompleted(ByVal arg As Object)
        If (Not (Me.ObtenerTiposPermisosEspecialesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ObtenerTiposPermisosEspecialesCompleted(Me, New ObtenerTiposPermisosEspecialesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardarPermisosEspeciales", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub GuardarPermisosEspeciales(ByVal permisos As PermisosEspeciales)
        ' The PermisosEspeciales object is sent whole. Modulo and Usuario go as strings, and
        ' Permisos is written as TipoPermiso items, each with Id, Descripcion and Valor.
        Me.Invoke("GuardarPermisosEspeciales", New Object() {permisos})
    End Sub
    
    Public Overloads Sub GuardarPermisosEspecialesAsync(ByVal permisos As PermisosEspeciales)
        Me.GuardarPermisosEspecialesAsync(permisos, Nothing)
    End Sub
    
    Public Overloads Sub GuardarPermisosEspecialesAsync(ByVal permisos As PermisosEspeciales, ByVal userState As Object)
        If (Me.GuardarPermisosEspecialesOperationCompleted Is Nothing) Then
            Me.GuardarPermisosEspecialesOperationCompleted = AddressOf Me.OnGuardarPermisosEspecialesOperationCompleted
        End If
        Me.InvokeAsync("GuardarPermisosEspeciales", New Object() {permisos}, Me.GuardarPermisosEspecialesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGuardarPermisosEspecialesOperationCompleted(ByVal arg As Object)
        If (Not (Me.GuardarPermisosEspecialesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GuardarPermisosEspecialesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerPermisosEspeciales", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ObtenerPermisosEspeciales(ByVal modulo As String, ByVal usuario As String) As PermisosEspeciales
        ' The order here is modulo and then usuario, the reverse of ObtenerLogin, which puts
        ' usuario first. Both are strings, so a swapped call compiles and sends each value under
        ' the other's element name.
        Dim results() As Object = Me.Invoke("ObtenerPermisosEspeciales", New Object() {modulo, usuario})
        Return CType(results(0),PermisosEspeciales)
    End Function
    
    Public Overloads Sub ObtenerPermisosEspecialesAsync(ByVal modulo As String, ByVal usuario As String)
        Me.ObtenerPermisosEspecialesAsync(modulo, usuario, Nothing)
    End Sub
    
    Public Overloads Sub ObtenerPermisosEspecialesAsync(ByVal modulo As String, ByVal usuario As String, ByVal userState As Object)
        If (Me.ObtenerPermisosEspecialesOperationCompleted Is Nothing) Then
            Me.ObtenerPermisosEspecialesOperationCompleted = AddressOf Me.OnObtenerPermisosEspecialesOperationCompleted
        End If
        Me.InvokeAsync("ObtenerPermisosEspeciales", New Object() {modulo, usuario}, Me.ObtenerPermisosEspecialesOperationCompleted, userState)
    End Sub
    
    Private Sub OnObtenerPermisosEspecialesOperationCompleted(ByVal arg As Object)
        If (Not (Me.ObtenerPermisosEspecialesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ObtenerPermisosEspecialesCompleted(Me, New ObtenerPermisosEspecialesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CrearModulo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CrearModulo(ByVal modulo As Modulos)
        ' The Modulos object is sent with both byte arrays as base64 text, so the request grows
        ' with ImagenB and ImagenCargaB. For example, two 60,000-byte images become 80,000
        ' characters each, adding 160,000 characters to the body.
        Me.Invoke("CrearModulo", New Object() {modulo})
    End Sub
    
    Public Overloads Sub CrearModuloAsync(ByVal modulo As Modulos)
        Me.CrearModuloAsync(modulo, Nothing)
    End Sub
    
    Public Overloads Sub CrearModuloAsync(ByVal modulo As Modulos, ByVal userState As Object)
        If (Me.CrearModuloOperationCompleted Is Nothing) Then
            Me.CrearModuloOperationCompleted = AddressOf Me.OnCrearModuloOperationCompleted
        End If
        Me.InvokeAsync("CrearModulo", New Object() {modulo}, Me.CrearModuloOperationCompleted, userState)
    End Sub
    
    Private Sub OnCrearModuloOperationCompleted(ByVal arg As Object)
        If (Not (Me.CrearModuloCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CrearModuloCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EditarModulo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub EditarModulo(ByVal modulo As Modulos)
        ' EditarModulo sends the same Modulos payload as CrearModulo. Value properties such as
        ' LlaveModulo, Orden, SegundosCarga and the Boolean flags are always written, so a field
        ' the caller never set is sent as 0 or false instead of being left out.
        Me.Invoke("EditarModulo", New Object() {modulo})
    End Sub
    
    Public Overloads Sub EditarModuloAsync(ByVal modulo As Modulos)
        Me.EditarModuloAsync(modulo, Nothing)
    End Sub
    
    Public Overloads Sub EditarModuloAsync(ByVal modulo As Modulos, ByVal userState As Object)
        If (Me.EditarModuloOperationCompleted Is Nothing) Then
            Me.EditarModuloOperationCompleted = AddressOf Me.OnEditarModuloOperationCompleted
        End If
        Me.InvokeAsync("EditarModulo", New Object() {modulo}, Me.EditarModuloOperationCompleted, userState)
    End Sub
    
    Private Sub OnEditarModuloOperationCompleted(ByVal arg As Object)
        If (Not (Me.EditarModuloCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent EditarModuloCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerModulos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ObtenerModulos() As Modulos()
        ' ObtenerModulos and ObtenerTodosModulos build the same empty request and cast the reply
        ' to the same Modulos(). On the client they differ only in operation name and SOAPAction,
        ' so any difference in which modules come back is decided by the service.
        Dim results() As Object = Me.Invoke("ObtenerModulos", New Object(-1) {})
        Return CType(results(0),Modulos())
    End Function
    
    Public Overloads Sub ObtenerModulosAsync()
        Me.ObtenerModulosAsync(Nothing)
    End Sub
    
    Public Overloads Sub ObtenerModulosAsync(ByVal userState As Object)
        If (Me.ObtenerModulosOperationCompleted Is Nothing) Then
            Me.ObtenerModulosOperationCompleted = AddressOf Me.OnObtenerModulosOperationCompleted
        End If
        Me.InvokeAsync("ObtenerModulos", New Object(-1) {}, Me.ObtenerModulosOperationCompleted, userState)
    End Sub
    
    Private Sub OnObtenerModulosOperationCompleted(ByVal arg As Object)
        If (Not (Me.ObtenerModulosCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ObtenerModulosCompleted(Me, New ObtenerModulosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerTodosModulos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ObtenerTodosModulos() As Modulos()
        Dim results() As Object = Me.Invoke("ObtenerTodosModulos", New Object(-1) {})
        Return CType(results(0),Modulos())
    End Function
    
    Public Overloads Sub ObtenerTodosModulosAsync()
        Me.ObtenerTodosModulosAsync(Nothing)
    End Sub
    
    Public Overloads Sub ObtenerTodosModulosAsync(ByVal userState As Object)
        If (Me.ObtenerTodosModulosOperationCompleted Is Nothing) Then
            Me.ObtenerTodosModulosOperationCompleted = AddressOf Me.OnObtenerTodosModulosOperationCompleted
        End If
        Me.InvokeAsync("ObtenerTodosModulos", New Object(-1) {}, Me.ObtenerTodosModulosOperationCompleted, userState)
    End Sub
    
    Private Sub OnObtenerTodosModulosOperationCompleted(ByVal arg As Object)
        If (Not (Me.ObtenerTodosModulosCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ObtenerTodosModulosCompleted(Me, New ObtenerTodosModulosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerTodosModulosLike", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ObtenerTodosModulosLike(ByVal nombre As String) As Modulos()
        ' ObtenerTodosModulosLike sends one string named nombre. The returned array is handed back
        ' as deserialized, with no matching or filtering on the client.
        Dim results() As Object = Me.Invoke("ObtenerTodosModulosLike", New Object() {nombre})
        Return CType(results(0),Modulos())
    End Function
    
    Public Overloads Sub ObtenerTodosModulosLikeAsync(ByVal nombre As String)
        Me.ObtenerTodosModulosLikeAsync(nombre, Nothing)
    End Sub
    
    Public Overloads Sub ObtenerTodosModulosLikeAsync(ByVal nombre As String, ByVal userState As Object)
        If (Me.ObtenerTodosModulosLikeOperationCompleted Is Nothing) Then
            Me.ObtenerTodosModulosLikeOperationCompleted = AddressOf Me.OnObtenerTodosModulosLikeOperationCompleted
        End If
        Me.InvokeAsync("ObtenerTodosModulosLike", New Object() {nombre}, Me.ObtenerTodosModulosLikeOperationCompleted, userState)
    End Sub
    
    Private Sub OnObtenerTodosModulosLikeOperationCompleted(ByVal arg As Object)
        If (Not (Me.ObtenerTodosModulosLikeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ObtenerTodosModulosLikeCompleted(Me, New ObtenerTodosModulosLikeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ValidaModulo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ValidaModulo(ByVal nombre As String) As Boolean
        ' ValidaModulo sends nombre and converts the reply as EstaActivo does, so an empty slot
        ' reads as False.
        Dim results() As Object = Me.Invoke("ValidaModulo", New Object() {nombre})
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub ValidaModuloAsync(ByVal nombre As String)
        Me.ValidaModuloAsync(nombre, Nothing)
    End Sub
    
    Public Overloads Sub ValidaModuloAsync(ByVal nombre As String, ByVal userState As Object)
        If (Me.ValidaModuloOperationCompleted Is Nothing) Then
            Me.ValidaModuloOperationCompleted = AddressOf Me.OnValidaModuloOperationCompleted
        End If
        Me.InvokeAsync("ValidaModulo", New Object() {nombre}, Me.ValidaModuloOperationCompleted, userState)
    End Sub
    
    Private Sub OnValidaModuloOperationCompleted(ByVal arg As Object)
        If (Not (Me.ValidaModuloCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ValidaModuloCompleted(Me, New ValidaModuloCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CrearReporte", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CrearReporte(ByVal reporte As Reportes)
        ' CrearReporte writes the Reportes object with its nested Parametros array, one element
        ' per entry. Each entry's own IdReporte is written as that entry holds it; this client
        ' does not copy the outer IdReporte into the entries.
        Me.Invoke("CrearReporte", New Object() {reporte})
    End Sub
    
    Public Overloads Sub CrearReporteAsync(ByVal reporte As Reportes)
        Me.CrearReporteAsync(reporte, Nothing)
    End Sub
    
    Public Overloads Sub CrearReporteAsync(ByVal reporte As Reportes, ByVal userState As Object)
        If (Me.CrearReporteOperationCompleted Is Nothing) Then
            Me.CrearReporteOperationCompleted = AddressOf Me.OnCrearReporteOperationCompleted
        End If
        Me.InvokeAsync("CrearReporte", New Object() {reporte}, Me.CrearReporteOperationCompleted, userState)
    End Sub
    
    Private Sub OnCrearReporteOperationCompleted(ByVal arg As Object)
        If (Not (Me.CrearReporteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CrearReporteCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EditarReporte", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub EditarReporte(ByVal reporte As Reportes)
        Me.Invoke("EditarReporte", New Object() {reporte})
    End Sub
    
    Public Overloads Sub EditarReporteAsync(ByVal reporte As Reportes)
        Me.EditarReporteAsync(reporte, Nothing)
    End Sub
    
    Public Overloads Sub EditarReporteAsync(ByVal reporte As Reportes, ByVal userState As Object)
        If (Me.EditarReporteOperationCompleted Is Nothing) Then
            Me.EditarReporteOperationCompleted = AddressOf Me.OnEditarReporteOperationCompleted
        End If
        Me.InvokeAsync("EditarReporte", New Object() {reporte}, Me.EditarReporteOperationCompleted, userState)
    End Sub
    
    Private Sub OnEditarReporteOperationCompleted(ByVal arg As Object)
        If (Not (Me.EditarReporteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent EditarReporteCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerReportes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ObtenerReportes() As Reportes()
        ' ObtenerReportes returns each report with its Parametros array already deserialized.
        ' ObtenerParametros returns the same Parametros type for a single report id as a separate
        ' request.
        Dim results() As Object = Me.Invoke("ObtenerReportes", New Object(-1) {})
        Return CType(results(0),Reportes())
    End Function
    
    Public Overloads Sub ObtenerReportesAsync()
        Me.ObtenerReportesAsync(Nothing)
    End Sub
    
    Public Overloads Sub ObtenerReportesAsync(ByVal userState As Object)
        If (Me.ObtenerReportesOperationCompleted Is Nothing) Then
            Me.ObtenerReportesOperationCompleted = AddressOf Me.OnObtenerReportesOperationCompleted
        End If
        Me.InvokeAsync("ObtenerReportes", New Object(-1) {}, Me.ObtenerReportesOperationCompleted, userState)
    End Sub
    
    Private Sub OnObtenerReportesOperationCompleted(ByVal arg As Object)
        If (Not (Me.ObtenerReportesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ObtenerReportesCompleted(Me, New ObtenerReportesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerParametros", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ObtenerParametros(ByVal idReporte As Integer) As Parametros()
        ' idReporte is the only value sent. The reply is cast to Parametros(), the same type that
        ' Reportes nests, and it can be Nothing.
        Dim results() As Object = Me.Invoke("ObtenerParametros", New Object() {idReporte})
        Return CType(results(0),Parametros())
    End Function
    
    Public Overloads Sub ObtenerParametrosAsync(ByVal idReporte As Integer)
        Me.ObtenerParametrosAsync(idReporte, Nothing)
    End Sub
    
    Public Overloads Sub ObtenerParametrosAsync(ByVal idReporte As Integer, ByVal userState As Object)
        If (Me.ObtenerParametrosOperationCompleted Is Nothing) Then
            Me.ObtenerParametrosOperationCompleted = AddressOf Me.OnObtenerParametrosOperationCompleted
        End If
        Me.InvokeAsync("ObtenerParametros", New Object() {idReporte}, Me.ObtenerParametrosOperationCompleted, userState)
    End Sub
    
    Private Sub OnObtenerParametrosOperationCompleted(ByVal arg As Object)
        If (Not (Me.ObtenerParametrosCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ObtenerParametrosCompleted(Me, New ObtenerParametrosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EjecutarReporte", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function EjecutarReporte(ByVal idReporte As Integer, ByVal parametros As Resultados()) As String
        ' The request carries idReporte and then the array as two parameters. Here the array is
        ' one item beside the Integer, so array covariance cannot split it apart. The parameter is
        ' named parametros but typed Resultados(), and its element name follows the parameter
        ' name. The string reply is cast directly, so Nothing passes through.
        Dim results() As Object = Me.Invoke("EjecutarReporte", New Object() {idReporte, parametros})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub EjecutarReporteAsync(ByVal idReporte As Integer, ByVal parametros As Resultados())
        Me.EjecutarReporteAsync(idReporte, parametros, Nothing)
    End Sub
    
    Public Overloads Sub EjecutarReporteAsync(ByVal idReporte As Integer, ByVal parametros As Resultados(), ByVal userState As Object)
        If (Me.EjecutarReporteOperationCompleted Is Nothing) Then
            Me.EjecutarReporteOperationCompleted = AddressOf Me.OnEjecutarReporteOperationCompleted
        End If
        Me.InvokeAsync("EjecutarReporte", New Object() {idReporte, parametros}, Me.EjecutarReporteOperationCompleted, userState)
    End Sub
    
    Private Sub OnEjecutarReporteOperationCompleted(ByVal arg As Object)
        If (Not (Me.EjecutarReporteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent EjecutarReporteCompleted(Me, New EjecutarReporteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CrearConexion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CrearConexion(ByVal conexion As Conexiones)
        ' CrearConexion writes the whole Conexiones object, with Server, BaseDatos, Usuario and
        ' Password as ordinary string elements. ID is an Integer and is always written, so an
        ' unset ID goes out as 0.
        Me.Invoke("CrearConexion", New Object() {conexion})
    End Sub
    
    Public Overloads Sub CrearConexionAsync(ByVal conexion As Conexiones)
        Me.CrearConexionAsync(conexion, Nothing)
    End Sub
    
    Public Overloads Sub CrearConexionAsync(ByVal conexion As Conexiones, ByVal userState As Object)
        If (Me.CrearConexionOperationCompleted Is Nothing) Then
            Me.CrearConexionOperationCompleted = AddressOf Me.OnCrearConexionOperationCompleted
        End If
        Me.InvokeAsync("CrearConexion", New Object() {conexion}, Me.CrearConexionOperationCompleted, userState)
    End Sub
    
    Private Sub OnCrearConexionOperationCompleted(ByVal arg As Object)
        If (Not (Me.CrearConexionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CrearConexionCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EditarConexion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub EditarConexion(ByVal conexion As Conexiones)
        Me.Invoke("EditarConexion", New Object() {conexion})
    End Sub
    
    Public Overloads Sub EditarConexionAsync(ByVal conexion As Conexiones)
        Me.EditarConexionAsync(conexion, Nothing)
    End Sub
    
    Public Overloads Sub EditarConexionAsync(ByVal conexion As Conexiones, ByVal userState As Object)
        If (Me.EditarConexionOperationCompleted Is Nothing) Then
            Me.EditarConexionOperationCompleted = AddressOf Me.OnEditarConexionOperationCompleted
        End If
        Me.InvokeAsync("EditarConexion", New Object() {conexion}, Me.EditarConexionOperationCompleted, userState)
    End Sub
    
    Private Sub OnEditarConexionOperationCompleted(ByVal arg As Object)
        If (Not (Me.EditarConexionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent EditarConexionCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerConexiones", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ObtenerConexiones() As Conexiones()
        ' ObtenerConexiones returns the Conexiones records with every property filled from the
        ' reply, Password included, in the order the service sent them.
        Dim results() As Object = Me.Invoke("ObtenerConexiones", New Object(-1) {})
        Return CType(results(0),Conexiones())
    End Function
    
    Public Overloads Sub ObtenerConexionesAsync()
        Me.ObtenerConexionesAsync(Nothing)
    End Sub
    
    Public Overloads Sub ObtenerConexionesAsync(ByVal userState As Object)
        If (Me.ObtenerConexionesOperationCompleted Is Nothing) Then
            Me.ObtenerConexionesOperationCompleted = AddressOf Me.OnObtenerConexionesOperationCompleted
        End If
        Me.InvokeAsync("ObtenerConexiones", New Object(-1) {}, Me.ObtenerConexionesOperationCompleted, userState)
    End Sub
    
    Private Sub OnObtenerConexionesOperationCompleted(ByVal arg As Object)
        If (Not (Me.ObtenerConexionesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ObtenerConexionesCompleted(Me, New ObtenerConexionesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Datos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Datos() As Dato
        ' Datos returns one Dato object, not an array. Its Imagen arrives already decoded from
        ' base64 into bytes.
        Dim results() As Object = Me.Invoke("Datos", New Object(-1) {})
        Return CType(results(0),Dato)
    End Function
    
    Public Overloads Sub DatosAsync()
        Me.DatosAsync(Nothing)
    End Sub
    
    Public Overloads Sub DatosAsync(ByVal userState As Object)
        If (Me.DatosOperationCompleted Is Nothing) Then
            Me.DatosOperationCompleted = AddressOf Me.OnDatosOperationCompleted
        End If
        Me.InvokeAsync("Datos", New Object(-1) {}, Me.DatosOperationCompleted, userState)
    End Sub
    
    Private Sub OnDatosOperationCompleted(ByVal arg As Object)
        If (Not (Me.DatosCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DatosCompleted(Me, New DatosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerActualizaciones", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ObtenerActualizaciones(ByVal equipo As String) As Actualizacion()
        ' ObtenerActualizaciones, ObtenerActualizacionesV2, ObtenerActualizacionesV3 and
        ' ObtenerActualizacionesHist share this shape: one equipo string in and Actualizacion()
        ' out. They differ only in operation name and SOAPAction, and the client never merges or
        ' compares their results.
        Dim results() As Object = Me.Invoke("ObtenerActualizaciones", New Object() {equipo})
        Return CType(results(0),Actualizacion())
    End Function
    
    Public Overloads Sub ObtenerActualizacionesAsync(ByVal equipo As String)
        Me.ObtenerActualizacionesAsync(equipo, Nothing)
    End Sub
    
    Public Overloads Sub ObtenerActualizacionesAsync(ByVal equipo As String, ByVal userState As Object)
        If (Me.ObtenerActualizacionesOperationCompleted Is Nothing) Then
            Me.ObtenerActualizacionesOperationCompleted = AddressOf Me.OnObtenerActualizacionesOperationCompleted
        End If
        Me.InvokeAsync("ObtenerActualizaciones", New Object() {equipo}, Me.ObtenerActualizacionesOperationCompleted, userState)
    End Sub
    
    Private Sub OnObtenerActualizacionesOperationCompleted(ByVal arg As Object)
        If (Not (Me.ObtenerActualizacionesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ObtenerActualizacionesCompleted(Me, New ObtenerActualizacionesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerActualizacionesV2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ObtenerActualizacionesV2(ByVal equipo As String) As Actualizacion()
        ' V2 sends the same single equipo value as ObtenerActualizaciones. Picking one or the
        ' other changes only which service operation runs, not how the reply is read.
        Dim results() As Object = Me.Invoke("ObtenerActualizacionesV2", New Object() {equipo})
        Return CType(results(0),Actualizacion())
    End Function
    
    Public Overloads Sub ObtenerActualizacionesV2Async(ByVal equipo As String)
        Me.ObtenerActualizacionesV2Async(equipo, Nothing)
    End Sub
    
    Public Overloads Sub ObtenerActualizacionesV2Async(ByVal equipo As String, ByVal userState As Object)
        If (Me.ObtenerActualizacionesV2OperationCompleted Is Nothing) Then
            Me.ObtenerActualizacionesV2OperationCompleted = AddressOf Me.OnObtenerActualizacionesV2OperationCompleted
        End If
        Me.InvokeAsync("ObtenerActualizacionesV2", New Object() {equipo}, Me.ObtenerActualizacionesV2OperationCompleted, userState)
    End Sub
    
    Private Sub OnObtenerActualizacionesV2OperationCompleted(ByVal arg As Object)
        If (Not (Me.ObtenerActualizacionesV2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ObtenerActualizacionesV2Completed(Me, New ObtenerActualizacionesV2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerActualizacionesV3", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ObtenerActualizacionesV3(ByVal equipo As String) As Actualizacion()
        ' V3 follows the same request and reply shape. Its async form raises its own event with
        ' its own args type.
        Dim results() As Object = Me.Invoke("ObtenerActualizacionesV3", New Object() {equipo})
        Return CType(results(0),Actualizacion())
    End Function
    
    Public Overloads Sub ObtenerActualizacionesV3Async(ByVal equipo As String)
        Me.ObtenerActualizacionesV3Async(equipo, Nothing)
    End Sub
    
    Public Overloads Sub ObtenerActualizacionesV3Async(ByVal equipo As String, ByVal userState As Object)
        If (Me.ObtenerActualizacionesV3OperationCompleted Is Nothing) Then
            Me.ObtenerActualizacionesV3OperationCompleted = AddressOf Me.OnObtenerActualizacionesV3OperationCompleted
        End If
        Me.InvokeAsync("ObtenerActualizacionesV3", New Object() {equipo}, Me.ObtenerActualizacionesV3OperationCompleted, userState)
    End Sub
    
    Private Sub OnObtenerActualizacionesV3OperationCompleted(ByVal arg As Object)
        If (Not (Me.ObtenerActualizacionesV3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ObtenerActualizacionesV3Completed(Me, New ObtenerActualizacionesV3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerActualizacionesHist", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ObtenerActualizacionesHist(ByVal equipo As String) As Actualizacion()
        ' The Hist form sends only equipo and casts the reply like the other three update queries.
        ' Its result can be Nothing as well as an empty array.
        Dim results() As Object = Me.Invoke("ObtenerActualizacionesHist", New Object() {equipo})
        Return CType(results(0),Actualizacion())
    End Function
    
    Public Overloads Sub ObtenerActualizacionesHistAsync(ByVal equipo As String)
        Me.ObtenerActualizacionesHistAsync(equipo, Nothing)
    End Sub
    
    Public Overloads Sub ObtenerActualizacionesHistAsync(ByVal equipo As String, ByVal userState As Object)
        If (Me.ObtenerActualizacionesHistOperationCompleted Is Nothing) Then
            Me.ObtenerActualizacionesHistOperationCompleted = AddressOf Me.OnObtenerActualizacionesHistOperationCompleted
        End If
        Me.InvokeAsync("ObtenerActualizacionesHist", New Object() {equipo}, Me.ObtenerActualizacionesHistOperationCompleted, userState)
    End Sub
    
    Private Sub OnObtenerActualizacionesHistOperationCompleted(ByVal arg As Object)
        If (Not (Me.ObtenerActualizacionesHistCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ObtenerActualizacionesHistCompleted(Me, New ObtenerActualizacionesHistCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerRutasActualizaciones", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ObtenerRutasActualizaciones() As RutasDescarga()
        ' ObtenerRutasActualizaciones takes no parameters. Each returned RutasDescarga pairs a
        ' Ruta string with an Internet flag.
        Dim results() As Object = Me.Invoke("ObtenerRutasActualizaciones", New Object(-1) {})
        Return CType(results(0),RutasDescarga())
    End Function
    
    Public Overloads Sub ObtenerRutasActualizacionesAsync()
        Me.ObtenerRutasActualizacionesAsync(Nothing)
    End Sub
    
    Public Overloads Sub ObtenerRutasActualizacionesAsync(ByVal userState As Object)
        If (Me.ObtenerRutasActualizacionesOperationCompleted Is Nothing) Then
            Me.ObtenerRutasActualizacionesOperationCompleted = AddressOf Me.OnObtenerRutasActualizacionesOperationCompleted
        End If
        Me.InvokeAsync("ObtenerRutasActualizaciones", New Object(-1) {}, Me.ObtenerRutasActualizacionesOperationCompleted, userState)
    End Sub
    
    Private Sub OnObtenerRutasActualizacionesOperationCompleted(ByVal arg As Object)
        If (Not (Me.ObtenerRutasActualizacionesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ObtenerRutasActualizacionesCompleted(Me, New ObtenerRutasActualizacionesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Actualizacion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Actualizacion() As Actualizaciones
        ' This Actualizacion method returns one Actualizaciones wrapper whose Archivos array lists
        ' Archivo records. It differs from ObtenerActualizaciones, which returns Actualizacion
        ' records directly and takes an equipo value.
        Dim results() As Object = Me.Invoke("Actualizacion", New Object(-1) {})
        Return CType(results(0),Actualizaciones)
    End Function
    
    Public Overloads Sub ActualizacionAsync()
        Me.ActualizacionAsync(Nothing)
    End Sub
    
    Public Overloads Sub ActualizacionAsync(ByVal userState As Object)
        If (Me.ActualizacionOperationCompleted Is Nothing) Then
            Me.ActualizacionOperationCompleted = AddressOf Me.OnActualizacionOperationCompleted
        End If
        Me.InvokeAsync("Actualizacion", New Object(-1) {}, Me.ActualizacionOperationCompleted, userState)
    End Sub
    
    Private Sub OnActualizacionOperationCompleted(ByVal arg As Object)
        If (Not (Me.ActualizacionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ActualizacionCompleted(Me, New ActualizacionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MarcarDescargado", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub MarcarDescargado(ByVal equipo As String, ByVal nombre As String)
        ' MarcarDescargado sends equipo and then nombre. Both are strings, so swapping them
        ' compiles. MarcarInstalado and MarcarReinstalar take the same pair in the same order.
        Me.Invoke("MarcarDescargado", New Object() {equipo, nombre})
    End Sub
    
    Public Overloads Sub MarcarDescargadoAsync(ByVal equipo As String, ByVal nombre As String)
        Me.MarcarDescargadoAsync(equipo, nombre, Nothing)
    End Sub
    
    Public Overloads Sub MarcarDescargadoAsync(ByVal equipo As String, ByVal nombre As String, ByVal userState As Object)
        If (Me.MarcarDescargadoOperationCompleted Is Nothing) Then
            Me.MarcarDescargadoOperationCompleted = AddressOf Me.OnMarcarDescargadoOperationCompleted
        End If
        Me.InvokeAsync("MarcarDescargado", New Object() {equipo, nombre}, Me.MarcarDescargadoOperationCompleted, userState)
    End Sub
    
    Private Sub OnMarcarDescargadoOperationCompleted(ByVal arg As Object)
        If (Not (Me.MarcarDescargadoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent MarcarDescargadoCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MarcarInstalado", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub MarcarInstalado(ByVal equipo As String, ByVal nombre As String)
        ' Same equipo and nombre pair and order as MarcarDescargado. Only the operation name and
        ' SOAPAction differ.
        Me.Invoke("MarcarInstalado", New Object() {equipo, nombre})
    End Sub
    
    Public Overloads Sub MarcarInstaladoAsync(ByVal equipo As String, ByVal nombre As String)
        Me.MarcarInstaladoAsync(equipo, nombre, Nothing)
    End Sub
    
    Public Overloads Sub MarcarInstaladoAsync(ByVal equipo As String, ByVal nombre As String, ByVal userState As Object)
        If (Me.MarcarInstaladoOperationCompleted Is Nothing) Then
            Me.MarcarInstaladoOperationCompleted = AddressOf Me.OnMarcarInstaladoOperationCompleted
        End If
        Me.InvokeAsync("MarcarInstalado", New Object() {equipo, nombre}, Me.MarcarInstaladoOperationCompleted, userState)
    End Sub
    
    Private Sub OnMarcarInstaladoOperationCompleted(ByVal arg As Object)
        If (Not (Me.MarcarInstaladoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent MarcarInstaladoCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MarcarError", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub MarcarError(ByVal equipo As String, ByVal nombre As String, ByVal descErrores As String)
        ' MarcarError adds descErrores as a third string after the usual equipo and nombre. A
        ' Nothing text is left out of the request.
        Me.Invoke("MarcarError", New Object() {equipo, nombre, descErrores})
    End Sub
    
    Public Overloads Sub MarcarErrorAsync(ByVal equipo As String, ByVal nombre As String, ByVal descErrores As String)
        Me.MarcarErrorAsync(equipo, nombre, descErrores, Nothing)
    End Sub
    
    Public Overloads Sub MarcarErrorAsync(ByVal equipo As String, ByVal nombre As String, ByVal descErrores As String, ByVal userState As Object)
        If (Me.MarcarErrorOperationCompleted Is Nothing) Then
            Me.MarcarErrorOperationCompleted = AddressOf Me.OnMarcarErrorOperationCompleted
        End If
        Me.InvokeAsync("MarcarError", New Object() {equipo, nombre, descErrores}, Me.MarcarErrorOperationCompleted, userState)
    End Sub
    
    Private Sub OnMarcarErrorOperationCompleted(ByVal arg As Object)
        If (Not (Me.MarcarErrorCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent MarcarErrorCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MarcarReinstalar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub MarcarReinstalar(ByVal equipo As String, ByVal nombre As String)
        ' MarcarReinstalar sends the same pair as MarcarDescargado and, being a Sub, signals
        ' failure only by throwing.
        Me.Invoke("MarcarReinstalar", New Object() {equipo, nombre})
    End Sub
    
    Public Overloads Sub MarcarReinstalarAsync(ByVal equipo As String, ByVal nombre As String)
        Me.MarcarReinstalarAsync(equipo, nombre, Nothing)
    End Sub
    
    Public Overloads Sub MarcarReinstalarAsync(ByVal equipo As String, ByVal nombre As String, ByVal userState As Object)
        If (Me.MarcarReinstalarOperationCompleted Is Nothing) Then
            Me.MarcarReinstalarOperationCompleted = AddressOf Me.OnMarcarReinstalarOperationCompleted
        End If
        Me.InvokeAsync("MarcarReinstalar", New Object() {equipo, nombre}, Me.MarcarReinstalarOperationCompleted, userState)
    End Sub
    
    Private Sub OnMarcarReinstalarOperationCompleted(ByVal arg As Object)
        If (Not (Me.MarcarReinstalarCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent MarcarReinstalarCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MarcarProcesando", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub MarcarProcesando(ByVal equipo As String)
        ' The client keeps no local state for this call. MarcarProcesando, QuitarProcesando and
        ' ValidaProcesado are independent requests that each carry only equipo.
        Me.Invoke("MarcarProcesando", New Object() {equipo})
    End Sub
    
    Public Overloads Sub MarcarProcesandoAsync(ByVal equipo As String)
        Me.MarcarProcesandoAsync(equipo, Nothing)
    End Sub
    
    Public Overloads Sub MarcarProcesandoAsync(ByVal equipo As String, ByVal userState As Object)
        If (Me.MarcarProcesandoOperationCompleted Is Nothing) Then
            Me.MarcarProcesandoOperationCompleted = AddressOf Me.OnMarcarProcesandoOperationCompleted
        End If
        Me.InvokeAsync("MarcarProcesando", New Object() {equipo}, Me.MarcarProcesandoOperationCompleted, userState)
    End Sub
    
    Private Sub OnMarcarProcesandoOperationCompleted(ByVal arg As Object)
        If (Not (Me.MarcarProcesandoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent MarcarProcesandoCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/QuitarProcesando", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub QuitarProcesando(ByVal equipo As String)
        ' QuitarProcesando sends the same single equipo value as MarcarProcesando. Nothing on the
        ' client links the two calls.
        Me.Invoke("QuitarProcesando", New Object() {equipo})
    End Sub
    
    Public Overloads Sub QuitarProcesandoAsync(ByVal equipo As String)
        Me.QuitarProcesandoAsync(equipo, Nothing)
    End Sub
    
    Public Overloads Sub QuitarProcesandoAsync(ByVal equipo As String, ByVal userState As Object)
        If (Me.QuitarProcesandoOperationCompleted Is Nothing) Then
            Me.QuitarProcesandoOperationCompleted = AddressOf Me.OnQuitarProcesandoOperationCompleted
        End If
        Me.InvokeAsync("QuitarProcesando", New Object() {equipo}, Me.QuitarProcesandoOperationCompleted, userState)
    End Sub
    
    Private Sub OnQuitarProcesandoOperationCompleted(ByVal arg As Object)
        If (Not (Me.QuitarProcesandoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent QuitarProcesandoCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ValidaProcesado", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ValidaProcesado(ByVal equipo As String) As Boolean
        ' ValidaProcesado converts the reply as EstaActivo does, so an empty slot reads as False.
        Dim results() As Object = Me.Invoke("ValidaProcesado", New Object() {equipo})
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub ValidaProcesadoAsync(ByVal equipo As String)
        Me.ValidaProcesadoAsync(equipo, Nothing)
    End Sub
    
    Public Overloads Sub ValidaProcesadoAsync(ByVal equipo As String, ByVal userState As Object)
        If (Me.ValidaProcesadoOperationCompleted Is Nothing) Then
            Me.ValidaProcesadoOperationCompleted = AddressOf Me.OnValidaProcesadoOperationCompleted
        End If
        Me.InvokeAsync("ValidaProcesado", New Object() {equipo}, Me.ValidaProcesadoOperationCompleted, userState)
    End Sub
    
    Private Sub OnValidaProcesadoOperationCompleted(ByVal arg As Object)
        If (Not (Me.ValidaProcesadoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ValidaProcesadoCompleted(Me, New ValidaProcesadoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' HttpWebClientProtocol declares CancelAsync as Protected. This Public Shadows Sub with the
    ''' same signature exposes it on the client and forwards to the base. To cancel a pending call,
    ''' pass the same userState object that was given to its XxxAsync call.
    ''' </summary>
    Public Shadows Sub CancelAsync(ByVal userState As Object)
        MyBase.CancelAsync(userState)
    End Sub
End Class

''' <summary>
''' XmlSerializer maps this class by its public read/write properties. It writes elements in
''' declaration order, and it needs a public parameterless constructor. Every class here relies
''' on the implicit constructor, so adding one with parameters also requires an explicit empty
''' one. The XmlType namespace must equal the service's namespace. If it does not, elements are
''' not recognised and every property keeps its default.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class Actualizacion
    
    ''' <summary>
    ''' Any value-type property whose element is absent in the reply keeps its default: 0, False
    ''' or Date.MinValue. Those defaults cannot be told apart from values the service really
    ''' sent.
    ''' </summary>
    Private nombreField As String
    
    ''' <summary>
    ''' Both Actualizacion and Archivo carry an MD5 string. The client stores the text as received
    ''' and computes nothing from it.
    ''' </summary>
    Private mD5Field As String
    
    ''' <summary>
    ''' A missing element reads as False, so an update whose flag was not sent counts as not
    ''' critical.
    ''' </summary>
    Private criticoField As Boolean
    
    ''' <summary>
    ''' String here, while Archivo.Tipo is Integer. The two same-named fields are not
    ''' interchangeable on the wire.
    ''' </summary>
    Private tipoField As String
    
    ''' <summary>
    ''' Stored and sent as a plain string. No path is checked or normalised here.
    ''' </summary>
    Private rutaLocalField As String
    
    ''' <summary>
    ''' Descargado, Instalado and Errores are three independent Booleans. The class enforces no
    ''' combination, so Instalado True together with Errores True is stored just as it arrives.
    ''' </summary>
    Private descargadoField As Boolean
    
    Private instaladoField As Boolean
    
    Private erroresField As Boolean
    
    ''' <summary>
    ''' Linked to Errores by name only; the class sets neither one from the other.
    ''' </summary>
    Private descErroresField As String
    
    ''' <summary>
    ''' Element names are the property names exactly, case included, so renaming a property renames
    ''' its element and a reply that still uses the old name leaves it unset.
    ''' </summary>
    Public Property Nombre() As String
        Get
            Return Me.nombreField
        End Get
        Set
            Me.nombreField = value
        End Set
    End Property
    
    Public Property MD5() As String
        Get
            Return Me.mD5Field
        End Get
        Set
            Me.mD5Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Spelled Critico here and Critica in Archivo. These are different element names, so the two
    ''' types cannot read each other's flag.
    ''' </summary>
    Public Property Critico() As Boolean
        Get
            Return Me.criticoField
        End Get
        Set
            Me.criticoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Any text the service sends is kept as is, because no conversion is applied to a String
    ''' property.
    ''' </summary>
    Public Property Tipo() As String
        Get
            Return Me.tipoField
        End Get
        Set
            Me.tipoField = value
        End Set
    End Property
    
    Public Property RutaLocal() As String
        Get
            Return Me.rutaLocalField
        End Get
        Set
            Me.rutaLocalField = value
        End Set
    End Property
    
    Public Property Descargado() As Boolean
        Get
            Return Me.descargadoField
        End Get
        Set
            Me.descargadoField = value
        End Set
    End Property
    
    Public Property Instalado() As Boolean
        Get
            Return Me.instaladoField
        End Get
        Set
            Me.instaladoField = value
        End Set
    End Property
    
    Public Property Errores() As Boolean
        Get
            Return Me.erroresField
        End Get
        Set
            Me.erroresField = value
        End Set
    End Property
    
    Public Property DescErrores() As String
        Get
            Return Me.descErroresField
        End Get
        Set
            Me.descErroresField = value
        End Set
    End Property
End Class

''' <summary>
''' Archivo is the item type of Actualizaciones.Archivos. It has its own spelling of the critical
''' flag and an Integer Tipo, so its data does not map one to one onto Actualizacion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class Archivo
    
    ''' <summary>
    ''' Integer, unlike the String Tipo of Actualizacion. A non-numeric value in the reply makes
    ''' deserialization throw instead of loading.
    ''' </summary>
    Private tipoField As Integer
    
    Private nombreField As String
    
    ''' <summary>
    ''' A missing element reads as False, so an entry whose flag was not sent looks the same as one
    ''' sent as false.
    ''' </summary>
    Private criticaField As Boolean
    
    Private mD5Field As String
    
    ''' <summary>
    ''' The Integer must parse from the reply text. For example, "3" loads as 3, while an empty or
    ''' non-numeric element stops deserialization with an error.
    ''' </summary>
    Public Property Tipo() As Integer
        Get
            Return Me.tipoField
        End Get
        Set
            Me.tipoField = value
        End Set
    End Property
    
    Public Property Nombre() As String
        Get
            Return Me.nombreField
        End Get
        Set
            Me.nombreField = value
        End Set
    End Property
    
    Public Property Critica() As Boolean
        Get
            Return Me.criticaField
        End Get
        Set
            Me.criticaField = value
        End Set
    End Property
    
    Public Property MD5() As String
        Get
            Return Me.mD5Field
        End Get
        Set
            Me.mD5Field = value
        End Set
    End Property
End Class

''' <summary>
''' A wrapper around one array. Its XML is an Archivos element that holds one Archivo element
''' per entry.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class Actualizaciones
    
    ''' <summary>
    ''' Arrives as Nothing when the Archivos element is absent, and as an empty array when the
    ''' element is present with no items.
    ''' </summary>
    Private archivosField() As Archivo
    
    ''' <summary>
    ''' Only the array reference is stored. Replacing it swaps the whole list, and changing an item
    ''' changes the object the caller also holds.
    ''' </summary>
    Public Property Archivos() As Archivo()
        Get
            Return Me.archivosField
        End Get
        Set
            Me.archivosField = value
        End Set
    End Property
End Class

''' <summary>
''' Connection data as the service returns it. Properties that are not sent stay Nothing or 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class Conexiones
    
    ''' <summary>
    ''' A missing ID reads as 0, which is indistinguishable from an ID of 0 sent by the service.
    ''' </summary>
    Private idField As Integer
    
    ''' <summary>
    ''' String properties left as Nothing are left out when a Conexiones object is sent, so the
    ''' service sees no element rather than an empty value.
    ''' </summary>
    Private nombreField As String
    
    Private serverField As String
    
    Private baseDatosField As String
    
    ''' <summary>
    ''' Named Usuario here but User in Modulos. These are different element names even though both
    ''' hold a login name string.
    ''' </summary>
    Private usuarioField As String
    
    ''' <summary>
    ''' Written and read as an ordinary string element, like every other String property in this
    ''' class.
    ''' </summary>
    Private passwordField As String
    
    ''' <summary>
    ''' Tipo is a String here, while Modulos.Tipo is an Integer and Modulos holds its database kind
    ''' in TipoBD.
    ''' </summary>
    Private tipoField As String
    
    Public Property ID() As Integer
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
        End Set
    End Property
    
    Public Property Nombre() As String
        Get
            Return Me.nombreField
        End Get
        Set
            Me.nombreField = value
        End Set
    End Property
    
    Public Property Server() As String
        Get
            Return Me.serverField
        End Get
        Set
            Me.serverField = value
        End Set
    End Property
    
    Public Property BaseDatos() As String
        Get
            Return Me.baseDatosField
        End Get
        Set
            Me.baseDatosField = value
        End Set
    End Property
    
    Public Property Usuario() As String
        Get
            Return Me.usuarioField
        End Get
        Set
            Me.usuarioField = value
        End Set
    End Property
    
    Public Property Password() As String
        Get
            Return Me.passwordField
        End Get
        Set
            Me.passwordField = value
        End Set
    End Property
    
    Public Property Tipo() As String
        Get
            Return Me.tipoField
        End Get
        Set
            Me.tipoField = value
        End Set
    End Property
End Class

''' <summary>
''' The shown code gives Dato1, Dato2 and Dato3 no meaning beyond being strings that travel
''' alongside Imagen.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class Dato
    
    ''' <summary>
    ''' Dato1 to Dato3 are independent strings, and any of them may be Nothing after deserialization
    ''' when its element is missing.
    ''' </summary>
    Private dato1Field As String
    
    Private dato2Field As String
    
    Private dato3Field As String
    
    Private imagenField() As Byte
    
    Public Property Dato1() As String
        Get
            Return Me.dato1Field
        End Get
        Set
            Me.dato1Field = value
        End Set
    End Property
    
    Public Property Dato2() As String
        Get
            Return Me.dato2Field
        End Get
        Set
            Me.dato2Field = value
        End Set
    End Property
    
    Public Property Dato3() As String
        Get
            Return Me.dato3Field
        End Get
        Set
            Me.dato3Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The bytes travel as base64 text, which is a third larger than the raw data. For example,
    ''' 30,000 bytes become 40,000 characters. A Nothing array is left out of the XML and
    ''' arrives as Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public Property Imagen() As Byte()
        Get
            Return Me.imagenField
        End Get
        Set
            Me.imagenField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TipoPermisoEspecial
    
    ''' <summary>
    ''' Spelled ID in capitals. XML element names are case sensitive, so this does not match an
    ''' element spelled Id.
    ''' </summary>
    Private idField As Integer
    
    Private descripcionField As String
    
    ''' <summary>
    ''' The entry's own module name. ObtenerTiposPermisosEspeciales takes a modulo argument, but the
    ''' client does not check that returned entries carry the same text.
    ''' </summary>
    Private moduloField As String
    
    Public Property ID() As Integer
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
        End Set
    End Property
    
    Public Property Descripcion() As String
        Get
            Return Me.descripcionField
        End Get
        Set
            Me.descripcionField = value
        End Set
    End Property
    
    Public Property Modulo() As String
        Get
            Return Me.moduloField
        End Get
        Set
            Me.moduloField = value
        End Set
    End Property
End Class

''' <summary>
''' Id is spelled in mixed case here but in capitals in TipoPermisoEspecial. Element names
''' follow the property names exactly, so the two spellings are different elements.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TipoPermiso
    
    Private idField As Integer
    
    Private descripcionField As String
    
    ''' <summary>
    ''' Valor is Boolean, so the reply must use XML Boolean text such as true, false, 1 or 0; other
    ''' text stops deserialization.
    ''' </summary>
    Private valorField As Boolean
    
    Public Property Id() As Integer
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
        End Set
    End Property
    
    Public Property Descripcion() As String
        Get
            Return Me.descripcionField
        End Get
        Set
            Me.descripcionField = value
        End Set
    End Property
    
    Public Property Valor() As Boolean
        Get
            Return Me.valorField
        End Get
        Set
            Me.valorField = value
        End Set
    End Property
End Class

''' <summary>
''' Groups the TipoPermiso entries for one Modulo and Usuario pair. Only Permisos has a rule on
''' Nothing items.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class PermisosEspeciales
    
    ''' <summary>
    ''' Modulo and Usuario are plain strings sent with the whole object. Nothing here checks them
    ''' against the entries in Permisos.
    ''' </summary>
    Private moduloField As String
    
    Private usuarioField As String
    
    ''' <summary>
    ''' The backing array is stored as assigned, without copying, so changes a caller makes to the
    ''' array after assigning it are what gets serialized.
    ''' </summary>
    Private permisosField() As TipoPermiso
    
    Public Property Modulo() As String
        Get
            Return Me.moduloField
        End Get
        Set
            Me.moduloField = value
        End Set
    End Property
    
    Public Property Usuario() As String
        Get
            Return Me.usuarioField
        End Get
        Set
            Me.usuarioField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Because IsNullable is False, a Nothing entry is written as no element at all. The
    ''' receiver then gets a shorter array, and every later entry shifts down by one. For
    ''' example, three entries with the middle one Nothing arrive as two.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
    Public Property Permisos() As TipoPermiso()
        Get
            Return Me.permisosField
        End Get
        Set
            Me.permisosField = value
        End Set
    End Property
End Class

''' <summary>
''' Every flag here is Integer, while Modulos exposes similarly named flags as Boolean. A reply
''' with true or false text in these elements fails to parse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class Permiso
    
    ''' <summary>
    ''' Every key and flag in Permiso is an Integer. Integer elements are always written when
    ''' sending, so unset keys go out as 0.
    ''' </summary>
    Private llavePermisoField As Integer
    
    Private tipoPermisoField As Integer
    
    ''' <summary>
    ''' Paired with tipoPermisoField. ObtenerPermisos takes these two values as its parameters in
    ''' the same order, tipoPermiso and then llaveObjeto.
    ''' </summary>
    Private llaveObjetoField As Integer
    
    Private llaveModuloField As Integer
    
    ''' <summary>
    ''' The only String in Permiso. It may be Nothing when the service leaves it out, while the
    ''' Integer keys beside it read as 0 in that case.
    ''' </summary>
    Private nombreModuloField As String
    
    ''' <summary>
    ''' Holds whatever integer the service sends. The shown code attaches no meaning to specific
    ''' numbers.
    ''' </summary>
    Private permiteVerField As Integer
    
    Private permiteAgregarField As Integer
    
    Private permiteModificarField As Integer
    
    Private permiteConsultarField As Integer
    
    Private permiteEliminarField As Integer
    
    Public Property LlavePermiso() As Integer
        Get
            Return Me.llavePermisoField
        End Get
        Set
            Me.llavePermisoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' This Integer property shares its name with the TipoPermiso class but holds a number, not a
    ''' TipoPermiso object.
    ''' </summary>
    Public Property TipoPermiso() As Integer
        Get
            Return Me.tipoPermisoField
        End Get
        Set
            Me.tipoPermisoField = value
        End Set
    End Property
    
    Public Property LlaveObjeto() As Integer
        Get
            Return Me.llaveObjetoField
        End Get
        Set
            Me.llaveObjetoField = value
        End Set
    End Property
    
    Public Property LlaveModulo() As Integer
        Get
            Return Me.llaveModuloField
        End Get
        Set
            Me.llaveModuloField = value
        End Set
    End Property
    
    Public Property NombreModulo() As String
        Get
            Return Me.nombreModuloField
        End Get
        Set
            Me.nombreModuloField = value
        End Set
    End Property
    
    Public Property PermiteVer() As Integer
        Get
            Return Me.permiteVerField
        End Get
        Set
            Me.permiteVerField = value
        End Set
    End Property
    
    Public Property PermiteAgregar() As Integer
        Get
            Return Me.permiteAgregarField
        End Get
        Set
            Me.permiteAgregarField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Named PermiteModificar here and PermiteEditar in Modulos. The element names differ, so the
    ''' two types do not share this flag on the wire.
    ''' </summary>
    Public Property PermiteModificar() As Integer
        Get
            Return Me.permiteModificarField
        End Get
        Set
            Me.permiteModificarField = value
        End Set
    End Property
    
    Public Property PermiteConsultar() As Integer
        Get
            Return Me.permiteConsultarField
        End Get
        Set
            Me.permiteConsultarField = value
        End Set
    End Property
    
    Public Property PermiteEliminar() As Integer
        Get
            Return Me.permiteEliminarField
        End Get
        Set
            Me.permiteEliminarField = value
        End Set
    End Property
End Class

''' <summary>
''' Password and Foto travel with each user in the same reply as the other fields. Permisos
''' nests a Permiso element per entry.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class Usuario
    
    ''' <summary>
    ''' LlaveUsuario is an Integer and is always written when a Usuario is sent, so CrearUsuario
    ''' with an unset key sends 0.
    ''' </summary>
    Private llaveUsuarioField As Integer
    
    ''' <summary>
    ''' The backing field of Usuario1. The property is not named Usuario because a member cannot
    ''' share its class's name; the attribute on the property keeps the element name as Usuario.
    ''' </summary>
    Private usuario1Field As String
    
    Private passwordField As String
    
    Private nombreField As String
    
    Private appPatField As String
    
    Private appMatField As String
    
    ''' <summary>
    ''' Rol is an Integer here, not a Rol object, so no role name or description comes with the
    ''' user.
    ''' </summary>
    Private rolField As Integer
    
    Private activoField As Boolean
    
    ''' <summary>
    ''' A missing element leaves Date.MinValue rather than Nothing, because Date is a value
    ''' type.
    ''' </summary>
    Private fechaAltaField As Date
    
    ''' <summary>
    ''' Nothing when the service sends no Permisos element. Callers must check before looping.
    ''' </summary>
    Private permisosField() As Permiso
    
    Private correoField As String
    
    ''' <summary>
    ''' The photo bytes are stored as decoded, so a caller holding this array holds the full image
    ''' in memory for every user in a list.
    ''' </summary>
    Private fotoField() As Byte
    
    Public Property LlaveUsuario() As Integer
        Get
            Return Me.llaveUsuarioField
        End Get
        Set
            Me.llaveUsuarioField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The XML element stays named Usuario even though the property is Usuario1. Renaming the
    ''' property is harmless to the wire format. Changing this element name breaks matching with
    ''' the service, and the value then arrives as Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Usuario")>  _
    Public Property Usuario1() As String
        Get
            Return Me.usuario1Field
        End Get
        Set
            Me.usuario1Field = value
        End Set
    End Property
    
    Public Property Password() As String
        Get
            Return Me.passwordField
        End Get
        Set
            Me.passwordField = value
        End Set
    End Property
    
    Public Property Nombre() As String
        Get
            Return Me.nombreField
        End Get
        Set
            Me.nombreField = value
        End Set
    End Property
    
    Public Property AppPat() As String
        Get
            Return Me.appPatField
        End Get
        Set
            Me.appPatField = value
        End Set
    End Property
    
    Public Property AppMat() As String
        Get
            Return Me.appMatField
        End Get
        Set
            Me.appMatField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The number comes straight from the reply. A missing element gives 0, which looks the same as
    ''' a role value of 0.
    ''' </summary>
    Public Property Rol() As Integer
        Get
            Return Me.rolField
        End Get
        Set
            Me.rolField = value
        End Set
    End Property
    
    Public Property Activo() As Boolean
        Get
            Return Me.activoField
        End Get
        Set
            Me.activoField = value
        End Set
    End Property
    
    Public Property FechaAlta() As Date
        Get
            Return Me.fechaAltaField
        End Get
        Set
            Me.fechaAltaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The Permiso items inside keep their own Integer flags. No Boolean form is produced for them
    ''' here.
    ''' </summary>
    Public Property Permisos() As Permiso()
        Get
            Return Me.permisosField
        End Get
        Set
            Me.permisosField = value
        End Set
    End Property
    
    Public Property Correo() As String
        Get
            Return Me.correoField
        End Get
        Set
            Me.correoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Sent as base64 like Dato.Imagen, so every Usuario in a list carries its photo's full
    ''' encoded size in the reply.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public Property Foto() As Byte()
        Get
            Return Me.fotoField
        End Get
        Set
            Me.fotoField = value
        End Set
    End Property
End Class

''' <summary>
''' A role record. LlaveRol and Activo fall back to 0 and False when they are absent.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class Rol
    
    ''' <summary>
    ''' All four Rol properties are written when a Rol is sent. The two Strings are left out when
    ''' Nothing, while LlaveRol and Activo are written as 0 and false when unset.
    ''' </summary>
    Private llaveRolField As Integer
    
    Private nombreField As String
    
    Private descripcionField As String
    
    Private activoField As Boolean
    
    Public Property LlaveRol() As Integer
        Get
            Return Me.llaveRolField
        End Get
        Set
            Me.llaveRolField = value
        End Set
    End Property
    
    Public Property Nombre() As String
        Get
            Return Me.nombreField
        End Get
        Set
            Me.nombreField = value
        End Set
    End Property
    
    Public Property Descripcion() As String
        Get
            Return Me.descripcionField
        End Get
        Set
            Me.descripcionField = value
        End Set
    End Property
    
    Public Property Activo() As Boolean
        Get
            Return Me.activoField
        End Get
        Set
            Me.activoField = value
        End Set
    End Property
End Class

''' <summary>
''' The widest type in this set. Adding, removing or reordering properties changes the element
''' order written when a Modulos object is sent.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class Modulos
    
    ''' <summary>
    ''' LlaveModulo is written even when 0, so creating a module with an unset key sends an explicit
    ''' 0.
    ''' </summary>
    Private llaveModuloField As Integer
    
    Private nombreField As String
    
    ''' <summary>
    ''' Imagen and ImagenCarga are Strings, while ImagenB and ImagenCargaB hold bytes. The class
    ''' keeps the two forms separately and converts neither into the other.
    ''' </summary>
    Private imagenField As String
    
    Private imagenCargaField As String
    
    Private imagenBField() As Byte
    
    Private imagenCargaBField() As Byte
    
    ''' <summary>
    ''' Kept as a plain Integer count. No range is enforced here, so negative or zero values are
    ''' sent and stored as given.
    ''' </summary>
    Private segundosCargaField As Integer
    
    ''' <summary>
    ''' NombreDLL and DatoDLL are plain strings. The client loads nothing from them.
    ''' </summary>
    Private nombreDLLField As String
    
    Private datoDLLField As String
    
    ''' <summary>
    ''' Kept as a raw Integer. The shown code does no colour conversion.
    ''' </summary>
    Private colorField As Integer
    
    Private colorLetrasField As Integer
    
    Private requiereSeguridadField As Boolean
    
    Private heredaColoresField As Boolean
    
    ''' <summary>
    ''' Orden is an Integer stored as received. The client does not sort modules by it when
    ''' ObtenerModulos returns them.
    ''' </summary>
    Private ordenField As Integer
    
    Private internoField As Boolean
    
    Private activoField As Boolean
    
    Private permiteAgregarField As Boolean
    
    Private permiteEditarField As Boolean
    
    Private permiteConsultarField As Boolean
    
    Private permiteEliminarField As Boolean
    
    ''' <summary>
    ''' A missing element reads as 0, so a 0 here may mean the link was not sent.
    ''' </summary>
    Private idCnxField As Integer
    
    Private serverField As String
    
    Private baseDatosField As String
    
    ''' <summary>
    ''' Named User here but Usuario in Conexiones. The two carry the same kind of value under
    ''' different element names.
    ''' </summary>
    Private userField As String
    
    Private passwordField As String
    
    Private tipoBDField As String
    
    ''' <summary>
    ''' Tipo is an Integer here but a String in Conexiones and Actualizacion, so the text that is
    ''' valid for it differs between types.
    ''' </summary>
    Private tipoField As Integer
    
    Public Property LlaveModulo() As Integer
        Get
            Return Me.llaveModuloField
        End Get
        Set
            Me.llaveModuloField = value
        End Set
    End Property
    
    Public Property Nombre() As String
        Get
            Return Me.nombreField
        End Get
        Set
            Me.nombreField = value
        End Set
    End Property
    
    Public Property Imagen() As String
        Get
            Return Me.imagenField
        End Get
        Set
            Me.imagenField = value
        End Set
    End Property
    
    Public Property ImagenCarga() As String
        Get
            Return Me.imagenCargaField
        End Get
        Set
            Me.imagenCargaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Base64 on the wire. A Nothing value is omitted from the XML rather than sent as empty.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public Property ImagenB() As Byte()
        Get
            Return Me.imagenBField
        End Get
        Set
            Me.imagenBField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Base64 on the wire, with the same Nothing handling as ImagenB.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public Property ImagenCargaB() As Byte()
        Get
            Return Me.imagenCargaBField
        End Get
        Set
            Me.imagenCargaBField = value
        End Set
    End Property
    
    Public Property SegundosCarga() As Integer
        Get
            Return Me.segundosCargaField
        End Get
        Set
            Me.segundosCargaField = value
        End Set
    End Property
    
    Public Property NombreDLL() As String
        Get
            Return Me.nombreDLLField
        End Get
        Set
            Me.nombreDLLField = value
        End Set
    End Property
    
    Public Property DatoDLL() As String
        Get
            Return Me.datoDLLField
        End Get
        Set
            Me.datoDLLField = value
        End Set
    End Property
    
    Public Property Color() As Integer
        Get
            Return Me.colorField
        End Get
        Set
            Me.colorField = value
        End Set
    End Property
    
    Public Property ColorLetras() As Integer
        Get
            Return Me.colorLetrasField
        End Get
        Set
            Me.colorLetrasField = value
        End Set
    End Property
    
    Public Property RequiereSeguridad() As Boolean
        Get
            Return Me.requiereSeguridadField
        End Get
        Set
            Me.requiereSeguridadField = value
        End Set
    End Property
    
    Public Property HeredaColores() As Boolean
        Get
            Return Me.heredaColoresField
        End Get
        Set
            Me.heredaColoresField = value
        End Set
    End Property
    
    Public Property Orden() As Integer
        Get
            Return Me.ordenField
        End Get
        Set
            Me.ordenField = value
        End Set
    End Property
    
    Public Property Interno() As Boolean
        Get
            Return Me.internoField
        End Get
        Set
            Me.internoField = value
        End Set
    End Property
    
    Public Property Activo() As Boolean
        Get
            Return Me.activoField
        End Get
        Set
            Me.activoField = value
        End Set
    End Property
    
    Public Property PermiteAgregar() As Boolean
        Get
            Return Me.permiteAgregarField
        End Get
        Set
            Me.permiteAgregarField = value
        End Set
    End Property
    
    Public Property PermiteEditar() As Boolean
        Get
            Return Me.permiteEditarField
        End Get
        Set
            Me.permiteEditarField = value
        End Set
    End Property
    
    Public Property PermiteConsultar() As Boolean
        Get
            Return Me.permiteConsultarField
        End Get
        Set
            Me.permiteConsultarField = value
        End Set
    End Property
    
    Public Property PermiteEliminar() As Boolean
        Get
            Return Me.permiteEliminarField
        End Get
        Set
            Me.permiteEliminarField = value
        End Set
    End Property
    
    Public Property IdCnx() As Integer
        Get
            Return Me.idCnxField
        End Get
        Set
            Me.idCnxField = value
        End Set
    End Property
    
    Public Property Server() As String
        Get
            Return Me.serverField
        End Get
        Set
            Me.serverField = value
        End Set
    End Property
    
    Public Property BaseDatos() As String
        Get
            Return Me.baseDatosField
        End Get
        Set
            Me.baseDatosField = value
        End Set
    End Property
    
    Public Property User() As String
        Get
            Return Me.userField
        End Get
        Set
            Me.userField = value
        End Set
    End Property
    
    Public Property Password() As String
        Get
            Return Me.passwordField
        End Get
        Set
            Me.passwordField = value
        End Set
    End Property
    
    Public Property TipoBD() As String
        Get
            Return Me.tipoBDField
        End Get
        Set
            Me.tipoBDField = value
        End Set
    End Property
    
    Public Property Tipo() As Integer
        Get
            Return Me.tipoField
        End Get
        Set
            Me.tipoField = value
        End Set
    End Property
End Class

''' <summary>
''' A single result value. Valor is always text, and Tipo travels next to it as its own element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class Resultados
    
    ''' <summary>
    ''' Valor holds the value as text whatever its Tipo says. Nothing here converts it to the kind
    ''' named by Tipo.
    ''' </summary>
    Private valorField As String
    
    Private tipoField As TiposDato
    
    Public Property Valor() As String
        Get
            Return Me.valorField
        End Get
        Set
            Me.valorField = value
        End Set
    End Property
    
    Public Property Tipo() As TiposDato
        Get
            Return Me.tipoField
        End Get
        Set
            Me.tipoField = value
        End Set
    End Property
End Class

''' <summary>
''' One report parameter. IdReporte links it to its Reportes entry by value only, with no object
''' reference.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class Parametros
    
    ''' <summary>
    ''' IdParametro and IdReporte are Integers and are always written when sent, so unset ones go
    ''' out as 0.
    ''' </summary>
    Private idParametroField As Integer
    
    Private idReporteField As Integer
    
    ''' <summary>
    ''' Parametro and Etiqueta are separate strings; either may be Nothing when its element is
    ''' missing.
    ''' </summary>
    Private parametroField As String
    
    Private tipoField As TiposDato
    
    Private etiquetaField As String
    
    Public Property IdParametro() As Integer
        Get
            Return Me.idParametroField
        End Get
        Set
            Me.idParametroField = value
        End Set
    End Property
    
    Public Property IdReporte() As Integer
        Get
            Return Me.idReporteField
        End Get
        Set
            Me.idReporteField = value
        End Set
    End Property
    
    Public Property Parametro() As String
        Get
            Return Me.parametroField
        End Get
        Set
            Me.parametroField = value
        End Set
    End Property
    
    Public Property Tipo() As TiposDato
        Get
            Return Me.tipoField
        End Get
        Set
            Me.tipoField = value
        End Set
    End Property
    
    Public Property Etiqueta() As String
        Get
            Return Me.etiquetaField
        End Get
        Set
            Me.etiquetaField = value
        End Set
    End Property
End Class

''' <summary>
''' A report description. Parametros nests one Parametros element per entry.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class Reportes
    
    Private idReporteField As Integer
    
    ''' <summary>
    ''' NombreReporte and NombreFisico are independent strings. Nothing here derives one from the
    ''' other.
    ''' </summary>
    Private nombreReporteField As String
    
    ''' <summary>
    ''' The XML element name contains ñ. XML allows it, but the service must use exactly the
    ''' same character, or the value stays 0.
    ''' </summary>
    Private tamañoField As Integer
    
    Private nombreFisicoField As String
    
    ''' <summary>
    ''' Color is a raw Integer, like Modulos.Color. No colour conversion happens in this class.
    ''' </summary>
    Private colorField As Integer
    
    Private imagenField As String
    
    ''' <summary>
    ''' Items are named Parametros after their type. The array is Nothing when the element is
    ''' absent.
    ''' </summary>
    Private parametrosField() As Parametros
    
    ''' <summary>
    ''' StoreProcedure is kept as plain text and travels with the report in both directions.
    ''' </summary>
    Private storeProcedureField As String
    
    Public Property IdReporte() As Integer
        Get
            Return Me.idReporteField
        End Get
        Set
            Me.idReporteField = value
        End Set
    End Property
    
    Public Property NombreReporte() As String
        Get
            Return Me.nombreReporteField
        End Get
        Set
            Me.nombreReporteField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Integer parsing applies to this element too: non-numeric text in the reply stops
    ''' deserialization, and an absent element leaves 0.
    ''' </summary>
    Public Property Tamaño() As Integer
        Get
            Return Me.tamañoField
        End Get
        Set
            Me.tamañoField = value
        End Set
    End Property
    
    Public Property NombreFisico() As String
        Get
            Return Me.nombreFisicoField
        End Get
        Set
            Me.nombreFisicoField = value
        End Set
    End Property
    
    Public Property Color() As Integer
        Get
            Return Me.colorField
        End Get
        Set
            Me.colorField = value
        End Set
    End Property
    
    Public Property Imagen() As String
        Get
            Return Me.imagenField
        End Get
        Set
            Me.imagenField = value
        End Set
    End Property
    
    Public Property Parametros() As Parametros()
        Get
            Return Me.parametrosField
        End Get
        Set
            Me.parametrosField = value
        End Set
    End Property
    
    Public Property StoreProcedure() As String
        Get
            Return Me.storeProcedureField
        End Get
        Set
            Me.storeProcedureField = value
        End Set
    End Property
End Class

''' <summary>
''' One download location. Internet is False when the element is missing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class RutasDescarga
    
    ''' <summary>
    ''' Ruta is kept as the text received. Nothing here checks it as a path or an address.
    ''' </summary>
    Private rutaField As String
    
    Private internetField As Boolean
    
    Public Property Ruta() As String
        Get
            Return Me.rutaField
        End Get
        Set
            Me.rutaField = value
        End Set
    End Property
    
    Public Property Internet() As Boolean
        Get
            Return Me.internetField
        End Get
        Set
            Me.internetField = value
        End Set
    End Property
End Class

''' <summary>
''' Async result of EstaActivo. The base class adds Error, Cancelled and UserState.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class EstaActivoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the reply values in order. Result reads index 0 and ignores the rest.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code in this assembly builds these arguments. The array is stored as
    ''' passed, not copied, so the caller must not refill it after raising the event.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' MyBase.New stores exception as Error, cancelled as Cancelled and userState as UserState.
        ' Result can be read only when exception is Nothing and cancelled is False.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            ' If the call failed, this throws a TargetInvocationException that wraps Error. If
            ' it was cancelled, it throws an InvalidOperationException. It runs before results
            ' is read, because after a failure or cancel the array may hold nothing usable.
            ' Handlers should test e.Error and e.Cancelled before they touch Result.
            Me.RaiseExceptionIfNecessary
            ' Only the first slot is read. Converting an empty slot to Boolean gives False, so
            ' a missing reply value looks the same as a real False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Each Obtener call has its own args type even when Result has the same shape. A handler for
''' one event cannot accept another.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ObtenerActualizacionesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The reply values for one ObtenerActualizaciones call. The array stays as it was handed over,
    ''' and Result reads its first slot.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only this assembly builds these args. The Results array is kept by reference, as
    ''' in EstaActivoCompletedEventArgs.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Actualizacion()
        Get
            Me.RaiseExceptionIfNecessary
            ' The cast passes Nothing through, so Result can be Nothing as well as an empty
            ' array. Check for Nothing before looping.
            Return CType(Me.results(0),Actualizacion())
        End Get
    End Property
End Class

''' <summary>
''' Carries the Boolean reply of ValidaProcesado. It follows the same Error, Cancelled and Result
''' rules as the EstaActivo args.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ValidaProcesadoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            ' Throws before results is read whenever the call failed or was cancelled. A handler
            ' that reads Result without first checking e.Error gets a TargetInvocationException
            ' instead of a value.
            Me.RaiseExceptionIfNecessary
            ' This uses the same conversion as the synchronous ValidaProcesado, so both paths
            ' return the same value for the same reply.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Carries the reply of ObtenerActualizacionesHist. It is its own type, even though it has the same
''' shape as the other update-list args.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ObtenerActualizacionesHistCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Actualizacion()
        Get
            ' A failed or cancelled call throws here, so e.Error and e.Cancelled need checking
            ' before Result is read.
            Me.RaiseExceptionIfNecessary
            ' The array cast lets Nothing through, so Result may be Nothing as well as empty.
            Return CType(Me.results(0),Actualizacion())
        End Get
    End Property
End Class

''' <summary>
''' Same shape as ObtenerActualizacionesCompletedEventArgs, but a distinct type that cannot be
''' cast to it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ObtenerActualizacionesV2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Actualizacion()
        Get
            ' Same guard as the other args types: Error and Cancelled are checked before the array
            ' is read.
            Me.RaiseExceptionIfNecessary
            ' Returns the same array object the base class received, not a copy, so every handler
            ' of one event sees the same instances.
            Return CType(Me.results(0),Actualizacion())
        End Get
    End Property
End Class

''' <summary>
''' Same shape as the V2 args, and likewise a separate type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ObtenerActualizacionesV3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Actualizacion()
        Get
            ' Stops with an exception on failure or cancel before the array is read.
            Me.RaiseExceptionIfNecessary
            ' The cast cannot split or convert entries; it only reinterprets the stored array as
            ' Actualizacion().
            Return CType(Me.results(0),Actualizacion())
        End Get
    End Property
End Class

''' <summary>
''' Result holds the download routes. It can be Nothing when the reply carries no array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ObtenerRutasActualizacionesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As RutasDescarga()
        Get
            ' Throws on failure or cancel, before results is read.
            Me.RaiseExceptionIfNecessary
            ' Each returned RutasDescarga is the deserialized object itself. Changing it changes
            ' what other handlers of the same event see.
            Return CType(Me.results(0),RutasDescarga())
        End Get
    End Property
End Class

''' <summary>
''' Boolean result. An empty reply slot reads as False, the same as a rejected login.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AutentificarDominioLoginCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            ' A failed login call throws here rather than returning False, so an error and a false
            ' answer stay distinguishable as long as the handler checks e.Error.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Result is the reply string as received. It can be Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class EjecutarReporteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            ' Error and Cancelled are checked before the string is read.
            Me.RaiseExceptionIfNecessary
            ' The string cast passes Nothing through unchanged, and an empty string also stays as
            ' it is.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Result is the report list. Each entry's Parametros may itself be Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ObtenerReportesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Reportes()
        Get
            ' Throws before reading when the call failed or was cancelled.
            Me.RaiseExceptionIfNecessary
            ' Returns the reports array as deserialized, with nested Parametros arrays that may
            ' each be Nothing.
            Return CType(Me.results(0),Reportes())
        End Get
    End Property
End Class

''' <summary>
''' Result is the module list, with the images already decoded from base64 into byte arrays.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ObtenerModulosCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Modulos()
        Get
            ' Throws before reading when the call failed or was cancelled.
            Me.RaiseExceptionIfNecessary
            ' The module list holds both image byte arrays per entry, so keeping this Result alive
            ' keeps all decoded images in memory.
            Return CType(Me.results(0),Modulos())
        End Get
    End Property
End Class

''' <summary>
''' Result is the role array. It can be Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ObtenerRolesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Rol()
        Get
            ' Throws before reading when the call failed or was cancelled.
            Me.RaiseExceptionIfNecessary
            ' An empty array and Nothing are both possible here, so a loop over the roles should
            ' check for Nothing first.
            Return CType(Me.results(0),Rol())
        End Get
    End Property
End Class

''' <summary>
''' Result is the user array. The list includes every user's photo bytes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ObtenerUsuariosCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Usuario()
        Get
            ' Throws before reading when the call failed or was cancelled, so the user data is
            ' only handed out after a successful call.
            Me.RaiseExceptionIfNecessary
            ' Each Usuario in the array already holds its Permisos and Foto. Reading Result does
            ' no further request.
            Return CType(Me.results(0),Usuario())
        End Get
    End Property
End Class
