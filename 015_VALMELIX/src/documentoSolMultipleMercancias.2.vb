' Prepares the form for one multiple-goods request. Init clears the controls, takes the caller's
' DataSet, load type, maneuver type, text for txtPatente and optional document, then binds every
' BindingSource before configuraForma runs, so configuration sees sources that are already bound.
Partial Public Class documentoSolMultipleMercancias
    Inherits System.Windows.Forms.Form

    Public Sub Init(dsInformacion As DataSet, pTipoDeCarga As String, pTipoManiobra As String, pstrPatente As String, Optional pobjDocumento As Object = Nothing)
        mdlGenerales.limpiarControles(Me)
        ' CType throws InvalidCastException when the DataSet is not a
        ' DS_AuxDoctoSolicitudMultiple.
        Me.DS_AuxDoctoSolicitudMultiple = CType(dsInformacion, VALMELIX.DS_AuxDoctoSolicitudMultiple)
        gstrTipoManiobra = pTipoManiobra
        gstrTipoDeCarga = pTipoDeCarga
        txtPatente.Text = pstrPatente
        ' When the optional argument is omitted, gobjDocumento becomes Nothing.
        gobjDocumento = CType(pobjDocumento, clDocumento)
        ' The dataset is replaced above first, so the bindings point at this call's instance and
        ' not an earlier one.
        inicializaDataSources()
        configuraForma()
    End Sub

    Private Sub inicializaDataSources()
        ' Catalog lists come from FPrincipal.DS_CATALOGOS, while the SOLMULTIPLE tables below come
        ' from the per-call dataset.
        Me.TIPOSCONTENEDORBindingSource.DataSource = FPrincipal.DS_CATALOGOS
        Me.TIPOSCONTENEDORBindingSource.DataMember = "TIPOS_CONTENEDOR"

        Me.EMBALAJESBindingSource.DataSource = FPrincipal.DS_CATALOGOS
        Me.EMBALAJESBindingSource.DataMember = "EMBALAJES"

        ' DataSource is set before DataMember because the member name must resolve against the new
        ' source.
        Me.SOLMULTIPLECONTENEDORBindingSource.DataSource = Me.DS_AuxDoctoSolicitudMultiple
        Me.SOLMULTIPLECONTENEDORBindingSource.DataMember = "SOLMULTIPLECONTENEDOR"

        Me.SOLMULTIPLEVEHICULOBindingSource.DataSource = Me.DS_AuxDoctoSolicitudMultiple
        Me.SOLMULTIPLEVEHICULOBindingSource.DataMember = "SOLMULTIPLEVEHICULO"

        Me.SOLMULTIPLECARGABindingSource.DataSource = Me.DS_AuxDoctoSolicitudMultiple
        Me.SOLMULTIPLECARGABindingSource.DataMember = "SOLMULTIPLECARGA"

        Me.SOLMULTIPLEALMACENBindingSource.DataSource = Me.DS_AuxDoctoSolicitudMultiple
        Me.SOLMULTIPLEALMACENBindingSource.DataMember = "SOLMULTIPLEALMACEN"

        Me.IMOBindingSource.DataSource = FPrincipal.DS_CATALOGOS
        Me.IMOBindingSource.DataMember = "IMO"

    End Sub


End Class
