' Bundles three Nullable Long values and a string for one web service exchange, exposed as Long_1,
' Long_2, Long_3 and String_4. Each value becomes an element named exactly after its property, so
' renaming a property changes what the service receives.
Namespace WSEDIV2ControlEJB

<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class OperacionBorraMovimientosPlaneados

    ''' <summary>
    ''' The Long values are Nullable, so the caller can leave any of them unset, and it is then sent
    ''' as a nil element instead of as zero.
    ''' </summary>
    Private long_1Field As System.Nullable(Of Long)

    Private long_2Field As System.Nullable(Of Long)

    Private long_3Field As System.Nullable(Of Long)

    Private string_4Field As String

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
    Public Property Long_2() As System.Nullable(Of Long)
        Get
            Return Me.long_2Field
        End Get
        Set(ByVal value As System.Nullable(Of Long))
            Me.long_2Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property Long_3() As System.Nullable(Of Long)
        Get
            Return Me.long_3Field
        End Get
        Set(ByVal value As System.Nullable(Of Long))
            Me.long_3Field = value
        End Set
    End Property

    ''' <summary>
    ''' String_4 follows the same rule: Nothing is sent as nil, while an empty string is sent as an
    ''' empty element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property String_4() As String
        Get
            Return Me.string_4Field
        End Get
        Set(ByVal value As String)
            Me.string_4Field = value
        End Set
    End Property
End Class

End Namespace
