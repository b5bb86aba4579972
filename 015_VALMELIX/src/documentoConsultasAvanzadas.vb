' Declares the controls and helper objects of a filter-and-results form: date pickers, combo
' boxes, text editors and radio buttons for filters, a result grid with an Excel exporter and a
' print document, action buttons, a progress bar, a status bar and a context menu. The constructor
' runs InitializeComponent, and Dispose releases the component container before handing off to the
' base form. The class also keeps a typed dataset instance, references to several other forms and
' a public, initially empty array of clDocumento. Option Strict Off lets this file use late
' binding and implicit narrowing conversions.
Option Strict Off

Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinToolbars

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class documentoConsultasAvanzadas
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only on an explicit Dispose call, so managed components are released
        ' only then. The Nothing check covers a form that never created the container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths, so the form's own handle and child controls are
        ' released even when components is Nothing.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The WithEvents control fields stay Nothing until InitializeComponent assigns them, so any
    ''' code that touches controls must run after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Declaring these fields WithEvents lets Handles clauses bind their events. Assigning a new
    ''' object to such a field moves those handlers onto the new instance.
    ''' </summary>
    Friend WithEvents ugpInformacion As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents gridConsulta As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents ugpFiltros As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents dtpFechaDeInicio As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents lblFechaDeInicio As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblTipoDeDocumentos As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblEstadosDeDocumento As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents dtpFechaDeTermino As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents lblFechaDeTermino As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtCodigo As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblCodigoDeDocumento As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblEmpresa As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents DS_EdiControl As VALMELIX.DS_EdiControl
    Friend WithEvents pbarProgreso As Infragistics.Win.UltraWinProgressBar.UltraProgressBar
    Friend WithEvents cmbEstadoDocumento As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents cmbTipoDeDocumento As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents rbtnOpcionEnt As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnOpcionSal As System.Windows.Forms.RadioButton
    Friend WithEvents UltraGridExcelExporter1 As Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter
    Friend WithEvents UltraGridPrintDocument1 As Infragistics.Win.UltraWinGrid.UltraGridPrintDocument
    Friend WithEvents grpBarraDeBotones As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents tlbarBtnBuscar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tlbarBtnCerrar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tlbarBtnSeguimiento As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tlbarBtnImpresion As Infragistics.Win.Misc.UltraButton
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents statusbar As Infragistics.Win.UltraWinStatusBar.UltraStatusBar
    ''' <summary>
    ''' dsEdC is built by a field initializer, before the constructor body runs. It is a separate
    ''' instance from the DS_EdiControl field declared above, although both have the same type.
    ''' </summary>
    Private dsEdC As New DS_EdiControl
    ''' <summary>
    ''' These form references start as Nothing, so any code that uses them must create or check them
    ''' first.
    ''' </summary>
    Private gfrmModificacionProgramacion As documentoModProgramacion
    Private gfrmMensajeSamm3 As documentoMensajeSAM
    Private gfrmAvisoArribo As documentoAvisoArribo
    Friend WithEvents txtEmpresa As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents btnBuscarEmpresa As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnLimpiarLista As System.Windows.Forms.Button
    ''' <summary>
    ''' Like the other form references, this one holds a single instance per form type and starts as
    ''' Nothing.
    ''' </summary>
    Private gfrmIntensionDePago As pagoIntension
    Friend WithEvents TIPODOCUMENTOSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Catalogos As VALMELIX.Catalogos
    Private gfrmSolicitudMultiple As documentoSolMultiple
    Private gfrmProgramacionBuques As documentoPlaneacion
    Private gfrmAduanaMultiple As documentoAduanaMult
    Private gfrmFormatoUnico As documentoFormatoUnico
    Friend WithEvents mnuAccionesDocumento As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuItemCopiar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents chkVerComoAdministrador As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    ''' <summary>
    ''' The upper bound of -1 makes an array with Length 0, so UBound returns -1 until ReDim
    ''' Preserve grows it. Because the field is Public, code outside the form can read it or replace
    ''' it.
    ''' </summary>
    Public glstDocumentos(-1) As clDocumento
    Friend WithEvents tooTipGeneral As Infragistics.Win.UltraWinToolTip.UltraToolTipManager
    Friend WithEvents txtFolioSolicitudInicio As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblFolioSolicitud As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtFolioSolicitudFin As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblViaje As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtViaje As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtIdBuque As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtNombre_Buque As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents btnBuscarBuque As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lblClaveNombreBuque As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnBuscarViaje As Infragistics.Win.Misc.UltraButton
    Friend WithEvents EJBDocumentosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents lblContador As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblMarcasYNumeros As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtMarcasYNumeros As Infragistics.Win.UltraWinEditors.UltraTextEditor
    ''' <summary>
    ''' This item belongs with mnuItemCopiar as an entry of the mnuAccionesDocumento context menu;
    ''' its Click handling is bound through WithEvents.
    ''' </summary>
    Friend WithEvents mnuItemGeneraSalida As System.Windows.Forms.ToolStripMenuItem
End Class
