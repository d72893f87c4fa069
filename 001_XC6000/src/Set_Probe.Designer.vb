Partial Public Class Set_Probe
    Inherits System.Windows.Forms.Form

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_ByPass_Chiller As System.Windows.Forms.CheckBox
    Friend WithEvents Button_Accept As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label_Message As System.Windows.Forms.Label
    Friend WithEvents Label_Chiller_Status As System.Windows.Forms.Label
    Friend WithEvents Label_Chiller_Temp As System.Windows.Forms.Label
    Friend WithEvents Label_Chiller_Set As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label_Delta_P As System.Windows.Forms.Label
    Friend WithEvents Button_Cancel As System.Windows.Forms.Button
    Friend WithEvents Label_Msg2 As System.Windows.Forms.Label
    Friend WithEvents Label_Status As System.Windows.Forms.Label
    Friend WithEvents Button_Help_Me As System.Windows.Forms.Button
    Friend WithEvents Label_Scale As System.Windows.Forms.Label
    Friend WithEvents TrackBar_Del_P As System.Windows.Forms.TrackBar
    Friend WithEvents Label_DeltaP_10 As System.Windows.Forms.Label
    Friend WithEvents Panel_Pito As System.Windows.Forms.Panel
    Friend WithEvents Label_Trap_Temp As System.Windows.Forms.Label
    Friend WithEvents CheckBox_ByPass_Trap As System.Windows.Forms.CheckBox
    Friend WithEvents Label_Trap_Status As System.Windows.Forms.Label
    Friend WithEvents Label_Trap_Set As System.Windows.Forms.Label
    Friend WithEvents Label_Probe_Temp As System.Windows.Forms.Label
    Friend WithEvents Label_Probe_Set As System.Windows.Forms.Label
    Friend WithEvents Label_Probe_Status As System.Windows.Forms.Label
    Friend WithEvents CheckBox_ByPass_Probe As System.Windows.Forms.CheckBox
    Friend WithEvents Label_Probe As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Set_Probe))
        Me.Label_Delta_P = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.CheckBox_ByPass_Trap = New System.Windows.Forms.CheckBox
        Me.CheckBox_ByPass_Chiller = New System.Windows.Forms.CheckBox
        Me.Button_Accept = New System.Windows.Forms.Button
        Me.Button_Cancel = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label_Status = New System.Windows.Forms.Label
        Me.Label_Trap_Status = New System.Windows.Forms.Label
        Me.Label_Chiller_Status = New System.Windows.Forms.Label
        Me.Label_Message = New System.Windows.Forms.Label
        Me.Label_Trap_Temp = New System.Windows.Forms.Label
        Me.Label_Trap_Set = New System.Windows.Forms.Label
        Me.Label_Chiller_Temp = New System.Windows.Forms.Label
        Me.Label_Chiller_Set = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label_Msg2 = New System.Windows.Forms.Label
        Me.Button_Help_Me = New System.Windows.Forms.Button
        Me.Label_DeltaP_10 = New System.Windows.Forms.Label
        Me.Panel_Pito = New System.Windows.Forms.Panel
        Me.Label_Scale = New System.Windows.Forms.Label
        Me.TrackBar_Del_P = New System.Windows.Forms.TrackBar
        Me.Label_Probe_Set = New System.Windows.Forms.Label
        Me.Label_Probe_Temp = New System.Windows.Forms.Label
        Me.Label_Probe_Status = New System.Windows.Forms.Label
        Me.CheckBox_ByPass_Probe = New System.Windows.Forms.CheckBox
        Me.Label_Probe = New System.Windows.Forms.Label
        Me.Panel_Pito.SuspendLayout()
        CType(Me.TrackBar_Del_P, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label_Delta_P
        '
        Me.Label_Delta_P.BackColor = System.Drawing.Color.LightYellow
        Me.Label_Delta_P.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Delta_P.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_Delta_P.Location = New System.Drawing.Point(42, 250)
        Me.Label_Delta_P.Name = "Label_Delta_P"
        Me.Label_Delta_P.Size = New System.Drawing.Size(96, 40)
        Me.Label_Delta_P.TabIndex = 296
        Me.Label_Delta_P.Text = "Delta P (inH2O)"
        Me.Label_Delta_P.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_Delta_P.Visible = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Bisque
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label1.Location = New System.Drawing.Point(24, 119)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(372, 40)
        Me.Label1.TabIndex = 301
        Me.Label1.Text = "Trap"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Honeydew
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label2.Location = New System.Drawing.Point(24, 201)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(372, 40)
        Me.Label2.TabIndex = 302
        Me.Label2.Text = "Chiller"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.LightYellow
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(94, 81)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 42)
        Me.Label3.TabIndex = 303
        Me.Label3.Text = "Current Temp."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.LightYellow
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(170, 81)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 42)
        Me.Label4.TabIndex = 304
        Me.Label4.Text = "Set Temp."
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CheckBox_ByPass_Trap
        '
        Me.CheckBox_ByPass_Trap.BackColor = System.Drawing.Color.Bisque
        Me.CheckBox_ByPass_Trap.Location = New System.Drawing.Point(330, 127)
        Me.CheckBox_ByPass_Trap.Name = "CheckBox_ByPass_Trap"
        Me.CheckBox_ByPass_Trap.Size = New System.Drawing.Size(66, 28)
        Me.CheckBox_ByPass_Trap.TabIndex = 309
        Me.CheckBox_ByPass_Trap.Text = "Bypass"
        Me.CheckBox_ByPass_Trap.UseVisualStyleBackColor = False
        '
        'CheckBox_ByPass_Chiller
        '
        Me.CheckBox_ByPass_Chiller.BackColor = System.Drawing.Color.Honeydew
        Me.CheckBox_ByPass_Chiller.Location = New System.Drawing.Point(330, 207)
        Me.CheckBox_ByPass_Chiller.Name = "CheckBox_ByPass_Chiller"
        Me.CheckBox_ByPass_Chiller.Size = New System.Drawing.Size(66, 28)
        Me.CheckBox_ByPass_Chiller.TabIndex = 310
        Me.CheckBox_ByPass_Chiller.Text = "Bypass"
        Me.CheckBox_ByPass_Chiller.UseVisualStyleBackColor = False
        '
        'Button_Accept
        '
        Me.Button_Accept.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Accept.Enabled = False
        Me.Button_Accept.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Accept.Location = New System.Drawing.Point(320, 351)
        Me.Button_Accept.Name = "Button_Accept"
        Me.Button_Accept.Size = New System.Drawing.Size(78, 25)
        Me.Button_Accept.TabIndex = 311
        Me.Button_Accept.Text = "Accept"
        Me.Button_Accept.UseVisualStyleBackColor = False
        '
        'Button_Cancel
        '
        Me.Button_Cancel.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Cancel.Location = New System.Drawing.Point(225, 351)
        Me.Button_Cancel.Name = "Button_Cancel"
        Me.Button_Cancel.Size = New System.Drawing.Size(78, 25)
        Me.Button_Cancel.TabIndex = 312
        Me.Button_Cancel.Text = "Cancel"
        Me.Button_Cancel.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Blue
        Me.Label10.Location = New System.Drawing.Point(148, 6)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(121, 23)
        Me.Label10.TabIndex = 313
        Me.Label10.Text = "Set Probe"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Status
        '
        Me.Label_Status.BackColor = System.Drawing.Color.LightYellow
        Me.Label_Status.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Status.ForeColor = System.Drawing.Color.Brown
        Me.Label_Status.Location = New System.Drawing.Point(244, 94)
        Me.Label_Status.Name = "Label_Status"
        Me.Label_Status.Size = New System.Drawing.Size(56, 22)
        Me.Label_Status.TabIndex = 314
        Me.Label_Status.Text = "Status"
        Me.Label_Status.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label_Trap_Status
        '
        Me.Label_Trap_Status.BackColor = System.Drawing.Color.Bisque
        Me.Label_Trap_Status.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Trap_Status.ForeColor = System.Drawing.Color.Brown
        Me.Label_Trap_Status.Location = New System.Drawing.Point(234, 129)
        Me.Label_Trap_Status.Name = "Label_Trap_Status"
        Me.Label_Trap_Status.Size = New System.Drawing.Size(74, 22)
        Me.Label_Trap_Status.TabIndex = 320
        Me.Label_Trap_Status.Text = "Waiting"
        Me.Label_Trap_Status.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Chiller_Status
        '
        Me.Label_Chiller_Status.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Chiller_Status.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Chiller_Status.ForeColor = System.Drawing.Color.Brown
        Me.Label_Chiller_Status.Location = New System.Drawing.Point(234, 211)
        Me.Label_Chiller_Status.Name = "Label_Chiller_Status"
        Me.Label_Chiller_Status.Size = New System.Drawing.Size(74, 22)
        Me.Label_Chiller_Status.TabIndex = 321
        Me.Label_Chiller_Status.Text = "Waiting"
        Me.Label_Chiller_Status.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Message
        '
        Me.Label_Message.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label_Message.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Message.ForeColor = System.Drawing.Color.Black
        Me.Label_Message.Location = New System.Drawing.Point(20, 34)
        Me.Label_Message.Name = "Label_Message"
        Me.Label_Message.Size = New System.Drawing.Size(386, 34)
        Me.Label_Message.TabIndex = 327
        Me.Label_Message.Text = "Note: Do not insert Probe until Trap and Chiller temperatures are ready."
        Me.Label_Message.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label_Trap_Temp
        '
        Me.Label_Trap_Temp.BackColor = System.Drawing.Color.Bisque
        Me.Label_Trap_Temp.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Trap_Temp.ForeColor = System.Drawing.Color.Blue
        Me.Label_Trap_Temp.Location = New System.Drawing.Point(91, 125)
        Me.Label_Trap_Temp.Name = "Label_Trap_Temp"
        Me.Label_Trap_Temp.Size = New System.Drawing.Size(57, 28)
        Me.Label_Trap_Temp.TabIndex = 328
        Me.Label_Trap_Temp.Text = "123"
        Me.Label_Trap_Temp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Trap_Set
        '
        Me.Label_Trap_Set.BackColor = System.Drawing.Color.Bisque
        Me.Label_Trap_Set.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Trap_Set.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label_Trap_Set.Location = New System.Drawing.Point(162, 125)
        Me.Label_Trap_Set.Name = "Label_Trap_Set"
        Me.Label_Trap_Set.Size = New System.Drawing.Size(66, 28)
        Me.Label_Trap_Set.TabIndex = 329
        Me.Label_Trap_Set.Text = "135.5 F "
        Me.Label_Trap_Set.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Chiller_Temp
        '
        Me.Label_Chiller_Temp.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Chiller_Temp.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Chiller_Temp.ForeColor = System.Drawing.Color.Blue
        Me.Label_Chiller_Temp.Location = New System.Drawing.Point(91, 207)
        Me.Label_Chiller_Temp.Name = "Label_Chiller_Temp"
        Me.Label_Chiller_Temp.Size = New System.Drawing.Size(57, 28)
        Me.Label_Chiller_Temp.TabIndex = 330
        Me.Label_Chiller_Temp.Text = "123"
        Me.Label_Chiller_Temp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Chiller_Set
        '
        Me.Label_Chiller_Set.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Chiller_Set.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Chiller_Set.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label_Chiller_Set.Location = New System.Drawing.Point(162, 207)
        Me.Label_Chiller_Set.Name = "Label_Chiller_Set"
        Me.Label_Chiller_Set.Size = New System.Drawing.Size(66, 28)
        Me.Label_Chiller_Set.TabIndex = 331
        Me.Label_Chiller_Set.Text = "135.5 F "
        Me.Label_Chiller_Set.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 250
        '
        'Label_Msg2
        '
        Me.Label_Msg2.BackColor = System.Drawing.Color.LightYellow
        Me.Label_Msg2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Msg2.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_Msg2.Location = New System.Drawing.Point(166, 256)
        Me.Label_Msg2.Name = "Label_Msg2"
        Me.Label_Msg2.Size = New System.Drawing.Size(230, 46)
        Me.Label_Msg2.TabIndex = 333
        Me.Label_Msg2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Button_Help_Me
        '
        Me.Button_Help_Me.BackColor = System.Drawing.Color.Honeydew
        Me.Button_Help_Me.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Help_Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Help_Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_Help_Me.Location = New System.Drawing.Point(321, 316)
        Me.Button_Help_Me.Name = "Button_Help_Me"
        Me.Button_Help_Me.Size = New System.Drawing.Size(76, 22)
        Me.Button_Help_Me.TabIndex = 550
        Me.Button_Help_Me.Text = "Help"
        Me.Button_Help_Me.UseVisualStyleBackColor = False
        '
        'Label_DeltaP_10
        '
        Me.Label_DeltaP_10.BackColor = System.Drawing.Color.Honeydew
        Me.Label_DeltaP_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_DeltaP_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DeltaP_10.ForeColor = System.Drawing.Color.Blue
        Me.Label_DeltaP_10.Location = New System.Drawing.Point(62, 336)
        Me.Label_DeltaP_10.Name = "Label_DeltaP_10"
        Me.Label_DeltaP_10.Size = New System.Drawing.Size(61, 20)
        Me.Label_DeltaP_10.TabIndex = 578
        Me.Label_DeltaP_10.Text = "5.12"
        Me.Label_DeltaP_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_DeltaP_10.Visible = False
        '
        'Panel_Pito
        '
        Me.Panel_Pito.BackColor = System.Drawing.Color.Honeydew
        Me.Panel_Pito.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Pito.Controls.Add(Me.Label_Scale)
        Me.Panel_Pito.Controls.Add(Me.TrackBar_Del_P)
        Me.Panel_Pito.Location = New System.Drawing.Point(26, 288)
        Me.Panel_Pito.Name = "Panel_Pito"
        Me.Panel_Pito.Size = New System.Drawing.Size(128, 56)
        Me.Panel_Pito.TabIndex = 579
        Me.Panel_Pito.Visible = False
        '
        'Label_Scale
        '
        Me.Label_Scale.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Scale.ForeColor = System.Drawing.Color.Green
        Me.Label_Scale.Location = New System.Drawing.Point(8, 31)
        Me.Label_Scale.Name = "Label_Scale"
        Me.Label_Scale.Size = New System.Drawing.Size(115, 11)
        Me.Label_Scale.TabIndex = 1
        Me.Label_Scale.Text = "0   1   2   3   4   5"
        '
        'TrackBar_Del_P
        '
        Me.TrackBar_Del_P.BackColor = System.Drawing.Color.Honeydew
        Me.TrackBar_Del_P.Location = New System.Drawing.Point(1, 4)
        Me.TrackBar_Del_P.Maximum = 5
        Me.TrackBar_Del_P.Name = "TrackBar_Del_P"
        Me.TrackBar_Del_P.Size = New System.Drawing.Size(123, 45)
        Me.TrackBar_Del_P.TabIndex = 0
        '
        'Label_Probe_Set
        '
        Me.Label_Probe_Set.BackColor = System.Drawing.Color.Bisque
        Me.Label_Probe_Set.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Probe_Set.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label_Probe_Set.Location = New System.Drawing.Point(162, 166)
        Me.Label_Probe_Set.Name = "Label_Probe_Set"
        Me.Label_Probe_Set.Size = New System.Drawing.Size(66, 28)
        Me.Label_Probe_Set.TabIndex = 584
        Me.Label_Probe_Set.Text = "135.5 F "
        Me.Label_Probe_Set.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Probe_Temp
        '
        Me.Label_Probe_Temp.BackColor = System.Drawing.Color.Bisque
        Me.Label_Probe_Temp.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Probe_Temp.ForeColor = System.Drawing.Color.Blue
        Me.Label_Probe_Temp.Location = New System.Drawing.Point(91, 166)
        Me.Label_Probe_Temp.Name = "Label_Probe_Temp"
        Me.Label_Probe_Temp.Size = New System.Drawing.Size(57, 28)
        Me.Label_Probe_Temp.TabIndex = 583
        Me.Label_Probe_Temp.Text = "123"
        Me.Label_Probe_Temp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Probe_Status
        '
        Me.Label_Probe_Status.BackColor = System.Drawing.Color.Bisque
        Me.Label_Probe_Status.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Probe_Status.ForeColor = System.Drawing.Color.Brown
        Me.Label_Probe_Status.Location = New System.Drawing.Point(234, 170)
        Me.Label_Probe_Status.Name = "Label_Probe_Status"
        Me.Label_Probe_Status.Size = New System.Drawing.Size(74, 22)
        Me.Label_Probe_Status.TabIndex = 582
        Me.Label_Probe_Status.Text = "Waiting"
        Me.Label_Probe_Status.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBox_ByPass_Probe
        '
        Me.CheckBox_ByPass_Probe.BackColor = System.Drawing.Color.Bisque
        Me.CheckBox_ByPass_Probe.Location = New System.Drawing.Point(330, 168)
        Me.CheckBox_ByPass_Probe.Name = "CheckBox_ByPass_Probe"
        Me.CheckBox_ByPass_Probe.Size = New System.Drawing.Size(66, 28)
        Me.CheckBox_ByPass_Probe.TabIndex = 581
        Me.CheckBox_ByPass_Probe.Text = "Bypass"
        Me.CheckBox_ByPass_Probe.UseVisualStyleBackColor = False
        '
        'Label_Probe
        '
        Me.Label_Probe.BackColor = System.Drawing.Color.Bisque
        Me.Label_Probe.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Probe.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Probe.Location = New System.Drawing.Point(24, 160)
        Me.Label_Probe.Name = "Label_Probe"
        Me.Label_Probe.Size = New System.Drawing.Size(372, 40)
        Me.Label_Probe.TabIndex = 580
        Me.Label_Probe.Text = "Probe"
        Me.Label_Probe.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Set_Probe
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.LightYellow
        Me.ClientSize = New System.Drawing.Size(420, 388)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label_Probe_Set)
        Me.Controls.Add(Me.Label_Probe_Temp)
        Me.Controls.Add(Me.Label_Probe_Status)
        Me.Controls.Add(Me.CheckBox_ByPass_Probe)
        Me.Controls.Add(Me.Label_Probe)
        Me.Controls.Add(Me.Label_DeltaP_10)
        Me.Controls.Add(Me.Button_Help_Me)
        Me.Controls.Add(Me.Label_Msg2)
        Me.Controls.Add(Me.Label_Chiller_Set)
        Me.Controls.Add(Me.Label_Chiller_Temp)
        Me.Controls.Add(Me.Label_Trap_Set)
        Me.Controls.Add(Me.Label_Trap_Temp)
        Me.Controls.Add(Me.Label_Message)
        Me.Controls.Add(Me.Label_Chiller_Status)
        Me.Controls.Add(Me.Label_Trap_Status)
        Me.Controls.Add(Me.Label_Status)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Button_Cancel)
        Me.Controls.Add(Me.Button_Accept)
        Me.Controls.Add(Me.CheckBox_ByPass_Chiller)
        Me.Controls.Add(Me.CheckBox_ByPass_Trap)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Panel_Pito)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label_Delta_P)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(436, 426)
        Me.MinimumSize = New System.Drawing.Size(436, 426)
        Me.Name = "Set_Probe"
        Me.Text = "Set_Probe"
        Me.TopMost = True
        Me.Panel_Pito.ResumeLayout(False)
        Me.Panel_Pito.PerformLayout()
        CType(Me.TrackBar_Del_P, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
