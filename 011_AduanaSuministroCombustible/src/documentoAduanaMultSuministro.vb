' Designer-side part of a document form: the constructor builds its controls, Dispose releases the
' designer's component container before the base form cleans up, and a binding source and grid
' combo are declared for use with event handlers.
#Region "Imports"
Imports MdlGeneralesEX.MDIPrincipal
Imports MdlGeneralesEX.FuncionesGenerales
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports System.Windows.Forms.Form

#End Region

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class documentoAduanaMultSuministro
    Inherits MdlGeneralesEX.DefaultForm
    Implements MdlGeneralesEX.IPantallaDeDocumento

#Region "Declaraciones"
    Private objParent As New Object
#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on explicit disposal, not during finalization, and may be
        ' Nothing when no components were created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets other parts of this class attach handlers to these controls with Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents COMBUSTIBLEBinding As System.Windows.Forms.BindingSource
    Friend WithEvents cmbCombustible As Infragistics.Win.UltraWinGrid.UltraCombo

End Class
