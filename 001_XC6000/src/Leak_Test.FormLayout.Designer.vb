Partial Class Leak_Test
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Leak_Test))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label_Flow_A_ = New System.Windows.Forms.Label
        Me.Label_A_2000 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label_A_1600 = New System.Windows.Forms.Label
        Me.Label_DGM_A = New System.Windows.Forms.Label
        Me.Label_A_1200 = New System.Windows.Forms.Label
        Me.Label_A_800 = New System.Windows.Forms.Label
        Me.Label_Vac_A = New System.Windows.Forms.Label
        Me.Label_A_400 = New System.Windows.Forms.Label
        Me.Pic_A = New System.Windows.Forms.PictureBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label_Scale_A = New System.Windows.Forms.Label
        Me.TrackBar_A = New System.Windows.Forms.TrackBar
        Me.Label_Test_Time_Remained_A_ = New System.Windows.Forms.Label
        Me.Label_A_Time = New System.Windows.Forms.Label
        Me.Label_A_Max = New System.Windows.Forms.Label
        Me.Label_A_5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label_Test_Level_A = New System.Windows.Forms.Label
        Me.Label_Test_Unit_A = New System.Windows.Forms.Label
        Me.Label_Max_Target_Flow_A = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Button_Test_A = New System.Windows.Forms.Button
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label_A_PassedFail = New System.Windows.Forms.Label
        Me.Label_Flow_A = New System.Windows.Forms.Label
        Me.Label_Time_Remain_A = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.CheckBox_A_Max = New System.Windows.Forms.CheckBox
        Me.CheckBox_A_5 = New System.Windows.Forms.CheckBox
        Me.Label_A_Msg = New System.Windows.Forms.Label
        Me.Label_Test_Time_Remained_A = New System.Windows.Forms.Label
        Me.Label_Vac_Unit_A = New System.Windows.Forms.Label
        Me.Label_Set_Flow_Rate = New System.Windows.Forms.Label
        Me.Button_End = New System.Windows.Forms.Button
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label_Flow_B_ = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label_Vac_B = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label_Scale_B = New System.Windows.Forms.Label
        Me.TrackBar_B = New System.Windows.Forms.TrackBar
        Me.Label_Test_Time_Remained_B_ = New System.Windows.Forms.Label
        Me.Label_B_Time = New System.Windows.Forms.Label
        Me.Label_B_Max = New System.Windows.Forms.Label
        Me.Label_B_5 = New System.Windows.Forms.Label
        Me.Label_DGM_B = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label_Test_Level_B = New System.Windows.Forms.Label
        Me.Label_Test_Unit_B = New System.Windows.Forms.Label
        Me.Label_Max_Target_Flow_B = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Button_Test_B = New System.Windows.Forms.Button
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label_B_PassedFail = New System.Windows.Forms.Label
        Me.Label_Flow_B = New System.Windows.Forms.Label
        Me.Label_Time_Remain_B = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.CheckBox_B_Max = New System.Windows.Forms.CheckBox
        Me.CheckBox_B_5 = New System.Windows.Forms.CheckBox
        Me.Label_B_Msg = New System.Windows.Forms.Label
        Me.Label_Test_Time_Remained_B = New System.Windows.Forms.Label
        Me.Pic_B = New System.Windows.Forms.PictureBox
        Me.Label_Vac_Unit_B = New System.Windows.Forms.Label
        Me.Label_Info = New System.Windows.Forms.Label
        Me.Label_Title = New System.Windows.Forms.Label
        Me.Button_Accept = New System.Windows.Forms.Button
        Me.CheckBox_ByPass = New System.Windows.Forms.CheckBox
        Me.Label_Note = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Button_Help_Me = New System.Windows.Forms.Button
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel2.SuspendLayout()
        CType(Me.Pic_A, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.TrackBar_A, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.TrackBar_B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_B, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 330
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(247, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 18)
        Me.Label1.TabIndex = 175
        Me.Label1.Text = "Vac."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.LavenderBlush
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Label_Flow_A_)
        Me.Panel2.Controls.Add(Me.Label_A_2000)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label_A_1600)
        Me.Panel2.Controls.Add(Me.Label_DGM_A)
        Me.Panel2.Controls.Add(Me.Label_A_1200)
        Me.Panel2.Controls.Add(Me.Label_A_800)
        Me.Panel2.Controls.Add(Me.Label_Vac_A)
        Me.Panel2.Controls.Add(Me.Label_A_400)
        Me.Panel2.Controls.Add(Me.Pic_A)
        Me.Panel2.Controls.Add(Me.Panel4)
        Me.Panel2.Controls.Add(Me.Label_Test_Time_Remained_A_)
        Me.Panel2.Controls.Add(Me.Label_A_Time)
        Me.Panel2.Controls.Add(Me.Label_A_Max)
        Me.Panel2.Controls.Add(Me.Label_A_5)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label_Test_Level_A)
        Me.Panel2.Controls.Add(Me.Label_Test_Unit_A)
        Me.Panel2.Controls.Add(Me.Label_Max_Target_Flow_A)
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Controls.Add(Me.Button_Test_A)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Label_A_PassedFail)
        Me.Panel2.Controls.Add(Me.Label_Flow_A)
        Me.Panel2.Controls.Add(Me.Label_Time_Remain_A)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.CheckBox_A_Max)
        Me.Panel2.Controls.Add(Me.CheckBox_A_5)
        Me.Panel2.Controls.Add(Me.Label_A_Msg)
        Me.Panel2.Controls.Add(Me.Label_Test_Time_Remained_A)
        Me.Panel2.Controls.Add(Me.Label_Vac_Unit_A)
        Me.Panel2.Location = New System.Drawing.Point(17, 92)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(360, 276)
        Me.Panel2.TabIndex = 176
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(318, 198)
        Me.Label11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(13, 13)
        Me.Label11.TabIndex = 662
        Me.Label11.Text = "0"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Flow_A_
        '
        Me.Label_Flow_A_.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Flow_A_.ForeColor = System.Drawing.Color.Indigo
        Me.Label_Flow_A_.Location = New System.Drawing.Point(308, 218)
        Me.Label_Flow_A_.Name = "Label_Flow_A_"
        Me.Label_Flow_A_.Size = New System.Drawing.Size(40, 16)
        Me.Label_Flow_A_.TabIndex = 555
        Me.Label_Flow_A_.Text = "2999"
        Me.Label_Flow_A_.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_A_2000
        '
        Me.Label_A_2000.AutoSize = True
        Me.Label_A_2000.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_A_2000.ForeColor = System.Drawing.Color.Black
        Me.Label_A_2000.Location = New System.Drawing.Point(299, 54)
        Me.Label_A_2000.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_A_2000.Name = "Label_A_2000"
        Me.Label_A_2000.Size = New System.Drawing.Size(31, 13)
        Me.Label_A_2000.TabIndex = 661
        Me.Label_A_2000.Text = "2000"
        Me.Label_A_2000.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(105, 197)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 23)
        Me.Label2.TabIndex = 184
        Me.Label2.Text = "DGM:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_A_1600
        '
        Me.Label_A_1600.AutoSize = True
        Me.Label_A_1600.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_A_1600.ForeColor = System.Drawing.Color.Black
        Me.Label_A_1600.Location = New System.Drawing.Point(299, 83)
        Me.Label_A_1600.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_A_1600.Name = "Label_A_1600"
        Me.Label_A_1600.Size = New System.Drawing.Size(31, 13)
        Me.Label_A_1600.TabIndex = 660
        Me.Label_A_1600.Text = "1600"
        Me.Label_A_1600.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_DGM_A
        '
        Me.Label_DGM_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_A.Location = New System.Drawing.Point(159, 201)
        Me.Label_DGM_A.Name = "Label_DGM_A"
        Me.Label_DGM_A.Size = New System.Drawing.Size(64, 14)
        Me.Label_DGM_A.TabIndex = 319
        Me.Label_DGM_A.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_A_1200
        '
        Me.Label_A_1200.AutoSize = True
        Me.Label_A_1200.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_A_1200.ForeColor = System.Drawing.Color.Black
        Me.Label_A_1200.Location = New System.Drawing.Point(299, 112)
        Me.Label_A_1200.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_A_1200.Name = "Label_A_1200"
        Me.Label_A_1200.Size = New System.Drawing.Size(31, 13)
        Me.Label_A_1200.TabIndex = 659
        Me.Label_A_1200.Text = "1200"
        Me.Label_A_1200.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_A_800
        '
        Me.Label_A_800.AutoSize = True
        Me.Label_A_800.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_A_800.ForeColor = System.Drawing.Color.Black
        Me.Label_A_800.Location = New System.Drawing.Point(305, 141)
        Me.Label_A_800.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_A_800.Name = "Label_A_800"
        Me.Label_A_800.Size = New System.Drawing.Size(25, 13)
        Me.Label_A_800.TabIndex = 658
        Me.Label_A_800.Text = "800"
        Me.Label_A_800.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Vac_A
        '
        Me.Label_Vac_A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Vac_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vac_A.ForeColor = System.Drawing.Color.Indigo
        Me.Label_Vac_A.Location = New System.Drawing.Point(247, 218)
        Me.Label_Vac_A.Name = "Label_Vac_A"
        Me.Label_Vac_A.Size = New System.Drawing.Size(40, 16)
        Me.Label_Vac_A.TabIndex = 314
        Me.Label_Vac_A.Text = "12.5"
        Me.Label_Vac_A.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_A_400
        '
        Me.Label_A_400.AutoSize = True
        Me.Label_A_400.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_A_400.ForeColor = System.Drawing.Color.Black
        Me.Label_A_400.Location = New System.Drawing.Point(306, 171)
        Me.Label_A_400.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_A_400.Name = "Label_A_400"
        Me.Label_A_400.Size = New System.Drawing.Size(25, 13)
        Me.Label_A_400.TabIndex = 657
        Me.Label_A_400.Text = "400"
        Me.Label_A_400.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Pic_A
        '
        Me.Pic_A.BackgroundImage = CType(resources.GetObject("Pic_A.BackgroundImage"), System.Drawing.Image)
        Me.Pic_A.Location = New System.Drawing.Point(300, 53)
        Me.Pic_A.Name = "Pic_A"
        Me.Pic_A.Size = New System.Drawing.Size(46, 166)
        Me.Pic_A.TabIndex = 554
        Me.Pic_A.TabStop = False
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Label_Scale_A)
        Me.Panel4.Controls.Add(Me.TrackBar_A)
        Me.Panel4.Location = New System.Drawing.Point(241, 60)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(56, 154)
        Me.Panel4.TabIndex = 553
        '
        'Label_Scale_A
        '
        Me.Label_Scale_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label_Scale_A.ForeColor = System.Drawing.Color.Purple
        Me.Label_Scale_A.Location = New System.Drawing.Point(33, 8)
        Me.Label_Scale_A.Name = "Label_Scale_A"
        Me.Label_Scale_A.Size = New System.Drawing.Size(19, 134)
        Me.Label_Scale_A.TabIndex = 552
        Me.Label_Scale_A.Text = "20 18 16 14 12 10   8   6   4   2   0"
        '
        'TrackBar_A
        '
        Me.TrackBar_A.Location = New System.Drawing.Point(2, 1)
        Me.TrackBar_A.Maximum = 20
        Me.TrackBar_A.Name = "TrackBar_A"
        Me.TrackBar_A.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar_A.Size = New System.Drawing.Size(45, 152)
        Me.TrackBar_A.TabIndex = 551
        Me.TrackBar_A.TickFrequency = 2
        '
        'Label_Test_Time_Remained_A_
        '
        Me.Label_Test_Time_Remained_A_.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Test_Time_Remained_A_.ForeColor = System.Drawing.Color.Purple
        Me.Label_Test_Time_Remained_A_.Location = New System.Drawing.Point(172, 245)
        Me.Label_Test_Time_Remained_A_.Name = "Label_Test_Time_Remained_A_"
        Me.Label_Test_Time_Remained_A_.Size = New System.Drawing.Size(70, 14)
        Me.Label_Test_Time_Remained_A_.TabIndex = 330
        Me.Label_Test_Time_Remained_A_.Text = "."
        Me.Label_Test_Time_Remained_A_.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_A_Time
        '
        Me.Label_A_Time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_A_Time.Location = New System.Drawing.Point(-5, 215)
        Me.Label_A_Time.Name = "Label_A_Time"
        Me.Label_A_Time.Size = New System.Drawing.Size(170, 23)
        Me.Label_A_Time.TabIndex = 328
        Me.Label_A_Time.Text = "Minimal Time Interval:"
        Me.Label_A_Time.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_A_Max
        '
        Me.Label_A_Max.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_A_Max.ForeColor = System.Drawing.Color.Gray
        Me.Label_A_Max.Location = New System.Drawing.Point(165, 83)
        Me.Label_A_Max.Name = "Label_A_Max"
        Me.Label_A_Max.Size = New System.Drawing.Size(52, 18)
        Me.Label_A_Max.TabIndex = 326
        '
        'Label_A_5
        '
        Me.Label_A_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_A_5.ForeColor = System.Drawing.Color.Gray
        Me.Label_A_5.Location = New System.Drawing.Point(27, 83)
        Me.Label_A_5.Name = "Label_A_5"
        Me.Label_A_5.Size = New System.Drawing.Size(55, 18)
        Me.Label_A_5.TabIndex = 324
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Purple
        Me.Label6.Location = New System.Drawing.Point(-2, 161)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(74, 23)
        Me.Label6.TabIndex = 188
        Me.Label6.Text = "Flow Rate"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Test_Level_A
        '
        Me.Label_Test_Level_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Test_Level_A.Location = New System.Drawing.Point(9, 45)
        Me.Label_Test_Level_A.Name = "Label_Test_Level_A"
        Me.Label_Test_Level_A.Size = New System.Drawing.Size(124, 23)
        Me.Label_Test_Level_A.TabIndex = 177
        Me.Label_Test_Level_A.Text = "Test Vacuum Level "
        Me.Label_Test_Level_A.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Test_Unit_A
        '
        Me.Label_Test_Unit_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Test_Unit_A.Location = New System.Drawing.Point(131, 45)
        Me.Label_Test_Unit_A.Name = "Label_Test_Unit_A"
        Me.Label_Test_Unit_A.Size = New System.Drawing.Size(52, 23)
        Me.Label_Test_Unit_A.TabIndex = 313
        Me.Label_Test_Unit_A.Text = "(inHg)"
        Me.Label_Test_Unit_A.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Max_Target_Flow_A
        '
        Me.Label_Max_Target_Flow_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Max_Target_Flow_A.ForeColor = System.Drawing.Color.Black
        Me.Label_Max_Target_Flow_A.Location = New System.Drawing.Point(171, 183)
        Me.Label_Max_Target_Flow_A.Name = "Label_Max_Target_Flow_A"
        Me.Label_Max_Target_Flow_A.Size = New System.Drawing.Size(68, 14)
        Me.Label_Max_Target_Flow_A.TabIndex = 311
        Me.Label_Max_Target_Flow_A.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(69, 181)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(96, 18)
        Me.Label18.TabIndex = 317
        Me.Label18.Text = "Max. Allowed:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button_Test_A
        '
        Me.Button_Test_A.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Test_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Test_A.ForeColor = System.Drawing.Color.Purple
        Me.Button_Test_A.Location = New System.Drawing.Point(248, 241)
        Me.Button_Test_A.Name = "Button_Test_A"
        Me.Button_Test_A.Size = New System.Drawing.Size(92, 26)
        Me.Button_Test_A.TabIndex = 180
        Me.Button_Test_A.Text = "Start Test"
        Me.Button_Test_A.UseVisualStyleBackColor = False
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(298, -2)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(60, 55)
        Me.Label13.TabIndex = 316
        Me.Label13.Text = "Current Flow (ccm)"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Purple
        Me.Label5.Location = New System.Drawing.Point(58, 158)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(106, 23)
        Me.Label5.TabIndex = 185
        Me.Label5.Text = "(60 sec avg.):"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_A_PassedFail
        '
        Me.Label_A_PassedFail.BackColor = System.Drawing.Color.DarkGreen
        Me.Label_A_PassedFail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_A_PassedFail.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_A_PassedFail.ForeColor = System.Drawing.Color.White
        Me.Label_A_PassedFail.Location = New System.Drawing.Point(105, 19)
        Me.Label_A_PassedFail.Name = "Label_A_PassedFail"
        Me.Label_A_PassedFail.Size = New System.Drawing.Size(92, 23)
        Me.Label_A_PassedFail.TabIndex = 186
        Me.Label_A_PassedFail.Text = "."
        Me.Label_A_PassedFail.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_A_PassedFail.Visible = False
        '
        'Label_Flow_A
        '
        Me.Label_Flow_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Flow_A.ForeColor = System.Drawing.Color.Purple
        Me.Label_Flow_A.Location = New System.Drawing.Point(162, 163)
        Me.Label_Flow_A.Name = "Label_Flow_A"
        Me.Label_Flow_A.Size = New System.Drawing.Size(79, 14)
        Me.Label_Flow_A.TabIndex = 189
        Me.Label_Flow_A.Text = "."
        Me.Label_Flow_A.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Time_Remain_A
        '
        Me.Label_Time_Remain_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(1, Byte), True)
        Me.Label_Time_Remain_A.Location = New System.Drawing.Point(171, 219)
        Me.Label_Time_Remain_A.Name = "Label_Time_Remain_A"
        Me.Label_Time_Remain_A.Size = New System.Drawing.Size(68, 14)
        Me.Label_Time_Remain_A.TabIndex = 187
        Me.Label_Time_Remain_A.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Purple
        Me.Label4.Location = New System.Drawing.Point(3, 19)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 23)
        Me.Label4.TabIndex = 178
        Me.Label4.Text = "Sample A"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBox_A_Max
        '
        Me.CheckBox_A_Max.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_A_Max.Checked = True
        Me.CheckBox_A_Max.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_A_Max.Enabled = False
        Me.CheckBox_A_Max.Location = New System.Drawing.Point(151, 63)
        Me.CheckBox_A_Max.Name = "CheckBox_A_Max"
        Me.CheckBox_A_Max.Size = New System.Drawing.Size(60, 28)
        Me.CheckBox_A_Max.TabIndex = 314
        Me.CheckBox_A_Max.Text = "Max"
        Me.CheckBox_A_Max.UseVisualStyleBackColor = False
        '
        'CheckBox_A_5
        '
        Me.CheckBox_A_5.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_A_5.Location = New System.Drawing.Point(31, 63)
        Me.CheckBox_A_5.Name = "CheckBox_A_5"
        Me.CheckBox_A_5.Size = New System.Drawing.Size(72, 28)
        Me.CheckBox_A_5.TabIndex = 312
        Me.CheckBox_A_5.Text = "5"
        Me.CheckBox_A_5.UseVisualStyleBackColor = False
        '
        'Label_A_Msg
        '
        Me.Label_A_Msg.BackColor = System.Drawing.Color.White
        Me.Label_A_Msg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_A_Msg.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_A_Msg.ForeColor = System.Drawing.Color.Purple
        Me.Label_A_Msg.Location = New System.Drawing.Point(15, 103)
        Me.Label_A_Msg.Name = "Label_A_Msg"
        Me.Label_A_Msg.Size = New System.Drawing.Size(196, 50)
        Me.Label_A_Msg.TabIndex = 320
        Me.Label_A_Msg.Text = "Select additional Vacuum Level for testing (...optional)"
        Me.Label_A_Msg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Test_Time_Remained_A
        '
        Me.Label_Test_Time_Remained_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Test_Time_Remained_A.ForeColor = System.Drawing.Color.Purple
        Me.Label_Test_Time_Remained_A.Location = New System.Drawing.Point(64, 241)
        Me.Label_Test_Time_Remained_A.Name = "Label_Test_Time_Remained_A"
        Me.Label_Test_Time_Remained_A.Size = New System.Drawing.Size(100, 23)
        Me.Label_Test_Time_Remained_A.TabIndex = 329
        Me.Label_Test_Time_Remained_A.Text = "Time Limit:"
        Me.Label_Test_Time_Remained_A.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Vac_Unit_A
        '
        Me.Label_Vac_Unit_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vac_Unit_A.ForeColor = System.Drawing.Color.Black
        Me.Label_Vac_Unit_A.Location = New System.Drawing.Point(247, 35)
        Me.Label_Vac_Unit_A.Name = "Label_Vac_Unit_A"
        Me.Label_Vac_Unit_A.Size = New System.Drawing.Size(50, 18)
        Me.Label_Vac_Unit_A.TabIndex = 176
        Me.Label_Vac_Unit_A.Text = "in-Hg"
        Me.Label_Vac_Unit_A.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Set_Flow_Rate
        '
        Me.Label_Set_Flow_Rate.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Set_Flow_Rate.Location = New System.Drawing.Point(39, 65)
        Me.Label_Set_Flow_Rate.Name = "Label_Set_Flow_Rate"
        Me.Label_Set_Flow_Rate.Size = New System.Drawing.Size(693, 24)
        Me.Label_Set_Flow_Rate.TabIndex = 182
        Me.Label_Set_Flow_Rate.Text = "Initial Flow Rate set at: 300 ccm"
        Me.Label_Set_Flow_Rate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button_End
        '
        Me.Button_End.BackColor = System.Drawing.SystemColors.Control
        Me.Button_End.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_End.Location = New System.Drawing.Point(577, 389)
        Me.Button_End.Name = "Button_End"
        Me.Button_End.Size = New System.Drawing.Size(82, 26)
        Me.Button_End.TabIndex = 184
        Me.Button_End.Text = "Cancel"
        Me.Button_End.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Controls.Add(Me.Label14)
        Me.Panel3.Controls.Add(Me.Label15)
        Me.Panel3.Controls.Add(Me.Label_Flow_B_)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.Label_Vac_B)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.Panel5)
        Me.Panel3.Controls.Add(Me.Label_Test_Time_Remained_B_)
        Me.Panel3.Controls.Add(Me.Label_B_Time)
        Me.Panel3.Controls.Add(Me.Label_B_Max)
        Me.Panel3.Controls.Add(Me.Label_B_5)
        Me.Panel3.Controls.Add(Me.Label_DGM_B)
        Me.Panel3.Controls.Add(Me.Label17)
        Me.Panel3.Controls.Add(Me.Label_Test_Level_B)
        Me.Panel3.Controls.Add(Me.Label_Test_Unit_B)
        Me.Panel3.Controls.Add(Me.Label_Max_Target_Flow_B)
        Me.Panel3.Controls.Add(Me.Label23)
        Me.Panel3.Controls.Add(Me.Button_Test_B)
        Me.Panel3.Controls.Add(Me.Label24)
        Me.Panel3.Controls.Add(Me.Label25)
        Me.Panel3.Controls.Add(Me.Label_B_PassedFail)
        Me.Panel3.Controls.Add(Me.Label_Flow_B)
        Me.Panel3.Controls.Add(Me.Label_Time_Remain_B)
        Me.Panel3.Controls.Add(Me.Label31)
        Me.Panel3.Controls.Add(Me.CheckBox_B_Max)
        Me.Panel3.Controls.Add(Me.CheckBox_B_5)
        Me.Panel3.Controls.Add(Me.Label_B_Msg)
        Me.Panel3.Controls.Add(Me.Label_Test_Time_Remained_B)
        Me.Panel3.Controls.Add(Me.Pic_B)
        Me.Panel3.Controls.Add(Me.Label_Vac_Unit_B)
        Me.Panel3.Location = New System.Drawing.Point(392, 92)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(360, 276)
        Me.Panel3.TabIndex = 185
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(316, 199)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(13, 13)
        Me.Label3.TabIndex = 668
        Me.Label3.Text = "0"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(297, 55)
        Me.Label7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(31, 13)
        Me.Label7.TabIndex = 667
        Me.Label7.Text = "2000"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(297, 84)
        Me.Label8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(31, 13)
        Me.Label8.TabIndex = 666
        Me.Label8.Text = "1600"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(297, 113)
        Me.Label10.Margin = New System.Windows.Forms.Padding(0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(31, 13)
        Me.Label10.TabIndex = 665
        Me.Label10.Text = "1200"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(303, 142)
        Me.Label14.Margin = New System.Windows.Forms.Padding(0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(25, 13)
        Me.Label14.TabIndex = 664
        Me.Label14.Text = "800"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(304, 172)
        Me.Label15.Margin = New System.Windows.Forms.Padding(0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(25, 13)
        Me.Label15.TabIndex = 663
        Me.Label15.Text = "400"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Flow_B_
        '
        Me.Label_Flow_B_.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Flow_B_.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Flow_B_.Location = New System.Drawing.Point(308, 218)
        Me.Label_Flow_B_.Name = "Label_Flow_B_"
        Me.Label_Flow_B_.Size = New System.Drawing.Size(40, 16)
        Me.Label_Flow_B_.TabIndex = 558
        Me.Label_Flow_B_.Text = "2999"
        Me.Label_Flow_B_.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(103, 198)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(60, 23)
        Me.Label12.TabIndex = 336
        Me.Label12.Text = "DGM:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Vac_B
        '
        Me.Label_Vac_B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Vac_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vac_B.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Vac_B.Location = New System.Drawing.Point(247, 218)
        Me.Label_Vac_B.Name = "Label_Vac_B"
        Me.Label_Vac_B.Size = New System.Drawing.Size(40, 16)
        Me.Label_Vac_B.TabIndex = 348
        Me.Label_Vac_B.Text = "100.1"
        Me.Label_Vac_B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(247, 19)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(42, 18)
        Me.Label9.TabIndex = 556
        Me.Label9.Text = "Vac."
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Label_Scale_B)
        Me.Panel5.Controls.Add(Me.TrackBar_B)
        Me.Panel5.Location = New System.Drawing.Point(241, 60)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(56, 154)
        Me.Panel5.TabIndex = 554
        '
        'Label_Scale_B
        '
        Me.Label_Scale_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Scale_B.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Scale_B.Location = New System.Drawing.Point(33, 8)
        Me.Label_Scale_B.Name = "Label_Scale_B"
        Me.Label_Scale_B.Size = New System.Drawing.Size(19, 134)
        Me.Label_Scale_B.TabIndex = 552
        Me.Label_Scale_B.Text = "50 45 40 35 30 25 20 15 10   5   0"
        '
        'TrackBar_B
        '
        Me.TrackBar_B.Location = New System.Drawing.Point(2, 1)
        Me.TrackBar_B.Maximum = 50
        Me.TrackBar_B.Name = "TrackBar_B"
        Me.TrackBar_B.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar_B.Size = New System.Drawing.Size(45, 152)
        Me.TrackBar_B.TabIndex = 551
        Me.TrackBar_B.TickFrequency = 5
        '
        'Label_Test_Time_Remained_B_
        '
        Me.Label_Test_Time_Remained_B_.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Test_Time_Remained_B_.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Test_Time_Remained_B_.Location = New System.Drawing.Point(174, 245)
        Me.Label_Test_Time_Remained_B_.Name = "Label_Test_Time_Remained_B_"
        Me.Label_Test_Time_Remained_B_.Size = New System.Drawing.Size(70, 14)
        Me.Label_Test_Time_Remained_B_.TabIndex = 359
        Me.Label_Test_Time_Remained_B_.Text = "."
        Me.Label_Test_Time_Remained_B_.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_B_Time
        '
        Me.Label_B_Time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_B_Time.Location = New System.Drawing.Point(-7, 216)
        Me.Label_B_Time.Name = "Label_B_Time"
        Me.Label_B_Time.Size = New System.Drawing.Size(170, 23)
        Me.Label_B_Time.TabIndex = 357
        Me.Label_B_Time.Text = "Minimal Time Interval:"
        Me.Label_B_Time.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_B_Max
        '
        Me.Label_B_Max.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_B_Max.ForeColor = System.Drawing.Color.Gray
        Me.Label_B_Max.Location = New System.Drawing.Point(165, 84)
        Me.Label_B_Max.Name = "Label_B_Max"
        Me.Label_B_Max.Size = New System.Drawing.Size(52, 18)
        Me.Label_B_Max.TabIndex = 356
        '
        'Label_B_5
        '
        Me.Label_B_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_B_5.ForeColor = System.Drawing.Color.Gray
        Me.Label_B_5.Location = New System.Drawing.Point(25, 84)
        Me.Label_B_5.Name = "Label_B_5"
        Me.Label_B_5.Size = New System.Drawing.Size(55, 18)
        Me.Label_B_5.TabIndex = 354
        '
        'Label_DGM_B
        '
        Me.Label_DGM_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_B.Location = New System.Drawing.Point(157, 202)
        Me.Label_DGM_B.Name = "Label_DGM_B"
        Me.Label_DGM_B.Size = New System.Drawing.Size(64, 14)
        Me.Label_DGM_B.TabIndex = 351
        Me.Label_DGM_B.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label17.Location = New System.Drawing.Point(-5, 163)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(74, 23)
        Me.Label17.TabIndex = 340
        Me.Label17.Text = "Flow Rate"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Test_Level_B
        '
        Me.Label_Test_Level_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Test_Level_B.Location = New System.Drawing.Point(7, 46)
        Me.Label_Test_Level_B.Name = "Label_Test_Level_B"
        Me.Label_Test_Level_B.Size = New System.Drawing.Size(124, 23)
        Me.Label_Test_Level_B.TabIndex = 333
        Me.Label_Test_Level_B.Text = "Test Vacuum Level "
        Me.Label_Test_Level_B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Test_Unit_B
        '
        Me.Label_Test_Unit_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Test_Unit_B.Location = New System.Drawing.Point(129, 46)
        Me.Label_Test_Unit_B.Name = "Label_Test_Unit_B"
        Me.Label_Test_Unit_B.Size = New System.Drawing.Size(52, 23)
        Me.Label_Test_Unit_B.TabIndex = 346
        Me.Label_Test_Unit_B.Text = "(inHg)"
        Me.Label_Test_Unit_B.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Max_Target_Flow_B
        '
        Me.Label_Max_Target_Flow_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Max_Target_Flow_B.ForeColor = System.Drawing.Color.Black
        Me.Label_Max_Target_Flow_B.Location = New System.Drawing.Point(169, 184)
        Me.Label_Max_Target_Flow_B.Name = "Label_Max_Target_Flow_B"
        Me.Label_Max_Target_Flow_B.Size = New System.Drawing.Size(68, 14)
        Me.Label_Max_Target_Flow_B.TabIndex = 343
        Me.Label_Max_Target_Flow_B.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(67, 182)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(96, 18)
        Me.Label23.TabIndex = 350
        Me.Label23.Text = "Max. Allowed:"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button_Test_B
        '
        Me.Button_Test_B.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Test_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Test_B.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Button_Test_B.Location = New System.Drawing.Point(248, 241)
        Me.Button_Test_B.Name = "Button_Test_B"
        Me.Button_Test_B.Size = New System.Drawing.Size(92, 26)
        Me.Button_Test_B.TabIndex = 335
        Me.Button_Test_B.Text = "Start Test"
        Me.Button_Test_B.UseVisualStyleBackColor = False
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(298, -3)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(60, 55)
        Me.Label24.TabIndex = 349
        Me.Label24.Text = "Current Flow (ccm)"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label25.Location = New System.Drawing.Point(57, 160)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(106, 23)
        Me.Label25.TabIndex = 337
        Me.Label25.Text = "(60 sec avg.):"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_B_PassedFail
        '
        Me.Label_B_PassedFail.BackColor = System.Drawing.Color.DarkGreen
        Me.Label_B_PassedFail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_B_PassedFail.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_B_PassedFail.ForeColor = System.Drawing.Color.White
        Me.Label_B_PassedFail.Location = New System.Drawing.Point(103, 20)
        Me.Label_B_PassedFail.Name = "Label_B_PassedFail"
        Me.Label_B_PassedFail.Size = New System.Drawing.Size(92, 23)
        Me.Label_B_PassedFail.TabIndex = 338
        Me.Label_B_PassedFail.Text = "."
        Me.Label_B_PassedFail.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_B_PassedFail.Visible = False
        '
        'Label_Flow_B
        '
        Me.Label_Flow_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Flow_B.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Flow_B.Location = New System.Drawing.Point(160, 164)
        Me.Label_Flow_B.Name = "Label_Flow_B"
        Me.Label_Flow_B.Size = New System.Drawing.Size(79, 14)
        Me.Label_Flow_B.TabIndex = 341
        Me.Label_Flow_B.Text = "."
        Me.Label_Flow_B.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Time_Remain_B
        '
        Me.Label_Time_Remain_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Time_Remain_B.Location = New System.Drawing.Point(169, 220)
        Me.Label_Time_Remain_B.Name = "Label_Time_Remain_B"
        Me.Label_Time_Remain_B.Size = New System.Drawing.Size(68, 14)
        Me.Label_Time_Remain_B.TabIndex = 339
        Me.Label_Time_Remain_B.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label31.Location = New System.Drawing.Point(1, 20)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(100, 23)
        Me.Label31.TabIndex = 334
        Me.Label31.Text = "Sample B"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBox_B_Max
        '
        Me.CheckBox_B_Max.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_B_Max.Checked = True
        Me.CheckBox_B_Max.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_B_Max.Enabled = False
        Me.CheckBox_B_Max.Location = New System.Drawing.Point(149, 64)
        Me.CheckBox_B_Max.Name = "CheckBox_B_Max"
        Me.CheckBox_B_Max.Size = New System.Drawing.Size(60, 28)
        Me.CheckBox_B_Max.TabIndex = 347
        Me.CheckBox_B_Max.Text = "Max"
        Me.CheckBox_B_Max.UseVisualStyleBackColor = False
        '
        'CheckBox_B_5
        '
        Me.CheckBox_B_5.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_B_5.Location = New System.Drawing.Point(29, 64)
        Me.CheckBox_B_5.Name = "CheckBox_B_5"
        Me.CheckBox_B_5.Size = New System.Drawing.Size(72, 28)
        Me.CheckBox_B_5.TabIndex = 344
        Me.CheckBox_B_5.Text = "5"
        Me.CheckBox_B_5.UseVisualStyleBackColor = False
        '
        'Label_B_Msg
        '
        Me.Label_B_Msg.BackColor = System.Drawing.Color.White
        Me.Label_B_Msg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_B_Msg.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_B_Msg.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_B_Msg.Location = New System.Drawing.Point(13, 104)
        Me.Label_B_Msg.Name = "Label_B_Msg"
        Me.Label_B_Msg.Size = New System.Drawing.Size(196, 50)
        Me.Label_B_Msg.TabIndex = 352
        Me.Label_B_Msg.Text = "Select additional Vacuum Level for testing (...optional)"
        Me.Label_B_Msg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Test_Time_Remained_B
        '
        Me.Label_Test_Time_Remained_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Test_Time_Remained_B.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Test_Time_Remained_B.Location = New System.Drawing.Point(62, 241)
        Me.Label_Test_Time_Remained_B.Name = "Label_Test_Time_Remained_B"
        Me.Label_Test_Time_Remained_B.Size = New System.Drawing.Size(100, 23)
        Me.Label_Test_Time_Remained_B.TabIndex = 358
        Me.Label_Test_Time_Remained_B.Text = "Time Limit:"
        Me.Label_Test_Time_Remained_B.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Pic_B
        '
        Me.Pic_B.BackgroundImage = CType(resources.GetObject("Pic_B.BackgroundImage"), System.Drawing.Image)
        Me.Pic_B.Location = New System.Drawing.Point(300, 53)
        Me.Pic_B.Name = "Pic_B"
        Me.Pic_B.Size = New System.Drawing.Size(46, 166)
        Me.Pic_B.TabIndex = 555
        Me.Pic_B.TabStop = False
        '
        'Label_Vac_Unit_B
        '
        Me.Label_Vac_Unit_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vac_Unit_B.ForeColor = System.Drawing.Color.Black
        Me.Label_Vac_Unit_B.Location = New System.Drawing.Point(247, 35)
        Me.Label_Vac_Unit_B.Name = "Label_Vac_Unit_B"
        Me.Label_Vac_Unit_B.Size = New System.Drawing.Size(50, 18)
        Me.Label_Vac_Unit_B.TabIndex = 557
        Me.Label_Vac_Unit_B.Text = "cm-Hg"
        Me.Label_Vac_Unit_B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Info
        '
        Me.Label_Info.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Info.ForeColor = System.Drawing.Color.Brown
        Me.Label_Info.Location = New System.Drawing.Point(91, 41)
        Me.Label_Info.Name = "Label_Info"
        Me.Label_Info.Size = New System.Drawing.Size(583, 22)
        Me.Label_Info.TabIndex = 186
        Me.Label_Info.Text = "* Make sure that all the sample lines are connected before continuing."
        Me.Label_Info.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Title
        '
        Me.Label_Title.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Title.ForeColor = System.Drawing.Color.Blue
        Me.Label_Title.Location = New System.Drawing.Point(298, 14)
        Me.Label_Title.Name = "Label_Title"
        Me.Label_Title.Size = New System.Drawing.Size(169, 23)
        Me.Label_Title.TabIndex = 187
        Me.Label_Title.Text = "Leak Test"
        Me.Label_Title.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button_Accept
        '
        Me.Button_Accept.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Accept.Enabled = False
        Me.Button_Accept.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Accept.Location = New System.Drawing.Point(671, 389)
        Me.Button_Accept.Name = "Button_Accept"
        Me.Button_Accept.Size = New System.Drawing.Size(82, 26)
        Me.Button_Accept.TabIndex = 188
        Me.Button_Accept.Text = "Next >>>"
        Me.Button_Accept.UseVisualStyleBackColor = False
        '
        'CheckBox_ByPass
        '
        Me.CheckBox_ByPass.Location = New System.Drawing.Point(19, 387)
        Me.CheckBox_ByPass.Name = "CheckBox_ByPass"
        Me.CheckBox_ByPass.Size = New System.Drawing.Size(70, 28)
        Me.CheckBox_ByPass.TabIndex = 310
        Me.CheckBox_ByPass.Text = "Bypass"
        '
        'Label_Note
        '
        Me.Label_Note.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Note.ForeColor = System.Drawing.Color.Black
        Me.Label_Note.Location = New System.Drawing.Point(18, 417)
        Me.Label_Note.Name = "Label_Note"
        Me.Label_Note.Size = New System.Drawing.Size(690, 22)
        Me.Label_Note.TabIndex = 312
        Me.Label_Note.Text = "NOTE: Post" & Global.Microsoft.VisualBasic.ChrW(45) & "leak test  is ""PASSED"" when the 60" & Global.Microsoft.VisualBasic.ChrW(45) & "seconds" & Global.Microsoft.VisualBasic.ChrW(45) & "average" & Global.Microsoft.VisualBasic.ChrW(45) & "flow" & Global.Microsoft.VisualBasic.ChrW(45) & "rate falls below the maximum allowed " & _
            "leak rate."
        Me.Label_Note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Honeydew
        Me.Panel1.Controls.Add(Me.Button_Help_Me)
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(1, -6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(766, 494)
        Me.Panel1.TabIndex = 313
        '
        'Button_Help_Me
        '
        Me.Button_Help_Me.BackColor = System.Drawing.Color.Honeydew
        Me.Button_Help_Me.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Help_Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Help_Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_Help_Me.Location = New System.Drawing.Point(473, 397)
        Me.Button_Help_Me.Name = "Button_Help_Me"
        Me.Button_Help_Me.Size = New System.Drawing.Size(82, 22)
        Me.Button_Help_Me.TabIndex = 651
        Me.Button_Help_Me.Text = "Help"
        Me.Button_Help_Me.UseVisualStyleBackColor = False
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        '
        'Leak_Test
        '
        Me.BackColor = System.Drawing.Color.Honeydew
        Me.ClientSize = New System.Drawing.Size(766, 449)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label_Note)
        Me.Controls.Add(Me.CheckBox_ByPass)
        Me.Controls.Add(Me.Button_Accept)
        Me.Controls.Add(Me.Label_Title)
        Me.Controls.Add(Me.Label_Info)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Button_End)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label_Set_Flow_Rate)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(776, 479)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(776, 479)
        Me.Name = "Leak_Test"
        Me.ShowInTaskbar = False
        Me.Text = "Leak_Test"
        Me.TopMost = True
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.Pic_A, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.TrackBar_A, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.TrackBar_B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_B, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
