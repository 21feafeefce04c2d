' Supplies the completion events for asynchronous calls to a SOAP web service: handler delegates,
' a serializable enum shared with the service, and argument classes that carry a call's outcome to
' its handler. A handler gets the sender and an args object. Calls that return nothing use the
' plain AsyncCompletedEventArgs. Calls that return data use a subclass that holds the raw results
' array and exposes a typed Result. Reading Result first rethrows any recorded error or
' cancellation, then casts element 0 to the return type. Option Strict Off lets implicit narrowing
' conversions compile, so assigning Result to a narrower type fails only at run time.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' The handler receives ValidaModuloCompletedEventArgs, whose Result is Boolean. Check e.Error and
''' e.Cancelled before reading e.Result, because Result throws in either case.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
Public Delegate Sub ValidaModuloCompletedEventHandler(ByVal sender As Object, ByVal e As ValidaModuloCompletedEventArgs)

''' <summary>
''' The args type named here is referenced but not declared in this file, so its Result type must be
''' looked up where that class is defined.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
Public Delegate Sub ValidaProcesadoCompletedEventHandler(ByVal sender As Object, ByVal e As ValidaProcesadoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
Public Delegate Sub BuscarUsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As BuscarUsuarioCompletedEventArgs)

''' <summary>
''' Handlers of this type receive a typed args object whose Result is a Rol array. e.UserState is
''' the object the caller passed when starting the call, so one handler can tell overlapping calls
''' apart.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
Public Delegate Sub BuscarRolesCompletedEventHandler(ByVal sender As Object, ByVal e As BuscarRolesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
Public Delegate Sub ObtenerRolesCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerRolesCompletedEventArgs)

''' <summary>
''' This delegate uses the base AsyncCompletedEventArgs because there is no value to return. A
''' failure shows up only in e.Error and e.Cancelled, and nothing in the args throws by itself, so a
''' handler that ignores e.Error silently treats a failed call as done.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
Public Delegate Sub ModificaRolCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
Public Delegate Sub CrearRolCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
Public Delegate Sub EliminaRolCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' The Permiso array arrives through ObtenerPermisosCompletedEventArgs.Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
Public Delegate Sub ObtenerPermisosCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerPermisosCompletedEventArgs)

''' <summary>
''' Another no-result completion. Success is inferred from e.Error being Nothing and e.Cancelled
''' being False.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
Public Delegate Sub Actualiza_PermisosCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
Public Delegate Sub Modifica_UsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' The args for this event carry a Boolean outcome rather than data. A missing value in the results
''' reads as False (see CrearUsuarioCompletedEventArgs).
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
Public Delegate Sub CrearUsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As CrearUsuarioCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
Public Delegate Sub ObtenerUsuariosCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerUsuariosCompletedEventArgs)

''' <summary>
''' This shares the Usuario array result type with BuscarUsuarioCompletedEventHandler, but the two
''' delegate types are distinct. One Sub body can serve both, but it must be subscribed through each
''' delegate separately.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
Public Delegate Sub ObtenerUsuariosXRolCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerUsuariosXRolCompletedEventArgs)

''' <summary>
''' XmlSerializer writes this enum's members by name, not by number. Renaming a member changes the
''' text exchanged with the service, and the service would then fail to match it, while reordering
''' members changes only the underlying integers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.6.79.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Enum TiposDato
    
    ''' <summary>
    ''' Texto is the first member, so it takes value 0 and is the default of an uninitialized
    ''' TiposDato field. A field never set is therefore serialized as Texto.
    ''' </summary>
    Texto
    
    Fecha
    
    Numerico
    
    ''' <summary>
    ''' Boleano takes value 3. The spelling is part of the serialized name, so it must stay as
    ''' written to keep matching the service.
    ''' </summary>
    Boleano
End Enum

''' <summary>
''' This completion carries no result. Pair it with e.Error checks as for the other
''' AsyncCompletedEventArgs delegates.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
Public Delegate Sub CrearModuloCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
Public Delegate Sub EditarModuloCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' The args type for this event is referenced but not declared in this file.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
Public Delegate Sub ObtenerModulosCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerModulosCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
Public Delegate Sub ObtenerTodosModulosCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerTodosModulosCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
Public Delegate Sub ObtenerTodosModulosLikeCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerTodosModulosLikeCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
Public Delegate Sub CrearReporteCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
Public Delegate Sub EditarReporteCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
Public Delegate Sub ObtenerReportesCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerReportesCompletedEventArgs)

''' <summary>
''' This delegate differs from CrearReporte and EditarReporte in that it passes a typed args object,
''' so the call returns data to the handler.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
Public Delegate Sub EjecutarReporteCompletedEventHandler(ByVal sender As Object, ByVal e As EjecutarReporteCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
Public Delegate Sub CrearConexionCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.79.0")>  _
Public Delegate Sub EditarConexionCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' The handler gets DatosCompletedEventArgs, whose Result is a single Dato object rather than an
''' array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.79.0")>  _
Public Delegate Sub DatosCompletedEventHandler(ByVal sender As Object, ByVal e As DatosCompletedEventArgs)

''' <summary>
''' The handler gets a single Usuario through ObtenerLoginCompletedEventArgs.Result. A Nothing value
''' there is passed through unchanged, so the handler must test for it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.79.0")>  _
Public Delegate Sub ObtenerLoginCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerLoginCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.79.0")>  _
Public Delegate Sub AutentificarDominioLoginCompletedEventHandler(ByVal sender As Object, ByVal e As AutentificarDominioLoginCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.79.0")>  _
Public Delegate Sub ObtenerParametrosCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerParametrosCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.79.0")>  _
Public Delegate Sub ObtenerConexionesCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerConexionesCompletedEventArgs)

''' <summary>
''' This delegate and the three after it are separate types with separate args classes, so handlers
''' written for one cannot be subscribed to another without a matching signature.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.79.0")>  _
Public Delegate Sub ObtenerActualizacionesCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerActualizacionesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.79.0")>  _
Public Delegate Sub ObtenerActualizacionesV2CompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerActualizacionesV2CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.79.0")>  _
Public Delegate Sub ObtenerActualizacionesV3CompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerActualizacionesV3CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.79.0")>  _
Public Delegate Sub ObtenerActualizacionesHistCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerActualizacionesHistCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.79.0")>  _
Public Delegate Sub ObtenerRutasActualizacionesCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerRutasActualizacionesCompletedEventArgs)

''' <summary>
''' The handler gets ActualizacionCompletedEventArgs, whose Result is a single Actualizaciones
''' object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.79.0")>  _
Public Delegate Sub ActualizacionCompletedEventHandler(ByVal sender As Object, ByVal e As ActualizacionCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.79.0")>  _
Public Delegate Sub EstaActivoCompletedEventHandler(ByVal sender As Object, ByVal e As EstaActivoCompletedEventArgs)

''' <summary>
''' This delegate and the five after it report completion without data, so a handler can read only
''' Error, Cancelled and UserState.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.79.0")>  _
Public Delegate Sub MarcarDescargadoCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.79.0")>  _
Public Delegate Sub MarcarInstaladoCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.79.0")>  _
Public Delegate Sub MarcarProcesandoCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.79.0")>  _
Public Delegate Sub MarcarErrorCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.79.0")>  _
Public Delegate Sub MarcarReinstalarCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.79.0")>  _
Public Delegate Sub QuitarProcesandoCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' The args carry one PermisosEspeciales object, not an array (compare
''' ObtenerTiposPermisosEspecialesCompletedEventArgs).
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.79.0")>  _
Public Delegate Sub ObtenerPermisosEspecialesCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerPermisosEspecialesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.79.0")>  _
Public Delegate Sub ObtenerTiposPermisosEspecialesCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerTiposPermisosEspecialesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.79.0")>  _
Public Delegate Sub GuardarPermisosEspecialesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' This is the last no-result completion in the file. Errors surface only through e.Error.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.6.79.0")>  _
Public Delegate Sub GuardarTiposPermisosEspecialesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' Carries the outcome of the call whose completed event uses BuscarUsuarioCompletedEventHandler.
''' DebuggerStepThrough makes the debugger step over these members, and DesignerCategory("code")
''' makes the designer open the class as code.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class BuscarUsuarioCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' This stores the same array reference that was passed in, not a copy, so later changes to
    ''' that array show through Result. Only index 0 is read, so the array must have at least one
    ''' element or Result throws IndexOutOfRangeException.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend limits construction to this assembly. The exception, cancelled and userState
    ''' arguments go to the base class, which exposes them as Error, Cancelled and UserState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Usuario()
        Get
            ' If Error is set, this throws a TargetInvocationException wrapping it. If the call
            ' was cancelled, it throws InvalidOperationException. So Result yields a value only
            ' for a completed, successful call.
            Me.RaiseExceptionIfNecessary
            ' If element 0 is Nothing, the cast returns Nothing rather than an empty array, so
            ' test for Nothing before looping over the users.
            Return CType(Me.results(0),Usuario())
        End Get
    End Property
End Class

''' <summary>
''' This has the same layout as BuscarUsuarioCompletedEventArgs, but element 0 is cast to a Rol
''' array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class BuscarRolesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Rol()
        Get
            Me.RaiseExceptionIfNecessary
            ' A result of the wrong runtime type raises InvalidCastException here, when Result is
            ' read, not when the args are built.
            Return CType(Me.results(0),Rol())
        End Get
    End Property
End Class

''' <summary>
''' Wraps the outcome of the call completed through ObtenerPermisosCompletedEventHandler. Result is
''' a Permiso array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ObtenerPermisosCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only element 0 is read. Any further elements in the array are ignored.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Permiso()
        Get
            Me.RaiseExceptionIfNecessary
            ' When element 0 is Nothing, handlers receive Nothing, so a null check belongs before
            ' any For Each.
            Return CType(Me.results(0),Permiso())
        End Get
    End Property
End Class

''' <summary>
''' Result has the same Usuario array type as BuscarUsuarioCompletedEventArgs, so code that
''' processes the list can be shared between the two events.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ObtenerUsuariosXRolCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Usuario()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Usuario())
        End Get
    End Property
End Class

''' <summary>
''' The outcome here is a Boolean, not data, read from element 0 of the results.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CrearUsuarioCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' VB converts Nothing to Boolean as False, so a missing value reads as False rather
            ' than throwing. A False therefore does not tell an explicit false apart from an
            ' absent value.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Result is a Modulos array. ObtenerTodosModulosLikeCompletedEventArgs below has the identical
''' shape but is a distinct type, tied to its own delegate.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ObtenerTodosModulosCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Modulos()
        Get
            Me.RaiseExceptionIfNecessary
            ' Reading Result repeats the error check every time. After a failed call, each read
            ' throws again, so read it once and keep the value.
            Return CType(Me.results(0),Modulos())
        End Get
    End Property
End Class

''' <summary>
''' This matches ObtenerTodosModulosCompletedEventArgs member for member. Only the delegate that
''' receives it differs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ObtenerTodosModulosLikeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Modulos()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Modulos())
        End Get
    End Property
End Class

''' <summary>
''' Carries a single Dato object as the result instead of an array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DatosCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Dato
        Get
            Me.RaiseExceptionIfNecessary
            ' A non-Nothing element 0 that is not a Dato makes this cast throw
            ' InvalidCastException.
            Return CType(Me.results(0),Dato)
        End Get
    End Property
End Class

''' <summary>
''' Result is one Usuario rather than a list. Nothing passes through as Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ObtenerLoginCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Usuario
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Usuario)
        End Get
    End Property
End Class

''' <summary>
''' Carries a Parametros array from element 0 of the results.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ObtenerParametrosCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Parametros()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Parametros())
        End Get
    End Property
End Class

''' <summary>
''' Carries a Conexiones array. As elsewhere, a failed or cancelled call throws from Result instead
''' of returning Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ObtenerConexionesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Conexiones()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Conexiones())
        End Get
    End Property
End Class

''' <summary>
''' Result is a single Actualizaciones object. Note the singular class name Actualizacion versus the
''' plural type name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ActualizacionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Actualizaciones
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Actualizaciones)
        End Get
    End Property
End Class

''' <summary>
''' Carries one PermisosEspeciales object. The types list comes from the class that follows.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ObtenerPermisosEspecialesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As PermisosEspeciales
        Get
            Me.RaiseExceptionIfNecessary
            ' Both the error check above and this cast run on every read of Result, not once at
            ' construction.
            Return CType(Me.results(0),PermisosEspeciales)
        End Get
    End Property
End Class

''' <summary>
''' Result is a TipoPermisoEspecial array, the list counterpart to the single PermisosEspeciales
''' result above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ObtenerTiposPermisosEspecialesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As TipoPermisoEspecial()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),TipoPermisoEspecial())
        End Get
    End Property
End Class

''' <summary>
''' Carries a Boolean result for the call completed through ValidaModuloCompletedEventHandler.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ValidaModuloCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' As in CrearUsuarioCompletedEventArgs, Nothing in element 0 becomes False, so callers
            ' cannot tell a negative answer from an empty one.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class
