namespace AduanaAvituallamiento {
  using System;
  using System.ComponentModel;
  using System.Runtime.CompilerServices;
  using System.Windows.Forms;
  using MdlGeneralesEX;
  using Infragistics.Win.UltraWinGrid;
  using Infragistics.Win.UltraWinTabControl;

  /// <summary>
  /// "Avituallamiento" (document type 14): the provisions taken aboard a vessel on a voyage, at its berth,
  /// listed in "Relación Material" (description, quantity, packaging, cost), with the vehicles that bring
  /// them and the files attached. This half holds what the designer file leaves to the class: the
  /// properties over its fields (the controls with handlers wire them as Visual Basic's WithEvents
  /// properties do), the constructor and Dispose. The screen's work is in DocumentoAvituallamiento.Acciones.cs.
  /// </summary>
  public partial class DocumentoAvituallamiento {

    /// <summary>
    /// The controls exist once InitializeComponent has run; the toolbar's and the form's own events are
    /// then handled as the Visual Basic screens' Handles clauses do.
    /// </summary>
    public DocumentoAvituallamiento() {
      InitializeComponent();
      this.Load += DocumentoAvituallamiento_Load;
      this.FormClosed += DocumentoAvituallamiento_FormClosed;
      BarraSuperior1.ApiNuevo_Click += BarraSuperior1_ApiNuevo_Click;
      BarraSuperior1.ApiGrabar_Click += BarraSuperior1_ApiGrabar_Click;
      BarraSuperior1.ApiAprobar_Click += BarraSuperior1_ApiAprobar_Click;
      BarraSuperior1.ApiRechazar_Click += BarraSuperior1_ApiRechazar_Click;
      BarraSuperior1.ApiImpresion_Click += BarraSuperior1_ApiImpresion_Click;
      BarraSuperior1.ApiIzq_Click += BarraSuperior1_ApiIzq_Click;
      BarraSuperior1.ApiDer_Click += BarraSuperior1_ApiDer_Click;
      BarraSuperior1.ApiCerrar_Click += BarraSuperior1_ApiCerrar_Click;
    }

    [System.Diagnostics.DebuggerNonUserCode()]
    protected override void Dispose(bool disposing) {
      if (disposing && components != null) {
        components.Dispose();
      }
      base.Dispose(disposing);
    }

    // The designer assigns txtNidDocEntrada but declares no field for it.
    [AccessedThroughProperty("txtNidDocEntrada")]
    private Infragistics.Win.UltraWinEditors.UltraTextEditor _txtNidDocEntrada;

    internal virtual Infragistics.Win.UltraWinEditors.UltraTextEditor txtNidDocEntrada { get { return _txtNidDocEntrada; } set { _txtNidDocEntrada = value; } }
    internal virtual Infragistics.Win.Misc.UltraGroupBox GpoPeriodo { get { return _GpoPeriodo; } set { _GpoPeriodo = value; } }
    internal virtual Infragistics.Win.UltraWinEditors.UltraDateTimeEditor fechaInicio {
      get { return _fechaInicio; }
      [MethodImpl(MethodImplOptions.Synchronized)]
      set {
        EventHandler handler = fechaInicio_ValueChanged;
        if (_fechaInicio != null) _fechaInicio.ValueChanged -= handler;
        _fechaInicio = value;
        if (_fechaInicio != null) _fechaInicio.ValueChanged += handler;
      }
    }

    internal virtual Infragistics.Win.UltraWinDataSource.UltraDataSource UltraDataSource1 { get { return _UltraDataSource1; } set { _UltraDataSource1 = value; } }
    internal virtual Infragistics.Win.Misc.UltraLabel UltraLabel8 { get { return _UltraLabel8; } set { _UltraLabel8 = value; } }
    internal virtual Infragistics.Win.UltraWinEditors.UltraDateTimeEditor fechaFin { get { return _fechaFin; } set { _fechaFin = value; } }
    internal virtual Infragistics.Win.Misc.UltraLabel UltraLabel11 { get { return _UltraLabel11; } set { _UltraLabel11 = value; } }
    internal virtual Infragistics.Win.Misc.UltraLabel UltraLabel9 { get { return _UltraLabel9; } set { _UltraLabel9 = value; } }
    internal virtual Infragistics.Win.Misc.UltraLabel UltraLabel10 { get { return _UltraLabel10; } set { _UltraLabel10 = value; } }
    internal virtual BindingSource ARCHIVOSBindingSource { get { return _ARCHIVOSBindingSource; } set { _ARCHIVOSBindingSource = value; } }
    internal virtual BindingSource RECINTOSBindingSource { get { return _RECINTOSBindingSource; } set { _RECINTOSBindingSource = value; } }
    internal virtual BindingSource RelacionVehiculosBindingSource { get { return _RelacionVehiculosBindingSource; } set { _RelacionVehiculosBindingSource = value; } }
    internal virtual BindingSource RelacionEquipoBindingSource { get { return _RelacionEquipoBindingSource; } set { _RelacionEquipoBindingSource = value; } }
    internal virtual BindingSource EMBALAJESBindingSource { get { return _EMBALAJESBindingSource; } set { _EMBALAJESBindingSource = value; } }
    internal virtual Infragistics.Win.Misc.UltraButton btnBuscarDocumento { get { return _btnBuscarDocumento; } set { _btnBuscarDocumento = value; } }
    internal virtual Infragistics.Win.Misc.UltraLabel txtCodigoDocumentoEntrada { get { return _txtCodigoDocumentoEntrada; } set { _txtCodigoDocumentoEntrada = value; } }
    internal virtual Infragistics.Win.Misc.UltraLabel UltraLabel2 { get { return _UltraLabel2; } set { _UltraLabel2 = value; } }
    internal virtual Infragistics.Win.Misc.UltraButton btnBuscaBuque {
      get { return _btnBuscaBuque; }
      [MethodImpl(MethodImplOptions.Synchronized)]
      set {
        EventHandler handler = btnBuscaBuque_Click;
        if (_btnBuscaBuque != null) _btnBuscaBuque.Click -= handler;
        _btnBuscaBuque = value;
        if (_btnBuscaBuque != null) _btnBuscaBuque.Click += handler;
      }
    }

    internal virtual Infragistics.Win.UltraWinEditors.UltraTextEditor txtMuelle { get { return _txtMuelle; } set { _txtMuelle = value; } }
    internal virtual Infragistics.Win.UltraWinEditors.UltraTextEditor txtBuque { get { return _txtBuque; } set { _txtBuque = value; } }
    internal virtual Infragistics.Win.Misc.UltraLabel UltraLabel1 { get { return _UltraLabel1; } set { _UltraLabel1 = value; } }
    internal virtual ucVehiculos UcVehiculos1 { get { return _UcVehiculos1; } set { _UcVehiculos1 = value; } }
    internal virtual UltraGrid gridRelacionEquipo { get { return _gridRelacionEquipo; } set { _gridRelacionEquipo = value; } }
    internal virtual BindingSource UNIDADESBinding { get { return _UNIDADESBinding; } set { _UNIDADESBinding = value; } }
    internal virtual UltraCombo cmbEmbalaje { get { return _cmbEmbalaje; } set { _cmbEmbalaje = value; } }
    internal virtual Infragistics.Win.UltraWinEditors.UltraTextEditor txtNidBuque { get { return _txtNidBuque; } set { _txtNidBuque = value; } }
    internal virtual UltraTabPageControl UltraTabPageControl1 { get { return _UltraTabPageControl1; } set { _UltraTabPageControl1 = value; } }
    internal virtual UltraTabPageControl UltraTabPageControl3 { get { return _UltraTabPageControl3; } set { _UltraTabPageControl3 = value; } }
    internal virtual Infragistics.Win.UltraWinEditors.UltraComboEditor cmbTipoMovimiento { get { return _cmbTipoMovimiento; } set { _cmbTipoMovimiento = value; } }
    internal virtual ucArchivos UcArchivos1 { get { return _UcArchivos1; } set { _UcArchivos1 = value; } }
    internal virtual UltraTabControl UltraTabControl1 { get { return _UltraTabControl1; } set { _UltraTabControl1 = value; } }
    internal virtual UltraTabSharedControlsPage UltraTabSharedControlsPage1 { get { return _UltraTabSharedControlsPage1; } set { _UltraTabSharedControlsPage1 = value; } }
    internal virtual UltraTabPageControl UltraTabPageControl2 { get { return _UltraTabPageControl2; } set { _UltraTabPageControl2 = value; } }
    internal virtual UltraCombo cmbUnidades { get { return _cmbUnidades; } set { _cmbUnidades = value; } }
    internal virtual Infragistics.Win.UltraWinEditors.UltraTextEditor txtNidMuelle { get { return _txtNidMuelle; } set { _txtNidMuelle = value; } }
    internal virtual Infragistics.Win.UltraWinEditors.UltraNumericEditor txtGridCantidad { get { return _txtGridCantidad; } set { _txtGridCantidad = value; } }
    internal virtual Infragistics.Win.UltraWinEditors.UltraNumericEditor txtNewCosto { get { return _txtNewCosto; } set { _txtNewCosto = value; } }
    internal virtual Infragistics.Win.Misc.UltraLabel UltraLabel3 { get { return _UltraLabel3; } set { _UltraLabel3 = value; } }
    internal virtual Infragistics.Win.Misc.UltraLabel lblCometariosRecinto { get { return _lblCometariosRecinto; } set { _lblCometariosRecinto = value; } }
    internal virtual Infragistics.Win.UltraWinEditors.UltraTextEditor txtobservacionessupervisor { get { return _txtobservacionessupervisor; } set { _txtobservacionessupervisor = value; } }
    internal virtual Infragistics.Win.UltraWinEditors.UltraTextEditor txtReferenciaAduana { get { return _txtReferenciaAduana; } set { _txtReferenciaAduana = value; } }
    internal virtual Infragistics.Win.UltraWinEditors.UltraTextEditor txtDescripcion { get { return _txtDescripcion; } set { _txtDescripcion = value; } }
    internal virtual Infragistics.Win.Misc.UltraLabel lblReferenciaAduana { get { return _lblReferenciaAduana; } set { _lblReferenciaAduana = value; } }
    internal virtual Infragistics.Win.Misc.UltraLabel lblDescripcion { get { return _lblDescripcion; } set { _lblDescripcion = value; } }
    internal virtual Infragistics.Win.Misc.UltraGroupBox grpEncabezado { get { return _grpEncabezado; } set { _grpEncabezado = value; } }
    internal virtual ListView lstCodigos { get { return _lstCodigos; } set { _lstCodigos = value; } }
    internal virtual System.Windows.Forms.ColumnHeader codigo { get { return _codigo; } set { _codigo = value; } }
    internal virtual Infragistics.Win.UltraWinEditors.UltraDateTimeEditor dtpFechaDeCreacion { get { return _dtpFechaDeCreacion; } set { _dtpFechaDeCreacion = value; } }
    internal virtual Infragistics.Win.UltraWinEditors.UltraTextEditor txtEstado { get { return _txtEstado; } set { _txtEstado = value; } }
    internal virtual Infragistics.Win.Misc.UltraLabel UltraLabel26 { get { return _UltraLabel26; } set { _UltraLabel26 = value; } }
    internal virtual Infragistics.Win.UltraWinEditors.UltraTextEditor txtEmisor { get { return _txtEmisor; } set { _txtEmisor = value; } }
    internal virtual Infragistics.Win.Misc.UltraLabel UltraLabel27 { get { return _UltraLabel27; } set { _UltraLabel27 = value; } }
    internal virtual Infragistics.Win.Misc.UltraLabel UltraLabel28 { get { return _UltraLabel28; } set { _UltraLabel28 = value; } }
    internal virtual Infragistics.Win.UltraWinEditors.UltraTextEditor txtCodigo { get { return _txtCodigo; } set { _txtCodigo = value; } }
    internal virtual Infragistics.Win.Misc.UltraLabel UltraLabel29 { get { return _UltraLabel29; } set { _UltraLabel29 = value; } }
    internal virtual Infragistics.Win.UltraWinEditors.UltraNumericEditor txtCosto { get { return _txtCosto; } set { _txtCosto = value; } }
    internal virtual DS_Auxiliar DS_Auxiliar1 { get { return _DS_Auxiliar1; } set { _DS_Auxiliar1 = value; } }
    internal virtual Infragistics.Win.UltraWinEditors.UltraTextEditor txtViaje { get { return _txtViaje; } set { _txtViaje = value; } }  }
}
