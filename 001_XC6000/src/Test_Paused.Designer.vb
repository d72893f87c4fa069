<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Test_Paused
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.CheckBox_Power_Fail = New System.Windows.Forms.CheckBox
        Me.CheckBox_Alarm_Pause = New System.Windows.Forms.CheckBox
        Me.CheckBox_Modbus = New System.Windows.Forms.CheckBox
        Me.CheckBox_Auto_Pause = New System.Windows.Forms.CheckBox
        Me.CheckBox_Manual_Pause = New System.Windows.Forms.CheckBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Button_Close = New System.Windows.Forms.Button
        Me.Label_Count_Down = New System.Windows.Forms.Label
        Me.Label_Auto_Pause_Msg = New System.Windows.Forms.Label
        Me.Button_Close_Resume = New System.Windows.Forms.Button
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel_Test_Pause = New System.Windows.Forms.Panel
        Me.CheckBox_External_Pause_ = New System.Windows.Forms.CheckBox
        Me.Panel_Test_Pause.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 200
        '
        'CheckBox_Power_Fail
        '
        Me.CheckBox_Power_Fail.AutoSize = True
        Me.CheckBox_Power_Fail.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_Power_Fail.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_Power_Fail.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_Power_Fail.Location = New System.Drawing.Point(64, 136)
        Me.CheckBox_Power_Fail.Name = "CheckBox_Power_Fail"
        Me.CheckBox_Power_Fail.Size = New System.Drawing.Size(151, 24)
        Me.CheckBox_Power_Fail.TabIndex = 686
        Me.CheckBox_Power_Fail.Text = "Power-Fail Pause"
        Me.CheckBox_Power_Fail.UseVisualStyleBackColor = False
        '
        'CheckBox_Alarm_Pause
        '
        Me.CheckBox_Alarm_Pause.AutoSize = True
        Me.CheckBox_Alarm_Pause.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_Alarm_Pause.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_Alarm_Pause.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_Alarm_Pause.Location = New System.Drawing.Point(64, 88)
        Me.CheckBox_Alarm_Pause.Name = "CheckBox_Alarm_Pause"
        Me.CheckBox_Alarm_Pause.Size = New System.Drawing.Size(118, 24)
        Me.CheckBox_Alarm_Pause.TabIndex = 684
        Me.CheckBox_Alarm_Pause.Text = "Alarm Pause"
        Me.CheckBox_Alarm_Pause.UseVisualStyleBackColor = False
        '
        'CheckBox_Modbus
        '
        Me.CheckBox_Modbus.AutoSize = True
        Me.CheckBox_Modbus.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_Modbus.Enabled = False
        Me.CheckBox_Modbus.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_Modbus.Location = New System.Drawing.Point(64, 161)
        Me.CheckBox_Modbus.Name = "CheckBox_Modbus"
        Me.CheckBox_Modbus.Size = New System.Drawing.Size(85, 24)
        Me.CheckBox_Modbus.TabIndex = 683
        Me.CheckBox_Modbus.Text = "Modbus"
        Me.CheckBox_Modbus.UseVisualStyleBackColor = False
        '
        'CheckBox_Auto_Pause
        '
        Me.CheckBox_Auto_Pause.AutoSize = True
        Me.CheckBox_Auto_Pause.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_Auto_Pause.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_Auto_Pause.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox_Auto_Pause.Location = New System.Drawing.Point(64, 63)
        Me.CheckBox_Auto_Pause.Name = "CheckBox_Auto_Pause"
        Me.CheckBox_Auto_Pause.Size = New System.Drawing.Size(111, 24)
        Me.CheckBox_Auto_Pause.TabIndex = 682
        Me.CheckBox_Auto_Pause.Text = "Auto Pause"
        Me.CheckBox_Auto_Pause.UseVisualStyleBackColor = False
        '
        'CheckBox_Manual_Pause
        '
        Me.CheckBox_Manual_Pause.AutoSize = True
        Me.CheckBox_Manual_Pause.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_Manual_Pause.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_Manual_Pause.Location = New System.Drawing.Point(64, 39)
        Me.CheckBox_Manual_Pause.Name = "CheckBox_Manual_Pause"
        Me.CheckBox_Manual_Pause.Size = New System.Drawing.Size(134, 24)
        Me.CheckBox_Manual_Pause.TabIndex = 681
        Me.CheckBox_Manual_Pause.Text = "Manual_Pause"
        Me.CheckBox_Manual_Pause.UseVisualStyleBackColor = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(45, 7)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(173, 20)
        Me.Label29.TabIndex = 679
        Me.Label29.Text = "Test Pause STATUS"
        '
        'Button_Close
        '
        Me.Button_Close.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Close.Location = New System.Drawing.Point(178, 356)
        Me.Button_Close.Name = "Button_Close"
        Me.Button_Close.Size = New System.Drawing.Size(75, 31)
        Me.Button_Close.TabIndex = 688
        Me.Button_Close.Text = "Close"
        Me.Button_Close.UseVisualStyleBackColor = True
        '
        'Label_Count_Down
        '
        Me.Label_Count_Down.BackColor = System.Drawing.Color.Yellow
        Me.Label_Count_Down.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Count_Down.Font = New System.Drawing.Font("Microsoft Sans Serif", 35.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Count_Down.ForeColor = System.Drawing.Color.Blue
        Me.Label_Count_Down.Location = New System.Drawing.Point(60, 30)
        Me.Label_Count_Down.Name = "Label_Count_Down"
        Me.Label_Count_Down.Size = New System.Drawing.Size(151, 114)
        Me.Label_Count_Down.TabIndex = 689
        Me.Label_Count_Down.Text = "99 m 99 s"
        Me.Label_Count_Down.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_Count_Down.Visible = False
        '
        'Label_Auto_Pause_Msg
        '
        Me.Label_Auto_Pause_Msg.BackColor = System.Drawing.Color.Transparent
        Me.Label_Auto_Pause_Msg.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Auto_Pause_Msg.ForeColor = System.Drawing.Color.Blue
        Me.Label_Auto_Pause_Msg.Location = New System.Drawing.Point(0, 5)
        Me.Label_Auto_Pause_Msg.Name = "Label_Auto_Pause_Msg"
        Me.Label_Auto_Pause_Msg.Size = New System.Drawing.Size(273, 20)
        Me.Label_Auto_Pause_Msg.TabIndex = 690
        Me.Label_Auto_Pause_Msg.Text = "Seconds Before Auto RESUME"
        Me.Label_Auto_Pause_Msg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_Auto_Pause_Msg.Visible = False
        '
        'Button_Close_Resume
        '
        Me.Button_Close_Resume.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Close_Resume.Location = New System.Drawing.Point(19, 356)
        Me.Button_Close_Resume.Name = "Button_Close_Resume"
        Me.Button_Close_Resume.Size = New System.Drawing.Size(153, 31)
        Me.Button_Close_Resume.TabIndex = 691
        Me.Button_Close_Resume.Text = "Close / Resume"
        Me.Button_Close_Resume.UseVisualStyleBackColor = True
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 1000
        '
        'Panel_Test_Pause
        '
        Me.Panel_Test_Pause.BackColor = System.Drawing.Color.Transparent
        Me.Panel_Test_Pause.Controls.Add(Me.Label_Count_Down)
        Me.Panel_Test_Pause.Controls.Add(Me.Label_Auto_Pause_Msg)
        Me.Panel_Test_Pause.Location = New System.Drawing.Point(0, 192)
        Me.Panel_Test_Pause.Name = "Panel_Test_Pause"
        Me.Panel_Test_Pause.Size = New System.Drawing.Size(272, 155)
        Me.Panel_Test_Pause.TabIndex = 692
        '
        'CheckBox_External_Pause_
        '
        Me.CheckBox_External_Pause_.AutoSize = True
        Me.CheckBox_External_Pause_.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_External_Pause_.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_External_Pause_.Location = New System.Drawing.Point(64, 112)
        Me.CheckBox_External_Pause_.Name = "CheckBox_External_Pause_"
        Me.CheckBox_External_Pause_.Size = New System.Drawing.Size(135, 24)
        Me.CheckBox_External_Pause_.TabIndex = 693
        Me.CheckBox_External_Pause_.Text = "External Pause"
        Me.CheckBox_External_Pause_.UseVisualStyleBackColor = False
        '
        'Test_Paused
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.BackgroundImage = My.Resources.Resources.background_textures_0441
        Me.ClientSize = New System.Drawing.Size(272, 399)
        Me.ControlBox = False
        Me.Controls.Add(Me.CheckBox_External_Pause_)
        Me.Controls.Add(Me.Panel_Test_Pause)
        Me.Controls.Add(Me.Button_Close_Resume)
        Me.Controls.Add(Me.Button_Close)
        Me.Controls.Add(Me.CheckBox_Power_Fail)
        Me.Controls.Add(Me.CheckBox_Alarm_Pause)
        Me.Controls.Add(Me.CheckBox_Modbus)
        Me.Controls.Add(Me.CheckBox_Auto_Pause)
        Me.Controls.Add(Me.CheckBox_Manual_Pause)
        Me.Controls.Add(Me.Label29)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximumSize = New System.Drawing.Size(278, 427)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(278, 322)
        Me.Name = "Test_Paused"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Test_Paused"
        Me.TopMost = True
        Me.Panel_Test_Pause.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents CheckBox_Power_Fail As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Alarm_Pause As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Modbus As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Auto_Pause As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Manual_Pause As System.Windows.Forms.CheckBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Button_Close As System.Windows.Forms.Button
    Friend WithEvents Label_Count_Down As System.Windows.Forms.Label
    Friend WithEvents Label_Auto_Pause_Msg As System.Windows.Forms.Label
    Friend WithEvents Button_Close_Resume As System.Windows.Forms.Button
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Panel_Test_Pause As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_External_Pause_ As System.Windows.Forms.CheckBox
End Class
