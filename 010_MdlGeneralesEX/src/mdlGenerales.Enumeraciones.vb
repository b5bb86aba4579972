' The enumerations the screens share. The screens came from several hands and name the same value
' in several ways, so each enumeration holds every spelling they use, each spelling with the value
' of its meaning. The numbers are the server's: document states 0 en elaboración, 1 rechazado,
' 2 pendiente de aprobación, 3 aprobado, 4 terminado, 5 cancelado, and the ones the client shows by
' itself from 100 on (100 nuevo, as the main window's Init(100, ...) passes it); the document types
' are the codes the main window and the advanced query pass to Init (9 etiquetado ... 35 orden de
' compra); the roles are the user roles of the login (1 operador, 2 administrador ...).
Partial Public Module mdlGenerales

    Public Enum enumEstadoDeDocumento
        ' No state yet (a failed creation or a document the server does not know).
        Ninguno = -1
        NoDefinido = -1
        sindefinir = -1
        SinEstado = -1
        Desconocido = -1
        Inicializado = -1
        estadoNoiniciado = -1
        ' 0: the header exists, its body is still being written.
        Elaboracion = 0
        EnElaboracion = 0
        En_Elaboracion = 0
        estadoElaboracion = 0
        En_captura_por_el_ejecutivo_de_cliente = 0
        ' 1: sent back to its creator.
        Rechazado = 1
        RechazadoPorEmpresa = 1
        RechazadoPorAAA = 1
        RechazadoPorGerente = 1
        RechazadoCliente = 1
        estadoRechazado = 1
        Rechazada_por_el_sistema = 1
        RegresadoPorSupervisor = 1
        Por_Corregir = 1
        DEVUELTA_7 = 1
        MODIFICACIONRECHAZADO_8 = 1
        ' 2: stored and on its way through the flow of signatures.
        PendienteDeAprobacion = 2
        CREADO_2 = 2
        EnCapturaPorEmpresa = 2
        POR_AUTORIZAR_PRIMER_REVISION = 2
        POR_AUTORIZAR_SUPERVISOR_CONTROLLES = 2
        RECIBIDO_POR_AUTORIZAR_COORDINADOR = 2
        estadoPreAsignado = 2
        estadoCorreoEnviadoAlSupervisor = 2
        estadoAsignado = 2
        Asignado = 2
        En_Negociacion = 2
        En_Auditoria = 2
        En_Descarga = 2
        Solicitado = 2
        Generado = 2
        Prevalidado = 2
        Capturado_por_la_aduana = 2
        Pendiente_de_Pago_Derechos = 2
        PruebasCliente = 2
        RecepcServicios = 2
        ' 3: signed by the company that had it.
        Aprobado = 3
        FIRMADO_3 = 3
        FirmadoPorEmpresa = 3
        FirmadoPorAAA = 3
        AprobadoPorGerente = 3
        Autorizado = 3
        APROBADO_ACL = 3
        APROBADO_POR_AUTORIZAR_GERENTE = 3
        AUTORIZADO_EN_CONTROL_GESTION = 3
        AUTORIZADO_SUPERVISOR_FISCAL = 3
        estadoAprobado = 3
        estadoPreAprovado = 3
        estadoConfirmado = 3
        Aprobado_por_el_supervisor_de_solicitud = 3
        visto_bueno_de_la_aduana = 3
        conEtiquetadoAsignadoAgenteAduanal = 3
        ' 4: the last company signed.
        Terminado = 4
        TerminadoPorCreador = 4
        FIRMADOSINKARDEX_4 = 4
        Cerrado = 4
        Descargado = 4
        estadoProcesado = 4
        Terminada_por_la_aduana = 4
        Terminado_por_el_usuario_de_solicitud = 4
        ' 5: cancelled.
        Cancelado = 5
        CONCLUIDO_6 = 6
        PREASIGNADO_9 = 9
        ' States the client gives a document by itself.
        Nuevo = 100
        enumNuevo = 100
        Recepcion = 100
        En_Proceso = 100
        NuevoAGuardar = 101
        EN_CAPTURA = 101
        SINFIRMA_1 = 101
        En_Creacion = 101
        PendienteDeAprobacionNoModificable = 102
        ErrorEnDocumento = 103
        SinAutoasignacion = 104
        EnEstadoDeActualizacion = 105
    End Enum

    Public Enum enumTipoDocumento
        AvisoDeArribo = 3
        SamM3 = 4
        ModProgramacion = 5
        PermisoEntradaFondeoMovimiento = 6
        PlaneacionDeBuques = 7
        PlaneacionBuques = 7
        IntensionDePago = 8
        Etiquetados = 9
        aduana_etiquetado = 9
        DocumentoAduanaMultiple = 9
        SolicitudMultiple = 10
        EntradaEquipoComputo = 11
        aduana_entradaysalidaequipodecomputo = 11
        DCTBI = 11
        EntradaSalidaEquipo = 12
        aduana_entradaysalidaherramientas = 12
        Traspaleo = 13
        aduana_traspaleo = 13
        DocumentoSolicitudAduanaTraspaleo_13 = 13
        Avituallamiento = 14
        aduana_avituallamiento = 14
        CambioConsiganacion = 15
        aduana_cambioconsignacion = 15
        TomaMuestras = 16
        aduana_tomademuestras = 16
        RevisionEquipaje = 17
        aduana_revisionequipaje = 17
        EmbarqueyDesembarque = 18
        aduana_embarque = 18
        FormatoUnicoDeAccesoAlPuerto = 19
        GENFORMATOUNICO = 19
        PrealtaDeAcceso = 20
        Transporte = 21
        DespachoLugarDistinto = 22
        MermasYDesperdicios = 23
        MERMASDESP = 23
        Sellos = 24
        DOCUMENTO_DE_IMPORTACION_DE_SELLOS = 24
        DOCUMENTO_DE_EXPORTACION_DE_SELLOS = 24
        DOCUMENTO_DE_TRANSBORDO_DE_SELLOS = 24
        ' The seals screen asks for its creation permission with this name.
        DESCONOCIDO = 24
        SuministroCombustible = 25
        Suministro_Combustible = 25
        ArriboTerminoCargadoSuministroDescargaCombustible = 25
        ArriboTerminoVacioSuministroTomaCombustible = 25
        ArriboTerminoVacioSuministroTomaAgua = 25
        SolicitudInfraestructura = 26
        ContenedoresVacios = 27
        AduanaMultipleVacios = 27
        AduanaContSalidaSencillo = 27
        capitaniaPermisoFondeo = 28
        capitaniaCartanoAdeudo = 29
        SolicitudAltaDeEmpresaUsuarios = 30
        capitaniaPermisoSalida = 31
        Estimaciones = 32
        actaDeProgramacion = 33
        VariacionEstimaciones = 34
        ordencompra = 35
        Orden_De_compra = 35
        PagoAnticipado = 36
    End Enum

    Public Enum enumTipoDeDocumento
        AvisoDeArribo = 3
        samm3 = 4
    End Enum

    Public Enum enumAccionesDeDocumento
        SinAccion = 0
        Ninguna = 0
        Ninguno = 0
        NULO = 0
        acionNinguna = 0
        enumNinguno = 0
        Nuevo = 1
        AccionNuevo = 1
        enumNuevo = 1
        Guardar = 2
        Grabar = 2
        AccionGuardar = 2
        enumGuardar = 2
        accionCrear = 2
        Aprobar = 3
        AccionAprobar = 3
        enumAprobar = 3
        Rechazar = 4
        AccionRechazar = 4
        enumRechazar = 4
        Copiar = 5
        AccionCopiar = 5
        enumCopiar = 5
        Imprimir = 6
        ImprimirDocumento = 6
        AccionImprimir = 6
        enumImprimir = 6
        Autoasignar = 7
        AccionAutoasignar = 7
        accionAutoAsignacion = 7
        enumAutoasignar = 7
        MostrarIncidencias = 8
        Incidencias = 8
        Incidencia = 8
        IncidenciasRegistrar = 8
        AccionIncidencias = 8
        enumMostrarIncidencias = 8
        VerDocumento = 9
        VER = 9
        GenerardeEntrada = 10
        Liberar = 11
        Terminar = 12
        Solicitar = 13
        ModificarCamion = 14
        AccionRecibir = 15
        accionYaProcesado = 16
        ayuda = 17
    End Enum

    Public Enum enumRolesUsuario
        Operador = 1
        Solicitante = 1
        TRA = 1
        Supervisor = 2
        SupEdi = 3
        Agente = 4
        Autoridad = 7
        ResAduana = 7
    End Enum

    Public Enum enumRoles
        EmpresaForwarder = 1
        Roles_AgenteAduanal_3 = 3
        Aduana_Administracion = 7
        Roles_GerenteUAC_10 = 10
    End Enum

    Public Enum enumTipoRolDocumento
        Controls = 5
        Fiscal = 6
    End Enum

    Public Enum enumDoc
        DocumentoComputo = 11
    End Enum

    Public Enum enumTipoDoc
        solicitudEtiquetado = 9
    End Enum

    Public Enum enumDocumento
        AduanaInspeccionFisica_11 = 11
        AduanaInspeccionTraspaleo_12 = 12
        SolicitudGafete_16 = 16
    End Enum

    ' The states of the document list: the server's, and 104 en revisión as the list shows it.
    Public Enum enumEstadoDocumento
        EnProceso = 2
        Aprobado = 3
        Completado = 4
        EnRevision = 104
    End Enum

    Public Enum enumTipoServicio
        Aprovechamiento = 1
    End Enum

    ' The permissions of the document list's columns (tieneElPermisoUsuario). The login's numbers
    ' name the ribbon's tools up to 49; these come after them.
    Public Enum permisoUsuario
        ConsultalistadoBuquesProgramadosyAtracados = 50
        ConsultaEmbarcaciones = 51
        ConsultasdeSolicitudes = 52
        ConsultaSolicituddeServicios = 53
        ConsultadoSolicitudesdeAduana = 54
        ConsultadeMovimientos = 55
        ConsultadeJustificantesdeEntrada = 56
        ConsultaSolicitudAduanaConcentrador = 57
        ConsultalistadejustificantesdeEntrada = 58
        ConsultaAtraquesAsignados = 59
        ConsultaAtraquesfinalizados = 60
        reporteDatosInicioFinOperaciones = 61
        mantenimientoDeServicios = 62
    End Enum

End Module

Namespace Global.DocumentosEX

    ''' <summary>The states as the waste screen names them (the same values as mdlGenerales.enumEstadoDeDocumento).</summary>
    Public Class Documento
        Public Enum enumEstadoDeDocumento
            En_captura_por_el_ejecutivo_de_cliente = 0
            Rechazada_por_el_sistema = 1
            Prevalidado = 2
            Capturado_por_la_aduana = 2
            Aprobado_por_el_supervisor_de_solicitud = 3
            visto_bueno_de_la_aduana = 3
            Terminada_por_la_aduana = 4
            Terminado_por_el_usuario_de_solicitud = 4
            Nuevo = 100
        End Enum
    End Class

End Namespace
