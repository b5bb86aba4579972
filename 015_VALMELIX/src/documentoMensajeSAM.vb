' Partial Windows Forms form that declares per-instance state fields and disposes the designer's
' component container along with the form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class documentoMensajeSAM
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are disposed only on explicit disposal, and only if the designer created the
        ' container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case, so the form's own resources are released.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Private gobjDocumento As New clDocumento
    Private gobjSamM3Documento As New clSamM3
    Private gEstadoDocumentoActual As mdlGenerales.enumEstadoDeDocumento
    Private gblnFueNuevo As Boolean = False
    Private gobjParent As Object
    Private gblnHuboCambios As Boolean = False
    Private gintPosicion As Integer = 0
    Private gblnesListaInicial As Boolean = True

    ''' <summary>
    ''' InitializeComponent builds the designer controls before the form is used.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
