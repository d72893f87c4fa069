<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DL
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DL))
        Me.Timer_100ms = New System.Windows.Forms.Timer(Me.components)
        Me.Label_Uploading_Firmware = New System.Windows.Forms.Label()
        Me.Button_Firmware_Upload = New System.Windows.Forms.Button()
        Me.TextBox_RX = New System.Windows.Forms.TextBox()
        Me.Button_End = New System.Windows.Forms.Button()
        Me.RadioButton_TCP_IP = New System.Windows.Forms.RadioButton()
        Me.RadioButton_USB = New System.Windows.Forms.RadioButton()
        Me.Panel_Defaults = New System.Windows.Forms.Panel()
        Me.Button_Set_460K = New System.Windows.Forms.Button()
        Me.TextBox_USB_Port = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox_TCP_Port = New System.Windows.Forms.TextBox()
        Me.TextBox_TCP_Address = New System.Windows.Forms.TextBox()
        Me.CheckBox_Override_Defaults = New System.Windows.Forms.CheckBox()
        Me.TextBox_File_Name = New System.Windows.Forms.TextBox()
        Me.Button_Select_File = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.dlgSaveFile = New System.Windows.Forms.SaveFileDialog()
        Me.dlgOpenFile = New System.Windows.Forms.OpenFileDialog()
        Me.Label_Progress_ = New System.Windows.Forms.Label()
        Me.Label_Progress = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel_Defaults.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer_100ms
        '
        Me.Timer_100ms.Enabled = True
        Me.Timer_100ms.Interval = 50
        '
        'Label_Uploading_Firmware
        '
        Me.Label_Uploading_Firmware.BackColor = System.Drawing.Color.Yellow
        Me.Label_Uploading_Firmware.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Uploading_Firmware.Location = New System.Drawing.Point(27, 2)
        Me.Label_Uploading_Firmware.Name = "Label_Uploading_Firmware"
        Me.Label_Uploading_Firmware.Size = New System.Drawing.Size(193, 70)
        Me.Label_Uploading_Firmware.TabIndex = 1199
        Me.Label_Uploading_Firmware.Text = "Please Wait...  Uploading Firmware"
        Me.Label_Uploading_Firmware.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_Uploading_Firmware.Visible = False
        '
        'Button_Firmware_Upload
        '
        Me.Button_Firmware_Upload.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Firmware_Upload.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Firmware_Upload.ForeColor = System.Drawing.Color.Green
        Me.Button_Firmware_Upload.Location = New System.Drawing.Point(338, 101)
        Me.Button_Firmware_Upload.Name = "Button_Firmware_Upload"
        Me.Button_Firmware_Upload.Size = New System.Drawing.Size(98, 28)
        Me.Button_Firmware_Upload.TabIndex = 1200
        Me.Button_Firmware_Upload.Text = "Upload"
        Me.Button_Firmware_Upload.UseVisualStyleBackColor = False
        '
        'TextBox_RX
        '
        Me.TextBox_RX.Location = New System.Drawing.Point(252, 248)
        Me.TextBox_RX.Multiline = True
        Me.TextBox_RX.Name = "TextBox_RX"
        Me.TextBox_RX.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox_RX.Size = New System.Drawing.Size(35, 10)
        Me.TextBox_RX.TabIndex = 1202
        Me.TextBox_RX.Visible = False
        '
        'Button_End
        '
        Me.Button_End.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_End.Location = New System.Drawing.Point(338, 242)
        Me.Button_End.Name = "Button_End"
        Me.Button_End.Size = New System.Drawing.Size(96, 28)
        Me.Button_End.TabIndex = 1210
        Me.Button_End.Text = "Exit"
        Me.Button_End.UseVisualStyleBackColor = True
        '
        'RadioButton_TCP_IP
        '
        Me.RadioButton_TCP_IP.Checked = True
        Me.RadioButton_TCP_IP.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_TCP_IP.ForeColor = System.Drawing.Color.Blue
        Me.RadioButton_TCP_IP.Location = New System.Drawing.Point(169, 7)
        Me.RadioButton_TCP_IP.Name = "RadioButton_TCP_IP"
        Me.RadioButton_TCP_IP.Size = New System.Drawing.Size(94, 24)
        Me.RadioButton_TCP_IP.TabIndex = 1216
        Me.RadioButton_TCP_IP.TabStop = True
        Me.RadioButton_TCP_IP.Text = "TCP/IP"
        '
        'RadioButton_USB
        '
        Me.RadioButton_USB.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_USB.ForeColor = System.Drawing.Color.Red
        Me.RadioButton_USB.Location = New System.Drawing.Point(13, 7)
        Me.RadioButton_USB.Name = "RadioButton_USB"
        Me.RadioButton_USB.Size = New System.Drawing.Size(154, 24)
        Me.RadioButton_USB.TabIndex = 1217
        Me.RadioButton_USB.Text = "USB / COM Port"
        '
        'Panel_Defaults
        '
        Me.Panel_Defaults.BackColor = System.Drawing.Color.Transparent
        Me.Panel_Defaults.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel_Defaults.Controls.Add(Me.TextBox_USB_Port)
        Me.Panel_Defaults.Controls.Add(Me.Label3)
        Me.Panel_Defaults.Controls.Add(Me.Label2)
        Me.Panel_Defaults.Controls.Add(Me.Label1)
        Me.Panel_Defaults.Controls.Add(Me.TextBox_TCP_Port)
        Me.Panel_Defaults.Controls.Add(Me.TextBox_TCP_Address)
        Me.Panel_Defaults.Controls.Add(Me.RadioButton_USB)
        Me.Panel_Defaults.Controls.Add(Me.RadioButton_TCP_IP)
        Me.Panel_Defaults.Location = New System.Drawing.Point(11, 138)
        Me.Panel_Defaults.Name = "Panel_Defaults"
        Me.Panel_Defaults.Size = New System.Drawing.Size(435, 95)
        Me.Panel_Defaults.TabIndex = 1218
        '
        'Button_Set_460K
        '
        Me.Button_Set_460K.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Set_460K.ForeColor = System.Drawing.Color.Blue
        Me.Button_Set_460K.Location = New System.Drawing.Point(313, 196)
        Me.Button_Set_460K.Name = "Button_Set_460K"
        Me.Button_Set_460K.Size = New System.Drawing.Size(121, 28)
        Me.Button_Set_460K.TabIndex = 1231
        Me.Button_Set_460K.Text = "Set XPort_460Kb"
        Me.Button_Set_460K.UseVisualStyleBackColor = True
        '
        'TextBox_USB_Port
        '
        Me.TextBox_USB_Port.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_USB_Port.Location = New System.Drawing.Point(74, 29)
        Me.TextBox_USB_Port.Name = "TextBox_USB_Port"
        Me.TextBox_USB_Port.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox_USB_Port.Size = New System.Drawing.Size(35, 23)
        Me.TextBox_USB_Port.TabIndex = 1226
        Me.TextBox_USB_Port.Text = "4"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(35, 33)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 16)
        Me.Label3.TabIndex = 1225
        Me.Label3.Text = "Port"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(211, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 16)
        Me.Label2.TabIndex = 1224
        Me.Label2.Text = "Port"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(188, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 16)
        Me.Label1.TabIndex = 1223
        Me.Label1.Text = "Address"
        '
        'TextBox_TCP_Port
        '
        Me.TextBox_TCP_Port.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TCP_Port.Location = New System.Drawing.Point(248, 58)
        Me.TextBox_TCP_Port.Name = "TextBox_TCP_Port"
        Me.TextBox_TCP_Port.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox_TCP_Port.Size = New System.Drawing.Size(35, 23)
        Me.TextBox_TCP_Port.TabIndex = 1222
        Me.TextBox_TCP_Port.Text = "81"
        '
        'TextBox_TCP_Address
        '
        Me.TextBox_TCP_Address.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TCP_Address.Location = New System.Drawing.Point(248, 29)
        Me.TextBox_TCP_Address.Name = "TextBox_TCP_Address"
        Me.TextBox_TCP_Address.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox_TCP_Address.Size = New System.Drawing.Size(125, 23)
        Me.TextBox_TCP_Address.TabIndex = 1219
        Me.TextBox_TCP_Address.Text = "192.168.100.2"
        '
        'CheckBox_Override_Defaults
        '
        Me.CheckBox_Override_Defaults.AutoSize = True
        Me.CheckBox_Override_Defaults.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_Override_Defaults.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_Override_Defaults.Location = New System.Drawing.Point(25, 115)
        Me.CheckBox_Override_Defaults.Name = "CheckBox_Override_Defaults"
        Me.CheckBox_Override_Defaults.Size = New System.Drawing.Size(148, 20)
        Me.CheckBox_Override_Defaults.TabIndex = 1219
        Me.CheckBox_Override_Defaults.Text = "Override Defaults"
        Me.CheckBox_Override_Defaults.UseVisualStyleBackColor = False
        '
        'TextBox_File_Name
        '
        Me.TextBox_File_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_File_Name.ForeColor = System.Drawing.Color.Green
        Me.TextBox_File_Name.Location = New System.Drawing.Point(27, 72)
        Me.TextBox_File_Name.Name = "TextBox_File_Name"
        Me.TextBox_File_Name.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox_File_Name.Size = New System.Drawing.Size(408, 22)
        Me.TextBox_File_Name.TabIndex = 1227
        Me.TextBox_File_Name.Text = "c:\Apex\ApexMAIN\ApexMAIN.hex"
        Me.TextBox_File_Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button_Select_File
        '
        Me.Button_Select_File.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Select_File.ForeColor = System.Drawing.Color.Green
        Me.Button_Select_File.Location = New System.Drawing.Point(337, 39)
        Me.Button_Select_File.Name = "Button_Select_File"
        Me.Button_Select_File.Size = New System.Drawing.Size(98, 28)
        Me.Button_Select_File.TabIndex = 1228
        Me.Button_Select_File.Text = "Select File"
        Me.Button_Select_File.UseVisualStyleBackColor = True
        '
        'dlgOpenFile
        '
        Me.dlgOpenFile.Filter = "Text Files|*.txt|All Files|*.*"
        Me.dlgOpenFile.FilterIndex = 2
        '
        'Label_Progress_
        '
        Me.Label_Progress_.AutoSize = True
        Me.Label_Progress_.BackColor = System.Drawing.Color.Transparent
        Me.Label_Progress_.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Progress_.ForeColor = System.Drawing.Color.Lime
        Me.Label_Progress_.Location = New System.Drawing.Point(23, 238)
        Me.Label_Progress_.Name = "Label_Progress_"
        Me.Label_Progress_.Size = New System.Drawing.Size(66, 16)
        Me.Label_Progress_.TabIndex = 1229
        Me.Label_Progress_.Text = "Progress:"
        Me.Label_Progress_.Visible = False
        '
        'Label_Progress
        '
        Me.Label_Progress.AutoSize = True
        Me.Label_Progress.BackColor = System.Drawing.Color.Transparent
        Me.Label_Progress.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Progress.ForeColor = System.Drawing.Color.Lime
        Me.Label_Progress.Location = New System.Drawing.Point(89, 239)
        Me.Label_Progress.Name = "Label_Progress"
        Me.Label_Progress.Size = New System.Drawing.Size(63, 16)
        Me.Label_Progress.TabIndex = 1230
        Me.Label_Progress.Text = "Progress"
        Me.Label_Progress.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(20, 261)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(71, 13)
        Me.Label4.TabIndex = 1232
        Me.Label4.Text = "V 2.1 - 50506"
        '
        'DL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(461, 279)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button_Set_460K)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label_Uploading_Firmware)
        Me.Controls.Add(Me.Label_Progress)
        Me.Controls.Add(Me.Label_Progress_)
        Me.Controls.Add(Me.Button_Select_File)
        Me.Controls.Add(Me.CheckBox_Override_Defaults)
        Me.Controls.Add(Me.Panel_Defaults)
        Me.Controls.Add(Me.Button_End)
        Me.Controls.Add(Me.TextBox_RX)
        Me.Controls.Add(Me.TextBox_File_Name)
        Me.Controls.Add(Me.Button_Firmware_Upload)
        Me.MinimizeBox = False
        Me.Name = "DL"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "XC6000 Firmware Upload"
        Me.Panel_Defaults.ResumeLayout(False)
        Me.Panel_Defaults.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Timer_100ms As System.Windows.Forms.Timer
    Friend WithEvents Label_Uploading_Firmware As System.Windows.Forms.Label
    Friend WithEvents Button_Firmware_Upload As System.Windows.Forms.Button
    Friend WithEvents TextBox_RX As System.Windows.Forms.TextBox
    Friend WithEvents Button_End As System.Windows.Forms.Button
    Friend WithEvents RadioButton_TCP_IP As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_USB As System.Windows.Forms.RadioButton
    Friend WithEvents Panel_Defaults As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox_TCP_Port As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TCP_Address As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_Override_Defaults As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox_USB_Port As System.Windows.Forms.TextBox
    Friend WithEvents Button_Select_File As System.Windows.Forms.Button
    Friend WithEvents TextBox_File_Name As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents dlgSaveFile As System.Windows.Forms.SaveFileDialog
    Friend WithEvents dlgOpenFile As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label_Progress_ As System.Windows.Forms.Label
    Friend WithEvents Label_Progress As System.Windows.Forms.Label
    Friend WithEvents Button_Set_460K As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
