<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Config
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Config))
        Me.Button_SetClock = New System.Windows.Forms.Button
        Me.Button_Maint_Screen = New System.Windows.Forms.Button
        Me.Button_Return = New System.Windows.Forms.Button
        Me.RadioButton_English = New System.Windows.Forms.RadioButton
        Me.CheckBox_DDMMYY = New System.Windows.Forms.CheckBox
        Me.RadioButton_Metric = New System.Windows.Forms.RadioButton
        Me.CheckBox_12_24Hr = New System.Windows.Forms.CheckBox
        Me.Button_Factory_Cal = New System.Windows.Forms.Button
        Me.Panel_Factory = New System.Windows.Forms.Panel
        Me.Button_Clear_Data = New System.Windows.Forms.Button
        Me.TextBox_Password = New System.Windows.Forms.TextBox
        Me.Label_Password_Protection = New System.Windows.Forms.Label
        Me.Button_Monitor_Scr = New System.Windows.Forms.Button
        Me.Button_Stat = New System.Windows.Forms.Button
        Me.Panel_Units = New System.Windows.Forms.Panel
        Me.Label_Units_n_Formats = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button_Reset = New System.Windows.Forms.Button
        Me.Label_Status = New System.Windows.Forms.Label
        Me.Button_Reset_Clear_Run = New System.Windows.Forms.Button
        Me.Panel_Com = New System.Windows.Forms.Panel
        Me.Button_Scan4Com_Ports = New System.Windows.Forms.Button
        Me.Panel_Inside = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.RadioButton8 = New System.Windows.Forms.RadioButton
        Me.RadioButton7 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.Label_IP_Address = New System.Windows.Forms.Label
        Me.TextBox_IP = New System.Windows.Forms.TextBox
        Me.TextBox_Port = New System.Windows.Forms.TextBox
        Me.Label_Port = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBox_Al_MAC = New System.Windows.Forms.TextBox
        Me.TextBox_Alarm_Modbus = New System.Windows.Forms.TextBox
        Me.TextBox_Test = New System.Windows.Forms.TextBox
        Me.Button_Test = New System.Windows.Forms.Button
        Me.GroupBox_ModBus = New System.Windows.Forms.GroupBox
        Me.Timer_SER_Inbound = New System.Windows.Forms.Timer(Me.components)
        Me.RadioButton_Comm = New System.Windows.Forms.RadioButton
        Me.Label_Connection_Method = New System.Windows.Forms.Label
        Me.RadioButton_TCP = New System.Windows.Forms.RadioButton
        Me.Panel_Conn_Method = New System.Windows.Forms.Panel
        Me.Label_Trap_Probe_Heater = New System.Windows.Forms.Label
        Me.Label_Heater = New System.Windows.Forms.Label
        Me.Button_Audit = New System.Windows.Forms.Button
        Me.Button_Comm_Check = New System.Windows.Forms.Button
        Me.Button_Help_Me = New System.Windows.Forms.Button
        Me.Label_Ver_Software = New System.Windows.Forms.Label
        Me.Label_Ver_Firmware = New System.Windows.Forms.Label
        Me.Label_Ver_DSP = New System.Windows.Forms.Label
        Me.Label_Ver_Modbus = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.CheckBox_Auto_Numbering = New System.Windows.Forms.CheckBox
        Me.Label_Enable_Pro_Numbering = New System.Windows.Forms.Label
        Me.Button_Check_Data_File = New System.Windows.Forms.Button
        Me.dlgSaveFile = New System.Windows.Forms.SaveFileDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.dlgOpenFile = New System.Windows.Forms.OpenFileDialog
        Me.Button_XC600_Mode = New System.Windows.Forms.Button
        Me.Label_USB_Delay = New System.Windows.Forms.Label
        Me.TextBox_USB_Delay = New System.Windows.Forms.TextBox
        Me.Label_USB_Delay_Unit = New System.Windows.Forms.Label
        Me.Label_Onetime_Skip = New System.Windows.Forms.Label
        Me.CheckBox_OneTime_SKIP = New System.Windows.Forms.CheckBox
        Me.Panel_Factory.SuspendLayout()
        Me.Panel_Units.SuspendLayout()
        Me.Panel_Com.SuspendLayout()
        Me.Panel_Inside.SuspendLayout()
        Me.GroupBox_ModBus.SuspendLayout()
        Me.Panel_Conn_Method.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button_SetClock
        '
        Me.Button_SetClock.BackColor = System.Drawing.SystemColors.Control
        Me.Button_SetClock.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SetClock.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SetClock.ForeColor = System.Drawing.Color.Black
        Me.Button_SetClock.Location = New System.Drawing.Point(24, 78)
        Me.Button_SetClock.Name = "Button_SetClock"
        Me.Button_SetClock.Size = New System.Drawing.Size(90, 44)
        Me.Button_SetClock.TabIndex = 179
        Me.Button_SetClock.Text = "Set  Clock"
        Me.Button_SetClock.UseVisualStyleBackColor = False
        '
        'Button_Maint_Screen
        '
        Me.Button_Maint_Screen.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Maint_Screen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Maint_Screen.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Maint_Screen.ForeColor = System.Drawing.Color.Black
        Me.Button_Maint_Screen.Location = New System.Drawing.Point(14, 144)
        Me.Button_Maint_Screen.Name = "Button_Maint_Screen"
        Me.Button_Maint_Screen.Size = New System.Drawing.Size(115, 30)
        Me.Button_Maint_Screen.TabIndex = 181
        Me.Button_Maint_Screen.TabStop = False
        Me.Button_Maint_Screen.Text = "Maint."
        Me.Button_Maint_Screen.UseVisualStyleBackColor = False
        Me.Button_Maint_Screen.Visible = False
        '
        'Button_Return
        '
        Me.Button_Return.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.Button_Return.BackColor = System.Drawing.Color.White
        Me.Button_Return.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Return.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Return.ForeColor = System.Drawing.Color.Black
        Me.Button_Return.Location = New System.Drawing.Point(539, 503)
        Me.Button_Return.Name = "Button_Return"
        Me.Button_Return.Size = New System.Drawing.Size(96, 30)
        Me.Button_Return.TabIndex = 556
        Me.Button_Return.TabStop = False
        Me.Button_Return.Text = "Close"
        Me.Button_Return.UseVisualStyleBackColor = False
        '
        'RadioButton_English
        '
        Me.RadioButton_English.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_English.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_English.ForeColor = System.Drawing.Color.DarkBlue
        Me.RadioButton_English.Location = New System.Drawing.Point(13, 67)
        Me.RadioButton_English.Name = "RadioButton_English"
        Me.RadioButton_English.Size = New System.Drawing.Size(124, 24)
        Me.RadioButton_English.TabIndex = 558
        Me.RadioButton_English.Text = "Hybrid"
        Me.RadioButton_English.UseVisualStyleBackColor = False
        '
        'CheckBox_DDMMYY
        '
        Me.CheckBox_DDMMYY.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_DDMMYY.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_DDMMYY.ForeColor = System.Drawing.Color.DarkBlue
        Me.CheckBox_DDMMYY.Location = New System.Drawing.Point(23, 129)
        Me.CheckBox_DDMMYY.Name = "CheckBox_DDMMYY"
        Me.CheckBox_DDMMYY.Size = New System.Drawing.Size(97, 24)
        Me.CheckBox_DDMMYY.TabIndex = 560
        Me.CheckBox_DDMMYY.Text = "dd-mm-yy"
        Me.CheckBox_DDMMYY.UseVisualStyleBackColor = False
        '
        'RadioButton_Metric
        '
        Me.RadioButton_Metric.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_Metric.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_Metric.ForeColor = System.Drawing.Color.DarkBlue
        Me.RadioButton_Metric.Location = New System.Drawing.Point(13, 45)
        Me.RadioButton_Metric.Name = "RadioButton_Metric"
        Me.RadioButton_Metric.Size = New System.Drawing.Size(124, 24)
        Me.RadioButton_Metric.TabIndex = 559
        Me.RadioButton_Metric.Text = "Metric "
        Me.RadioButton_Metric.UseVisualStyleBackColor = False
        '
        'CheckBox_12_24Hr
        '
        Me.CheckBox_12_24Hr.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_12_24Hr.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_12_24Hr.ForeColor = System.Drawing.Color.DarkBlue
        Me.CheckBox_12_24Hr.Location = New System.Drawing.Point(23, 105)
        Me.CheckBox_12_24Hr.Name = "CheckBox_12_24Hr"
        Me.CheckBox_12_24Hr.Size = New System.Drawing.Size(114, 24)
        Me.CheckBox_12_24Hr.TabIndex = 557
        Me.CheckBox_12_24Hr.Text = "24Hr Clock"
        Me.CheckBox_12_24Hr.UseVisualStyleBackColor = False
        '
        'Button_Factory_Cal
        '
        Me.Button_Factory_Cal.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Factory_Cal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Factory_Cal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Factory_Cal.ForeColor = System.Drawing.Color.Black
        Me.Button_Factory_Cal.Location = New System.Drawing.Point(14, 108)
        Me.Button_Factory_Cal.Name = "Button_Factory_Cal"
        Me.Button_Factory_Cal.Size = New System.Drawing.Size(115, 30)
        Me.Button_Factory_Cal.TabIndex = 561
        Me.Button_Factory_Cal.TabStop = False
        Me.Button_Factory_Cal.Text = "Calibrations"
        Me.Button_Factory_Cal.UseVisualStyleBackColor = False
        '
        'Panel_Factory
        '
        Me.Panel_Factory.BackColor = System.Drawing.Color.Transparent
        Me.Panel_Factory.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel_Factory.Controls.Add(Me.Button_Clear_Data)
        Me.Panel_Factory.Controls.Add(Me.TextBox_Password)
        Me.Panel_Factory.Controls.Add(Me.Label_Password_Protection)
        Me.Panel_Factory.Controls.Add(Me.Button_Factory_Cal)
        Me.Panel_Factory.Controls.Add(Me.Button_Maint_Screen)
        Me.Panel_Factory.Controls.Add(Me.Button_Monitor_Scr)
        Me.Panel_Factory.Location = New System.Drawing.Point(504, 198)
        Me.Panel_Factory.Name = "Panel_Factory"
        Me.Panel_Factory.Size = New System.Drawing.Size(144, 225)
        Me.Panel_Factory.TabIndex = 562
        '
        'Button_Clear_Data
        '
        Me.Button_Clear_Data.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Clear_Data.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Clear_Data.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Clear_Data.ForeColor = System.Drawing.Color.Black
        Me.Button_Clear_Data.Location = New System.Drawing.Point(14, 180)
        Me.Button_Clear_Data.Name = "Button_Clear_Data"
        Me.Button_Clear_Data.Size = New System.Drawing.Size(115, 30)
        Me.Button_Clear_Data.TabIndex = 647
        Me.Button_Clear_Data.TabStop = False
        Me.Button_Clear_Data.Text = "Clear All Slots"
        Me.Button_Clear_Data.UseVisualStyleBackColor = False
        Me.Button_Clear_Data.Visible = False
        '
        'TextBox_Password
        '
        Me.TextBox_Password.Location = New System.Drawing.Point(14, 42)
        Me.TextBox_Password.Name = "TextBox_Password"
        Me.TextBox_Password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox_Password.Size = New System.Drawing.Size(115, 20)
        Me.TextBox_Password.TabIndex = 562
        '
        'Label_Password_Protection
        '
        Me.Label_Password_Protection.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Password_Protection.ForeColor = System.Drawing.Color.DimGray
        Me.Label_Password_Protection.Location = New System.Drawing.Point(24, 6)
        Me.Label_Password_Protection.Name = "Label_Password_Protection"
        Me.Label_Password_Protection.Size = New System.Drawing.Size(90, 36)
        Me.Label_Password_Protection.TabIndex = 563
        Me.Label_Password_Protection.Text = "Protected password"
        Me.Label_Password_Protection.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Button_Monitor_Scr
        '
        Me.Button_Monitor_Scr.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Monitor_Scr.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Monitor_Scr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Monitor_Scr.ForeColor = System.Drawing.Color.Black
        Me.Button_Monitor_Scr.Location = New System.Drawing.Point(14, 72)
        Me.Button_Monitor_Scr.Name = "Button_Monitor_Scr"
        Me.Button_Monitor_Scr.Size = New System.Drawing.Size(115, 30)
        Me.Button_Monitor_Scr.TabIndex = 569
        Me.Button_Monitor_Scr.TabStop = False
        Me.Button_Monitor_Scr.Text = "Monitor Screen"
        Me.Button_Monitor_Scr.UseVisualStyleBackColor = False
        '
        'Button_Stat
        '
        Me.Button_Stat.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Stat.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Stat.Location = New System.Drawing.Point(24, 30)
        Me.Button_Stat.Name = "Button_Stat"
        Me.Button_Stat.Size = New System.Drawing.Size(90, 44)
        Me.Button_Stat.TabIndex = 563
        Me.Button_Stat.Text = "Stats"
        Me.Button_Stat.UseVisualStyleBackColor = False
        '
        'Panel_Units
        '
        Me.Panel_Units.BackColor = System.Drawing.Color.Transparent
        Me.Panel_Units.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel_Units.Controls.Add(Me.RadioButton_Metric)
        Me.Panel_Units.Controls.Add(Me.CheckBox_12_24Hr)
        Me.Panel_Units.Controls.Add(Me.RadioButton_English)
        Me.Panel_Units.Controls.Add(Me.CheckBox_DDMMYY)
        Me.Panel_Units.Controls.Add(Me.Label_Units_n_Formats)
        Me.Panel_Units.Location = New System.Drawing.Point(504, 30)
        Me.Panel_Units.Name = "Panel_Units"
        Me.Panel_Units.Size = New System.Drawing.Size(144, 161)
        Me.Panel_Units.TabIndex = 564
        '
        'Label_Units_n_Formats
        '
        Me.Label_Units_n_Formats.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Units_n_Formats.ForeColor = System.Drawing.Color.Black
        Me.Label_Units_n_Formats.Location = New System.Drawing.Point(22, 6)
        Me.Label_Units_n_Formats.Name = "Label_Units_n_Formats"
        Me.Label_Units_n_Formats.Size = New System.Drawing.Size(90, 36)
        Me.Label_Units_n_Formats.TabIndex = 565
        Me.Label_Units_n_Formats.Text = "Units and Formats"
        Me.Label_Units_n_Formats.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 300
        '
        'Button_Reset
        '
        Me.Button_Reset.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Reset.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Reset.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Reset.ForeColor = System.Drawing.Color.Black
        Me.Button_Reset.Location = New System.Drawing.Point(145, 78)
        Me.Button_Reset.Name = "Button_Reset"
        Me.Button_Reset.Size = New System.Drawing.Size(90, 44)
        Me.Button_Reset.TabIndex = 565
        Me.Button_Reset.Text = "Reset XC6000"
        Me.Button_Reset.UseVisualStyleBackColor = False
        '
        'Label_Status
        '
        Me.Label_Status.BackColor = System.Drawing.Color.AntiqueWhite
        Me.Label_Status.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Status.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Status.ForeColor = System.Drawing.Color.Blue
        Me.Label_Status.Location = New System.Drawing.Point(258, 398)
        Me.Label_Status.Name = "Label_Status"
        Me.Label_Status.Size = New System.Drawing.Size(222, 46)
        Me.Label_Status.TabIndex = 566
        Me.Label_Status.Text = "Currently Connected Using 192.168.100.3"
        Me.Label_Status.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button_Reset_Clear_Run
        '
        Me.Button_Reset_Clear_Run.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Reset_Clear_Run.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Reset_Clear_Run.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Reset_Clear_Run.ForeColor = System.Drawing.Color.Black
        Me.Button_Reset_Clear_Run.Location = New System.Drawing.Point(145, 126)
        Me.Button_Reset_Clear_Run.Name = "Button_Reset_Clear_Run"
        Me.Button_Reset_Clear_Run.Size = New System.Drawing.Size(90, 61)
        Me.Button_Reset_Clear_Run.TabIndex = 567
        Me.Button_Reset_Clear_Run.Text = "Clear Current Run"
        Me.Button_Reset_Clear_Run.UseVisualStyleBackColor = False
        '
        'Panel_Com
        '
        Me.Panel_Com.BackColor = System.Drawing.Color.Transparent
        Me.Panel_Com.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel_Com.Controls.Add(Me.Button_Scan4Com_Ports)
        Me.Panel_Com.Controls.Add(Me.Panel_Inside)
        Me.Panel_Com.Controls.Add(Me.Label_IP_Address)
        Me.Panel_Com.Controls.Add(Me.TextBox_IP)
        Me.Panel_Com.Controls.Add(Me.TextBox_Port)
        Me.Panel_Com.Controls.Add(Me.Label_Port)
        Me.Panel_Com.Location = New System.Drawing.Point(258, 90)
        Me.Panel_Com.Name = "Panel_Com"
        Me.Panel_Com.Size = New System.Drawing.Size(222, 305)
        Me.Panel_Com.TabIndex = 568
        '
        'Button_Scan4Com_Ports
        '
        Me.Button_Scan4Com_Ports.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Scan4Com_Ports.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Scan4Com_Ports.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Scan4Com_Ports.ForeColor = System.Drawing.Color.Black
        Me.Button_Scan4Com_Ports.Location = New System.Drawing.Point(32, 268)
        Me.Button_Scan4Com_Ports.Name = "Button_Scan4Com_Ports"
        Me.Button_Scan4Com_Ports.Size = New System.Drawing.Size(155, 30)
        Me.Button_Scan4Com_Ports.TabIndex = 647
        Me.Button_Scan4Com_Ports.Text = "Scan USB for Console(s)"
        Me.Button_Scan4Com_Ports.UseVisualStyleBackColor = False
        Me.Button_Scan4Com_Ports.Visible = False
        '
        'Panel_Inside
        '
        Me.Panel_Inside.Controls.Add(Me.Label2)
        Me.Panel_Inside.Controls.Add(Me.RadioButton8)
        Me.Panel_Inside.Controls.Add(Me.RadioButton7)
        Me.Panel_Inside.Controls.Add(Me.RadioButton3)
        Me.Panel_Inside.Controls.Add(Me.RadioButton6)
        Me.Panel_Inside.Controls.Add(Me.RadioButton1)
        Me.Panel_Inside.Controls.Add(Me.RadioButton5)
        Me.Panel_Inside.Controls.Add(Me.RadioButton4)
        Me.Panel_Inside.Controls.Add(Me.RadioButton2)
        Me.Panel_Inside.Location = New System.Drawing.Point(30, 56)
        Me.Panel_Inside.Name = "Panel_Inside"
        Me.Panel_Inside.Size = New System.Drawing.Size(164, 208)
        Me.Panel_Inside.TabIndex = 661
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(3, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(164, 18)
        Me.Label2.TabIndex = 565
        Me.Label2.Text = "USB / COM Ports"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'RadioButton8
        '
        Me.RadioButton8.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton8.Checked = True
        Me.RadioButton8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton8.ForeColor = System.Drawing.Color.Red
        Me.RadioButton8.Location = New System.Drawing.Point(23, 191)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(101, 18)
        Me.RadioButton8.TabIndex = 580
        Me.RadioButton8.TabStop = True
        Me.RadioButton8.Text = "COM 8"
        Me.RadioButton8.UseVisualStyleBackColor = False
        Me.RadioButton8.Visible = False
        '
        'RadioButton7
        '
        Me.RadioButton7.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton7.Checked = True
        Me.RadioButton7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton7.ForeColor = System.Drawing.Color.Red
        Me.RadioButton7.Location = New System.Drawing.Point(23, 167)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(101, 18)
        Me.RadioButton7.TabIndex = 579
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "COM 7"
        Me.RadioButton7.UseVisualStyleBackColor = False
        Me.RadioButton7.Visible = False
        '
        'RadioButton3
        '
        Me.RadioButton3.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton3.Checked = True
        Me.RadioButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3.ForeColor = System.Drawing.Color.Red
        Me.RadioButton3.Location = New System.Drawing.Point(23, 71)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(101, 18)
        Me.RadioButton3.TabIndex = 571
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "COM 3"
        Me.RadioButton3.UseVisualStyleBackColor = False
        Me.RadioButton3.Visible = False
        '
        'RadioButton6
        '
        Me.RadioButton6.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton6.Checked = True
        Me.RadioButton6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton6.ForeColor = System.Drawing.Color.Red
        Me.RadioButton6.Location = New System.Drawing.Point(23, 143)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(101, 18)
        Me.RadioButton6.TabIndex = 578
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "COM 6"
        Me.RadioButton6.UseVisualStyleBackColor = False
        Me.RadioButton6.Visible = False
        '
        'RadioButton1
        '
        Me.RadioButton1.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.ForeColor = System.Drawing.Color.Red
        Me.RadioButton1.Location = New System.Drawing.Point(23, 23)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(101, 18)
        Me.RadioButton1.TabIndex = 569
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "COM 1"
        Me.RadioButton1.UseVisualStyleBackColor = False
        Me.RadioButton1.Visible = False
        '
        'RadioButton5
        '
        Me.RadioButton5.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton5.Checked = True
        Me.RadioButton5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton5.ForeColor = System.Drawing.Color.Red
        Me.RadioButton5.Location = New System.Drawing.Point(23, 119)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(101, 18)
        Me.RadioButton5.TabIndex = 577
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "COM 5"
        Me.RadioButton5.UseVisualStyleBackColor = False
        Me.RadioButton5.Visible = False
        '
        'RadioButton4
        '
        Me.RadioButton4.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton4.Checked = True
        Me.RadioButton4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton4.ForeColor = System.Drawing.Color.Red
        Me.RadioButton4.Location = New System.Drawing.Point(23, 95)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(101, 18)
        Me.RadioButton4.TabIndex = 572
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "COM 4"
        Me.RadioButton4.UseVisualStyleBackColor = False
        Me.RadioButton4.Visible = False
        '
        'RadioButton2
        '
        Me.RadioButton2.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton2.Checked = True
        Me.RadioButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.ForeColor = System.Drawing.Color.Red
        Me.RadioButton2.Location = New System.Drawing.Point(23, 47)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(101, 18)
        Me.RadioButton2.TabIndex = 570
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "COM 2"
        Me.RadioButton2.UseVisualStyleBackColor = False
        Me.RadioButton2.Visible = False
        '
        'Label_IP_Address
        '
        Me.Label_IP_Address.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_IP_Address.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_IP_Address.Location = New System.Drawing.Point(28, 7)
        Me.Label_IP_Address.Name = "Label_IP_Address"
        Me.Label_IP_Address.Size = New System.Drawing.Size(110, 18)
        Me.Label_IP_Address.TabIndex = 586
        Me.Label_IP_Address.Text = "IP Address"
        Me.Label_IP_Address.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox_IP
        '
        Me.TextBox_IP.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBox_IP.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_IP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_IP.Location = New System.Drawing.Point(11, 26)
        Me.TextBox_IP.Name = "TextBox_IP"
        Me.TextBox_IP.Size = New System.Drawing.Size(134, 24)
        Me.TextBox_IP.TabIndex = 585
        Me.TextBox_IP.Text = "192.168.1.2"
        Me.TextBox_IP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_Port
        '
        Me.TextBox_Port.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBox_Port.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Port.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Port.Location = New System.Drawing.Point(155, 26)
        Me.TextBox_Port.Name = "TextBox_Port"
        Me.TextBox_Port.Size = New System.Drawing.Size(56, 24)
        Me.TextBox_Port.TabIndex = 586
        Me.TextBox_Port.Text = "81"
        Me.TextBox_Port.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_Port
        '
        Me.Label_Port.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Port.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_Port.Location = New System.Drawing.Point(144, 8)
        Me.Label_Port.Name = "Label_Port"
        Me.Label_Port.Size = New System.Drawing.Size(76, 18)
        Me.Label_Port.TabIndex = 587
        Me.Label_Port.Text = "Port #"
        Me.Label_Port.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(49, 25)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(116, 16)
        Me.Label6.TabIndex = 642
        Me.Label6.Text = "Flow  MAC  Mod"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Al_MAC
        '
        Me.TextBox_Al_MAC.Location = New System.Drawing.Point(100, 42)
        Me.TextBox_Al_MAC.Name = "TextBox_Al_MAC"
        Me.TextBox_Al_MAC.Size = New System.Drawing.Size(20, 20)
        Me.TextBox_Al_MAC.TabIndex = 641
        Me.TextBox_Al_MAC.Text = "16"
        '
        'TextBox_Alarm_Modbus
        '
        Me.TextBox_Alarm_Modbus.Location = New System.Drawing.Point(128, 42)
        Me.TextBox_Alarm_Modbus.Name = "TextBox_Alarm_Modbus"
        Me.TextBox_Alarm_Modbus.Size = New System.Drawing.Size(30, 20)
        Me.TextBox_Alarm_Modbus.TabIndex = 640
        Me.TextBox_Alarm_Modbus.Text = "110"
        '
        'TextBox_Test
        '
        Me.TextBox_Test.Location = New System.Drawing.Point(67, 42)
        Me.TextBox_Test.Name = "TextBox_Test"
        Me.TextBox_Test.Size = New System.Drawing.Size(28, 20)
        Me.TextBox_Test.TabIndex = 639
        Me.TextBox_Test.Text = "550"
        '
        'Button_Test
        '
        Me.Button_Test.Location = New System.Drawing.Point(15, 40)
        Me.Button_Test.Name = "Button_Test"
        Me.Button_Test.Size = New System.Drawing.Size(46, 23)
        Me.Button_Test.TabIndex = 638
        Me.Button_Test.Text = "Test"
        Me.Button_Test.UseVisualStyleBackColor = True
        '
        'GroupBox_ModBus
        '
        Me.GroupBox_ModBus.Controls.Add(Me.Label6)
        Me.GroupBox_ModBus.Controls.Add(Me.Button_Test)
        Me.GroupBox_ModBus.Controls.Add(Me.TextBox_Al_MAC)
        Me.GroupBox_ModBus.Controls.Add(Me.TextBox_Test)
        Me.GroupBox_ModBus.Controls.Add(Me.TextBox_Alarm_Modbus)
        Me.GroupBox_ModBus.Location = New System.Drawing.Point(264, 467)
        Me.GroupBox_ModBus.Name = "GroupBox_ModBus"
        Me.GroupBox_ModBus.Size = New System.Drawing.Size(211, 75)
        Me.GroupBox_ModBus.TabIndex = 643
        Me.GroupBox_ModBus.TabStop = False
        Me.GroupBox_ModBus.Text = "MODBUS Sim"
        Me.GroupBox_ModBus.Visible = False
        '
        'Timer_SER_Inbound
        '
        Me.Timer_SER_Inbound.Enabled = True
        Me.Timer_SER_Inbound.Interval = 50
        '
        'RadioButton_Comm
        '
        Me.RadioButton_Comm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_Comm.ForeColor = System.Drawing.Color.Red
        Me.RadioButton_Comm.Location = New System.Drawing.Point(89, 30)
        Me.RadioButton_Comm.Name = "RadioButton_Comm"
        Me.RadioButton_Comm.Size = New System.Drawing.Size(127, 24)
        Me.RadioButton_Comm.TabIndex = 589
        Me.RadioButton_Comm.Text = "USB / COM Port"
        '
        'Label_Connection_Method
        '
        Me.Label_Connection_Method.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Connection_Method.ForeColor = System.Drawing.Color.Black
        Me.Label_Connection_Method.Location = New System.Drawing.Point(22, 8)
        Me.Label_Connection_Method.Name = "Label_Connection_Method"
        Me.Label_Connection_Method.Size = New System.Drawing.Size(172, 18)
        Me.Label_Connection_Method.TabIndex = 587
        Me.Label_Connection_Method.Text = "Connection Method"
        Me.Label_Connection_Method.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'RadioButton_TCP
        '
        Me.RadioButton_TCP.Checked = True
        Me.RadioButton_TCP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_TCP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton_TCP.Location = New System.Drawing.Point(12, 30)
        Me.RadioButton_TCP.Name = "RadioButton_TCP"
        Me.RadioButton_TCP.Size = New System.Drawing.Size(69, 24)
        Me.RadioButton_TCP.TabIndex = 588
        Me.RadioButton_TCP.TabStop = True
        Me.RadioButton_TCP.Text = "TCP/IP"
        '
        'Panel_Conn_Method
        '
        Me.Panel_Conn_Method.BackColor = System.Drawing.Color.Transparent
        Me.Panel_Conn_Method.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Conn_Method.Controls.Add(Me.RadioButton_TCP)
        Me.Panel_Conn_Method.Controls.Add(Me.Label_Connection_Method)
        Me.Panel_Conn_Method.Controls.Add(Me.RadioButton_Comm)
        Me.Panel_Conn_Method.Location = New System.Drawing.Point(258, 30)
        Me.Panel_Conn_Method.Name = "Panel_Conn_Method"
        Me.Panel_Conn_Method.Size = New System.Drawing.Size(222, 60)
        Me.Panel_Conn_Method.TabIndex = 569
        '
        'Label_Trap_Probe_Heater
        '
        Me.Label_Trap_Probe_Heater.AutoSize = True
        Me.Label_Trap_Probe_Heater.BackColor = System.Drawing.Color.Transparent
        Me.Label_Trap_Probe_Heater.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Trap_Probe_Heater.Location = New System.Drawing.Point(21, 390)
        Me.Label_Trap_Probe_Heater.Name = "Label_Trap_Probe_Heater"
        Me.Label_Trap_Probe_Heater.Size = New System.Drawing.Size(88, 17)
        Me.Label_Trap_Probe_Heater.TabIndex = 644
        Me.Label_Trap_Probe_Heater.Text = "Trap   Probe"
        '
        'Label_Heater
        '
        Me.Label_Heater.AutoSize = True
        Me.Label_Heater.BackColor = System.Drawing.Color.Transparent
        Me.Label_Heater.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Heater.Location = New System.Drawing.Point(34, 405)
        Me.Label_Heater.Name = "Label_Heater"
        Me.Label_Heater.Size = New System.Drawing.Size(58, 17)
        Me.Label_Heater.TabIndex = 645
        Me.Label_Heater.Text = "Heaters"
        '
        'Button_Audit
        '
        Me.Button_Audit.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.Button_Audit.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Audit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Audit.Enabled = False
        Me.Button_Audit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Audit.ForeColor = System.Drawing.Color.Black
        Me.Button_Audit.Location = New System.Drawing.Point(24, 126)
        Me.Button_Audit.Name = "Button_Audit"
        Me.Button_Audit.Size = New System.Drawing.Size(90, 61)
        Me.Button_Audit.TabIndex = 646
        Me.Button_Audit.TabStop = False
        Me.Button_Audit.Text = "Console Audit"
        Me.Button_Audit.UseVisualStyleBackColor = False
        '
        'Button_Comm_Check
        '
        Me.Button_Comm_Check.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.Button_Comm_Check.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Comm_Check.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Comm_Check.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Comm_Check.ForeColor = System.Drawing.Color.Black
        Me.Button_Comm_Check.Location = New System.Drawing.Point(145, 30)
        Me.Button_Comm_Check.Name = "Button_Comm_Check"
        Me.Button_Comm_Check.Size = New System.Drawing.Size(90, 44)
        Me.Button_Comm_Check.TabIndex = 649
        Me.Button_Comm_Check.TabStop = False
        Me.Button_Comm_Check.Text = "Comm. Check"
        Me.Button_Comm_Check.UseVisualStyleBackColor = False
        '
        'Button_Help_Me
        '
        Me.Button_Help_Me.BackColor = System.Drawing.Color.Honeydew
        Me.Button_Help_Me.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Help_Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Help_Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_Help_Me.Location = New System.Drawing.Point(539, 460)
        Me.Button_Help_Me.Name = "Button_Help_Me"
        Me.Button_Help_Me.Size = New System.Drawing.Size(96, 22)
        Me.Button_Help_Me.TabIndex = 650
        Me.Button_Help_Me.Text = "Help"
        Me.Button_Help_Me.UseVisualStyleBackColor = False
        '
        'Label_Ver_Software
        '
        Me.Label_Ver_Software.AutoSize = True
        Me.Label_Ver_Software.BackColor = System.Drawing.Color.Transparent
        Me.Label_Ver_Software.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Ver_Software.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label_Ver_Software.Location = New System.Drawing.Point(20, 513)
        Me.Label_Ver_Software.Name = "Label_Ver_Software"
        Me.Label_Ver_Software.Size = New System.Drawing.Size(103, 15)
        Me.Label_Ver_Software.TabIndex = 653
        Me.Label_Ver_Software.Text = "Software: 080810"
        '
        'Label_Ver_Firmware
        '
        Me.Label_Ver_Firmware.AutoSize = True
        Me.Label_Ver_Firmware.BackColor = System.Drawing.Color.Transparent
        Me.Label_Ver_Firmware.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Ver_Firmware.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label_Ver_Firmware.Location = New System.Drawing.Point(16, 528)
        Me.Label_Ver_Firmware.Name = "Label_Ver_Firmware"
        Me.Label_Ver_Firmware.Size = New System.Drawing.Size(86, 15)
        Me.Label_Ver_Firmware.TabIndex = 654
        Me.Label_Ver_Firmware.Text = "Firmware: 100"
        '
        'Label_Ver_DSP
        '
        Me.Label_Ver_DSP.AutoSize = True
        Me.Label_Ver_DSP.BackColor = System.Drawing.Color.Transparent
        Me.Label_Ver_DSP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Ver_DSP.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label_Ver_DSP.Location = New System.Drawing.Point(166, 513)
        Me.Label_Ver_DSP.Name = "Label_Ver_DSP"
        Me.Label_Ver_DSP.Size = New System.Drawing.Size(45, 15)
        Me.Label_Ver_DSP.TabIndex = 655
        Me.Label_Ver_DSP.Text = "DSP: A"
        '
        'Label_Ver_Modbus
        '
        Me.Label_Ver_Modbus.AutoSize = True
        Me.Label_Ver_Modbus.BackColor = System.Drawing.Color.Transparent
        Me.Label_Ver_Modbus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Ver_Modbus.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label_Ver_Modbus.Location = New System.Drawing.Point(146, 528)
        Me.Label_Ver_Modbus.Name = "Label_Ver_Modbus"
        Me.Label_Ver_Modbus.Size = New System.Drawing.Size(66, 15)
        Me.Label_Ver_Modbus.TabIndex = 656
        Me.Label_Ver_Modbus.Text = "Modbus: C"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label7.Location = New System.Drawing.Point(94, 492)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(54, 15)
        Me.Label7.TabIndex = 657
        Me.Label7.Text = "Versions"
        '
        'CheckBox_Auto_Numbering
        '
        Me.CheckBox_Auto_Numbering.AutoSize = True
        Me.CheckBox_Auto_Numbering.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_Auto_Numbering.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_Auto_Numbering.Location = New System.Drawing.Point(27, 245)
        Me.CheckBox_Auto_Numbering.Name = "CheckBox_Auto_Numbering"
        Me.CheckBox_Auto_Numbering.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Auto_Numbering.TabIndex = 658
        Me.CheckBox_Auto_Numbering.UseVisualStyleBackColor = False
        '
        'Label_Enable_Pro_Numbering
        '
        Me.Label_Enable_Pro_Numbering.AutoSize = True
        Me.Label_Enable_Pro_Numbering.BackColor = System.Drawing.Color.Transparent
        Me.Label_Enable_Pro_Numbering.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Enable_Pro_Numbering.Location = New System.Drawing.Point(42, 244)
        Me.Label_Enable_Pro_Numbering.Name = "Label_Enable_Pro_Numbering"
        Me.Label_Enable_Pro_Numbering.Size = New System.Drawing.Size(213, 15)
        Me.Label_Enable_Pro_Numbering.TabIndex = 659
        Me.Label_Enable_Pro_Numbering.Text = "Enable Profile Name Auto Numbering"
        '
        'Button_Check_Data_File
        '
        Me.Button_Check_Data_File.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.Button_Check_Data_File.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Check_Data_File.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Check_Data_File.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Check_Data_File.ForeColor = System.Drawing.Color.Black
        Me.Button_Check_Data_File.Location = New System.Drawing.Point(145, 191)
        Me.Button_Check_Data_File.Name = "Button_Check_Data_File"
        Me.Button_Check_Data_File.Size = New System.Drawing.Size(90, 44)
        Me.Button_Check_Data_File.TabIndex = 660
        Me.Button_Check_Data_File.TabStop = False
        Me.Button_Check_Data_File.Text = "Check Data File"
        Me.Button_Check_Data_File.UseVisualStyleBackColor = False
        '
        'dlgOpenFile
        '
        Me.dlgOpenFile.Filter = "Text Files|*.txt|All Files|*.*"
        Me.dlgOpenFile.FilterIndex = 2
        '
        'Button_XC600_Mode
        '
        Me.Button_XC600_Mode.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.Button_XC600_Mode.BackColor = System.Drawing.SystemColors.Control
        Me.Button_XC600_Mode.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_XC600_Mode.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_XC600_Mode.ForeColor = System.Drawing.Color.Black
        Me.Button_XC600_Mode.Location = New System.Drawing.Point(25, 191)
        Me.Button_XC600_Mode.Name = "Button_XC600_Mode"
        Me.Button_XC600_Mode.Size = New System.Drawing.Size(90, 44)
        Me.Button_XC600_Mode.TabIndex = 661
        Me.Button_XC600_Mode.TabStop = False
        Me.Button_XC600_Mode.Text = "XC6000 Mode"
        Me.Button_XC600_Mode.UseVisualStyleBackColor = False
        '
        'Label_USB_Delay
        '
        Me.Label_USB_Delay.AutoSize = True
        Me.Label_USB_Delay.BackColor = System.Drawing.Color.Transparent
        Me.Label_USB_Delay.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_USB_Delay.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_USB_Delay.Location = New System.Drawing.Point(21, 445)
        Me.Label_USB_Delay.Name = "Label_USB_Delay"
        Me.Label_USB_Delay.Size = New System.Drawing.Size(80, 18)
        Me.Label_USB_Delay.TabIndex = 662
        Me.Label_USB_Delay.Text = "USB Delay"
        Me.Label_USB_Delay.Visible = False
        '
        'TextBox_USB_Delay
        '
        Me.TextBox_USB_Delay.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_USB_Delay.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox_USB_Delay.Location = New System.Drawing.Point(102, 442)
        Me.TextBox_USB_Delay.Name = "TextBox_USB_Delay"
        Me.TextBox_USB_Delay.Size = New System.Drawing.Size(66, 24)
        Me.TextBox_USB_Delay.TabIndex = 663
        Me.TextBox_USB_Delay.Text = ".00015"
        Me.TextBox_USB_Delay.Visible = False
        '
        'Label_USB_Delay_Unit
        '
        Me.Label_USB_Delay_Unit.AutoSize = True
        Me.Label_USB_Delay_Unit.BackColor = System.Drawing.Color.Transparent
        Me.Label_USB_Delay_Unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_USB_Delay_Unit.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_USB_Delay_Unit.Location = New System.Drawing.Point(168, 444)
        Me.Label_USB_Delay_Unit.Name = "Label_USB_Delay_Unit"
        Me.Label_USB_Delay_Unit.Size = New System.Drawing.Size(48, 18)
        Me.Label_USB_Delay_Unit.TabIndex = 664
        Me.Label_USB_Delay_Unit.Text = "(Sec.)"
        Me.Label_USB_Delay_Unit.Visible = False
        '
        'Label_Onetime_Skip
        '
        Me.Label_Onetime_Skip.BackColor = System.Drawing.Color.Transparent
        Me.Label_Onetime_Skip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Onetime_Skip.Location = New System.Drawing.Point(42, 267)
        Me.Label_Onetime_Skip.Name = "Label_Onetime_Skip"
        Me.Label_Onetime_Skip.Size = New System.Drawing.Size(213, 34)
        Me.Label_Onetime_Skip.TabIndex = 666
        Me.Label_Onetime_Skip.Text = "Skip Retrieving the last used Test Profile from Console (one time only.)"
        Me.Label_Onetime_Skip.Visible = False
        '
        'CheckBox_OneTime_SKIP
        '
        Me.CheckBox_OneTime_SKIP.AutoSize = True
        Me.CheckBox_OneTime_SKIP.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_OneTime_SKIP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_OneTime_SKIP.Location = New System.Drawing.Point(27, 268)
        Me.CheckBox_OneTime_SKIP.Name = "CheckBox_OneTime_SKIP"
        Me.CheckBox_OneTime_SKIP.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_OneTime_SKIP.TabIndex = 665
        Me.CheckBox_OneTime_SKIP.UseVisualStyleBackColor = False
        Me.CheckBox_OneTime_SKIP.Visible = False
        '
        'Config
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Linen
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(670, 548)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label_Onetime_Skip)
        Me.Controls.Add(Me.CheckBox_OneTime_SKIP)
        Me.Controls.Add(Me.TextBox_USB_Delay)
        Me.Controls.Add(Me.Label_USB_Delay_Unit)
        Me.Controls.Add(Me.Label_USB_Delay)
        Me.Controls.Add(Me.Button_XC600_Mode)
        Me.Controls.Add(Me.Button_Check_Data_File)
        Me.Controls.Add(Me.Label_Enable_Pro_Numbering)
        Me.Controls.Add(Me.CheckBox_Auto_Numbering)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label_Ver_Modbus)
        Me.Controls.Add(Me.Label_Ver_DSP)
        Me.Controls.Add(Me.Label_Ver_Firmware)
        Me.Controls.Add(Me.Label_Ver_Software)
        Me.Controls.Add(Me.Button_Help_Me)
        Me.Controls.Add(Me.Button_Comm_Check)
        Me.Controls.Add(Me.Label_Status)
        Me.Controls.Add(Me.Button_Audit)
        Me.Controls.Add(Me.Label_Trap_Probe_Heater)
        Me.Controls.Add(Me.Label_Heater)
        Me.Controls.Add(Me.Panel_Conn_Method)
        Me.Controls.Add(Me.GroupBox_ModBus)
        Me.Controls.Add(Me.Panel_Com)
        Me.Controls.Add(Me.Button_Reset_Clear_Run)
        Me.Controls.Add(Me.Button_Reset)
        Me.Controls.Add(Me.Panel_Units)
        Me.Controls.Add(Me.Button_Stat)
        Me.Controls.Add(Me.Panel_Factory)
        Me.Controls.Add(Me.Button_Return)
        Me.Controls.Add(Me.Button_SetClock)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Config"
        Me.Text = "XC6000-Config/Utilities"
        Me.Panel_Factory.ResumeLayout(False)
        Me.Panel_Factory.PerformLayout()
        Me.Panel_Units.ResumeLayout(False)
        Me.Panel_Com.ResumeLayout(False)
        Me.Panel_Com.PerformLayout()
        Me.Panel_Inside.ResumeLayout(False)
        Me.GroupBox_ModBus.ResumeLayout(False)
        Me.GroupBox_ModBus.PerformLayout()
        Me.Panel_Conn_Method.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button_SetClock As System.Windows.Forms.Button
    Friend WithEvents Button_Maint_Screen As System.Windows.Forms.Button
    Friend WithEvents Button_Return As System.Windows.Forms.Button
    Friend WithEvents RadioButton_English As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox_DDMMYY As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton_Metric As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox_12_24Hr As System.Windows.Forms.CheckBox
    Friend WithEvents Button_Factory_Cal As System.Windows.Forms.Button
    Friend WithEvents Label_Password_Protection As System.Windows.Forms.Label
    Friend WithEvents Button_Stat As System.Windows.Forms.Button
    Friend WithEvents Label_Units_n_Formats As System.Windows.Forms.Label
    Friend WithEvents TextBox_Password As System.Windows.Forms.TextBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Button_Reset As System.Windows.Forms.Button
    Friend WithEvents Label_Status As System.Windows.Forms.Label
    Friend WithEvents Button_Reset_Clear_Run As System.Windows.Forms.Button
    Friend WithEvents Panel_Units As System.Windows.Forms.Panel
    Friend WithEvents Panel_Factory As System.Windows.Forms.Panel
    Friend WithEvents Panel_Com As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents Button_Monitor_Scr As System.Windows.Forms.Button
    Friend WithEvents Label_IP_Address As System.Windows.Forms.Label
    Friend WithEvents TextBox_IP As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Port As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Al_MAC As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Alarm_Modbus As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Test As System.Windows.Forms.TextBox
    Friend WithEvents Button_Test As System.Windows.Forms.Button
    Friend WithEvents GroupBox_ModBus As System.Windows.Forms.GroupBox
    Friend WithEvents Timer_SER_Inbound As System.Windows.Forms.Timer
    Friend WithEvents RadioButton_Comm As System.Windows.Forms.RadioButton
    Friend WithEvents Label_Connection_Method As System.Windows.Forms.Label
    Friend WithEvents RadioButton_TCP As System.Windows.Forms.RadioButton
    Friend WithEvents Panel_Conn_Method As System.Windows.Forms.Panel
    Friend WithEvents Label_Trap_Probe_Heater As System.Windows.Forms.Label
    Friend WithEvents Label_Heater As System.Windows.Forms.Label
    Friend WithEvents Button_Audit As System.Windows.Forms.Button
    Friend WithEvents Button_Clear_Data As System.Windows.Forms.Button
    Friend WithEvents Button_Scan4Com_Ports As System.Windows.Forms.Button
    Friend WithEvents Button_Comm_Check As System.Windows.Forms.Button
    Friend WithEvents Button_Help_Me As System.Windows.Forms.Button
    Friend WithEvents Label_Ver_Software As System.Windows.Forms.Label
    Friend WithEvents Label_Ver_Firmware As System.Windows.Forms.Label
    Friend WithEvents Label_Ver_DSP As System.Windows.Forms.Label
    Friend WithEvents Label_Ver_Modbus As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_Auto_Numbering As System.Windows.Forms.CheckBox
    Friend WithEvents Label_Enable_Pro_Numbering As System.Windows.Forms.Label
    Friend WithEvents Button_Check_Data_File As System.Windows.Forms.Button
    Friend WithEvents dlgSaveFile As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents dlgOpenFile As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Panel_Inside As System.Windows.Forms.Panel
    Friend WithEvents Button_XC600_Mode As System.Windows.Forms.Button
    Friend WithEvents Label_USB_Delay As System.Windows.Forms.Label
    Friend WithEvents TextBox_USB_Delay As System.Windows.Forms.TextBox
    Friend WithEvents Label_USB_Delay_Unit As System.Windows.Forms.Label
    Friend WithEvents Label_Onetime_Skip As System.Windows.Forms.Label
    Friend WithEvents CheckBox_OneTime_SKIP As System.Windows.Forms.CheckBox
    Friend WithEvents Label_Port As System.Windows.Forms.Label

End Class
