' Declares the controls and state of a planning form built on Infragistics controls. The controls
' come in repeated groups: a tab page, an UltraGrid, and add, edit and delete buttons. Beside them
' sit arrays of planning records of the matching kinds from the VALMELIX.WSEDIV2ControlEJB
' namespace, plus a document state, a parent reference, two identifiers and a role value. Every
' field is declared here and set elsewhere in the partial class.
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports DocuSign.net.dsapi

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class documentoPlaneacion
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these are WithEvents, handlers elsewhere in the partial class can bind with Handles
    ''' clauses; assigning a new control to one of these fields moves those handlers from the old
    ''' object to the new one.
    ''' </summary>
    Friend WithEvents btnAgregarEquiposCSal As Infragistics.Win.Misc.UltraButton
    ''' <summary>
    ''' Each tab page is followed by its own buttons and grid, so a change to one group should be
    ''' repeated in each of the other groups that follow the same layout.
    ''' </summary>
    Friend WithEvents UltraTabPageControl57 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents btnEditarNavieraCSal As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnBorrrarNavieraCSal As Infragistics.Win.Misc.UltraButton
    Friend WithEvents GridNavierasCSal As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents btnAgregarNavieraCSal As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraTabPageControl58 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents btnEditarVehiculoCSal As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnBorrarVehiculosCSal As Infragistics.Win.Misc.UltraButton
    Friend WithEvents GridVehiculosCSal As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents btnAgregarVehiculosCSal As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraTabPageControl59 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents btnEditarContenedorCSal As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnAgregarContenedoresCSal As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnBorrarContenedoresCSal As Infragistics.Win.Misc.UltraButton
    Friend WithEvents GridContenedoresCSal As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents UltraTabPageControl60 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents btnEditarCargaCSal As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnAgregarCargaSuCSal As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnBorrarCargaSuCSal As Infragistics.Win.Misc.UltraButton
    Friend WithEvents GridCargaSuCSal As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents UltraTabPageControl61 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents btnEditarManiobristaCSal As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnBorrarManiobristaCSal As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnAgregarManiobristaCSal As Infragistics.Win.Misc.UltraButton
    Friend WithEvents GridManiobristasCSal As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents UltraTabPageControl62 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents btnEditarAgAduanalCSal As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnBorrarAgAduanalCSal As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnAgregarAgAduanalCSal As Infragistics.Win.Misc.UltraButton
    Friend WithEvents GridAgAduanalCSal As Infragistics.Win.UltraWinGrid.UltraGrid
    ''' <summary>
    ''' Unlike its neighbours, this page is followed only by a text editor, not by a grid and
    ''' buttons.
    ''' </summary>
    Friend WithEvents UltraTabPageControl63 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents txtObservacionesCSal As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTabPageControl64 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents btnEditarRecintoCSal As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnBorrarRecintosCSal As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnAgregarRecintosCSal As Infragistics.Win.Misc.UltraButton
    Friend WithEvents GridRecintosCSal As Infragistics.Win.UltraWinGrid.UltraGrid

    ''' <summary>
    ''' These arrays are declared without a size, so each is Nothing until assigned; code that reads
    ''' Length or indexes into one must handle Nothing first.
    ''' </summary>
    Private gobjPlaneacionAgenteAduanal As VALMELIX.WSEDIV2ControlEJB.ClsPlaneacionAgenteAduanal()
    Private gobjPlaneacionCargaSuelta As VALMELIX.WSEDIV2ControlEJB.ClsPlaneacionCargaSuelta()
    Private gobjPlaneacionContenedores As VALMELIX.WSEDIV2ControlEJB.ClsPlaneacionContenedores()
    Private gobjPlaneacionEquipos As VALMELIX.WSEDIV2ControlEJB.ClsPlaneacionEquipos()
    Private gobjPlaneacionManiobristas As VALMELIX.WSEDIV2ControlEJB.ClsPlaneacionManiobristas()
    Private gobjPlaneacionNavieras As VALMELIX.WSEDIV2ControlEJB.ClsPlaneacionNavieras()
    Private gobjPlaneacionVehiculos As VALMELIX.WSEDIV2ControlEJB.ClsPlaneacionVehiculos()
    Private gobjPlaneacionRecintos As VALMELIX.WSEDIV2ControlEJB.ClsPlaneacionRecintos()
    Private gobjPlaneacionContenedorImos As VALMELIX.WSEDIV2ControlEJB.ClsPlaneacionContenedorImos()
    ''' <summary>
    ''' The element type is ClsFirmaExpediente, not a ClsPlaneacion class like the fields around it,
    ''' so code that treats these arrays alike must allow for the different members.
    ''' </summary>
    Private gobjPlaneacionExpediente As VALMELIX.WSEDIV2ControlEJB.ClsFirmaExpediente()
    Private gobjPlaneacionCargaSueltaImos As VALMELIX.WSEDIV2ControlEJB.ClsPlaneacionCargaSueltaImos()
    ''' <summary>
    ''' As an enum field it holds the underlying value 0 until assigned.
    ''' </summary>
    Private gEstadoDocumentoActual As mdlGenerales.enumEstadoDeDocumento

    ''' <summary>
    ''' Public, so code outside the form can read or replace this object while the form is in use.
    ''' </summary>
    Public gobjGenerico As PlaneacionMercancias
    ''' <summary>
    ''' Typed as Object, so any member use beyond those of Object needs a cast or late binding and
    ''' is only checked at run time.
    ''' </summary>
    Private gobjParent As Object

    ''' <summary>
    ''' Both identifiers are Strings that stay Nothing until assigned, so checks for a missing value
    ''' must cover Nothing as well as an empty string.
    ''' </summary>
    Private strNid_documento As String
    Private strNid_planeacion As String
    'Criptografía


    '_____________________________________________________________________
    'Objetivo: Control de Roles*********************************************
    Private pTipoRolDocumento As Decimal
    '___________________________________________________________________
End Class
