' Holds the single string the web service returns under the element named return. A nil element
' reads back as Nothing, so callers need to check for it before using the text.
Namespace WSEDIV2ControlEJB

<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/"), _
System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class OperacionBorraMovimientosPlaneadosResponse

    Private returnField As String

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property [return]() As String
        Get
            Return Me.returnField
        End Get
        Set(ByVal value As String)
            Me.returnField = value
        End Set
    End Property
End Class

End Namespace
