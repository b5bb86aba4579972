' Partial Windows Forms class holding the form's constructor, its component cleanup and three
' private fields that no shown code reads or sets.
Imports System.Windows.Forms

Imports System.Drawing.Printing
Imports Infragistics.Win.UltraWinGrid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PlaneacionMercancias
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#Region "Atributos "

    Private documentoPla As documentoPlaneacion
    Private gTipoMovimiento As String
    Private gTipoCarga As String

#End Region

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on explicit disposal, not during finalization, and only if
        ' the designer created a container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs in every case so the base form releases its own resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
