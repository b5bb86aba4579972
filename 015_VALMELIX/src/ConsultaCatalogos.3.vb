Imports VALMELIX.WSEDIV2Catalogos

' The rest of ConsultaCatalogos: Init, the update banner and the loaders that actualizaCatalogo
' dispatches by each check box's Tag (and those it runs on every update), written like the loaders
' of ConsultaCatalogos.vb/.2.vb: one attempt at the service; a failed or empty answer keeps the
' table's rows; the rows are replaced only when an answer arrives.
Partial Public Class ConsultaCatalogos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' pOrigen "inicio" (after login, when configuracion.xml asks for a catalog update) shows the
    ''' update banner; "menu" (the ribbon's Catalogos tool) opens the form to choose and update.
    ''' </summary>
    Public Sub Init(ByVal pOrigen As String)
        FCatalogos = Me
        pVariantePassword = ""
        If pOrigen = "inicio" Then
            Me.InitBasicDrawFilterLabel(True)
        End If
    End Sub

    Private Sub InitBasicDrawFilterLabel(Optional ByVal pStart As Boolean = True)
        lblUpdateMessage.Visible = pStart
    End Sub

#Region "Carga de catalogos"

    ''' <summary>
    ''' Replaces the rows of pTabla with one row per element of the service's answer (pCampos gives
    ''' the row's values in the table's column order). A service failure or Nothing keeps the rows;
    ''' a failure goes on to the caller, which names the catalog in its message.
    ''' </summary>
    Private Sub llenaTabla(ByVal pTabla As DataTable, ByVal pServicio As Func(Of Object), ByVal pCampos As Func(Of Object, Object()))
        Dim datos As Object = Nothing
        For i As Integer = 1 To 1
            Try
                datos = pServicio()
                If datos IsNot Nothing Then Exit For
            Catch ex As Exception
                datos = Nothing
                Throw
            End Try
        Next
        If datos Is Nothing Then Exit Sub

        pTabla.Clear()
        pTabla.AcceptChanges()
        pbarProgresoIndividual.Maximum = datos.Length - 1
        pbarProgresoIndividual.Value = 0
        pbarProgresoIndividual.Step = 1
        For Each dato As Object In datos
            pTabla.Rows.Add(pCampos(dato))
            pbarProgresoIndividual.PerformStep()
        Next
        pTabla.AcceptChanges()
    End Sub

    Private Function usuarioCatalogos() As WSEDIV2Catalogos.ValidaUsuario
        Dim valUsr As New WSEDIV2Catalogos.ValidaUsuario
        With valUsr
            .NEmpresa = Mod_valmelix.PAR_DatosUsuario.NEmpresa
            .nidempresa = Mod_valmelix.PAR_DatosUsuario.nidempresa
            .nidusuario = Mod_valmelix.PAR_DatosUsuario.nidusuario
            .NUsuario = Mod_valmelix.PAR_DatosUsuario.NUsuario
            .patente = Mod_valmelix.PAR_DatosUsuario.patente
        End With
        Return valUsr
    End Function

    ''' <summary>Companies of one role, their fields decoded as in emp_pilotos.</summary>
    Private Sub empresasPorRol(ByVal pTabla As DataTable, ByVal pRol As String, ByVal pCampos As Func(Of Object, Object()), ByVal pNombre As String)
        Try
            Dim valUsr As WSEDIV2Catalogos.ValidaUsuario = usuarioCatalogos()
            llenaTabla(pTabla, Function() WS_WSEDIV2Catalogos.Empresas(valUsr, pRol), pCampos)
        Catch ex As Exception
            MessageBox.Show("Problema con el catalogo de " & pNombre)
        End Try
    End Sub

    Private Function des(ByVal pValor As String) As String
        Return DesEncriptado(pValor, Me.pVariantePassword)
    End Function

    Private Sub configuracionSamM3()
    End Sub

    Private Sub areas()
        Try
            llenaTabla(dsc.AREAS, Function() WS_WSEDIV2Catalogos.Areas, Function(a) New Object() {a.area, a.desc_area})
        Catch ex As Exception
            MessageBox.Show("Problema con el catalogo de areas")
        End Try
    End Sub

    Private Sub areasAlmacen()
        Try
            llenaTabla(dsc.AREAS_ALM, Function() WS_WSEDIV2Catalogos.Areas_Almacen, Function(a) New Object() {a.desc_area_alm, a.area_alm, a.almacen, a.paga_almacenaje, a.deposito_autos})
        Catch ex As Exception
            MessageBox.Show("Problema con el catalogo de areas almacen")
        End Try
    End Sub

    Private Sub agentesAduanal()
        Try
            llenaTabla(dsc.AGENTE_ADUANAL, Function() WS_WSEDIV2Catalogos.AgenteAduanal(PAR_ControlMensajes.ParametroNuevo), _
                       Function(a) New Object() {a.ag_aduanal, a.nom_agente, a.patente, a.rfc, a.Responsable, a.Representante})
        Catch ex As Exception
            MessageBox.Show("Problema con el catalogo de agentes aduanales")
        End Try
    End Sub

    ''' <summary>Refreshes the fields of the agents already in AGENTE_ADUANAL, as buquesActualizacion does for BUQUES.</summary>
    Private Sub agentesAduanalActualizacion()
        Dim agentes() As WSEDIV2Catalogos.AgenteAduanal = Nothing
        Try
            For i As Integer = 1 To 1
                Try
                    agentes = WS_WSEDIV2Catalogos.AgenteAduanal(PAR_ControlMensajes.ParametroActualizacion)
                    If agentes IsNot Nothing Then Exit For
                Catch ex As Exception
                    agentes = Nothing
                    Throw
                End Try
            Next
            If agentes Is Nothing Then Exit Sub
            For Each a As WSEDIV2Catalogos.AgenteAduanal In agentes
                For Each fila As DataRow In dsc.AGENTE_ADUANAL.Select("AG_ADUANAL = '" & a.ag_aduanal & "'")
                    fila("NOM_AGENTE") = a.nom_agente
                    fila("PATENTE") = a.patente
                    fila("RFC") = a.rfc
                    fila("RESPONSABLE") = a.Responsable
                    fila("REPRESENTANTE") = a.Representante
                Next
            Next
            dsc.AGENTE_ADUANAL.AcceptChanges()
        Catch ex As Exception
            MessageBox.Show("Problema con el catalogo de agentes aduanales-actualización")
        End Try
    End Sub

    ''' <summary>Appends the vessels after the last one held, as ConsultaSeleccion.buques does.</summary>
    Private Sub buques()
        Dim nuevos() As WSEDIV2Catalogos.Buques = Nothing
        Try
            Dim ultimo As String = "0"
            If dsc.BUQUES.Count > 0 Then ultimo = dsc.BUQUES.Rows(dsc.BUQUES.Count - 1)("BUQUE").ToString
            For i As Integer = 1 To 1
                Try
                    nuevos = WS_WSEDIV2Catalogos.Buques(ultimo, PAR_ControlMensajes.ParametroNuevo)
                    If nuevos IsNot Nothing Then Exit For
                Catch ex As Exception
                    nuevos = Nothing
                    Throw
                End Try
            Next
            If nuevos Is Nothing Then Exit Sub
            For Each b As WSEDIV2Catalogos.Buques In nuevos
                If dsc.BUQUES.Select("BUQUE = '" & b.buque & "'").Length = 0 Then
                    dsc.BUQUES.AddBUQUESRow(b.buque, b.desc_buque, b.pais, b.nom_pais, b.tipo_buq, b.calado, b.eslora, b.ganchos, b.trb, b.manga, b.puntal, b.num_serie, b.numeral, b.trn)
                End If
            Next
            dsc.BUQUES.AcceptChanges()
        Catch ex As Exception
            MessageBox.Show("Problema con el catalogo de buques")
        End Try
    End Sub

    ''' <summary>Refreshes the vessels already held, as ConsultaSeleccion.buquesActualizacion does.</summary>
    Private Sub buquesActualizacion()
        Dim cambios() As WSEDIV2Catalogos.Buques = Nothing
        Try
            For i As Integer = 1 To 1
                Try
                    cambios = WS_WSEDIV2Catalogos.Buques("0", PAR_ControlMensajes.ParametroActualizacion)
                    If cambios IsNot Nothing Then Exit For
                Catch ex As Exception
                    cambios = Nothing
                    Throw
                End Try
            Next
            If cambios Is Nothing Then Exit Sub
            For Each b As WSEDIV2Catalogos.Buques In cambios
                For Each fila As DataRow In dsc.BUQUES.Select("BUQUE = '" & b.buque & "'")
                    fila("DESC_BUQUE") = b.desc_buque
                    fila("PAIS") = b.pais
                    fila("NOM_PAIS") = b.nom_pais
                    fila("TIPO_BUQ") = b.tipo_buq
                    fila("CALADO") = b.calado
                    fila("ESLORA") = b.eslora
                    fila("GANCHOS") = b.ganchos
                    fila("TRB") = b.trb
                    fila("MANGA") = b.manga
                    fila("PUNTAL") = b.puntal
                    fila("NUM_SERIE") = b.num_serie
                    fila("NUMERAL") = b.numeral
                    fila("TRN") = b.trn
                Next
            Next
            dsc.BUQUES.AcceptChanges()
        Catch ex As Exception
            MessageBox.Show("Problema con el catalogo de buques-actualización")
        End Try
    End Sub

    Private Sub buquesAtracados()
        Try
            llenaTabla(dsc.BUQUESATRACADOS, Function() WS_WSEDIV2Catalogos.buquesAtracados, _
                       Function(b) New Object() {b.vid, b.buque, b.nombuque, b.muellepro, b.ffondeo, b.fatraque, b.bandera, b.nompais, b.eslora, b.calado, b.descripcarga, b.tons, b.paisorigen, b.paisdestino, b.naviera, b.registro, b.enmienda})
        Catch ex As Exception
            MessageBox.Show("Problema con el catalogo de buques atracados")
        End Try
    End Sub

    Private Sub buquesFondeados()
        Try
            llenaTabla(dsc.BUQUESFONDEADOS, Function() WS_WSEDIV2Catalogos.buquesFondeados, _
                       Function(b) New Object() {b.vid, b.buque, b.nombuque, b.feta, b.heta, b.paisbuque, b.registro, b.eslora, b.calado, b.muelle, b.dc, b.descripcarga, b.toneladas, b.origendestino, b.nommaniobrista, b.naviera, b.nomnaviera, b.ffondeo, b.hfondeo, b.causa, b.tmanifiesto, b.tplaneacion})
        Catch ex As Exception
            MessageBox.Show("Problema con el catalogo de buques fondeados")
        End Try
    End Sub

    Private Sub buquesOperacion()
        Try
            llenaTabla(dsc.BUQUESOPERACION, Function() WS_WSEDIV2Catalogos.BuquesOperacion, Function(b) New Object() {b.nid, b.descripcion, b.cbaja, b.requiereManiobrista})
        Catch ex As Exception
            MessageBox.Show("Problema con el catalogo de operación de buques")
        End Try
    End Sub

    Private Sub buquesProgramados()
        Try
            llenaTabla(dsc.BUQUESPROGRAMADOS, Function() WS_WSEDIV2Catalogos.buquesProgramados, _
                       Function(b) New Object() {b.vid, b.buque, b.nombuque, b.feta, b.heta, b.paisbuque, b.registro, b.eslora, b.calado, b.muelle, b.dc, b.descripcarga, b.toneladas, b.origendestino, b.nommaniobrista, b.naviera, b.nomnaviera, b.ffondeo, b.hfondeo, b.fetf, b.hetf, b.fatraque, b.hatraque, b.nidmuelle})
        Catch ex As Exception
            MessageBox.Show("Problema con el catalogo de buquesProgramados")
        End Try
    End Sub

    Private Sub conductores()
        Try
            Dim valUsr As WSEDIV2Catalogos.ValidaUsuario = usuarioCatalogos()
            llenaTabla(dsc.CONDUCTORES, Function() WS_WSEDIV2Catalogos.Conductores(valUsr, ""), _
                       Function(c) New Object() {c.nidconductor, c.nombre, c.apellidopat, c.apellidomat, c.licencia, c.calle, c.fnacimiento, c.numext, c.numint, c.colonia, c.cp, c.ciudad, c.estado, c.nidempresa, c.identificador, c.nombre_empresa})
        Catch ex As Exception
            MessageBox.Show("Problema con el catalogo de conductores")
        End Try
    End Sub

    Private Sub muellesDisponibles()
        Try
            llenaTabla(dsc.MUELLESDISPONIBLES, Function() WS_WSEDIV2Catalogos.DispMuelles, Function(m) New Object() {m.vid, m.muelle, m.buque, m.idmuelle, m.fatraque})
        Catch ex As Exception
            MessageBox.Show("Problema con el catalogo de muelles disponibles")
        End Try
    End Sub

    Private Sub embalajes()
        Try
            llenaTabla(dsc.EMBALAJES, Function() WS_WSEDIV2Catalogos.Embalaje, Function(e) New Object() {e.embalaje, e.desc_embalaje})
        Catch ex As Exception
            MessageBox.Show("Problema con el catalogo de embalajes")
        End Try
    End Sub

    Private Sub empresas()
        empresasPorRol(dsc.EMPRESAS, "0", Function(e) New Object() {des(e.nid), des(e.nombre), des(e.recinto), des(e.sip_patente), des(e.sip_naviera), des(e.sip_maniobrista)}, "empresas")
    End Sub

    Private Sub equipos()
        Try
            llenaTabla(dsc.EQUIPOS, Function() WS_WSEDIV2Catalogos.Equipo, Function(e) New Object() {e.equipo, e.desc_equipo})
        Catch ex As Exception
            MessageBox.Show("Problema con el catalogo de equipos")
        End Try
    End Sub

    Private Sub estadosDoc()
        Try
            llenaTabla(dsc.ESTADOSDOC, Function() WS_WSEDIV2Catalogos.EstadosDoc, Function(e) New Object() {e.nid, e.nombre})
        Catch ex As Exception
            MessageBox.Show("Problema con el catalogo de estados de documento")
        End Try
    End Sub

    ''' <summary>The roles of the user's companies, as the login returned them.</summary>
    Private Sub empresa_rol()
        Try
            llenaTabla(dsc.EMPRESA_ROL, Function() Mod_valmelix.PAR_DatosUsuario.DEmpresaRol, Function(r) New Object() {r.nidempresa, r.nidrol})
        Catch ex As Exception
            MessageBox.Show("Problema con el catalogo de empresa rol")
        End Try
    End Sub

    Private Sub emp_transportes()
        empresasPorRol(dsc.EMP_TRANSPORTES, "1", Function(e) New Object() {des(e.nid), des(e.nombre)}, "transportistas")
    End Sub

    Private Sub emp_recintos()
        empresasPorRol(dsc.EMP_RECINTOS, "2", Function(e) New Object() {des(e.nid), des(e.nombre), "", "", des(e.recinto)}, "recintos")
    End Sub

    Private Sub emp_maniobristas()
        empresasPorRol(dsc.EMP_MANIOBRISTAS, "3", Function(e) New Object() {des(e.nid), des(e.nombre), des(e.recinto)}, "maniobristas")
    End Sub

    Private Sub muelles()
        Try
            llenaTabla(dsc.MUELLES, Function() WS_WSEDIV2Catalogos.Muelles, _
                       Function(m) New Object() {m.muelle, m.nombre, m.longitud, m.profundidad, m.area, m.excentoatraque, m.excentocabotaje, m.excentopuerto, m.excentodesc, m.obs, m.muelleref, m.status, m.tipomuelle, m.coord, m.indicemuelle, m.cbaja})
        Catch ex As Exception
            MessageBox.Show("Problema con el catalogo de muelles")
        End Try
    End Sub

    Private Sub productos()
        Try
            llenaTabla(dsc.PRODUCTOS, Function() WS_WSEDIV2Catalogos.Productos, Function(p) New Object() {p.producto, p.nom_producto})
        Catch ex As Exception
            MessageBox.Show("Problema con el catalogo de productos")
        End Try
    End Sub

    Private Sub paises()
        Try
            llenaTabla(dsc.PAISES, Function() WS_WSEDIV2Catalogos.Paises, Function(p) New Object() {p.pais, p.nom_pais, p.paism3})
        Catch ex As Exception
            MessageBox.Show("Problema con el catalogo de paises")
        End Try
    End Sub

    ''' <summary>All ports; the name is stored as ConsultaSeleccion.puertos stores it ("name-country").</summary>
    Private Sub puertos()
        Try
            llenaTabla(dsc.PUERTOS, Function() WS_WSEDIV2Catalogos.Puertos("0"), Function(p) New Object() {p.puerto, p.nom_puerto + "-" + p.pais, p.pais, p.puertom3})
        Catch ex As Exception
            MessageBox.Show("Problema con el catalogo de puertos")
        End Try
    End Sub

    Private Sub recintos()
        Try
            llenaTabla(dsc.RECINTOS, Function() WS_WSEDIV2Catalogos.Recintos, Function(r) New Object() {r.clave, r.acronimo, r.razonsocial, r.clave})
        Catch ex As Exception
            MessageBox.Show("Problema con el catalogo de recintos")
        End Try
    End Sub

    Private Sub regimenes()
        Try
            llenaTabla(dsc.REGIMENES, Function() WS_WSEDIV2Catalogos.Regimenes, Function(r) New Object() {r.clave, r.descripcion})
        Catch ex As Exception
            MessageBox.Show("Problema con el catalogo de regimenes")
        End Try
    End Sub

    Private Sub tipoDocumentos()
        Try
            llenaTabla(dsc.TIPO_DOCUMENTOS, Function() WS_WSEDIV2Catalogos.Tipo_Documentos, Function(t) New Object() {t.nid, t.nombre, t.codigo, t.cbaja})
        Catch ex As Exception
            MessageBox.Show("Problema con el catalogo de tipo de documentos")
        End Try
    End Sub

    Private Sub tiposCarga()
        Try
            llenaTabla(dsc.TIPOS_CARGA, Function() WS_WSEDIV2Catalogos.Tipos_Carga, Function(t) New Object() {t.tipocarga, t.desctipocarga, t.cveclasificacion, t.clasificacion})
        Catch ex As Exception
            MessageBox.Show("Problema con el catalogo de tipos de carga")
        End Try
    End Sub

    Private Sub transportes()
        Try
            Dim valUsr As WSEDIV2Catalogos.ValidaUsuario = usuarioCatalogos()
            llenaTabla(dsc.TRANSPORTES, Function() WS_WSEDIV2Catalogos.Transportes(valUsr, ""), _
                       Function(t) New Object() {t.sid, t.identificador, t.nidempresa, t.nombre_empresa, t.numeroeconomico, t.modelo, t.placa, t.marca, t.color, t.conductor, t.nidtransporte})
        Catch ex As Exception
            MessageBox.Show("Problema con el catalogo de transportes")
        End Try
    End Sub

    Private Sub tipoArticulos()
        Try
            llenaTabla(dsc.TIPOS_ARTICULOS, Function() WS_WSEDIV2Catalogos.Tipo_Ariculos, Function(t) New Object() {t.articulo, t.nombre, t.descripcion, t.tipo_maniobra})
        Catch ex As Exception
            MessageBox.Show("Problema con el catalogo de tipo de articulos")
        End Try
    End Sub

    Private Sub tiposmov()
        Try
            llenaTabla(dsc.TIPOSMOV, Function() WS_WSEDIV2Catalogos.Tipos_Mov, Function(t) New Object() {t.tipo_mov, t.desc_mov})
        Catch ex As Exception
            MessageBox.Show("Problema con el catalogo de tipos de movimiento")
        End Try
    End Sub

    Private Sub conceptosmov()
        Try
            llenaTabla(dsc.CONCEPTOSMOV, Function() WS_WSEDIV2Catalogos.Conceptos_Mov, Function(c) New Object() {c.tipo_mov, c.cve_concepto, c.desc_concepto, c.modulo, c.acuse, c.tipo_maniobra})
        Catch ex As Exception
            MessageBox.Show("Problema con el catalogo de conceptos de movimiento")
        End Try
    End Sub

    ''' <summary>The access catalogs of CatalogosEJB: nid, nombre, cbaja (and codigo, for the tables that keep it).</summary>
    Private Sub catalogoAcceso(ByVal pTabla As DataTable, ByVal pServicio As Func(Of Object), ByVal pNombre As String, Optional ByVal pConCodigo As Boolean = False)
        Try
            llenaTabla(pTabla, pServicio, Function(t) If(pConCodigo, New Object() {t.nid, t.nombre, t.cbaja, t.codigo}, New Object() {t.nid, t.nombre, t.cbaja}))
        Catch ex As Exception
            MessageBox.Show("Problema con el catalogo de " & pNombre)
        End Try
    End Sub

    Private Sub tipoAreasAcceso()
        catalogoAcceso(dsc.AREA_ACCESO, Function() WS_WSEDIV2CatalogosEJB.catAreaAcceso, "areas de acceso")
    End Sub

    Private Sub tipoTramiteAcceso()
        catalogoAcceso(dsc.TIPOTRAMITE_ACCESO, Function() WS_WSEDIV2CatalogosEJB.catTipoTramiteAcceso, "tipo tramite acceso")
    End Sub

    Private Sub tipoAccesoPersonal()
        catalogoAcceso(dsc.TIPOACCESO_PERSONAL, Function() WS_WSEDIV2CatalogosEJB.catTipoAccesoPersonal, "tipo acceso", True)
    End Sub

    Private Sub tipoPersonalAcceso()
        catalogoAcceso(dsc.TIPOPERSONAL_ACCESO, Function() WS_WSEDIV2CatalogosEJB.catTipoPersonalAcceso, "tipo personal acceso", True)
    End Sub

    Private Sub tipoEmpresaAcceso()
        catalogoAcceso(dsc.TIPOEMPRESA_ACCESO, Function() WS_WSEDIV2CatalogosEJB.catTipoEmpresaAcceso, "tipo empresa acceso")
    End Sub

    Private Sub tipoSolicitudAcceso()
        catalogoAcceso(dsc.TIPOSOLICITUD_ACCESO, Function() WS_WSEDIV2CatalogosEJB.catTipoSolicitudAcceso, "tipo solicitud acceso")
    End Sub

    Private Sub tipoArchivoAcceso()
        catalogoAcceso(dsc.TIPOARCHIVO_ACCESO, Function() WS_WSEDIV2CatalogosEJB.catTipoArchivoAcceso, "tipo archivo solicitud")
    End Sub

    Private Sub tipoSolicitudTramiteAcceso()
        Try
            llenaTabla(dsc.TIPOSOLICITUD_TRAMITE, Function() WS_WSEDIV2CatalogosEJB.catTipoSolicitudTramiteAcceso, Function(t) New Object() {t.nidtiposolicitud, t.nidtipotramite})
        Catch ex As Exception
            MessageBox.Show("Problema con el catalogo de tipo sol tramite")
        End Try
    End Sub

    ''' <summary>The customs catalogs of CatalogosEJB (ClsTipoCatalogo: nid, descripcion, cbaja).</summary>
    Private Sub catalogoTipo(ByVal pTabla As DataTable, ByVal pServicio As Func(Of Object), ByVal pNombre As String)
        Try
            llenaTabla(pTabla, pServicio, Function(t) New Object() {t.nid, t.descripcion, t.cbaja})
        Catch ex As Exception
            MessageBox.Show("Problema con el catalogo: " & pNombre)
        End Try
    End Sub

    Private Sub tipoEtiquetados()
        catalogoTipo(dsc.TIPO_ETIQUETADOS, Function() WS_WSEDIV2CatalogosEJB.catTipoEtiquetas(""), "Tipo Etiquetados")
    End Sub

    Private Sub tipoUnidades()
        catalogoTipo(dsc.TIPO_UNIDADES, Function() WS_WSEDIV2CatalogosEJB.catTipoUnidades(""), "Tipo Unidades")
    End Sub

    Private Sub tipoTraspaleos()
        catalogoTipo(dsc.TIPO_TRASPALEOS, Function() WS_WSEDIV2CatalogosEJB.catTipoTraspaleos(""), "Tipo Traspaleos")
    End Sub

    Private Sub tipoCombustible()
        catalogoTipo(dsc.TIPO_COMBUSTIBLE, Function() WS_WSEDIV2CatalogosEJB.catTipoCombustible(""), "Tipo Combustible")
    End Sub

    ' No operation of the services serves these catalogs: their tables are kept (and written to
    ' catalogos\ as they stand, so the screens that read them find the file).
    Private Sub terminoCarga()
        dsc.TERMINO_CARGA.AcceptChanges()
    End Sub

    Private Sub emp_avituallamiento()
        dsc.EMP_AVITUALLAMIENTO.AcceptChanges()
    End Sub

    ''' <summary>The suppliers that 016's supplier documents name by their company nid: the companies of role 12.</summary>
    Private Sub emp_proveedores()
        empresasPorRol(dsc.EMP_PROVEEDORES, "12", Function(e) New Object() {des(e.nid), des(e.nombre), des(e.recinto)}, "proveedores")
    End Sub

#End Region

End Class
