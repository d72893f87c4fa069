<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Verify_Cartridges
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Verify_Cartridges))
        Me.TextBox_A = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBox_B = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label_Cartridge = New System.Windows.Forms.Label
        Me.Button_Accept = New System.Windows.Forms.Button
        Me.TextBox_Vol_A_Start = New System.Windows.Forms.TextBox
        Me.Label_Enter_DGM_Reading = New System.Windows.Forms.Label
        Me.TextBox_Vol_B_Start = New System.Windows.Forms.TextBox
        Me.TextBox_Vol_B_End = New System.Windows.Forms.TextBox
        Me.TextBox_Vol_A_End = New System.Windows.Forms.TextBox
        Me.Label_Enter_DGM_Reading4 = New System.Windows.Forms.Label
        Me.Label_Enter_DGM_Reading3 = New System.Windows.Forms.Label
        Me.Label_Enter_DGM_Reading5 = New System.Windows.Forms.Label
        Me.Label_Enter_DGM_Reading6 = New System.Windows.Forms.Label
        Me.Label_Enter_DGM_Reading2 = New System.Windows.Forms.Label
        Me.Label_Diff_A = New System.Windows.Forms.Label
        Me.Label_Diff_B = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label_Msg = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox_Profile_Name = New System.Windows.Forms.TextBox
        Me.Label_Cube = New System.Windows.Forms.Label
        Me.Button_Help_Me = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'TextBox_A
        '
        Me.TextBox_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_A.Location = New System.Drawing.Point(140, 140)
        Me.TextBox_A.Name = "TextBox_A"
        Me.TextBox_A.Size = New System.Drawing.Size(194, 23)
        Me.TextBox_A.TabIndex = 10
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(23, 140)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(107, 23)
        Me.Label5.TabIndex = 60
        Me.Label5.Text = "Cartridge A"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_B
        '
        Me.TextBox_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_B.Location = New System.Drawing.Point(140, 175)
        Me.TextBox_B.Name = "TextBox_B"
        Me.TextBox_B.Size = New System.Drawing.Size(194, 23)
        Me.TextBox_B.TabIndex = 20
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(23, 175)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(107, 23)
        Me.Label1.TabIndex = 62
        Me.Label1.Text = "Cartridge B"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Cartridge
        '
        Me.Label_Cartridge.BackColor = System.Drawing.Color.Transparent
        Me.Label_Cartridge.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Cartridge.Location = New System.Drawing.Point(75, 94)
        Me.Label_Cartridge.Name = "Label_Cartridge"
        Me.Label_Cartridge.Size = New System.Drawing.Size(299, 23)
        Me.Label_Cartridge.TabIndex = 63
        Me.Label_Cartridge.Text = "Please verify the Trap IDs"
        Me.Label_Cartridge.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_Accept
        '
        Me.Button_Accept.BackColor = System.Drawing.Color.LightYellow
        Me.Button_Accept.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Accept.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button_Accept.Location = New System.Drawing.Point(316, 476)
        Me.Button_Accept.Name = "Button_Accept"
        Me.Button_Accept.Size = New System.Drawing.Size(226, 26)
        Me.Button_Accept.TabIndex = 70
        Me.Button_Accept.Text = "Accept and start Post-Leak Test"
        Me.Button_Accept.UseVisualStyleBackColor = False
        '
        'TextBox_Vol_A_Start
        '
        Me.TextBox_Vol_A_Start.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Vol_A_Start.Location = New System.Drawing.Point(143, 344)
        Me.TextBox_Vol_A_Start.Name = "TextBox_Vol_A_Start"
        Me.TextBox_Vol_A_Start.Size = New System.Drawing.Size(88, 23)
        Me.TextBox_Vol_A_Start.TabIndex = 30
        Me.TextBox_Vol_A_Start.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Enter_DGM_Reading
        '
        Me.Label_Enter_DGM_Reading.BackColor = System.Drawing.Color.Transparent
        Me.Label_Enter_DGM_Reading.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Enter_DGM_Reading.Location = New System.Drawing.Point(47, 268)
        Me.Label_Enter_DGM_Reading.Name = "Label_Enter_DGM_Reading"
        Me.Label_Enter_DGM_Reading.Size = New System.Drawing.Size(287, 23)
        Me.Label_Enter_DGM_Reading.TabIndex = 66
        Me.Label_Enter_DGM_Reading.Text = "Enter Dry Gas Meter Readings"
        Me.Label_Enter_DGM_Reading.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Vol_B_Start
        '
        Me.TextBox_Vol_B_Start.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Vol_B_Start.Location = New System.Drawing.Point(248, 344)
        Me.TextBox_Vol_B_Start.Name = "TextBox_Vol_B_Start"
        Me.TextBox_Vol_B_Start.Size = New System.Drawing.Size(88, 23)
        Me.TextBox_Vol_B_Start.TabIndex = 40
        Me.TextBox_Vol_B_Start.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Vol_B_End
        '
        Me.TextBox_Vol_B_End.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Vol_B_End.Location = New System.Drawing.Point(248, 378)
        Me.TextBox_Vol_B_End.Name = "TextBox_Vol_B_End"
        Me.TextBox_Vol_B_End.Size = New System.Drawing.Size(88, 23)
        Me.TextBox_Vol_B_End.TabIndex = 60
        Me.TextBox_Vol_B_End.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Vol_A_End
        '
        Me.TextBox_Vol_A_End.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Vol_A_End.Location = New System.Drawing.Point(143, 378)
        Me.TextBox_Vol_A_End.Name = "TextBox_Vol_A_End"
        Me.TextBox_Vol_A_End.Size = New System.Drawing.Size(88, 23)
        Me.TextBox_Vol_A_End.TabIndex = 50
        Me.TextBox_Vol_A_End.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Enter_DGM_Reading4
        '
        Me.Label_Enter_DGM_Reading4.BackColor = System.Drawing.Color.Transparent
        Me.Label_Enter_DGM_Reading4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Enter_DGM_Reading4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label_Enter_DGM_Reading4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Enter_DGM_Reading4.Location = New System.Drawing.Point(265, 320)
        Me.Label_Enter_DGM_Reading4.Name = "Label_Enter_DGM_Reading4"
        Me.Label_Enter_DGM_Reading4.Size = New System.Drawing.Size(56, 23)
        Me.Label_Enter_DGM_Reading4.TabIndex = 71
        Me.Label_Enter_DGM_Reading4.Text = "Vol. B"
        Me.Label_Enter_DGM_Reading4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Enter_DGM_Reading3
        '
        Me.Label_Enter_DGM_Reading3.BackColor = System.Drawing.Color.Transparent
        Me.Label_Enter_DGM_Reading3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Enter_DGM_Reading3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label_Enter_DGM_Reading3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Enter_DGM_Reading3.Location = New System.Drawing.Point(158, 319)
        Me.Label_Enter_DGM_Reading3.Name = "Label_Enter_DGM_Reading3"
        Me.Label_Enter_DGM_Reading3.Size = New System.Drawing.Size(56, 23)
        Me.Label_Enter_DGM_Reading3.TabIndex = 70
        Me.Label_Enter_DGM_Reading3.Text = "Vol. A"
        Me.Label_Enter_DGM_Reading3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Enter_DGM_Reading5
        '
        Me.Label_Enter_DGM_Reading5.BackColor = System.Drawing.Color.Transparent
        Me.Label_Enter_DGM_Reading5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Enter_DGM_Reading5.ForeColor = System.Drawing.Color.Black
        Me.Label_Enter_DGM_Reading5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Enter_DGM_Reading5.Location = New System.Drawing.Point(84, 344)
        Me.Label_Enter_DGM_Reading5.Name = "Label_Enter_DGM_Reading5"
        Me.Label_Enter_DGM_Reading5.Size = New System.Drawing.Size(56, 23)
        Me.Label_Enter_DGM_Reading5.TabIndex = 72
        Me.Label_Enter_DGM_Reading5.Text = "Start"
        Me.Label_Enter_DGM_Reading5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Enter_DGM_Reading6
        '
        Me.Label_Enter_DGM_Reading6.BackColor = System.Drawing.Color.Transparent
        Me.Label_Enter_DGM_Reading6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Enter_DGM_Reading6.ForeColor = System.Drawing.Color.Black
        Me.Label_Enter_DGM_Reading6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Enter_DGM_Reading6.Location = New System.Drawing.Point(84, 378)
        Me.Label_Enter_DGM_Reading6.Name = "Label_Enter_DGM_Reading6"
        Me.Label_Enter_DGM_Reading6.Size = New System.Drawing.Size(56, 23)
        Me.Label_Enter_DGM_Reading6.TabIndex = 73
        Me.Label_Enter_DGM_Reading6.Text = "End"
        Me.Label_Enter_DGM_Reading6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Enter_DGM_Reading2
        '
        Me.Label_Enter_DGM_Reading2.BackColor = System.Drawing.Color.Transparent
        Me.Label_Enter_DGM_Reading2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Enter_DGM_Reading2.ForeColor = System.Drawing.Color.Black
        Me.Label_Enter_DGM_Reading2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Enter_DGM_Reading2.Location = New System.Drawing.Point(86, 290)
        Me.Label_Enter_DGM_Reading2.Name = "Label_Enter_DGM_Reading2"
        Me.Label_Enter_DGM_Reading2.Size = New System.Drawing.Size(211, 23)
        Me.Label_Enter_DGM_Reading2.TabIndex = 74
        Me.Label_Enter_DGM_Reading2.Text = "Format: nnnn.nnnn (m  )"
        Me.Label_Enter_DGM_Reading2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Diff_A
        '
        Me.Label_Diff_A.BackColor = System.Drawing.Color.Transparent
        Me.Label_Diff_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Diff_A.ForeColor = System.Drawing.Color.Black
        Me.Label_Diff_A.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Diff_A.Location = New System.Drawing.Point(146, 407)
        Me.Label_Diff_A.Name = "Label_Diff_A"
        Me.Label_Diff_A.Size = New System.Drawing.Size(82, 20)
        Me.Label_Diff_A.TabIndex = 75
        Me.Label_Diff_A.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Diff_B
        '
        Me.Label_Diff_B.BackColor = System.Drawing.Color.Transparent
        Me.Label_Diff_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Diff_B.ForeColor = System.Drawing.Color.Black
        Me.Label_Diff_B.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Diff_B.Location = New System.Drawing.Point(252, 407)
        Me.Label_Diff_B.Name = "Label_Diff_B"
        Me.Label_Diff_B.Size = New System.Drawing.Size(82, 20)
        Me.Label_Diff_B.TabIndex = 76
        Me.Label_Diff_B.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 300
        '
        'Label_Msg
        '
        Me.Label_Msg.BackColor = System.Drawing.Color.Transparent
        Me.Label_Msg.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Msg.ForeColor = System.Drawing.Color.Red
        Me.Label_Msg.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Msg.Location = New System.Drawing.Point(34, 442)
        Me.Label_Msg.Name = "Label_Msg"
        Me.Label_Msg.Size = New System.Drawing.Size(508, 20)
        Me.Label_Msg.TabIndex = 77
        Me.Label_Msg.Text = "ERROR: Vol. A End must be greater than Start"
        Me.Label_Msg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(24, 225)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(107, 23)
        Me.Label2.TabIndex = 167
        Me.Label2.Text = "Profile Name"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Profile_Name
        '
        Me.TextBox_Profile_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Profile_Name.Location = New System.Drawing.Point(139, 225)
        Me.TextBox_Profile_Name.Name = "TextBox_Profile_Name"
        Me.TextBox_Profile_Name.Size = New System.Drawing.Size(403, 23)
        Me.TextBox_Profile_Name.TabIndex = 168
        '
        'Label_Cube
        '
        Me.Label_Cube.BackColor = System.Drawing.Color.Transparent
        Me.Label_Cube.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Cube.ForeColor = System.Drawing.Color.Black
        Me.Label_Cube.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Cube.Location = New System.Drawing.Point(264, 286)
        Me.Label_Cube.Name = "Label_Cube"
        Me.Label_Cube.Size = New System.Drawing.Size(10, 23)
        Me.Label_Cube.TabIndex = 169
        Me.Label_Cube.Text = "3"
        Me.Label_Cube.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button_Help_Me
        '
        Me.Button_Help_Me.BackColor = System.Drawing.Color.Honeydew
        Me.Button_Help_Me.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Help_Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Help_Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_Help_Me.Location = New System.Drawing.Point(226, 478)
        Me.Button_Help_Me.Name = "Button_Help_Me"
        Me.Button_Help_Me.Size = New System.Drawing.Size(78, 22)
        Me.Button_Help_Me.TabIndex = 551
        Me.Button_Help_Me.Text = "Help"
        Me.Button_Help_Me.UseVisualStyleBackColor = False
        '
        'Verify_Cartridges
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(554, 514)
        Me.Controls.Add(Me.Button_Help_Me)
        Me.Controls.Add(Me.Label_Cube)
        Me.Controls.Add(Me.TextBox_Profile_Name)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label_Msg)
        Me.Controls.Add(Me.Label_Enter_DGM_Reading)
        Me.Controls.Add(Me.Label_Diff_B)
        Me.Controls.Add(Me.Label_Diff_A)
        Me.Controls.Add(Me.Label_Enter_DGM_Reading2)
        Me.Controls.Add(Me.Label_Enter_DGM_Reading6)
        Me.Controls.Add(Me.Label_Enter_DGM_Reading5)
        Me.Controls.Add(Me.Label_Enter_DGM_Reading4)
        Me.Controls.Add(Me.Label_Enter_DGM_Reading3)
        Me.Controls.Add(Me.TextBox_Vol_B_End)
        Me.Controls.Add(Me.TextBox_Vol_A_End)
        Me.Controls.Add(Me.TextBox_Vol_B_Start)
        Me.Controls.Add(Me.TextBox_Vol_A_Start)
        Me.Controls.Add(Me.Button_Accept)
        Me.Controls.Add(Me.Label_Cartridge)
        Me.Controls.Add(Me.TextBox_B)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox_A)
        Me.Controls.Add(Me.Label5)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Verify_Cartridges"
        Me.Text = "IDs and Volumes"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox_A As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox_B As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button_Accept As System.Windows.Forms.Button
    Friend WithEvents TextBox_Vol_A_Start As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Vol_B_Start As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Vol_B_End As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Vol_A_End As System.Windows.Forms.TextBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label_Diff_A As System.Windows.Forms.Label
    Friend WithEvents Label_Diff_B As System.Windows.Forms.Label
    Friend WithEvents Label_Msg As System.Windows.Forms.Label
    Friend WithEvents Label_Cartridge As System.Windows.Forms.Label
    Friend WithEvents Label_Enter_DGM_Reading As System.Windows.Forms.Label
    Friend WithEvents Label_Enter_DGM_Reading2 As System.Windows.Forms.Label
    Friend WithEvents Label_Enter_DGM_Reading4 As System.Windows.Forms.Label
    Friend WithEvents Label_Enter_DGM_Reading3 As System.Windows.Forms.Label
    Friend WithEvents Label_Enter_DGM_Reading5 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Profile_Name As System.Windows.Forms.TextBox
    Friend WithEvents Label_Cube As System.Windows.Forms.Label
    Friend WithEvents Button_Help_Me As System.Windows.Forms.Button
    Friend WithEvents Label_Enter_DGM_Reading6 As System.Windows.Forms.Label

End Class
