' Designer-generated partial half of a form that inherits a shared base form and implements a
' document-screen interface. It declares the form's controls: a three-page tab control, group
' boxes, text, date, numeric and combo editors, a list view, two user controls, a binding source
' with a typed DataSet, and a tooltip manager. The constructor builds those controls through
' InitializeComponent. Dispose releases whatever the components container holds before handing off
' to the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class documentoAduanaSellos
    Inherits MdlGeneralesEX.DefaultForm
    Implements MdlGeneralesEX.IPantallaDeDocumento

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring controls WithEvents lets Handles clauses in the other half of this partial class
    ''' wire their events, and Friend exposes them to code in the same assembly.
    ''' </summary>
    Friend WithEvents UltraTabControl1 As Infragistics.Win.UltraWinTabControl.UltraTabControl
    ''' <summary>
    ''' In Infragistics tab controls, the shared-controls page hosts controls that appear on every
    ''' tab rather than on a single page.
    ''' </summary>
    Friend WithEvents UltraTabSharedControlsPage2 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents txtobservacionessupervisor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblCometariosRecinto As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtReferenciaAduana As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtComentariosSolicitante As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblReferenciaAduana As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblDescripcion As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UcArchivos1 As MdlGeneralesEX.ucArchivos
    Friend WithEvents GpoPeriodo As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents btnBuscarDocumento As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txtCodigoDocumentoEntrada As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel11 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel9 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents dtpFechaDeFin As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents dtpFechaDeInicio As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents UltraLabel10 As Infragistics.Win.Misc.UltraLabel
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
    Friend WithEvents gpoDetalle As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents txtEspecificacion As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblEspecificacionSellos As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmbRecintos As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents lblRecinto As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtNombreBuque As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblViaje As System.Windows.Forms.Label
    Friend WithEvents btnBuscarViajePorBuque As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txtViaje As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblCantidad As Infragistics.Win.Misc.UltraLabel
    ''' <summary>
    ''' These are numeric editors despite their txt prefix, so code that reads them should use their
    ''' numeric value rather than treat their contents as free text.
    ''' </summary>
    Friend WithEvents txtCantidad As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txtNidDocEntrada As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UcVehiculos1 As MdlGeneralesEX.ucVehiculos
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtPeso As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    ''' <summary>
    ''' The BindingSource sits between bound controls and the typed DataSet, and the designer sets
    ''' its DataSource and DataMember during initialization.
    ''' </summary>
    Friend WithEvents RECINTOSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DS_Auxiliar As Global.AduanaSellos.DS_Auxiliar
    Friend WithEvents cmbTipoMovimiento As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    ''' <summary>
    ''' Supplies tooltips to the Infragistics controls, which use this manager instead of the
    ''' standard WinForms ToolTip.
    ''' </summary>
    Friend WithEvents UltraToolTipManager1 As Infragistics.Win.UltraWinToolTip.UltraToolTipManager

    ''' <summary>
    ''' Typed as Object, so callers of this field must cast it before using any members beyond those
    ''' of Object.
    ''' </summary>
    Private pobjParent As Object

    ''' <summary>
    ''' Every control field is Nothing until InitializeComponent runs, so nothing may touch the
    ''' controls before this call.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form still disposes, even if releasing the
        ' components throws.
        Try
            ' When disposing is False the call comes from finalization, where managed objects such
            ' as the container must not be touched.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
