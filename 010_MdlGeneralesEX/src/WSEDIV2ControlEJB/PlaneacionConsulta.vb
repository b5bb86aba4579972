' Groups a Nullable Long with a ClsValidaUsuario object and a ClsCifrado object for one web
' service exchange, exposed as Long_1, ClsValidaUsuario_2 and ClsCifrado_3. The two object
' properties hold references, so each object is serialized as a nested element with the contents
' it has when the message is built.
Namespace WSEDIV2ControlEJB

<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/"), _
System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class PlaneacionConsulta

    Private long_1Field As System.Nullable(Of Long)

    Private clsValidaUsuario_2Field As ClsValidaUsuario

    Private clsCifrado_3Field As ClsCifrado

    ''' <summary>
    ''' Every property carries IsNullable True, so a missing number or object is written as a nil
    ''' element instead of being dropped.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property Long_1() As System.Nullable(Of Long)
        Get
            Return Me.long_1Field
        End Get
        Set(ByVal value As System.Nullable(Of Long))
            Me.long_1Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property ClsValidaUsuario_2() As ClsValidaUsuario
        Get
            Return Me.clsValidaUsuario_2Field
        End Get
        Set(ByVal value As ClsValidaUsuario)
            Me.clsValidaUsuario_2Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property ClsCifrado_3() As ClsCifrado
        Get
            Return Me.clsCifrado_3Field
        End Get
        Set(ByVal value As ClsCifrado)
            Me.clsCifrado_3Field = value
        End Set
    End Property
End Class

End Namespace
