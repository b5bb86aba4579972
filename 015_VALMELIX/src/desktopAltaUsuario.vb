''' <summary>
''' Maintains a list of signers (user, certificate path, encrypted password and a flag) kept in the
''' firmas table of a DS_configuracionLocal dataset, which is read from configuracionLocal.xml in
''' the startup folder. Adding and removing work directly on dsConfig.firmas, while saving rebuilds
''' the file from the rows of gridFirmantes, so the grid and the table must list the same rows in
''' the same order. Init must run before the buttons so that dsConfig holds the file's contents. The
''' new-company checkbox switches the form between two fixed layouts.
''' </summary>
Public Class desktopAltaUsuario
    Dim dsConfig As New DS_configuracionLocal
    Public Sub Init()
        dsConfig = New DS_configuracionLocal
        ' ReadXml sits outside the Try, so a missing or unreadable file raises to the caller of
        ' Init, whereas guardar catches the same failure.
        dsConfig.ReadXml(Application.StartupPath & "\configuracionLocal.xml")
        Try
            Dim rows As DataRow() = dsConfig.firmas.Select()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnBuscarCertificado_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        OpenFileDialog.InitialDirectory = Application.StartupPath
        OpenFileDialog.Filter = "Pfx files (*.pfx)|*.pfx|All files|*.*"
        OpenFileDialog.ShowDialog()
        txtRfc.Text = OpenFileDialog.FileName

    End Sub

    ''' <summary>
    ''' Moves the active signer back into the text boxes and deletes it from the table. The stored
    ''' password is encrypted, so both password boxes are cleared and the user must type it again
    ''' before re-adding it.
    ''' </summary>
    Private Sub btnModificar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModificar.Click
        If gridFirmantes.Rows.Count > 0 AndAlso gridFirmantes.ActiveRow IsNot Nothing Then
            txtEmpresa.Text = gridFirmantes.ActiveRow.Cells("usuario").Value.ToString
            txtRfc.Text = gridFirmantes.ActiveRow.Cells("certificado").Value.ToString
            txtPassword.Text = ""
            txtConfirmaPassword.Text = ""
            ''Elimina el activo
            dsConfig.firmas.Rows.RemoveAt(gridFirmantes.ActiveRow.Index)
            ' Committing at once removes the row outright instead of leaving it marked as Deleted.
            dsConfig.firmas.AcceptChanges()
            btnAgregarDetalle.Enabled = True
            '' habilita el boton
            btnModificar.Enabled = True
        End If
    End Sub

    Private Sub btnAgregarDetalle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregarDetalle.Click
        Dim i As Integer = 0
        Dim blnExiste As Boolean = False
        ' All four text fields must be non-empty, and the two passwords must match.
        If txtEmpresa.Text.Length > 0 And txtRfc.Text.Length > 0 And txtPassword.Text.Length > 0 And txtConfirmaPassword.Text.Length > 0 Then
            If txtPassword.Text = txtConfirmaPassword.Text Then
                '' Verifica que ya no exista la empresa, si no, NO LO AGREGA
                For i = 0 To gridFirmantes.Rows.Count - 1 Step 1
                    If gridFirmantes.Rows(i).Cells("usuario").Value.ToString = txtEmpresa.Text Then
                        blnExiste = True
                        Exit For
                    End If
                Next
                If Not blnExiste Then
                    ' Only the encrypted password is stored. The checkbox value fills the fourth
                    ' column, which guardar later reads back as "default", and the last three
                    ' columns are left empty.
                    dsConfig.firmas.AddfirmasRow(txtEmpresa.Text, txtRfc.Text, mdlGenerales.Encrypt(txtPassword.Text, "VALMELIX", 128), chkEsNuevaEmpresa.Checked, "", "", "")
                    dsConfig.firmas.AcceptChanges()
                    txtEmpresa.Text = ""
                    txtRfc.Text = ""
                    txtPassword.Text = ""
                    txtConfirmaPassword.Text = ""
                    chkEsNuevaEmpresa.Checked = False
                End If
            Else
                MsgBox("Verifique el password")
            End If
        Else
            MsgBox("Faltan campos, verifique")
        End If
    End Sub
    Private Function desEncriptaPassword(ByVal pstrPassEncript As String, ByVal pstrPassEncript2 As String) As String
        desEncriptaPassword = mdlGenerales.getSHA256BytesToString(stringToByte(pstrPassEncript), pstrPassEncript2)
    End Function

    Private Function stringToByte(ByVal strTexto As String) As Byte()
        ' Encoding.Default is the system's ANSI code page, so characters outside it do not survive
        ' the round trip through byteToString.
        Return System.Text.Encoding.Default.GetBytes(strTexto.ToCharArray)
    End Function
    Private Function byteToString(ByVal bytBytes As Byte()) As String
        Return System.Text.Encoding.Default.GetString(bytBytes)
    End Function

    Private Sub guardar()
        Dim i As Integer = 0
        dsConfig = New DS_configuracionLocal
        ' If the file can't be read, the message is shown and saving continues with an empty
        ' dataset, so WriteXml creates a new file.
        Try
            dsConfig.ReadXml(Application.StartupPath & "\configuracionLocal.xml")
            Dim rows As DataRow() = dsConfig.firmas.Select()
            dsConfig.firmas.Clear()
            dsConfig.firmas.AcceptChanges()
        Catch ex As Exception
            MsgBox(ex.Message & " se creará nuevo")

        End Try
        For i = 0 To gridFirmantes.Rows.Count - 1 Step 1
            ' The password cell already holds encrypted text and is copied as is, without being
            ' encrypted again.
            dsConfig.firmas.AddfirmasRow(gridFirmantes.Rows(i).Cells("usuario").Value.ToString, gridFirmantes.Rows(i).Cells("certificado").Value.ToString, gridFirmantes.Rows(i).Cells("password").Value.ToString, gridFirmantes.Rows(i).Cells("default").Value.ToString, "", "", "")
        Next
        dsConfig.AcceptChanges()
        dsConfig.WriteXml(Application.StartupPath & "\configuracionLocal.xml")
        StatusBar.Text = "Información Almacenada"

        ' Reloads the file so that dsConfig matches exactly what was written.
        dsConfig = New DS_configuracionLocal
        dsConfig.ReadXml(Application.StartupPath & "\configuracionLocal.xml")
    End Sub


    Private Sub tlbarBtnGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnGrabar.Click
        guardar()

    End Sub

    Private Sub tlbarBtnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnCerrar.Click
        Me.Close()
    End Sub

    Private Sub UltraLabel4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraLabel4.Click

    End Sub
    ''' <summary>
    ''' The new-company layout makes grpEmpresa taller (77 to 216) and moves the user group and
    ''' buttons down by 137 pixels (127 to 264, 297 to 434). The grid moves down by 138 (322 to
    ''' 460), and the form grows from 545 to 689.
    ''' </summary>
    Private Sub configuraForma(ByVal pblnesEmpresaNueva As Boolean)
        If pblnesEmpresaNueva Then
            Me.Height = 689
            Me.Width = 644
            btnBuscarEmpresa.Visible = False
            grpEmpresa.Height = 216
            grpEmpresa.Width = 612
            grpUsuario.Location = New Point(12, 264)
            btnAgregarDetalle.Location = New Point(14, 434)
            btnModificar.Location = New Point(92, 434)
            gridFirmantes.Location = New Point(11, 460)
        Else
            Me.Width = 644
            Me.Height = 545
            btnBuscarEmpresa.Visible = True
            grpEmpresa.Height = 77
            grpEmpresa.Width = 612
            grpUsuario.Location = New Point(12, 127)
            btnAgregarDetalle.Location = New Point(14, 297)
            btnModificar.Location = New Point(92, 297)
            gridFirmantes.Location = New Point(11, 322)
        End If
    End Sub

    Private Sub chkEsNuevaEmpresa_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEsNuevaEmpresa.CheckedChanged
        ' IIf returns an Object, which is converted back to Boolean for the call.
        configuraForma(IIf(chkEsNuevaEmpresa.Checked, True, False))
    End Sub

End Class
