''' <summary>
''' The customs supervisor's document tray: the document tray (documentoConsultasAvanzadas) opened on
''' one document type. Principal opens it with Init(estado, tipo, rol, nid, parent, accion) like the
''' customs screens ("supervisor"), or plain (Ctrl+F12, "Supervisor de Ingresos").
''' </summary>
Public Class AduanaConsultaDocumento
    Inherits documentoConsultasAvanzadas

    Private gblnIniciada As Boolean = False

    Public Overloads Sub Init(ByVal penumEstadoDoc As Integer, ByVal pTipoDocumento As Integer, ByVal pRol As Integer, ByVal pNid As Object, ByVal pParent As Object, ByVal pAccion As Integer)
        MyBase.Init("consultas")
        gblnIniciada = True
        cmbTipoDeDocumento.Value = pTipoDocumento
        ejecutarConsulta()
    End Sub

    Private Sub AduanaConsultaDocumento_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Text = "Supervisor de Ingresos"
        If Not gblnIniciada Then
            MyBase.Init("consultas")
            gblnIniciada = True
        End If
    End Sub

End Class
