' Declares the form's state: single document and notice objects, child-record arrays that start
' empty, and Boolean flags, plus the constructor and the designer-style Dispose.
Option Strict Off
Option Explicit On

Partial Public Class documentoAvisoArribo
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms

    Private gobjDocumento As New clDocumento
    Private gobjAvisoDeArribo As New clAvisoDeArribo
    ''' <summary>
    ''' A bound of -1 makes a zero-length array, so Length is 0 and UBound is -1 rather than the
    ''' variable being Nothing.
    ''' </summary>
    Private gobjOperaciones() As clAvisoArriboOperacion = New clAvisoArriboOperacion(-1) {}
    Private gobjManiobristas() As clAvisoArriboManiobrista = New clAvisoArriboManiobrista(-1) {}
    Private gobjNavieras() As clAvisoArriboNaviera = New clAvisoArriboNaviera(-1) {}
    Private gobjAnexos() As clDocumentoAnexo = New clDocumentoAnexo(-1) {}

    Private gblnHuboCambios As Boolean = False
    Private gintPosicion As Integer = 0
    Private gblnesListaInicial As Boolean = True
    Private gblnSeModificaronArchivos As Boolean = False
    Private gblnSeModificaronNavieras As Boolean = False
    Private gblnSeModificaronManiobristas As Boolean = False
    Private gblnSeModificaronOperaciones As Boolean = False

    Private gblnSeHabilitaParaRectificar As Boolean = False

    Private gblnesSolicitudDeCancelacion As Boolean = False
    Private gblnseApruebaCancelacion As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on explicit disposal, not from the finalizer path;
        ' the base form is disposed either way.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
