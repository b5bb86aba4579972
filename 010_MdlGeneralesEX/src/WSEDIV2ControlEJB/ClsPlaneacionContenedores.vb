Imports System.Web.Services

Namespace WSEDIV2ControlEJB

<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class ClsPlaneacionContenedores

    ''' <summary>
    ''' IsNullable:=true on every member means an empty value is written as an element marked
    ''' xsi:nil="true" rather than dropped. The service always receives every element.
    ''' </summary>
    Private nidField As System.Nullable(Of Long)

    ''' <summary>
    ''' The setter keeps the caller's array itself, not a copy. Any change to its entries after
    ''' setting it still shows up in the serialized output.
    ''' </summary>
    Private imosField() As ClsPlaneacionContenedorImos

    Private nempresaField As String

    ''' <summary>
    ''' Nullable(Of Long) lets a missing or nil element read back as Nothing rather than 0. Reading
    ''' .Value on an empty one throws InvalidOperationException, so use HasValue or
    ''' GetValueOrDefault when reading capacidad, cantidad, ganchos and the other numeric members.
    ''' </summary>
    Private capacidadField As System.Nullable(Of Long)

    Private nidproductoField As System.Nullable(Of Long)

    ''' <summary>
    ''' nidarea is a String, while the other nid* members are Long. Its value passes through as text
    ''' with no numeric parsing.
    ''' </summary>
    Private nidareaField As String

    Private tipoManiobraField As String

    Private cantidadField As System.Nullable(Of Long)

    Private pesoField As System.Nullable(Of Double)

    Private nareaField As String

    ''' <summary>
    ''' nidpuerto and npuerto are separate elements, as are nidempresa and nempresa, nidproducto and
    ''' nproducto, and nidarea and narea. Nothing in this class fills one from the other or checks
    ''' that they agree.
    ''' </summary>
    Private nidpuertoField As System.Nullable(Of Long)

    Private ganchosField As System.Nullable(Of Long)

    Private npuertoField As String

    Private estadoField As String

    Private nidempresaField As System.Nullable(Of Long)

    Private nproductoField As String

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property nid() As System.Nullable(Of Long)
        Get
            ' Returns the stored value unchanged, so an empty nid stays Nothing and is never
            ' replaced by a default.
            Return Me.nidField
        End Get
        Set(ByVal value As System.Nullable(Of Long))
            ' Accepts any value, including Nothing, zero and negative numbers. There is no range
            ' or uniqueness check anywhere in this class.
            Me.nidField = value
        End Set
    End Property

    ''' <summary>
    ''' Each entry becomes its own imos element directly under the plan, with no wrapper element.
    ''' ObtienePersonalAccesoResponse wraps its list instead.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("imos", IsNullable:=true)> _
    Public Property imos() As ClsPlaneacionContenedorImos()
        Get
            Return Me.imosField
        End Get
        Set(ByVal value() As ClsPlaneacionContenedorImos)
            ' Nothing, an empty array and an array containing Nothing entries are all accepted and
            ' stored as given.
            Me.imosField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property nempresa() As String
        Get
            Return Me.nempresaField
        End Get
        Set(ByVal value As String)
            Me.nempresaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property capacidad() As System.Nullable(Of Long)
        Get
            Return Me.capacidadField
        End Get
        Set(ByVal value As System.Nullable(Of Long))
            Me.capacidadField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property nidproducto() As System.Nullable(Of Long)
        Get
            Return Me.nidproductoField
        End Get
        Set(ByVal value As System.Nullable(Of Long))
            Me.nidproductoField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property nidarea() As String
        Get
            Return Me.nidareaField
        End Get
        Set(ByVal value As String)
            Me.nidareaField = value
        End Set
    End Property

    ''' <summary>
    ''' Free text with no list of allowed values in this class. Whatever string is set is written
    ''' out unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property tipoManiobra() As String
        Get
            Return Me.tipoManiobraField
        End Get
        Set(ByVal value As String)
            Me.tipoManiobraField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property cantidad() As System.Nullable(Of Long)
        Get
            Return Me.cantidadField
        End Get
        Set(ByVal value As System.Nullable(Of Long))
            ' A zero or negative count is stored as given. Long gives a far wider range than
            ' Integer, so large counts do not overflow here.
            Me.cantidadField = value
        End Set
    End Property

    ''' <summary>
    ''' peso is Double, so fractional weights survive a round trip. The count-like members are Long
    ''' and hold whole numbers only.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property peso() As System.Nullable(Of Double)
        Get
            Return Me.pesoField
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            Me.pesoField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property narea() As String
        Get
            Return Me.nareaField
        End Get
        Set(ByVal value As String)
            Me.nareaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property nidpuerto() As System.Nullable(Of Long)
        Get
            Return Me.nidpuertoField
        End Get
        Set(ByVal value As System.Nullable(Of Long))
            Me.nidpuertoField = value
        End Set
    End Property

    ''' <summary>
    ''' ganchos is a whole-number count like cantidad and capacidad. A fractional value cannot be
    ''' stored without the caller rounding or truncating it first.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property ganchos() As System.Nullable(Of Long)
        Get
            Return Me.ganchosField
        End Get
        Set(ByVal value As System.Nullable(Of Long))
            Me.ganchosField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property npuerto() As String
        Get
            Return Me.npuertoField
        End Get
        Set(ByVal value As String)
            Me.npuertoField = value
        End Set
    End Property

    ''' <summary>
    ''' estado is text here, but EmpresasAcceso.estado is Nullable(Of Long). The same element name
    ''' holds different types in the two messages.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property estado() As String
        Get
            Return Me.estadoField
        End Get
        Set(ByVal value As String)
            Me.estadoField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property nidempresa() As System.Nullable(Of Long)
        Get
            Return Me.nidempresaField
        End Get
        Set(ByVal value As System.Nullable(Of Long))
            Me.nidempresaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property nproducto() As String
        Get
            Return Me.nproductoField
        End Get
        Set(ByVal value As String)
            ' Like every setter in this class, this one keeps no history and raises no change
            ' notification. The last value set before serialization is the one written.
            Me.nproductoField = value
        End Set
    End Property
End Class

End Namespace
