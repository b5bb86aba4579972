''' <summary>
''' Holds one clSolMultiple record in memory as a header of string properties plus six child arrays
''' whose element types are the five classes later in this file. The parent reaches its rows only
''' through the Mercancias, Contenedores, Vehiculos, VehiculosDuplicados, MovAlmacenes and
''' Rectificaciones arrays. Each row carries a NidPadre string, which is text, not an object
''' reference. No member validates, converts or derives anything: each property reads or writes its
''' backing field, so callers may fill the object in any order and must parse numbers and dates
''' themselves.
''' </summary>
Public Class clSolMultiple

    ''' <summary>
    ''' Key of this record, held as text. Child rows hold their own NidPadre value, but nothing in
    ''' these classes copies or compares the two. Whether a row's NidPadre matches this Nid depends
    ''' entirely on whoever fills the objects.
    ''' </summary>
    Private _nid As String
    Private _niddocumento As String
    ''' <summary>
    ''' Tipo_Maniobra and Estado are free strings with no list of allowed values in this class, so
    ''' any comparison against known codes happens in the calling code.
    ''' </summary>
    Private _tipo_maniobra As String
    Private _estado As String
    Private _articulo As String
    ''' <summary>
    ''' Every date here is a String, including the entry, rectification, programming and update
    ''' dates, so no format is enforced. Ordering two of them as strings compares characters, not
    ''' time: "9" sorts after "10" because '9' is greater than '1'.
    ''' </summary>
    Private _fecha_solicitud As String
    Private _folio_entrada As String
    Private _fecha_entrada As String
    ''' <summary>
    ''' Code and display name are separate fields, as they are for the Puerto_Descarga, Buque and
    ''' IdRecinto pairs. Setting the code never updates the name, so a changed code keeps its old
    ''' name until Nombre_ is set too.
    ''' </summary>
    Private _puerto_destino As String
    Private _nombre_puerto_destino As String
    Private _puerto_descarga As String
    Private _nombre_puerto_descarga As String
    Private _buque As String
    Private _nombre_buque As String
    Private _patente As String
    ''' <summary>
    ''' Rectificado is an independent string. Nothing keeps it consistent with whether the
    ''' Rectificaciones array is set or how many rows it holds.
    ''' </summary>
    Private _rectificado As String
    ''' <summary>
    ''' The backing field is declared here, but the Fecha_actualizacion property appears near the
    ''' end of the class. Field and property order have no effect on behavior.
    ''' </summary>
    Private _fecha_actualizacion As String
    Private _fecha_rectificacion As String
    Private _folio_programacion As String
    Private _fecha_programacion As String
    Private _pedimento As String
    Private _regimen As String
    Private _feta As String
    Private _booking As String
    Private _vid As String
    Private _id_mcia As String
    Private _registro As String
    Private _cliente As String
    Private _rfc As String
    Private _direccion As String
    Private _ciudad As String
    Private _cp As String
    ''' <summary>
    ''' The carrier, driver, plates, economic number and licence are single values on the header,
    ''' separate from any per-row data in the Vehiculos arrays.
    ''' </summary>
    Private _linea_trans As String
    Private _chofer As String
    Private _placas As String
    Private _no_economico As String
    Private _no_licencia As String
    Private _idrecinto_desde As String
    Private _nombre_idrecinto_desde As String
    Private _idrecinto_hasta As String
    Private _nombre_idrecinto_hasta As String
    ''' <summary>
    ''' Five independent change flags stored as text. Assigning Mercancias, Contenedores, Vehiculos,
    ''' MovAlmacenes or Rectificaciones does not touch them, so a flag changes only when a caller
    ''' sets it explicitly.
    ''' </summary>
    Private _modifico_carga As String
    Private _modifico_contenedores As String
    Private _modifico_vehiculos As String
    Private _modifico_movimientos As String
    Private _modifico_rectificaciones As String
    ''' <summary>
    ''' Typed Object although its property exposes String. The setter stores a String here and the
    ''' getter converts it back with CStr, so text written through Existe_Deposito reads back
    ''' unchanged.
    ''' </summary>
    Private _existe_deposito As Object
    Private _existe_liberacion As String
    ''' <summary>
    ''' Deposited and released quantities and weights are text. Any arithmetic needs both parsed
    ''' first: "10" and "4" become 10 and 4, and their difference is 6. A blank or non-numeric value
    ''' fails where the caller parses it, not in this class.
    ''' </summary>
    Private _cantidad_depositada As String
    Private _cantidad_liberada As String
    Private _peso_depositado As String
    Private _peso_liberado As String
    Private _conso_desconso As String
    ''' <summary>
    ''' DC_emp_aduanal and Emp_aduanal are two unrelated fields, and setting one never fills the
    ''' other.
    ''' </summary>
    Private _dc_emp_aduanal As String
    Private _emp_aduanal As String
    Private _rfc_responsable As String
    Private _nombre_responsable As String
    Private _representante As String

    ''' <summary>
    ''' Child collections are plain fixed-size arrays. Until assigned they are Nothing, not empty,
    ''' so callers must test for Nothing before using Length or For Each. Adding a row means
    ''' building a new array or using ReDim Preserve.
    ''' </summary>
    Private _mercancias() As clSolMultipleCarga
    Private _contenedores() As clSolMultipleContenedor
    Private _vehiculos() As clSolMultipleVehiculo
    ''' <summary>
    ''' Same element type as _vehiculos but a separate field. Nothing here moves, copies or compares
    ''' rows between the two arrays, and nothing detects duplicates; this array holds whatever a
    ''' caller assigns.
    ''' </summary>
    Private _vehiculos_duplicados() As clSolMultipleVehiculo
    Private _movalmacenes() As clSolMultipleAlmacen
    Private _rectificaciones() As clSolMultipleRectificacion
    ''' <summary>
    ''' Each property from here on is a direct pass-through to its backing field, with no trimming,
    ''' validation or change notification, so an assigned Nothing or empty string is stored as
    ''' given.
    ''' </summary>
    Public Property Nid() As String
        Get
            Return _nid
        End Get
        Set(ByVal value As String)
            _nid = value
        End Set
    End Property

    Public Property Niddocumento() As String
        Get
            Return _niddocumento
        End Get
        Set(ByVal value As String)
            _niddocumento = value
        End Set
    End Property


    Public Property Tipo_Maniobra() As String
        Get
            Return _tipo_maniobra
        End Get
        Set(ByVal value As String)

            _tipo_maniobra = value
        End Set
    End Property

    Public Property Estado() As String
        Get
            Return _estado
        End Get
        Set(ByVal value As String)
            _estado = value
        End Set
    End Property

    Public Property Articulo() As String
        Get
            Return _articulo
        End Get
        Set(ByVal value As String)
            _articulo = value
        End Set
    End Property

    Public Property Fecha_Solicitud() As String
        Get
            Return _fecha_solicitud
        End Get
        Set(ByVal value As String)
            _fecha_solicitud = value
        End Set
    End Property

    Public Property Folio_Entrada() As String
        Get
            Return _folio_entrada
        End Get
        Set(ByVal value As String)
            _folio_entrada = value
        End Set
    End Property

    Public Property Fecha_Entrada() As String
        Get
            Return _fecha_entrada
        End Get
        Set(ByVal value As String)
            _fecha_entrada = value
        End Set
    End Property

    Public Property Puerto_Destino() As String
        Get
            Return _puerto_destino
        End Get
        Set(ByVal value As String)
            _puerto_destino = value
        End Set
    End Property

    Public Property Nombre_Puerto_Destino() As String
        Get
            Return _nombre_puerto_destino
        End Get
        Set(ByVal value As String)
            _nombre_puerto_destino = value
        End Set
    End Property


    Public Property Puerto_Descarga() As String
        Get
            Return _puerto_descarga
        End Get
        Set(ByVal value As String)
            _puerto_descarga = value
        End Set
    End Property


    Public Property Nombre_Puerto_Descarga() As String
        Get
            Return _nombre_puerto_descarga
        End Get
        Set(ByVal value As String)
            _nombre_puerto_descarga = value
        End Set
    End Property

    Public Property Buque() As String
        Get
            Return _buque
        End Get
        Set(ByVal value As String)
            _buque = value
        End Set
    End Property

    Public Property Nombre_Buque() As String
        Get
            Return _nombre_buque
        End Get
        Set(ByVal value As String)
            _nombre_buque = value
        End Set
    End Property

    Public Property Patente() As String
        Get
            Return _patente
        End Get
        Set(ByVal value As String)
            _patente = value
        End Set
    End Property

    Public Property Rectificado() As String
        Get
            Return _rectificado
        End Get
        Set(ByVal value As String)
            _rectificado = value
        End Set
    End Property


    Public Property Fecha_Rectificacion() As String
        Get
            Return _fecha_rectificacion
        End Get
        Set(ByVal value As String)
            _fecha_rectificacion = value
        End Set
    End Property

    Public Property Folio_Programacion() As String
        Get
            Return _folio_programacion
        End Get
        Set(ByVal value As String)
            _folio_programacion = value
        End Set
    End Property

    Public Property Fecha_Programacion() As String
        Get
            Return _fecha_programacion
        End Get
        Set(ByVal value As String)
            _fecha_programacion = value
        End Set
    End Property

    Public Property Pedimento() As String
        Get
            Return _pedimento
        End Get
        Set(ByVal value As String)
            _pedimento = value
        End Set
    End Property

    Public Property Regimen() As String
        Get
            Return _regimen
        End Get
        Set(ByVal value As String)
            _regimen = value
        End Set
    End Property

    ''' <summary>
    ''' FEta is another date held as a string, with the same ordering caveat as the other date
    ''' fields.
    ''' </summary>
    Public Property FEta() As String
        Get
            Return _feta
        End Get
        Set(ByVal value As String)
            _feta = value
        End Set
    End Property

    Public Property Booking() As String
        Get
            Return _booking
        End Get
        Set(ByVal value As String)
            _booking = value
        End Set
    End Property

    Public Property Vid() As String
        Get
            Return _vid
        End Get
        Set(ByVal value As String)
            _vid = value
        End Set
    End Property

    Public Property Id_mcia() As String
        Get
            Return _id_mcia
        End Get
        Set(ByVal value As String)
            _id_mcia = value
        End Set
    End Property
    ''' <summary>
    ''' Registro, Cliente, Rfc, Direccion, Ciudad and Cp are separate strings with no checks of
    ''' length or format. An Rfc of any length is accepted.
    ''' </summary>
    Public Property Registro() As String
        Get
            Return _registro
        End Get
        Set(ByVal value As String)
            _registro = value
        End Set
    End Property

    Public Property Cliente() As String
        Get
            Return _cliente
        End Get
        Set(ByVal value As String)
            _cliente = value
        End Set
    End Property


    Public Property Rfc() As String
        Get
            Return _rfc
        End Get
        Set(ByVal value As String)
            _rfc = value
        End Set
    End Property

    Public Property Direccion() As String
        Get
            Return _direccion
        End Get
        Set(ByVal value As String)
            _direccion = value
        End Set
    End Property

    Public Property Ciudad() As String
        Get
            Return _ciudad
        End Get
        Set(ByVal value As String)
            _ciudad = value
        End Set
    End Property
    Public Property Cp() As String
        Get
            Return _cp
        End Get
        Set(ByVal value As String)
            _cp = value
        End Set
    End Property

    Public Property Linea_Trans() As String
        Get
            Return _linea_trans
        End Get
        Set(ByVal value As String)
            _linea_trans = value
        End Set
    End Property

    Public Property Chofer() As String
        Get
            Return _chofer
        End Get
        Set(ByVal value As String)
            _chofer = value
        End Set
    End Property

    Public Property Placas() As String
        Get
            Return _placas
        End Get
        Set(ByVal value As String)
            _placas = value
        End Set
    End Property

    Public Property No_Economico() As String
        Get
            Return _no_economico
        End Get
        Set(ByVal value As String)
            _no_economico = value
        End Set
    End Property

    Public Property No_Licencia() As String
        Get
            Return _no_licencia
        End Get
        Set(ByVal value As String)
            _no_licencia = value
        End Set
    End Property

    ''' <summary>
    ''' The origin and destination IdRecinto values have no rule that they differ. Equal codes are
    ''' stored just as given.
    ''' </summary>
    Public Property IdRecinto_Desde() As String
        Get
            Return _idrecinto_desde
        End Get
        Set(ByVal value As String)
            _idrecinto_desde = value
        End Set
    End Property

    Public Property Nombre_IdRecinto_Desde() As String
        Get
            Return _nombre_idrecinto_desde
        End Get
        Set(ByVal value As String)
            _nombre_idrecinto_desde = value
        End Set
    End Property

    Public Property IdRecinto_Hasta() As String
        Get
            Return _idrecinto_hasta
        End Get
        Set(ByVal value As String)
            _idrecinto_hasta = value
        End Set
    End Property

    Public Property Nombre_IdRecinto_Hasta() As String
        Get
            Return _nombre_idrecinto_hasta
        End Get
        Set(ByVal value As String)
            _nombre_idrecinto_hasta = value
        End Set
    End Property

    Public Property Modifico_carga() As String
        Get
            Return _modifico_carga
        End Get
        Set(ByVal value As String)
            _modifico_carga = value
        End Set
    End Property

    Public Property Modifico_contenedores() As String
        Get
            Return _modifico_contenedores
        End Get
        Set(ByVal value As String)
            _modifico_contenedores = value
        End Set
    End Property

    Public Property Modifico_vehiculos() As String
        Get
            Return _modifico_vehiculos
        End Get
        Set(ByVal value As String)
            _modifico_vehiculos = value
        End Set
    End Property
    Public Property Modifico_movimientos() As String
        Get
            Return _modifico_movimientos
        End Get
        Set(ByVal value As String)
            _modifico_movimientos = value
        End Set
    End Property
    Public Property Modifico_rectificaciones() As String
        Get
            Return _modifico_rectificaciones
        End Get
        Set(ByVal value As String)
            _modifico_rectificaciones = value
        End Set
    End Property

    ''' <summary>
    ''' Existe_Deposito is the only property whose type differs from its field. Its getter is also
    ''' the only one here that converts a value.
    ''' </summary>
    Public Property Existe_Deposito() As String
        Get
            ' CStr applies Visual Basic conversion rules to whatever the Object field holds.
            ' Because the field is written only by the setter below, which takes a String, the
            ' result equals the last value set.
            Return CStr(_existe_deposito)
        End Get
        Set(ByVal value As String)
            _existe_deposito = value
        End Set
    End Property

    Public Property Existe_Liberacion() As String
        Get
            Return _existe_liberacion
        End Get
        Set(ByVal value As String)
            _existe_liberacion = value
        End Set
    End Property
    ''' <summary>
    ''' The depositado and liberado figures come in two pairs, quantity and weight, and nothing
    ''' relates one pair to the other.
    ''' </summary>
    Public Property Cantidad_Depositada() As String
        Get
            Return _cantidad_depositada
        End Get
        Set(ByVal value As String)
            _cantidad_depositada = value
        End Set
    End Property

    Public Property Cantidad_Liberada() As String
        Get
            Return _cantidad_liberada
        End Get
        Set(ByVal value As String)
            _cantidad_liberada = value
        End Set
    End Property
    Public Property Peso_Depositado() As String
        Get
            Return _peso_depositado
        End Get
        Set(ByVal value As String)
            _peso_depositado = value
        End Set
    End Property

    Public Property Peso_Liberado() As String
        Get
            Return _peso_liberado
        End Get
        Set(ByVal value As String)
            _peso_liberado = value
        End Set
    End Property
    Public Property Conso_desconso() As String
        Get
            Return _conso_desconso
        End Get
        Set(ByVal value As String)
            _conso_desconso = value
        End Set
    End Property

    Public Property DC_emp_aduanal() As String
        Get
            Return _dc_emp_aduanal
        End Get
        Set(ByVal value As String)
            _dc_emp_aduanal = value
        End Set
    End Property

    Public Property Emp_aduanal() As String
        Get
            Return _emp_aduanal
        End Get
        Set(ByVal value As String)
            _emp_aduanal = value
        End Set
    End Property
    ''' <summary>
    ''' This property reads _fecha_actualizacion, which is declared with the other dates at the top.
    ''' The position in the class does not matter to callers.
    ''' </summary>
    Public Property Fecha_actualizacion() As String
        Get
            Return _fecha_actualizacion
        End Get
        Set(ByVal value As String)
            _fecha_actualizacion = value
        End Set
    End Property
    ''' <summary>
    ''' Rfc_Responsable and Nombre_Responsable form an independent pair, like the code/name pairs
    ''' above; neither is derived from the other.
    ''' </summary>
    Public Property Rfc_Responsable() As String
        Get
            Return _rfc_responsable
        End Get
        Set(ByVal value As String)
            _rfc_responsable = value
        End Set
    End Property
    Public Property Nombre_Responsable() As String
        Get
            Return _nombre_responsable
        End Get
        Set(ByVal value As String)
            _nombre_responsable = value
        End Set
    End Property
    
    Public Property Representante() As String
        Get
            Return _representante
        End Get
        Set(ByVal value As String)
            _representante = value
        End Set
    End Property

    ''' <summary>
    ''' The getter returns the stored array itself, not a copy, so changing an element through it
    ''' changes this object's data. The setter likewise keeps the caller's array, so that caller's
    ''' later edits to it show up here too.
    ''' </summary>
    Public Property Mercancias() As clSolMultipleCarga()
        Get
            Return _mercancias
        End Get
        Set(ByVal value As clSolMultipleCarga())
            _mercancias = value
        End Set
    End Property

    Public Property Contenedores() As clSolMultipleContenedor()
        Get
            Return _contenedores
        End Get
        Set(ByVal value As clSolMultipleContenedor())
            _contenedores = value
        End Set
    End Property

    ''' <summary>
    ''' Vehiculos and VehiculosDuplicados are read and written separately. Assigning one leaves the
    ''' other as it was.
    ''' </summary>
    Public Property Vehiculos() As clSolMultipleVehiculo()
        Get
            Return _vehiculos
        End Get
        Set(ByVal value As clSolMultipleVehiculo())
            _vehiculos = value
        End Set
    End Property

    Public Property VehiculosDuplicados() As clSolMultipleVehiculo()
        Get
            Return _vehiculos_duplicados
        End Get
        Set(ByVal value As clSolMultipleVehiculo())
            _vehiculos_duplicados = value
        End Set
    End Property

    Public Property MovAlmacenes() As clSolMultipleAlmacen()
        Get
            Return _movalmacenes
        End Get
        Set(ByVal value As clSolMultipleAlmacen())
            _movalmacenes = value
        End Set
    End Property

    ''' <summary>
    ''' Rectificaciones follows the same reference semantics as the other array properties. Unset,
    ''' it returns Nothing.
    ''' </summary>
    Public Property Rectificaciones() As clSolMultipleRectificacion()
        Get
            Return _rectificaciones
        End Get
        Set(ByVal value As clSolMultipleRectificacion())
            _rectificaciones = value
        End Set
    End Property

End Class

''' <summary>
''' One warehouse-movement row for a clSolMultiple. It holds the movement's type, number and concept
''' key, its quantity and weight as text, and the Almacen, Area, Muelle and Maniobrista values, each
''' as a code plus a Nombre_ display field. NidPadre links it back by text to the parent's key, and
''' Procesado is a plain string with no behavior attached.
''' </summary>
Public Class clSolMultipleAlmacen
    Private _nidsolmultiple As String
    ''' <summary>
    ''' This class stores Ptda in _ptda_alm. Each child class uses its own field name behind an
    ''' identically named Ptda property.
    ''' </summary>
    Private _ptda_alm As String
    Private _cve_concepto As String
    Private _tipo_mov As String
    Private _numero_mov As String
    ''' <summary>
    ''' Cantidad and Peso are text here as in the parent. Summing rows, for example "3" plus "2"
    ''' giving 5, needs each value parsed first.
    ''' </summary>
    Private _cantidad As String
    Private _peso As String
    Private _almacen As String
    Private _nombre_almacen As String
    ''' <summary>
    ''' Area and Nombre_Area are unlinked. Setting one leaves the other unchanged, as with Almacen,
    ''' Muelle and Maniobrista.
    ''' </summary>
    Private _area As String
    Private _nombre_area As String
    Private _maniobrista As String
    Private _nombre_maniobrista As String
    Private _muelle As String
    Private _nombre_muelle As String
    ''' <summary>
    ''' Procesado is free text that nothing in this class sets or reads, so its value is only what a
    ''' caller assigned.
    ''' </summary>
    Private _procesado As String


    ''' <summary>
    ''' The five child classes share no base type or interface. Their matching NidPadre and Ptda
    ''' names are a naming convention, not something the compiler checks, so code that handles rows
    ''' generically must name each type.
    ''' </summary>
    Public Property NidPadre() As String
        Get
            Return _nidsolmultiple
        End Get
        Set(ByVal value As String)
            _nidsolmultiple = value
        End Set
    End Property

    Public Property Ptda() As String
        Get
            Return _ptda_alm
        End Get
        Set(ByVal value As String)
            _ptda_alm = value
        End Set
    End Property
    Public Property Cantidad() As String
        Get
            Return _cantidad
        End Get
        Set(ByVal value As String)
            _cantidad = value
        End Set
    End Property
    Public Property Peso() As String
        Get
            Return _peso
        End Get
        Set(ByVal value As String)
            _peso = value
        End Set
    End Property

    Public Property Almacen() As String
        Get
            Return _almacen
        End Get
        Set(ByVal value As String)
            _almacen = value
        End Set
    End Property

    Public Property Nombre_Almacen() As String
        Get
            Return _nombre_almacen
        End Get
        Set(ByVal value As String)
            _nombre_almacen = value
        End Set
    End Property
    Public Property Area() As String
        Get
            Return _area
        End Get
        Set(ByVal value As String)
            _area = value
        End Set
    End Property

    Public Property Nombre_Area() As String
        Get
            Return _nombre_area
        End Get
        Set(ByVal value As String)
            _nombre_area = value
        End Set
    End Property

    Public Property Muelle() As String
        Get
            Return _muelle
        End Get
        Set(ByVal value As String)
            _muelle = value
        End Set
    End Property
    Public Property Nombre_Muelle() As String
        Get
            Return _nombre_muelle
        End Get
        Set(ByVal value As String)
            _nombre_muelle = value
        End Set
    End Property
    Public Property Maniobrista() As String
        Get
            Return _maniobrista
        End Get
        Set(ByVal value As String)
            _maniobrista = value
        End Set
    End Property

    Public Property Nombre_Maniobrista() As String
        Get
            Return _nombre_maniobrista
        End Get
        Set(ByVal value As String)
            _nombre_maniobrista = value
        End Set
    End Property
    ''' <summary>
    ''' Tipo_Mov, Cve_Concepto and Numero_Mov are separate strings. Numero_Mov is not generated or
    ''' kept unique here, so two rows can carry the same number.
    ''' </summary>
    Public Property Tipo_Mov() As String
        Get
            Return _tipo_mov
        End Get
        Set(ByVal value As String)
            _tipo_mov = value
        End Set
    End Property
    Public Property Cve_Concepto() As String
        Get
            Return _cve_concepto
        End Get
        Set(ByVal value As String)
            _cve_concepto = value
        End Set
    End Property
    Public Property Numero_Mov() As String
        Get
            Return _numero_mov
        End Get
        Set(ByVal value As String)
            _numero_mov = value
        End Set
    End Property
    Public Property Procesado() As String
        Get
            Return _procesado
        End Get
        Set(ByVal value As String)
            _procesado = value
        End Set
    End Property
End Class

''' <summary>
''' One goods line for a clSolMultiple. It holds packaging, marks, description, quantity and weight,
''' plus Imo, Voluminoso and Un markers and a FolioDeposito, all as strings linked to the parent
''' only through NidPadre.
''' </summary>
Public Class clSolMultipleCarga
    Private _nidsolmultiple As String
    ''' <summary>
    ''' Ptda is stored in _ptda_mcia in this class. Ordering rows by it compares text, so "10" sorts
    ''' before "2".
    ''' </summary>
    Private _ptda_mcia As String
    Private _embalaje As String
    Private _marcas As String
    Private _desc_mercancia As String
    Private _cantidad As String
    Private _peso As String
    ''' <summary>
    ''' Imo, Voluminoso and Un are strings rather than Boolean flags. Whether a line counts as
    ''' marked depends on the text convention callers use, and this class accepts any value.
    ''' </summary>
    Private _imo As String
    Private _voluminoso As String
    Private _un As String
    Private _folio_deposito As String

    Public Property NidPadre() As String
        Get
            Return _nidsolmultiple
        End Get
        Set(ByVal value As String)
            _nidsolmultiple = value
        End Set
    End Property

    Public Property Ptda() As String
        Get
            Return _ptda_mcia
        End Get
        Set(ByVal value As String)
            _ptda_mcia = value
        End Set
    End Property

    Public Property Embalaje() As String
        Get
            Return _embalaje
        End Get
        Set(ByVal value As String)
            _embalaje = value
        End Set
    End Property

    Public Property Marcas() As String
        Get
            Return _marcas
        End Get
        Set(ByVal value As String)
            _marcas = value
        End Set
    End Property
    Public Property DescMercancia() As String
        Get
            Return _desc_mercancia
        End Get
        Set(ByVal value As String)
            _desc_mercancia = value
        End Set
    End Property
    ''' <summary>
    ''' Cantidad and Peso are text with no unit recorded alongside them, so the unit is whatever the
    ''' caller's convention is.
    ''' </summary>
    Public Property Cantidad() As String
        Get
            Return _cantidad
        End Get
        Set(ByVal value As String)
            _cantidad = value
        End Set
    End Property
    Public Property Peso() As String
        Get
            Return _peso
        End Get
        Set(ByVal value As String)
            _peso = value
        End Set
    End Property
    Public Property Imo() As String
        Get
            Return _imo
        End Get
        Set(ByVal value As String)
            _imo = value
        End Set
    End Property

    Public Property Voluminoso() As String
        Get
            Return _voluminoso
        End Get
        Set(ByVal value As String)
            _voluminoso = value
        End Set
    End Property
    Public Property Un() As String
        Get
            Return _un
        End Get
        Set(ByVal value As String)
            _un = value
        End Set
    End Property
    ''' <summary>
    ''' Here FolioDeposito is backed by _folio_deposito. The vehicle class has a property with the
    ''' same name but a different backing field.
    ''' </summary>
    Public Property FolioDeposito() As String
        Get
            Return _folio_deposito
        End Get
        Set(ByVal value As String)
            _folio_deposito = value
        End Set
    End Property

End Class

''' <summary>
''' One container row for a clSolMultiple. It holds the container number, Trafico, seal, Tara,
''' Capacidad, Estado, TipoM3 and Peso as strings, and NidPadre as the text link to the parent
''' record.
''' </summary>
Public Class clSolMultipleContenedor
    Private _nidsolmultiple As String
    ''' <summary>
    ''' Ptda is stored in _ptda_cont. Nothing here keeps it unique across the parent's Contenedores
    ''' array.
    ''' </summary>
    Private _ptda_cont As String
    ''' <summary>
    ''' NumCont is kept exactly as given, with no check of length or format and no normalisation of
    ''' case or spaces, so "abcu 1" and "ABCU1" are different values.
    ''' </summary>
    Private _num_cont As String
    Private _trafico As String
    Private _sello As String
    ''' <summary>
    ''' Tara, Capacidad and Peso are all text. Combining them, for example 2200 + 22800 = 25000,
    ''' needs each one parsed, and no field stores the result.
    ''' </summary>
    Private _tara As String
    Private _capacidad As String
    ''' <summary>
    ''' A container's Estado is its own field, independent of the parent's Estado. Setting one never
    ''' changes the other.
    ''' </summary>
    Private _estado As String
    Private _tipo_contm3 As String
    Private _peso As String

    Public Property NidPadre() As String
        Get
            Return _nidsolmultiple
        End Get
        Set(ByVal value As String)
            _nidsolmultiple = value
        End Set
    End Property

    Public Property Ptda() As String
        Get
            Return _ptda_cont
        End Get
        Set(ByVal value As String)
            _ptda_cont = value
        End Set
    End Property
    Public Property NumCont() As String
        Get
            Return _num_cont
        End Get
        Set(ByVal value As String)
            _num_cont = value
        End Set
    End Property
    Public Property Trafico() As String
        Get
            Return _trafico
        End Get
        Set(ByVal value As String)
            _trafico = value
        End Set
    End Property

    Public Property Sello() As String
        Get
            Return _sello
        End Get
        Set(ByVal value As String)
            _sello = value
        End Set
    End Property

    Public Property Tara() As String
        Get
            Return _tara
        End Get
        Set(ByVal value As String)
            _tara = value
        End Set
    End Property

    Public Property Capacidad() As String
        Get
            Return _capacidad
        End Get
        Set(ByVal value As String)
            _capacidad = value
        End Set
    End Property

    Public Property Estado() As String
        Get
            Return _estado
        End Get
        Set(ByVal value As String)
            _estado = value
        End Set
    End Property
    ''' <summary>
    ''' TipoM3 reads and writes _tipo_contm3. The property name and field name differ, but they hold
    ''' the same value.
    ''' </summary>
    Public Property TipoM3() As String
        Get
            Return _tipo_contm3
        End Get
        Set(ByVal value As String)
            _tipo_contm3 = value
        End Set
    End Property

    Public Property Peso() As String
        Get
            Return _peso
        End Get
        Set(ByVal value As String)
            _peso = value
        End Set
    End Property

End Class
    
''' <summary>
''' One rectification entry for a clSolMultiple. It holds a Ptda value, a date, observations and
''' Info_original, all as strings. Because Info_original is a single string, any structured earlier
''' values have to be packed into it and read back out by the callers.
''' </summary>
Public Class clSolMultipleRectificacion
    Private _nidsolmultiple As String
    Private _ptda_rec As String
    ''' <summary>
    ''' Fecha_rec is text like every other date in this file, and no ordering between entries is
    ''' kept.
    ''' </summary>
    Private _fecha_rec As String
    Private _observaciones As String
    ''' <summary>
    ''' Info_original is one unbounded string with no length limit or format imposed by this class.
    ''' </summary>
    Private _info_original As String

    Public Property NidPadre() As String
        Get
            Return _nidsolmultiple
        End Get
        Set(ByVal value As String)
            _nidsolmultiple = value
        End Set
    End Property

    Public Property Ptda() As String
        Get
            Return _ptda_rec
        End Get
        Set(ByVal value As String)
            _ptda_rec = value
        End Set
    End Property
    Public Property Fecha_rec() As String
        Get
            Return _fecha_rec
        End Get
        Set(ByVal value As String)
            _fecha_rec = value
        End Set
    End Property
    Public Property Observaciones() As String
        Get
            Return _observaciones
        End Get
        Set(ByVal value As String)
            _observaciones = value
        End Set
    End Property
    Public Property Info_original() As String
        Get
            Return _info_original
        End Get
        Set(ByVal value As String)
            _info_original = value
        End Set
    End Property

End Class

''' <summary>
''' One vehicle row for a clSolMultiple. It holds Vin, Marca, Modelo, Peso, a folio and its own
''' Buque as strings, linked to the parent by NidPadre. Rows of this class fill both the Vehiculos
''' and VehiculosDuplicados arrays.
''' </summary>
Public Class clSolMultipleVehiculo
    Private _nidsolmultiple As String
    Private _ptda_veh As String
    ''' <summary>
    ''' Vin is stored without any check of length or characters. Two rows with the same Vin are not
    ''' detected here.
    ''' </summary>
    Private _vin As String
    Private _marca As String
    Private _modelo As String
    Private _peso As String
    ''' <summary>
    ''' The field is named _folio_entrada but is exposed only as FolioDeposito. This class has no
    ''' Folio_Entrada property, unlike the parent, where Folio_Entrada has its own field.
    ''' </summary>
    Private _folio_entrada As String
    ''' <summary>
    ''' A vehicle's Buque is separate from the parent's Buque, so the two can hold different values
    ''' and nothing reconciles them.
    ''' </summary>
    Private _buque As String
    Public Property NidPadre() As String
        Get
            Return _nidsolmultiple
        End Get
        Set(ByVal value As String)
            _nidsolmultiple = value
        End Set
    End Property

    Public Property Ptda() As String
        Get
            Return _ptda_veh
        End Get
        Set(ByVal value As String)
            _ptda_veh = value
        End Set
    End Property
    Public Property Vin() As String
        Get
            Return _vin
        End Get
        Set(ByVal value As String)
            _vin = value
        End Set
    End Property
    Public Property Marca() As String
        Get
            Return _marca
        End Get
        Set(ByVal value As String)
            _marca = value
        End Set
    End Property
    Public Property Modelo() As String
        Get
            Return _modelo
        End Get
        Set(ByVal value As String)
            _modelo = value
        End Set
    End Property
    Public Property Peso() As String
        Get
            Return _peso
        End Get
        Set(ByVal value As String)
            _peso = value
        End Set
    End Property
    ''' <summary>
    ''' Reading or writing FolioDeposito here touches _folio_entrada. Code that maps columns by
    ''' field name will find the value under _folio_entrada, not under a deposit-folio field.
    ''' </summary>
    Public Property FolioDeposito() As String
        Get
            Return _folio_entrada
        End Get
        Set(ByVal value As String)
            _folio_entrada = value
        End Set
    End Property

    Public Property Buque() As String
        Get
            Return _buque
        End Get
        Set(ByVal value As String)
            _buque = value
        End Set
    End Property

End Class
