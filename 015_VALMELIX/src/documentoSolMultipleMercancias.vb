' Declares the controls, binding sources and typed datasets of a Windows Forms dialog that gathers
' cargo details, along with a few fields of form state. The fields cover marks, weights,
' quantities, area, warehouse, dock, IMO class and deposit folio. The constructor builds the form
' through InitializeComponent. Dispose releases the designer component container before passing
' control to the base form.
Imports System.ComponentModel
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.UltraWinProgressBar
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinGrid.ExcelExport
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class documentoSolMultipleMercancias
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets any handler written with a Handles clause on these controls attach
    ''' automatically whenever the field is assigned. Friend keeps them reachable from other code in
    ''' the same assembly.
    ''' </summary>
    Friend WithEvents lblCS_MarcasYNumeros As System.Windows.Forms.Label
    Friend WithEvents txtCS_Marca As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents EMBALAJESBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents txtPesoCont As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents lblPesoCont As System.Windows.Forms.Label
    Friend WithEvents grpCuerpoMovimientosAlmacen As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents txtArea As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents btnBuscarArea As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lblArea As System.Windows.Forms.Label
    Friend WithEvents lblNombreArea As System.Windows.Forms.Label
    Friend WithEvents txtAlmacen As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents btnBuscarAlmacen As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lblAlmacen As System.Windows.Forms.Label
    Friend WithEvents lblNombreAlmacen As System.Windows.Forms.Label
    Friend WithEvents txtMuelle As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents btnBuscarMuelle As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lblMuelle As System.Windows.Forms.Label
    Friend WithEvents lblNombreMuelle As System.Windows.Forms.Label
    Friend WithEvents btnBuscarManiobrista As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lblManiobrista As System.Windows.Forms.Label
    Friend WithEvents lblNombreManiobrista As System.Windows.Forms.Label
    Friend WithEvents txtManiobrista As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtPesoAlm As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtCantidadAlm As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents IMOBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents cmbCS_Imo As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents btnAgregar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnEliminar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tooTipGeneral As System.Windows.Forms.ToolTip
    Friend WithEvents errorProviderCarga As System.Windows.Forms.ErrorProvider
    Friend WithEvents btnBuscarFolio As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lblFolioDeposito As System.Windows.Forms.Label
    Friend WithEvents txtFolioDeposito As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblPatente As System.Windows.Forms.Label
    Friend WithEvents txtPatente As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblCapacidad As System.Windows.Forms.Label
    Friend WithEvents odlgSaveTextFile As System.Windows.Forms.SaveFileDialog
    Friend WithEvents SOLMULTIPLEVEHICULOBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DS_AuxDoctoSolicitudMultiple As VALMELIX.DS_AuxDoctoSolicitudMultiple
    Friend WithEvents DS_doctoSolicitudMultiple As VALMELIX.DS_doctoSolicitudMultiple
    Friend WithEvents RECTIFICACIONESBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SOLMULTIPLEALMACENBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SOLMULTIPLECARGABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SOLMULTIPLECONTENEDORBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents btnEliminarTodos As Infragistics.Win.Misc.UltraButton

    ''' <summary>
    ''' Public, so code outside the form can read or replace this dataset. It has no initializer
    ''' here, so it holds Nothing until something assigns it.
    ''' </summary>
    Public gdsInformacion As DataSet
    ''' <summary>
    ''' Public Boolean that starts False. Because it is public, callers outside the form can read it
    ''' or reset it.
    ''' </summary>
    Public gblSeModificoColeccion As Boolean = False

    ''' <summary>
    ''' These two strings have no initializer, so they begin as Nothing. Calls made on them, such as
    ''' Trim or Length, would throw until they are assigned.
    ''' </summary>
    Private gstrTipoManiobra As String
    Private gstrTipoDeCarga As String
    ''' <summary>
    ''' Starts False, so the first check sees nothing done yet. As an instance field, it keeps its
    ''' value across calls for as long as this form instance lives.
    ''' </summary>
    Private gblnYaValidoSalida As Boolean = False
    ''' <summary>
    ''' Explicitly Nothing at construction, so any member that uses it needs a guard until a
    ''' document object is assigned.
    ''' </summary>
    Private gobjDocumento As clDocumento = Nothing

    ''' <summary>
    ''' InitializeComponent has to run before anything else touches the control fields. Until then
    ''' they hold Nothing, and any access to them would throw.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' AndAlso skips the container when disposing is False, as on a finalizer call where
        ' managed objects must not be touched. It also skips it when no container was ever
        ' created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This line runs on both paths, so the base form always frees its window handle and child
        ' controls.
        MyBase.Dispose(disposing)
    End Sub
End Class
