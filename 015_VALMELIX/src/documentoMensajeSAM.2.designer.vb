Partial Class documentoMensajeSAM
    Inherits System.Windows.Forms.Form

    Friend WithEvents grpEncabezado As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents dtpFechaDeCreacion As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents txtEstado As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel26 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtEmisor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel27 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel28 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtCodigo As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel29 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents grpCuerpo As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents txtViaje As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtArchivo As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnLocalizarArchivo As Infragistics.Win.Misc.UltraButton
    Friend WithEvents grpEmpresas As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents grpBarraDeBotones As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents tlbarBtnIncidencias As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tlbarBtnRechazar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tlbarBtnCerrar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tlbarBtnImpresion As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tlbarBtnAprobar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tlbarBtnNuevo As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tlbarBtnGrabar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnBuscarViaje As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txtBuque As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtIdBuque As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents gridEmpresas As Infragistics.Win.UltraWinGrid.UltraGrid

    Friend WithEvents Catalogos As VALMELIX.Catalogos
    Friend WithEvents gridEmpresasSeleccionada As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents btnIzquierda As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnDerecha As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lblEmpresaDestino As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtEmpresaDestino As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents odlgTextFile As System.Windows.Forms.OpenFileDialog
    Friend WithEvents lstCodigos As System.Windows.Forms.ListView
    Friend WithEvents codigo As System.Windows.Forms.ColumnHeader
    Friend WithEvents txtComentarios As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents tlbarBtnAutoasignar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tlbarBtnEnviarApi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tooTipGeneral As Infragistics.Win.UltraWinToolTip.UltraToolTipManager
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents errorProviderSAMM3 As System.Windows.Forms.ErrorProvider
    Friend WithEvents tlbarBtnDer As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tlbarBtnIzq As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tlbarBtnCopiarDocumento As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tlbarBtnDesHacer As Infragistics.Win.Misc.UltraButton
    Friend WithEvents RECINTOSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MANSELECTBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DS_AuxDoctoSamM3 As VALMELIX.DS_AuxDoctoSamM3
End Class
