Option Compare Text

#Region "IMPORTS"

#End Region

Namespace WSEDIV2ControlEJB

#Region "clases heredadas del servicio"

    ''' <summary>
    ''' Root record of a vessel's handling plan as exchanged with the service. XmlSerializer turns
    ''' each public property into a child element named after it, in the namespace set by XmlType.
    ''' Renaming a property or changing that namespace therefore changes the wire format. XML names
    ''' are case-sensitive, so pctCamiones and PctCamiones would be different elements. Elements are
    ''' written in the order the properties are declared, so moving a property moves its element in
    ''' the output. Serializable also allows binary serialization, which stores the private field
    ''' names rather than the property names. Step Into skips these accessors because of
    ''' DebuggerStepThrough.
    ''' </summary>
    <Serializable(), _
Xml.Serialization.XmlType([Namespace]:="http://ediejbcontrol/"), _
System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
System.Diagnostics.DebuggerStepThrough(), _
System.ComponentModel.DesignerCategoryAttribute("code")> _
Partial Public Class ClsPlaneacion

        ''' <summary>
        ''' No field has an initializer, so a new record holds Nothing everywhere. Serialized as is,
        ''' each scalar goes out as a nil element and each array writes no elements at all.
        ''' </summary>
        Private pctCamionesField As System.Nullable(Of Long)

        Private impocantidadcamionesField As System.Nullable(Of Long)

        ''' <summary>
        ''' Start-of-operation text for the impo set, paired with impoffinoperacionField. The two
        ''' are filled separately, and nothing compares one with the other, so an end that precedes
        ''' its start is accepted.
        ''' </summary>
        Private impofiniciooperacionField As String

        ''' <summary>
        ''' Double rather than Long, so a tonnage such as 1250.5 fits. Double arithmetic carries
        ''' binary rounding, so adding 0.1 ten times does not give exactly 1.0. Keep that in mind
        ''' before comparing this total against a sum computed elsewhere.
        ''' </summary>
        Private impotonelastotalesField As System.Nullable(Of Double)

        Private ffinoperacionField As String

        ''' <summary>
        ''' Each array field stays Nothing until a caller assigns it or the serializer reads at
        ''' least one matching element. A freshly constructed record therefore has no empty arrays
        ''' to loop over.
        ''' </summary>
        Private agenteAduanalField() As ClsPlaneacionAgenteAduanal

        Private equiposField() As ClsPlaneacionEquipos

        ''' <summary>
        ''' Plain text with no length limit or format check. XmlSerializer escapes characters such
        ''' as &amp; and &lt; on output, so raw text can be assigned without manual encoding.
        ''' </summary>
        Private nbuqueField As String

        ''' <summary>
        ''' One of the three unprefixed shares, with pctCamionesField and pctFfccField. Its impo
        ''' counterpart is impopctAlmacenField, which is stored separately.
        ''' </summary>
        Private pctAlmacenField As System.Nullable(Of Long)

        Private impoobservacionesField As String

        Private vehiculosField() As ClsPlaneacionVehiculos

        Private impoterminocargaField As String

        ''' <summary>
        ''' Count held as Long. Nothing derives it from pctFfccField, so cantidadffcc 10 with
        ''' pctFfcc 0 is a combination this record accepts.
        ''' </summary>
        Private cantidadffccField As System.Nullable(Of Long)

        ''' <summary>
        ''' Identifier held as Nullable(Of Long). Until it is set or read, it is Nothing rather than
        ''' 0.
        ''' </summary>
        Private nidviajeField As System.Nullable(Of Long)

        Private cantidadcamionesField As System.Nullable(Of Long)

        ''' <summary>
        ''' Total held directly. It is not summed from the ganchos of the vehiculos or cargaSuelta
        ''' items, so changing an item leaves this value as it was.
        ''' </summary>
        Private ganchostotalesField As System.Nullable(Of Long)

        Private expedienteField() As ClsFirmaExpediente

        Private cargaSueltaField() As ClsPlaneacionCargaSuelta

        ''' <summary>
        ''' A String, not a Boolean, so any text is stored. Under Option Compare Text at the top of
        ''' this file, an = comparison written here ignores case, so "s" = "S" is True. Code in
        ''' another file with the default binary compare would treat them as different.
        ''' </summary>
        Private mciapeligrosaField As String

        Private pctFfccField As System.Nullable(Of Long)

        ''' <summary>
        ''' Identifier of the root record. Detail items such as ClsPlaneacionCargaSueltaImos carry
        ''' their own nidplaneacion, and nothing here copies this value into them.
        ''' </summary>
        Private nidField As System.Nullable(Of Long)

        Private finiciooperacionField As String

        Private impocantidadffccField As System.Nullable(Of Long)

        Private tonelastotalesField As System.Nullable(Of Double)

        Private impopctCamionesField As System.Nullable(Of Long)

        Private impopctFfccField As System.Nullable(Of Long)

        ''' <summary>
        ''' Same nullable-array pattern as the other list fields. Items are added only by assigning
        ''' a whole new array.
        ''' </summary>
        Private maniobristasField() As ClsPlaneacionManiobristas

        Private nopasajerosField As System.Nullable(Of Long)

        Private recintosField() As ClsPlaneacionRecintos

        Private observacionesField As String

        ''' <summary>
        ''' Text with no format check. No shown code compares it with finiciooperacionField or
        ''' ffinoperacionField.
        ''' </summary>
        Private fatraqueposibleField As String

        ''' <summary>
        ''' Long, while ClsFirmaExpediente.niddocumento is text. A document id of 42 here matches
        ''' the string "42" there only after a conversion. The text "042" would not be equal to it
        ''' as a string.
        ''' </summary>
        Private niddocumentoField As System.Nullable(Of Long)

        Private navierasField() As ClsPlaneacionNavieras

        ''' <summary>
        ''' Single id held beside the navierasField list. Each ClsPlaneacionNavieras item has its
        ''' own nidnaviera as well.
        ''' </summary>
        Private nidnavieraField As System.Nullable(Of Long)

        Private impopctAlmacenField As System.Nullable(Of Long)

        Private impoganchostotalesField As System.Nullable(Of Long)

        Private impoffinoperacionField As String

        Private contenedoresField() As ClsPlaneacionContenedores

        ''' <summary>
        ''' Its impo counterpart is impoterminocargaField. Both are free text and set independently.
        ''' </summary>
        Private expoterminocargaField As String

        ''' <summary>
        ''' IsNullable:=True writes Nothing as an element marked xsi:nil="true" instead of leaving
        ''' it out, and a nil element read back gives Nothing. The same holds for every scalar
        ''' property in these classes. For String properties this keeps Nothing (nil) apart from an
        ''' empty string (an empty element). The percentage shares are whole numbers, and no range
        ''' or sum check is made here. A value outside 0 to 100, or shares that do not add up to
        ''' 100, pass through unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property pctCamiones() As System.Nullable(Of Long)
            Get
                ' Returns the stored Nullable as is. Reading .Value on a Nothing result throws
                ' InvalidOperationException, and GetValueOrDefault() gives 0, which looks the same
                ' as a real share of 0. In VB, If pctCamiones = 0 Then skips the branch when the
                ' value is Nothing, because the comparison yields Nothing. If pctCamiones <> 0
                ' Then skips it too.
                Return Me.pctCamionesField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                ' Stores the value with no check. -5 or 250 are kept and written to XML as given.
                Me.pctCamionesField = value
            End Set
        End Property

        ''' <summary>
        ''' The impo-prefixed properties form a second set beside the unprefixed ones, for example
        ''' impocantidadcamiones beside cantidadcamiones. Each is its own element and is set on its
        ''' own; nothing here copies or checks one against the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property impocantidadcamiones() As System.Nullable(Of Long)
            Get
                ' Returns the impo count independently of cantidadcamiones. Reading one tells
                ' nothing about the other.
                Return Me.impocantidadcamionesField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                Me.impocantidadcamionesField = value
            End Set
        End Property

        ''' <summary>
        ''' Held as String, not a date type. Whatever text arrives is kept as is, with no parsing or
        ''' format check, so ordering or comparing these values needs parsing by the caller.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property impofiniciooperacion() As String
            Get
                ' Because Option Compare Text is in effect for this file, a comparison like
                ' impofiniciooperacion = "ABC" written here ignores case. Element-name matching by
                ' the serializer is unaffected by that option.
                Return Me.impofiniciooperacionField
            End Get
            Set(ByVal value As String)
                ' The text is stored unchanged, including leading or trailing spaces. Trimming, if
                ' wanted, falls to the caller.
                Me.impofiniciooperacionField = value
            End Set
        End Property

        ''' <summary>
        ''' Totals are set directly. Nothing here sums them from the toneladas of cargaSuelta or
        ''' from other detail rows, so the two can disagree.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property impotonelastotales() As System.Nullable(Of Double)
            Get
                ' May be Nothing, a finite value, NaN or an infinity. Double accepts all of them
                ' and no check rules any out.
                Return Me.impotonelastotalesField
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                ' No check is made here. XmlSerializer writes NaN as NaN and infinities as INF or
                ' -INF, so those values survive a round trip as text.
                Me.impotonelastotalesField = value
            End Set
        End Property

        ''' <summary>
        ''' End-of-operation text for the unprefixed set, paired with finiciooperacion. A plain
        ''' string comparison orders two such values correctly only if both use the same
        ''' fixed-width, most-significant-first layout.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property ffinoperacion() As String
            Get
                Return Me.ffinoperacionField
            End Get
            Set(ByVal value As String)
                Me.ffinoperacionField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlElement on an array, with no XmlArray, writes each item as a repeated sibling
        ''' agenteAduanal element with no wrapper around them. A Nothing array writes nothing. When
        ''' no such element arrives, the property stays Nothing, so check it before looping. The
        ''' explicit element name keeps the wire name fixed even if the property is renamed. The
        ''' getter hands back the same array instance, so changing an item changes this record.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("agenteAduanal", IsNullable:=True)> _
        Public Property agenteAduanal() As ClsPlaneacionAgenteAduanal()
            Get
                ' An item inside the array can itself be Nothing. A Nothing item is written as a
                ' nil agenteAduanal element, and a nil element read back adds a Nothing entry. A
                ' loop over the array should therefore test each item as well as the array.
                Return Me.agenteAduanalField
            End Get
            Set(ByVal value As ClsPlaneacionAgenteAduanal())
                ' Keeps the caller's array reference without copying it, so later changes the
                ' caller makes to that array show up in this record. An empty array writes no
                ' elements, so after a round trip it comes back as Nothing, not as an empty array.
                Me.agenteAduanalField = value
            End Set
        End Property

        ''' <summary>
        ''' Same repeated-element layout as agenteAduanal, and it may be Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("equipos", IsNullable:=True)> _
        Public Property equipos() As ClsPlaneacionEquipos()
            Get
                ' Returns Nothing when no equipos element was read. A length check on the result
                ' without a Nothing check throws NullReferenceException.
                Return Me.equiposField
            End Get
            Set(ByVal value As ClsPlaneacionEquipos())
                ' Assigning Nothing removes every equipos element from the next serialized output.
                Me.equiposField = value
            End Set
        End Property

        ''' <summary>
        ''' Free text escaped on output like any String property. No length or content rule is
        ''' applied here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nbuque() As String
            Get
                Return Me.nbuqueField
            End Get
            Set(ByVal value As String)
                Me.nbuqueField = value
            End Set
        End Property

        ''' <summary>
        ''' Third unprefixed share next to pctCamiones and pctFfcc. For example, 40, 35 and 25 sum
        ''' to 100, yet this class never adds them up.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property pctAlmacen() As System.Nullable(Of Long)
            Get
                Return Me.pctAlmacenField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                Me.pctAlmacenField = value
            End Set
        End Property

        ''' <summary>
        ''' Free text for the impo set, stored beside observaciones with no link between the two.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property impoobservaciones() As String
            Get
                Return Me.impoobservacionesField
            End Get
            Set(ByVal value As String)
                Me.impoobservacionesField = value
            End Set
        End Property

        ''' <summary>
        ''' Same repeated-element layout as agenteAduanal, and it may be Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("vehiculos", IsNullable:=True)> _
        Public Property vehiculos() As ClsPlaneacionVehiculos()
            Get
                ' Returns the live array, possibly Nothing. Each ClsPlaneacionVehiculos item may
                ' also be Nothing.
                Return Me.vehiculosField
            End Get
            Set(ByVal value As ClsPlaneacionVehiculos())
                ' Stores the reference as given. Replacing one element of the caller's array
                ' afterwards changes what this record serializes.
                Me.vehiculosField = value
            End Set
        End Property

        ''' <summary>
        ''' Free text, the impo partner of expoterminocarga.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property impoterminocarga() As String
            Get
                Return Me.impoterminocargaField
            End Get
            Set(ByVal value As String)
                Me.impoterminocargaField = value
            End Set
        End Property

        ''' <summary>
        ''' A whole-number count. An XML element holding 2.5 or a value beyond the Long range cannot
        ''' be parsed, and deserialization fails with an exception.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property cantidadffcc() As System.Nullable(Of Long)
            Get
                Return Me.cantidadffccField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                Me.cantidadffccField = value
            End Set
        End Property

        ''' <summary>
        ''' Identifier with no range check. Zero and negative numbers are stored like any other
        ''' value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nidviaje() As System.Nullable(Of Long)
            Get
                Return Me.nidviajeField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                Me.nidviajeField = value
            End Set
        End Property

        ''' <summary>
        ''' Unprefixed count, set apart from impocantidadcamiones. Nothing here derives it from
        ''' pctCamiones.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property cantidadcamiones() As System.Nullable(Of Long)
            Get
                Return Me.cantidadcamionesField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                Me.cantidadcamionesField = value
            End Set
        End Property

        ''' <summary>
        ''' Set directly. For example, items with ganchos 3 and 4 do not make this value 7 unless a
        ''' caller sets it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property ganchostotales() As System.Nullable(Of Long)
            Get
                Return Me.ganchostotalesField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                Me.ganchostotalesField = value
            End Set
        End Property

        ''' <summary>
        ''' Same repeated-element layout as agenteAduanal, and it may be Nothing. The items are
        ''' ClsFirmaExpediente, whose ids are all strings.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("expediente", IsNullable:=True)> _
        Public Property expediente() As ClsFirmaExpediente()
            Get
                ' May be Nothing, and individual entries may be Nothing. All values inside each
                ' entry are strings.
                Return Me.expedienteField
            End Get
            Set(ByVal value As ClsFirmaExpediente())
                ' Stores the caller's array as is. The entries' hash values are not recomputed or
                ' checked on assignment.
                Me.expedienteField = value
            End Set
        End Property

        ''' <summary>
        ''' Same repeated-element layout as agenteAduanal, and it may be Nothing. Each item can
        ''' carry its own nested imos list.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("cargaSuelta", IsNullable:=True)> _
        Public Property cargaSuelta() As ClsPlaneacionCargaSuelta()
            Get
                ' Each returned ClsPlaneacionCargaSuelta can hold its own imos array, which also
                ' may be Nothing. Walking the tree needs a Nothing check at both levels.
                Return Me.cargaSueltaField
            End Get
            Set(ByVal value As ClsPlaneacionCargaSuelta())
                ' Stores the reference without copying. The nested imos arrays are shared the same
                ' way.
                Me.cargaSueltaField = value
            End Set
        End Property

        ''' <summary>
        ''' Text, not a Boolean. Values such as "S", "1" or "true" are all kept as distinct strings.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property mciapeligrosa() As String
            Get
                Return Me.mciapeligrosaField
            End Get
            Set(ByVal value As String)
                Me.mciapeligrosaField = value
            End Set
        End Property

        ''' <summary>
        ''' Rail share of the unprefixed set, with no bound. Its impo partner is impopctFfcc.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property pctFfcc() As System.Nullable(Of Long)
            Get
                Return Me.pctFfccField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                Me.pctFfccField = value
            End Set
        End Property

        ''' <summary>
        ''' Root identifier. Before it is set it is Nothing, and .Value throws in that state.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nid() As System.Nullable(Of Long)
            Get
                Return Me.nidField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                Me.nidField = value
            End Set
        End Property

        ''' <summary>
        ''' Start text for the unprefixed set, kept without parsing. ffinoperacion holds the
        ''' matching end.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property finiciooperacion() As String
            Get
                Return Me.finiciooperacionField
            End Get
            Set(ByVal value As String)
                Me.finiciooperacionField = value
            End Set
        End Property

        ''' <summary>
        ''' Impo count beside cantidadffcc. Each is read and written on its own.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property impocantidadffcc() As System.Nullable(Of Long)
            Get
                Return Me.impocantidadffccField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                Me.impocantidadffccField = value
            End Set
        End Property

        ''' <summary>
        ''' Unprefixed partner of impotonelastotales. As Doubles, a total computed as 0.1 + 0.2 does
        ''' not compare equal to a literal 0.3, so an exact = test between such values can fail.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property tonelastotales() As System.Nullable(Of Double)
            Get
                Return Me.tonelastotalesField
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                Me.tonelastotalesField = value
            End Set
        End Property

        ''' <summary>
        ''' Impo share beside pctCamiones, with no range or sum check.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property impopctCamiones() As System.Nullable(Of Long)
            Get
                Return Me.impopctCamionesField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                Me.impopctCamionesField = value
            End Set
        End Property

        ''' <summary>
        ''' Impo rail share. No shown code relates it to impocantidadffcc.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property impopctFfcc() As System.Nullable(Of Long)
            Get
                Return Me.impopctFfccField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                Me.impopctFfccField = value
            End Set
        End Property

        ''' <summary>
        ''' Same repeated-element layout as agenteAduanal, and it may be Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("maniobristas", IsNullable:=True)> _
        Public Property maniobristas() As ClsPlaneacionManiobristas()
            Get
                ' Returns the array or Nothing. Items may be Nothing as well.
                Return Me.maniobristasField
            End Get
            Set(ByVal value As ClsPlaneacionManiobristas())
                ' Stores the caller's array reference without copying it.
                Me.maniobristasField = value
            End Set
        End Property

        ''' <summary>
        ''' Whole-number count. A negative number is stored as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nopasajeros() As System.Nullable(Of Long)
            Get
                Return Me.nopasajerosField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                Me.nopasajerosField = value
            End Set
        End Property

        ''' <summary>
        ''' Same repeated-element layout as agenteAduanal, and it may be Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("recintos", IsNullable:=True)> _
        Public Property recintos() As ClsPlaneacionRecintos()
            Get
                ' Returns the array or Nothing. Items may be Nothing as well.
                Return Me.recintosField
            End Get
            Set(ByVal value As ClsPlaneacionRecintos())
                ' Stores the caller's array reference. No item is checked on assignment.
                Me.recintosField = value
            End Set
        End Property

        ''' <summary>
        ''' Free text of the unprefixed set, independent of impoobservaciones.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property observaciones() As String
            Get
                Return Me.observacionesField
            End Get
            Set(ByVal value As String)
                Me.observacionesField = value
            End Set
        End Property

        ''' <summary>
        ''' Text with no format check. No shown code compares it with the operation start or end
        ''' values.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property fatraqueposible() As String
            Get
                Return Me.fatraqueposibleField
            End Get
            Set(ByVal value As String)
                Me.fatraqueposibleField = value
            End Set
        End Property

        ''' <summary>
        ''' Long here, while ClsFirmaExpediente.niddocumento is a String, so matching the two needs
        ''' a conversion.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property niddocumento() As System.Nullable(Of Long)
            Get
                ' Returns Nothing when no value was set or a nil element was read.
                Return Me.niddocumentoField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                ' Stored with no lookup. Whether an expediente entry carries the same id, as text,
                ' is not checked here.
                Me.niddocumentoField = value
            End Set
        End Property

        ''' <summary>
        ''' Same repeated-element layout as agenteAduanal, and it may be Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("navieras", IsNullable:=True)> _
        Public Property navieras() As ClsPlaneacionNavieras()
            Get
                ' Returns the array or Nothing. Each item carries its own nidnaviera.
                Return Me.navierasField
            End Get
            Set(ByVal value As ClsPlaneacionNavieras())
                ' Stores the caller's array reference. The root nidnaviera is left unchanged.
                Me.navierasField = value
            End Set
        End Property

        ''' <summary>
        ''' A single nidnaviera is kept beside the navieras list. Nothing here ties it to any entry
        ''' in that list.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nidnaviera() As System.Nullable(Of Long)
            Get
                ' Returns the single root-level id. It may differ from every nidnaviera in the
                ' navieras items.
                Return Me.nidnavieraField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                ' Stored with no check against the navieras list.
                Me.nidnavieraField = value
            End Set
        End Property

        ''' <summary>
        ''' Impo partner of pctAlmacen, with no range or sum check.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property impopctAlmacen() As System.Nullable(Of Long)
            Get
                Return Me.impopctAlmacenField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                Me.impopctAlmacenField = value
            End Set
        End Property

        ''' <summary>
        ''' Impo total, not summed from any item's ganchos.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property impoganchostotales() As System.Nullable(Of Long)
            Get
                Return Me.impoganchostotalesField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                Me.impoganchostotalesField = value
            End Set
        End Property

        ''' <summary>
        ''' End text for the impo set. impofiniciooperacion holds the matching start.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property impoffinoperacion() As String
            Get
                Return Me.impoffinoperacionField
            End Get
            Set(ByVal value As String)
                Me.impoffinoperacionField = value
            End Set
        End Property

        ''' <summary>
        ''' Same repeated-element layout as agenteAduanal, and it may be Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("contenedores", IsNullable:=True)> _
        Public Property contenedores() As ClsPlaneacionContenedores()
            Get
                ' Returns the array or Nothing. Items may be Nothing as well.
                Return Me.contenedoresField
            End Get
            Set(ByVal value As ClsPlaneacionContenedores())
                ' Stores the caller's array reference without copying it.
                Me.contenedoresField = value
            End Set
        End Property

        ''' <summary>
        ''' Free text, the expo partner of impoterminocarga.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property expoterminocarga() As String
            Get
                Return Me.expoterminocargaField
            End Get
            Set(ByVal value As String)
                Me.expoterminocargaField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' One item of ClsPlaneacion.agenteAduanal, serialized in the same namespace as the root
    ''' record.
    ''' </summary>
    <Serializable(), _
     Xml.Serialization.XmlType([Namespace]:="http://ediejbcontrol/"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class ClsPlaneacionAgenteAduanal

        ''' <summary>
        ''' Lower-case tipomaniobra field. The property name sets the element name, as described on
        ''' the property.
        ''' </summary>
        Private tipomaniobraField As String

        ''' <summary>
        ''' A second numeric id kept beside nidField. Nothing here relates the two or checks either
        ''' against nagenteField.
        ''' </summary>
        Private nidagAduanalField As System.Nullable(Of Long)

        Private nidField As System.Nullable(Of Long)

        Private nagenteField As String

        ''' <summary>
        ''' This element is spelled tipomaniobra in lower case, while the other item classes use
        ''' tipoManiobra. Because XML names are case-sensitive, changing either spelling to match
        ''' the other changes which element the serializer reads and writes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property tipomaniobra() As String
            Get
                ' Returns the text as stored. With Option Compare Text, comparisons written in
                ' this file ignore case, while the element name itself stays case-sensitive.
                Return Me.tipomaniobraField
            End Get
            Set(ByVal value As String)
                Me.tipomaniobraField = value
            End Set
        End Property

        ''' <summary>
        ''' Id with no lookup. Setting it leaves nagente unchanged, so the id and the name can drift
        ''' apart.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nidagAduanal() As System.Nullable(Of Long)
            Get
                Return Me.nidagAduanalField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                Me.nidagAduanalField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nid() As System.Nullable(Of Long)
            Get
                Return Me.nidField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                Me.nidField = value
            End Set
        End Property

        ''' <summary>
        ''' Name text carried beside nidagAduanal, with no check that the two match.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nagente() As String
            Get
                Return Me.nagenteField
            End Get
            Set(ByVal value As String)
                Me.nagenteField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' One item of ClsPlaneacion.equipos. Here cantidad is a Long, so fractional quantities cannot
    ''' be held.
    ''' </summary>
    <Serializable(), _
    Xml.Serialization.XmlType([Namespace]:="http://ediejbcontrol/"), _
    System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
    System.Diagnostics.DebuggerStepThrough(), _
    System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class ClsPlaneacionEquipos

        ''' <summary>
        ''' Long, so a quantity of 3 fits, but an element holding 2.5 makes deserialization fail
        ''' with an exception.
        ''' </summary>
        Private cantidadField As System.Nullable(Of Long)

        Private nidField As System.Nullable(Of Long)

        ''' <summary>
        ''' Numeric id paired with nequiposField. Each is assigned separately.
        ''' </summary>
        Private nidequiposField As System.Nullable(Of Long)

        Private nequiposField As String

        Private tipoManiobraField As String

        Private observacionesField As String

        ''' <summary>
        ''' Whole-number quantity for this item. Nothing sums these quantities into a root-level
        ''' total.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property cantidad() As System.Nullable(Of Long)
            Get
                Return Me.cantidadField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                Me.cantidadField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nid() As System.Nullable(Of Long)
            Get
                Return Me.nidField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                Me.nidField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nidequipos() As System.Nullable(Of Long)
            Get
                Return Me.nidequiposField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                Me.nidequiposField = value
            End Set
        End Property

        ''' <summary>
        ''' Name text. Changing nidequipos does not update it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nequipos() As String
            Get
                Return Me.nequiposField
            End Get
            Set(ByVal value As String)
                Me.nequiposField = value
            End Set
        End Property

        ''' <summary>
        ''' Written as a tipoManiobra element, which is not the same element as the tipomaniobra
        ''' used by ClsPlaneacionAgenteAduanal.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property tipoManiobra() As String
            Get
                Return Me.tipoManiobraField
            End Get
            Set(ByVal value As String)
                Me.tipoManiobraField = value
            End Set
        End Property

        ''' <summary>
        ''' Free text for this item only, separate from the root observaciones.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property observaciones() As String
            Get
                Return Me.observacionesField
            End Get
            Set(ByVal value As String)
                Me.observacionesField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' One item of ClsPlaneacion.vehiculos. Each numeric id is paired with a name string, and
    ''' nothing here keeps the pair consistent. peso is a Double while cantidad and ganchos are
    ''' Long.
    ''' </summary>
    <Serializable(), _
    Xml.Serialization.XmlType([Namespace]:="http://ediejbcontrol/"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class ClsPlaneacionVehiculos

        ''' <summary>
        ''' Model name beside nidmodeloField. Each name field in this class is set on its own.
        ''' </summary>
        Private nmodeloField As String

        Private nidField As System.Nullable(Of Long)

        Private nempresaField As String

        Private nidproductoField As System.Nullable(Of Long)

        Private nidmodeloField As System.Nullable(Of Long)

        Private nidareaField As System.Nullable(Of Long)

        Private tipoManiobraField As String

        Private cantidadField As System.Nullable(Of Long)

        Private nidmarcaField As System.Nullable(Of Long)

        ''' <summary>
        ''' Double, so a weight like 1520.75 fits. NaN and infinities are also accepted and
        ''' serialized as NaN or INF.
        ''' </summary>
        Private pesoField As System.Nullable(Of Double)

        Private nareaField As String

        Private nidpuertoField As System.Nullable(Of Long)

        ''' <summary>
        ''' Per-item count, not summed into the root ganchostotales.
        ''' </summary>
        Private ganchosField As System.Nullable(Of Long)

        Private npuertoField As String

        Private nidempresaField As System.Nullable(Of Long)

        Private nproductoField As String

        Private nmarcaField As String

        ''' <summary>
        ''' Name text. Setting nidmodelo does not change it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nmodelo() As String
            Get
                Return Me.nmodeloField
            End Get
            Set(ByVal value As String)
                Me.nmodeloField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nid() As System.Nullable(Of Long)
            Get
                Return Me.nidField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                Me.nidField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nempresa() As String
            Get
                Return Me.nempresaField
            End Get
            Set(ByVal value As String)
                Me.nempresaField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nidproducto() As System.Nullable(Of Long)
            Get
                Return Me.nidproductoField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                Me.nidproductoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nidmodelo() As System.Nullable(Of Long)
            Get
                Return Me.nidmodeloField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                Me.nidmodeloField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nidarea() As System.Nullable(Of Long)
            Get
                Return Me.nidareaField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                Me.nidareaField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property tipoManiobra() As String
            Get
                Return Me.tipoManiobraField
            End Get
            Set(ByVal value As String)
                Me.tipoManiobraField = value
            End Set
        End Property

        ''' <summary>
        ''' Whole-number quantity. A fractional value in the XML cannot be read into it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property cantidad() As System.Nullable(Of Long)
            Get
                Return Me.cantidadField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                Me.cantidadField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nidmarca() As System.Nullable(Of Long)
            Get
                Return Me.nidmarcaField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                Me.nidmarcaField = value
            End Set
        End Property

        ''' <summary>
        ''' Weight for this item. No shown code sums it into the root tonnage totals.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property peso() As System.Nullable(Of Double)
            Get
                Return Me.pesoField
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                Me.pesoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property narea() As String
            Get
                Return Me.nareaField
            End Get
            Set(ByVal value As String)
                Me.nareaField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nidpuerto() As System.Nullable(Of Long)
            Get
                Return Me.nidpuertoField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                Me.nidpuertoField = value
            End Set
        End Property

        ''' <summary>
        ''' Whole-number count for this item. The root ganchostotales is set independently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property ganchos() As System.Nullable(Of Long)
            Get
                Return Me.ganchosField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                Me.ganchosField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property npuerto() As String
            Get
                Return Me.npuertoField
            End Get
            Set(ByVal value As String)
                Me.npuertoField = value
            End Set
        End Property

        ''' <summary>
        ''' Id paired with nempresa, with no lookup or consistency check.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nidempresa() As System.Nullable(Of Long)
            Get
                Return Me.nidempresaField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                Me.nidempresaField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nproducto() As String
            Get
                Return Me.nproductoField
            End Get
            Set(ByVal value As String)
                Me.nproductoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nmarca() As String
            Get
                Return Me.nmarcaField
            End Get
            Set(ByVal value As String)
                Me.nmarcaField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' One signed entry of ClsPlaneacion.expediente. Every value is a String, including nid,
    ''' niddocumento, nidusuario and fcreacion. Numeric or date use needs conversion by the caller,
    ''' and a non-numeric text is accepted here without complaint.
    ''' </summary>
    <Serializable(), _
   Xml.Serialization.XmlType([Namespace]:="http://ediejbcontrol/"), _
   System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
   System.Diagnostics.DebuggerStepThrough(), _
   System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class ClsFirmaExpediente

        ''' <summary>
        ''' Each field in this class is a String, so numeric ids and dates travel as text.
        ''' </summary>
        Private nombre_empresaField As String

        Private nombreField As String

        Private niddocumentoField As String

        ''' <summary>
        ''' Creation value kept as text. Sorting entries by it with a string comparison gives
        ''' chronological order only if all values share one fixed-width, most-significant-first
        ''' layout.
        ''' </summary>
        Private fcreacionField As String

        Private nidField As String

        Private nombre_usuarioField As String

        Private nidusuarioField As String

        ''' <summary>
        ''' Hash text kept exactly as given. See the property for how it relates to the other
        ''' fields.
        ''' </summary>
        Private hashField As String

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nombre_empresa() As String
            Get
                Return Me.nombre_empresaField
            End Get
            Set(ByVal value As String)
                Me.nombre_empresaField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set(ByVal value As String)
                Me.nombreField = value
            End Set
        End Property

        ''' <summary>
        ''' Text id. Comparing it with the root Long niddocumento needs a conversion, and " 42" with
        ''' a space fails Long.Parse-style conversions that "42" passes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property niddocumento() As String
            Get
                Return Me.niddocumentoField
            End Get
            Set(ByVal value As String)
                Me.niddocumentoField = value
            End Set
        End Property

        ''' <summary>
        ''' Stored text with no parsing. An unparseable value is accepted here and fails only where
        ''' a caller converts it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property fcreacion() As String
            Get
                Return Me.fcreacionField
            End Get
            Set(ByVal value As String)
                Me.fcreacionField = value
            End Set
        End Property

        ''' <summary>
        ''' String id, unlike the Long nid of the other item classes. "7" and "07" are different
        ''' values to a string comparison.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nid() As String
            Get
                Return Me.nidField
            End Get
            Set(ByVal value As String)
                Me.nidField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nombre_usuario() As String
            Get
                Return Me.nombre_usuarioField
            End Get
            Set(ByVal value As String)
                Me.nombre_usuarioField = value
            End Set
        End Property

        ''' <summary>
        ''' User id as text, beside nombre_usuario. Nothing here checks that the two belong
        ''' together.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nidusuario() As String
            Get
                Return Me.nidusuarioField
            End Get
            Set(ByVal value As String)
                Me.nidusuarioField = value
            End Set
        End Property

        ''' <summary>
        ''' Carried exactly as given; this class neither computes nor verifies the hash against the
        ''' other fields.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property hash() As String
            Get
                Return Me.hashField
            End Get
            Set(ByVal value As String)
                Me.hashField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' One item of ClsPlaneacion.cargaSuelta. Here cantidad is a Double, unlike the Long cantidad
    ''' in ClsPlaneacionEquipos and ClsPlaneacionVehiculos, so fractional amounts can occur.
    ''' </summary>
    <Serializable(), _
   Xml.Serialization.XmlType([Namespace]:="http://ediejbcontrol/"), _
   System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
   System.Diagnostics.DebuggerStepThrough(), _
   System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class ClsPlaneacionCargaSuelta

        ''' <summary>
        ''' Item id. It is not the same field as nidpcargasuelta in the nested imos items, which is
        ''' set separately.
        ''' </summary>
        Private nidField As System.Nullable(Of Long)

        ''' <summary>
        ''' Nested array of imos entries. It is Nothing until assigned or until at least one imos
        ''' element is read.
        ''' </summary>
        Private imosField() As ClsPlaneacionCargaSueltaImos

        Private nempresaField As String

        Private nidproductoField As System.Nullable(Of Long)

        Private nidareaField As System.Nullable(Of Long)

        ''' <summary>
        ''' Weight as Double. The root tonelastotales and impotonelastotales are not computed from
        ''' it.
        ''' </summary>
        Private toneladasField As System.Nullable(Of Double)

        Private tipoManiobraField As String

        ''' <summary>
        ''' Double quantity. A value such as 12.5 round-trips here but would fail if the same XML
        ''' were read into a Long cantidad.
        ''' </summary>
        Private cantidadField As System.Nullable(Of Double)

        Private nareaField As String

        Private nidpuertoField As System.Nullable(Of Long)

        Private nidembalajeField As System.Nullable(Of Long)

        ''' <summary>
        ''' Per-item count, independent of the root ganchostotales.
        ''' </summary>
        Private ganchosField As System.Nullable(Of Long)

        Private npuertoField As String

        Private nidempresaField As System.Nullable(Of Long)

        Private nembalajeField As String

        Private nproductoField As String

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nid() As System.Nullable(Of Long)
            Get
                Return Me.nidField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                Me.nidField = value
            End Set
        End Property

        ''' <summary>
        ''' Repeated imos elements inside each cargaSuelta element, with no wrapper. The list may be
        ''' Nothing when none arrive.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("imos", IsNullable:=True)> _
        Public Property imos() As ClsPlaneacionCargaSueltaImos()
            Get
                ' Returns the nested array or Nothing. Entries may also be Nothing, since nil imos
                ' elements read back as Nothing items.
                Return Me.imosField
            End Get
            Set(ByVal value As ClsPlaneacionCargaSueltaImos())
                ' Stores the caller's array reference. An empty array writes no imos elements and
                ' comes back as Nothing after a round trip.
                Me.imosField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nempresa() As String
            Get
                Return Me.nempresaField
            End Get
            Set(ByVal value As String)
                Me.nempresaField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nidproducto() As System.Nullable(Of Long)
            Get
                Return Me.nidproductoField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                Me.nidproductoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nidarea() As System.Nullable(Of Long)
            Get
                Return Me.nidareaField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                Me.nidareaField = value
            End Set
        End Property

        ''' <summary>
        ''' No check ties toneladas to cantidad. Both are free Doubles set separately.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property toneladas() As System.Nullable(Of Double)
            Get
                Return Me.toneladasField
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                Me.toneladasField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property tipoManiobra() As String
            Get
                Return Me.tipoManiobraField
            End Get
            Set(ByVal value As String)
                Me.tipoManiobraField = value
            End Set
        End Property

        ''' <summary>
        ''' Double count for this item, independent of toneladas.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property cantidad() As System.Nullable(Of Double)
            Get
                Return Me.cantidadField
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                Me.cantidadField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property narea() As String
            Get
                Return Me.nareaField
            End Get
            Set(ByVal value As String)
                Me.nareaField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nidpuerto() As System.Nullable(Of Long)
            Get
                Return Me.nidpuertoField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                Me.nidpuertoField = value
            End Set
        End Property

        ''' <summary>
        ''' Packaging id paired with nembalaje, with no consistency check.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nidembalaje() As System.Nullable(Of Long)
            Get
                Return Me.nidembalajeField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                Me.nidembalajeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property ganchos() As System.Nullable(Of Long)
            Get
                Return Me.ganchosField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                Me.ganchosField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property npuerto() As String
            Get
                Return Me.npuertoField
            End Get
            Set(ByVal value As String)
                Me.npuertoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nidempresa() As System.Nullable(Of Long)
            Get
                Return Me.nidempresaField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                Me.nidempresaField = value
            End Set
        End Property

        ''' <summary>
        ''' Name text. Changing nidembalaje leaves it unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nembalaje() As String
            Get
                Return Me.nembalajeField
            End Get
            Set(ByVal value As String)
                Me.nembalajeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nproducto() As String
            Get
                Return Me.nproductoField
            End Get
            Set(ByVal value As String)
                Me.nproductoField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' One item of ClsPlaneacionCargaSuelta.imos.
    ''' </summary>
    <Serializable(), _
     Xml.Serialization.XmlType([Namespace]:="http://ediejbcontrol/"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class ClsPlaneacionCargaSueltaImos

        Private nidField As System.Nullable(Of Long)

        ''' <summary>
        ''' Id of the owning cargaSuelta item, as carried in the data. It is kept alongside the
        ''' nesting rather than derived from it.
        ''' </summary>
        Private nidpcargasueltaField As System.Nullable(Of Long)

        ''' <summary>
        ''' Held as Double, not Long. An equality test against a Long key needs a conversion, and
        ''' any fractional part is kept.
        ''' </summary>
        Private nidimoField As System.Nullable(Of Double)

        Private ndescripcionField As String

        ''' <summary>
        ''' Id of the root record as carried in the data. It is not copied from ClsPlaneacion.nid,
        ''' so the two can differ.
        ''' </summary>
        Private nidplaneacionField As System.Nullable(Of Long)

        ''' <summary>
        ''' Double like nidimoField. Any fractional part is kept, and comparing it with a Long id
        ''' needs a conversion.
        ''' </summary>
        Private nidimodivisionField As System.Nullable(Of Double)

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nid() As System.Nullable(Of Long)
            Get
                Return Me.nidField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                Me.nidField = value
            End Set
        End Property

        ''' <summary>
        ''' These ids travel alongside the nesting under cargaSuelta. The nesting and these ids are
        ''' set independently, and nothing here checks that they agree.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nidpcargasuelta() As System.Nullable(Of Long)
            Get
                Return Me.nidpcargasueltaField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                Me.nidpcargasueltaField = value
            End Set
        End Property

        ''' <summary>
        ''' Double id. An exact = test against a value that went through arithmetic can fail on
        ''' rounding, while one read straight from XML compares as written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nidimo() As System.Nullable(Of Double)
            Get
                Return Me.nidimoField
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                Me.nidimoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property ndescripcion() As String
            Get
                Return Me.ndescripcionField
            End Get
            Set(ByVal value As String)
                Me.ndescripcionField = value
            End Set
        End Property

        ''' <summary>
        ''' Stored as given, with no link to the enclosing ClsPlaneacion instance.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nidplaneacion() As System.Nullable(Of Long)
            Get
                Return Me.nidplaneacionField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                Me.nidplaneacionField = value
            End Set
        End Property

        ''' <summary>
        ''' Double, so 3.1 and 3.10 read from XML give the same value, while the text form of the
        ''' value may differ from what arrived.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nidimodivision() As System.Nullable(Of Double)
            Get
                Return Me.nidimodivisionField
            End Get
            Set(ByVal value As System.Nullable(Of Double))
                Me.nidimodivisionField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' One item of ClsPlaneacion.maniobristas.
    ''' </summary>
    <Serializable(), _
     Xml.Serialization.XmlType([Namespace]:="http://ediejbcontrol/"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class ClsPlaneacionManiobristas

        ''' <summary>
        ''' Item id, separate from nidmaniobristaField. Both are Nullable(Of Long) and may be
        ''' Nothing.
        ''' </summary>
        Private nidField As System.Nullable(Of Long)

        Private nidmaniobristaField As System.Nullable(Of Long)

        Private nmaniobristaField As String

        Private tipoManiobraField As String

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nid() As System.Nullable(Of Long)
            Get
                Return Me.nidField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                Me.nidField = value
            End Set
        End Property

        ''' <summary>
        ''' Id paired with nmaniobrista, with no consistency check.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nidmaniobrista() As System.Nullable(Of Long)
            Get
                Return Me.nidmaniobristaField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                Me.nidmaniobristaField = value
            End Set
        End Property

        ''' <summary>
        ''' Name text. Changing nidmaniobrista does not update it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nmaniobrista() As String
            Get
                Return Me.nmaniobristaField
            End Get
            Set(ByVal value As String)
                Me.nmaniobristaField = value
            End Set
        End Property

        ''' <summary>
        ''' Spelled tipoManiobra, the same element name used by the equipos, vehiculos, cargaSuelta,
        ''' recintos and navieras items.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property tipoManiobra() As String
            Get
                Return Me.tipoManiobraField
            End Get
            Set(ByVal value As String)
                Me.tipoManiobraField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' One item of ClsPlaneacion.recintos.
    ''' </summary>
    <Serializable(), _
    Xml.Serialization.XmlType([Namespace]:="http://ediejbcontrol/"), _
    System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
    System.Diagnostics.DebuggerStepThrough(), _
    System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class ClsPlaneacionRecintos

        ''' <summary>
        ''' Name text beside nidrecintoField. Each is assigned on its own.
        ''' </summary>
        Private nrecintoField As String

        Private nidField As System.Nullable(Of Long)

        Private nidrecintoField As System.Nullable(Of Long)

        Private tipoManiobraField As String

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nrecinto() As String
            Get
                Return Me.nrecintoField
            End Get
            Set(ByVal value As String)
                Me.nrecintoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nid() As System.Nullable(Of Long)
            Get
                Return Me.nidField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                Me.nidField = value
            End Set
        End Property

        ''' <summary>
        ''' Id with no lookup. A mismatch with nrecinto is not detected here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nidrecinto() As System.Nullable(Of Long)
            Get
                Return Me.nidrecintoField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                Me.nidrecintoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property tipoManiobra() As String
            Get
                Return Me.tipoManiobraField
            End Get
            Set(ByVal value As String)
                Me.tipoManiobraField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' One item of ClsPlaneacion.navieras.
    ''' </summary>
    <Serializable(), _
    Xml.Serialization.XmlType([Namespace]:="http://ediejbcontrol/"), _
    System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
    System.Diagnostics.DebuggerStepThrough(), _
    System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class ClsPlaneacionNavieras

        ''' <summary>
        ''' Per-item id, declared first, so its element is written first: nidnaviera, then nid,
        ''' nnaviera and tipoManiobra.
        ''' </summary>
        Private nidnavieraField As System.Nullable(Of Long)

        Private nidField As System.Nullable(Of Long)

        Private nnavieraField As String

        Private tipoManiobraField As String

        ''' <summary>
        ''' Can differ from the root ClsPlaneacion.nidnaviera. Nothing here chooses between them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nidnaviera() As System.Nullable(Of Long)
            Get
                Return Me.nidnavieraField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                Me.nidnavieraField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nid() As System.Nullable(Of Long)
            Get
                Return Me.nidField
            End Get
            Set(ByVal value As System.Nullable(Of Long))
                Me.nidField = value
            End Set
        End Property

        ''' <summary>
        ''' Name text paired with nidnaviera, with no consistency check.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nnaviera() As String
            Get
                Return Me.nnavieraField
            End Get
            Set(ByVal value As String)
                Me.nnavieraField = value
            End Set
        End Property

        ''' <summary>
        ''' Text with no allowed-value check. Under Option Compare Text, a comparison written in
        ''' this file treats "impo" and "IMPO" as equal.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property tipoManiobra() As String
            Get
                Return Me.tipoManiobraField
            End Get
            Set(ByVal value As String)
                Me.tipoManiobraField = value
            End Set
        End Property

    End Class

#End Region

End Namespace
