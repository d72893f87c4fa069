Partial Class Calibrate_MF
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponentPart6()
    '
    'Label2
    '
    Me.Label2.TabIndex = 1614
    Me.Label2.Text = "[ Std. ]"
    Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'Button_Transfer
    '
    Me.Button_Transfer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Button_Transfer.Location = New System.Drawing.Point(710, 503)
    Me.Button_Transfer.Name = "Button_Transfer"
    Me.Button_Transfer.Size = New System.Drawing.Size(99, 20)
    Me.Button_Transfer.TabIndex = 1612
    Me.Button_Transfer.Text = ">>>>"
    Me.Button_Transfer.UseVisualStyleBackColor = True
    Me.Button_Transfer.Visible = False
    '
    'Label4
    '
    Me.Label4.BackColor = System.Drawing.Color.Transparent
    Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label4.ForeColor = System.Drawing.Color.Black
    Me.Label4.Location = New System.Drawing.Point(3, 1)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(155, 20)
    Me.Label4.TabIndex = 1664
    Me.Label4.Text = "Calibration Method:"
    Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'RadioButton_Sel_Int_DGM
    '
    Me.RadioButton_Sel_Int_DGM.AutoSize = True
    Me.RadioButton_Sel_Int_DGM.Enabled = False
    Me.RadioButton_Sel_Int_DGM.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.RadioButton_Sel_Int_DGM.Location = New System.Drawing.Point(286, 1)
    Me.RadioButton_Sel_Int_DGM.Name = "RadioButton_Sel_Int_DGM"
    Me.RadioButton_Sel_Int_DGM.Size = New System.Drawing.Size(121, 21)
    Me.RadioButton_Sel_Int_DGM.TabIndex = 1666
    Me.RadioButton_Sel_Int_DGM.Text = "Internal DGM"
    Me.RadioButton_Sel_Int_DGM.UseVisualStyleBackColor = True
    '
    'RadioButton_Sel_RFD
    '
    Me.RadioButton_Sel_RFD.AutoSize = True
    Me.RadioButton_Sel_RFD.Checked = True
    Me.RadioButton_Sel_RFD.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.RadioButton_Sel_RFD.Location = New System.Drawing.Point(165, 1)
    Me.RadioButton_Sel_RFD.Name = "RadioButton_Sel_RFD"
    Me.RadioButton_Sel_RFD.Size = New System.Drawing.Size(111, 21)
    Me.RadioButton_Sel_RFD.TabIndex = 1665
    Me.RadioButton_Sel_RFD.TabStop = True
    Me.RadioButton_Sel_RFD.Text = "RFD Device"
    Me.RadioButton_Sel_RFD.UseVisualStyleBackColor = True
    '
    'Panel_Select
    '
    Me.Panel_Select.Controls.Add(Me.RadioButton_Sel_Int_DGM)
    Me.Panel_Select.Controls.Add(Me.Label4)
    Me.Panel_Select.Controls.Add(Me.RadioButton_Sel_RFD)
    Me.Panel_Select.Location = New System.Drawing.Point(39, 1)
    Me.Panel_Select.Name = "Panel_Select"
    Me.Panel_Select.Size = New System.Drawing.Size(419, 22)
    Me.Panel_Select.TabIndex = 1667
    '
    'TextBox_Max_Wait
    '
    Me.TextBox_Max_Wait.BackColor = System.Drawing.Color.LemonChiffon
    Me.TextBox_Max_Wait.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox_Max_Wait.ForeColor = System.Drawing.Color.Black
    Me.TextBox_Max_Wait.Location = New System.Drawing.Point(278, 57)
    Me.TextBox_Max_Wait.Name = "TextBox_Max_Wait"
    Me.TextBox_Max_Wait.Size = New System.Drawing.Size(47, 23)
    Me.TextBox_Max_Wait.TabIndex = 1855
    Me.TextBox_Max_Wait.Text = "2"
    Me.TextBox_Max_Wait.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'Label5
    '
    Me.Label5.BackColor = System.Drawing.Color.Transparent
    Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label5.ForeColor = System.Drawing.Color.Black
    Me.Label5.Location = New System.Drawing.Point(26, 59)
    Me.Label5.Name = "Label5"
    Me.Label5.Size = New System.Drawing.Size(250, 20)
    Me.Label5.TabIndex = 1856
    Me.Label5.Text = "Maximum wait time for ADC to stablized:"
    Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'Label6
    '
    Me.Label6.AutoSize = True
    Me.Label6.BackColor = System.Drawing.Color.Transparent
    Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label6.ForeColor = System.Drawing.Color.Black
    Me.Label6.Location = New System.Drawing.Point(331, 60)
    Me.Label6.Name = "Label6"
    Me.Label6.Size = New System.Drawing.Size(44, 17)
    Me.Label6.TabIndex = 1857
    Me.Label6.Text = "(sec.)"
    Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Button_Save_End
    '
    Me.Button_Save_End.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Button_Save_End.Location = New System.Drawing.Point(621, 526)
    Me.Button_Save_End.Name = "Button_Save_End"
    Me.Button_Save_End.Size = New System.Drawing.Size(167, 24)
    Me.Button_Save_End.TabIndex = 1858
    Me.Button_Save_End.Text = "Commit Changes - Exit"
    Me.Button_Save_End.UseVisualStyleBackColor = True
    Me.Button_Save_End.Visible = False
    '
    'Label10
    '
    Me.Label10.BackColor = System.Drawing.Color.Green
    Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 32.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label10.ForeColor = System.Drawing.Color.White
    Me.Label10.Location = New System.Drawing.Point(4, 5)
    Me.Label10.Name = "Label10"
    Me.Label10.Size = New System.Drawing.Size(174, 57)
    Me.Label10.TabIndex = 1862
    Me.Label10.Text = "DONE!"
    Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Panel_Done
    '
    Me.Panel_Done.BackColor = System.Drawing.Color.Yellow
    Me.Panel_Done.Controls.Add(Me.Label10)
    Me.Panel_Done.Location = New System.Drawing.Point(473, 16)
    Me.Panel_Done.Name = "Panel_Done"
    Me.Panel_Done.Size = New System.Drawing.Size(181, 67)
    Me.Panel_Done.TabIndex = 1863
    Me.Panel_Done.Visible = False
    '
    'TextBox_Debug
    '
    Me.TextBox_Debug.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox_Debug.Location = New System.Drawing.Point(10, 587)
    Me.TextBox_Debug.Name = "TextBox_Debug"
    Me.TextBox_Debug.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
    Me.TextBox_Debug.Size = New System.Drawing.Size(484, 21)
    Me.TextBox_Debug.TabIndex = 1140
    '
    'Button_Trans_ADC
    '
    Me.Button_Trans_ADC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Button_Trans_ADC.ForeColor = System.Drawing.Color.Black
    Me.Button_Trans_ADC.Location = New System.Drawing.Point(6, 527)
    Me.Button_Trans_ADC.Name = "Button_Trans_ADC"
    Me.Button_Trans_ADC.Size = New System.Drawing.Size(274, 22)
    Me.Button_Trans_ADC.TabIndex = 1864
    Me.Button_Trans_ADC.Text = "Transfer Current Mass Flow Values to the Target ADCs"
    Me.Button_Trans_ADC.UseVisualStyleBackColor = True
    Me.Button_Trans_ADC.Visible = False
    '
    'Label_Version
    '
    Me.Label_Version.BackColor = System.Drawing.Color.Transparent
    Me.Label_Version.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label_Version.ForeColor = System.Drawing.Color.Black
    Me.Label_Version.Location = New System.Drawing.Point(543, 2)
    Me.Label_Version.Name = "Label_Version"
    Me.Label_Version.Size = New System.Drawing.Size(145, 13)
    Me.Label_Version.TabIndex = 1615
    Me.Label_Version.Text = "Ver.:"
    Me.Label_Version.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'Label8
    '
    Me.Label8.BackColor = System.Drawing.Color.Transparent
    Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8.ForeColor = System.Drawing.Color.Black
    Me.Label8.Location = New System.Drawing.Point(470, 59)
    Me.Label8.Name = "Label8"
    Me.Label8.Size = New System.Drawing.Size(143, 20)
    Me.Label8.TabIndex = 1866
    Me.Label8.Text = "DGM Capacity (cc):"
    Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'TextBox_DGM_Capacity
    '
    Me.TextBox_DGM_Capacity.BackColor = System.Drawing.Color.LemonChiffon
    Me.TextBox_DGM_Capacity.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox_DGM_Capacity.ForeColor = System.Drawing.Color.Black
    Me.TextBox_DGM_Capacity.Location = New System.Drawing.Point(615, 57)
    Me.TextBox_DGM_Capacity.Name = "TextBox_DGM_Capacity"
    Me.TextBox_DGM_Capacity.Size = New System.Drawing.Size(47, 23)
    Me.TextBox_DGM_Capacity.TabIndex = 1865
    Me.TextBox_DGM_Capacity.Text = "700"
    Me.TextBox_DGM_Capacity.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'Calibrate_MF
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.Color.LightSlateGray
    Me.ClientSize = New System.Drawing.Size(960, 551)
    Me.ControlBox = False
    Me.Controls.Add(Me.Panel_Done)
    Me.Controls.Add(Me.Label8)
    Me.Controls.Add(Me.TextBox_DGM_Capacity)
    Me.Controls.Add(Me.Button_ReCal_Flow)
    Me.Controls.Add(Me.Button_Start)
    Me.Controls.Add(Me.Button_Trans_ADC)
    Me.Controls.Add(Me.Label_Progress)
    Me.Controls.Add(Me.TextBox_Debug)
    Me.Controls.Add(Me.Label7)
    Me.Controls.Add(Me.Button_Save_End)
    Me.Controls.Add(Me.Button_Transfer)
    Me.Controls.Add(Me.Label6)
    Me.Controls.Add(Me.Label5)
    Me.Controls.Add(Me.TextBox_Max_Wait)
    Me.Controls.Add(Me.Panel_Select)
    Me.Controls.Add(Me.Panel_Vales)
    Me.Controls.Add(Me.Panel_Mass_Flow)
    Me.Controls.Add(Me.Panel_Main)
    Me.Controls.Add(Me.Panel_RFD)
    Me.Controls.Add(Me.Button_End)
    Me.Controls.Add(Me.Label_Version)
    Me.MinimizeBox = False
    Me.Name = "Calibrate_MF"
    Me.Text = "Calibrate_MF"
    Me.Panel_Mass_Flow.ResumeLayout(False)
    Me.Panel_Mass_Flow.PerformLayout()
    Me.Panel_Flow.ResumeLayout(False)
    Me.Panel_Flow.PerformLayout()
    CType(Me.TrackBar_Por_A, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TrackBar_Por_B, System.ComponentModel.ISupportInitialize).EndInit()
    Me.Panel_Vales.ResumeLayout(False)
    Me.Panel_Vales.PerformLayout()
    CType(Me.TrackBar_Pump_A, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TrackBar_Pump_B, System.ComponentModel.ISupportInitialize).EndInit()
    Me.Panel_RFD.ResumeLayout(False)
    Me.Panel_RFD.PerformLayout()
    Me.Panel_Main.ResumeLayout(False)
    Me.Panel_Main.PerformLayout()
    Me.Panel_Select.ResumeLayout(False)
    Me.Panel_Select.PerformLayout()
    Me.Panel_Done.ResumeLayout(False)
    Me.ResumeLayout(False)
    Me.PerformLayout()

End Sub
End Class
