<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Monitor_B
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
        Me.components = New System.ComponentModel.Container()
        Me.Label_Average_Period = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label_Data_Pts_Col = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label_Vac_MAX_B = New System.Windows.Forms.Label()
        Me.Label_Vac_MAX_A = New System.Windows.Forms.Label()
        Me.Label_Target_Flow_Rate = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Button_end = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label_TrapProbe_Min = New System.Windows.Forms.Label()
        Me.Label_Chiller_Target = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label_TrapProbe_Max = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label_Chiller_Min = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label_Chiller_Max = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label_Unit_1 = New System.Windows.Forms.Label()
        Me.Label_Heater_Target = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label_Mass_Flow_B_Current = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label_Mass_Flow_B_Sample = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label_Mass_Flow_B_Run = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label_Mass_Flow_A_Current = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label_Mass_Flow_A_Sample = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label_Mass_Flow_A_Run = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label_Unit_2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label_Unit_16 = New System.Windows.Forms.Label()
        Me.Label_Unit_15 = New System.Windows.Forms.Label()
        Me.Label_Unit_14 = New System.Windows.Forms.Label()
        Me.Label_Unit_13 = New System.Windows.Forms.Label()
        Me.Label_Unit_12 = New System.Windows.Forms.Label()
        Me.Label_Unit_11 = New System.Windows.Forms.Label()
        Me.Label_Unit_10 = New System.Windows.Forms.Label()
        Me.Label_Unit_9 = New System.Windows.Forms.Label()
        Me.Label_Unit_5 = New System.Windows.Forms.Label()
        Me.Label_Unit_4 = New System.Windows.Forms.Label()
        Me.Label_Unit_3 = New System.Windows.Forms.Label()
        Me.Label_Internal_2_Run = New System.Windows.Forms.Label()
        Me.Label_Internal_2_Sample = New System.Windows.Forms.Label()
        Me.Label_Internal_2_Current = New System.Windows.Forms.Label()
        Me.Label_Internal_1_Run = New System.Windows.Forms.Label()
        Me.Label_Internal_1_Sample = New System.Windows.Forms.Label()
        Me.Label_Internal_1_Current = New System.Windows.Forms.Label()
        Me.Label_DGM_B_Run = New System.Windows.Forms.Label()
        Me.Label_DGM_B_Sample = New System.Windows.Forms.Label()
        Me.Label_DGM_B_Current = New System.Windows.Forms.Label()
        Me.Label_DGM_A_Run = New System.Windows.Forms.Label()
        Me.Label_DGM_A_Sample = New System.Windows.Forms.Label()
        Me.Label_DGM_A_Current = New System.Windows.Forms.Label()
        Me.Label_Aux_Run = New System.Windows.Forms.Label()
        Me.Label_Aux_Sample = New System.Windows.Forms.Label()
        Me.Label_Aux_Current = New System.Windows.Forms.Label()
        Me.Label_Chiller_Run = New System.Windows.Forms.Label()
        Me.Label_Chiller_Sample = New System.Windows.Forms.Label()
        Me.Label_Chiller_Current = New System.Windows.Forms.Label()
        Me.Label_Probe_Run = New System.Windows.Forms.Label()
        Me.Label_Probe_Sample = New System.Windows.Forms.Label()
        Me.Label_Probe_Current = New System.Windows.Forms.Label()
        Me.Label_Stack_Run = New System.Windows.Forms.Label()
        Me.Label_Stack_Sample = New System.Windows.Forms.Label()
        Me.Label_Stack_Current = New System.Windows.Forms.Label()
        Me.Label_Baro_Run = New System.Windows.Forms.Label()
        Me.Label_Baro_Sample = New System.Windows.Forms.Label()
        Me.Label_Baro_Current = New System.Windows.Forms.Label()
        Me.Label_Vac_B_Run = New System.Windows.Forms.Label()
        Me.Label_Vac_B_Sample = New System.Windows.Forms.Label()
        Me.Label_Vac_B_Current = New System.Windows.Forms.Label()
        Me.Label_Vac_A_Run = New System.Windows.Forms.Label()
        Me.Label_Vac_A_Sample = New System.Windows.Forms.Label()
        Me.Label_Vac_A_Current = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label_Time_Started_ = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label_Actual_Samp = New System.Windows.Forms.Label()
        Me.Label_Actual = New System.Windows.Forms.Label()
        Me.Label_Unit_18 = New System.Windows.Forms.Label()
        Me.Label_Time_Started = New System.Windows.Forms.Label()
        Me.Label_Elapse = New System.Windows.Forms.Label()
        Me.Label_Unit_17 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label_DGM_Count_B = New System.Windows.Forms.Label()
        Me.Label_DGM_Count_A = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label_RTC = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button_End_Run = New System.Windows.Forms.Button()
        Me.Button_Run = New System.Windows.Forms.Button()
        Me.Label_Stat = New System.Windows.Forms.Label()
        Me.TextBox_Busy = New System.Windows.Forms.TextBox()
        Me.Label_Status = New System.Windows.Forms.Label()
        Me.Label_Time_Rem = New System.Windows.Forms.Label()
        Me.Label_Time_Remain = New System.Windows.Forms.Label()
        Me.Label_Alarm_Delay = New System.Windows.Forms.Label()
        Me.Label_Stat_Bottom = New System.Windows.Forms.Label()
        Me.Label_Version = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label_Profile = New System.Windows.Forms.Label()
        Me.Label_ProfileName = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Button_Why_Paused = New System.Windows.Forms.Button()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Button_Flow = New System.Windows.Forms.Button()
        Me.Button_Apply_Temp = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label_Slot = New System.Windows.Forms.Label()
        Me.Label_Auto_Pause = New System.Windows.Forms.Label()
        Me.TextBox_Adj_Flow = New System.Windows.Forms.TextBox()
        Me.TextBox_Temper_Absol = New System.Windows.Forms.TextBox()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label_Average_Period
        '
        Me.Label_Average_Period.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label_Average_Period.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Average_Period.ForeColor = System.Drawing.Color.Navy
        Me.Label_Average_Period.Location = New System.Drawing.Point(240, 274)
        Me.Label_Average_Period.Name = "Label_Average_Period"
        Me.Label_Average_Period.Size = New System.Drawing.Size(61, 22)
        Me.Label_Average_Period.TabIndex = 491
        Me.Label_Average_Period.Text = "0"
        Me.Label_Average_Period.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Navy
        Me.Label47.Location = New System.Drawing.Point(7, 274)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(232, 22)
        Me.Label47.TabIndex = 490
        Me.Label47.Text = "Avg. Period Remaining"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Data_Pts_Col
        '
        Me.Label_Data_Pts_Col.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Data_Pts_Col.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Data_Pts_Col.ForeColor = System.Drawing.Color.Indigo
        Me.Label_Data_Pts_Col.Location = New System.Drawing.Point(240, 251)
        Me.Label_Data_Pts_Col.Name = "Label_Data_Pts_Col"
        Me.Label_Data_Pts_Col.Size = New System.Drawing.Size(61, 22)
        Me.Label_Data_Pts_Col.TabIndex = 489
        Me.Label_Data_Pts_Col.Text = "0"
        Me.Label_Data_Pts_Col.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Honeydew
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Indigo
        Me.Label42.Location = New System.Drawing.Point(7, 251)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(232, 22)
        Me.Label42.TabIndex = 488
        Me.Label42.Text = "Data Points Collected"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.Honeydew
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Navy
        Me.Label45.Location = New System.Drawing.Point(240, 168)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(61, 22)
        Me.Label45.TabIndex = 487
        Me.Label45.Text = "Inch"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Navy
        Me.Label46.Location = New System.Drawing.Point(240, 145)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(61, 22)
        Me.Label46.TabIndex = 486
        Me.Label46.Text = "Inch"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Honeydew
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Navy
        Me.Label31.Location = New System.Drawing.Point(7, 168)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(121, 22)
        Me.Label31.TabIndex = 481
        Me.Label31.Text = "Max Vac. B"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Navy
        Me.Label38.Location = New System.Drawing.Point(7, 145)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(121, 22)
        Me.Label38.TabIndex = 479
        Me.Label38.Text = "Max Vac. A"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Vac_MAX_B
        '
        Me.Label_Vac_MAX_B.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Vac_MAX_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vac_MAX_B.ForeColor = System.Drawing.Color.Navy
        Me.Label_Vac_MAX_B.Location = New System.Drawing.Point(129, 168)
        Me.Label_Vac_MAX_B.Name = "Label_Vac_MAX_B"
        Me.Label_Vac_MAX_B.Size = New System.Drawing.Size(110, 22)
        Me.Label_Vac_MAX_B.TabIndex = 485
        Me.Label_Vac_MAX_B.Text = "1200"
        Me.Label_Vac_MAX_B.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Vac_MAX_A
        '
        Me.Label_Vac_MAX_A.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label_Vac_MAX_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vac_MAX_A.ForeColor = System.Drawing.Color.Navy
        Me.Label_Vac_MAX_A.Location = New System.Drawing.Point(129, 145)
        Me.Label_Vac_MAX_A.Name = "Label_Vac_MAX_A"
        Me.Label_Vac_MAX_A.Size = New System.Drawing.Size(110, 22)
        Me.Label_Vac_MAX_A.TabIndex = 482
        Me.Label_Vac_MAX_A.Text = "1200"
        Me.Label_Vac_MAX_A.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Target_Flow_Rate
        '
        Me.Label_Target_Flow_Rate.BackColor = System.Drawing.Color.Transparent
        Me.Label_Target_Flow_Rate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Target_Flow_Rate.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_Target_Flow_Rate.Location = New System.Drawing.Point(99, 93)
        Me.Label_Target_Flow_Rate.Name = "Label_Target_Flow_Rate"
        Me.Label_Target_Flow_Rate.Size = New System.Drawing.Size(60, 22)
        Me.Label_Target_Flow_Rate.TabIndex = 469
        Me.Label_Target_Flow_Rate.Text = "120"
        Me.Label_Target_Flow_Rate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label34.Location = New System.Drawing.Point(49, 93)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(57, 22)
        Me.Label34.TabIndex = 468
        Me.Label34.Text = "Target Flow"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_end
        '
        Me.Button_end.BackColor = System.Drawing.SystemColors.Control
        Me.Button_end.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button_end.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_end.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_end.Location = New System.Drawing.Point(790, 511)
        Me.Button_end.Name = "Button_end"
        Me.Button_end.Size = New System.Drawing.Size(55, 26)
        Me.Button_end.TabIndex = 445
        Me.Button_end.Text = "Close"
        Me.Button_end.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BackgroundImage = Global.XC6000.My.Resources.Resources.backgr01
        Me.Panel1.Controls.Add(Me.Label34)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label33)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label_TrapProbe_Min)
        Me.Panel1.Controls.Add(Me.Label_Chiller_Target)
        Me.Panel1.Controls.Add(Me.Label36)
        Me.Panel1.Controls.Add(Me.Label_TrapProbe_Max)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.Label_Chiller_Min)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.Label_Chiller_Max)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label_Unit_1)
        Me.Panel1.Controls.Add(Me.Label_Heater_Target)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label85)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label_Mass_Flow_B_Current)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label_Mass_Flow_B_Sample)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label_Mass_Flow_B_Run)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label_Mass_Flow_A_Current)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label_Mass_Flow_A_Sample)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label_Mass_Flow_A_Run)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label_Unit_2)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label_Unit_16)
        Me.Panel1.Controls.Add(Me.Label_Target_Flow_Rate)
        Me.Panel1.Controls.Add(Me.Label_Unit_15)
        Me.Panel1.Controls.Add(Me.Label_Unit_14)
        Me.Panel1.Controls.Add(Me.Label_Unit_13)
        Me.Panel1.Controls.Add(Me.Label_Unit_12)
        Me.Panel1.Controls.Add(Me.Label_Unit_11)
        Me.Panel1.Controls.Add(Me.Label_Unit_10)
        Me.Panel1.Controls.Add(Me.Label_Unit_9)
        Me.Panel1.Controls.Add(Me.Label_Unit_5)
        Me.Panel1.Controls.Add(Me.Label_Unit_4)
        Me.Panel1.Controls.Add(Me.Label_Unit_3)
        Me.Panel1.Controls.Add(Me.Label_Internal_2_Run)
        Me.Panel1.Controls.Add(Me.Label_Internal_2_Sample)
        Me.Panel1.Controls.Add(Me.Label_Internal_2_Current)
        Me.Panel1.Controls.Add(Me.Label_Internal_1_Run)
        Me.Panel1.Controls.Add(Me.Label_Internal_1_Sample)
        Me.Panel1.Controls.Add(Me.Label_Internal_1_Current)
        Me.Panel1.Controls.Add(Me.Label_DGM_B_Run)
        Me.Panel1.Controls.Add(Me.Label_DGM_B_Sample)
        Me.Panel1.Controls.Add(Me.Label_DGM_B_Current)
        Me.Panel1.Controls.Add(Me.Label_DGM_A_Run)
        Me.Panel1.Controls.Add(Me.Label_DGM_A_Sample)
        Me.Panel1.Controls.Add(Me.Label_DGM_A_Current)
        Me.Panel1.Controls.Add(Me.Label_Aux_Run)
        Me.Panel1.Controls.Add(Me.Label_Aux_Sample)
        Me.Panel1.Controls.Add(Me.Label_Aux_Current)
        Me.Panel1.Controls.Add(Me.Label_Chiller_Run)
        Me.Panel1.Controls.Add(Me.Label_Chiller_Sample)
        Me.Panel1.Controls.Add(Me.Label_Chiller_Current)
        Me.Panel1.Controls.Add(Me.Label_Probe_Run)
        Me.Panel1.Controls.Add(Me.Label_Probe_Sample)
        Me.Panel1.Controls.Add(Me.Label_Probe_Current)
        Me.Panel1.Controls.Add(Me.Label_Stack_Run)
        Me.Panel1.Controls.Add(Me.Label_Stack_Sample)
        Me.Panel1.Controls.Add(Me.Label_Stack_Current)
        Me.Panel1.Controls.Add(Me.Label_Baro_Run)
        Me.Panel1.Controls.Add(Me.Label_Baro_Sample)
        Me.Panel1.Controls.Add(Me.Label_Baro_Current)
        Me.Panel1.Controls.Add(Me.Label_Vac_B_Run)
        Me.Panel1.Controls.Add(Me.Label_Vac_B_Sample)
        Me.Panel1.Controls.Add(Me.Label_Vac_B_Current)
        Me.Panel1.Controls.Add(Me.Label_Vac_A_Run)
        Me.Panel1.Controls.Add(Me.Label_Vac_A_Sample)
        Me.Panel1.Controls.Add(Me.Label_Vac_A_Current)
        Me.Panel1.ForeColor = System.Drawing.Color.Blue
        Me.Panel1.Location = New System.Drawing.Point(13, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(352, 455)
        Me.Panel1.TabIndex = 442
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(49, 170)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(71, 22)
        Me.Label6.TabIndex = 669
        Me.Label6.Text = "Target"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Blue
        Me.Label33.Location = New System.Drawing.Point(265, 171)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(47, 22)
        Me.Label33.TabIndex = 685
        Me.Label33.Text = "Min."
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Teal
        Me.Label7.Location = New System.Drawing.Point(56, 227)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(62, 22)
        Me.Label7.TabIndex = 683
        Me.Label7.Text = "Target"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TrapProbe_Min
        '
        Me.Label_TrapProbe_Min.BackColor = System.Drawing.Color.Transparent
        Me.Label_TrapProbe_Min.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TrapProbe_Min.ForeColor = System.Drawing.Color.Blue
        Me.Label_TrapProbe_Min.Location = New System.Drawing.Point(304, 171)
        Me.Label_TrapProbe_Min.Name = "Label_TrapProbe_Min"
        Me.Label_TrapProbe_Min.Size = New System.Drawing.Size(43, 22)
        Me.Label_TrapProbe_Min.TabIndex = 686
        Me.Label_TrapProbe_Min.Text = "120"
        Me.Label_TrapProbe_Min.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Chiller_Target
        '
        Me.Label_Chiller_Target.BackColor = System.Drawing.Color.Transparent
        Me.Label_Chiller_Target.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Chiller_Target.ForeColor = System.Drawing.Color.Teal
        Me.Label_Chiller_Target.Location = New System.Drawing.Point(117, 227)
        Me.Label_Chiller_Target.Name = "Label_Chiller_Target"
        Me.Label_Chiller_Target.Size = New System.Drawing.Size(43, 22)
        Me.Label_Chiller_Target.TabIndex = 684
        Me.Label_Chiller_Target.Text = "120"
        Me.Label_Chiller_Target.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Blue
        Me.Label36.Location = New System.Drawing.Point(156, 171)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(62, 22)
        Me.Label36.TabIndex = 683
        Me.Label36.Text = "Max."
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TrapProbe_Max
        '
        Me.Label_TrapProbe_Max.BackColor = System.Drawing.Color.Transparent
        Me.Label_TrapProbe_Max.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TrapProbe_Max.ForeColor = System.Drawing.Color.Blue
        Me.Label_TrapProbe_Max.Location = New System.Drawing.Point(210, 171)
        Me.Label_TrapProbe_Max.Name = "Label_TrapProbe_Max"
        Me.Label_TrapProbe_Max.Size = New System.Drawing.Size(43, 22)
        Me.Label_TrapProbe_Max.TabIndex = 684
        Me.Label_TrapProbe_Max.Text = "120"
        Me.Label_TrapProbe_Max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Teal
        Me.Label25.Location = New System.Drawing.Point(265, 227)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(47, 22)
        Me.Label25.TabIndex = 681
        Me.Label25.Text = "Min."
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Chiller_Min
        '
        Me.Label_Chiller_Min.BackColor = System.Drawing.Color.Transparent
        Me.Label_Chiller_Min.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Chiller_Min.ForeColor = System.Drawing.Color.Teal
        Me.Label_Chiller_Min.Location = New System.Drawing.Point(304, 227)
        Me.Label_Chiller_Min.Name = "Label_Chiller_Min"
        Me.Label_Chiller_Min.Size = New System.Drawing.Size(43, 22)
        Me.Label_Chiller_Min.TabIndex = 682
        Me.Label_Chiller_Min.Text = "120"
        Me.Label_Chiller_Min.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Teal
        Me.Label24.Location = New System.Drawing.Point(156, 227)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(62, 22)
        Me.Label24.TabIndex = 679
        Me.Label24.Text = "Max."
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Chiller_Max
        '
        Me.Label_Chiller_Max.BackColor = System.Drawing.Color.Transparent
        Me.Label_Chiller_Max.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Chiller_Max.ForeColor = System.Drawing.Color.Teal
        Me.Label_Chiller_Max.Location = New System.Drawing.Point(210, 227)
        Me.Label_Chiller_Max.Name = "Label_Chiller_Max"
        Me.Label_Chiller_Max.Size = New System.Drawing.Size(43, 22)
        Me.Label_Chiller_Max.TabIndex = 680
        Me.Label_Chiller_Max.Text = "120"
        Me.Label_Chiller_Max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(87, 26)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(74, 20)
        Me.Label19.TabIndex = 18
        Me.Label19.Text = "Current"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(156, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(79, 44)
        Me.Label20.TabIndex = 19
        Me.Label20.Text = "Sample Avg."
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label1.Location = New System.Drawing.Point(7, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(105, 22)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "MassFlow A"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Honeydew
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label2.Location = New System.Drawing.Point(7, 71)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(105, 22)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "MassFlow B"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Unit_1
        '
        Me.Label_Unit_1.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label_Unit_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unit_1.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_Unit_1.Location = New System.Drawing.Point(289, 48)
        Me.Label_Unit_1.Name = "Label_Unit_1"
        Me.Label_Unit_1.Size = New System.Drawing.Size(57, 22)
        Me.Label_Unit_1.TabIndex = 86
        Me.Label_Unit_1.Text = "CCM"
        Me.Label_Unit_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Heater_Target
        '
        Me.Label_Heater_Target.BackColor = System.Drawing.Color.Transparent
        Me.Label_Heater_Target.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Heater_Target.ForeColor = System.Drawing.Color.Blue
        Me.Label_Heater_Target.Location = New System.Drawing.Point(95, 170)
        Me.Label_Heater_Target.Name = "Label_Heater_Target"
        Me.Label_Heater_Target.Size = New System.Drawing.Size(65, 22)
        Me.Label_Heater_Target.TabIndex = 670
        Me.Label_Heater_Target.Text = "120"
        Me.Label_Heater_Target.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Navy
        Me.Label17.Location = New System.Drawing.Point(7, 331)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(100, 22)
        Me.Label17.TabIndex = 16
        Me.Label17.Text = "Stack"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Honeydew
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Navy
        Me.Label16.Location = New System.Drawing.Point(7, 354)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(100, 22)
        Me.Label16.TabIndex = 15
        Me.Label16.Text = "Internal"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(233, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(65, 46)
        Me.Label21.TabIndex = 20
        Me.Label21.Text = "Run Avg."
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Blue
        Me.Label15.Location = New System.Drawing.Point(7, 125)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(100, 22)
        Me.Label15.TabIndex = 14
        Me.Label15.Text = "Trap"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label85
        '
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.Black
        Me.Label85.Location = New System.Drawing.Point(292, 23)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(52, 27)
        Me.Label85.TabIndex = 87
        Me.Label85.Text = "Unit"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Honeydew
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Navy
        Me.Label14.Location = New System.Drawing.Point(7, 308)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(100, 22)
        Me.Label14.TabIndex = 13
        Me.Label14.Text = "DGM-B"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Mass_Flow_B_Current
        '
        Me.Label_Mass_Flow_B_Current.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Mass_Flow_B_Current.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Mass_Flow_B_Current.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_Mass_Flow_B_Current.Location = New System.Drawing.Point(94, 71)
        Me.Label_Mass_Flow_B_Current.Name = "Label_Mass_Flow_B_Current"
        Me.Label_Mass_Flow_B_Current.Size = New System.Drawing.Size(65, 22)
        Me.Label_Mass_Flow_B_Current.TabIndex = 23
        Me.Label_Mass_Flow_B_Current.Text = "1200"
        Me.Label_Mass_Flow_B_Current.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Navy
        Me.Label13.Location = New System.Drawing.Point(7, 285)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 22)
        Me.Label13.TabIndex = 12
        Me.Label13.Text = "DGM-A"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Mass_Flow_B_Sample
        '
        Me.Label_Mass_Flow_B_Sample.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Mass_Flow_B_Sample.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Mass_Flow_B_Sample.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_Mass_Flow_B_Sample.Location = New System.Drawing.Point(160, 71)
        Me.Label_Mass_Flow_B_Sample.Name = "Label_Mass_Flow_B_Sample"
        Me.Label_Mass_Flow_B_Sample.Size = New System.Drawing.Size(64, 22)
        Me.Label_Mass_Flow_B_Sample.TabIndex = 24
        Me.Label_Mass_Flow_B_Sample.Text = "-?-"
        Me.Label_Mass_Flow_B_Sample.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Honeydew
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Navy
        Me.Label12.Location = New System.Drawing.Point(7, 262)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(100, 22)
        Me.Label12.TabIndex = 11
        Me.Label12.Text = "Aux"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Mass_Flow_B_Run
        '
        Me.Label_Mass_Flow_B_Run.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Mass_Flow_B_Run.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Mass_Flow_B_Run.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_Mass_Flow_B_Run.Location = New System.Drawing.Point(225, 71)
        Me.Label_Mass_Flow_B_Run.Name = "Label_Mass_Flow_B_Run"
        Me.Label_Mass_Flow_B_Run.Size = New System.Drawing.Size(63, 22)
        Me.Label_Mass_Flow_B_Run.TabIndex = 25
        Me.Label_Mass_Flow_B_Run.Text = "-?-"
        Me.Label_Mass_Flow_B_Run.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Teal
        Me.Label11.Location = New System.Drawing.Point(7, 204)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 22)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "Chiller"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Mass_Flow_A_Current
        '
        Me.Label_Mass_Flow_A_Current.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label_Mass_Flow_A_Current.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Mass_Flow_A_Current.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_Mass_Flow_A_Current.Location = New System.Drawing.Point(94, 48)
        Me.Label_Mass_Flow_A_Current.Name = "Label_Mass_Flow_A_Current"
        Me.Label_Mass_Flow_A_Current.Size = New System.Drawing.Size(65, 22)
        Me.Label_Mass_Flow_A_Current.TabIndex = 68
        Me.Label_Mass_Flow_A_Current.Text = "1200"
        Me.Label_Mass_Flow_A_Current.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Honeydew
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Blue
        Me.Label10.Location = New System.Drawing.Point(7, 148)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 22)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "Probe"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Mass_Flow_A_Sample
        '
        Me.Label_Mass_Flow_A_Sample.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label_Mass_Flow_A_Sample.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Mass_Flow_A_Sample.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_Mass_Flow_A_Sample.Location = New System.Drawing.Point(160, 48)
        Me.Label_Mass_Flow_A_Sample.Name = "Label_Mass_Flow_A_Sample"
        Me.Label_Mass_Flow_A_Sample.Size = New System.Drawing.Size(64, 22)
        Me.Label_Mass_Flow_A_Sample.TabIndex = 69
        Me.Label_Mass_Flow_A_Sample.Text = "-?-"
        Me.Label_Mass_Flow_A_Sample.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Navy
        Me.Label5.Location = New System.Drawing.Point(7, 426)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 22)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Baro."
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Mass_Flow_A_Run
        '
        Me.Label_Mass_Flow_A_Run.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label_Mass_Flow_A_Run.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Mass_Flow_A_Run.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_Mass_Flow_A_Run.Location = New System.Drawing.Point(225, 48)
        Me.Label_Mass_Flow_A_Run.Name = "Label_Mass_Flow_A_Run"
        Me.Label_Mass_Flow_A_Run.Size = New System.Drawing.Size(63, 22)
        Me.Label_Mass_Flow_A_Run.TabIndex = 70
        Me.Label_Mass_Flow_A_Run.Text = "-?-"
        Me.Label_Mass_Flow_A_Run.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Honeydew
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Location = New System.Drawing.Point(7, 403)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 22)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Vac. B"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Unit_2
        '
        Me.Label_Unit_2.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Unit_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unit_2.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_Unit_2.Location = New System.Drawing.Point(289, 71)
        Me.Label_Unit_2.Name = "Label_Unit_2"
        Me.Label_Unit_2.Size = New System.Drawing.Size(57, 22)
        Me.Label_Unit_2.TabIndex = 71
        Me.Label_Unit_2.Text = "CCM"
        Me.Label_Unit_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Navy
        Me.Label3.Location = New System.Drawing.Point(7, 380)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 22)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Vac. A"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Unit_16
        '
        Me.Label_Unit_16.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Unit_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unit_16.ForeColor = System.Drawing.Color.Purple
        Me.Label_Unit_16.Location = New System.Drawing.Point(289, 354)
        Me.Label_Unit_16.Name = "Label_Unit_16"
        Me.Label_Unit_16.Size = New System.Drawing.Size(57, 22)
        Me.Label_Unit_16.TabIndex = 85
        Me.Label_Unit_16.Text = "°F"
        Me.Label_Unit_16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_15
        '
        Me.Label_Unit_15.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label_Unit_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unit_15.ForeColor = System.Drawing.Color.Blue
        Me.Label_Unit_15.Location = New System.Drawing.Point(289, 125)
        Me.Label_Unit_15.Name = "Label_Unit_15"
        Me.Label_Unit_15.Size = New System.Drawing.Size(57, 22)
        Me.Label_Unit_15.TabIndex = 84
        Me.Label_Unit_15.Text = "°F"
        Me.Label_Unit_15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_14
        '
        Me.Label_Unit_14.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Unit_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unit_14.ForeColor = System.Drawing.Color.Purple
        Me.Label_Unit_14.Location = New System.Drawing.Point(289, 308)
        Me.Label_Unit_14.Name = "Label_Unit_14"
        Me.Label_Unit_14.Size = New System.Drawing.Size(57, 22)
        Me.Label_Unit_14.TabIndex = 83
        Me.Label_Unit_14.Text = "°F"
        Me.Label_Unit_14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_13
        '
        Me.Label_Unit_13.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label_Unit_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unit_13.ForeColor = System.Drawing.Color.Purple
        Me.Label_Unit_13.Location = New System.Drawing.Point(289, 285)
        Me.Label_Unit_13.Name = "Label_Unit_13"
        Me.Label_Unit_13.Size = New System.Drawing.Size(57, 22)
        Me.Label_Unit_13.TabIndex = 82
        Me.Label_Unit_13.Text = "°F"
        Me.Label_Unit_13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_12
        '
        Me.Label_Unit_12.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Unit_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unit_12.ForeColor = System.Drawing.Color.Purple
        Me.Label_Unit_12.Location = New System.Drawing.Point(289, 262)
        Me.Label_Unit_12.Name = "Label_Unit_12"
        Me.Label_Unit_12.Size = New System.Drawing.Size(57, 22)
        Me.Label_Unit_12.TabIndex = 81
        Me.Label_Unit_12.Text = "°F"
        Me.Label_Unit_12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_11
        '
        Me.Label_Unit_11.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label_Unit_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unit_11.ForeColor = System.Drawing.Color.Teal
        Me.Label_Unit_11.Location = New System.Drawing.Point(289, 204)
        Me.Label_Unit_11.Name = "Label_Unit_11"
        Me.Label_Unit_11.Size = New System.Drawing.Size(57, 22)
        Me.Label_Unit_11.TabIndex = 80
        Me.Label_Unit_11.Text = "°F"
        Me.Label_Unit_11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_10
        '
        Me.Label_Unit_10.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Unit_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unit_10.ForeColor = System.Drawing.Color.Blue
        Me.Label_Unit_10.Location = New System.Drawing.Point(289, 148)
        Me.Label_Unit_10.Name = "Label_Unit_10"
        Me.Label_Unit_10.Size = New System.Drawing.Size(57, 22)
        Me.Label_Unit_10.TabIndex = 79
        Me.Label_Unit_10.Text = "°F"
        Me.Label_Unit_10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_9
        '
        Me.Label_Unit_9.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label_Unit_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unit_9.ForeColor = System.Drawing.Color.Purple
        Me.Label_Unit_9.Location = New System.Drawing.Point(289, 331)
        Me.Label_Unit_9.Name = "Label_Unit_9"
        Me.Label_Unit_9.Size = New System.Drawing.Size(57, 22)
        Me.Label_Unit_9.TabIndex = 78
        Me.Label_Unit_9.Text = "°F"
        Me.Label_Unit_9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_5
        '
        Me.Label_Unit_5.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label_Unit_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unit_5.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Unit_5.Location = New System.Drawing.Point(289, 426)
        Me.Label_Unit_5.Name = "Label_Unit_5"
        Me.Label_Unit_5.Size = New System.Drawing.Size(57, 22)
        Me.Label_Unit_5.TabIndex = 74
        Me.Label_Unit_5.Text = "Inch"
        Me.Label_Unit_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_4
        '
        Me.Label_Unit_4.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Unit_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unit_4.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Unit_4.Location = New System.Drawing.Point(289, 403)
        Me.Label_Unit_4.Name = "Label_Unit_4"
        Me.Label_Unit_4.Size = New System.Drawing.Size(57, 22)
        Me.Label_Unit_4.TabIndex = 73
        Me.Label_Unit_4.Text = "Inch"
        Me.Label_Unit_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_3
        '
        Me.Label_Unit_3.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label_Unit_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unit_3.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Unit_3.Location = New System.Drawing.Point(289, 380)
        Me.Label_Unit_3.Name = "Label_Unit_3"
        Me.Label_Unit_3.Size = New System.Drawing.Size(57, 22)
        Me.Label_Unit_3.TabIndex = 72
        Me.Label_Unit_3.Text = "Inch"
        Me.Label_Unit_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Internal_2_Run
        '
        Me.Label_Internal_2_Run.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Internal_2_Run.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Internal_2_Run.ForeColor = System.Drawing.Color.Purple
        Me.Label_Internal_2_Run.Location = New System.Drawing.Point(225, 354)
        Me.Label_Internal_2_Run.Name = "Label_Internal_2_Run"
        Me.Label_Internal_2_Run.Size = New System.Drawing.Size(63, 22)
        Me.Label_Internal_2_Run.TabIndex = 67
        Me.Label_Internal_2_Run.Text = "-?-"
        Me.Label_Internal_2_Run.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Internal_2_Sample
        '
        Me.Label_Internal_2_Sample.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Internal_2_Sample.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Internal_2_Sample.ForeColor = System.Drawing.Color.Purple
        Me.Label_Internal_2_Sample.Location = New System.Drawing.Point(160, 354)
        Me.Label_Internal_2_Sample.Name = "Label_Internal_2_Sample"
        Me.Label_Internal_2_Sample.Size = New System.Drawing.Size(64, 22)
        Me.Label_Internal_2_Sample.TabIndex = 66
        Me.Label_Internal_2_Sample.Text = "-?-"
        Me.Label_Internal_2_Sample.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Internal_2_Current
        '
        Me.Label_Internal_2_Current.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Internal_2_Current.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Internal_2_Current.ForeColor = System.Drawing.Color.Purple
        Me.Label_Internal_2_Current.Location = New System.Drawing.Point(94, 354)
        Me.Label_Internal_2_Current.Name = "Label_Internal_2_Current"
        Me.Label_Internal_2_Current.Size = New System.Drawing.Size(65, 22)
        Me.Label_Internal_2_Current.TabIndex = 65
        Me.Label_Internal_2_Current.Text = "120"
        Me.Label_Internal_2_Current.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Internal_1_Run
        '
        Me.Label_Internal_1_Run.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label_Internal_1_Run.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Internal_1_Run.ForeColor = System.Drawing.Color.Blue
        Me.Label_Internal_1_Run.Location = New System.Drawing.Point(225, 125)
        Me.Label_Internal_1_Run.Name = "Label_Internal_1_Run"
        Me.Label_Internal_1_Run.Size = New System.Drawing.Size(63, 22)
        Me.Label_Internal_1_Run.TabIndex = 64
        Me.Label_Internal_1_Run.Text = "-?-"
        Me.Label_Internal_1_Run.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Internal_1_Sample
        '
        Me.Label_Internal_1_Sample.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label_Internal_1_Sample.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Internal_1_Sample.ForeColor = System.Drawing.Color.Blue
        Me.Label_Internal_1_Sample.Location = New System.Drawing.Point(160, 125)
        Me.Label_Internal_1_Sample.Name = "Label_Internal_1_Sample"
        Me.Label_Internal_1_Sample.Size = New System.Drawing.Size(64, 22)
        Me.Label_Internal_1_Sample.TabIndex = 63
        Me.Label_Internal_1_Sample.Text = "-?-"
        Me.Label_Internal_1_Sample.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Internal_1_Current
        '
        Me.Label_Internal_1_Current.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label_Internal_1_Current.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Internal_1_Current.ForeColor = System.Drawing.Color.Blue
        Me.Label_Internal_1_Current.Location = New System.Drawing.Point(94, 125)
        Me.Label_Internal_1_Current.Name = "Label_Internal_1_Current"
        Me.Label_Internal_1_Current.Size = New System.Drawing.Size(65, 22)
        Me.Label_Internal_1_Current.TabIndex = 62
        Me.Label_Internal_1_Current.Text = "120"
        Me.Label_Internal_1_Current.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_DGM_B_Run
        '
        Me.Label_DGM_B_Run.BackColor = System.Drawing.Color.Honeydew
        Me.Label_DGM_B_Run.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_B_Run.ForeColor = System.Drawing.Color.Purple
        Me.Label_DGM_B_Run.Location = New System.Drawing.Point(225, 308)
        Me.Label_DGM_B_Run.Name = "Label_DGM_B_Run"
        Me.Label_DGM_B_Run.Size = New System.Drawing.Size(63, 22)
        Me.Label_DGM_B_Run.TabIndex = 61
        Me.Label_DGM_B_Run.Text = "-?-"
        Me.Label_DGM_B_Run.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_DGM_B_Sample
        '
        Me.Label_DGM_B_Sample.BackColor = System.Drawing.Color.Honeydew
        Me.Label_DGM_B_Sample.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_B_Sample.ForeColor = System.Drawing.Color.Purple
        Me.Label_DGM_B_Sample.Location = New System.Drawing.Point(160, 308)
        Me.Label_DGM_B_Sample.Name = "Label_DGM_B_Sample"
        Me.Label_DGM_B_Sample.Size = New System.Drawing.Size(64, 22)
        Me.Label_DGM_B_Sample.TabIndex = 60
        Me.Label_DGM_B_Sample.Text = "-?-"
        Me.Label_DGM_B_Sample.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_DGM_B_Current
        '
        Me.Label_DGM_B_Current.BackColor = System.Drawing.Color.Honeydew
        Me.Label_DGM_B_Current.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_B_Current.ForeColor = System.Drawing.Color.Purple
        Me.Label_DGM_B_Current.Location = New System.Drawing.Point(94, 308)
        Me.Label_DGM_B_Current.Name = "Label_DGM_B_Current"
        Me.Label_DGM_B_Current.Size = New System.Drawing.Size(65, 22)
        Me.Label_DGM_B_Current.TabIndex = 59
        Me.Label_DGM_B_Current.Text = "120"
        Me.Label_DGM_B_Current.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_DGM_A_Run
        '
        Me.Label_DGM_A_Run.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label_DGM_A_Run.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_A_Run.ForeColor = System.Drawing.Color.Purple
        Me.Label_DGM_A_Run.Location = New System.Drawing.Point(225, 285)
        Me.Label_DGM_A_Run.Name = "Label_DGM_A_Run"
        Me.Label_DGM_A_Run.Size = New System.Drawing.Size(63, 22)
        Me.Label_DGM_A_Run.TabIndex = 58
        Me.Label_DGM_A_Run.Text = "-?-"
        Me.Label_DGM_A_Run.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_DGM_A_Sample
        '
        Me.Label_DGM_A_Sample.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label_DGM_A_Sample.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_A_Sample.ForeColor = System.Drawing.Color.Purple
        Me.Label_DGM_A_Sample.Location = New System.Drawing.Point(160, 285)
        Me.Label_DGM_A_Sample.Name = "Label_DGM_A_Sample"
        Me.Label_DGM_A_Sample.Size = New System.Drawing.Size(64, 22)
        Me.Label_DGM_A_Sample.TabIndex = 57
        Me.Label_DGM_A_Sample.Text = "-?-"
        Me.Label_DGM_A_Sample.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_DGM_A_Current
        '
        Me.Label_DGM_A_Current.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label_DGM_A_Current.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_A_Current.ForeColor = System.Drawing.Color.Purple
        Me.Label_DGM_A_Current.Location = New System.Drawing.Point(94, 285)
        Me.Label_DGM_A_Current.Name = "Label_DGM_A_Current"
        Me.Label_DGM_A_Current.Size = New System.Drawing.Size(65, 22)
        Me.Label_DGM_A_Current.TabIndex = 56
        Me.Label_DGM_A_Current.Text = "120"
        Me.Label_DGM_A_Current.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Aux_Run
        '
        Me.Label_Aux_Run.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Aux_Run.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Aux_Run.ForeColor = System.Drawing.Color.Purple
        Me.Label_Aux_Run.Location = New System.Drawing.Point(225, 262)
        Me.Label_Aux_Run.Name = "Label_Aux_Run"
        Me.Label_Aux_Run.Size = New System.Drawing.Size(63, 22)
        Me.Label_Aux_Run.TabIndex = 55
        Me.Label_Aux_Run.Text = "-?-"
        Me.Label_Aux_Run.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Aux_Sample
        '
        Me.Label_Aux_Sample.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Aux_Sample.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Aux_Sample.ForeColor = System.Drawing.Color.Purple
        Me.Label_Aux_Sample.Location = New System.Drawing.Point(160, 262)
        Me.Label_Aux_Sample.Name = "Label_Aux_Sample"
        Me.Label_Aux_Sample.Size = New System.Drawing.Size(64, 22)
        Me.Label_Aux_Sample.TabIndex = 54
        Me.Label_Aux_Sample.Text = "-?-"
        Me.Label_Aux_Sample.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Aux_Current
        '
        Me.Label_Aux_Current.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Aux_Current.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Aux_Current.ForeColor = System.Drawing.Color.Purple
        Me.Label_Aux_Current.Location = New System.Drawing.Point(94, 262)
        Me.Label_Aux_Current.Name = "Label_Aux_Current"
        Me.Label_Aux_Current.Size = New System.Drawing.Size(65, 22)
        Me.Label_Aux_Current.TabIndex = 53
        Me.Label_Aux_Current.Text = "120"
        Me.Label_Aux_Current.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Chiller_Run
        '
        Me.Label_Chiller_Run.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label_Chiller_Run.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Chiller_Run.ForeColor = System.Drawing.Color.Teal
        Me.Label_Chiller_Run.Location = New System.Drawing.Point(225, 204)
        Me.Label_Chiller_Run.Name = "Label_Chiller_Run"
        Me.Label_Chiller_Run.Size = New System.Drawing.Size(63, 22)
        Me.Label_Chiller_Run.TabIndex = 52
        Me.Label_Chiller_Run.Text = "-?-"
        Me.Label_Chiller_Run.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Chiller_Sample
        '
        Me.Label_Chiller_Sample.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label_Chiller_Sample.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Chiller_Sample.ForeColor = System.Drawing.Color.Teal
        Me.Label_Chiller_Sample.Location = New System.Drawing.Point(160, 204)
        Me.Label_Chiller_Sample.Name = "Label_Chiller_Sample"
        Me.Label_Chiller_Sample.Size = New System.Drawing.Size(64, 22)
        Me.Label_Chiller_Sample.TabIndex = 51
        Me.Label_Chiller_Sample.Text = "-?-"
        Me.Label_Chiller_Sample.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Chiller_Current
        '
        Me.Label_Chiller_Current.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label_Chiller_Current.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Chiller_Current.ForeColor = System.Drawing.Color.Teal
        Me.Label_Chiller_Current.Location = New System.Drawing.Point(94, 204)
        Me.Label_Chiller_Current.Name = "Label_Chiller_Current"
        Me.Label_Chiller_Current.Size = New System.Drawing.Size(65, 22)
        Me.Label_Chiller_Current.TabIndex = 50
        Me.Label_Chiller_Current.Text = "120"
        Me.Label_Chiller_Current.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Probe_Run
        '
        Me.Label_Probe_Run.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Probe_Run.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Probe_Run.ForeColor = System.Drawing.Color.Blue
        Me.Label_Probe_Run.Location = New System.Drawing.Point(225, 148)
        Me.Label_Probe_Run.Name = "Label_Probe_Run"
        Me.Label_Probe_Run.Size = New System.Drawing.Size(63, 22)
        Me.Label_Probe_Run.TabIndex = 49
        Me.Label_Probe_Run.Text = "-?-"
        Me.Label_Probe_Run.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Probe_Sample
        '
        Me.Label_Probe_Sample.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Probe_Sample.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Probe_Sample.ForeColor = System.Drawing.Color.Blue
        Me.Label_Probe_Sample.Location = New System.Drawing.Point(160, 148)
        Me.Label_Probe_Sample.Name = "Label_Probe_Sample"
        Me.Label_Probe_Sample.Size = New System.Drawing.Size(64, 22)
        Me.Label_Probe_Sample.TabIndex = 48
        Me.Label_Probe_Sample.Text = "-?-"
        Me.Label_Probe_Sample.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Probe_Current
        '
        Me.Label_Probe_Current.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Probe_Current.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Probe_Current.ForeColor = System.Drawing.Color.Blue
        Me.Label_Probe_Current.Location = New System.Drawing.Point(94, 148)
        Me.Label_Probe_Current.Name = "Label_Probe_Current"
        Me.Label_Probe_Current.Size = New System.Drawing.Size(65, 22)
        Me.Label_Probe_Current.TabIndex = 47
        Me.Label_Probe_Current.Text = "120"
        Me.Label_Probe_Current.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Stack_Run
        '
        Me.Label_Stack_Run.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label_Stack_Run.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Stack_Run.ForeColor = System.Drawing.Color.Purple
        Me.Label_Stack_Run.Location = New System.Drawing.Point(225, 331)
        Me.Label_Stack_Run.Name = "Label_Stack_Run"
        Me.Label_Stack_Run.Size = New System.Drawing.Size(63, 22)
        Me.Label_Stack_Run.TabIndex = 46
        Me.Label_Stack_Run.Text = "-?-"
        Me.Label_Stack_Run.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Stack_Sample
        '
        Me.Label_Stack_Sample.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label_Stack_Sample.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Stack_Sample.ForeColor = System.Drawing.Color.Purple
        Me.Label_Stack_Sample.Location = New System.Drawing.Point(160, 331)
        Me.Label_Stack_Sample.Name = "Label_Stack_Sample"
        Me.Label_Stack_Sample.Size = New System.Drawing.Size(64, 22)
        Me.Label_Stack_Sample.TabIndex = 45
        Me.Label_Stack_Sample.Text = "-?-"
        Me.Label_Stack_Sample.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Stack_Current
        '
        Me.Label_Stack_Current.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label_Stack_Current.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Stack_Current.ForeColor = System.Drawing.Color.Purple
        Me.Label_Stack_Current.Location = New System.Drawing.Point(94, 331)
        Me.Label_Stack_Current.Name = "Label_Stack_Current"
        Me.Label_Stack_Current.Size = New System.Drawing.Size(65, 22)
        Me.Label_Stack_Current.TabIndex = 44
        Me.Label_Stack_Current.Text = "120"
        Me.Label_Stack_Current.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Baro_Run
        '
        Me.Label_Baro_Run.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label_Baro_Run.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Baro_Run.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Baro_Run.Location = New System.Drawing.Point(225, 426)
        Me.Label_Baro_Run.Name = "Label_Baro_Run"
        Me.Label_Baro_Run.Size = New System.Drawing.Size(63, 22)
        Me.Label_Baro_Run.TabIndex = 34
        Me.Label_Baro_Run.Text = "-?-"
        Me.Label_Baro_Run.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Baro_Sample
        '
        Me.Label_Baro_Sample.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label_Baro_Sample.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Baro_Sample.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Baro_Sample.Location = New System.Drawing.Point(160, 426)
        Me.Label_Baro_Sample.Name = "Label_Baro_Sample"
        Me.Label_Baro_Sample.Size = New System.Drawing.Size(64, 22)
        Me.Label_Baro_Sample.TabIndex = 33
        Me.Label_Baro_Sample.Text = "-?-"
        Me.Label_Baro_Sample.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Baro_Current
        '
        Me.Label_Baro_Current.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label_Baro_Current.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Baro_Current.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Baro_Current.Location = New System.Drawing.Point(94, 426)
        Me.Label_Baro_Current.Name = "Label_Baro_Current"
        Me.Label_Baro_Current.Size = New System.Drawing.Size(65, 22)
        Me.Label_Baro_Current.TabIndex = 32
        Me.Label_Baro_Current.Text = "29.92"
        Me.Label_Baro_Current.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Vac_B_Run
        '
        Me.Label_Vac_B_Run.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Vac_B_Run.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vac_B_Run.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Vac_B_Run.Location = New System.Drawing.Point(225, 403)
        Me.Label_Vac_B_Run.Name = "Label_Vac_B_Run"
        Me.Label_Vac_B_Run.Size = New System.Drawing.Size(63, 22)
        Me.Label_Vac_B_Run.TabIndex = 31
        Me.Label_Vac_B_Run.Text = "-?-"
        Me.Label_Vac_B_Run.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Vac_B_Sample
        '
        Me.Label_Vac_B_Sample.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Vac_B_Sample.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vac_B_Sample.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Vac_B_Sample.Location = New System.Drawing.Point(160, 403)
        Me.Label_Vac_B_Sample.Name = "Label_Vac_B_Sample"
        Me.Label_Vac_B_Sample.Size = New System.Drawing.Size(64, 22)
        Me.Label_Vac_B_Sample.TabIndex = 30
        Me.Label_Vac_B_Sample.Text = "-?-"
        Me.Label_Vac_B_Sample.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Vac_B_Current
        '
        Me.Label_Vac_B_Current.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Vac_B_Current.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vac_B_Current.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Vac_B_Current.Location = New System.Drawing.Point(94, 403)
        Me.Label_Vac_B_Current.Name = "Label_Vac_B_Current"
        Me.Label_Vac_B_Current.Size = New System.Drawing.Size(65, 22)
        Me.Label_Vac_B_Current.TabIndex = 29
        Me.Label_Vac_B_Current.Text = "1200"
        Me.Label_Vac_B_Current.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Vac_A_Run
        '
        Me.Label_Vac_A_Run.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label_Vac_A_Run.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vac_A_Run.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Vac_A_Run.Location = New System.Drawing.Point(225, 380)
        Me.Label_Vac_A_Run.Name = "Label_Vac_A_Run"
        Me.Label_Vac_A_Run.Size = New System.Drawing.Size(63, 22)
        Me.Label_Vac_A_Run.TabIndex = 28
        Me.Label_Vac_A_Run.Text = "-?-"
        Me.Label_Vac_A_Run.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Vac_A_Sample
        '
        Me.Label_Vac_A_Sample.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label_Vac_A_Sample.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vac_A_Sample.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Vac_A_Sample.Location = New System.Drawing.Point(160, 380)
        Me.Label_Vac_A_Sample.Name = "Label_Vac_A_Sample"
        Me.Label_Vac_A_Sample.Size = New System.Drawing.Size(64, 22)
        Me.Label_Vac_A_Sample.TabIndex = 27
        Me.Label_Vac_A_Sample.Text = "-?-"
        Me.Label_Vac_A_Sample.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Vac_A_Current
        '
        Me.Label_Vac_A_Current.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label_Vac_A_Current.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vac_A_Current.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Vac_A_Current.Location = New System.Drawing.Point(94, 380)
        Me.Label_Vac_A_Current.Name = "Label_Vac_A_Current"
        Me.Label_Vac_A_Current.Size = New System.Drawing.Size(65, 22)
        Me.Label_Vac_A_Current.TabIndex = 26
        Me.Label_Vac_A_Current.Text = "1200"
        Me.Label_Vac_A_Current.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.BackgroundImage = Global.XC6000.My.Resources.Resources.backgr01
        Me.Panel2.Controls.Add(Me.Label_Time_Started_)
        Me.Panel2.Controls.Add(Me.Label_Average_Period)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label_Actual_Samp)
        Me.Panel2.Controls.Add(Me.Label_Actual)
        Me.Panel2.Controls.Add(Me.Label_Unit_18)
        Me.Panel2.Controls.Add(Me.Label_Time_Started)
        Me.Panel2.Controls.Add(Me.Label_Elapse)
        Me.Panel2.Controls.Add(Me.Label_Unit_17)
        Me.Panel2.Controls.Add(Me.Label28)
        Me.Panel2.Controls.Add(Me.Label27)
        Me.Panel2.Controls.Add(Me.Label47)
        Me.Panel2.Controls.Add(Me.Label_Data_Pts_Col)
        Me.Panel2.Controls.Add(Me.Label31)
        Me.Panel2.Controls.Add(Me.Label42)
        Me.Panel2.Controls.Add(Me.Label22)
        Me.Panel2.Controls.Add(Me.Label_Vac_MAX_A)
        Me.Panel2.Controls.Add(Me.Label_Vac_MAX_B)
        Me.Panel2.Controls.Add(Me.Label38)
        Me.Panel2.Controls.Add(Me.Label46)
        Me.Panel2.Controls.Add(Me.Label_DGM_Count_B)
        Me.Panel2.Controls.Add(Me.Label_DGM_Count_A)
        Me.Panel2.Controls.Add(Me.Label45)
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Location = New System.Drawing.Point(543, 12)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(308, 305)
        Me.Panel2.TabIndex = 97
        '
        'Label_Time_Started_
        '
        Me.Label_Time_Started_.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label_Time_Started_.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Time_Started_.ForeColor = System.Drawing.Color.Purple
        Me.Label_Time_Started_.Location = New System.Drawing.Point(129, 71)
        Me.Label_Time_Started_.Name = "Label_Time_Started_"
        Me.Label_Time_Started_.Size = New System.Drawing.Size(172, 22)
        Me.Label_Time_Started_.TabIndex = 680
        Me.Label_Time_Started_.Text = "120"
        Me.Label_Time_Started_.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Navy
        Me.Label9.Location = New System.Drawing.Point(191, 274)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 22)
        Me.Label9.TabIndex = 679
        Me.Label9.Text = "(sec.)"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType(((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) _
                                                Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(114, 14)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(74, 20)
        Me.Label8.TabIndex = 492
        Me.Label8.Text = "Stats."
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Actual_Samp
        '
        Me.Label_Actual_Samp.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label_Actual_Samp.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Samp.ForeColor = System.Drawing.Color.Purple
        Me.Label_Actual_Samp.Location = New System.Drawing.Point(129, 117)
        Me.Label_Actual_Samp.Name = "Label_Actual_Samp"
        Me.Label_Actual_Samp.Size = New System.Drawing.Size(172, 22)
        Me.Label_Actual_Samp.TabIndex = 104
        Me.Label_Actual_Samp.Text = "120"
        Me.Label_Actual_Samp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Actual
        '
        Me.Label_Actual.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label_Actual.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual.ForeColor = System.Drawing.Color.Indigo
        Me.Label_Actual.Location = New System.Drawing.Point(7, 117)
        Me.Label_Actual.Name = "Label_Actual"
        Me.Label_Actual.Size = New System.Drawing.Size(121, 22)
        Me.Label_Actual.TabIndex = 103
        Me.Label_Actual.Text = "Actual Sampling"
        Me.Label_Actual.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Unit_18
        '
        Me.Label_Unit_18.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Unit_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unit_18.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_18.Location = New System.Drawing.Point(240, 218)
        Me.Label_Unit_18.Name = "Label_Unit_18"
        Me.Label_Unit_18.Size = New System.Drawing.Size(61, 22)
        Me.Label_Unit_18.TabIndex = 93
        Me.Label_Unit_18.Text = "L"
        Me.Label_Unit_18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Time_Started
        '
        Me.Label_Time_Started.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label_Time_Started.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Time_Started.ForeColor = System.Drawing.Color.Purple
        Me.Label_Time_Started.Location = New System.Drawing.Point(129, 48)
        Me.Label_Time_Started.Name = "Label_Time_Started"
        Me.Label_Time_Started.Size = New System.Drawing.Size(172, 22)
        Me.Label_Time_Started.TabIndex = 100
        Me.Label_Time_Started.Text = "120"
        Me.Label_Time_Started.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Elapse
        '
        Me.Label_Elapse.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Elapse.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Elapse.ForeColor = System.Drawing.Color.Purple
        Me.Label_Elapse.Location = New System.Drawing.Point(129, 94)
        Me.Label_Elapse.Name = "Label_Elapse"
        Me.Label_Elapse.Size = New System.Drawing.Size(172, 22)
        Me.Label_Elapse.TabIndex = 99
        Me.Label_Elapse.Text = "120"
        Me.Label_Elapse.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Unit_17
        '
        Me.Label_Unit_17.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label_Unit_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unit_17.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_17.Location = New System.Drawing.Point(240, 195)
        Me.Label_Unit_17.Name = "Label_Unit_17"
        Me.Label_Unit_17.Size = New System.Drawing.Size(61, 22)
        Me.Label_Unit_17.TabIndex = 92
        Me.Label_Unit_17.Text = "L"
        Me.Label_Unit_17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Indigo
        Me.Label28.Location = New System.Drawing.Point(7, 48)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(121, 22)
        Me.Label28.TabIndex = 98
        Me.Label28.Text = "Time Started"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Honeydew
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Indigo
        Me.Label27.Location = New System.Drawing.Point(7, 94)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(121, 22)
        Me.Label27.TabIndex = 97
        Me.Label27.Text = "Elapsed"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Honeydew
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Navy
        Me.Label22.Location = New System.Drawing.Point(7, 218)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(121, 22)
        Me.Label22.TabIndex = 90
        Me.Label22.Text = "DGM-Vol-B"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_DGM_Count_B
        '
        Me.Label_DGM_Count_B.BackColor = System.Drawing.Color.Honeydew
        Me.Label_DGM_Count_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_Count_B.ForeColor = System.Drawing.Color.Black
        Me.Label_DGM_Count_B.Location = New System.Drawing.Point(129, 218)
        Me.Label_DGM_Count_B.Name = "Label_DGM_Count_B"
        Me.Label_DGM_Count_B.Size = New System.Drawing.Size(110, 22)
        Me.Label_DGM_Count_B.TabIndex = 91
        Me.Label_DGM_Count_B.Text = "10.123456"
        Me.Label_DGM_Count_B.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_DGM_Count_A
        '
        Me.Label_DGM_Count_A.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label_DGM_Count_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_Count_A.ForeColor = System.Drawing.Color.Black
        Me.Label_DGM_Count_A.Location = New System.Drawing.Point(129, 195)
        Me.Label_DGM_Count_A.Name = "Label_DGM_Count_A"
        Me.Label_DGM_Count_A.Size = New System.Drawing.Size(110, 22)
        Me.Label_DGM_Count_A.TabIndex = 89
        Me.Label_DGM_Count_A.Text = "10.123456"
        Me.Label_DGM_Count_A.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Navy
        Me.Label18.Location = New System.Drawing.Point(7, 195)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(121, 22)
        Me.Label18.TabIndex = 88
        Me.Label18.Text = "DGM-Vol-A"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_RTC
        '
        Me.Label_RTC.BackColor = System.Drawing.Color.Transparent
        Me.Label_RTC.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_RTC.ForeColor = System.Drawing.Color.Navy
        Me.Label_RTC.Location = New System.Drawing.Point(19, 476)
        Me.Label_RTC.Name = "Label_RTC"
        Me.Label_RTC.Size = New System.Drawing.Size(344, 22)
        Me.Label_RTC.TabIndex = 443
        Me.Label_RTC.Text = "Label_RTC"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 330
        '
        'Button_End_Run
        '
        Me.Button_End_Run.BackColor = System.Drawing.SystemColors.Control
        Me.Button_End_Run.Enabled = False
        Me.Button_End_Run.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_End_Run.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button_End_Run.Location = New System.Drawing.Point(178, 110)
        Me.Button_End_Run.Name = "Button_End_Run"
        Me.Button_End_Run.Size = New System.Drawing.Size(119, 28)
        Me.Button_End_Run.TabIndex = 493
        Me.Button_End_Run.Text = "End Test"
        Me.Button_End_Run.UseVisualStyleBackColor = False
        '
        'Button_Run
        '
        Me.Button_Run.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Run.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Run.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button_Run.Location = New System.Drawing.Point(11, 110)
        Me.Button_Run.Name = "Button_Run"
        Me.Button_Run.Size = New System.Drawing.Size(120, 28)
        Me.Button_Run.TabIndex = 492
        Me.Button_Run.Text = "Post-Leak Test"
        Me.Button_Run.UseVisualStyleBackColor = False
        '
        'Label_Stat
        '
        Me.Label_Stat.BackColor = System.Drawing.Color.Maroon
        Me.Label_Stat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Stat.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Stat.ForeColor = System.Drawing.Color.PapayaWhip
        Me.Label_Stat.Location = New System.Drawing.Point(6, 23)
        Me.Label_Stat.Name = "Label_Stat"
        Me.Label_Stat.Size = New System.Drawing.Size(296, 21)
        Me.Label_Stat.TabIndex = 494
        Me.Label_Stat.Text = "Loading..."
        Me.Label_Stat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox_Busy
        '
        Me.TextBox_Busy.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_Busy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_Busy.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Busy.ForeColor = System.Drawing.Color.Red
        Me.TextBox_Busy.Location = New System.Drawing.Point(6, 6)
        Me.TextBox_Busy.Multiline = True
        Me.TextBox_Busy.Name = "TextBox_Busy"
        Me.TextBox_Busy.Size = New System.Drawing.Size(296, 36)
        Me.TextBox_Busy.TabIndex = 644
        Me.TextBox_Busy.Text = "Please wait while the system downloads data.  "
        Me.TextBox_Busy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_Busy.Visible = False
        '
        'Label_Status
        '
        Me.Label_Status.BackColor = System.Drawing.Color.PapayaWhip
        Me.Label_Status.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Status.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Status.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_Status.Location = New System.Drawing.Point(6, 43)
        Me.Label_Status.Name = "Label_Status"
        Me.Label_Status.Size = New System.Drawing.Size(296, 63)
        Me.Label_Status.TabIndex = 643
        Me.Label_Status.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Time_Rem
        '
        Me.Label_Time_Rem.BackColor = System.Drawing.Color.PapayaWhip
        Me.Label_Time_Rem.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Time_Rem.ForeColor = System.Drawing.Color.Maroon
        Me.Label_Time_Rem.Location = New System.Drawing.Point(12, 73)
        Me.Label_Time_Rem.Name = "Label_Time_Rem"
        Me.Label_Time_Rem.Size = New System.Drawing.Size(285, 18)
        Me.Label_Time_Rem.TabIndex = 646
        Me.Label_Time_Rem.Text = "Waiting for External Signal to continue"
        Me.Label_Time_Rem.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label_Time_Remain
        '
        Me.Label_Time_Remain.BackColor = System.Drawing.Color.PapayaWhip
        Me.Label_Time_Remain.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Time_Remain.ForeColor = System.Drawing.Color.Maroon
        Me.Label_Time_Remain.Location = New System.Drawing.Point(10, 52)
        Me.Label_Time_Remain.Name = "Label_Time_Remain"
        Me.Label_Time_Remain.Size = New System.Drawing.Size(284, 15)
        Me.Label_Time_Remain.TabIndex = 645
        Me.Label_Time_Remain.Text = "2"
        Me.Label_Time_Remain.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label_Alarm_Delay
        '
        Me.Label_Alarm_Delay.BackColor = System.Drawing.Color.Transparent
        Me.Label_Alarm_Delay.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Alarm_Delay.Location = New System.Drawing.Point(548, 492)
        Me.Label_Alarm_Delay.Name = "Label_Alarm_Delay"
        Me.Label_Alarm_Delay.Size = New System.Drawing.Size(135, 22)
        Me.Label_Alarm_Delay.TabIndex = 660
        Me.Label_Alarm_Delay.Text = "Alarm Delay: 99"
        Me.Label_Alarm_Delay.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Stat_Bottom
        '
        Me.Label_Stat_Bottom.BackColor = System.Drawing.Color.PaleGreen
        Me.Label_Stat_Bottom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Stat_Bottom.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Stat_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_Stat_Bottom.Location = New System.Drawing.Point(6, 106)
        Me.Label_Stat_Bottom.Name = "Label_Stat_Bottom"
        Me.Label_Stat_Bottom.Size = New System.Drawing.Size(296, 37)
        Me.Label_Stat_Bottom.TabIndex = 663
        Me.Label_Stat_Bottom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Version
        '
        Me.Label_Version.BackColor = System.Drawing.Color.Transparent
        Me.Label_Version.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Version.ForeColor = System.Drawing.Color.Black
        Me.Label_Version.Location = New System.Drawing.Point(396, 50)
        Me.Label_Version.Name = "Label_Version"
        Me.Label_Version.Size = New System.Drawing.Size(136, 15)
        Me.Label_Version.TabIndex = 666
        Me.Label_Version.Text = "Ver: 71212-999"
        Me.Label_Version.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(366, 30)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(172, 16)
        Me.Label30.TabIndex = 665
        Me.Label30.Text = "Northwind Devices Ltd."
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(365, 6)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(173, 24)
        Me.Label40.TabIndex = 664
        Me.Label40.Text = "XC-30B"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Profile
        '
        Me.Label_Profile.BackColor = System.Drawing.Color.Transparent
        Me.Label_Profile.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Profile.ForeColor = System.Drawing.Color.Maroon
        Me.Label_Profile.Location = New System.Drawing.Point(-4, 527)
        Me.Label_Profile.Name = "Label_Profile"
        Me.Label_Profile.Size = New System.Drawing.Size(139, 22)
        Me.Label_Profile.TabIndex = 448
        Me.Label_Profile.Text = "Profile Name:"
        Me.Label_Profile.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_ProfileName
        '
        Me.Label_ProfileName.BackColor = System.Drawing.Color.Transparent
        Me.Label_ProfileName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ProfileName.ForeColor = System.Drawing.Color.Maroon
        Me.Label_ProfileName.Location = New System.Drawing.Point(133, 527)
        Me.Label_ProfileName.Name = "Label_ProfileName"
        Me.Label_ProfileName.Size = New System.Drawing.Size(598, 22)
        Me.Label_ProfileName.TabIndex = 450
        Me.Label_ProfileName.Text = "."
        Me.Label_ProfileName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(Me.Button_Why_Paused)
        Me.Panel3.Controls.Add(Me.TextBox_Busy)
        Me.Panel3.Controls.Add(Me.Label_Stat)
        Me.Panel3.Controls.Add(Me.Label_Time_Remain)
        Me.Panel3.Controls.Add(Me.Label_Time_Rem)
        Me.Panel3.Controls.Add(Me.Button_Run)
        Me.Panel3.Controls.Add(Me.Button_End_Run)
        Me.Panel3.Controls.Add(Me.Label_Status)
        Me.Panel3.Controls.Add(Me.Label_Stat_Bottom)
        Me.Panel3.Location = New System.Drawing.Point(543, 323)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(308, 147)
        Me.Panel3.TabIndex = 668
        '
        'Button_Why_Paused
        '
        Me.Button_Why_Paused.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Why_Paused.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Why_Paused.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button_Why_Paused.Location = New System.Drawing.Point(134, 110)
        Me.Button_Why_Paused.Name = "Button_Why_Paused"
        Me.Button_Why_Paused.Size = New System.Drawing.Size(17, 28)
        Me.Button_Why_Paused.TabIndex = 682
        Me.Button_Why_Paused.Text = "?"
        Me.Button_Why_Paused.UseVisualStyleBackColor = False
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label23.Location = New System.Drawing.Point(401, 74)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(104, 20)
        Me.Label23.TabIndex = 669
        Me.Label23.Text = "Adjust Flow"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button_Flow
        '
        Me.Button_Flow.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Flow.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Button_Flow.Location = New System.Drawing.Point(376, 101)
        Me.Button_Flow.Name = "Button_Flow"
        Me.Button_Flow.Size = New System.Drawing.Size(106, 26)
        Me.Button_Flow.TabIndex = 670
        Me.Button_Flow.Text = "<<- Accept"
        Me.Button_Flow.UseVisualStyleBackColor = True
        '
        'Button_Apply_Temp
        '
        Me.Button_Apply_Temp.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Apply_Temp.ForeColor = System.Drawing.Color.Blue
        Me.Button_Apply_Temp.Location = New System.Drawing.Point(376, 179)
        Me.Button_Apply_Temp.Name = "Button_Apply_Temp"
        Me.Button_Apply_Temp.Size = New System.Drawing.Size(106, 26)
        Me.Button_Apply_Temp.TabIndex = 672
        Me.Button_Apply_Temp.Text = "<<- Accept"
        Me.Button_Apply_Temp.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Black
        Me.Panel4.Location = New System.Drawing.Point(377, 84)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(150, 1)
        Me.Panel4.TabIndex = 674
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Blue
        Me.Label26.Location = New System.Drawing.Point(368, 151)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(169, 20)
        Me.Label26.TabIndex = 675
        Me.Label26.Text = "Adjust Temperature"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Maroon
        Me.Label50.Location = New System.Drawing.Point(-5, 501)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(151, 22)
        Me.Label50.TabIndex = 678
        Me.Label50.Text = "Memory Slot #:"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Slot
        '
        Me.Label_Slot.BackColor = System.Drawing.Color.Transparent
        Me.Label_Slot.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Slot.ForeColor = System.Drawing.Color.Maroon
        Me.Label_Slot.Location = New System.Drawing.Point(146, 501)
        Me.Label_Slot.Name = "Label_Slot"
        Me.Label_Slot.Size = New System.Drawing.Size(41, 22)
        Me.Label_Slot.TabIndex = 677
        Me.Label_Slot.Text = ".99"
        Me.Label_Slot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Auto_Pause
        '
        Me.Label_Auto_Pause.AutoEllipsis = True
        Me.Label_Auto_Pause.BackColor = System.Drawing.Color.Transparent
        Me.Label_Auto_Pause.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Auto_Pause.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label_Auto_Pause.Location = New System.Drawing.Point(550, 470)
        Me.Label_Auto_Pause.Name = "Label_Auto_Pause"
        Me.Label_Auto_Pause.Size = New System.Drawing.Size(214, 22)
        Me.Label_Auto_Pause.TabIndex = 679
        Me.Label_Auto_Pause.Text = "Auto Pause: 9999"
        Me.Label_Auto_Pause.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Auto_Pause.Visible = False
        '
        'TextBox_Adj_Flow
        '
        Me.TextBox_Adj_Flow.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Adj_Flow.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox_Adj_Flow.Location = New System.Drawing.Point(484, 101)
        Me.TextBox_Adj_Flow.Name = "TextBox_Adj_Flow"
        Me.TextBox_Adj_Flow.Size = New System.Drawing.Size(48, 26)
        Me.TextBox_Adj_Flow.TabIndex = 680
        Me.TextBox_Adj_Flow.Text = "2000"
        '
        'TextBox_Temper_Absol
        '
        Me.TextBox_Temper_Absol.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Temper_Absol.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Temper_Absol.Location = New System.Drawing.Point(484, 179)
        Me.TextBox_Temper_Absol.Name = "TextBox_Temper_Absol"
        Me.TextBox_Temper_Absol.Size = New System.Drawing.Size(48, 26)
        Me.TextBox_Temper_Absol.TabIndex = 681
        Me.TextBox_Temper_Absol.Text = "120"
        '
        'Monitor_B
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Global.XC6000.My.Resources.Resources._6_a
        Me.ClientSize = New System.Drawing.Size(862, 552)
        Me.Controls.Add(Me.TextBox_Temper_Absol)
        Me.Controls.Add(Me.TextBox_Adj_Flow)
        Me.Controls.Add(Me.Label_Auto_Pause)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label_Slot)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label_Profile)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Button_Apply_Temp)
        Me.Controls.Add(Me.Label_ProfileName)
        Me.Controls.Add(Me.Button_Flow)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label_Version)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label_Alarm_Delay)
        Me.Controls.Add(Me.Label_RTC)
        Me.Controls.Add(Me.Button_end)
        Me.Controls.Add(Me.Label26)
        Me.Name = "Monitor_B"
        Me.Text = "XC-30B: Monitor"
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
