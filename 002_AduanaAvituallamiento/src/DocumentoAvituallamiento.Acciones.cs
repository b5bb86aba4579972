namespace AduanaAvituallamiento {
  using System;
  using System.Data;
  using System.Windows.Forms;
  using Microsoft.VisualBasic;
  using Microsoft.VisualBasic.CompilerServices;
  using MdlGeneralesEX;
  using MdlGeneralesEX.WSEDIV2ControlEJB;
  using static MdlGeneralesEX.Mod_valmelix;
  using static MdlGeneralesEX.mdlGenerales;

  /// <summary>
  /// The screen's work, on the pattern of the Visual Basic customs screens (documentoComputo,
  /// documentoAduanaMultSuministro): Init, the IPantallaDeDocumento members, the toolbar's actions and the document's
  /// create ("I"), update ("U") and load through AduanaMultipleDocumento / DocumentoConsulta. The document
  /// goes to customs (company 9); its detail is one ClsAduanaMultiple holding the vessel and one
  /// ClsAduanaMultipleAvitualla per material row, each with the voyage.
  /// </summary>
  public partial class DocumentoAvituallamiento {

    /// <summary>
    /// As the other screens: clear, load the document (a new one when pObjDocumento is 0), disable every
    /// field, enable the buttons by state and role, open what the state allows, then run the initial action.
    /// </summary>
    public override void Init(enumEstadoDeDocumento penumEstadoDoc, enumTipoDocumento pTipoDocumento, enumRolesUsuario pTipoRolDocumento, int pObjDocumento = 0, object pParent = null, enumAccionesDeDocumento penumAccionInicialDeDocumento = enumAccionesDeDocumento.SinAccion) {
      PAR_ControlMensajes = new clControlMensajes().ActualizaControlMensajes();
      try {
        limpiarControles(this);
        gEstadoDocumentoActual = penumEstadoDoc;
        gobjParent = pParent;
        this.pTipoRolDocumento = (int)pTipoRolDocumento;
        gTipoDocumento = pTipoDocumento;
        if (pObjDocumento == 0) {
          gobjEJBDocumento = new ClsDocumento();
        } else {
          obtenerDocumento(pObjDocumento);
        }
        habilitaDeshabilitaControles(this, false);
        habilitaBotonesPorEstado(gEstadoDocumentoActual, this.pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento);
        habilitarDeshabilitarCaptura();
        switch (penumAccionInicialDeDocumento) {
          case enumAccionesDeDocumento.Aprobar: Aprobar(); break;
          case enumAccionesDeDocumento.Autoasignar: Autoasignar("", ""); break;
          case enumAccionesDeDocumento.Copiar: Copiar(); break;
          case enumAccionesDeDocumento.Grabar: Guardar(); break;
          case enumAccionesDeDocumento.Imprimir: imprimirDocumento(); break;
          case enumAccionesDeDocumento.MostrarIncidencias: mostrarIncidencias(gobjEJBDocumento); break;
          case enumAccionesDeDocumento.Nuevo: Nuevo(); break;
          case enumAccionesDeDocumento.Rechazar: Rechazar(); break;
        }
      } catch (Exception) {
        MessageBox.Show("´Código(3):Problema al cargar el documento, Informe al administrador del sistema documento:" + gobjEJBDocumento.codigo_de_documento);
      }
    }

    /// <summary>
    /// The owner company captures a new or pending document (except the customs comments and the
    /// supervisor's observations); anyone else, and every other state, sees it read-only, with the
    /// supervisor's observations open to the authority role and the customs comments to the applicant.
    /// </summary>
    public override void habilitarDeshabilitarCaptura() {
      if ((gEstadoDocumentoActual == enumEstadoDeDocumento.En_Creacion || gEstadoDocumentoActual == enumEstadoDeDocumento.PendienteDeAprobacion) && tieneElRolUsuario(pTipoRolDocumento).Equals(PAR_ControlMensajes.RespuestaCorrecta)) {
        if (gobjEJBDocumento.nidempresa == PAR_ValidaUsuario.nidempresa) {
          habilitaDeshabilitaControles(this, true);
          habilitaDeshabilitaControlesPorNombre(this, false, "txtReferenciaAduana");
          habilitaDeshabilitaControlesPorNombre(this, false, "txtobservacionessupervisor");
          // What soloLectura set for a signed document, taken back when Nuevo opens one in the same window.
          txtDescripcion.ReadOnly = false;
          UcVehiculos1.paraEditar();
          UcArchivos1.paraEditar();
          gridRelacionEquipo.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.True;
        } else {
          soloLectura();
          if (tieneElRolUsuario((int)enumRolesUsuario.Autoridad).Equals(PAR_ControlMensajes.RespuestaCorrecta)) {
            txtobservacionessupervisor.ReadOnly = false;
          }
          if (tieneElRolUsuario((int)enumRolesUsuario.Solicitante).Equals(PAR_ControlMensajes.RespuestaCorrecta)) {
            txtReferenciaAduana.ReadOnly = false;
          }
        }
      } else if (gEstadoDocumentoActual == enumEstadoDeDocumento.Rechazado || gEstadoDocumentoActual == enumEstadoDeDocumento.Aprobado || gEstadoDocumentoActual == enumEstadoDeDocumento.Terminado || gEstadoDocumentoActual == enumEstadoDeDocumento.Cancelado || gEstadoDocumentoActual == enumEstadoDeDocumento.PendienteDeAprobacion) {
        soloLectura();
      }
      txtCodigo.Enabled = false;
      txtEmisor.Enabled = false;
      txtEstado.Enabled = false;
      dtpFechaDeCreacion.Enabled = false;
      cmbTipoMovimiento.Enabled = false;
    }

    /// <summary>Enabled but read-only: the texts can be read and scrolled, the lists browsed.</summary>
    private void soloLectura() {
      UcArchivos1.Enabled = true;
      UcArchivos1.paraVisualizar();
      UcVehiculos1.paraVisualizar();
      txtDescripcion.Enabled = true;
      txtDescripcion.ReadOnly = true;
      txtReferenciaAduana.Enabled = true;
      txtReferenciaAduana.ReadOnly = true;
      txtobservacionessupervisor.Enabled = true;
      txtobservacionessupervisor.ReadOnly = true;
      gridRelacionEquipo.Enabled = true;
      gridRelacionEquipo.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False;
    }

    /// <summary>A new provisioning document of the user's company, to be programmed within 15 days.</summary>
    public override void Nuevo() {
      if (validaPermisoDeCreacion(enumTipoDocumento.Avituallamiento)) {
        gobjEJBDocumento = new ClsDocumento();
        gEstadoDocumentoActual = enumEstadoDeDocumento.En_Creacion;
        gobjEJBDocumento.nidempresa = PAR_ValidaUsuario.nidempresa;
        gobjEJBDocumento.tipodocumento = ((int)enumTipoDocumento.Avituallamiento).ToString();
        limpiarControles(this);
        DS_Auxiliar1.RelacionAvituallamiento.Clear();
        txtEmisor.Text = PAR_ValidaUsuario.NUsuario;
        txtEstado.Text = "Nuevo";
        txtCodigo.Text = "En Elaboración";
        cmbTipoMovimiento.Value = 1;
        BarraSuperior1.tlbarBtnIzq.Visible = false;
        BarraSuperior1.tlbarBtnDer.Visible = false;
        habilitarDeshabilitarCaptura();
        habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento);
        fechaInicio.MinDate = DateTime.Today;
        fechaFin.MinDate = DateTime.Today;
        fechaInicio.MaxDate = DateTime.Today.AddDays(15);
        fechaFin.MaxDate = DateTime.Today.AddDays(15);
      } else {
        MessageBox.Show("El Documento no debe ser creado por miembros de API");
      }
      EnlazarControles();
    }

    /// <summary>Validate, check the document is the user's, store the changes, sign, pass it on.</summary>
    public override void Aprobar() {
      Cursor = Cursors.WaitCursor;
      if (validaDatos()) {
        if (validaAutoAsignacion(false)) {
          if (actualizacionDeDocumento()) {
            if (firmarDocumentoDigitalmente()) {
              if (ControlDeFlujos(PAR_ValidaUsuario.nidempresa, PAR_ValidaUsuario.nidusuario)) {
                gobjEJBDocumento.nidestado_documento = ((int)enumEstadoDeDocumento.Aprobado).ToString();
                txtEstado.Text = "Aprobado";
                gEstadoDocumentoActual = enumEstadoDeDocumento.Aprobado;
                habilitaDeshabilitaControles(this, false);
                habilitarDeshabilitarCaptura();
              } else {
                MessageBox.Show("Problema con el Cambio de Flujo");
              }
            } else {
              MessageBox.Show("Error al firmar digitalmente el documento");
            }
          } else {
            MessageBox.Show("Error en la Actualización Antes del Firmado");
          }
        } else {
          MessageBox.Show("El documento esta siendo operado por otro usuario");
        }
      } else {
        MessageBox.Show("El documento debe estar completo en su información, debe llenar todos los campos");
      }
      Cursor = Cursors.Default;
      habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento);
    }

    /// <summary>A new document is created; a pending or rejected one is updated. Then it is read back.</summary>
    private void Guardar() {
      Cursor = Cursors.WaitCursor;
      if (validaDatos()) {
        if (gEstadoDocumentoActual == enumEstadoDeDocumento.En_Creacion) {
          if (generacionDeDocumento()) {
            gEstadoDocumentoActual = enumEstadoDeDocumento.PendienteDeAprobacion;
            gblnHuboCambios = true;
            MessageBox.Show("Documento creado con éxito, No olvide Firmar");
          } else {
            MessageBox.Show("Problemas al Crear el Documento, Verifique el Numero de Viaje");
          }
        } else if (gEstadoDocumentoActual == enumEstadoDeDocumento.PendienteDeAprobacion || gEstadoDocumentoActual == enumEstadoDeDocumento.Rechazado) {
          if (actualizacionDeDocumento()) {
            gEstadoDocumentoActual = enumEstadoDeDocumento.PendienteDeAprobacion;
            gblnHuboCambios = true;
            MessageBox.Show("Documento actualizado, No olvide Firmar");
          }
        }
        habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento);
        if (!string.IsNullOrEmpty(gobjEJBDocumento.nid)) obtenerDocumento(Convert.ToInt32(gobjEJBDocumento.nid));
      } else {
        MessageBox.Show("Debe llenar todos los campos ");
      }
      Cursor = Cursors.Default;
    }

    /// <summary>The changes are stored first; the screen turns read-only once the document is rejected.</summary>
    public override void Rechazar() {
      if (validaDatos()) {
        if (actualizacionDeDocumento()) {
          RechazarDocumento();
          if (gEstadoDocumentoActual == enumEstadoDeDocumento.Rechazado) {
            habilitarDeshabilitarCaptura();
            txtEstado.Text = "Rechazado";
          }
        } else {
          MessageBox.Show("Error el documento no puede ser actualizado");
        }
      } else {
        MessageBox.Show("Error de Validación de datos");
      }
      habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento);
    }

    /// <summary>0 when the document is complete, 1 otherwise; every missing field is marked at once.</summary>
    public override int ValidaCampos() {
      int resultado = 0;
      if (cmbTipoMovimiento.Text.Trim().Length == 0) {
        errorProviderForm.SetError(cmbTipoMovimiento, "Debe Seleccionar un tramite");
        resultado = 1;
      }
      if (txtBuque.Text.Trim().Length == 0) {
        errorProviderForm.SetError(txtBuque, "Debe Seleccionar un buque");
        resultado = 1;
      }
      if (txtViaje.Text.Trim().Length == 0) {
        errorProviderForm.SetError(txtViaje, "Debe Seleccionar el numero de viaje");
        resultado = 1;
      }
      // The voyage travels in each material row, so a document needs at least one.
      DataRow[] materiales = DS_Auxiliar1.RelacionAvituallamiento.Select();
      if (materiales.Length == 0) {
        errorProviderForm.SetError(gridRelacionEquipo, "Debe Capturar el material");
        resultado = 1;
      }
      foreach (DataRow renglon in materiales) {
        foreach (string campo in new string[] { "Descripcion", "Cantidad", "Embalaje" }) {
          if (Convert.ToString(renglon[campo]).Trim().Length == 0) {
            errorProviderForm.SetError(gridRelacionEquipo, "Faltan datos en el campo: " + campo);
            resultado = 1;
          }
        }
      }
      if (!ValidarRutasArchivos(UcArchivos1)) resultado = 1;
      return resultado;
    }

    private bool validaDatos() {
      limpiarMensajeroDeError(this, errorProviderForm);
      errorProviderForm.Clear();
      return ValidaCampos() == 0;
    }

    /// <summary>The header of the detail and its lists (vehicles, material) as the screen shows them.</summary>
    private void llenarDetalle(ClsAduanaMultiple detalle) {
      detalle.niddocumento = gobjEJBDocumento.nid;
      detalle.nidempresadestino = "9";
      detalle.finicioOperacion = fechaInicio.DateTime.ToString("yyyy-MM-dd HH:mm:ss");
      detalle.ffinOperacion = fechaFin.DateTime.ToString("yyyy-MM-dd HH:mm:ss");
      detalle.tipomovimiento = Convert.ToString(cmbTipoMovimiento.Value);
      detalle.comentarios = txtDescripcion.Text;
      detalle.referenciaAduana = txtReferenciaAduana.Text;
      detalle.observacionessupervisor = txtobservacionessupervisor.Text;
      detalle.niddocumentoEntrada = "0";
      detalle.nidbuque = txtNidBuque.Text;
      detalle.nombre_de_buque = txtBuque.Text;
      detalle.aduanaMultipleVehiculos = new ClsAduanaMultipleVehiculos[UcVehiculos1.Cuantos()];
      for (int i = 0; i < UcVehiculos1.Cuantos(); i++) {
        detalle.aduanaMultipleVehiculos[i] = new ClsAduanaMultipleVehiculos();
        detalle.aduanaMultipleVehiculos[i].placa_de_Vehiculo = UcVehiculos1.Placa(i);
        detalle.aduanaMultipleVehiculos[i].marca_de_Vehiculo = UcVehiculos1.Marca(i);
        detalle.aduanaMultipleVehiculos[i].modelo_de_Vehiculo = UcVehiculos1.Modelo(i);
        detalle.aduanaMultipleVehiculos[i].vehiculos_de_cargaPesada = UcVehiculos1.toneladas(i);
      }
      DataRow[] materiales = DS_Auxiliar1.RelacionAvituallamiento.Select();
      detalle.aduanaMultipleAvitualla = new ClsAduanaMultipleAvitualla[materiales.Length];
      for (int i = 0; i < materiales.Length; i++) {
        ClsAduanaMultipleAvitualla material = new ClsAduanaMultipleAvitualla();
        material.niddocumento = gobjEJBDocumento.nid;
        material.nidviaje = txtViaje.Text;
        material.nombre_de_buque = txtBuque.Text;
        material.descripcion = Convert.ToString(materiales[i]["Descripcion"]);
        material.cantidad = Convert.ToString(materiales[i]["Cantidad"]);
        material.nidembalaje = Convert.ToString(materiales[i]["Embalaje"]);
        material.tipo_de_embalaje = nombreDeEmbalaje(material.nidembalaje);
        material.costo_de_producto = Convert.ToString(materiales[i]["Costo"]);
        detalle.aduanaMultipleAvitualla[i] = material;
      }
    }

    /// <summary>The name of a unit or packaging of the catalog by its NID ("" when the catalog lacks it).</summary>
    private string nombreDeEmbalaje(string nid) {
      foreach (DataRow renglon in DS_Auxiliar1.TIPO_UNIDADES.Rows) {
        if (Convert.ToString(renglon["NID"]) == nid) return Convert.ToString(renglon["DESCRIPCION"]);
      }
      return "";
    }

    /// <summary>Asks the server for the document's code, takes it, and sends the detail with "I".</summary>
    private bool generacionDeDocumento() {
      try {
        gobjEJBDocumento.tipodocumento = ((int)gTipoDocumento).ToString();
        gobjEJBDocumento.nidempresa = PAR_ValidaUsuario.nidempresa;
        gobjEJBDocumento.nidusuario = PAR_ValidaUsuario.nidusuario;
        gobjEJBDocumento.fechacreacion = dtpFechaDeCreacion.DateTime.ToString("yyyy-MM-dd HH:mm:ss");
        obtenerCodigoDeDocumento("9");
        Autoasignar(PAR_ValidaUsuario.nidempresa, PAR_ValidaUsuario.nidusuario);
        if (string.IsNullOrEmpty(gobjEJBDocumento.nid)) {
          gEstadoDocumentoActual = enumEstadoDeDocumento.Desconocido;
          return false;
        }
        gobjEJBDocumento.documentoAduanaMultiple = new ClsAduanaMultiple[] { new ClsAduanaMultiple() };
        llenarDetalle(gobjEJBDocumento.documentoAduanaMultiple[0]);
        txtEstado.Text = gobjEJBDocumento.descripcion_estado_documento;
        txtCodigo.Text = gobjEJBDocumento.codigo_de_documento;
        ClsCifrado objCifrado = new ClsCifrado();
        objCifrado.PCifrado = Encriptado(PAR_ControlMensajes.CifradoDocumento, gobjEJBDocumento.nid);
        PAR_ClsValidaUsuario.nidempresa = PAR_ValidaUsuario.nidempresa;
        PAR_ClsValidaUsuario.nidusuario = PAR_ValidaUsuario.nidusuario;
        if (!Conversions.ToBoolean(WS_WSEDIV2ControlEJB.AduanaMultipleDocumento(gobjEJBDocumento.documentoAduanaMultiple[0], "I", PAR_ClsValidaUsuario, objCifrado))) return false;
        for (int i = 0; i < UcArchivos1.Cuantos(); i++) {
          almacenarArchivo(UcArchivos1.Descripcion(i), "N", UcArchivos1.Descripcion(i));
        }
        return true;
      } catch (Exception) {
        return false;
      }
    }

    /// <summary>
    /// Sends the screen's data over the loaded document with "U" (the files too, when the user's company
    /// owns it) and reads the document back whether or not the send went through.
    /// </summary>
    public override bool actualizacionDeDocumento() {
      bool resultado = false;
      try {
        llenarDetalle(gobjEJBDocumento.documentoAduanaMultiple[0]);
        ClsValidaUsuario objValidaUsuario = crearObjetoValidausuario();
        if (objValidaUsuario != null) {
          try {
            ClsCifrado objCifrado = new ClsCifrado();
            objCifrado.PCifrado = Encriptado(PAR_ControlMensajes.CifradoDocumento, gobjEJBDocumento.nid);
            WS_WSEDIV2ControlEJB.AduanaMultipleDocumento(gobjEJBDocumento.documentoAduanaMultiple[0], "U", objValidaUsuario, objCifrado);
            if (PAR_ClsValidaUsuario.nidempresa == gobjEJBDocumento.nidempresa) {
              for (int i = 0; i < UcArchivos1.Cuantos(); i++) {
                almacenarArchivo(UcArchivos1.Descripcion(i), "N", UcArchivos1.Descripcion(i));
              }
            }
            resultado = true;
          } catch (Exception) {
            MessageBox.Show("Error en actualizacion de documento, verifique su conecxión de internet\r\nCódigo:clDocumento(2)");
          }
        } else {
          MessageBox.Show("Credenciales de validación de acceso no se pueden crear para enviar actualizacion\r\nCódigo:clDocumento(2)");
        }
        habilitarDeshabilitarCaptura();
        obtenerDocumento(Convert.ToInt32(gobjEJBDocumento.nid));
        return resultado;
      } catch (Exception) {
        return false;
      }
    }

    /// <summary>Reads the document from the server and shows it.</summary>
    public override void obtenerDocumento(int nid) {
      ClsCifrado objCifrado = new ClsCifrado();
      try {
        objCifrado.PCifrado = Encriptado(PAR_ControlMensajes.CifradoDocumentoPlaneacion, nid.ToString());
        PAR_ClsValidaUsuario.nidempresa = PAR_ValidaUsuario.nidempresa;
        PAR_ClsValidaUsuario.nidusuario = PAR_ValidaUsuario.nidusuario;
        gobjEJBDocumento = WS_WSEDIV2ControlEJB.DocumentoConsulta(nid, PAR_ClsValidaUsuario, objCifrado);
        txtEmisor.Text = gobjEJBDocumento.usuario_Solicitante.nombre + " " + gobjEJBDocumento.usuario_Solicitante.apellido_Paterno + " " + gobjEJBDocumento.usuario_Solicitante.apellido_Materno;
        txtCodigo.Text = gobjEJBDocumento.codigo_de_documento;
        dtpFechaDeCreacion.Value = gobjEJBDocumento.fechacreacion;
        txtEstado.Text = gobjEJBDocumento.descripcion_estado_documento;
        ClsAduanaMultiple detalle = gobjEJBDocumento.documentoAduanaMultiple[0];
        fechaInicio.Value = detalle.finicioOperacion;
        fechaFin.Value = detalle.ffinOperacion;
        cmbTipoMovimiento.Value = detalle.tipomovimiento;
        txtDescripcion.Text = detalle.comentarios;
        txtReferenciaAduana.Text = detalle.referenciaAduana;
        txtobservacionessupervisor.Text = detalle.observacionessupervisor;
        txtNidBuque.Text = detalle.nidbuque;
        txtBuque.Text = detalle.nombre_de_buque;
        DS_Auxiliar1.RelacionAvituallamiento.Clear();
        if (detalle.aduanaMultipleAvitualla != null) {
          foreach (ClsAduanaMultipleAvitualla material in detalle.aduanaMultipleAvitualla) {
            txtViaje.Text = material.nidviaje;
            DS_Auxiliar1.RelacionAvituallamiento.AddRelacionAvituallamientoRow(material.descripcion, material.cantidad, material.nidembalaje, material.costo_de_producto, material.tipo_de_embalaje);
          }
        }
        DS_Auxiliar1.AcceptChanges();
        UcVehiculos1.AgregarVehiculos(detalle.aduanaMultipleVehiculos);
        UcArchivos1.agregarArchivos(gobjEJBDocumento.relacion_Archivos);
      } catch (Exception ex) {
        MessageBox.Show(ex.Message);
      }
    }

    /// <summary>The units and packagings of catalogos\TIPO_UNIDADES.xml (as ConsultaCatalogos names it), for the grid's Embalaje column.</summary>
    public override void EnlazarControles() {
      DS_Auxiliar1.TIPO_UNIDADES.Clear();
      DS_Auxiliar1.ReadXml(Application.StartupPath + "\\catalogos\\TIPO_UNIDADES.xml");
      cmbUnidades.DataBind();
      cmbEmbalaje.DataBind();
    }

    /// <summary>The vessel from the catalog, then its programmed voyage and berth (the picker gives VID first, MUELLE tenth).</summary>
    private void btnBuscaBuque_Click(object sender, EventArgs e) {
      Collection mLista = busquedaEnCatalogo("BUQUES", "DS", "", "", "CATALOGOS", "", "", null, true, null);
      if (mLista != null && mLista.Count > 0) {
        txtNidBuque.Text = Convert.ToString(mLista[1]);
        txtBuque.Text = Convert.ToString(mLista[2]);
        buscarViajesPorBuque();
      }
    }

    private void buscarViajesPorBuque() {
      Collection coleccion = busquedaEnCatalogo("BUQUESPROGRAMADOSPORID", "WS", txtNidBuque.Text, PAR_DatosUsuario.sip_naviera, "CATALOGOS", "B", "", null, true, null);
      if (coleccion != null) {
        if (coleccion.Count > 0) {
          txtViaje.Text = Convert.ToString(coleccion[1]);
          txtMuelle.Text = Convert.ToString(coleccion[10]);
        } else {
          MessageBox.Show("No existen viajes programados para este buque y pertenecientes a la naviera");
        }
      }
    }

    /// <summary>The end of the programmed window is hidden: it follows the start.</summary>
    private void fechaInicio_ValueChanged(object sender, EventArgs e) {
      fechaFin.Value = fechaInicio.Value;
    }

    private void DocumentoAvituallamiento_Load(object sender, EventArgs e) {
      EnlazarControles();
      gTipoDocumento = enumTipoDocumento.Avituallamiento;
    }

    /// <summary>The list the screen was opened from shows the changes.</summary>
    private void DocumentoAvituallamiento_FormClosed(object sender, FormClosedEventArgs e) {
      if (gobjParent != null) NewLateBinding.LateCall(gobjParent, null, "ejecutarConsulta", new object[0], null, null, null, true);
    }

    private void BarraSuperior1_ApiNuevo_Click() { Nuevo(); }

    private void BarraSuperior1_ApiGrabar_Click() { Guardar(); }

    private void BarraSuperior1_ApiAprobar_Click() { Aprobar(); }

    private void BarraSuperior1_ApiRechazar_Click() { Rechazar(); }

    private void BarraSuperior1_ApiImpresion_Click() { imprimirDocumento(); }

    private void BarraSuperior1_ApiIzq_Click() { undocumentoatraz(); }

    private void BarraSuperior1_ApiDer_Click() { undocumentoadelante(); }

    private void BarraSuperior1_ApiCerrar_Click() { Salir(); }
  }
}
