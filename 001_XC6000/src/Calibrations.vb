Imports System.Math
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices

Partial Public Class Calibrations
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Label21 = New System.Windows.Forms.Label
        Me.TextBox_TC8 = New System.Windows.Forms.TextBox
        Me.TextBox_TC7 = New System.Windows.Forms.TextBox
        Me.TextBox_TC6 = New System.Windows.Forms.TextBox
        Me.TextBox_TC5 = New System.Windows.Forms.TextBox
        Me.TextBox_TC4 = New System.Windows.Forms.TextBox
        Me.TextBox_TC3 = New System.Windows.Forms.TextBox
        Me.TextBox_TC2 = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.TextBox_TC1 = New System.Windows.Forms.TextBox
        Me.Button78 = New System.Windows.Forms.Button
        Me.Button79 = New System.Windows.Forms.Button
        Me.Button80 = New System.Windows.Forms.Button
        Me.Button81 = New System.Windows.Forms.Button
        Me.Button82 = New System.Windows.Forms.Button
        Me.Button83 = New System.Windows.Forms.Button
        Me.Button84 = New System.Windows.Forms.Button
        Me.Button85 = New System.Windows.Forms.Button
        Me.Button86 = New System.Windows.Forms.Button
        Me.Button87 = New System.Windows.Forms.Button
        Me.Button88 = New System.Windows.Forms.Button
        Me.Button67 = New System.Windows.Forms.Button
        Me.Button68 = New System.Windows.Forms.Button
        Me.Button69 = New System.Windows.Forms.Button
        Me.Button70 = New System.Windows.Forms.Button
        Me.Button71 = New System.Windows.Forms.Button
        Me.Button72 = New System.Windows.Forms.Button
        Me.Button73 = New System.Windows.Forms.Button
        Me.Button74 = New System.Windows.Forms.Button
        Me.Button75 = New System.Windows.Forms.Button
        Me.Button76 = New System.Windows.Forms.Button
        Me.Button77 = New System.Windows.Forms.Button
        Me.Button56 = New System.Windows.Forms.Button
        Me.Button57 = New System.Windows.Forms.Button
        Me.Button58 = New System.Windows.Forms.Button
        Me.Button59 = New System.Windows.Forms.Button
        Me.Button60 = New System.Windows.Forms.Button
        Me.Button61 = New System.Windows.Forms.Button
        Me.Button62 = New System.Windows.Forms.Button
        Me.Button63 = New System.Windows.Forms.Button
        Me.Button64 = New System.Windows.Forms.Button
        Me.Button65 = New System.Windows.Forms.Button
        Me.Button66 = New System.Windows.Forms.Button
        Me.Button45 = New System.Windows.Forms.Button
        Me.Button46 = New System.Windows.Forms.Button
        Me.Button47 = New System.Windows.Forms.Button
        Me.Button48 = New System.Windows.Forms.Button
        Me.Button49 = New System.Windows.Forms.Button
        Me.Button50 = New System.Windows.Forms.Button
        Me.Button51 = New System.Windows.Forms.Button
        Me.Button52 = New System.Windows.Forms.Button
        Me.Button53 = New System.Windows.Forms.Button
        Me.Button54 = New System.Windows.Forms.Button
        Me.Button55 = New System.Windows.Forms.Button
        Me.Button34 = New System.Windows.Forms.Button
        Me.Button35 = New System.Windows.Forms.Button
        Me.Button36 = New System.Windows.Forms.Button
        Me.Button37 = New System.Windows.Forms.Button
        Me.Button38 = New System.Windows.Forms.Button
        Me.Button39 = New System.Windows.Forms.Button
        Me.Button40 = New System.Windows.Forms.Button
        Me.Button41 = New System.Windows.Forms.Button
        Me.Button42 = New System.Windows.Forms.Button
        Me.Button43 = New System.Windows.Forms.Button
        Me.Button44 = New System.Windows.Forms.Button
        Me.Button23 = New System.Windows.Forms.Button
        Me.Button24 = New System.Windows.Forms.Button
        Me.Button25 = New System.Windows.Forms.Button
        Me.Button26 = New System.Windows.Forms.Button
        Me.Button27 = New System.Windows.Forms.Button
        Me.Button28 = New System.Windows.Forms.Button
        Me.Button29 = New System.Windows.Forms.Button
        Me.Button30 = New System.Windows.Forms.Button
        Me.Button31 = New System.Windows.Forms.Button
        Me.Button32 = New System.Windows.Forms.Button
        Me.Button33 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.Button18 = New System.Windows.Forms.Button
        Me.Button19 = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.Button21 = New System.Windows.Forms.Button
        Me.Button22 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label_Calib_pt_11 = New System.Windows.Forms.Label
        Me.Label_Calib_pt_10 = New System.Windows.Forms.Label
        Me.Label_Calib_pt_9 = New System.Windows.Forms.Label
        Me.Label_Calib_pt_8 = New System.Windows.Forms.Label
        Me.Label_Calib_pt_7 = New System.Windows.Forms.Label
        Me.Label_Calib_pt_6 = New System.Windows.Forms.Label
        Me.Label_Calib_pt_5 = New System.Windows.Forms.Label
        Me.Label_Calib_pt_4 = New System.Windows.Forms.Label
        Me.Label_Calib_pt_3 = New System.Windows.Forms.Label
        Me.Label_Calib_pt_2 = New System.Windows.Forms.Label
        Me.Label_Calib_pt_1 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.TextBox_Mass_B = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_A = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.TextBox_Mass_A_sccm_5 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_A_sccm_1 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_B_sccm_1 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_B_sccm_5 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_B_ADC_5 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_B_ADC_1 = New System.Windows.Forms.TextBox
        Me.Label_MF_1 = New System.Windows.Forms.Label
        Me.TextBox_Mass_A_ADC_5 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_A_ADC_1 = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Button_Save = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TextBox_Vac_A = New System.Windows.Forms.TextBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.TextBox_Vac_B_Lo_inHg = New System.Windows.Forms.TextBox
        Me.TextBox_Vac_B_Hi_inHg = New System.Windows.Forms.TextBox
        Me.TextBox_Vac_B_Hi_ADC = New System.Windows.Forms.TextBox
        Me.TextBox_Vac_B_Lo_ADC = New System.Windows.Forms.TextBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.TextBox_Vac_B = New System.Windows.Forms.TextBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.TextBox_Vac_A_Lo_inHg = New System.Windows.Forms.TextBox
        Me.TextBox_Vac_A_Hi_ADC = New System.Windows.Forms.TextBox
        Me.TextBox_Vac_A_Lo_ADC = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.TextBox_Vac_A_Hi_inHg = New System.Windows.Forms.TextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Button90 = New System.Windows.Forms.Button
        Me.Button91 = New System.Windows.Forms.Button
        Me.Button92 = New System.Windows.Forms.Button
        Me.Button89 = New System.Windows.Forms.Button
        Me.Button93 = New System.Windows.Forms.Button
        Me.Button94 = New System.Windows.Forms.Button
        Me.Button95 = New System.Windows.Forms.Button
        Me.Button96 = New System.Windows.Forms.Button
        Me.Label68 = New System.Windows.Forms.Label
        Me.Button100 = New System.Windows.Forms.Button
        Me.Button101 = New System.Windows.Forms.Button
        Me.Button102 = New System.Windows.Forms.Button
        Me.TrackBar_Pump_B = New System.Windows.Forms.TrackBar
        Me.TrackBar_Pump_A = New System.Windows.Forms.TrackBar
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label_Por_B = New System.Windows.Forms.Label
        Me.Label_Por_A = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.TrackBar_Por_A = New System.Windows.Forms.TrackBar
        Me.TrackBar_Por_B = New System.Windows.Forms.TrackBar
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label_Pump_A = New System.Windows.Forms.Label
        Me.Label_Pump_B = New System.Windows.Forms.Label
        Me.Label_Msg = New System.Windows.Forms.Label
        Me.Button_Restore_From_File = New System.Windows.Forms.Button
        Me.Button_Restore_To_File = New System.Windows.Forms.Button
        Me.Button_Pump_A_Down = New System.Windows.Forms.Button
        Me.Button_Pump_A_Up = New System.Windows.Forms.Button
        Me.Button_Pump_B_Down = New System.Windows.Forms.Button
        Me.Button_Por_A_Down = New System.Windows.Forms.Button
        Me.Button_Por_B_Down = New System.Windows.Forms.Button
        Me.Button_Pump_B_Up = New System.Windows.Forms.Button
        Me.Button_Por_A_Up = New System.Windows.Forms.Button
        Me.Button_Por_B_Up = New System.Windows.Forms.Button
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.TextBox_Console_SN = New System.Windows.Forms.TextBox
        Me.TextBox_DGM_A_SN = New System.Windows.Forms.TextBox
        Me.TextBox_DGM_B_SN = New System.Windows.Forms.TextBox
        Me.TextBox_Protect = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label_Console_ID = New System.Windows.Forms.Label
        Me.Label_Console_RTC_ID = New System.Windows.Forms.Label
        Me.Button_Exit = New System.Windows.Forms.Button
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.TextBox_DGM_A_Gamma = New System.Windows.Forms.TextBox
        Me.TextBox_DGM_B_Gamma = New System.Windows.Forms.TextBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.dlgOpenFile = New System.Windows.Forms.OpenFileDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.dlgSaveFile = New System.Windows.Forms.SaveFileDialog
        Me.TextBox_Mass_A_sccm_2 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_B_sccm_2 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_B_ADC_2 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_A_ADC_2 = New System.Windows.Forms.TextBox
        Me.Button104 = New System.Windows.Forms.Button
        Me.Button105 = New System.Windows.Forms.Button
        Me.TextBox_User_Assigned_Name = New System.Windows.Forms.TextBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.TextBox_Mass_A_sccm_4 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_B_sccm_4 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_B_ADC_4 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_A_ADC_4 = New System.Windows.Forms.TextBox
        Me.Button106 = New System.Windows.Forms.Button
        Me.Button107 = New System.Windows.Forms.Button
        Me.TextBox_Mass_A_sccm_0 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_A_sccm_3 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_B_sccm_3 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_B_sccm_0 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_B_ADC_0 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_B_ADC_3 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_A_ADC_0 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_A_ADC_3 = New System.Windows.Forms.TextBox
        Me.Label74 = New System.Windows.Forms.Label
        Me.Button108 = New System.Windows.Forms.Button
        Me.Button109 = New System.Windows.Forms.Button
        Me.Button110 = New System.Windows.Forms.Button
        Me.Button111 = New System.Windows.Forms.Button
        Me.RadioButton_Fine = New System.Windows.Forms.RadioButton
        Me.RadioButton_coarse = New System.Windows.Forms.RadioButton
        Me.Label_Por_Cor_Fine = New System.Windows.Forms.Label
        Me.Label_MF_2 = New System.Windows.Forms.Label
        Me.Label_MF_3 = New System.Windows.Forms.Label
        Me.Label_MF_4 = New System.Windows.Forms.Label
        Me.Label_MF_5 = New System.Windows.Forms.Label
        Me.Label_MF_0 = New System.Windows.Forms.Label
        Me.Button_Monitor_Scr = New System.Windows.Forms.Button
        Me.Label_Warning1 = New System.Windows.Forms.Label
        Me.Label_Warning2 = New System.Windows.Forms.Label
        Me.Button_Second_Screen = New System.Windows.Forms.Button
        Me.Label_MF_6 = New System.Windows.Forms.Label
        Me.TextBox_Mass_A_sccm_6 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_B_sccm_6 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_B_ADC_6 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_A_ADC_6 = New System.Windows.Forms.TextBox
        Me.Button97 = New System.Windows.Forms.Button
        Me.Button98 = New System.Windows.Forms.Button
        Me.Label_MF_7 = New System.Windows.Forms.Label
        Me.TextBox_Mass_A_sccm_7 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_B_sccm_7 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_B_ADC_7 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_A_ADC_7 = New System.Windows.Forms.TextBox
        Me.Button99 = New System.Windows.Forms.Button
        Me.Button103 = New System.Windows.Forms.Button
        Me.Label_MF_8 = New System.Windows.Forms.Label
        Me.TextBox_Mass_A_sccm_8 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_B_sccm_8 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_B_ADC_8 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_A_ADC_8 = New System.Windows.Forms.TextBox
        Me.Button112 = New System.Windows.Forms.Button
        Me.Button113 = New System.Windows.Forms.Button
        Me.TextBox_Mass_A_sccm_9 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_B_sccm_9 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_B_ADC_9 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_A_ADC_9 = New System.Windows.Forms.TextBox
        Me.Button114 = New System.Windows.Forms.Button
        Me.Button115 = New System.Windows.Forms.Button
        Me.Label_MF_9 = New System.Windows.Forms.Label
        Me.Label_MF_10 = New System.Windows.Forms.Label
        Me.TextBox_Mass_A_sccm_10 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_B_sccm_10 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_B_ADC_10 = New System.Windows.Forms.TextBox
        Me.TextBox_Mass_A_ADC_10 = New System.Windows.Forms.TextBox
        Me.Button116 = New System.Windows.Forms.Button
        Me.Button117 = New System.Windows.Forms.Button
        Me.CheckBox_Reset_Exit = New System.Windows.Forms.CheckBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.CheckBox_Val_A = New System.Windows.Forms.CheckBox
        Me.CheckBox_Val_B = New System.Windows.Forms.CheckBox
        Me.TextBox_Calib_pt_1 = New System.Windows.Forms.TextBox
        Me.TextBox_Calib_pt_2 = New System.Windows.Forms.TextBox
        Me.TextBox_Calib_pt_3 = New System.Windows.Forms.TextBox
        Me.TextBox_Calib_pt_4 = New System.Windows.Forms.TextBox
        Me.TextBox_Calib_pt_8 = New System.Windows.Forms.TextBox
        Me.TextBox_Calib_pt_7 = New System.Windows.Forms.TextBox
        Me.TextBox_Calib_pt_6 = New System.Windows.Forms.TextBox
        Me.TextBox_Calib_pt_5 = New System.Windows.Forms.TextBox
        Me.TextBox_Calib_pt_11 = New System.Windows.Forms.TextBox
        Me.TextBox_Calib_pt_10 = New System.Windows.Forms.TextBox
        Me.TextBox_Calib_pt_9 = New System.Windows.Forms.TextBox
        Me.CheckBox_Restore_TC_Only = New System.Windows.Forms.CheckBox
        Me.Button_Print_Screen = New System.Windows.Forms.Button
        Me.Label_Read_ONLY = New System.Windows.Forms.Label
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_Pump_B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_Pump_A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_Por_A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_Por_B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.DimGray
        Me.Label21.Location = New System.Drawing.Point(26, 337)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(424, 17)
        Me.Label21.TabIndex = 193
        Me.Label21.Text = "Click on button to set  Value to the current reading for that Temperature for eac" & _
            "h thermocoupler"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox_TC8
        '
        Me.TextBox_TC8.BackColor = System.Drawing.SystemColors.Menu
        Me.TextBox_TC8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TC8.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.TextBox_TC8.Location = New System.Drawing.Point(410, 49)
        Me.TextBox_TC8.Name = "TextBox_TC8"
        Me.TextBox_TC8.Size = New System.Drawing.Size(40, 20)
        Me.TextBox_TC8.TabIndex = 192
        Me.TextBox_TC8.Text = "1234"
        Me.TextBox_TC8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_TC7
        '
        Me.TextBox_TC7.BackColor = System.Drawing.SystemColors.Menu
        Me.TextBox_TC7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TC7.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.TextBox_TC7.Location = New System.Drawing.Point(362, 49)
        Me.TextBox_TC7.Name = "TextBox_TC7"
        Me.TextBox_TC7.Size = New System.Drawing.Size(40, 20)
        Me.TextBox_TC7.TabIndex = 191
        Me.TextBox_TC7.Text = "1234"
        Me.TextBox_TC7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_TC6
        '
        Me.TextBox_TC6.BackColor = System.Drawing.SystemColors.Menu
        Me.TextBox_TC6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TC6.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.TextBox_TC6.Location = New System.Drawing.Point(314, 49)
        Me.TextBox_TC6.Name = "TextBox_TC6"
        Me.TextBox_TC6.Size = New System.Drawing.Size(40, 20)
        Me.TextBox_TC6.TabIndex = 190
        Me.TextBox_TC6.Text = "1234"
        Me.TextBox_TC6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_TC5
        '
        Me.TextBox_TC5.BackColor = System.Drawing.SystemColors.Menu
        Me.TextBox_TC5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TC5.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.TextBox_TC5.Location = New System.Drawing.Point(266, 49)
        Me.TextBox_TC5.Name = "TextBox_TC5"
        Me.TextBox_TC5.Size = New System.Drawing.Size(40, 20)
        Me.TextBox_TC5.TabIndex = 189
        Me.TextBox_TC5.Text = "1234"
        Me.TextBox_TC5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_TC4
        '
        Me.TextBox_TC4.BackColor = System.Drawing.SystemColors.Menu
        Me.TextBox_TC4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TC4.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.TextBox_TC4.Location = New System.Drawing.Point(218, 49)
        Me.TextBox_TC4.Name = "TextBox_TC4"
        Me.TextBox_TC4.Size = New System.Drawing.Size(40, 20)
        Me.TextBox_TC4.TabIndex = 188
        Me.TextBox_TC4.Text = "1234"
        Me.TextBox_TC4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_TC3
        '
        Me.TextBox_TC3.BackColor = System.Drawing.SystemColors.Menu
        Me.TextBox_TC3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TC3.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.TextBox_TC3.Location = New System.Drawing.Point(170, 49)
        Me.TextBox_TC3.Name = "TextBox_TC3"
        Me.TextBox_TC3.Size = New System.Drawing.Size(40, 20)
        Me.TextBox_TC3.TabIndex = 187
        Me.TextBox_TC3.Text = "1234"
        Me.TextBox_TC3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_TC2
        '
        Me.TextBox_TC2.BackColor = System.Drawing.SystemColors.Menu
        Me.TextBox_TC2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TC2.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.TextBox_TC2.Location = New System.Drawing.Point(122, 49)
        Me.TextBox_TC2.Name = "TextBox_TC2"
        Me.TextBox_TC2.Size = New System.Drawing.Size(40, 20)
        Me.TextBox_TC2.TabIndex = 186
        Me.TextBox_TC2.Text = "1234"
        Me.TextBox_TC2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.SystemColors.Control
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(18, 51)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(56, 16)
        Me.Label20.TabIndex = 185
        Me.Label20.Text = "Value >"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox_TC1
        '
        Me.TextBox_TC1.BackColor = System.Drawing.SystemColors.Menu
        Me.TextBox_TC1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TC1.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.TextBox_TC1.Location = New System.Drawing.Point(74, 49)
        Me.TextBox_TC1.Name = "TextBox_TC1"
        Me.TextBox_TC1.Size = New System.Drawing.Size(40, 20)
        Me.TextBox_TC1.TabIndex = 184
        Me.TextBox_TC1.Text = "1234"
        Me.TextBox_TC1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button78
        '
        Me.Button78.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Button78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button78.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.Button78.Location = New System.Drawing.Point(408, 68)
        Me.Button78.Name = "Button78"
        Me.Button78.Size = New System.Drawing.Size(43, 24)
        Me.Button78.TabIndex = 183
        Me.Button78.Text = "0"
        Me.Button78.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button78.UseVisualStyleBackColor = False
        '
        'Button79
        '
        Me.Button79.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Button79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button79.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.Button79.Location = New System.Drawing.Point(408, 92)
        Me.Button79.Name = "Button79"
        Me.Button79.Size = New System.Drawing.Size(43, 24)
        Me.Button79.TabIndex = 182
        Me.Button79.Text = "0"
        Me.Button79.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button79.UseVisualStyleBackColor = False
        '
        'Button80
        '
        Me.Button80.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Button80.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button80.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.Button80.Location = New System.Drawing.Point(408, 116)
        Me.Button80.Name = "Button80"
        Me.Button80.Size = New System.Drawing.Size(43, 24)
        Me.Button80.TabIndex = 181
        Me.Button80.Text = "0"
        Me.Button80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button80.UseVisualStyleBackColor = False
        '
        'Button81
        '
        Me.Button81.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Button81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button81.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.Button81.Location = New System.Drawing.Point(408, 140)
        Me.Button81.Name = "Button81"
        Me.Button81.Size = New System.Drawing.Size(43, 24)
        Me.Button81.TabIndex = 180
        Me.Button81.Text = "0"
        Me.Button81.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button81.UseVisualStyleBackColor = False
        '
        'Button82
        '
        Me.Button82.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Button82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button82.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.Button82.Location = New System.Drawing.Point(408, 164)
        Me.Button82.Name = "Button82"
        Me.Button82.Size = New System.Drawing.Size(43, 24)
        Me.Button82.TabIndex = 179
        Me.Button82.Text = "0"
        Me.Button82.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button82.UseVisualStyleBackColor = False
        '
        'Button83
        '
        Me.Button83.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Button83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button83.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.Button83.Location = New System.Drawing.Point(408, 188)
        Me.Button83.Name = "Button83"
        Me.Button83.Size = New System.Drawing.Size(43, 24)
        Me.Button83.TabIndex = 178
        Me.Button83.Text = "0"
        Me.Button83.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button83.UseVisualStyleBackColor = False
        '
        'Button84
        '
        Me.Button84.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Button84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button84.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.Button84.Location = New System.Drawing.Point(408, 212)
        Me.Button84.Name = "Button84"
        Me.Button84.Size = New System.Drawing.Size(43, 24)
        Me.Button84.TabIndex = 177
        Me.Button84.Text = "0"
        Me.Button84.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button84.UseVisualStyleBackColor = False
        '
        'Button85
        '
        Me.Button85.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Button85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button85.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.Button85.Location = New System.Drawing.Point(408, 236)
        Me.Button85.Name = "Button85"
        Me.Button85.Size = New System.Drawing.Size(43, 24)
        Me.Button85.TabIndex = 176
        Me.Button85.Text = "0"
        Me.Button85.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button85.UseVisualStyleBackColor = False
        '
        'Button86
        '
        Me.Button86.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Button86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button86.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.Button86.Location = New System.Drawing.Point(408, 260)
        Me.Button86.Name = "Button86"
        Me.Button86.Size = New System.Drawing.Size(43, 24)
        Me.Button86.TabIndex = 175
        Me.Button86.Text = "0"
        Me.Button86.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button86.UseVisualStyleBackColor = False
        '
        'Button87
        '
        Me.Button87.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Button87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button87.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.Button87.Location = New System.Drawing.Point(408, 284)
        Me.Button87.Name = "Button87"
        Me.Button87.Size = New System.Drawing.Size(43, 24)
        Me.Button87.TabIndex = 174
        Me.Button87.Text = "0"
        Me.Button87.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button87.UseVisualStyleBackColor = False
        '
        'Button88
        '
        Me.Button88.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Button88.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button88.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.Button88.Location = New System.Drawing.Point(408, 308)
        Me.Button88.Name = "Button88"
        Me.Button88.Size = New System.Drawing.Size(43, 24)
        Me.Button88.TabIndex = 173
        Me.Button88.Text = "0"
        Me.Button88.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button88.UseVisualStyleBackColor = False
        '
        'Button67
        '
        Me.Button67.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Button67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button67.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button67.Location = New System.Drawing.Point(360, 68)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(43, 24)
        Me.Button67.TabIndex = 172
        Me.Button67.Text = "0"
        Me.Button67.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button67.UseVisualStyleBackColor = False
        '
        'Button68
        '
        Me.Button68.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Button68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button68.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button68.Location = New System.Drawing.Point(360, 92)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(43, 24)
        Me.Button68.TabIndex = 171
        Me.Button68.Text = "0"
        Me.Button68.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button68.UseVisualStyleBackColor = False
        '
        'Button69
        '
        Me.Button69.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Button69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button69.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button69.Location = New System.Drawing.Point(360, 116)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(43, 24)
        Me.Button69.TabIndex = 170
        Me.Button69.Text = "0"
        Me.Button69.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button69.UseVisualStyleBackColor = False
        '
        'Button70
        '
        Me.Button70.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Button70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button70.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button70.Location = New System.Drawing.Point(360, 140)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(43, 24)
        Me.Button70.TabIndex = 169
        Me.Button70.Text = "0"
        Me.Button70.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button70.UseVisualStyleBackColor = False
        '
        'Button71
        '
        Me.Button71.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Button71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button71.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button71.Location = New System.Drawing.Point(360, 164)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(43, 24)
        Me.Button71.TabIndex = 168
        Me.Button71.Text = "0"
        Me.Button71.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button71.UseVisualStyleBackColor = False
        '
        'Button72
        '
        Me.Button72.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Button72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button72.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button72.Location = New System.Drawing.Point(360, 188)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(43, 24)
        Me.Button72.TabIndex = 167
        Me.Button72.Text = "0"
        Me.Button72.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button72.UseVisualStyleBackColor = False
        '
        'Button73
        '
        Me.Button73.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Button73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button73.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button73.Location = New System.Drawing.Point(360, 212)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(43, 24)
        Me.Button73.TabIndex = 166
        Me.Button73.Text = "0"
        Me.Button73.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button73.UseVisualStyleBackColor = False
        '
        'Button74
        '
        Me.Button74.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Button74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button74.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button74.Location = New System.Drawing.Point(360, 236)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(43, 24)
        Me.Button74.TabIndex = 165
        Me.Button74.Text = "0"
        Me.Button74.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button74.UseVisualStyleBackColor = False
        '
        'Button75
        '
        Me.Button75.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Button75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button75.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button75.Location = New System.Drawing.Point(360, 260)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(43, 24)
        Me.Button75.TabIndex = 164
        Me.Button75.Text = "0"
        Me.Button75.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button75.UseVisualStyleBackColor = False
        '
        'Button76
        '
        Me.Button76.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Button76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button76.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button76.Location = New System.Drawing.Point(360, 284)
        Me.Button76.Name = "Button76"
        Me.Button76.Size = New System.Drawing.Size(43, 24)
        Me.Button76.TabIndex = 163
        Me.Button76.Text = "0"
        Me.Button76.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button76.UseVisualStyleBackColor = False
        '
        'Button77
        '
        Me.Button77.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Button77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button77.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button77.Location = New System.Drawing.Point(360, 308)
        Me.Button77.Name = "Button77"
        Me.Button77.Size = New System.Drawing.Size(43, 24)
        Me.Button77.TabIndex = 162
        Me.Button77.Text = "0"
        Me.Button77.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button77.UseVisualStyleBackColor = False
        '
        'Button56
        '
        Me.Button56.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Button56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button56.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Button56.Location = New System.Drawing.Point(312, 68)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(43, 24)
        Me.Button56.TabIndex = 161
        Me.Button56.Text = "0"
        Me.Button56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button56.UseVisualStyleBackColor = False
        '
        'Button57
        '
        Me.Button57.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Button57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button57.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Button57.Location = New System.Drawing.Point(312, 92)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(43, 24)
        Me.Button57.TabIndex = 160
        Me.Button57.Text = "0"
        Me.Button57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button57.UseVisualStyleBackColor = False
        '
        'Button58
        '
        Me.Button58.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Button58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button58.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Button58.Location = New System.Drawing.Point(312, 116)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(43, 24)
        Me.Button58.TabIndex = 159
        Me.Button58.Text = "0"
        Me.Button58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button58.UseVisualStyleBackColor = False
        '
        'Button59
        '
        Me.Button59.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Button59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button59.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Button59.Location = New System.Drawing.Point(312, 140)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(43, 24)
        Me.Button59.TabIndex = 158
        Me.Button59.Text = "0"
        Me.Button59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button59.UseVisualStyleBackColor = False
        '
        'Button60
        '
        Me.Button60.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Button60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button60.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Button60.Location = New System.Drawing.Point(312, 164)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(43, 24)
        Me.Button60.TabIndex = 157
        Me.Button60.Text = "0"
        Me.Button60.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button60.UseVisualStyleBackColor = False
        '
        'Button61
        '
        Me.Button61.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Button61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button61.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Button61.Location = New System.Drawing.Point(312, 188)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(43, 24)
        Me.Button61.TabIndex = 156
        Me.Button61.Text = "0"
        Me.Button61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button61.UseVisualStyleBackColor = False
        '
        'Button62
        '
        Me.Button62.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Button62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button62.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Button62.Location = New System.Drawing.Point(312, 212)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(43, 24)
        Me.Button62.TabIndex = 155
        Me.Button62.Text = "0"
        Me.Button62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button62.UseVisualStyleBackColor = False
        '
        'Button63
        '
        Me.Button63.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Button63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button63.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Button63.Location = New System.Drawing.Point(312, 236)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(43, 24)
        Me.Button63.TabIndex = 154
        Me.Button63.Text = "0"
        Me.Button63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button63.UseVisualStyleBackColor = False
        '
        'Button64
        '
        Me.Button64.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Button64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button64.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Button64.Location = New System.Drawing.Point(312, 260)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(43, 24)
        Me.Button64.TabIndex = 153
        Me.Button64.Text = "0"
        Me.Button64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button64.UseVisualStyleBackColor = False
        '
        'Button65
        '
        Me.Button65.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Button65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button65.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Button65.Location = New System.Drawing.Point(312, 284)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(43, 24)
        Me.Button65.TabIndex = 152
        Me.Button65.Text = "0"
        Me.Button65.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button65.UseVisualStyleBackColor = False
        '
        'Button66
        '
        Me.Button66.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Button66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button66.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Button66.Location = New System.Drawing.Point(312, 308)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(43, 24)
        Me.Button66.TabIndex = 151
        Me.Button66.Text = "0"
        Me.Button66.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button66.UseVisualStyleBackColor = False
        '
        'Button45
        '
        Me.Button45.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Button45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button45.ForeColor = System.Drawing.Color.Indigo
        Me.Button45.Location = New System.Drawing.Point(264, 68)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(43, 24)
        Me.Button45.TabIndex = 150
        Me.Button45.Text = "0"
        Me.Button45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button45.UseVisualStyleBackColor = False
        '
        'Button46
        '
        Me.Button46.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Button46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button46.ForeColor = System.Drawing.Color.Indigo
        Me.Button46.Location = New System.Drawing.Point(264, 92)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(43, 24)
        Me.Button46.TabIndex = 149
        Me.Button46.Text = "0"
        Me.Button46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button46.UseVisualStyleBackColor = False
        '
        'Button47
        '
        Me.Button47.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Button47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button47.ForeColor = System.Drawing.Color.Indigo
        Me.Button47.Location = New System.Drawing.Point(264, 116)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(43, 24)
        Me.Button47.TabIndex = 148
        Me.Button47.Text = "0"
        Me.Button47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button47.UseVisualStyleBackColor = False
        '
        'Button48
        '
        Me.Button48.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Button48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button48.ForeColor = System.Drawing.Color.Indigo
        Me.Button48.Location = New System.Drawing.Point(264, 140)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(43, 24)
        Me.Button48.TabIndex = 147
        Me.Button48.Text = "0"
        Me.Button48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button48.UseVisualStyleBackColor = False
        '
        'Button49
        '
        Me.Button49.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Button49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button49.ForeColor = System.Drawing.Color.Indigo
        Me.Button49.Location = New System.Drawing.Point(264, 164)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(43, 24)
        Me.Button49.TabIndex = 146
        Me.Button49.Text = "0"
        Me.Button49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button49.UseVisualStyleBackColor = False
        '
        'Button50
        '
        Me.Button50.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Button50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button50.ForeColor = System.Drawing.Color.Indigo
        Me.Button50.Location = New System.Drawing.Point(264, 188)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(43, 24)
        Me.Button50.TabIndex = 145
        Me.Button50.Text = "0"
        Me.Button50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button50.UseVisualStyleBackColor = False
        '
        'Button51
        '
        Me.Button51.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Button51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button51.ForeColor = System.Drawing.Color.Indigo
        Me.Button51.Location = New System.Drawing.Point(264, 212)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(43, 24)
        Me.Button51.TabIndex = 144
        Me.Button51.Text = "0"
        Me.Button51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button51.UseVisualStyleBackColor = False
        '
        'Button52
        '
        Me.Button52.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Button52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button52.ForeColor = System.Drawing.Color.Indigo
        Me.Button52.Location = New System.Drawing.Point(264, 236)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(43, 24)
        Me.Button52.TabIndex = 143
        Me.Button52.Text = "0"
        Me.Button52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button52.UseVisualStyleBackColor = False
        '
        'Button53
        '
        Me.Button53.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Button53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button53.ForeColor = System.Drawing.Color.Indigo
        Me.Button53.Location = New System.Drawing.Point(264, 260)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(43, 24)
        Me.Button53.TabIndex = 142
        Me.Button53.Text = "0"
        Me.Button53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button53.UseVisualStyleBackColor = False
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()

    End Sub

#End Region

End Class
