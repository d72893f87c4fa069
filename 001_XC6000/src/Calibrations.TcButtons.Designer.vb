Partial Public Class Calibrations
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "


    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        '
        'Button54
        '
        Button54.BackColor = System.Drawing.SystemColors.InactiveBorder
        Button54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button54.ForeColor = System.Drawing.Color.Indigo
        Button54.Location = New System.Drawing.Point(264, 284)
        Button54.Name = "Button54"
        Button54.Size = New System.Drawing.Size(43, 24)
        Button54.TabIndex = 141
        Button54.Text = "0"
        Button54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Button54.UseVisualStyleBackColor = False
        '
        'Button55
        '
        Button55.BackColor = System.Drawing.SystemColors.InactiveBorder
        Button55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button55.ForeColor = System.Drawing.Color.Indigo
        Button55.Location = New System.Drawing.Point(264, 308)
        Button55.Name = "Button55"
        Button55.Size = New System.Drawing.Size(43, 24)
        Button55.TabIndex = 140
        Button55.Text = "0"
        Button55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Button55.UseVisualStyleBackColor = False
        '
        'Button34
        '
        Button34.BackColor = System.Drawing.SystemColors.InactiveBorder
        Button34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button34.ForeColor = System.Drawing.Color.MediumSeaGreen
        Button34.Location = New System.Drawing.Point(216, 68)
        Button34.Name = "Button34"
        Button34.Size = New System.Drawing.Size(43, 24)
        Button34.TabIndex = 139
        Button34.Text = "0"
        Button34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Button34.UseVisualStyleBackColor = False
        '
        'Button35
        '
        Button35.BackColor = System.Drawing.SystemColors.InactiveBorder
        Button35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button35.ForeColor = System.Drawing.Color.MediumSeaGreen
        Button35.Location = New System.Drawing.Point(216, 92)
        Button35.Name = "Button35"
        Button35.Size = New System.Drawing.Size(43, 24)
        Button35.TabIndex = 138
        Button35.Text = "0"
        Button35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Button35.UseVisualStyleBackColor = False
        '
        'Button36
        '
        Button36.BackColor = System.Drawing.SystemColors.InactiveBorder
        Button36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button36.ForeColor = System.Drawing.Color.MediumSeaGreen
        Button36.Location = New System.Drawing.Point(216, 116)
        Button36.Name = "Button36"
        Button36.Size = New System.Drawing.Size(43, 24)
        Button36.TabIndex = 137
        Button36.Text = "0"
        Button36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Button36.UseVisualStyleBackColor = False
        '
        'Button37
        '
        Button37.BackColor = System.Drawing.SystemColors.InactiveBorder
        Button37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button37.ForeColor = System.Drawing.Color.MediumSeaGreen
        Button37.Location = New System.Drawing.Point(216, 140)
        Button37.Name = "Button37"
        Button37.Size = New System.Drawing.Size(43, 24)
        Button37.TabIndex = 136
        Button37.Text = "0"
        Button37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Button37.UseVisualStyleBackColor = False
        '
        'Button38
        '
        Button38.BackColor = System.Drawing.SystemColors.InactiveBorder
        Button38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button38.ForeColor = System.Drawing.Color.MediumSeaGreen
        Button38.Location = New System.Drawing.Point(216, 164)
        Button38.Name = "Button38"
        Button38.Size = New System.Drawing.Size(43, 24)
        Button38.TabIndex = 135
        Button38.Text = "0"
        Button38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Button38.UseVisualStyleBackColor = False
        '
        'Button39
        '
        Button39.BackColor = System.Drawing.SystemColors.InactiveBorder
        Button39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button39.ForeColor = System.Drawing.Color.MediumSeaGreen
        Button39.Location = New System.Drawing.Point(216, 188)
        Button39.Name = "Button39"
        Button39.Size = New System.Drawing.Size(43, 24)
        Button39.TabIndex = 134
        Button39.Text = "0"
        Button39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Button39.UseVisualStyleBackColor = False
        '
        'Button40
        '
        Button40.BackColor = System.Drawing.SystemColors.InactiveBorder
        Button40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button40.ForeColor = System.Drawing.Color.MediumSeaGreen
        Button40.Location = New System.Drawing.Point(216, 212)
        Button40.Name = "Button40"
        Button40.Size = New System.Drawing.Size(43, 24)
        Button40.TabIndex = 133
        Button40.Text = "0"
        Button40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Button40.UseVisualStyleBackColor = False
        '
        'Button41
        '
        Button41.BackColor = System.Drawing.SystemColors.InactiveBorder
        Button41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button41.ForeColor = System.Drawing.Color.MediumSeaGreen
        Button41.Location = New System.Drawing.Point(216, 236)
        Button41.Name = "Button41"
        Button41.Size = New System.Drawing.Size(43, 24)
        Button41.TabIndex = 132
        Button41.Text = "0"
        Button41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Button41.UseVisualStyleBackColor = False
        '
        'Button42
        '
        Button42.BackColor = System.Drawing.SystemColors.InactiveBorder
        Button42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button42.ForeColor = System.Drawing.Color.MediumSeaGreen
        Button42.Location = New System.Drawing.Point(216, 260)
        Button42.Name = "Button42"
        Button42.Size = New System.Drawing.Size(43, 24)
        Button42.TabIndex = 131
        Button42.Text = "0"
        Button42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Button42.UseVisualStyleBackColor = False
        '
        'Button43
        '
        Button43.BackColor = System.Drawing.SystemColors.InactiveBorder
        Button43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button43.ForeColor = System.Drawing.Color.MediumSeaGreen
        Button43.Location = New System.Drawing.Point(216, 284)
        Button43.Name = "Button43"
        Button43.Size = New System.Drawing.Size(43, 24)
        Button43.TabIndex = 130
        Button43.Text = "0"
        Button43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Button43.UseVisualStyleBackColor = False
        '
        'Button44
        '
        Button44.BackColor = System.Drawing.SystemColors.InactiveBorder
        Button44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button44.ForeColor = System.Drawing.Color.MediumSeaGreen
        Button44.Location = New System.Drawing.Point(216, 308)
        Button44.Name = "Button44"
        Button44.Size = New System.Drawing.Size(43, 24)
        Button44.TabIndex = 129
        Button44.Text = "0"
        Button44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Button44.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Button23.BackColor = System.Drawing.SystemColors.InactiveBorder
        Button23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button23.ForeColor = System.Drawing.Color.DarkGreen
        Button23.Location = New System.Drawing.Point(168, 68)
        Button23.Name = "Button23"
        Button23.Size = New System.Drawing.Size(43, 24)
        Button23.TabIndex = 128
        Button23.Text = "0"
        Button23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Button23.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Button24.BackColor = System.Drawing.SystemColors.InactiveBorder
        Button24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button24.ForeColor = System.Drawing.Color.DarkGreen
        Button24.Location = New System.Drawing.Point(168, 92)
        Button24.Name = "Button24"
        Button24.Size = New System.Drawing.Size(43, 24)
        Button24.TabIndex = 127
        Button24.Text = "0"
        Button24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Button24.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Button25.BackColor = System.Drawing.SystemColors.InactiveBorder
        Button25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button25.ForeColor = System.Drawing.Color.DarkGreen
        Button25.Location = New System.Drawing.Point(168, 116)
        Button25.Name = "Button25"
        Button25.Size = New System.Drawing.Size(43, 24)
        Button25.TabIndex = 126
        Button25.Text = "0"
        Button25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Button25.UseVisualStyleBackColor = False
        '
        'Button26
        '
        Button26.BackColor = System.Drawing.SystemColors.InactiveBorder
        Button26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button26.ForeColor = System.Drawing.Color.DarkGreen
        Button26.Location = New System.Drawing.Point(168, 140)
        Button26.Name = "Button26"
        Button26.Size = New System.Drawing.Size(43, 24)
        Button26.TabIndex = 125
        Button26.Text = "0"
        Button26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Button26.UseVisualStyleBackColor = False
        '
        'Button27
        '
        Button27.BackColor = System.Drawing.SystemColors.InactiveBorder
        Button27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button27.ForeColor = System.Drawing.Color.DarkGreen
        Button27.Location = New System.Drawing.Point(168, 164)
        Button27.Name = "Button27"
        Button27.Size = New System.Drawing.Size(43, 24)
        Button27.TabIndex = 124
        Button27.Text = "0"
        Button27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Button27.UseVisualStyleBackColor = False
        '
        'Button28
        '
        Button28.BackColor = System.Drawing.SystemColors.InactiveBorder
        Button28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button28.ForeColor = System.Drawing.Color.DarkGreen
        Button28.Location = New System.Drawing.Point(168, 188)
        Button28.Name = "Button28"
        Button28.Size = New System.Drawing.Size(43, 24)
        Button28.TabIndex = 123
        Button28.Text = "0"
        Button28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Button28.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Button29.BackColor = System.Drawing.SystemColors.InactiveBorder
        Button29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button29.ForeColor = System.Drawing.Color.DarkGreen
        Button29.Location = New System.Drawing.Point(168, 212)
        Button29.Name = "Button29"
        Button29.Size = New System.Drawing.Size(43, 24)
        Button29.TabIndex = 122
        Button29.Text = "0"
        Button29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Button29.UseVisualStyleBackColor = False
        '
        'Button30
        '
        Button30.BackColor = System.Drawing.SystemColors.InactiveBorder
        Button30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button30.ForeColor = System.Drawing.Color.DarkGreen
        Button30.Location = New System.Drawing.Point(168, 236)
        Button30.Name = "Button30"
        Button30.Size = New System.Drawing.Size(43, 24)
        Button30.TabIndex = 121
        Button30.Text = "0"
        Button30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Button30.UseVisualStyleBackColor = False
        '
        'Button31
        '
        Button31.BackColor = System.Drawing.SystemColors.InactiveBorder
        Button31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button31.ForeColor = System.Drawing.Color.DarkGreen
        Button31.Location = New System.Drawing.Point(168, 260)
        Button31.Name = "Button31"
        Button31.Size = New System.Drawing.Size(43, 24)
        Button31.TabIndex = 120
        Button31.Text = "0"
        Button31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Button31.UseVisualStyleBackColor = False
        '
        'Button32
        '
        Button32.BackColor = System.Drawing.SystemColors.InactiveBorder
        Button32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button32.ForeColor = System.Drawing.Color.DarkGreen
        Button32.Location = New System.Drawing.Point(168, 284)
        Button32.Name = "Button32"
        Button32.Size = New System.Drawing.Size(43, 24)
        Button32.TabIndex = 119
        Button32.Text = "0"
        Button32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Button32.UseVisualStyleBackColor = False
        '
        'Button33
        '
        Button33.BackColor = System.Drawing.SystemColors.InactiveBorder
        Button33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button33.ForeColor = System.Drawing.Color.DarkGreen
        Button33.Location = New System.Drawing.Point(168, 308)
        Button33.Name = "Button33"
        Button33.Size = New System.Drawing.Size(43, 24)
        Button33.TabIndex = 118
        Button33.Text = "0"
        Button33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Button33.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Button12.BackColor = System.Drawing.SystemColors.InactiveBorder
        Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button12.ForeColor = System.Drawing.Color.MediumSeaGreen
        Button12.Location = New System.Drawing.Point(120, 68)
        Button12.Name = "Button12"
        Button12.Size = New System.Drawing.Size(43, 24)
        Button12.TabIndex = 117
        Button12.Text = "0"
        Button12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Button12.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Button13.BackColor = System.Drawing.SystemColors.InactiveBorder
        Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button13.ForeColor = System.Drawing.Color.MediumSeaGreen
        Button13.Location = New System.Drawing.Point(120, 92)
        Button13.Name = "Button13"
        Button13.Size = New System.Drawing.Size(43, 24)
        Button13.TabIndex = 116
        Button13.Text = "0"
        Button13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Button13.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Button14.BackColor = System.Drawing.SystemColors.InactiveBorder
        Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button14.ForeColor = System.Drawing.Color.MediumSeaGreen
        Button14.Location = New System.Drawing.Point(120, 116)
        Button14.Name = "Button14"
        Button14.Size = New System.Drawing.Size(43, 24)
        Button14.TabIndex = 115
        Button14.Text = "0"
        Button14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Button14.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Button15.BackColor = System.Drawing.SystemColors.InactiveBorder
        Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button15.ForeColor = System.Drawing.Color.MediumSeaGreen
        Button15.Location = New System.Drawing.Point(120, 140)
        Button15.Name = "Button15"
        Button15.Size = New System.Drawing.Size(43, 24)
        Button15.TabIndex = 114
        Button15.Text = "0"
        Button15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Button15.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Button16.BackColor = System.Drawing.SystemColors.InactiveBorder
        Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button16.ForeColor = System.Drawing.Color.MediumSeaGreen
        Button16.Location = New System.Drawing.Point(120, 164)
        Button16.Name = "Button16"
        Button16.Size = New System.Drawing.Size(43, 24)
        Button16.TabIndex = 113
        Button16.Text = "0"
        Button16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Button16.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Button17.BackColor = System.Drawing.SystemColors.InactiveBorder
        Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button17.ForeColor = System.Drawing.Color.MediumSeaGreen
        Button17.Location = New System.Drawing.Point(120, 188)
        Button17.Name = "Button17"
        Button17.Size = New System.Drawing.Size(43, 24)
        Button17.TabIndex = 112
        Button17.Text = "0"
        Button17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Button17.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Button18.BackColor = System.Drawing.SystemColors.InactiveBorder
        Button18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button18.ForeColor = System.Drawing.Color.MediumSeaGreen
        Button18.Location = New System.Drawing.Point(120, 212)
        Button18.Name = "Button18"
        Button18.Size = New System.Drawing.Size(43, 24)
        Button18.TabIndex = 111
        Button18.Text = "0"
        Button18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Button18.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Button19.BackColor = System.Drawing.SystemColors.InactiveBorder
        Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button19.ForeColor = System.Drawing.Color.MediumSeaGreen
        Button19.Location = New System.Drawing.Point(120, 236)
        Button19.Name = "Button19"
        Button19.Size = New System.Drawing.Size(43, 24)
        Button19.TabIndex = 110
        Button19.Text = "0"
        Button19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Button19.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Button20.BackColor = System.Drawing.SystemColors.InactiveBorder
        Button20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button20.ForeColor = System.Drawing.Color.MediumSeaGreen
        Button20.Location = New System.Drawing.Point(120, 260)
        Button20.Name = "Button20"
        Button20.Size = New System.Drawing.Size(43, 24)
        Button20.TabIndex = 109
        Button20.Text = "0"
        Button20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Button20.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Button21.BackColor = System.Drawing.SystemColors.InactiveBorder
        Button21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button21.ForeColor = System.Drawing.Color.MediumSeaGreen
        Button21.Location = New System.Drawing.Point(120, 284)
        Button21.Name = "Button21"
        Button21.Size = New System.Drawing.Size(43, 24)
        Button21.TabIndex = 108
        Button21.Text = "0"
        Button21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Button21.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Button22.BackColor = System.Drawing.SystemColors.InactiveBorder
        Button22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button22.ForeColor = System.Drawing.Color.MediumSeaGreen
        Button22.Location = New System.Drawing.Point(120, 308)
        Button22.Name = "Button22"
        Button22.Size = New System.Drawing.Size(43, 24)
        Button22.TabIndex = 107
        Button22.Text = "0"
        Button22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Button22.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Button11.BackColor = System.Drawing.SystemColors.InactiveBorder
        Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button11.ForeColor = System.Drawing.Color.DarkGreen
        Button11.Location = New System.Drawing.Point(72, 308)
        Button11.Name = "Button11"
        Button11.Size = New System.Drawing.Size(43, 24)
        Button11.TabIndex = 106
        Button11.Text = "0"
        Button11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Button11.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Button10.BackColor = System.Drawing.SystemColors.InactiveBorder
        Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button10.ForeColor = System.Drawing.Color.DarkGreen
        Button10.Location = New System.Drawing.Point(72, 284)
        Button10.Name = "Button10"
        Button10.Size = New System.Drawing.Size(43, 24)
        Button10.TabIndex = 105
        Button10.Text = "0"
        Button10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Button10.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Button9.BackColor = System.Drawing.SystemColors.InactiveBorder
        Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button9.ForeColor = System.Drawing.Color.DarkGreen
        Button9.Location = New System.Drawing.Point(72, 260)
        Button9.Name = "Button9"
        Button9.Size = New System.Drawing.Size(43, 24)
        Button9.TabIndex = 104
        Button9.Text = "0"
        Button9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Button9.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Button8.BackColor = System.Drawing.SystemColors.InactiveBorder
        Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button8.ForeColor = System.Drawing.Color.DarkGreen
        Button8.Location = New System.Drawing.Point(72, 236)
        Button8.Name = "Button8"
        Button8.Size = New System.Drawing.Size(43, 24)
        Button8.TabIndex = 103
        Button8.Text = "0"
        Button8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Button8.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Button7.BackColor = System.Drawing.SystemColors.InactiveBorder
        Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button7.ForeColor = System.Drawing.Color.DarkGreen
        Button7.Location = New System.Drawing.Point(72, 212)
        Button7.Name = "Button7"
        Button7.Size = New System.Drawing.Size(43, 24)
        Button7.TabIndex = 102
        Button7.Text = "0"
        Button7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Button7.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Button6.BackColor = System.Drawing.SystemColors.InactiveBorder
        Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button6.ForeColor = System.Drawing.Color.DarkGreen
        Button6.Location = New System.Drawing.Point(72, 188)
        Button6.Name = "Button6"
        Button6.Size = New System.Drawing.Size(43, 24)
        Button6.TabIndex = 101
        Button6.Text = "0"
        Button6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Button6.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Button5.BackColor = System.Drawing.SystemColors.InactiveBorder
        Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button5.ForeColor = System.Drawing.Color.DarkGreen
        Button5.Location = New System.Drawing.Point(72, 164)
        Button5.Name = "Button5"
        Button5.Size = New System.Drawing.Size(43, 24)
        Button5.TabIndex = 100
        Button5.Text = "0"
        Button5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Button5.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Button4.BackColor = System.Drawing.SystemColors.InactiveBorder
        Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button4.ForeColor = System.Drawing.Color.DarkGreen
        Button4.Location = New System.Drawing.Point(72, 140)
        Button4.Name = "Button4"
        Button4.Size = New System.Drawing.Size(43, 24)
        Button4.TabIndex = 99
        Button4.Text = "0"
        Button4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Button3.BackColor = System.Drawing.SystemColors.InactiveBorder
        Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button3.ForeColor = System.Drawing.Color.DarkGreen
        Button3.Location = New System.Drawing.Point(72, 116)
        Button3.Name = "Button3"
        Button3.Size = New System.Drawing.Size(43, 24)
        Button3.TabIndex = 98
        Button3.Text = "0"
        Button3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Button2.BackColor = System.Drawing.SystemColors.InactiveBorder
        Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button2.ForeColor = System.Drawing.Color.DarkGreen
        Button2.Location = New System.Drawing.Point(72, 92)
        Button2.Name = "Button2"
        Button2.Size = New System.Drawing.Size(43, 24)
        Button2.TabIndex = 97
        Button2.Text = "0"
        Button2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Button1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button1.ForeColor = System.Drawing.Color.DarkGreen
        Button1.Location = New System.Drawing.Point(72, 68)
        Button1.Name = "Button1"
        Button1.Size = New System.Drawing.Size(43, 24)
        Button1.TabIndex = 96
        Button1.Text = "0"
        Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Button1.UseVisualStyleBackColor = False
        '
        'Label16
        '
        Label16.BackColor = System.Drawing.Color.DarkGreen
        Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label16.ForeColor = System.Drawing.Color.White
        Label16.Location = New System.Drawing.Point(404, 23)
        Label16.Margin = New System.Windows.Forms.Padding(0)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(54, 26)
        Label16.TabIndex = 95
        Label16.Text = "Console"
        Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Label17.BackColor = System.Drawing.Color.DarkGreen
        Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label17.ForeColor = System.Drawing.Color.White
        Label17.Location = New System.Drawing.Point(362, 23)
        Label17.Margin = New System.Windows.Forms.Padding(0)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(40, 26)
        Label17.TabIndex = 83
        Label17.Text = "Trap"
        Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Label19.BackColor = System.Drawing.Color.Indigo
        Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label19.ForeColor = System.Drawing.Color.White
        Label19.Location = New System.Drawing.Point(266, 23)
        Label19.Margin = New System.Windows.Forms.Padding(0)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(40, 26)
        Label19.TabIndex = 59
        Label19.Text = "DGM A"
        Label19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label14
        '
        Label14.BackColor = System.Drawing.Color.DarkGreen
        Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label14.ForeColor = System.Drawing.Color.White
        Label14.Location = New System.Drawing.Point(218, 23)
        Label14.Margin = New System.Windows.Forms.Padding(0)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(40, 26)
        Label14.TabIndex = 47
        Label14.Text = "Aux"
        Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Label15.BackColor = System.Drawing.Color.DarkGreen
        Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label15.ForeColor = System.Drawing.Color.White
        Label15.Location = New System.Drawing.Point(170, 23)
        Label15.Margin = New System.Windows.Forms.Padding(0)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(44, 26)
        Label15.TabIndex = 35
        Label15.Text = "Chiller"
        Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Label13.BackColor = System.Drawing.Color.DarkGreen
        Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label13.ForeColor = System.Drawing.Color.White
        Label13.Location = New System.Drawing.Point(120, 23)
        Label13.Margin = New System.Windows.Forms.Padding(0)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(44, 26)
        Label13.TabIndex = 23
        Label13.Text = "Probe"
        Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Label12.BackColor = System.Drawing.Color.DarkGreen
        Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label12.ForeColor = System.Drawing.Color.White
        Label12.Location = New System.Drawing.Point(74, 23)
        Label12.Margin = New System.Windows.Forms.Padding(0)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(40, 26)
        Label12.TabIndex = 11
        Label12.Text = "Stack"
        Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Calib_pt_11
        '
        Label_Calib_pt_11.BackColor = System.Drawing.SystemColors.Control
        Label_Calib_pt_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Calib_pt_11.ForeColor = System.Drawing.Color.DimGray
        Label_Calib_pt_11.Location = New System.Drawing.Point(52, 314)
        Label_Calib_pt_11.Name = "Label_Calib_pt_11"
        Label_Calib_pt_11.Size = New System.Drawing.Size(21, 16)
        Label_Calib_pt_11.TabIndex = 10
        Label_Calib_pt_11.Text = "°F"
        Label_Calib_pt_11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Calib_pt_10
        '
        Label_Calib_pt_10.BackColor = System.Drawing.SystemColors.Control
        Label_Calib_pt_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Calib_pt_10.ForeColor = System.Drawing.Color.DimGray
        Label_Calib_pt_10.Location = New System.Drawing.Point(52, 290)
        Label_Calib_pt_10.Name = "Label_Calib_pt_10"
        Label_Calib_pt_10.Size = New System.Drawing.Size(21, 16)
        Label_Calib_pt_10.TabIndex = 9
        Label_Calib_pt_10.Text = "°F"
        Label_Calib_pt_10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Calib_pt_9
        '
        Label_Calib_pt_9.BackColor = System.Drawing.SystemColors.Control
        Label_Calib_pt_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Calib_pt_9.ForeColor = System.Drawing.Color.DimGray
        Label_Calib_pt_9.Location = New System.Drawing.Point(52, 266)
        Label_Calib_pt_9.Name = "Label_Calib_pt_9"
        Label_Calib_pt_9.Size = New System.Drawing.Size(21, 16)
        Label_Calib_pt_9.TabIndex = 8
        Label_Calib_pt_9.Text = "°F"
        Label_Calib_pt_9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Calib_pt_8
        '
        Label_Calib_pt_8.BackColor = System.Drawing.SystemColors.Control
        Label_Calib_pt_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Calib_pt_8.ForeColor = System.Drawing.Color.DimGray
        Label_Calib_pt_8.Location = New System.Drawing.Point(52, 242)
        Label_Calib_pt_8.Name = "Label_Calib_pt_8"
        Label_Calib_pt_8.Size = New System.Drawing.Size(21, 16)
        Label_Calib_pt_8.TabIndex = 7
        Label_Calib_pt_8.Text = "°F"
        Label_Calib_pt_8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Calib_pt_7
        '
        Label_Calib_pt_7.BackColor = System.Drawing.SystemColors.Control
        Label_Calib_pt_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Calib_pt_7.ForeColor = System.Drawing.Color.DimGray
        Label_Calib_pt_7.Location = New System.Drawing.Point(52, 218)
        Label_Calib_pt_7.Name = "Label_Calib_pt_7"
        Label_Calib_pt_7.Size = New System.Drawing.Size(21, 16)
        Label_Calib_pt_7.TabIndex = 6
        Label_Calib_pt_7.Text = "°F"
        Label_Calib_pt_7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Calib_pt_6
        '
        Label_Calib_pt_6.BackColor = System.Drawing.SystemColors.Control
        Label_Calib_pt_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Calib_pt_6.ForeColor = System.Drawing.Color.DimGray
        Label_Calib_pt_6.Location = New System.Drawing.Point(52, 194)
        Label_Calib_pt_6.Name = "Label_Calib_pt_6"
        Label_Calib_pt_6.Size = New System.Drawing.Size(21, 16)
        Label_Calib_pt_6.TabIndex = 5
        Label_Calib_pt_6.Text = "°F"
        Label_Calib_pt_6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Calib_pt_5
        '
        Label_Calib_pt_5.BackColor = System.Drawing.SystemColors.Control
        Label_Calib_pt_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Calib_pt_5.ForeColor = System.Drawing.Color.DimGray
        Label_Calib_pt_5.Location = New System.Drawing.Point(52, 170)
        Label_Calib_pt_5.Name = "Label_Calib_pt_5"
        Label_Calib_pt_5.Size = New System.Drawing.Size(21, 16)
        Label_Calib_pt_5.TabIndex = 4
        Label_Calib_pt_5.Text = "°F"
        Label_Calib_pt_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Calib_pt_4
        '
        Label_Calib_pt_4.BackColor = System.Drawing.SystemColors.Control
        Label_Calib_pt_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Calib_pt_4.ForeColor = System.Drawing.Color.DimGray
        Label_Calib_pt_4.Location = New System.Drawing.Point(52, 146)
        Label_Calib_pt_4.Name = "Label_Calib_pt_4"
        Label_Calib_pt_4.Size = New System.Drawing.Size(21, 16)
        Label_Calib_pt_4.TabIndex = 3
        Label_Calib_pt_4.Text = "°F"
        Label_Calib_pt_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Calib_pt_3
        '
        Label_Calib_pt_3.BackColor = System.Drawing.SystemColors.Control
        Label_Calib_pt_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Calib_pt_3.ForeColor = System.Drawing.Color.DimGray
        Label_Calib_pt_3.Location = New System.Drawing.Point(52, 122)
        Label_Calib_pt_3.Name = "Label_Calib_pt_3"
        Label_Calib_pt_3.Size = New System.Drawing.Size(21, 16)
        Label_Calib_pt_3.TabIndex = 2
        Label_Calib_pt_3.Text = "°F"
        Label_Calib_pt_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Calib_pt_2
        '
        Label_Calib_pt_2.BackColor = System.Drawing.SystemColors.Control
        Label_Calib_pt_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Calib_pt_2.ForeColor = System.Drawing.Color.DimGray
        Label_Calib_pt_2.Location = New System.Drawing.Point(52, 98)
        Label_Calib_pt_2.Name = "Label_Calib_pt_2"
        Label_Calib_pt_2.Size = New System.Drawing.Size(21, 16)
        Label_Calib_pt_2.TabIndex = 1
        Label_Calib_pt_2.Text = "°F"
        Label_Calib_pt_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Calib_pt_1
        '
        Label_Calib_pt_1.BackColor = System.Drawing.SystemColors.Control
        Label_Calib_pt_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Calib_pt_1.ForeColor = System.Drawing.Color.DimGray
        Label_Calib_pt_1.Location = New System.Drawing.Point(52, 74)
        Label_Calib_pt_1.Name = "Label_Calib_pt_1"
        Label_Calib_pt_1.Size = New System.Drawing.Size(21, 16)
        Label_Calib_pt_1.TabIndex = 0
        Label_Calib_pt_1.Text = "°F"
        Label_Calib_pt_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label22
        '
        Label22.BackColor = System.Drawing.SystemColors.Control
        Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label22.ForeColor = System.Drawing.Color.Black
        Label22.Location = New System.Drawing.Point(18, 32)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(56, 16)
        Label22.TabIndex = 186
        Label22.Text = "Current"
        Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer1
        '
        Timer1.Enabled = True
        '
        'GroupBox2
        '
        GroupBox2.BackColor = System.Drawing.SystemColors.ScrollBar
        GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox2.ForeColor = System.Drawing.Color.Black
        GroupBox2.Location = New System.Drawing.Point(487, 121)
        GroupBox2.Name = "GroupBox2"
        GroupBox2.Size = New System.Drawing.Size(296, 21)
        GroupBox2.TabIndex = 3
        GroupBox2.TabStop = False
        GroupBox2.Text = "Mass Flow"
        '
        'TextBox_Mass_B
        '
        TextBox_Mass_B.BackColor = System.Drawing.SystemColors.Control
        TextBox_Mass_B.BorderStyle = System.Windows.Forms.BorderStyle.None
        TextBox_Mass_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Mass_B.ForeColor = System.Drawing.Color.MediumVioletRed
        TextBox_Mass_B.Location = New System.Drawing.Point(679, 163)
        TextBox_Mass_B.Name = "TextBox_Mass_B"
        TextBox_Mass_B.ReadOnly = True
        TextBox_Mass_B.Size = New System.Drawing.Size(40, 16)
        TextBox_Mass_B.TabIndex = 189
        TextBox_Mass_B.Text = "1234"
        TextBox_Mass_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_Mass_A
        '
        TextBox_Mass_A.BackColor = System.Drawing.SystemColors.Control
        TextBox_Mass_A.BorderStyle = System.Windows.Forms.BorderStyle.None
        TextBox_Mass_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Mass_A.ForeColor = System.Drawing.Color.MediumVioletRed
        TextBox_Mass_A.Location = New System.Drawing.Point(567, 163)
        TextBox_Mass_A.Name = "TextBox_Mass_A"
        TextBox_Mass_A.ReadOnly = True
        TextBox_Mass_A.Size = New System.Drawing.Size(40, 16)
        TextBox_Mass_A.TabIndex = 184
        TextBox_Mass_A.Text = "1234"
        TextBox_Mass_A.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label29
        '
        Label29.BackColor = System.Drawing.Color.RoyalBlue
        Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label29.ForeColor = System.Drawing.Color.White
        Label29.Location = New System.Drawing.Point(655, 147)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(88, 16)
        Label29.TabIndex = 188
        Label29.Text = "CH B"
        Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Label27.BackColor = System.Drawing.Color.Indigo
        Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label27.ForeColor = System.Drawing.Color.White
        Label27.Location = New System.Drawing.Point(543, 147)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(88, 16)
        Label27.TabIndex = 11
        Label27.Text = "CH A"
        Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label55
        '
        Label55.BackColor = System.Drawing.SystemColors.Control
        Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label55.ForeColor = System.Drawing.Color.Black
        Label55.Location = New System.Drawing.Point(647, 165)
        Label55.Name = "Label55"
        Label55.Size = New System.Drawing.Size(128, 16)
        Label55.TabIndex = 221
        Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label54
        '
        Label54.BackColor = System.Drawing.SystemColors.Control
        Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label54.ForeColor = System.Drawing.Color.Black
        Label54.Location = New System.Drawing.Point(687, 141)
        Label54.Name = "Label54"
        Label54.Size = New System.Drawing.Size(88, 24)
        Label54.TabIndex = 220
        Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Label53.BackColor = System.Drawing.SystemColors.Control
        Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label53.ForeColor = System.Drawing.Color.Black
        Label53.Location = New System.Drawing.Point(519, 165)
        Label53.Name = "Label53"
        Label53.Size = New System.Drawing.Size(136, 16)
        Label53.TabIndex = 219
        Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label52
        '
        Label52.BackColor = System.Drawing.SystemColors.Control
        Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label52.ForeColor = System.Drawing.Color.Black
        Label52.Location = New System.Drawing.Point(559, 149)
        Label52.Name = "Label52"
        Label52.Size = New System.Drawing.Size(96, 16)
        Label52.TabIndex = 218
        Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox_Mass_A_sccm_5
        '
        TextBox_Mass_A_sccm_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Mass_A_sccm_5.ForeColor = System.Drawing.Color.Indigo
        TextBox_Mass_A_sccm_5.Location = New System.Drawing.Point(591, 306)
        TextBox_Mass_A_sccm_5.Name = "TextBox_Mass_A_sccm_5"
        TextBox_Mass_A_sccm_5.Size = New System.Drawing.Size(40, 21)
        TextBox_Mass_A_sccm_5.TabIndex = 207
        TextBox_Mass_A_sccm_5.Text = "1000"
        '
        'TextBox_Mass_A_sccm_1
        '
        TextBox_Mass_A_sccm_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Mass_A_sccm_1.ForeColor = System.Drawing.Color.Indigo
        TextBox_Mass_A_sccm_1.Location = New System.Drawing.Point(591, 205)
        TextBox_Mass_A_sccm_1.Name = "TextBox_Mass_A_sccm_1"
        TextBox_Mass_A_sccm_1.Size = New System.Drawing.Size(40, 21)
        TextBox_Mass_A_sccm_1.TabIndex = 205
        TextBox_Mass_A_sccm_1.Text = "200"
        '
        'TextBox_Mass_B_sccm_1
        '
        TextBox_Mass_B_sccm_1.BackColor = System.Drawing.Color.Lavender
        TextBox_Mass_B_sccm_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Mass_B_sccm_1.ForeColor = System.Drawing.Color.MediumBlue
        TextBox_Mass_B_sccm_1.Location = New System.Drawing.Point(697, 205)
        TextBox_Mass_B_sccm_1.Name = "TextBox_Mass_B_sccm_1"
        TextBox_Mass_B_sccm_1.Size = New System.Drawing.Size(40, 21)
        TextBox_Mass_B_sccm_1.TabIndex = 213
        TextBox_Mass_B_sccm_1.Text = "200"
        '
        'TextBox_Mass_B_sccm_5
        '
        TextBox_Mass_B_sccm_5.BackColor = System.Drawing.Color.Lavender
        TextBox_Mass_B_sccm_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

    End Sub

#End Region

End Class
