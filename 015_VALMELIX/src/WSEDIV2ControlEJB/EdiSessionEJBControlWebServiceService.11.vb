Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSEDIV2ControlEJB

    ' The versionValidaPorEmpresa operation, whose request and response wrappers (Reference.vb), delegate
    ' (Reference.3.vb) and event (.2.vb) the generated pieces hold, but whose method none of them holds.
    Partial Public Class EdiSessionEJBControlWebServiceService

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function versionValidaPorEmpresa(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_1 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_2 As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> String
            Dim results() As Object = Me.Invoke("versionValidaPorEmpresa", New Object() {String_1, String_2})
            Return CType(results(0),String)
        End Function

    End Class

End Namespace
