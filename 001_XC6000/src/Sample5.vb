Imports System
Imports System.Threading
Imports System.ComponentModel
Imports System.IO.Ports
Imports System.Drawing.Drawing2D

Imports Microsoft.VisualBasic.DateAndTime
Imports Microsoft.VisualBasic
Imports System.Threading.Thread
Imports System.Collections
Imports System.ServiceProcess
Imports Microsoft.Win32

Partial Public Class Sample5
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Sample5))
        Me.BtnCancel = New System.Windows.Forms.Button()
        Me.BtnPrev = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox_Zero_Inter_Pitot = New System.Windows.Forms.TextBox()
        Me.AlarmInfo = New System.Windows.Forms.Label()
        Me.Label_Target_Flow_Rate = New System.Windows.Forms.Label()
        Me.Panel_Data_Translations = New System.Windows.Forms.Panel()
        Me.Label_RadioButton_Sqr = New System.Windows.Forms.Label()
        Me.Panel_Pitot_Coef = New System.Windows.Forms.Panel()
        Me.TextBox_Pitot_Coefficient = New System.Windows.Forms.TextBox()
        Me.Label_Pitot_Coef_1 = New System.Windows.Forms.Label()
        Me.Label_Pitot_Coef_2 = New System.Windows.Forms.Label()
        Me.Label_RadioButton_Linear = New System.Windows.Forms.Label()
        Me.GroupBox_Scaling = New System.Windows.Forms.GroupBox()
        Me.Label_Zero = New System.Windows.Forms.Label()
        Me.TextBox_Ext_Input_Lo = New System.Windows.Forms.TextBox()
        Me.TextBox_Ext_Input_Lo_Trans = New System.Windows.Forms.TextBox()
        Me.TextBox_Ext_Input_Hi_Translated = New System.Windows.Forms.TextBox()
        Me.Label_Flow_Scaling = New System.Windows.Forms.Label()
        Me.Label_Ext_Flow_Input = New System.Windows.Forms.Label()
        Me.Label_Flow_Span = New System.Windows.Forms.Label()
        Me.Label_Flow_VA = New System.Windows.Forms.Label()
        Me.TextBox_Ext_Input_Hi = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label_Flow_Rate = New System.Windows.Forms.Label()
        Me.TextBox_Ext_Signal_Unit = New System.Windows.Forms.TextBox()
        Me.RadioButton_Sqrt = New System.Windows.Forms.RadioButton()
        Me.Label_Flow_Unit = New System.Windows.Forms.Label()
        Me.ComboBox_Ext_Signal_Type = New System.Windows.Forms.ComboBox()
        Me.Label_Ext_Flow_Signal = New System.Windows.Forms.Label()
        Me.RadioButton_Linear = New System.Windows.Forms.RadioButton()
        Me.Panel_Baseline = New System.Windows.Forms.Panel()
        Me.TextBox_Baseline_Time = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label_Minutes_Baseline = New System.Windows.Forms.Label()
        Me.RadioButton_Flow_Constant = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Flow_Internal = New System.Windows.Forms.RadioButton()
        Me.Label_Flow_Control = New System.Windows.Forms.Label()
        Me.RadioButton_Flow_External = New System.Windows.Forms.RadioButton()
        Me.Label_Target_Flow_Rate_Range = New System.Windows.Forms.Label()
        Me.TextBox_Target_Flow_Rate = New System.Windows.Forms.TextBox()
        Me.Label_Profile = New System.Windows.Forms.Label()
        Me.Label_Profile_Name = New System.Windows.Forms.Label()
        Me.TextBox_Probe_Set_Temp = New System.Windows.Forms.TextBox()
        Me.Label_Trap_n_Prob_Temp = New System.Windows.Forms.Label()
        Me.TextBox_Chiller_Set_Temp = New System.Windows.Forms.TextBox()
        Me.Label_Chiller_Temp = New System.Windows.Forms.Label()
        Me.Button_MainMenu = New System.Windows.Forms.Button()
        Me.Label_Use_Porportional = New System.Windows.Forms.Label()
        Me.Label_Stack_Moisture = New System.Windows.Forms.Label()
        Me.RadioButton_MAC_Const = New System.Windows.Forms.RadioButton()
        Me.RadioButton_MAC_Ext = New System.Windows.Forms.RadioButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label_RadioButton_MAC_Ext = New System.Windows.Forms.Label()
        Me.Label_RadioButton_MAC_Const = New System.Windows.Forms.Label()
        Me.TextBox_MAC_Const = New System.Windows.Forms.TextBox()
        Me.Label_MAC_Unit = New System.Windows.Forms.Label()
        Me.Label_Moist_Scaling = New System.Windows.Forms.Label()
        Me.TextBox_MAC_Input_Lo_Translated = New System.Windows.Forms.TextBox()
        Me.ComboBox_MAC_Signal_Type = New System.Windows.Forms.ComboBox()
        Me.Label_Moisture_Signal = New System.Windows.Forms.Label()
        Me.Label_Mac_2 = New System.Windows.Forms.Label()
        Me.TextBox_MAC_Input_Lo = New System.Windows.Forms.TextBox()
        Me.Label_Mac_1 = New System.Windows.Forms.Label()
        Me.TextBox_MAC_Input_Hi_Translated = New System.Windows.Forms.TextBox()
        Me.Label_Mac_Hi = New System.Windows.Forms.Label()
        Me.TextBox_MAC_Input_Hi = New System.Windows.Forms.TextBox()
        Me.Label_Mac_Lo = New System.Windows.Forms.Label()
        Me.Panel_MAC = New System.Windows.Forms.Panel()
        Me.Label_MAC_Percent = New System.Windows.Forms.Label()
        Me.Label_MAC_VA = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel_Flow_Type = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label_RadioButton_Flow_External = New System.Windows.Forms.Label()
        Me.Label_RadioButton_Flow_Internal = New System.Windows.Forms.Label()
        Me.Label_RadioButton_Flow_Constant = New System.Windows.Forms.Label()
        Me.CheckBox_No_MAC_Display = New System.Windows.Forms.CheckBox()
        Me.Label_External_Pause = New System.Windows.Forms.Label()
        Me.Panel_Ext_Pause = New System.Windows.Forms.Panel()
        Me.Label_RadioButton_Ext_Pause_Open = New System.Windows.Forms.Label()
        Me.Label_RadioButton_Ext_Pause_Short = New System.Windows.Forms.Label()
        Me.Label_RadioButton_Ext_Pause_Disabled = New System.Windows.Forms.Label()
        Me.RadioButton_Ext_Pause_Open = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Ext_Pause_Short = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Ext_Pause_Disabled = New System.Windows.Forms.RadioButton()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label_Note = New System.Windows.Forms.Label()
        Me.Button_Help_Me = New System.Windows.Forms.Button()
        Me.Label_CheckBox_No_MAC_Display = New System.Windows.Forms.Label()
        Me.Panel_Vertical_Line = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel_Data_Translations.SuspendLayout()
        Me.Panel_Pitot_Coef.SuspendLayout()
        Me.GroupBox_Scaling.SuspendLayout()
        Me.Panel_Baseline.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel_MAC.SuspendLayout()
        Me.Panel_Flow_Type.SuspendLayout()
        Me.Panel_Ext_Pause.SuspendLayout()
        Me.SuspendLayout()
        '
        'BtnCancel
        '
        Me.BtnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BtnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancel.ForeColor = System.Drawing.Color.White
        Me.BtnCancel.Location = New System.Drawing.Point(619, 510)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(70, 26)
        Me.BtnCancel.TabIndex = 18
        Me.BtnCancel.Text = "Cancel"
        Me.BtnCancel.UseVisualStyleBackColor = False
        '
        'BtnPrev
        '
        Me.BtnPrev.BackColor = System.Drawing.Color.NavajoWhite
        Me.BtnPrev.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrev.ForeColor = System.Drawing.Color.Black
        Me.BtnPrev.Location = New System.Drawing.Point(544, 510)
        Me.BtnPrev.Name = "BtnPrev"
        Me.BtnPrev.Size = New System.Drawing.Size(75, 26)
        Me.BtnPrev.TabIndex = 17
        Me.BtnPrev.Text = "< Prev "
        Me.BtnPrev.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Enabled = False
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(402, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(240, 23)
        Me.Label3.TabIndex = 115
        Me.Label3.Text = "Zero Internal Pitot Transducer"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label3.Visible = False
        '
        'TextBox_Zero_Inter_Pitot
        '
        Me.TextBox_Zero_Inter_Pitot.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Zero_Inter_Pitot.Location = New System.Drawing.Point(642, 12)
        Me.TextBox_Zero_Inter_Pitot.Name = "TextBox_Zero_Inter_Pitot"
        Me.TextBox_Zero_Inter_Pitot.Size = New System.Drawing.Size(40, 23)
        Me.TextBox_Zero_Inter_Pitot.TabIndex = 5
        Me.TextBox_Zero_Inter_Pitot.Text = "1"
        Me.TextBox_Zero_Inter_Pitot.Visible = False
        '
        'AlarmInfo
        '
        Me.AlarmInfo.BackColor = System.Drawing.Color.Transparent
        Me.AlarmInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlarmInfo.Location = New System.Drawing.Point(329, 57)
        Me.AlarmInfo.Name = "AlarmInfo"
        Me.AlarmInfo.Size = New System.Drawing.Size(130, 23)
        Me.AlarmInfo.TabIndex = 145
        Me.AlarmInfo.Text = "Test Setup"
        Me.AlarmInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Target_Flow_Rate
        '
        Me.Label_Target_Flow_Rate.BackColor = System.Drawing.Color.Transparent
        Me.Label_Target_Flow_Rate.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Target_Flow_Rate.ForeColor = System.Drawing.Color.Black
        Me.Label_Target_Flow_Rate.Location = New System.Drawing.Point(186, 6)
        Me.Label_Target_Flow_Rate.Name = "Label_Target_Flow_Rate"
        Me.Label_Target_Flow_Rate.Size = New System.Drawing.Size(132, 15)
        Me.Label_Target_Flow_Rate.TabIndex = 155
        Me.Label_Target_Flow_Rate.Text = "Initial Flow Rate"
        Me.Label_Target_Flow_Rate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Data_Translations
        '
        Me.Panel_Data_Translations.BackColor = System.Drawing.Color.Silver
        Me.Panel_Data_Translations.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Data_Translations.Controls.Add(Me.Label_RadioButton_Sqr)
        Me.Panel_Data_Translations.Controls.Add(Me.Panel_Pitot_Coef)
        Me.Panel_Data_Translations.Controls.Add(Me.Label_RadioButton_Linear)
        Me.Panel_Data_Translations.Controls.Add(Me.GroupBox_Scaling)
        Me.Panel_Data_Translations.Controls.Add(Me.TextBox_Ext_Signal_Unit)
        Me.Panel_Data_Translations.Controls.Add(Me.RadioButton_Sqrt)
        Me.Panel_Data_Translations.Controls.Add(Me.Label_Flow_Unit)
        Me.Panel_Data_Translations.Controls.Add(Me.ComboBox_Ext_Signal_Type)
        Me.Panel_Data_Translations.Controls.Add(Me.Label_Ext_Flow_Signal)
        Me.Panel_Data_Translations.Controls.Add(Me.RadioButton_Linear)
        Me.Panel_Data_Translations.Location = New System.Drawing.Point(34, 291)
        Me.Panel_Data_Translations.Name = "Panel_Data_Translations"
        Me.Panel_Data_Translations.Size = New System.Drawing.Size(372, 134)
        Me.Panel_Data_Translations.TabIndex = 154
        Me.Panel_Data_Translations.Visible = False
        '
        'Label_RadioButton_Sqr
        '
        Me.Label_RadioButton_Sqr.BackColor = System.Drawing.Color.Transparent
        Me.Label_RadioButton_Sqr.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_RadioButton_Sqr.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_RadioButton_Sqr.Location = New System.Drawing.Point(115, 56)
        Me.Label_RadioButton_Sqr.Name = "Label_RadioButton_Sqr"
        Me.Label_RadioButton_Sqr.Size = New System.Drawing.Size(40, 18)
        Me.Label_RadioButton_Sqr.TabIndex = 655
        Me.Label_RadioButton_Sqr.Text = "Sqr."
        Me.Label_RadioButton_Sqr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_Pitot_Coef
        '
        Me.Panel_Pitot_Coef.BackColor = System.Drawing.Color.Silver
        Me.Panel_Pitot_Coef.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Pitot_Coef.Controls.Add(Me.TextBox_Pitot_Coefficient)
        Me.Panel_Pitot_Coef.Controls.Add(Me.Label_Pitot_Coef_1)
        Me.Panel_Pitot_Coef.Controls.Add(Me.Label_Pitot_Coef_2)
        Me.Panel_Pitot_Coef.Location = New System.Drawing.Point(-2, -1)
        Me.Panel_Pitot_Coef.Name = "Panel_Pitot_Coef"
        Me.Panel_Pitot_Coef.Size = New System.Drawing.Size(372, 28)
        Me.Panel_Pitot_Coef.TabIndex = 564
        Me.Panel_Pitot_Coef.Visible = False
        '
        'TextBox_Pitot_Coefficient
        '
        Me.TextBox_Pitot_Coefficient.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Pitot_Coefficient.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Pitot_Coefficient.Location = New System.Drawing.Point(141, 0)
        Me.TextBox_Pitot_Coefficient.Name = "TextBox_Pitot_Coefficient"
        Me.TextBox_Pitot_Coefficient.Size = New System.Drawing.Size(40, 24)
        Me.TextBox_Pitot_Coefficient.TabIndex = 561
        Me.TextBox_Pitot_Coefficient.Text = "0.84"
        Me.TextBox_Pitot_Coefficient.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Pitot_Coef_1
        '
        Me.Label_Pitot_Coef_1.BackColor = System.Drawing.Color.Transparent
        Me.Label_Pitot_Coef_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pitot_Coef_1.Location = New System.Drawing.Point(16, 1)
        Me.Label_Pitot_Coef_1.Name = "Label_Pitot_Coef_1"
        Me.Label_Pitot_Coef_1.Size = New System.Drawing.Size(128, 23)
        Me.Label_Pitot_Coef_1.TabIndex = 562
        Me.Label_Pitot_Coef_1.Text = "    Pitot coefficient"
        Me.Label_Pitot_Coef_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Pitot_Coef_2
        '
        Me.Label_Pitot_Coef_2.BackColor = System.Drawing.Color.Transparent
        Me.Label_Pitot_Coef_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pitot_Coef_2.Location = New System.Drawing.Point(185, 1)
        Me.Label_Pitot_Coef_2.Name = "Label_Pitot_Coef_2"
        Me.Label_Pitot_Coef_2.Size = New System.Drawing.Size(178, 23)
        Me.Label_Pitot_Coef_2.TabIndex = 563
        Me.Label_Pitot_Coef_2.Text = "(0.8 - 1.0, typical 0.84)"
        Me.Label_Pitot_Coef_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_RadioButton_Linear
        '
        Me.Label_RadioButton_Linear.BackColor = System.Drawing.Color.Transparent
        Me.Label_RadioButton_Linear.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_RadioButton_Linear.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_RadioButton_Linear.Location = New System.Drawing.Point(32, 56)
        Me.Label_RadioButton_Linear.Name = "Label_RadioButton_Linear"
        Me.Label_RadioButton_Linear.Size = New System.Drawing.Size(63, 18)
        Me.Label_RadioButton_Linear.TabIndex = 654
        Me.Label_RadioButton_Linear.Text = "Linear"
        Me.Label_RadioButton_Linear.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox_Scaling
        '
        Me.GroupBox_Scaling.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GroupBox_Scaling.Controls.Add(Me.Label_Zero)
        Me.GroupBox_Scaling.Controls.Add(Me.TextBox_Ext_Input_Lo)
        Me.GroupBox_Scaling.Controls.Add(Me.TextBox_Ext_Input_Lo_Trans)
        Me.GroupBox_Scaling.Controls.Add(Me.TextBox_Ext_Input_Hi_Translated)
        Me.GroupBox_Scaling.Controls.Add(Me.Label_Flow_Scaling)
        Me.GroupBox_Scaling.Controls.Add(Me.Label_Ext_Flow_Input)
        Me.GroupBox_Scaling.Controls.Add(Me.Label_Flow_Span)
        Me.GroupBox_Scaling.Controls.Add(Me.Label_Flow_VA)
        Me.GroupBox_Scaling.Controls.Add(Me.TextBox_Ext_Input_Hi)
        Me.GroupBox_Scaling.Controls.Add(Me.Label19)
        Me.GroupBox_Scaling.Controls.Add(Me.Label20)
        Me.GroupBox_Scaling.Controls.Add(Me.Label_Flow_Rate)
        Me.GroupBox_Scaling.Location = New System.Drawing.Point(168, -5)
        Me.GroupBox_Scaling.Name = "GroupBox_Scaling"
        Me.GroupBox_Scaling.Size = New System.Drawing.Size(200, 134)
        Me.GroupBox_Scaling.TabIndex = 572
        Me.GroupBox_Scaling.TabStop = False
        '
        'Label_Zero
        '
        Me.Label_Zero.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label_Zero.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Zero.Location = New System.Drawing.Point(18, 83)
        Me.Label_Zero.Name = "Label_Zero"
        Me.Label_Zero.Size = New System.Drawing.Size(88, 23)
        Me.Label_Zero.TabIndex = 79
        Me.Label_Zero.Text = "Zero     4.00"
        Me.Label_Zero.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Ext_Input_Lo
        '
        Me.TextBox_Ext_Input_Lo.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBox_Ext_Input_Lo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Ext_Input_Lo.Location = New System.Drawing.Point(61, 83)
        Me.TextBox_Ext_Input_Lo.Name = "TextBox_Ext_Input_Lo"
        Me.TextBox_Ext_Input_Lo.Size = New System.Drawing.Size(40, 23)
        Me.TextBox_Ext_Input_Lo.TabIndex = 11
        Me.TextBox_Ext_Input_Lo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Ext_Input_Lo_Trans
        '
        Me.TextBox_Ext_Input_Lo_Trans.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Ext_Input_Lo_Trans.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Ext_Input_Lo_Trans.Location = New System.Drawing.Point(144, 83)
        Me.TextBox_Ext_Input_Lo_Trans.Name = "TextBox_Ext_Input_Lo_Trans"
        Me.TextBox_Ext_Input_Lo_Trans.Size = New System.Drawing.Size(45, 23)
        Me.TextBox_Ext_Input_Lo_Trans.TabIndex = 12
        Me.TextBox_Ext_Input_Lo_Trans.Text = "0"
        Me.TextBox_Ext_Input_Lo_Trans.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Ext_Input_Hi_Translated
        '
        Me.TextBox_Ext_Input_Hi_Translated.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Ext_Input_Hi_Translated.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Ext_Input_Hi_Translated.Location = New System.Drawing.Point(144, 109)
        Me.TextBox_Ext_Input_Hi_Translated.Name = "TextBox_Ext_Input_Hi_Translated"
        Me.TextBox_Ext_Input_Hi_Translated.Size = New System.Drawing.Size(45, 23)
        Me.TextBox_Ext_Input_Hi_Translated.TabIndex = 15
        Me.TextBox_Ext_Input_Hi_Translated.Text = "9999"
        Me.TextBox_Ext_Input_Hi_Translated.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Flow_Scaling
        '
        Me.Label_Flow_Scaling.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label_Flow_Scaling.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Flow_Scaling.Location = New System.Drawing.Point(73, 32)
        Me.Label_Flow_Scaling.Name = "Label_Flow_Scaling"
        Me.Label_Flow_Scaling.Size = New System.Drawing.Size(98, 19)
        Me.Label_Flow_Scaling.TabIndex = 572
        Me.Label_Flow_Scaling.Text = "Scaling"
        Me.Label_Flow_Scaling.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Ext_Flow_Input
        '
        Me.Label_Ext_Flow_Input.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label_Ext_Flow_Input.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Ext_Flow_Input.Location = New System.Drawing.Point(47, 11)
        Me.Label_Ext_Flow_Input.Name = "Label_Ext_Flow_Input"
        Me.Label_Ext_Flow_Input.Size = New System.Drawing.Size(149, 23)
        Me.Label_Ext_Flow_Input.TabIndex = 162
        Me.Label_Ext_Flow_Input.Text = "External Flow Input Scaling"
        Me.Label_Ext_Flow_Input.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Flow_Span
        '
        Me.Label_Flow_Span.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label_Flow_Span.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Flow_Span.Location = New System.Drawing.Point(4, 109)
        Me.Label_Flow_Span.Name = "Label_Flow_Span"
        Me.Label_Flow_Span.Size = New System.Drawing.Size(54, 23)
        Me.Label_Flow_Span.TabIndex = 83
        Me.Label_Flow_Span.Text = "Span"
        Me.Label_Flow_Span.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Flow_VA
        '
        Me.Label_Flow_VA.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label_Flow_VA.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Flow_VA.Location = New System.Drawing.Point(29, 44)
        Me.Label_Flow_VA.Name = "Label_Flow_VA"
        Me.Label_Flow_VA.Size = New System.Drawing.Size(74, 47)
        Me.Label_Flow_VA.TabIndex = 157
        Me.Label_Flow_VA.Text = "Volt or mA (nn.nn)"
        Me.Label_Flow_VA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Ext_Input_Hi
        '
        Me.TextBox_Ext_Input_Hi.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Ext_Input_Hi.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Ext_Input_Hi.Location = New System.Drawing.Point(61, 109)
        Me.TextBox_Ext_Input_Hi.Name = "TextBox_Ext_Input_Hi"
        Me.TextBox_Ext_Input_Hi.Size = New System.Drawing.Size(40, 23)
        Me.TextBox_Ext_Input_Hi.TabIndex = 14
        Me.TextBox_Ext_Input_Hi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(119, 83)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(12, 23)
        Me.Label19.TabIndex = 81
        Me.Label19.Text = "="
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(119, 107)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(12, 23)
        Me.Label20.TabIndex = 85
        Me.Label20.Text = "="
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Flow_Rate
        '
        Me.Label_Flow_Rate.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label_Flow_Rate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Flow_Rate.Location = New System.Drawing.Point(123, 48)
        Me.Label_Flow_Rate.Name = "Label_Flow_Rate"
        Me.Label_Flow_Rate.Size = New System.Drawing.Size(78, 39)
        Me.Label_Flow_Rate.TabIndex = 87
        Me.Label_Flow_Rate.Text = "Equivalent Flow Rate"
        Me.Label_Flow_Rate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox_Ext_Signal_Unit
        '
        Me.TextBox_Ext_Signal_Unit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Ext_Signal_Unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Ext_Signal_Unit.Location = New System.Drawing.Point(18, 97)
        Me.TextBox_Ext_Signal_Unit.Name = "TextBox_Ext_Signal_Unit"
        Me.TextBox_Ext_Signal_Unit.Size = New System.Drawing.Size(120, 23)
        Me.TextBox_Ext_Signal_Unit.TabIndex = 163
        '
        'RadioButton_Sqrt
        '
        Me.RadioButton_Sqrt.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_Sqrt.Enabled = False
        Me.RadioButton_Sqrt.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_Sqrt.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadioButton_Sqrt.Location = New System.Drawing.Point(101, 54)
        Me.RadioButton_Sqrt.Name = "RadioButton_Sqrt"
        Me.RadioButton_Sqrt.Size = New System.Drawing.Size(18, 24)
        Me.RadioButton_Sqrt.TabIndex = 161
        Me.RadioButton_Sqrt.UseVisualStyleBackColor = False
        '
        'Label_Flow_Unit
        '
        Me.Label_Flow_Unit.BackColor = System.Drawing.Color.Silver
        Me.Label_Flow_Unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Flow_Unit.ForeColor = System.Drawing.Color.DeepPink
        Me.Label_Flow_Unit.Location = New System.Drawing.Point(10, 71)
        Me.Label_Flow_Unit.Name = "Label_Flow_Unit"
        Me.Label_Flow_Unit.Size = New System.Drawing.Size(164, 23)
        Me.Label_Flow_Unit.TabIndex = 160
        Me.Label_Flow_Unit.Text = "*Unit (optional - i.e fpm)"
        Me.Label_Flow_Unit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox_Ext_Signal_Type
        '
        Me.ComboBox_Ext_Signal_Type.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ComboBox_Ext_Signal_Type.DisplayMember = "0-5VDC, 0-10VDC"
        Me.ComboBox_Ext_Signal_Type.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_Ext_Signal_Type.Items.AddRange(New Object() {"Voltage (0-10V)", "Current (4-20mA)", "Modbus"})
        Me.ComboBox_Ext_Signal_Type.Location = New System.Drawing.Point(18, 26)
        Me.ComboBox_Ext_Signal_Type.Name = "ComboBox_Ext_Signal_Type"
        Me.ComboBox_Ext_Signal_Type.Size = New System.Drawing.Size(122, 24)
        Me.ComboBox_Ext_Signal_Type.TabIndex = 10
        Me.ComboBox_Ext_Signal_Type.Text = "Current (4-20mA)"
        Me.ComboBox_Ext_Signal_Type.ValueMember = "Voltage,Current,MODBUS"
        '
        'Label_Ext_Flow_Signal
        '
        Me.Label_Ext_Flow_Signal.BackColor = System.Drawing.Color.Silver
        Me.Label_Ext_Flow_Signal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Ext_Flow_Signal.Location = New System.Drawing.Point(2, 4)
        Me.Label_Ext_Flow_Signal.Name = "Label_Ext_Flow_Signal"
        Me.Label_Ext_Flow_Signal.Size = New System.Drawing.Size(169, 23)
        Me.Label_Ext_Flow_Signal.TabIndex = 159
        Me.Label_Ext_Flow_Signal.Text = "External Flow Signal"
        Me.Label_Ext_Flow_Signal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RadioButton_Linear
        '
        Me.RadioButton_Linear.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_Linear.Checked = True
        Me.RadioButton_Linear.Enabled = False
        Me.RadioButton_Linear.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_Linear.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadioButton_Linear.Location = New System.Drawing.Point(19, 54)
        Me.RadioButton_Linear.Name = "RadioButton_Linear"
        Me.RadioButton_Linear.Size = New System.Drawing.Size(18, 24)
        Me.RadioButton_Linear.TabIndex = 16
        Me.RadioButton_Linear.TabStop = True
        Me.RadioButton_Linear.UseVisualStyleBackColor = False
        '
        'Panel_Baseline
        '
        Me.Panel_Baseline.BackColor = System.Drawing.Color.Silver
        Me.Panel_Baseline.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Baseline.Controls.Add(Me.TextBox_Baseline_Time)
        Me.Panel_Baseline.Controls.Add(Me.Label27)
        Me.Panel_Baseline.Controls.Add(Me.Label_Minutes_Baseline)
        Me.Panel_Baseline.Location = New System.Drawing.Point(34, 426)
        Me.Panel_Baseline.Name = "Panel_Baseline"
        Me.Panel_Baseline.Size = New System.Drawing.Size(372, 32)
        Me.Panel_Baseline.TabIndex = 567
        Me.Panel_Baseline.Visible = False
        '
        'TextBox_Baseline_Time
        '
        Me.TextBox_Baseline_Time.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Baseline_Time.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Baseline_Time.Location = New System.Drawing.Point(229, 3)
        Me.TextBox_Baseline_Time.Name = "TextBox_Baseline_Time"
        Me.TextBox_Baseline_Time.Size = New System.Drawing.Size(40, 24)
        Me.TextBox_Baseline_Time.TabIndex = 561
        Me.TextBox_Baseline_Time.Text = "60"
        Me.TextBox_Baseline_Time.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(270, 3)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(116, 23)
        Me.Label27.TabIndex = 563
        Me.Label27.Text = "(1-60 minutes)"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Minutes_Baseline
        '
        Me.Label_Minutes_Baseline.BackColor = System.Drawing.Color.Transparent
        Me.Label_Minutes_Baseline.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Minutes_Baseline.Location = New System.Drawing.Point(7, 3)
        Me.Label_Minutes_Baseline.Name = "Label_Minutes_Baseline"
        Me.Label_Minutes_Baseline.Size = New System.Drawing.Size(230, 23)
        Me.Label_Minutes_Baseline.TabIndex = 562
        Me.Label_Minutes_Baseline.Text = "Minutes to establish the baseline"
        Me.Label_Minutes_Baseline.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RadioButton_Flow_Constant
        '
        Me.RadioButton_Flow_Constant.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_Flow_Constant.Checked = True
        Me.RadioButton_Flow_Constant.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_Flow_Constant.ForeColor = System.Drawing.Color.DarkBlue
        Me.RadioButton_Flow_Constant.Location = New System.Drawing.Point(15, 12)
        Me.RadioButton_Flow_Constant.Name = "RadioButton_Flow_Constant"
        Me.RadioButton_Flow_Constant.Size = New System.Drawing.Size(18, 24)
        Me.RadioButton_Flow_Constant.TabIndex = 8
        Me.RadioButton_Flow_Constant.TabStop = True
        Me.RadioButton_Flow_Constant.UseVisualStyleBackColor = False
        '
        'RadioButton_Flow_Internal
        '
        Me.RadioButton_Flow_Internal.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_Flow_Internal.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_Flow_Internal.ForeColor = System.Drawing.Color.Blue
        Me.RadioButton_Flow_Internal.Location = New System.Drawing.Point(195, 42)
        Me.RadioButton_Flow_Internal.Name = "RadioButton_Flow_Internal"
        Me.RadioButton_Flow_Internal.Size = New System.Drawing.Size(18, 24)
        Me.RadioButton_Flow_Internal.TabIndex = 150
        Me.RadioButton_Flow_Internal.UseVisualStyleBackColor = False
        '
        'Label_Flow_Control
        '
        Me.Label_Flow_Control.BackColor = System.Drawing.Color.Transparent
        Me.Label_Flow_Control.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Flow_Control.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label_Flow_Control.Location = New System.Drawing.Point(75, 190)
        Me.Label_Flow_Control.Name = "Label_Flow_Control"
        Me.Label_Flow_Control.Size = New System.Drawing.Size(270, 25)
        Me.Label_Flow_Control.TabIndex = 149
        Me.Label_Flow_Control.Text = "Flow Control Signal Selection"
        Me.Label_Flow_Control.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RadioButton_Flow_External
        '
        Me.RadioButton_Flow_External.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_Flow_External.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_Flow_External.ForeColor = System.Drawing.Color.Blue
        Me.RadioButton_Flow_External.Location = New System.Drawing.Point(291, 42)
        Me.RadioButton_Flow_External.Name = "RadioButton_Flow_External"
        Me.RadioButton_Flow_External.Size = New System.Drawing.Size(18, 24)
        Me.RadioButton_Flow_External.TabIndex = 151
        Me.RadioButton_Flow_External.UseVisualStyleBackColor = False
        '
        'Label_Target_Flow_Rate_Range
        '
        Me.Label_Target_Flow_Rate_Range.BackColor = System.Drawing.Color.Transparent
        Me.Label_Target_Flow_Rate_Range.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Target_Flow_Rate_Range.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label_Target_Flow_Rate_Range.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Target_Flow_Rate_Range.Location = New System.Drawing.Point(195, 22)
        Me.Label_Target_Flow_Rate_Range.Name = "Label_Target_Flow_Rate_Range"
        Me.Label_Target_Flow_Rate_Range.Size = New System.Drawing.Size(125, 17)
        Me.Label_Target_Flow_Rate_Range.TabIndex = 173
        Me.Label_Target_Flow_Rate_Range.Text = "(200 - 2000 ccm)"
        Me.Label_Target_Flow_Rate_Range.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Target_Flow_Rate
        '
        Me.TextBox_Target_Flow_Rate.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Target_Flow_Rate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Target_Flow_Rate.Location = New System.Drawing.Point(323, 6)
        Me.TextBox_Target_Flow_Rate.Name = "TextBox_Target_Flow_Rate"
        Me.TextBox_Target_Flow_Rate.Size = New System.Drawing.Size(38, 23)
        Me.TextBox_Target_Flow_Rate.TabIndex = 9
        Me.TextBox_Target_Flow_Rate.Text = "500"
        '
        'Label_Profile
        '
        Me.Label_Profile.BackColor = System.Drawing.Color.Transparent
        Me.Label_Profile.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Profile.ForeColor = System.Drawing.Color.Maroon
        Me.Label_Profile.Location = New System.Drawing.Point(148, 472)
        Me.Label_Profile.Name = "Label_Profile"
        Me.Label_Profile.Size = New System.Drawing.Size(526, 20)
        Me.Label_Profile.TabIndex = 176
        Me.Label_Profile.Text = "Test"
        Me.Label_Profile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Profile_Name
        '
        Me.Label_Profile_Name.BackColor = System.Drawing.Color.Transparent
        Me.Label_Profile_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Profile_Name.ForeColor = System.Drawing.Color.Maroon
        Me.Label_Profile_Name.Location = New System.Drawing.Point(32, 468)
        Me.Label_Profile_Name.Name = "Label_Profile_Name"
        Me.Label_Profile_Name.Size = New System.Drawing.Size(127, 28)
        Me.Label_Profile_Name.TabIndex = 175
        Me.Label_Profile_Name.Text = "Current Profile:"
        Me.Label_Profile_Name.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Probe_Set_Temp
        '
        Me.TextBox_Probe_Set_Temp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Probe_Set_Temp.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Probe_Set_Temp.Location = New System.Drawing.Point(351, 104)
        Me.TextBox_Probe_Set_Temp.Name = "TextBox_Probe_Set_Temp"
        Me.TextBox_Probe_Set_Temp.Size = New System.Drawing.Size(40, 23)
        Me.TextBox_Probe_Set_Temp.TabIndex = 6
        Me.TextBox_Probe_Set_Temp.Text = "250"
        '
        'Label_Trap_n_Prob_Temp
        '
        Me.Label_Trap_n_Prob_Temp.BackColor = System.Drawing.Color.Transparent
        Me.Label_Trap_n_Prob_Temp.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Trap_n_Prob_Temp.ForeColor = System.Drawing.Color.Black
        Me.Label_Trap_n_Prob_Temp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Trap_n_Prob_Temp.Location = New System.Drawing.Point(12, 104)
        Me.Label_Trap_n_Prob_Temp.Name = "Label_Trap_n_Prob_Temp"
        Me.Label_Trap_n_Prob_Temp.Size = New System.Drawing.Size(338, 23)
        Me.Label_Trap_n_Prob_Temp.TabIndex = 177
        Me.Label_Trap_n_Prob_Temp.Text = "Trap and Probe Heaters Temperature C°"
        Me.Label_Trap_n_Prob_Temp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Chiller_Set_Temp
        '
        Me.TextBox_Chiller_Set_Temp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Chiller_Set_Temp.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Chiller_Set_Temp.Location = New System.Drawing.Point(650, 104)
        Me.TextBox_Chiller_Set_Temp.Name = "TextBox_Chiller_Set_Temp"
        Me.TextBox_Chiller_Set_Temp.Size = New System.Drawing.Size(30, 23)
        Me.TextBox_Chiller_Set_Temp.TabIndex = 7
        Me.TextBox_Chiller_Set_Temp.Text = "34"
        '
        'Label_Chiller_Temp
        '
        Me.Label_Chiller_Temp.BackColor = System.Drawing.Color.Transparent
        Me.Label_Chiller_Temp.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Chiller_Temp.ForeColor = System.Drawing.Color.Black
        Me.Label_Chiller_Temp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Chiller_Temp.Location = New System.Drawing.Point(460, 104)
        Me.Label_Chiller_Temp.Name = "Label_Chiller_Temp"
        Me.Label_Chiller_Temp.Size = New System.Drawing.Size(188, 23)
        Me.Label_Chiller_Temp.TabIndex = 179
        Me.Label_Chiller_Temp.Text = "Chiller Temperature F°"
        Me.Label_Chiller_Temp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button_MainMenu
        '
        Me.Button_MainMenu.BackColor = System.Drawing.Color.NavajoWhite
        Me.Button_MainMenu.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MainMenu.ForeColor = System.Drawing.Color.Black
        Me.Button_MainMenu.Location = New System.Drawing.Point(437, 510)
        Me.Button_MainMenu.Name = "Button_MainMenu"
        Me.Button_MainMenu.Size = New System.Drawing.Size(90, 26)
        Me.Button_MainMenu.TabIndex = 180
        Me.Button_MainMenu.Text = "Main Menu"
        Me.Button_MainMenu.UseVisualStyleBackColor = False
        '
        'Label_Use_Porportional
        '
        Me.Label_Use_Porportional.BackColor = System.Drawing.Color.Transparent
        Me.Label_Use_Porportional.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Use_Porportional.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_Use_Porportional.Location = New System.Drawing.Point(5, 42)
        Me.Label_Use_Porportional.Name = "Label_Use_Porportional"
        Me.Label_Use_Porportional.Size = New System.Drawing.Size(184, 23)
        Me.Label_Use_Porportional.TabIndex = 551
        Me.Label_Use_Porportional.Text = "or Use Proportional ->"
        Me.Label_Use_Porportional.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Stack_Moisture
        '
        Me.Label_Stack_Moisture.BackColor = System.Drawing.Color.Transparent
        Me.Label_Stack_Moisture.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Stack_Moisture.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label_Stack_Moisture.Location = New System.Drawing.Point(534, 192)
        Me.Label_Stack_Moisture.Name = "Label_Stack_Moisture"
        Me.Label_Stack_Moisture.Size = New System.Drawing.Size(194, 25)
        Me.Label_Stack_Moisture.TabIndex = 553
        Me.Label_Stack_Moisture.Text = "Stack Moisture"
        Me.Label_Stack_Moisture.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RadioButton_MAC_Const
        '
        Me.RadioButton_MAC_Const.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_MAC_Const.Checked = True
        Me.RadioButton_MAC_Const.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_MAC_Const.ForeColor = System.Drawing.Color.DarkBlue
        Me.RadioButton_MAC_Const.Location = New System.Drawing.Point(8, 6)
        Me.RadioButton_MAC_Const.Name = "RadioButton_MAC_Const"
        Me.RadioButton_MAC_Const.Size = New System.Drawing.Size(18, 24)
        Me.RadioButton_MAC_Const.TabIndex = 554
        Me.RadioButton_MAC_Const.TabStop = True
        Me.RadioButton_MAC_Const.UseVisualStyleBackColor = False
        '
        'RadioButton_MAC_Ext
        '
        Me.RadioButton_MAC_Ext.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_MAC_Ext.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_MAC_Ext.ForeColor = System.Drawing.Color.DarkBlue
        Me.RadioButton_MAC_Ext.Location = New System.Drawing.Point(8, 35)
        Me.RadioButton_MAC_Ext.Name = "RadioButton_MAC_Ext"
        Me.RadioButton_MAC_Ext.Size = New System.Drawing.Size(18, 24)
        Me.RadioButton_MAC_Ext.TabIndex = 555
        Me.RadioButton_MAC_Ext.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.Label_RadioButton_MAC_Ext)
        Me.Panel2.Controls.Add(Me.Label_RadioButton_MAC_Const)
        Me.Panel2.Controls.Add(Me.RadioButton_MAC_Const)
        Me.Panel2.Controls.Add(Me.RadioButton_MAC_Ext)
        Me.Panel2.Location = New System.Drawing.Point(433, 223)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(177, 60)
        Me.Panel2.TabIndex = 556
        '
        'Label_RadioButton_MAC_Ext
        '
        Me.Label_RadioButton_MAC_Ext.BackColor = System.Drawing.Color.Transparent
        Me.Label_RadioButton_MAC_Ext.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_RadioButton_MAC_Ext.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_RadioButton_MAC_Ext.Location = New System.Drawing.Point(24, 36)
        Me.Label_RadioButton_MAC_Ext.Name = "Label_RadioButton_MAC_Ext"
        Me.Label_RadioButton_MAC_Ext.Size = New System.Drawing.Size(160, 18)
        Me.Label_RadioButton_MAC_Ext.TabIndex = 655
        Me.Label_RadioButton_MAC_Ext.Text = "Use External Input"
        Me.Label_RadioButton_MAC_Ext.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_RadioButton_MAC_Const
        '
        Me.Label_RadioButton_MAC_Const.BackColor = System.Drawing.Color.Transparent
        Me.Label_RadioButton_MAC_Const.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_RadioButton_MAC_Const.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_RadioButton_MAC_Const.Location = New System.Drawing.Point(24, 8)
        Me.Label_RadioButton_MAC_Const.Name = "Label_RadioButton_MAC_Const"
        Me.Label_RadioButton_MAC_Const.Size = New System.Drawing.Size(160, 18)
        Me.Label_RadioButton_MAC_Const.TabIndex = 654
        Me.Label_RadioButton_MAC_Const.Text = "Use Constant Value"
        Me.Label_RadioButton_MAC_Const.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_MAC_Const
        '
        Me.TextBox_MAC_Const.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_MAC_Const.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_MAC_Const.Location = New System.Drawing.Point(623, 230)
        Me.TextBox_MAC_Const.Name = "TextBox_MAC_Const"
        Me.TextBox_MAC_Const.Size = New System.Drawing.Size(36, 23)
        Me.TextBox_MAC_Const.TabIndex = 558
        Me.TextBox_MAC_Const.Text = "12.9"
        '
        'Label_MAC_Unit
        '
        Me.Label_MAC_Unit.BackColor = System.Drawing.Color.Transparent
        Me.Label_MAC_Unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_MAC_Unit.Location = New System.Drawing.Point(657, 231)
        Me.Label_MAC_Unit.Name = "Label_MAC_Unit"
        Me.Label_MAC_Unit.Size = New System.Drawing.Size(64, 21)
        Me.Label_MAC_Unit.TabIndex = 558
        Me.Label_MAC_Unit.Text = "% (nn.nn)"
        Me.Label_MAC_Unit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Moist_Scaling
        '
        Me.Label_Moist_Scaling.BackColor = System.Drawing.Color.Silver
        Me.Label_Moist_Scaling.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Moist_Scaling.Location = New System.Drawing.Point(201, 1)
        Me.Label_Moist_Scaling.Name = "Label_Moist_Scaling"
        Me.Label_Moist_Scaling.Size = New System.Drawing.Size(124, 23)
        Me.Label_Moist_Scaling.TabIndex = 163
        Me.Label_Moist_Scaling.Text = "Scaling"
        Me.Label_Moist_Scaling.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_MAC_Input_Lo_Translated
        '
        Me.TextBox_MAC_Input_Lo_Translated.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_MAC_Input_Lo_Translated.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_MAC_Input_Lo_Translated.Location = New System.Drawing.Point(254, 60)
        Me.TextBox_MAC_Input_Lo_Translated.Name = "TextBox_MAC_Input_Lo_Translated"
        Me.TextBox_MAC_Input_Lo_Translated.Size = New System.Drawing.Size(40, 23)
        Me.TextBox_MAC_Input_Lo_Translated.TabIndex = 11
        Me.TextBox_MAC_Input_Lo_Translated.Text = "0"
        Me.TextBox_MAC_Input_Lo_Translated.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ComboBox_MAC_Signal_Type
        '
        Me.ComboBox_MAC_Signal_Type.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ComboBox_MAC_Signal_Type.DisplayMember = "0-5VDC, 0-10VDC"
        Me.ComboBox_MAC_Signal_Type.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_MAC_Signal_Type.ItemHeight = 16
        Me.ComboBox_MAC_Signal_Type.Items.AddRange(New Object() {"Voltage (0-10V)", "Current (4-20mA)", "Modbus"})
        Me.ComboBox_MAC_Signal_Type.Location = New System.Drawing.Point(18, 26)
        Me.ComboBox_MAC_Signal_Type.Name = "ComboBox_MAC_Signal_Type"
        Me.ComboBox_MAC_Signal_Type.Size = New System.Drawing.Size(122, 24)
        Me.ComboBox_MAC_Signal_Type.TabIndex = 10
        Me.ComboBox_MAC_Signal_Type.Text = "Current (4-20mA)"
        Me.ComboBox_MAC_Signal_Type.ValueMember = "Voltage,Current,MODBUS"
        '
        'Label_Moisture_Signal
        '
        Me.Label_Moisture_Signal.BackColor = System.Drawing.Color.Silver
        Me.Label_Moisture_Signal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Moisture_Signal.Location = New System.Drawing.Point(4, 2)
        Me.Label_Moisture_Signal.Name = "Label_Moisture_Signal"
        Me.Label_Moisture_Signal.Size = New System.Drawing.Size(176, 23)
        Me.Label_Moisture_Signal.TabIndex = 159
        Me.Label_Moisture_Signal.Text = "Ext. Moisture Signal"
        Me.Label_Moisture_Signal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Mac_2
        '
        Me.Label_Mac_2.BackColor = System.Drawing.Color.Silver
        Me.Label_Mac_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Mac_2.Location = New System.Drawing.Point(234, 90)
        Me.Label_Mac_2.Name = "Label_Mac_2"
        Me.Label_Mac_2.Size = New System.Drawing.Size(12, 23)
        Me.Label_Mac_2.TabIndex = 85
        Me.Label_Mac_2.Text = "="
        Me.Label_Mac_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_MAC_Input_Lo
        '
        Me.TextBox_MAC_Input_Lo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_MAC_Input_Lo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_MAC_Input_Lo.Location = New System.Drawing.Point(183, 60)
        Me.TextBox_MAC_Input_Lo.Name = "TextBox_MAC_Input_Lo"
        Me.TextBox_MAC_Input_Lo.Size = New System.Drawing.Size(40, 23)
        Me.TextBox_MAC_Input_Lo.TabIndex = 10
        Me.TextBox_MAC_Input_Lo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_MAC_Input_Lo.WordWrap = False
        '
        'Label_Mac_1
        '
        Me.Label_Mac_1.BackColor = System.Drawing.Color.Silver
        Me.Label_Mac_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Mac_1.Location = New System.Drawing.Point(234, 60)
        Me.Label_Mac_1.Name = "Label_Mac_1"
        Me.Label_Mac_1.Size = New System.Drawing.Size(12, 23)
        Me.Label_Mac_1.TabIndex = 81
        Me.Label_Mac_1.Text = "="
        Me.Label_Mac_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_MAC_Input_Hi_Translated
        '
        Me.TextBox_MAC_Input_Hi_Translated.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_MAC_Input_Hi_Translated.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_MAC_Input_Hi_Translated.Location = New System.Drawing.Point(254, 90)
        Me.TextBox_MAC_Input_Hi_Translated.Name = "TextBox_MAC_Input_Hi_Translated"
        Me.TextBox_MAC_Input_Hi_Translated.Size = New System.Drawing.Size(40, 23)
        Me.TextBox_MAC_Input_Hi_Translated.TabIndex = 15
        Me.TextBox_MAC_Input_Hi_Translated.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Mac_Hi
        '
        Me.Label_Mac_Hi.BackColor = System.Drawing.Color.Silver
        Me.Label_Mac_Hi.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Mac_Hi.Location = New System.Drawing.Point(133, 60)
        Me.Label_Mac_Hi.Name = "Label_Mac_Hi"
        Me.Label_Mac_Hi.Size = New System.Drawing.Size(42, 23)
        Me.Label_Mac_Hi.TabIndex = 79
        Me.Label_Mac_Hi.Text = "Lo"
        Me.Label_Mac_Hi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_MAC_Input_Hi
        '
        Me.TextBox_MAC_Input_Hi.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_MAC_Input_Hi.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_MAC_Input_Hi.Location = New System.Drawing.Point(183, 90)
        Me.TextBox_MAC_Input_Hi.Name = "TextBox_MAC_Input_Hi"
        Me.TextBox_MAC_Input_Hi.Size = New System.Drawing.Size(40, 23)
        Me.TextBox_MAC_Input_Hi.TabIndex = 14
        Me.TextBox_MAC_Input_Hi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Mac_Lo
        '
        Me.Label_Mac_Lo.BackColor = System.Drawing.Color.Silver
        Me.Label_Mac_Lo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Mac_Lo.Location = New System.Drawing.Point(115, 90)
        Me.Label_Mac_Lo.Name = "Label_Mac_Lo"
        Me.Label_Mac_Lo.Size = New System.Drawing.Size(58, 23)
        Me.Label_Mac_Lo.TabIndex = 83
        Me.Label_Mac_Lo.Text = "Hi"
        Me.Label_Mac_Lo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_MAC
        '
        Me.Panel_MAC.BackColor = System.Drawing.Color.Silver
        Me.Panel_MAC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_MAC.Controls.Add(Me.Label_Moist_Scaling)
        Me.Panel_MAC.Controls.Add(Me.TextBox_MAC_Input_Lo_Translated)
        Me.Panel_MAC.Controls.Add(Me.Label_MAC_Percent)
        Me.Panel_MAC.Controls.Add(Me.TextBox_MAC_Input_Lo)
        Me.Panel_MAC.Controls.Add(Me.Label_MAC_VA)
        Me.Panel_MAC.Controls.Add(Me.ComboBox_MAC_Signal_Type)
        Me.Panel_MAC.Controls.Add(Me.Label_Moisture_Signal)
        Me.Panel_MAC.Controls.Add(Me.Label_Mac_2)
        Me.Panel_MAC.Controls.Add(Me.Label_Mac_1)
        Me.Panel_MAC.Controls.Add(Me.TextBox_MAC_Input_Hi_Translated)
        Me.Panel_MAC.Controls.Add(Me.Label_Mac_Hi)
        Me.Panel_MAC.Controls.Add(Me.TextBox_MAC_Input_Hi)
        Me.Panel_MAC.Controls.Add(Me.Label_Mac_Lo)
        Me.Panel_MAC.Location = New System.Drawing.Point(441, 291)
        Me.Panel_MAC.Name = "Panel_MAC"
        Me.Panel_MAC.Size = New System.Drawing.Size(318, 134)
        Me.Panel_MAC.TabIndex = 557
        Me.Panel_MAC.Visible = False
        '
        'Label_MAC_Percent
        '
        Me.Label_MAC_Percent.BackColor = System.Drawing.Color.Silver
        Me.Label_MAC_Percent.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_MAC_Percent.Location = New System.Drawing.Point(249, 25)
        Me.Label_MAC_Percent.Name = "Label_MAC_Percent"
        Me.Label_MAC_Percent.Size = New System.Drawing.Size(48, 35)
        Me.Label_MAC_Percent.TabIndex = 165
        Me.Label_MAC_Percent.Text = "% (nn.nn)"
        Me.Label_MAC_Percent.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_MAC_VA
        '
        Me.Label_MAC_VA.BackColor = System.Drawing.Color.Silver
        Me.Label_MAC_VA.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_MAC_VA.Location = New System.Drawing.Point(151, 18)
        Me.Label_MAC_VA.Name = "Label_MAC_VA"
        Me.Label_MAC_VA.Size = New System.Drawing.Size(74, 47)
        Me.Label_MAC_VA.TabIndex = 164
        Me.Label_MAC_VA.Text = "Volt or mA (nn.nn)"
        Me.Label_MAC_VA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label35.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label35.Location = New System.Drawing.Point(684, 103)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(50, 23)
        Me.Label35.TabIndex = 560
        Me.Label35.Text = "(nn)"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label37.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label37.Location = New System.Drawing.Point(391, 105)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(79, 23)
        Me.Label37.TabIndex = 559
        Me.Label37.Text = "(100-999)"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 200
        '
        'Panel_Flow_Type
        '
        Me.Panel_Flow_Type.BackColor = System.Drawing.Color.Transparent
        Me.Panel_Flow_Type.Controls.Add(Me.Panel5)
        Me.Panel_Flow_Type.Controls.Add(Me.Label_RadioButton_Flow_External)
        Me.Panel_Flow_Type.Controls.Add(Me.Label_RadioButton_Flow_Internal)
        Me.Panel_Flow_Type.Controls.Add(Me.Label_RadioButton_Flow_Constant)
        Me.Panel_Flow_Type.Controls.Add(Me.Label_Target_Flow_Rate_Range)
        Me.Panel_Flow_Type.Controls.Add(Me.RadioButton_Flow_External)
        Me.Panel_Flow_Type.Controls.Add(Me.RadioButton_Flow_Internal)
        Me.Panel_Flow_Type.Controls.Add(Me.Label_Use_Porportional)
        Me.Panel_Flow_Type.Controls.Add(Me.RadioButton_Flow_Constant)
        Me.Panel_Flow_Type.Controls.Add(Me.TextBox_Target_Flow_Rate)
        Me.Panel_Flow_Type.Controls.Add(Me.Label_Target_Flow_Rate)
        Me.Panel_Flow_Type.Location = New System.Drawing.Point(30, 217)
        Me.Panel_Flow_Type.Name = "Panel_Flow_Type"
        Me.Panel_Flow_Type.Size = New System.Drawing.Size(382, 70)
        Me.Panel_Flow_Type.TabIndex = 565
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Black
        Me.Panel5.Location = New System.Drawing.Point(25, 38)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(150, 1)
        Me.Panel5.TabIndex = 658
        '
        'Label_RadioButton_Flow_External
        '
        Me.Label_RadioButton_Flow_External.BackColor = System.Drawing.Color.Transparent
        Me.Label_RadioButton_Flow_External.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_RadioButton_Flow_External.ForeColor = System.Drawing.Color.Blue
        Me.Label_RadioButton_Flow_External.Location = New System.Drawing.Point(307, 42)
        Me.Label_RadioButton_Flow_External.Name = "Label_RadioButton_Flow_External"
        Me.Label_RadioButton_Flow_External.Size = New System.Drawing.Size(71, 23)
        Me.Label_RadioButton_Flow_External.TabIndex = 655
        Me.Label_RadioButton_Flow_External.Text = "External"
        Me.Label_RadioButton_Flow_External.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_RadioButton_Flow_Internal
        '
        Me.Label_RadioButton_Flow_Internal.BackColor = System.Drawing.Color.Transparent
        Me.Label_RadioButton_Flow_Internal.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_RadioButton_Flow_Internal.ForeColor = System.Drawing.Color.Blue
        Me.Label_RadioButton_Flow_Internal.Location = New System.Drawing.Point(212, 42)
        Me.Label_RadioButton_Flow_Internal.Name = "Label_RadioButton_Flow_Internal"
        Me.Label_RadioButton_Flow_Internal.Size = New System.Drawing.Size(71, 23)
        Me.Label_RadioButton_Flow_Internal.TabIndex = 654
        Me.Label_RadioButton_Flow_Internal.Text = "Delta_P"
        Me.Label_RadioButton_Flow_Internal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_RadioButton_Flow_Constant
        '
        Me.Label_RadioButton_Flow_Constant.BackColor = System.Drawing.Color.Transparent
        Me.Label_RadioButton_Flow_Constant.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_RadioButton_Flow_Constant.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_RadioButton_Flow_Constant.Location = New System.Drawing.Point(31, 12)
        Me.Label_RadioButton_Flow_Constant.Name = "Label_RadioButton_Flow_Constant"
        Me.Label_RadioButton_Flow_Constant.Size = New System.Drawing.Size(143, 23)
        Me.Label_RadioButton_Flow_Constant.TabIndex = 654
        Me.Label_RadioButton_Flow_Constant.Text = "Use Constant ->"
        Me.Label_RadioButton_Flow_Constant.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_No_MAC_Display
        '
        Me.CheckBox_No_MAC_Display.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_No_MAC_Display.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.CheckBox_No_MAC_Display.ForeColor = System.Drawing.Color.DarkBlue
        Me.CheckBox_No_MAC_Display.Location = New System.Drawing.Point(624, 260)
        Me.CheckBox_No_MAC_Display.Name = "CheckBox_No_MAC_Display"
        Me.CheckBox_No_MAC_Display.Size = New System.Drawing.Size(18, 24)
        Me.CheckBox_No_MAC_Display.TabIndex = 566
        Me.CheckBox_No_MAC_Display.UseVisualStyleBackColor = False
        '
        'Label_External_Pause
        '
        Me.Label_External_Pause.BackColor = System.Drawing.Color.Transparent
        Me.Label_External_Pause.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_External_Pause.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_External_Pause.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_External_Pause.Location = New System.Drawing.Point(-11, 0)
        Me.Label_External_Pause.Name = "Label_External_Pause"
        Me.Label_External_Pause.Size = New System.Drawing.Size(151, 23)
        Me.Label_External_Pause.TabIndex = 568
        Me.Label_External_Pause.Text = "External Pause:"
        Me.Label_External_Pause.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Ext_Pause
        '
        Me.Panel_Ext_Pause.BackColor = System.Drawing.Color.Transparent
        Me.Panel_Ext_Pause.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Ext_Pause.Controls.Add(Me.Label_RadioButton_Ext_Pause_Open)
        Me.Panel_Ext_Pause.Controls.Add(Me.Label_RadioButton_Ext_Pause_Short)
        Me.Panel_Ext_Pause.Controls.Add(Me.Label_RadioButton_Ext_Pause_Disabled)
        Me.Panel_Ext_Pause.Controls.Add(Me.RadioButton_Ext_Pause_Open)
        Me.Panel_Ext_Pause.Controls.Add(Me.RadioButton_Ext_Pause_Short)
        Me.Panel_Ext_Pause.Controls.Add(Me.RadioButton_Ext_Pause_Disabled)
        Me.Panel_Ext_Pause.Controls.Add(Me.Label_External_Pause)
        Me.Panel_Ext_Pause.Controls.Add(Me.Label9)
        Me.Panel_Ext_Pause.Location = New System.Drawing.Point(33, 147)
        Me.Panel_Ext_Pause.Name = "Panel_Ext_Pause"
        Me.Panel_Ext_Pause.Size = New System.Drawing.Size(726, 26)
        Me.Panel_Ext_Pause.TabIndex = 569
        '
        'Label_RadioButton_Ext_Pause_Open
        '
        Me.Label_RadioButton_Ext_Pause_Open.BackColor = System.Drawing.Color.Transparent
        Me.Label_RadioButton_Ext_Pause_Open.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_RadioButton_Ext_Pause_Open.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_RadioButton_Ext_Pause_Open.Location = New System.Drawing.Point(501, -1)
        Me.Label_RadioButton_Ext_Pause_Open.Name = "Label_RadioButton_Ext_Pause_Open"
        Me.Label_RadioButton_Ext_Pause_Open.Size = New System.Drawing.Size(215, 23)
        Me.Label_RadioButton_Ext_Pause_Open.TabIndex = 655
        Me.Label_RadioButton_Ext_Pause_Open.Text = "When contacts are opened."
        Me.Label_RadioButton_Ext_Pause_Open.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_RadioButton_Ext_Pause_Short
        '
        Me.Label_RadioButton_Ext_Pause_Short.BackColor = System.Drawing.Color.Transparent
        Me.Label_RadioButton_Ext_Pause_Short.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_RadioButton_Ext_Pause_Short.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_RadioButton_Ext_Pause_Short.Location = New System.Drawing.Point(266, -1)
        Me.Label_RadioButton_Ext_Pause_Short.Name = "Label_RadioButton_Ext_Pause_Short"
        Me.Label_RadioButton_Ext_Pause_Short.Size = New System.Drawing.Size(214, 23)
        Me.Label_RadioButton_Ext_Pause_Short.TabIndex = 654
        Me.Label_RadioButton_Ext_Pause_Short.Text = "When contacts are shorted"
        Me.Label_RadioButton_Ext_Pause_Short.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_RadioButton_Ext_Pause_Disabled
        '
        Me.Label_RadioButton_Ext_Pause_Disabled.BackColor = System.Drawing.Color.Transparent
        Me.Label_RadioButton_Ext_Pause_Disabled.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_RadioButton_Ext_Pause_Disabled.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_RadioButton_Ext_Pause_Disabled.Location = New System.Drawing.Point(166, 0)
        Me.Label_RadioButton_Ext_Pause_Disabled.Name = "Label_RadioButton_Ext_Pause_Disabled"
        Me.Label_RadioButton_Ext_Pause_Disabled.Size = New System.Drawing.Size(72, 23)
        Me.Label_RadioButton_Ext_Pause_Disabled.TabIndex = 655
        Me.Label_RadioButton_Ext_Pause_Disabled.Text = "Disable"
        Me.Label_RadioButton_Ext_Pause_Disabled.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RadioButton_Ext_Pause_Open
        '
        Me.RadioButton_Ext_Pause_Open.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_Ext_Pause_Open.ForeColor = System.Drawing.Color.DarkGreen
        Me.RadioButton_Ext_Pause_Open.Location = New System.Drawing.Point(486, 0)
        Me.RadioButton_Ext_Pause_Open.Name = "RadioButton_Ext_Pause_Open"
        Me.RadioButton_Ext_Pause_Open.Size = New System.Drawing.Size(18, 24)
        Me.RadioButton_Ext_Pause_Open.TabIndex = 2
        '
        'RadioButton_Ext_Pause_Short
        '
        Me.RadioButton_Ext_Pause_Short.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_Ext_Pause_Short.ForeColor = System.Drawing.Color.DarkGreen
        Me.RadioButton_Ext_Pause_Short.Location = New System.Drawing.Point(251, -1)
        Me.RadioButton_Ext_Pause_Short.Name = "RadioButton_Ext_Pause_Short"
        Me.RadioButton_Ext_Pause_Short.Size = New System.Drawing.Size(18, 24)
        Me.RadioButton_Ext_Pause_Short.TabIndex = 1
        '
        'RadioButton_Ext_Pause_Disabled
        '
        Me.RadioButton_Ext_Pause_Disabled.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_Ext_Pause_Disabled.ForeColor = System.Drawing.Color.DarkGreen
        Me.RadioButton_Ext_Pause_Disabled.Location = New System.Drawing.Point(152, 0)
        Me.RadioButton_Ext_Pause_Disabled.Name = "RadioButton_Ext_Pause_Disabled"
        Me.RadioButton_Ext_Pause_Disabled.Size = New System.Drawing.Size(18, 24)
        Me.RadioButton_Ext_Pause_Disabled.TabIndex = 0
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(10, 6)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(132, 23)
        Me.Label9.TabIndex = 568
        Me.Label9.Text = "External Pause:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Note
        '
        Me.Label_Note.BackColor = System.Drawing.Color.Transparent
        Me.Label_Note.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Note.ForeColor = System.Drawing.Color.DeepPink
        Me.Label_Note.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Note.Location = New System.Drawing.Point(38, 506)
        Me.Label_Note.Name = "Label_Note"
        Me.Label_Note.Size = New System.Drawing.Size(364, 29)
        Me.Label_Note.TabIndex = 571
        Me.Label_Note.Text = "*NOTE:  The Unit SHOULD include the scaling factor such as X10 or ÷10 to refect t" & _
        "he proper scaling factor.  Valid values for Span is 1 to 9999."
        Me.Label_Note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_Help_Me
        '
        Me.Button_Help_Me.BackColor = System.Drawing.Color.Honeydew
        Me.Button_Help_Me.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Help_Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Help_Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_Help_Me.Location = New System.Drawing.Point(691, 484)
        Me.Button_Help_Me.Name = "Button_Help_Me"
        Me.Button_Help_Me.Size = New System.Drawing.Size(69, 22)
        Me.Button_Help_Me.TabIndex = 652
        Me.Button_Help_Me.Text = "Help"
        Me.Button_Help_Me.UseVisualStyleBackColor = False
        '
        'Label_CheckBox_No_MAC_Display
        '
        Me.Label_CheckBox_No_MAC_Display.BackColor = System.Drawing.Color.Transparent
        Me.Label_CheckBox_No_MAC_Display.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_CheckBox_No_MAC_Display.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_CheckBox_No_MAC_Display.Location = New System.Drawing.Point(637, 262)
        Me.Label_CheckBox_No_MAC_Display.Name = "Label_CheckBox_No_MAC_Display"
        Me.Label_CheckBox_No_MAC_Display.Size = New System.Drawing.Size(122, 18)
        Me.Label_CheckBox_No_MAC_Display.TabIndex = 656
        Me.Label_CheckBox_No_MAC_Display.Text = "No Moisture Display"
        Me.Label_CheckBox_No_MAC_Display.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_Vertical_Line
        '
        Me.Panel_Vertical_Line.BackColor = System.Drawing.Color.Black
        Me.Panel_Vertical_Line.Location = New System.Drawing.Point(423, 223)
        Me.Panel_Vertical_Line.Name = "Panel_Vertical_Line"
        Me.Panel_Vertical_Line.Size = New System.Drawing.Size(1, 235)
        Me.Panel_Vertical_Line.TabIndex = 657
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.NavajoWhite
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(689, 510)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 26)
        Me.Button1.TabIndex = 662
        Me.Button1.Text = " Next  >"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Sample5
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(784, 537)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel_Vertical_Line)
        Me.Controls.Add(Me.Label_CheckBox_No_MAC_Display)
        Me.Controls.Add(Me.Button_Help_Me)
        Me.Controls.Add(Me.Button_MainMenu)
        Me.Controls.Add(Me.Label_Note)
        Me.Controls.Add(Me.Panel_Ext_Pause)
        Me.Controls.Add(Me.CheckBox_No_MAC_Display)
        Me.Controls.Add(Me.Panel_Flow_Type)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label_Stack_Moisture)
        Me.Controls.Add(Me.Panel_MAC)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.TextBox_Chiller_Set_Temp)
        Me.Controls.Add(Me.TextBox_Probe_Set_Temp)
        Me.Controls.Add(Me.TextBox_Zero_Inter_Pitot)
        Me.Controls.Add(Me.TextBox_MAC_Const)
        Me.Controls.Add(Me.Label_Chiller_Temp)
        Me.Controls.Add(Me.Label_Trap_n_Prob_Temp)
        Me.Controls.Add(Me.Label_Profile)
        Me.Controls.Add(Me.Label_Profile_Name)
        Me.Controls.Add(Me.Panel_Data_Translations)
        Me.Controls.Add(Me.Label_Flow_Control)
        Me.Controls.Add(Me.AlarmInfo)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.BtnPrev)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label_MAC_Unit)
        Me.Controls.Add(Me.Panel_Baseline)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(800, 575)
        Me.MinimumSize = New System.Drawing.Size(800, 575)
        Me.Name = "Sample5"
        Me.Text = "XC6000-Test Setup"
        Me.Panel_Data_Translations.ResumeLayout(False)
        Me.Panel_Data_Translations.PerformLayout()
        Me.Panel_Pitot_Coef.ResumeLayout(False)
        Me.Panel_Pitot_Coef.PerformLayout()
        Me.GroupBox_Scaling.ResumeLayout(False)
        Me.GroupBox_Scaling.PerformLayout()
        Me.Panel_Baseline.ResumeLayout(False)
        Me.Panel_Baseline.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel_MAC.ResumeLayout(False)
        Me.Panel_MAC.PerformLayout()
        Me.Panel_Flow_Type.ResumeLayout(False)
        Me.Panel_Flow_Type.PerformLayout()
        Me.Panel_Ext_Pause.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region


End Class
