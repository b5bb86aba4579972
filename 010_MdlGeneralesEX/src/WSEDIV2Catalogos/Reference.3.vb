' Declares two delegate types for the WSEDIV2Catalogos namespace, buquesProgramados and
' buquesProgramadosPorBuque, and each fixes a handler signature of an Object sender plus its own
' typed event-argument class.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSEDIV2Catalogos
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub buquesProgramadosCompletedEventHandler(ByVal sender As Object, ByVal e As buquesProgramadosCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub buquesProgramadosPorBuqueCompletedEventHandler(ByVal sender As Object, ByVal e As buquesProgramadosPorBuqueCompletedEventArgs)
    
End Namespace
