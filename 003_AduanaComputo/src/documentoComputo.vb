' Declares the designer-managed half of a Windows Forms document screen that derives from
' DefaultForm and implements IPantallaDeDocumento, holding every control and data component as a
' field. The constructor runs InitializeComponent, which must happen first because each field
' stays Nothing until it does. Dispose tears down the designer's component container before
' handing off to the base form. The fields group into header editors, a tab control with a period
' filter and a grid, file and vehicle user controls, and typed datasets with binding sources that
' feed the bound controls.
Imports MdlGeneralesEX
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class documentoComputo
    Inherits MdlGeneralesEX.DefaultForm
    Implements IPantallaDeDocumento

    ''' <summary>
    ''' Shadows hides any inherited member named obj, so code in this class resolves obj to this
    ''' per-instance Object while base-class code keeps its own.
    ''' </summary>
    Private Shadows obj As New Object

    ''' <summary>
    ''' The controls are built here, so other members and event handlers must not run against the
    ''' fields before this constructor returns.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from finalization, so the managed container is
        ' left alone; components can also be Nothing if no non-visual component was registered.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on every path, so the base form releases its own controls and handle even when
        ' components held nothing.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses in other parts of this partial class attach to these
    ''' controls, and Friend keeps them reachable from the rest of the assembly.
    ''' </summary>
    Friend WithEvents txtReferenciaAduana As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtobservacionessupervisor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblCometariosRecinto As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtDescripcion As Infragistics.Win.UltraWinEditors.UltraTextEditor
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
    ''' <summary>
    ''' DS_Auxiliar and DS_Auxiliar1 are two distinct fields of the same typed dataset class, so
    ''' rows loaded through one are not visible through the other unless both end up pointing to one
    ''' instance.
    ''' </summary>
    Friend WithEvents DS_Auxiliar As AduanaComputo.DS_Auxiliar
    Friend WithEvents ARCHIVOSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RECINTOSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents lblReferenciaAduana As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTabControl1 As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GpoPeriodo As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents fechaInicio As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents UltraLabel10 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents gridRelacionEquipo As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents RelacionEquipoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DS_Auxiliar1 As AduanaComputo.DS_Auxiliar
    Friend WithEvents UltraLabel11 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel9 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents fechaFin As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnBuscarDocumento As Infragistics.Win.Misc.UltraButton
    Friend WithEvents RelacionVehiculosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    ''' <summary>
    ''' UcArchivos1 and UcVehiculos1 come from MdlGeneralesEX, the same imported library that
    ''' supplies DefaultForm.
    ''' </summary>
    Friend WithEvents UcArchivos1 As MdlGeneralesEX.ucArchivos
    Friend WithEvents UltraDataSource1 As Infragistics.Win.UltraWinDataSource.UltraDataSource
    Friend WithEvents cmbTipoMovimiento As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents txtNidDocEntrada As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UcVehiculos1 As MdlGeneralesEX.ucVehiculos
    Friend WithEvents txtCodigoDocumentoEntrada As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtResponsable As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmbRecinto As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
End Class
