Partial Class Calibrations2
  Inherits System.Windows.Forms.Form

  'NOTE: The following procedure is required by the Windows Form Designer
  'It can be modified using the Windows Form Designer.  
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container
    Me.Label_Msg = New System.Windows.Forms.Label
    Me.Button_Return = New System.Windows.Forms.Button
    Me.TextBox_MAC_Voltage_10 = New System.Windows.Forms.TextBox
    Me.Button_MAC_20 = New System.Windows.Forms.Button
    Me.Button_MAC_4 = New System.Windows.Forms.Button
    Me.Label_Most_C_HI = New System.Windows.Forms.Label
    Me.Label_Most_C_LO = New System.Windows.Forms.Label
    Me.TextBox_MAC_Current_20 = New System.Windows.Forms.TextBox
    Me.TextBox_MAC_Voltage_1 = New System.Windows.Forms.TextBox
    Me.TextBox_MAC = New System.Windows.Forms.TextBox
    Me.TextBox_MAC_Current_4 = New System.Windows.Forms.TextBox
    Me.Button_MAC_10 = New System.Windows.Forms.Button
    Me.Button_MAC_1 = New System.Windows.Forms.Button
    Me.Label3 = New System.Windows.Forms.Label
    Me.Label4 = New System.Windows.Forms.Label
    Me.Label_MAC_Current = New System.Windows.Forms.Label
    Me.Label_MAC_Voltage = New System.Windows.Forms.Label
    Me.Label_Most_V_HI = New System.Windows.Forms.Label
    Me.Label_Most_V_LO = New System.Windows.Forms.Label
    Me.Label_Flow = New System.Windows.Forms.Label
    Me.TextBox_Flow_Voltage_10 = New System.Windows.Forms.TextBox
    Me.Button_Flow_20 = New System.Windows.Forms.Button
    Me.Button_Flow_4 = New System.Windows.Forms.Button
    Me.Label_Flow_C_HI = New System.Windows.Forms.Label
    Me.Label_Flow_C_LO = New System.Windows.Forms.Label
    Me.TextBox_Flow_Current_20 = New System.Windows.Forms.TextBox
    Me.TextBox_Flow_Voltage_1 = New System.Windows.Forms.TextBox
    Me.TextBox_Flow = New System.Windows.Forms.TextBox
    Me.TextBox_Flow_Current_4 = New System.Windows.Forms.TextBox
    Me.Button_Flow_10 = New System.Windows.Forms.Button
    Me.Button_Flow_1 = New System.Windows.Forms.Button
    Me.Label29 = New System.Windows.Forms.Label
    Me.Label30 = New System.Windows.Forms.Label
    Me.Label_Flow_Current = New System.Windows.Forms.Label
    Me.Label_Flow_Voltage = New System.Windows.Forms.Label
    Me.Label_Flow_V_HI = New System.Windows.Forms.Label
    Me.Label_Flow_V_LO = New System.Windows.Forms.Label
    Me.Button_Relay_Change = New System.Windows.Forms.Button
    Me.PictureBox2 = New System.Windows.Forms.PictureBox
    Me.GroupBox1 = New System.Windows.Forms.GroupBox
    Me.Label25 = New System.Windows.Forms.Label
    Me.Label23 = New System.Windows.Forms.Label
    Me.Label43 = New System.Windows.Forms.Label
    Me.TextBox_Baro_inHg = New System.Windows.Forms.TextBox
    Me.TextBox_DeltaP_Hi_inH2O = New System.Windows.Forms.TextBox
    Me.TextBox_DeltaP_Hi_ADC = New System.Windows.Forms.TextBox
    Me.TextBox_DeltaP_Lo_ADC = New System.Windows.Forms.TextBox
    Me.TextBox_Delta_P = New System.Windows.Forms.TextBox
    Me.TextBox_DeltaP_Lo_inH2O = New System.Windows.Forms.TextBox
    Me.TextBox_Baro_ADC = New System.Windows.Forms.TextBox
    Me.TextBox_Baro = New System.Windows.Forms.TextBox
    Me.GroupBox4 = New System.Windows.Forms.GroupBox
    Me.GroupBox5 = New System.Windows.Forms.GroupBox
    Me.Label41 = New System.Windows.Forms.Label
    Me.Label63 = New System.Windows.Forms.Label
    Me.Button_Baro = New System.Windows.Forms.Button
    Me.Button_Delta_P_HI = New System.Windows.Forms.Button
    Me.Button_Delta_P_LO = New System.Windows.Forms.Button
    Me.Label42 = New System.Windows.Forms.Label
    Me.Label24 = New System.Windows.Forms.Label
    Me.Label26 = New System.Windows.Forms.Label
    Me.Label36 = New System.Windows.Forms.Label
    Me.Label35 = New System.Windows.Forms.Label
    Me.Label27 = New System.Windows.Forms.Label
    Me.Label28 = New System.Windows.Forms.Label
    Me.PictureBox4 = New System.Windows.Forms.PictureBox
    Me.Label46 = New System.Windows.Forms.Label
    Me.Label38 = New System.Windows.Forms.Label
    Me.Label48 = New System.Windows.Forms.Label
    Me.PictureBox5 = New System.Windows.Forms.PictureBox
    Me.Button_HeaterLED = New System.Windows.Forms.Button
    Me.CheckBox_Single_Heater = New System.Windows.Forms.CheckBox
    Me.Label7 = New System.Windows.Forms.Label
    Me.Label8 = New System.Windows.Forms.Label
    Me.Label11 = New System.Windows.Forms.Label
    Me.Label12 = New System.Windows.Forms.Label
    Me.Label13 = New System.Windows.Forms.Label
    Me.Label14 = New System.Windows.Forms.Label
    Me.Button_Load = New System.Windows.Forms.Button
    Me.Label15 = New System.Windows.Forms.Label
    Me.Label16 = New System.Windows.Forms.Label
    Me.Label17 = New System.Windows.Forms.Label
    Me.Label18 = New System.Windows.Forms.Label
    Me.Label19 = New System.Windows.Forms.Label
    Me.Label20 = New System.Windows.Forms.Label
    Me.Label21 = New System.Windows.Forms.Label
    Me.Label22 = New System.Windows.Forms.Label
    Me.TextBox_Probe_Pwr_7 = New System.Windows.Forms.TextBox
    Me.TextBox_Probe_Dif_7 = New System.Windows.Forms.TextBox
    Me.TextBox_Probe_Pwr_6 = New System.Windows.Forms.TextBox
    Me.TextBox_Probe_Dif_6 = New System.Windows.Forms.TextBox
    Me.TextBox_Probe_Pwr_5 = New System.Windows.Forms.TextBox
    Me.TextBox_Probe_Dif_5 = New System.Windows.Forms.TextBox
    Me.TextBox_Probe_Pwr_4 = New System.Windows.Forms.TextBox
    Me.TextBox_Probe_Dif_4 = New System.Windows.Forms.TextBox
    Me.TextBox_Probe_Pwr_3 = New System.Windows.Forms.TextBox
    Me.TextBox_Probe_Dif_3 = New System.Windows.Forms.TextBox
    Me.TextBox_Probe_Pwr_2 = New System.Windows.Forms.TextBox
    Me.TextBox_Probe_Dif_2 = New System.Windows.Forms.TextBox
    Me.TextBox_Probe_Pwr_1 = New System.Windows.Forms.TextBox
    Me.TextBox_Probe_Dif_1 = New System.Windows.Forms.TextBox
    Me.TextBox_Probe_Pwr_0 = New System.Windows.Forms.TextBox
    Me.TextBox_Probe_Dif_0 = New System.Windows.Forms.TextBox
    Me.TextBox_Trap_Pwr_7 = New System.Windows.Forms.TextBox
    Me.TextBox_Trap_Dif_7 = New System.Windows.Forms.TextBox
    Me.TextBox_Trap_Pwr_6 = New System.Windows.Forms.TextBox
    Me.TextBox_Trap_Dif_6 = New System.Windows.Forms.TextBox
    Me.TextBox_Trap_Pwr_5 = New System.Windows.Forms.TextBox
    Me.TextBox_Trap_Dif_5 = New System.Windows.Forms.TextBox
    Me.TextBox_Trap_Pwr_4 = New System.Windows.Forms.TextBox
    Me.TextBox_Trap_Dif_4 = New System.Windows.Forms.TextBox
    Me.TextBox_Trap_Pwr_3 = New System.Windows.Forms.TextBox
    Me.TextBox_Trap_Dif_3 = New System.Windows.Forms.TextBox
    Me.TextBox_Trap_Pwr_2 = New System.Windows.Forms.TextBox
    Me.TextBox_Trap_Dif_2 = New System.Windows.Forms.TextBox
    Me.TextBox_Trap_Pwr_1 = New System.Windows.Forms.TextBox
    Me.TextBox_Trap_Dif_1 = New System.Windows.Forms.TextBox
    Me.TextBox_Trap_Pwr_0 = New System.Windows.Forms.TextBox
    Me.TextBox_Trap_Dif_0 = New System.Windows.Forms.TextBox
    Me.Label_Name_Slot18 = New System.Windows.Forms.Label
    Me.Label_Name_Slot17 = New System.Windows.Forms.Label
    Me.Label_Name_Slot16 = New System.Windows.Forms.Label
    Me.Label_Name_Slot15 = New System.Windows.Forms.Label
    Me.Label_Name_Slot14 = New System.Windows.Forms.Label
    Me.Label_Name_Slot13 = New System.Windows.Forms.Label
    Me.Label_Name_Slot12 = New System.Windows.Forms.Label
    Me.Label_Name_Slot11 = New System.Windows.Forms.Label
    Me.GroupBox3 = New System.Windows.Forms.GroupBox
    Me.PictureBox3 = New System.Windows.Forms.PictureBox
    Me.Button_Exit = New System.Windows.Forms.Button
    Me.Timer_Cal2 = New System.Windows.Forms.Timer(Me.components)
    Me.Label33 = New System.Windows.Forms.Label
    Me.Label34 = New System.Windows.Forms.Label
    Me.Label37 = New System.Windows.Forms.Label
    Me.Panel1 = New System.Windows.Forms.Panel
    Me.Button_Save = New System.Windows.Forms.Button
    Me.Panel2 = New System.Windows.Forms.Panel
    Me.dlgOpenFile = New System.Windows.Forms.OpenFileDialog
    Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
    Me.dlgSaveFile = New System.Windows.Forms.SaveFileDialog
    Me.Button_Calibration = New System.Windows.Forms.Button
    Me.Label_DGM_Cal = New System.Windows.Forms.Label
    Me.CheckBox_Totalizer = New System.Windows.Forms.CheckBox
    Me.CheckBox_Modbus_ASCII = New System.Windows.Forms.CheckBox
    Me.Label39 = New System.Windows.Forms.Label
    Me.Label40 = New System.Windows.Forms.Label
    Me.TextBox_Gd_DGM_Index_Multiplier = New System.Windows.Forms.TextBox
    Me.Button_Print_Screen = New System.Windows.Forms.Button
    Me.Label_Read_ONLY = New System.Windows.Forms.Label
    CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'Label_Msg
    '
    Me.Label_Msg.BackColor = System.Drawing.Color.AliceBlue
    Me.Label_Msg.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label_Msg.ForeColor = System.Drawing.Color.OrangeRed
    Me.Label_Msg.Location = New System.Drawing.Point(618, 398)
    Me.Label_Msg.Name = "Label_Msg"
    Me.Label_Msg.Size = New System.Drawing.Size(106, 23)
    Me.Label_Msg.TabIndex = 967
    Me.Label_Msg.Text = "Not Saved"
    Me.Label_Msg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.Label_Msg.Visible = False
    '
    'Button_Return
    '
    Me.Button_Return.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Button_Return.ForeColor = System.Drawing.Color.Green
    Me.Button_Return.Location = New System.Drawing.Point(615, 464)
    Me.Button_Return.Name = "Button_Return"
    Me.Button_Return.Size = New System.Drawing.Size(104, 25)
    Me.Button_Return.TabIndex = 966
    Me.Button_Return.Text = "Return"
    Me.Button_Return.UseVisualStyleBackColor = True
    '
    'TextBox_MAC_Voltage_10
    '
    Me.TextBox_MAC_Voltage_10.BackColor = System.Drawing.SystemColors.Window
    Me.TextBox_MAC_Voltage_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox_MAC_Voltage_10.ForeColor = System.Drawing.Color.DarkGreen
    Me.TextBox_MAC_Voltage_10.Location = New System.Drawing.Point(147, 445)
    Me.TextBox_MAC_Voltage_10.Name = "TextBox_MAC_Voltage_10"
    Me.TextBox_MAC_Voltage_10.Size = New System.Drawing.Size(60, 21)
    Me.TextBox_MAC_Voltage_10.TabIndex = 963
    Me.TextBox_MAC_Voltage_10.Text = "4095"
    Me.TextBox_MAC_Voltage_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'Button_MAC_20
    '
    Me.Button_MAC_20.BackColor = System.Drawing.Color.Gainsboro
    Me.Button_MAC_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Button_MAC_20.ForeColor = System.Drawing.Color.MediumVioletRed
    Me.Button_MAC_20.Location = New System.Drawing.Point(267, 445)
    Me.Button_MAC_20.Name = "Button_MAC_20"
    Me.Button_MAC_20.Size = New System.Drawing.Size(16, 24)
    Me.Button_MAC_20.TabIndex = 962
    Me.Button_MAC_20.Text = ">"
    Me.Button_MAC_20.UseVisualStyleBackColor = False
    '
    'Button_MAC_4
    '
    Me.Button_MAC_4.BackColor = System.Drawing.Color.Gainsboro
    Me.Button_MAC_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Button_MAC_4.ForeColor = System.Drawing.Color.MediumVioletRed
    Me.Button_MAC_4.Location = New System.Drawing.Point(267, 417)
    Me.Button_MAC_4.Name = "Button_MAC_4"
    Me.Button_MAC_4.Size = New System.Drawing.Size(16, 24)
    Me.Button_MAC_4.TabIndex = 961
    Me.Button_MAC_4.Text = ">"
    Me.Button_MAC_4.UseVisualStyleBackColor = False
    '
    'Label_Most_C_HI
    '
    Me.Label_Most_C_HI.BackColor = System.Drawing.SystemColors.Control
    Me.Label_Most_C_HI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label_Most_C_HI.ForeColor = System.Drawing.Color.Black
    Me.Label_Most_C_HI.Location = New System.Drawing.Point(216, 445)
    Me.Label_Most_C_HI.Name = "Label_Most_C_HI"
    Me.Label_Most_C_HI.Size = New System.Drawing.Size(50, 23)
    Me.Label_Most_C_HI.TabIndex = 960
    Me.Label_Most_C_HI.Text = "20mA"
    Me.Label_Most_C_HI.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'Label_Most_C_LO
    '
    Me.Label_Most_C_LO.BackColor = System.Drawing.SystemColors.Control
    Me.Label_Most_C_LO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label_Most_C_LO.ForeColor = System.Drawing.Color.Black
    Me.Label_Most_C_LO.Location = New System.Drawing.Point(219, 417)
    Me.Label_Most_C_LO.Name = "Label_Most_C_LO"
    Me.Label_Most_C_LO.Size = New System.Drawing.Size(47, 23)
    Me.Label_Most_C_LO.TabIndex = 959
    Me.Label_Most_C_LO.Text = "4mA"
    Me.Label_Most_C_LO.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'TextBox_MAC_Current_20
    '
    Me.TextBox_MAC_Current_20.BackColor = System.Drawing.SystemColors.Window
    Me.TextBox_MAC_Current_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox_MAC_Current_20.ForeColor = System.Drawing.Color.DarkGreen
    Me.TextBox_MAC_Current_20.Location = New System.Drawing.Point(283, 449)
    Me.TextBox_MAC_Current_20.Name = "TextBox_MAC_Current_20"
    Me.TextBox_MAC_Current_20.Size = New System.Drawing.Size(56, 21)
    Me.TextBox_MAC_Current_20.TabIndex = 954
    Me.TextBox_MAC_Current_20.Text = "5.11"
    '
    'TextBox_MAC_Voltage_1
    '
    Me.TextBox_MAC_Voltage_1.BackColor = System.Drawing.SystemColors.Window
    Me.TextBox_MAC_Voltage_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox_MAC_Voltage_1.ForeColor = System.Drawing.Color.DarkGreen
    Me.TextBox_MAC_Voltage_1.Location = New System.Drawing.Point(147, 417)
    Me.TextBox_MAC_Voltage_1.Name = "TextBox_MAC_Voltage_1"
    Me.TextBox_MAC_Voltage_1.Size = New System.Drawing.Size(60, 21)
    Me.TextBox_MAC_Voltage_1.TabIndex = 952
    Me.TextBox_MAC_Voltage_1.Text = "4095"
    Me.TextBox_MAC_Voltage_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'TextBox_MAC
    '
    Me.TextBox_MAC.BackColor = System.Drawing.Color.Honeydew
    Me.TextBox_MAC.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.TextBox_MAC.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox_MAC.ForeColor = System.Drawing.Color.MediumVioletRed
    Me.TextBox_MAC.Location = New System.Drawing.Point(31, 449)
    Me.TextBox_MAC.Name = "TextBox_MAC"
    Me.TextBox_MAC.ReadOnly = True
    Me.TextBox_MAC.Size = New System.Drawing.Size(64, 16)
    Me.TextBox_MAC.TabIndex = 949
    Me.TextBox_MAC.Text = "1234"
    Me.TextBox_MAC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'TextBox_MAC_Current_4
    '
    Me.TextBox_MAC_Current_4.BackColor = System.Drawing.SystemColors.Window
    Me.TextBox_MAC_Current_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox_MAC_Current_4.ForeColor = System.Drawing.Color.DarkGreen
    Me.TextBox_MAC_Current_4.Location = New System.Drawing.Point(283, 417)
    Me.TextBox_MAC_Current_4.Name = "TextBox_MAC_Current_4"
    Me.TextBox_MAC_Current_4.Size = New System.Drawing.Size(56, 21)
    Me.TextBox_MAC_Current_4.TabIndex = 953
    Me.TextBox_MAC_Current_4.Text = "0"
    '
    'Button_MAC_10
    '
    Me.Button_MAC_10.BackColor = System.Drawing.Color.Gainsboro
    Me.Button_MAC_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Button_MAC_10.ForeColor = System.Drawing.Color.MediumVioletRed
    Me.Button_MAC_10.Location = New System.Drawing.Point(131, 445)
    Me.Button_MAC_10.Name = "Button_MAC_10"
    Me.Button_MAC_10.Size = New System.Drawing.Size(16, 24)
    Me.Button_MAC_10.TabIndex = 958
    Me.Button_MAC_10.Text = ">"
    Me.Button_MAC_10.UseVisualStyleBackColor = False
    '
    'Button_MAC_1
    '
    Me.Button_MAC_1.BackColor = System.Drawing.Color.Gainsboro
    Me.Button_MAC_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Button_MAC_1.ForeColor = System.Drawing.Color.MediumVioletRed
    Me.Button_MAC_1.Location = New System.Drawing.Point(131, 417)
    Me.Button_MAC_1.Name = "Button_MAC_1"
    Me.Button_MAC_1.Size = New System.Drawing.Size(16, 24)
    Me.Button_MAC_1.TabIndex = 957
    Me.Button_MAC_1.Text = ">"
    Me.Button_MAC_1.UseVisualStyleBackColor = False
    '
    'Label3
    '
    Me.Label3.BackColor = System.Drawing.Color.Honeydew
    Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3.ForeColor = System.Drawing.Color.Black
    Me.Label3.Location = New System.Drawing.Point(31, 433)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(64, 16)
    Me.Label3.TabIndex = 950
    Me.Label3.Text = "Value"
    Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label4
    '
    Me.Label4.BackColor = System.Drawing.Color.Honeydew
    Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label4.ForeColor = System.Drawing.Color.Black
    Me.Label4.Location = New System.Drawing.Point(31, 417)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(64, 16)
    Me.Label4.TabIndex = 951
    Me.Label4.Text = "Current"
    Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label_MAC_Current
    '
    Me.Label_MAC_Current.BackColor = System.Drawing.Color.DarkGreen
    Me.Label_MAC_Current.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label_MAC_Current.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label_MAC_Current.ForeColor = System.Drawing.Color.White
    Me.Label_MAC_Current.Location = New System.Drawing.Point(283, 401)
    Me.Label_MAC_Current.Name = "Label_MAC_Current"
    Me.Label_MAC_Current.Size = New System.Drawing.Size(56, 16)
    Me.Label_MAC_Current.TabIndex = 947
    Me.Label_MAC_Current.Text = "Current"
    Me.Label_MAC_Current.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label_MAC_Voltage
    '
    Me.Label_MAC_Voltage.BackColor = System.Drawing.Color.DarkGreen
    Me.Label_MAC_Voltage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label_MAC_Voltage.ForeColor = System.Drawing.Color.White
    Me.Label_MAC_Voltage.Location = New System.Drawing.Point(147, 401)
    Me.Label_MAC_Voltage.Name = "Label_MAC_Voltage"
    Me.Label_MAC_Voltage.Size = New System.Drawing.Size(60, 16)
    Me.Label_MAC_Voltage.TabIndex = 948
    Me.Label_MAC_Voltage.Text = "Voltage"
    Me.Label_MAC_Voltage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label_Most_V_HI
    '
    Me.Label_Most_V_HI.BackColor = System.Drawing.SystemColors.Control
    Me.Label_Most_V_HI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label_Most_V_HI.ForeColor = System.Drawing.Color.Black
    Me.Label_Most_V_HI.Location = New System.Drawing.Point(98, 445)
    Me.Label_Most_V_HI.Name = "Label_Most_V_HI"
    Me.Label_Most_V_HI.Size = New System.Drawing.Size(32, 23)
    Me.Label_Most_V_HI.TabIndex = 956
    Me.Label_Most_V_HI.Text = "10V"
    Me.Label_Most_V_HI.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'Label_Most_V_LO
    '
    Me.Label_Most_V_LO.BackColor = System.Drawing.SystemColors.Control
    Me.Label_Most_V_LO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label_Most_V_LO.ForeColor = System.Drawing.Color.Black
    Me.Label_Most_V_LO.Location = New System.Drawing.Point(98, 417)
    Me.Label_Most_V_LO.Name = "Label_Most_V_LO"
    Me.Label_Most_V_LO.Size = New System.Drawing.Size(32, 23)
    Me.Label_Most_V_LO.TabIndex = 955
    Me.Label_Most_V_LO.Text = "0V"
    Me.Label_Most_V_LO.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'Label_Flow
    '
    Me.Label_Flow.BackColor = System.Drawing.Color.White
    Me.Label_Flow.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label_Flow.ForeColor = System.Drawing.Color.MediumVioletRed
    Me.Label_Flow.Location = New System.Drawing.Point(95, 261)
    Me.Label_Flow.Name = "Label_Flow"
    Me.Label_Flow.Size = New System.Drawing.Size(80, 20)
    Me.Label_Flow.TabIndex = 946
    Me.Label_Flow.Text = "Voltage"
    Me.Label_Flow.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'TextBox_Flow_Voltage_10
    '
    Me.TextBox_Flow_Voltage_10.BackColor = System.Drawing.SystemColors.Window
    Me.TextBox_Flow_Voltage_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox_Flow_Voltage_10.ForeColor = System.Drawing.Color.DarkGreen
    Me.TextBox_Flow_Voltage_10.Location = New System.Drawing.Point(147, 352)
    Me.TextBox_Flow_Voltage_10.Name = "TextBox_Flow_Voltage_10"
    Me.TextBox_Flow_Voltage_10.Size = New System.Drawing.Size(60, 21)
    Me.TextBox_Flow_Voltage_10.TabIndex = 945
    Me.TextBox_Flow_Voltage_10.Text = "4095"
    Me.TextBox_Flow_Voltage_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'Button_Flow_20
    '
    Me.Button_Flow_20.BackColor = System.Drawing.Color.Gainsboro
    Me.Button_Flow_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Button_Flow_20.ForeColor = System.Drawing.Color.MediumVioletRed
    Me.Button_Flow_20.Location = New System.Drawing.Point(267, 352)
    Me.Button_Flow_20.Name = "Button_Flow_20"
    Me.Button_Flow_20.Size = New System.Drawing.Size(16, 24)
    Me.Button_Flow_20.TabIndex = 944
    Me.Button_Flow_20.Text = ">"
    Me.Button_Flow_20.UseVisualStyleBackColor = False
    '
    'Button_Flow_4
    '
    Me.Button_Flow_4.BackColor = System.Drawing.Color.Gainsboro
    Me.Button_Flow_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Button_Flow_4.ForeColor = System.Drawing.Color.MediumVioletRed
    Me.Button_Flow_4.Location = New System.Drawing.Point(267, 324)
    Me.Button_Flow_4.Name = "Button_Flow_4"
    Me.Button_Flow_4.Size = New System.Drawing.Size(16, 24)
    Me.Button_Flow_4.TabIndex = 943
    Me.Button_Flow_4.Text = ">"
    Me.Button_Flow_4.UseVisualStyleBackColor = False
    '
    'Label_Flow_C_HI
    '
    Me.Label_Flow_C_HI.BackColor = System.Drawing.SystemColors.Control
    Me.Label_Flow_C_HI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label_Flow_C_HI.ForeColor = System.Drawing.Color.Black
    Me.Label_Flow_C_HI.Location = New System.Drawing.Point(216, 352)
    Me.Label_Flow_C_HI.Name = "Label_Flow_C_HI"
    Me.Label_Flow_C_HI.Size = New System.Drawing.Size(50, 23)
    Me.Label_Flow_C_HI.TabIndex = 942
    Me.Label_Flow_C_HI.Text = "20mA"
    Me.Label_Flow_C_HI.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'Label_Flow_C_LO
    '
    Me.Label_Flow_C_LO.BackColor = System.Drawing.SystemColors.Control
    Me.Label_Flow_C_LO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label_Flow_C_LO.ForeColor = System.Drawing.Color.Black
    Me.Label_Flow_C_LO.Location = New System.Drawing.Point(219, 324)
    Me.Label_Flow_C_LO.Name = "Label_Flow_C_LO"
    Me.Label_Flow_C_LO.Size = New System.Drawing.Size(47, 23)
    Me.Label_Flow_C_LO.TabIndex = 941
    Me.Label_Flow_C_LO.Text = "4mA"
    Me.Label_Flow_C_LO.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'TextBox_Flow_Current_20
    '
    Me.TextBox_Flow_Current_20.BackColor = System.Drawing.SystemColors.Window
    Me.TextBox_Flow_Current_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox_Flow_Current_20.ForeColor = System.Drawing.Color.DarkGreen
    Me.TextBox_Flow_Current_20.Location = New System.Drawing.Point(283, 356)
    Me.TextBox_Flow_Current_20.Name = "TextBox_Flow_Current_20"
    Me.TextBox_Flow_Current_20.Size = New System.Drawing.Size(56, 21)
    Me.TextBox_Flow_Current_20.TabIndex = 936
    Me.TextBox_Flow_Current_20.Text = "5.11"
    '
    'TextBox_Flow_Voltage_1
    '
    Me.TextBox_Flow_Voltage_1.BackColor = System.Drawing.SystemColors.Window
    Me.TextBox_Flow_Voltage_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox_Flow_Voltage_1.ForeColor = System.Drawing.Color.DarkGreen
    Me.TextBox_Flow_Voltage_1.Location = New System.Drawing.Point(147, 324)
    Me.TextBox_Flow_Voltage_1.Name = "TextBox_Flow_Voltage_1"
    Me.TextBox_Flow_Voltage_1.Size = New System.Drawing.Size(60, 21)
    Me.TextBox_Flow_Voltage_1.TabIndex = 934
    Me.TextBox_Flow_Voltage_1.Text = "4095"
    Me.TextBox_Flow_Voltage_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'TextBox_Flow
    '
    Me.TextBox_Flow.BackColor = System.Drawing.Color.Honeydew
    Me.TextBox_Flow.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.TextBox_Flow.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox_Flow.ForeColor = System.Drawing.Color.MediumVioletRed
    Me.TextBox_Flow.Location = New System.Drawing.Point(31, 356)
    Me.TextBox_Flow.Name = "TextBox_Flow"
    Me.TextBox_Flow.ReadOnly = True
    Me.TextBox_Flow.Size = New System.Drawing.Size(64, 16)
    Me.TextBox_Flow.TabIndex = 931
    Me.TextBox_Flow.Text = "1234"
    Me.TextBox_Flow.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'TextBox_Flow_Current_4
    '
    Me.TextBox_Flow_Current_4.BackColor = System.Drawing.SystemColors.Window
    Me.TextBox_Flow_Current_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox_Flow_Current_4.ForeColor = System.Drawing.Color.DarkGreen
    Me.TextBox_Flow_Current_4.Location = New System.Drawing.Point(283, 324)
    Me.TextBox_Flow_Current_4.Name = "TextBox_Flow_Current_4"
    Me.TextBox_Flow_Current_4.Size = New System.Drawing.Size(56, 21)
    Me.TextBox_Flow_Current_4.TabIndex = 935
    Me.TextBox_Flow_Current_4.Text = "0"
    '
    'Button_Flow_10
    '
    Me.Button_Flow_10.BackColor = System.Drawing.Color.Gainsboro
    Me.Button_Flow_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Button_Flow_10.ForeColor = System.Drawing.Color.MediumVioletRed
    Me.Button_Flow_10.Location = New System.Drawing.Point(131, 352)
    Me.Button_Flow_10.Name = "Button_Flow_10"
    Me.Button_Flow_10.Size = New System.Drawing.Size(16, 24)
    Me.Button_Flow_10.TabIndex = 940
    Me.Button_Flow_10.Text = ">"
    Me.Button_Flow_10.UseVisualStyleBackColor = False
    '
    'Button_Flow_1
    '
    Me.Button_Flow_1.BackColor = System.Drawing.Color.Gainsboro
    Me.Button_Flow_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Button_Flow_1.ForeColor = System.Drawing.Color.MediumVioletRed
    Me.Button_Flow_1.Location = New System.Drawing.Point(131, 324)
    Me.Button_Flow_1.Name = "Button_Flow_1"
    Me.Button_Flow_1.Size = New System.Drawing.Size(16, 24)
    Me.Button_Flow_1.TabIndex = 939
    Me.Button_Flow_1.Text = ">"
    Me.Button_Flow_1.UseVisualStyleBackColor = False
    '
    'Label29
    '
    Me.Label29.BackColor = System.Drawing.Color.Honeydew
    Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label29.ForeColor = System.Drawing.Color.Black
    Me.Label29.Location = New System.Drawing.Point(31, 340)
    Me.Label29.Name = "Label29"
    Me.Label29.Size = New System.Drawing.Size(64, 16)
    Me.Label29.TabIndex = 932
    Me.Label29.Text = "Value"
    Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label30
    '
    Me.Label30.BackColor = System.Drawing.Color.Honeydew
    Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label30.ForeColor = System.Drawing.Color.Black
    Me.Label30.Location = New System.Drawing.Point(31, 324)
    Me.Label30.Name = "Label30"
    Me.Label30.Size = New System.Drawing.Size(64, 16)
    Me.Label30.TabIndex = 933
    Me.Label30.Text = "Current"
    Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label_Flow_Current
    '
    Me.Label_Flow_Current.BackColor = System.Drawing.Color.DarkGreen
    Me.Label_Flow_Current.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label_Flow_Current.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label_Flow_Current.ForeColor = System.Drawing.Color.White
    Me.Label_Flow_Current.Location = New System.Drawing.Point(283, 308)
    Me.Label_Flow_Current.Name = "Label_Flow_Current"
    Me.Label_Flow_Current.Size = New System.Drawing.Size(56, 16)
    Me.Label_Flow_Current.TabIndex = 929
    Me.Label_Flow_Current.Text = "Current"
    Me.Label_Flow_Current.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label_Flow_Voltage
    '
    Me.Label_Flow_Voltage.BackColor = System.Drawing.Color.DarkGreen
    Me.Label_Flow_Voltage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label_Flow_Voltage.ForeColor = System.Drawing.Color.White
    Me.Label_Flow_Voltage.Location = New System.Drawing.Point(147, 308)
    Me.Label_Flow_Voltage.Name = "Label_Flow_Voltage"
    Me.Label_Flow_Voltage.Size = New System.Drawing.Size(60, 16)
    Me.Label_Flow_Voltage.TabIndex = 930
    Me.Label_Flow_Voltage.Text = "Voltage"
    Me.Label_Flow_Voltage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label_Flow_V_HI
    '
    Me.Label_Flow_V_HI.BackColor = System.Drawing.SystemColors.Control
    Me.Label_Flow_V_HI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label_Flow_V_HI.ForeColor = System.Drawing.Color.Black
    Me.Label_Flow_V_HI.Location = New System.Drawing.Point(98, 352)
    Me.Label_Flow_V_HI.Name = "Label_Flow_V_HI"
    Me.Label_Flow_V_HI.Size = New System.Drawing.Size(32, 23)
    Me.Label_Flow_V_HI.TabIndex = 938
    Me.Label_Flow_V_HI.Text = "10V"
    Me.Label_Flow_V_HI.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'Label_Flow_V_LO
    '
    Me.Label_Flow_V_LO.BackColor = System.Drawing.SystemColors.Control
    Me.Label_Flow_V_LO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label_Flow_V_LO.ForeColor = System.Drawing.Color.Black
    Me.Label_Flow_V_LO.Location = New System.Drawing.Point(98, 324)
    Me.Label_Flow_V_LO.Name = "Label_Flow_V_LO"
    Me.Label_Flow_V_LO.Size = New System.Drawing.Size(32, 23)
    Me.Label_Flow_V_LO.TabIndex = 937
    Me.Label_Flow_V_LO.Text = "0V"
    Me.Label_Flow_V_LO.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'Button_Relay_Change
    '
    Me.Button_Relay_Change.BackColor = System.Drawing.SystemColors.ControlLight
    Me.Button_Relay_Change.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Button_Relay_Change.ForeColor = System.Drawing.Color.DarkOliveGreen
    Me.Button_Relay_Change.Location = New System.Drawing.Point(172, 259)
    Me.Button_Relay_Change.Name = "Button_Relay_Change"
    Me.Button_Relay_Change.Size = New System.Drawing.Size(108, 25)
    Me.Button_Relay_Change.TabIndex = 928
    Me.Button_Relay_Change.Text = "<-- Change Mode"
    Me.Button_Relay_Change.UseVisualStyleBackColor = False
    '
    'PictureBox2
    '
    Me.PictureBox2.BackColor = System.Drawing.Color.Honeydew
    Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.PictureBox2.Location = New System.Drawing.Point(16, 229)
    Me.PictureBox2.Name = "PictureBox2"
    Me.PictureBox2.Size = New System.Drawing.Size(347, 260)
    Me.PictureBox2.TabIndex = 927
    Me.PictureBox2.TabStop = False
    '
    'GroupBox1
    '
    Me.GroupBox1.BackColor = System.Drawing.Color.PaleGreen
    Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.GroupBox1.ForeColor = System.Drawing.Color.Black
    Me.GroupBox1.Location = New System.Drawing.Point(16, 219)
    Me.GroupBox1.Margin = New System.Windows.Forms.Padding(0)
    Me.GroupBox1.Name = "GroupBox1"
    Me.GroupBox1.Size = New System.Drawing.Size(348, 21)
    Me.GroupBox1.TabIndex = 925
    Me.GroupBox1.TabStop = False
    Me.GroupBox1.Text = "External Inputs"
    '
    'Label25
    '
    Me.Label25.BackColor = System.Drawing.Color.Bisque
    Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label25.ForeColor = System.Drawing.Color.DarkGreen
    Me.Label25.Location = New System.Drawing.Point(234, 85)
    Me.Label25.Name = "Label25"
    Me.Label25.Size = New System.Drawing.Size(48, 23)
    Me.Label25.TabIndex = 913
    Me.Label25.Text = "inH20"
    Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label23
    '
    Me.Label23.BackColor = System.Drawing.Color.Bisque
    Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label23.ForeColor = System.Drawing.Color.DarkGreen
    Me.Label23.Location = New System.Drawing.Point(234, 61)
    Me.Label23.Name = "Label23"
    Me.Label23.Size = New System.Drawing.Size(48, 23)
    Me.Label23.TabIndex = 911
    Me.Label23.Text = "inH20"
    Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label43
    '
    Me.Label43.BackColor = System.Drawing.Color.Bisque
    Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label43.ForeColor = System.Drawing.Color.Olive
    Me.Label43.Location = New System.Drawing.Point(274, 74)
    Me.Label43.Name = "Label43"
    Me.Label43.Size = New System.Drawing.Size(50, 22)
    Me.Label43.TabIndex = 923
    Me.Label43.Text = "(x.xx)"
    Me.Label43.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'TextBox_Baro_inHg
    '
    Me.TextBox_Baro_inHg.BackColor = System.Drawing.Color.Lavender
    Me.TextBox_Baro_inHg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox_Baro_inHg.ForeColor = System.Drawing.Color.DarkGreen
    Me.TextBox_Baro_inHg.Location = New System.Drawing.Point(195, 173)
    Me.TextBox_Baro_inHg.Name = "TextBox_Baro_inHg"
    Me.TextBox_Baro_inHg.Size = New System.Drawing.Size(48, 21)
    Me.TextBox_Baro_inHg.TabIndex = 915
    Me.TextBox_Baro_inHg.Text = "29.92"
    '
    'TextBox_DeltaP_Hi_inH2O
    '
    Me.TextBox_DeltaP_Hi_inH2O.BackColor = System.Drawing.Color.Lavender
    Me.TextBox_DeltaP_Hi_inH2O.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox_DeltaP_Hi_inH2O.ForeColor = System.Drawing.Color.DarkGreen
    Me.TextBox_DeltaP_Hi_inH2O.Location = New System.Drawing.Point(194, 85)
    Me.TextBox_DeltaP_Hi_inH2O.Name = "TextBox_DeltaP_Hi_inH2O"
    Me.TextBox_DeltaP_Hi_inH2O.Size = New System.Drawing.Size(40, 21)
    Me.TextBox_DeltaP_Hi_inH2O.TabIndex = 909
    Me.TextBox_DeltaP_Hi_inH2O.Text = "5.11"
    '
    'TextBox_DeltaP_Hi_ADC
    '
    Me.TextBox_DeltaP_Hi_ADC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox_DeltaP_Hi_ADC.ForeColor = System.Drawing.Color.DarkGreen
    Me.TextBox_DeltaP_Hi_ADC.Location = New System.Drawing.Point(146, 85)
    Me.TextBox_DeltaP_Hi_ADC.Name = "TextBox_DeltaP_Hi_ADC"
    Me.TextBox_DeltaP_Hi_ADC.Size = New System.Drawing.Size(40, 21)
    Me.TextBox_DeltaP_Hi_ADC.TabIndex = 907
    Me.TextBox_DeltaP_Hi_ADC.Text = "4095"
    '
    'TextBox_DeltaP_Lo_ADC
    '
    Me.TextBox_DeltaP_Lo_ADC.BackColor = System.Drawing.SystemColors.Window
    Me.TextBox_DeltaP_Lo_ADC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox_DeltaP_Lo_ADC.ForeColor = System.Drawing.Color.DarkGreen
    Me.TextBox_DeltaP_Lo_ADC.Location = New System.Drawing.Point(146, 61)
    Me.TextBox_DeltaP_Lo_ADC.Name = "TextBox_DeltaP_Lo_ADC"
    Me.TextBox_DeltaP_Lo_ADC.Size = New System.Drawing.Size(40, 21)
    Me.TextBox_DeltaP_Lo_ADC.TabIndex = 904
    Me.TextBox_DeltaP_Lo_ADC.Text = "4095"
    '
    'TextBox_Delta_P
    '
    Me.TextBox_Delta_P.BackColor = System.Drawing.Color.Bisque
    Me.TextBox_Delta_P.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.TextBox_Delta_P.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox_Delta_P.ForeColor = System.Drawing.Color.MediumVioletRed
    Me.TextBox_Delta_P.Location = New System.Drawing.Point(33, 77)
    Me.TextBox_Delta_P.Name = "TextBox_Delta_P"
    Me.TextBox_Delta_P.ReadOnly = True
    Me.TextBox_Delta_P.Size = New System.Drawing.Size(64, 16)
    Me.TextBox_Delta_P.TabIndex = 899
    Me.TextBox_Delta_P.Text = "1234"
    Me.TextBox_Delta_P.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'TextBox_DeltaP_Lo_inH2O
    '
    Me.TextBox_DeltaP_Lo_inH2O.BackColor = System.Drawing.Color.Lavender
    Me.TextBox_DeltaP_Lo_inH2O.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox_DeltaP_Lo_inH2O.ForeColor = System.Drawing.Color.DarkGreen
    Me.TextBox_DeltaP_Lo_inH2O.Location = New System.Drawing.Point(194, 61)
    Me.TextBox_DeltaP_Lo_inH2O.Name = "TextBox_DeltaP_Lo_inH2O"
    Me.TextBox_DeltaP_Lo_inH2O.Size = New System.Drawing.Size(40, 21)
    Me.TextBox_DeltaP_Lo_inH2O.TabIndex = 905
    Me.TextBox_DeltaP_Lo_inH2O.Text = "0"
    '
    'TextBox_Baro_ADC
    '
    Me.TextBox_Baro_ADC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox_Baro_ADC.ForeColor = System.Drawing.Color.DarkGreen
    Me.TextBox_Baro_ADC.Location = New System.Drawing.Point(147, 173)
    Me.TextBox_Baro_ADC.Name = "TextBox_Baro_ADC"
    Me.TextBox_Baro_ADC.Size = New System.Drawing.Size(40, 21)
    Me.TextBox_Baro_ADC.TabIndex = 908
    Me.TextBox_Baro_ADC.Text = "4095"
    '
    'TextBox_Baro
    '
    Me.TextBox_Baro.BackColor = System.Drawing.Color.PowderBlue
    Me.TextBox_Baro.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.TextBox_Baro.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox_Baro.ForeColor = System.Drawing.Color.MediumVioletRed
    Me.TextBox_Baro.Location = New System.Drawing.Point(31, 181)
    Me.TextBox_Baro.Name = "TextBox_Baro"
    Me.TextBox_Baro.ReadOnly = True
    Me.TextBox_Baro.Size = New System.Drawing.Size(64, 16)
    Me.TextBox_Baro.TabIndex = 900
    Me.TextBox_Baro.Text = "1234"
    Me.TextBox_Baro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'GroupBox4
    '
    Me.GroupBox4.BackColor = System.Drawing.Color.Turquoise
    Me.GroupBox4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.GroupBox4.ForeColor = System.Drawing.Color.Black
    Me.GroupBox4.Location = New System.Drawing.Point(16, 130)
    Me.GroupBox4.Name = "GroupBox4"
    Me.GroupBox4.Size = New System.Drawing.Size(348, 21)
    Me.GroupBox4.TabIndex = 896
    Me.GroupBox4.TabStop = False
    Me.GroupBox4.Text = "Barometric Pressure"
    '
    'GroupBox5
    '
    Me.GroupBox5.BackColor = System.Drawing.Color.SandyBrown
    Me.GroupBox5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.GroupBox5.ForeColor = System.Drawing.Color.Black
    Me.GroupBox5.Location = New System.Drawing.Point(16, 18)
    Me.GroupBox5.Name = "GroupBox5"
    Me.GroupBox5.Size = New System.Drawing.Size(348, 21)
    Me.GroupBox5.TabIndex = 895
    Me.GroupBox5.TabStop = False
    Me.GroupBox5.Text = "Delta P"
    '
    'Label41
    '
    Me.Label41.BackColor = System.Drawing.Color.DarkGreen
    Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label41.ForeColor = System.Drawing.Color.White
    Me.Label41.Location = New System.Drawing.Point(195, 157)
    Me.Label41.Name = "Label41"
    Me.Label41.Size = New System.Drawing.Size(80, 16)
    Me.Label41.TabIndex = 910
    Me.Label41.Text = "inches"
    Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label63
    '
    Me.Label63.BackColor = System.Drawing.Color.PowderBlue
    Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label63.ForeColor = System.Drawing.Color.Olive
    Me.Label63.Location = New System.Drawing.Point(277, 173)
    Me.Label63.Name = "Label63"
    Me.Label63.Size = New System.Drawing.Size(53, 17)
    Me.Label63.TabIndex = 924
    Me.Label63.Text = "(xx.xx)"
    '
    'Button_Baro
    '
    Me.Button_Baro.BackColor = System.Drawing.Color.Gainsboro
    Me.Button_Baro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Button_Baro.ForeColor = System.Drawing.Color.MediumVioletRed
    Me.Button_Baro.Location = New System.Drawing.Point(131, 173)
    Me.Button_Baro.Name = "Button_Baro"
    Me.Button_Baro.Size = New System.Drawing.Size(16, 24)
    Me.Button_Baro.TabIndex = 922
    Me.Button_Baro.Text = ">"
    Me.Button_Baro.UseVisualStyleBackColor = False
    '
    'Button_Delta_P_HI
    '
    Me.Button_Delta_P_HI.BackColor = System.Drawing.Color.Gainsboro
    Me.Button_Delta_P_HI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Button_Delta_P_HI.ForeColor = System.Drawing.Color.MediumVioletRed
    Me.Button_Delta_P_HI.Location = New System.Drawing.Point(130, 85)
    Me.Button_Delta_P_HI.Name = "Button_Delta_P_HI"
    Me.Button_Delta_P_HI.Size = New System.Drawing.Size(16, 24)
    Me.Button_Delta_P_HI.TabIndex = 921
    Me.Button_Delta_P_HI.Text = ">"
    Me.Button_Delta_P_HI.UseVisualStyleBackColor = False
    '
    'Button_Delta_P_LO
    '
    Me.Button_Delta_P_LO.BackColor = System.Drawing.Color.Gainsboro
    Me.Button_Delta_P_LO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Button_Delta_P_LO.ForeColor = System.Drawing.Color.MediumVioletRed
    Me.Button_Delta_P_LO.Location = New System.Drawing.Point(130, 61)
    Me.Button_Delta_P_LO.Name = "Button_Delta_P_LO"
    Me.Button_Delta_P_LO.Size = New System.Drawing.Size(16, 24)
    Me.Button_Delta_P_LO.TabIndex = 920
    Me.Button_Delta_P_LO.Text = ">"
    Me.Button_Delta_P_LO.UseVisualStyleBackColor = False
    '
    'Label42
    '
    Me.Label42.BackColor = System.Drawing.Color.PowderBlue
    Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label42.ForeColor = System.Drawing.Color.DarkGreen
    Me.Label42.Location = New System.Drawing.Point(242, 166)
    Me.Label42.Name = "Label42"
    Me.Label42.Size = New System.Drawing.Size(48, 32)
    Me.Label42.TabIndex = 919
    Me.Label42.Text = "inHg"
    Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label24
    '
    Me.Label24.BackColor = System.Drawing.Color.Bisque
    Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label24.ForeColor = System.Drawing.Color.Black
    Me.Label24.Location = New System.Drawing.Point(33, 61)
    Me.Label24.Name = "Label24"
    Me.Label24.Size = New System.Drawing.Size(64, 16)
    Me.Label24.TabIndex = 901
    Me.Label24.Text = "Value"
    Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label26
    '
    Me.Label26.BackColor = System.Drawing.Color.Bisque
    Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label26.ForeColor = System.Drawing.Color.Black
    Me.Label26.Location = New System.Drawing.Point(33, 45)
    Me.Label26.Name = "Label26"
    Me.Label26.Size = New System.Drawing.Size(64, 16)
    Me.Label26.TabIndex = 902
    Me.Label26.Text = "Current"
    Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label36
    '
    Me.Label36.BackColor = System.Drawing.Color.DarkGreen
    Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label36.ForeColor = System.Drawing.Color.White
    Me.Label36.Location = New System.Drawing.Point(194, 45)
    Me.Label36.Margin = New System.Windows.Forms.Padding(0)
    Me.Label36.Name = "Label36"
    Me.Label36.Size = New System.Drawing.Size(80, 16)
    Me.Label36.TabIndex = 897
    Me.Label36.Text = "(0-5 inches)"
    Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label35
    '
    Me.Label35.BackColor = System.Drawing.Color.DarkGreen
    Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label35.ForeColor = System.Drawing.Color.White
    Me.Label35.Location = New System.Drawing.Point(114, 45)
    Me.Label35.Name = "Label35"
    Me.Label35.Size = New System.Drawing.Size(72, 16)
    Me.Label35.TabIndex = 898
    Me.Label35.Text = "ADC Value"
    Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label27
    '
    Me.Label27.BackColor = System.Drawing.SystemColors.Control
    Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label27.ForeColor = System.Drawing.Color.Black
    Me.Label27.Location = New System.Drawing.Point(106, 85)
    Me.Label27.Name = "Label27"
    Me.Label27.Size = New System.Drawing.Size(24, 23)
    Me.Label27.TabIndex = 916
    Me.Label27.Text = "Hi"
    Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label28
    '
    Me.Label28.BackColor = System.Drawing.SystemColors.Control
    Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label28.ForeColor = System.Drawing.Color.Black
    Me.Label28.Location = New System.Drawing.Point(106, 61)
    Me.Label28.Name = "Label28"
    Me.Label28.Size = New System.Drawing.Size(24, 23)
    Me.Label28.TabIndex = 914
    Me.Label28.Text = "Lo"
    Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'PictureBox4
    '
    Me.PictureBox4.BackColor = System.Drawing.Color.Bisque
    Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.PictureBox4.Location = New System.Drawing.Point(16, 29)
    Me.PictureBox4.Name = "PictureBox4"
    Me.PictureBox4.Size = New System.Drawing.Size(347, 88)
    Me.PictureBox4.TabIndex = 917
    Me.PictureBox4.TabStop = False
    '
    'Label46
    '
    Me.Label46.BackColor = System.Drawing.Color.DarkGreen
    Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label46.ForeColor = System.Drawing.Color.White
    Me.Label46.Location = New System.Drawing.Point(115, 157)
    Me.Label46.Name = "Label46"
    Me.Label46.Size = New System.Drawing.Size(72, 16)
    Me.Label46.TabIndex = 912
    Me.Label46.Text = "ADC Value"
    Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label38
    '
    Me.Label38.BackColor = System.Drawing.Color.PowderBlue
    Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label38.ForeColor = System.Drawing.Color.Black
    Me.Label38.Location = New System.Drawing.Point(31, 165)
    Me.Label38.Name = "Label38"
    Me.Label38.Size = New System.Drawing.Size(64, 16)
    Me.Label38.TabIndex = 903
    Me.Label38.Text = "Value"
    Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label48
    '
    Me.Label48.BackColor = System.Drawing.Color.PowderBlue
    Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label48.ForeColor = System.Drawing.Color.Black
    Me.Label48.Location = New System.Drawing.Point(31, 149)
    Me.Label48.Name = "Label48"
    Me.Label48.Size = New System.Drawing.Size(64, 16)
    Me.Label48.TabIndex = 906
    Me.Label48.Text = "Current"
    Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'PictureBox5
    '
    Me.PictureBox5.BackColor = System.Drawing.Color.PowderBlue
    Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.PictureBox5.Location = New System.Drawing.Point(16, 143)
    Me.PictureBox5.Name = "PictureBox5"
    Me.PictureBox5.Size = New System.Drawing.Size(347, 65)
    Me.PictureBox5.TabIndex = 918
    Me.PictureBox5.TabStop = False
    '
    'Button_HeaterLED
    '
    Me.Button_HeaterLED.BackColor = System.Drawing.SystemColors.Control
    Me.Button_HeaterLED.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Button_HeaterLED.ForeColor = System.Drawing.Color.DarkBlue
    Me.Button_HeaterLED.Location = New System.Drawing.Point(389, 303)
    Me.Button_HeaterLED.Margin = New System.Windows.Forms.Padding(0)
    Me.Button_HeaterLED.Name = "Button_HeaterLED"
    Me.Button_HeaterLED.Size = New System.Drawing.Size(104, 23)
    Me.Button_HeaterLED.TabIndex = 894
    Me.Button_HeaterLED.Text = "Heater->FrontLEDs"
    Me.Button_HeaterLED.UseVisualStyleBackColor = False
    '
    'CheckBox_Single_Heater
    '
    Me.CheckBox_Single_Heater.BackColor = System.Drawing.Color.LavenderBlush
    Me.CheckBox_Single_Heater.ForeColor = System.Drawing.Color.DarkGoldenrod
    Me.CheckBox_Single_Heater.Location = New System.Drawing.Point(399, 332)
    Me.CheckBox_Single_Heater.Name = "CheckBox_Single_Heater"
    Me.CheckBox_Single_Heater.Size = New System.Drawing.Size(128, 24)
    Me.CheckBox_Single_Heater.TabIndex = 893
    Me.CheckBox_Single_Heater.Text = "Single Heater Unit"
    Me.CheckBox_Single_Heater.UseVisualStyleBackColor = False
    '
    'Label7
    '
    Me.Label7.AutoSize = True
    Me.Label7.BackColor = System.Drawing.Color.LavenderBlush
    Me.Label7.ForeColor = System.Drawing.Color.Black
    Me.Label7.Location = New System.Drawing.Point(589, 73)
    Me.Label7.Name = "Label7"
    Me.Label7.Size = New System.Drawing.Size(51, 13)
    Me.Label7.TabIndex = 873
    Me.Label7.Text = "Delta (°F)"
    '
    'Label8
    '
    Me.Label8.AutoSize = True
    Me.Label8.BackColor = System.Drawing.Color.LavenderBlush
    Me.Label8.ForeColor = System.Drawing.Color.Black
    Me.Label8.Location = New System.Drawing.Point(432, 72)
    Me.Label8.Name = "Label8"
    Me.Label8.Size = New System.Drawing.Size(51, 13)
    Me.Label8.TabIndex = 872
    Me.Label8.Text = "Delta (°F)"
    '
    'Label11
    '
    Me.Label11.AutoSize = True
    Me.Label11.BackColor = System.Drawing.Color.LavenderBlush
    Me.Label11.ForeColor = System.Drawing.Color.Black
    Me.Label11.Location = New System.Drawing.Point(647, 72)
    Me.Label11.Name = "Label11"
    Me.Label11.Size = New System.Drawing.Size(59, 13)
    Me.Label11.TabIndex = 871
    Me.Label11.Text = "Max % Pwr"
    '
    'Label12
    '
    Me.Label12.AutoSize = True
    Me.Label12.BackColor = System.Drawing.Color.LavenderBlush
    Me.Label12.ForeColor = System.Drawing.Color.Black
    Me.Label12.Location = New System.Drawing.Point(490, 72)
    Me.Label12.Name = "Label12"
    Me.Label12.Size = New System.Drawing.Size(59, 13)
    Me.Label12.TabIndex = 870
    Me.Label12.Text = "Max % Pwr"
    '
    'Label13
    '
    Me.Label13.AutoSize = True
    Me.Label13.BackColor = System.Drawing.Color.LavenderBlush
    Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label13.ForeColor = System.Drawing.Color.Tomato
    Me.Label13.Location = New System.Drawing.Point(625, 50)
    Me.Label13.Name = "Label13"
    Me.Label13.Size = New System.Drawing.Size(51, 17)
    Me.Label13.TabIndex = 869
    Me.Label13.Text = "Probe"
    '
    'Label14
    '
    Me.Label14.AutoSize = True
    Me.Label14.BackColor = System.Drawing.Color.LavenderBlush
    Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label14.ForeColor = System.Drawing.Color.Brown
    Me.Label14.Location = New System.Drawing.Point(465, 50)
    Me.Label14.Name = "Label14"
    Me.Label14.Size = New System.Drawing.Size(42, 17)
    Me.Label14.TabIndex = 836
    Me.Label14.Text = "Trap"
    '
    'Button_Load
    '
    Me.Button_Load.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Button_Load.ForeColor = System.Drawing.Color.Black
    Me.Button_Load.Location = New System.Drawing.Point(529, 302)
    Me.Button_Load.Name = "Button_Load"
    Me.Button_Load.Size = New System.Drawing.Size(67, 25)
    Me.Button_Load.TabIndex = 891
    Me.Button_Load.Text = "Load"
    Me.Button_Load.UseVisualStyleBackColor = True
    '
    'Label15
    '
    Me.Label15.AutoSize = True
    Me.Label15.BackColor = System.Drawing.Color.White
    Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label15.ForeColor = System.Drawing.Color.Black
    Me.Label15.Location = New System.Drawing.Point(398, 274)
    Me.Label15.Name = "Label15"
    Me.Label15.Size = New System.Drawing.Size(14, 15)
    Me.Label15.TabIndex = 889
    Me.Label15.Text = "8"
    '
    'Label16
    '
    Me.Label16.AutoSize = True
    Me.Label16.BackColor = System.Drawing.Color.White
    Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label16.ForeColor = System.Drawing.Color.Black
    Me.Label16.Location = New System.Drawing.Point(398, 224)
    Me.Label16.Name = "Label16"
    Me.Label16.Size = New System.Drawing.Size(14, 15)
    Me.Label16.TabIndex = 888
    Me.Label16.Text = "6"
    '
    'Label17
    '
    Me.Label17.AutoSize = True
    Me.Label17.BackColor = System.Drawing.Color.White
    Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label17.ForeColor = System.Drawing.Color.Black
    Me.Label17.Location = New System.Drawing.Point(398, 170)
    Me.Label17.Name = "Label17"
    Me.Label17.Size = New System.Drawing.Size(14, 15)
    Me.Label17.TabIndex = 887
    Me.Label17.Text = "4"
    '
    'Label18
    '
    Me.Label18.AutoSize = True
    Me.Label18.BackColor = System.Drawing.Color.White
    Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label18.ForeColor = System.Drawing.Color.Black
    Me.Label18.Location = New System.Drawing.Point(398, 120)
    Me.Label18.Name = "Label18"
    Me.Label18.Size = New System.Drawing.Size(14, 15)
    Me.Label18.TabIndex = 886
    Me.Label18.Text = "2"
    '
    'Label19
    '
    Me.Label19.AutoSize = True
    Me.Label19.BackColor = System.Drawing.Color.MistyRose
    Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label19.ForeColor = System.Drawing.Color.Black
    Me.Label19.Location = New System.Drawing.Point(398, 249)
    Me.Label19.Name = "Label19"
    Me.Label19.Size = New System.Drawing.Size(14, 15)
    Me.Label19.TabIndex = 885
    Me.Label19.Text = "7"
    '
    'Label20
    '
    Me.Label20.AutoSize = True
    Me.Label20.BackColor = System.Drawing.Color.MistyRose
    Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label20.ForeColor = System.Drawing.Color.Black
    Me.Label20.Location = New System.Drawing.Point(398, 196)
    Me.Label20.Name = "Label20"
    Me.Label20.Size = New System.Drawing.Size(14, 15)
    Me.Label20.TabIndex = 884
    Me.Label20.Text = "5"
    '
    'Label21
    '
    Me.Label21.AutoSize = True
    Me.Label21.BackColor = System.Drawing.Color.MistyRose
    Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label21.ForeColor = System.Drawing.Color.Black
    Me.Label21.Location = New System.Drawing.Point(398, 145)
    Me.Label21.Name = "Label21"
    Me.Label21.Size = New System.Drawing.Size(14, 15)
    Me.Label21.TabIndex = 883
    Me.Label21.Text = "3"
    '
    'Label22
    '
    Me.Label22.AutoSize = True
    Me.Label22.BackColor = System.Drawing.Color.MistyRose
    Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label22.ForeColor = System.Drawing.Color.Black
    Me.Label22.Location = New System.Drawing.Point(398, 93)
    Me.Label22.Name = "Label22"
    Me.Label22.Size = New System.Drawing.Size(14, 15)
    Me.Label22.TabIndex = 882
    Me.Label22.Text = "1"
    '
    'TextBox_Probe_Pwr_7
    '
    Me.TextBox_Probe_Pwr_7.BackColor = System.Drawing.Color.White
    Me.TextBox_Probe_Pwr_7.DataBindings.Add(New System.Windows.Forms.Binding("MaxLength", My.MySettings.Default, "Two_Chr", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.TextBox_Probe_Pwr_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox_Probe_Pwr_7.ForeColor = System.Drawing.Color.Brown
    Me.TextBox_Probe_Pwr_7.Location = New System.Drawing.Point(507, 271)
    Me.TextBox_Probe_Pwr_7.MaxLength = My.MySettings.Default.Two_Chr
    Me.TextBox_Probe_Pwr_7.Name = "TextBox_Probe_Pwr_7"
    Me.TextBox_Probe_Pwr_7.Size = New System.Drawing.Size(30, 21)
    Me.TextBox_Probe_Pwr_7.TabIndex = 868
    Me.TextBox_Probe_Pwr_7.Text = "99"
    Me.TextBox_Probe_Pwr_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.TextBox_Probe_Pwr_7.WordWrap = False
    '
    'TextBox_Probe_Dif_7
    '
    Me.TextBox_Probe_Dif_7.BackColor = System.Drawing.Color.White
    Me.TextBox_Probe_Dif_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox_Probe_Dif_7.ForeColor = System.Drawing.Color.Brown
    Me.TextBox_Probe_Dif_7.Location = New System.Drawing.Point(442, 271)
    Me.TextBox_Probe_Dif_7.MaxLength = 3
    Me.TextBox_Probe_Dif_7.Name = "TextBox_Probe_Dif_7"
    Me.TextBox_Probe_Dif_7.Size = New System.Drawing.Size(40, 21)
    Me.TextBox_Probe_Dif_7.TabIndex = 867
    Me.TextBox_Probe_Dif_7.Text = "100"
    Me.TextBox_Probe_Dif_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'TextBox_Probe_Pwr_6
    '
    Me.TextBox_Probe_Pwr_6.BackColor = System.Drawing.Color.White
    Me.TextBox_Probe_Pwr_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox_Probe_Pwr_6.ForeColor = System.Drawing.Color.Brown
    Me.TextBox_Probe_Pwr_6.Location = New System.Drawing.Point(507, 246)
    Me.TextBox_Probe_Pwr_6.MaxLength = 2
    Me.TextBox_Probe_Pwr_6.Name = "TextBox_Probe_Pwr_6"
    Me.TextBox_Probe_Pwr_6.Size = New System.Drawing.Size(30, 21)
    Me.TextBox_Probe_Pwr_6.TabIndex = 866
    Me.TextBox_Probe_Pwr_6.Text = "80"
    Me.TextBox_Probe_Pwr_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'TextBox_Probe_Dif_6
    '
    Me.TextBox_Probe_Dif_6.BackColor = System.Drawing.Color.White
    Me.TextBox_Probe_Dif_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox_Probe_Dif_6.ForeColor = System.Drawing.Color.Brown
    Me.TextBox_Probe_Dif_6.Location = New System.Drawing.Point(442, 246)
    Me.TextBox_Probe_Dif_6.MaxLength = 2
    Me.TextBox_Probe_Dif_6.Name = "TextBox_Probe_Dif_6"
    Me.TextBox_Probe_Dif_6.Size = New System.Drawing.Size(40, 21)
    Me.TextBox_Probe_Dif_6.TabIndex = 865
    Me.TextBox_Probe_Dif_6.Text = "80"
    Me.TextBox_Probe_Dif_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'TextBox_Probe_Pwr_5
    '
    Me.TextBox_Probe_Pwr_5.BackColor = System.Drawing.Color.White
    Me.TextBox_Probe_Pwr_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox_Probe_Pwr_5.ForeColor = System.Drawing.Color.Brown
    Me.TextBox_Probe_Pwr_5.Location = New System.Drawing.Point(507, 220)
    Me.TextBox_Probe_Pwr_5.MaxLength = 2
    Me.TextBox_Probe_Pwr_5.Name = "TextBox_Probe_Pwr_5"
    Me.TextBox_Probe_Pwr_5.Size = New System.Drawing.Size(30, 21)
    Me.TextBox_Probe_Pwr_5.TabIndex = 864
    Me.TextBox_Probe_Pwr_5.Tag = "75"
    Me.TextBox_Probe_Pwr_5.Text = "70"
    Me.TextBox_Probe_Pwr_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'TextBox_Probe_Dif_5
    '
    Me.TextBox_Probe_Dif_5.BackColor = System.Drawing.Color.White
    Me.TextBox_Probe_Dif_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox_Probe_Dif_5.ForeColor = System.Drawing.Color.Brown
    Me.TextBox_Probe_Dif_5.Location = New System.Drawing.Point(442, 220)
    Me.TextBox_Probe_Dif_5.MaxLength = 2
    Me.TextBox_Probe_Dif_5.Name = "TextBox_Probe_Dif_5"
    Me.TextBox_Probe_Dif_5.Size = New System.Drawing.Size(40, 21)
    Me.TextBox_Probe_Dif_5.TabIndex = 863
    Me.TextBox_Probe_Dif_5.Text = "50"
    Me.TextBox_Probe_Dif_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'TextBox_Probe_Pwr_4
    '
    Me.TextBox_Probe_Pwr_4.BackColor = System.Drawing.Color.White
    Me.TextBox_Probe_Pwr_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox_Probe_Pwr_4.ForeColor = System.Drawing.Color.Brown
    Me.TextBox_Probe_Pwr_4.Location = New System.Drawing.Point(507, 194)
    Me.TextBox_Probe_Pwr_4.MaxLength = 2
    Me.TextBox_Probe_Pwr_4.Name = "TextBox_Probe_Pwr_4"
    Me.TextBox_Probe_Pwr_4.Size = New System.Drawing.Size(30, 21)
    Me.TextBox_Probe_Pwr_4.TabIndex = 862
    Me.TextBox_Probe_Pwr_4.Tag = "70"
    Me.TextBox_Probe_Pwr_4.Text = "65"
    Me.TextBox_Probe_Pwr_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'TextBox_Probe_Dif_4
    '
    Me.TextBox_Probe_Dif_4.BackColor = System.Drawing.Color.White
    Me.TextBox_Probe_Dif_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox_Probe_Dif_4.ForeColor = System.Drawing.Color.Brown
    Me.TextBox_Probe_Dif_4.Location = New System.Drawing.Point(442, 194)
    Me.TextBox_Probe_Dif_4.MaxLength = 2
    Me.TextBox_Probe_Dif_4.Name = "TextBox_Probe_Dif_4"
    Me.TextBox_Probe_Dif_4.Size = New System.Drawing.Size(40, 21)
    Me.TextBox_Probe_Dif_4.TabIndex = 861
    Me.TextBox_Probe_Dif_4.Text = "25"
    Me.TextBox_Probe_Dif_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'TextBox_Probe_Pwr_3
    '
    Me.TextBox_Probe_Pwr_3.BackColor = System.Drawing.Color.White
    Me.TextBox_Probe_Pwr_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox_Probe_Pwr_3.ForeColor = System.Drawing.Color.Brown
    Me.TextBox_Probe_Pwr_3.Location = New System.Drawing.Point(507, 167)
    Me.TextBox_Probe_Pwr_3.MaxLength = 2
    Me.TextBox_Probe_Pwr_3.Name = "TextBox_Probe_Pwr_3"
    Me.TextBox_Probe_Pwr_3.Size = New System.Drawing.Size(30, 21)
    Me.TextBox_Probe_Pwr_3.TabIndex = 860
    Me.TextBox_Probe_Pwr_3.Tag = "65"
    Me.TextBox_Probe_Pwr_3.Text = "60"
    Me.TextBox_Probe_Pwr_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'TextBox_Probe_Dif_3
    '
    Me.TextBox_Probe_Dif_3.BackColor = System.Drawing.Color.White
    Me.TextBox_Probe_Dif_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox_Probe_Dif_3.ForeColor = System.Drawing.Color.Brown
    Me.TextBox_Probe_Dif_3.Location = New System.Drawing.Point(442, 167)
    Me.TextBox_Probe_Dif_3.MaxLength = 2
    Me.TextBox_Probe_Dif_3.Name = "TextBox_Probe_Dif_3"
    Me.TextBox_Probe_Dif_3.Size = New System.Drawing.Size(40, 21)
    Me.TextBox_Probe_Dif_3.TabIndex = 859
    Me.TextBox_Probe_Dif_3.Text = "15"
    Me.TextBox_Probe_Dif_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'TextBox_Probe_Pwr_2
    '
    Me.TextBox_Probe_Pwr_2.BackColor = System.Drawing.Color.White
    Me.TextBox_Probe_Pwr_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox_Probe_Pwr_2.ForeColor = System.Drawing.Color.Brown
    Me.TextBox_Probe_Pwr_2.Location = New System.Drawing.Point(507, 142)
    Me.TextBox_Probe_Pwr_2.MaxLength = 2
    Me.TextBox_Probe_Pwr_2.Name = "TextBox_Probe_Pwr_2"
    Me.TextBox_Probe_Pwr_2.Size = New System.Drawing.Size(30, 21)
    Me.TextBox_Probe_Pwr_2.TabIndex = 858
    Me.TextBox_Probe_Pwr_2.Text = "40"
    Me.TextBox_Probe_Pwr_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'TextBox_Probe_Dif_2
    '
    Me.TextBox_Probe_Dif_2.BackColor = System.Drawing.Color.White
    Me.TextBox_Probe_Dif_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox_Probe_Dif_2.ForeColor = System.Drawing.Color.Brown
    Me.TextBox_Probe_Dif_2.Location = New System.Drawing.Point(442, 142)
    Me.TextBox_Probe_Dif_2.MaxLength = 2
    Me.TextBox_Probe_Dif_2.Name = "TextBox_Probe_Dif_2"
    Me.TextBox_Probe_Dif_2.Size = New System.Drawing.Size(40, 21)
    Me.TextBox_Probe_Dif_2.TabIndex = 857
    Me.TextBox_Probe_Dif_2.Text = "10"
    Me.TextBox_Probe_Dif_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'TextBox_Probe_Pwr_1
    '
    Me.TextBox_Probe_Pwr_1.BackColor = System.Drawing.Color.White
    Me.TextBox_Probe_Pwr_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox_Probe_Pwr_1.ForeColor = System.Drawing.Color.Brown
    Me.TextBox_Probe_Pwr_1.Location = New System.Drawing.Point(507, 116)
    Me.TextBox_Probe_Pwr_1.MaxLength = 2
    Me.TextBox_Probe_Pwr_1.Name = "TextBox_Probe_Pwr_1"
    Me.TextBox_Probe_Pwr_1.Size = New System.Drawing.Size(30, 21)
    Me.TextBox_Probe_Pwr_1.TabIndex = 856
    Me.TextBox_Probe_Pwr_1.Tag = "20"
    Me.TextBox_Probe_Pwr_1.Text = "25"
    Me.TextBox_Probe_Pwr_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'TextBox_Probe_Dif_1
    '
    Me.TextBox_Probe_Dif_1.BackColor = System.Drawing.Color.White
    Me.TextBox_Probe_Dif_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox_Probe_Dif_1.ForeColor = System.Drawing.Color.Brown
    Me.TextBox_Probe_Dif_1.Location = New System.Drawing.Point(442, 116)
    Me.TextBox_Probe_Dif_1.MaxLength = 2
    Me.TextBox_Probe_Dif_1.Name = "TextBox_Probe_Dif_1"
    Me.TextBox_Probe_Dif_1.Size = New System.Drawing.Size(40, 21)
    Me.TextBox_Probe_Dif_1.TabIndex = 855
    Me.TextBox_Probe_Dif_1.Text = "5"
    Me.TextBox_Probe_Dif_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'TextBox_Probe_Pwr_0
    '
    Me.TextBox_Probe_Pwr_0.BackColor = System.Drawing.Color.White
    Me.TextBox_Probe_Pwr_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox_Probe_Pwr_0.ForeColor = System.Drawing.Color.Brown
    Me.TextBox_Probe_Pwr_0.Location = New System.Drawing.Point(507, 90)
    Me.TextBox_Probe_Pwr_0.MaxLength = 2
    Me.TextBox_Probe_Pwr_0.Name = "TextBox_Probe_Pwr_0"
    Me.TextBox_Probe_Pwr_0.Size = New System.Drawing.Size(30, 21)
    Me.TextBox_Probe_Pwr_0.TabIndex = 854
    Me.TextBox_Probe_Pwr_0.Text = "10"
    Me.TextBox_Probe_Pwr_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'TextBox_Probe_Dif_0
    '
    Me.TextBox_Probe_Dif_0.BackColor = System.Drawing.Color.White
    Me.TextBox_Probe_Dif_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox_Probe_Dif_0.ForeColor = System.Drawing.Color.Brown
    Me.TextBox_Probe_Dif_0.Location = New System.Drawing.Point(442, 90)
    Me.TextBox_Probe_Dif_0.MaxLength = 2
    Me.TextBox_Probe_Dif_0.Name = "TextBox_Probe_Dif_0"
    Me.TextBox_Probe_Dif_0.Size = New System.Drawing.Size(40, 21)
    Me.TextBox_Probe_Dif_0.TabIndex = 853
    Me.TextBox_Probe_Dif_0.Text = "2"
    Me.TextBox_Probe_Dif_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'TextBox_Trap_Pwr_7
    '
    Me.TextBox_Trap_Pwr_7.BackColor = System.Drawing.Color.LightGoldenrodYellow
    Me.TextBox_Trap_Pwr_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox_Trap_Pwr_7.ForeColor = System.Drawing.Color.Tomato
    Me.TextBox_Trap_Pwr_7.Location = New System.Drawing.Point(659, 271)
    Me.TextBox_Trap_Pwr_7.MaxLength = 2
    Me.TextBox_Trap_Pwr_7.Name = "TextBox_Trap_Pwr_7"
    Me.TextBox_Trap_Pwr_7.Size = New System.Drawing.Size(30, 21)
    Me.TextBox_Trap_Pwr_7.TabIndex = 852
    Me.TextBox_Trap_Pwr_7.Text = "99"
    Me.TextBox_Trap_Pwr_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'TextBox_Trap_Dif_7
    '
    Me.TextBox_Trap_Dif_7.BackColor = System.Drawing.Color.LightGoldenrodYellow
    Me.TextBox_Trap_Dif_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox_Trap_Dif_7.ForeColor = System.Drawing.Color.Tomato
    Me.TextBox_Trap_Dif_7.Location = New System.Drawing.Point(594, 271)
    Me.TextBox_Trap_Dif_7.MaxLength = 3
    Me.TextBox_Trap_Dif_7.Name = "TextBox_Trap_Dif_7"
    Me.TextBox_Trap_Dif_7.Size = New System.Drawing.Size(40, 21)
    Me.TextBox_Trap_Dif_7.TabIndex = 851
    Me.TextBox_Trap_Dif_7.Text = "100"
    Me.TextBox_Trap_Dif_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'TextBox_Trap_Pwr_6
    '
    Me.TextBox_Trap_Pwr_6.BackColor = System.Drawing.Color.LightGoldenrodYellow
    Me.TextBox_Trap_Pwr_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox_Trap_Pwr_6.ForeColor = System.Drawing.Color.Tomato
    Me.TextBox_Trap_Pwr_6.Location = New System.Drawing.Point(659, 246)
    Me.TextBox_Trap_Pwr_6.MaxLength = 2
    Me.TextBox_Trap_Pwr_6.Name = "TextBox_Trap_Pwr_6"
    Me.TextBox_Trap_Pwr_6.Size = New System.Drawing.Size(30, 21)
    Me.TextBox_Trap_Pwr_6.TabIndex = 850
    Me.TextBox_Trap_Pwr_6.Text = "80"
    Me.TextBox_Trap_Pwr_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'TextBox_Trap_Dif_6
    '
    Me.TextBox_Trap_Dif_6.BackColor = System.Drawing.Color.LightGoldenrodYellow
    Me.TextBox_Trap_Dif_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox_Trap_Dif_6.ForeColor = System.Drawing.Color.Tomato
    Me.TextBox_Trap_Dif_6.Location = New System.Drawing.Point(594, 246)
    Me.TextBox_Trap_Dif_6.MaxLength = 2
    Me.TextBox_Trap_Dif_6.Name = "TextBox_Trap_Dif_6"
    Me.TextBox_Trap_Dif_6.Size = New System.Drawing.Size(40, 21)
    Me.TextBox_Trap_Dif_6.TabIndex = 849
    Me.TextBox_Trap_Dif_6.Text = "80"
    Me.TextBox_Trap_Dif_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'TextBox_Trap_Pwr_5
    '
    Me.TextBox_Trap_Pwr_5.BackColor = System.Drawing.Color.LightGoldenrodYellow
    Me.TextBox_Trap_Pwr_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox_Trap_Pwr_5.ForeColor = System.Drawing.Color.Tomato
    Me.TextBox_Trap_Pwr_5.Location = New System.Drawing.Point(659, 220)
    Me.TextBox_Trap_Pwr_5.MaxLength = 2
    Me.TextBox_Trap_Pwr_5.Name = "TextBox_Trap_Pwr_5"
    Me.TextBox_Trap_Pwr_5.Size = New System.Drawing.Size(30, 21)
    Me.TextBox_Trap_Pwr_5.TabIndex = 848
    Me.TextBox_Trap_Pwr_5.Tag = "75"
    Me.TextBox_Trap_Pwr_5.Text = "70"
    Me.TextBox_Trap_Pwr_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'TextBox_Trap_Dif_5
    '
    Me.TextBox_Trap_Dif_5.BackColor = System.Drawing.Color.LightGoldenrodYellow
    Me.TextBox_Trap_Dif_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox_Trap_Dif_5.ForeColor = System.Drawing.Color.Tomato
    Me.TextBox_Trap_Dif_5.Location = New System.Drawing.Point(594, 220)
    Me.TextBox_Trap_Dif_5.MaxLength = 2
    Me.TextBox_Trap_Dif_5.Name = "TextBox_Trap_Dif_5"
    Me.TextBox_Trap_Dif_5.Size = New System.Drawing.Size(40, 21)
    Me.TextBox_Trap_Dif_5.TabIndex = 847
    Me.TextBox_Trap_Dif_5.Text = "50"
    Me.TextBox_Trap_Dif_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'TextBox_Trap_Pwr_4
    '
    Me.TextBox_Trap_Pwr_4.BackColor = System.Drawing.Color.LightGoldenrodYellow
    Me.TextBox_Trap_Pwr_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox_Trap_Pwr_4.ForeColor = System.Drawing.Color.Tomato
    Me.TextBox_Trap_Pwr_4.Location = New System.Drawing.Point(659, 194)
    Me.TextBox_Trap_Pwr_4.MaxLength = 2
    Me.TextBox_Trap_Pwr_4.Name = "TextBox_Trap_Pwr_4"
    Me.TextBox_Trap_Pwr_4.Size = New System.Drawing.Size(30, 21)
    Me.TextBox_Trap_Pwr_4.TabIndex = 846
    Me.TextBox_Trap_Pwr_4.Tag = "70"
    Me.TextBox_Trap_Pwr_4.Text = "65"
    Me.TextBox_Trap_Pwr_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'TextBox_Trap_Dif_4
    '
    Me.TextBox_Trap_Dif_4.BackColor = System.Drawing.Color.LightGoldenrodYellow
    Me.TextBox_Trap_Dif_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox_Trap_Dif_4.ForeColor = System.Drawing.Color.Tomato
    Me.TextBox_Trap_Dif_4.Location = New System.Drawing.Point(594, 194)
    Me.TextBox_Trap_Dif_4.MaxLength = 2
    Me.TextBox_Trap_Dif_4.Name = "TextBox_Trap_Dif_4"
    Me.TextBox_Trap_Dif_4.Size = New System.Drawing.Size(40, 21)
    Me.TextBox_Trap_Dif_4.TabIndex = 845
    Me.TextBox_Trap_Dif_4.Text = "25"
    Me.TextBox_Trap_Dif_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'TextBox_Trap_Pwr_3
    '
    Me.TextBox_Trap_Pwr_3.BackColor = System.Drawing.Color.LightGoldenrodYellow
    Me.TextBox_Trap_Pwr_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox_Trap_Pwr_3.ForeColor = System.Drawing.Color.Tomato
    Me.TextBox_Trap_Pwr_3.Location = New System.Drawing.Point(659, 167)
    Me.TextBox_Trap_Pwr_3.MaxLength = 2
    Me.TextBox_Trap_Pwr_3.Name = "TextBox_Trap_Pwr_3"
    Me.TextBox_Trap_Pwr_3.Size = New System.Drawing.Size(30, 21)
    Me.TextBox_Trap_Pwr_3.TabIndex = 844
    Me.TextBox_Trap_Pwr_3.Tag = "65"
    Me.TextBox_Trap_Pwr_3.Text = "60"
    Me.TextBox_Trap_Pwr_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'TextBox_Trap_Dif_3
    '
    Me.TextBox_Trap_Dif_3.BackColor = System.Drawing.Color.LightGoldenrodYellow
    Me.TextBox_Trap_Dif_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox_Trap_Dif_3.ForeColor = System.Drawing.Color.Tomato
    Me.TextBox_Trap_Dif_3.Location = New System.Drawing.Point(594, 167)
    Me.TextBox_Trap_Dif_3.MaxLength = 2
    Me.TextBox_Trap_Dif_3.Name = "TextBox_Trap_Dif_3"
    Me.TextBox_Trap_Dif_3.Size = New System.Drawing.Size(40, 21)
    Me.TextBox_Trap_Dif_3.TabIndex = 843
    Me.TextBox_Trap_Dif_3.Text = "15"
    Me.TextBox_Trap_Dif_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'TextBox_Trap_Pwr_2
    '
    Me.TextBox_Trap_Pwr_2.BackColor = System.Drawing.Color.LightGoldenrodYellow
    Me.TextBox_Trap_Pwr_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox_Trap_Pwr_2.ForeColor = System.Drawing.Color.Tomato
    Me.TextBox_Trap_Pwr_2.Location = New System.Drawing.Point(659, 142)
    Me.TextBox_Trap_Pwr_2.MaxLength = 2
    Me.TextBox_Trap_Pwr_2.Name = "TextBox_Trap_Pwr_2"
    Me.TextBox_Trap_Pwr_2.Size = New System.Drawing.Size(30, 21)
    Me.TextBox_Trap_Pwr_2.TabIndex = 842
    Me.TextBox_Trap_Pwr_2.Text = "40"
    Me.TextBox_Trap_Pwr_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'TextBox_Trap_Dif_2
    '
    Me.TextBox_Trap_Dif_2.BackColor = System.Drawing.Color.LightGoldenrodYellow
    Me.TextBox_Trap_Dif_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox_Trap_Dif_2.ForeColor = System.Drawing.Color.Tomato
    Me.TextBox_Trap_Dif_2.Location = New System.Drawing.Point(594, 142)
    Me.TextBox_Trap_Dif_2.MaxLength = 2
    Me.TextBox_Trap_Dif_2.Name = "TextBox_Trap_Dif_2"
    Me.TextBox_Trap_Dif_2.Size = New System.Drawing.Size(40, 21)
    Me.TextBox_Trap_Dif_2.TabIndex = 841
    Me.TextBox_Trap_Dif_2.Text = "10"
    Me.TextBox_Trap_Dif_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'TextBox_Trap_Pwr_1
    '
    Me.TextBox_Trap_Pwr_1.BackColor = System.Drawing.Color.LightGoldenrodYellow
    Me.TextBox_Trap_Pwr_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox_Trap_Pwr_1.ForeColor = System.Drawing.Color.Tomato
    Me.TextBox_Trap_Pwr_1.Location = New System.Drawing.Point(659, 116)
    Me.TextBox_Trap_Pwr_1.MaxLength = 2
    Me.TextBox_Trap_Pwr_1.Name = "TextBox_Trap_Pwr_1"
    Me.TextBox_Trap_Pwr_1.Size = New System.Drawing.Size(30, 21)
    Me.TextBox_Trap_Pwr_1.TabIndex = 840
    Me.TextBox_Trap_Pwr_1.Tag = "20"
    Me.TextBox_Trap_Pwr_1.Text = "25"
    Me.TextBox_Trap_Pwr_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'TextBox_Trap_Dif_1
    '
    Me.TextBox_Trap_Dif_1.BackColor = System.Drawing.Color.LightGoldenrodYellow
    Me.TextBox_Trap_Dif_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox_Trap_Dif_1.ForeColor = System.Drawing.Color.Tomato
    Me.TextBox_Trap_Dif_1.Location = New System.Drawing.Point(594, 116)
    Me.TextBox_Trap_Dif_1.MaxLength = 2
    Me.TextBox_Trap_Dif_1.Name = "TextBox_Trap_Dif_1"
    Me.TextBox_Trap_Dif_1.Size = New System.Drawing.Size(40, 21)
    Me.TextBox_Trap_Dif_1.TabIndex = 839
    Me.TextBox_Trap_Dif_1.Text = "5"
    Me.TextBox_Trap_Dif_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'TextBox_Trap_Pwr_0
    '
    Me.TextBox_Trap_Pwr_0.BackColor = System.Drawing.Color.LightGoldenrodYellow
    Me.TextBox_Trap_Pwr_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox_Trap_Pwr_0.ForeColor = System.Drawing.Color.Tomato
    Me.TextBox_Trap_Pwr_0.Location = New System.Drawing.Point(659, 90)
    Me.TextBox_Trap_Pwr_0.MaxLength = 2
    Me.TextBox_Trap_Pwr_0.Name = "TextBox_Trap_Pwr_0"
    Me.TextBox_Trap_Pwr_0.Size = New System.Drawing.Size(30, 21)
    Me.TextBox_Trap_Pwr_0.TabIndex = 838
    Me.TextBox_Trap_Pwr_0.Text = "10"
    Me.TextBox_Trap_Pwr_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'TextBox_Trap_Dif_0
    '
    Me.TextBox_Trap_Dif_0.BackColor = System.Drawing.Color.LightGoldenrodYellow
    Me.TextBox_Trap_Dif_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox_Trap_Dif_0.ForeColor = System.Drawing.Color.Tomato
    Me.TextBox_Trap_Dif_0.Location = New System.Drawing.Point(594, 90)
    Me.TextBox_Trap_Dif_0.MaxLength = 2
    Me.TextBox_Trap_Dif_0.Name = "TextBox_Trap_Dif_0"
    Me.TextBox_Trap_Dif_0.Size = New System.Drawing.Size(40, 21)
    Me.TextBox_Trap_Dif_0.TabIndex = 837
    Me.TextBox_Trap_Dif_0.Text = "2"
    Me.TextBox_Trap_Dif_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'Label_Name_Slot18
    '
    Me.Label_Name_Slot18.BackColor = System.Drawing.Color.White
    Me.Label_Name_Slot18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label_Name_Slot18.Location = New System.Drawing.Point(387, 270)
    Me.Label_Name_Slot18.Name = "Label_Name_Slot18"
    Me.Label_Name_Slot18.Size = New System.Drawing.Size(321, 24)
    Me.Label_Name_Slot18.TabIndex = 881
    Me.Label_Name_Slot18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label_Name_Slot17
    '
    Me.Label_Name_Slot17.BackColor = System.Drawing.Color.MistyRose
    Me.Label_Name_Slot17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label_Name_Slot17.Location = New System.Drawing.Point(387, 244)
    Me.Label_Name_Slot17.Name = "Label_Name_Slot17"
    Me.Label_Name_Slot17.Size = New System.Drawing.Size(321, 24)
    Me.Label_Name_Slot17.TabIndex = 880
    Me.Label_Name_Slot17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label_Name_Slot16
    '
    Me.Label_Name_Slot16.BackColor = System.Drawing.Color.White
    Me.Label_Name_Slot16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label_Name_Slot16.Location = New System.Drawing.Point(387, 218)
    Me.Label_Name_Slot16.Name = "Label_Name_Slot16"
    Me.Label_Name_Slot16.Size = New System.Drawing.Size(321, 24)
    Me.Label_Name_Slot16.TabIndex = 879
    Me.Label_Name_Slot16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label_Name_Slot15
    '
    Me.Label_Name_Slot15.BackColor = System.Drawing.Color.MistyRose
    Me.Label_Name_Slot15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label_Name_Slot15.Location = New System.Drawing.Point(387, 192)
    Me.Label_Name_Slot15.Name = "Label_Name_Slot15"
    Me.Label_Name_Slot15.Size = New System.Drawing.Size(321, 24)
    Me.Label_Name_Slot15.TabIndex = 878
    Me.Label_Name_Slot15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label_Name_Slot14
    '
    Me.Label_Name_Slot14.BackColor = System.Drawing.Color.White
    Me.Label_Name_Slot14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label_Name_Slot14.Location = New System.Drawing.Point(387, 166)
    Me.Label_Name_Slot14.Name = "Label_Name_Slot14"
    Me.Label_Name_Slot14.Size = New System.Drawing.Size(321, 24)
    Me.Label_Name_Slot14.TabIndex = 877
    Me.Label_Name_Slot14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label_Name_Slot13
    '
    Me.Label_Name_Slot13.BackColor = System.Drawing.Color.MistyRose
    Me.Label_Name_Slot13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label_Name_Slot13.Location = New System.Drawing.Point(387, 140)
    Me.Label_Name_Slot13.Name = "Label_Name_Slot13"
    Me.Label_Name_Slot13.Size = New System.Drawing.Size(321, 24)
    Me.Label_Name_Slot13.TabIndex = 876
    Me.Label_Name_Slot13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label_Name_Slot12
    '
    Me.Label_Name_Slot12.BackColor = System.Drawing.Color.White
    Me.Label_Name_Slot12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label_Name_Slot12.Location = New System.Drawing.Point(387, 114)
    Me.Label_Name_Slot12.Name = "Label_Name_Slot12"
    Me.Label_Name_Slot12.Size = New System.Drawing.Size(321, 24)
    Me.Label_Name_Slot12.TabIndex = 875
    Me.Label_Name_Slot12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label_Name_Slot11
    '
    Me.Label_Name_Slot11.BackColor = System.Drawing.Color.MistyRose
    Me.Label_Name_Slot11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label_Name_Slot11.Location = New System.Drawing.Point(387, 88)
    Me.Label_Name_Slot11.Name = "Label_Name_Slot11"
    Me.Label_Name_Slot11.Size = New System.Drawing.Size(321, 24)
    Me.Label_Name_Slot11.TabIndex = 874
    Me.Label_Name_Slot11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'GroupBox3
    '
    Me.GroupBox3.BackColor = System.Drawing.Color.Pink
    Me.GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.GroupBox3.ForeColor = System.Drawing.Color.Black
    Me.GroupBox3.Location = New System.Drawing.Point(378, 18)
    Me.GroupBox3.Name = "GroupBox3"
    Me.GroupBox3.Size = New System.Drawing.Size(342, 21)
    Me.GroupBox3.TabIndex = 890
    Me.GroupBox3.TabStop = False
    Me.GroupBox3.Text = "Heaters Proportional Adj. (max % Power)"
    '
    'PictureBox3
    '
    Me.PictureBox3.BackColor = System.Drawing.Color.LavenderBlush
    Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.PictureBox3.Location = New System.Drawing.Point(378, 27)
    Me.PictureBox3.Name = "PictureBox3"
    Me.PictureBox3.Size = New System.Drawing.Size(341, 330)
    Me.PictureBox3.TabIndex = 892
    Me.PictureBox3.TabStop = False
    '
    'Button_Exit
    '
    Me.Button_Exit.BackColor = System.Drawing.SystemColors.Control
    Me.Button_Exit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Button_Exit.ForeColor = System.Drawing.Color.Green
    Me.Button_Exit.Location = New System.Drawing.Point(615, 427)
    Me.Button_Exit.Name = "Button_Exit"
    Me.Button_Exit.Size = New System.Drawing.Size(104, 25)
    Me.Button_Exit.TabIndex = 834
    Me.Button_Exit.Text = "Accept"
    Me.Button_Exit.UseVisualStyleBackColor = False
    '
    'Timer_Cal2
    '
    Me.Timer_Cal2.Enabled = True
    Me.Timer_Cal2.Interval = 330
    '
    'Label33
    '
    Me.Label33.BackColor = System.Drawing.Color.Honeydew
    Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label33.ForeColor = System.Drawing.Color.DarkGreen
    Me.Label33.Location = New System.Drawing.Point(34, 300)
    Me.Label33.Name = "Label33"
    Me.Label33.Size = New System.Drawing.Size(88, 23)
    Me.Label33.TabIndex = 968
    Me.Label33.Text = "Flow Rate:"
    Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'Label34
    '
    Me.Label34.BackColor = System.Drawing.Color.Honeydew
    Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label34.ForeColor = System.Drawing.Color.DarkGreen
    Me.Label34.Location = New System.Drawing.Point(26, 393)
    Me.Label34.Name = "Label34"
    Me.Label34.Size = New System.Drawing.Size(88, 23)
    Me.Label34.TabIndex = 969
    Me.Label34.Text = "Moisture:"
    Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'Label37
    '
    Me.Label37.BackColor = System.Drawing.Color.Honeydew
    Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label37.ForeColor = System.Drawing.Color.Black
    Me.Label37.Location = New System.Drawing.Point(92, 241)
    Me.Label37.Name = "Label37"
    Me.Label37.Size = New System.Drawing.Size(88, 23)
    Me.Label37.TabIndex = 970
    Me.Label37.Text = "Input Type"
    Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Panel1
    '
    Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel1.Location = New System.Drawing.Point(89, 387)
    Me.Panel1.Name = "Panel1"
    Me.Panel1.Size = New System.Drawing.Size(200, 1)
    Me.Panel1.TabIndex = 971
    '
    'Button_Save
    '
    Me.Button_Save.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Button_Save.ForeColor = System.Drawing.Color.Black
    Me.Button_Save.Location = New System.Drawing.Point(622, 302)
    Me.Button_Save.Name = "Button_Save"
    Me.Button_Save.Size = New System.Drawing.Size(67, 25)
    Me.Button_Save.TabIndex = 972
    Me.Button_Save.Text = "Save"
    Me.Button_Save.UseVisualStyleBackColor = True
    '
    'Panel2
    '
    Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel2.Location = New System.Drawing.Point(89, 293)
    Me.Panel2.Name = "Panel2"
    Me.Panel2.Size = New System.Drawing.Size(200, 1)
    Me.Panel2.TabIndex = 973
    '
    'dlgOpenFile
    '
    Me.dlgOpenFile.Filter = "Text Files|*.txt|All Files|*.*"
    Me.dlgOpenFile.FilterIndex = 2
    '
    'Button_Calibration
    '
    Me.Button_Calibration.BackColor = System.Drawing.SystemColors.Control
    Me.Button_Calibration.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Button_Calibration.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Button_Calibration.ForeColor = System.Drawing.Color.MediumBlue
    Me.Button_Calibration.Location = New System.Drawing.Point(381, 470)
    Me.Button_Calibration.Name = "Button_Calibration"
    Me.Button_Calibration.Size = New System.Drawing.Size(18, 18)
    Me.Button_Calibration.TabIndex = 974
    Me.Button_Calibration.TabStop = False
    Me.Button_Calibration.UseVisualStyleBackColor = False
    '
    'Label_DGM_Cal
    '
    Me.Label_DGM_Cal.BackColor = System.Drawing.Color.AliceBlue
    Me.Label_DGM_Cal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label_DGM_Cal.ForeColor = System.Drawing.Color.MediumBlue
    Me.Label_DGM_Cal.Location = New System.Drawing.Point(400, 466)
    Me.Label_DGM_Cal.Name = "Label_DGM_Cal"
    Me.Label_DGM_Cal.Size = New System.Drawing.Size(210, 23)
    Me.Label_DGM_Cal.TabIndex = 975
    Me.Label_DGM_Cal.Text = "Dry Gas Meters Calibration"
    Me.Label_DGM_Cal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'CheckBox_Totalizer
    '
    Me.CheckBox_Totalizer.BackColor = System.Drawing.Color.Transparent
    Me.CheckBox_Totalizer.ForeColor = System.Drawing.Color.Black
    Me.CheckBox_Totalizer.Location = New System.Drawing.Point(399, 361)
    Me.CheckBox_Totalizer.Name = "CheckBox_Totalizer"
    Me.CheckBox_Totalizer.Size = New System.Drawing.Size(184, 24)
    Me.CheckBox_Totalizer.TabIndex = 976
    Me.CheckBox_Totalizer.Text = "Console configured /w Totalizer"
    Me.CheckBox_Totalizer.UseVisualStyleBackColor = False
    '
    'CheckBox_Modbus_ASCII
    '
    Me.CheckBox_Modbus_ASCII.BackColor = System.Drawing.Color.Transparent
    Me.CheckBox_Modbus_ASCII.ForeColor = System.Drawing.Color.Black
    Me.CheckBox_Modbus_ASCII.Location = New System.Drawing.Point(399, 386)
    Me.CheckBox_Modbus_ASCII.Name = "CheckBox_Modbus_ASCII"
    Me.CheckBox_Modbus_ASCII.Size = New System.Drawing.Size(184, 24)
    Me.CheckBox_Modbus_ASCII.TabIndex = 977
    Me.CheckBox_Modbus_ASCII.Text = "Modbus ASCII Mode"
    Me.CheckBox_Modbus_ASCII.UseVisualStyleBackColor = False
    '
    'Label39
    '
    Me.Label39.BackColor = System.Drawing.Color.AliceBlue
    Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label39.ForeColor = System.Drawing.Color.Black
    Me.Label39.Location = New System.Drawing.Point(390, 416)
    Me.Label39.Name = "Label39"
    Me.Label39.Size = New System.Drawing.Size(131, 20)
    Me.Label39.TabIndex = 981
    Me.Label39.Text = "DGM cm   / Pulse"
    Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label40
    '
    Me.Label40.BackColor = System.Drawing.Color.AliceBlue
    Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label40.ForeColor = System.Drawing.Color.Black
    Me.Label40.Location = New System.Drawing.Point(453, 412)
    Me.Label40.Name = "Label40"
    Me.Label40.Size = New System.Drawing.Size(10, 20)
    Me.Label40.TabIndex = 982
    Me.Label40.Text = "3"
    Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'TextBox_Gd_DGM_Index_Multiplier
    '
    Me.TextBox_Gd_DGM_Index_Multiplier.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox_Gd_DGM_Index_Multiplier.Location = New System.Drawing.Point(513, 416)
    Me.TextBox_Gd_DGM_Index_Multiplier.Name = "TextBox_Gd_DGM_Index_Multiplier"
    Me.TextBox_Gd_DGM_Index_Multiplier.Size = New System.Drawing.Size(82, 20)
    Me.TextBox_Gd_DGM_Index_Multiplier.TabIndex = 983
    Me.TextBox_Gd_DGM_Index_Multiplier.Text = ".5"
    '
    'Button_Print_Screen
    '
    Me.Button_Print_Screen.BackColor = System.Drawing.SystemColors.Control
    Me.Button_Print_Screen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Button_Print_Screen.ForeColor = System.Drawing.Color.Green
    Me.Button_Print_Screen.Location = New System.Drawing.Point(616, 369)
    Me.Button_Print_Screen.Name = "Button_Print_Screen"
    Me.Button_Print_Screen.Size = New System.Drawing.Size(104, 25)
    Me.Button_Print_Screen.TabIndex = 1042
    Me.Button_Print_Screen.Text = "Print Screen"
    Me.Button_Print_Screen.UseVisualStyleBackColor = False
    '
    'Label_Read_ONLY
    '
    Me.Label_Read_ONLY.BackColor = System.Drawing.Color.AliceBlue
    Me.Label_Read_ONLY.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label_Read_ONLY.ForeColor = System.Drawing.Color.OrangeRed
    Me.Label_Read_ONLY.Location = New System.Drawing.Point(563, 438)
    Me.Label_Read_ONLY.Name = "Label_Read_ONLY"
    Me.Label_Read_ONLY.Size = New System.Drawing.Size(174, 23)
    Me.Label_Read_ONLY.TabIndex = 1043
    Me.Label_Read_ONLY.Text = ">> Read ONLY <<"
    Me.Label_Read_ONLY.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.Label_Read_ONLY.Visible = False
    '
    'Calibrations2
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.Color.AliceBlue
    Me.ClientSize = New System.Drawing.Size(736, 501)
    Me.ControlBox = False
    Me.Controls.Add(Me.Button_Exit)
    Me.Controls.Add(Me.Label_Read_ONLY)
    Me.Controls.Add(Me.Button_Print_Screen)
    Me.Controls.Add(Me.TextBox_Gd_DGM_Index_Multiplier)
    Me.Controls.Add(Me.Label40)
    Me.Controls.Add(Me.Label39)
    Me.Controls.Add(Me.CheckBox_Modbus_ASCII)
    Me.Controls.Add(Me.CheckBox_Totalizer)
    Me.Controls.Add(Me.Button_Calibration)
    Me.Controls.Add(Me.Label_DGM_Cal)
    Me.Controls.Add(Me.Button_Relay_Change)
    Me.Controls.Add(Me.GroupBox1)
    Me.Controls.Add(Me.Panel2)
    Me.Controls.Add(Me.Button_Save)
    Me.Controls.Add(Me.Button_HeaterLED)
    Me.Controls.Add(Me.CheckBox_Single_Heater)
    Me.Controls.Add(Me.Panel1)
    Me.Controls.Add(Me.Label_Flow)
    Me.Controls.Add(Me.Label37)
    Me.Controls.Add(Me.Label34)
    Me.Controls.Add(Me.Label33)
    Me.Controls.Add(Me.GroupBox3)
    Me.Controls.Add(Me.Label7)
    Me.Controls.Add(Me.Label8)
    Me.Controls.Add(Me.Label11)
    Me.Controls.Add(Me.Label12)
    Me.Controls.Add(Me.Label13)
    Me.Controls.Add(Me.Label14)
    Me.Controls.Add(Me.Button_Load)
    Me.Controls.Add(Me.Label15)
    Me.Controls.Add(Me.Label16)
    Me.Controls.Add(Me.Label17)
    Me.Controls.Add(Me.Label18)
    Me.Controls.Add(Me.Label19)
    Me.Controls.Add(Me.Label20)
    Me.Controls.Add(Me.Label21)
    Me.Controls.Add(Me.Label22)
    Me.Controls.Add(Me.TextBox_Probe_Pwr_7)
    Me.Controls.Add(Me.TextBox_Probe_Dif_7)
    Me.Controls.Add(Me.TextBox_Probe_Pwr_6)
    Me.Controls.Add(Me.TextBox_Probe_Dif_6)
    Me.Controls.Add(Me.TextBox_Probe_Pwr_5)
    Me.Controls.Add(Me.TextBox_Probe_Dif_5)
    Me.Controls.Add(Me.TextBox_Probe_Pwr_4)
    Me.Controls.Add(Me.TextBox_Probe_Dif_4)
    Me.Controls.Add(Me.TextBox_Probe_Pwr_3)
    Me.Controls.Add(Me.TextBox_Probe_Dif_3)
    Me.Controls.Add(Me.TextBox_Probe_Pwr_2)
    Me.Controls.Add(Me.TextBox_Probe_Dif_2)
    Me.Controls.Add(Me.TextBox_Probe_Pwr_1)
    Me.Controls.Add(Me.TextBox_Probe_Dif_1)
    Me.Controls.Add(Me.TextBox_Probe_Pwr_0)
    Me.Controls.Add(Me.TextBox_Probe_Dif_0)
    Me.Controls.Add(Me.TextBox_Trap_Pwr_7)
    Me.Controls.Add(Me.TextBox_Trap_Dif_7)
    Me.Controls.Add(Me.TextBox_Trap_Pwr_6)
    Me.Controls.Add(Me.TextBox_Trap_Dif_6)
    Me.Controls.Add(Me.TextBox_Trap_Pwr_5)
    Me.Controls.Add(Me.TextBox_Trap_Dif_5)
    Me.Controls.Add(Me.TextBox_Trap_Pwr_4)
    Me.Controls.Add(Me.TextBox_Trap_Dif_4)
    Me.Controls.Add(Me.TextBox_Trap_Pwr_3)
    Me.Controls.Add(Me.TextBox_Trap_Dif_3)
    Me.Controls.Add(Me.TextBox_Trap_Pwr_2)
    Me.Controls.Add(Me.TextBox_Trap_Dif_2)
    Me.Controls.Add(Me.TextBox_Trap_Pwr_1)
    Me.Controls.Add(Me.TextBox_Trap_Dif_1)
    Me.Controls.Add(Me.TextBox_Trap_Pwr_0)
    Me.Controls.Add(Me.TextBox_Trap_Dif_0)
    Me.Controls.Add(Me.Label_Name_Slot18)
    Me.Controls.Add(Me.Label_Name_Slot17)
    Me.Controls.Add(Me.Label_Name_Slot16)
    Me.Controls.Add(Me.Label_Name_Slot15)
    Me.Controls.Add(Me.Label_Name_Slot14)
    Me.Controls.Add(Me.Label_Name_Slot13)
    Me.Controls.Add(Me.Label_Name_Slot12)
    Me.Controls.Add(Me.Label_Name_Slot11)
    Me.Controls.Add(Me.PictureBox3)
    Me.Controls.Add(Me.Label_Msg)
    Me.Controls.Add(Me.Button_Return)
    Me.Controls.Add(Me.TextBox_MAC_Voltage_10)
    Me.Controls.Add(Me.Button_MAC_20)
    Me.Controls.Add(Me.Button_MAC_4)
    Me.Controls.Add(Me.Label_Most_C_HI)
    Me.Controls.Add(Me.Label_Most_C_LO)
    Me.Controls.Add(Me.TextBox_MAC_Current_20)
    Me.Controls.Add(Me.TextBox_MAC_Voltage_1)
    Me.Controls.Add(Me.TextBox_MAC)
    Me.Controls.Add(Me.TextBox_MAC_Current_4)
    Me.Controls.Add(Me.Button_MAC_10)
    Me.Controls.Add(Me.Button_MAC_1)
    Me.Controls.Add(Me.Label3)
    Me.Controls.Add(Me.Label4)
    Me.Controls.Add(Me.Label_MAC_Current)
    Me.Controls.Add(Me.Label_MAC_Voltage)
    Me.Controls.Add(Me.Label_Most_V_HI)
    Me.Controls.Add(Me.Label_Most_V_LO)
    Me.Controls.Add(Me.TextBox_Flow_Voltage_10)
    Me.Controls.Add(Me.Button_Flow_20)
    Me.Controls.Add(Me.Button_Flow_4)
    Me.Controls.Add(Me.Label_Flow_C_HI)
    Me.Controls.Add(Me.Label_Flow_C_LO)
    Me.Controls.Add(Me.TextBox_Flow_Current_20)
    Me.Controls.Add(Me.TextBox_Flow_Voltage_1)
    Me.Controls.Add(Me.TextBox_Flow)
    Me.Controls.Add(Me.TextBox_Flow_Current_4)
    Me.Controls.Add(Me.Button_Flow_10)
    Me.Controls.Add(Me.Button_Flow_1)
    Me.Controls.Add(Me.Label29)
    Me.Controls.Add(Me.Label30)
    Me.Controls.Add(Me.Label_Flow_Current)
    Me.Controls.Add(Me.Label_Flow_Voltage)
    Me.Controls.Add(Me.Label_Flow_V_HI)
    Me.Controls.Add(Me.Label_Flow_V_LO)
    Me.Controls.Add(Me.PictureBox2)
    Me.Controls.Add(Me.Label25)
    Me.Controls.Add(Me.Label23)
    Me.Controls.Add(Me.Label43)
    Me.Controls.Add(Me.TextBox_Baro_inHg)
    Me.Controls.Add(Me.TextBox_DeltaP_Hi_inH2O)
    Me.Controls.Add(Me.TextBox_DeltaP_Hi_ADC)
    Me.Controls.Add(Me.TextBox_DeltaP_Lo_ADC)
    Me.Controls.Add(Me.TextBox_Delta_P)
    Me.Controls.Add(Me.TextBox_DeltaP_Lo_inH2O)
    Me.Controls.Add(Me.TextBox_Baro_ADC)
    Me.Controls.Add(Me.TextBox_Baro)
    Me.Controls.Add(Me.GroupBox4)
    Me.Controls.Add(Me.GroupBox5)
    Me.Controls.Add(Me.Label41)
    Me.Controls.Add(Me.Label63)
    Me.Controls.Add(Me.Button_Baro)
    Me.Controls.Add(Me.Button_Delta_P_HI)
    Me.Controls.Add(Me.Button_Delta_P_LO)
    Me.Controls.Add(Me.Label42)
    Me.Controls.Add(Me.Label24)
    Me.Controls.Add(Me.Label26)
    Me.Controls.Add(Me.Label36)
    Me.Controls.Add(Me.Label35)
    Me.Controls.Add(Me.Label27)
    Me.Controls.Add(Me.Label28)
    Me.Controls.Add(Me.PictureBox4)
    Me.Controls.Add(Me.Label46)
    Me.Controls.Add(Me.Label38)
    Me.Controls.Add(Me.Label48)
    Me.Controls.Add(Me.PictureBox5)
    Me.ForeColor = System.Drawing.Color.MediumVioletRed
    Me.MaximumSize = New System.Drawing.Size(752, 537)
    Me.MinimumSize = New System.Drawing.Size(752, 537)
    Me.Name = "Calibrations2"
    Me.Text = "XC6000-Calibrations Screen 2 of 2"
    CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
End Class
