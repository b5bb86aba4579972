' Groups three values sent together to the web service: a ClsPersonalAcceso object, a
' ClsValidaUsuario object and a string. Each is written as its own element under the names
' ClsPersonalAcceso_1, ClsValidaUsuario_2 and String_3. The properties only store references, so
' the objects passed in are serialized with whatever contents they hold when the message is built.
Namespace WSEDIV2ControlEJB

<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class ObtienePersonalAcceso

    Private clsPersonalAcceso_1Field As ClsPersonalAcceso

    Private clsValidaUsuario_2Field As ClsValidaUsuario

    Private string_3Field As String

    ''' <summary>
    ''' A Nothing object is still sent, as a nil element, because IsNullable is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property ClsPersonalAcceso_1() As ClsPersonalAcceso
        Get
            Return Me.clsPersonalAcceso_1Field
        End Get
        Set(ByVal value As ClsPersonalAcceso)
            Me.clsPersonalAcceso_1Field = value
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
    Public Property String_3() As String
        Get
            Return Me.string_3Field
        End Get
        Set(ByVal value As String)
            Me.string_3Field = value
        End Set
    End Property
End Class
End Namespace
