Partial Class documentoPlaneacion
    Inherits System.Windows.Forms.Form

    Friend WithEvents btnAgregarEquiposExpo As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnBorrarEquiposImpo As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnAgregarEquiposImpo As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txtNumericToneladasTotalExpo As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txtNumericGanchosTotalesExpo As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraTabPageControl36 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GridManiobristasImpo As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents btnBorrarManiobristaImpo As Infragistics.Win.Misc.UltraButton
    Friend WithEvents BtnAgregarManiobristaImpo As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraTabPageControl37 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents btnBorrarManiobristaExpo As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnAgregarManiobristaExpo As Infragistics.Win.Misc.UltraButton
    Friend WithEvents GridManiobristasExpo As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents Catalogos As VALMELIX.Catalogos
    Friend WithEvents txtBuque As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents MANIOBRISTASEXPOBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MANIOBRISTASIMPOBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NAVIERAEXPOBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NAVIERAIMPOBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VEHICULOSEXPOBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VEHICULOSIMPOBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EQUIPOSEXPOBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CONTENEDORESEXPOBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CARGASUBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EQUIPOSIMPOBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CONTENEDORESIMPOBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CARGASUIMPOBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UltraTabPageControl38 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl39 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents btnBorrarAgAduanal As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnAgregarAgAduanal As Infragistics.Win.Misc.UltraButton
    Friend WithEvents GridAgAduanalExpo As Infragistics.Win.UltraWinGrid.UltraGrid

    Friend WithEvents btnBorrarAgAduanalImpo As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnAgregarAgAduanalImpo As Infragistics.Win.Misc.UltraButton
    Friend WithEvents GridAgAduanalImpo As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents AGADUANALEXPOBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AGADUANALIMPOBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents txtNumericPTCCamionesExpo As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txtNumericPTCFFCCExpo As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel9 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtNumericCantidadFFCCExpo As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txtnumericCantidadCamionesExpo As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraToolTipManager1 As Infragistics.Win.UltraWinToolTip.UltraToolTipManager
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents dtpFechaZarpe As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents UltraLabel15 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents dtpFechaArribo As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents UltraLabel14 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtNumericPctAlmacenExpo As Infragistics.Win.UltraWinEditors.UltraNumericEditor
End Class
