' Holds one set of values exchanged with the web service through the XML serializer: four strings,
' two Nullable Long values and a nested TiposEmpAcceso object. Each property simply stores or
' returns its private field, so any checking of these values happens in the code that fills or
' reads the object.
Namespace WSEDIV2ControlEJB

<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/"), _
System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class EmpresasAcceso

    ''' <summary>
    ''' Every string field here is stored exactly as received; an empty string and Nothing stay
    ''' distinct, and Nothing is written as a nil element.
    ''' </summary>
    Private passwordField As String

    Private nomCortoEmpField As String

    Private usuarioField As String

    Private nombreEmpField As String

    Private estadoField As System.Nullable(Of Long)

    ''' <summary>
    ''' Holds a reference to a TiposEmpAcceso object, which is serialized as a nested element
    ''' containing that class's own descripTe and claveTe elements rather than as a single value.
    ''' </summary>
    Private tiposEmpAccesoField As TiposEmpAcceso

    Private claveEmpField As System.Nullable(Of Long)

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property password() As String
        Get
            Return Me.passwordField
        End Get
        Set(ByVal value As String)
            Me.passwordField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property nomCortoEmp() As String
        Get
            Return Me.nomCortoEmpField
        End Get
        Set(ByVal value As String)
            Me.nomCortoEmpField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property usuario() As String
        Get
            Return Me.usuarioField
        End Get
        Set(ByVal value As String)
            Me.usuarioField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property nombreEmp() As String
        Get
            Return Me.nombreEmpField
        End Get
        Set(ByVal value As String)
            Me.nombreEmpField = value
        End Set
    End Property

    ''' <summary>
    ''' estado is a Nullable Long, so a missing value reaches callers as Nothing and must be checked
    ''' with HasValue before use.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property estado() As System.Nullable(Of Long)
        Get
            Return Me.estadoField
        End Get
        Set(ByVal value As System.Nullable(Of Long))
            Me.estadoField = value
        End Set
    End Property

    ''' <summary>
    ''' Setting this property shares the given object rather than copying it, so later changes made
    ''' through either reference show up in both.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property tiposEmpAcceso() As TiposEmpAcceso
        Get
            Return Me.tiposEmpAccesoField
        End Get
        Set(ByVal value As TiposEmpAcceso)
            Me.tiposEmpAccesoField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property claveEmp() As System.Nullable(Of Long)
        Get
            Return Me.claveEmpField
        End Get
        Set(ByVal value As System.Nullable(Of Long))
            Me.claveEmpField = value
        End Set
    End Property
End Class

End Namespace
