Partial Class Calibrations
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'TextBox_Protect
        '
        Me.TextBox_Protect.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Protect.ForeColor = System.Drawing.Color.Gray
        Me.TextBox_Protect.Location = New System.Drawing.Point(799, 37)
        Me.TextBox_Protect.Name = "TextBox_Protect"
        Me.TextBox_Protect.Size = New System.Drawing.Size(104, 21)
        Me.TextBox_Protect.TabIndex = 350
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.Location = New System.Drawing.Point(805, -1)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(82, 39)
        Me.Label10.TabIndex = 351
        Me.Label10.Text = " *Protected    Password:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Console_ID
        '
        Me.Label_Console_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Console_ID.ForeColor = System.Drawing.Color.Gray
        Me.Label_Console_ID.Location = New System.Drawing.Point(800, 105)
        Me.Label_Console_ID.Name = "Label_Console_ID"
        Me.Label_Console_ID.Size = New System.Drawing.Size(105, 16)
        Me.Label_Console_ID.TabIndex = 352
        Me.Label_Console_ID.Text = "DAC Board ID:"
        Me.Label_Console_ID.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Console_RTC_ID
        '
        Me.Label_Console_RTC_ID.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Console_RTC_ID.ForeColor = System.Drawing.Color.Gray
        Me.Label_Console_RTC_ID.Location = New System.Drawing.Point(809, 117)
        Me.Label_Console_RTC_ID.Name = "Label_Console_RTC_ID"
        Me.Label_Console_RTC_ID.Size = New System.Drawing.Size(91, 47)
        Me.Label_Console_RTC_ID.TabIndex = 353
        Me.Label_Console_RTC_ID.Text = "AAAA-BBBB-CCCC-DDDD"
        Me.Label_Console_RTC_ID.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_Exit
        '
        Me.Button_Exit.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Exit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Exit.ForeColor = System.Drawing.Color.Green
        Me.Button_Exit.Location = New System.Drawing.Point(797, 474)
        Me.Button_Exit.Name = "Button_Exit"
        Me.Button_Exit.Size = New System.Drawing.Size(110, 26)
        Me.Button_Exit.TabIndex = 354
        Me.Button_Exit.Text = "Exit / RESET"
        Me.Button_Exit.UseVisualStyleBackColor = False
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.GroupBox7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.Color.Black
        Me.GroupBox7.Location = New System.Drawing.Point(15, 468)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(184, 21)
        Me.GroupBox7.TabIndex = 355
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "DGM Gamma"
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox7.Location = New System.Drawing.Point(15, 489)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(184, 54)
        Me.PictureBox7.TabIndex = 356
        Me.PictureBox7.TabStop = False
        '
        'TextBox_DGM_A_Gamma
        '
        Me.TextBox_DGM_A_Gamma.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_DGM_A_Gamma.Enabled = False
        Me.TextBox_DGM_A_Gamma.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DGM_A_Gamma.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox_DGM_A_Gamma.Location = New System.Drawing.Point(73, 492)
        Me.TextBox_DGM_A_Gamma.Name = "TextBox_DGM_A_Gamma"
        Me.TextBox_DGM_A_Gamma.Size = New System.Drawing.Size(119, 21)
        Me.TextBox_DGM_A_Gamma.TabIndex = 357
        '
        'TextBox_DGM_B_Gamma
        '
        Me.TextBox_DGM_B_Gamma.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_DGM_B_Gamma.Enabled = False
        Me.TextBox_DGM_B_Gamma.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DGM_B_Gamma.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox_DGM_B_Gamma.Location = New System.Drawing.Point(73, 514)
        Me.TextBox_DGM_B_Gamma.Name = "TextBox_DGM_B_Gamma"
        Me.TextBox_DGM_B_Gamma.Size = New System.Drawing.Size(119, 21)
        Me.TextBox_DGM_B_Gamma.TabIndex = 358
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.SystemColors.Control
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Black
        Me.Label69.Location = New System.Drawing.Point(14, 519)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(49, 16)
        Me.Label69.TabIndex = 360
        Me.Label69.Text = "DGM-B"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.SystemColors.Control
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.Black
        Me.Label70.Location = New System.Drawing.Point(14, 495)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(49, 16)
        Me.Label70.TabIndex = 359
        Me.Label70.Text = "DGM-A"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'dlgOpenFile
        '
        Me.dlgOpenFile.Filter = "Text Files|*.txt|All Files|*.*"
        Me.dlgOpenFile.FilterIndex = 2
        '
        'TextBox_Mass_A_sccm_2
        '
        Me.TextBox_Mass_A_sccm_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_A_sccm_2.ForeColor = System.Drawing.Color.Indigo
        Me.TextBox_Mass_A_sccm_2.Location = New System.Drawing.Point(591, 230)
        Me.TextBox_Mass_A_sccm_2.Name = "TextBox_Mass_A_sccm_2"
        Me.TextBox_Mass_A_sccm_2.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_A_sccm_2.TabIndex = 553
        Me.TextBox_Mass_A_sccm_2.Text = "400"
        '
        'TextBox_Mass_B_sccm_2
        '
        Me.TextBox_Mass_B_sccm_2.BackColor = System.Drawing.Color.Lavender
        Me.TextBox_Mass_B_sccm_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_B_sccm_2.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox_Mass_B_sccm_2.Location = New System.Drawing.Point(697, 230)
        Me.TextBox_Mass_B_sccm_2.Name = "TextBox_Mass_B_sccm_2"
        Me.TextBox_Mass_B_sccm_2.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_B_sccm_2.TabIndex = 557
        Me.TextBox_Mass_B_sccm_2.Text = "400"
        '
        'TextBox_Mass_B_ADC_2
        '
        Me.TextBox_Mass_B_ADC_2.BackColor = System.Drawing.Color.Lavender
        Me.TextBox_Mass_B_ADC_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_B_ADC_2.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox_Mass_B_ADC_2.Location = New System.Drawing.Point(655, 230)
        Me.TextBox_Mass_B_ADC_2.Name = "TextBox_Mass_B_ADC_2"
        Me.TextBox_Mass_B_ADC_2.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_B_ADC_2.TabIndex = 556
        Me.TextBox_Mass_B_ADC_2.Text = "1"
        '
        'TextBox_Mass_A_ADC_2
        '
        Me.TextBox_Mass_A_ADC_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_A_ADC_2.ForeColor = System.Drawing.Color.Indigo
        Me.TextBox_Mass_A_ADC_2.Location = New System.Drawing.Point(543, 230)
        Me.TextBox_Mass_A_ADC_2.Name = "TextBox_Mass_A_ADC_2"
        Me.TextBox_Mass_A_ADC_2.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_A_ADC_2.TabIndex = 552
        Me.TextBox_Mass_A_ADC_2.Text = "1"
        '
        'Button104
        '
        Me.Button104.BackColor = System.Drawing.Color.Gainsboro
        Me.Button104.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button104.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Button104.Location = New System.Drawing.Point(639, 229)
        Me.Button104.Name = "Button104"
        Me.Button104.Size = New System.Drawing.Size(16, 24)
        Me.Button104.TabIndex = 559
        Me.Button104.Text = ">"
        Me.Button104.UseVisualStyleBackColor = False
        '
        'Button105
        '
        Me.Button105.BackColor = System.Drawing.Color.Gainsboro
        Me.Button105.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button105.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Button105.Location = New System.Drawing.Point(527, 229)
        Me.Button105.Name = "Button105"
        Me.Button105.Size = New System.Drawing.Size(16, 24)
        Me.Button105.TabIndex = 558
        Me.Button105.Text = ">"
        Me.Button105.UseVisualStyleBackColor = False
        '
        'TextBox_User_Assigned_Name
        '
        Me.TextBox_User_Assigned_Name.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_User_Assigned_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_User_Assigned_Name.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox_User_Assigned_Name.Location = New System.Drawing.Point(486, 524)
        Me.TextBox_User_Assigned_Name.Name = "TextBox_User_Assigned_Name"
        Me.TextBox_User_Assigned_Name.Size = New System.Drawing.Size(421, 21)
        Me.TextBox_User_Assigned_Name.TabIndex = 560
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.Black
        Me.Label72.Location = New System.Drawing.Point(485, 497)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(243, 30)
        Me.Label72.TabIndex = 561
        Me.Label72.Text = "User Assigned Console Name:"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Mass_A_sccm_4
        '
        Me.TextBox_Mass_A_sccm_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_A_sccm_4.ForeColor = System.Drawing.Color.Indigo
        Me.TextBox_Mass_A_sccm_4.Location = New System.Drawing.Point(591, 281)
        Me.TextBox_Mass_A_sccm_4.Name = "TextBox_Mass_A_sccm_4"
        Me.TextBox_Mass_A_sccm_4.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_A_sccm_4.TabIndex = 577
        Me.TextBox_Mass_A_sccm_4.Text = "800"
        '
        'TextBox_Mass_B_sccm_4
        '
        Me.TextBox_Mass_B_sccm_4.BackColor = System.Drawing.Color.Lavender
        Me.TextBox_Mass_B_sccm_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_B_sccm_4.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox_Mass_B_sccm_4.Location = New System.Drawing.Point(697, 281)
        Me.TextBox_Mass_B_sccm_4.Name = "TextBox_Mass_B_sccm_4"
        Me.TextBox_Mass_B_sccm_4.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_B_sccm_4.TabIndex = 580
        Me.TextBox_Mass_B_sccm_4.Text = "800"
        '
        'TextBox_Mass_B_ADC_4
        '
        Me.TextBox_Mass_B_ADC_4.BackColor = System.Drawing.Color.Lavender
        Me.TextBox_Mass_B_ADC_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_B_ADC_4.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox_Mass_B_ADC_4.Location = New System.Drawing.Point(655, 281)
        Me.TextBox_Mass_B_ADC_4.Name = "TextBox_Mass_B_ADC_4"
        Me.TextBox_Mass_B_ADC_4.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_B_ADC_4.TabIndex = 579
        Me.TextBox_Mass_B_ADC_4.Text = "1"
        '
        'TextBox_Mass_A_ADC_4
        '
        Me.TextBox_Mass_A_ADC_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_A_ADC_4.ForeColor = System.Drawing.Color.Indigo
        Me.TextBox_Mass_A_ADC_4.Location = New System.Drawing.Point(543, 281)
        Me.TextBox_Mass_A_ADC_4.Name = "TextBox_Mass_A_ADC_4"
        Me.TextBox_Mass_A_ADC_4.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_A_ADC_4.TabIndex = 576
        Me.TextBox_Mass_A_ADC_4.Text = "1"
        '
        'Button106
        '
        Me.Button106.BackColor = System.Drawing.Color.Gainsboro
        Me.Button106.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button106.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Button106.Location = New System.Drawing.Point(639, 280)
        Me.Button106.Name = "Button106"
        Me.Button106.Size = New System.Drawing.Size(16, 24)
        Me.Button106.TabIndex = 582
        Me.Button106.Text = ">"
        Me.Button106.UseVisualStyleBackColor = False
        '
        'Button107
        '
        Me.Button107.BackColor = System.Drawing.Color.Gainsboro
        Me.Button107.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button107.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Button107.Location = New System.Drawing.Point(527, 280)
        Me.Button107.Name = "Button107"
        Me.Button107.Size = New System.Drawing.Size(16, 24)
        Me.Button107.TabIndex = 581
        Me.Button107.Text = ">"
        Me.Button107.UseVisualStyleBackColor = False
        '
        'TextBox_Mass_A_sccm_0
        '
        Me.TextBox_Mass_A_sccm_0.Enabled = False
        Me.TextBox_Mass_A_sccm_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_A_sccm_0.ForeColor = System.Drawing.Color.Indigo
        Me.TextBox_Mass_A_sccm_0.Location = New System.Drawing.Point(591, 181)
        Me.TextBox_Mass_A_sccm_0.Name = "TextBox_Mass_A_sccm_0"
        Me.TextBox_Mass_A_sccm_0.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_A_sccm_0.TabIndex = 565
        Me.TextBox_Mass_A_sccm_0.Text = "0"
        '
        'TextBox_Mass_A_sccm_3
        '
        Me.TextBox_Mass_A_sccm_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_A_sccm_3.ForeColor = System.Drawing.Color.Indigo
        Me.TextBox_Mass_A_sccm_3.Location = New System.Drawing.Point(591, 256)
        Me.TextBox_Mass_A_sccm_3.Name = "TextBox_Mass_A_sccm_3"
        Me.TextBox_Mass_A_sccm_3.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_A_sccm_3.TabIndex = 563
        Me.TextBox_Mass_A_sccm_3.Text = "600"
        '
        'TextBox_Mass_B_sccm_3
        '
        Me.TextBox_Mass_B_sccm_3.BackColor = System.Drawing.Color.Lavender
        Me.TextBox_Mass_B_sccm_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_B_sccm_3.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox_Mass_B_sccm_3.Location = New System.Drawing.Point(697, 256)
        Me.TextBox_Mass_B_sccm_3.Name = "TextBox_Mass_B_sccm_3"
        Me.TextBox_Mass_B_sccm_3.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_B_sccm_3.TabIndex = 569
        Me.TextBox_Mass_B_sccm_3.Text = "600"
        '
        'TextBox_Mass_B_sccm_0
        '
        Me.TextBox_Mass_B_sccm_0.BackColor = System.Drawing.Color.Lavender
        Me.TextBox_Mass_B_sccm_0.Enabled = False
        Me.TextBox_Mass_B_sccm_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_B_sccm_0.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox_Mass_B_sccm_0.Location = New System.Drawing.Point(697, 181)
        Me.TextBox_Mass_B_sccm_0.Name = "TextBox_Mass_B_sccm_0"
        Me.TextBox_Mass_B_sccm_0.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_B_sccm_0.TabIndex = 571
        Me.TextBox_Mass_B_sccm_0.Text = "0"
        '
        'TextBox_Mass_B_ADC_0
        '
        Me.TextBox_Mass_B_ADC_0.BackColor = System.Drawing.Color.Lavender
        Me.TextBox_Mass_B_ADC_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_B_ADC_0.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox_Mass_B_ADC_0.Location = New System.Drawing.Point(655, 181)
        Me.TextBox_Mass_B_ADC_0.Name = "TextBox_Mass_B_ADC_0"
        Me.TextBox_Mass_B_ADC_0.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_B_ADC_0.TabIndex = 570
        Me.TextBox_Mass_B_ADC_0.Text = "1"
        '
        'TextBox_Mass_B_ADC_3
        '
        Me.TextBox_Mass_B_ADC_3.BackColor = System.Drawing.Color.Lavender
        Me.TextBox_Mass_B_ADC_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_B_ADC_3.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox_Mass_B_ADC_3.Location = New System.Drawing.Point(655, 256)
        Me.TextBox_Mass_B_ADC_3.Name = "TextBox_Mass_B_ADC_3"
        Me.TextBox_Mass_B_ADC_3.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_B_ADC_3.TabIndex = 568
        Me.TextBox_Mass_B_ADC_3.Text = "1"
        '
        'TextBox_Mass_A_ADC_0
        '
        Me.TextBox_Mass_A_ADC_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_A_ADC_0.ForeColor = System.Drawing.Color.Indigo
        Me.TextBox_Mass_A_ADC_0.Location = New System.Drawing.Point(543, 181)
        Me.TextBox_Mass_A_ADC_0.Name = "TextBox_Mass_A_ADC_0"
        Me.TextBox_Mass_A_ADC_0.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_A_ADC_0.TabIndex = 564
        Me.TextBox_Mass_A_ADC_0.Text = "1"
        '
        'TextBox_Mass_A_ADC_3
        '
        Me.TextBox_Mass_A_ADC_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_A_ADC_3.ForeColor = System.Drawing.Color.Indigo
        Me.TextBox_Mass_A_ADC_3.Location = New System.Drawing.Point(543, 256)
        Me.TextBox_Mass_A_ADC_3.Name = "TextBox_Mass_A_ADC_3"
        Me.TextBox_Mass_A_ADC_3.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_A_ADC_3.TabIndex = 562
        Me.TextBox_Mass_A_ADC_3.Text = "1"
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.SystemColors.Control
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.Indigo
        Me.Label74.Location = New System.Drawing.Point(737, 181)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(40, 16)
        Me.Label74.TabIndex = 567
        Me.Label74.Text = "sccm"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button108
        '
        Me.Button108.BackColor = System.Drawing.Color.Gainsboro
        Me.Button108.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button108.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Button108.Location = New System.Drawing.Point(639, 180)
        Me.Button108.Name = "Button108"
        Me.Button108.Size = New System.Drawing.Size(16, 24)
        Me.Button108.TabIndex = 575
        Me.Button108.Text = ">"
        Me.Button108.UseVisualStyleBackColor = False
        '
        'Button109
        '
        Me.Button109.BackColor = System.Drawing.Color.Gainsboro
        Me.Button109.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button109.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Button109.Location = New System.Drawing.Point(639, 255)
        Me.Button109.Name = "Button109"
        Me.Button109.Size = New System.Drawing.Size(16, 24)
        Me.Button109.TabIndex = 574
        Me.Button109.Text = ">"
        Me.Button109.UseVisualStyleBackColor = False
        '
        'Button110
        '
        Me.Button110.BackColor = System.Drawing.Color.Gainsboro
        Me.Button110.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button110.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Button110.Location = New System.Drawing.Point(527, 180)
        Me.Button110.Name = "Button110"
        Me.Button110.Size = New System.Drawing.Size(16, 24)
        Me.Button110.TabIndex = 573
        Me.Button110.Text = ">"
        Me.Button110.UseVisualStyleBackColor = False
        '
        'Button111
        '
        Me.Button111.BackColor = System.Drawing.Color.Gainsboro
        Me.Button111.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button111.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Button111.Location = New System.Drawing.Point(527, 255)
        Me.Button111.Name = "Button111"
        Me.Button111.Size = New System.Drawing.Size(16, 24)
        Me.Button111.TabIndex = 572
        Me.Button111.Text = ">"
        Me.Button111.UseVisualStyleBackColor = False
        '
        'RadioButton_Fine
        '
        Me.RadioButton_Fine.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton_Fine.Location = New System.Drawing.Point(426, 530)
        Me.RadioButton_Fine.Name = "RadioButton_Fine"
        Me.RadioButton_Fine.Size = New System.Drawing.Size(64, 24)
        Me.RadioButton_Fine.TabIndex = 583
        Me.RadioButton_Fine.Text = "Fine"
        '
        'RadioButton_coarse
        '
        Me.RadioButton_coarse.Checked = True
        Me.RadioButton_coarse.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton_coarse.Location = New System.Drawing.Point(350, 530)
        Me.RadioButton_coarse.Name = "RadioButton_coarse"
        Me.RadioButton_coarse.Size = New System.Drawing.Size(64, 24)
        Me.RadioButton_coarse.TabIndex = 584
        Me.RadioButton_coarse.TabStop = True
        Me.RadioButton_coarse.Text = "Coarse"
        '
        'Label_Por_Cor_Fine
        '
        Me.Label_Por_Cor_Fine.BackColor = System.Drawing.Color.Transparent
        Me.Label_Por_Cor_Fine.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.225!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Por_Cor_Fine.ForeColor = System.Drawing.Color.Black
        Me.Label_Por_Cor_Fine.Location = New System.Drawing.Point(230, 531)
        Me.Label_Por_Cor_Fine.Name = "Label_Por_Cor_Fine"
        Me.Label_Por_Cor_Fine.Size = New System.Drawing.Size(113, 22)
        Me.Label_Por_Cor_Fine.TabIndex = 586
        Me.Label_Por_Cor_Fine.Text = "Propor. Vals. Adj. -->"
        Me.Label_Por_Cor_Fine.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_MF_2
        '
        Me.Label_MF_2.BackColor = System.Drawing.SystemColors.Control
        Me.Label_MF_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_MF_2.ForeColor = System.Drawing.Color.Gray
        Me.Label_MF_2.Location = New System.Drawing.Point(493, 230)
        Me.Label_MF_2.Name = "Label_MF_2"
        Me.Label_MF_2.Size = New System.Drawing.Size(32, 23)
        Me.Label_MF_2.TabIndex = 587
        Me.Label_MF_2.Text = "400"
        Me.Label_MF_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_MF_3
        '
        Me.Label_MF_3.BackColor = System.Drawing.SystemColors.Control
        Me.Label_MF_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_MF_3.ForeColor = System.Drawing.Color.Gray
        Me.Label_MF_3.Location = New System.Drawing.Point(492, 255)
        Me.Label_MF_3.Name = "Label_MF_3"
        Me.Label_MF_3.Size = New System.Drawing.Size(32, 23)
        Me.Label_MF_3.TabIndex = 588
        Me.Label_MF_3.Text = "600"
        Me.Label_MF_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_MF_4
        '
        Me.Label_MF_4.BackColor = System.Drawing.SystemColors.Control
        Me.Label_MF_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_MF_4.ForeColor = System.Drawing.Color.Gray
        Me.Label_MF_4.Location = New System.Drawing.Point(492, 280)
        Me.Label_MF_4.Name = "Label_MF_4"
        Me.Label_MF_4.Size = New System.Drawing.Size(32, 23)
        Me.Label_MF_4.TabIndex = 589
        Me.Label_MF_4.Text = "800"
        Me.Label_MF_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_MF_5
        '
        Me.Label_MF_5.BackColor = System.Drawing.SystemColors.Control
        Me.Label_MF_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_MF_5.ForeColor = System.Drawing.Color.Gray
        Me.Label_MF_5.Location = New System.Drawing.Point(487, 306)
        Me.Label_MF_5.Name = "Label_MF_5"
        Me.Label_MF_5.Size = New System.Drawing.Size(39, 23)
        Me.Label_MF_5.TabIndex = 590
        Me.Label_MF_5.Text = "1000"
        Me.Label_MF_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_MF_0
        '
        Me.Label_MF_0.BackColor = System.Drawing.SystemColors.Control
        Me.Label_MF_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_MF_0.ForeColor = System.Drawing.Color.Gray
        Me.Label_MF_0.Location = New System.Drawing.Point(492, 179)
        Me.Label_MF_0.Name = "Label_MF_0"
        Me.Label_MF_0.Size = New System.Drawing.Size(32, 23)
        Me.Label_MF_0.TabIndex = 591
        Me.Label_MF_0.Text = "0"
        Me.Label_MF_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button_Monitor_Scr
        '
        Me.Button_Monitor_Scr.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Monitor_Scr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Monitor_Scr.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Button_Monitor_Scr.Location = New System.Drawing.Point(797, 156)
        Me.Button_Monitor_Scr.Name = "Button_Monitor_Scr"
        Me.Button_Monitor_Scr.Size = New System.Drawing.Size(104, 23)
        Me.Button_Monitor_Scr.TabIndex = 592
        Me.Button_Monitor_Scr.Text = "Monitor Scr."
        Me.Button_Monitor_Scr.UseVisualStyleBackColor = False
        '
        'Label_Warning1
        '
        Me.Label_Warning1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label_Warning1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Warning1.Location = New System.Drawing.Point(799, 183)
        Me.Label_Warning1.Name = "Label_Warning1"
        Me.Label_Warning1.Size = New System.Drawing.Size(104, 140)
        Me.Label_Warning1.TabIndex = 595
        Me.Label_Warning1.Text = "WARNING:         Do not click on any button that you’re not sure.  Saving t" & _
            "he wrong calibration value will directly affect the accuracy of the XC6000."
        Me.Label_Warning1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_Warning1.Visible = False
        '
        'Label_Warning2
        '
        Me.Label_Warning2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label_Warning2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Warning2.Location = New System.Drawing.Point(802, 188)
        Me.Label_Warning2.Name = "Label_Warning2"
        Me.Label_Warning2.Size = New System.Drawing.Size(96, 18)
        Me.Label_Warning2.TabIndex = 596
        Me.Label_Warning2.Text = "WARNING:"
        Me.Label_Warning2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_Warning2.Visible = False
        '
        'Button_Second_Screen
        '
        Me.Button_Second_Screen.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Second_Screen.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Second_Screen.ForeColor = System.Drawing.Color.DarkBlue
        Me.Button_Second_Screen.Location = New System.Drawing.Point(797, 60)
        Me.Button_Second_Screen.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_Second_Screen.Name = "Button_Second_Screen"
        Me.Button_Second_Screen.Size = New System.Drawing.Size(104, 45)
        Me.Button_Second_Screen.TabIndex = 597
        Me.Button_Second_Screen.Text = "Calibration Screen 2"
        Me.Button_Second_Screen.UseVisualStyleBackColor = False
        Me.Button_Second_Screen.Visible = False
        '
        'Label_MF_6
        '
        Me.Label_MF_6.BackColor = System.Drawing.SystemColors.Control
        Me.Label_MF_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_MF_6.ForeColor = System.Drawing.Color.Gray
        Me.Label_MF_6.Location = New System.Drawing.Point(487, 333)
        Me.Label_MF_6.Name = "Label_MF_6"
        Me.Label_MF_6.Size = New System.Drawing.Size(39, 23)
        Me.Label_MF_6.TabIndex = 604
        Me.Label_MF_6.Text = "1100"
        Me.Label_MF_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Mass_A_sccm_6
        '
        Me.TextBox_Mass_A_sccm_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_A_sccm_6.ForeColor = System.Drawing.Color.MediumOrchid
        Me.TextBox_Mass_A_sccm_6.Location = New System.Drawing.Point(591, 333)
        Me.TextBox_Mass_A_sccm_6.Name = "TextBox_Mass_A_sccm_6"
        Me.TextBox_Mass_A_sccm_6.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_A_sccm_6.TabIndex = 599
        Me.TextBox_Mass_A_sccm_6.Text = "0"
        '
        'TextBox_Mass_B_sccm_6
        '
        Me.TextBox_Mass_B_sccm_6.BackColor = System.Drawing.Color.Lavender
        Me.TextBox_Mass_B_sccm_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_B_sccm_6.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.TextBox_Mass_B_sccm_6.Location = New System.Drawing.Point(697, 333)
        Me.TextBox_Mass_B_sccm_6.Name = "TextBox_Mass_B_sccm_6"
        Me.TextBox_Mass_B_sccm_6.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_B_sccm_6.TabIndex = 601
        Me.TextBox_Mass_B_sccm_6.Text = "0"
        '
        'TextBox_Mass_B_ADC_6
        '
        Me.TextBox_Mass_B_ADC_6.BackColor = System.Drawing.Color.Lavender
        Me.TextBox_Mass_B_ADC_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_B_ADC_6.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.TextBox_Mass_B_ADC_6.Location = New System.Drawing.Point(655, 333)
        Me.TextBox_Mass_B_ADC_6.Name = "TextBox_Mass_B_ADC_6"
        Me.TextBox_Mass_B_ADC_6.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_B_ADC_6.TabIndex = 600
        Me.TextBox_Mass_B_ADC_6.Text = "0"
        '
        'TextBox_Mass_A_ADC_6
        '
        Me.TextBox_Mass_A_ADC_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_A_ADC_6.ForeColor = System.Drawing.Color.MediumOrchid
        Me.TextBox_Mass_A_ADC_6.Location = New System.Drawing.Point(543, 333)
        Me.TextBox_Mass_A_ADC_6.Name = "TextBox_Mass_A_ADC_6"
        Me.TextBox_Mass_A_ADC_6.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_A_ADC_6.TabIndex = 598
        Me.TextBox_Mass_A_ADC_6.Text = "0"
        '
        'Button97
        '
        Me.Button97.BackColor = System.Drawing.Color.Gainsboro
        Me.Button97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button97.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Button97.Location = New System.Drawing.Point(639, 332)
        Me.Button97.Name = "Button97"
        Me.Button97.Size = New System.Drawing.Size(16, 24)
        Me.Button97.TabIndex = 603
        Me.Button97.Text = ">"
        Me.Button97.UseVisualStyleBackColor = False
        '
        'Button98
        '
        Me.Button98.BackColor = System.Drawing.Color.Gainsboro
        Me.Button98.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button98.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Button98.Location = New System.Drawing.Point(527, 332)
        Me.Button98.Name = "Button98"
        Me.Button98.Size = New System.Drawing.Size(16, 24)
        Me.Button98.TabIndex = 602
        Me.Button98.Text = ">"
        Me.Button98.UseVisualStyleBackColor = False
        '
        'Label_MF_7
        '
        Me.Label_MF_7.BackColor = System.Drawing.SystemColors.Control
        Me.Label_MF_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_MF_7.ForeColor = System.Drawing.Color.Gray
        Me.Label_MF_7.Location = New System.Drawing.Point(487, 360)
        Me.Label_MF_7.Name = "Label_MF_7"
        Me.Label_MF_7.Size = New System.Drawing.Size(39, 23)
        Me.Label_MF_7.TabIndex = 611
        Me.Label_MF_7.Text = "1300"
        Me.Label_MF_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Mass_A_sccm_7
        '
        Me.TextBox_Mass_A_sccm_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_A_sccm_7.ForeColor = System.Drawing.Color.MediumOrchid
        Me.TextBox_Mass_A_sccm_7.Location = New System.Drawing.Point(591, 360)
        Me.TextBox_Mass_A_sccm_7.Name = "TextBox_Mass_A_sccm_7"
        Me.TextBox_Mass_A_sccm_7.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_A_sccm_7.TabIndex = 606
        Me.TextBox_Mass_A_sccm_7.Text = "0"
        '
        'TextBox_Mass_B_sccm_7
        '
        Me.TextBox_Mass_B_sccm_7.BackColor = System.Drawing.Color.Lavender
        Me.TextBox_Mass_B_sccm_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_B_sccm_7.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.TextBox_Mass_B_sccm_7.Location = New System.Drawing.Point(697, 360)
        Me.TextBox_Mass_B_sccm_7.Name = "TextBox_Mass_B_sccm_7"
        Me.TextBox_Mass_B_sccm_7.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_B_sccm_7.TabIndex = 608
        Me.TextBox_Mass_B_sccm_7.Text = "0"
        '
        'TextBox_Mass_B_ADC_7
        '
        Me.TextBox_Mass_B_ADC_7.BackColor = System.Drawing.Color.Lavender
        Me.TextBox_Mass_B_ADC_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_B_ADC_7.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.TextBox_Mass_B_ADC_7.Location = New System.Drawing.Point(655, 360)
        Me.TextBox_Mass_B_ADC_7.Name = "TextBox_Mass_B_ADC_7"
        Me.TextBox_Mass_B_ADC_7.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_B_ADC_7.TabIndex = 607
        Me.TextBox_Mass_B_ADC_7.Text = "0"
        '
        'TextBox_Mass_A_ADC_7
        '
        Me.TextBox_Mass_A_ADC_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_A_ADC_7.ForeColor = System.Drawing.Color.MediumOrchid
        Me.TextBox_Mass_A_ADC_7.Location = New System.Drawing.Point(543, 360)
        Me.TextBox_Mass_A_ADC_7.Name = "TextBox_Mass_A_ADC_7"
        Me.TextBox_Mass_A_ADC_7.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_A_ADC_7.TabIndex = 605
        Me.TextBox_Mass_A_ADC_7.Text = "0"
        '
        'Button99
        '
        Me.Button99.BackColor = System.Drawing.Color.Gainsboro
        Me.Button99.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button99.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Button99.Location = New System.Drawing.Point(639, 359)
        Me.Button99.Name = "Button99"
        Me.Button99.Size = New System.Drawing.Size(16, 24)
        Me.Button99.TabIndex = 610
        Me.Button99.Text = ">"
        Me.Button99.UseVisualStyleBackColor = False
        '
        'Button103
        '
        Me.Button103.BackColor = System.Drawing.Color.Gainsboro
        Me.Button103.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button103.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Button103.Location = New System.Drawing.Point(527, 359)
        Me.Button103.Name = "Button103"
        Me.Button103.Size = New System.Drawing.Size(16, 24)
        Me.Button103.TabIndex = 609
        Me.Button103.Text = ">"
        Me.Button103.UseVisualStyleBackColor = False
        '
        'Label_MF_8
        '
        Me.Label_MF_8.BackColor = System.Drawing.SystemColors.Control
        Me.Label_MF_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_MF_8.ForeColor = System.Drawing.Color.Gray
        Me.Label_MF_8.Location = New System.Drawing.Point(487, 387)
        Me.Label_MF_8.Name = "Label_MF_8"
        Me.Label_MF_8.Size = New System.Drawing.Size(39, 23)
        Me.Label_MF_8.TabIndex = 618
        Me.Label_MF_8.Text = "1500"
        Me.Label_MF_8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Mass_A_sccm_8
        '
        Me.TextBox_Mass_A_sccm_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_A_sccm_8.ForeColor = System.Drawing.Color.MediumOrchid
        Me.TextBox_Mass_A_sccm_8.Location = New System.Drawing.Point(591, 387)
        Me.TextBox_Mass_A_sccm_8.Name = "TextBox_Mass_A_sccm_8"
        Me.TextBox_Mass_A_sccm_8.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_A_sccm_8.TabIndex = 613
        Me.TextBox_Mass_A_sccm_8.Text = "0"
        '
        'TextBox_Mass_B_sccm_8
        '
        Me.TextBox_Mass_B_sccm_8.BackColor = System.Drawing.Color.Lavender
        Me.TextBox_Mass_B_sccm_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_B_sccm_8.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.TextBox_Mass_B_sccm_8.Location = New System.Drawing.Point(697, 387)
        Me.TextBox_Mass_B_sccm_8.Name = "TextBox_Mass_B_sccm_8"
        Me.TextBox_Mass_B_sccm_8.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_B_sccm_8.TabIndex = 615
        Me.TextBox_Mass_B_sccm_8.Text = "0"
        '
        'TextBox_Mass_B_ADC_8
        '
        Me.TextBox_Mass_B_ADC_8.BackColor = System.Drawing.Color.Lavender
        Me.TextBox_Mass_B_ADC_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_B_ADC_8.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.TextBox_Mass_B_ADC_8.Location = New System.Drawing.Point(655, 387)
        Me.TextBox_Mass_B_ADC_8.Name = "TextBox_Mass_B_ADC_8"
        Me.TextBox_Mass_B_ADC_8.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_B_ADC_8.TabIndex = 614
        Me.TextBox_Mass_B_ADC_8.Text = "0"
        '
        'TextBox_Mass_A_ADC_8
        '
        Me.TextBox_Mass_A_ADC_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_A_ADC_8.ForeColor = System.Drawing.Color.MediumOrchid
        Me.TextBox_Mass_A_ADC_8.Location = New System.Drawing.Point(543, 387)
        Me.TextBox_Mass_A_ADC_8.Name = "TextBox_Mass_A_ADC_8"
        Me.TextBox_Mass_A_ADC_8.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_A_ADC_8.TabIndex = 612
        Me.TextBox_Mass_A_ADC_8.Text = "0"
        '
        'Button112
        '
        Me.Button112.BackColor = System.Drawing.Color.Gainsboro
        Me.Button112.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button112.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Button112.Location = New System.Drawing.Point(639, 386)
        Me.Button112.Name = "Button112"
        Me.Button112.Size = New System.Drawing.Size(16, 24)
        Me.Button112.TabIndex = 617
        Me.Button112.Text = ">"
        Me.Button112.UseVisualStyleBackColor = False
        '
        'Button113
        '
        Me.Button113.BackColor = System.Drawing.Color.Gainsboro
        Me.Button113.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button113.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Button113.Location = New System.Drawing.Point(527, 386)
        Me.Button113.Name = "Button113"
        Me.Button113.Size = New System.Drawing.Size(16, 24)
        Me.Button113.TabIndex = 616
        Me.Button113.Text = ">"
        Me.Button113.UseVisualStyleBackColor = False
        '
        'TextBox_Mass_A_sccm_9
        '
        Me.TextBox_Mass_A_sccm_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_A_sccm_9.ForeColor = System.Drawing.Color.MediumOrchid
        Me.TextBox_Mass_A_sccm_9.Location = New System.Drawing.Point(591, 413)
        Me.TextBox_Mass_A_sccm_9.Name = "TextBox_Mass_A_sccm_9"
        Me.TextBox_Mass_A_sccm_9.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_A_sccm_9.TabIndex = 620
        Me.TextBox_Mass_A_sccm_9.Text = "0"
        '
        'TextBox_Mass_B_sccm_9
        '
        Me.TextBox_Mass_B_sccm_9.BackColor = System.Drawing.Color.Lavender
        Me.TextBox_Mass_B_sccm_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_B_sccm_9.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.TextBox_Mass_B_sccm_9.Location = New System.Drawing.Point(697, 413)
        Me.TextBox_Mass_B_sccm_9.Name = "TextBox_Mass_B_sccm_9"
        Me.TextBox_Mass_B_sccm_9.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_B_sccm_9.TabIndex = 622
        Me.TextBox_Mass_B_sccm_9.Text = "0"
        '
        'TextBox_Mass_B_ADC_9
        '
        Me.TextBox_Mass_B_ADC_9.BackColor = System.Drawing.Color.Lavender
        Me.TextBox_Mass_B_ADC_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_B_ADC_9.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.TextBox_Mass_B_ADC_9.Location = New System.Drawing.Point(655, 413)
        Me.TextBox_Mass_B_ADC_9.Name = "TextBox_Mass_B_ADC_9"
        Me.TextBox_Mass_B_ADC_9.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_B_ADC_9.TabIndex = 621
        Me.TextBox_Mass_B_ADC_9.Text = "0"
        '
        'TextBox_Mass_A_ADC_9
        '
        Me.TextBox_Mass_A_ADC_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_A_ADC_9.ForeColor = System.Drawing.Color.MediumOrchid
        Me.TextBox_Mass_A_ADC_9.Location = New System.Drawing.Point(543, 413)
        Me.TextBox_Mass_A_ADC_9.Name = "TextBox_Mass_A_ADC_9"
        Me.TextBox_Mass_A_ADC_9.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_A_ADC_9.TabIndex = 619
        Me.TextBox_Mass_A_ADC_9.Text = "0"
        '
        'Button114
        '
        Me.Button114.BackColor = System.Drawing.Color.Gainsboro
        Me.Button114.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button114.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Button114.Location = New System.Drawing.Point(639, 412)
        Me.Button114.Name = "Button114"
        Me.Button114.Size = New System.Drawing.Size(16, 24)
        Me.Button114.TabIndex = 624
        Me.Button114.Text = ">"
        Me.Button114.UseVisualStyleBackColor = False
        '
        'Button115
        '
        Me.Button115.BackColor = System.Drawing.Color.Gainsboro
        Me.Button115.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button115.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Button115.Location = New System.Drawing.Point(527, 412)
        Me.Button115.Name = "Button115"
        Me.Button115.Size = New System.Drawing.Size(16, 24)
        Me.Button115.TabIndex = 623
        Me.Button115.Text = ">"
        Me.Button115.UseVisualStyleBackColor = False
        '
        'Label_MF_9
        '
        Me.Label_MF_9.BackColor = System.Drawing.SystemColors.Control
        Me.Label_MF_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_MF_9.ForeColor = System.Drawing.Color.Gray
        Me.Label_MF_9.Location = New System.Drawing.Point(487, 413)
        Me.Label_MF_9.Name = "Label_MF_9"
        Me.Label_MF_9.Size = New System.Drawing.Size(39, 23)
        Me.Label_MF_9.TabIndex = 625
        Me.Label_MF_9.Text = "1700"
        Me.Label_MF_9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_MF_10
        '
        Me.Label_MF_10.BackColor = System.Drawing.SystemColors.Control
        Me.Label_MF_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_MF_10.ForeColor = System.Drawing.Color.Gray
        Me.Label_MF_10.Location = New System.Drawing.Point(487, 440)
        Me.Label_MF_10.Name = "Label_MF_10"
        Me.Label_MF_10.Size = New System.Drawing.Size(39, 23)
        Me.Label_MF_10.TabIndex = 632
        Me.Label_MF_10.Text = "1900"
        Me.Label_MF_10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Mass_A_sccm_10
        '
        Me.TextBox_Mass_A_sccm_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_A_sccm_10.ForeColor = System.Drawing.Color.MediumOrchid
        Me.TextBox_Mass_A_sccm_10.Location = New System.Drawing.Point(591, 440)
        Me.TextBox_Mass_A_sccm_10.Name = "TextBox_Mass_A_sccm_10"
        Me.TextBox_Mass_A_sccm_10.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_A_sccm_10.TabIndex = 627
        Me.TextBox_Mass_A_sccm_10.Text = "0"
        '
        'TextBox_Mass_B_sccm_10
        '
        Me.TextBox_Mass_B_sccm_10.BackColor = System.Drawing.Color.Lavender
        Me.TextBox_Mass_B_sccm_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_B_sccm_10.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.TextBox_Mass_B_sccm_10.Location = New System.Drawing.Point(697, 440)
        Me.TextBox_Mass_B_sccm_10.Name = "TextBox_Mass_B_sccm_10"
        Me.TextBox_Mass_B_sccm_10.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_B_sccm_10.TabIndex = 629
        Me.TextBox_Mass_B_sccm_10.Text = "0"
        '
        'TextBox_Mass_B_ADC_10
        '
        Me.TextBox_Mass_B_ADC_10.BackColor = System.Drawing.Color.Lavender
        Me.TextBox_Mass_B_ADC_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_B_ADC_10.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.TextBox_Mass_B_ADC_10.Location = New System.Drawing.Point(655, 440)
        Me.TextBox_Mass_B_ADC_10.Name = "TextBox_Mass_B_ADC_10"
        Me.TextBox_Mass_B_ADC_10.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_B_ADC_10.TabIndex = 628
        Me.TextBox_Mass_B_ADC_10.Text = "0"
        '
        'TextBox_Mass_A_ADC_10
        '
        Me.TextBox_Mass_A_ADC_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_A_ADC_10.ForeColor = System.Drawing.Color.MediumOrchid
        Me.TextBox_Mass_A_ADC_10.Location = New System.Drawing.Point(543, 440)
        Me.TextBox_Mass_A_ADC_10.Name = "TextBox_Mass_A_ADC_10"
        Me.TextBox_Mass_A_ADC_10.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_A_ADC_10.TabIndex = 626
        Me.TextBox_Mass_A_ADC_10.Text = "0"
        '
        'Button116
        '
        Me.Button116.BackColor = System.Drawing.Color.Gainsboro
        Me.Button116.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button116.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Button116.Location = New System.Drawing.Point(639, 439)
        Me.Button116.Name = "Button116"
        Me.Button116.Size = New System.Drawing.Size(16, 24)
        Me.Button116.TabIndex = 631
        Me.Button116.Text = ">"
    End Sub

End Class
