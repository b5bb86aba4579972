namespace AduanaAvituallamiento {
  using System;
  using System.ComponentModel;
  using System.Data;
  using System.Diagnostics;
  using System.Drawing;
  using System.Runtime.CompilerServices;
  using System.Windows.Forms;
  using Microsoft.VisualBasic;
  using Microsoft.VisualBasic.CompilerServices;
  using Barra;
  using MdlGeneralesEX;
  using Infragistics.Win.UltraWinGrid;
  using Infragistics.Win.UltraWinTabControl;

  public partial class DocumentoAvituallamiento : MdlGeneralesEX.DefaultForm, MdlGeneralesEX.IPantallaDeDocumento {

    [System.Diagnostics.DebuggerStepThrough()]
    private void InitializeComponent() {
      components = new System.ComponentModel.Container();
      Infragistics.Win.Appearance appearance1 = new Infragistics.Win.Appearance();
      Infragistics.Win.Appearance appearance4 = new Infragistics.Win.Appearance();
      Infragistics.Win.Appearance appearance5 = new Infragistics.Win.Appearance();
      Infragistics.Win.Appearance appearance6 = new Infragistics.Win.Appearance();
      Infragistics.Win.UltraWinScrollBar.ScrollBarLook scrollBarLook1 = new Infragistics.Win.UltraWinScrollBar.ScrollBarLook();
      Infragistics.Win.Appearance appearance14 = new Infragistics.Win.Appearance();
      Infragistics.Win.Appearance appearance24 = new Infragistics.Win.Appearance();
      Infragistics.Win.Appearance appearance25 = new Infragistics.Win.Appearance();
      Infragistics.Win.Appearance appearance26 = new Infragistics.Win.Appearance();
      Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand1 = new Infragistics.Win.UltraWinGrid.UltraGridBand("TIPO_UNIDADES", -1);
      Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn1 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("NID");
      Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn2 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("DESCRIPCION");
      Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn3 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("CBAJA");
      Infragistics.Win.Appearance appearance16 = new Infragistics.Win.Appearance();
      Infragistics.Win.Appearance appearance11 = new Infragistics.Win.Appearance();
      Infragistics.Win.Appearance appearance45 = new Infragistics.Win.Appearance();
      Infragistics.Win.Appearance appearance50 = new Infragistics.Win.Appearance();
      Infragistics.Win.Appearance appearance51 = new Infragistics.Win.Appearance();
      Infragistics.Win.Appearance appearance52 = new Infragistics.Win.Appearance();
      Infragistics.Win.Appearance appearance53 = new Infragistics.Win.Appearance();
      Infragistics.Win.Appearance appearance54 = new Infragistics.Win.Appearance();
      Infragistics.Win.Appearance appearance55 = new Infragistics.Win.Appearance();
      Infragistics.Win.Appearance appearance56 = new Infragistics.Win.Appearance();
      Infragistics.Win.Appearance appearance57 = new Infragistics.Win.Appearance();
      Infragistics.Win.Appearance appearance58 = new Infragistics.Win.Appearance();
      Infragistics.Win.Appearance appearance60 = new Infragistics.Win.Appearance();
      Infragistics.Win.Appearance appearance61 = new Infragistics.Win.Appearance();
      Infragistics.Win.Appearance appearance2 = new Infragistics.Win.Appearance();
      Infragistics.Win.Appearance appearance3 = new Infragistics.Win.Appearance();
      Infragistics.Win.UltraWinTabControl.UltraTab UltraTab2 = new Infragistics.Win.UltraWinTabControl.UltraTab();
      Infragistics.Win.UltraWinTabControl.UltraTab UltraTab17 = new Infragistics.Win.UltraWinTabControl.UltraTab();
      Infragistics.Win.UltraWinTabControl.UltraTab UltraTab1 = new Infragistics.Win.UltraWinTabControl.UltraTab();
      Infragistics.Win.Appearance appearance64 = new Infragistics.Win.Appearance();
      Infragistics.Win.Appearance appearance72 = new Infragistics.Win.Appearance();
      Infragistics.Win.Appearance appearance76 = new Infragistics.Win.Appearance();
      Infragistics.Win.Appearance appearance10 = new Infragistics.Win.Appearance();
      Infragistics.Win.ValueListItem ValueListItem2 = new Infragistics.Win.ValueListItem();
      Infragistics.Win.Appearance appearance18 = new Infragistics.Win.Appearance();
      Infragistics.Win.Appearance appearance32 = new Infragistics.Win.Appearance();
      Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand2 = new Infragistics.Win.UltraWinGrid.UltraGridBand("RelacionAvituallamiento", -1);
      Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn4 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion", -1, null, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, false);
      Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn5 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Cantidad");
      Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn6 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Embalaje");
      Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn7 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Costo");
      Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn8 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("nombreEmbalaje");
      Infragistics.Win.Appearance appearance38 = new Infragistics.Win.Appearance();
      Infragistics.Win.Appearance appearance39 = new Infragistics.Win.Appearance();
      Infragistics.Win.Appearance appearance40 = new Infragistics.Win.Appearance();
      Infragistics.Win.Appearance appearance41 = new Infragistics.Win.Appearance();
      Infragistics.Win.Appearance appearance42 = new Infragistics.Win.Appearance();
      Infragistics.Win.Appearance appearance13 = new Infragistics.Win.Appearance();
      Infragistics.Win.Appearance appearance15 = new Infragistics.Win.Appearance();
      Infragistics.Win.Appearance appearance17 = new Infragistics.Win.Appearance();
      Infragistics.Win.Appearance appearance19 = new Infragistics.Win.Appearance();
      Infragistics.Win.Appearance appearance20 = new Infragistics.Win.Appearance();
      Infragistics.Win.Appearance appearance21 = new Infragistics.Win.Appearance();
      Infragistics.Win.Appearance appearance22 = new Infragistics.Win.Appearance();
      Infragistics.Win.Appearance appearance23 = new Infragistics.Win.Appearance();
      Infragistics.Win.Appearance appearance27 = new Infragistics.Win.Appearance();
      Infragistics.Win.Appearance appearance28 = new Infragistics.Win.Appearance();
      Infragistics.Win.Appearance appearance29 = new Infragistics.Win.Appearance();
      Infragistics.Win.Appearance appearance30 = new Infragistics.Win.Appearance();
      Infragistics.Win.Appearance appearance31 = new Infragistics.Win.Appearance();
      Infragistics.Win.Appearance appearance62 = new Infragistics.Win.Appearance();
      Infragistics.Win.Appearance appearance63 = new Infragistics.Win.Appearance();
      Infragistics.Win.Appearance appearance65 = new Infragistics.Win.Appearance();
      Infragistics.Win.Appearance appearance66 = new Infragistics.Win.Appearance();
      Infragistics.Win.Appearance appearance67 = new Infragistics.Win.Appearance();
      Infragistics.Win.Appearance appearance73 = new Infragistics.Win.Appearance();
      Infragistics.Win.Appearance appearance74 = new Infragistics.Win.Appearance();
      Infragistics.Win.Appearance appearance75 = new Infragistics.Win.Appearance();
      Infragistics.Win.Appearance appearance77 = new Infragistics.Win.Appearance();
      Infragistics.Win.Appearance appearance78 = new Infragistics.Win.Appearance();
      Infragistics.Win.Appearance appearance79 = new Infragistics.Win.Appearance();
      this.GpoPeriodo = new Infragistics.Win.Misc.UltraGroupBox();
      this.txtCodigoDocumentoEntrada = new Infragistics.Win.Misc.UltraLabel();
      this.txtNidDocEntrada = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
      this.cmbTipoMovimiento = new Infragistics.Win.UltraWinEditors.UltraComboEditor();
      this.btnBuscarDocumento = new Infragistics.Win.Misc.UltraButton();
      this.UltraLabel11 = new Infragistics.Win.Misc.UltraLabel();
      this.UltraLabel9 = new Infragistics.Win.Misc.UltraLabel();
      this.fechaFin = new Infragistics.Win.UltraWinEditors.UltraDateTimeEditor();
      this.UltraLabel8 = new Infragistics.Win.Misc.UltraLabel();
      this.fechaInicio = new Infragistics.Win.UltraWinEditors.UltraDateTimeEditor();
      this.UltraLabel10 = new Infragistics.Win.Misc.UltraLabel();
      this.UltraDataSource1 = new Infragistics.Win.UltraWinDataSource.UltraDataSource(this.components);
      this.cmbUnidades = new Infragistics.Win.UltraWinGrid.UltraCombo();
      this.DS_Auxiliar1 = new DS_Auxiliar();
      this.cmbEmbalaje = new Infragistics.Win.UltraWinGrid.UltraCombo();
      this.gridRelacionEquipo = new Infragistics.Win.UltraWinGrid.UltraGrid();
      this.txtGridCantidad = new Infragistics.Win.UltraWinEditors.UltraNumericEditor();
      this.txtNewCosto = new Infragistics.Win.UltraWinEditors.UltraNumericEditor();
      this.ARCHIVOSBindingSource = new System.Windows.Forms.BindingSource(this.components);
      this.RECINTOSBindingSource = new System.Windows.Forms.BindingSource(this.components);
      this.RelacionVehiculosBindingSource = new System.Windows.Forms.BindingSource(this.components);
      this.RelacionEquipoBindingSource = new System.Windows.Forms.BindingSource(this.components);
      this.EMBALAJESBindingSource = new System.Windows.Forms.BindingSource(this.components);
      this.UNIDADESBinding = new System.Windows.Forms.BindingSource(this.components);
      this.UltraTabPageControl1 = new Infragistics.Win.UltraWinTabControl.UltraTabPageControl();
      this.txtCosto = new Infragistics.Win.UltraWinEditors.UltraNumericEditor();
      this.txtViaje = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
      this.UltraLabel3 = new Infragistics.Win.Misc.UltraLabel();
      this.txtNidMuelle = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
      this.UltraLabel2 = new Infragistics.Win.Misc.UltraLabel();
      this.btnBuscaBuque = new Infragistics.Win.Misc.UltraButton();
      this.txtMuelle = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
      this.txtBuque = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
      this.UltraLabel1 = new Infragistics.Win.Misc.UltraLabel();
      this.UcVehiculos1 = new MdlGeneralesEX.ucVehiculos();
      this.txtNidBuque = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
      this.UltraTabPageControl2 = new Infragistics.Win.UltraWinTabControl.UltraTabPageControl();
      this.txtobservacionessupervisor = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
      this.lblCometariosRecinto = new Infragistics.Win.Misc.UltraLabel();
      this.txtReferenciaAduana = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
      this.txtDescripcion = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
      this.lblReferenciaAduana = new Infragistics.Win.Misc.UltraLabel();
      this.lblDescripcion = new Infragistics.Win.Misc.UltraLabel();
      this.UltraTabPageControl3 = new Infragistics.Win.UltraWinTabControl.UltraTabPageControl();
      this.UcArchivos1 = new MdlGeneralesEX.ucArchivos();
      this.grpEncabezado = new Infragistics.Win.Misc.UltraGroupBox();
      this.lstCodigos = new System.Windows.Forms.ListView();
      this.codigo = new System.Windows.Forms.ColumnHeader();
      this.dtpFechaDeCreacion = new Infragistics.Win.UltraWinEditors.UltraDateTimeEditor();
      this.txtEstado = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
      this.UltraLabel26 = new Infragistics.Win.Misc.UltraLabel();
      this.txtEmisor = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
      this.UltraLabel27 = new Infragistics.Win.Misc.UltraLabel();
      this.UltraLabel28 = new Infragistics.Win.Misc.UltraLabel();
      this.txtCodigo = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
      this.UltraLabel29 = new Infragistics.Win.Misc.UltraLabel();
      this.UltraTabControl1 = new Infragistics.Win.UltraWinTabControl.UltraTabControl();
      this.UltraTabSharedControlsPage1 = new Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage();
      ((System.ComponentModel.ISupportInitialize)(this.errorProviderForm)).BeginInit();
      ((System.ComponentModel.ISupportInitialize)(this.GpoPeriodo)).BeginInit();
      this.GpoPeriodo.SuspendLayout();
      ((System.ComponentModel.ISupportInitialize)(this.txtNidDocEntrada)).BeginInit();
      ((System.ComponentModel.ISupportInitialize)(this.cmbTipoMovimiento)).BeginInit();
      ((System.ComponentModel.ISupportInitialize)(this.fechaFin)).BeginInit();
      ((System.ComponentModel.ISupportInitialize)(this.fechaInicio)).BeginInit();
      ((System.ComponentModel.ISupportInitialize)(this.UltraDataSource1)).BeginInit();
      ((System.ComponentModel.ISupportInitialize)(this.cmbUnidades)).BeginInit();
      ((System.ComponentModel.ISupportInitialize)(this.DS_Auxiliar1)).BeginInit();
      ((System.ComponentModel.ISupportInitialize)(this.cmbEmbalaje)).BeginInit();
      ((System.ComponentModel.ISupportInitialize)(this.gridRelacionEquipo)).BeginInit();
      ((System.ComponentModel.ISupportInitialize)(this.txtGridCantidad)).BeginInit();
      ((System.ComponentModel.ISupportInitialize)(this.txtNewCosto)).BeginInit();
      ((System.ComponentModel.ISupportInitialize)(this.ARCHIVOSBindingSource)).BeginInit();
      ((System.ComponentModel.ISupportInitialize)(this.RECINTOSBindingSource)).BeginInit();
      ((System.ComponentModel.ISupportInitialize)(this.RelacionVehiculosBindingSource)).BeginInit();
      ((System.ComponentModel.ISupportInitialize)(this.RelacionEquipoBindingSource)).BeginInit();
      ((System.ComponentModel.ISupportInitialize)(this.EMBALAJESBindingSource)).BeginInit();
      ((System.ComponentModel.ISupportInitialize)(this.UNIDADESBinding)).BeginInit();
      ((System.ComponentModel.ISupportInitialize)(this.UltraTabControl1)).BeginInit();
      this.UltraTabControl1.SuspendLayout();
      this.UltraTabPageControl1.SuspendLayout();
      ((System.ComponentModel.ISupportInitialize)(this.txtCosto)).BeginInit();
      ((System.ComponentModel.ISupportInitialize)(this.txtViaje)).BeginInit();
      ((System.ComponentModel.ISupportInitialize)(this.txtNidMuelle)).BeginInit();
      ((System.ComponentModel.ISupportInitialize)(this.txtMuelle)).BeginInit();
      ((System.ComponentModel.ISupportInitialize)(this.txtBuque)).BeginInit();
      ((System.ComponentModel.ISupportInitialize)(this.txtNidBuque)).BeginInit();
      this.UltraTabPageControl2.SuspendLayout();
      ((System.ComponentModel.ISupportInitialize)(this.txtobservacionessupervisor)).BeginInit();
      ((System.ComponentModel.ISupportInitialize)(this.txtReferenciaAduana)).BeginInit();
      ((System.ComponentModel.ISupportInitialize)(this.txtDescripcion)).BeginInit();
      this.UltraTabPageControl3.SuspendLayout();
      ((System.ComponentModel.ISupportInitialize)(this.grpEncabezado)).BeginInit();
      this.grpEncabezado.SuspendLayout();
      ((System.ComponentModel.ISupportInitialize)(this.dtpFechaDeCreacion)).BeginInit();
      ((System.ComponentModel.ISupportInitialize)(this.txtEstado)).BeginInit();
      ((System.ComponentModel.ISupportInitialize)(this.txtEmisor)).BeginInit();
      ((System.ComponentModel.ISupportInitialize)(this.txtCodigo)).BeginInit();
      this.SuspendLayout();
      // 
      // BarraSuperior1
      // 
      this.BarraSuperior1.Size = new System.Drawing.Size(981, 42);
      // 
      // GpoPeriodo
      // 
      appearance1.BackColor2 = System.Drawing.Color.White;
      appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
      this.GpoPeriodo.Appearance = appearance1;
      this.GpoPeriodo.Controls.Add((this.txtCodigoDocumentoEntrada));
      this.GpoPeriodo.Controls.Add((this.txtNidDocEntrada));
      this.GpoPeriodo.Controls.Add((this.cmbTipoMovimiento));
      this.GpoPeriodo.Controls.Add((this.btnBuscarDocumento));
      this.GpoPeriodo.Controls.Add((this.UltraLabel11));
      this.GpoPeriodo.Controls.Add((this.UltraLabel9));
      this.GpoPeriodo.Controls.Add((this.fechaFin));
      this.GpoPeriodo.Controls.Add((this.UltraLabel8));
      this.GpoPeriodo.Controls.Add((this.fechaInicio));
      this.GpoPeriodo.Controls.Add((this.UltraLabel10));
      this.GpoPeriodo.Location = new System.Drawing.Point(499, 48);
      this.GpoPeriodo.Name = "GpoPeriodo";
      this.GpoPeriodo.Size = new System.Drawing.Size(473, 101);
      this.GpoPeriodo.TabIndex = 37;
      this.GpoPeriodo.Text = "Tipo de Solicitud y Vigencia";
      // 
      // txtCodigoDocumentoEntrada
      // 
      appearance4.BorderColor = System.Drawing.Color.DarkGray;
      appearance4.BorderColor3DBase = System.Drawing.Color.White;
      this.txtCodigoDocumentoEntrada.Appearance = appearance4;
      this.txtCodigoDocumentoEntrada.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid;
      this.txtCodigoDocumentoEntrada.Cursor = System.Windows.Forms.Cursors.Hand;
      this.txtCodigoDocumentoEntrada.Location = new System.Drawing.Point(82, 71);
      this.txtCodigoDocumentoEntrada.Name = "txtCodigoDocumentoEntrada";
      this.txtCodigoDocumentoEntrada.Size = new System.Drawing.Size(144, 18);
      this.txtCodigoDocumentoEntrada.TabIndex = 42;
      this.txtCodigoDocumentoEntrada.Visible = false;
      // 
      // txtNidDocEntrada
      // 
      appearance5.BackColorDisabled = System.Drawing.Color.Beige;
      this.txtNidDocEntrada.Appearance = appearance5;
      this.txtNidDocEntrada.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007;
      this.txtNidDocEntrada.Enabled = false;
      this.txtNidDocEntrada.Location = new System.Drawing.Point(270, 71);
      this.txtNidDocEntrada.Name = "txtNidDocEntrada";
      this.txtNidDocEntrada.ReadOnly = true;
      this.txtNidDocEntrada.Size = new System.Drawing.Size(37, 21);
      this.txtNidDocEntrada.TabIndex = 81;
      this.txtNidDocEntrada.Visible = false;
      // 
      // cmbTipoMovimiento
      // 
      this.cmbTipoMovimiento.AutoComplete = true;
      this.cmbTipoMovimiento.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007;
      this.cmbTipoMovimiento.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown;
      ValueListItem2.DataValue = new decimal(new int[] {
            1,
            0,
            0,
            0});
      ValueListItem2.DisplayText = "Entrada";
      this.cmbTipoMovimiento.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            ValueListItem2});
      this.cmbTipoMovimiento.LimitToList = true;
      this.cmbTipoMovimiento.Location = new System.Drawing.Point(82, 43);
      this.cmbTipoMovimiento.Name = "cmbTipoMovimiento";
      this.cmbTipoMovimiento.ShowOverflowIndicator = true;
      this.cmbTipoMovimiento.Size = new System.Drawing.Size(144, 21);
      this.cmbTipoMovimiento.TabIndex = 80;
      // 
      // btnBuscarDocumento
      // 
      appearance6.Image = global::AduanaAvituallamiento.My.Resources.Resources.Buscar32;
      appearance6.ImageBackground = global::AduanaAvituallamiento.My.Resources.Resources.Buscar32;
      this.btnBuscarDocumento.Appearance = appearance6;
      this.btnBuscarDocumento.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless;
      this.btnBuscarDocumento.Enabled = false;
      this.btnBuscarDocumento.Location = new System.Drawing.Point(233, 67);
      this.btnBuscarDocumento.Name = "btnBuscarDocumento";
      this.btnBuscarDocumento.Size = new System.Drawing.Size(28, 25);
      this.btnBuscarDocumento.TabIndex = 40;
      this.btnBuscarDocumento.Visible = false;
      // 
      // UltraLabel11
      // 
      this.UltraLabel11.AutoSize = true;
      this.UltraLabel11.Location = new System.Drawing.Point(6, 74);
      this.UltraLabel11.Name = "UltraLabel11";
      this.UltraLabel11.Size = new System.Drawing.Size(77, 14);
      this.UltraLabel11.TabIndex = 79;
      this.UltraLabel11.Text = "Docto.Entrada";
      this.UltraLabel11.Visible = false;
      // 
      // UltraLabel9
      // 
      this.UltraLabel9.AutoSize = true;
      this.UltraLabel9.Location = new System.Drawing.Point(6, 50);
      this.UltraLabel9.Name = "UltraLabel9";
      this.UltraLabel9.Size = new System.Drawing.Size(68, 14);
      this.UltraLabel9.TabIndex = 78;
      this.UltraLabel9.Text = "Tipo Tramite";
      // 
      // fechaFin
      // 
      this.fechaFin.DateTime = new System.DateTime(2009, 8, 18, 0, 0, 0, 0);
      this.fechaFin.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007;
      this.fechaFin.Enabled = false;
      this.fechaFin.Location = new System.Drawing.Point(353, 18);
      this.fechaFin.Name = "fechaFin";
      this.fechaFin.Size = new System.Drawing.Size(44, 21);
      this.fechaFin.TabIndex = 11;
      this.fechaFin.Value = new System.DateTime(2009, 8, 18, 0, 0, 0, 0);
      this.fechaFin.Visible = false;
      // 
      // UltraLabel8
      // 
      this.UltraLabel8.AutoSize = true;
      this.UltraLabel8.Location = new System.Drawing.Point(335, 23);
      this.UltraLabel8.Name = "UltraLabel8";
      this.UltraLabel8.Size = new System.Drawing.Size(13, 14);
      this.UltraLabel8.TabIndex = 10;
      this.UltraLabel8.Text = "al ";
      this.UltraLabel8.Visible = false;
      // 
      // fechaInicio
      // 
      this.fechaInicio.DateTime = new System.DateTime(2009, 8, 18, 0, 0, 0, 0);
      this.fechaInicio.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007;
      this.fechaInicio.Enabled = false;
      this.fechaInicio.Location = new System.Drawing.Point(108, 16);
      this.fechaInicio.Name = "fechaInicio";
      this.fechaInicio.Size = new System.Drawing.Size(118, 21);
      this.fechaInicio.TabIndex = 9;
      this.fechaInicio.Value = new System.DateTime(2009, 8, 18, 0, 0, 0, 0);
      // 
      // UltraLabel10
      // 
      this.UltraLabel10.AutoSize = true;
      this.UltraLabel10.Location = new System.Drawing.Point(6, 23);
      this.UltraLabel10.Name = "UltraLabel10";
      this.UltraLabel10.Size = new System.Drawing.Size(101, 14);
      this.UltraLabel10.TabIndex = 2;
      this.UltraLabel10.Text = "Fecha Programada";
      // 
      // UltraDataSource1
      // 
      this.UltraDataSource1.Band.Key = "ENTRADA";
      // 
      // cmbUnidades
      // 
      this.cmbUnidades.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
      this.cmbUnidades.DataMember = "TIPO_UNIDADES";
      this.cmbUnidades.DataSource = this.DS_Auxiliar1;
      appearance16.BackColor = System.Drawing.SystemColors.Window;
      appearance16.BorderColor = System.Drawing.SystemColors.InactiveCaption;
      this.cmbUnidades.DisplayLayout.Appearance = appearance16;
      ultraGridBand1.Columns.AddRange(new object[] {
            ultraGridColumn1,
            ultraGridColumn2,
            ultraGridColumn3});
      ultraGridColumn1.Header.VisiblePosition = 2;
      ultraGridColumn1.Hidden = true;
      ultraGridColumn2.Header.VisiblePosition = 0;
      ultraGridColumn2.Width = 250;
      ultraGridColumn3.Header.VisiblePosition = 1;
      ultraGridColumn3.Hidden = true;
      this.cmbUnidades.DisplayLayout.BandsSerializer.Add(ultraGridBand1);
      this.cmbUnidades.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
      this.cmbUnidades.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.False;
      appearance11.BackColor = System.Drawing.SystemColors.ActiveBorder;
      appearance11.BackColor2 = System.Drawing.SystemColors.ControlDark;
      appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
      appearance11.BorderColor = System.Drawing.SystemColors.Window;
      this.cmbUnidades.DisplayLayout.GroupByBox.Appearance = appearance11;
      appearance45.ForeColor = System.Drawing.SystemColors.GrayText;
      this.cmbUnidades.DisplayLayout.GroupByBox.BandLabelAppearance = appearance45;
      this.cmbUnidades.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
      appearance50.BackColor = System.Drawing.SystemColors.ControlLightLight;
      appearance50.BackColor2 = System.Drawing.SystemColors.Control;
      appearance50.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
      appearance50.ForeColor = System.Drawing.SystemColors.GrayText;
      this.cmbUnidades.DisplayLayout.GroupByBox.PromptAppearance = appearance50;
      this.cmbUnidades.DisplayLayout.MaxColScrollRegions = 1;
      this.cmbUnidades.DisplayLayout.MaxRowScrollRegions = 1;
      appearance51.BackColor = System.Drawing.SystemColors.Window;
      appearance51.ForeColor = System.Drawing.SystemColors.ControlText;
      this.cmbUnidades.DisplayLayout.Override.ActiveCellAppearance = appearance51;
      appearance52.BackColor = System.Drawing.SystemColors.Highlight;
      appearance52.ForeColor = System.Drawing.SystemColors.HighlightText;
      this.cmbUnidades.DisplayLayout.Override.ActiveRowAppearance = appearance52;
      this.cmbUnidades.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted;
      this.cmbUnidades.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted;
      appearance53.BackColor = System.Drawing.SystemColors.Window;
      this.cmbUnidades.DisplayLayout.Override.CardAreaAppearance = appearance53;
      appearance54.BorderColor = System.Drawing.Color.Silver;
      appearance54.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter;
      this.cmbUnidades.DisplayLayout.Override.CellAppearance = appearance54;
      this.cmbUnidades.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
      this.cmbUnidades.DisplayLayout.Override.CellPadding = 0;
      appearance55.BackColor = System.Drawing.SystemColors.Control;
      appearance55.BackColor2 = System.Drawing.SystemColors.ControlDark;
      appearance55.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element;
      appearance55.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
      appearance55.BorderColor = System.Drawing.SystemColors.Window;
      this.cmbUnidades.DisplayLayout.Override.GroupByRowAppearance = appearance55;
      appearance56.TextHAlignAsString = "Left";
      this.cmbUnidades.DisplayLayout.Override.HeaderAppearance = appearance56;
      this.cmbUnidades.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
      this.cmbUnidades.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand;
      appearance57.BackColor = System.Drawing.SystemColors.Window;
      appearance57.BorderColor = System.Drawing.Color.Silver;
      this.cmbUnidades.DisplayLayout.Override.RowAppearance = appearance57;
      this.cmbUnidades.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
      appearance58.BackColor = System.Drawing.SystemColors.ControlLight;
      this.cmbUnidades.DisplayLayout.Override.TemplateAddRowAppearance = appearance58;
      this.cmbUnidades.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill;
      this.cmbUnidades.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate;
      this.cmbUnidades.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy;
      this.cmbUnidades.DisplayMember = "DESCRIPCION";
      this.cmbUnidades.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007;
      this.cmbUnidades.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList;
      this.cmbUnidades.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
      this.cmbUnidades.Location = new System.Drawing.Point(532, 238);
      this.cmbUnidades.Name = "cmbUnidades";
      this.cmbUnidades.Size = new System.Drawing.Size(136, 22);
      this.cmbUnidades.TabIndex = 93;
      this.cmbUnidades.ValueMember = "NID";
      this.cmbUnidades.Visible = false;
      // 
      // DS_Auxiliar1
      // 
      this.DS_Auxiliar1.DataSetName = "DS_Auxiliar";
      this.DS_Auxiliar1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema;
      // 
      // cmbEmbalaje
      // 
      this.cmbEmbalaje.AutoEdit = false;
      this.cmbEmbalaje.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
      this.cmbEmbalaje.DataMember = "TIPO_UNIDADES";
      this.cmbEmbalaje.DataSource = this.DS_Auxiliar1;
      appearance60.BackColor = System.Drawing.SystemColors.Window;
      appearance60.BorderColor = System.Drawing.SystemColors.InactiveCaption;
      this.cmbEmbalaje.DisplayLayout.Appearance = appearance60;
      this.cmbEmbalaje.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
      this.cmbEmbalaje.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.False;
      appearance61.BackColor = System.Drawing.SystemColors.ActiveBorder;
      appearance61.BackColor2 = System.Drawing.SystemColors.ControlDark;
      appearance61.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
      appearance61.BorderColor = System.Drawing.SystemColors.Window;
      this.cmbEmbalaje.DisplayLayout.GroupByBox.Appearance = appearance61;
      appearance2.ForeColor = System.Drawing.SystemColors.GrayText;
      this.cmbEmbalaje.DisplayLayout.GroupByBox.BandLabelAppearance = appearance2;
      this.cmbEmbalaje.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
      appearance3.BackColor = System.Drawing.SystemColors.ControlLightLight;
      appearance3.BackColor2 = System.Drawing.SystemColors.Control;
      appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
      appearance3.ForeColor = System.Drawing.SystemColors.GrayText;
      this.cmbEmbalaje.DisplayLayout.GroupByBox.PromptAppearance = appearance3;
      this.cmbEmbalaje.DisplayLayout.MaxColScrollRegions = 1;
      this.cmbEmbalaje.DisplayLayout.MaxRowScrollRegions = 1;
      appearance64.BackColor = System.Drawing.SystemColors.Window;
      appearance64.ForeColor = System.Drawing.SystemColors.ControlText;
      this.cmbEmbalaje.DisplayLayout.Override.ActiveCellAppearance = appearance64;
      appearance72.BackColor = System.Drawing.SystemColors.Highlight;
      appearance72.ForeColor = System.Drawing.SystemColors.HighlightText;
      this.cmbEmbalaje.DisplayLayout.Override.ActiveRowAppearance = appearance72;
      this.cmbEmbalaje.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted;
      this.cmbEmbalaje.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted;
      appearance10.BackColor = System.Drawing.SystemColors.Window;
      this.cmbEmbalaje.DisplayLayout.Override.CardAreaAppearance = appearance10;
      appearance18.BorderColor = System.Drawing.Color.Silver;
      appearance18.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter;
      this.cmbEmbalaje.DisplayLayout.Override.CellAppearance = appearance18;
      this.cmbEmbalaje.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
      this.cmbEmbalaje.DisplayLayout.Override.CellPadding = 0;
      appearance32.BackColor = System.Drawing.SystemColors.Control;
      appearance32.BackColor2 = System.Drawing.SystemColors.ControlDark;
      appearance32.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element;
      appearance32.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
      appearance32.BorderColor = System.Drawing.SystemColors.Window;
      this.cmbEmbalaje.DisplayLayout.Override.GroupByRowAppearance = appearance32;
      appearance38.TextHAlignAsString = "Left";
      this.cmbEmbalaje.DisplayLayout.Override.HeaderAppearance = appearance38;
      this.cmbEmbalaje.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
      this.cmbEmbalaje.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand;
      appearance39.BackColor = System.Drawing.SystemColors.Window;
      appearance39.BorderColor = System.Drawing.Color.Silver;
      this.cmbEmbalaje.DisplayLayout.Override.RowAppearance = appearance39;
      this.cmbEmbalaje.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
      appearance40.BackColor = System.Drawing.SystemColors.ControlLight;
      this.cmbEmbalaje.DisplayLayout.Override.TemplateAddRowAppearance = appearance40;
      this.cmbEmbalaje.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill;
      this.cmbEmbalaje.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate;
      this.cmbEmbalaje.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy;
      this.cmbEmbalaje.DisplayMember = "DESCRIPCION";
      this.cmbEmbalaje.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007;
      this.cmbEmbalaje.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList;
      this.cmbEmbalaje.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
      this.cmbEmbalaje.LimitToList = true;
      this.cmbEmbalaje.Location = new System.Drawing.Point(655, 13);
      this.cmbEmbalaje.Name = "cmbEmbalaje";
      this.cmbEmbalaje.Size = new System.Drawing.Size(98, 22);
      this.cmbEmbalaje.TabIndex = 86;
      this.cmbEmbalaje.ValueMember = "NID";
      this.cmbEmbalaje.Visible = false;
      // 
      // gridRelacionEquipo
      // 
      this.gridRelacionEquipo.DataMember = "RelacionAvituallamiento";
      this.gridRelacionEquipo.DataSource = this.DS_Auxiliar1;
      appearance62.BackColor = System.Drawing.Color.White;
      appearance62.BackColor2 = System.Drawing.Color.FromArgb(((int)(((byte)(221)))), ((int)(((byte)(221)))), ((int)(((byte)(221)))));
      appearance62.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
      appearance62.ForeColor = System.Drawing.Color.FromArgb(((int)(((byte)(21)))), ((int)(((byte)(27)))), ((int)(((byte)(85)))));
      this.gridRelacionEquipo.DisplayLayout.AddNewBox.Appearance = appearance62;
      this.gridRelacionEquipo.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
      appearance63.ForeColor = System.Drawing.Color.FromArgb(((int)(((byte)(21)))), ((int)(((byte)(27)))), ((int)(((byte)(85)))));
      appearance63.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque;
      appearance63.ImageBackgroundStretchMargins = new Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3);
      appearance63.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched;
      this.gridRelacionEquipo.DisplayLayout.AddNewBox.ButtonAppearance = appearance63;
      this.gridRelacionEquipo.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(((int)(((byte)(21)))), ((int)(((byte)(27)))), ((int)(((byte)(85)))));
      this.gridRelacionEquipo.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless;
      this.gridRelacionEquipo.DisplayLayout.AddNewBox.Hidden = false;
      this.gridRelacionEquipo.DisplayLayout.AddNewBox.Prompt = "Nuevo...";
      appearance65.BackColor = System.Drawing.Color.White;
      this.gridRelacionEquipo.DisplayLayout.Appearance = appearance65;
      ultraGridColumn4.CellDisplayStyle = Infragistics.Win.UltraWinGrid.CellDisplayStyle.PlainText;
      ultraGridColumn4.CellMultiLine = Infragistics.Win.DefaultableBoolean.True;
      ultraGridColumn4.Header.VisiblePosition = 0;
      ultraGridColumn4.Width = 300;
      ultraGridColumn5.EditorControl = this.txtGridCantidad;
      ultraGridColumn5.Header.VisiblePosition = 1;
      ultraGridColumn6.EditorControl = this.cmbUnidades;
      ultraGridColumn6.Header.VisiblePosition = 2;
      ultraGridColumn6.Width = 150;
      ultraGridColumn7.EditorControl = this.txtNewCosto;
      ultraGridColumn7.Header.VisiblePosition = 3;
      ultraGridColumn7.Width = 150;
      ultraGridColumn8.Header.VisiblePosition = 4;
      ultraGridColumn8.Hidden = true;
      ultraGridBand2.Columns.AddRange(new object[] {
            ultraGridColumn4,
            ultraGridColumn5,
            ultraGridColumn6,
            ultraGridColumn7,
            ultraGridColumn8});
      this.gridRelacionEquipo.DisplayLayout.BandsSerializer.Add(ultraGridBand2);
      appearance66.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(21)))), ((int)(((byte)(27)))), ((int)(((byte)(85)))));
      appearance66.FontData.Name = "Trebuchet MS";
      appearance66.FontData.SizeInPoints = 9F;
      appearance66.ForeColor = System.Drawing.Color.White;
      appearance66.TextHAlignAsString = "Right";
      this.gridRelacionEquipo.DisplayLayout.CaptionAppearance = appearance66;
      appearance67.FontData.BoldAsString = "True";
      appearance67.FontData.Name = "Trebuchet MS";
      appearance67.FontData.SizeInPoints = 10F;
      appearance67.ForeColor = System.Drawing.Color.FromArgb(((int)(((byte)(60)))), ((int)(((byte)(127)))), ((int)(((byte)(177)))));
      appearance67.ImageBackgroundStretchMargins = new Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3);
      appearance67.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched;
      this.gridRelacionEquipo.DisplayLayout.GroupByBox.Appearance = appearance67;
      this.gridRelacionEquipo.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.None;
      this.gridRelacionEquipo.DisplayLayout.MaxColScrollRegions = 1;
      this.gridRelacionEquipo.DisplayLayout.MaxRowScrollRegions = 1;
      this.gridRelacionEquipo.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.TemplateOnTopWithTabRepeat;
      this.gridRelacionEquipo.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.True;
      this.gridRelacionEquipo.DisplayLayout.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.True;
      this.gridRelacionEquipo.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.True;
      this.gridRelacionEquipo.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None;
      this.gridRelacionEquipo.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None;
      this.gridRelacionEquipo.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None;
      this.gridRelacionEquipo.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless;
      appearance73.BackColor = System.Drawing.Color.Transparent;
      this.gridRelacionEquipo.DisplayLayout.Override.CardAreaAppearance = appearance73;
      appearance74.BorderColor = System.Drawing.Color.Transparent;
      appearance74.FontData.Name = "Verdana";
      this.gridRelacionEquipo.DisplayLayout.Override.CellAppearance = appearance74;
      appearance75.ForeColor = System.Drawing.Color.FromArgb(((int)(((byte)(21)))), ((int)(((byte)(27)))), ((int)(((byte)(85)))));
      appearance75.ImageBackgroundStretchMargins = new Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3);
      appearance75.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched;
      this.gridRelacionEquipo.DisplayLayout.Override.CellButtonAppearance = appearance75;
      this.gridRelacionEquipo.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
      appearance76.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(240)))), ((int)(((byte)(248)))), ((int)(((byte)(251)))));
      this.gridRelacionEquipo.DisplayLayout.Override.FilterCellAppearance = appearance76;
      appearance77.ForeColor = System.Drawing.Color.FromArgb(((int)(((byte)(21)))), ((int)(((byte)(27)))), ((int)(((byte)(85)))));
      appearance77.ImageBackgroundStretchMargins = new Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3);
      this.gridRelacionEquipo.DisplayLayout.Override.FilterClearButtonAppearance = appearance77;
      appearance78.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(251)))), ((int)(((byte)(251)))), ((int)(((byte)(251)))));
      appearance78.BackColorAlpha = Infragistics.Win.Alpha.Transparent;
      this.gridRelacionEquipo.DisplayLayout.Override.FilterRowPromptAppearance = appearance78;
      appearance25.BackGradientStyle = Infragistics.Win.GradientStyle.None;
      appearance25.FontData.BoldAsString = "True";
      appearance25.FontData.Name = "Trebuchet MS";
      appearance25.FontData.SizeInPoints = 10F;
      appearance25.ForeColor = System.Drawing.Color.FromArgb(((int)(((byte)(85)))), ((int)(((byte)(85)))), ((int)(((byte)(85)))));
      appearance25.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Tiled;
      appearance25.TextHAlignAsString = "Left";
      appearance25.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel;
      this.gridRelacionEquipo.DisplayLayout.Override.HeaderAppearance = appearance25;
      this.gridRelacionEquipo.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
      this.gridRelacionEquipo.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.XPThemed;
      appearance79.BorderColor = System.Drawing.Color.Transparent;
      this.gridRelacionEquipo.DisplayLayout.Override.RowAppearance = appearance79;
      appearance13.BackColor = System.Drawing.Color.White;
      this.gridRelacionEquipo.DisplayLayout.Override.RowSelectorAppearance = appearance13;
      appearance15.BorderColor = System.Drawing.Color.Transparent;
      appearance15.ForeColor = System.Drawing.Color.Black;
      this.gridRelacionEquipo.DisplayLayout.Override.SelectedCellAppearance = appearance15;
      appearance17.BorderColor = System.Drawing.Color.Transparent;
      appearance17.ForeColor = System.Drawing.Color.FromArgb(((int)(((byte)(21)))), ((int)(((byte)(27)))), ((int)(((byte)(85)))));
      appearance17.ImageBackgroundStretchMargins = new Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4);
      appearance17.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched;
      this.gridRelacionEquipo.DisplayLayout.Override.SelectedRowAppearance = appearance17;
      this.gridRelacionEquipo.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Extended;
      appearance19.ImageBackgroundStretchMargins = new Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4);
      appearance19.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched;
      scrollBarLook1.Appearance = appearance19;
      appearance20.ImageBackgroundStretchMargins = new Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2);
      scrollBarLook1.AppearanceHorizontal = appearance20;
      appearance21.ImageBackgroundStretchMargins = new Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3);
      appearance21.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched;
      scrollBarLook1.AppearanceVertical = appearance21;
      appearance22.ImageBackgroundStretchMargins = new Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1);
      scrollBarLook1.TrackAppearanceHorizontal = appearance22;
      appearance23.ImageBackgroundStretchMargins = new Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0);
      appearance23.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched;
      scrollBarLook1.TrackAppearanceVertical = appearance23;
      this.gridRelacionEquipo.DisplayLayout.ScrollBarLook = scrollBarLook1;
      this.gridRelacionEquipo.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill;
      this.gridRelacionEquipo.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate;
      this.gridRelacionEquipo.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
      this.gridRelacionEquipo.Location = new System.Drawing.Point(11, 39);
      this.gridRelacionEquipo.Name = "gridRelacionEquipo";
      this.gridRelacionEquipo.Size = new System.Drawing.Size(851, 193);
      this.gridRelacionEquipo.TabIndex = 36;
      this.gridRelacionEquipo.Text = "Relación Material";
      this.gridRelacionEquipo.UseOsThemes = Infragistics.Win.DefaultableBoolean.False;
      // 
      // txtGridCantidad
      // 
      this.txtGridCantidad.Location = new System.Drawing.Point(35, 129);
      this.txtGridCantidad.MaskInput = "nnnnnnnnn";
      this.txtGridCantidad.Name = "txtGridCantidad";
      this.txtGridCantidad.Size = new System.Drawing.Size(100, 21);
      this.txtGridCantidad.TabIndex = 40;
      this.txtGridCantidad.Visible = false;
      // 
      // txtNewCosto
      // 
      this.txtNewCosto.AutoSize = false;
      this.txtNewCosto.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007;
      this.txtNewCosto.FormatProvider = new System.Globalization.CultureInfo("es-MX");
      this.txtNewCosto.FormatString = "#,##0.00";
      this.txtNewCosto.Location = new System.Drawing.Point(338, 128);
      this.txtNewCosto.MaskClipMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.Raw;
      this.txtNewCosto.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.Raw;
      this.txtNewCosto.MaskInput = "{LOC}nnnnnnn.nn";
      this.txtNewCosto.Name = "txtNewCosto";
      this.txtNewCosto.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double;
      this.txtNewCosto.Size = new System.Drawing.Size(100, 21);
      this.txtNewCosto.TabIndex = 88;
      this.txtNewCosto.Visible = false;
      // 
      // RelacionVehiculosBindingSource
      // 
      this.RelacionVehiculosBindingSource.DataMember = "RelacionVehiculos";
      this.RelacionVehiculosBindingSource.DataSource = this.DS_Auxiliar1;
      // 
      // RelacionEquipoBindingSource
      // 
      this.RelacionEquipoBindingSource.DataMember = "RelacionHerramientas";
      this.RelacionEquipoBindingSource.DataSource = this.DS_Auxiliar1;
      // 
      // EMBALAJESBindingSource
      // 
      this.EMBALAJESBindingSource.DataMember = "EMBALAJES";
      this.EMBALAJESBindingSource.DataSource = this.DS_Auxiliar1;
      // 
      // UltraTabPageControl1
      // 
      this.UltraTabPageControl1.Controls.Add((this.cmbUnidades));
      this.UltraTabPageControl1.Controls.Add((this.txtCosto));
      this.UltraTabPageControl1.Controls.Add((this.txtViaje));
      this.UltraTabPageControl1.Controls.Add((this.UltraLabel3));
      this.UltraTabPageControl1.Controls.Add((this.txtNidMuelle));
      this.UltraTabPageControl1.Controls.Add((this.cmbEmbalaje));
      this.UltraTabPageControl1.Controls.Add((this.UltraLabel2));
      this.UltraTabPageControl1.Controls.Add((this.btnBuscaBuque));
      this.UltraTabPageControl1.Controls.Add((this.txtMuelle));
      this.UltraTabPageControl1.Controls.Add((this.txtBuque));
      this.UltraTabPageControl1.Controls.Add((this.UltraLabel1));
      this.UltraTabPageControl1.Controls.Add((this.UcVehiculos1));
      this.UltraTabPageControl1.Controls.Add((this.gridRelacionEquipo));
      this.UltraTabPageControl1.Controls.Add((this.txtNidBuque));
      this.UltraTabPageControl1.Location = new System.Drawing.Point(75, 1);
      this.UltraTabPageControl1.Name = "UltraTabPageControl1";
      this.UltraTabPageControl1.Size = new System.Drawing.Size(905, 388);
      // 
      // txtCosto
      // 
      this.txtCosto.Location = new System.Drawing.Point(759, 15);
      this.txtCosto.MaskInput = "{double:9.4}";
      this.txtCosto.Name = "txtCosto";
      this.txtCosto.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double;
      this.txtCosto.Size = new System.Drawing.Size(100, 21);
      this.txtCosto.TabIndex = 92;
      this.txtCosto.Visible = false;
      // 
      // txtViaje
      // 
      appearance14.BackColorDisabled = System.Drawing.Color.Beige;
      this.txtViaje.Appearance = appearance14;
      this.txtViaje.Enabled = false;
      this.txtViaje.Location = new System.Drawing.Point(48, 10);
      this.txtViaje.Name = "txtViaje";
      this.txtViaje.ReadOnly = true;
      this.txtViaje.Size = new System.Drawing.Size(75, 21);
      this.txtViaje.TabIndex = 91;
      // 
      // UltraLabel3
      // 
      this.UltraLabel3.AutoSize = true;
      this.UltraLabel3.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
      this.UltraLabel3.Location = new System.Drawing.Point(11, 13);
      this.UltraLabel3.Name = "UltraLabel3";
      this.UltraLabel3.Size = new System.Drawing.Size(31, 14);
      this.UltraLabel3.TabIndex = 90;
      this.UltraLabel3.Text = "Viaje";
      // 
      // txtNidMuelle
      // 
      this.txtNidMuelle.Location = new System.Drawing.Point(585, 12);
      this.txtNidMuelle.Name = "txtNidMuelle";
      this.txtNidMuelle.Size = new System.Drawing.Size(29, 21);
      this.txtNidMuelle.TabIndex = 89;
      this.txtNidMuelle.Visible = false;
      // 
      // UltraLabel2
      // 
      this.UltraLabel2.AutoSize = true;
      this.UltraLabel2.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
      this.UltraLabel2.Location = new System.Drawing.Point(395, 19);
      this.UltraLabel2.Name = "UltraLabel2";
      this.UltraLabel2.Size = new System.Drawing.Size(39, 14);
      this.UltraLabel2.TabIndex = 85;
      this.UltraLabel2.Text = "Muelle";
      // 
      // btnBuscaBuque
      // 
      appearance41.Image = global::AduanaAvituallamiento.My.Resources.Resources.Buscar32;
      appearance41.ImageBackground = global::AduanaAvituallamiento.My.Resources.Resources.Buscar32;
      this.btnBuscaBuque.Appearance = appearance41;
      this.btnBuscaBuque.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless;
      this.btnBuscaBuque.Enabled = false;
      this.btnBuscaBuque.Location = new System.Drawing.Point(129, 8);
      this.btnBuscaBuque.Name = "btnBuscaBuque";
      this.btnBuscaBuque.Size = new System.Drawing.Size(28, 25);
      this.btnBuscaBuque.TabIndex = 82;
      // 
      // txtMuelle
      // 
      appearance26.BackColorDisabled = System.Drawing.Color.Beige;
      this.txtMuelle.Appearance = appearance26;
      this.txtMuelle.Enabled = false;
      this.txtMuelle.Location = new System.Drawing.Point(440, 10);
      this.txtMuelle.Name = "txtMuelle";
      this.txtMuelle.ReadOnly = true;
      this.txtMuelle.Size = new System.Drawing.Size(140, 21);
      this.txtMuelle.TabIndex = 84;
      // 
      // txtBuque
      // 
      appearance24.BackColorDisabled = System.Drawing.Color.Beige;
      this.txtBuque.Appearance = appearance24;
      this.txtBuque.Enabled = false;
      this.txtBuque.Location = new System.Drawing.Point(213, 10);
      this.txtBuque.Name = "txtBuque";
      this.txtBuque.ReadOnly = true;
      this.txtBuque.Size = new System.Drawing.Size(150, 21);
      this.txtBuque.TabIndex = 83;
      // 
      // UltraLabel1
      // 
      this.UltraLabel1.AutoSize = true;
      this.UltraLabel1.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
      this.UltraLabel1.Location = new System.Drawing.Point(169, 13);
      this.UltraLabel1.Name = "UltraLabel1";
      this.UltraLabel1.Size = new System.Drawing.Size(38, 14);
      this.UltraLabel1.TabIndex = 80;
      this.UltraLabel1.Text = "Buque";
      // 
      // UcVehiculos1
      // 
      this.UcVehiculos1.BackColor = System.Drawing.Color.Transparent;
      this.UcVehiculos1.Location = new System.Drawing.Point(11, 235);
      this.UcVehiculos1.Name = "UcVehiculos1";
      this.UcVehiculos1.Size = new System.Drawing.Size(851, 151);
      this.UcVehiculos1.TabIndex = 37;
      // 
      // txtNidBuque
      // 
      this.txtNidBuque.Location = new System.Drawing.Point(369, 12);
      this.txtNidBuque.Name = "txtNidBuque";
      this.txtNidBuque.Size = new System.Drawing.Size(29, 21);
      this.txtNidBuque.TabIndex = 88;
      this.txtNidBuque.Visible = false;
      // 
      // UltraTabPageControl2
      // 
      this.UltraTabPageControl2.Controls.Add((this.txtobservacionessupervisor));
      this.UltraTabPageControl2.Controls.Add((this.lblCometariosRecinto));
      this.UltraTabPageControl2.Controls.Add((this.txtReferenciaAduana));
      this.UltraTabPageControl2.Controls.Add((this.txtDescripcion));
      this.UltraTabPageControl2.Controls.Add((this.lblReferenciaAduana));
      this.UltraTabPageControl2.Controls.Add((this.lblDescripcion));
      this.UltraTabPageControl2.Location = new System.Drawing.Point(-10000, -10000);
      this.UltraTabPageControl2.Name = "UltraTabPageControl2";
      this.UltraTabPageControl2.Size = new System.Drawing.Size(905, 388);
      // 
      // txtobservacionessupervisor
      // 
      appearance27.BackColorDisabled = System.Drawing.Color.Beige;
      this.txtobservacionessupervisor.Appearance = appearance27;
      this.txtobservacionessupervisor.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper;
      this.txtobservacionessupervisor.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007;
      this.txtobservacionessupervisor.Enabled = false;
      this.txtobservacionessupervisor.Location = new System.Drawing.Point(32, 286);
      this.txtobservacionessupervisor.Multiline = true;
      this.txtobservacionessupervisor.Name = "txtobservacionessupervisor";
      this.txtobservacionessupervisor.NullText = "No hay comentarios";
      this.txtobservacionessupervisor.Scrollbars = System.Windows.Forms.ScrollBars.Vertical;
      this.txtobservacionessupervisor.Size = new System.Drawing.Size(496, 78);
      this.txtobservacionessupervisor.TabIndex = 45;
      // 
      // lblCometariosRecinto
      // 
      appearance28.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel;
      this.lblCometariosRecinto.Appearance = appearance28;
      this.lblCometariosRecinto.AutoSize = true;
      this.lblCometariosRecinto.Location = new System.Drawing.Point(31, 270);
      this.lblCometariosRecinto.Name = "lblCometariosRecinto";
      this.lblCometariosRecinto.Size = new System.Drawing.Size(126, 14);
      this.lblCometariosRecinto.TabIndex = 46;
      this.lblCometariosRecinto.Text = "Comentarios de Recinto";
      // 
      // txtReferenciaAduana
      // 
      appearance29.BackColorDisabled = System.Drawing.Color.Beige;
      this.txtReferenciaAduana.Appearance = appearance29;
      this.txtReferenciaAduana.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper;
      this.txtReferenciaAduana.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007;
      this.txtReferenciaAduana.Enabled = false;
      this.txtReferenciaAduana.Location = new System.Drawing.Point(33, 167);
      this.txtReferenciaAduana.Multiline = true;
      this.txtReferenciaAduana.Name = "txtReferenciaAduana";
      this.txtReferenciaAduana.NullText = "No hay comentarios";
      this.txtReferenciaAduana.Scrollbars = System.Windows.Forms.ScrollBars.Vertical;
      this.txtReferenciaAduana.Size = new System.Drawing.Size(496, 78);
      this.txtReferenciaAduana.TabIndex = 14;
      // 
      // txtDescripcion
      // 
      appearance30.BackColorDisabled = System.Drawing.Color.Beige;
      this.txtDescripcion.Appearance = appearance30;
      this.txtDescripcion.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper;
      this.txtDescripcion.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007;
      this.txtDescripcion.Enabled = false;
      this.txtDescripcion.Location = new System.Drawing.Point(34, 49);
      this.txtDescripcion.MaxLength = 1499;
      this.txtDescripcion.Multiline = true;
      this.txtDescripcion.Name = "txtDescripcion";
      this.txtDescripcion.NullText = "No hay comentarios";
      this.txtDescripcion.Scrollbars = System.Windows.Forms.ScrollBars.Vertical;
      this.txtDescripcion.Size = new System.Drawing.Size(496, 78);
      this.txtDescripcion.TabIndex = 15;
      // 
      // lblReferenciaAduana
      // 
      appearance42.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel;
      this.lblReferenciaAduana.Appearance = appearance42;
      this.lblReferenciaAduana.AutoSize = true;
      this.lblReferenciaAduana.Location = new System.Drawing.Point(32, 150);
      this.lblReferenciaAduana.Name = "lblReferenciaAduana";
      this.lblReferenciaAduana.Size = new System.Drawing.Size(111, 14);
      this.lblReferenciaAduana.TabIndex = 34;
      this.lblReferenciaAduana.Text = "Comentarios Aduana";
      // 
      // lblDescripcion
      // 
      appearance31.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel;
      this.lblDescripcion.Appearance = appearance31;
      this.lblDescripcion.AutoSize = true;
      this.lblDescripcion.Location = new System.Drawing.Point(33, 33);
      this.lblDescripcion.Name = "lblDescripcion";
      this.lblDescripcion.Size = new System.Drawing.Size(124, 14);
      this.lblDescripcion.TabIndex = 25;
      this.lblDescripcion.Text = "Comentarios Solicitante";
      // 
      // UltraTabPageControl3
      // 
      this.UltraTabPageControl3.Controls.Add((this.UcArchivos1));
      this.UltraTabPageControl3.Location = new System.Drawing.Point(-10000, -10000);
      this.UltraTabPageControl3.Name = "UltraTabPageControl3";
      this.UltraTabPageControl3.Size = new System.Drawing.Size(905, 388);
      // 
      // UcArchivos1
      // 
      this.UcArchivos1.BackColor = System.Drawing.Color.Transparent;
      this.UcArchivos1.Location = new System.Drawing.Point(24, 18);
      this.UcArchivos1.Name = "UcArchivos1";
      this.UcArchivos1.Size = new System.Drawing.Size(823, 338);
      this.UcArchivos1.TabIndex = 38;
      // 
      // grpEncabezado
      // 
      this.grpEncabezado.Controls.Add((this.lstCodigos));
      this.grpEncabezado.Controls.Add((this.dtpFechaDeCreacion));
      this.grpEncabezado.Controls.Add((this.txtEstado));
      this.grpEncabezado.Controls.Add((this.UltraLabel26));
      this.grpEncabezado.Controls.Add((this.txtEmisor));
      this.grpEncabezado.Controls.Add((this.UltraLabel27));
      this.grpEncabezado.Controls.Add((this.UltraLabel28));
      this.grpEncabezado.Controls.Add((this.txtCodigo));
      this.grpEncabezado.Controls.Add((this.UltraLabel29));
      this.grpEncabezado.Location = new System.Drawing.Point(6, 46);
      this.grpEncabezado.Name = "grpEncabezado";
      this.grpEncabezado.Size = new System.Drawing.Size(487, 78);
      this.grpEncabezado.TabIndex = 36;
      this.grpEncabezado.Text = "Encabezado del Documento";
      // 
      // lstCodigos
      // 
      this.lstCodigos.Columns.AddRange(new System.Windows.Forms.ColumnHeader[] {
            this.codigo});
      this.lstCodigos.Location = new System.Drawing.Point(173, 20);
      this.lstCodigos.Name = "lstCodigos";
      this.lstCodigos.Size = new System.Drawing.Size(45, 22);
      this.lstCodigos.TabIndex = 26;
      this.lstCodigos.UseCompatibleStateImageBehavior = false;
      this.lstCodigos.Visible = false;
      // 
      // dtpFechaDeCreacion
      // 
      this.dtpFechaDeCreacion.DateTime = new System.DateTime(2009, 8, 18, 0, 0, 0, 0);
      this.dtpFechaDeCreacion.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007;
      this.dtpFechaDeCreacion.Enabled = false;
      this.dtpFechaDeCreacion.Location = new System.Drawing.Point(318, 20);
      this.dtpFechaDeCreacion.Name = "dtpFechaDeCreacion";
      this.dtpFechaDeCreacion.ReadOnly = true;
      this.dtpFechaDeCreacion.Size = new System.Drawing.Size(144, 21);
      this.dtpFechaDeCreacion.TabIndex = 9;
      this.dtpFechaDeCreacion.Value = new System.DateTime(2009, 8, 18, 0, 0, 0, 0);
      // 
      // txtEstado
      // 
      this.txtEstado.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007;
      this.txtEstado.Enabled = false;
      this.txtEstado.Location = new System.Drawing.Point(57, 45);
      this.txtEstado.Name = "txtEstado";
      this.txtEstado.ReadOnly = true;
      this.txtEstado.Size = new System.Drawing.Size(161, 21);
      this.txtEstado.TabIndex = 8;
      this.txtEstado.Text = "Elaboracion";
      // 
      // UltraLabel26
      // 
      this.UltraLabel26.Location = new System.Drawing.Point(9, 50);
      this.UltraLabel26.Name = "UltraLabel26";
      this.UltraLabel26.Size = new System.Drawing.Size(52, 25);
      this.UltraLabel26.TabIndex = 7;
      this.UltraLabel26.Text = "Estado";
      // 
      // txtEmisor
      // 
      this.txtEmisor.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007;
      this.txtEmisor.Enabled = false;
      this.txtEmisor.Location = new System.Drawing.Point(269, 45);
      this.txtEmisor.Name = "txtEmisor";
      this.txtEmisor.ReadOnly = true;
      this.txtEmisor.Size = new System.Drawing.Size(193, 21);
      this.txtEmisor.TabIndex = 6;
      this.txtEmisor.Text = "Mario Lopez";
      // 
      // UltraLabel27
      // 
      this.UltraLabel27.Location = new System.Drawing.Point(227, 50);
      this.UltraLabel27.Name = "UltraLabel27";
      this.UltraLabel27.Size = new System.Drawing.Size(100, 25);
      this.UltraLabel27.TabIndex = 5;
      this.UltraLabel27.Text = "Emisor";
      // 
      // UltraLabel28
      // 
      this.UltraLabel28.Location = new System.Drawing.Point(227, 25);
      this.UltraLabel28.Name = "UltraLabel28";
      this.UltraLabel28.Size = new System.Drawing.Size(89, 25);
      this.UltraLabel28.TabIndex = 2;
      this.UltraLabel28.Text = "Fecha Creacion";
      // 
      // txtCodigo
      // 
      this.txtCodigo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007;
      this.txtCodigo.Enabled = false;
      this.txtCodigo.Location = new System.Drawing.Point(57, 20);
      this.txtCodigo.Name = "txtCodigo";
      this.txtCodigo.ReadOnly = true;
      this.txtCodigo.Size = new System.Drawing.Size(161, 21);
      this.txtCodigo.TabIndex = 1;
      this.txtCodigo.Text = "API-120208-0001";
      // 
      // UltraLabel29
      // 
      this.UltraLabel29.Location = new System.Drawing.Point(8, 25);
      this.UltraLabel29.Name = "UltraLabel29";
      this.UltraLabel29.Size = new System.Drawing.Size(53, 25);
      this.UltraLabel29.TabIndex = 0;
      this.UltraLabel29.Text = "Codigo";
      // 
      // UltraTabControl1
      // 
      this.UltraTabControl1.Controls.Add((this.UltraTabSharedControlsPage1));
      this.UltraTabControl1.Controls.Add((this.UltraTabPageControl1));
      this.UltraTabControl1.Controls.Add((this.UltraTabPageControl2));
      this.UltraTabControl1.Controls.Add((this.UltraTabPageControl3));
      this.UltraTabControl1.Dock = System.Windows.Forms.DockStyle.Bottom;
      this.UltraTabControl1.Location = new System.Drawing.Point(0, 155);
      this.UltraTabControl1.Name = "UltraTabControl1";
      this.UltraTabControl1.SharedControlsPage = this.UltraTabSharedControlsPage1;
      this.UltraTabControl1.Size = new System.Drawing.Size(981, 390);
      this.UltraTabControl1.TabIndex = 39;
      this.UltraTabControl1.TabOrientation = Infragistics.Win.UltraWinTabs.TabOrientation.LeftTop;
      UltraTab2.TabPage = this.UltraTabPageControl1;
      UltraTab2.Text = "Detalle";
      UltraTab17.TabPage = this.UltraTabPageControl2;
      UltraTab17.Text = "Seguimiento";
      UltraTab1.TabPage = this.UltraTabPageControl3;
      UltraTab1.Text = "Archivos";
      this.UltraTabControl1.Tabs.AddRange(new Infragistics.Win.UltraWinTabControl.UltraTab[] {
            UltraTab2,
            UltraTab17,
            UltraTab1});
      this.UltraTabControl1.TextOrientation = Infragistics.Win.UltraWinTabs.TextOrientation.Horizontal;
      this.UltraTabControl1.ViewStyle = Infragistics.Win.UltraWinTabControl.ViewStyle.Office2007;
      // 
      // UltraTabSharedControlsPage1
      // 
      this.UltraTabSharedControlsPage1.Location = new System.Drawing.Point(-10000, -10000);
      this.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1";
      this.UltraTabSharedControlsPage1.Size = new System.Drawing.Size(905, 388);
      // 
      // DocumentoAvituallamiento
      // 
      this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
      this.ClientSize = new System.Drawing.Size(981, 545);
      this.Controls.Add((this.txtNewCosto));
      this.Controls.Add((this.txtGridCantidad));
      this.Controls.Add((this.GpoPeriodo));
      this.Controls.Add((this.grpEncabezado));
      this.Controls.Add((this.UltraTabControl1));
      this.Name = "DocumentoAvituallamiento";
      this.Text = "vant";
      this.Controls.SetChildIndex((this.UltraTabControl1), 0);
      this.Controls.SetChildIndex((this.grpEncabezado), 0);
      this.Controls.SetChildIndex((this.GpoPeriodo), 0);
      this.Controls.SetChildIndex((this.txtGridCantidad), 0);
      this.Controls.SetChildIndex((this.BarraSuperior1), 0);
      this.Controls.SetChildIndex((this.txtNewCosto), 0);
      ((System.ComponentModel.ISupportInitialize)(this.errorProviderForm)).EndInit();
      ((System.ComponentModel.ISupportInitialize)(this.GpoPeriodo)).EndInit();
      this.GpoPeriodo.ResumeLayout(false);
      this.GpoPeriodo.PerformLayout();
      ((System.ComponentModel.ISupportInitialize)(this.txtNidDocEntrada)).EndInit();
      ((System.ComponentModel.ISupportInitialize)(this.cmbTipoMovimiento)).EndInit();
      ((System.ComponentModel.ISupportInitialize)(this.fechaFin)).EndInit();
      ((System.ComponentModel.ISupportInitialize)(this.fechaInicio)).EndInit();
      ((System.ComponentModel.ISupportInitialize)(this.UltraDataSource1)).EndInit();
      ((System.ComponentModel.ISupportInitialize)(this.cmbUnidades)).EndInit();
      ((System.ComponentModel.ISupportInitialize)(this.DS_Auxiliar1)).EndInit();
      ((System.ComponentModel.ISupportInitialize)(this.cmbEmbalaje)).EndInit();
      ((System.ComponentModel.ISupportInitialize)(this.gridRelacionEquipo)).EndInit();
      ((System.ComponentModel.ISupportInitialize)(this.txtGridCantidad)).EndInit();
      ((System.ComponentModel.ISupportInitialize)(this.txtNewCosto)).EndInit();
      ((System.ComponentModel.ISupportInitialize)(this.ARCHIVOSBindingSource)).EndInit();
      ((System.ComponentModel.ISupportInitialize)(this.RECINTOSBindingSource)).EndInit();
      ((System.ComponentModel.ISupportInitialize)(this.RelacionVehiculosBindingSource)).EndInit();
      ((System.ComponentModel.ISupportInitialize)(this.RelacionEquipoBindingSource)).EndInit();
      ((System.ComponentModel.ISupportInitialize)(this.EMBALAJESBindingSource)).EndInit();
      ((System.ComponentModel.ISupportInitialize)(this.UNIDADESBinding)).EndInit();
      ((System.ComponentModel.ISupportInitialize)(this.UltraTabControl1)).EndInit();
      this.UltraTabControl1.ResumeLayout(false);
      this.UltraTabPageControl1.ResumeLayout(false);
      this.UltraTabPageControl1.PerformLayout();
      ((System.ComponentModel.ISupportInitialize)(this.txtCosto)).EndInit();
      ((System.ComponentModel.ISupportInitialize)(this.txtViaje)).EndInit();
      ((System.ComponentModel.ISupportInitialize)(this.txtNidMuelle)).EndInit();
      ((System.ComponentModel.ISupportInitialize)(this.txtMuelle)).EndInit();
      ((System.ComponentModel.ISupportInitialize)(this.txtBuque)).EndInit();
      ((System.ComponentModel.ISupportInitialize)(this.txtNidBuque)).EndInit();
      this.UltraTabPageControl2.ResumeLayout(false);
      this.UltraTabPageControl2.PerformLayout();
      ((System.ComponentModel.ISupportInitialize)(this.txtobservacionessupervisor)).EndInit();
      ((System.ComponentModel.ISupportInitialize)(this.txtReferenciaAduana)).EndInit();
      ((System.ComponentModel.ISupportInitialize)(this.txtDescripcion)).EndInit();
      this.UltraTabPageControl3.ResumeLayout(false);
      ((System.ComponentModel.ISupportInitialize)(this.grpEncabezado)).EndInit();
      this.grpEncabezado.ResumeLayout(false);
      this.grpEncabezado.PerformLayout();
      ((System.ComponentModel.ISupportInitialize)(this.dtpFechaDeCreacion)).EndInit();
      ((System.ComponentModel.ISupportInitialize)(this.txtEstado)).EndInit();
      ((System.ComponentModel.ISupportInitialize)(this.txtEmisor)).EndInit();
      ((System.ComponentModel.ISupportInitialize)(this.txtCodigo)).EndInit();
      this.ResumeLayout(false);
      this.PerformLayout();

    }

    [AccessedThroughProperty("GpoPeriodo")]
    private Infragistics.Win.Misc.UltraGroupBox _GpoPeriodo;
    [AccessedThroughProperty("fechaInicio")]
    private Infragistics.Win.UltraWinEditors.UltraDateTimeEditor _fechaInicio;
    [AccessedThroughProperty("UltraDataSource1")]
    private Infragistics.Win.UltraWinDataSource.UltraDataSource _UltraDataSource1;
    [AccessedThroughProperty("UltraLabel8")]
    private Infragistics.Win.Misc.UltraLabel _UltraLabel8;
    [AccessedThroughProperty("fechaFin")]
    private Infragistics.Win.UltraWinEditors.UltraDateTimeEditor _fechaFin;
    [AccessedThroughProperty("UltraLabel11")]
    private Infragistics.Win.Misc.UltraLabel _UltraLabel11;
    [AccessedThroughProperty("UltraLabel9")]
    private Infragistics.Win.Misc.UltraLabel _UltraLabel9;
    [AccessedThroughProperty("UltraLabel10")]
    private Infragistics.Win.Misc.UltraLabel _UltraLabel10;
    [AccessedThroughProperty("ARCHIVOSBindingSource")]
    internal BindingSource _ARCHIVOSBindingSource;
    [AccessedThroughProperty("RECINTOSBindingSource")]
    internal BindingSource _RECINTOSBindingSource;
    [AccessedThroughProperty("RelacionVehiculosBindingSource")]
    internal BindingSource _RelacionVehiculosBindingSource;
    [AccessedThroughProperty("RelacionEquipoBindingSource")]
    internal BindingSource _RelacionEquipoBindingSource;
    [AccessedThroughProperty("EMBALAJESBindingSource")]
    internal BindingSource _EMBALAJESBindingSource;
    [AccessedThroughProperty("btnBuscarDocumento")]
    private Infragistics.Win.Misc.UltraButton _btnBuscarDocumento;
    [AccessedThroughProperty("txtCodigoDocumentoEntrada")]
    private Infragistics.Win.Misc.UltraLabel _txtCodigoDocumentoEntrada;
    [AccessedThroughProperty("UltraLabel2")]
    private Infragistics.Win.Misc.UltraLabel _UltraLabel2;
    [AccessedThroughProperty("btnBuscaBuque")]
    private Infragistics.Win.Misc.UltraButton _btnBuscaBuque;
    [AccessedThroughProperty("txtMuelle")]
    private Infragistics.Win.UltraWinEditors.UltraTextEditor _txtMuelle;
    [AccessedThroughProperty("txtBuque")]
    private Infragistics.Win.UltraWinEditors.UltraTextEditor _txtBuque;
    [AccessedThroughProperty("UltraLabel1")]
    private Infragistics.Win.Misc.UltraLabel _UltraLabel1;
    [AccessedThroughProperty("UcVehiculos1")]
    private ucVehiculos _UcVehiculos1;
    [AccessedThroughProperty("gridRelacionEquipo")]
    private UltraGrid _gridRelacionEquipo;
    [AccessedThroughProperty("UNIDADESBinding")]
    internal BindingSource _UNIDADESBinding;
    [AccessedThroughProperty("cmbEmbalaje")]
    private UltraCombo _cmbEmbalaje;
    [AccessedThroughProperty("txtNidBuque")]
    private Infragistics.Win.UltraWinEditors.UltraTextEditor _txtNidBuque;
    [AccessedThroughProperty("UltraTabPageControl1")]
    private UltraTabPageControl _UltraTabPageControl1;
    [AccessedThroughProperty("UltraTabPageControl3")]
    private UltraTabPageControl _UltraTabPageControl3;
    [AccessedThroughProperty("cmbTipoMovimiento")]
    private Infragistics.Win.UltraWinEditors.UltraComboEditor _cmbTipoMovimiento;
    [AccessedThroughProperty("UcArchivos1")]
    private ucArchivos _UcArchivos1;
    [AccessedThroughProperty("UltraTabControl1")]
    private UltraTabControl _UltraTabControl1;
    [AccessedThroughProperty("UltraTabSharedControlsPage1")]
    private UltraTabSharedControlsPage _UltraTabSharedControlsPage1;
    [AccessedThroughProperty("UltraTabPageControl2")]
    private UltraTabPageControl _UltraTabPageControl2;
    [AccessedThroughProperty("cmbUnidades")]
    private UltraCombo _cmbUnidades;
    [AccessedThroughProperty("txtNidMuelle")]
    private Infragistics.Win.UltraWinEditors.UltraTextEditor _txtNidMuelle;
    [AccessedThroughProperty("txtGridCantidad")]
    private Infragistics.Win.UltraWinEditors.UltraNumericEditor _txtGridCantidad;
    [AccessedThroughProperty("txtNewCosto")]
    private Infragistics.Win.UltraWinEditors.UltraNumericEditor _txtNewCosto;
    [AccessedThroughProperty("UltraLabel3")]
    private Infragistics.Win.Misc.UltraLabel _UltraLabel3;
    [AccessedThroughProperty("lblCometariosRecinto")]
    private Infragistics.Win.Misc.UltraLabel _lblCometariosRecinto;
    [AccessedThroughProperty("txtobservacionessupervisor")]
    private Infragistics.Win.UltraWinEditors.UltraTextEditor _txtobservacionessupervisor;
    [AccessedThroughProperty("txtReferenciaAduana")]
    private Infragistics.Win.UltraWinEditors.UltraTextEditor _txtReferenciaAduana;
    [AccessedThroughProperty("txtDescripcion")]
    private Infragistics.Win.UltraWinEditors.UltraTextEditor _txtDescripcion;
    [AccessedThroughProperty("lblReferenciaAduana")]
    private Infragistics.Win.Misc.UltraLabel _lblReferenciaAduana;
    [AccessedThroughProperty("lblDescripcion")]
    private Infragistics.Win.Misc.UltraLabel _lblDescripcion;
    [AccessedThroughProperty("grpEncabezado")]
    private Infragistics.Win.Misc.UltraGroupBox _grpEncabezado;
    [AccessedThroughProperty("lstCodigos")]
    private ListView _lstCodigos;
    [AccessedThroughProperty("codigo")]
    private System.Windows.Forms.ColumnHeader _codigo;
    [AccessedThroughProperty("dtpFechaDeCreacion")]
    private Infragistics.Win.UltraWinEditors.UltraDateTimeEditor _dtpFechaDeCreacion;
    [AccessedThroughProperty("txtEstado")]
    private Infragistics.Win.UltraWinEditors.UltraTextEditor _txtEstado;
    [AccessedThroughProperty("UltraLabel26")]
    private Infragistics.Win.Misc.UltraLabel _UltraLabel26;
    [AccessedThroughProperty("txtEmisor")]
    private Infragistics.Win.UltraWinEditors.UltraTextEditor _txtEmisor;
    [AccessedThroughProperty("UltraLabel27")]
    private Infragistics.Win.Misc.UltraLabel _UltraLabel27;
    [AccessedThroughProperty("UltraLabel28")]
    private Infragistics.Win.Misc.UltraLabel _UltraLabel28;
    [AccessedThroughProperty("txtCodigo")]
    private Infragistics.Win.UltraWinEditors.UltraTextEditor _txtCodigo;
    [AccessedThroughProperty("UltraLabel29")]
    private Infragistics.Win.Misc.UltraLabel _UltraLabel29;
    [AccessedThroughProperty("txtCosto")]
    private Infragistics.Win.UltraWinEditors.UltraNumericEditor _txtCosto;
    [AccessedThroughProperty("DS_Auxiliar1")]
    private DS_Auxiliar _DS_Auxiliar1;
    [AccessedThroughProperty("txtViaje")]
    private Infragistics.Win.UltraWinEditors.UltraTextEditor _txtViaje;
  }
}
