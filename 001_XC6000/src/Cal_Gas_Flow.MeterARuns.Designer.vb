Partial Class Cal_Gas_Flow
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Label_Time = New System.Windows.Forms.Label
        Me.Label_DGM_Volume = New System.Windows.Forms.Label
        Me.Label_Encoder_Volume = New System.Windows.Forms.Label
        Me.Label_WTM_Temp = New System.Windows.Forms.Label
        Me.Label_MassFlow = New System.Windows.Forms.Label
        Me.Label_DGM_Enc_Gamma = New System.Windows.Forms.Label
        Me.Label_DGM_Index_Gamma = New System.Windows.Forms.Label
        Me.Label_WTM_Std_Vol = New System.Windows.Forms.Label
        Me.Label_Encoder_Std_Vol = New System.Windows.Forms.Label
        Me.Label_DGM_Std_Vol = New System.Windows.Forms.Label
        Me.Label_Elaped_Time = New System.Windows.Forms.Label
        Me.Label_Time_Start_1 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label_End_1 = New System.Windows.Forms.Label
        Me.Label_Time_End_1 = New System.Windows.Forms.Label
        Me.Label_DGM_Temp_End_1 = New System.Windows.Forms.Label
        Me.Label_DGM_Temp_Start_1 = New System.Windows.Forms.Label
        Me.Label_Encoder_Vol_End_1 = New System.Windows.Forms.Label
        Me.Label_Encoder_Vol_Start_1 = New System.Windows.Forms.Label
        Me.Label_Mass_Flow_Avg_1 = New System.Windows.Forms.Label
        Me.Label_Encoder_Gamma_1 = New System.Windows.Forms.Label
        Me.Label_WTM_Std_Vol_1 = New System.Windows.Forms.Label
        Me.Label_Encoder_Std_Vol_1 = New System.Windows.Forms.Label
        Me.Label_DGM_Std_Vol_1 = New System.Windows.Forms.Label
        Me.Label_DGM_Gamma_1 = New System.Windows.Forms.Label
        Me.Label_Elapsed_1 = New System.Windows.Forms.Label
        Me.TextBox_DGM_Vol_Start_1 = New System.Windows.Forms.TextBox
        Me.TextBox_DGM_Vol_End_1 = New System.Windows.Forms.TextBox
        Me.TextBox_WTM_Temp_End_1 = New System.Windows.Forms.TextBox
        Me.TextBox_WTM_Temp_Start_1 = New System.Windows.Forms.TextBox
        Me.TextBox_WTM_Vol_End_1 = New System.Windows.Forms.TextBox
        Me.TextBox_WTM_Vol_Start_1 = New System.Windows.Forms.TextBox
        Me.TextBox_WTM_Vol_Start_2 = New System.Windows.Forms.TextBox
        Me.TextBox_WTM_Temp_End_2 = New System.Windows.Forms.TextBox
        Me.TextBox_WTM_Temp_Start_2 = New System.Windows.Forms.TextBox
        Me.TextBox_DGM_Vol_End_2 = New System.Windows.Forms.TextBox
        Me.TextBox_DGM_Vol_Start_2 = New System.Windows.Forms.TextBox
        Me.Label_Encoder_Gamma_2 = New System.Windows.Forms.Label
        Me.Label_WTM_Std_Vol_2 = New System.Windows.Forms.Label
        Me.Label_Encoder_Std_Vol_2 = New System.Windows.Forms.Label
        Me.Label_DGM_Std_Vol_2 = New System.Windows.Forms.Label
        Me.Label_DGM_Gamma_2 = New System.Windows.Forms.Label
        Me.Label_Elapsed_2 = New System.Windows.Forms.Label
        Me.Label_Encoder_Vol_End_2 = New System.Windows.Forms.Label
        Me.Label_Encoder_Vol_Start_2 = New System.Windows.Forms.Label
        Me.Label_DGM_Temp_End_2 = New System.Windows.Forms.Label
        Me.Label_DGM_Temp_Start_2 = New System.Windows.Forms.Label
        Me.Label_Time_End_2 = New System.Windows.Forms.Label
        Me.Label_End_2 = New System.Windows.Forms.Label
        Me.Label_Time_Start_2 = New System.Windows.Forms.Label
        Me.TextBox_WTM_Vol_End_3 = New System.Windows.Forms.TextBox
        Me.TextBox_WTM_Vol_Start_3 = New System.Windows.Forms.TextBox
        Me.TextBox_WTM_Temp_End_3 = New System.Windows.Forms.TextBox
        Me.TextBox_WTM_Temp_Start_3 = New System.Windows.Forms.TextBox
        Me.TextBox_DGM_Vol_End_3 = New System.Windows.Forms.TextBox
        Me.TextBox_DGM_Vol_Start_3 = New System.Windows.Forms.TextBox
        Me.Label_Encoder_Gamma_3 = New System.Windows.Forms.Label
        Me.Label_WTM_Std_Vol_3 = New System.Windows.Forms.Label
        Me.Label_Encoder_Std_Vol_3 = New System.Windows.Forms.Label
        Me.Label_DGM_Std_Vol_3 = New System.Windows.Forms.Label
        Me.Label_DGM_Gamma_3 = New System.Windows.Forms.Label
        Me.Label_Elapsed_3 = New System.Windows.Forms.Label
        Me.Label_Mass_Flow_Avg_3 = New System.Windows.Forms.Label
        Me.Label_Encoder_Vol_End_3 = New System.Windows.Forms.Label
        Me.Label_Encoder_Vol_Start_3 = New System.Windows.Forms.Label
        Me.Label_DGM_Temp_End_3 = New System.Windows.Forms.Label
        Me.Label_DGM_Temp_Start_3 = New System.Windows.Forms.Label
        Me.Label_Time_End_3 = New System.Windows.Forms.Label
        Me.Label_End_3 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label_Time_Start_3 = New System.Windows.Forms.Label
        Me.Label_Baro_Text = New System.Windows.Forms.Label
        Me.Label_Date_Time = New System.Windows.Forms.Label
        Me.Label_Title = New System.Windows.Forms.Label
        Me.TextBox_Target_3 = New System.Windows.Forms.TextBox
        Me.TextBox_Target_1 = New System.Windows.Forms.TextBox
        Me.TextBox_Target_2 = New System.Windows.Forms.TextBox
        Me.Label_Flow_Target_3_ = New System.Windows.Forms.Label
        Me.TextBox_Technician = New System.Windows.Forms.TextBox
        Me.Label_Date = New System.Windows.Forms.Label
        Me.Label_Baro = New System.Windows.Forms.Label
        Me.Label_Console_SN = New System.Windows.Forms.Label
        Me.Button_1 = New System.Windows.Forms.Button
        Me.Button_2 = New System.Windows.Forms.Button
        Me.Button_3 = New System.Windows.Forms.Button
        Me.Button_Start = New System.Windows.Forms.Button
        Me.Label_TV_Unit = New System.Windows.Forms.Label
        Me.TextBox_TV = New System.Windows.Forms.TextBox
        Me.Label_TV = New System.Windows.Forms.Label
        Me.Button_Exit = New System.Windows.Forms.Button
        Me.CheckBox_Time_Mode = New System.Windows.Forms.CheckBox
        Me.Button_Save = New System.Windows.Forms.Button
        Me.Timer_Cal = New System.Windows.Forms.Timer(Me.components)
        Me.Label_Status = New System.Windows.Forms.Label
        Me.Panel_Label_Status_Shadow = New System.Windows.Forms.Panel
        Me.Button_Help_Me = New System.Windows.Forms.Button
        Me.Label_Baro_Inches = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label_Mass_Flow_Avg_2 = New System.Windows.Forms.Label
        Me.Label_WTM_Volume = New System.Windows.Forms.Label
        Me.Label_DGM_Temp = New System.Windows.Forms.Label
        Me.TextBox_WTM_Vol_End_1_ = New System.Windows.Forms.TextBox
        Me.TextBox_WTM_Vol_Start_1_ = New System.Windows.Forms.TextBox
        Me.TextBox_WTM_Temp_End_1_ = New System.Windows.Forms.TextBox
        Me.TextBox_WTM_Temp_Start_1_ = New System.Windows.Forms.TextBox
        Me.TextBox_DGM_Vol_End_1_ = New System.Windows.Forms.TextBox
        Me.TextBox_DGM_Vol_Start_1_ = New System.Windows.Forms.TextBox
        Me.Label_Encoder_Vol_End_1_ = New System.Windows.Forms.Label
        Me.Label_Encoder_Vol_Start_1_ = New System.Windows.Forms.Label
        Me.Label_DGM_Temp_End_1_ = New System.Windows.Forms.Label
        Me.Label_Time_End_1_ = New System.Windows.Forms.Label
        Me.Label_Time_Start_1_ = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label_End_1_ = New System.Windows.Forms.Label
        Me.Label_DGM_Temp_Start_1_ = New System.Windows.Forms.Label
        Me.TextBox_WTM_Vol_End_2_ = New System.Windows.Forms.TextBox
        Me.TextBox_WTM_Vol_Start_2_ = New System.Windows.Forms.TextBox
        Me.TextBox_WTM_Temp_End_2_ = New System.Windows.Forms.TextBox
        Me.TextBox_WTM_Temp_Start_2_ = New System.Windows.Forms.TextBox
        Me.TextBox_DGM_Vol_End_2_ = New System.Windows.Forms.TextBox
        Me.TextBox_DGM_Vol_Start_2_ = New System.Windows.Forms.TextBox
        Me.Label_Encoder_Vol_End_2_ = New System.Windows.Forms.Label
        Me.Label_Encoder_Vol_Start_2_ = New System.Windows.Forms.Label
        Me.Label_DGM_Temp_End_2_ = New System.Windows.Forms.Label
        Me.Label_DGM_Temp_Start_2_ = New System.Windows.Forms.Label
        Me.Label_Time_End_2_ = New System.Windows.Forms.Label
        Me.Label_Time_Start_2_ = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label_End_2_ = New System.Windows.Forms.Label
        Me.TextBox_WTM_Vol_End_3_ = New System.Windows.Forms.TextBox
        Me.TextBox_WTM_Vol_Start_3_ = New System.Windows.Forms.TextBox
        Me.TextBox_WTM_Temp_End_3_ = New System.Windows.Forms.TextBox
        Me.TextBox_WTM_Temp_Start_3_ = New System.Windows.Forms.TextBox
        Me.TextBox_DGM_Vol_End_3_ = New System.Windows.Forms.TextBox
        Me.TextBox_DGM_Vol_Start_3_ = New System.Windows.Forms.TextBox
        Me.Label_Encoder_Vol_End_3_ = New System.Windows.Forms.Label
        Me.Label_Encoder_Vol_Start_3_ = New System.Windows.Forms.Label
        Me.Label_DGM_Temp_End_3_ = New System.Windows.Forms.Label
        Me.Label_DGM_Temp_Start_3_ = New System.Windows.Forms.Label
        Me.Label_Time_End_3_ = New System.Windows.Forms.Label
        Me.Label_Time_Start_3_ = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label_End_3_ = New System.Windows.Forms.Label
        Me.Label_Encoder_Gamma_1_ = New System.Windows.Forms.Label
        Me.Label_WTM_Std_Vol_1_ = New System.Windows.Forms.Label
        Me.Label_Encoder_Std_Vol_1_ = New System.Windows.Forms.Label
        Me.Label_DGM_Std_Vol_1_ = New System.Windows.Forms.Label
        Me.Label_DGM_Gamma_1_ = New System.Windows.Forms.Label
        Me.Label_Elapsed_1_ = New System.Windows.Forms.Label
        Me.Label_Mass_Flow_Avg_1_ = New System.Windows.Forms.Label
        Me.Label_Encoder_Gamma_2_ = New System.Windows.Forms.Label
        Me.Label_WTM_Std_Vol_2_ = New System.Windows.Forms.Label
        Me.Label_Encoder_Std_Vol_2_ = New System.Windows.Forms.Label
        Me.Label_DGM_Std_Vol_2_ = New System.Windows.Forms.Label
        Me.Label_DGM_Gamma_2_ = New System.Windows.Forms.Label
        Me.Label_Elapsed_2_ = New System.Windows.Forms.Label
        Me.Label_Mass_Flow_Avg_2_ = New System.Windows.Forms.Label
        Me.Label_Encoder_Gamma_3_ = New System.Windows.Forms.Label
        Me.Label_WTM_Std_Vol_3_ = New System.Windows.Forms.Label
        Me.Label_Encoder_Std_Vol_3_ = New System.Windows.Forms.Label
        Me.Label_DGM_Std_Vol_3_ = New System.Windows.Forms.Label
        Me.Label_DGM_Gamma_3_ = New System.Windows.Forms.Label
        Me.Label_Elapsed_3_ = New System.Windows.Forms.Label
        Me.Label_Mass_Flow_Avg_3_ = New System.Windows.Forms.Label
        Panel2 = New System.Windows.Forms.Panel
        Panel5 = New System.Windows.Forms.Panel
        Button_Get_From_1 = New System.Windows.Forms.Button
        Label_Flow_Target_1_ = New System.Windows.Forms.Label
        Button_Recomp1 = New System.Windows.Forms.Button
        Panel1 = New System.Windows.Forms.Panel
        Button_Recomp2 = New System.Windows.Forms.Button
        Button_Get_From_2 = New System.Windows.Forms.Button
        Panel3 = New System.Windows.Forms.Panel
        Button_Recomp3 = New System.Windows.Forms.Button
        Button_Auto1 = New System.Windows.Forms.Button
        Label_Flow_Target_3 = New System.Windows.Forms.Label
        Label21 = New System.Windows.Forms.Label
        Label51 = New System.Windows.Forms.Label
        Label57 = New System.Windows.Forms.Label
        Me.TextBox_WTM_Gamma = New System.Windows.Forms.TextBox
        Me.TextBox_WTM_ID = New System.Windows.Forms.TextBox
        Label85 = New System.Windows.Forms.Label
        Me.TextBox_WTM_Vol_End_2 = New System.Windows.Forms.TextBox
        Label117 = New System.Windows.Forms.Label
        Label_Flow_Target_2_ = New System.Windows.Forms.Label
        Label_Flow_Target_2 = New System.Windows.Forms.Label
        Label_Flow_Target_1 = New System.Windows.Forms.Label
        Label55 = New System.Windows.Forms.Label
        Label82 = New System.Windows.Forms.Label
        Label88 = New System.Windows.Forms.Label
        Label89 = New System.Windows.Forms.Label
        Label90 = New System.Windows.Forms.Label
        Label91 = New System.Windows.Forms.Label
        Label92 = New System.Windows.Forms.Label
        Label111 = New System.Windows.Forms.Label
        Label104 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label_WTM_ID_ = New System.Windows.Forms.Label
        Me.TextBox_WTM_Gamma_B = New System.Windows.Forms.TextBox
        Me.TextBox_WTM_ID_B = New System.Windows.Forms.TextBox
        Me.Label_WTM_Gamma_ = New System.Windows.Forms.Label
        Me.Label_DGM_SN_ = New System.Windows.Forms.Label
        Me.Label_DGM_B_SN = New System.Windows.Forms.Label
        Me.Label_Meter_B = New System.Windows.Forms.Label
        Me.Lable_RTC = New System.Windows.Forms.Label
        Me.Label_A1 = New System.Windows.Forms.Label
        Me.Label_A2 = New System.Windows.Forms.Label
        Me.Label_A3 = New System.Windows.Forms.Label
        Me.Label_A_1 = New System.Windows.Forms.Label
        Me.Label_A_2 = New System.Windows.Forms.Label
        Me.Label_A_3 = New System.Windows.Forms.Label
        Me.Label_B_1 = New System.Windows.Forms.Label
        Me.Label_B_2 = New System.Windows.Forms.Label
        Me.Label_B_3 = New System.Windows.Forms.Label
        Me.Label_B1 = New System.Windows.Forms.Label
        Me.Label_B2 = New System.Windows.Forms.Label
        Me.Label_B3 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label_DGM_A_SN = New System.Windows.Forms.Label
        Me.Label_WTM_ID = New System.Windows.Forms.Label
        Me.TextBox_WTM_Gamma_A = New System.Windows.Forms.TextBox
        Me.TextBox_WTM_ID_A = New System.Windows.Forms.TextBox
        Me.Label_WTM_Gamma = New System.Windows.Forms.Label
        Me.Label_DGM_SN = New System.Windows.Forms.Label
        Me.Label_Meter_A = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label_Calculate = New System.Windows.Forms.Label
        Me.Label_Calibration_TV = New System.Windows.Forms.Label
        Me.Label_MFS_Error = New System.Windows.Forms.Label
        Me.Label_MFS_Error_3_ = New System.Windows.Forms.Label
        Me.Label_MFS_Error_2_ = New System.Windows.Forms.Label
        Me.Label_MFS_Error_1_ = New System.Windows.Forms.Label
        Me.Label_MFS_Error_3 = New System.Windows.Forms.Label
        Me.Label_MFS_Error_2 = New System.Windows.Forms.Label
        Me.Label_MFS_Error_1 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label_Std_WTM_Flow_Rate = New System.Windows.Forms.Label
        Me.Label_Std_WTM_Flow_Rate_3_ = New System.Windows.Forms.Label
        Me.Label_Std_WTM_Flow_Rate_2_ = New System.Windows.Forms.Label
        Me.Label_Std_WTM_Flow_Rate_1_ = New System.Windows.Forms.Label
        Me.Label_Std_WTM_Flow_Rate_3 = New System.Windows.Forms.Label
        Me.Label_Std_WTM_Flow_Rate_2 = New System.Windows.Forms.Label
        Me.Label_Std_WTM_Flow_Rate_1 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Button_Print_Screen = New System.Windows.Forms.Button
        Me.Label_Calibrated_By = New System.Windows.Forms.Label
        Me.Label_Cal_Date = New System.Windows.Forms.Label
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.Panel_Label_Status_Back = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Button_Avg = New System.Windows.Forms.Button
        Me.Label_Encdr_B = New System.Windows.Forms.Label
        Me.Label_Index_B = New System.Windows.Forms.Label
        Me.Label_Encdr_A = New System.Windows.Forms.Label
        Me.Label_Index_A = New System.Windows.Forms.Label
        Me.Label_Index_Gamma = New System.Windows.Forms.Label
        Me.Label_Encoder_Gamma = New System.Windows.Forms.Label
        Me.Panel_Save = New System.Windows.Forms.Panel
        Me.Panel_Name = New System.Windows.Forms.Panel
        Me.CheckBox_Totalizer = New System.Windows.Forms.CheckBox
        Me.Label_Version = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label_CheckBox_Totalizer = New System.Windows.Forms.Label
        Me.Label_CheckBox_Totalizer2 = New System.Windows.Forms.Label
        Me.Label_CheckBox_Time_Mode = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TextBox_Gd_DGM_Index_Multiplier = New System.Windows.Forms.Label
        Panel2.SuspendLayout()
        Panel5.SuspendLayout()
        Panel1.SuspendLayout()
        Panel3.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel_Save.SuspendLayout()
        Me.Panel_Name.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label_Time
        '
        Me.Label_Time.BackColor = System.Drawing.Color.Gainsboro
        Me.Label_Time.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Time.Location = New System.Drawing.Point(126, 211)
        Me.Label_Time.Name = "Label_Time"
        Me.Label_Time.Size = New System.Drawing.Size(88, 22)
        Me.Label_Time.TabIndex = 0
        Me.Label_Time.Text = "Time:"
        Me.Label_Time.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_DGM_Volume
        '
        Me.Label_DGM_Volume.BackColor = System.Drawing.Color.Gainsboro
        Me.Label_DGM_Volume.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_Volume.Location = New System.Drawing.Point(126, 257)
        Me.Label_DGM_Volume.Name = "Label_DGM_Volume"
        Me.Label_DGM_Volume.Size = New System.Drawing.Size(90, 22)
        Me.Label_DGM_Volume.TabIndex = 2
        Me.Label_DGM_Volume.Text = "DGM or Totalizer:"
        Me.Label_DGM_Volume.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Encoder_Volume
        '
        Me.Label_Encoder_Volume.BackColor = System.Drawing.Color.Gainsboro
        Me.Label_Encoder_Volume.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Encoder_Volume.Location = New System.Drawing.Point(126, 280)
        Me.Label_Encoder_Volume.Name = "Label_Encoder_Volume"
        Me.Label_Encoder_Volume.Size = New System.Drawing.Size(88, 22)
        Me.Label_Encoder_Volume.TabIndex = 3
        Me.Label_Encoder_Volume.Text = "Encoder Volume:"
        Me.Label_Encoder_Volume.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_WTM_Temp
        '
        Me.Label_WTM_Temp.BackColor = System.Drawing.Color.Gainsboro
        Me.Label_WTM_Temp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_WTM_Temp.Location = New System.Drawing.Point(126, 326)
        Me.Label_WTM_Temp.Name = "Label_WTM_Temp"
        Me.Label_WTM_Temp.Size = New System.Drawing.Size(88, 22)
        Me.Label_WTM_Temp.TabIndex = 5
        Me.Label_WTM_Temp.Text = "WTM Temp.(°F):"
        Me.Label_WTM_Temp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_MassFlow
        '
        Me.Label_MassFlow.BackColor = System.Drawing.Color.Gainsboro
        Me.Label_MassFlow.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_MassFlow.Location = New System.Drawing.Point(127, 406)
        Me.Label_MassFlow.Name = "Label_MassFlow"
        Me.Label_MassFlow.Size = New System.Drawing.Size(130, 22)
        Me.Label_MassFlow.TabIndex = 6
        Me.Label_MassFlow.Text = "MassFlow (avg. Lpm):"
        Me.Label_MassFlow.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_DGM_Enc_Gamma
        '
        Me.Label_DGM_Enc_Gamma.BackColor = System.Drawing.Color.Gainsboro
        Me.Label_DGM_Enc_Gamma.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_Enc_Gamma.Location = New System.Drawing.Point(127, 567)
        Me.Label_DGM_Enc_Gamma.Name = "Label_DGM_Enc_Gamma"
        Me.Label_DGM_Enc_Gamma.Size = New System.Drawing.Size(130, 22)
        Me.Label_DGM_Enc_Gamma.TabIndex = 13
        Me.Label_DGM_Enc_Gamma.Text = "DGM Encdr Gamma:"
        Me.Label_DGM_Enc_Gamma.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_DGM_Index_Gamma
        '
        Me.Label_DGM_Index_Gamma.BackColor = System.Drawing.Color.Gainsboro
        Me.Label_DGM_Index_Gamma.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_Index_Gamma.Location = New System.Drawing.Point(127, 544)
        Me.Label_DGM_Index_Gamma.Name = "Label_DGM_Index_Gamma"
        Me.Label_DGM_Index_Gamma.Size = New System.Drawing.Size(130, 22)
        Me.Label_DGM_Index_Gamma.TabIndex = 11
        Me.Label_DGM_Index_Gamma.Text = "DGM Index Gamma:"
        Me.Label_DGM_Index_Gamma.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_WTM_Std_Vol
        '
        Me.Label_WTM_Std_Vol.BackColor = System.Drawing.Color.Gainsboro
        Me.Label_WTM_Std_Vol.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_WTM_Std_Vol.Location = New System.Drawing.Point(127, 521)
        Me.Label_WTM_Std_Vol.Name = "Label_WTM_Std_Vol"
        Me.Label_WTM_Std_Vol.Size = New System.Drawing.Size(130, 22)
        Me.Label_WTM_Std_Vol.TabIndex = 10
        Me.Label_WTM_Std_Vol.Text = "WTM Std Vol.:"
        Me.Label_WTM_Std_Vol.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Encoder_Std_Vol
        '
        Me.Label_Encoder_Std_Vol.BackColor = System.Drawing.Color.Gainsboro
        Me.Label_Encoder_Std_Vol.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Encoder_Std_Vol.Location = New System.Drawing.Point(127, 498)
        Me.Label_Encoder_Std_Vol.Name = "Label_Encoder_Std_Vol"
        Me.Label_Encoder_Std_Vol.Size = New System.Drawing.Size(130, 22)
        Me.Label_Encoder_Std_Vol.TabIndex = 9
        Me.Label_Encoder_Std_Vol.Text = "Encoder Std Vol.:"
        Me.Label_Encoder_Std_Vol.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_DGM_Std_Vol
        '
        Me.Label_DGM_Std_Vol.BackColor = System.Drawing.Color.Gainsboro
        Me.Label_DGM_Std_Vol.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_Std_Vol.Location = New System.Drawing.Point(127, 475)
        Me.Label_DGM_Std_Vol.Name = "Label_DGM_Std_Vol"
        Me.Label_DGM_Std_Vol.Size = New System.Drawing.Size(130, 22)
        Me.Label_DGM_Std_Vol.TabIndex = 8
        Me.Label_DGM_Std_Vol.Text = "DGM Std Vol.:"
        Me.Label_DGM_Std_Vol.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Elaped_Time
        '
        Me.Label_Elaped_Time.BackColor = System.Drawing.Color.Gainsboro
        Me.Label_Elaped_Time.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Elaped_Time.Location = New System.Drawing.Point(127, 452)
        Me.Label_Elaped_Time.Name = "Label_Elaped_Time"
        Me.Label_Elaped_Time.Size = New System.Drawing.Size(130, 22)
        Me.Label_Elaped_Time.TabIndex = 7
        Me.Label_Elaped_Time.Text = "Elapsed Time:"
        Me.Label_Elaped_Time.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Time_Start_1
        '
        Me.Label_Time_Start_1.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_Time_Start_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Time_Start_1.ForeColor = System.Drawing.Color.Purple
        Me.Label_Time_Start_1.Location = New System.Drawing.Point(217, 211)
        Me.Label_Time_Start_1.Name = "Label_Time_Start_1"
        Me.Label_Time_Start_1.Size = New System.Drawing.Size(60, 22)
        Me.Label_Time_Start_1.TabIndex = 16
        Me.Label_Time_Start_1.Text = "."
        Me.Label_Time_Start_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(217, 188)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(60, 22)
        Me.Label18.TabIndex = 17
        Me.Label18.Text = "Start"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_End_1
        '
        Me.Label_End_1.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_End_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_End_1.Location = New System.Drawing.Point(279, 188)
        Me.Label_End_1.Name = "Label_End_1"
        Me.Label_End_1.Size = New System.Drawing.Size(60, 22)
        Me.Label_End_1.TabIndex = 18
        Me.Label_End_1.Text = "End"
        Me.Label_End_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Time_End_1
        '
        Me.Label_Time_End_1.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_Time_End_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Time_End_1.ForeColor = System.Drawing.Color.Purple
        Me.Label_Time_End_1.Location = New System.Drawing.Point(279, 211)
        Me.Label_Time_End_1.Name = "Label_Time_End_1"
        Me.Label_Time_End_1.Size = New System.Drawing.Size(60, 22)
        Me.Label_Time_End_1.TabIndex = 19
        Me.Label_Time_End_1.Text = "."
        Me.Label_Time_End_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_DGM_Temp_End_1
        '
        Me.Label_DGM_Temp_End_1.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_DGM_Temp_End_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_Temp_End_1.ForeColor = System.Drawing.Color.Purple
        Me.Label_DGM_Temp_End_1.Location = New System.Drawing.Point(279, 234)
        Me.Label_DGM_Temp_End_1.Name = "Label_DGM_Temp_End_1"
        Me.Label_DGM_Temp_End_1.Size = New System.Drawing.Size(60, 22)
        Me.Label_DGM_Temp_End_1.TabIndex = 22
        Me.Label_DGM_Temp_End_1.Text = "."
        Me.Label_DGM_Temp_End_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_DGM_Temp_Start_1
        '
        Me.Label_DGM_Temp_Start_1.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_DGM_Temp_Start_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_Temp_Start_1.ForeColor = System.Drawing.Color.Purple
        Me.Label_DGM_Temp_Start_1.Location = New System.Drawing.Point(217, 234)
        Me.Label_DGM_Temp_Start_1.Name = "Label_DGM_Temp_Start_1"
        Me.Label_DGM_Temp_Start_1.Size = New System.Drawing.Size(60, 22)
        Me.Label_DGM_Temp_Start_1.TabIndex = 21
        Me.Label_DGM_Temp_Start_1.Text = "."
        Me.Label_DGM_Temp_Start_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Encoder_Vol_End_1
        '
        Me.Label_Encoder_Vol_End_1.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_Encoder_Vol_End_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Encoder_Vol_End_1.ForeColor = System.Drawing.Color.Purple
        Me.Label_Encoder_Vol_End_1.Location = New System.Drawing.Point(279, 280)
        Me.Label_Encoder_Vol_End_1.Name = "Label_Encoder_Vol_End_1"
        Me.Label_Encoder_Vol_End_1.Size = New System.Drawing.Size(60, 22)
        Me.Label_Encoder_Vol_End_1.TabIndex = 26
        Me.Label_Encoder_Vol_End_1.Text = "."
        Me.Label_Encoder_Vol_End_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Encoder_Vol_Start_1
        '
        Me.Label_Encoder_Vol_Start_1.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_Encoder_Vol_Start_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Encoder_Vol_Start_1.ForeColor = System.Drawing.Color.Purple
        Me.Label_Encoder_Vol_Start_1.Location = New System.Drawing.Point(217, 280)
        Me.Label_Encoder_Vol_Start_1.Name = "Label_Encoder_Vol_Start_1"
        Me.Label_Encoder_Vol_Start_1.Size = New System.Drawing.Size(60, 22)
        Me.Label_Encoder_Vol_Start_1.TabIndex = 25
        Me.Label_Encoder_Vol_Start_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Mass_Flow_Avg_1
        '
        Me.Label_Mass_Flow_Avg_1.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_Mass_Flow_Avg_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Mass_Flow_Avg_1.ForeColor = System.Drawing.Color.Purple
        Me.Label_Mass_Flow_Avg_1.Location = New System.Drawing.Point(260, 406)
        Me.Label_Mass_Flow_Avg_1.Name = "Label_Mass_Flow_Avg_1"
        Me.Label_Mass_Flow_Avg_1.Size = New System.Drawing.Size(80, 22)
        Me.Label_Mass_Flow_Avg_1.TabIndex = 30
        Me.Label_Mass_Flow_Avg_1.Text = "."
        Me.Label_Mass_Flow_Avg_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Encoder_Gamma_1
        '
        Me.Label_Encoder_Gamma_1.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_Encoder_Gamma_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Encoder_Gamma_1.ForeColor = System.Drawing.Color.Purple
        Me.Label_Encoder_Gamma_1.Location = New System.Drawing.Point(260, 567)
        Me.Label_Encoder_Gamma_1.Name = "Label_Encoder_Gamma_1"
        Me.Label_Encoder_Gamma_1.Size = New System.Drawing.Size(80, 22)
        Me.Label_Encoder_Gamma_1.TabIndex = 44
        Me.Label_Encoder_Gamma_1.Text = "."
        Me.Label_Encoder_Gamma_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_WTM_Std_Vol_1
        '
        Me.Label_WTM_Std_Vol_1.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_WTM_Std_Vol_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_WTM_Std_Vol_1.ForeColor = System.Drawing.Color.Purple
        Me.Label_WTM_Std_Vol_1.Location = New System.Drawing.Point(260, 521)
        Me.Label_WTM_Std_Vol_1.Name = "Label_WTM_Std_Vol_1"
        Me.Label_WTM_Std_Vol_1.Size = New System.Drawing.Size(80, 22)
        Me.Label_WTM_Std_Vol_1.TabIndex = 39
        Me.Label_WTM_Std_Vol_1.Text = "."
        Me.Label_WTM_Std_Vol_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Encoder_Std_Vol_1
        '
        Me.Label_Encoder_Std_Vol_1.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_Encoder_Std_Vol_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Encoder_Std_Vol_1.ForeColor = System.Drawing.Color.Purple
        Me.Label_Encoder_Std_Vol_1.Location = New System.Drawing.Point(260, 498)
        Me.Label_Encoder_Std_Vol_1.Name = "Label_Encoder_Std_Vol_1"
        Me.Label_Encoder_Std_Vol_1.Size = New System.Drawing.Size(80, 22)
        Me.Label_Encoder_Std_Vol_1.TabIndex = 37
        Me.Label_Encoder_Std_Vol_1.Text = "."
        Me.Label_Encoder_Std_Vol_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_DGM_Std_Vol_1
        '
        Me.Label_DGM_Std_Vol_1.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_DGM_Std_Vol_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_Std_Vol_1.ForeColor = System.Drawing.Color.Purple
        Me.Label_DGM_Std_Vol_1.Location = New System.Drawing.Point(260, 475)
        Me.Label_DGM_Std_Vol_1.Name = "Label_DGM_Std_Vol_1"
        Me.Label_DGM_Std_Vol_1.Size = New System.Drawing.Size(80, 22)
        Me.Label_DGM_Std_Vol_1.TabIndex = 35
        Me.Label_DGM_Std_Vol_1.Text = "."
        Me.Label_DGM_Std_Vol_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_DGM_Gamma_1
        '
        Me.Label_DGM_Gamma_1.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_DGM_Gamma_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_Gamma_1.ForeColor = System.Drawing.Color.Purple
        Me.Label_DGM_Gamma_1.Location = New System.Drawing.Point(260, 544)
        Me.Label_DGM_Gamma_1.Name = "Label_DGM_Gamma_1"
        Me.Label_DGM_Gamma_1.Size = New System.Drawing.Size(80, 22)
        Me.Label_DGM_Gamma_1.TabIndex = 34
        Me.Label_DGM_Gamma_1.Text = "."
        Me.Label_DGM_Gamma_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Elapsed_1
        '
        Me.Label_Elapsed_1.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_Elapsed_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Elapsed_1.ForeColor = System.Drawing.Color.Purple
        Me.Label_Elapsed_1.Location = New System.Drawing.Point(260, 452)
        Me.Label_Elapsed_1.Name = "Label_Elapsed_1"
        Me.Label_Elapsed_1.Size = New System.Drawing.Size(80, 22)
        Me.Label_Elapsed_1.TabIndex = 32
        Me.Label_Elapsed_1.Text = "."
        Me.Label_Elapsed_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_DGM_Vol_Start_1
        '
        Me.TextBox_DGM_Vol_Start_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox_DGM_Vol_Start_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DGM_Vol_Start_1.ForeColor = System.Drawing.Color.Purple
        Me.TextBox_DGM_Vol_Start_1.Location = New System.Drawing.Point(217, 258)
        Me.TextBox_DGM_Vol_Start_1.Name = "TextBox_DGM_Vol_Start_1"
        Me.TextBox_DGM_Vol_Start_1.Size = New System.Drawing.Size(60, 20)
        Me.TextBox_DGM_Vol_Start_1.TabIndex = 14
        Me.TextBox_DGM_Vol_Start_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DGM_Vol_End_1
        '
        Me.TextBox_DGM_Vol_End_1.BackColor = System.Drawing.Color.LavenderBlush
        Me.TextBox_DGM_Vol_End_1.Enabled = False
        Me.TextBox_DGM_Vol_End_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DGM_Vol_End_1.ForeColor = System.Drawing.Color.Purple
        Me.TextBox_DGM_Vol_End_1.Location = New System.Drawing.Point(279, 258)
        Me.TextBox_DGM_Vol_End_1.Name = "TextBox_DGM_Vol_End_1"
        Me.TextBox_DGM_Vol_End_1.Size = New System.Drawing.Size(60, 20)
        Me.TextBox_DGM_Vol_End_1.TabIndex = 20
        Me.TextBox_DGM_Vol_End_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_WTM_Temp_End_1
        '
        Me.TextBox_WTM_Temp_End_1.BackColor = System.Drawing.Color.LavenderBlush
        Me.TextBox_WTM_Temp_End_1.Enabled = False
        Me.TextBox_WTM_Temp_End_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_WTM_Temp_End_1.ForeColor = System.Drawing.Color.Purple
        Me.TextBox_WTM_Temp_End_1.Location = New System.Drawing.Point(279, 326)
        Me.TextBox_WTM_Temp_End_1.Name = "TextBox_WTM_Temp_End_1"
        Me.TextBox_WTM_Temp_End_1.Size = New System.Drawing.Size(60, 20)
        Me.TextBox_WTM_Temp_End_1.TabIndex = 24
        Me.TextBox_WTM_Temp_End_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_WTM_Temp_Start_1
        '
        Me.TextBox_WTM_Temp_Start_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox_WTM_Temp_Start_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_WTM_Temp_Start_1.ForeColor = System.Drawing.Color.Purple
        Me.TextBox_WTM_Temp_Start_1.Location = New System.Drawing.Point(216, 326)
        Me.TextBox_WTM_Temp_Start_1.Name = "TextBox_WTM_Temp_Start_1"
        Me.TextBox_WTM_Temp_Start_1.Size = New System.Drawing.Size(60, 20)
        Me.TextBox_WTM_Temp_Start_1.TabIndex = 18
        Me.TextBox_WTM_Temp_Start_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_WTM_Vol_End_1
        '
        Me.TextBox_WTM_Vol_End_1.BackColor = System.Drawing.Color.LavenderBlush
        Me.TextBox_WTM_Vol_End_1.Enabled = False
        Me.TextBox_WTM_Vol_End_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_WTM_Vol_End_1.ForeColor = System.Drawing.Color.Purple
        Me.TextBox_WTM_Vol_End_1.Location = New System.Drawing.Point(280, 304)
        Me.TextBox_WTM_Vol_End_1.Name = "TextBox_WTM_Vol_End_1"
        Me.TextBox_WTM_Vol_End_1.Size = New System.Drawing.Size(60, 20)
        Me.TextBox_WTM_Vol_End_1.TabIndex = 22
        Me.TextBox_WTM_Vol_End_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_WTM_Vol_Start_1
        '
        Me.TextBox_WTM_Vol_Start_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox_WTM_Vol_Start_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_WTM_Vol_Start_1.ForeColor = System.Drawing.Color.Purple
        Me.TextBox_WTM_Vol_Start_1.Location = New System.Drawing.Point(217, 304)
        Me.TextBox_WTM_Vol_Start_1.Name = "TextBox_WTM_Vol_Start_1"
        Me.TextBox_WTM_Vol_Start_1.Size = New System.Drawing.Size(60, 20)
        Me.TextBox_WTM_Vol_Start_1.TabIndex = 16
        Me.TextBox_WTM_Vol_Start_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_WTM_Vol_Start_2
        '
        Me.TextBox_WTM_Vol_Start_2.BackColor = System.Drawing.Color.LavenderBlush
        Me.TextBox_WTM_Vol_Start_2.Enabled = False
        Me.TextBox_WTM_Vol_Start_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_WTM_Vol_Start_2.ForeColor = System.Drawing.Color.Purple
        Me.TextBox_WTM_Vol_Start_2.Location = New System.Drawing.Point(478, 304)
        Me.TextBox_WTM_Vol_Start_2.Name = "TextBox_WTM_Vol_Start_2"
        Me.TextBox_WTM_Vol_Start_2.Size = New System.Drawing.Size(60, 20)
        Me.TextBox_WTM_Vol_Start_2.TabIndex = 61
        Me.TextBox_WTM_Vol_Start_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_WTM_Temp_End_2
        '
        Me.TextBox_WTM_Temp_End_2.BackColor = System.Drawing.Color.LavenderBlush
        Me.TextBox_WTM_Temp_End_2.Enabled = False
        Me.TextBox_WTM_Temp_End_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_WTM_Temp_End_2.ForeColor = System.Drawing.Color.Purple
        Me.TextBox_WTM_Temp_End_2.Location = New System.Drawing.Point(540, 326)
        Me.TextBox_WTM_Temp_End_2.Name = "TextBox_WTM_Temp_End_2"
        Me.TextBox_WTM_Temp_End_2.Size = New System.Drawing.Size(60, 20)
        Me.TextBox_WTM_Temp_End_2.TabIndex = 72
        Me.TextBox_WTM_Temp_End_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_WTM_Temp_Start_2
        '
        Me.TextBox_WTM_Temp_Start_2.BackColor = System.Drawing.Color.LavenderBlush
        Me.TextBox_WTM_Temp_Start_2.Enabled = False
        Me.TextBox_WTM_Temp_Start_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_WTM_Temp_Start_2.ForeColor = System.Drawing.Color.Purple
        Me.TextBox_WTM_Temp_Start_2.Location = New System.Drawing.Point(478, 326)
        Me.TextBox_WTM_Temp_Start_2.Name = "TextBox_WTM_Temp_Start_2"
        Me.TextBox_WTM_Temp_Start_2.Size = New System.Drawing.Size(60, 20)
        Me.TextBox_WTM_Temp_Start_2.TabIndex = 62
        Me.TextBox_WTM_Temp_Start_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DGM_Vol_End_2
        '
        Me.TextBox_DGM_Vol_End_2.BackColor = System.Drawing.Color.LavenderBlush
        Me.TextBox_DGM_Vol_End_2.Enabled = False
        Me.TextBox_DGM_Vol_End_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DGM_Vol_End_2.ForeColor = System.Drawing.Color.Purple
        Me.TextBox_DGM_Vol_End_2.Location = New System.Drawing.Point(540, 258)
        Me.TextBox_DGM_Vol_End_2.Name = "TextBox_DGM_Vol_End_2"
        Me.TextBox_DGM_Vol_End_2.Size = New System.Drawing.Size(60, 20)
        Me.TextBox_DGM_Vol_End_2.TabIndex = 70
        Me.TextBox_DGM_Vol_End_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DGM_Vol_Start_2
        '
        Me.TextBox_DGM_Vol_Start_2.BackColor = System.Drawing.Color.LavenderBlush
        Me.TextBox_DGM_Vol_Start_2.Enabled = False
        Me.TextBox_DGM_Vol_Start_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DGM_Vol_Start_2.ForeColor = System.Drawing.Color.Purple
        Me.TextBox_DGM_Vol_Start_2.Location = New System.Drawing.Point(478, 258)
        Me.TextBox_DGM_Vol_Start_2.Name = "TextBox_DGM_Vol_Start_2"
        Me.TextBox_DGM_Vol_Start_2.Size = New System.Drawing.Size(60, 20)
        Me.TextBox_DGM_Vol_Start_2.TabIndex = 60
        Me.TextBox_DGM_Vol_Start_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Encoder_Gamma_2
        '
        Me.Label_Encoder_Gamma_2.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_Encoder_Gamma_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Encoder_Gamma_2.ForeColor = System.Drawing.Color.Purple
        Me.Label_Encoder_Gamma_2.Location = New System.Drawing.Point(518, 567)
        Me.Label_Encoder_Gamma_2.Name = "Label_Encoder_Gamma_2"
        Me.Label_Encoder_Gamma_2.Size = New System.Drawing.Size(80, 22)
        Me.Label_Encoder_Gamma_2.TabIndex = 73
        Me.Label_Encoder_Gamma_2.Text = "."
        Me.Label_Encoder_Gamma_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_WTM_Std_Vol_2
        '
        Me.Label_WTM_Std_Vol_2.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_WTM_Std_Vol_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_WTM_Std_Vol_2.ForeColor = System.Drawing.Color.Purple
        Me.Label_WTM_Std_Vol_2.Location = New System.Drawing.Point(518, 521)
        Me.Label_WTM_Std_Vol_2.Name = "Label_WTM_Std_Vol_2"
        Me.Label_WTM_Std_Vol_2.Size = New System.Drawing.Size(80, 22)
        Me.Label_WTM_Std_Vol_2.TabIndex = 71
        Me.Label_WTM_Std_Vol_2.Text = "."
        Me.Label_WTM_Std_Vol_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Encoder_Std_Vol_2
        '
        Me.Label_Encoder_Std_Vol_2.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_Encoder_Std_Vol_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Encoder_Std_Vol_2.ForeColor = System.Drawing.Color.Purple
        Me.Label_Encoder_Std_Vol_2.Location = New System.Drawing.Point(518, 498)
        Me.Label_Encoder_Std_Vol_2.Name = "Label_Encoder_Std_Vol_2"
        Me.Label_Encoder_Std_Vol_2.Size = New System.Drawing.Size(80, 22)
        Me.Label_Encoder_Std_Vol_2.TabIndex = 70
        Me.Label_Encoder_Std_Vol_2.Text = "."
        Me.Label_Encoder_Std_Vol_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_DGM_Std_Vol_2
        '
        Me.Label_DGM_Std_Vol_2.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_DGM_Std_Vol_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_Std_Vol_2.ForeColor = System.Drawing.Color.Purple
        Me.Label_DGM_Std_Vol_2.Location = New System.Drawing.Point(518, 475)
        Me.Label_DGM_Std_Vol_2.Name = "Label_DGM_Std_Vol_2"
        Me.Label_DGM_Std_Vol_2.Size = New System.Drawing.Size(80, 22)
        Me.Label_DGM_Std_Vol_2.TabIndex = 69
        Me.Label_DGM_Std_Vol_2.Text = "."
        Me.Label_DGM_Std_Vol_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_DGM_Gamma_2
        '
        Me.Label_DGM_Gamma_2.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_DGM_Gamma_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_Gamma_2.ForeColor = System.Drawing.Color.Purple
        Me.Label_DGM_Gamma_2.Location = New System.Drawing.Point(518, 544)
        Me.Label_DGM_Gamma_2.Name = "Label_DGM_Gamma_2"
        Me.Label_DGM_Gamma_2.Size = New System.Drawing.Size(80, 22)
        Me.Label_DGM_Gamma_2.TabIndex = 68
        Me.Label_DGM_Gamma_2.Text = "."
        Me.Label_DGM_Gamma_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Elapsed_2
        '
        Me.Label_Elapsed_2.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_Elapsed_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Elapsed_2.ForeColor = System.Drawing.Color.Purple
        Me.Label_Elapsed_2.Location = New System.Drawing.Point(518, 452)
        Me.Label_Elapsed_2.Name = "Label_Elapsed_2"
        Me.Label_Elapsed_2.Size = New System.Drawing.Size(80, 22)
        Me.Label_Elapsed_2.TabIndex = 67
        Me.Label_Elapsed_2.Text = "."
        Me.Label_Elapsed_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Encoder_Vol_End_2
        '
        Me.Label_Encoder_Vol_End_2.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_Encoder_Vol_End_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Encoder_Vol_End_2.ForeColor = System.Drawing.Color.Purple
        Me.Label_Encoder_Vol_End_2.Location = New System.Drawing.Point(540, 280)
        Me.Label_Encoder_Vol_End_2.Name = "Label_Encoder_Vol_End_2"
        Me.Label_Encoder_Vol_End_2.Size = New System.Drawing.Size(60, 22)
        Me.Label_Encoder_Vol_End_2.TabIndex = 64
        Me.Label_Encoder_Vol_End_2.Text = "."
        Me.Label_Encoder_Vol_End_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Encoder_Vol_Start_2
        '
        Me.Label_Encoder_Vol_Start_2.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_Encoder_Vol_Start_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Encoder_Vol_Start_2.ForeColor = System.Drawing.Color.Purple
        Me.Label_Encoder_Vol_Start_2.Location = New System.Drawing.Point(478, 280)
        Me.Label_Encoder_Vol_Start_2.Name = "Label_Encoder_Vol_Start_2"
        Me.Label_Encoder_Vol_Start_2.Size = New System.Drawing.Size(60, 22)
        Me.Label_Encoder_Vol_Start_2.TabIndex = 63
        Me.Label_Encoder_Vol_Start_2.Text = "."
        Me.Label_Encoder_Vol_Start_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_DGM_Temp_End_2
        '
        Me.Label_DGM_Temp_End_2.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_DGM_Temp_End_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_Temp_End_2.ForeColor = System.Drawing.Color.Purple
        Me.Label_DGM_Temp_End_2.Location = New System.Drawing.Point(540, 234)
        Me.Label_DGM_Temp_End_2.Name = "Label_DGM_Temp_End_2"
        Me.Label_DGM_Temp_End_2.Size = New System.Drawing.Size(60, 22)
        Me.Label_DGM_Temp_End_2.TabIndex = 62
        Me.Label_DGM_Temp_End_2.Text = "."
        Me.Label_DGM_Temp_End_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_DGM_Temp_Start_2
        '
        Me.Label_DGM_Temp_Start_2.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_DGM_Temp_Start_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_Temp_Start_2.ForeColor = System.Drawing.Color.Purple
        Me.Label_DGM_Temp_Start_2.Location = New System.Drawing.Point(478, 234)
        Me.Label_DGM_Temp_Start_2.Name = "Label_DGM_Temp_Start_2"
        Me.Label_DGM_Temp_Start_2.Size = New System.Drawing.Size(60, 22)
        Me.Label_DGM_Temp_Start_2.TabIndex = 61
        Me.Label_DGM_Temp_Start_2.Text = "."
        Me.Label_DGM_Temp_Start_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Time_End_2
        '
        Me.Label_Time_End_2.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_Time_End_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Time_End_2.ForeColor = System.Drawing.Color.Purple
        Me.Label_Time_End_2.Location = New System.Drawing.Point(540, 211)
        Me.Label_Time_End_2.Name = "Label_Time_End_2"
        Me.Label_Time_End_2.Size = New System.Drawing.Size(60, 22)
        Me.Label_Time_End_2.TabIndex = 60
        Me.Label_Time_End_2.Text = "."
        Me.Label_Time_End_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_End_2
        '
        Me.Label_End_2.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_End_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_End_2.Location = New System.Drawing.Point(540, 188)
        Me.Label_End_2.Name = "Label_End_2"
        Me.Label_End_2.Size = New System.Drawing.Size(60, 22)
        Me.Label_End_2.TabIndex = 59
        Me.Label_End_2.Text = "End"
        Me.Label_End_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Time_Start_2
        '
        Me.Label_Time_Start_2.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_Time_Start_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
