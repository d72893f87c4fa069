Partial Class Calibrate_MF
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor. 
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.Panel_Flow.Controls.Add(Me.Label109)
        Me.Panel_Flow.Controls.Add(Me.Label100)
        Me.Panel_Flow.Controls.Add(Me.Label3)
        Me.Panel_Flow.Controls.Add(Me.Label_Compl_12)
        Me.Panel_Flow.Controls.Add(Me.Label101)
        Me.Panel_Flow.Controls.Add(Me.Label1)
        Me.Panel_Flow.Controls.Add(Me.Label102)
        Me.Panel_Flow.Controls.Add(Me.Label76)
        Me.Panel_Flow.Controls.Add(Me.Label103)
        Me.Panel_Flow.Controls.Add(Me.Label77)
        Me.Panel_Flow.Controls.Add(Me.Label104)
        Me.Panel_Flow.Controls.Add(Me.Label105)
        Me.Panel_Flow.Controls.Add(Me.Label_Target_1)
        Me.Panel_Flow.Controls.Add(Me.Label106)
        Me.Panel_Flow.Controls.Add(Me.Label107)
        Me.Panel_Flow.Controls.Add(Me.Label108)
        Me.Panel_Flow.Controls.Add(Me.Label21)
        Me.Panel_Flow.Controls.Add(Me.Label_FR_1)
        Me.Panel_Flow.Controls.Add(Me.Label14)
        Me.Panel_Flow.Controls.Add(Me.Label_Vol_12)
        Me.Panel_Flow.Controls.Add(Me.Label22)
        Me.Panel_Flow.Controls.Add(Me.Label_FR_12)
        Me.Panel_Flow.Controls.Add(Me.Label11)
        Me.Panel_Flow.Controls.Add(Me.Label12)
        Me.Panel_Flow.Controls.Add(Me.Label23)
        Me.Panel_Flow.Controls.Add(Me.TextBox_Test_Vol_1)
        Me.Panel_Flow.Controls.Add(Me.Label_Vol_1)
        Me.Panel_Flow.Controls.Add(Me.TextBox_Allowed_Range_1)
        Me.Panel_Flow.Controls.Add(Me.Label62)
        Me.Panel_Flow.Controls.Add(Me.Label43)
        Me.Panel_Flow.Controls.Add(Me.Label42)
        Me.Panel_Flow.Controls.Add(Me.Panel_HL)
        Me.Panel_Flow.Controls.Add(Me.Label61)
        Me.Panel_Flow.Controls.Add(Me.Label60)
        Me.Panel_Flow.Controls.Add(Me.Label_Compl_1)
        Me.Panel_Flow.Location = New System.Drawing.Point(1, 64)
        Me.Panel_Flow.Name = "Panel_Flow"
        Me.Panel_Flow.Size = New System.Drawing.Size(759, 380)
        Me.Panel_Flow.TabIndex = 1562
        '
        'Button_5per_Stack_Gas
        '
        Me.Button_5per_Stack_Gas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_5per_Stack_Gas.ForeColor = System.Drawing.Color.Black
        Me.Button_5per_Stack_Gas.Location = New System.Drawing.Point(2, 355)
        Me.Button_5per_Stack_Gas.Name = "Button_5per_Stack_Gas"
        Me.Button_5per_Stack_Gas.Size = New System.Drawing.Size(273, 22)
        Me.Button_5per_Stack_Gas.TabIndex = 1869
        Me.Button_5per_Stack_Gas.Text = "Toggle +5% Stack Gas Compositions Adjustment"
        Me.Button_5per_Stack_Gas.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Red
        Me.Label20.Location = New System.Drawing.Point(696, 49)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(58, 17)
        Me.Label20.TabIndex = 1868
        Me.Label20.Text = "(cc/Min)"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Red
        Me.Label19.Location = New System.Drawing.Point(415, 48)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(58, 17)
        Me.Label19.TabIndex = 1867
        Me.Label19.Text = "(cc/Min)"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_ADC_2
        '
        Me.Label_ADC_2.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_ADC_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ADC_2.ForeColor = System.Drawing.Color.Indigo
        Me.Label_ADC_2.Location = New System.Drawing.Point(259, 96)
        Me.Label_ADC_2.Name = "Label_ADC_2"
        Me.Label_ADC_2.Size = New System.Drawing.Size(46, 23)
        Me.Label_ADC_2.TabIndex = 1786
        Me.Label_ADC_2.Text = "."
        Me.Label_ADC_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_ADC_3
        '
        Me.Label_ADC_3.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_ADC_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ADC_3.ForeColor = System.Drawing.Color.Indigo
        Me.Label_ADC_3.Location = New System.Drawing.Point(259, 122)
        Me.Label_ADC_3.Name = "Label_ADC_3"
        Me.Label_ADC_3.Size = New System.Drawing.Size(46, 23)
        Me.Label_ADC_3.TabIndex = 1787
        Me.Label_ADC_3.Text = "."
        Me.Label_ADC_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_ADC_4
        '
        Me.Label_ADC_4.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_ADC_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ADC_4.ForeColor = System.Drawing.Color.Indigo
        Me.Label_ADC_4.Location = New System.Drawing.Point(259, 148)
        Me.Label_ADC_4.Name = "Label_ADC_4"
        Me.Label_ADC_4.Size = New System.Drawing.Size(46, 23)
        Me.Label_ADC_4.TabIndex = 1788
        Me.Label_ADC_4.Text = "."
        Me.Label_ADC_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_ADC_5
        '
        Me.Label_ADC_5.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_ADC_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ADC_5.ForeColor = System.Drawing.Color.Indigo
        Me.Label_ADC_5.Location = New System.Drawing.Point(259, 174)
        Me.Label_ADC_5.Name = "Label_ADC_5"
        Me.Label_ADC_5.Size = New System.Drawing.Size(46, 23)
        Me.Label_ADC_5.TabIndex = 1789
        Me.Label_ADC_5.Text = "."
        Me.Label_ADC_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_ADC_11
        '
        Me.Label_ADC_11.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_ADC_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ADC_11.ForeColor = System.Drawing.Color.Indigo
        Me.Label_ADC_11.Location = New System.Drawing.Point(259, 330)
        Me.Label_ADC_11.Name = "Label_ADC_11"
        Me.Label_ADC_11.Size = New System.Drawing.Size(46, 23)
        Me.Label_ADC_11.TabIndex = 1796
        Me.Label_ADC_11.Text = "."
        Me.Label_ADC_11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_ADC_6
        '
        Me.Label_ADC_6.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_ADC_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ADC_6.ForeColor = System.Drawing.Color.Indigo
        Me.Label_ADC_6.Location = New System.Drawing.Point(259, 200)
        Me.Label_ADC_6.Name = "Label_ADC_6"
        Me.Label_ADC_6.Size = New System.Drawing.Size(46, 23)
        Me.Label_ADC_6.TabIndex = 1790
        Me.Label_ADC_6.Text = "."
        Me.Label_ADC_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_ADC_10
        '
        Me.Label_ADC_10.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_ADC_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ADC_10.ForeColor = System.Drawing.Color.Indigo
        Me.Label_ADC_10.Location = New System.Drawing.Point(259, 304)
        Me.Label_ADC_10.Name = "Label_ADC_10"
        Me.Label_ADC_10.Size = New System.Drawing.Size(46, 23)
        Me.Label_ADC_10.TabIndex = 1795
        Me.Label_ADC_10.Text = "."
        Me.Label_ADC_10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_ADC_7
        '
        Me.Label_ADC_7.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_ADC_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ADC_7.ForeColor = System.Drawing.Color.Indigo
        Me.Label_ADC_7.Location = New System.Drawing.Point(259, 226)
        Me.Label_ADC_7.Name = "Label_ADC_7"
        Me.Label_ADC_7.Size = New System.Drawing.Size(46, 23)
        Me.Label_ADC_7.TabIndex = 1792
        Me.Label_ADC_7.Text = "."
        Me.Label_ADC_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_ADC_8
        '
        Me.Label_ADC_8.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_ADC_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ADC_8.ForeColor = System.Drawing.Color.Indigo
        Me.Label_ADC_8.Location = New System.Drawing.Point(259, 252)
        Me.Label_ADC_8.Name = "Label_ADC_8"
        Me.Label_ADC_8.Size = New System.Drawing.Size(46, 23)
        Me.Label_ADC_8.TabIndex = 1793
        Me.Label_ADC_8.Text = "."
        Me.Label_ADC_8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_ADC_9
        '
        Me.Label_ADC_9.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_ADC_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ADC_9.ForeColor = System.Drawing.Color.Indigo
        Me.Label_ADC_9.Location = New System.Drawing.Point(259, 278)
        Me.Label_ADC_9.Name = "Label_ADC_9"
        Me.Label_ADC_9.Size = New System.Drawing.Size(46, 23)
        Me.Label_ADC_9.TabIndex = 1794
        Me.Label_ADC_9.Text = "."
        Me.Label_ADC_9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Time_2
        '
        Me.Label_Time_2.BackColor = System.Drawing.Color.Transparent
        Me.Label_Time_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Time_2.ForeColor = System.Drawing.Color.Indigo
        Me.Label_Time_2.Location = New System.Drawing.Point(371, 96)
        Me.Label_Time_2.Name = "Label_Time_2"
        Me.Label_Time_2.Size = New System.Drawing.Size(46, 23)
        Me.Label_Time_2.TabIndex = 1837
        Me.Label_Time_2.Text = "."
        Me.Label_Time_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Time_3
        '
        Me.Label_Time_3.BackColor = System.Drawing.Color.Transparent
        Me.Label_Time_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Time_3.ForeColor = System.Drawing.Color.Indigo
        Me.Label_Time_3.Location = New System.Drawing.Point(371, 122)
        Me.Label_Time_3.Name = "Label_Time_3"
        Me.Label_Time_3.Size = New System.Drawing.Size(46, 23)
        Me.Label_Time_3.TabIndex = 1838
        Me.Label_Time_3.Text = "."
        Me.Label_Time_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Time_4
        '
        Me.Label_Time_4.BackColor = System.Drawing.Color.Transparent
        Me.Label_Time_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Time_4.ForeColor = System.Drawing.Color.Indigo
        Me.Label_Time_4.Location = New System.Drawing.Point(371, 148)
        Me.Label_Time_4.Name = "Label_Time_4"
        Me.Label_Time_4.Size = New System.Drawing.Size(46, 23)
        Me.Label_Time_4.TabIndex = 1839
        Me.Label_Time_4.Text = "."
        Me.Label_Time_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Time_5
        '
        Me.Label_Time_5.BackColor = System.Drawing.Color.Transparent
        Me.Label_Time_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Time_5.ForeColor = System.Drawing.Color.Indigo
        Me.Label_Time_5.Location = New System.Drawing.Point(371, 174)
        Me.Label_Time_5.Name = "Label_Time_5"
        Me.Label_Time_5.Size = New System.Drawing.Size(46, 23)
        Me.Label_Time_5.TabIndex = 1840
        Me.Label_Time_5.Text = "."
        Me.Label_Time_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Time_6
        '
        Me.Label_Time_6.BackColor = System.Drawing.Color.Transparent
        Me.Label_Time_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Time_6.ForeColor = System.Drawing.Color.Indigo
        Me.Label_Time_6.Location = New System.Drawing.Point(371, 200)
        Me.Label_Time_6.Name = "Label_Time_6"
        Me.Label_Time_6.Size = New System.Drawing.Size(46, 23)
        Me.Label_Time_6.TabIndex = 1841
        Me.Label_Time_6.Text = "."
        Me.Label_Time_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Time_7
        '
        Me.Label_Time_7.BackColor = System.Drawing.Color.Transparent
        Me.Label_Time_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Time_7.ForeColor = System.Drawing.Color.Indigo
        Me.Label_Time_7.Location = New System.Drawing.Point(371, 226)
        Me.Label_Time_7.Name = "Label_Time_7"
        Me.Label_Time_7.Size = New System.Drawing.Size(46, 23)
        Me.Label_Time_7.TabIndex = 1843
        Me.Label_Time_7.Text = "."
        Me.Label_Time_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Time_8
        '
        Me.Label_Time_8.BackColor = System.Drawing.Color.Transparent
        Me.Label_Time_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Time_8.ForeColor = System.Drawing.Color.Indigo
        Me.Label_Time_8.Location = New System.Drawing.Point(370, 252)
        Me.Label_Time_8.Name = "Label_Time_8"
        Me.Label_Time_8.Size = New System.Drawing.Size(46, 23)
        Me.Label_Time_8.TabIndex = 1844
        Me.Label_Time_8.Text = "."
        Me.Label_Time_8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Time_9
        '
        Me.Label_Time_9.BackColor = System.Drawing.Color.Transparent
        Me.Label_Time_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Time_9.ForeColor = System.Drawing.Color.Indigo
        Me.Label_Time_9.Location = New System.Drawing.Point(371, 278)
        Me.Label_Time_9.Name = "Label_Time_9"
        Me.Label_Time_9.Size = New System.Drawing.Size(46, 23)
        Me.Label_Time_9.TabIndex = 1845
        Me.Label_Time_9.Text = "."
        Me.Label_Time_9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Time_11
        '
        Me.Label_Time_11.BackColor = System.Drawing.Color.Transparent
        Me.Label_Time_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Time_11.ForeColor = System.Drawing.Color.Indigo
        Me.Label_Time_11.Location = New System.Drawing.Point(371, 330)
        Me.Label_Time_11.Name = "Label_Time_11"
        Me.Label_Time_11.Size = New System.Drawing.Size(46, 23)
        Me.Label_Time_11.TabIndex = 1847
        Me.Label_Time_11.Text = "."
        Me.Label_Time_11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Time_10
        '
        Me.Label_Time_10.BackColor = System.Drawing.Color.Transparent
        Me.Label_Time_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Time_10.ForeColor = System.Drawing.Color.Indigo
        Me.Label_Time_10.Location = New System.Drawing.Point(371, 304)
        Me.Label_Time_10.Name = "Label_Time_10"
        Me.Label_Time_10.Size = New System.Drawing.Size(46, 23)
        Me.Label_Time_10.TabIndex = 1846
        Me.Label_Time_10.Text = "."
        Me.Label_Time_10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_FR_11
        '
        Me.Label_FR_11.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_FR_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_FR_11.ForeColor = System.Drawing.Color.Indigo
        Me.Label_FR_11.Location = New System.Drawing.Point(420, 330)
        Me.Label_FR_11.Name = "Label_FR_11"
        Me.Label_FR_11.Size = New System.Drawing.Size(46, 23)
        Me.Label_FR_11.TabIndex = 1819
        Me.Label_FR_11.Text = "."
        Me.Label_FR_11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_FR_10
        '
        Me.Label_FR_10.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_FR_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_FR_10.ForeColor = System.Drawing.Color.Indigo
        Me.Label_FR_10.Location = New System.Drawing.Point(420, 304)
        Me.Label_FR_10.Name = "Label_FR_10"
        Me.Label_FR_10.Size = New System.Drawing.Size(46, 23)
        Me.Label_FR_10.TabIndex = 1818
        Me.Label_FR_10.Text = "."
        Me.Label_FR_10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_FR_9
        '
        Me.Label_FR_9.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_FR_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_FR_9.ForeColor = System.Drawing.Color.Indigo
        Me.Label_FR_9.Location = New System.Drawing.Point(420, 278)
        Me.Label_FR_9.Name = "Label_FR_9"
        Me.Label_FR_9.Size = New System.Drawing.Size(46, 23)
        Me.Label_FR_9.TabIndex = 1817
        Me.Label_FR_9.Text = "."
        Me.Label_FR_9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_FR_8
        '
        Me.Label_FR_8.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_FR_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_FR_8.ForeColor = System.Drawing.Color.Indigo
        Me.Label_FR_8.Location = New System.Drawing.Point(420, 252)
        Me.Label_FR_8.Name = "Label_FR_8"
        Me.Label_FR_8.Size = New System.Drawing.Size(46, 23)
        Me.Label_FR_8.TabIndex = 1816
        Me.Label_FR_8.Text = "."
        Me.Label_FR_8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_FR_7
        '
        Me.Label_FR_7.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_FR_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_FR_7.ForeColor = System.Drawing.Color.Indigo
        Me.Label_FR_7.Location = New System.Drawing.Point(420, 226)
        Me.Label_FR_7.Name = "Label_FR_7"
        Me.Label_FR_7.Size = New System.Drawing.Size(46, 23)
        Me.Label_FR_7.TabIndex = 1815
        Me.Label_FR_7.Text = "."
        Me.Label_FR_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_FR_6
        '
        Me.Label_FR_6.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_FR_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_FR_6.ForeColor = System.Drawing.Color.Indigo
        Me.Label_FR_6.Location = New System.Drawing.Point(420, 200)
        Me.Label_FR_6.Name = "Label_FR_6"
        Me.Label_FR_6.Size = New System.Drawing.Size(46, 23)
        Me.Label_FR_6.TabIndex = 1813
        Me.Label_FR_6.Text = "."
        Me.Label_FR_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_FR_5
        '
        Me.Label_FR_5.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_FR_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_FR_5.ForeColor = System.Drawing.Color.Indigo
        Me.Label_FR_5.Location = New System.Drawing.Point(420, 174)
        Me.Label_FR_5.Name = "Label_FR_5"
        Me.Label_FR_5.Size = New System.Drawing.Size(46, 23)
        Me.Label_FR_5.TabIndex = 1812
        Me.Label_FR_5.Text = "."
        Me.Label_FR_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_FR_4
        '
        Me.Label_FR_4.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_FR_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_FR_4.ForeColor = System.Drawing.Color.Indigo
        Me.Label_FR_4.Location = New System.Drawing.Point(420, 148)
        Me.Label_FR_4.Name = "Label_FR_4"
        Me.Label_FR_4.Size = New System.Drawing.Size(46, 23)
        Me.Label_FR_4.TabIndex = 1811
        Me.Label_FR_4.Text = "."
        Me.Label_FR_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_FR_3
        '
        Me.Label_FR_3.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_FR_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_FR_3.ForeColor = System.Drawing.Color.Indigo
        Me.Label_FR_3.Location = New System.Drawing.Point(420, 122)
        Me.Label_FR_3.Name = "Label_FR_3"
        Me.Label_FR_3.Size = New System.Drawing.Size(46, 23)
        Me.Label_FR_3.TabIndex = 1810
        Me.Label_FR_3.Text = "."
        Me.Label_FR_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_FR_2
        '
        Me.Label_FR_2.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_FR_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_FR_2.ForeColor = System.Drawing.Color.Indigo
        Me.Label_FR_2.Location = New System.Drawing.Point(419, 96)
        Me.Label_FR_2.Name = "Label_FR_2"
        Me.Label_FR_2.Size = New System.Drawing.Size(46, 23)
        Me.Label_FR_2.TabIndex = 1809
        Me.Label_FR_2.Text = "."
        Me.Label_FR_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Vol_11
        '
        Me.Label_Vol_11.BackColor = System.Drawing.Color.Transparent
        Me.Label_Vol_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vol_11.ForeColor = System.Drawing.Color.Indigo
        Me.Label_Vol_11.Location = New System.Drawing.Point(308, 330)
        Me.Label_Vol_11.Name = "Label_Vol_11"
        Me.Label_Vol_11.Size = New System.Drawing.Size(60, 23)
        Me.Label_Vol_11.TabIndex = 1808
        Me.Label_Vol_11.Text = "."
        Me.Label_Vol_11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Vol_10
        '
        Me.Label_Vol_10.BackColor = System.Drawing.Color.Transparent
        Me.Label_Vol_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vol_10.ForeColor = System.Drawing.Color.Indigo
        Me.Label_Vol_10.Location = New System.Drawing.Point(308, 304)
        Me.Label_Vol_10.Name = "Label_Vol_10"
        Me.Label_Vol_10.Size = New System.Drawing.Size(60, 23)
        Me.Label_Vol_10.TabIndex = 1807
        Me.Label_Vol_10.Text = "."
        Me.Label_Vol_10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Vol_9
        '
        Me.Label_Vol_9.BackColor = System.Drawing.Color.Transparent
        Me.Label_Vol_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vol_9.ForeColor = System.Drawing.Color.Indigo
        Me.Label_Vol_9.Location = New System.Drawing.Point(308, 278)
        Me.Label_Vol_9.Name = "Label_Vol_9"
        Me.Label_Vol_9.Size = New System.Drawing.Size(60, 23)
        Me.Label_Vol_9.TabIndex = 1806
        Me.Label_Vol_9.Text = "."
        Me.Label_Vol_9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Vol_8
        '
        Me.Label_Vol_8.BackColor = System.Drawing.Color.Transparent
        Me.Label_Vol_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vol_8.ForeColor = System.Drawing.Color.Indigo
        Me.Label_Vol_8.Location = New System.Drawing.Point(308, 252)
        Me.Label_Vol_8.Name = "Label_Vol_8"
        Me.Label_Vol_8.Size = New System.Drawing.Size(60, 23)
        Me.Label_Vol_8.TabIndex = 1805
        Me.Label_Vol_8.Text = "."
        Me.Label_Vol_8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Vol_7
        '
        Me.Label_Vol_7.BackColor = System.Drawing.Color.Transparent
        Me.Label_Vol_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vol_7.ForeColor = System.Drawing.Color.Indigo
        Me.Label_Vol_7.Location = New System.Drawing.Point(308, 226)
        Me.Label_Vol_7.Name = "Label_Vol_7"
        Me.Label_Vol_7.Size = New System.Drawing.Size(60, 23)
        Me.Label_Vol_7.TabIndex = 1804
        Me.Label_Vol_7.Text = "."
        Me.Label_Vol_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Vol_6
        '
        Me.Label_Vol_6.BackColor = System.Drawing.Color.Transparent
        Me.Label_Vol_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vol_6.ForeColor = System.Drawing.Color.Indigo
        Me.Label_Vol_6.Location = New System.Drawing.Point(308, 200)
        Me.Label_Vol_6.Name = "Label_Vol_6"
        Me.Label_Vol_6.Size = New System.Drawing.Size(60, 23)
        Me.Label_Vol_6.TabIndex = 1802
        Me.Label_Vol_6.Text = "."
        Me.Label_Vol_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Vol_5
        '
        Me.Label_Vol_5.BackColor = System.Drawing.Color.Transparent
        Me.Label_Vol_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vol_5.ForeColor = System.Drawing.Color.Indigo
        Me.Label_Vol_5.Location = New System.Drawing.Point(308, 174)
        Me.Label_Vol_5.Name = "Label_Vol_5"
        Me.Label_Vol_5.Size = New System.Drawing.Size(60, 23)
        Me.Label_Vol_5.TabIndex = 1801
        Me.Label_Vol_5.Text = "."
        Me.Label_Vol_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Vol_4
        '
        Me.Label_Vol_4.BackColor = System.Drawing.Color.Transparent
        Me.Label_Vol_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vol_4.ForeColor = System.Drawing.Color.Indigo
        Me.Label_Vol_4.Location = New System.Drawing.Point(308, 148)
        Me.Label_Vol_4.Name = "Label_Vol_4"
        Me.Label_Vol_4.Size = New System.Drawing.Size(60, 23)
        Me.Label_Vol_4.TabIndex = 1800
        Me.Label_Vol_4.Text = "."
        Me.Label_Vol_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Vol_3
        '
        Me.Label_Vol_3.BackColor = System.Drawing.Color.Transparent
        Me.Label_Vol_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vol_3.ForeColor = System.Drawing.Color.Indigo
        Me.Label_Vol_3.Location = New System.Drawing.Point(308, 122)
        Me.Label_Vol_3.Name = "Label_Vol_3"
        Me.Label_Vol_3.Size = New System.Drawing.Size(60, 23)
        Me.Label_Vol_3.TabIndex = 1799
        Me.Label_Vol_3.Text = "."
        Me.Label_Vol_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Vol_2
        '
        Me.Label_Vol_2.BackColor = System.Drawing.Color.Transparent
        Me.Label_Vol_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vol_2.ForeColor = System.Drawing.Color.Indigo
        Me.Label_Vol_2.Location = New System.Drawing.Point(308, 96)
        Me.Label_Vol_2.Name = "Label_Vol_2"
        Me.Label_Vol_2.Size = New System.Drawing.Size(60, 23)
        Me.Label_Vol_2.TabIndex = 1798
        Me.Label_Vol_2.Text = "."
        Me.Label_Vol_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Compl_2
        '
        Me.Label_Compl_2.BackColor = System.Drawing.Color.Transparent
        Me.Label_Compl_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Compl_2.ForeColor = System.Drawing.Color.Indigo
        Me.Label_Compl_2.Location = New System.Drawing.Point(213, 96)
        Me.Label_Compl_2.Name = "Label_Compl_2"
        Me.Label_Compl_2.Size = New System.Drawing.Size(44, 23)
        Me.Label_Compl_2.TabIndex = 1773
        Me.Label_Compl_2.Text = "."
        Me.Label_Compl_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Compl_3
        '
        Me.Label_Compl_3.BackColor = System.Drawing.Color.Transparent
        Me.Label_Compl_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Compl_3.ForeColor = System.Drawing.Color.Indigo
        Me.Label_Compl_3.Location = New System.Drawing.Point(213, 122)
        Me.Label_Compl_3.Name = "Label_Compl_3"
        Me.Label_Compl_3.Size = New System.Drawing.Size(44, 23)
        Me.Label_Compl_3.TabIndex = 1774
        Me.Label_Compl_3.Text = "."
        Me.Label_Compl_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Compl_4
        '
        Me.Label_Compl_4.BackColor = System.Drawing.Color.Transparent
        Me.Label_Compl_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Compl_4.ForeColor = System.Drawing.Color.Indigo
        Me.Label_Compl_4.Location = New System.Drawing.Point(213, 148)
        Me.Label_Compl_4.Name = "Label_Compl_4"
        Me.Label_Compl_4.Size = New System.Drawing.Size(44, 23)
        Me.Label_Compl_4.TabIndex = 1775
        Me.Label_Compl_4.Text = "."
        Me.Label_Compl_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Compl_5
        '
        Me.Label_Compl_5.BackColor = System.Drawing.Color.Transparent
        Me.Label_Compl_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Compl_5.ForeColor = System.Drawing.Color.Indigo
        Me.Label_Compl_5.Location = New System.Drawing.Point(213, 174)
        Me.Label_Compl_5.Name = "Label_Compl_5"
        Me.Label_Compl_5.Size = New System.Drawing.Size(44, 23)
        Me.Label_Compl_5.TabIndex = 1776
        Me.Label_Compl_5.Text = "."
        Me.Label_Compl_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Compl_6
        '
        Me.Label_Compl_6.BackColor = System.Drawing.Color.Transparent
        Me.Label_Compl_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Compl_6.ForeColor = System.Drawing.Color.Indigo
        Me.Label_Compl_6.Location = New System.Drawing.Point(213, 200)
        Me.Label_Compl_6.Name = "Label_Compl_6"
        Me.Label_Compl_6.Size = New System.Drawing.Size(44, 23)
        Me.Label_Compl_6.TabIndex = 1777
        Me.Label_Compl_6.Text = "."
        Me.Label_Compl_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Compl_7
        '
        Me.Label_Compl_7.BackColor = System.Drawing.Color.Transparent
        Me.Label_Compl_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Compl_7.ForeColor = System.Drawing.Color.Indigo
        Me.Label_Compl_7.Location = New System.Drawing.Point(213, 226)
        Me.Label_Compl_7.Name = "Label_Compl_7"
        Me.Label_Compl_7.Size = New System.Drawing.Size(44, 23)
        Me.Label_Compl_7.TabIndex = 1779
        Me.Label_Compl_7.Text = "."
        Me.Label_Compl_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Compl_8
        '
        Me.Label_Compl_8.BackColor = System.Drawing.Color.Transparent
        Me.Label_Compl_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Compl_8.ForeColor = System.Drawing.Color.Indigo
        Me.Label_Compl_8.Location = New System.Drawing.Point(212, 252)
        Me.Label_Compl_8.Name = "Label_Compl_8"
        Me.Label_Compl_8.Size = New System.Drawing.Size(44, 23)
        Me.Label_Compl_8.TabIndex = 1780
        Me.Label_Compl_8.Text = "."
        Me.Label_Compl_8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Compl_9
        '
        Me.Label_Compl_9.BackColor = System.Drawing.Color.Transparent
        Me.Label_Compl_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Compl_9.ForeColor = System.Drawing.Color.Indigo
        Me.Label_Compl_9.Location = New System.Drawing.Point(213, 278)
        Me.Label_Compl_9.Name = "Label_Compl_9"
        Me.Label_Compl_9.Size = New System.Drawing.Size(44, 23)
        Me.Label_Compl_9.TabIndex = 1781
        Me.Label_Compl_9.Text = "."
        Me.Label_Compl_9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Compl_10
        '
        Me.Label_Compl_10.BackColor = System.Drawing.Color.Transparent
        Me.Label_Compl_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Compl_10.ForeColor = System.Drawing.Color.Indigo
        Me.Label_Compl_10.Location = New System.Drawing.Point(213, 304)
        Me.Label_Compl_10.Name = "Label_Compl_10"
        Me.Label_Compl_10.Size = New System.Drawing.Size(44, 23)
        Me.Label_Compl_10.TabIndex = 1782
        Me.Label_Compl_10.Text = "."
        Me.Label_Compl_10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Compl_11
        '
        Me.Label_Compl_11.BackColor = System.Drawing.Color.Transparent
        Me.Label_Compl_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Compl_11.ForeColor = System.Drawing.Color.Indigo
        Me.Label_Compl_11.Location = New System.Drawing.Point(213, 330)
        Me.Label_Compl_11.Name = "Label_Compl_11"
        Me.Label_Compl_11.Size = New System.Drawing.Size(44, 23)
        Me.Label_Compl_11.TabIndex = 1783
        Me.Label_Compl_11.Text = "."
        Me.Label_Compl_11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Green
        Me.Label16.Location = New System.Drawing.Point(37, 357)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(144, 18)
        Me.Label16.TabIndex = 1858
        Me.Label16.Text = "Est. Time (minutes)"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label16.Visible = False
        '
        'Button_Clr_Checkboxes_B
        '
        Me.Button_Clr_Checkboxes_B.AutoSize = True
        Me.Button_Clr_Checkboxes_B.Location = New System.Drawing.Point(477, 20)
        Me.Button_Clr_Checkboxes_B.Name = "Button_Clr_Checkboxes_B"
        Me.Button_Clr_Checkboxes_B.Size = New System.Drawing.Size(29, 23)
        Me.Button_Clr_Checkboxes_B.TabIndex = 1854
        Me.Button_Clr_Checkboxes_B.Text = "Clr"
        Me.Button_Clr_Checkboxes_B.UseVisualStyleBackColor = True
        '
        'Button_Clr_Checkboxes_A
        '
        Me.Button_Clr_Checkboxes_A.AutoSize = True
        Me.Button_Clr_Checkboxes_A.Location = New System.Drawing.Point(195, 20)
        Me.Button_Clr_Checkboxes_A.Name = "Button_Clr_Checkboxes_A"
        Me.Button_Clr_Checkboxes_A.Size = New System.Drawing.Size(29, 23)
        Me.Button_Clr_Checkboxes_A.TabIndex = 1822
        Me.Button_Clr_Checkboxes_A.Text = "Clr"
        Me.Button_Clr_Checkboxes_A.UseVisualStyleBackColor = True
        '
        'CheckBox_13
        '
        Me.CheckBox_13.AutoSize = True
        Me.CheckBox_13.BackColor = System.Drawing.Color.MediumBlue
        Me.CheckBox_13.Location = New System.Drawing.Point(477, 99)
        Me.CheckBox_13.Name = "CheckBox_13"
        Me.CheckBox_13.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_13.TabIndex = 1841
        Me.CheckBox_13.UseVisualStyleBackColor = False
        '
        'TextBox_Target_ADC_9
        '
        Me.TextBox_Target_ADC_9.BackColor = System.Drawing.Color.AntiqueWhite
        Me.TextBox_Target_ADC_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Target_ADC_9.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox_Target_ADC_9.Location = New System.Drawing.Point(144, 278)
        Me.TextBox_Target_ADC_9.Name = "TextBox_Target_ADC_9"
        Me.TextBox_Target_ADC_9.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Target_ADC_9.TabIndex = 1648
        Me.TextBox_Target_ADC_9.Text = "5665"
        Me.TextBox_Target_ADC_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CheckBox_14
        '
        Me.CheckBox_14.AutoSize = True
        Me.CheckBox_14.BackColor = System.Drawing.Color.MediumBlue
        Me.CheckBox_14.Location = New System.Drawing.Point(477, 127)
        Me.CheckBox_14.Name = "CheckBox_14"
        Me.CheckBox_14.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_14.TabIndex = 1842
        Me.CheckBox_14.UseVisualStyleBackColor = False
        '
        'TextBox_Target_ADC_8
        '
        Me.TextBox_Target_ADC_8.BackColor = System.Drawing.Color.AntiqueWhite
        Me.TextBox_Target_ADC_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Target_ADC_8.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox_Target_ADC_8.Location = New System.Drawing.Point(144, 252)
        Me.TextBox_Target_ADC_8.Name = "TextBox_Target_ADC_8"
        Me.TextBox_Target_ADC_8.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Target_ADC_8.TabIndex = 1647
        Me.TextBox_Target_ADC_8.Text = "5260"
        Me.TextBox_Target_ADC_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CheckBox_22
        '
        Me.CheckBox_22.AutoSize = True
        Me.CheckBox_22.BackColor = System.Drawing.Color.MediumBlue
        Me.CheckBox_22.Location = New System.Drawing.Point(477, 332)
        Me.CheckBox_22.Name = "CheckBox_22"
        Me.CheckBox_22.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_22.TabIndex = 1850
        Me.CheckBox_22.UseVisualStyleBackColor = False
        '
        'TextBox_Target_ADC_10
        '
        Me.TextBox_Target_ADC_10.BackColor = System.Drawing.Color.AntiqueWhite
        Me.TextBox_Target_ADC_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Target_ADC_10.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox_Target_ADC_10.Location = New System.Drawing.Point(144, 304)
        Me.TextBox_Target_ADC_10.Name = "TextBox_Target_ADC_10"
        Me.TextBox_Target_ADC_10.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Target_ADC_10.TabIndex = 1649
        Me.TextBox_Target_ADC_10.Text = "5952"
        Me.TextBox_Target_ADC_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CheckBox_15
        '
        Me.CheckBox_15.AutoSize = True
        Me.CheckBox_15.BackColor = System.Drawing.Color.MediumBlue
        Me.CheckBox_15.Location = New System.Drawing.Point(477, 153)
        Me.CheckBox_15.Name = "CheckBox_15"
        Me.CheckBox_15.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_15.TabIndex = 1843
        Me.CheckBox_15.UseVisualStyleBackColor = False
        '
        'TextBox_Target_ADC_7
        '
        Me.TextBox_Target_ADC_7.BackColor = System.Drawing.Color.AntiqueWhite
        Me.TextBox_Target_ADC_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Target_ADC_7.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox_Target_ADC_7.Location = New System.Drawing.Point(144, 226)
        Me.TextBox_Target_ADC_7.Name = "TextBox_Target_ADC_7"
        Me.TextBox_Target_ADC_7.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Target_ADC_7.TabIndex = 1646
        Me.TextBox_Target_ADC_7.Text = "5036"
        Me.TextBox_Target_ADC_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CheckBox_21
        '
        Me.CheckBox_21.AutoSize = True
        Me.CheckBox_21.BackColor = System.Drawing.Color.MediumBlue
        Me.CheckBox_21.Location = New System.Drawing.Point(477, 308)
        Me.CheckBox_21.Name = "CheckBox_21"
        Me.CheckBox_21.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_21.TabIndex = 1849
        Me.CheckBox_21.UseVisualStyleBackColor = False
        '
        'TextBox_Target_ADC_11
        '
        Me.TextBox_Target_ADC_11.BackColor = System.Drawing.Color.AntiqueWhite
        Me.TextBox_Target_ADC_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Target_ADC_11.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox_Target_ADC_11.Location = New System.Drawing.Point(144, 330)
        Me.TextBox_Target_ADC_11.Name = "TextBox_Target_ADC_11"
        Me.TextBox_Target_ADC_11.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Target_ADC_11.TabIndex = 1650
        Me.TextBox_Target_ADC_11.Text = "6185"
        Me.TextBox_Target_ADC_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CheckBox_16
        '
        Me.CheckBox_16.AutoSize = True
        Me.CheckBox_16.BackColor = System.Drawing.Color.MediumBlue
        Me.CheckBox_16.Location = New System.Drawing.Point(477, 178)
        Me.CheckBox_16.Name = "CheckBox_16"
        Me.CheckBox_16.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_16.TabIndex = 1844
        Me.CheckBox_16.UseVisualStyleBackColor = False
        '
        'TextBox_Target_ADC_5
        '
        Me.TextBox_Target_ADC_5.BackColor = System.Drawing.Color.AntiqueWhite
        Me.TextBox_Target_ADC_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Target_ADC_5.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox_Target_ADC_5.Location = New System.Drawing.Point(144, 174)
        Me.TextBox_Target_ADC_5.Name = "TextBox_Target_ADC_5"
        Me.TextBox_Target_ADC_5.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Target_ADC_5.TabIndex = 1645
        Me.TextBox_Target_ADC_5.Text = "4265"
        Me.TextBox_Target_ADC_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CheckBox_20
        '
        Me.CheckBox_20.AutoSize = True
        Me.CheckBox_20.BackColor = System.Drawing.Color.MediumBlue
        Me.CheckBox_20.Location = New System.Drawing.Point(477, 282)
        Me.CheckBox_20.Name = "CheckBox_20"
        Me.CheckBox_20.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_20.TabIndex = 1848
        Me.CheckBox_20.UseVisualStyleBackColor = False
        '
        'Label_ADC_13
        '
        Me.Label_ADC_13.BackColor = System.Drawing.Color.Lavender
        Me.Label_ADC_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ADC_13.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label_ADC_13.Location = New System.Drawing.Point(540, 96)
        Me.Label_ADC_13.Name = "Label_ADC_13"
        Me.Label_ADC_13.Size = New System.Drawing.Size(46, 23)
        Me.Label_ADC_13.TabIndex = 1786
        Me.Label_ADC_13.Text = "."
        Me.Label_ADC_13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CheckBox_17
        '
        Me.CheckBox_17.AutoSize = True
        Me.CheckBox_17.BackColor = System.Drawing.Color.MediumBlue
        Me.CheckBox_17.Location = New System.Drawing.Point(477, 204)
        Me.CheckBox_17.Name = "CheckBox_17"
        Me.CheckBox_17.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_17.TabIndex = 1845
        Me.CheckBox_17.UseVisualStyleBackColor = False
        '
        'Label_ADC_14
        '
        Me.Label_ADC_14.BackColor = System.Drawing.Color.Lavender
        Me.Label_ADC_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ADC_14.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label_ADC_14.Location = New System.Drawing.Point(540, 122)
        Me.Label_ADC_14.Name = "Label_ADC_14"
        Me.Label_ADC_14.Size = New System.Drawing.Size(46, 23)
        Me.Label_ADC_14.TabIndex = 1787
        Me.Label_ADC_14.Text = "."
        Me.Label_ADC_14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Target_ADC_4
        '
        Me.TextBox_Target_ADC_4.BackColor = System.Drawing.Color.AntiqueWhite
        Me.TextBox_Target_ADC_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Target_ADC_4.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox_Target_ADC_4.Location = New System.Drawing.Point(144, 148)
        Me.TextBox_Target_ADC_4.Name = "TextBox_Target_ADC_4"
        Me.TextBox_Target_ADC_4.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Target_ADC_4.TabIndex = 1643
        Me.TextBox_Target_ADC_4.Text = "3998"
        Me.TextBox_Target_ADC_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CheckBox_19
        '
        Me.CheckBox_19.AutoSize = True
        Me.CheckBox_19.BackColor = System.Drawing.Color.MediumBlue
        Me.CheckBox_19.Location = New System.Drawing.Point(477, 256)
        Me.CheckBox_19.Name = "CheckBox_19"
        Me.CheckBox_19.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_19.TabIndex = 1847
        Me.CheckBox_19.UseVisualStyleBackColor = False
        '
        'Label_ADC_15
        '
        Me.Label_ADC_15.BackColor = System.Drawing.Color.Lavender
        Me.Label_ADC_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ADC_15.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label_ADC_15.Location = New System.Drawing.Point(540, 148)
        Me.Label_ADC_15.Name = "Label_ADC_15"
        Me.Label_ADC_15.Size = New System.Drawing.Size(46, 23)
        Me.Label_ADC_15.TabIndex = 1788
        Me.Label_ADC_15.Text = "."
        Me.Label_ADC_15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Target_ADC_3
        '
        Me.TextBox_Target_ADC_3.BackColor = System.Drawing.Color.AntiqueWhite
        Me.TextBox_Target_ADC_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Target_ADC_3.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox_Target_ADC_3.Location = New System.Drawing.Point(144, 122)
        Me.TextBox_Target_ADC_3.Name = "TextBox_Target_ADC_3"
        Me.TextBox_Target_ADC_3.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Target_ADC_3.TabIndex = 1642
        Me.TextBox_Target_ADC_3.Text = "3540"
    End Sub

End Class
