' Holds a payment intention as text, with every property declared String both ways, so values are
' stored and returned exactly as given and no conversion or parsing ever happens. The header
' clIntensionPago keeps ids, service and payment form, client data, dates, a bank reference,
' amounts and comments. It links to two arrays: item lines of clIntensionPagoMercancia and
' attachments of clDocumentoAnexo. Each item carries its own goods data and its own amounts.
' Unlike clIntencionPago in the previous file, an unset value here reads Nothing, not 0.
Option Explicit On
''' <summary>
''' The header of a payment intention; callers fill its properties and attach both arrays in any
''' order.
''' </summary>
Public Class clIntensionPago
    ''' <summary>
    ''' Because the field and property are both String, the same reference set is the one read back.
    ''' A caller needing a number must convert it, and must check for Nothing first, since an unset
    ''' nid stays Nothing.
    ''' </summary>
    Private _nid As String
    Public Property nid() As String
        Get
            Return _nid
        End Get
        Set(ByVal Value As String)
            _nid = Value
        End Set
    End Property
    Private _niddocumento As String
    Public Property niddocumento() As String
        Get
            Return _niddocumento
        End Get
        Set(ByVal Value As String)
            _niddocumento = Value
        End Set
    End Property
    ''' <summary>
    ''' tiposervicio and formapago accept any text, including empty or Nothing, because no list of
    ''' allowed values is checked here.
    ''' </summary>
    Private _tiposervicio As String
    Public Property tiposervicio() As String
        Get
            Return _tiposervicio
        End Get
        Set(ByVal Value As String)
            _tiposervicio = Value
        End Set
    End Property
    Private _formapago As String
    Public Property formapago() As String
        Get
            Return _formapago
        End Get
        Set(ByVal Value As String)
            _formapago = Value
        End Set
    End Property
    Private _naviera As String
    Public Property naviera() As String
        Get
            Return _naviera
        End Get
        Set(ByVal Value As String)
            _naviera = Value
        End Set
    End Property
    Private _ag_aduanal As String
    Public Property ag_aduanal() As String
        Get
            Return _ag_aduanal
        End Get
        Set(ByVal Value As String)
            _ag_aduanal = Value
        End Set
    End Property
    ''' <summary>
    ''' nombre_cliente and cliente are separate fields; setting one never changes the other, so the
    ''' caller keeps the pair consistent.
    ''' </summary>
    Private _nombre_cliente As String
    Public Property nombre_cliente() As String
        Get
            Return _nombre_cliente
        End Get
        Set(ByVal Value As String)
            _nombre_cliente = Value
        End Set
    End Property
    Private _cliente As String
    Public Property cliente() As String
        Get
            Return _cliente
        End Get
        Set(ByVal Value As String)
            _cliente = Value
        End Set
    End Property
    
    Private _rfc_cliente As String
    Public Property rfc_cliente() As String
        Get
            Return _rfc_cliente
        End Get
        Set(ByVal Value As String)
            _rfc_cliente = Value
        End Set
    End Property
    Private _recinto As String
    Public Property recinto() As String
        Get
            Return _recinto
        End Get
        Set(ByVal Value As String)
            _recinto = Value
        End Set
    End Property
    ''' <summary>
    ''' The validity date is plain text with no parsing, so its format is whatever the caller
    ''' stored.
    ''' </summary>
    Private _fecha_vigencia As String
    Public Property fecha_vigencia() As String
        Get
            Return _fecha_vigencia
        End Get
        Set(ByVal Value As String)
            _fecha_vigencia = Value
        End Set
    End Property
    Private _ref_bancaria As String
    Public Property ref_bancaria() As String
        Get
            Return _ref_bancaria
        End Get
        Set(ByVal Value As String)
            _ref_bancaria = Value
        End Set
    End Property
    Private _estado As String
    Public Property estado() As String
        Get
            Return _estado
        End Get
        Set(ByVal Value As String)
            _estado = Value
        End Set
    End Property
    ''' <summary>
    ''' Amounts here are text, so arithmetic needs a conversion first. For example, CDec("1160.50")
    ''' gives 1160.50D, while CDec on Nothing or on non-numeric text fails or gives 0 depending on
    ''' the value.
    ''' </summary>
    Private _neto As String
    Public Property neto() As String
        Get
            Return _neto
        End Get
        Set(ByVal Value As String)
            _neto = Value
        End Set
    End Property
     ''' <summary>
     ''' Each amount is stored on its own; setting neto, descuento, interes, subtotal, iva or total
     ''' never recomputes any other.
     ''' </summary>
     Private _descuento As String
    Public Property descuento() As String
        Get
            Return _descuento
        End Get
        Set(ByVal Value As String)
            _descuento = Value
        End Set
    End Property
    Private _interes As String
    Public Property interes() As String
        Get
            Return _interes
        End Get
        Set(ByVal Value As String)
            _interes = Value
        End Set
    End Property
    Private _subtotal As String
    Public Property subtotal() As String
        Get
            Return _subtotal
        End Get
        Set(ByVal Value As String)
            _subtotal = Value
        End Set
    End Property
    Private _iva As String
    Public Property iva() As String
        Get
            Return _iva
        End Get
        Set(ByVal Value As String)
            _iva = Value
        End Set
    End Property
    Private _total As String
    Public Property total() As String
        Get
            Return _total
        End Get
        Set(ByVal Value As String)
            _total = Value
        End Set
    End Property
    Private _comentarios As String


    Public Property comentarios() As String
        Get
            Return _comentarios
        End Get
        Set(ByVal Value As String)
            _comentarios = Value
        End Set
    End Property

    ''' <summary>
    ''' The setter keeps the caller's array reference rather than a copy, so element changes made
    ''' later are visible here. The array is Nothing until assigned.
    ''' </summary>
    Private _IncidenciaPagoMercancias() As clIntensionPagoMercancia
    Public Property IncidenciaPagoMercancias() As clIntensionPagoMercancia()
        Get
            Return _IncidenciaPagoMercancias
        End Get
        Set(ByVal Value() As clIntensionPagoMercancia)
            _IncidenciaPagoMercancias = Value
        End Set
    End Property
    ''' <summary>
    ''' Anexos is a second array, independent of the item array and held the same way: by reference,
    ''' and Nothing until a caller sets it.
    ''' </summary>
    Private _Anexos() As clDocumentoAnexo
    Public Property Anexos() As clDocumentoAnexo()
        Get
            Return _Anexos
        End Get
        Set(ByVal Value() As clDocumentoAnexo)
            _Anexos = Value
        End Set
    End Property


End Class
''' <summary>
''' One item line of the payment intention, all fields as text, including its own amounts.
''' </summary>
Public Class clIntensionPagoMercancia
    ''' <summary>
    ''' This id is text and is not checked against the owning header's nid, so the caller must set
    ''' it to match.
    ''' </summary>
    Private _nidincidenciapago As String
    Public Property nidincidenciapago() As String
        Get
            Return _nidincidenciapago
        End Get
        Set(ByVal Value As String)
            _nidincidenciapago = Value
        End Set
    End Property
    Private _nidptdamercancia As String
    Public Property nidptdamercancia() As String
        Get
            Return _nidptdamercancia
        End Get
        Set(ByVal Value As String)
            _nidptdamercancia = Value
        End Set
    End Property
    Private _vid As String
    Public Property vid() As String
        Get
            Return _vid
        End Get
        Set(ByVal Value As String)
            _vid = Value
        End Set
    End Property
    
    Private _buque As String
    Public Property buque() As String
        Get
            Return _buque
        End Get
        Set(ByVal Value As String)
            _buque = Value
        End Set
    End Property
    Private _desc_buque As String
    Public Property desc_buque() As String
        Get
            Return _desc_buque
        End Get
        Set(ByVal Value As String)
            _desc_buque = Value
        End Set
    End Property
    Private _tipo_maniobra As String
    Public Property tipo_maniobra() As String
        Get
            Return _tipo_maniobra
        End Get
        Set(ByVal Value As String)
            _tipo_maniobra = Value
        End Set
    End Property
    Private _puerto As String
    Public Property puerto() As String
        Get
            Return _puerto
        End Get
        Set(ByVal Value As String)
            _puerto = Value
        End Set
    End Property
    Private _id_mcia As String
    Public Property id_mcia() As String
        Get
            Return _id_mcia
        End Get
        Set(ByVal Value As String)
            _id_mcia = Value
        End Set
    End Property
    ''' <summary>
    ''' Here ptda_mcia is String, while clIntencionPagoMercancia declares it Integer. Copying "12"
    ''' across gives 12, but non-numeric text throws InvalidCastException in the conversion.
    ''' </summary>
    Private _ptda_mcia As String
    Public Property ptda_mcia() As String
        Get
            Return _ptda_mcia
        End Get
        Set(ByVal Value As String)
            _ptda_mcia = Value
        End Set
    End Property
    
    Private _cantidad As String
    Public Property cantidad() As String
        Get
            Return _cantidad
        End Get
        Set(ByVal Value As String)
            _cantidad = Value
        End Set
    End Property
    Private _peso As String
    Public Property peso() As String
        Get
            Return _peso
        End Get
        Set(ByVal Value As String)
            _peso = Value
        End Set
    End Property
    
    
    Private _estado As String
    Public Property estado() As String
        Get
            Return _estado
        End Get
        Set(ByVal Value As String)
            _estado = Value
        End Set
    End Property

    ''' <summary>
    ''' fecha_tarifa is per item, so items under one header can carry different dates; it is stored
    ''' as text without any parsing.
    ''' </summary>
    Private _fecha_tarifa As String
    Public Property fecha_tarifa() As String
        Get
            Return _fecha_tarifa
        End Get
        Set(ByVal Value As String)
            _fecha_tarifa = Value
        End Set
    End Property
    Private _tarifa As String
    Private _descuento As String
    ''' <summary>
    ''' Each item keeps its own descuento, interes, neto, subtotal, iva and total, and this class
    ''' never sums them into the header's amounts of the same names.
    ''' </summary>
    Public Property descuento() As String
        Get
            Return _descuento
        End Get
        Set(ByVal Value As String)
            _descuento = Value
        End Set
    End Property
    Private _interes As String
    Public Property interes() As String
        Get
            Return _interes
        End Get
        Set(ByVal Value As String)
            _interes = Value
        End Set
    End Property

    Private _neto As String
    Public Property neto() As String
        Get
            Return _neto
        End Get
        Set(ByVal Value As String)
            _neto = Value
        End Set
    End Property
    Private _subtotal As String
    Public Property subtotal() As String
        Get
            Return _subtotal
        End Get
        Set(ByVal Value As String)
            _subtotal = Value
        End Set
    End Property
    Private _iva As String
    Public Property iva() As String
        Get
            Return _iva
        End Get
        Set(ByVal Value As String)
            _iva = Value
        End Set
    End Property
    Private _total As String
    Public Property total() As String
        Get
            Return _total
        End Get
        Set(ByVal Value As String)
            _total = Value
        End Set
    End Property
    ''' <summary>
    ''' factura belongs to the item alone, since the header has no such property, so different items
    ''' can hold different values.
    ''' </summary>
    Private _factura As String
    Public Property factura() As String
        Get
            Return _factura
        End Get
        Set(ByVal Value As String)
            _factura = Value
        End Set
    End Property

End Class
