Partial Class Cal_Gas_Flow
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label_Encdr_B As System.Windows.Forms.Label
    Friend WithEvents Label_Index_B As System.Windows.Forms.Label
    Friend WithEvents Label_Encdr_A As System.Windows.Forms.Label
    Friend WithEvents Label_Index_A As System.Windows.Forms.Label
    Friend WithEvents Label_Index_Gamma As System.Windows.Forms.Label
    Friend WithEvents Label_Encoder_Gamma As System.Windows.Forms.Label
    Friend WithEvents Panel_Save As System.Windows.Forms.Panel
    Friend WithEvents Panel_Name As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_Totalizer As System.Windows.Forms.CheckBox
    Friend WithEvents Label_Version As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label_CheckBox_Totalizer As System.Windows.Forms.Label
    Friend WithEvents Label_CheckBox_Totalizer2 As System.Windows.Forms.Label
    Friend WithEvents Label_CheckBox_Time_Mode As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox_Gd_DGM_Index_Multiplier As System.Windows.Forms.Label
    Friend WithEvents Panel_Label_Status_Back As System.Windows.Forms.Label

End Class
