Namespace WSEDIV2ControlEJB

''' <summary>
''' One access-personnel record, as it arrives inside ObtienePersonalAccesoResponse items.
''' empresasAcceso and tiposPerAcceso are nested child elements. Either can arrive as Nothing, so
''' check it before reading its members. Every scalar member is nullable and goes out as xsi:nil
''' when empty.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/"), _
System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class PersonalAcceso

    ''' <summary>
    ''' numPer is a Long, while numempPer is free text. They are separate elements, and nothing here
    ''' keeps them in step.
    ''' </summary>
    Private numPerField As System.Nullable(Of Long)

    ''' <summary>
    ''' accesoPer and acceso are two distinct elements with no link enforced between them. Setting
    ''' one leaves the other as it was.
    ''' </summary>
    Private accesoPerField As String

    ''' <summary>
    ''' Phone and identifier fields stay String so leading zeros and letters survive. Stored as a
    ''' Long, "0123" would come back as 123.
    ''' </summary>
    Private telefonoPerField As String

    Private accesoField As String

    Private apmaternoPerField As String

    ''' <summary>
    ''' rfcPer, curpPer and imssPer are kept as text with no length or format check. An empty string
    ''' is written as an empty element, while Nothing is written with xsi:nil, so the two reach the
    ''' service differently.
    ''' </summary>
    Private rfcPerField As String

    ''' <summary>
    ''' archfoto and tienefoto are independent strings. tienefoto is not a Boolean, so its value
    ''' passes through unparsed, and nothing ties it to archfoto being filled.
    ''' </summary>
    Private archfotoField As String

    ''' <summary>
    ''' folioProx and numeroFol are both Nullable(Of Long) in separate fields. This class never
    ''' computes one from the other, so a caller that needs them in step must set both.
    ''' </summary>
    Private folioProxField As System.Nullable(Of Long)

    ''' <summary>
    ''' The nested company carries its own claveEmp, separate from this record's claveEmp.
    ''' XmlSerializer fills each one from its own element and never checks that they agree.
    ''' </summary>
    Private empresasAccesoField As EmpresasAcceso

    Private curpPerField As String

    ''' <summary>
    ''' cbaja is Nullable(Of Long). An absent value reads as Nothing, not 0, so test HasValue before
    ''' comparing it.
    ''' </summary>
    Private cbajaField As System.Nullable(Of Long)

    Private cargoPerField As String

    Private claveEmpField As System.Nullable(Of Long)

    Private vehiculoField As String

    Private tipoCredField As String

    Private tienefotoField As String

    ''' <summary>
    ''' Holds a reference to a nested object rather than a copy, the same as empresasAcceso. Edits
    ''' made through the returned object change this record too.
    ''' </summary>
    Private tiposPerAccesoField As TiposPerAcceso

    Private alergiasPerField As String

    Private numempPerField As String

    ''' <summary>
    ''' revisado, like tienefoto, is a String rather than a Boolean. Compare its text as received
    ''' instead of assuming it converts to True or False.
    ''' </summary>
    Private revisadoField As String

    Private appaternoPerField As String

    Private imssPerField As String

    Private nombrePerField As String

    Private numeroFolField As System.Nullable(Of Long)

    Private tiposangrePerField As String

    ''' <summary>
    ''' estatusPer is a String, whereas EmpresasAcceso.estado is Nullable(Of Long). Compare each
    ''' using its own type.
    ''' </summary>
    Private estatusPerField As String

    Private domicilioPerField As String

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property numPer() As System.Nullable(Of Long)
        Get
            ' Returns the stored number unchanged. An element that arrived absent or marked
            ' xsi:nil leaves this as Nothing.
            Return Me.numPerField
        End Get
        Set(ByVal value As System.Nullable(Of Long))
            ' Any Long is accepted, including zero and negatives. Setting Nothing clears it so it
            ' goes out as xsi:nil.
            Me.numPerField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property accesoPer() As String
        Get
            Return Me.accesoPerField
        End Get
        Set(ByVal value As String)
            Me.accesoPerField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property telefonoPer() As String
        Get
            Return Me.telefonoPerField
        End Get
        Set(ByVal value As String)
            Me.telefonoPerField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property acceso() As String
        Get
            Return Me.accesoField
        End Get
        Set(ByVal value As String)
            Me.accesoField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property apmaternoPer() As String
        Get
            Return Me.apmaternoPerField
        End Get
        Set(ByVal value As String)
            Me.apmaternoPerField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property rfcPer() As String
        Get
            Return Me.rfcPerField
        End Get
        Set(ByVal value As String)
            Me.rfcPerField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property archfoto() As String
        Get
            Return Me.archfotoField
        End Get
        Set(ByVal value As String)
            Me.archfotoField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property folioProx() As System.Nullable(Of Long)
        Get
            Return Me.folioProxField
        End Get
        Set(ByVal value As System.Nullable(Of Long))
            Me.folioProxField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property empresasAcceso() As EmpresasAcceso
        Get
            ' Returns the same EmpresasAcceso instance held by this record. Changing its members
            ' through the result changes what this record serializes.
            Return Me.empresasAccesoField
        End Get
        Set(ByVal value As EmpresasAcceso)
            ' Replaces the whole nested object. After setting Nothing it is written as an element
            ' marked xsi:nil, not as an element with empty children.
            Me.empresasAccesoField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property curpPer() As String
        Get
            Return Me.curpPerField
        End Get
        Set(ByVal value As String)
            Me.curpPerField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property cbaja() As System.Nullable(Of Long)
        Get
            Return Me.cbajaField
        End Get
        Set(ByVal value As System.Nullable(Of Long))
            Me.cbajaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property cargoPer() As String
        Get
            Return Me.cargoPerField
        End Get
        Set(ByVal value As String)
            Me.cargoPerField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property claveEmp() As System.Nullable(Of Long)
        Get
            ' Reads only this record's own claveEmp element. It does not fall back to
            ' empresasAcceso.claveEmp when this one is empty.
            Return Me.claveEmpField
        End Get
        Set(ByVal value As System.Nullable(Of Long))
            Me.claveEmpField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property vehiculo() As String
        Get
            Return Me.vehiculoField
        End Get
        Set(ByVal value As String)
            Me.vehiculoField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property tipoCred() As String
        Get
            Return Me.tipoCredField
        End Get
        Set(ByVal value As String)
            Me.tipoCredField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property tienefoto() As String
        Get
            Return Me.tienefotoField
        End Get
        Set(ByVal value As String)
            Me.tienefotoField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property tiposPerAcceso() As TiposPerAcceso
        Get
            ' May return Nothing when the response had no tiposPerAcceso element or a nil one. The
            ' getter never creates an empty object in its place, so callers must test for Nothing
            ' first.
            Return Me.tiposPerAccesoField
        End Get
        Set(ByVal value As TiposPerAcceso)
            Me.tiposPerAccesoField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property alergiasPer() As String
        Get
            Return Me.alergiasPerField
        End Get
        Set(ByVal value As String)
            Me.alergiasPerField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property numempPer() As String
        Get
            Return Me.numempPerField
        End Get
        Set(ByVal value As String)
            Me.numempPerField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property revisado() As String
        Get
            Return Me.revisadoField
        End Get
        Set(ByVal value As String)
            Me.revisadoField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property appaternoPer() As String
        Get
            Return Me.appaternoPerField
        End Get
        Set(ByVal value As String)
            Me.appaternoPerField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property imssPer() As String
        Get
            Return Me.imssPerField
        End Get
        Set(ByVal value As String)
            Me.imssPerField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property nombrePer() As String
        Get
            ' nombrePer, appaternoPer and apmaternoPer are stored separately, and nothing here
            ' joins them into one name. A caller building a full name must allow for any part
            ' being Nothing.
            Return Me.nombrePerField
        End Get
        Set(ByVal value As String)
            Me.nombrePerField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property numeroFol() As System.Nullable(Of Long)
        Get
            Return Me.numeroFolField
        End Get
        Set(ByVal value As System.Nullable(Of Long))
            Me.numeroFolField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property tiposangrePer() As String
        Get
            Return Me.tiposangrePerField
        End Get
        Set(ByVal value As String)
            Me.tiposangrePerField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property estatusPer() As String
        Get
            ' Returns the text exactly as stored, with no trimming or case change. Comparisons
            ' against it are exact unless the caller normalizes first.
            Return Me.estatusPerField
        End Get
        Set(ByVal value As String)
            Me.estatusPerField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property domicilioPer() As String
        Get
            Return Me.domicilioPerField
        End Get
        Set(ByVal value As String)
            ' The value is stored with no copy or check, like the other setters. Because String is
            ' immutable, the stored text cannot change later through the caller's variable.
            Me.domicilioPerField = value
        End Set
    End Property
End Class
End Namespace
