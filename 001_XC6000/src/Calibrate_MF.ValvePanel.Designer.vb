Partial Class Calibrate_MF
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Indigo
        Me.Label3.Location = New System.Drawing.Point(312, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 16)
        Me.Label3.TabIndex = 1824
        Me.Label3.Text = "[Std.]"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Compl_12
        '
        Me.Label_Compl_12.BackColor = System.Drawing.Color.Transparent
        Me.Label_Compl_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Compl_12.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label_Compl_12.Location = New System.Drawing.Point(496, 70)
        Me.Label_Compl_12.Name = "Label_Compl_12"
        Me.Label_Compl_12.Size = New System.Drawing.Size(44, 23)
        Me.Label_Compl_12.TabIndex = 1780
        Me.Label_Compl_12.Text = "."
        Me.Label_Compl_12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label101
        '
        Me.Label101.BackColor = System.Drawing.Color.Transparent
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label101.Location = New System.Drawing.Point(595, 47)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(56, 16)
        Me.Label101.TabIndex = 1826
        Me.Label101.Text = "(cc)"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Indigo
        Me.Label1.Location = New System.Drawing.Point(312, 47)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 16)
        Me.Label1.TabIndex = 1823
        Me.Label1.Text = "(cc)"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.BackColor = System.Drawing.Color.Transparent
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.Red
        Me.Label102.Location = New System.Drawing.Point(702, 32)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(42, 17)
        Me.Label102.TabIndex = 1825
        Me.Label102.Text = "Rate"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.BackColor = System.Drawing.Color.Transparent
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.Red
        Me.Label76.Location = New System.Drawing.Point(424, 32)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(42, 17)
        Me.Label76.TabIndex = 1821
        Me.Label76.Text = "Rate"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.BackColor = System.Drawing.Color.Transparent
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.Red
        Me.Label103.Location = New System.Drawing.Point(702, 16)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(56, 17)
        Me.Label103.TabIndex = 1824
        Me.Label103.Text = "Flow"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.Red
        Me.Label77.Location = New System.Drawing.Point(424, 16)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(56, 17)
        Me.Label77.TabIndex = 1820
        Me.Label77.Text = "Flow"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.BackColor = System.Drawing.Color.Transparent
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label104.Location = New System.Drawing.Point(591, 16)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(61, 17)
        Me.Label104.TabIndex = 1823
        Me.Label104.Text = "Volume"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label105
        '
        Me.Label105.BackColor = System.Drawing.Color.Transparent
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label105.Location = New System.Drawing.Point(491, 25)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(52, 16)
        Me.Label105.TabIndex = 1819
        Me.Label105.Text = "%"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label106
        '
        Me.Label106.BackColor = System.Drawing.Color.Transparent
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label106.Location = New System.Drawing.Point(488, 46)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(47, 16)
        Me.Label106.TabIndex = 1820
        Me.Label106.Text = "cmpl."
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label107
        '
        Me.Label107.BackColor = System.Drawing.Color.Transparent
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label107.Location = New System.Drawing.Point(535, 48)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(56, 16)
        Me.Label107.TabIndex = 1822
        Me.Label107.Text = "Value"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label108
        '
        Me.Label108.BackColor = System.Drawing.Color.Transparent
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label108.Location = New System.Drawing.Point(535, 32)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(56, 16)
        Me.Label108.TabIndex = 1821
        Me.Label108.Text = "ADC"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_FR_1
        '
        Me.Label_FR_1.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_FR_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_FR_1.ForeColor = System.Drawing.Color.Indigo
        Me.Label_FR_1.Location = New System.Drawing.Point(420, 70)
        Me.Label_FR_1.Name = "Label_FR_1"
        Me.Label_FR_1.Size = New System.Drawing.Size(46, 23)
        Me.Label_FR_1.TabIndex = 1814
        Me.Label_FR_1.Text = "."
        Me.Label_FR_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Vol_12
        '
        Me.Label_Vol_12.BackColor = System.Drawing.Color.Transparent
        Me.Label_Vol_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vol_12.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label_Vol_12.Location = New System.Drawing.Point(589, 70)
        Me.Label_Vol_12.Name = "Label_Vol_12"
        Me.Label_Vol_12.Size = New System.Drawing.Size(52, 23)
        Me.Label_Vol_12.TabIndex = 1802
        Me.Label_Vol_12.Text = "."
        Me.Label_Vol_12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_FR_12
        '
        Me.Label_FR_12.BackColor = System.Drawing.Color.Lavender
        Me.Label_FR_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_FR_12.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label_FR_12.Location = New System.Drawing.Point(701, 70)
        Me.Label_FR_12.Name = "Label_FR_12"
        Me.Label_FR_12.Size = New System.Drawing.Size(46, 23)
        Me.Label_FR_12.TabIndex = 1813
        Me.Label_FR_12.Text = "."
        Me.Label_FR_12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Vol_1
        '
        Me.Label_Vol_1.BackColor = System.Drawing.Color.Transparent
        Me.Label_Vol_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vol_1.ForeColor = System.Drawing.Color.Indigo
        Me.Label_Vol_1.Location = New System.Drawing.Point(308, 70)
        Me.Label_Vol_1.Name = "Label_Vol_1"
        Me.Label_Vol_1.Size = New System.Drawing.Size(52, 23)
        Me.Label_Vol_1.TabIndex = 1803
        Me.Label_Vol_1.Text = "."
        Me.Label_Vol_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Indigo
        Me.Label62.Location = New System.Drawing.Point(308, 16)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(61, 17)
        Me.Label62.TabIndex = 1797
        Me.Label62.Text = "Volume"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Indigo
        Me.Label43.Location = New System.Drawing.Point(238, 31)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(21, 17)
        Me.Label43.TabIndex = 1771
        Me.Label43.Text = "%"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Indigo
        Me.Label42.Location = New System.Drawing.Point(216, 47)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(46, 17)
        Me.Label42.TabIndex = 1772
        Me.Label42.Text = "cmpl."
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel_HL
        '
        Me.Panel_HL.BackColor = System.Drawing.Color.Yellow
        Me.Panel_HL.Location = New System.Drawing.Point(0, 67)
        Me.Panel_HL.Name = "Panel_HL"
        Me.Panel_HL.Size = New System.Drawing.Size(757, 28)
        Me.Panel_HL.TabIndex = 1568
        Me.Panel_HL.Visible = False
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Indigo
        Me.Label61.Location = New System.Drawing.Point(252, 32)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(56, 16)
        Me.Label61.TabIndex = 1784
        Me.Label61.Text = "ADC"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Indigo
        Me.Label60.Location = New System.Drawing.Point(252, 48)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(56, 16)
        Me.Label60.TabIndex = 1785
        Me.Label60.Text = "Value"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Compl_1
        '
        Me.Label_Compl_1.BackColor = System.Drawing.Color.Transparent
        Me.Label_Compl_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Compl_1.ForeColor = System.Drawing.Color.Indigo
        Me.Label_Compl_1.Location = New System.Drawing.Point(217, 70)
        Me.Label_Compl_1.Name = "Label_Compl_1"
        Me.Label_Compl_1.Size = New System.Drawing.Size(39, 23)
        Me.Label_Compl_1.TabIndex = 1778
        Me.Label_Compl_1.Text = "."
        Me.Label_Compl_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.LightSlateGray
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label7.Location = New System.Drawing.Point(547, 21)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(43, 13)
        Me.Label7.TabIndex = 1857
        Me.Label7.Text = "Status"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Progress
        '
        Me.Label_Progress.BackColor = System.Drawing.Color.AliceBlue
        Me.Label_Progress.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Progress.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_Progress.Location = New System.Drawing.Point(453, 34)
        Me.Label_Progress.Name = "Label_Progress"
        Me.Label_Progress.Size = New System.Drawing.Size(210, 23)
        Me.Label_Progress.TabIndex = 1773
        Me.Label_Progress.Text = "Progress"
        Me.Label_Progress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_ReCal_Flow
        '
        Me.Button_ReCal_Flow.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_ReCal_Flow.ForeColor = System.Drawing.Color.Black
        Me.Button_ReCal_Flow.Location = New System.Drawing.Point(363, 526)
        Me.Button_ReCal_Flow.Name = "Button_ReCal_Flow"
        Me.Button_ReCal_Flow.Size = New System.Drawing.Size(146, 24)
        Me.Button_ReCal_Flow.TabIndex = 1639
        Me.Button_ReCal_Flow.Text = "Reset Flow Rate"
        Me.Button_ReCal_Flow.UseVisualStyleBackColor = True
        Me.Button_ReCal_Flow.Visible = False
        '
        'Button_Start
        '
        Me.Button_Start.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Start.Location = New System.Drawing.Point(522, 526)
        Me.Button_Start.Name = "Button_Start"
        Me.Button_Start.Size = New System.Drawing.Size(95, 24)
        Me.Button_Start.TabIndex = 1569
        Me.Button_Start.Text = "START"
        Me.Button_Start.UseVisualStyleBackColor = True
        Me.Button_Start.Visible = False
        '
        'Button_Rst_DGM
        '
        Me.Button_Rst_DGM.Location = New System.Drawing.Point(591, 38)
        Me.Button_Rst_DGM.Name = "Button_Rst_DGM"
        Me.Button_Rst_DGM.Size = New System.Drawing.Size(70, 22)
        Me.Button_Rst_DGM.TabIndex = 1596
        Me.Button_Rst_DGM.Text = "Rst Vol,"
        Me.Button_Rst_DGM.UseVisualStyleBackColor = True
        '
        'Button_End
        '
        Me.Button_End.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_End.Location = New System.Drawing.Point(790, 526)
        Me.Button_End.Name = "Button_End"
        Me.Button_End.Size = New System.Drawing.Size(167, 24)
        Me.Button_End.TabIndex = 1613
        Me.Button_End.Text = "NO Changes - Exit"
        Me.Button_End.UseVisualStyleBackColor = True
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(186, 21)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(83, 23)
        Me.Label44.TabIndex = 1565
        Me.Label44.Text = "Temperature:"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(186, 80)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(83, 23)
        Me.Label45.TabIndex = 1567
        Me.Label45.Text = "Baro:"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pump_B
        '
        Me.Label_Pump_B.BackColor = System.Drawing.Color.RoyalBlue
        Me.Label_Pump_B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Pump_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pump_B.ForeColor = System.Drawing.Color.White
        Me.Label_Pump_B.Location = New System.Drawing.Point(89, 38)
        Me.Label_Pump_B.Name = "Label_Pump_B"
        Me.Label_Pump_B.Size = New System.Drawing.Size(80, 24)
        Me.Label_Pump_B.TabIndex = 1583
        Me.Label_Pump_B.Text = "0%"
        Me.Label_Pump_B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Pump_A
        '
        Me.Label_Pump_A.BackColor = System.Drawing.Color.Indigo
        Me.Label_Pump_A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Pump_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pump_A.ForeColor = System.Drawing.Color.White
        Me.Label_Pump_A.Location = New System.Drawing.Point(9, 38)
        Me.Label_Pump_A.Name = "Label_Pump_A"
        Me.Label_Pump_A.Size = New System.Drawing.Size(80, 24)
        Me.Label_Pump_A.TabIndex = 1582
        Me.Label_Pump_A.Text = "0%"
        Me.Label_Pump_A.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button_Por_B_Down
        '
        Me.Button_Por_B_Down.BackColor = System.Drawing.Color.Gainsboro
        Me.Button_Por_B_Down.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Por_B_Down.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Por_B_Down.ForeColor = System.Drawing.Color.Green
        Me.Button_Por_B_Down.Location = New System.Drawing.Point(241, 119)
        Me.Button_Por_B_Down.Name = "Button_Por_B_Down"
        Me.Button_Por_B_Down.Size = New System.Drawing.Size(19, 24)
        Me.Button_Por_B_Down.TabIndex = 1588
        Me.Button_Por_B_Down.Text = "-"
        Me.Button_Por_B_Down.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Por_B_Down.UseVisualStyleBackColor = False
        '
        'Button_Por_A_Down
        '
        Me.Button_Por_A_Down.BackColor = System.Drawing.Color.Gainsboro
        Me.Button_Por_A_Down.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Por_A_Down.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Por_A_Down.ForeColor = System.Drawing.Color.Green
        Me.Button_Por_A_Down.Location = New System.Drawing.Point(175, 119)
        Me.Button_Por_A_Down.Name = "Button_Por_A_Down"
        Me.Button_Por_A_Down.Size = New System.Drawing.Size(19, 24)
        Me.Button_Por_A_Down.TabIndex = 1587
        Me.Button_Por_A_Down.Text = "-"
        Me.Button_Por_A_Down.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Por_A_Down.UseVisualStyleBackColor = False
        '
        'Label_Por_B
        '
        Me.Label_Por_B.BackColor = System.Drawing.Color.RoyalBlue
        Me.Label_Por_B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Por_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Por_B.ForeColor = System.Drawing.Color.White
        Me.Label_Por_B.Location = New System.Drawing.Point(197, 119)
        Me.Label_Por_B.Name = "Label_Por_B"
        Me.Label_Por_B.Size = New System.Drawing.Size(44, 24)
        Me.Label_Por_B.TabIndex = 1579
        Me.Label_Por_B.Text = "99.9%"
        Me.Label_Por_B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Por_A
        '
        Me.Label_Por_A.BackColor = System.Drawing.Color.Indigo
        Me.Label_Por_A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Por_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Por_A.ForeColor = System.Drawing.Color.White
        Me.Label_Por_A.Location = New System.Drawing.Point(132, 119)
        Me.Label_Por_A.Name = "Label_Por_A"
        Me.Label_Por_A.Size = New System.Drawing.Size(44, 24)
        Me.Label_Por_A.TabIndex = 1578
        Me.Label_Por_A.Text = "32.3%"
        Me.Label_Por_A.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TrackBar_Por_A
        '
        Me.TrackBar_Por_A.BackColor = System.Drawing.Color.LavenderBlush
        Me.TrackBar_Por_A.Location = New System.Drawing.Point(145, 39)
        Me.TrackBar_Por_A.Maximum = 1000
        Me.TrackBar_Por_A.Minimum = 23
        Me.TrackBar_Por_A.Name = "TrackBar_Por_A"
        Me.TrackBar_Por_A.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar_Por_A.Size = New System.Drawing.Size(80, 80)
        Me.TrackBar_Por_A.TabIndex = 1575
        Me.TrackBar_Por_A.Value = 23
        '
        'TrackBar_Por_B
        '
        Me.TrackBar_Por_B.BackColor = System.Drawing.Color.AliceBlue
        Me.TrackBar_Por_B.Location = New System.Drawing.Point(201, 39)
        Me.TrackBar_Por_B.Maximum = 1000
        Me.TrackBar_Por_B.Minimum = 23
        Me.TrackBar_Por_B.Name = "TrackBar_Por_B"
        Me.TrackBar_Por_B.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar_Por_B.Size = New System.Drawing.Size(80, 80)
        Me.TrackBar_Por_B.TabIndex = 1574
        Me.TrackBar_Por_B.Value = 23
        '
        'Button_Por_B_Up
        '
        Me.Button_Por_B_Up.BackColor = System.Drawing.Color.Gainsboro
        Me.Button_Por_B_Up.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Por_B_Up.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Por_B_Up.ForeColor = System.Drawing.Color.Green
        Me.Button_Por_B_Up.Location = New System.Drawing.Point(241, 15)
        Me.Button_Por_B_Up.Name = "Button_Por_B_Up"
        Me.Button_Por_B_Up.Size = New System.Drawing.Size(19, 24)
        Me.Button_Por_B_Up.TabIndex = 1591
        Me.Button_Por_B_Up.Text = "+"
        Me.Button_Por_B_Up.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Por_B_Up.UseVisualStyleBackColor = False
        '
        'Button_Por_A_Up
        '
        Me.Button_Por_A_Up.BackColor = System.Drawing.Color.Gainsboro
        Me.Button_Por_A_Up.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Por_A_Up.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Por_A_Up.ForeColor = System.Drawing.Color.Green
        Me.Button_Por_A_Up.Location = New System.Drawing.Point(177, 15)
        Me.Button_Por_A_Up.Name = "Button_Por_A_Up"
        Me.Button_Por_A_Up.Size = New System.Drawing.Size(23, 24)
        Me.Button_Por_A_Up.TabIndex = 1590
        Me.Button_Por_A_Up.Text = "+"
        Me.Button_Por_A_Up.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Por_A_Up.UseVisualStyleBackColor = False
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Green
        Me.Label40.Location = New System.Drawing.Point(138, -2)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(122, 16)
        Me.Label40.TabIndex = 1581
        Me.Label40.Text = "Propor. Valves"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Green
        Me.Label41.Location = New System.Drawing.Point(33, -2)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(56, 16)
        Me.Label41.TabIndex = 1580
        Me.Label41.Text = "Pumps"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.RoyalBlue
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.White
        Me.Label46.Location = New System.Drawing.Point(201, 15)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(56, 24)
        Me.Label46.TabIndex = 1577
        Me.Label46.Text = "CH B"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Indigo
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.White
        Me.Label47.Location = New System.Drawing.Point(137, 15)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(56, 24)
        Me.Label47.TabIndex = 1576
        Me.Label47.Text = "CH A"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.RoyalBlue
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.White
        Me.Label48.Location = New System.Drawing.Point(89, 15)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(80, 24)
        Me.Label48.TabIndex = 1573
        Me.Label48.Text = "CH B"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.Indigo
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.White
        Me.Label49.Location = New System.Drawing.Point(9, 15)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(80, 24)
        Me.Label49.TabIndex = 1572
        Me.Label49.Text = "CH A"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_Vales
        '
        Me.Panel_Vales.BackColor = System.Drawing.Color.Azure
        Me.Panel_Vales.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Vales.Controls.Add(Me.Label_Por_Cor_Fine)
        Me.Panel_Vales.Controls.Add(Me.Label_Pump_B)
        Me.Panel_Vales.Controls.Add(Me.Label_Pump_A)
        Me.Panel_Vales.Controls.Add(Me.Button_Por_B_Down)
        Me.Panel_Vales.Controls.Add(Me.Button_Por_A_Down)
        Me.Panel_Vales.Controls.Add(Me.Label_Por_B)
        Me.Panel_Vales.Controls.Add(Me.Label_Por_A)
        Me.Panel_Vales.Controls.Add(Me.TrackBar_Por_A)
        Me.Panel_Vales.Controls.Add(Me.TrackBar_Por_B)
        Me.Panel_Vales.Controls.Add(Me.Button_Por_B_Up)
        Me.Panel_Vales.Controls.Add(Me.Button_Por_A_Up)
        Me.Panel_Vales.Controls.Add(Me.Label40)
        Me.Panel_Vales.Controls.Add(Me.Label41)
        Me.Panel_Vales.Controls.Add(Me.Label46)
        Me.Panel_Vales.Controls.Add(Me.Label47)
        Me.Panel_Vales.Controls.Add(Me.Label48)
        Me.Panel_Vales.Controls.Add(Me.Label49)
        Me.Panel_Vales.Controls.Add(Me.TrackBar_Pump_A)
        Me.Panel_Vales.Controls.Add(Me.TrackBar_Pump_B)
        Me.Panel_Vales.Controls.Add(Me.RadioButton_coarse)
        Me.Panel_Vales.Controls.Add(Me.RadioButton_Fine)
        Me.Panel_Vales.Enabled = False
        Me.Panel_Vales.Location = New System.Drawing.Point(689, 0)
        Me.Panel_Vales.Name = "Panel_Vales"
        Me.Panel_Vales.Size = New System.Drawing.Size(272, 147)
        Me.Panel_Vales.TabIndex = 1595
        '
        'Label_Por_Cor_Fine
        '
        Me.Label_Por_Cor_Fine.BackColor = System.Drawing.Color.Transparent
        Me.Label_Por_Cor_Fine.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.225!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Por_Cor_Fine.ForeColor = System.Drawing.Color.Black
        Me.Label_Por_Cor_Fine.Location = New System.Drawing.Point(28, 79)
        Me.Label_Por_Cor_Fine.Name = "Label_Por_Cor_Fine"
        Me.Label_Por_Cor_Fine.Size = New System.Drawing.Size(113, 22)
        Me.Label_Por_Cor_Fine.TabIndex = 1596
        Me.Label_Por_Cor_Fine.Text = "Propor. Vals. Adj. -->"
        Me.Label_Por_Cor_Fine.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TrackBar_Pump_A
        '
        Me.TrackBar_Pump_A.BackColor = System.Drawing.Color.LavenderBlush
        Me.TrackBar_Pump_A.Location = New System.Drawing.Point(9, 15)
        Me.TrackBar_Pump_A.Maximum = 100
        Me.TrackBar_Pump_A.Name = "TrackBar_Pump_A"
        Me.TrackBar_Pump_A.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar_Pump_A.Size = New System.Drawing.Size(80, 49)
        Me.TrackBar_Pump_A.TabIndex = 1593
        Me.TrackBar_Pump_A.TickFrequency = 10
        '
        'TrackBar_Pump_B
        '
        Me.TrackBar_Pump_B.BackColor = System.Drawing.Color.AliceBlue
        Me.TrackBar_Pump_B.Location = New System.Drawing.Point(89, 15)
        Me.TrackBar_Pump_B.Maximum = 100
        Me.TrackBar_Pump_B.Name = "TrackBar_Pump_B"
        Me.TrackBar_Pump_B.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar_Pump_B.Size = New System.Drawing.Size(80, 49)
        Me.TrackBar_Pump_B.TabIndex = 1592
        Me.TrackBar_Pump_B.TickFrequency = 10
        '
        'RadioButton_coarse
        '
        Me.RadioButton_coarse.Checked = True
        Me.RadioButton_coarse.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton_coarse.Location = New System.Drawing.Point(72, 98)
        Me.RadioButton_coarse.Name = "RadioButton_coarse"
        Me.RadioButton_coarse.Size = New System.Drawing.Size(64, 24)
        Me.RadioButton_coarse.TabIndex = 1616
        Me.RadioButton_coarse.TabStop = True
        Me.RadioButton_coarse.Text = "Coarse"
        '
        'RadioButton_Fine
        '
        Me.RadioButton_Fine.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton_Fine.Location = New System.Drawing.Point(73, 116)
        Me.RadioButton_Fine.Name = "RadioButton_Fine"
        Me.RadioButton_Fine.Size = New System.Drawing.Size(64, 24)
        Me.RadioButton_Fine.TabIndex = 1615
        Me.RadioButton_Fine.Text = "Fine"
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Location = New System.Drawing.Point(470, 6)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(100, 23)
        Me.Label50.TabIndex = 1598
        Me.Label50.Text = "RFD Volume"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Volume
        '
        Me.Label_Volume.BackColor = System.Drawing.Color.Transparent
        Me.Label_Volume.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Volume.ForeColor = System.Drawing.Color.Black
        Me.Label_Volume.Location = New System.Drawing.Point(474, 42)
        Me.Label_Volume.Name = "Label_Volume"
        Me.Label_Volume.Size = New System.Drawing.Size(83, 23)
        Me.Label_Volume.TabIndex = 1599
        Me.Label_Volume.Text = "0.0"
        Me.Label_Volume.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Black
        Me.Label56.Location = New System.Drawing.Point(553, 44)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(16, 17)
        Me.Label56.TabIndex = 1600
        Me.Label56.Text = "L"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Aux_Temp_C
        '
        Me.Label_Aux_Temp_C.AutoSize = True
        Me.Label_Aux_Temp_C.BackColor = System.Drawing.Color.Transparent
        Me.Label_Aux_Temp_C.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Aux_Temp_C.ForeColor = System.Drawing.Color.Black
        Me.Label_Aux_Temp_C.Location = New System.Drawing.Point(270, 22)
        Me.Label_Aux_Temp_C.Name = "Label_Aux_Temp_C"
        Me.Label_Aux_Temp_C.Size = New System.Drawing.Size(17, 17)
        Me.Label_Aux_Temp_C.TabIndex = 1602
        Me.Label_Aux_Temp_C.Text = "C"
        Me.Label_Aux_Temp_C.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Aux_Temp_F
        '
        Me.Label_Aux_Temp_F.AutoSize = True
        Me.Label_Aux_Temp_F.BackColor = System.Drawing.Color.Transparent
        Me.Label_Aux_Temp_F.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Aux_Temp_F.ForeColor = System.Drawing.Color.Black
        Me.Label_Aux_Temp_F.Location = New System.Drawing.Point(341, 22)
        Me.Label_Aux_Temp_F.Name = "Label_Aux_Temp_F"
        Me.Label_Aux_Temp_F.Size = New System.Drawing.Size(16, 17)
        Me.Label_Aux_Temp_F.TabIndex = 1603
        Me.Label_Aux_Temp_F.Text = "F"
        Me.Label_Aux_Temp_F.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Baro_in
        '
        Me.Label_Baro_in.AutoSize = True
        Me.Label_Baro_in.BackColor = System.Drawing.Color.Transparent
        Me.Label_Baro_in.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Baro_in.ForeColor = System.Drawing.Color.Black
        Me.Label_Baro_in.Location = New System.Drawing.Point(341, 46)
        Me.Label_Baro_in.Name = "Label_Baro_in"
        Me.Label_Baro_in.Size = New System.Drawing.Size(19, 17)
        Me.Label_Baro_in.TabIndex = 1605
        Me.Label_Baro_in.Text = "in"
        Me.Label_Baro_in.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Baro_mm
        '
        Me.Label_Baro_mm.AutoSize = True
        Me.Label_Baro_mm.BackColor = System.Drawing.Color.Transparent
        Me.Label_Baro_mm.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Baro_mm.ForeColor = System.Drawing.Color.Black
        Me.Label_Baro_mm.Location = New System.Drawing.Point(270, 46)
        Me.Label_Baro_mm.Name = "Label_Baro_mm"
        Me.Label_Baro_mm.Size = New System.Drawing.Size(25, 17)
        Me.Label_Baro_mm.TabIndex = 1604
        Me.Label_Baro_mm.Text = "mm"
        Me.Label_Baro_mm.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Comm
        '
        Me.TextBox_Comm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Comm.Location = New System.Drawing.Point(230, 5)
        Me.TextBox_Comm.Name = "TextBox_Comm"
        Me.TextBox_Comm.Size = New System.Drawing.Size(34, 23)
        Me.TextBox_Comm.TabIndex = 1606
        Me.TextBox_Comm.Text = "8"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Location = New System.Drawing.Point(186, 6)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(43, 17)
        Me.Label57.TabIndex = 1607
        Me.Label57.Text = "COM:"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadioButton_A
        '
        Me.RadioButton_A.AutoSize = True
        Me.RadioButton_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_A.Location = New System.Drawing.Point(88, 4)
        Me.RadioButton_A.Name = "RadioButton_A"
        Me.RadioButton_A.Size = New System.Drawing.Size(36, 21)
        Me.RadioButton_A.TabIndex = 1608
        Me.RadioButton_A.TabStop = True
        Me.RadioButton_A.Text = "A"
        Me.RadioButton_A.UseVisualStyleBackColor = True
        '
        'RadioButton_B
        '
        Me.RadioButton_B.AutoSize = True
        Me.RadioButton_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_B.Location = New System.Drawing.Point(129, 4)
        Me.RadioButton_B.Name = "RadioButton_B"
        Me.RadioButton_B.Size = New System.Drawing.Size(36, 21)
        Me.RadioButton_B.TabIndex = 1609
        Me.RadioButton_B.TabStop = True
        Me.RadioButton_B.Text = "B"
        Me.RadioButton_B.UseVisualStyleBackColor = True
        '
        'Panel_RFD
        '
        Me.Panel_RFD.BackColor = System.Drawing.Color.White
        Me.Panel_RFD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_RFD.Controls.Add(Me.Label58)
        Me.Panel_RFD.Controls.Add(Me.TextBox_Comm)
        Me.Panel_RFD.Controls.Add(Me.RadioButton_B)
        Me.Panel_RFD.Controls.Add(Me.RadioButton_A)
        Me.Panel_RFD.Controls.Add(Me.Button_Connect_RFD)
        Me.Panel_RFD.Controls.Add(Me.Label57)
        Me.Panel_RFD.Location = New System.Drawing.Point(61, 24)
        Me.Panel_RFD.Name = "Panel_RFD"
        Me.Panel_RFD.Size = New System.Drawing.Size(385, 31)
        Me.Panel_RFD.TabIndex = 1610
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Black
        Me.Label58.Location = New System.Drawing.Point(3, 5)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(78, 17)
        Me.Label58.TabIndex = 1610
        Me.Label58.Text = "Mass-Flow:"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Main
        '
        Me.Panel_Main.Controls.Add(Me.Label2)
        Me.Panel_Main.Controls.Add(Me.Label_Baro_in)
        Me.Panel_Main.Controls.Add(Me.Label_Baro_mm)
        Me.Panel_Main.Controls.Add(Me.Label_Aux_Temp_F)
        Me.Panel_Main.Controls.Add(Me.Label_Aux_Temp_C)
        Me.Panel_Main.Controls.Add(Me.Label56)
        Me.Panel_Main.Controls.Add(Me.Label_Volume)
        Me.Panel_Main.Controls.Add(Me.Label50)
        Me.Panel_Main.Controls.Add(Me.Label45)
        Me.Panel_Main.Controls.Add(Me.Label44)
        Me.Panel_Main.Controls.Add(Me.Label15)
        Me.Panel_Main.Controls.Add(Me.TextBox_Gamma)
        Me.Panel_Main.Controls.Add(Me.Panel_Flow)
        Me.Panel_Main.Controls.Add(Me.Label13)
        Me.Panel_Main.Controls.Add(Me.TextBox_Gd_DGM_Index_Multiplier)
        Me.Panel_Main.Controls.Add(Me.Label39)
        Me.Panel_Main.Controls.Add(Me.Button_Rst_DGM)
        Me.Panel_Main.Enabled = False
        Me.Panel_Main.Location = New System.Drawing.Point(3, 82)
        Me.Panel_Main.Name = "Panel_Main"
        Me.Panel_Main.Size = New System.Drawing.Size(760, 450)
        Me.Panel_Main.TabIndex = 1611
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(470, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 23)
    End Sub

End Class
