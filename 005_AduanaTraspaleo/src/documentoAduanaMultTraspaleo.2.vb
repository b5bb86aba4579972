' Prepares the document form for use through one Init call. Init resets the message control and
' working directory, clears the controls, and records the state, parent, role and type in shared
' fields. It then loads the document unless it is new, and enables buttons and data entry
' according to that state. Finally it runs an optional initial action on the loaded document. Any
' exception raised after the Try begins is shown as a message that includes the document code.
Imports MdlGeneralesEX.mdlGenerales
Imports MdlGeneralesEX.Mod_valmelix
Imports MdlGeneralesEX.clGeneralesEX
Imports MdlGeneralesEX.clGeneralesSQL

Partial Public Class documentoAduanaMultTraspaleo
    Inherits MdlGeneralesEX.DefaultForm

#Region "Funciones Miembro"

    'Llamar a esta funcion para crear el documento
    Public Overloads Sub Init( _
                         ByVal penumEstadoDoc As MdlGeneralesEX.mdlGenerales.enumEstadoDeDocumento, _
                         ByVal pTipoDocumento As MdlGeneralesEX.mdlGenerales.enumTipoDocumento, _
                         ByVal pTipoRolDocumento As MdlGeneralesEX.mdlGenerales.enumRolesUsuario, _
                         Optional ByVal pObjDocumento As Integer = 0, _
                         Optional ByVal pParent As Object = Nothing, _
                         Optional ByVal penumAccionInicialDeDocumento As MdlGeneralesEX.mdlGenerales.enumAccionesDeDocumento = MdlGeneralesEX.mdlGenerales.enumAccionesDeDocumento.NINGUNA)


        PAR_ControlMensajes = New MdlGeneralesEX.clControlMensajes
        ' The freshly created instance is replaced by whatever ActualizaControlMensajes returns,
        ' so PAR_ControlMensajes holds that result.
        PAR_ControlMensajes = PAR_ControlMensajes.ActualizaControlMensajes
        objParent = pParent
        ' The root directory is taken from the process's current working directory at the moment
        ' the form is initialised.
        PAR_DIRECTORIOROOT = System.IO.Directory.GetCurrentDirectory

        Try

            limpiarControles(Me)
            gEstadoDocumentoActual = penumEstadoDoc
            ' A non-Form parent throws InvalidCastException here, which the Catch reports; a
            ' Nothing parent leaves gobjParent as Nothing.
            gobjParent = CType(pParent, System.Windows.Forms.Form)
            Me.pTipoRolDocumento = pTipoRolDocumento
            gTipoDocumento = pTipoDocumento

            'Si es uno nuevo almacenamos un nuevo documento en la variable gobjEJBDocumento
            If penumEstadoDoc = MdlGeneralesEX.mdlGenerales.enumEstadoDeDocumento.NUEVO Then
                'solo deshabilitar los acciones
                habilitaDeshabilitaControles(Me, False)

            ElseIf pObjDocumento = Nothing Then
                ' For an Integer, Nothing compares equal to 0, so this branch runs when no id was
                ' passed (the default 0) and the state is not NUEVO; only this branch also calls
                ' mostrarDatos.
                obtenerDocumento(pObjDocumento)
                mostrarDatos(True)


            Else 'Si es diferente de nuevo
                'Obtenemos de la base de datos al documento solicitado
                obtenerDocumento(pObjDocumento)
            End If

            ' Every branch passes through here, so all controls start disabled before the base
            ' form enables buttons for the current state, role, type and document.
            habilitaDeshabilitaControles(Me, False)
            MyBase.habilitaBotonesPorEstado(gEstadoDocumentoActual, Me.pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
            habilitarDeshabilitarCaptura()
            '----------------------------------------
            'Verificamos si hay acciones pre-establecidas
            '----------------------------------------

            Select Case penumAccionInicialDeDocumento

                ' Initial actions run only after loading and button setup, so they act on the
                ' document already held in gobjEJBDocumento; NINGUNA and VER do nothing.
                Case MdlGeneralesEX.mdlGenerales.enumAccionesDeDocumento.APROBAR
                    Aprobar()
                Case MdlGeneralesEX.mdlGenerales.enumAccionesDeDocumento.AUTOASIGNAR
                    Autoasignar("", "")
                Case MdlGeneralesEX.mdlGenerales.enumAccionesDeDocumento.COPIAR
                    Copiar()
                Case MdlGeneralesEX.mdlGenerales.enumAccionesDeDocumento.GUARDAR
                    Guardar()
                Case MdlGeneralesEX.mdlGenerales.enumAccionesDeDocumento.IMPRIMIR
                    imprimirDocumento()
                Case MdlGeneralesEX.mdlGenerales.enumAccionesDeDocumento.INCIDENCIAS
                    MdlGeneralesEX.mdlGenerales.mostrarIncidencias(gobjEJBDocumento)
                Case MdlGeneralesEX.mdlGenerales.enumAccionesDeDocumento.NUEVO
                    Nuevo()
                Case MdlGeneralesEX.mdlGenerales.enumAccionesDeDocumento.RECHAZAR
                    Rechazar()
                Case MdlGeneralesEX.mdlGenerales.enumAccionesDeDocumento.NINGUNA

                Case MdlGeneralesEX.mdlGenerales.enumAccionesDeDocumento.VER

            End Select

        Catch ex As Exception

            MessageBox.Show("´Código(3):Problema al cargar el documento, Informe al administrador del sistema documento:" & gobjEJBDocumento.codigo_de_documento)

        End Try


    End Sub

#End Region

End Class
