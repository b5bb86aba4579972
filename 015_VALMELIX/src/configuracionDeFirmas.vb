' Keeps the list of signers in the firmas table of configuracionLocal.xml, next to the executable,
' and lets the user add, edit and delete them through a grid bound to a typed dataset. Init loads
' the file, binds it and takes a BSTR pointer to the key that Encrypt and Decrypt receive, so Init
' has to run before any add or edit reads ptr. Each add, edit or delete changes only the in-memory
' table and sets gblnHuboCambios. guardar then re-reads the file, replaces firmas with the grid's
' rows and writes it back. The type chosen in cmbtipofirma decides which fields are required and
' which file pickers are enabled.
Imports System.Data.SqlClient
Imports System.Security
Imports System.Runtime.InteropServices


Public Class configuracionDeFirmas
    ''' <summary>
    ''' Bound to the grid through DSconfiguracionBindingSource; Init and guardar replace it with new
    ''' instances, and the binding follows only where DataSource is set again.
    ''' </summary>
    Dim dsConfig As New DS_configuracionLocal
    ''' <summary>
    ''' Set by each successful add, edit or delete; guardar refuses to write while it is False, and
    ''' nothing shown sets it back to False.
    ''' </summary>
    Dim gblnHuboCambios As Boolean = False
    Dim scrPassword As New SecureString
    ''' <summary>
    ''' Unmanaged BSTR copy of the key from mdlGenerales.secureString; it is turned back into a
    ''' string each time Encrypt or Decrypt is called.
    ''' </summary>
    Dim ptr As IntPtr

    Public Sub Init()
        ptr = Marshal.SecureStringToBSTR(mdlGenerales.secureString())

        dsConfig = New DS_configuracionLocal

        dsConfig.ReadXml(Application.StartupPath & "\configuracionLocal.xml")
        Dim dataRows() As DataRow


        ' An error while selecting or binding is swallowed, which leaves the grid without data.
        Try
            dataRows = dsConfig.firmas.Select()
            Me.DSconfiguracionBindingSource.DataSource = dsConfig

        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Uses the system's default code page; byteToString reverses it with the same encoding.
    ''' </summary>
    Private Function stringToByte(ByVal strTexto As String) As Byte()
        Return System.Text.Encoding.Default.GetBytes(strTexto.ToCharArray)
    End Function

    Private Function byteToString(ByVal bytBytes As Byte()) As String
        Return System.Text.Encoding.Default.GetString(bytBytes)
    End Function

    Private Sub guardar()
        Dim rowIndex As Integer = 0

        If gblnHuboCambios Then
            If MsgBox("Esta seguro de guardar esta configuración", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ' The file's current content is loaded first so that only firmas is replaced. When
                ' the file is missing, an empty DiffGram is written so that the file exists.
                dsConfig = New DS_configuracionLocal

                If existeArchivo(Application.StartupPath & "\configuracionLocal.xml") Then
                    dsConfig.ReadXml(Application.StartupPath & "\configuracionLocal.xml")
                Else
                    dsConfig.WriteXml(Application.StartupPath & "\configuracionLocal.xml", XmlWriteMode.DiffGram)
                End If

                Dim dataRows() As DataRow
                Try

                    dataRows = dsConfig.firmas.Select()
                    ' The grid is still bound to the previous dsConfig instance, so its rows
                    ' survive this Clear and feed the loop below. AcceptChanges drops the cleared
                    ' rows outright instead of leaving them marked as deleted.
                    Me.dsConfig.firmas.Clear()
                    Me.dsConfig.firmas.AcceptChanges()
                Catch ex As Exception
                    MsgBox(ex.Message & " se creará nuevo")
                End Try

                ' Rows are copied in the grid's current order. For example, three grid rows give
                ' three firmas rows. The password and key cells already hold encrypted text, so
                ' they are written as they are.
                For rowIndex = 0 To gridFirmantes.Rows.Count - 1
                    Me.dsConfig.firmas.AddfirmasRow(Me.gridFirmantes.Rows(rowIndex).Cells("usuario").Value.ToString, _
                                                    Me.gridFirmantes.Rows(rowIndex).Cells("certificado").Value.ToString, _
                                                    Me.gridFirmantes.Rows(rowIndex).Cells("password").Value.ToString, _
                                                    Me.gridFirmantes.Rows(rowIndex).Cells("default").Value.ToString, _
                                                    Me.gridFirmantes.Rows(rowIndex).Cells("tipofirma").Value.ToString, _
                                                    Me.gridFirmantes.Rows(rowIndex).Cells("private").Value.ToString, _
                                                    Me.gridFirmantes.Rows(rowIndex).Cells("public").Value.ToString)
                Next

                dsConfig.AcceptChanges()
                ' Written in the default mode, so the file holds plain current values rather than
                ' the DiffGram used to create it.
                dsConfig.WriteXml(Application.StartupPath & "\configuracionLocal.xml")


                Me.StatusBar.Text = "Información Almacenada"
                MsgBox("Configuración de Firmas guardada")

                ' Reloading and rebinding is what makes the grid drop the old instance and show
                ' exactly what was saved.
                dsConfig = New DS_configuracionLocal
                dsConfig.ReadXml(Application.StartupPath & "\configuracionLocal.xml")
                Me.DSconfiguracionBindingSource.DataSource = dsConfig

            End If

        Else
            MsgBox("Debe actualizar primero su información")
        End If

    End Sub

    Private Sub tlbarBtnGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnGrabar.Click
        guardar()
    End Sub

    Private Sub tlbarBtnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnCerrar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Only enabled for type A, which needs a PKCS12 certificate path.
    ''' </summary>
    Private Sub btnBuscarCertificado_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarCertificado.Click


        Me.OpenFileDialog.InitialDirectory = Application.StartupPath
        Me.OpenFileDialog.Filter = "Pfx files (*.pfx)|*.pfx|All files|*.*"
        If Me.OpenFileDialog.ShowDialog() = DialogResult.OK Then
            Me.txtCertificado.Text = Me.OpenFileDialog.FileName
        End If

    End Sub

    ''' <summary>
    ''' Moves the row into the edit fields and removes it from firmas, so the signer comes back only
    ''' when Agregar adds it again. If guardar runs before that, the signer is not written.
    ''' </summary>
    Private Sub gridFirmantes_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles gridFirmantes.DoubleClickRow
        If gridFirmantes.Rows.Count >= 0 Then

            Me.txtUsuario.Text = Me.gridFirmantes.ActiveRow.Cells("usuario").Value.ToString
            Me.txtCertificado.Text = Me.gridFirmantes.ActiveRow.Cells("certificado").Value.ToString
            ' The key cells were encrypted at 256 when added, so they are decrypted at the same
            ' size. The password is never decrypted, and both password boxes are emptied, so it
            ' must be typed again.
            Me.txtllaveprivada.Text = Decrypt((Me.gridFirmantes.ActiveRow.Cells("private").Value.ToString), _
                                              Marshal.PtrToStringBSTR(ptr), 256)
            Me.txtllalvepublica.Text = Decrypt((Me.gridFirmantes.ActiveRow.Cells("public").Value.ToString), _
                                               Marshal.PtrToStringBSTR(ptr), 256)
            Me.txtPassword.Text = ""
            Me.txtPassword2.Text = ""
            ' The default cell holds the text of a Boolean, so it is compared with "True".
            Me.chkDefault.Checked = IIf(Me.gridFirmantes.ActiveRow.Cells("default").Value.ToString = "True", True, False)

            ' Delete(False) skips the grid's confirmation prompt. AcceptChanges then removes the
            ' row from firmas instead of keeping it as a pending deletion.
            Me.gridFirmantes.ActiveRow.Delete(False)
            Me.dsConfig.firmas.AcceptChanges()
            gblnHuboCambios = True

        End If
    End Sub

    ''' <summary>
    ''' For type A, the two password boxes must match exactly, which two empty boxes also do, and a
    ''' certificate path is required.
    ''' </summary>
    Private Function ValidaTipoAPI() As Boolean
        Dim isValid As Boolean = True

        Try
            If Me.txtPassword.Text.Equals(Me.txtPassword2.Text) = False Then
                isValid = False
            End If

            If Me.txtCertificado.TextLength = 0 Then
                isValid = False
            End If

            Return isValid
        Catch er As Exception
            Return isValid
        End Try

    End Function


    ''' <summary>
    ''' For types E and F, the passwords must match and both key paths are required; the certificate
    ''' box is not checked.
    ''' </summary>
    Private Function ValidaTipoSFP_FIEL() As Boolean
        Dim isValid As Boolean = True

        Try
            If Me.txtPassword.Text.Equals(Me.txtPassword2.Text) = False Then
                isValid = False
            End If

            If Me.txtllaveprivada.TextLength = 0 Then
                isValid = False
            End If

            If Me.txtllalvepublica.TextLength = 0 Then
                isValid = False
            End If

            Return isValid
        Catch er As Exception
            Return isValid
        End Try

    End Function


    Private Sub btnAgregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregar.Click
        Dim rowIndex As Integer = 0
        Dim isExist As Boolean = False
        Dim dataRows() As DataRow = Nothing
        Dim filaFirma As DataRow = Nothing
        Dim isValidate As Boolean = False

        ' "A" needs the PKCS12 certificate, while "E" and "F" need both key files. Any other value,
        ' or none, leaves isValidate False and reports missing fields.
        If "A".Equals(Me.cmbtipofirma.Value) Then
            isValidate = ValidaTipoAPI()
        ElseIf ("E".Equals(Me.cmbtipofirma.Value) = True Or "F".Equals(Me.cmbtipofirma.Value) = True) Then
            isValidate = ValidaTipoSFP_FIEL()
        End If

        If isValidate Then

            ' Only one signer may be the default. A checked chkDefault is refused when any grid
            ' row already has default True, even when that row is the signer being entered.
            For rowIndex = 0 To gridFirmantes.Rows.Count - 1

                If Me.gridFirmantes.Rows(rowIndex).Cells("default").Value.ToString = "True" And Me.chkDefault.Checked = True Then
                    MsgBox("Verifique, ya existe un usuario default")
                    Exit Sub
                End If

            Next

            ' A signer is identified by usuario plus tipofirma, so the same usuario can appear
            ' once per type. For example, a usuario may have both an A and an E row.
            For rowIndex = 0 To gridFirmantes.Rows.Count - 1

                If (Me.gridFirmantes.Rows(rowIndex).Cells("usuario").Value.ToString = Me.txtUsuario.Text) And (Me.gridFirmantes.Rows(rowIndex).Cells("tipofirma").Value.ToString = Me.cmbtipofirma.Value) Then
                    isExist = True
                    Exit For
                End If

            Next

            If isExist = False Then
                ' The password (at 128 bits, as the signing window reads it) and the key files are
                ' stored encrypted, while usuario, the certificate path, tipofirma and the default
                ' flag stay readable in the file.
                Me.dsConfig.firmas.AddfirmasRow(Me.txtUsuario.Text, _
                                                Me.txtCertificado.Text, _
                                                Encrypt(Me.txtPassword.Text, _
                                                        Marshal.PtrToStringBSTR(ptr), 128), Me.chkDefault.Checked, _
                                                Me.cmbtipofirma.Value, _
                                                Encrypt(Me.txtllaveprivada.Text, _
                                                        Marshal.PtrToStringBSTR(ptr), 256), _
                                                Encrypt(Me.txtllalvepublica.Text, _
                                                        Marshal.PtrToStringBSTR(ptr), 256))


                ' Accepting at once stores the row as unchanged; the grid shows it through the
                ' binding, and it reaches the file only through guardar.
                Me.dsConfig.firmas.AcceptChanges()
                Me.txtUsuario.Text = ""
                Me.txtCertificado.Text = ""
                Me.txtPassword.Text = ""
                Me.txtPassword2.Text = ""
                Me.chkDefault.Checked = False
                Me.txtllaveprivada.Clear()
                Me.txtllalvepublica.Clear()

                gblnHuboCambios = True
            Else

                ' Doubling quotes keeps the filter expression valid, for example d'a becomes
                ' 'd''a'. The match is the signer found above (usuario and tipofirma); its type and
                ' key files are left as they were.
                dataRows = dsConfig.firmas.Select("usuario = '" & Me.txtUsuario.Text.Replace("'", "''") & "' AND tipofirma = '" & Me.cmbtipofirma.Value & "'")
                ' When the search finds no row, nothing is changed and gblnHuboCambios keeps its
                ' value.
                If dataRows IsNot Nothing Then

                    If dataRows.Length > 0 Then
                        filaFirma = dataRows(0)

                        filaFirma("certificado") = Me.txtCertificado.Text

                        filaFirma("password") = Encrypt(Me.txtPassword.Text, _
                                                        Marshal.PtrToStringBSTR(ptr), 128)
                        filaFirma("default") = Me.chkDefault.Checked


                        ' The edit is accepted in memory only; the fields are cleared for the next
                        ' entry.
                        Me.dsConfig.firmas.AcceptChanges()

                        Me.txtUsuario.Text = ""
                        Me.txtCertificado.Text = ""
                        Me.txtPassword.Text = ""
                        Me.txtPassword2.Text = ""
                        Me.chkDefault.Checked = False
                        gblnHuboCambios = True
                    End If
                End If

            End If

        Else
            MsgBox("Faltan campos, verifique")
        End If


    End Sub

    ''' <summary>
    ''' Picker for the private key file used by types E and F.
    ''' </summary>
    Private Sub UltraButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnbuscarllaveprivada.Click
        Me.OpenFileDialog.InitialDirectory = Application.StartupPath
        Me.OpenFileDialog.Filter = "Key Files (*.key)|*.key|All files|*.*"
        If Me.OpenFileDialog.ShowDialog() = DialogResult.OK Then
            Me.txtllaveprivada.Text = Me.OpenFileDialog.FileName
        End If
    End Sub

    ''' <summary>
    ''' Picker for the public certificate file used by types E and F.
    ''' </summary>
    Private Sub UltraButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnbuscarllavepublica.Click
        Me.OpenFileDialog.InitialDirectory = Application.StartupPath
        Me.OpenFileDialog.Filter = "Cert Files (*.cer)|*.cer|All files|*.*"
        If Me.OpenFileDialog.ShowDialog() = DialogResult.OK Then
            Me.txtllalvepublica.Text = Me.OpenFileDialog.FileName
        End If
    End Sub

    ''' <summary>
    ''' Switching type enables the matching pickers and clears the other type's fields along with
    ''' usuario and the passwords. Any value other than A, E or F leaves the form as it is.
    ''' </summary>
    Private Sub cmbtipofirma_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbtipofirma.ValueChanged
        If Me.cmbtipofirma.Value.Equals("A") Then
            Me.btnbuscarllaveprivada.Enabled = False
            Me.btnbuscarllavepublica.Enabled = False
            Me.btnBuscarCertificado.Enabled = True

            Me.txtllalvepublica.Clear()
            Me.txtllaveprivada.Clear()
            Me.txtPassword.Clear()
            Me.txtPassword2.Clear()
            Me.txtUsuario.Enabled = True
            Me.txtUsuario.Clear()
            Me.txtPassword.Enabled = True
            Me.txtPassword2.Enabled = True

        End If

        If (Me.cmbtipofirma.Value.Equals("E") = True Or Me.cmbtipofirma.Value.Equals("F") = True) Then

            Me.btnbuscarllaveprivada.Enabled = True
            Me.btnbuscarllavepublica.Enabled = True
            Me.btnBuscarCertificado.Enabled = False

            Me.txtCertificado.Clear()
            Me.txtPassword.Clear()
            Me.txtPassword2.Clear()
            Me.txtUsuario.Enabled = True
            Me.txtUsuario.Clear()
            Me.txtPassword.Enabled = True
            Me.txtPassword2.Enabled = True

        End If

    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        Try
            If gridFirmantes.Rows.Count >= 0 Then


                ' The grid deletes the firmas row its active row shows, also when it is sorted. With
                ' no active row, the error is swallowed and nothing changes.
                Me.gridFirmantes.ActiveRow.Delete(False)
                ' The row leaves the file only when guardar next writes it.
                Me.dsConfig.firmas.AcceptChanges()
                gblnHuboCambios = True

            End If

        Catch ex As Exception

        End Try

    End Sub
End Class
