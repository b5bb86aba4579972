Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WsConfiguracion
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub ControlVersionesCompletedEventHandler(ByVal sender As Object, ByVal e As ControlVersionesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub queryConfiguracionFindAllCompletedEventHandler(ByVal sender As Object, ByVal e As queryConfiguracionFindAllCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub queryConfiguracionPortipoCompletedEventHandler(ByVal sender As Object, ByVal e As queryConfiguracionPortipoCompletedEventArgs)
    
End Namespace
