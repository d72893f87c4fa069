Partial Class Sample3
    Inherits Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Closed by Dispose while modal, Mono re-enables the forms ShowDialog disabled only when
        ' the form has a DialogResult.
        If disposing And Modal Then DialogResult = DialogResult.Cancel
        If disposing Then


            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label_Test_Equipment As System.Windows.Forms.Label
    Friend WithEvents Label_Pitot_ID As System.Windows.Forms.Label
    Friend WithEvents Label_Pitot_Coefficent As System.Windows.Forms.Label
    Friend WithEvents Label_Probe_ID_ As System.Windows.Forms.Label
    Friend WithEvents Label_Cartridge_A_ As System.Windows.Forms.Label
    Friend WithEvents Label_Cartridge_B_ As System.Windows.Forms.Label
    Friend WithEvents BtnPrev As System.Windows.Forms.Button
    Friend WithEvents BtnNext As System.Windows.Forms.Button
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
    Friend WithEvents Label_Console_ID_ As System.Windows.Forms.Label
    Friend WithEvents Label_Console_Model_ As System.Windows.Forms.Label
    Friend WithEvents Label_Calibration_Factor_ As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Pitot_ID As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Pitot_Coefficent As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Probe_ID As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Cartridge_A_ID As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Cartridge_B_ID As System.Windows.Forms.TextBox
    Friend WithEvents Label_Console_ID As System.Windows.Forms.Label
    Friend WithEvents Label_Console_Model As System.Windows.Forms.Label
    Friend WithEvents Label_Calibration_Factor As System.Windows.Forms.Label
    Friend WithEvents Label_Profile As System.Windows.Forms.Label
    Friend WithEvents Label_Profile_Name As System.Windows.Forms.Label
    Friend WithEvents Button_MainMenu As System.Windows.Forms.Button
    Friend WithEvents Button_Help As System.Windows.Forms.Button
    Friend WithEvents Panel_Use_Front_DGM_Option As System.Windows.Forms.Panel
    Friend WithEvents Label_Front_Pannel_Backup As System.Windows.Forms.Label
    Friend WithEvents Label_Front_Pannel_Backup_2 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_Use_DGM_backup As System.Windows.Forms.CheckBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Sample3))
        Me.Label_Test_Equipment = New System.Windows.Forms.Label
        Me.TextBox_Pitot_ID = New System.Windows.Forms.TextBox
        Me.Label_Pitot_ID = New System.Windows.Forms.Label
        Me.TextBox_Pitot_Coefficent = New System.Windows.Forms.TextBox
        Me.Label_Pitot_Coefficent = New System.Windows.Forms.Label
        Me.TextBox_Probe_ID = New System.Windows.Forms.TextBox
        Me.Label_Probe_ID_ = New System.Windows.Forms.Label
        Me.TextBox_Cartridge_A_ID = New System.Windows.Forms.TextBox
        Me.Label_Cartridge_A_ = New System.Windows.Forms.Label
        Me.TextBox_Cartridge_B_ID = New System.Windows.Forms.TextBox
        Me.Label_Cartridge_B_ = New System.Windows.Forms.Label
        Me.BtnPrev = New System.Windows.Forms.Button
        Me.BtnNext = New System.Windows.Forms.Button
        Me.BtnCancel = New System.Windows.Forms.Button
        Me.Label_Console_ID_ = New System.Windows.Forms.Label
        Me.Label_Console_ID = New System.Windows.Forms.Label
        Me.Label_Console_Model = New System.Windows.Forms.Label
        Me.Label_Console_Model_ = New System.Windows.Forms.Label
        Me.Label_Calibration_Factor = New System.Windows.Forms.Label
        Me.Label_Calibration_Factor_ = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label_Profile = New System.Windows.Forms.Label
        Me.Label_Profile_Name = New System.Windows.Forms.Label
        Me.Button_MainMenu = New System.Windows.Forms.Button
        Me.Button_Help = New System.Windows.Forms.Button
        Me.Panel_Use_Front_DGM_Option = New System.Windows.Forms.Panel
        Me.Label_Front_Pannel_Backup = New System.Windows.Forms.Label
        Me.CheckBox_Use_DGM_backup = New System.Windows.Forms.CheckBox
        Me.Label_Front_Pannel_Backup_2 = New System.Windows.Forms.Label
        Me.Panel_Use_Front_DGM_Option.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label_Test_Equipment
        '
        Me.Label_Test_Equipment.BackColor = System.Drawing.Color.Transparent
        Me.Label_Test_Equipment.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Test_Equipment.Location = New System.Drawing.Point(286, 96)
        Me.Label_Test_Equipment.Name = "Label_Test_Equipment"
        Me.Label_Test_Equipment.Size = New System.Drawing.Size(260, 23)
        Me.Label_Test_Equipment.TabIndex = 48
        Me.Label_Test_Equipment.Text = "Test Equipment Information"
        Me.Label_Test_Equipment.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Pitot_ID
        '
        Me.TextBox_Pitot_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Pitot_ID.Location = New System.Drawing.Point(290, 200)
        Me.TextBox_Pitot_ID.Name = "TextBox_Pitot_ID"
        Me.TextBox_Pitot_ID.Size = New System.Drawing.Size(320, 23)
        Me.TextBox_Pitot_ID.TabIndex = 1
        '
        'Label_Pitot_ID
        '
        Me.Label_Pitot_ID.BackColor = System.Drawing.Color.Transparent
        Me.Label_Pitot_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pitot_ID.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label_Pitot_ID.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Pitot_ID.Location = New System.Drawing.Point(69, 200)
        Me.Label_Pitot_ID.Name = "Label_Pitot_ID"
        Me.Label_Pitot_ID.Size = New System.Drawing.Size(210, 23)
        Me.Label_Pitot_ID.TabIndex = 46
        Me.Label_Pitot_ID.Text = "Pitot ID"
        Me.Label_Pitot_ID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Pitot_Coefficent
        '
        Me.TextBox_Pitot_Coefficent.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Pitot_Coefficent.Location = New System.Drawing.Point(290, 230)
        Me.TextBox_Pitot_Coefficent.Name = "TextBox_Pitot_Coefficent"
        Me.TextBox_Pitot_Coefficent.Size = New System.Drawing.Size(50, 23)
        Me.TextBox_Pitot_Coefficent.TabIndex = 2
        Me.TextBox_Pitot_Coefficent.Text = "0.84"
        '
        'Label_Pitot_Coefficent
        '
        Me.Label_Pitot_Coefficent.BackColor = System.Drawing.Color.Transparent
        Me.Label_Pitot_Coefficent.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pitot_Coefficent.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label_Pitot_Coefficent.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Pitot_Coefficent.Location = New System.Drawing.Point(69, 230)
        Me.Label_Pitot_Coefficent.Name = "Label_Pitot_Coefficent"
        Me.Label_Pitot_Coefficent.Size = New System.Drawing.Size(211, 23)
        Me.Label_Pitot_Coefficent.TabIndex = 53
        Me.Label_Pitot_Coefficent.Text = "Pitot Coefficent"
        Me.Label_Pitot_Coefficent.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Probe_ID
        '
        Me.TextBox_Probe_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Probe_ID.Location = New System.Drawing.Point(290, 260)
        Me.TextBox_Probe_ID.Name = "TextBox_Probe_ID"
        Me.TextBox_Probe_ID.Size = New System.Drawing.Size(320, 23)
        Me.TextBox_Probe_ID.TabIndex = 3
        '
        'Label_Probe_ID_
        '
        Me.Label_Probe_ID_.BackColor = System.Drawing.Color.Transparent
        Me.Label_Probe_ID_.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Probe_ID_.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label_Probe_ID_.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Probe_ID_.Location = New System.Drawing.Point(69, 260)
        Me.Label_Probe_ID_.Name = "Label_Probe_ID_"
        Me.Label_Probe_ID_.Size = New System.Drawing.Size(211, 23)
        Me.Label_Probe_ID_.TabIndex = 56
        Me.Label_Probe_ID_.Text = "Probe ID"
        Me.Label_Probe_ID_.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Cartridge_A_ID
        '
        Me.TextBox_Cartridge_A_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Cartridge_A_ID.Location = New System.Drawing.Point(290, 290)
        Me.TextBox_Cartridge_A_ID.Name = "TextBox_Cartridge_A_ID"
        Me.TextBox_Cartridge_A_ID.Size = New System.Drawing.Size(320, 23)
        Me.TextBox_Cartridge_A_ID.TabIndex = 4
        '
        'Label_Cartridge_A_
        '
        Me.Label_Cartridge_A_.BackColor = System.Drawing.Color.Transparent
        Me.Label_Cartridge_A_.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Cartridge_A_.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label_Cartridge_A_.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Cartridge_A_.Location = New System.Drawing.Point(69, 290)
        Me.Label_Cartridge_A_.Name = "Label_Cartridge_A_"
        Me.Label_Cartridge_A_.Size = New System.Drawing.Size(211, 23)
        Me.Label_Cartridge_A_.TabIndex = 58
        Me.Label_Cartridge_A_.Text = "Cartridge A ID"
        Me.Label_Cartridge_A_.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Cartridge_B_ID
        '
        Me.TextBox_Cartridge_B_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Cartridge_B_ID.Location = New System.Drawing.Point(290, 320)
        Me.TextBox_Cartridge_B_ID.Name = "TextBox_Cartridge_B_ID"
        Me.TextBox_Cartridge_B_ID.Size = New System.Drawing.Size(320, 23)
        Me.TextBox_Cartridge_B_ID.TabIndex = 5
        '
        'Label_Cartridge_B_
        '
        Me.Label_Cartridge_B_.BackColor = System.Drawing.Color.Transparent
        Me.Label_Cartridge_B_.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Cartridge_B_.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label_Cartridge_B_.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Cartridge_B_.Location = New System.Drawing.Point(69, 320)
        Me.Label_Cartridge_B_.Name = "Label_Cartridge_B_"
        Me.Label_Cartridge_B_.Size = New System.Drawing.Size(211, 23)
        Me.Label_Cartridge_B_.TabIndex = 60
        Me.Label_Cartridge_B_.Text = "Cartridge B ID"
        Me.Label_Cartridge_B_.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BtnPrev
        '
        Me.BtnPrev.BackColor = System.Drawing.Color.NavajoWhite
        Me.BtnPrev.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrev.ForeColor = System.Drawing.Color.Black
        Me.BtnPrev.Location = New System.Drawing.Point(506, 508)
        Me.BtnPrev.Name = "BtnPrev"
        Me.BtnPrev.Size = New System.Drawing.Size(75, 26)
        Me.BtnPrev.TabIndex = 94
        Me.BtnPrev.Text = "<  Prev   "
        Me.BtnPrev.UseVisualStyleBackColor = False
        '
        'BtnNext
        '
        Me.BtnNext.BackColor = System.Drawing.Color.NavajoWhite
        Me.BtnNext.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNext.ForeColor = System.Drawing.Color.Black
        Me.BtnNext.Location = New System.Drawing.Point(654, 508)
        Me.BtnNext.Name = "BtnNext"
        Me.BtnNext.Size = New System.Drawing.Size(75, 26)
        Me.BtnNext.TabIndex = 93
        Me.BtnNext.Text = " Next  >"
        Me.BtnNext.UseVisualStyleBackColor = False
        '
        'BtnCancel
        '
        Me.BtnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BtnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancel.ForeColor = System.Drawing.Color.White
        Me.BtnCancel.Location = New System.Drawing.Point(580, 508)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(75, 26)
        Me.BtnCancel.TabIndex = 95
        Me.BtnCancel.Text = "Cancel"
        Me.BtnCancel.UseVisualStyleBackColor = False
        '
        'Label_Console_ID_
        '
        Me.Label_Console_ID_.BackColor = System.Drawing.Color.Transparent
        Me.Label_Console_ID_.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Console_ID_.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label_Console_ID_.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Console_ID_.Location = New System.Drawing.Point(126, 129)
        Me.Label_Console_ID_.Name = "Label_Console_ID_"
        Me.Label_Console_ID_.Size = New System.Drawing.Size(214, 23)
        Me.Label_Console_ID_.TabIndex = 153
        Me.Label_Console_ID_.Text = "Console ID"
        Me.Label_Console_ID_.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_Console_ID_.Visible = False
        '
        'Label_Console_ID
        '
        Me.Label_Console_ID.BackColor = System.Drawing.Color.Transparent
        Me.Label_Console_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Console_ID.ForeColor = System.Drawing.Color.Black
        Me.Label_Console_ID.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Console_ID.Location = New System.Drawing.Point(350, 129)
        Me.Label_Console_ID.Name = "Label_Console_ID"
        Me.Label_Console_ID.Size = New System.Drawing.Size(350, 23)
        Me.Label_Console_ID.TabIndex = 154
        Me.Label_Console_ID.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Console_Model
        '
        Me.Label_Console_Model.BackColor = System.Drawing.Color.Transparent
        Me.Label_Console_Model.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Console_Model.ForeColor = System.Drawing.Color.Black
        Me.Label_Console_Model.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Console_Model.Location = New System.Drawing.Point(350, 149)
        Me.Label_Console_Model.Name = "Label_Console_Model"
        Me.Label_Console_Model.Size = New System.Drawing.Size(320, 23)
        Me.Label_Console_Model.TabIndex = 156
        Me.Label_Console_Model.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Console_Model_
        '
        Me.Label_Console_Model_.BackColor = System.Drawing.Color.Transparent
        Me.Label_Console_Model_.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Console_Model_.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label_Console_Model_.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Console_Model_.Location = New System.Drawing.Point(66, 149)
        Me.Label_Console_Model_.Name = "Label_Console_Model_"
        Me.Label_Console_Model_.Size = New System.Drawing.Size(274, 23)
        Me.Label_Console_Model_.TabIndex = 155
        Me.Label_Console_Model_.Text = "Console Model"
        Me.Label_Console_Model_.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_Console_Model_.Visible = False
        '
        'Label_Calibration_Factor
        '
        Me.Label_Calibration_Factor.BackColor = System.Drawing.Color.Transparent
        Me.Label_Calibration_Factor.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Calibration_Factor.ForeColor = System.Drawing.Color.Black
        Me.Label_Calibration_Factor.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Calibration_Factor.Location = New System.Drawing.Point(350, 170)
        Me.Label_Calibration_Factor.Name = "Label_Calibration_Factor"
        Me.Label_Calibration_Factor.Size = New System.Drawing.Size(320, 23)
        Me.Label_Calibration_Factor.TabIndex = 158
        Me.Label_Calibration_Factor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Calibration_Factor_
        '
        Me.Label_Calibration_Factor_.BackColor = System.Drawing.Color.Transparent
        Me.Label_Calibration_Factor_.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Calibration_Factor_.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label_Calibration_Factor_.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Calibration_Factor_.Location = New System.Drawing.Point(56, 170)
        Me.Label_Calibration_Factor_.Name = "Label_Calibration_Factor_"
        Me.Label_Calibration_Factor_.Size = New System.Drawing.Size(284, 23)
        Me.Label_Calibration_Factor_.TabIndex = 157
        Me.Label_Calibration_Factor_.Text = "Calibration Factor (Gamma)"
        Me.Label_Calibration_Factor_.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_Calibration_Factor_.Visible = False
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label14.Location = New System.Drawing.Point(340, 230)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(64, 23)
        Me.Label14.TabIndex = 159
        Me.Label14.Text = "(.nnn)"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Profile
        '
        Me.Label_Profile.BackColor = System.Drawing.Color.Transparent
        Me.Label_Profile.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Profile.ForeColor = System.Drawing.Color.Maroon
        Me.Label_Profile.Location = New System.Drawing.Point(140, 465)
        Me.Label_Profile.Name = "Label_Profile"
        Me.Label_Profile.Size = New System.Drawing.Size(600, 20)
        Me.Label_Profile.TabIndex = 170
        Me.Label_Profile.Text = "<None>"
        Me.Label_Profile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Profile_Name
        '
        Me.Label_Profile_Name.BackColor = System.Drawing.Color.Transparent
        Me.Label_Profile_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Profile_Name.ForeColor = System.Drawing.Color.Maroon
        Me.Label_Profile_Name.Location = New System.Drawing.Point(24, 460)
        Me.Label_Profile_Name.Name = "Label_Profile_Name"
        Me.Label_Profile_Name.Size = New System.Drawing.Size(186, 28)
        Me.Label_Profile_Name.TabIndex = 169
        Me.Label_Profile_Name.Text = "Current Profile:"
        Me.Label_Profile_Name.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_MainMenu
        '
        Me.Button_MainMenu.BackColor = System.Drawing.Color.NavajoWhite
        Me.Button_MainMenu.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MainMenu.ForeColor = System.Drawing.Color.Black
        Me.Button_MainMenu.Location = New System.Drawing.Point(403, 508)
        Me.Button_MainMenu.Name = "Button_MainMenu"
        Me.Button_MainMenu.Size = New System.Drawing.Size(90, 26)
        Me.Button_MainMenu.TabIndex = 182
        Me.Button_MainMenu.Text = "Main Menu"
        Me.Button_MainMenu.UseVisualStyleBackColor = False
        '
        'Button_Help
        '
        Me.Button_Help.BackColor = System.Drawing.Color.Honeydew
        Me.Button_Help.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Help.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Help.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_Help.Location = New System.Drawing.Point(296, 510)
        Me.Button_Help.Name = "Button_Help"
        Me.Button_Help.Size = New System.Drawing.Size(90, 22)
        Me.Button_Help.TabIndex = 550
        Me.Button_Help.Text = "Help"
        Me.Button_Help.UseVisualStyleBackColor = False
        '
        'Panel_Use_Front_DGM_Option
        '
        Me.Panel_Use_Front_DGM_Option.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Use_Front_DGM_Option.Controls.Add(Me.Label_Front_Pannel_Backup)
        Me.Panel_Use_Front_DGM_Option.Controls.Add(Me.CheckBox_Use_DGM_backup)
        Me.Panel_Use_Front_DGM_Option.Controls.Add(Me.Label_Front_Pannel_Backup_2)
        Me.Panel_Use_Front_DGM_Option.Location = New System.Drawing.Point(205, 360)
        Me.Panel_Use_Front_DGM_Option.Name = "Panel_Use_Front_DGM_Option"
        Me.Panel_Use_Front_DGM_Option.Size = New System.Drawing.Size(405, 80)
        Me.Panel_Use_Front_DGM_Option.TabIndex = 552
        '
        'Label_Front_Pannel_Backup
        '
        Me.Label_Front_Pannel_Backup.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Front_Pannel_Backup.Location = New System.Drawing.Point(21, 6)
        Me.Label_Front_Pannel_Backup.Name = "Label_Front_Pannel_Backup"
        Me.Label_Front_Pannel_Backup.Size = New System.Drawing.Size(379, 24)
        Me.Label_Front_Pannel_Backup.TabIndex = 552
        Me.Label_Front_Pannel_Backup.Text = "Use the front-panel dry gas readings as backup."
        '
        'CheckBox_Use_DGM_backup
        '
        Me.CheckBox_Use_DGM_backup.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_Use_DGM_backup.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        Me.CheckBox_Use_DGM_backup.Location = New System.Drawing.Point(5, 0)
        Me.CheckBox_Use_DGM_backup.Name = "CheckBox_Use_DGM_backup"
        Me.CheckBox_Use_DGM_backup.Size = New System.Drawing.Size(18, 35)
        Me.CheckBox_Use_DGM_backup.TabIndex = 551
        Me.CheckBox_Use_DGM_backup.UseVisualStyleBackColor = False
        '
        'Label_Front_Pannel_Backup_2
        '
        Me.Label_Front_Pannel_Backup_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Front_Pannel_Backup_2.Location = New System.Drawing.Point(24, 30)
        Me.Label_Front_Pannel_Backup_2.Name = "Label_Front_Pannel_Backup_2"
        Me.Label_Front_Pannel_Backup_2.Size = New System.Drawing.Size(360, 45)
        Me.Label_Front_Pannel_Backup_2.TabIndex = 553
        Me.Label_Front_Pannel_Backup_2.Text = "(Requires entering the Dry Gas Meter reading at the beginning and at the end of t" & _
            "he test.)"
        '
        'Sample3
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(784, 537)
        Me.ControlBox = False
        Me.Controls.Add(Me.TextBox_Cartridge_B_ID)
        Me.Controls.Add(Me.TextBox_Cartridge_A_ID)
        Me.Controls.Add(Me.TextBox_Probe_ID)
        Me.Controls.Add(Me.TextBox_Pitot_Coefficent)
        Me.Controls.Add(Me.TextBox_Pitot_ID)
        Me.Controls.Add(Me.Panel_Use_Front_DGM_Option)
        Me.Controls.Add(Me.Button_Help)
        Me.Controls.Add(Me.Button_MainMenu)
        Me.Controls.Add(Me.Label_Profile)
        Me.Controls.Add(Me.Label_Profile_Name)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label_Calibration_Factor)
        Me.Controls.Add(Me.Label_Calibration_Factor_)
        Me.Controls.Add(Me.Label_Console_Model)
        Me.Controls.Add(Me.Label_Console_Model_)
        Me.Controls.Add(Me.Label_Console_ID)
        Me.Controls.Add(Me.Label_Console_ID_)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.BtnPrev)
        Me.Controls.Add(Me.BtnNext)
        Me.Controls.Add(Me.Label_Cartridge_B_)
        Me.Controls.Add(Me.Label_Cartridge_A_)
        Me.Controls.Add(Me.Label_Probe_ID_)
        Me.Controls.Add(Me.Label_Pitot_Coefficent)
        Me.Controls.Add(Me.Label_Test_Equipment)
        Me.Controls.Add(Me.Label_Pitot_ID)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(800, 575)
        Me.MinimumSize = New System.Drawing.Size(800, 575)
        Me.Name = "Sample3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "XC6000-Test Equipment"
        Me.Panel_Use_Front_DGM_Option.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
