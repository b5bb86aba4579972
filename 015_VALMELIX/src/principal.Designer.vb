<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Principal
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Principal))
        Dim ButtonTool85 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Consultas")
        Dim ButtonTool173 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("InfoInicio")
        Dim RibbonTab3 As Infragistics.Win.UltraWinToolbars.RibbonTab = New Infragistics.Win.UltraWinToolbars.RibbonTab("Principal", "El puerto en tu Oficina")
        Dim ribbonGroup1 As Infragistics.Win.UltraWinToolbars.RibbonGroup = New Infragistics.Win.UltraWinToolbars.RibbonGroup("ribbongenerales", "Generales")
        Dim ButtonTool2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Consultas")
        Dim ButtonTool8 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("desktop")
        Dim ribbonDocumentos As Infragistics.Win.UltraWinToolbars.RibbonGroup = New Infragistics.Win.UltraWinToolbars.RibbonGroup("ribbonDocumentos", "Tramites")
        Dim ButtonTool27 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Buques")
        Dim ButtonTool39 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Aduana")
        Dim ButtonTool52 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Documentacion")
        Dim ButtonTool67 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Accesos")
        Dim ribbonGroup2 As Infragistics.Win.UltraWinToolbars.RibbonGroup = New Infragistics.Win.UltraWinToolbars.RibbonGroup("ribbonGroup1", "Operaciones")
        Dim ButtonTool91 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("oficinacarga")
        Dim ButtonTool111 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("oficinaPagos")
        Dim ribbonGroup3 As Infragistics.Win.UltraWinToolbars.RibbonGroup = New Infragistics.Win.UltraWinToolbars.RibbonGroup("ribbonGroup2", "Utilerias")
        Dim ButtonTool3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("ConfiguracionEscritorio")
        Dim ButtonTool17 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Catalogos")
        Dim ButtonTool28 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Acerca de")
        Dim ButtonTool29 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("ConfiguracionDeFirmas")
        Dim ButtonTool30 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("ConfiguracionDeDirectorios")
        Dim RibbonTab4 As Infragistics.Win.UltraWinToolbars.RibbonTab = New Infragistics.Win.UltraWinToolbars.RibbonTab("Consultas", "Consultas")
        Dim ribbonConsultaInfOperativa As Infragistics.Win.UltraWinToolbars.RibbonGroup = New Infragistics.Win.UltraWinToolbars.RibbonGroup("ConsultasInformacionOperativa", "Información Operativa")
        Dim ButtonTool31 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("ConsultasProgrmacionBuques")
        Dim ButtonTool32 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("consultasocupacionpuerto")
        Dim ButtonTool33 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("consultashistoricobuques")
        Dim ribbonConsultaInfAdministrativa As Infragistics.Win.UltraWinToolbars.RibbonGroup = New Infragistics.Win.UltraWinToolbars.RibbonGroup("ConsultasInformacionAdministrativa", "Información Administrativa")
        Dim ButtonTool34 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("ConsultasCFD")
        Dim RibbonTab6 As Infragistics.Win.UltraWinToolbars.RibbonTab = New Infragistics.Win.UltraWinToolbars.RibbonTab("Carga", "Carga")
        Dim ribbonGroup10 As Infragistics.Win.UltraWinToolbars.RibbonGroup = New Infragistics.Win.UltraWinToolbars.RibbonGroup("Carga", "Movimiento de Carga")
        Dim ButtonTool35 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("ConsultaSoliciutdesMultiples")
        Dim ButtonTool36 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("DepositoExportacion")
        Dim ButtonTool37 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("LiberacionImportacion")
        Dim RibbonTab7 As Infragistics.Win.UltraWinToolbars.RibbonTab = New Infragistics.Win.UltraWinToolbars.RibbonTab("Buques", "Buques")
        Dim ribbonGroup11 As Infragistics.Win.UltraWinToolbars.RibbonGroup = New Infragistics.Win.UltraWinToolbars.RibbonGroup("OperacionBuques", "Operacion de Buques")
        Dim ButtonTool38 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("AvisoArribo")
        Dim ButtonTool40 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("SAM M3")
        Dim ButtonTool41 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("ConsultaDocumentos")
        Dim ButtonTool42 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("consultashistoricobuques")
        Dim ButtonTool43 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("ConsultasProgrmacionBuques")
        Dim ButtonTool44 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("PlaneaciondeBuques")
        Dim ButtonTool45 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("SolInfraestructura")
        Dim ButtonTool46 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Acta De Programacion")
        Dim ButtonTool47 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("CambioConsignacion")
        Dim ButtonTool178 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("ModificacionProgramacion")
        Dim ribbonGroup4 As Infragistics.Win.UltraWinToolbars.RibbonGroup = New Infragistics.Win.UltraWinToolbars.RibbonGroup("EstadisticasOperacion", "Estadísitcas de Operación")
        Dim ButtonTool19 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("EstadisticaBuquesConsulta")
        Dim ButtonTool20 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("EstadisticaBuquesCaptura")
        Dim RibbonTab2 As Infragistics.Win.UltraWinToolbars.RibbonTab = New Infragistics.Win.UltraWinToolbars.RibbonTab("Pagos", "Pagos")
        Dim ribbonGroup5 As Infragistics.Win.UltraWinToolbars.RibbonGroup = New Infragistics.Win.UltraWinToolbars.RibbonGroup("pagosconsultas", "Consultas Administrativas")
        Dim ButtonTool48 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("ConsultasCFD")
        Dim ButtonTool49 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("PagoMuellaje")
        Dim ButtonTool50 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pago Almacenaje")
        Dim ButtonTool51 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("EdoCtaPuerto")
        Dim ButtonTool26 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("ConsultaDocumentos")
        Dim ribbonGroup9 As Infragistics.Win.UltraWinToolbars.RibbonGroup = New Infragistics.Win.UltraWinToolbars.RibbonGroup("Administracion", "Administración")
        Dim ButtonTool10 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("OrdenCompra")
        Dim RibbonTab5 As Infragistics.Win.UltraWinToolbars.RibbonTab = New Infragistics.Win.UltraWinToolbars.RibbonTab("Aduana", "Aduana")
        Dim ribbonGroup7 As Infragistics.Win.UltraWinToolbars.RibbonGroup = New Infragistics.Win.UltraWinToolbars.RibbonGroup("AduanaDocumentosGenerales", "Documentos Generales")
        Dim ButtonTool53 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("ConsultaDocumentos")
        Dim ButtonTool54 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("EntradaEquipoComputo")
        Dim ButtonTool55 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("EntradaHerramientas")
        Dim ButtonTool175 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("ESSellos")
        Dim ButtonTool176 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("ContenedoresVacios")
        Dim ButtonTool177 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Revisión de Equipaje")
        Dim ribbonGroup8 As Infragistics.Win.UltraWinToolbars.RibbonGroup = New Infragistics.Win.UltraWinToolbars.RibbonGroup("AduanaAgenteAduanal", "Agente Aduanal")
        Dim ButtonTool56 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Traspaleo")
        Dim ButtonTool57 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Avituallamiento")
        Dim ButtonTool58 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Etiquetado")
        Dim ButtonTool59 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Toma de Muestras")
        Dim ribbonGroup12 As Infragistics.Win.UltraWinToolbars.RibbonGroup = New Infragistics.Win.UltraWinToolbars.RibbonGroup("AduanaConsignataria", "Consignataria")
        Dim ButtonTool60 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("CambioConsignacion")
        Dim ButtonTool61 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Embarqueydesembarque")
        Dim ButtonTool62 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("DespachoLugarDistinto")
        Dim ButtonTool64 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("MermasDesperdicios")
        Dim ButtonTool65 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("SuministroCombustible")
        Dim RibbonTab8 As Infragistics.Win.UltraWinToolbars.RibbonTab = New Infragistics.Win.UltraWinToolbars.RibbonTab("Accesos", "Accesos")
        Dim ribbonGroup13 As Infragistics.Win.UltraWinToolbars.RibbonGroup = New Infragistics.Win.UltraWinToolbars.RibbonGroup("ribbonGroup1", "Credencializacion")
        Dim ButtonTool68 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("ConsultaDocumentos")
        Dim ButtonTool69 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("FormatoUnicoDeAccesoAlPuerto")
        Dim ButtonTool70 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Supervisor de Ingresos")
        Dim ButtonTool71 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("supervisor")
        Dim RibbonTab9 As Infragistics.Win.UltraWinToolbars.RibbonTab = New Infragistics.Win.UltraWinToolbars.RibbonTab("Capitania", "Capitania")
        Dim ribbonGroup14 As Infragistics.Win.UltraWinToolbars.RibbonGroup = New Infragistics.Win.UltraWinToolbars.RibbonGroup("Documentos", "Documentos")
        Dim ButtonTool72 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Permiso De Entrada")
        Dim ButtonTool73 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Permiso De Fondeo")
        Dim ButtonTool74 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Permiso De Movimiento")
        Dim ButtonTool75 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Permiso De Salida")
        Dim ButtonTool76 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Carta De No Adeudo")
        Dim ButtonTool77 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Consultas")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim PopupGalleryTool1 As Infragistics.Win.UltraWinToolbars.PopupGalleryTool = New Infragistics.Win.UltraWinToolbars.PopupGalleryTool("PopupGalleryTool1")
        Dim ButtonTool1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Consultas")
        Dim ButtonTool78 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Buques")
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool79 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("oficinacarga")
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool80 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("oficinaPagos")
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool81 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("ConfiguracionEscritorio")
        Dim ButtonTool82 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Catalogos")
        Dim ButtonTool83 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Aduana")
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool84 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("InfoInicio")
        Dim ButtonTool86 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Documentacion")
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool87 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("desktop")
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool88 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("ConsultasProgrmacionBuques")
        Dim ButtonTool89 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("ConsultasCFD")
        Dim ButtonTool90 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("consultasocupacionpuerto")
        Dim ButtonTool92 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("consultashistoricobuques")
        Dim ButtonTool93 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("ConsultaSoliciutdesMultiples")
        Dim ButtonTool94 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("DepositoImportacion")
        Dim ButtonTool95 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("DepositoExportacion")
        Dim ButtonTool96 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("LiberacionImportacion")
        Dim ButtonTool97 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("LibreacionExportacion")
        Dim ButtonTool98 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("AvisoArribo")
        Dim ButtonTool99 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("ModificacionProgramacion")
        Dim ButtonTool100 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("SAM M3")
        Dim ButtonTool101 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("ConsultaDocumentos")
        Dim ButtonTool102 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("PagoMuellaje")
        Dim ButtonTool103 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pago Almacenaje")
        Dim ButtonTool104 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("DocumentoGenerico")
        Dim ButtonTool105 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("EntradaHerramientas")
        Dim ButtonTool106 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Avituallamiento")
        Dim ButtonTool107 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("CambioConsignacion")
        Dim ButtonTool108 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Etiquetado")
        Dim ButtonTool109 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Traspaleo")
        Dim ButtonTool110 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Articulo 23")
        Dim ButtonTool112 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("EdoCtaPuerto")
        Dim ButtonTool113 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Acerca de")
        Dim ButtonTool114 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("ConfiguracionDeFirmas")
        Dim ButtonTool115 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("PlaneaciondeBuques")
        Dim ButtonTool116 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("ConsultaDocumentosPago")
        Dim ButtonTool117 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("ConfiguracionDeDirectorios")
        Dim ButtonTool4 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("EstadisticaBuquesConsulta")
        Dim ButtonTool5 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("EstadisticaBuquesCaptura")
        Dim ButtonTool6 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Embarqueydesembarque")
        Dim ButtonTool7 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Revisión de Equipaje")
        Dim ButtonTool9 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Toma de Muestras")
        Dim ButtonTool11 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("FormatoUnicoDeAccesoAlPuerto")
        Dim ButtonTool12 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Accesos")
        Dim ButtonTool13 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("ButtonTool1")
        Dim ButtonTool14 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("AduanaMultiEtiquetado")
        Dim ButtonTool15 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("herramientas")
        Dim ButtonTool16 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("EntradaEquipoComputo")
        Dim ButtonTool18 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("ESSellos")
        Dim ButtonTool21 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("DespachoLugarDistinto")
        Dim ButtonTool22 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("ContenedoresVacios")
        Dim ButtonTool23 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("MermasDesperdicios")
        Dim ButtonTool24 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("SolInfraestructura")
        Dim ButtonTool25 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("SuministroCombustible")
        Dim ButtonTool63 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Supervisor de Ingresos")
        Dim ButtonTool66 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Permiso De Entrada")
        Dim ButtonTool118 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Permiso De Fondeo")
        Dim ButtonTool119 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Permiso De Movimiento")
        Dim ButtonTool120 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Permiso De Salida")
        Dim ButtonTool121 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Carta De No Adeudo")
        Dim ButtonTool122 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Acta De Programacion")
        Dim ButtonTool123 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("supervisor")
        Dim ButtonTool124 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("OrdenCompra")
        Me.lblMiEspacio = New Infragistics.Win.Misc.UltraLabel
        Me._Principal_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me.tolbarBarraDeHerramientas = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me._Principal_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._Principal_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._Principal_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        CType(Me.tolbarBarraDeHerramientas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblMiEspacio
        '
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance1.BackColor2 = System.Drawing.Color.White
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.GlassTop50
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.SizeInPoints = 10.0!
        Appearance1.TextHAlignAsString = "Right"
        Appearance1.TextTrimming = Infragistics.Win.TextTrimming.EllipsisWord
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblMiEspacio.Appearance = Appearance1
        Me.lblMiEspacio.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblMiEspacio.Font = New System.Drawing.Font("Arial", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMiEspacio.Location = New System.Drawing.Point(4, 156)
        Me.lblMiEspacio.Name = "lblMiEspacio"
        Me.lblMiEspacio.Size = New System.Drawing.Size(1181, 33)
        Me.lblMiEspacio.TabIndex = 15
        Me.lblMiEspacio.Text = "Mi espacio"
        Me.lblMiEspacio.WrapText = False
        '
        '_Principal_Toolbars_Dock_Area_Left
        '
        Me._Principal_Toolbars_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Principal_Toolbars_Dock_Area_Left.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Principal_Toolbars_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left
        Me._Principal_Toolbars_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Principal_Toolbars_Dock_Area_Left.InitialResizeAreaExtent = 4
        Me._Principal_Toolbars_Dock_Area_Left.Location = New System.Drawing.Point(0, 156)
        Me._Principal_Toolbars_Dock_Area_Left.Name = "_Principal_Toolbars_Dock_Area_Left"
        Me._Principal_Toolbars_Dock_Area_Left.Size = New System.Drawing.Size(4, 582)
        Me._Principal_Toolbars_Dock_Area_Left.ToolbarsManager = Me.tolbarBarraDeHerramientas
        '
        'tolbarBarraDeHerramientas
        '
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        Me.tolbarBarraDeHerramientas.Appearance = Appearance2
        Me.tolbarBarraDeHerramientas.DesignerFlags = 1
        Me.tolbarBarraDeHerramientas.DockWithinContainer = Me
        Me.tolbarBarraDeHerramientas.DockWithinContainerBaseType = GetType(System.Windows.Forms.Form)
        Me.tolbarBarraDeHerramientas.HideToolbars = True
        Me.tolbarBarraDeHerramientas.MiniToolbar.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool85})
        Me.tolbarBarraDeHerramientas.Ribbon.ApplicationMenu.ToolAreaLeft.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool173})
        ribbonGroup1.Key = "ribbongenerales"
        ButtonTool2.InstanceProps.MinimumSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool8.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ribbonGroup1.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool2, ButtonTool8})
        ribbonDocumentos.Key = "ribbonDocumentos"
        ButtonTool27.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool39.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool52.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool67.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ribbonDocumentos.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool27, ButtonTool39, ButtonTool52, ButtonTool67})
        ribbonGroup2.Key = "ribbonGroup1"
        ButtonTool91.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool111.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ribbonGroup2.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool91, ButtonTool111})
        ribbonGroup3.Key = "ribbonGroup2"
        ribbonGroup3.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool3, ButtonTool17, ButtonTool28, ButtonTool29, ButtonTool30})
        RibbonTab3.Groups.AddRange(New Infragistics.Win.UltraWinToolbars.RibbonGroup() {ribbonGroup1, ribbonDocumentos, ribbonGroup2, ribbonGroup3})
        RibbonTab3.Key = "Principal"
        ribbonConsultaInfOperativa.Key = "ConsultasInformacionOperativa"
        ButtonTool31.InstanceProps.MinimumSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Normal
        ButtonTool31.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Normal
        ButtonTool32.InstanceProps.MinimumSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Normal
        ButtonTool32.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Normal
        ButtonTool33.InstanceProps.MinimumSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Normal
        ButtonTool33.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Normal
        ribbonConsultaInfOperativa.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool31, ButtonTool32, ButtonTool33})
        ribbonConsultaInfAdministrativa.Key = "ConsultasInformacionAdministrativa"
        ButtonTool34.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Normal
        ribbonConsultaInfAdministrativa.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool34})
        RibbonTab4.Groups.AddRange(New Infragistics.Win.UltraWinToolbars.RibbonGroup() {ribbonConsultaInfOperativa, ribbonConsultaInfAdministrativa})
        RibbonTab4.Key = "Consultas"
        ribbonGroup10.Key = "Carga"
        ButtonTool35.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool36.InstanceProps.MinimumSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool37.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ribbonGroup10.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool35, ButtonTool36, ButtonTool37})
        RibbonTab6.Groups.AddRange(New Infragistics.Win.UltraWinToolbars.RibbonGroup() {ribbonGroup10})
        RibbonTab6.Key = "Carga"
        ribbonGroup11.Key = "OperacionBuques"
        ribbonGroup11.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool38, ButtonTool40, ButtonTool41, ButtonTool42, ButtonTool43, ButtonTool44, ButtonTool45, ButtonTool46, ButtonTool47, ButtonTool178})
        ribbonGroup4.Key = "EstadisticasOperacion"
        ribbonGroup4.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool19, ButtonTool20})
        RibbonTab7.Groups.AddRange(New Infragistics.Win.UltraWinToolbars.RibbonGroup() {ribbonGroup11, ribbonGroup4})
        RibbonTab7.Key = "Buques"
        ribbonGroup5.Key = "pagosconsultas"
        ButtonTool48.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool49.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool50.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool51.InstanceProps.MinimumSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ribbonGroup5.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool48, ButtonTool49, ButtonTool50, ButtonTool51, ButtonTool26})
        ribbonGroup9.Key = "Administracion"
        ButtonTool10.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ribbonGroup9.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool10})
        RibbonTab2.Groups.AddRange(New Infragistics.Win.UltraWinToolbars.RibbonGroup() {ribbonGroup5, ribbonGroup9})
        RibbonTab2.Key = "Pagos"
        ribbonGroup7.Key = "AduanaDocumentosGenerales"
        ribbonGroup7.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool53, ButtonTool54, ButtonTool55, ButtonTool175, ButtonTool176, ButtonTool177})
        ribbonGroup8.Key = "AduanaAgenteAduanal"
        ribbonGroup8.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool56, ButtonTool57, ButtonTool58, ButtonTool59})
        ribbonGroup12.Key = "AduanaConsignataria"
        ribbonGroup12.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool60, ButtonTool61, ButtonTool62, ButtonTool64, ButtonTool65})
        RibbonTab5.Groups.AddRange(New Infragistics.Win.UltraWinToolbars.RibbonGroup() {ribbonGroup7, ribbonGroup8, ribbonGroup12})
        RibbonTab5.Key = "Aduana"
        ribbonGroup13.Key = "ribbonGroup1"
        ribbonGroup13.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool68, ButtonTool69, ButtonTool70, ButtonTool71})
        RibbonTab8.Groups.AddRange(New Infragistics.Win.UltraWinToolbars.RibbonGroup() {ribbonGroup13})
        RibbonTab8.Key = "Accesos"
        ribbonGroup14.Key = "Documentos"
        ribbonGroup14.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool72, ButtonTool73, ButtonTool74, ButtonTool75, ButtonTool76})
        RibbonTab9.Groups.AddRange(New Infragistics.Win.UltraWinToolbars.RibbonGroup() {ribbonGroup14})
        RibbonTab9.Key = "Capitania"
        Me.tolbarBarraDeHerramientas.Ribbon.NonInheritedRibbonTabs.AddRange(New Infragistics.Win.UltraWinToolbars.RibbonTab() {RibbonTab3, RibbonTab4, RibbonTab6, RibbonTab7, RibbonTab2, RibbonTab5, RibbonTab8, RibbonTab9})
        Me.tolbarBarraDeHerramientas.Ribbon.Visible = True
        Me.tolbarBarraDeHerramientas.ShowFullMenusDelay = 500
        Me.tolbarBarraDeHerramientas.Style = Infragistics.Win.UltraWinToolbars.ToolbarStyle.Office2007
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        ButtonTool77.SharedProps.AppearancesLarge.Appearance = Appearance3
        ButtonTool77.SharedProps.Caption = "Consultas"
        ButtonTool77.SharedProps.Category = "Publicos"
        ButtonTool77.SharedProps.CustomizerCaption = "Consultas"
        ButtonTool77.SharedProps.Enabled = False
        PopupGalleryTool1.SharedProps.Caption = "PopupGalleryTool1"
        PopupGalleryTool1.SharedProps.Enabled = False
        PopupGalleryTool1.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool1})
        Appearance4.Image = CType(resources.GetObject("Appearance4.Image"), Object)
        ButtonTool78.SharedProps.AppearancesLarge.Appearance = Appearance4
        ButtonTool78.SharedProps.Caption = "Buques"
        ButtonTool78.SharedProps.CustomizerCaption = "Documentos"
        ButtonTool78.SharedProps.Enabled = False
        Appearance5.Image = CType(resources.GetObject("Appearance5.Image"), Object)
        ButtonTool79.SharedProps.AppearancesLarge.Appearance = Appearance5
        ButtonTool79.SharedProps.Caption = "Carga"
        ButtonTool79.SharedProps.Category = "Carga"
        ButtonTool79.SharedProps.CustomizerCaption = "Carga"
        ButtonTool79.SharedProps.Enabled = False
        Appearance6.Image = CType(resources.GetObject("Appearance6.Image"), Object)
        ButtonTool80.SharedProps.AppearancesLarge.Appearance = Appearance6
        ButtonTool80.SharedProps.Caption = "Pagos"
        ButtonTool80.SharedProps.Category = "Operaciones"
        ButtonTool80.SharedProps.CustomizerCaption = "Pagos"
        ButtonTool80.SharedProps.Enabled = False
        ButtonTool81.SharedProps.Caption = "Configuración Escritorio"
        ButtonTool81.SharedProps.Category = "Utilerias"
        ButtonTool81.SharedProps.CustomizerCaption = "Escritorio"
        ButtonTool81.SharedProps.Enabled = False
        ButtonTool81.SharedProps.ToolTipText = "Configuración  de los ""Gadgets"" de información"
        ButtonTool82.SharedProps.Caption = "Catalogos"
        ButtonTool82.SharedProps.Category = "Utilerias"
        ButtonTool82.SharedProps.CustomizerCaption = "Catalogos"
        ButtonTool82.SharedProps.Enabled = False
        Appearance7.Image = CType(resources.GetObject("Appearance7.Image"), Object)
        ButtonTool83.SharedProps.AppearancesLarge.Appearance = Appearance7
        ButtonTool83.SharedProps.Caption = "Aduana"
        ButtonTool83.SharedProps.Category = "Tramites"
        ButtonTool83.SharedProps.CustomizerCaption = "Aduana"
        ButtonTool83.SharedProps.Enabled = False
        ButtonTool84.SharedProps.Caption = "Información de Inicio"
        ButtonTool84.SharedProps.CustomizerCaption = "Inicio"
        ButtonTool84.SharedProps.Enabled = False
        Appearance8.Image = CType(resources.GetObject("Appearance8.Image"), Object)
        ButtonTool86.SharedProps.AppearancesLarge.Appearance = Appearance8
        ButtonTool86.SharedProps.Caption = "Documentación"
        ButtonTool86.SharedProps.Category = "Tramites"
        ButtonTool86.SharedProps.CustomizerCaption = "Documentación"
        ButtonTool86.SharedProps.Enabled = False
        Appearance9.Image = CType(resources.GetObject("Appearance9.Image"), Object)
        ButtonTool87.SharedProps.AppearancesLarge.Appearance = Appearance9
        ButtonTool87.SharedProps.Caption = "Escritorio"
        ButtonTool87.SharedProps.Category = "Publicos"
        ButtonTool87.SharedProps.CustomizerCaption = "Escritorio"
        ButtonTool87.SharedProps.Enabled = False
        ButtonTool88.SharedProps.Caption = "Programación de Buques"
        ButtonTool88.SharedProps.Category = "consultas"
        ButtonTool88.SharedProps.CustomizerCaption = "Programacion de Buques"
        ButtonTool88.SharedProps.Enabled = False
        ButtonTool89.SharedProps.Caption = "Portal de Facturación"
        ButtonTool89.SharedProps.Category = "consultas"
        ButtonTool89.SharedProps.Enabled = False
        ButtonTool90.SharedProps.Caption = "Ocupación del Puerto"
        ButtonTool90.SharedProps.Category = "consultas"
        ButtonTool90.SharedProps.Enabled = False
        ButtonTool92.SharedProps.Caption = "Histórico de Buques"
        ButtonTool92.SharedProps.Category = "consultas"
        ButtonTool92.SharedProps.Enabled = False
        ButtonTool93.SharedProps.Caption = "Consulta de Solicitudes Múltiples"
        ButtonTool93.SharedProps.Category = "Carga"
        ButtonTool93.SharedProps.Enabled = False
        ButtonTool94.SharedProps.Caption = "Deposito de Importación"
        ButtonTool94.SharedProps.Category = "Carga"
        ButtonTool94.SharedProps.Enabled = False
        ButtonTool95.SharedProps.Caption = "Solicitudes Múltiples"
        ButtonTool95.SharedProps.Category = "Carga"
        ButtonTool95.SharedProps.Enabled = False
        ButtonTool96.SharedProps.Caption = "Liberación de Carga"
        ButtonTool96.SharedProps.Category = "Carga"
        ButtonTool96.SharedProps.Enabled = False
        ButtonTool97.SharedProps.Caption = "Liberación Exportación"
        ButtonTool97.SharedProps.Category = "Carga"
        ButtonTool97.SharedProps.Enabled = False
        ButtonTool98.SharedProps.Caption = "Aviso de Arribo"
        ButtonTool98.SharedProps.Category = "Buques"
        ButtonTool98.SharedProps.Enabled = False
        ButtonTool99.SharedProps.Caption = "Modificación Programación"
        ButtonTool99.SharedProps.Category = "Buques"
        ButtonTool99.SharedProps.Enabled = False
        ButtonTool100.SharedProps.Caption = "SAM M3"
        ButtonTool100.SharedProps.Category = "Buques"
        ButtonTool100.SharedProps.Enabled = False
        ButtonTool101.SharedProps.Caption = "Consulta Documentos"
        ButtonTool101.SharedProps.Category = "consultas"
        ButtonTool101.SharedProps.Enabled = False
        ButtonTool102.SharedProps.Caption = "Pago Muellaje"
        ButtonTool102.SharedProps.Category = "Pagos"
        ButtonTool102.SharedProps.Enabled = False
        ButtonTool103.SharedProps.Caption = "Pago Almacenaje"
        ButtonTool103.SharedProps.Category = "Pagos"
        ButtonTool103.SharedProps.Enabled = False
        ButtonTool104.SharedProps.Caption = "Documento Generico"
        ButtonTool104.SharedProps.Category = "Carga"
        ButtonTool104.SharedProps.Enabled = False
        ButtonTool105.SharedProps.Caption = "E/S Herramientas y Equipo"
        ButtonTool105.SharedProps.Category = "Aduana"
        ButtonTool105.SharedProps.Enabled = False
        ButtonTool106.SharedProps.Caption = "Avituallamiento"
        ButtonTool106.SharedProps.Category = "Aduana"
        ButtonTool106.SharedProps.Enabled = False
        ButtonTool107.SharedProps.Caption = "Cambio de Consignación"
        ButtonTool107.SharedProps.Category = "Aduana"
        ButtonTool107.SharedProps.Enabled = False
        ButtonTool108.SharedProps.Caption = "Etiquetado"
        ButtonTool108.SharedProps.Category = "Aduana"
        ButtonTool108.SharedProps.Enabled = False
        ButtonTool109.SharedProps.Caption = "Traspaleo"
        ButtonTool109.SharedProps.Category = "Aduana"
        ButtonTool109.SharedProps.Enabled = False
        ButtonTool110.SharedProps.Caption = "Articulo 23"
        ButtonTool110.SharedProps.Category = "Aduana"
        ButtonTool110.SharedProps.Enabled = False
        ButtonTool112.SharedProps.Caption = "Estados Cuenta Puerto y Atraque"
        ButtonTool112.SharedProps.Category = "consultas"
        ButtonTool112.SharedProps.Enabled = False
        ButtonTool113.SharedProps.Caption = "Acerca de"
        ButtonTool113.SharedProps.Category = "Publicos"
        ButtonTool113.SharedProps.CustomizerCaption = "Acerca de"
        ButtonTool113.SharedProps.Enabled = False
        ButtonTool114.SharedProps.Caption = "Configuración de Firmas"
        ButtonTool114.SharedProps.Enabled = False
        ButtonTool115.SharedProps.Caption = "Planeación de Buques"
        ButtonTool115.SharedProps.Category = "Buques"
        ButtonTool115.SharedProps.Enabled = False
        ButtonTool116.SharedProps.Caption = "Consulta Documentos"
        ButtonTool116.SharedProps.Enabled = False
        ButtonTool117.SharedProps.Caption = "Configuración de Directorios"
        ButtonTool117.SharedProps.Enabled = False
        ButtonTool117.SharedProps.Tag = "API"
        ButtonTool4.SharedProps.Caption = "Consulta de Estadísticas"
        ButtonTool4.SharedProps.Category = "Buques"
        ButtonTool4.SharedProps.CustomizerCaption = "Consulta Estadísticas"
        ButtonTool4.SharedProps.Enabled = False
        ButtonTool5.SharedProps.Caption = "Captura de Operación "
        ButtonTool5.SharedProps.Category = "Buques"
        ButtonTool5.SharedProps.Enabled = False
        ButtonTool6.SharedProps.Caption = "Embarque y desembarque de Mercancías"
        ButtonTool6.SharedProps.Category = "Aduana"
        ButtonTool6.SharedProps.CustomizerCaption = "Embarque y Desambarque de Mercancías"
        ButtonTool6.SharedProps.Enabled = False
        ButtonTool7.SharedProps.Caption = "Revisión de Equipaje"
        ButtonTool7.SharedProps.Category = "Aduana"
        ButtonTool7.SharedProps.CustomizerCaption = "Revisión de Equipaje"
        ButtonTool7.SharedProps.Enabled = False
        ButtonTool9.SharedProps.Caption = "Toma de Muestras"
        ButtonTool9.SharedProps.Category = "Aduana"
        ButtonTool9.SharedProps.CustomizerCaption = "Toma de Muestras"
        ButtonTool9.SharedProps.Enabled = False
        ButtonTool11.SharedProps.Caption = "Formato Unico de Acceso al Puerto"
        ButtonTool11.SharedProps.Category = "Accesos"
        ButtonTool11.SharedProps.Enabled = False
        ButtonTool12.SharedProps.Caption = "Accesos"
        ButtonTool12.SharedProps.Category = "Accesos"
        ButtonTool12.SharedProps.Enabled = False
        ButtonTool13.SharedProps.Caption = "ButtonTool1"
        ButtonTool14.SharedProps.Caption = "ButtonTool2"
        ButtonTool15.SharedProps.Caption = "ButtonTool2"
        ButtonTool16.SharedProps.Caption = "E/S Equipo Computo"
        ButtonTool16.SharedProps.Category = "Aduana"
        ButtonTool16.SharedProps.Enabled = False
        ButtonTool18.SharedProps.Caption = "Entrada Salida de Sellos"
        ButtonTool18.SharedProps.Category = "Aduana"
        ButtonTool18.SharedProps.CustomizerCaption = "ESSellos"
        ButtonTool18.SharedProps.Enabled = False
        ButtonTool21.SharedProps.Caption = "Despacho por Lugar Distinto"
        ButtonTool21.SharedProps.Category = "Aduana"
        ButtonTool21.SharedProps.CustomizerCaption = "Despacho por Lugar Distinto"
        ButtonTool21.SharedProps.Enabled = False
        ButtonTool22.SharedProps.Caption = "Contenedores Vacios"
        ButtonTool22.SharedProps.Category = "Aduana"
        ButtonTool22.SharedProps.CustomizerCaption = "ContenedoresVacios"
        ButtonTool22.SharedProps.Enabled = False
        ButtonTool23.SharedProps.Caption = "Mermas y Desperdicios"
        ButtonTool23.SharedProps.Category = "Aduana"
        ButtonTool23.SharedProps.CustomizerCaption = "MermasDesperdicios"
        ButtonTool23.SharedProps.Enabled = False
        ButtonTool24.SharedProps.Caption = "Solicitud de Infraestructura"
        ButtonTool24.SharedProps.Category = "Buques"
        ButtonTool24.SharedProps.CustomizerCaption = "Solicitud de Infraestructura"
        ButtonTool24.SharedProps.Enabled = False
        ButtonTool25.SharedProps.Caption = "Suministro de Combustible"
        ButtonTool25.SharedProps.Category = "Aduana"
        ButtonTool25.SharedProps.CustomizerCaption = "SuministroCombustible"
        ButtonTool25.SharedProps.Enabled = False
        ButtonTool63.SharedProps.Caption = "Supervisor de Ingresos"
        ButtonTool63.SharedProps.Category = "Accesos"
        ButtonTool63.SharedProps.CustomizerCaption = "Supervisor"
        ButtonTool63.SharedProps.Enabled = False
        ButtonTool66.SharedProps.Caption = "Permiso de Entrada"
        ButtonTool66.SharedProps.Enabled = False
        ButtonTool118.SharedProps.Caption = "Permiso de Fondeo"
        ButtonTool118.SharedProps.Enabled = False
        ButtonTool119.SharedProps.Caption = "Permiso de Movimiento"
        ButtonTool119.SharedProps.Enabled = False
        ButtonTool120.SharedProps.Caption = "Permiso de Salida"
        ButtonTool120.SharedProps.Enabled = False
        ButtonTool121.SharedProps.Caption = "Carta de no adeudo"
        ButtonTool121.SharedProps.Enabled = False
        ButtonTool122.SharedProps.Caption = "Acta de Programacion"
        ButtonTool122.SharedProps.Enabled = False
        ButtonTool123.SharedProps.Caption = "Supervisor"
        ButtonTool123.SharedProps.Category = "Accesos"
        ButtonTool123.SharedProps.Enabled = False
        ButtonTool124.SharedProps.Caption = "Orden Compra"
        ButtonTool124.SharedProps.Category = "Administracion"
        ButtonTool124.SharedProps.Enabled = False
        Me.tolbarBarraDeHerramientas.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool77, PopupGalleryTool1, ButtonTool78, ButtonTool79, ButtonTool80, ButtonTool81, ButtonTool82, ButtonTool83, ButtonTool84, ButtonTool86, ButtonTool87, ButtonTool88, ButtonTool89, ButtonTool90, ButtonTool92, ButtonTool93, ButtonTool94, ButtonTool95, ButtonTool96, ButtonTool97, ButtonTool98, ButtonTool99, ButtonTool100, ButtonTool101, ButtonTool102, ButtonTool103, ButtonTool104, ButtonTool105, ButtonTool106, ButtonTool107, ButtonTool108, ButtonTool109, ButtonTool110, ButtonTool112, ButtonTool113, ButtonTool114, ButtonTool115, ButtonTool116, ButtonTool117, ButtonTool4, ButtonTool5, ButtonTool6, ButtonTool7, ButtonTool9, ButtonTool11, ButtonTool12, ButtonTool13, ButtonTool14, ButtonTool15, ButtonTool16, ButtonTool18, ButtonTool21, ButtonTool22, ButtonTool23, ButtonTool24, ButtonTool25, ButtonTool63, ButtonTool66, ButtonTool118, ButtonTool119, ButtonTool120, ButtonTool121, ButtonTool122, ButtonTool123, ButtonTool124})
        '
        '_Principal_Toolbars_Dock_Area_Right
        '
        Me._Principal_Toolbars_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Principal_Toolbars_Dock_Area_Right.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Principal_Toolbars_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._Principal_Toolbars_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Principal_Toolbars_Dock_Area_Right.InitialResizeAreaExtent = 4
        Me._Principal_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(1185, 156)
        Me._Principal_Toolbars_Dock_Area_Right.Name = "_Principal_Toolbars_Dock_Area_Right"
        Me._Principal_Toolbars_Dock_Area_Right.Size = New System.Drawing.Size(4, 582)
        Me._Principal_Toolbars_Dock_Area_Right.ToolbarsManager = Me.tolbarBarraDeHerramientas
        '
        '_Principal_Toolbars_Dock_Area_Top
        '
        Me._Principal_Toolbars_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Principal_Toolbars_Dock_Area_Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Principal_Toolbars_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Top
        Me._Principal_Toolbars_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Principal_Toolbars_Dock_Area_Top.Location = New System.Drawing.Point(0, 0)
        Me._Principal_Toolbars_Dock_Area_Top.Name = "_Principal_Toolbars_Dock_Area_Top"
        Me._Principal_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(1189, 156)
        Me._Principal_Toolbars_Dock_Area_Top.ToolbarsManager = Me.tolbarBarraDeHerramientas
        '
        '_Principal_Toolbars_Dock_Area_Bottom
        '
        Me._Principal_Toolbars_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Principal_Toolbars_Dock_Area_Bottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Principal_Toolbars_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._Principal_Toolbars_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Principal_Toolbars_Dock_Area_Bottom.InitialResizeAreaExtent = 4
        Me._Principal_Toolbars_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 738)
        Me._Principal_Toolbars_Dock_Area_Bottom.Name = "_Principal_Toolbars_Dock_Area_Bottom"
        Me._Principal_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(1189, 4)
        Me._Principal_Toolbars_Dock_Area_Bottom.ToolbarsManager = Me.tolbarBarraDeHerramientas
        '
        'Principal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1189, 742)
        Me.Controls.Add(Me.lblMiEspacio)
        Me.Controls.Add(Me._Principal_Toolbars_Dock_Area_Left)
        Me.Controls.Add(Me._Principal_Toolbars_Dock_Area_Right)
        Me.Controls.Add(Me._Principal_Toolbars_Dock_Area_Top)
        Me.Controls.Add(Me._Principal_Toolbars_Dock_Area_Bottom)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IsMdiContainer = True
        Me.Name = "Principal"
        Me.Text = "El puerto en tu Oficina"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.tolbarBarraDeHerramientas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents _Principal_Toolbars_Dock_Area_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Principal_Toolbars_Dock_Area_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Principal_Toolbars_Dock_Area_Top As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Principal_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents lblMiEspacio As Infragistics.Win.Misc.UltraLabel
    Public WithEvents tolbarBarraDeHerramientas As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager
End Class
