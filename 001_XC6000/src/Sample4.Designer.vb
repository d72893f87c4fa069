Partial Public Class Sample4
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Sample4))
        Me.AlarmInfo = New System.Windows.Forms.Label
        Me.Proportional = New System.Windows.Forms.Label
        Me.BtnPrev = New System.Windows.Forms.Button
        Me.BtnNext = New System.Windows.Forms.Button
        Me.BtnCancel = New System.Windows.Forms.Button
        Me.Label_Trap_Probe_Range = New System.Windows.Forms.Label
        Me.Label_Chiller_Range = New System.Windows.Forms.Label
        Me.Label_Modbus = New System.Windows.Forms.Label
        Me.Label_High_Vac = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel_Aux = New System.Windows.Forms.Panel
        Me.ComboBox_Aux_Action = New System.Windows.Forms.ComboBox
        Me.TextBox_Aux_Hi = New System.Windows.Forms.TextBox
        Me.TextBox_Aux_Lo = New System.Windows.Forms.TextBox
        Me.TextBox_Aux_Reset = New System.Windows.Forms.TextBox
        Me.TextBox_Aux_Delay = New System.Windows.Forms.TextBox
        Me.Label_Sample_Line_Range = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.TextBox_Chiller_Tol = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox_Trap_Probe_Delay = New System.Windows.Forms.TextBox
        Me.TextBox_Trap_Probe_Tol = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.ComboBox_Chiller_Action = New System.Windows.Forms.ComboBox
        Me.ComboBox_Trap_Probe_Action = New System.Windows.Forms.ComboBox
        Me.TextBox_Chiller_Reset = New System.Windows.Forms.TextBox
        Me.TextBox_Chiller_Delay = New System.Windows.Forms.TextBox
        Me.TextBox_Trap_Probe_Reset = New System.Windows.Forms.TextBox
        Me.TextBox_Flow_Tol = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label_Action = New System.Windows.Forms.Label
        Me.ComboBox_Flow_Action = New System.Windows.Forms.ComboBox
        Me.TextBox_Modbus = New System.Windows.Forms.TextBox
        Me.ComboBox_Modbus_Action = New System.Windows.Forms.ComboBox
        Me.ComboBox_Vac_Action = New System.Windows.Forms.ComboBox
        Me.Label_Hi_Vac = New System.Windows.Forms.Label
        Me.TextBox_Vac_Hi = New System.Windows.Forms.TextBox
        Me.Label_Profile = New System.Windows.Forms.Label
        Me.Label_Profile_Name = New System.Windows.Forms.Label
        Me.Button_MainMenu = New System.Windows.Forms.Button
        Me.Button_Help = New System.Windows.Forms.Button
        Me.TextBox_Flow_Delay = New System.Windows.Forms.TextBox
        Me.Label_Delay = New System.Windows.Forms.Label
        Me.Label_Auto_Reset = New System.Windows.Forms.Label
        Me.TextBox_Flow_Reset = New System.Windows.Forms.TextBox
        Me.TextBox_Vac_Reset = New System.Windows.Forms.TextBox
        Me.TextBox_Vac_Delay = New System.Windows.Forms.TextBox
        Me.TextBox_Alarm_Delay = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label_Alarm_Startup_Delay = New System.Windows.Forms.Label
        Me.Label_Tol_Temp = New System.Windows.Forms.Label
        Me.Label_Delay_Sec = New System.Windows.Forms.Label
        Me.Label_Auto_Reset_Sec = New System.Windows.Forms.Label
        Me.TextBox_Modbus_Reset = New System.Windows.Forms.TextBox
        Me.Label_Flow_Moisture = New System.Windows.Forms.Label
        Me.TextBox_Ext_Flow_Reset = New System.Windows.Forms.TextBox
        Me.TextBox_Ext_Flow_Delay = New System.Windows.Forms.TextBox
        Me.ComboBox_Ext_Flow_Action = New System.Windows.Forms.ComboBox
        Me.Label_Read_Only = New System.Windows.Forms.Label
        Me.Button_Disable_All = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ComboBox_Returned_Action = New System.Windows.Forms.ComboBox
        Me.TextBox_Returned_Reset = New System.Windows.Forms.TextBox
        Me.Label_Return_From_AC_Fail = New System.Windows.Forms.Label
        Me.Panel_Return_From_AC_Fail = New System.Windows.Forms.Panel
        Me.Label_Al_Dis_Por = New System.Windows.Forms.Label
        Me.Label_Al_Dis_Hi_Vac = New System.Windows.Forms.Label
        Me.Label_Al_Dis_Modbus_Timeout = New System.Windows.Forms.Label
        Me.Label_Al_Dis_TC_Trap_Probe = New System.Windows.Forms.Label
        Me.Label_Al_Dis_TC_Chiller = New System.Windows.Forms.Label
        Me.Label_Al_Dis_TC_Aux = New System.Windows.Forms.Label
        Me.Label_Al_Dis_Curr_Loop_Fail = New System.Windows.Forms.Label
        Me.Label_Modbus2 = New System.Windows.Forms.Label
        Me.Label_Flow_Moisture_2 = New System.Windows.Forms.Label
        Me.Button_Return = New System.Windows.Forms.Button
        Me.Panel_Por = New System.Windows.Forms.Panel
        Me.Panel_Modbus_Flow = New System.Windows.Forms.Panel
        Me.Panel1.SuspendLayout()
        Me.Panel_Aux.SuspendLayout()
        Me.Panel_Return_From_AC_Fail.SuspendLayout()
        Me.Panel_Por.SuspendLayout()
        Me.Panel_Modbus_Flow.SuspendLayout()
        Me.SuspendLayout()
        '
        'AlarmInfo
        '
        Me.AlarmInfo.BackColor = System.Drawing.Color.Transparent
        Me.AlarmInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlarmInfo.ForeColor = System.Drawing.Color.Black
        Me.AlarmInfo.Location = New System.Drawing.Point(303, 87)
        Me.AlarmInfo.Name = "AlarmInfo"
        Me.AlarmInfo.Size = New System.Drawing.Size(183, 23)
        Me.AlarmInfo.TabIndex = 94
        Me.AlarmInfo.Text = "Alarm Actions"
        Me.AlarmInfo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Proportional
        '
        Me.Proportional.BackColor = System.Drawing.Color.Transparent
        Me.Proportional.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Proportional.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Proportional.Location = New System.Drawing.Point(13, 2)
        Me.Proportional.Name = "Proportional"
        Me.Proportional.Size = New System.Drawing.Size(322, 20)
        Me.Proportional.TabIndex = 92
        Me.Proportional.Text = "Proportional / Constant Flow Tolerance"
        Me.Proportional.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BtnPrev
        '
        Me.BtnPrev.BackColor = System.Drawing.Color.NavajoWhite
        Me.BtnPrev.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrev.ForeColor = System.Drawing.Color.Black
        Me.BtnPrev.Location = New System.Drawing.Point(515, 510)
        Me.BtnPrev.Name = "BtnPrev"
        Me.BtnPrev.Size = New System.Drawing.Size(75, 26)
        Me.BtnPrev.TabIndex = 25
        Me.BtnPrev.Text = "<  Prev   "
        Me.BtnPrev.UseVisualStyleBackColor = False
        '
        'BtnNext
        '
        Me.BtnNext.BackColor = System.Drawing.Color.NavajoWhite
        Me.BtnNext.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNext.ForeColor = System.Drawing.Color.Black
        Me.BtnNext.Location = New System.Drawing.Point(665, 510)
        Me.BtnNext.Name = "BtnNext"
        Me.BtnNext.Size = New System.Drawing.Size(75, 26)
        Me.BtnNext.TabIndex = 27
        Me.BtnNext.Text = " Next  >"
        Me.BtnNext.UseVisualStyleBackColor = False
        '
        'BtnCancel
        '
        Me.BtnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BtnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancel.ForeColor = System.Drawing.Color.White
        Me.BtnCancel.Location = New System.Drawing.Point(590, 510)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(75, 26)
        Me.BtnCancel.TabIndex = 26
        Me.BtnCancel.Text = "Cancel"
        Me.BtnCancel.UseVisualStyleBackColor = False
        '
        'Label_Trap_Probe_Range
        '
        Me.Label_Trap_Probe_Range.BackColor = System.Drawing.Color.Transparent
        Me.Label_Trap_Probe_Range.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Trap_Probe_Range.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label_Trap_Probe_Range.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Trap_Probe_Range.Location = New System.Drawing.Point(20, 26)
        Me.Label_Trap_Probe_Range.Name = "Label_Trap_Probe_Range"
        Me.Label_Trap_Probe_Range.Size = New System.Drawing.Size(195, 23)
        Me.Label_Trap_Probe_Range.TabIndex = 104
        Me.Label_Trap_Probe_Range.Text = "Trap and Probe"
        Me.Label_Trap_Probe_Range.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Chiller_Range
        '
        Me.Label_Chiller_Range.BackColor = System.Drawing.Color.Transparent
        Me.Label_Chiller_Range.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Chiller_Range.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label_Chiller_Range.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Chiller_Range.Location = New System.Drawing.Point(75, 55)
        Me.Label_Chiller_Range.Name = "Label_Chiller_Range"
        Me.Label_Chiller_Range.Size = New System.Drawing.Size(140, 23)
        Me.Label_Chiller_Range.TabIndex = 106
        Me.Label_Chiller_Range.Text = "Chiller"
        Me.Label_Chiller_Range.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Modbus
        '
        Me.Label_Modbus.BackColor = System.Drawing.Color.Transparent
        Me.Label_Modbus.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Modbus.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label_Modbus.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Modbus.Location = New System.Drawing.Point(22, 0)
        Me.Label_Modbus.Name = "Label_Modbus"
        Me.Label_Modbus.Size = New System.Drawing.Size(183, 23)
        Me.Label_Modbus.TabIndex = 111
        Me.Label_Modbus.Text = "Modbus Idle Timeout "
        Me.Label_Modbus.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_High_Vac
        '
        Me.Label_High_Vac.BackColor = System.Drawing.Color.Transparent
        Me.Label_High_Vac.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_High_Vac.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label_High_Vac.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_High_Vac.Location = New System.Drawing.Point(163, 172)
        Me.Label_High_Vac.Name = "Label_High_Vac"
        Me.Label_High_Vac.Size = New System.Drawing.Size(189, 30)
        Me.Label_High_Vac.TabIndex = 113
        Me.Label_High_Vac.Text = "High Vacuum Level"
        Me.Label_High_Vac.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Panel_Aux)
        Me.Panel1.Controls.Add(Me.TextBox_Chiller_Tol)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.TextBox_Trap_Probe_Delay)
        Me.Panel1.Controls.Add(Me.TextBox_Trap_Probe_Tol)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.ComboBox_Chiller_Action)
        Me.Panel1.Controls.Add(Me.ComboBox_Trap_Probe_Action)
        Me.Panel1.Controls.Add(Me.Label_Trap_Probe_Range)
        Me.Panel1.Controls.Add(Me.Label_Chiller_Range)
        Me.Panel1.Controls.Add(Me.TextBox_Chiller_Reset)
        Me.Panel1.Controls.Add(Me.TextBox_Chiller_Delay)
        Me.Panel1.Controls.Add(Me.TextBox_Trap_Probe_Reset)
        Me.Panel1.Location = New System.Drawing.Point(177, 273)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(563, 133)
        Me.Panel1.TabIndex = 121
        '
        'Panel_Aux
        '
        Me.Panel_Aux.Controls.Add(Me.ComboBox_Aux_Action)
        Me.Panel_Aux.Controls.Add(Me.TextBox_Aux_Hi)
        Me.Panel_Aux.Controls.Add(Me.TextBox_Aux_Lo)
        Me.Panel_Aux.Controls.Add(Me.TextBox_Aux_Reset)
        Me.Panel_Aux.Controls.Add(Me.TextBox_Aux_Delay)
        Me.Panel_Aux.Controls.Add(Me.Label_Sample_Line_Range)
        Me.Panel_Aux.Controls.Add(Me.Label18)
        Me.Panel_Aux.Controls.Add(Me.Label17)
        Me.Panel_Aux.Location = New System.Drawing.Point(6, 80)
        Me.Panel_Aux.Name = "Panel_Aux"
        Me.Panel_Aux.Size = New System.Drawing.Size(555, 50)
        Me.Panel_Aux.TabIndex = 581
        '
        'ComboBox_Aux_Action
        '
        Me.ComboBox_Aux_Action.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_Aux_Action.ForeColor = System.Drawing.Color.Maroon
        Me.ComboBox_Aux_Action.Items.AddRange(New Object() {"Alert", "Pause Test", "End Test", "DISABLE"})
        Me.ComboBox_Aux_Action.Location = New System.Drawing.Point(431, 18)
        Me.ComboBox_Aux_Action.Name = "ComboBox_Aux_Action"
        Me.ComboBox_Aux_Action.Size = New System.Drawing.Size(109, 24)
        Me.ComboBox_Aux_Action.TabIndex = 574
        Me.ComboBox_Aux_Action.Text = "DISABLE"
        '
        'TextBox_Aux_Hi
        '
        Me.TextBox_Aux_Hi.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Aux_Hi.Location = New System.Drawing.Point(240, 18)
        Me.TextBox_Aux_Hi.Name = "TextBox_Aux_Hi"
        Me.TextBox_Aux_Hi.Size = New System.Drawing.Size(48, 23)
        Me.TextBox_Aux_Hi.TabIndex = 573
        Me.TextBox_Aux_Hi.Text = "335"
        Me.TextBox_Aux_Hi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Aux_Lo
        '
        Me.TextBox_Aux_Lo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Aux_Lo.Location = New System.Drawing.Point(176, 18)
        Me.TextBox_Aux_Lo.Name = "TextBox_Aux_Lo"
        Me.TextBox_Aux_Lo.Size = New System.Drawing.Size(48, 23)
        Me.TextBox_Aux_Lo.TabIndex = 572
        Me.TextBox_Aux_Lo.Text = "285"
        Me.TextBox_Aux_Lo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Aux_Reset
        '
        Me.TextBox_Aux_Reset.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Aux_Reset.ForeColor = System.Drawing.Color.DarkViolet
        Me.TextBox_Aux_Reset.Location = New System.Drawing.Point(372, 18)
        Me.TextBox_Aux_Reset.Name = "TextBox_Aux_Reset"
        Me.TextBox_Aux_Reset.Size = New System.Drawing.Size(40, 23)
        Me.TextBox_Aux_Reset.TabIndex = 577
        Me.TextBox_Aux_Reset.Text = DEFAULT_RESET
        Me.TextBox_Aux_Reset.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Aux_Delay
        '
        Me.TextBox_Aux_Delay.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Aux_Delay.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox_Aux_Delay.Location = New System.Drawing.Point(313, 18)
        Me.TextBox_Aux_Delay.Name = "TextBox_Aux_Delay"
        Me.TextBox_Aux_Delay.Size = New System.Drawing.Size(40, 23)
        Me.TextBox_Aux_Delay.TabIndex = 576
        Me.TextBox_Aux_Delay.Text = DEFAULT_RESET
        Me.TextBox_Aux_Delay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Sample_Line_Range
        '
        Me.Label_Sample_Line_Range.BackColor = System.Drawing.Color.Transparent
        Me.Label_Sample_Line_Range.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Sample_Line_Range.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label_Sample_Line_Range.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Sample_Line_Range.Location = New System.Drawing.Point(-36, 18)
        Me.Label_Sample_Line_Range.Name = "Label_Sample_Line_Range"
        Me.Label_Sample_Line_Range.Size = New System.Drawing.Size(206, 23)
        Me.Label_Sample_Line_Range.TabIndex = 575
        Me.Label_Sample_Line_Range.Text = "Sample Line (Aux.)"
        Me.Label_Sample_Line_Range.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.Location = New System.Drawing.Point(254, -5)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(48, 23)
        Me.Label18.TabIndex = 137
        Me.Label18.Text = "High"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label17.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label17.Location = New System.Drawing.Point(191, -5)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(48, 23)
        Me.Label17.TabIndex = 139
        Me.Label17.Text = "Low"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Chiller_Tol
        '
        Me.TextBox_Chiller_Tol.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Chiller_Tol.Location = New System.Drawing.Point(246, 54)
        Me.TextBox_Chiller_Tol.Name = "TextBox_Chiller_Tol"
        Me.TextBox_Chiller_Tol.Size = New System.Drawing.Size(48, 23)
        Me.TextBox_Chiller_Tol.TabIndex = 17
        Me.TextBox_Chiller_Tol.Text = "4"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(221, 55)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(34, 23)
        Me.Label4.TabIndex = 580
        Me.Label4.Text = "+/-"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Trap_Probe_Delay
        '
        Me.TextBox_Trap_Probe_Delay.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Trap_Probe_Delay.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox_Trap_Probe_Delay.Location = New System.Drawing.Point(319, 25)
        Me.TextBox_Trap_Probe_Delay.Name = "TextBox_Trap_Probe_Delay"
        Me.TextBox_Trap_Probe_Delay.Size = New System.Drawing.Size(40, 23)
        Me.TextBox_Trap_Probe_Delay.TabIndex = 566
        Me.TextBox_Trap_Probe_Delay.Text = DEFAULT_RESET
        Me.TextBox_Trap_Probe_Delay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Trap_Probe_Tol
        '
        Me.TextBox_Trap_Probe_Tol.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Trap_Probe_Tol.Location = New System.Drawing.Point(246, 25)
        Me.TextBox_Trap_Probe_Tol.Name = "TextBox_Trap_Probe_Tol"
        Me.TextBox_Trap_Probe_Tol.Size = New System.Drawing.Size(48, 23)
        Me.TextBox_Trap_Probe_Tol.TabIndex = 12
        Me.TextBox_Trap_Probe_Tol.Text = "25"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.Location = New System.Drawing.Point(220, 25)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(34, 23)
        Me.Label15.TabIndex = 579
        Me.Label15.Text = "+/-"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(226, 2)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(93, 23)
        Me.Label7.TabIndex = 578
        Me.Label7.Text = "Valid Range"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox_Chiller_Action
        '
        Me.ComboBox_Chiller_Action.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_Chiller_Action.ForeColor = System.Drawing.Color.Maroon
        Me.ComboBox_Chiller_Action.Location = New System.Drawing.Point(437, 54)
        Me.ComboBox_Chiller_Action.Name = "ComboBox_Chiller_Action"
        Me.ComboBox_Chiller_Action.Size = New System.Drawing.Size(109, 24)
        Me.ComboBox_Chiller_Action.TabIndex = 19
        Me.ComboBox_Chiller_Action.Text = "DISABLE"
        '
        'ComboBox_Trap_Probe_Action
        '
        Me.ComboBox_Trap_Probe_Action.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_Trap_Probe_Action.ForeColor = System.Drawing.Color.Maroon
        Me.ComboBox_Trap_Probe_Action.Location = New System.Drawing.Point(437, 25)
        Me.ComboBox_Trap_Probe_Action.Name = "ComboBox_Trap_Probe_Action"
        Me.ComboBox_Trap_Probe_Action.Size = New System.Drawing.Size(109, 24)
        Me.ComboBox_Trap_Probe_Action.TabIndex = 14
        Me.ComboBox_Trap_Probe_Action.Text = "DISABLE"
        '
        'TextBox_Chiller_Reset
        '
        Me.TextBox_Chiller_Reset.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Chiller_Reset.ForeColor = System.Drawing.Color.DarkViolet
        Me.TextBox_Chiller_Reset.Location = New System.Drawing.Point(378, 54)
        Me.TextBox_Chiller_Reset.Name = "TextBox_Chiller_Reset"
        Me.TextBox_Chiller_Reset.Size = New System.Drawing.Size(40, 23)
        Me.TextBox_Chiller_Reset.TabIndex = 569
        Me.TextBox_Chiller_Reset.Text = DEFAULT_RESET
        Me.TextBox_Chiller_Reset.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Chiller_Delay
        '
        Me.TextBox_Chiller_Delay.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Chiller_Delay.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox_Chiller_Delay.Location = New System.Drawing.Point(319, 54)
        Me.TextBox_Chiller_Delay.Name = "TextBox_Chiller_Delay"
        Me.TextBox_Chiller_Delay.Size = New System.Drawing.Size(40, 23)
        Me.TextBox_Chiller_Delay.TabIndex = 568
        Me.TextBox_Chiller_Delay.Text = DEFAULT_RESET
        Me.TextBox_Chiller_Delay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Trap_Probe_Reset
        '
        Me.TextBox_Trap_Probe_Reset.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Trap_Probe_Reset.ForeColor = System.Drawing.Color.DarkViolet
        Me.TextBox_Trap_Probe_Reset.Location = New System.Drawing.Point(378, 25)
        Me.TextBox_Trap_Probe_Reset.Name = "TextBox_Trap_Probe_Reset"
        Me.TextBox_Trap_Probe_Reset.Size = New System.Drawing.Size(40, 23)
        Me.TextBox_Trap_Probe_Reset.TabIndex = 567
        Me.TextBox_Trap_Probe_Reset.Text = DEFAULT_RESET
        Me.TextBox_Trap_Probe_Reset.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Flow_Tol
        '
        Me.TextBox_Flow_Tol.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Flow_Tol.Location = New System.Drawing.Point(342, 2)
        Me.TextBox_Flow_Tol.Name = "TextBox_Flow_Tol"
        Me.TextBox_Flow_Tol.Size = New System.Drawing.Size(48, 23)
        Me.TextBox_Flow_Tol.TabIndex = 1
        Me.TextBox_Flow_Tol.Text = DEFAULT_RESET
        Me.TextBox_Flow_Tol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label14.Location = New System.Drawing.Point(390, 1)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(80, 23)
        Me.Label14.TabIndex = 159
        Me.Label14.Text = "(nn 5-25%)"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Action
        '
        Me.Label_Action.BackColor = System.Drawing.Color.Transparent
        Me.Label_Action.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Action.ForeColor = System.Drawing.Color.Maroon
        Me.Label_Action.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Action.Location = New System.Drawing.Point(611, 112)
        Me.Label_Action.Name = "Label_Action"
        Me.Label_Action.Size = New System.Drawing.Size(60, 45)
        Me.Label_Action.TabIndex = 160
        Me.Label_Action.Text = "Action"
        Me.Label_Action.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox_Flow_Action
        '
        Me.ComboBox_Flow_Action.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_Flow_Action.ForeColor = System.Drawing.Color.Maroon
        Me.ComboBox_Flow_Action.Items.AddRange(New Object() {"Alert", "Pause Test", "End Test", "DISABLE"})
        Me.ComboBox_Flow_Action.Location = New System.Drawing.Point(598, 2)
        Me.ComboBox_Flow_Action.Name = "ComboBox_Flow_Action"
        Me.ComboBox_Flow_Action.Size = New System.Drawing.Size(109, 24)
        Me.ComboBox_Flow_Action.TabIndex = 2
        Me.ComboBox_Flow_Action.Text = "DISABLE"
        '
        'TextBox_Modbus
        '
        Me.TextBox_Modbus.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Modbus.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox_Modbus.Location = New System.Drawing.Point(478, 3)
        Me.TextBox_Modbus.Name = "TextBox_Modbus"
        Me.TextBox_Modbus.Size = New System.Drawing.Size(40, 23)
        Me.TextBox_Modbus.TabIndex = 3
        Me.TextBox_Modbus.Text = "60"
        Me.TextBox_Modbus.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ComboBox_Modbus_Action
        '
        Me.ComboBox_Modbus_Action.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_Modbus_Action.ForeColor = System.Drawing.Color.Maroon
        Me.ComboBox_Modbus_Action.Items.AddRange(New Object() {"Alert", "Pause Test", "End Test", "DISABLE"})
        Me.ComboBox_Modbus_Action.Location = New System.Drawing.Point(598, 3)
        Me.ComboBox_Modbus_Action.Name = "ComboBox_Modbus_Action"
        Me.ComboBox_Modbus_Action.Size = New System.Drawing.Size(109, 24)
        Me.ComboBox_Modbus_Action.TabIndex = 4
        Me.ComboBox_Modbus_Action.Text = "DISABLE"
        '
        'ComboBox_Vac_Action
        '
        Me.ComboBox_Vac_Action.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_Vac_Action.ForeColor = System.Drawing.Color.Maroon
        Me.ComboBox_Vac_Action.Location = New System.Drawing.Point(616, 177)
        Me.ComboBox_Vac_Action.Name = "ComboBox_Vac_Action"
        Me.ComboBox_Vac_Action.Size = New System.Drawing.Size(109, 24)
        Me.ComboBox_Vac_Action.TabIndex = 6
        Me.ComboBox_Vac_Action.Text = "DISABLE"
        '
        'Label_Hi_Vac
        '
        Me.Label_Hi_Vac.BackColor = System.Drawing.Color.Transparent
        Me.Label_Hi_Vac.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Hi_Vac.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label_Hi_Vac.Location = New System.Drawing.Point(408, 176)
        Me.Label_Hi_Vac.Name = "Label_Hi_Vac"
        Me.Label_Hi_Vac.Size = New System.Drawing.Size(82, 23)
        Me.Label_Hi_Vac.TabIndex = 173
        Me.Label_Hi_Vac.Text = "(nn Inches)"
        Me.Label_Hi_Vac.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Vac_Hi
        '
        Me.TextBox_Vac_Hi.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Vac_Hi.Location = New System.Drawing.Point(360, 177)
        Me.TextBox_Vac_Hi.Name = "TextBox_Vac_Hi"
        Me.TextBox_Vac_Hi.Size = New System.Drawing.Size(48, 23)
        Me.TextBox_Vac_Hi.TabIndex = 5
        Me.TextBox_Vac_Hi.Text = "18"
        Me.TextBox_Vac_Hi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Profile
        '
        Me.Label_Profile.BackColor = System.Drawing.Color.Transparent
        Me.Label_Profile.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Profile.ForeColor = System.Drawing.Color.Maroon
        Me.Label_Profile.Location = New System.Drawing.Point(151, 477)
        Me.Label_Profile.Name = "Label_Profile"
        Me.Label_Profile.Size = New System.Drawing.Size(610, 28)
        Me.Label_Profile.TabIndex = 178
        Me.Label_Profile.Text = "<None>"
        Me.Label_Profile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Profile_Name
        '
        Me.Label_Profile_Name.BackColor = System.Drawing.Color.Transparent
        Me.Label_Profile_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Profile_Name.ForeColor = System.Drawing.Color.Maroon
        Me.Label_Profile_Name.Location = New System.Drawing.Point(36, 476)
        Me.Label_Profile_Name.Name = "Label_Profile_Name"
        Me.Label_Profile_Name.Size = New System.Drawing.Size(150, 28)
        Me.Label_Profile_Name.TabIndex = 177
        Me.Label_Profile_Name.Text = "Current Profile:"
        Me.Label_Profile_Name.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_MainMenu
        '
        Me.Button_MainMenu.BackColor = System.Drawing.Color.NavajoWhite
        Me.Button_MainMenu.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MainMenu.ForeColor = System.Drawing.Color.Black
        Me.Button_MainMenu.Location = New System.Drawing.Point(411, 510)
        Me.Button_MainMenu.Name = "Button_MainMenu"
        Me.Button_MainMenu.Size = New System.Drawing.Size(90, 26)
        Me.Button_MainMenu.TabIndex = 181
        Me.Button_MainMenu.Text = "Main Menu"
        Me.Button_MainMenu.UseVisualStyleBackColor = False
        '
        'Button_Help
        '
        Me.Button_Help.BackColor = System.Drawing.Color.Honeydew
        Me.Button_Help.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Help.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Help.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_Help.Location = New System.Drawing.Point(301, 512)
        Me.Button_Help.Name = "Button_Help"
        Me.Button_Help.Size = New System.Drawing.Size(90, 22)
        Me.Button_Help.TabIndex = 550
        Me.Button_Help.Text = "Help"
        Me.Button_Help.UseVisualStyleBackColor = False
        '
        'TextBox_Flow_Delay
        '
        Me.TextBox_Flow_Delay.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Flow_Delay.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox_Flow_Delay.Location = New System.Drawing.Point(478, 2)
        Me.TextBox_Flow_Delay.Name = "TextBox_Flow_Delay"
        Me.TextBox_Flow_Delay.Size = New System.Drawing.Size(40, 23)
        Me.TextBox_Flow_Delay.TabIndex = 552
        Me.TextBox_Flow_Delay.Text = DEFAULT_RESET
        Me.TextBox_Flow_Delay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Delay
        '
        Me.Label_Delay.BackColor = System.Drawing.Color.Transparent
        Me.Label_Delay.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Delay.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Delay.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Delay.Location = New System.Drawing.Point(480, 106)
        Me.Label_Delay.Name = "Label_Delay"
        Me.Label_Delay.Size = New System.Drawing.Size(60, 23)
        Me.Label_Delay.TabIndex = 553
        Me.Label_Delay.Text = "Delay"
        Me.Label_Delay.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Auto_Reset
        '
        Me.Label_Auto_Reset.BackColor = System.Drawing.Color.Transparent
        Me.Label_Auto_Reset.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Auto_Reset.ForeColor = System.Drawing.Color.DarkViolet
        Me.Label_Auto_Reset.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Auto_Reset.Location = New System.Drawing.Point(542, 88)
        Me.Label_Auto_Reset.Name = "Label_Auto_Reset"
        Me.Label_Auto_Reset.Size = New System.Drawing.Size(59, 41)
        Me.Label_Auto_Reset.TabIndex = 554
        Me.Label_Auto_Reset.Text = "Auto Reset"
        Me.Label_Auto_Reset.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Flow_Reset
        '
        Me.TextBox_Flow_Reset.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Flow_Reset.ForeColor = System.Drawing.Color.DarkViolet
        Me.TextBox_Flow_Reset.Location = New System.Drawing.Point(538, 2)
        Me.TextBox_Flow_Reset.Name = "TextBox_Flow_Reset"
        Me.TextBox_Flow_Reset.Size = New System.Drawing.Size(40, 23)
        Me.TextBox_Flow_Reset.TabIndex = 555
        Me.TextBox_Flow_Reset.Text = DEFAULT_RESET
        Me.TextBox_Flow_Reset.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Vac_Reset
        '
        Me.TextBox_Vac_Reset.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Vac_Reset.ForeColor = System.Drawing.Color.DarkViolet
        Me.TextBox_Vac_Reset.Location = New System.Drawing.Point(556, 177)
        Me.TextBox_Vac_Reset.Name = "TextBox_Vac_Reset"
        Me.TextBox_Vac_Reset.Size = New System.Drawing.Size(40, 23)
        Me.TextBox_Vac_Reset.TabIndex = 559
        Me.TextBox_Vac_Reset.Text = DEFAULT_RESET
        Me.TextBox_Vac_Reset.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Vac_Delay
        '
        Me.TextBox_Vac_Delay.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Vac_Delay.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox_Vac_Delay.Location = New System.Drawing.Point(496, 177)
        Me.TextBox_Vac_Delay.Name = "TextBox_Vac_Delay"
        Me.TextBox_Vac_Delay.Size = New System.Drawing.Size(40, 23)
        Me.TextBox_Vac_Delay.TabIndex = 558
        Me.TextBox_Vac_Delay.Text = DEFAULT_RESET
        Me.TextBox_Vac_Delay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Alarm_Delay
        '
        Me.TextBox_Alarm_Delay.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Alarm_Delay.Location = New System.Drawing.Point(363, 448)
        Me.TextBox_Alarm_Delay.Name = "TextBox_Alarm_Delay"
        Me.TextBox_Alarm_Delay.Size = New System.Drawing.Size(48, 23)
        Me.TextBox_Alarm_Delay.TabIndex = 560
        Me.TextBox_Alarm_Delay.Text = "60"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label5.Location = New System.Drawing.Point(411, 446)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(175, 23)
        Me.Label5.TabIndex = 562
        Me.Label5.Text = "(nnnn - minimum 60 Sec.)"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Alarm_Startup_Delay
        '
        Me.Label_Alarm_Startup_Delay.BackColor = System.Drawing.Color.Transparent
        Me.Label_Alarm_Startup_Delay.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Alarm_Startup_Delay.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label_Alarm_Startup_Delay.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Alarm_Startup_Delay.Location = New System.Drawing.Point(25, 448)
        Me.Label_Alarm_Startup_Delay.Name = "Label_Alarm_Startup_Delay"
        Me.Label_Alarm_Startup_Delay.Size = New System.Drawing.Size(330, 23)
        Me.Label_Alarm_Startup_Delay.TabIndex = 561
        Me.Label_Alarm_Startup_Delay.Text = "Alarm Delay During Startup or Resume"
        Me.Label_Alarm_Startup_Delay.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Tol_Temp
        '
        Me.Label_Tol_Temp.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Label_Tol_Temp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Tol_Temp.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Tol_Temp.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_Tol_Temp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Tol_Temp.Location = New System.Drawing.Point(192, 263)
        Me.Label_Tol_Temp.Name = "Label_Tol_Temp"
        Me.Label_Tol_Temp.Size = New System.Drawing.Size(173, 23)
        Me.Label_Tol_Temp.TabIndex = 581
        Me.Label_Tol_Temp.Text = "Thermocouples  °F"
        Me.Label_Tol_Temp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Delay_Sec
        '
        Me.Label_Delay_Sec.BackColor = System.Drawing.Color.Transparent
        Me.Label_Delay_Sec.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Delay_Sec.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Delay_Sec.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Delay_Sec.Location = New System.Drawing.Point(480, 123)
        Me.Label_Delay_Sec.Name = "Label_Delay_Sec"
        Me.Label_Delay_Sec.Size = New System.Drawing.Size(60, 23)
        Me.Label_Delay_Sec.TabIndex = 582
        Me.Label_Delay_Sec.Text = "(Sec.)"
        Me.Label_Delay_Sec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Auto_Reset_Sec
        '
        Me.Label_Auto_Reset_Sec.BackColor = System.Drawing.Color.Transparent
        Me.Label_Auto_Reset_Sec.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Auto_Reset_Sec.ForeColor = System.Drawing.Color.DarkViolet
        Me.Label_Auto_Reset_Sec.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Auto_Reset_Sec.Location = New System.Drawing.Point(542, 123)
        Me.Label_Auto_Reset_Sec.Name = "Label_Auto_Reset_Sec"
        Me.Label_Auto_Reset_Sec.Size = New System.Drawing.Size(60, 23)
        Me.Label_Auto_Reset_Sec.TabIndex = 583
        Me.Label_Auto_Reset_Sec.Text = "(Sec.)"
        Me.Label_Auto_Reset_Sec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Modbus_Reset
        '
        Me.TextBox_Modbus_Reset.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Modbus_Reset.ForeColor = System.Drawing.Color.DarkViolet
        Me.TextBox_Modbus_Reset.Location = New System.Drawing.Point(539, 3)
        Me.TextBox_Modbus_Reset.Name = "TextBox_Modbus_Reset"
        Me.TextBox_Modbus_Reset.Size = New System.Drawing.Size(40, 23)
        Me.TextBox_Modbus_Reset.TabIndex = 584
        Me.TextBox_Modbus_Reset.Text = DEFAULT_RESET
        Me.TextBox_Modbus_Reset.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Flow_Moisture
        '
        Me.Label_Flow_Moisture.BackColor = System.Drawing.Color.Transparent
        Me.Label_Flow_Moisture.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Flow_Moisture.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label_Flow_Moisture.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Flow_Moisture.Location = New System.Drawing.Point(47, 32)
        Me.Label_Flow_Moisture.Name = "Label_Flow_Moisture"
        Me.Label_Flow_Moisture.Size = New System.Drawing.Size(322, 23)
        Me.Label_Flow_Moisture.TabIndex = 588
        Me.Label_Flow_Moisture.Text = "Flow / Moisture - Current Loops < 4mA"
        Me.Label_Flow_Moisture.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Ext_Flow_Reset
        '
        Me.TextBox_Ext_Flow_Reset.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Ext_Flow_Reset.ForeColor = System.Drawing.Color.DarkViolet
        Me.TextBox_Ext_Flow_Reset.Location = New System.Drawing.Point(538, 31)
        Me.TextBox_Ext_Flow_Reset.Name = "TextBox_Ext_Flow_Reset"
        Me.TextBox_Ext_Flow_Reset.Size = New System.Drawing.Size(40, 23)
        Me.TextBox_Ext_Flow_Reset.TabIndex = 591
        Me.TextBox_Ext_Flow_Reset.Text = DEFAULT_RESET
        Me.TextBox_Ext_Flow_Reset.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Ext_Flow_Delay
        '
        Me.TextBox_Ext_Flow_Delay.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Ext_Flow_Delay.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox_Ext_Flow_Delay.Location = New System.Drawing.Point(478, 31)
        Me.TextBox_Ext_Flow_Delay.Name = "TextBox_Ext_Flow_Delay"
        Me.TextBox_Ext_Flow_Delay.Size = New System.Drawing.Size(40, 23)
        Me.TextBox_Ext_Flow_Delay.TabIndex = 590
        Me.TextBox_Ext_Flow_Delay.Text = DEFAULT_RESET
        Me.TextBox_Ext_Flow_Delay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ComboBox_Ext_Flow_Action
        '
        Me.ComboBox_Ext_Flow_Action.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_Ext_Flow_Action.ForeColor = System.Drawing.Color.Maroon
        Me.ComboBox_Ext_Flow_Action.Items.AddRange(New Object() {"Alert", "Pause Test", "End Test", "DISABLE"})
        Me.ComboBox_Ext_Flow_Action.Location = New System.Drawing.Point(598, 31)
        Me.ComboBox_Ext_Flow_Action.Name = "ComboBox_Ext_Flow_Action"
        Me.ComboBox_Ext_Flow_Action.Size = New System.Drawing.Size(109, 24)
        Me.ComboBox_Ext_Flow_Action.TabIndex = 589
        Me.ComboBox_Ext_Flow_Action.Text = "DISABLE"
        '
        'Label_Read_Only
        '
        Me.Label_Read_Only.BackColor = System.Drawing.Color.Transparent
        Me.Label_Read_Only.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Read_Only.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label_Read_Only.Location = New System.Drawing.Point(303, 110)
        Me.Label_Read_Only.Name = "Label_Read_Only"
        Me.Label_Read_Only.Size = New System.Drawing.Size(183, 23)
        Me.Label_Read_Only.TabIndex = 592
        Me.Label_Read_Only.Text = "(Read Only)"
        Me.Label_Read_Only.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_Read_Only.Visible = False
        '
        'Button_Disable_All
        '
        Me.Button_Disable_All.BackColor = System.Drawing.Color.NavajoWhite
        Me.Button_Disable_All.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Disable_All.ForeColor = System.Drawing.Color.Black
        Me.Button_Disable_All.Location = New System.Drawing.Point(645, 446)
        Me.Button_Disable_All.Name = "Button_Disable_All"
        Me.Button_Disable_All.Size = New System.Drawing.Size(96, 26)
        Me.Button_Disable_All.TabIndex = 593
        Me.Button_Disable_All.Text = "Disable All"
        Me.Button_Disable_All.UseVisualStyleBackColor = False
        Me.Button_Disable_All.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 200
        '
        'ComboBox_Returned_Action
        '
        Me.ComboBox_Returned_Action.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_Returned_Action.ForeColor = System.Drawing.Color.Maroon
        Me.ComboBox_Returned_Action.Items.AddRange(New Object() {"Alert", "Pause Test", "End Test", "DISABLE"})
        Me.ComboBox_Returned_Action.Location = New System.Drawing.Point(438, 3)
        Me.ComboBox_Returned_Action.Name = "ComboBox_Returned_Action"
        Me.ComboBox_Returned_Action.Size = New System.Drawing.Size(109, 24)
        Me.ComboBox_Returned_Action.TabIndex = 9
        Me.ComboBox_Returned_Action.Text = "DISABLE"
        '
        'TextBox_Returned_Reset
        '
        Me.TextBox_Returned_Reset.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Returned_Reset.ForeColor = System.Drawing.Color.DarkViolet
        Me.TextBox_Returned_Reset.Location = New System.Drawing.Point(378, 3)
        Me.TextBox_Returned_Reset.Name = "TextBox_Returned_Reset"
        Me.TextBox_Returned_Reset.Size = New System.Drawing.Size(40, 23)
        Me.TextBox_Returned_Reset.TabIndex = 585
        Me.TextBox_Returned_Reset.Text = DEFAULT_RESET
        Me.TextBox_Returned_Reset.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Return_From_AC_Fail
        '
        Me.Label_Return_From_AC_Fail.BackColor = System.Drawing.Color.Transparent
        Me.Label_Return_From_AC_Fail.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Return_From_AC_Fail.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label_Return_From_AC_Fail.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Return_From_AC_Fail.Location = New System.Drawing.Point(-26, 3)
        Me.Label_Return_From_AC_Fail.Name = "Label_Return_From_AC_Fail"
        Me.Label_Return_From_AC_Fail.Size = New System.Drawing.Size(401, 23)
        Me.Label_Return_From_AC_Fail.TabIndex = 174
        Me.Label_Return_From_AC_Fail.Text = "Return From Power Failure Action >>>"
        Me.Label_Return_From_AC_Fail.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Return_From_AC_Fail
        '
        Me.Panel_Return_From_AC_Fail.BackColor = System.Drawing.Color.Azure
        Me.Panel_Return_From_AC_Fail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Return_From_AC_Fail.Controls.Add(Me.Label_Return_From_AC_Fail)
        Me.Panel_Return_From_AC_Fail.Controls.Add(Me.TextBox_Returned_Reset)
        Me.Panel_Return_From_AC_Fail.Controls.Add(Me.ComboBox_Returned_Action)
        Me.Panel_Return_From_AC_Fail.Location = New System.Drawing.Point(177, 410)
        Me.Panel_Return_From_AC_Fail.Name = "Panel_Return_From_AC_Fail"
        Me.Panel_Return_From_AC_Fail.Size = New System.Drawing.Size(563, 32)
        Me.Panel_Return_From_AC_Fail.TabIndex = 587
        '
        'Label_Al_Dis_Por
        '
        Me.Label_Al_Dis_Por.BackColor = System.Drawing.Color.MistyRose
        Me.Label_Al_Dis_Por.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Al_Dis_Por.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Al_Dis_Por.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Al_Dis_Por.Location = New System.Drawing.Point(634, 2)
        Me.Label_Al_Dis_Por.Name = "Label_Al_Dis_Por"
        Me.Label_Al_Dis_Por.Size = New System.Drawing.Size(115, 23)
        Me.Label_Al_Dis_Por.TabIndex = 595
        Me.Label_Al_Dis_Por.Text = "Manually Disabled"
        Me.Label_Al_Dis_Por.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_Al_Dis_Por.Visible = False
        '
        'Label_Al_Dis_Hi_Vac
        '
        Me.Label_Al_Dis_Hi_Vac.BackColor = System.Drawing.Color.MistyRose
        Me.Label_Al_Dis_Hi_Vac.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Al_Dis_Hi_Vac.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Al_Dis_Hi_Vac.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Al_Dis_Hi_Vac.Location = New System.Drawing.Point(652, 177)
        Me.Label_Al_Dis_Hi_Vac.Name = "Label_Al_Dis_Hi_Vac"
        Me.Label_Al_Dis_Hi_Vac.Size = New System.Drawing.Size(115, 23)
        Me.Label_Al_Dis_Hi_Vac.TabIndex = 596
        Me.Label_Al_Dis_Hi_Vac.Text = "Manually Disabled"
        Me.Label_Al_Dis_Hi_Vac.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_Al_Dis_Hi_Vac.Visible = False
        '
        'Label_Al_Dis_Modbus_Timeout
        '
        Me.Label_Al_Dis_Modbus_Timeout.BackColor = System.Drawing.Color.MistyRose
        Me.Label_Al_Dis_Modbus_Timeout.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Al_Dis_Modbus_Timeout.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Al_Dis_Modbus_Timeout.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Al_Dis_Modbus_Timeout.Location = New System.Drawing.Point(634, 3)
        Me.Label_Al_Dis_Modbus_Timeout.Name = "Label_Al_Dis_Modbus_Timeout"
        Me.Label_Al_Dis_Modbus_Timeout.Size = New System.Drawing.Size(115, 23)
        Me.Label_Al_Dis_Modbus_Timeout.TabIndex = 597
        Me.Label_Al_Dis_Modbus_Timeout.Text = "Manually Disabled"
        Me.Label_Al_Dis_Modbus_Timeout.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_Al_Dis_Modbus_Timeout.Visible = False
        '
        'Label_Al_Dis_TC_Trap_Probe
        '
        Me.Label_Al_Dis_TC_Trap_Probe.BackColor = System.Drawing.Color.MistyRose
        Me.Label_Al_Dis_TC_Trap_Probe.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Al_Dis_TC_Trap_Probe.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Al_Dis_TC_Trap_Probe.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Al_Dis_TC_Trap_Probe.Location = New System.Drawing.Point(652, 299)
        Me.Label_Al_Dis_TC_Trap_Probe.Name = "Label_Al_Dis_TC_Trap_Probe"
        Me.Label_Al_Dis_TC_Trap_Probe.Size = New System.Drawing.Size(115, 23)
        Me.Label_Al_Dis_TC_Trap_Probe.TabIndex = 598
        Me.Label_Al_Dis_TC_Trap_Probe.Text = "Manually Disabled"
        Me.Label_Al_Dis_TC_Trap_Probe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_Al_Dis_TC_Trap_Probe.Visible = False
        '
        'Label_Al_Dis_TC_Chiller
        '
        Me.Label_Al_Dis_TC_Chiller.BackColor = System.Drawing.Color.MistyRose
        Me.Label_Al_Dis_TC_Chiller.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Al_Dis_TC_Chiller.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Al_Dis_TC_Chiller.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Al_Dis_TC_Chiller.Location = New System.Drawing.Point(652, 328)
        Me.Label_Al_Dis_TC_Chiller.Name = "Label_Al_Dis_TC_Chiller"
        Me.Label_Al_Dis_TC_Chiller.Size = New System.Drawing.Size(115, 23)
        Me.Label_Al_Dis_TC_Chiller.TabIndex = 599
        Me.Label_Al_Dis_TC_Chiller.Text = "Manually Disabled"
        Me.Label_Al_Dis_TC_Chiller.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_Al_Dis_TC_Chiller.Visible = False
        '
        'Label_Al_Dis_TC_Aux
        '
        Me.Label_Al_Dis_TC_Aux.BackColor = System.Drawing.Color.MistyRose
        Me.Label_Al_Dis_TC_Aux.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Al_Dis_TC_Aux.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Al_Dis_TC_Aux.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Al_Dis_TC_Aux.Location = New System.Drawing.Point(653, 372)
        Me.Label_Al_Dis_TC_Aux.Name = "Label_Al_Dis_TC_Aux"
        Me.Label_Al_Dis_TC_Aux.Size = New System.Drawing.Size(115, 23)
        Me.Label_Al_Dis_TC_Aux.TabIndex = 600
        Me.Label_Al_Dis_TC_Aux.Text = "Manually Disabled"
        Me.Label_Al_Dis_TC_Aux.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_Al_Dis_TC_Aux.Visible = False
        '
        'Label_Al_Dis_Curr_Loop_Fail
        '
        Me.Label_Al_Dis_Curr_Loop_Fail.BackColor = System.Drawing.Color.MistyRose
        Me.Label_Al_Dis_Curr_Loop_Fail.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Al_Dis_Curr_Loop_Fail.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Al_Dis_Curr_Loop_Fail.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Al_Dis_Curr_Loop_Fail.Location = New System.Drawing.Point(635, 32)
        Me.Label_Al_Dis_Curr_Loop_Fail.Name = "Label_Al_Dis_Curr_Loop_Fail"
        Me.Label_Al_Dis_Curr_Loop_Fail.Size = New System.Drawing.Size(115, 23)
        Me.Label_Al_Dis_Curr_Loop_Fail.TabIndex = 601
        Me.Label_Al_Dis_Curr_Loop_Fail.Text = "Manually Disabled"
        Me.Label_Al_Dis_Curr_Loop_Fail.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_Al_Dis_Curr_Loop_Fail.Visible = False
        '
        'Label_Modbus2
        '
        Me.Label_Modbus2.BackColor = System.Drawing.Color.Transparent
        Me.Label_Modbus2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Modbus2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label_Modbus2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Modbus2.Location = New System.Drawing.Point(196, 1)
        Me.Label_Modbus2.Name = "Label_Modbus2"
        Me.Label_Modbus2.Size = New System.Drawing.Size(276, 23)
        Me.Label_Modbus2.TabIndex = 602
        Me.Label_Modbus2.Text = "(if applicable - must disable if not use)"
        Me.Label_Modbus2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Flow_Moisture_2
        '
        Me.Label_Flow_Moisture_2.BackColor = System.Drawing.Color.Transparent
        Me.Label_Flow_Moisture_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Flow_Moisture_2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label_Flow_Moisture_2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Flow_Moisture_2.Location = New System.Drawing.Point(367, 32)
        Me.Label_Flow_Moisture_2.Name = "Label_Flow_Moisture_2"
        Me.Label_Flow_Moisture_2.Size = New System.Drawing.Size(102, 23)
        Me.Label_Flow_Moisture_2.TabIndex = 603
        Me.Label_Flow_Moisture_2.Text = "(if applicable)"
        Me.Label_Flow_Moisture_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_Return
        '
        Me.Button_Return.BackColor = System.Drawing.Color.PaleGreen
        Me.Button_Return.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Return.ForeColor = System.Drawing.Color.Black
        Me.Button_Return.Location = New System.Drawing.Point(647, 509)
        Me.Button_Return.Name = "Button_Return"
        Me.Button_Return.Size = New System.Drawing.Size(96, 26)
        Me.Button_Return.TabIndex = 659
        Me.Button_Return.Text = "Return"
        Me.Button_Return.UseVisualStyleBackColor = False
        Me.Button_Return.Visible = False
        '
        'Panel_Por
        '
        Me.Panel_Por.BackColor = System.Drawing.Color.Transparent
        Me.Panel_Por.Controls.Add(Me.Label_Al_Dis_Por)
        Me.Panel_Por.Controls.Add(Me.Proportional)
        Me.Panel_Por.Controls.Add(Me.Label14)
        Me.Panel_Por.Controls.Add(Me.ComboBox_Flow_Action)
        Me.Panel_Por.Controls.Add(Me.TextBox_Flow_Tol)
        Me.Panel_Por.Controls.Add(Me.TextBox_Flow_Delay)
        Me.Panel_Por.Controls.Add(Me.TextBox_Flow_Reset)
        Me.Panel_Por.Location = New System.Drawing.Point(18, 145)
        Me.Panel_Por.Name = "Panel_Por"
        Me.Panel_Por.Size = New System.Drawing.Size(754, 28)
        Me.Panel_Por.TabIndex = 660
        '
        'Panel_Modbus_Flow
        '
        Me.Panel_Modbus_Flow.BackColor = System.Drawing.Color.Transparent
        Me.Panel_Modbus_Flow.Controls.Add(Me.Label_Flow_Moisture_2)
        Me.Panel_Modbus_Flow.Controls.Add(Me.Label_Al_Dis_Curr_Loop_Fail)
        Me.Panel_Modbus_Flow.Controls.Add(Me.TextBox_Ext_Flow_Reset)
        Me.Panel_Modbus_Flow.Controls.Add(Me.Label_Modbus2)
        Me.Panel_Modbus_Flow.Controls.Add(Me.TextBox_Ext_Flow_Delay)
        Me.Panel_Modbus_Flow.Controls.Add(Me.ComboBox_Ext_Flow_Action)
        Me.Panel_Modbus_Flow.Controls.Add(Me.Label_Flow_Moisture)
        Me.Panel_Modbus_Flow.Controls.Add(Me.TextBox_Modbus_Reset)
        Me.Panel_Modbus_Flow.Controls.Add(Me.Label_Al_Dis_Modbus_Timeout)
        Me.Panel_Modbus_Flow.Controls.Add(Me.Label_Modbus)
        Me.Panel_Modbus_Flow.Controls.Add(Me.ComboBox_Modbus_Action)
        Me.Panel_Modbus_Flow.Controls.Add(Me.TextBox_Modbus)
        Me.Panel_Modbus_Flow.Location = New System.Drawing.Point(18, 206)
        Me.Panel_Modbus_Flow.Name = "Panel_Modbus_Flow"
        Me.Panel_Modbus_Flow.Size = New System.Drawing.Size(753, 57)
        Me.Panel_Modbus_Flow.TabIndex = 661
        '
        'Sample4
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(784, 537)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel_Modbus_Flow)
        Me.Controls.Add(Me.Panel_Por)
        Me.Controls.Add(Me.Button_Return)
        Me.Controls.Add(Me.Label_Al_Dis_TC_Trap_Probe)
        Me.Controls.Add(Me.Label_Al_Dis_TC_Chiller)
        Me.Controls.Add(Me.Label_Al_Dis_TC_Aux)
        Me.Controls.Add(Me.Label_Al_Dis_Hi_Vac)
        Me.Controls.Add(Me.Button_Disable_All)
        Me.Controls.Add(Me.Panel_Return_From_AC_Fail)
        Me.Controls.Add(Me.Label_Delay)
        Me.Controls.Add(Me.Label_Delay_Sec)
        Me.Controls.Add(Me.Label_Tol_Temp)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TextBox_Alarm_Delay)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label_Alarm_Startup_Delay)
        Me.Controls.Add(Me.TextBox_Vac_Reset)
        Me.Controls.Add(Me.TextBox_Vac_Delay)
        Me.Controls.Add(Me.Label_Auto_Reset)
        Me.Controls.Add(Me.Button_Help)
        Me.Controls.Add(Me.Button_MainMenu)
        Me.Controls.Add(Me.Label_Profile)
        Me.Controls.Add(Me.Label_Profile_Name)
        Me.Controls.Add(Me.Label_Hi_Vac)
        Me.Controls.Add(Me.TextBox_Vac_Hi)
        Me.Controls.Add(Me.ComboBox_Vac_Action)
        Me.Controls.Add(Me.Label_Action)
        Me.Controls.Add(Me.Label_High_Vac)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.BtnPrev)
        Me.Controls.Add(Me.BtnNext)
        Me.Controls.Add(Me.AlarmInfo)
        Me.Controls.Add(Me.Label_Auto_Reset_Sec)
        Me.Controls.Add(Me.Label_Read_Only)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(800, 575)
        Me.Name = "Sample4"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = " "
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel_Aux.ResumeLayout(False)
        Me.Panel_Aux.PerformLayout()
        Me.Panel_Return_From_AC_Fail.ResumeLayout(False)
        Me.Panel_Return_From_AC_Fail.PerformLayout()
        Me.Panel_Por.ResumeLayout(False)
        Me.Panel_Por.PerformLayout()
        Me.Panel_Modbus_Flow.ResumeLayout(False)
        Me.Panel_Modbus_Flow.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
