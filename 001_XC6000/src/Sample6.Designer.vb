<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Sample6
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Closed by Dispose while modal, Mono re-enables the forms ShowDialog disabled only when
        ' the form has a DialogResult.
        If disposing And Modal Then DialogResult = DialogResult.Cancel
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label_Header As System.Windows.Forms.Label
    Friend WithEvents Label_Test_Duration As System.Windows.Forms.Label
    Friend WithEvents TextBox_Days As System.Windows.Forms.TextBox
    Friend WithEvents Label_Days As System.Windows.Forms.Label
    Friend WithEvents TextBox_Hours As System.Windows.Forms.TextBox
    Friend WithEvents Label_Hours As System.Windows.Forms.Label
    Friend WithEvents TextBox_Minutes As System.Windows.Forms.TextBox
    Friend WithEvents Label_Minutes As System.Windows.Forms.Label
    Friend WithEvents Label_Average_Period As System.Windows.Forms.Label
    Friend WithEvents TextBox_Average_Period As System.Windows.Forms.TextBox
    Friend WithEvents Label_Auto_Pause As System.Windows.Forms.Label
    Friend WithEvents CheckBox_Auto_Pause As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Pause_Each_Point As System.Windows.Forms.CheckBox
    Friend WithEvents Label_Notify As System.Windows.Forms.Label
    Friend WithEvents TextBox_Notify_Seconds As System.Windows.Forms.TextBox
    Friend WithEvents Label_Port_Point As System.Windows.Forms.Label
    Friend WithEvents TextBox_Port As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Point As System.Windows.Forms.TextBox
    Friend WithEvents Label_Countdown As System.Windows.Forms.Label
    Friend WithEvents TextBox_Countdown As System.Windows.Forms.TextBox
    Friend WithEvents Label_Restart As System.Windows.Forms.Label
    Friend WithEvents TextBox_Restart As System.Windows.Forms.TextBox
    Friend WithEvents Label_Profile_Name As System.Windows.Forms.Label
    Friend WithEvents Label_Profile As System.Windows.Forms.Label
    Friend WithEvents Button_Help As System.Windows.Forms.Button
    Friend WithEvents Button_MainMenu As System.Windows.Forms.Button
    Friend WithEvents BtnPrev As System.Windows.Forms.Button
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
    Friend WithEvents Button_Finish As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label_Header = New System.Windows.Forms.Label
        Me.Label_Test_Duration = New System.Windows.Forms.Label
        Me.TextBox_Days = New System.Windows.Forms.TextBox
        Me.Label_Days = New System.Windows.Forms.Label
        Me.TextBox_Hours = New System.Windows.Forms.TextBox
        Me.Label_Hours = New System.Windows.Forms.Label
        Me.TextBox_Minutes = New System.Windows.Forms.TextBox
        Me.Label_Minutes = New System.Windows.Forms.Label
        Me.Label_Average_Period = New System.Windows.Forms.Label
        Me.TextBox_Average_Period = New System.Windows.Forms.TextBox
        Me.Label_Auto_Pause = New System.Windows.Forms.Label
        Me.CheckBox_Auto_Pause = New System.Windows.Forms.CheckBox
        Me.CheckBox_Pause_Each_Point = New System.Windows.Forms.CheckBox
        Me.Label_Notify = New System.Windows.Forms.Label
        Me.TextBox_Notify_Seconds = New System.Windows.Forms.TextBox
        Me.Label_Port_Point = New System.Windows.Forms.Label
        Me.TextBox_Port = New System.Windows.Forms.TextBox
        Me.TextBox_Point = New System.Windows.Forms.TextBox
        Me.Label_Countdown = New System.Windows.Forms.Label
        Me.TextBox_Countdown = New System.Windows.Forms.TextBox
        Me.Label_Restart = New System.Windows.Forms.Label
        Me.TextBox_Restart = New System.Windows.Forms.TextBox
        Me.Label_Profile_Name = New System.Windows.Forms.Label
        Me.Label_Profile = New System.Windows.Forms.Label
        Me.Button_Help = New System.Windows.Forms.Button
        Me.Button_MainMenu = New System.Windows.Forms.Button
        Me.BtnPrev = New System.Windows.Forms.Button
        Me.BtnCancel = New System.Windows.Forms.Button
        Me.Button_Finish = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label_Header
        '
        Me.Label_Header.BackColor = System.Drawing.Color.Transparent
        Me.Label_Header.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Header.Location = New System.Drawing.Point(240, 20)
        Me.Label_Header.Name = "Label_Header"
        Me.Label_Header.Size = New System.Drawing.Size(320, 25)
        Me.Label_Header.TabIndex = 0
        Me.Label_Header.Text = "Test Duration and Auto Pause"
        Me.Label_Header.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Test_Duration
        '
        Me.Label_Test_Duration.BackColor = System.Drawing.Color.Transparent
        Me.Label_Test_Duration.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Test_Duration.Location = New System.Drawing.Point(40, 80)
        Me.Label_Test_Duration.Name = "Label_Test_Duration"
        Me.Label_Test_Duration.Size = New System.Drawing.Size(200, 23)
        Me.Label_Test_Duration.TabIndex = 1
        Me.Label_Test_Duration.Text = "Test Duration"
        Me.Label_Test_Duration.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Days
        '
        Me.TextBox_Days.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Days.Location = New System.Drawing.Point(250, 80)
        Me.TextBox_Days.Name = "TextBox_Days"
        Me.TextBox_Days.Size = New System.Drawing.Size(40, 23)
        Me.TextBox_Days.TabIndex = 2
        Me.TextBox_Days.Text = "0"
        '
        'Label_Days
        '
        Me.Label_Days.BackColor = System.Drawing.Color.Transparent
        Me.Label_Days.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Days.Location = New System.Drawing.Point(295, 80)
        Me.Label_Days.Name = "Label_Days"
        Me.Label_Days.Size = New System.Drawing.Size(60, 23)
        Me.Label_Days.TabIndex = 3
        Me.Label_Days.Text = "Days"
        Me.Label_Days.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Hours
        '
        Me.TextBox_Hours.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Hours.Location = New System.Drawing.Point(360, 80)
        Me.TextBox_Hours.Name = "TextBox_Hours"
        Me.TextBox_Hours.Size = New System.Drawing.Size(40, 23)
        Me.TextBox_Hours.TabIndex = 4
        Me.TextBox_Hours.Text = "1"
        '
        'Label_Hours
        '
        Me.Label_Hours.BackColor = System.Drawing.Color.Transparent
        Me.Label_Hours.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Hours.Location = New System.Drawing.Point(405, 80)
        Me.Label_Hours.Name = "Label_Hours"
        Me.Label_Hours.Size = New System.Drawing.Size(60, 23)
        Me.Label_Hours.TabIndex = 5
        Me.Label_Hours.Text = "Hours"
        Me.Label_Hours.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Minutes
        '
        Me.TextBox_Minutes.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Minutes.Location = New System.Drawing.Point(470, 80)
        Me.TextBox_Minutes.Name = "TextBox_Minutes"
        Me.TextBox_Minutes.Size = New System.Drawing.Size(40, 23)
        Me.TextBox_Minutes.TabIndex = 6
        Me.TextBox_Minutes.Text = "0"
        '
        'Label_Minutes
        '
        Me.Label_Minutes.BackColor = System.Drawing.Color.Transparent
        Me.Label_Minutes.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Minutes.Location = New System.Drawing.Point(515, 80)
        Me.Label_Minutes.Name = "Label_Minutes"
        Me.Label_Minutes.Size = New System.Drawing.Size(80, 23)
        Me.Label_Minutes.TabIndex = 7
        Me.Label_Minutes.Text = "Minutes"
        Me.Label_Minutes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Average_Period
        '
        Me.Label_Average_Period.BackColor = System.Drawing.Color.Transparent
        Me.Label_Average_Period.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Average_Period.Location = New System.Drawing.Point(40, 120)
        Me.Label_Average_Period.Name = "Label_Average_Period"
        Me.Label_Average_Period.Size = New System.Drawing.Size(200, 23)
        Me.Label_Average_Period.TabIndex = 8
        Me.Label_Average_Period.Text = "Average Period"
        Me.Label_Average_Period.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Average_Period
        '
        Me.TextBox_Average_Period.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Average_Period.Location = New System.Drawing.Point(250, 120)
        Me.TextBox_Average_Period.Name = "TextBox_Average_Period"
        Me.TextBox_Average_Period.Size = New System.Drawing.Size(40, 23)
        Me.TextBox_Average_Period.TabIndex = 9
        Me.TextBox_Average_Period.Text = "1"
        '
        'Label_Auto_Pause
        '
        Me.Label_Auto_Pause.BackColor = System.Drawing.Color.Transparent
        Me.Label_Auto_Pause.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Auto_Pause.Location = New System.Drawing.Point(40, 180)
        Me.Label_Auto_Pause.Name = "Label_Auto_Pause"
        Me.Label_Auto_Pause.Size = New System.Drawing.Size(200, 23)
        Me.Label_Auto_Pause.TabIndex = 10
        Me.Label_Auto_Pause.Text = "Auto Pause"
        Me.Label_Auto_Pause.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_Auto_Pause
        '
        Me.CheckBox_Auto_Pause.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_Auto_Pause.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_Auto_Pause.Location = New System.Drawing.Point(250, 180)
        Me.CheckBox_Auto_Pause.Name = "CheckBox_Auto_Pause"
        Me.CheckBox_Auto_Pause.Size = New System.Drawing.Size(300, 24)
        Me.CheckBox_Auto_Pause.TabIndex = 11
        Me.CheckBox_Auto_Pause.Text = "Auto Pause enabled"
        Me.CheckBox_Auto_Pause.UseVisualStyleBackColor = False
        '
        'CheckBox_Pause_Each_Point
        '
        Me.CheckBox_Pause_Each_Point.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_Pause_Each_Point.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_Pause_Each_Point.Location = New System.Drawing.Point(250, 210)
        Me.CheckBox_Pause_Each_Point.Name = "CheckBox_Pause_Each_Point"
        Me.CheckBox_Pause_Each_Point.Size = New System.Drawing.Size(300, 24)
        Me.CheckBox_Pause_Each_Point.TabIndex = 12
        Me.CheckBox_Pause_Each_Point.Text = "Pause at each sample point"
        Me.CheckBox_Pause_Each_Point.UseVisualStyleBackColor = False
        '
        'Label_Notify
        '
        Me.Label_Notify.BackColor = System.Drawing.Color.Transparent
        Me.Label_Notify.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Notify.Location = New System.Drawing.Point(40, 250)
        Me.Label_Notify.Name = "Label_Notify"
        Me.Label_Notify.Size = New System.Drawing.Size(260, 23)
        Me.Label_Notify.TabIndex = 13
        Me.Label_Notify.Text = "Notify before pause (0-45 sec.)"
        Me.Label_Notify.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Notify_Seconds
        '
        Me.TextBox_Notify_Seconds.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Notify_Seconds.Location = New System.Drawing.Point(310, 250)
        Me.TextBox_Notify_Seconds.Name = "TextBox_Notify_Seconds"
        Me.TextBox_Notify_Seconds.Size = New System.Drawing.Size(40, 23)
        Me.TextBox_Notify_Seconds.TabIndex = 14
        Me.TextBox_Notify_Seconds.Text = "15"
        '
        'Label_Port_Point
        '
        Me.Label_Port_Point.BackColor = System.Drawing.Color.Transparent
        Me.Label_Port_Point.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Port_Point.Location = New System.Drawing.Point(40, 290)
        Me.Label_Port_Point.Name = "Label_Port_Point"
        Me.Label_Port_Point.Size = New System.Drawing.Size(260, 23)
        Me.Label_Port_Point.TabIndex = 15
        Me.Label_Port_Point.Text = "Port / Point"
        Me.Label_Port_Point.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Port
        '
        Me.TextBox_Port.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Port.Location = New System.Drawing.Point(310, 290)
        Me.TextBox_Port.Name = "TextBox_Port"
        Me.TextBox_Port.Size = New System.Drawing.Size(40, 23)
        Me.TextBox_Port.TabIndex = 16
        Me.TextBox_Port.Text = "1"
        '
        'TextBox_Point
        '
        Me.TextBox_Point.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Point.Location = New System.Drawing.Point(360, 290)
        Me.TextBox_Point.Name = "TextBox_Point"
        Me.TextBox_Point.Size = New System.Drawing.Size(40, 23)
        Me.TextBox_Point.TabIndex = 17
        Me.TextBox_Point.Text = "2"
        '
        'Label_Countdown
        '
        Me.Label_Countdown.BackColor = System.Drawing.Color.Transparent
        Me.Label_Countdown.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Countdown.Location = New System.Drawing.Point(40, 330)
        Me.Label_Countdown.Name = "Label_Countdown"
        Me.Label_Countdown.Size = New System.Drawing.Size(260, 23)
        Me.Label_Countdown.TabIndex = 18
        Me.Label_Countdown.Text = "Sample time each point (min.)"
        Me.Label_Countdown.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Countdown
        '
        Me.TextBox_Countdown.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Countdown.Location = New System.Drawing.Point(310, 330)
        Me.TextBox_Countdown.Name = "TextBox_Countdown"
        Me.TextBox_Countdown.Size = New System.Drawing.Size(50, 23)
        Me.TextBox_Countdown.TabIndex = 19
        Me.TextBox_Countdown.Text = "1"
        '
        'Label_Restart
        '
        Me.Label_Restart.BackColor = System.Drawing.Color.Transparent
        Me.Label_Restart.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Restart.Location = New System.Drawing.Point(40, 370)
        Me.Label_Restart.Name = "Label_Restart"
        Me.Label_Restart.Size = New System.Drawing.Size(260, 23)
        Me.Label_Restart.TabIndex = 20
        Me.Label_Restart.Text = "Auto restart (min.)"
        Me.Label_Restart.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Restart
        '
        Me.TextBox_Restart.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Restart.Location = New System.Drawing.Point(310, 370)
        Me.TextBox_Restart.Name = "TextBox_Restart"
        Me.TextBox_Restart.Size = New System.Drawing.Size(50, 23)
        Me.TextBox_Restart.TabIndex = 21
        Me.TextBox_Restart.Text = "0"
        '
        'Label_Profile_Name
        '
        Me.Label_Profile_Name.BackColor = System.Drawing.Color.Transparent
        Me.Label_Profile_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Profile_Name.Location = New System.Drawing.Point(32, 468)
        Me.Label_Profile_Name.Name = "Label_Profile_Name"
        Me.Label_Profile_Name.Size = New System.Drawing.Size(127, 28)
        Me.Label_Profile_Name.TabIndex = 22
        Me.Label_Profile_Name.Text = "Current Profile:"
        Me.Label_Profile_Name.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Profile
        '
        Me.Label_Profile.BackColor = System.Drawing.Color.Transparent
        Me.Label_Profile.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Profile.Location = New System.Drawing.Point(165, 468)
        Me.Label_Profile.Name = "Label_Profile"
        Me.Label_Profile.Size = New System.Drawing.Size(526, 28)
        Me.Label_Profile.TabIndex = 23
        Me.Label_Profile.Text = "<None>"
        Me.Label_Profile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_Help
        '
        Me.Button_Help.BackColor = System.Drawing.Color.Honeydew
        Me.Button_Help.ForeColor = System.Drawing.Color.Black
        Me.Button_Help.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Help.Location = New System.Drawing.Point(320, 512)
        Me.Button_Help.Name = "Button_Help"
        Me.Button_Help.Size = New System.Drawing.Size(90, 22)
        Me.Button_Help.TabIndex = 24
        Me.Button_Help.Text = "Help"
        Me.Button_Help.UseVisualStyleBackColor = False
        '
        'Button_MainMenu
        '
        Me.Button_MainMenu.BackColor = System.Drawing.Color.NavajoWhite
        Me.Button_MainMenu.ForeColor = System.Drawing.Color.Black
        Me.Button_MainMenu.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MainMenu.Location = New System.Drawing.Point(437, 510)
        Me.Button_MainMenu.Name = "Button_MainMenu"
        Me.Button_MainMenu.Size = New System.Drawing.Size(90, 26)
        Me.Button_MainMenu.TabIndex = 25
        Me.Button_MainMenu.Text = "Main Menu"
        Me.Button_MainMenu.UseVisualStyleBackColor = False
        '
        'BtnPrev
        '
        Me.BtnPrev.BackColor = System.Drawing.Color.NavajoWhite
        Me.BtnPrev.ForeColor = System.Drawing.Color.Black
        Me.BtnPrev.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrev.Location = New System.Drawing.Point(544, 510)
        Me.BtnPrev.Name = "BtnPrev"
        Me.BtnPrev.Size = New System.Drawing.Size(75, 26)
        Me.BtnPrev.TabIndex = 26
        Me.BtnPrev.Text = "< Prev "
        Me.BtnPrev.UseVisualStyleBackColor = False
        '
        'BtnCancel
        '
        Me.BtnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BtnCancel.ForeColor = System.Drawing.Color.White
        Me.BtnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancel.Location = New System.Drawing.Point(619, 510)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(70, 26)
        Me.BtnCancel.TabIndex = 27
        Me.BtnCancel.Text = "Cancel"
        Me.BtnCancel.UseVisualStyleBackColor = False
        '
        'Button_Finish
        '
        Me.Button_Finish.BackColor = System.Drawing.Color.NavajoWhite
        Me.Button_Finish.ForeColor = System.Drawing.Color.Black
        Me.Button_Finish.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Finish.Location = New System.Drawing.Point(689, 510)
        Me.Button_Finish.Name = "Button_Finish"
        Me.Button_Finish.Size = New System.Drawing.Size(75, 26)
        Me.Button_Finish.TabIndex = 28
        Me.Button_Finish.Text = "Finish"
        Me.Button_Finish.UseVisualStyleBackColor = False
        '
        'Sample6
        '
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(784, 539)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button_Finish)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.BtnPrev)
        Me.Controls.Add(Me.Button_MainMenu)
        Me.Controls.Add(Me.Button_Help)
        Me.Controls.Add(Me.Label_Profile)
        Me.Controls.Add(Me.Label_Profile_Name)
        Me.Controls.Add(Me.TextBox_Restart)
        Me.Controls.Add(Me.Label_Restart)
        Me.Controls.Add(Me.TextBox_Countdown)
        Me.Controls.Add(Me.Label_Countdown)
        Me.Controls.Add(Me.TextBox_Point)
        Me.Controls.Add(Me.TextBox_Port)
        Me.Controls.Add(Me.Label_Port_Point)
        Me.Controls.Add(Me.TextBox_Notify_Seconds)
        Me.Controls.Add(Me.Label_Notify)
        Me.Controls.Add(Me.CheckBox_Pause_Each_Point)
        Me.Controls.Add(Me.CheckBox_Auto_Pause)
        Me.Controls.Add(Me.Label_Auto_Pause)
        Me.Controls.Add(Me.TextBox_Average_Period)
        Me.Controls.Add(Me.Label_Average_Period)
        Me.Controls.Add(Me.Label_Minutes)
        Me.Controls.Add(Me.TextBox_Minutes)
        Me.Controls.Add(Me.Label_Hours)
        Me.Controls.Add(Me.TextBox_Hours)
        Me.Controls.Add(Me.Label_Days)
        Me.Controls.Add(Me.TextBox_Days)
        Me.Controls.Add(Me.Label_Test_Duration)
        Me.Controls.Add(Me.Label_Header)
        Me.ForeColor = System.Drawing.Color.MidnightBlue
        Me.MaximumSize = New System.Drawing.Size(800, 575)
        Me.MinimumSize = New System.Drawing.Size(800, 575)
        Me.Name = "Sample6"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "XC6000-Test Duration"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
