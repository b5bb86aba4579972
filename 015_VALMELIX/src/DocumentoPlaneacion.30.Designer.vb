Partial Class documentoPlaneacion
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblAlmacenExpo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtnumerictoneladastotalimpo As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txtNumericGanchosTotalesImpo As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents InboxControlStyler1 As Infragistics.Win.AppStyling.Runtime.InboxControlStyler
    Friend WithEvents lblCantExpo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblPorcImpo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblPorcExpo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtNumericpctalmacenImpo As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txtNumericCantidadFFCCImpo As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txtnumericCantidadCamionesImpo As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txtNumericPTCFFCCImpo As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txtNumericPTCCamionesImpo As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents lblCantImpo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents dtpFechaDeIniOperacionImpo As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents dtpFechaFinOperacionImpo As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents utabTipoDeManiobra As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage8 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl40 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl41 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents lblFechaFinOpImpo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblFechaInicioOpImpo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblTotTonImpo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblCamionesImpo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblFFCCCImpo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblTotGanchosImpo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblAlmacenImpo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTabPageControl42 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl43 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents txtObservacionesImpo As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents txtNumericCantidadPasajeros As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel41 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblobservacionesturisticas As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtObservacionesTuristicas As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents btnBorrarRecintosImpo As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnAgregarRecintosImpo As Infragistics.Win.Misc.UltraButton
    Friend WithEvents GridRecintosImpo As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents UltraTabPageControl44 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents btnBorrarRecintosExpo As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnAgregarRecintosExpo As Infragistics.Win.Misc.UltraButton
    Friend WithEvents GridRecintosExpo As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents RECINTOSEXPOBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RECINTOSIMPOBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents cmbTerminoCargaExpo As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents lblTerminoExpo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents TERMINOCARGABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents lblTerminoImpo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmbTerminoCargaIMPO As Infragistics.Win.UltraWinGrid.UltraCombo


#Region "TOOLBAR"
    Public WithEvents tlbarBtnAutoasignar As Infragistics.Win.Misc.UltraButton
    Public WithEvents tlbarBtnIncidencias As Infragistics.Win.Misc.UltraButton
    Public WithEvents tlbarBtnRechazar As Infragistics.Win.Misc.UltraButton
    Public WithEvents tlbarBtnCerrar As Infragistics.Win.Misc.UltraButton
#End Region

End Class
