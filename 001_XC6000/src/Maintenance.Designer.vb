<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Maintenance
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
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label_Counter As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label_Temp_Raw1 As System.Windows.Forms.Label
    Friend WithEvents Label_Temp_Raw2 As System.Windows.Forms.Label
    Friend WithEvents Label_Temp_Raw3 As System.Windows.Forms.Label
    Friend WithEvents Label_Temp_Raw4 As System.Windows.Forms.Label
    Friend WithEvents Label_Temp_Raw5 As System.Windows.Forms.Label
    Friend WithEvents Label_Temp_Raw6 As System.Windows.Forms.Label
    Friend WithEvents Label_Temp_Raw7 As System.Windows.Forms.Label
    Friend WithEvents Label_Temp_Raw8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label0 As System.Windows.Forms.Label
    Friend WithEvents Timer_Update As System.Windows.Forms.Timer
    Friend WithEvents TextBox_InString As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button_Read_fLASH_Block As System.Windows.Forms.Button
    Friend WithEvents Button_Read_RAM_Block As System.Windows.Forms.Button
    Friend WithEvents Button_Init_Config As System.Windows.Forms.Button
    Friend WithEvents Button_Write_RAM As System.Windows.Forms.Button
    Friend WithEvents Button_Read_RAM As System.Windows.Forms.Button
    Friend WithEvents TextBox_Expected As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_OutString As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Button_Mode_Auto As System.Windows.Forms.Button
    Friend WithEvents Button_Mode_Manual As System.Windows.Forms.Button
    Friend WithEvents Button_TEST As System.Windows.Forms.Button
    Friend WithEvents Button_End As System.Windows.Forms.Button
    Friend WithEvents Button_REBOOT As System.Windows.Forms.Button
    Friend WithEvents Button_Monitor_Screen As System.Windows.Forms.Button
    Friend WithEvents Button_Cal As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Button_Init_LBlock As System.Windows.Forms.Button
    Friend WithEvents Button_Send_LBlock As System.Windows.Forms.Button
    Friend WithEvents Button_Verify_LBlock As System.Windows.Forms.Button
    Friend WithEvents Button_LLeft As System.Windows.Forms.Button
    Friend WithEvents Button_ASCII As System.Windows.Forms.Button
    Friend WithEvents Button_ADC_Conv As System.Windows.Forms.Button
    Friend WithEvents Button_ViewLogs As System.Windows.Forms.Button
    Friend WithEvents Button_Reset As System.Windows.Forms.Button
    Friend WithEvents Button_Set_LED As System.Windows.Forms.Button
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label_Stat_Retries As System.Windows.Forms.Label
    Friend WithEvents Label_Block_Sent As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label_Lblock_Err As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label_Ack_Block_Good As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label_ADC_Block_Good As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label_Huge_Block_Good As System.Windows.Forms.Label
    Friend WithEvents Label_Huge_Block_CS As System.Windows.Forms.Label
    Friend WithEvents Label_Large_Block_CS As System.Windows.Forms.Label
    Friend WithEvents Label_Large_Block_Short As System.Windows.Forms.Label
    Friend WithEvents Label_Large_Block_Good As System.Windows.Forms.Label
    Friend WithEvents Label_Ack_Block_CS As System.Windows.Forms.Label
    Friend WithEvents Label_ADC_Block_CS As System.Windows.Forms.Label
    Friend WithEvents Label_Huge_Block_Short As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label_LEN_Gs_Inbound As System.Windows.Forms.Label
    Friend WithEvents Label36a As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Button_Stat_Screen As System.Windows.Forms.Button
    Friend WithEvents Button_Reset_Run As System.Windows.Forms.Button
    Friend WithEvents Button_Clear_DGM As System.Windows.Forms.Button
    Friend WithEvents Button_Get_Ver As System.Windows.Forms.Button
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Button_Set_Trap_Prob As System.Windows.Forms.Button
    Friend WithEvents Button_Set_Trap_Prob_Bias As System.Windows.Forms.Button
    Friend WithEvents Label_Reply_Avg As System.Windows.Forms.Label
    Friend WithEvents Label_Reply_Time As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Maintenance))
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label_Counter = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label_Temp_Raw1 = New System.Windows.Forms.Label
        Me.Label_Temp_Raw2 = New System.Windows.Forms.Label
        Me.Label_Temp_Raw3 = New System.Windows.Forms.Label
        Me.Label_Temp_Raw4 = New System.Windows.Forms.Label
        Me.Label_Temp_Raw5 = New System.Windows.Forms.Label
        Me.Label_Temp_Raw6 = New System.Windows.Forms.Label
        Me.Label_Temp_Raw7 = New System.Windows.Forms.Label
        Me.Label_Temp_Raw8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label0 = New System.Windows.Forms.Label
        Me.Timer_Update = New System.Windows.Forms.Timer(Me.components)
        Me.TextBox_InString = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Button_Read_fLASH_Block = New System.Windows.Forms.Button
        Me.Button_Read_RAM_Block = New System.Windows.Forms.Button
        Me.Button_Init_Config = New System.Windows.Forms.Button
        Me.Button_Write_RAM = New System.Windows.Forms.Button
        Me.Button_Read_RAM = New System.Windows.Forms.Button
        Me.TextBox_Expected = New System.Windows.Forms.TextBox
        Me.TextBox_OutString = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Button_Mode_Auto = New System.Windows.Forms.Button
        Me.Button_Mode_Manual = New System.Windows.Forms.Button
        Me.Button_TEST = New System.Windows.Forms.Button
        Me.Button_End = New System.Windows.Forms.Button
        Me.Button_REBOOT = New System.Windows.Forms.Button
        Me.Button_Monitor_Screen = New System.Windows.Forms.Button
        Me.Button_Cal = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Button_Init_LBlock = New System.Windows.Forms.Button
        Me.Button_Send_LBlock = New System.Windows.Forms.Button
        Me.Button_Verify_LBlock = New System.Windows.Forms.Button
        Me.Button_LLeft = New System.Windows.Forms.Button
        Me.Button_ASCII = New System.Windows.Forms.Button
        Me.Button_ADC_Conv = New System.Windows.Forms.Button
        Me.Button_ViewLogs = New System.Windows.Forms.Button
        Me.Button_Reset = New System.Windows.Forms.Button
        Me.Button_Set_LED = New System.Windows.Forms.Button
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label_Stat_Retries = New System.Windows.Forms.Label
        Me.Label_Block_Sent = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label_Huge_Block_CS = New System.Windows.Forms.Label
        Me.Label_Lblock_Err = New System.Windows.Forms.Label
        Me.Label_Huge_Block_Good = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label_Ack_Block_Good = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label_Ack_Block_CS = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label_ADC_Block_Good = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label_ADC_Block_CS = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label_Large_Block_CS = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label_Large_Block_Short = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label_Large_Block_Good = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label_Huge_Block_Short = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label_LEN_Gs_Inbound = New System.Windows.Forms.Label
        Me.Label36a = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button_Stat_Screen = New System.Windows.Forms.Button
        Me.Button_Reset_Run = New System.Windows.Forms.Button
        Me.Button_Clear_DGM = New System.Windows.Forms.Button
        Me.Button_Get_Ver = New System.Windows.Forms.Button
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Button_Set_Trap_Prob = New System.Windows.Forms.Button
        Me.Button_Set_Trap_Prob_Bias = New System.Windows.Forms.Button
        Me.Label_Reply_Avg = New System.Windows.Forms.Label
        Me.Label_Reply_Time = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(442, 154)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(74, 16)
        Me.Label8.TabIndex = 104
        Me.Label8.Text = "Blk Counter:"
        '
        'Label_Counter
        '
        Me.Label_Counter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Counter.Location = New System.Drawing.Point(522, 154)
        Me.Label_Counter.Name = "Label_Counter"
        Me.Label_Counter.Size = New System.Drawing.Size(48, 23)
        Me.Label_Counter.TabIndex = 103
        Me.Label_Counter.Text = "123456"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(474, 6)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(64, 16)
        Me.Label24.TabIndex = 102
        Me.Label24.Text = "Raw Data"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(504, 24)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(32, 16)
        Me.Label16.TabIndex = 101
        Me.Label16.Text = "0000"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(504, 40)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(32, 16)
        Me.Label17.TabIndex = 100
        Me.Label17.Text = "0000"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(504, 56)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(32, 16)
        Me.Label18.TabIndex = 99
        Me.Label18.Text = "0000"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(504, 72)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(32, 16)
        Me.Label19.TabIndex = 98
        Me.Label19.Text = "0000"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(504, 88)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(32, 16)
        Me.Label20.TabIndex = 97
        Me.Label20.Text = "0000"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(504, 104)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(32, 16)
        Me.Label21.TabIndex = 96
        Me.Label21.Text = "0000"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(504, 120)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(32, 16)
        Me.Label22.TabIndex = 95
        Me.Label22.Text = "0000"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(504, 136)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(32, 16)
        Me.Label23.TabIndex = 94
        Me.Label23.Text = "0000"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Temp_Raw1
        '
        Me.Label_Temp_Raw1.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Temp_Raw1.Location = New System.Drawing.Point(472, 24)
        Me.Label_Temp_Raw1.Name = "Label_Temp_Raw1"
        Me.Label_Temp_Raw1.Size = New System.Drawing.Size(32, 16)
        Me.Label_Temp_Raw1.TabIndex = 93
        Me.Label_Temp_Raw1.Text = "0000"
        Me.Label_Temp_Raw1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Temp_Raw2
        '
        Me.Label_Temp_Raw2.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Temp_Raw2.Location = New System.Drawing.Point(472, 40)
        Me.Label_Temp_Raw2.Name = "Label_Temp_Raw2"
        Me.Label_Temp_Raw2.Size = New System.Drawing.Size(32, 16)
        Me.Label_Temp_Raw2.TabIndex = 92
        Me.Label_Temp_Raw2.Text = "0000"
        Me.Label_Temp_Raw2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Temp_Raw3
        '
        Me.Label_Temp_Raw3.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Temp_Raw3.Location = New System.Drawing.Point(472, 56)
        Me.Label_Temp_Raw3.Name = "Label_Temp_Raw3"
        Me.Label_Temp_Raw3.Size = New System.Drawing.Size(32, 16)
        Me.Label_Temp_Raw3.TabIndex = 91
        Me.Label_Temp_Raw3.Text = "0000"
        Me.Label_Temp_Raw3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Temp_Raw4
        '
        Me.Label_Temp_Raw4.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Temp_Raw4.Location = New System.Drawing.Point(472, 72)
        Me.Label_Temp_Raw4.Name = "Label_Temp_Raw4"
        Me.Label_Temp_Raw4.Size = New System.Drawing.Size(32, 16)
        Me.Label_Temp_Raw4.TabIndex = 90
        Me.Label_Temp_Raw4.Text = "0000"
        Me.Label_Temp_Raw4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Temp_Raw5
        '
        Me.Label_Temp_Raw5.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Temp_Raw5.Location = New System.Drawing.Point(472, 88)
        Me.Label_Temp_Raw5.Name = "Label_Temp_Raw5"
        Me.Label_Temp_Raw5.Size = New System.Drawing.Size(32, 16)
        Me.Label_Temp_Raw5.TabIndex = 89
        Me.Label_Temp_Raw5.Text = "0000"
        Me.Label_Temp_Raw5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Temp_Raw6
        '
        Me.Label_Temp_Raw6.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Temp_Raw6.Location = New System.Drawing.Point(472, 104)
        Me.Label_Temp_Raw6.Name = "Label_Temp_Raw6"
        Me.Label_Temp_Raw6.Size = New System.Drawing.Size(32, 16)
        Me.Label_Temp_Raw6.TabIndex = 88
        Me.Label_Temp_Raw6.Text = "0000"
        Me.Label_Temp_Raw6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Temp_Raw7
        '
        Me.Label_Temp_Raw7.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Temp_Raw7.Location = New System.Drawing.Point(472, 120)
        Me.Label_Temp_Raw7.Name = "Label_Temp_Raw7"
        Me.Label_Temp_Raw7.Size = New System.Drawing.Size(32, 16)
        Me.Label_Temp_Raw7.TabIndex = 87
        Me.Label_Temp_Raw7.Text = "0000"
        Me.Label_Temp_Raw7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Temp_Raw8
        '
        Me.Label_Temp_Raw8.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Temp_Raw8.Location = New System.Drawing.Point(472, 136)
        Me.Label_Temp_Raw8.Name = "Label_Temp_Raw8"
        Me.Label_Temp_Raw8.Size = New System.Drawing.Size(32, 16)
        Me.Label_Temp_Raw8.TabIndex = 86
        Me.Label_Temp_Raw8.Text = "0000"
        Me.Label_Temp_Raw8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(440, 136)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(32, 16)
        Me.Label7.TabIndex = 85
        Me.Label7.Text = "0000"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(440, 120)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(32, 16)
        Me.Label6.TabIndex = 84
        Me.Label6.Text = "0000"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(440, 104)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(32, 16)
        Me.Label5.TabIndex = 83
        Me.Label5.Text = "0000"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(440, 88)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 16)
        Me.Label4.TabIndex = 82
        Me.Label4.Text = "0000"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(440, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 16)
        Me.Label3.TabIndex = 81
        Me.Label3.Text = "0000"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(440, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 16)
        Me.Label2.TabIndex = 80
        Me.Label2.Text = "0000"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(440, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 16)
        Me.Label1.TabIndex = 79
        Me.Label1.Text = "0000"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label0
        '
        Me.Label0.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label0.Location = New System.Drawing.Point(440, 24)
        Me.Label0.Name = "Label0"
        Me.Label0.Size = New System.Drawing.Size(32, 16)
        Me.Label0.TabIndex = 78
        Me.Label0.Text = "0000"
        Me.Label0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Timer_Update
        '
        Me.Timer_Update.Enabled = True
        Me.Timer_Update.Interval = 400
        '
        'TextBox_InString
        '
        Me.TextBox_InString.CausesValidation = False
        Me.TextBox_InString.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_InString.Location = New System.Drawing.Point(11, 312)
        Me.TextBox_InString.Multiline = True
        Me.TextBox_InString.Name = "TextBox_InString"
        Me.TextBox_InString.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox_InString.Size = New System.Drawing.Size(720, 218)
        Me.TextBox_InString.TabIndex = 105
        Me.TextBox_InString.Text = "textbox_instring"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(268, 230)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(42, 20)
        Me.TextBox2.TabIndex = 114
        Me.TextBox2.Text = "0"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(268, 256)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(42, 20)
        Me.TextBox1.TabIndex = 113
        Me.TextBox1.Text = "1"
        '
        'Button_Read_fLASH_Block
        '
        Me.Button_Read_fLASH_Block.BackColor = System.Drawing.Color.PowderBlue
        Me.Button_Read_fLASH_Block.Location = New System.Drawing.Point(180, 34)
        Me.Button_Read_fLASH_Block.Name = "Button_Read_fLASH_Block"
        Me.Button_Read_fLASH_Block.Size = New System.Drawing.Size(116, 23)
        Me.Button_Read_fLASH_Block.TabIndex = 115
        Me.Button_Read_fLASH_Block.Text = "Read FLASH Abs."
        Me.Button_Read_fLASH_Block.UseVisualStyleBackColor = False
        '
        'Button_Read_RAM_Block
        '
        Me.Button_Read_RAM_Block.BackColor = System.Drawing.Color.PowderBlue
        Me.Button_Read_RAM_Block.Location = New System.Drawing.Point(182, 6)
        Me.Button_Read_RAM_Block.Name = "Button_Read_RAM_Block"
        Me.Button_Read_RAM_Block.Size = New System.Drawing.Size(114, 23)
        Me.Button_Read_RAM_Block.TabIndex = 116
        Me.Button_Read_RAM_Block.Text = "Read RAM Block"
        Me.Button_Read_RAM_Block.UseVisualStyleBackColor = False
        '
        'Button_Init_Config
        '
        Me.Button_Init_Config.BackColor = System.Drawing.Color.PowderBlue
        Me.Button_Init_Config.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Init_Config.Location = New System.Drawing.Point(220, 184)
        Me.Button_Init_Config.Name = "Button_Init_Config"
        Me.Button_Init_Config.Size = New System.Drawing.Size(74, 23)
        Me.Button_Init_Config.TabIndex = 117
        Me.Button_Init_Config.Text = "Clear SD!"
        Me.Button_Init_Config.UseVisualStyleBackColor = False
        '
        'Button_Write_RAM
        '
        Me.Button_Write_RAM.BackColor = System.Drawing.Color.PowderBlue
        Me.Button_Write_RAM.Location = New System.Drawing.Point(98, 92)
        Me.Button_Write_RAM.Name = "Button_Write_RAM"
        Me.Button_Write_RAM.Size = New System.Drawing.Size(79, 23)
        Me.Button_Write_RAM.TabIndex = 118
        Me.Button_Write_RAM.Text = "Write RAM"
        Me.Button_Write_RAM.UseVisualStyleBackColor = False
        '
        'Button_Read_RAM
        '
        Me.Button_Read_RAM.BackColor = System.Drawing.Color.PowderBlue
        Me.Button_Read_RAM.Location = New System.Drawing.Point(98, 64)
        Me.Button_Read_RAM.Name = "Button_Read_RAM"
        Me.Button_Read_RAM.Size = New System.Drawing.Size(79, 23)
        Me.Button_Read_RAM.TabIndex = 119
        Me.Button_Read_RAM.Text = "Read RAM"
        Me.Button_Read_RAM.UseVisualStyleBackColor = False
        '
        'TextBox_Expected
        '
        Me.TextBox_Expected.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Expected.Location = New System.Drawing.Point(80, 230)
        Me.TextBox_Expected.Multiline = True
        Me.TextBox_Expected.Name = "TextBox_Expected"
        Me.TextBox_Expected.ReadOnly = True
        Me.TextBox_Expected.Size = New System.Drawing.Size(176, 20)
        Me.TextBox_Expected.TabIndex = 122
        Me.TextBox_Expected.Text = "Expected"
        '
        'TextBox_OutString
        '
        Me.TextBox_OutString.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_OutString.Location = New System.Drawing.Point(80, 254)
        Me.TextBox_OutString.Name = "TextBox_OutString"
        Me.TextBox_OutString.ReadOnly = True
        Me.TextBox_OutString.Size = New System.Drawing.Size(176, 20)
        Me.TextBox_OutString.TabIndex = 120
        Me.TextBox_OutString.Text = "Outbound"
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(16, 230)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(72, 23)
        Me.Label27.TabIndex = 123
        Me.Label27.Text = "Expected"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(16, 254)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(72, 23)
        Me.Label25.TabIndex = 121
        Me.Label25.Text = "OutBound"
        '
        'Button_Mode_Auto
        '
        Me.Button_Mode_Auto.BackColor = System.Drawing.Color.PowderBlue
        Me.Button_Mode_Auto.Location = New System.Drawing.Point(98, 34)
        Me.Button_Mode_Auto.Name = "Button_Mode_Auto"
        Me.Button_Mode_Auto.Size = New System.Drawing.Size(79, 23)
        Me.Button_Mode_Auto.TabIndex = 124
        Me.Button_Mode_Auto.Text = "Mode Auto"
        Me.Button_Mode_Auto.UseVisualStyleBackColor = False
        '
        'Button_Mode_Manual
        '
        Me.Button_Mode_Manual.BackColor = System.Drawing.Color.PowderBlue
        Me.Button_Mode_Manual.Location = New System.Drawing.Point(97, 5)
        Me.Button_Mode_Manual.Name = "Button_Mode_Manual"
        Me.Button_Mode_Manual.Size = New System.Drawing.Size(79, 23)
        Me.Button_Mode_Manual.TabIndex = 125
        Me.Button_Mode_Manual.Text = "Mode Man."
        Me.Button_Mode_Manual.UseVisualStyleBackColor = False
        '
        'Button_TEST
        '
        Me.Button_TEST.BackColor = System.Drawing.Color.PowderBlue
        Me.Button_TEST.Location = New System.Drawing.Point(176, 290)
        Me.Button_TEST.Name = "Button_TEST"
        Me.Button_TEST.Size = New System.Drawing.Size(56, 20)
        Me.Button_TEST.TabIndex = 126
        Me.Button_TEST.Text = "TEST"
        Me.Button_TEST.UseVisualStyleBackColor = False
        '
        'Button_End
        '
        Me.Button_End.BackColor = System.Drawing.Color.PowderBlue
        Me.Button_End.Location = New System.Drawing.Point(8, 182)
        Me.Button_End.Name = "Button_End"
        Me.Button_End.Size = New System.Drawing.Size(50, 23)
        Me.Button_End.TabIndex = 127
        Me.Button_End.Text = "End"
        Me.Button_End.UseVisualStyleBackColor = False
        '
        'Button_REBOOT
        '
        Me.Button_REBOOT.BackColor = System.Drawing.Color.PowderBlue
        Me.Button_REBOOT.Location = New System.Drawing.Point(220, 154)
        Me.Button_REBOOT.Name = "Button_REBOOT"
        Me.Button_REBOOT.Size = New System.Drawing.Size(74, 23)
        Me.Button_REBOOT.TabIndex = 129
        Me.Button_REBOOT.Text = "ClearLogs"
        Me.Button_REBOOT.UseVisualStyleBackColor = False
        '
        'Button_Monitor_Screen
        '
        Me.Button_Monitor_Screen.BackColor = System.Drawing.Color.PowderBlue
        Me.Button_Monitor_Screen.Location = New System.Drawing.Point(8, 34)
        Me.Button_Monitor_Screen.Name = "Button_Monitor_Screen"
        Me.Button_Monitor_Screen.Size = New System.Drawing.Size(80, 24)
        Me.Button_Monitor_Screen.TabIndex = 131
        Me.Button_Monitor_Screen.Text = "Monitor Scr"
        Me.Button_Monitor_Screen.UseVisualStyleBackColor = False
        '
        'Button_Cal
        '
        Me.Button_Cal.BackColor = System.Drawing.Color.PowderBlue
        Me.Button_Cal.Location = New System.Drawing.Point(8, 6)
        Me.Button_Cal.Name = "Button_Cal"
        Me.Button_Cal.Size = New System.Drawing.Size(80, 24)
        Me.Button_Cal.TabIndex = 132
        Me.Button_Cal.Text = "Cal Screen"
        Me.Button_Cal.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(538, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(32, 16)
        Me.Label9.TabIndex = 140
        Me.Label9.Text = "0000"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(538, 40)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(32, 16)
        Me.Label10.TabIndex = 139
        Me.Label10.Text = "0000"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(538, 56)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(32, 16)
        Me.Label11.TabIndex = 138
        Me.Label11.Text = "0000"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(538, 72)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(32, 16)
        Me.Label12.TabIndex = 137
        Me.Label12.Text = "0000"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(538, 88)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(32, 16)
        Me.Label13.TabIndex = 136
        Me.Label13.Text = "0000"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(538, 104)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(32, 16)
        Me.Label14.TabIndex = 135
        Me.Label14.Text = "0000"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(538, 120)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(32, 16)
        Me.Label15.TabIndex = 134
        Me.Label15.Text = "0000"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(538, 136)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(32, 16)
        Me.Label28.TabIndex = 133
        Me.Label28.Text = "0000"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button_Init_LBlock
        '
        Me.Button_Init_LBlock.BackColor = System.Drawing.Color.PowderBlue
        Me.Button_Init_LBlock.Location = New System.Drawing.Point(98, 122)
        Me.Button_Init_LBlock.Name = "Button_Init_LBlock"
        Me.Button_Init_LBlock.Size = New System.Drawing.Size(80, 23)
        Me.Button_Init_LBlock.TabIndex = 141
        Me.Button_Init_LBlock.Text = "Init. L Block"
        Me.Button_Init_LBlock.UseVisualStyleBackColor = False
        '
        'Button_Send_LBlock
        '
        Me.Button_Send_LBlock.BackColor = System.Drawing.Color.PowderBlue
        Me.Button_Send_LBlock.Location = New System.Drawing.Point(98, 152)
        Me.Button_Send_LBlock.Name = "Button_Send_LBlock"
        Me.Button_Send_LBlock.Size = New System.Drawing.Size(80, 23)
        Me.Button_Send_LBlock.TabIndex = 142
        Me.Button_Send_LBlock.Text = "Send L Block"
        Me.Button_Send_LBlock.UseVisualStyleBackColor = False
        '
        'Button_Verify_LBlock
        '
        Me.Button_Verify_LBlock.BackColor = System.Drawing.Color.PowderBlue
        Me.Button_Verify_LBlock.Location = New System.Drawing.Point(98, 182)
        Me.Button_Verify_LBlock.Name = "Button_Verify_LBlock"
        Me.Button_Verify_LBlock.Size = New System.Drawing.Size(80, 23)
        Me.Button_Verify_LBlock.TabIndex = 143
        Me.Button_Verify_LBlock.Text = "Verify L Block"
        Me.Button_Verify_LBlock.UseVisualStyleBackColor = False
        '
        'Button_LLeft
        '
        Me.Button_LLeft.BackColor = System.Drawing.Color.PowderBlue
        Me.Button_LLeft.Location = New System.Drawing.Point(12, 290)
        Me.Button_LLeft.Name = "Button_LLeft"
        Me.Button_LLeft.Size = New System.Drawing.Size(30, 20)
        Me.Button_LLeft.TabIndex = 146
        Me.Button_LLeft.Text = "-1<"
        Me.Button_LLeft.UseVisualStyleBackColor = False
        '
        'Button_ASCII
        '
        Me.Button_ASCII.BackColor = System.Drawing.Color.PowderBlue
        Me.Button_ASCII.Location = New System.Drawing.Point(48, 290)
        Me.Button_ASCII.Name = "Button_ASCII"
        Me.Button_ASCII.Size = New System.Drawing.Size(42, 20)
        Me.Button_ASCII.TabIndex = 147
        Me.Button_ASCII.Text = "ASCII"
        Me.Button_ASCII.UseVisualStyleBackColor = False
        '
        'Button_ADC_Conv
        '
        Me.Button_ADC_Conv.BackColor = System.Drawing.Color.PowderBlue
        Me.Button_ADC_Conv.Location = New System.Drawing.Point(98, 290)
        Me.Button_ADC_Conv.Name = "Button_ADC_Conv"
        Me.Button_ADC_Conv.Size = New System.Drawing.Size(70, 20)
        Me.Button_ADC_Conv.TabIndex = 148
        Me.Button_ADC_Conv.Text = "ADC Conv"
        Me.Button_ADC_Conv.UseVisualStyleBackColor = False
        '
        'Button_ViewLogs
        '
        Me.Button_ViewLogs.BackColor = System.Drawing.Color.PowderBlue
        Me.Button_ViewLogs.Location = New System.Drawing.Point(220, 126)
        Me.Button_ViewLogs.Name = "Button_ViewLogs"
        Me.Button_ViewLogs.Size = New System.Drawing.Size(74, 24)
        Me.Button_ViewLogs.TabIndex = 149
        Me.Button_ViewLogs.Text = "ViewLogs"
        Me.Button_ViewLogs.UseVisualStyleBackColor = False
        '
        'Button_Reset
        '
        Me.Button_Reset.BackColor = System.Drawing.Color.PowderBlue
        Me.Button_Reset.Location = New System.Drawing.Point(8, 120)
        Me.Button_Reset.Name = "Button_Reset"
        Me.Button_Reset.Size = New System.Drawing.Size(74, 20)
        Me.Button_Reset.TabIndex = 150
        Me.Button_Reset.Text = "Reset"
        Me.Button_Reset.UseVisualStyleBackColor = False
        '
        'Button_Set_LED
        '
        Me.Button_Set_LED.BackColor = System.Drawing.Color.PowderBlue
        Me.Button_Set_LED.Location = New System.Drawing.Point(248, 290)
        Me.Button_Set_LED.Name = "Button_Set_LED"
        Me.Button_Set_LED.Size = New System.Drawing.Size(62, 20)
        Me.Button_Set_LED.TabIndex = 330
        Me.Button_Set_LED.Text = "Set LED"
        Me.Button_Set_LED.UseVisualStyleBackColor = False
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(360, 280)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(64, 16)
        Me.Label26.TabIndex = 331
        Me.Label26.Text = "Retries"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Stat_Retries
        '
        Me.Label_Stat_Retries.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Stat_Retries.Location = New System.Drawing.Point(428, 278)
        Me.Label_Stat_Retries.Name = "Label_Stat_Retries"
        Me.Label_Stat_Retries.Size = New System.Drawing.Size(42, 16)
        Me.Label_Stat_Retries.TabIndex = 332
        Me.Label_Stat_Retries.Text = "0000"
        Me.Label_Stat_Retries.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Block_Sent
        '
        Me.Label_Block_Sent.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Block_Sent.Location = New System.Drawing.Point(426, 294)
        Me.Label_Block_Sent.Name = "Label_Block_Sent"
        Me.Label_Block_Sent.Size = New System.Drawing.Size(44, 16)
        Me.Label_Block_Sent.TabIndex = 334
        Me.Label_Block_Sent.Text = "0000"
        Me.Label_Block_Sent.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(360, 296)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(64, 16)
        Me.Label30.TabIndex = 333
        Me.Label30.Text = "Block Sent"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Huge_Block_CS
        '
        Me.Label_Huge_Block_CS.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Huge_Block_CS.Location = New System.Drawing.Point(694, 78)
        Me.Label_Huge_Block_CS.Name = "Label_Huge_Block_CS"
        Me.Label_Huge_Block_CS.Size = New System.Drawing.Size(42, 16)
        Me.Label_Huge_Block_CS.TabIndex = 336
        Me.Label_Huge_Block_CS.Text = "0000"
        Me.Label_Huge_Block_CS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Lblock_Err
        '
        Me.Label_Lblock_Err.Location = New System.Drawing.Point(568, 80)
        Me.Label_Lblock_Err.Name = "Label_Lblock_Err"
        Me.Label_Lblock_Err.Size = New System.Drawing.Size(122, 16)
        Me.Label_Lblock_Err.TabIndex = 335
        Me.Label_Lblock_Err.Text = "Huge_block_CS"
        Me.Label_Lblock_Err.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Huge_Block_Good
        '
        Me.Label_Huge_Block_Good.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Huge_Block_Good.Location = New System.Drawing.Point(694, 62)
        Me.Label_Huge_Block_Good.Name = "Label_Huge_Block_Good"
        Me.Label_Huge_Block_Good.Size = New System.Drawing.Size(42, 16)
        Me.Label_Huge_Block_Good.TabIndex = 340
        Me.Label_Huge_Block_Good.Text = "0000"
        Me.Label_Huge_Block_Good.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(568, 64)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(122, 16)
        Me.Label31.TabIndex = 339
        Me.Label31.Text = "Huge_block_Good"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Ack_Block_Good
        '
        Me.Label_Ack_Block_Good.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Ack_Block_Good.Location = New System.Drawing.Point(696, 148)
        Me.Label_Ack_Block_Good.Name = "Label_Ack_Block_Good"
        Me.Label_Ack_Block_Good.Size = New System.Drawing.Size(42, 16)
        Me.Label_Ack_Block_Good.TabIndex = 344
        Me.Label_Ack_Block_Good.Text = "0000"
        Me.Label_Ack_Block_Good.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(592, 150)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(100, 16)
        Me.Label32.TabIndex = 343
        Me.Label32.Text = "Ack_block_Good"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Ack_Block_CS
        '
        Me.Label_Ack_Block_CS.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Ack_Block_CS.Location = New System.Drawing.Point(696, 164)
        Me.Label_Ack_Block_CS.Name = "Label_Ack_Block_CS"
        Me.Label_Ack_Block_CS.Size = New System.Drawing.Size(42, 16)
        Me.Label_Ack_Block_CS.TabIndex = 342
        Me.Label_Ack_Block_CS.Text = "0000"
        Me.Label_Ack_Block_CS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(592, 166)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(100, 16)
        Me.Label34.TabIndex = 341
        Me.Label34.Text = "Ack_block_CS"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_ADC_Block_Good
        '
        Me.Label_ADC_Block_Good.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ADC_Block_Good.Location = New System.Drawing.Point(696, 200)
        Me.Label_ADC_Block_Good.Name = "Label_ADC_Block_Good"
        Me.Label_ADC_Block_Good.Size = New System.Drawing.Size(42, 16)
        Me.Label_ADC_Block_Good.TabIndex = 348
        Me.Label_ADC_Block_Good.Text = "0000"
        Me.Label_ADC_Block_Good.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(592, 202)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(100, 16)
        Me.Label33.TabIndex = 347
        Me.Label33.Text = "ADC_Block_Good"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_ADC_Block_CS
        '
        Me.Label_ADC_Block_CS.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ADC_Block_CS.Location = New System.Drawing.Point(696, 216)
        Me.Label_ADC_Block_CS.Name = "Label_ADC_Block_CS"
        Me.Label_ADC_Block_CS.Size = New System.Drawing.Size(42, 16)
        Me.Label_ADC_Block_CS.TabIndex = 346
        Me.Label_ADC_Block_CS.Text = "0000"
        Me.Label_ADC_Block_CS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(592, 218)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(100, 16)
        Me.Label36.TabIndex = 345
        Me.Label36.Text = "ADC_Block_CS"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Large_Block_CS
        '
        Me.Label_Large_Block_CS.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Large_Block_CS.Location = New System.Drawing.Point(694, 24)
        Me.Label_Large_Block_CS.Name = "Label_Large_Block_CS"
        Me.Label_Large_Block_CS.Size = New System.Drawing.Size(42, 16)
        Me.Label_Large_Block_CS.TabIndex = 350
        Me.Label_Large_Block_CS.Text = "0000"
        Me.Label_Large_Block_CS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(578, 26)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(112, 16)
        Me.Label35.TabIndex = 349
        Me.Label35.Text = "Large_Block_CS"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Large_Block_Short
        '
        Me.Label_Large_Block_Short.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Large_Block_Short.Location = New System.Drawing.Point(694, 40)
        Me.Label_Large_Block_Short.Name = "Label_Large_Block_Short"
        Me.Label_Large_Block_Short.Size = New System.Drawing.Size(42, 16)
        Me.Label_Large_Block_Short.TabIndex = 352
        Me.Label_Large_Block_Short.Text = "0000"
        Me.Label_Large_Block_Short.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(570, 42)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(120, 16)
        Me.Label38.TabIndex = 351
        Me.Label38.Text = "Large_Block_Short"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Large_Block_Good
        '
        Me.Label_Large_Block_Good.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Large_Block_Good.Location = New System.Drawing.Point(694, 8)
        Me.Label_Large_Block_Good.Name = "Label_Large_Block_Good"
        Me.Label_Large_Block_Good.Size = New System.Drawing.Size(42, 16)
        Me.Label_Large_Block_Good.TabIndex = 354
        Me.Label_Large_Block_Good.Text = "0000"
        Me.Label_Large_Block_Good.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(570, 10)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(120, 16)
        Me.Label40.TabIndex = 353
        Me.Label40.Text = "Large_Block_Good"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Huge_Block_Short
        '
        Me.Label_Huge_Block_Short.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Huge_Block_Short.Location = New System.Drawing.Point(694, 94)
        Me.Label_Huge_Block_Short.Name = "Label_Huge_Block_Short"
        Me.Label_Huge_Block_Short.Size = New System.Drawing.Size(42, 16)
        Me.Label_Huge_Block_Short.TabIndex = 356
        Me.Label_Huge_Block_Short.Text = "0000"
        Me.Label_Huge_Block_Short.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(568, 96)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(122, 16)
        Me.Label37.TabIndex = 355
        Me.Label37.Text = "Huge_block_Short"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_LEN_Gs_Inbound
        '
        Me.Label_LEN_Gs_Inbound.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LEN_Gs_Inbound.Location = New System.Drawing.Point(702, 288)
        Me.Label_LEN_Gs_Inbound.Name = "Label_LEN_Gs_Inbound"
        Me.Label_LEN_Gs_Inbound.Size = New System.Drawing.Size(38, 16)
        Me.Label_LEN_Gs_Inbound.TabIndex = 360
        Me.Label_LEN_Gs_Inbound.Text = "00000"
        Me.Label_LEN_Gs_Inbound.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label36a
        '
        Me.Label36a.Location = New System.Drawing.Point(584, 290)
        Me.Label36a.Name = "Label36a"
        Me.Label36a.Size = New System.Drawing.Size(108, 16)
        Me.Label36a.TabIndex = 359
        Me.Label36a.Text = "Len(Gs_Inbound)"
        Me.Label36a.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Button_Stat_Screen
        '
        Me.Button_Stat_Screen.BackColor = System.Drawing.Color.PowderBlue
        Me.Button_Stat_Screen.Location = New System.Drawing.Point(10, 66)
        Me.Button_Stat_Screen.Name = "Button_Stat_Screen"
        Me.Button_Stat_Screen.Size = New System.Drawing.Size(80, 24)
        Me.Button_Stat_Screen.TabIndex = 361
        Me.Button_Stat_Screen.Text = "Stat"
        Me.Button_Stat_Screen.UseVisualStyleBackColor = False
        '
        'Button_Reset_Run
        '
        Me.Button_Reset_Run.BackColor = System.Drawing.Color.PowderBlue
        Me.Button_Reset_Run.Location = New System.Drawing.Point(10, 148)
        Me.Button_Reset_Run.Name = "Button_Reset_Run"
        Me.Button_Reset_Run.Size = New System.Drawing.Size(72, 20)
        Me.Button_Reset_Run.TabIndex = 362
        Me.Button_Reset_Run.Text = "Reset Run"
        Me.Button_Reset_Run.UseVisualStyleBackColor = False
        '
        'Button_Clear_DGM
        '
        Me.Button_Clear_DGM.BackColor = System.Drawing.Color.PowderBlue
        Me.Button_Clear_DGM.Location = New System.Drawing.Point(314, 6)
        Me.Button_Clear_DGM.Name = "Button_Clear_DGM"
        Me.Button_Clear_DGM.Size = New System.Drawing.Size(75, 23)
        Me.Button_Clear_DGM.TabIndex = 363
        Me.Button_Clear_DGM.Text = "Clear DGM"
        Me.Button_Clear_DGM.UseVisualStyleBackColor = False
        '
        'Button_Get_Ver
        '
        Me.Button_Get_Ver.BackColor = System.Drawing.Color.PowderBlue
        Me.Button_Get_Ver.Location = New System.Drawing.Point(314, 36)
        Me.Button_Get_Ver.Name = "Button_Get_Ver"
        Me.Button_Get_Ver.Size = New System.Drawing.Size(75, 23)
        Me.Button_Get_Ver.TabIndex = 364
        Me.Button_Get_Ver.Text = "Get Ver"
        Me.Button_Get_Ver.UseVisualStyleBackColor = False
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(324, 256)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(247, 20)
        Me.TextBox3.TabIndex = 365
        Me.TextBox3.Text = "1"
        '
        'Button_Set_Trap_Prob
        '
        Me.Button_Set_Trap_Prob.BackColor = System.Drawing.Color.PowderBlue
        Me.Button_Set_Trap_Prob.Location = New System.Drawing.Point(180, 66)
        Me.Button_Set_Trap_Prob.Name = "Button_Set_Trap_Prob"
        Me.Button_Set_Trap_Prob.Size = New System.Drawing.Size(116, 23)
        Me.Button_Set_Trap_Prob.TabIndex = 366
        Me.Button_Set_Trap_Prob.Text = "Trap_Prob_Tem"
        Me.Button_Set_Trap_Prob.UseVisualStyleBackColor = False
        '
        'Button_Set_Trap_Prob_Bias
        '
        Me.Button_Set_Trap_Prob_Bias.BackColor = System.Drawing.Color.PowderBlue
        Me.Button_Set_Trap_Prob_Bias.Location = New System.Drawing.Point(180, 94)
        Me.Button_Set_Trap_Prob_Bias.Name = "Button_Set_Trap_Prob_Bias"
        Me.Button_Set_Trap_Prob_Bias.Size = New System.Drawing.Size(116, 23)
        Me.Button_Set_Trap_Prob_Bias.TabIndex = 367
        Me.Button_Set_Trap_Prob_Bias.Text = "Trap_Prob_BIAS"
        Me.Button_Set_Trap_Prob_Bias.UseVisualStyleBackColor = False
        '
        'Label_Reply_Avg
        '
        Me.Label_Reply_Avg.Location = New System.Drawing.Point(540, 204)
        Me.Label_Reply_Avg.Name = "Label_Reply_Avg"
        Me.Label_Reply_Avg.Size = New System.Drawing.Size(34, 14)
        Me.Label_Reply_Avg.TabIndex = 437
        Me.Label_Reply_Avg.Text = "9999"
        Me.Label_Reply_Avg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Reply_Time
        '
        Me.Label_Reply_Time.Location = New System.Drawing.Point(540, 182)
        Me.Label_Reply_Time.Name = "Label_Reply_Time"
        Me.Label_Reply_Time.Size = New System.Drawing.Size(34, 14)
        Me.Label_Reply_Time.TabIndex = 436
        Me.Label_Reply_Time.Text = "9999"
        Me.Label_Reply_Time.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(440, 182)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(98, 14)
        Me.Label29.TabIndex = 434
        Me.Label29.Text = "Reply Time (ms):"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(450, 204)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(88, 14)
        Me.Label39.TabIndex = 435
        Me.Label39.Text = "Reply Avg. (ms):"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Maintenance
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(742, 541)
        Me.Controls.Add(Me.Label_Reply_Avg)
        Me.Controls.Add(Me.Label_Reply_Time)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Button_Set_Trap_Prob_Bias)
        Me.Controls.Add(Me.Button_Set_Trap_Prob)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox_Expected)
        Me.Controls.Add(Me.TextBox_OutString)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TextBox_InString)
        Me.Controls.Add(Me.Button_Get_Ver)
        Me.Controls.Add(Me.Button_Clear_DGM)
        Me.Controls.Add(Me.Button_Reset_Run)
        Me.Controls.Add(Me.Button_Stat_Screen)
        Me.Controls.Add(Me.Label_LEN_Gs_Inbound)
        Me.Controls.Add(Me.Label36a)
        Me.Controls.Add(Me.Label_Huge_Block_Short)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label_Large_Block_Good)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label_Large_Block_Short)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label_Large_Block_CS)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label_ADC_Block_Good)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label_ADC_Block_CS)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label_Ack_Block_Good)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label_Ack_Block_CS)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label_Huge_Block_Good)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label_Huge_Block_CS)
        Me.Controls.Add(Me.Label_Lblock_Err)
        Me.Controls.Add(Me.Label_Block_Sent)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label_Stat_Retries)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Button_Set_LED)
        Me.Controls.Add(Me.Button_Reset)
        Me.Controls.Add(Me.Button_ViewLogs)
        Me.Controls.Add(Me.Button_ADC_Conv)
        Me.Controls.Add(Me.Button_ASCII)
        Me.Controls.Add(Me.Button_LLeft)
        Me.Controls.Add(Me.Button_Verify_LBlock)
        Me.Controls.Add(Me.Button_Send_LBlock)
        Me.Controls.Add(Me.Button_Init_LBlock)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Button_Cal)
        Me.Controls.Add(Me.Button_Monitor_Screen)
        Me.Controls.Add(Me.Button_REBOOT)
        Me.Controls.Add(Me.Button_End)
        Me.Controls.Add(Me.Button_TEST)
        Me.Controls.Add(Me.Button_Mode_Manual)
        Me.Controls.Add(Me.Button_Mode_Auto)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Button_Read_RAM)
        Me.Controls.Add(Me.Button_Write_RAM)
        Me.Controls.Add(Me.Button_Init_Config)
        Me.Controls.Add(Me.Button_Read_RAM_Block)
        Me.Controls.Add(Me.Button_Read_fLASH_Block)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label_Counter)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label_Temp_Raw1)
        Me.Controls.Add(Me.Label_Temp_Raw2)
        Me.Controls.Add(Me.Label_Temp_Raw3)
        Me.Controls.Add(Me.Label_Temp_Raw4)
        Me.Controls.Add(Me.Label_Temp_Raw5)
        Me.Controls.Add(Me.Label_Temp_Raw6)
        Me.Controls.Add(Me.Label_Temp_Raw7)
        Me.Controls.Add(Me.Label_Temp_Raw8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label0)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Maintenance"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.Text = "Maintenance"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
