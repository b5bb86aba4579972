' Holds a payment intention in memory as two plain data classes, with no behaviour beyond property
' accessors. The header clIntencionPago carries ids, names, dates, a bank reference, amounts and
' comments. It links to its item lines through an array of clIntencionPagoMercancia, each
' describing vessel, port, goods and container data. Callers fill the properties in any order and
' attach the item array whenever they choose. Every numeric value passes through VB's String
' conversions on each get and set.
Option Explicit On
''' <summary>
''' Each property keeps its value as text in a String field; the numeric ones expose it as Integer, or the
''' amounts as Decimal, and VB converts on every get and set. The fields are private and only these setters write
''' them, so a numeric field holds either Nothing or the decimal text of its number, and every read converts back.
''' </summary>
Public Class clIntencionPago
    ''' <summary>
    ''' Assigning 42 stores "42" and reads back 42. Before any set the field is Nothing, which the
    ''' getter converts to 0, so an unset id and an id of 0 look the same to callers.
    ''' </summary>
    Private _nid As String
    Public Property nid() As Integer
        Get
            Return _nid
        End Get
        Set(ByVal Value As Integer)
            ' The implicit conversions between Integer and String in these accessors compile only
            ' because Option Strict is Off for this file.
            _nid = Value
        End Set
    End Property
    Private _niddocumento As String
    Public Property niddocumento() As Integer
        Get
            Return _niddocumento
        End Get
        Set(ByVal Value As Integer)
            _niddocumento = Value
        End Set
    End Property
    Private _tipopago As String
    Public Property tipopago() As Integer
        Get
            Return _tipopago
        End Get
        Set(ByVal Value As Integer)
            _tipopago = Value
        End Set
    End Property
    ''' <summary>
    ''' The Integer naviera and ag_aduanal sit beside the String nombre_naviera and
    ''' nombre_ag_aduanal, and setting one never changes the other, so a caller that changes an id
    ''' must update the matching name itself.
    ''' </summary>
    Private _naviera As String
    Public Property naviera() As Integer
        Get
            Return _naviera
        End Get
        Set(ByVal Value As Integer)
            _naviera = Value
        End Set
    End Property
    Private _ag_aduanal As String
    Public Property ag_aduanal() As Integer
        Get
            Return _ag_aduanal
        End Get
        Set(ByVal Value As Integer)
            _ag_aduanal = Value
        End Set
    End Property
    Private _nombre_naviera As String
    Public Property nombre_naviera() As String
        Get
            Return _nombre_naviera
        End Get
        Set(ByVal Value As String)
            _nombre_naviera = Value
        End Set
    End Property
    Private _nombre_ag_aduanal As String
    Public Property nombre_ag_aduanal() As String
        Get
            Return _nombre_ag_aduanal
        End Get
        Set(ByVal Value As String)
            _nombre_ag_aduanal = Value
        End Set
    End Property
    Private _nombre_cliente As String
    Public Property nombre_cliente() As String
        Get
            Return _nombre_cliente
        End Get
        Set(ByVal Value As String)
            _nombre_cliente = Value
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
    ''' <summary>
    ''' Dates are kept as plain String with no parsing or format check, so any text is returned
    ''' exactly as stored, and an unset date reads Nothing rather than a default date.
    ''' </summary>
    Private _fecha_calculo As String
    Public Property fecha_calculo() As String
        Get
            Return _fecha_calculo
        End Get
        Set(ByVal Value As String)
            _fecha_calculo = Value
        End Set
    End Property
    Private _fecha_vigencia As String
    Public Property fecha_vigencia() As String
        Get
            Return _fecha_vigencia
        End Get
        Set(ByVal Value As String)
            _fecha_vigencia = Value
        End Set
    End Property
    ''' <summary>
    ''' Because ref_bancaria is String, leading zeros and letters survive unchanged. Text such as
    ''' "007" assigned to one of the Integer properties would instead convert to 7.
    ''' </summary>
    Private _ref_bancaria As String
    Public Property ref_bancaria() As String
        Get
            Return _ref_bancaria
        End Get
        Set(ByVal Value As String)
            _ref_bancaria = Value
        End Set
    End Property
    ''' <summary>
    ''' Amounts are Decimal, so cents are kept: an assigned 116.5 reads back as 116.5.
    ''' </summary>
    Private _neto As String
    ''' <summary>
    ''' An unset amount reads 0D, the same as an explicit zero, so this property cannot tell a
    ''' caller whether neto was ever assigned.
    ''' </summary>
    Public Property neto() As Decimal
        Get
            Return _neto
        End Get
        Set(ByVal Value As Decimal)
            _neto = Value
        End Set
    End Property
    ''' <summary>
    ''' The amounts are stored independently: setting neto, descuento, interes, subtotal, iva or
    ''' total never recomputes another, so whoever fills them must supply values that agree with
    ''' each other.
    ''' </summary>
    Private _descuento As String
    Public Property descuento() As Decimal
        Get
            Return _descuento
        End Get
        Set(ByVal Value As Decimal)
            _descuento = Value
        End Set
    End Property
     Private _interes As String
    Public Property interes() As Decimal
        Get
            Return _interes
        End Get
        Set(ByVal Value As Decimal)
            _interes = Value
        End Set
    End Property
    Private _subtotal As String
    Public Property subtotal() As Decimal
        Get
            Return _subtotal
        End Get
        Set(ByVal Value As Decimal)
            _subtotal = Value
        End Set
    End Property
    Private _iva As String
    Public Property iva() As Decimal
        Get
            Return _iva
        End Get
        Set(ByVal Value As Decimal)
            _iva = Value
        End Set
    End Property
    Private _total As String
    Public Property total() As Decimal
        Get
            Return _total
        End Get
        Set(ByVal Value As Decimal)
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
    ''' The setter keeps the caller's array itself, not a copy, so later changes to its elements
    ''' show through this property. It is Nothing until set, so code that loops over it needs a
    ''' Nothing check first.
    ''' </summary>
    Private _IncidenciaPagoMercancias() As clIntencionPagoMercancia
    Public Property IncidenciaPagoMercancias() As clIntencionPagoMercancia()
        Get
            Return _IncidenciaPagoMercancias
        End Get
        Set(ByVal Value() As clIntencionPagoMercancia)
            _IncidenciaPagoMercancias = Value
        End Set
    End Property

    
End Class
''' <summary>
''' One item line, with the same text-behind-Integer storage as clIntencionPago for its numeric
''' properties: an unset numeric property reads 0, and any value set is kept as its decimal text.
''' </summary>
Public Class clIntencionPagoMercancia
    ''' <summary>
    ''' This id is stored like the header's nid, and nothing here ties it to the owning
    ''' clIntencionPago, so the caller sets it to match.
    ''' </summary>
    Private _nidincidenciapago As String
    Public Property nidincidenciapago() As Integer
        Get
            Return _nidincidenciapago
        End Get
        Set(ByVal Value As Integer)
            _nidincidenciapago = Value
        End Set
    End Property
    Private _nidptdamercancia As String
    Public Property nidptdamercancia() As Integer
        Get
            Return _nidptdamercancia
        End Get
        Set(ByVal Value As Integer)
            _nidptdamercancia = Value
        End Set
    End Property
    Private _vid As String
    Public Property vid() As Integer
        Get
            Return _vid
        End Get
        Set(ByVal Value As Integer)
            _vid = Value
        End Set
    End Property
    Private _vid_exportacion As String
    Public Property vid_exportacion() As Integer
        Get
            Return _vid_exportacion
        End Get
        Set(ByVal Value As Integer)
            _vid_exportacion = Value
        End Set
    End Property
    ''' <summary>
    ''' The Integer buque and the String desc_buque are separate fields, and keeping them consistent
    ''' is left to the caller, as with naviera and nombre_naviera in the header.
    ''' </summary>
    Private _buque As String
    Public Property buque() As Integer
        Get
            Return _buque
        End Get
        Set(ByVal Value As Integer)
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
    Public Property puerto() As Integer
        Get
            Return _puerto
        End Get
        Set(ByVal Value As Integer)
            _puerto = Value
        End Set
    End Property
    ''' <summary>
    ''' id_mcia is text, so any identifier form is kept as given. ptda_mcia and the other Integer
    ''' properties accept only whole numbers in Integer range, and assigning a larger Long throws
    ''' OverflowException in the implicit conversion.
    ''' </summary>
    Private _id_mcia As String
    Public Property id_mcia() As String
        Get
            Return _id_mcia
        End Get
        Set(ByVal Value As String)
            _id_mcia = Value
        End Set
    End Property
    Private _ptda_mcia As String
    Public Property ptda_mcia() As Integer
        Get
            Return _ptda_mcia
        End Get
        Set(ByVal Value As Integer)
            _ptda_mcia = Value
        End Set
    End Property
    Private _embalaje As String
    Public Property embalaje() As Integer
        Get
            Return _embalaje
        End Get
        Set(ByVal Value As Integer)
            _embalaje = Value
        End Set
    End Property
    Private _desc_mercancia As String
    Public Property desc_mercancia() As String
        Get
            Return _desc_mercancia
        End Get
        Set(ByVal Value As String)
            _desc_mercancia = Value
        End Set
    End Property
    ''' <summary>
    ''' A fractional value assigned here is rounded on the way in by VB's conversion to Integer,
    ''' which rounds halves to even: 2.5 becomes 2 and 3.5 becomes 4.
    ''' </summary>
    Private _cantidad As String
    Public Property cantidad() As Integer
        Get
            Return _cantidad
        End Get
        Set(ByVal Value As Integer)
            _cantidad = Value
        End Set
    End Property
    Private _peso As String
    ''' <summary>
    ''' Weight is Decimal, like the amounts, so a fractional value is kept: 980.5 reads back as 980.5.
    ''' </summary>
    Public Property peso() As Decimal
        Get
            Return _peso
        End Get
        Set(ByVal Value As Decimal)
            _peso = Value
        End Set
    End Property
    Private _ptda_cont As String
    Public Property ptda_cont() As Integer
        Get
            Return _ptda_cont
        End Get
        Set(ByVal Value As Integer)
            _ptda_cont = Value
        End Set
    End Property
    ''' <summary>
    ''' num_cont, sello and estado pass text through unchanged, including Nothing when never set.
    ''' </summary>
    Private _num_cont As String
    Public Property num_cont() As String
        Get
            Return _num_cont
        End Get
        Set(ByVal Value As String)
            _num_cont = Value
        End Set
    End Property
    Private _sello As String
    Public Property sello() As String
        Get
            Return _sello
        End Get
        Set(ByVal Value As String)
            _sello = Value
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
    Private _capacidad As String
    Public Property capacidad() As Integer
        Get
            Return _capacidad
        End Get
        Set(ByVal Value As Integer)
            _capacidad = Value
        End Set
    End Property
End Class
