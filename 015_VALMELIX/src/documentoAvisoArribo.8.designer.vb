Partial Class documentoAvisoArribo
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblTonEstImpo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtDescrip_CargaImpo As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblDescripCargaImpo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnBuscarTipoCargaImportacion As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txtTipo_Carga_Impo As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblCargaImpo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtIDTipo_Carga_Expo As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtCarga_Prevista_Expo As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txtTonelaje_Estimado_Expo As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents lblCargaPrevImpo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtTipo_Carga_Expo As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblTonEstExpo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblCargaExpo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtDescrip_CargaExpo As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents btnBuscarTipoCargaExportacion As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lblDescripCargaExpo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtIDTipo_Carga_Cab_En As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtDescarga_Prevista_Cab_En As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents lblDesCargaPrevCabEn As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtTonelaje_Estimado_Cab_En As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents lblTonCabEn As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtDescrip_Carga_Cab_En As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblDesCargaCabEn As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnBuscarTipoCargaCabEn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txtTipo_Carga_Cab_En As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblCargaCabEn As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtIDTipo_Carga_CabSal As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtDescarga_Prevista_Cab_Sal As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txtTonelaje_Estimado_Cab_Sal As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents lblCargaPrevCabSal As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtTipo_Carga_Cab_Sal As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblTonCabSal As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblCargaCabSal As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtDescrip_Carga_Cab_Sal As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents btnBuscarTipoCargaCabSal As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lblDesCargaCabSal As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents tabPageNavieras As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents gridNaviera As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents gridSeleccion_Naviera As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents btnNavIzquierda As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnNavDerecha As Infragistics.Win.Misc.UltraButton
    Friend WithEvents NAVIERASBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NAVIERASSELECTBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents txtMMSI As Infragistics.Win.UltraWinEditors.UltraTextEditor
End Class
