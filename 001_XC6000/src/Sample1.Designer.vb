<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Sample1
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

    Friend WithEvents Label_Supervisor_QA As System.Windows.Forms.Label
    Friend WithEvents Label_Assistant As System.Windows.Forms.Label
    Friend WithEvents Label_Operator As System.Windows.Forms.Label
    Friend WithEvents Label_Manager As System.Windows.Forms.Label
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
    Friend WithEvents BtnNext As System.Windows.Forms.Button
    Friend WithEvents ClientCSZ As System.Windows.Forms.Label
    Friend WithEvents ClientAdd2 As System.Windows.Forms.Label
    Friend WithEvents ClientAdd1 As System.Windows.Forms.Label
    Friend WithEvents ClientName As System.Windows.Forms.Label
    Friend WithEvents Label_Testing_Personnel As System.Windows.Forms.Label
    Friend WithEvents Label_Client As System.Windows.Forms.Label
    Friend WithEvents Label_Testing_Company As System.Windows.Forms.Label
    Friend WithEvents TextBox_TestCompany_Name As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Client_Name As System.Windows.Forms.TextBox
    Friend WithEvents Label_General As System.Windows.Forms.Label
    Friend WithEvents TextBox_TestCompany_Address1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Client_Address1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TestCompany_Address2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Client_Address2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TestCompany_City_ST_Zip As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Client_City_ST_Zip As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Manager As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Operator As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Assistant1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Assistant2 As System.Windows.Forms.TextBox
    Friend WithEvents Label_Profile As System.Windows.Forms.Label
    Friend WithEvents Label_Profile_Name As System.Windows.Forms.Label
    Friend WithEvents Button_PreLeak As System.Windows.Forms.Button
    Friend WithEvents Button_Goto_Setup As System.Windows.Forms.Button
    Friend WithEvents Button_Goto_Alarm As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button_Help As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Sample1))
        Me.BtnCancel = New System.Windows.Forms.Button
        Me.BtnNext = New System.Windows.Forms.Button
        Me.Label_Supervisor_QA = New System.Windows.Forms.Label
        Me.Label_Assistant = New System.Windows.Forms.Label
        Me.Label_Operator = New System.Windows.Forms.Label
        Me.Label_Manager = New System.Windows.Forms.Label
        Me.TextBox_TestCompany_Name = New System.Windows.Forms.TextBox
        Me.ClientCSZ = New System.Windows.Forms.Label
        Me.ClientAdd2 = New System.Windows.Forms.Label
        Me.ClientAdd1 = New System.Windows.Forms.Label
        Me.TextBox_Client_Name = New System.Windows.Forms.TextBox
        Me.ClientName = New System.Windows.Forms.Label
        Me.Label_Testing_Personnel = New System.Windows.Forms.Label
        Me.Label_Client = New System.Windows.Forms.Label
        Me.Label_Testing_Company = New System.Windows.Forms.Label
        Me.TextBox_TestCompany_Address1 = New System.Windows.Forms.TextBox
        Me.TextBox_Client_Address1 = New System.Windows.Forms.TextBox
        Me.TextBox_TestCompany_Address2 = New System.Windows.Forms.TextBox
        Me.TextBox_Client_Address2 = New System.Windows.Forms.TextBox
        Me.TextBox_TestCompany_City_ST_Zip = New System.Windows.Forms.TextBox
        Me.TextBox_Client_City_ST_Zip = New System.Windows.Forms.TextBox
        Me.TextBox_Manager = New System.Windows.Forms.TextBox
        Me.TextBox_Operator = New System.Windows.Forms.TextBox
        Me.TextBox_Assistant1 = New System.Windows.Forms.TextBox
        Me.TextBox_Assistant2 = New System.Windows.Forms.TextBox
        Me.Label_General = New System.Windows.Forms.Label
        Me.Label_Profile_Name = New System.Windows.Forms.Label
        Me.Label_Profile = New System.Windows.Forms.Label
        Me.Button_PreLeak = New System.Windows.Forms.Button
        Me.Button_Goto_Setup = New System.Windows.Forms.Button
        Me.Button_Goto_Alarm = New System.Windows.Forms.Button
        Me.Button_Help = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BtnCancel
        '
        Me.BtnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BtnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancel.ForeColor = System.Drawing.Color.White
        Me.BtnCancel.Location = New System.Drawing.Point(617, 501)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(75, 26)
        Me.BtnCancel.TabIndex = 16
        Me.BtnCancel.Text = "Cancel"
        Me.BtnCancel.UseVisualStyleBackColor = False
        '
        'BtnNext
        '
        Me.BtnNext.BackColor = System.Drawing.Color.NavajoWhite
        Me.BtnNext.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNext.ForeColor = System.Drawing.Color.Black
        Me.BtnNext.Location = New System.Drawing.Point(691, 501)
        Me.BtnNext.Name = "BtnNext"
        Me.BtnNext.Size = New System.Drawing.Size(75, 26)
        Me.BtnNext.TabIndex = 17
        Me.BtnNext.Text = "Next >"
        Me.BtnNext.UseVisualStyleBackColor = False
        '
        'Label_Supervisor_QA
        '
        Me.Label_Supervisor_QA.BackColor = System.Drawing.Color.Transparent
        Me.Label_Supervisor_QA.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Supervisor_QA.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label_Supervisor_QA.Location = New System.Drawing.Point(139, 370)
        Me.Label_Supervisor_QA.Name = "Label_Supervisor_QA"
        Me.Label_Supervisor_QA.Size = New System.Drawing.Size(158, 23)
        Me.Label_Supervisor_QA.TabIndex = 58
        Me.Label_Supervisor_QA.Text = "Supervisor / QA"
        Me.Label_Supervisor_QA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Assistant
        '
        Me.Label_Assistant.BackColor = System.Drawing.Color.Transparent
        Me.Label_Assistant.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Assistant.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label_Assistant.Location = New System.Drawing.Point(190, 341)
        Me.Label_Assistant.Name = "Label_Assistant"
        Me.Label_Assistant.Size = New System.Drawing.Size(101, 23)
        Me.Label_Assistant.TabIndex = 56
        Me.Label_Assistant.Text = "Assistant"
        Me.Label_Assistant.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Operator
        '
        Me.Label_Operator.BackColor = System.Drawing.Color.Transparent
        Me.Label_Operator.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Operator.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label_Operator.Location = New System.Drawing.Point(194, 313)
        Me.Label_Operator.Name = "Label_Operator"
        Me.Label_Operator.Size = New System.Drawing.Size(80, 23)
        Me.Label_Operator.TabIndex = 54
        Me.Label_Operator.Text = "Operator"
        Me.Label_Operator.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Manager
        '
        Me.Label_Manager.BackColor = System.Drawing.Color.Transparent
        Me.Label_Manager.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Manager.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label_Manager.Location = New System.Drawing.Point(194, 285)
        Me.Label_Manager.Name = "Label_Manager"
        Me.Label_Manager.Size = New System.Drawing.Size(80, 27)
        Me.Label_Manager.TabIndex = 52
        Me.Label_Manager.Text = "Manager"
        Me.Label_Manager.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_TestCompany_Name
        '
        Me.TextBox_TestCompany_Name.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox_TestCompany_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TestCompany_Name.Location = New System.Drawing.Point(447, 134)
        Me.TextBox_TestCompany_Name.Name = "TextBox_TestCompany_Name"
        Me.TextBox_TestCompany_Name.Size = New System.Drawing.Size(320, 23)
        Me.TextBox_TestCompany_Name.TabIndex = 5
        '
        'ClientCSZ
        '
        Me.ClientCSZ.BackColor = System.Drawing.Color.Transparent
        Me.ClientCSZ.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientCSZ.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ClientCSZ.Location = New System.Drawing.Point(-21, 224)
        Me.ClientCSZ.Name = "ClientCSZ"
        Me.ClientCSZ.Size = New System.Drawing.Size(132, 23)
        Me.ClientCSZ.TabIndex = 40
        Me.ClientCSZ.Text = "City, ST, Zip"
        Me.ClientCSZ.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ClientAdd2
        '
        Me.ClientAdd2.BackColor = System.Drawing.Color.Transparent
        Me.ClientAdd2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientAdd2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ClientAdd2.Location = New System.Drawing.Point(26, 194)
        Me.ClientAdd2.Name = "ClientAdd2"
        Me.ClientAdd2.Size = New System.Drawing.Size(84, 23)
        Me.ClientAdd2.TabIndex = 38
        Me.ClientAdd2.Text = "Address 2"
        Me.ClientAdd2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ClientAdd1
        '
        Me.ClientAdd1.BackColor = System.Drawing.Color.Transparent
        Me.ClientAdd1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientAdd1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ClientAdd1.Location = New System.Drawing.Point(26, 164)
        Me.ClientAdd1.Name = "ClientAdd1"
        Me.ClientAdd1.Size = New System.Drawing.Size(84, 23)
        Me.ClientAdd1.TabIndex = 36
        Me.ClientAdd1.Text = "Address 1"
        Me.ClientAdd1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Client_Name
        '
        Me.TextBox_Client_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Client_Name.Location = New System.Drawing.Point(117, 134)
        Me.TextBox_Client_Name.Name = "TextBox_Client_Name"
        Me.TextBox_Client_Name.Size = New System.Drawing.Size(320, 23)
        Me.TextBox_Client_Name.TabIndex = 1
        '
        'ClientName
        '
        Me.ClientName.BackColor = System.Drawing.Color.Transparent
        Me.ClientName.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientName.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ClientName.Location = New System.Drawing.Point(29, 134)
        Me.ClientName.Name = "ClientName"
        Me.ClientName.Size = New System.Drawing.Size(80, 23)
        Me.ClientName.TabIndex = 34
        Me.ClientName.Text = "Name"
        Me.ClientName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Testing_Personnel
        '
        Me.Label_Testing_Personnel.BackColor = System.Drawing.Color.Transparent
        Me.Label_Testing_Personnel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Testing_Personnel.ForeColor = System.Drawing.Color.Black
        Me.Label_Testing_Personnel.Location = New System.Drawing.Point(360, 259)
        Me.Label_Testing_Personnel.Name = "Label_Testing_Personnel"
        Me.Label_Testing_Personnel.Size = New System.Drawing.Size(170, 30)
        Me.Label_Testing_Personnel.TabIndex = 151
        Me.Label_Testing_Personnel.Text = "Testing Personnel"
        '
        'Label_Client
        '
        Me.Label_Client.BackColor = System.Drawing.Color.Transparent
        Me.Label_Client.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Client.ForeColor = System.Drawing.Color.Black
        Me.Label_Client.Location = New System.Drawing.Point(247, 110)
        Me.Label_Client.Name = "Label_Client"
        Me.Label_Client.Size = New System.Drawing.Size(60, 30)
        Me.Label_Client.TabIndex = 152
        Me.Label_Client.Text = "Client"
        '
        'Label_Testing_Company
        '
        Me.Label_Testing_Company.BackColor = System.Drawing.Color.Transparent
        Me.Label_Testing_Company.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Testing_Company.ForeColor = System.Drawing.Color.Black
        Me.Label_Testing_Company.Location = New System.Drawing.Point(527, 110)
        Me.Label_Testing_Company.Name = "Label_Testing_Company"
        Me.Label_Testing_Company.Size = New System.Drawing.Size(170, 30)
        Me.Label_Testing_Company.TabIndex = 153
        Me.Label_Testing_Company.Text = "Testing Company"
        '
        'TextBox_TestCompany_Address1
        '
        Me.TextBox_TestCompany_Address1.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox_TestCompany_Address1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TestCompany_Address1.Location = New System.Drawing.Point(447, 164)
        Me.TextBox_TestCompany_Address1.Name = "TextBox_TestCompany_Address1"
        Me.TextBox_TestCompany_Address1.Size = New System.Drawing.Size(320, 23)
        Me.TextBox_TestCompany_Address1.TabIndex = 6
        '
        'TextBox_Client_Address1
        '
        Me.TextBox_Client_Address1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Client_Address1.Location = New System.Drawing.Point(117, 164)
        Me.TextBox_Client_Address1.Name = "TextBox_Client_Address1"
        Me.TextBox_Client_Address1.Size = New System.Drawing.Size(320, 23)
        Me.TextBox_Client_Address1.TabIndex = 2
        '
        'TextBox_TestCompany_Address2
        '
        Me.TextBox_TestCompany_Address2.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox_TestCompany_Address2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TestCompany_Address2.Location = New System.Drawing.Point(447, 194)
        Me.TextBox_TestCompany_Address2.Name = "TextBox_TestCompany_Address2"
        Me.TextBox_TestCompany_Address2.Size = New System.Drawing.Size(320, 23)
        Me.TextBox_TestCompany_Address2.TabIndex = 7
        '
        'TextBox_Client_Address2
        '
        Me.TextBox_Client_Address2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Client_Address2.Location = New System.Drawing.Point(117, 194)
        Me.TextBox_Client_Address2.Name = "TextBox_Client_Address2"
        Me.TextBox_Client_Address2.Size = New System.Drawing.Size(320, 23)
        Me.TextBox_Client_Address2.TabIndex = 3
        '
        'TextBox_TestCompany_City_ST_Zip
        '
        Me.TextBox_TestCompany_City_ST_Zip.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox_TestCompany_City_ST_Zip.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TestCompany_City_ST_Zip.Location = New System.Drawing.Point(447, 224)
        Me.TextBox_TestCompany_City_ST_Zip.Name = "TextBox_TestCompany_City_ST_Zip"
        Me.TextBox_TestCompany_City_ST_Zip.Size = New System.Drawing.Size(320, 23)
        Me.TextBox_TestCompany_City_ST_Zip.TabIndex = 8
        '
        'TextBox_Client_City_ST_Zip
        '
        Me.TextBox_Client_City_ST_Zip.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Client_City_ST_Zip.Location = New System.Drawing.Point(117, 224)
        Me.TextBox_Client_City_ST_Zip.Name = "TextBox_Client_City_ST_Zip"
        Me.TextBox_Client_City_ST_Zip.Size = New System.Drawing.Size(320, 23)
        Me.TextBox_Client_City_ST_Zip.TabIndex = 4
        '
        'TextBox_Manager
        '
        Me.TextBox_Manager.BackColor = System.Drawing.Color.Linen
        Me.TextBox_Manager.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Manager.Location = New System.Drawing.Point(270, 285)
        Me.TextBox_Manager.Name = "TextBox_Manager"
        Me.TextBox_Manager.Size = New System.Drawing.Size(320, 23)
        Me.TextBox_Manager.TabIndex = 9
        '
        'TextBox_Operator
        '
        Me.TextBox_Operator.BackColor = System.Drawing.Color.Linen
        Me.TextBox_Operator.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Operator.Location = New System.Drawing.Point(270, 313)
        Me.TextBox_Operator.Name = "TextBox_Operator"
        Me.TextBox_Operator.Size = New System.Drawing.Size(320, 23)
        Me.TextBox_Operator.TabIndex = 10
        '
        'TextBox_Assistant1
        '
        Me.TextBox_Assistant1.BackColor = System.Drawing.Color.Linen
        Me.TextBox_Assistant1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Assistant1.Location = New System.Drawing.Point(270, 341)
        Me.TextBox_Assistant1.Name = "TextBox_Assistant1"
        Me.TextBox_Assistant1.Size = New System.Drawing.Size(320, 23)
        Me.TextBox_Assistant1.TabIndex = 11
        '
        'TextBox_Assistant2
        '
        Me.TextBox_Assistant2.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBox_Assistant2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Assistant2.Location = New System.Drawing.Point(270, 370)
        Me.TextBox_Assistant2.Name = "TextBox_Assistant2"
        Me.TextBox_Assistant2.Size = New System.Drawing.Size(320, 23)
        Me.TextBox_Assistant2.TabIndex = 12
        '
        'Label_General
        '
        Me.Label_General.BackColor = System.Drawing.Color.Transparent
        Me.Label_General.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_General.ForeColor = System.Drawing.Color.Black
        Me.Label_General.Location = New System.Drawing.Point(394, 86)
        Me.Label_General.Name = "Label_General"
        Me.Label_General.Size = New System.Drawing.Size(190, 30)
        Me.Label_General.TabIndex = 165
        Me.Label_General.Text = "General Information"
        '
        'Label_Profile_Name
        '
        Me.Label_Profile_Name.BackColor = System.Drawing.Color.Transparent
        Me.Label_Profile_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Profile_Name.ForeColor = System.Drawing.Color.Maroon
        Me.Label_Profile_Name.Location = New System.Drawing.Point(21, 406)
        Me.Label_Profile_Name.Name = "Label_Profile_Name"
        Me.Label_Profile_Name.Size = New System.Drawing.Size(142, 28)
        Me.Label_Profile_Name.TabIndex = 167
        Me.Label_Profile_Name.Text = "Current Profile:"
        Me.Label_Profile_Name.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Profile
        '
        Me.Label_Profile.BackColor = System.Drawing.Color.Transparent
        Me.Label_Profile.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Profile.ForeColor = System.Drawing.Color.Maroon
        Me.Label_Profile.Location = New System.Drawing.Point(140, 406)
        Me.Label_Profile.Name = "Label_Profile"
        Me.Label_Profile.Size = New System.Drawing.Size(610, 28)
        Me.Label_Profile.TabIndex = 168
        Me.Label_Profile.Text = "<None>"
        Me.Label_Profile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_PreLeak
        '
        Me.Button_PreLeak.BackColor = System.Drawing.Color.NavajoWhite
        Me.Button_PreLeak.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_PreLeak.ForeColor = System.Drawing.Color.Black
        Me.Button_PreLeak.Location = New System.Drawing.Point(528, 501)
        Me.Button_PreLeak.Name = "Button_PreLeak"
        Me.Button_PreLeak.Size = New System.Drawing.Size(90, 26)
        Me.Button_PreLeak.TabIndex = 15
        Me.Button_PreLeak.Text = "Main Menu"
        Me.Button_PreLeak.UseVisualStyleBackColor = False
        '
        'Button_Goto_Setup
        '
        Me.Button_Goto_Setup.BackColor = System.Drawing.Color.Cornsilk
        Me.Button_Goto_Setup.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Goto_Setup.ForeColor = System.Drawing.Color.Black
        Me.Button_Goto_Setup.Location = New System.Drawing.Point(20, 54)
        Me.Button_Goto_Setup.Name = "Button_Goto_Setup"
        Me.Button_Goto_Setup.Size = New System.Drawing.Size(160, 26)
        Me.Button_Goto_Setup.TabIndex = 13
        Me.Button_Goto_Setup.Text = "Test Setup Screen"
        Me.Button_Goto_Setup.UseVisualStyleBackColor = False
        '
        'Button_Goto_Alarm
        '
        Me.Button_Goto_Alarm.BackColor = System.Drawing.Color.Cornsilk
        Me.Button_Goto_Alarm.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Goto_Alarm.ForeColor = System.Drawing.Color.Black
        Me.Button_Goto_Alarm.Location = New System.Drawing.Point(20, 25)
        Me.Button_Goto_Alarm.Name = "Button_Goto_Alarm"
        Me.Button_Goto_Alarm.Size = New System.Drawing.Size(160, 26)
        Me.Button_Goto_Alarm.TabIndex = 14
        Me.Button_Goto_Alarm.Text = "Alarm Actions Screen"
        Me.Button_Goto_Alarm.UseVisualStyleBackColor = False
        '
        'Button_Help
        '
        Me.Button_Help.BackColor = System.Drawing.Color.Honeydew
        Me.Button_Help.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Help.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Help.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_Help.Location = New System.Drawing.Point(424, 503)
        Me.Button_Help.Name = "Button_Help"
        Me.Button_Help.Size = New System.Drawing.Size(90, 22)
        Me.Button_Help.TabIndex = 550
        Me.Button_Help.Text = "Help"
        Me.Button_Help.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(57, -1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 28)
        Me.Label1.TabIndex = 551
        Me.Label1.Text = "Short Cuts"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Button_Goto_Setup)
        Me.Panel1.Controls.Add(Me.Button_Goto_Alarm)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(55, 442)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(200, 86)
        Me.Panel1.TabIndex = 552
        '
        'Sample1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 19)
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(784, 539)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TextBox_TestCompany_Name)
        Me.Controls.Add(Me.TextBox_Client_Name)
        Me.Controls.Add(Me.Label_Testing_Company)
        Me.Controls.Add(Me.Label_Client)
        Me.Controls.Add(Me.Button_Help)
        Me.Controls.Add(Me.Button_PreLeak)
        Me.Controls.Add(Me.Label_Profile)
        Me.Controls.Add(Me.Label_Profile_Name)
        Me.Controls.Add(Me.Label_General)
        Me.Controls.Add(Me.TextBox_Assistant2)
        Me.Controls.Add(Me.TextBox_Assistant1)
        Me.Controls.Add(Me.TextBox_Operator)
        Me.Controls.Add(Me.TextBox_Manager)
        Me.Controls.Add(Me.TextBox_TestCompany_City_ST_Zip)
        Me.Controls.Add(Me.TextBox_Client_City_ST_Zip)
        Me.Controls.Add(Me.TextBox_TestCompany_Address2)
        Me.Controls.Add(Me.TextBox_Client_Address2)
        Me.Controls.Add(Me.TextBox_TestCompany_Address1)
        Me.Controls.Add(Me.TextBox_Client_Address1)
        Me.Controls.Add(Me.Label_Testing_Personnel)
        Me.Controls.Add(Me.Label_Supervisor_QA)
        Me.Controls.Add(Me.Label_Assistant)
        Me.Controls.Add(Me.Label_Operator)
        Me.Controls.Add(Me.Label_Manager)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.BtnNext)
        Me.Controls.Add(Me.ClientAdd2)
        Me.Controls.Add(Me.ClientAdd1)
        Me.Controls.Add(Me.ClientName)
        Me.Controls.Add(Me.ClientCSZ)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(800, 575)
        Me.MinimumSize = New System.Drawing.Size(800, 575)
        Me.Name = "Sample1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "XC6000-Profile"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
