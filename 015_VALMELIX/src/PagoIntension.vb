' Declares the fields and lifetime members of a Windows Forms dialog, split across a partial
' class. Its Infragistics and file-dialog controls cover client lookup, customs-agent lookup,
' attaching a file, a bank-reference combo and address fields. Form-level state holds a
' clDocumento, arrays of clMercancia, clIntensionPagoMercancia and clDocumentoAnexo, a
' clIntensionPago, a parent object and change flags. The constructor builds the controls, and
' Dispose frees the component container before the base form.
Imports System.Web.Services
Imports Infragistics.Win
Imports encrip

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class pagoIntension
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtNombreCliente As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents btnBuscarCliente As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnAsignarCliente As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txtRfcCliente As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblCliente As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblNombreNaviera As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnBuscarAduanal As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txtIdAgenteAduanal As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblAgenteAduanal As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblNombreAgenteAduanal As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTabPageControl4 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents lblAnexodeArchivo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnLocalizarArchivo As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txtArchivo As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents odlgTextFile As System.Windows.Forms.OpenFileDialog
    Friend WithEvents cmbReferenciaBancaria As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents txtDireccion As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtCp As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtCiudad As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtCliente As Infragistics.Win.UltraWinEditors.UltraTextEditor

#Region "Variables Globales"
    Private gobjDocumento As New clDocumento
    ''' <summary>
    ''' These arrays start at zero length rather than Nothing, so Length is 0 and UBound is -1
    ''' before any item is added, and loops over them simply do nothing.
    ''' </summary>
    Private gobjMercancias() As clMercancia = New clMercancia() {}
    ''' <summary>
    ''' Unlike the arrays, this stays Nothing until assigned, so reading its members earlier throws
    ''' NullReferenceException.
    ''' </summary>
    Private gobjIntensionDePago As clIntensionPago
    Private gobjIntensionDePagoMercancia() As clIntensionPagoMercancia = New clIntensionPagoMercancia() {}
    Private gobjAnexos() As clDocumentoAnexo = New clDocumentoAnexo() {}
    Private gEstadoDocumentoActual As mdlGenerales.enumEstadoDeDocumento
    'variable que nos indicara si esta dando servicio de arribo o de zarpe
    Private gTipoServicio As mdlGenerales.enumTipoServicio
    Private gobjParent As Object
    Private gblnFueNuevo As Boolean = False
    Private gblnHuboCambios As Boolean = False
    Private gcolInfo As Collection
    Private a As Integer

#End Region

    ''' <summary>
    ''' InitializeComponent must run here, because assigning each WithEvents control field is what
    ''' attaches its Handles-based event handlers.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container can be Nothing when the designer created no components that need it, so
        ' the check avoids a NullReferenceException.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs whether or not disposing is True, so the base form always releases its own
        ' resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
