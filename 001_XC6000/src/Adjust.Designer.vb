<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Adjust
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label_Add_To_Flow_Rate2 As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.GroupBox_Heat = New System.Windows.Forms.GroupBox
        Me.TextBox_Temp_Relative = New System.Windows.Forms.TextBox
        Me.Label_Heater_Set_Above = New System.Windows.Forms.Label
        Me.Label_Heater_New_Set_Pt = New System.Windows.Forms.Label
        Me.Label_Temp_Default = New System.Windows.Forms.Label
        Me.Label_Heater_Pro_Setpt = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox_Temper_Absolute = New System.Windows.Forms.TextBox
        Me.Label_Relative = New System.Windows.Forms.Label
        Me.Label_Absolute = New System.Windows.Forms.Label
        Me.RadioButton_Temp_Relative = New System.Windows.Forms.RadioButton
        Me.RadioButton_Temp_Absolute = New System.Windows.Forms.RadioButton
        Me.RadioButton_Temp_Default = New System.Windows.Forms.RadioButton
        Me.Button_Apply_Temp = New System.Windows.Forms.Button
        Me.Label_Temp_Target = New System.Windows.Forms.Label
        Me.GroupBox_Flow = New System.Windows.Forms.GroupBox
        Me.Button_Apply_Flow_Adj = New System.Windows.Forms.Button
        Me.Button_Change_Flow_Type = New System.Windows.Forms.Button
        Me.TextBox_Flow_Adj = New System.Windows.Forms.TextBox
        Me.Label_Current_Target = New System.Windows.Forms.Label
        Me.Label_Flow_Type = New System.Windows.Forms.Label
        Me.Label_Est_Flow = New System.Windows.Forms.Label
        Me.Label_Current_Target_Flow_Rate = New System.Windows.Forms.Label
        Me.Label_Add_to_Flow_Rate = New System.Windows.Forms.Label
        Me.Label_Flow = New System.Windows.Forms.Label
        Me.Label_Add_To_Flow_Rate2 = New System.Windows.Forms.Label
        Me.Timer_Adjust = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TextBox_Dur_Hr = New System.Windows.Forms.TextBox
        Me.TextBox_Dur_Min = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBox_Dur_Day = New System.Windows.Forms.TextBox
        Me.Button_New_Test_Duration = New System.Windows.Forms.Button
        Me.GroupBox_Dis_Act_Alrms = New System.Windows.Forms.GroupBox
        Me.CheckBox_AL_OR_Aux_Temp = New System.Windows.Forms.CheckBox
        Me.CheckBox_AL_OR_Chiller_Temp = New System.Windows.Forms.CheckBox
        Me.CheckBox_AL_OR_Trap_Probe_Temp = New System.Windows.Forms.CheckBox
        Me.CheckBox_Gb_AL_OR_Cur_Loop = New System.Windows.Forms.CheckBox
        Me.CheckBox_AL_OR_Modbus = New System.Windows.Forms.CheckBox
        Me.CheckBox_AL_OR_Vac_Hi = New System.Windows.Forms.CheckBox
        Me.CheckBox_AL_OR_Flow_Tol = New System.Windows.Forms.CheckBox
        Me.Button_Dis_Act_Alrms = New System.Windows.Forms.Button
        Me.Button_Return = New System.Windows.Forms.Button
        Me.Button_Help_Me = New System.Windows.Forms.Button
        Me.GroupBox_Heat.SuspendLayout()
        Me.GroupBox_Flow.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox_Dis_Act_Alrms.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox_Heat
        '
        Me.GroupBox_Heat.BackColor = System.Drawing.Color.PeachPuff
        Me.GroupBox_Heat.Controls.Add(Me.TextBox_Temp_Relative)
        Me.GroupBox_Heat.Controls.Add(Me.Label_Heater_Set_Above)
        Me.GroupBox_Heat.Controls.Add(Me.Label_Heater_New_Set_Pt)
        Me.GroupBox_Heat.Controls.Add(Me.Label_Temp_Default)
        Me.GroupBox_Heat.Controls.Add(Me.Label_Heater_Pro_Setpt)
        Me.GroupBox_Heat.Controls.Add(Me.Label4)
        Me.GroupBox_Heat.Controls.Add(Me.TextBox_Temper_Absolute)
        Me.GroupBox_Heat.Controls.Add(Me.Label_Relative)
        Me.GroupBox_Heat.Controls.Add(Me.Label_Absolute)
        Me.GroupBox_Heat.Controls.Add(Me.RadioButton_Temp_Relative)
        Me.GroupBox_Heat.Controls.Add(Me.RadioButton_Temp_Absolute)
        Me.GroupBox_Heat.Controls.Add(Me.RadioButton_Temp_Default)
        Me.GroupBox_Heat.Controls.Add(Me.Button_Apply_Temp)
        Me.GroupBox_Heat.Controls.Add(Me.Label_Temp_Target)
        Me.GroupBox_Heat.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_Heat.Location = New System.Drawing.Point(-1, 2)
        Me.GroupBox_Heat.Name = "GroupBox_Heat"
        Me.GroupBox_Heat.Size = New System.Drawing.Size(412, 154)
        Me.GroupBox_Heat.TabIndex = 0
        Me.GroupBox_Heat.TabStop = False
        Me.GroupBox_Heat.Text = "Trap and Probe Heaters Setpoint Adjust"
        '
        'TextBox_Temp_Relative
        '
        Me.TextBox_Temp_Relative.Enabled = False
        Me.TextBox_Temp_Relative.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Temp_Relative.Location = New System.Drawing.Point(119, 68)
        Me.TextBox_Temp_Relative.Name = "TextBox_Temp_Relative"
        Me.TextBox_Temp_Relative.Size = New System.Drawing.Size(22, 23)
        Me.TextBox_Temp_Relative.TabIndex = 6
        '
        'Label_Heater_Set_Above
        '
        Me.Label_Heater_Set_Above.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Heater_Set_Above.Location = New System.Drawing.Point(51, 67)
        Me.Label_Heater_Set_Above.Name = "Label_Heater_Set_Above"
        Me.Label_Heater_Set_Above.Size = New System.Drawing.Size(65, 23)
        Me.Label_Heater_Set_Above.TabIndex = 14
        Me.Label_Heater_Set_Above.Text = "Set Trap"
        Me.Label_Heater_Set_Above.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Heater_New_Set_Pt
        '
        Me.Label_Heater_New_Set_Pt.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Heater_New_Set_Pt.Location = New System.Drawing.Point(52, 45)
        Me.Label_Heater_New_Set_Pt.Name = "Label_Heater_New_Set_Pt"
        Me.Label_Heater_New_Set_Pt.Size = New System.Drawing.Size(92, 23)
        Me.Label_Heater_New_Set_Pt.TabIndex = 13
        Me.Label_Heater_New_Set_Pt.Text = "New Setpoint"
        Me.Label_Heater_New_Set_Pt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Temp_Default
        '
        Me.Label_Temp_Default.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Temp_Default.Location = New System.Drawing.Point(205, 25)
        Me.Label_Temp_Default.Name = "Label_Temp_Default"
        Me.Label_Temp_Default.Size = New System.Drawing.Size(70, 23)
        Me.Label_Temp_Default.TabIndex = 7
        Me.Label_Temp_Default.Text = "Label4"
        '
        'Label_Heater_Pro_Setpt
        '
        Me.Label_Heater_Pro_Setpt.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Heater_Pro_Setpt.Location = New System.Drawing.Point(50, 22)
        Me.Label_Heater_Pro_Setpt.Name = "Label_Heater_Pro_Setpt"
        Me.Label_Heater_Pro_Setpt.Size = New System.Drawing.Size(165, 23)
        Me.Label_Heater_Pro_Setpt.TabIndex = 12
        Me.Label_Heater_Pro_Setpt.Text = "Original Profile Setpoint"
        Me.Label_Heater_Pro_Setpt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(163, 71)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(232, 23)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Above Stack Temperature  (0-99)"
        '
        'TextBox_Temper_Absolute
        '
        Me.TextBox_Temper_Absolute.Enabled = False
        Me.TextBox_Temper_Absolute.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Temper_Absolute.Location = New System.Drawing.Point(149, 44)
        Me.TextBox_Temper_Absolute.Name = "TextBox_Temper_Absolute"
        Me.TextBox_Temper_Absolute.Size = New System.Drawing.Size(32, 23)
        Me.TextBox_Temper_Absolute.TabIndex = 10
        '
        'Label_Relative
        '
        Me.Label_Relative.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Relative.Location = New System.Drawing.Point(143, 68)
        Me.Label_Relative.Name = "Label_Relative"
        Me.Label_Relative.Size = New System.Drawing.Size(37, 23)
        Me.Label_Relative.TabIndex = 9
        Me.Label_Relative.Text = " F"
        Me.Label_Relative.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Absolute
        '
        Me.Label_Absolute.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Absolute.Location = New System.Drawing.Point(185, 45)
        Me.Label_Absolute.Name = "Label_Absolute"
        Me.Label_Absolute.Size = New System.Drawing.Size(198, 23)
        Me.Label_Absolute.TabIndex = 8
        Me.Label_Absolute.Text = " F  (100-999)"
        Me.Label_Absolute.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RadioButton_Temp_Relative
        '
        Me.RadioButton_Temp_Relative.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_Temp_Relative.Location = New System.Drawing.Point(33, 68)
        Me.RadioButton_Temp_Relative.Name = "RadioButton_Temp_Relative"
        Me.RadioButton_Temp_Relative.Size = New System.Drawing.Size(20, 24)
        Me.RadioButton_Temp_Relative.TabIndex = 2
        '
        'RadioButton_Temp_Absolute
        '
        Me.RadioButton_Temp_Absolute.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_Temp_Absolute.Location = New System.Drawing.Point(33, 44)
        Me.RadioButton_Temp_Absolute.Name = "RadioButton_Temp_Absolute"
        Me.RadioButton_Temp_Absolute.Size = New System.Drawing.Size(20, 24)
        Me.RadioButton_Temp_Absolute.TabIndex = 1
        '
        'RadioButton_Temp_Default
        '
        Me.RadioButton_Temp_Default.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_Temp_Default.Location = New System.Drawing.Point(33, 22)
        Me.RadioButton_Temp_Default.Name = "RadioButton_Temp_Default"
        Me.RadioButton_Temp_Default.Size = New System.Drawing.Size(20, 24)
        Me.RadioButton_Temp_Default.TabIndex = 0
        '
        'Button_Apply_Temp
        '
        Me.Button_Apply_Temp.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.Button_Apply_Temp.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Apply_Temp.Location = New System.Drawing.Point(213, 120)
        Me.Button_Apply_Temp.Name = "Button_Apply_Temp"
        Me.Button_Apply_Temp.Size = New System.Drawing.Size(186, 28)
        Me.Button_Apply_Temp.TabIndex = 3
        Me.Button_Apply_Temp.Text = "Apply New Temperature"
        Me.Button_Apply_Temp.UseVisualStyleBackColor = False
        '
        'Label_Temp_Target
        '
        Me.Label_Temp_Target.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Temp_Target.ForeColor = System.Drawing.Color.Blue
        Me.Label_Temp_Target.Location = New System.Drawing.Point(15, 94)
        Me.Label_Temp_Target.Name = "Label_Temp_Target"
        Me.Label_Temp_Target.Size = New System.Drawing.Size(372, 23)
        Me.Label_Temp_Target.TabIndex = 2
        Me.Label_Temp_Target.Text = "."
        '
        'GroupBox_Flow
        '
        Me.GroupBox_Flow.BackColor = System.Drawing.Color.LightCyan
        Me.GroupBox_Flow.Controls.Add(Me.Button_Apply_Flow_Adj)
        Me.GroupBox_Flow.Controls.Add(Me.Button_Change_Flow_Type)
        Me.GroupBox_Flow.Controls.Add(Me.TextBox_Flow_Adj)
        Me.GroupBox_Flow.Controls.Add(Me.Label_Current_Target)
        Me.GroupBox_Flow.Controls.Add(Me.Label_Flow_Type)
        Me.GroupBox_Flow.Controls.Add(Me.Label_Est_Flow)
        Me.GroupBox_Flow.Controls.Add(Me.Label_Current_Target_Flow_Rate)
        Me.GroupBox_Flow.Controls.Add(Me.Label_Add_to_Flow_Rate)
        Me.GroupBox_Flow.Controls.Add(Me.Label_Flow)
        Me.GroupBox_Flow.Controls.Add(Me.Label_Add_To_Flow_Rate2)
        Me.GroupBox_Flow.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_Flow.Location = New System.Drawing.Point(-1, 155)
        Me.GroupBox_Flow.Name = "GroupBox_Flow"
        Me.GroupBox_Flow.Size = New System.Drawing.Size(412, 187)
        Me.GroupBox_Flow.TabIndex = 1
        Me.GroupBox_Flow.TabStop = False
        Me.GroupBox_Flow.Text = "Adjust Flow Rate"
        '
        'Button_Apply_Flow_Adj
        '
        Me.Button_Apply_Flow_Adj.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Apply_Flow_Adj.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Apply_Flow_Adj.Location = New System.Drawing.Point(213, 92)
        Me.Button_Apply_Flow_Adj.Name = "Button_Apply_Flow_Adj"
        Me.Button_Apply_Flow_Adj.Size = New System.Drawing.Size(186, 28)
        Me.Button_Apply_Flow_Adj.TabIndex = 2
        Me.Button_Apply_Flow_Adj.Text = "Apply New Flow Rate"
        Me.Button_Apply_Flow_Adj.UseVisualStyleBackColor = False
        '
        'Button_Change_Flow_Type
        '
        Me.Button_Change_Flow_Type.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.Button_Change_Flow_Type.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Change_Flow_Type.ForeColor = System.Drawing.Color.Purple
        Me.Button_Change_Flow_Type.Location = New System.Drawing.Point(213, 154)
        Me.Button_Change_Flow_Type.Name = "Button_Change_Flow_Type"
        Me.Button_Change_Flow_Type.Size = New System.Drawing.Size(186, 28)
        Me.Button_Change_Flow_Type.TabIndex = 17
        Me.Button_Change_Flow_Type.Text = "Change Flow Type"
        Me.Button_Change_Flow_Type.UseVisualStyleBackColor = False
        '
        'TextBox_Flow_Adj
        '
        Me.TextBox_Flow_Adj.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Flow_Adj.Location = New System.Drawing.Point(56, 45)
        Me.TextBox_Flow_Adj.Name = "TextBox_Flow_Adj"
        Me.TextBox_Flow_Adj.Size = New System.Drawing.Size(39, 23)
        Me.TextBox_Flow_Adj.TabIndex = 4
        Me.TextBox_Flow_Adj.Text = "-999"
        '
        'Label_Current_Target
        '
        Me.Label_Current_Target.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Current_Target.Location = New System.Drawing.Point(196, 23)
        Me.Label_Current_Target.Name = "Label_Current_Target"
        Me.Label_Current_Target.Size = New System.Drawing.Size(58, 23)
        Me.Label_Current_Target.TabIndex = 8
        Me.Label_Current_Target.Text = "500 ccm"
        '
        'Label_Flow_Type
        '
        Me.Label_Flow_Type.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Flow_Type.ForeColor = System.Drawing.Color.Purple
        Me.Label_Flow_Type.Location = New System.Drawing.Point(10, 134)
        Me.Label_Flow_Type.Name = "Label_Flow_Type"
        Me.Label_Flow_Type.Size = New System.Drawing.Size(400, 23)
        Me.Label_Flow_Type.TabIndex = 16
        Me.Label_Flow_Type.Text = "Override Porportional and use Constant Flow Control"
        '
        'Label_Est_Flow
        '
        Me.Label_Est_Flow.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Est_Flow.ForeColor = System.Drawing.Color.Blue
        Me.Label_Est_Flow.Location = New System.Drawing.Point(259, 73)
        Me.Label_Est_Flow.Name = "Label_Est_Flow"
        Me.Label_Est_Flow.Size = New System.Drawing.Size(94, 23)
        Me.Label_Est_Flow.TabIndex = 7
        Me.Label_Est_Flow.Text = "999 ccm"
        '
        'Label_Current_Target_Flow_Rate
        '
        Me.Label_Current_Target_Flow_Rate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Current_Target_Flow_Rate.Location = New System.Drawing.Point(20, 23)
        Me.Label_Current_Target_Flow_Rate.Name = "Label_Current_Target_Flow_Rate"
        Me.Label_Current_Target_Flow_Rate.Size = New System.Drawing.Size(177, 23)
        Me.Label_Current_Target_Flow_Rate.TabIndex = 6
        Me.Label_Current_Target_Flow_Rate.Text = "Current Target Flow Rate:"
        '
        'Label_Add_to_Flow_Rate
        '
        Me.Label_Add_to_Flow_Rate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Add_to_Flow_Rate.Location = New System.Drawing.Point(19, 48)
        Me.Label_Add_to_Flow_Rate.Name = "Label_Add_to_Flow_Rate"
        Me.Label_Add_to_Flow_Rate.Size = New System.Drawing.Size(42, 23)
        Me.Label_Add_to_Flow_Rate.TabIndex = 5
        Me.Label_Add_to_Flow_Rate.Text = "Add"
        '
        'Label_Flow
        '
        Me.Label_Flow.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Flow.ForeColor = System.Drawing.Color.Blue
        Me.Label_Flow.Location = New System.Drawing.Point(11, 73)
        Me.Label_Flow.Name = "Label_Flow"
        Me.Label_Flow.Size = New System.Drawing.Size(248, 23)
        Me.Label_Flow.TabIndex = 3
        Me.Label_Flow.Text = "Estimate for current Target Flow Rate:"
        '
        'Label_Add_To_Flow_Rate2
        '
        Me.Label_Add_To_Flow_Rate2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Add_To_Flow_Rate2.Location = New System.Drawing.Point(101, 47)
        Me.Label_Add_To_Flow_Rate2.Name = "Label_Add_To_Flow_Rate2"
        Me.Label_Add_To_Flow_Rate2.Size = New System.Drawing.Size(286, 23)
        Me.Label_Add_To_Flow_Rate2.TabIndex = 1
        Me.Label_Add_To_Flow_Rate2.Text = "to the flow rate  (range: -998 to 999 ccm) "
        '
        'Timer_Adjust
        '
        Me.Timer_Adjust.Enabled = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.LemonChiffon
        Me.GroupBox1.Controls.Add(Me.TextBox_Dur_Hr)
        Me.GroupBox1.Controls.Add(Me.TextBox_Dur_Min)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.TextBox_Dur_Day)
        Me.GroupBox1.Controls.Add(Me.Button_New_Test_Duration)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(-1, 341)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(412, 56)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Change New Remaining Time"
        '
        'TextBox_Dur_Hr
        '
        Me.TextBox_Dur_Hr.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Dur_Hr.Location = New System.Drawing.Point(77, 27)
        Me.TextBox_Dur_Hr.Name = "TextBox_Dur_Hr"
        Me.TextBox_Dur_Hr.Size = New System.Drawing.Size(22, 23)
        Me.TextBox_Dur_Hr.TabIndex = 8
        Me.TextBox_Dur_Hr.Text = "1"
        '
        'TextBox_Dur_Min
        '
        Me.TextBox_Dur_Min.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Dur_Min.Location = New System.Drawing.Point(128, 27)
        Me.TextBox_Dur_Min.Name = "TextBox_Dur_Min"
        Me.TextBox_Dur_Min.Size = New System.Drawing.Size(22, 23)
        Me.TextBox_Dur_Min.TabIndex = 9
        Me.TextBox_Dur_Min.Text = "0"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(158, 30)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(30, 23)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Min"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(101, 30)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(33, 23)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Hr"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(38, 30)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(36, 23)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Day"
        '
        'TextBox_Dur_Day
        '
        Me.TextBox_Dur_Day.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Dur_Day.Location = New System.Drawing.Point(15, 27)
        Me.TextBox_Dur_Day.Name = "TextBox_Dur_Day"
        Me.TextBox_Dur_Day.Size = New System.Drawing.Size(22, 23)
        Me.TextBox_Dur_Day.TabIndex = 7
        Me.TextBox_Dur_Day.Text = "0"
        '
        'Button_New_Test_Duration
        '
        Me.Button_New_Test_Duration.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.Button_New_Test_Duration.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_New_Test_Duration.Location = New System.Drawing.Point(213, 22)
        Me.Button_New_Test_Duration.Name = "Button_New_Test_Duration"
        Me.Button_New_Test_Duration.Size = New System.Drawing.Size(186, 28)
        Me.Button_New_Test_Duration.TabIndex = 3
        Me.Button_New_Test_Duration.Text = "Apply New Test Run-time"
        Me.Button_New_Test_Duration.UseVisualStyleBackColor = False
        '
        'GroupBox_Dis_Act_Alrms
        '
        Me.GroupBox_Dis_Act_Alrms.BackColor = System.Drawing.Color.Pink
        Me.GroupBox_Dis_Act_Alrms.Controls.Add(Me.CheckBox_AL_OR_Aux_Temp)
        Me.GroupBox_Dis_Act_Alrms.Controls.Add(Me.CheckBox_AL_OR_Chiller_Temp)
        Me.GroupBox_Dis_Act_Alrms.Controls.Add(Me.CheckBox_AL_OR_Trap_Probe_Temp)
        Me.GroupBox_Dis_Act_Alrms.Controls.Add(Me.CheckBox_Gb_AL_OR_Cur_Loop)
        Me.GroupBox_Dis_Act_Alrms.Controls.Add(Me.CheckBox_AL_OR_Modbus)
        Me.GroupBox_Dis_Act_Alrms.Controls.Add(Me.CheckBox_AL_OR_Vac_Hi)
        Me.GroupBox_Dis_Act_Alrms.Controls.Add(Me.CheckBox_AL_OR_Flow_Tol)
        Me.GroupBox_Dis_Act_Alrms.Controls.Add(Me.Button_Dis_Act_Alrms)
        Me.GroupBox_Dis_Act_Alrms.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_Dis_Act_Alrms.Location = New System.Drawing.Point(-1, 397)
        Me.GroupBox_Dis_Act_Alrms.Name = "GroupBox_Dis_Act_Alrms"
        Me.GroupBox_Dis_Act_Alrms.Size = New System.Drawing.Size(412, 158)
        Me.GroupBox_Dis_Act_Alrms.TabIndex = 5
        Me.GroupBox_Dis_Act_Alrms.TabStop = False
        Me.GroupBox_Dis_Act_Alrms.Text = "Disable Active Alarms"
        '
        'CheckBox_AL_OR_Aux_Temp
        '
        Me.CheckBox_AL_OR_Aux_Temp.AutoSize = True
        Me.CheckBox_AL_OR_Aux_Temp.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_AL_OR_Aux_Temp.Location = New System.Drawing.Point(36, 132)
        Me.CheckBox_AL_OR_Aux_Temp.Name = "CheckBox_AL_OR_Aux_Temp"
        Me.CheckBox_AL_OR_Aux_Temp.Size = New System.Drawing.Size(146, 21)
        Me.CheckBox_AL_OR_Aux_Temp.TabIndex = 27
        Me.CheckBox_AL_OR_Aux_Temp.Text = "Aux (Temperature)"
        Me.CheckBox_AL_OR_Aux_Temp.UseVisualStyleBackColor = True
        '
        'CheckBox_AL_OR_Chiller_Temp
        '
        Me.CheckBox_AL_OR_Chiller_Temp.AutoSize = True
        Me.CheckBox_AL_OR_Chiller_Temp.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_AL_OR_Chiller_Temp.Location = New System.Drawing.Point(36, 113)
        Me.CheckBox_AL_OR_Chiller_Temp.Name = "CheckBox_AL_OR_Chiller_Temp"
        Me.CheckBox_AL_OR_Chiller_Temp.Size = New System.Drawing.Size(162, 21)
        Me.CheckBox_AL_OR_Chiller_Temp.TabIndex = 26
        Me.CheckBox_AL_OR_Chiller_Temp.Text = "Chiller (Temperature)"
        Me.CheckBox_AL_OR_Chiller_Temp.UseVisualStyleBackColor = True
        '
        'CheckBox_AL_OR_Trap_Probe_Temp
        '
        Me.CheckBox_AL_OR_Trap_Probe_Temp.AutoSize = True
        Me.CheckBox_AL_OR_Trap_Probe_Temp.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_AL_OR_Trap_Probe_Temp.Location = New System.Drawing.Point(36, 95)
        Me.CheckBox_AL_OR_Trap_Probe_Temp.Name = "CheckBox_AL_OR_Trap_Probe_Temp"
        Me.CheckBox_AL_OR_Trap_Probe_Temp.Size = New System.Drawing.Size(230, 21)
        Me.CheckBox_AL_OR_Trap_Probe_Temp.TabIndex = 25
        Me.CheckBox_AL_OR_Trap_Probe_Temp.Text = "Trap and Probe (Temperatures)"
        Me.CheckBox_AL_OR_Trap_Probe_Temp.UseVisualStyleBackColor = True
        '
        'CheckBox_Gb_AL_OR_Cur_Loop
        '
        Me.CheckBox_Gb_AL_OR_Cur_Loop.AutoSize = True
        Me.CheckBox_Gb_AL_OR_Cur_Loop.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_Gb_AL_OR_Cur_Loop.Location = New System.Drawing.Point(36, 77)
        Me.CheckBox_Gb_AL_OR_Cur_Loop.Name = "CheckBox_Gb_AL_OR_Cur_Loop"
        Me.CheckBox_Gb_AL_OR_Cur_Loop.Size = New System.Drawing.Size(252, 21)
        Me.CheckBox_Gb_AL_OR_Cur_Loop.TabIndex = 24
        Me.CheckBox_Gb_AL_OR_Cur_Loop.Text = "Flow/Moisture-Current Loops < 4mA"
        Me.CheckBox_Gb_AL_OR_Cur_Loop.UseVisualStyleBackColor = True
        '
        'CheckBox_AL_OR_Modbus
        '
        Me.CheckBox_AL_OR_Modbus.AutoSize = True
        Me.CheckBox_AL_OR_Modbus.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_AL_OR_Modbus.Location = New System.Drawing.Point(36, 60)
        Me.CheckBox_AL_OR_Modbus.Name = "CheckBox_AL_OR_Modbus"
        Me.CheckBox_AL_OR_Modbus.Size = New System.Drawing.Size(158, 21)
        Me.CheckBox_AL_OR_Modbus.TabIndex = 23
        Me.CheckBox_AL_OR_Modbus.Text = "Modbus Idle Timeout"
        Me.CheckBox_AL_OR_Modbus.UseVisualStyleBackColor = True
        '
        'CheckBox_AL_OR_Vac_Hi
        '
        Me.CheckBox_AL_OR_Vac_Hi.AutoSize = True
        Me.CheckBox_AL_OR_Vac_Hi.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_AL_OR_Vac_Hi.Location = New System.Drawing.Point(36, 42)
        Me.CheckBox_AL_OR_Vac_Hi.Name = "CheckBox_AL_OR_Vac_Hi"
        Me.CheckBox_AL_OR_Vac_Hi.Size = New System.Drawing.Size(149, 21)
        Me.CheckBox_AL_OR_Vac_Hi.TabIndex = 22
        Me.CheckBox_AL_OR_Vac_Hi.Text = "High Vacuum Level"
        Me.CheckBox_AL_OR_Vac_Hi.UseVisualStyleBackColor = True
        '
        'CheckBox_AL_OR_Flow_Tol
        '
        Me.CheckBox_AL_OR_Flow_Tol.AutoSize = True
        Me.CheckBox_AL_OR_Flow_Tol.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_AL_OR_Flow_Tol.Location = New System.Drawing.Point(36, 24)
        Me.CheckBox_AL_OR_Flow_Tol.Name = "CheckBox_AL_OR_Flow_Tol"
        Me.CheckBox_AL_OR_Flow_Tol.Size = New System.Drawing.Size(264, 21)
        Me.CheckBox_AL_OR_Flow_Tol.TabIndex = 21
        Me.CheckBox_AL_OR_Flow_Tol.Text = "Proportional/Constant Flow Tolerance"
        Me.CheckBox_AL_OR_Flow_Tol.UseVisualStyleBackColor = True
        '
        'Button_Dis_Act_Alrms
        '
        Me.Button_Dis_Act_Alrms.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.Button_Dis_Act_Alrms.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Dis_Act_Alrms.Location = New System.Drawing.Point(197, 122)
        Me.Button_Dis_Act_Alrms.Name = "Button_Dis_Act_Alrms"
        Me.Button_Dis_Act_Alrms.Size = New System.Drawing.Size(202, 28)
        Me.Button_Dis_Act_Alrms.TabIndex = 20
        Me.Button_Dis_Act_Alrms.Text = "Apply Alarm Settings"
        Me.Button_Dis_Act_Alrms.UseVisualStyleBackColor = False
        '
        'Button_Return
        '
        Me.Button_Return.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.Button_Return.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Return.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button_Return.Location = New System.Drawing.Point(196, 561)
        Me.Button_Return.Name = "Button_Return"
        Me.Button_Return.Size = New System.Drawing.Size(202, 28)
        Me.Button_Return.TabIndex = 21
        Me.Button_Return.Text = "Return to Monitor Screen"
        Me.Button_Return.UseVisualStyleBackColor = False
        '
        'Button_Help_Me
        '
        Me.Button_Help_Me.BackColor = System.Drawing.Color.Honeydew
        Me.Button_Help_Me.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Help_Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Help_Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_Help_Me.Location = New System.Drawing.Point(9, 564)
        Me.Button_Help_Me.Name = "Button_Help_Me"
        Me.Button_Help_Me.Size = New System.Drawing.Size(64, 22)
        Me.Button_Help_Me.TabIndex = 651
        Me.Button_Help_Me.Text = "Help"
        Me.Button_Help_Me.UseVisualStyleBackColor = False
        '
        'Adjust
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Honeydew
        Me.ClientSize = New System.Drawing.Size(411, 594)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button_Help_Me)
        Me.Controls.Add(Me.Button_Return)
        Me.Controls.Add(Me.GroupBox_Dis_Act_Alrms)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox_Flow)
        Me.Controls.Add(Me.GroupBox_Heat)
        Me.Name = "Adjust"
        Me.Text = "Adjust"
        Me.GroupBox_Heat.ResumeLayout(False)
        Me.GroupBox_Heat.PerformLayout()
        Me.GroupBox_Flow.ResumeLayout(False)
        Me.GroupBox_Flow.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox_Dis_Act_Alrms.ResumeLayout(False)
        Me.GroupBox_Dis_Act_Alrms.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RadioButton_Temp_Relative As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Temp_Absolute As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Temp_Default As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox_Temp_Relative As System.Windows.Forms.TextBox
    Friend WithEvents Label_Temp_Default As System.Windows.Forms.Label
    Friend WithEvents Label_Absolute As System.Windows.Forms.Label
    Friend WithEvents Label_Relative As System.Windows.Forms.Label
    Friend WithEvents Button_Apply_Temp As System.Windows.Forms.Button
    Friend WithEvents Timer_Adjust As System.Windows.Forms.Timer
    Friend WithEvents Label_Temp_Target As System.Windows.Forms.Label
    Friend WithEvents TextBox_Flow_Adj As System.Windows.Forms.TextBox
    Friend WithEvents Label_Add_to_Flow_Rate As System.Windows.Forms.Label
    Friend WithEvents Label_Current_Target_Flow_Rate As System.Windows.Forms.Label
    Friend WithEvents Button_Apply_Flow_Adj As System.Windows.Forms.Button
    Friend WithEvents Label_Flow As System.Windows.Forms.Label
    Friend WithEvents Label_Est_Flow As System.Windows.Forms.Label
    Friend WithEvents Label_Current_Target As System.Windows.Forms.Label
    Friend WithEvents GroupBox_Flow As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox_Temper_Absolute As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button_New_Test_Duration As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Dur_Min As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Dur_Hr As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Dur_Day As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label_Flow_Type As System.Windows.Forms.Label
    Friend WithEvents Button_Change_Flow_Type As System.Windows.Forms.Button
    Friend WithEvents GroupBox_Dis_Act_Alrms As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_AL_OR_Flow_Tol As System.Windows.Forms.CheckBox
    Friend WithEvents Button_Dis_Act_Alrms As System.Windows.Forms.Button
    Friend WithEvents CheckBox_AL_OR_Modbus As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_AL_OR_Vac_Hi As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_AL_OR_Aux_Temp As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_AL_OR_Chiller_Temp As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_AL_OR_Trap_Probe_Temp As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Gb_AL_OR_Cur_Loop As System.Windows.Forms.CheckBox
    Friend WithEvents Button_Return As System.Windows.Forms.Button
    Friend WithEvents Button_Help_Me As System.Windows.Forms.Button
    Friend WithEvents Label_Heater_Set_Above As System.Windows.Forms.Label
    Friend WithEvents Label_Heater_New_Set_Pt As System.Windows.Forms.Label
    Friend WithEvents Label_Heater_Pro_Setpt As System.Windows.Forms.Label
    Friend WithEvents GroupBox_Heat As System.Windows.Forms.GroupBox
End Class
