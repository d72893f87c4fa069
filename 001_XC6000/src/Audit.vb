' Declares the controls of a Windows Forms audit form as Friend WithEvents fields, so other code
' in the same assembly can reach them and Handles clauses in any part of this partial class can
' bind to their events. Nothing here creates, sizes or places a control, so each field stays
' Nothing until it is assigned. Because the fields are WithEvents, assigning a new control to one
' detaches the handlers bound through Handles from the old instance and attaches them to the new
' one. Many controls come in pairs whose names end in _A and _B, alongside groups of panels,
' labels, text boxes, buttons and a check box.
Partial Public Class Audit
    Inherits System.Windows.Forms.Form
    Friend WithEvents Label_DGM_Temp_B As System.Windows.Forms.Label
    Friend WithEvents Label_Encoder_B As System.Windows.Forms.Label
    Friend WithEvents Label_DGM_Temp2_B As System.Windows.Forms.Label
    Friend WithEvents TextBox_Est_B As System.Windows.Forms.TextBox
    Friend WithEvents Label_Est_2_B As System.Windows.Forms.Label
    Friend WithEvents Label_Est_1_B As System.Windows.Forms.Label
    Friend WithEvents Label_Complete_B As System.Windows.Forms.Label
    Friend WithEvents Label_CF_2_B As System.Windows.Forms.Label
    Friend WithEvents Label_CF_1_B As System.Windows.Forms.Label
    Friend WithEvents Label_Per_B As System.Windows.Forms.Label
    Friend WithEvents Label_Current_FL_B As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label_Audit_Gamma_B As System.Windows.Forms.Label
    Friend WithEvents Label_1_B As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label_Audit1_Gamma_B As System.Windows.Forms.Label
    Friend WithEvents Label_Gamma_B As System.Windows.Forms.Label
    Friend WithEvents Label_2_B As System.Windows.Forms.Label
    Friend WithEvents Label_WTM_Total_B As System.Windows.Forms.Label
    Friend WithEvents Label_WTM_TC_Avg_B As System.Windows.Forms.Label
    Friend WithEvents Label_Compute_B As System.Windows.Forms.Label
    Friend WithEvents Label_DGM_End_B As System.Windows.Forms.Label
    Friend WithEvents TextBox_TC_End_B As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WTM_End_B As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label_Encoder_B_ As System.Windows.Forms.Label
    Friend WithEvents TextBox_TC_Start_B As System.Windows.Forms.TextBox
    Friend WithEvents Label_5_B As System.Windows.Forms.Label
    Friend WithEvents TextBox_WTM_Start_B As System.Windows.Forms.TextBox
    Friend WithEvents Label_4_B As System.Windows.Forms.Label
    Friend WithEvents Button_DGM_Next_B As System.Windows.Forms.Button
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label_Calib_Gamma_B As System.Windows.Forms.Label
    Friend WithEvents Label_3_B As System.Windows.Forms.Label
    Friend WithEvents Label_SR_B As System.Windows.Forms.Label
    Friend WithEvents Label_DGM_B_ As System.Windows.Forms.Label
    Friend WithEvents TextBox_DGM_B As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel_TC As System.Windows.Forms.Panel
    Friend WithEvents Label_Chiller_ As System.Windows.Forms.Label
    Friend WithEvents TextBox_TC_Comment As System.Windows.Forms.TextBox
    Friend WithEvents Button_Stack As System.Windows.Forms.Button
    Friend WithEvents Label_TC_Pass_Stack As System.Windows.Forms.Label
    Friend WithEvents Label_Stack As System.Windows.Forms.Label
    Friend WithEvents Button_Chiller As System.Windows.Forms.Button
    Friend WithEvents Label_TC_Pass_Chiller As System.Windows.Forms.Label
    Friend WithEvents Label_Chiller As System.Windows.Forms.Label
    Friend WithEvents Label_Stack_ As System.Windows.Forms.Label
    Friend WithEvents Panel_Vac As System.Windows.Forms.Panel
    Friend WithEvents Button_Vac_A As System.Windows.Forms.Button
    Friend WithEvents Label_Vac_Text2 As System.Windows.Forms.Label
    Friend WithEvents Label_Vac_Text As System.Windows.Forms.Label
    Friend WithEvents Button_Vac_B As System.Windows.Forms.Button
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label_Vac_PassFail_B As System.Windows.Forms.Label
    Friend WithEvents Label_Vac_B As System.Windows.Forms.Label
    Friend WithEvents TextBox_Vac_Ref_B As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label_Vac_PassFail_A As System.Windows.Forms.Label
    Friend WithEvents Label_Vac_A As System.Windows.Forms.Label
    Friend WithEvents TextBox_Vac_Ref_A As System.Windows.Forms.TextBox
    Friend WithEvents Button_Save_Audit As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents TextBox_DGM_Msg_A As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_DGM_Msg_B As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Vac As System.Windows.Forms.TextBox
    Friend WithEvents Label_Vac_Ref As System.Windows.Forms.Label
    Friend WithEvents Label_Vac_Console As System.Windows.Forms.Label
    Friend WithEvents TextBox_DGM_A As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Baro_TC_Comment As System.Windows.Forms.TextBox
    Friend WithEvents Label_TC_Text As System.Windows.Forms.Label
    Friend WithEvents Label_Baro_Notes As System.Windows.Forms.Label
    Friend WithEvents Label_Note_DGM_A As System.Windows.Forms.Label
    Friend WithEvents Label_Note_DGM_B As System.Windows.Forms.Label
    Friend WithEvents TextBox_RFD_Sr_no As System.Windows.Forms.TextBox
    Friend WithEvents Label_RFD_Model_Sr As System.Windows.Forms.Label
    Friend WithEvents CheckBox_Use_Chiller As System.Windows.Forms.CheckBox
    Friend WithEvents Button_Redo_DGM_A As System.Windows.Forms.Button
    Friend WithEvents Button_Redo_DGM_B As System.Windows.Forms.Button
End Class
