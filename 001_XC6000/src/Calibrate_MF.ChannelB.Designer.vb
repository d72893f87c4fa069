Partial Class Calibrate_MF

    Inherits System.Windows.Forms.Form
    <DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        TextBox_Target_ADC_3.TextAlign = HorizontalAlignment.Right
        '
        'CheckBox_18
        '
        CheckBox_18.AutoSize = True
        CheckBox_18.BackColor = System.Drawing.Color.MediumBlue
        CheckBox_18.Location = New System.Drawing.Point(477, 230)
        CheckBox_18.Name = "CheckBox_18"
        CheckBox_18.Size = New System.Drawing.Size(15, 14)
        CheckBox_18.TabIndex = 1846
        CheckBox_18.UseVisualStyleBackColor = False
        '
        'Label_ADC_16
        '
        Label_ADC_16.BackColor = System.Drawing.Color.Lavender
        Label_ADC_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_ADC_16.ForeColor = System.Drawing.Color.MediumBlue
        Label_ADC_16.Location = New System.Drawing.Point(540, 174)
        Label_ADC_16.Name = "Label_ADC_16"
        Label_ADC_16.Size = New System.Drawing.Size(46, 23)
        Label_ADC_16.TabIndex = 1789
        Label_ADC_16.Text = "."
        Label_ADC_16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Target_ADC_6
        '
        TextBox_Target_ADC_6.BackColor = System.Drawing.Color.AntiqueWhite
        TextBox_Target_ADC_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Target_ADC_6.ForeColor = System.Drawing.Color.SaddleBrown
        TextBox_Target_ADC_6.Location = New System.Drawing.Point(144, 200)
        TextBox_Target_ADC_6.Name = "TextBox_Target_ADC_6"
        TextBox_Target_ADC_6.Size = New System.Drawing.Size(40, 21)
        TextBox_Target_ADC_6.TabIndex = 1641
        TextBox_Target_ADC_6.Text = "4715"
        TextBox_Target_ADC_6.TextAlign = HorizontalAlignment.Right
        '
        'Label_Time_13
        '
        Label_Time_13.BackColor = System.Drawing.Color.Transparent
        Label_Time_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Time_13.ForeColor = System.Drawing.Color.MediumBlue
        Label_Time_13.Location = New System.Drawing.Point(652, 96)
        Label_Time_13.Name = "Label_Time_13"
        Label_Time_13.Size = New System.Drawing.Size(46, 23)
        Label_Time_13.TabIndex = 1829
        Label_Time_13.Text = "."
        Label_Time_13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_ADC_17
        '
        Label_ADC_17.BackColor = System.Drawing.Color.Lavender
        Label_ADC_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_ADC_17.ForeColor = System.Drawing.Color.MediumBlue
        Label_ADC_17.Location = New System.Drawing.Point(540, 200)
        Label_ADC_17.Name = "Label_ADC_17"
        Label_ADC_17.Size = New System.Drawing.Size(46, 23)
        Label_ADC_17.TabIndex = 1790
        Label_ADC_17.Text = "."
        Label_ADC_17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Target_ADC_2
        '
        TextBox_Target_ADC_2.BackColor = System.Drawing.Color.AntiqueWhite
        TextBox_Target_ADC_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Target_ADC_2.ForeColor = System.Drawing.Color.SaddleBrown
        TextBox_Target_ADC_2.Location = New System.Drawing.Point(144, 96)
        TextBox_Target_ADC_2.Name = "TextBox_Target_ADC_2"
        TextBox_Target_ADC_2.Size = New System.Drawing.Size(40, 21)
        TextBox_Target_ADC_2.TabIndex = 1640
        TextBox_Target_ADC_2.Text = "2975"
        TextBox_Target_ADC_2.TextAlign = HorizontalAlignment.Right
        '
        'Label_Time_14
        '
        Label_Time_14.BackColor = System.Drawing.Color.Transparent
        Label_Time_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Time_14.ForeColor = System.Drawing.Color.MediumBlue
        Label_Time_14.Location = New System.Drawing.Point(652, 122)
        Label_Time_14.Name = "Label_Time_14"
        Label_Time_14.Size = New System.Drawing.Size(46, 23)
        Label_Time_14.TabIndex = 1830
        Label_Time_14.Text = "."
        Label_Time_14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CheckBox_2
        '
        CheckBox_2.AutoSize = True
        CheckBox_2.BackColor = System.Drawing.Color.Indigo
        CheckBox_2.Location = New System.Drawing.Point(195, 100)
        CheckBox_2.Name = "CheckBox_2"
        CheckBox_2.Size = New System.Drawing.Size(15, 14)
        CheckBox_2.TabIndex = 1827
        CheckBox_2.UseVisualStyleBackColor = False
        '
        'Label_Time_15
        '
        Label_Time_15.BackColor = System.Drawing.Color.Transparent
        Label_Time_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Time_15.ForeColor = System.Drawing.Color.MediumBlue
        Label_Time_15.Location = New System.Drawing.Point(652, 148)
        Label_Time_15.Name = "Label_Time_15"
        Label_Time_15.Size = New System.Drawing.Size(46, 23)
        Label_Time_15.TabIndex = 1831
        Label_Time_15.Text = "."
        Label_Time_15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CheckBox_3
        '
        CheckBox_3.AutoSize = True
        CheckBox_3.BackColor = System.Drawing.Color.Indigo
        CheckBox_3.Location = New System.Drawing.Point(195, 128)
        CheckBox_3.Name = "CheckBox_3"
        CheckBox_3.Size = New System.Drawing.Size(15, 14)
        CheckBox_3.TabIndex = 1828
        CheckBox_3.UseVisualStyleBackColor = False
        '
        'Label_ADC_18
        '
        Label_ADC_18.BackColor = System.Drawing.Color.Lavender
        Label_ADC_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_ADC_18.ForeColor = System.Drawing.Color.MediumBlue
        Label_ADC_18.Location = New System.Drawing.Point(540, 226)
        Label_ADC_18.Name = "Label_ADC_18"
        Label_ADC_18.Size = New System.Drawing.Size(46, 23)
        Label_ADC_18.TabIndex = 1792
        Label_ADC_18.Text = "."
        Label_ADC_18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Time_16
        '
        Label_Time_16.BackColor = System.Drawing.Color.Transparent
        Label_Time_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Time_16.ForeColor = System.Drawing.Color.MediumBlue
        Label_Time_16.Location = New System.Drawing.Point(652, 174)
        Label_Time_16.Name = "Label_Time_16"
        Label_Time_16.Size = New System.Drawing.Size(46, 23)
        Label_Time_16.TabIndex = 1832
        Label_Time_16.Text = "."
        Label_Time_16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CheckBox_11
        '
        CheckBox_11.AutoSize = True
        CheckBox_11.BackColor = System.Drawing.Color.Indigo
        CheckBox_11.Location = New System.Drawing.Point(195, 333)
        CheckBox_11.Name = "CheckBox_11"
        CheckBox_11.Size = New System.Drawing.Size(15, 14)
        CheckBox_11.TabIndex = 1836
        CheckBox_11.UseVisualStyleBackColor = False
        '
        'Label_ADC_19
        '
        Label_ADC_19.BackColor = System.Drawing.Color.Lavender
        Label_ADC_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_ADC_19.ForeColor = System.Drawing.Color.MediumBlue
        Label_ADC_19.Location = New System.Drawing.Point(540, 252)
        Label_ADC_19.Name = "Label_ADC_19"
        Label_ADC_19.Size = New System.Drawing.Size(46, 23)
        Label_ADC_19.TabIndex = 1793
        Label_ADC_19.Text = "."
        Label_ADC_19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Time_17
        '
        Label_Time_17.BackColor = System.Drawing.Color.Transparent
        Label_Time_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Time_17.ForeColor = System.Drawing.Color.MediumBlue
        Label_Time_17.Location = New System.Drawing.Point(652, 200)
        Label_Time_17.Name = "Label_Time_17"
        Label_Time_17.Size = New System.Drawing.Size(46, 23)
        Label_Time_17.TabIndex = 1833
        Label_Time_17.Text = "."
        Label_Time_17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CheckBox_4
        '
        CheckBox_4.AutoSize = True
        CheckBox_4.BackColor = System.Drawing.Color.Indigo
        CheckBox_4.Location = New System.Drawing.Point(195, 154)
        CheckBox_4.Name = "CheckBox_4"
        CheckBox_4.Size = New System.Drawing.Size(15, 14)
        CheckBox_4.TabIndex = 1829
        CheckBox_4.UseVisualStyleBackColor = False
        '
        'Label_Compl_22
        '
        Label_Compl_22.BackColor = System.Drawing.Color.Transparent
        Label_Compl_22.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Compl_22.ForeColor = System.Drawing.Color.MediumBlue
        Label_Compl_22.Location = New System.Drawing.Point(496, 330)
        Label_Compl_22.Name = "Label_Compl_22"
        Label_Compl_22.Size = New System.Drawing.Size(44, 23)
        Label_Compl_22.TabIndex = 1785
        Label_Compl_22.Text = "."
        Label_Compl_22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CheckBox_10
        '
        CheckBox_10.AutoSize = True
        CheckBox_10.BackColor = System.Drawing.Color.Indigo
        CheckBox_10.Location = New System.Drawing.Point(195, 309)
        CheckBox_10.Name = "CheckBox_10"
        CheckBox_10.Size = New System.Drawing.Size(15, 14)
        CheckBox_10.TabIndex = 1835
        CheckBox_10.UseVisualStyleBackColor = False
        '
        'Label_ADC_20
        '
        Label_ADC_20.BackColor = System.Drawing.Color.Lavender
        Label_ADC_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_ADC_20.ForeColor = System.Drawing.Color.MediumBlue
        Label_ADC_20.Location = New System.Drawing.Point(540, 278)
        Label_ADC_20.Name = "Label_ADC_20"
        Label_ADC_20.Size = New System.Drawing.Size(46, 23)
        Label_ADC_20.TabIndex = 1794
        Label_ADC_20.Text = "."
        Label_ADC_20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Time_18
        '
        Label_Time_18.BackColor = System.Drawing.Color.Transparent
        Label_Time_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Time_18.ForeColor = System.Drawing.Color.MediumBlue
        Label_Time_18.Location = New System.Drawing.Point(652, 226)
        Label_Time_18.Name = "Label_Time_18"
        Label_Time_18.Size = New System.Drawing.Size(46, 23)
        Label_Time_18.TabIndex = 1835
        Label_Time_18.Text = "."
        Label_Time_18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CheckBox_5
        '
        CheckBox_5.AutoSize = True
        CheckBox_5.BackColor = System.Drawing.Color.Indigo
        CheckBox_5.Location = New System.Drawing.Point(195, 179)
        CheckBox_5.Name = "CheckBox_5"
        CheckBox_5.Size = New System.Drawing.Size(15, 14)
        CheckBox_5.TabIndex = 1830
        CheckBox_5.UseVisualStyleBackColor = False
        '
        'Label_Compl_21
        '
        Label_Compl_21.BackColor = System.Drawing.Color.Transparent
        Label_Compl_21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Compl_21.ForeColor = System.Drawing.Color.MediumBlue
        Label_Compl_21.Location = New System.Drawing.Point(496, 304)
        Label_Compl_21.Name = "Label_Compl_21"
        Label_Compl_21.Size = New System.Drawing.Size(44, 23)
        Label_Compl_21.TabIndex = 1784
        Label_Compl_21.Text = "."
        Label_Compl_21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Time_19
        '
        Label_Time_19.BackColor = System.Drawing.Color.Transparent
        Label_Time_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Time_19.ForeColor = System.Drawing.Color.MediumBlue
        Label_Time_19.Location = New System.Drawing.Point(651, 252)
        Label_Time_19.Name = "Label_Time_19"
        Label_Time_19.Size = New System.Drawing.Size(46, 23)
        Label_Time_19.TabIndex = 1836
        Label_Time_19.Text = "."
        Label_Time_19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CheckBox_9
        '
        CheckBox_9.AutoSize = True
        CheckBox_9.BackColor = System.Drawing.Color.Indigo
        CheckBox_9.Location = New System.Drawing.Point(195, 283)
        CheckBox_9.Name = "CheckBox_9"
        CheckBox_9.Size = New System.Drawing.Size(15, 14)
        CheckBox_9.TabIndex = 1834
        CheckBox_9.UseVisualStyleBackColor = False
        '
        'Label_ADC_21
        '
        Label_ADC_21.BackColor = System.Drawing.Color.Lavender
        Label_ADC_21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_ADC_21.ForeColor = System.Drawing.Color.MediumBlue
        Label_ADC_21.Location = New System.Drawing.Point(540, 304)
        Label_ADC_21.Name = "Label_ADC_21"
        Label_ADC_21.Size = New System.Drawing.Size(46, 23)
        Label_ADC_21.TabIndex = 1795
        Label_ADC_21.Text = "."
        Label_ADC_21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Time_20
        '
        Label_Time_20.BackColor = System.Drawing.Color.Transparent
        Label_Time_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Time_20.ForeColor = System.Drawing.Color.MediumBlue
        Label_Time_20.Location = New System.Drawing.Point(652, 278)
        Label_Time_20.Name = "Label_Time_20"
        Label_Time_20.Size = New System.Drawing.Size(46, 23)
        Label_Time_20.TabIndex = 1837
        Label_Time_20.Text = "."
        Label_Time_20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CheckBox_6
        '
        CheckBox_6.AutoSize = True
        CheckBox_6.BackColor = System.Drawing.Color.Indigo
        CheckBox_6.Location = New System.Drawing.Point(195, 205)
        CheckBox_6.Name = "CheckBox_6"
        CheckBox_6.Size = New System.Drawing.Size(15, 14)
        CheckBox_6.TabIndex = 1831
        CheckBox_6.UseVisualStyleBackColor = False
        '
        'Label_Compl_20
        '
        Label_Compl_20.BackColor = System.Drawing.Color.Transparent
        Label_Compl_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Compl_20.ForeColor = System.Drawing.Color.MediumBlue
        Label_Compl_20.Location = New System.Drawing.Point(496, 278)
        Label_Compl_20.Name = "Label_Compl_20"
        Label_Compl_20.Size = New System.Drawing.Size(44, 23)
        Label_Compl_20.TabIndex = 1783
        Label_Compl_20.Text = "."
        Label_Compl_20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Time_22
        '
        Label_Time_22.BackColor = System.Drawing.Color.Transparent
        Label_Time_22.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Time_22.ForeColor = System.Drawing.Color.MediumBlue
        Label_Time_22.Location = New System.Drawing.Point(652, 330)
        Label_Time_22.Name = "Label_Time_22"
        Label_Time_22.Size = New System.Drawing.Size(46, 23)
        Label_Time_22.TabIndex = 1839
        Label_Time_22.Text = "."
        Label_Time_22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CheckBox_8
        '
        CheckBox_8.AutoSize = True
        CheckBox_8.BackColor = System.Drawing.Color.Indigo
        CheckBox_8.Location = New System.Drawing.Point(195, 257)
        CheckBox_8.Name = "CheckBox_8"
        CheckBox_8.Size = New System.Drawing.Size(15, 14)
        CheckBox_8.TabIndex = 1833
        CheckBox_8.UseVisualStyleBackColor = False
        '
        'Label_ADC_22
        '
        Label_ADC_22.BackColor = System.Drawing.Color.Lavender
        Label_ADC_22.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_ADC_22.ForeColor = System.Drawing.Color.MediumBlue
        Label_ADC_22.Location = New System.Drawing.Point(540, 330)
        Label_ADC_22.Name = "Label_ADC_22"
        Label_ADC_22.Size = New System.Drawing.Size(46, 23)
        Label_ADC_22.TabIndex = 1796
        Label_ADC_22.Text = "."
        Label_ADC_22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Time_21
        '
        Label_Time_21.BackColor = System.Drawing.Color.Transparent
        Label_Time_21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Time_21.ForeColor = System.Drawing.Color.MediumBlue
        Label_Time_21.Location = New System.Drawing.Point(652, 304)
        Label_Time_21.Name = "Label_Time_21"
        Label_Time_21.Size = New System.Drawing.Size(46, 23)
        Label_Time_21.TabIndex = 1838
        Label_Time_21.Text = "."
        Label_Time_21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CheckBox_7
        '
        CheckBox_7.AutoSize = True
        CheckBox_7.BackColor = System.Drawing.Color.Indigo
        CheckBox_7.Location = New System.Drawing.Point(195, 231)
        CheckBox_7.Name = "CheckBox_7"
        CheckBox_7.Size = New System.Drawing.Size(15, 14)
        CheckBox_7.TabIndex = 1832
        CheckBox_7.UseVisualStyleBackColor = False
        '
        'Label_Compl_19
        '
        Label_Compl_19.BackColor = System.Drawing.Color.Transparent
        Label_Compl_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Compl_19.ForeColor = System.Drawing.Color.MediumBlue
        Label_Compl_19.Location = New System.Drawing.Point(495, 252)
        Label_Compl_19.Name = "Label_Compl_19"
        Label_Compl_19.Size = New System.Drawing.Size(44, 23)
        Label_Compl_19.TabIndex = 1782
        Label_Compl_19.Text = "."
        Label_Compl_19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Compl_18
        '
        Label_Compl_18.BackColor = System.Drawing.Color.Transparent
        Label_Compl_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Compl_18.ForeColor = System.Drawing.Color.MediumBlue
        Label_Compl_18.Location = New System.Drawing.Point(496, 226)
        Label_Compl_18.Name = "Label_Compl_18"
        Label_Compl_18.Size = New System.Drawing.Size(44, 23)
        Label_Compl_18.TabIndex = 1781
        Label_Compl_18.Text = "."
        Label_Compl_18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Compl_17
        '
        Label_Compl_17.BackColor = System.Drawing.Color.Transparent
        Label_Compl_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Compl_17.ForeColor = System.Drawing.Color.MediumBlue
        Label_Compl_17.Location = New System.Drawing.Point(496, 200)
        Label_Compl_17.Name = "Label_Compl_17"
        Label_Compl_17.Size = New System.Drawing.Size(44, 23)
        Label_Compl_17.TabIndex = 1779
        Label_Compl_17.Text = "."
        Label_Compl_17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Compl_16
        '
        Label_Compl_16.BackColor = System.Drawing.Color.Transparent
        Label_Compl_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Compl_16.ForeColor = System.Drawing.Color.MediumBlue
        Label_Compl_16.Location = New System.Drawing.Point(496, 174)
        Label_Compl_16.Name = "Label_Compl_16"
        Label_Compl_16.Size = New System.Drawing.Size(44, 23)
        Label_Compl_16.TabIndex = 1778
        Label_Compl_16.Text = "."
        Label_Compl_16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Compl_15
        '
        Label_Compl_15.BackColor = System.Drawing.Color.Transparent
        Label_Compl_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Compl_15.ForeColor = System.Drawing.Color.MediumBlue
        Label_Compl_15.Location = New System.Drawing.Point(496, 148)
        Label_Compl_15.Name = "Label_Compl_15"
        Label_Compl_15.Size = New System.Drawing.Size(44, 23)
        Label_Compl_15.TabIndex = 1777
        Label_Compl_15.Text = "."
        Label_Compl_15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Compl_14
        '
        Label_Compl_14.BackColor = System.Drawing.Color.Transparent
        Label_Compl_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Compl_14.ForeColor = System.Drawing.Color.MediumBlue
        Label_Compl_14.Location = New System.Drawing.Point(496, 122)
        Label_Compl_14.Name = "Label_Compl_14"
        Label_Compl_14.Size = New System.Drawing.Size(44, 23)
        Label_Compl_14.TabIndex = 1776
        Label_Compl_14.Text = "."
        Label_Compl_14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Compl_13
        '
        Label_Compl_13.BackColor = System.Drawing.Color.Transparent
        Label_Compl_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Compl_13.ForeColor = System.Drawing.Color.MediumBlue
        Label_Compl_13.Location = New System.Drawing.Point(496, 96)
        Label_Compl_13.Name = "Label_Compl_13"
        Label_Compl_13.Size = New System.Drawing.Size(44, 23)
        Label_Compl_13.TabIndex = 1775
        Label_Compl_13.Text = "."
        Label_Compl_13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Vol_13
        '
        Label_Vol_13.BackColor = System.Drawing.Color.Transparent
        Label_Vol_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Vol_13.ForeColor = System.Drawing.Color.MediumBlue
        Label_Vol_13.Location = New System.Drawing.Point(589, 96)
        Label_Vol_13.Name = "Label_Vol_13"
        Label_Vol_13.Size = New System.Drawing.Size(60, 23)
        Label_Vol_13.TabIndex = 1797
        Label_Vol_13.Text = "."
        Label_Vol_13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Vol_14
        '
        Label_Vol_14.BackColor = System.Drawing.Color.Transparent
        Label_Vol_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Vol_14.ForeColor = System.Drawing.Color.MediumBlue
        Label_Vol_14.Location = New System.Drawing.Point(589, 122)
        Label_Vol_14.Name = "Label_Vol_14"
        Label_Vol_14.Size = New System.Drawing.Size(60, 23)
        Label_Vol_14.TabIndex = 1798
        Label_Vol_14.Text = "."
        Label_Vol_14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Vol_15
        '
        Label_Vol_15.BackColor = System.Drawing.Color.Transparent
        Label_Vol_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Vol_15.ForeColor = System.Drawing.Color.MediumBlue
        Label_Vol_15.Location = New System.Drawing.Point(589, 148)
        Label_Vol_15.Name = "Label_Vol_15"
        Label_Vol_15.Size = New System.Drawing.Size(60, 23)
        Label_Vol_15.TabIndex = 1799
        Label_Vol_15.Text = "."
        Label_Vol_15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_FR_22
        '
        Label_FR_22.BackColor = System.Drawing.Color.Lavender
        Label_FR_22.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_FR_22.ForeColor = System.Drawing.Color.MediumBlue
        Label_FR_22.Location = New System.Drawing.Point(701, 330)
        Label_FR_22.Name = "Label_FR_22"
        Label_FR_22.Size = New System.Drawing.Size(46, 23)
        Label_FR_22.TabIndex = 1818
        Label_FR_22.Text = "."
        Label_FR_22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Vol_16
        '
        Label_Vol_16.BackColor = System.Drawing.Color.Transparent
        Label_Vol_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Vol_16.ForeColor = System.Drawing.Color.MediumBlue
        Label_Vol_16.Location = New System.Drawing.Point(589, 174)
        Label_Vol_16.Name = "Label_Vol_16"
        Label_Vol_16.Size = New System.Drawing.Size(60, 23)
        Label_Vol_16.TabIndex = 1800
        Label_Vol_16.Text = "."
        Label_Vol_16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_FR_21
        '
        Label_FR_21.BackColor = System.Drawing.Color.Lavender
        Label_FR_21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_FR_21.ForeColor = System.Drawing.Color.MediumBlue
        Label_FR_21.Location = New System.Drawing.Point(701, 304)
        Label_FR_21.Name = "Label_FR_21"
        Label_FR_21.Size = New System.Drawing.Size(46, 23)
        Label_FR_21.TabIndex = 1817
        Label_FR_21.Text = "."
        Label_FR_21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Vol_17
        '
        Label_Vol_17.BackColor = System.Drawing.Color.Transparent
        Label_Vol_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Vol_17.ForeColor = System.Drawing.Color.MediumBlue
        Label_Vol_17.Location = New System.Drawing.Point(589, 200)
        Label_Vol_17.Name = "Label_Vol_17"
        Label_Vol_17.Size = New System.Drawing.Size(60, 23)
        Label_Vol_17.TabIndex = 1801
        Label_Vol_17.Text = "."
        Label_Vol_17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_FR_20
        '
        Label_FR_20.BackColor = System.Drawing.Color.Lavender
        Label_FR_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_FR_20.ForeColor = System.Drawing.Color.MediumBlue
        Label_FR_20.Location = New System.Drawing.Point(701, 278)
        Label_FR_20.Name = "Label_FR_20"
        Label_FR_20.Size = New System.Drawing.Size(46, 23)
        Label_FR_20.TabIndex = 1816
        Label_FR_20.Text = "."
        Label_FR_20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_FR_19
        '
        Label_FR_19.BackColor = System.Drawing.Color.Lavender
        Label_FR_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_FR_19.ForeColor = System.Drawing.Color.MediumBlue
        Label_FR_19.Location = New System.Drawing.Point(701, 252)
        Label_FR_19.Name = "Label_FR_19"
        Label_FR_19.Size = New System.Drawing.Size(46, 23)
        Label_FR_19.TabIndex = 1815
        Label_FR_19.Text = "."
        Label_FR_19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Vol_18
        '
        Label_Vol_18.BackColor = System.Drawing.Color.Transparent
        Label_Vol_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Vol_18.ForeColor = System.Drawing.Color.MediumBlue
        Label_Vol_18.Location = New System.Drawing.Point(589, 226)
        Label_Vol_18.Name = "Label_Vol_18"
        Label_Vol_18.Size = New System.Drawing.Size(60, 23)
        Label_Vol_18.TabIndex = 1803
        Label_Vol_18.Text = "."
        Label_Vol_18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_FR_18
        '
        Label_FR_18.BackColor = System.Drawing.Color.Lavender
        Label_FR_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_FR_18.ForeColor = System.Drawing.Color.MediumBlue
        Label_FR_18.Location = New System.Drawing.Point(701, 226)
        Label_FR_18.Name = "Label_FR_18"
        Label_FR_18.Size = New System.Drawing.Size(46, 23)
        Label_FR_18.TabIndex = 1814
        Label_FR_18.Text = "."
        Label_FR_18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Vol_19
        '
        Label_Vol_19.BackColor = System.Drawing.Color.Transparent
        Label_Vol_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Vol_19.ForeColor = System.Drawing.Color.MediumBlue
        Label_Vol_19.Location = New System.Drawing.Point(589, 252)
        Label_Vol_19.Name = "Label_Vol_19"
        Label_Vol_19.Size = New System.Drawing.Size(60, 23)
        Label_Vol_19.TabIndex = 1804
        Label_Vol_19.Text = "."
        Label_Vol_19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Vol_20
        '
        Label_Vol_20.BackColor = System.Drawing.Color.Transparent
        Label_Vol_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Vol_20.ForeColor = System.Drawing.Color.MediumBlue
        Label_Vol_20.Location = New System.Drawing.Point(589, 278)
        Label_Vol_20.Name = "Label_Vol_20"
        Label_Vol_20.Size = New System.Drawing.Size(60, 23)
        Label_Vol_20.TabIndex = 1805
        Label_Vol_20.Text = "."
        Label_Vol_20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_FR_17
        '
        Label_FR_17.BackColor = System.Drawing.Color.Lavender
        Label_FR_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_FR_17.ForeColor = System.Drawing.Color.MediumBlue
        Label_FR_17.Location = New System.Drawing.Point(701, 200)
        Label_FR_17.Name = "Label_FR_17"
        Label_FR_17.Size = New System.Drawing.Size(46, 23)
        Label_FR_17.TabIndex = 1812
        Label_FR_17.Text = "."
        Label_FR_17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Vol_21
        '
        Label_Vol_21.BackColor = System.Drawing.Color.Transparent
        Label_Vol_21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Vol_21.ForeColor = System.Drawing.Color.MediumBlue
        Label_Vol_21.Location = New System.Drawing.Point(589, 304)
        Label_Vol_21.Name = "Label_Vol_21"
        Label_Vol_21.Size = New System.Drawing.Size(60, 23)
        Label_Vol_21.TabIndex = 1806
        Label_Vol_21.Text = "."
        Label_Vol_21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_FR_16
        '
        Label_FR_16.BackColor = System.Drawing.Color.Lavender
        Label_FR_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_FR_16.ForeColor = System.Drawing.Color.MediumBlue
        Label_FR_16.Location = New System.Drawing.Point(701, 174)
        Label_FR_16.Name = "Label_FR_16"
        Label_FR_16.Size = New System.Drawing.Size(46, 23)
        Label_FR_16.TabIndex = 1811
        Label_FR_16.Text = "."
        Label_FR_16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Vol_22
        '
        Label_Vol_22.BackColor = System.Drawing.Color.Transparent
        Label_Vol_22.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Vol_22.ForeColor = System.Drawing.Color.MediumBlue
        Label_Vol_22.Location = New System.Drawing.Point(589, 330)
        Label_Vol_22.Name = "Label_Vol_22"
        Label_Vol_22.Size = New System.Drawing.Size(60, 23)
        Label_Vol_22.TabIndex = 1807
        Label_Vol_22.Text = "."
        Label_Vol_22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_FR_15
        '
        Label_FR_15.BackColor = System.Drawing.Color.Lavender
        Label_FR_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_FR_15.ForeColor = System.Drawing.Color.MediumBlue
        Label_FR_15.Location = New System.Drawing.Point(701, 148)
        Label_FR_15.Name = "Label_FR_15"
        Label_FR_15.Size = New System.Drawing.Size(46, 23)
        Label_FR_15.TabIndex = 1810
        Label_FR_15.Text = "."
        Label_FR_15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_FR_13
        '
        Label_FR_13.BackColor = System.Drawing.Color.Lavender
        Label_FR_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_FR_13.ForeColor = System.Drawing.Color.MediumBlue
        Label_FR_13.Location = New System.Drawing.Point(701, 96)
        Label_FR_13.Name = "Label_FR_13"
        Label_FR_13.Size = New System.Drawing.Size(46, 23)
        Label_FR_13.TabIndex = 1808
        Label_FR_13.Text = "."
        Label_FR_13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_FR_14
        '
        Label_FR_14.BackColor = System.Drawing.Color.Lavender
        Label_FR_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_FR_14.ForeColor = System.Drawing.Color.MediumBlue
        Label_FR_14.Location = New System.Drawing.Point(701, 122)
        Label_FR_14.Name = "Label_FR_14"
        Label_FR_14.Size = New System.Drawing.Size(46, 23)
        Label_FR_14.TabIndex = 1809
        Label_FR_14.Text = "."
        Label_FR_14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_ADC_1
        '
        Label_ADC_1.BackColor = System.Drawing.Color.LavenderBlush
        Label_ADC_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_ADC_1.ForeColor = System.Drawing.Color.Indigo
        Label_ADC_1.Location = New System.Drawing.Point(259, 70)
        Label_ADC_1.Name = "Label_ADC_1"
        Label_ADC_1.Size = New System.Drawing.Size(46, 23)
        Label_ADC_1.TabIndex = 1791
        Label_ADC_1.Text = "."
        Label_ADC_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label117
        '
        Label117.AutoSize = True
        Label117.BackColor = System.Drawing.Color.Transparent
        Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label117.ForeColor = System.Drawing.Color.Indigo
        Label117.Location = New System.Drawing.Point(371, 48)
        Label117.Name = "Label117"
        Label117.Size = New System.Drawing.Size(44, 17)
        Label117.TabIndex = 1850
        Label117.Text = "(sec.)"
        Label117.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label119
        '
        Label119.AutoSize = True
        Label119.BackColor = System.Drawing.Color.Transparent
        Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label119.ForeColor = System.Drawing.Color.Indigo
        Label119.Location = New System.Drawing.Point(374, 32)
        Label119.Name = "Label119"
        Label119.Size = New System.Drawing.Size(39, 17)
        Label119.TabIndex = 1849
        Label119.Text = "Dur."
        Label119.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label120
        '
        Label120.AutoSize = True
        Label120.BackColor = System.Drawing.Color.Transparent
        Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label120.ForeColor = System.Drawing.Color.MediumBlue
        Label120.Location = New System.Drawing.Point(652, 48)
        Label120.Name = "Label120"
        Label120.Size = New System.Drawing.Size(44, 17)
        Label120.TabIndex = 1853
        Label120.Text = "(sec.)"
        Label120.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label121
        '
        Label121.AutoSize = True
        Label121.BackColor = System.Drawing.Color.Transparent
        Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label121.ForeColor = System.Drawing.Color.MediumBlue
        Label121.Location = New System.Drawing.Point(655, 32)
        Label121.Name = "Label121"
        Label121.Size = New System.Drawing.Size(39, 17)
        Label121.TabIndex = 1852
        Label121.Text = "Dur."
        Label121.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label64
        '
        Label64.BackColor = System.Drawing.Color.Transparent
        Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label64.ForeColor = System.Drawing.Color.SaddleBrown
        Label64.Location = New System.Drawing.Point(140, 18)
        Label64.Name = "Label64"
        Label64.Size = New System.Drawing.Size(50, 16)
        Label64.TabIndex = 1653
        Label64.Text = "Target"
        Label64.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label118
        '
        Label118.AutoSize = True
        Label118.BackColor = System.Drawing.Color.Transparent
        Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label118.ForeColor = System.Drawing.Color.Indigo
        Label118.Location = New System.Drawing.Point(193, 47)
        Label118.Name = "Label118"
        Label118.Size = New System.Drawing.Size(18, 17)
        Label118.TabIndex = 1848
        Label118.Text = "E"
        Label118.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label116
        '
        Label116.AutoSize = True
        Label116.BackColor = System.Drawing.Color.Transparent
        Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label116.ForeColor = System.Drawing.Color.MediumBlue
        Label116.Location = New System.Drawing.Point(477, 46)
        Label116.Name = "Label116"
        Label116.Size = New System.Drawing.Size(18, 17)
        Label116.TabIndex = 1851
        Label116.Text = "E"
        Label116.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label38
        '
        Label38.BackColor = System.Drawing.Color.Transparent
        Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label38.ForeColor = System.Drawing.Color.SaddleBrown
        Label38.Location = New System.Drawing.Point(140, 35)
        Label38.Name = "Label38"
        Label38.Size = New System.Drawing.Size(43, 16)
        Label38.TabIndex = 1651
        Label38.Text = "ADC"
        Label38.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CheckBox_12
        '
        CheckBox_12.AutoSize = True
        CheckBox_12.BackColor = System.Drawing.Color.MediumBlue
        CheckBox_12.Checked = True
        CheckBox_12.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBox_12.Enabled = False
        CheckBox_12.Location = New System.Drawing.Point(477, 74)
        CheckBox_12.Name = "CheckBox_12"
        CheckBox_12.Size = New System.Drawing.Size(15, 14)
        CheckBox_12.TabIndex = 1840
        CheckBox_12.UseVisualStyleBackColor = False
        '
        'Label63
        '
        Label63.BackColor = System.Drawing.Color.Transparent
        Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label63.ForeColor = System.Drawing.Color.SaddleBrown
        Label63.Location = New System.Drawing.Point(137, 50)
        Label63.Name = "Label63"
        Label63.Size = New System.Drawing.Size(46, 16)
        Label63.TabIndex = 1652
        Label63.Text = "Value"
        Label63.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Time_1
        '
        Label_Time_1.BackColor = System.Drawing.Color.Transparent
        Label_Time_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Time_1.ForeColor = System.Drawing.Color.Indigo
        Label_Time_1.Location = New System.Drawing.Point(371, 70)
        Label_Time_1.Name = "Label_Time_1"
        Label_Time_1.Size = New System.Drawing.Size(46, 23)
        Label_Time_1.TabIndex = 1842
        Label_Time_1.Text = "."
        Label_Time_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label110
        '
        Label110.BackColor = System.Drawing.Color.MediumBlue
        Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label110.ForeColor = System.Drawing.Color.White
        Label110.Location = New System.Drawing.Point(477, 1)
        Label110.Name = "Label110"
        Label110.Size = New System.Drawing.Size(268, 16)
        Label110.TabIndex = 1828
        Label110.Text = "CH B"
        Label110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox_Target_ADC_1
        '
        TextBox_Target_ADC_1.BackColor = System.Drawing.Color.AntiqueWhite
        TextBox_Target_ADC_1.Enabled = False
        TextBox_Target_ADC_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Target_ADC_1.ForeColor = System.Drawing.Color.SaddleBrown
        TextBox_Target_ADC_1.Location = New System.Drawing.Point(144, 70)
        TextBox_Target_ADC_1.Name = "TextBox_Target_ADC_1"
        TextBox_Target_ADC_1.Size = New System.Drawing.Size(40, 21)
        TextBox_Target_ADC_1.TabIndex = 1644
        TextBox_Target_ADC_1.Text = "."
        TextBox_Target_ADC_1.TextAlign = HorizontalAlignment.Right
        '
        'CheckBox_1
        '
        CheckBox_1.AutoSize = True
        CheckBox_1.BackColor = System.Drawing.Color.Indigo
        CheckBox_1.Checked = True
        CheckBox_1.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBox_1.Enabled = False
        CheckBox_1.Location = New System.Drawing.Point(195, 75)
        CheckBox_1.Name = "CheckBox_1"
        CheckBox_1.Size = New System.Drawing.Size(15, 14)
        CheckBox_1.TabIndex = 1826
        CheckBox_1.UseVisualStyleBackColor = False
        '
        'Label_ADC_12
        '
        Label_ADC_12.BackColor = System.Drawing.Color.Lavender
        Label_ADC_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_ADC_12.ForeColor = System.Drawing.Color.MediumBlue
        Label_ADC_12.Location = New System.Drawing.Point(540, 70)
        Label_ADC_12.Name = "Label_ADC_12"
        Label_ADC_12.Size = New System.Drawing.Size(46, 23)
        Label_ADC_12.TabIndex = 1791
        Label_ADC_12.Text = "."
        Label_ADC_12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Est_Total
        '
        Label_Est_Total.BackColor = System.Drawing.Color.Transparent
        Label_Est_Total.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Est_Total.ForeColor = System.Drawing.Color.Green
        Label_Est_Total.Location = New System.Drawing.Point(119, 375)
        Label_Est_Total.Name = "Label_Est_Total"
        Label_Est_Total.Size = New System.Drawing.Size(51, 18)
        Label_Est_Total.TabIndex = 1597
        Label_Est_Total.Text = "123.4"
        Label_Est_Total.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label_Est_Total.Visible = False
        '
        'Label_Time_12
        '
        Label_Time_12.BackColor = System.Drawing.Color.Transparent
        Label_Time_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Time_12.ForeColor = System.Drawing.Color.MediumBlue
        Label_Time_12.Location = New System.Drawing.Point(652, 70)
        Label_Time_12.Name = "Label_Time_12"
        Label_Time_12.Size = New System.Drawing.Size(46, 23)
        Label_Time_12.TabIndex = 1834
        Label_Time_12.Text = "."
        Label_Time_12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label109
        '
        Label109.BackColor = System.Drawing.Color.Indigo
        Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label109.ForeColor = System.Drawing.Color.White
        Label109.Location = New System.Drawing.Point(197, 1)
        Label109.Name = "Label109"
        Label109.Size = New System.Drawing.Size(268, 16)
        Label109.TabIndex = 1825
        Label109.Text = "CH A"
        Label109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label100
        '
        Label100.BackColor = System.Drawing.Color.Transparent
        Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label100.ForeColor = System.Drawing.Color.MediumBlue
        Label100.Location = New System.Drawing.Point(595, 32)
        Label100.Name = "Label100"
        Label100.Size = New System.Drawing.Size(56, 16)
        Label100.TabIndex = 1827
        Label100.Text = "[Std.]"
        Label100.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Label3.BackColor = System.Drawing.Color.Transparent
    End Sub
End Class
