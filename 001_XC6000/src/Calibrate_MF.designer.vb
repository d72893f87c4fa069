Partial Class Calibrate_MF
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.TextBox_Mass_A_sccm_10 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_B_sccm_10 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_B_ADC_10 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_A_ADC_10 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_A_sccm_9 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_B_sccm_9 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_B_ADC_9 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_A_ADC_9 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_A_sccm_8 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_B_sccm_8 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_B_ADC_8 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_A_ADC_8 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_A_sccm_7 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_B_sccm_7 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_B_ADC_7 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_A_ADC_7 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_A_sccm_6 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_B_sccm_6 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_B_ADC_6 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_A_ADC_6 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_A_sccm_4 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_B_sccm_4 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_B_ADC_4 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_A_ADC_4 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_A_sccm_0 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_A_sccm_3 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_B_sccm_3 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_B_sccm_0 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_B_ADC_0 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_B_ADC_3 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_A_ADC_0 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_A_ADC_3 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_A_sccm_2 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_B_sccm_2 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_B_ADC_2 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_A_ADC_2 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_B = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_A = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_A_sccm_5 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_A_sccm_1 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_B_sccm_1 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_B_sccm_5 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_B_ADC_5 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_B_ADC_1 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_A_ADC_5 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_A_ADC_1 = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Panel_Mass_Flow = New System.Windows.Forms.Panel
        Me.Button_Connect_RFD = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label_Target_11 = New System.Windows.Forms.Label
        Me.TextBox_Test_Vol_11 = New System.Windows.Forms.TextBox
        Me.TextBox_Allowed_Range_11 = New System.Windows.Forms.TextBox
        Me.Label_Target_10 = New System.Windows.Forms.Label
        Me.TextBox_Test_Vol_10 = New System.Windows.Forms.TextBox
        Me.TextBox_Allowed_Range_10 = New System.Windows.Forms.TextBox
        Me.Label_Target_9 = New System.Windows.Forms.Label
        Me.TextBox_Test_Vol_9 = New System.Windows.Forms.TextBox
        Me.TextBox_Allowed_Range_9 = New System.Windows.Forms.TextBox
        Me.Label_Target_8 = New System.Windows.Forms.Label
        Me.TextBox_Test_Vol_8 = New System.Windows.Forms.TextBox
        Me.TextBox_Allowed_Range_8 = New System.Windows.Forms.TextBox
        Me.Label_Target_7 = New System.Windows.Forms.Label
        Me.TextBox_Test_Vol_7 = New System.Windows.Forms.TextBox
        Me.TextBox_Allowed_Range_7 = New System.Windows.Forms.TextBox
        Me.Label_Target_1 = New System.Windows.Forms.Label
        Me.Label_Target_6 = New System.Windows.Forms.Label
        Me.Label_Target_5 = New System.Windows.Forms.Label
        Me.Label_Target_4 = New System.Windows.Forms.Label
        Me.Label_Target_3 = New System.Windows.Forms.Label
        Me.TextBox_Test_Vol_5 = New System.Windows.Forms.TextBox
        Me.TextBox_Allowed_Range_5 = New System.Windows.Forms.TextBox
        Me.TextBox_Test_Vol_1 = New System.Windows.Forms.TextBox
        Me.TextBox_Test_Vol_4 = New System.Windows.Forms.TextBox
        Me.TextBox_Allowed_Range_1 = New System.Windows.Forms.TextBox
        Me.TextBox_Allowed_Range_4 = New System.Windows.Forms.TextBox
        Me.TextBox_Test_Vol_3 = New System.Windows.Forms.TextBox
        Me.TextBox_Allowed_Range_3 = New System.Windows.Forms.TextBox
        Me.TextBox_Test_Vol_6 = New System.Windows.Forms.TextBox
        Me.TextBox_Test_Vol_2 = New System.Windows.Forms.TextBox
        Me.TextBox_Allowed_Range_6 = New System.Windows.Forms.TextBox
        Me.TextBox_Allowed_Range_2 = New System.Windows.Forms.TextBox
        Me.Label_Target_2 = New System.Windows.Forms.Label
        Me.TextBox_Gd_DGM_Index_Multiplier = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.TextBox_Gamma = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Panel_Flow = New System.Windows.Forms.Panel
        Me.Button_5per_Stack_Gas = New System.Windows.Forms.Button
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label_ADC_2 = New System.Windows.Forms.Label
        Me.Label_ADC_3 = New System.Windows.Forms.Label
        Me.Label_ADC_4 = New System.Windows.Forms.Label
        Me.Label_ADC_5 = New System.Windows.Forms.Label
        Me.Label_ADC_11 = New System.Windows.Forms.Label
        Me.Label_ADC_6 = New System.Windows.Forms.Label
        Me.Label_ADC_10 = New System.Windows.Forms.Label
        Me.Label_ADC_7 = New System.Windows.Forms.Label
        Me.Label_ADC_8 = New System.Windows.Forms.Label
        Me.Label_ADC_9 = New System.Windows.Forms.Label
        Me.Label_Time_2 = New System.Windows.Forms.Label
        Me.Label_Time_3 = New System.Windows.Forms.Label
        Me.Label_Time_4 = New System.Windows.Forms.Label
        Me.Label_Time_5 = New System.Windows.Forms.Label
        Me.Label_Time_6 = New System.Windows.Forms.Label
        Me.Label_Time_7 = New System.Windows.Forms.Label
        Me.Label_Time_8 = New System.Windows.Forms.Label
        Me.Label_Time_9 = New System.Windows.Forms.Label
        Me.Label_Time_11 = New System.Windows.Forms.Label
        Me.Label_Time_10 = New System.Windows.Forms.Label
        Me.Label_FR_11 = New System.Windows.Forms.Label
        Me.Label_FR_10 = New System.Windows.Forms.Label
        Me.Label_FR_9 = New System.Windows.Forms.Label
        Me.Label_FR_8 = New System.Windows.Forms.Label
        Me.Label_FR_7 = New System.Windows.Forms.Label
        Me.Label_FR_6 = New System.Windows.Forms.Label
        Me.Label_FR_5 = New System.Windows.Forms.Label
        Me.Label_FR_4 = New System.Windows.Forms.Label
        Me.Label_FR_3 = New System.Windows.Forms.Label
        Me.Label_FR_2 = New System.Windows.Forms.Label
        Me.Label_Vol_11 = New System.Windows.Forms.Label
        Me.Label_Vol_10 = New System.Windows.Forms.Label
        Me.Label_Vol_9 = New System.Windows.Forms.Label
        Me.Label_Vol_8 = New System.Windows.Forms.Label
        Me.Label_Vol_7 = New System.Windows.Forms.Label
        Me.Label_Vol_6 = New System.Windows.Forms.Label
        Me.Label_Vol_5 = New System.Windows.Forms.Label
        Me.Label_Vol_4 = New System.Windows.Forms.Label
        Me.Label_Vol_3 = New System.Windows.Forms.Label
        Me.Label_Vol_2 = New System.Windows.Forms.Label
        Me.Label_Compl_2 = New System.Windows.Forms.Label
        Me.Label_Compl_3 = New System.Windows.Forms.Label
        Me.Label_Compl_4 = New System.Windows.Forms.Label
        Me.Label_Compl_5 = New System.Windows.Forms.Label
        Me.Label_Compl_6 = New System.Windows.Forms.Label
        Me.Label_Compl_7 = New System.Windows.Forms.Label
        Me.Label_Compl_8 = New System.Windows.Forms.Label
        Me.Label_Compl_9 = New System.Windows.Forms.Label
        Me.Label_Compl_10 = New System.Windows.Forms.Label
        Me.Label_Compl_11 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Button_Clr_Checkboxes_B = New System.Windows.Forms.Button
        Me.Button_Clr_Checkboxes_A = New System.Windows.Forms.Button
        Me.CheckBox_13 = New System.Windows.Forms.CheckBox
        Me.TextBox_Target_ADC_9 = New System.Windows.Forms.TextBox
        Me.CheckBox_14 = New System.Windows.Forms.CheckBox
        Me.TextBox_Target_ADC_8 = New System.Windows.Forms.TextBox
        Me.CheckBox_22 = New System.Windows.Forms.CheckBox
        Me.TextBox_Target_ADC_10 = New System.Windows.Forms.TextBox
        Me.CheckBox_15 = New System.Windows.Forms.CheckBox
        Me.TextBox_Target_ADC_7 = New System.Windows.Forms.TextBox
        Me.CheckBox_21 = New System.Windows.Forms.CheckBox
        Me.TextBox_Target_ADC_11 = New System.Windows.Forms.TextBox
        Me.CheckBox_16 = New System.Windows.Forms.CheckBox
        Me.TextBox_Target_ADC_5 = New System.Windows.Forms.TextBox
        Me.CheckBox_20 = New System.Windows.Forms.CheckBox
        Me.Label_ADC_13 = New System.Windows.Forms.Label
        Me.CheckBox_17 = New System.Windows.Forms.CheckBox
        Me.Label_ADC_14 = New System.Windows.Forms.Label
        Me.TextBox_Target_ADC_4 = New System.Windows.Forms.TextBox
        Me.CheckBox_19 = New System.Windows.Forms.CheckBox
        Me.Label_ADC_15 = New System.Windows.Forms.Label
        Me.TextBox_Target_ADC_3 = New System.Windows.Forms.TextBox
        Me.CheckBox_18 = New System.Windows.Forms.CheckBox
        Me.Label_ADC_16 = New System.Windows.Forms.Label
        Me.TextBox_Target_ADC_6 = New System.Windows.Forms.TextBox
        Me.Label_Time_13 = New System.Windows.Forms.Label
        Me.Label_ADC_17 = New System.Windows.Forms.Label
        Me.TextBox_Target_ADC_2 = New System.Windows.Forms.TextBox
        Me.Label_Time_14 = New System.Windows.Forms.Label
        Me.CheckBox_2 = New System.Windows.Forms.CheckBox
        Me.Label_Time_15 = New System.Windows.Forms.Label
        Me.CheckBox_3 = New System.Windows.Forms.CheckBox
        Me.Label_ADC_18 = New System.Windows.Forms.Label
        Me.Label_Time_16 = New System.Windows.Forms.Label
        Me.CheckBox_11 = New System.Windows.Forms.CheckBox
        Me.Label_ADC_19 = New System.Windows.Forms.Label
        Me.Label_Time_17 = New System.Windows.Forms.Label
        Me.CheckBox_4 = New System.Windows.Forms.CheckBox
        Me.Label_Compl_22 = New System.Windows.Forms.Label
        Me.CheckBox_10 = New System.Windows.Forms.CheckBox
        Me.Label_ADC_20 = New System.Windows.Forms.Label
        Me.Label_Time_18 = New System.Windows.Forms.Label
        Me.CheckBox_5 = New System.Windows.Forms.CheckBox
        Me.Label_Compl_21 = New System.Windows.Forms.Label
        Me.Label_Time_19 = New System.Windows.Forms.Label
        Me.CheckBox_9 = New System.Windows.Forms.CheckBox
        Me.Label_ADC_21 = New System.Windows.Forms.Label
        Me.Label_Time_20 = New System.Windows.Forms.Label
        Me.CheckBox_6 = New System.Windows.Forms.CheckBox
        Me.Label_Compl_20 = New System.Windows.Forms.Label
        Me.Label_Time_22 = New System.Windows.Forms.Label
        Me.CheckBox_8 = New System.Windows.Forms.CheckBox
        Me.Label_ADC_22 = New System.Windows.Forms.Label
        Me.Label_Time_21 = New System.Windows.Forms.Label
        Me.CheckBox_7 = New System.Windows.Forms.CheckBox
        Me.Label_Compl_19 = New System.Windows.Forms.Label
        Me.Label_Compl_18 = New System.Windows.Forms.Label
        Me.Label_Compl_17 = New System.Windows.Forms.Label
        Me.Label_Compl_16 = New System.Windows.Forms.Label
        Me.Label_Compl_15 = New System.Windows.Forms.Label
        Me.Label_Compl_14 = New System.Windows.Forms.Label
        Me.Label_Compl_13 = New System.Windows.Forms.Label
        Me.Label_Vol_13 = New System.Windows.Forms.Label
        Me.Label_Vol_14 = New System.Windows.Forms.Label
        Me.Label_Vol_15 = New System.Windows.Forms.Label
        Me.Label_FR_22 = New System.Windows.Forms.Label
        Me.Label_Vol_16 = New System.Windows.Forms.Label
        Me.Label_FR_21 = New System.Windows.Forms.Label
        Me.Label_Vol_17 = New System.Windows.Forms.Label
        Me.Label_FR_20 = New System.Windows.Forms.Label
        Me.Label_FR_19 = New System.Windows.Forms.Label
        Me.Label_Vol_18 = New System.Windows.Forms.Label
        Me.Label_FR_18 = New System.Windows.Forms.Label
        Me.Label_Vol_19 = New System.Windows.Forms.Label
        Me.Label_Vol_20 = New System.Windows.Forms.Label
        Me.Label_FR_17 = New System.Windows.Forms.Label
        Me.Label_Vol_21 = New System.Windows.Forms.Label
        Me.Label_FR_16 = New System.Windows.Forms.Label
        Me.Label_Vol_22 = New System.Windows.Forms.Label
        Me.Label_FR_15 = New System.Windows.Forms.Label
        Me.Label_FR_13 = New System.Windows.Forms.Label
        Me.Label_FR_14 = New System.Windows.Forms.Label
        Me.Label_ADC_1 = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.Label121 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.CheckBox_12 = New System.Windows.Forms.CheckBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label_Time_1 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.TextBox_Target_ADC_1 = New System.Windows.Forms.TextBox
        Me.CheckBox_1 = New System.Windows.Forms.CheckBox
        Me.Label_ADC_12 = New System.Windows.Forms.Label
        Me.Label_Est_Total = New System.Windows.Forms.Label
        Me.Label_Time_12 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label_Compl_12 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label_FR_1 = New System.Windows.Forms.Label
        Me.Label_Vol_12 = New System.Windows.Forms.Label
        Me.Label_FR_12 = New System.Windows.Forms.Label
        Me.Label_Vol_1 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Panel_HL = New System.Windows.Forms.Panel
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label_Compl_1 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label_Progress = New System.Windows.Forms.Label
        Me.Button_ReCal_Flow = New System.Windows.Forms.Button
        Me.Button_Start = New System.Windows.Forms.Button
        Me.Button_Rst_DGM = New System.Windows.Forms.Button
        Me.Button_End = New System.Windows.Forms.Button
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label_Pump_B = New System.Windows.Forms.Label
        Me.Label_Pump_A = New System.Windows.Forms.Label
        Me.Button_Por_B_Down = New System.Windows.Forms.Button
        Me.Button_Por_A_Down = New System.Windows.Forms.Button
        Me.Label_Por_B = New System.Windows.Forms.Label
        Me.Label_Por_A = New System.Windows.Forms.Label
        Me.TrackBar_Por_A = New System.Windows.Forms.TrackBar
        Me.TrackBar_Por_B = New System.Windows.Forms.TrackBar
        Me.Button_Por_B_Up = New System.Windows.Forms.Button
        Me.Button_Por_A_Up = New System.Windows.Forms.Button
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Panel_Vales = New System.Windows.Forms.Panel
        Me.Label_Por_Cor_Fine = New System.Windows.Forms.Label
        Me.TrackBar_Pump_A = New System.Windows.Forms.TrackBar
        Me.TrackBar_Pump_B = New System.Windows.Forms.TrackBar
        Me.RadioButton_coarse = New System.Windows.Forms.RadioButton
        Me.RadioButton_Fine = New System.Windows.Forms.RadioButton
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label_Volume = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label_Aux_Temp_C = New System.Windows.Forms.Label
        Me.Label_Aux_Temp_F = New System.Windows.Forms.Label
        Me.Label_Baro_in = New System.Windows.Forms.Label
        Me.Label_Baro_mm = New System.Windows.Forms.Label
        Me.TextBox_Comm = New System.Windows.Forms.TextBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.RadioButton_A = New System.Windows.Forms.RadioButton
        Me.RadioButton_B = New System.Windows.Forms.RadioButton
        Me.Panel_RFD = New System.Windows.Forms.Panel
        Me.Label58 = New System.Windows.Forms.Label
        Me.Panel_Main = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button_Transfer = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.RadioButton_Sel_Int_DGM = New System.Windows.Forms.RadioButton
        Me.RadioButton_Sel_RFD = New System.Windows.Forms.RadioButton
        Me.Panel_Select = New System.Windows.Forms.Panel
        Me.TextBox_Max_Wait = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Button_Save_End = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.Panel_Done = New System.Windows.Forms.Panel
        Me.TextBox_Debug = New System.Windows.Forms.TextBox
        Me.Button_Trans_ADC = New System.Windows.Forms.Button
        Me.Label_Version = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBox_DGM_Capacity = New System.Windows.Forms.TextBox
        Me.Panel_Mass_Flow.SuspendLayout()
        Me.Panel_Flow.SuspendLayout()
        CType(Me.TrackBar_Por_A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_Por_B, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Vales.SuspendLayout()
        CType(Me.TrackBar_Pump_A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_Pump_B, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_RFD.SuspendLayout()
        Me.Panel_Main.SuspendLayout()
        Me.Panel_Select.SuspendLayout()
        Me.Panel_Done.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox_Mass_A_sccm_10
        '
        Me.TextBox_Mass_A_sccm_10.BackColor = System.Drawing.Color.LavenderBlush
        Me.TextBox_Mass_A_sccm_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_A_sccm_10.ForeColor = System.Drawing.Color.MediumOrchid
        Me.TextBox_Mass_A_sccm_10.Location = New System.Drawing.Point(56, 333)
        Me.TextBox_Mass_A_sccm_10.Name = "TextBox_Mass_A_sccm_10"
        Me.TextBox_Mass_A_sccm_10.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_A_sccm_10.TabIndex = 1132
        Me.TextBox_Mass_A_sccm_10.Text = "0"
        '
        'TextBox_Mass_B_sccm_10
        '
        Me.TextBox_Mass_B_sccm_10.BackColor = System.Drawing.Color.Lavender
        Me.TextBox_Mass_B_sccm_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_B_sccm_10.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.TextBox_Mass_B_sccm_10.Location = New System.Drawing.Point(149, 333)
        Me.TextBox_Mass_B_sccm_10.Name = "TextBox_Mass_B_sccm_10"
        Me.TextBox_Mass_B_sccm_10.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_B_sccm_10.TabIndex = 1134
        Me.TextBox_Mass_B_sccm_10.Text = "0"
        '
        'TextBox_Mass_B_ADC_10
        '
        Me.TextBox_Mass_B_ADC_10.BackColor = System.Drawing.Color.Lavender
        Me.TextBox_Mass_B_ADC_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_B_ADC_10.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.TextBox_Mass_B_ADC_10.Location = New System.Drawing.Point(107, 333)
        Me.TextBox_Mass_B_ADC_10.Name = "TextBox_Mass_B_ADC_10"
        Me.TextBox_Mass_B_ADC_10.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_B_ADC_10.TabIndex = 1133
        Me.TextBox_Mass_B_ADC_10.Text = "0"
        '
        'TextBox_Mass_A_ADC_10
        '
        Me.TextBox_Mass_A_ADC_10.BackColor = System.Drawing.Color.LavenderBlush
        Me.TextBox_Mass_A_ADC_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_A_ADC_10.ForeColor = System.Drawing.Color.MediumOrchid
        Me.TextBox_Mass_A_ADC_10.Location = New System.Drawing.Point(8, 333)
        Me.TextBox_Mass_A_ADC_10.Name = "TextBox_Mass_A_ADC_10"
        Me.TextBox_Mass_A_ADC_10.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_A_ADC_10.TabIndex = 1131
        Me.TextBox_Mass_A_ADC_10.Text = "0"
        '
        'TextBox_Mass_A_sccm_9
        '
        Me.TextBox_Mass_A_sccm_9.BackColor = System.Drawing.Color.LavenderBlush
        Me.TextBox_Mass_A_sccm_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_A_sccm_9.ForeColor = System.Drawing.Color.MediumOrchid
        Me.TextBox_Mass_A_sccm_9.Location = New System.Drawing.Point(56, 307)
        Me.TextBox_Mass_A_sccm_9.Name = "TextBox_Mass_A_sccm_9"
        Me.TextBox_Mass_A_sccm_9.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_A_sccm_9.TabIndex = 1125
        Me.TextBox_Mass_A_sccm_9.Text = "0"
        '
        'TextBox_Mass_B_sccm_9
        '
        Me.TextBox_Mass_B_sccm_9.BackColor = System.Drawing.Color.Lavender
        Me.TextBox_Mass_B_sccm_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_B_sccm_9.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.TextBox_Mass_B_sccm_9.Location = New System.Drawing.Point(149, 307)
        Me.TextBox_Mass_B_sccm_9.Name = "TextBox_Mass_B_sccm_9"
        Me.TextBox_Mass_B_sccm_9.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_B_sccm_9.TabIndex = 1127
        Me.TextBox_Mass_B_sccm_9.Text = "0"
        '
        'TextBox_Mass_B_ADC_9
        '
        Me.TextBox_Mass_B_ADC_9.BackColor = System.Drawing.Color.Lavender
        Me.TextBox_Mass_B_ADC_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_B_ADC_9.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.TextBox_Mass_B_ADC_9.Location = New System.Drawing.Point(107, 307)
        Me.TextBox_Mass_B_ADC_9.Name = "TextBox_Mass_B_ADC_9"
        Me.TextBox_Mass_B_ADC_9.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_B_ADC_9.TabIndex = 1126
        Me.TextBox_Mass_B_ADC_9.Text = "0"
        '
        'TextBox_Mass_A_ADC_9
        '
        Me.TextBox_Mass_A_ADC_9.BackColor = System.Drawing.Color.LavenderBlush
        Me.TextBox_Mass_A_ADC_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_A_ADC_9.ForeColor = System.Drawing.Color.MediumOrchid
        Me.TextBox_Mass_A_ADC_9.Location = New System.Drawing.Point(8, 307)
        Me.TextBox_Mass_A_ADC_9.Name = "TextBox_Mass_A_ADC_9"
        Me.TextBox_Mass_A_ADC_9.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_A_ADC_9.TabIndex = 1124
        Me.TextBox_Mass_A_ADC_9.Text = "0"
        '
        'TextBox_Mass_A_sccm_8
        '
        Me.TextBox_Mass_A_sccm_8.BackColor = System.Drawing.Color.LavenderBlush
        Me.TextBox_Mass_A_sccm_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_A_sccm_8.ForeColor = System.Drawing.Color.MediumOrchid
        Me.TextBox_Mass_A_sccm_8.Location = New System.Drawing.Point(56, 280)
        Me.TextBox_Mass_A_sccm_8.Name = "TextBox_Mass_A_sccm_8"
        Me.TextBox_Mass_A_sccm_8.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_A_sccm_8.TabIndex = 1118
        Me.TextBox_Mass_A_sccm_8.Text = "0"
        '
        'TextBox_Mass_B_sccm_8
        '
        Me.TextBox_Mass_B_sccm_8.BackColor = System.Drawing.Color.Lavender
        Me.TextBox_Mass_B_sccm_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_B_sccm_8.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.TextBox_Mass_B_sccm_8.Location = New System.Drawing.Point(149, 280)
        Me.TextBox_Mass_B_sccm_8.Name = "TextBox_Mass_B_sccm_8"
        Me.TextBox_Mass_B_sccm_8.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_B_sccm_8.TabIndex = 1120
        Me.TextBox_Mass_B_sccm_8.Text = "0"
        '
        'TextBox_Mass_B_ADC_8
        '
        Me.TextBox_Mass_B_ADC_8.BackColor = System.Drawing.Color.Lavender
        Me.TextBox_Mass_B_ADC_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_B_ADC_8.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.TextBox_Mass_B_ADC_8.Location = New System.Drawing.Point(107, 280)
        Me.TextBox_Mass_B_ADC_8.Name = "TextBox_Mass_B_ADC_8"
        Me.TextBox_Mass_B_ADC_8.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_B_ADC_8.TabIndex = 1119
        Me.TextBox_Mass_B_ADC_8.Text = "0"
        '
        'TextBox_Mass_A_ADC_8
        '
        Me.TextBox_Mass_A_ADC_8.BackColor = System.Drawing.Color.LavenderBlush
        Me.TextBox_Mass_A_ADC_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_A_ADC_8.ForeColor = System.Drawing.Color.MediumOrchid
        Me.TextBox_Mass_A_ADC_8.Location = New System.Drawing.Point(8, 280)
        Me.TextBox_Mass_A_ADC_8.Name = "TextBox_Mass_A_ADC_8"
        Me.TextBox_Mass_A_ADC_8.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_A_ADC_8.TabIndex = 1117
        Me.TextBox_Mass_A_ADC_8.Text = "0"
        '
        'TextBox_Mass_A_sccm_7
        '
        Me.TextBox_Mass_A_sccm_7.BackColor = System.Drawing.Color.LavenderBlush
        Me.TextBox_Mass_A_sccm_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_A_sccm_7.ForeColor = System.Drawing.Color.MediumOrchid
        Me.TextBox_Mass_A_sccm_7.Location = New System.Drawing.Point(56, 254)
        Me.TextBox_Mass_A_sccm_7.Name = "TextBox_Mass_A_sccm_7"
        Me.TextBox_Mass_A_sccm_7.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_A_sccm_7.TabIndex = 1111
        Me.TextBox_Mass_A_sccm_7.Text = "0"
        '
        'TextBox_Mass_B_sccm_7
        '
        Me.TextBox_Mass_B_sccm_7.BackColor = System.Drawing.Color.Lavender
        Me.TextBox_Mass_B_sccm_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_B_sccm_7.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.TextBox_Mass_B_sccm_7.Location = New System.Drawing.Point(149, 254)
        Me.TextBox_Mass_B_sccm_7.Name = "TextBox_Mass_B_sccm_7"
        Me.TextBox_Mass_B_sccm_7.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_B_sccm_7.TabIndex = 1113
        Me.TextBox_Mass_B_sccm_7.Text = "0"
        '
        'TextBox_Mass_B_ADC_7
        '
        Me.TextBox_Mass_B_ADC_7.BackColor = System.Drawing.Color.Lavender
        Me.TextBox_Mass_B_ADC_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_B_ADC_7.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.TextBox_Mass_B_ADC_7.Location = New System.Drawing.Point(107, 254)
        Me.TextBox_Mass_B_ADC_7.Name = "TextBox_Mass_B_ADC_7"
        Me.TextBox_Mass_B_ADC_7.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_B_ADC_7.TabIndex = 1112
        Me.TextBox_Mass_B_ADC_7.Text = "0"
        '
        'TextBox_Mass_A_ADC_7
        '
        Me.TextBox_Mass_A_ADC_7.BackColor = System.Drawing.Color.LavenderBlush
        Me.TextBox_Mass_A_ADC_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_A_ADC_7.ForeColor = System.Drawing.Color.MediumOrchid
        Me.TextBox_Mass_A_ADC_7.Location = New System.Drawing.Point(8, 254)
        Me.TextBox_Mass_A_ADC_7.Name = "TextBox_Mass_A_ADC_7"
        Me.TextBox_Mass_A_ADC_7.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_A_ADC_7.TabIndex = 1110
        Me.TextBox_Mass_A_ADC_7.Text = "0"
        '
        'TextBox_Mass_A_sccm_6
        '
        Me.TextBox_Mass_A_sccm_6.BackColor = System.Drawing.Color.LavenderBlush
        Me.TextBox_Mass_A_sccm_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_A_sccm_6.ForeColor = System.Drawing.Color.MediumOrchid
        Me.TextBox_Mass_A_sccm_6.Location = New System.Drawing.Point(56, 229)
        Me.TextBox_Mass_A_sccm_6.Name = "TextBox_Mass_A_sccm_6"
        Me.TextBox_Mass_A_sccm_6.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_A_sccm_6.TabIndex = 1104
        Me.TextBox_Mass_A_sccm_6.Text = "0"
        '
        'TextBox_Mass_B_sccm_6
        '
        Me.TextBox_Mass_B_sccm_6.BackColor = System.Drawing.Color.Lavender
        Me.TextBox_Mass_B_sccm_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_B_sccm_6.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.TextBox_Mass_B_sccm_6.Location = New System.Drawing.Point(149, 229)
        Me.TextBox_Mass_B_sccm_6.Name = "TextBox_Mass_B_sccm_6"
        Me.TextBox_Mass_B_sccm_6.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_B_sccm_6.TabIndex = 1106
        Me.TextBox_Mass_B_sccm_6.Text = "0"
        '
        'TextBox_Mass_B_ADC_6
        '
        Me.TextBox_Mass_B_ADC_6.BackColor = System.Drawing.Color.Lavender
        Me.TextBox_Mass_B_ADC_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_B_ADC_6.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.TextBox_Mass_B_ADC_6.Location = New System.Drawing.Point(107, 229)
        Me.TextBox_Mass_B_ADC_6.Name = "TextBox_Mass_B_ADC_6"
        Me.TextBox_Mass_B_ADC_6.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_B_ADC_6.TabIndex = 1105
        Me.TextBox_Mass_B_ADC_6.Text = "0"
        '
        'TextBox_Mass_A_ADC_6
        '
        Me.TextBox_Mass_A_ADC_6.BackColor = System.Drawing.Color.LavenderBlush
        Me.TextBox_Mass_A_ADC_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_A_ADC_6.ForeColor = System.Drawing.Color.MediumOrchid
        Me.TextBox_Mass_A_ADC_6.Location = New System.Drawing.Point(8, 229)
        Me.TextBox_Mass_A_ADC_6.Name = "TextBox_Mass_A_ADC_6"
        Me.TextBox_Mass_A_ADC_6.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_A_ADC_6.TabIndex = 1103
        Me.TextBox_Mass_A_ADC_6.Text = "0"
        '
        'TextBox_Mass_A_sccm_4
        '
        Me.TextBox_Mass_A_sccm_4.BackColor = System.Drawing.Color.LavenderBlush
        Me.TextBox_Mass_A_sccm_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_A_sccm_4.ForeColor = System.Drawing.Color.Indigo
        Me.TextBox_Mass_A_sccm_4.Location = New System.Drawing.Point(56, 176)
        Me.TextBox_Mass_A_sccm_4.Name = "TextBox_Mass_A_sccm_4"
        Me.TextBox_Mass_A_sccm_4.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_A_sccm_4.TabIndex = 1093
        Me.TextBox_Mass_A_sccm_4.Text = "800"
        '
        'TextBox_Mass_B_sccm_4
        '
        Me.TextBox_Mass_B_sccm_4.BackColor = System.Drawing.Color.Lavender
        Me.TextBox_Mass_B_sccm_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_B_sccm_4.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox_Mass_B_sccm_4.Location = New System.Drawing.Point(149, 176)
        Me.TextBox_Mass_B_sccm_4.Name = "TextBox_Mass_B_sccm_4"
        Me.TextBox_Mass_B_sccm_4.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_B_sccm_4.TabIndex = 1095
        Me.TextBox_Mass_B_sccm_4.Text = "800"
        '
        'TextBox_Mass_B_ADC_4
        '
        Me.TextBox_Mass_B_ADC_4.BackColor = System.Drawing.Color.Lavender
        Me.TextBox_Mass_B_ADC_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_B_ADC_4.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox_Mass_B_ADC_4.Location = New System.Drawing.Point(107, 176)
        Me.TextBox_Mass_B_ADC_4.Name = "TextBox_Mass_B_ADC_4"
        Me.TextBox_Mass_B_ADC_4.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_B_ADC_4.TabIndex = 1094
        Me.TextBox_Mass_B_ADC_4.Text = "1"
        '
        'TextBox_Mass_A_ADC_4
        '
        Me.TextBox_Mass_A_ADC_4.BackColor = System.Drawing.Color.LavenderBlush
        Me.TextBox_Mass_A_ADC_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_A_ADC_4.ForeColor = System.Drawing.Color.Indigo
        Me.TextBox_Mass_A_ADC_4.Location = New System.Drawing.Point(8, 176)
        Me.TextBox_Mass_A_ADC_4.Name = "TextBox_Mass_A_ADC_4"
        Me.TextBox_Mass_A_ADC_4.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_A_ADC_4.TabIndex = 1092
        Me.TextBox_Mass_A_ADC_4.Text = "1"
        '
        'TextBox_Mass_A_sccm_0
        '
        Me.TextBox_Mass_A_sccm_0.BackColor = System.Drawing.Color.LavenderBlush
        Me.TextBox_Mass_A_sccm_0.Enabled = False
        Me.TextBox_Mass_A_sccm_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_A_sccm_0.ForeColor = System.Drawing.Color.Indigo
        Me.TextBox_Mass_A_sccm_0.Location = New System.Drawing.Point(56, 72)
        Me.TextBox_Mass_A_sccm_0.Name = "TextBox_Mass_A_sccm_0"
        Me.TextBox_Mass_A_sccm_0.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_A_sccm_0.TabIndex = 1082
        Me.TextBox_Mass_A_sccm_0.Text = "0"
        '
        'TextBox_Mass_A_sccm_3
        '
        Me.TextBox_Mass_A_sccm_3.BackColor = System.Drawing.Color.LavenderBlush
        Me.TextBox_Mass_A_sccm_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_A_sccm_3.ForeColor = System.Drawing.Color.Indigo
        Me.TextBox_Mass_A_sccm_3.Location = New System.Drawing.Point(56, 151)
        Me.TextBox_Mass_A_sccm_3.Name = "TextBox_Mass_A_sccm_3"
        Me.TextBox_Mass_A_sccm_3.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_A_sccm_3.TabIndex = 1080
        Me.TextBox_Mass_A_sccm_3.Text = "600"
        '
        'TextBox_Mass_B_sccm_3
        '
        Me.TextBox_Mass_B_sccm_3.BackColor = System.Drawing.Color.Lavender
        Me.TextBox_Mass_B_sccm_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_B_sccm_3.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox_Mass_B_sccm_3.Location = New System.Drawing.Point(149, 151)
        Me.TextBox_Mass_B_sccm_3.Name = "TextBox_Mass_B_sccm_3"
        Me.TextBox_Mass_B_sccm_3.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_B_sccm_3.TabIndex = 1085
        Me.TextBox_Mass_B_sccm_3.Text = "600"
        '
        'TextBox_Mass_B_sccm_0
        '
        Me.TextBox_Mass_B_sccm_0.BackColor = System.Drawing.Color.Lavender
        Me.TextBox_Mass_B_sccm_0.Enabled = False
        Me.TextBox_Mass_B_sccm_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_B_sccm_0.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox_Mass_B_sccm_0.Location = New System.Drawing.Point(149, 72)
        Me.TextBox_Mass_B_sccm_0.Name = "TextBox_Mass_B_sccm_0"
        Me.TextBox_Mass_B_sccm_0.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_B_sccm_0.TabIndex = 1087
        Me.TextBox_Mass_B_sccm_0.Text = "0"
        '
        'TextBox_Mass_B_ADC_0
        '
        Me.TextBox_Mass_B_ADC_0.BackColor = System.Drawing.Color.Lavender
        Me.TextBox_Mass_B_ADC_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_B_ADC_0.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox_Mass_B_ADC_0.Location = New System.Drawing.Point(107, 72)
        Me.TextBox_Mass_B_ADC_0.Name = "TextBox_Mass_B_ADC_0"
        Me.TextBox_Mass_B_ADC_0.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_B_ADC_0.TabIndex = 1086
        Me.TextBox_Mass_B_ADC_0.Text = "1"
        '
        'TextBox_Mass_B_ADC_3
        '
        Me.TextBox_Mass_B_ADC_3.BackColor = System.Drawing.Color.Lavender
        Me.TextBox_Mass_B_ADC_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_B_ADC_3.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox_Mass_B_ADC_3.Location = New System.Drawing.Point(107, 151)
        Me.TextBox_Mass_B_ADC_3.Name = "TextBox_Mass_B_ADC_3"
        Me.TextBox_Mass_B_ADC_3.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_B_ADC_3.TabIndex = 1084
        Me.TextBox_Mass_B_ADC_3.Text = "1"
        '
        'TextBox_Mass_A_ADC_0
        '
        Me.TextBox_Mass_A_ADC_0.BackColor = System.Drawing.Color.LavenderBlush
        Me.TextBox_Mass_A_ADC_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_A_ADC_0.ForeColor = System.Drawing.Color.Indigo
        Me.TextBox_Mass_A_ADC_0.Location = New System.Drawing.Point(8, 72)
        Me.TextBox_Mass_A_ADC_0.Name = "TextBox_Mass_A_ADC_0"
        Me.TextBox_Mass_A_ADC_0.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_A_ADC_0.TabIndex = 1081
        Me.TextBox_Mass_A_ADC_0.Text = "1"
        '
        'TextBox_Mass_A_ADC_3
        '
        Me.TextBox_Mass_A_ADC_3.BackColor = System.Drawing.Color.LavenderBlush
        Me.TextBox_Mass_A_ADC_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_A_ADC_3.ForeColor = System.Drawing.Color.Indigo
        Me.TextBox_Mass_A_ADC_3.Location = New System.Drawing.Point(8, 151)
        Me.TextBox_Mass_A_ADC_3.Name = "TextBox_Mass_A_ADC_3"
        Me.TextBox_Mass_A_ADC_3.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_A_ADC_3.TabIndex = 1079
        Me.TextBox_Mass_A_ADC_3.Text = "1"
        '
        'TextBox_Mass_A_sccm_2
        '
        Me.TextBox_Mass_A_sccm_2.BackColor = System.Drawing.Color.LavenderBlush
        Me.TextBox_Mass_A_sccm_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_A_sccm_2.ForeColor = System.Drawing.Color.Indigo
        Me.TextBox_Mass_A_sccm_2.Location = New System.Drawing.Point(56, 124)
        Me.TextBox_Mass_A_sccm_2.Name = "TextBox_Mass_A_sccm_2"
        Me.TextBox_Mass_A_sccm_2.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_A_sccm_2.TabIndex = 1074
        Me.TextBox_Mass_A_sccm_2.Text = "400"
        '
        'TextBox_Mass_B_sccm_2
        '
        Me.TextBox_Mass_B_sccm_2.BackColor = System.Drawing.Color.Lavender
        Me.TextBox_Mass_B_sccm_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_B_sccm_2.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox_Mass_B_sccm_2.Location = New System.Drawing.Point(149, 124)
        Me.TextBox_Mass_B_sccm_2.Name = "TextBox_Mass_B_sccm_2"
        Me.TextBox_Mass_B_sccm_2.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_B_sccm_2.TabIndex = 1076
        Me.TextBox_Mass_B_sccm_2.Text = "400"
        '
        'TextBox_Mass_B_ADC_2
        '
        Me.TextBox_Mass_B_ADC_2.BackColor = System.Drawing.Color.Lavender
        Me.TextBox_Mass_B_ADC_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_B_ADC_2.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox_Mass_B_ADC_2.Location = New System.Drawing.Point(107, 124)
        Me.TextBox_Mass_B_ADC_2.Name = "TextBox_Mass_B_ADC_2"
        Me.TextBox_Mass_B_ADC_2.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_B_ADC_2.TabIndex = 1075
        Me.TextBox_Mass_B_ADC_2.Text = "1"
        '
        'TextBox_Mass_A_ADC_2
        '
        Me.TextBox_Mass_A_ADC_2.BackColor = System.Drawing.Color.LavenderBlush
        Me.TextBox_Mass_A_ADC_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_A_ADC_2.ForeColor = System.Drawing.Color.Indigo
        Me.TextBox_Mass_A_ADC_2.Location = New System.Drawing.Point(8, 124)
        Me.TextBox_Mass_A_ADC_2.Name = "TextBox_Mass_A_ADC_2"
        Me.TextBox_Mass_A_ADC_2.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_A_ADC_2.TabIndex = 1073
        Me.TextBox_Mass_A_ADC_2.Text = "1"
        '
        'TextBox_Mass_B
        '
        Me.TextBox_Mass_B.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox_Mass_B.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_Mass_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_B.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.TextBox_Mass_B.Location = New System.Drawing.Point(123, 53)
        Me.TextBox_Mass_B.Name = "TextBox_Mass_B"
        Me.TextBox_Mass_B.ReadOnly = True
        Me.TextBox_Mass_B.Size = New System.Drawing.Size(40, 16)
        Me.TextBox_Mass_B.TabIndex = 1051
        Me.TextBox_Mass_B.Text = "1234"
        Me.TextBox_Mass_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_Mass_A
        '
        Me.TextBox_Mass_A.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox_Mass_A.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_Mass_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_A.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.TextBox_Mass_A.Location = New System.Drawing.Point(53, 53)
        Me.TextBox_Mass_A.Name = "TextBox_Mass_A"
        Me.TextBox_Mass_A.ReadOnly = True
        Me.TextBox_Mass_A.Size = New System.Drawing.Size(40, 16)
        Me.TextBox_Mass_A.TabIndex = 1047
        Me.TextBox_Mass_A.Text = "1234"
        Me.TextBox_Mass_A.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_Mass_A_sccm_5
        '
        Me.TextBox_Mass_A_sccm_5.BackColor = System.Drawing.Color.LavenderBlush
        Me.TextBox_Mass_A_sccm_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_A_sccm_5.ForeColor = System.Drawing.Color.Indigo
        Me.TextBox_Mass_A_sccm_5.Location = New System.Drawing.Point(56, 203)
        Me.TextBox_Mass_A_sccm_5.Name = "TextBox_Mass_A_sccm_5"
        Me.TextBox_Mass_A_sccm_5.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_A_sccm_5.TabIndex = 1055
        Me.TextBox_Mass_A_sccm_5.Text = "1000"
        '
        'TextBox_Mass_A_sccm_1
        '
        Me.TextBox_Mass_A_sccm_1.BackColor = System.Drawing.Color.LavenderBlush
        Me.TextBox_Mass_A_sccm_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_A_sccm_1.ForeColor = System.Drawing.Color.Indigo
        Me.TextBox_Mass_A_sccm_1.Location = New System.Drawing.Point(56, 98)
        Me.TextBox_Mass_A_sccm_1.Name = "TextBox_Mass_A_sccm_1"
        Me.TextBox_Mass_A_sccm_1.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_A_sccm_1.TabIndex = 1053
        Me.TextBox_Mass_A_sccm_1.Text = "200"
        '
        'TextBox_Mass_B_sccm_1
        '
        Me.TextBox_Mass_B_sccm_1.BackColor = System.Drawing.Color.Lavender
        Me.TextBox_Mass_B_sccm_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_B_sccm_1.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox_Mass_B_sccm_1.Location = New System.Drawing.Point(149, 98)
        Me.TextBox_Mass_B_sccm_1.Name = "TextBox_Mass_B_sccm_1"
        Me.TextBox_Mass_B_sccm_1.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_B_sccm_1.TabIndex = 1058
        Me.TextBox_Mass_B_sccm_1.Text = "200"
        '
        'TextBox_Mass_B_sccm_5
        '
        Me.TextBox_Mass_B_sccm_5.BackColor = System.Drawing.Color.Lavender
        Me.TextBox_Mass_B_sccm_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_B_sccm_5.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox_Mass_B_sccm_5.Location = New System.Drawing.Point(149, 203)
        Me.TextBox_Mass_B_sccm_5.Name = "TextBox_Mass_B_sccm_5"
        Me.TextBox_Mass_B_sccm_5.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_B_sccm_5.TabIndex = 1060
        Me.TextBox_Mass_B_sccm_5.Text = "1000"
        '
        'TextBox_Mass_B_ADC_5
        '
        Me.TextBox_Mass_B_ADC_5.BackColor = System.Drawing.Color.Lavender
        Me.TextBox_Mass_B_ADC_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_B_ADC_5.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox_Mass_B_ADC_5.Location = New System.Drawing.Point(107, 203)
        Me.TextBox_Mass_B_ADC_5.Name = "TextBox_Mass_B_ADC_5"
        Me.TextBox_Mass_B_ADC_5.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_B_ADC_5.TabIndex = 1059
        Me.TextBox_Mass_B_ADC_5.Text = "1"
        '
        'TextBox_Mass_B_ADC_1
        '
        Me.TextBox_Mass_B_ADC_1.BackColor = System.Drawing.Color.Lavender
        Me.TextBox_Mass_B_ADC_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_B_ADC_1.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox_Mass_B_ADC_1.Location = New System.Drawing.Point(107, 98)
        Me.TextBox_Mass_B_ADC_1.Name = "TextBox_Mass_B_ADC_1"
        Me.TextBox_Mass_B_ADC_1.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_B_ADC_1.TabIndex = 1057
        Me.TextBox_Mass_B_ADC_1.Text = "1"
        '
        'TextBox_Mass_A_ADC_5
        '
        Me.TextBox_Mass_A_ADC_5.BackColor = System.Drawing.Color.LavenderBlush
        Me.TextBox_Mass_A_ADC_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_A_ADC_5.ForeColor = System.Drawing.Color.Indigo
        Me.TextBox_Mass_A_ADC_5.Location = New System.Drawing.Point(8, 203)
        Me.TextBox_Mass_A_ADC_5.Name = "TextBox_Mass_A_ADC_5"
        Me.TextBox_Mass_A_ADC_5.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_A_ADC_5.TabIndex = 1054
        Me.TextBox_Mass_A_ADC_5.Text = "1"
        '
        'TextBox_Mass_A_ADC_1
        '
        Me.TextBox_Mass_A_ADC_1.BackColor = System.Drawing.Color.LavenderBlush
        Me.TextBox_Mass_A_ADC_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_A_ADC_1.ForeColor = System.Drawing.Color.Indigo
        Me.TextBox_Mass_A_ADC_1.Location = New System.Drawing.Point(8, 98)
        Me.TextBox_Mass_A_ADC_1.Name = "TextBox_Mass_A_ADC_1"
        Me.TextBox_Mass_A_ADC_1.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_A_ADC_1.TabIndex = 1052
        Me.TextBox_Mass_A_ADC_1.Text = "1"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.PaleGreen
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Black
        Me.GroupBox2.Location = New System.Drawing.Point(8, 11)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(181, 21)
        Me.GroupBox2.TabIndex = 1045
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Mass Flow"
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Honeydew
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub

End Class
