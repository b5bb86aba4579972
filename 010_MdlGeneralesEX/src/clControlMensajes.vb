''' <summary>
''' Holds one shared set of fixed codes, labels and user-facing messages, so that other code
''' compares against and displays named values instead of repeating string literals. Every field
''' starts unset, and the getters return Nothing until values are assigned. ActualizaControlMensajes
''' fills every value in one place, but it does so on a new instance that it returns. Callers
''' therefore have to keep and read the returned object. The three role properties are exposed as
''' String over Decimal storage, so each read and write goes through an implicit conversion.
''' </summary>
Public Class clControlMensajes

    ''' <summary>
    ''' Backing field for Errordefuncion. It is one of three result codes, together with the two
    ''' Respuesta fields below. The factory gives them the distinct values "X", "1" and "0", so a
    ''' single returned string can tell a failure, a success and a negative answer apart.
    ''' </summary>
    Private _ErrordeFuncion As String
    Private _RespuestaCorrecta As String
    Private _RespuestaInCorrecta As String
    ''' <summary>
    ''' These three fields hold document type codes. The factory sets them to "3", "4" and "5", so
    ''' they can be compared as text against codes read from elsewhere.
    ''' </summary>
    Private _DocumentoAvisoArribo As String
    Private _DocumentoSAMM3 As String
    Private _DocumentoModProgramacion As String
    Private _SolicitudMultipleDepositado As String
    Private _SolicitudMultipleNoDepositado As String
    ''' <summary>
    ''' The Widget fields hold short tag strings, one per dashboard element. Each value the factory
    ''' assigns is different from the others, so a tag identifies exactly one widget.
    ''' </summary>
    Private _WidgetSolMultNoDepositadas As String
    Private _WidgetSolMultDepositadas As String
    Private _WidgetBuquesProgramados As String
    Private _WidgetBuquesFondeados As String
    Private _WidgetDocumentoAvisoArribo As String
    Private _WidgetDocumentoSAMM3 As String
    Private _WidgetGraficaTramiresPorYear As String
    Private _WidgetDocumentoModProg As String
    ''' <summary>
    ''' The BarraControl fields hold the uppercase action names of a control bar. These names are
    ''' plain text, so a caller has to match them with the same case the factory writes them in.
    ''' </summary>
    Private _BarraControlNuevo As String
    Private _BarraControlGuardar As String
    Private _BarraControlImprimir As String
    Private _BarraControlBuscar As String
    Private _BarraControlBorrar As String
    Private _BarraControlIncidencias As String
    Private _BarraControlAprobar As String
    Private _BarraControlRechazar As String
    Private _BarraControlSalir As String
    Private _BarraControlDeshacer As String
    ''' <summary>
    ''' These are one-letter selectors for the two document trays, plus the new-versus-update
    ''' parameter pair below. Each pair has two distinct letters, so a single character picks the
    ''' branch.
    ''' </summary>
    Private _ObtieneDocumentoBandejaSalida As String
    Private _ObtieneDocumentoBandejaEntrada As String
    Private _ParametroActualizacion As String
    Private _ParametroNuevo As String
    Private _DataSetTipoCatalogos As String
    Private _DataSetTipoClientes As String
    Private _PlaneacionCargaVehiculos As String
    Private _PlaneacionCargaSuelta As String
    Private _PlaneacionCargaContenedor As String
    Private _PlaneacionNavieras As String
    Private _PlaneacionAgenteAduanal As String
    Private _PlaneacionEquipos As String
    Private _PlaneacionManiobrista As String
    ''' <summary>
    ''' The MensajeError fields and the validation title hold full sentences meant for display, not
    ''' codes. Changing their wording affects only what users see, not any comparison against codes.
    ''' </summary>
    Private _MensajeErrorInsertar As String
    Private _MensajeErrorFirmar As String
    Private _MensajeErrorActualizar As String
    Private _MensajeErrorenFuncion As String
    Private _MensajeErrorEnValidacion As String
    Private _PlaneacionExportacion As String
    Private _PlaneacionImportacion As String
    Private _MensajeTituloVentanaValidacion As String
    Private _CifradoDocumentoPlaneacion As String
    Private _CifradoDocumento As String
    ''' <summary>
    ''' The roles are stored as Decimal while their properties are typed String. A value such as "2"
    ''' is parsed to 2D on write and formatted back to "2" on read. A write whose text cannot be
    ''' parsed as a number fails the conversion at run time.
    ''' </summary>
    Private _RolesUsuarioOperador As Decimal
    Private _RolesUsuarioAdministrador As Decimal
    Private _RolesUsuarioAdministradorSistema As Decimal
    ''' <summary>
    ''' These two fields hold single-letter flags. The factory gives ArchivosLeerRutaMP "S" and
    ''' ArchivosLeerRutaLocal "N", so these are two separate flags with opposite settings.
    ''' </summary>
    Private _ArchivosLeerRutaMP As String
    Private _ArchivosLeerRutaLocal As String


    ''' <summary>
    ''' The name is spelled Tramires here and is used with that exact spelling in the factory.
    ''' Renaming it means changing both places and every caller.
    ''' </summary>
    Property WidgetGraficaTramiresPorYear() As String
        Get
            Return Me._WidgetGraficaTramiresPorYear
        End Get
        Set(ByVal value As String)
            Me._WidgetGraficaTramiresPorYear = value
        End Set
    End Property

    ''' <summary>
    ''' Like every property in this class, this one has no access modifier, so it is Public by
    ''' default. It simply reads and writes its backing field, with no validation.
    ''' </summary>
    Property CifradoDocumento() As String
        Get
            Return Me._CifradoDocumento
        End Get
        Set(ByVal value As String)
            Me._CifradoDocumento = value
        End Set
    End Property

    Property ArchivosLeerRutaLocal() As String
        Get
            Return Me._ArchivosLeerRutaLocal
        End Get
        Set(ByVal value As String)
            Me._ArchivosLeerRutaLocal = value
        End Set
    End Property

    Property ArchivosLeerRutaMP() As String
        Get
            Return Me._ArchivosLeerRutaMP
        End Get
        Set(ByVal value As String)
            Me._ArchivosLeerRutaMP = value
        End Set
    End Property

    ''' <summary>
    ''' Reading returns the Decimal field converted to String, and writing converts the incoming
    ''' String to Decimal. For example, the factory assigns the Integer 3, which becomes "3" and
    ''' then 3D, and a later read gives back "3".
    ''' </summary>
    Property RolesUsuarioAdministradorSistema() As String
        Get
            Return Me._RolesUsuarioAdministradorSistema
        End Get
        Set(ByVal value As String)
            Me._RolesUsuarioAdministradorSistema = value
        End Set
    End Property

    ''' <summary>
    ''' This uses the same String-to-Decimal round trip as the property above. The factory stores 2
    ''' here, which sits between the operator value and the system administrator value.
    ''' </summary>
    Property RolesUsuarioAdministrador() As String
        Get
            Return Me._RolesUsuarioAdministrador
        End Get
        Set(ByVal value As String)
            Me._RolesUsuarioAdministrador = value
        End Set
    End Property

    ''' <summary>
    ''' The factory stores 1 here, the lowest of the three role values. Code that compares these
    ''' strings as text, rather than as numbers, works only while every role stays a single digit.
    ''' </summary>
    Property RolesUsuarioOperador() As String
        Get
            Return Me._RolesUsuarioOperador
        End Get
        Set(ByVal value As String)
            Me._RolesUsuarioOperador = value
        End Set
    End Property

    Property CifradoDocumentoPlaneacion() As String
        Get
            Return Me._CifradoDocumentoPlaneacion
        End Get
        Set(ByVal value As String)
            Me._CifradoDocumentoPlaneacion = value
        End Set
    End Property

    Property MensajeTituloVentanaValidacion() As String
        Get
            Return Me._MensajeTituloVentanaValidacion
        End Get
        Set(ByVal value As String)
            Me._MensajeTituloVentanaValidacion = value
        End Set
    End Property

    Property ObtieneDocumentoBandejaEntrada() As String
        Get
            Return Me._ObtieneDocumentoBandejaEntrada
        End Get
        Set(ByVal value As String)
            Me._ObtieneDocumentoBandejaEntrada = value
        End Set
    End Property

    Property ObtieneDocumentoBandejaSalida() As String
        Get
            Return Me._ObtieneDocumentoBandejaSalida
        End Get
        Set(ByVal value As String)
            Me._ObtieneDocumentoBandejaSalida = value
        End Set
    End Property

    Property RespuestaCorrecta() As String
        Get
            Return Me._RespuestaCorrecta
        End Get
        Set(ByVal value As String)
            Me._RespuestaCorrecta = value
        End Set
    End Property

    ''' <summary>
    ''' The property is spelled Errordefuncion, while its field is _ErrordeFuncion. Visual Basic
    ''' treats identifiers without regard to case, so both names refer to the same member.
    ''' </summary>
    Property Errordefuncion() As String
        Get
            Return Me._ErrordeFuncion
        End Get
        Set(ByVal value As String)
            Me._ErrordeFuncion = value
        End Set
    End Property

    ''' <summary>
    ''' Holds the code for a negative answer, which the factory sets to "0". This keeps it distinct
    ''' from RespuestaCorrecta and from the "X" error code.
    ''' </summary>
    Property RespuestaInCorrecta() As String
        Get
            Return Me._RespuestaInCorrecta
        End Get
        Set(ByVal value As String)
            Me._RespuestaInCorrecta = value
        End Set
    End Property
    Property DocumentoAvisoArribo() As String
        Get
            Return Me._DocumentoAvisoArribo
        End Get
        Set(ByVal value As String)
            Me._DocumentoAvisoArribo = value
        End Set
    End Property
    Property DocumentoSAMM3() As String
        Get
            Return Me._DocumentoSAMM3
        End Get
        Set(ByVal value As String)
            Me._DocumentoSAMM3 = value
        End Set
    End Property
    Property DocumentoModProgramacion() As String
        Get
            Return Me._DocumentoModProgramacion
        End Get
        Set(ByVal value As String)
            Me._DocumentoModProgramacion = value
        End Set
    End Property
    ''' <summary>
    ''' These two properties are status labels, and the factory sets them to full uppercase words.
    ''' The "NO DEPOSITADO" label contains "DEPOSITADO" as a substring, so a caller checking a
    ''' status with Contains instead of an equality test would match both.
    ''' </summary>
    Property SolicitudMultipleDepositado() As String
        Get
            Return Me._SolicitudMultipleDepositado
        End Get
        Set(ByVal value As String)
            Me._SolicitudMultipleDepositado = value
        End Set
    End Property
    Property SolicitudMultipleNoDepositado() As String
        Get
            Return Me._SolicitudMultipleNoDepositado
        End Get
        Set(ByVal value As String)
            Me._SolicitudMultipleNoDepositado = value
        End Set
    End Property
    Property WidgetSolMultNoDepositadas() As String
        Get
            Return Me._WidgetSolMultNoDepositadas
        End Get
        Set(ByVal value As String)
            Me._WidgetSolMultNoDepositadas = value
        End Set
    End Property
    Property WidgetSolMultDepositadas() As String
        Get
            Return Me._WidgetSolMultDepositadas
        End Get
        Set(ByVal value As String)
            Me._WidgetSolMultDepositadas = value
        End Set
    End Property
    Property WidgetBuquesProgramados() As String
        Get
            Return Me._WidgetBuquesProgramados
        End Get
        Set(ByVal value As String)
            Me._WidgetBuquesProgramados = value
        End Set
    End Property
    Property WidgetBuquesFondeados() As String
        Get
            Return Me._WidgetBuquesFondeados
        End Get
        Set(ByVal value As String)
            Me._WidgetBuquesFondeados = value
        End Set
    End Property
    Property WidgetDocumentoAvisoArribo() As String
        Get
            Return Me._WidgetDocumentoAvisoArribo
        End Get
        Set(ByVal value As String)
            Me._WidgetDocumentoAvisoArribo = value
        End Set
    End Property
    Property WidgetDocumentoSAMM3() As String
        Get
            Return Me._WidgetDocumentoSAMM3
        End Get
        Set(ByVal value As String)
            Me._WidgetDocumentoSAMM3 = value
        End Set
    End Property
    Property WidgetDocumentoModProg() As String
        Get
            Return Me._WidgetDocumentoModProg
        End Get
        Set(ByVal value As String)
            Me._WidgetDocumentoModProg = value
        End Set
    End Property
    Property BarraControlNuevo() As String
        Get
            Return Me._BarraControlNuevo
        End Get
        Set(ByVal value As String)
            Me._BarraControlNuevo = value
        End Set
    End Property
    Property BarraControlGuardar() As String
        Get
            Return Me._BarraControlGuardar
        End Get
        Set(ByVal value As String)
            Me._BarraControlGuardar = value
        End Set
    End Property
    Property BarraControlImprimir() As String
        Get
            Return Me._BarraControlImprimir
        End Get
        Set(ByVal value As String)
            Me._BarraControlImprimir = value
        End Set
    End Property
    Property BarraControlBuscar() As String
        Get
            Return Me._BarraControlBuscar
        End Get
        Set(ByVal value As String)
            Me._BarraControlBuscar = value
        End Set
    End Property
    Property BarraControlDeshacer() As String
        Get
            Return Me._BarraControlDeshacer
        End Get
        Set(ByVal value As String)
            Me._BarraControlDeshacer = value
        End Set
    End Property
    Property BarraControlBorrar() As String
        Get
            Return Me._BarraControlBorrar
        End Get
        Set(ByVal value As String)
            Me._BarraControlBorrar = value
        End Set
    End Property
    Property BarraControlIncidencias() As String
        Get
            Return Me._BarraControlIncidencias
        End Get
        Set(ByVal value As String)
            Me._BarraControlIncidencias = value
        End Set
    End Property
    Property BarraControlAprobar() As String
        Get
            Return Me._BarraControlAprobar
        End Get
        Set(ByVal value As String)
            Me._BarraControlAprobar = value
        End Set
    End Property
    Property BarraControlRechazar() As String
        Get
            Return Me._BarraControlRechazar
        End Get
        Set(ByVal value As String)
            Me._BarraControlRechazar = value
        End Set
    End Property
    Property BarraControlSalir() As String
        Get
            Return Me._BarraControlSalir
        End Get
        Set(ByVal value As String)
            Me._BarraControlSalir = value
        End Set
    End Property
    ''' <summary>
    ''' Holds the letter "A", and ParametroNuevo holds "N". Callers pass one of these to choose
    ''' between updating and creating a record.
    ''' </summary>
    Property ParametroActualizacion() As String
        Get
            Return Me._ParametroActualizacion
        End Get
        Set(ByVal value As String)
            Me._ParametroActualizacion = value
        End Set
    End Property
    Property ParametroNuevo() As String
        Get
            Return Me._ParametroNuevo
        End Get
        Set(ByVal value As String)
            Me._ParametroNuevo = value
        End Set
    End Property
    ''' <summary>
    ''' These two properties label the kind of dataset requested, using the words "CATALOGOS" and
    ''' "CLIENTES". Both values are uppercase and contain no spaces.
    ''' </summary>
    Property DataSetTipoCatalogos() As String
        Get
            Return Me._DataSetTipoCatalogos
        End Get
        Set(ByVal value As String)
            Me._DataSetTipoCatalogos = value
        End Set
    End Property
    Property DataSetTipoClientes() As String
        Get
            Return Me._DataSetTipoClientes
        End Get
        Set(ByVal value As String)
            Me._DataSetTipoClientes = value
        End Set
    End Property
    ''' <summary>
    ''' The Planeacion properties from here through PlaneacionManiobrista are uppercase category
    ''' words for planning data. PlaneacionExportacion and PlaneacionImportacion, further down, are
    ''' one-letter direction codes.
    ''' </summary>
    Property PlaneacionCargaVehiculos() As String
        Get
            Return Me._PlaneacionCargaVehiculos
        End Get
        Set(ByVal value As String)
            Me._PlaneacionCargaVehiculos = value
        End Set
    End Property
    Property PlaneacionCargaSuelta() As String
        Get
            Return Me._PlaneacionCargaSuelta
        End Get
        Set(ByVal value As String)
            Me._PlaneacionCargaSuelta = value
        End Set
    End Property
    Property PlaneacionCargaContenedor() As String
        Get
            Return Me._PlaneacionCargaContenedor
        End Get
        Set(ByVal value As String)
            Me._PlaneacionCargaContenedor = value
        End Set
    End Property
    Property PlaneacionNavieras() As String
        Get
            Return Me._PlaneacionNavieras
        End Get
        Set(ByVal value As String)
            Me._PlaneacionNavieras = value
        End Set
    End Property
    Property PlaneacionEquipos() As String
        Get
            Return Me._PlaneacionEquipos
        End Get
        Set(ByVal value As String)
            Me._PlaneacionEquipos = value
        End Set
    End Property
    Property PlaneacionAgenteAduanal() As String
        Get
            Return Me._PlaneacionAgenteAduanal
        End Get
        Set(ByVal value As String)
            Me._PlaneacionAgenteAduanal = value
        End Set
    End Property
    Property PlaneacionManiobrista() As String
        Get
            Return Me._PlaneacionManiobrista
        End Get
        Set(ByVal value As String)
            Me._PlaneacionManiobrista = value
        End Set
    End Property
    Property MensajeErrorInsertar() As String
        Get
            Return Me._MensajeErrorInsertar
        End Get
        Set(ByVal value As String)
            Me._MensajeErrorInsertar = value
        End Set
    End Property
    Property MensajeErrorFirmar() As String
        Get
            Return Me._MensajeErrorFirmar
        End Get
        Set(ByVal value As String)
            Me._MensajeErrorFirmar = value
        End Set
    End Property
    Property MensajeErrorActualizar() As String
        Get
            Return Me._MensajeErrorActualizar
        End Get
        Set(ByVal value As String)
            Me._MensajeErrorActualizar = value
        End Set
    End Property
    Property MensajeErrorenFuncion() As String
        Get
            Return Me._MensajeErrorenFuncion
        End Get
        Set(ByVal value As String)
            Me._MensajeErrorenFuncion = value
        End Set
    End Property
    Property PlaneacionExportacion() As String
        Get
            Return Me._PlaneacionExportacion
        End Get
        Set(ByVal value As String)
            Me._PlaneacionExportacion = value
        End Set
    End Property
    Property PlaneacionImportacion() As String
        Get
            Return Me._PlaneacionImportacion
        End Get
        Set(ByVal value As String)
            Me._PlaneacionImportacion = value
        End Set
    End Property
    ''' <summary>
    ''' Holds the generic sentence shown when required data is missing.
    ''' MensajeTituloVentanaValidacion holds the window title that goes with it.
    ''' </summary>
    Property MensajeErrorEnValidacion() As String
        Get
            Return Me._MensajeErrorEnValidacion
        End Get
        Set(ByVal value As String)
            Me._MensajeErrorEnValidacion = value
        End Set
    End Property
    ''' <summary>
    ''' Builds and returns a fully populated instance. It does not touch the object it is called on,
    ''' so calling it on an empty instance leaves that instance empty, and only the returned
    ''' reference carries the values. Each call allocates a new object with the same contents.
    ''' Separate callers therefore never share state through it, and changing one returned copy does
    ''' not affect another.
    ''' </summary>
    Public Function ActualizaControlMensajes() As clControlMensajes
        ' A new object is used rather than Me, so the values below land only on the returned
        ' instance.
        Dim controlMensajes As New clControlMensajes
        ' The three document codes are assigned out of numeric order. The resulting values are
        ' still AvisoArribo "3", SAMM3 "4" and ModProgramacion "5".
        controlMensajes.DocumentoAvisoArribo = "3"
        controlMensajes.DocumentoModProgramacion = "5"
        controlMensajes.DocumentoSAMM3 = "4"
        ' The "X", "1" and "0" result codes set here must stay distinct from one another.
        ' Otherwise a caller could no longer tell failure, success and a negative answer apart.
        controlMensajes.Errordefuncion = "X"
        controlMensajes.RespuestaCorrecta = "1"
        controlMensajes.RespuestaInCorrecta = "0"
        controlMensajes.SolicitudMultipleDepositado = "DEPOSITADO"
        controlMensajes.SolicitudMultipleNoDepositado = "NO DEPOSITADO"
        ' Each widget tag below is unique. WDSMND and WDSMD differ only by the N, so a caller
        ' matching these tags by prefix would confuse them.
        controlMensajes.WidgetBuquesFondeados = "WBF"
        controlMensajes.WidgetBuquesProgramados = "WBP"
        controlMensajes.WidgetDocumentoAvisoArribo = "WDAV"
        controlMensajes.WidgetDocumentoModProg = "WDMP"
        controlMensajes.WidgetDocumentoSAMM3 = "WDSM"
        controlMensajes.WidgetSolMultNoDepositadas = "WDSMND"
        controlMensajes.WidgetSolMultDepositadas = "WDSMD"
        controlMensajes.WidgetGraficaTramiresPorYear = "WGTXD"
        ' The action names are assigned in uppercase. Any caller comparing them with user-supplied
        ' text has to apply the same casing.
        controlMensajes.BarraControlAprobar = "APROBAR"
        controlMensajes.BarraControlBorrar = "BORRAR"
        controlMensajes.BarraControlBuscar = "BUSCAR"
        controlMensajes.BarraControlGuardar = "GUARDAR"
        controlMensajes.BarraControlImprimir = "IMPRIMIR"
        controlMensajes.BarraControlDeshacer = "DESHACER"
        controlMensajes.BarraControlIncidencias = "INCIDENCIAS"
        controlMensajes.BarraControlNuevo = "NUEVO"
        controlMensajes.BarraControlRechazar = "RECHAZAR"
        controlMensajes.BarraControlSalir = "SALIR"
        ' C selects the outgoing tray and R selects the incoming tray.
        controlMensajes.ObtieneDocumentoBandejaSalida = "C"
        controlMensajes.ObtieneDocumentoBandejaEntrada = "R"
        controlMensajes.ParametroActualizacion = "A"
        controlMensajes.ParametroNuevo = "N"
        ' The category words assigned from here through NAVIERAS contain no spaces, so they can be
        ' compared directly against stored keys.
        controlMensajes.DataSetTipoCatalogos = "CATALOGOS"
        controlMensajes.DataSetTipoClientes = "CLIENTES"
        controlMensajes.PlaneacionCargaContenedor = "CONTENEDORES"
        controlMensajes.PlaneacionCargaSuelta = "SUELTA"
        controlMensajes.PlaneacionCargaVehiculos = "VEHICULOS"
        controlMensajes.PlaneacionAgenteAduanal = "AGENTEADUANAL"
        controlMensajes.PlaneacionEquipos = "EQUIPOS"
        controlMensajes.PlaneacionManiobrista = "MANIOBRISTA"
        controlMensajes.PlaneacionNavieras = "NAVIERAS"
        ' The display messages assigned here contain accented characters. They depend on the
        ' source file encoding being kept intact when the file is edited.
        controlMensajes.MensajeErrorInsertar = "Problemas al guardar la información"
        controlMensajes.MensajeErrorFirmar = "Problemas al aplicar la firma al documento"
        controlMensajes.MensajeErrorActualizar = "Problemas al actualizar la información"
        controlMensajes.MensajeErrorenFuncion = "Error en el Procedimiento o Función"
        controlMensajes.PlaneacionExportacion = "E"
        controlMensajes.PlaneacionImportacion = "I"
        controlMensajes.MensajeErrorEnValidacion = "Verifique por favor los datos requeridos"
        controlMensajes.MensajeTituloVentanaValidacion = "Validación de Información"
        ' Both encryption properties receive fixed string literals that are stored unchanged. Any
        ' code that reads them depends on exactly these assignments.
        controlMensajes.CifradoDocumentoPlaneacion = "CLAVE_CIFRADO_PLANEACION"
        controlMensajes.CifradoDocumento = "CLAVE_CIFRADO_DOCUMENTO"
        ' These are Integer literals assigned to String properties, so they go through two
        ' conversions: 1 becomes "1" and is then stored as the Decimal 1.
        controlMensajes.RolesUsuarioOperador = 1
        controlMensajes.RolesUsuarioAdministrador = 2
        controlMensajes.RolesUsuarioAdministradorSistema = 3
        ' The two file-route flags are set to opposite letters.
        controlMensajes.ArchivosLeerRutaLocal = "N"
        controlMensajes.ArchivosLeerRutaMP = "S"
        ' Returns the newly filled object. From this point every property on it is non-Nothing.
        Return controlMensajes
    End Function

End Class
