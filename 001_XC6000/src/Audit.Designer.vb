<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Audit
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
        Me.components = New System.ComponentModel.Container
        Me.Panel_Baro = New System.Windows.Forms.Panel
        Me.Label_Baro_Notes = New System.Windows.Forms.Label
        Me.TextBox_Baro_TC_Comment = New System.Windows.Forms.TextBox
        Me.Button_Baro = New System.Windows.Forms.Button
        Me.Label_Baro_Pass = New System.Windows.Forms.Label
        Me.Label_Baro_Text2 = New System.Windows.Forms.Label
        Me.Label_Baro = New System.Windows.Forms.Label
        Me.Panel_Vac = New System.Windows.Forms.Panel
        Me.Label_Vac_Text2 = New System.Windows.Forms.Label
        Me.Label_Vac_Text = New System.Windows.Forms.Label
        Me.Label_Vac_Min = New System.Windows.Forms.Label
        Me.Label_Vac_Ref = New System.Windows.Forms.Label
        Me.Label_Vac_Console = New System.Windows.Forms.Label
        Me.Button_Vac_B = New System.Windows.Forms.Button
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label_Vac_PassFail_B = New System.Windows.Forms.Label
        Me.Label_Vac_B = New System.Windows.Forms.Label
        Me.TextBox_Vac_Ref_B = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.Button_Vac_A = New System.Windows.Forms.Button
        Me.Label_Vac_PassFail_A = New System.Windows.Forms.Label
        Me.Label_Vac_A = New System.Windows.Forms.Label
        Me.TextBox_Vac_Ref_A = New System.Windows.Forms.TextBox
        Me.TextBox_Baro = New System.Windows.Forms.TextBox
        Me.Label_Baro_Text = New System.Windows.Forms.Label
        Me.TextBox_Ice_A = New System.Windows.Forms.TextBox
        Me.Button_TC_Ice = New System.Windows.Forms.Button
        Me.Label_TC_Pass_Ice_B = New System.Windows.Forms.Label
        Me.Label_TC_Pass_Ice_A = New System.Windows.Forms.Label
        Me.Label_Shaved = New System.Windows.Forms.Label
        Me.Label_Ice_B = New System.Windows.Forms.Label
        Me.Label_Thermo_ = New System.Windows.Forms.Label
        Me.Label_Ice_A = New System.Windows.Forms.Label
        Me.Label_DGM_B = New System.Windows.Forms.Label
        Me.Label_DGM_A = New System.Windows.Forms.Label
        Me.Label_Thermo = New System.Windows.Forms.Label
        Me.Panel_DGM_A = New System.Windows.Forms.Panel
        Me.Button_Redo_DGM_A = New System.Windows.Forms.Button
        Me.Label_Note_DGM_A = New System.Windows.Forms.Label
        Me.TextBox_DGM_Msg_A = New System.Windows.Forms.TextBox
        Me.TextBox_WTM_Gamma_A = New System.Windows.Forms.TextBox
        Me.TextBox_Target_Fl_A = New System.Windows.Forms.TextBox
        Me.TextBox_Vol2Test_A = New System.Windows.Forms.TextBox
        Me.Label_DGM_Result_A = New System.Windows.Forms.Label
        Me.Label_Diff_A = New System.Windows.Forms.Label
        Me.Label_Gammar_Dif1_A = New System.Windows.Forms.Label
        Me.Label_DGM_Temp_A = New System.Windows.Forms.Label
        Me.Label_Encoder_A = New System.Windows.Forms.Label
        Me.Label_DGM_Temp2_A = New System.Windows.Forms.Label
        Me.TextBox_Est_A = New System.Windows.Forms.TextBox
        Me.Label_Est_2_A = New System.Windows.Forms.Label
        Me.Label_Est_1_A = New System.Windows.Forms.Label
        Me.Label_Complete_A = New System.Windows.Forms.Label
        Me.Label_CF_2_A = New System.Windows.Forms.Label
        Me.Label_CF_1_A = New System.Windows.Forms.Label
        Me.Label_Per_A = New System.Windows.Forms.Label
        Me.Label_Current_FL_A = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label_Audit_Gamma_A = New System.Windows.Forms.Label
        Me.Label_1_A = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label_Audit1_Gamma_A = New System.Windows.Forms.Label
        Me.Label_Gamma_A = New System.Windows.Forms.Label
        Me.Label_2_A = New System.Windows.Forms.Label
        Me.Label_WTM_Total_A = New System.Windows.Forms.Label
        Me.Label_WTM_TC_Avg_A = New System.Windows.Forms.Label
        Me.Label_Compute_A = New System.Windows.Forms.Label
        Me.Label_DGM_End_A = New System.Windows.Forms.Label
        Me.TextBox_TC_End_A = New System.Windows.Forms.TextBox
        Me.TextBox_WTM_End_A = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label_Encoder_A_ = New System.Windows.Forms.Label
        Me.TextBox_TC_Start_A = New System.Windows.Forms.TextBox
        Me.Label_5_A = New System.Windows.Forms.Label
        Me.TextBox_WTM_Start_A = New System.Windows.Forms.TextBox
        Me.Label_4_A = New System.Windows.Forms.Label
        Me.Button_DGM_Next_A = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label_Calib_Gamma_A = New System.Windows.Forms.Label
        Me.Label_3_A = New System.Windows.Forms.Label
        Me.Label_SR_A = New System.Windows.Forms.Label
        Me.Label_DGM_A_ = New System.Windows.Forms.Label
        Me.TextBox_TC = New System.Windows.Forms.TextBox
        Me.Button_Cancel = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label_Title = New System.Windows.Forms.Label
        Me.Label_By = New System.Windows.Forms.Label
        Me.TextBox_Name = New System.Windows.Forms.TextBox
        Me.Label_Date = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Button_Print = New System.Windows.Forms.Button
        Me.Panel_DGM_B = New System.Windows.Forms.Panel
        Me.Button_Redo_DGM_B = New System.Windows.Forms.Button
        Me.Label_Note_DGM_B = New System.Windows.Forms.Label
        Me.TextBox_DGM_Msg_B = New System.Windows.Forms.TextBox
        Me.TextBox_WTM_Gamma_B = New System.Windows.Forms.TextBox
        Me.TextBox_Target_Fl_B = New System.Windows.Forms.TextBox
        Me.TextBox_Vol2Test_B = New System.Windows.Forms.TextBox
        Me.Label_DGM_Result_B = New System.Windows.Forms.Label
        Me.Label_Diff_B = New System.Windows.Forms.Label
        Me.Label_Gammar_Dif1_B = New System.Windows.Forms.Label
        Me.Label_DGM_Temp_B = New System.Windows.Forms.Label
        Me.Label_Encoder_B = New System.Windows.Forms.Label
        Me.Label_DGM_Temp2_B = New System.Windows.Forms.Label
        Me.TextBox_Est_B = New System.Windows.Forms.TextBox
        Me.Label_Est_2_B = New System.Windows.Forms.Label
        Me.Label_Est_1_B = New System.Windows.Forms.Label
        Me.Label_Complete_B = New System.Windows.Forms.Label
        Me.Label_CF_2_B = New System.Windows.Forms.Label
        Me.Label_CF_1_B = New System.Windows.Forms.Label
        Me.Label_Per_B = New System.Windows.Forms.Label
        Me.Label_Current_FL_B = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label_Audit_Gamma_B = New System.Windows.Forms.Label
        Me.Label_1_B = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label_Audit1_Gamma_B = New System.Windows.Forms.Label
        Me.Label_Gamma_B = New System.Windows.Forms.Label
        Me.Label_2_B = New System.Windows.Forms.Label
        Me.Label_WTM_Total_B = New System.Windows.Forms.Label
        Me.Label_WTM_TC_Avg_B = New System.Windows.Forms.Label
        Me.Label_Compute_B = New System.Windows.Forms.Label
        Me.Label_DGM_End_B = New System.Windows.Forms.Label
        Me.TextBox_TC_End_B = New System.Windows.Forms.TextBox
        Me.TextBox_WTM_End_B = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label_Encoder_B_ = New System.Windows.Forms.Label
        Me.TextBox_TC_Start_B = New System.Windows.Forms.TextBox
        Me.Label_5_B = New System.Windows.Forms.Label
        Me.TextBox_WTM_Start_B = New System.Windows.Forms.TextBox
        Me.Label_4_B = New System.Windows.Forms.Label
        Me.Button_DGM_Next_B = New System.Windows.Forms.Button
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label_Calib_Gamma_B = New System.Windows.Forms.Label
        Me.Label_3_B = New System.Windows.Forms.Label
        Me.Label_SR_B = New System.Windows.Forms.Label
        Me.Label_DGM_B_ = New System.Windows.Forms.Label
        Me.TextBox_DGM_B = New System.Windows.Forms.TextBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Button_Help_Me = New System.Windows.Forms.Button
        Me.TextBox_Final2 = New System.Windows.Forms.TextBox
        Me.TextBox_Final = New System.Windows.Forms.TextBox
        Me.TextBox_Version = New System.Windows.Forms.TextBox
        Me.Panel_TC = New System.Windows.Forms.Panel
        Me.Label_CheckBox_Use_TC = New System.Windows.Forms.Label
        Me.CheckBox_Use_Chiller = New System.Windows.Forms.CheckBox
        Me.Label_TC_Pass_Chiller = New System.Windows.Forms.Label
        Me.Label_TC_Pass_Stack = New System.Windows.Forms.Label
        Me.Label_TC_Text = New System.Windows.Forms.Label
        Me.TextBox_TC_Comment = New System.Windows.Forms.TextBox
        Me.Button_Stack = New System.Windows.Forms.Button
        Me.Label_Stack = New System.Windows.Forms.Label
        Me.Button_Chiller = New System.Windows.Forms.Button
        Me.Label_Chiller = New System.Windows.Forms.Label
        Me.Label_Stack_ = New System.Windows.Forms.Label
        Me.Label_Chiller_ = New System.Windows.Forms.Label
        Me.TextBox_RFD_Sr_no = New System.Windows.Forms.TextBox
        Me.Label_RFD_Model_Sr = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBox_Vac = New System.Windows.Forms.TextBox
        Me.Button_Save_Audit = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.TextBox_DGM_A = New System.Windows.Forms.TextBox
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel_Baro.SuspendLayout()
        Me.Panel_Vac.SuspendLayout()
        Me.Panel_DGM_A.SuspendLayout()
        Me.Panel_DGM_B.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel_TC.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_Baro
        '
        Me.Panel_Baro.BackColor = System.Drawing.Color.LightCyan
        Me.Panel_Baro.Controls.Add(Me.Label_Baro_Notes)
        Me.Panel_Baro.Controls.Add(Me.TextBox_Baro_TC_Comment)
        Me.Panel_Baro.Controls.Add(Me.Button_Baro)
        Me.Panel_Baro.Controls.Add(Me.Label_Baro_Pass)
        Me.Panel_Baro.Controls.Add(Me.Label_Baro_Text2)
        Me.Panel_Baro.Controls.Add(Me.Label_Baro)
        Me.Panel_Baro.Controls.Add(Me.Panel_Vac)
        Me.Panel_Baro.Controls.Add(Me.TextBox_Baro)
        Me.Panel_Baro.Controls.Add(Me.Label_Baro_Text)
        Me.Panel_Baro.Location = New System.Drawing.Point(5, 54)
        Me.Panel_Baro.Name = "Panel_Baro"
        Me.Panel_Baro.Size = New System.Drawing.Size(712, 116)
        Me.Panel_Baro.TabIndex = 2
        '
        'Label_Baro_Notes
        '
        Me.Label_Baro_Notes.AutoSize = True
        Me.Label_Baro_Notes.BackColor = System.Drawing.Color.Transparent
        Me.Label_Baro_Notes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Baro_Notes.ForeColor = System.Drawing.Color.Black
        Me.Label_Baro_Notes.Location = New System.Drawing.Point(9, 38)
        Me.Label_Baro_Notes.Name = "Label_Baro_Notes"
        Me.Label_Baro_Notes.Size = New System.Drawing.Size(297, 13)
        Me.Label_Baro_Notes.TabIndex = 138
        Me.Label_Baro_Notes.Text = "Notes on Barometric Ref. and Vacuum Gauge Model/Serial #"
        '
        'TextBox_Baro_TC_Comment
        '
        Me.TextBox_Baro_TC_Comment.Location = New System.Drawing.Point(7, 52)
        Me.TextBox_Baro_TC_Comment.Multiline = True
        Me.TextBox_Baro_TC_Comment.Name = "TextBox_Baro_TC_Comment"
        Me.TextBox_Baro_TC_Comment.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox_Baro_TC_Comment.Size = New System.Drawing.Size(405, 57)
        Me.TextBox_Baro_TC_Comment.TabIndex = 137
        '
        'Button_Baro
        '
        Me.Button_Baro.Enabled = False
        Me.Button_Baro.Location = New System.Drawing.Point(208, 8)
        Me.Button_Baro.Name = "Button_Baro"
        Me.Button_Baro.Size = New System.Drawing.Size(45, 23)
        Me.Button_Baro.TabIndex = 3
        Me.Button_Baro.Text = "Next"
        Me.Button_Baro.UseVisualStyleBackColor = True
        '
        'Label_Baro_Pass
        '
        Me.Label_Baro_Pass.AutoSize = True
        Me.Label_Baro_Pass.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Baro_Pass.ForeColor = System.Drawing.Color.Green
        Me.Label_Baro_Pass.Location = New System.Drawing.Point(238, 13)
        Me.Label_Baro_Pass.Name = "Label_Baro_Pass"
        Me.Label_Baro_Pass.Size = New System.Drawing.Size(56, 13)
        Me.Label_Baro_Pass.TabIndex = 21
        Me.Label_Baro_Pass.Text = "PASSED"
        Me.Label_Baro_Pass.Visible = False
        '
        'Label_Baro_Text2
        '
        Me.Label_Baro_Text2.AutoSize = True
        Me.Label_Baro_Text2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Baro_Text2.ForeColor = System.Drawing.Color.Teal
        Me.Label_Baro_Text2.Location = New System.Drawing.Point(84, 9)
        Me.Label_Baro_Text2.Name = "Label_Baro_Text2"
        Me.Label_Baro_Text2.Size = New System.Drawing.Size(47, 17)
        Me.Label_Baro_Text2.TabIndex = 18
        Me.Label_Baro_Text2.Text = "(inHg)"
        '
        'Label_Baro
        '
        Me.Label_Baro.AutoSize = True
        Me.Label_Baro.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Baro.ForeColor = System.Drawing.Color.Black
        Me.Label_Baro.Location = New System.Drawing.Point(194, 10)
        Me.Label_Baro.Name = "Label_Baro"
        Me.Label_Baro.Size = New System.Drawing.Size(44, 17)
        Me.Label_Baro.TabIndex = 12
        Me.Label_Baro.Text = "29.92"
        Me.Label_Baro.Visible = False
        '
        'Panel_Vac
        '
        Me.Panel_Vac.BackColor = System.Drawing.Color.LightCyan
        Me.Panel_Vac.Controls.Add(Me.Label_Vac_Text2)
        Me.Panel_Vac.Controls.Add(Me.Label_Vac_Text)
        Me.Panel_Vac.Controls.Add(Me.Label_Vac_Min)
        Me.Panel_Vac.Controls.Add(Me.Label_Vac_Ref)
        Me.Panel_Vac.Controls.Add(Me.Label_Vac_Console)
        Me.Panel_Vac.Controls.Add(Me.Button_Vac_B)
        Me.Panel_Vac.Controls.Add(Me.Label24)
        Me.Panel_Vac.Controls.Add(Me.Label_Vac_PassFail_B)
        Me.Panel_Vac.Controls.Add(Me.Label_Vac_B)
        Me.Panel_Vac.Controls.Add(Me.TextBox_Vac_Ref_B)
        Me.Panel_Vac.Controls.Add(Me.Label23)
        Me.Panel_Vac.Controls.Add(Me.Button_Vac_A)
        Me.Panel_Vac.Controls.Add(Me.Label_Vac_PassFail_A)
        Me.Panel_Vac.Controls.Add(Me.Label_Vac_A)
        Me.Panel_Vac.Controls.Add(Me.TextBox_Vac_Ref_A)
        Me.Panel_Vac.Location = New System.Drawing.Point(320, 3)
        Me.Panel_Vac.Name = "Panel_Vac"
        Me.Panel_Vac.Size = New System.Drawing.Size(384, 94)
        Me.Panel_Vac.TabIndex = 136
        Me.Panel_Vac.Visible = False
        '
        'Label_Vac_Text2
        '
        Me.Label_Vac_Text2.AutoSize = True
        Me.Label_Vac_Text2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vac_Text2.ForeColor = System.Drawing.Color.Teal
        Me.Label_Vac_Text2.Location = New System.Drawing.Point(103, 8)
        Me.Label_Vac_Text2.Name = "Label_Vac_Text2"
        Me.Label_Vac_Text2.Size = New System.Drawing.Size(47, 17)
        Me.Label_Vac_Text2.TabIndex = 18
        Me.Label_Vac_Text2.Text = "(inHg)"
        '
        'Label_Vac_Text
        '
        Me.Label_Vac_Text.AutoSize = True
        Me.Label_Vac_Text.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vac_Text.ForeColor = System.Drawing.Color.Teal
        Me.Label_Vac_Text.Location = New System.Drawing.Point(40, 8)
        Me.Label_Vac_Text.Name = "Label_Vac_Text"
        Me.Label_Vac_Text.Size = New System.Drawing.Size(65, 17)
        Me.Label_Vac_Text.TabIndex = 1
        Me.Label_Vac_Text.Text = "Vacuum"
        '
        'Label_Vac_Min
        '
        Me.Label_Vac_Min.AutoSize = True
        Me.Label_Vac_Min.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vac_Min.ForeColor = System.Drawing.Color.Teal
        Me.Label_Vac_Min.Location = New System.Drawing.Point(14, 24)
        Me.Label_Vac_Min.Name = "Label_Vac_Min"
        Me.Label_Vac_Min.Size = New System.Drawing.Size(135, 17)
        Me.Label_Vac_Min.TabIndex = 31
        Me.Label_Vac_Min.Text = "Minimum 40.6 cmHg"
        Me.Label_Vac_Min.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Vac_Ref
        '
        Me.Label_Vac_Ref.AutoSize = True
        Me.Label_Vac_Ref.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vac_Ref.ForeColor = System.Drawing.Color.Black
        Me.Label_Vac_Ref.Location = New System.Drawing.Point(181, 7)
        Me.Label_Vac_Ref.Name = "Label_Vac_Ref"
        Me.Label_Vac_Ref.Size = New System.Drawing.Size(74, 17)
        Me.Label_Vac_Ref.TabIndex = 30
        Me.Label_Vac_Ref.Text = "Reference"
        Me.Label_Vac_Ref.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Vac_Console
        '
        Me.Label_Vac_Console.AutoSize = True
        Me.Label_Vac_Console.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vac_Console.ForeColor = System.Drawing.Color.Black
        Me.Label_Vac_Console.Location = New System.Drawing.Point(256, 7)
        Me.Label_Vac_Console.Name = "Label_Vac_Console"
        Me.Label_Vac_Console.Size = New System.Drawing.Size(59, 17)
        Me.Label_Vac_Console.TabIndex = 29
        Me.Label_Vac_Console.Text = "Console"
        Me.Label_Vac_Console.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_Vac_Console.Visible = False
        '
        'Button_Vac_B
        '
        Me.Button_Vac_B.Location = New System.Drawing.Point(308, 49)
        Me.Button_Vac_B.Name = "Button_Vac_B"
        Me.Button_Vac_B.Size = New System.Drawing.Size(75, 23)
        Me.Button_Vac_B.TabIndex = 8
        Me.Button_Vac_B.Text = "Start Pump"
        Me.Button_Vac_B.UseVisualStyleBackColor = True
        Me.Button_Vac_B.Visible = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label24.Location = New System.Drawing.Point(149, 53)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(54, 16)
        Me.Label24.TabIndex = 27
        Me.Label24.Text = "Side B"
        '
        'Label_Vac_PassFail_B
        '
        Me.Label_Vac_PassFail_B.AutoSize = True
        Me.Label_Vac_PassFail_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vac_PassFail_B.ForeColor = System.Drawing.Color.Green
        Me.Label_Vac_PassFail_B.Location = New System.Drawing.Point(305, 55)
        Me.Label_Vac_PassFail_B.Name = "Label_Vac_PassFail_B"
        Me.Label_Vac_PassFail_B.Size = New System.Drawing.Size(56, 13)
        Me.Label_Vac_PassFail_B.TabIndex = 26
        Me.Label_Vac_PassFail_B.Text = "PASSED"
        Me.Label_Vac_PassFail_B.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Vac_PassFail_B.Visible = False
        '
        'Label_Vac_B
        '
        Me.Label_Vac_B.AutoSize = True
        Me.Label_Vac_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vac_B.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Vac_B.Location = New System.Drawing.Point(264, 52)
        Me.Label_Vac_B.Name = "Label_Vac_B"
        Me.Label_Vac_B.Size = New System.Drawing.Size(44, 17)
        Me.Label_Vac_B.TabIndex = 25
        Me.Label_Vac_B.Text = "29.92"
        Me.Label_Vac_B.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_Vac_B.Visible = False
        '
        'TextBox_Vac_Ref_B
        '
        Me.TextBox_Vac_Ref_B.BackColor = System.Drawing.Color.White
        Me.TextBox_Vac_Ref_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Vac_Ref_B.ForeColor = System.Drawing.Color.RoyalBlue
        Me.TextBox_Vac_Ref_B.Location = New System.Drawing.Point(207, 50)
        Me.TextBox_Vac_Ref_B.Name = "TextBox_Vac_Ref_B"
        Me.TextBox_Vac_Ref_B.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_Vac_Ref_B.TabIndex = 7
        Me.TextBox_Vac_Ref_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_Vac_Ref_B.Visible = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Purple
        Me.Label23.Location = New System.Drawing.Point(149, 28)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(54, 16)
        Me.Label23.TabIndex = 23
        Me.Label23.Text = "Side A"
        '
        'Button_Vac_A
        '
        Me.Button_Vac_A.Location = New System.Drawing.Point(308, 24)
        Me.Button_Vac_A.Name = "Button_Vac_A"
        Me.Button_Vac_A.Size = New System.Drawing.Size(75, 23)
        Me.Button_Vac_A.TabIndex = 6
        Me.Button_Vac_A.Text = "Start Pump"
        Me.Button_Vac_A.UseVisualStyleBackColor = True
        '
        'Label_Vac_PassFail_A
        '
        Me.Label_Vac_PassFail_A.AutoSize = True
        Me.Label_Vac_PassFail_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vac_PassFail_A.ForeColor = System.Drawing.Color.Green
        Me.Label_Vac_PassFail_A.Location = New System.Drawing.Point(305, 30)
        Me.Label_Vac_PassFail_A.Name = "Label_Vac_PassFail_A"
        Me.Label_Vac_PassFail_A.Size = New System.Drawing.Size(56, 13)
        Me.Label_Vac_PassFail_A.TabIndex = 21
        Me.Label_Vac_PassFail_A.Text = "PASSED"
        Me.Label_Vac_PassFail_A.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Vac_PassFail_A.Visible = False
        '
        'Label_Vac_A
        '
        Me.Label_Vac_A.AutoSize = True
        Me.Label_Vac_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vac_A.ForeColor = System.Drawing.Color.Purple
        Me.Label_Vac_A.Location = New System.Drawing.Point(264, 27)
        Me.Label_Vac_A.Name = "Label_Vac_A"
        Me.Label_Vac_A.Size = New System.Drawing.Size(44, 17)
        Me.Label_Vac_A.TabIndex = 12
        Me.Label_Vac_A.Text = "29.92"
        Me.Label_Vac_A.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_Vac_A.Visible = False
        '
        'TextBox_Vac_Ref_A
        '
        Me.TextBox_Vac_Ref_A.BackColor = System.Drawing.Color.White
        Me.TextBox_Vac_Ref_A.Enabled = False
        Me.TextBox_Vac_Ref_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Vac_Ref_A.ForeColor = System.Drawing.Color.Purple
        Me.TextBox_Vac_Ref_A.Location = New System.Drawing.Point(207, 25)
        Me.TextBox_Vac_Ref_A.Name = "TextBox_Vac_Ref_A"
        Me.TextBox_Vac_Ref_A.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_Vac_Ref_A.TabIndex = 5
        Me.TextBox_Vac_Ref_A.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Baro
        '
        Me.TextBox_Baro.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_Baro.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Baro.Location = New System.Drawing.Point(144, 8)
        Me.TextBox_Baro.Name = "TextBox_Baro"
        Me.TextBox_Baro.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_Baro.TabIndex = 2
        Me.TextBox_Baro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Baro_Text
        '
        Me.Label_Baro_Text.AutoSize = True
        Me.Label_Baro_Text.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Baro_Text.ForeColor = System.Drawing.Color.Teal
        Me.Label_Baro_Text.Location = New System.Drawing.Point(4, 9)
        Me.Label_Baro_Text.Name = "Label_Baro_Text"
        Me.Label_Baro_Text.Size = New System.Drawing.Size(83, 17)
        Me.Label_Baro_Text.TabIndex = 1
        Me.Label_Baro_Text.Text = "Barometer"
        '
        'TextBox_Ice_A
        '
        Me.TextBox_Ice_A.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_Ice_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Ice_A.ForeColor = System.Drawing.Color.Purple
        Me.TextBox_Ice_A.Location = New System.Drawing.Point(365, 4)
        Me.TextBox_Ice_A.Name = "TextBox_Ice_A"
        Me.TextBox_Ice_A.Size = New System.Drawing.Size(38, 23)
        Me.TextBox_Ice_A.TabIndex = 10
        '
        'Button_TC_Ice
        '
        Me.Button_TC_Ice.Enabled = False
        Me.Button_TC_Ice.Location = New System.Drawing.Point(115, 39)
        Me.Button_TC_Ice.Name = "Button_TC_Ice"
        Me.Button_TC_Ice.Size = New System.Drawing.Size(45, 23)
        Me.Button_TC_Ice.TabIndex = 11
        Me.Button_TC_Ice.Text = "Next"
        Me.Button_TC_Ice.UseVisualStyleBackColor = True
        Me.Button_TC_Ice.Visible = False
        '
        'Label_TC_Pass_Ice_B
        '
        Me.Label_TC_Pass_Ice_B.AutoSize = True
        Me.Label_TC_Pass_Ice_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_Pass_Ice_B.ForeColor = System.Drawing.Color.Green
        Me.Label_TC_Pass_Ice_B.Location = New System.Drawing.Point(109, 55)
        Me.Label_TC_Pass_Ice_B.Name = "Label_TC_Pass_Ice_B"
        Me.Label_TC_Pass_Ice_B.Size = New System.Drawing.Size(56, 13)
        Me.Label_TC_Pass_Ice_B.TabIndex = 27
        Me.Label_TC_Pass_Ice_B.Text = "PASSED"
        Me.Label_TC_Pass_Ice_B.Visible = False
        '
        'Label_TC_Pass_Ice_A
        '
        Me.Label_TC_Pass_Ice_A.AutoSize = True
        Me.Label_TC_Pass_Ice_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_Pass_Ice_A.ForeColor = System.Drawing.Color.Green
        Me.Label_TC_Pass_Ice_A.Location = New System.Drawing.Point(109, 34)
        Me.Label_TC_Pass_Ice_A.Name = "Label_TC_Pass_Ice_A"
        Me.Label_TC_Pass_Ice_A.Size = New System.Drawing.Size(56, 13)
        Me.Label_TC_Pass_Ice_A.TabIndex = 26
        Me.Label_TC_Pass_Ice_A.Text = "PASSED"
        Me.Label_TC_Pass_Ice_A.Visible = False
        '
        'Label_Shaved
        '
        Me.Label_Shaved.AutoSize = True
        Me.Label_Shaved.BackColor = System.Drawing.Color.Transparent
        Me.Label_Shaved.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Shaved.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_Shaved.Location = New System.Drawing.Point(219, 6)
        Me.Label_Shaved.Name = "Label_Shaved"
        Me.Label_Shaved.Size = New System.Drawing.Size(145, 17)
        Me.Label_Shaved.TabIndex = 16
        Me.Label_Shaved.Text = "Ice Bath Temperature"
        '
        'Label_Ice_B
        '
        Me.Label_Ice_B.AutoSize = True
        Me.Label_Ice_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Ice_B.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Ice_B.Location = New System.Drawing.Point(73, 52)
        Me.Label_Ice_B.Name = "Label_Ice_B"
        Me.Label_Ice_B.Size = New System.Drawing.Size(36, 17)
        Me.Label_Ice_B.TabIndex = 14
        Me.Label_Ice_B.Text = "29.9"
        '
        'Label_Thermo_
        '
        Me.Label_Thermo_.AutoSize = True
        Me.Label_Thermo_.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Thermo_.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_Thermo_.Location = New System.Drawing.Point(119, 5)
        Me.Label_Thermo_.Name = "Label_Thermo_"
        Me.Label_Thermo_.Size = New System.Drawing.Size(26, 17)
        Me.Label_Thermo_.TabIndex = 17
        Me.Label_Thermo_.Text = "(F)"
        '
        'Label_Ice_A
        '
        Me.Label_Ice_A.AutoSize = True
        Me.Label_Ice_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Ice_A.ForeColor = System.Drawing.Color.Purple
        Me.Label_Ice_A.Location = New System.Drawing.Point(73, 31)
        Me.Label_Ice_A.Name = "Label_Ice_A"
        Me.Label_Ice_A.Size = New System.Drawing.Size(36, 17)
        Me.Label_Ice_A.TabIndex = 13
        Me.Label_Ice_A.Text = "29.9"
        '
        'Label_DGM_B
        '
        Me.Label_DGM_B.AutoSize = True
        Me.Label_DGM_B.BackColor = System.Drawing.Color.Transparent
        Me.Label_DGM_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_B.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_DGM_B.Location = New System.Drawing.Point(5, 53)
        Me.Label_DGM_B.Name = "Label_DGM_B"
        Me.Label_DGM_B.Size = New System.Drawing.Size(60, 16)
        Me.Label_DGM_B.TabIndex = 10
        Me.Label_DGM_B.Text = "DGM_B"
        '
        'Label_DGM_A
        '
        Me.Label_DGM_A.AutoSize = True
        Me.Label_DGM_A.BackColor = System.Drawing.Color.Transparent
        Me.Label_DGM_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_A.ForeColor = System.Drawing.Color.Purple
        Me.Label_DGM_A.Location = New System.Drawing.Point(5, 32)
        Me.Label_DGM_A.Name = "Label_DGM_A"
        Me.Label_DGM_A.Size = New System.Drawing.Size(60, 16)
        Me.Label_DGM_A.TabIndex = 7
        Me.Label_DGM_A.Text = "DGM_A"
        '
        'Label_Thermo
        '
        Me.Label_Thermo.AutoSize = True
        Me.Label_Thermo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Thermo.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_Thermo.Location = New System.Drawing.Point(4, 5)
        Me.Label_Thermo.Name = "Label_Thermo"
        Me.Label_Thermo.Size = New System.Drawing.Size(119, 17)
        Me.Label_Thermo.TabIndex = 2
        Me.Label_Thermo.Text = "Thermocouples"
        '
        'Panel_DGM_A
        '
        Me.Panel_DGM_A.BackColor = System.Drawing.Color.LavenderBlush
        Me.Panel_DGM_A.Controls.Add(Me.Button_Redo_DGM_A)
        Me.Panel_DGM_A.Controls.Add(Me.Label_Note_DGM_A)
        Me.Panel_DGM_A.Controls.Add(Me.TextBox_DGM_Msg_A)
        Me.Panel_DGM_A.Controls.Add(Me.TextBox_WTM_Gamma_A)
        Me.Panel_DGM_A.Controls.Add(Me.TextBox_Target_Fl_A)
        Me.Panel_DGM_A.Controls.Add(Me.TextBox_Vol2Test_A)
        Me.Panel_DGM_A.Controls.Add(Me.Label_DGM_Result_A)
        Me.Panel_DGM_A.Controls.Add(Me.Label_Diff_A)
        Me.Panel_DGM_A.Controls.Add(Me.Label_Gammar_Dif1_A)
        Me.Panel_DGM_A.Controls.Add(Me.Label_DGM_Temp_A)
        Me.Panel_DGM_A.Controls.Add(Me.Label_Encoder_A)
        Me.Panel_DGM_A.Controls.Add(Me.Label_DGM_Temp2_A)
        Me.Panel_DGM_A.Controls.Add(Me.TextBox_Est_A)
        Me.Panel_DGM_A.Controls.Add(Me.Label_Est_2_A)
        Me.Panel_DGM_A.Controls.Add(Me.Label_Est_1_A)
        Me.Panel_DGM_A.Controls.Add(Me.Label_Complete_A)
        Me.Panel_DGM_A.Controls.Add(Me.Label_CF_2_A)
        Me.Panel_DGM_A.Controls.Add(Me.Label_CF_1_A)
        Me.Panel_DGM_A.Controls.Add(Me.Label_Per_A)
        Me.Panel_DGM_A.Controls.Add(Me.Label_Current_FL_A)
        Me.Panel_DGM_A.Controls.Add(Me.Panel1)
        Me.Panel_DGM_A.Controls.Add(Me.Label_Audit_Gamma_A)
        Me.Panel_DGM_A.Controls.Add(Me.Label_1_A)
        Me.Panel_DGM_A.Controls.Add(Me.Label16)
        Me.Panel_DGM_A.Controls.Add(Me.Label_Audit1_Gamma_A)
        Me.Panel_DGM_A.Controls.Add(Me.Label_Gamma_A)
        Me.Panel_DGM_A.Controls.Add(Me.Label_2_A)
        Me.Panel_DGM_A.Controls.Add(Me.Label_WTM_Total_A)
        Me.Panel_DGM_A.Controls.Add(Me.Label_WTM_TC_Avg_A)
        Me.Panel_DGM_A.Controls.Add(Me.Label_Compute_A)
        Me.Panel_DGM_A.Controls.Add(Me.Label_DGM_End_A)
        Me.Panel_DGM_A.Controls.Add(Me.TextBox_TC_End_A)
        Me.Panel_DGM_A.Controls.Add(Me.TextBox_WTM_End_A)
        Me.Panel_DGM_A.Controls.Add(Me.Label18)
        Me.Panel_DGM_A.Controls.Add(Me.Label_Encoder_A_)
        Me.Panel_DGM_A.Controls.Add(Me.TextBox_TC_Start_A)
        Me.Panel_DGM_A.Controls.Add(Me.Label_5_A)
        Me.Panel_DGM_A.Controls.Add(Me.TextBox_WTM_Start_A)
        Me.Panel_DGM_A.Controls.Add(Me.Label_4_A)
        Me.Panel_DGM_A.Controls.Add(Me.Button_DGM_Next_A)
        Me.Panel_DGM_A.Controls.Add(Me.Label10)
        Me.Panel_DGM_A.Controls.Add(Me.Label_Calib_Gamma_A)
        Me.Panel_DGM_A.Controls.Add(Me.Label_3_A)
        Me.Panel_DGM_A.Controls.Add(Me.Label_SR_A)
        Me.Panel_DGM_A.Controls.Add(Me.Label_DGM_A_)
        Me.Panel_DGM_A.Location = New System.Drawing.Point(5, 318)
        Me.Panel_DGM_A.Name = "Panel_DGM_A"
        Me.Panel_DGM_A.Size = New System.Drawing.Size(712, 125)
        Me.Panel_DGM_A.TabIndex = 2
        Me.Panel_DGM_A.Visible = False
        '
        'Button_Redo_DGM_A
        '
        Me.Button_Redo_DGM_A.Location = New System.Drawing.Point(651, 3)
        Me.Button_Redo_DGM_A.Name = "Button_Redo_DGM_A"
        Me.Button_Redo_DGM_A.Size = New System.Drawing.Size(56, 23)
        Me.Button_Redo_DGM_A.TabIndex = 134
        Me.Button_Redo_DGM_A.Text = "Redo A"
        Me.Button_Redo_DGM_A.UseVisualStyleBackColor = True
        Me.Button_Redo_DGM_A.Visible = False
        '
        'Label_Note_DGM_A
        '
        Me.Label_Note_DGM_A.AutoSize = True
        Me.Label_Note_DGM_A.BackColor = System.Drawing.Color.Transparent
        Me.Label_Note_DGM_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Note_DGM_A.ForeColor = System.Drawing.Color.Black
        Me.Label_Note_DGM_A.Location = New System.Drawing.Point(560, 12)
        Me.Label_Note_DGM_A.Name = "Label_Note_DGM_A"
        Me.Label_Note_DGM_A.Size = New System.Drawing.Size(35, 13)
        Me.Label_Note_DGM_A.TabIndex = 133
        Me.Label_Note_DGM_A.Text = "Notes"
        '
        'TextBox_DGM_Msg_A
        '
        Me.TextBox_DGM_Msg_A.Location = New System.Drawing.Point(561, 27)
        Me.TextBox_DGM_Msg_A.Multiline = True
        Me.TextBox_DGM_Msg_A.Name = "TextBox_DGM_Msg_A"
        Me.TextBox_DGM_Msg_A.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox_DGM_Msg_A.Size = New System.Drawing.Size(148, 93)
        Me.TextBox_DGM_Msg_A.TabIndex = 24
        '
        'TextBox_WTM_Gamma_A
        '
        Me.TextBox_WTM_Gamma_A.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_WTM_Gamma_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_WTM_Gamma_A.Location = New System.Drawing.Point(122, 26)
        Me.TextBox_WTM_Gamma_A.Name = "TextBox_WTM_Gamma_A"
        Me.TextBox_WTM_Gamma_A.Size = New System.Drawing.Size(47, 23)
        Me.TextBox_WTM_Gamma_A.TabIndex = 15
        '
        'TextBox_Target_Fl_A
        '
        Me.TextBox_Target_Fl_A.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_Target_Fl_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Target_Fl_A.Location = New System.Drawing.Point(122, 48)
        Me.TextBox_Target_Fl_A.Name = "TextBox_Target_Fl_A"
        Me.TextBox_Target_Fl_A.Size = New System.Drawing.Size(47, 23)
        Me.TextBox_Target_Fl_A.TabIndex = 16
        '
        'TextBox_Vol2Test_A
        '
        Me.TextBox_Vol2Test_A.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_Vol2Test_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Vol2Test_A.Location = New System.Drawing.Point(122, 70)
        Me.TextBox_Vol2Test_A.Name = "TextBox_Vol2Test_A"
        Me.TextBox_Vol2Test_A.Size = New System.Drawing.Size(47, 23)
        Me.TextBox_Vol2Test_A.TabIndex = 17
        '
        'Label_DGM_Result_A
        '
        Me.Label_DGM_Result_A.AutoSize = True
        Me.Label_DGM_Result_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_Result_A.ForeColor = System.Drawing.Color.Green
        Me.Label_DGM_Result_A.Location = New System.Drawing.Point(450, 101)
        Me.Label_DGM_Result_A.Name = "Label_DGM_Result_A"
        Me.Label_DGM_Result_A.Size = New System.Drawing.Size(56, 13)
        Me.Label_DGM_Result_A.TabIndex = 132
        Me.Label_DGM_Result_A.Text = "PASSED"
        Me.Label_DGM_Result_A.Visible = False
        '
        'Label_Diff_A
        '
        Me.Label_Diff_A.AutoSize = True
        Me.Label_Diff_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Diff_A.ForeColor = System.Drawing.Color.Purple
        Me.Label_Diff_A.Location = New System.Drawing.Point(375, 99)
        Me.Label_Diff_A.Name = "Label_Diff_A"
        Me.Label_Diff_A.Size = New System.Drawing.Size(29, 17)
        Me.Label_Diff_A.TabIndex = 131
        Me.Label_Diff_A.Text = "-?-"
        Me.Label_Diff_A.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Gammar_Dif1_A
        '
        Me.Label_Gammar_Dif1_A.AutoSize = True
        Me.Label_Gammar_Dif1_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Gammar_Dif1_A.ForeColor = System.Drawing.Color.Purple
        Me.Label_Gammar_Dif1_A.Location = New System.Drawing.Point(351, 99)
        Me.Label_Gammar_Dif1_A.Name = "Label_Gammar_Dif1_A"
        Me.Label_Gammar_Dif1_A.Size = New System.Drawing.Size(28, 15)
        Me.Label_Gammar_Dif1_A.TabIndex = 130
        Me.Label_Gammar_Dif1_A.Text = "Diff:"
        Me.Label_Gammar_Dif1_A.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_DGM_Temp_A
        '
        Me.Label_DGM_Temp_A.AutoSize = True
        Me.Label_DGM_Temp_A.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_DGM_Temp_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_Temp_A.ForeColor = System.Drawing.Color.Black
        Me.Label_DGM_Temp_A.Location = New System.Drawing.Point(273, 73)
        Me.Label_DGM_Temp_A.Name = "Label_DGM_Temp_A"
        Me.Label_DGM_Temp_A.Size = New System.Drawing.Size(39, 16)
        Me.Label_DGM_Temp_A.TabIndex = 129
        Me.Label_DGM_Temp_A.Text = "192.1"
        Me.Label_DGM_Temp_A.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Encoder_A
        '
        Me.Label_Encoder_A.AutoSize = True
        Me.Label_Encoder_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Encoder_A.ForeColor = System.Drawing.Color.Black
        Me.Label_Encoder_A.Location = New System.Drawing.Point(438, 73)
        Me.Label_Encoder_A.Name = "Label_Encoder_A"
        Me.Label_Encoder_A.Size = New System.Drawing.Size(46, 16)
        Me.Label_Encoder_A.TabIndex = 44
        Me.Label_Encoder_A.Text = "1.1234"
        Me.Label_Encoder_A.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_DGM_Temp2_A
        '
        Me.Label_DGM_Temp2_A.AutoSize = True
        Me.Label_DGM_Temp2_A.BackColor = System.Drawing.Color.Transparent
        Me.Label_DGM_Temp2_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_Temp2_A.ForeColor = System.Drawing.Color.Purple
        Me.Label_DGM_Temp2_A.Location = New System.Drawing.Point(173, 72)
        Me.Label_DGM_Temp2_A.Name = "Label_DGM_Temp2_A"
        Me.Label_DGM_Temp2_A.Size = New System.Drawing.Size(103, 15)
        Me.Label_DGM_Temp2_A.TabIndex = 65
        Me.Label_DGM_Temp2_A.Text = "DGM_A Temp(F):"
        Me.Label_DGM_Temp2_A.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Est_A
        '
        Me.TextBox_Est_A.BackColor = System.Drawing.Color.LavenderBlush
        Me.TextBox_Est_A.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_Est_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.TextBox_Est_A.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox_Est_A.Location = New System.Drawing.Point(452, 33)
        Me.TextBox_Est_A.Name = "TextBox_Est_A"
        Me.TextBox_Est_A.Size = New System.Drawing.Size(110, 13)
        Me.TextBox_Est_A.TabIndex = 64
        Me.TextBox_Est_A.Text = "3h  45m  34s"
        Me.TextBox_Est_A.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_Est_A.Visible = False
        '
        'Label_Est_2_A
        '
        Me.Label_Est_2_A.AutoSize = True
        Me.Label_Est_2_A.BackColor = System.Drawing.Color.Transparent
        Me.Label_Est_2_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Est_2_A.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Est_2_A.Location = New System.Drawing.Point(489, 19)
        Me.Label_Est_2_A.Name = "Label_Est_2_A"
        Me.Label_Est_2_A.Size = New System.Drawing.Size(30, 13)
        Me.Label_Est_2_A.TabIndex = 63
        Me.Label_Est_2_A.Text = "Time"
        Me.Label_Est_2_A.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Est_2_A.Visible = False
        '
        'Label_Est_1_A
        '
        Me.Label_Est_1_A.AutoSize = True
        Me.Label_Est_1_A.BackColor = System.Drawing.Color.Transparent
        Me.Label_Est_1_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Est_1_A.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Est_1_A.Location = New System.Drawing.Point(482, 6)
        Me.Label_Est_1_A.Name = "Label_Est_1_A"
        Me.Label_Est_1_A.Size = New System.Drawing.Size(47, 13)
        Me.Label_Est_1_A.TabIndex = 62
        Me.Label_Est_1_A.Text = "Estimate"
        Me.Label_Est_1_A.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Est_1_A.Visible = False
        '
        'Label_Complete_A
        '
        Me.Label_Complete_A.AutoSize = True
        Me.Label_Complete_A.BackColor = System.Drawing.Color.Transparent
        Me.Label_Complete_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Complete_A.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Complete_A.Location = New System.Drawing.Point(484, 60)
        Me.Label_Complete_A.Name = "Label_Complete_A"
        Me.Label_Complete_A.Size = New System.Drawing.Size(51, 13)
        Me.Label_Complete_A.TabIndex = 61
        Me.Label_Complete_A.Text = "Complete"
        Me.Label_Complete_A.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Complete_A.Visible = False
        '
        'Label_CF_2_A
        '
        Me.Label_CF_2_A.AutoSize = True
        Me.Label_CF_2_A.BackColor = System.Drawing.Color.Transparent
        Me.Label_CF_2_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_CF_2_A.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_CF_2_A.Location = New System.Drawing.Point(178, 36)
        Me.Label_CF_2_A.Name = "Label_CF_2_A"
        Me.Label_CF_2_A.Size = New System.Drawing.Size(29, 13)
        Me.Label_CF_2_A.TabIndex = 60
        Me.Label_CF_2_A.Text = "Flow"
        Me.Label_CF_2_A.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_CF_2_A.Visible = False
        '
        'Label_CF_1_A
        '
        Me.Label_CF_1_A.AutoSize = True
        Me.Label_CF_1_A.BackColor = System.Drawing.Color.Transparent
        Me.Label_CF_1_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_CF_1_A.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_CF_1_A.Location = New System.Drawing.Point(173, 23)
        Me.Label_CF_1_A.Name = "Label_CF_1_A"
        Me.Label_CF_1_A.Size = New System.Drawing.Size(41, 13)
        Me.Label_CF_1_A.TabIndex = 59
        Me.Label_CF_1_A.Text = "Current"
        Me.Label_CF_1_A.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_CF_1_A.Visible = False
        '
        'Label_Per_A
        '
        Me.Label_Per_A.AutoSize = True
        Me.Label_Per_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Per_A.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Per_A.Location = New System.Drawing.Point(491, 72)
        Me.Label_Per_A.Name = "Label_Per_A"
        Me.Label_Per_A.Size = New System.Drawing.Size(14, 15)
        Me.Label_Per_A.TabIndex = 58
        Me.Label_Per_A.Text = "0"
        Me.Label_Per_A.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Current_FL_A
        '
        Me.Label_Current_FL_A.AutoSize = True
        Me.Label_Current_FL_A.BackColor = System.Drawing.Color.Transparent
        Me.Label_Current_FL_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Current_FL_A.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Current_FL_A.Location = New System.Drawing.Point(175, 50)
        Me.Label_Current_FL_A.Name = "Label_Current_FL_A"
        Me.Label_Current_FL_A.Size = New System.Drawing.Size(13, 13)
        Me.Label_Current_FL_A.TabIndex = 57
        Me.Label_Current_FL_A.Text = "0"
        Me.Label_Current_FL_A.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Purple
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Location = New System.Drawing.Point(57, 95)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(418, 1)
        Me.Panel1.TabIndex = 56
        '
        'Label_Audit_Gamma_A
        '
        Me.Label_Audit_Gamma_A.AutoSize = True
        Me.Label_Audit_Gamma_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Audit_Gamma_A.ForeColor = System.Drawing.Color.Purple
        Me.Label_Audit_Gamma_A.Location = New System.Drawing.Point(275, 99)
        Me.Label_Audit_Gamma_A.Name = "Label_Audit_Gamma_A"
        Me.Label_Audit_Gamma_A.Size = New System.Drawing.Size(29, 17)
        Me.Label_Audit_Gamma_A.TabIndex = 55
        Me.Label_Audit_Gamma_A.Text = "-?-"
        Me.Label_Audit_Gamma_A.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_1_A
        '
        Me.Label_1_A.AutoSize = True
        Me.Label_1_A.BackColor = System.Drawing.Color.Transparent
        Me.Label_1_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_1_A.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_1_A.Location = New System.Drawing.Point(30, 28)
        Me.Label_1_A.Name = "Label_1_A"
        Me.Label_1_A.Size = New System.Drawing.Size(94, 13)
        Me.Label_1_A.TabIndex = 53
        Me.Label_1_A.Text = "*RFD (Gamma):"
        Me.Label_1_A.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Purple
        Me.Label16.Location = New System.Drawing.Point(268, 97)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(0, 15)
        Me.Label16.TabIndex = 51
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Audit1_Gamma_A
        '
        Me.Label_Audit1_Gamma_A.AutoSize = True
        Me.Label_Audit1_Gamma_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Audit1_Gamma_A.ForeColor = System.Drawing.Color.Purple
        Me.Label_Audit1_Gamma_A.Location = New System.Drawing.Point(194, 99)
        Me.Label_Audit1_Gamma_A.Name = "Label_Audit1_Gamma_A"
        Me.Label_Audit1_Gamma_A.Size = New System.Drawing.Size(85, 15)
        Me.Label_Audit1_Gamma_A.TabIndex = 52
        Me.Label_Audit1_Gamma_A.Text = "Audit Gamma:"
        Me.Label_Audit1_Gamma_A.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Gamma_A
        '
        Me.Label_Gamma_A.AutoSize = True
        Me.Label_Gamma_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Gamma_A.ForeColor = System.Drawing.Color.Purple
        Me.Label_Gamma_A.Location = New System.Drawing.Point(123, 99)
        Me.Label_Gamma_A.Name = "Label_Gamma_A"
        Me.Label_Gamma_A.Size = New System.Drawing.Size(58, 17)
        Me.Label_Gamma_A.TabIndex = 13
        Me.Label_Gamma_A.Text = "1.9999"
        Me.Label_Gamma_A.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_2_A
        '
        Me.Label_2_A.AutoSize = True
        Me.Label_2_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_2_A.ForeColor = System.Drawing.Color.Black
        Me.Label_2_A.Location = New System.Drawing.Point(23, 49)
        Me.Label_2_A.Name = "Label_2_A"
        Me.Label_2_A.Size = New System.Drawing.Size(101, 15)
        Me.Label_2_A.TabIndex = 49
        Me.Label_2_A.Text = "Flow Rate (Lpm):"
        Me.Label_2_A.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_WTM_Total_A
        '
        Me.Label_WTM_Total_A.AutoSize = True
        Me.Label_WTM_Total_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_WTM_Total_A.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_WTM_Total_A.Location = New System.Drawing.Point(498, 25)
        Me.Label_WTM_Total_A.Name = "Label_WTM_Total_A"
        Me.Label_WTM_Total_A.Size = New System.Drawing.Size(14, 15)
        Me.Label_WTM_Total_A.TabIndex = 48
        Me.Label_WTM_Total_A.Text = "0"
        Me.Label_WTM_Total_A.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_WTM_Total_A.Visible = False
        '
        'Label_WTM_TC_Avg_A
        '
        Me.Label_WTM_TC_Avg_A.AutoSize = True
        Me.Label_WTM_TC_Avg_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_WTM_TC_Avg_A.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_WTM_TC_Avg_A.Location = New System.Drawing.Point(498, 45)
        Me.Label_WTM_TC_Avg_A.Name = "Label_WTM_TC_Avg_A"
        Me.Label_WTM_TC_Avg_A.Size = New System.Drawing.Size(14, 15)
        Me.Label_WTM_TC_Avg_A.TabIndex = 47
        Me.Label_WTM_TC_Avg_A.Text = "0"
        Me.Label_WTM_TC_Avg_A.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_WTM_TC_Avg_A.Visible = False
        '
        'Label_Compute_A
        '
        Me.Label_Compute_A.AutoSize = True
        Me.Label_Compute_A.BackColor = System.Drawing.Color.Transparent
        Me.Label_Compute_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Compute_A.ForeColor = System.Drawing.Color.Purple
        Me.Label_Compute_A.Location = New System.Drawing.Point(494, 5)
        Me.Label_Compute_A.Name = "Label_Compute_A"
        Me.Label_Compute_A.Size = New System.Drawing.Size(64, 17)
        Me.Label_Compute_A.TabIndex = 43
        Me.Label_Compute_A.Text = "Compute"
        Me.Label_Compute_A.Visible = False
        '
        'Label_DGM_End_A
        '
        Me.Label_DGM_End_A.AutoSize = True
        Me.Label_DGM_End_A.BackColor = System.Drawing.Color.Transparent
        Me.Label_DGM_End_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_End_A.ForeColor = System.Drawing.Color.Black
        Me.Label_DGM_End_A.Location = New System.Drawing.Point(411, 5)
        Me.Label_DGM_End_A.Name = "Label_DGM_End_A"
        Me.Label_DGM_End_A.Size = New System.Drawing.Size(33, 17)
        Me.Label_DGM_End_A.TabIndex = 40
        Me.Label_DGM_End_A.Text = "End"
        Me.Label_DGM_End_A.Visible = False
        '
        'TextBox_TC_End_A
        '
        Me.TextBox_TC_End_A.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_TC_End_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TC_End_A.Location = New System.Drawing.Point(412, 47)
        Me.TextBox_TC_End_A.Name = "TextBox_TC_End_A"
        Me.TextBox_TC_End_A.Size = New System.Drawing.Size(37, 23)
        Me.TextBox_TC_End_A.TabIndex = 23
        Me.TextBox_TC_End_A.Visible = False
        '
        'TextBox_WTM_End_A
        '
        Me.TextBox_WTM_End_A.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_WTM_End_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_WTM_End_A.Location = New System.Drawing.Point(412, 25)
        Me.TextBox_WTM_End_A.Name = "TextBox_WTM_End_A"
        Me.TextBox_WTM_End_A.Size = New System.Drawing.Size(73, 23)
        Me.TextBox_WTM_End_A.TabIndex = 22
        Me.TextBox_WTM_End_A.Visible = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(327, 4)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(38, 17)
        Me.Label18.TabIndex = 34
        Me.Label18.Text = "Start"
        '
        'Label_Encoder_A_
        '
        Me.Label_Encoder_A_.AutoSize = True
        Me.Label_Encoder_A_.BackColor = System.Drawing.Color.Transparent
        Me.Label_Encoder_A_.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Encoder_A_.ForeColor = System.Drawing.Color.Purple
        Me.Label_Encoder_A_.Location = New System.Drawing.Point(319, 73)
        Me.Label_Encoder_A_.Name = "Label_Encoder_A_"
        Me.Label_Encoder_A_.Size = New System.Drawing.Size(122, 15)
        Me.Label_Encoder_A_.TabIndex = 33
        Me.Label_Encoder_A_.Text = "Console Encoder (L):"
        Me.Label_Encoder_A_.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_TC_Start_A
        '
        Me.TextBox_TC_Start_A.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_TC_Start_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TC_Start_A.Location = New System.Drawing.Point(329, 46)
        Me.TextBox_TC_Start_A.Name = "TextBox_TC_Start_A"
        Me.TextBox_TC_Start_A.Size = New System.Drawing.Size(37, 23)
        Me.TextBox_TC_Start_A.TabIndex = 19
        '
        'Label_5_A
        '
        Me.Label_5_A.AutoSize = True
        Me.Label_5_A.BackColor = System.Drawing.Color.Transparent
        Me.Label_5_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_5_A.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_5_A.Location = New System.Drawing.Point(232, 52)
        Me.Label_5_A.Name = "Label_5_A"
        Me.Label_5_A.Size = New System.Drawing.Size(99, 13)
        Me.Label_5_A.TabIndex = 30
        Me.Label_5_A.Text = "*RFD Temp. (F):"
        Me.Label_5_A.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_WTM_Start_A
        '
        Me.TextBox_WTM_Start_A.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_WTM_Start_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_WTM_Start_A.Location = New System.Drawing.Point(329, 24)
        Me.TextBox_WTM_Start_A.Name = "TextBox_WTM_Start_A"
        Me.TextBox_WTM_Start_A.Size = New System.Drawing.Size(73, 23)
        Me.TextBox_WTM_Start_A.TabIndex = 18
        '
        'Label_4_A
        '
        Me.Label_4_A.AutoSize = True
        Me.Label_4_A.BackColor = System.Drawing.Color.Transparent
        Me.Label_4_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_4_A.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_4_A.Location = New System.Drawing.Point(270, 28)
        Me.Label_4_A.Name = "Label_4_A"
        Me.Label_4_A.Size = New System.Drawing.Size(60, 13)
        Me.Label_4_A.TabIndex = 28
        Me.Label_4_A.Text = "*RFD (L):"
        Me.Label_4_A.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button_DGM_Next_A
        '
        Me.Button_DGM_Next_A.Location = New System.Drawing.Point(510, 95)
        Me.Button_DGM_Next_A.Name = "Button_DGM_Next_A"
        Me.Button_DGM_Next_A.Size = New System.Drawing.Size(45, 23)
        Me.Button_DGM_Next_A.TabIndex = 21
        Me.Button_DGM_Next_A.Text = "Next"
        Me.Button_DGM_Next_A.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Purple
        Me.Label10.Location = New System.Drawing.Point(81, 5)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(52, 15)
        Me.Label10.TabIndex = 26
        Me.Label10.Text = "Serial #:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Calib_Gamma_A
        '
        Me.Label_Calib_Gamma_A.AutoSize = True
        Me.Label_Calib_Gamma_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Calib_Gamma_A.ForeColor = System.Drawing.Color.Purple
        Me.Label_Calib_Gamma_A.Location = New System.Drawing.Point(12, 99)
        Me.Label_Calib_Gamma_A.Name = "Label_Calib_Gamma_A"
        Me.Label_Calib_Gamma_A.Size = New System.Drawing.Size(114, 15)
        Me.Label_Calib_Gamma_A.TabIndex = 25
        Me.Label_Calib_Gamma_A.Text = "Calibrated Gamma:"
        Me.Label_Calib_Gamma_A.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_3_A
        '
        Me.Label_3_A.AutoSize = True
        Me.Label_3_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_3_A.ForeColor = System.Drawing.Color.Black
        Me.Label_3_A.Location = New System.Drawing.Point(33, 71)
        Me.Label_3_A.Name = "Label_3_A"
        Me.Label_3_A.Size = New System.Drawing.Size(91, 15)
        Me.Label_3_A.TabIndex = 23
        Me.Label_3_A.Text = "Vol. To Test (L):"
        Me.Label_3_A.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_SR_A
        '
        Me.Label_SR_A.AutoSize = True
        Me.Label_SR_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_SR_A.ForeColor = System.Drawing.Color.Purple
        Me.Label_SR_A.Location = New System.Drawing.Point(129, 5)
        Me.Label_SR_A.Name = "Label_SR_A"
        Me.Label_SR_A.Size = New System.Drawing.Size(108, 15)
        Me.Label_SR_A.TabIndex = 12
        Me.Label_SR_A.Text = "123456789 12345"
        Me.Label_SR_A.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_DGM_A_
        '
        Me.Label_DGM_A_.AutoSize = True
        Me.Label_DGM_A_.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_A_.ForeColor = System.Drawing.Color.Purple
        Me.Label_DGM_A_.Location = New System.Drawing.Point(5, 5)
        Me.Label_DGM_A_.Name = "Label_DGM_A_"
        Me.Label_DGM_A_.Size = New System.Drawing.Size(62, 17)
        Me.Label_DGM_A_.TabIndex = 0
        Me.Label_DGM_A_.Text = "DGM_A"
        '
        'TextBox_TC
        '
        Me.TextBox_TC.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox_TC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TC.ForeColor = System.Drawing.Color.OrangeRed
        Me.TextBox_TC.Location = New System.Drawing.Point(5, 285)
        Me.TextBox_TC.Multiline = True
        Me.TextBox_TC.Name = "TextBox_TC"
        Me.TextBox_TC.Size = New System.Drawing.Size(712, 63)
        Me.TextBox_TC.TabIndex = 22
        Me.TextBox_TC.TabStop = False
        Me.TextBox_TC.Text = "Please fill in all of the yellow text boxes, then [Next]"
        Me.TextBox_TC.Visible = False
        '
        'Button_Cancel
        '
        Me.Button_Cancel.Location = New System.Drawing.Point(635, 651)
        Me.Button_Cancel.Name = "Button_Cancel"
        Me.Button_Cancel.Size = New System.Drawing.Size(78, 23)
        Me.Button_Cancel.TabIndex = 35
        Me.Button_Cancel.TabStop = False
        Me.Button_Cancel.Text = "Cancel Audit"
        Me.Button_Cancel.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 200
        '
        'Label_Title
        '
        Me.Label_Title.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Title.Location = New System.Drawing.Point(40, 4)
        Me.Label_Title.Name = "Label_Title"
        Me.Label_Title.Size = New System.Drawing.Size(590, 24)
        Me.Label_Title.TabIndex = 125
        Me.Label_Title.Text = "XC6000 Audit - Console Sr# 1234567890 Test Console"
        Me.Label_Title.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_By
        '
        Me.Label_By.AutoSize = True
        Me.Label_By.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_By.ForeColor = System.Drawing.Color.Black
        Me.Label_By.Location = New System.Drawing.Point(46, 38)
        Me.Label_By.Name = "Label_By"
        Me.Label_By.Size = New System.Drawing.Size(58, 13)
        Me.Label_By.TabIndex = 126
        Me.Label_By.Text = "Audit By:"
        '
        'TextBox_Name
        '
        Me.TextBox_Name.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Name.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Name.Location = New System.Drawing.Point(104, 33)
        Me.TextBox_Name.Multiline = True
        Me.TextBox_Name.Name = "TextBox_Name"
        Me.TextBox_Name.Size = New System.Drawing.Size(432, 20)
        Me.TextBox_Name.TabIndex = 1
        '
        'Label_Date
        '
        Me.Label_Date.AutoSize = True
        Me.Label_Date.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Date.ForeColor = System.Drawing.Color.Black
        Me.Label_Date.Location = New System.Drawing.Point(555, 37)
        Me.Label_Date.Name = "Label_Date"
        Me.Label_Date.Size = New System.Drawing.Size(110, 13)
        Me.Label_Date.TabIndex = 128
        Me.Label_Date.Text = "Date: 11/11/1111"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label2.Location = New System.Drawing.Point(45, 632)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(189, 13)
        Me.Label2.TabIndex = 129
        Me.Label2.Text = "Reference Flow Device: this can be a "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label5.Location = New System.Drawing.Point(1, 632)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 13)
        Me.Label5.TabIndex = 130
        Me.Label5.Text = "*RFD -"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button_Print
        '
        Me.Button_Print.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Print.Location = New System.Drawing.Point(550, 651)
        Me.Button_Print.Name = "Button_Print"
        Me.Button_Print.Size = New System.Drawing.Size(78, 23)
        Me.Button_Print.TabIndex = 34
        Me.Button_Print.TabStop = False
        Me.Button_Print.Text = "Print"
        Me.Button_Print.UseVisualStyleBackColor = True
        '
        'Panel_DGM_B
        '
        Me.Panel_DGM_B.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel_DGM_B.Controls.Add(Me.Button_Redo_DGM_B)
        Me.Panel_DGM_B.Controls.Add(Me.Label_Note_DGM_B)
        Me.Panel_DGM_B.Controls.Add(Me.TextBox_DGM_Msg_B)
        Me.Panel_DGM_B.Controls.Add(Me.TextBox_WTM_Gamma_B)
        Me.Panel_DGM_B.Controls.Add(Me.TextBox_Target_Fl_B)
        Me.Panel_DGM_B.Controls.Add(Me.TextBox_Vol2Test_B)
        Me.Panel_DGM_B.Controls.Add(Me.Label_DGM_Result_B)
        Me.Panel_DGM_B.Controls.Add(Me.Label_Diff_B)
        Me.Panel_DGM_B.Controls.Add(Me.Label_Gammar_Dif1_B)
        Me.Panel_DGM_B.Controls.Add(Me.Label_DGM_Temp_B)
        Me.Panel_DGM_B.Controls.Add(Me.Label_Encoder_B)
        Me.Panel_DGM_B.Controls.Add(Me.Label_DGM_Temp2_B)
        Me.Panel_DGM_B.Controls.Add(Me.TextBox_Est_B)
        Me.Panel_DGM_B.Controls.Add(Me.Label_Est_2_B)
        Me.Panel_DGM_B.Controls.Add(Me.Label_Est_1_B)
        Me.Panel_DGM_B.Controls.Add(Me.Label_Complete_B)
        Me.Panel_DGM_B.Controls.Add(Me.Label_CF_2_B)
        Me.Panel_DGM_B.Controls.Add(Me.Label_CF_1_B)
        Me.Panel_DGM_B.Controls.Add(Me.Label_Per_B)
        Me.Panel_DGM_B.Controls.Add(Me.Label_Current_FL_B)
        Me.Panel_DGM_B.Controls.Add(Me.Panel3)
        Me.Panel_DGM_B.Controls.Add(Me.Label_Audit_Gamma_B)
        Me.Panel_DGM_B.Controls.Add(Me.Label_1_B)
        Me.Panel_DGM_B.Controls.Add(Me.Label29)
        Me.Panel_DGM_B.Controls.Add(Me.Label_Audit1_Gamma_B)
        Me.Panel_DGM_B.Controls.Add(Me.Label_Gamma_B)
        Me.Panel_DGM_B.Controls.Add(Me.Label_2_B)
        Me.Panel_DGM_B.Controls.Add(Me.Label_WTM_Total_B)
        Me.Panel_DGM_B.Controls.Add(Me.Label_WTM_TC_Avg_B)
        Me.Panel_DGM_B.Controls.Add(Me.Label_Compute_B)
        Me.Panel_DGM_B.Controls.Add(Me.Label_DGM_End_B)
        Me.Panel_DGM_B.Controls.Add(Me.TextBox_TC_End_B)
        Me.Panel_DGM_B.Controls.Add(Me.TextBox_WTM_End_B)
        Me.Panel_DGM_B.Controls.Add(Me.Label37)
        Me.Panel_DGM_B.Controls.Add(Me.Label_Encoder_B_)
        Me.Panel_DGM_B.Controls.Add(Me.TextBox_TC_Start_B)
        Me.Panel_DGM_B.Controls.Add(Me.Label_5_B)
        Me.Panel_DGM_B.Controls.Add(Me.TextBox_WTM_Start_B)
        Me.Panel_DGM_B.Controls.Add(Me.Label_4_B)
        Me.Panel_DGM_B.Controls.Add(Me.Button_DGM_Next_B)
        Me.Panel_DGM_B.Controls.Add(Me.Label41)
        Me.Panel_DGM_B.Controls.Add(Me.Label_Calib_Gamma_B)
        Me.Panel_DGM_B.Controls.Add(Me.Label_3_B)
        Me.Panel_DGM_B.Controls.Add(Me.Label_SR_B)
        Me.Panel_DGM_B.Controls.Add(Me.Label_DGM_B_)
        Me.Panel_DGM_B.Location = New System.Drawing.Point(5, 447)
        Me.Panel_DGM_B.Name = "Panel_DGM_B"
        Me.Panel_DGM_B.Size = New System.Drawing.Size(712, 125)
        Me.Panel_DGM_B.TabIndex = 132
        Me.Panel_DGM_B.Visible = False
        '
        'Button_Redo_DGM_B
        '
        Me.Button_Redo_DGM_B.Location = New System.Drawing.Point(650, 0)
        Me.Button_Redo_DGM_B.Name = "Button_Redo_DGM_B"
        Me.Button_Redo_DGM_B.Size = New System.Drawing.Size(56, 23)
        Me.Button_Redo_DGM_B.TabIndex = 135
        Me.Button_Redo_DGM_B.Text = "Redo B"
        Me.Button_Redo_DGM_B.UseVisualStyleBackColor = True
        '
        'Label_Note_DGM_B
        '
        Me.Label_Note_DGM_B.AutoSize = True
        Me.Label_Note_DGM_B.BackColor = System.Drawing.Color.Transparent
        Me.Label_Note_DGM_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Note_DGM_B.ForeColor = System.Drawing.Color.Black
        Me.Label_Note_DGM_B.Location = New System.Drawing.Point(561, 9)
        Me.Label_Note_DGM_B.Name = "Label_Note_DGM_B"
        Me.Label_Note_DGM_B.Size = New System.Drawing.Size(35, 13)
        Me.Label_Note_DGM_B.TabIndex = 134
        Me.Label_Note_DGM_B.Text = "Notes"
        '
        'TextBox_DGM_Msg_B
        '
        Me.TextBox_DGM_Msg_B.Location = New System.Drawing.Point(561, 23)
        Me.TextBox_DGM_Msg_B.Multiline = True
        Me.TextBox_DGM_Msg_B.Name = "TextBox_DGM_Msg_B"
        Me.TextBox_DGM_Msg_B.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox_DGM_Msg_B.Size = New System.Drawing.Size(148, 97)
        Me.TextBox_DGM_Msg_B.TabIndex = 33
        '
        'TextBox_WTM_Gamma_B
        '
        Me.TextBox_WTM_Gamma_B.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_WTM_Gamma_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_WTM_Gamma_B.Location = New System.Drawing.Point(122, 26)
        Me.TextBox_WTM_Gamma_B.Name = "TextBox_WTM_Gamma_B"
        Me.TextBox_WTM_Gamma_B.Size = New System.Drawing.Size(47, 23)
        Me.TextBox_WTM_Gamma_B.TabIndex = 25
        '
        'TextBox_Target_Fl_B
        '
        Me.TextBox_Target_Fl_B.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_Target_Fl_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Target_Fl_B.Location = New System.Drawing.Point(122, 48)
        Me.TextBox_Target_Fl_B.Name = "TextBox_Target_Fl_B"
        Me.TextBox_Target_Fl_B.Size = New System.Drawing.Size(47, 23)
        Me.TextBox_Target_Fl_B.TabIndex = 26
        '
        'TextBox_Vol2Test_B
        '
        Me.TextBox_Vol2Test_B.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_Vol2Test_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Vol2Test_B.Location = New System.Drawing.Point(122, 70)
        Me.TextBox_Vol2Test_B.Name = "TextBox_Vol2Test_B"
        Me.TextBox_Vol2Test_B.Size = New System.Drawing.Size(47, 23)
        Me.TextBox_Vol2Test_B.TabIndex = 27
        '
        'Label_DGM_Result_B
        '
        Me.Label_DGM_Result_B.AutoSize = True
        Me.Label_DGM_Result_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_Result_B.ForeColor = System.Drawing.Color.Green
        Me.Label_DGM_Result_B.Location = New System.Drawing.Point(450, 101)
        Me.Label_DGM_Result_B.Name = "Label_DGM_Result_B"
        Me.Label_DGM_Result_B.Size = New System.Drawing.Size(56, 13)
        Me.Label_DGM_Result_B.TabIndex = 132
        Me.Label_DGM_Result_B.Text = "PASSED"
        Me.Label_DGM_Result_B.Visible = False
        '
        'Label_Diff_B
        '
        Me.Label_Diff_B.AutoSize = True
        Me.Label_Diff_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Diff_B.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Diff_B.Location = New System.Drawing.Point(375, 99)
        Me.Label_Diff_B.Name = "Label_Diff_B"
        Me.Label_Diff_B.Size = New System.Drawing.Size(29, 17)
        Me.Label_Diff_B.TabIndex = 131
        Me.Label_Diff_B.Text = "-?-"
        Me.Label_Diff_B.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Gammar_Dif1_B
        '
        Me.Label_Gammar_Dif1_B.AutoSize = True
        Me.Label_Gammar_Dif1_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Gammar_Dif1_B.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Gammar_Dif1_B.Location = New System.Drawing.Point(351, 99)
        Me.Label_Gammar_Dif1_B.Name = "Label_Gammar_Dif1_B"
        Me.Label_Gammar_Dif1_B.Size = New System.Drawing.Size(28, 15)
        Me.Label_Gammar_Dif1_B.TabIndex = 130
        Me.Label_Gammar_Dif1_B.Text = "Diff:"
        Me.Label_Gammar_Dif1_B.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_DGM_Temp_B
        '
        Me.Label_DGM_Temp_B.AutoSize = True
        Me.Label_DGM_Temp_B.BackColor = System.Drawing.Color.AliceBlue
        Me.Label_DGM_Temp_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_Temp_B.ForeColor = System.Drawing.Color.Black
        Me.Label_DGM_Temp_B.Location = New System.Drawing.Point(273, 73)
        Me.Label_DGM_Temp_B.Name = "Label_DGM_Temp_B"
        Me.Label_DGM_Temp_B.Size = New System.Drawing.Size(39, 16)
        Me.Label_DGM_Temp_B.TabIndex = 129
        Me.Label_DGM_Temp_B.Text = "192.1"
        Me.Label_DGM_Temp_B.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Encoder_B
        '
        Me.Label_Encoder_B.AutoSize = True
        Me.Label_Encoder_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Encoder_B.ForeColor = System.Drawing.Color.Black
        Me.Label_Encoder_B.Location = New System.Drawing.Point(438, 73)
        Me.Label_Encoder_B.Name = "Label_Encoder_B"
        Me.Label_Encoder_B.Size = New System.Drawing.Size(46, 16)
        Me.Label_Encoder_B.TabIndex = 44
        Me.Label_Encoder_B.Text = "1.1234"
        Me.Label_Encoder_B.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_DGM_Temp2_B
        '
        Me.Label_DGM_Temp2_B.AutoSize = True
        Me.Label_DGM_Temp2_B.BackColor = System.Drawing.Color.Transparent
        Me.Label_DGM_Temp2_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_Temp2_B.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_DGM_Temp2_B.Location = New System.Drawing.Point(173, 72)
        Me.Label_DGM_Temp2_B.Name = "Label_DGM_Temp2_B"
        Me.Label_DGM_Temp2_B.Size = New System.Drawing.Size(104, 15)
        Me.Label_DGM_Temp2_B.TabIndex = 65
        Me.Label_DGM_Temp2_B.Text = "DGM_B Temp(F):"
        Me.Label_DGM_Temp2_B.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Est_B
        '
        Me.TextBox_Est_B.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBox_Est_B.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_Est_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.TextBox_Est_B.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox_Est_B.Location = New System.Drawing.Point(452, 33)
        Me.TextBox_Est_B.Name = "TextBox_Est_B"
        Me.TextBox_Est_B.Size = New System.Drawing.Size(110, 13)
        Me.TextBox_Est_B.TabIndex = 64
        Me.TextBox_Est_B.Text = "3h  45m  34s"
        Me.TextBox_Est_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_Est_B.Visible = False
        '
        'Label_Est_2_B
        '
        Me.Label_Est_2_B.AutoSize = True
        Me.Label_Est_2_B.BackColor = System.Drawing.Color.Transparent
        Me.Label_Est_2_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Est_2_B.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Est_2_B.Location = New System.Drawing.Point(489, 19)
        Me.Label_Est_2_B.Name = "Label_Est_2_B"
        Me.Label_Est_2_B.Size = New System.Drawing.Size(30, 13)
        Me.Label_Est_2_B.TabIndex = 63
        Me.Label_Est_2_B.Text = "Time"
        Me.Label_Est_2_B.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Est_2_B.Visible = False
        '
        'Label_Est_1_B
        '
        Me.Label_Est_1_B.AutoSize = True
        Me.Label_Est_1_B.BackColor = System.Drawing.Color.Transparent
        Me.Label_Est_1_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Est_1_B.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Est_1_B.Location = New System.Drawing.Point(482, 6)
        Me.Label_Est_1_B.Name = "Label_Est_1_B"
        Me.Label_Est_1_B.Size = New System.Drawing.Size(47, 13)
        Me.Label_Est_1_B.TabIndex = 62
        Me.Label_Est_1_B.Text = "Estimate"
        Me.Label_Est_1_B.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Est_1_B.Visible = False
        '
        'Label_Complete_B
        '
        Me.Label_Complete_B.AutoSize = True
        Me.Label_Complete_B.BackColor = System.Drawing.Color.Transparent
        Me.Label_Complete_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Complete_B.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Complete_B.Location = New System.Drawing.Point(484, 60)
        Me.Label_Complete_B.Name = "Label_Complete_B"
        Me.Label_Complete_B.Size = New System.Drawing.Size(51, 13)
        Me.Label_Complete_B.TabIndex = 61
        Me.Label_Complete_B.Text = "Complete"
        Me.Label_Complete_B.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Complete_B.Visible = False
        '
        'Label_CF_2_B
        '
        Me.Label_CF_2_B.AutoSize = True
        Me.Label_CF_2_B.BackColor = System.Drawing.Color.Transparent
        Me.Label_CF_2_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_CF_2_B.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_CF_2_B.Location = New System.Drawing.Point(178, 36)
        Me.Label_CF_2_B.Name = "Label_CF_2_B"
        Me.Label_CF_2_B.Size = New System.Drawing.Size(29, 13)
        Me.Label_CF_2_B.TabIndex = 60
        Me.Label_CF_2_B.Text = "Flow"
        Me.Label_CF_2_B.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_CF_2_B.Visible = False
        '
        'Label_CF_1_B
        '
        Me.Label_CF_1_B.AutoSize = True
        Me.Label_CF_1_B.BackColor = System.Drawing.Color.Transparent
        Me.Label_CF_1_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_CF_1_B.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_CF_1_B.Location = New System.Drawing.Point(173, 23)
        Me.Label_CF_1_B.Name = "Label_CF_1_B"
        Me.Label_CF_1_B.Size = New System.Drawing.Size(41, 13)
        Me.Label_CF_1_B.TabIndex = 59
        Me.Label_CF_1_B.Text = "Current"
        Me.Label_CF_1_B.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_CF_1_B.Visible = False
        '
        'Label_Per_B
        '
        Me.Label_Per_B.AutoSize = True
        Me.Label_Per_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Per_B.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Per_B.Location = New System.Drawing.Point(491, 72)
        Me.Label_Per_B.Name = "Label_Per_B"
        Me.Label_Per_B.Size = New System.Drawing.Size(14, 15)
        Me.Label_Per_B.TabIndex = 58
        Me.Label_Per_B.Text = "0"
        Me.Label_Per_B.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Current_FL_B
        '
        Me.Label_Current_FL_B.AutoSize = True
        Me.Label_Current_FL_B.BackColor = System.Drawing.Color.Transparent
        Me.Label_Current_FL_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Current_FL_B.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Current_FL_B.Location = New System.Drawing.Point(175, 50)
        Me.Label_Current_FL_B.Name = "Label_Current_FL_B"
        Me.Label_Current_FL_B.Size = New System.Drawing.Size(13, 13)
        Me.Label_Current_FL_B.TabIndex = 57
        Me.Label_Current_FL_B.Text = "0"
        Me.Label_Current_FL_B.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Purple
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Location = New System.Drawing.Point(57, 95)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(418, 1)
        Me.Panel3.TabIndex = 56
        '
        'Label_Audit_Gamma_B
        '
        Me.Label_Audit_Gamma_B.AutoSize = True
        Me.Label_Audit_Gamma_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Audit_Gamma_B.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Audit_Gamma_B.Location = New System.Drawing.Point(275, 99)
        Me.Label_Audit_Gamma_B.Name = "Label_Audit_Gamma_B"
        Me.Label_Audit_Gamma_B.Size = New System.Drawing.Size(29, 17)
        Me.Label_Audit_Gamma_B.TabIndex = 55
        Me.Label_Audit_Gamma_B.Text = "-?-"
        Me.Label_Audit_Gamma_B.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_1_B
        '
        Me.Label_1_B.AutoSize = True
        Me.Label_1_B.BackColor = System.Drawing.Color.Transparent
        Me.Label_1_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_1_B.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_1_B.Location = New System.Drawing.Point(30, 28)
        Me.Label_1_B.Name = "Label_1_B"
        Me.Label_1_B.Size = New System.Drawing.Size(94, 13)
        Me.Label_1_B.TabIndex = 53
        Me.Label_1_B.Text = "*RFD (Gamma):"
        Me.Label_1_B.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Purple
        Me.Label29.Location = New System.Drawing.Point(268, 97)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(0, 15)
        Me.Label29.TabIndex = 51
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Audit1_Gamma_B
        '
        Me.Label_Audit1_Gamma_B.AutoSize = True
        Me.Label_Audit1_Gamma_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Audit1_Gamma_B.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Audit1_Gamma_B.Location = New System.Drawing.Point(194, 99)
        Me.Label_Audit1_Gamma_B.Name = "Label_Audit1_Gamma_B"
        Me.Label_Audit1_Gamma_B.Size = New System.Drawing.Size(85, 15)
        Me.Label_Audit1_Gamma_B.TabIndex = 52
        Me.Label_Audit1_Gamma_B.Text = "Audit Gamma:"
        Me.Label_Audit1_Gamma_B.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Gamma_B
        '
        Me.Label_Gamma_B.AutoSize = True
        Me.Label_Gamma_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Gamma_B.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Gamma_B.Location = New System.Drawing.Point(123, 99)
        Me.Label_Gamma_B.Name = "Label_Gamma_B"
        Me.Label_Gamma_B.Size = New System.Drawing.Size(58, 17)
        Me.Label_Gamma_B.TabIndex = 13
        Me.Label_Gamma_B.Text = "1.9999"
        Me.Label_Gamma_B.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_2_B
        '
        Me.Label_2_B.AutoSize = True
        Me.Label_2_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_2_B.ForeColor = System.Drawing.Color.Black
        Me.Label_2_B.Location = New System.Drawing.Point(23, 49)
        Me.Label_2_B.Name = "Label_2_B"
        Me.Label_2_B.Size = New System.Drawing.Size(101, 15)
        Me.Label_2_B.TabIndex = 49
        Me.Label_2_B.Text = "Flow Rate (Lpm):"
        Me.Label_2_B.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_WTM_Total_B
        '
        Me.Label_WTM_Total_B.AutoSize = True
        Me.Label_WTM_Total_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_WTM_Total_B.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_WTM_Total_B.Location = New System.Drawing.Point(498, 25)
        Me.Label_WTM_Total_B.Name = "Label_WTM_Total_B"
        Me.Label_WTM_Total_B.Size = New System.Drawing.Size(14, 15)
        Me.Label_WTM_Total_B.TabIndex = 48
        Me.Label_WTM_Total_B.Text = "0"
        Me.Label_WTM_Total_B.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_WTM_Total_B.Visible = False
        '
        'Label_WTM_TC_Avg_B
        '
        Me.Label_WTM_TC_Avg_B.AutoSize = True
        Me.Label_WTM_TC_Avg_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_WTM_TC_Avg_B.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_WTM_TC_Avg_B.Location = New System.Drawing.Point(498, 45)
        Me.Label_WTM_TC_Avg_B.Name = "Label_WTM_TC_Avg_B"
        Me.Label_WTM_TC_Avg_B.Size = New System.Drawing.Size(14, 15)
        Me.Label_WTM_TC_Avg_B.TabIndex = 47
        Me.Label_WTM_TC_Avg_B.Text = "0"
        Me.Label_WTM_TC_Avg_B.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_WTM_TC_Avg_B.Visible = False
        '
        'Label_Compute_B
        '
        Me.Label_Compute_B.AutoSize = True
        Me.Label_Compute_B.BackColor = System.Drawing.Color.Transparent
        Me.Label_Compute_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Compute_B.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Compute_B.Location = New System.Drawing.Point(494, 5)
        Me.Label_Compute_B.Name = "Label_Compute_B"
        Me.Label_Compute_B.Size = New System.Drawing.Size(64, 17)
        Me.Label_Compute_B.TabIndex = 43
        Me.Label_Compute_B.Text = "Compute"
        Me.Label_Compute_B.Visible = False
        '
        'Label_DGM_End_B
        '
        Me.Label_DGM_End_B.AutoSize = True
        Me.Label_DGM_End_B.BackColor = System.Drawing.Color.Transparent
        Me.Label_DGM_End_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_End_B.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_DGM_End_B.Location = New System.Drawing.Point(411, 5)
        Me.Label_DGM_End_B.Name = "Label_DGM_End_B"
        Me.Label_DGM_End_B.Size = New System.Drawing.Size(33, 17)
        Me.Label_DGM_End_B.TabIndex = 40
        Me.Label_DGM_End_B.Text = "End"
        Me.Label_DGM_End_B.Visible = False
        '
        'TextBox_TC_End_B
        '
        Me.TextBox_TC_End_B.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_TC_End_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TC_End_B.Location = New System.Drawing.Point(412, 47)
        Me.TextBox_TC_End_B.Name = "TextBox_TC_End_B"
        Me.TextBox_TC_End_B.Size = New System.Drawing.Size(37, 23)
        Me.TextBox_TC_End_B.TabIndex = 32
        Me.TextBox_TC_End_B.Visible = False
        '
        'TextBox_WTM_End_B
        '
        Me.TextBox_WTM_End_B.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_WTM_End_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_WTM_End_B.Location = New System.Drawing.Point(412, 25)
        Me.TextBox_WTM_End_B.Name = "TextBox_WTM_End_B"
        Me.TextBox_WTM_End_B.Size = New System.Drawing.Size(73, 23)
        Me.TextBox_WTM_End_B.TabIndex = 31
        Me.TextBox_WTM_End_B.Visible = False
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label37.Location = New System.Drawing.Point(327, 4)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(38, 17)
        Me.Label37.TabIndex = 34
        Me.Label37.Text = "Start"
        '
        'Label_Encoder_B_
        '
        Me.Label_Encoder_B_.AutoSize = True
        Me.Label_Encoder_B_.BackColor = System.Drawing.Color.Transparent
        Me.Label_Encoder_B_.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Encoder_B_.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Encoder_B_.Location = New System.Drawing.Point(319, 73)
        Me.Label_Encoder_B_.Name = "Label_Encoder_B_"
        Me.Label_Encoder_B_.Size = New System.Drawing.Size(122, 15)
        Me.Label_Encoder_B_.TabIndex = 33
        Me.Label_Encoder_B_.Text = "Console Encoder (L):"
        Me.Label_Encoder_B_.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_TC_Start_B
        '
        Me.TextBox_TC_Start_B.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_TC_Start_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TC_Start_B.Location = New System.Drawing.Point(329, 46)
        Me.TextBox_TC_Start_B.Name = "TextBox_TC_Start_B"
        Me.TextBox_TC_Start_B.Size = New System.Drawing.Size(37, 23)
        Me.TextBox_TC_Start_B.TabIndex = 29
        '
        'Label_5_B
        '
        Me.Label_5_B.AutoSize = True
        Me.Label_5_B.BackColor = System.Drawing.Color.Transparent
        Me.Label_5_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_5_B.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_5_B.Location = New System.Drawing.Point(232, 52)
        Me.Label_5_B.Name = "Label_5_B"
        Me.Label_5_B.Size = New System.Drawing.Size(99, 13)
        Me.Label_5_B.TabIndex = 30
        Me.Label_5_B.Text = "*RFD Temp. (F):"
        Me.Label_5_B.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_WTM_Start_B
        '
        Me.TextBox_WTM_Start_B.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_WTM_Start_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_WTM_Start_B.Location = New System.Drawing.Point(329, 24)
        Me.TextBox_WTM_Start_B.Name = "TextBox_WTM_Start_B"
        Me.TextBox_WTM_Start_B.Size = New System.Drawing.Size(73, 23)
        Me.TextBox_WTM_Start_B.TabIndex = 28
        '
        'Label_4_B
        '
        Me.Label_4_B.AutoSize = True
        Me.Label_4_B.BackColor = System.Drawing.Color.Transparent
        Me.Label_4_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_4_B.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_4_B.Location = New System.Drawing.Point(270, 28)
        Me.Label_4_B.Name = "Label_4_B"
        Me.Label_4_B.Size = New System.Drawing.Size(60, 13)
        Me.Label_4_B.TabIndex = 28
        Me.Label_4_B.Text = "*RFD (L):"
        Me.Label_4_B.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button_DGM_Next_B
        '
        Me.Button_DGM_Next_B.Location = New System.Drawing.Point(510, 95)
        Me.Button_DGM_Next_B.Name = "Button_DGM_Next_B"
        Me.Button_DGM_Next_B.Size = New System.Drawing.Size(45, 23)
        Me.Button_DGM_Next_B.TabIndex = 30
        Me.Button_DGM_Next_B.Text = "Next"
        Me.Button_DGM_Next_B.UseVisualStyleBackColor = True
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label41.Location = New System.Drawing.Point(81, 5)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(52, 15)
        Me.Label41.TabIndex = 26
        Me.Label41.Text = "Serial #:"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Calib_Gamma_B
        '
        Me.Label_Calib_Gamma_B.AutoSize = True
        Me.Label_Calib_Gamma_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Calib_Gamma_B.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Calib_Gamma_B.Location = New System.Drawing.Point(12, 99)
        Me.Label_Calib_Gamma_B.Name = "Label_Calib_Gamma_B"
        Me.Label_Calib_Gamma_B.Size = New System.Drawing.Size(114, 15)
        Me.Label_Calib_Gamma_B.TabIndex = 25
        Me.Label_Calib_Gamma_B.Text = "Calibrated Gamma:"
        Me.Label_Calib_Gamma_B.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_3_B
        '
        Me.Label_3_B.AutoSize = True
        Me.Label_3_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_3_B.ForeColor = System.Drawing.Color.Black
        Me.Label_3_B.Location = New System.Drawing.Point(33, 71)
        Me.Label_3_B.Name = "Label_3_B"
        Me.Label_3_B.Size = New System.Drawing.Size(91, 15)
        Me.Label_3_B.TabIndex = 23
        Me.Label_3_B.Text = "Vol. To Test (L):"
        Me.Label_3_B.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_SR_B
        '
        Me.Label_SR_B.AutoSize = True
        Me.Label_SR_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_SR_B.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_SR_B.Location = New System.Drawing.Point(129, 5)
        Me.Label_SR_B.Name = "Label_SR_B"
        Me.Label_SR_B.Size = New System.Drawing.Size(108, 15)
        Me.Label_SR_B.TabIndex = 12
        Me.Label_SR_B.Text = "123456789 12345"
        Me.Label_SR_B.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_DGM_B_
        '
        Me.Label_DGM_B_.AutoSize = True
        Me.Label_DGM_B_.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_B_.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_DGM_B_.Location = New System.Drawing.Point(5, 5)
        Me.Label_DGM_B_.Name = "Label_DGM_B_"
        Me.Label_DGM_B_.Size = New System.Drawing.Size(62, 17)
        Me.Label_DGM_B_.TabIndex = 0
        Me.Label_DGM_B_.Text = "DGM_B"
        '
        'TextBox_DGM_B
        '
        Me.TextBox_DGM_B.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox_DGM_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DGM_B.ForeColor = System.Drawing.Color.OrangeRed
        Me.TextBox_DGM_B.Location = New System.Drawing.Point(5, 580)
        Me.TextBox_DGM_B.Multiline = True
        Me.TextBox_DGM_B.Name = "TextBox_DGM_B"
        Me.TextBox_DGM_B.Size = New System.Drawing.Size(712, 25)
        Me.TextBox_DGM_B.TabIndex = 133
        Me.TextBox_DGM_B.TabStop = False
        Me.TextBox_DGM_B.Text = "Please fill in all of the yellow text boxes, then press [Next] to continue."
        Me.TextBox_DGM_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_DGM_B.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.AntiqueWhite
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Button_Help_Me)
        Me.Panel2.Controls.Add(Me.TextBox_Final2)
        Me.Panel2.Controls.Add(Me.TextBox_Final)
        Me.Panel2.Controls.Add(Me.TextBox_Version)
        Me.Panel2.Controls.Add(Me.Panel_TC)
        Me.Panel2.Controls.Add(Me.TextBox_RFD_Sr_no)
        Me.Panel2.Controls.Add(Me.Label_RFD_Model_Sr)
        Me.Panel2.Controls.Add(Me.Panel_DGM_A)
        Me.Panel2.Controls.Add(Me.Panel_DGM_B)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.TextBox_Name)
        Me.Panel2.Controls.Add(Me.TextBox_Vac)
        Me.Panel2.Controls.Add(Me.Button_Save_Audit)
        Me.Panel2.Controls.Add(Me.Button6)
        Me.Panel2.Controls.Add(Me.Label_Title)
        Me.Panel2.Controls.Add(Me.TextBox_DGM_B)
        Me.Panel2.Controls.Add(Me.TextBox_TC)
        Me.Panel2.Controls.Add(Me.Panel_Baro)
        Me.Panel2.Controls.Add(Me.Button_Print)
        Me.Panel2.Controls.Add(Me.Button_Cancel)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label_By)
        Me.Panel2.Controls.Add(Me.Label_Date)
        Me.Panel2.Controls.Add(Me.TextBox_DGM_A)
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(724, 680)
        Me.Panel2.TabIndex = 134
        '
        'Button_Help_Me
        '
        Me.Button_Help_Me.BackColor = System.Drawing.Color.Honeydew
        Me.Button_Help_Me.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Help_Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Help_Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_Help_Me.Location = New System.Drawing.Point(294, 652)
        Me.Button_Help_Me.Name = "Button_Help_Me"
        Me.Button_Help_Me.Size = New System.Drawing.Size(78, 22)
        Me.Button_Help_Me.TabIndex = 551
        Me.Button_Help_Me.Text = "Help"
        Me.Button_Help_Me.UseVisualStyleBackColor = False
        '
        'TextBox_Final2
        '
        Me.TextBox_Final2.BackColor = System.Drawing.Color.DarkGreen
        Me.TextBox_Final2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_Final2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Final2.ForeColor = System.Drawing.Color.White
        Me.TextBox_Final2.Location = New System.Drawing.Point(4, 606)
        Me.TextBox_Final2.Multiline = True
        Me.TextBox_Final2.Name = "TextBox_Final2"
        Me.TextBox_Final2.Size = New System.Drawing.Size(712, 21)
        Me.TextBox_Final2.TabIndex = 147
        Me.TextBox_Final2.TabStop = False
        Me.TextBox_Final2.Text = "12 Oct 2008  12:34:34"
        Me.TextBox_Final2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_Final2.Visible = False
        '
        'TextBox_Final
        '
        Me.TextBox_Final.BackColor = System.Drawing.Color.Green
        Me.TextBox_Final.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_Final.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Final.ForeColor = System.Drawing.Color.White
        Me.TextBox_Final.Location = New System.Drawing.Point(4, 582)
        Me.TextBox_Final.Multiline = True
        Me.TextBox_Final.Name = "TextBox_Final"
        Me.TextBox_Final.Size = New System.Drawing.Size(712, 24)
        Me.TextBox_Final.TabIndex = 145
        Me.TextBox_Final.TabStop = False
        Me.TextBox_Final.Text = ">>>> Audit Passed <<<<"
        Me.TextBox_Final.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_Final.Visible = False
        '
        'TextBox_Version
        '
        Me.TextBox_Version.BackColor = System.Drawing.Color.AntiqueWhite
        Me.TextBox_Version.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_Version.Location = New System.Drawing.Point(563, 633)
        Me.TextBox_Version.Multiline = True
        Me.TextBox_Version.Name = "TextBox_Version"
        Me.TextBox_Version.ReadOnly = True
        Me.TextBox_Version.Size = New System.Drawing.Size(148, 18)
        Me.TextBox_Version.TabIndex = 146
        Me.TextBox_Version.TabStop = False
        Me.TextBox_Version.Text = "Ver.: 080808-123"
        Me.TextBox_Version.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel_TC
        '
        Me.Panel_TC.BackColor = System.Drawing.Color.Honeydew
        Me.Panel_TC.Controls.Add(Me.Label_CheckBox_Use_TC)
        Me.Panel_TC.Controls.Add(Me.CheckBox_Use_Chiller)
        Me.Panel_TC.Controls.Add(Me.Label_TC_Pass_Chiller)
        Me.Panel_TC.Controls.Add(Me.Label_TC_Pass_Stack)
        Me.Panel_TC.Controls.Add(Me.Label_TC_Text)
        Me.Panel_TC.Controls.Add(Me.TextBox_TC_Comment)
        Me.Panel_TC.Controls.Add(Me.Button_Stack)
        Me.Panel_TC.Controls.Add(Me.Label_Stack)
        Me.Panel_TC.Controls.Add(Me.Button_Chiller)
        Me.Panel_TC.Controls.Add(Me.Label_Chiller)
        Me.Panel_TC.Controls.Add(Me.Label_Stack_)
        Me.Panel_TC.Controls.Add(Me.Label_Chiller_)
        Me.Panel_TC.Controls.Add(Me.TextBox_Ice_A)
        Me.Panel_TC.Controls.Add(Me.Label_DGM_A)
        Me.Panel_TC.Controls.Add(Me.Label_Thermo)
        Me.Panel_TC.Controls.Add(Me.Button_TC_Ice)
        Me.Panel_TC.Controls.Add(Me.Label_DGM_B)
        Me.Panel_TC.Controls.Add(Me.Label_Ice_A)
        Me.Panel_TC.Controls.Add(Me.Label_TC_Pass_Ice_B)
        Me.Panel_TC.Controls.Add(Me.Label_Thermo_)
        Me.Panel_TC.Controls.Add(Me.Label_Ice_B)
        Me.Panel_TC.Controls.Add(Me.Label_TC_Pass_Ice_A)
        Me.Panel_TC.Controls.Add(Me.Label_Shaved)
        Me.Panel_TC.Location = New System.Drawing.Point(5, 175)
        Me.Panel_TC.Name = "Panel_TC"
        Me.Panel_TC.Size = New System.Drawing.Size(712, 106)
        Me.Panel_TC.TabIndex = 135
        Me.Panel_TC.Visible = False
        '
        'Label_CheckBox_Use_TC
        '
        Me.Label_CheckBox_Use_TC.AutoSize = True
        Me.Label_CheckBox_Use_TC.BackColor = System.Drawing.Color.Transparent
        Me.Label_CheckBox_Use_TC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_CheckBox_Use_TC.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_CheckBox_Use_TC.Location = New System.Drawing.Point(372, 86)
        Me.Label_CheckBox_Use_TC.Name = "Label_CheckBox_Use_TC"
        Me.Label_CheckBox_Use_TC.Size = New System.Drawing.Size(244, 13)
        Me.Label_CheckBox_Use_TC.TabIndex = 36
        Me.Label_CheckBox_Use_TC.Text = "Use Chiller TC input for RFD* temperature"
        '
        'CheckBox_Use_Chiller
        '
        Me.CheckBox_Use_Chiller.AutoSize = True
        Me.CheckBox_Use_Chiller.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_Use_Chiller.ForeColor = System.Drawing.Color.SaddleBrown
        Me.CheckBox_Use_Chiller.Location = New System.Drawing.Point(356, 86)
        Me.CheckBox_Use_Chiller.Name = "CheckBox_Use_Chiller"
        Me.CheckBox_Use_Chiller.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Use_Chiller.TabIndex = 14
        Me.CheckBox_Use_Chiller.UseVisualStyleBackColor = True
        Me.CheckBox_Use_Chiller.Visible = False
        '
        'Label_TC_Pass_Chiller
        '
        Me.Label_TC_Pass_Chiller.AutoSize = True
        Me.Label_TC_Pass_Chiller.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_Pass_Chiller.ForeColor = System.Drawing.Color.Green
        Me.Label_TC_Pass_Chiller.Location = New System.Drawing.Point(353, 70)
        Me.Label_TC_Pass_Chiller.Name = "Label_TC_Pass_Chiller"
        Me.Label_TC_Pass_Chiller.Size = New System.Drawing.Size(56, 13)
        Me.Label_TC_Pass_Chiller.TabIndex = 31
        Me.Label_TC_Pass_Chiller.Text = "PASSED"
        Me.Label_TC_Pass_Chiller.Visible = False
        '
        'Label_TC_Pass_Stack
        '
        Me.Label_TC_Pass_Stack.AutoSize = True
        Me.Label_TC_Pass_Stack.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_Pass_Stack.ForeColor = System.Drawing.Color.Green
        Me.Label_TC_Pass_Stack.Location = New System.Drawing.Point(237, 70)
        Me.Label_TC_Pass_Stack.Name = "Label_TC_Pass_Stack"
        Me.Label_TC_Pass_Stack.Size = New System.Drawing.Size(56, 13)
        Me.Label_TC_Pass_Stack.TabIndex = 34
        Me.Label_TC_Pass_Stack.Text = "PASSED"
        Me.Label_TC_Pass_Stack.Visible = False
        '
        'Label_TC_Text
        '
        Me.Label_TC_Text.AutoSize = True
        Me.Label_TC_Text.BackColor = System.Drawing.Color.Transparent
        Me.Label_TC_Text.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_Text.ForeColor = System.Drawing.Color.Black
        Me.Label_TC_Text.Location = New System.Drawing.Point(515, 6)
        Me.Label_TC_Text.Name = "Label_TC_Text"
        Me.Label_TC_Text.Size = New System.Drawing.Size(194, 13)
        Me.Label_TC_Text.TabIndex = 35
        Me.Label_TC_Text.Text = "Thermometer Model/Serial # and Notes"
        '
        'TextBox_TC_Comment
        '
        Me.TextBox_TC_Comment.Location = New System.Drawing.Point(516, 22)
        Me.TextBox_TC_Comment.Multiline = True
        Me.TextBox_TC_Comment.Name = "TextBox_TC_Comment"
        Me.TextBox_TC_Comment.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox_TC_Comment.Size = New System.Drawing.Size(193, 58)
        Me.TextBox_TC_Comment.TabIndex = 14
        Me.TextBox_TC_Comment.TabStop = False
        '
        'Button_Stack
        '
        Me.Button_Stack.Location = New System.Drawing.Point(286, 31)
        Me.Button_Stack.Name = "Button_Stack"
        Me.Button_Stack.Size = New System.Drawing.Size(45, 23)
        Me.Button_Stack.TabIndex = 13
        Me.Button_Stack.Text = "Next"
        Me.Button_Stack.UseVisualStyleBackColor = True
        Me.Button_Stack.Visible = False
        '
        'Label_Stack
        '
        Me.Label_Stack.AutoSize = True
        Me.Label_Stack.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Stack.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Stack.Location = New System.Drawing.Point(237, 52)
        Me.Label_Stack.Name = "Label_Stack"
        Me.Label_Stack.Size = New System.Drawing.Size(44, 17)
        Me.Label_Stack.TabIndex = 33
        Me.Label_Stack.Text = "100.0"
        Me.Label_Stack.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_Stack.Visible = False
        '
        'Button_Chiller
        '
        Me.Button_Chiller.Location = New System.Drawing.Point(405, 31)
        Me.Button_Chiller.Name = "Button_Chiller"
        Me.Button_Chiller.Size = New System.Drawing.Size(45, 23)
        Me.Button_Chiller.TabIndex = 12
        Me.Button_Chiller.Text = "Next"
        Me.Button_Chiller.UseVisualStyleBackColor = True
        Me.Button_Chiller.Visible = False
        '
        'Label_Chiller
        '
        Me.Label_Chiller.AutoSize = True
        Me.Label_Chiller.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Chiller.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Chiller.Location = New System.Drawing.Point(353, 52)
        Me.Label_Chiller.Name = "Label_Chiller"
        Me.Label_Chiller.Size = New System.Drawing.Size(44, 17)
        Me.Label_Chiller.TabIndex = 30
        Me.Label_Chiller.Text = "100.1"
        Me.Label_Chiller.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_Chiller.Visible = False
        '
        'Label_Stack_
        '
        Me.Label_Stack_.AutoSize = True
        Me.Label_Stack_.BackColor = System.Drawing.Color.Transparent
        Me.Label_Stack_.Enabled = False
        Me.Label_Stack_.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Stack_.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_Stack_.Location = New System.Drawing.Point(237, 32)
        Me.Label_Stack_.Name = "Label_Stack_"
        Me.Label_Stack_.Size = New System.Drawing.Size(48, 17)
        Me.Label_Stack_.TabIndex = 29
        Me.Label_Stack_.Text = "Stack"
        '
        'Label_Chiller_
        '
        Me.Label_Chiller_.AutoSize = True
        Me.Label_Chiller_.BackColor = System.Drawing.Color.Transparent
        Me.Label_Chiller_.Enabled = False
        Me.Label_Chiller_.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Chiller_.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_Chiller_.Location = New System.Drawing.Point(350, 32)
        Me.Label_Chiller_.Name = "Label_Chiller_"
        Me.Label_Chiller_.Size = New System.Drawing.Size(54, 17)
        Me.Label_Chiller_.TabIndex = 28
        Me.Label_Chiller_.Text = "Chiller"
        '
        'TextBox_RFD_Sr_no
        '
        Me.TextBox_RFD_Sr_no.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_RFD_Sr_no.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_RFD_Sr_no.Location = New System.Drawing.Point(133, 290)
        Me.TextBox_RFD_Sr_no.Name = "TextBox_RFD_Sr_no"
        Me.TextBox_RFD_Sr_no.Size = New System.Drawing.Size(321, 23)
        Me.TextBox_RFD_Sr_no.TabIndex = 143
        Me.TextBox_RFD_Sr_no.Visible = False
        '
        'Label_RFD_Model_Sr
        '
        Me.Label_RFD_Model_Sr.AutoSize = True
        Me.Label_RFD_Model_Sr.BackColor = System.Drawing.Color.Transparent
        Me.Label_RFD_Model_Sr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_RFD_Model_Sr.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_RFD_Model_Sr.Location = New System.Drawing.Point(4, 296)
        Me.Label_RFD_Model_Sr.Name = "Label_RFD_Model_Sr"
        Me.Label_RFD_Model_Sr.Size = New System.Drawing.Size(129, 13)
        Me.Label_RFD_Model_Sr.TabIndex = 144
        Me.Label_RFD_Model_Sr.Text = "*RFD Model/Serial #:"
        Me.Label_RFD_Model_Sr.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_RFD_Model_Sr.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label6.Location = New System.Drawing.Point(45, 650)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(208, 13)
        Me.Label6.TabIndex = 141
        Me.Label6.Text = "Wet Test Meter or Certified Dry Gas Meter."
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Vac
        '
        Me.TextBox_Vac.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox_Vac.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Vac.ForeColor = System.Drawing.Color.OrangeRed
        Me.TextBox_Vac.Location = New System.Drawing.Point(5, 169)
        Me.TextBox_Vac.Multiline = True
        Me.TextBox_Vac.Name = "TextBox_Vac"
        Me.TextBox_Vac.Size = New System.Drawing.Size(712, 57)
        Me.TextBox_Vac.TabIndex = 139
        Me.TextBox_Vac.TabStop = False
        Me.TextBox_Vac.Text = "Please Input the current Barometric Pressure (yellow text box), then [Next]"
        Me.TextBox_Vac.Visible = False
        '
        'Button_Save_Audit
        '
        Me.Button_Save_Audit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Save_Audit.Location = New System.Drawing.Point(382, 651)
        Me.Button_Save_Audit.Name = "Button_Save_Audit"
        Me.Button_Save_Audit.Size = New System.Drawing.Size(78, 23)
        Me.Button_Save_Audit.TabIndex = 138
        Me.Button_Save_Audit.TabStop = False
        Me.Button_Save_Audit.Text = "Save Audit"
        Me.Button_Save_Audit.UseVisualStyleBackColor = True
        Me.Button_Save_Audit.Visible = False
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(466, 651)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(78, 23)
        Me.Button6.TabIndex = 137
        Me.Button6.TabStop = False
        Me.Button6.Text = "Load Audit"
        Me.Button6.UseVisualStyleBackColor = True
        Me.Button6.Visible = False
        '
        'TextBox_DGM_A
        '
        Me.TextBox_DGM_A.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox_DGM_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DGM_A.ForeColor = System.Drawing.Color.OrangeRed
        Me.TextBox_DGM_A.Location = New System.Drawing.Point(5, 440)
        Me.TextBox_DGM_A.Multiline = True
        Me.TextBox_DGM_A.Name = "TextBox_DGM_A"
        Me.TextBox_DGM_A.Size = New System.Drawing.Size(712, 25)
        Me.TextBox_DGM_A.TabIndex = 140
        Me.TextBox_DGM_A.TabStop = False
        Me.TextBox_DGM_A.Text = "Please fill in all of the yellow text boxes, then press [Next] to continue."
        Me.TextBox_DGM_A.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_DGM_A.Visible = False
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TableLayoutPanel2.AutoScroll = True
        Me.TableLayoutPanel2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 752.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Panel2, 0, 0)
        Me.TableLayoutPanel2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, -7)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 686.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(743, 546)
        Me.TableLayoutPanel2.TabIndex = 667
        '
        'Audit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(746, 522)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "Audit"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Audit"
        Me.Panel_Baro.ResumeLayout(False)
        Me.Panel_Baro.PerformLayout()
        Me.Panel_Vac.ResumeLayout(False)
        Me.Panel_Vac.PerformLayout()
        Me.Panel_DGM_A.ResumeLayout(False)
        Me.Panel_DGM_A.PerformLayout()
        Me.Panel_DGM_B.ResumeLayout(False)
        Me.Panel_DGM_B.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel_TC.ResumeLayout(False)
        Me.Panel_TC.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
