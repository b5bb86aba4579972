' Holds a Nullable Long claveTp and a string descripTp exchanged with the web service through the
' XML serializer, with no logic beyond storing each value.
Namespace WSEDIV2ControlEJB

<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/"), _
System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class TiposPerAcceso

    ''' <summary>
    ''' claveTp is declared before descripTp here, the reverse of the pair in TiposEmpAcceso, and
    ''' either value may arrive as Nothing when its element is nil.
    ''' </summary>
    Private claveTpField As System.Nullable(Of Long)

    Private descripTpField As String

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property claveTp() As System.Nullable(Of Long)
        Get
            Return Me.claveTpField
        End Get
        Set(ByVal value As System.Nullable(Of Long))
            Me.claveTpField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property descripTp() As String
        Get
            Return Me.descripTpField
        End Get
        Set(ByVal value As String)
            Me.descripTpField = value
        End Set
    End Property
End Class

End Namespace
