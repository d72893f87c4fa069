Partial Class Calibrations
    Inherits System.Windows.Forms.Form

    'NOTE: Do not modify the code within this source file with the Windows Form Designer. 
    'The designer will not be able to process hand-modifed code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'TextBox_Mass_B_sccm_5
        '
        Me.TextBox_Mass_B_sccm_5.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox_Mass_B_sccm_5.Location = New System.Drawing.Point(697, 306)
        Me.TextBox_Mass_B_sccm_5.Name = "TextBox_Mass_B_sccm_5"
        Me.TextBox_Mass_B_sccm_5.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_B_sccm_5.TabIndex = 215
        Me.TextBox_Mass_B_sccm_5.Text = "1000"
        '
        'TextBox_Mass_B_ADC_5
        '
        Me.TextBox_Mass_B_ADC_5.BackColor = System.Drawing.Color.Lavender
        Me.TextBox_Mass_B_ADC_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_B_ADC_5.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox_Mass_B_ADC_5.Location = New System.Drawing.Point(655, 306)
        Me.TextBox_Mass_B_ADC_5.Name = "TextBox_Mass_B_ADC_5"
        Me.TextBox_Mass_B_ADC_5.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_B_ADC_5.TabIndex = 214
        Me.TextBox_Mass_B_ADC_5.Text = "1"
        '
        'TextBox_Mass_B_ADC_1
        '
        Me.TextBox_Mass_B_ADC_1.BackColor = System.Drawing.Color.Lavender
        Me.TextBox_Mass_B_ADC_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_B_ADC_1.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox_Mass_B_ADC_1.Location = New System.Drawing.Point(655, 205)
        Me.TextBox_Mass_B_ADC_1.Name = "TextBox_Mass_B_ADC_1"
        Me.TextBox_Mass_B_ADC_1.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_B_ADC_1.TabIndex = 212
        Me.TextBox_Mass_B_ADC_1.Text = "1"
        '
        'Label_MF_1
        '
        Me.Label_MF_1.BackColor = System.Drawing.SystemColors.Control
        Me.Label_MF_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_MF_1.ForeColor = System.Drawing.Color.Gray
        Me.Label_MF_1.Location = New System.Drawing.Point(493, 205)
        Me.Label_MF_1.Name = "Label_MF_1"
        Me.Label_MF_1.Size = New System.Drawing.Size(32, 23)
        Me.Label_MF_1.TabIndex = 210
        Me.Label_MF_1.Text = "200"
        Me.Label_MF_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Mass_A_ADC_5
        '
        Me.TextBox_Mass_A_ADC_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_A_ADC_5.ForeColor = System.Drawing.Color.Indigo
        Me.TextBox_Mass_A_ADC_5.Location = New System.Drawing.Point(543, 306)
        Me.TextBox_Mass_A_ADC_5.Name = "TextBox_Mass_A_ADC_5"
        Me.TextBox_Mass_A_ADC_5.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_A_ADC_5.TabIndex = 206
        Me.TextBox_Mass_A_ADC_5.Text = "1"
        '
        'TextBox_Mass_A_ADC_1
        '
        Me.TextBox_Mass_A_ADC_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mass_A_ADC_1.ForeColor = System.Drawing.Color.Indigo
        Me.TextBox_Mass_A_ADC_1.Location = New System.Drawing.Point(543, 205)
        Me.TextBox_Mass_A_ADC_1.Name = "TextBox_Mass_A_ADC_1"
        Me.TextBox_Mass_A_ADC_1.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Mass_A_ADC_1.TabIndex = 204
        Me.TextBox_Mass_A_ADC_1.Text = "1"
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.SystemColors.Control
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(487, 147)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(56, 16)
        Me.Label28.TabIndex = 187
        Me.Label28.Text = "Current"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.SystemColors.Control
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(487, 163)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(56, 16)
        Me.Label26.TabIndex = 186
        Me.Label26.Text = "Value >"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Button_Save
        '
        Me.Button_Save.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Save.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Save.ForeColor = System.Drawing.Color.Green
        Me.Button_Save.Location = New System.Drawing.Point(797, 443)
        Me.Button_Save.Name = "Button_Save"
        Me.Button_Save.Size = New System.Drawing.Size(110, 26)
        Me.Button_Save.TabIndex = 7
        Me.Button_Save.Text = "Save"
        Me.Button_Save.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(487, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(296, 21)
        Me.GroupBox1.TabIndex = 262
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Vacuum"
        '
        'TextBox_Vac_A
        '
        Me.TextBox_Vac_A.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox_Vac_A.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_Vac_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Vac_A.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.TextBox_Vac_A.Location = New System.Drawing.Point(567, 44)
        Me.TextBox_Vac_A.Name = "TextBox_Vac_A"
        Me.TextBox_Vac_A.ReadOnly = True
        Me.TextBox_Vac_A.Size = New System.Drawing.Size(40, 16)
        Me.TextBox_Vac_A.TabIndex = 270
        Me.TextBox_Vac_A.Text = "1234"
        Me.TextBox_Vac_A.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.RoyalBlue
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.White
        Me.Label59.Location = New System.Drawing.Point(655, 28)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(88, 16)
        Me.Label59.TabIndex = 273
        Me.Label59.Text = "CH B"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.Indigo
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.White
        Me.Label62.Location = New System.Drawing.Point(543, 28)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(88, 16)
        Me.Label62.TabIndex = 269
        Me.Label62.Text = "CH A"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.SystemColors.Control
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(663, 20)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(104, 24)
        Me.Label30.TabIndex = 283
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.SystemColors.Control
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(535, 44)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(136, 16)
        Me.Label31.TabIndex = 282
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.SystemColors.Control
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(543, 20)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(128, 24)
        Me.Label32.TabIndex = 281
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox_Vac_B_Lo_inHg
        '
        Me.TextBox_Vac_B_Lo_inHg.BackColor = System.Drawing.Color.Lavender
        Me.TextBox_Vac_B_Lo_inHg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Vac_B_Lo_inHg.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox_Vac_B_Lo_inHg.Location = New System.Drawing.Point(694, 60)
        Me.TextBox_Vac_B_Lo_inHg.Name = "TextBox_Vac_B_Lo_inHg"
        Me.TextBox_Vac_B_Lo_inHg.Size = New System.Drawing.Size(42, 21)
        Me.TextBox_Vac_B_Lo_inHg.TabIndex = 278
        Me.TextBox_Vac_B_Lo_inHg.Text = "30.35"
        '
        'TextBox_Vac_B_Hi_inHg
        '
        Me.TextBox_Vac_B_Hi_inHg.BackColor = System.Drawing.Color.Lavender
        Me.TextBox_Vac_B_Hi_inHg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Vac_B_Hi_inHg.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox_Vac_B_Hi_inHg.Location = New System.Drawing.Point(694, 84)
        Me.TextBox_Vac_B_Hi_inHg.Name = "TextBox_Vac_B_Hi_inHg"
        Me.TextBox_Vac_B_Hi_inHg.Size = New System.Drawing.Size(42, 21)
        Me.TextBox_Vac_B_Hi_inHg.TabIndex = 280
        Me.TextBox_Vac_B_Hi_inHg.Text = "5"
        '
        'TextBox_Vac_B_Hi_ADC
        '
        Me.TextBox_Vac_B_Hi_ADC.BackColor = System.Drawing.Color.Lavender
        Me.TextBox_Vac_B_Hi_ADC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Vac_B_Hi_ADC.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox_Vac_B_Hi_ADC.Location = New System.Drawing.Point(655, 84)
        Me.TextBox_Vac_B_Hi_ADC.Name = "TextBox_Vac_B_Hi_ADC"
        Me.TextBox_Vac_B_Hi_ADC.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Vac_B_Hi_ADC.TabIndex = 279
        Me.TextBox_Vac_B_Hi_ADC.Text = "4095"
        '
        'TextBox_Vac_B_Lo_ADC
        '
        Me.TextBox_Vac_B_Lo_ADC.BackColor = System.Drawing.Color.Lavender
        Me.TextBox_Vac_B_Lo_ADC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Vac_B_Lo_ADC.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox_Vac_B_Lo_ADC.Location = New System.Drawing.Point(655, 60)
        Me.TextBox_Vac_B_Lo_ADC.Name = "TextBox_Vac_B_Lo_ADC"
        Me.TextBox_Vac_B_Lo_ADC.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Vac_B_Lo_ADC.TabIndex = 277
        Me.TextBox_Vac_B_Lo_ADC.Text = "4095"
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.SystemColors.Control
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Indigo
        Me.Label57.Location = New System.Drawing.Point(736, 84)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(40, 23)
        Me.Label57.TabIndex = 276
        Me.Label57.Text = "inHg"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.SystemColors.Control
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label58.Location = New System.Drawing.Point(736, 60)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(40, 23)
        Me.Label58.TabIndex = 275
        Me.Label58.Text = "inHg"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Vac_B
        '
        Me.TextBox_Vac_B.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox_Vac_B.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_Vac_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Vac_B.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.TextBox_Vac_B.Location = New System.Drawing.Point(679, 44)
        Me.TextBox_Vac_B.Name = "TextBox_Vac_B"
        Me.TextBox_Vac_B.ReadOnly = True
        Me.TextBox_Vac_B.Size = New System.Drawing.Size(40, 16)
        Me.TextBox_Vac_B.TabIndex = 274
        Me.TextBox_Vac_B.Text = "1234"
        Me.TextBox_Vac_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.SystemColors.Control
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Black
        Me.Label60.Location = New System.Drawing.Point(495, 20)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(48, 24)
        Me.Label60.TabIndex = 272
        Me.Label60.Text = "Current"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.SystemColors.Control
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Black
        Me.Label61.Location = New System.Drawing.Point(495, 44)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(48, 16)
        Me.Label61.TabIndex = 271
        Me.Label61.Text = "Value >"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.SystemColors.Control
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(663, 44)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(104, 16)
        Me.Label24.TabIndex = 284
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.SystemColors.Control
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Indigo
        Me.Label44.Location = New System.Drawing.Point(503, 84)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(24, 23)
        Me.Label44.TabIndex = 268
        Me.Label44.Text = "Hi"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox_Vac_A_Lo_inHg
        '
        Me.TextBox_Vac_A_Lo_inHg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Vac_A_Lo_inHg.ForeColor = System.Drawing.Color.Indigo
        Me.TextBox_Vac_A_Lo_inHg.Location = New System.Drawing.Point(591, 60)
        Me.TextBox_Vac_A_Lo_inHg.Name = "TextBox_Vac_A_Lo_inHg"
        Me.TextBox_Vac_A_Lo_inHg.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Vac_A_Lo_inHg.TabIndex = 264
        Me.TextBox_Vac_A_Lo_inHg.Text = "5.2"
        '
        'TextBox_Vac_A_Hi_ADC
        '
        Me.TextBox_Vac_A_Hi_ADC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Vac_A_Hi_ADC.ForeColor = System.Drawing.Color.Indigo
        Me.TextBox_Vac_A_Hi_ADC.Location = New System.Drawing.Point(543, 84)
        Me.TextBox_Vac_A_Hi_ADC.Name = "TextBox_Vac_A_Hi_ADC"
        Me.TextBox_Vac_A_Hi_ADC.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Vac_A_Hi_ADC.TabIndex = 265
        Me.TextBox_Vac_A_Hi_ADC.Text = "4095"
        '
        'TextBox_Vac_A_Lo_ADC
        '
        Me.TextBox_Vac_A_Lo_ADC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Vac_A_Lo_ADC.ForeColor = System.Drawing.Color.Indigo
        Me.TextBox_Vac_A_Lo_ADC.Location = New System.Drawing.Point(543, 60)
        Me.TextBox_Vac_A_Lo_ADC.Name = "TextBox_Vac_A_Lo_ADC"
        Me.TextBox_Vac_A_Lo_ADC.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Vac_A_Lo_ADC.TabIndex = 263
        Me.TextBox_Vac_A_Lo_ADC.Text = "4095"
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.SystemColors.Control
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label56.Location = New System.Drawing.Point(503, 60)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(24, 23)
        Me.Label56.TabIndex = 267
        Me.Label56.Text = "Lo"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox_Vac_A_Hi_inHg
        '
        Me.TextBox_Vac_A_Hi_inHg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Vac_A_Hi_inHg.ForeColor = System.Drawing.Color.Indigo
        Me.TextBox_Vac_A_Hi_inHg.Location = New System.Drawing.Point(591, 84)
        Me.TextBox_Vac_A_Hi_inHg.Name = "TextBox_Vac_A_Hi_inHg"
        Me.TextBox_Vac_A_Hi_inHg.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Vac_A_Hi_inHg.TabIndex = 266
        Me.TextBox_Vac_A_Hi_inHg.Text = "5"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox1.Location = New System.Drawing.Point(487, 14)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(296, 100)
        Me.PictureBox1.TabIndex = 285
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox2.Location = New System.Drawing.Point(487, 137)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(296, 335)
        Me.PictureBox2.TabIndex = 286
        Me.PictureBox2.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox5.Location = New System.Drawing.Point(12, 14)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(448, 342)
        Me.PictureBox5.TabIndex = 289
        Me.PictureBox5.TabStop = False
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.GroupBox5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.Black
        Me.GroupBox5.Location = New System.Drawing.Point(74, 3)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(386, 20)
        Me.GroupBox5.TabIndex = 290
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Thermocouples"
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.SystemColors.Control
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Olive
        Me.Label50.Location = New System.Drawing.Point(716, 42)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(58, 16)
        Me.Label50.TabIndex = 295
        Me.Label50.Text = "(xx.xx)"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.SystemColors.Control
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Olive
        Me.Label51.Location = New System.Drawing.Point(732, 165)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(44, 16)
        Me.Label51.TabIndex = 296
        Me.Label51.Text = "(xxx)"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Button90
        '
        Me.Button90.BackColor = System.Drawing.Color.Gainsboro
        Me.Button90.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button90.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Button90.Location = New System.Drawing.Point(527, 84)
        Me.Button90.Name = "Button90"
        Me.Button90.Size = New System.Drawing.Size(16, 24)
        Me.Button90.TabIndex = 298
        Me.Button90.Text = ">"
        Me.Button90.UseVisualStyleBackColor = False
        '
        'Button91
        '
        Me.Button91.BackColor = System.Drawing.Color.Gainsboro
        Me.Button91.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button91.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Button91.Location = New System.Drawing.Point(639, 84)
        Me.Button91.Name = "Button91"
        Me.Button91.Size = New System.Drawing.Size(16, 24)
        Me.Button91.TabIndex = 299
        Me.Button91.Text = ">"
        Me.Button91.UseVisualStyleBackColor = False
        '
        'Button92
        '
        Me.Button92.BackColor = System.Drawing.Color.Gainsboro
        Me.Button92.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button92.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Button92.Location = New System.Drawing.Point(639, 60)
        Me.Button92.Name = "Button92"
        Me.Button92.Size = New System.Drawing.Size(16, 24)
        Me.Button92.TabIndex = 300
        Me.Button92.Text = ">"
        Me.Button92.UseVisualStyleBackColor = False
        '
        'Button89
        '
        Me.Button89.BackColor = System.Drawing.Color.Gainsboro
        Me.Button89.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button89.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Button89.Location = New System.Drawing.Point(527, 60)
        Me.Button89.Name = "Button89"
        Me.Button89.Size = New System.Drawing.Size(16, 24)
        Me.Button89.TabIndex = 301
        Me.Button89.Text = ">"
        Me.Button89.UseVisualStyleBackColor = False
        '
        'Button93
        '
        Me.Button93.BackColor = System.Drawing.Color.Gainsboro
        Me.Button93.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button93.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Button93.Location = New System.Drawing.Point(527, 204)
        Me.Button93.Name = "Button93"
        Me.Button93.Size = New System.Drawing.Size(16, 24)
        Me.Button93.TabIndex = 302
        Me.Button93.Text = ">"
        Me.Button93.UseVisualStyleBackColor = False
        '
        'Button94
        '
        Me.Button94.BackColor = System.Drawing.Color.Gainsboro
        Me.Button94.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button94.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Button94.Location = New System.Drawing.Point(527, 305)
        Me.Button94.Name = "Button94"
        Me.Button94.Size = New System.Drawing.Size(16, 24)
        Me.Button94.TabIndex = 303
        Me.Button94.Text = ">"
        Me.Button94.UseVisualStyleBackColor = False
        '
        'Button95
        '
        Me.Button95.BackColor = System.Drawing.Color.Gainsboro
        Me.Button95.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button95.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Button95.Location = New System.Drawing.Point(639, 204)
        Me.Button95.Name = "Button95"
        Me.Button95.Size = New System.Drawing.Size(16, 24)
        Me.Button95.TabIndex = 304
        Me.Button95.Text = ">"
        Me.Button95.UseVisualStyleBackColor = False
        '
        'Button96
        '
        Me.Button96.BackColor = System.Drawing.Color.Gainsboro
        Me.Button96.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button96.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Button96.Location = New System.Drawing.Point(639, 305)
        Me.Button96.Name = "Button96"
        Me.Button96.Size = New System.Drawing.Size(16, 24)
        Me.Button96.TabIndex = 305
        Me.Button96.Text = ">"
        Me.Button96.UseVisualStyleBackColor = False
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.Color.DarkGreen
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.White
        Me.Label68.Location = New System.Drawing.Point(74, 24)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(40, 24)
        Me.Label68.TabIndex = 11
        Me.Label68.Text = "Probe"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Button100
        '
        Me.Button100.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Button100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button100.ForeColor = System.Drawing.Color.Indigo
        Me.Button100.Location = New System.Drawing.Point(362, 75)
        Me.Button100.Name = "Button100"
        Me.Button100.Size = New System.Drawing.Size(40, 24)
        Me.Button100.TabIndex = 172
        Me.Button100.Text = "0"
        Me.Button100.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button100.UseVisualStyleBackColor = False
        '
        'Button101
        '
        Me.Button101.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Button101.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button101.ForeColor = System.Drawing.Color.Indigo
        Me.Button101.Location = New System.Drawing.Point(362, 99)
        Me.Button101.Name = "Button101"
        Me.Button101.Size = New System.Drawing.Size(40, 24)
        Me.Button101.TabIndex = 171
        Me.Button101.Text = "0"
        Me.Button101.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button101.UseVisualStyleBackColor = False
        '
        'Button102
        '
        Me.Button102.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Button102.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button102.ForeColor = System.Drawing.Color.Indigo
        Me.Button102.Location = New System.Drawing.Point(362, 123)
        Me.Button102.Name = "Button102"
        Me.Button102.Size = New System.Drawing.Size(40, 24)
        Me.Button102.TabIndex = 170
        Me.Button102.Text = "0"
        Me.Button102.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button102.UseVisualStyleBackColor = False
        '
        'TrackBar_Pump_B
        '
        Me.TrackBar_Pump_B.BackColor = System.Drawing.Color.AliceBlue
        Me.TrackBar_Pump_B.Location = New System.Drawing.Point(276, 405)
        Me.TrackBar_Pump_B.Maximum = 100
        Me.TrackBar_Pump_B.Name = "TrackBar_Pump_B"
        Me.TrackBar_Pump_B.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar_Pump_B.Size = New System.Drawing.Size(45, 104)
        Me.TrackBar_Pump_B.TabIndex = 313
        Me.TrackBar_Pump_B.TickFrequency = 10
        '
        'TrackBar_Pump_A
        '
        Me.TrackBar_Pump_A.BackColor = System.Drawing.Color.LavenderBlush
        Me.TrackBar_Pump_A.Location = New System.Drawing.Point(220, 405)
        Me.TrackBar_Pump_A.Maximum = 100
        Me.TrackBar_Pump_A.Name = "TrackBar_Pump_A"
        Me.TrackBar_Pump_A.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar_Pump_A.Size = New System.Drawing.Size(45, 104)
        Me.TrackBar_Pump_A.TabIndex = 314
        Me.TrackBar_Pump_A.TickFrequency = 10
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Indigo
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(212, 381)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 24)
        Me.Label1.TabIndex = 315
        Me.Label1.Text = "CH A"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.RoyalBlue
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(276, 381)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 24)
        Me.Label2.TabIndex = 316
        Me.Label2.Text = "CH B"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Por_B
        '
        Me.Label_Por_B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Por_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Por_B.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Por_B.Location = New System.Drawing.Point(408, 509)
        Me.Label_Por_B.Name = "Label_Por_B"
        Me.Label_Por_B.Size = New System.Drawing.Size(44, 24)
        Me.Label_Por_B.TabIndex = 324
        Me.Label_Por_B.Text = "99.9%"
        Me.Label_Por_B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Por_A
        '
        Me.Label_Por_A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Por_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Por_A.ForeColor = System.Drawing.Color.Indigo
        Me.Label_Por_A.Location = New System.Drawing.Point(343, 509)
        Me.Label_Por_A.Name = "Label_Por_A"
        Me.Label_Por_A.Size = New System.Drawing.Size(44, 24)
        Me.Label_Por_A.TabIndex = 323
        Me.Label_Por_A.Text = "32.3%"
        Me.Label_Por_A.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.RoyalBlue
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(412, 381)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 24)
        Me.Label5.TabIndex = 322
        Me.Label5.Text = "CH B"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Indigo
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(348, 381)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 24)
        Me.Label6.TabIndex = 321
        Me.Label6.Text = "CH A"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TrackBar_Por_A
        '
        Me.TrackBar_Por_A.BackColor = System.Drawing.Color.LavenderBlush
        Me.TrackBar_Por_A.Location = New System.Drawing.Point(356, 405)
        Me.TrackBar_Por_A.Maximum = 100
        Me.TrackBar_Por_A.Minimum = 20
        Me.TrackBar_Por_A.Name = "TrackBar_Por_A"
        Me.TrackBar_Por_A.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar_Por_A.Size = New System.Drawing.Size(45, 104)
        Me.TrackBar_Por_A.TabIndex = 320
        Me.TrackBar_Por_A.Value = 20
        '
        'TrackBar_Por_B
        '
        Me.TrackBar_Por_B.BackColor = System.Drawing.Color.AliceBlue
        Me.TrackBar_Por_B.Location = New System.Drawing.Point(412, 405)
        Me.TrackBar_Por_B.Maximum = 100
        Me.TrackBar_Por_B.Minimum = 20
        Me.TrackBar_Por_B.Name = "TrackBar_Por_B"
        Me.TrackBar_Por_B.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar_Por_B.Size = New System.Drawing.Size(45, 104)
        Me.TrackBar_Por_B.TabIndex = 319
        Me.TrackBar_Por_B.Value = 20
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Green
        Me.Label7.Location = New System.Drawing.Point(244, 364)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 16)
        Me.Label7.TabIndex = 325
        Me.Label7.Text = "Pumps"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Green
        Me.Label8.Location = New System.Drawing.Point(349, 364)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(122, 16)
        Me.Label8.TabIndex = 326
        Me.Label8.Text = "Propor. Valves"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label_Pump_A
        '
        Me.Label_Pump_A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Pump_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pump_A.ForeColor = System.Drawing.Color.Indigo
        Me.Label_Pump_A.Location = New System.Drawing.Point(208, 509)
        Me.Label_Pump_A.Name = "Label_Pump_A"
        Me.Label_Pump_A.Size = New System.Drawing.Size(44, 24)
        Me.Label_Pump_A.TabIndex = 327
        Me.Label_Pump_A.Text = "99.9%"
        Me.Label_Pump_A.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Pump_B
        '
        Me.Label_Pump_B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Pump_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pump_B.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Pump_B.Location = New System.Drawing.Point(274, 509)
        Me.Label_Pump_B.Name = "Label_Pump_B"
        Me.Label_Pump_B.Size = New System.Drawing.Size(44, 24)
        Me.Label_Pump_B.TabIndex = 328
        Me.Label_Pump_B.Text = "100.1"
        Me.Label_Pump_B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Msg
        '
        Me.Label_Msg.BackColor = System.Drawing.Color.Linen
        Me.Label_Msg.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Msg.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label_Msg.Location = New System.Drawing.Point(811, 419)
        Me.Label_Msg.Name = "Label_Msg"
        Me.Label_Msg.Size = New System.Drawing.Size(82, 23)
        Me.Label_Msg.TabIndex = 329
        Me.Label_Msg.Text = "not saved"
        Me.Label_Msg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button_Restore_From_File
        '
        Me.Button_Restore_From_File.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Restore_From_File.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Restore_From_File.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Button_Restore_From_File.Location = New System.Drawing.Point(799, 400)
        Me.Button_Restore_From_File.Name = "Button_Restore_From_File"
        Me.Button_Restore_From_File.Size = New System.Drawing.Size(104, 23)
        Me.Button_Restore_From_File.TabIndex = 331
        Me.Button_Restore_From_File.Text = "Restore From File"
        Me.Button_Restore_From_File.UseVisualStyleBackColor = False
        '
        'Button_Restore_To_File
        '
        Me.Button_Restore_To_File.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Restore_To_File.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Restore_To_File.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Button_Restore_To_File.Location = New System.Drawing.Point(799, 354)
        Me.Button_Restore_To_File.Name = "Button_Restore_To_File"
        Me.Button_Restore_To_File.Size = New System.Drawing.Size(104, 23)
        Me.Button_Restore_To_File.TabIndex = 332
        Me.Button_Restore_To_File.Text = "Save To File"
        Me.Button_Restore_To_File.UseVisualStyleBackColor = False
        '
        'Button_Pump_A_Down
        '
        Me.Button_Pump_A_Down.BackColor = System.Drawing.Color.Gainsboro
        Me.Button_Pump_A_Down.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Pump_A_Down.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Pump_A_Down.ForeColor = System.Drawing.Color.Green
        Me.Button_Pump_A_Down.Location = New System.Drawing.Point(252, 509)
        Me.Button_Pump_A_Down.Name = "Button_Pump_A_Down"
        Me.Button_Pump_A_Down.Size = New System.Drawing.Size(19, 24)
        Me.Button_Pump_A_Down.TabIndex = 333
        Me.Button_Pump_A_Down.Text = "-"
        Me.Button_Pump_A_Down.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Pump_A_Down.UseVisualStyleBackColor = False
        '
        'Button_Pump_A_Up
        '
        Me.Button_Pump_A_Up.BackColor = System.Drawing.Color.Gainsboro
        Me.Button_Pump_A_Up.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Pump_A_Up.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Pump_A_Up.ForeColor = System.Drawing.Color.Green
        Me.Button_Pump_A_Up.Location = New System.Drawing.Point(252, 381)
        Me.Button_Pump_A_Up.Name = "Button_Pump_A_Up"
        Me.Button_Pump_A_Up.Size = New System.Drawing.Size(19, 24)
        Me.Button_Pump_A_Up.TabIndex = 334
        Me.Button_Pump_A_Up.Text = "+"
        Me.Button_Pump_A_Up.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Pump_A_Up.UseVisualStyleBackColor = False
        '
        'Button_Pump_B_Down
        '
        Me.Button_Pump_B_Down.BackColor = System.Drawing.Color.Gainsboro
        Me.Button_Pump_B_Down.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Pump_B_Down.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Pump_B_Down.ForeColor = System.Drawing.Color.Green
        Me.Button_Pump_B_Down.Location = New System.Drawing.Point(314, 509)
        Me.Button_Pump_B_Down.Name = "Button_Pump_B_Down"
        Me.Button_Pump_B_Down.Size = New System.Drawing.Size(19, 24)
        Me.Button_Pump_B_Down.TabIndex = 335
        Me.Button_Pump_B_Down.Text = "-"
        Me.Button_Pump_B_Down.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Pump_B_Down.UseVisualStyleBackColor = False
        '
        'Button_Por_A_Down
        '
        Me.Button_Por_A_Down.BackColor = System.Drawing.Color.Gainsboro
        Me.Button_Por_A_Down.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Por_A_Down.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Por_A_Down.ForeColor = System.Drawing.Color.Green
        Me.Button_Por_A_Down.Location = New System.Drawing.Point(386, 509)
        Me.Button_Por_A_Down.Name = "Button_Por_A_Down"
        Me.Button_Por_A_Down.Size = New System.Drawing.Size(19, 24)
        Me.Button_Por_A_Down.TabIndex = 336
        Me.Button_Por_A_Down.Text = "-"
        Me.Button_Por_A_Down.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Por_A_Down.UseVisualStyleBackColor = False
        '
        'Button_Por_B_Down
        '
        Me.Button_Por_B_Down.BackColor = System.Drawing.Color.Gainsboro
        Me.Button_Por_B_Down.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Por_B_Down.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Por_B_Down.ForeColor = System.Drawing.Color.Green
        Me.Button_Por_B_Down.Location = New System.Drawing.Point(452, 509)
        Me.Button_Por_B_Down.Name = "Button_Por_B_Down"
        Me.Button_Por_B_Down.Size = New System.Drawing.Size(19, 24)
        Me.Button_Por_B_Down.TabIndex = 337
        Me.Button_Por_B_Down.Text = "-"
        Me.Button_Por_B_Down.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Por_B_Down.UseVisualStyleBackColor = False
        '
        'Button_Pump_B_Up
        '
        Me.Button_Pump_B_Up.BackColor = System.Drawing.Color.Gainsboro
        Me.Button_Pump_B_Up.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Pump_B_Up.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Pump_B_Up.ForeColor = System.Drawing.Color.Green
        Me.Button_Pump_B_Up.Location = New System.Drawing.Point(316, 381)
        Me.Button_Pump_B_Up.Name = "Button_Pump_B_Up"
        Me.Button_Pump_B_Up.Size = New System.Drawing.Size(19, 24)
        Me.Button_Pump_B_Up.TabIndex = 338
        Me.Button_Pump_B_Up.Text = "+"
        Me.Button_Pump_B_Up.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Pump_B_Up.UseVisualStyleBackColor = False
        '
        'Button_Por_A_Up
        '
        Me.Button_Por_A_Up.BackColor = System.Drawing.Color.Gainsboro
        Me.Button_Por_A_Up.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Por_A_Up.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Por_A_Up.ForeColor = System.Drawing.Color.Green
        Me.Button_Por_A_Up.Location = New System.Drawing.Point(388, 381)
        Me.Button_Por_A_Up.Name = "Button_Por_A_Up"
        Me.Button_Por_A_Up.Size = New System.Drawing.Size(20, 24)
        Me.Button_Por_A_Up.TabIndex = 339
        Me.Button_Por_A_Up.Text = "+"
        Me.Button_Por_A_Up.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Por_A_Up.UseVisualStyleBackColor = False
        '
        'Button_Por_B_Up
        '
        Me.Button_Por_B_Up.BackColor = System.Drawing.Color.Gainsboro
        Me.Button_Por_B_Up.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Por_B_Up.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Por_B_Up.ForeColor = System.Drawing.Color.Green
        Me.Button_Por_B_Up.Location = New System.Drawing.Point(452, 381)
        Me.Button_Por_B_Up.Name = "Button_Por_B_Up"
        Me.Button_Por_B_Up.Size = New System.Drawing.Size(19, 24)
        Me.Button_Por_B_Up.TabIndex = 340
        Me.Button_Por_B_Up.Text = "+"
        Me.Button_Por_B_Up.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Por_B_Up.UseVisualStyleBackColor = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox6.Location = New System.Drawing.Point(15, 386)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(184, 79)
        Me.PictureBox6.TabIndex = 342
        Me.PictureBox6.TabStop = False
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.GroupBox6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.Color.Black
        Me.GroupBox6.Location = New System.Drawing.Point(15, 366)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(184, 20)
        Me.GroupBox6.TabIndex = 343
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Serial Numbers"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(17, 395)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 16)
        Me.Label3.TabIndex = 344
        Me.Label3.Text = "Console"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(17, 419)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 16)
        Me.Label4.TabIndex = 345
        Me.Label4.Text = "DGM-A"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(17, 443)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(49, 16)
        Me.Label9.TabIndex = 346
        Me.Label9.Text = "DGM-B"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox_Console_SN
        '
        Me.TextBox_Console_SN.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Console_SN.Enabled = False
        Me.TextBox_Console_SN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Console_SN.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox_Console_SN.Location = New System.Drawing.Point(72, 390)
        Me.TextBox_Console_SN.Name = "TextBox_Console_SN"
        Me.TextBox_Console_SN.Size = New System.Drawing.Size(119, 21)
        Me.TextBox_Console_SN.TabIndex = 347
        '
        'TextBox_DGM_A_SN
        '
        Me.TextBox_DGM_A_SN.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_DGM_A_SN.Enabled = False
        Me.TextBox_DGM_A_SN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DGM_A_SN.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox_DGM_A_SN.Location = New System.Drawing.Point(72, 414)
        Me.TextBox_DGM_A_SN.Name = "TextBox_DGM_A_SN"
        Me.TextBox_DGM_A_SN.Size = New System.Drawing.Size(119, 21)
        Me.TextBox_DGM_A_SN.TabIndex = 348
        '
        'TextBox_DGM_B_SN
        '
        Me.TextBox_DGM_B_SN.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_DGM_B_SN.Enabled = False
        Me.TextBox_DGM_B_SN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DGM_B_SN.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox_DGM_B_SN.Location = New System.Drawing.Point(72, 438)
        Me.TextBox_DGM_B_SN.Name = "TextBox_DGM_B_SN"
        Me.TextBox_DGM_B_SN.Size = New System.Drawing.Size(119, 21)
        Me.TextBox_DGM_B_SN.TabIndex = 349
        '
        'TextBox_Protect
        '
        Me.TextBox_Protect.BackColor = System.Drawing.SystemColors.Window
    End Sub

End Class
