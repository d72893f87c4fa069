Partial Class Calibrations
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox_Calib_pt_1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Calib_pt_2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Calib_pt_3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Calib_pt_4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Calib_pt_8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Calib_pt_7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Calib_pt_6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Calib_pt_5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Calib_pt_11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Calib_pt_10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Calib_pt_9 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox_Restore_TC_Only As System.Windows.Forms.CheckBox
    Friend WithEvents Button_Print_Screen As System.Windows.Forms.Button
    Friend WithEvents Label_Read_ONLY As System.Windows.Forms.Label
    Friend WithEvents Label_Warning2 As System.Windows.Forms.Label
End Class
