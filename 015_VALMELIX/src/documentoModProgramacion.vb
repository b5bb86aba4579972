' Declares the controls, data bindings and working state of a Windows Forms form built on
' Infragistics grids and buttons, plus its constructor and disposal. The constructor builds the
' controls through InitializeComponent, and Dispose releases the designer's component container
' before the base form cleans up. The remaining fields hold document objects, an operations array
' and flags that the form's other code shares.
Imports System.Data.SqlClient
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.Misc
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class documentoModProgramacion
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents gridTipoOperacionSeleccionada As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents gridTipoOperacion As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents btnOperDerecha As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnOperIzquierda As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents BUQUESOPERACIONBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Catalogos As VALMELIX.Catalogos
    Friend WithEvents errorProviderModProg As System.Windows.Forms.ErrorProvider
    Friend WithEvents tlbarBtnDer As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tlbarBtnIzq As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tlbarBtnCopiarDocumento As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tlbarBtnDesHacer As Infragistics.Win.Misc.UltraButton
    Friend WithEvents BUQUEOPERACIONSELECTBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DS_AuxDoctoModProg As VALMELIX.DS_AuxDoctoModProg

    Dim gobjDocumento As New clDocumento
    Dim gobjModProgDocumento As New clModProgramacion
    ''' <summary>
    ''' Starts as an empty array rather than Nothing, so its length reads as zero before any
    ''' operation is added.
    ''' </summary>
    Dim gobjOperaciones() As clModProgramacionOperacion = {}

    Private gEstadoDocumentoActual As mdlGenerales.enumEstadoDeDocumento

    Dim gobjParent As Object
    Dim gblnHuboCambios As Boolean = False
    Dim gintPosicion As Integer = 0
    Dim gblnesListaInicial As Boolean = True

    ''' <summary>
    ''' InitializeComponent must run first, because every WithEvents control field stays Nothing
    ''' until it creates them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container can be Nothing when no designer component needed it, and it is released
        ' only on an explicit dispose, not from the finalizer.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on every path, so the base form's own resources are always released.
        MyBase.Dispose(disposing)
    End Sub

End Class
