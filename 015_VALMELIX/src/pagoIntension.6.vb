' Lets the user pick a transfer document for the payment form and routes each toolbar button to a
' form-level action. The picker sets up the shared odlgTextFile dialog and checks the chosen
' file's size. It then stores the full path in txtArchivo.Text and the value from
' obtenerNombreDeArchivo in txtArchivo.Tag, before showing the file's contents for gobjDocumento.
' The toolbar handlers hold no logic of their own and only call Salir, Nuevo, Guardar, Aprobar,
' AutoAsignar, Rechazar, mostrarIncidencias or imprimirDocumento.
Imports VALMELIX.mdlFunciones
Imports VALMELIX.mdlGenerales
Imports VALMELIX.My.Resources.Resources
Imports VALMELIX.mdlParametro
Imports VALMELIX.clFirma

Partial Public Class pagoIntension
    Inherits System.Windows.Forms.Form


    Private Sub abrirArchivoDeTransferencia()
        Try
            ' Every dialog property is set again on each call, so no earlier use of the shared
            ' dialog changes how it behaves here.
            With Me.odlgTextFile
                .CheckFileExists = True
                .CheckPathExists = True
                .DefaultExt = "pdf"
                .DereferenceLinks = True
                .Filter = "Transferencia files (*.pdf)|*.pdf|Tiff files (*.tif)|*.tif|Excel files (*.xls)|*.xls|Word files (*.doc)|*.doc|All files|*.*"
                .Multiselect = False
                .RestoreDirectory = True
                .ShowHelp = True
                .ShowReadOnly = False
                .ReadOnlyChecked = False
                .Title = "Selecione su archivo de Transferencia ..."
                .ValidateNames = True
                If .ShowDialog = DialogResult.OK Then

                    ' If the file fails the size check, txtArchivo is left unchanged, so any file
                    ' picked before stays selected.
                    If esTamañoDeArchivoValido(.FileName) Then
                        Me.txtArchivo.Text = .FileName
                        Me.txtArchivo.Tag = obtenerNombreDeArchivo(.FileName)

                        Call mostrarContenidoDeArchivo(Me, Me.gobjDocumento, .FileName, "Contenido documento de Transferencia", False, "L", "")

                    Else
                        MsgBox("El tamaño del archivo excede el permitido (max 1.5mb), verifique !")
                    End If

                End If
            End With

        Catch ex As Exception
            ' Errors from the dialog or the content display are not passed on; each one is shown
            ' as a warning with the form's caption as its title.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, Me.Text)
        End Try
    End Sub


    Private Sub tlbarBtnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnCerrar.Click
        Salir()
    End Sub

    Private Sub tlbarBtnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnNuevo.Click
        Nuevo()
    End Sub

    Private Sub tlbarBtnGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnGrabar.Click
        Guardar()
    End Sub

    Private Sub tlbarBtnAprobar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnAprobar.Click
        Aprobar()
    End Sub

    Private Sub tlbarBtnAutoasignar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnAutoasignar.Click
        AutoAsignar()
    End Sub

    Private Sub tlbarBtnRechazar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnRechazar.Click
        Rechazar()
    End Sub

    Private Sub tlbarBtnIncidencias_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnIncidencias.Click

        ' Incidents are shown for the same gobjDocumento that the transfer file's contents were
        ' displayed against.
        mostrarIncidencias(gobjDocumento)

    End Sub

    Private Sub tlbarBtnImpresion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnImpresion.Click
        imprimirDocumento()
    End Sub


End Class
