' Carries one record of six values between the program and the web service as an XML-serializable
' object, with no logic beyond storing and returning each value. Each public property wraps one
' private backing field, and the XML serializer reads and writes through those properties. As a
' result, the property names, not the field names, become the element names in the message.
Imports System.Web.Services

Namespace WSEDIV2ControlEJB

''' <summary>
''' The type attributes place the XML type in the service's namespace, allow runtime serialization,
''' and make the debugger step over the accessors instead of into them.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class ClsPlaneacionContenedorImos

    ''' <summary>
    ''' All numeric fields are Nullable, so an absent value can be told apart from zero; nid,
    ''' nidplaneacion and nidpcontenedor are Long, while nidimo and nidimodivision are Double.
    ''' </summary>
    Private nidField As System.Nullable(Of Long)

    Private nidimoField As System.Nullable(Of Double)

    Private ndescripcionField As String

    Private nidplaneacionField As System.Nullable(Of Long)

    Private nidimodivisionField As System.Nullable(Of Double)

    Private nidpcontenedorField As System.Nullable(Of Long)

    ''' <summary>
    ''' IsNullable True makes a property with no value go out as an empty element marked xsi:nil
    ''' instead of being left out, and the same rule applies to every property below.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property nid() As System.Nullable(Of Long)
        Get
            Return Me.nidField
        End Get
        Set(ByVal value As System.Nullable(Of Long))
            Me.nidField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property nidimo() As System.Nullable(Of Double)
        Get
            Return Me.nidimoField
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            Me.nidimoField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property ndescripcion() As String
        Get
            Return Me.ndescripcionField
        End Get
        Set(ByVal value As String)
            Me.ndescripcionField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property nidplaneacion() As System.Nullable(Of Long)
        Get
            Return Me.nidplaneacionField
        End Get
        Set(ByVal value As System.Nullable(Of Long))
            Me.nidplaneacionField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property nidimodivision() As System.Nullable(Of Double)
        Get
            Return Me.nidimodivisionField
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            Me.nidimodivisionField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property nidpcontenedor() As System.Nullable(Of Long)
        Get
            Return Me.nidpcontenedorField
        End Get
        Set(ByVal value As System.Nullable(Of Long))
            Me.nidpcontenedorField = value
        End Set
    End Property
End Class

End Namespace
