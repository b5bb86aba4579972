' Defines the designer half of a Windows Forms screen built on the shared MdlGeneralesEX base form
' and document-screen interface. Its fields hold the group boxes, text, numeric and date editors,
' combos, list view, file control and binding sources that make up the screen. The constructor
' creates and lays them out through InitializeComponent. Dispose releases the component container
' before handing off to the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class documentoAduanaMultTraspaleo
    Inherits MdlGeneralesEX.DefaultForm
    Implements MdlGeneralesEX.IPantallaDeDocumento

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from the finalizer, and managed objects must not
        ' be touched. The container can also be Nothing when the designer added no non-visual
        ' components. AndAlso short-circuits so neither case reaches components.Dispose.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on every path, with or without a container, so the base form always releases its
        ' own handles and controls.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control is Public WithEvents, so code outside the form can read or fill it. Assigning
    ''' the field attaches any handler declared with Handles for it, and reassigning it moves those
    ''' handlers to the new instance.
    ''' </summary>
    Public WithEvents grpCuerpo As Infragistics.Win.Misc.UltraGroupBox
    Public WithEvents txtReferenciaAduana As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Public WithEvents txtobservacionessupervisor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Public WithEvents lblCometariosRecinto As Infragistics.Win.Misc.UltraLabel
    Public WithEvents txtComentariosSolicitante As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Public WithEvents lblDescripcion As Infragistics.Win.Misc.UltraLabel
    Public WithEvents grpEncabezado As Infragistics.Win.Misc.UltraGroupBox
    ''' <summary>
    ''' The list view exposes a single column header, declared just below as codigo.
    ''' </summary>
    Public WithEvents lstCodigos As System.Windows.Forms.ListView
    Public WithEvents codigo As System.Windows.Forms.ColumnHeader
    Public WithEvents dtpFechaDeCreacion As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Public WithEvents txtEstado As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Public WithEvents UltraLabel26 As Infragistics.Win.Misc.UltraLabel
    Public WithEvents txtEmisor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Public WithEvents UltraLabel27 As Infragistics.Win.Misc.UltraLabel
    Public WithEvents UltraLabel28 As Infragistics.Win.Misc.UltraLabel
    Public WithEvents txtCodigo As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Public WithEvents UltraLabel29 As Infragistics.Win.Misc.UltraLabel
    Public WithEvents grpDetalle As Infragistics.Win.Misc.UltraGroupBox
    Public WithEvents txtDescMerc As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Public WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    ''' <summary>
    ''' This is a numeric editor, unlike the text editors around it, so its value comes back as a
    ''' number rather than free text.
    ''' </summary>
    Public WithEvents txtPeso As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Public WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Public WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Public WithEvents txtPatente As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Public WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Public WithEvents lblFechadeInicio As Infragistics.Win.Misc.UltraLabel
    Public WithEvents dtpFechaDeInicio As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    ''' <summary>
    ''' Friend limits the typed dataset and its binding sources to this assembly. Controls bound
    ''' through them see the same rows, so changes in one show in the others.
    ''' </summary>
    Friend WithEvents DS_Auxiliar As AduanaTraspaleo.DS_Auxiliar
    Friend WithEvents ARCHIVOSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RECINTOSBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' A grid-style combo that can present several columns of a data source in its dropdown.
    ''' </summary>
    Public WithEvents cmbRecintos As Infragistics.Win.UltraWinGrid.UltraCombo
    Public WithEvents lblMarca As Infragistics.Win.Misc.UltraLabel
    Public WithEvents UcArchivos1 As MdlGeneralesEX.ucArchivos
    Public WithEvents lblReferenciaAduana As Infragistics.Win.Misc.UltraLabel
    Public WithEvents txtMarca As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Public WithEvents lblContenedorOrigne As Infragistics.Win.Misc.UltraLabel
    Public WithEvents txtNombreAgenteAduanal As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Public WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Public WithEvents buscaPatente As Infragistics.Win.Misc.UltraButton
    Public WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
    Public WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Public WithEvents txtSelloDestino As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Public WithEvents UltraLabel7 As Infragistics.Win.Misc.UltraLabel
    Public WithEvents txtContenedorDestino As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Public WithEvents lblArticulo23 As Infragistics.Win.Misc.UltraLabel
    Public WithEvents txtArticulo23 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Public WithEvents lblSelloOrigen As Infragistics.Win.Misc.UltraLabel
    Public WithEvents txtSelloOrigen As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Public WithEvents lblContenedorOrigen As Infragistics.Win.Misc.UltraLabel
    Public WithEvents txtContenedorOrigen As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Public WithEvents UltraLabel9 As Infragistics.Win.Misc.UltraLabel
    ''' <summary>
    ''' A second grid-style combo, declared next to its own binding source on the following line.
    ''' </summary>
    Public WithEvents TipoTraspaleos As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents TRASPALEOSBinding As System.Windows.Forms.BindingSource
    Public WithEvents txtNoGafete As Infragistics.Win.UltraWinEditors.UltraTextEditor

    ''' <summary>
    ''' Dim at class level makes this field Private. Because it is typed Object, member calls on it
    ''' are resolved late, at run time.
    ''' </summary>
    Dim objParent As Object

End Class
