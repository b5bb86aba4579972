' Wraps one Nullable Long value, Long_1, for a single-argument web service exchange. Leaving it
' unset sends a nil element rather than omitting the element or sending zero.
Namespace WSEDIV2ControlEJB
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class OperacionObtieneMovimientosPlaneadosMaximaPartida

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
