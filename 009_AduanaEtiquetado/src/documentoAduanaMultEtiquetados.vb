' Declares the controls and resources of a document screen that inherits DefaultForm and
' implements IPantallaDeDocumento. Controls are grouped into a header (code, creation date,
' status, issuer and a list of codes), a body (customs reference, supervisor observations and
' requester comments) and a detail section (patent, pedimento, container, seal, merchandise
' description, retention, type, norm, quantity with units, start and end dates). Combos and file
' controls draw on binding sources over a DS_Auxiliar dataset. The constructor builds every
' control before anything touches them, and Dispose tears down the component container.
Imports MdlGeneralesEX
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class documentoAduanaMultEtiquetados
    Inherits MdlGeneralesEX.DefaultForm
    Implements IPantallaDeDocumento

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents grpCuerpo As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents txtReferenciaAduana As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtobservacionessupervisor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblReferenciaAduana As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtComentariosSolicitante As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblDescripcion As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents grpEncabezado As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents lstCodigos As System.Windows.Forms.ListView
    Friend WithEvents codigo As System.Windows.Forms.ColumnHeader
    Friend WithEvents dtpFechaDeCreacion As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents txtEstado As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel26 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtEmisor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel27 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel28 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtCodigo As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel29 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents grpDetalle As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraLabel9 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtRetencion As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtTipo As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtSello As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtContenedor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtDescMerc As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    ''' <summary>
    ''' Unlike most fields here, the pedimento uses a numeric editor, so its value is read as a
    ''' number rather than as text.
    ''' </summary>
    Friend WithEvents txtPedimento As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtPatente As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblFechadeInicio As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents fechaInicio As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    ''' <summary>
    ''' Typed dataset that backs the binding sources below, so the combos and file controls share
    ''' the same data.
    ''' </summary>
    Friend WithEvents DS_Auxiliar As AduanaEtiquetado.DS_Auxiliar
    ''' <summary>
    ''' Binding sources sit between the dataset and the controls, keeping the current position and
    ''' filtering in one place.
    ''' </summary>
    Friend WithEvents ARCHIVOSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RECINTOSBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' The recinto and unit pickers are grid combos, so each can show several columns of its bound
    ''' rows.
    ''' </summary>
    Friend WithEvents cmbRecintos As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel11 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel12 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtNorma As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel13 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtNormaCampo As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel14 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UcArchivos1 As MdlGeneralesEX.ucArchivos
    Friend WithEvents Archivos1 As MdlGeneralesEX.archivos
    Friend WithEvents txtCantidad As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents cmbUnidades As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents tipoUnidadesBinding As System.Windows.Forms.BindingSource
    Friend WithEvents UltraLabel7 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents fechaFin As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents UltraLabel10 As Infragistics.Win.Misc.UltraLabel

    ''' <summary>
    ''' Starts as a plain new Object rather than Nothing, so it is never null before a real parent
    ''' is assigned.
    ''' </summary>
    Private objParent As Object = New Object
    ''' <summary>
    ''' Integer field that holds 0 until code assigns it.
    ''' </summary>
    Private accionRechazar As Integer

    ''' <summary>
    ''' InitializeComponent must run first, because every WithEvents field above stays Nothing until
    ''' it does.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Marks the method as non-user code, so the debugger steps over it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container can be Nothing when the form holds no container-managed components. When
        ' disposing is False the call comes from finalization, so managed objects are left alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs in every case, so the base form always releases its own resources, even when there
        ' is no container.
        MyBase.Dispose(disposing)
    End Sub

End Class
