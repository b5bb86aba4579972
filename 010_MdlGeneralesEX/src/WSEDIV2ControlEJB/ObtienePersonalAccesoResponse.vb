' Receives an array of PersonalAcceso objects from the web service through a single property named
' return, bracketed because return is a Visual Basic keyword.
Namespace WSEDIV2ControlEJB

<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class ObtienePersonalAccesoResponse

    Private returnField() As PersonalAcceso

    ''' <summary>
    ''' The array is wrapped in a return element with one child named item per entry, and a Nothing
    ''' array is written as a nil return element.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> _
    Public Property [return]() As PersonalAcceso()
        Get
            Return Me.returnField
        End Get
        Set(ByVal value() As PersonalAcceso)
            Me.returnField = value
        End Set
    End Property
End Class

End Namespace
