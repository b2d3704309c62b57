Partial Class FRM_Zusammenfassung
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents KG_SCHUTZROHR As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents KG_FUGENSCHUTZPROFIL As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents L_DÄMMUNG As System.Windows.Forms.Label
    Friend WithEvents KG_DÄMMUNG As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents KG_HR As System.Windows.Forms.TextBox
    Friend WithEvents EG_Klemmverschraubungen As System.Windows.Forms.TextBox
    Friend WithEvents EG_KLEMMLEISTE As System.Windows.Forms.TextBox
    Friend WithEvents EG_THERMOSTAT As System.Windows.Forms.TextBox
    Friend WithEvents EG_STELLANTRIEBE As System.Windows.Forms.TextBox
    Friend WithEvents EG_Multiset As System.Windows.Forms.TextBox
    Friend WithEvents EG_KLEBEBAND As System.Windows.Forms.TextBox
    Friend WithEvents EG_Rundprofil As System.Windows.Forms.TextBox
    Friend WithEvents EG_TACKERNADELN As System.Windows.Forms.TextBox
    Friend WithEvents EG_ESTRICHEMULSION As System.Windows.Forms.TextBox
    Friend WithEvents EG_12er As System.Windows.Forms.TextBox
    Friend WithEvents EG_11er As System.Windows.Forms.TextBox
    Friend WithEvents EG_10er As System.Windows.Forms.TextBox
    Friend WithEvents EG_9er As System.Windows.Forms.TextBox
    Friend WithEvents EG_8er As System.Windows.Forms.TextBox
    Friend WithEvents EG_7er As System.Windows.Forms.TextBox
    Friend WithEvents EG_6er As System.Windows.Forms.TextBox
    Friend WithEvents EG_5er As System.Windows.Forms.TextBox
    Friend WithEvents EG_4er As System.Windows.Forms.TextBox
    Friend WithEvents EG_3er As System.Windows.Forms.TextBox
    Friend WithEvents EG_2er As System.Windows.Forms.TextBox
    Friend WithEvents EG_Randdämmstreifen As System.Windows.Forms.TextBox
    Friend WithEvents EG_FÜHRUNGSBÖGEN As System.Windows.Forms.TextBox
    Friend WithEvents EG_SCHUTZROHR As System.Windows.Forms.TextBox
    Friend WithEvents EG_FUGENSCHUTZPROFIL As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents EG_DÄMMUNG As System.Windows.Forms.TextBox
    Friend WithEvents EG_HR As System.Windows.Forms.TextBox
    Friend WithEvents OG1_Klemmverschraubungen As System.Windows.Forms.TextBox
    Friend WithEvents OG1_KLEMMLEISTE As System.Windows.Forms.TextBox
    Friend WithEvents OG1_THERMOSTAT As System.Windows.Forms.TextBox
    Friend WithEvents OG1_STELLANTRIEBE As System.Windows.Forms.TextBox
    Friend WithEvents OG1_Multiset As System.Windows.Forms.TextBox
    Friend WithEvents OG1_KLEBEBAND As System.Windows.Forms.TextBox
    Friend WithEvents OG1_Rundprofil As System.Windows.Forms.TextBox
    Friend WithEvents OG1_TACKERNADELN As System.Windows.Forms.TextBox
End Class
