' Carries five values for a web service exchange: three plain Long values and two strings, named
' long_1, String_2, long_3, String_4 and long_5. Element names copy property names letter for
' letter, so the lowercase long names and the capitalized String names must stay as they are to
' match the service.
Namespace WSEDIV2ControlEJB

<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class OperacionObtieneContenedores

    ''' <summary>
    ''' The Long fields are not Nullable, so they start at zero and are always serialized; an unset
    ''' value is sent as 0 and cannot be told apart from a real zero.
    ''' </summary>
    Private long_1Field As Long

    Private string_2Field As String

    Private long_3Field As Long

    Private string_4Field As String

    Private long_5Field As Long

    Public Property long_1() As Long
        Get
            Return Me.long_1Field
        End Get
        Set(ByVal value As Long)
            Me.long_1Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property String_2() As String
        Get
            Return Me.string_2Field
        End Get
        Set(ByVal value As String)
            Me.string_2Field = value
        End Set
    End Property

    Public Property long_3() As Long
        Get
            Return Me.long_3Field
        End Get
        Set(ByVal value As Long)
            Me.long_3Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property String_4() As String
        Get
            Return Me.string_4Field
        End Get
        Set(ByVal value As String)
            Me.string_4Field = value
        End Set
    End Property

    Public Property long_5() As Long
        Get
            Return Me.long_5Field
        End Get
        Set(ByVal value As Long)
            Me.long_5Field = value
        End Set
    End Property
End Class
End Namespace
