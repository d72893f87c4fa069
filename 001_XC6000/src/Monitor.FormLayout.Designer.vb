<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Monitor
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        'Required by the Windows Form Designer
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Monitor))
        Me.Label_DGM_Temp = New System.Windows.Forms.Label
        Me.Label_Vac_Unit = New System.Windows.Forms.Label
        Me.Label_Porportional_Valves = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label_Dry_Gas_Unit = New System.Windows.Forms.Label
        Me.Label_Dry_Gas = New System.Windows.Forms.Label
        Me.Label_Baro_Unit = New System.Windows.Forms.Label
        Me.Label_Max_Obsed_2 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox_Ext_Stack_Flow = New System.Windows.Forms.GroupBox
        Me.Label_Ext_Modbus = New System.Windows.Forms.Label
        Me.Label_Flow_Unit = New System.Windows.Forms.Label
        Me.Label_Ext_Flow = New System.Windows.Forms.Label
        Me.RadioButton_Flow_VA = New System.Windows.Forms.RadioButton
        Me.Label_StackFlow = New System.Windows.Forms.Label
        Me.Label_Linear_Input = New System.Windows.Forms.Label
        Me.RadioButton_Flow_Unit = New System.Windows.Forms.RadioButton
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label_CF_Val = New System.Windows.Forms.Label
        Me.Label_CF = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label_TC_Trap = New System.Windows.Forms.Label
        Me.Label_TC_Stack = New System.Windows.Forms.Label
        Me.Label_TC_Aux = New System.Windows.Forms.Label
        Me.Label_TC_Chiller = New System.Windows.Forms.Label
        Me.Label_TC_Probe = New System.Windows.Forms.Label
        Me.Label_External_Input = New System.Windows.Forms.Label
        Me.GroupBox_Ext_MAC = New System.Windows.Forms.GroupBox
        Me.Label_Ext_Modbus_MAC = New System.Windows.Forms.Label
        Me.RadioButton_MAC_Unit = New System.Windows.Forms.RadioButton
        Me.RadioButton_MAC_VA = New System.Windows.Forms.RadioButton
        Me.Label_Ext_Mac = New System.Windows.Forms.Label
        Me.Label_Moisture = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.TextBox_Flow_Cur_Fail_Flow = New System.Windows.Forms.TextBox
        Me.Label_TC_Internal = New System.Windows.Forms.Label
        Me.Label_Pitot_Tube = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Timer_Updates = New System.Windows.Forms.Timer(Me.components)
        Me.Label_Mass_Flow = New System.Windows.Forms.Label
        Me.Label_Por_A = New System.Windows.Forms.Label
        Me.Label_Por_B = New System.Windows.Forms.Label
        Me.Label_Vac_A = New System.Windows.Forms.Label
        Me.Label_Vac_B = New System.Windows.Forms.Label
        Me.Label_DeltaP_10 = New System.Windows.Forms.Label
        Me.Button_Run = New System.Windows.Forms.Button
        Me.Label_Stat = New System.Windows.Forms.Label
        Me.Button_End_Run = New System.Windows.Forms.Button
        Me.Button_end = New System.Windows.Forms.Button
        Me.Label_Target_ = New System.Windows.Forms.Label
        Me.Label_Time_Remain = New System.Windows.Forms.Label
        Me.Label_Time_Rem = New System.Windows.Forms.Label
        Me.Label_Profile = New System.Windows.Forms.Label
        Me.Label_ProfileName = New System.Windows.Forms.Label
        Me.Label_Slot = New System.Windows.Forms.Label
        Me.Label_Delta_ = New System.Windows.Forms.Label
        Me.Label_Maintain_ = New System.Windows.Forms.Label
        Me.Label_Base_Line_ = New System.Windows.Forms.Label
        Me.Label_Stack_Flow_ = New System.Windows.Forms.Label
        Me.Label_Per_ = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label_Time = New System.Windows.Forms.Label
        Me.Label_Status = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label_Scale_A = New System.Windows.Forms.Label
        Me.TrackBar_A = New System.Windows.Forms.TrackBar
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label_Scale_B = New System.Windows.Forms.Label
        Me.TrackBar_B = New System.Windows.Forms.TrackBar
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label_Flow_Scale = New System.Windows.Forms.Label
        Me.TrackBar_Flow_Rate = New System.Windows.Forms.TrackBar
        Me.Label_TC_Gas_A = New System.Windows.Forms.Label
        Me.Label_TC_Gas_B = New System.Windows.Forms.Label
        Me.Label_MassFlow_B = New System.Windows.Forms.Label
        Me.Label_MassFlow_A = New System.Windows.Forms.Label
        Me.Label_Baro = New System.Windows.Forms.Label
        Me.Label_Gas_Counter_A = New System.Windows.Forms.Label
        Me.Label_Gas_Counter_b = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label_A_Vac_A = New System.Windows.Forms.Label
        Me.Label_A_Vac_B = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label_Maintain = New System.Windows.Forms.Label
        Me.Label_Target = New System.Windows.Forms.Label
        Me.Label_Stack_Flow = New System.Windows.Forms.Label
        Me.Label_Base_Line = New System.Windows.Forms.Label
        Me.Label_Per = New System.Windows.Forms.Label
        Me.Label_Delta = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Button_Stat = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label_Cartridge_A = New System.Windows.Forms.Label
        Me.Label_Cartridge_B = New System.Windows.Forms.Label
        Me.Label_Dry_Gas_Start = New System.Windows.Forms.Label
        Me.Label_Start_DGM_A = New System.Windows.Forms.Label
        Me.Label_Start_DGM_B = New System.Windows.Forms.Label
        Me.Timer_Graph_Update = New System.Windows.Forms.Timer(Me.components)
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Button_Alarm_Clr = New System.Windows.Forms.Button
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label_Delta_P_Over = New System.Windows.Forms.Label
        Me.Label_Stack_Flow_Unit = New System.Windows.Forms.Label
        Me.Panel_Heater_Control = New System.Windows.Forms.Panel
        Me.Label_Heater_Status = New System.Windows.Forms.Label
        Me.Button_Change_Heater_Stage = New System.Windows.Forms.Button
        Me.Label_Heater_Control = New System.Windows.Forms.Label
        Me.GroupBox_Delta_P = New System.Windows.Forms.GroupBox
        Me.Panel_Porportional = New System.Windows.Forms.Panel
        Me.Label_Man_Changed = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Button_Adjust = New System.Windows.Forms.Button
        Me.Label_Vac_MAX_B = New System.Windows.Forms.Label
        Me.Label_Vac_MAX_A = New System.Windows.Forms.Label
        Me.Label_Max_Obsed_1 = New System.Windows.Forms.Label
        Me.TextBox_Pwr = New System.Windows.Forms.TextBox
        Me.PictureBox_Connection = New System.Windows.Forms.PictureBox
        Me.TextBox_AL_Modbus = New System.Windows.Forms.TextBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.Label_Console_Temp = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBox_Busy = New System.Windows.Forms.TextBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.Label_Version = New System.Windows.Forms.Label
        Me.Label_A_400 = New System.Windows.Forms.Label
        Me.Label_A_800 = New System.Windows.Forms.Label
        Me.Label_A_1200 = New System.Windows.Forms.Label
        Me.Label_A_1600 = New System.Windows.Forms.Label
        Me.Label_A_2000 = New System.Windows.Forms.Label
        Me.Label_B_2000 = New System.Windows.Forms.Label
        Me.Label_B_1600 = New System.Windows.Forms.Label
        Me.Label_B_1200 = New System.Windows.Forms.Label
        Me.Label_B_800 = New System.Windows.Forms.Label
        Me.Label_B_400 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label_Totalizer = New System.Windows.Forms.Label
        Me.Label_Alarm_Delay = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Button_Help = New System.Windows.Forms.Button
        Me.TextBox_Flow_Cur_Fail_Mac = New System.Windows.Forms.TextBox
        Me.TextBox_Baro_Error = New System.Windows.Forms.TextBox
        Me.Label_Auto_Pause = New System.Windows.Forms.Label
        Me.Button_Why_Paused = New System.Windows.Forms.Button
        Me.Panel_Bottom = New System.Windows.Forms.Panel
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox_Ext_Stack_Flow.SuspendLayout()
        Me.GroupBox_Ext_MAC.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.TrackBar_A, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.TrackBar_B, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.TrackBar_Flow_Rate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.Panel_Heater_Control.SuspendLayout()
        Me.GroupBox_Delta_P.SuspendLayout()
        Me.Panel_Porportional.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.PictureBox_Connection, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Bottom.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label_DGM_Temp
        '
        Me.Label_DGM_Temp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label_DGM_Temp.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_Temp.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_DGM_Temp.Location = New System.Drawing.Point(562, 213)
        Me.Label_DGM_Temp.Name = "Label_DGM_Temp"
        Me.Label_DGM_Temp.Size = New System.Drawing.Size(56, 34)
        Me.Label_DGM_Temp.TabIndex = 43
        Me.Label_DGM_Temp.Text = "DGMs Temp."
        Me.Label_DGM_Temp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Vac_Unit
        '
        Me.Label_Vac_Unit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label_Vac_Unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vac_Unit.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Vac_Unit.Location = New System.Drawing.Point(50, 248)
        Me.Label_Vac_Unit.Name = "Label_Vac_Unit"
        Me.Label_Vac_Unit.Size = New System.Drawing.Size(144, 26)
        Me.Label_Vac_Unit.TabIndex = 47
        Me.Label_Vac_Unit.Text = "Vacuum (inHg)"
        Me.Label_Vac_Unit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label_Porportional_Valves
        '
        Me.Label_Porportional_Valves.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label_Porportional_Valves.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Porportional_Valves.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Porportional_Valves.Location = New System.Drawing.Point(211, 342)
        Me.Label_Porportional_Valves.Name = "Label_Porportional_Valves"
        Me.Label_Porportional_Valves.Size = New System.Drawing.Size(103, 38)
        Me.Label_Porportional_Valves.TabIndex = 64
        Me.Label_Porportional_Valves.Text = "Proportional Valves (%)"
        Me.Label_Porportional_Valves.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.PictureBox1.Location = New System.Drawing.Point(58, 267)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(668, 242)
        Me.PictureBox1.TabIndex = 68
        Me.PictureBox1.TabStop = False
        '
        'Label_Dry_Gas_Unit
        '
        Me.Label_Dry_Gas_Unit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label_Dry_Gas_Unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Dry_Gas_Unit.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Dry_Gas_Unit.Location = New System.Drawing.Point(558, 415)
        Me.Label_Dry_Gas_Unit.Name = "Label_Dry_Gas_Unit"
        Me.Label_Dry_Gas_Unit.Size = New System.Drawing.Size(54, 24)
        Me.Label_Dry_Gas_Unit.TabIndex = 87
        Me.Label_Dry_Gas_Unit.Text = "(L)"
        Me.Label_Dry_Gas_Unit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Dry_Gas
        '
        Me.Label_Dry_Gas.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label_Dry_Gas.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Dry_Gas.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Dry_Gas.Location = New System.Drawing.Point(533, 404)
        Me.Label_Dry_Gas.Name = "Label_Dry_Gas"
        Me.Label_Dry_Gas.Size = New System.Drawing.Size(80, 16)
        Me.Label_Dry_Gas.TabIndex = 90
        Me.Label_Dry_Gas.Text = "Dry Gas"
        Me.Label_Dry_Gas.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label_Baro_Unit
        '
        Me.Label_Baro_Unit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label_Baro_Unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Baro_Unit.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Baro_Unit.Location = New System.Drawing.Point(253, 128)
        Me.Label_Baro_Unit.Name = "Label_Baro_Unit"
        Me.Label_Baro_Unit.Size = New System.Drawing.Size(94, 41)
        Me.Label_Baro_Unit.TabIndex = 94
        Me.Label_Baro_Unit.Text = "Barometric (inHg)"
        Me.Label_Baro_Unit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Max_Obsed_2
        '
        Me.Label_Max_Obsed_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label_Max_Obsed_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Max_Obsed_2.ForeColor = System.Drawing.Color.Green
        Me.Label_Max_Obsed_2.Location = New System.Drawing.Point(-9, 456)
        Me.Label_Max_Obsed_2.Name = "Label_Max_Obsed_2"
        Me.Label_Max_Obsed_2.Size = New System.Drawing.Size(86, 23)
        Me.Label_Max_Obsed_2.TabIndex = 99
        Me.Label_Max_Obsed_2.Text = "Observed =>"
        Me.Label_Max_Obsed_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(502, 2)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(304, 24)
        Me.Label19.TabIndex = 103
        Me.Label19.Text = "XC-6000 Series Monitor"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(420, 359)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(50, 20)
        Me.Label12.TabIndex = 104
        Me.Label12.Text = "Pump"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(280, 411)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(48, 36)
        Me.Label20.TabIndex = 105
        Me.Label20.Text = "Mass Flow Sensors"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Beige
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label21.Location = New System.Drawing.Point(1, 56)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(54, 16)
        Me.Label21.TabIndex = 107
        Me.Label21.Text = "Probe"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Beige
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label22.Location = New System.Drawing.Point(13, 140)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(41, 16)
        Me.Label22.TabIndex = 125
        Me.Label22.Text = "Aux"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Beige
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label23.Location = New System.Drawing.Point(0, 112)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(54, 16)
        Me.Label23.TabIndex = 126
        Me.Label23.Text = "Chiller"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Beige
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label24.Location = New System.Drawing.Point(6, 28)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(48, 16)
        Me.Label24.TabIndex = 127
        Me.Label24.Text = "Stack"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Beige
        Me.GroupBox1.Controls.Add(Me.GroupBox_Ext_Stack_Flow)
        Me.GroupBox1.Controls.Add(Me.Label_CF_Val)
        Me.GroupBox1.Controls.Add(Me.Label_CF)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.Label_TC_Trap)
        Me.GroupBox1.Controls.Add(Me.Label_TC_Stack)
        Me.GroupBox1.Controls.Add(Me.Label_TC_Aux)
        Me.GroupBox1.Controls.Add(Me.Label_TC_Chiller)
        Me.GroupBox1.Controls.Add(Me.Label_TC_Probe)
        Me.GroupBox1.Controls.Add(Me.Label_External_Input)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.GroupBox_Ext_MAC)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(360, 32)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox1.Size = New System.Drawing.Size(264, 177)
        Me.GroupBox1.TabIndex = 135
        Me.GroupBox1.TabStop = False
        '
        'GroupBox_Ext_Stack_Flow
        '
        Me.GroupBox_Ext_Stack_Flow.Controls.Add(Me.Label_Ext_Modbus)
        Me.GroupBox_Ext_Stack_Flow.Controls.Add(Me.Label_Flow_Unit)
        Me.GroupBox_Ext_Stack_Flow.Controls.Add(Me.Label_Ext_Flow)
        Me.GroupBox_Ext_Stack_Flow.Controls.Add(Me.RadioButton_Flow_VA)
        Me.GroupBox_Ext_Stack_Flow.Controls.Add(Me.Label_StackFlow)
        Me.GroupBox_Ext_Stack_Flow.Controls.Add(Me.Label_Linear_Input)
        Me.GroupBox_Ext_Stack_Flow.Controls.Add(Me.RadioButton_Flow_Unit)
        Me.GroupBox_Ext_Stack_Flow.Controls.Add(Me.Label7)
        Me.GroupBox_Ext_Stack_Flow.Location = New System.Drawing.Point(124, 14)
        Me.GroupBox_Ext_Stack_Flow.Name = "GroupBox_Ext_Stack_Flow"
        Me.GroupBox_Ext_Stack_Flow.Size = New System.Drawing.Size(134, 96)
        Me.GroupBox_Ext_Stack_Flow.TabIndex = 621
        Me.GroupBox_Ext_Stack_Flow.TabStop = False
        '
        'Label_Ext_Modbus
        '
        Me.Label_Ext_Modbus.BackColor = System.Drawing.Color.Beige
        Me.Label_Ext_Modbus.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Ext_Modbus.ForeColor = System.Drawing.Color.Black
        Me.Label_Ext_Modbus.Location = New System.Drawing.Point(61, 56)
        Me.Label_Ext_Modbus.Name = "Label_Ext_Modbus"
        Me.Label_Ext_Modbus.Size = New System.Drawing.Size(75, 19)
        Me.Label_Ext_Modbus.TabIndex = 638
        Me.Label_Ext_Modbus.Text = "[Constant]"
        Me.Label_Ext_Modbus.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Flow_Unit
        '
        Me.Label_Flow_Unit.BackColor = System.Drawing.Color.White
        Me.Label_Flow_Unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Flow_Unit.ForeColor = System.Drawing.Color.Brown
        Me.Label_Flow_Unit.Location = New System.Drawing.Point(10, 40)
        Me.Label_Flow_Unit.Name = "Label_Flow_Unit"
        Me.Label_Flow_Unit.Size = New System.Drawing.Size(121, 16)
        Me.Label_Flow_Unit.TabIndex = 622
        Me.Label_Flow_Unit.Text = "Constant Flow Rate"
        Me.Label_Flow_Unit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Ext_Flow
        '
        Me.Label_Ext_Flow.BackColor = System.Drawing.Color.SeaShell
        Me.Label_Ext_Flow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Ext_Flow.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Ext_Flow.ForeColor = System.Drawing.Color.Brown
        Me.Label_Ext_Flow.Location = New System.Drawing.Point(48, 12)
        Me.Label_Ext_Flow.Name = "Label_Ext_Flow"
        Me.Label_Ext_Flow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label_Ext_Flow.Size = New System.Drawing.Size(79, 22)
        Me.Label_Ext_Flow.TabIndex = 586
        Me.Label_Ext_Flow.Text = "Err: < 0.0"
        Me.Label_Ext_Flow.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadioButton_Flow_VA
        '
        Me.RadioButton_Flow_VA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_Flow_VA.ForeColor = System.Drawing.Color.Brown
        Me.RadioButton_Flow_VA.Location = New System.Drawing.Point(64, 57)
        Me.RadioButton_Flow_VA.Name = "RadioButton_Flow_VA"
        Me.RadioButton_Flow_VA.Size = New System.Drawing.Size(59, 20)
        Me.RadioButton_Flow_VA.TabIndex = 619
        Me.RadioButton_Flow_VA.Text = "V-mA"
        '
        'Label_StackFlow
        '
        Me.Label_StackFlow.BackColor = System.Drawing.Color.Beige
        Me.Label_StackFlow.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType(((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) _
                        Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_StackFlow.ForeColor = System.Drawing.Color.Brown
        Me.Label_StackFlow.Location = New System.Drawing.Point(-3, 5)
        Me.Label_StackFlow.Name = "Label_StackFlow"
        Me.Label_StackFlow.Size = New System.Drawing.Size(53, 36)
        Me.Label_StackFlow.TabIndex = 135
        Me.Label_StackFlow.Text = "Stack Flow"
        Me.Label_StackFlow.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Linear_Input
        '
        Me.Label_Linear_Input.BackColor = System.Drawing.Color.Beige
        Me.Label_Linear_Input.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Linear_Input.ForeColor = System.Drawing.Color.Black
        Me.Label_Linear_Input.Location = New System.Drawing.Point(13, 76)
        Me.Label_Linear_Input.Name = "Label_Linear_Input"
        Me.Label_Linear_Input.Size = New System.Drawing.Size(109, 16)
        Me.Label_Linear_Input.TabIndex = 621
        Me.Label_Linear_Input.Text = "* Non-Linear Input"
        Me.Label_Linear_Input.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton_Flow_Unit
        '
        Me.RadioButton_Flow_Unit.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_Flow_Unit.Checked = True
        Me.RadioButton_Flow_Unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_Flow_Unit.ForeColor = System.Drawing.Color.Brown
        Me.RadioButton_Flow_Unit.Location = New System.Drawing.Point(11, 57)
        Me.RadioButton_Flow_Unit.Name = "RadioButton_Flow_Unit"
        Me.RadioButton_Flow_Unit.Size = New System.Drawing.Size(56, 20)
        Me.RadioButton_Flow_Unit.TabIndex = 620
        Me.RadioButton_Flow_Unit.TabStop = True
        Me.RadioButton_Flow_Unit.Text = "Unit"
        Me.RadioButton_Flow_Unit.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Beige
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Brown
        Me.Label7.Location = New System.Drawing.Point(65, 12)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(43, 40)
        Me.Label7.TabIndex = 623
        Me.Label7.Text = "n/a"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label_CF_Val
        '
        Me.Label_CF_Val.BackColor = System.Drawing.Color.Beige
        Me.Label_CF_Val.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_CF_Val.ForeColor = System.Drawing.Color.Black
        Me.Label_CF_Val.Location = New System.Drawing.Point(138, 66)
        Me.Label_CF_Val.Name = "Label_CF_Val"
        Me.Label_CF_Val.Size = New System.Drawing.Size(97, 17)
        Me.Label_CF_Val.TabIndex = 661
        Me.Label_CF_Val.Text = "500 CCM"
        Me.Label_CF_Val.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_CF
        '
        Me.Label_CF.BackColor = System.Drawing.Color.Beige
        Me.Label_CF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_CF.ForeColor = System.Drawing.Color.Black
        Me.Label_CF.Location = New System.Drawing.Point(144, 34)
        Me.Label_CF.Name = "Label_CF"
        Me.Label_CF.Size = New System.Drawing.Size(86, 18)
        Me.Label_CF.TabIndex = 660
        Me.Label_CF.Text = "Constant Flow"
        Me.Label_CF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Beige
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label28.Location = New System.Drawing.Point(1, 84)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(54, 16)
        Me.Label28.TabIndex = 590
        Me.Label28.Text = "Trap"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TC_Trap
        '
        Me.Label_TC_Trap.BackColor = System.Drawing.Color.Honeydew
        Me.Label_TC_Trap.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TC_Trap.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_Trap.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_TC_Trap.Location = New System.Drawing.Point(57, 82)
        Me.Label_TC_Trap.Name = "Label_TC_Trap"
        Me.Label_TC_Trap.Size = New System.Drawing.Size(62, 22)
        Me.Label_TC_Trap.TabIndex = 589
        Me.Label_TC_Trap.Text = "222.C"
        Me.Label_TC_Trap.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TC_Stack
        '
        Me.Label_TC_Stack.BackColor = System.Drawing.Color.Honeydew
        Me.Label_TC_Stack.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TC_Stack.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_Stack.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_TC_Stack.Location = New System.Drawing.Point(57, 26)
        Me.Label_TC_Stack.Name = "Label_TC_Stack"
        Me.Label_TC_Stack.Size = New System.Drawing.Size(62, 22)
        Me.Label_TC_Stack.TabIndex = 582
        Me.Label_TC_Stack.Text = "999°F"
        Me.Label_TC_Stack.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TC_Aux
        '
        Me.Label_TC_Aux.BackColor = System.Drawing.Color.Honeydew
        Me.Label_TC_Aux.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TC_Aux.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_Aux.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_TC_Aux.Location = New System.Drawing.Point(57, 138)
        Me.Label_TC_Aux.Name = "Label_TC_Aux"
        Me.Label_TC_Aux.Size = New System.Drawing.Size(62, 22)
        Me.Label_TC_Aux.TabIndex = 585
        Me.Label_TC_Aux.Text = "2000"
        Me.Label_TC_Aux.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TC_Chiller
        '
        Me.Label_TC_Chiller.BackColor = System.Drawing.Color.Honeydew
        Me.Label_TC_Chiller.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TC_Chiller.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_Chiller.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_TC_Chiller.Location = New System.Drawing.Point(57, 110)
        Me.Label_TC_Chiller.Name = "Label_TC_Chiller"
        Me.Label_TC_Chiller.Size = New System.Drawing.Size(62, 22)
        Me.Label_TC_Chiller.TabIndex = 584
        Me.Label_TC_Chiller.Text = "2000"
        Me.Label_TC_Chiller.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TC_Probe
        '
        Me.Label_TC_Probe.BackColor = System.Drawing.Color.Honeydew
        Me.Label_TC_Probe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TC_Probe.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_Probe.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_TC_Probe.Location = New System.Drawing.Point(57, 54)
        Me.Label_TC_Probe.Name = "Label_TC_Probe"
        Me.Label_TC_Probe.Size = New System.Drawing.Size(62, 22)
        Me.Label_TC_Probe.TabIndex = 583
        Me.Label_TC_Probe.Text = "2000"
        Me.Label_TC_Probe.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_External_Input
        '
        Me.Label_External_Input.BackColor = System.Drawing.Color.Beige
        Me.Label_External_Input.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_External_Input.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_External_Input.Location = New System.Drawing.Point(82, -6)
        Me.Label_External_Input.Name = "Label_External_Input"
        Me.Label_External_Input.Size = New System.Drawing.Size(120, 24)
        Me.Label_External_Input.TabIndex = 138
        Me.Label_External_Input.Text = "External Inputs"
        Me.Label_External_Input.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox_Ext_MAC
        '
        Me.GroupBox_Ext_MAC.Controls.Add(Me.Label_Ext_Modbus_MAC)
        Me.GroupBox_Ext_MAC.Controls.Add(Me.RadioButton_MAC_Unit)
        Me.GroupBox_Ext_MAC.Controls.Add(Me.RadioButton_MAC_VA)
        Me.GroupBox_Ext_MAC.Controls.Add(Me.Label_Ext_Mac)
        Me.GroupBox_Ext_MAC.Controls.Add(Me.Label_Moisture)
        Me.GroupBox_Ext_MAC.Controls.Add(Me.Label9)
        Me.GroupBox_Ext_MAC.Location = New System.Drawing.Point(124, 112)
        Me.GroupBox_Ext_MAC.Name = "GroupBox_Ext_MAC"
        Me.GroupBox_Ext_MAC.Size = New System.Drawing.Size(134, 58)
        Me.GroupBox_Ext_MAC.TabIndex = 622
        Me.GroupBox_Ext_MAC.TabStop = False
        '
        'Label_Ext_Modbus_MAC
        '
        Me.Label_Ext_Modbus_MAC.BackColor = System.Drawing.Color.White
        Me.Label_Ext_Modbus_MAC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Ext_Modbus_MAC.ForeColor = System.Drawing.Color.Brown
        Me.Label_Ext_Modbus_MAC.Location = New System.Drawing.Point(48, 34)
        Me.Label_Ext_Modbus_MAC.Name = "Label_Ext_Modbus_MAC"
        Me.Label_Ext_Modbus_MAC.Size = New System.Drawing.Size(83, 19)
        Me.Label_Ext_Modbus_MAC.TabIndex = 639
        Me.Label_Ext_Modbus_MAC.Text = "Constant 99%"
        Me.Label_Ext_Modbus_MAC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton_MAC_Unit
        '
        Me.RadioButton_MAC_Unit.Checked = True
        Me.RadioButton_MAC_Unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_MAC_Unit.ForeColor = System.Drawing.Color.Brown
        Me.RadioButton_MAC_Unit.Location = New System.Drawing.Point(13, 36)
        Me.RadioButton_MAC_Unit.Name = "RadioButton_MAC_Unit"
        Me.RadioButton_MAC_Unit.Size = New System.Drawing.Size(56, 19)
        Me.RadioButton_MAC_Unit.TabIndex = 622
        Me.RadioButton_MAC_Unit.TabStop = True
        Me.RadioButton_MAC_Unit.Text = "%"
        '
        'RadioButton_MAC_VA
        '
        Me.RadioButton_MAC_VA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_MAC_VA.ForeColor = System.Drawing.Color.Brown
        Me.RadioButton_MAC_VA.Location = New System.Drawing.Point(71, 36)
        Me.RadioButton_MAC_VA.Name = "RadioButton_MAC_VA"
        Me.RadioButton_MAC_VA.Size = New System.Drawing.Size(60, 19)
        Me.RadioButton_MAC_VA.TabIndex = 621
        Me.RadioButton_MAC_VA.Text = "V-mA"
        '
        'Label_Ext_Mac
        '
        Me.Label_Ext_Mac.BackColor = System.Drawing.Color.SeaShell
        Me.Label_Ext_Mac.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Ext_Mac.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Ext_Mac.ForeColor = System.Drawing.Color.Brown
        Me.Label_Ext_Mac.Location = New System.Drawing.Point(52, 11)
        Me.Label_Ext_Mac.Name = "Label_Ext_Mac"
        Me.Label_Ext_Mac.Size = New System.Drawing.Size(75, 22)
        Me.Label_Ext_Mac.TabIndex = 588
        Me.Label_Ext_Mac.Text = "Err: < 0.0%"
        Me.Label_Ext_Mac.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Moisture
        '
        Me.Label_Moisture.BackColor = System.Drawing.Color.Beige
        Me.Label_Moisture.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType(((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) _
                        Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Moisture.ForeColor = System.Drawing.Color.Brown
        Me.Label_Moisture.Location = New System.Drawing.Point(1, 13)
        Me.Label_Moisture.Name = "Label_Moisture"
        Me.Label_Moisture.Size = New System.Drawing.Size(54, 16)
        Me.Label_Moisture.TabIndex = 587
        Me.Label_Moisture.Text = "Moist."
        Me.Label_Moisture.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Beige
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Brown
        Me.Label9.Location = New System.Drawing.Point(67, 12)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(43, 30)
        Me.Label9.TabIndex = 624
        Me.Label9.Text = "n/a"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Beige
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(144, 49)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(86, 18)
        Me.Label16.TabIndex = 662
        Me.Label16.Text = "( Initial Rate )"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox_Flow_Cur_Fail_Flow
        '
        Me.TextBox_Flow_Cur_Fail_Flow.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_Flow_Cur_Fail_Flow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_Flow_Cur_Fail_Flow.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Flow_Cur_Fail_Flow.ForeColor = System.Drawing.Color.Red
        Me.TextBox_Flow_Cur_Fail_Flow.Location = New System.Drawing.Point(532, 79)
        Me.TextBox_Flow_Cur_Fail_Flow.Name = "TextBox_Flow_Cur_Fail_Flow"
        Me.TextBox_Flow_Cur_Fail_Flow.Size = New System.Drawing.Size(126, 21)
        Me.TextBox_Flow_Cur_Fail_Flow.TabIndex = 658
        Me.TextBox_Flow_Cur_Fail_Flow.Text = "Current Loop Error"
        Me.TextBox_Flow_Cur_Fail_Flow.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_Flow_Cur_Fail_Flow.Visible = False
        '
        'Label_TC_Internal
        '
        Me.Label_TC_Internal.BackColor = System.Drawing.Color.Honeydew
        Me.Label_TC_Internal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TC_Internal.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_Internal.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_TC_Internal.Location = New System.Drawing.Point(334, 441)
        Me.Label_TC_Internal.Name = "Label_TC_Internal"
        Me.Label_TC_Internal.Size = New System.Drawing.Size(57, 22)
        Me.Label_TC_Internal.TabIndex = 592
        Me.Label_TC_Internal.Text = "999°F"
        Me.Label_TC_Internal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pitot_Tube
        '
        Me.Label_Pitot_Tube.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label_Pitot_Tube.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pitot_Tube.ForeColor = System.Drawing.Color.Black
        Me.Label_Pitot_Tube.Location = New System.Drawing.Point(367, 8)
        Me.Label_Pitot_Tube.Name = "Label_Pitot_Tube"
        Me.Label_Pitot_Tube.Size = New System.Drawing.Size(73, 24)
        Me.Label_Pitot_Tube.TabIndex = 136
        Me.Label_Pitot_Tube.Text = "Pitot Tube"
        Me.Label_Pitot_Tube.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Location = New System.Drawing.Point(630, 28)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(172, 16)
        Me.Label32.TabIndex = 154
        Me.Label32.Text = "Contoso Devices Ltd."
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer_Updates
        '
        Me.Timer_Updates.Enabled = True
        Me.Timer_Updates.Interval = 200
        '
        'Label_Mass_Flow
        '
        Me.Label_Mass_Flow.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label_Mass_Flow.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Mass_Flow.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Mass_Flow.Location = New System.Drawing.Point(638, 273)
        Me.Label_Mass_Flow.Name = "Label_Mass_Flow"
        Me.Label_Mass_Flow.Size = New System.Drawing.Size(154, 18)
        Me.Label_Mass_Flow.TabIndex = 172
        Me.Label_Mass_Flow.Text = "Mass Flow"
        Me.Label_Mass_Flow.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label_Por_A
        '
        Me.Label_Por_A.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_Por_A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Por_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Por_A.ForeColor = System.Drawing.Color.Indigo
        Me.Label_Por_A.Location = New System.Drawing.Point(194, 389)
        Me.Label_Por_A.Name = "Label_Por_A"
        Me.Label_Por_A.Size = New System.Drawing.Size(42, 16)
        Me.Label_Por_A.TabIndex = 174
        Me.Label_Por_A.Text = "100.1"
        Me.Label_Por_A.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Por_B
        '
        Me.Label_Por_B.BackColor = System.Drawing.Color.AliceBlue
        Me.Label_Por_B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Por_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Por_B.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Por_B.Location = New System.Drawing.Point(293, 389)
        Me.Label_Por_B.Name = "Label_Por_B"
        Me.Label_Por_B.Size = New System.Drawing.Size(42, 16)
        Me.Label_Por_B.TabIndex = 175
        Me.Label_Por_B.Text = "100.1"
        Me.Label_Por_B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Vac_A
        '
        Me.Label_Vac_A.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_Vac_A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Vac_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vac_A.ForeColor = System.Drawing.Color.Indigo
        Me.Label_Vac_A.Location = New System.Drawing.Point(68, 444)
        Me.Label_Vac_A.Name = "Label_Vac_A"
        Me.Label_Vac_A.Size = New System.Drawing.Size(50, 16)
        Me.Label_Vac_A.TabIndex = 214
        Me.Label_Vac_A.Text = "10.3"
        Me.Label_Vac_A.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Vac_B
        '
        Me.Label_Vac_B.BackColor = System.Drawing.Color.AliceBlue
        Me.Label_Vac_B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Vac_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vac_B.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Vac_B.Location = New System.Drawing.Point(122, 444)
        Me.Label_Vac_B.Name = "Label_Vac_B"
        Me.Label_Vac_B.Size = New System.Drawing.Size(50, 16)
        Me.Label_Vac_B.TabIndex = 215
        Me.Label_Vac_B.Text = "10.2"
        Me.Label_Vac_B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_DeltaP_10
        '
        Me.Label_DeltaP_10.BackColor = System.Drawing.Color.Honeydew
        Me.Label_DeltaP_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_DeltaP_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DeltaP_10.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_DeltaP_10.Location = New System.Drawing.Point(40, 73)
        Me.Label_DeltaP_10.Name = "Label_DeltaP_10"
        Me.Label_DeltaP_10.Size = New System.Drawing.Size(52, 22)
        Me.Label_DeltaP_10.TabIndex = 294
        Me.Label_DeltaP_10.Text = "99.99"
        Me.Label_DeltaP_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button_Run
        '
        Me.Button_Run.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Run.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Run.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button_Run.Location = New System.Drawing.Point(1, 1)
        Me.Button_Run.Name = "Button_Run"
        Me.Button_Run.Size = New System.Drawing.Size(120, 24)
        Me.Button_Run.TabIndex = 329
        Me.Button_Run.Text = "Post-Leak Test"
        Me.Button_Run.UseVisualStyleBackColor = False
        '
        'Label_Stat
        '
        Me.Label_Stat.BackColor = System.Drawing.Color.Maroon
        Me.Label_Stat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Stat.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Stat.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label_Stat.Location = New System.Drawing.Point(220, 215)
        Me.Label_Stat.Name = "Label_Stat"
        Me.Label_Stat.Size = New System.Drawing.Size(296, 21)
        Me.Label_Stat.TabIndex = 365
        Me.Label_Stat.Text = "Loading..."
        Me.Label_Stat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button_End_Run
        '
        Me.Button_End_Run.BackColor = System.Drawing.SystemColors.Control
        Me.Button_End_Run.Enabled = False
        Me.Button_End_Run.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_End_Run.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button_End_Run.Location = New System.Drawing.Point(173, 1)
        Me.Button_End_Run.Name = "Button_End_Run"
        Me.Button_End_Run.Size = New System.Drawing.Size(119, 24)
        Me.Button_End_Run.TabIndex = 392
        Me.Button_End_Run.Text = "End Test"
        Me.Button_End_Run.UseVisualStyleBackColor = False
        '
        'Button_end
        '
        Me.Button_end.BackColor = System.Drawing.SystemColors.Control
        Me.Button_end.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_end.ForeColor = System.Drawing.Color.Blue
        Me.Button_end.Location = New System.Drawing.Point(745, 3)
        Me.Button_end.Name = "Button_end"
        Me.Button_end.Padding = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.Button_end.Size = New System.Drawing.Size(56, 43)
        Me.Button_end.TabIndex = 394
        Me.Button_end.Text = "Close"
        Me.Button_end.UseVisualStyleBackColor = False
        '
        'Label_Target_
        '
        Me.Label_Target_.BackColor = System.Drawing.Color.Transparent
        Me.Label_Target_.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Target_.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_Target_.Location = New System.Drawing.Point(-13, 26)
        Me.Label_Target_.Name = "Label_Target_"
        Me.Label_Target_.Size = New System.Drawing.Size(118, 17)
        Me.Label_Target_.TabIndex = 407
        Me.Label_Target_.Text = "Flow Rate Initial"
        Me.Label_Target_.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Time_Remain
        '
        Me.Label_Time_Remain.BackColor = System.Drawing.Color.PapayaWhip
        Me.Label_Time_Remain.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Time_Remain.ForeColor = System.Drawing.Color.Maroon
        Me.Label_Time_Remain.Location = New System.Drawing.Point(224, 240)
        Me.Label_Time_Remain.Name = "Label_Time_Remain"
        Me.Label_Time_Remain.Size = New System.Drawing.Size(284, 15)
        Me.Label_Time_Remain.TabIndex = 421
        Me.Label_Time_Remain.Text = "2"
        Me.Label_Time_Remain.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label_Time_Rem
        '
        Me.Label_Time_Rem.BackColor = System.Drawing.Color.PapayaWhip
        Me.Label_Time_Rem.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Time_Rem.ForeColor = System.Drawing.Color.Maroon
        Me.Label_Time_Rem.Location = New System.Drawing.Point(226, 257)
        Me.Label_Time_Rem.Name = "Label_Time_Rem"
        Me.Label_Time_Rem.Size = New System.Drawing.Size(285, 18)
        Me.Label_Time_Rem.TabIndex = 434
        Me.Label_Time_Rem.Text = "Waiting for External Signal to continue"
        Me.Label_Time_Rem.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label_Profile
        '
        Me.Label_Profile.BackColor = System.Drawing.Color.Transparent
        Me.Label_Profile.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Profile.ForeColor = System.Drawing.Color.Maroon
        Me.Label_Profile.Location = New System.Drawing.Point(22, 25)
        Me.Label_Profile.Name = "Label_Profile"
        Me.Label_Profile.Size = New System.Drawing.Size(96, 17)
        Me.Label_Profile.TabIndex = 448
        Me.Label_Profile.Text = "Profile Name:"
        Me.Label_Profile.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_ProfileName
        '
        Me.Label_ProfileName.BackColor = System.Drawing.Color.Transparent
        Me.Label_ProfileName.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ProfileName.ForeColor = System.Drawing.Color.Maroon
        Me.Label_ProfileName.Location = New System.Drawing.Point(121, 24)
        Me.Label_ProfileName.Name = "Label_ProfileName"
        Me.Label_ProfileName.Size = New System.Drawing.Size(488, 18)
        Me.Label_ProfileName.TabIndex = 450
        Me.Label_ProfileName.Text = "."
        Me.Label_ProfileName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Slot
        '
        Me.Label_Slot.BackColor = System.Drawing.Color.Transparent
        Me.Label_Slot.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Slot.ForeColor = System.Drawing.Color.Maroon
        Me.Label_Slot.Location = New System.Drawing.Point(624, 3)
        Me.Label_Slot.Name = "Label_Slot"
        Me.Label_Slot.Size = New System.Drawing.Size(30, 17)
        Me.Label_Slot.TabIndex = 451
        Me.Label_Slot.Text = "."
        Me.Label_Slot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Delta_
        '
        Me.Label_Delta_.BackColor = System.Drawing.Color.Transparent
        Me.Label_Delta_.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Delta_.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_Delta_.Location = New System.Drawing.Point(4, 66)
        Me.Label_Delta_.Name = "Label_Delta_"
        Me.Label_Delta_.Size = New System.Drawing.Size(96, 17)
        Me.Label_Delta_.TabIndex = 463
        Me.Label_Delta_.Text = "Pro. Adjust"
        Me.Label_Delta_.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Maintain_
        '
        Me.Label_Maintain_.BackColor = System.Drawing.Color.Transparent
        Me.Label_Maintain_.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Maintain_.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_Maintain_.Location = New System.Drawing.Point(-3, -1)
        Me.Label_Maintain_.Name = "Label_Maintain_"
        Me.Label_Maintain_.Size = New System.Drawing.Size(122, 21)
        Me.Label_Maintain_.TabIndex = 464
        Me.Label_Maintain_.Text = "Target Flow Rate:"
        Me.Label_Maintain_.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Base_Line_
        '
        Me.Label_Base_Line_.BackColor = System.Drawing.Color.Transparent
        Me.Label_Base_Line_.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Base_Line_.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_Base_Line_.Location = New System.Drawing.Point(-4, 46)
        Me.Label_Base_Line_.Name = "Label_Base_Line_"
        Me.Label_Base_Line_.Size = New System.Drawing.Size(104, 17)
        Me.Label_Base_Line_.TabIndex = 504
        Me.Label_Base_Line_.Text = "Flow Base Line"
        Me.Label_Base_Line_.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Stack_Flow_
        '
        Me.Label_Stack_Flow_.BackColor = System.Drawing.Color.Transparent
        Me.Label_Stack_Flow_.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Stack_Flow_.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_Stack_Flow_.Location = New System.Drawing.Point(13, 106)
        Me.Label_Stack_Flow_.Name = "Label_Stack_Flow_"
        Me.Label_Stack_Flow_.Size = New System.Drawing.Size(85, 17)
        Me.Label_Stack_Flow_.TabIndex = 506
        Me.Label_Stack_Flow_.Text = "Stack Flow"
        Me.Label_Stack_Flow_.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Per_
        '
        Me.Label_Per_.BackColor = System.Drawing.Color.Transparent
        Me.Label_Per_.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Per_.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_Per_.Location = New System.Drawing.Point(25, 86)
        Me.Label_Per_.Name = "Label_Per_"
        Me.Label_Per_.Size = New System.Drawing.Size(74, 17)
        Me.Label_Per_.TabIndex = 510
        Me.Label_Per_.Text = "% Change"
        Me.Label_Per_.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Maroon
        Me.Label33.Location = New System.Drawing.Point(508, 3)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(120, 17)
        Me.Label33.TabIndex = 524
        Me.Label33.Text = "Memory Slot #:"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Time
        '
        Me.Label_Time.BackColor = System.Drawing.Color.PapayaWhip
        Me.Label_Time.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Time.ForeColor = System.Drawing.Color.Black
        Me.Label_Time.Location = New System.Drawing.Point(222, 279)
        Me.Label_Time.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Time.Name = "Label_Time"
        Me.Label_Time.Size = New System.Drawing.Size(293, 18)
        Me.Label_Time.TabIndex = 535
        Me.Label_Time.Text = "11/11/2006  20:10:10"
        Me.Label_Time.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Status
        '
        Me.Label_Status.BackColor = System.Drawing.Color.PapayaWhip
        Me.Label_Status.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Status.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Status.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_Status.Location = New System.Drawing.Point(220, 237)
        Me.Label_Status.Name = "Label_Status"
        Me.Label_Status.Size = New System.Drawing.Size(296, 63)
        Me.Label_Status.TabIndex = 348
        Me.Label_Status.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.LavenderBlush
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label_Scale_A)
        Me.Panel4.Controls.Add(Me.TrackBar_A)
        Me.Panel4.Location = New System.Drawing.Point(68, 294)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(50, 150)
        Me.Panel4.TabIndex = 575
        '
        'Label_Scale_A
        '
        Me.Label_Scale_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label_Scale_A.ForeColor = System.Drawing.Color.Purple
        Me.Label_Scale_A.Location = New System.Drawing.Point(30, 7)
        Me.Label_Scale_A.Name = "Label_Scale_A"
        Me.Label_Scale_A.Size = New System.Drawing.Size(19, 134)
        Me.Label_Scale_A.TabIndex = 552
        Me.Label_Scale_A.Text = "50 45 40 35 30 25 20 15 10   5   0"
        '
        'TrackBar_A
        '
        Me.TrackBar_A.Location = New System.Drawing.Point(2, 0)
        Me.TrackBar_A.Maximum = 20
        Me.TrackBar_A.Name = "TrackBar_A"
        Me.TrackBar_A.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar_A.Size = New System.Drawing.Size(45, 149)
        Me.TrackBar_A.TabIndex = 551
        Me.TrackBar_A.TickFrequency = 2
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label_Scale_B)
        Me.Panel2.Controls.Add(Me.TrackBar_B)
        Me.Panel2.Location = New System.Drawing.Point(122, 294)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(50, 150)
        Me.Panel2.TabIndex = 576
        '
        'Label_Scale_B
        '
        Me.Label_Scale_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label_Scale_B.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Scale_B.Location = New System.Drawing.Point(31, 7)
        Me.Label_Scale_B.Name = "Label_Scale_B"
        Me.Label_Scale_B.Size = New System.Drawing.Size(20, 134)
        Me.Label_Scale_B.TabIndex = 552
        Me.Label_Scale_B.Text = "20 18 16 14 12 10   8   6   4   2   0"
        '
        'TrackBar_B
        '
        Me.TrackBar_B.Location = New System.Drawing.Point(3, 0)
        Me.TrackBar_B.Maximum = 20
        Me.TrackBar_B.Name = "TrackBar_B"
        Me.TrackBar_B.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar_B.Size = New System.Drawing.Size(45, 149)
        Me.TrackBar_B.TabIndex = 551
        Me.TrackBar_B.TickFrequency = 2
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Honeydew
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label_Flow_Scale)
        Me.Panel3.Controls.Add(Me.TrackBar_Flow_Rate)
        Me.Panel3.Location = New System.Drawing.Point(1, 28)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(128, 51)
        Me.Panel3.TabIndex = 577
        '
        'Label_Flow_Scale
        '
        Me.Label_Flow_Scale.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Flow_Scale.ForeColor = System.Drawing.Color.LimeGreen
        Me.Label_Flow_Scale.Location = New System.Drawing.Point(7, 31)
        Me.Label_Flow_Scale.Name = "Label_Flow_Scale"
        Me.Label_Flow_Scale.Size = New System.Drawing.Size(120, 11)
        Me.Label_Flow_Scale.TabIndex = 1
        Me.Label_Flow_Scale.Text = "0   1 2 3 4 5"
        '
        'TrackBar_Flow_Rate
        '
        Me.TrackBar_Flow_Rate.Location = New System.Drawing.Point(1, 1)
        Me.TrackBar_Flow_Rate.Maximum = 50
        Me.TrackBar_Flow_Rate.Name = "TrackBar_Flow_Rate"
        Me.TrackBar_Flow_Rate.Size = New System.Drawing.Size(123, 45)
        Me.TrackBar_Flow_Rate.TabIndex = 0
        Me.TrackBar_Flow_Rate.TickFrequency = 5
        '
        'Label_TC_Gas_A
        '
        Me.Label_TC_Gas_A.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_TC_Gas_A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TC_Gas_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_Gas_A.ForeColor = System.Drawing.Color.Purple
        Me.Label_TC_Gas_A.Location = New System.Drawing.Point(560, 249)
        Me.Label_TC_Gas_A.Name = "Label_TC_Gas_A"
        Me.Label_TC_Gas_A.Size = New System.Drawing.Size(58, 22)
        Me.Label_TC_Gas_A.TabIndex = 578
        Me.Label_TC_Gas_A.Text = "999°F"
        Me.Label_TC_Gas_A.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TC_Gas_B
        '
        Me.Label_TC_Gas_B.BackColor = System.Drawing.Color.AliceBlue
        Me.Label_TC_Gas_B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TC_Gas_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_Gas_B.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_TC_Gas_B.Location = New System.Drawing.Point(560, 272)
        Me.Label_TC_Gas_B.Name = "Label_TC_Gas_B"
        Me.Label_TC_Gas_B.Size = New System.Drawing.Size(58, 22)
        Me.Label_TC_Gas_B.TabIndex = 579
        Me.Label_TC_Gas_B.Text = "200F"
        Me.Label_TC_Gas_B.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_MassFlow_B
        '
        Me.Label_MassFlow_B.BackColor = System.Drawing.Color.AliceBlue
        Me.Label_MassFlow_B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_MassFlow_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_MassFlow_B.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_MassFlow_B.Location = New System.Drawing.Point(722, 249)
        Me.Label_MassFlow_B.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_MassFlow_B.Name = "Label_MassFlow_B"
        Me.Label_MassFlow_B.Size = New System.Drawing.Size(52, 22)
        Me.Label_MassFlow_B.TabIndex = 581
        Me.Label_MassFlow_B.Text = "1000"
        Me.Label_MassFlow_B.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_MassFlow_A
        '
        Me.Label_MassFlow_A.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_MassFlow_A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_MassFlow_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_MassFlow_A.ForeColor = System.Drawing.Color.Purple
        Me.Label_MassFlow_A.Location = New System.Drawing.Point(649, 249)
        Me.Label_MassFlow_A.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_MassFlow_A.Name = "Label_MassFlow_A"
        Me.Label_MassFlow_A.Size = New System.Drawing.Size(52, 22)
        Me.Label_MassFlow_A.TabIndex = 580
        Me.Label_MassFlow_A.Text = "2000"
        Me.Label_MassFlow_A.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Baro
        '
        Me.Label_Baro.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Baro.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Baro.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Baro.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Baro.Location = New System.Drawing.Point(270, 170)
        Me.Label_Baro.Name = "Label_Baro"
        Me.Label_Baro.Size = New System.Drawing.Size(58, 22)
        Me.Label_Baro.TabIndex = 586
        Me.Label_Baro.Text = "29.92"
        Me.Label_Baro.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Gas_Counter_A
        '
        Me.Label_Gas_Counter_A.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_Gas_Counter_A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Gas_Counter_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label_Gas_Counter_A.ForeColor = System.Drawing.Color.Purple
        Me.Label_Gas_Counter_A.Location = New System.Drawing.Point(521, 439)
        Me.Label_Gas_Counter_A.Name = "Label_Gas_Counter_A"
        Me.Label_Gas_Counter_A.Size = New System.Drawing.Size(106, 22)
        Me.Label_Gas_Counter_A.TabIndex = 587
        Me.Label_Gas_Counter_A.Text = "444444.444"
        Me.Label_Gas_Counter_A.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Gas_Counter_b
        '
        Me.Label_Gas_Counter_b.BackColor = System.Drawing.Color.AliceBlue
        Me.Label_Gas_Counter_b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Gas_Counter_b.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label_Gas_Counter_b.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Gas_Counter_b.Location = New System.Drawing.Point(521, 462)
        Me.Label_Gas_Counter_b.Name = "Label_Gas_Counter_b"
        Me.Label_Gas_Counter_b.Size = New System.Drawing.Size(106, 22)
        Me.Label_Gas_Counter_b.TabIndex = 588
        Me.Label_Gas_Counter_b.Text = "123456.123"
        Me.Label_Gas_Counter_b.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Purple
        Me.Label34.Location = New System.Drawing.Point(493, 440)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(23, 18)
        Me.Label34.TabIndex = 589
        Me.Label34.Text = "A"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label44.Location = New System.Drawing.Point(493, 460)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(23, 22)
        Me.Label44.TabIndex = 590
        Me.Label44.Text = "B"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Purple
        Me.Label45.Location = New System.Drawing.Point(627, 252)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(23, 14)
        Me.Label45.TabIndex = 591
        Me.Label45.Text = "A"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label46.Location = New System.Drawing.Point(700, 251)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(23, 18)
        Me.Label46.TabIndex = 592
        Me.Label46.Text = "B"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_A_Vac_A
        '
        Me.Label_A_Vac_A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label_A_Vac_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_A_Vac_A.ForeColor = System.Drawing.Color.Purple
        Me.Label_A_Vac_A.Location = New System.Drawing.Point(85, 273)
        Me.Label_A_Vac_A.Name = "Label_A_Vac_A"
        Me.Label_A_Vac_A.Size = New System.Drawing.Size(21, 20)
        Me.Label_A_Vac_A.TabIndex = 593
        Me.Label_A_Vac_A.Text = "A"
        Me.Label_A_Vac_A.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label_A_Vac_B
        '
        Me.Label_A_Vac_B.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label_A_Vac_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_A_Vac_B.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_A_Vac_B.Location = New System.Drawing.Point(140, 273)
        Me.Label_A_Vac_B.Name = "Label_A_Vac_B"
        Me.Label_A_Vac_B.Size = New System.Drawing.Size(21, 20)
        Me.Label_A_Vac_B.TabIndex = 594
        Me.Label_A_Vac_B.Text = "B"
        Me.Label_A_Vac_B.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label17.Location = New System.Drawing.Point(534, 276)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(23, 18)
        Me.Label17.TabIndex = 596
        Me.Label17.Text = "B"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Purple
        Me.Label47.Location = New System.Drawing.Point(534, 252)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(23, 14)
        Me.Label47.TabIndex = 595
        Me.Label47.Text = "A"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Maintain
        '
        Me.Label_Maintain.BackColor = System.Drawing.Color.Transparent
        Me.Label_Maintain.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Maintain.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_Maintain.Location = New System.Drawing.Point(115, -2)
        Me.Label_Maintain.Name = "Label_Maintain"
        Me.Label_Maintain.Size = New System.Drawing.Size(50, 21)
        Me.Label_Maintain.TabIndex = 597
        Me.Label_Maintain.Text = "9999"
        Me.Label_Maintain.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Target
        '
        Me.Label_Target.BackColor = System.Drawing.Color.Transparent
        Me.Label_Target.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Target.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_Target.Location = New System.Drawing.Point(101, 26)
        Me.Label_Target.Name = "Label_Target"
        Me.Label_Target.Size = New System.Drawing.Size(55, 17)
        Me.Label_Target.TabIndex = 598
        Me.Label_Target.Text = "-?-"
        Me.Label_Target.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Stack_Flow
        '
        Me.Label_Stack_Flow.BackColor = System.Drawing.Color.Transparent
        Me.Label_Stack_Flow.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Stack_Flow.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_Stack_Flow.Location = New System.Drawing.Point(90, 106)
        Me.Label_Stack_Flow.Name = "Label_Stack_Flow"
        Me.Label_Stack_Flow.Size = New System.Drawing.Size(71, 17)
        Me.Label_Stack_Flow.TabIndex = 599
        Me.Label_Stack_Flow.Text = "20.99mA"
        Me.Label_Stack_Flow.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Base_Line
        '
        Me.Label_Base_Line.BackColor = System.Drawing.Color.Transparent
        Me.Label_Base_Line.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Base_Line.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_Base_Line.Location = New System.Drawing.Point(85, 46)
        Me.Label_Base_Line.Name = "Label_Base_Line"
        Me.Label_Base_Line.Size = New System.Drawing.Size(75, 17)
        Me.Label_Base_Line.TabIndex = 600
        Me.Label_Base_Line.Text = "-?-"
        Me.Label_Base_Line.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Per
        '
        Me.Label_Per.BackColor = System.Drawing.Color.Transparent
        Me.Label_Per.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Per.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_Per.Location = New System.Drawing.Point(95, 86)
        Me.Label_Per.Name = "Label_Per"
        Me.Label_Per.Size = New System.Drawing.Size(65, 17)
        Me.Label_Per.TabIndex = 601
        Me.Label_Per.Text = "-?-"
        Me.Label_Per.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Delta
        '
        Me.Label_Delta.BackColor = System.Drawing.Color.Transparent
        Me.Label_Delta.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Delta.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_Delta.Location = New System.Drawing.Point(105, 66)
        Me.Label_Delta.Name = "Label_Delta"
        Me.Label_Delta.Size = New System.Drawing.Size(55, 17)
        Me.Label_Delta.TabIndex = 602
        Me.Label_Delta.Text = "-?-"
        Me.Label_Delta.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label18.Location = New System.Drawing.Point(309, 370)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(17, 19)
        Me.Label18.TabIndex = 604
        Me.Label18.Text = "B"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Purple
        Me.Label35.Location = New System.Drawing.Point(201, 372)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(23, 14)
        Me.Label35.TabIndex = 603
        Me.Label35.Text = "A"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gray
        Me.Panel1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Panel1.Location = New System.Drawing.Point(225, 220)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(294, 110)
        Me.Panel1.TabIndex = 548
        '
        'Button_Stat
        '
        Me.Button_Stat.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Stat.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Stat.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button_Stat.Location = New System.Drawing.Point(739, 477)
        Me.Button_Stat.Name = "Button_Stat"
        Me.Button_Stat.Size = New System.Drawing.Size(55, 26)
        Me.Button_Stat.TabIndex = 605
        Me.Button_Stat.Text = "Stats"
        Me.Button_Stat.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(14, 5)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(105, 17)
        Me.Label3.TabIndex = 607
        Me.Label3.Text = "Cartridge ID-A:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Cartridge_A
        '
        Me.Label_Cartridge_A.BackColor = System.Drawing.Color.Transparent
        Me.Label_Cartridge_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Cartridge_A.ForeColor = System.Drawing.Color.Maroon
        Me.Label_Cartridge_A.Location = New System.Drawing.Point(115, 4)
        Me.Label_Cartridge_A.Name = "Label_Cartridge_A"
        Me.Label_Cartridge_A.Size = New System.Drawing.Size(154, 17)
        Me.Label_Cartridge_A.TabIndex = 606
        Me.Label_Cartridge_A.Text = "."
        '
        'Label_Cartridge_B
        '
        Me.Label_Cartridge_B.BackColor = System.Drawing.Color.Transparent
        Me.Label_Cartridge_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Cartridge_B.ForeColor = System.Drawing.Color.Maroon
        Me.Label_Cartridge_B.Location = New System.Drawing.Point(357, 3)
        Me.Label_Cartridge_B.Name = "Label_Cartridge_B"
        Me.Label_Cartridge_B.Size = New System.Drawing.Size(154, 17)
        Me.Label_Cartridge_B.TabIndex = 608
        Me.Label_Cartridge_B.Text = "."
        '
        'Label_Dry_Gas_Start
        '
        Me.Label_Dry_Gas_Start.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label_Dry_Gas_Start.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Dry_Gas_Start.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Dry_Gas_Start.Location = New System.Drawing.Point(412, 400)
        Me.Label_Dry_Gas_Start.Name = "Label_Dry_Gas_Start"
        Me.Label_Dry_Gas_Start.Size = New System.Drawing.Size(97, 40)
        Me.Label_Dry_Gas_Start.TabIndex = 610
        Me.Label_Dry_Gas_Start.Text = "Dry Gas  Start (m  )"
        Me.Label_Dry_Gas_Start.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Start_DGM_A
        '
        Me.Label_Start_DGM_A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label_Start_DGM_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Start_DGM_A.ForeColor = System.Drawing.Color.MediumOrchid
        Me.Label_Start_DGM_A.Location = New System.Drawing.Point(404, 440)
        Me.Label_Start_DGM_A.Name = "Label_Start_DGM_A"
        Me.Label_Start_DGM_A.Size = New System.Drawing.Size(90, 16)
        Me.Label_Start_DGM_A.TabIndex = 612
        Me.Label_Start_DGM_A.Text = "1234.1234"
        Me.Label_Start_DGM_A.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Start_DGM_B
        '
        Me.Label_Start_DGM_B.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label_Start_DGM_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Start_DGM_B.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.Label_Start_DGM_B.Location = New System.Drawing.Point(404, 462)
        Me.Label_Start_DGM_B.Name = "Label_Start_DGM_B"
        Me.Label_Start_DGM_B.Size = New System.Drawing.Size(90, 16)
        Me.Label_Start_DGM_B.TabIndex = 613
        Me.Label_Start_DGM_B.Text = "1234.1234"
        Me.Label_Start_DGM_B.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Timer_Graph_Update
        '
        Me.Timer_Graph_Update.Enabled = True
        Me.Timer_Graph_Update.Interval = 333
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.SeaShell
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Button_Alarm_Clr)
        Me.Panel5.Controls.Add(Me.Label_Cartridge_B)
        Me.Panel5.Controls.Add(Me.Label37)
        Me.Panel5.Controls.Add(Me.Label_Profile)
        Me.Panel5.Controls.Add(Me.Label3)
        Me.Panel5.Controls.Add(Me.Label33)
        Me.Panel5.Controls.Add(Me.Label_ProfileName)
        Me.Panel5.Controls.Add(Me.Label_Slot)
        Me.Panel5.Controls.Add(Me.Label_Cartridge_A)
        Me.Panel5.Controls.Add(Me.Button_end)
        Me.Panel5.Location = New System.Drawing.Point(-8, 505)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(815, 62)
        Me.Panel5.TabIndex = 614
        '
        'Button_Alarm_Clr
        '
        Me.Button_Alarm_Clr.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Alarm_Clr.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Alarm_Clr.ForeColor = System.Drawing.Color.Maroon
        Me.Button_Alarm_Clr.Location = New System.Drawing.Point(665, 3)
        Me.Button_Alarm_Clr.Name = "Button_Alarm_Clr"
        Me.Button_Alarm_Clr.Size = New System.Drawing.Size(63, 43)
        Me.Button_Alarm_Clr.TabIndex = 630
        Me.Button_Alarm_Clr.Text = "Clear Alarms"
        Me.Button_Alarm_Clr.UseVisualStyleBackColor = False
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Maroon
        Me.Label37.Location = New System.Drawing.Point(257, 4)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(105, 17)
        Me.Label37.TabIndex = 609
        Me.Label37.Text = "Cartridge ID-B:"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Delta_P_Over
        '
        Me.Label_Delta_P_Over.BackColor = System.Drawing.Color.Yellow
        Me.Label_Delta_P_Over.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Delta_P_Over.ForeColor = System.Drawing.Color.Red
        Me.Label_Delta_P_Over.Location = New System.Drawing.Point(42, 22)
        Me.Label_Delta_P_Over.Name = "Label_Delta_P_Over"
        Me.Label_Delta_P_Over.Size = New System.Drawing.Size(87, 16)
        Me.Label_Delta_P_Over.TabIndex = 615
        Me.Label_Delta_P_Over.Text = "Over Range!"
        Me.Label_Delta_P_Over.Visible = False
        '
        'Label_Stack_Flow_Unit
        '
        Me.Label_Stack_Flow_Unit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label_Stack_Flow_Unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Stack_Flow_Unit.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Stack_Flow_Unit.Location = New System.Drawing.Point(14, 7)
        Me.Label_Stack_Flow_Unit.Name = "Label_Stack_Flow_Unit"
        Me.Label_Stack_Flow_Unit.Size = New System.Drawing.Size(96, 16)
        Me.Label_Stack_Flow_Unit.TabIndex = 619
        Me.Label_Stack_Flow_Unit.Text = "Delta_P"
        Me.Label_Stack_Flow_Unit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_Heater_Control
        '
        Me.Panel_Heater_Control.BackColor = System.Drawing.Color.Beige
        Me.Panel_Heater_Control.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Heater_Control.Controls.Add(Me.Label_Heater_Status)
        Me.Panel_Heater_Control.Controls.Add(Me.Button_Change_Heater_Stage)
        Me.Panel_Heater_Control.Controls.Add(Me.Label_Heater_Control)
        Me.Panel_Heater_Control.Location = New System.Drawing.Point(226, 39)
        Me.Panel_Heater_Control.Name = "Panel_Heater_Control"
        Me.Panel_Heater_Control.Size = New System.Drawing.Size(124, 62)
        Me.Panel_Heater_Control.TabIndex = 620
        Me.Panel_Heater_Control.Visible = False
        '
        'Label_Heater_Status
        '
        Me.Label_Heater_Status.BackColor = System.Drawing.Color.Beige
        Me.Label_Heater_Status.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Heater_Status.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Heater_Status.Location = New System.Drawing.Point(7, 32)
        Me.Label_Heater_Status.Name = "Label_Heater_Status"
        Me.Label_Heater_Status.Size = New System.Drawing.Size(32, 16)
        Me.Label_Heater_Status.TabIndex = 623
        Me.Label_Heater_Status.Text = "ON"
        Me.Label_Heater_Status.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button_Change_Heater_Stage
        '
        Me.Button_Change_Heater_Stage.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Change_Heater_Stage.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button_Change_Heater_Stage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Change_Heater_Stage.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_Change_Heater_Stage.Location = New System.Drawing.Point(45, 30)
        Me.Button_Change_Heater_Stage.Name = "Button_Change_Heater_Stage"
        Me.Button_Change_Heater_Stage.Size = New System.Drawing.Size(65, 20)
        Me.Button_Change_Heater_Stage.TabIndex = 622
        Me.Button_Change_Heater_Stage.Text = "Change"
        Me.Button_Change_Heater_Stage.UseVisualStyleBackColor = False
        '
        'Label_Heater_Control
        '
        Me.Label_Heater_Control.BackColor = System.Drawing.Color.Beige
        Me.Label_Heater_Control.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Heater_Control.ForeColor = System.Drawing.Color.Firebrick
        Me.Label_Heater_Control.Location = New System.Drawing.Point(12, 4)
        Me.Label_Heater_Control.Name = "Label_Heater_Control"
        Me.Label_Heater_Control.Size = New System.Drawing.Size(98, 22)
        Me.Label_Heater_Control.TabIndex = 621
        Me.Label_Heater_Control.Text = "Heater Control"
        Me.Label_Heater_Control.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox_Delta_P
        '
        Me.GroupBox_Delta_P.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.GroupBox_Delta_P.Controls.Add(Me.Label_Delta_P_Over)
        Me.GroupBox_Delta_P.Controls.Add(Me.Label_DeltaP_10)
        Me.GroupBox_Delta_P.Controls.Add(Me.Label_Stack_Flow_Unit)
        Me.GroupBox_Delta_P.Controls.Add(Me.Panel3)
        Me.GroupBox_Delta_P.Location = New System.Drawing.Point(3, 123)
        Me.GroupBox_Delta_P.Name = "GroupBox_Delta_P"
        Me.GroupBox_Delta_P.Size = New System.Drawing.Size(130, 98)
        Me.GroupBox_Delta_P.TabIndex = 621
        Me.GroupBox_Delta_P.TabStop = False
        '
        'Panel_Porportional
        '
        Me.Panel_Porportional.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel_Porportional.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Porportional.Controls.Add(Me.Label_Man_Changed)
        Me.Panel_Porportional.Controls.Add(Me.Label13)
        Me.Panel_Porportional.Controls.Add(Me.Label_Delta_)
        Me.Panel_Porportional.Controls.Add(Me.Label_Stack_Flow_)
        Me.Panel_Porportional.Controls.Add(Me.Label_Per_)
        Me.Panel_Porportional.Controls.Add(Me.Label_Per)
        Me.Panel_Porportional.Controls.Add(Me.Label_Target)
        Me.Panel_Porportional.Controls.Add(Me.Label_Stack_Flow)
        Me.Panel_Porportional.Controls.Add(Me.Label_Target_)
        Me.Panel_Porportional.Controls.Add(Me.Label_Delta)
        Me.Panel_Porportional.Controls.Add(Me.Label_Base_Line_)
        Me.Panel_Porportional.Controls.Add(Me.Label_Base_Line)
        Me.Panel_Porportional.Location = New System.Drawing.Point(630, 343)
        Me.Panel_Porportional.Name = "Panel_Porportional"
        Me.Panel_Porportional.Size = New System.Drawing.Size(164, 130)
        Me.Panel_Porportional.TabIndex = 622
        '
        'Label_Man_Changed
        '
        Me.Label_Man_Changed.BackColor = System.Drawing.Color.OrangeRed
        Me.Label_Man_Changed.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Man_Changed.ForeColor = System.Drawing.Color.Yellow
        Me.Label_Man_Changed.Location = New System.Drawing.Point(-2, 0)
        Me.Label_Man_Changed.Name = "Label_Man_Changed"
        Me.Label_Man_Changed.Size = New System.Drawing.Size(164, 44)
        Me.Label_Man_Changed.TabIndex = 662
        Me.Label_Man_Changed.Text = "Manually Changed to Constant Flow Rate"
        Me.Label_Man_Changed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_Man_Changed.Visible = False
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.SaddleBrown
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(0, -2)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(162, 25)
        Me.Label13.TabIndex = 603
        Me.Label13.Text = "Porportional "
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(47, 5)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(314, 206)
        Me.PictureBox2.TabIndex = 623
        Me.PictureBox2.TabStop = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Label_Maintain_)
        Me.Panel6.Controls.Add(Me.Label_Maintain)
        Me.Panel6.Location = New System.Drawing.Point(630, 291)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(164, 22)
        Me.Panel6.TabIndex = 625
        '
        'Button_Adjust
        '
        Me.Button_Adjust.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Adjust.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Adjust.ForeColor = System.Drawing.Color.Maroon
        Me.Button_Adjust.Location = New System.Drawing.Point(658, 477)
        Me.Button_Adjust.Name = "Button_Adjust"
        Me.Button_Adjust.Size = New System.Drawing.Size(63, 26)
        Me.Button_Adjust.TabIndex = 626
        Me.Button_Adjust.Text = "Adjust"
        Me.Button_Adjust.UseVisualStyleBackColor = False
        '
        'Label_Vac_MAX_B
        '
        Me.Label_Vac_MAX_B.BackColor = System.Drawing.Color.Transparent
        Me.Label_Vac_MAX_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vac_MAX_B.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.Label_Vac_MAX_B.Location = New System.Drawing.Point(122, 460)
        Me.Label_Vac_MAX_B.Name = "Label_Vac_MAX_B"
        Me.Label_Vac_MAX_B.Size = New System.Drawing.Size(50, 16)
        Me.Label_Vac_MAX_B.TabIndex = 628
        Me.Label_Vac_MAX_B.Text = "10.2"
        Me.Label_Vac_MAX_B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Vac_MAX_A
        '
        Me.Label_Vac_MAX_A.BackColor = System.Drawing.Color.Transparent
        Me.Label_Vac_MAX_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vac_MAX_A.ForeColor = System.Drawing.Color.MediumOrchid
        Me.Label_Vac_MAX_A.Location = New System.Drawing.Point(68, 460)
        Me.Label_Vac_MAX_A.Name = "Label_Vac_MAX_A"
        Me.Label_Vac_MAX_A.Size = New System.Drawing.Size(50, 16)
        Me.Label_Vac_MAX_A.TabIndex = 627
        Me.Label_Vac_MAX_A.Text = "10.3"
        Me.Label_Vac_MAX_A.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Max_Obsed_1
        '
        Me.Label_Max_Obsed_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label_Max_Obsed_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Max_Obsed_1.ForeColor = System.Drawing.Color.Green
        Me.Label_Max_Obsed_1.Location = New System.Drawing.Point(-12, 444)
        Me.Label_Max_Obsed_1.Name = "Label_Max_Obsed_1"
        Me.Label_Max_Obsed_1.Size = New System.Drawing.Size(74, 16)
        Me.Label_Max_Obsed_1.TabIndex = 629
        Me.Label_Max_Obsed_1.Text = "Max. Vac."
        Me.Label_Max_Obsed_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Pwr
        '
        Me.TextBox_Pwr.BackColor = System.Drawing.Color.Red
        Me.TextBox_Pwr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_Pwr.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Pwr.ForeColor = System.Drawing.Color.Yellow
        Me.TextBox_Pwr.Location = New System.Drawing.Point(9, 40)
        Me.TextBox_Pwr.Name = "TextBox_Pwr"
        Me.TextBox_Pwr.Size = New System.Drawing.Size(200, 23)
        Me.TextBox_Pwr.TabIndex = 630
        Me.TextBox_Pwr.Text = "Resumed From Power Failure"
        Me.TextBox_Pwr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_Pwr.Visible = False
        '
        'PictureBox_Connection
        '
        Me.PictureBox_Connection.Image = CType(resources.GetObject("PictureBox_Connection.Image"), System.Drawing.Image)
        Me.PictureBox_Connection.Location = New System.Drawing.Point(9, 404)
        Me.PictureBox_Connection.Name = "PictureBox_Connection"
        Me.PictureBox_Connection.Size = New System.Drawing.Size(40, 32)
        Me.PictureBox_Connection.TabIndex = 631
        Me.PictureBox_Connection.TabStop = False
        Me.PictureBox_Connection.Visible = False
        '
        'TextBox_AL_Modbus
        '
        Me.TextBox_AL_Modbus.BackColor = System.Drawing.Color.Red
        Me.TextBox_AL_Modbus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_AL_Modbus.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_AL_Modbus.ForeColor = System.Drawing.Color.Yellow
        Me.TextBox_AL_Modbus.Location = New System.Drawing.Point(9, 69)
        Me.TextBox_AL_Modbus.Multiline = True
        Me.TextBox_AL_Modbus.Name = "TextBox_AL_Modbus"
        Me.TextBox_AL_Modbus.Size = New System.Drawing.Size(200, 20)
        Me.TextBox_AL_Modbus.TabIndex = 634
        Me.TextBox_AL_Modbus.Text = "MODBUS: Inactivity Timeout."
        Me.TextBox_AL_Modbus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_AL_Modbus.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(248, 155)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(69, 46)
        Me.PictureBox3.TabIndex = 635
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Location = New System.Drawing.Point(226, 153)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(21, 56)
        Me.PictureBox4.TabIndex = 636
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Location = New System.Drawing.Point(173, 407)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(22, 24)
        Me.PictureBox5.TabIndex = 637
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Location = New System.Drawing.Point(196, 409)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(18, 27)
        Me.PictureBox6.TabIndex = 638
        Me.PictureBox6.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox7.Location = New System.Drawing.Point(173, 411)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(18, 47)
        Me.PictureBox7.TabIndex = 639
        Me.PictureBox7.TabStop = False
        '
        'Label_Console_Temp
        '
        Me.Label_Console_Temp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label_Console_Temp.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Console_Temp.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Console_Temp.Location = New System.Drawing.Point(332, 406)
        Me.Label_Console_Temp.Name = "Label_Console_Temp"
        Me.Label_Console_Temp.Size = New System.Drawing.Size(67, 34)
        Me.Label_Console_Temp.TabIndex = 640
        Me.Label_Console_Temp.Text = "Console Temp."
        Me.Label_Console_Temp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(6, 484)
        Me.Label5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label5.Name = "Label5"
        Me.Label5.Padding = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.Label5.Size = New System.Drawing.Size(63, 18)
        Me.Label5.TabIndex = 641
        Me.Label5.Text = ">> Trap"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox_Busy
        '
        Me.TextBox_Busy.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_Busy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_Busy.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Busy.ForeColor = System.Drawing.Color.Red
        Me.TextBox_Busy.Location = New System.Drawing.Point(220, 199)
        Me.TextBox_Busy.Multiline = True
        Me.TextBox_Busy.Name = "TextBox_Busy"
        Me.TextBox_Busy.Size = New System.Drawing.Size(296, 36)
        Me.TextBox_Busy.TabIndex = 642
        Me.TextBox_Busy.Text = "Please wait while the system downloads data.  "
        Me.TextBox_Busy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_Busy.Visible = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox8.Location = New System.Drawing.Point(190, 437)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(7, 13)
        Me.PictureBox8.TabIndex = 643
        Me.PictureBox8.TabStop = False
        '
        'Label_Version
        '
        Me.Label_Version.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label_Version.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Version.ForeColor = System.Drawing.Color.Black
        Me.Label_Version.Location = New System.Drawing.Point(660, 49)
        Me.Label_Version.Name = "Label_Version"
        Me.Label_Version.Size = New System.Drawing.Size(136, 15)
        Me.Label_Version.TabIndex = 645
        Me.Label_Version.Text = "Ver: 71212-999"
        Me.Label_Version.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_A_400
        '
        Me.Label_A_400.AutoSize = True
        Me.Label_A_400.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_A_400.ForeColor = System.Drawing.Color.Black
        Me.Label_A_400.Location = New System.Drawing.Point(645, 197)
        Me.Label_A_400.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_A_400.Name = "Label_A_400"
        Me.Label_A_400.Size = New System.Drawing.Size(25, 13)
        Me.Label_A_400.TabIndex = 646
        Me.Label_A_400.Text = "400"
        Me.Label_A_400.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_A_800
        '
        Me.Label_A_800.AutoSize = True
        Me.Label_A_800.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_A_800.ForeColor = System.Drawing.Color.Black
        Me.Label_A_800.Location = New System.Drawing.Point(644, 165)
        Me.Label_A_800.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_A_800.Name = "Label_A_800"
        Me.Label_A_800.Size = New System.Drawing.Size(25, 13)
        Me.Label_A_800.TabIndex = 647
        Me.Label_A_800.Text = "800"
        Me.Label_A_800.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_A_1200
        '
        Me.Label_A_1200.AutoSize = True
        Me.Label_A_1200.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_A_1200.ForeColor = System.Drawing.Color.Black
        Me.Label_A_1200.Location = New System.Drawing.Point(638, 134)
        Me.Label_A_1200.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_A_1200.Name = "Label_A_1200"
        Me.Label_A_1200.Size = New System.Drawing.Size(31, 13)
        Me.Label_A_1200.TabIndex = 648
        Me.Label_A_1200.Text = "1200"
        Me.Label_A_1200.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_A_1600
        '
        Me.Label_A_1600.AutoSize = True
        Me.Label_A_1600.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_A_1600.ForeColor = System.Drawing.Color.Black
        Me.Label_A_1600.Location = New System.Drawing.Point(638, 102)
        Me.Label_A_1600.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_A_1600.Name = "Label_A_1600"
        Me.Label_A_1600.Size = New System.Drawing.Size(31, 13)
        Me.Label_A_1600.TabIndex = 649
        Me.Label_A_1600.Text = "1600"
        Me.Label_A_1600.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_A_2000
        '
        Me.Label_A_2000.AutoSize = True
        Me.Label_A_2000.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_A_2000.ForeColor = System.Drawing.Color.Black
        Me.Label_A_2000.Location = New System.Drawing.Point(638, 71)
        Me.Label_A_2000.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_A_2000.Name = "Label_A_2000"
        Me.Label_A_2000.Size = New System.Drawing.Size(31, 13)
        Me.Label_A_2000.TabIndex = 650
        Me.Label_A_2000.Text = "2000"
        Me.Label_A_2000.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_B_2000
        '
        Me.Label_B_2000.AutoSize = True
        Me.Label_B_2000.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_B_2000.ForeColor = System.Drawing.Color.Black
        Me.Label_B_2000.Location = New System.Drawing.Point(710, 71)
        Me.Label_B_2000.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_B_2000.Name = "Label_B_2000"
        Me.Label_B_2000.Size = New System.Drawing.Size(31, 13)
        Me.Label_B_2000.TabIndex = 655
        Me.Label_B_2000.Text = "2000"
        Me.Label_B_2000.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_B_1600
        '
        Me.Label_B_1600.AutoSize = True
        Me.Label_B_1600.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_B_1600.ForeColor = System.Drawing.Color.Black
        Me.Label_B_1600.Location = New System.Drawing.Point(710, 102)
        Me.Label_B_1600.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_B_1600.Name = "Label_B_1600"
        Me.Label_B_1600.Size = New System.Drawing.Size(31, 13)
        Me.Label_B_1600.TabIndex = 654
        Me.Label_B_1600.Text = "1600"
        Me.Label_B_1600.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_B_1200
        '
        Me.Label_B_1200.AutoSize = True
        Me.Label_B_1200.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_B_1200.ForeColor = System.Drawing.Color.Black
        Me.Label_B_1200.Location = New System.Drawing.Point(710, 134)
        Me.Label_B_1200.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_B_1200.Name = "Label_B_1200"
        Me.Label_B_1200.Size = New System.Drawing.Size(31, 13)
        Me.Label_B_1200.TabIndex = 653
        Me.Label_B_1200.Text = "1200"
        Me.Label_B_1200.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_B_800
        '
        Me.Label_B_800.AutoSize = True
        Me.Label_B_800.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_B_800.ForeColor = System.Drawing.Color.Black
        Me.Label_B_800.Location = New System.Drawing.Point(716, 165)
        Me.Label_B_800.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_B_800.Name = "Label_B_800"
        Me.Label_B_800.Size = New System.Drawing.Size(25, 13)
        Me.Label_B_800.TabIndex = 652
        Me.Label_B_800.Text = "800"
        Me.Label_B_800.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_B_400
        '
        Me.Label_B_400.AutoSize = True
        Me.Label_B_400.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_B_400.ForeColor = System.Drawing.Color.Black
        Me.Label_B_400.Location = New System.Drawing.Point(717, 197)
        Me.Label_B_400.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_B_400.Name = "Label_B_400"
        Me.Label_B_400.Size = New System.Drawing.Size(25, 13)
        Me.Label_B_400.TabIndex = 651
        Me.Label_B_400.Text = "400"
        Me.Label_B_400.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(657, 227)
        Me.Label11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(13, 13)
        Me.Label11.TabIndex = 656
        Me.Label11.Text = "0"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(729, 227)
        Me.Label15.Margin = New System.Windows.Forms.Padding(0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(13, 13)
        Me.Label15.TabIndex = 657
        Me.Label15.Text = "0"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Totalizer
        '
        Me.Label_Totalizer.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label_Totalizer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Totalizer.ForeColor = System.Drawing.Color.Black
        Me.Label_Totalizer.Location = New System.Drawing.Point(597, 425)
        Me.Label_Totalizer.Name = "Label_Totalizer"
        Me.Label_Totalizer.Size = New System.Drawing.Size(24, 14)
        Me.Label_Totalizer.TabIndex = 658
        Me.Label_Totalizer.Text = "Tol"
        Me.Label_Totalizer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_Totalizer.Visible = False
        '
        'Label_Alarm_Delay
        '
        Me.Label_Alarm_Delay.BackColor = System.Drawing.Color.Transparent
        Me.Label_Alarm_Delay.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Alarm_Delay.Location = New System.Drawing.Point(409, 484)
        Me.Label_Alarm_Delay.Name = "Label_Alarm_Delay"
        Me.Label_Alarm_Delay.Size = New System.Drawing.Size(110, 20)
        Me.Label_Alarm_Delay.TabIndex = 659
        Me.Label_Alarm_Delay.Text = "Alarm Delay: 99"
        Me.Label_Alarm_Delay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label30.Location = New System.Drawing.Point(480, 418)
        Me.Label30.Margin = New System.Windows.Forms.Padding(0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(10, 15)
        Me.Label30.TabIndex = 661
        Me.Label30.Text = "3"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_Help
        '
        Me.Button_Help.BackColor = System.Drawing.Color.Honeydew
        Me.Button_Help.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Help.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Help.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_Help.Location = New System.Drawing.Point(730, 317)
        Me.Button_Help.Name = "Button_Help"
        Me.Button_Help.Size = New System.Drawing.Size(64, 22)
        Me.Button_Help.TabIndex = 662
        Me.Button_Help.Text = "Help"
        Me.Button_Help.UseVisualStyleBackColor = False
        '
        'TextBox_Flow_Cur_Fail_Mac
        '
        Me.TextBox_Flow_Cur_Fail_Mac.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_Flow_Cur_Fail_Mac.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_Flow_Cur_Fail_Mac.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Flow_Cur_Fail_Mac.ForeColor = System.Drawing.Color.Red
        Me.TextBox_Flow_Cur_Fail_Mac.Location = New System.Drawing.Point(536, 176)
        Me.TextBox_Flow_Cur_Fail_Mac.Name = "TextBox_Flow_Cur_Fail_Mac"
        Me.TextBox_Flow_Cur_Fail_Mac.Size = New System.Drawing.Size(126, 21)
        Me.TextBox_Flow_Cur_Fail_Mac.TabIndex = 663
        Me.TextBox_Flow_Cur_Fail_Mac.Text = "Current Loop Error"
        Me.TextBox_Flow_Cur_Fail_Mac.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_Flow_Cur_Fail_Mac.Visible = False
        '
        'TextBox_Baro_Error
        '
        Me.TextBox_Baro_Error.BackColor = System.Drawing.Color.Red
        Me.TextBox_Baro_Error.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_Baro_Error.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Baro_Error.ForeColor = System.Drawing.Color.Yellow
        Me.TextBox_Baro_Error.Location = New System.Drawing.Point(125, 171)
        Me.TextBox_Baro_Error.Multiline = True
        Me.TextBox_Baro_Error.Name = "TextBox_Baro_Error"
        Me.TextBox_Baro_Error.Size = New System.Drawing.Size(145, 20)
        Me.TextBox_Baro_Error.TabIndex = 664
        Me.TextBox_Baro_Error.Text = "Barro Out of Range -->"
        Me.TextBox_Baro_Error.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_Baro_Error.Visible = False
        '
        'Label_Auto_Pause
        '
        Me.Label_Auto_Pause.AutoEllipsis = True
        Me.Label_Auto_Pause.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label_Auto_Pause.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Auto_Pause.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label_Auto_Pause.Location = New System.Drawing.Point(194, 329)
        Me.Label_Auto_Pause.Name = "Label_Auto_Pause"
        Me.Label_Auto_Pause.Size = New System.Drawing.Size(323, 16)
        Me.Label_Auto_Pause.TabIndex = 665
        Me.Label_Auto_Pause.Text = "Auto Pause: 12345"
        Me.Label_Auto_Pause.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_Auto_Pause.Visible = False
        '
        'Button_Why_Paused
        '
        Me.Button_Why_Paused.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Why_Paused.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Why_Paused.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button_Why_Paused.Location = New System.Drawing.Point(121, 1)
        Me.Button_Why_Paused.Name = "Button_Why_Paused"
        Me.Button_Why_Paused.Size = New System.Drawing.Size(17, 24)
        Me.Button_Why_Paused.TabIndex = 666
        Me.Button_Why_Paused.Text = "?"
        Me.Button_Why_Paused.UseVisualStyleBackColor = False
        '
        'Panel_Bottom
        '
        Me.Panel_Bottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Panel_Bottom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Bottom.Controls.Add(Me.Button_Why_Paused)
        Me.Panel_Bottom.Controls.Add(Me.Button_Run)
        Me.Panel_Bottom.Controls.Add(Me.Button_End_Run)
        Me.Panel_Bottom.Location = New System.Drawing.Point(220, 299)
        Me.Panel_Bottom.Name = "Panel_Bottom"
        Me.Panel_Bottom.Size = New System.Drawing.Size(296, 28)
        Me.Panel_Bottom.TabIndex = 666
        '
        'Monitor
        '
        Me.AllowDrop = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(800, 556)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel_Bottom)
        Me.Controls.Add(Me.Label_Auto_Pause)
        Me.Controls.Add(Me.TextBox_Baro_Error)
        Me.Controls.Add(Me.TextBox_Flow_Cur_Fail_Mac)
        Me.Controls.Add(Me.TextBox_Flow_Cur_Fail_Flow)
        Me.Controls.Add(Me.Button_Help)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label_Dry_Gas)
        Me.Controls.Add(Me.Label_Mass_Flow)
        Me.Controls.Add(Me.Label_Alarm_Delay)
        Me.Controls.Add(Me.Label_Totalizer)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label_B_2000)
        Me.Controls.Add(Me.Label_B_1600)
        Me.Controls.Add(Me.Label_B_1200)
        Me.Controls.Add(Me.Label_B_800)
        Me.Controls.Add(Me.Label_B_400)
        Me.Controls.Add(Me.Label_A_2000)
        Me.Controls.Add(Me.Label_A_1600)
        Me.Controls.Add(Me.Label_A_1200)
        Me.Controls.Add(Me.Label_A_800)
        Me.Controls.Add(Me.Label_A_400)
        Me.Controls.Add(Me.Label_Version)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.TextBox_Busy)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label_TC_Internal)
        Me.Controls.Add(Me.Label_Console_Temp)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.GroupBox_Delta_P)
        Me.Controls.Add(Me.TextBox_AL_Modbus)
        Me.Controls.Add(Me.PictureBox_Connection)
        Me.Controls.Add(Me.TextBox_Pwr)
        Me.Controls.Add(Me.Label_Start_DGM_B)
        Me.Controls.Add(Me.Label_Start_DGM_A)
        Me.Controls.Add(Me.Label_MassFlow_B)
        Me.Controls.Add(Me.Label_MassFlow_A)
        Me.Controls.Add(Me.Label_Vac_A)
        Me.Controls.Add(Me.Label_Max_Obsed_1)
        Me.Controls.Add(Me.Label_Por_B)
        Me.Controls.Add(Me.Label_Max_Obsed_2)
        Me.Controls.Add(Me.Label_Vac_MAX_B)
        Me.Controls.Add(Me.Label_Vac_MAX_A)
        Me.Controls.Add(Me.Button_Adjust)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel_Heater_Control)
        Me.Controls.Add(Me.Label_Baro)
        Me.Controls.Add(Me.Label_Baro_Unit)
        Me.Controls.Add(Me.Panel_Porportional)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Label_Dry_Gas_Start)
        Me.Controls.Add(Me.Button_Stat)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label_Time)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label_A_Vac_B)
        Me.Controls.Add(Me.Label_A_Vac_A)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label_Gas_Counter_b)
        Me.Controls.Add(Me.Label_Gas_Counter_A)
        Me.Controls.Add(Me.Label_TC_Gas_B)
        Me.Controls.Add(Me.Label_TC_Gas_A)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Label_Time_Rem)
        Me.Controls.Add(Me.Label_Time_Remain)
        Me.Controls.Add(Me.Label_Status)
        Me.Controls.Add(Me.Label_Stat)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label_Por_A)
        Me.Controls.Add(Me.Label_Vac_B)
        Me.Controls.Add(Me.Label_Porportional_Valves)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label_Pitot_Tube)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label_Dry_Gas_Unit)
        Me.Controls.Add(Me.Label_DGM_Temp)
        Me.Controls.Add(Me.Label_Vac_Unit)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.ForeColor = System.Drawing.Color.OrangeRed
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(810, 588)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(810, 588)
        Me.Name = "Monitor"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "XC6000: Monitor"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox_Ext_Stack_Flow.ResumeLayout(False)
        Me.GroupBox_Ext_MAC.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.TrackBar_A, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.TrackBar_B, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.TrackBar_Flow_Rate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel_Heater_Control.ResumeLayout(False)
        Me.GroupBox_Delta_P.ResumeLayout(False)
        Me.Panel_Porportional.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        CType(Me.PictureBox_Connection, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Bottom.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label_DGM_Temp As System.Windows.Forms.Label
    Friend WithEvents Label_Porportional_Valves As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label_Dry_Gas_Unit As System.Windows.Forms.Label
    Friend WithEvents Label_Dry_Gas As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_StackFlow As System.Windows.Forms.Label
    Friend WithEvents Label_CF_Val As System.Windows.Forms.Label
    Friend WithEvents Label_CF As System.Windows.Forms.Label
    Friend WithEvents Label_External_Input As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Flow_Cur_Fail_Flow As System.Windows.Forms.TextBox
    Friend WithEvents Label_Pitot_Tube As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label_Mass_Flow As System.Windows.Forms.Label
    Friend WithEvents Label_Por_A As System.Windows.Forms.Label
    Friend WithEvents Label_Por_B As System.Windows.Forms.Label
    Friend WithEvents Label_Vac_A As System.Windows.Forms.Label
    Friend WithEvents Label_Vac_B As System.Windows.Forms.Label
    Friend WithEvents Label_DeltaP_10 As System.Windows.Forms.Label
    Friend WithEvents Label_Stat As System.Windows.Forms.Label
    Friend WithEvents Label_Time_Remain As System.Windows.Forms.Label
    Friend WithEvents Label_Time_Rem As System.Windows.Forms.Label
    Friend WithEvents Label_Profile As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label_Time As System.Windows.Forms.Label
    Friend WithEvents Label_Status As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label_Man_Changed As System.Windows.Forms.Label
    Friend WithEvents TextBox_Pwr As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox_Connection As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox_AL_Modbus As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label_Console_Temp As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Busy As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents Label_A_400 As System.Windows.Forms.Label
    Friend WithEvents Label_A_800 As System.Windows.Forms.Label
    Friend WithEvents Label_A_1200 As System.Windows.Forms.Label
    Friend WithEvents Label_A_1600 As System.Windows.Forms.Label
    Friend WithEvents Label_A_2000 As System.Windows.Forms.Label
    Friend WithEvents Label_B_2000 As System.Windows.Forms.Label
    Friend WithEvents Label_B_1600 As System.Windows.Forms.Label
    Friend WithEvents Label_B_1200 As System.Windows.Forms.Label
    Friend WithEvents Label_B_800 As System.Windows.Forms.Label
    Friend WithEvents Label_B_400 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label_Alarm_Delay As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Button_Help As System.Windows.Forms.Button
    Friend WithEvents TextBox_Flow_Cur_Fail_Mac As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Baro_Error As System.Windows.Forms.TextBox
    Friend WithEvents Button_Why_Paused As System.Windows.Forms.Button

End Class
