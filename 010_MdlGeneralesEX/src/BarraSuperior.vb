Namespace Global.Barra

    ''' <summary>
    ''' The document toolbar at the top of every customs screen (DefaultForm.BarraSuperior1). Each
    ''' button raises its Api*_Click event, which the screen handles; habilitaBotonesPorEstado
    ''' enables the buttons the document's state allows.
    ''' </summary>
    Public Class BarraSuperior
        Inherits System.Windows.Forms.UserControl

        Public Event ApiNuevo_Click()
        Public Event ApiGrabar_Click()
        Public Event ApiImpresion_Click()
        Public Event ApiAprobar_Click()
        Public Event ApiRechazar_Click()
        Public Event ApiAutoasignar_Click()
        Public Event ApiCopiarDocumento_Click()
        Public Event ApiDesHacer_Click()
        Public Event ApiIncidencias_Click()
        Public Event ApiIzq_Click()
        Public Event ApiDer_Click()
        Public Event ApiCerrar_Click()

        Public WithEvents tlbarBtnNuevo As Infragistics.Win.Misc.UltraButton
        Public WithEvents tlbarBtnGrabar As Infragistics.Win.Misc.UltraButton
        Public WithEvents tlbarBtnImpresion As Infragistics.Win.Misc.UltraButton
        Public WithEvents tlbarBtnAprobar As Infragistics.Win.Misc.UltraButton
        Public WithEvents tlbarBtnRechazar As Infragistics.Win.Misc.UltraButton
        Public WithEvents tlbarBtnAutoasignar As Infragistics.Win.Misc.UltraButton
        Public WithEvents tlbarBtnCopiarDocumento As Infragistics.Win.Misc.UltraButton
        Public WithEvents tlbarBtnDesHacer As Infragistics.Win.Misc.UltraButton
        Public WithEvents tlbarBtnIncidencias As Infragistics.Win.Misc.UltraButton
        Public WithEvents tlbarBtnIzq As Infragistics.Win.Misc.UltraButton
        Public WithEvents tlbarBtnDer As Infragistics.Win.Misc.UltraButton
        Public WithEvents tlbarBtnCerrar As Infragistics.Win.Misc.UltraButton
        Friend WithEvents grpBarraDeBotones As System.Windows.Forms.FlowLayoutPanel

        Public Sub New()
            InitializeComponent()
        End Sub

        Private Sub InitializeComponent()
            Me.grpBarraDeBotones = New System.Windows.Forms.FlowLayoutPanel
            Me.tlbarBtnNuevo = NuevoBoton("tlbarBtnNuevo", "Nuevo")
            Me.tlbarBtnGrabar = NuevoBoton("tlbarBtnGrabar", "Grabar")
            Me.tlbarBtnImpresion = NuevoBoton("tlbarBtnImpresion", "Imprimir")
            Me.tlbarBtnAprobar = NuevoBoton("tlbarBtnAprobar", "Aprobar")
            Me.tlbarBtnRechazar = NuevoBoton("tlbarBtnRechazar", "Rechazar")
            Me.tlbarBtnAutoasignar = NuevoBoton("tlbarBtnAutoasignar", "Asignar")
            Me.tlbarBtnCopiarDocumento = NuevoBoton("tlbarBtnCopiarDocumento", "Copiar")
            Me.tlbarBtnDesHacer = NuevoBoton("tlbarBtnDesHacer", "Deshacer")
            Me.tlbarBtnIncidencias = NuevoBoton("tlbarBtnIncidencias", "Incidencias")
            Me.tlbarBtnIzq = NuevoBoton("tlbarBtnIzq", "<")
            Me.tlbarBtnDer = NuevoBoton("tlbarBtnDer", ">")
            Me.tlbarBtnCerrar = NuevoBoton("tlbarBtnCerrar", "Cerrar")
            Me.tlbarBtnIzq.Width = 32
            Me.tlbarBtnDer.Width = 32
            Me.grpBarraDeBotones.SuspendLayout()
            Me.SuspendLayout()
            Me.grpBarraDeBotones.BackColor = System.Drawing.Color.FromArgb(191, 219, 255)
            Me.grpBarraDeBotones.Dock = System.Windows.Forms.DockStyle.Fill
            Me.grpBarraDeBotones.Name = "grpBarraDeBotones"
            Me.grpBarraDeBotones.Padding = New System.Windows.Forms.Padding(2)
            Me.grpBarraDeBotones.Controls.AddRange(New System.Windows.Forms.Control() {Me.tlbarBtnNuevo, Me.tlbarBtnGrabar, Me.tlbarBtnImpresion, _
                Me.tlbarBtnAprobar, Me.tlbarBtnRechazar, Me.tlbarBtnAutoasignar, Me.tlbarBtnCopiarDocumento, Me.tlbarBtnDesHacer, _
                Me.tlbarBtnIncidencias, Me.tlbarBtnIzq, Me.tlbarBtnDer, Me.tlbarBtnCerrar})
            Me.Controls.Add(Me.grpBarraDeBotones)
            Me.Name = "BarraSuperior"
            Me.Size = New System.Drawing.Size(981, 42)
            Me.grpBarraDeBotones.ResumeLayout(False)
            Me.ResumeLayout(False)
        End Sub

        Private Function NuevoBoton(ByVal pstrNombre As String, ByVal pstrTexto As String) As Infragistics.Win.Misc.UltraButton
            Dim boton As New Infragistics.Win.Misc.UltraButton
            boton.Name = pstrNombre
            boton.Text = pstrTexto
            boton.Size = New System.Drawing.Size(72, 32)
            boton.Enabled = False
            Return boton
        End Function

        ''' <summary>
        ''' A bar narrower than the twelve buttons need (72 px each, the arrows 32) narrows the ten text buttons, down to
        ''' 30 px, so that all of them, Cerrar too, stay on its one row.
        ''' </summary>
        Protected Overrides Sub OnResize(ByVal e As System.EventArgs)
            MyBase.OnResize(e)
            If grpBarraDeBotones Is Nothing Then Return
            Dim ancho As Integer = Math.Max(30, Math.Min(72, (ClientSize.Width - 4 - 2 * 38) \ 10 - 6))
            For Each boton As Control In grpBarraDeBotones.Controls
                If boton IsNot tlbarBtnIzq AndAlso boton IsNot tlbarBtnDer Then boton.Width = ancho
            Next
        End Sub

        Private Sub tlbarBtnNuevo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlbarBtnNuevo.Click
            RaiseEvent ApiNuevo_Click()
        End Sub

        Private Sub tlbarBtnGrabar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlbarBtnGrabar.Click
            RaiseEvent ApiGrabar_Click()
        End Sub

        Private Sub tlbarBtnImpresion_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlbarBtnImpresion.Click
            RaiseEvent ApiImpresion_Click()
        End Sub

        Private Sub tlbarBtnAprobar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlbarBtnAprobar.Click
            RaiseEvent ApiAprobar_Click()
        End Sub

        Private Sub tlbarBtnRechazar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlbarBtnRechazar.Click
            RaiseEvent ApiRechazar_Click()
        End Sub

        Private Sub tlbarBtnAutoasignar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlbarBtnAutoasignar.Click
            RaiseEvent ApiAutoasignar_Click()
        End Sub

        Private Sub tlbarBtnCopiarDocumento_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlbarBtnCopiarDocumento.Click
            RaiseEvent ApiCopiarDocumento_Click()
        End Sub

        Private Sub tlbarBtnDesHacer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlbarBtnDesHacer.Click
            RaiseEvent ApiDesHacer_Click()
        End Sub

        Private Sub tlbarBtnIncidencias_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlbarBtnIncidencias.Click
            RaiseEvent ApiIncidencias_Click()
        End Sub

        Private Sub tlbarBtnIzq_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlbarBtnIzq.Click
            RaiseEvent ApiIzq_Click()
        End Sub

        Private Sub tlbarBtnDer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlbarBtnDer.Click
            RaiseEvent ApiDer_Click()
        End Sub

        Private Sub tlbarBtnCerrar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlbarBtnCerrar.Click
            RaiseEvent ApiCerrar_Click()
        End Sub

    End Class

End Namespace
