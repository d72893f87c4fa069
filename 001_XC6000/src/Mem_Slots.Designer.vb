Partial Class Mem_Slots
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button_Slot1 As System.Windows.Forms.Button
    Friend WithEvents Button_Slot2 As System.Windows.Forms.Button
    Friend WithEvents Button_Slot3 As System.Windows.Forms.Button
    Friend WithEvents Button_Slot4 As System.Windows.Forms.Button
    Friend WithEvents Button_Slot5 As System.Windows.Forms.Button
    Friend WithEvents Button_Slot6 As System.Windows.Forms.Button
    Friend WithEvents Button_Slot7 As System.Windows.Forms.Button

#Region " Labels slots "
    Friend WithEvents Label_Name_Slot20 As System.Windows.Forms.Label
    Friend WithEvents Label_Name_Slot19 As System.Windows.Forms.Label
    Friend WithEvents Label_Name_Slot18 As System.Windows.Forms.Label
    Friend WithEvents Label_Name_Slot17 As System.Windows.Forms.Label
    Friend WithEvents Label_Name_Slot16 As System.Windows.Forms.Label
    Friend WithEvents Label_Name_Slot15 As System.Windows.Forms.Label
    Friend WithEvents Label_Name_Slot14 As System.Windows.Forms.Label
    Friend WithEvents Label_Name_Slot13 As System.Windows.Forms.Label
    Friend WithEvents Label_Name_Slot12 As System.Windows.Forms.Label
    Friend WithEvents Label_Name_Slot11 As System.Windows.Forms.Label
    Friend WithEvents Label_Name_Slot10 As System.Windows.Forms.Label
    Friend WithEvents Label_Name_Slot9 As System.Windows.Forms.Label
    Friend WithEvents Label_Name_Slot8 As System.Windows.Forms.Label
    Friend WithEvents Label_Name_Slot7 As System.Windows.Forms.Label
    Friend WithEvents Label_Name_Slot6 As System.Windows.Forms.Label
    Friend WithEvents Label_Name_Slot5 As System.Windows.Forms.Label
    Friend WithEvents Label_Name_Slot4 As System.Windows.Forms.Label
    Friend WithEvents Label_Name_Slot3 As System.Windows.Forms.Label
    Friend WithEvents Label_Name_Slot2 As System.Windows.Forms.Label
    Friend WithEvents Label_Name_Slot1 As System.Windows.Forms.Label
    Friend WithEvents Label_Date_Slot1 As System.Windows.Forms.Label
    Friend WithEvents Label_Date_Slot2 As System.Windows.Forms.Label
    Friend WithEvents Label_Date_Slot3 As System.Windows.Forms.Label
    Friend WithEvents Label_Date_Slot4 As System.Windows.Forms.Label
    Friend WithEvents Label_Date_Slot5 As System.Windows.Forms.Label
    Friend WithEvents Label_Date_Slot6 As System.Windows.Forms.Label
    Friend WithEvents Label_Date_Slot7 As System.Windows.Forms.Label
    Friend WithEvents Label_Date_Slot8 As System.Windows.Forms.Label
    Friend WithEvents Label_Date_Slot9 As System.Windows.Forms.Label
    Friend WithEvents Label_Date_Slot10 As System.Windows.Forms.Label
    Friend WithEvents Label_Date_Slot11 As System.Windows.Forms.Label
    Friend WithEvents Label_Date_Slot12 As System.Windows.Forms.Label
    Friend WithEvents Label_Date_Slot13 As System.Windows.Forms.Label
    Friend WithEvents Label_Date_Slot14 As System.Windows.Forms.Label
    Friend WithEvents Label_Date_Slot15 As System.Windows.Forms.Label
    Friend WithEvents Label_Date_Slot16 As System.Windows.Forms.Label
    Friend WithEvents Label_Date_Slot17 As System.Windows.Forms.Label
    Friend WithEvents Label_Date_Slot18 As System.Windows.Forms.Label
#End Region


#Region "Buttons Slots"
    Friend WithEvents Button_Slot8 As System.Windows.Forms.Button
    Friend WithEvents Button_Slot9 As System.Windows.Forms.Button
    Friend WithEvents Button_Slot10 As System.Windows.Forms.Button
    Friend WithEvents Button_Slot11 As System.Windows.Forms.Button
    Friend WithEvents Button_Slot12 As System.Windows.Forms.Button
    Friend WithEvents Button_Slot13 As System.Windows.Forms.Button
    Friend WithEvents Button_Slot14 As System.Windows.Forms.Button
    Friend WithEvents Button_Slot15 As System.Windows.Forms.Button
    Friend WithEvents Button_Slot16 As System.Windows.Forms.Button
    Friend WithEvents Button_Slot17 As System.Windows.Forms.Button
    Friend WithEvents Button_Slot18 As System.Windows.Forms.Button
    Friend WithEvents Button_Slot19 As System.Windows.Forms.Button
    Friend WithEvents Button_Slot20 As System.Windows.Forms.Button
#End Region

    Friend WithEvents Label_Date_Slot19 As System.Windows.Forms.Label
    Friend WithEvents Label_Date_Slot20 As System.Windows.Forms.Label
    Friend WithEvents Button_Previous As System.Windows.Forms.Button
    Friend WithEvents Button_Next As System.Windows.Forms.Button
    Friend WithEvents Label_Page As System.Windows.Forms.Label
    Friend WithEvents Button_Cancel As System.Windows.Forms.Button

#Region "Del Button"
    Friend WithEvents Button_Del1 As System.Windows.Forms.Button
    Friend WithEvents Button_Del2 As System.Windows.Forms.Button
    Friend WithEvents Button_Del4 As System.Windows.Forms.Button
    Friend WithEvents Button_Del3 As System.Windows.Forms.Button
    Friend WithEvents Button_Del8 As System.Windows.Forms.Button
    Friend WithEvents Button_Del7 As System.Windows.Forms.Button
    Friend WithEvents Button_Del6 As System.Windows.Forms.Button
    Friend WithEvents Button_Del5 As System.Windows.Forms.Button
    Friend WithEvents Button_Del16 As System.Windows.Forms.Button
    Friend WithEvents Button_Del15 As System.Windows.Forms.Button
    Friend WithEvents Button_Del14 As System.Windows.Forms.Button
    Friend WithEvents Button_Del13 As System.Windows.Forms.Button
    Friend WithEvents Button_Del12 As System.Windows.Forms.Button
    Friend WithEvents Button_Del11 As System.Windows.Forms.Button
    Friend WithEvents Button_Del10 As System.Windows.Forms.Button
    Friend WithEvents Button_Del9 As System.Windows.Forms.Button
    Friend WithEvents Button_Del20 As System.Windows.Forms.Button
    Friend WithEvents Button_Del19 As System.Windows.Forms.Button
    Friend WithEvents Button_Del18 As System.Windows.Forms.Button
    Friend WithEvents Button_Del17 As System.Windows.Forms.Button
#End Region

    Friend WithEvents Label_Function As System.Windows.Forms.Label
    Friend WithEvents Label_Header As System.Windows.Forms.Label
    Friend WithEvents Label_Msg As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents dlgSaveFile As System.Windows.Forms.SaveFileDialog
    Friend WithEvents CheckBox_Include_Profile As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label_Completed As System.Windows.Forms.Label
    Friend WithEvents Label_Del As System.Windows.Forms.Label
    Friend WithEvents Label_Verbage As System.Windows.Forms.Label
    Friend WithEvents Label_Size_Slot1 As System.Windows.Forms.Label
    Friend WithEvents Label_Size_Slot2 As System.Windows.Forms.Label
    Friend WithEvents Label_Size_Slot3 As System.Windows.Forms.Label
    Friend WithEvents Label_Size_Slot4 As System.Windows.Forms.Label
    Friend WithEvents Label_Size_Slot5 As System.Windows.Forms.Label

End Class
