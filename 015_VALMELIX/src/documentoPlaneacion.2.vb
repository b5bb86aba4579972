' Form class that creates its document, planning, filter, user, cipher and auxiliary dataset
' objects at construction, and frees designer components when disposed.
Imports System.Data.SqlClient
Partial Public Class documentoPlaneacion
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Private gobjDocumento As New clDocumento
    Private gobjPlaneacion As New WSEDIV2ControlEJB.ClsPlaneacion
    Private objFiltro As New WSEDIV2Control.DatosFiltro
    Private objUsuario As New WSEDIV2Control.ValidaUsuario

    Public DS_Aux As New VALMELIX.DS_Auxiliar
    Private gblnHuboCambios As Boolean = False
    Private clsCifrado As New WSEDIV2ControlEJB.ClsCifrado

    ''' <summary>
    ''' InitializeComponent must run here so the designer-built controls exist before the form is
    ''' used.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are disposed only on an explicit Dispose, not from the finalizer, and only if
        ' the designer created them.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base Form cleanup runs on every path, including finalization.
        MyBase.Dispose(disposing)
    End Sub

End Class
