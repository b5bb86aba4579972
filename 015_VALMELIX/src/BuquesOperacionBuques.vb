' Form shell that holds the state for one editing session: a web-service auth header, a header
' record, detail-record arrays for general, container, vehicle and time data, and a transaction
' mode flag.
Imports System.Net.Mail
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class BuquesOperacionBuques
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtViaje As Infragistics.Win.UltraWinEditors.UltraNumericEditor

    Public gobjGenerico As BuquesOperacionDetalle
    Private gobjHeaderAuth As WSOperacionBuques.HeaderAuth
    ''' <summary>
    ''' Only the header object is created up front; the detail arrays stay Nothing until assigned,
    ''' so code reading them must check for Nothing.
    ''' </summary>
    Private gobjEncBuques As New WSOperacionBuques.EncBuques
    Private gobjDetGral As WSOperacionBuques.DetGral()
    Private gobjDetCont As WSOperacionBuques.DetCont()
    Private gobjDetVehiculos As WSOperacionBuques.DetVehiculos()
    Private gobjDetTiempos As WSOperacionBuques.DetTiempos()

    Private vTransaccion As String = "I"

    ''' <summary>
    ''' InitializeComponent must run first so that designer controls such as txtViaje exist before
    ''' other code touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit Dispose, not during finalization, and only
        ' when the designer created the container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
