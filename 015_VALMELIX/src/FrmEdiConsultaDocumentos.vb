' Declares the FrmEdiConsultaDocumentos class, which has no members of its own in this part.
Imports Infragistics.Win.UltraWinGrid

Public Class FrmEdiConsultaDocumentos

End Class
