Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSOperacionBuques
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub AddDataBuquesCompletedEventHandler(ByVal sender As Object, ByVal e As AddDataBuquesCompletedEventArgs)
    
End Namespace
