Partial Class FRM_BERECHNUNG
    Inherits System.Windows.Forms.Form

    Friend WithEvents OG2_R10_QM As System.Windows.Forms.TextBox
    Friend WithEvents OG2_R9_QM As System.Windows.Forms.TextBox
    Friend WithEvents OG2_R11_B As System.Windows.Forms.TextBox
    Friend WithEvents OG2_R12_B As System.Windows.Forms.TextBox
    Friend WithEvents OG2_R10_B As System.Windows.Forms.TextBox
    Friend WithEvents OG2_R9_B As System.Windows.Forms.TextBox
    Friend WithEvents OG2_R11_L As System.Windows.Forms.TextBox
    Friend WithEvents OG2_R12_L As System.Windows.Forms.TextBox
    Friend WithEvents OG2_R10_L As System.Windows.Forms.TextBox
    Friend WithEvents OG2_R9_L As System.Windows.Forms.TextBox
    Friend WithEvents OG2_R11 As System.Windows.Forms.TextBox
    Friend WithEvents OG2_R12 As System.Windows.Forms.TextBox
    Friend WithEvents OG2_R10 As System.Windows.Forms.TextBox
    Friend WithEvents OG2_R9 As System.Windows.Forms.TextBox
    Friend WithEvents DG_R11_HKL As System.Windows.Forms.TextBox
    Friend WithEvents DG_R12_HKL As System.Windows.Forms.TextBox
    Friend WithEvents DG_R10_HKL As System.Windows.Forms.TextBox
    Friend WithEvents DG_R9_HKL As System.Windows.Forms.TextBox
    Friend WithEvents DG_R11_HR As System.Windows.Forms.TextBox
    Friend WithEvents DG_R12_HR As System.Windows.Forms.TextBox
    Friend WithEvents DG_R10_HR As System.Windows.Forms.TextBox
    Friend WithEvents DG_R9_HR As System.Windows.Forms.TextBox
    Friend WithEvents DG_R12_VA As System.Windows.Forms.ComboBox
    Friend WithEvents DG_R11_VA As System.Windows.Forms.ComboBox
    Friend WithEvents DG_R10_VA As System.Windows.Forms.ComboBox
    Friend WithEvents DG_R9_VA As System.Windows.Forms.ComboBox
    Friend WithEvents DG_R11_HK As System.Windows.Forms.TextBox
    Friend WithEvents DG_R12_HK As System.Windows.Forms.TextBox
    Friend WithEvents DG_R10_HK As System.Windows.Forms.TextBox
    Friend WithEvents DG_R9_HK As System.Windows.Forms.TextBox
    Friend WithEvents DG_R11_QM As System.Windows.Forms.TextBox
    Friend WithEvents DG_R12_QM As System.Windows.Forms.TextBox
    Friend WithEvents DG_R10_QM As System.Windows.Forms.TextBox
    Friend WithEvents DG_R9_QM As System.Windows.Forms.TextBox
    Friend WithEvents DG_R11_B As System.Windows.Forms.TextBox
    Friend WithEvents DG_R12_B As System.Windows.Forms.TextBox
    Friend WithEvents DG_R10_B As System.Windows.Forms.TextBox
    Friend WithEvents DG_R9_B As System.Windows.Forms.TextBox
    Friend WithEvents DG_R11_L As System.Windows.Forms.TextBox
    Friend WithEvents DG_R12_L As System.Windows.Forms.TextBox
    Friend WithEvents DG_R10_L As System.Windows.Forms.TextBox
    Friend WithEvents DG_R9_L As System.Windows.Forms.TextBox
    Friend WithEvents DG_R11 As System.Windows.Forms.TextBox
    Friend WithEvents DG_R12 As System.Windows.Forms.TextBox
    Friend WithEvents DG_R10 As System.Windows.Forms.TextBox
    Friend WithEvents DG_R9 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Disclaimer As System.Windows.Forms.Label

End Class
