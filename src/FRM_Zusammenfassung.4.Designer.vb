Partial Class FRM_Zusammenfassung
    Inherits System.Windows.Forms.Form

    Friend WithEvents OG1_ESTRICHEMULSION As System.Windows.Forms.TextBox
    Friend WithEvents OG1_12er As System.Windows.Forms.TextBox
    Friend WithEvents OG1_11er As System.Windows.Forms.TextBox
    Friend WithEvents OG1_10er As System.Windows.Forms.TextBox
    Friend WithEvents OG1_9er As System.Windows.Forms.TextBox
    Friend WithEvents OG1_8er As System.Windows.Forms.TextBox
    Friend WithEvents OG1_7er As System.Windows.Forms.TextBox
    Friend WithEvents OG1_6er As System.Windows.Forms.TextBox
    Friend WithEvents OG1_5er As System.Windows.Forms.TextBox
    Friend WithEvents OG1_4er As System.Windows.Forms.TextBox
    Friend WithEvents OG1_3er As System.Windows.Forms.TextBox
    Friend WithEvents OG1_2er As System.Windows.Forms.TextBox
    Friend WithEvents OG1_Randdämmstreifen As System.Windows.Forms.TextBox
    Friend WithEvents OG1_FÜHRUNGSBÖGEN As System.Windows.Forms.TextBox
    Friend WithEvents OG1_SCHUTZROHR As System.Windows.Forms.TextBox
    Friend WithEvents OG1_FUGENSCHUTZPROFIL As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents OG1_DÄMMUNG As System.Windows.Forms.TextBox
    Friend WithEvents OG1_HR As System.Windows.Forms.TextBox
    Friend WithEvents DG_Klemmverschraubungen As System.Windows.Forms.TextBox
    Friend WithEvents DG_KLEMMLEISTE As System.Windows.Forms.TextBox
    Friend WithEvents DG_THERMOSTAT As System.Windows.Forms.TextBox
    Friend WithEvents DG_STELLANTRIEBE As System.Windows.Forms.TextBox
    Friend WithEvents DG_Multiset As System.Windows.Forms.TextBox
    Friend WithEvents DG_KLEBEBAND As System.Windows.Forms.TextBox
    Friend WithEvents DG_Rundprofil As System.Windows.Forms.TextBox
    Friend WithEvents DG_TACKERNADELN As System.Windows.Forms.TextBox
    Friend WithEvents DG_ESTRICHEMULSION As System.Windows.Forms.TextBox
    Friend WithEvents DG_12er As System.Windows.Forms.TextBox
    Friend WithEvents DG_11er As System.Windows.Forms.TextBox
    Friend WithEvents DG_10er As System.Windows.Forms.TextBox
    Friend WithEvents DG_9er As System.Windows.Forms.TextBox
    Friend WithEvents DG_8er As System.Windows.Forms.TextBox
    Friend WithEvents DG_7er As System.Windows.Forms.TextBox
    Friend WithEvents DG_6er As System.Windows.Forms.TextBox
    Friend WithEvents DG_5er As System.Windows.Forms.TextBox
    Friend WithEvents DG_4er As System.Windows.Forms.TextBox
    Friend WithEvents DG_3er As System.Windows.Forms.TextBox
    Friend WithEvents DG_2er As System.Windows.Forms.TextBox
    Friend WithEvents DG_Randdämmstreifen As System.Windows.Forms.TextBox
    Friend WithEvents DG_FÜHRUNGSBÖGEN As System.Windows.Forms.TextBox
    Friend WithEvents DG_SCHUTZROHR As System.Windows.Forms.TextBox

End Class
