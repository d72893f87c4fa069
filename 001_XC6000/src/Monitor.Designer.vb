Partial Class Monitor
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label_Vac_Unit As System.Windows.Forms.Label
    Friend WithEvents Label_Baro_Unit As System.Windows.Forms.Label
    Friend WithEvents Label_Max_Obsed_2 As System.Windows.Forms.Label
    Friend WithEvents Label_Vac_MAX_B As System.Windows.Forms.Label
    Friend WithEvents Label_Vac_MAX_A As System.Windows.Forms.Label
    Friend WithEvents Label_Max_Obsed_1 As System.Windows.Forms.Label
End Class
