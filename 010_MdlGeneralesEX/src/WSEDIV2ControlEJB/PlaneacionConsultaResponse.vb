' Holds the ClsPlaneacion object that the web service returns under the element named return. When
' the reply marks that element nil, the property is Nothing and must be checked before its members
' are read.
Namespace WSEDIV2ControlEJB

<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/"), _
System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class PlaneacionConsultaResponse

    Private returnField As ClsPlaneacion

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property [return]() As ClsPlaneacion
        Get
            Return Me.returnField
        End Get
        Set(ByVal value As ClsPlaneacion)
            Me.returnField = value
        End Set
    End Property
End Class
End Namespace
