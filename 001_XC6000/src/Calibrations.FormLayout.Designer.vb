Partial Class Calibrations
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Calibrations))
        Button116.UseVisualStyleBackColor = False
        Button117.BackColor = System.Drawing.Color.Gainsboro
        Button117.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button117.ForeColor = System.Drawing.Color.MediumVioletRed
        Button117.Location = New System.Drawing.Point(527, 439)
        Button117.Name = "Button117"
        Button117.Size = New System.Drawing.Size(16, 24)
        Button117.TabIndex = 630
        Button117.Text = ">"
        Button117.UseVisualStyleBackColor = False
        CheckBox_Reset_Exit.Checked = True
        CheckBox_Reset_Exit.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBox_Reset_Exit.ForeColor = System.Drawing.Color.DarkGoldenrod
        CheckBox_Reset_Exit.Location = New System.Drawing.Point(766, 500)
        CheckBox_Reset_Exit.Name = "CheckBox_Reset_Exit"
        CheckBox_Reset_Exit.Size = New System.Drawing.Size(147, 24)
        CheckBox_Reset_Exit.TabIndex = 894
        CheckBox_Reset_Exit.Text = "Reset Console on Exit"
        Label18.BackColor = System.Drawing.Color.RoyalBlue
        Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label18.ForeColor = System.Drawing.Color.White
        Label18.Location = New System.Drawing.Point(315, 23)
        Label18.Margin = New System.Windows.Forms.Padding(0)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(40, 26)
        Label18.TabIndex = 895
        Label18.Text = "DGM B"
        Label18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        CheckBox_Val_A.AutoSize = True
        CheckBox_Val_A.Enabled = False
        CheckBox_Val_A.ForeColor = System.Drawing.Color.SaddleBrown
        CheckBox_Val_A.Location = New System.Drawing.Point(490, 481)
        CheckBox_Val_A.Name = "CheckBox_Val_A"
        CheckBox_Val_A.Size = New System.Drawing.Size(103, 19)
        CheckBox_Val_A.TabIndex = 896
        CheckBox_Val_A.Text = "A_Valve Close"
        CheckBox_Val_A.UseVisualStyleBackColor = True
        CheckBox_Val_B.AutoSize = True
        CheckBox_Val_B.Enabled = False
        CheckBox_Val_B.ForeColor = System.Drawing.Color.SaddleBrown
        CheckBox_Val_B.Location = New System.Drawing.Point(600, 481)
        CheckBox_Val_B.Name = "CheckBox_Val_B"
        CheckBox_Val_B.Size = New System.Drawing.Size(104, 19)
        CheckBox_Val_B.TabIndex = 897
        CheckBox_Val_B.Text = "B_Valve Close"
        CheckBox_Val_B.UseVisualStyleBackColor = True
        TextBox_Calib_pt_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Calib_pt_1.ForeColor = System.Drawing.Color.DimGray
        TextBox_Calib_pt_1.Location = New System.Drawing.Point(19, 71)
        TextBox_Calib_pt_1.Name = "TextBox_Calib_pt_1"
        TextBox_Calib_pt_1.Size = New System.Drawing.Size(38, 21)
        TextBox_Calib_pt_1.TabIndex = 1000
        TextBox_Calib_pt_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        TextBox_Calib_pt_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Calib_pt_2.ForeColor = System.Drawing.Color.DimGray
        TextBox_Calib_pt_2.Location = New System.Drawing.Point(19, 95)
        TextBox_Calib_pt_2.Name = "TextBox_Calib_pt_2"
        TextBox_Calib_pt_2.Size = New System.Drawing.Size(38, 21)
        TextBox_Calib_pt_2.TabIndex = 1001
        TextBox_Calib_pt_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        TextBox_Calib_pt_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Calib_pt_3.ForeColor = System.Drawing.Color.DimGray
        TextBox_Calib_pt_3.Location = New System.Drawing.Point(19, 119)
        TextBox_Calib_pt_3.Name = "TextBox_Calib_pt_3"
        TextBox_Calib_pt_3.Size = New System.Drawing.Size(38, 21)
        TextBox_Calib_pt_3.TabIndex = 1002
        TextBox_Calib_pt_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        TextBox_Calib_pt_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Calib_pt_4.ForeColor = System.Drawing.Color.DimGray
        TextBox_Calib_pt_4.Location = New System.Drawing.Point(19, 143)
        TextBox_Calib_pt_4.Name = "TextBox_Calib_pt_4"
        TextBox_Calib_pt_4.Size = New System.Drawing.Size(38, 21)
        TextBox_Calib_pt_4.TabIndex = 1003
        TextBox_Calib_pt_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        TextBox_Calib_pt_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Calib_pt_8.ForeColor = System.Drawing.Color.DimGray
        TextBox_Calib_pt_8.Location = New System.Drawing.Point(19, 239)
        TextBox_Calib_pt_8.Name = "TextBox_Calib_pt_8"
        TextBox_Calib_pt_8.Size = New System.Drawing.Size(38, 21)
        TextBox_Calib_pt_8.TabIndex = 1007
        TextBox_Calib_pt_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        TextBox_Calib_pt_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Calib_pt_7.ForeColor = System.Drawing.Color.DimGray
        TextBox_Calib_pt_7.Location = New System.Drawing.Point(19, 215)
        TextBox_Calib_pt_7.Name = "TextBox_Calib_pt_7"
        TextBox_Calib_pt_7.Size = New System.Drawing.Size(38, 21)
        TextBox_Calib_pt_7.TabIndex = 1006
        TextBox_Calib_pt_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        TextBox_Calib_pt_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Calib_pt_6.ForeColor = System.Drawing.Color.DimGray
        TextBox_Calib_pt_6.Location = New System.Drawing.Point(19, 191)
        TextBox_Calib_pt_6.Name = "TextBox_Calib_pt_6"
        TextBox_Calib_pt_6.Size = New System.Drawing.Size(38, 21)
        TextBox_Calib_pt_6.TabIndex = 1005
        TextBox_Calib_pt_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        TextBox_Calib_pt_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Calib_pt_5.ForeColor = System.Drawing.Color.DimGray
        TextBox_Calib_pt_5.Location = New System.Drawing.Point(19, 167)
        TextBox_Calib_pt_5.Name = "TextBox_Calib_pt_5"
        TextBox_Calib_pt_5.Size = New System.Drawing.Size(38, 21)
        TextBox_Calib_pt_5.TabIndex = 1004
        TextBox_Calib_pt_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        TextBox_Calib_pt_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Calib_pt_11.ForeColor = System.Drawing.Color.DimGray
        TextBox_Calib_pt_11.Location = New System.Drawing.Point(19, 310)
        TextBox_Calib_pt_11.Name = "TextBox_Calib_pt_11"
        TextBox_Calib_pt_11.Size = New System.Drawing.Size(38, 21)
        TextBox_Calib_pt_11.TabIndex = 1010
        TextBox_Calib_pt_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        TextBox_Calib_pt_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Calib_pt_10.ForeColor = System.Drawing.Color.DimGray
        TextBox_Calib_pt_10.Location = New System.Drawing.Point(19, 286)
        TextBox_Calib_pt_10.Name = "TextBox_Calib_pt_10"
        TextBox_Calib_pt_10.Size = New System.Drawing.Size(38, 21)
        TextBox_Calib_pt_10.TabIndex = 1009
        TextBox_Calib_pt_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        TextBox_Calib_pt_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Calib_pt_9.ForeColor = System.Drawing.Color.DimGray
        TextBox_Calib_pt_9.Location = New System.Drawing.Point(19, 262)
        TextBox_Calib_pt_9.Name = "TextBox_Calib_pt_9"
        TextBox_Calib_pt_9.Size = New System.Drawing.Size(38, 21)
        TextBox_Calib_pt_9.TabIndex = 1008
        TextBox_Calib_pt_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        CheckBox_Restore_TC_Only.AutoSize = True
        CheckBox_Restore_TC_Only.ForeColor = System.Drawing.Color.DarkOliveGreen
        CheckBox_Restore_TC_Only.Location = New System.Drawing.Point(795, 379)
        CheckBox_Restore_TC_Only.Name = "CheckBox_Restore_TC_Only"
        CheckBox_Restore_TC_Only.Size = New System.Drawing.Size(128, 19)
        CheckBox_Restore_TC_Only.TabIndex = 1011
        CheckBox_Restore_TC_Only.Text = "Restore_TCs_Only"
        CheckBox_Restore_TC_Only.UseVisualStyleBackColor = True
        Button_Print_Screen.BackColor = System.Drawing.SystemColors.Control
        Button_Print_Screen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_Print_Screen.ForeColor = System.Drawing.Color.Green
        Button_Print_Screen.Location = New System.Drawing.Point(799, 327)
        Button_Print_Screen.Name = "Button_Print_Screen"
        Button_Print_Screen.Size = New System.Drawing.Size(104, 23)
        Button_Print_Screen.TabIndex = 1041
        Button_Print_Screen.Text = "Print Screen"
        Button_Print_Screen.UseVisualStyleBackColor = False
        Label_Read_ONLY.BackColor = System.Drawing.Color.Linen
        Label_Read_ONLY.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Read_ONLY.ForeColor = System.Drawing.Color.OrangeRed
        Label_Read_ONLY.Location = New System.Drawing.Point(766, 445)
        Label_Read_ONLY.Name = "Label_Read_ONLY"
        Label_Read_ONLY.Size = New System.Drawing.Size(157, 23)
        Label_Read_ONLY.TabIndex = 1044
        Label_Read_ONLY.Text = ">> Read ONLY <<"
        Label_Read_ONLY.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label_Read_ONLY.Visible = False
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.BackColor = System.Drawing.Color.Linen
        Me.ClientSize = New System.Drawing.Size(920, 549)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button_Save)
        Me.Controls.Add(Me.Button_Print_Screen)
        Me.Controls.Add(Me.CheckBox_Restore_TC_Only)
        Me.Controls.Add(Me.TextBox_Calib_pt_11)
        Me.Controls.Add(Me.TextBox_Calib_pt_10)
        Me.Controls.Add(Me.TextBox_Calib_pt_9)
        Me.Controls.Add(Me.TextBox_Calib_pt_8)
        Me.Controls.Add(Me.TextBox_Calib_pt_7)
        Me.Controls.Add(Me.TextBox_Calib_pt_6)
        Me.Controls.Add(Me.TextBox_Calib_pt_5)
        Me.Controls.Add(Me.TextBox_Calib_pt_4)
        Me.Controls.Add(Me.TextBox_Calib_pt_3)
        Me.Controls.Add(Me.TextBox_Calib_pt_2)
        Me.Controls.Add(Me.TextBox_Calib_pt_1)
        Me.Controls.Add(Me.CheckBox_Val_B)
        Me.Controls.Add(Me.CheckBox_Val_A)
        Me.Controls.Add(Me.Label_Console_ID)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.CheckBox_Reset_Exit)
        Me.Controls.Add(Me.Label_MF_10)
        Me.Controls.Add(Me.TextBox_Mass_A_sccm_10)
        Me.Controls.Add(Me.TextBox_Mass_B_sccm_10)
        Me.Controls.Add(Me.TextBox_Mass_B_ADC_10)
        Me.Controls.Add(Me.TextBox_Mass_A_ADC_10)
        Me.Controls.Add(Me.Button116)
        Me.Controls.Add(Me.Button117)
        Me.Controls.Add(Me.Label_MF_9)
        Me.Controls.Add(Me.TextBox_Mass_A_sccm_9)
        Me.Controls.Add(Me.TextBox_Mass_B_sccm_9)
        Me.Controls.Add(Me.TextBox_Mass_B_ADC_9)
        Me.Controls.Add(Me.TextBox_Mass_A_ADC_9)
        Me.Controls.Add(Me.Button114)
        Me.Controls.Add(Me.Button115)
        Me.Controls.Add(Me.Label_MF_8)
        Me.Controls.Add(Me.TextBox_Mass_A_sccm_8)
        Me.Controls.Add(Me.TextBox_Mass_B_sccm_8)
        Me.Controls.Add(Me.TextBox_Mass_B_ADC_8)
        Me.Controls.Add(Me.TextBox_Mass_A_ADC_8)
        Me.Controls.Add(Me.Button112)
        Me.Controls.Add(Me.Button113)
        Me.Controls.Add(Me.Label_MF_7)
        Me.Controls.Add(Me.TextBox_Mass_A_sccm_7)
        Me.Controls.Add(Me.TextBox_Mass_B_sccm_7)
        Me.Controls.Add(Me.TextBox_Mass_B_ADC_7)
        Me.Controls.Add(Me.TextBox_Mass_A_ADC_7)
        Me.Controls.Add(Me.Button99)
        Me.Controls.Add(Me.Button103)
        Me.Controls.Add(Me.Label_MF_6)
        Me.Controls.Add(Me.TextBox_Mass_A_sccm_6)
        Me.Controls.Add(Me.TextBox_Mass_B_sccm_6)
        Me.Controls.Add(Me.TextBox_Mass_B_ADC_6)
        Me.Controls.Add(Me.TextBox_Mass_A_ADC_6)
        Me.Controls.Add(Me.Button97)
        Me.Controls.Add(Me.Button98)
        Me.Controls.Add(Me.Button_Second_Screen)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label_Warning2)
        Me.Controls.Add(Me.Label_Warning1)
        Me.Controls.Add(Me.Button_Pump_B_Down)
        Me.Controls.Add(Me.Button_Pump_A_Down)
        Me.Controls.Add(Me.Label_Pump_B)
        Me.Controls.Add(Me.Label_Pump_A)
        Me.Controls.Add(Me.Button_Monitor_Scr)
        Me.Controls.Add(Me.Label_MF_0)
        Me.Controls.Add(Me.Label_MF_5)
        Me.Controls.Add(Me.Label_MF_4)
        Me.Controls.Add(Me.Label_MF_3)
        Me.Controls.Add(Me.Label_MF_2)
        Me.Controls.Add(Me.Button_Por_B_Down)
        Me.Controls.Add(Me.Button_Por_A_Down)
        Me.Controls.Add(Me.Label_Por_B)
        Me.Controls.Add(Me.Label_Por_A)
        Me.Controls.Add(Me.Label_Por_Cor_Fine)
        Me.Controls.Add(Me.TextBox_User_Assigned_Name)
        Me.Controls.Add(Me.RadioButton_coarse)
        Me.Controls.Add(Me.TextBox_Mass_A_sccm_4)
        Me.Controls.Add(Me.TextBox_Mass_B_sccm_4)
        Me.Controls.Add(Me.TextBox_Mass_B_ADC_4)
        Me.Controls.Add(Me.TextBox_Mass_A_ADC_4)
        Me.Controls.Add(Me.TextBox_Mass_A_sccm_0)
        Me.Controls.Add(Me.TextBox_Mass_A_sccm_3)
        Me.Controls.Add(Me.TextBox_Mass_B_sccm_3)
        Me.Controls.Add(Me.TextBox_Mass_B_sccm_0)
        Me.Controls.Add(Me.TextBox_Mass_B_ADC_0)
        Me.Controls.Add(Me.TextBox_Mass_B_ADC_3)
        Me.Controls.Add(Me.TextBox_Mass_A_ADC_0)
        Me.Controls.Add(Me.TextBox_Mass_A_ADC_3)
        Me.Controls.Add(Me.TextBox_Mass_A_sccm_2)
        Me.Controls.Add(Me.TextBox_Mass_B_sccm_2)
        Me.Controls.Add(Me.TextBox_Mass_B_ADC_2)
        Me.Controls.Add(Me.TextBox_Mass_A_ADC_2)
        Me.Controls.Add(Me.TextBox_DGM_B_Gamma)
        Me.Controls.Add(Me.TextBox_DGM_A_Gamma)
        Me.Controls.Add(Me.TextBox_Protect)
        Me.Controls.Add(Me.TextBox_DGM_B_SN)
        Me.Controls.Add(Me.TextBox_DGM_A_SN)
        Me.Controls.Add(Me.TextBox_Console_SN)
        Me.Controls.Add(Me.TrackBar_Por_A)
        Me.Controls.Add(Me.TrackBar_Por_B)
        Me.Controls.Add(Me.TrackBar_Pump_A)
        Me.Controls.Add(Me.TrackBar_Pump_B)
        Me.Controls.Add(Me.TextBox_Vac_B_Lo_inHg)
        Me.Controls.Add(Me.TextBox_Mass_B)
        Me.Controls.Add(Me.TextBox_TC8)
        Me.Controls.Add(Me.TextBox_TC7)
        Me.Controls.Add(Me.TextBox_TC6)
        Me.Controls.Add(Me.TextBox_TC5)
        Me.Controls.Add(Me.TextBox_TC4)
        Me.Controls.Add(Me.TextBox_TC3)
        Me.Controls.Add(Me.TextBox_TC2)
        Me.Controls.Add(Me.TextBox_TC1)
        Me.Controls.Add(Me.TextBox_Vac_A)
        Me.Controls.Add(Me.TextBox_Vac_B_Hi_inHg)
        Me.Controls.Add(Me.TextBox_Vac_B_Hi_ADC)
        Me.Controls.Add(Me.TextBox_Vac_B_Lo_ADC)
        Me.Controls.Add(Me.TextBox_Vac_B)
        Me.Controls.Add(Me.TextBox_Vac_A_Lo_inHg)
        Me.Controls.Add(Me.TextBox_Vac_A_Hi_ADC)
        Me.Controls.Add(Me.TextBox_Vac_A_Lo_ADC)
        Me.Controls.Add(Me.TextBox_Vac_A_Hi_inHg)
        Me.Controls.Add(Me.TextBox_Mass_A)
        Me.Controls.Add(Me.TextBox_Mass_A_sccm_5)
        Me.Controls.Add(Me.TextBox_Mass_A_sccm_1)
        Me.Controls.Add(Me.TextBox_Mass_B_sccm_1)
        Me.Controls.Add(Me.TextBox_Mass_B_sccm_5)
        Me.Controls.Add(Me.TextBox_Mass_B_ADC_5)
        Me.Controls.Add(Me.TextBox_Mass_B_ADC_1)
        Me.Controls.Add(Me.TextBox_Mass_A_ADC_5)
        Me.Controls.Add(Me.TextBox_Mass_A_ADC_1)
        Me.Controls.Add(Me.RadioButton_Fine)
        Me.Controls.Add(Me.Button106)
        Me.Controls.Add(Me.Button107)
        Me.Controls.Add(Me.Label74)
        Me.Controls.Add(Me.Button108)
        Me.Controls.Add(Me.Button109)
        Me.Controls.Add(Me.Button110)
        Me.Controls.Add(Me.Button111)
        Me.Controls.Add(Me.Label72)
        Me.Controls.Add(Me.Button104)
        Me.Controls.Add(Me.Button105)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.Button_Exit)
        Me.Controls.Add(Me.Label_Console_RTC_ID)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.Button_Por_B_Up)
        Me.Controls.Add(Me.Button_Por_A_Up)
        Me.Controls.Add(Me.Button_Pump_B_Up)
        Me.Controls.Add(Me.Button_Pump_A_Up)
        Me.Controls.Add(Me.Button_Restore_To_File)
        Me.Controls.Add(Me.Button_Restore_From_File)
        Me.Controls.Add(Me.Label_Msg)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button96)
        Me.Controls.Add(Me.Button95)
        Me.Controls.Add(Me.Button94)
        Me.Controls.Add(Me.Button93)
        Me.Controls.Add(Me.Button89)
        Me.Controls.Add(Me.Button92)
        Me.Controls.Add(Me.Button91)
        Me.Controls.Add(Me.Button90)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Button67)
        Me.Controls.Add(Me.Button68)
        Me.Controls.Add(Me.Button69)
        Me.Controls.Add(Me.Button70)
        Me.Controls.Add(Me.Button71)
        Me.Controls.Add(Me.Button72)
        Me.Controls.Add(Me.Button73)
        Me.Controls.Add(Me.Button74)
        Me.Controls.Add(Me.Button75)
        Me.Controls.Add(Me.Button76)
        Me.Controls.Add(Me.Button65)
        Me.Controls.Add(Me.Button66)
        Me.Controls.Add(Me.Button45)
        Me.Controls.Add(Me.Button46)
        Me.Controls.Add(Me.Button47)
        Me.Controls.Add(Me.Button48)
        Me.Controls.Add(Me.Button49)
        Me.Controls.Add(Me.Button50)
        Me.Controls.Add(Me.Button51)
        Me.Controls.Add(Me.Button52)
        Me.Controls.Add(Me.Button53)
        Me.Controls.Add(Me.Button54)
        Me.Controls.Add(Me.Button55)
        Me.Controls.Add(Me.Button34)
        Me.Controls.Add(Me.Button35)
        Me.Controls.Add(Me.Button36)
        Me.Controls.Add(Me.Button37)
        Me.Controls.Add(Me.Button38)
        Me.Controls.Add(Me.Button39)
        Me.Controls.Add(Me.Button40)
        Me.Controls.Add(Me.Button41)
        Me.Controls.Add(Me.Button42)
        Me.Controls.Add(Me.Button43)
        Me.Controls.Add(Me.Button44)
        Me.Controls.Add(Me.Button23)
        Me.Controls.Add(Me.Button24)
        Me.Controls.Add(Me.Button25)
        Me.Controls.Add(Me.Button26)
        Me.Controls.Add(Me.Button27)
        Me.Controls.Add(Me.Button28)
        Me.Controls.Add(Me.Button29)
        Me.Controls.Add(Me.Button30)
        Me.Controls.Add(Me.Button31)
        Me.Controls.Add(Me.Button32)
        Me.Controls.Add(Me.Button33)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.Button22)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label_Calib_pt_11)
        Me.Controls.Add(Me.Label_Calib_pt_10)
        Me.Controls.Add(Me.Label_Calib_pt_9)
        Me.Controls.Add(Me.Label_Calib_pt_8)
        Me.Controls.Add(Me.Label_Calib_pt_7)
        Me.Controls.Add(Me.Label_Calib_pt_6)
        Me.Controls.Add(Me.Label_Calib_pt_5)
        Me.Controls.Add(Me.Label_Calib_pt_4)
        Me.Controls.Add(Me.Label_Calib_pt_3)
        Me.Controls.Add(Me.Label_Calib_pt_2)
        Me.Controls.Add(Me.Label_Calib_pt_1)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Button64)
        Me.Controls.Add(Me.Button63)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Button62)
        Me.Controls.Add(Me.Button61)
        Me.Controls.Add(Me.Button60)
        Me.Controls.Add(Me.Button59)
        Me.Controls.Add(Me.Button58)
        Me.Controls.Add(Me.Button57)
        Me.Controls.Add(Me.Button56)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Button77)
        Me.Controls.Add(Me.Button78)
        Me.Controls.Add(Me.Button79)
        Me.Controls.Add(Me.Button80)
        Me.Controls.Add(Me.Button81)
        Me.Controls.Add(Me.Button82)
        Me.Controls.Add(Me.Button83)
        Me.Controls.Add(Me.Button84)
        Me.Controls.Add(Me.Button85)
        Me.Controls.Add(Me.Button86)
        Me.Controls.Add(Me.Button87)
        Me.Controls.Add(Me.Button88)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Label_MF_1)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.Button100)
        Me.Controls.Add(Me.Button101)
        Me.Controls.Add(Me.Button102)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.Label_Read_ONLY)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Red
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(936, 587)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(936, 587)
        Me.Name = "Calibrations"
        Me.Text = "XC6000-Calibrations"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_Pump_B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_Pump_A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_Por_A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_Por_B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
