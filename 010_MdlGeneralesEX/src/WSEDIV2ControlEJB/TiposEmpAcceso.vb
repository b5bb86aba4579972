' Holds two values, the string descripTe and the Nullable Long claveTe, and serves as the type of
' the nested tiposEmpAcceso element inside EmpresasAcceso. Both properties only store and return
' their fields.
Namespace WSEDIV2ControlEJB

<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/"), _
System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class TiposEmpAcceso

    Private descripTeField As String

    ''' <summary>
    ''' claveTe is Nullable, so a nil element reads back as Nothing rather than 0; check HasValue
    ''' before comparing it.
    ''' </summary>
    Private claveTeField As System.Nullable(Of Long)

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property descripTe() As String
        Get
            Return Me.descripTeField
        End Get
        Set(ByVal value As String)
            Me.descripTeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property claveTe() As System.Nullable(Of Long)
        Get
            Return Me.claveTeField
        End Get
        Set(ByVal value As System.Nullable(Of Long))
            Me.claveTeField = value
        End Set
    End Property
End Class

End Namespace
