' Declares the Infragistics controls, a binding source and two state fields of a Windows Forms
' form that the DesignerGenerated attribute marks as designer-generated. Every control is declared
' Friend WithEvents, so Handles clauses in the same class can bind to its events, and assigning a
' new object to the field rewires those handlers automatically. Option Strict Off allows implicit
' narrowing conversions and late binding throughout the file.
Option Strict Off
Option Explicit On

Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class documentoAvisoArribo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The Windows Forms designer uses this container type for non-control components; the field
    ''' stays Nothing until something assigns it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblMMSI As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnLocalizarArchivoSamm3 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnLocalizarArchivoShipParticulars As Infragistics.Win.Misc.UltraButton
    Friend WithEvents ARCHIVOSSELECTBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents btnBorrarArchivo As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tabPageRemolquePilotoObs As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents txtIdPiloto As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtIdRemolcador As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtObservaciones As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents btnBuscarPilotos As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txtNombrePilotos As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents btnBuscarRemolcadores As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txtNombreRemolcador As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblComentariosGenerales As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblPilotos As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblRemolcadores As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnLocalizarArchivoCertificado As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tlbarBtnCancelar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tlbarBtnRectificar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tabPageMotivoCancelacion As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents lblMotivoDeCancelacion As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtMotivoDeCancelacion As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblWarningMessage As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblBuqueCancelado As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents gridArchivos As Infragistics.Win.UltraWinGrid.UltraGrid

    ''' <summary>
    ''' Holds the current document state; as an enum field, it starts at the enum's zero-valued
    ''' member until it is assigned.
    ''' </summary>
    Private gEstadoDocumentoActual As mdlGenerales.enumEstadoDeDocumento
    ''' <summary>
    ''' Because this field is typed as Object and Option Strict is Off, any member access on it is
    ''' late-bound, and a missing member fails only at run time.
    ''' </summary>
    Private gobjParent As Object

End Class
