Partial Class FRM_main
    Inherits System.Windows.Forms.Form

    Private WithEvents CMB_Awd_Tbc1_Maps_MemoryAwd_MapSelect As System.Windows.Forms.ComboBox
End Class
