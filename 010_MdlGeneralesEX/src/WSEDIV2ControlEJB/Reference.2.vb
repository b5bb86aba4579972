Option Compare Text
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSEDIV2ControlEJB
    
    ''' <summary>
    ''' Request record exchanged with the control service, and the payload of
    ''' SolicitudMultipleConsultaResponse. XmlSerializer maps each public property to a child
    ''' element whose name is the property name, case-sensitive, unless the attribute names it.
    ''' Renaming a property therefore changes what is sent and what is matched on receipt.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsSolMultiple
        
        Private choferField As String
        
        ''' <summary>
        ''' The property hands back this exact array reference, not a copy. Changing an element of
        ''' the array obtained from the getter therefore changes what this record will serialize,
        ''' and the same holds for the other array fields of this class.
        ''' </summary>
        Private vehiculosDuplicadosField() As ClsSolMultipleVehiculos
        
        ''' <summary>
        ''' XmlSerializer writes elements in the order it gets the public properties from
        ''' reflection, which in practice is their declaration order. Moving a property declaration
        ''' therefore moves its element in the outgoing XML, even though no name changes.
        ''' </summary>
        Private regimenField As String
        
        ''' <summary>
        ''' The text name and the numeric identifier (idrecinto_hasta) are separate members. Nothing
        ''' in this class fills one from the other or checks that they agree, so a caller that
        ''' changes one must set the other itself.
        ''' </summary>
        Private nombre_idrecinto_hastaField As String
        
        ''' <summary>
        ''' modifico_carga and the other modifico_* members are plain strings, not Booleans.
        ''' Whatever text is stored is written unchanged, so what each value means rests entirely on
        ''' the code that sets and reads it.
        ''' </summary>
        Private modifico_cargaField As String
        
        ''' <summary>
        ''' This stays Nothing until assigned. Read it through HasValue or GetValueOrDefault().
        ''' Calling .Value on an unset instance throws InvalidOperationException, and
        ''' GetValueOrDefault() returns 0, which would hide that the identifier was missing.
        ''' </summary>
        Private puerto_descargaField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Arrays cannot grow in place. To add a movement, collect the items in a List(Of
        ''' ClsSolMultipleAlmacen), call ToArray and assign the result through movAlmacenes. Running
        ''' ReDim Preserve on a local copy of the reference creates a new array and leaves this
        ''' field pointing at the old one.
        ''' </summary>
        Private movAlmacenesField() As ClsSolMultipleAlmacen
        
        Private modifico_contenedoresField As String
        
        Private pedimentoField As String
        
        Private fecha_rectificacionField As String
        
        ''' <summary>
        ''' Plain Double rather than Nullable, so zero and "not sent" look the same after
        ''' deserialization. The same holds for cantidad_depositada, peso_liberado and
        ''' peso_depositado.
        ''' </summary>
        Private cantidad_liberadaField As Double
        
        ''' <summary>
        ''' A Nothing item inside this array is not dropped. Because the attribute sets IsNullable,
        ''' the item is written as a nil vehiculos element and read back as a Nothing entry. For
        ''' example, {v1, Nothing} writes two elements and reads back as a two-item array, so loops
        ''' need a per-item Nothing check.
        ''' </summary>
        Private vehiculosField() As ClsSolMultipleVehiculos
        
        Private fecha_solicitudField As String
        
        ''' <summary>
        ''' In Visual Basic, comparing two Nullable values with = yields Nothing when either side is
        ''' Nothing, and an If treats that as False. Testing idrecinto_hasta = idrecinto_desde when
        ''' both are unset therefore takes the Else branch instead of reporting them equal.
        ''' </summary>
        Private idrecinto_hastaField As System.Nullable(Of Long)
        
        Private estadoField As String
        
        Private bookingField As String
        
        ''' <summary>
        ''' When reading, the element text is parsed as a Long. An element that is empty but lacks
        ''' xsi:nil is not treated as Nothing. The parse fails, and XmlSerializer reports it as an
        ''' InvalidOperationException for the whole document, so one malformed identifier loses the
        ''' entire record.
        ''' </summary>
        Private nidField As System.Nullable(Of Long)
        
        Private emp_aduanalField As String
        
        ''' <summary>
        ''' Like the other Long identifiers, a value read from text drops formatting. Incoming text
        ''' 0042 becomes 42 and is written back as 42, so leading zeros do not survive a round trip
        ''' through this property.
        ''' </summary>
        Private articuloField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' The ship name is kept beside the numeric buque as independent text. No code here looks
        ''' one up from the other, so the two can disagree if only one is updated.
        ''' </summary>
        Private nombre_buqueField As String
        
        Private buqueField As System.Nullable(Of Long)
        
        Private no_licenciaField As String
        
        Private rfcField As String
        
        Private modifico_rectificacionesField As String
        
        Private fecha_actualizacionField As String
        
        ''' <summary>
        ''' Long covers -9,223,372,036,854,775,808 to 9,223,372,036,854,775,807. A larger number in
        ''' the incoming text overflows during parsing and fails the read of the whole message, just
        ''' as non-numeric text does.
        ''' </summary>
        Private niddocumentoField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' This member is held as a string, not a Boolean. The class accepts any text, and letter
        ''' case is written exactly as stored. Two values that differ only in case reach the service
        ''' as different strings.
        ''' </summary>
        Private existe_liberacionField As String
        
        ''' <summary>
        ''' A Double holds about 15 to 17 significant digits. Whole quantities up to 2^53
        ''' (9,007,199,254,740,992) are exact. Beyond that, adjacent integers can no longer be told
        ''' apart, so very large counts may be sent slightly changed.
        ''' </summary>
        Private cantidad_depositadaField As Double
        
        Private rectificadoField As String
        
        Private vidField As System.Nullable(Of Long)
        
        Private no_economicoField As String
        
        Private nombre_puerto_destinoField As String
        
        Private fetaField As String
        
        Private fecha_entradaField As String
        
        Private id_mciaField As String
        
        Private modifico_movimientosField As String
        
        Private placasField As String
        
        ''' <summary>
        ''' A member named folio_entrada also exists on ClsSolMultipleVehiculos. They are separate
        ''' values under different parent elements, and nothing here copies this record's folio into
        ''' the vehicle entries or checks that they match.
        ''' </summary>
        Private folio_entradaField As System.Nullable(Of Long)
        
        Private folio_programacionField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Each cargo line carries its own cantidad and peso as Nullable(Of Double). This record's
        ''' cantidad_* and peso_* members are plain Doubles. No code in these classes sums the lines
        ''' into the record-level values, so the two can disagree unless the caller keeps them in
        ''' step.
        ''' </summary>
        Private cargaField() As ClsSolMultipleCarga
        
        Private tipo_maniobraField As String
        
        Private nombre_responsableField As String
        
        ''' <summary>
        ''' XmlSerializer writes the entries in index order and reads them back in document order.
        ''' The sequence the service sends is therefore the sequence callers see, and nothing here
        ''' sorts the entries by fecha_rec or ptda_rec.
        ''' </summary>
        Private rectificacionesField() As ClsSolMultipleRectifica
        
        Private fecha_programacionField As String
        
        Private existe_depositoField As String
        
        ''' <summary>
        ''' The value is written through XmlConvert with invariant culture and round-trip format.
        ''' 1234.5 goes out as 1234.5 even on a machine whose culture uses a comma for decimals, and
        ''' 0.1 + 0.2 goes out as 0.30000000000000004, not 0.3.
        ''' </summary>
        Private peso_liberadoField As Double
        
        Private nombre_idrecinto_desdeField As String
        
        Private representanteField As String
        
        Private cpField As String
        
        Private linea_transField As String
        
        Private patenteField As String
        
        Private conso_desconsoField As String
        
        Private modifico_vehiculosField As String
        
        Private rfc_responsableField As String
        
        ''' <summary>
        ''' This numeric member pairs with nombre_puerto_destino, and both are set independently. A
        ''' Nothing here is sent as a nil element even when the name is filled, so the receiver may
        ''' see a name with no identifier.
        ''' </summary>
        Private puerto_destinoField As System.Nullable(Of Long)
        
        Private registroField As String
        
        Private nombre_puerto_descargaField As String
        
        Private idrecinto_desdeField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Special Double values are written in XML Schema form: Double.NaN as NaN and positive
        ''' infinity as INF. A weight computed by dividing by zero produces Infinity rather than an
        ''' exception in Visual Basic and is sent as INF.
        ''' </summary>
        Private peso_depositadoField As Double
        
        Private dc_emp_aduanalField As String
        
        Private clienteField As String
        
        ''' <summary>
        ''' The getter returns Nothing until an array is assigned. Code that builds a request and
        ''' then writes into contenedores(0) raises NullReferenceException unless it assigns an
        ''' array of the right length first.
        ''' </summary>
        Private contenedoresField() As ClsSolMultipleContenedores
        
        Private direccionField As String
        
        Private ciudadField As String
        
        ''' <summary>
        ''' IsNullable:=true means a Nothing value is written as an empty element carrying
        ''' xsi:nil="true", not left out. On reading, both a nil element and a missing element leave
        ''' the property Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property chofer() As String
            Get
                ' The getter and setter only read and write the backing field, with no validation,
                ' trimming or side effects. Every property in these classes follows the same
                ' pattern, so all wire behavior comes from the attributes and the property types.
                Return Me.choferField
            End Get
            Set
                Me.choferField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Naming the element on an array property flattens it. Each item becomes its own repeated
        ''' "vehiculosDuplicados" sibling element with no wrapper, so a Nothing array and an empty
        ''' array both produce no elements at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("vehiculosDuplicados", IsNullable:=true)>  _
        Public Property vehiculosDuplicados() As ClsSolMultipleVehiculos()
            Get
                Return Me.vehiculosDuplicadosField
            End Get
            Set
                Me.vehiculosDuplicadosField = value
            End Set
        End Property
        
        ''' <summary>
        ''' An empty string is written as an empty element without xsi:nil and reads back as an
        ''' empty string, not Nothing. Code that tests whether a string member was supplied should
        ''' use String.IsNullOrEmpty rather than comparing with Nothing alone.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property regimen() As String
            Get
                Return Me.regimenField
            End Get
            Set
                Me.regimenField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre_idrecinto_hasta() As String
            Get
                Return Me.nombre_idrecinto_hastaField
            End Get
            Set
                Me.nombre_idrecinto_hastaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property modifico_carga() As String
            Get
                Return Me.modifico_cargaField
            End Get
            Set
                Me.modifico_cargaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Nothing-versus-value rule for Long identifiers here matches the strings: a Nothing
        ''' value is sent as a nil element, not as 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property puerto_descarga() As System.Nullable(Of Long)
            Get
                Return Me.puerto_descargaField
            End Get
            Set
                Me.puerto_descargaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flattened like the vehicle lists: warehouse movements appear as repeated "movAlmacenes"
        ''' elements directly under this record.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("movAlmacenes", IsNullable:=true)>  _
        Public Property movAlmacenes() As ClsSolMultipleAlmacen()
            Get
                Return Me.movAlmacenesField
            End Get
            Set
                Me.movAlmacenesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The modifico_* strings are independent of the arrays they are named after. Assigning a
        ''' new contenedores array does not change modifico_contenedores, and changing
        ''' modifico_contenedores does not touch the array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property modifico_contenedores() As String
            Get
                Return Me.modifico_contenedoresField
            End Get
            Set
                Me.modifico_contenedoresField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Strings go out exactly as held. No trimming, padding or length check happens in this
        ''' class, so leading or trailing spaces the caller leaves in reach the service unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pedimento() As String
            Get
                Return Me.pedimentoField
            End Get
            Set
                Me.pedimentoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This date and the other fecha_* properties are plain strings. Nothing here parses or
        ''' checks them, so they pass through in whatever format the other side uses.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property fecha_rectificacion() As String
            Get
                Return Me.fecha_rectificacionField
            End Get
            Set
                Me.fecha_rectificacionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' There is no XmlElement attribute, so the element name defaults to the property name. The
        ''' value is always written, even when never set.
        ''' </summary>
        Public Property cantidad_liberada() As Double
            Get
                Return Me.cantidad_liberadaField
            End Get
            Set
                Me.cantidad_liberadaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same item type as vehiculosDuplicados. On the wire the two lists differ only by element
        ''' name, so swapping the names in these attributes moves data between the lists without any
        ''' error.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("vehiculos", IsNullable:=true)>  _
        Public Property vehiculos() As ClsSolMultipleVehiculos()
            Get
                Return Me.vehiculosField
            End Get
            Set
                Me.vehiculosField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Because these dates are strings, sorting or comparing them as text matches date order
        ''' only when every value uses the same fixed-width, year-first layout. With day-first text,
        ''' for example, "2/1" sorts after "10/1".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property fecha_solicitud() As String
            Get
                Return Me.fecha_solicitudField
            End Get
            Set
                Me.fecha_solicitudField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property idrecinto_hasta() As System.Nullable(Of Long)
            Get
                Return Me.idrecinto_hastaField
            End Get
            Set
                Me.idrecinto_hastaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property estado() As String
            Get
                Return Me.estadoField
            End Get
            Set
                Me.estadoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property booking() As String
            Get
                Return Me.bookingField
            End Get
            Set
                Me.bookingField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As System.Nullable(Of Long)
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property emp_aduanal() As String
            Get
                Return Me.emp_aduanalField
            End Get
            Set
                Me.emp_aduanalField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property articulo() As System.Nullable(Of Long)
            Get
                Return Me.articuloField
            End Get
            Set
                Me.articuloField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre_buque() As String
            Get
                Return Me.nombre_buqueField
            End Get
            Set
                Me.nombre_buqueField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property buque() As System.Nullable(Of Long)
            Get
                Return Me.buqueField
            End Get
            Set
                Me.buqueField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property no_licencia() As String
            Get
                Return Me.no_licenciaField
            End Get
            Set
                Me.no_licenciaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property rfc() As String
            Get
                Return Me.rfcField
            End Get
            Set
                Me.rfcField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property modifico_rectificaciones() As String
            Get
                Return Me.modifico_rectificacionesField
            End Get
            Set
                Me.modifico_rectificacionesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property fecha_actualizacion() As String
            Get
                Return Me.fecha_actualizacionField
            End Get
            Set
                Me.fecha_actualizacionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property niddocumento() As System.Nullable(Of Long)
            Get
                Return Me.niddocumentoField
            End Get
            Set
                Me.niddocumentoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property existe_liberacion() As String
            Get
                Return Me.existe_liberacionField
            End Get
            Set
                Me.existe_liberacionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Non-nullable Double: always written and defaults to 0, like cantidad_liberada.
        ''' </summary>
        Public Property cantidad_depositada() As Double
            Get
                Return Me.cantidad_depositadaField
            End Get
            Set
                Me.cantidad_depositadaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' rectificado is separate from the rectificaciones array and from
        ''' modifico_rectificaciones. Setting any one of the three leaves the other two as they
        ''' were.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property rectificado() As String
            Get
                Return Me.rectificadoField
            End Get
            Set
                Me.rectificadoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property vid() As System.Nullable(Of Long)
            Get
                Return Me.vidField
            End Get
            Set
                Me.vidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property no_economico() As String
            Get
                Return Me.no_economicoField
            End Get
            Set
                Me.no_economicoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre_puerto_destino() As String
            Get
                Return Me.nombre_puerto_destinoField
            End Get
            Set
                Me.nombre_puerto_destinoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property feta() As String
            Get
                Return Me.fetaField
            End Get
            Set
                Me.fetaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property fecha_entrada() As String
            Get
                Return Me.fecha_entradaField
            End Get
            Set
                Me.fecha_entradaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property id_mcia() As String
            Get
                Return Me.id_mciaField
            End Get
            Set
                Me.id_mciaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property modifico_movimientos() As String
            Get
                Return Me.modifico_movimientosField
            End Get
            Set
                Me.modifico_movimientosField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property placas() As String
            Get
                Return Me.placasField
            End Get
            Set
                Me.placasField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property folio_entrada() As System.Nullable(Of Long)
            Get
                Return Me.folio_entradaField
            End Get
            Set
                Me.folio_entradaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' folio_programacion and fecha_programacion are independent members. Either may be set
        ''' without the other, and a nil element is sent for whichever one is Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property folio_programacion() As System.Nullable(Of Long)
            Get
                Return Me.folio_programacionField
            End Get
            Set
                Me.folio_programacionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Cargo lines, flattened into repeated "carga" elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("carga", IsNullable:=true)>  _
        Public Property carga() As ClsSolMultipleCarga()
            Get
                Return Me.cargaField
            End Get
            Set
                Me.cargaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is free text, and no enumeration restricts its values here. A misspelled value is
        ''' serialized without complaint, and only the receiving side can reject it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipo_maniobra() As String
            Get
                Return Me.tipo_maniobraField
            End Get
            Set
                Me.tipo_maniobraField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre_responsable() As String
            Get
                Return Me.nombre_responsableField
            End Get
            Set
                Me.nombre_responsableField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Correction entries, flattened into repeated "rectificaciones" elements. Each item
        ''' carries its own date and notes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("rectificaciones", IsNullable:=true)>  _
        Public Property rectificaciones() As ClsSolMultipleRectifica()
            Get
                Return Me.rectificacionesField
            End Get
            Set
                Me.rectificacionesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property fecha_programacion() As String
            Get
                Return Me.fecha_programacionField
            End Get
            Set
                Me.fecha_programacionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property existe_deposito() As String
            Get
                Return Me.existe_depositoField
            End Get
            Set
                Me.existe_depositoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Non-nullable Double: 0 is sent when the value was never assigned.
        ''' </summary>
        Public Property peso_liberado() As Double
            Get
                Return Me.peso_liberadoField
            End Get
            Set
                Me.peso_liberadoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre_idrecinto_desde() As String
            Get
                Return Me.nombre_idrecinto_desdeField
            End Get
            Set
                Me.nombre_idrecinto_desdeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property representante() As String
            Get
                Return Me.representanteField
            End Get
            Set
                Me.representanteField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cp() As String
            Get
                Return Me.cpField
            End Get
            Set
                Me.cpField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property linea_trans() As String
            Get
                Return Me.linea_transField
            End Get
            Set
                Me.linea_transField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property patente() As String
            Get
                Return Me.patenteField
            End Get
            Set
                Me.patenteField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property conso_desconso() As String
            Get
                Return Me.conso_desconsoField
            End Get
            Set
                Me.conso_desconsoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property modifico_vehiculos() As String
            Get
                Return Me.modifico_vehiculosField
            End Get
            Set
                Me.modifico_vehiculosField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property rfc_responsable() As String
            Get
                Return Me.rfc_responsableField
            End Get
            Set
                Me.rfc_responsableField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like puerto_descarga, this identifier is separate from its nombre_ text. Reading it with
        ''' GetValueOrDefault() turns a missing port into 0, which code downstream may not tell
        ''' apart from a real identifier 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property puerto_destino() As System.Nullable(Of Long)
            Get
                Return Me.puerto_destinoField
            End Get
            Set
                Me.puerto_destinoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property registro() As String
            Get
                Return Me.registroField
            End Get
            Set
                Me.registroField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre_puerto_descarga() As String
            Get
                Return Me.nombre_puerto_descargaField
            End Get
            Set
                Me.nombre_puerto_descargaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property idrecinto_desde() As System.Nullable(Of Long)
            Get
                Return Me.idrecinto_desdeField
            End Get
            Set
                Me.idrecinto_desdeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Non-nullable Double, written on every call. The service cannot tell an unset value from
        ''' a real 0.
        ''' </summary>
        Public Property peso_depositado() As Double
            Get
                Return Me.peso_depositadoField
            End Get
            Set
                Me.peso_depositadoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' dc_emp_aduanal and emp_aduanal are independent strings with different element names.
        ''' Nothing here derives one from the other, so both must be set when both are needed.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dc_emp_aduanal() As String
            Get
                Return Me.dc_emp_aduanalField
            End Get
            Set
                Me.dc_emp_aduanalField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cliente() As String
            Get
                Return Me.clienteField
            End Get
            Set
                Me.clienteField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Containers, flattened into repeated "contenedores" elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("contenedores", IsNullable:=true)>  _
        Public Property contenedores() As ClsSolMultipleContenedores()
            Get
                Return Me.contenedoresField
            End Get
            Set
                Me.contenedoresField = value
            End Set
        End Property
        
        ''' <summary>
        ''' direccion and ciudad are separate strings. Nothing in this class combines them or checks
        ''' them against each other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property direccion() As String
            Get
                Return Me.direccionField
            End Get
            Set
                Me.direccionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ciudad() As String
            Get
                Return Me.ciudadField
            End Get
            Set
                Me.ciudadField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One vehicle entry, used in both the vehiculos and vehiculosDuplicados lists of
    ''' ClsSolMultiple. The namespace must match the service, as it must for the parent type.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ClsSolMultipleVehiculos
        
        ''' <summary>
        ''' Unlike the parent's Double weights, this one is Nullable, so an unknown weight can be
        ''' sent as nil instead of 0.
        ''' </summary>
        Private pesoField As System.Nullable(Of Double)
        
        Private nidsolmultipleField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' vin is held as text, so values with leading zeros or letters survive unchanged. The Long
        ''' members of this class behave differently: incoming text 0012 on ptda_veh reads back as
        ''' 12.
        ''' </summary>
        Private vinField As String
        
        Private ptda_vehField As System.Nullable(Of Long)
        
        Private modeloField As String
        
        Private marcaField As String
        
        Private folio_entradaField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' desc_buque is free text on each vehicle entry. The parent's buque and nombre_buque are
        ''' not copied into it by any code here, so a vehicle can carry a different description from
        ''' the record.
        ''' </summary>
        Private desc_buqueField As String
        
        ''' <summary>
        ''' Use peso.GetValueOrDefault() when summing weights across the list. For two vehicles with
        ''' peso 1500 and Nothing, adding the raw Nullable values gives Nothing, while
        ''' GetValueOrDefault gives 1500.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property peso() As System.Nullable(Of Double)
            Get
                Return Me.pesoField
            End Get
            Set
                Me.pesoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' nidsolmultiple appears on every child type. Nothing in these classes fills it from the
        ''' parent's nid, so any link between the two is set by the caller or the service.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidsolmultiple() As System.Nullable(Of Long)
            Get
                Return Me.nidsolmultipleField
            End Get
            Set
                Me.nidsolmultipleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property vin() As String
            Get
                Return Me.vinField
            End Get
            Set
                Me.vinField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The ptda_* properties are Nullable(Of Long), and a missing value is sent as nil. Nothing
        ''' here checks for uniqueness or order within a list.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ptda_veh() As System.Nullable(Of Long)
            Get
                Return Me.ptda_vehField
            End Get
            Set
                Me.ptda_vehField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property modelo() As String
            Get
                Return Me.modeloField
            End Get
            Set
                Me.modeloField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property marca() As String
            Get
                Return Me.marcaField
            End Get
            Set
                Me.marcaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property folio_entrada() As System.Nullable(Of Long)
            Get
                Return Me.folio_entradaField
            End Get
            Set
                Me.folio_entradaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property desc_buque() As String
            Get
                Return Me.desc_buqueField
            End Get
            Set
                Me.desc_buqueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One warehouse movement entry in ClsSolMultiple.movAlmacenes. Every member is Nullable or a
    ''' string, so any of them may come back Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ClsSolMultipleAlmacen
        
        ''' <summary>
        ''' numero_mov and ptda_alm are independent numeric members. Nothing here orders the
        ''' movAlmacenes array by either, or checks either one for gaps or duplicates.
        ''' </summary>
        Private numero_movField As System.Nullable(Of Long)
        
        Private nombre_almacenField As String
        
        ''' <summary>
        ''' The numeric maniobrista and the text nombre_maniobrista are set separately. Nothing in
        ''' this type looks one up from the other, so a movement can carry one, both or neither.
        ''' </summary>
        Private maniobristaField As System.Nullable(Of Long)
        
        Private nombre_muelleField As String
        
        ''' <summary>
        ''' muelle and nombre_muelle follow the same rule: independent members, each sent as a nil
        ''' element when Nothing.
        ''' </summary>
        Private muelleField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' The numeric almacen is separate from nombre_almacen. The class accepts any combination,
        ''' including an identifier with no name.
        ''' </summary>
        Private almacenField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' This is a free string. No fixed set of values is enforced here, so the movement kind is
        ''' whatever text the caller or service supplies, letter case included.
        ''' </summary>
        Private tipo_movField As String
        
        ''' <summary>
        ''' cantidad and peso are Nullable(Of Double) here. Code that sums them must handle Nothing,
        ''' or the arithmetic will throw or yield Nothing.
        ''' </summary>
        Private cantidadField As System.Nullable(Of Double)
        
        Private cve_conceptoField As String
        
        Private ptda_almField As System.Nullable(Of Long)
        
        Private nidsolmultipleField As System.Nullable(Of Long)
        
        Private pesoField As System.Nullable(Of Double)
        
        Private procesadoField As String
        
        Private nombre_areaField As String
        
        Private nombre_maniobristaField As String
        
        ''' <summary>
        ''' area is a string, while almacen, muelle and maniobrista are Nullable(Of Long). An area
        ''' value such as 07 keeps its leading zero, whereas the Long members would read 07 back as
        ''' 7.
        ''' </summary>
        Private areaField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property numero_mov() As System.Nullable(Of Long)
            Get
                Return Me.numero_movField
            End Get
            Set
                Me.numero_movField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre_almacen() As String
            Get
                Return Me.nombre_almacenField
            End Get
            Set
                Me.nombre_almacenField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property maniobrista() As System.Nullable(Of Long)
            Get
                Return Me.maniobristaField
            End Get
            Set
                Me.maniobristaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre_muelle() As String
            Get
                Return Me.nombre_muelleField
            End Get
            Set
                Me.nombre_muelleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property muelle() As System.Nullable(Of Long)
            Get
                Return Me.muelleField
            End Get
            Set
                Me.muelleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property almacen() As System.Nullable(Of Long)
            Get
                Return Me.almacenField
            End Get
            Set
                Me.almacenField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipo_mov() As String
            Get
                Return Me.tipo_movField
            End Get
            Set
                Me.tipo_movField = value
            End Set
        End Property
        
        ''' <summary>
        ''' cantidad.HasValue = False and a cantidad of 0 are different states here. The first is
        ''' written as a nil element and the second as the text 0, and the receiver can tell them
        ''' apart.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cantidad() As System.Nullable(Of Double)
            Get
                Return Me.cantidadField
            End Get
            Set
                Me.cantidadField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cve_concepto() As String
            Get
                Return Me.cve_conceptoField
            End Get
            Set
                Me.cve_conceptoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ptda_alm() As System.Nullable(Of Long)
            Get
                Return Me.ptda_almField
            End Get
            Set
                Me.ptda_almField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidsolmultiple() As System.Nullable(Of Long)
            Get
                Return Me.nidsolmultipleField
            End Get
            Set
                Me.nidsolmultipleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property peso() As System.Nullable(Of Double)
            Get
                Return Me.pesoField
            End Get
            Set
                Me.pesoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' procesado is a free string with no fixed set of values in this type. Comparisons on it
        ''' elsewhere decide how a value is treated.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property procesado() As String
            Get
                Return Me.procesadoField
            End Get
            Set
                Me.procesadoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre_area() As String
            Get
                Return Me.nombre_areaField
            End Get
            Set
                Me.nombre_areaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre_maniobrista() As String
            Get
                Return Me.nombre_maniobristaField
            End Get
            Set
                Me.nombre_maniobristaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property area() As String
            Get
                Return Me.areaField
            End Get
            Set
                Me.areaField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One cargo line in ClsSolMultiple.carga. All numeric members are Nullable and go out as nil
    ''' when not set.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ClsSolMultipleCarga
        
        Private marcasField As String
        
        Private cantidadField As System.Nullable(Of Double)
        
        ''' <summary>
        ''' peso and cantidad are independent Nullables, so a line can carry a weight with no
        ''' quantity. Per-unit figures must check both HasValue before dividing. With both set, peso
        ''' 100 and cantidad 0 give Infinity in Visual Basic, not an error.
        ''' </summary>
        Private pesoField As System.Nullable(Of Double)
        
        Private nidsolmultipleField As System.Nullable(Of Long)
        
        Private folio_depositoField As System.Nullable(Of Long)
        
        Private ptda_mciaField As System.Nullable(Of Long)
        
        Private desc_mercanciaField As String
        
        Private unField As String
        
        ''' <summary>
        ''' imo and voluminoso are strings rather than Booleans or numbers. Any text is accepted and
        ''' sent as is, and a Nothing value goes out as a nil element, which the receiver may treat
        ''' differently from an empty string.
        ''' </summary>
        Private imoField As String
        
        Private voluminosoField As String
        
        Private embalajeField As System.Nullable(Of Long)
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property marcas() As String
            Get
                Return Me.marcasField
            End Get
            Set
                Me.marcasField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable Double quantity. When nil arrives, the property stays Nothing rather than
        ''' becoming 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cantidad() As System.Nullable(Of Double)
            Get
                Return Me.cantidadField
            End Get
            Set
                Me.cantidadField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property peso() As System.Nullable(Of Double)
            Get
                Return Me.pesoField
            End Get
            Set
                Me.pesoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidsolmultiple() As System.Nullable(Of Long)
            Get
                Return Me.nidsolmultipleField
            End Get
            Set
                Me.nidsolmultipleField = value
            End Set
        End Property
        
        ''' <summary>
        ''' folio_deposito is separate from the parent's folio_entrada and folio_programacion. No
        ''' code here links a cargo line's folio to the record's folios.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property folio_deposito() As System.Nullable(Of Long)
            Get
                Return Me.folio_depositoField
            End Get
            Set
                Me.folio_depositoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ptda_mcia() As System.Nullable(Of Long)
            Get
                Return Me.ptda_mciaField
            End Get
            Set
                Me.ptda_mciaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property desc_mercancia() As String
            Get
                Return Me.desc_mercanciaField
            End Get
            Set
                Me.desc_mercanciaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property un() As String
            Get
                Return Me.unField
            End Get
            Set
                Me.unField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property imo() As String
            Get
                Return Me.imoField
            End Get
            Set
                Me.imoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property voluminoso() As String
            Get
                Return Me.voluminosoField
            End Get
            Set
                Me.voluminosoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' embalaje is a Long identifier, not text. A non-numeric value from the service fails
        ''' deserialization of the whole response.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property embalaje() As System.Nullable(Of Long)
            Get
                Return Me.embalajeField
            End Get
            Set
                Me.embalajeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One correction entry in ClsSolMultiple.rectificaciones. fecha_rec is kept as a string, like
    ''' the parent's dates.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ClsSolMultipleRectifica
        
        ''' <summary>
        ''' fecha_rec is independent of the parent's fecha_rectificacion. Nothing here copies the
        ''' latest correction date up to the record, so the two can differ.
        ''' </summary>
        Private fecha_recField As String
        
        Private nidsolmultipleField As System.Nullable(Of Long)
        
        Private ptda_recField As System.Nullable(Of Long)
        
        Private info_originalField As String
        
        Private observacionesField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property fecha_rec() As String
            Get
                Return Me.fecha_recField
            End Get
            Set
                Me.fecha_recField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidsolmultiple() As System.Nullable(Of Long)
            Get
                Return Me.nidsolmultipleField
            End Get
            Set
                Me.nidsolmultipleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ptda_rec() As System.Nullable(Of Long)
            Get
                Return Me.ptda_recField
            End Get
            Set
                Me.ptda_recField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Free-text strings. XmlSerializer escapes markup characters, but characters that are not
        ''' valid in XML make serialization fail.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property info_original() As String
            Get
                Return Me.info_originalField
            End Get
            Set
                Me.info_originalField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property observaciones() As String
            Get
                Return Me.observacionesField
            End Get
            Set
                Me.observacionesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One container in ClsSolMultiple.contenedores. The namespace must match the service for the
    ''' same reasons as the other item types.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ClsSolMultipleContenedores
        
        Private selloField As String
        
        Private pesoField As System.Nullable(Of Double)
        
        ''' <summary>
        ''' num_cont is text, so container numbers that mix letters and digits survive as sent. It
        ''' is not checked against ptda_cont or against any format in this class.
        ''' </summary>
        Private num_contField As String
        
        Private nidsolmultipleField As System.Nullable(Of Long)
        
        Private capacidadField As System.Nullable(Of Long)
        
        Private ptda_contField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' This value must be a whole number, like capacidad. A caller holding a Double has to
        ''' convert it, and CLng rounds half to even, so 2.5 becomes 2 and 3.5 becomes 4.
        ''' </summary>
        Private tipo_contm3Field As System.Nullable(Of Long)
        
        Private traficoField As String
        
        ''' <summary>
        ''' This estado belongs to the container and is separate from ClsSolMultiple.estado. The two
        ''' share an element name but sit under different parents.
        ''' </summary>
        Private estadoField As String
        
        ''' <summary>
        ''' tara and peso are both Nullable(Of Double), so a container can carry one without the
        ''' other.
        ''' </summary>
        Private taraField As System.Nullable(Of Double)
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property sello() As String
            Get
                Return Me.selloField
            End Get
            Set
                Me.selloField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A net figure computed as peso - tara is Nothing when either side is Nothing. For
        ''' example, peso 24000 with tara Nothing gives Nothing, not 24000, so callers need
        ''' GetValueOrDefault or an explicit HasValue check.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property peso() As System.Nullable(Of Double)
            Get
                Return Me.pesoField
            End Get
            Set
                Me.pesoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property num_cont() As String
            Get
                Return Me.num_contField
            End Get
            Set
                Me.num_contField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidsolmultiple() As System.Nullable(Of Long)
            Get
                Return Me.nidsolmultipleField
            End Get
            Set
                Me.nidsolmultipleField = value
            End Set
        End Property
        
        ''' <summary>
        ''' capacidad and tipo_contm3 are whole-number Longs. A decimal value from the service fails
        ''' deserialization.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property capacidad() As System.Nullable(Of Long)
            Get
                Return Me.capacidadField
            End Get
            Set
                Me.capacidadField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ptda_cont() As System.Nullable(Of Long)
            Get
                Return Me.ptda_contField
            End Get
            Set
                Me.ptda_contField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipo_contm3() As System.Nullable(Of Long)
            Get
                Return Me.tipo_contm3Field
            End Get
            Set
                Me.tipo_contm3Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property trafico() As String
            Get
                Return Me.traficoField
            End Get
            Set
                Me.traficoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property estado() As String
            Get
                Return Me.estadoField
            End Get
            Set
                Me.estadoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tara() As System.Nullable(Of Double)
            Get
                Return Me.taraField
            End Get
            Set
                Me.taraField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Response wrapper for the query. The whole record arrives as the single child element
    ''' "return".
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SolicitudMultipleConsultaResponse
        
        ''' <summary>
        ''' This stays Nothing until deserialization fills it. A nil or missing return element
        ''' leaves it Nothing, so callers must check it before reading any member, or the first
        ''' property access throws NullReferenceException.
        ''' </summary>
        Private returnField As ClsSolMultiple
        
        ''' <summary>
        ''' Brackets are needed because return is a Visual Basic keyword. The element name is still
        ''' "return".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property [return]() As ClsSolMultiple
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Query message. Its three parameters go out as elements named String_1, String_2 and
    ''' String_3. Their meaning is fixed by the service contract, not by these names.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SolicitudMultipleConsulta
        
        ''' <summary>
        ''' The fields are lower-case string_1 to string_3, but the element names come from the
        ''' properties, String_1 to String_3, and matching is case-sensitive. Setting String_1 to
        ''' ABC produces an element named String_1 whose text is ABC.
        ''' </summary>
        Private string_1Field As String
        
        Private string_2Field As String
        
        Private string_3Field As String
        
        ''' <summary>
        ''' Each parameter is sent as a nil element when Nothing, rather than as an empty string.
        ''' The service may treat those two cases differently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property String_1() As String
            Get
                Return Me.string_1Field
            End Get
            Set
                Me.string_1Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' The elements go out in declaration order: String_1, String_2, String_3. All three are
        ''' strings, so passing two values in swapped positions compiles and serializes without any
        ''' error.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property String_2() As String
            Get
                Return Me.string_2Field
            End Get
            Set
                Me.string_2Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property String_3() As String
            Get
                Return Me.string_3Field
            End Get
            Set
                Me.string_3Field = value
            End Set
        End Property
    End Class
End Namespace
