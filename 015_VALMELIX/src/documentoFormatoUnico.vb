' Windows form that holds the state for displaying one single-format document: the document
' itself, its personnel and vehicle lists, the files attached to each, and flags that record
' changes. Dispose releases the component container before the base form, and the constructor
' builds the controls.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class documentoFormatoUnico
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing when no container component was added, so the check avoids a
        ' null call; when disposing is False, managed objects are left alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnXlsExpVehiculo As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmbTipoArchivoAcceso As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents btnDelFilePersonal As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnAddFilePersonal As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnDelFileVehiculo As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnAddFileVehiculo As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnXlsLoadPersonal As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnXlsLoadVehiculo As Infragistics.Win.Misc.UltraButton

    'Instancia del documento formato único a desplegar
    Dim gobjDocumento As New clDocumento

    Dim gobjFormatoUnico As New clFormatoUnico
    ''' <summary>
    ''' These arrays start empty rather than Nothing, so Length reads 0 and loops run zero times
    ''' before any data is loaded.
    ''' </summary>
    Dim gobjPersonalDeFormatoUnico() As clFormatoUnicoPersonal = {}
    Dim gobVehiculosDeFormatoUnico() As clFormatoUnicoVehiculo = {}

    Dim gobjArchivosPersonal() As clFormatoUnicoPersonalArchivo = {}
    Dim gobjArchivosVehiculo() As clFormatoUnicoVehiculoArchivo = {}
    Dim gobjArchivos() As clDocumentoAnexo = {}
    Dim gEstadoDocumentoActual As mdlGenerales.enumEstadoDeDocumento
    Private gobjParent As Object
    Private gblnHuboCambios As Boolean = False
    Private gintPosicion As Integer = 0
    Private gblnesListaInicial As Boolean = True

    ''' <summary>
    ''' Personnel and vehicle edits are tracked separately from gblnHuboCambios.
    ''' </summary>
    Private gblnSeModificoPersonal As Boolean = False
    Private gblnSeModificoVehiculos As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
