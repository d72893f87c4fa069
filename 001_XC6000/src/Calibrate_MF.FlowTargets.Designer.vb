Partial Class Calibrate_MF
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(2, 53)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(56, 16)
        Me.Label26.TabIndex = 1048
        Me.Label26.Text = "Value >"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.RoyalBlue
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(107, 37)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(68, 16)
        Me.Label29.TabIndex = 1050
        Me.Label29.Text = "CH B"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Indigo
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(29, 37)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(68, 16)
        Me.Label27.TabIndex = 1046
        Me.Label27.Text = "CH A"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Honeydew
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(1, 37)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(56, 16)
        Me.Label28.TabIndex = 1049
        Me.Label28.Text = "Cur."
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_Mass_Flow
        '
        Me.Panel_Mass_Flow.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.Panel_Mass_Flow.BackColor = System.Drawing.Color.Honeydew
        Me.Panel_Mass_Flow.Controls.Add(Me.TextBox_Mass_A_sccm_10)
        Me.Panel_Mass_Flow.Controls.Add(Me.TextBox_Mass_B_sccm_10)
        Me.Panel_Mass_Flow.Controls.Add(Me.TextBox_Mass_B_ADC_10)
        Me.Panel_Mass_Flow.Controls.Add(Me.TextBox_Mass_A_ADC_10)
        Me.Panel_Mass_Flow.Controls.Add(Me.TextBox_Mass_A_sccm_9)
        Me.Panel_Mass_Flow.Controls.Add(Me.TextBox_Mass_B_sccm_9)
        Me.Panel_Mass_Flow.Controls.Add(Me.TextBox_Mass_B_ADC_9)
        Me.Panel_Mass_Flow.Controls.Add(Me.TextBox_Mass_A_ADC_9)
        Me.Panel_Mass_Flow.Controls.Add(Me.TextBox_Mass_A_sccm_8)
        Me.Panel_Mass_Flow.Controls.Add(Me.TextBox_Mass_B_sccm_8)
        Me.Panel_Mass_Flow.Controls.Add(Me.TextBox_Mass_B_ADC_8)
        Me.Panel_Mass_Flow.Controls.Add(Me.TextBox_Mass_A_ADC_8)
        Me.Panel_Mass_Flow.Controls.Add(Me.TextBox_Mass_A_sccm_7)
        Me.Panel_Mass_Flow.Controls.Add(Me.TextBox_Mass_B_sccm_7)
        Me.Panel_Mass_Flow.Controls.Add(Me.TextBox_Mass_B_ADC_7)
        Me.Panel_Mass_Flow.Controls.Add(Me.TextBox_Mass_A_ADC_7)
        Me.Panel_Mass_Flow.Controls.Add(Me.TextBox_Mass_A_sccm_6)
        Me.Panel_Mass_Flow.Controls.Add(Me.TextBox_Mass_B_sccm_6)
        Me.Panel_Mass_Flow.Controls.Add(Me.TextBox_Mass_B_ADC_6)
        Me.Panel_Mass_Flow.Controls.Add(Me.TextBox_Mass_A_ADC_6)
        Me.Panel_Mass_Flow.Controls.Add(Me.TextBox_Mass_A_sccm_4)
        Me.Panel_Mass_Flow.Controls.Add(Me.TextBox_Mass_B_sccm_4)
        Me.Panel_Mass_Flow.Controls.Add(Me.TextBox_Mass_B_ADC_4)
        Me.Panel_Mass_Flow.Controls.Add(Me.TextBox_Mass_A_ADC_4)
        Me.Panel_Mass_Flow.Controls.Add(Me.TextBox_Mass_A_sccm_0)
        Me.Panel_Mass_Flow.Controls.Add(Me.TextBox_Mass_A_sccm_3)
        Me.Panel_Mass_Flow.Controls.Add(Me.TextBox_Mass_B_sccm_3)
        Me.Panel_Mass_Flow.Controls.Add(Me.TextBox_Mass_B_sccm_0)
        Me.Panel_Mass_Flow.Controls.Add(Me.TextBox_Mass_B_ADC_0)
        Me.Panel_Mass_Flow.Controls.Add(Me.TextBox_Mass_B_ADC_3)
        Me.Panel_Mass_Flow.Controls.Add(Me.TextBox_Mass_A_ADC_0)
        Me.Panel_Mass_Flow.Controls.Add(Me.TextBox_Mass_A_ADC_3)
        Me.Panel_Mass_Flow.Controls.Add(Me.TextBox_Mass_A_sccm_2)
        Me.Panel_Mass_Flow.Controls.Add(Me.TextBox_Mass_B_sccm_2)
        Me.Panel_Mass_Flow.Controls.Add(Me.TextBox_Mass_B_ADC_2)
        Me.Panel_Mass_Flow.Controls.Add(Me.TextBox_Mass_A_ADC_2)
        Me.Panel_Mass_Flow.Controls.Add(Me.TextBox_Mass_B)
        Me.Panel_Mass_Flow.Controls.Add(Me.TextBox_Mass_A)
        Me.Panel_Mass_Flow.Controls.Add(Me.TextBox_Mass_A_sccm_5)
        Me.Panel_Mass_Flow.Controls.Add(Me.TextBox_Mass_A_sccm_1)
        Me.Panel_Mass_Flow.Controls.Add(Me.TextBox_Mass_B_sccm_1)
        Me.Panel_Mass_Flow.Controls.Add(Me.TextBox_Mass_B_sccm_5)
        Me.Panel_Mass_Flow.Controls.Add(Me.TextBox_Mass_B_ADC_5)
        Me.Panel_Mass_Flow.Controls.Add(Me.TextBox_Mass_B_ADC_1)
        Me.Panel_Mass_Flow.Controls.Add(Me.TextBox_Mass_A_ADC_5)
        Me.Panel_Mass_Flow.Controls.Add(Me.TextBox_Mass_A_ADC_1)
        Me.Panel_Mass_Flow.Controls.Add(Me.GroupBox2)
        Me.Panel_Mass_Flow.Controls.Add(Me.Label26)
        Me.Panel_Mass_Flow.Controls.Add(Me.Label29)
        Me.Panel_Mass_Flow.Controls.Add(Me.Label27)
        Me.Panel_Mass_Flow.Controls.Add(Me.Label28)
        Me.Panel_Mass_Flow.Enabled = False
        Me.Panel_Mass_Flow.Location = New System.Drawing.Point(763, 145)
        Me.Panel_Mass_Flow.Name = "Panel_Mass_Flow"
        Me.Panel_Mass_Flow.Size = New System.Drawing.Size(197, 380)
        Me.Panel_Mass_Flow.TabIndex = 1138
        '
        'Button_Connect_RFD
        '
        Me.Button_Connect_RFD.Enabled = False
        Me.Button_Connect_RFD.Location = New System.Drawing.Point(270, 2)
        Me.Button_Connect_RFD.Name = "Button_Connect_RFD"
        Me.Button_Connect_RFD.Size = New System.Drawing.Size(106, 25)
        Me.Button_Connect_RFD.TabIndex = 1139
        Me.Button_Connect_RFD.Text = "Connect to RFD"
        Me.Button_Connect_RFD.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label23.Location = New System.Drawing.Point(18, 51)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(69, 16)
        Me.Label23.TabIndex = 1142
        Me.Label23.Text = "(cc/min)"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label12.Location = New System.Drawing.Point(17, 36)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(66, 16)
        Me.Label12.TabIndex = 1139
        Me.Label12.Text = "Range+/-"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label11.Location = New System.Drawing.Point(14, 19)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(71, 16)
        Me.Label11.TabIndex = 1138
        Me.Label11.Text = "Allowed"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label22.Location = New System.Drawing.Point(98, 51)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(39, 16)
        Me.Label22.TabIndex = 1143
        Me.Label22.Text = "(cc)"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label14.Location = New System.Drawing.Point(81, 36)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(56, 16)
        Me.Label14.TabIndex = 1141
        Me.Label14.Text = "To Test"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label21.Location = New System.Drawing.Point(87, 19)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(50, 16)
        Me.Label21.TabIndex = 1140
        Me.Label21.Text = "Volume"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Target_11
        '
        Me.Label_Target_11.BackColor = System.Drawing.Color.Transparent
        Me.Label_Target_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Target_11.ForeColor = System.Drawing.Color.Black
        Me.Label_Target_11.Location = New System.Drawing.Point(4, 329)
        Me.Label_Target_11.Name = "Label_Target_11"
        Me.Label_Target_11.Size = New System.Drawing.Size(39, 23)
        Me.Label_Target_11.TabIndex = 1137
        Me.Label_Target_11.Text = "1900"
        Me.Label_Target_11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Test_Vol_11
        '
        Me.TextBox_Test_Vol_11.BackColor = System.Drawing.Color.Bisque
        Me.TextBox_Test_Vol_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Test_Vol_11.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox_Test_Vol_11.Location = New System.Drawing.Point(94, 330)
        Me.TextBox_Test_Vol_11.Name = "TextBox_Test_Vol_11"
        Me.TextBox_Test_Vol_11.Size = New System.Drawing.Size(47, 21)
        Me.TextBox_Test_Vol_11.TabIndex = 1132
        Me.TextBox_Test_Vol_11.Text = "14000"
        Me.TextBox_Test_Vol_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Allowed_Range_11
        '
        Me.TextBox_Allowed_Range_11.BackColor = System.Drawing.Color.Tan
        Me.TextBox_Allowed_Range_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Allowed_Range_11.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox_Allowed_Range_11.Location = New System.Drawing.Point(44, 330)
        Me.TextBox_Allowed_Range_11.Name = "TextBox_Allowed_Range_11"
        Me.TextBox_Allowed_Range_11.Size = New System.Drawing.Size(47, 21)
        Me.TextBox_Allowed_Range_11.TabIndex = 1131
        Me.TextBox_Allowed_Range_11.Text = "5"
        Me.TextBox_Allowed_Range_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Target_10
        '
        Me.Label_Target_10.BackColor = System.Drawing.Color.Transparent
        Me.Label_Target_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Target_10.ForeColor = System.Drawing.Color.Black
        Me.Label_Target_10.Location = New System.Drawing.Point(4, 303)
        Me.Label_Target_10.Name = "Label_Target_10"
        Me.Label_Target_10.Size = New System.Drawing.Size(39, 23)
        Me.Label_Target_10.TabIndex = 1130
        Me.Label_Target_10.Text = "1700"
        Me.Label_Target_10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Test_Vol_10
        '
        Me.TextBox_Test_Vol_10.BackColor = System.Drawing.Color.Bisque
        Me.TextBox_Test_Vol_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Test_Vol_10.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox_Test_Vol_10.Location = New System.Drawing.Point(94, 304)
        Me.TextBox_Test_Vol_10.Name = "TextBox_Test_Vol_10"
        Me.TextBox_Test_Vol_10.Size = New System.Drawing.Size(47, 21)
        Me.TextBox_Test_Vol_10.TabIndex = 1125
        Me.TextBox_Test_Vol_10.Text = "14000"
        Me.TextBox_Test_Vol_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Allowed_Range_10
        '
        Me.TextBox_Allowed_Range_10.BackColor = System.Drawing.Color.Tan
        Me.TextBox_Allowed_Range_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Allowed_Range_10.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox_Allowed_Range_10.Location = New System.Drawing.Point(44, 304)
        Me.TextBox_Allowed_Range_10.Name = "TextBox_Allowed_Range_10"
        Me.TextBox_Allowed_Range_10.Size = New System.Drawing.Size(47, 21)
        Me.TextBox_Allowed_Range_10.TabIndex = 1124
        Me.TextBox_Allowed_Range_10.Text = "5"
        Me.TextBox_Allowed_Range_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Target_9
        '
        Me.Label_Target_9.BackColor = System.Drawing.Color.Transparent
        Me.Label_Target_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Target_9.ForeColor = System.Drawing.Color.Black
        Me.Label_Target_9.Location = New System.Drawing.Point(4, 277)
        Me.Label_Target_9.Name = "Label_Target_9"
        Me.Label_Target_9.Size = New System.Drawing.Size(39, 23)
        Me.Label_Target_9.TabIndex = 1123
        Me.Label_Target_9.Text = "1500"
        Me.Label_Target_9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Test_Vol_9
        '
        Me.TextBox_Test_Vol_9.BackColor = System.Drawing.Color.Bisque
        Me.TextBox_Test_Vol_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Test_Vol_9.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox_Test_Vol_9.Location = New System.Drawing.Point(94, 278)
        Me.TextBox_Test_Vol_9.Name = "TextBox_Test_Vol_9"
        Me.TextBox_Test_Vol_9.Size = New System.Drawing.Size(47, 21)
        Me.TextBox_Test_Vol_9.TabIndex = 1118
        Me.TextBox_Test_Vol_9.Text = "14000"
        Me.TextBox_Test_Vol_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Allowed_Range_9
        '
        Me.TextBox_Allowed_Range_9.BackColor = System.Drawing.Color.Tan
        Me.TextBox_Allowed_Range_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Allowed_Range_9.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox_Allowed_Range_9.Location = New System.Drawing.Point(44, 278)
        Me.TextBox_Allowed_Range_9.Name = "TextBox_Allowed_Range_9"
        Me.TextBox_Allowed_Range_9.Size = New System.Drawing.Size(47, 21)
        Me.TextBox_Allowed_Range_9.TabIndex = 1117
        Me.TextBox_Allowed_Range_9.Text = "5"
        Me.TextBox_Allowed_Range_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Target_8
        '
        Me.Label_Target_8.BackColor = System.Drawing.Color.Transparent
        Me.Label_Target_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Target_8.ForeColor = System.Drawing.Color.Black
        Me.Label_Target_8.Location = New System.Drawing.Point(4, 251)
        Me.Label_Target_8.Name = "Label_Target_8"
        Me.Label_Target_8.Size = New System.Drawing.Size(39, 23)
        Me.Label_Target_8.TabIndex = 1116
        Me.Label_Target_8.Text = "1300"
        Me.Label_Target_8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Test_Vol_8
        '
        Me.TextBox_Test_Vol_8.BackColor = System.Drawing.Color.Bisque
        Me.TextBox_Test_Vol_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Test_Vol_8.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox_Test_Vol_8.Location = New System.Drawing.Point(94, 252)
        Me.TextBox_Test_Vol_8.Name = "TextBox_Test_Vol_8"
        Me.TextBox_Test_Vol_8.Size = New System.Drawing.Size(47, 21)
        Me.TextBox_Test_Vol_8.TabIndex = 1111
        Me.TextBox_Test_Vol_8.Text = "14000"
        Me.TextBox_Test_Vol_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Allowed_Range_8
        '
        Me.TextBox_Allowed_Range_8.BackColor = System.Drawing.Color.Tan
        Me.TextBox_Allowed_Range_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Allowed_Range_8.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox_Allowed_Range_8.Location = New System.Drawing.Point(44, 252)
        Me.TextBox_Allowed_Range_8.Name = "TextBox_Allowed_Range_8"
        Me.TextBox_Allowed_Range_8.Size = New System.Drawing.Size(47, 21)
        Me.TextBox_Allowed_Range_8.TabIndex = 1110
        Me.TextBox_Allowed_Range_8.Text = "5"
        Me.TextBox_Allowed_Range_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Target_7
        '
        Me.Label_Target_7.BackColor = System.Drawing.Color.Transparent
        Me.Label_Target_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Target_7.ForeColor = System.Drawing.Color.Black
        Me.Label_Target_7.Location = New System.Drawing.Point(4, 225)
        Me.Label_Target_7.Name = "Label_Target_7"
        Me.Label_Target_7.Size = New System.Drawing.Size(39, 23)
        Me.Label_Target_7.TabIndex = 1109
        Me.Label_Target_7.Text = "1100"
        Me.Label_Target_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Test_Vol_7
        '
        Me.TextBox_Test_Vol_7.BackColor = System.Drawing.Color.Bisque
        Me.TextBox_Test_Vol_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Test_Vol_7.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox_Test_Vol_7.Location = New System.Drawing.Point(94, 226)
        Me.TextBox_Test_Vol_7.Name = "TextBox_Test_Vol_7"
        Me.TextBox_Test_Vol_7.Size = New System.Drawing.Size(47, 21)
        Me.TextBox_Test_Vol_7.TabIndex = 1104
        Me.TextBox_Test_Vol_7.Text = "14000"
        Me.TextBox_Test_Vol_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Allowed_Range_7
        '
        Me.TextBox_Allowed_Range_7.BackColor = System.Drawing.Color.Tan
        Me.TextBox_Allowed_Range_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Allowed_Range_7.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox_Allowed_Range_7.Location = New System.Drawing.Point(44, 226)
        Me.TextBox_Allowed_Range_7.Name = "TextBox_Allowed_Range_7"
        Me.TextBox_Allowed_Range_7.Size = New System.Drawing.Size(47, 21)
        Me.TextBox_Allowed_Range_7.TabIndex = 1103
        Me.TextBox_Allowed_Range_7.Text = "5"
        Me.TextBox_Allowed_Range_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Target_1
        '
        Me.Label_Target_1.BackColor = System.Drawing.Color.Transparent
        Me.Label_Target_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Target_1.ForeColor = System.Drawing.Color.Black
        Me.Label_Target_1.Location = New System.Drawing.Point(9, 70)
        Me.Label_Target_1.Name = "Label_Target_1"
        Me.Label_Target_1.Size = New System.Drawing.Size(32, 23)
        Me.Label_Target_1.TabIndex = 1102
        Me.Label_Target_1.Text = "0"
        Me.Label_Target_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Target_6
        '
        Me.Label_Target_6.BackColor = System.Drawing.Color.Transparent
        Me.Label_Target_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Target_6.ForeColor = System.Drawing.Color.Black
        Me.Label_Target_6.Location = New System.Drawing.Point(4, 199)
        Me.Label_Target_6.Name = "Label_Target_6"
        Me.Label_Target_6.Size = New System.Drawing.Size(39, 23)
        Me.Label_Target_6.TabIndex = 1101
        Me.Label_Target_6.Text = "1000"
        Me.Label_Target_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Target_5
        '
        Me.Label_Target_5.BackColor = System.Drawing.Color.Transparent
        Me.Label_Target_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Target_5.ForeColor = System.Drawing.Color.Black
        Me.Label_Target_5.Location = New System.Drawing.Point(9, 174)
        Me.Label_Target_5.Name = "Label_Target_5"
        Me.Label_Target_5.Size = New System.Drawing.Size(32, 23)
        Me.Label_Target_5.TabIndex = 1100
        Me.Label_Target_5.Text = "800"
        Me.Label_Target_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Target_4
        '
        Me.Label_Target_4.BackColor = System.Drawing.Color.Transparent
        Me.Label_Target_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Target_4.ForeColor = System.Drawing.Color.Black
        Me.Label_Target_4.Location = New System.Drawing.Point(9, 148)
        Me.Label_Target_4.Name = "Label_Target_4"
        Me.Label_Target_4.Size = New System.Drawing.Size(32, 23)
        Me.Label_Target_4.TabIndex = 1099
        Me.Label_Target_4.Text = "600"
        Me.Label_Target_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Target_3
        '
        Me.Label_Target_3.BackColor = System.Drawing.Color.Transparent
        Me.Label_Target_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Target_3.ForeColor = System.Drawing.Color.Black
        Me.Label_Target_3.Location = New System.Drawing.Point(10, 122)
        Me.Label_Target_3.Name = "Label_Target_3"
        Me.Label_Target_3.Size = New System.Drawing.Size(32, 23)
        Me.Label_Target_3.TabIndex = 1098
        Me.Label_Target_3.Text = "400"
        Me.Label_Target_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Test_Vol_5
        '
        Me.TextBox_Test_Vol_5.BackColor = System.Drawing.Color.Bisque
        Me.TextBox_Test_Vol_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Test_Vol_5.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox_Test_Vol_5.Location = New System.Drawing.Point(94, 174)
        Me.TextBox_Test_Vol_5.Name = "TextBox_Test_Vol_5"
        Me.TextBox_Test_Vol_5.Size = New System.Drawing.Size(47, 21)
        Me.TextBox_Test_Vol_5.TabIndex = 1093
        Me.TextBox_Test_Vol_5.Text = "7000"
        Me.TextBox_Test_Vol_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Allowed_Range_5
        '
        Me.TextBox_Allowed_Range_5.BackColor = System.Drawing.Color.Tan
        Me.TextBox_Allowed_Range_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Allowed_Range_5.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox_Allowed_Range_5.Location = New System.Drawing.Point(44, 174)
        Me.TextBox_Allowed_Range_5.Name = "TextBox_Allowed_Range_5"
        Me.TextBox_Allowed_Range_5.Size = New System.Drawing.Size(47, 21)
        Me.TextBox_Allowed_Range_5.TabIndex = 1092
        Me.TextBox_Allowed_Range_5.Text = "5"
        Me.TextBox_Allowed_Range_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Test_Vol_1
        '
        Me.TextBox_Test_Vol_1.BackColor = System.Drawing.Color.Bisque
        Me.TextBox_Test_Vol_1.Enabled = False
        Me.TextBox_Test_Vol_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Test_Vol_1.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox_Test_Vol_1.Location = New System.Drawing.Point(94, 70)
        Me.TextBox_Test_Vol_1.Name = "TextBox_Test_Vol_1"
        Me.TextBox_Test_Vol_1.Size = New System.Drawing.Size(47, 21)
        Me.TextBox_Test_Vol_1.TabIndex = 1082
        Me.TextBox_Test_Vol_1.Text = "0"
        Me.TextBox_Test_Vol_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Test_Vol_4
        '
        Me.TextBox_Test_Vol_4.BackColor = System.Drawing.Color.Bisque
        Me.TextBox_Test_Vol_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Test_Vol_4.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox_Test_Vol_4.Location = New System.Drawing.Point(94, 148)
        Me.TextBox_Test_Vol_4.Name = "TextBox_Test_Vol_4"
        Me.TextBox_Test_Vol_4.Size = New System.Drawing.Size(47, 21)
        Me.TextBox_Test_Vol_4.TabIndex = 1080
        Me.TextBox_Test_Vol_4.Text = "7000"
        Me.TextBox_Test_Vol_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Allowed_Range_1
        '
        Me.TextBox_Allowed_Range_1.BackColor = System.Drawing.Color.Tan
        Me.TextBox_Allowed_Range_1.Enabled = False
        Me.TextBox_Allowed_Range_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Allowed_Range_1.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox_Allowed_Range_1.Location = New System.Drawing.Point(44, 70)
        Me.TextBox_Allowed_Range_1.Name = "TextBox_Allowed_Range_1"
        Me.TextBox_Allowed_Range_1.Size = New System.Drawing.Size(47, 21)
        Me.TextBox_Allowed_Range_1.TabIndex = 1081
        Me.TextBox_Allowed_Range_1.Text = "0"
        Me.TextBox_Allowed_Range_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Allowed_Range_4
        '
        Me.TextBox_Allowed_Range_4.BackColor = System.Drawing.Color.Tan
        Me.TextBox_Allowed_Range_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Allowed_Range_4.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox_Allowed_Range_4.Location = New System.Drawing.Point(44, 148)
        Me.TextBox_Allowed_Range_4.Name = "TextBox_Allowed_Range_4"
        Me.TextBox_Allowed_Range_4.Size = New System.Drawing.Size(47, 21)
        Me.TextBox_Allowed_Range_4.TabIndex = 1079
        Me.TextBox_Allowed_Range_4.Text = "5"
        Me.TextBox_Allowed_Range_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Test_Vol_3
        '
        Me.TextBox_Test_Vol_3.BackColor = System.Drawing.Color.Bisque
        Me.TextBox_Test_Vol_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Test_Vol_3.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox_Test_Vol_3.Location = New System.Drawing.Point(94, 122)
        Me.TextBox_Test_Vol_3.Name = "TextBox_Test_Vol_3"
        Me.TextBox_Test_Vol_3.Size = New System.Drawing.Size(47, 21)
        Me.TextBox_Test_Vol_3.TabIndex = 1074
        Me.TextBox_Test_Vol_3.Text = "7000"
        Me.TextBox_Test_Vol_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Allowed_Range_3
        '
        Me.TextBox_Allowed_Range_3.BackColor = System.Drawing.Color.Tan
        Me.TextBox_Allowed_Range_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Allowed_Range_3.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox_Allowed_Range_3.Location = New System.Drawing.Point(44, 122)
        Me.TextBox_Allowed_Range_3.Name = "TextBox_Allowed_Range_3"
        Me.TextBox_Allowed_Range_3.Size = New System.Drawing.Size(47, 21)
        Me.TextBox_Allowed_Range_3.TabIndex = 1073
        Me.TextBox_Allowed_Range_3.Text = "5"
        Me.TextBox_Allowed_Range_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Test_Vol_6
        '
        Me.TextBox_Test_Vol_6.BackColor = System.Drawing.Color.Bisque
        Me.TextBox_Test_Vol_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Test_Vol_6.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox_Test_Vol_6.Location = New System.Drawing.Point(94, 200)
        Me.TextBox_Test_Vol_6.Name = "TextBox_Test_Vol_6"
        Me.TextBox_Test_Vol_6.Size = New System.Drawing.Size(47, 21)
        Me.TextBox_Test_Vol_6.TabIndex = 1055
        Me.TextBox_Test_Vol_6.Text = "7000"
        Me.TextBox_Test_Vol_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Test_Vol_2
        '
        Me.TextBox_Test_Vol_2.BackColor = System.Drawing.Color.Bisque
        Me.TextBox_Test_Vol_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Test_Vol_2.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox_Test_Vol_2.Location = New System.Drawing.Point(94, 96)
        Me.TextBox_Test_Vol_2.Name = "TextBox_Test_Vol_2"
        Me.TextBox_Test_Vol_2.Size = New System.Drawing.Size(47, 21)
        Me.TextBox_Test_Vol_2.TabIndex = 1053
        Me.TextBox_Test_Vol_2.Text = "7000"
        Me.TextBox_Test_Vol_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Allowed_Range_6
        '
        Me.TextBox_Allowed_Range_6.BackColor = System.Drawing.Color.Tan
        Me.TextBox_Allowed_Range_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Allowed_Range_6.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox_Allowed_Range_6.Location = New System.Drawing.Point(44, 200)
        Me.TextBox_Allowed_Range_6.Name = "TextBox_Allowed_Range_6"
        Me.TextBox_Allowed_Range_6.Size = New System.Drawing.Size(47, 21)
        Me.TextBox_Allowed_Range_6.TabIndex = 1054
        Me.TextBox_Allowed_Range_6.Text = "5"
        Me.TextBox_Allowed_Range_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Allowed_Range_2
        '
        Me.TextBox_Allowed_Range_2.BackColor = System.Drawing.Color.Tan
        Me.TextBox_Allowed_Range_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Allowed_Range_2.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox_Allowed_Range_2.Location = New System.Drawing.Point(44, 96)
        Me.TextBox_Allowed_Range_2.Name = "TextBox_Allowed_Range_2"
        Me.TextBox_Allowed_Range_2.Size = New System.Drawing.Size(47, 21)
        Me.TextBox_Allowed_Range_2.TabIndex = 1052
        Me.TextBox_Allowed_Range_2.Text = "5"
        Me.TextBox_Allowed_Range_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Target_2
        '
        Me.Label_Target_2.BackColor = System.Drawing.Color.Transparent
        Me.Label_Target_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Target_2.ForeColor = System.Drawing.Color.Black
        Me.Label_Target_2.Location = New System.Drawing.Point(10, 96)
        Me.Label_Target_2.Name = "Label_Target_2"
        Me.Label_Target_2.Size = New System.Drawing.Size(32, 23)
        Me.Label_Target_2.TabIndex = 1056
        Me.Label_Target_2.Text = "200"
        Me.Label_Target_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Gd_DGM_Index_Multiplier
        '
        Me.TextBox_Gd_DGM_Index_Multiplier.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Gd_DGM_Index_Multiplier.Enabled = False
        Me.TextBox_Gd_DGM_Index_Multiplier.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Gd_DGM_Index_Multiplier.Location = New System.Drawing.Point(89, 21)
        Me.TextBox_Gd_DGM_Index_Multiplier.Name = "TextBox_Gd_DGM_Index_Multiplier"
        Me.TextBox_Gd_DGM_Index_Multiplier.Size = New System.Drawing.Size(82, 20)
        Me.TextBox_Gd_DGM_Index_Multiplier.TabIndex = 1558
        Me.TextBox_Gd_DGM_Index_Multiplier.Text = ".5"
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(6, 21)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(83, 20)
        Me.Label39.TabIndex = 1557
        Me.Label39.Text = "cm3/Pulse:"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Gamma
        '
        Me.TextBox_Gamma.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Gamma.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Gamma.Location = New System.Drawing.Point(89, 43)
        Me.TextBox_Gamma.Name = "TextBox_Gamma"
        Me.TextBox_Gamma.Size = New System.Drawing.Size(82, 20)
        Me.TextBox_Gamma.TabIndex = 1560
        Me.TextBox_Gamma.Text = "0.95073"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(6, 42)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(83, 20)
        Me.Label13.TabIndex = 1559
        Me.Label13.Text = "Gamma:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType(((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) _
                        Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(139, 1)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(76, 17)
        Me.Label15.TabIndex = 1561
        Me.Label15.Text = "RFD Info."
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_Flow
        '
        Me.Panel_Flow.BackColor = System.Drawing.Color.PowderBlue
        Me.Panel_Flow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Flow.Controls.Add(Me.Button_5per_Stack_Gas)
        Me.Panel_Flow.Controls.Add(Me.Label20)
        Me.Panel_Flow.Controls.Add(Me.Label19)
        Me.Panel_Flow.Controls.Add(Me.Label_ADC_2)
        Me.Panel_Flow.Controls.Add(Me.Label_ADC_3)
        Me.Panel_Flow.Controls.Add(Me.Label_ADC_4)
        Me.Panel_Flow.Controls.Add(Me.Label_ADC_5)
        Me.Panel_Flow.Controls.Add(Me.Label_ADC_11)
        Me.Panel_Flow.Controls.Add(Me.Label_ADC_6)
        Me.Panel_Flow.Controls.Add(Me.Label_ADC_10)
        Me.Panel_Flow.Controls.Add(Me.Label_ADC_7)
        Me.Panel_Flow.Controls.Add(Me.Label_ADC_8)
        Me.Panel_Flow.Controls.Add(Me.Label_ADC_9)
        Me.Panel_Flow.Controls.Add(Me.Label_Time_2)
        Me.Panel_Flow.Controls.Add(Me.Label_Time_3)
        Me.Panel_Flow.Controls.Add(Me.Label_Time_4)
        Me.Panel_Flow.Controls.Add(Me.Label_Time_5)
        Me.Panel_Flow.Controls.Add(Me.Label_Time_6)
        Me.Panel_Flow.Controls.Add(Me.Label_Time_7)
        Me.Panel_Flow.Controls.Add(Me.Label_Time_8)
        Me.Panel_Flow.Controls.Add(Me.Label_Time_9)
        Me.Panel_Flow.Controls.Add(Me.Label_Time_11)
        Me.Panel_Flow.Controls.Add(Me.Label_Time_10)
        Me.Panel_Flow.Controls.Add(Me.Label_FR_11)
        Me.Panel_Flow.Controls.Add(Me.Label_FR_10)
        Me.Panel_Flow.Controls.Add(Me.Label_FR_9)
        Me.Panel_Flow.Controls.Add(Me.Label_FR_8)
        Me.Panel_Flow.Controls.Add(Me.Label_FR_7)
        Me.Panel_Flow.Controls.Add(Me.Label_FR_6)
        Me.Panel_Flow.Controls.Add(Me.Label_FR_5)
        Me.Panel_Flow.Controls.Add(Me.Label_FR_4)
        Me.Panel_Flow.Controls.Add(Me.Label_FR_3)
        Me.Panel_Flow.Controls.Add(Me.Label_FR_2)
        Me.Panel_Flow.Controls.Add(Me.Label_Vol_11)
        Me.Panel_Flow.Controls.Add(Me.Label_Vol_10)
        Me.Panel_Flow.Controls.Add(Me.Label_Vol_9)
        Me.Panel_Flow.Controls.Add(Me.Label_Vol_8)
        Me.Panel_Flow.Controls.Add(Me.Label_Vol_7)
        Me.Panel_Flow.Controls.Add(Me.Label_Vol_6)
        Me.Panel_Flow.Controls.Add(Me.Label_Vol_5)
        Me.Panel_Flow.Controls.Add(Me.Label_Vol_4)
        Me.Panel_Flow.Controls.Add(Me.Label_Vol_3)
        Me.Panel_Flow.Controls.Add(Me.Label_Vol_2)
        Me.Panel_Flow.Controls.Add(Me.Label_Compl_2)
        Me.Panel_Flow.Controls.Add(Me.Label_Compl_3)
        Me.Panel_Flow.Controls.Add(Me.Label_Compl_4)
        Me.Panel_Flow.Controls.Add(Me.Label_Compl_5)
        Me.Panel_Flow.Controls.Add(Me.Label_Compl_6)
        Me.Panel_Flow.Controls.Add(Me.Label_Compl_7)
        Me.Panel_Flow.Controls.Add(Me.Label_Compl_8)
        Me.Panel_Flow.Controls.Add(Me.Label_Compl_9)
        Me.Panel_Flow.Controls.Add(Me.Label_Compl_10)
        Me.Panel_Flow.Controls.Add(Me.Label_Compl_11)
        Me.Panel_Flow.Controls.Add(Me.Label16)
        Me.Panel_Flow.Controls.Add(Me.Button_Clr_Checkboxes_B)
        Me.Panel_Flow.Controls.Add(Me.Button_Clr_Checkboxes_A)
        Me.Panel_Flow.Controls.Add(Me.CheckBox_13)
        Me.Panel_Flow.Controls.Add(Me.TextBox_Target_ADC_9)
        Me.Panel_Flow.Controls.Add(Me.CheckBox_14)
        Me.Panel_Flow.Controls.Add(Me.TextBox_Target_ADC_8)
        Me.Panel_Flow.Controls.Add(Me.CheckBox_22)
        Me.Panel_Flow.Controls.Add(Me.TextBox_Target_ADC_10)
        Me.Panel_Flow.Controls.Add(Me.CheckBox_15)
        Me.Panel_Flow.Controls.Add(Me.TextBox_Target_ADC_7)
        Me.Panel_Flow.Controls.Add(Me.CheckBox_21)
        Me.Panel_Flow.Controls.Add(Me.TextBox_Target_ADC_11)
        Me.Panel_Flow.Controls.Add(Me.CheckBox_16)
        Me.Panel_Flow.Controls.Add(Me.TextBox_Target_ADC_5)
        Me.Panel_Flow.Controls.Add(Me.CheckBox_20)
        Me.Panel_Flow.Controls.Add(Me.Label_ADC_13)
        Me.Panel_Flow.Controls.Add(Me.CheckBox_17)
        Me.Panel_Flow.Controls.Add(Me.Label_ADC_14)
        Me.Panel_Flow.Controls.Add(Me.TextBox_Target_ADC_4)
        Me.Panel_Flow.Controls.Add(Me.CheckBox_19)
        Me.Panel_Flow.Controls.Add(Me.Label_ADC_15)
        Me.Panel_Flow.Controls.Add(Me.TextBox_Target_ADC_3)
        Me.Panel_Flow.Controls.Add(Me.CheckBox_18)
        Me.Panel_Flow.Controls.Add(Me.Label_ADC_16)
        Me.Panel_Flow.Controls.Add(Me.TextBox_Target_ADC_6)
        Me.Panel_Flow.Controls.Add(Me.Label_Time_13)
        Me.Panel_Flow.Controls.Add(Me.Label_ADC_17)
        Me.Panel_Flow.Controls.Add(Me.TextBox_Target_ADC_2)
        Me.Panel_Flow.Controls.Add(Me.Label_Time_14)
        Me.Panel_Flow.Controls.Add(Me.CheckBox_2)
        Me.Panel_Flow.Controls.Add(Me.Label_Time_15)
        Me.Panel_Flow.Controls.Add(Me.CheckBox_3)
        Me.Panel_Flow.Controls.Add(Me.Label_ADC_18)
        Me.Panel_Flow.Controls.Add(Me.TextBox_Allowed_Range_9)
        Me.Panel_Flow.Controls.Add(Me.Label_Time_16)
        Me.Panel_Flow.Controls.Add(Me.CheckBox_11)
        Me.Panel_Flow.Controls.Add(Me.Label_ADC_19)
        Me.Panel_Flow.Controls.Add(Me.TextBox_Test_Vol_9)
        Me.Panel_Flow.Controls.Add(Me.Label_Time_17)
        Me.Panel_Flow.Controls.Add(Me.CheckBox_4)
        Me.Panel_Flow.Controls.Add(Me.Label_Compl_22)
        Me.Panel_Flow.Controls.Add(Me.Label_Target_8)
        Me.Panel_Flow.Controls.Add(Me.CheckBox_10)
        Me.Panel_Flow.Controls.Add(Me.Label_ADC_20)
        Me.Panel_Flow.Controls.Add(Me.Label_Target_9)
        Me.Panel_Flow.Controls.Add(Me.Label_Time_18)
        Me.Panel_Flow.Controls.Add(Me.CheckBox_5)
        Me.Panel_Flow.Controls.Add(Me.Label_Compl_21)
        Me.Panel_Flow.Controls.Add(Me.TextBox_Test_Vol_8)
        Me.Panel_Flow.Controls.Add(Me.Label_Time_19)
        Me.Panel_Flow.Controls.Add(Me.CheckBox_9)
        Me.Panel_Flow.Controls.Add(Me.Label_ADC_21)
        Me.Panel_Flow.Controls.Add(Me.TextBox_Allowed_Range_10)
        Me.Panel_Flow.Controls.Add(Me.Label_Time_20)
        Me.Panel_Flow.Controls.Add(Me.CheckBox_6)
        Me.Panel_Flow.Controls.Add(Me.Label_Compl_20)
        Me.Panel_Flow.Controls.Add(Me.TextBox_Allowed_Range_8)
        Me.Panel_Flow.Controls.Add(Me.Label_Time_22)
        Me.Panel_Flow.Controls.Add(Me.CheckBox_8)
        Me.Panel_Flow.Controls.Add(Me.Label_ADC_22)
        Me.Panel_Flow.Controls.Add(Me.TextBox_Test_Vol_10)
        Me.Panel_Flow.Controls.Add(Me.Label_Time_21)
        Me.Panel_Flow.Controls.Add(Me.CheckBox_7)
        Me.Panel_Flow.Controls.Add(Me.Label_Compl_19)
        Me.Panel_Flow.Controls.Add(Me.Label_Target_7)
        Me.Panel_Flow.Controls.Add(Me.Label_Compl_18)
        Me.Panel_Flow.Controls.Add(Me.Label_Target_10)
        Me.Panel_Flow.Controls.Add(Me.Label_Compl_17)
        Me.Panel_Flow.Controls.Add(Me.TextBox_Test_Vol_7)
        Me.Panel_Flow.Controls.Add(Me.Label_Compl_16)
        Me.Panel_Flow.Controls.Add(Me.TextBox_Allowed_Range_11)
        Me.Panel_Flow.Controls.Add(Me.Label_Compl_15)
        Me.Panel_Flow.Controls.Add(Me.TextBox_Allowed_Range_7)
        Me.Panel_Flow.Controls.Add(Me.Label_Compl_14)
        Me.Panel_Flow.Controls.Add(Me.TextBox_Test_Vol_11)
        Me.Panel_Flow.Controls.Add(Me.Label_Compl_13)
        Me.Panel_Flow.Controls.Add(Me.Label_Vol_13)
        Me.Panel_Flow.Controls.Add(Me.Label_Target_11)
        Me.Panel_Flow.Controls.Add(Me.Label_Vol_14)
        Me.Panel_Flow.Controls.Add(Me.Label_Target_6)
        Me.Panel_Flow.Controls.Add(Me.Label_Vol_15)
        Me.Panel_Flow.Controls.Add(Me.Label_FR_22)
        Me.Panel_Flow.Controls.Add(Me.Label_Vol_16)
        Me.Panel_Flow.Controls.Add(Me.Label_Target_5)
        Me.Panel_Flow.Controls.Add(Me.Label_FR_21)
        Me.Panel_Flow.Controls.Add(Me.Label_Vol_17)
        Me.Panel_Flow.Controls.Add(Me.Label_FR_20)
        Me.Panel_Flow.Controls.Add(Me.Label_Target_4)
        Me.Panel_Flow.Controls.Add(Me.Label_FR_19)
        Me.Panel_Flow.Controls.Add(Me.Label_Vol_18)
        Me.Panel_Flow.Controls.Add(Me.Label_FR_18)
        Me.Panel_Flow.Controls.Add(Me.Label_Vol_19)
        Me.Panel_Flow.Controls.Add(Me.Label_Target_3)
        Me.Panel_Flow.Controls.Add(Me.Label_Vol_20)
        Me.Panel_Flow.Controls.Add(Me.Label_FR_17)
        Me.Panel_Flow.Controls.Add(Me.Label_Vol_21)
        Me.Panel_Flow.Controls.Add(Me.TextBox_Test_Vol_5)
        Me.Panel_Flow.Controls.Add(Me.Label_FR_16)
        Me.Panel_Flow.Controls.Add(Me.Label_Vol_22)
        Me.Panel_Flow.Controls.Add(Me.Label_FR_15)
        Me.Panel_Flow.Controls.Add(Me.Label_FR_13)
        Me.Panel_Flow.Controls.Add(Me.TextBox_Allowed_Range_5)
        Me.Panel_Flow.Controls.Add(Me.Label_FR_14)
        Me.Panel_Flow.Controls.Add(Me.TextBox_Test_Vol_4)
        Me.Panel_Flow.Controls.Add(Me.TextBox_Allowed_Range_4)
        Me.Panel_Flow.Controls.Add(Me.Label_Target_2)
        Me.Panel_Flow.Controls.Add(Me.TextBox_Test_Vol_3)
        Me.Panel_Flow.Controls.Add(Me.TextBox_Allowed_Range_3)
        Me.Panel_Flow.Controls.Add(Me.TextBox_Test_Vol_6)
        Me.Panel_Flow.Controls.Add(Me.TextBox_Test_Vol_2)
        Me.Panel_Flow.Controls.Add(Me.TextBox_Allowed_Range_6)
        Me.Panel_Flow.Controls.Add(Me.TextBox_Allowed_Range_2)
        Me.Panel_Flow.Controls.Add(Me.Label_ADC_1)
        Me.Panel_Flow.Controls.Add(Me.Label117)
        Me.Panel_Flow.Controls.Add(Me.Label119)
        Me.Panel_Flow.Controls.Add(Me.Label120)
        Me.Panel_Flow.Controls.Add(Me.Label121)
        Me.Panel_Flow.Controls.Add(Me.Label64)
        Me.Panel_Flow.Controls.Add(Me.Label118)
        Me.Panel_Flow.Controls.Add(Me.Label116)
        Me.Panel_Flow.Controls.Add(Me.Label38)
        Me.Panel_Flow.Controls.Add(Me.CheckBox_12)
        Me.Panel_Flow.Controls.Add(Me.Label63)
        Me.Panel_Flow.Controls.Add(Me.Label_Time_1)
        Me.Panel_Flow.Controls.Add(Me.Label110)
        Me.Panel_Flow.Controls.Add(Me.TextBox_Target_ADC_1)
        Me.Panel_Flow.Controls.Add(Me.CheckBox_1)
        Me.Panel_Flow.Controls.Add(Me.Label_ADC_12)
        Me.Panel_Flow.Controls.Add(Me.Label_Est_Total)
        Me.Panel_Flow.Controls.Add(Me.Label_Time_12)
    End Sub

End Class
