' Wraps one Nullable Long, Long_1, sent to the web service as the only element of the exchange. An
' unset value goes out as a nil element, so the service receives no number at all.
Namespace WSEDIV2ControlEJB

<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class OperacionObtieneNombreAlmacen

    Private long_1Field As System.Nullable(Of Long)

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property Long_1() As System.Nullable(Of Long)
        Get
            Return Me.long_1Field
        End Get
        Set(ByVal value As System.Nullable(Of Long))
            Me.long_1Field = value
        End Set
    End Property
End Class
End Namespace
