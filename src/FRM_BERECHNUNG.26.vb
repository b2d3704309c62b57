Partial Public Class FRM_BERECHNUNG
    Inherits System.Windows.Forms.Form

#Region "FORM DEKLARATION"
#End Region


End Class
