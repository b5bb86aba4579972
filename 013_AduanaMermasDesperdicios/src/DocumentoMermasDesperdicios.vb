' Designer-side partial of a document window built on the shared default form and document-screen
' interface, holding the Infragistics labels, text and numeric editors plus a vehicle user
' control. The constructor builds these controls, and Dispose releases the component container
' before the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DocumentoMermasDesperdicios
    Inherits MdlGeneralesEX.DefaultForm
    Implements MdlGeneralesEX.IPantallaDeDocumento

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods bind to these controls' events through Handles clauses.
    ''' </summary>
    Friend WithEvents UltraLabel14 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cantidadDeclarada As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txtNoExterior As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UcVehiculos1 As MdlGeneralesEX.ucVehiculos
    Friend WithEvents UltraLabel16 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel15 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel17 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtdescripcion As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel18 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtpatente As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblpatente As Infragistics.Win.Misc.UltraLabel

    Private pobjParent As Object

    ''' <summary>
    ''' Controls stay Nothing until InitializeComponent runs, so nothing may touch them before this
    ''' call.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' With disposing False, managed components are left alone, and a Nothing container is
            ' skipped.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
