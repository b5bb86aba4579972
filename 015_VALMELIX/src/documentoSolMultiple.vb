' Declares the state and controls of a Windows Forms window for a multiple request document. It
' holds a document object, a request object, and six typed arrays for the cargo, container,
' vehicle, duplicate vehicle, warehouse movement and rectification rows, plus flags that record
' what has changed. The visible surface is made of WithEvents fields for Infragistics editors,
' grids and buttons, and a typed dataset with one BindingSource for each row collection. The
' constructor only calls InitializeComponent, and Dispose releases the component container only on
' an explicit dispose.
Option Strict Off
Option Explicit On

Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinDataSource
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinToolTip
Imports Infragistics.Win.UltraWinGrid.ExcelExport


Imports System.Security.Cryptography


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class documentoSolMultiple
    Inherits System.Windows.Forms.Form

#Region "Declaraciones"

    Private gobjDocumento As New clDocumento
    Private gobjSolicitudMultiple As New clSolMultiple

    ''' <summary>
    ''' Each array is declared with upper bound -1, so it starts as a zero-length array instead of
    ''' Nothing. Length reads 0, UBound returns -1, and loops over it run zero times without a null
    ''' check.
    ''' </summary>
    Private gobjSMMercancias(-1) As clSolMultipleCarga
    Private gobjSMContenedores(-1) As clSolMultipleContenedor
    Private gobjSMVehiculos(-1) As clSolMultipleVehiculo
    Private gobjSMVehiculosDuplicados(-1) As clSolMultipleVehiculo
    Private gobjSMMovAlmacenes(-1) As clSolMultipleAlmacen
    Private gobjSMRectificaciones(-1) As clSolMultipleRectificacion

    Private gEstadoDocumentoActual As mdlGenerales.enumEstadoDeDocumento
    ''' <summary>
    ''' Typed as Object under Option Strict Off, so any member call on it is late-bound and is
    ''' resolved only at run time.
    ''' </summary>
    Private gobjParent As Object

    ''' <summary>
    ''' A general change flag, kept apart from the per-collection flags below.
    ''' </summary>
    Private gblnHuboCambios As Boolean = False

    Private gintPosicion As Integer = 0
    Private gblnesListaInicial As Boolean = True
    Private gblnSeRevisoTipoManiobra As Boolean = False
    Private gblnSeRevisoTipoArticulo As Boolean = False

    ''' <summary>
    ''' There are five flags, one each for cargo, containers, vehicles, warehouse movements and
    ''' rectifications. The duplicate-vehicle array has no flag of its own.
    ''' </summary>
    Private gblnSeModificoCarga As Boolean = False
    Private gblnSeModificoContenedores As Boolean = False
    Private gblnSeModificoVehiculos As Boolean = False
    Private gblnSeModificoMovimientos As Boolean = False
    Private gblnSeModificoRectificaciones As Boolean = False


    ''' <summary>
    ''' Starts False, which pairs with the initially empty duplicate-vehicle array.
    ''' </summary>
    Private gblnExistenVehiculosDuplicados As Boolean = False


#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The debugger steps over this method by default when only user code is being debugged.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is touched only when disposing is True. On a finalizer pass the managed
        ' components may already be gone, so only the base cleanup runs.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtDCEmpAduanal As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblRegimen As System.Windows.Forms.Label
    Friend WithEvents btnBuscarRepresentanteAduanal As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lblEstadoDeSolicitud As System.Windows.Forms.Label
    Friend WithEvents grpCuerpoOpciones As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents chkAbrirPlantilla As System.Windows.Forms.CheckBox
    Friend WithEvents chkGuardarPlantilla As System.Windows.Forms.CheckBox
    Friend WithEvents cmbTipoDeManiobra As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lblTipoDeManiobra As System.Windows.Forms.Label
    Friend WithEvents btnBuscarArticulo As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lblNombreTipoDeArticulo As System.Windows.Forms.Label
    Friend WithEvents txtTipoDeArticulo As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblEta As System.Windows.Forms.Label
    Friend WithEvents lblViaje As System.Windows.Forms.Label
    Friend WithEvents lblBuque As System.Windows.Forms.Label
    Friend WithEvents lblNombreDelBuque As System.Windows.Forms.Label
    Friend WithEvents btnBuscarViajePorBuque As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnBuscarBuque As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txtIdBuque As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtViaje As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents dtpFechaEstimadaArribo As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents lblTipoDeArticulo As System.Windows.Forms.Label
    ''' <summary>
    ''' Six BindingSources follow, one for each row collection held in the arrays above, with a
    ''' separate one for duplicate vehicles.
    ''' </summary>
    Friend WithEvents DS_AuxDoctoSolicitudMultiple As VALMELIX.DS_AuxDoctoSolicitudMultiple
    Friend WithEvents SOLMULTIPLECARGABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SOLMULTIPLECONTENEDORBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SOLMULTIPLEVEHICULOBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SOLMULTIPLEALMACENBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SOLMULTIPLERECTIFICABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents utabVehiculosDuplicados As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents gridVehiculosDuplicados As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents SOLMULTIPLEVEHICULODUPBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents btnSolicitudesFrecuentes As Infragistics.Win.Misc.UltraButton
    ''' <summary>
    ''' A SaveFileDialog and an UltraGridExcelExporter are declared next to two Xls buttons, one for
    ''' vehicles and one for duplicate vehicles. The exporter writes an UltraGrid's rows to an Excel
    ''' workbook.
    ''' </summary>
    Friend WithEvents ofdSaveFile As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ugridExcelExporter As Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter
    Friend WithEvents btnXlsVehiculosDuplicados As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnXlsVehiculos As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lblUltimaActualizacion As System.Windows.Forms.Label
End Class
