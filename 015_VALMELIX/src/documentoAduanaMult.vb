Imports System.Data.SqlClient
Imports Infragistics.Win
Imports System.Resources
Imports System.Web.Services.Protocols

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class documentoAduanaMult
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)

        ' Components are only disposed when called from Dispose(), not from the finalizer, because
        ' other managed objects may already be finalized on that path.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If

        ' The base form must be disposed on both paths so its window handle and controls are
        ' released even when components is Nothing.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtobservacionessupervisor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtDocEntrada As Infragistics.Win.Misc.UltraLabel

    Private gobjDocumento As New clDocumento
#Region "atributos"

    ''' <summary>
    ''' A new instance exists from construction, so this field is never Nothing unless it is
    ''' reassigned.
    ''' </summary>
    Private gobjAduanaDocumento As New WSEDIV2ControlEJB.ClsAduanaMultiple
    ''' <summary>
    ''' Created with the form, before any document data is loaded.
    ''' </summary>
    Private gobjDocumentoAduana As New WSEDIV2ControlEJB.ClsDocumento
    ''' <summary>
    ''' These arrays start as empty arrays rather than Nothing, so their Length is 0 before anything
    ''' is loaded.
    ''' </summary>
    Private gobjEmpresas() As WSEDIV2ControlEJB.ClsAduanaMultipleEmpresas = {}
    Private gobjFirmaExpediente() As WSEDIV2ControlEJB.ClsFirmaExpediente = {}
    Private gobjIncidencias() As WSEDIV2ControlEJB.ClsIncidencia = {}
    Private gobjArchivos() As WSEDIV2ControlEJB.ClsArchivos = {}

    Private gEstadoDocumentoActual As mdlGenerales.enumEstadoDeDocumento
    ''' <summary>
    ''' Starts empty like the web-service arrays above, so Length is 0 until attachments are added.
    ''' </summary>
    Private gobjAnexos() As clDocumentoAnexo = {}
    ''' <summary>
    ''' False until the form is switched into insert mode.
    ''' </summary>
    Private gblnFueNuevo As Boolean = False 'indica si estamos insertando
    Private gobjParent As Object 'se usa para el parent al llamar otra ventana
    ''' <summary>
    ''' Starts False, meaning a freshly opened form has no pending changes.
    ''' </summary>
    Private gblnHuboCambios As Boolean = False
    ''' <summary>
    ''' Starts at 0, the first row of the grid.
    ''' </summary>
    Private gintPosicion As Integer = 0 'se usa para saber la última selección en el grid ultra
    ''' <summary>
    ''' Starts True, so the first load is treated as the initial list.
    ''' </summary>
    Private gblnesListaInicial As Boolean = True 'si es cierto los datos (NO FILTROS COMBOS)solo se actualizan del servidor y no del local
#End Region
#Region "Métodos Privados"
    Private gTipoDocumento As Integer
    Private vArchivoCon As Integer
    ''' <summary>
    ''' Starts empty so Length is 0 before any document types are loaded.
    ''' </summary>
    Private gobjTipoDocumento() As Catalogos.TIPO_DOCUMENTOSRow = {}
    Private Filtro As String

    Private strNidAduanaMultiple As String
    ''' <summary>
    ''' Holds another instance of this same form type and stays Nothing until something assigns it.
    ''' </summary>
    Public gfrmAduanaMultiple As documentoAduanaMult
    Private pTipoRolDocumento As Integer
#End Region

    ''' <summary>
    ''' Field initializers such as the web-service objects and empty arrays have already run at this
    ''' point, but controls exist only after InitializeComponent, so any code touching controls must
    ''' come after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
