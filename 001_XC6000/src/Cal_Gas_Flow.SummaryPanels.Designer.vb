Partial Class Cal_Gas_Flow
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Me.TextBox_WTM_Gamma_B.Name = "TextBox_WTM_Gamma_B"
        Me.TextBox_WTM_Gamma_B.Size = New System.Drawing.Size(104, 20)
        Me.TextBox_WTM_Gamma_B.TabIndex = 663
        Me.TextBox_WTM_Gamma_B.Text = "1"
        Me.TextBox_WTM_ID_B.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox_WTM_ID_B.ForeColor = System.Drawing.Color.Black
        Me.TextBox_WTM_ID_B.Location = New System.Drawing.Point(4, 84)
        Me.TextBox_WTM_ID_B.Name = "TextBox_WTM_ID_B"
        Me.TextBox_WTM_ID_B.Size = New System.Drawing.Size(104, 20)
        Me.TextBox_WTM_ID_B.TabIndex = 662
        Me.Label_WTM_Gamma_.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_WTM_Gamma_.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_WTM_Gamma_.Location = New System.Drawing.Point(3, 114)
        Me.Label_WTM_Gamma_.Name = "Label_WTM_Gamma_"
        Me.Label_WTM_Gamma_.Size = New System.Drawing.Size(92, 18)
        Me.Label_WTM_Gamma_.TabIndex = 661
        Me.Label_WTM_Gamma_.Text = "WTM Gamma"
        Me.Label_WTM_Gamma_.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_DGM_SN_.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_SN_.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_DGM_SN_.Location = New System.Drawing.Point(3, 28)
        Me.Label_DGM_SN_.Name = "Label_DGM_SN_"
        Me.Label_DGM_SN_.Size = New System.Drawing.Size(92, 18)
        Me.Label_DGM_SN_.TabIndex = 660
        Me.Label_DGM_SN_.Text = "DGM_B Sr #"
        Me.Label_DGM_SN_.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_DGM_B_SN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_B_SN.ForeColor = System.Drawing.Color.Black
        Me.Label_DGM_B_SN.Location = New System.Drawing.Point(3, 46)
        Me.Label_DGM_B_SN.Name = "Label_DGM_B_SN"
        Me.Label_DGM_B_SN.Size = New System.Drawing.Size(104, 18)
        Me.Label_DGM_B_SN.TabIndex = 664
        Me.Label_DGM_B_SN.Text = "."
        Me.Label_DGM_B_SN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Meter_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Meter_B.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Meter_B.Location = New System.Drawing.Point(3, 9)
        Me.Label_Meter_B.Name = "Label_Meter_B"
        Me.Label_Meter_B.Size = New System.Drawing.Size(104, 18)
        Me.Label_Meter_B.TabIndex = 665
        Me.Label_Meter_B.Text = "Meter B"
        Me.Label_Meter_B.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lable_RTC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lable_RTC.ForeColor = System.Drawing.Color.Navy
        Me.Lable_RTC.Location = New System.Drawing.Point(668, 4)
        Me.Lable_RTC.Name = "Lable_RTC"
        Me.Lable_RTC.Size = New System.Drawing.Size(90, 18)
        Me.Lable_RTC.TabIndex = 118
        Me.Lable_RTC.Text = "."
        Me.Lable_RTC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_A1.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_A1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_A1.ForeColor = System.Drawing.Color.Purple
        Me.Label_A1.Location = New System.Drawing.Point(217, 165)
        Me.Label_A1.Name = "Label_A1"
        Me.Label_A1.Size = New System.Drawing.Size(122, 20)
        Me.Label_A1.TabIndex = 119
        Me.Label_A1.Text = "Meter A"
        Me.Label_A1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_A2.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_A2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_A2.ForeColor = System.Drawing.Color.Purple
        Me.Label_A2.Location = New System.Drawing.Point(478, 165)
        Me.Label_A2.Name = "Label_A2"
        Me.Label_A2.Size = New System.Drawing.Size(122, 20)
        Me.Label_A2.TabIndex = 119
        Me.Label_A2.Text = "Meter A"
        Me.Label_A2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_A3.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_A3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_A3.ForeColor = System.Drawing.Color.Purple
        Me.Label_A3.Location = New System.Drawing.Point(738, 165)
        Me.Label_A3.Name = "Label_A3"
        Me.Label_A3.Size = New System.Drawing.Size(122, 20)
        Me.Label_A3.TabIndex = 119
        Me.Label_A3.Text = "Meter A"
        Me.Label_A3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_A_1.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_A_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_A_1.ForeColor = System.Drawing.Color.Purple
        Me.Label_A_1.Location = New System.Drawing.Point(260, 383)
        Me.Label_A_1.Name = "Label_A_1"
        Me.Label_A_1.Size = New System.Drawing.Size(80, 20)
        Me.Label_A_1.TabIndex = 120
        Me.Label_A_1.Text = "Meter A"
        Me.Label_A_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_A_2.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_A_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_A_2.ForeColor = System.Drawing.Color.Purple
        Me.Label_A_2.Location = New System.Drawing.Point(518, 383)
        Me.Label_A_2.Name = "Label_A_2"
        Me.Label_A_2.Size = New System.Drawing.Size(80, 20)
        Me.Label_A_2.TabIndex = 120
        Me.Label_A_2.Text = "Meter A"
        Me.Label_A_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_A_3.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_A_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_A_3.ForeColor = System.Drawing.Color.Purple
        Me.Label_A_3.Location = New System.Drawing.Point(777, 383)
        Me.Label_A_3.Name = "Label_A_3"
        Me.Label_A_3.Size = New System.Drawing.Size(80, 20)
        Me.Label_A_3.TabIndex = 120
        Me.Label_A_3.Text = "Meter A"
        Me.Label_A_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_B_1.BackColor = System.Drawing.Color.AliceBlue
        Me.Label_B_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_B_1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_B_1.Location = New System.Drawing.Point(384, 383)
        Me.Label_B_1.Name = "Label_B_1"
        Me.Label_B_1.Size = New System.Drawing.Size(80, 20)
        Me.Label_B_1.TabIndex = 121
        Me.Label_B_1.Text = "Meter B"
        Me.Label_B_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_B_2.BackColor = System.Drawing.Color.AliceBlue
        Me.Label_B_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_B_2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_B_2.Location = New System.Drawing.Point(649, 383)
        Me.Label_B_2.Name = "Label_B_2"
        Me.Label_B_2.Size = New System.Drawing.Size(80, 20)
        Me.Label_B_2.TabIndex = 121
        Me.Label_B_2.Text = "Meter B"
        Me.Label_B_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_B_3.BackColor = System.Drawing.Color.AliceBlue
        Me.Label_B_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_B_3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_B_3.Location = New System.Drawing.Point(908, 383)
        Me.Label_B_3.Name = "Label_B_3"
        Me.Label_B_3.Size = New System.Drawing.Size(80, 20)
        Me.Label_B_3.TabIndex = 121
        Me.Label_B_3.Text = "Meter B"
        Me.Label_B_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_B1.BackColor = System.Drawing.Color.AliceBlue
        Me.Label_B1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_B1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_B1.Location = New System.Drawing.Point(345, 165)
        Me.Label_B1.Name = "Label_B1"
        Me.Label_B1.Size = New System.Drawing.Size(122, 20)
        Me.Label_B1.TabIndex = 122
        Me.Label_B1.Text = "Meter B"
        Me.Label_B1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_B2.BackColor = System.Drawing.Color.AliceBlue
        Me.Label_B2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_B2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_B2.Location = New System.Drawing.Point(607, 165)
        Me.Label_B2.Name = "Label_B2"
        Me.Label_B2.Size = New System.Drawing.Size(122, 20)
        Me.Label_B2.TabIndex = 122
        Me.Label_B2.Text = "Meter B"
        Me.Label_B2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_B3.BackColor = System.Drawing.Color.AliceBlue
        Me.Label_B3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_B3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_B3.Location = New System.Drawing.Point(869, 165)
        Me.Label_B3.Name = "Label_B3"
        Me.Label_B3.Size = New System.Drawing.Size(122, 20)
        Me.Label_B3.TabIndex = 122
        Me.Label_B3.Text = "Meter B"
        Me.Label_B3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GroupBox2.BackColor = System.Drawing.Color.LavenderBlush
        Me.GroupBox2.Controls.Add(Me.Label_DGM_A_SN)
        Me.GroupBox2.Controls.Add(Me.Label_WTM_ID)
        Me.GroupBox2.Controls.Add(Me.TextBox_WTM_Gamma_A)
        Me.GroupBox2.Controls.Add(Me.TextBox_WTM_ID_A)
        Me.GroupBox2.Controls.Add(Me.Label_WTM_Gamma)
        Me.GroupBox2.Controls.Add(Me.Label_DGM_SN)
        Me.GroupBox2.Controls.Add(Me.Label_Meter_A)
        Me.GroupBox2.Location = New System.Drawing.Point(4, 168)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(114, 162)
        Me.GroupBox2.TabIndex = 676
        Me.GroupBox2.TabStop = False
        Me.Label_DGM_A_SN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_A_SN.ForeColor = System.Drawing.Color.Black
        Me.Label_DGM_A_SN.Location = New System.Drawing.Point(3, 46)
        Me.Label_DGM_A_SN.Name = "Label_DGM_A_SN"
        Me.Label_DGM_A_SN.Size = New System.Drawing.Size(104, 18)
        Me.Label_DGM_A_SN.TabIndex = 664
        Me.Label_DGM_A_SN.Text = "."
        Me.Label_DGM_A_SN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_WTM_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_WTM_ID.ForeColor = System.Drawing.Color.Purple
        Me.Label_WTM_ID.Location = New System.Drawing.Point(3, 65)
        Me.Label_WTM_ID.Name = "Label_WTM_ID"
        Me.Label_WTM_ID.Size = New System.Drawing.Size(92, 18)
        Me.Label_WTM_ID.TabIndex = 659
        Me.Label_WTM_ID.Text = "WTM ID"
        Me.Label_WTM_ID.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TextBox_WTM_Gamma_A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox_WTM_Gamma_A.ForeColor = System.Drawing.Color.Black
        Me.TextBox_WTM_Gamma_A.Location = New System.Drawing.Point(4, 133)
        Me.TextBox_WTM_Gamma_A.Name = "TextBox_WTM_Gamma_A"
        Me.TextBox_WTM_Gamma_A.Size = New System.Drawing.Size(104, 20)
        Me.TextBox_WTM_Gamma_A.TabIndex = 663
        Me.TextBox_WTM_Gamma_A.Text = "1"
        Me.TextBox_WTM_ID_A.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox_WTM_ID_A.ForeColor = System.Drawing.Color.Black
        Me.TextBox_WTM_ID_A.Location = New System.Drawing.Point(4, 84)
        Me.TextBox_WTM_ID_A.Name = "TextBox_WTM_ID_A"
        Me.TextBox_WTM_ID_A.Size = New System.Drawing.Size(104, 20)
        Me.TextBox_WTM_ID_A.TabIndex = 662
        Me.Label_WTM_Gamma.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_WTM_Gamma.ForeColor = System.Drawing.Color.Purple
        Me.Label_WTM_Gamma.Location = New System.Drawing.Point(3, 114)
        Me.Label_WTM_Gamma.Name = "Label_WTM_Gamma"
        Me.Label_WTM_Gamma.Size = New System.Drawing.Size(92, 18)
        Me.Label_WTM_Gamma.TabIndex = 661
        Me.Label_WTM_Gamma.Text = "WTM Gamma"
        Me.Label_WTM_Gamma.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_DGM_SN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_SN.ForeColor = System.Drawing.Color.Purple
        Me.Label_DGM_SN.Location = New System.Drawing.Point(3, 28)
        Me.Label_DGM_SN.Name = "Label_DGM_SN"
        Me.Label_DGM_SN.Size = New System.Drawing.Size(92, 18)
        Me.Label_DGM_SN.TabIndex = 660
        Me.Label_DGM_SN.Text = "DGM_A Sr #"
        Me.Label_DGM_SN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Meter_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Meter_A.ForeColor = System.Drawing.Color.Purple
        Me.Label_Meter_A.Location = New System.Drawing.Point(3, 9)
        Me.Label_Meter_A.Name = "Label_Meter_A"
        Me.Label_Meter_A.Size = New System.Drawing.Size(104, 18)
        Me.Label_Meter_A.TabIndex = 665
        Me.Label_Meter_A.Text = "Meter A"
        Me.Label_Meter_A.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label107.Location = New System.Drawing.Point(126, 165)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(88, 20)
        Me.Label107.TabIndex = 123
        Me.Label107.Text = "Readings"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_Calculate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Calculate.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Calculate.Location = New System.Drawing.Point(127, 383)
        Me.Label_Calculate.Name = "Label_Calculate"
        Me.Label_Calculate.Size = New System.Drawing.Size(130, 20)
        Me.Label_Calculate.TabIndex = 124
        Me.Label_Calculate.Text = "Results"
        Me.Label_Calculate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_Calibration_TV.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Calibration_TV.ForeColor = System.Drawing.Color.Black
        Me.Label_Calibration_TV.Location = New System.Drawing.Point(4, 40)
        Me.Label_Calibration_TV.Name = "Label_Calibration_TV"
        Me.Label_Calibration_TV.Size = New System.Drawing.Size(112, 18)
        Me.Label_Calibration_TV.TabIndex = 125
        Me.Label_Calibration_TV.Text = "Calibration Run:"
        Me.Label_Calibration_TV.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_MFS_Error.BackColor = System.Drawing.Color.Gainsboro
        Me.Label_MFS_Error.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_MFS_Error.Location = New System.Drawing.Point(127, 590)
        Me.Label_MFS_Error.Name = "Label_MFS_Error"
        Me.Label_MFS_Error.Size = New System.Drawing.Size(130, 22)
        Me.Label_MFS_Error.TabIndex = 126
        Me.Label_MFS_Error.Text = "MFS Error (%):"
        Me.Label_MFS_Error.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_MFS_Error_3_.BackColor = System.Drawing.Color.AliceBlue
        Me.Label_MFS_Error_3_.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_MFS_Error_3_.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_MFS_Error_3_.Location = New System.Drawing.Point(908, 590)
        Me.Label_MFS_Error_3_.Name = "Label_MFS_Error_3_"
        Me.Label_MFS_Error_3_.Size = New System.Drawing.Size(80, 22)
        Me.Label_MFS_Error_3_.TabIndex = 632
        Me.Label_MFS_Error_3_.Text = "."
        Me.Label_MFS_Error_3_.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_MFS_Error_2_.BackColor = System.Drawing.Color.AliceBlue
        Me.Label_MFS_Error_2_.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_MFS_Error_2_.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_MFS_Error_2_.Location = New System.Drawing.Point(649, 590)
        Me.Label_MFS_Error_2_.Name = "Label_MFS_Error_2_"
        Me.Label_MFS_Error_2_.Size = New System.Drawing.Size(80, 22)
        Me.Label_MFS_Error_2_.TabIndex = 631
        Me.Label_MFS_Error_2_.Text = "."
        Me.Label_MFS_Error_2_.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_MFS_Error_1_.BackColor = System.Drawing.Color.AliceBlue
        Me.Label_MFS_Error_1_.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_MFS_Error_1_.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_MFS_Error_1_.Location = New System.Drawing.Point(384, 590)
        Me.Label_MFS_Error_1_.Name = "Label_MFS_Error_1_"
        Me.Label_MFS_Error_1_.Size = New System.Drawing.Size(80, 22)
        Me.Label_MFS_Error_1_.TabIndex = 630
        Me.Label_MFS_Error_1_.Text = "."
        Me.Label_MFS_Error_1_.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_MFS_Error_3.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_MFS_Error_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_MFS_Error_3.ForeColor = System.Drawing.Color.Purple
        Me.Label_MFS_Error_3.Location = New System.Drawing.Point(777, 590)
        Me.Label_MFS_Error_3.Name = "Label_MFS_Error_3"
        Me.Label_MFS_Error_3.Size = New System.Drawing.Size(80, 22)
        Me.Label_MFS_Error_3.TabIndex = 129
        Me.Label_MFS_Error_3.Text = "."
        Me.Label_MFS_Error_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_MFS_Error_2.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_MFS_Error_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_MFS_Error_2.ForeColor = System.Drawing.Color.Purple
        Me.Label_MFS_Error_2.Location = New System.Drawing.Point(518, 590)
        Me.Label_MFS_Error_2.Name = "Label_MFS_Error_2"
        Me.Label_MFS_Error_2.Size = New System.Drawing.Size(80, 22)
        Me.Label_MFS_Error_2.TabIndex = 128
        Me.Label_MFS_Error_2.Text = "."
        Me.Label_MFS_Error_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_MFS_Error_1.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_MFS_Error_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_MFS_Error_1.ForeColor = System.Drawing.Color.Purple
        Me.Label_MFS_Error_1.Location = New System.Drawing.Point(260, 590)
        Me.Label_MFS_Error_1.Name = "Label_MFS_Error_1"
        Me.Label_MFS_Error_1.Size = New System.Drawing.Size(80, 22)
        Me.Label_MFS_Error_1.TabIndex = 127
        Me.Label_MFS_Error_1.Text = "."
        Me.Label_MFS_Error_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label14.BackColor = System.Drawing.Color.Gainsboro
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(178, 590)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(812, 22)
        Me.Label14.TabIndex = 671
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_Std_WTM_Flow_Rate.BackColor = System.Drawing.Color.Gainsboro
        Me.Label_Std_WTM_Flow_Rate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Std_WTM_Flow_Rate.Location = New System.Drawing.Point(127, 429)
        Me.Label_Std_WTM_Flow_Rate.Name = "Label_Std_WTM_Flow_Rate"
        Me.Label_Std_WTM_Flow_Rate.Size = New System.Drawing.Size(130, 22)
        Me.Label_Std_WTM_Flow_Rate.TabIndex = 130
        Me.Label_Std_WTM_Flow_Rate.Text = "WTM Flow (Lpm):"
        Me.Label_Std_WTM_Flow_Rate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_Std_WTM_Flow_Rate_3_.BackColor = System.Drawing.Color.AliceBlue
        Me.Label_Std_WTM_Flow_Rate_3_.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Std_WTM_Flow_Rate_3_.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Std_WTM_Flow_Rate_3_.Location = New System.Drawing.Point(908, 429)
        Me.Label_Std_WTM_Flow_Rate_3_.Name = "Label_Std_WTM_Flow_Rate_3_"
        Me.Label_Std_WTM_Flow_Rate_3_.Size = New System.Drawing.Size(80, 22)
        Me.Label_Std_WTM_Flow_Rate_3_.TabIndex = 635
        Me.Label_Std_WTM_Flow_Rate_3_.Text = "."
        Me.Label_Std_WTM_Flow_Rate_3_.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_Std_WTM_Flow_Rate_2_.BackColor = System.Drawing.Color.AliceBlue
        Me.Label_Std_WTM_Flow_Rate_2_.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Std_WTM_Flow_Rate_2_.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Std_WTM_Flow_Rate_2_.Location = New System.Drawing.Point(649, 429)
        Me.Label_Std_WTM_Flow_Rate_2_.Name = "Label_Std_WTM_Flow_Rate_2_"
        Me.Label_Std_WTM_Flow_Rate_2_.Size = New System.Drawing.Size(80, 22)
        Me.Label_Std_WTM_Flow_Rate_2_.TabIndex = 634
        Me.Label_Std_WTM_Flow_Rate_2_.Text = "."
        Me.Label_Std_WTM_Flow_Rate_2_.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_Std_WTM_Flow_Rate_1_.BackColor = System.Drawing.Color.AliceBlue
        Me.Label_Std_WTM_Flow_Rate_1_.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Std_WTM_Flow_Rate_1_.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Std_WTM_Flow_Rate_1_.Location = New System.Drawing.Point(384, 429)
        Me.Label_Std_WTM_Flow_Rate_1_.Name = "Label_Std_WTM_Flow_Rate_1_"
        Me.Label_Std_WTM_Flow_Rate_1_.Size = New System.Drawing.Size(80, 22)
        Me.Label_Std_WTM_Flow_Rate_1_.TabIndex = 633
        Me.Label_Std_WTM_Flow_Rate_1_.Text = "."
        Me.Label_Std_WTM_Flow_Rate_1_.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_Std_WTM_Flow_Rate_3.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_Std_WTM_Flow_Rate_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Std_WTM_Flow_Rate_3.ForeColor = System.Drawing.Color.Purple
        Me.Label_Std_WTM_Flow_Rate_3.Location = New System.Drawing.Point(777, 429)
        Me.Label_Std_WTM_Flow_Rate_3.Name = "Label_Std_WTM_Flow_Rate_3"
        Me.Label_Std_WTM_Flow_Rate_3.Size = New System.Drawing.Size(80, 22)
        Me.Label_Std_WTM_Flow_Rate_3.TabIndex = 133
        Me.Label_Std_WTM_Flow_Rate_3.Text = "."
        Me.Label_Std_WTM_Flow_Rate_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_Std_WTM_Flow_Rate_2.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_Std_WTM_Flow_Rate_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Std_WTM_Flow_Rate_2.ForeColor = System.Drawing.Color.Purple
        Me.Label_Std_WTM_Flow_Rate_2.Location = New System.Drawing.Point(518, 429)
        Me.Label_Std_WTM_Flow_Rate_2.Name = "Label_Std_WTM_Flow_Rate_2"
        Me.Label_Std_WTM_Flow_Rate_2.Size = New System.Drawing.Size(80, 22)
        Me.Label_Std_WTM_Flow_Rate_2.TabIndex = 132
        Me.Label_Std_WTM_Flow_Rate_2.Text = "."
        Me.Label_Std_WTM_Flow_Rate_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_Std_WTM_Flow_Rate_1.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_Std_WTM_Flow_Rate_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Std_WTM_Flow_Rate_1.ForeColor = System.Drawing.Color.Purple
        Me.Label_Std_WTM_Flow_Rate_1.Location = New System.Drawing.Point(260, 429)
        Me.Label_Std_WTM_Flow_Rate_1.Name = "Label_Std_WTM_Flow_Rate_1"
        Me.Label_Std_WTM_Flow_Rate_1.Size = New System.Drawing.Size(80, 22)
        Me.Label_Std_WTM_Flow_Rate_1.TabIndex = 131
        Me.Label_Std_WTM_Flow_Rate_1.Text = "."
        Me.Label_Std_WTM_Flow_Rate_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label29.BackColor = System.Drawing.Color.Gainsboro
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(178, 429)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(812, 22)
        Me.Label29.TabIndex = 672
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_Print_Screen.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Print_Screen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Print_Screen.ForeColor = System.Drawing.Color.Green
        Me.Button_Print_Screen.Location = New System.Drawing.Point(904, 32)
        Me.Button_Print_Screen.Name = "Button_Print_Screen"
        Me.Button_Print_Screen.Size = New System.Drawing.Size(92, 26)
        Me.Button_Print_Screen.TabIndex = 134
        Me.Button_Print_Screen.Text = "Print Screen"
        Me.Button_Print_Screen.UseVisualStyleBackColor = False
        Me.Label_Calibrated_By.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Calibrated_By.ForeColor = System.Drawing.Color.Black
        Me.Label_Calibrated_By.Location = New System.Drawing.Point(4, 6)
        Me.Label_Calibrated_By.Name = "Label_Calibrated_By"
        Me.Label_Calibrated_By.Size = New System.Drawing.Size(90, 18)
        Me.Label_Calibrated_By.TabIndex = 0
        Me.Label_Calibrated_By.Text = "Calibrated By:"
        Me.Label_Calibrated_By.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_Cal_Date.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Cal_Date.ForeColor = System.Drawing.Color.Black
        Me.Label_Cal_Date.Location = New System.Drawing.Point(300, 6)
        Me.Label_Cal_Date.Name = "Label_Cal_Date"
        Me.Label_Cal_Date.Size = New System.Drawing.Size(70, 18)
        Me.Label_Cal_Date.TabIndex = 2
        Me.Label_Cal_Date.Text = "Cal. Date:"
        Me.Label_Cal_Date.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        Me.Panel_Label_Status_Back.BackColor = System.Drawing.Color.White
        Me.Panel_Label_Status_Back.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Label_Status_Back.Location = New System.Drawing.Point(121, 618)
        Me.Panel_Label_Status_Back.Name = "Panel_Label_Status_Back"
        Me.Panel_Label_Status_Back.Size = New System.Drawing.Size(600, 50)
        Me.Panel_Label_Status_Back.TabIndex = 135
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.Location = New System.Drawing.Point(96, 5)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(180, 20)
        Me.TextBox1.TabIndex = 1
        Me.TextBox2.BackColor = System.Drawing.Color.White
        Me.TextBox2.Location = New System.Drawing.Point(372, 5)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(120, 20)
        Me.TextBox2.TabIndex = 3
        Me.Button_Avg.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Avg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Avg.Location = New System.Drawing.Point(4, 58)
        Me.Button_Avg.Name = "Button_Avg"
        Me.Button_Avg.Size = New System.Drawing.Size(252, 30)
        Me.Button_Avg.TabIndex = 6
        Me.Button_Avg.Text = "Average the three gammas"
        Me.Button_Avg.UseVisualStyleBackColor = False
        Me.Label_Encdr_B.BackColor = System.Drawing.Color.AliceBlue
        Me.Label_Encdr_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Encdr_B.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Encdr_B.Location = New System.Drawing.Point(204, 30)
        Me.Label_Encdr_B.Name = "Label_Encdr_B"
        Me.Label_Encdr_B.Size = New System.Drawing.Size(56, 20)
        Me.Label_Encdr_B.TabIndex = 5
        Me.Label_Encdr_B.Text = "."
        Me.Label_Encdr_B.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_Index_B.BackColor = System.Drawing.Color.AliceBlue
        Me.Label_Index_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Index_B.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Index_B.Location = New System.Drawing.Point(204, 6)
        Me.Label_Index_B.Name = "Label_Index_B"
        Me.Label_Index_B.Size = New System.Drawing.Size(56, 20)
        Me.Label_Index_B.TabIndex = 3
        Me.Label_Index_B.Text = "."
        Me.Label_Index_B.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_Encdr_A.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_Encdr_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Encdr_A.ForeColor = System.Drawing.Color.Purple
        Me.Label_Encdr_A.Location = New System.Drawing.Point(144, 30)
        Me.Label_Encdr_A.Name = "Label_Encdr_A"
        Me.Label_Encdr_A.Size = New System.Drawing.Size(56, 20)
        Me.Label_Encdr_A.TabIndex = 4
        Me.Label_Encdr_A.Text = "."
        Me.Label_Encdr_A.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_Index_A.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_Index_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Index_A.ForeColor = System.Drawing.Color.Purple
        Me.Label_Index_A.Location = New System.Drawing.Point(144, 6)
        Me.Label_Index_A.Name = "Label_Index_A"
        Me.Label_Index_A.Size = New System.Drawing.Size(56, 20)
        Me.Label_Index_A.TabIndex = 2
        Me.Label_Index_A.Text = "."
        Me.Label_Index_A.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_Index_Gamma.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Index_Gamma.ForeColor = System.Drawing.Color.Black
        Me.Label_Index_Gamma.Location = New System.Drawing.Point(4, 6)
        Me.Label_Index_Gamma.Name = "Label_Index_Gamma"
        Me.Label_Index_Gamma.Size = New System.Drawing.Size(138, 20)
        Me.Label_Index_Gamma.TabIndex = 0
        Me.Label_Index_Gamma.Text = "DGM Index Gamma"
        Me.Label_Index_Gamma.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_Encoder_Gamma.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Encoder_Gamma.ForeColor = System.Drawing.Color.Black
        Me.Label_Encoder_Gamma.Location = New System.Drawing.Point(4, 30)
        Me.Label_Encoder_Gamma.Name = "Label_Encoder_Gamma"
        Me.Label_Encoder_Gamma.Size = New System.Drawing.Size(138, 20)
        Me.Label_Encoder_Gamma.TabIndex = 1
        Me.Label_Encoder_Gamma.Text = "DGM Encoder Gamma"
        Me.Label_Encoder_Gamma.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Panel_Save.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Panel_Save.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Save.Controls.Add(Me.Button_Avg)
        Me.Panel_Save.Controls.Add(Me.Label_Encdr_B)
        Me.Panel_Save.Controls.Add(Me.Label_Index_B)
        Me.Panel_Save.Controls.Add(Me.Label_Encdr_A)
        Me.Panel_Save.Controls.Add(Me.Label_Index_A)
        Me.Panel_Save.Controls.Add(Me.Label_Index_Gamma)
        Me.Panel_Save.Controls.Add(Me.Label_Encoder_Gamma)
        Me.Panel_Save.Location = New System.Drawing.Point(734, 618)
        Me.Panel_Save.Name = "Panel_Save"
        Me.Panel_Save.Size = New System.Drawing.Size(262, 96)
        Me.Panel_Save.TabIndex = 136
        Me.Panel_Save.Visible = False
        Me.Panel_Name.Controls.Add(Me.TextBox2)
        Me.Panel_Name.Controls.Add(Me.Label_Cal_Date)
        Me.Panel_Name.Controls.Add(Me.TextBox1)
        Me.Panel_Name.Controls.Add(Me.Label_Calibrated_By)
        Me.Panel_Name.Location = New System.Drawing.Point(121, 676)
        Me.Panel_Name.Name = "Panel_Name"
        Me.Panel_Name.Size = New System.Drawing.Size(500, 32)
        Me.Panel_Name.TabIndex = 137
        Me.Panel_Name.Visible = False
        Me.CheckBox_Totalizer.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_Totalizer.Location = New System.Drawing.Point(762, 66)
        Me.CheckBox_Totalizer.Name = "CheckBox_Totalizer"
        Me.CheckBox_Totalizer.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Totalizer.TabIndex = 138
        Me.CheckBox_Totalizer.UseVisualStyleBackColor = False
        Me.Label_Version.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Version.ForeColor = System.Drawing.Color.DimGray
        Me.Label_Version.Location = New System.Drawing.Point(4, 88)
        Me.Label_Version.Name = "Label_Version"
        Me.Label_Version.Size = New System.Drawing.Size(200, 16)
        Me.Label_Version.TabIndex = 139
        Me.Label_Version.Text = "."
        Me.Label_Version.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(4, 64)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(112, 18)
        Me.Label5.TabIndex = 140
        Me.Label5.Text = "Technician ID:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_CheckBox_Totalizer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_CheckBox_Totalizer.ForeColor = System.Drawing.Color.Black
        Me.Label_CheckBox_Totalizer.Location = New System.Drawing.Point(778, 62)
        Me.Label_CheckBox_Totalizer.Name = "Label_CheckBox_Totalizer"
        Me.Label_CheckBox_Totalizer.Size = New System.Drawing.Size(120, 16)
        Me.Label_CheckBox_Totalizer.TabIndex = 141
        Me.Label_CheckBox_Totalizer.Text = "Console configured"
        Me.Label_CheckBox_Totalizer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_CheckBox_Totalizer2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_CheckBox_Totalizer2.ForeColor = System.Drawing.Color.Black
        Me.Label_CheckBox_Totalizer2.Location = New System.Drawing.Point(778, 78)
        Me.Label_CheckBox_Totalizer2.Name = "Label_CheckBox_Totalizer2"
        Me.Label_CheckBox_Totalizer2.Size = New System.Drawing.Size(120, 16)
        Me.Label_CheckBox_Totalizer2.TabIndex = 142
        Me.Label_CheckBox_Totalizer2.Text = "with Totalizer"
        Me.Label_CheckBox_Totalizer2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_CheckBox_Time_Mode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_CheckBox_Time_Mode.ForeColor = System.Drawing.Color.Black
        Me.Label_CheckBox_Time_Mode.Location = New System.Drawing.Point(276, 40)
        Me.Label_CheckBox_Time_Mode.Name = "Label_CheckBox_Time_Mode"
        Me.Label_CheckBox_Time_Mode.Size = New System.Drawing.Size(170, 18)
        Me.Label_CheckBox_Time_Mode.TabIndex = 143
        Me.Label_CheckBox_Time_Mode.Text = "Calibrate by Time (min.)"
        Me.Label_CheckBox_Time_Mode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label39.BackColor = System.Drawing.Color.AliceBlue
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(2, 14)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(131, 20)
        Me.Label39.TabIndex = 1
        Me.Label39.Text = "DGM cm   / Pulse"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label40.BackColor = System.Drawing.Color.AliceBlue
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(65, 10)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(10, 20)
        Me.Label40.TabIndex = 0
        Me.Label40.Text = "3"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GroupBox1.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupBox1.Controls.Add(Me.Label40)
        Me.GroupBox1.Controls.Add(Me.Label39)
        Me.GroupBox1.Controls.Add(Me.TextBox_Gd_DGM_Index_Multiplier)
        Me.GroupBox1.Location = New System.Drawing.Point(760, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(136, 58)
        Me.GroupBox1.TabIndex = 144
        Me.GroupBox1.TabStop = False
        Me.TextBox_Gd_DGM_Index_Multiplier.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Gd_DGM_Index_Multiplier.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Gd_DGM_Index_Multiplier.Location = New System.Drawing.Point(27, 34)
        Me.TextBox_Gd_DGM_Index_Multiplier.Name = "TextBox_Gd_DGM_Index_Multiplier"
        Me.TextBox_Gd_DGM_Index_Multiplier.Size = New System.Drawing.Size(82, 18)
        Me.TextBox_Gd_DGM_Index_Multiplier.TabIndex = 2
        Me.TextBox_Gd_DGM_Index_Multiplier.Text = "."
        Me.TextBox_Gd_DGM_Index_Multiplier.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Linen
        Me.ClientSize = New System.Drawing.Size(1002, 716)
        Me.Controls.Add(Me.Label_Status)
        Me.Controls.Add(Me.Panel_Label_Status_Back)
        Me.Controls.Add(Me.Button_Start)
        Me.Controls.Add(Me.Panel_Save)
        Me.Controls.Add(Me.Panel_Name)
        Me.Controls.Add(Me.Button_Print_Screen)
        Me.Controls.Add(Me.Lable_RTC)
        Me.Controls.Add(Me.Label_Version)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label_CheckBox_Totalizer)
        Me.Controls.Add(Me.Label_CheckBox_Totalizer2)
        Me.Controls.Add(Me.Label_CheckBox_Time_Mode)
        Me.Controls.Add(Me.Label_Calibration_TV)
        Me.Controls.Add(Me.Button_Auto1)
        Me.Controls.Add(Me.Label111)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Label107)
        Me.Controls.Add(Me.Label_Calculate)
        Me.Controls.Add(Me.Label_A1)
        Me.Controls.Add(Me.Label_A2)
        Me.Controls.Add(Me.Label_A3)
        Me.Controls.Add(Me.Label_B1)
        Me.Controls.Add(Me.Label_B2)
        Me.Controls.Add(Me.Label_B3)
        Me.Controls.Add(Me.Label_A_1)
        Me.Controls.Add(Me.Label_A_2)
        Me.Controls.Add(Me.Label_A_3)
        Me.Controls.Add(Me.Label_B_1)
        Me.Controls.Add(Me.Label_B_2)
        Me.Controls.Add(Me.Label_B_3)
        Me.Controls.Add(Me.Label_DGM_Enc_Gamma)
        Me.Controls.Add(Me.Label_Std_WTM_Flow_Rate)
        Me.Controls.Add(Me.Label_Std_WTM_Flow_Rate_3_)
        Me.Controls.Add(Me.Label_Std_WTM_Flow_Rate_2_)
        Me.Controls.Add(Me.Label_Std_WTM_Flow_Rate_1_)
        Me.Controls.Add(Me.Label_Std_WTM_Flow_Rate_3)
        Me.Controls.Add(Me.Label_Std_WTM_Flow_Rate_2)
        Me.Controls.Add(Me.Label_Std_WTM_Flow_Rate_1)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label_MFS_Error)
        Me.Controls.Add(Me.Label_MFS_Error_3_)
        Me.Controls.Add(Me.Label_MFS_Error_2_)
        Me.Controls.Add(Me.Label_MFS_Error_1_)
        Me.Controls.Add(Me.Label_MFS_Error_3)
        Me.Controls.Add(Me.Label_MFS_Error_2)
        Me.Controls.Add(Me.Label_MFS_Error_1)
        Me.Controls.Add(Me.Label14)
    End Sub

End Class
