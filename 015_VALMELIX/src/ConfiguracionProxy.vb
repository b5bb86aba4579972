''' <summary>
''' Edits the proxy settings kept in configuracionLocal.xml in the application's startup folder. On
''' load it sets up the IP mask, fills renglones through obtienInfoProxy, shows that row with
''' Mostrar, and sets the checkbox from the habilitaproxy flag in opcionesdesktop. Saving checks the
''' required fields, rebuilds the opcionesdesktop and proxy rows, writes the whole dataset back to
''' the same file, and closes the form.
''' </summary>
Public Class ConfiguracionProxy
    Private Sub Mascara()

        'Unicamente se permiten números
        Me.txtip.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.PositiveInteger

        ' Four three-digit numeric sections; the backslash makes each dot a literal separator.
        Me.txtip.InputMask = "nnn\.nnn\.nnn\.nnn"

        'No permite colocar valor superior a el establecido
        Dim section As Infragistics.Win.UltraWinMaskedEdit.SectionBase
        ' Caps every numeric section at 255, so an octet such as 300 cannot be typed.
        For Each section In Me.txtip.Sections
            If TypeOf (section) Is Infragistics.Win.UltraWinMaskedEdit.NumberSection Then
                DirectCast(section, Infragistics.Win.UltraWinMaskedEdit.NumberSection).MaxValue = 255
            End If
        Next
    End Sub

    ''' <summary>
    ''' Filled by obtienInfoProxy before Mostrar runs; Mostrar reads only index 0.
    ''' </summary>
    Private renglones() As DataRow

    ''' <summary>
    ''' Used only when saving, where it is loaded from the file and written back.
    ''' </summary>
    Dim ds As New DS_configuracionLocal

    Private Sub ConfiguracionProxy_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.tlbarBtnCerrar.Visible = True
        Me.tlbarBtnCerrar.Enabled = True

        Mascara()

        renglones = obtienInfoProxy()

        Mostrar()

        ' obtienInfoProxy above has read the file already, so it exists here.
        Dim dsLocal As New DS_configuracionLocal
        dsLocal.ReadXml(Application.StartupPath & "\configuracionLocal.xml")
        If dsLocal.opcionesdesktop.Rows.Count > 0 Then
            ' Checked only when the flag trims to "1"; with no opcionesdesktop row the checkbox
            ' keeps its designer value.
            Me.chkproxy.Checked = (dsLocal.opcionesdesktop.Rows(0).Item("habilitaproxy").ToString.Trim = "1")
        End If

    End Sub

    Private Sub Mostrar()

        Me.txtUsuario.Text = renglones(0).Item("user").ToString
        Me.txtPassword.Text = renglones(0).Item("pass").ToString

        ' An empty port leaves txtpuerto unchanged; non-numeric text would make Convert.ToInt32
        ' throw.
        If renglones(0).Item("puerto").ToString.Trim.Length > 0 Then
            Me.txtpuerto.Value = Convert.ToInt32(renglones(0).Item("puerto").ToString)
        End If

        Me.txtip.Text = renglones(0).Item("ip").ToString

        Me.txtdominio.Text = renglones(0).Item("dominio").ToString

    End Sub

    Private Sub tlbarBtnGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnGrabar.Click
        Dim renglon() As DataRow

        If valida() Then
            PAR_DIRECTORIOROOT = Application.StartupPath
            ds.ReadXml(Application.StartupPath & "\configuracionLocal.xml")
            ' The old row is taken before the table is cleared, so its two other values survive.
            ' This needs at least one opcionesdesktop row in the file.
            renglon = ds.opcionesdesktop.Select()

            If chkproxy.CheckedValue = True Then
                ' The table is rebuilt with one row: habilitarinicio and habilitarfirma copied,
                ' then the proxy flag.
                ds.opcionesdesktop.Clear()
                ds.opcionesdesktop.AddopcionesdesktopRow(renglon(0).Item("habilitarinicio").ToString, renglon(0).Item("habilitarfirma").ToString, "1")
                ds.opcionesdesktop.AcceptChanges()
            Else
                ds.opcionesdesktop.Clear()
                ds.opcionesdesktop.AddopcionesdesktopRow(renglon(0).Item("habilitarinicio").ToString, renglon(0).Item("habilitarfirma").ToString, "0")
                ds.opcionesdesktop.AcceptChanges()
            End If

            ' The proxy table ends with exactly one row holding the entered values, with the port
            ' saved as text.
            ds.proxy.Clear()
            ds.proxy.AddproxyRow(Me.txtip.Text, Me.txtpuerto.Value.ToString, Me.txtUsuario.Text, Me.txtPassword.Text, Me.txtdominio.Text)

            ds.proxy.AcceptChanges()

            ds.WriteXml(Application.StartupPath & "\configuracionLocal.xml")

            MessageBox.Show("Información almacenada correctamente, CIERRE EL SISTEMA E INICIELO NUEVAMENTE.", "TALMERO-PORT", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Me.Close()
        Else

            MessageBox.Show("Debe Capturar al menos : IP, PUERTO, USUARIO y PASSWORD", "TALMERO-PORT", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)

        End If

    End Sub

    ''' <summary>
    ''' True only when IP, password, port and user are all non-empty; dominio is optional.
    ''' </summary>
    Private Function valida()
        Dim activa As Boolean = True

        If Me.txtip.Text.Length = 0 Then
            activa = False
        End If

        If Me.txtPassword.Text.Length = 0 Then
            activa = False
        End If

        If Me.txtpuerto.Text.Length = 0 Then
            activa = False
        End If

        If Me.txtUsuario.Text.Length = 0 Then
            activa = False
        End If

        Return activa

    End Function

    ''' <summary>The proxy row of configuracionLocal.xml (an empty one when the file holds none).</summary>
    Private Function obtienInfoProxy() As DataRow()
        Dim dsLocal As New DS_configuracionLocal
        dsLocal.ReadXml(Application.StartupPath & "\configuracionLocal.xml")
        ' The blank row exists only in memory, so Mostrar can read index 0 without the file being
        ' changed.
        If dsLocal.proxy.Rows.Count = 0 Then dsLocal.proxy.AddproxyRow("", "", "", "", "")
        Return dsLocal.proxy.Select()
    End Function

    Private Sub tlbarBtnCerrar_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnCerrar.Click
        Me.Close()
    End Sub
End Class
