' Holds the Integer result the web service returns under the element named return. It is a plain
' Integer without IsNullable, so if the element is missing the value stays 0.
Namespace WSEDIV2ControlEJB

<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/"), _
System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class OperacionObtieneMovimientosPlaneadosMaximaPartidaResponse

    Private returnField As Integer

    Public Property [return]() As Integer
        Get
            Return Me.returnField
        End Get
        Set(ByVal value As Integer)
            Me.returnField = value
        End Set
    End Property
End Class
End Namespace
