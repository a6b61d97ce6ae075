' Defines the handler signatures for the completion events of two asynchronous calls. Each handler
' receives the raising object and a typed event-args instance for that call.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Renvalio.WsResultadosVisacion
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub obtenerResultadoProcesoVisacionCompletedEventHandler(ByVal sender As Object, ByVal e As obtenerResultadoProcesoVisacionCompletedEventArgs)
    
    ''' <summary>
    ''' Matches the other delegate and differs only in its args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
    Public Delegate Sub obtenerCausalesRechazoCompletedEventHandler(ByVal sender As Object, ByVal e As obtenerCausalesRechazoCompletedEventArgs)
    
End Namespace
