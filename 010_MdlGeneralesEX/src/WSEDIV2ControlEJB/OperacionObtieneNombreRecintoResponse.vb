' Holds the string returned by the web service under the element named return, with the property
' bracketed because return is a Visual Basic keyword. Nothing means the reply carried no text.
Namespace WSEDIV2ControlEJB

<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class OperacionObtieneNombreRecintoResponse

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
